''' <summary>The flow element routines, with the globals set as ReadOberflaeche and the medium routines leave them.</summary>
<Collection("Globals")>
Public Class ElementTests

    Private Shared Sub Setze(typ As Short, D As Double, d_ As Double, rho As Double, muMPas As Double, kappa As Double, Q As Double)
        MediumOption1 = False : MediumOption2 = kappa > 1 : MediumOption3 = False : MediumOption4 = kappa <= 1 : MediumOption5 = False
        MediumMedium = 0
        CalcDichte = rho : CalcNormdichte = rho : CalcViskositaet = muMPas : CalcIsentropenkoeffizient = kappa
        flowdataDruck = 500 : flowdataTemperature = 20 : flowdataQunit = 3 : flowdataQausl = Q : flowdataCheck = 0
        dpelementPrimaerelementTyp = typ : dpelementInnendurchmesserA = D : dpelementInnendurchmesserB = 0 : dpelementRechteck = 0
        dpelementOeffnungsdurchmesser = d_ : dpelementDurchflusszahl = 0 : dpelementSondenbreite = 0
        dpelementImproveIT = 1 : dpelementEpsilonFaktor = 1 : dpelementGegenlager = 0
        dpelementMaterialRohrleitung = 0 : dpelementMaterialPrimaerelement = 0 : dpelementProductcode = "X"
        CalcZetaError = "" : CalcDifferenzdruckError = ""
    End Sub

    Private Shared Sub Rechne()
        BerechneInnendurchmesser()
        If IstSonde() Then BerechneZeta()
        BerechneDifferenzdruck()
        Gegenlager()
        BerechneLimits()
        GenerateProductcode()
    End Sub

    Private Shared Function Txt(n As Integer) As String
        Return Global.deltacalc8web.My.Resources.Resources.ResourceManager.GetString("str" & (vrgLangOffset + n))
    End Function

    <Fact>
    Public Sub OrificeCornerTapsLiquidWithThreeFlowsAndRange()
        ' By hand (ISO 5167-2, Reader-Harris/Gallagher, corner taps): D = 100 mm, d = 50 mm, β = 0.5, water 998 kg/m³,
        ' 1 mPa·s, 20 m³/h: qm = 5.5444 kg/s, Re_D = 4·qm/(π·µ·D) = 70594, C = 0.60776, ε = 1,
        ' Δp = (qm·√(1−β⁴)/(C·π/4·d²))²/(2ρ) = 10139.2 Pa (101.4 mbar).
        ' Range: 10 m/s gives Qmax = 10·π/4·0.1²·3600 = 282.74 m³/h; Re_D = 5000 gives Qmin = 5000·µ·A/D/ρ·3600 = 1.4166 m³/h
        ' (Δp = 0.1 mbar would allow less).
        Setze(10, 100, 50, 998, 1, 0, 20)
        flowdataCheck = 1 : flowdataQmax = 40 : flowdataQnorm = 20 : flowdataQmin = 5
        Rechne()
        Assert.Equal("", CalcDifferenzdruckError)
        Assert.Equal(10.1392, CalcdpQausl, 3)
        Assert.Equal(0.60776, CalcC, 4)
        Assert.Equal(CalcdpQausl, CalcdpQnorm, 9)
        Assert.InRange(CalcdpQmax / CalcdpQausl, 4.0, 4.05)     ' C falls slightly as Re rises
        Assert.InRange(CalcdpQmin / CalcdpQausl, 0.06, 0.0625)
        Assert.InRange(CalcDruckverlust, 0.6 * CalcdpQausl, 0.8 * CalcdpQausl)
        Assert.Equal(282.74, CalcQmaxGrenze, 1)
        Assert.Equal(1.4166, CalcQminGrenze, 3)
        Assert.Equal("-D100-d50.00", CalcProductcode) ' no configuration page for type 10
    End Sub

    <Fact>
    Public Sub IsaNozzleGasWithIsentropicExpansion()
        ' By hand (ISO 5167-3): air 5.95 kg/m³, 0.0181 mPa·s, κ = 1.4, 500 kPa, D = 100 mm, d = 60 mm, 500 m³/h:
        ' qm = 0.82639 kg/s, Re_D = 581321, C = 0.99 − 0.2262·β^4.1 − (0.00175β² − 0.0033β^4.15)(10⁶/Re)^1.15 = 0.96171,
        ' fixed point of Δp and the isentropic ε: ε = 0.99116, Δp = 6.8767 kPa.
        Setze(13, 100, 60, 5.95, 0.0181, 1.4, 500)
        Rechne()
        Assert.Equal(0.96171, CalcC, 4)
        Assert.Equal(0.99116, CalcEpsilon, 4)
        Assert.Equal(6.8767, CalcdpQausl, 3)
    End Sub

    <Fact>
    Public Sub ProbeDpAndCounterBearingVerdict()
        ' By hand: PRB-22 (b = 22 mm, K0 = 0.66) in D = 200 mm, water 998 kg/m³, 100 m³/h: v = 0.88419 m/s,
        ' blockage 4b/(πD) = 0.14006, K = 0.66·(1 − 0.14006) = 0.56756, Δp = ρ/2·(v/K)² = 1.2111 kPa,
        ' ζ = 1.2·Bl/(1 − Bl)³ = 0.26429, loss ζ·ρv²/2 = 0.10310 kPa. Span 200 mm, no resonance: no counter bearing.
        Dim form = TestProgram.MainForm()
        Setze(4, 200, 0, 998, 1, 0, 100)
        Rechne()
        Assert.Equal(1.2111, CalcdpQausl, 3)
        Assert.Equal(0.1031, CalcDruckverlust, 3)
        Assert.False(CalcGegenlagerNotwendig)
        Assert.Equal(Txt(1581), form.Label62.Text)
        ' PRB-15 across 1000 mm: longer than its 500 mm span
        Setze(3, 1000, 0, 998, 1, 0, 1000)
        Rechne()
        Assert.False(CalcResonanz)
        Assert.True(CalcGegenlagerNotwendig)
        Assert.Equal("1582", CStr(form.Label62.Tag))
        Assert.Equal(Txt(1582), form.Label62.Text)
        Assert.Equal("X-D1000/GE", CalcProductcode)
        dpelementGegenlager = 1
        GenerateProductcode()
        Assert.Equal("X-D1000", CalcProductcode)
    End Sub

    <Fact>
    Public Sub ErrorBranchesOfDifferentialPressureAndZeta()
        Setze(10, 100, 5, 998, 1, 0, 20)          ' β = 0.05
        Rechne()
        Assert.Equal(Txt(1232), CalcDifferenzdruckError)

        Setze(9, 100, 0, 998, 1, 0, 20)           ' K missing
        dpelementSondenbreite = 20
        Rechne()
        Assert.Equal(Txt(1235), CalcDifferenzdruckError)

        dpelementDurchflusszahl = 0.6 : dpelementSondenbreite = 60 : CalcDifferenzdruckError = ""   ' blockage 0.76
        Rechne()
        Assert.Equal(Txt(1233), CalcZetaError)
        Assert.Equal(Txt(1233), CalcDifferenzdruckError)

        Setze(10, 100, 30, 5.95, 0.0181, 1.4, 3000)  ' Δp above 0.35·p
        Rechne()
        Assert.Equal(Txt(1234), CalcDifferenzdruckError)

        Setze(10, 100, 50, 998, 1, 0, 20)
        flowdataQunit = 0
        Rechne()
        Assert.Equal(Txt(1236), CalcDifferenzdruckError)
    End Sub
End Class
