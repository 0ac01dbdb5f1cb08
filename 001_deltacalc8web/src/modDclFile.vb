Option Strict Off
Option Explicit On
''' <summary>
''' The calculation files (.dc8, .dc7 and the older .dc5) in VB's sequential file format: the
''' medium, element, flow data and address globals that WriteOberflaeche shows, then (not in .dc5)
''' the configuration block vrgLoadConfig: element type, number of rows, and per row the selected
''' entry and the value typed in.
''' </summary>
Module modDclFile

	Private Const cnmMod As String = "modDclFile"

	''' <summary>
	''' Writes the globals (read from the form by ReadOberflaeche before) and the rows of the
	''' configuration page to sFile.
	''' </summary>
	Public Sub SaveDcl()
		Dim vrlFileHandle As Short
		Dim n As Short

		If vrgUseErrHandle Then On Error GoTo Err_Handler
		sublReadConfigPage()
		vrlFileHandle = CShort(FreeFile())
		FileOpen(vrlFileHandle, sFile, OpenMode.Output)
		WriteLine(vrlFileHandle, MediumOption1, MediumOption2, MediumOption3, MediumOption4, MediumOption5, MediumMedium, DetermineMedium)
		WriteLine(vrlFileHandle, MediumNormdichte1, MediumNormdichte2, MediumKompressibilitaet, MediumViskositaet1, MediumViskositaet2, MediumKritischeTemperatur, MediumKritischerDruck, MediumIsentropenkoeffizient1, MediumIsentropenkoeffizient2)
		WriteLine(vrlFileHandle, fnclEncode(MediumMediumsname1), fnclEncode(MediumMediumsname2), CalcNormDichtePressUsed, CalcNormDichteTempUsed)
		WriteLine(vrlFileHandle, dpelementPrimaerelementTyp, dpelementInnendurchmesserA, dpelementInnendurchmesserB, dpelementWandstaerkeRohrleitung, dpelementOeffnungsdurchmesser, dpelementDurchflusszahl, dpelementSondenbreite, dpelementImproveIT, dpelementRechteck, dpelementGegenlager, CalcGegenlagerNotwendig)
		WriteLine(vrlFileHandle, dpelementEpsilon100, dpelementEpsilon66, dpelementRohrDN, dpelementRohrPN, dpelementMaterialRohrleitung, dpelementMaterialPrimaerelement, dpelementDpAnschluesse, dpelementIntegriertePTAufnahme, dpelementEinbauform)
		WriteLine(vrlFileHandle, dpelementOption1, dpelementOption2, dpelementOption3, dpelementOption4, dpelementOption5, dpelementOption6, dpelementOption7, dpelementOption8, dpelementOption9, dpelementOption10)
		WriteLine(vrlFileHandle, flowdataDruck, flowdataTemperature, flowdataDp, flowdataQausl, flowdataQmax, flowdataQnorm, flowdataQmin, flowdataQunit, flowdatapunit, flowdatadpunit, flowdatatunit, flowdataCheck, flowdataSolver, flowdataOption1, flowdataOption2)
		WriteLine(vrlFileHandle, fnclEncode(AdressNotesBemerkungen), fnclEncode(AdressNotesFirma1), fnclEncode(AdressNotesFirma2), fnclEncode(AdressNotesName), fnclEncode(AdressNotesstrasse), fnclEncode(AdressNotesPLZOrt), fnclEncode(AdressNotesTelFax))
		WriteLine(vrlFileHandle, fnclEncode(AdressNotesProjekt), fnclEncode(AdressNotesAuftragsnummer), fnclEncode(AdressNotesTAG), fnclEncode(AdressNotesseriennummer), fnclEncode(AdressNotesZeugnisse), fnclEncode(AdressNotesDatum))
		' Configuration block, the part a .dc5 file lacks
		WriteLine(vrlFileHandle, vrgLoadConfig.SensorType, vrgLoadConfig.NumOfCombos)
		For n = 0 To vrgLoadConfig.NumOfCombos - 1
			WriteLine(vrlFileHandle, vrgLoadConfig.ComboSelect(n), vrgLoadConfig.EditValue(n))
		Next n
		FileClose(vrlFileHandle)
		ChangeOberfläche = 0
		Exit Sub

