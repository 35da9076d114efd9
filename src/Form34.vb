''' <summary>
''' Declares a public class with nothing inside, so this body adds no state and runs no code.
''' </summary>
Public Class Form34

End Class
