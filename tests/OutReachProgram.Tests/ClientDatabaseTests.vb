''' <summary>
''' Drives the outreach form through its controls and button clicks inside RunProgram, then checks
''' the stored tables through Rows and the shown messages through Messages. The tests cover a new
''' client's submission and a returning client's lookup and resubmission. StoreClient seeds one
''' personal and one financial row that share last name Smith and last four 6789. LookUp then
''' searches for that client, so every lookup test calls StoreClient first. SubmitServices ends each
''' submitting test, because a successful submit shows its message and restarts the application, and
''' ExpectRestart wraps the click for that.
''' </summary>
Public Class ClientDatabaseTests
    Private Shared Sub SubmitServices(ByVal main As FrmOutReachProgram)
        ' The expected success message is built from txtFirstName as it reads after the click, so
        ' the name must still be there once the submit has run.
        ExpectRestart(Sub() main.btnServicesSubmit.PerformClick())
        Assert.Contains("You have successfully updated " & main.txtFirstName.Text & "'s client information. The application will now restart.", Messages)
    End Sub

    ''' <summary>A client as Submit stores one, visited the given number of days ago.</summary>
    Private Shared Sub StoreClient(ByVal daysAgo As Integer)
        ' The final value fills the ? placeholder: the current time minus daysAgo days, in the
        ' culture's default format, read back as the last visit. The six age-band counts 1, 0, 0,
        ' 0, 0, 2 are followed by the stored total 3, which is 1 + 2 and matches the label checked
        ' later.
        Execute("insert into personal_information values ('Dana', 'Smith', 'J', '123456789', '123', '45', '6789', '1 Main St', 'Troy', 'NY', '12180', 'dana@example.org', '518', '555', '0100', '5185550100', 'High School', 'Single', 'Other', 'Homeless', 'Army', 'Female', '03', '07', '1980', '03/07/1980', 'REST', '', 'Null', 'Null', 1, 0, 0, 0, 0, 2, 3, ?)", Date.Now.AddDays(-daysAgo).ToString())
        ' SSI, Food Stamps and TANF are filled and SSDI is blank, which gives the checkbox pattern
        ' True, True, True, False asserted after a lookup.
        Execute("insert into financial_information values ('Smith', '6789', '1500', '120', '300', '700', '0', '80', '40', 'SSI', '', '', '', 'Food Stamps', '', '', '', '', 'TANF')")
    End Sub

    Private Shared Sub LookUp(ByVal main As FrmOutReachProgram, ByVal lastName As String)
        main.txtLastNameSearch.Text = lastName
        ' The last four is fixed at 6789, so only the last name decides whether a seeded client
        ' matches; "Smyth" relies on this to miss.
        main.txtLastFourSSNSearch.Text = "6789"
        main.btnReturningClient.PerformClick()
    End Sub

    <Fact>
    Public Sub SubmitWritesTheClientAndARowForEachTickedService()
        RunProgram(
            Sub(main)
                ' The apostrophe in O'Brien must survive into both personal_information and
                ' clothing_items, which the later asserts on last_name check.
                EnterPersonalAndIncome(main, "O'Brien", "6789")
                main.rbtnMale.Checked = True
                main.chkIncomeSSI.Checked = True
                main.chkFood.Checked = True
                main.chkFurniture.Checked = True
                main.chkOther.Checked = True
                main.txtOther.Text = "bus pass"

                ' Clothing and employment choices are made on their own forms and confirmed with
                ' those forms' submit buttons before the main submit, while housing, household and
                ' hygiene choices are only ticked.
                main.chkClothing.Checked = True
                Forms.FrmClothingItems.cboShirt.Text = "T-Shirt"
                Forms.FrmClothingItems.cboCoat.Text = "Parka"
                Forms.FrmClothingItems.btnClothingSubmit.PerformClick()
                main.chkHousingAssistance.Checked = True
                Forms.FrmHousingAssistance.chkTransitional.Checked = True
                Forms.FrmHousingAssistance.chkActiveDutyYes.Checked = True
                main.chkEmploymentAssistance.Checked = True
                Forms.FrmEmploymentAssistance.rbtnPartTime.Checked = True
                Forms.FrmEmploymentAssistance.rbtnResumeYes.Checked = True
                Forms.FrmEmploymentAssistance.rbtnCriminalHistoryNo.Checked = True
                Forms.FrmEmploymentAssistance.chkInterviewTraining.Checked = True
                Forms.FrmEmploymentAssistance.btnEmploymentAssistanceSubmit.PerformClick()
                main.chkHouseholdItems.Checked = True
                Forms.FrmHouseholdItems.chkToaster.Checked = True
                ' The spinner value 2 comes back as 2L because SQLite hands integer columns back
                ' as Int64.
                Forms.FrmHouseholdItems.nmcPotsAndPans.Value = 2
                Forms.FrmHouseholdItems.cboSheets.Text = "Twin"
                main.chkHygieneItems.Checked = True
                Forms.FrmHygieneItems.chkFemale.Checked = True
                Forms.FrmHygieneItems.nmcGirls.Value = 3
                SubmitServices(main)

                Dim person As Dictionary(Of String, Object) = Assert.Single(Rows("personal_information"))
                Assert.Equal("O'Brien", person("last_name"))
                Assert.Equal("123456789", person("SSN"))
                Assert.Equal("Male", person("sex"))
                Dim money As Dictionary(Of String, Object) = Assert.Single(Rows("financial_information"))
                Assert.Equal("6789", money("SSN_last_four"))
                Assert.Equal("SSI", money("SSI"))
                Assert.Equal("", money("TANF"))
                Dim services As Dictionary(Of String, Object) = Assert.Single(Rows("services_requested"))
                ' services_requested is one row in which each ticked service's column holds that
                ' service's display name.
                Assert.Equal({"Clothing", "Food", "Hygiene Items", "Household Items", "Furniture", "Other", "Housing Assistance", "Employment Assistance"},
                             {"clothing", "food", "hygiene_items", "household_items", "furniture", "other", "housing_assistance", "employment_assistance"}.Select(Function(column) services(column)))
                Assert.Equal("Yes", Assert.Single(Rows("food"))("food"))
                Assert.Equal("Yes", Assert.Single(Rows("furniture"))("furniture"))
                Assert.Equal("bus pass", Assert.Single(Rows("other"))("other"))
                Dim housing As Dictionary(Of String, Object) = Assert.Single(Rows("housing_assistance"))
                ' Permanent housing reads "No" because only transitional and active duty were
                ' ticked.
                Assert.Equal({"Yes", "No", "Yes"}, {housing("transitional_housing"), housing("permanent_housing"), housing("active_duty")})
                Dim employment As Dictionary(Of String, Object) = Assert.Single(Rows("employment_assistance"))
                Assert.Equal({"Part Time", "Yes", "Yes", "No"}, {employment("work_type"), employment("interview_training"), employment("has_resume"), employment("has_criminal_history")})
                Dim household As Dictionary(Of String, Object) = Assert.Single(Rows("household_items"))
                Assert.Equal({"Yes", "No", 2L, "Twin"}, {household("toaster"), household("dishes"), household("pots_and_pans"), household("bed_sheets")})
                Dim hygiene As Dictionary(Of String, Object) = Assert.Single(Rows("hygiene_items"))
                ' Only the female box was ticked, so male is "No" and boys is the untouched count
                ' 0.
                Assert.Equal({"No", "Yes", 0L, 3L}, {hygiene("male"), hygiene("female"), hygiene("boys"), hygiene("girls")})
                Dim clothing As Dictionary(Of String, Object) = Assert.Single(Rows("clothing_items"))
                ' Dresses was never answered and is stored as "", unlike household checkboxes such
                ' as dishes, which store "No".
                Assert.Equal({"O'Brien", "T-Shirt", "Parka", ""}, {clothing("last_name"), clothing("shirt_type"), clothing("coat_type"), clothing("dresses")})
            End Sub)
    End Sub

    <Fact>
    Public Sub SubmitStoresUnansweredChoicesAsEmptyAndWritesNoRowForUntickedServices()
        RunProgram(
            Sub(main)
                EnterPersonalAndIncome(main, "Smith", "6789")
                main.chkEmploymentAssistance.Checked = True
                SubmitServices(main)

                ' With neither sex option chosen, sex is stored as "".
                Assert.Equal("", Assert.Single(Rows("personal_information"))("sex"))
                Dim employment As Dictionary(Of String, Object) = Assert.Single(Rows("employment_assistance"))
                ' Unanswered radio choices store "", while the unticked job-leads checkbox stores
                ' "No".
                Assert.Equal({"", "No", "", ""}, {employment("work_type"), employment("job_leads"), employment("has_resume"), employment("has_criminal_history")})
                Dim services As Dictionary(Of String, Object) = Assert.Single(Rows("services_requested"))
                Assert.Equal({"", "Employment Assistance"}, {services("clothing"), services("employment_assistance")})
                ' An unticked service writes no row at all to its table, not a row of blanks.
                For Each table As String In {"housing_assistance", "food", "furniture", "hygiene_items", "other", "household_items", "clothing_items"}
                    Assert.Empty(Rows(table))
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub ReturningClientFillsThePagesAndWarnsOfAVisitUnderThirtyDaysAgo()
        ' 5 and 45 days fall on either side of the 30-day warning threshold, so one run should
        ' warn and the other should not.
        For Each daysAgo As Integer In {5, 45}
            RunProgram(
                Sub(main)
                    StoreClient(daysAgo)
                    LookUp(main, "Smith")
                    Assert.True(main.grpPersonalInfo.Visible)
                    Assert.Equal({"Dana", "Smith", "123", "45", "6789", "12180", "1980"}, {main.txtFirstName.Text, main.txtLastName.Text, main.txtSSN1.Text, main.txtSSN2.Text, main.txtSSN3.Text, main.txtZipCode.Text, main.txtBirthYear.Text})
                    Assert.True(main.rbtnFemale.Checked)
                    Assert.True(main.chkREST.Checked)
                    Assert.False(main.chkSupportiveHousing.Checked)
                    ' The seeded eighty-plus count of 2 and stored total of 3 both reach the form.
                    Assert.Equal(2, main.nmcEightyPlus.Value)
                    Assert.Equal("3", main.lblTotalDependents.Text)
                    ' Stepping the eighty-plus spinner from 2 to 1 drops the total label from 3 to
                    ' 2, so the label follows the spinner after a lookup.
                    main.nmcEightyPlus.DownButton()
                    Assert.Equal("2", main.lblTotalDependents.Text)
                    Assert.Equal({"1500", "120", "300", "700", "0", "80", "40"}, {main.txtIncome.Text, main.txtUtilities.Text, main.txtFood.Text, main.txtResedentialPayment.Text, main.txtAutomotivePayment.Text, main.txtInsurancePayment.Text, main.txtMiscExpenses.Text})
                    Assert.Equal({True, True, True, False}, {main.chkIncomeSSI.Checked, main.chkIncomeFoodStamps.Checked, main.chkIncomeTANF.Checked, main.chkIncomeSSDI.Checked})
                    Assert.StartsWith("Date of Last Visit: ", main.lblLastSubmission.Text)
                    ' The warning appears only when daysAgo is under 30: true for 5, false for 45.
                    Assert.Equal(daysAgo < 30, Messages.Contains("This client has requested services within the last 30 days!"))
                End Sub)
        Next
    End Sub

    <Fact>
    Public Sub ReturningClientWithNoMatchSaysSoAndRestarts()
        RunProgram(
            Sub(main)
                StoreClient(45)
                ' A miss shows one message, clears nothing into the fields and restarts, leaving
                ' the client options group visible.
                ExpectRestart(Sub() LookUp(main, "Smyth"))
                Assert.Equal({"There is no record that matches that input"}, Messages)
                Assert.Equal("", main.txtFirstName.Text)
                Assert.True(main.grpClientOptions.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub ReturningClientWithoutAFinancialRowOrWithANullColumnLeavesTheNextLookupWorking()
        RunProgram(
            Sub(main)
                StoreClient(45)
                ' With no financial row, the lookup still fills the personal page and leaves the
                ' income box empty instead of failing.
                Execute("delete from financial_information")
                LookUp(main, "Smith")
                Assert.Equal("Dana", main.txtFirstName.Text)
                Assert.Equal("", main.txtIncome.Text)

                ' A null city makes the lookup throw InvalidCastException. Once city is restored,
                ' ClickLink returns to client options and the same lookup succeeds, showing the
                ' failed lookup left nothing that blocks the next one.
                Execute("update personal_information set city = null")
                ClickLink(main.lblLinkClientOptions)
                Assert.Throws(Of InvalidCastException)(Sub() LookUp(main, "Smith"))
                Execute("update personal_information set city = 'Troy'")
                ClickLink(main.lblLinkClientOptions)
                LookUp(main, "Smith")
                Assert.Equal("Troy", main.txtCity.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SubmitAfterALookupReplacesTheClientsPersonalAndFinancialRows()
        RunProgram(
            Sub(main)
                StoreClient(45)
                ' A second financial row with the same last four but another last name checks that
                ' resubmission replaces only the looked-up client's row.
                Execute("insert into financial_information (last_name, SSN_last_four, gross_monthly_income) values ('Jones', '6789', '900')")
                LookUp(main, "Smith")
                main.txtFirstName.Text = "Danielle"
                main.txtLastName.Text = "Smith-Lee"
                main.btnPersonalNext.PerformClick()
                main.txtIncome.Text = "2000"
                main.btnIncomeNext.PerformClick()
                SubmitServices(main)

                ' A single personal row remains even though the last name changed from Smith to
                ' Smith-Lee, so the old row is replaced rather than kept beside the new one.
                Dim person As Dictionary(Of String, Object) = Assert.Single(Rows("personal_information"))
                Assert.Equal({"Danielle", "Smith-Lee"}, {person("first_name"), person("last_name")})
                Dim money As List(Of Dictionary(Of String, Object)) = Rows("financial_information")
                ' Sorting makes the check independent of row order: Jones keeps 900, and the
                ' client's row now carries the new name and income 2000.
                Assert.Equal({"Jones:900", "Smith-Lee:2000"}, money.Select(Function(row) row("last_name") & ":" & row("gross_monthly_income")).OrderBy(Function(row) row))
                Assert.Single(Rows("services_requested"))
            End Sub)
    End Sub
End Class
