Option Strict Off
Option Explicit On
''' <summary>
''' The flow element: geometry at operating temperature, differential pressure (ISO 5167 for orifices
''' and nozzles, a blockage model for probes), pressure loss, probe strength, measuring range and the
''' product code. Units as ReadOberflaeche leaves them: kPa, °C, mm, kg/m³, mPa·s, flow in flowdataQunit.
''' </summary>
Module modCalcElement

	Private Const cnmMod As String = "modCalcElement"

	'*******************************************************************************
	'* Results (set here, read by frmResult and the tests)
	'*******************************************************************************
	Public CalcInnendurchmesser As Double       ' D (or side A) at operating temperature, mm
	Public CalcInnendurchmesserB As Double      ' side B at operating temperature, mm
	Public CalcOeffnungsdurchmesser As Double   ' d at operating temperature, mm
	Public CalcSondenbreite As Double           ' probe width b, mm
	Public CalcFlaeche As Double                ' flow area, m²
	Public CalcAequivalentDurchmesser As Double ' D, or 2AB/(A+B) for a duct, mm
	Public CalcBeta As Double
	Public CalcVersperrung As Double            ' blockage of a probe
	Public CalcC As Double                      ' C (orifices, nozzles) or K (probes)
	Public CalcEpsilon As Double                ' ε or Y
	Public CalcReynolds As Double               ' Re_D
	Public CalcGeschwindigkeit As Double        ' mean pipe velocity, m/s
	Public CalcMassenstrom As Double            ' kg/s
	Public CalcdpQmax As Double                 ' kPa
	Public CalcdpQnorm As Double
	Public CalcdpQmin As Double
	Public CalcZeta As Double
	Public CalcDruckverlust As Double           ' permanent pressure loss at flowdataQausl, kPa
	Public CalcFrequenzWirbel As Double         ' vortex shedding, Hz
	Public CalcEigenfrequenz As Double          ' natural frequency without counter bearing, Hz
	Public CalcEigenfrequenzGegenlager As Double ' with counter bearing, Hz
	Public CalcResonanz As Boolean
	Public CalcBiegespannung As Double          ' MPa
	Public CalcQmaxGrenze As Double             ' measuring range in flowdataQunit
	Public CalcQminGrenze As Double
	Public CalcProductcode As String = ""

	' Probes 2..8: width b [mm], base coefficient K0, wall [mm], longest span without counter bearing [mm]
	Private ReadOnly SondeB() As Double = {11, 15, 22, 30, 40, 55, 70}
	Private ReadOnly SondeK0() As Double = {0.64, 0.65, 0.66, 0.67, 0.68, 0.69, 0.7}
	Private ReadOnly SondeWand() As Double = {1.0, 1.5, 2.0, 2.5, 3.0, 3.5, 4.0}
	Private ReadOnly SondeSpann() As Double = {135, 500, 800, 1200, 1800, 2500, 3500}
	' Expansion [1/K] by Combo5 (pipe) and Combo6 (element); E [GPa] and density [kg/m³] by Combo6
	Private ReadOnly AlphaRohr() As Double = {0.0000115, 0.0000165, 0.0000165, 0.000016, 0.000012, 0.000013, 0.0000112, 0.0000168, 0.000023, 0.00008}
	Private ReadOnly AlphaElement() As Double = {0.0000165, 0.0000165, 0.000016, 0.0000115, 0.000013, 0.0000112, 0.0000086}
	Private ReadOnly EModulElement() As Double = {200, 200, 200, 210, 200, 205, 105}
	Private ReadOnly DichteElement() As Double = {7980, 7980, 7900, 7850, 7800, 8890, 4500}
	' The C equations are held at this Reynolds number below it (the solver starts at a tiny flow and
	' needs a smooth Δp); the measuring range shows where they are valid.
	Private Const ReUntergrenze As Double = 4000

	Private Function Txt(ByVal n As Integer) As String
		Return My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + n))
	End Function

	Private Function Tabelle(ByVal t() As Double, ByVal i As Integer) As Double
		If i < 0 Or i > UBound(t) Then i = 0
		Return t(i)
	End Function

	Friend Function IstSonde() As Boolean
		Return dpelementPrimaerelementTyp > 1 And dpelementPrimaerelementTyp < 10
	End Function

	Private Function IstDuese() As Boolean
		Return dpelementPrimaerelementTyp = 13 Or dpelementPrimaerelementTyp = 14 Or dpelementPrimaerelementTyp = 16
	End Function

	''' <summary>Liquids: the user liquid, water and light fuel oil from the list, and every medium without a gas exponent.</summary>
	Friend Function IstGas() As Boolean
		If MediumOption4 Then Return False
		If MediumOption1 And (MediumMedium = 3 Or MediumMedium = 4) Then Return False
		Return CalcIsentropenkoeffizient > 1
	End Function

	''' <summary>Mass flow [kg/s] of a flow Q in flowdataQunit.</summary>
	Friend Function Massenstrom(ByVal Q As Double) As Double
		Select Case flowdataQunit
			Case 1 : Return Q * CalcNormdichte / 3600
			Case 2 : Return Q * CalcNormdichte / 60000
			Case 3 : Return Q * CalcDichte / 3600
			Case 4 : Return Q * CalcDichte / 60000
			Case 5 : Return Q / 3600
			Case 6 : Return Q / 3.6
			Case 7 : Return Q
		End Select
		Return 0
	End Function

	Public Sub BerechneInnendurchmesser()
		If vrgUseErrHandle Then On Error GoTo errHandler
		Dim dT As Double = flowdataTemperature - 20
		Dim aRohr As Double = Tabelle(AlphaRohr, dpelementMaterialRohrleitung)
		Dim aElem As Double = Tabelle(AlphaElement, dpelementMaterialPrimaerelement)
		Dim typ As Short = dpelementPrimaerelementTyp

		CalcInnendurchmesser = dpelementInnendurchmesserA * (1 + aRohr * dT)
		' the 19 mm bore of the integral orifice lies in the element body
		If typ = 1 Then CalcInnendurchmesser = dpelementInnendurchmesserA * (1 + aElem * dT)
		CalcInnendurchmesserB = dpelementInnendurchmesserB * (1 + aRohr * dT)
		If IstSonde() And dpelementRechteck = 1 Then
			CalcFlaeche = CalcInnendurchmesser * CalcInnendurchmesserB / 1000000.0
			CalcAequivalentDurchmesser = 2 * CalcInnendurchmesser * CalcInnendurchmesserB / (CalcInnendurchmesser + CalcInnendurchmesserB)
		Else
			CalcFlaeche = Math.PI / 4 * CalcInnendurchmesser ^ 2 / 1000000.0
			CalcAequivalentDurchmesser = CalcInnendurchmesser
		End If

		CalcOeffnungsdurchmesser = 0 : CalcBeta = 0 : CalcSondenbreite = 0 : CalcVersperrung = 0
		If IstSonde() Then
			If typ = 9 Then CalcSondenbreite = dpelementSondenbreite Else CalcSondenbreite = SondeB(typ - 2)
			If dpelementRechteck = 1 Then
				CalcVersperrung = CalcSondenbreite / CalcInnendurchmesserB
			Else
				CalcVersperrung = 4 * CalcSondenbreite / (Math.PI * CalcInnendurchmesser)
			End If
		Else
			CalcOeffnungsdurchmesser = dpelementOeffnungsdurchmesser * (1 + aElem * dT)
			CalcBeta = CalcOeffnungsdurchmesser / CalcInnendurchmesser
		End If

		' types without a probe beam need no counter bearing
		If typ < 2 Or typ > 8 Then
			CalcGegenlagerNotwendig = False
			CalcFrequenzWirbel = 0 : CalcEigenfrequenz = 0 : CalcEigenfrequenzGegenlager = 0 : CalcBiegespannung = 0
			CalcResonanz = False
			GegenlagerAnzeigen()
		End If
		Exit Sub
errHandler:
		Select Case fngErrHandler(cnmMod, "BerechneInnendurchmesser")
			Case cngRepeatCommand : Err.Clear() : Resume
			Case cngNextCommand : Resume Next
			Case cngExitProc : Err.Clear() : Exit Sub
		End Select
	End Sub

	''' <summary>Pressure loss coefficient and permanent loss of the probes (types 2..9).</summary>
	Public Sub BerechneZeta()
		If vrgUseErrHandle Then On Error GoTo errHandler
		CalcZeta = 0
		If CalcVersperrung >= 0.5 Then
			CalcZetaError = Txt(1233)
			Exit Sub
		End If
		CalcZeta = 1.2 * CalcVersperrung / (1 - CalcVersperrung) ^ 3
		Dim v As Double = 0
		If CalcDichte > 0 And CalcFlaeche > 0 Then v = Massenstrom(flowdataQausl) / (CalcDichte * CalcFlaeche)
		CalcDruckverlust = CalcZeta * CalcDichte * v ^ 2 / 2 / 1000
		Exit Sub
errHandler:
		Select Case fngErrHandler(cnmMod, "BerechneZeta")
			Case cngRepeatCommand : Err.Clear() : Resume
			Case cngNextCommand : Resume Next
			Case cngExitProc : Err.Clear() : Exit Sub
		End Select
	End Sub

	''' <summary>C of orifices (Reader-Harris/Gallagher with tap terms) and nozzles at Re_D.</summary>
	Private Function Durchflusskoeffizient(ByVal Re As Double) As Double
		Dim b As Double = CalcBeta
		Dim D As Double = CalcInnendurchmesser
		Dim L1, L2, A, M2, C As Double
		If Re < ReUntergrenze Then Re = ReUntergrenze
		Select Case dpelementPrimaerelementTyp
			Case 13 : Return 0.99 - 0.2262 * b ^ 4.1 - (0.00175 * b ^ 2 - 0.0033 * b ^ 4.15) * (1000000.0 / Re) ^ 1.15
			Case 14 : Return 0.9965 - 0.00653 * b ^ 0.5 * (1000000.0 / Re) ^ 0.5
			Case 16 : Return 0.9858 - 0.196 * b ^ 4.5
			Case 11 : L1 = 25.4 / D : L2 = 25.4 / D
			Case 12 : L1 = 1 : L2 = 0.47
		End Select
		A = (19000 * b / Re) ^ 0.8
		M2 = 2 * L2 / (1 - b)
		C = 0.5961 + 0.0261 * b ^ 2 - 0.216 * b ^ 8 + 0.000521 * (1000000.0 * b / Re) ^ 0.7 + (0.0188 + 0.0063 * A) * b ^ 3.5 * (1000000.0 / Re) ^ 0.3
		C = C + (0.043 + 0.08 * Math.Exp(-10 * L1) - 0.123 * Math.Exp(-7 * L1)) * (1 - 0.11 * A) * b ^ 4 / (1 - b ^ 4)
		C = C - 0.031 * (M2 - 0.8 * M2 ^ 1.1) * b ^ 1.3
		If D < 71.12 Then C = C + 0.011 * (0.75 - b) * (2.8 - D / 25.4)
		Return C
	End Function

	''' <summary>ε (orifices, nozzles) or Y (probes) at the differential pressure dp [kPa]; 1 for liquids.</summary>
	Private Function Expansionszahl(ByVal dp As Double) As Double
		If Not IstGas() Or flowdataDruck <= 0 Then Return 1
		Dim k As Double = CalcIsentropenkoeffizient
		Dim dpe As Double = dpelementEpsilonFaktor * dp
		Dim tau As Double = 1 - dpe / flowdataDruck
		If tau < 0.05 Then tau = 0.05
		If tau >= 1 - 0.000001 Then Return 1 ' below this the isentropic quotient only adds rounding noise
		Dim b4 As Double = CalcBeta ^ 4
		If IstSonde() Then Return 1 - 0.3 * (1 - tau) / k
		If IstDuese() Then
			Return Math.Sqrt(k * tau ^ (2 / k) / (k - 1) * (1 - b4) / (1 - b4 * tau ^ (2 / k)) * (1 - tau ^ ((k - 1) / k)) / (1 - tau))
		End If
		Return 1 - (0.351 + 0.256 * b4 + 0.93 * b4 ^ 2) * (1 - tau ^ (1 / k))
	End Function

	Private Function Reynolds(ByVal qm As Double) As Double
		Return qm * CalcAequivalentDurchmesser / 1000 / (CalcFlaeche * CalcViskositaet / 1000)
	End Function

	Private Function SondenK() As Double
		If dpelementPrimaerelementTyp = 9 Then Return dpelementDurchflusszahl * dpelementImproveIT
		Return SondeK0(dpelementPrimaerelementTyp - 2) * (1 - CalcVersperrung) * dpelementImproveIT
	End Function

	''' <summary>Δp [kPa] at the mass flow qm [kg/s]; leaves C/K, ε/Y, Re_D and the velocity of that flow.</summary>
	Friend Function DpBeiMassenstrom(ByVal qm As Double) As Double
		Dim dp, dpAlt, f As Double
		Dim i As Integer
		CalcMassenstrom = qm
		CalcGeschwindigkeit = qm / (CalcDichte * CalcFlaeche)
		CalcReynolds = Reynolds(qm)
		CalcEpsilon = 1
		If IstSonde() Then
			CalcC = SondenK()
			f = CalcC
		Else
			CalcC = Durchflusskoeffizient(CalcReynolds)
			f = CalcC / Math.Sqrt(1 - CalcBeta ^ 4) * Math.PI / 4 * (CalcOeffnungsdurchmesser / 1000) ^ 2
		End If
		' C depends on Re_D only, ε on Δp: fixed-point passes on ε
		For i = 1 To 100
			If IstSonde() Then
				dp = CalcDichte / 2 * (CalcGeschwindigkeit / (f * CalcEpsilon)) ^ 2 / 1000
			Else
				dp = (qm / (f * CalcEpsilon)) ^ 2 / (2 * CalcDichte) / 1000
			End If
			If Math.Abs(dp - dpAlt) <= 0.000000000000001 * dp Then Exit For
			dpAlt = dp
			CalcEpsilon = Expansionszahl(dp)
		Next i
		Return dp
	End Function

	''' <summary>Mass flow [kg/s] at which Δp reaches dp [kPa]; no globals changed.</summary>
	Friend Function MassenstromBeiDp(ByVal dp As Double) As Double
		Dim eps As Double = Expansionszahl(dp)
		Dim qm, C As Double
		Dim i As Integer
		If IstSonde() Then Return CalcDichte * CalcFlaeche * SondenK() * eps * Math.Sqrt(2 * dp * 1000 / CalcDichte)
		qm = 0.6 / Math.Sqrt(1 - CalcBeta ^ 4) * eps * Math.PI / 4 * (CalcOeffnungsdurchmesser / 1000) ^ 2 * Math.Sqrt(2 * dp * 1000 * CalcDichte)
		For i = 1 To 30
			C = Durchflusskoeffizient(Reynolds(qm))
			qm = C / Math.Sqrt(1 - CalcBeta ^ 4) * eps * Math.PI / 4 * (CalcOeffnungsdurchmesser / 1000) ^ 2 * Math.Sqrt(2 * dp * 1000 * CalcDichte)
		Next i
		Return qm
	End Function

	Public Sub BerechneDifferenzdruck()
		If vrgUseErrHandle Then On Error GoTo errHandler
		Dim typ As Short = dpelementPrimaerelementTyp
		Dim dpGroesst, Cb As Double
		CalcdpQausl = 0 : CalcdpQmax = 0 : CalcdpQnorm = 0 : CalcdpQmin = 0

		If CalcDichte <= 0 Or Massenstrom(1) <= 0 Or CalcFlaeche <= 0 Then
			CalcDifferenzdruckError = Txt(1236)
			Exit Sub
		End If
		If IstSonde() Then
			If typ = 9 And (dpelementDurchflusszahl <= 0 Or dpelementSondenbreite <= 0) Then
				CalcDifferenzdruckError = Txt(1235)
				Exit Sub
			End If
			If CalcVersperrung >= 0.5 Then
				CalcDifferenzdruckError = Txt(1233)
				Exit Sub
			End If
		ElseIf CalcBeta < 0.1 Or CalcBeta > 0.9 Then
			CalcDifferenzdruckError = Txt(1232)
			Exit Sub
		End If

		If flowdataCheck = 1 Then
			CalcdpQmax = DpBeiMassenstrom(Massenstrom(flowdataQmax))
			CalcdpQnorm = DpBeiMassenstrom(Massenstrom(flowdataQnorm))
			CalcdpQmin = DpBeiMassenstrom(Massenstrom(flowdataQmin))
		End If
		' the design flow last, so C, ε, Re and v shown belong to it
		CalcdpQausl = DpBeiMassenstrom(Massenstrom(flowdataQausl))

		dpGroesst = Math.Max(CalcdpQausl, CalcdpQmax)
		If IstGas() And dpGroesst > 0.35 * flowdataDruck Then
			CalcDifferenzdruckError = Txt(1234)
			Exit Sub
		End If
		If Not IstSonde() Then
			' ISO 5167: permanent loss of orifices, used for nozzles as well
			Cb = CalcC * CalcBeta ^ 2
			CalcDruckverlust = (Math.Sqrt(1 - CalcBeta ^ 4 * (1 - CalcC ^ 2)) - Cb) / (Math.Sqrt(1 - CalcBeta ^ 4 * (1 - CalcC ^ 2)) + Cb) * CalcdpQausl
			CalcZeta = 0
		End If
		Exit Sub
errHandler:
		Select Case fngErrHandler(cnmMod, "BerechneDifferenzdruck")
			Case cngRepeatCommand : Err.Clear() : Resume
			Case cngNextCommand : Resume Next
			Case cngExitProc : Err.Clear() : Exit Sub
		End Select
	End Sub

	Private Sub SondenQuerschnitt(ByRef b As Double, ByRef I As Double, ByRef mStrich As Double)
		Dim k As Integer = dpelementPrimaerelementTyp - 2
		Dim t As Double = SondeWand(k) / 1000
		b = SondeB(k) / 1000
		' probe tube of outer width b and wall t
		I = Math.PI / 64 * (b ^ 4 - (b - 2 * t) ^ 4)
		mStrich = Tabelle(DichteElement, dpelementMaterialPrimaerelement) * Math.PI / 4 * (b ^ 2 - (b - 2 * t) ^ 2)
	End Sub

	''' <summary>Vortex shedding and natural frequencies of the probe (types 2..8) at the largest flow given.</summary>
	Public Sub frequencycheck()
		If vrgUseErrHandle Then On Error GoTo errHandler
		If dpelementPrimaerelementTyp < 2 Or dpelementPrimaerelementTyp > 8 Then Exit Sub
		Dim b, I, m, L, EI, Q As Double
		SondenQuerschnitt(b, I, m)
		L = CalcInnendurchmesser / 1000
		EI = Tabelle(EModulElement, dpelementMaterialPrimaerelement) * 1000000000.0 * I
		Q = flowdataQausl
		If flowdataCheck = 1 And flowdataQmax > Q Then Q = flowdataQmax
		CalcFrequenzWirbel = 0.2 * Massenstrom(Q) / (CalcDichte * CalcFlaeche) / b
		CalcEigenfrequenz = 1.875 ^ 2 / (2 * Math.PI * L ^ 2) * Math.Sqrt(EI / m)
		CalcEigenfrequenzGegenlager = 4.73 ^ 2 / (2 * Math.PI * L ^ 2) * Math.Sqrt(EI / m)
		CalcResonanz = 0.8 * CalcEigenfrequenz <= CalcFrequenzWirbel
		Exit Sub
errHandler:
		Select Case fngErrHandler(cnmMod, "frequencycheck")
			Case cngRepeatCommand : Err.Clear() : Resume
			Case cngNextCommand : Resume Next
			Case cngExitProc : Err.Clear() : Exit Sub
		End Select
	End Sub

	''' <summary>Counter bearing needed on resonance risk, a span beyond the type's, or bending stress over 100 MPa.</summary>
	Public Sub Gegenlager()
		If vrgUseErrHandle Then On Error GoTo errHandler
		If dpelementPrimaerelementTyp < 2 Or dpelementPrimaerelementTyp > 8 Then Exit Sub
		Dim b, I, m, L, v, Q As Double
		frequencycheck() ' the solver calls Gegenlager alone
		SondenQuerschnitt(b, I, m)
		L = CalcInnendurchmesser / 1000
		Q = flowdataQausl
		If flowdataCheck = 1 And flowdataQmax > Q Then Q = flowdataQmax
		v = Massenstrom(Q) / (CalcDichte * CalcFlaeche)
		' drag 1.2·ρv²/2 per m² over the width b, cantilever of length L
		CalcBiegespannung = (1.2 * CalcDichte * v ^ 2 / 2 * b) * L ^ 2 / 2 / (I / (b / 2)) / 1000000.0
		CalcGegenlagerNotwendig = CalcResonanz Or CalcInnendurchmesser > SondeSpann(dpelementPrimaerelementTyp - 2) Or CalcBiegespannung > 100
		GegenlagerAnzeigen()
		Exit Sub
errHandler:
		Select Case fngErrHandler(cnmMod, "Gegenlager")
			Case cngRepeatCommand : Err.Clear() : Resume
			Case cngNextCommand : Resume Next
			Case cngExitProc : Err.Clear() : Exit Sub
		End Select
	End Sub

	''' <summary>Label62 on the main form: tag 1582 when a counter bearing is needed, 1581 when not.</summary>
	Private Sub GegenlagerAnzeigen()
		If frmMain.m_DefInstance Is Nothing Then Exit Sub
		With frmMain.m_DefInstance.Label62
			If CalcGegenlagerNotwendig Then .Tag = 1582 Else .Tag = 1581
			.Text = Txt(Val(.Tag))
		End With
	End Sub

	''' <summary>Measuring range in flowdataQunit: Qmax by Δp = 0.35·p (gases) or velocity 60/10 m/s,
	''' Qmin by Δp = 0.01 kPa or Re_D = 5000 (orifices, nozzles) / Re_b = 6000 (probes).</summary>
	Public Sub BerechneLimits()
		If vrgUseErrHandle Then On Error GoTo errHandler
		Dim qmMax, qmMin, qmRe, mu, Einheit As Double
		Einheit = Massenstrom(1)
		CalcQmaxGrenze = 0 : CalcQminGrenze = 0
		If Einheit <= 0 Or CalcDichte <= 0 Then Exit Sub
		mu = CalcViskositaet / 1000
		If IstGas() Then
			qmMax = Math.Min(60 * CalcDichte * CalcFlaeche, MassenstromBeiDp(0.35 * flowdataDruck))
		Else
			qmMax = 10 * CalcDichte * CalcFlaeche
		End If
		qmMin = MassenstromBeiDp(0.01)
		If IstSonde() Then
			qmRe = 6000 * mu * CalcFlaeche / (CalcSondenbreite / 1000)
		Else
			qmRe = 5000 * mu * CalcFlaeche / (CalcAequivalentDurchmesser / 1000)
		End If
		If qmRe > qmMin Then qmMin = qmRe
		CalcQmaxGrenze = qmMax / Einheit
		CalcQminGrenze = qmMin / Einheit
		Exit Sub
errHandler:
		Select Case fngErrHandler(cnmMod, "BerechneLimits")
			Case cngRepeatCommand : Err.Clear() : Resume
			Case cngNextCommand : Resume Next
			Case cngExitProc : Err.Clear() : Exit Sub
		End Select
	End Sub

	''' <summary>dpelementProductcode plus "-D" and D (or "AxB"), "-d" and d for orifices and nozzles, and "/GE"
	''' when a counter bearing is needed and the code lacks one.</summary>
	Public Sub GenerateProductcode()
		Dim inv As System.Globalization.CultureInfo = System.Globalization.CultureInfo.InvariantCulture
		' Only types 1 to 8 have a configuration page; for the others its boxes still hold an earlier type's code.
		If dpelementPrimaerelementTyp >= 1 And dpelementPrimaerelementTyp <= 8 Then CalcProductcode = dpelementProductcode Else CalcProductcode = ""
		CalcProductcode = CalcProductcode & "-D" & dpelementInnendurchmesserA.ToString("0.#", inv)
		If IstSonde() And dpelementRechteck = 1 Then CalcProductcode = CalcProductcode & "x" & dpelementInnendurchmesserB.ToString("0.#", inv)
		If Not IstSonde() Then CalcProductcode = CalcProductcode & "-d" & dpelementOeffnungsdurchmesser.ToString("0.00", inv)
		If CalcGegenlagerNotwendig And dpelementGegenlager = 0 Then CalcProductcode = CalcProductcode & "/GE"
	End Sub
End Module
