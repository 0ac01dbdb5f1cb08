''' <summary>
''' The main window's buttons through their own handlers: Calc!, the solver, the standard pipe
''' sizes, the documents opened through the shell, and Exit.
''' </summary>
<Collection("Globals")>
Public Class MainWindowTests

    ''' <summary>
    ''' Builds the key from "str", then vrgLangOffset plus n, so the expected texts follow the
    ''' language the program has set. For example, with an offset of 0 and n = 1600 the key is
    ''' "str1600".
    ''' </summary>
    Private Shared Function Txt(n As Integer) As String
        Return Global.deltacalc8web.My.Resources.Resources.ResourceManager.GetString("str" & (vrgLangOffset + n))
    End Function

    ''' <summary>Water from the list, orifice with corner taps D 100 mm d 50 mm, 500 kPa, 20 °C, 20 m³/h.</summary>
    Private Shared Function Fill() As frmMain
        ' The window is shared by every test in the run, so Fill clears ChangeOberfläche and runs
        ' the File New handler before it overwrites the inputs the calculation reads.
        Dim form = TestProgram.MainForm()
        ChangeOberfläche = 0
        form.mnuFileNew_Click(Nothing, Nothing)
        UserName = "Test User"
        form.Option1.Checked = True
        form.Combo1.SelectedIndex = 3
        form.Combo2.SelectedIndex = 10
        form.Option5.Checked = True
        form.Text8.Text = "100" : form.Text10.Text = "50"
        form.Text16.Text = "500" : form.Combo9.SelectedIndex = 0
        form.Text17.Text = "20" : form.Combo11.SelectedIndex = 0
        form.Text18.Text = "20" : form.Combo8.SelectedIndex = 3
        form.Combo10.SelectedIndex = 0
        Return form
    End Function

    <Fact>
    Public Sub CalcShowsDifferentialPressureOrNamesTheMissingInput()
        Dim form = Fill()
        Try
            Dim shown = TestProgram.Messages(Sub() TestProgram.Click(form.Command1))
            ' Unregistered, an orifice is computed with the properties of air (str1601): 5.953 kg/m³,
            ' 0.01813 mPa·s at 500 kPa and 20 °C. By hand: qm = 0.033072 kg/s, Re_D = 23222,
            ' C = 0.61223 (corner taps), ε = 0.99997, Δp = (qm·√(1−β⁴)/(C·ε·π/4·d²))²/(2ρ) = 59.60 Pa.
            Assert.Equal({Txt(1600), Txt(1601)}, shown)
            ' Single() also fails if a result window from an earlier Calc! is still open. It is
            ' closed here so the later Assert.Empty tests only the second click.
            Dim result = Application.OpenForms.OfType(Of frmResult).Single()
            Assert.Equal(Txt(1077), result.lblVal2.Text)
            ' The hand-worked 59.60 Pa from above appears here as 0.596, which is 59.60 / 100,
            ' followed by the unit text.
            Assert.Equal("0.596 " & Txt(1360), result.lblVal21.Text)
            result.Close()

            ' With the bore Text10 emptied, Calc! opens no result window, and frmFehlerfile names
            ' the missing input with Txt(1823).
            form.Text10.Text = ""
            TestProgram.Messages(Sub() TestProgram.Click(form.Command1))
            Assert.Empty(Application.OpenForms.OfType(Of frmResult))
            Dim errors = Application.OpenForms.OfType(Of frmFehlerfile).Single()
            Assert.Equal(Txt(1823), errors.RichTextBox1.Text)
            errors.Close()
        Finally
            ' Clears the user name and reruns checkelvivel so the window's registration state is
            ' worked out again for the next test.
            UserName = ""
            checkelvivel()
        End Try
    End Sub

    <Fact>
    Public Sub SolverFitsBoreOrFlowToTheTargetDifferentialPressure()
        Dim form = Fill()
        ' Behind the registration check: the test sets both values equal itself (no key is made),
        ' and does what clicking Check4 does on a registered copy.
        CheckString = "behind the check" : UserRegistrierung = CheckString
        Try
            form.Check4.Enabled = True
            form.Check4.Checked = True
            ' The handler is not public, so it is invoked by reflection. The assert then confirms
            ' that it enabled the solver button Command3.
            GetType(frmMain).GetMethod("Check4_CheckStateChanged", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form, {form.Check4, EventArgs.Empty})
            Assert.True(form.Command3.Enabled)

            ' Water 998.2 kg/m³: the bore for 200 mbar at 20 m³/h.
            form.Text37.Text = "200"
            ' Option17 makes the bore the unknown, and Text37 holds the target of 200. The solver
            ' writes the fitted bore of 42.63 back into Text10, and CalcdpQausl keeps the flow of
            ' 20.
            form.Option17.Checked = True
            Dim shown = TestProgram.Messages(Sub() TestProgram.Click(form.Command3))
            Assert.EndsWith(Txt(1819), shown.Single())
            Assert.Equal(42.63, Val(form.Text10.Text), 2)
            Assert.Equal(20, CalcdpQausl, 5)

            ' The flow that gives 50 mbar through d 50 mm.
            form.Text10.Text = "50" : form.Text37.Text = "50"
            ' Text10 is set back to 50 first, because the previous solve left 42.63 there.
            ' Option18 makes the flow the unknown, and the result is 14.07 in Text18.
            form.Option18.Checked = True
            shown = TestProgram.Messages(Sub() TestProgram.Click(form.Command3))
            Assert.EndsWith(Txt(1819), shown.Single())
            Assert.Equal(14.07, Val(form.Text18.Text), 2)
            Assert.Equal(5, CalcdpQausl, 5)
        Finally
            ' Unchecks Check4 and clears the name and code, then checkelvivel restores the demo
            ' state that StartTests expects, whichever order the tests run in.
            form.Check4.Checked = False
            UserName = "" : UserRegistrierung = ""
            checkelvivel()
        End Try
    End Sub

    <Fact>
    Public Sub StandardPipeSizeFillsInnerDiameterAndWall()
        Dim form = TestProgram.MainForm()
        ' Option6 selects standard sizes. DN 200 with PN 64 fills the inner diameter Text8 with
        ' 199.1 and the wall Text9 with 10, and Option5 is then set back for the other tests.
        form.Option6.Checked = True
        form.Combo3.SelectedIndex = form.Combo3.FindStringExact("DN 200")
        form.Combo4.SelectedIndex = form.Combo4.FindStringExact("PN 64")
        Assert.Equal(199.1, Val(form.Text8.Text))
        Assert.Equal(10, Val(form.Text9.Text))
        form.Option5.Checked = True
    End Sub

    <Fact>
    Public Sub DocumentsGoToTheShellOrNameTheMissingFile()
        Dim form = TestProgram.MainForm()
        form.Combo2.SelectedIndex = 3
        Dim folder = TestProgram.ProgramFolder()
        Dim bin = Path.Combine(Path.GetTempPath(), "shelltest-" & Guid.NewGuid().ToString("N"))
        Dim log = Path.Combine(bin, "opened.txt")
        Directory.CreateDirectory(bin)
        ' The script placed first on PATH takes the place of xdg-open. It only appends the path it
        ' is given to opened.txt, so the test sees what each button hands to the shell.
        File.WriteAllText(Path.Combine(bin, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> '" & log & "'" & vbLf)
        ' WaitForExit makes sure the script is executable before the first click.
        Process.Start("chmod", "+x " & Path.Combine(bin, "xdg-open")).WaitForExit()
        Dim savedPath = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", bin & ":" & savedPath)
        ' Keys are paths relative to the program folder. vrgPDFFile and vrgJPGFile have the folder
        ' prefix and its separator cut off, and backslashes turned into slashes. F1 goes through
        ' Control.OnKeyDown by reflection.
        Dim buttons As New Dictionary(Of String, Action) From {
            {"docs/anleitung.pdf", Sub() TestProgram.Click(form.Command4)},
            {"docs/grundlagen.pdf", Sub() TestProgram.Click(form.Command5)},
            {"docs/help.pdf", Sub() form.mnuHelpApp_Click(Nothing, Nothing)},
            {"Hilfe/help.html", Sub() GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form, {New KeyEventArgs(Keys.F1)})},
            {vrgPDFFile.Substring(folder.Length + 1).Replace("\", "/"), Sub() TestProgram.Click(form.cmdPDFShow)},
            {vrgJPGFile.Substring(folder.Length + 1).Replace("\", "/"), Sub() TestProgram.Click(form.cmdJPGShow)}}
        Try
            For Each document In buttons.Keys
                ' Each document is first created empty, and while it exists its button must show
                ' no message box.
                Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(folder, document)))
                File.WriteAllText(Path.Combine(folder, document), "")
                Assert.Empty(TestProgram.Messages(buttons(document)))
            Next
            Dim opened As String() = {}
            ' The script runs in separate processes, so the log is polled for up to 50 × 100 ms =
            ' 5 s until it has one line per button.
            For wait = 1 To 50
                If File.Exists(log) Then opened = File.ReadAllLines(log)
                If opened.Length >= buttons.Count Then Exit For
                Threading.Thread.Sleep(100)
            Next
            ' Both sides are sorted because the script calls may finish in any order. The logged
            ' paths are made full and then relative to the folder.
            Assert.Equal(buttons.Keys.OrderBy(Function(k) k), opened.Select(Function(f) Path.GetFullPath(f).Substring(folder.Length + 1)).OrderBy(Function(k) k))

            ' With its file deleted, each button must instead show a single box that starts with
            ' "Did not find" and ends with the file name and "!".
            For Each document In buttons.Keys
                File.Delete(Path.Combine(folder, document))
                Dim shown = TestProgram.Messages(buttons(document)).Single()
                Assert.StartsWith("Did not find", shown)
                Assert.EndsWith(Path.GetFileName(document) & "!", shown)
            Next
        Finally
            Environment.SetEnvironmentVariable("PATH", savedPath)
            Directory.Delete(bin, True)
        End Try
    End Sub

    <Fact>
    Public Sub ExitWritesTheSettingsAndClosesTheWindow()
        Dim form = TestProgram.MainForm()
        Dim ini = TestProgram.ProgramFolder() & cngIniFile
        ' Keeps the settings file's bytes, or Nothing if the file is absent, so Finally can
        ' restore it exactly or delete a file the test created.
        Dim before = If(File.Exists(ini), File.ReadAllBytes(ini), Nothing)
        Try
            UserName = "Erika Muster" : UserRegistrierung = "1234-ABCD"
            TestProgram.Click(form.Command2)
            Assert.True(form.IsDisposed)
            ' The globals are cleared before LoadIni, so the asserts prove that Exit wrote the
            ' name and code to the file.
            UserName = "" : UserRegistrierung = ""
            LoadIni()
            Assert.Equal("Erika Muster", UserName)
            Assert.Equal("1234-ABCD", UserRegistrierung)
        Finally
            If before Is Nothing Then File.Delete(ini) Else File.WriteAllBytes(ini, before)
            LoadIni()
            vrgEndApp = False
        End Try
        ' The window was disposed by Exit, so this call starts the program again and the later
        ' tests get a live window.
        Assert.False(TestProgram.MainForm().IsDisposed)
    End Sub
End Class