Err_Handler:
		Select Case fngErrHandler(cnmMod, "SaveDcl")
			Case cngRepeatCommand
				Err.Clear() : Resume
			Case cngNextCommand
				Resume Next
			Case cngExitProc
				Err.Clear() : FileClose(vrlFileHandle) : Exit Sub
		End Select
	End Sub

	''' <summary>
	''' Reads sFile back into the globals. LoadFileType 7 (.dc7, .dc8) reads the configuration block
	''' too; 5 (.dc5) has none, so the element type is taken from the file and the rows keep their
	''' defaults.
	''' </summary>
	Public Sub LoadDcl()
		Dim vrlFileHandle As Short
		Dim n As Short

		If vrgUseErrHandle Then On Error GoTo Err_Handler
		vrgLoadConfig.Initialize()
		vrgLoadConfig.NumOfCombos = 0
		vrlFileHandle = CShort(FreeFile())
		FileOpen(vrlFileHandle, sFile, OpenMode.Input)
		Input(vrlFileHandle, MediumOption1) : Input(vrlFileHandle, MediumOption2) : Input(vrlFileHandle, MediumOption3)
		Input(vrlFileHandle, MediumOption4) : Input(vrlFileHandle, MediumOption5) : Input(vrlFileHandle, MediumMedium)
		Input(vrlFileHandle, DetermineMedium)
		Input(vrlFileHandle, MediumNormdichte1) : Input(vrlFileHandle, MediumNormdichte2) : Input(vrlFileHandle, MediumKompressibilitaet)
		Input(vrlFileHandle, MediumViskositaet1) : Input(vrlFileHandle, MediumViskositaet2) : Input(vrlFileHandle, MediumKritischeTemperatur)
		Input(vrlFileHandle, MediumKritischerDruck) : Input(vrlFileHandle, MediumIsentropenkoeffizient1) : Input(vrlFileHandle, MediumIsentropenkoeffizient2)
		MediumMediumsname1 = fnclReadString(vrlFileHandle) : MediumMediumsname2 = fnclReadString(vrlFileHandle)
		Input(vrlFileHandle, CalcNormDichtePressUsed) : Input(vrlFileHandle, CalcNormDichteTempUsed)
		Input(vrlFileHandle, dpelementPrimaerelementTyp) : Input(vrlFileHandle, dpelementInnendurchmesserA) : Input(vrlFileHandle, dpelementInnendurchmesserB)
		Input(vrlFileHandle, dpelementWandstaerkeRohrleitung) : Input(vrlFileHandle, dpelementOeffnungsdurchmesser) : Input(vrlFileHandle, dpelementDurchflusszahl)
		Input(vrlFileHandle, dpelementSondenbreite) : Input(vrlFileHandle, dpelementImproveIT) : Input(vrlFileHandle, dpelementRechteck)
		Input(vrlFileHandle, dpelementGegenlager) : Input(vrlFileHandle, CalcGegenlagerNotwendig)
		Input(vrlFileHandle, dpelementEpsilon100) : Input(vrlFileHandle, dpelementEpsilon66) : Input(vrlFileHandle, dpelementRohrDN)
		Input(vrlFileHandle, dpelementRohrPN) : Input(vrlFileHandle, dpelementMaterialRohrleitung) : Input(vrlFileHandle, dpelementMaterialPrimaerelement)
		Input(vrlFileHandle, dpelementDpAnschluesse) : Input(vrlFileHandle, dpelementIntegriertePTAufnahme) : Input(vrlFileHandle, dpelementEinbauform)
		Input(vrlFileHandle, dpelementOption1) : Input(vrlFileHandle, dpelementOption2) : Input(vrlFileHandle, dpelementOption3)
		Input(vrlFileHandle, dpelementOption4) : Input(vrlFileHandle, dpelementOption5) : Input(vrlFileHandle, dpelementOption6)
		Input(vrlFileHandle, dpelementOption7) : Input(vrlFileHandle, dpelementOption8) : Input(vrlFileHandle, dpelementOption9)
		Input(vrlFileHandle, dpelementOption10)
		Input(vrlFileHandle, flowdataDruck) : Input(vrlFileHandle, flowdataTemperature) : Input(vrlFileHandle, flowdataDp)
		Input(vrlFileHandle, flowdataQausl) : Input(vrlFileHandle, flowdataQmax) : Input(vrlFileHandle, flowdataQnorm)
		Input(vrlFileHandle, flowdataQmin) : Input(vrlFileHandle, flowdataQunit) : Input(vrlFileHandle, flowdatapunit)
		Input(vrlFileHandle, flowdatadpunit) : Input(vrlFileHandle, flowdatatunit) : Input(vrlFileHandle, flowdataCheck)
		Input(vrlFileHandle, flowdataSolver) : Input(vrlFileHandle, flowdataOption1) : Input(vrlFileHandle, flowdataOption2)
		AdressNotesBemerkungen = fnclReadString(vrlFileHandle) : AdressNotesFirma1 = fnclReadString(vrlFileHandle)
		AdressNotesFirma2 = fnclReadString(vrlFileHandle) : AdressNotesName = fnclReadString(vrlFileHandle)
		AdressNotesstrasse = fnclReadString(vrlFileHandle) : AdressNotesPLZOrt = fnclReadString(vrlFileHandle)
		AdressNotesTelFax = fnclReadString(vrlFileHandle) : AdressNotesProjekt = fnclReadString(vrlFileHandle)
		AdressNotesAuftragsnummer = fnclReadString(vrlFileHandle) : AdressNotesTAG = fnclReadString(vrlFileHandle)
		AdressNotesseriennummer = fnclReadString(vrlFileHandle) : AdressNotesZeugnisse = fnclReadString(vrlFileHandle)
		AdressNotesDatum = fnclReadString(vrlFileHandle)
		If LoadFileType = 5 Then
			vrgLoadConfig.SensorType = dpelementPrimaerelementTyp
		Else
			Input(vrlFileHandle, vrgLoadConfig.SensorType)
			Input(vrlFileHandle, vrgLoadConfig.NumOfCombos)
			For n = 0 To vrgLoadConfig.NumOfCombos - 1
				Input(vrlFileHandle, vrgLoadConfig.ComboSelect(n))
				Input(vrlFileHandle, vrgLoadConfig.EditValue(n))
			Next n
		End If
		FileClose(vrlFileHandle)
		ChangeOberfläche = 0
		Exit Sub

Err_Handler:
		Select Case fngErrHandler(cnmMod, "LoadDcl")
			Case cngRepeatCommand
				Err.Clear() : Resume
			Case cngNextCommand
				Resume Next
			Case cngExitProc
				Err.Clear() : FileClose(vrlFileHandle) : Exit Sub
		End Select
	End Sub

	''' <summary>
	''' Fills vrgLoadConfig from the configuration page: the element type (Combo2 index) and, while
	''' the page holds rows (types 1 to 8), each row's selected entry and value.
	''' </summary>
	Private Sub sublReadConfigPage()
		Dim n As Short

		vrgLoadConfig.Initialize()
		With frmMain.DefInstance
			vrgLoadConfig.SensorType = CShort(.Combo2.SelectedIndex)
			vrgLoadConfig.NumOfCombos = 0
			If .Combo2.SelectedIndex > 0 And .Combo2.SelectedIndex < 9 And vrgNumOfCombos >= 0 Then
				vrgLoadConfig.NumOfCombos = vrgNumOfCombos + 1
			End If
		End With
		For n = 0 To vrgLoadConfig.NumOfCombos - 1
			vrgLoadConfig.ComboSelect(n) = CShort(cmbConfField(n).SelectedIndex)
			vrgLoadConfig.EditValue(n) = Val(Replace(txtValueEntry(n).Text, ",", "."))
		Next n
	End Sub

	''' <summary>
	''' Input cannot read a quotation mark inside a string, so SaveDcl writes it as %22 (and % as
	''' %25); fnclReadString turns them back.
	''' </summary>
	Private Function fnclEncode(ByVal vrlText As String) As String
		' Replace gives Nothing for an empty text, which WriteLine would not write as ""
		If vrlText = "" Then Return ""
		Return Replace(Replace(vrlText, "%", "%25"), Chr(34), "%22")
	End Function

	Private Function fnclReadString(ByVal vrlFileHandle As Short) As String
		Dim vrlText As String = ""
		Input(vrlFileHandle, vrlText)
		If vrlText = "" Then Return ""
		Return Replace(Replace(vrlText, "%22", Chr(34)), "%25", "%")
	End Function

End Module
