' Handles the main form's table lookup and its calculation run. When Option6 is checked, a change
' in Combo4 sets dpelementInnendurchmesserA and dpelementWandstaerkeRohrleitung from a fixed table
' keyed by the Combo3 and Combo4 indexes, shows them in Text8 and Text9 and calls
' cmbConfField_SelectedIndexChanged. Command1 runs the steps in a fixed order over shared
' form-level variables: ReadOberflaeche, density, BerechneInnendurchmesser, BerechneZeta,
' BerechneIsentropenkoeffizient, viscosity, BerechneDifferenzdruck and the final checks. Most
' steps stop the run when their error string is set; the zeta error does not. Each handler sends
' errors to fngErrHandler only when vrgUseErrHandle is set.
Option Strict Off
Option Explicit On

Partial Public Class frmMain
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Declared WithEvents so the Handles clauses below can bind to Combo8 and other controls;
	''' Option19 selects the btnGetValues path in Command1_Click.
	''' </summary>
	Public WithEvents Option19 As System.Windows.Forms.RadioButton
	Public WithEvents Combo8 As System.Windows.Forms.ComboBox
	Public WithEvents Label41 As System.Windows.Forms.Label
	Public WithEvents Label42 As System.Windows.Forms.Label
	Public WithEvents Label43 As System.Windows.Forms.Label
	Public WithEvents txtCodeDisplay As System.Windows.Forms.TextBox
	Public WithEvents txtTypeInfo As System.Windows.Forms.TextBox
	
	''' <summary>
	''' Does nothing unless Option6 is checked. The Combo3 blocks use separate If statements rather
	''' than ElseIf, so at most one block matches. In every row, the first value plus twice the
	''' second stays constant: 13.6 + 2×1.8 = 13.2 + 2×2 = 17.2.
	''' </summary>
	Private Sub Combo4_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo4.SelectedIndexChanged
		
		' When vrgUseErrHandle is False, no handler is installed and any exception goes straight
		' to the caller.
		If vrgUseErrHandle Then On Error GoTo EH
		
		If Option6.Checked = True Then
			
			
			' Row 0 covers only Combo4 indexes 0–7. An index above 7, or -1 for no selection,
			' matches nothing, so the previous values stay and are shown again below.
			If Combo3.SelectedIndex = 0 Then
				If Combo4.SelectedIndex < 7 Then
					dpelementInnendurchmesserA = 13.6
					dpelementWandstaerkeRohrleitung = 1.8
				End If
				If Combo4.SelectedIndex = 7 Then
					dpelementInnendurchmesserA = 13.2
					dpelementWandstaerkeRohrleitung = 2
				End If
			End If
			
			If Combo3.SelectedIndex = 1 Then
				dpelementInnendurchmesserA = 17.2
				dpelementWandstaerkeRohrleitung = 2
			End If
			If Combo3.SelectedIndex = 2 Then
				dpelementInnendurchmesserA = 22.3
				dpelementWandstaerkeRohrleitung = 2.3
			End If
			If Combo3.SelectedIndex = 3 Then
				If Combo4.SelectedIndex < 7 Then
					dpelementInnendurchmesserA = 28.5
					dpelementWandstaerkeRohrleitung = 2.6
				End If
				If Combo4.SelectedIndex = 7 Then
					dpelementInnendurchmesserA = 27.9
					dpelementWandstaerkeRohrleitung = 2.9
				End If
			End If
			If Combo3.SelectedIndex = 4 Then
				If Combo4.SelectedIndex < 7 Then
					dpelementInnendurchmesserA = 37.2
					dpelementWandstaerkeRohrleitung = 2.6
				End If
				If Combo4.SelectedIndex = 7 Then
					dpelementInnendurchmesserA = 36.6
					dpelementWandstaerkeRohrleitung = 2.9
				End If
			End If
			If Combo3.SelectedIndex = 5 Then
				' From here on, the rows split Combo4 into more steps, and the lowest indexes
				' share one value pair.
				If Combo4.SelectedIndex < 6 Then
					dpelementInnendurchmesserA = 43.1
					dpelementWandstaerkeRohrleitung = 2.6
				End If
				If Combo4.SelectedIndex = 6 Then
					dpelementInnendurchmesserA = 42.5
					dpelementWandstaerkeRohrleitung = 2.9
				End If
				If Combo4.SelectedIndex = 7 Then
					dpelementInnendurchmesserA = 41.1
					dpelementWandstaerkeRohrleitung = 3.6
				End If
			End If
			If Combo3.SelectedIndex = 6 Then
				
				If Combo4.SelectedIndex < 6 Then
					dpelementInnendurchmesserA = 54.5
					dpelementWandstaerkeRohrleitung = 2.9
				End If
				If Combo4.SelectedIndex = 6 Then
					dpelementInnendurchmesserA = 53.9
					dpelementWandstaerkeRohrleitung = 3.2
				End If
				If Combo4.SelectedIndex = 7 Then
					dpelementInnendurchmesserA = 52.3
					dpelementWandstaerkeRohrleitung = 4
				End If
			End If
			If Combo3.SelectedIndex = 7 Then
				
				If Combo4.SelectedIndex < 5 Then
					dpelementInnendurchmesserA = 70.3
					dpelementWandstaerkeRohrleitung = 2.9
				End If
				If Combo4.SelectedIndex = 5 Then
					dpelementInnendurchmesserA = 69.7
					dpelementWandstaerkeRohrleitung = 3.2
				End If
				If Combo4.SelectedIndex = 6 Then
					dpelementInnendurchmesserA = 68.9
					dpelementWandstaerkeRohrleitung = 3.6
				End If
				If Combo4.SelectedIndex = 7 Then
					dpelementInnendurchmesserA = 66.1
					dpelementWandstaerkeRohrleitung = 5
				End If
			End If
			If Combo3.SelectedIndex = 8 Then
				
				If Combo4.SelectedIndex < 5 Then
					dpelementInnendurchmesserA = 82.5
					dpelementWandstaerkeRohrleitung = 3.2
				End If
				If Combo4.SelectedIndex = 5 Then
					dpelementInnendurchmesserA = 81.7
					dpelementWandstaerkeRohrleitung = 3.6
				End If
				If Combo4.SelectedIndex = 6 Then
					dpelementInnendurchmesserA = 80.9
					dpelementWandstaerkeRohrleitung = 4
				End If
				If Combo4.SelectedIndex = 7 Then
					dpelementInnendurchmesserA = 76.3
					dpelementWandstaerkeRohrleitung = 6.3
				End If
			End If
			If Combo3.SelectedIndex = 9 Then
				
				If Combo4.SelectedIndex < 5 Then
					dpelementInnendurchmesserA = 107.1
					dpelementWandstaerkeRohrleitung = 3.6
				End If
				If Combo4.SelectedIndex = 5 Then
					dpelementInnendurchmesserA = 106.3
					dpelementWandstaerkeRohrleitung = 4
				End If
				If Combo4.SelectedIndex = 6 Then
					dpelementInnendurchmesserA = 104.3
					dpelementWandstaerkeRohrleitung = 5
				End If
				If Combo4.SelectedIndex = 7 Then
					dpelementInnendurchmesserA = 98.3
					dpelementWandstaerkeRohrleitung = 8
				End If
			End If
			If Combo3.SelectedIndex = 10 Then
				
				If Combo4.SelectedIndex < 5 Then
					dpelementInnendurchmesserA = 131.7
					dpelementWandstaerkeRohrleitung = 4
				End If
				If Combo4.SelectedIndex = 5 Then
					dpelementInnendurchmesserA = 130.7
					dpelementWandstaerkeRohrleitung = 4.5
				End If
				If Combo4.SelectedIndex = 6 Then
					dpelementInnendurchmesserA = 127.1
					dpelementWandstaerkeRohrleitung = 6.3
				End If
				If Combo4.SelectedIndex = 7 Then
					dpelementInnendurchmesserA = 119.7
					dpelementWandstaerkeRohrleitung = 10
				End If
			End If
			If Combo3.SelectedIndex = 11 Then
				
				If Combo4.SelectedIndex < 5 Then
					dpelementInnendurchmesserA = 159.3
					dpelementWandstaerkeRohrleitung = 4.5
				End If
				If Combo4.SelectedIndex = 5 Then
					dpelementInnendurchmesserA = 157.1
					dpelementWandstaerkeRohrleitung = 5.6
				End If
				If Combo4.SelectedIndex = 6 Then
					dpelementInnendurchmesserA = 154.1
					dpelementWandstaerkeRohrleitung = 7.1
				End If
				If Combo4.SelectedIndex = 7 Then
					dpelementInnendurchmesserA = 143.3
					dpelementWandstaerkeRohrleitung = 12.5
				End If
			End If
			If Combo3.SelectedIndex = 12 Then
				
				' Indexes 3 and 4 give the same pair here, and likewise in rows 13 and 14.
				If Combo4.SelectedIndex < 3 Then
					dpelementInnendurchmesserA = 207.3
					dpelementWandstaerkeRohrleitung = 5.9
				End If
				If Combo4.SelectedIndex = 3 Then
					dpelementInnendurchmesserA = 206.5
					dpelementWandstaerkeRohrleitung = 6.3
				End If
				If Combo4.SelectedIndex = 4 Then
					dpelementInnendurchmesserA = 206.5
					dpelementWandstaerkeRohrleitung = 6.3
				End If
				If Combo4.SelectedIndex = 5 Then
					dpelementInnendurchmesserA = 204.9
					dpelementWandstaerkeRohrleitung = 7.1
				End If
				If Combo4.SelectedIndex = 6 Then
					dpelementInnendurchmesserA = 199.1
					dpelementWandstaerkeRohrleitung = 10
				End If
				If Combo4.SelectedIndex = 7 Then
					dpelementInnendurchmesserA = 187.1
					dpelementWandstaerkeRohrleitung = 16
				End If
			End If
			If Combo3.SelectedIndex = 13 Then
				
				If Combo4.SelectedIndex < 3 Then
					dpelementInnendurchmesserA = 260.4
					dpelementWandstaerkeRohrleitung = 6.3
				End If
				If Combo4.SelectedIndex = 3 Then
					dpelementInnendurchmesserA = 258.8
					dpelementWandstaerkeRohrleitung = 7.1
				End If
				If Combo4.SelectedIndex = 4 Then
					dpelementInnendurchmesserA = 258.8
					dpelementWandstaerkeRohrleitung = 7.1
				End If
				If Combo4.SelectedIndex = 5 Then
					dpelementInnendurchmesserA = 255.4
					dpelementWandstaerkeRohrleitung = 8.8
				End If
				If Combo4.SelectedIndex = 6 Then
					dpelementInnendurchmesserA = 248
					dpelementWandstaerkeRohrleitung = 12.5
				End If
				If Combo4.SelectedIndex = 7 Then
					dpelementInnendurchmesserA = 233
					dpelementWandstaerkeRohrleitung = 20
				End If
			End If
			If Combo3.SelectedIndex = 14 Then
				
				If Combo4.SelectedIndex < 3 Then
					dpelementInnendurchmesserA = 309.7
					dpelementWandstaerkeRohrleitung = 7.1
				End If
				If Combo4.SelectedIndex = 3 Then
					dpelementInnendurchmesserA = 307.9
					dpelementWandstaerkeRohrleitung = 8
				End If
				If Combo4.SelectedIndex = 4 Then
					dpelementInnendurchmesserA = 307.9
					dpelementWandstaerkeRohrleitung = 8
				End If
				If Combo4.SelectedIndex = 5 Then
					dpelementInnendurchmesserA = 301.9
					dpelementWandstaerkeRohrleitung = 11
				End If
				If Combo4.SelectedIndex = 6 Then
					dpelementInnendurchmesserA = 295.5
					dpelementWandstaerkeRohrleitung = 14.2
				End If
				If Combo4.SelectedIndex = 7 Then
					dpelementInnendurchmesserA = 279.5
					dpelementWandstaerkeRohrleitung = 22.2
				End If
			End If
			If Combo3.SelectedIndex = 15 Then
				
				If Combo4.SelectedIndex < 2 Then
					dpelementInnendurchmesserA = 341.4
					dpelementWandstaerkeRohrleitung = 7.1
				End If
				If Combo4.SelectedIndex = 2 Then
					dpelementInnendurchmesserA = 339.6
					dpelementWandstaerkeRohrleitung = 8
				End If
				If Combo4.SelectedIndex = 3 Then
					dpelementInnendurchmesserA = 339.6
					dpelementWandstaerkeRohrleitung = 8
				End If
				If Combo4.SelectedIndex = 4 Then
					dpelementInnendurchmesserA = 338
					dpelementWandstaerkeRohrleitung = 8.8
				End If
				If Combo4.SelectedIndex = 5 Then
					dpelementInnendurchmesserA = 330.6
					dpelementWandstaerkeRohrleitung = 12.5
				End If
				If Combo4.SelectedIndex = 6 Then
					dpelementInnendurchmesserA = 323.6
					dpelementWandstaerkeRohrleitung = 16
				End If
				' Setting SelectedIndex in code raises SelectedIndexChanged again, so this handler
				' re-enters with index 6 (341.4 − 2×… → 323.6 and 16). The outer call then
				' finishes with those same values.
				If Combo4.SelectedIndex = 7 Then
					MsgBox("keine Normmaße vorhanden, no standard values availabel")
					Combo4.SelectedIndex = 6
				End If
			End If
			If Combo3.SelectedIndex = 16 Then
				
				If Combo4.SelectedIndex < 2 Then
					dpelementInnendurchmesserA = 392.2
					dpelementWandstaerkeRohrleitung = 7.1
				End If
				If Combo4.SelectedIndex = 2 Then
					dpelementInnendurchmesserA = 390.4
					dpelementWandstaerkeRohrleitung = 8
				End If
				If Combo4.SelectedIndex = 3 Then
					dpelementInnendurchmesserA = 388.8
					dpelementWandstaerkeRohrleitung = 8.8
				End If
				If Combo4.SelectedIndex = 4 Then
					dpelementInnendurchmesserA = 384.4
					dpelementWandstaerkeRohrleitung = 11
				End If
				If Combo4.SelectedIndex = 5 Then
					dpelementInnendurchmesserA = 378
					dpelementWandstaerkeRohrleitung = 14.2
				End If
				' Rows 16 to 22 clamp every index above their last table entry. For example, index
				' 7 in row 16 shows the message and re-enters with 5, giving 378 and 14.2.
				If Combo4.SelectedIndex > 5 Then
					MsgBox("keine Normmaße vorhanden, no standard values availabel")
					Combo4.SelectedIndex = 5
				End If
			End If
			If Combo3.SelectedIndex = 17 Then
				
				If Combo4.SelectedIndex < 2 Then
					dpelementInnendurchmesserA = 493.8
					dpelementWandstaerkeRohrleitung = 7.1
				End If
				If Combo4.SelectedIndex = 2 Then
					dpelementInnendurchmesserA = 492
					dpelementWandstaerkeRohrleitung = 8
				End If
				If Combo4.SelectedIndex = 3 Then
					dpelementInnendurchmesserA = 488
					dpelementWandstaerkeRohrleitung = 10
				End If
				If Combo4.SelectedIndex = 4 Then
					dpelementInnendurchmesserA = 479.6
					dpelementWandstaerkeRohrleitung = 14.2
				End If
				If Combo4.SelectedIndex > 4 Then
					MsgBox("keine Normmaße vorhanden, no standard values available")
					Combo4.SelectedIndex = 4
				End If
			End If
			If Combo3.SelectedIndex = 18 Then
				
				If Combo4.SelectedIndex < 2 Then
					dpelementInnendurchmesserA = 595.8
					dpelementWandstaerkeRohrleitung = 7.1
				End If
				If Combo4.SelectedIndex = 2 Then
					dpelementInnendurchmesserA = 592.4
					dpelementWandstaerkeRohrleitung = 8.8
				End If
				If Combo4.SelectedIndex = 3 Then
					dpelementInnendurchmesserA = 588
					dpelementWandstaerkeRohrleitung = 11
				End If
				If Combo4.SelectedIndex > 3 Then
					MsgBox("keine Normmaße vorhanden, no standard values available")
					Combo4.SelectedIndex = 3
				End If
			End If
			If Combo3.SelectedIndex = 19 Then
				
				If Combo4.SelectedIndex = 0 Then
					dpelementInnendurchmesserA = 696.8
					dpelementWandstaerkeRohrleitung = 7.1
				End If
				If Combo4.SelectedIndex = 1 Then
					dpelementInnendurchmesserA = 695
					dpelementWandstaerkeRohrleitung = 8
				End If
				If Combo4.SelectedIndex = 2 Then
					dpelementInnendurchmesserA = 693.4
					dpelementWandstaerkeRohrleitung = 8.8
				End If
				If Combo4.SelectedIndex = 3 Then
					dpelementInnendurchmesserA = 686
					dpelementWandstaerkeRohrleitung = 12.5
				End If
				If Combo4.SelectedIndex > 3 Then
					MsgBox("keine Normmaße vorhanden, no standard values available")
					Combo4.SelectedIndex = 3
				End If
			End If
			If Combo3.SelectedIndex = 20 Then
				
				If Combo4.SelectedIndex = 0 Then
					dpelementInnendurchmesserA = 798.8
					dpelementWandstaerkeRohrleitung = 7.1
				End If
				If Combo4.SelectedIndex = 1 Then
					dpelementInnendurchmesserA = 797
					dpelementWandstaerkeRohrleitung = 8
				End If
				If Combo4.SelectedIndex = 2 Then
					dpelementInnendurchmesserA = 793
					dpelementWandstaerkeRohrleitung = 10
				End If
				If Combo4.SelectedIndex = 3 Then
					dpelementInnendurchmesserA = 784.6
					dpelementWandstaerkeRohrleitung = 14.2
				End If
				If Combo4.SelectedIndex > 3 Then
					MsgBox("keine Normmaße vorhanden, no standard values available")
					Combo4.SelectedIndex = 3
				End If
			End If
			If Combo3.SelectedIndex = 21 Then
				
				If Combo4.SelectedIndex = 0 Then
					dpelementInnendurchmesserA = 899.8
					dpelementWandstaerkeRohrleitung = 7.1
				End If
				' Indexes 1 and 2 give the same pair here and in row 22.
				If Combo4.SelectedIndex = 1 Then
					dpelementInnendurchmesserA = 894
					dpelementWandstaerkeRohrleitung = 10
				End If
				If Combo4.SelectedIndex = 2 Then
					dpelementInnendurchmesserA = 894
					dpelementWandstaerkeRohrleitung = 10
				End If
				If Combo4.SelectedIndex = 3 Then
					dpelementInnendurchmesserA = 882
					dpelementWandstaerkeRohrleitung = 16
				End If
				If Combo4.SelectedIndex > 3 Then
					MsgBox("keine Normmaße vorhanden, no standard values available")
					Combo4.SelectedIndex = 3
				End If
			End If
			If Combo3.SelectedIndex = 22 Then
				
				If Combo4.SelectedIndex = 0 Then
					dpelementInnendurchmesserA = 1001.8
					dpelementWandstaerkeRohrleitung = 7.1
				End If
				If Combo4.SelectedIndex = 1 Then
					dpelementInnendurchmesserA = 996
					dpelementWandstaerkeRohrleitung = 10
				End If
				If Combo4.SelectedIndex = 2 Then
					dpelementInnendurchmesserA = 996
					dpelementWandstaerkeRohrleitung = 10
				End If
				If Combo4.SelectedIndex = 3 Then
					dpelementInnendurchmesserA = 981
					dpelementWandstaerkeRohrleitung = 17.5
				End If
				If Combo4.SelectedIndex > 3 Then
					MsgBox("keine Normmaße vorhanden, no standard values available")
					Combo4.SelectedIndex = 3
				End If
			End If
			
			' Str writes a leading space for positive numbers and always uses '.' as the decimal
			' point, so 13.6 appears as " 13.6" whatever the locale.
			Text8.Text = Str(dpelementInnendurchmesserA)
			Text9.Text = Str(dpelementWandstaerkeRohrleitung)
			
			' Runs after the Text8/Text9 update so the called handler sees the new values. A
			' re-entered clamping call reaches this line too, so it can run twice for one user
			' change.
			cmbConfField_SelectedIndexChanged(0)
			
		End If
		
		On Error GoTo 0
		Exit Sub
EH: 
		' The value from fngErrHandler decides how to go on: cngNextCommand resumes after the failing
		' statement, cngExitProc leaves the sub.
		Select Case fngErrHandler(cnmMod, "Combo4_SelectedIndexChanged")
			' cngRepeatCommand re-executes the failing statement. If that statement fails every
			' time, control keeps returning to this handler.
			Case cngRepeatCommand
				Err.Clear()
				Resume
			Case cngNextCommand
				Resume Next
				Err.Clear()
			Case cngExitProc
				Err.Clear()
				On Error GoTo 0
				Exit Sub
		End Select
		' A return value that matches none of the three cases falls through to End Sub.
		On Error GoTo 0
		
	End Sub
	
	''' <summary>
	''' Mirrors the Combo8 text into three labels, so all three always show the current selection.
	''' </summary>
	Private Sub Combo8_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo8.SelectedIndexChanged
		
		If vrgUseErrHandle Then On Error GoTo EH
		
		Label41.Text = Combo8.Text
		Label42.Text = Combo8.Text
		Label43.Text = Combo8.Text
		On Error GoTo 0
		Exit Sub
