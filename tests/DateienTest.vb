''' <summary>
''' Runs save, clear and load round trips for Form1's two lists through DateienSavLoad's menu items,
''' checks the picture it loads, the Form2 list and that Fxx shows test.bmp. Files are named by
''' relative paths, so they lie in the working directory.
''' </summary>
Public Class DateienTest
    Inherits Fenstertest

    <Fact>
    Public Sub ProgrammSpeichernLoeschenLaden()
        Dim f As DateienSavLoad = Oeffnen(Of DateienSavLoad)()
        Dim Liste As ListBox = Hauptfenster.ListBox4
        Fuellen(Liste, "A", "", "C")

        ' Programm02ToolStripMenuItem1 saves and Programm02ToolStripMenuItem loads back the same
        ' three entries, the empty one in the middle included.
        f.Programm02ToolStripMenuItem1.PerformClick()
        f.LöschenToolStripMenuItem.PerformClick()
        Assert.Empty(Liste.Items)
        f.Programm02ToolStripMenuItem.PerformClick()
        Assert.Equal({"A", "", "C"}, Eintraege(Liste))

        ' A slot with no file leaves the list empty.
        IO.File.Delete("Programme/Programm05.txt")
        f.Programm05ToolStripMenuItem.PerformClick()
        Assert.Empty(Liste.Items)
    End Sub

    <Fact>
    Public Sub BefehleSpeichernUndStandardLaden()
        Dim f As DateienSavLoad = Oeffnen(Of DateienSavLoad)()
        Dim Liste As ListBox = Hauptfenster.ListBox3
        Fuellen(Liste, "B1", "B2")

        f.ToolStripMenuItem2.PerformClick()
        f.ToolStripMenuItem9.PerformClick()
        Assert.Empty(Liste.Items)
        f.StandartBefehleLaden.PerformClick()
        Assert.Equal({"B1", "B2"}, Eintraege(Liste))
    End Sub

    <Fact>
    Public Sub GleisNZeigtBild()
        Dim f As DateienSavLoad = Oeffnen(Of DateienSavLoad)()
        f.GleisNToolStripMenuItem.PerformClick()
        ' Only the image's size is compared, not its pixels.
        Using Gif As New Bitmap("bilder/n_bahn_2.gif")
            Assert.Equal(Gif.Size, Hauptfenster.PictureBox1.Image.Size)
        End Using
    End Sub

    <Fact>
    Public Sub Form2ListeSpeichernLeerenLesen()
        Dim f As Form2 = Oeffnen(Of Form2)()
        ' The list is saved as it stands on opening, so the five entries expected after reading
        ' are the ones Form2 starts with.
        f.cmdSave.PerformClick()
        f.cmdClear.PerformClick()
        Assert.Empty(f.ListBox1.Items)
        f.cmdRead.PerformClick()
        Assert.Equal({"Eintrag 1", "Eintrag 2", "Eintrag 3", "Eintrag 4", "Eintrag 5"}, Eintraege(f.ListBox1))
    End Sub

    <Fact>
    Public Sub FxxZeigtTestBmp()
        ' test.bmp is written before Fxx opens, so the window must pick it up on opening to show
        ' red at (10, 10).
        Using Bild As New Bitmap(480, 270)
            Using g As Graphics = Graphics.FromImage(Bild)
                g.Clear(Color.Red)
            End Using
            Bild.Save("test.bmp", Imaging.ImageFormat.Bmp)
        End Using
        Dim f As Fxx = Oeffnen(Of Fxx)()
        f.Refresh()
        Assert.Equal(Color.Red.ToArgb(), Bildpunkt(f.PictureBox1, 10, 10).ToArgb())
    End Sub
End Class
