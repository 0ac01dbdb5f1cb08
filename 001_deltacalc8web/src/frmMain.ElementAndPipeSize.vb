Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Deklaration"
#End Region

#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' Handles three groups of events on the main form: a button that opens the file named by
    ''' vrgPDFFile through the shell, a Combo2 selection that rearranges label and text box pairs
    ''' and loads a sensor configuration for some entries, and a Combo3 selection that looks up an
    ''' inner diameter and wall thickness by Combo3 row and Combo4 column. The handlers share
    ''' module-level state: vrgUseErrHandle arms error handling, vrgLangOffset picks resource
    ''' strings, and the two dpelement fields hold the looked-up pair. Combo2 for indices 1 to 8,
    ''' and Combo3 while Option6 is checked, finish by calling cmbConfField_SelectedIndexChanged(0)
    ''' after their own updates, so that call sees the new state. Each handler passes run-time
    ''' errors to fngErrHandler, whose return code picks retry, continue or exit.
    ''' </summary>
    Public WithEvents Text11 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' First input of the Combo2 layouts, paired with Label23 and Label26. It is visible for Combo2
    ''' index 1 and for indices 9 and above, and unlike Text11 the Combo2 handler never clears its
    ''' text, so its contents stay across selections.
    ''' </summary>
    Public WithEvents Text10 As System.Windows.Forms.TextBox
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' Gate for the table lookup. While it is unchecked, Combo3_SelectedIndexChanged leaves the two
    ''' dpelement fields, Text8, Text9 and Combo4 untouched.
    ''' </summary>
    Public WithEvents Option6 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Receives the looked-up inner diameter as text produced by Str. Text9 receives the wall
    ''' thickness the same way.
    ''' </summary>
    Public WithEvents Text8 As System.Windows.Forms.TextBox
    Public WithEvents Text9 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Column selector of the lookup table. Within every row a higher column never gives a thinner
    ''' wall, and for rows 15 to 22 the Combo3 handler moves it back when the chosen column has no
    ''' entry.
    ''' </summary>
    Public WithEvents Combo4 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Row selector of the lookup table, indices 0 to 22. The outside diameters of the rows rise
    ''' from 17.2 at row 0 to 1016 at row 22, so rows run from smallest to largest.
    ''' </summary>
    Public WithEvents Combo3 As System.Windows.Forms.ComboBox
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Combo2 As System.Windows.Forms.ComboBox
    Public WithEvents Label29 As System.Windows.Forms.Label
#End Region

    ''' <summary>
    ''' Opens the file at vrgPDFFile with the program the shell associates with it, using this
    ''' form's window as parent.
    ''' </summary>
    Private Sub cmdPDFShow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPDFShow.Click
        ' The handler is armed only when vrgUseErrHandle is set. Otherwise a run-time error
        ' propagates to the caller as usual.
        If vrgUseErrHandle Then On Error GoTo errHandler
        ' Checked first, so a missing file gets a message that names its path.
        If vrgFileSys.FileExists(vrgPDFFile) Then
            ' The result of ShellExecute is not inspected here, so a launch that fails after the
            ' existence check shows no message.
            ShellExecute(Me.Handle.ToInt32, "Open", vrgPDFFile, "", "", SW_SHOWNORMAL)
        Else
            MsgBox("Did not find file: " & vrgPDFFile & "!")
        End If
        On Error GoTo 0
        ' Leaves before the errHandler label, so the recovery code runs only when an error jumps
        ' there.
        Exit Sub
errHandler:
        ' The result of fngErrHandler picks the recovery. cngNextCommand continues with the statement
        ' after the one that failed, and cngExitProc leaves the sub. Any other value falls through
        ' to the end of the sub.
        Select Case fngErrHandler(cnmMod, "cmdPDFShow_Click")
            ' Err.Clear and then Resume run the failed statement again. If it fails again, control
            ' comes back to errHandler, so retries go on for as long as fngErrHandler answers with
            ' this code.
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
        ' Reached only for a code that none of the cases handles. The handler is disarmed and the
        ' sub ends without retrying or continuing.
        On Error GoTo 0
    End Sub

    Private Sub Combo1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Shows the input fields each entry of Combo2 needs. Indices 0 and 2 to 8 hide the extra
    ''' fields. Index 1 and indices above 9 show one label and text box pair. Index 9 shows both
    ''' pairs. Frame2 is hidden only for index 1.
    ''' </summary>
    Private Sub Combo2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo2.SelectedIndexChanged
        ' Armed before the vrgInit test, so while vrgUseErrHandle is set, an error anywhere in the
        ' layout work goes to fngErrHandler.
        If vrgUseErrHandle Then On Error GoTo errHandler
        ' While vrgInit is set, the selection may change without any field being rearranged or the
        ' sensor configuration being reloaded.
        If vrgInit Then Exit Sub
        ' With no selection (index -1) none of the layout blocks match, so the fields keep their
        ' current state. Only fraConfigSelect is hidden and Label29 is set.
        If Combo2.SelectedIndex = 0 Then
            ' This block and the block for indices 2 to 8 set the same seven properties to the
            ' same values. A change to one of these layouts leaves the other as it was.
            Label23.Visible = False
            Text10.Visible = False
            Label26.Visible = False
            Label24.Visible = False
            Text11.Visible = False
            Label27.Visible = False
            Frame2.Visible = True
        End If
        If Combo2.SelectedIndex = 1 Then
            ' Resource keys are "str" plus vrgLangOffset plus a base number, so the offset picks
            ' the language block. With an offset of 0 this reads "str1481".
            Label23.Text = My.Resources.ResourceManager.GetString("str" & CStr(vrgLangOffset + 1481))
            ' Index 1 and indices above 9 read the same keys, 1481 and 1511, and differ only in
            ' Frame2, which index 1 hides.
            Label23.Visible = True
            Text10.Visible = True
            Label26.Text = My.Resources.ResourceManager.GetString("str" & CStr(vrgLangOffset + 1511))
            Label26.Visible = True
            Label24.Visible = False
            Text11.Visible = False
            Label27.Visible = False
            Frame2.Visible = False
        End If
        ' Both bounds are exclusive, so this block covers indices 2 to 8.
        If Combo2.SelectedIndex > 1 And Combo2.SelectedIndex < 9 Then
            Label23.Visible = False
            Text10.Visible = False
            Label26.Visible = False
            Label24.Visible = False
            Text11.Visible = False
            Label27.Visible = False
            Frame2.Visible = True
        End If
        If Combo2.SelectedIndex = 9 Then
            ' Index 9 reads keys one lower than the single-pair layout, 1480 and 1510 instead of
            ' 1481 and 1511, so its first label pair carries different text. With an offset of 0
            ' this reads "str1480".
            Label23.Text = My.Resources.ResourceManager.GetString("str" & CStr(vrgLangOffset + 1480))
            Label23.Visible = True
            Text10.Visible = True
            Label26.Text = My.Resources.ResourceManager.GetString("str" & CStr(vrgLangOffset + 1510))
            Label26.Visible = True
            Label24.Text = My.Resources.ResourceManager.GetString("str" & CStr(vrgLangOffset + 1490))
            Label24.Visible = True
            ' Cleared on each switch to index 9, so a value typed for an earlier selection is not
            ' carried over.
            Text11.Text = ""
            Text11.Visible = True
            Label27.Text = My.Resources.ResourceManager.GetString("str" & CStr(vrgLangOffset + 1520))
            Label27.Visible = True
            Frame2.Visible = True
        End If
        ' There is no upper bound, so every entry after index 9 gets this layout.
        If Combo2.SelectedIndex > 9 Then
            Label23.Text = My.Resources.ResourceManager.GetString("str" & CStr(vrgLangOffset + 1481))
            Label23.Visible = True
            Text10.Visible = True
            Label26.Text = My.Resources.ResourceManager.GetString("str" & CStr(vrgLangOffset + 1511))
            Label26.Visible = True
            Label24.Visible = False
            Text11.Visible = False
            Label27.Visible = False
            Frame2.Visible = True
        End If
        ' Index 1 falls both in this range and in the single-pair layout above. It therefore gets
        ' the configuration frame while Frame2 stays hidden.
        If Combo2.SelectedIndex > 0 And Combo2.SelectedIndex < 9 Then
            ' Shown for indices 1 to 8, the same entries that reload the sensor configuration
            ' below.
            fraConfigSelect.Visible = True
            ' vrgSensorType takes the item's display text, so renaming a list entry changes the
            ' value passed to fncgChangeConfigSensor.
            vrgSensorType = Combo2.SelectedItem.ToString
            Call fncgChangeConfigSensor(vrgSensorType, vrgLanguageDesc)
            ' Runs after fncgChangeConfigSensor, so it acts on the configuration for the newly
            ' chosen entry.
            cmbConfField_SelectedIndexChanged(0)
        Else
            ' For index 0, for index 9 and above, and for -1, the frame is hidden and
            ' vrgSensorType keeps the value it held before, because it is assigned only in the
            ' branch above.
            fraConfigSelect.Visible = False
        End If
        ' The label key follows the index. An offset of 0 and index 3 give "str1533", and index -1
        ' gives "str1529".
        Me.Label29.Text = My.Resources.ResourceManager.GetString("str" & CStr(vrgLangOffset + 1530 + Combo2.SelectedIndex))
        On Error GoTo 0
        Exit Sub
