' Checkbox built from an image button and a label. Each click flips Checked, which swaps between
' two images and stores the state in ViewState. It then raises Click with the control itself, so
' the handler can read Checked, Central, Index and Index2. Central and Index read 200 when unset,
' while Index2 reads 0.
Imports System.Web.UI

Public Class CrtCheck
    Inherits System.Web.UI.UserControl
    Public Event Click(ByVal obj As CrtCheck)
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
    Public Property Central As Byte
        Get
            If IsNothing(ViewState("Central")) Then Return 200
            Return ViewState("Central")
        End Get
        Set(value As Byte)
            ViewState("Central") = value
        End Set
    End Property
    Public Property Index As Byte
        Get
            If IsNothing(ViewState("Index")) Then Return 200
            Return ViewState("Index")
        End Get
        Set(value As Byte)
            ViewState("Index") = value
        End Set
    End Property
    Public Property Index2 As Byte
        Get
            If IsNothing(ViewState("Index2")) Then Return 0
            Return ViewState("Index2")
        End Get
        Set(value As Byte)
            ViewState("Index2") = value
        End Set
    End Property
    Protected Sub Cmd_Click(sender As Object, e As ImageClickEventArgs) Handles Cmd.Click
        ' Toggling before RaiseEvent means handlers already see the new state.
        Checked = Not Checked
        RaiseEvent Click(Me)
    End Sub
    Public Property Text As String
        Get
            Return LblNombre.Text
        End Get
        Set(value As String)
            LblNombre.Text = value
        End Set
    End Property
    Public Property Checked As Boolean
        Get
            If IsNothing(ViewState("Checked")) Then Return False
            Return ViewState("Checked")
        End Get
        Set(value As Boolean)
            ' Assigning the current value returns early, so no image change or UpImg.Update()
            ' happens; setting False on a fresh control therefore leaves the image from the
            ' markup.
            If value = Checked Then Exit Property
            ViewState("Checked") = value
            If value Then
                Cmd.ImageUrl = "~/Img/CheckOn.png"
            Else
                Cmd.ImageUrl = "~/Img/checkoff.png"
            End If
            UpImg.Update()
        End Set
    End Property
End Class
