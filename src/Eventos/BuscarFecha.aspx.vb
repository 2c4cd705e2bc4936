' Shows the full log for a typed date in a label and ignores text that is not a date; the first
' load calls the master page's DeleteMemory.
Imports System.Web.UI

Public Class BuscarFecha

    Inherits Page

    Protected Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then DirectCast(Master, SiteMaster).DeleteMemory()
    End Sub

    Protected Sub CmdBuscar_Click(sender As Object, e As EventArgs) Handles CmdBuscar.Click
        If IsDate(TxtDate.Text) Then
            LblTxt.Text = FindEvents(CDate(TxtDate.Text))

        End If
    End Sub
End Class
