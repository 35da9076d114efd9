''' <summary>
''' Declares the public class Form48, which adds no members or behavior here.
''' </summary>
Public Class Form48

End Class
