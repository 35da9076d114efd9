''' <summary>
''' Declares a public class with an empty body, defining no fields, methods or handlers.
''' </summary>
Public Class Form27

End Class
