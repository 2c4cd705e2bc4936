' On a first request but not on postbacks, the page has its SiteMaster master run DeleteMemory.
Imports System.Web.UI

Partial Public Class _Default1
    Inherits Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            ' CType throws if the master page is not a SiteMaster.
            Dim myMaster As SiteMaster = CType(Me.Master, SiteMaster)
            myMaster.DeleteMemory()
        End If
    End Sub

End Class
