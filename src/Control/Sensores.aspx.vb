' Shows the alarms of all centrals in sensor controls inside PanSensors, with a dropdown that
' filters them by central. Init hands the alarms to the controls in order and sends their clicks
' to the master page. Load fills the dropdown on the first request only. PreRender then shows the
' chosen central's controls and refreshes them from the live alarm data.
Imports System.Web.UI
Imports ExControlLib
Imports System.Web.UI.DataVisualization.Charting
Public Class _Sensores
    Inherits System.Web.UI.Page
    Private Sub Alarma_Click(ByVal CentralNumber As Byte, ByVal Index As Byte)
        ' The click carries the central number and alarm index, and the master page handles it.
        CType(Me.Master, SiteMaster).Alarma_Click(CentralNumber, Index)
    End Sub

    Private Sub Alarmas1_Init(sender As Object, e As EventArgs) Handles Me.Init


        ' creamos las alarmas
        Dim Alarmas As New List(Of ClsAlarma)
        For Each C As ClsCentral In ExControlLib.Inst.Centrales
            For Each A As ClsAlarma In C.Alarmas
                Alarmas.Add(A)
            Next
        Next
        Dim ind As Integer
        ind = 0
        Dim PruebasSobrantes As New List(Of Alarmas)
        For Each ctrl As Control In PanSensors.Controls
            If TypeOf ctrl Is Alarmas Then
                Dim Control As Alarmas = ctrl
                AddHandler Control.Click, AddressOf Alarma_Click

                ' Controls beyond the alarm count are set aside and removed after the loop,
                ' because changing the collection inside For Each would throw. With 3 alarms and 5
                ' controls, the last 2 are removed.
                If ind < Alarmas.Count Then
                    Control.Iniciar(Alarmas.Item(ind))
                    ind = ind + 1
                Else
                    PruebasSobrantes.Add(Control)
                End If
            End If
        Next
        For Each p As Alarmas In PruebasSobrantes
            Me.PanSensors.Controls.Remove(p)
        Next


    End Sub
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not Page.IsPostBack Then
            CType(Me.Master, SiteMaster).DeleteMemory()
            DrpCentrales.Items.Add("Todos")
            For i = 0 To ExControlLib.Inst.Centrales.Count - 1
                DrpCentrales.Items.Add(ExControlLib.Inst.Centrales(i).Nombre)
            Next
            If DrpCentrales.Items.Count <= 2 Then
                DrpCentrales.Visible = False
            End If
        End If
    End Sub


    Private Sub Alarmas1_PreRender(sender As Object, e As EventArgs) Handles Me.PreRender
        For Each f As Control In PanSensors.Controls
            If TypeOf f Is Alarmas Then
                Dim C As Alarmas = f
                If DrpCentrales.SelectedIndex < 1 Then
                    C.Visible = True
                ElseIf CByte(DrpCentrales.SelectedIndex - 1) = C.Central Then
                    C.Visible = True
                Else
                    C.Visible = False
                End If
                If C.Visible = True Then
                    C.Update(Inst.Centrales(C.Central).Alarmas(C.Index))
                End If

            End If
        Next
    End Sub
End Class
