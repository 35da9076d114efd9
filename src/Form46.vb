''' <summary>
''' Declares Form46 as a public class whose body adds no fields, methods or handlers.
''' </summary>
Public Class Form46

End Class
