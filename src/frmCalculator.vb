''' <summary>
''' Implements a calculator form that handles one operation at a time. Digit and point buttons
''' append characters to TextBox1, which holds the operand being typed, and to RichTextBox1, which
''' shows the whole expression. An operator button parses TextBox1 into FirstNumber, records the
''' operator in ArithmeticProcess and disables all four operator buttons, so only one operation is
''' pending until the result or clear button enables them again. The result button parses the second
''' operand, applies the recorded operator and writes the answer to both boxes. Menu items change
''' the form's back colour and keep one colour item checked, and on load the labels switch to Korean
''' when frmMain.lang is "KOR".
''' </summary>
Public Class frmCalculator
    Dim FirstNumber As Double
    Dim SecondNumber As Double
    Dim AnswerNumber As Double
    ''' <summary>
    ''' Holds "+", "-", "x" or "/" while an operation is pending; an empty string or Nothing makes
    ''' the result button just echo the typed number.
    ''' </summary>
    Dim ArithmeticProcess As String
    Private Sub frmCalculator_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the value "KOR" changes the labels; any other value leaves the designer text in
        ' place.
        If frmMain.lang = "KOR" Then
            Me.Text = "계산기"
            mnuFile.Text = "파일"
            mnuFileExit.Text = "나가기"
            mnuSettings.Text = "설정"
            mnuSettingsColor.Text = "색상"
            mnuSettingsColorDefault.Text = "기본값"
            mnuSettingsColorRed.Text = "토마토"
            mnuSettingsColorYellow.Text = "노랑"
            mnuSettingsColorGreen.Text = "초록"
            mnuSettingsColorBlue.Text = "파랑"
            mnuSettingsColorPink.Text = "분홍"
            mnuSettingsColorBlack.Text = "검정"
        End If
    End Sub

    Private Sub btnOne_Click(sender As Object, e As EventArgs) Handles btnOne.Click
        ' Each digit handler appends to both boxes. After an operator the operand box starts at
        ' "0", so typing 7 gives "07", which Val still reads as 7.
        TextBox1.Text = TextBox1.Text & 1
        RichTextBox1.Text &= 1
    End Sub

    Private Sub btnTwo_Click(sender As Object, e As EventArgs) Handles btnTwo.Click
        TextBox1.Text = TextBox1.Text & 2
        RichTextBox1.Text &= 2
    End Sub

    Private Sub btnThree_Click(sender As Object, e As EventArgs) Handles btnThree.Click
        TextBox1.Text = TextBox1.Text & 3
        RichTextBox1.Text &= 3
    End Sub

    Private Sub btnFour_Click(sender As Object, e As EventArgs) Handles btnFour.Click
        TextBox1.Text = TextBox1.Text & 4
        RichTextBox1.Text &= 4
    End Sub

    Private Sub btnFive_Click(sender As Object, e As EventArgs) Handles btnFive.Click
        TextBox1.Text = TextBox1.Text & 5
        RichTextBox1.Text &= 5
    End Sub

    Private Sub btnSix_Click(sender As Object, e As EventArgs) Handles btnSix.Click
        TextBox1.Text = TextBox1.Text & 6
        RichTextBox1.Text &= 6
    End Sub

    Private Sub btnSeven_Click(sender As Object, e As EventArgs) Handles btnSeven.Click
        TextBox1.Text = TextBox1.Text & 7
        RichTextBox1.Text &= 7
    End Sub

    Private Sub btnEight_Click(sender As Object, e As EventArgs) Handles btnEight.Click
        TextBox1.Text = TextBox1.Text & 8
        RichTextBox1.Text &= 8
    End Sub

    Private Sub btnNine_Click(sender As Object, e As EventArgs) Handles btnNine.Click
        TextBox1.Text = TextBox1.Text & 9
        RichTextBox1.Text &= 9
    End Sub

    Private Sub btnZero_Click(sender As Object, e As EventArgs) Handles btnZero.Click
        TextBox1.Text = TextBox1.Text & 0
        RichTextBox1.Text &= 0
    End Sub

    Private Sub btnPoint_Click(sender As Object, e As EventArgs) Handles btnPoint.Click
        ' Val reads only up to the first character that cannot continue a number, so an operand
        ' such as "1.2.3" parses as 1.2.
        TextBox1.Text = TextBox1.Text & "."
        RichTextBox1.Text &= "."
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' Val returns 0 for an empty box, for example right after Clear, so the first operand is
        ' then 0.
        FirstNumber = Val(TextBox1.Text)
        ' Resetting the operand box lets the next digits form the second operand.
        TextBox1.Text = "0"
        ArithmeticProcess = "+"
        RichTextBox1.Text &= "+"
        ' Disabling the operators keeps FirstNumber from being overwritten before the result is
        ' taken.
        OperationFalse()

    End Sub

    Private Sub btnSubstract_Click(sender As Object, e As EventArgs) Handles btnSubstract.Click
        FirstNumber = Val(TextBox1.Text)
        TextBox1.Text = "0"
        ArithmeticProcess = "-"
        RichTextBox1.Text &= "-"
        OperationFalse()
    End Sub

    Private Sub btnMultiply_Click(sender As Object, e As EventArgs) Handles btnMultiply.Click
        FirstNumber = Val(TextBox1.Text)
        TextBox1.Text = "0"
        ArithmeticProcess = "x"
        RichTextBox1.Text &= "x"
        OperationFalse()
    End Sub

    Private Sub btnDivide_Click(sender As Object, e As EventArgs) Handles btnDivide.Click
        FirstNumber = Val(TextBox1.Text)
        TextBox1.Text = "0"
        ArithmeticProcess = "/"
        RichTextBox1.Text &= "/"
        OperationFalse()
    End Sub

    Private Sub btnResult_Click(sender As Object, e As EventArgs) Handles btnResult.Click

        SecondNumber = Val(TextBox1.Text)
        ' Because the answer defaults to the second operand, the answer is simply the typed number
        ' when no operator is recognised.
        AnswerNumber = SecondNumber
        If ArithmeticProcess = "+" Then
            AnswerNumber = FirstNumber + SecondNumber
        End If

        If ArithmeticProcess = "-" Then
            AnswerNumber = FirstNumber - SecondNumber
        End If

        If ArithmeticProcess = "x" Then
            AnswerNumber = FirstNumber * SecondNumber
        End If

        If ArithmeticProcess = "/" Then
            ' Double division does not throw. Dividing by 0 yields Infinity, or NaN for 0/0, and
            ' that value then shows in both boxes.
            AnswerNumber = FirstNumber / SecondNumber
        End If
        ' The Double is converted to a string implicitly. The expression box is replaced rather
        ' than appended to, so it restarts from the answer.
        TextBox1.Text = AnswerNumber
        RichTextBox1.Text = AnswerNumber
        ' ArithmeticProcess and FirstNumber stay set, so pressing the result button again reuses
        ' them: after 2+3 gives 5, a second press computes 2+5 = 7.
        OperationTrue()
    End Sub

    ''' <summary>
    ''' Each Focus call moves the focus on, so only the last one, btnClear, ends up focused, and
    ''' Enter then presses C rather than the AcceptButton, btnResult.
    ''' </summary>
    Sub Focusing()
        btnOne.Focus()
        btnTwo.Focus()
        btnThree.Focus()
        btnFour.Focus()
        btnFive.Focus()
        btnSix.Focus()
        btnSeven.Focus()
        btnEight.Focus()
        btnNine.Focus()
        btnZero.Focus()
        btnAdd.Focus()
        btnSubstract.Focus()
        btnMultiply.Focus()
        btnDivide.Focus()
        btnResult.Focus()
        btnPoint.Focus()
        btnClear.Focus()
    End Sub

    ''' <summary>
    ''' Every colour handler clears all seven items before checking its own, so exactly one colour
    ''' stays checked.
    ''' </summary>
    Sub UncheckAllColors()
        mnuSettingsColorRed.Checked = False
        mnuSettingsColorYellow.Checked = False
        mnuSettingsColorGreen.Checked = False
        mnuSettingsColorBlue.Checked = False
        mnuSettingsColorPink.Checked = False
        mnuSettingsColorBlack.Checked = False
        mnuSettingsColorDefault.Checked = False
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        RichTextBox1.Clear()
        TextBox1.Clear()
        ' With the operator cleared, a later result just echoes the typed value. FirstNumber keeps
        ' its old value, but no branch reads it then.
        ArithmeticProcess = ""
        OperationTrue()
    End Sub

    Sub OperationFalse()
        btnAdd.Enabled = False
        btnSubstract.Enabled = False
        btnMultiply.Enabled = False
        btnDivide.Enabled = False
    End Sub

    Sub OperationTrue()
        btnAdd.Enabled = True
        btnSubstract.Enabled = True
        btnMultiply.Enabled = True
        btnDivide.Enabled = True
    End Sub

    Private Sub mnuSettingsColorRed_Click(sender As Object, e As EventArgs) Handles mnuSettingsColorRed.Click
        Me.BackColor = Color.Tomato
        UncheckAllColors()
        mnuSettingsColorRed.Checked = True
        ' Each colour handler ends by calling Focusing, which moves focus off the menu onto
        ' btnClear.
        Focusing()
    End Sub

    Private Sub mnuSettingsColorYellow_Click(sender As Object, e As EventArgs) Handles mnuSettingsColorYellow.Click
        Me.BackColor = Color.Yellow
        UncheckAllColors()
        mnuSettingsColorYellow.Checked = True
        Focusing()
    End Sub

    Private Sub mnuSettingsColorGreen_Click(sender As Object, e As EventArgs) Handles mnuSettingsColorGreen.Click
        Me.BackColor = Color.Lime
        UncheckAllColors()
        mnuSettingsColorGreen.Checked = True
        Focusing()
    End Sub

    Private Sub mnuSettingsColorBlue_Click(sender As Object, e As EventArgs) Handles mnuSettingsColorBlue.Click
        Me.BackColor = Color.SkyBlue
        UncheckAllColors()
        mnuSettingsColorBlue.Checked = True
        Focusing()
    End Sub

    Private Sub mnuSettingsColorPink_Click(sender As Object, e As EventArgs) Handles mnuSettingsColorPink.Click
        Me.BackColor = Color.Pink
        UncheckAllColors()
        mnuSettingsColorPink.Checked = True
        Focusing()
    End Sub

    Private Sub mnuSettingsColorBlack_Click(sender As Object, e As EventArgs) Handles mnuSettingsColorBlack.Click
        Me.BackColor = Color.Black
        UncheckAllColors()
        mnuSettingsColorBlack.Checked = True
        Focusing()
    End Sub

    Private Sub mnuSettingsColorDefault_Click(sender As Object, e As EventArgs) Handles mnuSettingsColorDefault.Click
        ' SystemColors.Control is the standard form background, so this undoes any earlier colour
        ' choice.
        Me.BackColor = Drawing.SystemColors.Control
        UncheckAllColors()
        mnuSettingsColorDefault.Checked = True
        Focusing()
    End Sub

    Private Sub mnuFileExit_Click(sender As Object, e As EventArgs) Handles mnuFileExit.Click
        Me.Close()
    End Sub

End Class
