' Fills the page's scene buttons and sends the user to the scene editor when one is clicked. Init
' places every central's scenes, in order, into the List controls already inside Panel, wires each
' control's click, and drops the controls left without a scene. Page_Load fills the central
' drop-down on the first load, and PreRender uses its selection to decide which buttons are shown.
Imports ExControlLib

Public Class Escenas1
    Inherits System.Web.UI.Page

    Private Sub Escenas1_Init(sender As Object, e As EventArgs) Handles Me.Init

        Dim _escenas As New List(Of ClsEscena)

        ' Scenes are collected central by central, so the Nth List in Panel gets the Nth scene
        ' overall.
        For Each central As ClsCentral In Inst.Centrales
            For Each escena As ClsEscena In central.Escenas
                _escenas.Add(escena)
            Next
        Next

        Dim cont As Integer

        Dim _listaRemover As New List(Of List)

        For Each ctr As Control In Panel.Controls
            If TypeOf ctr Is List Then
                Dim list As List = ctr

                ' The handler is attached on every request, including postbacks, so a click raised
                ' later in the page lifecycle reaches Escena_Click.
                AddHandler list.Click, AddressOf Escena_Click

                If cont < _escenas.Count Then
                    list.Text = _escenas(cont).Nombre

                    list.ImageUrl = _escenas(cont).Image
                    list.Central = _escenas(cont).CentralNumber
                    list.Index = _escenas(cont).Index

                    cont += 1
                Else
                    ' Removal waits for the loop below because changing Panel.Controls while
                    ' enumerating it would break the For Each.
                    _listaRemover.Add(list)
                End If

            End If

        Next

        'se eliminan todos las List que no tiene escenas asociadas
        For Each list As List In _listaRemover
            Panel.Controls.Remove(list)
        Next
    End Sub

    Private Sub Escenas1_PreRender(sender As Object, e As EventArgs) Handles Me.PreRender
        'Se hace que se muestren las list que pertenecen a la central seleccionada
        For Each ctr As Control In Panel.Controls
            If TypeOf ctr Is List Then
                Dim list As List = ctr

                If DrpCentrales.SelectedIndex < 1 Then
                    list.Visible = True
                ElseIf CByte(DrpCentrales.SelectedIndex - 1) = list.Central Then
                    list.Visible = True
                Else
                    list.Visible = False
                End If

            End If

        Next
    End Sub

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Page.IsPostBack = False Then

            ' Si es usuario normal que no posea escenas se redirecciona
            If TypeOf Session("Usuario") Is ClsUser And Page.IsPostBack = False Then
                If DirectCast(Session("Usuario"), ClsUser).Escenas = False Then
                    Response.Redirect("~/Control/Default.aspx")
                End If
            End If

            DirectCast(Master, SiteMaster).DeleteMemory()

            DrpCentrales.Items.Add("Todos")

            For i = 0 To Inst.Centrales.Count - 1
                DrpCentrales.Items.Add(Inst.Centrales(i).Nombre)

            Next

            If DrpCentrales.Items.Count < 3 Then
                DrpCentrales.Visible = False
            End If

        End If
    End Sub

    Private Sub Escena_Click(ByVal ctr As List)
        Response.Redirect("~/Setting/Scene.aspx?ctr=" & ctr.Central.ToString & "&ide=" & ctr.Index.ToString & "#Inicio")
    End Sub
End Class
