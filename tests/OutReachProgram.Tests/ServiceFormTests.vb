''' <summary>
''' Ticks each service box on the services page and drives the item form it opens: clothing,
''' employment, housing, household and hygiene. Submit must copy the form's answers into public
''' fields of the main form and hide the form. Back or unticking the service must clear the tick,
''' the form's answers or the copied fields, each test covering its own mix of these.
''' </summary>
Public Class ServiceFormTests
    <Fact>
    Public Sub ClothingOpensOnTheSeasonSwitchesAndSubmitCopiesTheAnswers()
        RunProgram(
            Sub(main)
                EnterPersonalAndIncome(main, "Smith", "6789")
                main.chkClothing.Checked = True
                Dim clothing As FrmClothingItems = Forms.FrmClothingItems
                Assert.True(clothing.Visible)
                ' The clothing form opens on summer items from April through September and on
                ' winter items otherwise. The expected panel comes from today's month, so in May
                ' summer is True.
                Dim summer As Boolean = Date.Now.Month >= 4 And Date.Now.Month <= 9
                Assert.Equal(summer, clothing.grpSummerItems.Visible)
                Assert.Equal(Not summer, clothing.grpWinterItems.Visible)

                ' Winter is chosen only when summer opened, so both switch buttons get exercised
                ' in any month.
                If summer Then clothing.btnWinterItems.PerformClick()
                Assert.True(clothing.grpWinterItems.Visible)
                clothing.btnSummerItems.PerformClick()
                Assert.True(clothing.grpSummerItems.Visible)
                Assert.False(clothing.grpWinterItems.Visible)

                clothing.cboShirt.Text = "T-Shirt"
                clothing.cboShirtSize.Text = "L"
                clothing.cboCoat.Text = "Parka"
                clothing.chkDresses.Checked = True
                clothing.btnClothingSubmit.PerformClick()
                Assert.False(clothing.Visible)
                Assert.Equal("T-Shirt", main.strShirtType)
                Assert.Equal("L", main.strShirtSize)
                Assert.Equal("Parka", main.strCoatType)
                Assert.True(main.boolDresses)

                ' Submit hid the form, so it is shown again before Back is pressed, and Back must
                ' untick Clothing on the main form.
                clothing.Show()
                clothing.btnClothingBack.PerformClick()
                Assert.False(main.chkClothing.Checked)
            End Sub)
    End Sub

    <Fact>
    Public Sub EmploymentSubmitNeedsItsThreePairsAnswered()
        RunProgram(
            Sub(main)
                EnterPersonalAndIncome(main, "Smith", "6789")
                main.chkEmploymentAssistance.Checked = True
                Dim employment As FrmEmploymentAssistance = Forms.FrmEmploymentAssistance
                ' Only the work-type pair is answered. Submit must keep the form open and mark the
                ' resume and criminal-history pairs red, while the answered pair stays unmarked.
                employment.rbtnFullTime.Checked = True
                employment.btnEmploymentAssistanceSubmit.PerformClick()
                Assert.True(employment.Visible)
                Assert.Equal(Color.Red, employment.rbtnResumeYes.BackColor)
                Assert.Equal(Color.Red, employment.rbtnCriminalHistoryNo.BackColor)
                Assert.NotEqual(Color.Red, employment.rbtnPartTime.BackColor)

                employment.rbtnResumeNo.Checked = True
                employment.rbtnCriminalHistoryYes.Checked = True
                employment.chkJobLeads.Checked = True
                employment.btnEmploymentAssistanceSubmit.PerformClick()
                Assert.False(employment.Visible)
                Assert.NotEqual(Color.Red, employment.rbtnResumeYes.BackColor)
                Assert.True(main.boolFullTime)
                Assert.False(main.boolOwnResume)
                Assert.True(main.boolCriminalHistory)
                Assert.True(main.boolJobLeads)

                ' Unticking the service resets the form's buttons and the copied field, so an
                ' earlier answer does not linger.
                main.chkEmploymentAssistance.Checked = False
                Assert.False(employment.rbtnFullTime.Checked)
                Assert.False(employment.chkJobLeads.Checked)
                Assert.False(main.boolJobLeads)
            End Sub)
    End Sub

    <Fact>
    Public Sub HousingPairsStayExclusiveAndAYesSwapsToTheCaseManagerPanel()
        RunProgram(
            Sub(main)
                EnterPersonalAndIncome(main, "Smith", "6789")
                main.chkHousingAssistance.Checked = True
                Dim housing As FrmHousingAssistance = Forms.FrmHousingAssistance
                Assert.True(housing.Visible)
                housing.chkPermanentHousingAssistance.Checked = True
                Assert.True(housing.grpSSVFAssistance.Visible)

                ' Each yes/no pair is two check boxes that the form keeps exclusive, so ticking
                ' one unticks the other.
                housing.chkActiveDutyYes.Checked = True
                Assert.False(housing.chkActiveDutyNo.Checked)
                housing.chkActiveDutyNo.Checked = True
                Assert.False(housing.chkActiveDutyYes.Checked)
                ' Unticking No leaves Yes ticked, so a pair never ends with both boxes empty.
                housing.chkDischargeStatusNo.Checked = True
                housing.chkDischargeStatusNo.Checked = False
                Assert.True(housing.chkDischargeStatusYes.Checked)

                ' With a yes answer, the first submit does not close the form. It swaps to the
                ' case manager panel and copies the answers to the main form.
                housing.btnHousingSubmit.PerformClick()
                Assert.True(housing.grpCaseManager.Visible)
                Assert.False(housing.grpSSVFAssistance.Visible)
                Assert.True(housing.Visible)
                Assert.True(main.boolDischargeStatus)
                Assert.True(main.boolPermanentHousingAssistance)

                ' Back returns to the SSVF panel, and two submits are then needed: one reaches the
                ' case manager panel and the next closes the form.
                housing.btnHousingBack.PerformClick()
                Assert.True(housing.grpSSVFAssistance.Visible)
                housing.btnHousingSubmit.PerformClick()
                housing.btnHousingSubmit.PerformClick()
                Assert.False(housing.Visible)

                ' After reshowing, the first Back keeps Housing ticked. Only the second unticks it
                ' and clears the form's boxes.
                housing.Show()
                housing.btnHousingBack.PerformClick()
                Assert.True(main.chkHousingAssistance.Checked)
                housing.btnHousingBack.PerformClick()
                Assert.False(main.chkHousingAssistance.Checked)
                Assert.False(housing.chkDischargeStatusYes.Checked)
                Assert.False(housing.chkPermanentHousingAssistance.Checked)
            End Sub)
    End Sub

    <Fact>
    Public Sub HouseholdAndHygieneSubmitCopyBackUnticksAndUntickingResets()
        RunProgram(
            Sub(main)
                EnterPersonalAndIncome(main, "Smith", "6789")
                main.chkHouseholdItems.Checked = True
                Dim household As FrmHouseholdItems = Forms.FrmHouseholdItems
                household.chkToaster.Checked = True
                ' Counts and combo text are copied as well as ticks: 2 pots and pans goes to
                ' intPotsAndPans and "Twin" goes to strBedSheets.
                household.nmcPotsAndPans.Value = 2
                household.cboSheets.Text = "Twin"
                household.btnHousholdItemsSubmit.PerformClick()
                Assert.False(household.Visible)
                Assert.True(main.boolToaster)
                Assert.Equal(2, main.intPotsAndPans)
                Assert.Equal("Twin", main.strBedSheets)
                main.chkHouseholdItems.Checked = False
                Assert.False(household.chkToaster.Checked)
                Assert.Equal(0, household.nmcPotsAndPans.Value)
                Assert.False(main.boolToaster)

                main.chkHygieneItems.Checked = True
                Dim hygiene As FrmHygieneItems = Forms.FrmHygieneItems
                hygiene.chkFemale.Checked = True
                hygiene.nmcGirls.Value = 3
                hygiene.btnHygieneItemsSubmit.PerformClick()
                Assert.False(hygiene.Visible)
                Assert.True(main.boolFemale)
                Assert.Equal(3, main.intGirls)
                ' Hygiene's Back both unticks the service on the main form and resets the form and
                ' the copied count from 3 to 0.
                hygiene.Show()
                hygiene.btnHygieneItemsBack.PerformClick()
                Assert.False(main.chkHygieneItems.Checked)
                Assert.False(hygiene.chkFemale.Checked)
                Assert.Equal(0, main.intGirls)
            End Sub)
    End Sub
End Class
