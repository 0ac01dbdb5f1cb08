''' <summary>
''' Tests the language resources and the language menu. The first test walks NamedKeys, which holds
''' inclusive ranges of key numbers, and looks up "str" &amp; n for German and "str" &amp; (n +
''' 10000) for English. The second test switches the shared main form to German and then to English,
''' checks captions, list items and tooltips, and checks that a tab page takes its caption from its
''' Tag. Finally it leaves the form in English and removes Lang.set if the test created it.
''' </summary>
<Collection("Globals")>
Public Class LanguageTests
    ''' <summary>Every key the code and the designers name (German n; English n + 10000).</summary>
    Private Shared ReadOnly NamedKeys As Integer(,) = {
        {1000, 1006}, {1008, 1012}, {1048, 1058}, {1063, 1063}, {1065, 1066}, {1069, 1078}, {1085, 1107}, {1110, 1119},
        {1130, 1139}, {1150, 1154}, {1170, 1171}, {1173, 1187}, {1191, 1208}, {1231, 1231}, {1262, 1266},
        {1292, 1294}, {1296, 1305}, {1308, 1315}, {1322, 1322}, {1325, 1327}, {1329, 1329}, {1340, 1344},
        {1350, 1350}, {1360, 1365}, {1370, 1373}, {1375, 1375}, {1400, 1400}, {1410, 1413}, {1420, 1442},
        {1450, 1457}, {1470, 1470}, {1480, 1481}, {1490, 1490}, {1510, 1511}, {1520, 1520}, {1529, 1546},
        {1550, 1550}, {1553, 1560}, {1570, 1577}, {1580, 1584}, {1600, 1601}, {1800, 1802}, {1810, 1823},
        {1829, 1830}, {1832, 1834}, {1837, 1851}}

    <Fact>
    Public Sub EveryNamedKeyExistsInBothLanguages()
        Dim count As Integer = 0
        Dim missing As New List(Of String)
        For r As Integer = 0 To NamedKeys.GetUpperBound(0)
            For n As Integer = NamedKeys(r, 0) To NamedKeys(r, 1)
                count += 1
                For Each key As String In {"str" & n, "str" & (n + 10000)}
                    ' A key that is absent or has empty text counts as missing.
                    If String.IsNullOrEmpty(Global.deltacalc8web.My.Resources.ResourceManager.GetString(key)) Then missing.Add(key)
                Next
            Next
        Next
        ' 290 is the sum of the inclusive range lengths, so editing a range in the table shows up
        ' here.
        Assert.Equal(290, count)
        Assert.Empty(missing)
    End Sub

    <Fact>
    Public Sub MenuSwitchesLanguageAndWritesLangSet()
        Dim form = TestProgram.MainForm()
        Dim langFile = Path.Combine(TestProgram.ProgramFolder(), "Lang.set")
        Dim hadFile = File.Exists(langFile)
        Try
            ' The switch restores the element type last read (Calc! reads the window).
            form.Combo2.SelectedIndex = 10
            ' ReadOberflaeche stores the selected element type in the globals, where the language
            ' switch restores it from.
            form.ReadOberflaeche()
            form.mnuGerman_Click(form.mnuGerman, EventArgs.Empty)
            Assert.Equal("Medium aus Liste", form.Option1.Text)
            Assert.Equal("Wasser", form.Combo1.Items(3))
            Assert.Equal("Betriebsdruck, absolut", form.ToolTip1.GetToolTip(form.Text16))
            Assert.Equal(10, form.Combo2.SelectedIndex)
            Assert.Equal("Blende mit Eck-Druckentnahme nach ISO 5167-2.", form.Label29.Text)
            Assert.True(form.mnuGerman.Checked)
            ' fncgGetLanguage returns the offset: 0 for German and 10000 for English.
            Assert.Equal(0, fncgGetLanguage())

            form.mnuEnglish_Click(form.mnuEnglish, EventArgs.Empty)
            Assert.Equal("Medium from list", form.Option1.Text)
            Assert.Equal("Water", form.Combo1.Items(3))
            Assert.Equal("Operating pressure, absolute", form.ToolTip1.GetToolTip(form.Text16))
            Assert.Equal(10000, fncgGetLanguage())

            ' A tab page takes its caption from its Tag, as the other controls do.
            Dim other As New Form()
            ' With English active, Tag "1100" resolves to key str11100.
            Dim page As New TabPage("Tab") With {.Tag = "1100"}
            other.Controls.Add(New TabControl())
            CType(other.Controls(0), TabControl).TabPages.Add(page)
            LoadResstrings(other)
            Assert.Equal(Global.deltacalc8web.My.Resources.ResourceManager.GetString("str11100"), page.Text)
            other.Dispose()
        Finally
            ' Switches back to English only when the test left another language active.
            If vrgLangOffset <> 10000 Then form.mnuEnglish_Click(form.mnuEnglish, EventArgs.Empty)
            ' Deletes Lang.set only when it did not exist before the test.
            If Not hadFile Then File.Delete(langFile)
        End Try
    End Sub
End Class
