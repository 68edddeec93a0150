''' <summary>
''' Checks the state a freshly created main form starts in, then ticks Timer3 to see lbl_time
''' advance.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainFormStartsWithPicturesHiddenTrophiesAndRunningTimers()
        Dim main = NewGame()
        Assert.Same(Raep.My.MyProject.Forms.Form1, main)
        Assert.Equal("RAEP", main.Text)
        Assert.NotNull(main.Icon)
        Assert.NotNull(main.PictureBox1.BackgroundImage)
        Assert.NotNull(main.trophy1.BackgroundImage)
        Assert.True(main.PictureBox1.Visible)
        Assert.Equal({False, False, False, False, False}, {main.trophy1.Visible, main.trophy2.Visible, main.trophy3.Visible, main.trophy4.Visible, main.trophy5.Visible})
        Assert.Equal("JUST LIKE ANKLE", main.Label13.Text)
        ' Timer1 is not among these, because a photo click starts it.
        Assert.Equal({True, True, True, True}, {main.Timer2.Enabled, main.Timer3.Enabled, main.Timer4.Enabled, main.Timer5.Enabled})

        ' Three ticks leave lbl_time at 2, one behind the tick count.
        Raise(main.Timer3, "Tick", 3)
        Assert.Equal("2", main.lbl_time.Text)
    End Sub
End Class
