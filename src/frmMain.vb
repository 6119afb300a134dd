<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer


    ''' <summary>
    ''' Declaring these menu items WithEvents lets methods attach to them with Handles clauses, as
    ''' the Buy and Sell handlers below do with their buttons. Renaming one of these fields breaks
    ''' every Handles clause that names it.
    ''' </summary>
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalculatorToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LanguageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This identifier is written in Hangul, which VB allows. The source file must stay in an
    ''' encoding that keeps those characters, or the field and any Handles clause naming it stop
    ''' compiling.
    ''' </summary>
    Friend WithEvents 한국어ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MusicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents menuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuFileLoad As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuFileSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuFileExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuHelpRules As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuTools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuToolsCalculator As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSettingsCheat As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Like any String field, both start as Nothing. If they are joined with &amp; before being
    ''' assigned, VB treats that Nothing as an empty string.
    ''' </summary>
    Dim MandAMessage As String
    Dim MandAMessageTitle As String

    ''' <summary>
    ''' Each company N from 1 to 20 owns BuyPriceN, SellPriceN, BuyPriceNU, SellPriceNU, MaxN, MinN,
    ''' QuotaN and HoldingN. These pair with controls ending in the same N, so adding or removing a
    ''' company means adding or removing the whole set of fields and controls.
    ''' </summary>
    Dim BuyPrice1 As Decimal
    Dim SellPrice1 As Decimal
    ''' <summary>
    ''' In the click handlers, ChangeSwitch picks which prices are used. When it is True, Buy uses
    ''' BuyPrice1U and Sell uses SellPrice1U. When it is False, they use BuyPrice1 and SellPrice1.
    ''' One trade never mixes the two sets.
    ''' </summary>
    Dim BuyPrice1U As Decimal
    Dim SellPrice1U As Decimal
    Dim BuyPrice2 As Decimal
    Dim SellPrice2 As Decimal
    Dim BuyPrice2U As Decimal
    Dim SellPrice2U As Decimal
    Dim BuyPrice3 As Decimal
    Dim SellPrice3 As Decimal
    Dim BuyPrice3U As Decimal
    Dim SellPrice3U As Decimal
    Dim BuyPrice4 As Decimal
    Dim SellPrice4 As Decimal
    Dim BuyPrice4U As Decimal
    Dim SellPrice4U As Decimal
    Dim BuyPrice5 As Decimal
    Dim SellPrice5 As Decimal
    Dim BuyPrice5U As Decimal
    Dim SellPrice5U As Decimal
    Dim BuyPrice6 As Decimal
    Dim SellPrice6 As Decimal
    Dim BuyPrice6U As Decimal
    Dim SellPrice6U As Decimal
    Dim BuyPrice7 As Decimal
    Dim SellPrice7 As Decimal
    Dim BuyPrice7U As Decimal
    Dim SellPrice7U As Decimal
    Dim BuyPrice8 As Decimal
    Dim SellPrice8 As Decimal
    Dim BuyPrice8U As Decimal
    Dim SellPrice8U As Decimal
    Dim BuyPrice9 As Decimal
    Dim SellPrice9 As Decimal
    Dim BuyPrice9U As Decimal
    Dim SellPrice9U As Decimal
    Dim BuyPrice10 As Decimal
    Dim SellPrice10 As Decimal
    Dim BuyPrice10U As Decimal
    Dim SellPrice10U As Decimal
    Dim BuyPrice11 As Decimal
    Dim SellPrice11 As Decimal
    Dim BuyPrice11U As Decimal
    Dim SellPrice11U As Decimal
    Dim BuyPrice12 As Decimal
    Dim SellPrice12 As Decimal
    Dim BuyPrice12U As Decimal
    Dim SellPrice12U As Decimal
    Dim BuyPrice13 As Decimal
    Dim SellPrice13 As Decimal
    Dim BuyPrice13U As Decimal
    Dim SellPrice13U As Decimal
    Dim BuyPrice14 As Decimal
    Dim SellPrice14 As Decimal
    Dim BuyPrice14U As Decimal
    Dim SellPrice14U As Decimal
    Dim BuyPrice15 As Decimal
    Dim SellPrice15 As Decimal
    Dim BuyPrice15U As Decimal
    Dim SellPrice15U As Decimal
    Dim BuyPrice16 As Decimal
    Dim SellPrice16 As Decimal
    Dim BuyPrice16U As Decimal
    Dim SellPrice16U As Decimal
    Dim BuyPrice17 As Decimal
    Dim SellPrice17 As Decimal
    Dim BuyPrice17U As Decimal
    Dim SellPrice17U As Decimal
    Dim BuyPrice18 As Decimal
    Dim SellPrice18 As Decimal
    Dim BuyPrice18U As Decimal
    Dim SellPrice18U As Decimal
    Dim BuyPrice19 As Decimal
    Dim SellPrice19 As Decimal
    Dim BuyPrice19U As Decimal
    Dim SellPrice19U As Decimal
    Dim BuyPrice20 As Decimal
    Dim SellPrice20 As Decimal
    Dim BuyPrice20U As Decimal
    Dim SellPrice20U As Decimal
    ''' <summary>
    ''' Every Decimal field starts at 0, so Min1 through Min20 also begin at 0. A running low kept
    ''' by taking the smaller of the stored value and a new price stays at 0 until the field is
    ''' first set from a real price.
    ''' </summary>
    Dim Max1 As Decimal
    Dim Min1 As Decimal
    Dim Max2 As Decimal
    Dim Min2 As Decimal
    Dim Max3 As Decimal
    Dim Min3 As Decimal
    Dim Max4 As Decimal
    Dim Min4 As Decimal
    Dim Max5 As Decimal
    Dim Min5 As Decimal
    Dim Max6 As Decimal
    Dim Min6 As Decimal
    Dim Max7 As Decimal
    Dim Min7 As Decimal
    Dim Max8 As Decimal
    Dim Min8 As Decimal
    Dim Max9 As Decimal
    Dim Min9 As Decimal
    Dim Max10 As Decimal
    Dim Min10 As Decimal
    Dim Max11 As Decimal
    Dim Min11 As Decimal
    Dim Max12 As Decimal
    Dim Min12 As Decimal
    Dim Max13 As Decimal
    Dim Min13 As Decimal
    Dim Max14 As Decimal
    Dim Min14 As Decimal
    Dim Max15 As Decimal
    Dim Min15 As Decimal
    Dim Max16 As Decimal
    Dim Min16 As Decimal
    Dim Max17 As Decimal
    Dim Min17 As Decimal
    Dim Max18 As Decimal
    Dim Min18 As Decimal
    Dim Max19 As Decimal
    Dim Min19 As Decimal
    Dim Max20 As Decimal
    Dim Min20 As Decimal
    ''' <summary>
    ''' ShowTrade rewrites all twenty quotas after each successful trade. Each one is that company's
    ''' holding divided by the total holding, so it lies between 0 and 1 and the nonzero quotas sum
    ''' to about 1.
    ''' </summary>
    Dim Quota1 As Decimal
    Dim Quota2 As Decimal
    Dim Quota3 As Decimal
    Dim Quota4 As Decimal
    Dim Quota5 As Decimal
    Dim Quota6 As Decimal
    Dim Quota7 As Decimal
    Dim Quota8 As Decimal
    Dim Quota9 As Decimal
    Dim Quota10 As Decimal
    Dim Quota11 As Decimal
    Dim Quota12 As Decimal
    Dim Quota13 As Decimal
    Dim Quota14 As Decimal
    Dim Quota15 As Decimal
    Dim Quota16 As Decimal
    Dim Quota17 As Decimal
    Dim Quota18 As Decimal
    Dim Quota19 As Decimal
    Dim Quota20 As Decimal


    'Business events
    ''' <summary>
    ''' Buys the amount at the price the row shows, if the wallet holds the whole cost; otherwise
    ''' tells the player and changes nothing.
    ''' </summary>
    Sub BuyStock(ByVal price As Decimal, ByVal amount As Integer, ByRef holding As Integer, ByVal txtHolding As TextBox)
        ' Decimal price times Integer amount gives a Decimal cost, and an exact match is enough.
        ' For example, price 12.50 and amount 4 cost 50, so a wallet of exactly 50 buys and ends
        ' at 0. An amount of 0 always passes, changes nothing, and still refreshes the display.
        If MyWallet >= price * amount Then
            ' The wallet is debited before the holding grows, and both changes happen inside the
            ' branch that passed the check. A refused buy therefore leaves the wallet and the
            ' holding untouched.
            MyWallet -= price * amount
            ' Because holding is ByRef, this increase is written back to the HoldingN variable the
            ' click handler passed, not to a local copy.
            holding += amount
            ' Assigning the Integer to Text converts it to its plain digits, so the row's box
            ' shows the new count, such as 7.
            txtHolding.Text = holding
            ' ShowTrade reads every company's holding, so it is called only after this row's
            ' holding and the wallet have changed. This keeps the money label and all twenty quota
            ' boxes in step with the trade.
            ShowTrade()
        ElseIf lang = "ENG" Then
            MsgBox("You do not have enough money to buy " & amount & " shares.", MsgBoxStyle.Exclamation, "Stock War Buy")
        ElseIf lang = "KOR" Then
            MsgBox(amount & "주를 매입하기에는 돈이 부족합니다.", MsgBoxStyle.Exclamation, "주식 전쟁 매입")
        End If
    End Sub

    ''' <summary>
    ''' Sells the amount at the sell price the row shows, if that many shares are held; otherwise
    ''' tells the player and changes nothing.
    ''' </summary>
    Sub SellStock(ByVal price As Decimal, ByVal amount As Integer, ByRef holding As Integer, ByVal txtHolding As TextBox)
        ' Selling every share is allowed: with a holding of 5 and an amount of 5, the check passes
        ' and the holding ends at 0. Asking for 6 shows the refusal instead.
        If holding >= amount Then
            ' Unlike a buy, a sale needs no wallet check. The proceeds, price times amount, are
            ' simply added; for example, a sell price of 8 on 5 shares adds 40.
            MyWallet += price * amount
            ' This decrease goes back to the caller's HoldingN through ByRef, just as in BuyStock,
            ' and it happens before ShowTrade recomputes the quotas.
            holding -= amount
            txtHolding.Text = holding
            ShowTrade()
        ElseIf lang = "ENG" Then
            MsgBox("You do not hold " & amount & " shares to sell.", MsgBoxStyle.Exclamation, "Stock War Sell")
        ElseIf lang = "KOR" Then
            MsgBox("매도할 주식 " & amount & "주를 보유하고 있지 않습니다.", MsgBoxStyle.Exclamation, "주식 전쟁 매도")
        End If
    End Sub

    ''' <summary>
    ''' After a trade: shows the wallet, and sets each company's quota to its share of all the shares
    ''' held (0 when nothing is held).
    ''' </summary>
    Sub ShowTrade()
        ' If lang is neither ENG nor KOR, lblMoney keeps its old text. The quotas below are still
        ' recomputed, because that part does not depend on language.
        If lang = "ENG" Then
            ' The "C" format follows the current culture's currency symbol, separators and decimal
            ' places, so the same wallet value can look different on other machines.
            lblMoney.Text = MyWallet.ToString("C")
        ElseIf lang = "KOR" Then
            ' In this custom pattern, ￦ and the trailing K are printed as literal characters. The
            ' # and , placeholders group thousands and show at most two decimals without trailing
            ' zeros. For example, 1234.5 is shown as ￦1,234.5K.
            lblMoney.Text = MyWallet.ToString("￦##,##.##K")
        End If
        ' Math.Max raises the total to at least 1. When nothing is held, every quota becomes 0 / 1
        ' = 0 instead of dividing by zero. Once anything is held, the real sum is used unchanged.
        Dim Total As Integer = Math.Max(1, Holding1 + Holding2 + Holding3 + Holding4 + Holding5 + Holding6 + Holding7 + Holding8 + Holding9 + Holding10 + Holding11 + Holding12 + Holding13 + Holding14 + Holding15 + Holding16 + Holding17 + Holding18 + Holding19 + Holding20)
        ' VB's / operator does floating division even on Integer operands, so the quotient is
        ' fractional before it is stored as Decimal. For example, holdings of 30 and 10 give a
        ' total of 40, so Quota1 is 0.75 and Quota2 is 0.25.
        Quota1 = Holding1 / Total
        Quota2 = Holding2 / Total
        Quota3 = Holding3 / Total
        Quota4 = Holding4 / Total
        Quota5 = Holding5 / Total
        Quota6 = Holding6 / Total
        Quota7 = Holding7 / Total
        Quota8 = Holding8 / Total
        Quota9 = Holding9 / Total
        Quota10 = Holding10 / Total
        Quota11 = Holding11 / Total
        Quota12 = Holding12 / Total
        Quota13 = Holding13 / Total
        Quota14 = Holding14 / Total
        Quota15 = Holding15 / Total
        Quota16 = Holding16 / Total
        Quota17 = Holding17 / Total
        Quota18 = Holding18 / Total
        Quota19 = Holding19 / Total
        Quota20 = Holding20 / Total
        ' The "p" format multiplies by 100 and adds the culture's percent sign, so 0.75 appears as
        ' about 75.00 %. The number of decimals and the spacing come from the current culture.
        txtQuota1.Text = Quota1.ToString("p")
        txtQuota2.Text = Quota2.ToString("p")
        txtQuota3.Text = Quota3.ToString("p")
        txtQuota4.Text = Quota4.ToString("p")
        txtQuota5.Text = Quota5.ToString("p")
        txtQuota6.Text = Quota6.ToString("p")
        txtQuota7.Text = Quota7.ToString("p")
        txtQuota8.Text = Quota8.ToString("p")
        txtQuota9.Text = Quota9.ToString("p")
        txtQuota10.Text = Quota10.ToString("p")
        txtQuota11.Text = Quota11.ToString("p")
        txtQuota12.Text = Quota12.ToString("p")
        txtQuota13.Text = Quota13.ToString("p")
        txtQuota14.Text = Quota14.ToString("p")
        txtQuota15.Text = Quota15.ToString("p")
        txtQuota16.Text = Quota16.ToString("p")
        txtQuota17.Text = Quota17.ToString("p")
        txtQuota18.Text = Quota18.ToString("p")
        txtQuota19.Text = Quota19.ToString("p")
        txtQuota20.Text = Quota20.ToString("p")
    End Sub

    Private Sub btnBuy1_Click(sender As Object, e As EventArgs) Handles btnBuy1.Click
        ' The If operator evaluates only the price it picks. NumericUpDown1.Value is a Decimal,
        ' and passing it to the Integer amount rounds any fraction to the nearest even number, so
        ' 2.5 becomes 2. Holding1 is passed ByRef, so BuyStock updates it directly.
        BuyStock(If(ChangeSwitch, BuyPrice1U, BuyPrice1), NumericUpDown1.Value, Holding1, txtHolding1)
    End Sub

    Private Sub btnBuy2_Click(sender As Object, e As EventArgs) Handles btnBuy2.Click
        ' Each row repeats row 1 with its own price pair, NumericUpDown, holding and holding box.
        ' Pairing one row's control with another row's holding would move shares between
        ' companies.
        BuyStock(If(ChangeSwitch, BuyPrice2U, BuyPrice2), NumericUpDown2.Value, Holding2, txtHolding2)
    End Sub

    Private Sub btnBuy3_Click(sender As Object, e As EventArgs) Handles btnBuy3.Click
        BuyStock(If(ChangeSwitch, BuyPrice3U, BuyPrice3), NumericUpDown3.Value, Holding3, txtHolding3)
    End Sub

    Private Sub btnBuy4_Click(sender As Object, e As EventArgs) Handles btnBuy4.Click
        BuyStock(If(ChangeSwitch, BuyPrice4U, BuyPrice4), NumericUpDown4.Value, Holding4, txtHolding4)
    End Sub

    Private Sub btnBuy5_Click(sender As Object, e As EventArgs) Handles btnBuy5.Click
        BuyStock(If(ChangeSwitch, BuyPrice5U, BuyPrice5), NumericUpDown5.Value, Holding5, txtHolding5)
    End Sub

    Private Sub btnBuy6_Click(sender As Object, e As EventArgs) Handles btnBuy6.Click
        BuyStock(If(ChangeSwitch, BuyPrice6U, BuyPrice6), NumericUpDown6.Value, Holding6, txtHolding6)
    End Sub

    Private Sub btnBuy7_Click(sender As Object, e As EventArgs) Handles btnBuy7.Click
        BuyStock(If(ChangeSwitch, BuyPrice7U, BuyPrice7), NumericUpDown7.Value, Holding7, txtHolding7)
    End Sub

    Private Sub btnBuy8_Click(sender As Object, e As EventArgs) Handles btnBuy8.Click
        BuyStock(If(ChangeSwitch, BuyPrice8U, BuyPrice8), NumericUpDown8.Value, Holding8, txtHolding8)
    End Sub

    Private Sub btnBuy9_Click(sender As Object, e As EventArgs) Handles btnBuy9.Click
        BuyStock(If(ChangeSwitch, BuyPrice9U, BuyPrice9), NumericUpDown9.Value, Holding9, txtHolding9)
    End Sub

    Private Sub btnBuy10_Click(sender As Object, e As EventArgs) Handles btnBuy10.Click
        BuyStock(If(ChangeSwitch, BuyPrice10U, BuyPrice10), NumericUpDown10.Value, Holding10, txtHolding10)
    End Sub

    Private Sub btnBuy11_Click(sender As Object, e As EventArgs) Handles btnBuy11.Click
        BuyStock(If(ChangeSwitch, BuyPrice11U, BuyPrice11), NumericUpDown11.Value, Holding11, txtHolding11)
    End Sub

    Private Sub btnBuy12_Click(sender As Object, e As EventArgs) Handles btnBuy12.Click
        BuyStock(If(ChangeSwitch, BuyPrice12U, BuyPrice12), NumericUpDown12.Value, Holding12, txtHolding12)
    End Sub

    Private Sub btnBuy13_Click(sender As Object, e As EventArgs) Handles btnBuy13.Click
        BuyStock(If(ChangeSwitch, BuyPrice13U, BuyPrice13), NumericUpDown13.Value, Holding13, txtHolding13)
    End Sub

    Private Sub btnBuy14_Click(sender As Object, e As EventArgs) Handles btnBuy14.Click
        BuyStock(If(ChangeSwitch, BuyPrice14U, BuyPrice14), NumericUpDown14.Value, Holding14, txtHolding14)
    End Sub

    Private Sub btnBuy15_Click(sender As Object, e As EventArgs) Handles btnBuy15.Click
        BuyStock(If(ChangeSwitch, BuyPrice15U, BuyPrice15), NumericUpDown15.Value, Holding15, txtHolding15)
    End Sub

    Private Sub btnBuy16_Click(sender As Object, e As EventArgs) Handles btnBuy16.Click
        BuyStock(If(ChangeSwitch, BuyPrice16U, BuyPrice16), NumericUpDown16.Value, Holding16, txtHolding16)
    End Sub

    Private Sub btnBuy17_Click(sender As Object, e As EventArgs) Handles btnBuy17.Click
        BuyStock(If(ChangeSwitch, BuyPrice17U, BuyPrice17), NumericUpDown17.Value, Holding17, txtHolding17)
    End Sub

    Private Sub btnBuy18_Click(sender As Object, e As EventArgs) Handles btnBuy18.Click
        BuyStock(If(ChangeSwitch, BuyPrice18U, BuyPrice18), NumericUpDown18.Value, Holding18, txtHolding18)
    End Sub

    Private Sub btnBuy19_Click(sender As Object, e As EventArgs) Handles btnBuy19.Click
        BuyStock(If(ChangeSwitch, BuyPrice19U, BuyPrice19), NumericUpDown19.Value, Holding19, txtHolding19)
    End Sub

    Private Sub btnBuy20_Click(sender As Object, e As EventArgs) Handles btnBuy20.Click
        ' This is the last buy row. A new company needs another handler of this shape, plus its
        ' own price, Max, Min and Quota fields, its holding, and its line in ShowTrade's total.
        BuyStock(If(ChangeSwitch, BuyPrice20U, BuyPrice20), NumericUpDown20.Value, Holding20, txtHolding20)
    End Sub

    Private Sub btnSell1_Click(sender As Object, e As EventArgs) Handles btnSell1.Click
        ' The Sell button reads the same NumericUpDown as the Buy button in its row, so one amount
        ' box sets the size of trades in both directions. ChangeSwitch picks between SellPrice1U
        ' and SellPrice1 just as it does for buying.
        SellStock(If(ChangeSwitch, SellPrice1U, SellPrice1), NumericUpDown1.Value, Holding1, txtHolding1)
    End Sub

    Private Sub btnSell2_Click(sender As Object, e As EventArgs) Handles btnSell2.Click
        SellStock(If(ChangeSwitch, SellPrice2U, SellPrice2), NumericUpDown2.Value, Holding2, txtHolding2)
    End Sub

    Private Sub btnSell3_Click(sender As Object, e As EventArgs) Handles btnSell3.Click
        SellStock(If(ChangeSwitch, SellPrice3U, SellPrice3), NumericUpDown3.Value, Holding3, txtHolding3)
    End Sub

    Private Sub btnSell4_Click(sender As Object, e As EventArgs) Handles btnSell4.Click
        SellStock(If(ChangeSwitch, SellPrice4U, SellPrice4), NumericUpDown4.Value, Holding4, txtHolding4)
    End Sub

    Private Sub btnSell5_Click(sender As Object, e As EventArgs) Handles btnSell5.Click
        SellStock(If(ChangeSwitch, SellPrice5U, SellPrice5), NumericUpDown5.Value, Holding5, txtHolding5)
    End Sub

    Private Sub btnSell6_Click(sender As Object, e As EventArgs) Handles btnSell6.Click
        SellStock(If(ChangeSwitch, SellPrice6U, SellPrice6), NumericUpDown6.Value, Holding6, txtHolding6)
    End Sub

    Private Sub btnSell7_Click(sender As Object, e As EventArgs) Handles btnSell7.Click
        SellStock(If(ChangeSwitch, SellPrice7U, SellPrice7), NumericUpDown7.Value, Holding7, txtHolding7)
    End Sub

    Private Sub btnSell8_Click(sender As Object, e As EventArgs) Handles btnSell8.Click
        SellStock(If(ChangeSwitch, SellPrice8U, SellPrice8), NumericUpDown8.Value, Holding8, txtHolding8)
    End Sub

    Private Sub btnSell9_Click(sender As Object, e As EventArgs) Handles btnSell9.Click
        SellStock(If(ChangeSwitch, SellPrice9U, SellPrice9), NumericUpDown9.Value, Holding9, txtHolding9)
    End Sub

    Private Sub btnSell10_Click(sender As Object, e As EventArgs) Handles btnSell10.Click
        SellStock(If(ChangeSwitch, SellPrice10U, SellPrice10), NumericUpDown10.Value, Holding10, txtHolding10)
    End Sub

    Private Sub btnSell11_Click(sender As Object, e As EventArgs) Handles btnSell11.Click
        SellStock(If(ChangeSwitch, SellPrice11U, SellPrice11), NumericUpDown11.Value, Holding11, txtHolding11)
    End Sub

    Private Sub btnSell12_Click(sender As Object, e As EventArgs) Handles btnSell12.Click
        SellStock(If(ChangeSwitch, SellPrice12U, SellPrice12), NumericUpDown12.Value, Holding12, txtHolding12)
    End Sub

    Private Sub btnSell13_Click(sender As Object, e As EventArgs) Handles btnSell13.Click
        SellStock(If(ChangeSwitch, SellPrice13U, SellPrice13), NumericUpDown13.Value, Holding13, txtHolding13)
    End Sub

    Private Sub btnSell14_Click(sender As Object, e As EventArgs) Handles btnSell14.Click
        SellStock(If(ChangeSwitch, SellPrice14U, SellPrice14), NumericUpDown14.Value, Holding14, txtHolding14)
    End Sub

    Private Sub btnSell15_Click(sender As Object, e As EventArgs) Handles btnSell15.Click
        SellStock(If(ChangeSwitch, SellPrice15U, SellPrice15), NumericUpDown15.Value, Holding15, txtHolding15)
    End Sub

    Private Sub btnSell16_Click(sender As Object, e As EventArgs) Handles btnSell16.Click
        SellStock(If(ChangeSwitch, SellPrice16U, SellPrice16), NumericUpDown16.Value, Holding16, txtHolding16)
    End Sub

    Private Sub btnSell17_Click(sender As Object, e As EventArgs) Handles btnSell17.Click
        SellStock(If(ChangeSwitch, SellPrice17U, SellPrice17), NumericUpDown17.Value, Holding17, txtHolding17)
    End Sub

    Private Sub btnSell18_Click(sender As Object, e As EventArgs) Handles btnSell18.Click
        SellStock(If(ChangeSwitch, SellPrice18U, SellPrice18), NumericUpDown18.Value, Holding18, txtHolding18)
    End Sub

    Private Sub btnSell19_Click(sender As Object, e As EventArgs) Handles btnSell19.Click
        SellStock(If(ChangeSwitch, SellPrice19U, SellPrice19), NumericUpDown19.Value, Holding19, txtHolding19)
    End Sub

    Private Sub btnSell20_Click(sender As Object, e As EventArgs) Handles btnSell20.Click
        ' As in every sell row, the chosen sell price is used only if Holding20 covers the amount.
        ' Otherwise SellStock leaves the wallet, the holding and the quotas exactly as they were.
        SellStock(If(ChangeSwitch, SellPrice20U, SellPrice20), NumericUpDown20.Value, Holding20, txtHolding20)
    End Sub
End Class
