Partial Public Class frmMain
    Inherits Form

    ''' <summary>
    ''' Sets up the main screen in a fixed order. First the labels and captions, then the wallet and
    ''' quota texts. Then each stock's buy price is adjusted and rounded, the event routines run,
    ''' and the result is copied into BuyPrice. The weekly range and the sell price are taken from
    ''' that final buy price before the prices are shown.
    ''' </summary>
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '대기업 및 주식 이름
        lblCompany1.Text = "Apple"
        lblCompany2.Text = "IBM"
        lblCompany3.Text = "Coca-Cola"
        lblCompany4.Text = "Novatis"
        lblCompany5.Text = "Toyota Motor"
        lblCompany6.Text = "Facebook"
        lblCompany7.Text = "JP Morgan"
        lblCompany8.Text = "Microsoft"
        lblCompany9.Text = "Wells Fargo"
        lblCompany10.Text = "Nestle"
        lblCompany11.Text = "SpaceX"
        lblCompany12.Text = "Google"
        lblCompany13.Text = "Samsung"
        ' A plain "&" in a label text marks the next letter as a keyboard mnemonic and is not
        ' drawn. The full-width sign is not treated that way, so it shows as typed.
        lblCompany14.Text = "AT＆T"
        ' Apart from label 14, no name contains a plain "&", so each of these is drawn exactly as
        ' written.
        lblCompany15.Text = "Oracle"
        lblCompany16.Text = "Amazon.com"
        lblCompany17.Text = "Comcast"
        lblCompany18.Text = "Wal-Mart Stores"
        lblCompany19.Text = "Verizon"
        lblCompany20.Text = "McDonald's"
        '불러오기, 설정 등 모든 메뉴들에서 한국어 사용자를 위한 언어 설정
        If lang = "ENG" Then
        ElseIf lang = "KOR" Then
            ' Only the exact text "KOR" reaches this branch. "ENG" and any other value of lang
            ' skip all of it, so the weekday label, the menu items and the twenty pairs of trade
            ' buttons keep whatever captions they already had.
            lblWeekday.Text = "수요일"
            ' This method only ever sets these menu captions to Korean, and nothing here writes
            ' English text back into them.
            menuFile.Text = "파일"
            menuFileLoad.Text = "불러오기"
            menuFileSave.Text = "저장하기"
            menuFileExit.Text = "나가기"
            menuSettings.Text = "설정"
            menuSettingsCheat.Text = "치트"
            menuTools.Text = "도구"
            menuToolsCalculator.Text = "계산기"
            menuHelp.Text = "도움말"
            menuHelpRules.Text = "게임 규칙"
            ' Every buy button gets the same caption, and so does every sell button. Company names
            ' are not translated, so they stay as set above in both languages.
            btnBuy1.Text = "매입"
            btnBuy2.Text = "매입"
            btnBuy3.Text = "매입"
            btnBuy4.Text = "매입"
            btnBuy5.Text = "매입"
            btnBuy6.Text = "매입"
            btnBuy7.Text = "매입"
            btnBuy8.Text = "매입"
            btnBuy9.Text = "매입"
            btnBuy10.Text = "매입"
            btnBuy11.Text = "매입"
            btnBuy12.Text = "매입"
            btnBuy13.Text = "매입"
            btnBuy14.Text = "매입"
            btnBuy15.Text = "매입"
            btnBuy16.Text = "매입"
            btnBuy17.Text = "매입"
            btnBuy18.Text = "매입"
            btnBuy19.Text = "매입"
            btnBuy20.Text = "매입"
            btnSell1.Text = "매도"
            btnSell2.Text = "매도"
            btnSell3.Text = "매도"
            btnSell4.Text = "매도"
            btnSell5.Text = "매도"
            btnSell6.Text = "매도"
            btnSell7.Text = "매도"
            btnSell8.Text = "매도"
            btnSell9.Text = "매도"
            btnSell10.Text = "매도"
            btnSell11.Text = "매도"
            btnSell12.Text = "매도"
            btnSell13.Text = "매도"
            btnSell14.Text = "매도"
            btnSell15.Text = "매도"
            btnSell16.Text = "매도"
            btnSell17.Text = "매도"
            btnSell18.Text = "매도"
            btnSell19.Text = "매도"
            btnSell20.Text = "매도"
        End If
        '돈 금액
        lblMoney.Text = CDec(MyWallet.ToString("n2")).ToString("C")
        ' This overwrites the "C" text from the line above. In this custom format the comma
        ' between digit placeholders turns on grouping and ".00" forces two decimals, so 1234.5
        ' shows as "￦1,234.50K".
        If lang = "KOR" Then lblMoney.Text = CDec(MyWallet.ToString("n2")).ToString("￦##,##.00K")
        'Quota1-20 텍스트박스
        txtQuota1.Text = Quota1.ToString("p")
        ' As in the line above, "p" multiplies the quota by 100, rounds the text to the culture's
        ' percent decimals (two in en-US) and adds a percent sign, so 0.035 shows as 3.50 with
        ' that sign. The stored quota is not rounded. These boxes get no Korean format, so both
        ' languages show them the same way.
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
        'BuyPrice1-20 형식 처리
        BuyPrice1U = CDec(ChangePrice_Huge(BuyPrice1U).ToString("n2"))
        ' A U price of exactly 0 gets a first price inside the Medium band rather than a move, so
        ' a draw of 0.2 gives 100 + 0.2 * 150 = 130. Any other price moves by up to 3% either way,
        ' so 200 with a draw of 0.75 gives 200 * (1 + 0.5 * 0.03) = 203.
        BuyPrice2U = CDec(ChangePrice_Medium(BuyPrice2U).ToString("n2"))
        ' The "n2" round trip keeps two decimals of the Double result, so 203.4567 becomes the
        ' text "203.46" and then the value 203.46. Only the event routines called below can leave
        ' more decimals in a U price.
        BuyPrice3U = CDec(ChangePrice_Small(BuyPrice3U).ToString("n2"))
        BuyPrice4U = CDec(ChangePrice_Small(BuyPrice4U).ToString("n2"))
        BuyPrice5U = CDec(ChangePrice_Large(BuyPrice5U).ToString("n2"))
        ' Tiny stocks start between 10 and 50 and move by at most 1% per call, so a price of 30.00
        ' changes by no more than 0.30 here.
        BuyPrice6U = CDec(ChangePrice_Tiny(BuyPrice6U).ToString("n2"))
        BuyPrice7U = CDec(ChangePrice_Medium(BuyPrice7U).ToString("n2"))
        BuyPrice8U = CDec(ChangePrice_Huge(BuyPrice8U).ToString("n2"))
        BuyPrice9U = CDec(ChangePrice_Medium(BuyPrice9U).ToString("n2"))
        BuyPrice10U = CDec(ChangePrice_Huge(BuyPrice10U).ToString("n2"))
        BuyPrice11U = CDec(ChangePrice_Tiny(BuyPrice11U).ToString("n2"))
        BuyPrice12U = CDec(ChangePrice_Large(BuyPrice12U).ToString("n2"))
        BuyPrice13U = CDec(ChangePrice_Huge(BuyPrice13U).ToString("n2"))
        BuyPrice14U = CDec(ChangePrice_Large(BuyPrice14U).ToString("n2"))
        BuyPrice15U = CDec(ChangePrice_Tiny(BuyPrice15U).ToString("n2"))
        BuyPrice16U = CDec(ChangePrice_Large(BuyPrice16U).ToString("n2"))
        BuyPrice17U = CDec(ChangePrice_Medium(BuyPrice17U).ToString("n2"))
        BuyPrice18U = CDec(ChangePrice_Large(BuyPrice18U).ToString("n2"))
        BuyPrice19U = CDec(ChangePrice_Small(BuyPrice19U).ToString("n2"))
        BuyPrice20U = CDec(ChangePrice_Medium(BuyPrice20U).ToString("n2"))
        'U아닌 주식변수 = U인 매입가변수
        Call SamsungAppleSueEvent_U()
        ' With every event counter at 0 or below, none of these calls changes anything, and the U
        ' prices keep their rounded values from above. An active event moves each of its stocks a
        ' second time, because its routine calls ChangePrice again before applying the factor. The
        ' Tsunami, Fastfood and MeetAlien routines touch stocks 5, then 3 and 20, then 11, which
        ' no other event touches. Moving those three calls only changes which random draw goes to
        ' which stock.
        Call TsunamiJapanEvent_U()
        Call FastfoodBoomEvent_U()
        ' Stocks 1 and 13 are changed both by SamsungAppleSueEvent_U, called above, and by this
        ' routine, so with both active they get three Huge steps during load. Take draws of 0.5,
        ' which leave ChangePrice at the same value, and strength 1 for both events. Then 600.00
        ' becomes 600 * 0.985 = 591.00 after the first event and 591.00 * 1.015 = 599.865 after
        ' this one.
        Call InfoAgeEffectEvent_U()
        Call MeetAlienEvent_U()
        ' These copies must stay after the five event calls, so that any change those routines
        ' make to the U buy prices becomes the starting BuyPrice. Moving the calls below this
        ' block would leave BuyPrice1-20 holding the pre-event values.
        BuyPrice1 = BuyPrice1U
        ' BuyPrice1-20 thus start equal to the U prices, including any event factor. From here on,
        ' the rest of this method reads only the U prices.
        BuyPrice2 = BuyPrice2U
        BuyPrice3 = BuyPrice3U
        BuyPrice4 = BuyPrice4U
        BuyPrice5 = BuyPrice5U
        BuyPrice6 = BuyPrice6U
        BuyPrice7 = BuyPrice7U
        BuyPrice8 = BuyPrice8U
        BuyPrice9 = BuyPrice9U
        BuyPrice10 = BuyPrice10U
        BuyPrice11 = BuyPrice11U
        BuyPrice12 = BuyPrice12U
        BuyPrice13 = BuyPrice13U
        BuyPrice14 = BuyPrice14U
        BuyPrice15 = BuyPrice15U
        BuyPrice16 = BuyPrice16U
        BuyPrice17 = BuyPrice17U
        BuyPrice18 = BuyPrice18U
        BuyPrice19 = BuyPrice19U
        BuyPrice20 = BuyPrice20U
        '매입가 전환
        Max1 = BuyPrice1U : Min1 = BuyPrice1U
        Max2 = BuyPrice2U : Min2 = BuyPrice2U
        Max3 = BuyPrice3U : Min3 = BuyPrice3U
        Max4 = BuyPrice4U : Min4 = BuyPrice4U
        Max5 = BuyPrice5U : Min5 = BuyPrice5U
        Max6 = BuyPrice6U : Min6 = BuyPrice6U
        Max7 = BuyPrice7U : Min7 = BuyPrice7U
        Max8 = BuyPrice8U : Min8 = BuyPrice8U
        Max9 = BuyPrice9U : Min9 = BuyPrice9U
        Max10 = BuyPrice10U : Min10 = BuyPrice10U
        Max11 = BuyPrice11U : Min11 = BuyPrice11U
        Max12 = BuyPrice12U : Min12 = BuyPrice12U
        Max13 = BuyPrice13U : Min13 = BuyPrice13U
        Max14 = BuyPrice14U : Min14 = BuyPrice14U
        Max15 = BuyPrice15U : Min15 = BuyPrice15U
        Max16 = BuyPrice16U : Min16 = BuyPrice16U
        Max17 = BuyPrice17U : Min17 = BuyPrice17U
        Max18 = BuyPrice18U : Min18 = BuyPrice18U
        Max19 = BuyPrice19U : Min19 = BuyPrice19U
        Max20 = BuyPrice20U : Min20 = BuyPrice20U
        ' "C" uses the current culture's currency. Under "KOR" the block below replaces every one
        ' of these texts.
        txtWeekMax1.Text = Max1.ToString("C")
        ' "C" rounds only the shown text to the culture's currency decimals, so a value of 246.123
        ' appears as $246.12 in en-US, while Max1-20 and Min1-20 keep every digit.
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
        txtWeekMin20.Text = Min20.ToString("C")
        'KRW none home stock 가격
        If lang = "KOR" Then
            ' "##.##" has no group separator and no forced decimals, so 1234.50 shows as
            ' "￦1234.5K". The won sign and the K are literal text. These lines overwrite the "C"
            ' text set just above.
            txtWeekMax1.Text = CDec(Max1.ToString("n2")).ToString("￦##.##K")
            ' Each value goes through "n2" first, so 246.123 becomes 246.12 and the format then
            ' shows "￦246.12K". A value of 203.40 shows as "￦203.4K" because "#" drops trailing
            ' zeros. Only the text changes, and Max and Min keep their full values.
            txtWeekMin1.Text = CDec(Min1.ToString("n2")).ToString("￦##.##K")
            txtWeekMax2.Text = CDec(Max2.ToString("n2")).ToString("￦##.##K")
            txtWeekMin2.Text = CDec(Min2.ToString("n2")).ToString("￦##.##K")
            txtWeekMax3.Text = CDec(Max3.ToString("n2")).ToString("￦##.##K")
            txtWeekMin3.Text = CDec(Min3.ToString("n2")).ToString("￦##.##K")
            txtWeekMax4.Text = CDec(Max4.ToString("n2")).ToString("￦##.##K")
            txtWeekMin4.Text = CDec(Min4.ToString("n2")).ToString("￦##.##K")
            txtWeekMax5.Text = CDec(Max5.ToString("n2")).ToString("￦##.##K")
            txtWeekMin5.Text = CDec(Min5.ToString("n2")).ToString("￦##.##K")
            txtWeekMax6.Text = CDec(Max6.ToString("n2")).ToString("￦##.##K")
            txtWeekMin6.Text = CDec(Min6.ToString("n2")).ToString("￦##.##K")
            txtWeekMax7.Text = CDec(Max7.ToString("n2")).ToString("￦##.##K")
            txtWeekMin7.Text = CDec(Min7.ToString("n2")).ToString("￦##.##K")
            txtWeekMax8.Text = CDec(Max8.ToString("n2")).ToString("￦##.##K")
            txtWeekMin8.Text = CDec(Min8.ToString("n2")).ToString("￦##.##K")
            txtWeekMax9.Text = CDec(Max9.ToString("n2")).ToString("￦##.##K")
            txtWeekMin9.Text = CDec(Min9.ToString("n2")).ToString("￦##.##K")
            txtWeekMax10.Text = CDec(Max10.ToString("n2")).ToString("￦##.##K")
            txtWeekMin10.Text = CDec(Min10.ToString("n2")).ToString("￦##.##K")
            txtWeekMax11.Text = CDec(Max11.ToString("n2")).ToString("￦##.##K")
            txtWeekMin11.Text = CDec(Min11.ToString("n2")).ToString("￦##.##K")
            txtWeekMax12.Text = CDec(Max12.ToString("n2")).ToString("￦##.##K")
            txtWeekMin12.Text = CDec(Min12.ToString("n2")).ToString("￦##.##K")
            txtWeekMax13.Text = CDec(Max13.ToString("n2")).ToString("￦##.##K")
            txtWeekMin13.Text = CDec(Min13.ToString("n2")).ToString("￦##.##K")
            txtWeekMax14.Text = CDec(Max14.ToString("n2")).ToString("￦##.##K")
            txtWeekMin14.Text = CDec(Min14.ToString("n2")).ToString("￦##.##K")
            txtWeekMax15.Text = CDec(Max15.ToString("n2")).ToString("￦##.##K")
            txtWeekMin15.Text = CDec(Min15.ToString("n2")).ToString("￦##.##K")
            txtWeekMax16.Text = CDec(Max16.ToString("n2")).ToString("￦##.##K")
            txtWeekMin16.Text = CDec(Min16.ToString("n2")).ToString("￦##.##K")
            txtWeekMax17.Text = CDec(Max17.ToString("n2")).ToString("￦##.##K")
            txtWeekMin17.Text = CDec(Min17.ToString("n2")).ToString("￦##.##K")
            txtWeekMax18.Text = CDec(Max18.ToString("n2")).ToString("￦##.##K")
            txtWeekMin18.Text = CDec(Min18.ToString("n2")).ToString("￦##.##K")
            txtWeekMax19.Text = CDec(Max19.ToString("n2")).ToString("￦##.##K")
            txtWeekMin19.Text = CDec(Min19.ToString("n2")).ToString("￦##.##K")
            txtWeekMax20.Text = CDec(Max20.ToString("n2")).ToString("￦##.##K")
            txtWeekMin20.Text = CDec(Min20.ToString("n2")).ToString("￦##.##K")
        End If
        '매입가에 세금 적용
        SellPrice1U = CDec((BuyPrice1U - BuyPrice1U * TaxRate).ToString("n2"))
        SellPrice2U = CDec((BuyPrice2U - BuyPrice2U * TaxRate).ToString("n2"))
        SellPrice3U = CDec((BuyPrice3U - BuyPrice3U * TaxRate).ToString("n2"))
        SellPrice4U = CDec((BuyPrice4U - BuyPrice4U * TaxRate).ToString("n2"))
        SellPrice5U = CDec((BuyPrice5U - BuyPrice5U * TaxRate).ToString("n2"))
        SellPrice6U = CDec((BuyPrice6U - BuyPrice6U * TaxRate).ToString("n2"))
        SellPrice7U = CDec((BuyPrice7U - BuyPrice7U * TaxRate).ToString("n2"))
        SellPrice8U = CDec((BuyPrice8U - BuyPrice8U * TaxRate).ToString("n2"))
        SellPrice9U = CDec((BuyPrice9U - BuyPrice9U * TaxRate).ToString("n2"))
        SellPrice10U = CDec((BuyPrice10U - BuyPrice10U * TaxRate).ToString("n2"))
        SellPrice11U = CDec((BuyPrice11U - BuyPrice11U * TaxRate).ToString("n2"))
        SellPrice12U = CDec((BuyPrice12U - BuyPrice12U * TaxRate).ToString("n2"))
        SellPrice13U = CDec((BuyPrice13U - BuyPrice13U * TaxRate).ToString("n2"))
        SellPrice14U = CDec((BuyPrice14U - BuyPrice14U * TaxRate).ToString("n2"))
        SellPrice15U = CDec((BuyPrice15U - BuyPrice15U * TaxRate).ToString("n2"))
        SellPrice16U = CDec((BuyPrice16U - BuyPrice16U * TaxRate).ToString("n2"))
        SellPrice17U = CDec((BuyPrice17U - BuyPrice17U * TaxRate).ToString("n2"))
        SellPrice18U = CDec((BuyPrice18U - BuyPrice18U * TaxRate).ToString("n2"))
        SellPrice19U = CDec((BuyPrice19U - BuyPrice19U * TaxRate).ToString("n2"))
        SellPrice20U = CDec((BuyPrice20U - BuyPrice20U * TaxRate).ToString("n2"))
        '매입/매도 텍스트박스
        txtBuyPrice1.Text = BuyPrice1U.ToString("C")
        ' The buy text above formats the U price as it stands, which after an event may hold more
        ' than two decimals and is rounded only in the text. This sell price was already rounded
        ' to cents above, so its text shows that stored amount.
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
        ' Under "KOR", every buy and sell box is rewritten with the same won format as the weekly
        ' range boxes rather than the grouped wallet format. A sell price of 539.88 shows as
        ' "￦539.88K" and one of 1034.50 as "￦1034.5K". Any other lang keeps the "C" texts set
        ' above.
        If lang = "KOR" Then
            ' The "n2" step before formatting rounds to cents, so a post-event buy price with more
            ' decimals is shown to at most two before "##.##" drops any trailing zero.
            txtBuyPrice1.Text = CDec(BuyPrice1U.ToString("n2")).ToString("￦##.##K")
            txtSellPrice1.Text = CDec(SellPrice1U.ToString("n2")).ToString("￦##.##K")
            txtBuyPrice2.Text = CDec(BuyPrice2U.ToString("n2")).ToString("￦##.##K")
            txtSellPrice2.Text = CDec(SellPrice2U.ToString("n2")).ToString("￦##.##K")
            txtBuyPrice3.Text = CDec(BuyPrice3U.ToString("n2")).ToString("￦##.##K")
            txtSellPrice3.Text = CDec(SellPrice3U.ToString("n2")).ToString("￦##.##K")
            txtBuyPrice4.Text = CDec(BuyPrice4U.ToString("n2")).ToString("￦##.##K")
            txtSellPrice4.Text = CDec(SellPrice4U.ToString("n2")).ToString("￦##.##K")
            txtBuyPrice5.Text = CDec(BuyPrice5U.ToString("n2")).ToString("￦##.##K")
            txtSellPrice5.Text = CDec(SellPrice5U.ToString("n2")).ToString("￦##.##K")
            txtBuyPrice6.Text = CDec(BuyPrice6U.ToString("n2")).ToString("￦##.##K")
            txtSellPrice6.Text = CDec(SellPrice6U.ToString("n2")).ToString("￦##.##K")
            txtBuyPrice7.Text = CDec(BuyPrice7U.ToString("n2")).ToString("￦##.##K")
            txtSellPrice7.Text = CDec(SellPrice7U.ToString("n2")).ToString("￦##.##K")
            txtBuyPrice8.Text = CDec(BuyPrice8U.ToString("n2")).ToString("￦##.##K")
            txtSellPrice8.Text = CDec(SellPrice8U.ToString("n2")).ToString("￦##.##K")
            txtBuyPrice9.Text = CDec(BuyPrice9U.ToString("n2")).ToString("￦##.##K")
            txtSellPrice9.Text = CDec(SellPrice9U.ToString("n2")).ToString("￦##.##K")
            txtBuyPrice10.Text = CDec(BuyPrice10U.ToString("n2")).ToString("￦##.##K")
            txtSellPrice10.Text = CDec(SellPrice10U.ToString("n2")).ToString("￦##.##K")
            txtBuyPrice11.Text = CDec(BuyPrice11U.ToString("n2")).ToString("￦##.##K")
            txtSellPrice11.Text = CDec(SellPrice11U.ToString("n2")).ToString("￦##.##K")
            txtBuyPrice12.Text = CDec(BuyPrice12U.ToString("n2")).ToString("￦##.##K")
            txtSellPrice12.Text = CDec(SellPrice12U.ToString("n2")).ToString("￦##.##K")
            txtBuyPrice13.Text = CDec(BuyPrice13U.ToString("n2")).ToString("￦##.##K")
            txtSellPrice13.Text = CDec(SellPrice13U.ToString("n2")).ToString("￦##.##K")
            txtBuyPrice14.Text = CDec(BuyPrice14U.ToString("n2")).ToString("￦##.##K")
            txtSellPrice14.Text = CDec(SellPrice14U.ToString("n2")).ToString("￦##.##K")
            txtBuyPrice15.Text = CDec(BuyPrice15U.ToString("n2")).ToString("￦##.##K")
            txtSellPrice15.Text = CDec(SellPrice15U.ToString("n2")).ToString("￦##.##K")
            txtBuyPrice16.Text = CDec(BuyPrice16U.ToString("n2")).ToString("￦##.##K")
            txtSellPrice16.Text = CDec(SellPrice16U.ToString("n2")).ToString("￦##.##K")
            txtBuyPrice17.Text = CDec(BuyPrice17U.ToString("n2")).ToString("￦##.##K")
            txtSellPrice17.Text = CDec(SellPrice17U.ToString("n2")).ToString("￦##.##K")
            txtBuyPrice18.Text = CDec(BuyPrice18U.ToString("n2")).ToString("￦##.##K")
            txtSellPrice18.Text = CDec(SellPrice18U.ToString("n2")).ToString("￦##.##K")
            txtBuyPrice19.Text = CDec(BuyPrice19U.ToString("n2")).ToString("￦##.##K")
            txtSellPrice19.Text = CDec(SellPrice19U.ToString("n2")).ToString("￦##.##K")
            txtBuyPrice20.Text = CDec(BuyPrice20U.ToString("n2")).ToString("￦##.##K")
            txtSellPrice20.Text = CDec(SellPrice20U.ToString("n2")).ToString("￦##.##K")
        End If
    End Sub
End Class
