' Shows one scene as an image button with a name label; Iniciar keeps the scene's central number
' and index in view state, so a click on a later postback can raise Click with both values without
' the scene object.
Imports System.Web.UI
Public Class Escena
    Inherits System.Web.UI.UserControl
    Public Event Click(CentralNumber As Byte, Index As Byte)

    Public Property Central As Byte
        Get
            ' Both properties return 200 until Iniciar has stored a value.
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
        CmdSelect.ImageUrl = se.Image
        Central = se.CentralNumber
        Index = se.Index
        LblNombre.Text = se.Nombre
    End Sub

    Private Sub CmdSelect_Click(sender As Object, e As ImageClickEventArgs) Handles CmdSelect.Click
        ' The values come from view state restored on this postback.
        RaiseEvent Click(Central, Index)
    End Sub

End Class
