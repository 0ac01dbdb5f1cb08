' Copies the current calculation state held in module-level variables back into the form's
' controls, covering the medium choice and properties, primary element geometry and options, flow
' data, address notes and the configuration selection. Stored pressure and temperature values are
' converted into whichever display unit the flow-data unit codes select before being written. The
' configuration combos are restored while vrgInit is True, after which
' cmbConfField_SelectedIndexChanged is called once for the first field. Error trapping is
' installed only when vrgUseErrHandle is set.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public WithEvents cmbMedium As System.Windows.Forms.ComboBox
    Public WithEvents Option15 As System.Windows.Forms.RadioButton
    Public WithEvents Option16 As System.Windows.Forms.RadioButton
    Public WithEvents Text15 As System.Windows.Forms.TextBox
    Public WithEvents Check2 As System.Windows.Forms.CheckBox
    Public WithEvents Text22 As System.Windows.Forms.TextBox
    Public WithEvents Option17 As System.Windows.Forms.RadioButton
    Public WithEvents Option18 As System.Windows.Forms.RadioButton
    Public WithEvents Text37 As System.Windows.Forms.TextBox
    Public WithEvents Check4 As System.Windows.Forms.CheckBox
    Public WithEvents Text16 As System.Windows.Forms.TextBox
    Public WithEvents Text17 As System.Windows.Forms.TextBox
    Public WithEvents Text20 As System.Windows.Forms.TextBox
    Public WithEvents Text21 As System.Windows.Forms.TextBox
    Public WithEvents Check1 As System.Windows.Forms.CheckBox
    Public WithEvents Text19 As System.Windows.Forms.TextBox
    Public WithEvents Combo9 As System.Windows.Forms.ComboBox
    Public WithEvents Combo10 As System.Windows.Forms.ComboBox
    Public WithEvents Combo11 As System.Windows.Forms.ComboBox
    Public WithEvents Text36 As System.Windows.Forms.TextBox
    Public WithEvents Text35 As System.Windows.Forms.TextBox
    Public WithEvents Text34 As System.Windows.Forms.TextBox
    Public WithEvents Text33 As System.Windows.Forms.TextBox
    Public WithEvents Text32 As System.Windows.Forms.TextBox
    Public WithEvents Text31 As System.Windows.Forms.TextBox
    Public WithEvents Text28 As System.Windows.Forms.TextBox
    Public WithEvents Text27 As System.Windows.Forms.TextBox
    Public WithEvents Text26 As System.Windows.Forms.TextBox
    Public WithEvents Text25 As System.Windows.Forms.TextBox
    Public WithEvents Text24 As System.Windows.Forms.TextBox
    Public WithEvents Text23 As System.Windows.Forms.TextBox
    Public WithEvents Text12 As System.Windows.Forms.TextBox

    Public Sub WriteOberflaeche()

        'die Oberfläche wird mit den aktuellen Werten geladen

        Dim n As Short

        ' When vrgUseErrHandle is False no handler is active, so any runtime error in the
        ' assignments below propagates to the caller instead of reaching Err_.
        If vrgUseErrHandle Then
            On Error GoTo Err_
        End If

        Option1.Checked = MediumOption1
        Option2.Checked = MediumOption2
        Option3.Checked = MediumOption3
        Option4.Checked = MediumOption4
        Option19.Checked = MediumOption5

        ' Index 0 is the heading "[gases 20°C]"; the clamp to the first medium (1, air, as
        ' ResetOberflaeche selects it) also writes back into DetermineMedium.
        If DetermineMedium < 1 Then DetermineMedium = 1

        ' Setting SelectedIndex raises the combo's SelectedIndexChanged event, and an index
        ' outside the item range throws, so DetermineMedium must fit the list.
        cmbMedium.SelectedIndex = DetermineMedium

        Option5.Checked = dpelementOption1
        Option6.Checked = dpelementOption2

        'Selection defaults ...
        '------------------------------------------------------
        If MediumOption1 = False And MediumOption2 = False And MediumOption3 = False And MediumOption4 = False And MediumOption5 = False Then
            ' The field and the radio button are both set so state and display agree when none of
            ' the five medium flags was set by the assignments above.
            MediumOption1 = True
            Option1.Checked = True
        End If

        'Normzustand
        txtStandardCalcPress.Text = Str(CalcNormDichtePressUsed)
        txtStandardCalcTemp.Text = Str(CalcNormDichteTempUsed)

        Combo1.SelectedIndex = MediumMedium
        Text1.Text = Str(MediumNormdichte1)
        Text2.Text = Str(MediumKompressibilitaet)
        Text7.Text = Str(MediumViskositaet1)
        Text29.Text = Str(MediumIsentropenkoeffizient1)

        Text3.Text = Str(MediumKritischeTemperatur)
        Text4.Text = Str(MediumKritischerDruck)
        Text5.Text = Str(MediumNormdichte2)
        Text6.Text = Str(MediumViskositaet2)

        Text13.Text = MediumMediumsname1
        Text14.Text = MediumMediumsname2
        Text30.Text = Str(MediumIsentropenkoeffizient2)

        Option15.Checked = dpelementEpsilon100
        Option16.Checked = dpelementEpsilon66

        Combo2.SelectedIndex = dpelementPrimaerelementTyp
        Text8.Text = Str(dpelementInnendurchmesserA)
        Text9.Text = Str(dpelementWandstaerkeRohrleitung)

        Text22.Text = Str(dpelementInnendurchmesserB)
        Check2.CheckState = dpelementRechteck

        ' Text10 is reused per element type: index 1 and every index above 9 show the opening
        ' diameter, index 9 shows the flow coefficient with probe width in Text11, and any other
        ' index leaves Text10 and Text11 unchanged.
        If Combo2.SelectedIndex = 1 Then
            Text10.Text = Str(dpelementOeffnungsdurchmesser)
        End If

        If Combo2.SelectedIndex = 9 Then
            Text10.Text = Str(dpelementDurchflusszahl)
            Text11.Text = Str(dpelementSondenbreite)
        End If

        If Combo2.SelectedIndex > 9 Then
            Text10.Text = Str(dpelementOeffnungsdurchmesser)
        End If

        Text15.Text = Str(dpelementImproveIT)

        ' DN and PN combos are restored only when Option6 is checked; otherwise they keep their
        ' previous selection.
        If Option6.Checked Then
            Combo3.SelectedIndex = dpelementRohrDN
            Combo4.SelectedIndex = dpelementRohrPN
        End If

        ' Check4 and Option19 are usable only when CheckRegister is True; their checked state is
        ' still written below either way.
        If CheckRegister Then Check4.Enabled = True Else Check4.Enabled = False
        If CheckRegister Then Option19.Enabled = True Else Option19.Enabled = False

        Check1.CheckState = flowdataCheck

        ' flowdataDruck is held in the scale of unit code 0 and scaled for display: with a value
        ' of 5, code 3 shows 50, code 1 shows 0.05, code 2 shows 5000 and code 4 shows 5 /
        ' 6.89476, about 0.725. A code outside 0 to 4 leaves Text16 as it was.
        If flowdatapunit = 3 Then Text16.Text = Str(flowdataDruck * 10)
        If flowdatapunit = 1 Then Text16.Text = Str(flowdataDruck / 100)
        If flowdatapunit = 2 Then Text16.Text = Str(flowdataDruck * 1000)
        If flowdatapunit = 0 Then Text16.Text = Str(flowdataDruck)
        If flowdatapunit = 4 Then Text16.Text = Str(flowdataDruck / 6.89476)

        ' The temperature is held in degrees Celsius: code 1 converts to kelvin and code 2 to
        ' Fahrenheit, so 20 becomes 293.15 or 32 + 36 = 68.
        If flowdatatunit = 0 Then Text17.Text = Str(flowdataTemperature)
        If flowdatatunit = 1 Then Text17.Text = Str(flowdataTemperature + 273.15)
        If flowdatatunit = 2 Then Text17.Text = Str(32 + (flowdataTemperature * 1.8))

        Text18.Text = Str(flowdataQausl)
        Combo8.SelectedIndex = flowdataQunit
        ' The unit combos are set after the converted texts, so the text already matches the unit
        ' when any change handler runs.
        Combo9.SelectedIndex = flowdatapunit
        Combo10.SelectedIndex = flowdatadpunit
        Combo11.SelectedIndex = flowdatatunit

        Text19.Text = Str(flowdataQmax)
        Text20.Text = Str(flowdataQnorm)
        Text21.Text = Str(flowdataQmin)

        Check4.CheckState = flowdataSolver
        Option17.Checked = flowdataOption1
        Option18.Checked = flowdataOption2
        ' Text37 always shows flowdataDp multiplied by 10, independent of the selected dp unit in
        ' Combo10.
        Text37.Text = Str(flowdataDp * 10)

        Text12.Text = AdressNotesBemerkungen
        Text23.Text = AdressNotesFirma1
        Text24.Text = AdressNotesFirma2
        Text25.Text = AdressNotesName
        Text26.Text = AdressNotesstrasse
        Text27.Text = AdressNotesPLZOrt
        Text28.Text = AdressNotesTelFax
        ' The first status bar panel shows the current file name held in sFile.
        sbStatusBar.Items.Item(0).Text = sFile

        Text31.Text = AdressNotesProjekt
        Text32.Text = AdressNotesAuftragsnummer
        Text33.Text = AdressNotesTAG
        Text34.Text = AdressNotesseriennummer
        Text35.Text = AdressNotesZeugnisse
        Text36.Text = AdressNotesDatum

        Check3.CheckState = dpelementGegenlager

        ' Exactly one of the two Tag values is stored, chosen by CalcGegenlagerNotwendig; the two
        ' checks are complementary.
        If Not CalcGegenlagerNotwendig Then
            Label62.Tag = 1581
        End If

        If CalcGegenlagerNotwendig Then
            Label62.Tag = 1582
        End If

        Combo5.SelectedIndex = dpelementMaterialRohrleitung
        Combo6.SelectedIndex = dpelementMaterialPrimaerelement
        Combo7.SelectedIndex = dpelementDpAnschluesse
        Combo12.SelectedIndex = dpelementIntegriertePTAufnahme
        Combo13.SelectedIndex = dpelementEinbauform

        Option14.Checked = dpelementOption3
        Option11.Checked = dpelementOption4
        Option12.Checked = dpelementOption5
        Option7.Checked = dpelementOption6
        Option8.Checked = dpelementOption7
        Option9.Checked = dpelementOption8
        Option10.Checked = dpelementOption9
        Option13.Checked = dpelementOption10

        'configuration
        'pruefe ob Konfig-Dateien geladen sind
        'und ob eigener Bereich
        'wenn ja, Konfigurationsbereich vorbelegen
        vrgInit = True
        ' The configuration area is restored only when a sensor type is loaded and it has at least
        ' one combo; vrgInit stays True meanwhile.
        If vrgLoadConfig.SensorType <> 0 And vrgLoadConfig.NumOfCombos <> 0 Then
            For n = 0 To vrgLoadConfig.NumOfCombos - 1
                modConfigSelect.cmbConfField(n).SelectedIndex = vrgLoadConfig.ComboSelect(n)
                ' Trim removes the leading space that Str adds, so the entry shows e.g. "25"
                ' rather than " 25".
                modConfigSelect.txtValueEntry(n).Text = Trim(Str(vrgLoadConfig.EditValue(n)))
                ' The value entry and its label appear only when the item is editable, its
                ' selected code equals ItemComboEditText and its EditType is Value, CombiAdd or
                ' CombiMulti; other items keep their current visibility.
                If vrgItems(n).ItemEdit = True And vrgItems(n).ItemComboEditText = vrgItems(n).ItemCode(modConfigSelect.cmbConfField(n).SelectedIndex) Then
                    'Änderung 29
                    If vrgItems(n).EditType = "Value" Or vrgItems(n).EditType = "CombiAdd" Or vrgItems(n).EditType = "CombiMulti" Then
                        modConfigSelect.txtValueEntry(n).Visible = True
                        If vrgItems(n).LabelResID <> 0 Then
                            modConfigSelect.lblEntryInfo(n).Visible = True
                            'Btype
                            modConfigSelect.lblEntryInfo(n).Text = My.Resources.ResourceManager.GetString("str" & vrgLangOffset + vrgItems(n).LabelResID)
                        Else
                            ' A LabelResID of 0 means the item has no info label, so it is hidden
                            ' and its text cleared.
                            modConfigSelect.lblEntryInfo(n).Visible = False
                            modConfigSelect.lblEntryInfo(n).Text = ""
                        End If
                    End If
                End If
            Next n
            ' vrgInit is cleared before the handler call so the handler processes field 0 as a
            ' normal selection change.
            vrgInit = False
            cmbConfField_SelectedIndexChanged(0)

        End If
        ' Clears the flag also on the path where the configuration block was skipped.
        vrgInit = False


        Exit Sub

Err_:
        ' cngNextCommand continues with the statement after the failing one and cngExitProc leaves
        ' the routine; other results fall through to End Sub.
        Select Case fngErrHandler(cnmMod, "WriteOberflaeche")
            ' Resume re-executes the statement that raised the error.
            Case cngRepeatCommand
                Resume
            Case cngNextCommand
                Resume Next
            Case cngExitProc
                Exit Sub
        End Select
    End Sub
End Class
