''' <summary>
''' Adds no fields, methods or event handlers; the class body holds nothing.
''' </summary>
Public Class Form37

End Class
