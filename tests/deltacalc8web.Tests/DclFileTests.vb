''' <summary>
''' Calculation files through the menu handlers' own code (File > Save, New, Open), and the
''' Properties and About dialogs.
''' </summary>
<Collection("Globals")>
Public Class DclFileTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new instance for each test, so each test gets its own empty temporary
    ''' folder.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "dcltest-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Dispose runs after each test; it removes the folder recursively and clears sFile so
        ' later tests do not point at a deleted file.
        Directory.Delete(folder, True)
        sFile = ""
    End Sub

    ''' <summary>The values WriteOberflaeche shows (and ReadOberflaeche reads back).</summary>
    Private Shared Function Globals() As Dictionary(Of String, Object)
        Dim d As New Dictionary(Of String, Object)
        ' GetFields() with no flags returns only public fields; constants are skipped, and the
        ' name prefixes pick the medium, element, flow and address globals.
        For Each f In GetType(frmMain).Assembly.GetType("deltacalc8web.modGlobal").GetFields()
            If Not f.IsLiteral AndAlso f.Name <> "MediumMediumDetermined" AndAlso (f.Name.StartsWith("Medium") OrElse f.Name.StartsWith("dpelement") OrElse f.Name.StartsWith("flowdata") OrElse f.Name.StartsWith("AdressNotes")) Then d(f.Name) = f.GetValue(Nothing)
        Next
        ' These three globals do not match any of the prefixes, so they are added by name.
        d("CalcNormDichteTempUsed") = CalcNormDichteTempUsed
        d("CalcNormDichtePressUsed") = CalcNormDichtePressUsed
        d("DetermineMedium") = DetermineMedium
        Return d
    End Function

    Private Shared Sub AssertSameGlobals(expected As Dictionary(Of String, Object))
        Dim actual = Globals()
        ' Lists each key whose value differs as "key: expected <> actual", with CR and LF written
        ' out so multi-line notes stay on one line in the failure message; an empty string means
        ' every value matched.
        Dim diff = String.Join(" / ", expected.Where(Function(kv) Not Equals(kv.Value, actual(kv.Key))).Select(Function(kv) kv.Key & ": " & CStr(kv.Value).Replace(vbCr, "\r").Replace(vbLf, "\n") & " <> " & CStr(actual(kv.Key)).Replace(vbCr, "\r").Replace(vbLf, "\n")))
        Assert.True(diff = "", diff)
    End Sub

    Private Shared Function Fill(elementType As Integer) As frmMain
        Dim form = TestProgram.MainForm()
        ' Reset before File > New, as the .dc5 test does before its own New.
        ChangeOberfläche = 0
        form.mnuFileNew_Click(Nothing, Nothing)
        form.Combo1.SelectedIndex = 8
        form.Combo2.SelectedIndex = elementType
        form.txtStandardCalcTemp.Text = "15"
        form.txtStandardCalcPress.Text = "100"
        ' Decimal commas are used here, as the form is filled by hand.
        form.Text10.Text = "61,2"
        form.Text8.Text = "102,3"
        form.Text9.Text = "3,6"
        form.Combo5.SelectedIndex = 2
        form.Text16.Text = "6"
        form.Combo9.SelectedIndex = 1
        form.Text17.Text = "293,15"
        form.Combo11.SelectedIndex = 1
        form.Text18.Text = "1200"
        form.Combo8.SelectedIndex = 1
        form.Check1.Checked = True
        form.Text19.Text = "1500" : form.Text20.Text = "1200" : form.Text21.Text = "300"
        form.Text37.Text = "250"
        ' Quotes, a comma, a line break and a percent sign check that these texts survive the
        ' comma-separated file unchanged.
        form.Text12.Text = "Flansch 2"", Zeile 1" & vbCrLf & "Zeile 2 mit 100 %"
        form.Text23.Text = "Muster, ""Werk"" Nord"
        form.Text33.Text = "FT-101"
        Return form
    End Function

    <Fact>
    Public Sub SavedFormOpensAgainWithSameInputsAndRows()
        Dim form = Fill(4)
        cmbConfField(0).SelectedIndex = 2
        cmbConfField(5).SelectedIndex = 2 : txtValueEntry(5).Text = "350"
        cmbConfField(6).SelectedIndex = 2 : txtValueEntry(6).Text = "150"
        ' Takes a snapshot of each row, 0 to vrgNumOfCombos, as "selected index|numeric value".
        Dim rows = Enumerable.Range(0, vrgNumOfCombos + 1).Select(Function(n) cmbConfField(n).SelectedIndex & "|" & Val(txtValueEntry(n).Text)).ToList()
        Dim code = form.txtCodeDisplay.Text
        ' The menu handlers use sFile as the path, so setting it directly targets the temporary
        ' file.
        sFile = Path.Combine(folder, "calc.dc8")
        form.mnuFileSave_Click(Nothing, Nothing)
        Dim saved = Globals()
        Dim shownDp = form.Text37.Text

        form.mnuFileNew_Click(Nothing, Nothing)
        ' New clears the file name and returns the element type to 0, so the reopen below has to
        ' restore both.
        Assert.Equal("", sFile)
        Assert.Equal(0, form.Combo2.SelectedIndex)
        sFile = Path.Combine(folder, "calc.dc8")
        form.mnuFileOpen_Click(Nothing, Nothing)

        Assert.Equal(4, form.Combo2.SelectedIndex)
        Assert.Equal(rows, Enumerable.Range(0, vrgNumOfCombos + 1).Select(Function(n) cmbConfField(n).SelectedIndex & "|" & Val(txtValueEntry(n).Text)).ToList())
        Assert.Equal(code, form.txtCodeDisplay.Text)
        Assert.Equal(250, Val(form.Text37.Text))
        ' ReadOberflaeche copies the window back into the globals before they are compared with
        ' the snapshot taken at save.
        form.ReadOberflaeche()
        AssertSameGlobals(saved)

        ' File > Open with a file loaded asks for the file to open; cancelling keeps the loaded one.
        Dim asked As String = Nothing
        ' The timer records the caption of the file dialog and closes it, which cancels the open.
        Using answer As New Timer With {.Interval = 200}
            AddHandler answer.Tick,
                Sub()
                    For Each dialog In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "DialogForm").ToList()
                        asked = dialog.Text
                        dialog.Close()
                    Next
                End Sub
            answer.Start()
            form.mnuFileOpen.PerformClick()
        End Using
        Assert.Equal("oeffnen/open", asked)
        ' After the cancel, the loaded file name is unchanged.
        Assert.Equal(Path.Combine(folder, "calc.dc8"), sFile)
    End Sub

    <Fact>
    Public Sub Dc5FileWithoutConfigurationBlockLoadsAndSavesAsDc7()
        Dim form = Fill(10)
        sFile = Path.Combine(folder, "old.dc8")
        form.mnuFileSave_Click(Nothing, Nothing)
        Dim saved = Globals()
        Dim text = File.ReadAllText(sFile).TrimEnd()
        ' cut is the index just past the last line feed, so Substring(cut) is the final line and
        ' the text before it is the file without that block.
        Dim cut = text.LastIndexOf(vbLf) + 1
        ' Element type 10 has no configuration rows: the block is the last line, "10,0".
        Assert.Equal("10,0", text.Substring(cut))
        File.WriteAllText(Path.Combine(folder, "old.dc5"), text.Substring(0, cut))
        vrgLoadConfig.Initialize()
        ' Non-zero values here show that loading the .dc5 file resets NumOfCombos instead of
        ' keeping stale values.
        vrgLoadConfig.SensorType = 3 : vrgLoadConfig.NumOfCombos = 2

        ChangeOberfläche = 0
        form.mnuFileNew_Click(Nothing, Nothing)
        sFile = Path.Combine(folder, "old.dc5")
        form.mnuFileOpen_Click(Nothing, Nothing)

        Assert.Equal(5, LoadFileType)
        Assert.Equal(10, form.Combo2.SelectedIndex)
        Assert.Equal(0, vrgLoadConfig.NumOfCombos)
        Assert.False(vrgInit)
        form.ReadOberflaeche()
        AssertSameGlobals(saved)

        form.mnuFileSave_Click(Nothing, Nothing)
        ' Saving a file loaded as .dc5 writes a .dc7 file next to it and switches sFile to that
        ' name.
        Assert.Equal(Path.Combine(folder, "old.dc7"), sFile)
        Assert.True(File.Exists(sFile))
    End Sub

    <Fact>
    Public Sub PropertiesStoreNameAndMadeUpCodeStaysDemo()
        Dim form = TestProgram.MainForm()
        Dim ini = TestProgram.ProgramFolder() & cngIniFile
        ' before is Nothing when there is no ini file, so Finally deletes the file the test
        ' creates.
        Dim before = If(File.Exists(ini), File.ReadAllBytes(ini), Nothing)
        Try
            Using options As New frmOptions()
                options.Show()
                options.txtUserName.Text = "Erika Muster"
                options.txtRegistrierung.Text = "1234-ABCD"
                options.cmdOK.PerformClick()
            End Using
            ' Both are cleared so the asserts below prove that LoadIni read them back from the
            ' file.
            UserName = "" : UserRegistrierung = ""
            LoadIni()
            Assert.Equal("Erika Muster", UserName)
            Assert.Equal("1234-ABCD", UserRegistrierung)
            ' A made-up registration code fails CheckRegister, so the caption stays DEMOVERSION.
            Assert.False(CheckRegister)
            Assert.Equal("DEMOVERSION", form.Text)
            Using about As New frmAbout()
                about.Show()
                Assert.Equal("Erika Muster", about.lblUser.Text)
                Assert.Equal("DEMOVERSION", about.lblStatus.Text)
                Assert.Contains("8.0.0", about.lblVersion.Text)
            End Using
        Finally
            ' Restores the ini file, then reloads it and rechecks the registration so later tests
            ' see the original state.
            If before Is Nothing Then File.Delete(ini) Else File.WriteAllBytes(ini, before)
            LoadIni()
            CheckRegistriereintrag()
        End Try
    End Sub
End Class
