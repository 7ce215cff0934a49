<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmClothingItems
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmClothingItems))
        Me.grpSummerItems = New System.Windows.Forms.GroupBox()
        Me.chkDresses = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cboDressesSize = New System.Windows.Forms.ComboBox()
        Me.cboBelt = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboSocks = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboShortsSize = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.cboShorts = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.cboHatSummerSize = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.cboHatSummer = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cboBeltSize = New System.Windows.Forms.ComboBox()
        Me.lblBelt = New System.Windows.Forms.Label()
        Me.cboSocksSize = New System.Windows.Forms.ComboBox()
        Me.lblSockSize = New System.Windows.Forms.Label()
        Me.btnWinterItems = New System.Windows.Forms.Button()
        Me.cboShirt = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboShoesSize = New System.Windows.Forms.ComboBox()
        Me.cboShirtSize = New System.Windows.Forms.ComboBox()
        Me.cboShoes = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.grpWinterItems = New System.Windows.Forms.GroupBox()
        Me.cboFPants = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboFPantsSize = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cboMPants = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboMPantsSize = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.chkLongJohns = New System.Windows.Forms.CheckBox()
        Me.btnSummerItems = New System.Windows.Forms.Button()
        Me.cboCoat = New System.Windows.Forms.ComboBox()
        Me.cboScarf = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cboCoatSize = New System.Windows.Forms.ComboBox()
        Me.cboScarfSize = New System.Windows.Forms.ComboBox()
        Me.cboHatWinter = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cboHatWinterSize = New System.Windows.Forms.ComboBox()
        Me.cboGlovesSize = New System.Windows.Forms.ComboBox()
        Me.cboLongJohnsSize = New System.Windows.Forms.ComboBox()
        Me.cboGloves = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Hygene_ServicesTableAdapter1 = New OutReachProgram.OutreachDatabaseDataSetTableAdapters.Hygene_ServicesTableAdapter()
        Me.btnClothingSubmit = New System.Windows.Forms.Button()
        Me.btnClothingBack = New System.Windows.Forms.Button()
        Me.grpSummerItems.SuspendLayout()
        Me.grpWinterItems.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpSummerItems
        '
        Me.grpSummerItems.Controls.Add(Me.chkDresses)
        Me.grpSummerItems.Controls.Add(Me.Label17)
        Me.grpSummerItems.Controls.Add(Me.cboDressesSize)
        Me.grpSummerItems.Controls.Add(Me.cboBelt)
        Me.grpSummerItems.Controls.Add(Me.Label2)
        Me.grpSummerItems.Controls.Add(Me.cboSocks)
        Me.grpSummerItems.Controls.Add(Me.Label1)
        Me.grpSummerItems.Controls.Add(Me.cboShortsSize)
        Me.grpSummerItems.Controls.Add(Me.Label29)
        Me.grpSummerItems.Controls.Add(Me.cboShorts)
        Me.grpSummerItems.Controls.Add(Me.Label30)
        Me.grpSummerItems.Controls.Add(Me.cboHatSummerSize)
        Me.grpSummerItems.Controls.Add(Me.Label27)
        Me.grpSummerItems.Controls.Add(Me.cboHatSummer)
        Me.grpSummerItems.Controls.Add(Me.Label28)
        Me.grpSummerItems.Controls.Add(Me.cboBeltSize)
        Me.grpSummerItems.Controls.Add(Me.lblBelt)
        Me.grpSummerItems.Controls.Add(Me.cboSocksSize)
        Me.grpSummerItems.Controls.Add(Me.lblSockSize)
        Me.grpSummerItems.Controls.Add(Me.btnWinterItems)
        Me.grpSummerItems.Controls.Add(Me.cboShirt)
        Me.grpSummerItems.Controls.Add(Me.Label7)
        Me.grpSummerItems.Controls.Add(Me.Label5)
        Me.grpSummerItems.Controls.Add(Me.cboShoesSize)
        Me.grpSummerItems.Controls.Add(Me.cboShirtSize)
        Me.grpSummerItems.Controls.Add(Me.cboShoes)
        Me.grpSummerItems.Controls.Add(Me.Label3)
        Me.grpSummerItems.Controls.Add(Me.Label9)
        Me.grpSummerItems.Location = New System.Drawing.Point(12, 12)
        Me.grpSummerItems.Name = "grpSummerItems"
        Me.grpSummerItems.Size = New System.Drawing.Size(424, 277)
        Me.grpSummerItems.TabIndex = 13
        Me.grpSummerItems.TabStop = False
        Me.grpSummerItems.Text = "Summer Clothing"
        Me.grpSummerItems.Visible = False
        '
        'chkDresses
        '
        Me.chkDresses.AutoSize = True
        Me.chkDresses.Location = New System.Drawing.Point(90, 202)
        Me.chkDresses.Name = "chkDresses"
        Me.chkDresses.Size = New System.Drawing.Size(64, 17)
        Me.chkDresses.TabIndex = 13
        Me.chkDresses.Text = "Dresses"
        Me.chkDresses.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(229, 202)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(30, 13)
        Me.Label17.TabIndex = 141
        Me.Label17.Text = "Size:"
        '
        'cboDressesSize
        '
        Me.cboDressesSize.FormattingEnabled = True
        Me.cboDressesSize.Items.AddRange(New Object() {"10", "12", "14", "16"})
        Me.cboDressesSize.Location = New System.Drawing.Point(265, 198)
        Me.cboDressesSize.Name = "cboDressesSize"
        Me.cboDressesSize.Size = New System.Drawing.Size(121, 21)
        Me.cboDressesSize.TabIndex = 14
        '
        'cboBelt
        '
        Me.cboBelt.FormattingEnabled = True
        Me.cboBelt.Items.AddRange(New Object() {"Black", "Brown"})
        Me.cboBelt.Location = New System.Drawing.Point(78, 171)
        Me.cboBelt.Name = "cboBelt"
        Me.cboBelt.Size = New System.Drawing.Size(121, 21)
        Me.cboBelt.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(43, 175)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 13)
        Me.Label2.TabIndex = 130
        Me.Label2.Text = "Belt:"
        '
        'cboSocks
        '
        Me.cboSocks.FormattingEnabled = True
        Me.cboSocks.Items.AddRange(New Object() {"Tube", "Wool", "Ankle "})
        Me.cboSocks.Location = New System.Drawing.Point(79, 144)
        Me.cboSocks.Name = "cboSocks"
        Me.cboSocks.Size = New System.Drawing.Size(121, 21)
        Me.cboSocks.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(33, 147)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 128
        Me.Label1.Text = "Socks:"
        '
        'cboShortsSize
        '
        Me.cboShortsSize.FormattingEnabled = True
        Me.cboShortsSize.Items.AddRange(New Object() {"27", "28", "29", "30", "31", "32", "33", "34", "36", "38", "40", "42", "44"})
        Me.cboShortsSize.Location = New System.Drawing.Point(265, 116)
        Me.cboShortsSize.Name = "cboShortsSize"
        Me.cboShortsSize.Size = New System.Drawing.Size(121, 21)
        Me.cboShortsSize.TabIndex = 8
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(229, 119)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(30, 13)
        Me.Label29.TabIndex = 124
        Me.Label29.Text = "Size:"
        '
        'cboShorts
        '
        Me.cboShorts.FormattingEnabled = True
        Me.cboShorts.Items.AddRange(New Object() {"Athletic", "Cargo"})
        Me.cboShorts.Location = New System.Drawing.Point(79, 118)
        Me.cboShorts.Name = "cboShorts"
        Me.cboShorts.Size = New System.Drawing.Size(121, 21)
        Me.cboShorts.TabIndex = 7
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(33, 121)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(40, 13)
        Me.Label30.TabIndex = 122
        Me.Label30.Text = "Shorts:"
        '
        'cboHatSummerSize
        '
        Me.cboHatSummerSize.FormattingEnabled = True
        Me.cboHatSummerSize.Items.AddRange(New Object() {"XL", "L", "M", "S"})
        Me.cboHatSummerSize.Location = New System.Drawing.Point(265, 88)
        Me.cboHatSummerSize.Name = "cboHatSummerSize"
        Me.cboHatSummerSize.Size = New System.Drawing.Size(121, 21)
        Me.cboHatSummerSize.TabIndex = 6
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(229, 91)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(30, 13)
        Me.Label27.TabIndex = 120
        Me.Label27.Text = "Size:"
        '
        'cboHatSummer
        '
        Me.cboHatSummer.FormattingEnabled = True
        Me.cboHatSummer.Items.AddRange(New Object() {"Ball Cap"})
        Me.cboHatSummer.Location = New System.Drawing.Point(79, 90)
        Me.cboHatSummer.Name = "cboHatSummer"
        Me.cboHatSummer.Size = New System.Drawing.Size(121, 21)
        Me.cboHatSummer.TabIndex = 5
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(46, 93)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(27, 13)
        Me.Label28.TabIndex = 118
        Me.Label28.Text = "Hat:"
        '
        'cboBeltSize
        '
        Me.cboBeltSize.FormattingEnabled = True
        Me.cboBeltSize.Items.AddRange(New Object() {"27", "28", "29", "30", "31", "32", "33", "34", "36", "38", "40", "42", "44"})
        Me.cboBeltSize.Location = New System.Drawing.Point(265, 171)
        Me.cboBeltSize.Name = "cboBeltSize"
        Me.cboBeltSize.Size = New System.Drawing.Size(121, 21)
        Me.cboBeltSize.TabIndex = 12
        '
        'lblBelt
        '
        Me.lblBelt.AutoSize = True
        Me.lblBelt.Location = New System.Drawing.Point(229, 174)
        Me.lblBelt.Name = "lblBelt"
        Me.lblBelt.Size = New System.Drawing.Size(30, 13)
        Me.lblBelt.TabIndex = 116
        Me.lblBelt.Text = "Size:"
        '
        'cboSocksSize
        '
        Me.cboSocksSize.FormattingEnabled = True
        Me.cboSocksSize.Items.AddRange(New Object() {"3-8", "9-15"})
        Me.cboSocksSize.Location = New System.Drawing.Point(265, 144)
        Me.cboSocksSize.Name = "cboSocksSize"
        Me.cboSocksSize.Size = New System.Drawing.Size(121, 21)
        Me.cboSocksSize.TabIndex = 10
        '
        'lblSockSize
        '
        Me.lblSockSize.AutoSize = True
        Me.lblSockSize.Location = New System.Drawing.Point(229, 147)
        Me.lblSockSize.Name = "lblSockSize"
        Me.lblSockSize.Size = New System.Drawing.Size(30, 13)
        Me.lblSockSize.TabIndex = 112
        Me.lblSockSize.Text = "Size:"
        '
        'btnWinterItems
        '
        Me.btnWinterItems.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnWinterItems.Location = New System.Drawing.Point(335, 235)
        Me.btnWinterItems.Name = "btnWinterItems"
        Me.btnWinterItems.Size = New System.Drawing.Size(75, 23)
        Me.btnWinterItems.TabIndex = 15
        Me.btnWinterItems.Text = "Winter"
        Me.btnWinterItems.UseVisualStyleBackColor = False
        '
        'cboShirt
        '
        Me.cboShirt.FormattingEnabled = True
        Me.cboShirt.Items.AddRange(New Object() {"Casual", "Dress", "Polo"})
        Me.cboShirt.Location = New System.Drawing.Point(79, 36)
        Me.cboShirt.Name = "cboShirt"
        Me.cboShirt.Size = New System.Drawing.Size(121, 21)
        Me.cboShirt.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(229, 69)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 13)
        Me.Label7.TabIndex = 85
        Me.Label7.Text = "Size:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(229, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 13)
        Me.Label5.TabIndex = 83
        Me.Label5.Text = "Size:"
        '
        'cboShoesSize
        '
        Me.cboShoesSize.FormattingEnabled = True
        Me.cboShoesSize.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.cboShoesSize.Location = New System.Drawing.Point(265, 61)
        Me.cboShoesSize.Name = "cboShoesSize"
        Me.cboShoesSize.Size = New System.Drawing.Size(121, 21)
        Me.cboShoesSize.TabIndex = 4
        '
        'cboShirtSize
        '
        Me.cboShirtSize.FormattingEnabled = True
        Me.cboShirtSize.Items.AddRange(New Object() {"XXL", "XL", "L", "M", "S"})
        Me.cboShirtSize.Location = New System.Drawing.Point(265, 34)
        Me.cboShirtSize.Name = "cboShirtSize"
        Me.cboShirtSize.Size = New System.Drawing.Size(121, 21)
        Me.cboShirtSize.TabIndex = 2
        '
        'cboShoes
        '
        Me.cboShoes.FormattingEnabled = True
        Me.cboShoes.Items.AddRange(New Object() {"Boots", "Dress", "Tennis"})
        Me.cboShoes.Location = New System.Drawing.Point(79, 63)
        Me.cboShoes.Name = "cboShoes"
        Me.cboShoes.Size = New System.Drawing.Size(121, 21)
        Me.cboShoes.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(34, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 77
        Me.Label3.Text = "Shoes:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(43, 41)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 13)
        Me.Label9.TabIndex = 75
        Me.Label9.Text = "Shirt:"
        '
        'grpWinterItems
        '
        Me.grpWinterItems.Controls.Add(Me.cboFPants)
        Me.grpWinterItems.Controls.Add(Me.Label4)
        Me.grpWinterItems.Controls.Add(Me.cboFPantsSize)
        Me.grpWinterItems.Controls.Add(Me.Label10)
        Me.grpWinterItems.Controls.Add(Me.cboMPants)
        Me.grpWinterItems.Controls.Add(Me.Label6)
        Me.grpWinterItems.Controls.Add(Me.cboMPantsSize)
        Me.grpWinterItems.Controls.Add(Me.Label8)
        Me.grpWinterItems.Controls.Add(Me.chkLongJohns)
        Me.grpWinterItems.Controls.Add(Me.btnSummerItems)
        Me.grpWinterItems.Controls.Add(Me.cboCoat)
        Me.grpWinterItems.Controls.Add(Me.cboScarf)
        Me.grpWinterItems.Controls.Add(Me.Label18)
        Me.grpWinterItems.Controls.Add(Me.Label19)
        Me.grpWinterItems.Controls.Add(Me.cboCoatSize)
        Me.grpWinterItems.Controls.Add(Me.cboScarfSize)
        Me.grpWinterItems.Controls.Add(Me.cboHatWinter)
        Me.grpWinterItems.Controls.Add(Me.Label14)
        Me.grpWinterItems.Controls.Add(Me.Label15)
        Me.grpWinterItems.Controls.Add(Me.Label16)
        Me.grpWinterItems.Controls.Add(Me.cboHatWinterSize)
        Me.grpWinterItems.Controls.Add(Me.cboGlovesSize)
        Me.grpWinterItems.Controls.Add(Me.cboLongJohnsSize)
        Me.grpWinterItems.Controls.Add(Me.cboGloves)
        Me.grpWinterItems.Controls.Add(Me.Label11)
        Me.grpWinterItems.Controls.Add(Me.Label12)
        Me.grpWinterItems.Controls.Add(Me.Label13)
        Me.grpWinterItems.Controls.Add(Me.Label20)
        Me.grpWinterItems.Location = New System.Drawing.Point(12, 12)
        Me.grpWinterItems.Name = "grpWinterItems"
        Me.grpWinterItems.Size = New System.Drawing.Size(424, 277)
        Me.grpWinterItems.TabIndex = 91
        Me.grpWinterItems.TabStop = False
        Me.grpWinterItems.Text = "Winter Clothing"
        Me.grpWinterItems.Visible = False
        '
        'cboFPants
        '
        Me.cboFPants.FormattingEnabled = True
        Me.cboFPants.Items.AddRange(New Object() {"Dress", "Jeans"})
        Me.cboFPants.Location = New System.Drawing.Point(78, 170)
        Me.cboFPants.Name = "cboFPants"
        Me.cboFPants.Size = New System.Drawing.Size(121, 21)
        Me.cboFPants.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(228, 174)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 13)
        Me.Label4.TabIndex = 141
        Me.Label4.Text = "Size:"
        '
        'cboFPantsSize
        '
        Me.cboFPantsSize.FormattingEnabled = True
        Me.cboFPantsSize.Items.AddRange(New Object() {"4", "6", "8", "10", "12", "14", "16", "18", "20", "22", "24", "26", "28", "30"})
        Me.cboFPantsSize.Location = New System.Drawing.Point(264, 170)
        Me.cboFPantsSize.Name = "cboFPantsSize"
        Me.cboFPantsSize.Size = New System.Drawing.Size(121, 21)
        Me.cboFPantsSize.TabIndex = 12
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(26, 174)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 13)
        Me.Label10.TabIndex = 139
        Me.Label10.Text = "F Pants:"
        '
        'cboMPants
        '
        Me.cboMPants.FormattingEnabled = True
        Me.cboMPants.Items.AddRange(New Object() {"Dress", "Jeans"})
        Me.cboMPants.Location = New System.Drawing.Point(79, 143)
        Me.cboMPants.Name = "cboMPants"
        Me.cboMPants.Size = New System.Drawing.Size(121, 21)
        Me.cboMPants.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(229, 147)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 13)
        Me.Label6.TabIndex = 137
        Me.Label6.Text = "Size:"
        '
        'cboMPantsSize
        '
        Me.cboMPantsSize.FormattingEnabled = True
        Me.cboMPantsSize.Items.AddRange(New Object() {"30/29", "30/30", "30/32", "30/34", "30/36", "32/29", "32/30", "32/32", "32/34", "32/36", "34/29", "34/30", "34/32", "34/34", "34/36", "36/29", "36/30", "36/32", "36/34", "36/36", "36/38", "38/29", "38/30", "38/32", "38/34", "38/36", "38/38", "40/29", "40/30", "40/32", "40/34", "40/36", "40/38", "42/30", "42/32", "42/36", "42/38"})
        Me.cboMPantsSize.Location = New System.Drawing.Point(265, 143)
        Me.cboMPantsSize.Name = "cboMPantsSize"
        Me.cboMPantsSize.Size = New System.Drawing.Size(121, 21)
        Me.cboMPantsSize.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(23, 147)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 13)
        Me.Label8.TabIndex = 135
        Me.Label8.Text = "M Pants:"
        '
        'chkLongJohns
        '
        Me.chkLongJohns.AutoSize = True
        Me.chkLongJohns.Location = New System.Drawing.Point(79, 200)
        Me.chkLongJohns.Name = "chkLongJohns"
        Me.chkLongJohns.Size = New System.Drawing.Size(81, 17)
        Me.chkLongJohns.TabIndex = 13
        Me.chkLongJohns.Text = "Long Johns"
        Me.chkLongJohns.UseVisualStyleBackColor = True
        '
        'btnSummerItems
        '
        Me.btnSummerItems.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSummerItems.Location = New System.Drawing.Point(335, 235)
        Me.btnSummerItems.Name = "btnSummerItems"
        Me.btnSummerItems.Size = New System.Drawing.Size(75, 23)
        Me.btnSummerItems.TabIndex = 15
        Me.btnSummerItems.Text = "Summer"
        Me.btnSummerItems.UseVisualStyleBackColor = False
        '
        'cboCoat
        '
        Me.cboCoat.FormattingEnabled = True
        Me.cboCoat.Items.AddRange(New Object() {"Heavy", "Light"})
        Me.cboCoat.Location = New System.Drawing.Point(80, 117)
        Me.cboCoat.Name = "cboCoat"
        Me.cboCoat.Size = New System.Drawing.Size(121, 21)
        Me.cboCoat.TabIndex = 7
        '
        'cboScarf
        '
        Me.cboScarf.FormattingEnabled = True
        Me.cboScarf.Items.AddRange(New Object() {"Infinity", "Normal"})
        Me.cboScarf.Location = New System.Drawing.Point(80, 90)
        Me.cboScarf.Name = "cboScarf"
        Me.cboScarf.Size = New System.Drawing.Size(121, 21)
        Me.cboScarf.TabIndex = 5
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(229, 120)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(30, 13)
        Me.Label18.TabIndex = 115
        Me.Label18.Text = "Size:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(229, 93)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(30, 13)
        Me.Label19.TabIndex = 114
        Me.Label19.Text = "Size:"
        '
        'cboCoatSize
        '
        Me.cboCoatSize.FormattingEnabled = True
        Me.cboCoatSize.Items.AddRange(New Object() {"XXL", "XL", "L", "M", "S"})
        Me.cboCoatSize.Location = New System.Drawing.Point(264, 117)
        Me.cboCoatSize.Name = "cboCoatSize"
        Me.cboCoatSize.Size = New System.Drawing.Size(121, 21)
        Me.cboCoatSize.TabIndex = 8
        '
        'cboScarfSize
        '
        Me.cboScarfSize.FormattingEnabled = True
        Me.cboScarfSize.Items.AddRange(New Object() {"Long", "Medium", "Short"})
        Me.cboScarfSize.Location = New System.Drawing.Point(264, 89)
        Me.cboScarfSize.Name = "cboScarfSize"
        Me.cboScarfSize.Size = New System.Drawing.Size(121, 21)
        Me.cboScarfSize.TabIndex = 6
        '
        'cboHatWinter
        '
        Me.cboHatWinter.FormattingEnabled = True
        Me.cboHatWinter.Items.AddRange(New Object() {"Skull Cap"})
        Me.cboHatWinter.Location = New System.Drawing.Point(80, 36)
        Me.cboHatWinter.Name = "cboHatWinter"
        Me.cboHatWinter.Size = New System.Drawing.Size(121, 21)
        Me.cboHatWinter.TabIndex = 1
        Me.cboHatWinter.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(229, 65)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(30, 13)
        Me.Label14.TabIndex = 107
        Me.Label14.Text = "Size:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(229, 39)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(30, 13)
        Me.Label15.TabIndex = 106
        Me.Label15.Text = "Size:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(228, 199)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(30, 13)
        Me.Label16.TabIndex = 105
        Me.Label16.Text = "Size:"
        '
        'cboHatWinterSize
        '
        Me.cboHatWinterSize.FormattingEnabled = True
        Me.cboHatWinterSize.Items.AddRange(New Object() {"XL", "L", "M", "S"})
        Me.cboHatWinterSize.Location = New System.Drawing.Point(264, 36)
        Me.cboHatWinterSize.Name = "cboHatWinterSize"
        Me.cboHatWinterSize.Size = New System.Drawing.Size(121, 21)
        Me.cboHatWinterSize.TabIndex = 2
        '
        'cboGlovesSize
        '
        Me.cboGlovesSize.FormattingEnabled = True
        Me.cboGlovesSize.Items.AddRange(New Object() {"XL", "L", "M", "S"})
        Me.cboGlovesSize.Location = New System.Drawing.Point(264, 62)
        Me.cboGlovesSize.Name = "cboGlovesSize"
        Me.cboGlovesSize.Size = New System.Drawing.Size(121, 21)
        Me.cboGlovesSize.TabIndex = 4
        '
        'cboLongJohnsSize
        '
        Me.cboLongJohnsSize.FormattingEnabled = True
        Me.cboLongJohnsSize.Items.AddRange(New Object() {"XXL", "XL", "L", "M", "S"})
        Me.cboLongJohnsSize.Location = New System.Drawing.Point(264, 196)
        Me.cboLongJohnsSize.Name = "cboLongJohnsSize"
        Me.cboLongJohnsSize.Size = New System.Drawing.Size(121, 21)
        Me.cboLongJohnsSize.TabIndex = 14
        '
        'cboGloves
        '
        Me.cboGloves.FormattingEnabled = True
        Me.cboGloves.Items.AddRange(New Object() {"Waterproof", "Cloth"})
        Me.cboGloves.Location = New System.Drawing.Point(80, 63)
        Me.cboGloves.Name = "cboGloves"
        Me.cboGloves.Size = New System.Drawing.Size(121, 21)
        Me.cboGloves.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(41, 120)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 13)
        Me.Label11.TabIndex = 99
        Me.Label11.Text = "Coat:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(38, 93)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 13)
        Me.Label12.TabIndex = 98
        Me.Label12.Text = "Scarf:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(31, 66)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(43, 13)
        Me.Label13.TabIndex = 97
        Me.Label13.Text = "Gloves:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(46, 42)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(27, 13)
        Me.Label20.TabIndex = 96
        Me.Label20.Text = "Hat:"
        '
        'Hygene_ServicesTableAdapter1
        '
        Me.Hygene_ServicesTableAdapter1.ClearBeforeFill = True
        '
        'btnClothingSubmit
        '
        Me.btnClothingSubmit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnClothingSubmit.Location = New System.Drawing.Point(347, 295)
        Me.btnClothingSubmit.Name = "btnClothingSubmit"
        Me.btnClothingSubmit.Size = New System.Drawing.Size(75, 23)
        Me.btnClothingSubmit.TabIndex = 51
        Me.btnClothingSubmit.Text = "Submit"
        Me.btnClothingSubmit.UseVisualStyleBackColor = False
        '
        'btnClothingBack
        '
        Me.btnClothingBack.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnClothingBack.Location = New System.Drawing.Point(191, 295)
        Me.btnClothingBack.Name = "btnClothingBack"
        Me.btnClothingBack.Size = New System.Drawing.Size(75, 23)
        Me.btnClothingBack.TabIndex = 50
        Me.btnClothingBack.Text = "Back"
        Me.btnClothingBack.UseVisualStyleBackColor = False
        '
        'FrmClothingItems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(448, 330)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnClothingSubmit)
        Me.Controls.Add(Me.btnClothingBack)
        Me.Controls.Add(Me.grpSummerItems)
        Me.Controls.Add(Me.grpWinterItems)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmClothingItems"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Clothing Items"
        Me.grpSummerItems.ResumeLayout(False)
        Me.grpSummerItems.PerformLayout()
        Me.grpWinterItems.ResumeLayout(False)
        Me.grpWinterItems.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpSummerItems As System.Windows.Forms.GroupBox
    Friend WithEvents btnWinterItems As System.Windows.Forms.Button
    Friend WithEvents cboShirt As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboShoesSize As System.Windows.Forms.ComboBox
    Friend WithEvents cboShirtSize As System.Windows.Forms.ComboBox
    Friend WithEvents cboShoes As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents grpWinterItems As System.Windows.Forms.GroupBox
    Friend WithEvents btnSummerItems As System.Windows.Forms.Button
    Friend WithEvents cboCoat As System.Windows.Forms.ComboBox
    Friend WithEvents cboScarf As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cboCoatSize As System.Windows.Forms.ComboBox
    Friend WithEvents cboScarfSize As System.Windows.Forms.ComboBox
    Friend WithEvents cboHatWinter As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cboHatWinterSize As System.Windows.Forms.ComboBox
    Friend WithEvents cboGlovesSize As System.Windows.Forms.ComboBox
    Friend WithEvents cboLongJohnsSize As System.Windows.Forms.ComboBox
    Friend WithEvents cboGloves As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cboSocksSize As System.Windows.Forms.ComboBox
    Friend WithEvents lblSockSize As System.Windows.Forms.Label
    Friend WithEvents cboShortsSize As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents cboShorts As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents cboHatSummerSize As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents cboHatSummer As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents cboBeltSize As System.Windows.Forms.ComboBox
    Friend WithEvents lblBelt As System.Windows.Forms.Label
    Friend WithEvents Hygene_ServicesTableAdapter1 As OutReachProgram.OutreachDatabaseDataSetTableAdapters.Hygene_ServicesTableAdapter
    Friend WithEvents cboSocks As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkLongJohns As System.Windows.Forms.CheckBox
    Friend WithEvents cboMPants As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboMPantsSize As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboBelt As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnClothingSubmit As System.Windows.Forms.Button
    Friend WithEvents btnClothingBack As System.Windows.Forms.Button
    Friend WithEvents chkDresses As System.Windows.Forms.CheckBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cboDressesSize As System.Windows.Forms.ComboBox
    Friend WithEvents cboFPants As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboFPantsSize As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
