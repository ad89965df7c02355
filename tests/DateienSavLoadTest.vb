''' <summary>
''' Drives the list buttons of DateienSavLoad against Form1's lists, with TextBox3 giving the text
''' and the list's SelectedIndex giving the place. Einfugen, editiere and Del act on ListBox4, and
''' Button1, Button2 and Button3 do the same on ListBox3. Each case starts from the list the case
''' before left, and a right-button mouse move on the window must show its context menu.
''' </summary>
Public Class DateienSavLoadTest
    Inherits Fenstertest

    <Fact>
    Public Sub ProgrammlisteEinfuegenEditierenLoeschen()
        Dim f As DateienSavLoad = Oeffnen(Of DateienSavLoad)()
        Dim Liste As ListBox = Hauptfenster.ListBox4
        Fuellen(Liste, "A", "B", "C", "D")

        Liste.SelectedIndex = 1
        Hauptfenster.TextBox3.Text = "Neu"
        ' Selected index 1 holds "B", so the new entry takes index 1 and B, C and D each move down
        ' by one.
        f.Einfugen.PerformClick()
        Assert.Equal({"A", "Neu", "B", "C", "D"}, Eintraege(Liste))

        Liste.SelectedIndex = 2
        Hauptfenster.TextBox3.Text = "X"
        f.editiere.PerformClick()
        Assert.Equal({"A", "Neu", "X", "C", "D"}, Eintraege(Liste))

        ' Nothing selected: Editieren changes nothing.
        Liste.SelectedIndex = -1
        f.editiere.PerformClick()
        Assert.Equal({"A", "Neu", "X", "C", "D"}, Eintraege(Liste))

        ' The first entry stays.
        Liste.SelectedIndex = 0
        f.Del.PerformClick()
        Assert.Equal(5, Liste.Items.Count)

        ' After the last entry, the one before is selected; otherwise the following one.
        Liste.SelectedIndex = 4
        f.Del.PerformClick()
        Assert.Equal({"A", "Neu", "X", "C"}, Eintraege(Liste))
        ' Index 4 was the last of five, so the selection falls back to the new last index, 3.
        Assert.Equal(3, Liste.SelectedIndex)
        Liste.SelectedIndex = 1
        f.Del.PerformClick()
        Assert.Equal({"A", "X", "C"}, Eintraege(Liste))
        Assert.Equal("X", Liste.SelectedItem)

        ' Of two equal entries the selected one goes; with nothing selected Einfügen
        ' and Löschen do nothing.
        Fuellen(Liste, "A", "B", "C", "B")
        Liste.SelectedIndex = 3
        ' Only removing index 3 gives A, B, C here; removing the B at index 1 would leave A, C, B.
        f.Del.PerformClick()
        Liste.SelectedIndex = -1
        f.Del.PerformClick()
        ' TextBox3 still holds "X", so an insert here would show up as an extra entry.
        f.Einfugen.PerformClick()
        Assert.Equal({"A", "B", "C"}, Eintraege(Liste))
    End Sub

    <Fact>
    Public Sub BefehlslisteEinfuegenEditierenLoeschen()
        Dim f As DateienSavLoad = Oeffnen(Of DateienSavLoad)()
        Dim Liste As ListBox = Hauptfenster.ListBox3
        Fuellen(Liste, "A", "B", "C")

        Liste.SelectedIndex = 1
        Hauptfenster.TextBox3.Text = "Neu"
        f.Button1.PerformClick()
        Assert.Equal({"A", "Neu", "B", "C"}, Eintraege(Liste))

        Liste.SelectedIndex = 2
        Hauptfenster.TextBox3.Text = "X"
        f.Button2.PerformClick()
        Assert.Equal({"A", "Neu", "X", "C"}, Eintraege(Liste))

        Liste.SelectedIndex = 3
        f.Button3.PerformClick()
        Assert.Equal({"A", "Neu", "X"}, Eintraege(Liste))
        Assert.Equal(2, Liste.SelectedIndex)

        Fuellen(Liste, "A", "B", "C", "B")
        Liste.SelectedIndex = 3
        f.Button3.PerformClick()
        Liste.SelectedIndex = -1
        f.Button3.PerformClick()
        f.Button1.PerformClick()
        Assert.Equal({"A", "B", "C"}, Eintraege(Liste))
    End Sub

    <Fact>
    Public Sub RechteMaustasteOeffnetKontextmenue()
        Dim f As DateienSavLoad = Oeffnen(Of DateienSavLoad)()
        ' OnMouseMove is invoked directly with the right button at (20, 120), so a move alone,
        ' with no click, must show the menu.
        Maus(f, "OnMouseMove", MouseButtons.Right, 20, 120)
        Assert.True(f.ContextMenuStrip1.Visible)
    End Sub
End Class
