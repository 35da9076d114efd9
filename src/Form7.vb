''' <summary>
''' Declares this class with an empty body, adding no fields, methods or handlers.
''' </summary>
Public Class Form7

End Class
