' Renders a sensor row with a check image that can be toggled. Update copies the name, image and
' keys from a ClsSensor and repaints the check; each click flips Checked in view state and
' repaints, so the image follows the stored value.
Imports System.Web.UI
Imports ExControlLib
Imports System.Web.UI.WebControls

Public Class SensorSelect
    Inherits System.Web.UI.UserControl
    ''' <summary>
    ''' These are plain fields, not view state, so they hold only what Update set during the current
    ''' request.
    ''' </summary>
    Public Central As Byte
    Public Index As Byte
    Private Chk As Boolean = False


    Public Sub Update(se As ClsSensor)

        ImgTipo.ImageUrl = se.Imagen
        LblNombre.Text = se.Nombre
        Central = se.CentralNumber
        Index = se.Index
        Me.PaintCheck()
    End Sub

    Public Sub PaintCheck()
        If Me.Checked Then
            Me.CmdCheck.ImageUrl = "~/Img/CheckOn.png"
        Else
            Me.CmdCheck.ImageUrl = "~/Img/checkoff.png"
        End If

    End Sub

    Public Property Checked As Boolean
        Get
            If IsNothing(Me.ViewState("Checked")) Then Return False
            Return ViewState("Checked")
        End Get
        Set(value As Boolean)
            Me.ViewState("Checked") = value


        End Set
    End Property

    Protected Sub CmdCheck_Click(sender As Object, e As ImageClickEventArgs) Handles CmdCheck.Click
        Me.Checked = Not Me.Checked
        Me.PaintCheck()
    End Sub
End Class
