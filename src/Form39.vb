''' <summary>
''' Adds no members to this public class; its body is empty.
''' </summary>
Public Class Form39

End Class
