''' <summary>
''' Opens each of the five windows through its entry in Form1's menu and checks that the window is
''' then visible.
''' </summary>
Public Class StartTest
    Inherits Fenstertest

    <Fact>
    Public Sub MenueOeffnetJedesFenster()
        Assert.True(Oeffnen(Of DateienSavLoad)().Visible)
        Assert.True(Oeffnen(Of Form2)().Visible)
        Assert.True(Oeffnen(Of FormRechteckMitMausZiehen)().Visible)
        Assert.True(Oeffnen(Of Fxx)().Visible)
        Assert.True(Oeffnen(Of InFomZiehen)().Visible)
    End Sub
End Class
