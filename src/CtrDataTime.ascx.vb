' Pairs a label and an image with a clickable button, raising Click with the control itself so the
' handler can read Index, Text and Image. Only Index is kept in this class's ViewState, reading
' 200 when unset; Text and Image pass straight through to Lbl and Img.
Imports System.Web.UI

Public Class CtrDataTime
    Inherits System.Web.UI.UserControl
    Public Event Click(ByVal Ctr As CtrDataTime)


    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
    Public Property Index As Byte
        Get
            If IsNothing(ViewState("Index")) Then Return 200
            Return ViewState("Index")
        End Get
        Set(value As Byte)
            ViewState("Index") = value
        End Set
    End Property
    Protected Sub Cmd_Click(sender As Object, e As ImageClickEventArgs) Handles Cmd.Click
        RaiseEvent Click(Me)
    End Sub
    Public Property Text As String
        Get
            Return Lbl.Text
        End Get
        Set(value As String)
            Lbl.Text = value
        End Set
    End Property

    Public Property Image As String
        Get
            Return Img.ImageUrl
        End Get
        Set(value As String)
            Img.ImageUrl = value
        End Set
    End Property

End Class
