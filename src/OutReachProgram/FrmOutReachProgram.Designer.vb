Partial Class FrmOutReachProgram
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmOutReachProgram))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.btnInformationview = New System.Windows.Forms.Button()
        Me.btnServicesSubmit = New System.Windows.Forms.Button()
        Me.prgOutReachProgram = New System.Windows.Forms.ProgressBar()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lblServicesRequested = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblIncomeInfo = New System.Windows.Forms.LinkLabel()
        Me.lblPersonalInfo = New System.Windows.Forms.LinkLabel()
        Me.lblLinkClientOptions = New System.Windows.Forms.LinkLabel()
        Me.grpServicesRequested = New System.Windows.Forms.GroupBox()
        Me.txtOther = New System.Windows.Forms.TextBox()
        Me.chkOther = New System.Windows.Forms.CheckBox()
        Me.btnServicesBack = New System.Windows.Forms.Button()
        Me.chkEmploymentAssistance = New System.Windows.Forms.CheckBox()
        Me.chkHousingAssistance = New System.Windows.Forms.CheckBox()
        Me.chkFurniture = New System.Windows.Forms.CheckBox()
        Me.chkHouseholdItems = New System.Windows.Forms.CheckBox()
        Me.chkHygieneItems = New System.Windows.Forms.CheckBox()
        Me.chkFood = New System.Windows.Forms.CheckBox()
        Me.chkClothing = New System.Windows.Forms.CheckBox()
        Me.grpPersonalInfo = New System.Windows.Forms.GroupBox()
        Me.lblLastSubmission = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Signature = New System.Windows.Forms.ListBox()
        Me.DD214 = New System.Windows.Forms.ListBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtSSN3 = New System.Windows.Forms.TextBox()
        Me.txtSSN1 = New System.Windows.Forms.TextBox()
        Me.chkSupportiveHousing = New System.Windows.Forms.CheckBox()
        Me.chkREST = New System.Windows.Forms.CheckBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtPhoneNumberThirdDigits = New System.Windows.Forms.TextBox()
        Me.txtPhoneNumberSecondDigits = New System.Windows.Forms.TextBox()
        Me.txtBirthYear = New System.Windows.Forms.TextBox()
        Me.txtBirthDay = New System.Windows.Forms.TextBox()
        Me.btnPersonalBack = New System.Windows.Forms.Button()
        Me.btnPersonalNext = New System.Windows.Forms.Button()
        Me.rbtnFemale = New System.Windows.Forms.RadioButton()
        Me.rbtnMale = New System.Windows.Forms.RadioButton()
        Me.cboEthnicity = New System.Windows.Forms.ComboBox()
        Me.cboHousingStatus = New System.Windows.Forms.ComboBox()
        Me.cboEducation = New System.Windows.Forms.ComboBox()
        Me.cboMaritalStatus = New System.Windows.Forms.ComboBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtEmailAddress = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cboBranchOfService = New System.Windows.Forms.ComboBox()
        Me.lblBranchOfService = New System.Windows.Forms.Label()
        Me.txtPhoneNumberFirstDigits = New System.Windows.Forms.TextBox()
        Me.lblHousingStatus = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtSSN2 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblEducation = New System.Windows.Forms.Label()
        Me.txtBirthMonth = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtMiddle = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblEthnicity = New System.Windows.Forms.Label()
        Me.lblMaritalStatus = New System.Windows.Forms.Label()
        Me.lblSex = New System.Windows.Forms.Label()
        Me.txtZipCode = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtState = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtCity = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtAddress = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtLastName = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtFirstName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblTotalDependents = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.nmcEightyPlus = New System.Windows.Forms.NumericUpDown()
        Me.nmcSixtyFiveToEighty = New System.Windows.Forms.NumericUpDown()
        Me.nmcTwentyFiveToSixtyFive = New System.Windows.Forms.NumericUpDown()
        Me.nmcEighteenToTwentyFive = New System.Windows.Forms.NumericUpDown()
        Me.nmcFiveToEighteen = New System.Windows.Forms.NumericUpDown()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.nmcZeroToFour = New System.Windows.Forms.NumericUpDown()
        Me.grpClientOptions = New System.Windows.Forms.GroupBox()
        Me.pbDRAVITECLogo = New System.Windows.Forms.PictureBox()
        Me.txtLastNameSearch = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.btnNewClient = New System.Windows.Forms.Button()
        Me.btnReturningClient = New System.Windows.Forms.Button()
        Me.txtLastFourSSNSearch = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.grpIncomeInfo = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnIncomeBack = New System.Windows.Forms.Button()
        Me.btnIncomeNext = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkIncomeOther = New System.Windows.Forms.CheckBox()
        Me.chkIncomeEmployment = New System.Windows.Forms.CheckBox()
        Me.chkIncomeMedicare = New System.Windows.Forms.CheckBox()
        Me.chkIncomeUnemployment = New System.Windows.Forms.CheckBox()
        Me.chkIncomeVeteransBenefits = New System.Windows.Forms.CheckBox()
        Me.chkIncomeFoodStamps = New System.Windows.Forms.CheckBox()
        Me.chkIncomeTANF = New System.Windows.Forms.CheckBox()
        Me.chkIncomePublicAssistance = New System.Windows.Forms.CheckBox()
        Me.chkIncomeSSDI = New System.Windows.Forms.CheckBox()
        Me.chkIncomeSSI = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtMiscExpenses = New System.Windows.Forms.TextBox()
        Me.txtIncome = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtInsurancePayment = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtAutomotivePayment = New System.Windows.Forms.TextBox()
        Me.txtResedentialPayment = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtFood = New System.Windows.Forms.TextBox()
        Me.txtUtilities = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.grpServicesRequested.SuspendLayout()
        Me.grpPersonalInfo.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.nmcEightyPlus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmcSixtyFiveToEighty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmcTwentyFiveToSixtyFive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmcEighteenToTwentyFive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmcFiveToEighteen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmcZeroToFour, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpClientOptions.SuspendLayout()
        CType(Me.pbDRAVITECLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpIncomeInfo.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnInformationview)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnServicesSubmit)
        Me.SplitContainer1.Panel1.Controls.Add(Me.prgOutReachProgram)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label29)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblServicesRequested)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblIncomeInfo)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblPersonalInfo)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblLinkClientOptions)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.SplitContainer1.Panel2.Controls.Add(Me.grpClientOptions)
        Me.SplitContainer1.Panel2.Controls.Add(Me.grpIncomeInfo)
        Me.SplitContainer1.Panel2.Controls.Add(Me.grpServicesRequested)
        Me.SplitContainer1.Panel2.Controls.Add(Me.grpPersonalInfo)
        Me.SplitContainer1.Size = New System.Drawing.Size(766, 417)
        Me.SplitContainer1.SplitterDistance = 124
        Me.SplitContainer1.TabIndex = 0
        '
        'btnInformationview
        '
        Me.btnInformationview.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnInformationview.Location = New System.Drawing.Point(24, 306)
        Me.btnInformationview.Name = "btnInformationview"
        Me.btnInformationview.Size = New System.Drawing.Size(75, 25)
        Me.btnInformationview.TabIndex = 801
        Me.btnInformationview.Text = "Information"
        Me.btnInformationview.UseVisualStyleBackColor = False
        '
        'btnServicesSubmit
        '
        Me.btnServicesSubmit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnServicesSubmit.Location = New System.Drawing.Point(24, 342)
        Me.btnServicesSubmit.Name = "btnServicesSubmit"
        Me.btnServicesSubmit.Size = New System.Drawing.Size(75, 23)
        Me.btnServicesSubmit.TabIndex = 110
        Me.btnServicesSubmit.Text = "Submit"
        Me.btnServicesSubmit.UseVisualStyleBackColor = False
        Me.btnServicesSubmit.Visible = False
        '
        'prgOutReachProgram
        '
        Me.prgOutReachProgram.Location = New System.Drawing.Point(6, 395)
        Me.prgOutReachProgram.Maximum = 40
        Me.prgOutReachProgram.Name = "prgOutReachProgram"
        Me.prgOutReachProgram.Size = New System.Drawing.Size(109, 16)
        Me.prgOutReachProgram.TabIndex = 7
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(3, 377)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(59, 15)
        Me.Label29.TabIndex = 6
        Me.Label29.Text = "Progress:"
        '
        'lblServicesRequested
        '
        Me.lblServicesRequested.AutoSize = True
        Me.lblServicesRequested.Location = New System.Drawing.Point(15, 92)
        Me.lblServicesRequested.Name = "lblServicesRequested"
        Me.lblServicesRequested.Size = New System.Drawing.Size(103, 13)
        Me.lblServicesRequested.TabIndex = 8
        Me.lblServicesRequested.TabStop = True
        Me.lblServicesRequested.Text = "Services Requested"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 15)
        Me.Label1.TabIndex = 800
        Me.Label1.Text = "Navigation Menu:"
        '
        'lblIncomeInfo
        '
        Me.lblIncomeInfo.AutoSize = True
        Me.lblIncomeInfo.Location = New System.Drawing.Point(15, 71)
        Me.lblIncomeInfo.Name = "lblIncomeInfo"
        Me.lblIncomeInfo.Size = New System.Drawing.Size(104, 13)
        Me.lblIncomeInfo.TabIndex = 7
        Me.lblIncomeInfo.TabStop = True
        Me.lblIncomeInfo.Text = "Financial Information"
        '
        'lblPersonalInfo
        '
        Me.lblPersonalInfo.AutoSize = True
        Me.lblPersonalInfo.Location = New System.Drawing.Point(15, 49)
        Me.lblPersonalInfo.Name = "lblPersonalInfo"
        Me.lblPersonalInfo.Size = New System.Drawing.Size(103, 13)
        Me.lblPersonalInfo.TabIndex = 6
        Me.lblPersonalInfo.TabStop = True
        Me.lblPersonalInfo.Text = "Personal Information"
        '
        'lblLinkClientOptions
        '
        Me.lblLinkClientOptions.AutoSize = True
        Me.lblLinkClientOptions.Location = New System.Drawing.Point(15, 29)
        Me.lblLinkClientOptions.Name = "lblLinkClientOptions"
        Me.lblLinkClientOptions.Size = New System.Drawing.Size(70, 13)
        Me.lblLinkClientOptions.TabIndex = 5
        Me.lblLinkClientOptions.TabStop = True
        Me.lblLinkClientOptions.Text = "Client Search"
        '
        'grpServicesRequested
        '
        Me.grpServicesRequested.Controls.Add(Me.txtOther)
        Me.grpServicesRequested.Controls.Add(Me.chkOther)
        Me.grpServicesRequested.Controls.Add(Me.btnServicesBack)
        Me.grpServicesRequested.Controls.Add(Me.chkEmploymentAssistance)
        Me.grpServicesRequested.Controls.Add(Me.chkHousingAssistance)
        Me.grpServicesRequested.Controls.Add(Me.chkFurniture)
        Me.grpServicesRequested.Controls.Add(Me.chkHouseholdItems)
        Me.grpServicesRequested.Controls.Add(Me.chkHygieneItems)
        Me.grpServicesRequested.Controls.Add(Me.chkFood)
        Me.grpServicesRequested.Controls.Add(Me.chkClothing)
        Me.grpServicesRequested.Location = New System.Drawing.Point(3, 3)
        Me.grpServicesRequested.Name = "grpServicesRequested"
        Me.grpServicesRequested.Size = New System.Drawing.Size(632, 411)
        Me.grpServicesRequested.TabIndex = 69
        Me.grpServicesRequested.TabStop = False
        Me.grpServicesRequested.Text = "Services Requested"
        Me.grpServicesRequested.Visible = False
        '
        'txtOther
        '
        Me.txtOther.Location = New System.Drawing.Point(278, 67)
        Me.txtOther.Name = "txtOther"
        Me.txtOther.Size = New System.Drawing.Size(97, 20)
        Me.txtOther.TabIndex = 109
        Me.txtOther.Visible = False
        '
        'chkOther
        '
        Me.chkOther.AutoSize = True
        Me.chkOther.Location = New System.Drawing.Point(223, 69)
        Me.chkOther.Name = "chkOther"
        Me.chkOther.Size = New System.Drawing.Size(52, 17)
        Me.chkOther.TabIndex = 108
        Me.chkOther.Text = "Other"
        Me.chkOther.UseVisualStyleBackColor = True
        '
        'btnServicesBack
        '
        Me.btnServicesBack.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnServicesBack.Location = New System.Drawing.Point(551, 384)
        Me.btnServicesBack.Name = "btnServicesBack"
        Me.btnServicesBack.Size = New System.Drawing.Size(75, 23)
        Me.btnServicesBack.TabIndex = 111
        Me.btnServicesBack.Text = "Back"
        Me.btnServicesBack.UseVisualStyleBackColor = False
        '
        'chkEmploymentAssistance
        '
        Me.chkEmploymentAssistance.AutoSize = True
        Me.chkEmploymentAssistance.Location = New System.Drawing.Point(466, 46)
        Me.chkEmploymentAssistance.Name = "chkEmploymentAssistance"
        Me.chkEmploymentAssistance.Size = New System.Drawing.Size(137, 17)
        Me.chkEmploymentAssistance.TabIndex = 105
        Me.chkEmploymentAssistance.Text = "Employment Assistance"
        Me.chkEmploymentAssistance.UseVisualStyleBackColor = True
        '
        'chkHousingAssistance
        '
        Me.chkHousingAssistance.AutoSize = True
        Me.chkHousingAssistance.Location = New System.Drawing.Point(466, 23)
        Me.chkHousingAssistance.Name = "chkHousingAssistance"
        Me.chkHousingAssistance.Size = New System.Drawing.Size(119, 17)
        Me.chkHousingAssistance.TabIndex = 102
        Me.chkHousingAssistance.Text = "Housing Assistance"
        Me.chkHousingAssistance.UseVisualStyleBackColor = True
        '
        'chkFurniture
        '
        Me.chkFurniture.AutoSize = True
        Me.chkFurniture.Location = New System.Drawing.Point(224, 46)
        Me.chkFurniture.Name = "chkFurniture"
        Me.chkFurniture.Size = New System.Drawing.Size(67, 17)
        Me.chkFurniture.TabIndex = 104
        Me.chkFurniture.Text = "Furniture"
        Me.chkFurniture.UseVisualStyleBackColor = True
        '
        'chkHouseholdItems
        '
        Me.chkHouseholdItems.AutoSize = True
        Me.chkHouseholdItems.Location = New System.Drawing.Point(224, 23)
        Me.chkHouseholdItems.Name = "chkHouseholdItems"
        Me.chkHouseholdItems.Size = New System.Drawing.Size(105, 17)
        Me.chkHouseholdItems.TabIndex = 101
        Me.chkHouseholdItems.Text = "Household Items"
        Me.chkHouseholdItems.UseVisualStyleBackColor = True
        '
        'chkHygieneItems
        '
        Me.chkHygieneItems.AutoSize = True
        Me.chkHygieneItems.Location = New System.Drawing.Point(10, 69)
        Me.chkHygieneItems.Name = "chkHygieneItems"
        Me.chkHygieneItems.Size = New System.Drawing.Size(93, 17)
        Me.chkHygieneItems.TabIndex = 106
        Me.chkHygieneItems.Text = "Hygiene Items"
        Me.chkHygieneItems.UseVisualStyleBackColor = True
        '
        'chkFood
        '
        Me.chkFood.AutoSize = True
        Me.chkFood.Location = New System.Drawing.Point(10, 46)
        Me.chkFood.Name = "chkFood"
        Me.chkFood.Size = New System.Drawing.Size(50, 17)
        Me.chkFood.TabIndex = 103
        Me.chkFood.Text = "Food"
        Me.chkFood.UseVisualStyleBackColor = True
        '
        'chkClothing
        '
        Me.chkClothing.AutoSize = True
        Me.chkClothing.Location = New System.Drawing.Point(10, 23)
        Me.chkClothing.Name = "chkClothing"
        Me.chkClothing.Size = New System.Drawing.Size(64, 17)
        Me.chkClothing.TabIndex = 100
        Me.chkClothing.Text = "Clothing"
        Me.chkClothing.UseVisualStyleBackColor = True
        '
        'grpPersonalInfo
        '
        Me.grpPersonalInfo.Controls.Add(Me.lblLastSubmission)
        Me.grpPersonalInfo.Controls.Add(Me.Label10)
        Me.grpPersonalInfo.Controls.Add(Me.Signature)
        Me.grpPersonalInfo.Controls.Add(Me.DD214)
        Me.grpPersonalInfo.Controls.Add(Me.Label44)
        Me.grpPersonalInfo.Controls.Add(Me.Label14)
        Me.grpPersonalInfo.Controls.Add(Me.txtSSN3)
        Me.grpPersonalInfo.Controls.Add(Me.txtSSN1)
        Me.grpPersonalInfo.Controls.Add(Me.chkSupportiveHousing)
        Me.grpPersonalInfo.Controls.Add(Me.chkREST)
        Me.grpPersonalInfo.Controls.Add(Me.Label42)
        Me.grpPersonalInfo.Controls.Add(Me.Label41)
        Me.grpPersonalInfo.Controls.Add(Me.Label40)
        Me.grpPersonalInfo.Controls.Add(Me.Label39)
        Me.grpPersonalInfo.Controls.Add(Me.Label38)
        Me.grpPersonalInfo.Controls.Add(Me.Label30)
        Me.grpPersonalInfo.Controls.Add(Me.txtPhoneNumberThirdDigits)
        Me.grpPersonalInfo.Controls.Add(Me.txtPhoneNumberSecondDigits)
        Me.grpPersonalInfo.Controls.Add(Me.txtBirthYear)
        Me.grpPersonalInfo.Controls.Add(Me.txtBirthDay)
        Me.grpPersonalInfo.Controls.Add(Me.btnPersonalBack)
        Me.grpPersonalInfo.Controls.Add(Me.btnPersonalNext)
        Me.grpPersonalInfo.Controls.Add(Me.rbtnFemale)
        Me.grpPersonalInfo.Controls.Add(Me.rbtnMale)
        Me.grpPersonalInfo.Controls.Add(Me.cboEthnicity)
        Me.grpPersonalInfo.Controls.Add(Me.cboHousingStatus)
        Me.grpPersonalInfo.Controls.Add(Me.cboEducation)
        Me.grpPersonalInfo.Controls.Add(Me.cboMaritalStatus)
        Me.grpPersonalInfo.Controls.Add(Me.Label37)
        Me.grpPersonalInfo.Controls.Add(Me.txtEmailAddress)
        Me.grpPersonalInfo.Controls.Add(Me.Label28)
        Me.grpPersonalInfo.Controls.Add(Me.cboBranchOfService)
        Me.grpPersonalInfo.Controls.Add(Me.lblBranchOfService)
        Me.grpPersonalInfo.Controls.Add(Me.txtPhoneNumberFirstDigits)
        Me.grpPersonalInfo.Controls.Add(Me.lblHousingStatus)
        Me.grpPersonalInfo.Controls.Add(Me.Label20)
        Me.grpPersonalInfo.Controls.Add(Me.txtSSN2)
        Me.grpPersonalInfo.Controls.Add(Me.Label19)
        Me.grpPersonalInfo.Controls.Add(Me.lblEducation)
        Me.grpPersonalInfo.Controls.Add(Me.txtBirthMonth)
        Me.grpPersonalInfo.Controls.Add(Me.Label17)
        Me.grpPersonalInfo.Controls.Add(Me.txtMiddle)
        Me.grpPersonalInfo.Controls.Add(Me.Label13)
        Me.grpPersonalInfo.Controls.Add(Me.lblEthnicity)
        Me.grpPersonalInfo.Controls.Add(Me.lblMaritalStatus)
        Me.grpPersonalInfo.Controls.Add(Me.lblSex)
        Me.grpPersonalInfo.Controls.Add(Me.txtZipCode)
        Me.grpPersonalInfo.Controls.Add(Me.Label8)
        Me.grpPersonalInfo.Controls.Add(Me.txtState)
        Me.grpPersonalInfo.Controls.Add(Me.Label7)
        Me.grpPersonalInfo.Controls.Add(Me.txtCity)
        Me.grpPersonalInfo.Controls.Add(Me.Label6)
        Me.grpPersonalInfo.Controls.Add(Me.txtAddress)
        Me.grpPersonalInfo.Controls.Add(Me.Label5)
        Me.grpPersonalInfo.Controls.Add(Me.txtLastName)
        Me.grpPersonalInfo.Controls.Add(Me.Label4)
        Me.grpPersonalInfo.Controls.Add(Me.txtFirstName)
        Me.grpPersonalInfo.Controls.Add(Me.Label3)
        Me.grpPersonalInfo.Controls.Add(Me.GroupBox2)
        Me.grpPersonalInfo.Location = New System.Drawing.Point(1, 2)
        Me.grpPersonalInfo.Name = "grpPersonalInfo"
        Me.grpPersonalInfo.Size = New System.Drawing.Size(632, 412)
        Me.grpPersonalInfo.TabIndex = 1
        Me.grpPersonalInfo.TabStop = False
        Me.grpPersonalInfo.Text = "Personal Information:"
        Me.grpPersonalInfo.Visible = False
        '
        'lblLastSubmission
        '
        Me.lblLastSubmission.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.lblLastSubmission.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLastSubmission.Location = New System.Drawing.Point(87, 385)
        Me.lblLastSubmission.Name = "lblLastSubmission"
        Me.lblLastSubmission.Size = New System.Drawing.Size(274, 21)
        Me.lblLastSubmission.TabIndex = 804
        Me.lblLastSubmission.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(2, 317)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(79, 13)
        Me.Label10.TabIndex = 803
        Me.Label10.Text = "Signature PDF:"
        '
        'Signature
        '
        Me.Signature.AllowDrop = True
        Me.Signature.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Signature.Location = New System.Drawing.Point(87, 317)
        Me.Signature.Name = "Signature"
        Me.Signature.Size = New System.Drawing.Size(161, 43)
        Me.Signature.TabIndex = 802
        '
        'DD214
        '
        Me.DD214.AllowDrop = True
        Me.DD214.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DD214.Location = New System.Drawing.Point(87, 255)
        Me.DD214.Name = "DD214"
        Me.DD214.Size = New System.Drawing.Size(161, 43)
        Me.DD214.TabIndex = 801
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(573, 25)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(8, 13)
        Me.Label44.TabIndex = 86
        Me.Label44.Text = "-"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(545, 26)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(8, 13)
        Me.Label14.TabIndex = 85
        Me.Label14.Text = "-"
        '
        'txtSSN3
        '
        Me.txtSSN3.Location = New System.Drawing.Point(584, 23)
        Me.txtSSN3.MaxLength = 4
        Me.txtSSN3.Name = "txtSSN3"
        Me.txtSSN3.Size = New System.Drawing.Size(37, 20)
        Me.txtSSN3.TabIndex = 6
        '
        'txtSSN1
        '
        Me.txtSSN1.Location = New System.Drawing.Point(516, 24)
        Me.txtSSN1.MaxLength = 3
        Me.txtSSN1.Name = "txtSSN1"
        Me.txtSSN1.Size = New System.Drawing.Size(27, 20)
        Me.txtSSN1.TabIndex = 4
        '
        'chkSupportiveHousing
        '
        Me.chkSupportiveHousing.AutoSize = True
        Me.chkSupportiveHousing.Location = New System.Drawing.Point(451, 206)
        Me.chkSupportiveHousing.Name = "chkSupportiveHousing"
        Me.chkSupportiveHousing.Size = New System.Drawing.Size(119, 17)
        Me.chkSupportiveHousing.TabIndex = 26
        Me.chkSupportiveHousing.Text = "Supportive Housing"
        Me.chkSupportiveHousing.UseVisualStyleBackColor = True
        '
        'chkREST
        '
        Me.chkREST.AutoSize = True
        Me.chkREST.Location = New System.Drawing.Point(393, 206)
        Me.chkREST.Name = "chkREST"
        Me.chkREST.Size = New System.Drawing.Size(55, 17)
        Me.chkREST.TabIndex = 25
        Me.chkREST.Text = "REST"
        Me.chkREST.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(230, 208)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(161, 13)
        Me.Label42.TabIndex = 78
        Me.Label42.Text = "DRAVITEC program in which enrolled:"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(171, 208)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(12, 13)
        Me.Label41.TabIndex = 77
        Me.Label41.Text = "/"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(127, 208)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(12, 13)
        Me.Label40.TabIndex = 76
        Me.Label40.Text = "/"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(405, 86)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(8, 13)
        Me.Label39.TabIndex = 75
        Me.Label39.Text = "-"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(364, 86)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(8, 13)
        Me.Label38.TabIndex = 74
        Me.Label38.Text = ")"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(330, 86)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(8, 13)
        Me.Label30.TabIndex = 73
        Me.Label30.Text = "("
        '
        'txtPhoneNumberThirdDigits
        '
        Me.txtPhoneNumberThirdDigits.Location = New System.Drawing.Point(415, 83)
        Me.txtPhoneNumberThirdDigits.MaxLength = 4
        Me.txtPhoneNumberThirdDigits.Name = "txtPhoneNumberThirdDigits"
        Me.txtPhoneNumberThirdDigits.Size = New System.Drawing.Size(37, 20)
        Me.txtPhoneNumberThirdDigits.TabIndex = 14
        '
        'txtPhoneNumberSecondDigits
        '
        Me.txtPhoneNumberSecondDigits.Location = New System.Drawing.Point(377, 83)
        Me.txtPhoneNumberSecondDigits.MaxLength = 3
        Me.txtPhoneNumberSecondDigits.Name = "txtPhoneNumberSecondDigits"
        Me.txtPhoneNumberSecondDigits.Size = New System.Drawing.Size(27, 20)
        Me.txtPhoneNumberSecondDigits.TabIndex = 13
        '
        'txtBirthYear
        '
        Me.txtBirthYear.Location = New System.Drawing.Point(184, 204)
        Me.txtBirthYear.MaxLength = 4
        Me.txtBirthYear.Name = "txtBirthYear"
        Me.txtBirthYear.Size = New System.Drawing.Size(37, 20)
        Me.txtBirthYear.TabIndex = 24
        '
        'txtBirthDay
        '
        Me.txtBirthDay.Location = New System.Drawing.Point(141, 204)
        Me.txtBirthDay.MaxLength = 2
        Me.txtBirthDay.Name = "txtBirthDay"
        Me.txtBirthDay.Size = New System.Drawing.Size(28, 20)
        Me.txtBirthDay.TabIndex = 23
        '
        'btnPersonalBack
        '
        Me.btnPersonalBack.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnPersonalBack.Location = New System.Drawing.Point(394, 385)
        Me.btnPersonalBack.Name = "btnPersonalBack"
        Me.btnPersonalBack.Size = New System.Drawing.Size(75, 23)
        Me.btnPersonalBack.TabIndex = 33
        Me.btnPersonalBack.Text = "Back"
        Me.btnPersonalBack.UseVisualStyleBackColor = False
        '
        'btnPersonalNext
        '
        Me.btnPersonalNext.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnPersonalNext.Location = New System.Drawing.Point(551, 385)
        Me.btnPersonalNext.Name = "btnPersonalNext"
        Me.btnPersonalNext.Size = New System.Drawing.Size(75, 23)
        Me.btnPersonalNext.TabIndex = 34
        Me.btnPersonalNext.Text = "Next"
        Me.btnPersonalNext.UseVisualStyleBackColor = False
        '
        'rbtnFemale
        '
        Me.rbtnFemale.AutoSize = True
        Me.rbtnFemale.Location = New System.Drawing.Point(541, 177)
        Me.rbtnFemale.Name = "rbtnFemale"
        Me.rbtnFemale.Size = New System.Drawing.Size(59, 17)
        Me.rbtnFemale.TabIndex = 21
        Me.rbtnFemale.TabStop = True
        Me.rbtnFemale.Text = "Female"
        Me.rbtnFemale.UseVisualStyleBackColor = True
        '
        'rbtnMale
        '
        Me.rbtnMale.AutoSize = True
        Me.rbtnMale.Location = New System.Drawing.Point(487, 177)
        Me.rbtnMale.Name = "rbtnMale"
        Me.rbtnMale.Size = New System.Drawing.Size(48, 17)
        Me.rbtnMale.TabIndex = 20
        Me.rbtnMale.TabStop = True
        Me.rbtnMale.Text = "Male"
        Me.rbtnMale.UseVisualStyleBackColor = True
        '
        'cboEthnicity
        '
        Me.cboEthnicity.FormattingEnabled = True
        Me.cboEthnicity.Items.AddRange(New Object() {"African American", "Asian", "Caucasian", "Hispanic", "Native American", "Other"})
        Me.cboEthnicity.Location = New System.Drawing.Point(490, 147)
        Me.cboEthnicity.Name = "cboEthnicity"
        Me.cboEthnicity.Size = New System.Drawing.Size(121, 21)
        Me.cboEthnicity.TabIndex = 17
        '
        'cboHousingStatus
        '
        Me.cboHousingStatus.FormattingEnabled = True
        Me.cboHousingStatus.Items.AddRange(New Object() {"Homeless", "With Someone", "Private Home", "Shelter"})
        Me.cboHousingStatus.Location = New System.Drawing.Point(100, 176)
        Me.cboHousingStatus.Name = "cboHousingStatus"
        Me.cboHousingStatus.Size = New System.Drawing.Size(103, 21)
        Me.cboHousingStatus.TabIndex = 18
        '
        'cboEducation
        '
        Me.cboEducation.FormattingEnabled = True
        Me.cboEducation.Items.AddRange(New Object() {"GED", "High School", "College", "Post Grad"})
        Me.cboEducation.Location = New System.Drawing.Point(100, 148)
        Me.cboEducation.Name = "cboEducation"
        Me.cboEducation.Size = New System.Drawing.Size(121, 21)
        Me.cboEducation.TabIndex = 15
        '
        'cboMaritalStatus
        '
        Me.cboMaritalStatus.FormattingEnabled = True
        Me.cboMaritalStatus.Items.AddRange(New Object() {"Divorced", "Married", "Separated", "Single", "Widowed"})
        Me.cboMaritalStatus.Location = New System.Drawing.Point(307, 147)
        Me.cboMaritalStatus.Name = "cboMaritalStatus"
        Me.cboMaritalStatus.Size = New System.Drawing.Size(121, 21)
        Me.cboMaritalStatus.TabIndex = 16
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(3, 255)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(78, 13)
        Me.Label37.TabIndex = 52
        Me.Label37.Text = "DD 214 on file:"
        '
        'txtEmailAddress
        '
        Me.txtEmailAddress.Location = New System.Drawing.Point(94, 83)
        Me.txtEmailAddress.Name = "txtEmailAddress"
        Me.txtEmailAddress.Size = New System.Drawing.Size(154, 20)
        Me.txtEmailAddress.TabIndex = 11
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(8, 86)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(80, 13)
        Me.Label28.TabIndex = 50
        Me.Label28.Text = "E-Mail Address:"
        '
        'cboBranchOfService
        '
        Me.cboBranchOfService.FormattingEnabled = True
        Me.cboBranchOfService.Items.AddRange(New Object() {"Coast Guard", "Air Force", "Army", "Marines", "Navy"})
        Me.cboBranchOfService.Location = New System.Drawing.Point(306, 175)
        Me.cboBranchOfService.Name = "cboBranchOfService"
        Me.cboBranchOfService.Size = New System.Drawing.Size(122, 21)
        Me.cboBranchOfService.TabIndex = 19
        '
        'lblBranchOfService
        '
        Me.lblBranchOfService.AutoSize = True
        Me.lblBranchOfService.Location = New System.Drawing.Point(205, 178)
        Me.lblBranchOfService.Name = "lblBranchOfService"
        Me.lblBranchOfService.Size = New System.Drawing.Size(95, 13)
        Me.lblBranchOfService.TabIndex = 47
        Me.lblBranchOfService.Text = "Branch of Service:"
        '
        'txtPhoneNumberFirstDigits
        '
        Me.txtPhoneNumberFirstDigits.Location = New System.Drawing.Point(338, 83)
        Me.txtPhoneNumberFirstDigits.MaxLength = 3
        Me.txtPhoneNumberFirstDigits.Name = "txtPhoneNumberFirstDigits"
        Me.txtPhoneNumberFirstDigits.Size = New System.Drawing.Size(27, 20)
        Me.txtPhoneNumberFirstDigits.TabIndex = 12
        '
        'lblHousingStatus
        '
        Me.lblHousingStatus.AutoSize = True
        Me.lblHousingStatus.Location = New System.Drawing.Point(13, 179)
        Me.lblHousingStatus.Name = "lblHousingStatus"
        Me.lblHousingStatus.Size = New System.Drawing.Size(82, 13)
        Me.lblHousingStatus.TabIndex = 32
        Me.lblHousingStatus.Text = "Housing Status:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(247, 86)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(84, 13)
        Me.Label20.TabIndex = 45
        Me.Label20.Text = " Phone Number:"
        '
        'txtSSN2
        '
        Me.txtSSN2.Location = New System.Drawing.Point(555, 24)
        Me.txtSSN2.MaxLength = 2
        Me.txtSSN2.Name = "txtSSN2"
        Me.txtSSN2.Size = New System.Drawing.Size(19, 20)
        Me.txtSSN2.TabIndex = 5
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(478, 28)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(32, 13)
        Me.Label19.TabIndex = 43
        Me.Label19.Text = "SSN:"
        '
        'lblEducation
        '
        Me.lblEducation.AutoSize = True
        Me.lblEducation.Location = New System.Drawing.Point(36, 151)
        Me.lblEducation.Name = "lblEducation"
        Me.lblEducation.Size = New System.Drawing.Size(58, 13)
        Me.lblEducation.TabIndex = 41
        Me.lblEducation.Text = "Education:"
        '
        'txtBirthMonth
        '
        Me.txtBirthMonth.Location = New System.Drawing.Point(99, 204)
        Me.txtBirthMonth.MaxLength = 2
        Me.txtBirthMonth.Name = "txtBirthMonth"
        Me.txtBirthMonth.Size = New System.Drawing.Size(26, 20)
        Me.txtBirthMonth.TabIndex = 22
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(24, 210)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(69, 13)
        Me.Label17.TabIndex = 39
        Me.Label17.Text = "Date of Birth:"
        '
        'txtMiddle
        '
        Me.txtMiddle.Location = New System.Drawing.Point(415, 24)
        Me.txtMiddle.MaxLength = 1
        Me.txtMiddle.Name = "txtMiddle"
        Me.txtMiddle.Size = New System.Drawing.Size(37, 20)
        Me.txtMiddle.TabIndex = 3
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(387, 27)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(22, 13)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "MI:"
        '
        'lblEthnicity
        '
        Me.lblEthnicity.AutoSize = True
        Me.lblEthnicity.Location = New System.Drawing.Point(434, 151)
        Me.lblEthnicity.Name = "lblEthnicity"
        Me.lblEthnicity.Size = New System.Drawing.Size(50, 13)
        Me.lblEthnicity.TabIndex = 25
        Me.lblEthnicity.Text = "Ethnicity:"
        '
        'lblMaritalStatus
        '
        Me.lblMaritalStatus.AutoSize = True
        Me.lblMaritalStatus.Location = New System.Drawing.Point(227, 150)
        Me.lblMaritalStatus.Name = "lblMaritalStatus"
        Me.lblMaritalStatus.Size = New System.Drawing.Size(74, 13)
        Me.lblMaritalStatus.TabIndex = 23
        Me.lblMaritalStatus.Text = "Marital Status:"
        '
        'lblSex
        '
        Me.lblSex.AutoSize = True
        Me.lblSex.Location = New System.Drawing.Point(453, 179)
        Me.lblSex.Name = "lblSex"
        Me.lblSex.Size = New System.Drawing.Size(28, 13)
        Me.lblSex.TabIndex = 21
        Me.lblSex.Text = "Sex:"
        '
        'txtZipCode
        '
        Me.txtZipCode.Location = New System.Drawing.Point(516, 53)
        Me.txtZipCode.MaxLength = 5
        Me.txtZipCode.Name = "txtZipCode"
        Me.txtZipCode.Size = New System.Drawing.Size(105, 20)
        Me.txtZipCode.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(459, 57)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 13)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Zip Code:"
        '
        'txtState
        '
        Me.txtState.Location = New System.Drawing.Point(415, 52)
        Me.txtState.MaxLength = 2
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(37, 20)
        Me.txtState.TabIndex = 9
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(374, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 13)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "State:"
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(258, 52)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(103, 20)
        Me.txtCity.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(225, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "City:"
        '
        'txtAddress
        '
        Me.txtAddress.Location = New System.Drawing.Point(94, 53)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(125, 20)
        Me.txtAddress.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(40, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Address:"
        '
        'txtLastName
        '
        Me.txtLastName.Location = New System.Drawing.Point(258, 24)
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Size = New System.Drawing.Size(103, 20)
        Me.txtLastName.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(194, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Last Name:"
        '
        'txtFirstName
        '
        Me.txtFirstName.Location = New System.Drawing.Point(94, 24)
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(94, 20)
        Me.txtFirstName.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(28, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "First Name:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblTotalDependents)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.nmcEightyPlus)
        Me.GroupBox2.Controls.Add(Me.nmcSixtyFiveToEighty)
        Me.GroupBox2.Controls.Add(Me.nmcTwentyFiveToSixtyFive)
        Me.GroupBox2.Controls.Add(Me.nmcEighteenToTwentyFive)
        Me.GroupBox2.Controls.Add(Me.nmcFiveToEighteen)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.nmcZeroToFour)
        Me.GroupBox2.Location = New System.Drawing.Point(274, 248)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(343, 112)
        Me.GroupBox2.TabIndex = 27
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Dependants"
        '
        'lblTotalDependents
        '
        Me.lblTotalDependents.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.lblTotalDependents.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotalDependents.Location = New System.Drawing.Point(279, 80)
        Me.lblTotalDependents.Name = "lblTotalDependents"
        Me.lblTotalDependents.Size = New System.Drawing.Size(58, 18)
        Me.lblTotalDependents.TabIndex = 13
        Me.lblTotalDependents.Text = "0"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(239, 82)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(34, 13)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "Total:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(164, 82)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(53, 13)
        Me.Label36.TabIndex = 11
        Me.Label36.Text = "80+ years"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(164, 56)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(62, 13)
        Me.Label35.TabIndex = 10
        Me.Label35.Text = "65-80 years"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(164, 30)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(62, 13)
        Me.Label34.TabIndex = 9
        Me.Label34.Text = "25-65 years"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(41, 82)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(62, 13)
        Me.Label33.TabIndex = 8
        Me.Label33.Text = "18-25 years"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(43, 56)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(56, 13)
        Me.Label32.TabIndex = 7
        Me.Label32.Text = "5-18 years"
        '
        'nmcEightyPlus
        '
        Me.nmcEightyPlus.Location = New System.Drawing.Point(131, 79)
        Me.nmcEightyPlus.Name = "nmcEightyPlus"
        Me.nmcEightyPlus.Size = New System.Drawing.Size(27, 20)
        Me.nmcEightyPlus.TabIndex = 32
        '
        'nmcSixtyFiveToEighty
        '
        Me.nmcSixtyFiveToEighty.Location = New System.Drawing.Point(131, 54)
        Me.nmcSixtyFiveToEighty.Name = "nmcSixtyFiveToEighty"
        Me.nmcSixtyFiveToEighty.Size = New System.Drawing.Size(27, 20)
        Me.nmcSixtyFiveToEighty.TabIndex = 31
        '
        'nmcTwentyFiveToSixtyFive
        '
        Me.nmcTwentyFiveToSixtyFive.Location = New System.Drawing.Point(131, 28)
        Me.nmcTwentyFiveToSixtyFive.Name = "nmcTwentyFiveToSixtyFive"
        Me.nmcTwentyFiveToSixtyFive.Size = New System.Drawing.Size(29, 20)
        Me.nmcTwentyFiveToSixtyFive.TabIndex = 30
        '
        'nmcEighteenToTwentyFive
        '
        Me.nmcEighteenToTwentyFive.Location = New System.Drawing.Point(9, 80)
        Me.nmcEighteenToTwentyFive.Name = "nmcEighteenToTwentyFive"
        Me.nmcEighteenToTwentyFive.Size = New System.Drawing.Size(28, 20)
        Me.nmcEighteenToTwentyFive.TabIndex = 29
        '
        'nmcFiveToEighteen
        '
        Me.nmcFiveToEighteen.Location = New System.Drawing.Point(10, 54)
        Me.nmcFiveToEighteen.Name = "nmcFiveToEighteen"
        Me.nmcFiveToEighteen.Size = New System.Drawing.Size(27, 20)
        Me.nmcFiveToEighteen.TabIndex = 28
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(43, 30)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(50, 13)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "0-4 years"
        '
        'nmcZeroToFour
        '
        Me.nmcZeroToFour.Location = New System.Drawing.Point(10, 28)
        Me.nmcZeroToFour.Name = "nmcZeroToFour"
        Me.nmcZeroToFour.Size = New System.Drawing.Size(27, 20)
        Me.nmcZeroToFour.TabIndex = 27
        Me.nmcZeroToFour.Tag = ""
        '
        'grpClientOptions
        '
        Me.grpClientOptions.Controls.Add(Me.pbDRAVITECLogo)
        Me.grpClientOptions.Controls.Add(Me.txtLastNameSearch)
        Me.grpClientOptions.Controls.Add(Me.Label43)
        Me.grpClientOptions.Controls.Add(Me.btnNewClient)
        Me.grpClientOptions.Controls.Add(Me.btnReturningClient)
        Me.grpClientOptions.Controls.Add(Me.txtLastFourSSNSearch)
        Me.grpClientOptions.Controls.Add(Me.Label2)
        Me.grpClientOptions.ForeColor = System.Drawing.Color.Black
        Me.grpClientOptions.Location = New System.Drawing.Point(2, 2)
        Me.grpClientOptions.Name = "grpClientOptions"
        Me.grpClientOptions.Size = New System.Drawing.Size(631, 412)
        Me.grpClientOptions.TabIndex = 0
        Me.grpClientOptions.TabStop = False
        Me.grpClientOptions.Text = "Client Search"
        '
        'pbDRAVITECLogo
        '
        Me.pbDRAVITECLogo.Image = CType(resources.GetObject("pbDRAVITECLogo.Image"), System.Drawing.Image)
        Me.pbDRAVITECLogo.Location = New System.Drawing.Point(227, 12)
        Me.pbDRAVITECLogo.Name = "pbDRAVITECLogo"
        Me.pbDRAVITECLogo.Size = New System.Drawing.Size(149, 72)
        Me.pbDRAVITECLogo.TabIndex = 13
        Me.pbDRAVITECLogo.TabStop = False
        '
        'txtLastNameSearch
        '
        Me.txtLastNameSearch.Location = New System.Drawing.Point(288, 92)
        Me.txtLastNameSearch.Margin = New System.Windows.Forms.Padding(2)
        Me.txtLastNameSearch.Name = "txtLastNameSearch"
        Me.txtLastNameSearch.Size = New System.Drawing.Size(119, 20)
        Me.txtLastNameSearch.TabIndex = 1
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(183, 94)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(100, 23)
        Me.Label43.TabIndex = 12
        Me.Label43.Text = "Last Name:"
        '
        'btnNewClient
        '
        Me.btnNewClient.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewClient.Location = New System.Drawing.Point(187, 213)
        Me.btnNewClient.Name = "btnNewClient"
        Me.btnNewClient.Size = New System.Drawing.Size(220, 40)
        Me.btnNewClient.TabIndex = 4
        Me.btnNewClient.Text = "New Client"
        Me.btnNewClient.UseVisualStyleBackColor = True
        '
        'btnReturningClient
        '
        Me.btnReturningClient.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReturningClient.Location = New System.Drawing.Point(186, 159)
        Me.btnReturningClient.Name = "btnReturningClient"
        Me.btnReturningClient.Size = New System.Drawing.Size(220, 37)
        Me.btnReturningClient.TabIndex = 3
        Me.btnReturningClient.Text = "Search for Client"
        Me.btnReturningClient.UseVisualStyleBackColor = True
        '
        'txtLastFourSSNSearch
        '
        Me.txtLastFourSSNSearch.Location = New System.Drawing.Point(355, 119)
        Me.txtLastFourSSNSearch.MaxLength = 4
        Me.txtLastFourSSNSearch.Name = "txtLastFourSSNSearch"
        Me.txtLastFourSSNSearch.Size = New System.Drawing.Size(51, 20)
        Me.txtLastFourSSNSearch.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(183, 121)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Last Four of SSN:"
        '
        'grpIncomeInfo
        '
        Me.grpIncomeInfo.Controls.Add(Me.Label9)
        Me.grpIncomeInfo.Controls.Add(Me.btnIncomeBack)
        Me.grpIncomeInfo.Controls.Add(Me.btnIncomeNext)
        Me.grpIncomeInfo.Controls.Add(Me.GroupBox1)
        Me.grpIncomeInfo.Controls.Add(Me.Label12)
        Me.grpIncomeInfo.Controls.Add(Me.txtMiscExpenses)
        Me.grpIncomeInfo.Controls.Add(Me.txtIncome)
        Me.grpIncomeInfo.Controls.Add(Me.Label27)
        Me.grpIncomeInfo.Controls.Add(Me.txtInsurancePayment)
        Me.grpIncomeInfo.Controls.Add(Me.Label26)
        Me.grpIncomeInfo.Controls.Add(Me.txtAutomotivePayment)
        Me.grpIncomeInfo.Controls.Add(Me.txtResedentialPayment)
        Me.grpIncomeInfo.Controls.Add(Me.Label25)
        Me.grpIncomeInfo.Controls.Add(Me.Label23)
        Me.grpIncomeInfo.Controls.Add(Me.txtFood)
        Me.grpIncomeInfo.Controls.Add(Me.txtUtilities)
        Me.grpIncomeInfo.Controls.Add(Me.Label24)
        Me.grpIncomeInfo.Controls.Add(Me.Label22)
        Me.grpIncomeInfo.Location = New System.Drawing.Point(2, 3)
        Me.grpIncomeInfo.Name = "grpIncomeInfo"
        Me.grpIncomeInfo.Size = New System.Drawing.Size(632, 411)
        Me.grpIncomeInfo.TabIndex = 69
        Me.grpIncomeInfo.TabStop = False
        Me.grpIncomeInfo.Text = "Financial Information"
        Me.grpIncomeInfo.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(15, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(212, 13)
        Me.Label9.TabIndex = 82
        Me.Label9.Text = "Please input ""0"" if there is no other amount:"
        '
        'btnIncomeBack
        '
        Me.btnIncomeBack.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnIncomeBack.Location = New System.Drawing.Point(394, 384)
        Me.btnIncomeBack.Name = "btnIncomeBack"
        Me.btnIncomeBack.Size = New System.Drawing.Size(75, 23)
        Me.btnIncomeBack.TabIndex = 67
        Me.btnIncomeBack.Text = "Back"
        Me.btnIncomeBack.UseVisualStyleBackColor = False
        '
        'btnIncomeNext
        '
        Me.btnIncomeNext.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnIncomeNext.Location = New System.Drawing.Point(551, 384)
        Me.btnIncomeNext.Name = "btnIncomeNext"
        Me.btnIncomeNext.Size = New System.Drawing.Size(75, 23)
        Me.btnIncomeNext.TabIndex = 68
        Me.btnIncomeNext.Text = "Next"
        Me.btnIncomeNext.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkIncomeOther)
        Me.GroupBox1.Controls.Add(Me.chkIncomeEmployment)
        Me.GroupBox1.Controls.Add(Me.chkIncomeMedicare)
        Me.GroupBox1.Controls.Add(Me.chkIncomeUnemployment)
        Me.GroupBox1.Controls.Add(Me.chkIncomeVeteransBenefits)
        Me.GroupBox1.Controls.Add(Me.chkIncomeFoodStamps)
        Me.GroupBox1.Controls.Add(Me.chkIncomeTANF)
        Me.GroupBox1.Controls.Add(Me.chkIncomePublicAssistance)
        Me.GroupBox1.Controls.Add(Me.chkIncomeSSDI)
        Me.GroupBox1.Controls.Add(Me.chkIncomeSSI)
        Me.GroupBox1.Location = New System.Drawing.Point(273, 25)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(352, 112)
        Me.GroupBox1.TabIndex = 57
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Income Sources"
        '
        'chkIncomeOther
        '
        Me.chkIncomeOther.AutoSize = True
        Me.chkIncomeOther.Location = New System.Drawing.Point(7, 88)
        Me.chkIncomeOther.Name = "chkIncomeOther"
        Me.chkIncomeOther.Size = New System.Drawing.Size(52, 17)
        Me.chkIncomeOther.TabIndex = 66
        Me.chkIncomeOther.Text = "Other"
        Me.chkIncomeOther.UseVisualStyleBackColor = True
        '
        'chkIncomeEmployment
        '
        Me.chkIncomeEmployment.AutoSize = True
        Me.chkIncomeEmployment.Location = New System.Drawing.Point(228, 42)
        Me.chkIncomeEmployment.Name = "chkIncomeEmployment"
        Me.chkIncomeEmployment.Size = New System.Drawing.Size(83, 17)
        Me.chkIncomeEmployment.TabIndex = 62
        Me.chkIncomeEmployment.Text = "Employment"
        Me.chkIncomeEmployment.UseVisualStyleBackColor = True
        '
        'chkIncomeMedicare
        '
        Me.chkIncomeMedicare.AutoSize = True
        Me.chkIncomeMedicare.Location = New System.Drawing.Point(228, 19)
        Me.chkIncomeMedicare.Name = "chkIncomeMedicare"
        Me.chkIncomeMedicare.Size = New System.Drawing.Size(118, 17)
        Me.chkIncomeMedicare.TabIndex = 59
        Me.chkIncomeMedicare.Text = "Medicare/Medicaid"
        Me.chkIncomeMedicare.UseVisualStyleBackColor = True
        '
        'chkIncomeUnemployment
        '
        Me.chkIncomeUnemployment.AutoSize = True
        Me.chkIncomeUnemployment.Location = New System.Drawing.Point(118, 65)
        Me.chkIncomeUnemployment.Name = "chkIncomeUnemployment"
        Me.chkIncomeUnemployment.Size = New System.Drawing.Size(96, 17)
        Me.chkIncomeUnemployment.TabIndex = 64
        Me.chkIncomeUnemployment.Text = "Unempolyment"
        Me.chkIncomeUnemployment.UseVisualStyleBackColor = True
        '
        'chkIncomeVeteransBenefits
        '
        Me.chkIncomeVeteransBenefits.AutoSize = True
        Me.chkIncomeVeteransBenefits.Location = New System.Drawing.Point(118, 42)
        Me.chkIncomeVeteransBenefits.Name = "chkIncomeVeteransBenefits"
        Me.chkIncomeVeteransBenefits.Size = New System.Drawing.Size(109, 17)
        Me.chkIncomeVeteransBenefits.TabIndex = 61
        Me.chkIncomeVeteransBenefits.Text = "Veterans Benefits"
        Me.chkIncomeVeteransBenefits.UseVisualStyleBackColor = True
        '
        'chkIncomeFoodStamps
        '
        Me.chkIncomeFoodStamps.AutoSize = True
        Me.chkIncomeFoodStamps.Location = New System.Drawing.Point(118, 19)
        Me.chkIncomeFoodStamps.Name = "chkIncomeFoodStamps"
        Me.chkIncomeFoodStamps.Size = New System.Drawing.Size(88, 17)
        Me.chkIncomeFoodStamps.TabIndex = 58
        Me.chkIncomeFoodStamps.Text = "Food Stamps"
        Me.chkIncomeFoodStamps.UseVisualStyleBackColor = True
        '
        'chkIncomeTANF
        '
        Me.chkIncomeTANF.AutoSize = True
        Me.chkIncomeTANF.Location = New System.Drawing.Point(228, 65)
        Me.chkIncomeTANF.Name = "chkIncomeTANF"
        Me.chkIncomeTANF.Size = New System.Drawing.Size(54, 17)
        Me.chkIncomeTANF.TabIndex = 65
        Me.chkIncomeTANF.Text = "TANF"
        Me.chkIncomeTANF.UseVisualStyleBackColor = True
        '
        'chkIncomePublicAssistance
        '
        Me.chkIncomePublicAssistance.AutoSize = True
        Me.chkIncomePublicAssistance.Location = New System.Drawing.Point(7, 65)
        Me.chkIncomePublicAssistance.Name = "chkIncomePublicAssistance"
        Me.chkIncomePublicAssistance.Size = New System.Drawing.Size(109, 17)
        Me.chkIncomePublicAssistance.TabIndex = 63
        Me.chkIncomePublicAssistance.Text = "Public Assistance"
        Me.chkIncomePublicAssistance.UseVisualStyleBackColor = True
        '
        'chkIncomeSSDI
        '
        Me.chkIncomeSSDI.AutoSize = True
        Me.chkIncomeSSDI.Location = New System.Drawing.Point(7, 42)
        Me.chkIncomeSSDI.Name = "chkIncomeSSDI"
        Me.chkIncomeSSDI.Size = New System.Drawing.Size(51, 17)
        Me.chkIncomeSSDI.TabIndex = 60
        Me.chkIncomeSSDI.Text = "SSDI"
        Me.chkIncomeSSDI.UseVisualStyleBackColor = True
        '
        'chkIncomeSSI
        '
        Me.chkIncomeSSI.AutoSize = True
        Me.chkIncomeSSI.Location = New System.Drawing.Point(7, 20)
        Me.chkIncomeSSI.Name = "chkIncomeSSI"
        Me.chkIncomeSSI.Size = New System.Drawing.Size(43, 17)
        Me.chkIncomeSSI.TabIndex = 57
        Me.chkIncomeSSI.Text = "SSI"
        Me.chkIncomeSSI.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(24, 51)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(127, 13)
        Me.Label12.TabIndex = 64
        Me.Label12.Text = "Gross Monthly Income:  $"
        '
        'txtMiscExpenses
        '
        Me.txtMiscExpenses.Location = New System.Drawing.Point(157, 228)
        Me.txtMiscExpenses.Name = "txtMiscExpenses"
        Me.txtMiscExpenses.Size = New System.Drawing.Size(70, 20)
        Me.txtMiscExpenses.TabIndex = 56
        '
        'txtIncome
        '
        Me.txtIncome.Location = New System.Drawing.Point(157, 48)
        Me.txtIncome.Name = "txtIncome"
        Me.txtIncome.Size = New System.Drawing.Size(70, 20)
        Me.txtIncome.TabIndex = 50
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(55, 231)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(96, 13)
        Me.Label27.TabIndex = 76
        Me.Label27.Text = "Misc. Expenses:  $"
        '
        'txtInsurancePayment
        '
        Me.txtInsurancePayment.Location = New System.Drawing.Point(157, 198)
        Me.txtInsurancePayment.Name = "txtInsurancePayment"
        Me.txtInsurancePayment.Size = New System.Drawing.Size(70, 20)
        Me.txtInsurancePayment.TabIndex = 55
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(38, 201)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(113, 13)
        Me.Label26.TabIndex = 74
        Me.Label26.Text = "Insurance Payment:  $"
        '
        'txtAutomotivePayment
        '
        Me.txtAutomotivePayment.Location = New System.Drawing.Point(157, 168)
        Me.txtAutomotivePayment.Name = "txtAutomotivePayment"
        Me.txtAutomotivePayment.Size = New System.Drawing.Size(70, 20)
        Me.txtAutomotivePayment.TabIndex = 54
        '
        'txtResedentialPayment
        '
        Me.txtResedentialPayment.Location = New System.Drawing.Point(157, 138)
        Me.txtResedentialPayment.Name = "txtResedentialPayment"
        Me.txtResedentialPayment.Size = New System.Drawing.Size(70, 20)
        Me.txtResedentialPayment.TabIndex = 53
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(32, 171)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(119, 13)
        Me.Label25.TabIndex = 72
        Me.Label25.Text = "Automotive Payment:  $"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(96, 81)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(55, 13)
        Me.Label23.TabIndex = 68
        Me.Label23.Text = "Utilities:  $"
        '
        'txtFood
        '
        Me.txtFood.Location = New System.Drawing.Point(157, 108)
        Me.txtFood.Name = "txtFood"
        Me.txtFood.Size = New System.Drawing.Size(70, 20)
        Me.txtFood.TabIndex = 52
        '
        'txtUtilities
        '
        Me.txtUtilities.Location = New System.Drawing.Point(157, 78)
        Me.txtUtilities.Name = "txtUtilities"
        Me.txtUtilities.Size = New System.Drawing.Size(70, 20)
        Me.txtUtilities.TabIndex = 51
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(105, 111)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(46, 13)
        Me.Label24.TabIndex = 70
        Me.Label24.Text = "Food:  $"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(12, 141)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(139, 13)
        Me.Label22.TabIndex = 66
        Me.Label22.Text = "Rent/Mortgage Payment:  $"
        '
        'FrmOutReachProgram
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(766, 417)
        Me.Controls.Add(Me.SplitContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmOutReachProgram"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OutReach Program"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.grpServicesRequested.ResumeLayout(False)
        Me.grpServicesRequested.PerformLayout()
        Me.grpPersonalInfo.ResumeLayout(False)
        Me.grpPersonalInfo.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.nmcEightyPlus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmcSixtyFiveToEighty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmcTwentyFiveToSixtyFive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmcEighteenToTwentyFive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmcFiveToEighteen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmcZeroToFour, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpClientOptions.ResumeLayout(False)
        Me.grpClientOptions.PerformLayout()
        CType(Me.pbDRAVITECLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpIncomeInfo.ResumeLayout(False)
        Me.grpIncomeInfo.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
