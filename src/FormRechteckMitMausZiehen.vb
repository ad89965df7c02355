''' <summary>
''' Lets the user drag rectangles or straight lines onto either the form itself or PictureBox1, with
''' the menu items choosing the surface and shape by setting the mode string Cod. Each surface has
''' its own MouseDown, MouseMove and MouseUp trio. The press records the anchor point or appends a
''' new line, moves draw while that surface's flag (bDraw or PiDraw) is set, and the release clears
''' the flag. Lines are kept in one list per surface and are all redrawn on every move. Rectangles
''' are stored only as anchor coordinates and drawn straight onto a Graphics from CreateGraphics.
''' </summary>
Public Class FormRechteckMitMausZiehen
    ''' <summary>
    ''' Two identical point pairs, one per surface, keep form lines and picture box lines apart;
    ''' being structures, the list entries are copies.
    ''' </summary>
    Private Structure myPaintStruct
        Public ptStart As Point
        Public ptEnd As Point
    End Structure
    Private Structure myPaintStructPic
        Public ptStart As Point
        Public ptEnd As Point
    End Structure
    ''' <summary>
    ''' Anchor of the rectangle being dragged, in the coordinates of its control: PX and PY on the
    ''' picture box, FX and FY on the form.
    ''' </summary>
    Dim PX, PY, FX, FY As Integer
    ''' <summary>
    ''' Mode set by the menu handlers; each mouse handler acts only on the two values naming its own
    ''' surface, so the picture box rectangle is active at start.
    ''' </summary>
    Dim Cod As String = "PicBoxRechteck"
    Dim g As Graphics
    Dim bDraw, PiDraw As Boolean
    Private myPaintList As New List(Of myPaintStruct)
    ''' <summary>
    ''' Working copy reused across presses; after MouseDown appends it, ptEnd still holds the
    ''' previous line's end (or 0,0) until the first move overwrites it.
    ''' </summary>
    Private colmyPaint As myPaintStruct
    Private myPaintListPic As New List(Of myPaintStructPic)
    Private colmyPaintPic As myPaintStructPic

    Private Sub FormRechteckMitMausZiehen_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown

        bDraw = True
        If Cod = "FormRechteck" Then
            FX = e.X
            FY = e.Y
        ElseIf Cod = "FormLinie" Then
            'Startpunkt der Linie im Struct ablegen
            colmyPaint.ptStart = e.Location
            myPaintList.Add(colmyPaint)
        Else

        End If
    End Sub

    Private Sub FormRechteckMitMausZiehen_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If bDraw = True Then

            If Cod = "FormRechteck" Then
                ' Only a left-button drag draws a rectangle; line mode reacts to any button.
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    ' The anchor is the press point. For a press at (10,20) and the mouse at
                    ' (50,60) the rectangle is 40 by 40. Dragged up or left, the press point is the
                    ' opposite corner, so width and height stay positive.
                    Dim rect As New Rectangle(Math.Min(FX, e.X), Math.Min(FY, e.Y), Math.Abs(e.X - FX), Math.Abs(e.Y - FY))
                    g = Me.CreateGraphics()
                    Dim myPen As New Pen(Color.Blue, 1)
                    g.DrawRectangle(myPen, rect)
                    myPen.Dispose()
                    g.Dispose()
                End If
            ElseIf Cod = "FormLinie" Then
                ' A List(Of structure) indexer returns a copy, so the last entry is read out,
                ' changed and written back; assigning to myPaintList(...).ptEnd directly would not
                ' compile.
                colmyPaint = myPaintList(myPaintList.Count - 1)

                'Aktualisieren des Endpunktes der letzten Linie
                colmyPaint.ptEnd = e.Location
                myPaintList(myPaintList.Count - 1) = colmyPaint

                g = Me.CreateGraphics()
                ' Clearing the whole form erases the newest line's previous position, and
                ' redrawing every stored line restores the older ones; with three lines stored,
                ' each move clears once and draws three.
                Me.g.Clear(Color.LightBlue)

                'Alle Linien in der Zeichenliste neu zeichnen
                For i As Integer = 0 To myPaintList.Count - 1
                    g.DrawLine(Pens.Black, myPaintList(i).ptStart.X, myPaintList(i).ptStart.Y, myPaintList(i).ptEnd.X, myPaintList(i).ptEnd.Y)
                Next
                g.Dispose()

            Else

            End If

        End If
    End Sub

    Private Sub FormRechteckMitMausZiehen_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' Ends the drag; stored lines remain and are drawn again on the next line drag.
        bDraw = False
    End Sub

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        PiDraw = True
        If Cod = "PicBoxRechteck" Then
            PX = e.X
            PY = e.Y
        ElseIf Cod = "PicBoxLinie" Then
            'Startpunkt der Linie im Struct ablegen
            colmyPaintPic.ptStart = e.Location

            'Added a line
            myPaintListPic.Add(colmyPaintPic)
        Else

        End If
    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        If PiDraw = True Then

            If Cod = "PicBoxRechteck" Then
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    Dim rect As New Rectangle(Math.Min(PX, e.X), Math.Min(PY, e.Y), Math.Abs(e.X - PX), Math.Abs(e.Y - PY))
                    g = PictureBox1.CreateGraphics()
                    Dim myPen As New Pen(Color.Red, 2)
                    ' Repainting the picture box erases the previous rectangle before the new one
                    ' is drawn. It is repainted at once; a repaint of the form leaves the child's
                    ' repaint queued under Mono, and that wipes the new rectangle.
                    PictureBox1.Refresh()
                    g.DrawRectangle(myPen, rect)
                    myPen.Dispose()
                    g.Dispose()
                End If
            ElseIf Cod = "PicBoxLinie" Then
                colmyPaintPic = myPaintListPic(myPaintListPic.Count - 1)

                'Aktualisieren des Endpunktes der letzten Linie
                colmyPaintPic.ptEnd = e.Location
                myPaintListPic(myPaintListPic.Count - 1) = colmyPaintPic

                Dim myG As Graphics
                myG = PictureBox1.CreateGraphics()
                ' Clears PictureBox1's surface, not the form's, before its own lines are redrawn.
                myG.Clear(Color.LightBlue)

                'Alle Linien in der Zeichenliste neu zeichnen
                For i As Integer = 0 To myPaintListPic.Count - 1
                    myG.DrawLine(Pens.Black, myPaintListPic(i).ptStart.X, myPaintListPic(i).ptStart.Y, myPaintListPic(i).ptEnd.X, myPaintListPic(i).ptEnd.Y)
                Next
                myG.Dispose()

            Else

            End If

        End If
    End Sub

    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        PiDraw = False
    End Sub

    Private Sub RechteckInFormToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechteckInFormToolStripMenuItem.Click
        Cod = "FormRechteck"
    End Sub

    Private Sub RechteckInPicBoxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechteckInPicBoxToolStripMenuItem.Click
        Cod = "PicBoxRechteck"
    End Sub

    ''' <summary>
    ''' This item and LinieInFormToolStripMenuItem both select the form line mode; the two picture
    ''' box line items likewise share a mode.
    ''' </summary>
    Private Sub LinieFormToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinieFormToolStripMenuItem.Click
        Cod = "FormLinie"
    End Sub

    Private Sub LiniePicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LiniePicToolStripMenuItem.Click
        Cod = "PicBoxLinie"
    End Sub

    Private Sub LinieInFormToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinieInFormToolStripMenuItem.Click
        Cod = "FormLinie"
    End Sub

    Private Sub LinieInPicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinieInPicToolStripMenuItem.Click
        Cod = "PicBoxLinie"
    End Sub
End Class
