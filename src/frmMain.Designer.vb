Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>Required by the Windows Form Designer</summary>
    ''' <remarks>NOTE: The following procedure is required by the Windows Form Designer It can be modified using the Windows Form Designer.  Do not modify it using the code editor.</remarks>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileLoad = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTools = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSettingsLanguage = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSettingsLanguageEnglish = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSettingsLanguageKorean = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSettingsSounds = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSettingsSoundsOn = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSettingsSoundsOff = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSettingsCheat = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblMoney = New System.Windows.Forms.Label()
        Me.lblUser = New System.Windows.Forms.Label()
        Me.lblWeekday = New System.Windows.Forms.Label()
        Me.lblCalender = New System.Windows.Forms.Label()
        Me.PicLevel = New System.Windows.Forms.PictureBox()
        Me.PicClosed = New System.Windows.Forms.PictureBox()
        Me.PicTime = New System.Windows.Forms.PictureBox()
        Me.lblCompany1 = New System.Windows.Forms.Label()
        Me.lblCompany2 = New System.Windows.Forms.Label()
        Me.txtBuyPrice1 = New System.Windows.Forms.TextBox()
        Me.txtBuyPrice2 = New System.Windows.Forms.TextBox()
        Me.txtHolding1 = New System.Windows.Forms.TextBox()
        Me.txtSellPrice2 = New System.Windows.Forms.TextBox()
        Me.lblBuy = New System.Windows.Forms.Label()
        Me.lblSell = New System.Windows.Forms.Label()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.btnBuy1 = New System.Windows.Forms.Button()
        Me.btnSell1 = New System.Windows.Forms.Button()
        Me.txtSellPrice1 = New System.Windows.Forms.TextBox()
        Me.txtHolding2 = New System.Windows.Forms.TextBox()
        Me.btnBuy2 = New System.Windows.Forms.Button()
        Me.btnSell2 = New System.Windows.Forms.Button()
        Me.TimerCalender = New System.Windows.Forms.Timer(Me.components)
        Me.lblHolding = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.lblQuota = New System.Windows.Forms.Label()
        Me.txtQuota1 = New System.Windows.Forms.TextBox()
        Me.txtQuota2 = New System.Windows.Forms.TextBox()
        Me.TimerLevelUpdater = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.txtChange1 = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.txtChange2 = New System.Windows.Forms.TextBox()
        Me.PicIncrease = New System.Windows.Forms.PictureBox()
        Me.PicDecrease = New System.Windows.Forms.PictureBox()
        Me.PicUnchanged = New System.Windows.Forms.PictureBox()
        Me.txtWeekMin1 = New System.Windows.Forms.TextBox()
        Me.txtWeekMin2 = New System.Windows.Forms.TextBox()
        Me.lblWeekMin = New System.Windows.Forms.Label()
        Me.txtWeekMax1 = New System.Windows.Forms.TextBox()
        Me.txtWeekMax2 = New System.Windows.Forms.TextBox()
        Me.lblWeekMax = New System.Windows.Forms.Label()
        Me.lblCompany3 = New System.Windows.Forms.Label()
        Me.txtBuyPrice3 = New System.Windows.Forms.TextBox()
        Me.txtChange3 = New System.Windows.Forms.TextBox()
        Me.txtWeekMin3 = New System.Windows.Forms.TextBox()
        Me.txtWeekMax3 = New System.Windows.Forms.TextBox()
        Me.txtQuota3 = New System.Windows.Forms.TextBox()
        Me.txtSellPrice3 = New System.Windows.Forms.TextBox()
        Me.txtHolding3 = New System.Windows.Forms.TextBox()
        Me.btnBuy3 = New System.Windows.Forms.Button()
        Me.btnSell3 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.lblCompany4 = New System.Windows.Forms.Label()
        Me.txtBuyPrice4 = New System.Windows.Forms.TextBox()
        Me.txtChange4 = New System.Windows.Forms.TextBox()
        Me.txtWeekMin4 = New System.Windows.Forms.TextBox()
        Me.txtWeekMax4 = New System.Windows.Forms.TextBox()
        Me.txtQuota4 = New System.Windows.Forms.TextBox()
        Me.txtSellPrice4 = New System.Windows.Forms.TextBox()
        Me.txtHolding4 = New System.Windows.Forms.TextBox()
        Me.btnBuy4 = New System.Windows.Forms.Button()
        Me.btnSell4 = New System.Windows.Forms.Button()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.lblCompany5 = New System.Windows.Forms.Label()
        Me.txtBuyPrice5 = New System.Windows.Forms.TextBox()
        Me.txtChange5 = New System.Windows.Forms.TextBox()
        Me.txtWeekMin5 = New System.Windows.Forms.TextBox()
        Me.txtWeekMax5 = New System.Windows.Forms.TextBox()
        Me.txtQuota5 = New System.Windows.Forms.TextBox()
        Me.txtSellPrice5 = New System.Windows.Forms.TextBox()
        Me.txtHolding5 = New System.Windows.Forms.TextBox()
        Me.btnBuy5 = New System.Windows.Forms.Button()
        Me.btnSell5 = New System.Windows.Forms.Button()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.PicOpen = New System.Windows.Forms.PictureBox()
        Me.PicStatus = New System.Windows.Forms.PictureBox()
        Me.PicLevelBronze = New System.Windows.Forms.PictureBox()
        Me.PicLevelDiamond = New System.Windows.Forms.PictureBox()
        Me.PicLevelSilver = New System.Windows.Forms.PictureBox()
        Me.PicLevelNone = New System.Windows.Forms.PictureBox()
        Me.PicLevelEmerald = New System.Windows.Forms.PictureBox()
        Me.PicLevelGold = New System.Windows.Forms.PictureBox()
        Me.PicLevelRainbow = New System.Windows.Forms.PictureBox()
        Me.lblCompany6 = New System.Windows.Forms.Label()
        Me.lblCompany7 = New System.Windows.Forms.Label()
        Me.lblCompany8 = New System.Windows.Forms.Label()
        Me.txtBuyPrice6 = New System.Windows.Forms.TextBox()
        Me.lblCompany9 = New System.Windows.Forms.Label()
        Me.lblCompany10 = New System.Windows.Forms.Label()
        Me.txtBuyPrice7 = New System.Windows.Forms.TextBox()
        Me.txtBuyPrice8 = New System.Windows.Forms.TextBox()
        Me.txtBuyPrice9 = New System.Windows.Forms.TextBox()
        Me.txtBuyPrice10 = New System.Windows.Forms.TextBox()
        Me.txtHolding6 = New System.Windows.Forms.TextBox()
        Me.txtChange6 = New System.Windows.Forms.TextBox()
        Me.txtChange7 = New System.Windows.Forms.TextBox()
        Me.txtChange8 = New System.Windows.Forms.TextBox()
        Me.txtChange9 = New System.Windows.Forms.TextBox()
        Me.txtChange10 = New System.Windows.Forms.TextBox()
        Me.txtQuota6 = New System.Windows.Forms.TextBox()
        Me.txtWeekMin6 = New System.Windows.Forms.TextBox()
        Me.txtWeekMin7 = New System.Windows.Forms.TextBox()
        Me.txtWeekMin8 = New System.Windows.Forms.TextBox()
        Me.txtWeekMin9 = New System.Windows.Forms.TextBox()
        Me.txtWeekMin10 = New System.Windows.Forms.TextBox()
        Me.txtWeekMax6 = New System.Windows.Forms.TextBox()
        Me.txtWeekMax7 = New System.Windows.Forms.TextBox()
        Me.txtWeekMax8 = New System.Windows.Forms.TextBox()
        Me.txtWeekMax9 = New System.Windows.Forms.TextBox()
        Me.txtWeekMax10 = New System.Windows.Forms.TextBox()
        Me.txtQuota7 = New System.Windows.Forms.TextBox()
        Me.txtQuota8 = New System.Windows.Forms.TextBox()
        Me.txtQuota9 = New System.Windows.Forms.TextBox()
        Me.txtQuota10 = New System.Windows.Forms.TextBox()
        Me.txtSellPrice7 = New System.Windows.Forms.TextBox()
        Me.txtSellPrice8 = New System.Windows.Forms.TextBox()
        Me.txtSellPrice9 = New System.Windows.Forms.TextBox()
        Me.txtSellPrice10 = New System.Windows.Forms.TextBox()
        Me.txtHolding7 = New System.Windows.Forms.TextBox()
        Me.txtHolding8 = New System.Windows.Forms.TextBox()
        Me.txtHolding9 = New System.Windows.Forms.TextBox()
        Me.txtHolding10 = New System.Windows.Forms.TextBox()
        Me.txtSellPrice6 = New System.Windows.Forms.TextBox()
        Me.btnBuy6 = New System.Windows.Forms.Button()
        Me.btnBuy7 = New System.Windows.Forms.Button()
        Me.btnBuy8 = New System.Windows.Forms.Button()
        Me.btnBuy9 = New System.Windows.Forms.Button()
        Me.btnBuy10 = New System.Windows.Forms.Button()
        Me.btnSell6 = New System.Windows.Forms.Button()
        Me.btnSell7 = New System.Windows.Forms.Button()
        Me.btnSell8 = New System.Windows.Forms.Button()
        Me.btnSell9 = New System.Windows.Forms.Button()
        Me.btnSell10 = New System.Windows.Forms.Button()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown()
        Me.lblCompany11 = New System.Windows.Forms.Label()
        Me.lblCompany12 = New System.Windows.Forms.Label()
        Me.lblCompany13 = New System.Windows.Forms.Label()
        Me.txtBuyPrice11 = New System.Windows.Forms.TextBox()
        Me.lblCompany14 = New System.Windows.Forms.Label()
        Me.lblCompany15 = New System.Windows.Forms.Label()
        Me.txtBuyPrice12 = New System.Windows.Forms.TextBox()
        Me.txtBuyPrice13 = New System.Windows.Forms.TextBox()
        Me.txtBuyPrice14 = New System.Windows.Forms.TextBox()
        Me.txtBuyPrice15 = New System.Windows.Forms.TextBox()
        Me.txtHolding11 = New System.Windows.Forms.TextBox()
        Me.txtChange11 = New System.Windows.Forms.TextBox()
        Me.txtChange12 = New System.Windows.Forms.TextBox()
        Me.txtChange13 = New System.Windows.Forms.TextBox()
        Me.txtChange14 = New System.Windows.Forms.TextBox()
        Me.txtChange15 = New System.Windows.Forms.TextBox()
        Me.txtQuota11 = New System.Windows.Forms.TextBox()
        Me.txtWeekMin11 = New System.Windows.Forms.TextBox()
        Me.txtWeekMin12 = New System.Windows.Forms.TextBox()
        Me.txtWeekMin13 = New System.Windows.Forms.TextBox()
        Me.txtWeekMin14 = New System.Windows.Forms.TextBox()
        Me.txtWeekMin15 = New System.Windows.Forms.TextBox()
        Me.txtWeekMax11 = New System.Windows.Forms.TextBox()
        Me.txtWeekMax12 = New System.Windows.Forms.TextBox()
        Me.txtWeekMax13 = New System.Windows.Forms.TextBox()
        Me.txtWeekMax14 = New System.Windows.Forms.TextBox()
        Me.txtWeekMax15 = New System.Windows.Forms.TextBox()
        Me.txtQuota12 = New System.Windows.Forms.TextBox()
        Me.txtQuota13 = New System.Windows.Forms.TextBox()
        Me.txtQuota14 = New System.Windows.Forms.TextBox()
        Me.txtQuota15 = New System.Windows.Forms.TextBox()
        Me.txtSellPrice12 = New System.Windows.Forms.TextBox()
        Me.txtSellPrice13 = New System.Windows.Forms.TextBox()
        Me.txtSellPrice14 = New System.Windows.Forms.TextBox()
        Me.txtSellPrice15 = New System.Windows.Forms.TextBox()
        Me.txtHolding12 = New System.Windows.Forms.TextBox()
        Me.txtHolding13 = New System.Windows.Forms.TextBox()
        Me.txtHolding14 = New System.Windows.Forms.TextBox()
        Me.txtHolding15 = New System.Windows.Forms.TextBox()
        Me.txtSellPrice11 = New System.Windows.Forms.TextBox()
        Me.btnBuy11 = New System.Windows.Forms.Button()
        Me.btnBuy12 = New System.Windows.Forms.Button()
        Me.btnBuy13 = New System.Windows.Forms.Button()
        Me.btnBuy14 = New System.Windows.Forms.Button()
        Me.btnBuy15 = New System.Windows.Forms.Button()
        Me.btnSell11 = New System.Windows.Forms.Button()
        Me.btnSell12 = New System.Windows.Forms.Button()
        Me.btnSell13 = New System.Windows.Forms.Button()
        Me.btnSell14 = New System.Windows.Forms.Button()
        Me.btnSell15 = New System.Windows.Forms.Button()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown15 = New System.Windows.Forms.NumericUpDown()
        Me.lblCompany16 = New System.Windows.Forms.Label()
        Me.lblCompany17 = New System.Windows.Forms.Label()
        Me.lblCompany18 = New System.Windows.Forms.Label()
        Me.txtBuyPrice16 = New System.Windows.Forms.TextBox()
        Me.lblCompany19 = New System.Windows.Forms.Label()
        Me.lblCompany20 = New System.Windows.Forms.Label()
        Me.txtBuyPrice17 = New System.Windows.Forms.TextBox()
        Me.txtBuyPrice18 = New System.Windows.Forms.TextBox()
        Me.txtBuyPrice19 = New System.Windows.Forms.TextBox()
        Me.txtBuyPrice20 = New System.Windows.Forms.TextBox()
        Me.txtHolding16 = New System.Windows.Forms.TextBox()
        Me.txtChange16 = New System.Windows.Forms.TextBox()
        Me.txtChange17 = New System.Windows.Forms.TextBox()
        Me.txtChange18 = New System.Windows.Forms.TextBox()
        Me.txtChange19 = New System.Windows.Forms.TextBox()
        Me.txtChange20 = New System.Windows.Forms.TextBox()
        Me.txtQuota16 = New System.Windows.Forms.TextBox()
        Me.txtWeekMin16 = New System.Windows.Forms.TextBox()
        Me.txtWeekMin17 = New System.Windows.Forms.TextBox()
        Me.txtWeekMin18 = New System.Windows.Forms.TextBox()
        Me.txtWeekMin19 = New System.Windows.Forms.TextBox()
        Me.txtWeekMin20 = New System.Windows.Forms.TextBox()
        Me.txtWeekMax16 = New System.Windows.Forms.TextBox()
        Me.txtWeekMax17 = New System.Windows.Forms.TextBox()
        Me.txtWeekMax18 = New System.Windows.Forms.TextBox()
        Me.txtWeekMax19 = New System.Windows.Forms.TextBox()
        Me.txtWeekMax20 = New System.Windows.Forms.TextBox()
        Me.txtQuota17 = New System.Windows.Forms.TextBox()
        Me.txtQuota18 = New System.Windows.Forms.TextBox()
        Me.txtQuota19 = New System.Windows.Forms.TextBox()
        Me.txtQuota20 = New System.Windows.Forms.TextBox()
        Me.txtSellPrice17 = New System.Windows.Forms.TextBox()
        Me.txtSellPrice18 = New System.Windows.Forms.TextBox()
        Me.txtSellPrice19 = New System.Windows.Forms.TextBox()
        Me.txtSellPrice20 = New System.Windows.Forms.TextBox()
        Me.txtHolding17 = New System.Windows.Forms.TextBox()
        Me.txtHolding18 = New System.Windows.Forms.TextBox()
        Me.txtHolding19 = New System.Windows.Forms.TextBox()
        Me.txtHolding20 = New System.Windows.Forms.TextBox()
        Me.txtSellPrice16 = New System.Windows.Forms.TextBox()
        Me.btnBuy16 = New System.Windows.Forms.Button()
        Me.btnBuy17 = New System.Windows.Forms.Button()
        Me.btnBuy18 = New System.Windows.Forms.Button()
        Me.btnBuy19 = New System.Windows.Forms.Button()
        Me.btnBuy20 = New System.Windows.Forms.Button()
        Me.btnSell16 = New System.Windows.Forms.Button()
        Me.btnSell17 = New System.Windows.Forms.Button()
        Me.btnSell18 = New System.Windows.Forms.Button()
        Me.btnSell19 = New System.Windows.Forms.Button()
        Me.btnSell20 = New System.Windows.Forms.Button()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown17 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown18 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown19 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown20 = New System.Windows.Forms.NumericUpDown()
        Me.lblDeveloper = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PicStart = New System.Windows.Forms.PictureBox()
        Me.PicPause = New System.Windows.Forms.PictureBox()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculatorToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LanguageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.한국어ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MusicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.menuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuFileLoad = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuFileSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuFileExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuTools = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuToolsCalculator = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuSettingsCheat = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuHelpRules = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PicLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicClosed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicIncrease, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDecrease, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicUnchanged, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOpen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLevelBronze, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLevelDiamond, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLevelSilver, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLevelNone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLevelEmerald, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLevelGold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLevelRainbow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PicStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPause, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        ' 
        ' mnuFile
        ' 
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileLoad, Me.mnuFileSave, Me.mnuFileExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(41, 20)
        Me.mnuFile.Text = "&File"
        ' 
        ' mnuFileLoad
        ' 
        Me.mnuFileLoad.Name = "mnuFileLoad"
        Me.mnuFileLoad.Size = New System.Drawing.Size(100, 22)
        Me.mnuFileLoad.Text = "&Load"
        ' 
        ' mnuFileSave
        ' 
        Me.mnuFileSave.Name = "mnuFileSave"
        Me.mnuFileSave.Size = New System.Drawing.Size(100, 22)
        Me.mnuFileSave.Text = "Sa&ve"
        ' 
        ' mnuFileExit
        ' 
        Me.mnuFileExit.Name = "mnuFileExit"
        Me.mnuFileExit.Size = New System.Drawing.Size(100, 22)
        Me.mnuFileExit.Text = "E&xit"
        ' 
        ' mnuTools
        ' 
        Me.mnuTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CalculatorToolStripMenuItem})
        Me.mnuTools.Name = "mnuTools"
        Me.mnuTools.Size = New System.Drawing.Size(53, 20)
        Me.mnuTools.Text = "&Tools"
        ' 
        ' CalculatorToolStripMenuItem
        ' 
        Me.CalculatorToolStripMenuItem.Name = "CalculatorToolStripMenuItem"
        Me.CalculatorToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.CalculatorToolStripMenuItem.Text = "&Calculator"
        ' 
        ' mnuSettings
        ' 
        Me.mnuSettings.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSettingsLanguage, Me.mnuSettingsSounds, Me.mnuSettingsCheat})
        Me.mnuSettings.Name = "mnuSettings"
        Me.mnuSettings.Size = New System.Drawing.Size(72, 20)
        Me.mnuSettings.Text = "&Settings"
        ' 
        ' mnuSettingsLanguage
        ' 
        Me.mnuSettingsLanguage.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSettingsLanguageEnglish, Me.mnuSettingsLanguageKorean})
        Me.mnuSettingsLanguage.Name = "mnuSettingsLanguage"
        Me.mnuSettingsLanguage.Size = New System.Drawing.Size(126, 22)
        Me.mnuSettingsLanguage.Text = "&Language"
        ' 
        ' mnuSettingsLanguageEnglish
        ' 
        Me.mnuSettingsLanguageEnglish.Checked = True
        Me.mnuSettingsLanguageEnglish.CheckOnClick = True
        Me.mnuSettingsLanguageEnglish.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuSettingsLanguageEnglish.Name = "mnuSettingsLanguageEnglish"
        Me.mnuSettingsLanguageEnglish.Size = New System.Drawing.Size(112, 22)
        Me.mnuSettingsLanguageEnglish.Text = "&English"
        ' 
        ' mnuSettingsLanguageKorean
        ' 
        Me.mnuSettingsLanguageKorean.CheckOnClick = True
        Me.mnuSettingsLanguageKorean.Name = "mnuSettingsLanguageKorean"
        Me.mnuSettingsLanguageKorean.Size = New System.Drawing.Size(112, 22)
        Me.mnuSettingsLanguageKorean.Text = "한국어"
        ' 
        ' mnuSettingsSounds
        ' 
        Me.mnuSettingsSounds.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSettingsSoundsOn, Me.mnuSettingsSoundsOff})
        Me.mnuSettingsSounds.Name = "mnuSettingsSounds"
        Me.mnuSettingsSounds.Size = New System.Drawing.Size(126, 22)
        Me.mnuSettingsSounds.Text = "S&ounds"
        ' 
        ' mnuSettingsSoundsOn
        ' 
        Me.mnuSettingsSoundsOn.Checked = True
        Me.mnuSettingsSoundsOn.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuSettingsSoundsOn.Name = "mnuSettingsSoundsOn"
        Me.mnuSettingsSoundsOn.Size = New System.Drawing.Size(91, 22)
        Me.mnuSettingsSoundsOn.Text = "On"
        ' 
        ' mnuSettingsSoundsOff
        ' 
        Me.mnuSettingsSoundsOff.CheckOnClick = True
        Me.mnuSettingsSoundsOff.Name = "mnuSettingsSoundsOff"
        Me.mnuSettingsSoundsOff.Size = New System.Drawing.Size(91, 22)
        Me.mnuSettingsSoundsOff.Text = "Off"
        ' 
        ' mnuSettingsCheat
        ' 
        Me.mnuSettingsCheat.Name = "mnuSettingsCheat"
        Me.mnuSettingsCheat.Size = New System.Drawing.Size(126, 22)
        Me.mnuSettingsCheat.Text = "&Cheat"
        ' 
        ' mnuHelp
        ' 
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelpAbout})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(48, 20)
        Me.mnuHelp.Text = "&Help"
        ' 
        ' mnuHelpAbout
        ' 
        Me.mnuHelpAbout.Name = "mnuHelpAbout"
        Me.mnuHelpAbout.Size = New System.Drawing.Size(107, 22)
        Me.mnuHelpAbout.Text = "&About"
        ' 
        ' GroupBox1
        ' 
        Me.GroupBox1.Controls.Add(Me.lblMoney)
        Me.GroupBox1.Controls.Add(Me.lblUser)
        Me.GroupBox1.Controls.Add(Me.lblWeekday)
        Me.GroupBox1.Controls.Add(Me.lblCalender)
        Me.GroupBox1.Controls.Add(Me.PicLevel)
        Me.GroupBox1.Controls.Add(Me.PicClosed)
        Me.GroupBox1.Controls.Add(Me.PicTime)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 36)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(867, 31)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        ' 
        ' lblMoney
        ' 
        Me.lblMoney.AutoSize = True
        Me.lblMoney.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblMoney.Font = New System.Drawing.Font("MS Reference Sans Serif", 8F)
        Me.lblMoney.Location = New System.Drawing.Point(309, 11)
        Me.lblMoney.Name = "lblMoney"
        Me.lblMoney.Size = New System.Drawing.Size(30, 15)
        Me.lblMoney.TabIndex = 13
        Me.lblMoney.Text = "$ ..."
        ' 
        ' lblUser
        ' 
        Me.lblUser.AutoSize = True
        Me.lblUser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblUser.Font = New System.Drawing.Font("MS Reference Sans Serif", 8F)
        Me.lblUser.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUser.Location = New System.Drawing.Point(42, 12)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(19, 15)
        Me.lblUser.TabIndex = 13
        Me.lblUser.Text = "..."
        ' 
        ' lblWeekday
        ' 
        Me.lblWeekday.AutoSize = True
        Me.lblWeekday.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblWeekday.Font = New System.Drawing.Font("MS Reference Sans Serif", 8F)
        Me.lblWeekday.Location = New System.Drawing.Point(589, 11)
        Me.lblWeekday.Name = "lblWeekday"
        Me.lblWeekday.Size = New System.Drawing.Size(73, 15)
        Me.lblWeekday.TabIndex = 12
        Me.lblWeekday.Text = "Wednesday"
        ' 
        ' lblCalender
        ' 
        Me.lblCalender.AutoSize = True
        Me.lblCalender.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCalender.Font = New System.Drawing.Font("MS Reference Sans Serif", 8F)
        Me.lblCalender.Location = New System.Drawing.Point(678, 11)
        Me.lblCalender.Name = "lblCalender"
        Me.lblCalender.Size = New System.Drawing.Size(117, 15)
        Me.lblCalender.TabIndex = 11
        Me.lblCalender.Text = "1/1/2014 12:00 AM"
        ' 
        ' PicLevel
        ' 
        Me.PicLevel.BackgroundImage = CType(resources.GetObject("PicLevel.BackgroundImage"), System.Drawing.Image)
        Me.PicLevel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicLevel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicLevel.Location = New System.Drawing.Point(27, 11)
        Me.PicLevel.Name = "PicLevel"
        Me.PicLevel.Size = New System.Drawing.Size(15, 15)
        Me.PicLevel.TabIndex = 10
        Me.PicLevel.TabStop = False
        Me.PicLevel.Visible = False
        ' 
        ' PicClosed
        ' 
        Me.PicClosed.BackgroundImage = CType(resources.GetObject("PicClosed.BackgroundImage"), System.Drawing.Image)
        Me.PicClosed.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicClosed.Location = New System.Drawing.Point(5, 11)
        Me.PicClosed.Name = "PicClosed"
        Me.PicClosed.Size = New System.Drawing.Size(13, 13)
        Me.PicClosed.TabIndex = 10
        Me.PicClosed.TabStop = False
        Me.PicClosed.Visible = False
        ' 
        ' PicTime
        ' 
        Me.PicTime.BackgroundImage = CType(resources.GetObject("PicTime.BackgroundImage"), System.Drawing.Image)
        Me.PicTime.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PicTime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicTime.Location = New System.Drawing.Point(827, 13)
        Me.PicTime.Name = "PicTime"
        Me.PicTime.Size = New System.Drawing.Size(13, 13)
        Me.PicTime.TabIndex = 10
        Me.PicTime.TabStop = False
        ' 
        ' lblCompany1
        ' 
        Me.lblCompany1.AutoSize = True
        Me.lblCompany1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCompany1.Font = New System.Drawing.Font("MS Reference Sans Serif", 8F)
        Me.lblCompany1.Location = New System.Drawing.Point(34, 93)
        Me.lblCompany1.Name = "lblCompany1"
        Me.lblCompany1.Size = New System.Drawing.Size(73, 15)
        Me.lblCompany1.TabIndex = 6
        Me.lblCompany1.Text = "Company 1"
        Me.lblCompany1.TextAlign = System.Drawing.ContentAlignment.TopRight
        ' 
        ' lblCompany2
        ' 
        Me.lblCompany2.AutoSize = True
        Me.lblCompany2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCompany2.Font = New System.Drawing.Font("MS Reference Sans Serif", 8F)
        Me.lblCompany2.Location = New System.Drawing.Point(34, 119)
        Me.lblCompany2.Name = "lblCompany2"
        Me.lblCompany2.Size = New System.Drawing.Size(73, 15)
        Me.lblCompany2.TabIndex = 6
        Me.lblCompany2.Text = "Company 2"
        Me.lblCompany2.TextAlign = System.Drawing.ContentAlignment.TopRight
        ' 
        ' txtBuyPrice1
        ' 
        Me.txtBuyPrice1.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtBuyPrice1.Font = New System.Drawing.Font("MS Reference Sans Serif", 8F)
        Me.txtBuyPrice1.Location = New System.Drawing.Point(141, 90)
        Me.txtBuyPrice1.Name = "txtBuyPrice1"
        Me.txtBuyPrice1.ReadOnly = True
        Me.txtBuyPrice1.Size = New System.Drawing.Size(75, 20)
        Me.txtBuyPrice1.TabIndex = 0
        Me.txtBuyPrice1.Text = "$"
        Me.txtBuyPrice1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' txtBuyPrice2
        ' 
        Me.txtBuyPrice2.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtBuyPrice2.Font = New System.Drawing.Font("MS Reference Sans Serif", 8F)
        Me.txtBuyPrice2.Location = New System.Drawing.Point(141, 113)
        Me.txtBuyPrice2.Name = "txtBuyPrice2"
        Me.txtBuyPrice2.ReadOnly = True
        Me.txtBuyPrice2.Size = New System.Drawing.Size(75, 20)
        Me.txtBuyPrice2.TabIndex = 10
        Me.txtBuyPrice2.Text = "$"
        Me.txtBuyPrice2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' txtHolding1
        ' 
        Me.txtHolding1.BackColor = System.Drawing.Color.White
        Me.txtHolding1.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtHolding1.Font = New System.Drawing.Font("MS Reference Sans Serif", 8F)
        Me.txtHolding1.Location = New System.Drawing.Point(661, 90)
        Me.txtHolding1.Name = "txtHolding1"
        Me.txtHolding1.ReadOnly = True
        Me.txtHolding1.Size = New System.Drawing.Size(91, 20)
        Me.txtHolding1.TabIndex = 8
        Me.txtHolding1.Text = "0"
        ' 
        ' txtSellPrice2
        ' 
        Me.txtSellPrice2.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtSellPrice2.Font = New System.Drawing.Font("MS Reference Sans Serif", 8F)
        Me.txtSellPrice2.Location = New System.Drawing.Point(217, 113)
        Me.txtSellPrice2.Name = "txtSellPrice2"
        Me.txtSellPrice2.ReadOnly = True
        Me.txtSellPrice2.Size = New System.Drawing.Size(75, 20)
        Me.txtSellPrice2.TabIndex = 11
        Me.txtSellPrice2.Text = "$"
        Me.txtSellPrice2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' lblBuy
        ' 
        Me.lblBuy.AutoSize = True
        Me.lblBuy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblBuy.Font = New System.Drawing.Font("MS Reference Sans Serif", 6.5F)
        Me.lblBuy.Location = New System.Drawing.Point(165, 75)
        Me.lblBuy.Name = "lblBuy"
        Me.lblBuy.Size = New System.Drawing.Size(24, 12)
        Me.lblBuy.TabIndex = 8
        Me.lblBuy.Text = "Buy"
        ' 
        ' lblSell
        ' 
        Me.lblSell.AutoSize = True
        Me.lblSell.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSell.Font = New System.Drawing.Font("MS Reference Sans Serif", 6.5F)
        Me.lblSell.Location = New System.Drawing.Point(242, 75)
        Me.lblSell.Name = "lblSell"
        Me.lblSell.Size = New System.Drawing.Size(24, 12)
        Me.lblSell.TabIndex = 8
        Me.lblSell.Text = "Sell"
        ' 
        ' lblAmount
        ' 
        Me.lblAmount.AutoSize = True
        Me.lblAmount.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblAmount.Font = New System.Drawing.Font("MS Reference Sans Serif", 6.5F)
        Me.lblAmount.Location = New System.Drawing.Point(536, 75)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(26, 12)
        Me.lblAmount.TabIndex = 1
        Me.lblAmount.Text = "Amt"
        ' 
        ' btnBuy1
        ' 
        Me.btnBuy1.BackColor = System.Drawing.Color.GreenYellow
        Me.btnBuy1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuy1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBuy1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBuy1.Font = New System.Drawing.Font("MS Reference Sans Serif", 7.5F)
        Me.btnBuy1.Location = New System.Drawing.Point(576, 88)
        Me.btnBuy1.Name = "btnBuy1"
        Me.btnBuy1.Size = New System.Drawing.Size(40, 22)
        Me.btnBuy1.TabIndex = 6
        Me.btnBuy1.Text = "Buy"
        Me.btnBuy1.UseVisualStyleBackColor = False
        ' 
        ' btnSell1
        ' 
        Me.btnSell1.BackColor = System.Drawing.Color.GreenYellow
        Me.btnSell1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSell1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnSell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSell1.Font = New System.Drawing.Font("MS Reference Sans Serif", 7.5F)
        Me.btnSell1.Location = New System.Drawing.Point(615, 88)
        Me.btnSell1.Name = "btnSell1"
        Me.btnSell1.Size = New System.Drawing.Size(40, 22)
        Me.btnSell1.TabIndex = 7
        Me.btnSell1.Text = "Sell"
        Me.btnSell1.UseVisualStyleBackColor = False
        ' 
        ' txtSellPrice1
        ' 
        Me.txtSellPrice1.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtSellPrice1.Font = New System.Drawing.Font("MS Reference Sans Serif", 8F)
        Me.txtSellPrice1.Location = New System.Drawing.Point(217, 90)
        Me.txtSellPrice1.Name = "txtSellPrice1"
        Me.txtSellPrice1.ReadOnly = True
        Me.txtSellPrice1.Size = New System.Drawing.Size(75, 20)
        Me.txtSellPrice1.TabIndex = 1
        Me.txtSellPrice1.Text = "$"
        Me.txtSellPrice1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' txtHolding2
        ' 
        Me.txtHolding2.BackColor = System.Drawing.Color.White
        Me.txtHolding2.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtHolding2.Font = New System.Drawing.Font("MS Reference Sans Serif", 8F)
        Me.txtHolding2.Location = New System.Drawing.Point(661, 114)
        Me.txtHolding2.Name = "txtHolding2"
        Me.txtHolding2.ReadOnly = True
        Me.txtHolding2.Size = New System.Drawing.Size(91, 20)
        Me.txtHolding2.TabIndex = 18
        Me.txtHolding2.Text = "0"
        ' 
        ' btnBuy2
        ' 
        Me.btnBuy2.BackColor = System.Drawing.Color.GreenYellow
        Me.btnBuy2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuy2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBuy2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBuy2.Font = New System.Drawing.Font("MS Reference Sans Serif", 7.5F)
        Me.btnBuy2.Location = New System.Drawing.Point(576, 112)
        Me.btnBuy2.Name = "btnBuy2"
        Me.btnBuy2.Size = New System.Drawing.Size(40, 22)
        Me.btnBuy2.TabIndex = 16
        Me.btnBuy2.Text = "Buy"
        Me.btnBuy2.UseVisualStyleBackColor = False
        ' 
        ' btnSell2
        ' 
        Me.btnSell2.BackColor = System.Drawing.Color.GreenYellow
        Me.btnSell2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSell2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnSell2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSell2.Font = New System.Drawing.Font("MS Reference Sans Serif", 7.5F)
        Me.btnSell2.Location = New System.Drawing.Point(615, 112)
        Me.btnSell2.Name = "btnSell2"
        Me.btnSell2.Size = New System.Drawing.Size(40, 22)
        Me.btnSell2.TabIndex = 17
        Me.btnSell2.Text = "Sell"
        Me.btnSell2.UseVisualStyleBackColor = False
        ' 
        ' TimerCalender
        ' 
        Me.TimerCalender.Enabled = True
        ' 
        ' lblHolding
        ' 
        Me.lblHolding.AutoSize = True
        Me.lblHolding.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblHolding.Font = New System.Drawing.Font("MS Reference Sans Serif", 6.5F)
        Me.lblHolding.Location = New System.Drawing.Point(685, 75)
        Me.lblHolding.Name = "lblHolding"
        Me.lblHolding.Size = New System.Drawing.Size(43, 12)
        Me.lblHolding.TabIndex = 8
        Me.lblHolding.Text = "Holding"
        ' 
        ' NumericUpDown1
        ' 
        Me.NumericUpDown1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown1.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.NumericUpDown1.Location = New System.Drawing.Point(529, 89)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(41, 21)
        Me.NumericUpDown1.TabIndex = 5
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        ' 
        ' NumericUpDown2
        ' 
        Me.NumericUpDown2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown2.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.NumericUpDown2.Location = New System.Drawing.Point(529, 112)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(41, 21)
        Me.NumericUpDown2.TabIndex = 15
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        ' 
        ' lblQuota
        ' 
        Me.lblQuota.AutoSize = True
        Me.lblQuota.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblQuota.Font = New System.Drawing.Font("MS Reference Sans Serif", 6.5F)
        Me.lblQuota.Location = New System.Drawing.Point(774, 75)
        Me.lblQuota.Name = "lblQuota"
        Me.lblQuota.Size = New System.Drawing.Size(36, 12)
        Me.lblQuota.TabIndex = 8
        Me.lblQuota.Text = "Quota"
        ' 
        ' txtQuota1
        ' 
        Me.txtQuota1.BackColor = System.Drawing.Color.White
        Me.txtQuota1.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtQuota1.Font = New System.Drawing.Font("MS Reference Sans Serif", 8F)
        Me.txtQuota1.Location = New System.Drawing.Point(758, 90)
        Me.txtQuota1.Name = "txtQuota1"
        Me.txtQuota1.ReadOnly = True
        Me.txtQuota1.Size = New System.Drawing.Size(64, 20)
        Me.txtQuota1.TabIndex = 9
        Me.txtQuota1.Text = "0.00%"
        Me.txtQuota1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' txtQuota2
        ' 
        Me.txtQuota2.BackColor = System.Drawing.Color.White
        Me.txtQuota2.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtQuota2.Font = New System.Drawing.Font("MS Reference Sans Serif", 8F)
        Me.txtQuota2.Location = New System.Drawing.Point(758, 114)
        Me.txtQuota2.Name = "txtQuota2"
        Me.txtQuota2.ReadOnly = True
        Me.txtQuota2.Size = New System.Drawing.Size(64, 20)
        Me.txtQuota2.TabIndex = 19
        Me.txtQuota2.Text = "0.00%"
        Me.txtQuota2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' TimerLevelUpdater
        ' 
        Me.TimerLevelUpdater.Enabled = True
        Me.TimerLevelUpdater.Interval = 1000
        ' 
        ' PictureBox1
        ' 
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(457, 90)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(13, 13)
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        ' 
        ' txtChange1
        ' 
        Me.txtChange1.BackColor = System.Drawing.Color.White
        Me.txtChange1.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtChange1.Font = New System.Drawing.Font("MS Reference Sans Serif", 8F)
        Me.txtChange1.Location = New System.Drawing.Point(473, 88)
        Me.txtChange1.Name = "txtChange1"
        Me.txtChange1.ReadOnly = True
        Me.txtChange1.Size = New System.Drawing.Size(50, 20)
        Me.txtChange1.TabIndex = 4
        Me.txtChange1.Text = "0"
        Me.txtChange1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' 
        ' PictureBox2
        ' 
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(457, 115)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(13, 13)
        Me.PictureBox2.TabIndex = 10
        Me.PictureBox2.TabStop = False
        ' 
        ' txtChange2
        ' 
        Me.txtChange2.BackColor = System.Drawing.Color.White
        Me.txtChange2.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtChange2.Font = New System.Drawing.Font("MS Reference Sans Serif", 8F)
        Me.txtChange2.Location = New System.Drawing.Point(473, 112)
        Me.txtChange2.Name = "txtChange2"
        Me.txtChange2.ReadOnly = True
        Me.txtChange2.Size = New System.Drawing.Size(50, 20)
        Me.txtChange2.TabIndex = 14
        Me.txtChange2.Text = "0"
        Me.txtChange2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' 
        ' PicIncrease
        ' 
        Me.PicIncrease.BackgroundImage = CType(resources.GetObject("PicIncrease.BackgroundImage"), System.Drawing.Image)
        Me.PicIncrease.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicIncrease.Location = New System.Drawing.Point(0, 28)
        Me.PicIncrease.Name = "PicIncrease"
        Me.PicIncrease.Size = New System.Drawing.Size(13, 13)
        Me.PicIncrease.TabIndex = 10
        Me.PicIncrease.TabStop = False
        Me.PicIncrease.Visible = False
        ' 
        ' PicDecrease
        ' 
        Me.PicDecrease.BackgroundImage = CType(resources.GetObject("PicDecrease.BackgroundImage"), System.Drawing.Image)
        Me.PicDecrease.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicDecrease.Location = New System.Drawing.Point(19, 28)
        Me.PicDecrease.Name = "PicDecrease"
        Me.PicDecrease.Size = New System.Drawing.Size(13, 13)
        Me.PicDecrease.TabIndex = 10
        Me.PicDecrease.TabStop = False
        Me.PicDecrease.Visible = False
        ' 
        ' PicUnchanged
        ' 
        Me.PicUnchanged.BackgroundImage = CType(resources.GetObject("PicUnchanged.BackgroundImage"), System.Drawing.Image)
        Me.PicUnchanged.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicUnchanged.Location = New System.Drawing.Point(38, 28)
        Me.PicUnchanged.Name = "PicUnchanged"
        Me.PicUnchanged.Size = New System.Drawing.Size(13, 13)
        Me.PicUnchanged.TabIndex = 10
        Me.PicUnchanged.TabStop = False
        Me.PicUnchanged.Visible = False
        ' 
        ' txtWeekMin1
        ' 
        Me.txtWeekMin1.BackColor = System.Drawing.Color.White
        Me.txtWeekMin1.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMin1.Font = New System.Drawing.Font("MS Reference Sans Serif", 8F)
        Me.txtWeekMin1.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMin1.Location = New System.Drawing.Point(297, 89)
        Me.txtWeekMin1.Name = "txtWeekMin1"
        Me.txtWeekMin1.ReadOnly = True
        Me.txtWeekMin1.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMin1.TabIndex = 2
        Me.txtWeekMin1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' txtWeekMin2
        ' 
        Me.txtWeekMin2.BackColor = System.Drawing.Color.White
        Me.txtWeekMin2.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMin2.Font = New System.Drawing.Font("MS Reference Sans Serif", 8F)
        Me.txtWeekMin2.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMin2.Location = New System.Drawing.Point(297, 113)
        Me.txtWeekMin2.Name = "txtWeekMin2"
        Me.txtWeekMin2.ReadOnly = True
        Me.txtWeekMin2.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMin2.TabIndex = 12
        Me.txtWeekMin2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' lblWeekMin
        ' 
        Me.lblWeekMin.AutoSize = True
        Me.lblWeekMin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblWeekMin.Font = New System.Drawing.Font("MS Reference Sans Serif", 6.5F)
        Me.lblWeekMin.Location = New System.Drawing.Point(314, 76)
        Me.lblWeekMin.Name = "lblWeekMin"
        Me.lblWeekMin.Size = New System.Drawing.Size(39, 12)
        Me.lblWeekMin.TabIndex = 8
        Me.lblWeekMin.Text = "7d Min"
        ' 
        ' txtWeekMax1
        ' 
        Me.txtWeekMax1.BackColor = System.Drawing.Color.White
        Me.txtWeekMax1.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMax1.Font = New System.Drawing.Font("MS Reference Sans Serif", 8F)
        Me.txtWeekMax1.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMax1.Location = New System.Drawing.Point(378, 89)
        Me.txtWeekMax1.Name = "txtWeekMax1"
        Me.txtWeekMax1.ReadOnly = True
        Me.txtWeekMax1.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMax1.TabIndex = 3
        Me.txtWeekMax1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' txtWeekMax2
        ' 
        Me.txtWeekMax2.BackColor = System.Drawing.Color.White
        Me.txtWeekMax2.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMax2.Font = New System.Drawing.Font("MS Reference Sans Serif", 8F)
        Me.txtWeekMax2.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMax2.Location = New System.Drawing.Point(378, 113)
        Me.txtWeekMax2.Name = "txtWeekMax2"
        Me.txtWeekMax2.ReadOnly = True
        Me.txtWeekMax2.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMax2.TabIndex = 13
        Me.txtWeekMax2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' lblWeekMax
        ' 
        Me.lblWeekMax.AutoSize = True
        Me.lblWeekMax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblWeekMax.Font = New System.Drawing.Font("MS Reference Sans Serif", 6.5F)
        Me.lblWeekMax.Location = New System.Drawing.Point(392, 75)
        Me.lblWeekMax.Name = "lblWeekMax"
        Me.lblWeekMax.Size = New System.Drawing.Size(42, 12)
        Me.lblWeekMax.TabIndex = 8
        Me.lblWeekMax.Text = "7d Max"
        ' 
        ' lblCompany3
        ' 
        Me.lblCompany3.AutoSize = True
        Me.lblCompany3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCompany3.Font = New System.Drawing.Font("MS Reference Sans Serif", 8F)
        Me.lblCompany3.Location = New System.Drawing.Point(34, 143)
        Me.lblCompany3.Name = "lblCompany3"
        Me.lblCompany3.Size = New System.Drawing.Size(73, 15)
        Me.lblCompany3.TabIndex = 6
        Me.lblCompany3.Text = "Company 3"
        Me.lblCompany3.TextAlign = System.Drawing.ContentAlignment.TopRight
        ' 
        ' txtBuyPrice3
        ' 
        Me.txtBuyPrice3.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtBuyPrice3.Font = New System.Drawing.Font("MS Reference Sans Serif", 8F)
        Me.txtBuyPrice3.Location = New System.Drawing.Point(141, 137)
        Me.txtBuyPrice3.Name = "txtBuyPrice3"
        Me.txtBuyPrice3.ReadOnly = True
        Me.txtBuyPrice3.Size = New System.Drawing.Size(75, 20)
        Me.txtBuyPrice3.TabIndex = 20
        Me.txtBuyPrice3.Text = "$"
        Me.txtBuyPrice3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' txtChange3
        ' 
        Me.txtChange3.BackColor = System.Drawing.Color.White
        Me.txtChange3.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtChange3.Font = New System.Drawing.Font("MS Reference Sans Serif", 8F)
        Me.txtChange3.Location = New System.Drawing.Point(473, 136)
        Me.txtChange3.Name = "txtChange3"
        Me.txtChange3.ReadOnly = True
        Me.txtChange3.Size = New System.Drawing.Size(50, 20)
        Me.txtChange3.TabIndex = 24
        Me.txtChange3.Text = "0"
        Me.txtChange3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' 
        ' txtWeekMin3
        ' 
        Me.txtWeekMin3.BackColor = System.Drawing.Color.White
        Me.txtWeekMin3.Cursor = System.Windows.Forms.Cursors.Default
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub 'InitializeComponent 
End Class
