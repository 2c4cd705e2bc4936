' Lets a user pick a circuit of the first central and view or set its byte value. The dropdown is
' filled once, on the first request. On postbacks its selected index is the position used both to
' read Valor in PreRender and to address the circuit in SetCircuit.
Imports ExControlLib

Public Class Example_Circuitos
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Page.IsPostBack = False Then
            For I = 0 To Inst.Centrales(0).Circuitos.Count - 1
                Dim Circuito As ClsCircuito = Inst.Centrales(0).Circuitos(I)

                DrpCircuitos.Items.Add(Circuito.Nombre)
                ' This is set again on each pass, so the first circuit ends up selected.
                DrpCircuitos.SelectedIndex = 0
            Next
        End If
    End Sub

    Private Sub Example_Circuitos_PreRender(sender As Object, e As EventArgs) Handles Me.PreRender
        ' PreRender runs after the click handler, so the text box shows the value read back after
        ' saving and replaces what was typed.
        Dim Cir As ClsCircuito = Inst.Centrales(0).Circuitos(DrpCircuitos.SelectedIndex)
        TxtValor.Text = Cir.Valor.ToString
    End Sub

    Protected Sub CmdGuardar_Click(sender As Object, e As EventArgs) Handles CmdGuardar.Click
        ' IsNumeric accepts decimals, which CByte rounds. Values outside 0 to 255, like
        ' non-numeric text, save nothing.
        If IsNumeric(TxtValor.Text) AndAlso Math.Round(CDbl(TxtValor.Text)) >= 0 AndAlso Math.Round(CDbl(TxtValor.Text)) <= 255 Then
            ' Example: 12.6 passes the check above, and CByte sends 13.
            Inst.SetCircuit(CByte(TxtValor.Text), 0, CByte(DrpCircuitos.SelectedIndex))
        Else

        End If
    End Sub
End Class
