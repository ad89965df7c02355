''' <summary>
''' Main window: holds the lists, text boxes and picture that DateienSavLoad works on, and opens
''' the other windows from its menu.
''' </summary>
Public Class Form1

    Private Sub DateienSavLoadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateienSavLoadToolStripMenuItem.Click
        DateienSavLoad.Show()
    End Sub

    Private Sub Form2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Form2ToolStripMenuItem.Click
        Form2.Show()
    End Sub

    Private Sub FormRechteckMitMausZiehenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormRechteckMitMausZiehenToolStripMenuItem.Click
        FormRechteckMitMausZiehen.Show()
    End Sub

    Private Sub FxxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FxxToolStripMenuItem.Click
        Fxx.Show()
    End Sub

    Private Sub InFomZiehenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InFomZiehenToolStripMenuItem.Click
        InFomZiehen.Show()
    End Sub
End Class
