''' <summary>
''' On load, shows in PictureBox1 the image that Form1's PictureBox4 holds at that moment.
''' </summary>
Public Class Form4

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PictureBox1.Image = Form1.PictureBox4.Image
    End Sub
End Class
