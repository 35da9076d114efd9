''' <summary>
''' Renaming wata changes the resource key its name list loads from.
''' </summary>
Public Class Form28

End Class
