''' <summary>
''' Declares public class Form17; its body here adds no fields, properties or methods.
''' </summary>
Public Class Form17

End Class
