Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests: opens the program's windows through Form1's menu, as a user does, and
''' closes all but Form1 after each test.
''' </summary>
Public MustInherit Class Fenstertest
    Implements IDisposable

    ''' <summary>The default instance of a form, as My.Forms holds it in the program.</summary>
    Protected Shared Function Standardinstanz(ByVal Name As String) As Form
        Dim Forms As Object = GetType(Form1).Assembly.GetType("WindowsApplication1.My.MyProject") _
            .GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing, Nothing)
        Return CType(Forms.GetType().GetProperty(Name).GetValue(Forms, Nothing), Form)
    End Function

    Protected Shared ReadOnly Property Hauptfenster() As Form1
        Get
            Return CType(Standardinstanz("Form1"), Form1)
        End Get
    End Property

    ''' <summary>Clicks the window's entry in Form1's menu and returns the window it shows.</summary>
    Protected Shared Function Oeffnen(Of T As Form)() As T
        Hauptfenster.Show()
        CType(Hauptfenster.MenuStrip1.Items(GetType(T).Name & "ToolStripMenuItem"), ToolStripMenuItem).PerformClick()
        Application.DoEvents()
        Return CType(Standardinstanz(GetType(T).Name), T)
    End Function

    ''' <summary>Raises a mouse event (OnMouseDown, OnMouseMove, OnMouseUp) on a control.</summary>
    Protected Shared Sub Maus(ByVal Steuerelement As Control, ByVal Ereignis As String, ByVal Taste As MouseButtons, ByVal X As Integer, ByVal Y As Integer)
        GetType(Control).GetMethod(Ereignis, BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(Steuerelement, {New MouseEventArgs(Taste, 1, X, Y, 0)})
        Application.DoEvents()
    End Sub

    ''' <summary>The colour on the screen at a point of a control.</summary>
    Protected Shared Function Bildpunkt(ByVal Steuerelement As Control, ByVal X As Integer, ByVal Y As Integer) As Color
        Application.DoEvents()
        Using Bild As New Bitmap(1, 1)
            Using g As Graphics = Graphics.FromImage(Bild)
                g.CopyFromScreen(Steuerelement.PointToScreen(New Point(X, Y)), Point.Empty, New Size(1, 1))
            End Using
            Return Bild.GetPixel(0, 0)
        End Using
    End Function

    Protected Shared Sub Fuellen(ByVal Liste As ListBox, ByVal ParamArray Eintraege() As String)
        Liste.Items.Clear()
        Liste.Items.AddRange(Eintraege)
    End Sub

    Protected Shared Function Eintraege(ByVal Liste As ListBox) As String()
        Return Liste.Items.Cast(Of String)().ToArray()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
            If f IsNot Hauptfenster Then f.Close()
        Next
    End Sub
End Class
