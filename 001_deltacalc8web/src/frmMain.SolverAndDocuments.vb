' Event handlers for the main form. Command3 runs an iterative fit: it clears the shared Calc
' error strings, reads the inputs and computes density once, then loops. On each pass it reruns
' the pressure calculations and scales one trial value (an orifice diameter, an inner diameter or
' the flow) until CalcdpQausl matches the target flowdataDp. All of this works through
' module-level globals (dpelement…, flowdata…, Calc…Error), so the call order inside the loop
' matters. The other handlers open the PDF manuals, a web query, or the F1 help page, and each
' uses the same fngErrHandler pattern.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.PowerPacks
Imports System.IO.Ports
Imports System.Data.OleDb

Partial Public Class frmMain

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Option5 is checked when a fitting inner diameter is found for element types 2 to 9.
    ''' </summary>
    Public WithEvents Option5 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Text18 receives the flow found by the flow fit.
    ''' </summary>
    Public WithEvents Text18 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' The search target is chosen by flags. flowdataOption1 fits a diameter, picked by element
    ''' type, and flowdataOption2 fits the flow. With neither flag set, the loop runs the
    ''' calculations once and stops.
    ''' </summary>
    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        If vrgUseErrHandle Then On Error GoTo errHandler
        
        ' Counts the passes of the fit loop; on pass 200 the search gives up.
        Dim dpZaehler As Short
        dpZaehler = 0
        
        ' Exponent that damps each correction. For example, a ratio of 1.21 gives 1.21^0.25 ≈
        ' 1.049, a step of about 4.9%. Later passes use smaller exponents, which shrinks the
        ' steps.
        Dim dpFehler As Double
        dpFehler = 0.25
        'Maximaler Faktor bei der Anpassung des Oeffnungsdurchmessers/Innendurchmessers
        
        'Benutzer registriert?
        If UserName = "" Then
            ' The options dialog is modal, so the calculation waits until it is closed.
            frmOptions.ShowDialog()
        End If
        
        ' Each step below aborts when its error string is not empty, so messages left over from a
        ' previous click must be cleared first.
        ReadOberflaecheError = ""
        CalcDichteError = ""
        CalcZetaError = ""
        CalcIsentropenkoeffizienterror = ""
        CalcDifferenzdruckError = ""
        
        ' Any error from this read is checked only after the registration checks that follow.
        ReadOberflaeche()
        
        Dim dpOeffnungsdurchmesser, dpInnendurchmesserA, dpQausl As Double
        'Oeffnungs- und Innendurchmesser, Durchfluss werden im Original-Zustand
        'gesichert.
        
        dpOeffnungsdurchmesser = dpelementOeffnungsdurchmesser
        ' These copies are written back when the search leaves the allowed range or gives up, so a
        ' failed fit restores the element values and the flow.
        dpInnendurchmesserA = dpelementInnendurchmesserA
        dpQausl = flowdataQausl
        
        ' Only shows a message; the calculation still continues.
        If Not CheckString = UserRegistrierung Then
            MsgBox(My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + 1600)))
            'Diese Software ist nicht registriert. In dieser Version können nur DELTACALC_VBEinbaublenden berechnet werden.
        End If
        
        ' MediumMedium is forced before BerechneDichte runs, so the density below is computed for
        ' medium 8.
        If Not CheckString = UserRegistrierung And dpelementPrimaerelementTyp > 8 Then
            MsgBox(My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + 1601)))
            'Achtung: Nur DELTACALC_VBEinbaublenden-Berechnungen: System akzeptiert nur DELTACALC_VBEinbaublenden. Globale Luft-Eigenschaften werden benutzt.
            MediumMedium = 8
        End If
            
        ' frmFehlerfile.Show is not modal, so the handler returns while the message form stays
        ' open.
        If Not ReadOberflaecheError = "" Then
            fehlerfile = ReadOberflaecheError 'Fehlermeldung einladen
            frmFehlerfile.Show()
            Exit Sub
        End If
        
        ' Density is computed once, outside the loop; the loop does not recompute it.
        BerechneDichte()
        If Not CalcDichteError = "" Then
            fehlerfile = CalcDichteError 'Fehlermeldung einladen
            frmFehlerfile.Show()
            Exit Sub
        End If
        
        ' Type 1 always uses inner diameter 19 and no rectangular section, whatever was entered.
        If dpelementPrimaerelementTyp = 1 Then
            dpelementInnendurchmesserA = 19 'Groesserer Irrtum vermeiden!
            dpelementRechteck = 0
        End If
        
        ' Each start value lies inside the window that its branch below accepts. Type 1 starts at
        ' 11 (window 1..12), type 2 at 100 (17..135), types 3 to 8 at 2500 (65..12000), type 9 at
        ' 1000× Sondenbreite (4×..1200×), and above 9 at 0.8× the inner diameter (ratio window
        ' 0.15..0.85).
        If flowdataOption1 Then
            If dpelementPrimaerelementTyp = 1 Then dpelementOeffnungsdurchmesser = 11
            If dpelementPrimaerelementTyp = 2 Then dpelementInnendurchmesserA = 100
            If dpelementPrimaerelementTyp > 2 And dpelementPrimaerelementTyp < 9 Then dpelementInnendurchmesserA = 2500
            If dpelementPrimaerelementTyp = 9 Then dpelementInnendurchmesserA = dpelementSondenbreite * 1000
            If dpelementPrimaerelementTyp > 9 Then dpelementOeffnungsdurchmesser = dpelementInnendurchmesserA * 0.8
        End If
        
        If flowdataOption2 Then
            ' The flow starts tiny and is raised by the update in the flow branch until the
            ' pressure matches.
            flowdataQausl = 0.000001
        End If
            
        'Anfang der Rekalkulations-Schleife zur Anpassung der Durchmesser (dpelementOeffnungsdurchmesser etc.)
        Do
            ' Passes 1 to 50 use exponent 0.25, passes 51 to 100 use 0.2, passes 101 to 150 use
            ' 0.15, and passes 151 to 199 use 0.1.
            dpZaehler = dpZaehler + 1
            If dpZaehler > 50 Then dpFehler = 0.2
            If dpZaehler > 100 Then dpFehler = 0.15
            If dpZaehler > 150 Then dpFehler = 0.1
        
            'Berechnungen:
            If dpZaehler = 200 Then
                ' On timeout, all three saved values are written back before leaving, so no
                ' partial fit remains.
                MsgBox(My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + 1822)))
                'Berechnungszeit ist zu lang. Neue Einstellung erforderlich.
                dpelementOeffnungsdurchmesser = dpOeffnungsdurchmesser : dpelementInnendurchmesserA = dpInnendurchmesserA : flowdataQausl = dpQausl
                Exit Sub
            End If
            
            ' Each pass recomputes with the current trial values. BerechneZeta runs only for types
            ' 2 to 8.
            BerechneInnendurchmesser()
            If dpelementPrimaerelementTyp > 1 And dpelementPrimaerelementTyp < 9 Then BerechneZeta()
            ' This exit and the exits for the isentropic coefficient and differential pressure
            ' leave the current trial value in the globals. Only the limit and timeout exits
            ' restore the saved values.
            If Not CalcZetaError = "" Then
                fehlerfile = CalcZetaError & ". Es ist mit Berechnungsfehlern zu rechnen" 'Fehlermeldung einladen
                frmFehlerfile.Show()
                Exit Sub
            End If
            
            BerechneIsentropenkoeffizient()
            If Not CalcIsentropenkoeffizienterror = "" Then
                fehlerfile = CalcIsentropenkoeffizienterror 'Fehlermeldung einladen
                frmFehlerfile.Show()
                Exit Sub
            End If
            
            BerechneViskositaet()
            
            ' The branches below compare CalcdpQausl against the target flowdataDp.
            BerechneDifferenzdruck()
            If Not CalcDifferenzdruckError = "" Then
                fehlerfile = CalcDifferenzdruckError 'Fehlermeldung einladen
                frmFehlerfile.Show()
                Exit Sub
            End If
            
            ' Gegenlager runs only for types 3 to 8.
            If dpelementPrimaerelementTyp > 2 And dpelementPrimaerelementTyp < 9 Then Gegenlager()
            
            ' The type 1 fit varies the orifice diameter. It counts as converged when the pressure
            ' difference is below 1e-7. A trial below 1 or above 12 stops the search and restores
            ' the saved diameter.
            If dpelementPrimaerelementTyp = 1 And flowdataOption1 = True Then
                If Math.Abs(CalcdpQausl - flowdataDp) < 0.0000001 Then
                    'Bei 0.0000001 (0.1 Pa) fangen problem mit dem Microsoft Precision Bug an
                    MsgBox(Format(dpelementOeffnungsdurchmesser, ".###mm  ") & My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + 1819))) '"Passender Innendurchmesser mit gewaehltem Durchfluss ist gefunden."
                    ' The found orifice diameter is written to Text10.
                    Text10.Text = Format(dpelementOeffnungsdurchmesser, "")
                    Exit Sub
                ElseIf dpelementOeffnungsdurchmesser < 1 Then
                    MsgBox(My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + 1817))) '"Keine Anpassung des Durchmessers kann mit gewaehlter Blende passen"
                    dpelementOeffnungsdurchmesser = dpOeffnungsdurchmesser
                    Exit Sub
                ElseIf dpelementOeffnungsdurchmesser > 12 Then
                    MsgBox(My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + 1818)))
                    dpelementOeffnungsdurchmesser = dpOeffnungsdurchmesser
                    Exit Sub
                Else
                    'dpOeffnungsdurchmesser anpassen:
                    dpelementOeffnungsdurchmesser = dpelementOeffnungsdurchmesser * ((CalcdpQausl / flowdataDp) ^ (dpFehler))
                    If dpelementOeffnungsdurchmesser > 12 Then
                        ' 12.5 is just over the upper limit, so the next pass ends the search with
                        ' message 1818 instead of iterating further.
                        dpelementOeffnungsdurchmesser = 12.5
                    End If
                End If
                
            ElseIf dpelementPrimaerelementTyp = 2 And flowdataOption1 = True Then
                If Math.Abs(CalcdpQausl - flowdataDp) < 0.0000001 Then
                    MsgBox(Format(dpelementInnendurchmesserA, ".###mm  ") & My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + 1819))) '"Passender Innendurchmesser mit gewaehltem Durchfluss ist gefunden."
                    Text8.Text = Format(dpelementInnendurchmesserA, "")
                    Option5.Checked = True
                    Exit Sub
                ElseIf dpelementInnendurchmesserA < 17 Then
                    MsgBox(My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + 1817))) '"Keine Anpassung des Durchmessers kann mit gewaehlter Blende passen"
                    dpelementInnendurchmesserA = dpInnendurchmesserA
                    Exit Sub
                ElseIf dpelementInnendurchmesserA > 135 Then
                    MsgBox(My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + 1818)))
                    dpelementInnendurchmesserA = dpInnendurchmesserA
                    Exit Sub
                Else
                    'dpInnendurchmesserA anpassen:
                    dpelementInnendurchmesserA = dpelementInnendurchmesserA * ((CalcdpQausl / flowdataDp) ^ dpFehler)
                End If
            ElseIf dpelementPrimaerelementTyp > 2 And dpelementPrimaerelementTyp < 9 And flowdataOption1 = True Then
                If Math.Abs(CalcdpQausl - flowdataDp) < 0.0000001 Then
                    MsgBox(Format(dpelementInnendurchmesserA, ".###mm  ") & My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + 1819))) '"Passender Innendurchmesser mit gewaehltem Durchfluss ist gefunden."
                    Text8.Text = Format(dpelementInnendurchmesserA, "")
                    Option5.Checked = True
                    Exit Sub
                ElseIf dpelementInnendurchmesserA < 65 Then
                    MsgBox(My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + 1817)))  '"Keine Anpassung des Durchmessers kann mit gewaehlter Blende passen"
                    dpelementInnendurchmesserA = dpInnendurchmesserA
                    Exit Sub
                ElseIf dpelementInnendurchmesserA > 12000 Then
                    MsgBox(My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + 1818)))
                    dpelementInnendurchmesserA = dpInnendurchmesserA
                    Exit Sub
                Else
                    'dpInnendurchmesserA anpassen:
                    dpelementInnendurchmesserA = dpelementInnendurchmesserA * ((CalcdpQausl / flowdataDp) ^ dpFehler)
                End If
            ElseIf dpelementPrimaerelementTyp = 9 And flowdataOption1 = True Then
                If Math.Abs(CalcdpQausl - flowdataDp) < 0.0000001 Then
                    MsgBox(Format(dpelementInnendurchmesserA, ".###mm  ") & My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + 1819))) '"Passender Innendurchmesser mit gewaehltem Durchfluss ist gefunden."
                    Text8.Text = Format(dpelementInnendurchmesserA, "")
                    Option5.Checked = True
                    Exit Sub
                ElseIf dpelementInnendurchmesserA < dpelementSondenbreite * 4 Then
                    MsgBox(My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + 1817))) '"Keine Anpassung des Durchmessers kann mit gewaehlter Blende passen"
                    dpelementInnendurchmesserA = dpInnendurchmesserA
                    Exit Sub
                ElseIf dpelementInnendurchmesserA > dpelementSondenbreite * 1200 Then
                    MsgBox(My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + 1818)))
                    dpelementInnendurchmesserA = dpInnendurchmesserA
                    Exit Sub
                Else
                    'dpInnendurchmesserA anpassen:
                    dpelementInnendurchmesserA = dpelementInnendurchmesserA * ((CalcdpQausl / flowdataDp) ^ dpFehler)
                End If
            ElseIf dpelementPrimaerelementTyp > 9 And flowdataOption1 = True Then
                If Math.Abs(CalcdpQausl - flowdataDp) < 0.000001 Then
                    MsgBox(Format(dpelementOeffnungsdurchmesser, ".###mm  ") & My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + 1819))) '"Passender Innendurchmesser mit gewaehltem Durchfluss ist gefunden."
                    Text10.Text = Format(dpelementOeffnungsdurchmesser, "")
                    Exit Sub
                ElseIf dpelementOeffnungsdurchmesser / dpelementInnendurchmesserA < 0.15 Then
                    MsgBox(My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + 1817))) '"Keine Anpassung des Durchmessers kann mit gewaehlter Blende passen"
                    dpelementOeffnungsdurchmesser = dpOeffnungsdurchmesser
                    Exit Sub
                ElseIf dpelementOeffnungsdurchmesser / dpelementInnendurchmesserA > 0.85 Then
                    MsgBox(My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + 1818)))
                    dpelementOeffnungsdurchmesser = dpOeffnungsdurchmesser
                    Exit Sub
                Else
                    'dpOeffnungsdurchmesser anpassen:
                    dpelementOeffnungsdurchmesser = dpelementOeffnungsdurchmesser * ((CalcdpQausl / flowdataDp) ^ dpFehler)
                    ' The clamp to 0.86 lands just over the 0.85 limit. For example, with inner
                    ' diameter 100 a trial of 90 becomes 86, and the ratio 0.86 then stops the
                    ' search on the next pass.
                    If dpelementOeffnungsdurchmesser > (0.85 * dpelementInnendurchmesserA) Then dpelementOeffnungsdurchmesser = 0.86 * dpelementInnendurchmesserA
                End If
            ElseIf flowdataOption2 = True Then
                'flowdataQausl anpassen
                If Math.Abs(CalcdpQausl - flowdataDp) < 0.0000001 Then
                    ' The found flow is shown and written to Text18.
                    MsgBox(Format(flowdataQausl, ".###") & My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + 1819)))
                    Text18.Text = Format(flowdataQausl, "")
                    Exit Sub
                    
                ElseIf CalcdpQausl > (0.35 * flowdataDruck) Then
                    'Differenzdruck darf nicht groesser sein als ein drittel der Druck
                    MsgBox(My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + 1820))) '"Gewaehlter Durchfluss kann mit gewaehlten Daten nicht berechnet werden"
                    flowdataQausl = dpQausl
                    Exit Sub
                Else
                    ' The ratio is inverted compared with the diameter branches, because more flow
                    ' raises the pressure. For example, a target of 100 against a calculated 25
                    ' gives 4^0.25 ≈ 1.414, so the flow is multiplied by that.
                    flowdataQausl = flowdataQausl * ((flowdataDp / CalcdpQausl) ^ dpFehler)
                End If
            Else
                ' Reached when neither option is set; the results of this single pass stand.
                Exit Do
            End If
            
        Loop 'Ende der Rekalkulations-Schleife zur Anpassung der Durchmesser (dpOeffnungsdurchmesser etc.)
        
        '_____________________________________________________________
        'Error-handling:
        On Error GoTo 0
        Exit Sub
errHandler:     '
        ' This is reached only when vrgUseErrHandle is True; otherwise errors go up to the caller.
        ' fngErrHandler returns cngRepeatCommand to retry the failing statement, cngNextCommand to
        ' continue after it and cngExitProc to end the handler.
        Select Case fngErrHandler(cnmMod, "Command3_Click")
            Case cngRepeatCommand : Err.Clear(): Resume
            Case cngNextCommand : Resume Next: Err.Clear()
            Case cngExitProc : Err.Clear(): On Error GoTo 0: Exit Sub
        End Select 'Error-handling
        On Error GoTo 0
    
    End Sub
    
    ''' <summary>
    ''' Checks that the file exists first, so a missing manual gives a message naming the full path.
    ''' ShellExecute then opens it with the registered default program.
    ''' </summary>
    Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
        If vrgUseErrHandle Then On Error GoTo errHandler
        
        If vrgFileSys.FileExists(My.Application.Info.DirectoryPath & "\docs\anleitung.pdf") Then
            ShellExecute(Me.Handle.ToInt32, "Open", My.Application.Info.DirectoryPath & "\docs\anleitung.pdf", "", "", SW_SHOWNORMAL)
        Else
            MsgBox("Did not find file: " & My.Application.Info.DirectoryPath & "\docs\anleitung.pdf!")
        End If
        
        'Error-handling:
        '=====================================================================
        On Error GoTo 0
        Exit Sub
        '
errHandler:     '

        Select Case fngErrHandler(cnmMod, "Command4_Click")
            Case cngRepeatCommand : Err.Clear(): Resume
            Case cngNextCommand : Resume Next: Err.Clear()
            Case cngExitProc : Err.Clear(): On Error GoTo 0: Exit Sub
        End Select 'Error-handling
        On Error GoTo 0
    
    End Sub
    
    ''' <summary>
    ''' Same pattern as Command4, opening grundlagen.pdf from the docs folder.
    ''' </summary>
    Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command5.Click
        If vrgUseErrHandle Then On Error GoTo errHandler
        
        If vrgFileSys.FileExists(My.Application.Info.DirectoryPath & "\docs\grundlagen.pdf") Then
            ShellExecute(Me.Handle.ToInt32, "Open", My.Application.Info.DirectoryPath & "\docs\grundlagen.pdf", "", "", SW_SHOWNORMAL)
        Else
            MsgBox("Did not find file: " & My.Application.Info.DirectoryPath & "\docs\grundlagen.pdf!")
        End If
        
        'Error-handling:
        '=====================================================================
        On Error GoTo 0
        Exit Sub
        '
