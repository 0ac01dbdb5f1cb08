''' <summary>
''' Starts the main window once per test run the way the program does: My.MyApplication's
''' OnCreateMainForm makes frmMain.DefInstance the main form, then the form is shown, which runs
''' frmMain_Load. The error trap is switched off afterwards so that failures reach the tests instead of
''' opening frmErrHandler.
''' </summary>
Friend Module TestProgram
    Private started As Boolean
    Friend TrapSetByStart As Boolean

    Friend Function MainForm() As frmMain
        ' Exit (Command2) closes the window; the next test starts the program again.
        If Not started OrElse frmMain.m_DefInstance.IsDisposed Then
            started = True
            frmMain.m_DefInstance = Nothing
            ' As in a new process, the new window has no configuration rows yet.
            vrgNumOfCombos = -1 : vrgCombosVisible = 0 : Array.Clear(vrgItems, 0, vrgItems.Length)
            Dim app As New Global.deltacalc8web.My.MyApplication()
            GetType(Global.deltacalc8web.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
            TrapSetByStart = vrgUseErrHandle
            vrgUseErrHandle = False
            ' The test host's own arguments would be taken for a file to open (frmMain_Load).
            GetType(ApplicationServices.ConsoleApplicationBase).GetProperty("InternalCommandLine", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(Global.deltacalc8web.My.MyProject.Application, New ObjectModel.ReadOnlyCollection(Of String)({}))
            frmMain.DefInstance.Show()
            Application.DoEvents()
        End If
        Return frmMain.DefInstance
    End Function

    ''' <summary>A click on the control, as the mouse gives it, also on a tab page that is not shown.</summary>
    Friend Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs a handler while a timer answers every message box it opens with OK, as a user would;
    ''' returns the boxes' texts in order.
    ''' </summary>
    Friend Function Messages(action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim answer As New Timer With {.Interval = 200}
        AddHandler answer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso answered.Add(f)).ToList()
                    texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)))
                    box.BeginInvoke(New MethodInvoker(AddressOf box.Close))
                Next
            End Sub
        answer.Start()
        Try
            action()
        Finally
            answer.Stop()
        End Try
        Return texts
    End Function

    ''' <summary>The folder the program runs from (the settings and data files lie there).</summary>
    Friend Function ProgramFolder() As String
        Return Path.GetDirectoryName(GetType(frmMain).Assembly.Location)
    End Function
End Module

<CollectionDefinition("Globals", DisableParallelization:=True)>
Public Class GlobalsCollection
End Class
