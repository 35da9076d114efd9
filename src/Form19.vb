''' <summary>
''' Declares public class Form19; its body here adds no fields, properties or methods.
''' </summary>
Public Class Form19

End Class
