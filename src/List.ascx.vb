' Wraps one clickable list entry made of an image button and a name label, plus three numeric keys
' kept in view state so they survive postbacks. A click on the image is re-raised as the control's
' own Click event, passing the control itself, so one handler shared by many entries can read
' Tipo, Central and Index to tell which was pressed.
Imports System.Web.UI

Public Class List
    Inherits System.Web.UI.UserControl

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Public Property Tipo As Byte
        Get
            If IsNothing(Me.ViewState("Tipo")) Then Return 0
            Return ViewState("Tipo")
        End Get
        Set(value As Byte)
            Me.ViewState("Tipo") = value


        End Set
    End Property
    Public Property Central As Byte
        Get
            ' With nothing stored yet, Central and Index read as 200 and Tipo reads as 0.
            If IsNothing(Me.ViewState("Central")) Then Return 200
            Return ViewState("Central")
        End Get
        Set(value As Byte)
            Me.ViewState("Central") = value
        End Set
    End Property

    Public Property Index As Byte
        Get
            If IsNothing(Me.ViewState("Index")) Then Return 200
            Return ViewState("Index")
        End Get
        Set(value As Byte)
            Me.ViewState("Index") = value
        End Set
    End Property

    Protected Sub Cmd_Click(sender As Object, e As ImageClickEventArgs) Handles Cmd.Click
        RaiseEvent Click(Me)
    End Sub

    Public Property Text As String
        Get
            Return Me.LblNombre.Text
        End Get
        Set(value As String)
            Me.LblNombre.Text = value
        End Set
    End Property

    Public Property ImageUrl As String
        Get
            Return Me.Cmd.ImageUrl
        End Get
        Set(value As String)
            Me.Cmd.ImageUrl = value
        End Set
    End Property

    Public Event Click(obj As List)
End Class
