''' <summary>
''' All layout lives in the designer part; the name list is the wata.Text resource.
''' </summary>
Public Class Form22

End Class
