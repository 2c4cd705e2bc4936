' Shows live sensor readings in a pool of SensorView controls, filtered by central and by sensor
' type. Init binds sensors to views on every request, before the dropdowns are restored. Load
' fills the dropdowns only on the first request. PreRender applies the selected filters and
' refreshes each visible view from Inst.
Imports ExControlLib
Public Class Sensors
    Inherits System.Web.UI.Page
    Private Sub Sensors_Init(sender As Object, e As EventArgs) Handles Me.Init

        ' Sensors are flattened in central order, so the Nth view on the panel gets the Nth sensor
        ' overall.
        Dim Sensores As New List(Of ClsSensor)
        For Each c In Inst.Centrales
            For Each S In c.Sensores
                Sensores.Add(S)
            Next
        Next
        Dim sensor As Integer
        Dim Viewes As New List(Of SensorView)
        For Each con As Control In PanSensors.Controls
            If TypeOf con Is SensorView Then
                Dim v As SensorView = CType(con, SensorView)
                If sensor < Sensores.Count Then
                    v.Iniciar(Sensores(sensor))
                    sensor += 1
                Else
                    ' Surplus views are collected and removed after the loop, since removing from
                    ' PanSensors.Controls while enumerating it would break the iteration.
                    Viewes.Add(v)
                End If
            End If
        Next
        For Each v In Viewes
            PanSensors.Controls.Remove(v)
        Next
    End Sub


    Protected Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            Dim main As SiteMaster = Master
            main.DeleteMemory()
            DrpCentrales.Items.Add("Todos")
            For index As Integer = 0 To Inst.Centrales.Count - 1
                DrpCentrales.Items.Add(Inst.Centrales(index).Nombre)
            Next
            If DrpCentrales.Items.Count <= 2 Then
                DrpCentrales.Visible = False
            End If

            For Each tipo In Inst.Sensores_Disponibles
                Dim conver As Byte = CByte(tipo)
                Dim lis As New ListItem(tipo.ToString, conver.ToString)
                DrpTipos.Items.Add(lis)
            Next
        End If
    End Sub

    Private Sub Sensors_PreRender(sender As Object, e As EventArgs) Handles Me.PreRender
        For Each con As Control In PanSensors.Controls
            If TypeOf con Is SensorView Then
                Dim v As SensorView = CType(con, SensorView)
                If DrpCentrales.SelectedIndex < 1 Then
                    ComprobarTipo(v)
                Else
                    If CByte(DrpCentrales.SelectedIndex - 1) = v.Central Then
                        ComprobarTipo(v)
                    Else
                        v.Visible = False
                    End If
                End If
                If v.Visible Then
                    v.Update(Inst.Centrales(v.Central).Sensores(v.Index))
                End If
            End If
        Next
    End Sub

    Sub ComprobarTipo(con As SensorView)
        ' Index 0 shows every type; otherwise the sensor's Tipo must equal the byte stored as the
        ' item's value.
        If DrpTipos.SelectedIndex = 0 Then
            con.Visible = True
        ElseIf Inst.Centrales(con.Central).Sensores(con.Index).Tipo = CByte(DrpTipos.SelectedValue) Then
            con.Visible = True
        Else
            con.Visible = False
        End If
    End Sub

    Protected Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
    End Sub
End Class
