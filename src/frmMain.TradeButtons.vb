Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Switches off both rows of trade buttons, Buy 1 to 20 then Sell 1 to 20, one assignment per
    ''' control with no loop. A disabled WinForms button ignores user clicks, so its Click handler
    ''' doesn't run until the button is enabled again.
    ''' </summary>
    Sub BuySellEnabledFalse()
        'Disables all the buy and sell buttons
        btnBuy1.Enabled = False
        btnBuy2.Enabled = False
        btnBuy3.Enabled = False
        btnBuy4.Enabled = False
        btnBuy5.Enabled = False
        btnBuy6.Enabled = False
        btnBuy7.Enabled = False
        btnBuy8.Enabled = False
        btnBuy9.Enabled = False
        btnBuy10.Enabled = False
        btnBuy11.Enabled = False
        btnBuy12.Enabled = False
        btnBuy13.Enabled = False
        btnBuy14.Enabled = False
        btnBuy15.Enabled = False
        btnBuy16.Enabled = False
        btnBuy17.Enabled = False
        btnBuy18.Enabled = False
        btnBuy19.Enabled = False
        btnBuy20.Enabled = False
        ' Each assignment stands alone, so the order of the two rows has no effect; only the final
        ' state of all forty buttons matters.
        btnSell1.Enabled = False
        btnSell2.Enabled = False
        btnSell3.Enabled = False
        btnSell4.Enabled = False
        btnSell5.Enabled = False
        btnSell6.Enabled = False
        btnSell7.Enabled = False
        btnSell8.Enabled = False
        btnSell9.Enabled = False
        btnSell10.Enabled = False
        btnSell11.Enabled = False
        btnSell12.Enabled = False
        btnSell13.Enabled = False
        btnSell14.Enabled = False
        btnSell15.Enabled = False
        btnSell16.Enabled = False
        btnSell17.Enabled = False
        btnSell18.Enabled = False
        btnSell19.Enabled = False
        btnSell20.Enabled = False
    End Sub

    ''' <summary>
    ''' Mirrors BuySellEnabledFalse button for button and restores all forty unconditionally. Any
    ''' button that should stay off must be disabled after this call. A button added to one list and
    ''' not the other would be left out of step.
    ''' </summary>
    Sub BuySellEnabledTrue()
        'Enables all the buy and sell buttons
        btnBuy1.Enabled = True
        btnBuy2.Enabled = True
        btnBuy3.Enabled = True
        btnBuy4.Enabled = True
        btnBuy5.Enabled = True
        btnBuy6.Enabled = True
        btnBuy7.Enabled = True
        btnBuy8.Enabled = True
        btnBuy9.Enabled = True
        btnBuy10.Enabled = True
        btnBuy11.Enabled = True
        btnBuy12.Enabled = True
        btnBuy13.Enabled = True
        btnBuy14.Enabled = True
        btnBuy15.Enabled = True
        btnBuy16.Enabled = True
        btnBuy17.Enabled = True
        btnBuy18.Enabled = True
        btnBuy19.Enabled = True
        btnBuy20.Enabled = True
        ' Sell buttons are enabled here exactly as the buy buttons above, with no check on any
        ' condition first.
        btnSell1.Enabled = True
        btnSell2.Enabled = True
        btnSell3.Enabled = True
        btnSell4.Enabled = True
        btnSell5.Enabled = True
        btnSell6.Enabled = True
        btnSell7.Enabled = True
        btnSell8.Enabled = True
        btnSell9.Enabled = True
        btnSell10.Enabled = True
        btnSell11.Enabled = True
        btnSell12.Enabled = True
        btnSell13.Enabled = True
        btnSell14.Enabled = True
        btnSell15.Enabled = True
        btnSell16.Enabled = True
        btnSell17.Enabled = True
        btnSell18.Enabled = True
        btnSell19.Enabled = True
        btnSell20.Enabled = True
    End Sub

End Class
