''' <summary>
''' Form23 declares an empty class body, with no fields, methods or event handlers.
''' </summary>
Public Class Form23

End Class
