''' <summary>
''' Declares Form43 as a public class whose body adds no fields, methods or handlers.
''' </summary>
Public Class Form43

End Class
