''' <summary>
''' Adds no members or event handlers to the Info class.
''' </summary>
Public Class Info

End Class
