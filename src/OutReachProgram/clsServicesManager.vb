''' <summary>
''' Fills one private services record value by value. Each add method forwards its argument to the
''' matching property of that record. The calls can come in any order, and each one overwrites the
''' previous value.
''' </summary>
Public Class clsServicesManager

    ''' <summary>
    ''' The record starts with every service flag False and all three strings empty, so any service
    ''' that is never reported stays False.
    ''' </summary>
    Private objServices As New clsServices(False, False, False, False, False, False, False, "", "", "")

    ''' <summary>
    ''' Replaces the stored flag with the argument; it does not accumulate across calls.
    ''' </summary>
    Sub addServiceClothing(ByVal serviceClothing As Boolean)
        objServices.propertyService_Clothing = serviceClothing
    End Sub

    Sub addServiceFood(ByVal serviceFood As Boolean)
        objServices.propertyService_Food = serviceFood
    End Sub

    Sub addServiceHygene(ByVal serviceHygene As Boolean)
        objServices.propertyService_Hygene = serviceHygene
    End Sub

    Sub addServiceHousing(ByVal serviceHousing As Boolean)
        objServices.propertyService_Housing = serviceHousing
    End Sub

    Sub addServiceFurniture(ByVal serviceFurniture As Boolean)
        objServices.propertyService_Furniture = serviceFurniture
    End Sub

    Sub addServiceSmallAppliances(ByVal serviceSmallAppliances As Boolean)
        objServices.propertyService_SmallAppliances = serviceSmallAppliances
    End Sub

    Sub addServiceEmployment(ByVal serviceEmployment As Boolean)
        objServices.propertyService_Employment = serviceEmployment
    End Sub

    Sub addServiceOther(ByVal serviceOther As String)
        objServices.propertyService_Other = serviceOther
    End Sub

    Sub addTimeIn(ByVal timeIn As String)
        objServices.propertyTimeIn = timeIn
    End Sub

    Sub addTimeOut(ByVal timeOut As String)
        objServices.propertyTimeOut = timeOut
    End Sub
End Class
