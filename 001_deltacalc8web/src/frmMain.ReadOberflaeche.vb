' Copies the form's inputs into shared fields for a flow calculation and checks them, converting
' pressure and temperature by the selected unit and collecting localized error texts in
' ReadOberflaecheError. It also handles value entries by re-running limit checks, builds drawing
' file names from the selected configuration codes to show matching PDF and JPG files, and ends
' the program from the menu. Each routine sends runtime errors to its errHandler only when
' vrgUseErrHandle is set. Otherwise errors go to the caller. fngErrHandler's result then chooses
' between retrying the statement, skipping it or leaving.
Imports deltacalc8web.My.Resources

Partial Public Class frmMain
    Inherits Form

    ''' <summary>
    ''' Reads every control first and validates afterwards, because the checks test the converted
    ''' fields. An empty ReadOberflaecheError after the call means that no check failed.
    ''' </summary>
    Public Sub ReadOberflaeche()
        Dim strValue As String
        If vrgUseErrHandle Then
            On Error GoTo errHandler
        End If

        ' Cleared on each call, because every failed check below appends to this text and never
        ' replaces it.
        ReadOberflaecheError = ""
        MediumOption1 = Option1.Checked
        MediumOption2 = Option2.Checked
        MediumOption3 = Option3.Checked
        MediumOption4 = Option4.Checked
        MediumOption5 = Option19.Checked
        str_check(txtStandardCalcPress.Text)
        CalcNormDichtePressUsed = Val(txtStandardCalcPress.Text)
        str_check(txtStandardCalcTemp.Text)
        CalcNormDichteTempUsed = Val(txtStandardCalcTemp.Text)
        ' The medium combo's index and its item text are both kept. The index can be read without
        ' a selection, but the text cannot.
        DetermineMedium = cmbMedium.SelectedIndex
        ' A selection is required here. With none, SelectedItem is Nothing and ToString raises an
        ' error, which goes to errHandler only when vrgUseErrHandle is set.
        MediumMediumsNameDetermine = cmbMedium.SelectedItem.ToString

        dpelementGegenlager = 0
        ' The code is the type text followed by the code text. A code ending in "GE" or "GE1" sets
        ' dpelementGegenlager to 1: "ABC/GE1" gives 1, "ABCGE2" gives 0.
        dpelementProductcode = txtTypeInfo.Text & txtCodeDisplay.Text
        If Microsoft.VisualBasic.Right(dpelementProductcode, 3) = "GE1" Then dpelementGegenlager = 1
        If Microsoft.VisualBasic.Right(dpelementProductcode, 2) = "GE" Then dpelementGegenlager = 1
        If Microsoft.VisualBasic.Right(dpelementProductcode, 3) = "/GE" Then dpelementGegenlager = 1
        If Microsoft.VisualBasic.Right(dpelementProductcode, 4) = "/GE1" Then dpelementGegenlager = 1


        MediumMedium = Combo1.SelectedIndex
        ' Each text goes through str_check before Val. Val reads only a leading number with "." as
        ' the decimal separator, so an empty or non-numeric entry becomes 0. The checks below
        ' treat that 0 as a missing value.
        strValue = Text1.Text
        str_check(strValue)
        MediumNormdichte1 = Val(strValue)
        strValue = Text2.Text
        str_check(strValue)
        MediumKompressibilitaet = Val(strValue)
        strValue = Text7.Text
        str_check(strValue)
        MediumViskositaet1 = Val(strValue)
        strValue = Text3.Text
        str_check(strValue)
        MediumKritischeTemperatur = Val(strValue)
        strValue = Text4.Text
        str_check(strValue)
        MediumKritischerDruck = Val(strValue)
        strValue = Text5.Text
        str_check(strValue)
        MediumNormdichte2 = Val(strValue)
        strValue = Text6.Text
        str_check(strValue)
        MediumViskositaet2 = Val(strValue)
        strValue = Text29.Text
        str_check(strValue)
        MediumIsentropenkoeffizient1 = Val(strValue)
        strValue = Text30.Text
        str_check(strValue)
        MediumIsentropenkoeffizient2 = Val(strValue)

        MediumMediumsname1 = Text13.Text
        MediumMediumsname2 = Text14.Text

        dpelementEpsilon66 = Option16.Checked
        dpelementEpsilon100 = Option15.Checked
        ' Option16 gives a factor of 2/3. Anything else, including neither option being checked,
        ' gives 1.
        If dpelementEpsilon66 Then
            dpelementEpsilonFaktor = 2 / 3
        Else
            dpelementEpsilonFaktor = 1
        End If

        ' Text10 has a meaning that depends on the element type index. Index 1 or above 9 makes it
        ' the orifice diameter, and index 9 makes it the flow coefficient. With any other index,
        ' neither field is written, so the earlier value stays.
        dpelementPrimaerelementTyp = Combo2.SelectedIndex
        strValue = Text10.Text
        str_check(strValue)
        If Combo2.SelectedIndex = 1 Then dpelementOeffnungsdurchmesser = Val(strValue)
        If Combo2.SelectedIndex = 9 Then dpelementDurchflusszahl = Val(strValue)
        If Combo2.SelectedIndex > 9 Then dpelementOeffnungsdurchmesser = Val(strValue)
        strValue = Text11.Text
        str_check(strValue)
        dpelementSondenbreite = Val(strValue)
        strValue = Text15.Text
        str_check(strValue)
        ' Text15 fills two fields. The wall thickness set here is overwritten further down by
        ' Text9.
        dpelementImproveIT = Val(strValue)
        dpelementWandstaerkeRohrleitung = Val(strValue)
        dpelementOption1 = Option5.Checked
        dpelementOption2 = Option6.Checked
        dpelementRohrDN = Combo3.SelectedIndex
        dpelementRohrPN = Combo4.SelectedIndex
        ' MediumOption5 was read from Option19 above, before this step enables or disables
        ' Option19, so the change only affects later reads.
        If CheckRegister Then
            Check4.Enabled = True
        Else
            Check4.Enabled = False
        End If
        If CheckRegister Then
            Option19.Enabled = True
        Else
            Option19.Enabled = False
        End If
        strValue = Text8.Text
        str_check(strValue)
        dpelementInnendurchmesserA = Val(strValue)
        strValue = Text22.Text
        str_check(strValue)
        dpelementInnendurchmesserB = Val(strValue)
        ' CheckState is stored as a number: 1 means Checked, and the rectangle check below tests
        ' for 1.
        dpelementRechteck = Check2.CheckState
        strValue = Text9.Text
        str_check(strValue)
        dpelementWandstaerkeRohrleitung = Val(strValue)

        strValue = Text16.Text
        str_check(strValue)
        flowdataDruck = Val(strValue)
        flowdatapunit = Combo9.SelectedIndex
        flowdatadpunit = Combo10.SelectedIndex
        flowdatatunit = Combo11.SelectedIndex
        strValue = Text37.Text
        str_check(strValue)
        ' The entered value is divided by 10, so 250 is stored as 25.
        flowdataDp = Val(strValue) / 10
        flowdataSolver = Check4.CheckState
        flowdataOption1 = Option17.Checked
        flowdataOption2 = Option18.Checked

        ' Index 0 leaves the pressure unchanged. Index 1 multiplies by 100, index 2 divides by
        ' 1000, index 3 divides by 10 and index 4 multiplies by 6.89476. For example, 2 with index
        ' 1 becomes 200, and 10 with index 4 becomes 68.9476.
        If flowdatapunit = 3 Then flowdataDruck = flowdataDruck / 10
        If flowdatapunit = 1 Then flowdataDruck = flowdataDruck * 100
        If flowdatapunit = 2 Then flowdataDruck = flowdataDruck / 1000
        If flowdatapunit = 4 Then flowdataDruck = flowdataDruck * 6.89476

        strValue = Text17.Text
        str_check(strValue)
        flowdataTemperature = Val(strValue)
        ' The result is in degrees Celsius. Index 1 subtracts 273.15 (293.15 becomes 20), and
        ' index 2 uses (F - 32) / 1.8 (68 becomes 20).
        If flowdatatunit = 0 Then flowdataTemperature = flowdataTemperature
        If flowdatatunit = 1 Then flowdataTemperature = flowdataTemperature - 273.15
        If flowdatatunit = 2 Then flowdataTemperature = (flowdataTemperature - 32) / 1.8
        strValue = Text18.Text
        str_check(strValue)
        flowdataQausl = Val(strValue)
        flowdataCheck = Check1.CheckState
        ' Index 0 means no unit is chosen and is reported as an error below.
        flowdataQunit = Combo8.SelectedIndex                 'Qunit
        strValue = Text19.Text
        str_check(strValue)
        flowdataQmax = Val(strValue)
        strValue = Text20.Text
        str_check(strValue)
        flowdataQnorm = Val(strValue)
        strValue = Text21.Text
        str_check(strValue)
        flowdataQmin = Val(strValue)

        AdressNotesBemerkungen = Text12.Text
        AdressNotesFirma1 = Text23.Text
        AdressNotesFirma2 = Text24.Text
        AdressNotesName = Text25.Text
        AdressNotesstrasse = Text26.Text
        AdressNotesPLZOrt = Text27.Text
        AdressNotesTelFax = Text28.Text
        AdressNotesProjekt = Text31.Text
        AdressNotesAuftragsnummer = Text32.Text
        AdressNotesTAG = Text33.Text
        AdressNotesseriennummer = Text34.Text
        AdressNotesZeugnisse = Text35.Text
        AdressNotesDatum = Text36.Text

        ' Each message is a resource string keyed "str" plus vrgLangOffset + n, so the offset
        ' picks the language block; with an offset of 0 and n = 1296 the key is "str1296".
        ' Messages are joined without separators, and the same text can appear more than once.
        If MediumOption1 And MediumMedium = 0 Then
            ReadOberflaecheError = ReadOberflaecheError & resourcemanager.getstring("str" & vrgLangOffset + 1296)
        End If

        ' The checks for the second and fourth medium options test the first set of density and
        ' viscosity fields. The third medium option tests the second set and the critical values.
        If MediumOption2 Then
            If MediumNormdichte1 = 0 Then
                ReadOberflaecheError = ReadOberflaecheError & resourcemanager.getstring("str" & vrgLangOffset + 1297)
            End If
            If MediumViskositaet1 = 0 Then
                ReadOberflaecheError = ReadOberflaecheError & resourcemanager.getstring("str" & vrgLangOffset + 1298)
            End If
            If MediumKompressibilitaet = 0 Then
                ReadOberflaecheError = ReadOberflaecheError & resourcemanager.getstring("str" & vrgLangOffset + 1299)
            End If
            If MediumIsentropenkoeffizient1 = 0 Then
                ReadOberflaecheError = ReadOberflaecheError & resourcemanager.getstring("str" & vrgLangOffset + 1300)
            End If
        End If
        If MediumOption3 Then
            If MediumNormdichte2 = 0 Then
                ReadOberflaecheError = ReadOberflaecheError & resourcemanager.getstring("str" & vrgLangOffset + 1297)
            End If
            If MediumViskositaet2 = 0 Then
                ReadOberflaecheError = ReadOberflaecheError & resourcemanager.getstring("str" & vrgLangOffset + 1298)
            End If
            If MediumKritischerDruck = 0 Then
                ReadOberflaecheError = ReadOberflaecheError & resourcemanager.getstring("str" & vrgLangOffset + 1301)
            End If
            If MediumKritischeTemperatur = 0 Then
                ReadOberflaecheError = ReadOberflaecheError & resourcemanager.getstring("str" & vrgLangOffset + 1302)
            End If
            If MediumIsentropenkoeffizient2 = 0 Then
                ReadOberflaecheError = ReadOberflaecheError & resourcemanager.getstring("str" & vrgLangOffset + 1300)
            End If
        End If
        If MediumOption4 Then
            If MediumNormdichte1 = 0 Then
                ReadOberflaecheError = ReadOberflaecheError & resourcemanager.getstring("str" & vrgLangOffset + 1297)
            End If
            If MediumViskositaet1 = 0 Then
                ReadOberflaecheError = ReadOberflaecheError & resourcemanager.getstring("str" & vrgLangOffset + 1298)
            End If
        End If
        If dpelementPrimaerelementTyp = 0 Then
            ReadOberflaecheError = ReadOberflaecheError & resourcemanager.getstring("str" & vrgLangOffset + 1303)
        End If
        ' A type 1 element does not need inner diameter A. Its orifice diameter is checked
        ' separately below.
        If dpelementInnendurchmesserA = 0 And dpelementPrimaerelementTyp <> 1 Then
            ReadOberflaecheError = ReadOberflaecheError & resourcemanager.getstring("str" & vrgLangOffset + 1304)
        End If
        If dpelementRechteck = 1 And dpelementInnendurchmesserB = 0 Then
            ReadOberflaecheError = ReadOberflaecheError & resourcemanager.getstring("str" & vrgLangOffset + 1305)
        End If
        If dpelementPrimaerelementTyp = 1 And dpelementOeffnungsdurchmesser = 0 Then
            ReadOberflaecheError = ReadOberflaecheError & resourcemanager.getstring("str" & vrgLangOffset + 1823)
        End If
        If dpelementPrimaerelementTyp > 9 And dpelementOeffnungsdurchmesser = 0 Then
            ReadOberflaecheError = ReadOberflaecheError & resourcemanager.getstring("str" & vrgLangOffset + 1823)
        End If
        ' The empty branch skips the pressure check only when the first medium option is set with
        ' medium index 3. Every other case needs a nonzero pressure.
        If MediumOption1 And MediumMedium = 3 Then
        Else
            If flowdataDruck = 0 Then
                ReadOberflaecheError = ReadOberflaecheError & resourcemanager.getstring("str" & vrgLangOffset + 1308)
            End If
        End If
        If flowdataQausl = 0 Then
            ReadOberflaecheError = ReadOberflaecheError & resourcemanager.getstring("str" & vrgLangOffset + 1309)
        End If
        If flowdataQunit = 0 Then
            ReadOberflaecheError = ReadOberflaecheError & resourcemanager.getstring("str" & vrgLangOffset + 1310)
        End If
        ' With Check1 checked, the maximum, normal and minimum flows are all required, and each
        ' missing one adds its own message.
        If flowdataCheck = 1 And flowdataQmax = 0 Then
            ReadOberflaecheError = ReadOberflaecheError & resourcemanager.getstring("str" & vrgLangOffset + 1311)
        End If
        If flowdataCheck = 1 And flowdataQnorm = 0 Then
            ReadOberflaecheError = ReadOberflaecheError & resourcemanager.getstring("str" & vrgLangOffset + 1312)
        End If
        If flowdataCheck = 1 And flowdataQmin = 0 Then
            ReadOberflaecheError = ReadOberflaecheError & resourcemanager.getstring("str" & vrgLangOffset + 1313)
        End If
        ' Medium indexes 2 to 4 with the first medium option cannot use flow unit indexes 0 to 2.
        ' Index 0 also produces the missing-unit message above.
        If MediumOption1 And MediumMedium < 5 And MediumMedium > 1 And flowdataQunit < 3 Then
            ReadOberflaecheError = ReadOberflaecheError & resourcemanager.getstring("str" & vrgLangOffset + 1314)
        End If
        If MediumOption4 And flowdataQunit < 3 Then
            ReadOberflaecheError = ReadOberflaecheError & resourcemanager.getstring("str" & vrgLangOffset + 1327)
        End If
        ' The value must lie between 0.7 and 1.4, with both bounds allowed. Both sides give the
        ' same message, and an empty field (0) fails.
        If dpelementImproveIT < 0.7 Then
            ReadOberflaecheError = ReadOberflaecheError & resourcemanager.getstring("str" & vrgLangOffset + 1375)
        End If
        If dpelementImproveIT > 1.4 Then
            ReadOberflaecheError = ReadOberflaecheError & resourcemanager.getstring("str" & vrgLangOffset + 1375)
        End If
        ' For a type 1 element, an orifice diameter above 15 is reported. Exactly 15 passes.
        If dpelementPrimaerelementTyp = 1 Then
            If dpelementOeffnungsdurchmesser > 15 Then
                ReadOberflaecheError = ReadOberflaecheError & resourcemanager.getstring("str" & vrgLangOffset + 1837)
            End If
        End If
        ' The normal exit resets error handling before leaving, so the handler below only runs
        ' after an error.
        On Error GoTo 0
        Exit Sub
