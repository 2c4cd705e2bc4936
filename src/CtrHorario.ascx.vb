' Shows one schedule entry: Iniciar copies an ExControlLib.Horario's image, name, value and time
' into the child controls and keeps its position in view state, and an image click raises Click
' with this control so the host can read Index.
Imports System.Web.UI
Public Class CtrHorario
    Inherits System.Web.UI.UserControl

    Public Event Click(control As CtrHorario)

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
    End Sub
    Public Property Index As Byte
        Get
            If IsNothing(ViewState("Index")) Then

                Return 250
            End If

            Return CByte(ViewState("Index"))
        End Get
        Set(ByVal value As Byte)
            ViewState("Index") = value
        End Set
    End Property

    Public Sub Iniciar(ctr As ExControlLib.Horario, Indice As Integer)
        Cmd.ImageUrl = ctr.ImgEstado
        ' CByte throws an OverflowException for any position outside 0 to 255.
        Index = CByte(Indice)
        LblNombre.Text = ctr.Device_Name
        LblValue.Text = ctr.ValorText
        LblHora.Text = CStr(ctr.TimeToString)

    End Sub

    Protected Sub Cmd_Click(sender As Object, e As ImageClickEventArgs) Handles Cmd.Click
        RaiseEvent Click(Me)
    End Sub
End Class
