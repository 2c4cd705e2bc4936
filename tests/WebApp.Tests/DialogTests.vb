' The dialogs of ~/Dialog/, each opened by a click on its tile in a ~/Control/ list; what they send is read back
' from the library's event log.
Public Class DialogTests
    ''' <summary>
    ''' Circuit opens its dialogs from this list, and dialogs are expected to come back here after a
    ''' save or when they refuse to open.
    ''' </summary>
    Private Const Circuitos As String = "/Control/Circuitos.aspx"

    ' Opens a list and clicks the tile whose image button name ends with suffix: the master opens its dialog.
    Private Shared Sub Tile(b As Browser, page As String, suffix As String)
        ' The list is opened fresh so the clicked name is looked up in a list page rather than in
        ' whatever dialog the previous step left open.
        b.Open(page)
        b.ClickImage(suffix)
    End Sub

    ' Circuit n of the whole list (controller 0 holds 1..11, controller 1 holds 12..15).
    Private Shared Sub Circuit(b As Browser, n As Integer)
        ' For example, n = 8 clicks the image button whose name ends with Circuito8$Cmd.
        Tile(b, Circuitos, "Circuito" & n & "$Cmd")
    End Sub

    ' Posts the form with the given fields and a click on the image button.
    Private Shared Sub ClickImage(b As Browser, button As String, ParamArray pairs As String())
        ' The button's .x and .y pairs go last, after the field values; Post resolves every name
        ' against the page the browser currently holds, so b must already show the dialog.
        b.Post(pairs.Concat({button & ".x", "5", button & ".y", "5"}).ToArray())
    End Sub

    Private Shared Function Mark() As Integer
        ' When today's log file does not exist yet, TodayLog gives an empty string and the mark is
        ' 0.
        Return Browser.TodayLog().Length
    End Function

    Private Shared Function Since(m As Integer) As String
        ' Returns only what the server appended after the mark; the log must not move to a new day
        ' or shrink in between, or Substring throws.
        Return Browser.TodayLog().Substring(m)
    End Function

    <Fact>
    Public Sub NumericStoresATypedTemperatureScaledAndRefusesOutOfRangeOrText()
        Dim b = Browser.LoggedIn()
        Try
            Circuit(b, 8)
            Assert.Equal("/Dialog/Numeric.aspx", b.Url.AbsolutePath)
            Assert.Equal("21,5 ºC", b.ValueOf("TxtValor"))
            Dim m = Mark()
            ' 40 is refused: the dialog stays open and still shows the stored 21,5 ºC.
            ClickImage(b, "CmdSave", "TxtValor", "40")
            Assert.Equal("/Dialog/Numeric.aspx", b.Url.AbsolutePath)
            Assert.Equal("21,5 ºC", b.ValueOf("TxtValor"))
            ClickImage(b, "CmdSave", "TxtValor", "abc")
            Assert.Equal("/Dialog/Numeric.aspx", b.Url.AbsolutePath)
            ' An empty Since after both tries shows that neither the out-of-range value nor the
            ' text reached the controller.
            Assert.Equal("", Since(m))
            ' A dot decimal is accepted too, and the log records the scaled value the dialog
            ' sends, 75 for 22.5.
            ClickImage(b, "CmdSave", "TxtValor", "22.5")
            Assert.Equal(Circuitos, b.Url.AbsolutePath)
            Assert.Contains("Circuito Termostato Salon = 75", Since(m))
            Circuit(b, 8)
            ClickImage(b, "CmdSave", "TxtValor", "14.92")
            ' 14.92 is still accepted and is expected to be logged as 0.
            Assert.Contains("Circuito Termostato Salon = 0", Since(m))
        Finally
            Circuit(b, 8)
            ' The comma form restores the 21,5 ºC the dialog showed at the start.
            ClickImage(b, "CmdSave", "TxtValor", "21,5")
        End Try
    End Sub

    <Fact>
    Public Sub NumericScalesNegativeTemperaturesAndThousands()
        Dim b = Browser.LoggedIn()
        Dim m = Mark()
        Try
            Circuit(b, 9)
            ' Circuit 9 is Congelador, where -20 is expected to be logged as 20; circuit 15,
            ' Caudal Riego, shows 1200 with no unit and logs 1500 as 150.
            ClickImage(b, "CmdSave", "TxtValor", "-20")
            Circuit(b, 15)
            Assert.Equal("1200", b.ValueOf("TxtValor"))
            ClickImage(b, "CmdSave", "TxtValor", "1500")
            Assert.Contains("Circuito Congelador = 20", Since(m))
            Assert.Contains("Circuito Caudal Riego = 150", Since(m))
        Finally
            Circuit(b, 9)
            ' Both circuits go back to -18 and 1200, the values other tests read.
            ClickImage(b, "CmdSave", "TxtValor", "-18")
            Circuit(b, 15)
            ClickImage(b, "CmdSave", "TxtValor", "1200")
        End Try
    End Sub

    <Fact>
    Public Sub BarraGoesUpDownAndSavesTheSliderInverted()
        Dim b = Browser.LoggedIn()
        Dim m = Mark()
        Try
            Circuit(b, 4)
            Assert.Equal("/Dialog/Barra.aspx", b.Url.AbsolutePath)
            ' CmdUp posts no fields of its own, and Barra logs 100 for it.
            ClickImage(b, "CmdUp")
            Assert.Contains("Circuito Toldo Terraza = 100", Since(m))
            Circuit(b, 4)
            ' After going up, the slider field reads 0, the inverse of the 100 sent.
            Assert.Equal("0", b.ValueOf("TxtValue"))
            m = Mark()
            ClickImage(b, "CmdDown")
            Assert.Contains("Circuito Toldo Terraza = 0", Since(m))
            Circuit(b, 4)
            ClickImage(b, "CmdSave", "TxtValue", "70")
            ' The slider is inverted on save: 70 is logged as 30, and reopening shows 70 again.
            Assert.Contains("Circuito Toldo Terraza = 30", Since(m))
            Circuit(b, 4)
            Assert.Equal("70", b.ValueOf("TxtValue"))
        Finally
            Circuit(b, 4)
            ClickImage(b, "CmdDown")
        End Try
    End Sub

    <Fact>
    Public Sub PersianaMovesStopsAndSavesSliderOrTypedPosition()
        Dim b = Browser.LoggedIn()
        Try
            Circuit(b, 3)
            Assert.Equal("/Dialog/DPersiana.aspx", b.Url.AbsolutePath)
            ' TxtValue is the slider and TxtValor the typed position, 60 and 40 for the blind
            ' stored at 40.
            Assert.Equal("60", b.ValueOf("TxtValue"))
            Assert.Equal("40", b.ValueOf("TxtValor"))
            Dim m = Mark()
            ' CmdUp2, CmdSTOP2 and CmdDOWN2 are plain buttons, so Click posts each one's own name
            ' and text.
            b.Click("CmdUp2")
            Assert.Contains("Circuito Persiana Salon = 100", Since(m))
            m = Mark()
            b.Click("CmdSTOP2")
            Assert.Contains("Circuito Persiana Salon parado", Since(m))
            ' A stop is logged without a value, so no = appears after the mark.
            Assert.DoesNotContain("=", Since(m))
            b.Click("CmdDOWN2")
            Assert.Contains("Circuito Persiana Salon = 0", Since(m))
            Assert.Equal("/Dialog/DPersiana.aspx", b.Url.AbsolutePath)
            b.Click("CmdAtras")
            Assert.Equal(Circuitos, b.Url.AbsolutePath)
            Circuit(b, 3)
            ClickImage(b, "CmdSave", "TxtValue", "70")
            Assert.Contains("Circuito Persiana Salon = 30", Since(m))
            Circuit(b, 3)
            m = Mark()
            ' CmdGuardarDirecto saves TxtValor without inversion; both 100 and 300 are refused,
            ' leaving the dialog open and the log untouched.
            b.Post("TxtValor", "100", "CmdGuardarDirecto", "GUARDAR")
            Assert.Equal("/Dialog/DPersiana.aspx", b.Url.AbsolutePath)
            b.Post("TxtValor", "300", "CmdGuardarDirecto", "GUARDAR")
            Assert.Equal("/Dialog/DPersiana.aspx", b.Url.AbsolutePath)
            Assert.Equal("", Since(m))
            b.Post("TxtValor", "55", "CmdGuardarDirecto", "GUARDAR")
            ' 55 is accepted and logged unchanged, and the browser returns to the circuit list.
            Assert.Contains("Circuito Persiana Salon = 55", Since(m))
            Assert.Equal(Circuitos, b.Url.AbsolutePath)
        Finally
            Circuit(b, 3)
            b.Post("TxtValor", "40", "CmdGuardarDirecto", "GUARDAR")
        End Try
    End Sub

    <Fact>
    Public Sub RgbSendsProgrammeRandomAndOff()
        Dim b = Browser.LoggedIn()
        Dim m = Mark()
        Try
            Circuit(b, 5)
            Assert.Equal("/Dialog/Rgb.aspx", b.Url.AbsolutePath)
            ' Reopening the dialog after each button shows the circuit's current state in the page
            ' text.
            b.Click("Cmd5")
            Circuit(b, 5)
            Assert.Contains("Tira LED Salon Programa 5", b.Text())
            b.Click("CmdRamdom")
            Circuit(b, 5)
            Assert.Contains("Tira LED Salon Aleatorio", b.Text())
            ' Programme 5 is logged as 5, CmdRamdom (shown as Aleatorio) as 199 and CmdOff as 0.
            b.Click("CmdOff")
            Assert.Contains("Tira LED Salon = 5", Since(m))
            Assert.Contains("Tira LED Salon = 199", Since(m))
            Assert.Contains("Tira LED Salon = 0", Since(m))
        Finally
            Circuit(b, 5)
            b.Click("CmdOff")
        End Try
    End Sub

    <Fact>
    Public Sub TerciosOffersStagesByTypeAndSendsTheChosenOne()
        Dim b = Browser.LoggedIn()
        Dim m = Mark()
        Try
            Circuit(b, 7)
            Assert.Equal("/Dialog/tercios.aspx", b.Url.AbsolutePath)
            ' Circuit 7 offers stages only up to 2/2; the raw Html is searched because option
            ' texts are not field values.
            Assert.Contains("ACTIVAR 2/2", b.Html)
            Assert.DoesNotContain("ACTIVAR 3", b.Html)
            Circuit(b, 6)
            Assert.Equal("DESACTIVAR", b.Selected("DrpValor"))
            ' The option value ACTIVAR 2/3 on Calefaccion Suelo is logged as 2 and is selected
            ' again on reopening.
            ClickImage(b, "CmdSave", "DrpValor", "ACTIVAR 2/3")
            Assert.Contains("Circuito Calefaccion Suelo = 2", Since(m))
            Circuit(b, 6)
            Assert.Equal("ACTIVAR 2/3", b.Selected("DrpValor"))
        Finally
            Circuit(b, 6)
            ClickImage(b, "CmdSave", "DrpValor", "DESACTIVAR")
        End Try
    End Sub

    <Fact>
    Public Sub EditConsignaStoresOnlyValuesBetweenMinimoAndMaximo()
        Dim b = Browser.LoggedIn()
        Try
            Tile(b, "/Control/Consignas.aspx", "Consigna1$Cmd")
            Assert.Equal("/Dialog/EditConsigna.aspx", b.Url.AbsolutePath)
            Assert.Equal("21", b.ValueOf("TxtValor"))
            Dim m = Mark()
            ' 31, 14 and 40000 are all refused, so the dialog stays open.
            ClickImage(b, "CmdSave", "TxtValor", "31")
            ClickImage(b, "CmdSave", "TxtValor", "14")
            ClickImage(b, "CmdSave", "TxtValor", "40000")
            Assert.Equal("/Dialog/EditConsigna.aspx", b.Url.AbsolutePath)
            ClickImage(b, "CmdSave", "TxtValor", "abc")
            ' After the refusals, the field still shows the stored 21.
            Assert.Equal("21", b.ValueOf("TxtValor"))
            Assert.Equal("", Since(m))
            ClickImage(b, "CmdSave", "TxtValor", "30")
            ' A saved set point returns to the Consignas list, the page that opened it.
            Assert.Equal("/Control/Consignas.aspx", b.Url.AbsolutePath)
            Assert.Contains("Consigna Temperatura Salon = 30", Since(m))
        Finally
            Tile(b, "/Control/Consignas.aspx", "Consigna1$Cmd")
            ClickImage(b, "CmdSave", "TxtValor", "21")
        End Try
    End Sub

    <Fact>
    Public Sub AlarmaArmsAndDisarmsAndTheListShowsIt()
        Dim b = Browser.LoggedIn()
        Try
            Tile(b, "/Control/Sensores.aspx", "Alarmas1$Cmd")
            Assert.Equal("/Dialog/Alarma.aspx", b.Url.AbsolutePath)
            ' Alarm value 1 shows the tile off and 2 shows it on in the sensor list.
            Assert.Equal("1", b.Selected("DrpValor"))
            ClickImage(b, "CmdSave", "DrpValor", "2")
            Assert.Equal("/Control/Sensores.aspx", b.Url.AbsolutePath)
            Assert.Equal("on.png", b.ImageOf("Alarmas1$Cmd"))
            b.ClickImage("Alarmas1$Cmd")
            Assert.Equal("2", b.Selected("DrpValor"))
            ClickImage(b, "CmdSave", "DrpValor", "1")
            Assert.Equal("off.png", b.ImageOf("Alarmas1$Cmd"))
        Finally
            Tile(b, "/Control/Sensores.aspx", "Alarmas1$Cmd")
            ClickImage(b, "CmdSave", "DrpValor", "1")
        End Try
    End Sub

    <Fact>
    Public Sub BackReturnsToThePageThatOpenedTheDialog()
        Dim b = Browser.LoggedIn()
        Dim m = Mark()
        Circuit(b, 8)
        ' CmdBack posts new values but saves none of them; the empty Since confirms that nothing
        ' was sent.
        ClickImage(b, "CmdBack", "TxtValor", "22")
        Assert.Equal(Circuitos, b.Url.AbsolutePath)
        Tile(b, "/Control/Sensores.aspx", "Alarmas1$Cmd")
        ClickImage(b, "CmdBack", "DrpValor", "2")
        Assert.Equal("/Control/Sensores.aspx", b.Url.AbsolutePath)
        Assert.Equal("", Since(m))
    End Sub

    <Fact>
    Public Sub DialogsLeaveWithoutAnOpenerOrAnItemOfTheirKind()
        Dim b = Browser.LoggedIn()
        ' Opened directly with no opener page, the dialog sends the browser to
        ' /Control/Default.aspx.
        b.Open("/Dialog/Barra.aspx?ct=0&id=3")
        Assert.Equal("/Control/Default.aspx", b.Url.AbsolutePath)
        ' Opening a dialog from the list first gives an opener, so each bad link below is expected
        ' to return to the circuit list instead.
        Circuit(b, 4)
        ' Each link has a ct or id that is out of range or not a number, or points at an item of
        ' another kind.
        For Each url In {"/Dialog/Numeric.aspx?ct=0&id=99", "/Dialog/Numeric.aspx?ct=0&id=0", "/Dialog/tercios.aspx?ct=0&id=4",
                         "/Dialog/Alarma.aspx?ct=1&id=1", "/Dialog/EditConsigna.aspx?ct=x&id=0", "/Dialog/Alarma.aspx?ct=0&id=256",
                         "/Dialog/Barra.aspx?ct=0&id=300", "/Dialog/Rgb.aspx?ct=-1&id=4", "/Dialog/tercios.aspx?ct=0&id=999",
                         "/Dialog/EditConsigna.aspx?ct=0&id=256", "/Dialog/Numeric.aspx?ct=256&id=0", "/Dialog/DPersiana.aspx?ct=0&id=300"}
            b.Open(url)
            Assert.Equal(Circuitos, b.Url.AbsolutePath)
        Next
    End Sub
End Class
