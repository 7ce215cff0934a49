<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmOutReachProgram
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DD214 As System.Windows.Forms.ListBox
    Friend WithEvents btnInformationview As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Signature As System.Windows.Forms.ListBox
    Friend WithEvents lblLastSubmission As System.Windows.Forms.Label

    ''' <summary>
    ''' As New creates each connection and recordset when the form is constructed: eleven pairs per
    ''' form instance. Declaring them does not open any connection, and each pair belongs to this
    ''' form instance alone.
    ''' </summary>
    Dim personalConnection As New ADODB.Connection
    Dim personalRecSet As New ADODB.Recordset
    Dim financialConnection As New ADODB.Connection
    Dim financialRecSet As New ADODB.Recordset
    Dim servicesConnection As New ADODB.Connection
    Dim servicesRecSet As New ADODB.Recordset
    Dim housingConnection As New ADODB.Connection
    Dim housingRecSet As New ADODB.Recordset
    Dim foodConnection As New ADODB.Connection
    Dim foodRecSet As New ADODB.Recordset
    Dim furnitureConnection As New ADODB.Connection
    Dim furnitureRecSet As New ADODB.Recordset
    Dim hygieneConnection As New ADODB.Connection
    Dim hygieneRecSet As New ADODB.Recordset
    Dim otherConnection As New ADODB.Connection
    Dim otherRecSet As New ADODB.Recordset
    Dim householdConnection As New ADODB.Connection
    Dim householdRecSet As New ADODB.Recordset
    Dim employmentConnection As New ADODB.Connection
    Dim employmentRecSet As New ADODB.Recordset
    Dim clothingConnection As New ADODB.Connection
    Dim clothingRecSet As New ADODB.Recordset

    Dim intProgressCheck As Integer = 0

    ''' <summary>
    ''' intTotalDependants is stored, not derived from the six age-band counters below it. Only at
    ''' zero do the initializers make the total match the bands.
    ''' </summary>
    Dim intTotalDependants As Integer = 0
    Dim intZeroToFour As Integer = 0
    Dim intFiveToEighteen As Integer = 0
    Dim intEighteenToTwentyFive As Integer = 0
    Dim intTwentyFiveToSixtyFive As Integer = 0
    Dim intSixtyFiveToEighty As Integer = 0
    Dim intEightyPlus As Integer = 0

    ''' <summary>
    ''' Field initializers run once per form instance, in declaration order, so dateCurrent is the
    ''' moment the form was created, not the moment it is read. A form left open past midnight keeps
    ''' the earlier date.
    ''' </summary>
    Dim dateCurrent As DateTime = DateTime.Now
    Dim dateLastVisit As DateTime
    ''' <summary>
    ''' The "MM" format pads the month to two digits, so March yields "03", not "3". Any string
    ''' comparison against monthCurrent must use the padded form. Like dateCurrent, the value is
    ''' fixed when the form is constructed.
    ''' </summary>
    Dim monthCurrent As String = dateCurrent.ToString("MM")
    ''' <summary>
    ''' daysSince is the number of days from dateLastVisit, the stored date of the client's last
    ''' visit, to dateCurrent. The returning-client lookup computes it once it has read
    ''' dateLastVisit.
    ''' </summary>
    Dim daysSince As Integer

    ''' <summary>
    ''' One manager of each kind per form instance, created during construction before
    ''' InitializeComponent runs, so their creation cannot depend on any control.
    ''' </summary>
    Dim objPersonalInfoManager As New clsPersonalInfoManager
    Dim objContactInfoManager As New clsContactInfoManager
    Dim objFinancialInfoManager As New clsFinancialInfoManager
    Dim objServicesManager As New clsServicesManager

    Public lookupFlag As Integer = 0

    ''' <summary>
    ''' These Public fields can be read and written from outside the form. The strings start as
    ''' Nothing rather than an empty string, so readers must treat Nothing as not set.
    ''' </summary>
    Public strHatSummerType As String
    Public strHatSummerSize As String
    Public strGlovesType As String
    Public strGlovesSize As String
    Public strScarfType As String
    Public strScarfSize As String
    Public strCoatType As String
    Public strCoatSize As String
    Public strMPantsType As String
    Public strMPantsSize As String
    Public strFPantsType As String
    Public strFPantsSize As String
    ''' <summary>
    ''' Boolean fields start False and Integer counts start at 0. An untouched field therefore
    ''' cannot be told apart from an explicit no or an explicit zero.
    ''' </summary>
    Public boolLongJohns As Boolean = False
    Public strLongJohnsSize As String
    Public strShirtType As String
    Public strShirtSize As String
    Public strShoesType As String
    Public strShoesSize As String
    Public strHatWinterType As String
    Public strHatWinterSize As String
    Public strShortsType As String
    Public strShortsSize As String
    Public strSocksType As String
    Public strSocksSize As String
    Public strBeltType As String
    Public strBeltSize As String
    Public boolDresses As Boolean = False
    Public strDressesSize As String
    Public boolToaster As Boolean = False
    Public boolDishes As Boolean = False
    Public boolCanOpener As Boolean = False
    Public boolSilverware As Boolean = False
    Public intPotsAndPans As Integer = 0
    Public strBedSheets As String
    Public boolMale As Boolean = False
    Public boolFemale As Boolean = False
    Public intBoys As Integer = 0
    Public intGirls As Integer = 0
    Public boolFullTime As Boolean = False
    Public boolResume As Boolean = False
    Public boolCriminalHistory As Boolean = False
    Public boolJobLeads As Boolean = False
    Public boolComputerTraining As Boolean = False
    Public boolOwnResume As Boolean = False
    Public boolOccupationalSkillsAssessment As Boolean = False
    Public boolInterviewTraining As Boolean = False
    Public boolCounseling As Boolean = False
    Public boolTransitional As Boolean = False
    Public boolPermanentHousingAssistance As Boolean = False
    Public boolActiveDuty As Boolean = False
    Public boolDischargeStatus As Boolean = False
    Public boolPermanentHousing As Boolean = False

    ''' <summary>
    ''' Field initializers run after the base Form constructor and before the rest of this body, so
    ''' every WithEvents control field is still Nothing while they run. No initializer above may
    ''' touch a control, and InitializeComponent has to come before any code that reads one.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class 'FrmOutReachProgram
