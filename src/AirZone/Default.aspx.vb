Imports ExControlLib

Public Class _Default6
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' An EstadoCuenta below zero means the account may not use this page. The two hyphenated
        ' titles go to the information page as the t1 and t2 query values.
        If Inst.EstadoCuenta < 0 Then
            Dim Titulo1 As String = "Su-cuenta-no-permite-AirZone."
            Dim Titulo2 As String = "Para-poder-usar-amplie-su-licencia."
            Response.Redirect("~/Setting/Informacion.aspx?t1=" & Titulo1 & "&t2=" & Titulo2)
        Else
            ' A page visit is allowed only when Session("Usuario") holds a ClsUser whose Circuitos
            ' flag is True. A user without that flag is sent to the control page, and having no
            ' user at all sends the visitor to the login root.
            If TypeOf Session("Usuario") Is ClsUser Then
                Dim Us = CType(Session("Usuario"), ClsUser)
                If Us.Circuitos = False Then
                    Response.Redirect("~/Control/Default.aspx")
                End If
            Else
                Response.Redirect("~/Default.aspx")
            End If
        End If
        ' Response.Redirect ends the response by default, so UpdateControles is reached only when
        ' none of the checks above redirected.
        UpdateControles()
    End Sub

    Public Sub UpdateControles()

        ' BitConverter splits Registros(0) into bytes: bytes(0) holds the mode and bytes(1) the
        ' fan speed. On a little-endian machine bytes(0) is the lowest-order byte, so a value of
        ' 261 (0x0105) gives mode 5 (Calor) and speed 1 (Baja).
        Dim bytes = BitConverter.GetBytes(InstAirZone.Registros(0))

        Dim Estado As String = ""
        Dim Velocidad As String = ""
        ' Modes 1, 2 and 4, and any unlisted value, leave Estado empty and ImgEstado's image as it
        ' was.
        Select Case bytes(0)
            Case 0
                Estado = "Stop"
                ImgEstado.ImageUrl = "~/Img/off.png"
            Case 1

            Case 2

            Case 3
                Estado = "Ventilacion"
                ImgEstado.ImageUrl = "~/Img/ventiladoron.png"
            Case 4

            Case 5
                Estado = "Calor"
                ImgEstado.ImageUrl = "~/Img/calefaccionon.png"
            Case 6
                Estado = "Seco"
                ImgEstado.ImageUrl = "~/Img/s_humedad.png"
            Case 9
                Estado = "Frio"
                ImgEstado.ImageUrl = "~/Img/acondicionadoon.png"
        End Select
        ' Baja, Media and Alta share one image and differ only in the label text. A value above 3
        ' leaves Velocidad empty.
        Select Case bytes(1)
            Case 0
                Velocidad = "Automatico"
                ImgVelocidad.ImageUrl = "~/Img/Auto.png"
            Case 1
                Velocidad = "Baja"
                ImgVelocidad.ImageUrl = "~/Img/button-gray.png"
            Case 2
                Velocidad = "Media"
                ImgVelocidad.ImageUrl = "~/Img/button-gray.png"
            Case 3
                Velocidad = "Alta"
                ImgVelocidad.ImageUrl = "~/Img/button-gray.png"
        End Select
        ' The label is compared first, so both estado update panels are refreshed only when the
        ' shown mode actually changes. An unknown mode clears the label.
        If LblEstado.Text <> Estado Then
            LblEstado.Text = Estado
            UpEstado.Update()
            UpEstado2.Update()
        End If
        If LblVelocidad.Text <> Velocidad Then
            LblVelocidad.Text = Velocidad
            UpVelocidad.Update()
            UpVelocidad2.Update()
        End If
    End Sub

End Class
