''' <summary>
''' Holds one client's monthly financial snapshot: a gross monthly income figure, a set of yes/no
''' flags for income or benefit sources, and six monthly expense amounts. The constructor takes
''' every value at once, and each Property wraps exactly one public field. A manager class fills it
''' one value at a time. Nothing here totals, rounds or checks the amounts.
''' </summary>
Public Class clsFinancialInfo

    ''' <summary>
    ''' Gross monthly income as a Double, stored exactly as given; zero is the value the manager
    ''' starts with.
    ''' </summary>
    Public dblGrossMonIn As Double
    ''' <summary>
    ''' The flags from here through boolOther are independent of each other, so any number of them,
    ''' none included, can be True at once.
    ''' </summary>
    Public boolSSI As Boolean
    Public boolSSDI As Boolean
    Public boolGenPubAssist As Boolean
    Public boolTANF As Boolean
    Public boolVetBen As Boolean
    Public boolFoodStmp As Boolean
    Public boolUnemp As Boolean
    Public boolMedi As Boolean
    Public boolEmpl As Boolean
    Public boolOther As Boolean
    ''' <summary>
    ''' The expense amounts from here through dblMisc are never summed or compared with
    ''' dblGrossMonIn in this class.
    ''' </summary>
    Public dblRentMort As Double
    Public dblUtil As Double
    Public dblFood As Double
    Public dblAuto As Double
    Public dblInsur As Double
    Public dblMisc As Double

    ''' <summary>
    ''' All 17 arguments are positional and required, in this order: income, then the ten flags in
    ''' field order, then the six expenses. Swapping two Booleans or two Doubles still compiles but
    ''' stores the values in the wrong fields.
    ''' </summary>
    Public Sub New(ByVal GrossMonIn As Double, ByVal SSI As Boolean, ByVal SSDI As Boolean, ByVal GenPubAssist As Boolean, ByVal TANF As Boolean, ByVal VetBen As Boolean, ByVal FoodStmp As Boolean, ByVal Unemp As Boolean, ByVal Medi As Boolean, ByVal Empl As Boolean, ByVal Other As Boolean, ByVal RentMort As Double, ByVal Util As Double, ByVal Food As Double, ByVal Auto As Double, ByVal insur As Double, ByVal Misc As Double)
        Me.dblGrossMonIn = GrossMonIn
        Me.boolSSI = SSI
        Me.boolSSDI = SSDI
        Me.boolGenPubAssist = GenPubAssist
        Me.boolTANF = TANF
        Me.boolVetBen = VetBen
        Me.boolFoodStmp = FoodStmp
        Me.boolUnemp = Unemp
        Me.boolMedi = Medi
        Me.boolEmpl = Empl
        Me.boolOther = Other
        Me.dblRentMort = RentMort
        Me.dblUtil = Util
        Me.dblFood = Food
        Me.dblAuto = Auto
        Me.dblInsur = insur
        Me.dblMisc = Misc

    End Sub
    ''' <summary>
    ''' Every property in this class reads or writes its field with no check or conversion, so
    ''' negative or zero amounts are kept. Setting the field directly has the same effect as setting
    ''' the property.
    ''' </summary>
    Public Property propertyGrossMonIn As Double
        Set(ByVal val As Double)
            Me.dblGrossMonIn = val
        End Set
        Get
            Return Me.dblGrossMonIn
        End Get
    End Property

    Public Property propertySSI As Boolean
        Set(ByVal val As Boolean)
            Me.boolSSI = val
        End Set
        Get
            Return Me.boolSSI
        End Get
    End Property

    Public Property propertySSDI As Boolean
        Set(ByVal val As Boolean)
            Me.boolSSDI = val
        End Set
        Get
            Return Me.boolSSDI
        End Get
    End Property

    Public Property propertyGenPubAssist As Boolean
        Set(ByVal val As Boolean)
            Me.boolGenPubAssist = val
        End Set
        Get
            Return Me.boolGenPubAssist
        End Get
    End Property

    Public Property propertyTANF As Boolean
        Set(ByVal val As Boolean)
            Me.boolTANF = val
        End Set
        Get
            Return Me.boolTANF
        End Get
    End Property

    Public Property propertyVetBen As Boolean
        Set(ByVal val As Boolean)
            Me.boolVetBen = val
        End Set
        Get
            Return Me.boolVetBen
        End Get
    End Property

    Public Property propertyFoodStmp As Boolean
        Set(ByVal val As Boolean)
            Me.boolFoodStmp = val
        End Set
        Get
            Return Me.boolFoodStmp
        End Get
    End Property

    Public Property propertyUnemp As Boolean
        Set(ByVal val As Boolean)
            Me.boolUnemp = val
        End Set
        Get
            Return Me.boolUnemp
        End Get
    End Property

    Public Property propertyMedi As Boolean
        Set(ByVal val As Boolean)
            Me.boolMedi = val
        End Set
        Get
            Return Me.boolMedi
        End Get
    End Property

    Public Property propertyEmpl As Boolean
        Set(ByVal val As Boolean)
            Me.boolEmpl = val
        End Set
        Get
            Return Me.boolEmpl
        End Get
    End Property

    Public Property propertyOther As Boolean
        Set(ByVal val As Boolean)
            Me.boolOther = val
        End Set
        Get
            Return Me.boolOther
        End Get
    End Property

    ''' <summary>
    ''' Expense properties follow the same pass-through pattern, so a caller can set any subset and
    ''' the rest keep their earlier values.
    ''' </summary>
    Public Property propertyRentMort As Double
        Set(ByVal val As Double)
            Me.dblRentMort = val
        End Set
        Get
            Return Me.dblRentMort
        End Get
    End Property

    Public Property propertyUtil As Double
        Set(ByVal val As Double)
            Me.dblUtil = val
        End Set
        Get
            Return Me.dblUtil
        End Get
    End Property

    Public Property propertyFood As Double
        Set(ByVal val As Double)
            Me.dblFood = val
        End Set
        Get
            Return Me.dblFood
        End Get
    End Property

    Public Property propertyAuto As Double
        Set(ByVal val As Double)
            Me.dblAuto = val
        End Set
        Get
            Return Me.dblAuto
        End Get
    End Property

    Public Property propertyInsur As Double
        Set(ByVal val As Double)
            Me.dblInsur = val
        End Set
        Get
            Return Me.dblInsur
        End Get
    End Property

    Public Property propertyMisc As Double
        Set(ByVal val As Double)
            Me.dblMisc = val
        End Set
        Get
            Return Me.dblMisc
        End Get
    End Property

End Class
