''' <summary>
''' Buys and sells through the market form's buttons, then checks the wallet, holdings, quota boxes
''' and refusal messages. Trade takes the row from the trailing digits of the button name, sets that
''' row's NumericUpDown to the amount and clicks the button, so the quantity always comes from the
''' row's own box.
''' </summary>
Public Class TradeTests
    Inherits FormsTest

    Private Shared Sub Trade(market As StockWar.frmMain, button As String, amount As Integer)
        ' For example, "btnSell20" gives row "20".
        Dim row = System.Text.RegularExpressions.Regex.Match(button, "\d+$").Value
        CType(market.Controls.Find("NumericUpDown" & row, True).Single(), NumericUpDown).Value = amount
        Raise(market, button & "_Click")
    End Sub

    <Fact>
    Public Sub Buy_PaysThePriceShown_AndSplitsTheQuotasBetweenHoldings()
        Dim market = SteadyMarket()
        ' Before any day has ended, the current prices are in the U series.
        Dim price = CDec(Field(market, "BuyPrice3U"))

        Trade(market, "btnBuy3", 5)

        Assert.Equal(10000D - price * 5, market.MyWallet)
        Assert.Equal(5, Field(market, "Holding3"))
        Assert.Equal("5", market.txtHolding3.Text)
        Assert.Equal(market.MyWallet.ToString("C"), market.lblMoney.Text)
        Assert.Equal((1D).ToString("p"), market.txtQuota3.Text)

        Trade(market, "btnBuy6", 15)

        ' Quotas split by share count: 5 of 20 shares gives 25% and 15 of 20 gives 75%, while rows
        ' with no holding show 0%.
        Assert.Equal(0.25D, CDec(Field(market, "Quota3")))
        Assert.Equal(0.75D, CDec(Field(market, "Quota6")))
        Assert.Equal((0.25D).ToString("p"), market.txtQuota3.Text)
        Assert.Equal((0D).ToString("p"), market.txtQuota1.Text)
    End Sub

    <Fact>
    Public Sub Sell_PaysTheSellPriceShown_AndLowersTheHolding()
        Dim market = SteadyMarket()
        Trade(market, "btnBuy2", 10)
        Dim wallet = market.MyWallet

        Trade(market, "btnSell2", 4)

        ' A sale pays the sell price, which is the buy price net of tax.
        Assert.Equal(wallet + CDec(Field(market, "SellPrice2U")) * 4, market.MyWallet)
        Assert.Equal(6, Field(market, "Holding2"))
        Assert.Equal("6", market.txtHolding2.Text)
        Assert.Equal((1D).ToString("p"), market.txtQuota2.Text)
    End Sub

    <Fact>
    Public Sub BuyingBeyondTheWallet_OrSellingBeyondTheHolding_IsRefused()
        Dim market = SteadyMarket()
        Trade(market, "btnBuy4", 2)
        Dim wallet = market.MyWallet

        ' 500 shares of the Huge company 10 cost at least 250,000, far beyond the wallet, and
        ' selling 3 of the 2 shares held is also refused. Neither refusal changes the wallet or
        ' any holding.
        Dim shown = Boxes(Sub() Trade(market, "btnBuy10", 500))
        shown.AddRange(Boxes(Sub() Trade(market, "btnSell4", 3)))

        Assert.Equal({"Stock War Buy: You do not have enough money to buy 500 shares.",
                      "Stock War Sell: You do not hold 3 shares to sell."}, shown)
        Assert.Equal(wallet, market.MyWallet)
        Assert.Equal(0, Field(market, "Holding10"))
        Assert.Equal(2, Field(market, "Holding4"))
    End Sub

    <Fact>
    Public Sub Korean_ShowsTheWalletInWon_AndRefusesInKorean()
        Raise(Forms.frmLogin, "menuSettingsLanguageKorean_Click")
        Dim market = SteadyMarket()

        Trade(market, "btnBuy1", 1)
        Dim shown = Boxes(Sub() Trade(market, "btnSell1", 2))

        ' The Korean wallet uses the won sign and a K suffix.
        Assert.Equal(market.MyWallet.ToString("￦##,##.##K"), market.lblMoney.Text)
        Assert.Equal({"주식 전쟁 매도: 매도할 주식 2주를 보유하고 있지 않습니다."}, shown)
    End Sub

    <Fact>
    Public Sub AfterAWeekdayUpdate_ABuyPaysTheNewlyShownPrice()
        Dim market = SteadyMarket()
        EndDay(market, "Wednesday")
        ' After one day block the series without U is current, so setting the U price to 1 proves
        ' that a buy pays the price shown on screen.
        SetField(market, "BuyPrice1U", 1D)
        Dim shownPrice = CDec(Field(market, "BuyPrice1"))
        Assert.Equal(shownPrice.ToString("C"), market.txtBuyPrice1.Text)

        Trade(market, "btnBuy1", 2)

        Assert.Equal(10000D - shownPrice * 2, market.MyWallet)
    End Sub
End Class
