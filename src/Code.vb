''' <summary>
''' Declares an empty class that adds no members or behavior.
''' </summary>
Public Class Code
End Class
