''' <summary>
''' Points the help link at the JSON-RPC endpoint built from Kodi.ip and Kodi.Port.
''' </summary>
Public Class Ayuda
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        HypApi.NavigateUrl = "http://" & Kodi.ip & ":" & Kodi.Port & "/jsonrpc"
    End Sub

End Class
