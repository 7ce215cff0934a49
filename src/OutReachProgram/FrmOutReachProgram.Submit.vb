' Saves one client's intake form to the OutReach database when the submit button is clicked,
' writing each value straight from the form's controls into SQL text. The click handler first
' copies the main form's values into the personal, contact, services and financial manager objects
' and advances the progress bar. It then optionally deletes an earlier record, inserts one row
' each into personal_information, financial_information and services_requested, and inserts one
' detail row per checked service, reading extra values from the helper forms. Every table is
' written on its own connection, opened just before its statement and closed right after, and the
' whole save ends by restarting the application.
Option Explicit On

Partial Public Class FrmOutReachProgram
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Doubles every single quote so a value stays inside the quoted string literal it is placed
    ''' in, for example O'Brien becomes O''Brien. Every free-text control value below goes through
    ''' it, while numeric control values and dateCurrent are concatenated directly.
    ''' </summary>
    Private Function EscapeSql(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Runs the whole save as one linear sequence: fill the manager objects, step the progress bar,
    ''' delete the looked-up record if any, insert the core rows, insert detail rows for checked
    ''' services, then restart. There is no transaction and no error handling here, so an exception
    ''' from any Open or Execute stops the sequence and leaves rows already written in place.
    ''' </summary>
    Private Sub btnServicesSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServicesSubmit.Click
        ' Requires twelve boxes to be non-empty: seven money fields, first and last name, and the
        ' three SSN parts. Middle name, address, phone, birth date and the combos are not checked.
        ' If any required box is empty the click does nothing at all, with no message. The
        ' non-short-circuit And evaluates every TextLength, which is harmless here.
        If txtIncome.TextLength > 0 And txtUtilities.TextLength > 0 And txtFood.TextLength > 0 And txtResedentialPayment.TextLength > 0 And txtAutomotivePayment.TextLength > 0 And txtInsurancePayment.TextLength > 0 And txtMiscExpenses.TextLength > 0 And txtFirstName.TextLength > 0 And txtLastName.TextLength > 0 And txtSSN1.TextLength > 0 And txtSSN2.TextLength > 0 And txtSSN3.TextLength > 0 Then
            ' The manager objects receive the same control values, but the SQL built below reads
            ' the controls again directly, not these objects.
            objPersonalInfoManager.addServiceBranch(cboBranchOfService.Text)
            objPersonalInfoManager.addEducation(cboEducation.Text)
            objPersonalInfoManager.addSSN(txtSSN1.Text, txtSSN2.Text, txtSSN3.Text)
            objPersonalInfoManager.addBirth(txtBirthMonth.Text, txtBirthDay.Text, txtBirthYear.Text)
            objPersonalInfoManager.addEthnicity(cboEthnicity.Text)
            objPersonalInfoManager.addMaritalStatus(cboMaritalStatus.Text)
            objPersonalInfoManager.addSex(rbtnMale.Checked, rbtnFemale.Checked)
            ' The dependant count is taken here from the label text, while the
            ' personal_information insert writes intTotalDependants instead.
            objPersonalInfoManager.addDependants(lblTotalDependents.Text)
            objPersonalInfoManager.addHousingStatus(cboHousingStatus.Text)

            objContactInfoManager.addLastName(txtLastName.Text)
            objContactInfoManager.addFirstName(txtFirstName.Text)
            objContactInfoManager.addMiddleName(txtMiddle.Text)
            objContactInfoManager.addStreet(txtAddress.Text)
            objContactInfoManager.addCity(txtCity.Text)
            objContactInfoManager.addZipCode(txtZipCode.Text)
            objContactInfoManager.addTelephone(txtPhoneNumberFirstDigits.Text, txtPhoneNumberSecondDigits.Text, txtPhoneNumberThirdDigits.Text)

            objServicesManager.addServiceClothing(chkClothing.Checked)
            objServicesManager.addServiceFood(chkFood.Checked)
            objServicesManager.addServiceHygene(chkHygieneItems.Checked)
            objServicesManager.addServiceHousing(chkHouseholdItems.Checked)
            objServicesManager.addServiceFurniture(chkFurniture.Checked)
            objServicesManager.addServiceEmployment(chkEmploymentAssistance.Checked)
            ' The services manager gets the free text of txtOther, whereas services_requested
            ' below stores only the word Other when chkOther is checked.
            objServicesManager.addServiceOther(txtOther.Text)
            ' Income and expense text is passed exactly as typed; nothing in this handler checks
            ' that it is numeric.
            objFinancialInfoManager.addGrossMonIn(txtIncome.Text)
            objFinancialInfoManager.addSSI(chkIncomeSSI.Checked)
            objFinancialInfoManager.addSSDI(chkIncomeSSDI.Checked)
            objFinancialInfoManager.addGenPubAssist(chkIncomePublicAssistance.Checked)
            objFinancialInfoManager.addTANF(chkIncomeTANF.Checked)
            objFinancialInfoManager.addVetBen(chkIncomeVeteransBenefits.Checked)
            objFinancialInfoManager.addFoodStamp(chkIncomeFoodStamps.Checked)
            objFinancialInfoManager.addUnemp(chkIncomeUnemployment.Checked)
            objFinancialInfoManager.addMedi(chkIncomeMedicare.Checked)
            objFinancialInfoManager.addEmpl(chkIncomeEmployment.Checked)
            objFinancialInfoManager.addOther(chkIncomeOther.Checked)
            objFinancialInfoManager.addRentMort(txtResedentialPayment.Text)
            objFinancialInfoManager.addUtil(txtUtilities.Text)
            objFinancialInfoManager.addFood(txtFood.Text)
            objFinancialInfoManager.addAuto(txtAutomotivePayment.Text)
            objFinancialInfoManager.addInsur(txtInsurancePayment.Text)
            objFinancialInfoManager.addMisc(txtMiscExpenses.Text)

            ' The bar advances four steps before any database work, one more after the delete
            ' phase, and one more after the personal insert, for six steps in all.
            ' intProgressCheck ends at 1 after these four assignments, then 2 and 3 after the
            ' later increments.
            prgOutReachProgram.PerformStep()
            intProgressCheck = 1

            prgOutReachProgram.PerformStep()
            intProgressCheck = 1

            prgOutReachProgram.PerformStep()
            intProgressCheck = 1

            prgOutReachProgram.PerformStep()
            intProgressCheck = 1

            ' Both connections are opened here only so the lookup delete below has connections to
            ' run on. They are closed again whether or not a delete ran.
            personalConnection.Open("Provider=sqloledb;Data Source=dbserver.example;Initial Catalog=OutReach;Trusted_Connection=yes;")
            financialConnection.Open("Provider=sqloledb;Data Source=dbserver.example;Initial Catalog=OutReach;Trusted_Connection=yes;")

            'Deletes information that is gathered from a lookup function for editing.
            If lookupFlag = 1 Then
                ' Rows are found by the search boxes used during the lookup, not by the edited
                ' name fields. This way the old record is removed even when the last name was
                ' changed in the form. The fresh insert below then stores the edited values.
                personalRecSet.Open("delete from personal_information where last_name='" & EscapeSql(txtLastNameSearch.Text) & "' and SSN_last_four='" & EscapeSql(txtLastFourSSNSearch.Text) & "'", personalConnection)
                ' Only personal_information and financial_information have their earlier rows
                ' removed. services_requested and every detail table get an additional row on each
                ' save.
                financialRecSet.Open("delete from financial_information where last_name='" & EscapeSql(txtLastNameSearch.Text) & "' and SSN_last_four='" & EscapeSql(txtLastFourSSNSearch.Text) & "'", financialConnection)
            End If

            ' Closing here lets the same connection objects be opened again for the inserts, which
            ' open them separately.
            personalConnection.Close()
            financialConnection.Close()

            ' Cleared so the delete applies only to the first save after a lookup.
            lookupFlag = 0

            prgOutReachProgram.PerformStep()
            intProgressCheck += 1

            ' Each insert below builds its full statement into the shared Sql variable,
            ' overwriting the previous one, so each Execute must run before the next table's
            ' statement is started.
            personalConnection.Open("Provider=sqloledb;Data Source=dbserver.example;Initial Catalog=OutReach;Trusted_Connection=yes;")

            'add to personal_information table
            Sql = "insert into personal_information (first_name, last_name, MI, SSN, SSN_first_three, SSN_second_two, SSN_last_four, address, city, state, zip, email, phone_first_three, phone_second_three, phone_last_four, phone, education, marital_status, ethnicity, housing_status, branch_of_service, sex, birth_month, birth_day, birth_year, date_of_birth, REST, supportive_housing, DD_214, signature, [0-4_dep], [5-18_dep], [18-25_dep], [25-65_dep], [65-80_dep], [80+_dep], total_dependents, date) values ("
            ' The value list must stay in the same order and count as the 38 columns named above.
            ' Adding a column means adding its value at the matching position.
            Sql = Sql & "'" & EscapeSql(txtFirstName.Text) & "',"
            Sql = Sql & "'" & EscapeSql(txtLastName.Text) & "',"
            Sql = Sql & "'" & EscapeSql(txtMiddle.Text) & "',"
            ' The full SSN column is the three parts joined with no separator; for example, parts
            ' 123, 45 and 6789 give 123456789. The parts are also stored separately, and the last
            ' part alone is the key for every other table.
            Sql = Sql & "'" & EscapeSql(txtSSN1.Text) & EscapeSql(txtSSN2.Text) & EscapeSql(txtSSN3.Text) & "',"
            Sql = Sql & "'" & EscapeSql(txtSSN1.Text) & "',"
            Sql = Sql & "'" & EscapeSql(txtSSN2.Text) & "',"
            Sql = Sql & "'" & EscapeSql(txtSSN3.Text) & "',"
            Sql = Sql & "'" & EscapeSql(txtAddress.Text) & "',"
            Sql = Sql & "'" & EscapeSql(txtCity.Text) & "',"
            Sql = Sql & "'" & EscapeSql(txtState.Text) & "',"
            Sql = Sql & "'" & EscapeSql(txtZipCode.Text) & "',"
            Sql = Sql & "'" & EscapeSql(txtEmailAddress.Text) & "',"
            Sql = Sql & "'" & EscapeSql(txtPhoneNumberFirstDigits.Text) & "',"
            Sql = Sql & "'" & EscapeSql(txtPhoneNumberSecondDigits.Text) & "',"
            Sql = Sql & "'" & EscapeSql(txtPhoneNumberThirdDigits.Text) & "',"
            ' The phone column is likewise the three phone boxes joined without separators.
            Sql = Sql & "'" & EscapeSql(txtPhoneNumberFirstDigits.Text) & EscapeSql(txtPhoneNumberSecondDigits.Text) & EscapeSql(txtPhoneNumberThirdDigits.Text) & "',"
            Sql = Sql & "'" & EscapeSql(cboEducation.Text) & "',"
            Sql = Sql & "'" & EscapeSql(cboMaritalStatus.Text) & "',"
            Sql = Sql & "'" & EscapeSql(cboEthnicity.Text) & "',"
            Sql = Sql & "'" & EscapeSql(cboHousingStatus.Text) & "',"
            Sql = Sql & "'" & EscapeSql(cboBranchOfService.Text) & "',"

            ' Male wins if both radio buttons were somehow checked. When neither is checked an
            ' empty string is stored rather than a null.
            If (rbtnMale.Checked = True) Then
                Sql = Sql & "'Male',"
            ElseIf (rbtnFemale.Checked = True) Then
                Sql = Sql & "'Female',"
            Else : Sql = Sql & "'',"
            End If

            Sql = Sql & "'" & EscapeSql(txtBirthMonth.Text) & "',"
            Sql = Sql & "'" & EscapeSql(txtBirthDay.Text) & "',"
            Sql = Sql & "'" & EscapeSql(txtBirthYear.Text) & "',"
            ' date_of_birth is text joined with slashes, not a parsed date. Month 3, day 14, year
            ' 1970 gives 3/14/1970, and empty boxes give //.
            Sql = Sql & "'" & EscapeSql(txtBirthMonth.Text) & "/" & EscapeSql(txtBirthDay.Text) & "/" & EscapeSql(txtBirthYear.Text) & "',"

            ' Checked options store their label text and unchecked ones an empty string; nothing
            ' stores SQL NULL.
            If (chkREST.Checked = True) Then
                Sql = Sql & "'REST',"
            Else : Sql = Sql & "'',"
            End If

            If (chkSupportiveHousing.Checked = True) Then
                Sql = Sql & "'Supportive Housing',"
            Else : Sql = Sql & "'',"
            End If

            ' DD_214 and signature receive the quoted four-letter text Null, which the database
            ' stores as a string rather than as SQL NULL.
            Sql = Sql & "'Null',"
            Sql = Sql & "'Null',"

            ' Each NumericUpDown value is concatenated inside quotes, so the counts reach the
            ' database as quoted text for it to convert.
            Sql = Sql & "'" & nmcZeroToFour.Value & "',"
            Sql = Sql & "'" & nmcFiveToEighteen.Value & "',"
            Sql = Sql & "'" & nmcEighteenToTwentyFive.Value & "',"
            Sql = Sql & "'" & nmcTwentyFiveToSixtyFive.Value & "',"
            Sql = Sql & "'" & nmcSixtyFiveToEighty.Value & "',"
            Sql = Sql & "'" & nmcEightyPlus.Value & "',"

            ' The last value closes the parenthesis opened in the statement's first line, and the
            ' whole string is then executed.
            Sql = Sql & "'" & intTotalDependants & "',"
            ' dateCurrent is the same field written to every table in this submit, so all rows from
            ' one save share one date value.
            Sql = Sql & "'" & dateCurrent & "')"
            ' Executed directly on the connection with no result read back.
            personalConnection.Execute(Sql)

            ' Each table's connection is closed right after its statement, so only the delete
            ' phase ever holds two connections open at once.
            personalConnection.Close()

            prgOutReachProgram.PerformStep()
            intProgressCheck += 1

            'add to financial_information table (financialConnection)

            financialConnection.Open("Provider=sqloledb;Data Source=dbserver.example;Initial Catalog=OutReach;Trusted_Connection=yes;")

            ' This row is keyed by last name and the last SSN part only, matching the columns the
            ' lookup delete above filters on.
            Sql = "insert into financial_information (last_name, SSN_last_four, gross_monthly_income, utilities, food, rent_mortgage, automotive_payment, insurance_payment, misc_expenses, SSI, SSDI, public_assistance, other, food_stamps, veterans_benefits, unemployment, medicare_medicaid, employment, TANF) values ("
            Sql = Sql & "'" & EscapeSql(txtLastName.Text) & "',"
            ' txtSSN3 supplies SSN_last_four here and in every detail table.
            Sql = Sql & "'" & EscapeSql(txtSSN3.Text) & "',"
            Sql = Sql & "'" & EscapeSql(txtIncome.Text) & "',"
            Sql = Sql & "'" & EscapeSql(txtUtilities.Text) & "',"
            Sql = Sql & "'" & EscapeSql(txtFood.Text) & "',"
            Sql = Sql & "'" & EscapeSql(txtResedentialPayment.Text) & "',"
            Sql = Sql & "'" & EscapeSql(txtAutomotivePayment.Text) & "',"
            Sql = Sql & "'" & EscapeSql(txtInsurancePayment.Text) & "',"
            Sql = Sql & "'" & EscapeSql(txtMiscExpenses.Text) & "',"

            ' The checkbox order follows the column list (SSI, SSDI, public_assistance, other,
            ' food_stamps, and so on), not the order the manager calls used. Reordering one
            ' without the other shifts values into the wrong columns.
            If (chkIncomeSSI.Checked = True) Then
                Sql = Sql & "'SSI',"
            Else : Sql = Sql & "'',"
            End If

            If (chkIncomeSSDI.Checked = True) Then
                Sql = Sql & "'SSDI',"
            Else : Sql = Sql & "'',"
            End If

            If (chkIncomePublicAssistance.Checked = True) Then
                Sql = Sql & "'Public Assistance',"
            Else : Sql = Sql & "'',"
            End If

            If (chkIncomeOther.Checked = True) Then
                Sql = Sql & "'Other',"
            Else : Sql = Sql & "'',"
            End If

            If (chkIncomeFoodStamps.Checked = True) Then
                Sql = Sql & "'Food Stamps',"
            Else : Sql = Sql & "'',"
            End If

            If (chkIncomeVeteransBenefits.Checked = True) Then
                Sql = Sql & "'Veterans Benefits',"
            Else : Sql = Sql & "'',"
            End If

            If (chkIncomeUnemployment.Checked = True) Then
                Sql = Sql & "'Unemployment',"
            Else : Sql = Sql & "'',"
            End If

            If (chkIncomeMedicare.Checked = True) Then
                Sql = Sql & "'Medicare/Medicaid',"
            Else : Sql = Sql & "'',"
            End If

            If (chkIncomeEmployment.Checked = True) Then
                Sql = Sql & "'Employment',"
            Else : Sql = Sql & "'',"
            End If

            ' The final value carries the closing parenthesis in both branches, so whichever
            ' branch runs, the statement is complete.
            If (chkIncomeTANF.Checked = True) Then
                Sql = Sql & "'TANF')"
            Else : Sql = Sql & "'')"
            End If

            ' An error here leaves the personal_information row already inserted, and after a
            ' lookup the old financial row already deleted.
            financialConnection.Execute(Sql)
            financialConnection.Close()

            ' add to services_requested table (servicesConnection)

            servicesConnection.Open("Provider=sqloledb;Data Source=dbserver.example;Initial Catalog=OutReach;Trusted_Connection=yes;")

            ' services_requested gets one row per save, holding a label or an empty string for
            ' each service, including housing and employment assistance.
            Sql = "insert into services_requested (last_name, SSN_last_four, date, clothing, food, hygiene_items, household_items, furniture, other, housing_assistance, employment_assistance) values ("
            Sql = Sql & "'" & EscapeSql(txtLastName.Text) & "',"
            Sql = Sql & "'" & EscapeSql(txtSSN3.Text) & "',"
            ' Every detail table also stores dateCurrent, so rows from one save can be matched by
            ' last name, last SSN part and this date.
            Sql = Sql & "'" & dateCurrent & "',"

            If (chkClothing.Checked = True) Then
                Sql = Sql & "'Clothing',"
            Else : Sql = Sql & "'',"
            End If

            If (chkFood.Checked = True) Then
                Sql = Sql & "'Food',"
            Else : Sql = Sql & "'',"
            End If

            If (chkHygieneItems.Checked = True) Then
                Sql = Sql & "'Hygiene Items',"
            Else : Sql = Sql & "'',"
            End If

            If (chkHouseholdItems.Checked = True) Then
                Sql = Sql & "'Household Items',"
            Else : Sql = Sql & "'',"
            End If

            If (chkFurniture.Checked = True) Then
                Sql = Sql & "'Furniture',"
            Else : Sql = Sql & "'',"
            End If

            ' This column gets only the word Other; the typed text goes into the separate other
            ' table below.
            If (chkOther.Checked = True) Then
                Sql = Sql & "'Other',"
            Else : Sql = Sql & "'',"
            End If

            If (chkHousingAssistance.Checked = True) Then
                Sql = Sql & "'Housing Assistance',"
            Else : Sql = Sql & "'',"
            End If

            ' The detail blocks that follow run only for their checked services, in this fixed
            ' order: housing, food, furniture, hygiene, other, household, employment, clothing.
            If (chkEmploymentAssistance.Checked = True) Then
                Sql = Sql & "'Employment Assistance')"
            Else : Sql = Sql & "'')"
            End If

            servicesConnection.Execute(Sql)
            servicesConnection.Close()

            ' add to housing_assistance table (housingConnection)
            If (chkHousingAssistance.Checked = True) Then

                ' Housing details come from FrmHousingAssistance through its default instance. It
                ' supplies whatever that instance currently holds, or the controls' initial values
                ' if it was never opened.
                housingConnection.Open("Provider=sqloledb;Data Source=dbserver.example;Initial Catalog=OutReach;Trusted_Connection=yes;")

                Sql = "insert into housing_assistance (last_name, SSN_last_four, date, transitional_housing, permanent_housing, active_duty, discharge_status, eviction_homeless) values ("
                Sql = Sql & "'" & EscapeSql(txtLastName.Text) & "',"
                Sql = Sql & "'" & EscapeSql(txtSSN3.Text) & "',"
                Sql = Sql & "'" & dateCurrent & "',"

                ' Unlike the main tables, these detail flags store Yes or No, never an empty
                ' string.
                If (FrmHousingAssistance.chkTransitional.Checked = True) Then
                    Sql = Sql & "'Yes',"
                Else : Sql = Sql & "'No',"
                End If

                If (FrmHousingAssistance.chkPermanentHousingAssistance.Checked = True) Then
                    Sql = Sql & "'Yes',"
                Else : Sql = Sql & "'No',"
                End If

                If (FrmHousingAssistance.chkActiveDutyYes.Checked = True) Then
                    Sql = Sql & "'Yes',"
                Else : Sql = Sql & "'No',"
                End If

                If (FrmHousingAssistance.chkDischargeStatusYes.Checked = True) Then
                    Sql = Sql & "'Yes',"
                Else : Sql = Sql & "'No',"
                End If

                ' The last column, eviction_homeless, takes its value from chkPermanentHousingYes.
                If (FrmHousingAssistance.chkPermanentHousingYes.Checked = True) Then
                    Sql = Sql & "'Yes')"
                Else : Sql = Sql & "'No')"
                End If

                housingConnection.Execute(Sql)
                housingConnection.Close()
            End If

            ' add to food table (foodConnection)
            If (chkFood.Checked = True) Then

                ' The food table row carries no detail beyond the fixed Yes in its last column.
                foodConnection.Open("Provider=sqloledb;Data Source=dbserver.example;Initial Catalog=OutReach;Trusted_Connection=yes;")

                Sql = "insert into food (last_name, SSN_last_four, date, food) values ("
                Sql = Sql & "'" & EscapeSql(txtLastName.Text) & "',"
                Sql = Sql & "'" & EscapeSql(txtSSN3.Text) & "',"
                Sql = Sql & "'" & dateCurrent & "',"
                Sql = Sql & "'Yes')"

                foodConnection.Execute(Sql)
                foodConnection.Close()

            End If

            ' add to furniture table (furnitureConnection)

            If (chkFurniture.Checked = True) Then

                ' Furniture follows the same pattern as food: a key, a date and a constant Yes.
                furnitureConnection.Open("Provider=sqloledb;Data Source=dbserver.example;Initial Catalog=OutReach;Trusted_Connection=yes;")

                Sql = "insert into furniture (last_name, SSN_last_four, date, furniture) values ("
                Sql = Sql & "'" & EscapeSql(txtLastName.Text) & "',"
                Sql = Sql & "'" & EscapeSql(txtSSN3.Text) & "',"
                Sql = Sql & "'" & dateCurrent & "',"
                Sql = Sql & "'Yes')"

                furnitureConnection.Execute(Sql)
                furnitureConnection.Close()

            End If

            ' add to hygiene items table (hygieneConnection)

            If (chkHygieneItems.Checked = True) Then

                ' The hygiene row stores Yes or No for the two adult checkboxes, followed by boy
                ' and girl counts.
                hygieneConnection.Open("Provider=sqloledb;Data Source=dbserver.example;Initial Catalog=OutReach;Trusted_Connection=yes;")

                Sql = "insert into hygiene_items (last_name, SSN_last_four, date, male, female, boys, girls) values ("
                Sql = Sql & "'" & EscapeSql(txtLastName.Text) & "',"
                Sql = Sql & "'" & EscapeSql(txtSSN3.Text) & "',"
                Sql = Sql & "'" & dateCurrent & "',"

                If (FrmHygieneItems.chkMale.Checked = True) Then
                    Sql = Sql & "'Yes',"
                Else : Sql = Sql & "'No',"
                End If

                If (FrmHygieneItems.chkFemale.Checked = True) Then
                    Sql = Sql & "'Yes',"
                Else : Sql = Sql & "'No',"
                End If

                ' The counts come from NumericUpDown controls on FrmHygieneItems and are quoted
                ' like the dependant counts.
                Sql = Sql & "'" & FrmHygieneItems.nmcBoys.Value & "',"
                Sql = Sql & "'" & FrmHygieneItems.nmcGirls.Value & "')"

                hygieneConnection.Execute(Sql)
                hygieneConnection.Close()

            End If

            ' add to other table (otherConnection)

            If (chkOther.Checked = True) Then
                ' This is the only detail table that stores free text typed on the main form.
                otherConnection.Open("Provider=sqloledb;Data Source=dbserver.example;Initial Catalog=OutReach;Trusted_Connection=yes;")

                Sql = "insert into other (last_name, SSN_last_four, date, other) values ("
                Sql = Sql & "'" & EscapeSql(txtLastName.Text) & "',"
                Sql = Sql & "'" & EscapeSql(txtSSN3.Text) & "',"
                Sql = Sql & "'" & dateCurrent & "',"
                ' txtOther is escaped like every other free-text value and may be empty, since it
                ' is not among the required fields.
                Sql = Sql & "'" & EscapeSql(txtOther.Text) & "')"

                otherConnection.Execute(Sql)
                otherConnection.Close()
            End If

            ' add to household_items table (householdConnection)
            If (chkHouseholdItems.Checked = True) Then
                ' Household items combine four Yes or No flags, a pots-and-pans count and the
                ' sheet choice as combo text.
                householdConnection.Open("Provider=sqloledb;Data Source=dbserver.example;Initial Catalog=OutReach;Trusted_Connection=yes;")

                Sql = "insert into household_items (last_name, SSN_last_four, date, toaster, dishes, can_opener, silverware, pots_and_pans, bed_sheets) values ("
                Sql = Sql & "'" & EscapeSql(txtLastName.Text) & "',"
                Sql = Sql & "'" & EscapeSql(txtSSN3.Text) & "',"
                Sql = Sql & "'" & dateCurrent & "',"

                If (FrmHouseholdItems.chkToaster.Checked = True) Then
                    Sql = Sql & "'Yes',"
                Else : Sql = Sql & "'No',"
                End If

                If (FrmHouseholdItems.chkDishes.Checked = True) Then
                    Sql = Sql & "'Yes',"
                Else : Sql = Sql & "'No',"
                End If

                If (FrmHouseholdItems.chkCanOpener.Checked = True) Then
                    Sql = Sql & "'Yes',"
                Else : Sql = Sql & "'No',"
                End If

                If (FrmHouseholdItems.chkSilverware.Checked = True) Then
                    Sql = Sql & "'Yes',"
                Else : Sql = Sql & "'No',"
                End If

                Sql = Sql & "'" & FrmHouseholdItems.nmcPotsAndPans.Value & "',"
                Sql = Sql & "'" & EscapeSql(FrmHouseholdItems.cboSheets.Text) & "')"

                householdConnection.Execute(Sql)
                householdConnection.Close()
            End If

            ' add to employment_assistance table (employmentConnection)
            If (chkEmploymentAssistance.Checked = True) Then
                ' Employment details come from FrmEmploymentAssistance, read through its default
                ' instance like the other helper forms.
                employmentConnection.Open("Provider=sqloledb;Data Source=dbserver.example;Initial Catalog=OutReach;Trusted_Connection=yes;")

                Sql = "insert into employment_assistance (last_name, SSN_last_four, date, work_type, job_leads, computer_training, resume, occupational_skills_assessment, interview_training, post_employment_counseling, has_resume, has_criminal_history) values ("
                Sql = Sql & "'" & EscapeSql(txtLastName.Text) & "',"
                Sql = Sql & "'" & EscapeSql(txtSSN3.Text) & "',"
                Sql = Sql & "'" & dateCurrent & "',"

                ' Work type and the two yes/no radio pairs each have three outcomes. If neither
                ' button in a pair is checked, an empty string is stored.
                If (FrmEmploymentAssistance.rbtnFullTime.Checked = True) Then
                    Sql = Sql & "'Full Time',"
                ElseIf (FrmEmploymentAssistance.rbtnPartTime.Checked = True) Then
                    Sql = Sql & "'Part Time',"
                Else : Sql = Sql & "'',"
                End If

                If (FrmEmploymentAssistance.chkJobLeads.Checked = True) Then
                    Sql = Sql & "'Yes',"
                Else : Sql = Sql & "'No',"
                End If

                If (FrmEmploymentAssistance.chkComputerTraining.Checked = True) Then
                    Sql = Sql & "'Yes',"
                Else : Sql = Sql & "'No',"
                End If

                If (FrmEmploymentAssistance.chkResume.Checked = True) Then
                    Sql = Sql & "'Yes',"
                Else : Sql = Sql & "'No',"
                End If

                If (FrmEmploymentAssistance.chkOccupationalSkillsAssessment.Checked = True) Then
                    Sql = Sql & "'Yes',"
                Else : Sql = Sql & "'No',"
                End If

                If (FrmEmploymentAssistance.chkInterviewTraining.Checked = True) Then
                    Sql = Sql & "'Yes',"
                Else : Sql = Sql & "'No',"
                End If

                If (FrmEmploymentAssistance.chkCounceling.Checked = True) Then
                    Sql = Sql & "'Yes',"
                Else : Sql = Sql & "'No',"
                End If

                ' has_resume comes from the radio pair, while the resume column above comes from
                ' the separate chkResume service checkbox.
                If (FrmEmploymentAssistance.rbtnResumeYes.Checked = True) Then
                    Sql = Sql & "'Yes',"
                ElseIf (FrmEmploymentAssistance.rbtnResumeNo.Checked = True) Then
                    Sql = Sql & "'No',"
                Else : Sql = Sql & "'',"
                End If

                ' The closing parenthesis is again written in every branch of the last value.
                If (FrmEmploymentAssistance.rbtnCriminalHistoryYes.Checked = True) Then
                    Sql = Sql & "'Yes')"

                ElseIf (FrmEmploymentAssistance.rbtnCriminalHistoryNo.Checked = True) Then
                    Sql = Sql & "'No')"

                Else : Sql = Sql & "'')"
                End If

                employmentConnection.Execute(Sql)
                employmentConnection.Close()
            End If

            ' add to clothing_items table (clothingConnection)
            If (chkClothing.Checked = True) Then
                ' The clothing row has 31 columns: the three key columns plus 14 item and size
                ' pairs.
                clothingConnection.Open("Provider=sqloledb;Data Source=dbserver.example;Initial Catalog=OutReach;Trusted_Connection=yes;")

                Sql = "insert into clothing_items (last_name, SSN_last_four, date, winter_hat_type, winter_hat_size, gloves_type, gloves_size, scarf_type, scarf_size, coat_type, coat_size, male_pants_type, male_pants_size, female_pants_type, female_pants_size, long_johns, long_johns_size, shirt_type, shirt_size, shoes_type, shoes_size, summer_hat_type, summer_hat_size, shorts_type, shorts_size, socks_type, socks_size, belt_type, belt_size, dresses, dress_size) values ("
                Sql = Sql & "'" & EscapeSql(txtLastName.Text) & "',"
                Sql = Sql & "'" & EscapeSql(txtSSN3.Text) & "',"
                Sql = Sql & "'" & dateCurrent & "',"

                Sql = Sql & "'" & EscapeSql(FrmClothingItems.cboHatWinter.Text) & "',"
                Sql = Sql & "'" & EscapeSql(FrmClothingItems.cboHatWinterSize.Text) & "',"
                Sql = Sql & "'" & EscapeSql(FrmClothingItems.cboGloves.Text) & "',"
                Sql = Sql & "'" & EscapeSql(FrmClothingItems.cboGlovesSize.Text) & "',"
                Sql = Sql & "'" & EscapeSql(FrmClothingItems.cboScarf.Text) & "',"
                Sql = Sql & "'" & EscapeSql(FrmClothingItems.cboScarfSize.Text) & "',"
                Sql = Sql & "'" & EscapeSql(FrmClothingItems.cboCoat.Text) & "',"
                Sql = Sql & "'" & EscapeSql(FrmClothingItems.cboCoatSize.Text) & "',"
                Sql = Sql & "'" & EscapeSql(FrmClothingItems.cboMPants.Text) & "',"
                Sql = Sql & "'" & EscapeSql(FrmClothingItems.cboMPantsSize.Text) & "',"
                Sql = Sql & "'" & EscapeSql(FrmClothingItems.cboFPants.Text) & "',"
                Sql = Sql & "'" & EscapeSql(FrmClothingItems.cboFPantsSize.Text) & "',"

                ' Long johns and dresses store an empty string when unchecked, not No as the other
                ' detail tables do.
                If (FrmClothingItems.chkLongJohns.Checked = True) Then
                    Sql = Sql & "'Yes',"
                Else : Sql = Sql & "'',"
                End If

                Sql = Sql & "'" & EscapeSql(FrmClothingItems.cboLongJohnsSize.Text) & "',"
                Sql = Sql & "'" & EscapeSql(FrmClothingItems.cboShirt.Text) & "',"
                Sql = Sql & "'" & EscapeSql(FrmClothingItems.cboShirtSize.Text) & "',"
                Sql = Sql & "'" & EscapeSql(FrmClothingItems.cboShoes.Text) & "',"
                Sql = Sql & "'" & EscapeSql(FrmClothingItems.cboShoesSize.Text) & "',"
                Sql = Sql & "'" & EscapeSql(FrmClothingItems.cboHatSummer.Text) & "',"
                Sql = Sql & "'" & EscapeSql(FrmClothingItems.cboHatSummerSize.Text) & "',"
                Sql = Sql & "'" & EscapeSql(FrmClothingItems.cboShorts.Text) & "',"
                Sql = Sql & "'" & EscapeSql(FrmClothingItems.cboShortsSize.Text) & "',"
                Sql = Sql & "'" & EscapeSql(FrmClothingItems.cboSocks.Text) & "',"
                Sql = Sql & "'" & EscapeSql(FrmClothingItems.cboSocksSize.Text) & "',"
                Sql = Sql & "'" & EscapeSql(FrmClothingItems.cboBelt.Text) & "',"
                Sql = Sql & "'" & EscapeSql(FrmClothingItems.cboBeltSize.Text) & "',"

                If (FrmClothingItems.chkDresses.Checked = True) Then
                    Sql = Sql & "'Yes',"
                Else : Sql = Sql & "'',"
                End If

                ' Size combos are written even when their item is unchecked, so an unchecked item
                ' can still carry a size.
                Sql = Sql & "'" & EscapeSql(FrmClothingItems.cboDressesSize.Text) & "')"

                clothingConnection.Execute(Sql)
                clothingConnection.Close()
            End If

            ' The first name is shown exactly as typed, without the escaping used in the SQL.
            MessageBox.Show("You have successfully updated " & txtFirstName.Text & "'s client information. The application will now restart.")
            ' Restarting discards all form state, including the lookup flag and the helper forms'
            ' default instances. The next client therefore starts from freshly created forms.
            Application.Restart()

        End If

    End Sub

End Class
