''' <summary>
''' Drives the market form's level badge, clock, calendar and salary through their handlers, then
''' checks labels, images and fields. Most tests start from SteadyMarket, and several replace the
''' form's rand field with a Steady value so that price moves can be predicted exactly. EndDay is
''' given the name of the weekday being ended, and its result is compared with the expected message
''' texts. One test runs the real timers instead and pumps the message loop so that ticks arrive.
''' </summary>
Public Class ClockTests
    Inherits FormsTest

    <Fact>
    Public Sub LevelUpdater_ShowsTheNameAndTheBadgeOfTheWalletsLevel()
        Dim market = SteadyMarket("Alex")
        ' Each pair is a wallet amount and the badge expected for it. The amounts sit on the
        ' thresholds, so 19999.99 must still show no badge while 20000 shows Bronze, and the same
        ' holds at 50000, 100000, 250000, 500000 and 1000000.
        Dim levels = {(19999.99D, market.PicLevelNone), (20000D, market.PicLevelBronze), (50000D, market.PicLevelSilver),
                      (100000D, market.PicLevelGold), (250000D, market.PicLevelEmerald), (500000D, market.PicLevelDiamond),
                      (1000000D, market.PicLevelRainbow)}

        For Each level In levels
            market.MyWallet = level.Item1
            Raise(market, "TimerLevelUpdater_Tick")
            ' Assert.Same compares references, so PicLevel must take the very image object of the
            ' matching hidden picture box.
            Assert.Same(level.Item2.BackgroundImage, market.PicLevel.BackgroundImage)
        Next
        Assert.Equal("Alex", market.lblUser.Text)
        Assert.True(market.PicLevel.Visible)
    End Sub

    ''' <summary>
    ''' Runs the message loop for about 400 ms in 10 ms steps, so the form's real timers can fire
    ''' between the assertions.
    ''' </summary>
    Private Shared Sub Pump()
        Dim until = DateTime.Now.AddMilliseconds(400)
        Do While DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    <Fact>
    Public Sub ClockIcon_PausesTheCalendar_AndASecondClickResumesIt()
        Dim market = LogIn()

        ' The first click pauses the clock, so the calendar text captured here must survive a
        ' whole pump unchanged.
        Raise(market, "PicTime_Click")
        Dim paused = market.lblCalender.Text
        Pump()

        Assert.Equal(paused, market.lblCalender.Text)
        ' While the clock is paused, the icon shows the start image; while it runs, it shows the
        ' pause image.
        Assert.Same(market.PicStart.BackgroundImage, market.PicTime.BackgroundImage)

        Raise(market, "PicTime_Click")
        Pump()

        ' After resuming, at least one calendar tick must land within the 400 ms pump.
        Assert.NotEqual(paused, market.lblCalender.Text)
        Assert.Same(market.PicPause.BackgroundImage, market.PicTime.BackgroundImage)
    End Sub

    <Fact>
    Public Sub Calendar_PassesADayAfter1200Ticks_AndMovesTheWeekdayOn()
        Dim market = SteadyMarket()
        ' Starting at midnight makes a day exactly 1200 ticks, which is 72 game seconds per tick
        ' (86400 / 1200).
        market.lblCalender.Text = "1/1/2014 12:00:00 AM"

        For tick = 1 To 1199
            Raise(market, "TimerCalender_Tick")
        Next
        ' After 1199 ticks the day must not have turned yet.
        Assert.Equal("Wednesday", market.lblWeekday.Text)
        Raise(market, "TimerCalender_Tick")

        ' The 1200th tick turns the date, writes it without a time part, moves the weekday on and
        ' resets TimerCount to 0.
        Assert.Equal("1/2/2014", market.lblCalender.Text)
        Assert.Equal("Thursday", market.lblWeekday.Text)
        Assert.Equal(0, Field(market, "TimerCount"))
    End Sub

    <Fact>
    Public Sub Weekdays_MovePricesWithTheChangeItsColourAndTheWeeksRange()
        Dim market = SteadyMarket()
        ' Before any day has ended, the opening prices are held in the U series.
        Dim opening = CDec(Field(market, "BuyPrice1U"))

        ' With the generator fixed at 0.9, Apple, a Huge company, is expected to rise by exactly
        ' 4%; with 0.1 later on, it is expected to fall by 4%.
        SetField(market, "rand", New Steady(0.9))
        ' Rows 2 and 3 have their holding boxes centred here, and after the day both of their
        ' buttons are expected to be disabled while row 1 stays enabled.
        market.txtHolding2.TextAlign = HorizontalAlignment.Center
        market.txtHolding3.TextAlign = HorizontalAlignment.Center
        EndDay(market, "Wednesday")
        ' After one day block, the current prices sit in the series without U.
        Dim risen = CDec(Field(market, "BuyPrice1"))

        Assert.False(market.btnBuy2.Enabled Or market.btnSell2.Enabled Or market.btnBuy3.Enabled Or market.btnSell3.Enabled)
        Assert.True(market.btnBuy1.Enabled)

        ' Worked: an opening price of 800.00 becomes 832.00, rounded to cents away from zero.
        Assert.Equal(Math.Round(opening * 1.04D, 2, MidpointRounding.AwayFromZero), risen)
        Assert.Equal((risen - opening).ToString("n2"), market.txtChange1.Text)
        ' A rise shows in red with the increase image, and the fall checked below shows in blue
        ' with the decrease image.
        Assert.Equal(Drawing.Color.Red, market.txtChange1.ForeColor)
        Assert.Same(market.PicIncrease.BackgroundImage, market.PictureBox1.BackgroundImage)
        Assert.Equal(risen.ToString("C"), market.txtBuyPrice1.Text)
        ' The week's max follows the new high, while the min keeps the opening price.
        Assert.Equal(risen.ToString("C"), market.txtWeekMax1.Text)
        Assert.Equal(opening.ToString("C"), market.txtWeekMin1.Text)

        SetField(market, "rand", New Steady(0.1))
        EndDay(market, "Thursday")
        ' The second day block switches the current prices back to the U series.
        Dim fallen = CDec(Field(market, "BuyPrice1U"))

        Assert.Equal("Friday", market.lblWeekday.Text)
        Assert.Equal(Math.Round(risen * 0.96D, 2, MidpointRounding.AwayFromZero), fallen)
        Assert.Equal(Drawing.Color.Blue, market.txtChange1.ForeColor)
        Assert.Same(market.PicDecrease.BackgroundImage, market.PictureBox1.BackgroundImage)
        Assert.Equal(fallen.ToString("C"), market.txtWeekMin1.Text)
        Assert.Equal(risen.ToString("C"), market.txtWeekMax1.Text)
    End Sub

    <Fact>
    Public Sub Weekend_ClosesTheMarket_SundayRestartsTheWeek_MondayOpensIt()
        Dim market = SteadyMarket()
        ' With the generator fixed at 0.9, Thursday's price is 4% above the opening.
        SetField(market, "rand", New Steady(0.9))
        EndDay(market, "Wednesday")
        Dim thursday = CDec(Field(market, "BuyPrice1"))

        ' Ending Friday brings Saturday: the market closes, the buy and sell buttons are disabled,
        ' and the change resets to "0" with the unchanged image.
        EndDay(market, "Friday")

        Assert.Equal("Closed", market.lblStatus.Text)
        Assert.Same(market.PicClosed.BackgroundImage, market.PicStatus.BackgroundImage)
        Assert.False(market.btnBuy1.Enabled)
        Assert.False(market.btnSell20.Enabled)
        Assert.Equal("0", market.txtChange1.Text)
        Assert.Same(market.PicUnchanged.BackgroundImage, market.PictureBox1.BackgroundImage)

        ' Ending Saturday collapses the week range onto Thursday's last price, which starts the
        ' new week.
        EndDay(market, "Saturday")

        Assert.Equal(thursday.ToString("C"), market.txtWeekMin1.Text)
        Assert.Equal(thursday.ToString("C"), market.txtWeekMax1.Text)

        ' Ending Sunday opens Monday. The first move applies 4% to Thursday's price, so the
        ' weekend moved nothing, and after four day blocks the U series is current again.
        EndDay(market, "Sunday")

        Assert.Equal("Open", market.lblStatus.Text)
        Assert.Same(market.PicOpen.BackgroundImage, market.PicStatus.BackgroundImage)
        Assert.True(market.btnBuy1.Enabled AndAlso market.btnSell20.Enabled)
        Assert.Equal(Math.Round(thursday * 1.04D, 2, MidpointRounding.AwayFromZero), CDec(Field(market, "BuyPrice1U")))
    End Sub

    <Fact>
    Public Sub Korean_WeekdaysCycleInKorean_AndSaturdayCloses()
        ' Korean is chosen on the login form before the market is built, because the market takes
        ' its language when it is constructed.
        Raise(Forms.frmLogin, "menuSettingsLanguageKorean_Click")
        Dim market = SteadyMarket()

        EndDay(market, "수요일")
        Assert.Equal("목요일", market.lblWeekday.Text)
        Assert.Equal("개장중", market.lblStatus.Text)

        EndDay(market, "금요일")
        Assert.Equal("토요일", market.lblWeekday.Text)
        Assert.Equal("폐장중", market.lblStatus.Text)
    End Sub

    <Fact>
    Public Sub Salary_LandsOnThe31stDay()
        Dim market = SteadyMarket()
        ' Starting from 29, the first day ends with no message, and the second pays the salary and
        ' resets the count to 0.
        SetField(market, "SalaryCount", 29)

        Assert.Empty(EndDay(market, "Wednesday"))
        Dim shown = EndDay(market, "Thursday")

        Assert.Equal({"Stock War Salary: You have received monthly salary $500."}, shown)
        ' Worked: 10000 + 500 = 10500.
        Assert.Equal(10500D, market.MyWallet)
        Assert.Equal("$10,500.00", market.lblMoney.Text)
        Assert.Equal(0, Field(market, "SalaryCount"))
    End Sub

    <Fact>
    Public Sub EventDays_GiveTheirBonusAtMidnight()
        Dim market = SteadyMarket()

        ' One 72-second tick from 11:58:48 PM reaches exactly midnight, so a single tick enters
        ' each event day.
        market.lblCalender.Text = "3/27/2014 11:58:48 PM"
        Dim started = Boxes(Sub() Raise(market, "TimerCalender_Tick"))
        market.lblCalender.Text = "4/1/2014 11:58:48 PM"
        Dim birthday = Boxes(Sub() Raise(market, "TimerCalender_Tick"))

        Assert.Equal({"Stock War Notification: 3/28/2014" & vbLf & "Stock War project has been started! (Event Bonus: +10 bucks)"}, started)
        Assert.Equal({"Stock War Notification: 4/2/2014" & vbLf & "Hooray~ it is birthday of Stock War! (Event Bonus: +10 bucks)"}, birthday)
        ' Worked: each event day adds 10, so 10000 + 10 + 10 = 10020.
        Assert.Equal(10020D, market.MyWallet)
        Assert.Equal("$10,020.00", market.lblMoney.Text)
    End Sub
End Class
