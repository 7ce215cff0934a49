''' <summary>
''' Holds one client's personal details: mostly text fields, plus employment flags and a dependant
''' count. Values come in through a twelve-argument constructor or through properties that each wrap
''' one public field. The personal-info manager builds some of these strings, such as the joined SSN
''' and the slash-separated birth date, before storing them.
''' </summary>
Public Class clsPersonalInfo

    Public strServiceBranch As String
    Public strEducation As String
    ''' <summary>
    ''' Stored as plain text. When it is set through the manager, it is the three input parts joined
    ''' with no separator.
    ''' </summary>
    Public strSSN As String
    Public boolEmployed As Boolean
    Public boolLookingForEmployment As Boolean
    ''' <summary>
    ''' A date kept as text and never parsed here. The manager writes it as month/day/year, for
    ''' example "3/7/1980".
    ''' </summary>
    Public strBirth As String
    Public strEthnicity As String
    Public strMaritalStatus As String
    ''' <summary>
    ''' When set through the manager, this holds "Male", "Female", or the literal text "Null".
    ''' </summary>
    Public strSex As String
    ''' <summary>
    ''' The Integer type accepts any value, including negative numbers; nothing here bounds it.
    ''' </summary>
    Public intDependants As Integer
    Public strHousingStatus As String
    Public strProgramEnrolled As String

    ''' <summary>
    ''' The twelve positional arguments follow field order. Several neighbouring parameters are
    ''' Strings, so a misordered call still compiles and silently puts values in the wrong fields.
    ''' </summary>
    Public Sub New(ByVal ServiceBranch As String, ByVal Education As String, ByVal SSN As String, ByVal Employed As Boolean,
                    ByVal LookingForEmployment As Boolean, ByVal Birth As String, ByVal Ethnicity As String,
                    ByVal MaritalStatus As String, ByVal Sex As String, ByVal Dependants As Integer, ByVal HousingStatus As String, ByVal ProgramEnrolled As String)

        Me.strServiceBranch = ServiceBranch
        Me.strEducation = Education
        Me.strSSN = SSN
        Me.boolEmployed = Employed
        Me.boolLookingForEmployment = LookingForEmployment
        Me.strBirth = Birth
        Me.strEthnicity = Ethnicity
        Me.strMaritalStatus = MaritalStatus
        Me.strSex = Sex
        Me.intDependants = Dependants
        Me.strHousingStatus = HousingStatus
        Me.strProgramEnrolled = ProgramEnrolled

    End Sub
    ''' <summary>
    ''' Every property here is a plain pass-through to its field with no trimming or validation, so
    ''' empty strings and Nothing are stored as given.
    ''' </summary>
    Public Property propertyServiceBranch As String
        Set(ByVal val As String)
            Me.strServiceBranch = val
        End Set
        Get
            Return Me.strServiceBranch
        End Get
    End Property

    Public Property propertyEducation As String
        Set(ByVal val As String)
            Me.strEducation = val
        End Set
        Get
            Return Me.strEducation
        End Get
    End Property

    Public Property propertySSN As String
        Set(ByVal val As String)
            Me.strSSN = val
        End Set
        Get
            Return Me.strSSN
        End Get
    End Property

    Public Property propertyEmployed As Boolean
        Set(ByVal val As Boolean)
            Me.boolEmployed = val
        End Set
        Get
            Return Me.boolEmployed
        End Get
    End Property

    Public Property propertyLookingForEmployment As Boolean
        Set(ByVal val As Boolean)
            Me.boolLookingForEmployment = val
        End Set
        Get
            Return Me.boolLookingForEmployment
        End Get
    End Property

    Public Property propertyBirth As String
        Set(ByVal val As String)
            Me.strBirth = val
        End Set
        Get
            Return Me.strBirth
        End Get
    End Property

    Public Property propertyEthnicity As String
        Set(ByVal val As String)
            Me.strEthnicity = val
        End Set
        Get
            Return Me.strEthnicity
        End Get
    End Property

    Public Property propertyMaritalStatus As String
        Set(ByVal val As String)
            Me.strMaritalStatus = val
        End Set
        Get
            Return Me.strMaritalStatus
        End Get
    End Property

    Public Property propertySex As String
        Set(ByVal val As String)
            Me.strSex = val
        End Set
        Get
            Return Me.strSex
        End Get
    End Property

    Public Property propertyDependants As Integer
        Set(ByVal val As Integer)
            Me.intDependants = val
        End Set
        Get
            Return Me.intDependants
        End Get
    End Property

    Public Property propertyHousingStatus As String
        Set(ByVal val As String)
            Me.strHousingStatus = val
        End Set
        Get
            Return Me.strHousingStatus
        End Get
    End Property

    Public Property propertyProgramEnrolled As String
        Set(ByVal val As String)
            Me.strProgramEnrolled = val
        End Set
        Get
            Return Me.strProgramEnrolled
        End Get
    End Property

End Class
