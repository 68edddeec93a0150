Public Class ClickTests
    <Fact>
    Public Sub ClickJustBelowTheCapStopsXpAt221()
        Dim main = NewGame()
        Raep.Form1.num_doldo = 3
        Raep.Form1.xp = 220

        Raise(main.PictureBox1, "Click")
        Assert.Equal(221, Raep.Form1.xp)
        Raise(main.Timer2, "Tick")
        Assert.Equal(221, main.lbl_xp.Width)
    End Sub
End Class
