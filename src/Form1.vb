Public Class Form1

    Public Shared xp As Integer = 0 'amount of xp
    Public Shared rc As Integer = 0 'amount of rc
    Public Shared num_doldo As Integer = 0 'amount of doldos
    Public Shared num_raeper As Integer = 0 'amaount of raepers
    Public Shared num_cam As Integer = 0 'amount of cams
    Public Shared num_fukker As Integer = 0
    Public Shared num_rekter As Integer = 0
    Dim score As Integer = 0
    Dim time As Integer = 0

    ''beginning image
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        PictureBox1.BackgroundImage = My.Resources.screen_shot_2017_06_14_at_15_37_48_orig
        Timer1.Enabled = False
        ' The score label is refreshed only here, half a second after a click.
        lbl_score.Text = score
    End Sub

    ''response to clicks
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        rc += 1 + num_doldo
        score += 2 + (num_doldo * 2)
        If xp < 221 Then
            xp = Math.Min(xp + 1 + num_doldo, 221) 'max xp = 221
        ElseIf xp > 221 Then
            xp = 221
        End If
        PictureBox1.BackgroundImage = My.Resources.screen_shot_2017_06_15_at_10_18_10_orig
        Timer1.Enabled = True
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Mono leaves the empty, zero-width Label2 on top and stacks the controls added after it
        ' above the rest, hiding the coin number, the XP bar and the challenges; sent to the back,
        ' the others keep the designer's order.
        Label2.SendToBack()
    End Sub

    ''constantly updates
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        lbl_rc.Text = rc
        ' One xp is one pixel of width, and the bar behind it is 221 wide.
        lbl_xp.Width = xp
        If xp > 220 Then
            lbl_xp.BackColor = Color.Gold
        Else
            lbl_xp.BackColor = Color.White
        End If
    End Sub

    'Shows shop form on label click
    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click
        Form2.Show()
    End Sub

    ''helpers every second
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        rc += num_raeper
        score += num_raeper
        lbl_time.Text = time
        time += 1
        If num_fukker > 0 Then
            rc += num_fukker * num_doldo
            xp = Math.Max(xp - num_fukker, 0) 'min xp = 0
        End If
        If num_rekter > 0 Then
            rc += num_rekter * (num_raeper + 3)
        End If
    End Sub

    ''cams give rc
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        ' Runs every 5 seconds. The random product is rounded into the Integer, e.g. 2 cams with
        ' Rnd 0.4 give 2.4, adding 2.
        rc += num_cam * Rnd() * 3
    End Sub

    'gives trophies depending on accomplishments
    Private Sub Timer5_Tick(sender As Object, e As EventArgs) Handles Timer5.Tick
        ' Timer3 counts time once per second, so time < 61 means roughly the first minute.
        If score > 499 And time < 61 Then
            trophy1.Visible = True
        End If
        If num_doldo > 9 Then
            trophy3.Visible = True
        End If
        If rc > 9999 Then
            trophy4.Visible = True
        End If
        If xp > 220 Then
            rc += 1
        End If
    End Sub

    ''easter egg
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        PictureBox1.Visible = False
        trophy5.Visible = True
    End Sub
End Class
