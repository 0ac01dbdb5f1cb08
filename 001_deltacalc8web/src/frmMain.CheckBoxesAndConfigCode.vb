' Keeps the main form's input controls in step with its checkboxes, builds a configuration code
' from the indexed cmbConfField combo boxes, copies that code to the clipboard and opens the file
' named in vrgJPGFile. Each checkbox handler enables and gives a white background to its group of
' fields when checked, and disables and greys them when unchecked. The code builder reads each
' combo's vrgItems entry to choose between a fixed code and an edited value. It paints the result
' green or red, then hands over to sublCompileDrawingFileName. Every handler uses the same error
' pattern, in which fngErrHandler decides whether to retry, skip the failing statement or leave.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.PowerPacks
Partial Public Class frmMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents Command7 As System.Windows.Forms.Button
	Private WithEvents tmrCheckTime As New System.Windows.Forms.Timer()
	''' <summary>
	''' Creates one frmMain on first access and returns that same instance on every later call.
	''' </summary>
	Public Shared ReadOnly Property DefInstance() As frmMain
        Get
            If m_DefInstance Is Nothing Then
                m_DefInstance = New frmMain
            End If
            DefInstance = m_DefInstance
        End Get
	End Property
	
#End Region 


    Private Sub Check1_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1.CheckStateChanged
        ' The handler is switched on only when vrgUseErrHandle is true. Otherwise a runtime error
        ' goes straight up to the caller.
        If vrgUseErrHandle Then On Error GoTo errHandler
        If Check1.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text19.Enabled = True
            ' SystemColors.Window and SystemColors.Control are the window background and the
            ' button face. They make enabled fields look editable and disabled ones greyed out,
            ' following the system theme.
            Text19.BackColor = System.Drawing.SystemColors.Window
            Text20.Enabled = True
            Text20.BackColor = System.Drawing.SystemColors.Window
            Text21.Enabled = True
            Text21.BackColor = System.Drawing.SystemColors.Window
            Label36.Enabled = True
            Label37.Enabled = True
            Label38.Enabled = True
            Label41.Enabled = True
            Label42.Enabled = True
            Label43.Enabled = True
        End If
        ' An Indeterminate state matches neither test, so the controls keep whatever state they
        ' already had.
        If Check1.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            Text19.Enabled = False
            Text19.BackColor = System.Drawing.SystemColors.Control
            Text20.Enabled = False
            Text20.BackColor = System.Drawing.SystemColors.Control
            Text21.Enabled = False
            Text21.BackColor = System.Drawing.SystemColors.Control
            Label36.Enabled = False
            Label37.Enabled = False
            Label38.Enabled = False
            Label41.Enabled = False
            Label42.Enabled = False
            Label43.Enabled = False
        End If

        ' Exit Sub keeps the normal path from running into the handler code below.
        On Error GoTo 0
        Exit Sub
errHandler:
        ' fngErrHandler picks the recovery. cngNextCommand carries on after the failing statement, and
        ' cngExitProc leaves the handler.
        Select Case fngErrHandler(cnmMod, "Check1_CheckStateChanged")
            ' Resume re-runs the statement that failed. Err.Clear first drops the old error
            ' details so a second failure reports fresh ones.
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

        ' Reached only when fngErrHandler returns a code that matches none of the three cases. The
        ' sub then ends with the error cleared from handling.
        On Error GoTo 0
    End Sub

    ''' <summary>
    ''' Works like Check1's handler, but tests the state once for each control. An Indeterminate
    ''' state again leaves Text22 and Label58 as they were.
    ''' </summary>
    Private Sub Check2_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check2.CheckStateChanged
        If vrgUseErrHandle Then On Error GoTo errHandler
        If Check2.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text22.Enabled = True
        End If
        If Check2.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text22.BackColor = System.Drawing.SystemColors.Window
        End If
        If Check2.CheckState = System.Windows.Forms.CheckState.Checked Then
            Label58.Enabled = True
        End If
        If Check2.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            Text22.Enabled = False
        End If
        If Check2.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            Label58.Enabled = False
        End If
        If Check2.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            Text22.BackColor = System.Drawing.SystemColors.Control
        End If

        On Error GoTo 0
        Exit Sub
errHandler:
        Select Case fngErrHandler(cnmMod, "Check2_CheckStateChanged")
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
    ''' Beside the text field and label, this also turns Option17, Option18 and Command3 on or off.
    ''' </summary>
    Private Sub Check4_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check4.CheckStateChanged
        If vrgUseErrHandle Then On Error GoTo errHandler
        If Check4.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text37.Enabled = True
            Text37.BackColor = System.Drawing.SystemColors.Window
            Label63.Enabled = True
            Option17.Enabled = True
            Option18.Enabled = True
            Command3.Enabled = True
        End If
        If Check4.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            Text37.Enabled = False
            Text37.BackColor = System.Drawing.SystemColors.Control
            Label63.Enabled = False
            Option17.Enabled = False
            Option18.Enabled = False
            Command3.Enabled = False
        End If

        On Error GoTo 0
        Exit Sub
errHandler:
        Select Case fngErrHandler(cnmMod, "Check4_CheckStateChanged")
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
	''' The index selects the combo in the cmbConfField array that changed. The first part sets up
	''' the value box for that combo only. The loop then rebuilds the whole code from every combo.
	''' </summary>
	Private Sub cmbConfField_SelectedIndexChanged(ByVal index As Short)
		If vrgUseErrHandle Then On Error GoTo errHandler
        Dim k As Short
		Dim blnTestMandatory As Boolean
		
		' While vrgInit is true the method returns at once, leaving the display and the drawing
		' file name untouched.
		If vrgInit Then Exit Sub
		
		blnTestMandatory = True
		
		txtCodeDisplay.Text = ""
		
		If vrgItems(index).ItemEdit Then
			' The value box is used only when the selected entry's code equals the item's
			' ItemComboEditText. EditType then decides whether the box appears.
			If vrgItems(index).ItemEdit And vrgItems(index).ItemComboEditText = vrgItems(index).ItemCode(cmbConfField(index).SelectedIndex) Then
				Select Case vrgItems(index).EditType
					Case "Value", "CombiAdd", "CombiMulti"
						txtValueEntry(index).Visible = True
						' A nonzero LabelResID loads the info text from the resources by name. For
						' example, with vrgLangOffset 100 and LabelResID 7 the name is "str107".
						If vrgItems(index).LabelResID Then
							lblEntryInfo(index).Visible = True
                            lblEntryInfo(index).Text = My.Resources.ResourceManager.GetString("str" & CStr(vrgLangOffset + vrgItems(index).LabelResID))
						Else
							lblEntryInfo(index).Visible = False
							lblEntryInfo(index).Text = ""
						End If
					Case "Constant"
						txtValueEntry(index).Visible = False
						lblEntryInfo(index).Visible = False
					Case Else
						txtValueEntry(index).Visible = False
						lblEntryInfo(index).Visible = False
				End Select
			Else
				txtValueEntry(index).Visible = False
				lblEntryInfo(index).Visible = False
			End If
		Else
			txtValueEntry(index).Visible = False
			lblEntryInfo(index).Visible = False
		End If
		
		
		' The bounds are inclusive, so vrgNumOfCombos + 1 combos are read. Each one appends one
		' token and a space, and the trailing space is trimmed later.
		For k = 0 To vrgNumOfCombos
			With vrgItems(k)
				If Not (.ItemEdit) Then
					txtCodeDisplay.Text = txtCodeDisplay.Text & .ItemCode(cmbConfField(k).SelectedIndex) & " "
				ElseIf .ItemEdit And vrgItems(k).ItemComboEditText = vrgItems(k).ItemCode(cmbConfField(k).SelectedIndex) Then 
					' When the edit entry sits at index 0, its plain code is written instead of an
					' edited value.
					If cmbConfField(k).SelectedIndex = 0 Then
						txtCodeDisplay.Text = txtCodeDisplay.Text & .ItemCode(cmbConfField(k).SelectedIndex) & " "
					Else
						Select Case .EditType
							Case "Value"
								txtCodeDisplay.Text = txtCodeDisplay.Text & .Prefix & txtValueEntry(k).Text & .Suffix & " "
							Case "Constant"
								txtCodeDisplay.Text = txtCodeDisplay.Text & .Prefix & .EditFactor & .Suffix & " "
                            Case "CombiAdd"
                                ' Val turns the box text into a number and gives 0 for non-numeric
                                ' text. Str puts a leading space before positive numbers, which
                                ' Trim removes. For example, EditFactor 10, box "5" and Prefix "P"
                                ' give "P15 ".
                                txtCodeDisplay.Text = txtCodeDisplay.Text & .Prefix & Trim(Str(.EditFactor + Val(txtValueEntry(k).Text))) & .Suffix & " "
                            Case "CombiMulti"
                                ' With EditFactor 2 and box "3.5" the token is the prefix, then
                                ' "7", then the suffix. An empty box gives 0.
                                txtCodeDisplay.Text = txtCodeDisplay.Text & .Prefix & Trim(Str(.EditFactor * Val(txtValueEntry(k).Text))) & .Suffix & " "
							' These two edit types take their number from the form fields of the
							' same name, not from the value box.
							Case "dpelementInnendurchmesserA"
								txtCodeDisplay.Text = txtCodeDisplay.Text & .Prefix & Trim(Str(dpelementInnendurchmesserA)) & .Suffix & " "
							Case "dpelementWandstaerkeRohrleitung"
								txtCodeDisplay.Text = txtCodeDisplay.Text & .Prefix & Trim(Str(dpelementWandstaerkeRohrleitung)) & .Suffix & " "
							' Any other EditType adds nothing for this item, not even a separator.
							Case Else
						End Select
					End If
				ElseIf .ItemEdit And vrgItems(k).ItemComboEditText <> vrgItems(k).ItemCode(cmbConfField(k).SelectedIndex) Then 
					txtCodeDisplay.Text = txtCodeDisplay.Text & .ItemCode(cmbConfField(k).SelectedIndex) & " "
				End If
				
				' A single mandatory item whose combo is still at index 0 is enough to turn the
				' whole display red.
				If vrgItems(k).Mandatory And cmbConfField(k).SelectedIndex = 0 Then blnTestMandatory = False
				
			End With
		Next k
		
		If blnTestMandatory = True Then
			txtCodeDisplay.BackColor = System.Drawing.Color.Lime
		Else
			txtCodeDisplay.BackColor = System.Drawing.Color.Red
		End If
		
		txtCodeDisplay.Text = Trim(txtCodeDisplay.Text)
		
		' Runs only after the code text has been fully rebuilt and trimmed.
		Call sublCompileDrawingFileName()
		
		On Error GoTo 0
		Exit Sub
