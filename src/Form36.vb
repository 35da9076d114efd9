''' <summary>
''' Adds no fields, methods or event handlers; the class body is empty.
''' </summary>
Public Class Form36

End Class