errHandler:     '

        Select Case fngErrHandler(cnmMod, "Command5_Click")
            Case cngRepeatCommand : Err.Clear(): Resume
            Case cngNextCommand : Resume Next: Err.Clear()
            Case cngExitProc : Err.Clear(): On Error GoTo 0: Exit Sub
        End Select 'Error-handling
        On Error GoTo 0
    
    End Sub
    
    
    ''' <summary>
    ''' Opens a fixed web query through ShellExecute, which hands the URL to the default browser.
    ''' </summary>
    Private Sub Command6_Click()
        
        If vrgUseErrHandle Then On Error GoTo errHandler
        
        ShellExecute(Me.Handle.ToInt32, "Open", "http://www.wolframalpha.com/input/?i=density+h2o+1+bar+0degc", "", "", SW_SHOWNORMAL)
        
        'Error-handling:
        '=====================================================================
        On Error GoTo 0
        Exit Sub
        '
errHandler:     '

        Select Case fngErrHandler(cnmMod, "Command6_Click")
            Case cngRepeatCommand : Err.Clear(): Resume
            Case cngNextCommand : Resume Next: Err.Clear()
            Case cngExitProc : Err.Clear(): On Error GoTo 0: Exit Sub
        End Select 'Error-handling
        On Error GoTo 0
        
    End Sub
    
    Private Sub frmMain_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Dividing KeyData by &H10000 keeps only the modifier bits: 1 for Shift, 2 for Ctrl, 4 for
        ' Alt.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If vrgUseErrHandle Then On Error GoTo errHandler
        
        'Benutzerführung:
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            ' This handler checks the file through its own FileSystemObject instead of vrgFileSys.
            Dim FSO As New Scripting.FileSystemObject
            If FSO.FileExists(My.Application.Info.DirectoryPath & "\\Hilfe\help.html") Then
                ShellExecute(Me.Handle.ToInt32, "Open", My.Application.Info.DirectoryPath & "\\Hilfe\help.html", "", "", SW_SHOWNORMAL)
            Else
                MsgBox("Did not find help file: \Hilfe\help.html!")
            End If
        End If
        'Error-handling:
        '=====================================================================
        On Error GoTo 0
        Exit Sub
errHandler:     '
        
        Select Case fngErrHandler(cnmMod, "frmMain_KeyDown")
            Case cngRepeatCommand : Err.Clear(): Resume
            Case cngNextCommand : Resume Next: Err.Clear()
            Case cngExitProc : Err.Clear(): On Error GoTo 0: Exit Sub
        End Select 'Error-handling
        On Error GoTo 0
    End Sub
    
End Class
