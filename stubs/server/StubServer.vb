' Stand-in for the two web servers the program calls: the lookup service
' (http://www.wolframalpha.com/input/?i=...) and the update server (http://updates.example/deltacalc/...).
' The program reaches it as its http_proxy, so each request arrives with the full address.
' Start: mono stubserver.exe [port, default 18808] [updates folder, default "updates" beside the exe]

Public Module StubServer
    Public Const DefaultPort As Integer = 18808
    Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Private Const R As Double = 8.314462618

    ' Gases: molar mass g/mol, viscosity Pa s at 273.15 K, Sutherland constant K.
    Private ReadOnly Gases As New Dictionary(Of String, Double()) From {
        {"air", {28.966, 0.00001716, 110.4}}, {"ammonia", {17.031, 0.0000092, 370}},
        {"argon", {39.948, 0.00002125, 144}}, {"butane", {58.12, 0.0000069, 358}},
        {"carbon dioxide", {44.01, 0.0000137, 222}}, {"carbon monoxide", {28.01, 0.00001657, 136}},
        {"chlorine", {70.9, 0.0000123, 351}}, {"dimethyl ether", {46.07, 0.0000085, 350}},
        {"dioxygen", {31.999, 0.00001919, 139}}, {"hydrogen", {2.016, 0.000008411, 97}},
        {"hydrogen chloride", {36.46, 0.0000133, 360}}, {"helium", {4.0026, 0.0000187, 79.4}},
        {"krypton", {83.798, 0.0000233, 188}}, {"methane", {16.043, 0.00001027, 164}},
        {"neon", {20.18, 0.0000297, 56}}, {"nitrogen", {28.013, 0.00001663, 107}},
        {"propane", {44.097, 0.0000075, 278}}, {"xenon", {131.29, 0.0000211, 252}}}

    ' Liquids at 20 degC: density kg/m3, volume expansion 1/K, viscosity Pa s, activation term K
    ' (viscosity = mu20 * exp(B * (1/T - 1/293.15))). Fuels and oils vary by grade: density only.
    Private ReadOnly Liquids As New Dictionary(Of String, Double()) From {
        {"water", {998.2, 0.000207, 0.001002, 1800}}, {"water (steam)", {998.2, 0.000207, 0.001002, 1800}},
        {"acetone", {790, 0.00143, 0.00032, 850}}, {"benzene", {879, 0.00124, 0.00065, 1300}},
        {"ethanol", {789, 0.00109, 0.0012, 1650}}, {"methanol", {792, 0.0012, 0.00059, 1250}},
        {"glycerin", {1261, 0.0005, 1.41, 7350}}, {"octane", {703, 0.00114, 0.00054, 1100}},
        {"toluol", {867, 0.00108, 0.00059, 1150}}, {"diesel", {832, 0.00083, Double.NaN, 0}},
        {"kerosene", {800, 0.00099, Double.NaN, 0}}, {"paraffin oil", {850, 0.00076, Double.NaN, 0}}}

    ' "density water 101.325kpA 20degC" (clsDetermineValues) and "density water 101.325 kpa 20 deg C" (GetResults)
    Private ReadOnly Query As New Regex("^\s*(density|viscosity)\s+(.+?)\s+(-?[0-9.,]+)\s*kpa\s+(-?[0-9.,]+)\s*deg\s*c\s*$", RegexOptions.IgnoreCase)

    Sub Main(args As String())
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), DefaultPort)
        Dim folder As String = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "updates"))
        Start(port, folder)
        Console.WriteLine("stubserver listening on http://127.0.0.1:" & port & "/")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ''' <summary>
    ''' Starts listening on 127.0.0.1 at the port and answers on a background thread; Stop() the result
    ''' to end. A plain TcpListener: each request arrives through the proxy setting with its full
    ''' address in the request line and gets one answer, after which the connection is closed.
    ''' </summary>
    Public Function Start(port As Integer, updatesFolder As String) As Sockets.TcpListener
        Dim listener As New Sockets.TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim t As New Threading.Thread(Sub() Serve(listener, updatesFolder))
        t.IsBackground = True
        t.Start()
        Return listener
    End Function

    Private Sub Serve(listener As Sockets.TcpListener, folder As String)
        Do
            Dim client As Sockets.TcpClient
            Try
                client = listener.AcceptTcpClient()
            Catch ex As Exception
                Exit Do
            End Try
            Try
                Using client
                    Dim stream As Sockets.NetworkStream = client.GetStream()
                    Dim reader As New StreamReader(stream, Encoding.ASCII)
                    Dim requestLine As String = If(reader.ReadLine(), "")
                    Do While Not String.IsNullOrEmpty(reader.ReadLine())
                    Loop
                    Dim parts As String() = requestLine.Split(" "c)
                    Answer(stream, If(parts.Length > 1, parts(1), ""), folder)
                End Using
            Catch ex As Exception
                Console.Error.WriteLine(ex.Message)
            End Try
        Loop
    End Sub

    Private Sub Answer(stream As Stream, url As String, folder As String)
        Dim status As Integer = 200
        Dim body As String
        If url.Contains("/input/") Then
            body = LookupPage(QueryText(url))
        Else
            Dim file As String = Path.Combine(folder, Path.GetFileName(url.Split("?"c)(0)))
            If Path.GetFileName(file) <> "" AndAlso IO.File.Exists(file) Then
                body = IO.File.ReadAllText(file)
            Else
                status = 404
                body = "not found"
            End If
        End If
        Console.WriteLine(status & " " & url)
        Dim bytes As Byte() = Encoding.UTF8.GetBytes(body)
        Dim head As String = "HTTP/1.0 " & status & If(status = 200, " OK", " Not Found") & vbCrLf &
            "Content-Type: " & If(url.EndsWith(".txt"), "text/plain", "text/html") & "; charset=utf-8" & vbCrLf &
            "Content-Length: " & bytes.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf
        Dim headBytes As Byte() = Encoding.ASCII.GetBytes(head)
        stream.Write(headBytes, 0, headBytes.Length)
        stream.Write(bytes, 0, bytes.Length)
    End Sub

    ' The i= parameter as text: %xx decoded and + read as a space.
    Private Function QueryText(url As String) As String
        Dim m As Match = Regex.Match(url, "[?&]i=([^&]*)")
        If Not m.Success Then Return ""
        Return Uri.UnescapeDataString(m.Groups(1).Value.Replace("+", " "))
    End Function

    ''' <summary>The result page; the value stands after a double quote as the lookup's parser reads it.</summary>
    Public Function LookupPage(q As String) As String
        Dim result As String = "no result"
        Dim m As Match = Query.Match(q)
        If m.Success Then
            Dim p As Double = Double.Parse(m.Groups(3).Value.Replace(",", "."), Inv)
            Dim t As Double = Double.Parse(m.Groups(4).Value.Replace(",", "."), Inv) + 273.15
            Dim medium As String = m.Groups(2).Value.Trim().ToLowerInvariant()
            Dim density As Boolean = m.Groups(1).Value.ToLowerInvariant() = "density"
            Dim value As Double = Double.NaN
            If p > 0 And t > 0 Then
                If Gases.ContainsKey(medium) Then
                    Dim g As Double() = Gases(medium)
                    value = If(density, p * g(0) / (R * t), g(1) * (t / 273.15) ^ 1.5 * (273.15 + g(2)) / (t + g(2)))
                ElseIf Liquids.ContainsKey(medium) Then
                    Dim l As Double() = Liquids(medium)
                    value = If(density, l(0) * (1 - l(1) * (t - 293.15)), l(2) * Math.Exp(l(3) * (1 / t - 1 / 293.15)))
                End If
            End If
            If Not Double.IsNaN(value) And value > 0 Then
                If density Then
                    result = value.ToString("0.#####", Inv) & " kg\/m^3"
                Else
                    Dim ex As Integer = CInt(Math.Floor(Math.Log10(value)))
                    result = (value / 10 ^ ex).ToString("0.####", Inv) & "&nbsp;10^" & ex & " Pa s"
                End If
            End If
        End If
        Return "<html><head><title>stand-in lookup</title></head><body><pre>{""query"":""" & WebUtility.HtmlEncode(q.Replace("""", "")) &
            """,""result"":""" & result & """}</pre></body></html>"
    End Function
End Module
