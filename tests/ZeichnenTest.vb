''' <summary>
''' Checks mouse drawing in FormRechteckMitMausZiehen and InFomZiehen by reading colours back from
''' the screen. The menu items pick the shape and whether it lands on the form or in the picture
''' box.
''' </summary>
Public Class ZeichnenTest
    Inherits Fenstertest

    ''' <summary>
    ''' A drag is a press, one move and a release, the last two both at the end point.
    ''' </summary>
    Private Shared Sub Ziehen(ByVal Steuerelement As Control, ByVal X1 As Integer, ByVal Y1 As Integer, ByVal X2 As Integer, ByVal Y2 As Integer)
        Maus(Steuerelement, "OnMouseDown", MouseButtons.Left, X1, Y1)
        Maus(Steuerelement, "OnMouseMove", MouseButtons.Left, X2, Y2)
        Maus(Steuerelement, "OnMouseUp", MouseButtons.Left, X2, Y2)
    End Sub

    Private Shared Sub Farbe(ByVal Erwartet As Color, ByVal Steuerelement As Control, ByVal X As Integer, ByVal Y As Integer)
        Assert.Equal(Erwartet.ToArgb(), Bildpunkt(Steuerelement, X, Y).ToArgb())
    End Sub

    <Fact>
    Public Sub AuswahlBestimmtWasGezogenWird()
        Dim f As FormRechteckMitMausZiehen = Oeffnen(Of FormRechteckMitMausZiehen)()
        Dim Bild As PictureBox = f.PictureBox1

        ' At start a drag in the picture box draws a red rectangle.
        Ziehen(Bild, 20, 20, 100, 80)
        ' (20, 50) lies on the left edge of the rectangle from (20, 20) to (100, 80).
        Farbe(Color.Red, Bild, 20, 50)

        f.RechteckInFormToolStripMenuItem.PerformClick()
        Ziehen(f, 5, 40, 35, 150)
        Farbe(Color.Blue, f, 5, 100)

        f.LinieInFormToolStripMenuItem.PerformClick()
        Ziehen(f, 5, 60, 35, 60)
        Farbe(Color.Black, f, 20, 60)
        ' Ten pixels below the line at y = 60 the background colour shows.
        Farbe(Color.LightBlue, f, 20, 70)

        f.LinieInPicToolStripMenuItem.PerformClick()
        Ziehen(Bild, 20, 60, 100, 60)
        Farbe(Color.Black, Bild, 50, 60)
        Farbe(Color.LightBlue, Bild, 50, 70)
    End Sub

    <Fact>
    Public Sub InFomZiehenBehaeltFruehereLinien()
        Dim f As InFomZiehen = Oeffnen(Of InFomZiehen)()
        Ziehen(f, 10, 20, 100, 20)
        Ziehen(f, 10, 60, 100, 60)
        Farbe(Color.Black, f, 50, 20)
        Farbe(Color.Black, f, 50, 60)
        ' Between the two lines, at y = 40, nothing is drawn.
        Farbe(Color.LightBlue, f, 50, 40)
    End Sub
End Class
