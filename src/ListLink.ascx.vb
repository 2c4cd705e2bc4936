''' <summary>
''' Shows one navigation entry as a label, a hyperlink and an image, passing each property straight
''' through to its child control and keeping no state of its own.
''' </summary>
Public Class ListLink
    Inherits System.Web.UI.UserControl

    Public Property Text As String
        Get
            Return Me.LblNombre.Text
        End Get
        Set(value As String)
            Me.LblNombre.Text = value
        End Set
    End Property

    Public Property NavigateUrl As String
        Get
            Return Me.Link.NavigateUrl
        End Get
        Set(value As String)
            Me.Link.NavigateUrl = value
        End Set
    End Property

    Public Property ImageUrl As String
        Get
            Return Me.Image.ImageUrl
        End Get
        Set(value As String)
            Me.Image.ImageUrl = value
        End Set
    End Property
End Class
