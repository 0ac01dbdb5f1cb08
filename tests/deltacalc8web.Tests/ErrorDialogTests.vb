<Collection("Globals")>
Public Class ErrorDialogTests
    ''' <summary>
    ''' Double-clicking imgErrorDisplay shows the error-test frame; its button raises an error under
    ''' the program's trap, so frmErrHandler appears. A timer answers the dialogs as a user would:
    ''' Save (and its message box), then Goto Next.
    ''' </summary>
    <Fact>
    Public Sub GenerateErrorShowsDialogThatSavesAndGoesOn()
        Dim form = TestProgram.MainForm()
        Dim errFile = Path.Combine(TestProgram.ProgramFolder(), "deltacalc8web.ERR")
        File.Delete(errFile)
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form.imgErrorDisplay, {EventArgs.Empty})
        Assert.True(form.fraErrorTest.Visible)
        Try
            Assert.True(SaveAndGoOn(form))
            Assert.Contains("Error #: 11", File.ReadAllText(errFile))
            Assert.Equal(CShort(cngNextCommand), vrgErrCont)

            ' Where the program folder cannot take the report, it goes to the documents folder.
            File.Delete(errFile)
            Directory.CreateDirectory(errFile)
            Dim elsewhere = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "deltacalc8web.ERR")
            Assert.True(SaveAndGoOn(form))
            Assert.Contains("Error #: 11", File.ReadAllText(elsewhere))
            File.Delete(elsewhere)
        Finally
            If Directory.Exists(errFile) Then Directory.Delete(errFile)
            form.fraErrorTest.Visible = False
        End Try
    End Sub

    ''' <summary>Raises the test error under the trap; a timer answers Save (and its message), then Goto Next.</summary>
    Private Shared Function SaveAndGoOn(form As frmMain) As Boolean
        Dim seen As Boolean, saved As Boolean
        Dim answer As New Timer With {.Interval = 300}
        ' Each answer is posted, so the timer's handler has returned before the next dialog runs.
        AddHandler answer.Tick,
            Sub()
                Dim shown = Application.OpenForms.Cast(Of Form).ToList()
                Dim message = shown.FirstOrDefault(Function(f) f.GetType().Name.Contains("MessageBox") OrElse f.GetType().Name.Contains("Exception"))
                Dim dialog = shown.OfType(Of frmErrHandler).FirstOrDefault()
                If message IsNot Nothing Then
                    message.BeginInvoke(New MethodInvoker(AddressOf message.Close))
                ElseIf dialog IsNot Nothing AndAlso dialog.Visible Then
                    seen = True
                    Dim button = If(saved, dialog.cmdGotoNext, dialog.cmdSaveErr)
                    saved = True
                    dialog.BeginInvoke(New MethodInvoker(AddressOf button.PerformClick))
                End If
            End Sub
        answer.Start()
        vrgUseErrHandle = True
        Try
            form.cmdGenErr.PerformClick()
        Finally
            vrgUseErrHandle = False
            answer.Stop()
        End Try
        Return seen
    End Function

    ''' <summary>
    ''' Repeat runs the failed statement again: here the PDF button's file check, which fails while the
    ''' file system object is missing and succeeds once it is back, so the missing drawing is reported.
    ''' </summary>
    <Fact>
    Public Sub RepeatRunsTheFailedStatementAgain()
        Dim form = TestProgram.MainForm()
        Dim fileSys = vrgFileSys
        vrgPDFFile = Path.Combine(TestProgram.ProgramFolder(), "Drawings", "PDF", "none.pdf")
        Dim dialogs As Integer
        Dim answer As New Timer With {.Interval = 300}
        AddHandler answer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.OfType(Of frmErrHandler).FirstOrDefault()
                If dialog IsNot Nothing AndAlso dialog.Visible Then
                    dialogs += 1
                    vrgFileSys = fileSys
                    Dim button = If(dialogs = 1, dialog.cmdRepeat, dialog.cmdExitProc)
                    dialog.BeginInvoke(New MethodInvoker(AddressOf button.PerformClick))
                End If
            End Sub
        answer.Start()
        vrgUseErrHandle = True
        vrgFileSys = Nothing
        Try
            Dim shown = TestProgram.Messages(Sub() TestProgram.Click(form.cmdPDFShow))
            Assert.Equal({"Did not find file: " & vrgPDFFile & "!"}, shown)
            Assert.Equal(1, dialogs)
        Finally
            vrgUseErrHandle = False
            vrgFileSys = fileSys
            answer.Stop()
        End Try
    End Sub
End Class
