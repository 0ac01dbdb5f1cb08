Option Strict Off
Option Explicit On
''' <summary>
''' Medium properties for Calc! and the solver: operating and standard density, dynamic viscosity and
''' isentropic exponent, from the source ReadOberflaeche leaves in MediumOption1..5, with the operating
''' state flowdataDruck (kPa abs) / flowdataTemperature (°C) and the standard state
''' CalcNormDichtePressUsed (kPa) / CalcNormDichteTempUsed (°C).
''' CalcIsentropenkoeffizient is 1 exactly for liquids (no expansion); every accepted gas has more than 1.
''' </summary>
Module modCalcMedium

	Private Const cnmMod As String = "modCalcMedium"
	Private Const cnmR As Double = 8.314462 ' J/(mol K)
	Private Const cnmT0 As Double = 273.15 ' 0 °C in K

	'*******************************************************************************
	'* Combo1 list, index = MediumMedium (0 = nothing chosen):
	'*   1 nitrogen, 2 steam, 3 water, 4 light fuel oil, 5 oxygen, 6 hydrogen, 7 carbon dioxide,
	'*   8 air, 9 natural gas (methane)
	'* Gases: molar mass g/mol, critical temperature K, critical pressure bar, acentric factor,
	'* isentropic exponent, Sutherland pair (µ at 0 °C in mPa·s, S in K).
	'* Liquids (density at 20 °C > 0): expansion 1/K, µ at 20 °C in mPa·s and its temperature
	'* coefficient b in 1/K. Water (3) uses the Thiesen density and the Vogel viscosity instead.
	'*******************************************************************************
	Private ReadOnly tblMolmasse As Double() = {0, 28.0134, 18.0153, 18.0153, 0, 31.9988, 2.01588, 44.0095, 28.9647, 16.0425}
	Private ReadOnly tblTkrit As Double() = {0, 126.2, 647.1, 647.1, 0, 154.58, 33.19, 304.13, 132.5, 190.56}
	Private ReadOnly tblPkrit As Double() = {0, 33.98, 220.64, 220.64, 0, 50.43, 13.13, 73.77, 37.66, 45.99}
	Private ReadOnly tblOmega As Double() = {0, 0.037, 0.344, 0.344, 0, 0.022, -0.216, 0.224, 0.035, 0.011}
	Private ReadOnly tblKappa As Double() = {0, 1.4, 1.31, 1, 1, 1.4, 1.41, 1.29, 1.4, 1.31}
	Private ReadOnly tblMu As Double() = {0, 0.01663, 0.00817, 1.002, 3.4, 0.01919, 0.008411, 0.0137, 0.01716, 0.01026}
	Private ReadOnly tblMuKoeff As Double() = {0, 106.7, 1064, 0, 0.03, 139, 97, 222, 110.4, 164}
	Private ReadOnly tblDichte20 As Double() = {0, 0, 0, 998.2, 840, 0, 0, 0, 0, 0}
	Private ReadOnly tblAusdehnung As Double() = {0, 0, 0, 0, 0.00084, 0, 0, 0, 0, 0}

	''' <summary>The error text n in the current language.</summary>
	Private Function fnlText(ByVal n As Integer) As String
		Return My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + n))
	End Function

	''' <summary>True when MediumMedium names an entry of the Combo1 table.</summary>
	Private Function fnlListeOk() As Boolean
		Return MediumMedium >= 1 And MediumMedium < tblMolmasse.Length
	End Function

	''' <summary>
	''' True for a gas: list gases, the user gases (Option2, Option3) and, for the lookup, every entry
	''' of cmbMedium's gas group (the entries before "[liquids 20°C]", index 19).
	''' </summary>
	Private Function fnlIstGas() As Boolean
		If MediumOption1 Then Return fnlListeOk() AndAlso tblDichte20(MediumMedium) = 0
		If MediumOption2 Or MediumOption3 Then Return True
		If MediumOption5 Then Return DetermineMedium < 19
		Return False
	End Function

	''' <summary>Compressibility Z by the generalized virial correlation (p kPa, T K, pc bar).</summary>
	Private Function fnlRealgasfaktor(ByVal p As Double, ByVal T As Double, ByVal Tc As Double, ByVal pc As Double, ByVal omega As Double) As Double
		Dim Tr As Double = T / Tc
		Dim pr As Double = p / (pc * 100)
		Dim B0 As Double = 0.083 - 0.422 / Tr ^ 1.6
		Dim B1 As Double = 0.139 - 0.172 / Tr ^ 4.2
		Return 1 + (B0 + omega * B1) * pr / Tr
	End Function

	''' <summary>Density in kg/m³ of list gas m at p kPa and t °C: ρ = p·M/(Z·R·T).</summary>
	Private Function fnlGasDichte(ByVal m As Integer, ByVal p As Double, ByVal t As Double) As Double
		Dim T_K As Double = t + cnmT0
		Return p * tblMolmasse(m) / (fnlRealgasfaktor(p, T_K, tblTkrit(m), tblPkrit(m), tblOmega(m)) * cnmR * T_K)
	End Function

	''' <summary>Density in kg/m³ of list liquid m at t °C (water by Thiesen).</summary>
	Private Function fnlFluessigDichte(ByVal m As Integer, ByVal t As Double) As Double
		If m = 3 Then Return 1000 * (1 - (t + 288.9414) / (508929.2 * (t + 68.12963)) * (t - 3.9863) ^ 2)
		Return tblDichte20(m) / (1 + tblAusdehnung(m) * (t - 20))
	End Function

	''' <summary>
	''' Sets CalcDichte and CalcNormdichte (kg/m³), or CalcDichteError when a temperature is at or
	''' below absolute zero, a gas has no positive pressure, or the density comes out not positive.
	''' </summary>
	Public Sub BerechneDichte()
		Dim vrlGas As Boolean
		Dim Tc, Z, Zn As Double
		If vrgUseErrHandle Then On Error GoTo errHandler

		CalcDichteError = ""
		CalcDichte = 0
		CalcNormdichte = 0
		vrlGas = fnlIstGas()

		If flowdataTemperature <= -cnmT0 Or CalcNormDichteTempUsed <= -cnmT0 Then
			CalcDichteError = fnlText(1209)
		ElseIf vrlGas And Not MediumOption5 And (flowdataDruck <= 0 Or CalcNormDichtePressUsed <= 0) Then
			CalcDichteError = fnlText(1210)
		Else
			If MediumOption1 And fnlListeOk() Then
				If vrlGas Then
					CalcDichte = fnlGasDichte(MediumMedium, flowdataDruck, flowdataTemperature)
					CalcNormdichte = fnlGasDichte(MediumMedium, CalcNormDichtePressUsed, CalcNormDichteTempUsed)
				Else
					CalcDichte = fnlFluessigDichte(MediumMedium, flowdataTemperature)
					CalcNormdichte = fnlFluessigDichte(MediumMedium, CalcNormDichteTempUsed)
				End If
			ElseIf MediumOption2 Then
				' Zn = 1, Z as entered for the operating state
				CalcNormdichte = MediumNormdichte1
				CalcDichte = MediumNormdichte1 * (flowdataDruck / CalcNormDichtePressUsed) * ((CalcNormDichteTempUsed + cnmT0) / (flowdataTemperature + cnmT0)) / MediumKompressibilitaet
			ElseIf MediumOption3 Then
				' Z and Zn by the correlation with acentric factor 0. Critical temperature in °C; the
				' critical pressure in kPa abs, as the main window labels Text4 ("kPa", label99).
				Tc = MediumKritischeTemperatur + cnmT0
				Z = fnlRealgasfaktor(flowdataDruck, flowdataTemperature + cnmT0, Tc, MediumKritischerDruck / 100, 0)
				Zn = fnlRealgasfaktor(CalcNormDichtePressUsed, CalcNormDichteTempUsed + cnmT0, Tc, MediumKritischerDruck / 100, 0)
				CalcNormdichte = MediumNormdichte2
				CalcDichte = MediumNormdichte2 * (flowdataDruck / CalcNormDichtePressUsed) * ((CalcNormDichteTempUsed + cnmT0) / (flowdataTemperature + cnmT0)) * (Zn / Z)
			ElseIf MediumOption4 Then
				' the entered density holds at the operating state
				CalcDichte = MediumNormdichte1
				CalcNormdichte = MediumNormdichte1
			ElseIf MediumOption5 Then
				' the values of the last lookup (the solver does not look them up again)
				CalcDichte = vrgDensityResult
				CalcNormdichte = vrgBlankResult
			End If
			' NaN and infinity (Z <= 0, no Z entered, critical temperature below 0 K) fail here too.
			If Not (CalcDichte > 0 And CalcDichte < Double.PositiveInfinity) Or (Not MediumOption5 And Not (CalcNormdichte > 0 And CalcNormdichte < Double.PositiveInfinity)) Then
				CalcDichteError = fnlText(1211)
			End If
		End If

		On Error GoTo 0
		Exit Sub
