''' <summary>
''' Runs the game's secret-code dialog. On OK, it compares the two text boxes against a fixed list
''' of code pairs. On a match it changes shared state on frmMain (money, tax rate, salary, or an
''' event counter), shows a message in English or Korean, then clears the boxes and raises frmMain's
''' cheater tally. The Load handler translates captions when frmMain.lang is "KOR", and messages use
''' the same field. With a lang value other than "ENG" or "KOR", a code still takes effect but no
''' message appears.
''' </summary>
Public Class frmCheat
    ''' <summary>
    ''' Every successful code ends here. Clearing both boxes means a second click without retyping
    ''' falls through to the failure branch. CheaterCount therefore rises exactly once per applied
    ''' code.
    ''' </summary>
    Public Sub ClearTextBoxesAndIncreaseCheaterCount()
        txtFirstAnswer.Text = ""
        txtSecondAnswer.Text = ""
        frmMain.CheaterCount += 1
    End Sub

    ''' <summary>
    ''' Only Korean gets new captions; in any other language the designer captions stay as they are.
    ''' </summary>
    Private Sub frmCheat_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If frmMain.lang = "KOR" Then
            Me.Text = "주식 전쟁 치트"
            btnOK.Text = "확인"
        End If
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' The pairs are tested in order and the first match wins. All pairs are distinct, so at
        ' most one effect applies per click. A code only counts when both halves match, for
        ' example "GREATC" in the first box and "REATOR" in the second.
        If txtFirstAnswer.Text = "GREATC" And txtSecondAnswer.Text = "REATOR" Then
            ' This branch is the only one that refreshes lblMoney on frmMain. The other codes
            ' change values that this form never displays.
            frmMain.MyWallet += 100000
            If frmMain.lang = "ENG" Then
                frmMain.lblMoney.Text = frmMain.MyWallet.ToString("C")
                MsgBox("Success. You picked up $100,000 on the street.", MsgBoxStyle.Exclamation, "Stock War Cheat")
            ElseIf frmMain.lang = "KOR" Then
                ' The Korean label uses a custom pattern with a won sign prefix and a literal K
                ' suffix. The English branch uses the culture's standard "C" currency format
                ' instead.
                frmMain.lblMoney.Text = frmMain.MyWallet.ToString("￦##,##.##K")
                MsgBox("성공. 당신은 거리에서 일천 만원이 든 지갑을 주웠습니다.", MsgBoxStyle.Exclamation, "주식 전쟁 치트")
            End If
            ClearTextBoxesAndIncreaseCheaterCount()
        ElseIf txtFirstAnswer.Text = "IHATEH" And txtSecondAnswer.Text = "IGHTAX" Then
            ' Multiplying makes repeated use compound. Two uses give 0.935 × 0.935 ≈ 0.874, about
            ' a 12.6% cut rather than 13%.
            frmMain.TaxRate *= 0.935
            If frmMain.lang = "ENG" Then
                MsgBox("Success. You hacked into National Tax Service system. (6.5% reduction in tax from next month.)", MsgBoxStyle.Exclamation, "Stock War Cheat")
            ElseIf frmMain.lang = "KOR" Then
                MsgBox("성공. 당신은 국세청 전산망을 해킹했습니다. (다음 달부터 6.5% 절감된 세금만 내게 됩니다.)", MsgBoxStyle.Exclamation, "주식 전쟁 치트")
            End If
            ClearTextBoxesAndIncreaseCheaterCount()
        ElseIf txtFirstAnswer.Text = "IAMPRO" And txtSecondAnswer.Text = "MOTEDX" Then
            ' This also compounds. Two promotions multiply salary by 1.5625, so 4000 becomes 5000
            ' and then 6250.
            frmMain.intSalary = frmMain.intSalary * 1.25
            If frmMain.lang = "ENG" Then
                MsgBox("Success. You have been promoted in your job. (From next month, you salary has increased 25%.)", MsgBoxStyle.Exclamation, "Stock War Cheat")
            ElseIf frmMain.lang = "KOR" Then
                MsgBox("성공. 당신은 승진했습니다. (다음 달부터 25% 상승된 월급을 받게 됩니다.)", MsgBoxStyle.Exclamation, "주식 전쟁 치트")
            End If
            ClearTextBoxesAndIncreaseCheaterCount()
        ElseIf txtFirstAnswer.Text = "SAMSUN" And txtSecondAnswer.Text = "GAPPLE" Then
            ' This and the following branches only increment a counter on frmMain, so each repeat
            ' adds one more unit. The size of the effect in the message is not computed by this
            ' form.
            frmMain.SamsungAppleSue += 1
            If frmMain.lang = "ENG" Then
                MsgBox("Success. Apple and Samsung have started suing to each other. (Their reputations have been decreased 0.15%.)", MsgBoxStyle.Exclamation, "Stock War Cheat")
            ElseIf frmMain.lang = "KOR" Then
                MsgBox("성공. Apple과 Samsung이 소송전을 펼칩니다. (두 기업의 평판이 0.15% 하락합니다.)", MsgBoxStyle.Exclamation, "주식 전쟁 치트")
            End If
            ClearTextBoxesAndIncreaseCheaterCount()
        ElseIf txtFirstAnswer.Text = "TSUNAM" And txtSecondAnswer.Text = "IINJPN" Then
            frmMain.TsunamiJapan += 1
            If frmMain.lang = "ENG" Then
                MsgBox("Success, but that is not good. In Japan, Tsunami destroyed factories of Japan companies. (Productions of all Japanese Companies have been decreased 2%.)", MsgBoxStyle.Exclamation, "Stock War Cheat")
            ElseIf frmMain.lang = "KOR" Then
                MsgBox("성공, 그러나 좋지 않음. 일본에서 지진해일이 일본기업들의 공장을 파괴했습니다. (모든 일본기업의 생산성이 2% 하락합니다.)", MsgBoxStyle.Exclamation, "주식 전쟁 치트")
            End If
            ClearTextBoxesAndIncreaseCheaterCount()
        ElseIf txtFirstAnswer.Text = "FASTFO" And txtSecondAnswer.Text = "ODBOOM" Then
            frmMain.FastfoodBoom += 1
            If frmMain.lang = "ENG" Then
                MsgBox("Success. People go to fast-food restaurants everyday. (Incomes of all companies related to fast-food have increased 1.5%.)", MsgBoxStyle.Exclamation, "Stock War Cheat")
            ElseIf frmMain.lang = "KOR" Then
                MsgBox("성공. 사람들은 평소보다 패스트푸드점을 두배로 이용합니다. (패스트푸드와 관련된 모든 기업의 수입 2배로 상승합니다.)", MsgBoxStyle.Exclamation, "주식 전쟁 치트")
            End If
            ClearTextBoxesAndIncreaseCheaterCount()
        ElseIf txtFirstAnswer.Text = "INFOAG" And txtSecondAnswer.Text = "EFFECT" Then
            frmMain.InfoAgeEffect += 1
            If frmMain.lang = "ENG" Then
                MsgBox("Success. Everyone around the world would be able to use the internet anywhere and anytime. (Values of all companies related to information technology have increased 1.5%.)", MsgBoxStyle.Exclamation, "Stock War Cheat")
            ElseIf frmMain.lang = "KOR" Then
                MsgBox("성공. 전세계 모든 사람들이 언제 어디서나 인터넷을 이용할 수 있게 되었습니다. (웹서비스와 관련된 모든 기업의 가치가 1.5% 상승합니다.", MsgBoxStyle.Exclamation, "주식 전쟁 치트")
            End If
            ClearTextBoxesAndIncreaseCheaterCount()
        ElseIf txtFirstAnswer.Text = "IMETAL" And txtSecondAnswer.Text = "IENWOW" Then
            frmMain.MeetAlien += 1
            If frmMain.lang = "ENG" Then
                MsgBox("Success. Other lives have been discovered on other planet. (Values of all companies related to the universe have been increased 1.5%.", MsgBoxStyle.Exclamation, "Stock War Cheat")
            ElseIf frmMain.lang = "KOR" Then
                MsgBox("성공. 다른 행성에서 다른 생명체가 발견되었습니다. (우주와 관련된 모든 기업들의 가치가 1.5% 상승합니다.)", MsgBoxStyle.Exclamation, "주식 전쟁 치트")
            End If
            ClearTextBoxesAndIncreaseCheaterCount()
        Else
            If frmMain.lang = "ENG" Then
                MsgBox("Oops, that does not work. Make sure you type it correctly.", MsgBoxStyle.Critical, "Stock War Cheat")
            ElseIf frmMain.lang = "KOR" Then
                MsgBox("이런, 틀린 코드입니다. 제대로 입력했는지 확인하세요.", MsgBoxStyle.Critical, "주식 전쟁 치트")
            End If
        End If

    End Sub
End Class
