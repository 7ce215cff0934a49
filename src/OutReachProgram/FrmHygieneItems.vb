''' <summary>
''' Passes the chosen genders and boy and girl counts into shared fields on FrmOutReachProgram when
''' submitted, or unchecks that form's hygiene-items box when backed out of.
''' </summary>
Public Class FrmHygieneItems

    Private Sub btnHygieneItemsSubmit_Click(sender As Object, e As EventArgs) Handles btnHygieneItemsSubmit.Click
        FrmOutReachProgram.boolMale = chkMale.Checked
        FrmOutReachProgram.boolFemale = chkFemale.Checked
        FrmOutReachProgram.intBoys = nmcBoys.Value
        FrmOutReachProgram.intGirls = nmcGirls.Value
        ' Hides rather than closes the form, unlike the Back handler.
        Me.Hide()
    End Sub

    Private Sub btnHygieneItemsBack_Click(sender As Object, e As EventArgs) Handles btnHygieneItemsBack.Click
        ' Clears the selection on the main form.
        FrmOutReachProgram.chkHygieneItems.Checked = False
        Me.Close()
    End Sub

    Private Sub nmcBoys_ValueChanged(sender As Object, e As EventArgs) Handles nmcBoys.ValueChanged

    End Sub
End Class
