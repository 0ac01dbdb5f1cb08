' Handles the main form's option buttons, its vertical scroll bar, its toolbar and its file menu,
' switching which inputs can be edited and moving a calculation between the form and a file. The
' option handlers act only when their button becomes checked, and they enable or grey out fixed
' sets of labels and text boxes. Saving and opening share the form-level path sFile: Save reads
' the form with ReadOberflaeche and then calls SaveDcl, while Open clears the form with
' ResetOberflaeche, calls LoadDcl and writes the result back with WriteOberflaeche.
' ChangeOberfläche and VorherSpeichern carry the unsaved-change state and the user's answer from
' checkbeforeopen into New and the toolbar. Most handlers jump to a shared recovery block, but
' only while vrgUseErrHandle is True.
Option Strict Off
Option Explicit On
Partial Public Class frmMain
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' CheckedChanged fires both when the button is checked and when it is cleared. The
	''' eventSender.Checked test is late-bound under Option Strict Off, and it lets only the newly
	''' checked state reconfigure the inputs.
	''' </summary>
	Private Sub Option3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option3.CheckedChanged
        ' While vrgUseErrHandle is False, no handler is installed, so any error here passes up to
        ' the caller instead of reaching fngErrHandler.
        If vrgUseErrHandle = True Then On Error GoTo ERROR_HANDLER
        If eventSender.Checked Then
            If Option3.Checked Then
                MediumDetermineMode = False
                Combo1.Enabled = False
                ' SystemColors.Control is the button face, used as the greyed look of a disabled
                ' input. SystemColors.Window below is the window background for an active input.
                Combo1.BackColor = System.Drawing.SystemColors.Control
                ' In this mode the Text3 to Text6 group, Text14 and Text30 stay editable, while
                ' Text1, Text2, Text7, Text13 and Text29 are greyed. Option4 below sets nearly the
                ' reverse, so both lists must be kept in step when a control is added.
                Label1.Enabled = False
                Label2.Enabled = False
                Label3.Enabled = False
                Label4.Enabled = True
                Label5.Enabled = True
                Label6.Enabled = True
                Label7.Enabled = True
                Text1.Enabled = False
                Text1.BackColor = System.Drawing.SystemColors.Control
                Text2.Enabled = False
                Text2.BackColor = System.Drawing.SystemColors.Control
                Text3.Enabled = True
                Text3.BackColor = System.Drawing.SystemColors.Window
                Text4.Enabled = True
                Text4.BackColor = System.Drawing.SystemColors.Window
                Text5.Enabled = True
                Text5.BackColor = System.Drawing.SystemColors.Window
                Text6.Enabled = True
                Text6.BackColor = System.Drawing.SystemColors.Window
                Text7.Enabled = False
                Text7.BackColor = System.Drawing.SystemColors.Control
                Label30.Enabled = False
                Text13.Enabled = False
                Text13.BackColor = System.Drawing.SystemColors.Control
                Label31.Enabled = True
                Text14.Enabled = True
                Text14.BackColor = System.Drawing.SystemColors.Window
                Label50.Enabled = False
                Label53.Enabled = True
                Text29.Enabled = False
                Text30.Enabled = True
                Text29.BackColor = System.Drawing.SystemColors.Control
                Text30.BackColor = System.Drawing.SystemColors.Window
                ' The standard-calculation inputs, their labels and cmbMedium are disabled in this
                ' mode and also in the Option4 mode.
                txtStandardCalcPress.Enabled = False
                txtStandardCalcTemp.Enabled = False
                Label65.Enabled = False
                Label66.Enabled = False
                Label67.Enabled = False
                Label69.Enabled = False
                Label71.Enabled = False
                cmbMedium.Enabled = False
            End If
        End If
        Exit Sub
ERROR_HANDLER: 
		' fngErrHandler picks the recovery. cngRepeatCommand retries the failing statement, which can
		' loop if the fault persists. cngNextCommand skips it and continues. cngExitProc leaves the method.
		Select Case fngErrHandler(cnmMod,"Option3_CheckedChanged")
			Case cngRepeatCommand
				Err.Clear()
				Resume 
			Case cngNextCommand
				Err.Clear()
				Resume Next
            Case cngExitProc
                Err.Clear()
                Exit Sub
		End Select
	End Sub
	
	Private Sub Option4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option4.CheckedChanged
        If vrgUseErrHandle = True Then On Error GoTo ERROR_HANDLER
        If eventSender.Checked Then
            ' LoadResstrings runs first so that it restores the resource texts before Label1 is
            ' overwritten below. In the reverse order the reload would replace the new caption.
            LoadResstrings(Me)
            If Option4.Checked Then
                ' The unit label gets a fixed literal rather than a resource string, so it reads
                ' the same in every language.
                Label8.Text = "kg/m³"
                ' The resource key is "str" followed by vrgLangOffset plus 1326. An offset of 0
                ' reads "str1326" and an offset of 1000 reads "str2326". GetString returns Nothing
                ' for a key it does not find.
                Label1.Text = My.Resources.ResourceManager.GetString("str" & CStr(vrgLangOffset + 1326))
                Combo1.Enabled = False
                Combo1.BackColor = System.Drawing.SystemColors.Control
                Label1.Enabled = True
                Label2.Enabled = True
                Label3.Enabled = True
                Label4.Enabled = False
                Label5.Enabled = False
                Label6.Enabled = False
                Label7.Enabled = False
                Text1.Enabled = True
                Text1.BackColor = System.Drawing.SystemColors.Window
                Text2.Enabled = False
                Text2.BackColor = System.Drawing.SystemColors.Control
                Text3.Enabled = False
                Text3.BackColor = System.Drawing.SystemColors.Control
                Text4.Enabled = False
                Text4.BackColor = System.Drawing.SystemColors.Control
                Text5.Enabled = False
                Text5.BackColor = System.Drawing.SystemColors.Control
                Text6.Enabled = False
                Text6.BackColor = System.Drawing.SystemColors.Control
                Text7.Enabled = True
                Text7.BackColor = System.Drawing.SystemColors.Window
                Label30.Enabled = True
                Text13.Enabled = True
                Text13.BackColor = System.Drawing.SystemColors.Window
                Label31.Enabled = False
                Text14.Enabled = False
                Text14.BackColor = System.Drawing.SystemColors.Control
                Label50.Enabled = True
                Label53.Enabled = False
                Text29.Enabled = False
                Text30.Enabled = False
                Text29.BackColor = System.Drawing.SystemColors.Control
                Text30.BackColor = System.Drawing.SystemColors.Control
                txtStandardCalcPress.Enabled = False
                txtStandardCalcTemp.Enabled = False
                Label65.Enabled = False
                Label66.Enabled = False
                Label67.Enabled = False
                Label69.Enabled = False
                Label71.Enabled = False
                cmbMedium.Enabled = False
            End If
        End If
        Exit Sub
ERROR_HANDLER: 
		Select Case fngErrHandler(cnmMod,"Option4_CheckedChanged")
			Case cngRepeatCommand
				Err.Clear()
				Resume 
			Case cngNextCommand
				Err.Clear()
				Resume Next
            Case cngExitProc
                Err.Clear()
                Exit Sub

        End Select
	End Sub
	
	''' <summary>
	''' Option5 and Option6 are a pair. This one enables Text8, Text9, Text22 and Check2 with their
	''' labels and disables Combo3 and Combo4. Option6 sets every one of these controls to the
	''' opposite state.
	''' </summary>
	Private Sub Option5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option5.CheckedChanged
        If vrgUseErrHandle = True Then On Error GoTo ERROR_HANDLER
        If eventSender.Checked Then
            Text8.Enabled = True
            Text8.BackColor = System.Drawing.SystemColors.Window
            Text9.Enabled = True
            Text9.BackColor = System.Drawing.SystemColors.Window
            ' Only Enabled is changed for the combos and Text22, so their background colour stays
            ' as it was.
            Combo3.Enabled = False
            Combo4.Enabled = False
            Label19.Enabled = True
            Label20.Enabled = True
            Label17.Enabled = True
            Label18.Enabled = True
            Label21.Enabled = False
            Label22.Enabled = False
            Text22.Enabled = True
            Check2.Enabled = True
            Label58.Enabled = True

        End If
        Exit Sub
