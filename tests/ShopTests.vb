''' <summary>
''' Opens the shop from a fresh game and checks what its item labels show and do, with Raep.Form1's
''' shared coin and item counters as the only money. Label1 to Label4 and Label7 each add one to a
''' counter, while Label6 shows a trophy and Label8 opens the closing message.
''' </summary>
Public Class ShopTests
    ''' <summary>Opens the shop as the user does, by clicking SHOP on the main window.</summary>
    Private Shared Function OpenShop() As Raep.Form2
        ' NewGame clears the Form2 default instance, so the form returned here is the one this
        ' Label5 click creates.
        Raise(NewGame().Label5, "Click")
        Return Raep.My.MyProject.Forms.Form2
    End Function

    <Fact>
    Public Sub ShopLabelOpensTheShop()
        Dim shop = OpenShop()
        Assert.True(shop.Visible)
        Assert.Equal("SHOPPE", shop.Text)
    End Sub

    <Fact>
    Public Sub HoveringAnItemShowsItsPrice()
        Dim shop = OpenShop()
        ' Each expected text ends in a space or a period, so that R50 cannot match inside R500.
        For Each item In {(shop.Label1, "R50 "), (shop.Label2, "R100 "), (shop.Label3, "R200."), (shop.Label4, "R500 "),
                          (shop.Label6, "R500."), (shop.Label7, "R1000 "), (shop.Label8, "R10000 ")}
            Raise(item.Item1, "MouseEnter")
            Assert.Contains(item.Item2, shop.lbl_info.Text)
        Next
    End Sub

    <Fact>
    Public Sub BuyingTakesThePriceAndAddsOneAndTooFewCoinsBuyNothing()
        Dim shop = OpenShop()
        Dim items = {(shop.Label1, 50, New Func(Of Integer)(Function() Raep.Form1.num_doldo)),
                     (shop.Label2, 100, New Func(Of Integer)(Function() Raep.Form1.num_raeper)),
                     (shop.Label3, 200, New Func(Of Integer)(Function() Raep.Form1.num_cam)),
                     (shop.Label4, 500, New Func(Of Integer)(Function() Raep.Form1.num_fukker)),
                     (shop.Label7, 1000, New Func(Of Integer)(Function() Raep.Form1.num_rekter))}
        For Each item In items
            ' Worked for Label1: rc 57 buys one doldo and leaves 7; then rc 49 is below the price,
            ' stays 49, and num_doldo is still 1.
            Raep.Form1.rc = item.Item2 + 7
            Raise(item.Item1, "Click")
            Assert.Equal(7, Raep.Form1.rc)
            Assert.Equal(1, item.Item3())

            Raep.Form1.rc = item.Item2 - 1
            Raise(item.Item1, "Click")
            Assert.Equal(item.Item2 - 1, Raep.Form1.rc)
            Assert.Equal(1, item.Item3())
        Next
    End Sub

    <Fact>
    Public Sub AidsCureShowsTrophy2OnTheMainWindow()
        Dim shop = OpenShop()
        ' 600 less the 500 price leaves 100.
        Raep.Form1.rc = 600
        Raise(shop.Label6, "Click")
        Assert.Equal(100, Raep.Form1.rc)
        Assert.True(Raep.My.MyProject.Forms.Form1.trophy2.Visible)
    End Sub

    <Fact>
    Public Sub PeaceTakes10000AndOpensTheClosingMessage()
        Dim shop = OpenShop()
        Raep.Form1.rc = 10000
        Raise(shop.Label8, "Click")
        Assert.Equal(0, Raep.Form1.rc)
        Assert.True(Raep.My.MyProject.Forms.Form3.Visible)
        Assert.Equal("MESSAGE", Raep.My.MyProject.Forms.Form3.Text)
    End Sub
End Class
