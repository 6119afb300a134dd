Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'These are set when the form is created; they include retrieving UserName and Language preferences from the previous form. 
    Dim UserName As String = frmLogin.strName.ToString
    ''' <summary>
    ''' Field initializers run when the form is built, so frmLogin.strName and lang must already be
    ''' set; if either is Nothing, ToString throws and the form cannot open.
    ''' </summary>
    Public lang As String = frmLogin.lang.ToString
    Dim TimerCount As Integer = 0
    Public CheaterCount As Integer = 0
    ''' <summary>
    ''' One generator serves the whole form, because new Random objects created close together on
    ''' .NET Framework share a clock seed and repeat values.
    ''' </summary>
    Dim rand As New Random()
    Public SalaryCount As Integer = 0
    Public intSalary As Integer = 500
    ''' <summary>
    ''' A fraction of the price: 0.035 is 3.5%, so 350 on 10000.
    ''' </summary>
    Public TaxRate As Decimal = 0.035
    Public MyWallet As Decimal = 10000 '- Debugging Money ...

    'This is the holding system variables, holding is used to confirm if the use brought a specific stock already or not. Could be improved. 
    Dim Holding1 As Integer = 0
    Dim Holding2 As Integer = 0
    Dim Holding3 As Integer = 0
    Dim Holding4 As Integer = 0
    Dim Holding5 As Integer = 0
    Dim Holding6 As Integer = 0
    Dim Holding7 As Integer = 0
    Dim Holding8 As Integer = 0
    Dim Holding9 As Integer = 0
    Dim Holding10 As Integer = 0
    Dim Holding11 As Integer = 0
    Dim Holding12 As Integer = 0
    Dim Holding13 As Integer = 0
    Dim Holding14 As Integer = 0
    Dim Holding15 As Integer = 0
    Dim Holding16 As Integer = 0
    Dim Holding17 As Integer = 0
    Dim Holding18 As Integer = 0
    Dim Holding19 As Integer = 0
    Dim Holding20 As Integer = 0
    'True while the U series (BuyPriceNU, SellPriceNU) holds the current prices; each day block flips it.
    Dim ChangeSwitch As Boolean = True
    'True while the in-game clock is paused from PicTime
    Dim ClockPaused As Boolean = False
    'Strength of each market event: every use of its cheat code adds one, and 0 means the event is off.
    Public SamsungAppleSue As Integer = 0
    Public TsunamiJapan As Integer = 0
    Public FastfoodBoom As Integer = 0
    Public InfoAgeEffect As Integer = 0
    Public MeetAlien As Integer = 0

    'Required by the Windows Form Designer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