ERROR_HANDLER: 
		Select Case fngErrHandler(cnmMod,"Option5_CheckedChanged")
			Case cngRepeatCommand
				Err.Clear()
				Resume 
			Case cngNextCommand
				Err.Clear()
				Resume Next
            Case cngExitProc
                Err.Clear()
                Exit Sub

        End Select
	End Sub
	
	''' <summary>
	''' Mirror of Option5_CheckedChanged. A control added to one list needs the opposite state in
	''' the other.
	''' </summary>
	Private Sub Option6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option6.CheckedChanged
        If vrgUseErrHandle = True Then On Error GoTo ERROR_HANDLER
        If eventSender.Checked Then
            Text8.Enabled = False
            Text8.BackColor = System.Drawing.SystemColors.Control
            Text9.Enabled = False
            Text9.BackColor = System.Drawing.SystemColors.Control
            Combo3.Enabled = True
            Combo4.Enabled = True
            Label19.Enabled = False
            Label20.Enabled = False
            Label17.Enabled = False
            Label18.Enabled = False
            Label21.Enabled = True
            Label22.Enabled = True
            Text22.Enabled = False
            Check2.Enabled = False
            Label58.Enabled = False

        End If
        Exit Sub
ERROR_HANDLER: 
		Select Case fngErrHandler(cnmMod,"Option6_CheckedChanged")
			Case cngRepeatCommand
				Err.Clear()
				Resume 
			Case cngNextCommand
				Err.Clear()
				Resume Next
            Case cngExitProc
                Err.Clear()
                Exit Sub

        End Select
	End Sub
	
	''' <summary>
	''' Moves the rows of cmbConfField, txtValueEntry and lblEntryInfo, which sit 27 pixels apart,
	''' upward by the scroll offset.
	''' </summary>
	Private Sub VScrollBar1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBar1.Scroll
        If vrgUseErrHandle = True Then On Error GoTo ERROR_HANDLER
        Dim scrollValue As Short = CShort(VScrollBar1.Value)

        Dim scrollOffset As Short
        ' Maximum - LargeChange + 1 is the largest value a user can reach by scrolling, and at
        ' that value the offset gets an extra 27, one row height. For example, with Maximum 100
        ' and LargeChange 10, a value of 91 gives an offset of 118, so row 0 sits at -118 and row
        ' 4 at -10.
        If scrollValue = (VScrollBar1.Maximum - VScrollBar1.LargeChange + 1) Then
            scrollOffset = CShort(VScrollBar1.Value + 27)
        Else
            ' Away from the end, the offset equals the value. A value of 54 puts row 0 at -54 and
            ' row 2 at 0, the top of the parent.
            scrollOffset = scrollValue
        End If

        Dim lngCounter As Short
        
        ' The loop bound is inclusive, so vrgCombosVisible + 1 rows are moved. Each of the three
        ' control arrays needs at least that many entries, or the indexing raises an error.
        For lngCounter = 0 To vrgCombosVisible
            ' The inner CShort first overflows at lngCounter 1214, where 1214 * 27 = 32778 leaves
            ' the Short range.
            cmbConfField(lngCounter).Top = CInt(CShort(CShort(lngCounter * 27) - scrollOffset))
            txtValueEntry(lngCounter).Top = CInt(CShort(CShort(lngCounter * 27) - scrollOffset))
            lblEntryInfo(lngCounter).Top = CInt(CShort(CShort(lngCounter * 27) - scrollOffset))
        Next lngCounter

        Exit Sub
