''' <summary>
''' Collects a client's employment-assistance answers for FrmOutReachProgram. Submit checks each of
''' three radio pairs, shading an unanswered pair red and clearing it once answered. Only when all
''' three pairs have a choice does it copy the radio and checkbox states into FrmOutReachProgram's
''' Boolean fields and hide this form. Back stores nothing: it unchecks the employment-assistance
''' box on FrmOutReachProgram and closes this form.
''' </summary>
Public Class FrmEmploymentAssistance
    Private Sub btnEmploymentAssistanceSubmit_Click(sender As Object, e As EventArgs) Handles btnEmploymentAssistanceSubmit.Click
        ' Every pair is checked and coloured before the final test, so all missing answers are
        ' highlighted on one click, not just the first.
        If (rbtnFullTime.Checked = False And rbtnPartTime.Checked = False) Then
            rbtnFullTime.BackColor = Color.Red
            rbtnPartTime.BackColor = Color.Red
        Else
            rbtnFullTime.BackColor = Color.Transparent
            rbtnPartTime.BackColor = Color.Transparent
        End If

        If (rbtnResumeYes.Checked = False And rbtnResumeNo.Checked = False) Then
            rbtnResumeNo.BackColor = Color.Red
            rbtnResumeYes.BackColor = Color.Red
        Else
            rbtnResumeNo.BackColor = Color.Transparent
            rbtnResumeYes.BackColor = Color.Transparent
        End If

        If (rbtnCriminalHistoryYes.Checked = False And rbtnCriminalHistoryNo.Checked = False) Then
            rbtnCriminalHistoryYes.BackColor = Color.Red
            rbtnCriminalHistoryNo.BackColor = Color.Red
        Else
            rbtnCriminalHistoryYes.BackColor = Color.Transparent
            rbtnCriminalHistoryNo.BackColor = Color.Transparent
        End If

        ' If any pair is unanswered, nothing is stored and the form stays open showing the red
        ' highlights.
        If ((rbtnFullTime.Checked = True Or rbtnPartTime.Checked = True) And (rbtnResumeNo.Checked = True Or rbtnResumeYes.Checked = True) And (rbtnCriminalHistoryNo.Checked = True Or rbtnCriminalHistoryYes.Checked = True)) Then
            ' Only the Yes or FullTime button of each pair is stored, so a No or PartTime answer
            ' is saved as False.
            FrmOutReachProgram.boolFullTime = rbtnFullTime.Checked
            FrmOutReachProgram.boolOwnResume = rbtnResumeYes.Checked
            FrmOutReachProgram.boolCriminalHistory = rbtnCriminalHistoryYes.Checked
            FrmOutReachProgram.boolJobLeads = chkJobLeads.Checked
            FrmOutReachProgram.boolComputerTraining = chkComputerTraining.Checked
            FrmOutReachProgram.boolResume = chkResume.Checked
            FrmOutReachProgram.boolOccupationalSkillsAssessment = chkOccupationalSkillsAssessment.Checked
            FrmOutReachProgram.boolInterviewTraining = chkInterviewTraining.Checked
            FrmOutReachProgram.boolCounseling = chkCounceling.Checked
            Hide()
        End If
    End Sub

    Private Sub btnEmploymentAssistanceBack_Click(sender As Object, e As EventArgs) Handles btnEmploymentAssistanceBack.Click
        FrmOutReachProgram.chkEmploymentAssistance.Checked = False
        Close()
    End Sub
End Class
