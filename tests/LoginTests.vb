Imports System.Reflection
Imports StockWar.My

Public Class LoginTests
    Inherits FormsTest

    <Fact>
    Public Sub Start_OpensTheLoginForm_AndANameOpensTheMarketScreen()
        ' OnCreateMainForm is not public, so reflection calls it and reads MainForm back to check
        ' that the application starts on the login form.
        Dim app As New MyApplication()
        GetType(MyApplication).GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim mainForm = GetType(MyApplication).GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(app)
        Assert.Same(Forms.frmLogin, mainForm)

        ' LogIn returns the market form when the name is accepted, and Nothing when it is refused.
        Dim market = LogIn("Alex")

        Assert.NotNull(market)
        Assert.Same(Forms.frmMain, market)
        Assert.True(market.Visible)
        ' After login the login form is only hidden, not closed.
        Assert.False(Forms.frmLogin.Visible)
        ' UserName is copied from the login name when the market form's fields are initialised.
        Assert.Equal("Alex", Field(market, "UserName"))
    End Sub

    <Fact>
    Public Sub EmptyOrBlankName_ShowsTheNotice_AndOpensNothing()
        ' A name of twelve spaces is refused just like an empty one, and the same notice is shown
        ' for both.
        For Each name In {"", New String(" "c, 12)}
            Assert.Null(LogIn(name))
            Assert.Equal("Please enter your name.", Forms.frmLogin.lblNotice.Text)
        Next
    End Sub

    <Fact>
    Public Sub Korean_TurnsTheLoginTextsKorean_AndTheMarketOpensInKorean()
        ' Choosing Korean sets lang to "KOR", rewrites the login texts and moves the menu check
        ' mark to Korean.
        Raise(Forms.frmLogin, "menuSettingsLanguageKorean_Click")

        Assert.Equal("KOR", Forms.frmLogin.lang)
        Assert.Equal("주식 전쟁 로그인", Forms.frmLogin.Text)
        Assert.Equal("로그인", Forms.frmLogin.btnLogin.Text)
        Assert.True(Forms.frmLogin.menuSettingsLanguageKorean.Checked)
        Assert.False(Forms.frmLogin.menuSettingsLanguageEnglish.Checked)
        ' The refusal notice also follows the chosen language.
        Assert.Null(LogIn(""))
        Assert.Equal("이름을 입력해주세요.", Forms.frmLogin.lblNotice.Text)

        ' A market created after the switch reads "KOR" and builds Korean texts, including the
        ' wallet shown in won with a K suffix.
        Dim market = LogIn("Alex")

        Assert.Equal("KOR", market.lang)
        Assert.Equal("파일", market.menuFile.Text)
        Assert.Equal("매입", market.btnBuy20.Text)
        Assert.Equal("매도", market.btnSell1.Text)
        Assert.Equal("수요일", market.lblWeekday.Text)
        Assert.Equal("￦10,000.00K", market.lblMoney.Text)
    End Sub

    <Fact>
    Public Sub English_AfterKorean_TurnsTheTextsBack()
        Raise(Forms.frmLogin, "menuSettingsLanguageKorean_Click")
        Raise(Forms.frmLogin, "menuSettingsLanguageEnglish_Click")

        Assert.Equal("ENG", Forms.frmLogin.lang)
        Assert.Equal("Stock War Login", Forms.frmLogin.Text)
        ' The "&" marks the button's access key.
        Assert.Equal("&Log in", Forms.frmLogin.btnLogin.Text)
        Assert.False(Forms.frmLogin.menuSettingsLanguageKorean.Checked)
    End Sub

    <Fact>
    Public Sub About_ShowsTheDeveloper_InTheChosenLanguage()
        ' The About message is checked once in English and once in Korean.
        Assert.Equal({"Stock War Developer: Developer: Alex Morgan"}, Boxes(Sub() Raise(Forms.frmLogin, "menuHelpAbout_Click")))
        Raise(Forms.frmLogin, "menuSettingsLanguageKorean_Click")
        Assert.Equal({"주식 전쟁 개발자: 개발자: 알렉스 모건"}, Boxes(Sub() Raise(Forms.frmLogin, "menuHelpAbout_Click")))
    End Sub

    <Fact>
    Public Sub Rules_OpensTheRulesWindow_InTheChosenLanguage()
        Raise(Forms.frmLogin, "menuHelpRules_Click")
        ' Single fails unless exactly one rules window is open, so the first window is closed
        ' before the second is opened.
        Dim rules = Application.OpenForms.OfType(Of StockWar.frmRule)().Single()
        Assert.Equal("Stock War Rules", rules.Text)
        Assert.Contains("$10,000", rules.lblRules.Text)
        rules.Close()

        Raise(Forms.frmLogin, "menuSettingsLanguageKorean_Click")
        Raise(Forms.frmLogin, "menuHelpRules_Click")
        rules = Application.OpenForms.OfType(Of StockWar.frmRule)().Single()
        Assert.Equal("주식 전쟁 규칙", rules.Text)
        Assert.Contains("￦10,000K", rules.lblRules.Text)
    End Sub
End Class
