' A compact scene button: the scene's name goes into the tooltip rather than into a label. Iniciar
' stores the scene's central and index in view state, and a click raises Click with the two values
' read back on the postback.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports ExControlLib

Public Class ComandoLt
    Inherits System.Web.UI.UserControl

    Public Event Click(ByVal CentralNumber As Byte, ByVal Index As Byte)


    Public Property Central() As Byte

        Set(ByVal value As Byte)

            VIEWSTATE("Central") = value

        End Set

        Get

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

            ' Gives 200 when no index has been stored, so a click before Iniciar runs reports 200.
            If IsNothing(VIEWSTATE("Index")) Then
                Return 200
            Else
                Return VIEWSTATE("Index")
            End If

        End Get

    End Property


    Public Sub Iniciar(ByVal se As ClsEscena)

        Cmd.ImageUrl = se.Image
        Cmd.ToolTip = se.Nombre

        Central = se.CentralNumber
        Index = se.Index

    End Sub

    Protected Sub Cmd_Click(sender As Object, e As ImageClickEventArgs) Handles Cmd.Click

        RaiseEvent Click(Central, Index)

    End Sub

End Class
