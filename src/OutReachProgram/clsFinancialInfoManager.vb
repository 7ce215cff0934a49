''' <summary>
''' Builds a single financial record one value per call, with one add method for each field of the
''' record it owns. The add methods write the record's public fields directly rather than going
''' through its properties, which has the same effect. The calls can come in any order.
''' </summary>
Public Class clsFinancialInfoManager
    ''' <summary>
    ''' The record starts with zero income, all flags False and all expenses zero, so any value
    ''' whose add method is never called keeps that default. The record is private and created once
    ''' per manager.
    ''' </summary>
    Private objFinancialInfo As New clsFinancialInfo(0, False, False, False, False, False, False, False, False, False, False, 0, 0, 0, 0, 0, 0)

    ''' <summary>
    ''' Despite the "add" prefix, each method replaces the stored value, so calling one twice keeps
    ''' only the last argument.
    ''' </summary>
    Sub addGrossMonIn(ByVal grossMonIn As Double)
        objFinancialInfo.dblGrossMonIn = grossMonIn
    End Sub

    Sub addSSI(ByVal ssi As Boolean)
        objFinancialInfo.boolSSI = ssi
    End Sub

    Sub addSSDI(ByVal ssdi As Boolean)
        objFinancialInfo.boolSSDI = ssdi
    End Sub

    Sub addGenPubAssist(ByVal genPubAssist As Boolean)
        objFinancialInfo.boolGenPubAssist = genPubAssist
    End Sub

    Sub addTANF(ByVal tanf As Boolean)
        objFinancialInfo.boolTANF = tanf
    End Sub

    Sub addVetBen(ByVal vetBen As Boolean)
        objFinancialInfo.boolVetBen = vetBen
    End Sub

    Sub addFoodStamp(ByVal foodStamp As Boolean)
        objFinancialInfo.boolFoodStmp = foodStamp
    End Sub

    Sub addUnemp(ByVal unemp As Boolean)
        objFinancialInfo.boolUnemp = unemp
    End Sub

    Sub addMedi(ByVal medi As Boolean)
        objFinancialInfo.boolMedi = medi
    End Sub

    Sub addEmpl(ByVal empl As Boolean)
        objFinancialInfo.boolEmpl = empl
    End Sub

    Sub addOther(ByVal other As Boolean)
        objFinancialInfo.boolOther = other
    End Sub

    Sub addRentMort(ByVal rentMort As Double)
        objFinancialInfo.dblRentMort = rentMort
    End Sub

    Sub addUtil(ByVal util As Double)
        objFinancialInfo.dblUtil = util
    End Sub

    Sub addFood(ByVal food As Double)
        objFinancialInfo.dblFood = food
    End Sub

    Sub addAuto(ByVal auto As Double)
        objFinancialInfo.dblAuto = auto
    End Sub

    Sub addInsur(ByVal insur As Double)
        objFinancialInfo.dblInsur = insur
    End Sub

    Sub addMisc(ByVal misc As Double)
        objFinancialInfo.dblMisc = misc
    End Sub

End Class
