''' <summary>
''' Page or link properties. Label5 to Label8 are filled by the caller.
''' </summary>
Public Class Properties

End Class
