''' <summary>
''' Adds no members or event handlers to the Incubo class.
''' </summary>
Public Class Incubo

End Class
