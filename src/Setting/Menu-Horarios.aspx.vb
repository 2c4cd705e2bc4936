Imports ExControlLib
Public Class Menu_Horarios
    Inherits System.Web.UI.Page
    ''' <summary>
    ''' Master memory is cleared only on first load; the session check runs on every request,
    ''' redirecting when no ClsUser is stored or it lacks Horarios.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then

            DirectCast(Master, SiteMaster).DeleteMemory()
        End If
        If TypeOf Session("Usuario") Is ClsUser Then
            If Not DirectCast(Session("Usuario"), ClsUser).Horarios Then Response.Redirect("~/Control/Default.aspx")
        Else
            Response.Redirect("~/Default.aspx")
        End If
        MaintainScrollPositionOnPostBack = True
    End Sub

    ''' <summary>
    ''' Calls DeleteHorario once per index of Inst.Centrales, passed as a Byte; an empty list does
    ''' nothing, and an index above 255 makes CByte throw.
    ''' </summary>
    Public Sub CmdDeleteHorario(ctr As List) Handles LstDeleteHorario.Click
        Dim pageMaster As SiteMaster = DirectCast(Me.Master, SiteMaster)
        For i As Integer = 0 To Inst.Centrales.Count - 1
            pageMaster.DeleteHorario(CByte(i))
        Next
    End Sub

    ''' <summary>
    ''' Same loop, clearing special days per index.
    ''' </summary>
    Public Sub CmdDeleteSpecial(ctr As List) Handles LstDeleteEspecial.Click
        Dim pageMaster As SiteMaster = DirectCast(Me.Master, SiteMaster)
        For i As Integer = 0 To Inst.Centrales.Count - 1
            pageMaster.DeleteSpecialDay(CByte(i))
        Next
    End Sub

End Class
