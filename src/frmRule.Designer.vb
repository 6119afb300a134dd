<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRule
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblRules = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblRules
        '
        Me.lblRules.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRules.Name = "lblRules"
        Me.lblRules.Padding = New System.Windows.Forms.Padding(10)
        Me.lblRules.TabIndex = 0
        Me.lblRules.Text = "- You start with $10,000 and receive a salary every month." & vbCrLf & _
            "- Prices move every weekday; the market is closed on Saturday and Sunday." & vbCrLf & _
            "- The sell price is the buy price less the tax." & vbCrLf & _
            "- Choose an amount in a company's amount box, then press Buy or Sell." & vbCrLf & _
            "- Your level badge grows as your wallet grows." & vbCrLf & _
            "- Click the clock icon to pause the time; click it again to resume."
        '
        'frmRule
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(520, 170)
        Me.Controls.Add(Me.lblRules)
        Me.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRule"
        Me.Text = "Stock War Rules"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblRules As System.Windows.Forms.Label
End Class
