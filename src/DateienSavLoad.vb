''' <summary>
''' Keeps a tool window that loads, saves and edits the entries of two list boxes on Form1: ListBox4
''' with program lines and ListBox3 with commands. These are stored as plain text files under the
''' relative folder Programme, one entry per line. Menu and button handlers only pick a file name
''' and hand it with the list box to ListBox_Save or ListBox_Read, so those two methods hold all
''' file handling. Editing handlers insert, replace or delete at the list's selected index and do
''' nothing when no entry is selected. The window's position and size are written to the ini file on
''' closing and read back on loading through IniSchreibenLesen.
''' </summary>
Public Class DateienSavLoad


    Private Sub DateienSavLoad_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Saving on close pairs with HauptfensterWerteLaden in the Load handler, so the window
        ' reopens where it was left.
        Call HauptfensterWerteSpeichern()

    End Sub

    Private Sub HauptfensterWerteSpeichern()
        Dim s As String = ""
        '00 wert nicht genutzt 
        'in der ini datei dient dieser part für einen zusatz von Werten

        s = "" & Me.Left & "," & Me.Top & "," & Me.Width & "," & Me.Height & ","
        ' Loading reads only the first four fields, so for example "10,20,300,400,00,00,00,00"
        ' restores Left 10, Top 20, Width 300 and Height 400.
        s = s & "00,00,00,00"
        ' Section DateienSavLoad and key PosAusgabenLeftTop are read again by
        ' HauptfensterWerteLaden, so both names must change together in both methods.
        IniSchreibenLesen.Ini_Bezeichner00_schreiben("DateienSavLoad", "PosAusgabenLeftTop", s)

    End Sub
    Private Sub HauptfensterWerteLaden()
        Dim s_wert0_alt_read_text As String = IniSchreibenLesen.Ini_Bezeichner00_lesen("DateienSavLoad", "PosAusgabenLeftTop")
        ' The text "Fehler" from the reader counts as no stored entry, and a 300 by 400 window at
        ' the screen corner is used instead.
        If s_wert0_alt_read_text = "Fehler" Then
            'beide sind leer, keine werte eingetragen
            Me.Left = 0
            Me.Top = 0
            Me.Width = 300
            Me.Height = 400
        Else
            ' Split yields strings, and each is converted to an integer implicitly on assignment,
            ' so a field that is not a number raises a conversion error and fewer than four fields
            ' raise an index error.
            Dim a As Array = Split(s_wert0_alt_read_text, ",")
            Me.Left = a(0)
            Me.Top = a(1)
            Me.Width = a(2)
            Me.Height = a(3)
        End If
    End Sub

    Private Sub DateienSavLoad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' TopMost keeps this tool window above Form1 while both are open.
        Me.TopMost = True
        Call HauptfensterWerteLaden()

    End Sub

    ''' <summary>
    ''' Overwrites sFile, or creates it, with one line per item in list order, each written as the
    ''' item's text form; an empty list gives an empty file, and the folder in the path must already
    ''' exist.
    ''' </summary>
    Public Sub ListBox_Save(ByVal ListBox As ListBox, ByVal sFile As String)

        Dim i As Short
        Dim sw As New System.IO.StreamWriter(sFile)

        For i = 0 To ListBox.Items.Count - 1
            sw.WriteLine(ListBox.Items(i))
        Next
        ' Closing flushes the buffered lines to disk; without it the file can stay incomplete.
        sw.Close()
    End Sub

    ''' <summary>
    ''' Clears the list first, so a missing file leaves the list empty rather than unchanged;
    ''' otherwise each line of the file, blank lines included, becomes one item in file order.
    ''' </summary>
    Public Sub ListBox_Read(ByVal ListBox As ListBox, ByVal sFile As String)
        ListBox.Items.Clear()

        ' Mono with MONO_IOMAP finds a relative path with backslashes only in its full form.
        Dim fi As New System.IO.FileInfo(System.IO.Path.GetFullPath(sFile))
        Dim sr As System.IO.StreamReader
        Dim s As String

        If fi.Exists Then
            sr = New System.IO.StreamReader(sFile)
            Do
                s = sr.ReadLine
                ' ReadLine returns Nothing only at end of file, which ends the loop; an empty line
                ' is still added as an empty item.
                If IsNothing(s) Then Exit Do
                ListBox.Items.Add(s)
            Loop
            sr.Close()
        End If
    End Sub
    Private Sub cmdRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call DateiRead()
    End Sub
    Private Sub DateiRead()
        ' A relative path resolves against the current working directory, not the folder of the
        ' program.
        Dim strDatei As String = "Programme\Programm.txt"
        ListBox_Read(Form1.ListBox4, strDatei)
    End Sub
    Sub DeletedCheckedItemsInListboxxxx(ByVal lb As ListBox)
        Dim indexesToRemove As List(Of Integer) = New List(Of Integer)()

        indexesToRemove.Reverse()

        For Each indexToRemove As Integer In indexesToRemove
            lb.Items.RemoveAt(indexToRemove)
        Next

        indexesToRemove = Nothing

    End Sub
    Private Sub cmdClear_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form1.ListBox4.Items.Clear()
    End Sub

    Private Sub cmdSave_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call DateiSave()

    End Sub

    ''' <summary>
    ''' Programm.txt is kept apart from the five numbered slots, and DateiRead reads the same file
    ''' back.
    ''' </summary>
    Private Sub DateiSave()
        Dim strDatei As String = "Programme\Programm.txt"
        ListBox_Save(Form1.ListBox4, strDatei)
    End Sub

    ''' <summary>
    ''' Replaces the selected program line in ListBox4 with the text of TextBox3. The list is
    ''' disabled just before the check, so the Else branch runs, writes the text over the selected
    ''' item and enables the list again; with no selection nothing changes.
    ''' </summary>
    Sub ProgrammEditieren()
        If Form1.ListBox4.SelectedIndex = -1 Then Exit Sub
        Form1.ListBox4.Enabled = False
        With Form1.ListBox4
            If .Enabled Then
                .Items.Add(Form1.TextBox5.Text)
            Else
                Form1.ListBox4.Items.Item(Form1.ListBox4.SelectedIndex) = Form1.TextBox3.Text
                .Enabled = True
            End If
        End With
        Form1.ListBox4.Enabled = True
    End Sub
    ''' <summary>
    ''' Does the same for the selected command in ListBox3, again taking the text from TextBox3.
    ''' </summary>
    Sub BefehlEditieren()
        If Form1.ListBox3.SelectedIndex = -1 Then Exit Sub
        Form1.ListBox3.Enabled = False
        With Form1.ListBox3
            If .Enabled Then
                .Items.Add(Form1.TextBox5.Text)
            Else
                Form1.ListBox3.Items.Item(Form1.ListBox3.SelectedIndex) = Form1.TextBox3.Text
                .Enabled = True
            End If
        End With
        Form1.ListBox3.Enabled = True
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form1.ListBox4.SelectedIndex = 0
        Form1.ListBox4.Enabled = True
        Form1.TextBox8.Enabled = True

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub SpeichernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeichernToolStripMenuItem.Click
        Call DateiSave()
    End Sub

    Private Sub LadenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LadenToolStripMenuItem.Click
        Call DateiRead()

    End Sub

    ''' <summary>
    ''' Runs on every mouse move while the right button is held, so the context menu is shown again
    ''' at each new pointer position.
    ''' </summary>
    Private Sub DateienSavLoad_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If e.Button = MouseButtons.Right Then
            ContextMenuStrip1.Show(Me, e.Location)
        End If
    End Sub

    ''' <summary>
    ''' After removing, the same index is selected again and now holds the next entry; if the last
    ''' entry was removed, the index moves back one. With five items and index 4 selected, four
    ''' remain and Count equals 4, so index 3 is selected; with index 2 selected, Count 4 differs
    ''' and index 2 stays.
    ''' </summary>
    Private Sub Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Del.Click
        Dim AuswahlIndex As Integer = Form1.ListBox4.SelectedIndex
        ' The first entry is never deleted here, and with nothing selected nothing is.
        If Form1.ListBox4.SelectedIndex <= 0 Then

            Exit Sub
        Else


            Form1.ListBox4.Items.RemoveAt(AuswahlIndex)

            If Form1.ListBox4.Items.Count = AuswahlIndex Then
                AuswahlIndex = AuswahlIndex - 1
                Form1.ListBox4.SelectedIndex = AuswahlIndex
            End If

            Form1.ListBox4.SelectedIndex = AuswahlIndex

        End If
    End Sub

    ''' <summary>
    ''' Same removal and reselection as Del_Click, applied to the command list ListBox3; index 0 and
    ''' no selection are left alone here as well.
    ''' </summary>
    Private Sub Del_items02()
        Dim AuswahlIndex As Integer = Form1.ListBox3.SelectedIndex
        If Form1.ListBox3.SelectedIndex <= 0 Then
            Exit Sub
        Else


            Form1.ListBox3.Items.RemoveAt(AuswahlIndex)

            If Form1.ListBox3.Items.Count = AuswahlIndex Then
                AuswahlIndex = AuswahlIndex - 1
                Form1.ListBox3.SelectedIndex = AuswahlIndex
            End If

            Form1.ListBox3.SelectedIndex = AuswahlIndex

        End If
    End Sub
    Private Sub editiere_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editiere.Click
        Call ProgrammEditieren()
    End Sub

    Private Sub Einfugen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Einfugen.Click

        If Form1.ListBox4.SelectedIndex = -1 Then Exit Sub
        ' Insert places the text at the selected index and pushes the selected entry and all after
        ' it down one; an empty list has no selection, so nothing can be inserted into it this
        ' way.
        Form1.ListBox4.Items.Insert(Form1.ListBox4.SelectedIndex, Form1.TextBox3.Text)
    End Sub
    ''' <summary>
    ''' Reads slot 01, the same file the Programm01 load item reads.
    ''' </summary>
    Private Sub progDatLesen()
        Dim strDatei As String = "Programme\Programm01.txt"
        ListBox_Read(Form1.ListBox4, strDatei)

    End Sub

    ''' <summary>
    ''' Command-list counterpart of Einfugen_Click, inserting the text of TextBox3 before the
    ''' selected command.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Einfügen
        If Form1.ListBox3.SelectedIndex = -1 Then Exit Sub
        Form1.ListBox3.Items.Insert(Form1.ListBox3.SelectedIndex, Form1.TextBox3.Text)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Call BefehlEditieren()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Call Del_items02()
    End Sub

    ''' <summary>
    ''' All reads and saves of the command list use Befehle00.txt, so this item and
    ''' StandartBefehleLaden load the same file.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim strDatei As String = "Programme\Befehle00.txt"
        ListBox_Read(Form1.ListBox3, strDatei)
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Dim strDatei As String = "Programme\Befehle00.txt"
        ListBox_Save(Form1.ListBox3, strDatei)
    End Sub

    Private Sub StandartBefehleLaden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StandartBefehleLaden.Click
        Dim strDatei As String = "Programme\Befehle00.txt"
        ListBox_Read(Form1.ListBox3, strDatei)
    End Sub

    ''' <summary>
    ''' Clears only the list on Form1; the stored files stay as they are until a save item
    ''' overwrites them.
    ''' </summary>
    Private Sub LöschenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LöschenToolStripMenuItem.Click
        Form1.ListBox4.Items.Clear()
    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        Form1.ListBox3.Items.Clear()
    End Sub

    ''' <summary>
    ''' The five numbered save items and the five load items below share file names, so a slot saved
    ''' here is read back by the load item with the same number.
    ''' </summary>
    Private Sub Programm01ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Programm01ToolStripMenuItem1.Click
        Dim strDatei As String = "Programme\Programm01.txt"
        ListBox_Save(Form1.ListBox4, strDatei)

    End Sub

    Private Sub Programm02ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Programm02ToolStripMenuItem1.Click
        Dim strDatei As String = "Programme\Programm02.txt"
        ListBox_Save(Form1.ListBox4, strDatei)
    End Sub

    Private Sub Programm03ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Programm03ToolStripMenuItem1.Click
        Dim strDatei As String = "Programme\Programm03.txt"
        ListBox_Save(Form1.ListBox4, strDatei)
    End Sub

    Private Sub Programm04ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Programm04ToolStripMenuItem1.Click
        Dim strDatei As String = "Programme\Programm04.txt"
        ListBox_Save(Form1.ListBox4, strDatei)
    End Sub

    Private Sub Programm05ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Programm05ToolStripMenuItem1.Click
        Dim strDatei As String = "Programme\Programm05.txt"
        ListBox_Save(Form1.ListBox4, strDatei)
    End Sub

    Private Sub Programm01ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Programm01ToolStripMenuItem.Click
        Dim strDatei As String = "Programme\Programm01.txt"
        ListBox_Read(Form1.ListBox4, strDatei)
    End Sub

    Private Sub Programm02ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Programm02ToolStripMenuItem.Click
        Dim strDatei As String = "Programme\Programm02.txt"
        ListBox_Read(Form1.ListBox4, strDatei)
    End Sub

    Private Sub Programm03ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Programm03ToolStripMenuItem.Click
        Dim strDatei As String = "Programme\Programm03.txt"
        ListBox_Read(Form1.ListBox4, strDatei)
    End Sub

    Private Sub Programm04ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Programm04ToolStripMenuItem.Click
        Dim strDatei As String = "Programme\Programm04.txt"
        ListBox_Read(Form1.ListBox4, strDatei)
    End Sub

    Private Sub Programm05ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Programm05ToolStripMenuItem.Click
        Dim strDatei As String = "Programme\Programm05.txt"
        ListBox_Read(Form1.ListBox4, strDatei)

    End Sub

    Private Sub GleisNToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GleisNToolStripMenuItem.Click
        ' The path is relative to the working directory; FromFile raises an exception if the file
        ' is missing, and the new image replaces whatever PictureBox1 showed.
        Form1.PictureBox1.Image = System.Drawing.Image.FromFile("bilder/n_bahn_2.gif")
    End Sub
End Class
