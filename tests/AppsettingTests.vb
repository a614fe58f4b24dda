''' <summary>
''' Checks fixed data-file identifiers, model limits and the tables' unassigned start; the last test
''' then writes VALUE_MIN and Injection_adjust, which stay set afterwards in the same run.
''' </summary>
Public Class AppsettingTests
    <Fact>
    Public Sub DataFileConditions()
        Assert.Equal("FICON", DATAFILENAME)
        Assert.Equal("1.0", DATAFILEVER)
        Assert.Equal("CUB110_JA44", DATAMODEL)
        Assert.False(DEMO)
        Assert.Equal("HT12", CONNECTSTRING)
    End Sub

    <Fact>
    Public Sub ModelLimits()
        ' InRange is inclusive, so an initial TPS value equal to either bound passes.
        Assert.InRange(INIT_TPS_LOW, TPS_LOW_UNDER, TPS_LOW_UPPER)
        Assert.InRange(INIT_TPS_HIGH, TPS_HI_UNDER, TPS_HI_UPPER)
        Assert.Equal(CSng(TPS_HI_UPPER), Vmax)
        Assert.Equal(273.15F, T0)
        Assert.Equal(3386.0F, B)
        Assert.Equal(8000, SUBFULLRPM)
        Assert.Equal(1000, IDEL_HI)
        Assert.Equal("none", USE_DIGITAL_IN)
    End Sub

    <Fact>
    Public Sub SharedTablesAreNothingUntilAssigned()
        Assert.Null(DATATYPE_CONST)
        Assert.Null(VALUE_MIN)
        Assert.Null(VALUE_MAX)
        Assert.Null(COLOR_MAX)
        Assert.Null(COLOR_MIN)
        Assert.Null(Injection_adjust)
        VALUE_MIN = New Object() {0, -100}
        Injection_adjust = 5
        ' The Appsetting-qualified names reach the same shared members assigned just above without
        ' qualification.
        Assert.Equal(New Object() {0, -100}, Appsetting.VALUE_MIN)
        Assert.Equal(5, Appsetting.Injection_adjust)
    End Sub
End Class
