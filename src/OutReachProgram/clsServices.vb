''' <summary>
''' Records which services a client received during one visit: yes/no flags for fixed service kinds,
''' a free-text "other" entry, and time-in and time-out strings. The constructor sets every value at
''' once, and each property wraps exactly one public field. The services manager sets the values one
''' at a time. The times are kept as text and are never parsed or compared here.
''' </summary>
Public Class clsServices

    ''' <summary>
    ''' Each service flag is independent, so a visit can record several services or none.
    ''' </summary>
    Public boolService_Clothing As Boolean
    Public boolService_Food As Boolean
    Public boolService_Hygene As Boolean
    Public boolService_Housing As Boolean
    Public boolService_Furniture As Boolean
    Public boolService_SmallAppliances As Boolean
    Public boolService_Employment As Boolean
    ''' <summary>
    ''' Free text for any service not covered by the flags; an empty string is the manager's
    ''' starting value.
    ''' </summary>
    Public strService_Other As String
    ''' <summary>
    ''' The time-in and time-out strings are stored as given. Nothing checks that time-out comes
    ''' after time-in.
    ''' </summary>
    Public strTimeIn As String
    Public strTimeOut As String

    ''' <summary>
    ''' The parameter order differs from the field order: Service_Employment is the fifth argument,
    ''' before Furniture and SmallAppliances. Positional callers must follow the parameter order, or
    ''' those flags will land in the wrong fields.
    ''' </summary>
    Public Sub New(ByVal Service_Clothing As Boolean, ByVal Service_Food As Boolean, ByVal Service_Hygene As Boolean, ByVal Service_Housing As Boolean, ByVal Service_Employment As Boolean, ByVal Service_Furniture As Boolean, ByVal Service_SmallAppliances As Boolean, ByVal Service_Other As String, ByVal TimeIn As String, ByVal TimeOut As String)
        Me.boolService_Clothing = Service_Clothing
        Me.boolService_Food = Service_Food
        Me.boolService_Hygene = Service_Hygene
        Me.boolService_Housing = Service_Housing
        Me.boolService_Furniture = Service_Furniture
        Me.boolService_SmallAppliances = Service_SmallAppliances
        Me.boolService_Employment = Service_Employment
        Me.strService_Other = Service_Other
        Me.strTimeIn = TimeIn
        Me.strTimeOut = TimeOut

    End Sub
    ''' <summary>
    ''' All properties here pass values straight to and from their fields with no checks.
    ''' </summary>
    Public Property propertyService_Clothing As Boolean
        Set(ByVal val As Boolean)
            Me.boolService_Clothing = val
        End Set
        Get
            Return Me.boolService_Clothing
        End Get
    End Property

    Public Property propertyService_Food As Boolean
        Set(ByVal val As Boolean)
            Me.boolService_Food = val
        End Set
        Get
            Return Me.boolService_Food
        End Get
    End Property

    Public Property propertyService_Hygene As Boolean
        Set(ByVal val As Boolean)
            Me.boolService_Hygene = val
        End Set
        Get
            Return Me.boolService_Hygene
        End Get
    End Property

    Public Property propertyService_Housing As Boolean
        Set(ByVal val As Boolean)
            Me.boolService_Housing = val
        End Set
        Get
            Return Me.boolService_Housing
        End Get
    End Property

    Public Property propertyService_Furniture As Boolean
        Set(ByVal val As Boolean)
            Me.boolService_Furniture = val
        End Set
        Get
            Return Me.boolService_Furniture
        End Get
    End Property

    Public Property propertyService_SmallAppliances As Boolean
        Set(ByVal val As Boolean)
            Me.boolService_SmallAppliances = val
        End Set
        Get
            Return Me.boolService_SmallAppliances
        End Get
    End Property

    Public Property propertyService_Employment As Boolean
        Set(ByVal val As Boolean)
            Me.boolService_Employment = val
        End Set
        Get
            Return Me.boolService_Employment
        End Get
    End Property

    Public Property propertyService_Other As String
        Set(ByVal val As String)
            Me.strService_Other = val
        End Set
        Get
            Return Me.strService_Other
        End Get
    End Property

    Public Property propertyTimeIn As String
        Set(ByVal val As String)
            Me.strTimeIn = val
        End Set
        Get
            Return Me.strTimeIn
        End Get
    End Property

    Public Property propertyTimeOut As String
        Set(ByVal val As String)
            Me.strTimeOut = val
        End Set
        Get
            Return Me.strTimeOut
        End Get
    End Property


End Class
