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
        If Not started Then
            started = True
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

    ''' <summary>The folder the program runs from (the settings and data files lie there).</summary>
    Friend Function ProgramFolder() As String
        Return Path.GetDirectoryName(GetType(frmMain).Assembly.Location)
    End Function
End Module

<CollectionDefinition("Globals", DisableParallelization:=True)>
Public Class GlobalsCollection
End Class
