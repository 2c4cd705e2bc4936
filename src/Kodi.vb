' Sends JSON-RPC 2.0 requests as HTTP GET query strings to a fixed local endpoint and reads
' replies by substring search, not JSON parsing. Each public function builds its request, passes
' it to GetResponse and then tests or scans the reply text. GetResponse turns any failure into the
' text "Error", so callers receive an ordinary string that fails their checks. Player commands
' always target player id 1.
Imports System.Net
Imports System.IO

Module Kodi
    Public Const ip As String = "localhost"
    Public Const Port As String = "8080"
    Private Const ur As String = "http://" & ip & ":" & Port & "/jsonrpc"

    Public Function WhatPlaying() As String
        Return GetResponse(ur & "?request={""jsonrpc"": ""2.0"", ""method"": ""Player.GetActivePlayers"", ""id"": 1}")
    End Function

    Public Function PlayPause() As Boolean
        ' True whenever the reply contains "speed" anywhere; an "Error" reply gives False.
        If InStr(GetResponse(ur & "?request={""jsonrpc"": ""2.0"", ""method"": ""Player.PlayPause"", ""params"": { ""playerid"": 1}, ""id"": 1}"), "speed") > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Function Stop_Player() As Boolean
        Dim x As String = GetResponse(ur & "?request={""jsonrpc"": ""2.0"", ""method"": ""Player.Stop"", ""params"": { ""playerid"": 1}, ""id"" : 1}")
        ' Case-sensitive, so the "Error" reply never matches and yields False.
        If x.Contains("OK") Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Function SetVolumen(Value As Integer) As Boolean
        Dim y As String

        y = GetResponse(ur & "?request={""jsonrpc"": ""2.0"", ""method"": ""Application.SetVolume"", ""params"": { ""volume"": " & Value.ToString & " }, ""id"" : 1}")
        ' Any reply containing "result" counts as success; the value itself is sent unclamped.
        If InStr(y, "result") > 0 Then Return True Else Return False
    End Function

    Public Function GetVolumen() As Integer
        Dim y As String
        Dim r As String
        Dim x As Integer

        y = GetResponse(ur & "?request={""jsonrpc"": ""2.0"", ""method"": ""Application.GetProperties"", ""params"": {""properties"": [""volume""]}, ""id"":1}")

        ' InStr is 1-based: with "volume" at position p, the 0-based index p+7 is the character
        ' just past "volume":, so for "volume":75 the loop collects "7" then "5".
        x = InStr(y, "volume")
        r = ""

        If x > -1 Then
            For n As Integer = x + 7 To y.Length - 1
                If IsNumeric(y(n)) Then
                    r = r & y(n)
                Else
                    Exit For
                End If
            Next

        End If

        ' An empty or non-numeric digit string yields 0; otherwise the digits convert implicitly
        ' to Integer.
        If IsNumeric(r) Then
            Return r
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Performs the GET and returns the whole body; any exception, including an HTTP error status
    ''' raised by GetResponse, returns "Error".
    ''' </summary>
    Private Function GetResponse(ur As String) As String
        Try
            Dim requestURI As String = ur
            Dim req As HttpWebRequest = DirectCast(WebRequest.Create(requestURI), HttpWebRequest)
            Dim res As String = ""
            Using response As HttpWebResponse = DirectCast(req.GetResponse(), HttpWebResponse)
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As New StreamReader(dataStream)
                        res = reader.ReadToEnd()
                    End Using
                End Using
            End Using
            Return res
        Catch e As Exception
            Return "Error"
        End Try
    End Function

    Public Function GetActivePayerIde() As String
        Dim x As String
        Dim i As Integer
        Dim y As String

        x = GetResponse(ur & "?request={""jsonrpc"": ""2.0"", ""method"": ""Player.GetActivePlayers"", ""id"":1}")
        i = InStr(x, "playerid")
        If i = -1 Then
            Return "Error"
        End If
        ' "playerid" is 8 characters, so the 1-based position plus 9 lands on the first digit in
        ' "playerid":1.
        i = i + 9
        y = ""
        For a As Integer = i To x.Length - 1
            If IsNumeric(x(a)) Then
                y = y & x(a)
            Else
                Exit For
            End If
        Next
        ' Returns the digits as text, or "Error" when none follow.
        If IsNumeric(y) Then
            Return y
        Else
            Return "Error"
        End If
    End Function
End Module
