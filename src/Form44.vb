''' <summary>
''' Declares Form44 as a public class whose body adds no fields, methods or handlers.
''' </summary>
Public Class Form44

End Class
