<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmHousingAssistance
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmHousingAssistance))
        Me.grpHousingAssistance = New System.Windows.Forms.GroupBox()
        Me.btnHousingBack = New System.Windows.Forms.Button()
        Me.chkPermanentHousingAssistance = New System.Windows.Forms.CheckBox()
        Me.chkTransitional = New System.Windows.Forms.CheckBox()
        Me.grpCaseManager = New System.Windows.Forms.GroupBox()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grpSSVFAssistance = New System.Windows.Forms.GroupBox()
        Me.chkPermanentHousingNo = New System.Windows.Forms.CheckBox()
        Me.chkPermanentHousingYes = New System.Windows.Forms.CheckBox()
        Me.chkDischargeStatusNo = New System.Windows.Forms.CheckBox()
        Me.chkDischargeStatusYes = New System.Windows.Forms.CheckBox()
        Me.chkActiveDutyNo = New System.Windows.Forms.CheckBox()
        Me.chkActiveDutyYes = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnHousingSubmit = New System.Windows.Forms.Button()
        Me.grpHousingAssistance.SuspendLayout()
        Me.grpCaseManager.SuspendLayout()
        Me.grpSSVFAssistance.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpHousingAssistance
        '
        Me.grpHousingAssistance.Controls.Add(Me.btnHousingSubmit)
        Me.grpHousingAssistance.Controls.Add(Me.btnHousingBack)
        Me.grpHousingAssistance.Controls.Add(Me.chkPermanentHousingAssistance)
        Me.grpHousingAssistance.Controls.Add(Me.chkTransitional)
        Me.grpHousingAssistance.Controls.Add(Me.grpSSVFAssistance)
        Me.grpHousingAssistance.Controls.Add(Me.grpCaseManager)
        Me.grpHousingAssistance.Location = New System.Drawing.Point(9, 11)
        Me.grpHousingAssistance.Name = "grpHousingAssistance"
        Me.grpHousingAssistance.Size = New System.Drawing.Size(397, 348)
        Me.grpHousingAssistance.TabIndex = 48
        Me.grpHousingAssistance.TabStop = False
        Me.grpHousingAssistance.Text = "Housing Assistance"
        '
        'btnHousingBack
        '
        Me.btnHousingBack.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnHousingBack.Location = New System.Drawing.Point(151, 319)
        Me.btnHousingBack.Name = "btnHousingBack"
        Me.btnHousingBack.Size = New System.Drawing.Size(75, 23)
        Me.btnHousingBack.TabIndex = 9
        Me.btnHousingBack.Text = "Back"
        Me.btnHousingBack.UseVisualStyleBackColor = False
        '
        'chkPermanentHousingAssistance
        '
        Me.chkPermanentHousingAssistance.AutoSize = True
        Me.chkPermanentHousingAssistance.Location = New System.Drawing.Point(15, 42)
        Me.chkPermanentHousingAssistance.Name = "chkPermanentHousingAssistance"
        Me.chkPermanentHousingAssistance.Size = New System.Drawing.Size(173, 17)
        Me.chkPermanentHousingAssistance.TabIndex = 7
        Me.chkPermanentHousingAssistance.Text = "Permanent Housing Assistance"
        Me.chkPermanentHousingAssistance.UseVisualStyleBackColor = True
        '
        'chkTransitional
        '
        Me.chkTransitional.AutoSize = True
        Me.chkTransitional.Location = New System.Drawing.Point(15, 19)
        Me.chkTransitional.Name = "chkTransitional"
        Me.chkTransitional.Size = New System.Drawing.Size(80, 17)
        Me.chkTransitional.TabIndex = 6
        Me.chkTransitional.Text = "Transitional"
        Me.chkTransitional.UseVisualStyleBackColor = True
        '
        'grpCaseManager
        '
        Me.grpCaseManager.Controls.Add(Me.LinkLabel5)
        Me.grpCaseManager.Controls.Add(Me.LinkLabel4)
        Me.grpCaseManager.Controls.Add(Me.LinkLabel3)
        Me.grpCaseManager.Controls.Add(Me.LinkLabel2)
        Me.grpCaseManager.Controls.Add(Me.LinkLabel1)
        Me.grpCaseManager.Controls.Add(Me.TextBox4)
        Me.grpCaseManager.Controls.Add(Me.TextBox3)
        Me.grpCaseManager.Controls.Add(Me.TextBox2)
        Me.grpCaseManager.Controls.Add(Me.TextBox1)
        Me.grpCaseManager.Controls.Add(Me.Label1)
        Me.grpCaseManager.Location = New System.Drawing.Point(15, 82)
        Me.grpCaseManager.Name = "grpCaseManager"
        Me.grpCaseManager.Size = New System.Drawing.Size(366, 225)
        Me.grpCaseManager.TabIndex = 11
        Me.grpCaseManager.TabStop = False
        Me.grpCaseManager.Text = "Case Manager"
        Me.grpCaseManager.Visible = False
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Location = New System.Drawing.Point(295, 189)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(58, 13)
        Me.LinkLabel5.TabIndex = 34
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Jamie Ellis"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Location = New System.Drawing.Point(203, 189)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(86, 13)
        Me.LinkLabel4.TabIndex = 33
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Riley Quinn"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(281, 153)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(72, 13)
        Me.LinkLabel3.TabIndex = 32
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Taylor Reed"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(276, 109)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(77, 13)
        Me.LinkLabel2.TabIndex = 31
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Casey Brooks"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(287, 69)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(66, 13)
        Me.LinkLabel1.TabIndex = 30
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Jordan Miles"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Location = New System.Drawing.Point(9, 192)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(162, 13)
        Me.TextBox4.TabIndex = 29
        Me.TextBox4.Text = "Marion County:"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Location = New System.Drawing.Point(9, 153)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(203, 13)
        Me.TextBox3.TabIndex = 28
        Me.TextBox3.Text = "Hamilton, Hancock and Boone Counties:"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Location = New System.Drawing.Point(9, 109)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(203, 13)
        Me.TextBox2.TabIndex = 27
        Me.TextBox2.Text = "Johnson and Shelby Counties:"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Location = New System.Drawing.Point(9, 69)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(203, 13)
        Me.TextBox1.TabIndex = 26
        Me.TextBox1.Text = "Hendricks and Morgan Counties:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(359, 26)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "The Client has answered yes to all three quesetions. Please contact SSVF " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "case manager " & _
    "for the county in which they live."
        '
        'grpSSVFAssistance
        '
        Me.grpSSVFAssistance.Controls.Add(Me.chkPermanentHousingNo)
        Me.grpSSVFAssistance.Controls.Add(Me.chkPermanentHousingYes)
        Me.grpSSVFAssistance.Controls.Add(Me.chkDischargeStatusNo)
        Me.grpSSVFAssistance.Controls.Add(Me.chkDischargeStatusYes)
        Me.grpSSVFAssistance.Controls.Add(Me.chkActiveDutyNo)
        Me.grpSSVFAssistance.Controls.Add(Me.chkActiveDutyYes)
        Me.grpSSVFAssistance.Controls.Add(Me.Label4)
        Me.grpSSVFAssistance.Controls.Add(Me.Label3)
        Me.grpSSVFAssistance.Controls.Add(Me.Label2)
        Me.grpSSVFAssistance.Location = New System.Drawing.Point(15, 82)
        Me.grpSSVFAssistance.Name = "grpSSVFAssistance"
        Me.grpSSVFAssistance.Size = New System.Drawing.Size(366, 225)
        Me.grpSSVFAssistance.TabIndex = 10
        Me.grpSSVFAssistance.TabStop = False
        Me.grpSSVFAssistance.Text = "SSVF Assistance"
        Me.grpSSVFAssistance.Visible = False
        '
        'chkPermanentHousingNo
        '
        Me.chkPermanentHousingNo.AutoSize = True
        Me.chkPermanentHousingNo.Location = New System.Drawing.Point(78, 189)
        Me.chkPermanentHousingNo.Name = "chkPermanentHousingNo"
        Me.chkPermanentHousingNo.Size = New System.Drawing.Size(40, 17)
        Me.chkPermanentHousingNo.TabIndex = 8
        Me.chkPermanentHousingNo.Text = "No"
        Me.chkPermanentHousingNo.UseVisualStyleBackColor = True
        '
        'chkPermanentHousingYes
        '
        Me.chkPermanentHousingYes.AutoSize = True
        Me.chkPermanentHousingYes.Location = New System.Drawing.Point(9, 189)
        Me.chkPermanentHousingYes.Name = "chkPermanentHousingYes"
        Me.chkPermanentHousingYes.Size = New System.Drawing.Size(44, 17)
        Me.chkPermanentHousingYes.TabIndex = 7
        Me.chkPermanentHousingYes.Text = "Yes"
        Me.chkPermanentHousingYes.UseVisualStyleBackColor = True
        '
        'chkDischargeStatusNo
        '
        Me.chkDischargeStatusNo.AutoSize = True
        Me.chkDischargeStatusNo.Location = New System.Drawing.Point(78, 119)
        Me.chkDischargeStatusNo.Name = "chkDischargeStatusNo"
        Me.chkDischargeStatusNo.Size = New System.Drawing.Size(40, 17)
        Me.chkDischargeStatusNo.TabIndex = 6
        Me.chkDischargeStatusNo.Text = "No"
        Me.chkDischargeStatusNo.UseVisualStyleBackColor = True
        '
        'chkDischargeStatusYes
        '
        Me.chkDischargeStatusYes.AutoSize = True
        Me.chkDischargeStatusYes.Location = New System.Drawing.Point(9, 119)
        Me.chkDischargeStatusYes.Name = "chkDischargeStatusYes"
        Me.chkDischargeStatusYes.Size = New System.Drawing.Size(44, 17)
        Me.chkDischargeStatusYes.TabIndex = 5
        Me.chkDischargeStatusYes.Text = "Yes"
        Me.chkDischargeStatusYes.UseVisualStyleBackColor = True
        '
        'chkActiveDutyNo
        '
        Me.chkActiveDutyNo.AutoSize = True
        Me.chkActiveDutyNo.Location = New System.Drawing.Point(78, 46)
        Me.chkActiveDutyNo.Name = "chkActiveDutyNo"
        Me.chkActiveDutyNo.Size = New System.Drawing.Size(40, 17)
        Me.chkActiveDutyNo.TabIndex = 4
        Me.chkActiveDutyNo.Text = "No"
        Me.chkActiveDutyNo.UseVisualStyleBackColor = True
        '
        'chkActiveDutyYes
        '
        Me.chkActiveDutyYes.AutoSize = True
        Me.chkActiveDutyYes.Location = New System.Drawing.Point(9, 46)
        Me.chkActiveDutyYes.Name = "chkActiveDutyYes"
        Me.chkActiveDutyYes.Size = New System.Drawing.Size(44, 17)
        Me.chkActiveDutyYes.TabIndex = 3
        Me.chkActiveDutyYes.Text = "Yes"
        Me.chkActiveDutyYes.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 150)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(307, 26)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Are you in eviction status or homeless looking to find or maintain" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "permanent h" & _
    "ousing (your own apartment)?"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(357, 26)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Do you have an honorable, general, other than honorable, uncharcterized," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or bad condu" & _
    "ct discharge status?"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(202, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Have you served one day of active duty?"
        '
        'btnHousingSubmit
        '
        Me.btnHousingSubmit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnHousingSubmit.Location = New System.Drawing.Point(299, 319)
        Me.btnHousingSubmit.Name = "btnHousingSubmit"
        Me.btnHousingSubmit.Size = New System.Drawing.Size(75, 23)
        Me.btnHousingSubmit.TabIndex = 12
        Me.btnHousingSubmit.Text = "Submit"
        Me.btnHousingSubmit.UseVisualStyleBackColor = False
        '
        'FrmHousingAssistance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(416, 370)
        Me.ControlBox = False
        Me.Controls.Add(Me.grpHousingAssistance)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmHousingAssistance"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Housing Assistance"
        Me.grpHousingAssistance.ResumeLayout(False)
        Me.grpHousingAssistance.PerformLayout()
        Me.grpCaseManager.ResumeLayout(False)
        Me.grpCaseManager.PerformLayout()
        Me.grpSSVFAssistance.ResumeLayout(False)
        Me.grpSSVFAssistance.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpHousingAssistance As System.Windows.Forms.GroupBox
    Friend WithEvents btnHousingBack As System.Windows.Forms.Button
    Friend WithEvents chkPermanentHousingAssistance As System.Windows.Forms.CheckBox
    Friend WithEvents chkTransitional As System.Windows.Forms.CheckBox
    Friend WithEvents grpCaseManager As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grpSSVFAssistance As System.Windows.Forms.GroupBox
    Friend WithEvents btnSubmit As System.Windows.Forms.Button
    Friend WithEvents chkPermanentHousingNo As System.Windows.Forms.CheckBox
    Friend WithEvents chkPermanentHousingYes As System.Windows.Forms.CheckBox
    Friend WithEvents chkDischargeStatusNo As System.Windows.Forms.CheckBox
    Friend WithEvents chkDischargeStatusYes As System.Windows.Forms.CheckBox
    Friend WithEvents chkActiveDutyNo As System.Windows.Forms.CheckBox
    Friend WithEvents chkActiveDutyYes As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnHousingSubmit As System.Windows.Forms.Button
End Class
