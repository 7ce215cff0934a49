''' <summary>
''' Collects yes/no housing-assistance answers on a two-step form and hands them back to
''' FrmOutReachProgram. Each Yes/No checkbox pair is kept so that exactly one box is checked once
''' either box changes. Submit moves from the SSVF group to the case manager group when any Yes is
''' checked, and hides the form otherwise. Back reverses that step, or cancels by unchecking the
''' parent's housing checkbox. On every submit, the answers are copied into public fields on
''' FrmOutReachProgram's default instance.
''' </summary>
Public Class FrmHousingAssistance
    Private Sub chkPermanentHousingAssistance_CheckedChanged(sender As Object, e As EventArgs) Handles chkPermanentHousingAssistance.CheckedChanged
        ' This shows the SSVF group on any change, so unchecking the box does not hide it.
        grpSSVFAssistance.Visible = True
    End Sub

    Private Sub btnHousingBack_Click(sender As Object, e As EventArgs) Handles btnHousingBack.Click
        ' When the case manager step is showing, Back returns to the SSVF step instead of leaving
        ' the form.
        If grpCaseManager.Visible = True Then
            grpCaseManager.Visible = False
            grpCaseManager.SendToBack()
            grpSSVFAssistance.BringToFront()
            grpSSVFAssistance.Visible = True
         Else
            FrmOutReachProgram.chkHousingAssistance.Checked = False
            Me.Close()

        End If
        
    End Sub

    Private Sub chkActiveDutyYes_CheckedChanged(sender As Object, e As EventArgs) Handles chkActiveDutyYes.CheckedChanged
        ' Setting the partner box fires its own handler, which writes back a value the box already
        ' has. For example, checking Yes clears No, and No's handler then sets Yes to True with no
        ' further change, so the chain stops.
        If chkActiveDutyYes.Checked Then
            chkActiveDutyNo.Checked = False
        Else
            chkActiveDutyNo.Checked = True
        End If
        
    End Sub

    Private Sub chkActiveDutyNo_CheckedChanged(sender As Object, e As EventArgs) Handles chkActiveDutyNo.CheckedChanged
        If chkActiveDutyNo.Checked = True Then
            chkActiveDutyYes.Checked = False
        Else
            chkActiveDutyYes.Checked = True
        End If
    End Sub

    Private Sub chkDischargeStatusYes_CheckedChanged(sender As Object, e As EventArgs) Handles chkDischargeStatusYes.CheckedChanged
        If chkDischargeStatusYes.Checked Then
            chkDischargeStatusNo.Checked = False
        Else
            chkDischargeStatusNo.Checked = True
        End If
    End Sub

    Private Sub chkDischargeStatusNo_CheckedChanged(sender As Object, e As EventArgs) Handles chkDischargeStatusNo.CheckedChanged
        If chkDischargeStatusNo.Checked Then
            chkDischargeStatusYes.Checked = False
        Else
            chkDischargeStatusYes.Checked = True
        End If
    End Sub

    Private Sub chkPermanentHousingYes_CheckedChanged(sender As Object, e As EventArgs) Handles chkPermanentHousingYes.CheckedChanged
        If chkPermanentHousingYes.Checked = True Then
            chkPermanentHousingNo.Checked = False
        Else
            chkPermanentHousingNo.Checked = True
        End If
    End Sub

    Private Sub chkPermanentHousingNo_CheckedChanged(sender As Object, e As EventArgs) Handles chkPermanentHousingNo.CheckedChanged
        If chkPermanentHousingNo.Checked = True Then
            chkPermanentHousingYes.Checked = False
        Else
            chkPermanentHousingYes.Checked = True
        End If
    End Sub

    Private Sub btnHousingSubmit_Click(sender As Object, e As EventArgs) Handles btnHousingSubmit.Click
        ' When the case manager group is already visible, a second Submit falls through to Hide.
        If (chkActiveDutyYes.Checked Or chkDischargeStatusYes.Checked Or chkPermanentHousingYes.Checked) And grpCaseManager.Visible = False Then
            grpSSVFAssistance.SendToBack()
            grpSSVFAssistance.Visible = False
            grpCaseManager.Visible = True
            grpCaseManager.BringToFront()
        Else
            Me.Hide()
        End If

        ' These fields are copied whichever branch ran, so the parent form sees the answers even
        ' while this form stays open.
        FrmOutReachProgram.boolTransitional = chkTransitional.Checked
        
        FrmOutReachProgram.boolPermanentHousingAssistance = chkPermanentHousingAssistance.Checked
        
        FrmOutReachProgram.boolActiveDuty = chkActiveDutyYes.Checked
        
        FrmOutReachProgram.boolDischargeStatus = chkDischargeStatusYes.Checked
        
        FrmOutReachProgram.boolPermanentHousing = chkPermanentHousingYes.Checked

    End Sub


End Class
