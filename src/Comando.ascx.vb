' Shows a scene as an image button with its name in a label. Iniciar copies the image and name
' from a ClsEscena and keeps its central number and index in view state. A click raises Click with
' that stored pair, so the page can tell which scene was chosen after the postback.
Imports ExControlLib
Imports System.Web.UI
Imports System.Web.UI.WebControls

Public Class Comando
    Inherits System.Web.UI.UserControl

    Public Event Click(ByVal CentralNumber As Byte, ByVal Index As Byte)


    Public Property Central() As Byte

        Set(ByVal value As Byte)

            VIEWSTATE("Central") = value

        End Set

        Get

            ' Returns 200 until Iniciar has stored a central.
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


    Public Sub Iniciar(ByVal se As ClsEscena)

        CmdSelect.ImageUrl = se.Image

        Central = se.CentralNumber
        Index = se.Index

        LblNombre.Text = se.Nombre

    End Sub


    Private Sub CmdSelect_Click(sender As Object, e As ImageClickEventArgs) Handles CmdSelect.Click

        RaiseEvent Click(Central, Index)

    End Sub

End Class