ERROR_HANDLER: 
		Select Case fngErrHandler(cnmMod,"VScrollBar1_Scroll")
			Case cngRepeatCommand
				Err.Clear()
				Resume 
			Case cngNextCommand
				Err.Clear()
				Resume Next
            Case cngExitProc
                Err.Clear()
                Exit Sub

        End Select
	End Sub
	
	''' <summary>
	''' The case is chosen by the clicked item's Name, so renaming a toolbar button in the designer
	''' makes its case stop matching without any error.
	''' </summary>
	Private Sub tbToolBar_ButtonClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _tbToolBar_Button3.Click, _tbToolBar_Button2.Click, _tbToolBar_Button1.Click
		Dim Button As System.Windows.Forms.ToolStripItem = CType(eventSender, System.Windows.Forms.ToolStripItem)
		
        If vrgUseErrHandle = True Then On Error GoTo ERROR_HANDLER

        Select Case Button.Name

            Case "_tbToolBar_Button1"
                ' checkbeforeopen updates VorherSpeichern only while ChangeOberfläche is above 0.
                ' Otherwise the flag keeps its earlier value, which is why it is cleared after
                ' each save here.
                checkbeforeopen()
                If VorherSpeichern Then
                    Call mnuFileSave_Click(mnuFileSave, New System.EventArgs())
                    VorherSpeichern = False
                End If
                ' ChangeOberfläche is zeroed before New, so mnuFileNew skips its own prompt and
                ' always resets the form and sFile.
                ChangeOberfläche = 0
                Call mnuFileNew_Click(mnuFileNew, New System.EventArgs())
            Case "_tbToolBar_Button2"
                checkbeforeopen()
                If VorherSpeichern Then
                    ' Both calls run only after a Yes answer, so the form is written to sFile
                    ' before it is cleared. After a No answer the form stays as it is until a
                    ' chosen file is loaded over it.
                    Call mnuFileSave_Click(mnuFileSave, New System.EventArgs())
                    Call mnuFileNew_Click(mnuFileNew, New System.EventArgs())
                    VorherSpeichern = False
                End If

                ' Called with a sender, mnuFileOpen always shows its dialog.
                Call mnuFileOpen_Click(mnuFileOpen, New System.EventArgs())

            Case "_tbToolBar_Button3"
                ' Button3 saves without a prompt, and the save shows its dialog only while sFile
                ' is empty.
                Call mnuFileSave_Click(mnuFileSave, New System.EventArgs())
        End Select
        Exit Sub