errHandler:
        ' cngRepeatCommand retries the failing statement, cngNextCommand continues with the statement
        ' after it, and cngExitProc leaves the sub. Any other result falls through to the end of the sub.
        Select Case fngErrHandler(cnmMod, "ReadOberflaeche")
            Case cngRepeatCommand
                err.Clear()
                Resume
            Case cngNextCommand
                err.Clear()
                Resume Next
            Case cngExitProc
                err.Clear()
                On Error GoTo 0
                Exit Sub
        End Select
        On Error GoTo 0

    End Sub
    
    
    ''' <summary>
    ''' Does nothing while vrgInit is True. Otherwise, if fncgInputHandleAndCheck accepts the entry
    ''' and fncgCheckLimits returns False, it re-runs the configuration field handler with the same
    ''' Index. The text box and combo arrays share that index.
    ''' </summary>
    Private Sub txtValueEntry_TextChanged(ByVal Index As Short)
        If vrgUseErrHandle Then
            On Error GoTo errHandler
        End If

        If vrgInit = False Then
            If fncgInputHandleAndCheck(txtValueEntry(Index), Index) = True Then
                If fncgCheckLimits(Index, txtValueEntry(Index), False) = False Then
                    cmbConfField_SelectedIndexChanged(Index)
                End If
            End If
        End If
        On Error GoTo 0
        Exit Sub
errHandler:
        ' The error handling works as in ReadOberflaeche: retry, skip the statement or leave,
        ' depending on fngErrHandler's result.
        Select Case fngErrHandler(cnmMod, "txtValueEntry_TextChanged")
            Case cngRepeatCommand
                err.Clear()
                Resume
            Case cngNextCommand
                err.Clear()
                Resume Next
            Case cngExitProc
                err.Clear()
                On Error GoTo 0
                Exit Sub
        End Select
        On Error GoTo 0
    End Sub


    ''' <summary>
    ''' Runs the same limit check as the text change handler with False as its last argument. The
    ''' result is not used here, and no configuration handler follows.
    ''' </summary>
    Private Sub txtValueEntry_Leave(ByVal Index As Short)
        If vrgUseErrHandle Then
            On Error GoTo errHandler
        End If

        Call fncgCheckLimits(Index, txtValueEntry(Index), False)
        On Error GoTo 0
        Exit Sub
errHandler:
        Select Case fngErrHandler(cnmMod, "txtValueEntry_Leave")
            Case cngRepeatCommand
                err.Clear()
                Resume
            Case cngNextCommand
                err.Clear()
                Resume Next
            Case cngExitProc
                err.Clear()
                On Error GoTo 0
                Exit Sub
        End Select
        On Error GoTo 0
    End Sub

    ''' <summary>
    ''' Scans configuration items 0 to vrgCombosVisible, including both ends, that are marked as
    ''' drawing fields. It takes the flange letter from "FLU", the pressure stage from "CON" and the
    ''' accessory code from "POR". From these it builds the drawing name and sets the drawing
    ''' buttons and picture.
    ''' </summary>
    Private Sub sublCompileDrawingFileName()
        Dim fn_flansch As String
        Dim fn_element As String
        Dim fn_druckstufe As String
        Dim fn_zeichnungs As String
        ' Only the accessory part starts empty here. Without a "POR" item, the name ends in "_"
        ' with nothing after it.
        Dim fn_zubehoer As String = ""
        Dim lstInit As Short
        If vrgUseErrHandle Then
            On Error GoTo errHandler
        End If

        ' Cleared so that a missing "FLU" or "CON" item adds nothing to the name.
        fn_druckstufe = ""
        fn_element = ""
        For lstInit = 0 To vrgCombosVisible
            If vrgItems(lstInit).DrawingField = True Then
                Select Case vrgItems(lstInit).ItemEditText
                    Case "FLU"
                        ' Index 0 counts as no selection and gives "XX", which is two letters
                        ' where a selection gives one.
                        If cmbConfField(lstInit).SelectedIndex <> 0 Then
                            fn_flansch = vrgItems(lstInit).ItemCode(cmbConfField(lstInit).SelectedIndex)
                            If fn_flansch = "-FG" Then fn_flansch = "FG"
                            If fn_flansch = "-FL" Then fn_flansch = "FL"
                            If fn_flansch = "-FF" Then fn_flansch = "FF"
                            If fn_flansch = "-FS" Then fn_flansch = "FD"
                            If fn_flansch = "-FGH" Then fn_flansch = "FG"
                            If fn_flansch = "-FGV" Then fn_flansch = "FGV"
                            If fn_flansch = "-FLH" Then fn_flansch = "FL"
                            If fn_flansch = "-FLV" Then fn_flansch = "FV"
                            If fn_flansch = "-FDH" Then fn_flansch = "FD"
                            If fn_flansch = "-FDV" Then fn_flansch = "FDV"

                            ' The element letter is the second character of the mapped code: "-FS"
                            ' maps to "FD" and gives "D", and "-FGV" gives "G". A code not listed
                            ' stays as it is, so "-FX" gives "F".
                            fn_element = Mid(fn_flansch, 2, 1)
                        Else
                            fn_element = "XX"
                        End If
                    Case "CON"
                        If cmbConfField(lstInit).SelectedIndex <> 0 Then
                            ' The second character of the code is taken without mapping. A code
                            ' "K6" gives "6".
                            fn_druckstufe = Mid(vrgItems(lstInit).ItemCode(cmbConfField(lstInit).SelectedIndex), 2, 1)
                        Else
                            fn_druckstufe = "XX"
                        End If
                    Case "POR"
                        If cmbConfField(lstInit).SelectedIndex <> 0 Then
                            ' Several codes share one result, for example "OHS" and "HS" both give
                            ' "HH". Any code not listed gives "XX".
                            Select Case vrgItems(lstInit).ItemCode(cmbConfField(lstInit).SelectedIndex)
                                Case "OV"
                                    fn_zubehoer = "VH"
                                Case "OHO"
                                    fn_zubehoer = "HO"
                                Case "OHS"
                                    fn_zubehoer = "HH"
                                Case "OHU"
                                    fn_zubehoer = "HU"
                                Case "OVO"
                                    fn_zubehoer = "VO"
                                Case "OHR"
                                    fn_zubehoer = "HR"
                                Case "OVU"
                                    fn_zubehoer = "VU"
                                Case "OHL"
                                    fn_zubehoer = "HL"
                                Case "HT"
                                    fn_zubehoer = "HO"
                                Case "HS"
                                    fn_zubehoer = "HH"
                                Case "HU"
                                    fn_zubehoer = "HU"
                                Case "VS"
                                    fn_zubehoer = "VH"
                                Case "VD"
                                    fn_zubehoer = "VO"
                                Case "VU"
                                    fn_zubehoer = "VU"
                                Case "HR"
                                    fn_zubehoer = "HR"
                                Case "HL"
                                    fn_zubehoer = "HL"
                                Case Else
                                    fn_zubehoer = "XX"
                            End Select
                        Else
                            fn_zubehoer = "XX"
                        End If
                End Select
            End If
        Next lstInit
        ' If more than one item of the same kind is marked, the last one in the loop sets that
        ' part. For example, sensor type "AB" with "-FL", "K6" and "OHO" gives "ABL6_HO".
        fn_zeichnungs = vrgSensorType & fn_element & fn_druckstufe & "_" & fn_zubehoer
        ' Both files are looked for under the application's own folder, in Drawings\PDF and
        ' Drawings\JPG.
        vrgPDFFile = My.Application.Info.DirectoryPath & "\Drawings\PDF\" & fn_zeichnungs & ".pdf"
        vrgJPGFile = My.Application.Info.DirectoryPath & "\Drawings\JPG\" & fn_zeichnungs & ".jpg"
        ' The PDF button shows only when the PDF file exists, independently of the JPG file.
        If vrgFileSys.FileExists(vrgPDFFile) Then
            cmdPDFShow.Visible = True
        Else
            cmdPDFShow.Visible = False
        End If
        ' The picture shown so far is released first, which closes its file.
        If imgDrawing.Image IsNot Nothing Then imgDrawing.Image.Dispose() : imgDrawing.Image = Nothing
        If vrgFileSys.FileExists(vrgJPGFile) Then
            ' Image.FromFile keeps the file open while the image is in use.
            ' The picture is opened by native code, which knows no "\" outside Windows.
            imgDrawing.Image = Drawing.Image.FromFile(vrgJPGFile.Replace("\"c, IO.Path.DirectorySeparatorChar))
            cmdJPGShow.Visible = True
            ' The drawings label shows and hides together with the JPG button.
            lblDrawings.Visible = True
        Else
            imgDrawing.Image = Nothing
            cmdJPGShow.Visible = False
            lblDrawings.Visible = False
        End If

        On Error GoTo 0
        Exit Sub

errHandler:
        Select Case fngErrHandler(cnmMod, "sublCompileDrawingFileName")
            Case cngRepeatCommand
                err.Clear()
                Resume
            Case cngNextCommand
                err.Clear()
                Resume Next
            Case cngExitProc
                err.Clear()
                On Error GoTo 0
                Exit Sub
        End Select
        On Error GoTo 0
    End Sub


    ''' <summary>
    ''' vrgEndApp is set before End. End stops the program at once, so nothing after it in this
    ''' routine runs.
    ''' </summary>
    Private Sub mnuExit_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        vrgEndApp = True
        End

    End Sub

End Class
