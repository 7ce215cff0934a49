''' <summary>
''' Fills the personal record field by field. It joins split form inputs into single strings, such
''' as the SSN parts and the birth date parts, and maps two radio-button states to a sex label. The
''' record is a public field, so callers can read it once the add methods have run.
''' </summary>
Public Class clsPersonalInfoManager

    ''' <summary>
    ''' The record starts with empty strings, both flags False and zero dependants, so any value
    ''' whose add method is never called keeps that default.
    ''' </summary>
    Public objPersonalInfo As New clsPersonalInfo("", "", "", False, False, "", "", "", "", 0, "", "")

    Sub addServiceBranch(ByVal serviceBranch As String)
        objPersonalInfo.propertyServiceBranch = serviceBranch
    End Sub

    Sub addEducation(ByVal education As String)
        objPersonalInfo.propertyEducation = education
    End Sub

    ''' <summary>
    ''' The three parts are joined exactly as given. For example, "123", "45" and "6789" become
    ''' "123456789", and parts of any length are accepted.
    ''' </summary>
    Sub addSSN(ByVal ssn1 As String, ByVal ssn2 As String, ByVal ssn3 As String)
        objPersonalInfo.propertySSN = ssn1 & ssn2 & ssn3
    End Sub

    ''' <summary>
    ''' Writes the field directly rather than through propertyEmployed, which has the same effect.
    ''' </summary>
    Sub addEmployed(ByVal employed As Boolean)
        objPersonalInfo.boolEmployed = employed
    End Sub

    Sub addLookingForEmployment(ByVal lookingForEmployment As Boolean)
        objPersonalInfo.propertyLookingForEmployment = lookingForEmployment
    End Sub

    ''' <summary>
    ''' The parts are joined with slashes and are not validated. For example, "3", "7" and "1980"
    ''' give "3/7/1980", and three empty parts give "//".
    ''' </summary>
    Sub addBirth(ByVal birthMonth As String, ByVal birthDay As String, ByVal birthYear As String)
        objPersonalInfo.propertyBirth = birthMonth & "/" & birthDay & "/" & birthYear
    End Sub

    Sub addEthnicity(ByVal ethnicity As String)
        objPersonalInfo.propertyEthnicity = ethnicity
    End Sub

    Sub addMaritalStatus(ByVal maritalStatus As String)
        objPersonalInfo.propertyMaritalStatus = maritalStatus
    End Sub

    ''' <summary>
    ''' radioMale is checked first, so if both flags are True the result is "Male". If both are
    ''' False, the stored value is the four-letter text "Null", not Nothing.
    ''' </summary>
    Sub addSex(ByVal radioMale As Boolean, ByVal radioFemale As Boolean)
        If radioMale Then
            objPersonalInfo.propertySex = "Male"
        ElseIf radioFemale Then
            objPersonalInfo.propertySex = "Female"
        Else
            objPersonalInfo.propertySex = "Null"
        End If
    End Sub

    Sub addDependants(ByVal dependants As Integer)
        objPersonalInfo.propertyDependants = dependants
    End Sub

    Sub addHousingStatus(ByVal housingStatus As String)
        objPersonalInfo.propertyHousingStatus = housingStatus
    End Sub

    Sub addProgramEnrolled(ByVal programEnrolled As String)
        objPersonalInfo.propertyProgramEnrolled = programEnrolled
    End Sub
End Class
