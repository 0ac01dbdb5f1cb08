' Binds the thirty configuration combo boxes, labels and value text boxes on fraConfigSelect into
' the arrays cmbConfField, lblEntryInfo and txtValueEntry. Every selection, text and focus-loss
' event from those controls is sent to a shared handler that takes only the control's number, and
' every per-control wrapper returns at once while vrgInit is True. The rest drives the online
' property lookup through IConn: doRetrieve_Click checks pressure and temperature and asks for
' results, tmrInetCheck and Option19 show the connection state in the status bar, and Option19
' switches the input fields from manual entry to lookup mode. The wrapper numbers match the array
' slots that subgInitControls fills, so that sub has to run before those arrays are read by index.
Imports mlwebcrawl
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Non-VB6 Differnces"
    ' the internet get connector is now an object. this extension facilitates instantiation within this form.

#End Region

    '========================================================================================
    ' The procedures, functions and subs in this class are arraged in the order
    ' they appear in the form just because it makes it easier to 
    ' keep track of them... that's all...!!!!
    '========================================================================================

    Public Sub subgInitControls()

        Dim I As Integer
        ' The local handler is installed only when vrgUseErrHandle is set; otherwise any error
        ' here goes straight up to the caller.
        If vrgUseErrHandle Then
            On Error GoTo perr
        End If

        ' The bound 29 gives thirty slots per array, numbered 0 to 29. A missing combo or label
        ' name leaves Nothing in its slot without an error, while a missing text box name fails at
        ' the Visible assignment below.
        For I = 0 To 29
            ' Combos
            Dim tmpString1 As String
            ' Str puts a leading space in front of a non-negative number, so Trim is needed: for I
            ' = 7, Str gives " 7" and the key becomes cmbConfField_7.
            tmpString1 = "cmbConfField_" & Trim(Str(I))
            ' ReDim Preserve grows the array by one slot on each pass and keeps the controls
            ' already stored, so after the loop each array has upper bound 29.
            ReDim Preserve cmbConfField(I)
            ' The string indexer of Controls matches the control's Name among the direct children
            ' of fraConfigSelect only, so a control placed inside another container within the
            ' frame is not found.
            cmbConfField(I) = fraConfigSelect.Controls(tmpString1)
            ' Labels
            tmpString1 = "lblEntryInfo_" & Trim(Str(I))
            ReDim Preserve lblEntryInfo(I)
            lblEntryInfo(I) = fraConfigSelect.Controls(tmpString1)
            ' values entered
            tmpString1 = "txtValueEntry_" & Trim(Str(I))
            ReDim Preserve txtValueEntry(I)
            ' The text box is hidden once through the collection and again through its array slot
            ' below. Both refer to the same control, so every value entry box starts hidden
            ' whatever the designer set.
            fraConfigSelect.Controls(tmpString1).Visible = False
            txtValueEntry(I) = fraConfigSelect.Controls(tmpString1)
            txtValueEntry(I).Visible = False
        Next

        On Error GoTo 0
        ' Exit Sub keeps the normal path from running on into the perr block.
        Exit Sub

