/*
 * Tests the crawler classes against a local stub server, which a shared xUnit fixture starts once
 * and installs as the process-wide HTTP proxy so lookup requests go to it. One test fetches a gas
 * density from a URL, then a liquid's density and viscosity from medium, pressure and temperature
 * settings. Another parses numbers from quoted result text. The last checks the empty or error
 * results for missing units, malformed numbers and failed fetches.
 */
using System;
using System.Net;
using System.Net.Sockets;
using mlwebcrawl;
using Xunit;

/// <summary>Starts the stand-in server (stubs/server) in this process and makes it the HTTP proxy.</summary>
public sealed class StandInServer : IDisposable
{
    private readonly System.Net.Sockets.TcpListener listener;

    public StandInServer()
    {
        // Binding to port 0 lets the OS pick a free port; the probe is stopped so the stub server
        // can bind that same port.
        var probe = new TcpListener(IPAddress.Loopback, 0);
        probe.Start();
        int port = ((IPEndPoint)probe.LocalEndpoint).Port;
        probe.Stop();
        listener = stubserver.StubServer.Start(port, AppDomain.CurrentDomain.BaseDirectory);
        string proxy = "http://127.0.0.1:" + port;
        Environment.SetEnvironmentVariable("http_proxy", proxy); // read by the native InternetGetConnectedState
        // The default proxy routes managed WebRequest traffic through the stub, alongside the
        // environment variable used by native code.
        WebRequest.DefaultWebProxy = new WebProxy(proxy);
    }

    public void Dispose() => listener.Stop();
}

/// <summary>
/// IClassFixture makes xUnit create one StandInServer for every test in this class and dispose it
/// after they finish.
/// </summary>
public class SearchForResultsTests : IClassFixture<StandInServer>
{
    private const string Lookup = "http://www.wolframalpha.com/input/?i=";

    [Fact]
    public void FetchesGasDensityAndLiquidViscosity()
    {
        var crawler = new GetResults();
        Assert.True(crawler.isConnected());
        Assert.Equal(1.165, crawler.getDensityResult(Lookup + "density+nitrogen+101.325kpA+20degC")["Kg/m³"], 3);

        crawler.setMedium("water");
        crawler.setPressure("101.325");
        crawler.setTemperature("20");
        var results = crawler.getTheResults("", new string[2]);
        Assert.Equal(998.2, results["Kg/m³"], 3);
        Assert.Equal(1.002e-3, results["Pa s"], 9);
        Assert.EndsWith("viscosity+water+101.325 kpa+20+deg C", crawler.getLastURL());
    }

    [Fact]
    public void ParsesTheNumberAfterTheQuote()
    {
        var searcher = new SearchForResults();
        // The expected strings keep a trailing space, and the "&nbsp;10^-5" form becomes "E-5", so
        // "1.8205&nbsp;10^-5" reads as "1.8205E-5 ".
        Assert.Equal("998.2 ", searcher.getKgPerCubicMeter("{\"result\":\"998.2 kg\\/m^3\"}"));
        Assert.Equal("1.8205E-5 ", searcher.getPascals("{\"result\":\"1.8205&nbsp;10^-5 Pa s\"}"));
    }

    [Fact]
    public void ReportsMissingUnitsMalformedNumbersAndFailedFetches()
    {
        var searcher = new SearchForResults();
        Assert.Equal("", searcher.getKgPerCubicMeter("{\"result\":\"no result\"}"));
        Assert.Contains("ArgumentOutOfRange", searcher.getLastError());
        Assert.Equal("", searcher.getPascals("no unit here"));
        // This input yields the literal ERROR, unlike the empty string returned when the unit is
        // absent.
        Assert.Equal("ERROR", searcher.getPascals("\"1.8e-5 Pa s"));

        var crawler = new GetResults();
        // A fetch that returns text without the unit gives an empty dictionary, while the raw text
        // stays readable through getLastRetrieved.
        Assert.Empty(crawler.getViscosityResult(Lookup + "viscosity+diesel+101.325kpA+20degC"));
        Assert.Contains("no result", crawler.getLastRetrieved());
        Assert.Empty(crawler.getDensityResult("http://updates.example/deltacalc/missing.txt"));
        Assert.Equal("ERROR", crawler.getLastRetrieved()); // the 404 ends as the error text
    }
}
