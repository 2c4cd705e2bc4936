' Stand-in for the Kodi media player's JSON-RPC web interface: an HTTP listener on 127.0.0.1 (default port 8080)
' answering GET /jsonrpc?request=<JSON-RPC> for the methods the site sends, with volume and play state in memory.
Namespace KodiStandIn

    Module Program

        ' The player holds one video: it plays at speed 1, pauses at speed 0, or is stopped (no active player).
        Private _volume As Integer = 100
        Private _active As Boolean = True
        Private _speed As Integer = 1
        Private ReadOnly _lock As New Object()

        Function Main(args As String()) As Integer
            Dim port As Integer = 8080
            If args.Length > 0 AndAlso Not Integer.TryParse(args(0), port) Then
                Console.Error.WriteLine("usage: KodiStandIn.exe [port]")
                Return 2
            End If
            Dim listener As New HttpListener()
            listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
            listener.Prefixes.Add("http://localhost:" & port & "/")
            listener.Start()
            Console.WriteLine("Kodi stand-in listening on http://127.0.0.1:" & port & "/jsonrpc")
            Do
                Dim context As HttpListenerContext = listener.GetContext()
                Try
                    Answer(context)
                Catch ex As Exception
                    Console.Error.WriteLine(ex.Message)
                End Try
            Loop
        End Function

        Private Sub Answer(context As HttpListenerContext)
            Dim status As Integer = 200
            Dim body As String
            ' Anything but GET on /jsonrpc gets a bare 404 here, whereas Kodi's web server also
            ' takes JSON-RPC calls posted to /jsonrpc in the request body.
            If context.Request.HttpMethod <> "GET" OrElse context.Request.Url.AbsolutePath <> "/jsonrpc" Then
                status = 404
                body = ""
            Else
                Dim request As String = QueryValue(context.Request.Url.Query, "request")
                body = If(request Is Nothing, ErrorReply("null", -32700, "Parse error."), Execute(request))
            End If
            Dim bytes As Byte() = Encoding.UTF8.GetBytes(body)
            context.Response.StatusCode = status
            context.Response.ContentType = "application/json"
            context.Response.ContentLength64 = bytes.Length
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        End Sub

        ' The decoded value of one name in a query string ("?a=1&b=2"), or Nothing.
        Private Function QueryValue(query As String, name As String) As String
            For Each pair As String In query.TrimStart("?"c).Split("&"c)
                Dim eq As Integer = pair.IndexOf("="c)
                If eq > 0 AndAlso WebUtility.UrlDecode(pair.Substring(0, eq)) = name Then
                    Return WebUtility.UrlDecode(pair.Substring(eq + 1))
                End If
            Next
            Return Nothing
        End Function

        ' Runs one JSON-RPC call and returns the reply, with the request's id.
        Private Function Execute(request As String) As String
            Dim idMatch As Match = Regex.Match(request, """id""\s*:\s*(""(?:[^""\\]|\\.)*""|-?\d+)")
            Dim id As String = If(idMatch.Success, idMatch.Groups(1).Value, "null")
            Dim method As Match = Regex.Match(request, """method""\s*:\s*""([^""]*)""")
            If Not method.Success Then Return ErrorReply(id, -32600, "Invalid request.")

            SyncLock _lock
                Select Case method.Groups(1).Value
                    Case "Player.GetActivePlayers"
                        Return Reply(id, If(_active, "[{""playerid"":1,""type"":""video""}]", "[]"))

                    Case "Player.PlayPause"
                        If Not PlayerIdIsOne(request) Then Return ErrorReply(id, -32602, "Invalid params.")
                        ' A stopped player starts its video again.
                        If Not _active Then
                            _active = True
                            _speed = 1
                        Else
                            ' The optional play argument is ignored, so a playing player always
                            ' pauses and a paused one always resumes; Kodi honours play set to
                            ' true or false and toggles only when play is left out or set to
                            ' toggle.
                            _speed = If(_speed = 0, 1, 0)
                        End If
                        Return Reply(id, "{""speed"":" & _speed & "}")

                    Case "Player.Stop"
                        If Not PlayerIdIsOne(request) OrElse Not _active Then Return ErrorReply(id, -32100, "Failed to execute method.")
                        _active = False
                        _speed = 0
                        Return Reply(id, """OK""")

                    Case "Application.SetVolume"
                        Dim volume As Match = Regex.Match(request, """volume""\s*:\s*(-?\d+)")
                        If Not volume.Success Then Return ErrorReply(id, -32602, "Invalid params.")
                        Dim value As Integer
                        If Not Integer.TryParse(volume.Groups(1).Value, value) OrElse value < 0 OrElse value > 100 Then
                            Return ErrorReply(id, -32602, "Invalid params.")
                        End If
                        _volume = value
                        Return Reply(id, _volume.ToString())

                    Case "Application.GetProperties"
                        Dim props As Match = Regex.Match(request, """properties""\s*:\s*\[([^\]]*)\]")
                        If Not props.Success Then Return ErrorReply(id, -32602, "Invalid params.")
                        Dim fields As New List(Of String)
                        For Each p As Match In Regex.Matches(props.Groups(1).Value, """([^""]*)""")
                            Select Case p.Groups(1).Value
                                Case "volume" : fields.Add("""volume"":" & _volume)
                                ' Any property but volume fails the whole call with Invalid params
                                ' here, while Kodi also answers properties such as muted, name and
                                ' version.
                                Case Else : Return ErrorReply(id, -32602, "Invalid params.")
                            End Select
                        Next
                        Return Reply(id, "{" & String.Join(",", fields) & "}")

                    Case Else
                        ' Every method not listed above gets Method not found here, though Kodi
                        ' implements many more.
                        Return ErrorReply(id, -32601, "Method not found.")
                End Select
            End SyncLock
        End Function

        Private Function PlayerIdIsOne(request As String) As Boolean
            Return Regex.IsMatch(request, """playerid""\s*:\s*1(?!\d)")
        End Function

        Private Function Reply(id As String, result As String) As String
            Return "{""id"":" & id & ",""jsonrpc"":""2.0"",""result"":" & result & "}"
        End Function

        Private Function ErrorReply(id As String, code As Integer, message As String) As String
            Return "{""error"":{""code"":" & code & ",""message"":""" & message & """},""id"":" & id & ",""jsonrpc"":""2.0""}"
        End Function

    End Module

End Namespace
