Imports System.Net
Imports System.Net.Http

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives the started site (http://127.0.0.1:8000/) the way a browser does: one cookie jar, redirects followed,
' forms posted back with their hidden fields (__VIEWSTATE, __EVENTVALIDATION) and the clicked control.
Public Class Browser
    Public Shared ReadOnly Port As String = If(Environment.GetEnvironmentVariable("SITE_PORT"), "8000")
    Public Shared ReadOnly Site As String = "http://127.0.0.1:" & Port
    ' The server runs in this folder (run.sh); its data files carry their Windows names there.
    Public Shared ReadOnly DataFolder As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".run", Port, "data"))
    Public Const AdminName As String = "admin"
    Public Const AdminKey As String = "clave1"

    Public ReadOnly Cookies As New CookieContainer()
    Private ReadOnly Client As HttpClient
    Public Html As String = ""
    Public Url As Uri

    Public Sub New()
        Client = New HttpClient(New HttpClientHandler With {.CookieContainer = Cookies, .AllowAutoRedirect = True})
        Client.Timeout = TimeSpan.FromSeconds(120)
    End Sub

    Private Function Send(request As HttpRequestMessage) As String
        Dim response = Client.SendAsync(request).Result
        Url = response.RequestMessage.RequestUri
        Html = response.Content.ReadAsStringAsync().Result
        If response.StatusCode <> HttpStatusCode.OK Then Throw New Exception(CInt(response.StatusCode) & " at " & Url.ToString & vbLf & Html)
        Return Html
    End Function

    Public Function Open(pathAndQuery As String) As String
        Return Send(New HttpRequestMessage(HttpMethod.Get, Site & pathAndQuery))
    End Function

    ' The full name of the form field whose name is this ID or ends with "$" + ID.
    Public Function FieldName(id As String) As String
        For Each m As Match In Regex.Matches(Html, "name=""([^""]+)""")
            Dim n = WebUtility.HtmlDecode(m.Groups(1).Value)
            If n = id OrElse n.EndsWith("$" & id) Then Return n
        Next
        Throw New Exception("No field " & id & " in " & Url.ToString)
    End Function

    ' Posts the page's form: its current fields, then the given (ID, value) pairs over them.
    Public Function Post(ParamArray pairs As String()) As String
        Dim fields As New List(Of KeyValuePair(Of String, String))
        Dim form = Regex.Match(Html, "<form[^>]*action=""([^""]*)""")
        For Each m As Match In Regex.Matches(Html, "<input[^>]*>|<select[^>]*>.*?</select>|<textarea[^>]*>.*?</textarea>", RegexOptions.Singleline)
            Dim tag = m.Value
            Dim name = Attr(tag, "name")
            If name Is Nothing Then Continue For
            Dim type = If(Attr(tag, "type"), "text").ToLower()
            If tag.StartsWith("<select") Then
                Dim opt = Regex.Match(tag, "<option[^>]*selected[^>]*>")
                If Not opt.Success Then opt = Regex.Match(tag, "<option[^>]*>")
                If opt.Success Then fields.Add(New KeyValuePair(Of String, String)(name, Attr(opt.Value, "value")))
            ElseIf tag.StartsWith("<textarea") Then
                fields.Add(New KeyValuePair(Of String, String)(name, WebUtility.HtmlDecode(Regex.Match(tag, ">(.*)</textarea>", RegexOptions.Singleline).Groups(1).Value)))
            ElseIf type = "checkbox" OrElse type = "radio" Then
                If Regex.IsMatch(tag, "\schecked") Then fields.Add(New KeyValuePair(Of String, String)(name, If(Attr(tag, "value"), "on")))
            ElseIf type <> "submit" AndAlso type <> "image" AndAlso type <> "button" Then
                fields.Add(New KeyValuePair(Of String, String)(name, If(Attr(tag, "value"), "")))
            End If
        Next
        For i = 0 To pairs.Length - 1 Step 2
            Dim id = pairs(i)
            Dim suffix = ""
            If id.EndsWith(".x") OrElse id.EndsWith(".y") Then suffix = id.Substring(id.Length - 2) : id = id.Substring(0, id.Length - 2)
            Dim name = If(id.StartsWith("__"), id, FieldName(id)) & suffix
            Dim value = pairs(i + 1)
            fields.RemoveAll(Function(f) f.Key = name)
            If value IsNot Nothing Then fields.Add(New KeyValuePair(Of String, String)(name, value))
        Next
        Dim target = New Uri(Url, WebUtility.HtmlDecode(form.Groups(1).Value))
        Dim request = New HttpRequestMessage(HttpMethod.Post, target) With {.Content = New FormUrlEncodedContent(fields)}
        Return Send(request)
    End Function

    ' A click on a Button (its own name and text are posted).
    Public Function Click(id As String) As String
        Dim name = FieldName(id)
        Dim tag = Regex.Match(Html, "<input[^>]*name=""" & Regex.Escape(name) & """[^>]*>").Value
        Return Post(id, If(Attr(tag, "value"), ""))
    End Function

    ' A click on an ImageButton.
    Public Function ClickImage(id As String) As String
        Return Post(id & ".x", "5", id & ".y", "5")
    End Function

    ' Another item chosen in an AutoPostBack list (or a ticked AutoPostBack box with value "on", untick with Nothing).
    Public Function Choose(id As String, value As String) As String
        Return Post("__EVENTTARGET", FieldName(id), "__EVENTARGUMENT", "", id, value)
    End Function

    ' The text of a page, tags removed and white space folded.
    Public Function Text() As String
        Return Regex.Replace(WebUtility.HtmlDecode(Regex.Replace(Html, "<[^>]+>", " ")), "\s+", " ")
    End Function

    ' The <input> tag whose name is this ID or ends with "$" + ID; its value; its image; the selected option of a list.
    Public Function Input(id As String) As String
        Return Regex.Match(Html, "<input[^>]*name=""([^""]*\$)?" & Regex.Escape(id) & """[^>]*>").Value
    End Function

    Public Function ValueOf(id As String) As String
        Return Attr(Input(id), "value")
    End Function

    Public Function ImageOf(id As String) As String
        Return Path.GetFileName(Attr(Input(id), "src"))
    End Function

    Public Function Selected(id As String) As String
        Dim list = Regex.Match(Html, "<select[^>]*name=""([^""]*\$)?" & Regex.Escape(id) & """.*?</select>", RegexOptions.Singleline).Value
        Return Attr(Regex.Match(list, "<option[^>]*selected[^>]*>").Value, "value")
    End Function

    ' The event log of that day, which the controllers' library writes in the server's data folder.
    Public Shared Function LogFile(day As Date) As String
        Return Path.Combine(DataFolder, "C:\Users\Public\Documents\log\log " & day.ToString("dd-MM-yyyy") & ".txt")
    End Function

    Public Shared Function TodayLog() As String
        Return If(File.Exists(LogFile(Date.Today)), File.ReadAllText(LogFile(Date.Today)), "")
    End Function

    Public Shared Function Attr(tag As String, name As String) As String
        Dim m = Regex.Match(tag, "\s" & name & "=""([^""]*)""", RegexOptions.IgnoreCase)
        Return If(m.Success, WebUtility.HtmlDecode(m.Groups(1).Value), Nothing)
    End Function

    ' A browser logged in as the administrator, who is created on the first run.
    Public Shared Function LoggedIn() As Browser
        FirstRun.Ensure()
        Dim b As New Browser()
        b.Open("/Default.aspx")
        b.Post("TxtName", AdminName, "TxtPass", AdminKey, "CmdContinuar", "ENTRAR")
        Return b
    End Function
End Class

' The first request of the test run meets the site with no users file: it creates the administrator.
Public Class FirstRun
    Public Shared LoginText As String
    Public Shared LandedAt As Uri
    Private Shared ReadOnly Gate As New Object()

    Public Shared Sub Ensure()
        SyncLock Gate
            If LoginText IsNot Nothing Then Exit Sub
            Dim b As New Browser()
            b.Open("/Default.aspx")
            LoginText = b.Text()
            If LoginText.Contains("CREAR USUARIO") Then
                b.Post("TxtName", Browser.AdminName, "TxtPass", Browser.AdminKey, "CmdContinuar", "GUARDAR")
                LandedAt = b.Url
            End If
        End SyncLock
    End Sub
End Class
