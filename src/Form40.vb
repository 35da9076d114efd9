''' <summary>
''' Declares a public class whose body contains no fields, methods or handlers.
''' </summary>
Public Class Form40

End Class