errHandler:
		Select Case fngErrHandler(cnmMod, "BerechneDichte")
			Case cngRepeatCommand : Err.Clear() : Resume
			Case cngNextCommand : Resume Next : Err.Clear()
			Case cngExitProc : Err.Clear() : On Error GoTo 0 : Exit Sub
		End Select
		On Error GoTo 0
	End Sub

	''' <summary>
	''' Sets CalcViskositaet (mPa·s) at the operating temperature: list gases by Sutherland, water by
	''' Vogel, other list liquids by µ20·exp(−b·(T − 20)); user media as entered; the lookup's value or,
	''' without one, the assumed viscosity.
	''' </summary>
	Public Sub BerechneViskositaet()
		Dim m As Integer
		Dim T_K As Double
		If vrgUseErrHandle Then On Error GoTo errHandler

		If MediumOption1 And fnlListeOk() Then
			m = MediumMedium
			T_K = flowdataTemperature + cnmT0
			If m = 3 Then
				CalcViskositaet = 0.02414 * 10 ^ (247.8 / (T_K - 140))
			ElseIf fnlIstGas() Then
				CalcViskositaet = tblMu(m) * (T_K / cnmT0) ^ 1.5 * (cnmT0 + tblMuKoeff(m)) / (T_K + tblMuKoeff(m))
			Else
				CalcViskositaet = tblMu(m) * Math.Exp(-tblMuKoeff(m) * (flowdataTemperature - 20))
			End If
		ElseIf MediumOption2 Or MediumOption4 Then
			CalcViskositaet = MediumViskositaet1
		ElseIf MediumOption3 Then
			CalcViskositaet = MediumViskositaet2
		ElseIf MediumOption5 Then
			If vrgViscosityResult > 0 Then
				CalcViskositaet = vrgViscosityResult
			Else
				assumeviscosity()
			End If
		End If

		On Error GoTo 0
		Exit Sub
errHandler:
		Select Case fngErrHandler(cnmMod, "BerechneViskositaet")
			Case cngRepeatCommand : Err.Clear() : Resume
			Case cngNextCommand : Resume Next : Err.Clear()
			Case cngExitProc : Err.Clear() : On Error GoTo 0 : Exit Sub
		End Select
		On Error GoTo 0
	End Sub

	''' <summary>
	''' Sets CalcIsentropenkoeffizient: 1 for liquids; for gases the table value, the entered one
	''' (Option2, Option3) or 1.4 for the lookup's gas group. A gas with κ ≤ 1 sets
	''' CalcIsentropenkoeffizienterror.
	''' </summary>
	Public Sub BerechneIsentropenkoeffizient()
		If vrgUseErrHandle Then On Error GoTo errHandler

		CalcIsentropenkoeffizienterror = ""
		CalcIsentropenkoeffizient = 1
		If fnlIstGas() Then
			If MediumOption1 Then CalcIsentropenkoeffizient = tblKappa(MediumMedium)
			If MediumOption2 Then CalcIsentropenkoeffizient = MediumIsentropenkoeffizient1
			If MediumOption3 Then CalcIsentropenkoeffizient = MediumIsentropenkoeffizient2
			If MediumOption5 Then CalcIsentropenkoeffizient = 1.4
			If CalcIsentropenkoeffizient <= 1 Then
				CalcIsentropenkoeffizienterror = fnlText(1212)
			End If
		End If

		On Error GoTo 0
		Exit Sub
errHandler:
		Select Case fngErrHandler(cnmMod, "BerechneIsentropenkoeffizient")
			Case cngRepeatCommand : Err.Clear() : Resume
			Case cngNextCommand : Resume Next : Err.Clear()
			Case cngExitProc : Err.Clear() : On Error GoTo 0 : Exit Sub
		End Select
		On Error GoTo 0
	End Sub

	''' <summary>
	''' After a lookup that gave a density but no viscosity: 0.018 mPa·s for cmbMedium's gas group,
	''' 1.0 mPa·s for everything else.
	''' </summary>
	Public Sub assumeviscosity()
		If DetermineMedium < 19 Then
			CalcViskositaet = 0.018
		Else
			CalcViskositaet = 1
		End If
	End Sub
End Module
