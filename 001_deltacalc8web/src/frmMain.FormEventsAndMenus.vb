' Sets up the main calculation form and handles its menus and option buttons. On load it reads
' saved settings, then fills every combo box from resource strings. Each key is "str" plus the
' language offset plus a base number, and each combo's starting selection comes from a shared
' value. Load then applies registration limits, may offer an update and opens a file named on the
' command line. The other handlers switch the language, save the window bounds on close, save a
' calculation and enable or disable input fields for each option button. With vrgUseErrHandle set,
' every handler sends its errors to fngErrHandler and acts on the code it returns.
Imports System.Drawing.Printing
Imports System.Math
Imports System.IO
Imports System.Deployment.Application
Imports Microsoft.VisualBasic.ApplicationServices

Partial Public Class frmMain
	Inherits System.Windows.Forms.Form

	Private Sub frmMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' When vrgUseErrHandle is False no trap is installed, so a run-time error here leaves Load
		' and goes to the WinForms event caller instead of fngErrHandler; every handler below
		' follows the same switch.
		If vrgUseErrHandle = True Then On Error GoTo errHandler
		Dim i As Integer

		' The control list is gathered before anything else, so myControls is ready for the
		' language and initialization routines called below.
		Dim c_obj As New clsGetFormControls(Me)
		myControls = c_obj.getControls
		'get all controls from children in children of this form
		'myControls is public!

		Dim sPfadRes As String = My.Application.Info.DirectoryPath & "\" & "Language.res"
		Dim sPfadDeu As String = My.Application.Info.DirectoryPath & "\" & "Language.deu"
		Dim sPfadEng As String = My.Application.Info.DirectoryPath & "\" & "Language.eng"


		' vrgInit stays True from here until just before Show, which covers all the combo
		' SelectedIndex assignments and the change events they can raise.
		vrgInit = True


		' LoadIni and the auto-check setting are read before subgInitControls and before any combo
		' selection, which uses shared values such as dpelementRohrDN.
		Call LoadIni()                               ' 29.08.2013 -Calceditor
		versionAutoCheck = loadAutoCheckSettings()   ' 02.09.2013 Check for new Version

		subgInitControls()
		' Only the German offset checks the German item; any other offset, known or not, checks
		' English.
		If vrgLangOffset = cngGerLanguage Then
			mnuGerman.Checked = True
			mnuEnglish.Checked = False
		Else
			If vrgLangOffset = cngEngLanguage Then
				mnuGerman.Checked = False
				mnuEnglish.Checked = True

			Else
				mnuGerman.Checked = False
				mnuEnglish.Checked = True
			End If
		End If
		Dim MsgBoxRes As Short
		Dim arg As String
		' Menu and form texts are loaded before the three texts below are set, so these three keep
		' their values from the fixed keys 1832 to 1834.
		Call LoadMenuRestrings(MainMenu1)
		Call LoadResstrings(Me)
		' Because & binds more loosely than +, the number is added first: the key is "str"
		' followed by vrgLangOffset + 1832 written as one number, never the offset and 1832 side
		' by side.
		txtTypeDesc.Text = My.Resources.ResourceManager.GetString("str" & vrgLangOffset + 1832)
		cmdCopyKey.Text = My.Resources.ResourceManager.GetString("str" & vrgLangOffset + 1833)
		lblDrawings.Text = My.Resources.ResourceManager.GetString("str" & vrgLangOffset + 1834)

		'Combo1 Auswahllisten
		For i = 0 To 9
			' Entry i of Combo1 comes from key number vrgLangOffset + 1069 + i, so i = 3 reads
			' vrgLangOffset + 1072; the ten entries use ten consecutive keys.
			Combo1.Items.Insert(i, My.Resources.ResourceManager.GetString("str" & vrgLangOffset + i + 1069))
		Next i
		' The shared index must lie between 0 and the item count minus one, here 0 to 9, or -1;
		' any other value makes SelectedIndex throw and the error goes to the handler. The same
		' rule holds for every combo below.
		Combo1.SelectedIndex = MediumMedium

		'Combo2 Auswahllisten
		For i = 0 To 14
			Combo2.Items.Insert(i, My.Resources.ResourceManager.GetString("str" & vrgLangOffset + i + 1085))
		Next i
		' Entries 15 and 16 come from keys 1583 and 1584, not from the 1085 range, so they must
		' stay at the end after positions 0 to 14.
		Combo2.Items.Insert(15, My.Resources.ResourceManager.GetString("str" & vrgLangOffset + 1583))     '1583 eckige bis Blende
		Combo2.Items.Insert(16, My.Resources.ResourceManager.GetString("str" & vrgLangOffset + 1584))     '1584 Rogennden bis Blende
		Combo2.SelectedIndex = dpelementPrimaerelementTyp

		'Combo3 Auswahllisten
		For i = 0 To 22                    '04.03.2008 von 20 auf 22 erweitert
			Combo3.Items.Insert(i, My.Resources.ResourceManager.GetString("str" & vrgLangOffset + i + 1420))
			' 19.11.2010 von 1596 auf 1420 umgesetzt

		Next i
		Combo3.SelectedIndex = dpelementRohrDN
		'Combo4 Auswahllisten
		For i = 0 To 7
			Combo4.Items.Insert(i, My.Resources.ResourceManager.GetString("str" & vrgLangOffset + i + 1450))
			' 19.11.2010 von 1607 auf 1450 umgesetzt
		Next i
		Combo4.SelectedIndex = dpelementRohrPN


		'Combo5 Auswahllisten
		For i = 0 To 9
			' Add on an empty list puts the entries in the same order as the Insert calls used
			' above, so key 1110 + i lands at position i.
			Combo5.Items.Add(My.Resources.ResourceManager.GetString("str" & vrgLangOffset + i + 1110))     ' 12.02.2010 Auslagerung aus Code in Ressourcen
		Next i
		Combo5.SelectedIndex = dpelementMaterialRohrleitung

		'Combo6 Auswahllisten
		For i = 0 To 6
			Combo6.Items.Add(My.Resources.ResourceManager.GetString("str" & vrgLangOffset + i + 1101))     ' 12.02.2010 Auslagerung aus Code in Ressourcen
		Next i
		Combo6.SelectedIndex = dpelementMaterialPrimaerelement

		'Combo7 Auswahllisten
		For i = 0 To 9
			Combo7.Items.Add(My.Resources.ResourceManager.GetString("str" & vrgLangOffset + i + 1130))     ' 12.02.2010 Auslagerung aus Code in Ressourcen
		Next i
		Combo7.SelectedIndex = dpelementDpAnschluesse

		'Combo12 Auswahllisten
		' 05.05.2014 Neu für S vor mod
		For i = 0 To 4
			Combo12.Items.Add(My.Resources.ResourceManager.GetString("str" & vrgLangOffset + i + 1150))
		Next i
		Combo12.SelectedIndex = dpelementIntegriertePTAufnahme


		'Combo 13 26.08.2015 Einbauform
		For i = 0 To 7
			Combo13.Items.Add(My.Resources.ResourceManager.GetString("str" & vrgLangOffset + i + 1570))
		Next i
		Combo13.SelectedIndex = dpelementEinbauform

		'Flowdata
		'Combo8 Auswahllisten
		For i = 0 To 7
			Combo8.Items.Insert(i, My.Resources.ResourceManager.GetString("str" & vrgLangOffset + i + 1180))     ' 12.02.2010 Auslagerung aus Code in Ressourcen
		Next i
		Combo8.SelectedIndex = flowdataQunit

		'Combo9 Auswahllisten
		For i = 0 To 4
			Combo9.Items.Insert(i, My.Resources.ResourceManager.GetString("str" & vrgLangOffset + i + 1340))
		Next i
		Combo9.SelectedIndex = flowdatapunit

		'Combo10 Auswahllisten
		For i = 0 To 5
			Combo10.Items.Insert(i, My.Resources.ResourceManager.GetString("str" & vrgLangOffset + i + 1360))
		Next i
		Combo10.SelectedIndex = flowdatadpunit

		'Combo11 Auswahllisten
		For i = 0 To 2
			Combo11.Items.Insert(i, My.Resources.ResourceManager.GetString("str" & vrgLangOffset + i + 1370))
		Next i
		Combo11.SelectedIndex = flowdatatunit

		' ResetOberflaeche runs only after every combo has its items and selection.
		ResetOberflaeche()

		' CheckRegister
		CheckRegistriereintrag()
		' Without registration the title reads DEMOVERSION and Check4 and Option19 stay disabled;
		' the three tests all read CheckRegister in the same way.
		If CheckRegister Then
			Text = "deltacalc 8 web"
		Else
			Text = "DEMOVERSION"
		End If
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

		' Cleared only after ResetOberflaeche and all combo selections, so load-time changes leave
		' ChangeOberfläche at 0.
		ChangeOberfläche = 0




		' 02.09.2013 Check for new Version
		If versionAutoCheck = True Then
			mnuUpdateAutoCheck.Checked = True
			vrgNewVersionExists = fncgCheckForVersion()
			If vrgNewVersionExists Then
				MsgBoxRes = MsgBox(My.Resources.ResourceManager.GetString("str" & vrgLangOffset + 1841), MsgBoxStyle.YesNo, My.Resources.ResourceManager.GetString("str" & vrgLangOffset + 1842))
				' The flag is cleared whatever the user answers, so the prompt appears at most
				' once.
				vrgNewVersionExists = False  ' Update only one time
				If MsgBoxRes = MsgBoxResult.Yes Then
					ShellExecute(Me.Handle.ToInt32, "Open", "http://" & vrgNewVersionLocation, "", "", SW_SHOWNORMAL)
				End If
			End If
		Else
			mnuUpdateAutoCheck.Checked = False
		End If

		sFile = ""
		' The arguments are joined with single spaces and trimmed, so a path split at its spaces
		' is put back together: the arguments C:\My and calc.dc8 give "C:\My calc.dc8".
		If My.Application.CommandLineArgs.Count > 0 Then
			For Each arg In My.Application.CommandLineArgs
				sFile = sFile & " " & arg
			Next
			sFile = Trim(sFile)
		End If

		' vrgInit is cleared and the form shown before the command-line file is opened, so the
		' open runs outside initialization on a visible form.
		vrgInit = False
		Me.Show()        'Anzuzeigendes Formular anzeigen lassen
		If sFile <> "" Then
			' The open handler is called with Nothing for both arguments and only when sFile is
			' not empty.
			Call m_DefInstance.mnuFileOpen_Click(Nothing, Nothing)
		End If

		On Error GoTo 0
		Exit Sub
