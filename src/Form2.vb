' Seeds the list box with five sample entries when the form loads, and its buttons save the items
' to Liste.dat in the startup folder, clear the box, or reload it from that file. Saving writes
' one item per line and reading rebuilds the list from those lines.
Imports System.IO
Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ListBox1.Items.Add("Eintrag 1")
        ListBox1.Items.Add("Eintrag 2")
        ListBox1.Items.Add("Eintrag 3")
        ListBox1.Items.Add("Eintrag 4")
        ListBox1.Items.Add("Eintrag 5")


    End Sub
    ''' <summary>
    ''' Writes each item's text on its own line and replaces any existing file content.
    ''' </summary>
    Public Sub ListBox_Save(ByVal ListBox As ListBox, ByVal sFile As String)
        Dim sw As New StreamWriter(sFile)
        Dim i As Int16
        For i = 0 To ListBox.Items.Count - 1
            sw.WriteLine(ListBox.Items(i))
        Next
        sw.Close()
    End Sub
    ''' <summary>
    ''' Clears first, so loading replaces the current items instead of appending; a missing file
    ''' leaves the box empty.
    ''' </summary>
    Public Sub ListBox_Read(ByVal ListBox As ListBox, ByVal sFile As String)
        ListBox.Items.Clear()
        Dim f As New FileInfo(sFile)
        If f.Exists Then
            Dim sr As New StreamReader(sFile)
            Dim sLine As String
            While True
                sLine = sr.ReadLine
                ' ReadLine returns Nothing only at end of file, while blank lines come back as
                ' empty strings and are still added.
                If IsNothing(sLine) Then Exit While
                ListBox.Items.Add(sLine)
            End While
            sr.Close() ' <- Wir müssen den Reader immer schließen!
        End If
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim sFile As String
        ' Uses the same path as cmdRead_Click, so a save followed by a read round-trips the list.
        sFile = Application.StartupPath & "\Liste.dat"
        ListBox_Save(ListBox1, sFile)
    End Sub

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        ListBox1.Items.Clear()
    End Sub

    Private Sub cmdRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRead.Click
        Dim sFile As String
        sFile = Application.StartupPath & "\Liste.dat"
        ListBox_Read(ListBox1, sFile)
    End Sub
End Class
