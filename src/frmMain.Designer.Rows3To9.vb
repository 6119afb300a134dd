Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.txtWeekMin3.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtWeekMin3.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMin3.Location = New System.Drawing.Point(297, 137)
        Me.txtWeekMin3.Name = "txtWeekMin3"
        Me.txtWeekMin3.ReadOnly = True
        Me.txtWeekMin3.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMin3.TabIndex = 22
        Me.txtWeekMin3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWeekMax3
        '
        Me.txtWeekMax3.BackColor = System.Drawing.Color.White
        Me.txtWeekMax3.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMax3.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtWeekMax3.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMax3.Location = New System.Drawing.Point(378, 137)
        Me.txtWeekMax3.Name = "txtWeekMax3"
        Me.txtWeekMax3.ReadOnly = True
        Me.txtWeekMax3.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMax3.TabIndex = 23
        Me.txtWeekMax3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQuota3
        '
        Me.txtQuota3.BackColor = System.Drawing.Color.White
        Me.txtQuota3.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtQuota3.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtQuota3.Location = New System.Drawing.Point(758, 138)
        Me.txtQuota3.Name = "txtQuota3"
        Me.txtQuota3.ReadOnly = True
        Me.txtQuota3.Size = New System.Drawing.Size(64, 20)
        Me.txtQuota3.TabIndex = 29
        Me.txtQuota3.Text = "0.00%"
        Me.txtQuota3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSellPrice3
        '
        Me.txtSellPrice3.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtSellPrice3.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtSellPrice3.Location = New System.Drawing.Point(217, 137)
        Me.txtSellPrice3.Name = "txtSellPrice3"
        Me.txtSellPrice3.ReadOnly = True
        Me.txtSellPrice3.Size = New System.Drawing.Size(75, 20)
        Me.txtSellPrice3.TabIndex = 21
        Me.txtSellPrice3.Text = "$"
        Me.txtSellPrice3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtHolding3
        '
        Me.txtHolding3.BackColor = System.Drawing.Color.White
        Me.txtHolding3.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtHolding3.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtHolding3.Location = New System.Drawing.Point(661, 138)
        Me.txtHolding3.Name = "txtHolding3"
        Me.txtHolding3.ReadOnly = True
        Me.txtHolding3.Size = New System.Drawing.Size(91, 20)
        Me.txtHolding3.TabIndex = 28
        Me.txtHolding3.Text = "0"
        '
        'btnBuy3
        '
        Me.btnBuy3.BackColor = System.Drawing.Color.GreenYellow
        Me.btnBuy3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuy3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBuy3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBuy3.Font = New System.Drawing.Font("MS Reference Sans Serif", 7.5!)
        Me.btnBuy3.Location = New System.Drawing.Point(576, 136)
        Me.btnBuy3.Name = "btnBuy3"
        Me.btnBuy3.Size = New System.Drawing.Size(40, 22)
        Me.btnBuy3.TabIndex = 26
        Me.btnBuy3.Text = "Buy"
        Me.btnBuy3.UseVisualStyleBackColor = False
        '
        'btnSell3
        '
        Me.btnSell3.BackColor = System.Drawing.Color.GreenYellow
        Me.btnSell3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSell3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnSell3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSell3.Font = New System.Drawing.Font("MS Reference Sans Serif", 7.5!)
        Me.btnSell3.Location = New System.Drawing.Point(615, 136)
        Me.btnSell3.Name = "btnSell3"
        Me.btnSell3.Size = New System.Drawing.Size(40, 22)
        Me.btnSell3.TabIndex = 27
        Me.btnSell3.Text = "Sell"
        Me.btnSell3.UseVisualStyleBackColor = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(457, 139)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(13, 13)
        Me.PictureBox3.TabIndex = 10
        Me.PictureBox3.TabStop = False
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown3.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown3.Location = New System.Drawing.Point(529, 136)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(41, 21)
        Me.NumericUpDown3.TabIndex = 25
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblCompany4
        '
        Me.lblCompany4.AutoSize = True
        Me.lblCompany4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCompany4.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.lblCompany4.Location = New System.Drawing.Point(34, 167)
        Me.lblCompany4.Name = "lblCompany4"
        Me.lblCompany4.Size = New System.Drawing.Size(73, 15)
        Me.lblCompany4.TabIndex = 6
        Me.lblCompany4.Text = "Company 4"
        Me.lblCompany4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtBuyPrice4
        '
        Me.txtBuyPrice4.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtBuyPrice4.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtBuyPrice4.Location = New System.Drawing.Point(141, 161)
        Me.txtBuyPrice4.Name = "txtBuyPrice4"
        Me.txtBuyPrice4.ReadOnly = True
        Me.txtBuyPrice4.Size = New System.Drawing.Size(75, 20)
        Me.txtBuyPrice4.TabIndex = 31
        Me.txtBuyPrice4.Text = "$"
        Me.txtBuyPrice4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtChange4
        '
        Me.txtChange4.BackColor = System.Drawing.Color.White
        Me.txtChange4.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtChange4.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtChange4.Location = New System.Drawing.Point(473, 160)
        Me.txtChange4.Name = "txtChange4"
        Me.txtChange4.ReadOnly = True
        Me.txtChange4.Size = New System.Drawing.Size(50, 20)
        Me.txtChange4.TabIndex = 36
        Me.txtChange4.Text = "0"
        Me.txtChange4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtWeekMin4
        '
        Me.txtWeekMin4.BackColor = System.Drawing.Color.White
        Me.txtWeekMin4.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMin4.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtWeekMin4.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMin4.Location = New System.Drawing.Point(297, 161)
        Me.txtWeekMin4.Name = "txtWeekMin4"
        Me.txtWeekMin4.ReadOnly = True
        Me.txtWeekMin4.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMin4.TabIndex = 34
        Me.txtWeekMin4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWeekMax4
        '
        Me.txtWeekMax4.BackColor = System.Drawing.Color.White
        Me.txtWeekMax4.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMax4.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtWeekMax4.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMax4.Location = New System.Drawing.Point(378, 161)
        Me.txtWeekMax4.Name = "txtWeekMax4"
        Me.txtWeekMax4.ReadOnly = True
        Me.txtWeekMax4.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMax4.TabIndex = 35
        Me.txtWeekMax4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQuota4
        '
        Me.txtQuota4.BackColor = System.Drawing.Color.White
        Me.txtQuota4.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtQuota4.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtQuota4.Location = New System.Drawing.Point(758, 162)
        Me.txtQuota4.Name = "txtQuota4"
        Me.txtQuota4.ReadOnly = True
        Me.txtQuota4.Size = New System.Drawing.Size(64, 20)
        Me.txtQuota4.TabIndex = 41
        Me.txtQuota4.Text = "0.00%"
        Me.txtQuota4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSellPrice4
        '
        Me.txtSellPrice4.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtSellPrice4.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtSellPrice4.Location = New System.Drawing.Point(217, 161)
        Me.txtSellPrice4.Name = "txtSellPrice4"
        Me.txtSellPrice4.ReadOnly = True
        Me.txtSellPrice4.Size = New System.Drawing.Size(75, 20)
        Me.txtSellPrice4.TabIndex = 33
        Me.txtSellPrice4.Text = "$"
        Me.txtSellPrice4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtHolding4
        '
        Me.txtHolding4.BackColor = System.Drawing.Color.White
        Me.txtHolding4.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtHolding4.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtHolding4.Location = New System.Drawing.Point(661, 162)
        Me.txtHolding4.Name = "txtHolding4"
        Me.txtHolding4.ReadOnly = True
        Me.txtHolding4.Size = New System.Drawing.Size(91, 20)
        Me.txtHolding4.TabIndex = 40
        Me.txtHolding4.Text = "0"
        '
        'btnBuy4
        '
        Me.btnBuy4.BackColor = System.Drawing.Color.GreenYellow
        Me.btnBuy4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuy4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBuy4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBuy4.Font = New System.Drawing.Font("MS Reference Sans Serif", 7.5!)
        Me.btnBuy4.Location = New System.Drawing.Point(576, 160)
        Me.btnBuy4.Name = "btnBuy4"
        Me.btnBuy4.Size = New System.Drawing.Size(40, 22)
        Me.btnBuy4.TabIndex = 38
        Me.btnBuy4.Text = "Buy"
        Me.btnBuy4.UseVisualStyleBackColor = False
        '
        'btnSell4
        '
        Me.btnSell4.BackColor = System.Drawing.Color.GreenYellow
        Me.btnSell4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSell4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnSell4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSell4.Font = New System.Drawing.Font("MS Reference Sans Serif", 7.5!)
        Me.btnSell4.Location = New System.Drawing.Point(615, 160)
        Me.btnSell4.Name = "btnSell4"
        Me.btnSell4.Size = New System.Drawing.Size(40, 22)
        Me.btnSell4.TabIndex = 39
        Me.btnSell4.Text = "Sell"
        Me.btnSell4.UseVisualStyleBackColor = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Location = New System.Drawing.Point(457, 163)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(13, 13)
        Me.PictureBox4.TabIndex = 10
        Me.PictureBox4.TabStop = False
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown4.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown4.Location = New System.Drawing.Point(529, 160)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(41, 21)
        Me.NumericUpDown4.TabIndex = 37
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblCompany5
        '
        Me.lblCompany5.AutoSize = True
        Me.lblCompany5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCompany5.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.lblCompany5.Location = New System.Drawing.Point(34, 190)
        Me.lblCompany5.Name = "lblCompany5"
        Me.lblCompany5.Size = New System.Drawing.Size(73, 15)
        Me.lblCompany5.TabIndex = 6
        Me.lblCompany5.Text = "Company 5"
        Me.lblCompany5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtBuyPrice5
        '
        Me.txtBuyPrice5.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtBuyPrice5.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtBuyPrice5.Location = New System.Drawing.Point(141, 185)
        Me.txtBuyPrice5.Name = "txtBuyPrice5"
        Me.txtBuyPrice5.ReadOnly = True
        Me.txtBuyPrice5.Size = New System.Drawing.Size(75, 20)
        Me.txtBuyPrice5.TabIndex = 42
        Me.txtBuyPrice5.Text = "$"
        Me.txtBuyPrice5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtChange5
        '
        Me.txtChange5.BackColor = System.Drawing.Color.White
        Me.txtChange5.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtChange5.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtChange5.Location = New System.Drawing.Point(473, 184)
        Me.txtChange5.Name = "txtChange5"
        Me.txtChange5.ReadOnly = True
        Me.txtChange5.Size = New System.Drawing.Size(50, 20)
        Me.txtChange5.TabIndex = 46
        Me.txtChange5.Text = "0"
        Me.txtChange5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtWeekMin5
        '
        Me.txtWeekMin5.BackColor = System.Drawing.Color.White
        Me.txtWeekMin5.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMin5.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtWeekMin5.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMin5.Location = New System.Drawing.Point(297, 185)
        Me.txtWeekMin5.Name = "txtWeekMin5"
        Me.txtWeekMin5.ReadOnly = True
        Me.txtWeekMin5.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMin5.TabIndex = 44
        Me.txtWeekMin5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWeekMax5
        '
        Me.txtWeekMax5.BackColor = System.Drawing.Color.White
        Me.txtWeekMax5.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMax5.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtWeekMax5.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMax5.Location = New System.Drawing.Point(378, 185)
        Me.txtWeekMax5.Name = "txtWeekMax5"
        Me.txtWeekMax5.ReadOnly = True
        Me.txtWeekMax5.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMax5.TabIndex = 45
        Me.txtWeekMax5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQuota5
        '
        Me.txtQuota5.BackColor = System.Drawing.Color.White
        Me.txtQuota5.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtQuota5.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtQuota5.Location = New System.Drawing.Point(758, 186)
        Me.txtQuota5.Name = "txtQuota5"
        Me.txtQuota5.ReadOnly = True
        Me.txtQuota5.Size = New System.Drawing.Size(64, 20)
        Me.txtQuota5.TabIndex = 51
        Me.txtQuota5.Text = "0.00%"
        Me.txtQuota5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSellPrice5
        '
        Me.txtSellPrice5.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtSellPrice5.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtSellPrice5.Location = New System.Drawing.Point(217, 185)
        Me.txtSellPrice5.Name = "txtSellPrice5"
        Me.txtSellPrice5.ReadOnly = True
        Me.txtSellPrice5.Size = New System.Drawing.Size(75, 20)
        Me.txtSellPrice5.TabIndex = 43
        Me.txtSellPrice5.Text = "$"
        Me.txtSellPrice5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtHolding5
        '
        Me.txtHolding5.BackColor = System.Drawing.Color.White
        Me.txtHolding5.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtHolding5.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtHolding5.Location = New System.Drawing.Point(661, 186)
        Me.txtHolding5.Name = "txtHolding5"
        Me.txtHolding5.ReadOnly = True
        Me.txtHolding5.Size = New System.Drawing.Size(91, 20)
        Me.txtHolding5.TabIndex = 50
        Me.txtHolding5.Text = "0"
        '
        'btnBuy5
        '
        Me.btnBuy5.BackColor = System.Drawing.Color.GreenYellow
        Me.btnBuy5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuy5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBuy5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBuy5.Font = New System.Drawing.Font("MS Reference Sans Serif", 7.5!)
        Me.btnBuy5.Location = New System.Drawing.Point(576, 184)
        Me.btnBuy5.Name = "btnBuy5"
        Me.btnBuy5.Size = New System.Drawing.Size(40, 22)
        Me.btnBuy5.TabIndex = 48
        Me.btnBuy5.Text = "Buy"
        Me.btnBuy5.UseVisualStyleBackColor = False
        '
        'btnSell5
        '
        Me.btnSell5.BackColor = System.Drawing.Color.GreenYellow
        Me.btnSell5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSell5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnSell5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSell5.Font = New System.Drawing.Font("MS Reference Sans Serif", 7.5!)
        Me.btnSell5.Location = New System.Drawing.Point(615, 184)
        Me.btnSell5.Name = "btnSell5"
        Me.btnSell5.Size = New System.Drawing.Size(40, 22)
        Me.btnSell5.TabIndex = 49
        Me.btnSell5.Text = "Sell"
        Me.btnSell5.UseVisualStyleBackColor = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = CType(resources.GetObject("PictureBox5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Location = New System.Drawing.Point(457, 187)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(13, 13)
        Me.PictureBox5.TabIndex = 10
        Me.PictureBox5.TabStop = False
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown5.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown5.Location = New System.Drawing.Point(529, 184)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(41, 21)
        Me.NumericUpDown5.TabIndex = 47
        Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatus.Font = New System.Drawing.Font("MS Reference Sans Serif", 7.5!)
        Me.lblStatus.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblStatus.Location = New System.Drawing.Point(602, 75)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(37, 13)
        Me.lblStatus.TabIndex = 8
        Me.lblStatus.Text = "Open"
        '
        'PicOpen
        '
        Me.PicOpen.BackgroundImage = CType(resources.GetObject("PicOpen.BackgroundImage"), System.Drawing.Image)
        Me.PicOpen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicOpen.Location = New System.Drawing.Point(1, 47)
        Me.PicOpen.Name = "PicOpen"
        Me.PicOpen.Size = New System.Drawing.Size(13, 13)
        Me.PicOpen.TabIndex = 10
        Me.PicOpen.TabStop = False
        Me.PicOpen.Visible = False
        '
        'PicStatus
        '
        Me.PicStatus.BackgroundImage = CType(resources.GetObject("PicStatus.BackgroundImage"), System.Drawing.Image)
        Me.PicStatus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicStatus.Location = New System.Drawing.Point(591, 75)
        Me.PicStatus.Name = "PicStatus"
        Me.PicStatus.Size = New System.Drawing.Size(13, 13)
        Me.PicStatus.TabIndex = 10
        Me.PicStatus.TabStop = False
        '
        'PicLevelBronze
        '
        Me.PicLevelBronze.BackgroundImage = CType(resources.GetObject("PicLevelBronze.BackgroundImage"), System.Drawing.Image)
        Me.PicLevelBronze.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicLevelBronze.Location = New System.Drawing.Point(19, 66)
        Me.PicLevelBronze.Name = "PicLevelBronze"
        Me.PicLevelBronze.Size = New System.Drawing.Size(13, 13)
        Me.PicLevelBronze.TabIndex = 10
        Me.PicLevelBronze.TabStop = False
        Me.PicLevelBronze.Visible = False
        '
        'PicLevelDiamond
        '
        Me.PicLevelDiamond.BackgroundImage = CType(resources.GetObject("PicLevelDiamond.BackgroundImage"), System.Drawing.Image)
        Me.PicLevelDiamond.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicLevelDiamond.Location = New System.Drawing.Point(95, 66)
        Me.PicLevelDiamond.Name = "PicLevelDiamond"
        Me.PicLevelDiamond.Size = New System.Drawing.Size(13, 13)
        Me.PicLevelDiamond.TabIndex = 10
        Me.PicLevelDiamond.TabStop = False
        Me.PicLevelDiamond.Visible = False
        '
        'PicLevelSilver
        '
        Me.PicLevelSilver.BackgroundImage = CType(resources.GetObject("PicLevelSilver.BackgroundImage"), System.Drawing.Image)
        Me.PicLevelSilver.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicLevelSilver.Location = New System.Drawing.Point(38, 66)
        Me.PicLevelSilver.Name = "PicLevelSilver"
        Me.PicLevelSilver.Size = New System.Drawing.Size(13, 13)
        Me.PicLevelSilver.TabIndex = 10
        Me.PicLevelSilver.TabStop = False
        Me.PicLevelSilver.Visible = False
        '
        'PicLevelNone
        '
        Me.PicLevelNone.BackgroundImage = CType(resources.GetObject("PicLevelNone.BackgroundImage"), System.Drawing.Image)
        Me.PicLevelNone.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicLevelNone.Location = New System.Drawing.Point(1, 66)
        Me.PicLevelNone.Name = "PicLevelNone"
        Me.PicLevelNone.Size = New System.Drawing.Size(13, 13)
        Me.PicLevelNone.TabIndex = 10
        Me.PicLevelNone.TabStop = False
        Me.PicLevelNone.Visible = False
        '
        'PicLevelEmerald
        '
        Me.PicLevelEmerald.BackgroundImage = CType(resources.GetObject("PicLevelEmerald.BackgroundImage"), System.Drawing.Image)
        Me.PicLevelEmerald.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicLevelEmerald.Location = New System.Drawing.Point(76, 66)
        Me.PicLevelEmerald.Name = "PicLevelEmerald"
        Me.PicLevelEmerald.Size = New System.Drawing.Size(13, 13)
        Me.PicLevelEmerald.TabIndex = 10
        Me.PicLevelEmerald.TabStop = False
        Me.PicLevelEmerald.Visible = False
        '
        'PicLevelGold
        '
        Me.PicLevelGold.BackgroundImage = CType(resources.GetObject("PicLevelGold.BackgroundImage"), System.Drawing.Image)
        Me.PicLevelGold.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicLevelGold.Location = New System.Drawing.Point(57, 66)
        Me.PicLevelGold.Name = "PicLevelGold"
        Me.PicLevelGold.Size = New System.Drawing.Size(13, 13)
        Me.PicLevelGold.TabIndex = 10
        Me.PicLevelGold.TabStop = False
        Me.PicLevelGold.Visible = False
        '
        'PicLevelRainbow
        '
        Me.PicLevelRainbow.BackgroundImage = CType(resources.GetObject("PicLevelRainbow.BackgroundImage"), System.Drawing.Image)
        Me.PicLevelRainbow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicLevelRainbow.Location = New System.Drawing.Point(114, 66)
        Me.PicLevelRainbow.Name = "PicLevelRainbow"
        Me.PicLevelRainbow.Size = New System.Drawing.Size(13, 13)
        Me.PicLevelRainbow.TabIndex = 10
        Me.PicLevelRainbow.TabStop = False
        Me.PicLevelRainbow.Visible = False
        '
        'lblCompany6
        '
        Me.lblCompany6.AutoSize = True
        Me.lblCompany6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCompany6.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.lblCompany6.Location = New System.Drawing.Point(34, 213)
        Me.lblCompany6.Name = "lblCompany6"
        Me.lblCompany6.Size = New System.Drawing.Size(73, 15)
        Me.lblCompany6.TabIndex = 6
        Me.lblCompany6.Text = "Company 6"
        Me.lblCompany6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCompany7
        '
        Me.lblCompany7.AutoSize = True
        Me.lblCompany7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCompany7.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.lblCompany7.Location = New System.Drawing.Point(34, 234)
        Me.lblCompany7.Name = "lblCompany7"
        Me.lblCompany7.Size = New System.Drawing.Size(73, 15)
        Me.lblCompany7.TabIndex = 6
        Me.lblCompany7.Text = "Company 7"
        Me.lblCompany7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCompany8
        '
        Me.lblCompany8.AutoSize = True
        Me.lblCompany8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCompany8.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.lblCompany8.Location = New System.Drawing.Point(34, 258)
        Me.lblCompany8.Name = "lblCompany8"
        Me.lblCompany8.Size = New System.Drawing.Size(73, 15)
        Me.lblCompany8.TabIndex = 6
        Me.lblCompany8.Text = "Company 8"
        Me.lblCompany8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtBuyPrice6
        '
        Me.txtBuyPrice6.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtBuyPrice6.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtBuyPrice6.Location = New System.Drawing.Point(141, 210)
        Me.txtBuyPrice6.Name = "txtBuyPrice6"
        Me.txtBuyPrice6.ReadOnly = True
        Me.txtBuyPrice6.Size = New System.Drawing.Size(75, 20)
        Me.txtBuyPrice6.TabIndex = 52
        Me.txtBuyPrice6.Text = "$"
        Me.txtBuyPrice6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCompany9
        '
        Me.lblCompany9.AutoSize = True
        Me.lblCompany9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCompany9.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.lblCompany9.Location = New System.Drawing.Point(34, 282)
        Me.lblCompany9.Name = "lblCompany9"
        Me.lblCompany9.Size = New System.Drawing.Size(73, 15)
        Me.lblCompany9.TabIndex = 6
        Me.lblCompany9.Text = "Company 9"
        Me.lblCompany9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCompany10
        '
        Me.lblCompany10.AutoSize = True
        Me.lblCompany10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCompany10.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.lblCompany10.Location = New System.Drawing.Point(34, 307)
        Me.lblCompany10.Name = "lblCompany10"
        Me.lblCompany10.Size = New System.Drawing.Size(80, 15)
        Me.lblCompany10.TabIndex = 6
        Me.lblCompany10.Text = "Company 10"
        Me.lblCompany10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtBuyPrice7
        '
        Me.txtBuyPrice7.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtBuyPrice7.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtBuyPrice7.Location = New System.Drawing.Point(141, 233)
        Me.txtBuyPrice7.Name = "txtBuyPrice7"
        Me.txtBuyPrice7.ReadOnly = True
        Me.txtBuyPrice7.Size = New System.Drawing.Size(75, 20)
        Me.txtBuyPrice7.TabIndex = 62
        Me.txtBuyPrice7.Text = "$"
        Me.txtBuyPrice7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBuyPrice8
        '
        Me.txtBuyPrice8.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtBuyPrice8.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtBuyPrice8.Location = New System.Drawing.Point(141, 257)
        Me.txtBuyPrice8.Name = "txtBuyPrice8"
        Me.txtBuyPrice8.ReadOnly = True
        Me.txtBuyPrice8.Size = New System.Drawing.Size(75, 20)
        Me.txtBuyPrice8.TabIndex = 72
        Me.txtBuyPrice8.Text = "$"
        Me.txtBuyPrice8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBuyPrice9
        '
        Me.txtBuyPrice9.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtBuyPrice9.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtBuyPrice9.Location = New System.Drawing.Point(141, 281)
        Me.txtBuyPrice9.Name = "txtBuyPrice9"
        Me.txtBuyPrice9.ReadOnly = True
        Me.txtBuyPrice9.Size = New System.Drawing.Size(75, 20)
        Me.txtBuyPrice9.TabIndex = 82
        Me.txtBuyPrice9.Text = "$"
        Me.txtBuyPrice9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBuyPrice10
        '
        Me.txtBuyPrice10.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtBuyPrice10.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtBuyPrice10.Location = New System.Drawing.Point(141, 306)
        Me.txtBuyPrice10.Name = "txtBuyPrice10"
        Me.txtBuyPrice10.ReadOnly = True
        Me.txtBuyPrice10.Size = New System.Drawing.Size(75, 20)
        Me.txtBuyPrice10.TabIndex = 92
        Me.txtBuyPrice10.Text = "$"
        Me.txtBuyPrice10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtHolding6
        '
        Me.txtHolding6.BackColor = System.Drawing.Color.White
        Me.txtHolding6.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtHolding6.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtHolding6.Location = New System.Drawing.Point(661, 210)
        Me.txtHolding6.Name = "txtHolding6"
        Me.txtHolding6.ReadOnly = True
        Me.txtHolding6.Size = New System.Drawing.Size(91, 20)
        Me.txtHolding6.TabIndex = 60
        Me.txtHolding6.Text = "0"
        '
        'txtChange6
        '
        Me.txtChange6.BackColor = System.Drawing.Color.White
        Me.txtChange6.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtChange6.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtChange6.Location = New System.Drawing.Point(473, 208)
        Me.txtChange6.Name = "txtChange6"
        Me.txtChange6.ReadOnly = True
        Me.txtChange6.Size = New System.Drawing.Size(50, 20)
        Me.txtChange6.TabIndex = 56
        Me.txtChange6.Text = "0"
        Me.txtChange6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtChange7
        '
        Me.txtChange7.BackColor = System.Drawing.Color.White
        Me.txtChange7.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtChange7.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtChange7.Location = New System.Drawing.Point(473, 232)
        Me.txtChange7.Name = "txtChange7"
        Me.txtChange7.ReadOnly = True
        Me.txtChange7.Size = New System.Drawing.Size(50, 20)
        Me.txtChange7.TabIndex = 66
        Me.txtChange7.Text = "0"
        Me.txtChange7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtChange8
        '
        Me.txtChange8.BackColor = System.Drawing.Color.White
        Me.txtChange8.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtChange8.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtChange8.Location = New System.Drawing.Point(473, 256)
        Me.txtChange8.Name = "txtChange8"
        Me.txtChange8.ReadOnly = True
        Me.txtChange8.Size = New System.Drawing.Size(50, 20)
        Me.txtChange8.TabIndex = 76
        Me.txtChange8.Text = "0"
        Me.txtChange8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtChange9
        '
        Me.txtChange9.BackColor = System.Drawing.Color.White
        Me.txtChange9.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtChange9.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtChange9.Location = New System.Drawing.Point(473, 280)
        Me.txtChange9.Name = "txtChange9"
        Me.txtChange9.ReadOnly = True
        Me.txtChange9.Size = New System.Drawing.Size(50, 20)
        Me.txtChange9.TabIndex = 86
        Me.txtChange9.Text = "0"
        Me.txtChange9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtChange10
        '
        Me.txtChange10.BackColor = System.Drawing.Color.White
        Me.txtChange10.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtChange10.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtChange10.Location = New System.Drawing.Point(473, 305)
        Me.txtChange10.Name = "txtChange10"
        Me.txtChange10.ReadOnly = True
        Me.txtChange10.Size = New System.Drawing.Size(50, 20)
        Me.txtChange10.TabIndex = 96
        Me.txtChange10.Text = "0"
        Me.txtChange10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtQuota6
        '
        Me.txtQuota6.BackColor = System.Drawing.Color.White
        Me.txtQuota6.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtQuota6.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtQuota6.Location = New System.Drawing.Point(758, 210)
        Me.txtQuota6.Name = "txtQuota6"
        Me.txtQuota6.ReadOnly = True
        Me.txtQuota6.Size = New System.Drawing.Size(64, 20)
        Me.txtQuota6.TabIndex = 61
        Me.txtQuota6.Text = "0.00%"
        Me.txtQuota6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWeekMin6
        '
        Me.txtWeekMin6.BackColor = System.Drawing.Color.White
        Me.txtWeekMin6.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMin6.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtWeekMin6.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMin6.Location = New System.Drawing.Point(297, 210)
        Me.txtWeekMin6.Name = "txtWeekMin6"
        Me.txtWeekMin6.ReadOnly = True
        Me.txtWeekMin6.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMin6.TabIndex = 54
        Me.txtWeekMin6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWeekMin7
        '
        Me.txtWeekMin7.BackColor = System.Drawing.Color.White
        Me.txtWeekMin7.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMin7.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtWeekMin7.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMin7.Location = New System.Drawing.Point(297, 233)
        Me.txtWeekMin7.Name = "txtWeekMin7"
        Me.txtWeekMin7.ReadOnly = True
        Me.txtWeekMin7.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMin7.TabIndex = 64
        Me.txtWeekMin7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWeekMin8
        '
        Me.txtWeekMin8.BackColor = System.Drawing.Color.White
        Me.txtWeekMin8.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMin8.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtWeekMin8.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMin8.Location = New System.Drawing.Point(297, 257)
        Me.txtWeekMin8.Name = "txtWeekMin8"
        Me.txtWeekMin8.ReadOnly = True
        Me.txtWeekMin8.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMin8.TabIndex = 74
        Me.txtWeekMin8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWeekMin9
        '
        Me.txtWeekMin9.BackColor = System.Drawing.Color.White
        Me.txtWeekMin9.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMin9.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtWeekMin9.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMin9.Location = New System.Drawing.Point(297, 281)
        Me.txtWeekMin9.Name = "txtWeekMin9"
        Me.txtWeekMin9.ReadOnly = True
        Me.txtWeekMin9.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMin9.TabIndex = 84
        Me.txtWeekMin9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWeekMin10
        '
        Me.txtWeekMin10.BackColor = System.Drawing.Color.White
        Me.txtWeekMin10.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMin10.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtWeekMin10.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMin10.Location = New System.Drawing.Point(297, 306)
        Me.txtWeekMin10.Name = "txtWeekMin10"
        Me.txtWeekMin10.ReadOnly = True
        Me.txtWeekMin10.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMin10.TabIndex = 94
        Me.txtWeekMin10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWeekMax6
        '
        Me.txtWeekMax6.BackColor = System.Drawing.Color.White
        Me.txtWeekMax6.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMax6.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtWeekMax6.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMax6.Location = New System.Drawing.Point(378, 209)
        Me.txtWeekMax6.Name = "txtWeekMax6"
        Me.txtWeekMax6.ReadOnly = True
        Me.txtWeekMax6.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMax6.TabIndex = 55
        Me.txtWeekMax6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWeekMax7
        '
        Me.txtWeekMax7.BackColor = System.Drawing.Color.White
        Me.txtWeekMax7.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMax7.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtWeekMax7.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMax7.Location = New System.Drawing.Point(378, 233)
        Me.txtWeekMax7.Name = "txtWeekMax7"
        Me.txtWeekMax7.ReadOnly = True
        Me.txtWeekMax7.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMax7.TabIndex = 65
        Me.txtWeekMax7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWeekMax8
        '
        Me.txtWeekMax8.BackColor = System.Drawing.Color.White
        Me.txtWeekMax8.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMax8.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtWeekMax8.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMax8.Location = New System.Drawing.Point(378, 257)
        Me.txtWeekMax8.Name = "txtWeekMax8"
        Me.txtWeekMax8.ReadOnly = True
        Me.txtWeekMax8.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMax8.TabIndex = 75
        Me.txtWeekMax8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWeekMax9
        '
        Me.txtWeekMax9.BackColor = System.Drawing.Color.White
        Me.txtWeekMax9.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMax9.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtWeekMax9.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMax9.Location = New System.Drawing.Point(378, 281)
        Me.txtWeekMax9.Name = "txtWeekMax9"
        Me.txtWeekMax9.ReadOnly = True
        Me.txtWeekMax9.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMax9.TabIndex = 85
        Me.txtWeekMax9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWeekMax10
        '
        Me.txtWeekMax10.BackColor = System.Drawing.Color.White
        Me.txtWeekMax10.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtWeekMax10.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtWeekMax10.ForeColor = System.Drawing.Color.DimGray
        Me.txtWeekMax10.Location = New System.Drawing.Point(378, 306)
        Me.txtWeekMax10.Name = "txtWeekMax10"
        Me.txtWeekMax10.ReadOnly = True
        Me.txtWeekMax10.Size = New System.Drawing.Size(75, 20)
        Me.txtWeekMax10.TabIndex = 95
        Me.txtWeekMax10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQuota7
        '
        Me.txtQuota7.BackColor = System.Drawing.Color.White
        Me.txtQuota7.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtQuota7.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtQuota7.Location = New System.Drawing.Point(758, 234)
        Me.txtQuota7.Name = "txtQuota7"
        Me.txtQuota7.ReadOnly = True
        Me.txtQuota7.Size = New System.Drawing.Size(64, 20)
        Me.txtQuota7.TabIndex = 71
        Me.txtQuota7.Text = "0.00%"
        Me.txtQuota7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQuota8
        '
        Me.txtQuota8.BackColor = System.Drawing.Color.White
        Me.txtQuota8.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtQuota8.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtQuota8.Location = New System.Drawing.Point(758, 258)
        Me.txtQuota8.Name = "txtQuota8"
        Me.txtQuota8.ReadOnly = True
        Me.txtQuota8.Size = New System.Drawing.Size(64, 20)
        Me.txtQuota8.TabIndex = 81
        Me.txtQuota8.Text = "0.00%"
        Me.txtQuota8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQuota9
        '
        Me.txtQuota9.BackColor = System.Drawing.Color.White
        Me.txtQuota9.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtQuota9.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtQuota9.Location = New System.Drawing.Point(758, 282)
        Me.txtQuota9.Name = "txtQuota9"
        Me.txtQuota9.ReadOnly = True
        Me.txtQuota9.Size = New System.Drawing.Size(64, 20)
        Me.txtQuota9.TabIndex = 91
        Me.txtQuota9.Text = "0.00%"
        Me.txtQuota9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQuota10
        '
        Me.txtQuota10.BackColor = System.Drawing.Color.White
        Me.txtQuota10.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtQuota10.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtQuota10.Location = New System.Drawing.Point(758, 307)
        Me.txtQuota10.Name = "txtQuota10"
        Me.txtQuota10.ReadOnly = True
        Me.txtQuota10.Size = New System.Drawing.Size(64, 20)
        Me.txtQuota10.TabIndex = 101
        Me.txtQuota10.Text = "0.00%"
        Me.txtQuota10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSellPrice7
        '
        Me.txtSellPrice7.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtSellPrice7.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtSellPrice7.Location = New System.Drawing.Point(217, 233)
        Me.txtSellPrice7.Name = "txtSellPrice7"
        Me.txtSellPrice7.ReadOnly = True
        Me.txtSellPrice7.Size = New System.Drawing.Size(75, 20)
        Me.txtSellPrice7.TabIndex = 63
        Me.txtSellPrice7.Text = "$"
        Me.txtSellPrice7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSellPrice8
        '
        Me.txtSellPrice8.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtSellPrice8.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtSellPrice8.Location = New System.Drawing.Point(217, 257)
        Me.txtSellPrice8.Name = "txtSellPrice8"
        Me.txtSellPrice8.ReadOnly = True
        Me.txtSellPrice8.Size = New System.Drawing.Size(75, 20)
        Me.txtSellPrice8.TabIndex = 73
        Me.txtSellPrice8.Text = "$"
        Me.txtSellPrice8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSellPrice9
        '
        Me.txtSellPrice9.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtSellPrice9.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtSellPrice9.Location = New System.Drawing.Point(217, 281)
        Me.txtSellPrice9.Name = "txtSellPrice9"
        Me.txtSellPrice9.ReadOnly = True
        Me.txtSellPrice9.Size = New System.Drawing.Size(75, 20)
        Me.txtSellPrice9.TabIndex = 83
        Me.txtSellPrice9.Text = "$"
        Me.txtSellPrice9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSellPrice10
        '
        Me.txtSellPrice10.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtSellPrice10.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtSellPrice10.Location = New System.Drawing.Point(217, 306)
        Me.txtSellPrice10.Name = "txtSellPrice10"
        Me.txtSellPrice10.ReadOnly = True
        Me.txtSellPrice10.Size = New System.Drawing.Size(75, 20)
        Me.txtSellPrice10.TabIndex = 93
        Me.txtSellPrice10.Text = "$"
        Me.txtSellPrice10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtHolding7
        '
        Me.txtHolding7.BackColor = System.Drawing.Color.White
        Me.txtHolding7.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtHolding7.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtHolding7.Location = New System.Drawing.Point(661, 234)
        Me.txtHolding7.Name = "txtHolding7"
        Me.txtHolding7.ReadOnly = True
        Me.txtHolding7.Size = New System.Drawing.Size(91, 20)
        Me.txtHolding7.TabIndex = 70
        Me.txtHolding7.Text = "0"
        '
        'txtHolding8
        '
        Me.txtHolding8.BackColor = System.Drawing.Color.White
        Me.txtHolding8.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtHolding8.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtHolding8.Location = New System.Drawing.Point(661, 258)
        Me.txtHolding8.Name = "txtHolding8"
        Me.txtHolding8.ReadOnly = True
        Me.txtHolding8.Size = New System.Drawing.Size(91, 20)
        Me.txtHolding8.TabIndex = 80
        Me.txtHolding8.Text = "0"
        '
        'txtHolding9
        '
        Me.txtHolding9.BackColor = System.Drawing.Color.White
        Me.txtHolding9.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtHolding9.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtHolding9.Location = New System.Drawing.Point(661, 282)
        Me.txtHolding9.Name = "txtHolding9"
        Me.txtHolding9.ReadOnly = True
        Me.txtHolding9.Size = New System.Drawing.Size(91, 20)
        Me.txtHolding9.TabIndex = 90
        Me.txtHolding9.Text = "0"
        '
        'txtHolding10
        '
        Me.txtHolding10.BackColor = System.Drawing.Color.White
        Me.txtHolding10.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtHolding10.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtHolding10.Location = New System.Drawing.Point(661, 307)
        Me.txtHolding10.Name = "txtHolding10"
        Me.txtHolding10.ReadOnly = True
        Me.txtHolding10.Size = New System.Drawing.Size(91, 20)
        Me.txtHolding10.TabIndex = 100
        Me.txtHolding10.Text = "0"
        '
        'txtSellPrice6
        '
        Me.txtSellPrice6.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtSellPrice6.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!)
        Me.txtSellPrice6.Location = New System.Drawing.Point(217, 210)
        Me.txtSellPrice6.Name = "txtSellPrice6"
        Me.txtSellPrice6.ReadOnly = True
        Me.txtSellPrice6.Size = New System.Drawing.Size(75, 20)
        Me.txtSellPrice6.TabIndex = 53
        Me.txtSellPrice6.Text = "$"
        Me.txtSellPrice6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnBuy6
        '
        Me.btnBuy6.BackColor = System.Drawing.Color.GreenYellow
        Me.btnBuy6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuy6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBuy6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBuy6.Font = New System.Drawing.Font("MS Reference Sans Serif", 7.5!)
        Me.btnBuy6.Location = New System.Drawing.Point(576, 208)
        Me.btnBuy6.Name = "btnBuy6"
        Me.btnBuy6.Size = New System.Drawing.Size(40, 22)
        Me.btnBuy6.TabIndex = 58
        Me.btnBuy6.Text = "Buy"
        Me.btnBuy6.UseVisualStyleBackColor = False
        '
        'btnBuy7
        '
        Me.btnBuy7.BackColor = System.Drawing.Color.GreenYellow
        Me.btnBuy7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuy7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBuy7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBuy7.Font = New System.Drawing.Font("MS Reference Sans Serif", 7.5!)
        Me.btnBuy7.Location = New System.Drawing.Point(576, 232)
        Me.btnBuy7.Name = "btnBuy7"
        Me.btnBuy7.Size = New System.Drawing.Size(40, 22)
        Me.btnBuy7.TabIndex = 68
        Me.btnBuy7.Text = "Buy"
        Me.btnBuy7.UseVisualStyleBackColor = False
        '
        'btnBuy8
        '
        Me.btnBuy8.BackColor = System.Drawing.Color.GreenYellow
        Me.btnBuy8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuy8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBuy8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBuy8.Font = New System.Drawing.Font("MS Reference Sans Serif", 7.5!)
        Me.btnBuy8.Location = New System.Drawing.Point(576, 256)
        Me.btnBuy8.Name = "btnBuy8"
        Me.btnBuy8.Size = New System.Drawing.Size(40, 22)
        Me.btnBuy8.TabIndex = 78
        Me.btnBuy8.Text = "Buy"
        Me.btnBuy8.UseVisualStyleBackColor = False
        '
        'btnBuy9
        '
        Me.btnBuy9.BackColor = System.Drawing.Color.GreenYellow
        Me.btnBuy9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuy9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBuy9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBuy9.Font = New System.Drawing.Font("MS Reference Sans Serif", 7.5!)
        Me.btnBuy9.Location = New System.Drawing.Point(576, 280)
        Me.btnBuy9.Name = "btnBuy9"
        Me.btnBuy9.Size = New System.Drawing.Size(40, 22)

    End Sub

End Class
