' Shows a ClsCondicionado as an image button carrying its picture and tooltip, and reports clicks
' with its Central and Index. Iniciar must run first; it keeps the numbers in ViewState so they
' outlast postbacks until Cmd_Click raises them.
Imports ExControlLib
Imports System.Web.UI

Public Class CondicionadoLt
    Inherits System.Web.UI.UserControl
    Public Event Click(ByVal Central As Byte, ByVal Index As Byte)
    Public Property Central As Byte
        Get
            ' Returns 200 while nothing has been stored, as before Iniciar runs.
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
    Public Sub Iniciar(se As ClsCondicionado)
        Cmd.ImageUrl = se.Imagen
        Central = se.CentralNumber
        Index = se.Index
        Cmd.ToolTip = se.Nombre
    End Sub

    Public Sub Update(se As ClsCondicionado)
        Dim New_State As String = se.Imagen
        ' Comparing first means an unchanged picture triggers no Up.Update() call.
        If Cmd.ImageUrl <> New_State Then
            Cmd.ImageUrl = New_State
            Up.Update()
        End If
    End Sub


    Protected Sub Cmd_Click(sender As Object, e As ImageClickEventArgs) Handles Cmd.Click
        RaiseEvent Click(Central, Index)

    End Sub
End Class
