' Displays one sensor's name, image and current reading. Iniciar sets the fixed parts and stores
' Central and Index in view state; Update is then called with fresh readings and changes the label
' only when its text differs.
Imports ExControlLib

Public Class SensorView
    Inherits System.Web.UI.UserControl

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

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
        Me.ImgTipo.ImageUrl = se.Imagen
        Me.Central = se.CentralNumber
        Me.Index = se.Index
        Me.LblNombre.Text = se.Nombre
    End Sub
    Public Sub Update(se As ClsSensor)
        ' For example, Valor 21.5 with Unidad "V" gives "21.5 V"; if the label already shows that
        ' text, the label write and Up.Update are skipped.
        Dim val As String = se.Valor.ToString & " " & se.Unidad
        If Me.LblValue.Text <> val Then
            Me.LblValue.Text = val
            Me.Up.Update()
        End If
    End Sub
End Class
