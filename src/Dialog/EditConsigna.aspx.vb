' Edits the numeric value of one Consignas entry of a central. Page_Load requires a return address
' in Session("PageAnt"). On first load it validates the "ct" and "id" parameters, saves them in
' ViewState and shows the stored value. CmdSave_Click reads the ids back and checks the typed
' value against the item's Minimo and Maximo. It then hands the value to the master page's
' ChangeConsignaValue and returns.
Imports System.Web.UI
Imports ExControlLib

Public Class EditConsigna
    Inherits System.Web.UI.Page

    Dim Ret As String
    ''' <summary>
    ''' Filled only during the first load; CmdSave_Click reads the ids from ViewState instead of
    ''' these fields.
    ''' </summary>
    Dim Central, Index As Integer

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If IsNothing(Session("PageAnt")) Then
            Response.Redirect("~/Control/Default.aspx")
        Else
            Ret = CType(Session("PageAnt"), String)
        End If

        If Me.Page.IsPostBack = False Then 'First time
            Dim SCentral = Request.QueryString("ct")
            Dim SIndex = Request("id")
            If IsNothing(SCentral) Or IsNothing(SIndex) Then
                Response.Redirect(Ret)
                ' Exit Sub keeps the code below from running with missing or unparsed ids.
                Exit Sub
            Else
                Dim Num As Byte
                If Not Byte.TryParse(SCentral, Num) Or Not Byte.TryParse(SIndex, Num) Then
                    Response.Redirect(Ret)
                    Exit Sub
                End If
            End If
            Central = CType(SCentral, Integer)
            Index = CType(SIndex, Integer)
            Me.ViewState("Central") = Central
            Me.ViewState("Index") = Index
            If Inst.ConsignaExist(Central, Index) Then
                With Inst.Centrales(Central).Consignas(Index)
                    LblNombre.Text = .Nombre
                    ' An item with an empty ValueText is not edited here, so the user is sent
                    ' back.
                    If .ValueText = "" Then
                        Response.Redirect(Ret)
                        Exit Sub
                    End If
                    TxtValor.Text = .Valor.ToString
                End With
            Else
                Response.Redirect(Ret)
            End If
        End If
    End Sub

    Protected Sub CmdBack_Click(sender As Object, e As ImageClickEventArgs) Handles CmdBack.Click
        Response.Redirect(Ret)
    End Sub

    Protected Sub CmdSave_Click(sender As Object, e As ImageClickEventArgs) Handles CmdSave.Click
        Dim Central = CType(Me.ViewState("Central"), Integer)
        Dim Index As Integer = CType(Me.ViewState("Index"), Integer)
        Dim Item As ClsConsigna = Inst.Centrales(Central).Consignas(Index)

        If IsNumeric(TxtValor.Text) Then
            ' Narrowing to Short throws OverflowException for numbers outside its range.
            ' Such a value stays in the box and nothing is saved.
            Dim val As Short
            Try
                val = CType(TxtValor.Text, Integer)
            Catch ex As OverflowException
                Exit Sub
            End Try
            ' Both bounds are inclusive; a value outside them leaves the page as it is and saves
            ' nothing.
            If val >= Item.Minimo And val <= Item.Maximo Then
                CType(Master, SiteMaster).ChangeConsignaValue(Central, Index, val)
                Response.Redirect(Ret)
            End If
        Else
            ' Non-numeric input is replaced by the stored value.
            TxtValor.Text = Item.Valor.ToString
        End If
    End Sub
End Class
