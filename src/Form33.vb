''' <summary>
''' Declares a public class whose empty body contributes no fields, events or methods here.
''' </summary>
Public Class Form33

End Class
