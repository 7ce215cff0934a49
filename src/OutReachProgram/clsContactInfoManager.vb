''' <summary>
''' Builds one contact record piece by piece: the constructor starts a clsContactInfo with all seven
''' values empty, and each add method overwrites one value through its property. Calls may come in
''' any order, and repeating one replaces the earlier value.
''' </summary>
Public Class clsContactInfoManager
    Private objContactInfo As clsContactInfo

    Public Sub New()
        ' Empty strings mean a field that was never set reads as "" rather than Nothing.
        objContactInfo = New clsContactInfo("", "", "", "", "", "", "")
    End Sub

    Public Sub addLastName(ByVal lastName As String)
        objContactInfo.propertyLastName = lastName
    End Sub

    Public Sub addFirstName(ByVal firstName As String)
        objContactInfo.propertyFirstName = firstName
    End Sub

    Public Sub addMiddleName(ByVal middleName As String)
        objContactInfo.propertyMiddleName = middleName
    End Sub

    Public Sub addStreet(ByVal street As String)
        objContactInfo.propertyStreet = street
    End Sub

    Public Sub addCity(ByVal city As String)
        objContactInfo.propertyCity = city
    End Sub

    Public Sub addZipCode(ByVal zipCode As String)
        objContactInfo.propertyZipCode = zipCode
    End Sub

    Public Sub addTelephone(ByVal telephoneArea As String, ByVal telephoneFirstThree As String,
                            ByVal telephoneLastFour As String)
        ' The parts are joined with no separator, so "555", "123" and "4567" become "5551234567".
        objContactInfo.propertyTelephone = telephoneArea & telephoneFirstThree & telephoneLastFour
    End Sub

End Class
