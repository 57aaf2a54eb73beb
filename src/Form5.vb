''' <summary>
''' On load, shows in PictureBox1 the image that Form1's PictureBox6 holds at that moment.
''' </summary>
Public Class Form5

    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PictureBox1.Image = Form1.PictureBox6.Image
    End Sub
End Class
