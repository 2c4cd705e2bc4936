' Edits one circuit's value inside a scene held in Session("EsceneData") as a SceneData. Iniciar
' shows the circuit for a chosen value and keeps the index and value in view state. Each click
' handler reads the session scene, checks the circuit with Inst.CircuitExit, changes Value and
' calls Update. Update writes Value into the scene's Values and redraws. Without a session scene,
' every handler redirects to Default.aspx.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports ExControlLib

Public Class Circuito_Value
    Inherits System.Web.UI.UserControl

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


    ''' <summary>
    ''' Holds the circuit's value for the scene; the getter returns 200 until something is set.
    ''' </summary>
    Public Property Value() As Byte

        Set(ByVal value As Byte)

            VIEWSTATE("Value") = value

        End Set

        Get

            If IsNothing(VIEWSTATE("Value")) Then
                Return 200
            Else
                Return VIEWSTATE("Value")
            End If

        End Get

    End Property


    Public Sub Iniciar(ByVal se As ClsCircuito, ByVal Val As Byte)

        ' The image and the text are chosen for the given value, not for the circuit's current
        ' state.
        Cmd.ImageUrl = se.ImgEstado(Val)

        Index = se.Index

        LblNombre.Text = se.Nombre

        Me.Value = Val
        LblValue.Text = se.ValueText(Val)

    End Sub


    Public Sub Update(ByVal se As ClsCircuito)

        If IsNothing(Session("EsceneData")) Then

            Response.Redirect("~/Default.aspx")

        Else

            Dim sd As SceneData = Session("EsceneData")

            ' If the check fails for the scene's central, nothing is stored or redrawn.
            If Inst.CircuitExit(sd.Central, Index) = False Then Exit Sub

            ' The scene's copy is written before redrawing, so every path that ends in Update also
            ' saves the change; se is used only for rendering.
            sd.Values(Index) = Value

            Dim Texto As String = se.ImgEstado(Me.Value)

            If Cmd.ImageUrl <> Texto Then

                Cmd.ImageUrl = Texto

                UpImg.Update()


            End If

            Texto = se.ValueText(Me.Value)

            If LblValue.Text <> Texto Then

                LblValue.Text = Texto

                UpValue.Update()

            End If

        End If

    End Sub


    Protected Sub CmdDel_Click(sender As Object, e As ImageClickEventArgs) Handles CmdDel.Click

        If IsNothing(Session("EsceneData")) Then

            Response.Redirect("~/Default.aspx")

        Else

            Dim sd As SceneData = Session("EsceneData")

            If Inst.CircuitExit(sd.Central, Index) = False Then Exit Sub

            Dim ci As ClsCircuito = Inst.Centrales(sd.Central).Circuitos(Index)

            ' Stores 250 as the value and lets Update save it to the scene and redraw.
            Value = 250

            Update(ci)

        End If

    End Sub

    Protected Sub Cmd_Click(sender As Object, e As ImageClickEventArgs) Handles Cmd.Click

        If IsNothing(Session("EsceneData")) Then

            Response.Redirect("~/Default.aspx")

        Else

            Dim sd As SceneData = Session("EsceneData")

            If Inst.CircuitExit(sd.Central, Index) = False Then Exit Sub

            Dim ci As ClsCircuito = Inst.Centrales(sd.Central).Circuitos(Index)

            If ci.IsDigital Then

                ' Digital circuits toggle: 0 becomes 1, and any other value, such as 250 after a
                ' delete, becomes 0.
                If Value = 0 Then
                    Value = 1
                Else
                    Value = 0
                End If

                Update(ci)

            Else

                ' A non-digital circuit is edited on a dialog page chosen by its type, which
                ' receives act=SceneVal and the index as id.
                Session("PageAnt") = Request.Url.ToString & "#Inicio"

                Select Case ci.Tipo

                    Case ClsCircuito.TiposCircuitos.Rele, ClsCircuito.TiposCircuitos.Arranque, ClsCircuito.TiposCircuitos.Regulador
                        Response.Redirect("~/DialogValue/DBarra.aspx?act=SceneVal&id=" & Index.ToString & "#Inicio")

                    Case ClsCircuito.TiposCircuitos.RGB
                        Response.Redirect("~/DialogValue/DRgb.aspx?act=SceneVal&id=" & Index.ToString & "#Inicio")

                    Case ClsCircuito.TiposCircuitos.Tercios, ClsCircuito.TiposCircuitos.ControlVetical, ClsCircuito.TiposCircuitos.ControlHorizontal
                        Response.Redirect("~/DialogValue/Dtercios.aspx?act=SceneVal&id=" & Index.ToString & "#Inicio")

                    ' Any type not listed above falls back to DNumeric.aspx.
                    Case Else
                        Response.Redirect("~/DialogValue/DNumeric.aspx?act=SceneVal&id=" & Index.ToString & "#Inicio")

                End Select

            End If

        End If

    End Sub

End Class
