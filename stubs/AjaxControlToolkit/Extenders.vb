' Stand-in for AjaxControlToolkit's SliderExtender and MaskedEditExtender: they keep the settings the markup gives
' and render nothing, so the extended text box stays a plain typeable text box.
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
