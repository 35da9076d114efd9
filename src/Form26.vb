''' <summary>
''' Declares a public class whose empty body adds no fields, methods or event handlers.
''' </summary>
Public Class Form26

End Class