errHandler: 
		Select Case fngErrHandler(cnmMod, "cmbConfField_SelectedIndexChanged")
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
		Exit Sub
	End Sub
	
	Private Sub cmdCopyKey_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCopyKey.Click
		If vrgUseErrHandle Then On Error GoTo errHandler
		
		My.Computer.Clipboard.Clear()
		' The type info and the code are joined with no separator between them.
		My.Computer.Clipboard.SetText(txtTypeInfo.Text & txtCodeDisplay.Text)
		
		On Error GoTo 0
		Exit Sub
errHandler: 
		Select Case fngErrHandler(cnmMod, "cmdCopyKey_Click")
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
		Exit Sub
	End Sub
	
	Private Sub cmdJPGShow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdJPGShow.Click
		If vrgUseErrHandle Then On Error GoTo errHandler
		
		' The existence check comes first so that a missing file produces a message instead of a
		' failed shell call. The "Open" verb starts the program registered for the file's type, in
		' a normal window, with this form as its parent.
		If vrgFileSys.FileExists(vrgJPGFile) Then 
			ShellExecute(Me.Handle.ToInt32, "Open", vrgJPGFile, "", "", SW_SHOWNORMAL)
		Else
			MsgBox("Did not find file: " & vrgJPGFile & "!")
		End If
		
		On Error GoTo 0
		Exit Sub
errHandler: 
		Select Case fngErrHandler(cnmMod, "cmdJPGShow_Click")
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
		Exit Sub
	End Sub
End Class
