''' <summary>
''' Declares an empty class that adds no members or behavior here.
''' </summary>
Public Class Difficilevb

End Class
