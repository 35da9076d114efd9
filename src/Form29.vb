''' <summary>
''' Declares a public class whose body is empty, so it adds no members or behaviour.
''' </summary>
Public Class Form29

End Class
