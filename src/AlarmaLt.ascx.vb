Imports System.Web.UI
Imports ExControlLib

Public Class AlarmaLt
    Inherits System.Web.UI.UserControl

    Public Event Click(ByVal Central As Byte, ByVal Index As Byte)

    ''' <summary>
    ''' Central and Index are read back from ViewState, so Click still carries them on postback. A
    ''' value of 200 means never assigned.
    ''' </summary>
    Public Property Central As Byte
        Get
            If IsNothing(ViewState("Central")) Then Return 200
            Return CType(ViewState("Central"), Byte)
        End Get
        Set(ByVal value As Byte)
            ViewState("Central") = value
        End Set
    End Property

    Public Property Index As Byte
        Get
            If IsNothing(ViewState("Index")) Then Return 200
            Return CType(ViewState("Index"), Byte)
        End Get
        Set(ByVal value As Byte)
            ViewState("Index") = value
        End Set
    End Property

    ''' <summary>
    ''' Must run before Click is useful. It copies the alarm's image, its name as tooltip, and its
    ''' Central and Index into ViewState.
    ''' </summary>
    Public Sub Iniciar(ByVal se As ClsAlarma)

        Cmd.ImageUrl = se.Imagen
        Central = se.CentralNumber
        Index = se.Index
        Cmd.ToolTip = se.Nombre

    End Sub

    ''' <summary>
    ''' Only the image can change here. A panel refresh is requested only when the URL differs, so
    ''' repeated calls with the same state request none.
    ''' </summary>
    Public Sub Update(ByVal se As ClsAlarma)

        Dim img As String = se.Imagen
        If Cmd.ImageUrl <> img Then
            Cmd.ImageUrl = img
            Up.Update()
        End If

    End Sub

    Protected Sub Cmd_Click(sender As Object, e As ImageClickEventArgs) Handles Cmd.Click
        ' Reports the stored pair, or 200 and 200 if Iniciar never ran.
        RaiseEvent Click(Central, Index)
    End Sub
End Class
