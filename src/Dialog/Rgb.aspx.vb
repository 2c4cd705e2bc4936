' Lets a user choose one byte value for a single circuit, picked by the ct and id request values,
' and then returns to the page stored in Session("PageAnt"). On first load, Page_Load checks both
' values, keeps them in ViewState and shows the circuit's name and value text. On postback, each
' button handler passes a fixed byte to SetCircuit. SetCircuit reads the stored pair back, calls
' Inst.SetCircuit and redirects. Page_Load runs before the click handlers and sets Ret on every
' request, so each exit path has a target.
Imports ExControlLib
Public Class Rgb
    Inherits System.Web.UI.Page
    ''' <summary>
    ''' Return address, reread from the session on every request, postbacks included, because it is
    ''' not kept in ViewState.
    ''' </summary>
    Dim Ret As String

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Without a stored return page the request goes to the default control page, and Redirect
        ' ends the response there.
        If IsNothing(Session("PageAnt")) Then
            Response.Redirect("~/Control/Default.aspx")
        Else
            Ret = Session("PageAnt")
        End If
        If Not IsPostBack Then
            ' ct is read only from the query string, but id goes through Request, which also
            ' searches form fields, cookies and server variables.
            Dim c As String = Request.QueryString("ct")
            Dim i As String = Request("id")

            If IsNothing(c) Or IsNothing(i) Then
                Response.Redirect(Ret)
                Exit Sub
            End If
            ' Math.Round uses banker's rounding, the same as CByte below: "254.5" becomes 254 and
            ' passes, while "255.5" becomes 256 and is rejected. So any value that passes fits in
            ' a byte.
            If Not IsNumeric(c) OrElse Not IsNumeric(i) OrElse Math.Round(CDbl(c)) < 0 OrElse Math.Round(CDbl(c)) > 255 OrElse Math.Round(CDbl(i)) < 0 OrElse Math.Round(CDbl(i)) > 255 Then
                Response.Redirect(Ret)
                Exit Sub
            End If

            ' Stored in ViewState because ct and id are only read on first load; SetCircuit needs
            ' them on the later postback.
            ViewState("Central") = c
            ViewState("Index") = i

            ' The label is filled only when Inst.CircuitExit returns True for this pair; otherwise
            ' the user goes straight back to Ret.
            If Not Inst.CircuitExit(CByte(c), CByte(i)) Then
                Response.Redirect(Ret)
                Exit Sub
            Else
                With Inst.Centrales(CInt(c)).Circuitos(CInt(i))
                    ' Name and current value text are joined by two spaces.
                    LblNombre.Text = .Nombre & "  " & .ValueText
                End With

            End If

        End If
    End Sub
    ''' <summary>
    ''' Leaves without changing anything.
    ''' </summary>
    Protected Sub CmdCancelar_Click(sender As Object, e As EventArgs) Handles CmdCancelar.Click
        Response.Redirect(Ret)
    End Sub
    ''' <summary>
    ''' The ViewState strings are converted with CInt, then CByte. Inst.SetCircuit takes the value
    ''' first, then ct, then id. The redirect afterwards stops any further processing of this page.
    ''' </summary>
    Private Sub SetCircuit(ByVal val As Byte)
        Inst.SetCircuit(val, CByte(CInt(ViewState("Central"))), CByte(CInt(ViewState("Index"))))
        Response.Redirect(Ret)
    End Sub
    Protected Sub CmdRamdom_Click(sender As Object, e As EventArgs) Handles CmdRamdom.Click
        ' Sends the fixed value 199, not a random number picked here.
        SetCircuit(199)
    End Sub
    Protected Sub CmdOff_Click(sender As Object, e As EventArgs) Handles CmdOff.Click
        SetCircuit(0)
    End Sub

    ''' <summary>
    ''' Each numbered button, Cmd1 through Cmd30, sends its own number, so Cmd1 sends 1 and Cmd30
    ''' sends 30.
    ''' </summary>
    Private Sub Cmd1_Click(sender As Object, e As EventArgs) Handles Cmd1.Click
        SetCircuit(1)
    End Sub
    Private Sub Cmd2_Click(sender As Object, e As EventArgs) Handles Cmd2.Click
        SetCircuit(2)
    End Sub
    Private Sub Cmd3_Click(sender As Object, e As EventArgs) Handles Cmd3.Click
        SetCircuit(3)
    End Sub
    Private Sub Cmd4_Click(sender As Object, e As EventArgs) Handles Cmd4.Click
        SetCircuit(4)
    End Sub
    Private Sub Cmd5_Click(sender As Object, e As EventArgs) Handles Cmd5.Click
        SetCircuit(5)
    End Sub
    Private Sub Cmd6_Click(sender As Object, e As EventArgs) Handles Cmd6.Click
        SetCircuit(6)
    End Sub
    Private Sub Cmd7_Click(sender As Object, e As EventArgs) Handles Cmd7.Click
        SetCircuit(7)
    End Sub
    Private Sub Cmd8_Click(sender As Object, e As EventArgs) Handles Cmd8.Click
        SetCircuit(8)
    End Sub
    Private Sub Cmd9_Click(sender As Object, e As EventArgs) Handles Cmd9.Click
        SetCircuit(9)
    End Sub
    Private Sub Cmd10_Click(sender As Object, e As EventArgs) Handles Cmd10.Click
        SetCircuit(10)
    End Sub
    Private Sub Cmd11_Click(sender As Object, e As EventArgs) Handles Cmd11.Click
        SetCircuit(11)
    End Sub
    Private Sub Cmd12_Click(sender As Object, e As EventArgs) Handles Cmd12.Click
        SetCircuit(12)
    End Sub
    Private Sub Cmd13_Click(sender As Object, e As EventArgs) Handles Cmd13.Click
        SetCircuit(13)
    End Sub
    Private Sub Cmd14_Click(sender As Object, e As EventArgs) Handles Cmd14.Click
        SetCircuit(14)
    End Sub
    Private Sub Cmd15_Click(sender As Object, e As EventArgs) Handles Cmd15.Click
        SetCircuit(15)
    End Sub
    Private Sub Cmd16_Click(sender As Object, e As EventArgs) Handles Cmd16.Click
        SetCircuit(16)
    End Sub
    Private Sub Cmd17_Click(sender As Object, e As EventArgs) Handles Cmd17.Click
        SetCircuit(17)
    End Sub
    Private Sub Cmd18_Click(sender As Object, e As EventArgs) Handles Cmd18.Click
        SetCircuit(18)
    End Sub
    Private Sub Cmd19_Click(sender As Object, e As EventArgs) Handles Cmd19.Click
        SetCircuit(19)
    End Sub
    Private Sub Cmd20_Click(sender As Object, e As EventArgs) Handles Cmd20.Click
        SetCircuit(20)
    End Sub
    Private Sub Cmd21_Click(sender As Object, e As EventArgs) Handles Cmd21.Click
        SetCircuit(21)
    End Sub
    Private Sub Cmd22_Click(sender As Object, e As EventArgs) Handles Cmd22.Click
        SetCircuit(22)
    End Sub
    Private Sub Cmd23_Click(sender As Object, e As EventArgs) Handles Cmd23.Click
        SetCircuit(23)
    End Sub
    Private Sub Cmd24_Click(sender As Object, e As EventArgs) Handles Cmd24.Click
        SetCircuit(24)
    End Sub
    Private Sub Cmd25_Click(sender As Object, e As EventArgs) Handles Cmd25.Click
        SetCircuit(25)
    End Sub
    Private Sub Cmd26_Click(sender As Object, e As EventArgs) Handles Cmd26.Click
        SetCircuit(26)
    End Sub
    Private Sub Cmd27_Click(sender As Object, e As EventArgs) Handles Cmd27.Click
        SetCircuit(27)
    End Sub
    Private Sub Cmd28_Click(sender As Object, e As EventArgs) Handles Cmd28.Click
        SetCircuit(28)
    End Sub
    Private Sub Cmd29_Click(sender As Object, e As EventArgs) Handles Cmd29.Click
        SetCircuit(29)
    End Sub
    Private Sub Cmd30_Click(sender As Object, e As EventArgs) Handles Cmd30.Click
        SetCircuit(30)
    End Sub

End Class
