' Shows the circuits of every central in Inst as Circuito controls inside PanSensors, filtered by
' two dropdowns. During Init it flattens all circuits into one list, binds the Circuito controls
' to them in order, sends their clicks to the master page and removes controls left without a
' circuit. The first load fills the central dropdown. PreRender then sets each control's
' visibility from both dropdowns and refreshes the visible ones with current circuit data.
Imports System.Web.UI
Imports ExControlLib

Partial Public Class Circuitos
    Inherits System.Web.UI.Page

    Public Sub New()
        AddHandler Me.Load, AddressOf Page_Load
    End Sub

    Private Sub Circuito_Click(CentralNumber As Byte, Index As Byte)
        CType(Master, SiteMaster).Circuito_Click(CentralNumber, Index)
    End Sub

    ''' <summary>
    ''' Runs on postbacks too, so bindings and handlers are rebuilt each request; surplus controls
    ''' are only collected here and removed after the loop, since removing them while enumerating
    ''' PanSensors.Controls would alter that collection.
    ''' </summary>
    Private Sub Circuitos_Init(sender As Object, e As EventArgs) Handles Me.Init
        Dim Circuitos As New List(Of ClsCircuito)
        For Each c In Inst.Centrales
            For Each c2 In c.Circuitos
                Circuitos.Add(c2)
            Next
        Next

        Dim circon As New List(Of Circuito)
        Dim i As Integer
        For Each con As Control In PanSensors.Controls
            If TypeOf con Is Circuito Then
                With CType(con, Circuito)
                    AddHandler .Click, AddressOf Circuito_Click
                    ' With 5 circuits and 8 controls, the first 5 are initialised and the last 3
                    ' are removed.
                    If i < Circuitos.Count Then
                        .Iniciar(Circuitos(i))
                        i += 1
                    Else
                        circon.Add(CType(con, Circuito))
                    End If
                End With
            End If
        Next

        For Each c In circon
            PanSensors.Controls.Remove(c)
        Next
    End Sub

    Private Sub Page_Load(sender As Object, e As EventArgs)
        If Not Page.IsPostBack Then
            CType(Master, SiteMaster).DeleteMemory()
            DrpCentrales.Items.Add("Todos")
            For i As Integer = 0 To Inst.Centrales.Count - 1
                DrpCentrales.Items.Add(Inst.Centrales(i).Nombre)
            Next

            If DrpCentrales.Items.Count <= 2 Then
                DrpCentrales.Visible = False
            End If
        End If
    End Sub

    Sub ComprobarTipo(con As Circuito)
        With Inst.Centrales(con.Central).Circuitos(con.Index)
            If .Visible = True Then
                If DrpTipos.SelectedIndex = 0 Then
                    con.Visible = True
                ElseIf CType(.Tipo, Integer) = CType(DrpTipos.SelectedValue, Double) Then
                    con.Visible = True
                Else
                    con.Visible = False
                End If
            Else
                con.Visible = False
            End If
        End With
    End Sub

    Private Sub Circuitos_PreRender(sender As Object, e As EventArgs) Handles MyBase.PreRender
        For Each ctl As Control In PanSensors.Controls
            If TypeOf ctl Is Circuito Then
                Dim con As Circuito = CType(ctl, Circuito)
                With con
                    If DrpCentrales.SelectedIndex < 1 Then
                        ComprobarTipo(con)
                    Else
                        If DrpCentrales.SelectedIndex - 1 = con.Central Then
                            ComprobarTipo(con)
                        Else
                            con.Visible = False
                        End If
                    End If

                    ' Only visible controls are updated.
                    If con.Visible = True Then .Update(Inst.Centrales(con.Central).Circuitos(con.Index))
                End With
            End If
        Next
    End Sub
End Class
