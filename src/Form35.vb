''' <summary>
''' Declares a public class whose body here is empty of members, adding no data or actions.
''' </summary>
Public Class Form35

End Class
