' Lets a user pick a conditioned item of the first central and switch its Boolean Valor. Dropdown
' index 0 means False and index 1 means True. That mapping holds both when PreRender shows the
' stored value and when the save click sends it through EditCondicionado.
Imports ExControlLib

Public Class Example_condicionado
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Page.IsPostBack = False Then
            For I = 0 To Inst.Centrales(0).Condicionados.Count - 1
                Dim Circuito As ClsCondicionado = Inst.Centrales(0).Condicionados(I)

                DrpCircuitos.Items.Add(Circuito.Nombre)
                ' This is set again on each pass, so the first item ends up selected.
                DrpCircuitos.SelectedIndex = 0
            Next
        End If
    End Sub

    ''' <summary>
    ''' This handles this page's PreRender despite its name. It runs after the click, so the
    ''' dropdown shows the state read back from storage rather than the user's choice.
    ''' </summary>
    Private Sub Example_Circuitos_PreRender(sender As Object, e As EventArgs) Handles Me.PreRender
        If Inst.Centrales(0).Condicionados(DrpCircuitos.SelectedIndex).Valor Then
            DrpValor.SelectedIndex = 1
        Else
            DrpValor.SelectedIndex = 0
        End If
    End Sub

    Protected Sub CmdGuardar_Click(sender As Object, e As EventArgs) Handles CmdGuardar.Click
        ' Only index 1 maps to True. Any other index sends False.
        If DrpValor.SelectedIndex = 1 Then
            Inst.EditCondicionado(True, 0, CByte(DrpCircuitos.SelectedIndex))
        Else
            Inst.EditCondicionado(False, 0, CByte(DrpCircuitos.SelectedIndex))
        End If

    End Sub
End Class
