' Custom screens (Pan1..Pan10), link menus and the small example pages (issue 5).
Public Class ScreenTests
    ' The log lines an action wrote.
    Private Shared Function LogOf(action As Action) As String
        ' Takes today's log length before the action, so only the text the action appends is
        ' returned. A log file that does not exist yet counts as length 0, and one still missing
        ' afterwards gives an empty string.
        Dim before = If(File.Exists(Browser.LogFile(Date.Now)), File.ReadAllText(Browser.LogFile(Date.Now)).Length, 0)
        action()
        Return If(File.Exists(Browser.LogFile(Date.Now)), File.ReadAllText(Browser.LogFile(Date.Now)).Substring(before), "")
    End Function

    Private Shared Function Tag(b As Browser, pattern As String) As String
        ' Returns the first tag in the page's HTML that matches the pattern, or an empty string
        ' when nothing matches.
        Return Regex.Match(b.Html, pattern).Value
    End Function

    ' Puts a circuit of controller 0 back to a value through SalonC_Circuitos.
    Private Shared Sub SetCircuit(name As String, value As Integer)
        ' Works in its own logged-in session, so the caller's browser keeps its page and can later
        ' see the change through a postback.
        Dim b = Browser.LoggedIn()
        b.Open("/SalonC_Circuitos.aspx")
        b.Choose("DrpCircuitos", name)
        ' The value is saved for the circuit picked in DrpCircuitos, so the Choose call has to
        ' come first.
        b.Post("TxtValor", value.ToString(), "CmdGuardar", "Guardar")
    End Sub

    <Fact>
    Public Sub PanScreensShowTheirItemsNamesAndLiveValues()
        Dim b = Browser.LoggedIn()
        ' Each row holds a screen, the pipe-separated names its HTML must contain, and the values
        ' its visible text must show.
        Dim screens = {
            {"Pan2", "Luz Salon|Luz Cocina|Persiana Salon|Toldo Terraza|Tira LED Salon|Calefaccion Suelo|Extractor Cocina", "40%|0%|Apagado|Desactivado"},
            {"Pan3", "Termostato Salon|Congelador|Humedad Bodega|Nivel Deposito|Luz Dormitorio|Persiana Dormitorio|Luz Regulada Estudio|Caudal Riego|Riego Jardin|Modo Vacaciones|Simular Presencia", "21,5 ºC|-18 ºC|60|50|100%|50%|1200"},
            {"Pan4", "Clima Salon|Clima Cocina|Clima Dormitorio|Temperatura Salon|Temperatura Dormitorio", "21|22"},
            {"Pan5", "Luz Salon|Temperatura Salon|Temperatura Exterior|Cine", "21|18,5 ºC"},
            {"Pan6", "Persiana Salon|Temperatura Cocina|Humedad Exterior|Salir de casa", "40%|20|55 %"},
            {"Pan7", "Luz Salon|Luz Cocina|Persiana Salon|Toldo Terraza|Tira LED Salon|Calefaccion Suelo|Termostato Salon|Nivel Deposito|Cine|Salir de casa|Bienvenida", "40%|Apagado|21,5 ºC|50"},
            {"Pan8", "Termostato Salon|Temperatura Dormitorio|Tension Red|Bienvenida", "21,5 ºC|22|230 V"},
            {"Pan9", "Luz Dormitorio|Temperatura Dormitorio|Temperatura Estudio|Dormir", "22|23,1 ºC"},
            {"Pan10", "Luz Regulada Estudio|Temperatura Cocina|Puerta Entrada|Bienvenida", "50%|20|0"}}
        For i = 0 To screens.GetLength(0) - 1
            b.Open("/Control/" & screens(i, 0) & ".aspx")
            ' Checking the path catches a redirect, like Pan1's, that would otherwise test another
            ' page's content.
            Assert.Equal("/Control/" & screens(i, 0) & ".aspx", b.Url.AbsolutePath)
            For Each name In screens(i, 1).Split("|"c)
                Assert.True(b.Html.Contains(name), screens(i, 0) & " lacks " & name)
            Next
            For Each value In screens(i, 2).Split("|"c)
                ' The surrounding spaces match whole words only: " 0% " does not match inside "
                ' 40% ", so Pan2 needs a tile that really reads 0%.
                Assert.True(b.Text().Contains(" " & value & " "), screens(i, 0) & " lacks value " & value)
            Next
        Next
        ' Luz Cocina is on, Luz Salon off: the digital tiles show it by their image.
        b.Open("/Control/Pan2.aspx")
        ' The tile is an image input found by its title, and only the end of its src is checked.
        Assert.EndsWith("off.png", Browser.Attr(Tag(b, "<input[^>]*title=""Luz Salon""[^>]*>"), "src"))
        Assert.EndsWith("on.png", Browser.Attr(Tag(b, "<input[^>]*title=""Luz Cocina""[^>]*>"), "src"))
    End Sub

    <Fact>
    Public Sub TileClicksSwitchACircuitAndRunASceneAndAFunction()
        Dim b = Browser.LoggedIn()
        Try
            b.Open("/Control/Pan2.aspx")
            ' Luz Salon starts off, so clicking its tile logs it set to 1 and flips its image to
            ' on.png.
            Dim log = LogOf(Sub() b.ClickImage("CircuitoLt1$Cmd"))
            Assert.Contains("Circuito Luz Salon = 1", log)
            Assert.EndsWith("on.png", Browser.Attr(Tag(b, "<input[^>]*title=""Luz Salon""[^>]*>"), "src"))
            b.Open("/Control/Pan5.aspx")
            Assert.Contains("Escena Cine", LogOf(Sub() b.ClickImage("EscenaLt$Cmd")))
            b.Open("/Control/Pan3.aspx")
            Assert.Contains("Funcion Riego Jardin", LogOf(Sub() b.ClickImage("FunEspeLt$Cmd")))
        Finally
            ' Cine sets circuits 0, 1, 2 and 4.
            SetCircuit("Luz Salon", 0)
            ' These are the values the screen checks above expect, such as Persiana Salon at 40%
            ' on Pan2.
            SetCircuit("Luz Cocina", 1)
            SetCircuit("Persiana Salon", 40)
            SetCircuit("Tira LED Salon", 0)
        End Try
    End Sub

    <Fact>
    Public Sub TimerPostbackShowsAChangeMadeElsewhere()
        Dim b = Browser.LoggedIn()
        b.Open("/Control/Pan2.aspx")
        Assert.Contains(" 40% ", b.Text())
        Try
            SetCircuit("Persiana Salon", 70)
            ' Reads the unique ID of the Timer1 control from the page's script registration,
            ' because a tick posts back with that ID as __EVENTTARGET.
            Dim timer = Regex.Match(b.Html, """uniqueID"":""([^""]*Timer1)""").Groups(1).Value
            ' The 70% can only come from this postback's refresh, since the change was made in
            ' another session.
            b.Post("__EVENTTARGET", timer, "__EVENTARGUMENT", "")
            Assert.Contains(" 70% ", b.Text())
        Finally
            ' Goes back to 40% because Pan2, Pan6 and Pan7 all look for " 40% ".
            SetCircuit("Persiana Salon", 40)
        End Try
    End Sub

    <Fact>
    Public Sub Pan1SendsEveryUserHomeForTheRefusedLicence()
        Dim b = Browser.LoggedIn()
        b.Open("/Control/Pan1.aspx")
        Assert.Equal("/Control/Default.aspx", b.Url.AbsolutePath)
    End Sub

    <Fact>
    Public Sub MenusLeadToThePagesTheyList()
        Dim menus As New Dictionary(Of String, String) From {
            {"/Menu1.aspx", "Menu2 Menu3 Menu4 Menu5 KitchenC Graficos/FrmEnergy3 Simple About"},
            {"/Menu2.aspx", "Control/Pan1 Control/Pan2 Control/Pan3"},
            {"/Menu3.aspx", "Control/Pan4 Control/Pan5 Control/Pan6 Control/Pan7 Control/Pan8 Control/Pan9 Control/Pan10 Menu2"},
            {"/Menu4.aspx", "SalonC SalonC_Circuitos SalonC_Condicionados Example_Escena Control/Pan5 Control/Pan4 Control/Pan7 Menu1"},
            {"/Menu5.aspx", "Example_Escena Example_ip Simple SalonC SalonC_Circuitos SalonC_Condicionados Graficos/FrmEnergy3 About"},
            {"/KitchenC.aspx", "Control/Pan2 Control/Pan3 Control/Pan6 Control/Pan8 Control/Pan9 Control/Pan10 Example_Escena Menu1"}}
        Dim b = Browser.LoggedIn()
        Dim targets As New HashSet(Of String)
        For Each menu In menus
            b.Open(menu.Key)
            ' Cutting the HTML from the Inicio element to UpdateProgress1 keeps only the menu
            ' body, so links in the surrounding layout are not counted.
            Dim body = b.Html.Substring(b.Html.IndexOf("id=""Inicio"""))
            body = body.Substring(0, body.IndexOf("UpdateProgress1"))
            ' Each href is resolved against the page address: "Control/Pan1.aspx" on /Menu2.aspx
            ' becomes /Control/Pan1.aspx.
            Dim links = Regex.Matches(body, "href=""([^""]+)""").Cast(Of Match)().Select(Function(m) New Uri(b.Url, m.Groups(1).Value).AbsolutePath).ToList()
            ' The comparison is ordered and exact, so a missing, extra or reordered link fails.
            Assert.Equal(menu.Value.Split(" "c).Select(Function(p) "/" & p & ".aspx"), links)
            ' The set drops pages that several menus list, so each target opens once below.
            targets.UnionWith(links)
        Next
        For Each target In targets
            b.Open(target)
            ' Pan1 sends everyone home (licence refused); every other page opens at its own address.
            Assert.Equal(If(target = "/Control/Pan1.aspx", "/Control/Default.aspx", target), b.Url.AbsolutePath)
        Next
    End Sub

    <Fact>
    Public Sub SalonCArmsAndDisarmsAlarmZero()
        Dim b = Browser.LoggedIn()
        b.Open("/SalonC.aspx")
        Assert.Contains("Alarma Off", b.Text())
        Try
            ' Choosing On writes Alarma Intrusion as 2 in the log.
            Assert.Contains("Alarma Intrusion = 2", LogOf(Sub() b.Choose("DrpEstados", "On")))
            Assert.Contains("Alarma On", b.Text())
        Finally
            b.Choose("DrpEstados", "Off")
        End Try
        ' Checked after Finally, so a failed disarm is reported rather than left armed for the
        ' next run.
        Assert.Contains("Alarma Off", b.Text())
    End Sub

    <Fact>
    Public Sub SalonCircuitosShowsAndSavesANumberButNotText()
        Dim b = Browser.LoggedIn()
        b.Open("/SalonC_Circuitos.aspx")
        b.Choose("DrpCircuitos", "Nivel Deposito")
        ' Picking a circuit fills TxtValor with its current value, 50 for Nivel Deposito.
        Assert.Equal("50", b.ValueOf("TxtValor"))
        Try
            Assert.Contains("Circuito Nivel Deposito = 77", LogOf(Sub() b.Post("TxtValor", "77", "CmdGuardar", "Guardar")))
            Assert.Equal("77", b.ValueOf("TxtValor"))
            ' Both the text and the number 300 leave the log untouched and the box at 77.
            Assert.Equal("", LogOf(Sub() b.Post("TxtValor", "setenta", "CmdGuardar", "Guardar")))
            Assert.Equal("", LogOf(Sub() b.Post("TxtValor", "300", "CmdGuardar", "Guardar")))
            Assert.Equal("77", b.ValueOf("TxtValor"))
        Finally
            SetCircuit("Nivel Deposito", 50)
        End Try
    End Sub

    <Fact>
    Public Sub SalonCondicionadosShowsAndSwitchesAUnit()
        Dim b = Browser.LoggedIn()
        b.Open("/SalonC_Condicionados.aspx")
        b.Choose("DrpCircuitos", "Clima Cocina")
        ' DrpValor follows the unit picked in DrpCircuitos, so Clima Cocina reads On and Clima
        ' Salon reads Off.
        Assert.Equal("On", b.Selected("DrpValor"))
        b.Choose("DrpCircuitos", "Clima Salon")
        Assert.Equal("Off", b.Selected("DrpValor"))
        Try
            Assert.Contains("Condicionado Clima Salon = 1", LogOf(Sub() b.Post("DrpValor", "On", "CmdGuardar", "Guardar")))
            Assert.Equal("On", b.Selected("DrpValor"))
        Finally
            b.Post("DrpValor", "Off", "CmdGuardar", "Guardar")
        End Try
        Assert.Equal("Off", b.Selected("DrpValor"))
    End Sub

    <Fact>
    Public Sub ExampleEscenaShowsThePickedSceneAndRunsIt()
        Dim b = Browser.LoggedIn()
        b.Open("/Example_Escena.aspx")
        b.Choose("DrpCircuitos", "Salir de casa")
        ' The image whose id ends in _Img shows the picked scene's state, gray before it runs.
        Assert.EndsWith("Img/button-gray.png", Browser.Attr(Tag(b, "<img[^>]*_Img""[^>]*>"), "src"))
        Try
            Assert.Contains("Escena Salir de casa", LogOf(Sub() b.Click("CmdEjecutar")))
        Finally
            ' Salir de casa sets circuits 0..6; 1 and 2 were not at its values.
            SetCircuit("Luz Cocina", 1)
            SetCircuit("Persiana Salon", 40)
        End Try
    End Sub

    <Fact>
    Public Sub ExampleIpShowsThePublicAddressAndTheOutsideClient()
        Dim b = Browser.LoggedIn()
        b.Open("/Example_ip.aspx")
        Assert.Contains("Su ip publica es 127.0.0.1 Su conexion NO es interna Su ip es 127.0.0.1", b.Text())
    End Sub

    <Fact>
    Public Sub SimpleLinksUseThePublicAddressForAnOutsideClient()
        Dim b = Browser.LoggedIn()
        b.Open("/Simple.aspx")
        ' The link and the embedded page are built on the public address, on ports 1880 and 8080.
        Assert.Equal("http://127.0.0.1:1880/ui", Browser.Attr(Tag(b, "<a[^>]*_HyperLink1""[^>]*>"), "href"))
        Assert.Contains("<embed src = ""http://127.0.0.1:8080""", b.Html)
    End Sub
End Class