ERROR_HANDLER: 

        Select Case fngErrHandler(cnmMod, "tbToolBar_ButtonClick")
            Case cngRepeatCommand
                Err.Clear()
                Resume
            Case cngNextCommand
                Err.Clear()
                Resume Next
            Case cngExitProc
                Err.Clear()
                Exit Sub

        End Select
	End Sub

Public Sub mnuHelpAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHelpAbout.Click
        If vrgUseErrHandle = True Then On Error GoTo ERROR_HANDLER
        ' ShowDialog is modal, so this call waits until the About form is closed.
        frmAbout.ShowDialog()
        Exit Sub
ERROR_HANDLER:
        Select Case fngErrHandler(cnmMod, "mnuHelpAbout_Click")
            Case cngRepeatCommand
                Err.Clear()
                Resume
            Case cngNextCommand
                Err.Clear()
                Resume Next
            Case cngExitProc
                Err.Clear()
                Exit Sub

        End Select
End Sub
	
	Private Sub mnuFilePrint_Click()
		
		MsgBox("Code fuer 'mnuFilePrint_Click' hinzufuegen.")
		
	End Sub
	
	Public Sub mnuFileProperties_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFileProperties.Click
        If vrgUseErrHandle = True Then On Error GoTo ERROR_HANDLER
        ' Modal like the About box, so the main form waits here until the options form closes.
        frmOptions.ShowDialog()
        Exit Sub
