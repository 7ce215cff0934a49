' Writes a plain-text summary of one client's requests to clientinfo.txt in the working directory,
' reading the controls on the default instances of FrmOutReachProgram, FrmClothingItems,
' FrmHouseholdItems and FrmHygieneItems. The shared writer field is opened when the form is
' created and is closed by Save, by the Close button or by the form closing. Save writes the
' sections in a fixed order: personal data, summer clothing, winter clothing, household, hygiene,
' then other items. Two helpers shape the cells: one keeps a label only when its input has text,
' and the other turns a check box into a Yes or No entry.
Imports System.IO

Public Class FrmInformation
    ''' <summary>
    ''' Opened when the form instance is created, overwriting any earlier clientinfo.txt in the
    ''' working directory. Save closes it and a later Save opens it again; closing the form closes it.
    ''' </summary>
    Public informationTextFile As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter("clientinfo.txt", False)
    ''' <summary>
    ''' Both parameters are untyped, so str.Length is resolved at run time. The result is the label
    ''' text itself, not the input's value. For example, a blank cboShirt gives "", and the column
    ''' then prints as 30 spaces.
    ''' </summary>
    Public Function output(ByRef text, ByRef str)
        If str.Length > 0 Then
            Return text
        End If

        Return ""
    End Function
    ''' <summary>
    ''' chk must expose a Checked property. For example, an unchecked chkToaster with "Toaster"
    ''' gives "Toaster: No".
    ''' </summary>
    Public Function outputchk(ByRef chk, ByRef str)
        Dim t As String

        If (chk.Checked = True) Then
            t = "Yes"
        Else
            t = "No"
        End If

        Return str & ": " & t
    End Function

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        'Close Info file
        informationTextFile.Close()


        ' Closing the form raises FormClosed, which calls Close on the writer a second time.
        Me.Close()

    End Sub

    ''' <summary>
    ''' However the form closes, with Close or the window's close box, the file is released.
    ''' </summary>
    Private Sub FrmInformation_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        informationTextFile.Close()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Fill Info File
        Try
            ' After Close, the writer's BaseStream is Nothing, so a repeated Save reopens the file
            ' with append off. The file therefore holds only the output of the latest successful
            ' Save.
            If informationTextFile.BaseStream Is Nothing Then informationTextFile = My.Computer.FileSystem.OpenTextFileWriter("clientinfo.txt", False)
            'Personal Information

            '--------------------------------------------------------------------------------------
            informationTextFile.WriteLine("Personal Information:")
            ' A negative alignment such as {0,-25} left-justifies the cell and pads it with spaces
            ' to 25 characters, which keeps the columns lined up. The name and SSN labels appear
            ' only when the last name and the SSN3 box have text.
            informationTextFile.WriteLine(vbTab & "{0,-25} {1,-23}", output(lblInfoName.Text, FrmOutReachProgram.txtLastName.Text), _
                                          output(lblInfoSSN.Text, FrmOutReachProgram.txtSSN3.Text))

            ' A line holding only a tab separates the sections.
            informationTextFile.WriteLine(vbTab)

            '-------------------------------------------------------------------------------------
            informationTextFile.WriteLine("Services Requested:")

            'Clothing
            '-------------------------------------------------------------------------------------
            informationTextFile.WriteLine(vbTab & "{0,-30}", "*Summer Clothing*")

            ' Each clothing row pairs two items in 30-wide columns. An item whose combo box is
            ' empty leaves a blank column rather than dropping the row.
            informationTextFile.WriteLine(vbTab & "{0,-30} {1,-30}", output(lblInfoShirt.Text, FrmClothingItems.cboShirt.Text), _
                                          output(lblInfoShoes.Text, FrmClothingItems.cboShoes.Text))

            informationTextFile.WriteLine(vbTab & "{0,-30} {1,-30}", output(lblInfoHatSummer.Text, FrmClothingItems.cboHatSummer.Text) _
                                          , output(lblInfoShorts.Text, FrmClothingItems.cboShorts.Text))

            informationTextFile.WriteLine(vbTab & "{0,-30} {1,-30}", output(lblInfoSocks.Text, FrmClothingItems.cboSocks.Text) _
                                          , output(lblInfoBelt.Text, FrmClothingItems.cboBelt.Text))

            ' The dress line appears only when the box is checked. "Dress: Yes" is padded to 18
            ' characters and "Size: " already fills its 6, so the size text starts at a fixed
            ' position.
            If (FrmClothingItems.chkDresses.Checked = True) Then informationTextFile.WriteLine(vbTab & "{0,-18} {1,-6} {2,-30}", _
                                                                                               "Dress: Yes", "Size: ", FrmClothingItems.cboDressesSize.Text)


            informationTextFile.WriteLine(vbTab)

            '-------------------------------------------------------------------------------------

            'Winter Clothing
            '------------------------------------------------------------------------------------
            informationTextFile.WriteLine(vbTab & "{0,-30}", "*Winter Clothing*")

            informationTextFile.WriteLine(vbTab & "{0,-30} {1,-30}", output(lblInfoHatWinter.Text, _
                                                                      FrmClothingItems.cboHatWinter.Text) _
                                        , output(lblInfoGloves.Text, FrmClothingItems.cboGloves.Text))

            informationTextFile.WriteLine(vbTab & "{0,-30} {1,-30}", output(lblInfoScarf.Text, FrmClothingItems.cboScarf.Text _
                                            ), output(lblInfoCoat.Text, FrmClothingItems.cboCoat.Text))


            informationTextFile.WriteLine(vbTab & "{0,-30} {1,-30}", output(lblInfoMPants.Text, FrmClothingItems.cboMPants.Text), _
                                          output(lblInfoFPants.Text, FrmClothingItems.cboFPants.Text))

            ' The long johns line is written on the same terms as the dress line, and the size is
            ' taken from cboLongJohnsSize.
            If (FrmClothingItems.chkLongJohns.Checked = True) Then informationTextFile.WriteLine(vbTab & "{0,-18} {1,-6} {2,-30}", _
                                                                                                  "Long John: Yes", "Size: ", _
                                                                                                  FrmClothingItems.cboLongJohnsSize.Text)

            informationTextFile.WriteLine(vbTab)

            '-------------------------------------------------------------------------------------

            'Household Items
            '-------------------------------------------------------------------------------------
            informationTextFile.WriteLine(vbTab & "{0,-23}", "*Household Items*")

            ' Household check boxes always produce a line, either Yes or No. For example, "Can
            ' Opener: Yes" (15 characters) is padded to 20.
            informationTextFile.WriteLine(vbTab & "{0,-21} {1,-20}", outputchk(FrmHouseholdItems.chkToaster, "Toaster"), outputchk(FrmHouseholdItems.chkCanOpener, "Can Opener"))

            informationTextFile.WriteLine(vbTab & "{0,-21} {1,-20}", outputchk(FrmHouseholdItems.chkDishes, "Dishes"), outputchk(FrmHouseholdItems.chkSilverware, "Silverware"))

            ' The pots count is the Text of the nmcPotsAndPans control, written as shown.
            informationTextFile.WriteLine(vbTab & "{0,-12} {1,-12} {2,-12} {3,-12}", "Pots & Pans:", FrmHouseholdItems.nmcPotsAndPans.Text, "Sheets:", FrmHouseholdItems.cboSheets.Text)
            informationTextFile.WriteLine(vbTab)

            '--------------------------------------------------------------------------

            'Hygiene Items
            '--------------------------------------------------------------------------
            informationTextFile.WriteLine(vbTab & "{0,-23}", "*Hygiene Items*")

            ' The male and female lines depend on separate flags on FrmOutReachProgram, so the
            ' file may hold both, either one or neither.
            If FrmOutReachProgram.boolMale = True Then informationTextFile.WriteLine(vbTab & "{0,-40}", outputchk(FrmHygieneItems.chkMale, "Male"))
            If FrmOutReachProgram.boolFemale = True Then informationTextFile.WriteLine(vbTab & "{0,-40}", outputchk(FrmHygieneItems.chkFemale, "Female"))
            ' The boys and girls counts are always written, even when they are zero or blank.
            informationTextFile.WriteLine(vbTab & "{0,-10} {1,-10}", "Boys:", FrmHygieneItems.nmcBoys.Text)
            informationTextFile.WriteLine(vbTab & "{0,-10} {1,-10}", "Girls:", FrmHygieneItems.nmcGirls.Text)
            informationTextFile.WriteLine(vbTab)
            '--------------------------------------------------------------------------

            'Other Items
            '--------------------------------------------------------------------------
            informationTextFile.WriteLine(vbTab & "{0,-10}", outputchk(FrmOutReachProgram.chkFood, "Food"))
            informationTextFile.WriteLine(vbTab & "{0,-10}", outputchk(FrmOutReachProgram.chkFurniture, "Furniture"))
            ' The Miscellaneous text is written as typed, and one that holds line breaks spreads
            ' over several lines.
            informationTextFile.WriteLine(vbTab & "{0,-15} {1,-10}", "Miscellaneous:", FrmOutReachProgram.txtOther.Text)
            '--------------------------------------------------------------------------

            'Close Info file
            informationTextFile.Close()

            ' End Of File
        Catch ex As Exception
            ' Lines written before the failure stay in the writer, and the file stays open until the
            ' form closes.
            MessageBox.Show(ex.Message, "Error")
        End Try


    End Sub
End Class
