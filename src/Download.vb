''' <summary>
''' Declares an empty class with no fields, methods or handlers.
''' </summary>
Public Class Download
End Class
