' Builds the sensor-picker page for charting. During Init, while the view-state flag is unset, the
' SensorSelect controls already in PanSensors are filled in order with every sensor of every
' central, and any left over are removed. Load fills the central dropdown, and PreRender shows or
' hides each control by the chosen central and sensor type. The Next button stores the labels of
' up to 15 checked sensors in session and redirects to the chart page.
Imports System.Web.UI
Imports ExControlLib

Public Class _Default2
    Inherits System.Web.UI.Page

    Private Sub Default_Init(sender As Object, e As EventArgs) Handles Me.Init
        If IsNothing(ViewState("sselect")) Then
            Dim ls As New List(Of ClsSensor)
            For Each c As ClsCentral In Inst.Centrales
                For Each s As ClsSensor In c.Sensores
                    ls.Add(s)
                Next
            Next
            ' Surplus controls are collected here and removed after the loop, because removing
            ' them while enumerating PanSensors.Controls would break the enumerator.
            Dim lr As New List(Of SensorSelect)
            Dim ct As Integer = 0
            For Each ctr As Control In PanSensors.Controls
                If TypeOf ctr Is SensorSelect Then
                    Dim sens As SensorSelect = CType(ctr, SensorSelect)
                    ' Sensors are matched to controls by position: with 3 sensors and 5 controls,
                    ' the first 3 are updated and the last 2 are removed.
                    If ct < ls.Count Then
                        sens.Update(ls(ct))
                        ct += 1
                    Else
                        lr.Add(sens)
                    End If
                End If
            Next
            For Each sens As SensorSelect In lr
                PanSensors.Controls.Remove(sens)
            Next
            ViewState("sselect") = True
        End If
    End Sub

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The empty-list check stops the entries being added twice on postback. With only one
        ' central the list stays empty and is hidden below.
        If DrpCentrales.Items.Count = 0 AndAlso Inst.Centrales.Count > 1 Then
            ' Index 0 is the "all" entry, so central n sits at index n+1. With 3 centrals, index 2
            ' selects central 1.
            DrpCentrales.Items.Add("Todos")
            For ct As Integer = 0 To Inst.Centrales.Count - 1
                DrpCentrales.Items.Add(Inst.Centrales(ct).Nombre)
            Next
        End If
        If DrpCentrales.Items.Count < 2 Then
            DrpCentrales.Visible = False
        End If
    End Sub

    Private Sub Default_PreRender(sender As Object, e As EventArgs) Handles Me.PreRender
        For Each ctr As Control In PanSensors.Controls
            If TypeOf ctr Is SensorSelect Then
                Dim sens As SensorSelect = CType(ctr, SensorSelect)
                If DrpCentrales.SelectedIndex < 1 Then
                    ComprobarTipo(sens)
                Else
                    If CByte(DrpCentrales.SelectedIndex - 1) = sens.Central Then
                        ComprobarTipo(sens)
                    Else
                        sens.Visible = False
                    End If
                End If
            End If
        Next
    End Sub

    Sub ComprobarTipo(ByVal con As SensorSelect)
        ' Type index 0 shows everything. Indexes 1–5 each match one sensor type, and any other
        ' index leaves visibility unchanged.
        If DrpTipos.SelectedIndex = 0 Then
            con.Visible = True
            Exit Sub
        End If
        ' Central and Index must address a valid sensor in Inst.Centrales.
        Dim ts As ClsSensor = Inst.Centrales(con.Central).Sensores(con.Index)
        Select Case DrpTipos.SelectedIndex
            Case 1
                If ts.Tipo = ClsSensor.Tipos.Boleano Then
                    con.Visible = True
                Else
                    con.Visible = False
                End If
            Case 2
                If ts.Tipo = ClsSensor.Tipos.Analogico Then
                    con.Visible = True
                Else
                    con.Visible = False
                End If
            Case 3
                If ts.Tipo = ClsSensor.Tipos.AnalogicoRango Then
                    con.Visible = True
                Else
                    con.Visible = False
                End If
            Case 4
                If ts.Tipo = ClsSensor.Tipos.AnalogicoRangoDouble Then
                    con.Visible = True
                Else
                    con.Visible = False
                End If
            Case 5
                If ts.Tipo = ClsSensor.Tipos.AnalogicoEnteros Then
                    con.Visible = True
                Else
                    con.Visible = False
                End If
        End Select
    End Sub

    Protected Sub CmdNext_Click(sender As Object, e As EventArgs) Handles CmdNext.Click
        Dim ls As New List(Of String)
        For Each ctr As Control In PanSensors.Controls
            If TypeOf ctr Is SensorSelect Then
                Dim sens As SensorSelect = CType(ctr, SensorSelect)
                If sens.Checked Then
                    Dim central As ClsCentral = Inst.Centrales(sens.Central)
                    ls.Add(central.Sensores(sens.Index).Nombre + " - " + central.Nombre)
                End If
            End If
        Next
        ' Only the first 15 checked sensors, in panel order, are kept.
        While ls.Count > 15
            ls.RemoveAt(ls.Count - 1)
        End While
        ' If nothing is checked, the page stays as it is with no redirect.
        If ls.Count > 0 Then
            Session("Grap") = ls
            Response.Redirect("FrmGrafico.aspx#Inicio")
        End If
    End Sub

End Class
