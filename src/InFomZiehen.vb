''' <summary>
''' Lets the user draw straight lines on the form by dragging. A press appends a line with its start
''' point, and each move while drawing sets that newest line's end and repaints every stored line on
''' a cleared form. The release stops the updates, and lines persist across drags.
''' </summary>
Public Class InFomZiehen
    Private Structure myPaintStruct
        Public ptStart As Point
        Public ptEnd As Point
    End Structure

    Dim g As Graphics
    Dim bDraw As Boolean
    Private myPaintList As New List(Of myPaintStruct)
    Private colmyPaint As myPaintStruct

    Private Sub InFomZiehen_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        'Startpunkt der Linie im Struct ablegen
        colmyPaint.ptStart = e.Location

        'Added a line
        myPaintList.Add(colmyPaint)

        bDraw = True
    End Sub

    Private Sub InFomZiehen_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If bDraw = True Then

            colmyPaint = myPaintList(myPaintList.Count - 1)

            'Aktualisieren des Endpunktes der letzten Linie
            colmyPaint.ptEnd = e.Location
            myPaintList(myPaintList.Count - 1) = colmyPaint


            g = Me.CreateGraphics()
            ' Clearing the whole form erases the newest line's previous position; all stored lines
            ' are then drawn again, so older lines survive each move.
            Me.g.Clear(Color.LightBlue)


            'Alle Linien in der Zeichenliste neu zeichnen
            For i As Integer = 0 To myPaintList.Count - 1
                g.DrawLine(Pens.Black, myPaintList(i).ptStart.X, myPaintList(i).ptStart.Y, myPaintList(i).ptEnd.X, myPaintList(i).ptEnd.Y)
            Next
            g.Dispose()
        End If

    End Sub

    Private Sub InFomZiehen_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        bDraw = False
    End Sub
End Class
