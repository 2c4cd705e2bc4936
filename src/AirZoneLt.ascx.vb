Imports ExControlLib
Public Class AirZoneLt
    Inherits System.Web.UI.UserControl

    ''' <summary>
    ''' The zone number is kept in ViewState across postbacks and defaults to zone 1 when unset.
    ''' Setting it links to the zone page with the number as Id.
    ''' </summary>
    Public Property Zona As Byte
        Get
            If IsNothing(ViewState("Zona")) Then Return 1
            Return CType(ViewState("Zona"), Byte)
        End Get
        Set(value As Byte)
            Link.NavigateUrl = "~/AirZone/Zona.aspx?Id=" & value.ToString
            ViewState("Zona") = value
        End Set
    End Property

    ''' <summary>
    ''' Passes straight through to the temperature label's colour.
    ''' </summary>
    Public Property ForeColor As System.Drawing.Color
        Get
            Return LblValue.ForeColor
        End Get
        Set(value As System.Drawing.Color)
            LblValue.ForeColor = value
        End Set
    End Property

    Public Sub Update()

        ' Reads entry Zona * 256 + 3 in tenths, so zone 2 with value 198 shows 19.8º. The panel is
        ' refreshed only if the text differs.
        Dim value As String = InstAirZone.Registros(Zona * 256 + 3) / 10 & "º"
        If value <> LblValue.Text Then
            LblValue.Text = value
            UpValue.Update()
        End If

        Dim EstadoA As String
        EstadoA = Convert.ToString(InstAirZone.Registros(Zona * 256), 2).PadLeft(16, "0")
        Dim tmp As String = "~/Img/off.png"
        ' The third binary digit from the right (value 4) decides on or off.
        If EstadoA.Chars(13) = "1" Then tmp = "~/Img/on.png"
        If tmp <> Img.ImageUrl Then
            Img.ImageUrl = tmp
            UpImg.Update()
        End If

    End Sub
End Class
