' Shows a ClsConsigna as an image button whose tooltip holds the name, with the value in LblValue,
' and raises Click with its Central and Index. Iniciar stores those numbers in ViewState, which
' reads 200 until it runs, so Cmd_Click on a later postback still sends them.
Imports ExControlLib
Imports System.Web.UI

Public Class ConsignaLt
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
        Cmd.ToolTip = se.Nombre
        Central = se.CentralNumber
        Index = se.Index
    End Sub
    Public Sub Update(se As ClsConsigna)
        ' Up.Update() runs only for a changed value text, so calls that repeat the same value do
        ' nothing.
        If LblValue.Text <> se.ValueText Then
            LblValue.Text = se.ValueText
            Up.Update()
        End If
    End Sub

    Protected Sub Cmd_Click(sender As Object, e As ImageClickEventArgs) Handles Cmd.Click
        RaiseEvent Click(Central, Index)
    End Sub
End Class
