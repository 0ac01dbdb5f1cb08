Option Strict Off
Option Explicit On
''' <summary>
''' The result of Calc!: captions from the Tags (LoadResstrings), values from the Calc globals. Rows that
''' do not belong to the element type are hidden and the rest move up.
''' </summary>
Friend Class frmResult
	Inherits System.Windows.Forms.Form

	''' <summary>Command1_Click calls Show on every Calc!, also while the window is open: refill it each time.</summary>
	Public Shadows Sub Show()
		' Captions are reloaded on every Show, so a language change takes effect; Anzeigen then
		' writes the values and lays out the rows before the window appears.
		Call LoadResstrings(Me)
		Anzeigen()
		MyBase.Show()
		Me.Activate()
	End Sub

	Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
		Me.Close()
	End Sub

	Private Function Txt(ByVal n As Integer) As String
		' Resource names are "str" plus the language offset plus n: with offset 0, Txt(1360) reads
		' "str1360".
		Return My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + n))
	End Function

	Private Function Zahl(ByVal x As Double, Optional ByVal fmt As String = "0.000") As String
		Return Format(x, fmt)
	End Function

	''' <summary>Δp [kPa] in the display unit of Combo10, with the unit's name.</summary>
	Private Function Dp(ByVal x As Double) As String
		' Multiplier from kPa to each entry of the unit list, indexed by flowdatadpunit; an index
		' outside 0..5 falls back to the first one, so 2.5 kPa shows as "25.000" with Txt(1360).
		Dim f() As Double = {10, 1000, 1, 0.01, 101.97162, 4.014631}
		Dim i As Integer = flowdatadpunit
		If i < 0 Or i > 5 Then i = 0
		Return Zahl(x * f(i)) & " " & Txt(1360 + i)
	End Function

	Friend Sub Anzeigen()
		Dim typ As Short = dpelementPrimaerelementTyp
		Dim sonde As Boolean = IstSonde()
		' Types 2..8 are the probes whose frequencies and counter bearing are calculated; type 9
		' counts as a probe but not here.
		Dim balken As Boolean = typ > 1 And typ < 9
		Dim qEinheit As String = Txt(1180 + flowdataQunit)
		Dim p As Double = flowdataDruck
		Dim name As String = ""
		Dim i, y As Integer

		' When several options are set, the later line wins; Option2 and Option4 share the first
		' user name.
		If MediumOption1 Then name = Txt(1069 + MediumMedium)
		If MediumOption2 Or MediumOption4 Then name = MediumMediumsname1
		If MediumOption3 Then name = MediumMediumsname2
		If MediumOption5 Then name = MediumMediumsNameDetermine
		' flowdataDruck is kPa; it is converted into the chosen unit, and unit 0 or any unlisted
		' one leaves it unchanged, e.g. 250 kPa with unit 1 shows as 2.5.
		Select Case flowdatapunit
			Case 1 : p = p / 100
			Case 2 : p = p * 1000
			Case 3 : p = p * 10
			Case 4 : p = p / 6.89476
		End Select
		Dim pEinheit As Integer = flowdatapunit
		' Only the unit caption is clamped; the value above was already left unconverted for an
		' unknown unit.
		If pEinheit < 0 Or pEinheit > 4 Then pEinheit = 0

		lblVal0.Text = AdressNotesProjekt
		lblVal1.Text = AdressNotesTAG
		lblVal2.Text = name
		lblVal3.Text = Zahl(p, "0.###") & " " & Txt(1340 + pEinheit) & ", " & Zahl(flowdataTemperature, "0.##") & " °C"
		lblVal4.Text = Zahl(CalcNormDichtePressUsed, "0.###") & " kPa, " & Zahl(CalcNormDichteTempUsed, "0.##") & " °C"
		lblVal5.Text = Zahl(CalcDichte, "0.0000") & " kg/m³"
		lblVal6.Text = Zahl(CalcNormdichte, "0.0000") & " kg/m³"
		lblVal7.Text = Zahl(CalcViskositaet, "0.00000") & " mPa·s"
		lblVal8.Text = Zahl(CalcIsentropenkoeffizient)
		lblVal9.Text = Txt(1085 + typ)
		' Types from 15 take their names from a second block: 15 reads Txt(1583), 16 reads
		' Txt(1584).
		If typ > 14 Then lblVal9.Text = Txt(1583 + typ - 15)
		lblVal10.Text = Zahl(CalcInnendurchmesser, "0.00") & " mm"
		If sonde And dpelementRechteck = 1 Then lblVal10.Text = lblVal10.Text & " x " & Zahl(CalcInnendurchmesserB, "0.00") & " mm"
		lblVal11.Text = Zahl(CalcOeffnungsdurchmesser, "0.000") & " mm"
		lblVal12.Text = Zahl(CalcC, "0.0000")
		lblVal13.Text = Zahl(CalcSondenbreite, "0.0") & " mm"
		lblVal14.Text = Zahl(CalcBeta, "0.0000")
		lblVal15.Text = Zahl(CalcVersperrung, "0.0000")
		' The same CalcC fills two rows, because row 12 is shown only for probes (K) and row 16
		' only for the other types (C).
		lblVal16.Text = Zahl(CalcC, "0.0000")
		lblVal17.Text = Zahl(CalcEpsilon, "0.0000")
		lblVal18.Text = Zahl(CalcReynolds, "0")
		lblVal19.Text = Zahl(CalcGeschwindigkeit, "0.00") & " m/s"
		lblVal20.Text = Zahl(flowdataQausl, "0.###") & " " & qEinheit
		lblVal21.Text = Dp(CalcdpQausl)
		lblVal22.Text = Zahl(flowdataQmax, "0.###") & " " & qEinheit & ": " & Dp(CalcdpQmax)
		lblVal23.Text = Zahl(flowdataQnorm, "0.###") & " " & qEinheit & ": " & Dp(CalcdpQnorm)
		lblVal24.Text = Zahl(flowdataQmin, "0.###") & " " & qEinheit & ": " & Dp(CalcdpQmin)
		lblVal25.Text = Dp(CalcDruckverlust)
		lblVal26.Text = Zahl(CalcFrequenzWirbel, "0.0") & " Hz"
		lblVal27.Text = Zahl(CalcEigenfrequenz, "0.0") & " Hz"
		lblVal28.Text = Zahl(CalcEigenfrequenzGegenlager, "0.0") & " Hz"
		lblVal29.Text = Zahl(CalcBiegespannung, "0.0") & " MPa"
		If CalcGegenlagerNotwendig Then lblVal30.Text = Txt(1582) Else lblVal30.Text = Txt(1581)
		' A resonance risk is appended to whichever counter bearing text was chosen.
		If CalcResonanz Then lblVal30.Text = lblVal30.Text & " (" & Txt(1277) & ")"
		lblVal31.Text = Zahl(CalcQminGrenze, "0.###") & " ... " & Zahl(CalcQmaxGrenze, "0.###") & " " & qEinheit
		lblVal32.Text = CalcProductcode

		' rows by type: d, β and C for orifices and nozzles; K, b and blockage for probes;
		' Δp at three flows with Check1; frequencies and counter bearing for types 2..8
		Dim zeige() As Boolean = {True, True, True, True, True, True, True, True, IstGas(), True, True, Not sonde, sonde, sonde, Not sonde, sonde, _
			Not sonde, True, True, True, True, True, flowdataCheck = 1, flowdataCheck = 1, flowdataCheck = 1, True, balken, balken, balken, balken, balken, True, True}
		' Entry i of zeige governs the pair lblCap i and lblVal i; visible rows are stacked 18
		' pixels apart from y = 8, hidden ones leave no gap.
		y = 8
		For i = 0 To UBound(zeige)
			Dim cap As Control = Me.Controls("lblCap" & i)
			Dim wert As Control = Me.Controls("lblVal" & i)
			cap.Visible = zeige(i)
			wert.Visible = zeige(i)
			If zeige(i) Then
				cap.Top = y
				wert.Top = y
				y = y + 18
			End If
		Next i
		' With all 33 rows visible, y ends at 8 + 33·18 = 602, so the button sits at 610 and the
		' client height becomes 643.
		cmdClose.Top = y + 8
		Me.ClientSize = New System.Drawing.Size(Me.ClientSize.Width, y + 41)
	End Sub
End Class