ERROR_HANDLER: 
		Select Case fngErrHandler(cnmMod,"mnuFileProperties_Click")
			Case cngRepeatCommand
				Err.Clear()
				Resume 
			Case cngNextCommand
				Err.Clear()
				Resume Next
            Case cngExitProc
                Err.Clear()
                Exit Sub

        End Select
	End Sub
	
    ''' <summary>
    ''' Reads the form into memory, picks a path if none is set, writes the data with SaveDcl and
    ''' shows the path in the status bar.
    ''' </summary>
    Public Sub mnuFileSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFileSave.Click
        Dim SaveFileDialog1 As New SaveFileDialog


        If vrgUseErrHandle = True Then On Error GoTo ERROR_HANDLER



        ' ReadOberflaeche runs before the dialog, so the form is read even when the user then
        ' cancels.
        Call ReadOberflaeche()

        If sFile = "" Then


            With SaveFileDialog1

                .Title = "Speichern"
                .DefaultExt = "dc8"
                .InitialDirectory = My.Application.Info.DirectoryPath & "\calculations\"
                .Filter = "deltaclacPro Files (*.dc8)|*.dc8"
                ' The dialog result is not checked here. A cancel leaves FileName empty, and the
                ' length test below catches that.
                .ShowDialog()

                If Len(.FileName) = 0 Then

                    ' Returning here skips SaveDcl and the status bar update, and sFile stays
                    ' empty.
                    Return
                End If

                sFile = .FileName
            End With

        End If

        Dim intstrlen As Short
        ' A path ending in 5 is rewritten to end in 7, so "calc.dc5" becomes "calc.dc7" and the
        ' .dc5 file itself is not overwritten. A .dc8 or .dc7 path is kept as it is.
        If Microsoft.VisualBasic.Right(sFile, 1) = "5" Then
            intstrlen = Len(sFile)
            sFile = Mid(sFile, 1, intstrlen - 1) & "7"
        End If

        'Save-Routine
        Call SaveDcl()

        ' Status bar item 0 shows the path that was written, including any change from 5 to 7.
        sbStatusBar.Items.Item(0).Text = sFile
        Exit Sub
ERROR_HANDLER:
        Select Case fngErrHandler(cnmMod, "mnuFileSave_Click")
            Case cngRepeatCommand
                Err.Clear()
                Resume
            Case cngNextCommand
                Err.Clear()
                Resume Next
            Case cngExitProc
                Err.Clear()
                Exit Sub

        End Select
    End Sub
	
	Public Sub mnuFileClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFileClose.Click
		
		MsgBox("Code fuer 'mnuFileClose_Click' hinzufuegen.")
		
	End Sub
	
    ''' <summary>
    ''' Lets the user pick a file unless a direct start already set sFile. It then clears the form,
    ''' loads the file with LoadDcl and writes the loaded values back to the controls.
    ''' </summary>
    Public Sub mnuFileOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFileOpen.Click
        Dim OpenFileDialog1 As New OpenFileDialog

        If vrgUseErrHandle = True Then On Error GoTo ERROR_HANDLER

        ' The dialog is shown while no file is set, and always for the menu and the toolbar. A call
        ' without a sender (the start with a file on the command line) opens sFile directly.
        If sFile = "" Or Not eventSender Is Nothing Then

            Dim rvResult As System.Windows.Forms.DialogResult

            With OpenFileDialog1
                .Title = "oeffnen/open"
                .Filter = "deltacalc8web Files (*.dc8; *.dc7; *.dc5)|*.dc8; *.dc7; *.dc5"
                .InitialDirectory = My.Application.Info.DirectoryPath & "\calculations\"
                rvResult = .ShowDialog()

                ' A cancel returns before ResetOberflaeche, so the current form and sFile stay
                ' unchanged.
                If rvResult = DialogResult.Cancel Then
                    Exit Sub
                End If

                If Len(.FileName) = 0 Then

                    Exit Sub
                End If
                sFile = .FileName
            End With


        End If
        ' The form is reset before loading, so no value from the previous calculation stays in a
        ' field that WriteOberflaeche does not set.
        Call ResetOberflaeche()
        Me.Refresh()
        
    
        ' The type is chosen from the last character only. "a.dc5" gives 5, while both "a.dc7" and
        ' "a.dc8" give 7.
        If Microsoft.VisualBasic.Right(sFile, 1) = "5" Then
            LoadFileType = 5
        Else
            LoadFileType = 7
        End If


        'Load-routine
        Call LoadDcl()
        ' SensorType is used as a list index, so it must lie within Combo2's items. An
        ' out-of-range value raises an error before WriteOberflaeche runs.
        Combo2.SelectedIndex = vrgLoadConfig.SensorType
        Call WriteOberflaeche()
        Me.Refresh()

        ' The file dialog can change the process's current directory, so the directory is set back
        ' to the program folder after loading.
        ChDir(My.Application.Info.DirectoryPath)
        Exit Sub
