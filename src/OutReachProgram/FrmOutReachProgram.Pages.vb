' Runs a paged client intake screen: a client-options panel, then personal, income and services
' pages, shown one at a time by switching group visibility. Next buttons check their page, marking
' short fields red through checkTextStatus, and move on only when every required field passes; the
' link labels jump straight to a page once the earlier fields are non-empty. The shared counter
' intProgressCheck tracks how many steps the progress bar has taken, so each handler either steps
' once when the counter matches its page or resets and re-steps to the target page's count.
' ClearAll, whiteAllInfo and ResetProgress together blank this form and the housing, employment,
' household and hygiene sub-forms for a new client. btnInformationview_Click copies the pages and
' the sub-form values into FrmInformation for review.
Partial Public Class FrmOutReachProgram
    Inherits System.Windows.Forms.Form

#Region "Global Variables"
    Private Property Sql As String
#End Region

#Region "Safety Procedures"
    'Clears All the text from all the textboxes and reset check boxes
    Public Sub ClearAll()
        ' Besides this form's own controls, the controls on the housing, employment, household and
        ' hygiene sub-forms are reset below, so nothing from the previous client appears when
        ' those forms open again.
        txtLastNameSearch.Clear()
        txtLastFourSSNSearch.Clear()
        txtAddress.Clear()
        txtBirthDay.Clear()
        txtBirthMonth.Clear()
        txtBirthYear.Clear()
        txtCity.Clear()
        txtEmailAddress.Clear()
        txtFirstName.Clear()
        txtLastName.Clear()
        txtMiddle.Clear()
        txtPhoneNumberFirstDigits.Clear()
        txtPhoneNumberSecondDigits.Clear()
        txtPhoneNumberThirdDigits.Clear()
        txtSSN1.Clear()
        txtSSN2.Clear()
        txtSSN3.Clear()
        txtState.Clear()
        txtZipCode.Clear()

        rbtnMale.Checked = False
        rbtnFemale.Checked = False
        ' ResetText returns each combo box's Text to its default, and the item lists themselves
        ' are kept.
        cboBranchOfService.ResetText()
        cboEducation.ResetText()
        cboEthnicity.ResetText()
        cboHousingStatus.ResetText()
        cboMaritalStatus.ResetText()

        ' The numeric counters, their int copies and the total label are zeroed together, so the
        ' dependents total restarts from zero rather than from the last client's counts.
        nmcZeroToFour.Value = 0
        nmcFiveToEighteen.Value = 0
        nmcEighteenToTwentyFive.Value = 0
        nmcTwentyFiveToSixtyFive.Value = 0
        nmcSixtyFiveToEighty.Value = 0
        nmcEightyPlus.Value = 0
        lblTotalDependents.Text = "0"
        intTotalDependants = 0
        intZeroToFour = 0
        intFiveToEighteen = 0
        intEighteenToTwentyFive = 0
        intTwentyFiveToSixtyFive = 0
        intSixtyFiveToEighty = 0
        intEightyPlus = 0

        ' The Items of DD214 and Signature are emptied, which removes any entries added for the
        ' previous client.
        DD214.Items.Clear()
        Signature.Items.Clear()

        txtIncome.Clear()
        txtUtilities.Clear()
        txtFood.Clear()
        txtResedentialPayment.Clear()
        txtAutomotivePayment.Clear()
        txtInsurancePayment.Clear()
        txtMiscExpenses.Clear()

        chkREST.Checked = False
        chkSupportiveHousing.Checked = False

        chkIncomeEmployment.Checked = False
        chkIncomeFoodStamps.Checked = False
        chkIncomeMedicare.Checked = False
        chkIncomeOther.Checked = False
        chkIncomePublicAssistance.Checked = False
        chkIncomeSSDI.Checked = False
        chkIncomeSSI.Checked = False
        chkIncomeTANF.Checked = False
        chkIncomeUnemployment.Checked = False
        chkIncomeVeteransBenefits.Checked = False

        chkClothing.Checked = False
        chkEmploymentAssistance.Checked = False
        chkFood.Checked = False
        chkFurniture.Checked = False
        chkHouseholdItems.Checked = False
        chkHousingAssistance.Checked = False
        chkHygieneItems.Checked = False

        ' The sub-forms are referenced by type name, which in Visual Basic means their default
        ' instances.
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

        FrmHouseholdItems.chkCanOpener.Checked = False
        FrmHouseholdItems.chkDishes.Checked = False
        FrmHouseholdItems.chkSilverware.Checked = False
        FrmHouseholdItems.chkToaster.Checked = False
        FrmHouseholdItems.nmcPotsAndPans.Value = 0

        FrmHygieneItems.chkMale.Checked = False
        FrmHygieneItems.chkFemale.Checked = False
        FrmHygieneItems.nmcBoys.Value = 0
        FrmHygieneItems.nmcGirls.Value = 0

    End Sub

    'Makes sure the boxes don't have a red background
    Sub whiteAllInfo()
        ' Undoes the red marking that checkTextStatus applies to the search, personal and
        ' financial text boxes. The combo captions go back to Transparent because checkBoxStatus
        ' colours the label, not the combo box.
        txtLastNameSearch.BackColor = Color.White
        txtLastFourSSNSearch.BackColor = Color.White
        txtFirstName.BackColor = Color.White
        txtLastName.BackColor = Color.White
        txtMiddle.BackColor = Color.White
        txtSSN1.BackColor = Color.White
        txtSSN2.BackColor = Color.White
        txtSSN3.BackColor = Color.White
        txtAddress.BackColor = Color.White
        txtCity.BackColor = Color.White
        txtState.BackColor = Color.White
        txtZipCode.BackColor = Color.White
        txtEmailAddress.BackColor = Color.White
        txtPhoneNumberFirstDigits.BackColor = Color.White
        txtPhoneNumberSecondDigits.BackColor = Color.White
        txtPhoneNumberThirdDigits.BackColor = Color.White
        txtBirthDay.BackColor = Color.White
        txtBirthMonth.BackColor = Color.White
        txtBirthYear.BackColor = Color.White

        lblSex.BackColor = Color.Transparent
        lblEducation.BackColor = Color.Transparent
        lblMaritalStatus.BackColor = Color.Transparent
        lblEthnicity.BackColor = Color.Transparent
        lblHousingStatus.BackColor = Color.Transparent
        lblBranchOfService.BackColor = Color.Transparent

        txtIncome.BackColor = Color.White
        txtUtilities.BackColor = Color.White
        txtFood.BackColor = Color.White
        txtResedentialPayment.BackColor = Color.White
        txtAutomotivePayment.BackColor = Color.White
        txtInsurancePayment.BackColor = Color.White
        txtMiscExpenses.BackColor = Color.White
    End Sub

    'Reset the progress
    Sub ResetProgress()
        ' Zeroing the counter and the bar together keeps them matched, and every page handler
        ' relies on intProgressCheck equalling the number of PerformStep calls since the last
        ' reset.
        intProgressCheck = 0
        prgOutReachProgram.Value = 0
    End Sub

    Public Sub checkTextStatus(ByVal textChecked As Object, ByRef length As Object)
        ' The box turns white only when its text is longer than length, so length is one less than
        ' the minimum: checkTextStatus(txtSSN1, 2) turns 'ab' red and '123' white. The parameters
        ' are Object, so TextLength and BackColor are resolved by late binding at run time.
        If textChecked.TextLength > length Then
            textChecked.BackColor = Color.White
        Else
            textChecked.BackColor = Color.Red
        End If
    End Sub

    Public Sub checkBoxStatus(ByVal boxChecked As Object, ByVal lblChecked As Object)
        ' A SelectedIndex of -1 means no item is chosen, so the caption label is marked red
        ' instead of the combo box.
        If boxChecked.SelectedIndex = -1 Then
            lblChecked.BackColor = Color.Red
        Else
            lblChecked.BackColor = Color.Transparent
        End If
    End Sub

    Public Sub checkStringValue(ByVal stringChecked As Object, ByRef label As Object)
        ' Shows the label only for a non-empty string. Late-bound .Length on Nothing would throw,
        ' which is why the callers append "" first.
        If stringChecked.Length > 0 Then
            label.Visible = True
        Else
            label.Visible = False
        End If
    End Sub

    Public Sub checkTextValue(ByVal textChecked As Object, ByRef label As Object)
        ' Same rule as checkStringValue, but it reads a control's TextLength, so the label follows
        ' whether a text box has any input.
        If textChecked.TextLength > 0 Then
            label.Visible = True
        Else
            label.Visible = False
        End If
    End Sub

    Public Sub checkBoxValue(ByVal boxChecked As Object, ByVal label As Object)
        ' The opposite of checkBoxStatus's outcome: the label becomes visible only once the combo
        ' box has a selection.
        If boxChecked.SelectedIndex = -1 Then
            label.Visible = False
        Else
            label.Visible = True
        End If
    End Sub
