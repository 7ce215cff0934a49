Imports System.Windows.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmInformation
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmInformation))
        Me.lblInfoName = New System.Windows.Forms.Label()
        Me.lblInfoSSN = New System.Windows.Forms.Label()
        Me.lblInfoAddress = New System.Windows.Forms.Label()
        Me.lblInfoEmail = New System.Windows.Forms.Label()
        Me.lblInfoTelephoneNumber = New System.Windows.Forms.Label()
        Me.lblInfoEducation = New System.Windows.Forms.Label()
        Me.lblInfoMaritalStatus = New System.Windows.Forms.Label()
        Me.lblInfoEthnicity = New System.Windows.Forms.Label()
        Me.lblInfoHousing = New System.Windows.Forms.Label()
        Me.lblInfoBranchOfService = New System.Windows.Forms.Label()
        Me.lblInfoGender = New System.Windows.Forms.Label()
        Me.lblInfoDateOfBirth = New System.Windows.Forms.Label()
        Me.lblInfoDependents = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.chkInfoIncomeOther = New System.Windows.Forms.CheckBox()
        Me.chkInfoIncomeEmployment = New System.Windows.Forms.CheckBox()
        Me.chkInfoIncomeMedicare = New System.Windows.Forms.CheckBox()
        Me.chkInfoIncomeUnemployment = New System.Windows.Forms.CheckBox()
        Me.chkInfoIncomeVeteransBenefits = New System.Windows.Forms.CheckBox()
        Me.chkInfoIncomeFoodStamps = New System.Windows.Forms.CheckBox()
        Me.chkInfoIncomeTANF = New System.Windows.Forms.CheckBox()
        Me.chkInfoIncomePublicAssistance = New System.Windows.Forms.CheckBox()
        Me.chkInfoIncomeSSDI = New System.Windows.Forms.CheckBox()
        Me.chkInfoIncomeSSI = New System.Windows.Forms.CheckBox()
        Me.lblInfoMisc = New System.Windows.Forms.Label()
        Me.lblInfoInsurance = New System.Windows.Forms.Label()
        Me.lblInfoAutomotive = New System.Windows.Forms.Label()
        Me.lblInfoRent = New System.Windows.Forms.Label()
        Me.lblInfoFood = New System.Windows.Forms.Label()
        Me.lblInfoUtilities = New System.Windows.Forms.Label()
        Me.lblInfoGross = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.grpHousingAssistance = New System.Windows.Forms.GroupBox()
        Me.chkInfoPermanentHousing = New System.Windows.Forms.CheckBox()
        Me.chkInfoDischargeStatus = New System.Windows.Forms.CheckBox()
        Me.chkInfoActiveDuty = New System.Windows.Forms.CheckBox()
        Me.chkInfoPermanentHousingAssistance = New System.Windows.Forms.CheckBox()
        Me.chkInfoTransitional = New System.Windows.Forms.CheckBox()
        Me.chkInfoOther = New System.Windows.Forms.CheckBox()
        Me.grpEmploymentAssistance = New System.Windows.Forms.GroupBox()
        Me.lblInfoCriminalHistory = New System.Windows.Forms.Label()
        Me.lblInfoResume = New System.Windows.Forms.Label()
        Me.lblInfoFullPartTime = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.chkInfoCounceling = New System.Windows.Forms.CheckBox()
        Me.chkInfoResume = New System.Windows.Forms.CheckBox()
        Me.chkInfoOccupationalSkillsAssessment = New System.Windows.Forms.CheckBox()
        Me.chkInfoJobLeads = New System.Windows.Forms.CheckBox()
        Me.chkInfoComputerTraining = New System.Windows.Forms.CheckBox()
        Me.chkInfoInterviewTraining = New System.Windows.Forms.CheckBox()
        Me.chkInfoFurniture = New System.Windows.Forms.CheckBox()
        Me.chkInfoFood = New System.Windows.Forms.CheckBox()
        Me.grpHouseholdItems = New System.Windows.Forms.GroupBox()
        Me.lblInfoBedSheets = New System.Windows.Forms.Label()
        Me.lblInfoPotsAndPans = New System.Windows.Forms.Label()
        Me.chkInfoToaster = New System.Windows.Forms.CheckBox()
        Me.chkInfoSilverware = New System.Windows.Forms.CheckBox()
        Me.chkInfoDishes = New System.Windows.Forms.CheckBox()
        Me.chkInfoCanOpener = New System.Windows.Forms.CheckBox()
        Me.grpHygieneItems = New System.Windows.Forms.GroupBox()
        Me.lblInfoHygieneGirls = New System.Windows.Forms.Label()
        Me.lblInfoHygieneBoys = New System.Windows.Forms.Label()
        Me.chkInfoFemale = New System.Windows.Forms.CheckBox()
        Me.chkInfoMale = New System.Windows.Forms.CheckBox()
        Me.grpClothing = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.lblInfoFPants = New System.Windows.Forms.Label()
        Me.lblInfoLongJohns = New System.Windows.Forms.Label()
        Me.lblInfoMPants = New System.Windows.Forms.Label()
        Me.lblInfoCoat = New System.Windows.Forms.Label()
        Me.lblInfoScarf = New System.Windows.Forms.Label()
        Me.lblInfoGloves = New System.Windows.Forms.Label()
        Me.lblInfoHatWinter = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.lblInfoDresses = New System.Windows.Forms.Label()
        Me.lblInfoSocks = New System.Windows.Forms.Label()
        Me.lblInfoBelt = New System.Windows.Forms.Label()
        Me.lblInfoShorts = New System.Windows.Forms.Label()
        Me.lblInfoHatSummer = New System.Windows.Forms.Label()
        Me.lblInfoShoes = New System.Windows.Forms.Label()
        Me.lblInfoShirt = New System.Windows.Forms.Label()
        Me.OutreachDatabaseDataSet1 = New OutReachProgram.OutreachDatabaseDataSet()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.printInfo = New System.Drawing.Printing.PrintDocument()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.grpHousingAssistance.SuspendLayout()
        Me.grpEmploymentAssistance.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.grpHouseholdItems.SuspendLayout()
        Me.grpHygieneItems.SuspendLayout()
        Me.grpClothing.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.OutreachDatabaseDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblInfoName
        '
        Me.lblInfoName.AutoSize = True
        Me.lblInfoName.Enabled = False
        Me.lblInfoName.Location = New System.Drawing.Point(10, 26)
        Me.lblInfoName.Name = "lblInfoName"
        Me.lblInfoName.Size = New System.Drawing.Size(33, 13)
        Me.lblInfoName.TabIndex = 0
        Me.lblInfoName.Text = "name"
        '
        'lblInfoSSN
        '
        Me.lblInfoSSN.AutoSize = True
        Me.lblInfoSSN.Enabled = False
        Me.lblInfoSSN.Location = New System.Drawing.Point(131, 26)
        Me.lblInfoSSN.Name = "lblInfoSSN"
        Me.lblInfoSSN.Size = New System.Drawing.Size(23, 13)
        Me.lblInfoSSN.TabIndex = 1
        Me.lblInfoSSN.Text = "ssn"
        '
        'lblInfoAddress
        '
        Me.lblInfoAddress.AutoSize = True
        Me.lblInfoAddress.Enabled = False
        Me.lblInfoAddress.Location = New System.Drawing.Point(10, 59)
        Me.lblInfoAddress.Name = "lblInfoAddress"
        Me.lblInfoAddress.Size = New System.Drawing.Size(44, 13)
        Me.lblInfoAddress.TabIndex = 2
        Me.lblInfoAddress.Text = "address"
        '
        'lblInfoEmail
        '
        Me.lblInfoEmail.AutoSize = True
        Me.lblInfoEmail.Enabled = False
        Me.lblInfoEmail.Location = New System.Drawing.Point(10, 92)
        Me.lblInfoEmail.Name = "lblInfoEmail"
        Me.lblInfoEmail.Size = New System.Drawing.Size(31, 13)
        Me.lblInfoEmail.TabIndex = 3
        Me.lblInfoEmail.Text = "email"
        '
        'lblInfoTelephoneNumber
        '
        Me.lblInfoTelephoneNumber.AutoSize = True
        Me.lblInfoTelephoneNumber.Enabled = False
        Me.lblInfoTelephoneNumber.Location = New System.Drawing.Point(244, 59)
        Me.lblInfoTelephoneNumber.Name = "lblInfoTelephoneNumber"
        Me.lblInfoTelephoneNumber.Size = New System.Drawing.Size(92, 13)
        Me.lblInfoTelephoneNumber.TabIndex = 4
        Me.lblInfoTelephoneNumber.Text = "telephone number"
        '
        'lblInfoEducation
        '
        Me.lblInfoEducation.AutoSize = True
        Me.lblInfoEducation.Enabled = False
        Me.lblInfoEducation.Location = New System.Drawing.Point(389, 26)
        Me.lblInfoEducation.Name = "lblInfoEducation"
        Me.lblInfoEducation.Size = New System.Drawing.Size(54, 13)
        Me.lblInfoEducation.TabIndex = 5
        Me.lblInfoEducation.Text = "education"
        '
        'lblInfoMaritalStatus
        '
        Me.lblInfoMaritalStatus.AutoSize = True
        Me.lblInfoMaritalStatus.Enabled = False
        Me.lblInfoMaritalStatus.Location = New System.Drawing.Point(389, 59)
        Me.lblInfoMaritalStatus.Name = "lblInfoMaritalStatus"
        Me.lblInfoMaritalStatus.Size = New System.Drawing.Size(68, 13)
        Me.lblInfoMaritalStatus.TabIndex = 6
        Me.lblInfoMaritalStatus.Text = "marital status"
        '
        'lblInfoEthnicity
        '
        Me.lblInfoEthnicity.AutoSize = True
        Me.lblInfoEthnicity.Enabled = False
        Me.lblInfoEthnicity.Location = New System.Drawing.Point(389, 92)
        Me.lblInfoEthnicity.Name = "lblInfoEthnicity"
        Me.lblInfoEthnicity.Size = New System.Drawing.Size(46, 13)
        Me.lblInfoEthnicity.TabIndex = 7
        Me.lblInfoEthnicity.Text = "ethnicity"
        '
        'lblInfoHousing
        '
        Me.lblInfoHousing.AutoSize = True
        Me.lblInfoHousing.Enabled = False
        Me.lblInfoHousing.Location = New System.Drawing.Point(530, 26)
        Me.lblInfoHousing.Name = "lblInfoHousing"
        Me.lblInfoHousing.Size = New System.Drawing.Size(44, 13)
        Me.lblInfoHousing.TabIndex = 8
        Me.lblInfoHousing.Text = "housing"
        '
        'lblInfoBranchOfService
        '
        Me.lblInfoBranchOfService.AutoSize = True
        Me.lblInfoBranchOfService.Enabled = False
        Me.lblInfoBranchOfService.Location = New System.Drawing.Point(530, 59)
        Me.lblInfoBranchOfService.Name = "lblInfoBranchOfService"
        Me.lblInfoBranchOfService.Size = New System.Drawing.Size(89, 13)
        Me.lblInfoBranchOfService.TabIndex = 9
        Me.lblInfoBranchOfService.Text = "branch of service"
        '
        'lblInfoGender
        '
        Me.lblInfoGender.AutoSize = True
        Me.lblInfoGender.Enabled = False
        Me.lblInfoGender.Location = New System.Drawing.Point(244, 26)
        Me.lblInfoGender.Name = "lblInfoGender"
        Me.lblInfoGender.Size = New System.Drawing.Size(40, 13)
        Me.lblInfoGender.TabIndex = 10
        Me.lblInfoGender.Text = "gender"
        '
        'lblInfoDateOfBirth
        '
        Me.lblInfoDateOfBirth.AutoSize = True
        Me.lblInfoDateOfBirth.Enabled = False
        Me.lblInfoDateOfBirth.Location = New System.Drawing.Point(131, 92)
        Me.lblInfoDateOfBirth.Name = "lblInfoDateOfBirth"
        Me.lblInfoDateOfBirth.Size = New System.Drawing.Size(63, 13)
        Me.lblInfoDateOfBirth.TabIndex = 11
        Me.lblInfoDateOfBirth.Text = "date of birth"
        '
        'lblInfoDependents
        '
        Me.lblInfoDependents.AutoSize = True
        Me.lblInfoDependents.Enabled = False
        Me.lblInfoDependents.Location = New System.Drawing.Point(244, 92)
        Me.lblInfoDependents.Name = "lblInfoDependents"
        Me.lblInfoDependents.Size = New System.Drawing.Size(63, 13)
        Me.lblInfoDependents.TabIndex = 13
        Me.lblInfoDependents.Text = "dependents"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblInfoName)
        Me.GroupBox1.Controls.Add(Me.lblInfoDependents)
        Me.GroupBox1.Controls.Add(Me.lblInfoMaritalStatus)
        Me.GroupBox1.Controls.Add(Me.lblInfoSSN)
        Me.GroupBox1.Controls.Add(Me.lblInfoDateOfBirth)
        Me.GroupBox1.Controls.Add(Me.lblInfoAddress)
        Me.GroupBox1.Controls.Add(Me.lblInfoGender)
        Me.GroupBox1.Controls.Add(Me.lblInfoEmail)
        Me.GroupBox1.Controls.Add(Me.lblInfoBranchOfService)
        Me.GroupBox1.Controls.Add(Me.lblInfoTelephoneNumber)
        Me.GroupBox1.Controls.Add(Me.lblInfoHousing)
        Me.GroupBox1.Controls.Add(Me.lblInfoEducation)
        Me.GroupBox1.Controls.Add(Me.lblInfoEthnicity)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(12, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(700, 122)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Personal Information"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.lblInfoMisc)
        Me.GroupBox2.Controls.Add(Me.lblInfoInsurance)
        Me.GroupBox2.Controls.Add(Me.lblInfoAutomotive)
        Me.GroupBox2.Controls.Add(Me.lblInfoRent)
        Me.GroupBox2.Controls.Add(Me.lblInfoFood)
        Me.GroupBox2.Controls.Add(Me.lblInfoUtilities)
        Me.GroupBox2.Controls.Add(Me.lblInfoGross)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Location = New System.Drawing.Point(12, 137)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(700, 223)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Financial Information"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Enabled = False
        Me.Label3.Location = New System.Drawing.Point(20, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(127, 13)
        Me.Label3.TabIndex = 92
        Me.Label3.Text = "Gross Monthly Income:  $"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Enabled = False
        Me.Label4.Location = New System.Drawing.Point(51, 195)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 13)
        Me.Label4.TabIndex = 98
        Me.Label4.Text = "Misc. Expenses:  $"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Enabled = False
        Me.Label5.Location = New System.Drawing.Point(34, 165)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 13)
        Me.Label5.TabIndex = 97
        Me.Label5.Text = "Insurance Payment:  $"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Enabled = False
        Me.Label6.Location = New System.Drawing.Point(8, 105)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(139, 13)
        Me.Label6.TabIndex = 93
        Me.Label6.Text = "Rent/Mortgage Payment:  $"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Enabled = False
        Me.Label7.Location = New System.Drawing.Point(28, 135)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(119, 13)
        Me.Label7.TabIndex = 96
        Me.Label7.Text = "Automotive Payment:  $"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Enabled = False
        Me.Label8.Location = New System.Drawing.Point(92, 46)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 13)
        Me.Label8.TabIndex = 94
        Me.Label8.Text = "Utilities:  $"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Enabled = False
        Me.Label9.Location = New System.Drawing.Point(101, 75)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 13)
        Me.Label9.TabIndex = 95
        Me.Label9.Text = "Food:  $"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chkInfoIncomeOther)
        Me.GroupBox3.Controls.Add(Me.chkInfoIncomeEmployment)
        Me.GroupBox3.Controls.Add(Me.chkInfoIncomeMedicare)
        Me.GroupBox3.Controls.Add(Me.chkInfoIncomeUnemployment)
        Me.GroupBox3.Controls.Add(Me.chkInfoIncomeVeteransBenefits)
        Me.GroupBox3.Controls.Add(Me.chkInfoIncomeFoodStamps)
        Me.GroupBox3.Controls.Add(Me.chkInfoIncomeTANF)
        Me.GroupBox3.Controls.Add(Me.chkInfoIncomePublicAssistance)
        Me.GroupBox3.Controls.Add(Me.chkInfoIncomeSSDI)
        Me.GroupBox3.Controls.Add(Me.chkInfoIncomeSSI)
        Me.GroupBox3.Enabled = False
        Me.GroupBox3.Location = New System.Drawing.Point(342, 19)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(352, 112)
        Me.GroupBox3.TabIndex = 58
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Income Sources"
        '
        'chkInfoIncomeOther
        '
        Me.chkInfoIncomeOther.AutoSize = True
        Me.chkInfoIncomeOther.Enabled = False
        Me.chkInfoIncomeOther.Location = New System.Drawing.Point(6, 88)
        Me.chkInfoIncomeOther.Name = "chkInfoIncomeOther"
        Me.chkInfoIncomeOther.Size = New System.Drawing.Size(52, 17)
        Me.chkInfoIncomeOther.TabIndex = 66
        Me.chkInfoIncomeOther.Text = "Other"
        Me.chkInfoIncomeOther.UseVisualStyleBackColor = True
        '
        'chkInfoIncomeEmployment
        '
        Me.chkInfoIncomeEmployment.AutoSize = True
        Me.chkInfoIncomeEmployment.Enabled = False
        Me.chkInfoIncomeEmployment.Location = New System.Drawing.Point(228, 42)
        Me.chkInfoIncomeEmployment.Name = "chkInfoIncomeEmployment"
        Me.chkInfoIncomeEmployment.Size = New System.Drawing.Size(83, 17)
        Me.chkInfoIncomeEmployment.TabIndex = 62
        Me.chkInfoIncomeEmployment.Text = "Employment"
        Me.chkInfoIncomeEmployment.UseVisualStyleBackColor = True
        '
        'chkInfoIncomeMedicare
        '
        Me.chkInfoIncomeMedicare.AutoSize = True
        Me.chkInfoIncomeMedicare.Enabled = False
        Me.chkInfoIncomeMedicare.Location = New System.Drawing.Point(228, 19)
        Me.chkInfoIncomeMedicare.Name = "chkInfoIncomeMedicare"
        Me.chkInfoIncomeMedicare.Size = New System.Drawing.Size(118, 17)
        Me.chkInfoIncomeMedicare.TabIndex = 59
        Me.chkInfoIncomeMedicare.Text = "Medicare/Medicaid"
        Me.chkInfoIncomeMedicare.UseVisualStyleBackColor = True
        '
        'chkInfoIncomeUnemployment
        '
        Me.chkInfoIncomeUnemployment.AutoSize = True
        Me.chkInfoIncomeUnemployment.Enabled = False
        Me.chkInfoIncomeUnemployment.Location = New System.Drawing.Point(118, 65)
        Me.chkInfoIncomeUnemployment.Name = "chkInfoIncomeUnemployment"
        Me.chkInfoIncomeUnemployment.Size = New System.Drawing.Size(96, 17)
        Me.chkInfoIncomeUnemployment.TabIndex = 64
        Me.chkInfoIncomeUnemployment.Text = "Unempolyment"
        Me.chkInfoIncomeUnemployment.UseVisualStyleBackColor = True
        '
        'chkInfoIncomeVeteransBenefits
        '
        Me.chkInfoIncomeVeteransBenefits.AutoSize = True
        Me.chkInfoIncomeVeteransBenefits.Enabled = False
        Me.chkInfoIncomeVeteransBenefits.Location = New System.Drawing.Point(118, 42)
        Me.chkInfoIncomeVeteransBenefits.Name = "chkInfoIncomeVeteransBenefits"
        Me.chkInfoIncomeVeteransBenefits.Size = New System.Drawing.Size(109, 17)
        Me.chkInfoIncomeVeteransBenefits.TabIndex = 61
        Me.chkInfoIncomeVeteransBenefits.Text = "Veterans Benefits"
        Me.chkInfoIncomeVeteransBenefits.UseVisualStyleBackColor = True
        '
        'chkInfoIncomeFoodStamps
        '
        Me.chkInfoIncomeFoodStamps.AutoSize = True
        Me.chkInfoIncomeFoodStamps.Enabled = False
        Me.chkInfoIncomeFoodStamps.Location = New System.Drawing.Point(118, 19)
        Me.chkInfoIncomeFoodStamps.Name = "chkInfoIncomeFoodStamps"
        Me.chkInfoIncomeFoodStamps.Size = New System.Drawing.Size(88, 17)
        Me.chkInfoIncomeFoodStamps.TabIndex = 58
        Me.chkInfoIncomeFoodStamps.Text = "Food Stamps"
        Me.chkInfoIncomeFoodStamps.UseVisualStyleBackColor = True
        '
        'chkInfoIncomeTANF
        '
        Me.chkInfoIncomeTANF.AutoSize = True
        Me.chkInfoIncomeTANF.Enabled = False
        Me.chkInfoIncomeTANF.Location = New System.Drawing.Point(228, 65)
        Me.chkInfoIncomeTANF.Name = "chkInfoIncomeTANF"
        Me.chkInfoIncomeTANF.Size = New System.Drawing.Size(54, 17)
        Me.chkInfoIncomeTANF.TabIndex = 65
        Me.chkInfoIncomeTANF.Text = "TANF"
        Me.chkInfoIncomeTANF.UseVisualStyleBackColor = True
        '
        'chkInfoIncomePublicAssistance
        '
        Me.chkInfoIncomePublicAssistance.AutoSize = True
        Me.chkInfoIncomePublicAssistance.Enabled = False
        Me.chkInfoIncomePublicAssistance.Location = New System.Drawing.Point(6, 65)
        Me.chkInfoIncomePublicAssistance.Name = "chkInfoIncomePublicAssistance"
        Me.chkInfoIncomePublicAssistance.Size = New System.Drawing.Size(109, 17)
        Me.chkInfoIncomePublicAssistance.TabIndex = 63
        Me.chkInfoIncomePublicAssistance.Text = "Public Assistance"
        Me.chkInfoIncomePublicAssistance.UseVisualStyleBackColor = True
        '
        'chkInfoIncomeSSDI
        '
        Me.chkInfoIncomeSSDI.AutoSize = True
        Me.chkInfoIncomeSSDI.Enabled = False
        Me.chkInfoIncomeSSDI.Location = New System.Drawing.Point(7, 42)
        Me.chkInfoIncomeSSDI.Name = "chkInfoIncomeSSDI"
        Me.chkInfoIncomeSSDI.Size = New System.Drawing.Size(51, 17)
        Me.chkInfoIncomeSSDI.TabIndex = 60
        Me.chkInfoIncomeSSDI.Text = "SSDI"
        Me.chkInfoIncomeSSDI.UseVisualStyleBackColor = True
        '
        'chkInfoIncomeSSI
        '
        Me.chkInfoIncomeSSI.AutoSize = True
        Me.chkInfoIncomeSSI.Enabled = False
        Me.chkInfoIncomeSSI.Location = New System.Drawing.Point(7, 20)
        Me.chkInfoIncomeSSI.Name = "chkInfoIncomeSSI"
        Me.chkInfoIncomeSSI.Size = New System.Drawing.Size(43, 17)
        Me.chkInfoIncomeSSI.TabIndex = 57
        Me.chkInfoIncomeSSI.Text = "SSI"
        Me.chkInfoIncomeSSI.UseVisualStyleBackColor = True
        '
        'lblInfoMisc
        '
        Me.lblInfoMisc.AutoSize = True
        Me.lblInfoMisc.Enabled = False
        Me.lblInfoMisc.Location = New System.Drawing.Point(153, 195)
        Me.lblInfoMisc.Name = "lblInfoMisc"
        Me.lblInfoMisc.Size = New System.Drawing.Size(13, 13)
        Me.lblInfoMisc.TabIndex = 91
        Me.lblInfoMisc.Text = "0"
        '
        'lblInfoInsurance
        '
        Me.lblInfoInsurance.AutoSize = True
        Me.lblInfoInsurance.Enabled = False
        Me.lblInfoInsurance.Location = New System.Drawing.Point(153, 165)
        Me.lblInfoInsurance.Name = "lblInfoInsurance"
        Me.lblInfoInsurance.Size = New System.Drawing.Size(13, 13)
        Me.lblInfoInsurance.TabIndex = 90
        Me.lblInfoInsurance.Text = "0"
        '
        'lblInfoAutomotive
        '
        Me.lblInfoAutomotive.AutoSize = True
        Me.lblInfoAutomotive.Enabled = False
        Me.lblInfoAutomotive.Location = New System.Drawing.Point(153, 135)
        Me.lblInfoAutomotive.Name = "lblInfoAutomotive"
        Me.lblInfoAutomotive.Size = New System.Drawing.Size(13, 13)
        Me.lblInfoAutomotive.TabIndex = 89
        Me.lblInfoAutomotive.Text = "0"
        '
        'lblInfoRent
        '
        Me.lblInfoRent.AutoSize = True
        Me.lblInfoRent.Enabled = False
        Me.lblInfoRent.Location = New System.Drawing.Point(153, 105)
        Me.lblInfoRent.Name = "lblInfoRent"
        Me.lblInfoRent.Size = New System.Drawing.Size(13, 13)
        Me.lblInfoRent.TabIndex = 88
        Me.lblInfoRent.Text = "0"
        '
        'lblInfoFood
        '
        Me.lblInfoFood.AutoSize = True
        Me.lblInfoFood.Enabled = False
        Me.lblInfoFood.Location = New System.Drawing.Point(153, 75)
        Me.lblInfoFood.Name = "lblInfoFood"
        Me.lblInfoFood.Size = New System.Drawing.Size(13, 13)
        Me.lblInfoFood.TabIndex = 87
        Me.lblInfoFood.Text = "0"
        '
        'lblInfoUtilities
        '
        Me.lblInfoUtilities.AutoSize = True
        Me.lblInfoUtilities.Enabled = False
        Me.lblInfoUtilities.Location = New System.Drawing.Point(153, 46)
        Me.lblInfoUtilities.Name = "lblInfoUtilities"
        Me.lblInfoUtilities.Size = New System.Drawing.Size(13, 13)
        Me.lblInfoUtilities.TabIndex = 86
        Me.lblInfoUtilities.Text = "0"
        '
        'lblInfoGross
        '
        Me.lblInfoGross.AutoSize = True
        Me.lblInfoGross.Enabled = False
        Me.lblInfoGross.Location = New System.Drawing.Point(153, 19)
        Me.lblInfoGross.Name = "lblInfoGross"
        Me.lblInfoGross.Size = New System.Drawing.Size(13, 13)
        Me.lblInfoGross.TabIndex = 85
        Me.lblInfoGross.Text = "0"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.grpHousingAssistance)
        Me.GroupBox4.Controls.Add(Me.chkInfoOther)
        Me.GroupBox4.Controls.Add(Me.grpEmploymentAssistance)
        Me.GroupBox4.Controls.Add(Me.chkInfoFurniture)
        Me.GroupBox4.Controls.Add(Me.chkInfoFood)
        Me.GroupBox4.Controls.Add(Me.grpHouseholdItems)
        Me.GroupBox4.Controls.Add(Me.grpHygieneItems)
        Me.GroupBox4.Controls.Add(Me.grpClothing)
        Me.GroupBox4.Enabled = False
        Me.GroupBox4.Location = New System.Drawing.Point(12, 366)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(700, 496)
        Me.GroupBox4.TabIndex = 16
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Services Requested"
        '
        'grpHousingAssistance
        '
        Me.grpHousingAssistance.Controls.Add(Me.chkInfoPermanentHousing)
        Me.grpHousingAssistance.Controls.Add(Me.chkInfoDischargeStatus)
        Me.grpHousingAssistance.Controls.Add(Me.chkInfoActiveDuty)
        Me.grpHousingAssistance.Controls.Add(Me.chkInfoPermanentHousingAssistance)
        Me.grpHousingAssistance.Controls.Add(Me.chkInfoTransitional)
        Me.grpHousingAssistance.Enabled = False
        Me.grpHousingAssistance.Location = New System.Drawing.Point(379, 262)
        Me.grpHousingAssistance.Name = "grpHousingAssistance"
        Me.grpHousingAssistance.Size = New System.Drawing.Size(309, 138)
        Me.grpHousingAssistance.TabIndex = 110
        Me.grpHousingAssistance.TabStop = False
        Me.grpHousingAssistance.Text = "Housing Assistance"
        '
        'chkInfoPermanentHousing
        '
        Me.chkInfoPermanentHousing.AutoSize = True
        Me.chkInfoPermanentHousing.Enabled = False
        Me.chkInfoPermanentHousing.Location = New System.Drawing.Point(13, 111)
        Me.chkInfoPermanentHousing.Name = "chkInfoPermanentHousing"
        Me.chkInfoPermanentHousing.Size = New System.Drawing.Size(246, 17)
        Me.chkInfoPermanentHousing.TabIndex = 12
        Me.chkInfoPermanentHousing.Text = "Looking to find or maintain Permanent Housing"
        Me.chkInfoPermanentHousing.UseVisualStyleBackColor = True
        '
        'chkInfoDischargeStatus
        '
        Me.chkInfoDischargeStatus.AutoSize = True
        Me.chkInfoDischargeStatus.Enabled = False
        Me.chkInfoDischargeStatus.Location = New System.Drawing.Point(13, 88)
        Me.chkInfoDischargeStatus.Name = "chkInfoDischargeStatus"
        Me.chkInfoDischargeStatus.Size = New System.Drawing.Size(107, 17)
        Me.chkInfoDischargeStatus.TabIndex = 11
        Me.chkInfoDischargeStatus.Text = "Discharge Status"
        Me.chkInfoDischargeStatus.UseVisualStyleBackColor = True
        '
        'chkInfoActiveDuty
        '
        Me.chkInfoActiveDuty.AutoSize = True
        Me.chkInfoActiveDuty.Enabled = False
        Me.chkInfoActiveDuty.Location = New System.Drawing.Point(13, 65)
        Me.chkInfoActiveDuty.Name = "chkInfoActiveDuty"
        Me.chkInfoActiveDuty.Size = New System.Drawing.Size(171, 17)
        Me.chkInfoActiveDuty.TabIndex = 10
        Me.chkInfoActiveDuty.Text = "Served one day of Active Duty"
        Me.chkInfoActiveDuty.UseVisualStyleBackColor = True
        '
        'chkInfoPermanentHousingAssistance
        '
        Me.chkInfoPermanentHousingAssistance.AutoSize = True
        Me.chkInfoPermanentHousingAssistance.Enabled = False
        Me.chkInfoPermanentHousingAssistance.Location = New System.Drawing.Point(13, 42)
        Me.chkInfoPermanentHousingAssistance.Name = "chkInfoPermanentHousingAssistance"
        Me.chkInfoPermanentHousingAssistance.Size = New System.Drawing.Size(173, 17)
        Me.chkInfoPermanentHousingAssistance.TabIndex = 9
        Me.chkInfoPermanentHousingAssistance.Text = "Permanent Housing Assistance"
        Me.chkInfoPermanentHousingAssistance.UseVisualStyleBackColor = True
        '
        'chkInfoTransitional
        '
        Me.chkInfoTransitional.AutoSize = True
        Me.chkInfoTransitional.Enabled = False
        Me.chkInfoTransitional.Location = New System.Drawing.Point(13, 19)
        Me.chkInfoTransitional.Name = "chkInfoTransitional"
        Me.chkInfoTransitional.Size = New System.Drawing.Size(80, 17)
        Me.chkInfoTransitional.TabIndex = 8
        Me.chkInfoTransitional.Text = "Transitional"
        Me.chkInfoTransitional.UseVisualStyleBackColor = True
        '
        'chkInfoOther
        '
        Me.chkInfoOther.AutoSize = True
        Me.chkInfoOther.Enabled = False
        Me.chkInfoOther.Location = New System.Drawing.Point(11, 473)
        Me.chkInfoOther.Name = "chkInfoOther"
        Me.chkInfoOther.Size = New System.Drawing.Size(52, 17)
        Me.chkInfoOther.TabIndex = 109
        Me.chkInfoOther.Text = "Other"
        Me.chkInfoOther.UseVisualStyleBackColor = True
        '
        'grpEmploymentAssistance
        '
        Me.grpEmploymentAssistance.Controls.Add(Me.lblInfoCriminalHistory)
        Me.grpEmploymentAssistance.Controls.Add(Me.lblInfoResume)
        Me.grpEmploymentAssistance.Controls.Add(Me.lblInfoFullPartTime)
        Me.grpEmploymentAssistance.Controls.Add(Me.GroupBox8)
        Me.grpEmploymentAssistance.Enabled = False
        Me.grpEmploymentAssistance.Location = New System.Drawing.Point(7, 262)
        Me.grpEmploymentAssistance.Name = "grpEmploymentAssistance"
        Me.grpEmploymentAssistance.Size = New System.Drawing.Size(366, 191)
        Me.grpEmploymentAssistance.TabIndex = 92
        Me.grpEmploymentAssistance.TabStop = False
        Me.grpEmploymentAssistance.Text = "Employment Assistance"
        '
        'lblInfoCriminalHistory
        '
        Me.lblInfoCriminalHistory.AutoSize = True
        Me.lblInfoCriminalHistory.Location = New System.Drawing.Point(23, 137)
        Me.lblInfoCriminalHistory.Name = "lblInfoCriminalHistory"
        Me.lblInfoCriminalHistory.Size = New System.Drawing.Size(98, 13)
        Me.lblInfoCriminalHistory.TabIndex = 3
        Me.lblInfoCriminalHistory.Text = "No Criminal Record"
        '
        'lblInfoResume
        '
        Me.lblInfoResume.AutoSize = True
        Me.lblInfoResume.Location = New System.Drawing.Point(23, 91)
        Me.lblInfoResume.Name = "lblInfoResume"
        Me.lblInfoResume.Size = New System.Drawing.Size(63, 13)
        Me.lblInfoResume.TabIndex = 2
        Me.lblInfoResume.Text = "No Resume"
        '
        'lblInfoFullPartTime
        '
        Me.lblInfoFullPartTime.AutoSize = True
        Me.lblInfoFullPartTime.Location = New System.Drawing.Point(23, 39)
        Me.lblInfoFullPartTime.Name = "lblInfoFullPartTime"
        Me.lblInfoFullPartTime.Size = New System.Drawing.Size(73, 13)
        Me.lblInfoFullPartTime.TabIndex = 0
        Me.lblInfoFullPartTime.Text = "Full/Part Time"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.chkInfoCounceling)
        Me.GroupBox8.Controls.Add(Me.chkInfoResume)
        Me.GroupBox8.Controls.Add(Me.chkInfoOccupationalSkillsAssessment)
        Me.GroupBox8.Controls.Add(Me.chkInfoJobLeads)
        Me.GroupBox8.Controls.Add(Me.chkInfoComputerTraining)
        Me.GroupBox8.Controls.Add(Me.chkInfoInterviewTraining)
        Me.GroupBox8.Enabled = False
        Me.GroupBox8.Location = New System.Drawing.Point(143, 19)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(217, 164)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Services Requested"
        '
        'chkInfoCounceling
        '
        Me.chkInfoCounceling.AutoSize = True
        Me.chkInfoCounceling.Enabled = False
        Me.chkInfoCounceling.Location = New System.Drawing.Point(13, 137)
        Me.chkInfoCounceling.Name = "chkInfoCounceling"
        Me.chkInfoCounceling.Size = New System.Drawing.Size(161, 17)
        Me.chkInfoCounceling.TabIndex = 18
        Me.chkInfoCounceling.Text = "Post-employment Counseling"
        Me.chkInfoCounceling.UseVisualStyleBackColor = True
        '
        'chkInfoResume
        '
        Me.chkInfoResume.AutoSize = True
        Me.chkInfoResume.Enabled = False
        Me.chkInfoResume.Location = New System.Drawing.Point(13, 68)
        Me.chkInfoResume.Name = "chkInfoResume"
        Me.chkInfoResume.Size = New System.Drawing.Size(171, 17)
        Me.chkInfoResume.TabIndex = 15
        Me.chkInfoResume.Text = "Resume/ Cover Letter Building"
        Me.chkInfoResume.UseVisualStyleBackColor = True
        '
        'chkInfoOccupationalSkillsAssessment
        '
        Me.chkInfoOccupationalSkillsAssessment.AutoSize = True
        Me.chkInfoOccupationalSkillsAssessment.Enabled = False
        Me.chkInfoOccupationalSkillsAssessment.Location = New System.Drawing.Point(13, 91)
        Me.chkInfoOccupationalSkillsAssessment.Name = "chkInfoOccupationalSkillsAssessment"
        Me.chkInfoOccupationalSkillsAssessment.Size = New System.Drawing.Size(169, 17)
        Me.chkInfoOccupationalSkillsAssessment.TabIndex = 16
        Me.chkInfoOccupationalSkillsAssessment.Text = "Occuptional Skills Assessment"
        Me.chkInfoOccupationalSkillsAssessment.UseVisualStyleBackColor = True
        '
        'chkInfoJobLeads
        '
        Me.chkInfoJobLeads.AutoSize = True
        Me.chkInfoJobLeads.Enabled = False
        Me.chkInfoJobLeads.Location = New System.Drawing.Point(14, 22)
        Me.chkInfoJobLeads.Name = "chkInfoJobLeads"
        Me.chkInfoJobLeads.Size = New System.Drawing.Size(142, 17)
        Me.chkInfoJobLeads.TabIndex = 13
        Me.chkInfoJobLeads.Text = "Job Leads/Job Referrals"
        Me.chkInfoJobLeads.UseVisualStyleBackColor = True
        '
        'chkInfoComputerTraining
        '
        Me.chkInfoComputerTraining.AutoSize = True
        Me.chkInfoComputerTraining.Enabled = False
        Me.chkInfoComputerTraining.Location = New System.Drawing.Point(13, 45)
        Me.chkInfoComputerTraining.Name = "chkInfoComputerTraining"
        Me.chkInfoComputerTraining.Size = New System.Drawing.Size(112, 17)
        Me.chkInfoComputerTraining.TabIndex = 14
        Me.chkInfoComputerTraining.Text = "Computer Training"
        Me.chkInfoComputerTraining.UseVisualStyleBackColor = True
        '
        'chkInfoInterviewTraining
        '
        Me.chkInfoInterviewTraining.AutoSize = True
        Me.chkInfoInterviewTraining.Enabled = False
        Me.chkInfoInterviewTraining.Location = New System.Drawing.Point(13, 114)
        Me.chkInfoInterviewTraining.Name = "chkInfoInterviewTraining"
        Me.chkInfoInterviewTraining.Size = New System.Drawing.Size(197, 17)
        Me.chkInfoInterviewTraining.TabIndex = 17
        Me.chkInfoInterviewTraining.Text = "Interview Training (Mock Interviews)"
        Me.chkInfoInterviewTraining.UseVisualStyleBackColor = True
        '
        'chkInfoFurniture
        '
        Me.chkInfoFurniture.AutoSize = True
        Me.chkInfoFurniture.Enabled = False
        Me.chkInfoFurniture.Location = New System.Drawing.Point(461, 418)
        Me.chkInfoFurniture.Name = "chkInfoFurniture"
        Me.chkInfoFurniture.Size = New System.Drawing.Size(67, 17)
        Me.chkInfoFurniture.TabIndex = 106
        Me.chkInfoFurniture.Text = "Furniture"
        Me.chkInfoFurniture.UseVisualStyleBackColor = True
        '
        'chkInfoFood
        '
        Me.chkInfoFood.AutoSize = True
        Me.chkInfoFood.Enabled = False
        Me.chkInfoFood.Location = New System.Drawing.Point(393, 418)
        Me.chkInfoFood.Name = "chkInfoFood"
        Me.chkInfoFood.Size = New System.Drawing.Size(50, 17)
        Me.chkInfoFood.TabIndex = 105
        Me.chkInfoFood.Text = "Food"
        Me.chkInfoFood.UseVisualStyleBackColor = True
        '
        'grpHouseholdItems
        '
        Me.grpHouseholdItems.Controls.Add(Me.lblInfoBedSheets)
        Me.grpHouseholdItems.Controls.Add(Me.lblInfoPotsAndPans)
        Me.grpHouseholdItems.Controls.Add(Me.chkInfoToaster)
        Me.grpHouseholdItems.Controls.Add(Me.chkInfoSilverware)
        Me.grpHouseholdItems.Controls.Add(Me.chkInfoDishes)
        Me.grpHouseholdItems.Controls.Add(Me.chkInfoCanOpener)
        Me.grpHouseholdItems.Enabled = False
        Me.grpHouseholdItems.Location = New System.Drawing.Point(493, 19)
        Me.grpHouseholdItems.Name = "grpHouseholdItems"
        Me.grpHouseholdItems.Size = New System.Drawing.Size(195, 129)
        Me.grpHouseholdItems.TabIndex = 93
        Me.grpHouseholdItems.TabStop = False
        Me.grpHouseholdItems.Text = "Household Items"
        '
        'lblInfoBedSheets
        '
        Me.lblInfoBedSheets.AutoSize = True
        Me.lblInfoBedSheets.Enabled = False
        Me.lblInfoBedSheets.Location = New System.Drawing.Point(6, 95)
        Me.lblInfoBedSheets.Name = "lblInfoBedSheets"
        Me.lblInfoBedSheets.Size = New System.Drawing.Size(62, 13)
        Me.lblInfoBedSheets.TabIndex = 5
        Me.lblInfoBedSheets.Text = "Bed Sheets"
        '
        'lblInfoPotsAndPans
        '
        Me.lblInfoPotsAndPans.AutoSize = True
        Me.lblInfoPotsAndPans.Enabled = False
        Me.lblInfoPotsAndPans.Location = New System.Drawing.Point(6, 71)
        Me.lblInfoPotsAndPans.Name = "lblInfoPotsAndPans"
        Me.lblInfoPotsAndPans.Size = New System.Drawing.Size(76, 13)
        Me.lblInfoPotsAndPans.TabIndex = 4
        Me.lblInfoPotsAndPans.Text = "Pots and Pans"
        '
        'chkInfoToaster
        '
        Me.chkInfoToaster.AutoSize = True
        Me.chkInfoToaster.Enabled = False
        Me.chkInfoToaster.Location = New System.Drawing.Point(6, 19)
        Me.chkInfoToaster.Name = "chkInfoToaster"
        Me.chkInfoToaster.Size = New System.Drawing.Size(62, 17)
        Me.chkInfoToaster.TabIndex = 0
        Me.chkInfoToaster.Text = "Toaster"
        Me.chkInfoToaster.UseVisualStyleBackColor = True
        '
        'chkInfoSilverware
        '
        Me.chkInfoSilverware.AutoSize = True
        Me.chkInfoSilverware.Enabled = False
        Me.chkInfoSilverware.Location = New System.Drawing.Point(104, 42)
        Me.chkInfoSilverware.Name = "chkInfoSilverware"
        Me.chkInfoSilverware.Size = New System.Drawing.Size(75, 17)
        Me.chkInfoSilverware.TabIndex = 3
        Me.chkInfoSilverware.Text = "Silverware"
        Me.chkInfoSilverware.UseVisualStyleBackColor = True
        '
        'chkInfoDishes
        '
        Me.chkInfoDishes.AutoSize = True
        Me.chkInfoDishes.Enabled = False
        Me.chkInfoDishes.Location = New System.Drawing.Point(6, 42)
        Me.chkInfoDishes.Name = "chkInfoDishes"
        Me.chkInfoDishes.Size = New System.Drawing.Size(58, 17)
        Me.chkInfoDishes.TabIndex = 1
        Me.chkInfoDishes.Text = "Dishes"
        Me.chkInfoDishes.UseVisualStyleBackColor = True
        '
        'chkInfoCanOpener
        '
        Me.chkInfoCanOpener.AutoSize = True
        Me.chkInfoCanOpener.Enabled = False
        Me.chkInfoCanOpener.Location = New System.Drawing.Point(104, 19)
        Me.chkInfoCanOpener.Name = "chkInfoCanOpener"
        Me.chkInfoCanOpener.Size = New System.Drawing.Size(83, 17)
        Me.chkInfoCanOpener.TabIndex = 2
        Me.chkInfoCanOpener.Text = "Can Opener"
        Me.chkInfoCanOpener.UseVisualStyleBackColor = True
        '
        'grpHygieneItems
        '
        Me.grpHygieneItems.Controls.Add(Me.lblInfoHygieneGirls)
        Me.grpHygieneItems.Controls.Add(Me.lblInfoHygieneBoys)
        Me.grpHygieneItems.Controls.Add(Me.chkInfoFemale)
        Me.grpHygieneItems.Controls.Add(Me.chkInfoMale)
        Me.grpHygieneItems.Enabled = False
        Me.grpHygieneItems.Location = New System.Drawing.Point(493, 154)
        Me.grpHygieneItems.Name = "grpHygieneItems"
        Me.grpHygieneItems.Size = New System.Drawing.Size(195, 78)
        Me.grpHygieneItems.TabIndex = 7
        Me.grpHygieneItems.TabStop = False
        Me.grpHygieneItems.Text = "Hygiene Items"
        '
        'lblInfoHygieneGirls
        '
        Me.lblInfoHygieneGirls.AutoSize = True
        Me.lblInfoHygieneGirls.Enabled = False
        Me.lblInfoHygieneGirls.Location = New System.Drawing.Point(101, 51)
        Me.lblInfoHygieneGirls.Name = "lblInfoHygieneGirls"
        Me.lblInfoHygieneGirls.Size = New System.Drawing.Size(30, 13)
        Me.lblInfoHygieneGirls.TabIndex = 5
        Me.lblInfoHygieneGirls.Text = "Girls:"
        '
        'lblInfoHygieneBoys
        '
        Me.lblInfoHygieneBoys.AutoSize = True
        Me.lblInfoHygieneBoys.Enabled = False
        Me.lblInfoHygieneBoys.Location = New System.Drawing.Point(101, 25)
        Me.lblInfoHygieneBoys.Name = "lblInfoHygieneBoys"
        Me.lblInfoHygieneBoys.Size = New System.Drawing.Size(33, 13)
        Me.lblInfoHygieneBoys.TabIndex = 4
        Me.lblInfoHygieneBoys.Text = "Boys:"
        '
        'chkInfoFemale
        '
        Me.chkInfoFemale.AutoSize = True
        Me.chkInfoFemale.Enabled = False
        Me.chkInfoFemale.Location = New System.Drawing.Point(6, 50)
        Me.chkInfoFemale.Name = "chkInfoFemale"
        Me.chkInfoFemale.Size = New System.Drawing.Size(60, 17)
        Me.chkInfoFemale.TabIndex = 1
        Me.chkInfoFemale.Text = "Female"
        Me.chkInfoFemale.UseVisualStyleBackColor = True
        '
        'chkInfoMale
        '
        Me.chkInfoMale.AutoSize = True
        Me.chkInfoMale.Enabled = False
        Me.chkInfoMale.Location = New System.Drawing.Point(6, 24)
        Me.chkInfoMale.Name = "chkInfoMale"
        Me.chkInfoMale.Size = New System.Drawing.Size(49, 17)
        Me.chkInfoMale.TabIndex = 0
        Me.chkInfoMale.Text = "Male"
        Me.chkInfoMale.UseVisualStyleBackColor = True
        '
        'grpClothing
        '
        Me.grpClothing.Controls.Add(Me.GroupBox7)
        Me.grpClothing.Controls.Add(Me.GroupBox6)
        Me.grpClothing.Enabled = False
        Me.grpClothing.Location = New System.Drawing.Point(7, 19)
        Me.grpClothing.Name = "grpClothing"
        Me.grpClothing.Size = New System.Drawing.Size(480, 237)
        Me.grpClothing.TabIndex = 0
        Me.grpClothing.TabStop = False
        Me.grpClothing.Text = "Clothing"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.lblInfoFPants)
        Me.GroupBox7.Controls.Add(Me.lblInfoLongJohns)
        Me.GroupBox7.Controls.Add(Me.lblInfoMPants)
        Me.GroupBox7.Controls.Add(Me.lblInfoCoat)
        Me.GroupBox7.Controls.Add(Me.lblInfoScarf)
        Me.GroupBox7.Controls.Add(Me.lblInfoGloves)
        Me.GroupBox7.Controls.Add(Me.lblInfoHatWinter)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(235, 210)
        Me.GroupBox7.TabIndex = 135
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Winter"
        '
        'lblInfoFPants
        '
        Me.lblInfoFPants.AutoSize = True
        Me.lblInfoFPants.Enabled = False
        Me.lblInfoFPants.Location = New System.Drawing.Point(15, 153)
        Me.lblInfoFPants.Name = "lblInfoFPants"
        Me.lblInfoFPants.Size = New System.Drawing.Size(46, 13)
        Me.lblInfoFPants.TabIndex = 147
        Me.lblInfoFPants.Text = "F Pants:"
        Me.lblInfoFPants.Visible = False
        '
        'lblInfoLongJohns
        '
        Me.lblInfoLongJohns.AutoSize = True
        Me.lblInfoLongJohns.Enabled = False
        Me.lblInfoLongJohns.Location = New System.Drawing.Point(15, 181)
        Me.lblInfoLongJohns.Name = "lblInfoLongJohns"
        Me.lblInfoLongJohns.Size = New System.Drawing.Size(65, 13)
        Me.lblInfoLongJohns.TabIndex = 146
        Me.lblInfoLongJohns.Text = "Long Johns:"
        Me.lblInfoLongJohns.Visible = False
        '
        'lblInfoMPants
        '
        Me.lblInfoMPants.AutoSize = True
        Me.lblInfoMPants.Enabled = False
        Me.lblInfoMPants.Location = New System.Drawing.Point(15, 124)
        Me.lblInfoMPants.Name = "lblInfoMPants"
        Me.lblInfoMPants.Size = New System.Drawing.Size(49, 13)
        Me.lblInfoMPants.TabIndex = 144
        Me.lblInfoMPants.Text = "M Pants:"
        Me.lblInfoMPants.Visible = False
        '
        'lblInfoCoat
        '
        Me.lblInfoCoat.AutoSize = True
        Me.lblInfoCoat.Enabled = False
        Me.lblInfoCoat.Location = New System.Drawing.Point(15, 94)
        Me.lblInfoCoat.Name = "lblInfoCoat"
        Me.lblInfoCoat.Size = New System.Drawing.Size(32, 13)
        Me.lblInfoCoat.TabIndex = 141
        Me.lblInfoCoat.Text = "Coat:"
        Me.lblInfoCoat.Visible = False
        '
        'lblInfoScarf
        '
        Me.lblInfoScarf.AutoSize = True
        Me.lblInfoScarf.Enabled = False
        Me.lblInfoScarf.Location = New System.Drawing.Point(15, 69)
        Me.lblInfoScarf.Name = "lblInfoScarf"
        Me.lblInfoScarf.Size = New System.Drawing.Size(35, 13)
        Me.lblInfoScarf.TabIndex = 140
        Me.lblInfoScarf.Text = "Scarf:"
        Me.lblInfoScarf.Visible = False
        '
        'lblInfoGloves
        '
        Me.lblInfoGloves.AutoSize = True
        Me.lblInfoGloves.Enabled = False
        Me.lblInfoGloves.Location = New System.Drawing.Point(15, 44)
        Me.lblInfoGloves.Name = "lblInfoGloves"
        Me.lblInfoGloves.Size = New System.Drawing.Size(43, 13)
        Me.lblInfoGloves.TabIndex = 139
        Me.lblInfoGloves.Text = "Gloves:"
        Me.lblInfoGloves.Visible = False
        '
        'lblInfoHatWinter
        '
        Me.lblInfoHatWinter.AutoSize = True
        Me.lblInfoHatWinter.Enabled = False
        Me.lblInfoHatWinter.Location = New System.Drawing.Point(15, 17)
        Me.lblInfoHatWinter.Name = "lblInfoHatWinter"
        Me.lblInfoHatWinter.Size = New System.Drawing.Size(27, 13)
        Me.lblInfoHatWinter.TabIndex = 138
        Me.lblInfoHatWinter.Text = "Hat:"
        Me.lblInfoHatWinter.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.lblInfoDresses)
        Me.GroupBox6.Controls.Add(Me.lblInfoSocks)
        Me.GroupBox6.Controls.Add(Me.lblInfoBelt)
        Me.GroupBox6.Controls.Add(Me.lblInfoShorts)
        Me.GroupBox6.Controls.Add(Me.lblInfoHatSummer)
        Me.GroupBox6.Controls.Add(Me.lblInfoShoes)
        Me.GroupBox6.Controls.Add(Me.lblInfoShirt)
        Me.GroupBox6.Location = New System.Drawing.Point(241, 19)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(233, 210)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Summer"
        '
        'lblInfoDresses
        '
        Me.lblInfoDresses.AutoSize = True
        Me.lblInfoDresses.Enabled = False
        Me.lblInfoDresses.Location = New System.Drawing.Point(17, 153)
        Me.lblInfoDresses.Name = "lblInfoDresses"
        Me.lblInfoDresses.Size = New System.Drawing.Size(37, 13)
        Me.lblInfoDresses.TabIndex = 148
        Me.lblInfoDresses.Text = "Dress:"
        Me.lblInfoDresses.Visible = False
        '
        'lblInfoSocks
        '
        Me.lblInfoSocks.AutoSize = True
        Me.lblInfoSocks.Enabled = False
        Me.lblInfoSocks.Location = New System.Drawing.Point(17, 124)
        Me.lblInfoSocks.Name = "lblInfoSocks"
        Me.lblInfoSocks.Size = New System.Drawing.Size(40, 13)
        Me.lblInfoSocks.TabIndex = 139
        Me.lblInfoSocks.Text = "Socks:"
        Me.lblInfoSocks.Visible = False
        '
        'lblInfoBelt
        '
        Me.lblInfoBelt.AutoSize = True
        Me.lblInfoBelt.Enabled = False
        Me.lblInfoBelt.Location = New System.Drawing.Point(17, 181)
        Me.lblInfoBelt.Name = "lblInfoBelt"
        Me.lblInfoBelt.Size = New System.Drawing.Size(28, 13)
        Me.lblInfoBelt.TabIndex = 145
        Me.lblInfoBelt.Text = "Belt:"
        Me.lblInfoBelt.Visible = False
        '
        'lblInfoShorts
        '
        Me.lblInfoShorts.AutoSize = True
        Me.lblInfoShorts.Enabled = False
        Me.lblInfoShorts.Location = New System.Drawing.Point(17, 94)
        Me.lblInfoShorts.Name = "lblInfoShorts"
        Me.lblInfoShorts.Size = New System.Drawing.Size(40, 13)
        Me.lblInfoShorts.TabIndex = 138
        Me.lblInfoShorts.Text = "Shorts:"
        Me.lblInfoShorts.Visible = False
        '
        'lblInfoHatSummer
        '
        Me.lblInfoHatSummer.AutoSize = True
        Me.lblInfoHatSummer.Enabled = False
        Me.lblInfoHatSummer.Location = New System.Drawing.Point(17, 69)
        Me.lblInfoHatSummer.Name = "lblInfoHatSummer"
        Me.lblInfoHatSummer.Size = New System.Drawing.Size(27, 13)
        Me.lblInfoHatSummer.TabIndex = 137
        Me.lblInfoHatSummer.Text = "Hat:"
        Me.lblInfoHatSummer.Visible = False
        '
        'lblInfoShoes
        '
        Me.lblInfoShoes.AutoSize = True
        Me.lblInfoShoes.Enabled = False
        Me.lblInfoShoes.Location = New System.Drawing.Point(17, 44)
        Me.lblInfoShoes.Name = "lblInfoShoes"
        Me.lblInfoShoes.Size = New System.Drawing.Size(40, 13)
        Me.lblInfoShoes.TabIndex = 136
        Me.lblInfoShoes.Text = "Shoes:"
        Me.lblInfoShoes.Visible = False
        '
        'lblInfoShirt
        '
        Me.lblInfoShirt.AutoSize = True
        Me.lblInfoShirt.Enabled = False
        Me.lblInfoShirt.Location = New System.Drawing.Point(17, 17)
        Me.lblInfoShirt.Name = "lblInfoShirt"
        Me.lblInfoShirt.Size = New System.Drawing.Size(31, 13)
        Me.lblInfoShirt.TabIndex = 135
        Me.lblInfoShirt.Text = "Shirt:"
        Me.lblInfoShirt.Visible = False
        '
        'OutreachDatabaseDataSet1
        '
        Me.OutreachDatabaseDataSet1.DataSetName = "OutreachDatabaseDataSet"
        Me.OutreachDatabaseDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(600, 879)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 17
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(465, 879)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 18
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'FrmInformation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(739, 717)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(755, 950)
        Me.MinimumSize = New System.Drawing.Size(755, 755)
        Me.Name = "FrmInformation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client Information"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.grpHousingAssistance.ResumeLayout(False)
        Me.grpHousingAssistance.PerformLayout()
        Me.grpEmploymentAssistance.ResumeLayout(False)
        Me.grpEmploymentAssistance.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.grpHouseholdItems.ResumeLayout(False)
        Me.grpHouseholdItems.PerformLayout()
        Me.grpHygieneItems.ResumeLayout(False)
        Me.grpHygieneItems.PerformLayout()
        Me.grpClothing.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.OutreachDatabaseDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblInfoName As System.Windows.Forms.Label
    Friend WithEvents lblInfoSSN As System.Windows.Forms.Label
    Friend WithEvents lblInfoAddress As System.Windows.Forms.Label
    Friend WithEvents lblInfoEmail As System.Windows.Forms.Label
    Friend WithEvents lblInfoTelephoneNumber As System.Windows.Forms.Label
    Friend WithEvents lblInfoEducation As System.Windows.Forms.Label
    Friend WithEvents lblInfoMaritalStatus As System.Windows.Forms.Label
    Friend WithEvents lblInfoEthnicity As System.Windows.Forms.Label
    Friend WithEvents lblInfoHousing As System.Windows.Forms.Label
    Friend WithEvents lblInfoBranchOfService As System.Windows.Forms.Label
    Friend WithEvents lblInfoGender As System.Windows.Forms.Label
    Friend WithEvents lblInfoDateOfBirth As System.Windows.Forms.Label
    Friend WithEvents lblInfoDependents As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents chkInfoIncomeOther As System.Windows.Forms.CheckBox
    Friend WithEvents chkInfoIncomeEmployment As System.Windows.Forms.CheckBox
    Friend WithEvents chkInfoIncomeMedicare As System.Windows.Forms.CheckBox
    Friend WithEvents chkInfoIncomeUnemployment As System.Windows.Forms.CheckBox
    Friend WithEvents chkInfoIncomeVeteransBenefits As System.Windows.Forms.CheckBox
    Friend WithEvents chkInfoIncomeFoodStamps As System.Windows.Forms.CheckBox
    Friend WithEvents chkInfoIncomeTANF As System.Windows.Forms.CheckBox
    Friend WithEvents chkInfoIncomePublicAssistance As System.Windows.Forms.CheckBox
    Friend WithEvents chkInfoIncomeSSDI As System.Windows.Forms.CheckBox
    Friend WithEvents chkInfoIncomeSSI As System.Windows.Forms.CheckBox
    Friend WithEvents lblInfoMisc As System.Windows.Forms.Label
    Friend WithEvents lblInfoInsurance As System.Windows.Forms.Label
    Friend WithEvents lblInfoAutomotive As System.Windows.Forms.Label
    Friend WithEvents lblInfoRent As System.Windows.Forms.Label
    Friend WithEvents lblInfoFood As System.Windows.Forms.Label
    Friend WithEvents lblInfoUtilities As System.Windows.Forms.Label
    Friend WithEvents lblInfoGross As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents grpClothing As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents OutreachDatabaseDataSet1 As OutReachProgram.OutreachDatabaseDataSet
    Friend WithEvents grpEmploymentAssistance As System.Windows.Forms.GroupBox
    Friend WithEvents lblInfoFullPartTime As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents chkInfoCounceling As System.Windows.Forms.CheckBox
    Friend WithEvents chkInfoResume As System.Windows.Forms.CheckBox
    Friend WithEvents chkInfoOccupationalSkillsAssessment As System.Windows.Forms.CheckBox
    Friend WithEvents chkInfoJobLeads As System.Windows.Forms.CheckBox
    Friend WithEvents chkInfoComputerTraining As System.Windows.Forms.CheckBox
    Friend WithEvents chkInfoInterviewTraining As System.Windows.Forms.CheckBox
    Friend WithEvents lblInfoResume As System.Windows.Forms.Label
    Friend WithEvents lblInfoCriminalHistory As System.Windows.Forms.Label
    Friend WithEvents grpHygieneItems As System.Windows.Forms.GroupBox
    Friend WithEvents chkInfoFemale As System.Windows.Forms.CheckBox
    Friend WithEvents chkInfoMale As System.Windows.Forms.CheckBox
    Friend WithEvents grpHouseholdItems As System.Windows.Forms.GroupBox
    Friend WithEvents lblInfoBedSheets As System.Windows.Forms.Label
    Friend WithEvents lblInfoPotsAndPans As System.Windows.Forms.Label
    Friend WithEvents chkInfoToaster As System.Windows.Forms.CheckBox
    Friend WithEvents chkInfoSilverware As System.Windows.Forms.CheckBox
    Friend WithEvents chkInfoDishes As System.Windows.Forms.CheckBox
    Friend WithEvents chkInfoCanOpener As System.Windows.Forms.CheckBox
    Friend WithEvents chkInfoFurniture As System.Windows.Forms.CheckBox
    Friend WithEvents chkInfoFood As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents chkInfoOther As System.Windows.Forms.CheckBox
    Friend WithEvents lblInfoHygieneGirls As System.Windows.Forms.Label
    Friend WithEvents lblInfoHygieneBoys As System.Windows.Forms.Label
    Friend WithEvents grpHousingAssistance As System.Windows.Forms.GroupBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblInfoMPants As System.Windows.Forms.Label
    Friend WithEvents lblInfoCoat As System.Windows.Forms.Label
    Friend WithEvents lblInfoScarf As System.Windows.Forms.Label
    Friend WithEvents lblInfoGloves As System.Windows.Forms.Label
    Friend WithEvents lblInfoHatWinter As System.Windows.Forms.Label
    Friend WithEvents lblInfoSocks As System.Windows.Forms.Label
    Friend WithEvents lblInfoShorts As System.Windows.Forms.Label
    Friend WithEvents lblInfoHatSummer As System.Windows.Forms.Label
    Friend WithEvents lblInfoShoes As System.Windows.Forms.Label
    Friend WithEvents lblInfoShirt As System.Windows.Forms.Label
    Friend WithEvents lblInfoLongJohns As System.Windows.Forms.Label
    Friend WithEvents lblInfoBelt As System.Windows.Forms.Label
    Friend WithEvents chkInfoPermanentHousingAssistance As System.Windows.Forms.CheckBox
    Friend WithEvents chkInfoTransitional As System.Windows.Forms.CheckBox
    Friend WithEvents chkInfoActiveDuty As System.Windows.Forms.CheckBox
    Friend WithEvents chkInfoDischargeStatus As System.Windows.Forms.CheckBox
    Friend WithEvents chkInfoPermanentHousing As System.Windows.Forms.CheckBox
    Friend WithEvents lblInfoFPants As System.Windows.Forms.Label
    Friend WithEvents lblInfoDresses As System.Windows.Forms.Label
    Friend WithEvents printInfo As System.Drawing.Printing.PrintDocument
    Friend WithEvents btnSave As System.Windows.Forms.Button
End Class
