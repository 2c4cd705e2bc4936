Imports ExControlLib

Public Class Codicionados
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Forwards a control's click, with its central number and index, to the master page; the cast
    ''' throws if the master page is not a SiteMaster.
    ''' </summary>
    Private Sub Condicionado_Click(ByVal CentralNumber As Byte, ByVal Index As Byte)
        CType(Master, SiteMaster).Condicionado_Click(CentralNumber, Index)
    End Sub


    Private Sub Codicionados_Init(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Init
        ' Flattens every central's items into one list, in central order, so that list position N
        ' feeds the Nth Condicionado control in the panel.
        Dim ListadoCondicionados As New List(Of ExControlLib.ClsCondicionado)
        For Each c As ExControlLib.ClsCentral In ExControlLib.Inst.Centrales
            For Each s As ExControlLib.ClsCondicionado In c.Condicionados
                ListadoCondicionados.Add(s)
            Next
        Next
        ' Starts at zero and counts how many panel controls have been given an item.
        Dim Cont As Integer
        Dim ListToRemove As New List(Of Condicionado)
        ' Runs on every request, postbacks too, so handlers are reattached each time; outputs fill
        ' controls in panel order and leftover controls are dropped.
        For Each ctrl As System.Web.UI.Control In PanSensors.Controls
            If TypeOf ctrl Is Condicionado Then
                Dim s As Condicionado = CType(ctrl, Condicionado)
                AddHandler s.Click, AddressOf Condicionado_Click
                If Cont < ListadoCondicionados.Count Then
                    s.Iniciar(ListadoCondicionados(Cont))
                    Cont += 1
                Else
                    ListToRemove.Add(s)
                End If
            End If
        Next
        ' Removal waits until after the loop because changing PanSensors.Controls while
        ' enumerating it would throw.
        For Each i As Condicionado In ListToRemove
            PanSensors.Controls.Remove(i)
        Next
    End Sub

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            ' Runs only on the first request; the dropdown items added below persist across
            ' postbacks through view state.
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

    Private Sub Codicionados_PreRender(sender As Object, e As EventArgs) Handles Me.PreRender
        For Each ctrl As System.Web.UI.Control In PanSensors.Controls
            If TypeOf ctrl Is Condicionado Then
                Dim c As Condicionado = CType(ctrl, Condicionado)
                If DrpCentrales.SelectedIndex < 1 Then
                    c.Visible = True
                ElseIf CByte(DrpCentrales.SelectedIndex - 1) = c.Central Then
                    c.Visible = True
                Else
                    c.Visible = False
                End If
                ' Only visible controls are refreshed, each from the item found by its own Central
                ' and Index.
                If c.Visible Then c.Update(Inst.Centrales(c.Central).Condicionados(c.Index))
            End If
        Next
    End Sub
End Class
