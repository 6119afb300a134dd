Imports System.Reflection
Imports StockWar.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Reaches the game's forms as the program does, through their default instances, and starts
''' every test from a fresh set of them.
''' </summary>
Public MustInherit Class FormsTest
    Implements IDisposable

    Protected Sub New()
        Reset()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Reset()
    End Sub

    Private Shared Sub Reset()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        MyProject.Forms.frmMain = Nothing
        MyProject.Forms.frmCheat = Nothing
        MyProject.Forms.frmCalculator = Nothing
        MyProject.Forms.frmRule = Nothing
        MyProject.Forms.frmLogin = Nothing
    End Sub

    Friend ReadOnly Property Forms As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    Private Const Hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    ''' <summary>Raises a form's private event handler, as a click on its control would.</summary>
    Protected Shared Sub Raise(target As Object, handler As String)
        target.GetType().GetMethod(handler, Hidden).Invoke(target, {target, EventArgs.Empty})
    End Sub

    Protected Shared Function Field(target As Object, name As String) As Object
        Return target.GetType().GetField(name, Hidden).GetValue(target)
    End Function

    Protected Shared Sub SetField(target As Object, name As String, value As Object)
        Dim info = target.GetType().GetField(name, Hidden)
        info.SetValue(target, If(TypeOf value Is IConvertible, Convert.ChangeType(value, info.FieldType), value))
    End Sub

    ''' <summary>
    ''' Runs the action and closes each message box it opens, returning "caption: text" for each.
    ''' </summary>
    Protected Shared Function Boxes(action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Using closer As New Timer With {.Interval = 20}
            AddHandler closer.Tick,
                Sub()
                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                        seen.Add(box.Text & ": " & CStr(box.GetType().GetField("msgbox_text", Hidden).GetValue(box)))
                        box.Close()
                    Next
                End Sub
            closer.Start()
            action()
        End Using
        Return seen
    End Function

    ''' <summary>Logs in with the name on the login form, as the player does.</summary>
    Protected Function LogIn(Optional name As String = "Alex") As StockWar.frmMain
        Forms.frmLogin.txtName.Text = name
        Raise(Forms.frmLogin, "btnLogin_Click")
        Return Application.OpenForms.OfType(Of StockWar.frmMain)().SingleOrDefault()
    End Function

    ''' <summary>
    ''' Logs in, stops the calendar so that only the test moves it, and makes every ChangePrice step
    ''' keep its price, so that only the rules under test change the prices.
    ''' </summary>
    Protected Function SteadyMarket(Optional name As String = "Alex") As StockWar.frmMain
        Dim market = LogIn(name)
        market.TimerCalender.Stop()
        SetField(market, "rand", New Steady())
        Return market
    End Function

    ''' <summary>Runs the tick that ends the day after yesterday; returns the message boxes it shows.</summary>
    Protected Shared Function EndDay(market As StockWar.frmMain, yesterday As String) As List(Of String)
        market.lblWeekday.Text = yesterday
        SetField(market, "TimerCount", 1199)
        Return Boxes(Sub() Raise(market, "TimerCalender_Tick"))
    End Function

    ''' <summary>A generator that always draws the same sample: 0.5 keeps a price, more raises it, less lowers it.</summary>
    Protected Class Steady
        Inherits Random

        Private ReadOnly Fixed As Double

        Public Sub New(Optional draw As Double = 0.5)
            Fixed = draw
        End Sub

        Protected Overrides Function Sample() As Double
            Return Fixed
        End Function
    End Class
End Class
