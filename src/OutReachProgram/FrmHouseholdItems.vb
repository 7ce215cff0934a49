''' <summary>
''' Copies the household item choices from the checkboxes, pots-and-pans count and sheets selection
''' into fields on FrmOutReachProgram and hides; going back instead unchecks the main form's
''' household items box and closes.
''' </summary>
Public Class FrmHouseholdItems

    Private Sub btnHousholdItemsSubmit_Click(sender As Object, e As EventArgs) Handles btnHousholdItemsSubmit.Click

        FrmOutReachProgram.boolToaster = chkToaster.Checked
        FrmOutReachProgram.boolDishes = chkDishes.Checked
        FrmOutReachProgram.boolCanOpener = chkCanOpener.Checked
        FrmOutReachProgram.boolSilverware = chkSilverware.Checked

        FrmOutReachProgram.intPotsAndPans = nmcPotsAndPans.Value

        FrmOutReachProgram.strBedSheets = cboSheets.Text

        ' Hiding rather than closing keeps the form and its entries.
        Hide()
    End Sub

    Private Sub btnHouseholdItemsBack_Click(sender As Object, e As EventArgs) Handles btnHouseholdItemsBack.Click
        ' Leaving without submitting marks household items as unselected on the main form.
        FrmOutReachProgram.chkHouseholdItems.Checked = False
        Close()
    End Sub


End Class
