' Sets a dashboard link and an embedded view, choosing local addresses when the master page
' reports an internal connection and Inst.PublicIp otherwise.
Imports ExControlLib

Public Class Simple
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If DirectCast(Master, SiteMaster).ConexInterna Then
            HyperLink1.NavigateUrl = "http://192.168.1.34:1880/ui"
            ' The embed markup is raw HTML written through the literal control.
            Literal1.Text = "<embed src = ""http://localhost:8080""/  style=""width:100%; height:500px;"">"
        Else
            HyperLink1.NavigateUrl = "http://" & Inst.PublicIp & ":1880/ui"
            Literal1.Text = "<embed src = ""http://" & Inst.PublicIp & ":8080""/  style=""width:100%; height:500px;"">"
        End If
    End Sub

End Class
