''' <summary>
''' Holds one person's name, street address, city, zip code and telephone as seven strings. Each
''' value sits in a public field and is also exposed through a matching read/write property, and
''' both routes reach the same storage, so a write through either is seen by the other. No value is
''' checked, trimmed or converted, so empty strings or Nothing are stored as given.
''' </summary>
Public Class clsContactInfo
    Public strLastName As String
    Public strFirstName As String
    Public strMiddleName As String
    Public strStreet As String
    Public strCity As String
    Public strZipCode As String
    Public strTelephone As String

    ''' <summary>
    ''' Every argument is a positional string, so swapping two, such as first and last name, still
    ''' compiles and stores each in the other's field.
    ''' </summary>
    Public Sub New(ByVal LastName As String, ByVal FirstName As String, ByVal MiddleName As String,
                   ByVal Street As String, ByVal City As String, ByVal ZipCode As String,
                   ByVal Telephone As String)
        strLastName = LastName
        strFirstName = FirstName
        strMiddleName = MiddleName
        strStreet = Street
        strCity = City
        strZipCode = ZipCode
        strTelephone = Telephone
    End Sub

    Property propertyLastName() As String
        Get
            Return strLastName
        End Get
        Set(ByVal Value As String)
            strLastName = Value
        End Set
    End Property

    Property propertyFirstName() As String
        Get
            Return strFirstName
        End Get
        Set(ByVal Value As String)
            strFirstName = Value
        End Set
    End Property

    Property propertyMiddleName() As String
        Get
            Return strMiddleName
        End Get
        Set(ByVal Value As String)
            strMiddleName = Value
        End Set
    End Property

    Property propertyStreet() As String
        Get
            Return strStreet
        End Get
        Set(ByVal Value As String)
            strStreet = Value
        End Set
    End Property

    Property propertyCity() As String
        Get
            Return strCity
        End Get
        Set(ByVal Value As String)
            strCity = Value
        End Set
    End Property

    Property propertyZipCode() As String
        Get
            Return strZipCode
        End Get
        Set(ByVal Value As String)
            strZipCode = Value
        End Set
    End Property

    ''' <summary>
    ''' The whole number is kept as one string, so any split into area code and local parts is lost
    ''' once it is stored.
    ''' </summary>
    Property propertyTelephone() As String
        Get
            Return strTelephone
        End Get
        Set(ByVal Value As String)
            strTelephone = Value
        End Set
    End Property
End Class
