' Shows one CtrDataTime per entry of Inst.Centrales with its name and the date read through the
' master page, and resyncs that date when a control is clicked. Init gathers the CtrDataTime
' controls from Panel, gives each one that has a matching entry an image and a click handler, and
' removes the rest. On the first request only, it also sets each control's Index and text. Load
' sends users without Horarios permission back to the control page.
Imports System.Web.UI
Imports ExControlLib
Public Class Data_Time
    Inherits System.Web.UI.Page

    Dim Ctr As New List(Of CtrDataTime)
    Public Sub Ctr_Click(ct As CtrDataTime)
        Dim M As SiteMaster = Master
        ' The result of SincDataTime decides the text: on success the date is read again, and
        ' otherwise the control shows an error under the name.
        If M.SincDataTime(ct.Index) Then
            Me.Ctr(ct.Index).Text = Inst.Centrales(ct.Index).Nombre & "<br/>" & M.ReadDate(ct.Index)
        Else
            Me.Ctr(ct.Index).Text = Inst.Centrales(ct.Index).Nombre & "<br/>ERROR!!!"
        End If
    End Sub
    Private Sub Data_Time_Init(sender As Object, e As EventArgs) Handles Me.Init
        Dim n As Integer
        For Each c As Control In Me.Panel.Controls
            If TypeOf (c) Is CtrDataTime Then
                Dim dtCtr As CtrDataTime = CType(c, CtrDataTime)
                Me.Ctr.Add(dtCtr)
            End If
        Next
        n = 0
        For n = 0 To Inst.Centrales.Count - 1
            If n < Me.Ctr.Count Then
                Dim c As ClsCentral = Inst.Centrales(n)
                Me.Ctr(n).Image = c.Imagen
                AddHandler Ctr(n).Click, AddressOf Ctr_Click
            End If
        Next
        ' After the For loop, n equals Inst.Centrales.Count. For example, with 3 entries and 5
        ' controls, n is 3, so controls 3 and 4 are taken out of Panel.
        If n < Me.Ctr.Count Then
            For n = n To Me.Ctr.Count - 1
                Me.Panel.Controls.Remove(Me.Ctr(n))
            Next
        End If
        If Not Me.Page.IsPostBack Then
            For n = 0 To Math.Min(Inst.Centrales.Count, Me.Ctr.Count) - 1
                Me.Ctr(n).Index = n
                Dim M As SiteMaster = Master
                Me.Ctr(n).Text = Inst.Centrales(n).Nombre & "<br/>" & M.ReadDate(n)
            Next
        End If
    End Sub

    Private Sub Data_Time_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' AndAlso skips the CType when the session holds no ClsUser, so a missing user is also
        ' redirected.
        If Not (TypeOf (Session("Usuario")) Is ClsUser AndAlso CType(Session("Usuario"), ClsUser).Horarios) Then
            Response.Redirect("~/Control/Default.aspx")
        End If
    End Sub

End Class
