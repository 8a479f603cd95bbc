''' <summary>
''' WebHosts - stand-in for the outside web hosts ZalteVik downloads from. The program reaches it through
''' the http_proxy variable (Mono's WebClient honours it), so every request arrives here with its own
''' host and path: start "mono stubs/bin/Debug/WebHosts.exe [PORT]" (default 8089), then the program
''' with http_proxy=http://127.0.0.1:PORT.
''' A request for http://HOST/PATH gets the file data/HOST/PATH beside the exe, else 404. The build
''' copies stubs/data there, serves the odds files of www.zaltevik.example also as www.sportodds.example
''' and odds-server.example, and the program's own name lists (src/ProgramFiles/Names_*) as www.updates.example/LM.
''' The data: lists.example/LM/__IndexDown.TXT, the competition index (three competitions);
''' www.zaltevik.example/LM/FOO|HOC/*.TXT, their odds files (line types A-E); www.updatehost.example/LM/Index.txt,
''' the update index (program, database, name lists; no newer program or database); xml.sportspunter.com/*,
''' the login. The two index files carry no heading, as their readers take every line.
''' In .TXT files a mark {H+n} is sent as the GMT time n hours from now ("yyyy-mm-dd hh:00"), so the
''' matches of the odds files always lie ahead, as on the real feed.
''' The match lists lists.example/LM/ListMatchesFoo.BIN and ListMatchesHoc.BIN are sent from the
''' text files ListMatchesFoo.TXT and ListMatchesHoc.TXT beside them (lines "event;sport;state;
''' competition;women;S3;GMT time;league;home v away;states;home;away", then a plain 16-character date
''' stamp, no line end) in the program's match-list format: every byte but the last 16 shifted up by 67.
''' The data-feed login xml.sportspunter.com/xml?username=U&amp;password=P... is a plain sign-in: a
''' pair listed as "U;P" in data/xml.sportspunter.com/users.txt gets the file data/xml.sportspunter.com/xml,
''' any other the feed's refusal text.
''' </summary>
Module WebHosts

    Private stAdrData As String

    Sub Main(ByVal args() As String)
        Dim stPort As String = If(args.Length > 0, args(0), "8089")
        stAdrData = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data")
        Dim lsnHttp As New HttpListener()
        lsnHttp.Prefixes.Add("http://+:" & stPort & "/")
        lsnHttp.Start()
        Console.WriteLine("WebHosts: port " & stPort & ", data " & stAdrData)
        Do
            Dim ctxDotaz As HttpListenerContext = lsnHttp.GetContext()
            Try
                SubOdpovez(ctxDotaz)
            Catch ex As Exception
                Console.WriteLine("  " & ex.Message)
            End Try
            ctxDotaz.Response.Close()
        Loop
    End Sub

    Private Sub SubOdpovez(ByVal ctxDotaz As HttpListenerContext)
        Dim uriDotaz As Uri = ctxDotaz.Request.Url
        Dim stHost As String = uriDotaz.Host.ToLower()
        Dim stSoubor As String = Path.Combine(stAdrData, stHost & Uri.UnescapeDataString(uriDotaz.AbsolutePath))
        Dim byData() As Byte = Nothing
        ' The match lists ListMatches*.BIN are made from their text ListMatches*.TXT.
        Dim boListMatches As Boolean = stHost = "lists.example" AndAlso stSoubor.EndsWith(".BIN") AndAlso Path.GetFileName(stSoubor).StartsWith("ListMatches")
        If boListMatches Then stSoubor = Path.ChangeExtension(stSoubor, ".TXT")

        If stHost = "xml.sportspunter.com" Then
            ' Login: the pair must be listed in users.txt.
            Dim stPar As String = ctxDotaz.Request.QueryString("username") & ";" & ctxDotaz.Request.QueryString("password")
            If Array.IndexOf(File.ReadAllLines(Path.Combine(stAdrData, stHost, "users.txt")), stPar) < 0 Then
                byData = Encoding.ASCII.GetBytes("INVALID USERNAME OR PASSWORD")
            End If
        End If
        If byData Is Nothing AndAlso File.Exists(stSoubor) Then
            byData = File.ReadAllBytes(stSoubor)
            If stSoubor.EndsWith(".TXT", StringComparison.OrdinalIgnoreCase) Then
                Dim stText As String = Encoding.UTF8.GetString(byData)
                If stText.Contains("{H+") Then
                    byData = Encoding.UTF8.GetBytes(Regex.Replace(stText, "\{H\+(\d+)\}", _
                        Function(m) DateTime.UtcNow.AddHours(CInt(m.Groups(1).Value)).ToString("yyyy'-'MM'-'dd HH':00'", CultureInfo.InvariantCulture)))
                End If
            End If
            If boListMatches Then
                For i As Integer = 0 To byData.Length - 17
                    byData(i) = CByte((byData(i) + 67) Mod 256)
                Next
            End If
        End If

        Console.WriteLine(ctxDotaz.Request.HttpMethod & " " & uriDotaz.ToString() & " -> " & If(byData Is Nothing, "404", byData.Length & " B"))
        If byData Is Nothing Then
            ctxDotaz.Response.StatusCode = 404
        Else
            ctxDotaz.Response.ContentLength64 = byData.Length
            ctxDotaz.Response.OutputStream.Write(byData, 0, byData.Length)
        End If
    End Sub

End Module