errHandler:
		' cngRepeatCommand retries the failing statement, cngNextCommand continues after it, and
		' cngExitProc leaves the procedure. Any other value falls through to the end.
		Select Case fngErrHandler(cnmMod, "frmMain_Load")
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


	' Aufgerufen beim Verlassen des Formulars
	Private Sub frmMain_FormClosed(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		If vrgUseErrHandle = True Then On Error GoTo errHandler
		' vrgEndApp is set first, before the settings are written, and stays set even if saving
		' fails.
		vrgEndApp = True
	
		' Save setting only if the form is not minimized
		If Me.WindowState <> FormWindowState.Minimized Then
			Call SaveSetting(My.Application.Info.Title, "Settings", "MainLeft", CStr(Me.Left))
			Call SaveSetting(My.Application.Info.Title, "Settings", "MainTop", CStr(Me.Top))
			Call SaveSetting(My.Application.Info.Title, "Settings", "MainWidth", CStr(Me.Width))
			Call SaveSetting(My.Application.Info.Title, "Settings", "MainHeight", CStr(Me.Height))
		End If
		On Error GoTo 0
		Exit Sub
errHandler:
		Select Case fngErrHandler(cnmMod, "frmMain_FormClosed")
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

	Private Sub imgErrorDisplay_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgErrorDisplay.DoubleClick

		If vrgUseErrHandle = True Then On Error GoTo errHandler

		' Each double-click toggles the visibility of fraErrorTest.
		If fraErrorTest.Visible = False Then
			fraErrorTest.Visible = True
		Else
			fraErrorTest.Visible = False
		End If

		On Error GoTo 0
		Exit Sub
errHandler:
		Select Case fngErrHandler(cnmMod, "imgErrorDisplay_DoubleClick")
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
	''' Raises the run-time error whose number stands in txtErrorNum (11, division by zero, when it
	''' holds none), so the error dialog can be tried under the program's error trap.
	''' </summary>
	Private Sub cmdGenErr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGenErr.Click
		If vrgUseErrHandle = True Then On Error GoTo errHandler

		' Val reads the leading number, so "abc" or "-4" gives 0 or less and falls back to 11,
		' while "5.7" is rounded by CInt to error 6.
		If Val(txtErrorNum.Text) > 0 Then
			Err.Raise(CInt(Val(txtErrorNum.Text)))
		Else
			Err.Raise(11)
		End If

		On Error GoTo 0
		Exit Sub
errHandler:
		Select Case fngErrHandler(cnmMod, "cmdGenErr_Click")
			Case cngRepeatCommand
				Err.Clear()
				Resume
			Case cngNextCommand
				Resume Next
			Case cngExitProc
				Err.Clear()
				On Error GoTo 0
				Exit Sub
		End Select
		On Error GoTo 0
	End Sub

	Public Sub mnuEnglish_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuEnglish.Click
		If vrgUseErrHandle = True Then On Error GoTo errHandler

		' Choosing the language already in use returns at once, so texts are not reloaded.
		If vrgLangOffset = cngEngLanguage Then Exit Sub
		' The offset is changed before subgChangeLanguage, so everything that builds keys from
		' vrgLangOffset during the change sees the new language.
		vrgLangOffset = cngEngLanguage
		Call subgChangeLanguage(Me, MainMenu1)

		On Error GoTo 0
		Exit Sub
errHandler:
		Select Case fngErrHandler(cnmMod, "mnuEnglish_Click")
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

	Public Sub mnuExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		' checkelvivel runs before Close, which triggers FormClosed and saves the window bounds.
		Call checkelvivel()
		Me.Close()

	End Sub


	'Speichern unter
	Public Sub mnuFileSaveAs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFileSaveAs.Click
		' The dialog is created before the error trap is set, so a failure here is not routed to
		' fngErrHandler.
		Dim dlgSave As System.Windows.Forms.SaveFileDialog
		dlgSave = New System.Windows.Forms.SaveFileDialog()

		If vrgUseErrHandle = True Then On Error GoTo errHandler


		'Oberfläche auslesen
		ReadOberflaeche()

		With dlgSave
			.Title = "Speichern"
			.DefaultExt = "dc8"
			.InitialDirectory = My.Application.Info.DirectoryPath & "\calculations\"
			.Filter = "deltaclac Files (*.dc8)|*.dc8"
			.ShowDialog()
			'Wird kein Dateiname eingegeben, dann Ende
			If Len(.FileName) = 0 Then
				Return
			End If

			'Gibt den übergebenen Dateinamen zurück
			sFile = .FileName
		End With
		'Schreiben der Datei
		Call SaveDcl()

		sbStatusBar.Items(0).Text = sFile
		'Verzeichnis auf Ausgangsverzeichnis Programm zurücksetzen
		ChDir(My.Application.Info.DirectoryPath)

		On Error GoTo 0
		Exit Sub
errHandler:
		Select Case fngErrHandler(cnmMod, "mnuFileSaveAs_Click")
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

	Public Sub mnuGerman_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuGerman.Click
		If vrgUseErrHandle = True Then On Error GoTo errHandler

		If vrgLangOffset = cngGerLanguage Then Exit Sub
		vrgLangOffset = cngGerLanguage
		Call subgChangeLanguage(Me, MainMenu1)

		On Error GoTo 0
		Exit Sub
errHandler:
		Select Case fngErrHandler(cnmMod, "mnuGerman_Click")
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

	'Open PDF with Helptext
	Public Sub mnuHelpApp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHelpApp.Click
		Dim sPath As String
		sPath = My.Application.Info.DirectoryPath & "\docs\help.pdf"
		' The help file is looked for only under docs below the program directory; if it is not
		' there, the full path is shown in a message.
		If vrgFileSys.FileExists(sPath) Then
			ShellExecute(Me.Handle.ToInt32, "Open", sPath, "", "", SW_SHOWNORMAL)
		Else
			MsgBox("Did not find file: " & sPath & "!")
		End If

	End Sub


	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
		If vrgUseErrHandle = True Then On Error GoTo errHandler


		' CheckedChanged also fires when the button is cleared, so the work runs only for the
		' button that became checked; eventSender is read late-bound.
		If eventSender.Checked Then

			If Option1.Checked Then

				' Option1 selects a listed medium: Combo1 becomes the only input, while the manual
				' property fields, standard-state fields and cmbMedium are disabled and greyed
				' with the Control color.
				MediumDetermineMode = False

				Combo1.Enabled = True
				' Color für Combo wiederherstellen
				Combo1.BackColor = System.Drawing.SystemColors.Window
				Label1.Enabled = False
				Label2.Enabled = False
				Label3.Enabled = False
				Label4.Enabled = False
				Label5.Enabled = False
				Label6.Enabled = False
				Label7.Enabled = False
				Text1.Enabled = False
				' Color für Textfelder deaktivieren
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
				Label50.Enabled = False       'm
				Label53.Enabled = False       'm
				Text29.Enabled = False        'm
				Text30.Enabled = False        'm
				Text29.BackColor = System.Drawing.SystemColors.Control
				Text30.BackColor = System.Drawing.SystemColors.Control
				txtStandardCalcPress.Enabled = False ' 21.02.2010 Normzustand
				txtStandardCalcTemp.Enabled = False : Label65.Enabled = False : Label66.Enabled = False : Label67.Enabled = False : Label69.Enabled = False
				Label71.Enabled = False
				cmbMedium.Enabled = False ' 30.06.2014 Fluide Brennstoffe

			End If

		End If


		On Error GoTo 0
		Exit Sub
errHandler:
		Select Case fngErrHandler(cnmMod, "Option1_CheckedChanged")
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

	Private Sub Option11_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option11.CheckedChanged
		If vrgUseErrHandle = True Then On Error GoTo errHandler

		' Option11 enables Option7 to Option10 and disables Option13, Option12 does the reverse,
		' and Option14 disables all five.
		If eventSender.Checked Then

			Option7.Enabled = True
			Option8.Enabled = True
			Option9.Enabled = True
			Option10.Enabled = True
			Option13.Enabled = False

		End If

		On Error GoTo 0
		Exit Sub
errHandler:
		Select Case fngErrHandler(cnmMod, "Option11_CheckedChanged")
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

	Private Sub Option12_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option12.CheckedChanged
		If vrgUseErrHandle = True Then On Error GoTo errHandler


		If eventSender.Checked Then

			Option7.Enabled = False
			Option8.Enabled = False
			Option9.Enabled = False
			Option10.Enabled = False
			Option13.Enabled = True

		End If

		On Error GoTo 0
		Exit Sub
errHandler:
		Select Case fngErrHandler(cnmMod, "Option12_CheckedChanged")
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

	Private Sub Option14_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option14.CheckedChanged
		If vrgUseErrHandle = True Then On Error GoTo errHandler

		If eventSender.Checked Then

			Option7.Enabled = False
			Option8.Enabled = False
			Option9.Enabled = False
			Option10.Enabled = False
			Option13.Enabled = False

		End If

		On Error GoTo 0
		Exit Sub
errHandler:
		Select Case fngErrHandler(cnmMod, "Option14_CheckedChanged")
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


	Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
		If vrgUseErrHandle = True Then On Error GoTo errHandler

		If eventSender.Checked Then

			If Option2.Checked Then

				' Mediumdichtefeld oder Standardzustandsfeld 08.07.2008
				MediumDetermineMode = False


				' The unit label is a fixed string and is not taken from the resources, so it
				' stays the same in both languages; Label1's text below follows vrgLangOffset
				' through key 1051.
				Label8.Text = "kg/Nm³"
				' 03.03.2009
				Label1.Text = My.Resources.ResourceManager.GetString("str" & vrgLangOffset + 1051)

				Combo1.Enabled = False
				' Color für Combo deaktivieren
				Combo1.BackColor = System.Drawing.SystemColors.Control
				Label1.Enabled = True
				Label2.Enabled = True
				Label3.Enabled = True
				Label4.Enabled = False
				Label5.Enabled = False
				Label6.Enabled = False
				Label7.Enabled = False
				Text1.Enabled = True
				' Color für Textfeld wieder aktivieren
				Text1.BackColor = System.Drawing.SystemColors.Window
				Text2.Enabled = True
				' Color für Textfeld wieder aktivieren
				Text2.BackColor = System.Drawing.SystemColors.Window
				Text3.Enabled = False
				' Color für Textfeld deaktivieren
				Text3.BackColor = System.Drawing.SystemColors.Control
				Text4.Enabled = False
				' Color für Textfeld deaktivieren
				Text4.BackColor = System.Drawing.SystemColors.Control
				Text5.Enabled = False
				' Color für Textfeld deaktivieren
				Text5.BackColor = System.Drawing.SystemColors.Control
				Text6.Enabled = False
				' Color für Textfeld deaktivieren
				Text6.BackColor = System.Drawing.SystemColors.Control
				Text7.Enabled = True
				' Color für Textfeld wieder aktivieren
				Text7.BackColor = System.Drawing.SystemColors.Window
				Label30.Enabled = True
				Text13.Enabled = True
				' Color für Textfeld wieder aktivieren
				Text13.BackColor = System.Drawing.SystemColors.Window
				Label31.Enabled = False
				Text14.Enabled = False
				' Color für Textfeld deaktivieren
				Text14.BackColor = System.Drawing.SystemColors.Control
				Label50.Enabled = True       'm
				Label53.Enabled = False       'm
				Text29.Enabled = True        'm
				Text30.Enabled = False        'm
				Text29.BackColor = System.Drawing.SystemColors.Window
				Text30.BackColor = System.Drawing.SystemColors.Control
				txtStandardCalcPress.Enabled = False : txtStandardCalcTemp.Enabled = False  ' 21.02.2010 Zustandsfelder
				Label65.Enabled = False : Label66.Enabled = False : Label67.Enabled = False : Label69.Enabled = False
				Label71.Enabled = False
				cmbMedium.Enabled = False ' 30.06.2014 Fluide Brennstoffe

			End If

		End If

		On Error GoTo 0
		Exit Sub
errHandler:
		Select Case fngErrHandler(cnmMod, "Option2_CheckedChanged")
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
