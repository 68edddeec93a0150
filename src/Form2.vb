''' <summary>
''' A shop window that spends the currency Form1.rc held on Form1's default instance. Each Label
''' click handler checks the balance against that item's price and subtracts the price. It then
''' either increments a count field on Form1 or reveals a reward (trophy2 on Form1, or Form3). Each
''' MouseEnter handler only writes the item's description into lbl_info, and that text stays until
''' another label is hovered. Checking before subtracting keeps these purchases from taking rc below
''' zero.
''' </summary>
Public Class Form2
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' AIDS CURE, REKTRON and PEACE lie below the 709-high client area; scrolling reaches them.
        AutoScroll = True
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        ' A balance equal to the price is enough: with rc at 50 the purchase leaves 0, while at 49
        ' the click does nothing and gives no feedback.
        If Form1.rc >= 50 Then
            Form1.rc -= 50
            Form1.num_doldo += 1
        End If

    End Sub

    Private Sub Label1_MouseEnter(sender As Object, e As EventArgs) Handles Label1.MouseEnter
        lbl_info.Text = "THIS BUTTHURTING DEVICE COSTS ONLY R50 AND YET ALLOWS YOU TO RAEP MORE EFFECTIVELY. COIN AND EXP GAINS INCREASED BY 1 FOR EACH DOLDO."
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        ' Same pattern at price 100: an rc of 250 becomes 150 and num_raeper rises by one.
        If Form1.rc >= 100 Then
            Form1.rc -= 100
            Form1.num_raeper += 1
        End If

    End Sub

    Private Sub Label2_MouseEnter(sender As Object, e As EventArgs) Handles Label2.MouseEnter
        lbl_info.Text = "PAY YOUR FRIENDS TO RAEP WITH YOU. FOR JUST R100 THEY WILL THROW AWAY THEIR LIVES TO BRING YOU THAT SHINY R1 PER SECOND."
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        If Form1.rc >= 200 Then
            Form1.rc -= 200
            Form1.num_cam += 1
        End If
    End Sub

    Private Sub Label3_MouseEnter(sender As Object, e As EventArgs) Handles Label3.MouseEnter
        lbl_info.Text = "STREAM YOUR RAEP TO EQUALLY WEIRD PEOPLE. THEY MIGHT PAY YOU... OR NOT. EACH WEBCAM COMES WITH A MICROPHONE AND A RECEIPT FOR R200."
    End Sub

    Private Sub Label4_MouseEnter(sender As Object, e As EventArgs) Handles Label4.MouseEnter
        lbl_info.Text = "THE FUTURE IS TODAY, BABE. THIS MACHINE MADE BY RUSSIANS FUKKS EVERYONE ON ITS OWN. PAY MERE R500 TO PENETRATE ANUSES, WHILE EXCHANGING YOUR EXP FOR COINS. "
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        ' This item and the one under Label6 share the 500 price.
        If Form1.rc >= 500 Then
            Form1.rc -= 500
            Form1.num_fukker += 1
        End If
    End Sub

    Private Sub Label6_MouseEnter(sender As Object, e As EventArgs) Handles Label6.MouseEnter
        lbl_info.Text = "CURE AIDS FOR R500."
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click
        ' Unlike the counted items, repeating this purchase charges 500 again while trophy2 simply
        ' stays visible.
        If Form1.rc >= 500 Then

            Form1.rc -= 500

            Form1.trophy2.Visible = True
        End If

    End Sub

    Private Sub Label7_MouseEnter(sender As Object, e As EventArgs) Handles Label7.MouseEnter
        lbl_info.Text = "BANGING MASTERPIECE. PAY R1000 TO BANG LITERALLY EVERYONE; NISZCZYI, YOU, SKELETON, AND EVEN RAEPERS."
    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click
        If Form1.rc >= 1000 Then
            Form1.rc -= 1000
            Form1.num_rekter += 1
        End If
    End Sub

    Private Sub Label8_MouseEnter(sender As Object, e As EventArgs) Handles Label8.MouseEnter
        lbl_info.Text = "PAY R10000 TO END ALL WARS."
    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click
        ' At 10000 this is the priciest item; an rc of exactly 10000 drops to 0 before Form3 is
        ' shown.
        If Form1.rc >= 10000 Then

            Form1.rc -= 10000

            Form3.Show()
        End If
    End Sub


End Class
