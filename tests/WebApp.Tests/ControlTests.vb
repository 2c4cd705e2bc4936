' The ~/Control/ lists: tiles of every controller, filters, and clicks handed to the master's click handlers.
Public Class ControlTests
    ' Value of circuit <name> of controller 0, read and written through ~/SalonC_Circuitos.aspx.
    Private Shared Function CircuitValue(b As Browser, name As String) As String
        ' Choose posts the list back with __EVENTTARGET set to its full field name, so the page
        ' reloads showing the chosen circuit before TxtValor is read.
        b.Open("/SalonC_Circuitos.aspx")
        b.Choose("DrpCircuitos", name)
        Return b.ValueOf("TxtValor")
    End Function

    ''' <summary>
    ''' Used in finally blocks to store back values read by CircuitValue, so later tests that share
    ''' the running server see the fixture as it was.
    ''' </summary>
    Private Shared Sub SetCircuitValue(b As Browser, name As String, value As String)
        b.Open("/SalonC_Circuitos.aspx")
        b.Choose("DrpCircuitos", name)
        ' Post sends no submit input unless it is named in the pairs, so CmdGuardar is given here
        ' with its text to make the save happen.
        b.Post("TxtValor", value, "CmdGuardar", "Guardar")
    End Sub

    <Fact>
    Public Sub CircuitsListShowsEveryControllerAndFiltersByControllerAndType()
        Dim b = Browser.LoggedIn()
        b.Open("/Control/Circuitos.aspx")
        Assert.Contains("Luz Salon", b.Text())
        Assert.Contains("Termostato Salon 21,5 ºC", b.Text())
        Assert.Contains("Caudal Riego 1200", b.Text())
        ' Each Choose posts the other list's current selection too, so the controller and type
        ' filters combine; choosing Planta alta hides Luz Salon.
        b.Choose("DrpCentrales", "Planta alta")
        Assert.Contains("Persiana Dormitorio", b.Text())
        Assert.DoesNotContain("Luz Salon", b.Text())
        b.Choose("DrpTipos", "0")
        Assert.Contains("Luz Dormitorio", b.Text())
        Assert.DoesNotContain("Persiana Dormitorio", b.Text())
        ' Only the controller filter is reset here and type 0 is kept, which is why lights of both
        ' controllers show while Persiana Salon stays hidden.
        b.Choose("DrpCentrales", "Todos")
        Assert.Contains("Luz Salon", b.Text())
        Assert.Contains("Luz Dormitorio", b.Text())
        Assert.DoesNotContain("Persiana Salon", b.Text())
    End Sub

    <Fact>
    Public Sub ClickingADigitalCircuitSwitchesItAndTheListKeepsTheNewState()
        Dim b = Browser.LoggedIn()
        b.Open("/Control/Circuitos.aspx")
        Assert.Equal("off.png", b.ImageOf("Circuito1$Cmd"))
        ' ClickImage posts Circuito1$Cmd.x and .y as 5; Post strips the suffix, finds the full
        ' name ending in $Circuito1$Cmd, then appends the suffix again.
        b.ClickImage("Circuito1$Cmd")
        Try
            Assert.Equal("on.png", b.ImageOf("Circuito1$Cmd"))
            ' A fresh GET shows that the new state is kept by the server and not only in the
            ' postback's view state.
            b.Open("/Control/Circuitos.aspx")
            Assert.Equal("on.png", b.ImageOf("Circuito1$Cmd"))
        Finally
            ' The list is reopened first, so the undoing click works whatever page a failed
            ' assertion left the browser on.
            b.Open("/Control/Circuitos.aspx")
            b.ClickImage("Circuito1$Cmd")
        End Try
        Assert.Equal("off.png", b.ImageOf("Circuito1$Cmd"))
    End Sub

    <Fact>
    Public Sub ClickingAnOtherCircuitOpensTheDialogOfItsTypeAndKeepsItsValue()
        Dim b = Browser.LoggedIn()
        b.Open("/Control/Circuitos.aspx")
        b.ClickImage("Circuito3$Cmd")
        ' PathAndQuery is compared, so the ct and id values the master puts in the redirect are
        ' checked as well.
        Assert.Equal("/Dialog/DPersiana.aspx?ct=0&id=2", b.Url.PathAndQuery)
        b.Open("/Control/Circuitos.aspx")
        ' Opening the dialog must not change the blind, so the list still shows its 40%.
        Assert.Contains("Persiana Salon 40%", b.Text())
    End Sub

    ' Rights are edited on ~/Setting/Usuarios.aspx; the session holds the same user object, so it applies at once.
    <Fact>
    Public Sub ClickingAClimateUnitSwitchesItOnAndOff()
        Dim b = Browser.LoggedIn()
        b.Open("/Control/Codicionados.aspx")
        Assert.Equal("off.png", b.ImageOf("Condicionado1$Cmd"))
        Assert.Equal("on.png", b.ImageOf("Condicionado2$Cmd"))
        b.ClickImage("Condicionado1$Cmd")
        Try
            Assert.Equal("on.png", b.ImageOf("Condicionado1$Cmd"))
        Finally
            ' The second click posts from the page the first one returned and switches the unit
            ' back off.
            b.ClickImage("Condicionado1$Cmd")
        End Try
        Assert.Equal("off.png", b.ImageOf("Condicionado1$Cmd"))
    End Sub

    <Fact>
    Public Sub ClickingASetPointOpensItsEditDialog()
        Dim b = Browser.LoggedIn()
        b.Open("/Control/Consignas.aspx")
        Assert.Contains("Temperatura Dormitorio 22", b.Text())
        b.ClickImage("Consigna3$Cmd")
        Assert.Equal("/Dialog/EditConsigna.aspx?ct=1&id=0", b.Url.PathAndQuery)
    End Sub

    <Fact>
    Public Sub SensorsShowValuesWithUnitsAndFilterByControllerAndType()
        Dim b = Browser.LoggedIn()
        b.Open("/Control/ViewSensors.aspx")
        Assert.Contains("Temperatura Exterior 18,5 ºC", b.Text())
        Assert.Contains("Humedad Exterior 55 %", b.Text())
        Assert.Contains("Tension Red 230 V", b.Text())
        b.Choose("DrpTipos", "1")
        Assert.Contains("Temperatura Estudio", b.Text())
        Assert.DoesNotContain("Humedad Exterior", b.Text())
        b.Choose("DrpCentrales", "Planta baja")
        Assert.Contains("Temperatura Exterior", b.Text())
        Assert.DoesNotContain("Temperatura Estudio", b.Text())
        b.Choose("DrpTipos", "Todos")
        Assert.Contains("Puerta Entrada", b.Text())
        Assert.DoesNotContain("Tension Red", b.Text())
    End Sub

    <Fact>
    Public Sub ClickingAnAlarmOpensTheAlarmDialog()
        Dim b = Browser.LoggedIn()
        b.Open("/Control/Sensores.aspx")
        Assert.Contains("Inundacion", b.Text())
        Assert.Equal("on.png", b.ImageOf("Alarmas2$Cmd"))
        b.ClickImage("Alarmas2$Cmd")
        Assert.Equal("/Dialog/Alarma.aspx?ct=0&id=1", b.Url.PathAndQuery)
    End Sub

    <Fact>
    Public Sub ClickingASceneGivesItsCircuitsTheSceneValues()
        Dim b = Browser.LoggedIn()
        Dim names = {"Luz Salon", "Luz Cocina", "Persiana Salon", "Toldo Terraza", "Tira LED Salon"}
        ' Values are read one at a time through the circuits page before the scene runs, so the
        ' finally block can store each back by its index.
        Dim before = names.Select(Function(n) CircuitValue(b, n)).ToArray()
        Try
            b.Open("/Control/Escenas.aspx")
            Assert.Contains("Dormir", b.Text())
            b.ClickImage("Escena1$CmdSelect")
            ' The scene is checked through today's log file, which the server writes in its data
            ' folder.
            Assert.Contains("Escena Cine", Browser.TodayLog())
            b.Open("/Control/Circuitos.aspx")
            Assert.Equal("off.png", b.ImageOf("Circuito1$Cmd"))
            Assert.Equal("off.png", b.ImageOf("Circuito2$Cmd"))
            Assert.Contains("Persiana Salon 0%", b.Text())
            ' The awning is expected to keep the value read before the scene, so the scene leaves
            ' that circuit as it was.
            Assert.Contains("Toldo Terraza " & before(3) & "%", b.Text())
            Assert.Contains("Tira LED Salon Programa 5", b.Text())
        Finally
            For i = 0 To names.Length - 1
                SetCircuitValue(b, names(i), before(i))
            Next
        End Try
    End Sub

    <Fact>
    Public Sub ClickingACommandOrASpecialFunctionRunsIt()
        Dim b = Browser.LoggedIn()
        b.Open("/Control/Comandos.aspx")
        Assert.Contains("Reiniciar Router", b.Text())
        b.ClickImage("Escena3$CmdSelect")
        ' EndsWith after TrimEnd requires the command to be the last entry written to today's log,
        ' not merely present.
        Assert.EndsWith("Comando Reiniciar Router", Browser.TodayLog().TrimEnd())
        b.Open("/Control/UserFuncion.aspx")
        ' The second check also needs its entry last, so the function must be logged after the
        ' command.
        b.ClickImage("Escena2$CmdSelect")
        Assert.EndsWith("Funcion Modo Vacaciones", Browser.TodayLog().TrimEnd())
    End Sub
End Class
