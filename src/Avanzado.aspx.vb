''' <summary>
''' Remote-control page whose buttons send play/pause, stop and fixed volume levels of 100, 50 and 0
''' through the Kodi module, ignoring the success flags those calls return.
''' </summary>
Public Class Avanzado
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Protected Sub CmdPlayPause_Click(sender As Object, e As EventArgs) Handles CmdPlayPause.Click
        Kodi.PlayPause()
    End Sub

    Protected Sub CmdStop_Click(sender As Object, e As EventArgs) Handles CmdStop.Click
        Kodi.Stop_Player()
    End Sub

    Protected Sub CmdVol100_Click(sender As Object, e As EventArgs) Handles CmdVol100.Click
        Kodi.SetVolumen(100)
    End Sub

    Protected Sub CmdVol50_Click(sender As Object, e As EventArgs) Handles CmdVol50.Click
        Kodi.SetVolumen(50)
    End Sub

    Protected Sub CmdVol0_Click(sender As Object, e As EventArgs) Handles CmdVol0.Click
        Kodi.SetVolumen(0)
    End Sub

    ''' <summary>
    ''' PreRender runs after the click handlers, so the label shows the volume read after any change
    ''' made in this postback.
    ''' </summary>
    Private Sub Avanzado_PreRender(sender As Object, e As EventArgs) Handles Me.PreRender
        LblVolumen.Text = Kodi.GetVolumen()

    End Sub
End Class
