' Moves share prices for the market screen. Five helpers either pick a random first price or apply
' a bounded random step, each for its own price band. Each event routine runs only while its
' shared counter is above zero: it passes a fixed set of price fields through their band helpers,
' then scales each result by a rate times that counter. Every event comes as a pair, a U-suffixed
' routine writing the U fields and a plain one writing the plain fields, with the same logic, so a
' change to one must be copied to its twin. The menu handlers open helper forms and tie closing
' this form to closing the login form.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Given 0, a first price inside the size's band; given a price, that price moved by a random
    ''' fraction of at most the size's swing, so it stays above 0.
    ''' </summary>
    Public Function ChangePrice_Tiny(ByVal price As Double) As Double
        ' Only an exact 0 counts as unset, and NextDouble returns a value in [0, 1), so the first
        ' price falls in [10, 50). For example, a draw of 0.25 gives 10 + 10 = 20.
        If price = 0 Then Return 10 + rand.NextDouble() * 40 '$10 - $50
        ' Doubling the draw and subtracting 1 gives a value in [-1, 1), so the factor lies in
        ' [0.99, 1.01) and a positive price stays positive. For example, a draw of 0.75 gives 0.5,
        ' a factor of 1.005, and a price of 200 becomes 201.
        Return price * (1 + (rand.NextDouble() * 2 - 1) * 0.01) '±1%
    End Function
    Public Function ChangePrice_Small(ByVal price As Double) As Double
        If price = 0 Then Return 50 + rand.NextDouble() * 50 '$50 - $100
        Return price * (1 + (rand.NextDouble() * 2 - 1) * 0.02) '±2%
    End Function
    Public Function ChangePrice_Medium(ByVal price As Double) As Double
        If price = 0 Then Return 100 + rand.NextDouble() * 150 '$100 - $250
        Return price * (1 + (rand.NextDouble() * 2 - 1) * 0.03) '±3%
    End Function
    Public Function ChangePrice_Large(ByVal price As Double) As Double
        If price = 0 Then Return 250 + rand.NextDouble() * 250 '$250 - $500
        Return price * (1 + (rand.NextDouble() * 2 - 1) * 0.04) '±4%
    End Function
    Public Function ChangePrice_Huge(ByVal price As Double) As Double
        If price = 0 Then Return 500 + rand.NextDouble() * 500 '$500 - $1,000
        ' This is the same formula as the other bands with the widest step. A draw of 0 on a price
        ' of 600 gives 600 × 0.95 = 570.
        Return price * (1 + (rand.NextDouble() * 2 - 1) * 0.05) '±5%
    End Function
    ''' <summary>
    '''  삼성, 애플 소송: 갤럭시, 아이폰 1.5%씩 하락
    ''' </summary>
    Public Sub SamsungAppleSueEvent_U()
        ' When the counter is 0 or below, nothing changes, not even the random band step.
        If SamsungAppleSue > 0 Then
            ' Formatting with "n2" and converting back with CDec rounds the band step to two
            ' decimals before the event factor is applied. The product can therefore carry more
            ' decimals: 512.34 × 0.985 = 504.6549.
            BuyPrice1U = CDec(ChangePrice_Huge(BuyPrice1U).ToString("n2")) * CDec(1 - (0.015 * SamsungAppleSue))
            BuyPrice13U = CDec(ChangePrice_Huge(BuyPrice13U).ToString("n2")) * CDec(1 - (0.015 * SamsungAppleSue))
        End If
    End Sub
    Public Sub SamsungAppleSueEvent()
        If SamsungAppleSue > 0 Then
            BuyPrice1 = CDec(ChangePrice_Huge(BuyPrice1).ToString("n2")) * CDec(1 - (0.015 * SamsungAppleSue))
            BuyPrice13 = CDec(ChangePrice_Huge(BuyPrice13).ToString("n2")) * CDec(1 - (0.015 * SamsungAppleSue))
        End If
    End Sub
    ''' <summary>
    '''  일본 쓰나미: 도쿄 전력 2%씩 하락
    ''' </summary>
    Public Sub TsunamiJapanEvent_U()
        If TsunamiJapan > 0 Then
            ' The drop grows with the counter. At 3 the factor is 1 − 0.06 = 0.94, so 300.00
            ' becomes 282.00.
            BuyPrice5U = CDec(ChangePrice_Large(BuyPrice5U).ToString("n2")) * CDec(1 - (0.02 * TsunamiJapan))
        End If
    End Sub
    Public Sub TsunamiJapanEvent()
        If TsunamiJapan > 0 Then
            BuyPrice5 = CDec(ChangePrice_Large(BuyPrice5).ToString("n2")) * CDec(1 - (0.02 * TsunamiJapan))
        End If
    End Sub
    ''' <summary>
    '''  패스트푸드 호황: 한식, 양식 1.5%씩 상승
    ''' </summary>
    Public Sub FastfoodBoomEvent_U()
        If FastfoodBoom > 0 Then
            ' The two fields here use different band helpers, but both take the same rise factor.
            ' At a counter of 2 that factor is 1.03.
            BuyPrice3U = CDec(ChangePrice_Small(BuyPrice3U).ToString("n2")) * CDec(1 + (0.015 * FastfoodBoom))
            BuyPrice20U = CDec(ChangePrice_Medium(BuyPrice20U).ToString("n2")) * CDec(1 + (0.015 * FastfoodBoom))
        End If
    End Sub
    Public Sub FastfoodBoomEvent()
        If FastfoodBoom > 0 Then
            BuyPrice3 = CDec(ChangePrice_Small(BuyPrice3).ToString("n2")) * CDec(1 + (0.015 * FastfoodBoom))
            BuyPrice20 = CDec(ChangePrice_Medium(BuyPrice20).ToString("n2")) * CDec(1 + (0.015 * FastfoodBoom))
        End If
    End Sub
    Public Sub InfoAgeEffectEvent_U()
        If InfoAgeEffect > 0 Then
            ' Each field keeps its own band helper, so moving a field to another band changes the
            ' size of its random step. The boost factor is the same for every field in this
            ' routine.
            BuyPrice1U = CDec(ChangePrice_Huge(BuyPrice1U).ToString("n2")) * CDec(1 + (0.015 * InfoAgeEffect))
            BuyPrice2U = CDec(ChangePrice_Medium(BuyPrice2U).ToString("n2")) * CDec(1 + (0.015 * InfoAgeEffect))
            BuyPrice6U = CDec(ChangePrice_Tiny(BuyPrice6U).ToString("n2")) * CDec(1 + (0.015 * InfoAgeEffect))
            BuyPrice8U = CDec(ChangePrice_Huge(BuyPrice8U).ToString("n2")) * CDec(1 + (0.015 * InfoAgeEffect))
            BuyPrice12U = CDec(ChangePrice_Large(BuyPrice12U).ToString("n2")) * CDec(1 + (0.015 * InfoAgeEffect))
            BuyPrice13U = CDec(ChangePrice_Huge(BuyPrice13U).ToString("n2")) * CDec(1 + (0.015 * InfoAgeEffect))
            BuyPrice14U = CDec(ChangePrice_Large(BuyPrice14U).ToString("n2")) * CDec(1 + (0.015 * InfoAgeEffect))
            BuyPrice15U = CDec(ChangePrice_Tiny(BuyPrice15U).ToString("n2")) * CDec(1 + (0.015 * InfoAgeEffect))
            BuyPrice16U = CDec(ChangePrice_Large(BuyPrice16U).ToString("n2")) * CDec(1 + (0.015 * InfoAgeEffect))
            BuyPrice17U = CDec(ChangePrice_Medium(BuyPrice17U).ToString("n2")) * CDec(1 + (0.015 * InfoAgeEffect))
            BuyPrice19U = CDec(ChangePrice_Small(BuyPrice19U).ToString("n2")) * CDec(1 + (0.015 * InfoAgeEffect))
        End If
    End Sub
    Public Sub InfoAgeEffectEvent()
        If InfoAgeEffect > 0 Then
            BuyPrice1 = CDec(ChangePrice_Huge(BuyPrice1).ToString("n2")) * CDec(1 + (0.015 * InfoAgeEffect))
            BuyPrice2 = CDec(ChangePrice_Medium(BuyPrice2).ToString("n2")) * CDec(1 + (0.015 * InfoAgeEffect))
            BuyPrice6 = CDec(ChangePrice_Tiny(BuyPrice6).ToString("n2")) * CDec(1 + (0.015 * InfoAgeEffect))
            BuyPrice8 = CDec(ChangePrice_Huge(BuyPrice8).ToString("n2")) * CDec(1 + (0.015 * InfoAgeEffect))
            BuyPrice12 = CDec(ChangePrice_Large(BuyPrice12).ToString("n2")) * CDec(1 + (0.015 * InfoAgeEffect))
            BuyPrice13 = CDec(ChangePrice_Huge(BuyPrice13).ToString("n2")) * CDec(1 + (0.015 * InfoAgeEffect))
            BuyPrice14 = CDec(ChangePrice_Large(BuyPrice14).ToString("n2")) * CDec(1 + (0.015 * InfoAgeEffect))
            BuyPrice15 = CDec(ChangePrice_Tiny(BuyPrice15).ToString("n2")) * CDec(1 + (0.015 * InfoAgeEffect))
            BuyPrice16 = CDec(ChangePrice_Large(BuyPrice16).ToString("n2")) * CDec(1 + (0.015 * InfoAgeEffect))
            BuyPrice17 = CDec(ChangePrice_Medium(BuyPrice17).ToString("n2")) * CDec(1 + (0.015 * InfoAgeEffect))
            BuyPrice19 = CDec(ChangePrice_Small(BuyPrice19).ToString("n2")) * CDec(1 + (0.015 * InfoAgeEffect))
        End If
    End Sub
    ''' <summary>
    '''  외계인 접촉: 식량비 1.5% 상승
    ''' </summary>
    Public Sub MeetAlienEvent_U()
        If MeetAlien > 0 Then
            ' At a counter of 1, a price of 20.00 after its tiny step becomes 20.30.
            BuyPrice11U = CDec(ChangePrice_Tiny(BuyPrice11U).ToString("n2")) * CDec(1 + (0.015 * MeetAlien))
        End If
    End Sub
    Public Sub MeetAlienEvent()
        If MeetAlien > 0 Then
            BuyPrice11 = CDec(ChangePrice_Tiny(BuyPrice11).ToString("n2")) * CDec(1 + (0.015 * MeetAlien))
        End If
    End Sub
#Region "Menu"
    Private Sub menuFileExit_Click(sender As Object, e As EventArgs) Handles menuFileExit.Click
        ' Closing here raises FormClosed, which in turn closes the login form.
        Me.Close()
    End Sub

    ' The login form stays hidden behind this one, so closing the market screen closes it too,
    ' and with it the game.
    Private Sub frmMain_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        frmLogin.Close()
    End Sub

    Private Sub menuSettingsCheat_Click(sender As Object, e As EventArgs) Handles menuSettingsCheat.Click
        ' Show opens the form without blocking, so this market form stays usable while the other
        ' form is open.
        frmCheat.Show()
    End Sub

    Private Sub menuToolsCalculator_Click(sender As Object, e As EventArgs) Handles menuToolsCalculator.Click
        frmCalculator.Show()
    End Sub

    Private Sub menuHelpRules_Click(sender As Object, e As EventArgs) Handles menuHelpRules.Click
        frmRule.Show()
    End Sub
#End Region
End Class
