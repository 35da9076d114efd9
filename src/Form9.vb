''' <summary>
''' Handles the base Load event with an empty handler, so loading runs nothing extra.
''' </summary>
Public Class Form9

    Private Sub Form9_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
