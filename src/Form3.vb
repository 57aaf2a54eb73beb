''' <summary>
''' On load, shows in PictureBox1 the image that Form1's PictureBox3 holds at that moment.
''' </summary>
Public Class Form3

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PictureBox1.Image = Form1.PictureBox3.Image
    End Sub
End Class
