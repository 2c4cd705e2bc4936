' Compact special-function button: Iniciar shows the ClsEscena's image with its name as the
' tooltip and keeps the central number and index in view state, which a later click sends out
' through Click.
Imports System.Web.UI
Imports ExControlLib
Public Class FunEspeLt
    Inherits System.Web.UI.UserControl

    Public Event Click(CentralNumber As Byte, Index As Byte)

    Public Property Central As Byte
        Get
            ' Returns 200 until Iniciar stores a value, and Index does the same.
            If IsNothing(ViewState("Central")) Then
                Return 200
            End If
            Return CByte(ViewState("Central"))
        End Get
        Set(ByVal value As Byte)
            ViewState("Central") = value
        End Set
    End Property

    Public Property Index As Byte
        Get
            If IsNothing(ViewState("Index")) Then
                Return 200
            End If
            Return CByte(ViewState("Index"))
        End Get
        Set(ByVal value As Byte)
            ViewState("Index") = value
        End Set
    End Property
    Public Sub Iniciar(se As ExControlLib.ClsEscena)
        Cmd.ImageUrl = se.Image
        Cmd.ToolTip = se.Nombre
        Central = se.CentralNumber
        Index = se.Index
    End Sub
    Protected Sub Cmd_Click(sender As Object, e As ImageClickEventArgs) Handles Cmd.Click
        ' The ClsEscena itself is not kept; only the stored pair is sent.
        RaiseEvent Click(Central, Index)
    End Sub
End Class
