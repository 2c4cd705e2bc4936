''' <summary>
''' Logs in as the administrator and opens each AirZone page in turn, checking that every one ends
''' up, after redirects, on the settings information page showing the licence notice.
''' </summary>
Public Class AirZoneTests
    <Fact>
    Public Sub EveryAirZonePageSendsTheUserToTheLicenceMessage()
        Dim b = Browser.LoggedIn()
        For Each page In {"Default.aspx", "Zona.aspx?Id=1", "Edit-Modo.aspx?Id=1", "Edit-Setpoint.aspx?Id=1",
                          "Edit-Sleep.aspx?Id=1", "Edit-Velocidad.aspx?Id=1", "General.aspx"}
            b.Open("/AirZone/" & page)
            Assert.True(b.Url.AbsolutePath = "/Setting/Informacion.aspx", page & " -> " & b.Url.ToString)
            Assert.Contains("Su cuenta no permite AirZone.", b.Text())
            Assert.Contains("Para poder usar amplie su licencia.", b.Text())
        Next
    End Sub
End Class
