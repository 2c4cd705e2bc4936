Option Strict Off
Imports System.Net
Imports System.Net.Sockets

' Kodi remote (Avanzado), help page (Ayuda), camera pages, and the zigbee2mqtt listener.
Public Class ExtrasTests
    ' One JSON-RPC call to the Kodi stand-in, the way Kodi.vb sends it.
    Private Shared Function Kodi(json As String) As String
        ' Sends the JSON-RPC call as a GET, with the JSON escaped into the request parameter on
        ' port 8080, and returns the raw reply; the asserts below match exact JSON text such as
        ' "result":[] with no spaces.
        Return New WebClient().DownloadString("http://127.0.0.1:8080/jsonrpc?request=" & Uri.EscapeDataString(json))
    End Function

    <Fact>
    Public Sub AvanzadoButtonsDriveKodiAndShowTheVolumeJustSet()
        Dim b = Browser.LoggedIn()
        b.Open("/Avanzado.aspx")
        b.Click("CmdStop")
        ' After CmdStop no player may be active, so the result array is empty; after CmdPlayPause
        ' a player with id 1 must be listed.
        Assert.Contains("""result"":[]", Kodi("{""jsonrpc"":""2.0"",""method"":""Player.GetActivePlayers"",""id"":1}"))
        b.Click("CmdPlayPause")
        Assert.Contains("""playerid"":1", Kodi("{""jsonrpc"":""2.0"",""method"":""Player.GetActivePlayers"",""id"":1}"))
        ' Each value differs from the one before it, so a label or volume left over from the
        ' previous click cannot pass.
        For Each v In {"50", "0", "100"}
            b.Click("CmdVol" & v)
            ' The label's text must be exactly the value, e.g. ">50<", so "500" fails.
            Assert.Matches("LblVolumen""[^>]*>" & v & "<", b.Html)
            Assert.Contains("""volume"":" & v & "}", Kodi("{""jsonrpc"":""2.0"",""method"":""Application.GetProperties"",""params"":{""properties"":[""volume""]},""id"":1}"))
        Next
    End Sub

    <Fact>
    Public Sub AyudaShowsTheKodiApiAndLinksToAvanzado()
        Dim b = Browser.LoggedIn()
        b.Open("/Ayuda.aspx")
        Assert.Contains("href=""http://localhost:8080/jsonrpc""", b.Html)
        b.Open("/" & Browser.Attr(Regex.Match(b.Html, "<a id=""HypAvanzado""[^>]*>").Value, "href"))
        Assert.Equal("/Avanzado.aspx", b.Url.AbsolutePath)
    End Sub

    <Fact>
    Public Sub Camara1ShowsThePictureAndCmdFullOpensCam1Full()
        Dim b = Browser.LoggedIn()
        b.Open("/Camara1.aspx")
        Assert.Contains("src=""Img/camara.png""", b.Html)
        Call New Browser().Open("/Img/camara.png")
        ' The button's script posts the form to its PostBackUrl; the test does the same.
        Dim target = Regex.Match(WebUtility.HtmlDecode(b.Html), "CmdFull""[^>]*""([^""]*Cam1_Full\.aspx)""").Groups(1).Value
        ' With the form's action pointing at that path, the next Click posts where the script
        ' would.
        b.Html = Regex.Replace(b.Html, "(<form[^>]*action="")[^""]*", "$1" & target)
        b.Click("CmdFull")
        Assert.Equal("/Cam1_Full.aspx", b.Url.AbsolutePath)
        Assert.Contains("src=""Img/camara.png""", b.Html)
    End Sub

    ' The broker (mosquitto -v, started by run.sh) logs the site's subscriptions and what it forwards to it.
    <Fact>
    Public Sub SiteClientSubscribesBothTopicsAndReceivesPir1()
        Dim log = Path.Combine(Browser.DataFolder, "..", "mosquitto.log")
        ' Rereads the whole log up to 40 times, 500 ms apart (about 20 seconds), matching only the
        ' text after offset from.
        Dim seen = Function(pattern As String, from As Integer)
                       For i = 1 To 40
                           If Regex.IsMatch(File.ReadAllText(log).Substring(from), pattern) Then Return True
                           Threading.Thread.Sleep(500)
                       Next
                       Return False
                   End Function
        ' The site's client, id Web, must subscribe to PIR_1 and then Temp-Hume_1, both at QoS 0.
        Assert.True(seen("Received SUBSCRIBE from Web[\s\S]*Web 0 zigbee2mqtt/PIR_1[\s\S]*Web 0 zigbee2mqtt/Temp-Hume_1", 0))
        Dim before = File.ReadAllText(log).Length
        ' CONNECT (MQTT 3.1.1, clean session), wait for CONNACK, PUBLISH at QoS 0, DISCONNECT.
        Dim str = Function(t As String) New Byte() {0, CByte(t.Length)}.Concat(Text.Encoding.ASCII.GetBytes(t)).ToArray()
        ' str writes a two-byte length whose high byte is 0 and packet a one-byte remaining
        ' length, so strings must stay under 256 bytes and bodies under 128; the publish body here
        ' is 2 + 17 + 18 = 37.
        Dim packet = Function(h As Byte, body As Byte()) New Byte() {h, CByte(body.Length)}.Concat(body).ToArray()
        Using c As New TcpClient("127.0.0.1", 1883), s = c.GetStream()
            ' Level 4 is MQTT 3.1.1, flags 2 ask for a clean session, and 0,60 is a 60-second
            ' keep-alive.
            Dim connect = packet(&H10, str("MQTT").Concat(New Byte() {4, 2, 0, 60}).Concat(str("ExtrasTests")).ToArray())
            s.Write(connect, 0, connect.Length)
            Dim ack(3) As Byte
            s.Read(ack, 0, 4)
            ' Header &H30 is PUBLISH at QoS 0 without retain, so no packet id follows the topic;
            ' the E0 00 appended after it is DISCONNECT.
            Dim publish = packet(&H30, str("zigbee2mqtt/PIR_1").Concat(Text.Encoding.ASCII.GetBytes("{""occupancy"":true}")).ToArray()).Concat(New Byte() {&HE0, 0}).ToArray()
            s.Write(publish, 0, publish.Length)
        End Using
        Assert.True(seen("Sending PUBLISH to Web \(d0, q0, r0, m0, 'zigbee2mqtt/PIR_1'", before))
    End Sub

    ' zigbeeElement is Friend inside WebApp.dll: the one test that calls the site's code directly (late bound).
    <Fact>
    Public Sub GetValueReadsTheWholeValueOfAKeyAndZeroForAMissingOne()
        ' The nested class is named with "+", as the runtime writes it, and Option Strict Off lets
        ' Update and GetValue be called on an Object.
        Dim z As Object = Activator.CreateInstance(Reflection.Assembly.LoadFrom(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "src", "bin", "WebApp.dll")).GetType("WebApp.zigbee2mqttBeta+zigbeeElement", True))
        z.Update("{""battery"":97,""occupancy"":true,""linkquality"":120}")
        Assert.Equal("true", z.GetValue("occupancy"))
        Assert.Equal("97", z.GetValue("battery"))
        ' A key the JSON lacks yields "0"; linkquality, the last key before the closing brace,
        ' must come back whole.
        Assert.Equal("0", z.GetValue("temperature"))
        Assert.Equal("120", z.GetValue("linkquality"))
    End Sub
End Class
