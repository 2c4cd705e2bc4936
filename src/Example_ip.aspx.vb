''' <summary>
''' Builds a label reporting the public IP from Inst, whether the master page judges the connection
''' internal, and the client's remote address.
''' </summary>
Public Class Example_Ip
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        LblTexto.Text = "Su ip publica es " & ExControlLib.Inst.PublicIp & "<br />"
        If DirectCast(Master, SiteMaster).ConexInterna() Then
            LblTexto.Text &= "Su conexion es interna"
        Else
            LblTexto.Text &= "Su conexion NO es interna"
        End If
        Dim ip As String = Context.Request.ServerVariables("REMOTE_ADDR")
        If ip.Length > 5 Then
            LblTexto.Text &= "<br />Su ip es " & ip
        End If

    End Sub

End Class