errHandler:
        ' Same recovery codes as in cmdPDFShow_Click.
        Select Case fngErrHandler(cnmMod, "Combo2_SelectedIndexChanged")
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
    ''' Fills in the inner diameter and wall thickness from the row chosen in Combo3 and the column
    ''' chosen in Combo4. Nothing is changed unless Option6 is checked.
    ''' </summary>
    Private Sub Combo3_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo3.SelectedIndexChanged
        ' Armed before the Option6 test, so the MsgBox calls and the Combo4 changes below also run
        ' under fngErrHandler.
        If vrgUseErrHandle Then On Error GoTo errHandler
        ' While this is unchecked the handler does nothing: no field, text box or Combo4 change,
        ' and no call to cmbConfField_SelectedIndexChanged.
        If Option6.Checked = True Then
            ' Within a row, the inner diameter plus twice the wall thickness gives the same
            ' outside diameter in every column. Row 0 gives 13.6 + 2 × 1.8 = 17.2 and 13.2 + 2 ×
            ' 2.0 = 17.2. Row 12 gives 207.3 + 2 × 5.9 = 219.1 and 187.1 + 2 × 16.0 = 219.1. A
            ' thicker wall therefore lowers the inner diameter by twice the added thickness.
            If Combo3.SelectedIndex = 0 Then
                ' A "less than" test also matches Combo4 index -1. So with no column selected,
                ' rows 0 to 18 take their first pair. Rows 19 to 22 test "= 0" and assign nothing
                ' in that case.
                If Combo4.SelectedIndex < 7 Then
                    dpelementInnendurchmesserA = 13.6#
                    dpelementWandstaerkeRohrleitung = 1.8#
                End If
                If Combo4.SelectedIndex = 7 Then
                    dpelementInnendurchmesserA = 13.2#
                    dpelementWandstaerkeRohrleitung = 2.0#
                End If
            End If
            ' Rows 1 and 2 ignore Combo4 and assign one pair for every column, index -1 included.
            ' Row 1 gives 17.2 + 2 × 2.0 = 21.3 and row 2 gives 22.3 + 2 × 2.3 = 26.9.
            If Combo3.SelectedIndex = 1 Then
                dpelementInnendurchmesserA = 17.2#
                dpelementWandstaerkeRohrleitung = 2.0#
            End If
            If Combo3.SelectedIndex = 2 Then
                dpelementInnendurchmesserA = 22.3#
                dpelementWandstaerkeRohrleitung = 2.3#
            End If
            If Combo3.SelectedIndex = 3 Then
                ' The columns that share a row's first pair narrow as rows grow: columns 0 to 6 in
                ' rows 0, 3 and 4, columns 0 to 5 in rows 5 and 6, columns 0 to 4 in rows 7 to 11,
                ' columns 0 to 2 in rows 12 to 14, columns 0 and 1 in rows 15 to 18, and column 0
                ' alone in rows 19 to 22.
                If Combo4.SelectedIndex < 7 Then
                    dpelementInnendurchmesserA = 28.5#
                    dpelementWandstaerkeRohrleitung = 2.6#
                End If
                If Combo4.SelectedIndex = 7 Then
                    dpelementInnendurchmesserA = 27.9#
                    dpelementWandstaerkeRohrleitung = 2.9#
                End If
            End If
            If Combo3.SelectedIndex = 4 Then
                If Combo4.SelectedIndex < 7 Then
                    dpelementInnendurchmesserA = 37.2#
                    dpelementWandstaerkeRohrleitung = 2.6#
                End If
                If Combo4.SelectedIndex = 7 Then
                    dpelementInnendurchmesserA = 36.6#
                    dpelementWandstaerkeRohrleitung = 2.9#
                End If
            End If
            If Combo3.SelectedIndex = 5 Then
                ' Row 5 gives columns 6 and 7 their own pairs, and both keep the outside diameter:
                ' 43.1 + 2 × 2.6 = 48.3 and 41.1 + 2 × 3.6 = 48.3.
                If Combo4.SelectedIndex < 6 Then
                    dpelementInnendurchmesserA = 43.1#
                    dpelementWandstaerkeRohrleitung = 2.6#
                End If
                If Combo4.SelectedIndex = 6 Then
                    dpelementInnendurchmesserA = 42.5#
                    dpelementWandstaerkeRohrleitung = 2.9#
                End If
                If Combo4.SelectedIndex = 7 Then
                    dpelementInnendurchmesserA = 41.1#
                    dpelementWandstaerkeRohrleitung = 3.6#
                End If
            End If
            If Combo3.SelectedIndex = 6 Then
                ' Row 6 gives 54.5 + 2 × 2.9 = 60.3 in columns 0 to 5 and 52.3 + 2 × 4.0 = 60.3 in
                ' column 7, a check value when editing this row.
                If Combo4.SelectedIndex < 6 Then
                    dpelementInnendurchmesserA = 54.5#
                    dpelementWandstaerkeRohrleitung = 2.9#
                End If
                If Combo4.SelectedIndex = 6 Then
                    dpelementInnendurchmesserA = 53.9#
                    dpelementWandstaerkeRohrleitung = 3.2#
                End If
                If Combo4.SelectedIndex = 7 Then
                    dpelementInnendurchmesserA = 52.3#
                    dpelementWandstaerkeRohrleitung = 4.0#
                End If
            End If
            If Combo3.SelectedIndex = 7 Then
                ' Row 7 gives 70.3 + 2 × 2.9 = 76.1 in columns 0 to 4, and column 7 gives 66.1 + 2
                ' × 5.0 = 76.1.
                If Combo4.SelectedIndex < 5 Then
                    dpelementInnendurchmesserA = 70.3#
                    dpelementWandstaerkeRohrleitung = 2.9#
                End If
                If Combo4.SelectedIndex = 5 Then
                    dpelementInnendurchmesserA = 69.7#
                    dpelementWandstaerkeRohrleitung = 3.2#
                End If
                If Combo4.SelectedIndex = 6 Then
                    dpelementInnendurchmesserA = 68.9#
                    dpelementWandstaerkeRohrleitung = 3.6#
                End If
                If Combo4.SelectedIndex = 7 Then
                    dpelementInnendurchmesserA = 66.1#
                    dpelementWandstaerkeRohrleitung = 5.0#
                End If
            End If
            If Combo3.SelectedIndex = 8 Then
                If Combo4.SelectedIndex < 5 Then
                    dpelementInnendurchmesserA = 82.5#
                    dpelementWandstaerkeRohrleitung = 3.2#
                End If
                If Combo4.SelectedIndex = 5 Then
                    dpelementInnendurchmesserA = 81.7#
                    dpelementWandstaerkeRohrleitung = 3.6#
                End If
                If Combo4.SelectedIndex = 6 Then
                    dpelementInnendurchmesserA = 80.9#
                    dpelementWandstaerkeRohrleitung = 4.0#
                End If
                If Combo4.SelectedIndex = 7 Then
                    dpelementInnendurchmesserA = 76.3#
                    dpelementWandstaerkeRohrleitung = 6.3#
                End If
            End If
            If Combo3.SelectedIndex = 9 Then
                If Combo4.SelectedIndex < 5 Then
                    dpelementInnendurchmesserA = 107.1#
                    dpelementWandstaerkeRohrleitung = 3.6#
                End If
                If Combo4.SelectedIndex = 5 Then
                    dpelementInnendurchmesserA = 106.3#
                    dpelementWandstaerkeRohrleitung = 4.0#
                End If
                If Combo4.SelectedIndex = 6 Then
                    dpelementInnendurchmesserA = 104.3#
                    dpelementWandstaerkeRohrleitung = 5.0#
                End If
                If Combo4.SelectedIndex = 7 Then
                    dpelementInnendurchmesserA = 98.3#
                    dpelementWandstaerkeRohrleitung = 8.0#
                End If
            End If
            If Combo3.SelectedIndex = 10 Then
                ' Row 10 gives 131.7 + 2 × 4.0 = 139.7, matched by 119.7 + 2 × 10.0 = 139.7 in
                ' column 7.
                If Combo4.SelectedIndex < 5 Then
                    dpelementInnendurchmesserA = 131.7#
                    dpelementWandstaerkeRohrleitung = 4.0#
                End If
                If Combo4.SelectedIndex = 5 Then
                    dpelementInnendurchmesserA = 130.7#
                    dpelementWandstaerkeRohrleitung = 4.5#
                End If
                If Combo4.SelectedIndex = 6 Then
                    dpelementInnendurchmesserA = 127.1#
                    dpelementWandstaerkeRohrleitung = 6.3#
                End If
                If Combo4.SelectedIndex = 7 Then
                    dpelementInnendurchmesserA = 119.7#
                    dpelementWandstaerkeRohrleitung = 10.0#
                End If
            End If
            If Combo3.SelectedIndex = 11 Then
                If Combo4.SelectedIndex < 5 Then
                    dpelementInnendurchmesserA = 159.3#
                    dpelementWandstaerkeRohrleitung = 4.5#
                End If
                If Combo4.SelectedIndex = 5 Then
                    dpelementInnendurchmesserA = 157.1#
                    dpelementWandstaerkeRohrleitung = 5.6#
                End If
                If Combo4.SelectedIndex = 6 Then
                    dpelementInnendurchmesserA = 154.1#
                    dpelementWandstaerkeRohrleitung = 7.1#
                End If
                If Combo4.SelectedIndex = 7 Then
                    dpelementInnendurchmesserA = 143.3#
                    dpelementWandstaerkeRohrleitung = 12.5#
                End If
            End If
            If Combo3.SelectedIndex = 12 Then
                ' In rows 12 to 14 columns 3 and 4 carry the same pair. Rows 21 and 22 repeat
                ' their pair in columns 1 and 2.
                If Combo4.SelectedIndex < 3 Then
                    dpelementInnendurchmesserA = 207.3#
                    dpelementWandstaerkeRohrleitung = 5.9#
                End If
                If Combo4.SelectedIndex = 3 Then
                    dpelementInnendurchmesserA = 206.5#
                    dpelementWandstaerkeRohrleitung = 6.3#
                End If
                If Combo4.SelectedIndex = 4 Then
                    dpelementInnendurchmesserA = 206.5#
                    dpelementWandstaerkeRohrleitung = 6.3#
                End If
                If Combo4.SelectedIndex = 5 Then
                    dpelementInnendurchmesserA = 204.9#
                    dpelementWandstaerkeRohrleitung = 7.1#
                End If
                If Combo4.SelectedIndex = 6 Then
                    dpelementInnendurchmesserA = 199.1#
                    dpelementWandstaerkeRohrleitung = 10.0#
                End If
                If Combo4.SelectedIndex = 7 Then
                    dpelementInnendurchmesserA = 187.1#
                    dpelementWandstaerkeRohrleitung = 16.0#
                End If
            End If
            If Combo3.SelectedIndex = 13 Then
                ' Row 13 gives 260.4 + 2 × 6.3 = 273.0, and column 7 gives 233.0 + 2 × 20.0 =
                ' 273.0.
                If Combo4.SelectedIndex < 3 Then
                    dpelementInnendurchmesserA = 260.4#
                    dpelementWandstaerkeRohrleitung = 6.3#
                End If
                If Combo4.SelectedIndex = 3 Then
                    dpelementInnendurchmesserA = 258.8#
                    dpelementWandstaerkeRohrleitung = 7.1#
                End If
                If Combo4.SelectedIndex = 4 Then
                    dpelementInnendurchmesserA = 258.8#
                    dpelementWandstaerkeRohrleitung = 7.1#
                End If
                If Combo4.SelectedIndex = 5 Then
                    dpelementInnendurchmesserA = 255.4#
                    dpelementWandstaerkeRohrleitung = 8.8#
                End If
                If Combo4.SelectedIndex = 6 Then
                    dpelementInnendurchmesserA = 248.0#
                    dpelementWandstaerkeRohrleitung = 12.5#
                End If
                If Combo4.SelectedIndex = 7 Then
                    dpelementInnendurchmesserA = 233.0#
                    dpelementWandstaerkeRohrleitung = 20.0#
                End If
            End If
            If Combo3.SelectedIndex = 14 Then
                ' Row 14 gives 309.7 + 2 × 7.1 = 323.9, equal to 279.5 + 2 × 22.2 in column 7.
                If Combo4.SelectedIndex < 3 Then
                    dpelementInnendurchmesserA = 309.7#
                    dpelementWandstaerkeRohrleitung = 7.1#
                End If
                If Combo4.SelectedIndex = 3 Then
                    dpelementInnendurchmesserA = 307.9#
                    dpelementWandstaerkeRohrleitung = 8.0#
                End If
                If Combo4.SelectedIndex = 4 Then
                    dpelementInnendurchmesserA = 307.9#
                    dpelementWandstaerkeRohrleitung = 8.0#
                End If
                If Combo4.SelectedIndex = 5 Then
                    dpelementInnendurchmesserA = 301.9#
                    dpelementWandstaerkeRohrleitung = 11.0#
                End If
                If Combo4.SelectedIndex = 6 Then
                    dpelementInnendurchmesserA = 295.5#
                    dpelementWandstaerkeRohrleitung = 14.2#
                End If
                If Combo4.SelectedIndex = 7 Then
                    dpelementInnendurchmesserA = 279.5#
                    dpelementWandstaerkeRohrleitung = 22.2#
                End If
            End If
            If Combo3.SelectedIndex = 15 Then
                ' Row 15 shares its first pair only in columns 0 and 1, giving 341.4 + 2 × 7.1 =
                ' 355.6. Columns 2 and 3 also repeat one pair between them.
                If Combo4.SelectedIndex < 2 Then
                    dpelementInnendurchmesserA = 341.4#
                    dpelementWandstaerkeRohrleitung = 7.1#
                End If
                If Combo4.SelectedIndex = 2 Then
                    dpelementInnendurchmesserA = 339.6#
                    dpelementWandstaerkeRohrleitung = 8.0#
                End If
                If Combo4.SelectedIndex = 3 Then
                    dpelementInnendurchmesserA = 339.6#
                    dpelementWandstaerkeRohrleitung = 8.0#
                End If
                If Combo4.SelectedIndex = 4 Then
                    dpelementInnendurchmesserA = 338.0#
                    dpelementWandstaerkeRohrleitung = 8.8#
                End If
                If Combo4.SelectedIndex = 5 Then
                    dpelementInnendurchmesserA = 330.6#
                    dpelementWandstaerkeRohrleitung = 12.5#
                End If
                If Combo4.SelectedIndex = 6 Then
                    dpelementInnendurchmesserA = 323.6#
                    dpelementWandstaerkeRohrleitung = 16.0#
                End If
                If Combo4.SelectedIndex = 7 Then
                    ' For rows 15 to 22 the highest columns have no table entry. The user is told,
                    ' and Combo4 is moved back to the last column that has one. Setting
                    ' SelectedIndex raises Combo4's SelectedIndexChanged event.
                    MsgBox("keine Normmaße vorhanden, no standard values availabel")
                    Combo4.SelectedIndex = 6
                End If
            End If
            If Combo3.SelectedIndex = 16 Then
                If Combo4.SelectedIndex < 2 Then
                    dpelementInnendurchmesserA = 392.2#
                    dpelementWandstaerkeRohrleitung = 7.1#
                End If
                If Combo4.SelectedIndex = 2 Then
                    dpelementInnendurchmesserA = 390.4#
                    dpelementWandstaerkeRohrleitung = 8.0#
                End If
                If Combo4.SelectedIndex = 3 Then
                    dpelementInnendurchmesserA = 388.8#
                    dpelementWandstaerkeRohrleitung = 8.8#
                End If
                If Combo4.SelectedIndex = 4 Then
                    dpelementInnendurchmesserA = 384.4#
                    dpelementWandstaerkeRohrleitung = 11.0#
                End If
                If Combo4.SelectedIndex = 5 Then
                    dpelementInnendurchmesserA = 378.0#
                    dpelementWandstaerkeRohrleitung = 14.2#
                End If
                ' "Above 5" covers columns 6 and 7. No pair is assigned for them in this call, so
                ' Text8 and Text9 below receive whatever the two fields hold when reached, after
                ' Combo4 has been moved back.
                If Combo4.SelectedIndex > 5 Then
                    MsgBox("keine Normmaße vorhanden, no standard values availabel")
                    Combo4.SelectedIndex = 5
                End If
            End If
            If Combo3.SelectedIndex = 17 Then
                If Combo4.SelectedIndex < 2 Then
                    dpelementInnendurchmesserA = 493.8#
                    dpelementWandstaerkeRohrleitung = 7.1#
                End If
                If Combo4.SelectedIndex = 2 Then
                    dpelementInnendurchmesserA = 492.0#
                    dpelementWandstaerkeRohrleitung = 8.0#
                End If
                If Combo4.SelectedIndex = 3 Then
                    dpelementInnendurchmesserA = 488.0#
                    dpelementWandstaerkeRohrleitung = 10.0#
                End If
                If Combo4.SelectedIndex = 4 Then
                    dpelementInnendurchmesserA = 479.6#
                    dpelementWandstaerkeRohrleitung = 14.2#
                End If
                ' The last column with an entry falls as rows grow: 6 in row 15, 5 in row 16, 4 in
                ' row 17 and 3 in rows 18 to 22. Each row moves Combo4 back to that column.
                If Combo4.SelectedIndex > 4 Then
                    MsgBox("keine Normmaße vorhanden, no standard values available")
                    Combo4.SelectedIndex = 4
                End If
            End If
            If Combo3.SelectedIndex = 18 Then
                If Combo4.SelectedIndex < 2 Then
                    dpelementInnendurchmesserA = 595.8#
                    dpelementWandstaerkeRohrleitung = 7.1#
                End If
                If Combo4.SelectedIndex = 2 Then
                    dpelementInnendurchmesserA = 592.4#
                    dpelementWandstaerkeRohrleitung = 8.8#
                End If
                If Combo4.SelectedIndex = 3 Then
                    dpelementInnendurchmesserA = 588.0#
                    dpelementWandstaerkeRohrleitung = 11.0#
                End If
                If Combo4.SelectedIndex > 3 Then
                    MsgBox("keine Normmaße vorhanden, no standard values available")
                    Combo4.SelectedIndex = 3
                End If
            End If
            If Combo3.SelectedIndex = 19 Then
                ' Rows 19 to 22 test column 0 by equality. Index -1 also fails the "> 3" test, so
                ' with no column selected no message appears and Combo4 stays at -1.
                If Combo4.SelectedIndex = 0 Then
                    dpelementInnendurchmesserA = 696.8#
                    dpelementWandstaerkeRohrleitung = 7.1#
                End If
                If Combo4.SelectedIndex = 1 Then
                    dpelementInnendurchmesserA = 695.0#
                    dpelementWandstaerkeRohrleitung = 8.0#
                End If
                If Combo4.SelectedIndex = 2 Then
                    dpelementInnendurchmesserA = 693.4#
                    dpelementWandstaerkeRohrleitung = 8.8#
                End If
                If Combo4.SelectedIndex = 3 Then
                    dpelementInnendurchmesserA = 686.0#
                    dpelementWandstaerkeRohrleitung = 12.5#
                End If
                If Combo4.SelectedIndex > 3 Then
                    MsgBox("keine Normmaße vorhanden, no standard values available")
                    Combo4.SelectedIndex = 3
                End If
            End If
            If Combo3.SelectedIndex = 20 Then
                If Combo4.SelectedIndex = 0 Then
                    dpelementInnendurchmesserA = 798.8#
                    dpelementWandstaerkeRohrleitung = 7.1#
                End If
                If Combo4.SelectedIndex = 1 Then
                    dpelementInnendurchmesserA = 797.0#
                    dpelementWandstaerkeRohrleitung = 8.0#
                End If
                If Combo4.SelectedIndex = 2 Then
                    dpelementInnendurchmesserA = 793.0#
                    dpelementWandstaerkeRohrleitung = 10.0#
                End If
                If Combo4.SelectedIndex = 3 Then
                    dpelementInnendurchmesserA = 784.6#
                    dpelementWandstaerkeRohrleitung = 14.2#
                End If
                If Combo4.SelectedIndex > 3 Then
                    MsgBox("keine Normmaße vorhanden, no standard values available")
                    Combo4.SelectedIndex = 3
                End If
            End If
            If Combo3.SelectedIndex = 21 Then
                ' Row 21 gives 899.8 + 2 × 7.1 = 914.0 and 882.0 + 2 × 16.0 = 914.0.
                If Combo4.SelectedIndex = 0 Then
                    dpelementInnendurchmesserA = 899.8#
                    dpelementWandstaerkeRohrleitung = 7.1#
                End If
                If Combo4.SelectedIndex = 1 Then
                    dpelementInnendurchmesserA = 894.0#
                    dpelementWandstaerkeRohrleitung = 10.0#
                End If
                If Combo4.SelectedIndex = 2 Then
                    dpelementInnendurchmesserA = 894.0#
                    dpelementWandstaerkeRohrleitung = 10.0#
                End If
                If Combo4.SelectedIndex = 3 Then
                    dpelementInnendurchmesserA = 882.0#
                    dpelementWandstaerkeRohrleitung = 16.0#
                End If
                If Combo4.SelectedIndex > 3 Then
                    MsgBox("keine Normmaße vorhanden, no standard values available")
                    Combo4.SelectedIndex = 3
                End If
            End If
            ' Option6 is tested again here. The text box update and the refresh below sit inside
            ' this block, so they run after every row above, not only after row 22.
            If Option6.Checked = True Then
                If Combo3.SelectedIndex = 22 Then
                    ' Row 22 gives 1001.8 + 2 × 7.1 = 1016.0 and 981.0 + 2 × 17.5 = 1016.0, the
                    ' largest outside diameter in the table.
                    If Combo4.SelectedIndex = 0 Then
                        dpelementInnendurchmesserA = 1001.8#
                        dpelementWandstaerkeRohrleitung = 7.1#
                    End If
                    If Combo4.SelectedIndex = 1 Then
                        dpelementInnendurchmesserA = 996.0#
                        dpelementWandstaerkeRohrleitung = 10.0#
                    End If
                    If Combo4.SelectedIndex = 2 Then
                        dpelementInnendurchmesserA = 996.0#
                        dpelementWandstaerkeRohrleitung = 10.0#
                    End If
                    If Combo4.SelectedIndex = 3 Then
                        dpelementInnendurchmesserA = 981.0#
                        dpelementWandstaerkeRohrleitung = 17.5#
                    End If
                    If Combo4.SelectedIndex > 3 Then
                        MsgBox("keine Normmaße vorhanden, no standard values available")
                        Combo4.SelectedIndex = 3
                    End If
                End If
                ' Str always writes a period as the decimal separator and puts a leading space
                ' before a positive number. So 13.6 appears as " 13.6" whatever the regional
                ' settings. If Combo3 matched no row (index -1 or above 22), the values from
                ' before this call are written again.
                Text8.Text = Str(dpelementInnendurchmesserA)
                Text9.Text = Str(dpelementWandstaerkeRohrleitung)
                ' Called only after Text8 and Text9 hold the new values.
                cmbConfField_SelectedIndexChanged(0)
            End If
        End If
        On Error GoTo 0
        Exit Sub
errHandler:
        ' Same recovery codes as in cmdPDFShow_Click.
        Select Case fngErrHandler(cnmMod, "Combo3_SelectedIndexChanged")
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

End Class