#End Region

#Region "Form and Menu"
    'Start the process to input the new client and resets all the information on the input form
    'This code is not in the submit code because it will imput a blank data entry form
    Private Sub btnNewClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewClient.Click
        ' Leaves the options panel for the personal page, the first entry page.
        grpClientOptions.Visible = False
        grpPersonalInfo.Visible = True

        ' With the counter at zero or above, the form fields, the red marks and the progress are
        ' all reset before entry begins.
        If intProgressCheck >= 0 Then
            ClearAll()
            whiteAllInfo()
            ResetProgress()
        End If

        ' After ResetProgress the counter is 0, so the bar takes its first step and the counter
        ' becomes 1, which is the value btnPersonalNext expects before it steps again.
        If intProgressCheck = 0 Then
            prgOutReachProgram.PerformStep()
            intProgressCheck += 1
        End If
    End Sub

    ''' <summary>
    ''' Fills the Information screen from this form's pages and from the Public fields that the
    ''' sub-forms' Submit set, then shows it. The clothing strings are Nothing until the clothing
    ''' form's Submit runs, so & "" makes them empty and their labels stay hidden.
    ''' </summary>
    Private Sub btnInformationview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInformationview.Click
        'Personal Information
        FrmInformation.lblInfoName.Text = Trim(txtFirstName.Text & " " & txtMiddle.Text) & " " & txtLastName.Text
        ' The name line above trims only the first and middle names, so 'Ann', '' and 'Lee' give
        ' 'Ann Lee' with no double space. The three SSN parts are joined with hyphens.
        FrmInformation.lblInfoSSN.Text = txtSSN1.Text & "-" & txtSSN2.Text & "-" & txtSSN3.Text
        FrmInformation.lblInfoAddress.Text = txtAddress.Text & ", " & txtCity.Text & ", " & txtState.Text & " " & txtZipCode.Text
        FrmInformation.lblInfoEmail.Text = txtEmailAddress.Text
        ' Builds the form (555) 123-4567 from the three phone boxes; empty boxes still leave the
        ' brackets and the hyphen.
        FrmInformation.lblInfoTelephoneNumber.Text = "(" & txtPhoneNumberFirstDigits.Text & ") " & txtPhoneNumberSecondDigits.Text & "-" & txtPhoneNumberThirdDigits.Text
        FrmInformation.lblInfoEducation.Text = cboEducation.Text
        FrmInformation.lblInfoMaritalStatus.Text = cboMaritalStatus.Text
        FrmInformation.lblInfoEthnicity.Text = cboEthnicity.Text
        FrmInformation.lblInfoHousing.Text = cboHousingStatus.Text
        FrmInformation.lblInfoBranchOfService.Text = cboBranchOfService.Text
        ' Uses the Male button's text if that button is checked, otherwise the Female text,
        ' otherwise empty when neither was picked.
        FrmInformation.lblInfoGender.Text = If(rbtnMale.Checked, rbtnMale.Text, If(rbtnFemale.Checked, rbtnFemale.Text, ""))
        ' The date is shown month first, so month 7, day 4 and year 1990 become 7/4/1990.
        FrmInformation.lblInfoDateOfBirth.Text = txtBirthMonth.Text & "/" & txtBirthDay.Text & "/" & txtBirthYear.Text
        FrmInformation.lblInfoDependents.Text = "Dependents: " & lblTotalDependents.Text

        'Financial Information
        FrmInformation.lblInfoGross.Text = txtIncome.Text
        FrmInformation.lblInfoUtilities.Text = txtUtilities.Text
        FrmInformation.lblInfoFood.Text = txtFood.Text
        FrmInformation.lblInfoRent.Text = txtResedentialPayment.Text
        FrmInformation.lblInfoAutomotive.Text = txtAutomotivePayment.Text
        FrmInformation.lblInfoInsurance.Text = txtInsurancePayment.Text
        FrmInformation.lblInfoMisc.Text = txtMiscExpenses.Text
        ' Each income source check box is mirrored onto the matching box on the review screen.
        FrmInformation.chkInfoIncomeSSI.Checked = chkIncomeSSI.Checked
        FrmInformation.chkInfoIncomeSSDI.Checked = chkIncomeSSDI.Checked
        FrmInformation.chkInfoIncomePublicAssistance.Checked = chkIncomePublicAssistance.Checked
        FrmInformation.chkInfoIncomeTANF.Checked = chkIncomeTANF.Checked
        FrmInformation.chkInfoIncomeVeteransBenefits.Checked = chkIncomeVeteransBenefits.Checked
        FrmInformation.chkInfoIncomeFoodStamps.Checked = chkIncomeFoodStamps.Checked
        FrmInformation.chkInfoIncomeUnemployment.Checked = chkIncomeUnemployment.Checked
        FrmInformation.chkInfoIncomeMedicare.Checked = chkIncomeMedicare.Checked
        FrmInformation.chkInfoIncomeEmployment.Checked = chkIncomeEmployment.Checked
        FrmInformation.chkInfoIncomeOther.Checked = chkIncomeOther.Checked

        'Services Requested
        FrmInformation.chkInfoFood.Checked = chkFood.Checked
        FrmInformation.chkInfoFurniture.Checked = chkFurniture.Checked
        FrmInformation.chkInfoOther.Checked = chkOther.Checked

        'Clothing: a label is shown when its item was chosen, with the type and size
        checkStringValue(strShirtType & "", FrmInformation.lblInfoShirt)
        ' The label text is set even when the label stays hidden. With strShirtType 'Polo' and
        ' strShirtSize 'L' it reads 'Shirt: Polo L'.
        FrmInformation.lblInfoShirt.Text = "Shirt: " & strShirtType & " " & strShirtSize
        checkStringValue(strShoesType & "", FrmInformation.lblInfoShoes)
        FrmInformation.lblInfoShoes.Text = "Shoes: " & strShoesType & " " & strShoesSize
        checkStringValue(strHatSummerType & "", FrmInformation.lblInfoHatSummer)
        FrmInformation.lblInfoHatSummer.Text = "Hat: " & strHatSummerType & " " & strHatSummerSize
        checkStringValue(strShortsType & "", FrmInformation.lblInfoShorts)
        FrmInformation.lblInfoShorts.Text = "Shorts: " & strShortsType & " " & strShortsSize
        checkStringValue(strSocksType & "", FrmInformation.lblInfoSocks)
        FrmInformation.lblInfoSocks.Text = "Socks: " & strSocksType & " " & strSocksSize
        checkStringValue(strBeltType & "", FrmInformation.lblInfoBelt)
        FrmInformation.lblInfoBelt.Text = "Belt: " & strBeltType & " " & strBeltSize
        checkStringValue(strHatWinterType & "", FrmInformation.lblInfoHatWinter)
        FrmInformation.lblInfoHatWinter.Text = "Hat: " & strHatWinterType & " " & strHatWinterSize
        checkStringValue(strGlovesType & "", FrmInformation.lblInfoGloves)
        FrmInformation.lblInfoGloves.Text = "Gloves: " & strGlovesType & " " & strGlovesSize
        checkStringValue(strScarfType & "", FrmInformation.lblInfoScarf)
        FrmInformation.lblInfoScarf.Text = "Scarf: " & strScarfType & " " & strScarfSize
        checkStringValue(strCoatType & "", FrmInformation.lblInfoCoat)
        FrmInformation.lblInfoCoat.Text = "Coat: " & strCoatType & " " & strCoatSize
        checkStringValue(strMPantsType & "", FrmInformation.lblInfoMPants)
        FrmInformation.lblInfoMPants.Text = "M Pants: " & strMPantsType & " " & strMPantsSize
        checkStringValue(strFPantsType & "", FrmInformation.lblInfoFPants)
        FrmInformation.lblInfoFPants.Text = "F Pants: " & strFPantsType & " " & strFPantsSize
        ' Long johns and dresses carry only a size, so their visibility comes from a Boolean flag
        ' instead of a type string.
        FrmInformation.lblInfoLongJohns.Visible = boolLongJohns
        FrmInformation.lblInfoLongJohns.Text = "Long Johns: " & strLongJohnsSize
        FrmInformation.lblInfoDresses.Visible = boolDresses
        FrmInformation.lblInfoDresses.Text = "Dress: " & strDressesSize

        'Household Items
        FrmInformation.chkInfoToaster.Checked = boolToaster
        FrmInformation.chkInfoDishes.Checked = boolDishes
        FrmInformation.chkInfoCanOpener.Checked = boolCanOpener
        FrmInformation.chkInfoSilverware.Checked = boolSilverware
        ' The & operator converts the number to text, so 2 gives 'Pots and Pans: 2'.
        FrmInformation.lblInfoPotsAndPans.Text = "Pots and Pans: " & intPotsAndPans
        FrmInformation.lblInfoBedSheets.Text = "Bed Sheets: " & strBedSheets

        'Hygiene Items
        FrmInformation.chkInfoMale.Checked = boolMale
        FrmInformation.chkInfoFemale.Checked = boolFemale
        FrmInformation.lblInfoHygieneBoys.Text = "Boys: " & intBoys
        FrmInformation.lblInfoHygieneGirls.Text = "Girls: " & intGirls

        'Employment Assistance
        FrmInformation.lblInfoFullPartTime.Text = If(boolFullTime, "Full Time", "Part Time")
        FrmInformation.lblInfoResume.Text = If(boolOwnResume, "Resume", "No Resume")
        FrmInformation.lblInfoCriminalHistory.Text = If(boolCriminalHistory, "Criminal Record", "No Criminal Record")
        FrmInformation.chkInfoJobLeads.Checked = boolJobLeads
        FrmInformation.chkInfoComputerTraining.Checked = boolComputerTraining
        FrmInformation.chkInfoResume.Checked = boolResume
        FrmInformation.chkInfoOccupationalSkillsAssessment.Checked = boolOccupationalSkillsAssessment
        FrmInformation.chkInfoInterviewTraining.Checked = boolInterviewTraining
        FrmInformation.chkInfoCounceling.Checked = boolCounseling

        'Housing Assistance
        FrmInformation.chkInfoTransitional.Checked = boolTransitional
        FrmInformation.chkInfoPermanentHousingAssistance.Checked = boolPermanentHousingAssistance
        FrmInformation.chkInfoActiveDuty.Checked = boolActiveDuty
        FrmInformation.chkInfoDischargeStatus.Checked = boolDischargeStatus
        FrmInformation.chkInfoPermanentHousing.Checked = boolPermanentHousing

        ' Show is modeless, so this form stays usable while the review screen is open.
        FrmInformation.Show()
    End Sub

    'The links are used to return back to earlier menus
    Private Sub lblLinkClientOptions_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblLinkClientOptions.LinkClicked
        ' Returns to the options panel and hides every entry page, whichever one was showing.
        grpClientOptions.Visible = True
        grpPersonalInfo.Visible = False
        grpIncomeInfo.Visible = False
        grpServicesRequested.Visible = False

        ' Only a counter above zero needs resetting; the bar goes back to empty to match the
        ' options panel.
        If intProgressCheck > 0 Then
            ResetProgress()
        End If
    End Sub

    Private Sub btnPersonalBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPersonalBack.Click
        grpClientOptions.Visible = True
        grpPersonalInfo.Visible = False
        ' Application.Restart closes this instance and starts a new one, so everything entered is
        ' dropped, not just hidden.
        Application.Restart()

        If intProgressCheck > 0 Then
            ResetProgress()
        End If
    End Sub

    Private Sub lblPersonalInfo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblPersonalInfo.LinkClicked
        grpClientOptions.Visible = False
        grpPersonalInfo.Visible = True
        grpIncomeInfo.Visible = False
        grpServicesRequested.Visible = False

        ' Resets the counter and then steps once, so the bar and counter show 1, the personal
        ' page's position, whichever page the user came from.
        If intProgressCheck >= 0 Then
            ResetProgress()
            prgOutReachProgram.PerformStep()
            intProgressCheck += 1
        End If
    End Sub

    Private Sub btnIncomeBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIncomeBack.Click
        grpIncomeInfo.Visible = False
        grpPersonalInfo.Visible = True

        ' Coming back to the personal page leaves the counter at 1, so btnPersonalNext will step
        ' again when the page is passed.
        If intProgressCheck >= 0 Then
            ResetProgress()
            prgOutReachProgram.PerformStep()
            intProgressCheck += 1
        End If
    End Sub

    Private Sub lblIncomeInfo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblIncomeInfo.LinkClicked
        ' Tests only that the name and SSN boxes are non-empty, not the 3-2-4 SSN lengths that
        ' btnPersonalNext requires, and marks nothing red when it stays on the current page.
        If txtFirstName.TextLength > 0 And txtLastName.TextLength > 0 And txtSSN1.TextLength > 0 And txtSSN2.TextLength > 0 And txtSSN3.TextLength > 0 Then
            grpClientOptions.Visible = False
            grpPersonalInfo.Visible = False
            grpIncomeInfo.Visible = True
            grpServicesRequested.Visible = False

            ' Two steps from zero put the bar and the counter at 2, the income page's position,
            ' which btnIncomeNext checks for.
            If intProgressCheck >= 0 Then
                ResetProgress()
                prgOutReachProgram.PerformStep()
                intProgressCheck += 1
                prgOutReachProgram.PerformStep()
                intProgressCheck += 1
            End If
        End If
    End Sub

    Private Sub btnPersonalNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPersonalNext.Click
        ' Each threshold is one under the required length: names need 1 character and the SSN
        ' parts need 3, 2 and 4. A 4-character first part turns white here but still fails the
        ' exact-length test below.
        checkTextStatus(txtFirstName, 0)
        checkTextStatus(txtLastName, 0)
        checkTextStatus(txtSSN1, 2)
        checkTextStatus(txtSSN2, 1)
        checkTextStatus(txtSSN3, 3)

        ' The SSN parts must be exactly 3, 2 and 4 characters long, so a page with a too-long part
        ' shows no red yet does not advance.
        If txtFirstName.TextLength > 0 And txtLastName.TextLength > 0 And txtSSN1.TextLength = 3 And txtSSN2.TextLength = 2 And txtSSN3.TextLength = 4 Then
            grpPersonalInfo.Visible = False
            grpIncomeInfo.Visible = True

            ' Steps only when the counter shows the personal page, so the bar moves at most one
            ' step per pass and stays matched to the page.
            If intProgressCheck = 1 Then
                prgOutReachProgram.PerformStep()
                intProgressCheck += 1
            End If
        End If
    End Sub

    Private Sub lblServicesRequested_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblServicesRequested.LinkClicked
        ' Every personal and income box must be non-empty before the jump to the services page.
        If txtFirstName.TextLength > 0 And txtLastName.TextLength > 0 And txtSSN1.TextLength > 0 And txtSSN2.TextLength > 0 And txtSSN3.TextLength > 0 And txtIncome.TextLength > 0 And txtUtilities.TextLength > 0 And txtFood.TextLength > 0 And txtResedentialPayment.TextLength > 0 And txtAutomotivePayment.TextLength > 0 And txtInsurancePayment.TextLength > 0 And txtMiscExpenses.TextLength > 0 Then
            grpClientOptions.Visible = False
            grpPersonalInfo.Visible = False
            grpIncomeInfo.Visible = False
            grpServicesRequested.Visible = True
            ' The submit button is shown with the services page, whichever route led there.
            btnServicesSubmit.Visible = True

            ' Three steps from zero mark the services page.
            If intProgressCheck >= 0 Then
                ResetProgress()
                prgOutReachProgram.PerformStep()
                intProgressCheck += 1
                prgOutReachProgram.PerformStep()
                intProgressCheck += 1
                prgOutReachProgram.PerformStep()
                intProgressCheck += 1
            End If
        End If
    End Sub

    Private Sub btnIncomeNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIncomeNext.Click
        ' Each financial field needs at least one character; the content is not checked as a
        ' number here.
        checkTextStatus(txtIncome, 0)
        checkTextStatus(txtUtilities, 0)
        checkTextStatus(txtFood, 0)
        checkTextStatus(txtResedentialPayment, 0)
        checkTextStatus(txtAutomotivePayment, 0)
        checkTextStatus(txtInsurancePayment, 0)
        checkTextStatus(txtMiscExpenses, 0)

        If txtIncome.TextLength > 0 And txtUtilities.TextLength > 0 And txtFood.TextLength > 0 And txtResedentialPayment.TextLength > 0 And txtAutomotivePayment.TextLength > 0 And txtInsurancePayment.TextLength > 0 And txtMiscExpenses.TextLength > 0 Then
            grpIncomeInfo.Visible = False
            grpServicesRequested.Visible = True
            btnServicesSubmit.Visible = True

            ' A counter of 2 means the income page, so this is the bar's third step.
            If intProgressCheck = 2 Then
                prgOutReachProgram.PerformStep()
                intProgressCheck += 1
            End If
        End If
    End Sub

    Private Sub btnServicesBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServicesBack.Click
        grpIncomeInfo.Visible = True
        grpServicesRequested.Visible = False

        ' Going back from services rebuilds the count at 2, so btnIncomeNext can take the third
        ' step again.
        If intProgressCheck >= 0 Then
            ResetProgress()
            prgOutReachProgram.PerformStep()
            intProgressCheck += 1
            prgOutReachProgram.PerformStep()
            intProgressCheck += 1
        End If
    End Sub
#End Region

End Class
