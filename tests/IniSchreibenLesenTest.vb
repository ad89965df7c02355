''' <summary>
''' Checks that DateienSavLoad reopens where it was closed, through its bounds kept in
''' Einstellungen.ini.
''' </summary>
Public Class IniSchreibenLesenTest
    Inherits Fenstertest

    <Fact>
    Public Sub FensterplatzBleibtNachSchliessen()
        Dim IniDatei As String = IO.Path.Combine(Application.StartupPath, "Einstellungen.ini")
        IO.File.Delete(IniDatei)

        Dim f As DateienSavLoad = Oeffnen(Of DateienSavLoad)()
        Assert.Equal(New Rectangle(0, 0, 300, 400), f.Bounds)
        f.Bounds = New Rectangle(40, 50, 320, 410)
        f.Close()

        f = Oeffnen(Of DateienSavLoad)()
        Assert.Equal(New Rectangle(40, 50, 320, 410), f.Bounds)
        f.Left = 70
        f.Close()

        f = Oeffnen(Of DateienSavLoad)()
        Assert.Equal(New Rectangle(70, 50, 320, 410), f.Bounds)
        ' A single key line after two closes shows the second write replaced the value; left and
        ' top come first, then width, height and four 00 fields.
        Assert.Equal({"[DateienSavLoad]", "PosAusgabenLeftTop=70,50,320,410,00,00,00,00"}, IO.File.ReadAllLines(IniDatei))
    End Sub
End Class
