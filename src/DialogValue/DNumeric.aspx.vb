Imports System.Web.UI
Imports ExControlLib

Public Class DNumeric
    Inherits System.Web.UI.Page
    ''' <summary>
    ''' Return URL read from Session("PageAnt") on every request and used by both the back and save
    ''' buttons.
    ''' </summary>
    Dim Ret As String

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If IsNothing(Session("PageAnt")) Then
            Response.Redirect("~/Control/Default.aspx")
        Else
            Ret = CStr(Session("PageAnt"))
        End If
        ' Only the first request reads act and id from the query; ViewState keeps id for
        ' CmdSave_Click on postback.
        If Not Page.IsPostBack Then
            Dim Act As String = Request.QueryString("act")
            Dim Index As String = Request("id")
            ViewState("act") = Act
            ViewState("Index") = Index
            If IsNothing(Act) Or IsNothing(Index) Then
                Response.Redirect(Ret)
                Exit Sub
            End If
            If Act = "SceneVal" Then
                If IsNothing(Session("EsceneData")) Then
                    Response.Redirect("~/Default.aspx")
                    Exit Sub
                End If
                Dim ELocal As SceneData = CType(Session("EsceneData"), SceneData)
                If Not Inst.CircuitExit(ELocal.Central, CByte(Index)) Then
                    Response.Redirect("~/Default.aspx")
                    Exit Sub
                End If
                Dim Ci As ClsCircuito = Inst.Centrales(ELocal.Central).Circuitos(CInt(Index))
                Dim val As Integer = ELocal.Values(CInt(Index))
                LblNombre.Text = Ci.Nombre
                ' ValueText turns the stored byte into display text for this circuit. When that
                ' text is empty, the text for 0 is shown instead.
                If Ci.ValueText(CByte(val)) = "" Then
                    TxtValor.Text = Ci.ValueText(0)
                Else
                    TxtValor.Text = Ci.ValueText(CByte(val))
                End If
                Dim s As ClsCircuito = Inst.Centrales(ELocal.Central).Circuitos(CInt(Index))
            End If
        End If
    End Sub

    Private Sub CmdBack_Click(sender As Object, e As ImageClickEventArgs) Handles CmdBack.Click
        Response.Redirect(Ret)
    End Sub

    ''' <summary>
    ''' Converts the typed text back into the one-byte stored form, with a range and scale chosen by
    ''' the circuit's type. Any rejected input puts Ci.ValueText back into the box and stays on the
    ''' page.
    ''' </summary>
    Private Sub CmdSave_Click(sender As Object, e As ImageClickEventArgs) Handles CmdSave.Click
        ' Reads the same session scene and ViewState index that Page_Load used on the first
        ' request.
        Dim ELocal As SceneData = CType(Session("EsceneData"), SceneData)
        Dim central As Integer = ELocal.Central
        Dim index As Integer = CInt(ViewState("Index"))
        Dim Ci As ClsCircuito = Inst.Centrales(central).Circuitos(index)
        Dim NewVal As String = TxtValor.Text
        ' Unit marks and spaces are removed and a dot becomes a comma, so "21.5 ºC" becomes
        ' "21,5". Parsing it as 21.5 then depends on a comma decimal separator in the current
        ' culture.
        NewVal = NewVal.Replace("ºC", "")
        NewVal = NewVal.Replace("%", "")
        NewVal = NewVal.Replace(" ", "")
        NewVal = NewVal.Replace(".", ",")
        If IsNumeric(NewVal) Then
            Dim Value As Double = Convert.ToDouble(NewVal)
            Dim val As Byte
            Select Case Ci.Tipo
                Case ClsCircuito.TiposCircuitos.Timer16B
                    ' Timer16B values from 0 to 220 are stored unchanged.
                    If Value >= 0 And Value <= 220 Then
                        val = CByte(Value)
                    Else
                        TxtValor.Text = Ci.ValueText
                        Exit Sub
                    End If
                Case ClsCircuito.TiposCircuitos.Temperatura
                    ' Temperature is stored in tenths of a degree above 15, with both bounds
                    ' exclusive. For example, 21.5 stores 215 - 150 = 65, and 32.0 stores 170.
                    If Value < 32.1 And Value > 14.90000000000001 Then
                        val = CByte(Math.Max(0.0, Value * 10 - 150))
                    Else
                        TxtValor.Text = Ci.ValueText
                        Exit Sub
                    End If
                Case ClsCircuito.TiposCircuitos.AlarmaNTCInv
                    ' Values must be entered as zero or negative and are stored as their size, so
                    ' -45 stores 45.
                    If Value <= 0 And Value >= -220 Then
                        Value *= -1
                        val = CByte(Value)
                    Else
                        TxtValor.Text = Ci.ValueText
                        Exit Sub
                    End If
                Case ClsCircuito.TiposCircuitos.AlarmaNumB100
                    ' AlarmaNumB100 and AlarmaNumB200 store the number unchanged, up to 100 and
                    ' 200.
                    If Value >= 0 And Value < 101 Then
                        val = CByte(Value)
                    Else
                        TxtValor.Text = Ci.ValueText
                        Exit Sub
                    End If
                Case ClsCircuito.TiposCircuitos.AlarmaNumB200
                    If Value >= 0 And Value < 201 Then
                        val = CByte(Value)
                    Else
                        TxtValor.Text = Ci.ValueText
                        Exit Sub
                    End If
                Case ClsCircuito.TiposCircuitos.AlarmaNumB2000
                    If Value >= 0 And Value < 2001 Then
                        ' Values are scaled down by ten to fit a byte, so 1250 stores 125.
                        ' AlarmaNumB20000 below scales by a hundred, so 20000 stores 200.
                        val = CByte(Value / 10)
                    Else
                        TxtValor.Text = Ci.ValueText
                        Exit Sub
                    End If
                Case ClsCircuito.TiposCircuitos.AlarmaNumB20000
                    If Value >= 0 And Value < 20001 Then
                        val = CByte(Value / 100)
                    Else
                        TxtValor.Text = Ci.ValueText
                        Exit Sub
                    End If
                Case Else
                    ' Every other circuit type accepts 0 to 240 without scaling.
                    If Value >= 0 And Value < 241 Then
                        val = CByte(Value)
                    Else
                        TxtValor.Text = Ci.ValueText
                        Exit Sub
                    End If
            End Select
            ' Only input that passed its type's check reaches this point; it is written into the
            ' scene and the page returns to Ret.
            ELocal.Values(index) = val
            Response.Redirect(Ret)
        Else
            ' Text that is not a number after cleanup just restores the displayed value.
            TxtValor.Text = Ci.ValueText
        End If
    End Sub
End Class
