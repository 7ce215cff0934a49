''' <summary>
''' Walks the three new-client pages and checks the progress bar for each: 0 on client options, then
''' 10 for personal, 20 for income and 30 for services. Next keeps a page open and marks boxes red
''' until they are properly filled. Back buttons and link labels move between pages, but the links
''' past the personal page stay put while it is empty.
''' </summary>
Public Class NewClientPagesTests
    <Fact>
    Public Sub NextNeedsEachPageFilledAndTheProgressBarSteps()
        RunProgram(
            Sub(main)
                main.btnNewClient.PerformClick()
                Assert.True(main.grpPersonalInfo.Visible)
                Assert.False(main.grpClientOptions.Visible)
                Assert.Equal(10, main.prgOutReachProgram.Value)

                ' Next with nothing entered leaves the page shown and marks boxes red, the first
                ' name and the last SSN part among them.
                main.btnPersonalNext.PerformClick()
                Assert.True(main.grpPersonalInfo.Visible)
                Assert.Equal(Color.Red, main.txtFirstName.BackColor)
                Assert.Equal(Color.Red, main.txtSSN3.BackColor)

                main.txtFirstName.Text = "Dana"
                main.txtLastName.Text = "Smith"
                main.txtSSN1.Text = "123"
                ' SSN2 holds one digit, so the page is refused on length rather than emptiness,
                ' and the now-filled first name turns back to white.
                main.txtSSN2.Text = "4"
                main.txtSSN3.Text = "6789"
                main.btnPersonalNext.PerformClick()
                Assert.True(main.grpPersonalInfo.Visible)
                Assert.Equal(Color.Red, main.txtSSN2.BackColor)
                Assert.Equal(Color.White, main.txtFirstName.BackColor)

                main.txtSSN2.Text = "45"
                main.btnPersonalNext.PerformClick()
                Assert.True(main.grpIncomeInfo.Visible)
                Assert.False(main.grpPersonalInfo.Visible)
                Assert.Equal(20, main.prgOutReachProgram.Value)

                Dim amounts As TextBox() = {main.txtIncome, main.txtUtilities, main.txtFood, main.txtResedentialPayment, main.txtAutomotivePayment, main.txtInsurancePayment, main.txtMiscExpenses}
                ' Skip(1) leaves only txtIncome empty, so only it should turn red while the six
                ' filled boxes stay white.
                For Each amount As TextBox In amounts.Skip(1)
                    amount.Text = "100"
                Next
                main.btnIncomeNext.PerformClick()
                Assert.True(main.grpIncomeInfo.Visible)
                Assert.Equal(Color.Red, main.txtIncome.BackColor)
                Assert.Equal(Color.White, main.txtMiscExpenses.BackColor)

                main.txtIncome.Text = "1500"
                main.btnIncomeNext.PerformClick()
                Assert.True(main.grpServicesRequested.Visible)
                ' Reaching the services page also shows its submit button.
                Assert.True(main.btnServicesSubmit.Visible)
                Assert.Equal(30, main.prgOutReachProgram.Value)
            End Sub)
    End Sub

    <Fact>
    Public Sub BackButtonsAndLinksMoveBetweenPages()
        RunProgram(
            Sub(main)
                EnterPersonalAndIncome(main, "Smith", "6789")

                ' EnterPersonalAndIncome leaves the services page open at 30, so each back step
                ' lowers the bar by 10.
                main.btnServicesBack.PerformClick()
                Assert.True(main.grpIncomeInfo.Visible)
                Assert.False(main.grpServicesRequested.Visible)
                Assert.Equal(20, main.prgOutReachProgram.Value)

                main.btnIncomeBack.PerformClick()
                Assert.True(main.grpPersonalInfo.Visible)
                Assert.Equal(10, main.prgOutReachProgram.Value)

                ClickLink(main.lblServicesRequested)
                Assert.True(main.grpServicesRequested.Visible)
                Assert.Equal(30, main.prgOutReachProgram.Value)

                ClickLink(main.lblIncomeInfo)
                Assert.True(main.grpIncomeInfo.Visible)
                Assert.Equal(20, main.prgOutReachProgram.Value)

                ClickLink(main.lblPersonalInfo)
                Assert.True(main.grpPersonalInfo.Visible)
                Assert.Equal(10, main.prgOutReachProgram.Value)

                ClickLink(main.lblLinkClientOptions)
                Assert.True(main.grpClientOptions.Visible)
                Assert.False(main.grpPersonalInfo.Visible)
                Assert.Equal(0, main.prgOutReachProgram.Value)
                ' Returning to client options keeps what was typed, so the last name is still
                ' there.
                Assert.Equal("Smith", main.txtLastName.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub LinksPastThePersonalPageNeedItsFieldsAndPersonalBackRestarts()
        RunProgram(
            Sub(main)
                main.btnNewClient.PerformClick()
                ' With the personal page still empty, neither link may leave it, and both later
                ' pages stay hidden.
                ClickLink(main.lblIncomeInfo)
                ClickLink(main.lblServicesRequested)
                Assert.True(main.grpPersonalInfo.Visible)
                Assert.False(main.grpIncomeInfo.Visible)
                Assert.False(main.grpServicesRequested.Visible)

                ' ExpectRestart catches the NotSupportedException that Application.Restart throws
                ' in the test AppDomain. The test can then go on to check that client options is
                ' showing.
                ExpectRestart(Sub() main.btnPersonalBack.PerformClick())
                Assert.True(main.grpClientOptions.Visible)
            End Sub)
    End Sub
End Class
