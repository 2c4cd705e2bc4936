''' <summary>
''' On first load, runs the master page's DeleteMemory. Internal_Connection returns the master
''' page's ConexInterna result, and the master must be a SiteMaster.
''' </summary>
Public Class Camara1
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            CType(Master, SiteMaster).DeleteMemory()
        End If
    End Sub

    Public Function Internal_Connection() As Boolean
        Return CType(Master, SiteMaster).ConexInterna()
    End Function

End Class