ERROR_HANDLER:
        Select Case fngErrHandler(cnmMod, "mnuFileOpen_Click")
            Case cngRepeatCommand
                Err.Clear()
                Resume
            Case cngNextCommand
                Err.Clear()
                Resume Next
            Case cngExitProc
                Err.Clear()
                Exit Sub

        End Select
    End Sub

    ''' <summary>
    ''' Clears the form and forgets sFile, unless there are recorded changes and the user answers
    ''' Yes to the save prompt.
    ''' </summary>
    Public Sub mnuFileNew_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFileNew.Click
        If vrgUseErrHandle = True Then On Error GoTo ERROR_HANDLER
        If ChangeOberfläche > 0 Then
            Call checkbeforeopen()
            If VorherSpeichern Then
                ' A Yes answer jumps past the reset and returns without saving, leaving the form,
                ' sFile and VorherSpeichern as they are. A No answer falls through and discards
                ' the changes.
                GoTo SKIP_NEW
            End If
        End If

        ChangeOberfläche = 0
        Call ResetOberflaeche()
        ' Emptying sFile makes the next save show its dialog instead of writing to the previous
        ' path.
        sFile = ""
        Me.Refresh()
        Exit Sub
SKIP_NEW:
        Exit Sub
ERROR_HANDLER:
        Select Case fngErrHandler(cnmMod, "mnuFileNew_Click")
            Case cngRepeatCommand
                Err.Clear()
                Resume
            Case cngNextCommand
                Err.Clear()
                Resume Next
            Case cngExitProc
                Err.Clear()
                Exit Sub

        End Select
    End Sub


	
''' <summary>
''' Asks the user with a Yes/No box and stores the answer in VorherSpeichern. When no change is
''' recorded, it neither asks nor touches the flag.
''' </summary>
Public Sub checkbeforeopen()
    ' The variable is declared as Object, so the comparison with MsgBoxResult.Yes below is
    ' late-bound under Option Strict Off.
    Dim Ergebniss As Object
    If ChangeOberfläche > 0 Then
        Ergebniss = MsgBox("bitte speichern", MsgBoxStyle.YesNo)
        If Ergebniss = MsgBoxResult.Yes Then
            VorherSpeichern = True
        Else
            VorherSpeichern = False
        End If
    End If

