' Shows and sets the state of the first alarm of the first central held by the shared Inst object.
' A change in the state dropdown is sent through EditAlarma, and PreRender then reads the stored
' value back into the label on every request.
Imports ExControlLib

Public Class Example_Alarm
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Protected Sub DrpEstados_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DrpEstados.SelectedIndexChanged
        ' SelectedIndex is zero-based, so the first item sends 1, which is the value the PreRender
        ' shows as off.
        Inst.EditAlarma(DrpEstados.SelectedIndex + 1, 0, 0)
    End Sub

    Private Sub Example_Alarm_PreRender(sender As Object, e As EventArgs) Handles Me.PreRender
        ' Any value other than 1 or 2, including 0, shows the in-alarm text.
        Select Case Inst.Centrales(0).Alarmas(0).Valor
            Case 1
                LblText.Text = "Alarma Off"
            Case 2
                LblText.Text = "Alarma On"
            Case Else
                LblText.Text = "ZONA EN ALARMA"
        End Select

    End Sub
End Class
