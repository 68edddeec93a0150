''' <summary>
''' Clicks the main window's photos and reads Raep.Form1's shared counters. A click pays coins and
''' xp, swaps the photo and starts Timer1, whose tick sets the score, swaps the photo again and
''' stops itself.
''' </summary>
Public Class ClickTests
    <Fact>
    Public Sub ClickPaysByDoldosAndSwapsThePhotoUntilTimer1()
        Dim main = NewGame()
        Raep.Form1.num_doldo = 2
        Dim photo = main.PictureBox1.BackgroundImage

        Raise(main.PictureBox1, "Click")
        ' With two doldos, one click adds 3 to both rc and xp.
        Assert.Equal(3, Raep.Form1.rc)
        Assert.Equal(3, Raep.Form1.xp)
        Assert.NotSame(photo, main.PictureBox1.BackgroundImage)
        Assert.True(main.Timer1.Enabled)
        Assert.Equal("0", main.lbl_score.Text)

        Dim clicked = main.PictureBox1.BackgroundImage
        Raise(main.Timer1, "Tick")
        Assert.Equal("6", main.lbl_score.Text)
        Assert.NotSame(clicked, main.PictureBox1.BackgroundImage)
        Assert.False(main.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub ClickJustBelowTheCapStopsXpAt221()
        Dim main = NewGame()
        Raep.Form1.num_doldo = 3
        Raep.Form1.xp = 220

        Raise(main.PictureBox1, "Click")
        ' This click would carry xp past 221, but xp stops at 221, and Timer2 then draws the bar
        ' exactly that wide.
        Assert.Equal(221, Raep.Form1.xp)
        Raise(main.Timer2, "Tick")
        Assert.Equal(221, main.lbl_xp.Width)
    End Sub

    <Fact>
    Public Sub HiddenPhotoClickHidesThePhotoAndShowsTrophy5()
        Dim main = NewGame()
        Raise(main.PictureBox2, "Click")
        Assert.False(main.PictureBox1.Visible)
        Assert.True(main.trophy5.Visible)
    End Sub
End Class
