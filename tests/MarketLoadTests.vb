''' <summary>
''' Checks the opening prices the market form sets on load, and the largest single price move for
''' each company size. Sizes lists the twenty companies in order and Bands gives each size's price
''' range, so company n is looked up as Sizes(n - 1).
''' </summary>
Public Class MarketLoadTests
    Inherits FormsTest

    'The ChangePrice size of each company, as frmMain_Load and the clock use them, and its band.
    Private Shared ReadOnly Sizes As String() = {"Huge", "Medium", "Small", "Small", "Large", "Tiny", "Medium", "Huge", "Medium", "Huge",
                                                  "Tiny", "Large", "Huge", "Large", "Tiny", "Large", "Medium", "Large", "Small", "Medium"}
    ''' <summary>
    ''' Each band holds a lower and an upper price limit, both inclusive under InRange; for example,
    ''' the Huge company 1 must open between 500 and 1000.
    ''' </summary>
    Private Shared ReadOnly Bands As New Dictionary(Of String, Decimal()) From {
        {"Tiny", {10D, 50D}}, {"Small", {50D, 100D}}, {"Medium", {100D, 250D}}, {"Large", {250D, 500D}}, {"Huge", {500D, 1000D}}}

    <Fact>
    Public Sub Load_PricesEveryCompanyInItsBand_AndSellsAtTheBuyPriceLessTax()
        Dim market = LogIn()

        Assert.Equal("Apple", market.lblCompany1.Text)
        Assert.Equal("McDonald's", market.lblCompany20.Text)
        Assert.Equal("$10,000.00", market.lblMoney.Text)
        For n = 1 To 20
            Dim buy = CDec(Field(market, "BuyPrice" & n & "U"))
            Dim sell = CDec(Field(market, "SellPrice" & n & "U"))
            Dim band = Bands(Sizes(n - 1))
            Assert.InRange(buy, band(0), band(1))
            ' On load, both price series hold the same price.
            Assert.Equal(buy, CDec(Field(market, "BuyPrice" & n)))
            ' Worked: a buy price of 800.00 at a rate of 0.035 sells at 800 - 28 = 772.00, rounded
            ' to cents away from zero.
            Assert.Equal(Math.Round(buy - buy * market.TaxRate, 2, MidpointRounding.AwayFromZero), sell)
            Assert.Equal(buy.ToString("C"), market.Controls.Find("txtBuyPrice" & n, True).Single().Text)
            Assert.Equal(sell.ToString("C"), market.Controls.Find("txtSellPrice" & n, True).Single().Text)
            ' The week's min and max both start at the opening price.
            Assert.Equal(buy.ToString("C"), market.Controls.Find("txtWeekMin" & n, True).Single().Text)
            Assert.Equal(buy.ToString("C"), market.Controls.Find("txtWeekMax" & n, True).Single().Text)
        Next
    End Sub

    <Fact>
    Public Sub ChangePrice_MovesAPriceByAtMostItsSizesSwing()
        Dim market = LogIn()
        Dim swings As New Dictionary(Of String, Func(Of Double, Double)) From {
            {"Tiny", AddressOf market.ChangePrice_Tiny}, {"Small", AddressOf market.ChangePrice_Small}, {"Medium", AddressOf market.ChangePrice_Medium},
            {"Large", AddressOf market.ChangePrice_Large}, {"Huge", AddressOf market.ChangePrice_Huge}}
        ' The swing grows by one percent per size, from 1% for Tiny to 5% for Huge. 500 moves from
        ' 100 must stay within the swing and also pass half of it both ways; for Medium that means
        ' staying within 97 to 103 while going below 98.5 and above 101.5.
        Dim percent = 1
        For Each size In {"Tiny", "Small", "Medium", "Large", "Huge"}
            Dim moved = Enumerable.Range(0, 500).Select(Function(i) swings(size)(100)).ToList()
            Assert.All(moved, Sub(p) Assert.InRange(p, 100 - percent, 100 + percent))
            ' "/" is floating-point division here, so half of Tiny's 1% is 0.5.
            Assert.True(moved.Min() < 100 - percent / 2 AndAlso moved.Max() > 100 + percent / 2, size)
            percent += 1
        Next
    End Sub
End Class
