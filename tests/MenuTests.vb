''' <summary>
''' Drives the market form's menus, and the cheat, calculator and rules windows they open, through
''' their click handlers, using the default form instances under Forms. OpenCheat and Enter wrap the
''' cheat dialog: they fill both answer boxes, click OK and return the message texts, so each cheat
''' test can check the message as well as the market fields the cheat changed.
''' </summary>
Public Class MenuTests
    Inherits FormsTest

    Private Function OpenCheat(market As StockWar.frmMain) As StockWar.frmCheat
        Raise(market, "menuSettingsCheat_Click")
        Assert.True(Forms.frmCheat.Visible)
        Return Forms.frmCheat
    End Function

    Private Shared Function Enter(cheat As StockWar.frmCheat, first As String, second As String) As List(Of String)
        cheat.txtFirstAnswer.Text = first
        cheat.txtSecondAnswer.Text = second
        ' The message texts collected during the OK click are returned to the test.
        Return Boxes(Sub() Raise(cheat, "btnOK_Click"))
    End Function

    <Fact>
    Public Sub Cheat_GreatCreator_AddsAHundredThousandToTheWalletOnTheMarketScreen()
        Dim market = SteadyMarket()
        Dim cheat = OpenCheat(market)

        ' The cheat code is split across the two answer boxes.
        Dim shown = Enter(cheat, "GREATC", "REATOR")

        Assert.Equal({"Stock War Cheat: Success. You picked up $100,000 on the street."}, shown)
        Assert.Equal(110000D, market.MyWallet)
        Assert.Equal("$110,000.00", market.lblMoney.Text)
        ' A successful cheat clears the first answer box, while a wrong code leaves both boxes as
        ' they were.
        Assert.Equal("", cheat.txtFirstAnswer.Text)
        ' CheaterCount counts successful cheats only; a wrong code adds nothing.
        Assert.Equal(1, market.CheaterCount)
    End Sub

    <Fact>
    Public Sub Cheat_WrongCode_ShowsTheErrorAndChangesNothing()
        Dim market = SteadyMarket()
        Dim cheat = OpenCheat(market)

        Dim shown = Enter(cheat, "GREATC", "REATOX")

        Assert.Equal({"Stock War Cheat: Oops, that does not work. Make sure you type it correctly."}, shown)
        Assert.Equal(10000D, market.MyWallet)
        Assert.Equal(0, market.CheaterCount)
        Assert.Equal(0.035D, market.TaxRate)
        Assert.Equal("REATOX", cheat.txtSecondAnswer.Text)
    End Sub

    <Fact>
    Public Sub Cheat_TaxAndPromotion_ChangeTheRatesTheGameUses()
        Dim market = SteadyMarket()
        Dim cheat = OpenCheat(market)

        ' Two cheats in a row: the tax rate becomes 93.5% of itself, and the salary rises by a
        ' quarter, from 500 to 625.
        Enter(cheat, "IHATEH", "IGHTAX")
        Enter(cheat, "IAMPRO", "MOTEDX")
        EndDay(market, "Wednesday")

        Assert.Equal(0.035D * 0.935D, market.TaxRate)
        Assert.Equal(625, market.intSalary)
        Dim buy = CDec(Field(market, "BuyPrice1"))
        ' The next day's sell price already uses the lowered tax rate.
        Assert.Equal(Math.Round(buy - buy * market.TaxRate, 2, MidpointRounding.AwayFromZero), CDec(Field(market, "SellPrice1")))
        Assert.Equal(2, market.CheaterCount)
    End Sub

    <Fact>
    Public Sub Cheat_Tsunami_LowersToyotaOnTheNextWeekdayUpdate()
        Dim market = SteadyMarket()
        Dim toyota = CDec(Field(market, "BuyPrice5"))
        Dim apple = CDec(Field(market, "BuyPrice1"))

        ' One use of the code sets the tsunami event's strength to 1.
        Enter(OpenCheat(market), "TSUNAM", "IINJPN")
        EndDay(market, "Wednesday")

        Assert.Equal(1, market.TsunamiJapan)
        ' Toyota falls by exactly 2% with no rounding, while Apple stays unchanged under the
        ' steady generator, so only the event moves Toyota.
        Assert.Equal(toyota * 0.98D, CDec(Field(market, "BuyPrice5")))
        Assert.Equal(apple, CDec(Field(market, "BuyPrice1")))
        Assert.Equal((toyota * 0.98D).ToString("C"), market.txtBuyPrice5.Text)
    End Sub

    <Fact>
    Public Sub Calculator_WorksOutEachOperation_ChainsResults_ClearsAndTicksOneColour()
        Raise(SteadyMarket(), "menuToolsCalculator_Click")
        Dim calc = Forms.frmCalculator
        Assert.True(calc.Visible)
        ' press splits a space-separated list of keys and raises each btn<Key>_Click in order.
        Dim press = Sub(keys As String) Array.ForEach(keys.Split(" "c), Sub(key) Raise(calc, "btn" & key & "_Click"))

        ' Worked: 12 × 3 = 36, and since Result chains into the next operation, Add Four then
        ' gives 40.
        press("One Two Multiply Three Result")
        Assert.Equal("36", calc.RichTextBox1.Text)
        press("Add Four Result")
        Assert.Equal("40", calc.RichTextBox1.Text)
        press("Divide")
        ' While an operator is pending, the operator buttons stay disabled until Clear.
        Assert.False(calc.btnAdd.Enabled)
        press("Clear")
        Assert.Equal("", calc.RichTextBox1.Text)
        Assert.True(calc.btnAdd.Enabled)
        press("Nine Substract Four Result")
        Assert.Equal("5", calc.RichTextBox1.Text)
        press("Clear One Divide Four Result")
        ' 1 divided by 4 shows 0.25, not an integer result.
        Assert.Equal("0.25", calc.RichTextBox1.Text)

        Raise(calc, "mnuSettingsColorRed_Click")
        ' The colour items act as a single choice, so only the last one clicked stays checked.
        Raise(calc, "mnuSettingsColorPink_Click")
        Assert.Equal(Drawing.Color.Pink, calc.BackColor)
        Assert.True(calc.mnuSettingsColorPink.Checked)
        Assert.False(calc.mnuSettingsColorRed.Checked)
        Raise(calc, "mnuFileExit_Click")
        Assert.True(calc.IsDisposed)
    End Sub

    <Fact>
    Public Sub Menus_OpenTheirWindowsInThePlayersLanguage()
        ' Korean is set first, and each window takes the language when it opens.
        Raise(Forms.frmLogin, "menuSettingsLanguageKorean_Click")
        Dim market = SteadyMarket()

        Raise(market, "menuHelpRules_Click")
        Raise(market, "menuSettingsCheat_Click")
        Raise(market, "menuToolsCalculator_Click")

        Assert.Equal("주식 전쟁 규칙", Forms.frmRule.Text)
        Assert.Equal("주식 전쟁 치트", Forms.frmCheat.Text)
        Assert.Equal("확인", Forms.frmCheat.btnOK.Text)
        Assert.Equal("계산기", Forms.frmCalculator.Text)
        Assert.True(Forms.frmRule.Visible AndAlso Forms.frmCalculator.Visible)
    End Sub

    <Fact>
    Public Sub Exit_ClosesTheMarketScreenAndTheHiddenLoginForm()
        Dim login = Forms.frmLogin
        login.Show()
        Dim market = SteadyMarket()
        Assert.False(login.Visible)

        ' Exit closes the market form and also the hidden login form, leaving no open forms at
        ' all.
        Raise(market, "menuFileExit_Click")

        Assert.True(market.IsDisposed)
        Assert.True(login.IsDisposed)
        Assert.Empty(Application.OpenForms)
    End Sub
End Class
