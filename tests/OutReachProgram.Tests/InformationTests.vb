Public Class InformationTests
    <Fact>
    Public Sub InformationButtonOpensTheScreenAndSaveWritesTheRequestedItems()
        RunProgram(
            Sub(main)
                EnterPersonalAndIncome(main, "Smith", "6789")
                main.chkClothing.Checked = True
                Forms.FrmClothingItems.cboShirt.Text = "T-Shirt"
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
                information.btnSave.PerformClick()
                information.btnClose.PerformClick()
                Assert.False(information.Visible)

                Dim lines As String() = File.ReadAllLines(Path.Combine(Folder, "clientinfo.txt")).Select(Function(line) line.Trim()).ToArray()
                Assert.Equal("Personal Information:", lines(0))
                Assert.Matches("^name\s+ssn$", lines(1))
                Assert.Contains("Shirt:", lines)
                Assert.Contains(lines, Function(line) line.StartsWith("Toaster: Yes"))
                Assert.Contains(lines, Function(line) line.StartsWith("Dishes: No"))
                Assert.Contains("Food: Yes", lines)
                Assert.Contains("Furniture: No", lines)
                Assert.Matches("^Miscellaneous:\s+bus pass$", lines.Last())
            End Sub)
    End Sub
End Class
