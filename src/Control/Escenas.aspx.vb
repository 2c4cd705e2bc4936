' The page fills the scene controls already placed in PanSensors with the scenes of every central
' in Inst, in order, during Init, and removes any surplus controls. Each control's click is passed
' to the master page. At PreRender, the DrpCentrales selection decides which scene controls are
' shown.
Imports ExControlLib

Public Class Escenas
    Inherits System.Web.UI.Page

    Private Sub Escena_Click(CentralNumber As Byte, Index As Byte)
        CType(Me.Master, SiteMaster).Escena_Click(CentralNumber, Index)
    End Sub

    Private Sub Escenas_Init(sender As Object, e As EventArgs) Handles Me.Init
        Dim ListEscenas As New List(Of ClsEscena)
        For Each Central In Inst.Centrales
            For Each Escena In Central.Escenas
                ListEscenas.Add(Escena)
            Next
        Next

        Dim IdxInst As Integer
        Dim Lista As New List(Of Escena)
        For Each Control As Control In PanSensors.Controls
            If TypeOf (Control) Is Escena Then
                Dim UID As Escena = CType(Control, Escena)
                AddHandler UID.Click, AddressOf Escena_Click

                ' Surplus controls are collected first and removed afterwards, because removing
                ' them from PanSensors.Controls inside this For Each would change the collection
                ' while it is being enumerated.
                If IdxInst < ListEscenas.Count Then
                    UID.Iniciar(ListEscenas(IdxInst))
                    IdxInst += 1
                Else
                    Lista.Add(UID)
                End If
            End If
        Next
        For Each UID In Lista
            PanSensors.Controls.Remove(UID)
        Next
    End Sub

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            CType(Me.Master, SiteMaster).DeleteMemory()
            Me.DrpCentrales.Items.Add("Todos")
            For i = 0 To Inst.Centrales.Count - 1
                Me.DrpCentrales.Items.Add(Inst.Centrales(i).Nombre)
            Next
            If Me.DrpCentrales.Items.Count <= 2 Then
                Me.DrpCentrales.Visible = False
            End If
        End If

    End Sub

    Private Sub Escenas_PreRender(sender As Object, e As EventArgs) Handles Me.PreRender
        For Each Control As Control In PanSensors.Controls
            If TypeOf (Control) Is Escena Then
                Dim UID As Escena = CType(Control, Escena)

                If DrpCentrales.SelectedIndex < 1 Then
                    UID.Visible = True
                Else
                    If CByte(DrpCentrales.SelectedIndex - 1) = UID.Central Then
                        UID.Visible = True
                    Else
                        UID.Visible = False
                    End If
                End If
            End If
        Next
    End Sub
End Class