End Sub

    ''' <summary>
    ''' Returns the controls to their start values. The steps do not depend on each other, so a
    ''' Resume Next answer from the handler skips only the failing assignment and the reset goes on.
    ''' </summary>
    Public Sub ResetOberflaeche()
        If vrgUseErrHandle = True Then On Error GoTo ERROR_HANDLER

        ' Option Strict Off converts 1 to True and 0 to False here. Changing Checked raises
        ' CheckedChanged, so the Option3 and Option4 handlers run if those buttons were checked,
        ' but their Checked test stops them from acting on a cleared button.
        Option1.Checked = 1
        Option2.Checked = 0
        Option3.Checked = 0
        Option4.Checked = 0

        ' SelectedIndex 0 needs at least one item in each combo, and cmbMedium's index 1 needs
        ' two. Otherwise the assignment raises an error.
        Combo1.SelectedIndex = 0
        Text1.Text = ""
        Text2.Text = "1"
        Text7.Text = ""
        Text3.Text = ""
        Text4.Text = ""
        Text5.Text = ""
        Text6.Text = ""
        Text13.Text = ""
        Text14.Text = ""

        ' These defaults are text with a comma as the decimal separator, as is Text15 below.
        Text29.Text = "1,4"
        Text30.Text = "1,4"
        cmbMedium.SelectedIndex = 1

        'Combo 2 Sensor type
        Combo2.SelectedIndex = 0
        Text8.Text = ""
        Text22.Text = ""
        Text9.Text = ""
        Check2.CheckState = CheckState.Unchecked
        Text10.Text = ""
        Text11.Text = ""
        Text15.Text = "1,0000"
        Combo3.SelectedIndex = 0
        Combo4.SelectedIndex = 0
        ' Checking Option5 runs Option5_CheckedChanged when it was not already checked, which
        ' re-enables Text8, Text9 and the rest of its group.
        Option5.Checked = 1
        Option6.Checked = 0

        Text16.Text = ""
        Combo9.SelectedIndex = 0
        Text17.Text = ""
        Combo11.SelectedIndex = 0
        Text18.Text = ""
        Combo8.SelectedIndex = 0
        Text19.Text = ""
        Check1.CheckState = CheckState.Unchecked
        Text20.Text = ""
        Text21.Text = ""
        Combo10.SelectedIndex = 0
        Text37.Text = ""
        Check4.CheckState = CheckState.Unchecked

        ' Check4 is always cleared above. Whether it can be ticked again, and whether Option19 can
        ' be chosen, follows CheckRegister.
        If CheckRegister = True Then
            Check4.Enabled = True

        Else
            Check4.Enabled = False


        End If

        If CheckRegister = True Then
            Option19.Enabled = True

        Else
            Option19.Enabled = False


        End If

        Text23.Text = ""
        Text24.Text = ""
        Text25.Text = ""
        Text26.Text = ""
        Text27.Text = ""
        Text28.Text = ""
        ' Status bar item 1 is cleared, while item 0, which a save fills with the path, is left as
        ' it is.
        sbStatusBar.Items(1).Text = ""
        Text31.Text = ""
        Text32.Text = ""
        Text33.Text = ""
        Text34.Text = ""
        Text35.Text = ""

        ' Mid keeps at most the first 16 characters of the current time formatted as text.
        Text36.Text = Mid(Format(Now, ""), 1, 16)


        Combo5.SelectedIndex = 0
        Combo6.SelectedIndex = 0
        Combo7.SelectedIndex = 0
        Combo12.SelectedIndex = 0
        Combo13.SelectedIndex = 0
        Option14.Checked = 1
        Option11.Checked = 0
        Option12.Checked = 0
        Check3.CheckState = CheckState.Unchecked

        Option7.Checked = 1

        Label62.Tag = 1581

        txtCodeDisplay.Text = ""
        txtCodeDisplay.BackColor = Color.Red

        Exit Sub
ERROR_HANDLER:
        Select Case fngErrHandler(cnmMod, "ResetOberflaeche")
            Case cngRepeatCommand
                Err.Clear()
                Resume
            Case cngNextCommand
                Err.Clear()
                Resume Next
            Case cngExitProc
                Err.Clear()
                Exit Sub

        End Select

    End Sub
End Class
