Public Class Fxx

    Dim bild As Bitmap

 
    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint

        ' Loaded on the first paint and kept for the later ones. The path is relative to the
        ' working directory.
        If bild Is Nothing Then bild = New Bitmap("test.bmp")

        Dim ziel As New Rectangle(0, 0, 480, 270)
        Dim quelle As New Rectangle(0, 0, 480, 270)
        e.Graphics.DrawImage(bild, ziel, quelle, GraphicsUnit.Pixel)

    End Sub


End Class
