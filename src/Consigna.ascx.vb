' Shows a ClsConsigna as a named image button with a separate value label, and raises Click with
' its Central and Index. Iniciar sets the picture, name and numbers once, and the numbers sit in
' ViewState so later postbacks still carry them. Update touches only the value label.
Imports ExControlLib
Imports System.Web.UI

Public Class Consigna
    Inherits System.Web.UI.UserControl
    Public Event Click(ByVal Central As Byte, ByVal Index As Byte)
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
    Public Sub Iniciar(se As ClsConsigna)
        Cmd.ImageUrl = se.Image
        Central = se.CentralNumber
        Index = se.Index
        LblNombre.Text = se.Nombre
    End Sub
    Public Sub Update(se As ClsConsigna)
        ' Refreshing UpValue only when the text changes means repeated Update calls with the same
        ' value do nothing.
        If LblValue.Text <> se.ValueText Then
            LblValue.Text = se.ValueText
            UpValue.Update()
        End If
    End Sub

    Protected Sub Cmd_Click(sender As Object, e As ImageClickEventArgs) Handles Cmd.Click
        RaiseEvent Click(Central, Index)
    End Sub
End Class
