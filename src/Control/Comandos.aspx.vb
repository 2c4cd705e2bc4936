Imports ExControlLib

Public Class Comandos
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Forwards a scene control's Click, carrying its central number and index, to the master page,
    ''' which carries out the command.
    ''' </summary>
    Private Sub Comando_Click(CentralNumber As Byte, Index As Byte)
        CType(Me.Master, SiteMaster).Comando_Click(CentralNumber, Index)
    End Sub

    ''' <summary>
    ''' Runs on every request, postbacks included, so Click handlers exist before postback events
    ''' fire. Scenes beyond the panel's Escena controls are never shown.
    ''' </summary>
    Private Sub Comandos_Init(sender As Object, e As EventArgs) Handles Me.Init
        ' Scenes from every central are flattened into one list, in central order and then command
        ' order, and given one by one to the Escena controls in the panel's order.
        Dim CurScena As Integer = 0
        Dim Scenas As New List(Of ExControlLib.ClsEscena)
        For Each Central As ClsCentral In Inst.Centrales
            For Each Comand As ClsEscena In Central.Comandos
                Scenas.Add(Comand)
            Next
        Next

        Dim Borrar As New List(Of Escena)

        For Each Control As System.Web.UI.Control In Me.PanSensors.Controls
            If TypeOf Control Is Escena Then
                Dim SceS As Escena = CType(Control, Escena)
                AddHandler SceS.Click, New Escena.ClickEventHandler(AddressOf Comando_Click)
                ' CurScena counts scenes already assigned; controls left over once it reaches
                ' Scenas.Count are queued in Borrar.
                If CurScena < Scenas.Count Then
                    SceS.Iniciar(Scenas(CurScena))
                    CurScena += 1
                Else
                    Borrar.Add(SceS)
                End If
            End If
        Next

        ' Removal happens after the loop because changing the Controls collection inside its own
        ' For Each would throw.
        For Each Scen As Escena In Borrar
            PanSensors.Controls.Remove(Scen)
        Next

    End Sub

    Protected Sub Page_Load(ByVal sender As Object,
                            ByVal e As EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            CType(Me.Master, SiteMaster).DeleteMemory()
            Me.DrpCentrales.Items.Add("Todos")
            For i As Integer = 0 To Inst.Centrales.Count - 1
                Me.DrpCentrales.Items.Add(Inst.Centrales(i).Nombre)
            Next
            ' With one central or none, the list holds at most two items, so filtering would
            ' change nothing and the list is hidden.
            If Me.DrpCentrales.Items.Count <= 2 Then
                Me.DrpCentrales.Visible = False
            End If
        End If
    End Sub

    Private Sub Comandos_PreRender(sender As Object, e As EventArgs) Handles Me.PreRender
        For Each Control As System.Web.UI.Control In Me.PanSensors.Controls
            If TypeOf Control Is Escena Then
                Dim SceS As Escena = CType(Control, Escena)
                If Me.DrpCentrales.SelectedIndex < 1 Then
                    SceS.Visible = True
                ElseIf CByte(Me.DrpCentrales.SelectedIndex - 1) = SceS.Central Then
                    SceS.Visible = True
                Else
                    SceS.Visible = False
                End If

            End If
        Next
    End Sub


End Class
