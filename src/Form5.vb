''' <summary>
''' Declares the public class Form5, which adds no members or behavior here.
''' </summary>
Public Class Form5

End Class
