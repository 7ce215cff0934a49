<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmHygieneItems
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmHygieneItems))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnHygieneItemsBack = New System.Windows.Forms.Button()
        Me.btnHygieneItemsSubmit = New System.Windows.Forms.Button()
        Me.nmcGirls = New System.Windows.Forms.NumericUpDown()
        Me.nmcBoys = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkFemale = New System.Windows.Forms.CheckBox()
        Me.chkMale = New System.Windows.Forms.CheckBox()
        Me.GroupBox2.SuspendLayout()
        CType(Me.nmcGirls, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmcBoys, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnHygieneItemsBack)
        Me.GroupBox2.Controls.Add(Me.btnHygieneItemsSubmit)
        Me.GroupBox2.Controls.Add(Me.nmcGirls)
        Me.GroupBox2.Controls.Add(Me.nmcBoys)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.chkFemale)
        Me.GroupBox2.Controls.Add(Me.chkMale)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(178, 100)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Hygiene Items"
        '
        'btnHygieneItemsBack
        '
        Me.btnHygieneItemsBack.Location = New System.Drawing.Point(6, 71)
        Me.btnHygieneItemsBack.Name = "btnHygieneItemsBack"
        Me.btnHygieneItemsBack.Size = New System.Drawing.Size(75, 23)
        Me.btnHygieneItemsBack.TabIndex = 7
        Me.btnHygieneItemsBack.Text = "Back"
        Me.btnHygieneItemsBack.UseVisualStyleBackColor = True
        '
        'btnHygieneItemsSubmit
        '
        Me.btnHygieneItemsSubmit.Location = New System.Drawing.Point(94, 71)
        Me.btnHygieneItemsSubmit.Name = "btnHygieneItemsSubmit"
        Me.btnHygieneItemsSubmit.Size = New System.Drawing.Size(75, 23)
        Me.btnHygieneItemsSubmit.TabIndex = 6
        Me.btnHygieneItemsSubmit.Text = "Submit"
        Me.btnHygieneItemsSubmit.UseVisualStyleBackColor = True
        '
        'nmcGirls
        '
        Me.nmcGirls.Location = New System.Drawing.Point(134, 40)
        Me.nmcGirls.Name = "nmcGirls"
        Me.nmcGirls.Size = New System.Drawing.Size(35, 20)
        Me.nmcGirls.TabIndex = 5
        '
        'nmcBoys
        '
        Me.nmcBoys.Location = New System.Drawing.Point(134, 16)
        Me.nmcBoys.Name = "nmcBoys"
        Me.nmcBoys.Size = New System.Drawing.Size(35, 20)
        Me.nmcBoys.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(98, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Girls"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(98, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Boys"
        '
        'chkFemale
        '
        Me.chkFemale.AutoSize = True
        Me.chkFemale.Location = New System.Drawing.Point(6, 42)
        Me.chkFemale.Name = "chkFemale"
        Me.chkFemale.Size = New System.Drawing.Size(60, 17)
        Me.chkFemale.TabIndex = 1
        Me.chkFemale.Text = "Female"
        Me.chkFemale.UseVisualStyleBackColor = True
        '
        'chkMale
        '
        Me.chkMale.AutoSize = True
        Me.chkMale.Location = New System.Drawing.Point(6, 19)
        Me.chkMale.Name = "chkMale"
        Me.chkMale.Size = New System.Drawing.Size(49, 17)
        Me.chkMale.TabIndex = 0
        Me.chkMale.Text = "Male"
        Me.chkMale.UseVisualStyleBackColor = True
        '
        'FrmHygieneItems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(202, 124)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmHygieneItems"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Hygiene Items"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.nmcGirls, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmcBoys, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents nmcGirls As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmcBoys As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkFemale As System.Windows.Forms.CheckBox
    Friend WithEvents chkMale As System.Windows.Forms.CheckBox
    Friend WithEvents btnHygieneItemsSubmit As System.Windows.Forms.Button
    Friend WithEvents btnHygieneItemsBack As System.Windows.Forms.Button
End Class
