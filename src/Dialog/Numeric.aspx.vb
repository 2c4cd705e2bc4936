' Shows one circuit's value for editing and writes the edited value back as a byte. On first load
' the page reads the return page from the session and the central and circuit indices from the
' request. It keeps the indices in ViewState and fills in the circuit's name and current value
' text. Missing, unparsable or unknown indices, or an empty value text, send the user back. Save
' removes the unit symbols, scales the number by circuit type into one byte and calls SetCircuit.
' Input that is out of range or not numeric only restores the current text.
Imports System.Web.UI

Public Class Numeric
    Inherits System.Web.UI.Page
    ''' <summary>
    ''' Read from the session on every request, postbacks included, so that Back and Save can
    ''' redirect to it.
    ''' </summary>
    Private Ret As String
    Private Central As Integer
    Private Index As Integer

    Protected Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        If IsNothing(Session.Item("PageAnt")) Then
            Response.Redirect("~/Control/Default.aspx")
        Else
            Ret = CType(Session.Item("PageAnt"), String)
        End If
        If Not Page.IsPostBack Then
            Dim CentralS As String = Request.QueryString("ct")
            ' Unlike ct, id is read through Request.Item, which also looks in form, cookie and
            ' server values, not only the query string.
            Dim IndexS As String = Request.Item("id")

            If IsNothing(CentralS) Or IsNothing(IndexS) Then
                Response.Redirect(Ret)
                Exit Sub
            Else
                '------------------------
                Dim Num As Byte
                ' Both indices must parse as Byte (0 to 255), so the CByte calls below cannot
                ' overflow. Num is only a scratch target.
                If Not Byte.TryParse(CentralS, Num) Or Not Byte.TryParse(IndexS, Num) Then
                    Response.Redirect(Ret)
                    Exit Sub
                Else
                    '------------------------------------
                    Central = CInt(CentralS)
                    Index = CInt(IndexS)
                    ' The fields are not kept across postbacks, so CmdSave_Click reads the indices
                    ' back from ViewState.
                    ViewState.Add("Central", Central)
                    ViewState.Add("Index", Index)
                    If ExControlLib.Inst.CircuitExit(CByte(Central), CByte(Index)) Then
                        Dim cto As ExControlLib.ClsCircuito = ExControlLib.Inst.Centrales(Central).Circuitos(Index)
                        LblNombre.Text = cto.Nombre
                        ' A circuit with no value text has nothing to edit, so the page returns
                        ' instead of showing it.
                        If cto.ValueText = "" Then
                            Response.Redirect(Ret)
                            Exit Sub
                        End If
                        TxtValor.Text = cto.ValueText
                    Else
                        Response.Redirect(Ret)
                        Exit Sub
                    End If
                    '------------------------------------
                End If
                '------------------------
            End If
        End If
    End Sub

    Protected Sub CmdBack_Click(sender As Object, e As ImageClickEventArgs) Handles CmdBack.Click
        Response.Redirect(Ret)
    End Sub

    Protected Sub CmdSave_Click(sender As Object, e As ImageClickEventArgs) Handles CmdSave.Click
        ' These locals shadow the fields, which are only set on the first load.
        Dim Central As Integer = CInt(ViewState.Item("Central"))
        Dim Index As Integer = CInt(ViewState.Item("Index"))

        Dim cto As ExControlLib.ClsCircuito = ExControlLib.Inst.Centrales(Central).Circuitos(Index)
        Dim StrVal As String = TxtValor.Text
        ' Units and spaces are removed and the dot becomes a comma, so "21.5 ºC" becomes "21,5".
        ' This suits a culture whose decimal separator is a comma.
        StrVal = StrVal.Replace("ºC", "")
        StrVal = StrVal.Replace("%", "")
        StrVal = StrVal.Replace(" ", "")
        StrVal = StrVal.Replace(".", ",")
        If IsNumeric(StrVal) Then
            Dim val As Byte
            Dim valin As Double = Convert.ToDouble(StrVal)
            Select Case cto.Tipo
                Case ExControlLib.ClsCircuito.TiposCircuitos.TemperaturaNegativo
                    ' Negative temperatures are stored as their magnitude, so -18 is stored as 18.
                    If valin <= 0 And valin >= -220 Then
                        valin *= -1
                        val = CByte(valin)
                    Else
                        TxtValor.Text = cto.ValueText
                        Exit Sub
                    End If
                Case ExControlLib.ClsCircuito.TiposCircuitos.HumedadRelativa
                    If valin >= 0 And valin <= 220 Then
                        val = CByte(valin)
                    Else
                        TxtValor.Text = cto.ValueText
                        Exit Sub
                    End If
                Case ExControlLib.ClsCircuito.TiposCircuitos.TemperaturaAire
                    ' Stored in tenths above 15, so 21.5 becomes 215 - 150 = 65 and 32.0 becomes
                    ' 170. Math.Max keeps the result from going below 0.
                    If valin < 32.1 And valin > 14.90000000000001 Then
                        val = CByte(Math.Max(0.0, valin * 10 - 150))
                    Else
                        TxtValor.Text = cto.ValueText
                        Exit Sub
                    End If
                Case ExControlLib.ClsCircuito.TiposCircuitos.ByteNumber
                    If valin >= 0 And valin < 101 Then
                        val = CByte(valin)
                    Else
                        TxtValor.Text = cto.ValueText
                        Exit Sub
                    End If
                Case ExControlLib.ClsCircuito.TiposCircuitos.ByteNumber200
                    If valin >= 0 And valin < 201 Then
                        val = CByte(valin)
                    Else
                        TxtValor.Text = cto.ValueText
                        Exit Sub
                    End If
                Case ExControlLib.ClsCircuito.TiposCircuitos.ByteNumber2000
                    If valin >= 0 And valin < 2001 Then
                        ' Stored in tens, so 1250 becomes 125.
                        val = CByte(valin / 10)
                    Else
                        TxtValor.Text = cto.ValueText
                        Exit Sub
                    End If
                Case ExControlLib.ClsCircuito.TiposCircuitos.ByteNumber20000
                    If valin >= 0 And valin < 20001 Then
                        ' Stored in hundreds, so 12340 becomes 123.4, which CByte rounds to 123.
                        val = CByte(valin / 100)
                    Else
                        TxtValor.Text = cto.ValueText
                        Exit Sub
                    End If
                Case Else
                    ' Any other circuit type accepts 0 up to, but not including, 241.
                    If valin >= 0 And valin < 241 Then
                        val = CByte(valin)
                    Else
                        TxtValor.Text = cto.ValueText
                        Exit Sub
                    End If
            End Select
            ' The value is written only after a case has accepted it. Every rejecting branch exits
            ' before this line.
            ExControlLib.Inst.SetCircuit(val, CByte(Central), CByte(Index))
            Response.Redirect(Ret)
        Else
            ' Non-numeric text puts the current value back and stays on the page.
            TxtValor.Text = cto.ValueText
        End If
    End Sub
End Class
