' Stand-in for AjaxControlToolkit's SliderExtender and MaskedEditExtender: they keep the settings the markup gives
' and render nothing of their own. The slider turns its target text box into a range input from Minimum to Maximum
' and shows the value in its bound box; the masked box stays a plain typeable text box.
Namespace AjaxControlToolkit

    Public Enum SliderOrientation
        Horizontal
        Vertical
    End Enum

    Public Class SliderExtender
        Inherits Control

        Public Property TargetControlID As String
        Public Property BoundControlID As String
        Public Property Minimum As Double = 0
        Public Property Maximum As Double = 100
        Public Property Steps As Integer
        Public Property Orientation As SliderOrientation = SliderOrientation.Horizontal

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Dim Target = TryCast(NamingContainer.FindControl(TargetControlID), TextBox)
            If Target Is Nothing Then Exit Sub
            ' Mono's TextBox writes neither type nor value for the range mode: they are written here.
            Target.TextMode = TextBoxMode.Range
            Target.Attributes("type") = "range"
            Target.Attributes("value") = Target.Text
            Target.Attributes("min") = Minimum.ToString(Globalization.CultureInfo.InvariantCulture)
            Target.Attributes("max") = Maximum.ToString(Globalization.CultureInfo.InvariantCulture)
            Dim Bound = If(String.IsNullOrEmpty(BoundControlID), Nothing, TryCast(NamingContainer.FindControl(BoundControlID), ITextControl))
            If Bound IsNot Nothing Then Bound.Text = Target.Text
        End Sub
    End Class

    Public Enum MaskedEditType
        None
        [Date]
        Number
        Time
        DateTime
    End Enum

    Public Class MaskedEditExtender
        Inherits Control

        Public Property TargetControlID As String
        Public Property Mask As String
        Public Property MaskType As MaskedEditType = MaskedEditType.None
    End Class

End Namespace
