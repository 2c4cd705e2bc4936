' The settings menu and the scene editor: ~/Setting/Default.aspx, Escenas.aspx, Scene.aspx and the ~/DialogValue/ editors.
' Scenes of the sample installation: 0 Cine (controller 0: 0,0,0,250,5, rest 250), 3 Dormir (controller 1: 0,0,250,0).
Public Class SceneTests

    ' Tile n of the open scene editor: its image and its text (name and shown value; the Quitar label left out).
    Private Shared Function Tile(b As Browser, n As Integer) As String
        ' The quote after $Cmd stops tile 1 from matching Circuito_Value10.
        Dim i = b.Html.IndexOf("$Circuito_Value" & n & "$Cmd""")
        ' A tile ends where the next tile's button starts, or at the Guardar button for the last
        ' tile.
        Dim j = b.Html.IndexOf("$Circuito_Value" & (n + 1) & "$Cmd""", i)
        If j < 0 Then j = b.Html.IndexOf("$CmdGuardar""", i)
        ' Moving back to the start of the tile's <input puts its src inside the segment.
        i = b.Html.LastIndexOf("<input", i)
        Dim seg = b.Html.Substring(i, b.Html.LastIndexOf("<", j) - i)
        Dim img = Browser.Attr(Regex.Match(seg, "<input[^>]*>").Value, "src")
        ' What is left is the text after the first tag; tags become spaces, entities are decoded
        ' and whitespace is collapsed, giving e.g. "../Img/button-gray.png Tira LED Salon".
        seg = seg.Substring(seg.IndexOf(">") + 1).Replace(" Quitar", "")
        Return img & " " & Regex.Replace(System.Net.WebUtility.HtmlDecode(Regex.Replace(seg, "<[^>]+>", " ")), "\s+", " ").Trim()
    End Function

    Private Shared Function Editor(ctr As Integer, ide As Integer) As Browser
        Dim b = Browser.LoggedIn()
        b.Open("/Setting/Escenas.aspx")
        b.Open("/Setting/Scene.aspx?ctr=" & ctr & "&ide=" & ide)
        Return b
    End Function

    <Fact>
    Public Sub SettingsMenuShowsTheLinksTheAdministratorsRightsAllow()
        ' Only one user can exist (the administrator, with every right), so the hidden-link branch can't be reached here.
        Dim b = Browser.LoggedIn()
        b.Open("/Setting/Default.aspx")
        For Each page In {"Escenas.aspx", "Menu-Horarios.aspx", "Edit_User.aspx", "Usuarios.aspx"}
            Assert.Contains("href=""" & page & """", b.Html)
        Next
    End Sub

    <Fact>
    Public Sub SceneListFiltersByControllerAndATileOpensThatScenesEditor()
        Dim b = Browser.LoggedIn()
        b.Open("/Setting/Escenas.aspx")
        Assert.Contains("Cine", b.Text())
        Assert.Contains("Dormir", b.Text())
        ' Cine belongs to controller 0, so choosing Planta alta must hide it.
        b.Choose("DrpCentrales", "Planta alta")
        Assert.DoesNotContain("Cine", b.Text())
        b.ClickImage("List4$Cmd")
        Assert.Equal("/Setting/Scene.aspx", b.Url.AbsolutePath)
        ' The editor address names the controller and the scene's place in it, here 1 and 0.
        Assert.Equal("?ctr=1&ide=0", b.Url.Query)
        Assert.Contains("Dormir", b.Text())
        Assert.Contains("Luz Regulada Estudio", Tile(b, 3))
    End Sub

    <Fact>
    Public Sub AnotherSceneChosenFromTheListAfterGoingBackOpensThatScene()
        Dim b = Browser.LoggedIn()
        b.Open("/Setting/Escenas.aspx")
        ' The page and its address are kept so the list can be shown again later without
        ' requesting it.
        Dim list = b.Html, listUrl = b.Url
        b.ClickImage("List1$Cmd")
        ' Opening Cine and changing a tile leaves an unsaved scene open before the list is reused.
        b.ClickImage("Circuito_Value1$Cmd")
        ' The browser's Back shows the list again without loading it; then Dormir is chosen.
        b.Html = list : b.Url = listUrl
        ' The click posts the kept list page; the asserts require Dormir's editor, not the Cine
        ' scene just left.
        b.ClickImage("List4$Cmd")
        Assert.Equal("?ctr=1&ide=0", b.Url.Query)
        Assert.Contains("Dormir", b.Text())
        Assert.Contains("Luz Regulada Estudio", Tile(b, 3))
    End Sub

    <Fact>
    Public Sub ToggleAndRemoveChangeTheShownValuesAndCancelarKeepsTheStoredScene()
        Dim b = Editor(0, 0)
        ' Cine stores 0 for circuit 1, shown with off.png.
        Assert.Contains("off.png", Tile(b, 1))
        b.ClickImage("Circuito_Value1$Cmd")
        Assert.Contains("on.png Luz Salon", Tile(b, 1))
        ' CmdDel takes circuit 5 out of the scene, leaving a gray button and no value.
        b.ClickImage("Circuito_Value5$CmdDel")
        Assert.Equal("../Img/button-gray.png Tira LED Salon", Tile(b, 5))
        b.Click("CmdCancelar")
        Assert.Equal("/Setting/Escenas.aspx", b.Url.AbsolutePath)
        ' After Cancelar the stored Cine scene must be unchanged: circuit 1 off and circuit 5 on
        ' programme 5.
        b.Open("/Setting/Scene.aspx?ctr=0&ide=0")
        Assert.Contains("off.png Luz Salon", Tile(b, 1))
        Assert.Contains("Programa 5", Tile(b, 5))
    End Sub

    <Fact>
    Public Sub DBarraSetsTheLevelByUpDownAndSlider()
        Dim b = Editor(0, 0)
        b.ClickImage("Circuito_Value3$Cmd")
        Assert.Equal("/DialogValue/DBarra.aspx", b.Url.AbsolutePath)
        Assert.Contains("Persiana Salon", b.Text())
        ' CmdUp saves 100% and returns to the editor; CmdDown saves 0%.
        b.ClickImage("CmdUp")
        Assert.Contains("100%", Tile(b, 3))
        b.ClickImage("Circuito_Value3$Cmd")
        b.ClickImage("CmdDown")
        Assert.Contains(" 0%", Tile(b, 3))
        b.ClickImage("Circuito_Value3$Cmd")
        ' CmdSave.x and CmdSave.y post the image button as a click would; the typed 30 is shown as
        ' 70%, that is, 100 minus the typed value.
        b.Post("TxtValue", "30", "CmdSave.x", "5", "CmdSave.y", "5")
        Assert.Contains("70%", Tile(b, 3))
        ' Cancelar drops every edit, so the stored Cine scene stays as the other tests expect.
        b.Click("CmdCancelar")
    End Sub

    <Fact>
    Public Sub DNumericTakesATypedValueInTheRangeOfTheCircuitsTypeAndRefusesOthers()
        Dim b = Editor(0, 0)
        ' Termostato Salon (TemperaturaAire, 15..32 ºC).
        b.ClickImage("Circuito_Value8$Cmd")
        Assert.Equal("/DialogValue/DNumeric.aspx", b.Url.AbsolutePath)
        ' 40 is above the 32 ºC limit and "abc" is not a number; both keep the dialog open.
        For Each bad In {"40", "abc"}
            b.Post("TxtValor", bad, "CmdSave.x", "5", "CmdSave.y", "5")
            Assert.Equal("/DialogValue/DNumeric.aspx", b.Url.AbsolutePath)
        Next
        ' A point decimal is accepted and shown with a comma, so "22.5" becomes "22,5 ºC".
        b.Post("TxtValor", "22.5", "CmdSave.x", "5", "CmdSave.y", "5")
        Assert.Contains("22,5 ºC", Tile(b, 8))
        ' Humedad Bodega (HumedadRelativa, 0..220) takes a value the temperature refused.
        b.ClickImage("Circuito_Value10$Cmd")
        ' 200 is inside the humidity range, so the value the thermostat refused is taken here.
        b.Post("TxtValor", "200", "CmdSave.x", "5", "CmdSave.y", "5")
        Assert.Contains("Humedad Bodega 200", Tile(b, 10))
        b.Click("CmdCancelar")
    End Sub

    <Fact>
    Public Sub DRgbSetsProgrammeRandomAndOff()
        Dim b = Editor(0, 0)
        b.ClickImage("Circuito_Value5$Cmd")
        Assert.Equal("/DialogValue/DRgb.aspx", b.Url.AbsolutePath)
        ' Each button saves at once and returns to the editor, so the tile is reopened before
        ' every choice.
        b.Click("Cmd12")
        Assert.Contains("Programa 12", Tile(b, 5))
        b.ClickImage("Circuito_Value5$Cmd")
        b.Click("CmdRamdom")
        Assert.Contains("Aleatorio", Tile(b, 5))
        b.ClickImage("Circuito_Value5$Cmd")
        b.Click("CmdOff")
        Assert.Contains("Apagado", Tile(b, 5))
        b.Click("CmdCancelar")
    End Sub

    <Fact>
    Public Sub DterciosSetsAStage()
        Dim b = Editor(0, 0)
        b.ClickImage("Circuito_Value6$Cmd")
        Assert.Equal("/DialogValue/Dtercios.aspx", b.Url.AbsolutePath)
        b.Post("DrpValor", "ACTIVAR 2/3", "CmdSave.x", "5", "CmdSave.y", "5")
        Assert.Contains("Calefaccion Suelo 2/3", Tile(b, 6))
        b.Click("CmdCancelar")
    End Sub

    ' The image of a circuit's tile on ~/Control/Circuitos.aspx (the live value of a digital circuit).
    Private Shared Function LiveImage(b As Browser, name As String) As String
        b.Open("/Control/Circuitos.aspx")
        ' Starts from the first place the name appears, goes back to the <input before it and
        ' returns that input's src.
        Return Browser.Attr(Regex.Match(b.Html.Substring(b.Html.LastIndexOf("<input", b.Html.IndexOf(name))), "<input[^>]*>").Value, "src")
    End Function

    Private Shared Sub RunDormir(b As Browser)
        b.Open("/Control/Escenas.aspx")
        b.ClickImage("Escena4$CmdSelect")
    End Sub

    <Fact>
    Public Sub GuardarStoresTheSceneAndRunningItSetsTheCircuits()
        ' Finally puts Dormir and the live circuits back even when an assert fails, since other
        ' tests rely on them.
        Try
            Dim b = Editor(1, 0)
            ' Circuit 1 goes from off to on, and circuits 2 and 4 are taken out of the scene.
            b.ClickImage("Circuito_Value1$Cmd")
            b.ClickImage("Circuito_Value2$CmdDel")
            b.ClickImage("Circuito_Value4$CmdDel")
            b.Click("CmdGuardar")
            Assert.Equal("/Setting/Escenas.aspx", b.Url.AbsolutePath)
            b.Open("/Setting/Scene.aspx?ctr=1&ide=0")
            Assert.Contains("on.png Luz Dormitorio", Tile(b, 1))
            Assert.Contains("button-gray.png Persiana Dormitorio", Tile(b, 2))
            ' Saving a scene does not switch anything: the live light stays off until the scene is
            ' run.
            Assert.Contains("off.png", LiveImage(b, "Luz Dormitorio"))
            RunDormir(b)
            Assert.Contains("on.png", LiveImage(b, "Luz Dormitorio"))
            Assert.Contains("Persiana Dormitorio 100%", b.Text())
        Finally
            ' Back to Dormir = 0,0,250,0 with Luz Dormitorio off: first a scene that only switches it off, run once.
            Dim b = Editor(1, 0)
            ' Circuit 1 is set to off whatever state the try left it in; saving and running this
            ' scene switches the live light off.
            If Not Tile(b, 1).Contains("off.png") Then b.ClickImage("Circuito_Value1$Cmd")
            b.ClickImage("Circuito_Value2$CmdDel")
            b.ClickImage("Circuito_Value4$CmdDel")
            b.Click("CmdGuardar")
            RunDormir(b)
            b.Open("/Setting/Scene.aspx?ctr=1&ide=0")
            ' Circuit 2 is set back with CmdDown and circuit 4 by typing 0, then Dormir is saved
            ' with its usual values.
            b.ClickImage("Circuito_Value2$Cmd")
            b.ClickImage("CmdDown")
            b.ClickImage("Circuito_Value4$Cmd")
            b.Post("TxtValor", "0", "CmdSave.x", "5", "CmdSave.y", "5")
            b.Click("CmdGuardar")
        End Try
    End Sub
End Class
