' Works like SensorView, but the name goes only into the image tooltip, and Central and Index read
' as 200 when unset. Update rebuilds the value text from Valor and Unidad and calls Up.Update only
' when that text differs from what is shown.
Imports ExControlLib

Public Class SensorViewLt
    Inherits System.Web.UI.UserControl

    Public Property Central As Byte
        Get
            If IsNothing(Me.ViewState("Central")) Then Return 200
            Return ViewState("Central")
        End Get
        Set(value As Byte)
            Me.ViewState("Central") = value


        End Set
    End Property

    Public Property Index As Byte
        Get
            If IsNothing(Me.ViewState("Index")) Then Return 200
            Return ViewState("Index")
        End Get
        Set(value As Byte)
            Me.ViewState("Index") = value
        End Set
    End Property

    Public Sub Iniciar(se As ClsSensor)
        Me.ImgTipo.ToolTip = se.Nombre
        Me.ImgTipo.ImageUrl = se.Imagen
        Me.Central = se.CentralNumber
        Me.Index = se.Index
    End Sub
    Public Sub Update(se As ClsSensor)
        Dim val As String = se.Valor.ToString & " " & se.Unidad
        If Me.LblValue.Text <> val Then
            Me.LblValue.Text = val
            Me.Up.Update()
        End If
    End Sub

End Class
