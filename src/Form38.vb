''' <summary>
''' Declares a public class whose body adds no fields, methods or handlers.
''' </summary>
Public Class Form38

End Class
