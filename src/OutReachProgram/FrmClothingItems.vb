''' <summary>
''' Lets the user pick types and sizes for winter and summer clothing, then passes those choices
''' back to FrmOutReachProgram. The two item buttons swap which group box is visible. Submit copies
''' every combo box's text and both checkbox states into FrmOutReachProgram's members, then hides
''' this form. Back instead unchecks FrmOutReachProgram's clothing checkbox and closes this form.
''' </summary>
Public Class FrmClothingItems
    Private Sub btnWinterItems_Click(sender As Object, e As EventArgs) Handles btnWinterItems.Click
        ' Move to form winter items
        grpSummerItems.Visible = False
        grpWinterItems.Visible = True
        grpWinterItems.BringToFront()
    End Sub

    Private Sub btnSummerItems_Click(sender As Object, e As EventArgs) Handles btnSummerItems.Click
        ' Move to form summer items
        grpWinterItems.Visible = False
        grpSummerItems.Visible = True
        grpSummerItems.BringToFront()
    End Sub

    Private Sub btnClothingSubmit_Click(sender As Object, e As EventArgs) Handles btnClothingSubmit.Click
        'Pass information back to the clothing checkbox section
        ' Winter items
        FrmOutReachProgram.strHatWinterType = cboHatWinter.Text
        FrmOutReachProgram.strHatWinterSize = cboHatWinterSize.Text

        FrmOutReachProgram.strGlovesType = cboGloves.Text
        FrmOutReachProgram.strGlovesSize = cboGlovesSize.Text

        FrmOutReachProgram.strScarfType = cboScarf.Text
        FrmOutReachProgram.strScarfSize = cboScarfSize.Text

        FrmOutReachProgram.strCoatType = cboCoat.Text
        FrmOutReachProgram.strCoatSize = cboCoatSize.Text

        FrmOutReachProgram.strMPantsType = cboMPants.Text
        FrmOutReachProgram.strMPantsSize = cboMPantsSize.Text

        FrmOutReachProgram.strFPantsType = cboFPants.Text
        FrmOutReachProgram.strFPantsSize = cboFPantsSize.Text

        ' Long johns and dresses use a checkbox instead of a type combo box, and their size is
        ' copied even when the box is unchecked.
        FrmOutReachProgram.boolLongJohns = chkLongJohns.Checked
        FrmOutReachProgram.strLongJohnsSize = cboLongJohnsSize.Text

        ' Summer items
        FrmOutReachProgram.strShirtType = cboShirt.Text
        FrmOutReachProgram.strShirtSize = cboShirtSize.Text

        FrmOutReachProgram.strShoesType = cboShoes.Text
        FrmOutReachProgram.strShoesSize = cboShoesSize.Text

        FrmOutReachProgram.strHatSummerType = cboHatSummer.Text
        FrmOutReachProgram.strHatSummerSize = cboHatSummerSize.Text

        FrmOutReachProgram.strShortsType = cboShorts.Text
        FrmOutReachProgram.strShortsSize = cboShortsSize.Text

        FrmOutReachProgram.strSocksType = cboSocks.Text
        FrmOutReachProgram.strSocksSize = cboSocksSize.Text

        FrmOutReachProgram.strBeltType = cboBelt.Text
        FrmOutReachProgram.strBeltSize = cboBeltSize.Text

        FrmOutReachProgram.boolDresses = chkDresses.Checked
        FrmOutReachProgram.strDressesSize = cboDressesSize.Text

        ' Hide keeps this form instance and its current selections in memory, unlike Close in the
        ' Back handler.
        Me.Hide()
    End Sub

    Private Sub btnClothingBack_Click(sender As Object, e As EventArgs) Handles btnClothingBack.Click
        ' This clears only the checkbox; any values an earlier Submit stored on FrmOutReachProgram
        ' stay as they were.
        FrmOutReachProgram.chkClothing.Checked = False
        Me.Close()
    End Sub
End Class