perr:
        ' The handler's answer picks the recovery. cngRepeatCommand runs the failing statement again,
        ' cngNextCommand carries on with the statement after it, and cngExitProc leaves the sub. Any
        ' other value falls through to the end of the sub without resuming.
        Select Case fngErrHandler(cnmMod, "subgInitControls")
            ' Resume retries the statement that raised the error, so the loop continues only if
            ' that statement now succeeds. If the handler keeps giving this answer for a lasting
            ' error, the same statement repeats.
            Case cngRepeatCommand
                Err.Clear()
                Resume
            Case cngNextCommand
                Err.Clear()
                ' Resume Next skips the failing statement. For example, a failed lookup leaves
                ' that array slot as Nothing, and the loop carries on with the next assignment.
                Resume Next
            Case cngExitProc
                Err.Clear()
                On Error GoTo 0
                Exit Sub
        End Select
        On Error GoTo 0

    End Sub
    ''' <summary>
    ''' Each of the thirty combo wrappers differs only in the number it passes. That number equals
    ''' the control's name suffix and its slot in cmbConfField.
    ''' </summary>
    Private Sub cmbConfField_0_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_0.SelectedIndexChanged
        ' the inbuilt mechanism of VB6 for this kind of thing also works under VB.NET.
        ' this is an example of some code that was fully re-written to preserve
        ' the existing structure and function of the app, with the secondary effect of
        ' making the code recycled and short...!
        ' The name 'EventArgs.Index was a special feature of VB6 that does not exist in VB.NET
        ' thus, in this instance it was necessary to add a numbers as a parameter to the removed 'EventArgs.Index
        ' the same code is then executed on every event.

        Dim ffxNumber As Short = 0
        ' While vrgInit is True the event is ignored, so changes made while that flag is set never
        ' reach the shared handler.
        If vrgInit Then Exit Sub
        ' The shared handler receives only this Short index, not the sender, so the index alone
        ' tells it which field changed.
        cmbConfField_SelectedIndexChanged(ffxNumber)

    End Sub

    ''' <summary>
    ''' The Handles clause binds this wrapper to cmbConfField_1 alone, so a new combo needs its own
    ''' wrapper with its own number.
    ''' </summary>
    Private Sub cmbConfField_1_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_1.SelectedIndexChanged
        Dim ffxNumber As Short = 1
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    Private Sub cmbConfField_2_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_2.SelectedIndexChanged
        Dim ffxNumber As Short = 2
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    Private Sub cmbConfField_3_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_3.SelectedIndexChanged
        Dim ffxNumber As Short = 3
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    Private Sub cmbConfField_4_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_4.SelectedIndexChanged
        Dim ffxNumber As Short = 4
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    Private Sub cmbConfField_5_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_5.SelectedIndexChanged
        Dim ffxNumber As Short = 5
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    Private Sub cmbConfField_6_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_6.SelectedIndexChanged
        Dim ffxNumber As Short = 6
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    Private Sub cmbConfField_7_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_7.SelectedIndexChanged
        Dim ffxNumber As Short = 7
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    Private Sub cmbConfField_8_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_8.SelectedIndexChanged
        Dim ffxNumber As Short = 8
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    Private Sub cmbConfField_9_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_9.SelectedIndexChanged
        Dim ffxNumber As Short = 9
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    ''' <summary>
    ''' From here on the numbers have two digits and are written out by hand. A copied wrapper that
    ''' keeps an old number would route its events to the wrong slot.
    ''' </summary>
    Private Sub cmbConfField_10_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_10.SelectedIndexChanged
        Dim ffxNumber As Short = 10
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    Private Sub cmbConfField_11_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_11.SelectedIndexChanged
        Dim ffxNumber As Short = 11
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    Private Sub cmbConfField_12_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_12.SelectedIndexChanged
        Dim ffxNumber As Short = 12
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    Private Sub cmbConfField_13_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_13.SelectedIndexChanged
        Dim ffxNumber As Short = 13
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    Private Sub cmbConfField_14_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_14.SelectedIndexChanged
        Dim ffxNumber As Short = 14
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    Private Sub cmbConfField_15_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_15.SelectedIndexChanged
        Dim ffxNumber As Short = 15
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    Private Sub cmbConfField_16_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_16.SelectedIndexChanged
        Dim ffxNumber As Short = 16
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    Private Sub cmbConfField_17_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_17.SelectedIndexChanged
        Dim ffxNumber As Short = 17
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    Private Sub cmbConfField_18_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_18.SelectedIndexChanged
        Dim ffxNumber As Short = 18
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    Private Sub cmbConfField_19_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_19.SelectedIndexChanged
        Dim ffxNumber As Short = 19
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    Private Sub cmbConfField_20_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_20.SelectedIndexChanged
        Dim ffxNumber As Short = 20
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    Private Sub cmbConfField_21_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_21.SelectedIndexChanged
        Dim ffxNumber As Short = 21
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    Private Sub cmbConfField_22_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_22.SelectedIndexChanged
        Dim ffxNumber As Short = 22
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    Private Sub cmbConfField_23_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_23.SelectedIndexChanged
        Dim ffxNumber As Short = 23
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    Private Sub cmbConfField_24_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_24.SelectedIndexChanged
        Dim ffxNumber As Short = 24
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    Private Sub cmbConfField_25_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_25.SelectedIndexChanged
        Dim ffxNumber As Short = 25
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    Private Sub cmbConfField_26_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_26.SelectedIndexChanged
        Dim ffxNumber As Short = 26
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    Private Sub cmbConfField_27_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_27.SelectedIndexChanged
        Dim ffxNumber As Short = 27
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    Private Sub cmbConfField_28_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_28.SelectedIndexChanged
        Dim ffxNumber As Short = 28
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    ''' <summary>
    ''' Index 29 is the last wrapper and matches the loop bound in subgInitControls. Adding a
    ''' thirty-first field means raising that bound as well as adding wrappers.
    ''' </summary>
    Private Sub cmbConfField_29_SelectedIndexChanged(ByVal sender As Object, ByVal EventArgs As System.EventArgs) Handles cmbConfField_29.SelectedIndexChanged
        Dim ffxNumber As Short = 29
        If vrgInit Then Exit Sub
        cmbConfField_SelectedIndexChanged(ffxNumber)
    End Sub

    ''' <summary>
    ''' Leave fires each time focus moves off the box, whether or not the text changed, so
    ''' txtValueEntry_Leave may run with unchanged text.
    ''' </summary>
    Private Sub txtValueEntry_0_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_0.Leave
        Dim ffxNumber As Short = 0
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    ''' <summary>
    ''' TextChanged fires on every edit and on every assignment to Text from code, so
    ''' txtValueEntry_TextChanged can run many times before Leave. Text set while vrgInit is True
    ''' does not reach it.
    ''' </summary>
    Private Sub txtValueEntry_0_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_0.TextChanged
        Dim ffxNumber As Short = 0
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    ''' <summary>
    ''' Each text box has a Leave wrapper and a TextChanged wrapper, and both must carry the same
    ''' index for a given box.
    ''' </summary>
    Private Sub txtValueEntry_1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_1.Leave
        Dim ffxNumber As Short = 1
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_1.TextChanged
        Dim ffxNumber As Short = 1
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    Private Sub txtValueEntry_2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_2.Leave
        Dim ffxNumber As Short = 2
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_2.TextChanged
        Dim ffxNumber As Short = 2
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    Private Sub txtValueEntry_3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_3.Leave
        Dim ffxNumber As Short = 3
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_3.TextChanged
        Dim ffxNumber As Short = 3
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    Private Sub txtValueEntry_4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_4.Leave
        Dim ffxNumber As Short = 4
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_4.TextChanged
        Dim ffxNumber As Short = 4
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    Private Sub txtValueEntry_5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_5.Leave
        Dim ffxNumber As Short = 5
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_5.TextChanged
        Dim ffxNumber As Short = 5
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    Private Sub txtValueEntry_6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_6.Leave
        Dim ffxNumber As Short = 6
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_6.TextChanged
        Dim ffxNumber As Short = 6
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    Private Sub txtValueEntry_7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_7.Leave
        Dim ffxNumber As Short = 7
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_7.TextChanged
        Dim ffxNumber As Short = 7
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    Private Sub txtValueEntry_8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_8.Leave
        Dim ffxNumber As Short = 8
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_8_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_8.TextChanged
        Dim ffxNumber As Short = 8
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    Private Sub txtValueEntry_9_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_9.Leave
        Dim ffxNumber As Short = 9
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_9_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_9.TextChanged
        Dim ffxNumber As Short = 9
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    Private Sub txtValueEntry_10_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_10.Leave
        Dim ffxNumber As Short = 10
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_10_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_10.TextChanged
        Dim ffxNumber As Short = 10
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    Private Sub txtValueEntry_11_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_11.Leave
        Dim ffxNumber As Short = 11
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_11_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_11.TextChanged
        Dim ffxNumber As Short = 11
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    Private Sub txtValueEntry_12_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_12.Leave
        Dim ffxNumber As Short = 12
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_12_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_12.TextChanged
        Dim ffxNumber As Short = 12
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    Private Sub txtValueEntry_13_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_13.Leave
        Dim ffxNumber As Short = 13
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_13_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_13.TextChanged
        Dim ffxNumber As Short = 13
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    ''' <summary>
    ''' The pattern is unchanged for the remaining boxes: one Leave and one TextChanged wrapper per
    ''' index, each guarded by vrgInit.
    ''' </summary>
    Private Sub txtValueEntry_14_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_14.Leave
        Dim ffxNumber As Short = 14
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_14_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_14.TextChanged
        Dim ffxNumber As Short = 14
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    Private Sub txtValueEntry_15_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_15.Leave
        Dim ffxNumber As Short = 15
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_15_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_15.TextChanged
        Dim ffxNumber As Short = 15
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    Private Sub txtValueEntry_16_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_16.Leave
        Dim ffxNumber As Short = 16
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_16_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_16.TextChanged
        Dim ffxNumber As Short = 16
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    Private Sub txtValueEntry_17_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_17.Leave
        Dim ffxNumber As Short = 17
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_17_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_17.TextChanged
        Dim ffxNumber As Short = 17
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    Private Sub txtValueEntry_18_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_18.Leave
        Dim ffxNumber As Short = 18
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_18_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_18.TextChanged
        Dim ffxNumber As Short = 18
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    Private Sub txtValueEntry_19_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_19.Leave
        Dim ffxNumber As Short = 19
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_19_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_19.TextChanged
        Dim ffxNumber As Short = 19
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    Private Sub txtValueEntry_20_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_20.Leave
        Dim ffxNumber As Short = 20
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_20_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_20.TextChanged
        Dim ffxNumber As Short = 20
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    Private Sub txtValueEntry_21_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_21.Leave
        Dim ffxNumber As Short = 21
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_21_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_21.TextChanged
        Dim ffxNumber As Short = 21
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    Private Sub txtValueEntry_22_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_22.Leave
        Dim ffxNumber As Short = 22
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_22_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_22.TextChanged
        Dim ffxNumber As Short = 22
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    Private Sub txtValueEntry_23_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_23.Leave
        Dim ffxNumber As Short = 23
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_23_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_23.TextChanged
        Dim ffxNumber As Short = 23
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    Private Sub txtValueEntry_24_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_24.Leave
        Dim ffxNumber As Short = 24
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_24_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_24.TextChanged
        Dim ffxNumber As Short = 24
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    Private Sub txtValueEntry_25_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_25.Leave
        Dim ffxNumber As Short = 25
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_25_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_25.TextChanged
        Dim ffxNumber As Short = 25
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    Private Sub txtValueEntry_26_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_26.Leave
        Dim ffxNumber As Short = 26
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_26_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_26.TextChanged
        Dim ffxNumber As Short = 26
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    Private Sub txtValueEntry_27_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_27.Leave
        Dim ffxNumber As Short = 27
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_27_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_27.TextChanged
        Dim ffxNumber As Short = 27
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    Private Sub txtValueEntry_28_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_28.Leave
        Dim ffxNumber As Short = 28
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_28_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_28.TextChanged
        Dim ffxNumber As Short = 28
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    ''' <summary>
    ''' Index 29 is the last pair and matches the upper bound of txtValueEntry.
    ''' </summary>
    Private Sub txtValueEntry_29_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_29.Leave
        Dim ffxNumber As Short = 29
        If vrgInit Then Exit Sub
        txtValueEntry_Leave(ffxNumber)
    End Sub

    Private Sub txtValueEntry_29_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValueEntry_29.TextChanged
        Dim ffxNumber As Short = 29
        If vrgInit Then Exit Sub
        txtValueEntry_TextChanged(ffxNumber)
    End Sub

    ''' <summary>
    ''' Clicking the fraAccess frame asks for a password and shows fraTest only when the answer
    ''' equals a fixed string. Cancel returns an empty string, which like any other non-matching
    ''' answer leaves the frame hidden.
    ''' </summary>
    Private Sub fraAccess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fraAccess.Click
        Dim strPass As String = ""
        strPass = InputBox("Password for Tests", "", "", -1, -1)
        If strPass = "GG2327" Then
            ' Nothing in this handler hides fraTest again, so it stays visible after one match.
            fraTest.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Reads pressure from Text16 and temperature from Text17 and hands both, with the chosen
    ''' medium, to IConn. It then shows the raw text last retrieved. A zero, or text that is not a
    ''' number, is treated like an empty field, while negative values pass the checks.
    ''' </summary>
    Private Sub doRetrieve_Click(sender As System.Object, e As System.EventArgs) Handles doRetrieve.Click
        Dim myString As String
        ' Both values start at 0, which also marks a missing or non-numeric entry in the checks
        ' below.
        Dim mypressure As Double = 0
        Dim mytemperature As Double = 0
        ' clear the 'lblerror' label
        lblError.Text = ""
        ' check for input:
        ' pressure
        If Text16.Text <> "" Then
            ' CDbl parses with the current culture; text that is not a number stays 0 and gets the
            ' message for 0.
            If IsNumeric(Text16.Text) Then mypressure = CDbl(Text16.Text)
            If mypressure = 0 Then
                lblError.Text = "Pressure = '0'!"
                ' Returning here leaves IConn untouched, so a failed check sends no parameters at
                ' all.
                Exit Sub
            End If
        Else
            lblError.Text = "Pressure field is empty!"
            Exit Sub
        End If

        ' temperature
        If Text17.Text <> "" Then
            ' Temperature follows the same rules and is checked only after pressure has passed, so
            ' at most one error message is shown.
            If IsNumeric(Text17.Text) Then mytemperature = CDbl(Text17.Text)
            ' Only exactly 0 is rejected here; -10, for example, passes and is sent on.
            If mytemperature = 0 Then
                lblError.Text = "Temperature = '0'!"
                Exit Sub
            End If
        Else
            lblError.Text = "Temperature field is empty!"
            Exit Sub
        End If
        ' set the parameters:
        IConn.setPressure(CStr(mypressure))
        IConn.setTemperature(CStr(mytemperature))
        ' cmbMedium must have an item selected, because SelectedItem is read without a check and
        ' ToString on Nothing raises an error.
        IConn.setMedium(cmbMedium.SelectedItem.ToString)
        ' create new string array, set some test parameters
        ' they'll be ignored by the processing function
        Dim myParamList(2) As String
        ' myParamList(2) declares three slots, 0 to 2. Only the first two are filled, so slot 2
        ' stays Nothing.
        myParamList(0) = "Test1"
        myParamList(1) = "Test2"
        ' test if there is internet
        Debug.Print(CStr(IConn.isConnected()))
        ' actual worker:
        Dim myReturn As Dictionary(Of String, Double) = IConn.getTheResults("", myParamList)
        Dim mule As KeyValuePair(Of String, Double)
        ' With an empty map the loop is skipped. Otherwise each pair goes to the debug output as
        ' its name, a space and its value.
        If myReturn.Values.Count > 0 Then
            For Each mule In myReturn
                Debug.Print(mule.Key & " " & CStr(mule.Value))
            Next
        End If
        ' get the last return
        resultDisplay.Text = IConn.getLastRetrieved()
    End Sub

    ''' <summary>
    ''' Each tick makes a fresh isConnected call, so the panel can lag behind a change in connection
    ''' by up to one timer interval.
    ''' </summary>
    Private Sub tmrInetCheck_Tick(sender As System.Object, e As System.EventArgs) Handles tmrInetCheck.Tick
        ' modify the status bar as a function of internet status
        If IConn.isConnected() Then
            ' Uses the same colours and texts as Option19_CheckedChanged, so the panel looks the
            ' same whichever of the two last set it.
            _sbStatusBar_Panel2.ForeColor = Color.CornflowerBlue
            _sbStatusBar_Panel2.Text = "Connected"
        Else
            _sbStatusBar_Panel2.ForeColor = Color.IndianRed
            _sbStatusBar_Panel2.Text = "No Internet"
        End If
    End Sub

    Private Sub tmrCheckTime_Tick(sender As System.Object, e As System.EventArgs) Handles tmrCheckTime.Tick
        ' The tick only raises vrmTmrTick. This handler never clears it, so the flag stays True
        ' until some other code resets it.
        vrmTmrTick = True
    End Sub

    Private Sub Option19_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Option19.CheckedChanged
        ' The handler acts only when Option19 becomes checked; when it becomes unchecked, the If
        ' fails and nothing happens.
        If Option19.Checked Then
            ' MediumDetermineMode is set before the connection test, so it is already True when
            ' the no-connection branch runs.
            MediumDetermineMode = True
            ' modify the status bar as a function of internet status
            If IConn.isConnected() Then
                _sbStatusBar_Panel2.ForeColor = Color.CornflowerBlue
                _sbStatusBar_Panel2.Text = "Connected"
                ' btnGetValues is enabled only in the connected branch and disabled in the other,
                ' so its state follows the check made at the moment of switching.
                btnGetValues.Enabled = True
            Else
                ' The message key is "str" followed by vrgLangOffset + 1844. For example, an
                ' offset of 10000 reads "str11844".
                MsgBox(My.Resources.ResourceManager.GetString("str" & CStr(vrgLangOffset + 1844)))
                ' Without a connection the list takes over: Option1's handler sets its fields, and
                ' the lookup's field changes below are skipped.
                Option1.Checked = True
                _sbStatusBar_Panel2.ForeColor = Color.IndianRed
                _sbStatusBar_Panel2.Text = "No Internet"
                btnGetValues.Enabled = False
                ' Exit Sub stops here, before any of the field changes below.
                Exit Sub
            End If
            ' From here on the manual-entry controls are disabled and the lookup inputs enabled.
            ' Combo1 gets the Window background, while the text boxes below get the Control
            ' background.
            Combo1.Enabled = False
            Combo1.BackColor = System.Drawing.SystemColors.Window
            ' set display to "disabled"
            Label1.Enabled = False
            Label2.Enabled = False
            Label3.Enabled = False
            Label4.Enabled = False
            Label5.Enabled = False
            Label6.Enabled = False
            Label7.Enabled = False
            ' Each disabled text box also gets SystemColors.Control as its background so that it
            ' looks greyed out. Text29 and Text30 are disabled first and recoloured together at
            ' the end of the block.
            Text1.Enabled = False
            Text1.BackColor = System.Drawing.SystemColors.Control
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
            Text7.Enabled = False
            Text7.BackColor = System.Drawing.SystemColors.Control
            Label30.Enabled = False
            Text13.Enabled = False
            Text13.BackColor = System.Drawing.SystemColors.Control
            Label31.Enabled = False
            Text14.Enabled = False
            Text14.BackColor = System.Drawing.SystemColors.Control
            Label50.Enabled = False
            Label53.Enabled = False
            Text29.Enabled = False
            Text30.Enabled = False
            Text29.BackColor = System.Drawing.SystemColors.Control
            Text30.BackColor = System.Drawing.SystemColors.Control

            ' Enabling here goes one way only: nothing in this handler disables these controls
            ' again, so switching back has to be undone by other code.
            txtStandardCalcPress.Enabled = True
            txtStandardCalcTemp.Enabled = True

            Label65.Enabled = True
            Label66.Enabled = True
            ' added 2015.10.16 - display the static input options
            Label67.Enabled = True
            Label69.Enabled = True
            Label71.Enabled = True

            ' cmbMedium is enabled last. doRetrieve_Click reads its SelectedItem directly, so a
            ' medium has to be chosen before a retrieval is started.
            cmbMedium.Enabled = True

        End If
    End Sub

End Class
