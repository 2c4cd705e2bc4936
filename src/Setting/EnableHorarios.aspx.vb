Imports System.Web.UI
Imports ExControlLib
Public Class EnableHorarios
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Counts how many checkboxes from Lst have been filled during the current PreRender. Every
    ''' checkbox from this position onward is removed from the panel.
    ''' </summary>
    Dim pos As Integer = 0
    Dim Lst As New List(Of CrtCheck)
    ''' <summary>
    ''' Holds one Boolean array per central, in Inst.Centrales order. Circuits use their own Index
    ''' as the slot, scenes use Index + 30, condicionados use Index + 40 and user functions use
    ''' Index + 50. For example, scene 3 uses slot 33.
    ''' </summary>
    Dim EnabledHor As New List(Of Boolean())

    ''' <summary>
    ''' Central picks the array and Index2 picks the slot. The change goes into the list that Init
    ''' loaded from Session, so it remains until CmdSave_Click writes it.
    ''' </summary>
    Private Sub Control_Click(ctr As CrtCheck)
        EnabledHor(ctr.Central)(ctr.Index2) = ctr.Checked
    End Sub
    Private Sub EnableHorarios_Init(sender As Object, e As EventArgs) Handles Me.Init

        ' The redirect happens only when the session holds a ClsUser whose Horarios flag is False.
        ' With no ClsUser in the session, the page continues.
        If TypeOf Session("Usuario") Is ClsUser Then
            If Not CType(Session("Usuario"), ClsUser).Horarios Then
                Response.Redirect("~/Control/Default.aspx")
            End If
        End If

        If Not IsPostBack Then
            Dim Maestra As SiteMaster = Me.Master
            DrpCentrales.Items.Add("Todos")
            For i As Integer = 0 To Inst.Centrales.Count - 1
                DrpCentrales.Items.Add(Inst.Centrales(i).Nombre)
                EnabledHor.Add(Maestra.ReadEnableHor(CByte(i)))
            Next

            ' Two items mean a single central, so there is nothing to choose and the list is
            ' hidden.
            If DrpCentrales.Items.Count <= 2 Then
                DrpCentrales.Visible = False
            End If
            Session("EnabledHor") = EnabledHor

        Else
            If Not IsNothing(Session("EnabledHor")) Then
                EnabledHor = Session("EnabledHor")
            Else
                ' Without the stored flags, the checkboxes would have nothing to read or write, so
                ' the user is sent back.
                Response.Redirect("~/Setting/Default.aspx")
            End If
        End If

        ' Handlers are attached on every request. Lst keeps the CrtCheck controls in panel order,
        ' and that order decides which item each one shows.
        For Each Ctr As Control In Pan.Controls
            If TypeOf Ctr Is CrtCheck Then
                With CType(Ctr, CrtCheck)
                    AddHandler .Click, AddressOf Control_Click
                    Lst.Add(Ctr)
                End With
            End If
        Next
    End Sub
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
    End Sub
    Private Sub EnableHorarios_PreRender(sender As Object, e As EventArgs) Handles Me.PreRender
        pos = 0
        If DrpCentrales.SelectedIndex = 0 Then
            For Each Central As ClsCentral In Inst.Centrales
                CargaCentral(Central)
            Next
        Else
            CargaCentral(Inst.Centrales(DrpCentrales.SelectedIndex - 1))
        End If

        ' Checkboxes left unfilled are taken out of the panel so they do not render.
        If pos < Lst.Count Then
            For i As Integer = pos To Lst.Count - 1
                Pan.Controls.Remove(Lst(i))
            Next

        End If
    End Sub
    Private Sub CargaCentral(Ctr As ClsCentral)
        ' Index 0 fills circuits, scenes, condicionados and special functions in that order.
        ' Indexes 1 to 4 each load one kind.
        Select Case DrpSistemas.SelectedIndex
            Case 0
                CargaCircuitos(Ctr)
                CargaEscena(Ctr)
                CargaCondicionado(Ctr)
                CargaFuncionEspecial(Ctr)
            Case 1
                CargaCircuitos(Ctr)
            Case 2
                CargaCondicionado(Ctr)
            Case 3
                CargaEscena(Ctr)
            Case 4
                CargaFuncionEspecial(Ctr)
        End Select

    End Sub

    Private Sub CargaCircuitos(ctr As ClsCentral)
        For Each Circuit As ClsCircuito In ctr.Circuitos
            ' When the panel runs out of checkboxes, the remaining items are skipped. For example,
            ' with 20 checkboxes and 25 circuits, only the first 20 circuits appear.
            If pos < Lst.Count Then
                With Lst(pos)
                    .Central = ctr.Index
                    .Checked = EnabledHor(ctr.Index)(Circuit.Index)
                    .Index = CByte(pos)
                    .Index2 = Circuit.Index
                    .Text = Circuit.Nombre
                End With
                pos += 1
            Else
                Exit Sub
            End If

        Next
    End Sub
    Private Sub CargaEscena(ctr As ClsCentral)
        For Each Escena As ClsEscena In ctr.Escenas
            If pos < Lst.Count Then
                With Lst(pos)
                    .Central = ctr.Index
                    ' The scene offset keeps scene slots apart from circuit slots in the same
                    ' array.
                    .Checked = EnabledHor(ctr.Index)(Escena.Index + 30)
                    .Index = CByte(pos)
                    .Index2 = CByte(Escena.Index + 30)
                    .Text = Escena.Nombre
                End With
                pos += 1
            Else
                Exit Sub
            End If

        Next
    End Sub
    Private Sub CargaCondicionado(ctr As ClsCentral)
        For Each Condicionado As ClsCondicionado In ctr.Condicionados
            If pos < Lst.Count Then
                With Lst(pos)
                    .Central = ctr.Index
                    .Checked = EnabledHor(ctr.Index)(Condicionado.Index + 40)
                    .Index = CByte(pos)
                    .Index2 = CByte(Condicionado.Index + 40)
                    .Text = Condicionado.Nombre
                End With
                pos += 1
            Else
                Exit Sub
            End If

        Next
    End Sub
    Private Sub CargaFuncionEspecial(ctr As ClsCentral)
        For Each Escena As ClsEscena In ctr.UserFuncions
            If pos < Lst.Count Then
                With Lst(pos)
                    .Central = ctr.Index
                    .Checked = EnabledHor(ctr.Index)(Escena.Index + 50)
                    .Index = CByte(pos)
                    .Index2 = CByte(Escena.Index + 50)
                    .Text = Escena.Nombre
                End With
                pos += 1
            Else
                Exit Sub
            End If

        Next
    End Sub

    Protected Sub CmdSave_Click(sender As Object, e As ImageClickEventArgs) Handles CmdSave.Click
        Dim Maestra As SiteMaster = Me.Master
        For i As Integer = 0 To Inst.Centrales.Count - 1
            ' Every central's array is written, not only the one selected in the list.
            Maestra.WriteEnableHor(CByte(i), EnabledHor(i))
        Next
    End Sub
End Class
