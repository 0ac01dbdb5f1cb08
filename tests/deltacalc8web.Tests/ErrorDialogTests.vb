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
        Dim seen As Boolean, saved As Boolean
        Dim answer As New Timer With {.Interval = 300}
        ' Each answer is posted, so the timer's handler has returned before the next dialog runs.
        AddHandler answer.Tick,
            Sub()
                Dim shown = Application.OpenForms.Cast(Of Form).ToList()
                Dim message = shown.FirstOrDefault(Function(f) f.GetType().Name.Contains("MessageBox"))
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
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form.imgErrorDisplay, {EventArgs.Empty})
        Assert.True(form.fraErrorTest.Visible)
        answer.Start()
        vrgUseErrHandle = True
        Try
            form.cmdGenErr.PerformClick()
        Finally
            vrgUseErrHandle = False
            answer.Stop()
            form.fraErrorTest.Visible = False
        End Try
        Assert.True(seen)
        Assert.Contains("Error #: 11", File.ReadAllText(errFile))
        Assert.Equal(CShort(cngNextCommand), vrgErrCont)
    End Sub
End Class
