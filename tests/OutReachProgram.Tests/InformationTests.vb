''' <summary>
''' Fills in a client through the main form and its item forms. It then checks the information
''' screen's labels and tick boxes, and the clientinfo.txt that Save writes into the test folder.
''' Further tests reopen the screen after its close box and open it straight after New Client with
''' nothing chosen.
''' </summary>
Public Class InformationTests
    <Fact>
    Public Sub InformationButtonOpensTheScreenAndSaveWritesTheRequestedItems()
        RunProgram(
            Sub(main)
                ' EnterPersonalAndIncome sets first name Dana, SSN 123-45 plus the given last
                ' four, and every amount to 100. The expected name, gross and SSN below come from
                ' these values.
                EnterPersonalAndIncome(main, "Smith", "6789")
                main.chkClothing.Checked = True
                Forms.FrmClothingItems.cboShirt.Text = "T-Shirt"
                Forms.FrmClothingItems.cboShirtSize.Text = "M"
                Forms.FrmClothingItems.btnClothingSubmit.PerformClick()
                main.chkHouseholdItems.Checked = True
                Forms.FrmHouseholdItems.chkToaster.Checked = True
                Forms.FrmHouseholdItems.btnHousholdItemsSubmit.PerformClick()
                main.chkFood.Checked = True
                main.chkOther.Checked = True
                main.txtOther.Text = "bus pass"

                main.btnInformationview.PerformClick()
                Dim information As FrmInformation = Forms.FrmInformation
                Assert.True(information.Visible)
                Assert.Equal("Dana Smith", information.lblInfoName.Text)
                Assert.Equal("100", information.lblInfoGross.Text)
                Assert.True(information.lblInfoShirt.Visible)
                Assert.Equal("Shirt: T-Shirt M", information.lblInfoShirt.Text)
                ' No coat was chosen, so the coat line stays hidden while the shirt line shows.
                Assert.False(information.lblInfoCoat.Visible)
                Assert.True(information.chkInfoToaster.Checked)
                Assert.False(information.chkInfoDishes.Checked)
                Assert.True(information.chkInfoFood.Checked)
                information.btnSave.PerformClick()
                information.btnClose.PerformClick()
                Assert.False(information.Visible)

                ' Lines are trimmed and the patterns allow any run of whitespace. This checks only
                ' the words and their order, not the column spacing.
                Dim lines As String() = File.ReadAllLines(Path.Combine(Folder, "clientinfo.txt")).Select(Function(line) line.Trim()).ToArray()
                Assert.Equal("Personal Information:", lines(0))
                Assert.Matches("^Dana Smith\s+123-45-6789$", lines(1))
                Assert.Contains("Shirt: T-Shirt M", lines)
                Assert.Contains(lines, Function(line) line.StartsWith("Toaster: Yes"))
                Assert.Contains(lines, Function(line) line.StartsWith("Dishes: No"))
                Assert.Contains("Food: Yes", lines)
                Assert.Contains("Furniture: No", lines)
                Assert.Matches("^Miscellaneous:\s+bus pass$", lines.Last())
            End Sub)
    End Sub

    <Fact>
    Public Sub TheScreenOpensAgainAfterItsCloseBoxAndASecondSaveWritesTheNewSummary()
        RunProgram(
            Sub(main)
                EnterPersonalAndIncome(main, "Smith", "6789")
                main.chkOther.Checked = True
                main.txtOther.Text = "bus pass"
                main.btnInformationview.PerformClick()
                ' Closing through the form's own Close rather than btnClose checks that the screen
                ' can still be opened from the main form afterwards.
                Forms.FrmInformation.Close()
                main.btnInformationview.PerformClick()
                Forms.FrmInformation.btnSave.PerformClick()
                ' The text changes on the main form while the screen is open. The second save must
                ' write the current value, bus fare, not the value from when the screen opened.
                main.txtOther.Text = "bus fare"
                Forms.FrmInformation.btnSave.PerformClick()
                ' An empty Messages list means no message box opened during either save.
                Assert.Empty(Messages)
                Assert.Matches("^Miscellaneous:\s+bus fare$", File.ReadAllLines(Path.Combine(Folder, "clientinfo.txt")).Last().Trim())
            End Sub)
    End Sub

    <Fact>
    Public Sub InformationOpensRightAfterNewClientWithNothingChosen()
        RunProgram(
            Sub(main)
                main.btnNewClient.PerformClick()
                main.btnInformationview.PerformClick()
                Dim information As FrmInformation = Forms.FrmInformation
                Assert.True(information.Visible)
                Assert.False(information.lblInfoShirt.Visible)
                Assert.False(information.lblInfoLongJohns.Visible)
            End Sub)
    End Sub
End Class
