''' <summary>
''' Ticks the main form's timers by hand and checks the shared counters and labels: Timer2 redraws
''' coins and the xp bar, Timer3 pays items and drains xp, Timer4 pays cams, and Timer5 shows
''' trophies. Raise calls OnTick directly, so a disabled timer ticks too.
''' </summary>
Public Class TimerTests
    <Fact>
    Public Sub Timer2ShowsCoinsAndAnXpBarThatTurnsGoldWhenFull()
        Dim main = NewGame()
        Raep.Form1.rc = 1234
        Raep.Form1.xp = 100
        Raise(main.Timer2, "Tick")
        Assert.Equal("1234", main.lbl_rc.Text)
        Assert.Equal(100, main.lbl_xp.Width)
        Assert.Equal(Color.White, main.lbl_xp.BackColor)

        Raep.Form1.xp = 221
        Raise(main.Timer2, "Tick")
        Assert.Equal(Color.Gold, main.lbl_xp.BackColor)
    End Sub

    <Fact>
    Public Sub Timer3PaysRaepersFukkersAndRektrons()
        Dim main = NewGame()
        Raep.Form1.num_raeper = 2
        Raep.Form1.num_fukker = 2
        Raep.Form1.num_doldo = 3
        Raep.Form1.num_rekter = 1
        Raep.Form1.xp = 10

        Raise(main.Timer3, "Tick")
        ' Expected coins come to 2 + 6 + 5 = 13, and xp falls by 2.
        Assert.Equal(2 + 2 * 3 + 1 * (2 + 3), Raep.Form1.rc)
        Assert.Equal(8, Raep.Form1.xp)
        Raise(main.Timer1, "Tick")
        Assert.Equal("2", main.lbl_score.Text)

        Raise(main.Timer3, "Tick", 5)
        ' xp ends at 0 rather than going negative after five more ticks.
        Assert.Equal(0, Raep.Form1.xp)
    End Sub

    <Fact>
    Public Sub Timer4PaysEachCamUpToThreeCoins()
        Dim main = NewGame()
        Raep.Form1.num_cam = 2
        For i = 1 To 20
            Dim before = Raep.Form1.rc
            Raise(main.Timer4, "Tick")
            ' The cam payout varies, so each tick is only held within 0 to 6 for two cams.
            Assert.InRange(Raep.Form1.rc - before, 0, 6)
        Next
        Assert.True(Raep.Form1.rc > 0)
    End Sub

    <Fact>
    Public Sub Timer5AwardsTrophiesAtTheirThresholdsAndPaysAFullXpBar()
        Dim main = NewGame()
        Raep.Form1.num_doldo = 9
        Raep.Form1.rc = 9999
        Raep.Form1.xp = 220
        ' Each value here sits just below its threshold, so no trophy shows and no coin is paid.
        Raise(main.Timer5, "Tick")
        Assert.Equal({False, False, False}, {main.trophy1.Visible, main.trophy3.Visible, main.trophy4.Visible})
        Assert.Equal(9999, Raep.Form1.rc)

        Raep.Form1.num_doldo = 249
        Raise(main.PictureBox1, "Click", 2)
        Raep.Form1.rc = 10000
        Raise(main.Timer5, "Tick")
        Assert.Equal({True, True, True}, {main.trophy1.Visible, main.trophy3.Visible, main.trophy4.Visible})
        ' With xp at a full 221, the tick pays one coin, taking 10000 to 10001.
        Assert.Equal(10001, Raep.Form1.rc)
    End Sub

    <Fact>
    Public Sub Trophy1NeedsTheScoreWithinTheFirstMinute()
        Dim main = NewGame()
        ' 61 Timer3 ticks carry the clock past the first minute before the same score is earned.
        Raise(main.Timer3, "Tick", 61)
        Raep.Form1.num_doldo = 249
        Raise(main.PictureBox1, "Click", 2)
        Raise(main.Timer5, "Tick")
        Assert.False(main.trophy1.Visible)
    End Sub
End Class
