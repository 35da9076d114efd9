''' <summary>
''' Works as a color palette for another form: each picture box click writes one fixed color into
''' the ForeColor of Form1.wata, and Button1 closes the window. The handlers keep no state and do
''' not depend on each other, so picks can come in any order and the last click wins. Form1 is
''' reached through the Visual Basic default form instance, so the color lands on that instance
''' only, not on any other Form1 created with New.
''' </summary>
Public Class Form50
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Closing only removes this palette; the color already written to Form1.wata stays,
        ' because each pick is applied at once and nothing here sets it back.
        Me.Close()
    End Sub

    Private Sub PictureBox20_Click(sender As Object, e As EventArgs) Handles PictureBox20.Click
        ' Each handler assigns directly, with no confirmation step; for example, clicking
        ' PictureBox20 and then PictureBox1 leaves the text white.
        Form1.wata.ForeColor = Color.Red
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Form1.wata.ForeColor = Color.White
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox19_Click(sender As Object, e As EventArgs) Handles PictureBox19.Click
        Form1.wata.ForeColor = Color.DarkOrange
    End Sub

    Private Sub PictureBox18_Click(sender As Object, e As EventArgs) Handles PictureBox18.Click
        Form1.wata.ForeColor = Color.Yellow
    End Sub

    Private Sub PictureBox17_Click(sender As Object, e As EventArgs) Handles PictureBox17.Click
        Form1.wata.ForeColor = Color.Lime
    End Sub

    Private Sub PictureBox29_Click(sender As Object, e As EventArgs) Handles PictureBox29.Click
        Form1.wata.ForeColor = Color.Fuchsia
    End Sub

    ''' <summary>
    ''' PictureBox2's click reaches this method through its Handles clause, so that box gives pink.
    ''' </summary>
    Private Sub PictureBox2_Click_1(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Form1.wata.ForeColor = Color.Pink
    End Sub

    Private Sub PictureBox30_Click(sender As Object, e As EventArgs) Handles PictureBox30.Click
        Form1.wata.ForeColor = Color.Blue
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Form1.wata.ForeColor = Color.SpringGreen
    End Sub

    Private Sub PictureBox21_Click(sender As Object, e As EventArgs) Handles PictureBox21.Click
        Form1.wata.ForeColor = Color.Silver
    End Sub

    Private Sub PictureBox42_Click(sender As Object, e As EventArgs) Handles PictureBox42.Click
        Form1.wata.ForeColor = Color.Black
    End Sub

    Private Sub PictureBox23_Click(sender As Object, e As EventArgs) Handles PictureBox23.Click
        Form1.wata.ForeColor = Color.Cyan
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        Form1.wata.ForeColor = Color.MediumSpringGreen
    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        Form1.wata.ForeColor = Color.Teal
    End Sub

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        Form1.wata.ForeColor = Color.PaleTurquoise
    End Sub

    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        Form1.wata.ForeColor = Color.MidnightBlue
    End Sub

    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        ' Azure and the other pale shades change only the text color; nothing else on Form1 is
        ' touched.
        Form1.wata.ForeColor = Color.Azure
    End Sub

    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        Form1.wata.ForeColor = Color.DodgerBlue
    End Sub

    Private Sub PictureBox10_Click(sender As Object, e As EventArgs) Handles PictureBox10.Click
        Form1.wata.ForeColor = Color.MediumBlue
    End Sub

    Private Sub PictureBox11_Click(sender As Object, e As EventArgs) Handles PictureBox11.Click
        Form1.wata.ForeColor = Color.CornflowerBlue
    End Sub

    Private Sub PictureBox12_Click(sender As Object, e As EventArgs) Handles PictureBox12.Click
        Form1.wata.ForeColor = Color.PaleVioletRed
    End Sub

    Private Sub PictureBox13_Click(sender As Object, e As EventArgs) Handles PictureBox13.Click
        Form1.wata.ForeColor = Color.RoyalBlue
    End Sub

    Private Sub PictureBox14_Click(sender As Object, e As EventArgs) Handles PictureBox14.Click
        Form1.wata.ForeColor = Color.SkyBlue
    End Sub

    Private Sub PictureBox15_Click(sender As Object, e As EventArgs) Handles PictureBox15.Click
        ' To add a color, add a picture box in the designer and a handler like these with its own
        ' Handles clause; without that clause the click never reaches the code.
        Form1.wata.ForeColor = Color.LightSlateGray
    End Sub
End Class
