''' <summary>
''' Adds no members or event handlers to the Normale class.
''' </summary>
Public Class Normale

End Class
