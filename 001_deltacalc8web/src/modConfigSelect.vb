' Loads one sensor's configuration table from an Access database through DAO and turns each of its
' configuration columns into a dropdown on the main form. The codes, texts and edit rules for each
' dropdown are kept in vrgItems. fncgChangeConfigSensor opens the data with
' fncgConnectToConfigData and then calls fncgFillConfigCombos. That routine clears the slots,
' opens one dropdown per column with subgAddComboBox, and reads records in ID order through
' subgMoveFirst and subgMoveNext, which move the shared vrgConfTB and track the current ID in
' vrgRecPos. Typed numbers are filtered by fncgInputHandleAndCheck and fncgNumericInputHandle and
' checked against the field's limits by fncgCheckLimits, while the language offset is kept in a
' small file beside the program.
Option Explicit On
Module modConfigSelect
	
	Private Const cnmMod As String = "modConfigSelect" 'Module name for errorhandling
	
	''' <summary>
	''' One entry per dropdown slot, filled by fncgFillConfigCombos. Dropdown entry i maps to
	''' ItemCode(i) and ItemDesc(i), with index 0 being the topic line and its empty code, so at
	''' most 50 options fit. The Edit fields, Mandatory, DrawingField, Prefix, Suffix and LabelResID
	''' come from the ConfigHelp row found by sublGetHelpInfo.
	''' </summary>
	Public Structure typItemData
		<VBFixedArray(50)> Dim ItemCode() As String
		<VBFixedArray(50)> Dim ItemDesc() As String
		Dim ItemTopic As String
		Dim ItemEdit As Boolean
		Dim ItemEditText As String
		Dim ItemComboEditText As String
		Dim EditValueLow As Double
		Dim EditValueHigh As Double
		Dim EditNEGS As Short
		Dim EditDECS As Short
		Dim EditType As String
		Dim EditFactor As Double
		Dim Prefix As String
		Dim Suffix As String
		Dim Mandatory As Boolean
		Dim DrawingField As Boolean
		Dim LabelResID As Short
		
		''' <summary>
		''' The arrays of a new structure are Nothing, so this must run before ItemCode or ItemDesc
		''' is indexed; ReDim(50) gives indices 0 to 50 and drops any earlier contents.
		''' </summary>
		Public Sub Initialize()
			ReDim ItemCode(50)
			ReDim ItemDesc(50)
		End Sub
	End Structure
	Public Structure typFileLoad
		Dim SensorType As Short
		Dim NumOfCombos As Short
		<VBFixedArray(50)> Dim ComboSelect() As Short
		<VBFixedArray(50)> Dim EditValue() As Double
		
		Public Sub Initialize()
			ReDim ComboSelect(50)
			ReDim EditValue(50)
		End Sub
	End Structure
	
	Public Const cngConfPriceDataFile As String = "deltadata5.mdb"
	Public Const cngConfigName As String = "-CONFIG-"
	
	''' <summary>
	''' Pixel spacing of one dropdown row, used to size the scroll range in fncgFillConfigCombos.
	''' </summary>
	Public Const cngComboDistance As Short = 27
	
	Public Const cngTextType As String = "Text"
	Public Const cngValueType As String = "Value"
	Public Const cngHelpTableName As String = "ConfigHelp"
	Public Const cngNumericString As String = "1234567890"
	
	''' <summary>
	''' Modes read by fncgCheckLimits through vrgInpCheckType: with cngNoInpCheck nothing is
	''' reported or changed, cngInpInfoCheck shows a message and colors the box, and
	''' cngInpCorrectCheck also replaces the value by the limit it broke.
	''' </summary>
	Public Const cngNoInpCheck As Short = 0
	Public Const cngInpInfoCheck As Short = 1
	Public Const cngInpCorrectCheck As Short = 2
	Public Const cngUsedColor As Integer = &H8080FF
	Public Const cngAvailColor As Integer = &HFF80
	
	Public Const cngValueEdit As String = "Value"
	Public Const cngConstantDisplay As String = "Constant"
	Public Const cngCombiAddDisplay As String = "CombiAdd"
	Public Const cngCombiMultiDisplay As String = "CombiMulti"
	
	Public Const cngPDFLocation As String = "\Drawings\PDF\"
	Public Const cngJPGLocation As String = "\Drawings\JPG\"
	Public Const cngLangFile As String = "\Lang.set"
	''' <summary>
	''' Offsets added to resource string numbers; fncgCheckLimits asks for "str" &amp; (offset +
	''' 1829), which gives "str11829" with English and "str1829" with German.
	''' </summary>
	Public Const cngEngLanguage As Short = 10000
	Public Const cngGerLanguage As Short = 0
	
	Public Const cngCodeSep As String = " "
	
	''' <summary>
	''' The index into vrgItems equals the slot index of the matching dropdown in cmbConfField.
	''' </summary>
	Public vrgItems(50) As typItemData
	Public vrgLoadConfig As typFileLoad
	Public vrgConfPriceDataFile As String
	Public vrgConfDB As DAO.Database
	Public vrgConfTB As DAO.Recordset
	Public vrgHelpTB As DAO.Recordset 'ConfigHelp table With additional info to Constant table
	
	Public vrgNumOfCombos As Short = -1 ' Slot of the last dropdown shown; -1 while none is.
	''' <summary>
	''' Slot being filled while fncgFillConfigCombos runs; after a complete fill it holds the number
	''' of dropdowns.
	''' </summary>
	Public vrgActualCombo As Short
	''' <summary>
	''' Set by subgAddComboBox to the slot it just opened and reset to 0 by subgUnloadAllCombos.
	''' </summary>
	Public vrgCombosVisible As Short
	' Nothing else sets these two: the value boxes use their field's decimals, sign and limits, and an
	' out-of-range value is reported and replaced by the limit.
	Public vrgCheckLimits As Short = 1
	''' <summary>
	''' Index into vrgItems whose limits apply to the value box being edited, or -1 when limits are
	''' off; set by fncgInputHandleAndCheck.
	''' </summary>
	Public vrgLimitIndex As Short
	Public vrgInpCheckType As Short = cngInpCorrectCheck
	Public vrgSensorType As String
	Public vrgPDFFile As String
	Public vrgJPGFile As String
	Public vrgFileSys As New Scripting.FileSystemObject
	Public vrgLanguageDesc As String
	Public vrgLangOffset As Integer
	''' <summary>
	''' True while fncgFillConfigCombos or subgChangeLanguage rebuild the form; each sets it back to
	''' False when it reaches its normal end.
	''' </summary>
	Public vrgInit As Boolean
	''' <summary>
	''' ID value of the record that subgMoveFirst or subgMoveNext last moved to; subgMoveNext
	''' searches upward from it.
	''' </summary>
	Public vrgRecPos As Short
	
	''' <summary>
	''' The three control arrays share slot numbers: slot k holds one dropdown, its value box and
	''' its info label, and the loops here address slots 0 to 29.
	''' </summary>
	Public cmbConfField() As ComboBox
	Public txtValueEntry() As TextBox
	Public lblEntryInfo() As Label
	
	Public Function fncgChangeConfigSensor(ByRef vrlSensorType As String, ByRef vrlLanguage As String) As Boolean
        Dim [myBase] As String

        ' The handler is installed only when vrgUseErrHandle is set; otherwise an error goes
        ' straight to the caller.
        If vrgUseErrHandle Then On Error GoTo Err_Handler
        ' The database name here is used only for the messages below; fncgConnectToConfigData
        ' makes the same choice for the file it actually opens.
        If UserMSCode = 0 Then
            [myBase] = cngConfPriceDataFile
        Else
            [myBase] = "deltadata5_yef.mdb"
        End If
        Dim vrlResult As Boolean
        Dim vrlMsg As String
        vrlResult = fncgConnectToConfigData(vrlSensorType, vrlLanguage)
        If vrlResult = False Then
            ' Error message for connection error
            vrlMsg = "Could not connect to DB " & [myBase] & "!"
            MsgBox(vrlMsg, MsgBoxStyle.Critical)
            fncgChangeConfigSensor = False
            Exit Function
        End If
        ' Shows the sensor type before filling; fncgFillConfigCombos can overwrite it with the
        ' text in column 1 of the third record.
        frmMain.DefInstance.txtTypeInfo.Text = vrgSensorType
        vrlResult = fncgFillConfigCombos(vrlLanguage)
        If vrlResult = False Then
            ' Error message for filling error
            vrlMsg = "Error while filling Combo Boxes " & [myBase] & "!"
            MsgBox(vrlMsg, MsgBoxStyle.Critical)
            fncgChangeConfigSensor = False
            Exit Function
        End If
        fncgChangeConfigSensor = True
        Exit Function

Err_Handler:
        ' fngErrHandler chooses whether to run the failed statement again, go on with the next
        ' one, or leave. On leaving, the function returns its default False, which the caller
        ' treats as failure. Every routine in the module follows this pattern.
        Select Case fngErrHandler(cnmMod, "fncgChangeConfigSensor")
            Case cngRepeatCommand
                Err.Clear() : Resume
            Case cngNextCommand
                Resume Next
                Err.Clear()
            Case cngExitProc
                Err.Clear() : Exit Function
        End Select
        Exit Function
    End Function
	
	Public Function fncgConnectToConfigData(ByRef vrlSensorType As String, ByRef vrlLanguage As String) As Boolean
		' This function connects to the configuration data table
        Dim [myBase] As String
        If vrgUseErrHandle Then On Error GoTo Err_Handler

        If UserMSCode = 0 Then
            [myBase] = cngConfPriceDataFile
        Else
            [myBase] = "deltadata5_yef.mdb"
        End If

        Dim vrlTable As String
        ' The path is the program directory, with a trailing backslash ensured, followed by the
        ' database name.
        vrgConfPriceDataFile = fncgCheckBackSlash(My.Application.Info.DirectoryPath) & [myBase]    ' Sensor-setup file
        ' The table name joins the sensor type, the "-CONFIG-" marker and the language; a sensor
        ' "ABC" with language "EN" opens table "ABC-CONFIG-EN".
        vrlTable = vrlSensorType & cngConfigName & vrlLanguage
        ' The database and both recordsets stay open in module fields for the other routines, and
        ' nothing in this module closes them.
        vrgConfDB = DAODBEngine_definst.OpenDatabase(vrgConfPriceDataFile)
        vrgConfTB = vrgConfDB.OpenRecordset(vrlTable)
        vrgHelpTB = vrgConfDB.OpenRecordset(cngHelpTableName)
        fncgConnectToConfigData = True
        Exit Function

Err_Handler:
        Select Case fngErrHandler(cnmMod, "fncgConnectToConfigData")
            Case cngRepeatCommand
                Err.Clear() : Resume
            Case cngNextCommand
                Resume Next
                Err.Clear()
            Case cngExitProc
                Err.Clear() : Exit Function
        End Select
        Exit Function
    End Function
	
	Public Function fncgFillConfigCombos(ByRef vrlLanguage As String) As Boolean
		
        Dim vrlFieldName As String
        Dim vrlField As Short
        Dim vrlItem As Short
        Dim vrlItemLimit As Short

        If vrgUseErrHandle Then On Error GoTo Err_Handler
        vrgInit = True
        ' Hides every slot and resets vrgNumOfCombos to -1, so subgAddComboBox starts again at
        ' slot 0 and each vrgItems index matches its slot.
        subgUnloadAllCombos()
        Dim vrlConfTemp As DAO.Recordset
        ' vrlConfTemp refers to the same recordset as vrgConfTB, so its Fields read whatever
        ' record subgMoveFirst and subgMoveNext have moved to.
        vrlConfTemp = vrgConfTB
        vrgActualCombo = 0
        ' Records are taken in ascending ID order. The third one holds the type info in column 1
        ' and a description in the second-to-last column.
        subgMoveFirst()
        subgMoveNext()
        subgMoveNext()
        'First line is Sensor type selection and info
        If Not IsDBNull(vrlConfTemp.Fields(1).Value) And vrlConfTemp.Fields(1).Value IsNot Nothing Then
            frmMain.DefInstance.txtTypeInfo.Text = CStr(vrlConfTemp.Fields(1).Value)
        End If
        If Not IsDBNull(vrlConfTemp.Fields(vrlConfTemp.Fields.Count - 2).Value) AndAlso vrlConfTemp.Fields(vrlConfTemp.Fields.Count - 2).Value <> "" Then frmMain.DefInstance.txtTypeDesc.Text = CStr(vrlConfTemp.Fields(vrlConfTemp.Fields.Count - 2).Value)
        ' Columns 2 to Count - 3 are configuration fields, one dropdown each; with 10 columns that
        ' is columns 2 to 7, giving six dropdowns.
        vrlItemLimit = (vrlConfTemp.Fields.Count - 3)
        For vrlField = 2 To vrlItemLimit
            subgAddComboBox()
            vrgActualCombo = vrgActualCombo + 1
        Next 

        ' WinForms lets the value reach only Maximum - LargeChange + 1, so the scroll range is 27
        ' pixels for each dropdown beyond eight. With 12 dropdowns and LargeChange 10, Maximum is
        ' 117 and the bar scrolls up to 108.
        frmMain.DefInstance.VScrollBar1.Maximum = cngComboDistance * (vrgActualCombo - 8) + frmMain.DefInstance.VScrollBar1.LargeChange - 1
        ' Get the setup data for the sensortype from the databse
        vrlConfTemp = Nothing
        vrlConfTemp = vrgConfTB
        ' Second pass over the same columns. vrgActualCombo restarts at 0 so that it names the
        ' slot opened for each column in the first pass.
        vrgActualCombo = 0
        vrlItemLimit = (vrlConfTemp.Fields.Count - 3)
        For vrlField = 2 To vrlItemLimit
            ' Each field starts from a cleared item whose code and text arrays exist.
            vrgItems(vrgActualCombo) = New typItemData
            vrgItems(vrgActualCombo).Initialize()
            vrlFieldName = ""
            ' Goes back to ID 1 and then one step on, because the second record holds each
            ' column's topic name.
            subgMoveFirst()
            subgMoveNext()
            If Not IsDBNull(vrlConfTemp.Fields(vrlField).Value) And vrlConfTemp.Fields(vrlField).Value IsNot Nothing Then vrlFieldName = vrlFieldName & vrlConfTemp.Fields(vrlField).Value
            ' The third record holds a key into ConfigHelp. A non-empty key marks the field
            ' editable before sublGetHelpInfo copies its rules, and the help row's EditField can
            ' clear that flag again.
            subgMoveNext()
            If Not IsDBNull(vrlConfTemp.Fields(vrlField).Value) And vrlConfTemp.Fields(vrlField).Value IsNot Nothing Then
                'USe actual combo as index because of the subroutine that wrote this stuff
                vrgItems(vrgActualCombo).ItemEdit = True
                sublGetHelpInfo(CStr(vrlConfTemp.Fields(vrlField).Value), vrgActualCombo)
            End If
            ' The topic becomes entry 0 of the dropdown, paired with the empty ItemCode(0), so
            ' selecting it yields no code.
            cmbConfField(vrgActualCombo).Items.Add(vrlFieldName)
            frmMain.DefInstance.ToolTip1.SetToolTip(cmbConfField(vrgActualCombo), vrlFieldName)
            vrgItems(vrgActualCombo).ItemTopic = vrlFieldName
            vrgItems(vrgActualCombo).ItemCode(0) = ""
            ' From the fourth record on, every record is an option row.
            subgMoveNext()
            vrlItem = 1
            ' subgMoveNext lands on EOF once no larger ID exists, which ends this loop. Each
            ' option row with a value in this column adds one entry.
            Do
                'If Not isNull then add the Items
                If Not IsDBNull(vrlConfTemp.Fields(vrlField).Value) And vrlConfTemp.Fields(vrlField).Value IsNot Nothing Then
                    ' An option without a text is left out, so the codes stay in line with the entries.
                    If Not IsDBNull(vrlConfTemp.Fields(vrlConfTemp.Fields.Count - 2).Value) Then
                        cmbConfField(vrgActualCombo).Items.Add(vrlConfTemp.Fields((vrlConfTemp.Fields.Count - 2)).Value)
                        ' vrlItem equals the new entry's index in the dropdown, because entry 0 is
                        ' the topic and each added option raises both by one. Indices above 50 go
                        ' past the arrays and end up in the handler.
                        vrgItems(vrgActualCombo).ItemCode(vrlItem) = CStr(vrlConfTemp.Fields(vrlField).Value)
                        vrgItems(vrgActualCombo).ItemDesc(vrlItem) = CStr(vrlConfTemp.Fields(vrlConfTemp.Fields.Count - 2).Value)
                        vrlItem = vrlItem + 1
                    End If
                End If
                subgMoveNext()
                ' Exit the loop if the EOF is reached
            Loop Until vrlConfTemp.EOF
            ' Shows the topic line until the user picks an option.
            cmbConfField(vrgActualCombo).SelectedIndex = 0
            vrgActualCombo = vrgActualCombo + 1
        Next 

        ' Unload all the records
        vrlConfTemp = Nothing

        ' End everything correctly
        fncgFillConfigCombos = True
        vrgInit = False

        Exit Function

Err_Handler:
        Select Case fngErrHandler(cnmMod, "fncgFillConfigCombos")
            Case cngRepeatCommand
                Err.Clear() : Resume
            Case cngNextCommand
                Resume Next
                Err.Clear()
            Case cngExitProc
                Err.Clear() : Exit Function
        End Select
        Exit Function
    End Function
	
	Public Sub subgAddComboBox()
		
		Dim vrlCount As Short
		
		If vrgUseErrHandle Then On Error GoTo Err_Handler
		' Counts the visible dropdowns from slot 0 up to the first hidden one.
		vrgCombosVisible = 0
		For vrlCount = 0 To 29 Step 1
			If cmbConfField(vrlCount).Visible = True Then
				vrgCombosVisible = vrgCombosVisible + 1
			Else
				Exit For
			End If 
		Next 

		vrgNumOfCombos = vrgNumOfCombos + 1
		' vrgNumOfCombos counts the calls since the last subgUnloadAllCombos, minus one. Taking
		' the larger value makes the k-th call open slot k-1 even when Visible reads False, as
		' WinForms reports for controls on a form not yet shown. For example, after an unload the
		' first call opens slot 0 and the second opens slot 1.
		If vrgCombosVisible < vrgNumOfCombos Then vrgCombosVisible = vrgNumOfCombos
		' Only the dropdown is made visible; its value box and label are emptied but keep their
		' visibility.
		cmbConfField(vrgCombosVisible).Visible = True
		cmbConfField(vrgCombosVisible).Items.Clear()
		txtValueEntry(vrgCombosVisible).Text = ""
		lblEntryInfo(vrgCombosVisible).Text = ""
		Exit Sub
		
Err_Handler: 
		Select Case fngErrHandler(cnmMod, "subgAddComboBox")
			Case cngRepeatCommand
				Err.Clear() : Resume
			Case cngNextCommand
				Resume Next
				Err.Clear()
			Case cngExitProc
				Err.Clear() : Exit Sub
		End Select
		Exit Sub
	End Sub
	
	Public Sub subgUnloadAllCombos()
		
		Dim vrlCount As Short
		
		If vrgUseErrHandle Then On Error GoTo Err_Handler
		For vrlCount = 0 To 29 Step 1
			' Inside the loop errors are skipped, so a missing slot does not stop the reset of the
			' others; this setting stays in force for the rest of the routine.
			On Error Resume Next
			cmbConfField(vrlCount).Visible = False
			cmbConfField(vrlCount).Items.Clear()
			frmMain.DefInstance.VScrollBar1.Value = 0
			txtValueEntry(vrlCount).Visible = False
			lblEntryInfo(vrlCount).Visible = False
			lblEntryInfo(vrlCount).Text = ""
			txtValueEntry(vrlCount).Text = ""
            txtValueEntry(vrlCount).BackColor = Color.White
        Next

        ' Returns to the state of no dropdown shown, which subgAddComboBox counts from.
        vrgNumOfCombos = -1
        vrgCombosVisible = 0
        Exit Sub

Err_Handler:
        Select Case fngErrHandler(cnmMod, "subgUnloadAllCombos")
            Case cngRepeatCommand
                Err.Clear() : Resume
            Case cngNextCommand
                Resume Next
                Err.Clear()
            Case cngExitProc
                Err.Clear() : Exit Sub
        End Select
        Exit Sub
    End Sub
	
	Public Function fncgCheckBackSlash(ByRef vrlOrig As String) As String
		
		If vrgUseErrHandle Then On Error GoTo Err_Handler
		fncgCheckBackSlash = vrlOrig
		' Adds the separator only when it is missing: "C:\App" becomes "C:\App\", "C:\App\" comes
		' back unchanged, and an empty string becomes "\".
		If Right(fncgCheckBackSlash, 1) <> "\" Then
			fncgCheckBackSlash = fncgCheckBackSlash & "\"
		End If
		Exit Function
		
Err_Handler: 
		Select Case fngErrHandler(cnmMod, "fncgCheckBackSlash")
			Case cngRepeatCommand
				Err.Clear() : Resume
			Case cngNextCommand
				Resume Next
				Err.Clear()
			Case cngExitProc
				Err.Clear() : Exit Function
		End Select
		Exit Function
	End Function
	
	''' <summary>
	''' Looks up vrlFieldName in the ConfigHelp table and copies the first matching row into
	''' vrgItems(vrlComboNum). Only non-null columns overwrite the item, except LabelResID, which
	''' falls back to 0. Without a match the item is left as it was.
	''' </summary>
	Private Sub sublGetHelpInfo(ByRef vrlFieldName As String, ByRef vrlComboNum As Short)
		Dim vrlHelpTemp As DAO.Recordset
		
		If vrgUseErrHandle Then On Error GoTo Err_Handler
		vrlHelpTemp = vrgHelpTB
		' Each call scans from the first row and skips rows whose ConfigFieldName is null or
		' empty. On an empty help table DAO's MoveFirst raises an error, which goes to the
		' handler.
		vrlHelpTemp.MoveFirst()
		Do 
			'Exit if empty String is in FieldName
			If Not IsDBNull(vrlHelpTemp.Fields("ConfigFieldName").Value) AndAlso vrlHelpTemp.Fields("ConfigFieldName").Value <> "" Then
				If (vrlHelpTemp.Fields("ConfigFieldName").Value = vrlFieldName) Then
					vrgItems(vrlComboNum).ItemEditText = vrlHelpTemp.Fields("ConfigFieldName").Value
					If Not IsDBNull(vrlHelpTemp.Fields("EditField").Value) Then vrgItems(vrlComboNum).ItemEdit = vrlHelpTemp.Fields("EditField").Value
					If Not IsDBNull(vrlHelpTemp.Fields("Mandatory").Value) Then vrgItems(vrlComboNum).Mandatory = vrlHelpTemp.Fields("Mandatory").Value
					If Not IsDBNull(vrlHelpTemp.Fields("DrawingField").Value) Then vrgItems(vrlComboNum).DrawingField = vrlHelpTemp.Fields("DrawingField").Value
					If Not IsDBNull(vrlHelpTemp.Fields("TextinCombo").Value) Then vrgItems(vrlComboNum).ItemComboEditText = vrlHelpTemp.Fields("TextinCombo").Value
					If Not IsDBNull(vrlHelpTemp.Fields("Type").Value) Then vrgItems(vrlComboNum).EditType = vrlHelpTemp.Fields("Type").Value
					If Not IsDBNull(vrlHelpTemp.Fields("ValueMin").Value) Then vrgItems(vrlComboNum).EditValueLow = vrlHelpTemp.Fields("ValueMin").Value
					If Not IsDBNull(vrlHelpTemp.Fields("ValueMax").Value) Then vrgItems(vrlComboNum).EditValueHigh = vrlHelpTemp.Fields("ValueMax").Value
					If Not IsDBNull(vrlHelpTemp.Fields("ValueDecs").Value) Then vrgItems(vrlComboNum).EditDECS = vrlHelpTemp.Fields("ValueDecs").Value
					If Not IsDBNull(vrlHelpTemp.Fields("ValueNeg").Value) Then vrgItems(vrlComboNum).EditNEGS = vrlHelpTemp.Fields("ValueNeg").Value
					If Not IsDBNull(vrlHelpTemp.Fields("EditFactor").Value) Then vrgItems(vrlComboNum).EditFactor = vrlHelpTemp.Fields("EditFactor").Value
					If Not IsDBNull(vrlHelpTemp.Fields("Prefix").Value) Then vrgItems(vrlComboNum).Prefix = vrlHelpTemp.Fields("Prefix").Value
					If Not IsDBNull(vrlHelpTemp.Fields("Suffix").Value) Then vrgItems(vrlComboNum).Suffix = vrlHelpTemp.Fields("Suffix").Value
					If Not IsDBNull(vrlHelpTemp.Fields("LabelStringID").Value) Then
						vrgItems(vrlComboNum).LabelResID = vrlHelpTemp.Fields("LabelStringID").Value
					Else
						vrgItems(vrlComboNum).LabelResID = 0
					End If
					Exit Do
				End If
			End If
			vrlHelpTemp.MoveNext()
			If vrlHelpTemp.EOF Then Exit Do
		Loop 

		vrlHelpTemp = Nothing

		Exit Sub

Err_Handler:
        Select Case fngErrHandler(cnmMod, "sublGetHelpInfo")
            Case cngRepeatCommand
                Err.Clear() : Resume
            Case cngNextCommand
                Resume Next
                Err.Clear()
            Case cngExitProc
                Err.Clear() : Exit Sub
        End Select
        Exit Sub
    End Sub
	
	''' <summary>
	''' Prepares a value box for numeric entry. It clears any out-of-range color left by
	''' fncgCheckLimits, then filters the text with the decimals and sign rule of the field at
	''' vrlLimitIndex. The filter's own result is discarded, so this returns True whenever it ends
	''' normally.
	''' </summary>
	Public Function fncgInputHandleAndCheck(ByRef vrlObject As Object, ByRef vrlLimitIndex As Short) As Boolean
		Dim vrlDecs As Short
		Dim vrlNegs As Short
		
		If vrgUseErrHandle Then On Error GoTo Err_Handler
		vrlObject.BackColor = Color.White
		
		If vrgCheckLimits = 1 Then
			vrgLimitIndex = vrlLimitIndex
		Else
			vrgLimitIndex = -1
		End If
		
		' With limits off, up to 10 decimals and a minus sign are accepted.
		If vrgLimitIndex = -1 Then
			vrlDecs = 10
			vrlNegs = 1
		Else
			vrlDecs = vrgItems(vrgLimitIndex).EditDECS
			vrlNegs = vrgItems(vrgLimitIndex).EditNEGS
		End If 
		
		Call fncgNumericInputHandle(vrlObject, vrlDecs, vrlNegs)
		fncgInputHandleAndCheck = True
		Exit Function
		
Err_Handler: 
		Select Case fngErrHandler(cnmMod, "fncgInputHandleAndCheck")
			Case cngRepeatCommand
				Err.Clear() : Resume
			Case cngNextCommand
				Resume Next
				Err.Clear()
			Case cngExitProc
				Err.Clear() : Exit Function
		End Select
		Exit Function
	End Function
	
	''' <summary>
	''' Cleans the text of a TextBox in place while the user types. It keeps digits, one decimal
	''' point written as ".", and a leading minus when allowed, trims decimals beyond vrlDecs, and
	''' puts the caret back near where it was. Returns True when a character was removed.
	''' </summary>
	Public Function fncgNumericInputHandle(ByRef vrlMyObject As Object, Optional ByRef vrlDecs As Short = 0, Optional ByRef vrlAllowNeg As Short = 0) As Boolean
		
		On Error GoTo 0
		Dim vrlResult As Boolean
		Dim vrlIndex As Short
		Dim vrlPos As Short
		Dim vrlAddLeft As String
		Dim vrlFoundPoint As Boolean
		Dim vrlCounter As Short
		Dim vrlString As String
		Dim vrlText As String
		Dim vrlMyObj As TextBox
		Dim vrlFound As Short
		Dim vrlOptions As String
		
		If vrgUseErrHandle Then On Error GoTo Err_Handler
		
		vrlString = ""
		' With vrlDecs 0 neither separator is accepted, so "1.5" becomes "15". vrlAllowNeg must be
		' exactly 1 for "-" to be accepted.
		vrlOptions = cngNumericString
		' vrlMyObj is the caller's control, so the edits below change that control.
		vrlMyObj = vrlMyObject
		
		'Initialise options for checking
		If vrlDecs <> 0 Then vrlOptions = vrlOptions & ".,"
		If vrlAllowNeg = 1 Then vrlOptions = vrlOptions & "-"
		'Give me the beginning of my selection
		vrlPos = vrlMyObj.SelectionStart
		vrlText = vrlMyObj.Text
		' Example with vrlDecs 2: "1,23" becomes "1.23". "12a" becomes "12" and sets the result.
		' "5-" becomes "5", since a minus is kept only at position 1. For "1,234", "1.23" is built
		' and the fourth digit hands over to fnclFindMaxOfDecs.
		For vrlIndex = 1 To Len(vrlText)
			vrlFound = InStr(vrlOptions, Mid(vrlText, vrlIndex, 1))
			If vrlFound Then
				If vrlFoundPoint = False Then
					' The first point or comma starts the decimal count, and a comma is stored as
					' ".".
					If Mid(vrlText, vrlIndex, 1) = "," Or Mid(vrlText, vrlIndex, 1) = "." Then
						vrlFoundPoint = True
						vrlCounter = 0
					End If 
					If Mid(vrlText, vrlIndex, 1) = "," Then
						vrlString = vrlString & "."
					ElseIf Mid(vrlText, vrlIndex, 1) = "-" And vrlIndex <> 1 Then 
						vrlResult = True
					Else
						vrlString = vrlString & Mid(vrlText, vrlIndex, 1)
					End If 
					
				Else
					' Every character after the point counts toward vrlDecs, including a dropped
					' second point or minus. The first character over the limit hands the rest to
					' fnclFindMaxOfDecs and ends the scan.
					If vrlCounter < vrlDecs Then
						vrlCounter = vrlCounter + 1
					Else
						vrlResult = True
						
						vrlString = fnclFindMaxOfDecs(vrlDecs, vrlString, vrlMyObj)
						Exit For
					End If 
					If Not (Mid(vrlText, vrlIndex, 1) = "," Or Mid(vrlText, vrlIndex, 1) = "." Or Mid(vrlText, vrlIndex, 1) = "-") Then
						vrlString = vrlString & Mid(vrlText, vrlIndex, 1)
					Else
						If Mid(vrlText, vrlIndex, 1) = "-" And vrlIndex <> 1 Then
							
							vrlResult = True
						Else
							
							vrlResult = True
						End If 
					End If 
				End If 
			Else
				vrlResult = True
			End If 
		Next 
		
		
		vrlMyObj.Text = vrlString
		' One character fewer stands before the caret, so the caret moves back one place.
		If vrlResult = True Then
			If vrlPos > 0 Then
				vrlPos = vrlPos - 1
			End If
		End If
		
		'Check if I have to add a 0.xxx
		vrlAddLeft = fncgAddLeftOfDec(vrlMyObj.Text)
		' ".5" becomes "0.5" and "-.5" becomes "-0.5", one character longer each, so the caret
		' moves right by one and stays behind the same digit.
		If Len(vrlAddLeft) = Len(vrlMyObj.Text) + 1 Then
			vrlPos = vrlPos + 1
			vrlMyObj.Text = vrlAddLeft
		ElseIf Len(vrlAddLeft) = Len(vrlMyObj.Text) + 2 Then 
			vrlPos = vrlPos + 2
			vrlMyObj.Text = vrlAddLeft
		End If 
		
		' The caret is set only when text remains.
		If Len(vrlMyObj.Text) > 0 Then vrlMyObj.SelectionStart = vrlPos
		fncgNumericInputHandle = vrlResult
		Exit Function
		
Err_Handler: 
		Select Case fngErrHandler(cnmMod, "fncgNumericInputHandle")
			Case cngRepeatCommand
				Err.Clear() : Resume
			Case cngNextCommand
				Resume Next
				Err.Clear()
			Case cngExitProc
				Err.Clear() : Exit Function
		End Select
		Exit Function
	End Function
	
	''' <summary>
	''' Decides which decimals survive when one too many was typed; vrlString holds the cleaned text
	''' up to the limit, while the box still holds the raw text. Of the last vrlDecs + 1 raw
	''' characters, all are kept except the one just before the caret, which is the one just typed.
	''' If the caret is not among them, the last vrlDecs raw characters are used instead. Example
	''' with vrlDecs 2, raw "1,234" and clean "1.23": caret at 5 keeps "23" and gives "1.23", caret
	''' at 4 keeps "24" and gives "1.24".
	''' </summary>
	Private Function fnclFindMaxOfDecs(ByRef vrlDecs As Short, ByRef vrlString As String, ByRef vrlMyObject As Object) As String
		
		Dim vrlMyObj As TextBox
		Dim vrlPos As Short
		Dim vrlTemp As Short
		Dim vrlInFront As String
		Dim vrlBehind As String
		Dim i As Short
		
		If vrgUseErrHandle Then On Error GoTo Err_Handler
		vrlMyObj = vrlMyObject
		vrlInFront = ""
		Dim vrlTempPos As Short
		Dim vrlBeforeDecs As String = ""
		vrlBehind = Right(vrlMyObj.Text, vrlDecs)
		vrlTempPos = CShort(InStr(vrlString, "."))
		If vrlTempPos Then
			' vrlInFront is the cleaned integer part together with its point, "1." in the example
			' above.
			vrlInFront = Left(vrlString, vrlTempPos)
		End If
		vrlPos = vrlMyObj.SelectionStart
		'First find the max 2 chracters after the dot
		vrlTemp = CShort(Len(vrlMyObj.Text) - vrlDecs)
		For i = Len(vrlMyObj.Text) To vrlTemp Step -1
			If i <> vrlPos Then
				vrlBeforeDecs = Mid(vrlMyObj.Text, i, 1) & vrlBeforeDecs
			End If
		Next 
		If Len(vrlBeforeDecs) <> vrlDecs Then
			fnclFindMaxOfDecs = vrlInFront & vrlBehind
		Else
			fnclFindMaxOfDecs = vrlInFront & vrlBeforeDecs
		End If
		Exit Function
		
Err_Handler: 
		Select Case fngErrHandler(cnmMod, "fnclFindMaxOfDecs")
			Case cngRepeatCommand
				Err.Clear() : Resume
			Case cngNextCommand
				Resume Next
				Err.Clear()
			Case cngExitProc
				Err.Clear() : Exit Function
		End Select
		Exit Function
	End Function
	
	''' <summary>
	''' Gives a bare fraction a leading zero: ".5" becomes "0.5" and "-.5" becomes "-0.5". Anything
	''' else, including an empty string, is returned unchanged.
	''' </summary>
	Public Function fncgAddLeftOfDec(ByRef vrlOrig As String) As String
		
		If vrgUseErrHandle Then On Error GoTo Err_Handler
		If Left(vrlOrig, 1) = "." Then
			fncgAddLeftOfDec = "0" & vrlOrig
		ElseIf Left(vrlOrig, 2) = "-." Then 
			fncgAddLeftOfDec = "-0" & Right(vrlOrig, Len(vrlOrig) - 1)
		Else
			fncgAddLeftOfDec = vrlOrig
		End If 
		Exit Function
		
Err_Handler: 
		Select Case fngErrHandler(cnmMod, "fncgAddLeftOfDec")
			Case cngRepeatCommand
				Err.Clear() : Resume
			Case cngNextCommand
				Resume Next
				Err.Clear()
			Case cngExitProc
				Err.Clear() : Exit Function
		End Select
		Exit Function
	End Function
	
	''' <summary>
	''' Checks the numeric value of a box against the limits of vrgItems(vrlLimitIndex). Returns
	''' True when the value was out of range and reported. Returns False when it is in range, when
	''' limits are off (-1), or when vrgInpCheckType is cngNoInpCheck. vrlForceLimits also replaces
	''' the value in cngInpInfoCheck mode.
	''' </summary>
	Public Function fncgCheckLimits(ByRef vrlLimitIndex As Short, ByRef vrlMyObject As Object, Optional ByRef vrlForceLimits As Boolean = False) As Boolean
		
		If vrgUseErrHandle Then On Error GoTo Err_Handler
		If vrlLimitIndex = -1 Then
			fncgCheckLimits = False
			Exit Function
		End If
		
		Dim vrlValue As Double
		Dim vrlMyObj As TextBox
		
		vrlMyObj = vrlMyObject
		' Val reads a leading number with "." as the decimal point and stops at the first other
		' character, so "" gives 0 and "12abc" gives 12. The low limit is tested first, and a
		' value below it is not also tested against the high one.
		vrlValue = Val(vrlMyObj.Text)
		
		If vrlValue < vrgItems(vrlLimitIndex).EditValueLow Then
            If vrgInpCheckType = cngInpInfoCheck Or vrgInpCheckType = cngInpCorrectCheck Then
                ' Resource names are "str" plus the language offset plus the number; the message
                ' also shows the field's help name and its allowed range.
                MsgBox(My.Resources.ResourceManager.GetString("str" & CStr(vrgLangOffset + 1829)) & vbCr & My.Resources.ResourceManager.GetString("str" & CStr(vrgLangOffset + 1830)) & cngCodeSep & vrgItems(vrlLimitIndex).ItemEditText & " = " & Trim(Str(vrgItems(vrlLimitIndex).EditValueLow)) & " - " & Trim(Str(vrgItems(vrlLimitIndex).EditValueHigh)), MsgBoxStyle.Exclamation)
                If vrgInpCheckType = cngInpCorrectCheck Or vrlForceLimits Then
                    ' Trim removes the space Str puts before a non-negative number, and
                    ' fncgAddLeftOfDec gives a bare fraction its leading zero. Selecting the whole
                    ' text lets the next keystroke replace the limit.
                    vrlMyObj.Text = fncgAddLeftOfDec(Trim(Str(vrgItems(vrlLimitIndex).EditValueLow)))
                    If vrlMyObj.CanSelect = True Then
                        vrlMyObj.Select()
                    End If
                    vrlMyObj.SelectionStart = 0
                    vrlMyObj.SelectionLength = vrlMyObj.Text.Length
                End If
                ' Values below the low limit and values above the high limit get different colors;
                ' fncgInputHandleAndCheck resets the box to white on the next edit.
                vrlMyObj.BackColor = ColorTranslator.FromOle(cngUsedColor)
                fncgCheckLimits = True
            End If
        Else
            If vrlValue > vrgItems(vrlLimitIndex).EditValueHigh Then
                If vrgInpCheckType = cngInpInfoCheck Or vrgInpCheckType = cngInpCorrectCheck Then
                    MsgBox(My.Resources.ResourceManager.GetString("str" & CStr(vrgLangOffset + 1829)) & vbCr & My.Resources.ResourceManager.GetString("str" & CStr(vrgLangOffset + 1830)) & cngCodeSep & vrgItems(vrlLimitIndex).ItemEditText & " = " & Trim(Str(vrgItems(vrlLimitIndex).EditValueLow)) & " - " & Trim(Str(vrgItems(vrlLimitIndex).EditValueHigh)), MsgBoxStyle.Exclamation)
                    If vrgInpCheckType = cngInpCorrectCheck Or vrlForceLimits Then
                        vrlMyObj.Text = fncgAddLeftOfDec(Trim(Str(vrgItems(vrlLimitIndex).EditValueHigh)))
                        vrlMyObj.Select()
                        vrlMyObj.SelectionStart = 0
                        vrlMyObj.SelectionLength = vrlMyObj.Text.Length
                    End If
                    vrlMyObj.BackColor = Color.OrangeRed
                    fncgCheckLimits = True
                End If
            Else
                ' In range: any earlier warning color is cleared.
                vrlMyObj.BackColor = Color.White
                fncgCheckLimits = False
            End If
        End If
        Exit Function

Err_Handler:
        Select Case fngErrHandler(cnmMod, "fncgCheckLimits")
            Case cngRepeatCommand
                Err.Clear() : Resume
            Case cngNextCommand
                Resume Next
                Err.Clear()
            Case cngExitProc
                Err.Clear() : Exit Function
        End Select
        Exit Function
    End Function

    ''' <summary>
    ''' Writes vrgLangOffset as a single line to Lang.set in the program directory, replacing any
    ''' earlier content.
    ''' </summary>
    Public Sub subgSavaLanguage()
        Dim vrlFileHandle As Short
        Dim myFile As String

        If vrgUseErrHandle Then On Error GoTo Err_Handler
        vrlFileHandle = CShort(FreeFile())
        myFile = My.Application.Info.DirectoryPath & cngLangFile
        FileOpen(vrlFileHandle, myFile, OpenMode.Output)
        PrintLine(vrlFileHandle, vrgLangOffset)
        FileClose(vrlFileHandle)
        Exit Sub

Err_Handler:
        Select Case fngErrHandler(cnmMod, "subgSavaLanguage")
            Case cngRepeatCommand
                Err.Clear() : Resume
            Case cngNextCommand
                Resume Next
                Err.Clear()
            Case cngExitProc
                Err.Clear() : Exit Sub
        End Select
        Exit Sub
    End Sub

    ''' <summary>
    ''' Reads the offset written by subgSavaLanguage, falling back to English (10000) when the file
    ''' is missing. The value read is not checked here; subgChangeLanguage maps anything other than
    ''' the two known offsets to English.
    ''' </summary>
    Public Function fncgGetLanguage() As Integer
        Dim vrlFileHandle As Short
        Dim myFile As String

        If vrgUseErrHandle Then On Error GoTo Err_Handler
        vrlFileHandle = CShort(FreeFile())
        myFile = My.Application.Info.DirectoryPath & cngLangFile
        If vrgFileSys.FileExists(myFile) Then
            FileOpen(vrlFileHandle, myFile, OpenMode.Input)
            Input(vrlFileHandle, fncgGetLanguage)
            FileClose(vrlFileHandle)
        Else
            fncgGetLanguage = cngEngLanguage
        End If
        Exit Function

Err_Handler:
        Select Case fngErrHandler(cnmMod, "fncgGetLanguage")
            Case cngRepeatCommand
                Err.Clear() : Resume
            Case cngNextCommand
                Resume Next
                Err.Clear()
            Case cngExitProc
                Err.Clear() : Exit Function
        End Select
        Exit Function
    End Function
	
	''' <summary>
	''' Stores the current vrgLangOffset, derives the two-letter code, reloads the menu and form
	''' texts, and sets the menu check marks. vrgInit stays True while the texts are swapped.
	''' </summary>
	Public Sub subgChangeLanguage(ByRef frmActual As Form, ByRef mnuMainMenu As MenuStrip)
		
		If vrgUseErrHandle Then On Error GoTo Err_Handler
		Call subgSavaLanguage()
		If vrgLangOffset = cngEngLanguage Then
			vrgLanguageDesc = "EN"
		ElseIf vrgLangOffset = cngGerLanguage Then 
			vrgLanguageDesc = "DE"
		Else
			' An unknown offset falls back to English, so resource lookups use a known range.
			vrgLangOffset = cngEngLanguage
			vrgLanguageDesc = "EN"
		End If
		vrgInit = True
		Call LoadMenuRestrings(mnuMainMenu)
		Call LoadResstrings(frmActual)
		Call ReloadUIItems()
		With frmMain.DefInstance
            If vrgLangOffset = cngGerLanguage Then
                .mnuGerman.Checked = True
                .mnuEnglish.Checked = False
            ElseIf vrgLangOffset = cngEngLanguage Then
                .mnuGerman.Checked = False
                .mnuEnglish.Checked = True
            Else
                .mnuGerman.Checked = False
                .mnuEnglish.Checked = True
            End If
        End With
        vrgInit = False
        Exit Sub

Err_Handler:
        Select Case fngErrHandler(cnmMod, "subgChangeLanguage")
            Case cngRepeatCommand
                Err.Clear() : Resume
            Case cngNextCommand
                Resume Next
                Err.Clear()
            Case cngExitProc
                Err.Clear() : Exit Sub
        End Select
        Exit Sub
    End Sub
	
	''' <summary>
	''' Moves vrgConfTB to the record with ID 1 by a linear scan and sets vrgRecPos to 1. Without
	''' such a record the recordset ends at EOF and vrgRecPos keeps its old value.
	''' </summary>
	Public Sub subgMoveFirst()
		
		Dim vrlRecordLoop As DAO.Recordset
		
		If vrgUseErrHandle Then On Error GoTo Err_Handler
		vrlRecordLoop = vrgConfTB
		vrlRecordLoop.MoveFirst()
		Do 
			If vrlRecordLoop.Fields("ID").Value = 1 Then
				vrgRecPos = 1
				Exit Do
			End If
			vrlRecordLoop.MoveNext()
			If vrlRecordLoop.EOF Then Exit Do
		Loop 
		vrlRecordLoop = Nothing
		Exit Sub
		
Err_Handler: 
		Select Case fngErrHandler(cnmMod, "subgMoveFirst")
			Case cngRepeatCommand
				Err.Clear() : Resume
			Case cngNextCommand
				Resume Next
				Err.Clear()
			Case cngExitProc
				Err.Clear() : Exit Sub
		End Select
		Exit Sub
	End Sub
	
	''' <summary>
	''' Moves vrgConfTB to the record with the smallest ID above vrgRecPos, whatever the physical
	''' order: the first scan finds that ID and the second moves to it. With IDs 1, 2, 5, 9 and
	''' vrgRecPos 2 it lands on 5. With no larger ID the search value stays 10000, so unless a
	''' record has that ID the second scan ends at EOF and vrgRecPos is unchanged, which is how
	''' fncgFillConfigCombos detects the end of the options.
	''' </summary>
	Public Sub subgMoveNext()
		Dim vrlActualRecord As Short
		Dim vrlNextRecord As Short
		Dim vrlRecordLoop As DAO.Recordset
		
		If vrgUseErrHandle Then On Error GoTo Err_Handler
		vrlNextRecord = 10000
		vrlRecordLoop = vrgConfTB
		vrlRecordLoop.MoveFirst()
		Do 
			If vrlRecordLoop.Fields("ID").Value > vrgRecPos Then
				vrlActualRecord = vrlRecordLoop.Fields("ID").Value
				If vrlActualRecord < vrlNextRecord Then vrlNextRecord = vrlActualRecord
			End If
			vrlRecordLoop.MoveNext()
			If vrlRecordLoop.EOF Then Exit Do
		Loop 
		vrlRecordLoop.MoveFirst()
		Do 
			If vrlNextRecord = vrlRecordLoop.Fields("ID").Value Then
				vrgRecPos = vrlNextRecord
				Exit Do
			End If
			vrlRecordLoop.MoveNext()
			If vrlRecordLoop.EOF Then Exit Do
		Loop 
		vrlRecordLoop = Nothing
		Exit Sub
		
Err_Handler: 
		Select Case fngErrHandler(cnmMod, "subgMoveNext")
			Case cngRepeatCommand
				Err.Clear() : Resume
			Case cngNextCommand
				Resume Next
				Err.Clear()
			Case cngExitProc
				Err.Clear() : Exit Sub
		End Select
		Exit Sub
	End Sub
End Module
