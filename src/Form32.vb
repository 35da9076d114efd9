''' <summary>
''' Declares a public class that holds no members in this body, carrying neither data nor behavior.
''' </summary>
Public Class Form32

End Class
