''' <summary>
''' Declares the public class Form49, which adds no members or behavior here.
''' </summary>
Public Class Form49

End Class
