' Shows one circuit as an image button, with its picture and tooltip taken from a ClsCircuito,
' plus a value label. Iniciar fills the control and stores the circuit's central and index in view
' state, so they survive postbacks. Update later refreshes the image and the label only where they
' differ. A click raises Click with the stored pair.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports ExControlLib

Public Class CircuitoLt
    Inherits System.Web.UI.UserControl

    Public Event Click(ByVal Central As Byte, ByVal Index As Byte)


    ''' <summary>
    ''' Until Iniciar sets it, the getter returns 200.
    ''' </summary>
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

            If IsNothing(VIEWSTATE("Index")) Then
                Return 200
            Else
                Return VIEWSTATE("Index")
            End If

        End Get

    End Property


    Public Sub Iniciar(ByVal se As ClsCircuito)

        Cmd.ImageUrl = se.ImgEstado
        Cmd.ToolTip = se.Nombre

        Central = se.CentralNumber
        Index = se.Index

    End Sub


    Public Property ForeColor() As Drawing.Color

        Set(ByVal value As Drawing.Color)

            LblValue.ForeColor = value

        End Set

        Get

            Return LblValue.ForeColor

        End Get

    End Property


    Public Sub Update(ByVal se As ClsCircuito)

        Dim Value As String = se.ImgEstado

        ' Comparing first keeps UpImg.Update from running when the image is unchanged.
        If Cmd.ImageUrl <> Value Then

            Cmd.ImageUrl = Value

            UpImg.Update()

        End If

        Value = se.ValueText

        If LblValue.Text <> se.ValueText Then

            LblValue.Text = se.ValueText

            UpValue.Update()

        End If

    End Sub

    Protected Sub Cmd_Click(sender As Object, e As ImageClickEventArgs) Handles Cmd.Click

        ' Central and Index are read back from view state, so the event carries what Iniciar
        ' stored in an earlier request.
        RaiseEvent Click(Central, Index)

    End Sub

End Class
