Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Public Class Dia_Especial
    Inherits System.Web.UI.Page

#Region "Private Members"
    ''' <summary>
    ''' Dates shown in the list. They are loaded from the master page on first load and carried
    ''' between postbacks in Session("DiasSpecial"). CmdConfirmar_Click keeps them in ascending
    ''' order.
    ''' </summary>
    Private DiasSpecial As List(Of Date)
    ''' <summary>
    ''' Which special-day set is being edited (1 or 2). It comes from the "Dia" query value on first
    ''' load and from ViewState("DayValue") on postbacks.
    ''' </summary>
    Private Dia As Byte
    ''' <summary>
    ''' Holds List0 to List23 by position, so PreRender can fill the 24 slots in a loop and each
    ''' slot's Index matches a position in DiasSpecial.
    ''' </summary>
    Private lst(23) As List
    Private Const Ret As String = "~/Default.aspx"

#End Region

#Region "Page Members"
    ''' <summary>
    ''' Stores the clicked slot's Index, which is its position in DiasSpecial, so Edit, Delete and
    ''' Confirm know which entry is meant.
    ''' </summary>
    Private Sub Control_Click(control As List) Handles List0.Click, List1.Click, List2.Click, List3.Click, _
        List4.Click, List5.Click, List6.Click, List7.Click, List8.Click, List9.Click, List10.Click, List11.Click, _
        List12.Click, List13.Click, List14.Click, List15.Click, List16.Click, List16.Click, List17.Click, _
        List18.Click, List19.Click, List20.Click, List21.Click, List22.Click, List23.Click
        ViewState("DaySelect") = control.Index
        MultViewBody.SetActiveView(ViewEditDelete)

    End Sub
    ''' <summary>
    ''' Loads the chosen date into the calendar. DaySelect is kept, so CmdConfirmar_Click later
    ''' removes this entry before inserting the new date.
    ''' </summary>
    Private Sub CmdEdit_Click(control As List) Handles ListEdit.Click
        If Not (IsNumeric(ViewState("DaySelect"))) Then
            MultViewBody.SetActiveView(View1)
        Else
            Calendar1.SelectedDate = DiasSpecial(CByte(ViewState("DaySelect")))
            MultViewBody.SetActiveView(ViewSelectDate)
        End If
    End Sub

    Private Sub CmdDelete_Click(control As List) Handles ListDelete.Click
        If Not (IsNumeric(ViewState("DaySelect"))) Then
            MultViewBody.SetActiveView(View1)
        Else
            DiasSpecial.RemoveAt(ViewState("DaySelect"))
            MultViewBody.SetActiveView(View1)
        End If

    End Sub


    ''' <summary>
    ''' Control fields are not kept between requests, so the slot array is rebuilt on every load
    ''' before any event handler uses it.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        lst(0) = List0
        lst(1) = List1
        lst(2) = List2
        lst(3) = List3
        lst(4) = List4
        lst(5) = List5
        lst(6) = List6
        lst(7) = List7
        lst(8) = List8
        lst(9) = List9
        lst(10) = List10
        lst(11) = List11
        lst(12) = List12
        lst(13) = List13
        lst(14) = List14
        lst(15) = List15

        lst(16) = List16
        lst(17) = List17
        lst(18) = List18
        lst(19) = List19
        lst(20) = List20
        lst(21) = List21
        lst(22) = List22
        lst(23) = List23


        If Not IsPostBack Then
            If TypeOf Session("Usuario") Is ExControlLib.ClsUser Then
                ' Users whose Horarios flag is false are sent away from this page.
                If Not IsPostBack AndAlso Not CType(Session("Usuario"), ExControlLib.ClsUser).Horarios Then
                    Response.Redirect("~/Control/Default.aspx")
                End If
            End If
            If IsNumeric(Request("Dia")) Then
                Dia = Request("Dia")
                Dim mst As SiteMaster = CType(Me.Master, SiteMaster)
                ' Only 1 and 2 are accepted; any other number redirects to Ret.
                If Dia = 1 Then
                    DiasSpecial = mst.ReadSpecialDay(0, 1)
                ElseIf Dia = 2 Then
                    DiasSpecial = mst.ReadSpecialDay(0, 2)
                Else
                    Response.Redirect(Ret)
                End If
                LblDia.Text = "Dia Especia" + Dia.ToString()
            Else
                Response.Redirect(Ret)
            End If
        Else
            ' Postback responses are cached only on the server and are neither stored nor kept in
            ' browser history.
            Response.Cache.SetCacheability(HttpCacheability.Server)
            Response.Cache.SetAllowResponseInBrowserHistory(False)
            Response.Cache.SetNoStore()
            If IsNumeric(ViewState("DayValue")) Then
                Dia = ViewState("DayValue")
                ' Without the session copy the list cannot be rebuilt, so the page returns to Ret.
                If Not IsNothing(Session("DiasSpecial")) Then
                    DiasSpecial = Session("DiasSpecial")
                Else
                    Response.Redirect(Ret)
                End If
            Else
                Response.Redirect(Ret)

            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs after the click handlers, so it shows the list as they left it. It then saves Dia and
    ''' the list for the next postback.
    ''' </summary>
    Private Sub Dia_Especial_PreRender(sender As Object, e As EventArgs) Handles Me.PreRender
        ' New stays enabled up to 22 entries. With 22 entries, one more can be added, giving 23,
        ' after which New is disabled.
        CmdNew.Enabled = If(DiasSpecial.Count <= 22, True, False)

        If (MultViewBody.GetActiveView() Is View1) Then
            MultiHead.SetActiveView(ViewBoton)
        Else
            MultiHead.SetActiveView(ViewTitle)
        End If
        ' With 3 dates, slots 0 to 2 show them with Index 0 to 2, and slots 3 to 23 are hidden.
        For i = 0 To 23
            If i < DiasSpecial.Count Then
                lst(i).Text = DiasSpecial.Item(i).ToShortDateString
                lst(i).ImageUrl = "~/Img/calendario.png"
                lst(i).Index = i
                lst(i).Visible = True
            Else
                lst(i).Visible = False
            End If
        Next


        ViewState("DayValue") = Dia

        Session("DiasSpecial") = DiasSpecial
    End Sub

    Protected Sub CmdCancelView1_Click(sender As Object, e As EventArgs) Handles CmdCancelView1.Click, CmdCancelar.Click, CmdCancel.Click
        MultViewBody.SetActiveView(View1)
    End Sub

    ''' <summary>
    ''' Returning to View1 clears DaySelect, so Cancel, Delete and Confirm all end any pending edit.
    ''' </summary>
    Private Sub MultViewBody_ActiveViewChanged(sender As Object, e As EventArgs) Handles MultViewBody.ActiveViewChanged
        If (MultViewBody.GetActiveView() Is View1) Then
            ViewState("DaySelect") = Nothing
        ElseIf MultViewBody.GetActiveView() Is ViewEditDelete Then
            ' ViewEditDelete needs a selected slot; without one the page falls back to View1.
            If Not (IsNumeric(ViewState("DaySelect"))) Then
                MultViewBody.SetActiveView(View1)
            End If
            LblTitle.Text = "Editar o eliminar?"
        ElseIf MultViewBody.GetActiveView() Is ViewSelectDate Then
        ElseIf MultViewBody.GetActiveView() Is ViewConfirmar Then
            LblTitle.Text = "Guardar Dia Especial?"
        End If
    End Sub

    Private Sub Calendar1_DayRender(sender As Object, e As DayRenderEventArgs) Handles Calendar1.DayRender
        ' Only dates from today up to one year ahead can be picked, and dates already in the list
        ' are blocked as well.
        If e.Day.Date < Date.Today OrElse e.Day.Date > Date.Today.AddYears(1) Then
            e.Day.IsSelectable = False
        End If
        If DiasSpecial.IndexOf(e.Day.Date) >= 0 Then
            e.Day.IsSelectable = False
        End If


    End Sub

    Protected Sub CmdDateOk_Click(sender As Object, e As EventArgs) Handles CmdDateOk.Click
        ' An unselected calendar reports DateTime.MinValue, so nothing advances until a current or
        ' future date is picked.
        If Calendar1.SelectedDate >= Date.Today Then

            LstConfirm.Text = Calendar1.SelectedDate.ToShortDateString
            LstConfirm.ImageUrl = "~/Img/calendario.png"
            MultViewBody.SetActiveView(ViewConfirmar)
        End If

    End Sub

    Protected Sub CmdNew_Click(sender As Object, e As ImageClickEventArgs) Handles CmdNew.Click
        ViewState("DaySelect") = Nothing
        MultViewBody.SetActiveView(ViewSelectDate)
    End Sub


    ''' <summary>
    ''' When editing, the old entry is removed first. The new date is then placed before the first
    ''' entry that is equal or later, which keeps the order ascending. For example, adding Apr 10 to
    ''' [Mar 1, May 1] inserts it at index 1.
    ''' </summary>
    Protected Sub CmdConfirmar_Click(sender As Object, e As EventArgs) Handles CmdConfirmar.Click
        If IsNumeric(ViewState("DaySelect")) Then
            DiasSpecial.RemoveAt(CByte(ViewState("DaySelect")))

        End If
        For i = 0 To DiasSpecial.Count - 1
            If Calendar1.SelectedDate <= CDate(DiasSpecial(i)) Then
                DiasSpecial.Insert(i, Calendar1.SelectedDate)
                MultViewBody.SetActiveView(View1)
                Exit Sub
            End If
        Next

        ' The date is later than every entry, or the list is empty, so it goes at the end.
        DiasSpecial.Add(Calendar1.SelectedDate)
        MultViewBody.SetActiveView(View1)

    End Sub

    Protected Sub CmdSave_Click(sender As Object, e As ImageClickEventArgs) Handles CmdSave.Click
        Dim test As SiteMaster = CType(Me.Master, SiteMaster)
        ' The same list and set number are written once for each index of Centrales. With 3
        ' entries, indices 0, 1 and 2 are written.
        For i = 0 To ExControlLib.Inst.Centrales.Count - 1

            test.WriteSpecialDay(i, DiasSpecial, Dia)
        Next

    End Sub


    ''' <summary>
    ''' The title shows the picked date only while it is today or later.
    ''' </summary>
    Private Sub Calendar1_SelectionChanged(sender As Object, e As EventArgs) Handles Calendar1.SelectionChanged
        If Calendar1.SelectedDate >= Date.Today Then
            LblTitle.Text = Calendar1.SelectedDate.ToShortDateString
        Else
            LblTitle.Text = ""
        End If
    End Sub
#End Region

End Class
