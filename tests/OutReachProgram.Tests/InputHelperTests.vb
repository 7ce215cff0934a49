''' <summary>
''' Exercises the main form's input handling. Number boxes take only digits, and a box that reaches
''' its MaxLength moves the focus to the next box. The dependant spinners are summed into a total
''' label, and the Other tick box shows its text box and clears it when unticked.
''' </summary>
Public Class InputHelperTests
    <Fact>
    Public Sub NumberBoxesTakeDigitsOnlyAndFullBoxesMoveTheFocusOn()
        RunProgram(
            Sub(main)
                For Each box As TextBox In {main.txtLastFourSSNSearch, main.txtZipCode, main.txtSSN1, main.txtSSN2, main.txtSSN3, main.txtBirthMonth, main.txtBirthDay, main.txtBirthYear, main.txtPhoneNumberFirstDigits, main.txtPhoneNumberSecondDigits, main.txtPhoneNumberThirdDigits}
                    Assert.False(Takes(box, "a"c), box.Name)
                    Assert.True(Takes(box, "7"c), box.Name)
                    ' ChrW(8) is Backspace, which must pass so a typed digit can still be removed.
                    Assert.True(Takes(box, ChrW(8)), box.Name)
                Next
                Assert.True(Takes(main.txtFirstName, "a"c))

                main.btnNewClient.PerformClick()
                Dim moves As TextBox()() = {
                    ({main.txtSSN1, main.txtSSN2}), ({main.txtSSN2, main.txtSSN3}),
                    ({main.txtBirthMonth, main.txtBirthDay}), ({main.txtBirthDay, main.txtBirthYear}),
                    ({main.txtPhoneNumberFirstDigits, main.txtPhoneNumberSecondDigits}), ({main.txtPhoneNumberSecondDigits, main.txtPhoneNumberThirdDigits})}
                For Each move As TextBox() In moves
                    move(0).Focus()
                    ' One character short of MaxLength must keep the focus, and only the character
                    ' that fills the box moves it. For example, with MaxLength 3, "11" keeps the
                    ' focus and "111" moves it on.
                    move(0).Text = New String("1"c, move(0).MaxLength - 1)
                    Assert.True(move(0).Focused, move(0).Name)
                    move(0).Text &= "1"
                    Assert.True(move(1).Focused, move(0).Name)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub DependantSpinnersKeepTheTotal()
        RunProgram(
            Sub(main)
                main.btnNewClient.PerformClick()
                main.nmcZeroToFour.UpButton()
                main.nmcZeroToFour.UpButton()
                main.nmcEightyPlus.UpButton()
                For Each spinner As NumericUpDown In {main.nmcFiveToEighteen, main.nmcEighteenToTwentyFive, main.nmcTwentyFiveToSixtyFive, main.nmcSixtyFiveToEighty}
                    spinner.UpButton()
                Next
                ' Two clicks on the first spinner and one on each of the five others give 2 + 1 +
                ' 4 = 7. Taking one from two spinners then gives 5.
                Assert.Equal("7", main.lblTotalDependents.Text)
                main.nmcZeroToFour.DownButton()
                main.nmcSixtyFiveToEighty.DownButton()
                Assert.Equal("5", main.lblTotalDependents.Text)

                ' Leaving through the client options link and starting a new client must zero the
                ' spinners. The total reads 0, and one up click then gives exactly 1.
                ClickLink(main.lblLinkClientOptions)
                main.btnNewClient.PerformClick()
                Assert.Equal("0", main.lblTotalDependents.Text)
                main.nmcFiveToEighteen.UpButton()
                Assert.Equal("1", main.lblTotalDependents.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub OtherShowsItsBoxAndUntickingHidesAndClearsIt()
        RunProgram(
            Sub(main)
                EnterPersonalAndIncome(main, "Smith", "6789")
                Assert.False(main.txtOther.Visible)
                main.chkOther.Checked = True
                Assert.True(main.txtOther.Visible)
                main.txtOther.Text = "bus pass"
                main.chkOther.Checked = False
                Assert.False(main.txtOther.Visible)
                ' Unticking clears the text as well as hiding the box.
                Assert.Equal("", main.txtOther.Text)
            End Sub)
    End Sub
End Class
