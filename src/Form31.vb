''' <summary>
''' Declares a public class with an empty body, so it adds no state or logic here.
''' </summary>
Public Class Form31

End Class
