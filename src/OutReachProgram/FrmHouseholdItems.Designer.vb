<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmHouseholdItems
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmHouseholdItems))
        Me.chkToaster = New System.Windows.Forms.CheckBox()
        Me.chkDishes = New System.Windows.Forms.CheckBox()
        Me.chkCanOpener = New System.Windows.Forms.CheckBox()
        Me.chkSilverware = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnHouseholdItemsBack = New System.Windows.Forms.Button()
        Me.btnHousholdItemsSubmit = New System.Windows.Forms.Button()
        Me.cboSheets = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.nmcPotsAndPans = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.nmcPotsAndPans, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkToaster
        '
        Me.chkToaster.AutoSize = True
        Me.chkToaster.Location = New System.Drawing.Point(6, 19)
        Me.chkToaster.Name = "chkToaster"
        Me.chkToaster.Size = New System.Drawing.Size(62, 17)
        Me.chkToaster.TabIndex = 0
        Me.chkToaster.Text = "Toaster"
        Me.chkToaster.UseVisualStyleBackColor = True
        '
        'chkDishes
        '
        Me.chkDishes.AutoSize = True
        Me.chkDishes.Location = New System.Drawing.Point(6, 42)
        Me.chkDishes.Name = "chkDishes"
        Me.chkDishes.Size = New System.Drawing.Size(58, 17)
        Me.chkDishes.TabIndex = 1
        Me.chkDishes.Text = "Dishes"
        Me.chkDishes.UseVisualStyleBackColor = True
        '
        'chkCanOpener
        '
        Me.chkCanOpener.AutoSize = True
        Me.chkCanOpener.Location = New System.Drawing.Point(104, 19)
        Me.chkCanOpener.Name = "chkCanOpener"
        Me.chkCanOpener.Size = New System.Drawing.Size(83, 17)
        Me.chkCanOpener.TabIndex = 2
        Me.chkCanOpener.Text = "Can Opener"
        Me.chkCanOpener.UseVisualStyleBackColor = True
        '
        'chkSilverware
        '
        Me.chkSilverware.AutoSize = True
        Me.chkSilverware.Location = New System.Drawing.Point(104, 42)
        Me.chkSilverware.Name = "chkSilverware"
        Me.chkSilverware.Size = New System.Drawing.Size(75, 17)
        Me.chkSilverware.TabIndex = 3
        Me.chkSilverware.Text = "Silverware"
        Me.chkSilverware.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnHouseholdItemsBack)
        Me.GroupBox1.Controls.Add(Me.btnHousholdItemsSubmit)
        Me.GroupBox1.Controls.Add(Me.cboSheets)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.nmcPotsAndPans)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.chkToaster)
        Me.GroupBox1.Controls.Add(Me.chkSilverware)
        Me.GroupBox1.Controls.Add(Me.chkDishes)
        Me.GroupBox1.Controls.Add(Me.chkCanOpener)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(195, 156)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Household Items"
        '
        'btnHouseholdItemsBack
        '
        Me.btnHouseholdItemsBack.Location = New System.Drawing.Point(9, 127)
        Me.btnHouseholdItemsBack.Name = "btnHouseholdItemsBack"
        Me.btnHouseholdItemsBack.Size = New System.Drawing.Size(75, 23)
        Me.btnHouseholdItemsBack.TabIndex = 7
        Me.btnHouseholdItemsBack.Text = "Back"
        Me.btnHouseholdItemsBack.UseVisualStyleBackColor = True
        '
        'btnHousholdItemsSubmit
        '
        Me.btnHousholdItemsSubmit.Location = New System.Drawing.Point(112, 127)
        Me.btnHousholdItemsSubmit.Name = "btnHousholdItemsSubmit"
        Me.btnHousholdItemsSubmit.Size = New System.Drawing.Size(75, 23)
        Me.btnHousholdItemsSubmit.TabIndex = 6
        Me.btnHousholdItemsSubmit.Text = "Submit"
        Me.btnHousholdItemsSubmit.UseVisualStyleBackColor = True
        '
        'cboSheets
        '
        Me.cboSheets.FormattingEnabled = True
        Me.cboSheets.Items.AddRange(New Object() {"Twin", "Full", "Queen", "King"})
        Me.cboSheets.Location = New System.Drawing.Point(106, 92)
        Me.cboSheets.Name = "cboSheets"
        Me.cboSheets.Size = New System.Drawing.Size(81, 21)
        Me.cboSheets.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Bed Sheets"
        '
        'nmcPotsAndPans
        '
        Me.nmcPotsAndPans.Location = New System.Drawing.Point(151, 69)
        Me.nmcPotsAndPans.Name = "nmcPotsAndPans"
        Me.nmcPotsAndPans.Size = New System.Drawing.Size(36, 20)
        Me.nmcPotsAndPans.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 71)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(139, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Pots and Pans            (Sets)"
        '
        'FrmHouseholdItems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(219, 180)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmHouseholdItems"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Household Items"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.nmcPotsAndPans, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents chkToaster As System.Windows.Forms.CheckBox
    Friend WithEvents chkDishes As System.Windows.Forms.CheckBox
    Friend WithEvents chkCanOpener As System.Windows.Forms.CheckBox
    Friend WithEvents chkSilverware As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cboSheets As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents nmcPotsAndPans As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnHousholdItemsSubmit As System.Windows.Forms.Button
    Friend WithEvents btnHouseholdItemsBack As System.Windows.Forms.Button
End Class
