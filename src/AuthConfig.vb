''' <summary>
''' Module whose RegisterOpenAuth routine is empty, so calling it registers nothing.
''' </summary>
Public Module AuthConfig
    Public Sub RegisterOpenAuth()
    End Sub
End Module
