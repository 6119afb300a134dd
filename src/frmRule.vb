Public Class frmRule
    ''' <summary>
    ''' Reads the login form's language, since the rules can open before frmMain exists. Only "KOR"
    ''' changes the texts; any other language keeps the English text from the designer.
    ''' </summary>
    Private Sub frmRule_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If frmLogin.lang = "KOR" Then
            Me.Text = "주식 전쟁 규칙"
            lblRules.Text = "- ￦10,000K로 시작하며 매달 월급을 받습니다." & vbCrLf & _
                "- 주가는 평일마다 바뀌며, 토요일과 일요일에는 시장이 닫힙니다." & vbCrLf & _
                "- 매도가는 매입가에서 세금을 뺀 값입니다." & vbCrLf & _
                "- 회사의 수량 상자에서 수량을 고른 뒤 매입 또는 매도를 누르세요." & vbCrLf & _
                "- 지갑이 커질수록 등급 배지가 올라갑니다." & vbCrLf & _
                "- 시계 아이콘을 누르면 시간이 멈추고, 다시 누르면 흐릅니다."
        End If
    End Sub
End Class
