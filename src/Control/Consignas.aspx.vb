' Shows one Consigna control for every consigna of every central, with a drop-down that filters
' them by central. Init binds the Consigna controls already placed in PanSensors to a flat
' consigna list and sends their clicks to the master page. Page_Load fills the drop-down on the
' first request only. PreRender then sets visibility from the selection and refreshes each visible
' control from the central data.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports ExControlLib

Public Class Consignas
    Inherits Page


    Private Sub Consigna_Clik(ByVal CentralNumber As Byte, ByVal Index As Byte)
        DirectCast(Master, SiteMaster).Consigna_Click(CentralNumber, Index)
    End Sub

    Private Sub Consignas_Init(sender As Object, e As EventArgs) Handles Me.Init
        Dim Arraynumber As Integer = 0

        'Agrupar todas las consignas
        Dim b As New List(Of ClsConsigna)
        ' Consignas are flattened in central order, so each control's position in PanSensors picks
        ' one consigna by list index.
        For Each Central As ClsCentral In ExControlLib.Inst.Centrales
            For Each Cons As ClsConsigna In Central.Consignas
                b.Add(Cons)
            Next
        Next

        Dim Panel As List(Of Consigna) = New List(Of Consigna)

        For Each c As Control In PanSensors.Controls
            If TypeOf c Is Consigna Then
                Dim s As Consigna = DirectCast(c, Consigna)
                AddHandler s.Click, AddressOf Consigna_Clik
                ' Extra controls are only collected here and removed after the loop, because
                ' removing them from PanSensors.Controls while enumerating it would break the For
                ' Each.
                If Arraynumber < b.Count Then
                    s.Iniciar(b(Arraynumber))
                    Arraynumber += 1
                Else
                    Panel.Add(s)
                End If
            End If
        Next
        For Each s As Consigna In Panel
            PanSensors.Controls.Remove(s)
        Next
    End Sub

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Filling only on the first request keeps postbacks from adding the names again.
        If IsPostBack Then Exit Sub
        DirectCast(Master, SiteMaster).DeleteMemory()

        DrpCentrales.Items.Add("Todos")
        For I = 0 To ExControlLib.Inst.Centrales.Count - 1 'Recorremos las centrales
            DrpCentrales.Items.Add(ExControlLib.Inst.Centrales(I).Nombre)
        Next

        ' Two or fewer items means at most one central, so the filter is hidden.
        If DrpCentrales.Items.Count <= 2 Then DrpCentrales.Visible = False
    End Sub


    Private Sub Consignas_PreRender(sender As Object, e As EventArgs) Handles Me.PreRender
        'Recorremos todas las consignas para mostrar o esconder las no deseadas
        For Each c As Control In PanSensors.Controls
            If TypeOf c Is Consigna Then
                Dim s As Consigna = DirectCast(c, Consigna)
                If DrpCentrales.SelectedIndex < 1 Then 'La opcion de Todos
                    s.Visible = True
                ElseIf CByte(DrpCentrales.SelectedIndex - 1) = s.Central Then 'Si la central seleccionada es la misma que la del Ucontrol
                    s.Visible = True
                Else
                    s.Visible = False
                End If

                ' Hidden controls skip the refresh.
                If s.Visible Then
                    s.Update(ExControlLib.Inst.Centrales(s.Central).Consignas(s.Index))
                End If
            End If
        Next
    End Sub
End Class
