Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.lblCompany18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCompany18.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.lblCompany18.Location = New System.Drawing.Point(34, 498)
        Me.lblCompany18.Name = "lblCompany18"
        Me.lblCompany18.Size = New System.Drawing.Size(80, 15)
        Me.lblCompany18.TabIndex = 6
        Me.lblCompany18.Text = "Company 18"
        Me.lblCompany18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtBuyPrice16
        '
        Me.txtBuyPrice16.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtBuyPrice16.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtBuyPrice16.Location = New System.Drawing.Point(141, 450)
        Me.txtBuyPrice16.Name = "txtBuyPrice16"
        Me.txtBuyPrice16.ReadOnly = True
        Me.txtBuyPrice16.Size = New System.Drawing.Size(75, 20)
        Me.txtBuyPrice16.TabIndex = 152
        Me.txtBuyPrice16.Text = "$"
        Me.txtBuyPrice16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCompany19
        '
        Me.lblCompany19.AutoSize = True
        Me.lblCompany19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCompany19.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.lblCompany19.Location = New System.Drawing.Point(34, 522)
        Me.lblCompany19.Name = "lblCompany19"
        Me.lblCompany19.Size = New System.Drawing.Size(80, 15)
        Me.lblCompany19.TabIndex = 6
        Me.lblCompany19.Text = "Company 19"
        Me.lblCompany19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCompany20
        '
        Me.lblCompany20.AutoSize = True
        Me.lblCompany20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCompany20.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.lblCompany20.Location = New System.Drawing.Point(34, 547)
        Me.lblCompany20.Name = "lblCompany20"
        Me.lblCompany20.Size = New System.Drawing.Size(80, 15)
        Me.lblCompany20.TabIndex = 6
        Me.lblCompany20.Text = "Company 20"
        Me.lblCompany20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtBuyPrice17
        '
        Me.txtBuyPrice17.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtBuyPrice17.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtBuyPrice17.Location = New System.Drawing.Point(141, 473)
        Me.txtBuyPrice17.Name = "txtBuyPrice17"
        Me.txtBuyPrice17.ReadOnly = True
        Me.txtBuyPrice17.Size = New System.Drawing.Size(75, 20)
        Me.txtBuyPrice17.TabIndex = 162
        Me.txtBuyPrice17.Text = "$"
        Me.txtBuyPrice17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBuyPrice18
        '
        Me.txtBuyPrice18.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtBuyPrice18.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtBuyPrice18.Location = New System.Drawing.Point(141, 497)
        Me.txtBuyPrice18.Name = "txtBuyPrice18"
        Me.txtBuyPrice18.ReadOnly = True
        Me.txtBuyPrice18.Size = New System.Drawing.Size(75, 20)
        Me.txtBuyPrice18.TabIndex = 172
        Me.txtBuyPrice18.Text = "$"
        Me.txtBuyPrice18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBuyPrice19
        '
        Me.txtBuyPrice19.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtBuyPrice19.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtBuyPrice19.Location = New System.Drawing.Point(141, 521)
        Me.txtBuyPrice19.Name = "txtBuyPrice19"
        Me.txtBuyPrice19.ReadOnly = True
        Me.txtBuyPrice19.Size = New System.Drawing.Size(75, 20)
        Me.txtBuyPrice19.TabIndex = 184
        Me.txtBuyPrice19.Text = "$"
        Me.txtBuyPrice19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBuyPrice20
        '
        Me.txtBuyPrice20.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtBuyPrice20.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtBuyPrice20.Location = New System.Drawing.Point(141, 546)
        Me.txtBuyPrice20.Name = "txtBuyPrice20"
        Me.txtBuyPrice20.ReadOnly = True
        Me.txtBuyPrice20.Size = New System.Drawing.Size(75, 20)
        Me.txtBuyPrice20.TabIndex = 194
        Me.txtBuyPrice20.Text = "$"
        Me.txtBuyPrice20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtHolding16
        '
        Me.txtHolding16.BackColor = System.Drawing.Color.White
        Me.txtHolding16.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtHolding16.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtHolding16.Location = New System.Drawing.Point(661, 450)
        Me.txtHolding16.Name = "txtHolding16"
        Me.txtHolding16.ReadOnly = True
        Me.txtHolding16.Size = New System.Drawing.Size(91, 20)
        Me.txtHolding16.TabIndex = 160
        Me.txtHolding16.Text = "0"
        '
        'txtChange16
        '
        Me.txtChange16.BackColor = System.Drawing.Color.White
        Me.txtChange16.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtChange16.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtChange16.Location = New System.Drawing.Point(473, 448)
        Me.txtChange16.Name = "txtChange16"
        Me.txtChange16.ReadOnly = True
        Me.txtChange16.Size = New System.Drawing.Size(50, 20)
        Me.txtChange16.TabIndex = 156
        Me.txtChange16.Text = "0"
        Me.txtChange16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtChange17
        '
        Me.txtChange17.BackColor = System.Drawing.Color.White
        Me.txtChange17.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtChange17.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtChange17.Location = New System.Drawing.Point(473, 472)
        Me.txtChange17.Name = "txtChange17"
        Me.txtChange17.ReadOnly = True
        Me.txtChange17.Size = New System.Drawing.Size(50, 20)
        Me.txtChange17.TabIndex = 166
        Me.txtChange17.Text = "0"
        Me.txtChange17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtChange18
        '
        Me.txtChange18.BackColor = System.Drawing.Color.White
        Me.txtChange18.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtChange18.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtChange18.Location = New System.Drawing.Point(473, 496)
        Me.txtChange18.Name = "txtChange18"
        Me.txtChange18.ReadOnly = True
        Me.txtChange18.Size = New System.Drawing.Size(50, 20)
        Me.txtChange18.TabIndex = 178
        Me.txtChange18.Text = "0"
        Me.txtChange18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtChange19
        '
        Me.txtChange19.BackColor = System.Drawing.Color.White
        Me.txtChange19.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtChange19.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtChange19.Location = New System.Drawing.Point(473, 520)
        Me.txtChange19.Name = "txtChange19"
        Me.txtChange19.ReadOnly = True
        Me.txtChange19.Size = New System.Drawing.Size(50, 20)
        Me.txtChange19.TabIndex = 188
        Me.txtChange19.Text = "0"
        Me.txtChange19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtChange20
        '
        Me.txtChange20.BackColor = System.Drawing.Color.White
        Me.txtChange20.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtChange20.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtChange20.Location = New System.Drawing.Point(473, 545)
        Me.txtChange20.Name = "txtChange20"
        Me.txtChange20.ReadOnly = True
        Me.txtChange20.Size = New System.Drawing.Size(50, 20)
        Me.txtChange20.TabIndex = 198
        Me.txtChange20.Text = "0"
        Me.txtChange20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtQuota16
        '
        Me.txtQuota16.BackColor = System.Drawing.Color.White
        Me.txtQuota16.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtQuota16.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtQuota16.Location = New System.Drawing.Point(758, 450)
        Me.txtQuota16.Name = "txtQuota16"
        Me.txtQuota16.ReadOnly = True
        Me.txtQuota16.Size = New System.Drawing.Size(64, 20)
        Me.txtQuota16.TabIndex = 161
        Me.txtQuota16.Text = "0.00%"
        Me.txtQuota16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWeekMin16
        '
        Me.txtWeekMin16.BackColor = System.Drawing.Color.White
        Me.txtWeekMin16.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMin16.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtWeekMin16.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMin16.Location = New System.Drawing.Point(297, 450)
        Me.txtWeekMin16.Name = "txtWeekMin16"
        Me.txtWeekMin16.ReadOnly = True
        Me.txtWeekMin16.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMin16.TabIndex = 154
        Me.txtWeekMin16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWeekMin17
        '
        Me.txtWeekMin17.BackColor = System.Drawing.Color.White
        Me.txtWeekMin17.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMin17.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtWeekMin17.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMin17.Location = New System.Drawing.Point(297, 473)
        Me.txtWeekMin17.Name = "txtWeekMin17"
        Me.txtWeekMin17.ReadOnly = True
        Me.txtWeekMin17.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMin17.TabIndex = 164
        Me.txtWeekMin17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWeekMin18
        '
        Me.txtWeekMin18.BackColor = System.Drawing.Color.White
        Me.txtWeekMin18.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMin18.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtWeekMin18.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMin18.Location = New System.Drawing.Point(297, 497)
        Me.txtWeekMin18.Name = "txtWeekMin18"
        Me.txtWeekMin18.ReadOnly = True
        Me.txtWeekMin18.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMin18.TabIndex = 176
        Me.txtWeekMin18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWeekMin19
        '
        Me.txtWeekMin19.BackColor = System.Drawing.Color.White
        Me.txtWeekMin19.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMin19.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtWeekMin19.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMin19.Location = New System.Drawing.Point(297, 521)
        Me.txtWeekMin19.Name = "txtWeekMin19"
        Me.txtWeekMin19.ReadOnly = True
        Me.txtWeekMin19.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMin19.TabIndex = 186
        Me.txtWeekMin19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWeekMin20
        '
        Me.txtWeekMin20.BackColor = System.Drawing.Color.White
        Me.txtWeekMin20.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMin20.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtWeekMin20.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMin20.Location = New System.Drawing.Point(297, 546)
        Me.txtWeekMin20.Name = "txtWeekMin20"
        Me.txtWeekMin20.ReadOnly = True
        Me.txtWeekMin20.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMin20.TabIndex = 196
        Me.txtWeekMin20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWeekMax16
        '
        Me.txtWeekMax16.BackColor = System.Drawing.Color.White
        Me.txtWeekMax16.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMax16.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtWeekMax16.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMax16.Location = New System.Drawing.Point(378, 449)
        Me.txtWeekMax16.Name = "txtWeekMax16"
        Me.txtWeekMax16.ReadOnly = True
        Me.txtWeekMax16.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMax16.TabIndex = 155
        Me.txtWeekMax16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWeekMax17
        '
        Me.txtWeekMax17.BackColor = System.Drawing.Color.White
        Me.txtWeekMax17.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMax17.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtWeekMax17.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMax17.Location = New System.Drawing.Point(378, 473)
        Me.txtWeekMax17.Name = "txtWeekMax17"
        Me.txtWeekMax17.ReadOnly = True
        Me.txtWeekMax17.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMax17.TabIndex = 165
        Me.txtWeekMax17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWeekMax18
        '
        Me.txtWeekMax18.BackColor = System.Drawing.Color.White
        Me.txtWeekMax18.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMax18.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtWeekMax18.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMax18.Location = New System.Drawing.Point(378, 497)
        Me.txtWeekMax18.Name = "txtWeekMax18"
        Me.txtWeekMax18.ReadOnly = True
        Me.txtWeekMax18.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMax18.TabIndex = 177
        Me.txtWeekMax18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWeekMax19
        '
        Me.txtWeekMax19.BackColor = System.Drawing.Color.White
        Me.txtWeekMax19.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMax19.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtWeekMax19.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMax19.Location = New System.Drawing.Point(378, 521)
        Me.txtWeekMax19.Name = "txtWeekMax19"
        Me.txtWeekMax19.ReadOnly = True
        Me.txtWeekMax19.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMax19.TabIndex = 187
        Me.txtWeekMax19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWeekMax20
        '
        Me.txtWeekMax20.BackColor = System.Drawing.Color.White
        Me.txtWeekMax20.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMax20.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtWeekMax20.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMax20.Location = New System.Drawing.Point(378, 546)
        Me.txtWeekMax20.Name = "txtWeekMax20"
        Me.txtWeekMax20.ReadOnly = True
        Me.txtWeekMax20.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMax20.TabIndex = 197
        Me.txtWeekMax20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQuota17
        '
        Me.txtQuota17.BackColor = System.Drawing.Color.White
        Me.txtQuota17.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtQuota17.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtQuota17.Location = New System.Drawing.Point(758, 474)
        Me.txtQuota17.Name = "txtQuota17"
        Me.txtQuota17.ReadOnly = True
        Me.txtQuota17.Size = New System.Drawing.Size(64, 20)
        Me.txtQuota17.TabIndex = 171
        Me.txtQuota17.Text = "0.00%"
        Me.txtQuota17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQuota18
        '
        Me.txtQuota18.BackColor = System.Drawing.Color.White
        Me.txtQuota18.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtQuota18.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtQuota18.Location = New System.Drawing.Point(758, 498)
        Me.txtQuota18.Name = "txtQuota18"
        Me.txtQuota18.ReadOnly = True
        Me.txtQuota18.Size = New System.Drawing.Size(64, 20)
        Me.txtQuota18.TabIndex = 183
        Me.txtQuota18.Text = "0.00%"
        Me.txtQuota18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQuota19
        '
        Me.txtQuota19.BackColor = System.Drawing.Color.White
        Me.txtQuota19.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtQuota19.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtQuota19.Location = New System.Drawing.Point(758, 522)
        Me.txtQuota19.Name = "txtQuota19"
        Me.txtQuota19.ReadOnly = True
        Me.txtQuota19.Size = New System.Drawing.Size(64, 20)
        Me.txtQuota19.TabIndex = 193
        Me.txtQuota19.Text = "0.00%"
        Me.txtQuota19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQuota20
        '
        Me.txtQuota20.BackColor = System.Drawing.Color.White
        Me.txtQuota20.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtQuota20.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtQuota20.Location = New System.Drawing.Point(758, 547)
        Me.txtQuota20.Name = "txtQuota20"
        Me.txtQuota20.ReadOnly = True
        Me.txtQuota20.Size = New System.Drawing.Size(64, 20)
        Me.txtQuota20.TabIndex = 203
        Me.txtQuota20.Text = "0.00%"
        Me.txtQuota20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSellPrice17
        '
        Me.txtSellPrice17.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtSellPrice17.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtSellPrice17.Location = New System.Drawing.Point(217, 473)
        Me.txtSellPrice17.Name = "txtSellPrice17"
        Me.txtSellPrice17.ReadOnly = True
        Me.txtSellPrice17.Size = New System.Drawing.Size(75, 20)
        Me.txtSellPrice17.TabIndex = 163
        Me.txtSellPrice17.Text = "$"
        Me.txtSellPrice17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSellPrice18
        '
        Me.txtSellPrice18.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtSellPrice18.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtSellPrice18.Location = New System.Drawing.Point(217, 497)
        Me.txtSellPrice18.Name = "txtSellPrice18"
        Me.txtSellPrice18.ReadOnly = True
        Me.txtSellPrice18.Size = New System.Drawing.Size(75, 20)
        Me.txtSellPrice18.TabIndex = 174
        Me.txtSellPrice18.Text = "$"
        Me.txtSellPrice18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSellPrice19
        '
        Me.txtSellPrice19.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtSellPrice19.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtSellPrice19.Location = New System.Drawing.Point(217, 521)
        Me.txtSellPrice19.Name = "txtSellPrice19"
        Me.txtSellPrice19.ReadOnly = True
        Me.txtSellPrice19.Size = New System.Drawing.Size(75, 20)
        Me.txtSellPrice19.TabIndex = 185
        Me.txtSellPrice19.Text = "$"
        Me.txtSellPrice19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSellPrice20
        '
        Me.txtSellPrice20.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtSellPrice20.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtSellPrice20.Location = New System.Drawing.Point(217, 546)
        Me.txtSellPrice20.Name = "txtSellPrice20"
        Me.txtSellPrice20.ReadOnly = True
        Me.txtSellPrice20.Size = New System.Drawing.Size(75, 20)
        Me.txtSellPrice20.TabIndex = 195
        Me.txtSellPrice20.Text = "$"
        Me.txtSellPrice20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtHolding17
        '
        Me.txtHolding17.BackColor = System.Drawing.Color.White
        Me.txtHolding17.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtHolding17.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtHolding17.Location = New System.Drawing.Point(661, 474)
        Me.txtHolding17.Name = "txtHolding17"
        Me.txtHolding17.ReadOnly = True
        Me.txtHolding17.Size = New System.Drawing.Size(91, 20)
        Me.txtHolding17.TabIndex = 170
        Me.txtHolding17.Text = "0"
        '
        'txtHolding18
        '
        Me.txtHolding18.BackColor = System.Drawing.Color.White
        Me.txtHolding18.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtHolding18.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtHolding18.Location = New System.Drawing.Point(661, 498)
        Me.txtHolding18.Name = "txtHolding18"
        Me.txtHolding18.ReadOnly = True
        Me.txtHolding18.Size = New System.Drawing.Size(91, 20)
        Me.txtHolding18.TabIndex = 182
        Me.txtHolding18.Text = "0"
        '
        'txtHolding19
        '
        Me.txtHolding19.BackColor = System.Drawing.Color.White
        Me.txtHolding19.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtHolding19.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtHolding19.Location = New System.Drawing.Point(661, 522)
        Me.txtHolding19.Name = "txtHolding19"
        Me.txtHolding19.ReadOnly = True
        Me.txtHolding19.Size = New System.Drawing.Size(91, 20)
        Me.txtHolding19.TabIndex = 192
        Me.txtHolding19.Text = "0"
        '
        'txtHolding20
        '
        Me.txtHolding20.BackColor = System.Drawing.Color.White
        Me.txtHolding20.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtHolding20.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtHolding20.Location = New System.Drawing.Point(661, 547)
        Me.txtHolding20.Name = "txtHolding20"
        Me.txtHolding20.ReadOnly = True
        Me.txtHolding20.Size = New System.Drawing.Size(91, 20)
        Me.txtHolding20.TabIndex = 202
        Me.txtHolding20.Text = "0"
        '
        'txtSellPrice16
        '
        Me.txtSellPrice16.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtSellPrice16.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtSellPrice16.Location = New System.Drawing.Point(217, 450)
        Me.txtSellPrice16.Name = "txtSellPrice16"
        Me.txtSellPrice16.ReadOnly = True
        Me.txtSellPrice16.Size = New System.Drawing.Size(75, 20)
        Me.txtSellPrice16.TabIndex = 153
        Me.txtSellPrice16.Text = "$"
        Me.txtSellPrice16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnBuy16
        '
        Me.btnBuy16.BackColor = System.Drawing.Color.GreenYellow
        Me.btnBuy16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuy16.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBuy16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBuy16.Font = New System.Drawing.Font("MS Reference Sans Serif", 7.5!)
        Me.btnBuy16.Location = New System.Drawing.Point(576, 448)
        Me.btnBuy16.Name = "btnBuy16"
        Me.btnBuy16.Size = New System.Drawing.Size(40, 22)
        Me.btnBuy16.TabIndex = 158
        Me.btnBuy16.Text = "Buy"
        Me.btnBuy16.UseVisualStyleBackColor = False
        '
        'btnBuy17
        '
        Me.btnBuy17.BackColor = System.Drawing.Color.GreenYellow
        Me.btnBuy17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuy17.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBuy17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBuy17.Font = New System.Drawing.Font("MS Reference Sans Serif", 7.5!)
        Me.btnBuy17.Location = New System.Drawing.Point(576, 472)
        Me.btnBuy17.Name = "btnBuy17"
        Me.btnBuy17.Size = New System.Drawing.Size(40, 22)
        Me.btnBuy17.TabIndex = 168
        Me.btnBuy17.Text = "Buy"
        Me.btnBuy17.UseVisualStyleBackColor = False
        '
        'btnBuy18
        '
        Me.btnBuy18.BackColor = System.Drawing.Color.GreenYellow
        Me.btnBuy18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuy18.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBuy18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBuy18.Font = New System.Drawing.Font("MS Reference Sans Serif", 7.5!)
        Me.btnBuy18.Location = New System.Drawing.Point(576, 496)
        Me.btnBuy18.Name = "btnBuy18"
        Me.btnBuy18.Size = New System.Drawing.Size(40, 22)
        Me.btnBuy18.TabIndex = 180
        Me.btnBuy18.Text = "Buy"
        Me.btnBuy18.UseVisualStyleBackColor = False
        '
        'btnBuy19
        '
        Me.btnBuy19.BackColor = System.Drawing.Color.GreenYellow
        Me.btnBuy19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuy19.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBuy19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBuy19.Font = New System.Drawing.Font("MS Reference Sans Serif", 7.5!)
        Me.btnBuy19.Location = New System.Drawing.Point(576, 520)
        Me.btnBuy19.Name = "btnBuy19"
        Me.btnBuy19.Size = New System.Drawing.Size(40, 22)
        Me.btnBuy19.TabIndex = 190
        Me.btnBuy19.Text = "Buy"
        Me.btnBuy19.UseVisualStyleBackColor = False
        '
        'btnBuy20
        '
        Me.btnBuy20.BackColor = System.Drawing.Color.GreenYellow
        Me.btnBuy20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuy20.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBuy20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBuy20.Font = New System.Drawing.Font("MS Reference Sans Serif", 7.5!)
        Me.btnBuy20.Location = New System.Drawing.Point(576, 545)
        Me.btnBuy20.Name = "btnBuy20"
        Me.btnBuy20.Size = New System.Drawing.Size(40, 22)
        Me.btnBuy20.TabIndex = 200
        Me.btnBuy20.Text = "Buy"
        Me.btnBuy20.UseVisualStyleBackColor = False
        '
        'btnSell16
        '
        Me.btnSell16.BackColor = System.Drawing.Color.GreenYellow
        Me.btnSell16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSell16.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnSell16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSell16.Font = New System.Drawing.Font("MS Reference Sans Serif", 7.5!)
        Me.btnSell16.Location = New System.Drawing.Point(615, 448)
        Me.btnSell16.Name = "btnSell16"
        Me.btnSell16.Size = New System.Drawing.Size(40, 22)
        Me.btnSell16.TabIndex = 159
        Me.btnSell16.Text = "Sell"
        Me.btnSell16.UseVisualStyleBackColor = False
        '
        'btnSell17
        '
        Me.btnSell17.BackColor = System.Drawing.Color.GreenYellow
        Me.btnSell17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSell17.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnSell17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSell17.Font = New System.Drawing.Font("MS Reference Sans Serif", 7.5!)
        Me.btnSell17.Location = New System.Drawing.Point(615, 472)
        Me.btnSell17.Name = "btnSell17"
        Me.btnSell17.Size = New System.Drawing.Size(40, 22)
        Me.btnSell17.TabIndex = 169
        Me.btnSell17.Text = "Sell"
        Me.btnSell17.UseVisualStyleBackColor = False
        '
        'btnSell18
        '
        Me.btnSell18.BackColor = System.Drawing.Color.GreenYellow
        Me.btnSell18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSell18.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnSell18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSell18.Font = New System.Drawing.Font("MS Reference Sans Serif", 7.5!)
        Me.btnSell18.Location = New System.Drawing.Point(615, 496)
        Me.btnSell18.Name = "btnSell18"
        Me.btnSell18.Size = New System.Drawing.Size(40, 22)
        Me.btnSell18.TabIndex = 181
        Me.btnSell18.Text = "Sell"
        Me.btnSell18.UseVisualStyleBackColor = False
        '
        'btnSell19
        '
        Me.btnSell19.BackColor = System.Drawing.Color.GreenYellow
        Me.btnSell19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSell19.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnSell19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSell19.Font = New System.Drawing.Font("MS Reference Sans Serif", 7.5!)
        Me.btnSell19.Location = New System.Drawing.Point(615, 520)
        Me.btnSell19.Name = "btnSell19"
        Me.btnSell19.Size = New System.Drawing.Size(40, 22)
        Me.btnSell19.TabIndex = 191
        Me.btnSell19.Text = "Sell"
        Me.btnSell19.UseVisualStyleBackColor = False
        '
        'btnSell20
        '
        Me.btnSell20.BackColor = System.Drawing.Color.GreenYellow
        Me.btnSell20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSell20.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnSell20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSell20.Font = New System.Drawing.Font("MS Reference Sans Serif", 7.5!)
        Me.btnSell20.Location = New System.Drawing.Point(615, 545)
        Me.btnSell20.Name = "btnSell20"
        Me.btnSell20.Size = New System.Drawing.Size(40, 22)
        Me.btnSell20.TabIndex = 201
        Me.btnSell20.Text = "Sell"
        Me.btnSell20.UseVisualStyleBackColor = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackgroundImage = CType(resources.GetObject("PictureBox16.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox16.Location = New System.Drawing.Point(457, 450)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(13, 13)
        Me.PictureBox16.TabIndex = 10
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackgroundImage = CType(resources.GetObject("PictureBox17.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox17.Location = New System.Drawing.Point(457, 475)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(13, 13)
        Me.PictureBox17.TabIndex = 10
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackgroundImage = CType(resources.GetObject("PictureBox18.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox18.Location = New System.Drawing.Point(457, 499)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(13, 13)
        Me.PictureBox18.TabIndex = 10
        Me.PictureBox18.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BackgroundImage = CType(resources.GetObject("PictureBox19.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox19.Location = New System.Drawing.Point(457, 523)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(13, 13)
        Me.PictureBox19.TabIndex = 10
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BackgroundImage = CType(resources.GetObject("PictureBox20.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox20.Location = New System.Drawing.Point(457, 548)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(13, 13)
        Me.PictureBox20.TabIndex = 10
        Me.PictureBox20.TabStop = False
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown16.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown16.Location = New System.Drawing.Point(529, 449)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown16.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(41, 21)
        Me.NumericUpDown16.TabIndex = 157
        Me.NumericUpDown16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown16.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown17.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown17.Location = New System.Drawing.Point(529, 472)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown17.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(41, 21)
        Me.NumericUpDown17.TabIndex = 167
        Me.NumericUpDown17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown17.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown18.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown18.Location = New System.Drawing.Point(529, 496)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown18.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(41, 21)
        Me.NumericUpDown18.TabIndex = 179
        Me.NumericUpDown18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown18.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown19.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown19.Location = New System.Drawing.Point(529, 520)
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown19.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(41, 21)
        Me.NumericUpDown19.TabIndex = 189
        Me.NumericUpDown19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown19.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown20.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown20.Location = New System.Drawing.Point(529, 545)
        Me.NumericUpDown20.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown20.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(41, 21)
        Me.NumericUpDown20.TabIndex = 199
        Me.NumericUpDown20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown20.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblDeveloper
        '
        Me.lblDeveloper.AutoSize = True
        Me.lblDeveloper.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDeveloper.Font = New System.Drawing.Font("MS Reference Sans Serif", 7.0!)
        Me.lblDeveloper.ForeColor = System.Drawing.Color.DimGray
        Me.lblDeveloper.Location = New System.Drawing.Point(317, 14)
        Me.lblDeveloper.Name = "lblDeveloper"
        Me.lblDeveloper.Size = New System.Drawing.Size(201, 13)
        Me.lblDeveloper.TabIndex = 16
        Me.lblDeveloper.Text = "Stock War1.0 Alex Kim ⓒ 2014"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblDeveloper)
        Me.GroupBox2.Location = New System.Drawing.Point(14, 571)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(867, 31)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        '
        'PicStart
        '
        Me.PicStart.BackgroundImage = CType(resources.GetObject("PicStart.BackgroundImage"), System.Drawing.Image)
        Me.PicStart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PicStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicStart.Location = New System.Drawing.Point(0, 85)
        Me.PicStart.Name = "PicStart"
        Me.PicStart.Size = New System.Drawing.Size(13, 13)
        Me.PicStart.TabIndex = 10
        Me.PicStart.TabStop = False
        Me.PicStart.Visible = False
        '
        'PicPause
        '
        Me.PicPause.BackgroundImage = CType(resources.GetObject("PicPause.BackgroundImage"), System.Drawing.Image)
        Me.PicPause.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PicPause.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicPause.Location = New System.Drawing.Point(19, 85)
        Me.PicPause.Name = "PicPause"
        Me.PicPause.Size = New System.Drawing.Size(13, 13)
        Me.PicPause.TabIndex = 10
        Me.PicPause.TabStop = False
        Me.PicPause.Visible = False
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CalculatorToolStripMenuItem1})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'CalculatorToolStripMenuItem1
        '
        Me.CalculatorToolStripMenuItem1.Name = "CalculatorToolStripMenuItem1"
        Me.CalculatorToolStripMenuItem1.Size = New System.Drawing.Size(128, 22)
        Me.CalculatorToolStripMenuItem1.Text = "&Calculator"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(72, 20)
        Me.SettingsToolStripMenuItem.Text = "&Settings"
        '
        'LanguageToolStripMenuItem
        '
        Me.LanguageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnglishToolStripMenuItem, Me.한국어ToolStripMenuItem})
        Me.LanguageToolStripMenuItem.Name = "LanguageToolStripMenuItem"
        Me.LanguageToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LanguageToolStripMenuItem.Text = "&Language"
        '
        'EnglishToolStripMenuItem
        '
        Me.EnglishToolStripMenuItem.Name = "EnglishToolStripMenuItem"
        Me.EnglishToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.EnglishToolStripMenuItem.Text = "&English"
        '
        '한국어ToolStripMenuItem
        '
        Me.한국어ToolStripMenuItem.Name = "한국어ToolStripMenuItem"
        Me.한국어ToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.한국어ToolStripMenuItem.Text = "한국어"
        '
        'MusicToolStripMenuItem
        '
        Me.MusicToolStripMenuItem.Name = "MusicToolStripMenuItem"
        Me.MusicToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.MusicToolStripMenuItem.Text = "&Music"
        '
        'OnToolStripMenuItem
        '
        Me.OnToolStripMenuItem.Name = "OnToolStripMenuItem"
        Me.OnToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.OnToolStripMenuItem.Text = "O&n"
        '
        'OffToolStripMenuItem
        '
        Me.OffToolStripMenuItem.Name = "OffToolStripMenuItem"
        Me.OffToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.OffToolStripMenuItem.Text = "O&ff"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Size = New System.Drawing.Size(41, 20)
        Me.FileToolStripMenuItem1.Text = "File"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuFile, Me.menuTools, Me.menuSettings, Me.menuHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(896, 24)
        Me.MenuStrip1.TabIndex = 62
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'menuFile
        '
        Me.menuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuFileLoad, Me.menuFileSave, Me.menuFileExit})
        Me.menuFile.Name = "menuFile"
        Me.menuFile.Size = New System.Drawing.Size(38, 20)
        Me.menuFile.Text = "&File"
        '
        'menuFileLoad
        '
        Me.menuFileLoad.Enabled = False
        Me.menuFileLoad.Name = "menuFileLoad"
        Me.menuFileLoad.Size = New System.Drawing.Size(103, 22)
        Me.menuFileLoad.Text = "&Load"
        '
        'menuFileSave
        '
        Me.menuFileSave.Enabled = False
        Me.menuFileSave.Name = "menuFileSave"
        Me.menuFileSave.Size = New System.Drawing.Size(103, 22)
        Me.menuFileSave.Text = "&Save"
        '
        'menuFileExit
        '
        Me.menuFileExit.Name = "menuFileExit"
        Me.menuFileExit.Size = New System.Drawing.Size(103, 22)
        Me.menuFileExit.Text = "E&xit"
        '
        'menuTools
        '
        Me.menuTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuToolsCalculator})
        Me.menuTools.Name = "menuTools"
        Me.menuTools.Size = New System.Drawing.Size(49, 20)
        Me.menuTools.Text = "&Tools"
        '
        'menuToolsCalculator
        '
        Me.menuToolsCalculator.Name = "menuToolsCalculator"
        Me.menuToolsCalculator.Size = New System.Drawing.Size(132, 22)
        Me.menuToolsCalculator.Text = "&Calculator"
        '
        'menuSettings
        '
        Me.menuSettings.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuSettingsCheat})
        Me.menuSettings.Name = "menuSettings"
        Me.menuSettings.Size = New System.Drawing.Size(65, 20)
        Me.menuSettings.Text = "&Settings"
        '
        'menuSettingsCheat
        '
        Me.menuSettingsCheat.Name = "menuSettingsCheat"
        Me.menuSettingsCheat.Size = New System.Drawing.Size(108, 22)
        Me.menuSettingsCheat.Text = "&Cheat"
        '
        'menuHelp
        '
        Me.menuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuHelpRules})
        Me.menuHelp.Name = "menuHelp"
        Me.menuHelp.Size = New System.Drawing.Size(44, 20)
        Me.menuHelp.Text = "&Help"
        '
        'menuHelpRules
        '
        Me.menuHelpRules.Name = "menuHelpRules"
        Me.menuHelpRules.Size = New System.Drawing.Size(105, 22)
        Me.menuHelpRules.Text = "&Rules"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(896, 619)
        Me.Controls.Add(Me.NumericUpDown20)
        Me.Controls.Add(Me.NumericUpDown15)
        Me.Controls.Add(Me.NumericUpDown10)
        Me.Controls.Add(Me.PicPause)
        Me.Controls.Add(Me.PicStart)
        Me.Controls.Add(Me.NumericUpDown5)
        Me.Controls.Add(Me.PicLevelGold)
        Me.Controls.Add(Me.PicLevelEmerald)
        Me.Controls.Add(Me.PicLevelNone)
        Me.Controls.Add(Me.PicLevelSilver)
        Me.Controls.Add(Me.PicLevelRainbow)
        Me.Controls.Add(Me.PicLevelDiamond)
        Me.Controls.Add(Me.PicLevelBronze)
        Me.Controls.Add(Me.PicStatus)
        Me.Controls.Add(Me.NumericUpDown19)
        Me.Controls.Add(Me.NumericUpDown14)
        Me.Controls.Add(Me.NumericUpDown9)
        Me.Controls.Add(Me.NumericUpDown4)
        Me.Controls.Add(Me.NumericUpDown18)
        Me.Controls.Add(Me.NumericUpDown13)
        Me.Controls.Add(Me.NumericUpDown8)
        Me.Controls.Add(Me.NumericUpDown3)
        Me.Controls.Add(Me.NumericUpDown17)
        Me.Controls.Add(Me.NumericUpDown12)
        Me.Controls.Add(Me.NumericUpDown7)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.NumericUpDown16)
        Me.Controls.Add(Me.NumericUpDown11)
        Me.Controls.Add(Me.NumericUpDown6)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PicOpen)
        Me.Controls.Add(Me.PicUnchanged)
        Me.Controls.Add(Me.PicDecrease)
        Me.Controls.Add(Me.PicIncrease)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnSell20)
        Me.Controls.Add(Me.btnSell15)
        Me.Controls.Add(Me.btnSell10)
        Me.Controls.Add(Me.btnSell5)
        Me.Controls.Add(Me.btnSell19)
        Me.Controls.Add(Me.btnSell14)
        Me.Controls.Add(Me.btnSell9)
        Me.Controls.Add(Me.btnSell4)
        Me.Controls.Add(Me.btnSell18)
        Me.Controls.Add(Me.btnSell13)
        Me.Controls.Add(Me.btnSell8)
        Me.Controls.Add(Me.btnSell3)
        Me.Controls.Add(Me.btnSell17)
        Me.Controls.Add(Me.btnSell12)
        Me.Controls.Add(Me.btnSell7)
        Me.Controls.Add(Me.btnSell2)
        Me.Controls.Add(Me.btnSell16)
        Me.Controls.Add(Me.btnSell11)
        Me.Controls.Add(Me.btnSell6)
        Me.Controls.Add(Me.btnSell1)
        Me.Controls.Add(Me.btnBuy20)
        Me.Controls.Add(Me.btnBuy15)
        Me.Controls.Add(Me.btnBuy10)
        Me.Controls.Add(Me.btnBuy5)
        Me.Controls.Add(Me.btnBuy19)
        Me.Controls.Add(Me.btnBuy14)
        Me.Controls.Add(Me.btnBuy9)
        Me.Controls.Add(Me.btnBuy4)
        Me.Controls.Add(Me.btnBuy18)
        Me.Controls.Add(Me.btnBuy13)
        Me.Controls.Add(Me.btnBuy8)
        Me.Controls.Add(Me.btnBuy3)
        Me.Controls.Add(Me.btnBuy17)
        Me.Controls.Add(Me.btnBuy12)

    End Sub

End Class
