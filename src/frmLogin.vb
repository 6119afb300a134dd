Public Class frmLogin
    ''' <summary>
    ''' Only "ENG" and "KOR" are handled; any other value makes the notice and the About box show
    ''' nothing.
    ''' </summary>
    Public lang As String = "ENG" 'the code for language
    Public strName As String 'the userName to use on the game

    'When someone click the log in button
    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        ' MaxLength is 12, so these thirteen comparisons cover every entry made only of spaces;
        ' such a name is refused and the game does not open.
        If txtName.Text = "" Or txtName.Text = " " Or txtName.Text = "  " Or txtName.Text = "   " Or txtName.Text = "    " Or txtName.Text = "     " Or txtName.Text = "      " Or txtName.Text = "       " Or txtName.Text = "        " _
            Or txtName.Text = "         " Or txtName.Text = "          " Or txtName.Text = "           " Or txtName.Text = "            " Then
            If lang = "ENG" Then
                lblNotice.Text = "Please enter your name."
            ElseIf lang = "KOR" Then
                lblNotice.Text = "이름을 입력해주세요."
            End If
            txtName.Focus()
        Else
            Beep()
            ' Saved before frmMain is shown, so the name is already set when that form opens.
            strName = txtName.Text 'takes a text from the txtName and save to variable
            frmMain.Show()
            ' Hide rather than Close, so this form and its lang and strName fields stay alive
            ' behind the main form.
            Me.Hide()
        End If
    End Sub

    Private Sub menuFileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuFileExit.Click
        'when the user clicked exit on the menu strip, close the Form
        Me.Close()
    End Sub

    Private Sub menuHelpAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuHelpAbout.Click
        If lang = "ENG" Then
            MsgBox("Developer: Alex Morgan", MsgBoxStyle.Information, "Stock War Developer")
        ElseIf lang = "KOR" Then
            MsgBox("개발자: 알렉스 모건", MsgBoxStyle.Information, "주식 전쟁 개발자")
        End If
    End Sub

    ' a sub for checking all the checkbox on the Language Submenu to unchecked by clicking on English/Korean
    Public Sub UncheckAllLang()
        menuSettingsLanguageEnglish.Checked = False
        menuSettingsLanguageKorean.Checked = False
        ' Clears the notice so an old message does not stay in the previous language.
        lblNotice.Text = ""
    End Sub

    'when the user clicked the English Language, change all the control's text in English
    Private Sub menuSettingsLanguageEnglish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuSettingsLanguageEnglish.Click
        ' Unchecking both first leaves exactly one language checked.
        UncheckAllLang()
        menuSettingsLanguageEnglish.Checked = True

        'English, chagnge text to English
        Me.Text = "Stock War Login"
        menuFile.Text = "&File"
        menuFileExit.Text = "E&xit"
        menuSettings.Text = "&Settings"
        menuSettingsLanguage.Text = "&Language"
        menuHelp.Text = "&Help"
        menuHelpRules.Text = "&Rules"
        menuHelpAbout.Text = "&About"
        lblTitle.Text = "Stock War"
        lblName.Text = "Name:"
        btnLogin.Text = "&Log in"

        ' lang decides the language of later notices and the About box.
        lang = "ENG"
    End Sub

    'when the user clicked the Korean Language, change all the control's text in Korean (한국어)
    Private Sub menuSettingsLanguageKorean_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuSettingsLanguageKorean.Click
        UncheckAllLang()
        menuSettingsLanguageKorean.Checked = True

        Me.Text = "주식 전쟁 로그인"
        menuFile.Text = "파일"
        menuFileExit.Text = "나가기"
        menuSettings.Text = "설정"
        menuSettingsLanguage.Text = "언어"
        menuHelp.Text = "도움말"
        menuHelpRules.Text = "게임 규칙"
        menuHelpAbout.Text = "소개"
        lblTitle.Text = "주식 전쟁"
        lblName.Text = "이름:"
        btnLogin.Text = "로그인"

        lang = "KOR"
    End Sub

    ' When the user cliked the Help -> Rules it shows the Rules to the player about how to play the Stock War
    Private Sub menuHelpRules_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuHelpRules.Click
        frmRule.Show()
    End Sub
End Class
