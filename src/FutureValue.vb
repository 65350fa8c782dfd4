''' <summary>
''' Holds savings inputs set through properties and computes a balance only when FutureValue is
''' read, so the inputs can be set in any order before that read. The getter compounds month by
''' month for Time passes. Each pass applies the yield, then adds the contribution, then deflates if
''' inflation is on. Rates are annual percentages, and tax, when enabled, lowers the yield once
''' before the loop.
''' </summary>
Public Class FutureValue
 'fields
    Private field_StartingBalance as double = 0
    Private field_MonthlyContribution as double = 0
    Private field_AnnualYield as double = 0
    Private field_Time as double = 0
    Private field_FutureValue as double = 0
    Private field_inflation as boolean
    private field_taxes as boolean
    private field_InflationRate as double
    private field_TaxRate as double

    'Properties
    Property taxes
        Set
            field_taxes = value
        End Set
        Get
            Return field_taxes
        End Get
    End Property
    Property inflation
        Set
            field_inflation = value
        End Set
        Get
            Return field_inflation
        End Get
    End Property
    Property StartingBalance
        Set(ByVal value)
            field_StartingBalance = value
        End Set
        Get
            Return field_StartingBalance
        End Get

    End Property
    Property MonthlyContribution
        Set(ByVal value)
            field_MonthlyContribution = value
        End Set
        Get
            Return field_MonthlyContribution
        End Get
    End Property
    Property AnnualYield
        Set(ByVal value)
            field_AnnualYield = value
        End Set
        Get
            Return field_AnnualYield
        End Get
    End Property
    Property Time
        Set(ByVal value)
            field_Time = value
        End Set
        Get
            Return field_Time
        End Get
    End Property
    Property TaxRate
        Set(ByVal value)
            field_TaxRate = value
        End Set
        Get
            Return field_TaxRate
        End Get
    End Property
    Property InflationRate
        Set(ByVal value)
            field_InflationRate = value
        End Set
        Get
            Return field_InflationRate
        End Get
    End Property

    ''' <summary>
    ''' Loop counter for the FutureValue getter, kept as a class field rather than a local.
    ''' </summary>
    Dim months As Integer

    'accessors
    Property FutureValue()
        Set(ByVal Value)
        End Set
        Get
            ' Each read restarts from StartingBalance, discarding any earlier result, and
            ' assigning to FutureValue has no effect.
            field_FutureValue = field_StartingBalance
            Dim netYield As Double = field_AnnualYield
            If field_taxes Then
                ' Tax takes a share of the yield, not of the balance: a yield of 12 with a rate of
                ' 25 leaves 9.
                netYield = netYield * (1 - (field_TaxRate / 100))
            End If
            ' Each pass is one month, and the contribution is added after that month's growth; for
            ' example, 1000 at 12 with 100 contributed becomes 1010, then 1110.
            For months = 1 To field_Time
                field_FutureValue *= (1 + (netYield / 100 / 12))
                field_FutureValue += field_MonthlyContribution
                If field_inflation Then
                    ' Inflation is split into months the same way, as the annual percent over
                    ' 1200, and applies after the contribution.
                    field_FutureValue *= (1 - (field_InflationRate / 1200))
                End If
            Next

            Return field_FutureValue
        End Get
    End Property 'calculates compound interest

End Class
