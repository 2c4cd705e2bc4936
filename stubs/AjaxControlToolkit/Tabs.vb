' Stand-in for AjaxControlToolkit's TabContainer and TabPanel: the container holds its TabPanel tags as child
' controls and shows every panel at once, each as a heading (HeaderText) followed by its ContentTemplate.
Namespace AjaxControlToolkit

    <ParseChildren(False), PersistChildren(True)>
    Public Class TabContainer
        Inherits WebControl

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property
    End Class

    <ParseChildren(True), PersistChildren(False)>
    Public Class TabPanel
        Inherits WebControl

        Public Property HeaderText As String

        <PersistenceMode(PersistenceMode.InnerProperty), TemplateInstance(TemplateInstance.Single)>
        Public Property ContentTemplate As ITemplate

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        Protected Overrides Sub CreateChildControls()
            Controls.Clear()
            If ContentTemplate IsNot Nothing Then ContentTemplate.InstantiateIn(Me)
        End Sub

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            EnsureChildControls()
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.RenderBeginTag(HtmlTextWriterTag.H3)
            writer.WriteEncodedText(HeaderText)
            writer.RenderEndTag()
            MyBase.RenderContents(writer)
        End Sub
    End Class

End Namespace
