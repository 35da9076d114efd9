''' <summary>
''' Declares the public class Form47, which adds no members or behavior here.
''' </summary>
Public Class Form47

End Class
