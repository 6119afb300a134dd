Imports System.Windows.Forms.ToolStripItem

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer


    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalculatorToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LanguageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This identifier is written in Hangul, which VB allows. The source file must stay in an
    ''' encoding that keeps those characters, or the field and any Handles clause naming it stop
    ''' compiling.
    ''' </summary>
    Friend WithEvents 한국어ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MusicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents menuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuFileLoad As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuFileSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuFileExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuHelpRules As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuTools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuToolsCalculator As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSettingsCheat As System.Windows.Forms.ToolStripMenuItem

    Dim MandAMessage As String
    Dim MandAMessageTitle As String

    ''' <summary>
    ''' Each company N from 1 to 20 owns BuyPriceN, SellPriceN, BuyPriceNU, SellPriceNU, MaxN, MinN,
    ''' QuotaN and HoldingN. These pair with controls ending in the same N, so adding or removing a
    ''' company means adding or removing the whole set of fields and controls.
    ''' </summary>
    Dim BuyPrice1 As Decimal
    Dim SellPrice1 As Decimal
    Dim BuyPrice1U As Decimal
    Dim SellPrice1U As Decimal
    Dim BuyPrice2 As Decimal
    Dim SellPrice2 As Decimal
    Dim BuyPrice2U As Decimal
    Dim SellPrice2U As Decimal
    Dim BuyPrice3 As Decimal
    Dim SellPrice3 As Decimal
    Dim BuyPrice3U As Decimal
    Dim SellPrice3U As Decimal
    Dim BuyPrice4 As Decimal
    Dim SellPrice4 As Decimal
    Dim BuyPrice4U As Decimal
    Dim SellPrice4U As Decimal
    Dim BuyPrice5 As Decimal
    Dim SellPrice5 As Decimal
    Dim BuyPrice5U As Decimal
    Dim SellPrice5U As Decimal
    Dim BuyPrice6 As Decimal
    Dim SellPrice6 As Decimal
    Dim BuyPrice6U As Decimal
    Dim SellPrice6U As Decimal
    Dim BuyPrice7 As Decimal
    Dim SellPrice7 As Decimal
    Dim BuyPrice7U As Decimal
    Dim SellPrice7U As Decimal
    Dim BuyPrice8 As Decimal
    Dim SellPrice8 As Decimal
    Dim BuyPrice8U As Decimal
    Dim SellPrice8U As Decimal
    Dim BuyPrice9 As Decimal
    Dim SellPrice9 As Decimal
    Dim BuyPrice9U As Decimal
    Dim SellPrice9U As Decimal
    Dim BuyPrice10 As Decimal
    Dim SellPrice10 As Decimal
    Dim BuyPrice10U As Decimal
    Dim SellPrice10U As Decimal
    Dim BuyPrice11 As Decimal
    Dim SellPrice11 As Decimal
    Dim BuyPrice11U As Decimal
    Dim SellPrice11U As Decimal
    Dim BuyPrice12 As Decimal
    Dim SellPrice12 As Decimal
    Dim BuyPrice12U As Decimal
    Dim SellPrice12U As Decimal
    Dim BuyPrice13 As Decimal
    Dim SellPrice13 As Decimal
    Dim BuyPrice13U As Decimal
    Dim SellPrice13U As Decimal
    Dim BuyPrice14 As Decimal
    Dim SellPrice14 As Decimal
    Dim BuyPrice14U As Decimal
    Dim SellPrice14U As Decimal
    Dim BuyPrice15 As Decimal
    Dim SellPrice15 As Decimal
    Dim BuyPrice15U As Decimal
    Dim SellPrice15U As Decimal
    Dim BuyPrice16 As Decimal
    Dim SellPrice16 As Decimal
    Dim BuyPrice16U As Decimal
    Dim SellPrice16U As Decimal
    Dim BuyPrice17 As Decimal
    Dim SellPrice17 As Decimal
    Dim BuyPrice17U As Decimal
    Dim SellPrice17U As Decimal
    Dim BuyPrice18 As Decimal
    Dim SellPrice18 As Decimal
    Dim BuyPrice18U As Decimal
    Dim SellPrice18U As Decimal
    Dim BuyPrice19 As Decimal
    Dim SellPrice19 As Decimal
    Dim BuyPrice19U As Decimal
    Dim SellPrice19U As Decimal
    Dim BuyPrice20 As Decimal
    Dim SellPrice20 As Decimal
    Dim BuyPrice20U As Decimal
    Dim SellPrice20U As Decimal
    ''' <summary>
    ''' Every Decimal field starts at 0, so Min1 through Min20 also begin at 0. A running low kept
    ''' by taking the smaller of the stored value and a new price stays at 0 until the field is
    ''' first set from a real price.
    ''' </summary>
    Dim Max1 As Decimal
    Dim Min1 As Decimal
    Dim Max2 As Decimal
    Dim Min2 As Decimal
    Dim Max3 As Decimal
    Dim Min3 As Decimal
    Dim Max4 As Decimal
    Dim Min4 As Decimal
    Dim Max5 As Decimal
    Dim Min5 As Decimal
    Dim Max6 As Decimal
    Dim Min6 As Decimal
    Dim Max7 As Decimal
    Dim Min7 As Decimal
    Dim Max8 As Decimal
    Dim Min8 As Decimal
    Dim Max9 As Decimal
    Dim Min9 As Decimal
    Dim Max10 As Decimal
    Dim Min10 As Decimal
    Dim Max11 As Decimal
    Dim Min11 As Decimal
    Dim Max12 As Decimal
    Dim Min12 As Decimal
    Dim Max13 As Decimal
    Dim Min13 As Decimal
    Dim Max14 As Decimal
    Dim Min14 As Decimal
    Dim Max15 As Decimal
    Dim Min15 As Decimal
    Dim Max16 As Decimal
    Dim Min16 As Decimal
    Dim Max17 As Decimal
    Dim Min17 As Decimal
    Dim Max18 As Decimal
    Dim Min18 As Decimal
    Dim Max19 As Decimal
    Dim Min19 As Decimal
    Dim Max20 As Decimal
    Dim Min20 As Decimal
    Dim Quota1 As Decimal
    Dim Quota2 As Decimal
    Dim Quota3 As Decimal
    Dim Quota4 As Decimal
    Dim Quota5 As Decimal
    Dim Quota6 As Decimal
    Dim Quota7 As Decimal
    Dim Quota8 As Decimal
    Dim Quota9 As Decimal
    Dim Quota10 As Decimal
    Dim Quota11 As Decimal
    Dim Quota12 As Decimal
    Dim Quota13 As Decimal
    Dim Quota14 As Decimal
    Dim Quota15 As Decimal
    Dim Quota16 As Decimal
    Dim Quota17 As Decimal
    Dim Quota18 As Decimal
    Dim Quota19 As Decimal
    Dim Quota20 As Decimal


    'Business events
End Class
