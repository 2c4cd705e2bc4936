Imports System.Web.UI
Imports AjaxControlToolkit
Imports ExControlLib

Public Class DBarra
    Inherits System.Web.UI.Page
    ''' <summary>
    ''' Return URL read from Session("PageAnt") on every request; each way out of the page (back,
    ''' save, up, down) redirects to it.
    ''' </summary>
    Dim Ret As String
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If IsNothing(Session("PageAnt")) Then
            Response.Redirect("~/Control/Default.aspx")
        Else
            Ret = CStr(Session("PageAnt"))
        End If
        ' The query is read only on the first request, and act and id go into ViewState so that
        ' NewValue can still find them when a button causes a postback.
        If Not Page.IsPostBack Then
            Dim Act As String = Request.QueryString("act")
            Dim Index As String = Request("id")
            ViewState("act") = Act
            ViewState("Index") = Index
            ' If either act or id is missing, the page has no circuit to edit and returns to Ret.
            If IsNothing(Act) Or IsNothing(Index) Then
                Response.Redirect(Ret)
                Exit Sub
            End If
            If Act = "SceneVal" Then
                If IsNothing(Session("EsceneData")) Then
                    Response.Redirect("~/Default.aspx")
                    Exit Sub
                End If
                Dim ELocal As SceneData = CType(Session("EsceneData"), SceneData)
                If Not Inst.CircuitExit(ELocal.Central, CByte(Index)) Then
                    Response.Redirect("~/Setting/Default.aspx")
                    Exit Sub
                End If
                LblNombre.Text = Inst.Centrales(ELocal.Central).Circuitos(CInt(Index)).Nombre
                Dim val As Integer = ELocal.Values(CInt(Index))
                ' The box shows the stored value inverted. A stored 30 appears as 70, and any
                ' stored value outside 0..100 appears as 0.
                If val >= 0 And val < 101 Then
                    TxtValue.Text = CStr(100 - val)
                Else
                    TxtValue.Text = "0"
                End If
                Dim Ci As ClsCircuito = Inst.Centrales(ELocal.Central).Circuitos(CInt(Index))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes an already-inverted value into the session scene at the index kept in ViewState, then
    ''' returns to Ret. For an act other than SceneVal it only redirects.
    ''' </summary>
    Protected Sub NewValue(ByVal val As Integer)
        If IsNothing(ViewState("act")) Then
            Response.Redirect("~/Default.aspx")
            Exit Sub
        End If
        Dim Act As String = CStr(ViewState("act"))
        Dim index As Integer = CInt(ViewState("Index"))
        If Act = "SceneVal" Then
            If IsNothing(Session("EsceneData")) Then
                Response.Redirect("~/Default.aspx")
            Else
                Dim ELocal As SceneData = CType(Session("EsceneData"), SceneData)
                ELocal.Values(index) = CShort(val)
            End If
        End If
        Response.Redirect(Ret)
    End Sub

    Protected Sub CmdSave_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles CmdSave.Click
        ' Typed text from 0 to 100 is turned back into the stored form with 100 minus the text, so
        ' typing 70 stores 30. Text outside that range, or text that is not a number, leaves the
        ' user on the page.
        If IsNumeric(TxtValue.Text) AndAlso CDbl(TxtValue.Text) >= 0 AndAlso CDbl(TxtValue.Text) <= 100 Then
            Dim val As Byte = CByte(100 - CInt(TxtValue.Text))
            NewValue(val)
        End If
    End Sub

    Private Sub CmdBack_Click(sender As Object, e As ImageClickEventArgs) Handles CmdBack.Click
        Response.Redirect(Ret)
    End Sub

    ''' <summary>
    ''' Stores 100, which the next Page_Load shows in the box as 0.
    ''' </summary>
    Protected Sub CmdUp_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles CmdUp.Click
        NewValue(100)
    End Sub

    ''' <summary>
    ''' Stores 0, which the next Page_Load shows in the box as 100.
    ''' </summary>
    Protected Sub CmdDown_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles CmdDown.Click
        NewValue(0)
    End Sub
End Class
