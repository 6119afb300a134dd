Namespace My
    Partial Friend Class MyApplication
        'The game starts at the login window, the default instance that frmMain reads its name and language from.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.StockWar.frmLogin
        End Sub
    End Class
End Namespace
