''' <summary>
''' On load, shows in PictureBox1 the image that Form1's PictureBox5 holds at that moment.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PictureBox1.Image = Form1.PictureBox5.Image
    End Sub
End Class
