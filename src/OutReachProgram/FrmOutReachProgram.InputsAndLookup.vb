' Handles the client intake form's input rules and its returning-client lookup. Six age-band
' spinners keep a running dependant count in intTotalDependants and lblTotalDependents, each
' through a mirror field that holds the spinner's last value. Key filters and auto-advance shape
' the SSN, birth date, phone and ZIP boxes, and each service checkbox opens a companion form, or
' resets that form and the shared flags before closing it. The returning-client button searches by
' last name and last four SSN digits over ADODB, fills the personal fields, then the financial
' ones, and warns about a visit under 30 days ago. Files dropped on DD214 or Signature are listed
' by path.
Imports ADODB

Partial Public Class FrmOutReachProgram
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each event moves the total by the change from the value last seen, which intZeroToFour
    ''' mirrors, so a jump of several (a typed number or a lookup) keeps the total in step.
    ''' </summary>
    Private Sub nmcZeroToFour_ValueChanged(sender As Object, e As EventArgs) Handles nmcZeroToFour.ValueChanged
        ' The comparison picks the direction of the change. With the mirror at 2 and the spinner
        ' moved to 5, the total rises by 3 and the mirror becomes 5.
        If nmcZeroToFour.Value > intZeroToFour Then
            intTotalDependants += nmcZeroToFour.Value - intZeroToFour
            lblTotalDependents.Text = intTotalDependants.ToString()
            ' The mirror must take the new value after the total moves. A stale mirror would make
            ' the next event count the same change twice.
            intZeroToFour = nmcZeroToFour.Value
        Else
            ' The Else branch also covers an unchanged value, where the difference is 0 and the
            ' total stays put. With the mirror at 5 and the spinner set to 1, the total drops by
            ' 4.
            intTotalDependants -= intZeroToFour - nmcZeroToFour.Value
            lblTotalDependents.Text = intTotalDependants.ToString()
            intZeroToFour = nmcZeroToFour.Value
        End If
    End Sub

    ''' <summary>
    ''' Same bookkeeping as the zero-to-four counter, with intFiveToEighteen as the mirror.
    ''' </summary>
    Private Sub nmcFiveToEighteen_ValueChanged(sender As Object, e As EventArgs) Handles nmcFiveToEighteen.ValueChanged
        If nmcFiveToEighteen.Value > intFiveToEighteen Then
            ' A jump from 0 to 3, typed or loaded by the lookup, adds 3 in this single event.
            intTotalDependants += nmcFiveToEighteen.Value - intFiveToEighteen
            lblTotalDependents.Text = intTotalDependants.ToString()
            intFiveToEighteen = nmcFiveToEighteen.Value

        Else
            ' Lowering the spinner from 3 to 1 subtracts 2, so the total stays equal to the sum of
            ' all six mirrors.
            intTotalDependants -= intFiveToEighteen - nmcFiveToEighteen.Value
            lblTotalDependents.Text = intTotalDependants.ToString()
            intFiveToEighteen = nmcFiveToEighteen.Value
        End If
    End Sub

    ''' <summary>
    ''' Same bookkeeping, with intEighteenToTwentyFive as the mirror.
    ''' </summary>
    Private Sub nmcEighteenToTwentyFive_ValueChanged(sender As Object, e As EventArgs) Handles nmcEighteenToTwentyFive.ValueChanged
        If nmcEighteenToTwentyFive.Value > intEighteenToTwentyFive Then
            ' The increase is the new value minus the mirror, so a single event can add several
            ' dependants.
            intTotalDependants += nmcEighteenToTwentyFive.Value - intEighteenToTwentyFive
            lblTotalDependents.Text = intTotalDependants.ToString()
            intEighteenToTwentyFive = nmcEighteenToTwentyFive.Value
        Else
            ' The mirror is read before it is overwritten below, so the subtraction uses the
            ' previous value.
            intTotalDependants -= intEighteenToTwentyFive - nmcEighteenToTwentyFive.Value
            lblTotalDependents.Text = intTotalDependants.ToString()
            intEighteenToTwentyFive = nmcEighteenToTwentyFive.Value
        End If
    End Sub

    ''' <summary>
    ''' Same bookkeeping, with intTwentyFiveToSixtyFive as the mirror.
    ''' </summary>
    Private Sub nmcTwentyFiveToSixtyFive_ValueChanged(sender As Object, e As EventArgs) Handles nmcTwentyFiveToSixtyFive.ValueChanged
        If nmcTwentyFiveToSixtyFive.Value > intTwentyFiveToSixtyFive Then
            ' The label is rewritten on every change, so it shows the running total after each
            ' step.
            intTotalDependants += nmcTwentyFiveToSixtyFive.Value - intTwentyFiveToSixtyFive
            lblTotalDependents.Text = intTotalDependants.ToString()
            intTwentyFiveToSixtyFive = nmcTwentyFiveToSixtyFive.Value
        Else
            ' A decrease subtracts the gap between the old and new values, never the whole spinner
            ' value.
            intTotalDependants -= intTwentyFiveToSixtyFive - nmcTwentyFiveToSixtyFive.Value
            lblTotalDependents.Text = intTotalDependants.ToString()
            intTwentyFiveToSixtyFive = nmcTwentyFiveToSixtyFive.Value
        End If
    End Sub

    ''' <summary>
    ''' Same bookkeeping, with intSixtyFiveToEighty as the mirror.
    ''' </summary>
    Private Sub nmcSixtyFiveToEighty_ValueChanged(sender As Object, e As EventArgs) Handles nmcSixtyFiveToEighty.ValueChanged
        If nmcSixtyFiveToEighty.Value > intSixtyFiveToEighty Then
            ' The other age bands follow the same pattern, so the total stays the sum of all six
            ' spinners.
            intTotalDependants += nmcSixtyFiveToEighty.Value - intSixtyFiveToEighty
            lblTotalDependents.Text = intTotalDependants.ToString()
            intSixtyFiveToEighty = nmcSixtyFiveToEighty.Value
        Else
            intTotalDependants -= intSixtyFiveToEighty - nmcSixtyFiveToEighty.Value
            lblTotalDependents.Text = intTotalDependants.ToString()
            intSixtyFiveToEighty = nmcSixtyFiveToEighty.Value
        End If
    End Sub

    ''' <summary>
    ''' Same bookkeeping, with intEightyPlus as the mirror.
    ''' </summary>
    Private Sub nmcEightyPlus_ValueChanged(sender As Object, e As EventArgs) Handles nmcEightyPlus.ValueChanged
        If nmcEightyPlus.Value > intEightyPlus Then
            ' A new value above the mirror adds the difference. With the mirror at 1 and the value
            ' 4, the total rises by 3.
            intTotalDependants += nmcEightyPlus.Value - intEightyPlus
            lblTotalDependents.Text = intTotalDependants.ToString()
            intEightyPlus = nmcEightyPlus.Value
        Else
            ' Setting the spinner back to 0 takes off all of this band's share, which is the full
            ' mirror value.
            intTotalDependants -= intEightyPlus - nmcEightyPlus.Value
            lblTotalDependents.Text = intTotalDependants.ToString()
            intEightyPlus = nmcEightyPlus.Value
        End If
    End Sub

    ''' <summary>
    ''' Control characters pass the filter, so Backspace and editing shortcuts still reach the box.
    ''' Any other non-digit key is swallowed.
    ''' </summary>
    Private Sub txtLastFourSSNSearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtLastFourSSNSearch.KeyPress
        ' A key is blocked only when it is neither a digit nor a control character. Setting
        ' Handled stops it before it changes the text.
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The ZIP code box uses the same digit-only filter.
    ''' </summary>
    Private Sub txtZipCode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtZipCode.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The three SSN boxes each use the digit-only filter, which works together with the
    ''' auto-advance handlers further down.
    ''' </summary>
    Private Sub txtSSN1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSSN1.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtSSN2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSSN2.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtSSN3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSSN3.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The birth month, day and year boxes use the same filter, so the month and day can fill to
    ''' MaxLength with digits only.
    ''' </summary>
    Private Sub txtBirthMonth_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtBirthMonth.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtBirthDay_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtBirthDay.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtBirthYear_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtBirthYear.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The three phone number boxes share this filter as well.
    ''' </summary>
    Private Sub txtPhoneNumberFirstDigits_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPhoneNumberFirstDigits.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtPhoneNumberSecondDigits_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPhoneNumberSecondDigits.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtPhoneNumberThirdDigits_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPhoneNumberThirdDigits.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Focus moves on only when the text reaches the box's MaxLength. Text set from code, such as
    ''' the lookup's SSN fill, raises this event too and can move focus.
    ''' </summary>
    Private Sub txtSSN1_TextChanged(sender As Object, e As EventArgs) Handles txtSSN1.TextChanged
        If txtSSN1.Text.Length = txtSSN1.MaxLength Then
            txtSSN2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Filling the second SSN box sends focus to the last one.
    ''' </summary>
    Private Sub txtSSN2_TextChanged(sender As Object, e As EventArgs) Handles txtSSN2.TextChanged
        If txtSSN2.Text.Length = txtSSN2.MaxLength Then
            txtSSN3.Focus()
        End If
    End Sub

    ''' <summary>
    ''' A full month box moves focus to the day box, and a full day box moves it to the year box.
    ''' </summary>
    Private Sub txtBirthMonth_TextChanged(sender As Object, e As EventArgs) Handles txtBirthMonth.TextChanged
        If txtBirthMonth.Text.Length = txtBirthMonth.MaxLength Then
            txtBirthDay.Focus()
        End If
    End Sub

    Private Sub txtBirthDay_TextChanged(sender As Object, e As EventArgs) Handles txtBirthDay.TextChanged
        If txtBirthDay.Text.Length = txtBirthDay.MaxLength Then
            txtBirthYear.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The phone parts advance the same way, from first to second to third.
    ''' </summary>
    Private Sub txtPhoneNumberFirstDigits_TextChanged(sender As Object, e As EventArgs) Handles txtPhoneNumberFirstDigits.TextChanged
        If txtPhoneNumberFirstDigits.Text.Length = txtPhoneNumberFirstDigits.MaxLength Then
            txtPhoneNumberSecondDigits.Focus()
        End If
    End Sub

    Private Sub txtPhoneNumberSecondDigits_TextChanged(sender As Object, e As EventArgs) Handles txtPhoneNumberSecondDigits.TextChanged
        If txtPhoneNumberSecondDigits.Text.Length = txtPhoneNumberSecondDigits.MaxLength Then
            txtPhoneNumberThirdDigits.Focus()
        End If
    End Sub


    ''' <summary>
    ''' Checking opens the clothing form and shows one item group based on monthCurrent. Unchecking
    ''' runs no branch here, so the clothing form is left as it is.
    ''' </summary>
    Private Sub chkClothing_CheckedChanged(sender As Object, e As EventArgs) Handles chkClothing.CheckedChanged
        If chkClothing.Checked = True Then
            FrmClothingItems.Show()
            ' Both bounds are strict, so months 4 through 9 show the summer group. For example,
            ' "9" gives summer and "10" or "3" give winter.
            If CInt(monthCurrent) < 10 And CInt(monthCurrent) > 3 Then
                FrmClothingItems.grpSummerItems.Visible = True
                FrmClothingItems.grpSummerItems.BringToFront()
            Else
                FrmClothingItems.grpWinterItems.Visible = True
                FrmClothingItems.grpWinterItems.BringToFront()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Checking only shows the housing form. The ElseIf test matches every unchecked state, so it
    ''' works as a plain Else.
    ''' </summary>
    Private Sub chkHousingAssistance_CheckedChanged(sender As Object, e As EventArgs) Handles chkHousingAssistance.CheckedChanged
        If chkHousingAssistance.Checked = True Then
            FrmHousingAssistance.Show()
        ElseIf chkHousingAssistance.Checked = False Then
            ' The housing form's checkboxes and four text boxes are reset before Close, so the
            ' choices it held are cleared as it leaves. Because the form is reached through its
            ' default instance, this works even if the form was never shown.
            FrmHousingAssistance.chkActiveDutyYes.Checked = False
            FrmHousingAssistance.chkActiveDutyNo.Checked = False
            FrmHousingAssistance.chkDischargeStatusNo.Checked = False
            FrmHousingAssistance.chkDischargeStatusYes.Checked = False
            FrmHousingAssistance.chkPermanentHousingNo.Checked = False
            FrmHousingAssistance.chkPermanentHousingYes.Checked = False
            FrmHousingAssistance.chkPermanentHousingAssistance.Checked = False
            FrmHousingAssistance.chkTransitional.Checked = False
            FrmHousingAssistance.TextBox1.Clear()
            FrmHousingAssistance.TextBox2.Clear()
            FrmHousingAssistance.TextBox3.Clear()
            FrmHousingAssistance.TextBox4.Clear()
            FrmHousingAssistance.Close()
        End If
    End Sub

    ''' <summary>
    ''' Unchecking resets the employment form's checkboxes and radio buttons, and also the
    ''' module-level flags that hold employment choices outside that form.
    ''' </summary>
    Private Sub chkEmploymentAssistance_CheckedChanged(sender As Object, e As EventArgs) Handles chkEmploymentAssistance.CheckedChanged
        If chkEmploymentAssistance.Checked = True Then
            FrmEmploymentAssistance.Show()
        ElseIf chkEmploymentAssistance.Checked = False Then
            FrmEmploymentAssistance.chkComputerTraining.Checked = False
            FrmEmploymentAssistance.chkCounceling.Checked = False
            FrmEmploymentAssistance.chkInterviewTraining.Checked = False
            FrmEmploymentAssistance.chkJobLeads.Checked = False
            FrmEmploymentAssistance.chkOccupationalSkillsAssessment.Checked = False
            FrmEmploymentAssistance.chkResume.Checked = False
            FrmEmploymentAssistance.rbtnCriminalHistoryNo.Checked = False
            FrmEmploymentAssistance.rbtnCriminalHistoryYes.Checked = False
            FrmEmploymentAssistance.rbtnFullTime.Checked = False
            FrmEmploymentAssistance.rbtnPartTime.Checked = False
            FrmEmploymentAssistance.rbtnResumeNo.Checked = False
            FrmEmploymentAssistance.rbtnResumeYes.Checked = False
            ' These flags are shared with code outside this form, so clearing only the controls
            ' would leave earlier employment answers in place.
            boolFullTime = False
            boolJobLeads = False
            boolComputerTraining = False
            boolOwnResume = False
            boolOccupationalSkillsAssessment = False
            boolInterviewTraining = False
            boolCounseling = False
            boolCriminalHistory = False
            boolResume = False
            FrmEmploymentAssistance.Close()
        End If
    End Sub

    ''' <summary>
    ''' Unchecking clears the household form's controls and the shared household values, including
    ''' the pots-and-pans count and strBedSheets.
    ''' </summary>
    Private Sub chkHouseholdItems_CheckedChanged(sender As Object, e As EventArgs) Handles chkHouseholdItems.CheckedChanged
        If chkHouseholdItems.Checked = True Then
            FrmHouseholdItems.Show()
        ElseIf chkHouseholdItems.Checked = False Then
            FrmHouseholdItems.chkCanOpener.Checked = False
            FrmHouseholdItems.chkDishes.Checked = False
            FrmHouseholdItems.chkSilverware.Checked = False
            FrmHouseholdItems.chkToaster.Checked = False
            ' The pots-and-pans spinner and intPotsAndPans are both set to 0 here, so the control
            ' and the shared count stay in agreement.
            FrmHouseholdItems.nmcPotsAndPans.Value = 0

            boolToaster = False
            boolDishes = False
            boolCanOpener = False
            boolSilverware = False
            intPotsAndPans = 0
            strBedSheets = ""
            FrmHouseholdItems.Close()
        End If
    End Sub

    ''' <summary>
    ''' The free-text box is shown only while Other is checked. Unchecking hides it and clears it,
    ''' so hidden text is not kept.
    ''' </summary>
    Private Sub chkOther_CheckedChanged(sender As Object, e As EventArgs) Handles chkOther.CheckedChanged
        If chkOther.Checked = True Then
            txtOther.Visible = True
        ElseIf chkOther.Checked = False Then
            txtOther.Visible = False
            txtOther.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Unchecking resets the hygiene form's gender checkboxes and boy and girl counts, along with
    ''' the matching shared fields, before closing it.
    ''' </summary>
    Private Sub chkHygieneItems_CheckedChanged(sender As Object, e As EventArgs) Handles chkHygieneItems.CheckedChanged
        If chkHygieneItems.Checked = True Then
            FrmHygieneItems.Show()
        ElseIf chkHygieneItems.Checked = False Then
            FrmHygieneItems.chkMale.Checked = False
            FrmHygieneItems.chkFemale.Checked = False
            FrmHygieneItems.nmcBoys.Value = 0
            FrmHygieneItems.nmcGirls.Value = 0
            boolMale = False
            boolFemale = False
            intBoys = 0
            intGirls = 0
            FrmHygieneItems.Close()
        End If
    End Sub

    ''' <summary>
    ''' Both search boxes go through checkTextStatus first. Any earlier progress is then wiped, the
    ''' bar is advanced, and the two database queries run in order.
    ''' </summary>
    Private Sub btnReturningClient_Click(sender As Object, e As EventArgs) Handles btnReturningClient.Click
        checkTextStatus(txtLastNameSearch, 0)
        checkTextStatus(txtLastFourSSNSearch, 3)
        ' If a previous pass already advanced progress, the form is cleared and progress reset, so
        ' data from an earlier client cannot mix with this lookup.
        If intProgressCheck > 0 Then
            ClearAll()
            whiteAllInfo()
            ResetProgress()
        End If

        ' The bar moves one step only when the counter reads zero at this point, and the counter
        ' is then raised.
        If intProgressCheck = 0 Then
            prgOutReachProgram.PerformStep()
            intProgressCheck += 1
        End If

        Try
            ' The two connections are used in turn: personalConnection for the personal query and
            ' financialConnection for the financial query. Each is closed after its recordset.
            personalConnection.Open("Provider=sqloledb;Data Source=dbserver.example;Initial Catalog=OutReach;Trusted_Connection=yes;")
            ' Both connections open before either query runs. The financial connection stays open
            ' through the whole personal query.
            financialConnection.Open("Provider=sqloledb;Data Source=dbserver.example;Initial Catalog=OutReach;Trusted_Connection=yes;")
            Dim cmdPersonal As New ADODB.Command
            cmdPersonal.ActiveConnection = personalConnection
            ' The two ? markers are positional. They are filled by the Append calls in the order
            ' they are added, so that order must match the WHERE clause.
            cmdPersonal.CommandText = "select * from personal_information where last_name=? and SSN_last_four=?"
            cmdPersonal.Parameters.Append(cmdPersonal.CreateParameter("last_name", DataTypeEnum.adVarChar, ParameterDirectionEnum.adParamInput, 255, txtLastNameSearch.Text))
            cmdPersonal.Parameters.Append(cmdPersonal.CreateParameter("SSN_last_four", DataTypeEnum.adVarChar, ParameterDirectionEnum.adParamInput, 255, txtLastFourSSNSearch.Text))
            ' The command is passed as the source, so its connection and parameters are used and
            ' the ActiveConnection argument is left empty.
            personalRecSet.Open(cmdPersonal, , CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockUnspecified)

            ' EOF right after Open means no row matched. Exit Sub inside Try still runs Finally,
            ' which closes both open connections.
            If personalRecSet.EOF Then
                MsgBox("There is no record that matches that input")
                Application.Restart()
                Exit Sub
            End If

            ' Only the row the recordset is positioned on after Open is read. There is no
            ' MoveNext, so further matches are ignored.
            txtFirstName.Text = personalRecSet.Fields("first_name").Value
            txtLastName.Text = personalRecSet.Fields("last_name").Value
            txtMiddle.Text = personalRecSet.Fields("MI").Value
            ' These assignments raise the SSN TextChanged handlers above, so focus may jump
            ' between boxes while the form fills.
            txtSSN1.Text = personalRecSet.Fields("SSN_first_three").Value
            txtSSN2.Text = personalRecSet.Fields("SSN_second_two").Value
            txtSSN3.Text = personalRecSet.Fields("SSN_last_four").Value
            txtAddress.Text = personalRecSet.Fields("address").Value
            txtCity.Text = personalRecSet.Fields("city").Value
            txtState.Text = personalRecSet.Fields("state").Value
            txtZipCode.Text = personalRecSet.Fields("zip").Value
            txtEmailAddress.Text = personalRecSet.Fields("email").Value
            txtPhoneNumberFirstDigits.Text = personalRecSet.Fields("phone_first_three").Value
            txtPhoneNumberSecondDigits.Text = personalRecSet.Fields("phone_second_three").Value
            txtPhoneNumberThirdDigits.Text = personalRecSet.Fields("phone_last_four").Value
            cboEducation.Text = personalRecSet.Fields("education").Value
            cboMaritalStatus.Text = personalRecSet.Fields("marital_status").Value
            cboEthnicity.Text = personalRecSet.Fields("ethnicity").Value
            cboHousingStatus.Text = personalRecSet.Fields("housing_status").Value
            cboBranchOfService.Text = personalRecSet.Fields("branch_of_service").Value

            ' The sex column is compared to the exact strings. Any other value leaves both radio
            ' buttons as they were.
            If personalRecSet.Fields("sex").Value = "Male" Then
                rbtnMale.Checked = True
            End If

            If personalRecSet.Fields("sex").Value = "Female" Then
                rbtnFemale.Checked = True
            End If

            txtBirthMonth.Text = personalRecSet.Fields("birth_month").Value
            txtBirthDay.Text = personalRecSet.Fields("birth_day").Value
            txtBirthYear.Text = personalRecSet.Fields("birth_year").Value


            ' Flag columns store the checkbox's own label text. Only an exact match checks the
            ' box, and nothing here unchecks it.
            If personalRecSet.Fields("REST").Value = "REST" Then
                chkREST.Checked = True
            End If

            If personalRecSet.Fields("supportive_housing").Value = "Supportive Housing" Then
                chkSupportiveHousing.Checked = True
            End If

            ' Setting each spinner fires its ValueChanged handler, which moves intTotalDependants by
            ' the change. The label is then overwritten with the stored total, while
            ' intTotalDependants keeps what the handlers left.
            nmcZeroToFour.Value = personalRecSet.Fields("0-4_dep").Value
            nmcFiveToEighteen.Value = personalRecSet.Fields("5-18_dep").Value
            nmcEighteenToTwentyFive.Value = personalRecSet.Fields("18-25_dep").Value
            nmcTwentyFiveToSixtyFive.Value = personalRecSet.Fields("25-65_dep").Value
            nmcSixtyFiveToEighty.Value = personalRecSet.Fields("65-80_dep").Value
            nmcEightyPlus.Value = personalRecSet.Fields("80+_dep").Value
            lblTotalDependents.Text = personalRecSet.Fields("total_dependents").Value
            ' The date column is joined to the label as text, in whatever form the field's value
            ' converts to.
            lblLastSubmission.Text = "Date of Last Visit: " & personalRecSet.Fields("date").Value

            grpClientOptions.Visible = False
            grpPersonalInfo.Visible = True
            ' lookupFlag is set only after the personal row has loaded without error.
            lookupFlag = 1
            dateLastVisit = CDate(personalRecSet.Fields("date").Value)
            ' DateDiff with "d" counts day boundaries from the last visit to dateCurrent. A visit
            ' 19 days earlier gives 19, which triggers the warning at the end of this method.
            daysSince = DateDiff("d", dateLastVisit, dateCurrent)
            ' The personal recordset and its connection close before the financial query runs.
            ' That query uses the connection opened earlier.
            personalRecSet.Close()
            personalConnection.Close()

            Dim cmdFinancial As New ADODB.Command
            cmdFinancial.ActiveConnection = financialConnection
            ' The parameters come from the search boxes again, not from the fields just loaded, so
            ' both tables are matched on the same input.
            cmdFinancial.CommandText = "select * from financial_information where last_name=? and SSN_last_four=?"
            cmdFinancial.Parameters.Append(cmdFinancial.CreateParameter("last_name", DataTypeEnum.adVarChar, ParameterDirectionEnum.adParamInput, 255, txtLastNameSearch.Text))
            cmdFinancial.Parameters.Append(cmdFinancial.CreateParameter("SSN_last_four", DataTypeEnum.adVarChar, ParameterDirectionEnum.adParamInput, 255, txtLastFourSSNSearch.Text))
            ' A client with no financial row for the same name and digits keeps the income page
            ' empty.
            financialRecSet.Open(cmdFinancial, , CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockUnspecified)
            ' Only one financial row is read, and only when one exists. A missing row skips every
            ' income field and checkbox below.
            If Not financialRecSet.EOF Then
                txtIncome.Text = financialRecSet.Fields("gross_monthly_income").Value
                txtUtilities.Text = financialRecSet.Fields("utilities").Value
                txtFood.Text = financialRecSet.Fields("food").Value
                txtResedentialPayment.Text = financialRecSet.Fields("rent_mortgage").Value
                txtAutomotivePayment.Text = financialRecSet.Fields("automotive_payment").Value
                txtInsurancePayment.Text = financialRecSet.Fields("insurance_payment").Value
                txtMiscExpenses.Text = financialRecSet.Fields("misc_expenses").Value

                ' Each income flag column holds the label text for its checkbox. An exact match
                ' checks the box.
                If financialRecSet.Fields("SSI").Value = "SSI" Then
                    chkIncomeSSI.Checked = True
                End If

                If financialRecSet.Fields("SSDI").Value = "SSDI" Then
                    chkIncomeSSDI.Checked = True
                End If
                If financialRecSet.Fields("public_assistance").Value = "Public Assistance" Then
                    chkIncomePublicAssistance.Checked = True
                End If
                If financialRecSet.Fields("other").Value = "Other" Then
                    chkIncomeOther.Checked = True
                End If
                If financialRecSet.Fields("food_stamps").Value = "Food Stamps" Then
                    chkIncomeFoodStamps.Checked = True
                End If
                If financialRecSet.Fields("veterans_benefits").Value = "Veterans Benefits" Then
                    chkIncomeVeteransBenefits.Checked = True
                End If
                If financialRecSet.Fields("unemployment").Value = "Unemployment" Then
                    chkIncomeUnemployment.Checked = True
                End If
                If financialRecSet.Fields("medicare_medicaid").Value = "Medicare/Medicaid" Then
                    chkIncomeMedicare.Checked = True
                End If
                If financialRecSet.Fields("employment").Value = "Employment" Then
                    chkIncomeEmployment.Checked = True
                End If
                If financialRecSet.Fields("TANF").Value = "TANF" Then
                    chkIncomeTANF.Checked = True
                End If
            End If

            ' The normal path closes both here. The state checks in Finally then skip them, so
            ' nothing is closed twice.
            financialRecSet.Close()
            financialConnection.Close()
        Finally
            ' An error while filling, such as a Null column, must not leave a connection open for
            ' the next lookup to open again.
            If personalConnection.State = ObjectStateEnum.adStateOpen Then personalConnection.Close()
            If financialConnection.State = ObjectStateEnum.adStateOpen Then financialConnection.Close()
        End Try

        ' This runs only when the Try block finished without an exception, since there is no
        ' Catch. A gap of 29 days warns; 30 does not.
        If daysSince < 30 Then
            MessageBox.Show("This client has requested services within the last 30 days!")
        End If
    End Sub

    ''' <summary>
    ''' Only file drops are accepted, on DD214 and Signature alike. Any other data shows the no-drop
    ''' cursor.
    ''' </summary>
    Private Sub DD214_DragEnter(sender As Object, e As DragEventArgs) Handles DD214.DragEnter, Signature.DragEnter
        ' One handler serves both drop targets through its Handles list. The copy-style feedback
        ' appears only for file lists.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    ''' <summary>
    ''' Only the dropped paths are listed, in the list they were dropped on, not file contents.
    ''' Dropping the same file again adds it again.
    ''' </summary>
    Private Sub DD214_DragDrop(sender As Object, e As DragEventArgs) Handles DD214.DragDrop, Signature.DragDrop
        Dim files() As String
        Dim intCounter As Integer
        ' The FileDrop data holds the dropped paths as a string array. Passing False asks for that
        ' format without conversion.
        files = e.Data.GetData(DataFormats.FileDrop, False)

        For intCounter = 0 To files.Length - 1
            ' sender is typed as Object, so Items is resolved at run time. Each path goes into
            ' whichever of DD214 or Signature raised the drop.
            sender.Items.Add(files(intCounter))
        Next
    End Sub

End Class
