''' <summary>
''' Starts the stand-in server (stubs/server) in this process on a free port, serving update files from
''' a temporary folder, and makes it the proxy (http_proxy for the native stand-ins, WebRequest's proxy).
''' </summary>
Public NotInheritable Class StandInServer
    Implements IDisposable
    Friend ReadOnly Updates As String = Path.Combine(Path.GetTempPath(), "lookuptests-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly listener As Sockets.TcpListener

    Public Sub New()
        Directory.CreateDirectory(Updates)
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        listener = stubserver.StubServer.Start(port, Updates)
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & port)
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & port)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Stop()
        Directory.Delete(Updates, True)
    End Sub
End Class

<Collection("Globals")>
Public Class LookupTests
    Implements IClassFixture(Of StandInServer)
    Private ReadOnly server As StandInServer

    Public Sub New(server As StandInServer)
        Me.server = server
        vrgUseErrHandle = False
    End Sub

    <Fact>
    Public Sub DetermineFlagsTheViscosityWhenItsPageHasNoResult()
        Dim lookup As New clsDetermineValues
        lookup.setMedium("water")
        lookup.setStandardPressure("101.325")
        lookup.setStandardDegC("20")
        lookup.setPressure("500")
        lookup.setDegC("50")
        lookup.doDetermine()
        Assert.Equal(clsDetermineValues.VISCOSITY_STATUS, lookup.getStatus())
        Assert.Equal(998.2, lookup.getBlankResult(), 3)
        Assert.Equal(0.567, lookup.getViscosityResult(), 3) ' mPa s

        ' Diesel's viscosity depends on the grade, so the stand-in's viscosity page has no result.
        lookup = New clsDetermineValues
        lookup.setMedium("diesel")
        lookup.setStandardPressure("101.325")
        lookup.setStandardDegC("15")
        lookup.setPressure("500")
        lookup.setDegC("40")
        lookup.doDetermine()
        Assert.Equal(clsDetermineValues.ERROR_STATUS, lookup.getStatus())
        Assert.False(lookup.BLANK_ERROR)
        Assert.False(lookup.DENSITY_ERROR)
        Assert.True(lookup.VISCOSITY_ERROR)
        Assert.Equal(818.19, lookup.getDensityResult(), 2)
        Assert.Equal(0.0, lookup.getViscosityResult())
    End Sub

    ''' <summary>
    ''' The hidden lookup button that Calc! clicks with Online lookup checked: it waits for the worker
    ''' and shows the three values, or flags the first one that failed.
    ''' </summary>
    <Fact>
    Public Sub LookupButtonShowsTheValuesOrFlagsTheFailedStandardDensity()
        Dim form = TestProgram.MainForm()
        form.cmbMedium.SelectedIndex = form.cmbMedium.FindStringExact("water (steam)")
        form.Text16.Text = "500" : form.Text17.Text = "20"
        form.txtStandardCalcPress.Text = "101.325" : form.txtStandardCalcTemp.Text = "20"
        TestProgram.Click(form.btnGetValues)
        Assert.False(vrgDetermineError)
        Assert.Equal("No Error", form.lblError.Text)
        Assert.Equal(998.2, vrgBlankResult, 3)
        Assert.Equal(998.2, vrgDensityResult, 3)
        Assert.Equal(1.002, vrgViscosityResult, 3)

        ' An empty standard temperature is handed on as it is; the standard density then fails, and
        ' the later steps do not clear that.
        form.txtStandardCalcTemp.Text = ""
        TestProgram.Click(form.btnGetValues)
        Assert.True(vrgDetermineError)
        Assert.Equal("Error getting blank density!", form.lblError.Text)
        Assert.Equal("Error getting blank density!", CalcDetermineError)
        form.txtStandardCalcTemp.Text = "0"
    End Sub

    <Fact>
    Public Sub CheckForVersionComparesTheServedVersion()
        Dim info As String = Path.Combine(server.Updates, "versinfo.txt")
        File.WriteAllLines(info, {"Version: 8.1.0", "Location: updates.example/deltacalc/download.html"})
        Assert.True(fncgCheckForVersion())
        Assert.Equal("8.0.0", vrgCurrentVersion)
        Assert.Equal("8.1.0", vrgNewVersion)
        Assert.Equal("updates.example/deltacalc/download.html", vrgNewVersionLocation)

        File.WriteAllLines(info, {"Version: 7.9.2", "Location: updates.example/deltacalc/download.html"})
        Assert.False(fncgCheckForVersion())
        Assert.Equal("7.9.2", vrgNewVersion)

        ' Compared as numbers: major 10 is newer than 8.
        File.WriteAllLines(info, {"Version: 10.0.0", "Location: updates.example/deltacalc/download.html"})
        Assert.True(fncgCheckForVersion())

        File.Delete(info)
        Assert.False(fncgCheckForVersion())
        Assert.False(vrgNewVersionExists)
    End Sub
End Class
