' Shows a ClsCondicionado as an image button with a name label. Iniciar sets the image and name
' and keeps the central and index in view state. Update later swaps the image when Imagen has
' changed. A click raises Click with the stored central and index.
Imports ExControlLib
Imports System.Web.UI
Imports System.Web.UI.WebControls

Public Class Condicionado
    Inherits System.Web.UI.UserControl

    Public Event Click(ByVal Central As Byte, ByVal Index As Byte)


    Public Property Central() As Byte

        Set(ByVal value As Byte)

            VIEWSTATE("Central") = value

        End Set

        Get

            ' The default is 200 until Iniciar runs.
            If IsNothing(VIEWSTATE("Central")) Then
                Return 200
            Else
                Return VIEWSTATE("Central")
            End If

        End Get

    End Property


    Public Property Index() As Byte

        Set(ByVal value As Byte)

            VIEWSTATE("Index") = value

        End Set

        Get

            If IsNothing(VIEWSTATE("Index")) Then
                Return 200
            Else
                Return VIEWSTATE("Index")
            End If

        End Get

    End Property


    Public Sub Iniciar(ByVal se As ClsCondicionado)

        Cmd.ImageUrl = se.Imagen

        Central = se.CentralNumber
        Index = se.Index

        LblNombre.Text = se.Nombre

    End Sub


    Public Sub Update(ByVal se As ClsCondicionado)

        Dim Value As String = se.Imagen

        ' Up.Update is skipped when the picture is the same.
        If Cmd.ImageUrl <> Value Then

            Cmd.ImageUrl = Value

            Up.Update()

        End If

    End Sub

    Protected Sub Cmd_Click(sender As Object, e As ImageClickEventArgs) Handles Cmd.Click

        RaiseEvent Click(Central, Index)

    End Sub

End Class
