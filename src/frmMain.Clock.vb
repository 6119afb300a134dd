Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Advances the game by one tick. The in-game date is kept in lblCalender.Text: each tick
    ''' parses that text as a date, adds 72 seconds and writes the result back, so the label must
    ''' always hold text the current culture can read as a date. The day block below runs once every
    ''' 1200 ticks. 72 s × 1200 = 86,400 s, exactly one day, so the date label and the weekday label
    ''' advance together.
    ''' </summary>
    Private Sub TimerCalender_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCalender.Tick

        'Set Stock War Launched Date
        lblCalender.Text = DateAdd("s", 72, lblCalender.Text)

        ' These are plain string comparisons against the label text. A Date converted to text
        ' drops its time part only when the time is exactly midnight, so each bonus fires on a
        ' single tick of the matching date. It fires only if the start time is a whole number of
        ' 72-second steps from midnight, and only if the culture's short date renders in this
        ' month/day/year form.
        If lblCalender.Text = "3/28/2014" Then
            ' A lang value other than "ENG" or "KOR" skips both the message and the bonus.
            If lang = "ENG" Then
                ' The date printed here has no time part, since the match above only succeeds at
                ' midnight.
                MsgBox(lblCalender.Text & vbLf & "Stock War project has been started! (Event Bonus: +10 bucks)", vbOKOnly, "Stock War Notification")

                ' The wallet is credited inside each language branch. Ten units match the Korean
                ' message because the Korean display reads one unit as a thousand won, as the K
                ' suffix shows.
                MyWallet = MyWallet + 10
                ' "C" uses the current culture's currency symbol and decimal digits, so the dollar
                ' sign appears only under a culture that uses it.
                lblMoney.Text = MyWallet.ToString("C")
            ElseIf lang = "KOR" Then
                ' MsgBox is modal, so the rest of this tick waits until the player closes the box,
                ' including the wallet credit below. The date label already holds the new value
                ' while the notice is on screen.
                MsgBox(lblCalender.Text & vbLf & "오늘은 주식 전쟁 개발이 시작된 날입니다. (이벤트 보너스: +1만원)", vbOKOnly, "주식 전쟁 알림")

                ' MyWallet is the same field that TimerLevelUpdater_Tick reads on each of its
                ' ticks. This credit can therefore lift the level badge once the wallet crosses
                ' one of that method's thresholds, such as 20,000.
                MyWallet = MyWallet + 10
                ' In this custom format each # prints a digit only when needed. For example,
                ' 1234.5 shows as "￦1,234.5K" and zero shows as "￦K".
                lblMoney.Text = MyWallet.ToString("￦##,##.##K")
            End If

        ElseIf lblCalender.Text = "4/2/2014" Then
            ' The same single-tick rule as the earlier date applies to this one.
            If lang = "ENG" Then
                ' Both event dates sit in one If/ElseIf chain, so at most one notice and one
                ' credit happen on a tick. The label holds a single date at a time, so both dates
                ' could never match together in any case.
                MsgBox(lblCalender.Text & vbLf & "Hooray~ it is birthday of Stock War! (Event Bonus: +10 bucks)", vbOKOnly, "Stock War Notification")

                ' A run that passes both event dates collects 20 units in bonuses, 10 from each,
                ' provided lang is one of the two values tested. This comes on top of any salary
                ' paid in the same period.
                MyWallet = MyWallet + 10
                ' The label is rebuilt from the whole of MyWallet rather than adjusted by the
                ' bonus, so it always shows the full balance. For example, a wallet of 100 becomes
                ' 110 and shows as "$110.00" under a US culture.
                lblMoney.Text = MyWallet.ToString("C")
            ElseIf lang = "KOR" Then
                ' The Korean notice for the second date follows the same layout as the first: the
                ' matched date, a line feed, then the text. Both Korean event notices use the same
                ' title.
                MsgBox(lblCalender.Text & vbLf & "오늘은 주식 전쟁 개발이 완료된 날입니다. (이벤트 보너스: +1만원)", vbOKOnly, "주식 전쟁 알림")

                ' The credit is the same 10 units as in the English branch, so the chosen language
                ' changes only what is shown, never how much money is added.
                MyWallet = MyWallet + 10
                ' The wallet format has a group separator, which the price-box formats lack. Under
                ' a culture that groups digits with commas, 12345 shows here as "￦12,345K".
                lblMoney.Text = MyWallet.ToString("￦##,##.##K")
            End If
        End If


        'Refresh Stock War every 20 minutes
        TimerCount = TimerCount + 1


        ' This is an equality test: the block runs when the counter reaches exactly 1200, and
        ' TimerCount returns to 0 at the end of the block.
        If TimerCount = 1200 Then 'If 20 minutes has passed
            ' SalaryCount counts day blocks, not calendar months.
            SalaryCount = SalaryCount + 1

            ' Salary lands on every 31st day block (days 31, 62, 93, ...), whatever month lengths
            ' the date label passes through.
            If SalaryCount = 31 Then 'Give player salary every ~1 month
                ' The salary is credited before the language test, so the wallet grows on a pay
                ' day even when lang is neither value. Only the notice and the label refresh
                ' depend on the language.
                MyWallet = MyWallet + intSalary

                ' The notice is shown before the label refresh, so while the box is open the
                ' wallet label still shows the balance from before the salary was added.
                If lang = "ENG" Then
                    ' The message shows intSalary unformatted, while the wallet label uses "C".
                    MsgBox("You have received monthly salary $" & intSalary & ".", MsgBoxStyle.Information, "Stock War Salary")
                    ' As with the bonuses, the label shows the whole balance. For example, a
                    ' wallet of 1,000 and an intSalary of 250 show as "$1,250.00" under a US
                    ' culture.
                    lblMoney.Text = MyWallet.ToString("C")
                ElseIf lang = "KOR" Then
                    ' The amount is followed by a literal ",000", so an intSalary of 300 reads as
                    ' ￦300,000 in the message. The wallet label shows the same number of units.
                    MsgBox("이번달 월급으로 ￦" & intSalary & ",000원을 받았습니다.", MsgBoxStyle.Information, "주식 전쟁 월급")
                    ' This shows 1234.5 as "￦1,234.5K".
                    lblMoney.Text = MyWallet.ToString("￦##,##.##K")
                End If

                ' Resetting here keeps SalaryCount between 0 and 30 outside this block.
                SalaryCount = 0
            End If


            'Change Calendar Days
            If lang = "ENG" Then

                ' The label holds a weekday name in the current language. A name that matches none
                ' of the seven, such as one left over in the other language, leaves the day
                ' unchanged.
                If lblWeekday.Text = "Monday" Then
                    ' Each branch moves the day on by exactly one step. The ElseIf chain stops at
                    ' its first match, so a name written here is not matched again in the same
                    ' block.
                    lblWeekday.Text = "Tuesday"

                ElseIf lblWeekday.Text = "Tuesday" Then
                    ' The comparison is against the exact label text, so a name with a leading
                    ' space would match no branch and the day would not advance.
                    lblWeekday.Text = "Wednesday"

                ElseIf lblWeekday.Text = "Wednesday" Then
                    lblWeekday.Text = "Thursday"

                ElseIf lblWeekday.Text = "Thursday" Then
                    ' Friday advances to Saturday, which sends this same block into the
                    ' closed-market path below and skips the price step.
                    lblWeekday.Text = "Friday"

                ElseIf lblWeekday.Text = "Friday" Then
                    lblWeekday.Text = "Saturday"

                ElseIf lblWeekday.Text = "Saturday" Then
                    ' Saturday to Sunday keeps the market closed. The Sunday test near the end of
                    ' the block then resets each stock's weekly high and low.
                    lblWeekday.Text = "Sunday"

                ElseIf lblWeekday.Text = "Sunday" Then
                    ' Sunday wraps to Monday, which closes the seven-day loop. The block that
                    ' produces Monday is the first after the weekend to step prices.
                    lblWeekday.Text = "Monday"

                End If

            ElseIf lang = "KOR" Then
                ' Korean names cycle the same way. The open/closed and price checks below test the
                ' names of both languages.
                If lblWeekday.Text = "월요일" Then
                    ' The Korean chain follows the same order as the English one, one step per
                    ' block, so both languages walk the same seven-day cycle.
                    lblWeekday.Text = "화요일"

                ElseIf lblWeekday.Text = "화요일" Then
                    lblWeekday.Text = "수요일"

                ElseIf lblWeekday.Text = "수요일" Then
                    lblWeekday.Text = "목요일"

                ElseIf lblWeekday.Text = "목요일" Then
                    ' This step produces the Korean Friday, the last name in the weekday list that
                    ' allows a price step.
                    lblWeekday.Text = "금요일"

                ElseIf lblWeekday.Text = "금요일" Then
                    lblWeekday.Text = "토요일"

                ElseIf lblWeekday.Text = "토요일" Then
                    ' The Korean Saturday steps to Sunday. The closed-market test and the weekly
                    ' reset below both look for Sunday by name in either language.
                    lblWeekday.Text = "일요일"

                ElseIf lblWeekday.Text = "일요일" Then
                    ' The Korean Sunday wraps to Monday exactly as the English chain does, so a
                    ' week lasts seven day blocks in either language.
                    lblWeekday.Text = "월요일"

                End If
            End If

            ' This check runs after the day has advanced, so the status reflects the new day.
            ' Names in both languages are tested, whatever lang holds.
            If lblWeekday.Text = "Sunday" Or lblWeekday.Text = "Saturday" Or lblWeekday.Text = "일요일" Or lblWeekday.Text = "토요일" Then
                'Market Closed
                BuySellEnabledFalse()

                ' With any other lang value the status text keeps its old value, while the colour
                ' and image below still change.
                If lang = "ENG" Then
                    ' The status written on a weekend block stays until the next weekday block
                    ' rewrites it through the open branch. Nothing else in this method changes it
                    ' in between.
                    lblStatus.Text = "Closed"
                ElseIf lang = "KOR" Then
                    ' The status text changes only inside the day block. It therefore follows the
                    ' weekday label and changes at most once every 1200 ticks.
                    lblStatus.Text = "폐장중"
                End If

                ' The colour and image are set regardless of lang.
                lblStatus.ForeColor = Color.DeepPink
                ' PicStatus takes its picture from the PicClosed template box, so changing that
                ' box's image changes how the closed market looks without touching this code.
                PicStatus.BackgroundImage = PicClosed.BackgroundImage

            Else
                'Market Open
                BuySellEnabledTrue()

                ' A centre-aligned holding box turns off that row's buy and sell buttons, for
                ' every such row. This runs after BuySellEnabledTrue, so these settings are the
                ' ones left standing for the tick.
                If txtHolding1.TextAlign = HorizontalAlignment.Center Then
                    ' Only the holding box's alignment decides this, not its text. A row whose box
                    ' has any other alignment keeps the state BuySellEnabledTrue gave it.
                    btnBuy1.Enabled = False
                    btnSell1.Enabled = False
                End If
                If txtHolding2.TextAlign = HorizontalAlignment.Center Then
                    ' Rows are tested one by one with no early exit, so any mix of the twenty rows
                    ' can be locked on the same day. Each row pairs the holding box with the two
                    ' buttons that share its number.
                    btnBuy2.Enabled = False
                    btnSell2.Enabled = False
                End If
                If txtHolding3.TextAlign = HorizontalAlignment.Center Then
                    ' The test repeats on each open day block. A row whose box is no longer
                    ' centred is therefore not locked again on the next open day.
                    btnBuy3.Enabled = False
                    btnSell3.Enabled = False
                End If
                If txtHolding4.TextAlign = HorizontalAlignment.Center Then
                    btnBuy4.Enabled = False
                    btnSell4.Enabled = False
                End If
                If txtHolding5.TextAlign = HorizontalAlignment.Center Then
                    btnBuy5.Enabled = False
                    btnSell5.Enabled = False
                End If
                If txtHolding6.TextAlign = HorizontalAlignment.Center Then
                    btnBuy6.Enabled = False
                    btnSell6.Enabled = False
                End If
                If txtHolding7.TextAlign = HorizontalAlignment.Center Then
                    btnBuy7.Enabled = False
                    btnSell7.Enabled = False
                End If
                If txtHolding8.TextAlign = HorizontalAlignment.Center Then
                    btnBuy8.Enabled = False
                    btnSell8.Enabled = False
                End If
                If txtHolding9.TextAlign = HorizontalAlignment.Center Then
                    btnBuy9.Enabled = False
                    btnSell9.Enabled = False
                End If
                If txtHolding10.TextAlign = HorizontalAlignment.Center Then
                    btnBuy10.Enabled = False
                    ' Each check touches only its own two buttons, so the order in which the
                    ' twenty rows are tested has no effect on the result.
                    btnSell10.Enabled = False
                End If
                If txtHolding11.TextAlign = HorizontalAlignment.Center Then
                    btnBuy11.Enabled = False
                    btnSell11.Enabled = False
                End If
                If txtHolding12.TextAlign = HorizontalAlignment.Center Then
                    btnBuy12.Enabled = False
                    btnSell12.Enabled = False
                End If
                If txtHolding13.TextAlign = HorizontalAlignment.Center Then
                    btnBuy13.Enabled = False
                    btnSell13.Enabled = False
                End If
                If txtHolding14.TextAlign = HorizontalAlignment.Center Then
                    btnBuy14.Enabled = False
                    btnSell14.Enabled = False
                End If
                If txtHolding15.TextAlign = HorizontalAlignment.Center Then
                    btnBuy15.Enabled = False
                    btnSell15.Enabled = False
                End If
                If txtHolding16.TextAlign = HorizontalAlignment.Center Then
                    btnBuy16.Enabled = False
                    btnSell16.Enabled = False
                End If
                If txtHolding17.TextAlign = HorizontalAlignment.Center Then
                    btnBuy17.Enabled = False
                    btnSell17.Enabled = False
                End If
                If txtHolding18.TextAlign = HorizontalAlignment.Center Then
                    btnBuy18.Enabled = False
                    btnSell18.Enabled = False
                End If
                If txtHolding19.TextAlign = HorizontalAlignment.Center Then
                    btnBuy19.Enabled = False
                    btnSell19.Enabled = False
                End If
                If txtHolding20.TextAlign = HorizontalAlignment.Center Then
                    btnBuy20.Enabled = False
                    ' After the last row, every centred row is locked and every other row is left
                    ' as it was for the day block.
                    btnSell20.Enabled = False
                End If

                If lang = "ENG" Then
                    ' The status reads open even when every row is locked, because it depends only
                    ' on the weekday and not on the row checks above.
                    lblStatus.Text = "Open"
                ElseIf lang = "KOR" Then
                    ' This is the Korean counterpart of the closed status, written only when lang
                    ' is "KOR".
                    lblStatus.Text = "개장중"
                End If

                ' DarkTurquoise marks an open market and DeepPink a closed one. These colours
                ' belong to the status label and are separate from the red and blue that mark
                ' price moves.
                lblStatus.ForeColor = Color.DarkTurquoise
                ' Like the closed image, the open image comes from a template box, here PicOpen.
                PicStatus.BackgroundImage = PicOpen.BackgroundImage
            End If


            ' ChangeSwitch flips once per day block, weekends included. Prices live in two series,
            ' BuyPriceN and BuyPriceNU. A weekday with ChangeSwitch False sets the first series
            ' and a weekday with True sets the second, each stepping from the other series, which
            ' holds the previous weekday's price. The change shown is the freshly updated series
            ' minus the other one. The two weekend flips cancel, so Monday steps from Friday.
            If ChangeSwitch = False Then
                ' The flip comes before the weekday test, so the price branch below sees the new
                ' value. A block that enters with False leaves with True, and so steps the U
                ' series from BuyPriceN.
                ChangeSwitch = True


            Else
                ' This is the reverse case: a block that enters with True leaves with False, and
                ' so steps BuyPriceN from BuyPriceNU.
                ChangeSwitch = False

            End If


            'Maintenance daily price every Mondays - Fridays
            If lblWeekday.Text = "Monday" Or lblWeekday.Text = "Tuesday" Or lblWeekday.Text = "Wednesday" Or lblWeekday.Text = "Thursday" Or lblWeekday.Text = "Friday" Or lblWeekday.Text = "월요일" Or lblWeekday.Text = "화요일" Or lblWeekday.Text = "수요일" Or lblWeekday.Text = "목요일" Or lblWeekday.Text = "금요일" Then

                'Update new prices into how much stock change
                If ChangeSwitch = False Then
                    'Update TOMORROW

                    BuyPrice1 = ChangePrice_Huge(BuyPrice1U).ToString("n2")
                    ' Each price is formatted "n2" and assigned back, which stores it rounded to
                    ' two decimals. For example, 1234.567 becomes "1,234.57" and then 1234.57. The
                    ' formatting and the implicit parse back both use the current culture.
                    BuyPrice2 = ChangePrice_Medium(BuyPrice2U).ToString("n2")
                    ' Each call's argument is the other series, which holds the price left by the
                    ' last weekday. Each step therefore starts from the latest price, never from
                    ' an older one.
                    BuyPrice3 = ChangePrice_Small(BuyPrice3U).ToString("n2")
                    BuyPrice4 = ChangePrice_Small(BuyPrice4U).ToString("n2")
                    BuyPrice5 = ChangePrice_Large(BuyPrice5U).ToString("n2")
                    ' The n2 text cuts each variant's result to two decimals before the events
                    ' run, so the events always see prices rounded to the cent.
                    BuyPrice6 = ChangePrice_Tiny(BuyPrice6U).ToString("n2")
                    BuyPrice7 = ChangePrice_Medium(BuyPrice7U).ToString("n2")
                    ' Stocks 1, 8, 10 and 13 use the Huge variant, and stocks 2, 7, 9, 17 and 20
                    ' use the Medium one. Across Huge, Medium, Large, Small and Tiny the twenty
                    ' stocks split four, five, five, three and three.
                    BuyPrice8 = ChangePrice_Huge(BuyPrice8U).ToString("n2")
                    BuyPrice9 = ChangePrice_Medium(BuyPrice9U).ToString("n2")
                    BuyPrice10 = ChangePrice_Huge(BuyPrice10U).ToString("n2")
                    BuyPrice11 = ChangePrice_Tiny(BuyPrice11U).ToString("n2")
                    BuyPrice12 = ChangePrice_Large(BuyPrice12U).ToString("n2")
                    BuyPrice13 = ChangePrice_Huge(BuyPrice13U).ToString("n2")
                    BuyPrice14 = ChangePrice_Large(BuyPrice14U).ToString("n2")
                    ' Stocks 6, 11 and 15 use the Tiny variant, and the same three use it again in
                    ' the U list. Each of those stocks therefore has both of its series stepped by
                    ' the same call.
                    BuyPrice15 = ChangePrice_Tiny(BuyPrice15U).ToString("n2")
                    BuyPrice16 = ChangePrice_Large(BuyPrice16U).ToString("n2")
                    BuyPrice17 = ChangePrice_Medium(BuyPrice17U).ToString("n2")
                    BuyPrice18 = ChangePrice_Large(BuyPrice18U).ToString("n2")
                    BuyPrice19 = ChangePrice_Small(BuyPrice19U).ToString("n2")
                    ' Stock 20 is the last one stepped. From here on, every buy price in this
                    ' series holds its new value for the day.
                    BuyPrice20 = ChangePrice_Medium(BuyPrice20U).ToString("n2")

                    'Samsung ♜ Apple Proxy War

                    SamsungAppleSueEvent()
                    ' The event calls run after every stock's random step and before the sell
                    ' prices. Any buy price they leave behind therefore feeds the sell price, the
                    ' change box and the weekly high/low below.
                    TsunamiJapanEvent()
                    ' The events run in a fixed order. If two of them touch the same price, the
                    ' later one works on the value the earlier one left.
                    FastfoodBoomEvent()
                    InfoAgeEffectEvent()
                    ' These calls take no arguments and return nothing that is used here. Whatever
                    ' they change reaches this method only through shared fields such as the buy
                    ' prices.
                    MeetAlienEvent()

                    ' The sell price is the buy price less TaxRate times itself, so TaxRate acts as
                    ' a fraction of the price. With TaxRate 0.1, a buy price of 20.00 gives 18.00.
                    ' The result is rounded to two decimals the same way as the buy price.
                    SellPrice1 = (BuyPrice1 - (BuyPrice1 * TaxRate)).ToString("n2")
                    ' The sell price is taken after the events, so the gap between buy and sell is
                    ' TaxRate times the final buy price before rounding. For example, 50.00 with a
                    ' TaxRate of 0.05 gives 47.50.
                    SellPrice2 = (BuyPrice2 - (BuyPrice2 * TaxRate)).ToString("n2")
                    SellPrice3 = (BuyPrice3 - (BuyPrice3 * TaxRate)).ToString("n2")
                    SellPrice4 = (BuyPrice4 - (BuyPrice4 * TaxRate)).ToString("n2")
                    SellPrice5 = (BuyPrice5 - (BuyPrice5 * TaxRate)).ToString("n2")
                    SellPrice6 = (BuyPrice6 - (BuyPrice6 * TaxRate)).ToString("n2")
                    SellPrice7 = (BuyPrice7 - (BuyPrice7 * TaxRate)).ToString("n2")
                    SellPrice8 = (BuyPrice8 - (BuyPrice8 * TaxRate)).ToString("n2")
                    SellPrice9 = (BuyPrice9 - (BuyPrice9 * TaxRate)).ToString("n2")
                    SellPrice10 = (BuyPrice10 - (BuyPrice10 * TaxRate)).ToString("n2")
                    SellPrice11 = (BuyPrice11 - (BuyPrice11 * TaxRate)).ToString("n2")
                    SellPrice12 = (BuyPrice12 - (BuyPrice12 * TaxRate)).ToString("n2")
                    SellPrice13 = (BuyPrice13 - (BuyPrice13 * TaxRate)).ToString("n2")
                    SellPrice14 = (BuyPrice14 - (BuyPrice14 * TaxRate)).ToString("n2")
                    ' With TaxRate at 0 each sell price equals its buy price, and at 1 it is 0.00.
                    ' Values in between scale the gap in proportion.
                    SellPrice15 = (BuyPrice15 - (BuyPrice15 * TaxRate)).ToString("n2")
                    SellPrice16 = (BuyPrice16 - (BuyPrice16 * TaxRate)).ToString("n2")
                    SellPrice17 = (BuyPrice17 - (BuyPrice17 * TaxRate)).ToString("n2")
                    SellPrice18 = (BuyPrice18 - (BuyPrice18 * TaxRate)).ToString("n2")
                    SellPrice19 = (BuyPrice19 - (BuyPrice19 * TaxRate)).ToString("n2")
                    ' Only this series' sell prices are set here. SellPriceNU keeps the value it
                    ' got on the last day the U series was stepped.
                    SellPrice20 = (BuyPrice20 - (BuyPrice20 * TaxRate)).ToString("n2")


                    ' Both series write to the same boxes, so the grid always shows the series
                    ' updated in this block.
                    If lang = "ENG" Then
                        ' Under ENG the box shows the stored two-decimal value in the culture's
                        ' currency form. For example, 18 shows as "$18.00" under a US culture.
                        txtBuyPrice1.Text = BuyPrice1.ToString("C")
                        txtSellPrice1.Text = SellPrice1.ToString("C")
                        txtBuyPrice2.Text = BuyPrice2.ToString("C")
                        txtSellPrice2.Text = SellPrice2.ToString("C")
                        txtBuyPrice3.Text = BuyPrice3.ToString("C")
                        txtSellPrice3.Text = SellPrice3.ToString("C")
                        txtBuyPrice4.Text = BuyPrice4.ToString("C")
                        txtSellPrice4.Text = SellPrice4.ToString("C")
                        txtBuyPrice5.Text = BuyPrice5.ToString("C")
                        txtSellPrice5.Text = SellPrice5.ToString("C")
                        txtBuyPrice6.Text = BuyPrice6.ToString("C")
                        txtSellPrice6.Text = SellPrice6.ToString("C")
                        txtBuyPrice7.Text = BuyPrice7.ToString("C")
                        txtSellPrice7.Text = SellPrice7.ToString("C")
                        txtBuyPrice8.Text = BuyPrice8.ToString("C")
                        txtSellPrice8.Text = SellPrice8.ToString("C")
                        txtBuyPrice9.Text = BuyPrice9.ToString("C")
                        txtSellPrice9.Text = SellPrice9.ToString("C")
                        txtBuyPrice10.Text = BuyPrice10.ToString("C")
                        txtSellPrice10.Text = SellPrice10.ToString("C")
                        txtBuyPrice11.Text = BuyPrice11.ToString("C")
                        txtSellPrice11.Text = SellPrice11.ToString("C")
                        txtBuyPrice12.Text = BuyPrice12.ToString("C")
                        txtSellPrice12.Text = SellPrice12.ToString("C")
                        txtBuyPrice13.Text = BuyPrice13.ToString("C")
                        txtSellPrice13.Text = SellPrice13.ToString("C")
                        txtBuyPrice14.Text = BuyPrice14.ToString("C")
                        txtSellPrice14.Text = SellPrice14.ToString("C")
                        txtBuyPrice15.Text = BuyPrice15.ToString("C")
                        txtSellPrice15.Text = SellPrice15.ToString("C")
                        txtBuyPrice16.Text = BuyPrice16.ToString("C")
                        txtSellPrice16.Text = SellPrice16.ToString("C")
                        txtBuyPrice17.Text = BuyPrice17.ToString("C")
                        txtSellPrice17.Text = SellPrice17.ToString("C")
                        txtBuyPrice18.Text = BuyPrice18.ToString("C")
                        txtSellPrice18.Text = SellPrice18.ToString("C")
                        txtBuyPrice19.Text = BuyPrice19.ToString("C")
                        txtSellPrice19.Text = SellPrice19.ToString("C")
                        txtBuyPrice20.Text = BuyPrice20.ToString("C")
                        ' Each of the twenty rows gets both its buy box and its sell box written,
                        ' so once this branch has run no row keeps a price from an earlier day.
                        txtSellPrice20.Text = SellPrice20.ToString("C")
                    ElseIf lang = "KOR" Then
                        ' Korean values go through "C" and back through CDec before the K format.
                        ' That rounds them to the current culture's currency decimals first; for
                        ' example, 12.3 under a two-decimal currency shows as "￦12.3K".
                        txtBuyPrice1.Text = CDec(BuyPrice1.ToString("C")).ToString("￦##.##K")
                        ' This format drops trailing zeros because # prints only digits that are
                        ' needed. For example, 18 shows as "￦18K" and 18.5 as "￦18.5K".
                        txtSellPrice1.Text = CDec(SellPrice1.ToString("C")).ToString("￦##.##K")
                        txtBuyPrice2.Text = CDec(BuyPrice2.ToString("C")).ToString("￦##.##K")
                        txtSellPrice2.Text = CDec(SellPrice2.ToString("C")).ToString("￦##.##K")
                        txtBuyPrice3.Text = CDec(BuyPrice3.ToString("C")).ToString("￦##.##K")
                        txtSellPrice3.Text = CDec(SellPrice3.ToString("C")).ToString("￦##.##K")
                        txtBuyPrice4.Text = CDec(BuyPrice4.ToString("C")).ToString("￦##.##K")
                        txtSellPrice4.Text = CDec(SellPrice4.ToString("C")).ToString("￦##.##K")
                        txtBuyPrice5.Text = CDec(BuyPrice5.ToString("C")).ToString("￦##.##K")
                        txtSellPrice5.Text = CDec(SellPrice5.ToString("C")).ToString("￦##.##K")
                        txtBuyPrice6.Text = CDec(BuyPrice6.ToString("C")).ToString("￦##.##K")
                        txtSellPrice6.Text = CDec(SellPrice6.ToString("C")).ToString("￦##.##K")
                        txtBuyPrice7.Text = CDec(BuyPrice7.ToString("C")).ToString("￦##.##K")
                        txtSellPrice7.Text = CDec(SellPrice7.ToString("C")).ToString("￦##.##K")
                        txtBuyPrice8.Text = CDec(BuyPrice8.ToString("C")).ToString("￦##.##K")
                        txtSellPrice8.Text = CDec(SellPrice8.ToString("C")).ToString("￦##.##K")
                        txtBuyPrice9.Text = CDec(BuyPrice9.ToString("C")).ToString("￦##.##K")
                        txtSellPrice9.Text = CDec(SellPrice9.ToString("C")).ToString("￦##.##K")
                        txtBuyPrice10.Text = CDec(BuyPrice10.ToString("C")).ToString("￦##.##K")
                        txtSellPrice10.Text = CDec(SellPrice10.ToString("C")).ToString("￦##.##K")
                        txtBuyPrice11.Text = CDec(BuyPrice11.ToString("C")).ToString("￦##.##K")
                        txtSellPrice11.Text = CDec(SellPrice11.ToString("C")).ToString("￦##.##K")
                        txtBuyPrice12.Text = CDec(BuyPrice12.ToString("C")).ToString("￦##.##K")
                        txtSellPrice12.Text = CDec(SellPrice12.ToString("C")).ToString("￦##.##K")
                        txtBuyPrice13.Text = CDec(BuyPrice13.ToString("C")).ToString("￦##.##K")
                        txtSellPrice13.Text = CDec(SellPrice13.ToString("C")).ToString("￦##.##K")
                        txtBuyPrice14.Text = CDec(BuyPrice14.ToString("C")).ToString("￦##.##K")
                        txtSellPrice14.Text = CDec(SellPrice14.ToString("C")).ToString("￦##.##K")
                        txtBuyPrice15.Text = CDec(BuyPrice15.ToString("C")).ToString("￦##.##K")
                        txtSellPrice15.Text = CDec(SellPrice15.ToString("C")).ToString("￦##.##K")
                        txtBuyPrice16.Text = CDec(BuyPrice16.ToString("C")).ToString("￦##.##K")
                        txtSellPrice16.Text = CDec(SellPrice16.ToString("C")).ToString("￦##.##K")
                        txtBuyPrice17.Text = CDec(BuyPrice17.ToString("C")).ToString("￦##.##K")
                        txtSellPrice17.Text = CDec(SellPrice17.ToString("C")).ToString("￦##.##K")
                        txtBuyPrice18.Text = CDec(BuyPrice18.ToString("C")).ToString("￦##.##K")
                        txtSellPrice18.Text = CDec(SellPrice18.ToString("C")).ToString("￦##.##K")
                        txtBuyPrice19.Text = CDec(BuyPrice19.ToString("C")).ToString("￦##.##K")
                        txtSellPrice19.Text = CDec(SellPrice19.ToString("C")).ToString("￦##.##K")
                        txtBuyPrice20.Text = CDec(BuyPrice20.ToString("C")).ToString("￦##.##K")
                        ' When lang is neither value, the price boxes keep their old text. The
                        ' change boxes below are still recomputed from the new prices.
                        txtSellPrice20.Text = CDec(SellPrice20.ToString("C")).ToString("￦##.##K")
                    End If

                    ' The difference is shown with "n2". For example, 10.50 − 12.25 gives "-1.75".
                    ' The colour step below parses this text again with CDec, so at that point it
                    ' must still be a plain number.
                    txtChange1.Text = (BuyPrice1 - BuyPrice1U).ToString("n2")
                    ' Both operands are two-decimal values, so the change shows to the cent. For
                    ' example, 12.34 against 12.30 gives "0.04".
                    txtChange2.Text = (BuyPrice2 - BuyPrice2U).ToString("n2")
                    txtChange3.Text = (BuyPrice3 - BuyPrice3U).ToString("n2")
                    txtChange4.Text = (BuyPrice4 - BuyPrice4U).ToString("n2")
                    txtChange5.Text = (BuyPrice5 - BuyPrice5U).ToString("n2")
                    txtChange6.Text = (BuyPrice6 - BuyPrice6U).ToString("n2")
                    txtChange7.Text = (BuyPrice7 - BuyPrice7U).ToString("n2")
                    txtChange8.Text = (BuyPrice8 - BuyPrice8U).ToString("n2")
                    txtChange9.Text = (BuyPrice9 - BuyPrice9U).ToString("n2")
                    txtChange10.Text = (BuyPrice10 - BuyPrice10U).ToString("n2")
                    txtChange11.Text = (BuyPrice11 - BuyPrice11U).ToString("n2")
                    txtChange12.Text = (BuyPrice12 - BuyPrice12U).ToString("n2")
                    txtChange13.Text = (BuyPrice13 - BuyPrice13U).ToString("n2")
                    txtChange14.Text = (BuyPrice14 - BuyPrice14U).ToString("n2")
                    txtChange15.Text = (BuyPrice15 - BuyPrice15U).ToString("n2")
                    txtChange16.Text = (BuyPrice16 - BuyPrice16U).ToString("n2")
                    txtChange17.Text = (BuyPrice17 - BuyPrice17U).ToString("n2")
                    txtChange18.Text = (BuyPrice18 - BuyPrice18U).ToString("n2")
                    txtChange19.Text = (BuyPrice19 - BuyPrice19U).ToString("n2")
                    ' Each stock's change is taken after the events above, so it includes any move
                    ' they made to that stock's price.
                    txtChange20.Text = (BuyPrice20 - BuyPrice20U).ToString("n2")


                    'Kadar Mata Besok
                    'Semak Kapak Atas Save
                    If BuyPrice1 > Max1 Then
                        ' Only this series' new price is tested here. The U price from the
                        ' previous weekday was tested on its own day, so each weekday's price
                        ' enters the range once.
                        Max1 = BuyPrice1
                    ElseIf BuyPrice1 < Min1 Then
                        Min1 = BuyPrice1
                    End If

                    ' ElseIf is enough here. From a Sunday reset onward Min never exceeds Max, so
                    ' a single price cannot be above Max and below Min at once.
                    If BuyPrice2 > Max2 Then
                        Max2 = BuyPrice2
                    ElseIf BuyPrice2 < Min2 Then
                        ' A new low only replaces Min. A value equal to Min or Max changes
                        ' neither.
                        Min2 = BuyPrice2
                    End If
                    If BuyPrice3 > Max3 Then
                        Max3 = BuyPrice3
                    ElseIf BuyPrice3 < Min3 Then
                        Min3 = BuyPrice3
                    End If
                    If BuyPrice4 > Max4 Then
                        Max4 = BuyPrice4
                    ElseIf BuyPrice4 < Min4 Then
                        Min4 = BuyPrice4
                    End If
                    If BuyPrice5 > Max5 Then
                        Max5 = BuyPrice5
                    ElseIf BuyPrice5 < Min5 Then
                        Min5 = BuyPrice5
                    End If
                    If BuyPrice6 > Max6 Then
                        Max6 = BuyPrice6
                    ElseIf BuyPrice6 < Min6 Then
                        Min6 = BuyPrice6
                    End If
                    If BuyPrice7 > Max7 Then
                        Max7 = BuyPrice7
                    ElseIf BuyPrice7 < Min7 Then
                        Min7 = BuyPrice7
                    End If
                    If BuyPrice8 > Max8 Then
                        Max8 = BuyPrice8
                    ElseIf BuyPrice8 < Min8 Then
                        Min8 = BuyPrice8
                    End If
                    If BuyPrice9 > Max9 Then
                        Max9 = BuyPrice9
                    ElseIf BuyPrice9 < Min9 Then
                        Min9 = BuyPrice9
                    End If
                    If BuyPrice10 > Max10 Then
                        Max10 = BuyPrice10
                    ElseIf BuyPrice10 < Min10 Then
                        Min10 = BuyPrice10
                    End If
                    If BuyPrice11 > Max11 Then
                        Max11 = BuyPrice11
                    ElseIf BuyPrice11 < Min11 Then
                        Min11 = BuyPrice11
                    End If
                    If BuyPrice12 > Max12 Then
                        Max12 = BuyPrice12
                    ElseIf BuyPrice12 < Min12 Then
                        Min12 = BuyPrice12
                    End If
                    If BuyPrice13 > Max13 Then
                        Max13 = BuyPrice13
                    ElseIf BuyPrice13 < Min13 Then
                        Min13 = BuyPrice13
                    End If
                    If BuyPrice14 > Max14 Then
                        Max14 = BuyPrice14
                    ElseIf BuyPrice14 < Min14 Then
                        Min14 = BuyPrice14
                    End If
                    If BuyPrice15 > Max15 Then
                        Max15 = BuyPrice15
                    ElseIf BuyPrice15 < Min15 Then
                        Min15 = BuyPrice15
                    End If
                    If BuyPrice16 > Max16 Then
                        Max16 = BuyPrice16
                    ElseIf BuyPrice16 < Min16 Then
                        Min16 = BuyPrice16
                    End If
                    If BuyPrice17 > Max17 Then
                        Max17 = BuyPrice17
                    ElseIf BuyPrice17 < Min17 Then
                        Min17 = BuyPrice17
                    End If
                    If BuyPrice18 > Max18 Then
                        Max18 = BuyPrice18
                    ElseIf BuyPrice18 < Min18 Then
                        Min18 = BuyPrice18
                    End If
                    If BuyPrice19 > Max19 Then
                        Max19 = BuyPrice19
                    ElseIf BuyPrice19 < Min19 Then
                        Min19 = BuyPrice19
                    End If
                    If BuyPrice20 > Max20 Then
                        Max20 = BuyPrice20
                    ElseIf BuyPrice20 < Min20 Then
                        ' After stock 20, every weekly range includes today's price.
                        Min20 = BuyPrice20
                    End If

                ElseIf ChangeSwitch = True Then 'Update TODAY
                    ' This is the same step into the U series. Each stock must use the same
                    ' ChangePrice variant here as in the BuyPrice list. Otherwise its two series
                    ' would move by different rules while the change box compares them.
                    BuyPrice1U = ChangePrice_Huge(BuyPrice1).ToString("n2")
                    ' Here the argument is BuyPriceN, which the previous weekday left as the
                    ' latest price, so the two series keep taking turns.
                    BuyPrice2U = ChangePrice_Medium(BuyPrice2).ToString("n2")
                    BuyPrice3U = ChangePrice_Small(BuyPrice3).ToString("n2")
                    BuyPrice4U = ChangePrice_Small(BuyPrice4).ToString("n2")
                    BuyPrice5U = ChangePrice_Large(BuyPrice5).ToString("n2")
                    BuyPrice6U = ChangePrice_Tiny(BuyPrice6).ToString("n2")
                    BuyPrice7U = ChangePrice_Medium(BuyPrice7).ToString("n2")
                    BuyPrice8U = ChangePrice_Huge(BuyPrice8).ToString("n2")
                    BuyPrice9U = ChangePrice_Medium(BuyPrice9).ToString("n2")
                    BuyPrice10U = ChangePrice_Huge(BuyPrice10).ToString("n2")
                    BuyPrice11U = ChangePrice_Tiny(BuyPrice11).ToString("n2")
                    BuyPrice12U = ChangePrice_Large(BuyPrice12).ToString("n2")
                    BuyPrice13U = ChangePrice_Huge(BuyPrice13).ToString("n2")
                    BuyPrice14U = ChangePrice_Large(BuyPrice14).ToString("n2")
                    BuyPrice15U = ChangePrice_Tiny(BuyPrice15).ToString("n2")
                    BuyPrice16U = ChangePrice_Large(BuyPrice16).ToString("n2")
                    BuyPrice17U = ChangePrice_Medium(BuyPrice17).ToString("n2")
                    BuyPrice18U = ChangePrice_Large(BuyPrice18).ToString("n2")
                    BuyPrice19U = ChangePrice_Small(BuyPrice19).ToString("n2")
                    ' When this list ends, every U price holds the day's step. The plain BuyPriceN
                    ' values still hold the previous weekday's prices, which the change boxes
                    ' below compare against.
                    BuyPrice20U = ChangePrice_Medium(BuyPrice20).ToString("n2")

                    'Samsung ♜ Apple Proxy War
                    SamsungAppleSueEvent_U()
                    ' The _U calls come in the same order as the calls in the other branch and,
                    ' like them, run before the sell prices are derived.
                    TsunamiJapanEvent_U()
                    FastfoodBoomEvent_U()
                    InfoAgeEffectEvent_U()
                    MeetAlienEvent_U()

                    ' The U sell price is derived from the U buy price left after the events, by
                    ' the same TaxRate rule as the other series.
                    SellPrice1U = (BuyPrice1U - (BuyPrice1U * TaxRate)).ToString("n2")
                    SellPrice2U = (BuyPrice2U - (BuyPrice2U * TaxRate)).ToString("n2")
                    SellPrice3U = (BuyPrice3U - (BuyPrice3U * TaxRate)).ToString("n2")
                    SellPrice4U = (BuyPrice4U - (BuyPrice4U * TaxRate)).ToString("n2")
                    SellPrice5U = (BuyPrice5U - (BuyPrice5U * TaxRate)).ToString("n2")
                    SellPrice6U = (BuyPrice6U - (BuyPrice6U * TaxRate)).ToString("n2")
                    SellPrice7U = (BuyPrice7U - (BuyPrice7U * TaxRate)).ToString("n2")
                    SellPrice8U = (BuyPrice8U - (BuyPrice8U * TaxRate)).ToString("n2")
                    SellPrice9U = (BuyPrice9U - (BuyPrice9U * TaxRate)).ToString("n2")
                    SellPrice10U = (BuyPrice10U - (BuyPrice10U * TaxRate)).ToString("n2")
                    SellPrice11U = (BuyPrice11U - (BuyPrice11U * TaxRate)).ToString("n2")
                    SellPrice12U = (BuyPrice12U - (BuyPrice12U * TaxRate)).ToString("n2")
                    SellPrice13U = (BuyPrice13U - (BuyPrice13U * TaxRate)).ToString("n2")
                    SellPrice14U = (BuyPrice14U - (BuyPrice14U * TaxRate)).ToString("n2")
                    SellPrice15U = (BuyPrice15U - (BuyPrice15U * TaxRate)).ToString("n2")
                    SellPrice16U = (BuyPrice16U - (BuyPrice16U * TaxRate)).ToString("n2")
                    SellPrice17U = (BuyPrice17U - (BuyPrice17U * TaxRate)).ToString("n2")
                    SellPrice18U = (BuyPrice18U - (BuyPrice18U * TaxRate)).ToString("n2")
                    SellPrice19U = (BuyPrice19U - (BuyPrice19U * TaxRate)).ToString("n2")
                    SellPrice20U = (BuyPrice20U - (BuyPrice20U * TaxRate)).ToString("n2")

                    If lang = "ENG" Then
                        ' The grid now shows the U series. On the next weekday the other branch
                        ' writes BuyPriceN into these same boxes.
                        txtBuyPrice1.Text = BuyPrice1U.ToString("C")
                        txtSellPrice1.Text = SellPrice1U.ToString("C")
                        txtBuyPrice2.Text = BuyPrice2U.ToString("C")
                        txtSellPrice2.Text = SellPrice2U.ToString("C")
                        txtBuyPrice3.Text = BuyPrice3U.ToString("C")
                        txtSellPrice3.Text = SellPrice3U.ToString("C")
                        txtBuyPrice4.Text = BuyPrice4U.ToString("C")
                        txtSellPrice4.Text = SellPrice4U.ToString("C")
                        txtBuyPrice5.Text = BuyPrice5U.ToString("C")
                        txtSellPrice5.Text = SellPrice5U.ToString("C")
                        txtBuyPrice6.Text = BuyPrice6U.ToString("C")
                        txtSellPrice6.Text = SellPrice6U.ToString("C")
                        txtBuyPrice7.Text = BuyPrice7U.ToString("C")
                        txtSellPrice7.Text = SellPrice7U.ToString("C")
                        txtBuyPrice8.Text = BuyPrice8U.ToString("C")
                        txtSellPrice8.Text = SellPrice8U.ToString("C")
                        txtBuyPrice9.Text = BuyPrice9U.ToString("C")
                        txtSellPrice9.Text = SellPrice9U.ToString("C")
                        txtBuyPrice10.Text = BuyPrice10U.ToString("C")
                        txtSellPrice10.Text = SellPrice10U.ToString("C")
                        txtBuyPrice11.Text = BuyPrice11U.ToString("C")
                        txtSellPrice11.Text = SellPrice11U.ToString("C")
                        txtBuyPrice12.Text = BuyPrice12U.ToString("C")
                        txtSellPrice12.Text = SellPrice12U.ToString("C")
                        txtBuyPrice13.Text = BuyPrice13U.ToString("C")
                        txtSellPrice13.Text = SellPrice13U.ToString("C")
                        txtBuyPrice14.Text = BuyPrice14U.ToString("C")
                        txtSellPrice14.Text = SellPrice14U.ToString("C")
                        txtBuyPrice15.Text = BuyPrice15U.ToString("C")
                        txtSellPrice15.Text = SellPrice15U.ToString("C")
                        txtBuyPrice16.Text = BuyPrice16U.ToString("C")
                        txtSellPrice16.Text = SellPrice16U.ToString("C")
                        txtBuyPrice17.Text = BuyPrice17U.ToString("C")
                        txtSellPrice17.Text = SellPrice17U.ToString("C")
                        txtBuyPrice18.Text = BuyPrice18U.ToString("C")
                        txtSellPrice18.Text = SellPrice18U.ToString("C")
                        txtBuyPrice19.Text = BuyPrice19U.ToString("C")
                        txtSellPrice19.Text = SellPrice19U.ToString("C")
                        txtBuyPrice20.Text = BuyPrice20U.ToString("C")
                        txtSellPrice20.Text = SellPrice20U.ToString("C")
                    ElseIf lang = "KOR" Then
                        ' Here the format is applied directly, without the "C" round trip. For
                        ' example, 1234.5 shows as "￦1234.5K" and 0 shows as "￦K".
                        txtBuyPrice1.Text = BuyPrice1U.ToString("￦##.##K")
                        ' The sell box uses the same direct format, so buy and sell show the
                        ' stored two-decimal values with trailing zeros dropped. For example,
                        ' 47.50 shows as "￦47.5K".
                        txtSellPrice1.Text = SellPrice1U.ToString("￦##.##K")
                        txtBuyPrice2.Text = BuyPrice2U.ToString("￦##.##K")
                        txtSellPrice2.Text = SellPrice2U.ToString("￦##.##K")
                        txtBuyPrice3.Text = BuyPrice3U.ToString("￦##.##K")
                        txtSellPrice3.Text = SellPrice3U.ToString("￦##.##K")
                        txtBuyPrice4.Text = BuyPrice4U.ToString("￦##.##K")
                        txtSellPrice4.Text = SellPrice4U.ToString("￦##.##K")
                        txtBuyPrice5.Text = BuyPrice5U.ToString("￦##.##K")
                        txtSellPrice5.Text = SellPrice5U.ToString("￦##.##K")
                        txtBuyPrice6.Text = BuyPrice6U.ToString("￦##.##K")
                        txtSellPrice6.Text = SellPrice6U.ToString("￦##.##K")
                        txtBuyPrice7.Text = BuyPrice7U.ToString("￦##.##K")
                        txtSellPrice7.Text = SellPrice7U.ToString("￦##.##K")
                        txtBuyPrice8.Text = BuyPrice8U.ToString("￦##.##K")
                        txtSellPrice8.Text = SellPrice8U.ToString("￦##.##K")
                        txtBuyPrice9.Text = BuyPrice9U.ToString("￦##.##K")
                        txtSellPrice9.Text = SellPrice9U.ToString("￦##.##K")
                        txtBuyPrice10.Text = BuyPrice10U.ToString("￦##.##K")
                        txtSellPrice10.Text = SellPrice10U.ToString("￦##.##K")
                        txtBuyPrice11.Text = BuyPrice11U.ToString("￦##.##K")
                        txtSellPrice11.Text = SellPrice11U.ToString("￦##.##K")
                        txtBuyPrice12.Text = BuyPrice12U.ToString("￦##.##K")
                        txtSellPrice12.Text = SellPrice12U.ToString("￦##.##K")
                        txtBuyPrice13.Text = BuyPrice13U.ToString("￦##.##K")
                        txtSellPrice13.Text = SellPrice13U.ToString("￦##.##K")
                        txtBuyPrice14.Text = BuyPrice14U.ToString("￦##.##K")
                        txtSellPrice14.Text = SellPrice14U.ToString("￦##.##K")
                        txtBuyPrice15.Text = BuyPrice15U.ToString("￦##.##K")
                        txtSellPrice15.Text = SellPrice15U.ToString("￦##.##K")
                        txtBuyPrice16.Text = BuyPrice16U.ToString("￦##.##K")
                        txtSellPrice16.Text = SellPrice16U.ToString("￦##.##K")
                        txtBuyPrice17.Text = BuyPrice17U.ToString("￦##.##K")
                        txtSellPrice17.Text = SellPrice17U.ToString("￦##.##K")
                        txtBuyPrice18.Text = BuyPrice18U.ToString("￦##.##K")
                        txtSellPrice18.Text = SellPrice18U.ToString("￦##.##K")
                        txtBuyPrice19.Text = BuyPrice19U.ToString("￦##.##K")
                        txtSellPrice19.Text = SellPrice19U.ToString("￦##.##K")
                        txtBuyPrice20.Text = BuyPrice20U.ToString("￦##.##K")
                        txtSellPrice20.Text = SellPrice20U.ToString("￦##.##K")
                    End If

                    ' The operands are swapped relative to the other branch, so the change is
                    ' always the series just updated minus the other one.
                    txtChange1.Text = (BuyPrice1U - BuyPrice1).ToString("n2")
                    ' A positive result means the price rose since the previous weekday. For
                    ' example, a U price of 47.50 against 50.00 gives "-2.50", a fall.
                    txtChange2.Text = (BuyPrice2U - BuyPrice2).ToString("n2")
                    txtChange3.Text = (BuyPrice3U - BuyPrice3).ToString("n2")
                    txtChange4.Text = (BuyPrice4U - BuyPrice4).ToString("n2")
                    txtChange5.Text = (BuyPrice5U - BuyPrice5).ToString("n2")
                    txtChange6.Text = (BuyPrice6U - BuyPrice6).ToString("n2")
                    txtChange7.Text = (BuyPrice7U - BuyPrice7).ToString("n2")
                    txtChange8.Text = (BuyPrice8U - BuyPrice8).ToString("n2")
                    txtChange9.Text = (BuyPrice9U - BuyPrice9).ToString("n2")
                    txtChange10.Text = (BuyPrice10U - BuyPrice10).ToString("n2")
                    txtChange11.Text = (BuyPrice11U - BuyPrice11).ToString("n2")
                    txtChange12.Text = (BuyPrice12U - BuyPrice12).ToString("n2")
                    txtChange13.Text = (BuyPrice13U - BuyPrice13).ToString("n2")
                    txtChange14.Text = (BuyPrice14U - BuyPrice14).ToString("n2")
                    txtChange15.Text = (BuyPrice15U - BuyPrice15).ToString("n2")
                    txtChange16.Text = (BuyPrice16U - BuyPrice16).ToString("n2")
                    txtChange17.Text = (BuyPrice17U - BuyPrice17).ToString("n2")
                    txtChange18.Text = (BuyPrice18U - BuyPrice18).ToString("n2")
                    txtChange19.Text = (BuyPrice19U - BuyPrice19).ToString("n2")
                    txtChange20.Text = (BuyPrice20U - BuyPrice20).ToString("n2")


                    'Harga Stok Hari Ini Yang Akan Disave
                    'Semak Kapak Atas Save
                    If BuyPrice1U > Max1 Then
                        ' The U price is tested against the same Max and Min as BuyPriceN, so both
                        ' series feed one weekly range per stock.
                        Max1 = BuyPrice1U
                    ElseIf BuyPrice1U < Min1 Then
                        Min1 = BuyPrice1U
                    End If
                    If BuyPrice2U > Max2 Then
                        Max2 = BuyPrice2U
                    ElseIf BuyPrice2U < Min2 Then
                        Min2 = BuyPrice2U
                    End If
                    If BuyPrice3U > Max3 Then
                        Max3 = BuyPrice3U
                    ElseIf BuyPrice3U < Min3 Then
                        Min3 = BuyPrice3U
                    End If
                    If BuyPrice4U > Max4 Then
                        Max4 = BuyPrice4U
                    ElseIf BuyPrice4U < Min4 Then
                        Min4 = BuyPrice4U
                    End If
                    If BuyPrice5U > Max5 Then
                        Max5 = BuyPrice5U
                    ElseIf BuyPrice5U < Min5 Then
                        Min5 = BuyPrice5U
                    End If
                    If BuyPrice6U > Max6 Then
                        Max6 = BuyPrice6U
                    ElseIf BuyPrice6U < Min6 Then
                        Min6 = BuyPrice6U
                    End If
                    If BuyPrice7U > Max7 Then
                        Max7 = BuyPrice7U
                    ElseIf BuyPrice7U < Min7 Then
                        Min7 = BuyPrice7U
                    End If
                    If BuyPrice8U > Max8 Then
                        Max8 = BuyPrice8U
                    ElseIf BuyPrice8U < Min8 Then
                        Min8 = BuyPrice8U
                    End If
                    If BuyPrice9U > Max9 Then
                        Max9 = BuyPrice9U
                    ElseIf BuyPrice9U < Min9 Then
                        Min9 = BuyPrice9U
                    End If
                    If BuyPrice10U > Max10 Then
                        Max10 = BuyPrice10U
                    ElseIf BuyPrice10U < Min10 Then
                        Min10 = BuyPrice10U
                    End If
                    If BuyPrice11U > Max11 Then
                        Max11 = BuyPrice11U
                    ElseIf BuyPrice11U < Min11 Then
                        Min11 = BuyPrice11U
                    End If
                    If BuyPrice12U > Max12 Then
                        Max12 = BuyPrice12U
                    ElseIf BuyPrice12U < Min12 Then
                        Min12 = BuyPrice12U
                    End If
                    If BuyPrice13U > Max13 Then
                        Max13 = BuyPrice13U
                    ElseIf BuyPrice13U < Min13 Then
                        Min13 = BuyPrice13U
                    End If
                    If BuyPrice14U > Max14 Then
                        Max14 = BuyPrice14U
                    ElseIf BuyPrice14U < Min14 Then
                        Min14 = BuyPrice14U
                    End If
                    If BuyPrice15U > Max15 Then
                        Max15 = BuyPrice15U
                    ElseIf BuyPrice15U < Min15 Then
                        Min15 = BuyPrice15U
                    End If
                    If BuyPrice16U > Max16 Then
                        Max16 = BuyPrice16U
                    ElseIf BuyPrice16U < Min16 Then
                        Min16 = BuyPrice16U
                    End If
                    If BuyPrice17U > Max17 Then
                        Max17 = BuyPrice17U
                    ElseIf BuyPrice17U < Min17 Then
                        Min17 = BuyPrice17U
                    End If
                    If BuyPrice18U > Max18 Then
                        Max18 = BuyPrice18U
                    ElseIf BuyPrice18U < Min18 Then
                        Min18 = BuyPrice18U
                    End If
                    If BuyPrice19U > Max19 Then
                        Max19 = BuyPrice19U
                    ElseIf BuyPrice19U < Min19 Then
                        Min19 = BuyPrice19U
                    End If
                    If BuyPrice20U > Max20 Then
                        Max20 = BuyPrice20U
                    ElseIf BuyPrice20U < Min20 Then
                        ' After this, every stock's range includes that day's U price.
                        Min20 = BuyPrice20U
                    End If
                End If

            Else
                ' On weekends the arrows reset and the change boxes are set to "0". The colour
                ' step below parses that as zero and paints it black with the unchanged arrow.
                PictureBox1.BackgroundImage = PicUnchanged.BackgroundImage
                ' All arrows are set to the unchanged image here, then set again by the colour
                ' step from the "0" text. On weekends they therefore show the unchanged arrow
                ' either way.
                PictureBox2.BackgroundImage = PicUnchanged.BackgroundImage
                PictureBox3.BackgroundImage = PicUnchanged.BackgroundImage
                PictureBox4.BackgroundImage = PicUnchanged.BackgroundImage
                PictureBox5.BackgroundImage = PicUnchanged.BackgroundImage
                PictureBox6.BackgroundImage = PicUnchanged.BackgroundImage
                PictureBox7.BackgroundImage = PicUnchanged.BackgroundImage
                PictureBox8.BackgroundImage = PicUnchanged.BackgroundImage
                PictureBox9.BackgroundImage = PicUnchanged.BackgroundImage
                PictureBox10.BackgroundImage = PicUnchanged.BackgroundImage
                PictureBox11.BackgroundImage = PicUnchanged.BackgroundImage
                PictureBox12.BackgroundImage = PicUnchanged.BackgroundImage
                PictureBox13.BackgroundImage = PicUnchanged.BackgroundImage
                PictureBox14.BackgroundImage = PicUnchanged.BackgroundImage
                PictureBox15.BackgroundImage = PicUnchanged.BackgroundImage
                PictureBox16.BackgroundImage = PicUnchanged.BackgroundImage
                PictureBox17.BackgroundImage = PicUnchanged.BackgroundImage
                PictureBox18.BackgroundImage = PicUnchanged.BackgroundImage
                PictureBox19.BackgroundImage = PicUnchanged.BackgroundImage
                PictureBox20.BackgroundImage = PicUnchanged.BackgroundImage

                ' The colour step parses the weekend text "0" as zero. The K step skips it because
                ' weekend names are not in that step's list of days.
                txtChange1.Text = "0"
                txtChange2.Text = "0"
                txtChange3.Text = "0"
                txtChange4.Text = "0"
                txtChange5.Text = "0"
                txtChange6.Text = "0"
                txtChange7.Text = "0"
                txtChange8.Text = "0"
                txtChange9.Text = "0"
                txtChange10.Text = "0"
                txtChange11.Text = "0"
                txtChange12.Text = "0"
                txtChange13.Text = "0"
                txtChange14.Text = "0"
                txtChange15.Text = "0"
                txtChange16.Text = "0"
                txtChange17.Text = "0"
                txtChange18.Text = "0"
                txtChange19.Text = "0"
                txtChange20.Text = "0"
            End If

            'Price change or deacrese colors for Textbox1 - Textbox20
            'Naik Kenaikan Harga
            If CDec(txtChange1.Text) > 0 Then
                ' Rises are red and falls are blue. The arrow image is set in the same branch, so
                ' colour and arrow always agree. The text parsed here is either the "n2" value
                ' written this block or "0" on a weekend.
                txtChange1.ForeColor = Color.Red
                PictureBox1.BackgroundImage = PicIncrease.BackgroundImage
            ElseIf CDec(txtChange1.Text) < 0 Then
                txtChange1.ForeColor = Color.Blue
                ' Negative text such as "-1.75" parses to a value below zero and takes the falling
                ' arrow.
                PictureBox1.BackgroundImage = PicDecrease.BackgroundImage
            Else 'flat
                txtChange1.ForeColor = Color.Black
                ' Exactly zero lands here. That covers the weekend "0" and a weekday price that
                ' did not move, shown as "0.00".
                PictureBox1.BackgroundImage = PicUnchanged.BackgroundImage
            End If

            ' CDec reads the text with the current culture, the same one "n2" used to write it. A
            ' value with group separators, such as "1,234.50", therefore parses back.
            If CDec(txtChange2.Text) > 0 Then
                txtChange2.ForeColor = Color.Red
                PictureBox2.BackgroundImage = PicIncrease.BackgroundImage
            ElseIf CDec(txtChange2.Text) < 0 Then
                txtChange2.ForeColor = Color.Blue
                PictureBox2.BackgroundImage = PicDecrease.BackgroundImage
            Else 'flat
                txtChange2.ForeColor = Color.Black
                PictureBox2.BackgroundImage = PicUnchanged.BackgroundImage
            End If
            If CDec(txtChange3.Text) > 0 Then
                txtChange3.ForeColor = Color.Red
                PictureBox3.BackgroundImage = PicIncrease.BackgroundImage
            ElseIf CDec(txtChange3.Text) < 0 Then
                txtChange3.ForeColor = Color.Blue
                PictureBox3.BackgroundImage = PicDecrease.BackgroundImage
            Else 'flat
                txtChange3.ForeColor = Color.Black
                PictureBox3.BackgroundImage = PicUnchanged.BackgroundImage
            End If
            If CDec(txtChange4.Text) > 0 Then
                txtChange4.ForeColor = Color.Red
                PictureBox4.BackgroundImage = PicIncrease.BackgroundImage
            ElseIf CDec(txtChange4.Text) < 0 Then
                txtChange4.ForeColor = Color.Blue
                PictureBox4.BackgroundImage = PicDecrease.BackgroundImage
            Else 'flat
                txtChange4.ForeColor = Color.Black
                PictureBox4.BackgroundImage = PicUnchanged.BackgroundImage
            End If
            If CDec(txtChange5.Text) > 0 Then
                txtChange5.ForeColor = Color.Red
                PictureBox5.BackgroundImage = PicIncrease.BackgroundImage
            ElseIf CDec(txtChange5.Text) < 0 Then
                txtChange5.ForeColor = Color.Blue
                PictureBox5.BackgroundImage = PicDecrease.BackgroundImage
            Else 'flat
                txtChange5.ForeColor = Color.Black
                PictureBox5.BackgroundImage = PicUnchanged.BackgroundImage
            End If
            If CDec(txtChange6.Text) > 0 Then
                txtChange6.ForeColor = Color.Red
                PictureBox6.BackgroundImage = PicIncrease.BackgroundImage
            ElseIf CDec(txtChange6.Text) < 0 Then
                txtChange6.ForeColor = Color.Blue
                PictureBox6.BackgroundImage = PicDecrease.BackgroundImage
            Else 'flat
                txtChange6.ForeColor = Color.Black
                PictureBox6.BackgroundImage = PicUnchanged.BackgroundImage
            End If
            If CDec(txtChange7.Text) > 0 Then
                txtChange7.ForeColor = Color.Red
                PictureBox7.BackgroundImage = PicIncrease.BackgroundImage
            ElseIf CDec(txtChange7.Text) < 0 Then
                txtChange7.ForeColor = Color.Blue
                PictureBox7.BackgroundImage = PicDecrease.BackgroundImage
            Else 'flat
                txtChange7.ForeColor = Color.Black
                PictureBox7.BackgroundImage = PicUnchanged.BackgroundImage
            End If
            If CDec(txtChange8.Text) > 0 Then
                txtChange8.ForeColor = Color.Red
                PictureBox8.BackgroundImage = PicIncrease.BackgroundImage
            ElseIf CDec(txtChange8.Text) < 0 Then
                txtChange8.ForeColor = Color.Blue
                PictureBox8.BackgroundImage = PicDecrease.BackgroundImage
            Else 'flat
                txtChange8.ForeColor = Color.Black
                PictureBox8.BackgroundImage = PicUnchanged.BackgroundImage
            End If
            If CDec(txtChange9.Text) > 0 Then
                txtChange9.ForeColor = Color.Red
                PictureBox9.BackgroundImage = PicIncrease.BackgroundImage
            ElseIf CDec(txtChange9.Text) < 0 Then
                txtChange9.ForeColor = Color.Blue
                PictureBox9.BackgroundImage = PicDecrease.BackgroundImage
            Else 'flat
                txtChange9.ForeColor = Color.Black
                PictureBox9.BackgroundImage = PicUnchanged.BackgroundImage
            End If
            If CDec(txtChange10.Text) > 0 Then
                txtChange10.ForeColor = Color.Red
                PictureBox10.BackgroundImage = PicIncrease.BackgroundImage
            ElseIf CDec(txtChange10.Text) < 0 Then
                txtChange10.ForeColor = Color.Blue
                PictureBox10.BackgroundImage = PicDecrease.BackgroundImage
            Else 'flat
                txtChange10.ForeColor = Color.Black
                PictureBox10.BackgroundImage = PicUnchanged.BackgroundImage
            End If
            If CDec(txtChange11.Text) > 0 Then
                txtChange11.ForeColor = Color.Red
                PictureBox11.BackgroundImage = PicIncrease.BackgroundImage
            ElseIf CDec(txtChange11.Text) < 0 Then
                txtChange11.ForeColor = Color.Blue
                PictureBox11.BackgroundImage = PicDecrease.BackgroundImage
            Else 'flat
                txtChange11.ForeColor = Color.Black
                PictureBox11.BackgroundImage = PicUnchanged.BackgroundImage
            End If
            If CDec(txtChange12.Text) > 0 Then
                txtChange12.ForeColor = Color.Red
                PictureBox12.BackgroundImage = PicIncrease.BackgroundImage
            ElseIf CDec(txtChange12.Text) < 0 Then
                txtChange12.ForeColor = Color.Blue
                PictureBox12.BackgroundImage = PicDecrease.BackgroundImage
            Else 'flat
                txtChange12.ForeColor = Color.Black
                PictureBox12.BackgroundImage = PicUnchanged.BackgroundImage
            End If
            If CDec(txtChange13.Text) > 0 Then
                txtChange13.ForeColor = Color.Red
                PictureBox13.BackgroundImage = PicIncrease.BackgroundImage
            ElseIf CDec(txtChange13.Text) < 0 Then
                txtChange13.ForeColor = Color.Blue
                PictureBox13.BackgroundImage = PicDecrease.BackgroundImage
            Else 'flat
                txtChange13.ForeColor = Color.Black
                PictureBox13.BackgroundImage = PicUnchanged.BackgroundImage
            End If
            If CDec(txtChange14.Text) > 0 Then
                txtChange14.ForeColor = Color.Red
                PictureBox14.BackgroundImage = PicIncrease.BackgroundImage
            ElseIf CDec(txtChange14.Text) < 0 Then
                txtChange14.ForeColor = Color.Blue
                PictureBox14.BackgroundImage = PicDecrease.BackgroundImage
            Else 'flat
                txtChange14.ForeColor = Color.Black
                PictureBox14.BackgroundImage = PicUnchanged.BackgroundImage
            End If
            If CDec(txtChange15.Text) > 0 Then
                txtChange15.ForeColor = Color.Red
                PictureBox15.BackgroundImage = PicIncrease.BackgroundImage
            ElseIf CDec(txtChange15.Text) < 0 Then
                txtChange15.ForeColor = Color.Blue
                PictureBox15.BackgroundImage = PicDecrease.BackgroundImage
            Else 'flat
                txtChange15.ForeColor = Color.Black
                PictureBox15.BackgroundImage = PicUnchanged.BackgroundImage
            End If
            If CDec(txtChange16.Text) > 0 Then
                txtChange16.ForeColor = Color.Red
                PictureBox16.BackgroundImage = PicIncrease.BackgroundImage
            ElseIf CDec(txtChange16.Text) < 0 Then
                txtChange16.ForeColor = Color.Blue
                PictureBox16.BackgroundImage = PicDecrease.BackgroundImage
            Else 'flat
                txtChange16.ForeColor = Color.Black
                PictureBox16.BackgroundImage = PicUnchanged.BackgroundImage
            End If
            If CDec(txtChange17.Text) > 0 Then
                txtChange17.ForeColor = Color.Red
                PictureBox17.BackgroundImage = PicIncrease.BackgroundImage
            ElseIf CDec(txtChange17.Text) < 0 Then
                txtChange17.ForeColor = Color.Blue
                PictureBox17.BackgroundImage = PicDecrease.BackgroundImage
            Else 'flat
                txtChange17.ForeColor = Color.Black
                PictureBox17.BackgroundImage = PicUnchanged.BackgroundImage
            End If
            If CDec(txtChange18.Text) > 0 Then
                txtChange18.ForeColor = Color.Red
                PictureBox18.BackgroundImage = PicIncrease.BackgroundImage
            ElseIf CDec(txtChange18.Text) < 0 Then
                txtChange18.ForeColor = Color.Blue
                PictureBox18.BackgroundImage = PicDecrease.BackgroundImage
            Else 'flat
                txtChange18.ForeColor = Color.Black
                PictureBox18.BackgroundImage = PicUnchanged.BackgroundImage
            End If
            If CDec(txtChange19.Text) > 0 Then
                txtChange19.ForeColor = Color.Red
                PictureBox19.BackgroundImage = PicIncrease.BackgroundImage
            ElseIf CDec(txtChange19.Text) < 0 Then
                txtChange19.ForeColor = Color.Blue
                PictureBox19.BackgroundImage = PicDecrease.BackgroundImage
            Else 'flat
                txtChange19.ForeColor = Color.Black
                PictureBox19.BackgroundImage = PicUnchanged.BackgroundImage
            End If
            ' Stock 20 ends the colour step. Every change box now has a colour and an arrow that
            ' match its sign.
            If CDec(txtChange20.Text) > 0 Then
                txtChange20.ForeColor = Color.Red
                PictureBox20.BackgroundImage = PicIncrease.BackgroundImage
            ElseIf CDec(txtChange20.Text) < 0 Then
                txtChange20.ForeColor = Color.Blue
                PictureBox20.BackgroundImage = PicDecrease.BackgroundImage
            Else 'flat
                txtChange20.ForeColor = Color.Black
                PictureBox20.BackgroundImage = PicUnchanged.BackgroundImage
            End If


            ' This runs after the colour step because CDec cannot parse a value ending in "K".
            ' Text carrying the suffix is always rewritten before it is parsed again: the next
            ' weekday block writes a fresh "n2" value and a weekend block writes "0".
            If lang = "KOR" And lblWeekday.Text = "월요일" Or lblWeekday.Text = "화요일" Or lblWeekday.Text = "수요일" Or lblWeekday.Text = "목요일" Or lblWeekday.Text = "금요일" Then
                'Change 1000+ to K | Monday - Friday only
                txtChange1.Text &= "K"
                ' Only the text changes here. The colour and arrow set above stay as they are, so
                ' a box reading "1.25K" is still red.
                txtChange2.Text &= "K"
                txtChange3.Text &= "K"
                txtChange4.Text &= "K"
                txtChange5.Text &= "K"
                txtChange6.Text &= "K"
                txtChange7.Text &= "K"
                txtChange8.Text &= "K"
                txtChange9.Text &= "K"
                txtChange10.Text &= "K"
                txtChange11.Text &= "K"
                txtChange12.Text &= "K"
                txtChange13.Text &= "K"
                txtChange14.Text &= "K"
                txtChange15.Text &= "K"
                txtChange16.Text &= "K"
                txtChange17.Text &= "K"
                txtChange18.Text &= "K"
                txtChange19.Text &= "K"
                txtChange20.Text &= "K"
            End If

            ' Sunday has no price step, so the weekly window restarts from the last updated price.
            If lblWeekday.Text = "Sunday" Or lblWeekday.Text = "일요일" Then
                'Set all new minimum and maximum price at beginning of Sunday

                If ChangeSwitch = False Then
                    ' ChangeSwitch flips on Saturday and again on Sunday, so its Sunday value
                    ' equals Friday's. This branch therefore picks the series Friday updated,
                    ' which holds the latest price. Min and Max start the week equal, which is
                    ' what keeps Min no greater than Max until the next reset.
                    Min1 = BuyPrice1
                    ' Each stock's window is rebuilt from that stock's own price alone, so no high
                    ' or low from the previous week survives past this point.
                    Max1 = Min1
                    Min2 = BuyPrice2
                    Max2 = Min2
                    Min3 = BuyPrice3
                    Max3 = Min3
                    Min4 = BuyPrice4
                    Max4 = Min4
                    Min5 = BuyPrice5
                    Max5 = Min5
                    Min6 = BuyPrice6
                    Max6 = Min6
                    Min7 = BuyPrice7
                    Max7 = Min7
                    Min8 = BuyPrice8
                    Max8 = Min8
                    Min9 = BuyPrice9
                    Max9 = Min9
                    Min10 = BuyPrice10
                    Max10 = Min10
                    Min11 = BuyPrice11
                    Max11 = Min11
                    Min12 = BuyPrice12
                    Max12 = Min12
                    Min13 = BuyPrice13
                    Max13 = Min13
                    Min14 = BuyPrice14
                    Max14 = Min14
                    Min15 = BuyPrice15
                    Max15 = Min15
                    Min16 = BuyPrice16
                    Max16 = Min16
                    Min17 = BuyPrice17
                    Max17 = Min17
                    Min18 = BuyPrice18
                    Max18 = Min18
                    Min19 = BuyPrice19
                    Max19 = Min19
                    Min20 = BuyPrice20
                    Max20 = Min20
                ElseIf ChangeSwitch = True Then
                    ' The same rule applies when Friday updated the U series.
                    Min1 = BuyPrice1U
                    ' This branch takes the U prices as the latest when Friday stepped that
                    ' series.
                    Max1 = Min1
                    Min2 = BuyPrice2U
                    Max2 = Min2
                    Min3 = BuyPrice3U
                    Max3 = Min3
                    Min4 = BuyPrice4U
                    Max4 = Min4
                    Min5 = BuyPrice5U
                    Max5 = Min5
                    Min6 = BuyPrice6U
                    Max6 = Min6
                    Min7 = BuyPrice7U
                    Max7 = Min7
                    Min8 = BuyPrice8U
                    Max8 = Min8
                    Min9 = BuyPrice9U
                    Max9 = Min9
                    Min10 = BuyPrice10U
                    Max10 = Min10
                    Min11 = BuyPrice11U
                    Max11 = Min11
                    Min12 = BuyPrice12U
                    Max12 = Min12
                    Min13 = BuyPrice13U
                    Max13 = Min13
                    Min14 = BuyPrice14U
                    Max14 = Min14
                    Min15 = BuyPrice15U
                    Max15 = Min15
                    Min16 = BuyPrice16U
                    Max16 = Min16
                    Min17 = BuyPrice17U
                    Max17 = Min17
                    Min18 = BuyPrice18U
                    Max18 = Min18
                    Min19 = BuyPrice19U
                    Max19 = Min19
                    Min20 = BuyPrice20U
                    Max20 = Min20
                End If
            End If

            'Show weekly highest/lowest price
            If lang = "ENG" Then
                ' This is shown on every day block; on a Sunday the high and the low are the same
                ' value.
                txtWeekMax1.Text = Max1.ToString("C")
                ' The week figures use the same "C" form as the price boxes. For example, a week
                ' that ranged from 47.50 to 52.00 shows "$52.00" and "$47.50" under a US culture.
                txtWeekMin1.Text = Min1.ToString("C")
                txtWeekMax2.Text = Max2.ToString("C")
                txtWeekMin2.Text = Min2.ToString("C")
                txtWeekMax3.Text = Max3.ToString("C")
                txtWeekMin3.Text = Min3.ToString("C")
                txtWeekMax4.Text = Max4.ToString("C")
                txtWeekMin4.Text = Min4.ToString("C")
                txtWeekMax5.Text = Max5.ToString("C")
                txtWeekMin5.Text = Min5.ToString("C")
                txtWeekMax6.Text = Max6.ToString("C")
                txtWeekMin6.Text = Min6.ToString("C")
                txtWeekMax7.Text = Max7.ToString("C")
                txtWeekMin7.Text = Min7.ToString("C")
                txtWeekMax8.Text = Max8.ToString("C")
                txtWeekMin8.Text = Min8.ToString("C")
                txtWeekMax9.Text = Max9.ToString("C")
                txtWeekMin9.Text = Min9.ToString("C")
                txtWeekMax10.Text = Max10.ToString("C")
                txtWeekMin10.Text = Min10.ToString("C")
                txtWeekMax11.Text = Max11.ToString("C")
                txtWeekMin11.Text = Min11.ToString("C")
                txtWeekMax12.Text = Max12.ToString("C")
                txtWeekMin12.Text = Min12.ToString("C")
                txtWeekMax13.Text = Max13.ToString("C")
                txtWeekMin13.Text = Min13.ToString("C")
                txtWeekMax14.Text = Max14.ToString("C")
                txtWeekMin14.Text = Min14.ToString("C")
                txtWeekMax15.Text = Max15.ToString("C")
                txtWeekMin15.Text = Min15.ToString("C")
                txtWeekMax16.Text = Max16.ToString("C")
                txtWeekMin16.Text = Min16.ToString("C")
                txtWeekMax17.Text = Max17.ToString("C")
                txtWeekMin17.Text = Min17.ToString("C")
                txtWeekMax18.Text = Max18.ToString("C")
                txtWeekMin18.Text = Min18.ToString("C")
                txtWeekMax19.Text = Max19.ToString("C")
                txtWeekMin19.Text = Min19.ToString("C")
                txtWeekMax20.Text = Max20.ToString("C")
                ' When lang is neither value, the week boxes keep their old text even though Max
                ' and Min were updated.
                txtWeekMin20.Text = Min20.ToString("C")
            ElseIf lang = "KOR" Then
                ' This uses the same "C"-and-CDec round trip as the Korean price boxes, so values
                ' are rounded to the culture's currency decimals before the K format.
                txtWeekMax1.Text = CDec(Max1.ToString("C")).ToString("￦##.##K")
                ' After the round trip, 47.5 shows as "￦47.5K" and 52 as "￦52K", with trailing
                ' zeros dropped.
                txtWeekMin1.Text = CDec(Min1.ToString("C")).ToString("￦##.##K")
                txtWeekMax2.Text = CDec(Max2.ToString("C")).ToString("￦##.##K")
                txtWeekMin2.Text = CDec(Min2.ToString("C")).ToString("￦##.##K")
                txtWeekMax3.Text = CDec(Max3.ToString("C")).ToString("￦##.##K")
                txtWeekMin3.Text = CDec(Min3.ToString("C")).ToString("￦##.##K")
                txtWeekMax4.Text = CDec(Max4.ToString("C")).ToString("￦##.##K")
                txtWeekMin4.Text = CDec(Min4.ToString("C")).ToString("￦##.##K")
                txtWeekMax5.Text = CDec(Max5.ToString("C")).ToString("￦##.##K")
                txtWeekMin5.Text = CDec(Min5.ToString("C")).ToString("￦##.##K")
                txtWeekMax6.Text = CDec(Max6.ToString("C")).ToString("￦##.##K")
                txtWeekMin6.Text = CDec(Min6.ToString("C")).ToString("￦##.##K")
                txtWeekMax7.Text = CDec(Max7.ToString("C")).ToString("￦##.##K")
                txtWeekMin7.Text = CDec(Min7.ToString("C")).ToString("￦##.##K")
                txtWeekMax8.Text = CDec(Max8.ToString("C")).ToString("￦##.##K")
                txtWeekMin8.Text = CDec(Min8.ToString("C")).ToString("￦##.##K")
                txtWeekMax9.Text = CDec(Max9.ToString("C")).ToString("￦##.##K")
                txtWeekMin9.Text = CDec(Min9.ToString("C")).ToString("￦##.##K")
                txtWeekMax10.Text = CDec(Max10.ToString("C")).ToString("￦##.##K")
                txtWeekMin10.Text = CDec(Min10.ToString("C")).ToString("￦##.##K")
                txtWeekMax11.Text = CDec(Max11.ToString("C")).ToString("￦##.##K")
                txtWeekMin11.Text = CDec(Min11.ToString("C")).ToString("￦##.##K")
                txtWeekMax12.Text = CDec(Max12.ToString("C")).ToString("￦##.##K")
                txtWeekMin12.Text = CDec(Min12.ToString("C")).ToString("￦##.##K")
                txtWeekMax13.Text = CDec(Max13.ToString("C")).ToString("￦##.##K")
                txtWeekMin13.Text = CDec(Min13.ToString("C")).ToString("￦##.##K")
                txtWeekMax14.Text = CDec(Max14.ToString("C")).ToString("￦##.##K")
                txtWeekMin14.Text = CDec(Min14.ToString("C")).ToString("￦##.##K")
                txtWeekMax15.Text = CDec(Max15.ToString("C")).ToString("￦##.##K")
                txtWeekMin15.Text = CDec(Min15.ToString("C")).ToString("￦##.##K")
                txtWeekMax16.Text = CDec(Max16.ToString("C")).ToString("￦##.##K")
                txtWeekMin16.Text = CDec(Min16.ToString("C")).ToString("￦##.##K")
                txtWeekMax17.Text = CDec(Max17.ToString("C")).ToString("￦##.##K")
                txtWeekMin17.Text = CDec(Min17.ToString("C")).ToString("￦##.##K")
                txtWeekMax18.Text = CDec(Max18.ToString("C")).ToString("￦##.##K")
                txtWeekMin18.Text = CDec(Min18.ToString("C")).ToString("￦##.##K")
                txtWeekMax19.Text = CDec(Max19.ToString("C")).ToString("￦##.##K")
                txtWeekMin19.Text = CDec(Min19.ToString("C")).ToString("￦##.##K")
                txtWeekMax20.Text = CDec(Max20.ToString("C")).ToString("￦##.##K")
                txtWeekMin20.Text = CDec(Min20.ToString("C")).ToString("￦##.##K")
            End If

            ' The reset comes last, after all the day work, so the next block starts 1200 ticks
            ' from now.
            TimerCount = 0
        End If

    End Sub

    ''' <summary>
    ''' Shows the player's name and the badge of the level the wallet has reached, once a second.
    ''' </summary>
    Private Sub TimerLevelUpdater_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerLevelUpdater.Tick
        ' The name label is rewritten from UserName on each tick, so a change to UserName shows on
        ' the next tick.
        lblUser.Text = UserName

        ' The thresholds are tested from the highest down and the first match wins. For example,
        ' 120,000 fails 1,000,000, 500,000 and 250,000, then passes 100,000 and shows the gold
        ' badge.
        If MyWallet >= 1000000 Then
            PicLevel.BackgroundImage = PicLevelRainbow.BackgroundImage
        ElseIf MyWallet >= 500000 Then
            ' Each band runs from its own threshold up to just below the next one, so diamond
            ' covers 500,000 up to just under 1,000,000.
            PicLevel.BackgroundImage = PicLevelDiamond.BackgroundImage
        ElseIf MyWallet >= 250000 Then
            PicLevel.BackgroundImage = PicLevelEmerald.BackgroundImage
        ElseIf MyWallet >= 100000 Then
            PicLevel.BackgroundImage = PicLevelGold.BackgroundImage
        ElseIf MyWallet >= 50000 Then
            ' Each test uses >=, so a wallet of exactly 50,000 gets silver, while 49,999.99 falls
            ' through to bronze.
            PicLevel.BackgroundImage = PicLevelSilver.BackgroundImage
        ElseIf MyWallet >= 20000 Then
            PicLevel.BackgroundImage = PicLevelBronze.BackgroundImage
        Else
            ' Anything below 20,000, including zero or a negative wallet, shows the no-level
            ' image.
            PicLevel.BackgroundImage = PicLevelNone.BackgroundImage
        End If
        ' The badge is made visible on every tick after its image is set, so it appears once this
        ' timer has ticked at least once.
        PicLevel.Visible = True
    End Sub

    'Pauses the in-game clock, or resumes it when it is paused
    Private Sub PicTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicTime.Click
        ' ClockPaused alone records whether the clock runs, so it must stay in step with the
        ' timer. Both branches change the timer, the button image and the flag together.
        If ClockPaused = False Then
            ' Stopping TimerCalender halts the date, the prices and the salary together, because
            ' all of them advance only from its Tick. TimerLevelUpdater is left running and keeps
            ' refreshing the badge.
            TimerCalender.Stop()
            ' While the clock is paused, the button shows PicStart's image, and while it runs,
            ' PicPause's.
            PicTime.BackgroundImage = PicStart.BackgroundImage
            ' The flag is set last, after the timer and the image, so it describes the state those
            ' two were just put in.
            ClockPaused = True
        Else
            ' Restarting keeps the label date and TimerCount as they were. A partly elapsed day
            ' block resumes where it stopped rather than starting a fresh 1200-tick count.
            TimerCalender.Start()
            PicTime.BackgroundImage = PicPause.BackgroundImage
            ClockPaused = False
        End If
    End Sub
End Class
