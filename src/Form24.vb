''' <summary>
''' Form24 declares an empty class body, with no fields, methods or event handlers.
''' </summary>
Public Class Form24

End Class
