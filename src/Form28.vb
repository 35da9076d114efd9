''' <summary>
''' Renaming wata changes the resource key its lesson text loads from.
''' </summary>
Public Class Form28

End Class
