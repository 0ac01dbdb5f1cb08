''' <summary>
''' Tests that choosing an element type in Combo2 fills the configuration rows (cmbConfField,
''' txtValueEntry, vrgItems) from the shipped data file, that choices in those rows build the
''' product code, and that the limit check clamps out-of-range values. ShowType selects the type
''' with the English language globals set, and Pick makes one row's choice and can also enter its
''' value. The rows are module globals shared with the main form, so the class belongs to the
''' "Globals" collection, whose tests xUnit does not run in parallel with each other. One test
''' rewrites the data file and restores its bytes in Finally; another writes a JPEG into the
''' drawings folder.
''' </summary>
<Collection("Globals")>
Public Class ConfigTests
    ''' <summary>Picks element type index in Combo2 (English tables), which fills the dropdowns from deltadata5.mdb.</summary>
    Private Shared Function ShowType(ByVal index As Integer) As frmMain
        Dim form = TestProgram.MainForm()
        ' The language globals are set before the selection so the handler fills the rows from the
        ' English tables.
        vrgLanguageDesc = "EN"
        vrgLangOffset = cngEngLanguage
        ' Selecting 0 first makes the second assignment change the index, so SelectedIndexChanged
        ' fires even if the form already showed this type.
        form.Combo2.SelectedIndex = 0
        form.Combo2.SelectedIndex = index
        Return form
    End Function

    Private Shared Sub Pick(ByVal field As Integer, ByVal item As Integer, Optional ByVal value As String = Nothing)
        ' Setting the index runs the row's change handler; any value is typed only after that
        ' handler has run.
        cmbConfField(field).SelectedIndex = item
        If value IsNot Nothing Then txtValueEntry(field).Text = value
    End Sub

    <Fact>
    Public Sub ShippedFileFillsTopicsAndOptionsOfAType()
        ' Index 3 is the PRB-15 type, as the asserted text shows.
        Dim form = ShowType(3)
        Assert.Equal("PRB-15", form.txtTypeInfo.Text)
        Assert.Equal("Averaging pitot probe, profile width 15 mm", form.txtTypeDesc.Text)
        ' vrgNumOfCombos is the last row index, so 8 means nine rows, 0 to 8, which is why row 8
        ' is read below.
        Assert.Equal(8, vrgNumOfCombos)
        Assert.Equal({"Process connection", "Threaded weld-on socket", "Threaded socket with ball valve", "Flanged mounting"},
                     cmbConfField(0).Items.Cast(Of String)())
        Assert.Equal("Counter bearing", cmbConfField(8).Items(0))
        ' ItemCode lines up with Items position by position, so the first two options add nothing
        ' to the code.
        Assert.Equal({"", "", "/GE", "/GE1"}, vrgItems(8).ItemCode.Take(4))
        Assert.True(vrgItems(0).Mandatory And vrgItems(0).DrawingField)
        ' Red means required choices are still open.
        Assert.Equal(Color.Red, form.txtCodeDisplay.BackColor)
    End Sub

    <Fact>
    Public Sub HelpRowWithoutNameTypeWithoutDescriptionAndOptionWithoutTextAreSkipped()
        Dim mdb = Path.Combine(TestProgram.ProgramFolder(), cngConfPriceDataFile)
        ' The shipped bytes are kept so Finally can restore the exact file for later tests.
        Dim shipped = File.ReadAllBytes(mdb)
        Try
            ' The edits add a help row with no field name, drop the type's description text and
            ' drop the text of option ID 5.
            File.WriteAllText(mdb, File.ReadAllText(mdb).
                Replace("<ConfigHelp ConfigFieldName=""FLU""", "<ConfigHelp EditField=""false""/>" & vbLf & "<ConfigHelp ConfigFieldName=""FLU""").
                Replace(" Text=""Averaging pitot probe, profile width 15 mm""", "").
                Replace("<PRB-15-CONFIG-EN ID=""5"" FLU=""-FGV"" Text=""Threaded socket with ball valve""/>", "<PRB-15-CONFIG-EN ID=""5"" FLU=""-FGV""/>"))
            ShowType(3)
            ' The nameless help row adds no row, so the count stays 8.
            Assert.Equal(8, vrgNumOfCombos)
            Assert.Equal({"Process connection", "Threaded weld-on socket", "Flanged mounting"}, cmbConfField(0).Items.Cast(Of String)())
            ' The option without text is left out, and its code goes with it ("-FGV" is gone), so
            ' codes stay aligned with the shown items.
            Assert.Equal({"", "-FG", "-FL"}, vrgItems(0).ItemCode.Take(3))
            Assert.True(vrgItems(0).Mandatory And vrgItems(0).DrawingField)
        Finally
            File.WriteAllBytes(mdb, shipped)
        End Try
    End Sub

    <Fact>
    Public Sub ChoiceBuildsCodeWithValueCombiAddAndConstantFieldsAndFindsTheDrawing()
        ' A 4x4 JPEG named after the expected drawing gives the drawing lookup a file to load.
        Dim jpg = Path.Combine(TestProgram.ProgramFolder(), "Drawings", "JPG", "PRB-22L4_HO.jpg")
        Directory.CreateDirectory(Path.GetDirectoryName(jpg))
        Using picture As New Bitmap(4, 4)
            picture.Save(jpg, Imaging.ImageFormat.Jpeg)
        End Using
        Dim form = ShowType(4)
        ' Rows 2 and 4 to 8 are still open at this point, so the display stays red.
        Pick(0, 2) : Pick(1, 2) : Pick(3, 1)
        Assert.Equal(Color.Red, form.txtCodeDisplay.BackColor)
        Pick(2, 1) : Pick(4, 3) : Pick(5, 2, "35x0") : Pick(6, 2, "150") : Pick(7, 3) : Pick(8, 2)
        ' The entry "35x0" is shown as "350", and the code below uses T350.
        Assert.Equal("350", txtValueEntry(5).Text)
        Assert.Equal("-FL P4 SS HT V3 T350 H250 Z31 /GE", form.txtCodeDisplay.Text)
        Assert.Equal(Color.Lime, form.txtCodeDisplay.BackColor)
        Assert.NotNull(form.imgDrawing.Image)
        ' The picture is cleared so the shared form does not carry it into later tests.
        form.imgDrawing.Image = Nothing
    End Sub

    <Fact>
    Public Sub LimitCheckReportsAndSetsTooLowAndTooHighValuesToTheLimit()
        ShowType(4)
        Dim box As New TextBox With {.Text = "-75"}
        ' -75 is below the lower limit, so it is reported, replaced by -60 and marked with
        ' cngUsedColor.
        Assert.True(CheckClosingMessage(box))
        Assert.Equal("-60", box.Text)
        Assert.Equal(ColorTranslator.FromOle(cngUsedColor), box.BackColor)
        box.Text = "600"
        ' 600 is above the upper limit, so it is replaced by 550 and marked OrangeRed.
        Assert.True(CheckClosingMessage(box))
        Assert.Equal("550", box.Text)
        Assert.Equal(Color.OrangeRed, box.BackColor)
        box.Text = "120.5"
        ' 120.5 is in range, so the check returns False, shows no message and resets the colour to
        ' white.
        Assert.False(fncgCheckLimits(5, box))
        Assert.Equal(Color.White, box.BackColor)
    End Sub

    ''' <summary>Runs the limit check of the temperature field (index 5); a timer closes the message it shows.</summary>
    Private Shared Function CheckClosingMessage(ByVal box As TextBox) As Boolean
        ' Counts the message boxes the timer closes.
        Dim closed As Integer
        Using timer As New Timer With {.Interval = 100}
            ' Tick runs on the UI thread inside the message box's modal loop, so it can close the
            ' box and let fncgCheckLimits return.
            AddHandler timer.Tick, Sub()
                                       ' ToList takes a copy first, because closing a form changes
                                       ' OpenForms during the loop.
                                       For Each shown As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                           If shown.GetType().Name.Contains("MessageBox") Then shown.Close() : closed += 1
                                       Next
                                   End Sub
            timer.Start()
            CheckClosingMessage = fncgCheckLimits(5, box)
        End Using
        ' Exactly one message per out-of-range call.
        Assert.Equal(1, closed)
    End Function
End Class