EH: 
		Select Case fngErrHandler(cnmMod, "Combo8_SelectedIndexChanged")
			Case cngRepeatCommand
				Err.Clear()
				Resume
			Case cngNextCommand
				Resume Next
				Err.Clear()
			Case cngExitProc
				Err.Clear()
				On Error GoTo 0
				Exit Sub
		End Select
		On Error GoTo 0
		
	End Sub
	
	''' <summary>
	''' Runs one full calculation. All steps read and write form-level variables, so their order
	''' matters: each step needs the values set by the steps before it.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		
		If vrgUseErrHandle Then On Error GoTo EH
		
		' Counts the clicks on Command1; the value is kept in ChangeOberfläche.
		ChangeOberfläche = ChangeOberfläche + 1
		
		' An empty UserName opens frmOptions as a modal dialog, so the run waits until the user
		' closes it.
		If UserName = "" Then
			frmOptions.ShowDialog()
		End If
		
		' Sets the process working directory to the executable's folder, so relative paths used
		' later in this run resolve there.
		ChDir(My.Application.Info.DirectoryPath)
		
		checkelvivel()
		
		' Joins the type text and the code text with no separator. For example, "AB" and "12" give
		' "AB12".
		dpelementProductcode = txtTypeInfo.Text & txtCodeDisplay.Text
		
		' The error strings are cleared before any step runs, so each check below reacts only to
		' this run's messages.
		ReadOberflaecheError = ""
		
		CalcDichteError = ""
		CalcZetaError = ""
		CalcIsentropenkoeffizienterror = ""
		CalcDifferenzdruckError = ""
		
		' macht die eingestellten Werte wieder klar
		
		ReadOberflaeche()
		
		If CheckString <> UserRegistrierung Then
			' & binds more loosely than +, so the key is "str" followed by the sum. With
			' vrgLangOffset 0 it is "str1600"; the offset selects the language's block of strings.
			MsgBox(My.Resources.ResourceManager.GetString("str" & vrgLangOffset + 1600))
		End If
		
		
		' For types above 8 without a matching registration, MediumMedium is forced to 8 and the
		' run carries on.
		If CheckString <> UserRegistrierung And dpelementPrimaerelementTyp > 8 Then
			MsgBox(My.Resources.ResourceManager.GetString("str" & vrgLangOffset + 1601))
			MediumMedium = 8
		End If
		
		' If the inputs could not be read, the run ends before any calculation, after showing the
		' message through fehlerfile and frmFehlerfile.
		If ReadOberflaecheError <> "" Then
			fehlerfile = ReadOberflaecheError
			frmFehlerfile.Show()
			Exit Sub
		End If
		
		
		' Throwaway sender and args, only so btnGetValues_Click can be called directly like an
		' event.
		Dim objSender As System.Object = New System.Object
		Dim objArgs As System.EventArgs = New System.EventArgs
		
		If Option19.Checked Then
			
			' Switches SSTab1 to its first tab before the lookup runs.
			SSTab1.SelectedIndex = 0
			
			Call btnGetValues_Click(objSender, objArgs)
			btnGetValues.BackColor = vrmBackColor
			
			' Of the lookup errors, only the exact viscosity text lets the run go on. It keeps the
			' looked-up densities and calls assumeviscosity. Any other message ends the run.
			If vrgDetermineError = True Then
				fehlerfile = CalcDetermineError
				frmFehlerfile.Show()
				If fehlerfile = "Error getting viscosity! Assume viscosity." Then
					CalcDichte = vrgDensityResult
					CalcNormdichte = vrgBlankResult
					assumeviscosity()
				Else
					Exit Sub
				End If
			Else
				CalcDichte = vrgDensityResult
				CalcNormdichte = vrgBlankResult
			End If
			
		Else
			
			' Without Option19, density is computed locally, and a density error ends the run.
			BerechneDichte()
			
			If CalcDichteError <> "" Then
				fehlerfile = CalcDichteError
				frmFehlerfile.Show()
				Exit Sub
			End If
		End If
		
		' Type 1 uses a fixed 19 and dpelementRechteck 0. These are set before
		' BerechneInnendurchmesser so that call sees them.
		If dpelementPrimaerelementTyp = 1 Then
			dpelementInnendurchmesserA = 19
			dpelementRechteck = 0
		End If
		BerechneInnendurchmesser()
		' Zeta runs only for types 2 to 9. Its error is shown with a warning suffix but does not
		' stop the run, so results are still produced.
		If dpelementPrimaerelementTyp > 1 And dpelementPrimaerelementTyp < 10 Then
			BerechneZeta()
		End If
		
		If CalcZetaError <> "" Then
			fehlerfile = CalcZetaError & ". Es ist mit Berechnungsfehlern zu rechnen"
			frmFehlerfile.Show()
		End If
		
		' This error ends the run, which also skips the viscosity and differential-pressure steps.
		BerechneIsentropenkoeffizient()
		
		If CalcIsentropenkoeffizienterror <> "" Then
			fehlerfile = CalcIsentropenkoeffizienterror
			frmFehlerfile.Show()
			Exit Sub
		End If
		
		' The lookup's own message of this run decides, not fehlerfile, which a later step or an
		' earlier run may have set; changing that text in one place but not the other makes this
		' path use vrgViscosityResult instead of computing viscosity.
		If Option19.Checked = True And CalcDetermineError <> "Error getting viscosity! Assume viscosity." Then
			CalcViskositaet = vrgViscosityResult
		Else
			BerechneViskositaet()
		End If
		BerechneDifferenzdruck()
		
		' Stops before the final checks, so frmResult is not shown with a failed
		' differential-pressure result.
		If CalcDifferenzdruckError <> "" Then
			fehlerfile = CalcDifferenzdruckError
			frmFehlerfile.Show()
			Exit Sub
		End If
		
		' aufgrund Änderung bei dmt-Berechnung, "frequencycheck" und "Gegenlager" in die if-then-Anweisung verschoben
		If dpelementPrimaerelementTyp > 1 And dpelementPrimaerelementTyp < 9 Then
			frequencycheck()
			Gegenlager()
		End If
		' BerechneLimits and GenerateProductcode run for every type that gets this far. frmResult
		' is then shown without blocking, and it can appear together with a zeta error window.
		BerechneLimits()
		GenerateProductcode()
		
		frmResult.Show()
		
		On Error GoTo 0
		Exit Sub
EH: 
		Select Case fngErrHandler(cnmMod, "Command1_Click")
			Case cngRepeatCommand
				Err.Clear()
				Resume
			Case cngNextCommand
				Resume Next
				Err.Clear()
			Case cngExitProc
				Err.Clear()
				On Error GoTo 0
				Exit Sub
		End Select
		On Error GoTo 0
		
	End Sub
	
	''' <summary>
	''' Calls SaveIni and checkelvivel before Close. It has no error handler, so an exception in
	''' either call stops the form from closing.
	''' </summary>
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		
		SaveIni()
		checkelvivel()
		
		Close()
		
	End Sub
End Class
