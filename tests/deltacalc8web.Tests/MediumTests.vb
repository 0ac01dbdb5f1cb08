''' <summary>
''' The medium routines of modCalcMedium, fed through the globals as ReadOberflaeche leaves them
''' (kPa abs, °C, standard state 101.325 kPa and 0 °C). Expected values worked by hand from the formulas.
''' </summary>
<Collection("Globals")>
Public Class MediumTests

    ''' <summary>Selects one medium source and the operating state, as ReadOberflaeche would.</summary>
    Private Sub Setze(ByVal quelle As Integer, ByVal druck As Double, ByVal temperatur As Double)
        vrgUseErrHandle = False
        MediumOption1 = quelle = 1
        MediumOption2 = quelle = 2
        MediumOption3 = quelle = 3
        MediumOption4 = quelle = 4
        MediumOption5 = quelle = 5
        flowdataDruck = druck
        flowdataTemperature = temperatur
        CalcNormDichtePressUsed = 101.325
        CalcNormDichteTempUsed = 0
    End Sub

    Private Sub Rechne()
        BerechneDichte()
        BerechneIsentropenkoeffizient()
        BerechneViskositaet()
    End Sub

    ''' <summary>The message n in the current language; it must exist.</summary>
    Private Function Text(ByVal n As Integer) As String
        Dim s As String = Global.deltacalc8web.My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + n))
        Assert.False(String.IsNullOrEmpty(s))
        Return s
    End Function

    <Fact>
    Public Sub ListMediaAirAndWater()
        Setze(1, 500, 20)
        MediumMedium = 8
        Rechne()
        Assert.Equal(5.9528, CalcDichte, 3)
        Assert.Equal(1.293, CalcNormdichte, 3)
        Assert.Equal(0.01813, CalcViskositaet, 5)
        Assert.Equal(1.4, CalcIsentropenkoeffizient)

        ' water needs no pressure (ReadOberflaeche lets it be 0); Thiesen and Vogel at 60 °C
        Setze(1, 0, 60)
        MediumMedium = 3
        Rechne()
        Assert.Equal("", CalcDichteError)
        Assert.Equal(983.21, CalcDichte, 2)
        Assert.Equal(0.4631, CalcViskositaet, 4)
        Assert.Equal(1.0, CalcIsentropenkoeffizient)

        ' light fuel oil: ρ20/(1 + γ·ΔT), µ20·exp(−b·ΔT) at 50 °C
        MediumMedium = 4
        flowdataTemperature = 50
        Rechne()
        Assert.Equal(819.35, CalcDichte, 2)
        Assert.Equal(1.3823, CalcViskositaet, 4)
    End Sub

    <Fact>
    Public Sub UserGasWithCompressibility()
        Setze(2, 500, 20)
        MediumNormdichte1 = 1.2
        MediumKompressibilitaet = 0.98
        MediumViskositaet1 = 0.017
        MediumIsentropenkoeffizient1 = 1.3
        Rechne()
        Assert.Equal(5.6301, CalcDichte, 4)
        Assert.Equal(1.2, CalcNormdichte)
        Assert.Equal(0.017, CalcViskositaet)
        Assert.Equal(1.3, CalcIsentropenkoeffizient)
    End Sub

    <Fact>
    Public Sub UserGasByCriticalData()
        Setze(3, 500, 20)
        MediumNormdichte2 = 1.25
        MediumKritischeTemperatur = -147
        MediumKritischerDruck = 3400 ' kPa, as the window labels it
        MediumViskositaet2 = 0.0175
        MediumIsentropenkoeffizient2 = 1.4
        Rechne()
        Assert.Equal(5.754, CalcDichte, 3)
        Assert.Equal(1.25, CalcNormdichte)
        Assert.Equal(0.0175, CalcViskositaet)
        Assert.Equal("", CalcIsentropenkoeffizienterror)
    End Sub

    <Fact>
    Public Sub UserLiquidKeepsEnteredValues()
        Setze(4, 0, 80)
        MediumNormdichte1 = 998
        MediumViskositaet1 = 1
        Rechne()
        Assert.Equal("", CalcDichteError)
        Assert.Equal(998.0, CalcDichte)
        Assert.Equal(1.0, CalcViskositaet)
        Assert.Equal(1.0, CalcIsentropenkoeffizient)
    End Sub

    <Fact>
    Public Sub LookupTakesValuesOrAssumesViscosity()
        Setze(5, 500, 20)
        DetermineMedium = 1 ' air, gas group
        vrgDensityResult = 5.95
        vrgBlankResult = 1.29
        vrgViscosityResult = 0
        Rechne()
        Assert.Equal(5.95, CalcDichte)
        Assert.Equal(1.29, CalcNormdichte)
        Assert.Equal(0.018, CalcViskositaet)
        Assert.Equal(1.4, CalcIsentropenkoeffizient)

        vrgViscosityResult = 0.0181
        BerechneViskositaet()
        Assert.Equal(0.0181, CalcViskositaet)

        DetermineMedium = 39 ' water (steam), liquid group
        assumeviscosity()
        BerechneIsentropenkoeffizient()
        Assert.Equal(1.0, CalcViskositaet)
        Assert.Equal(1.0, CalcIsentropenkoeffizient)
    End Sub

    <Fact>
    Public Sub RefusedMediumData()
        Setze(1, 500, -300)
        MediumMedium = 8
        BerechneDichte()
        Assert.Equal(Text(1209), CalcDichteError)

        Setze(1, 0, 20)
        BerechneDichte()
        Assert.Equal(Text(1210), CalcDichteError)

        ' no compressibility: the density is not finite
        Setze(2, 500, 20)
        MediumNormdichte1 = 1.2
        MediumKompressibilitaet = 0
        BerechneDichte()
        Assert.Equal(Text(1211), CalcDichteError)

        MediumIsentropenkoeffizient1 = 0.9
        BerechneIsentropenkoeffizient()
        Assert.Equal(Text(1212), CalcIsentropenkoeffizienterror)
    End Sub
End Class
