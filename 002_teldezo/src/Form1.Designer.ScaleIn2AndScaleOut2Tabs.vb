Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart25()

        閃電清倉ApplyButton.Text = "APPLY"
        閃電清倉ApplyButton.UseVisualStyleBackColor = True
        閃電清倉LoadButton.Location = New System.Drawing.Point(624, 14)
        閃電清倉LoadButton.Name = "閃電清倉LoadButton"
        閃電清倉LoadButton.Size = New System.Drawing.Size(50, 23)
        閃電清倉LoadButton.TabIndex = 387
        閃電清倉LoadButton.Text = "LOAD"
        閃電清倉LoadButton.UseVisualStyleBackColor = True
        閃電清倉SaveButton.Location = New System.Drawing.Point(537, 14)
        閃電清倉SaveButton.Name = "閃電清倉SaveButton"
        閃電清倉SaveButton.Size = New System.Drawing.Size(69, 23)
        閃電清倉SaveButton.TabIndex = 386
        閃電清倉SaveButton.Text = "SAVE AS"
        閃電清倉SaveButton.UseVisualStyleBackColor = True
        Me.TabPage17.Controls.Add(Me.Panel19)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(1447, 255)
        Me.TabPage17.TabIndex = 22
        Me.TabPage17.Text = "加碼策略2"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'Panel19
        '
        Me.Panel19.AutoScroll = True
        Me.Panel19.AutoScrollMinSize = New System.Drawing.Size(1424, 400)
        Me.Panel19.Controls.Add(Me.Label462)
        Me.Panel19.Controls.Add(Me.Label458)
        Me.Panel19.Controls.Add(Me.Label224)
        Me.Panel19.Controls.Add(Me.Label225)
        Me.Panel19.Controls.Add(Me.Label226)
        Me.Panel19.Controls.Add(Me.Label227)
        Me.Panel19.Controls.Add(Me.Label228)
        Me.Panel19.Controls.Add(Me.GroupBox33)
        Me.Panel19.Controls.Add(Me.加碼策略2C值TextBox)
        Me.Panel19.Controls.Add(Me.加碼策略2B值TextBox)
        Me.Panel19.Controls.Add(Me.加碼策略2A值TextBox)
        Me.Panel19.Controls.Add(Me.Label416)
        Me.Panel19.Controls.Add(Me.加碼策略2振幅NumericUpDown)
        Me.Panel19.Controls.Add(Me.Label417)
        Me.Panel19.Controls.Add(Me.加碼策略2總開關CheckBox)
        Me.Panel19.Controls.Add(Me.加碼策略2ApplyButton)
        Me.Panel19.Controls.Add(Me.加碼策略2LoadButton)
        Me.Panel19.Controls.Add(Me.加碼策略2SaveButton)
        Me.Panel19.Controls.Add(Me.Label422)
        Me.Panel19.Controls.Add(Me.加碼策略2刪單秒數NumericUpDown)
        Me.Panel19.Controls.Add(Me.加碼策略2刪單CheckBox)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel19.Location = New System.Drawing.Point(3, 3)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(1441, 249)
        Me.Panel19.TabIndex = 4
        '
        'Label462
        '
        Me.Label462.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label462.Location = New System.Drawing.Point(1, 98)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(1200, 2)
        Me.Label462.TabIndex = 483
        '
        'Label458
        '
        Me.Label458.BackColor = System.Drawing.Color.Orange
        Me.Label458.Location = New System.Drawing.Point(1, 60)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(1200, 4)
        Me.Label458.TabIndex = 482
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Location = New System.Drawing.Point(1112, 75)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(105, 12)
        Me.Label224.TabIndex = 481
        Me.Label224.Text = "雙擊A、B格子重置"
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Location = New System.Drawing.Point(908, 76)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(183, 12)
        Me.Label225.TabIndex = 480
        Me.Label225.Text = "% ; C=(B-A)/B (時間價值上漲幅度)"
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Location = New System.Drawing.Point(670, 75)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(156, 12)
        Me.Label226.TabIndex = 479
        Me.Label226.Text = "即時時間價值上漲幅度(C值):"
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Location = New System.Drawing.Point(389, 75)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(108, 12)
        Me.Label227.TabIndex = 478
        Me.Label227.Text = "即時時間價值(B值):"
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Location = New System.Drawing.Point(62, 75)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(144, 12)
        Me.Label228.TabIndex = 477
        Me.Label228.Text = "當盤時間價值最低值(A值):"
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.加碼策略2立即啟動CheckBox)
        Me.GroupBox33.Controls.Add(Me.GroupBox34)
        Me.GroupBox33.Controls.Add(Me.GroupBox35)
        Me.GroupBox33.Controls.Add(Me.Label401)
        Me.GroupBox33.Controls.Add(Me.Label402)
        Me.GroupBox33.Controls.Add(Me.加碼策略2價位ComboBox)
        Me.GroupBox33.Controls.Add(Me.加碼策略2點數均高點NumericUpDown)
        Me.GroupBox33.Controls.Add(Me.Label403)
        Me.GroupBox33.Controls.Add(Me.加碼策略2點數均高CheckBox)
        Me.GroupBox33.Controls.Add(Me.Label404)
        Me.GroupBox33.Controls.Add(Me.Label405)
        Me.GroupBox33.Controls.Add(Me.GroupBox36)
        Me.GroupBox33.Controls.Add(Me.加碼策略2保證金不足CheckBox)
        Me.GroupBox33.Controls.Add(Me.Label407)
        Me.GroupBox33.Controls.Add(Me.Label408)
        Me.GroupBox33.Controls.Add(Me.加碼策略2口數NumericUpDown)
        Me.GroupBox33.Controls.Add(Me.Label409)
        Me.GroupBox33.Controls.Add(Me.Label410)
        Me.GroupBox33.Controls.Add(Me.加碼策略2秒數NumericUpDown)
        Me.GroupBox33.Location = New System.Drawing.Point(39, 140)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(1215, 230)
        Me.GroupBox33.TabIndex = 476
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "類雙賣建倉"
        '
        '加碼策略2立即啟動CheckBox
        '
        Me.加碼策略2立即啟動CheckBox.AutoSize = True
        Me.加碼策略2立即啟動CheckBox.Enabled = False
        Me.加碼策略2立即啟動CheckBox.Location = New System.Drawing.Point(44, 27)
        Me.加碼策略2立即啟動CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.加碼策略2立即啟動CheckBox.Name = "加碼策略2立即啟動CheckBox"
        Me.加碼策略2立即啟動CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.加碼策略2立即啟動CheckBox.TabIndex = 476
        Me.加碼策略2立即啟動CheckBox.Text = "立即啟動"
        Me.加碼策略2立即啟動CheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.加碼策略2下限檔位RadioButton)
        Me.GroupBox34.Controls.Add(Me.加碼策略2下限檔位ComboBox)
        Me.GroupBox34.Controls.Add(Me.Label397)
        Me.GroupBox34.Controls.Add(Me.加碼策略2下限點數RadioButton)
        Me.GroupBox34.Controls.Add(Me.加碼策略2下限點數NumericUpDown)
        Me.GroupBox34.Location = New System.Drawing.Point(233, 35)
        Me.GroupBox34.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox34.Size = New System.Drawing.Size(150, 71)
        Me.GroupBox34.TabIndex = 459
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "下單範圍1"
        '
        '加碼策略2下限檔位RadioButton
        '
        Me.加碼策略2下限檔位RadioButton.AutoSize = True
        Me.加碼策略2下限檔位RadioButton.Checked = True
        Me.加碼策略2下限檔位RadioButton.Location = New System.Drawing.Point(11, 50)
        Me.加碼策略2下限檔位RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.加碼策略2下限檔位RadioButton.Name = "加碼策略2下限檔位RadioButton"
        Me.加碼策略2下限檔位RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.加碼策略2下限檔位RadioButton.TabIndex = 407
        Me.加碼策略2下限檔位RadioButton.TabStop = True
        Me.加碼策略2下限檔位RadioButton.UseVisualStyleBackColor = True
        '
        '加碼策略2下限檔位ComboBox
        '
        Me.加碼策略2下限檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略2下限檔位ComboBox.FormattingEnabled = True
        Me.加碼策略2下限檔位ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.加碼策略2下限檔位ComboBox.Location = New System.Drawing.Point(29, 46)
        Me.加碼策略2下限檔位ComboBox.Name = "加碼策略2下限檔位ComboBox"
        Me.加碼策略2下限檔位ComboBox.Size = New System.Drawing.Size(116, 20)
        Me.加碼策略2下限檔位ComboBox.TabIndex = 406
        '
        'Label397
        '
        Me.Label397.AutoSize = True
        Me.Label397.Location = New System.Drawing.Point(127, 23)
        Me.Label397.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(17, 12)
        Me.Label397.TabIndex = 405
        Me.Label397.Text = "點"
        '
        '加碼策略2下限點數RadioButton
        '
        Me.加碼策略2下限點數RadioButton.AutoSize = True
        Me.加碼策略2下限點數RadioButton.Location = New System.Drawing.Point(11, 23)
        Me.加碼策略2下限點數RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.加碼策略2下限點數RadioButton.Name = "加碼策略2下限點數RadioButton"
        Me.加碼策略2下限點數RadioButton.Size = New System.Drawing.Size(29, 16)
        Me.加碼策略2下限點數RadioButton.TabIndex = 404
        Me.加碼策略2下限點數RadioButton.Text = ">"
        Me.加碼策略2下限點數RadioButton.UseVisualStyleBackColor = True
        '
        '加碼策略2下限點數NumericUpDown
        '
        Me.加碼策略2下限點數NumericUpDown.DecimalPlaces = 2
        Me.加碼策略2下限點數NumericUpDown.Location = New System.Drawing.Point(46, 19)
        Me.加碼策略2下限點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.加碼策略2下限點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.加碼策略2下限點數NumericUpDown.Name = "加碼策略2下限點數NumericUpDown"
        Me.加碼策略2下限點數NumericUpDown.Size = New System.Drawing.Size(72, 22)
        Me.加碼策略2下限點數NumericUpDown.TabIndex = 403
        Me.加碼策略2下限點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略2下限點數NumericUpDown.ThousandsSeparator = True
        Me.加碼策略2下限點數NumericUpDown.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.Label398)
        Me.GroupBox35.Controls.Add(Me.Label399)
        Me.GroupBox35.Controls.Add(Me.加碼策略2保證金不足趴NumericUpDown)
        Me.GroupBox35.Controls.Add(Me.Label400)
        Me.GroupBox35.Controls.Add(Me.加碼策略2保證金不足趴RadioButton)
        Me.GroupBox35.Controls.Add(Me.加碼策略2保證金不足錢RadioButton)
        Me.GroupBox35.Controls.Add(Me.加碼策略2保證金不足錢NumericUpDown)
        Me.GroupBox35.Location = New System.Drawing.Point(112, 109)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(180, 80)
        Me.GroupBox35.TabIndex = 475
        Me.GroupBox35.TabStop = False
        '
        'Label398
        '
        Me.Label398.AutoSize = True
        Me.Label398.Location = New System.Drawing.Point(30, 51)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(53, 12)
        Me.Label398.TabIndex = 396
        Me.Label398.Text = "權益總值"
        '
        'Label399
        '
        Me.Label399.AutoSize = True
        Me.Label399.Location = New System.Drawing.Point(162, 51)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(14, 12)
        Me.Label399.TabIndex = 397
        Me.Label399.Text = "%"
        '
        '加碼策略2保證金不足趴NumericUpDown
        '
        Me.加碼策略2保證金不足趴NumericUpDown.Location = New System.Drawing.Point(92, 45)
        Me.加碼策略2保證金不足趴NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.加碼策略2保證金不足趴NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.加碼策略2保證金不足趴NumericUpDown.Name = "加碼策略2保證金不足趴NumericUpDown"
        Me.加碼策略2保證金不足趴NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.加碼策略2保證金不足趴NumericUpDown.TabIndex = 396
        Me.加碼策略2保證金不足趴NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略2保證金不足趴NumericUpDown.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label400
        '
        Me.Label400.AutoSize = True
        Me.Label400.Location = New System.Drawing.Point(161, 23)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(17, 12)
        Me.Label400.TabIndex = 203
        Me.Label400.Text = "元"
        '
        '加碼策略2保證金不足趴RadioButton
        '
        Me.加碼策略2保證金不足趴RadioButton.AutoSize = True
        Me.加碼策略2保證金不足趴RadioButton.Checked = True
        Me.加碼策略2保證金不足趴RadioButton.Location = New System.Drawing.Point(7, 50)
        Me.加碼策略2保證金不足趴RadioButton.Name = "加碼策略2保證金不足趴RadioButton"
        Me.加碼策略2保證金不足趴RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.加碼策略2保證金不足趴RadioButton.TabIndex = 202
        Me.加碼策略2保證金不足趴RadioButton.TabStop = True
        Me.加碼策略2保證金不足趴RadioButton.UseVisualStyleBackColor = True
        '
        '加碼策略2保證金不足錢RadioButton
        '
        Me.加碼策略2保證金不足錢RadioButton.AutoSize = True
        Me.加碼策略2保證金不足錢RadioButton.Location = New System.Drawing.Point(7, 21)
        Me.加碼策略2保證金不足錢RadioButton.Name = "加碼策略2保證金不足錢RadioButton"
        Me.加碼策略2保證金不足錢RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.加碼策略2保證金不足錢RadioButton.TabIndex = 201
        Me.加碼策略2保證金不足錢RadioButton.UseVisualStyleBackColor = True
        '
        '加碼策略2保證金不足錢NumericUpDown
        '
        Me.加碼策略2保證金不足錢NumericUpDown.Location = New System.Drawing.Point(25, 17)
        Me.加碼策略2保證金不足錢NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.加碼策略2保證金不足錢NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.加碼策略2保證金不足錢NumericUpDown.Name = "加碼策略2保證金不足錢NumericUpDown"
        Me.加碼策略2保證金不足錢NumericUpDown.Size = New System.Drawing.Size(131, 22)
        Me.加碼策略2保證金不足錢NumericUpDown.TabIndex = 200
        Me.加碼策略2保證金不足錢NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略2保證金不足錢NumericUpDown.ThousandsSeparator = True
        Me.加碼策略2保證金不足錢NumericUpDown.Value = New Decimal(New Integer() {300000, 0, 0, 0})
        '
        'Label401
        '
        Me.Label401.AutoSize = True
        Me.Label401.Location = New System.Drawing.Point(43, 64)
        Me.Label401.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(17, 12)
        Me.Label401.TabIndex = 456
        Me.Label401.Text = "以"
        '
        'Label402
        '
        Me.Label402.AutoSize = True
        Me.Label402.Location = New System.Drawing.Point(277, 203)
        Me.Label402.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(101, 12)
        Me.Label402.TabIndex = 472
        Me.Label402.Text = "點時，結束作業。"
        '
        '加碼策略2價位ComboBox
        '
        Me.加碼策略2價位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略2價位ComboBox.FormattingEnabled = True
        Me.加碼策略2價位ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.加碼策略2價位ComboBox.Location = New System.Drawing.Point(66, 60)
        Me.加碼策略2價位ComboBox.Name = "加碼策略2價位ComboBox"
        Me.加碼策略2價位ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.加碼策略2價位ComboBox.TabIndex = 457
        '
        '加碼策略2點數均高點NumericUpDown
        '
        Me.加碼策略2點數均高點NumericUpDown.DecimalPlaces = 2
        Me.加碼策略2點數均高點NumericUpDown.Location = New System.Drawing.Point(159, 198)
        Me.加碼策略2點數均高點NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.加碼策略2點數均高點NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.加碼策略2點數均高點NumericUpDown.Name = "加碼策略2點數均高點NumericUpDown"
        Me.加碼策略2點數均高點NumericUpDown.Size = New System.Drawing.Size(110, 22)
        Me.加碼策略2點數均高點NumericUpDown.TabIndex = 471
        Me.加碼策略2點數均高點NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略2點數均高點NumericUpDown.ThousandsSeparator = True
        Me.加碼策略2點數均高點NumericUpDown.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'Label403
        '
        Me.Label403.AutoSize = True
        Me.Label403.Location = New System.Drawing.Point(169, 64)
        Me.Label403.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(53, 12)
        Me.Label403.TabIndex = 458
        Me.Label403.Text = "價位，在"
        '
        '加碼策略2點數均高CheckBox
        '
        Me.加碼策略2點數均高CheckBox.AutoSize = True
        Me.加碼策略2點數均高CheckBox.Location = New System.Drawing.Point(21, 202)
        Me.加碼策略2點數均高CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.加碼策略2點數均高CheckBox.Name = "加碼策略2點數均高CheckBox"
        Me.加碼策略2點數均高CheckBox.Size = New System.Drawing.Size(145, 16)
        Me.加碼策略2點數均高CheckBox.TabIndex = 470
        Me.加碼策略2點數均高CheckBox.Text = "當Call/Put總點數均高於"
        Me.加碼策略2點數均高CheckBox.UseVisualStyleBackColor = True
        '
        'Label404
        '
        Me.Label404.AutoSize = True
        Me.Label404.Location = New System.Drawing.Point(393, 62)
        Me.Label404.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(17, 12)
        Me.Label404.TabIndex = 460
        Me.Label404.Text = "至"
        '
        'Label405
        '
        Me.Label405.AutoSize = True
        Me.Label405.Location = New System.Drawing.Point(297, 131)
        Me.Label405.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(89, 12)
        Me.Label405.TabIndex = 469
        Me.Label405.Text = "時，結束作業。"
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.加碼策略2上限檔位RadioButton)
        Me.GroupBox36.Controls.Add(Me.加碼策略2上限檔位ComboBox)
        Me.GroupBox36.Controls.Add(Me.Label406)
        Me.GroupBox36.Controls.Add(Me.加碼策略2上限點數RadioButton)
        Me.GroupBox36.Controls.Add(Me.加碼策略2上限點數NumericUpDown)
        Me.GroupBox36.Location = New System.Drawing.Point(414, 37)
        Me.GroupBox36.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox36.Size = New System.Drawing.Size(150, 71)
        Me.GroupBox36.TabIndex = 461
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "下單範圍2"
        '
        '加碼策略2上限檔位RadioButton
        '
        Me.加碼策略2上限檔位RadioButton.AutoSize = True
        Me.加碼策略2上限檔位RadioButton.Checked = True
        Me.加碼策略2上限檔位RadioButton.Location = New System.Drawing.Point(9, 48)
        Me.加碼策略2上限檔位RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.加碼策略2上限檔位RadioButton.Name = "加碼策略2上限檔位RadioButton"
        Me.加碼策略2上限檔位RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.加碼策略2上限檔位RadioButton.TabIndex = 412
        Me.加碼策略2上限檔位RadioButton.TabStop = True
        Me.加碼策略2上限檔位RadioButton.UseVisualStyleBackColor = True
        '
        '加碼策略2上限檔位ComboBox
        '
        Me.加碼策略2上限檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略2上限檔位ComboBox.FormattingEnabled = True
        Me.加碼策略2上限檔位ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.加碼策略2上限檔位ComboBox.Location = New System.Drawing.Point(27, 43)
        Me.加碼策略2上限檔位ComboBox.Name = "加碼策略2上限檔位ComboBox"
        Me.加碼策略2上限檔位ComboBox.Size = New System.Drawing.Size(116, 20)
        Me.加碼策略2上限檔位ComboBox.TabIndex = 411
        '
        'Label406
        '
        Me.Label406.AutoSize = True
        Me.Label406.Location = New System.Drawing.Point(124, 21)
        Me.Label406.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(17, 12)
        Me.Label406.TabIndex = 410
        Me.Label406.Text = "點"
        '
        '加碼策略2上限點數RadioButton
        '
        Me.加碼策略2上限點數RadioButton.AutoSize = True
        Me.加碼策略2上限點數RadioButton.Location = New System.Drawing.Point(9, 21)
        Me.加碼策略2上限點數RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.加碼策略2上限點數RadioButton.Name = "加碼策略2上限點數RadioButton"
        Me.加碼策略2上限點數RadioButton.Size = New System.Drawing.Size(29, 16)
        Me.加碼策略2上限點數RadioButton.TabIndex = 409
        Me.加碼策略2上限點數RadioButton.Text = "<"
        Me.加碼策略2上限點數RadioButton.UseVisualStyleBackColor = True
        '
        '加碼策略2上限點數NumericUpDown
        '
        Me.加碼策略2上限點數NumericUpDown.DecimalPlaces = 2
        Me.加碼策略2上限點數NumericUpDown.Location = New System.Drawing.Point(41, 17)
        Me.加碼策略2上限點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.加碼策略2上限點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.加碼策略2上限點數NumericUpDown.Name = "加碼策略2上限點數NumericUpDown"
        Me.加碼策略2上限點數NumericUpDown.Size = New System.Drawing.Size(72, 22)
        Me.加碼策略2上限點數NumericUpDown.TabIndex = 408
        Me.加碼策略2上限點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略2上限點數NumericUpDown.ThousandsSeparator = True
        Me.加碼策略2上限點數NumericUpDown.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        '加碼策略2保證金不足CheckBox
        '
        Me.加碼策略2保證金不足CheckBox.AutoSize = True
        Me.加碼策略2保證金不足CheckBox.Checked = True
        Me.加碼策略2保證金不足CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.加碼策略2保證金不足CheckBox.Enabled = False
        Me.加碼策略2保證金不足CheckBox.Location = New System.Drawing.Point(21, 130)
        Me.加碼策略2保證金不足CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.加碼策略2保證金不足CheckBox.Name = "加碼策略2保證金不足CheckBox"
        Me.加碼策略2保證金不足CheckBox.Size = New System.Drawing.Size(96, 16)
        Me.加碼策略2保證金不足CheckBox.TabIndex = 468
        Me.加碼策略2保證金不足CheckBox.Text = "當保證金不足"
        Me.加碼策略2保證金不足CheckBox.UseVisualStyleBackColor = True
        '
        'Label407
        '
        Me.Label407.AutoSize = True
        Me.Label407.Location = New System.Drawing.Point(572, 62)
        Me.Label407.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(245, 12)
        Me.Label407.TabIndex = 462
        Me.Label407.Text = "間部位最少的檔位，ROD掛單建倉，每次最多"
        '
        'Label408
        '
        Me.Label408.AutoSize = True
        Me.Label408.Location = New System.Drawing.Point(583, 85)
        Me.Label408.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(416, 12)
        Me.Label408.TabIndex = 467
        Me.Label408.Text = "建倉下單時，依買權/賣權點數較低者下單，以確保點數的平衡且均勻的增加。"
        '
        '加碼策略2口數NumericUpDown
        '
        Me.加碼策略2口數NumericUpDown.Location = New System.Drawing.Point(814, 57)
        Me.加碼策略2口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.加碼策略2口數NumericUpDown.Name = "加碼策略2口數NumericUpDown"
        Me.加碼策略2口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.加碼策略2口數NumericUpDown.TabIndex = 463
        Me.加碼策略2口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略2口數NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label409
        '
        Me.Label409.AutoSize = True
        Me.Label409.Location = New System.Drawing.Point(1036, 62)
        Me.Label409.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(29, 12)
        Me.Label409.TabIndex = 466
        Me.Label409.Text = "秒鐘"
        '
        'Label410
        '
        Me.Label410.AutoSize = True
        Me.Label410.Location = New System.Drawing.Point(886, 62)
        Me.Label410.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(77, 12)
        Me.Label410.TabIndex = 464
        Me.Label410.Text = "口，下單間距"
        '
        '加碼策略2秒數NumericUpDown
        '
        Me.加碼策略2秒數NumericUpDown.Location = New System.Drawing.Point(964, 56)
        Me.加碼策略2秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.加碼策略2秒數NumericUpDown.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.加碼策略2秒數NumericUpDown.Name = "加碼策略2秒數NumericUpDown"
        Me.加碼策略2秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.加碼策略2秒數NumericUpDown.TabIndex = 465
        Me.加碼策略2秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略2秒數NumericUpDown.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        '加碼策略2C值TextBox
        '
        Me.加碼策略2C值TextBox.Location = New System.Drawing.Point(832, 70)
        Me.加碼策略2C值TextBox.Name = "加碼策略2C值TextBox"
        Me.加碼策略2C值TextBox.ReadOnly = True
        Me.加碼策略2C值TextBox.Size = New System.Drawing.Size(70, 22)
        Me.加碼策略2C值TextBox.TabIndex = 416
        '
        '加碼策略2B值TextBox
        '
        Me.加碼策略2B值TextBox.Location = New System.Drawing.Point(504, 70)
        Me.加碼策略2B值TextBox.Name = "加碼策略2B值TextBox"
        Me.加碼策略2B值TextBox.ReadOnly = True
        Me.加碼策略2B值TextBox.Size = New System.Drawing.Size(70, 22)
        Me.加碼策略2B值TextBox.TabIndex = 414
        '
        '加碼策略2A值TextBox
        '
        Me.加碼策略2A值TextBox.Location = New System.Drawing.Point(210, 70)
        Me.加碼策略2A值TextBox.Name = "加碼策略2A值TextBox"
        Me.加碼策略2A值TextBox.ReadOnly = True
        Me.加碼策略2A值TextBox.Size = New System.Drawing.Size(70, 22)
        Me.加碼策略2A值TextBox.TabIndex = 413
        '
        'Label416
        '
        Me.Label416.AutoSize = True
        Me.Label416.Location = New System.Drawing.Point(352, 113)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(125, 12)
        Me.Label416.TabIndex = 410
        Me.Label416.Text = "% 時，啟動下表格策略"
        '
        '加碼策略2振幅NumericUpDown
        '
        Me.加碼策略2振幅NumericUpDown.DecimalPlaces = 2
        Me.加碼策略2振幅NumericUpDown.Location = New System.Drawing.Point(277, 108)
        Me.加碼策略2振幅NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.加碼策略2振幅NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.加碼策略2振幅NumericUpDown.Name = "加碼策略2振幅NumericUpDown"
        Me.加碼策略2振幅NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.加碼策略2振幅NumericUpDown.TabIndex = 409
        Me.加碼策略2振幅NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略2振幅NumericUpDown.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label417
        '
        Me.Label417.AutoSize = True
        Me.Label417.Location = New System.Drawing.Point(62, 113)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(213, 12)
        Me.Label417.TabIndex = 408
        Me.Label417.Text = "觸發門檻：當時間價值上漲幅度(C值) > "
        '
        '加碼策略2總開關CheckBox
        '
        Me.加碼策略2總開關CheckBox.AutoSize = True
        Me.加碼策略2總開關CheckBox.Location = New System.Drawing.Point(22, 21)
        Me.加碼策略2總開關CheckBox.Name = "加碼策略2總開關CheckBox"
        Me.加碼策略2總開關CheckBox.Size = New System.Drawing.Size(125, 16)
        Me.加碼策略2總開關CheckBox.TabIndex = 401
        Me.加碼策略2總開關CheckBox.Text = "總開關 (加碼策略2)"
        Me.加碼策略2總開關CheckBox.UseVisualStyleBackColor = True
        '
        '加碼策略2ApplyButton
        '
        Me.加碼策略2ApplyButton.Location = New System.Drawing.Point(694, 14)
        Me.加碼策略2ApplyButton.Name = "加碼策略2ApplyButton"
        Me.加碼策略2ApplyButton.Size = New System.Drawing.Size(50, 23)
        Me.加碼策略2ApplyButton.TabIndex = 400
        Me.加碼策略2ApplyButton.Text = "APPLY"
        Me.加碼策略2ApplyButton.UseVisualStyleBackColor = True
        '
        '加碼策略2LoadButton
        '
        Me.加碼策略2LoadButton.Location = New System.Drawing.Point(624, 14)
        Me.加碼策略2LoadButton.Name = "加碼策略2LoadButton"
        Me.加碼策略2LoadButton.Size = New System.Drawing.Size(50, 23)
        Me.加碼策略2LoadButton.TabIndex = 399
        Me.加碼策略2LoadButton.Text = "LOAD"
        Me.加碼策略2LoadButton.UseVisualStyleBackColor = True
        '
        '加碼策略2SaveButton
        '
        Me.加碼策略2SaveButton.Location = New System.Drawing.Point(537, 14)
        Me.加碼策略2SaveButton.Name = "加碼策略2SaveButton"
        Me.加碼策略2SaveButton.Size = New System.Drawing.Size(69, 23)
        Me.加碼策略2SaveButton.TabIndex = 398
        Me.加碼策略2SaveButton.Text = "SAVE AS"
        Me.加碼策略2SaveButton.UseVisualStyleBackColor = True
        '
        'Label422
        '
        Me.Label422.AutoSize = True
        Me.Label422.Location = New System.Drawing.Point(1080, 20)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(92, 12)
        Me.Label422.TabIndex = 117
        Me.Label422.Text = "秒 未成交則取消"
        Me.Label422.Visible = False
        '
        '加碼策略2刪單秒數NumericUpDown
        '
        Me.加碼策略2刪單秒數NumericUpDown.Location = New System.Drawing.Point(1010, 14)
        Me.加碼策略2刪單秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.加碼策略2刪單秒數NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.加碼策略2刪單秒數NumericUpDown.Name = "加碼策略2刪單秒數NumericUpDown"
        Me.加碼策略2刪單秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.加碼策略2刪單秒數NumericUpDown.TabIndex = 116
        Me.加碼策略2刪單秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略2刪單秒數NumericUpDown.Value = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.加碼策略2刪單秒數NumericUpDown.Visible = False
        '
        '加碼策略2刪單CheckBox
        '
        Me.加碼策略2刪單CheckBox.AutoSize = True
        Me.加碼策略2刪單CheckBox.Checked = True
        Me.加碼策略2刪單CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.加碼策略2刪單CheckBox.Enabled = False
        Me.加碼策略2刪單CheckBox.Location = New System.Drawing.Point(769, 18)
        Me.加碼策略2刪單CheckBox.Name = "加碼策略2刪單CheckBox"
        Me.加碼策略2刪單CheckBox.Size = New System.Drawing.Size(240, 16)
        Me.加碼策略2刪單CheckBox.TabIndex = 115
        Me.加碼策略2刪單CheckBox.Text = "啟用追回，本策略刪單時間：每筆委託後"
        Me.加碼策略2刪單CheckBox.UseVisualStyleBackColor = True
        Me.加碼策略2刪單CheckBox.Visible = False
        '
        'TabPage25
        '
        Me.TabPage25.Controls.Add(Me.Panel20)
        Me.TabPage25.Location = New System.Drawing.Point(4, 22)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage25.Size = New System.Drawing.Size(1447, 255)
        Me.TabPage25.TabIndex = 23
        Me.TabPage25.Text = "減碼策略2"
        Me.TabPage25.UseVisualStyleBackColor = True
        '
        'Panel20
        '
        Me.Panel20.AutoScroll = True
        Me.Panel20.AutoScrollMinSize = New System.Drawing.Size(1424, 300)
        Me.Panel20.Controls.Add(Me.Label463)
        Me.Panel20.Controls.Add(Me.Label459)
        Me.Panel20.Controls.Add(Me.Label411)
        Me.Panel20.Controls.Add(Me.Label412)
        Me.Panel20.Controls.Add(Me.Label413)
        Me.Panel20.Controls.Add(Me.Label414)
        Me.Panel20.Controls.Add(Me.Label415)
        Me.Panel20.Controls.Add(Me.GroupBox37)
        Me.Panel20.Controls.Add(Me.減碼策略2C值TextBox)
        Me.Panel20.Controls.Add(Me.減碼策略2B值TextBox)
        Me.Panel20.Controls.Add(Me.減碼策略2A值TextBox)
        Me.Panel20.Controls.Add(Me.Label435)
        Me.Panel20.Controls.Add(Me.減碼策略2振幅NumericUpDown)
        Me.Panel20.Controls.Add(Me.Label436)
        Me.Panel20.Controls.Add(Me.減碼策略2總開關CheckBox)
        Me.Panel20.Controls.Add(Me.減碼策略2ApplyButton)
        Me.Panel20.Controls.Add(Me.減碼策略2LoadButton)
        Me.Panel20.Controls.Add(Me.減碼策略2SaveButton)
        Me.Panel20.Controls.Add(Me.Label441)
        Me.Panel20.Controls.Add(Me.減碼策略2刪單秒數NumericUpDown)
        Me.Panel20.Controls.Add(Me.減碼策略2刪單CheckBox)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel20.Location = New System.Drawing.Point(3, 3)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(1441, 249)
        Me.Panel20.TabIndex = 4
        '
        'Label463
        '
        Me.Label463.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label463.Location = New System.Drawing.Point(1, 98)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(1200, 2)
        Me.Label463.TabIndex = 488
        '
        'Label459
        '
        Me.Label459.BackColor = System.Drawing.Color.Orange
        Me.Label459.Location = New System.Drawing.Point(1, 60)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(1200, 4)
        Me.Label459.TabIndex = 487
        '
        'Label411
        '
        Me.Label411.AutoSize = True
        Me.Label411.Location = New System.Drawing.Point(1112, 75)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(105, 12)
        Me.Label411.TabIndex = 486
        Me.Label411.Text = "雙擊A、B格子重置"
        '
        'Label412
        '
        Me.Label412.AutoSize = True
        Me.Label412.Location = New System.Drawing.Point(908, 76)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(183, 12)
        Me.Label412.TabIndex = 485
        Me.Label412.Text = "% ; C=(B-A)/B (時間價值上漲幅度)"
        '
        'Label413
        '
        Me.Label413.AutoSize = True
        Me.Label413.Location = New System.Drawing.Point(670, 75)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(156, 12)
        Me.Label413.TabIndex = 484
        Me.Label413.Text = "即時時間價值上漲幅度(C值):"
        '
        'Label414
        '
        Me.Label414.AutoSize = True
        Me.Label414.Location = New System.Drawing.Point(389, 75)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(108, 12)
        Me.Label414.TabIndex = 483
        Me.Label414.Text = "即時時間價值(B值):"
        '
        'Label415
        '
        Me.Label415.AutoSize = True
        Me.Label415.Location = New System.Drawing.Point(62, 75)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(144, 12)
        Me.Label415.TabIndex = 482
        Me.Label415.Text = "當盤時間價值最低值(A值):"
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.Label423)
        Me.GroupBox37.Controls.Add(Me.減碼策略2不處理點NumericUpDown)
        Me.GroupBox37.Controls.Add(Me.減碼策略2不處理CheckBox)
        Me.GroupBox37.Controls.Add(Me.Label424)
        Me.GroupBox37.Controls.Add(Me.減碼策略2點數均低點NumericUpDown)
        Me.GroupBox37.Controls.Add(Me.減碼策略2點數均低CheckBox)
        Me.GroupBox37.Controls.Add(Me.Label425)
        Me.GroupBox37.Controls.Add(Me.減碼策略2秒數NumericUpDown)
        Me.GroupBox37.Controls.Add(Me.Label426)
        Me.GroupBox37.Controls.Add(Me.減碼策略2口數NumericUpDown)
        Me.GroupBox37.Controls.Add(Me.Label427)
        Me.GroupBox37.Controls.Add(Me.Label428)
        Me.GroupBox37.Controls.Add(Me.減碼策略2價位ComboBox)
        Me.GroupBox37.Controls.Add(Me.Label429)
        Me.GroupBox37.Controls.Add(Me.減碼策略2立即啟動CheckBox)
        Me.GroupBox37.Location = New System.Drawing.Point(51, 140)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(1180, 150)
        Me.GroupBox37.TabIndex = 419
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "類穩步清倉"
        '
        'Label423
        '
        Me.Label423.AutoSize = True
        Me.Label423.Location = New System.Drawing.Point(192, 83)
        Me.Label423.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(113, 12)
        Me.Label423.TabIndex = 454
        Me.Label423.Text = "點以下的持倉部位。"
        '
        '減碼策略2不處理點NumericUpDown
        '
        Me.減碼策略2不處理點NumericUpDown.DecimalPlaces = 2
        Me.減碼策略2不處理點NumericUpDown.Location = New System.Drawing.Point(108, 78)
        Me.減碼策略2不處理點NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.減碼策略2不處理點NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.減碼策略2不處理點NumericUpDown.Name = "減碼策略2不處理點NumericUpDown"
        Me.減碼策略2不處理點NumericUpDown.Size = New System.Drawing.Size(78, 22)
        Me.減碼策略2不處理點NumericUpDown.TabIndex = 453
        Me.減碼策略2不處理點NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略2不處理點NumericUpDown.ThousandsSeparator = True
        Me.減碼策略2不處理點NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '減碼策略2不處理CheckBox
        '
        Me.減碼策略2不處理CheckBox.AutoSize = True
        Me.減碼策略2不處理CheckBox.Location = New System.Drawing.Point(48, 82)
        Me.減碼策略2不處理CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.減碼策略2不處理CheckBox.Name = "減碼策略2不處理CheckBox"
        Me.減碼策略2不處理CheckBox.Size = New System.Drawing.Size(60, 16)
        Me.減碼策略2不處理CheckBox.TabIndex = 452
        Me.減碼策略2不處理CheckBox.Text = "不處理"
        Me.減碼策略2不處理CheckBox.UseVisualStyleBackColor = True
        '
        'Label424
        '
        Me.Label424.AutoSize = True
        Me.Label424.Location = New System.Drawing.Point(304, 115)
        Me.Label424.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(101, 12)
        Me.Label424.TabIndex = 451
        Me.Label424.Text = "點時，暫緩作業。"
        '
        '減碼策略2點數均低點NumericUpDown
        '
        Me.減碼策略2點數均低點NumericUpDown.DecimalPlaces = 2
        Me.減碼策略2點數均低點NumericUpDown.Location = New System.Drawing.Point(186, 110)
        Me.減碼策略2點數均低點NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.減碼策略2點數均低點NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.減碼策略2點數均低點NumericUpDown.Name = "減碼策略2點數均低點NumericUpDown"
        Me.減碼策略2點數均低點NumericUpDown.Size = New System.Drawing.Size(110, 22)
        Me.減碼策略2點數均低點NumericUpDown.TabIndex = 450
        Me.減碼策略2點數均低點NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略2點數均低點NumericUpDown.ThousandsSeparator = True
        Me.減碼策略2點數均低點NumericUpDown.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        '減碼策略2點數均低CheckBox
        '
        Me.減碼策略2點數均低CheckBox.AutoSize = True
        Me.減碼策略2點數均低CheckBox.Location = New System.Drawing.Point(48, 114)
        Me.減碼策略2點數均低CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.減碼策略2點數均低CheckBox.Name = "減碼策略2點數均低CheckBox"
        Me.減碼策略2點數均低CheckBox.Size = New System.Drawing.Size(145, 16)
        Me.減碼策略2點數均低CheckBox.TabIndex = 449
        Me.減碼策略2點數均低CheckBox.Text = "當Call/Put總點數均低於"
        Me.減碼策略2點數均低CheckBox.UseVisualStyleBackColor = True
        '
        'Label425
        '
        Me.Label425.AutoSize = True
        Me.Label425.Location = New System.Drawing.Point(954, 49)
        Me.Label425.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(29, 12)
        Me.Label425.TabIndex = 448
        Me.Label425.Text = "秒鐘"
        '
        '減碼策略2秒數NumericUpDown
        '
        Me.減碼策略2秒數NumericUpDown.Location = New System.Drawing.Point(882, 43)
        Me.減碼策略2秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.減碼策略2秒數NumericUpDown.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.減碼策略2秒數NumericUpDown.Name = "減碼策略2秒數NumericUpDown"
        Me.減碼策略2秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.減碼策略2秒數NumericUpDown.TabIndex = 447
        Me.減碼策略2秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略2秒數NumericUpDown.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        'Label426
        '
        Me.Label426.AutoSize = True
        Me.Label426.Location = New System.Drawing.Point(804, 49)
        Me.Label426.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(77, 12)
        Me.Label426.TabIndex = 446
        Me.Label426.Text = "口，下單間距"
        '
        '減碼策略2口數NumericUpDown
        '
        Me.減碼策略2口數NumericUpDown.Location = New System.Drawing.Point(736, 44)
        Me.減碼策略2口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.減碼策略2口數NumericUpDown.Name = "減碼策略2口數NumericUpDown"
        Me.減碼策略2口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.減碼策略2口數NumericUpDown.TabIndex = 445
        Me.減碼策略2口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略2口數NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label427
        '
        Me.Label427.AutoSize = True
        Me.Label427.Location = New System.Drawing.Point(417, 49)
        Me.Label427.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(317, 12)
        Me.Label427.TabIndex = 444
        Me.Label427.Text = "下單時，由點數賣側下手，以確保點數不失衡。每次最多下" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label428
        '
        Me.Label428.AutoSize = True
        Me.Label428.Location = New System.Drawing.Point(196, 51)
        Me.Label428.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(221, 12)
        Me.Label428.TabIndex = 443
        Me.Label428.Text = "價位，由價內向外，ROD掛單平倉庫存。"
        '
        '減碼策略2價位ComboBox
        '
        Me.減碼策略2價位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略2價位ComboBox.FormattingEnabled = True
        Me.減碼策略2價位ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.減碼策略2價位ComboBox.Location = New System.Drawing.Point(93, 47)
        Me.減碼策略2價位ComboBox.Name = "減碼策略2價位ComboBox"
        Me.減碼策略2價位ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.減碼策略2價位ComboBox.TabIndex = 442
        '
        'Label429
        '
        Me.Label429.AutoSize = True
        Me.Label429.Location = New System.Drawing.Point(70, 51)
        Me.Label429.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(17, 12)
        Me.Label429.TabIndex = 441
        Me.Label429.Text = "以"
        '
        '減碼策略2立即啟動CheckBox
        '
        Me.減碼策略2立即啟動CheckBox.AutoSize = True
        Me.減碼策略2立即啟動CheckBox.Enabled = False
        Me.減碼策略2立即啟動CheckBox.Location = New System.Drawing.Point(48, 24)
        Me.減碼策略2立即啟動CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.減碼策略2立即啟動CheckBox.Name = "減碼策略2立即啟動CheckBox"
        Me.減碼策略2立即啟動CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.減碼策略2立即啟動CheckBox.TabIndex = 440
        Me.減碼策略2立即啟動CheckBox.Text = "立即啟動"
        Me.減碼策略2立即啟動CheckBox.UseVisualStyleBackColor = True
        '
        '減碼策略2C值TextBox
        '
        Me.減碼策略2C值TextBox.Location = New System.Drawing.Point(832, 70)
        Me.減碼策略2C值TextBox.Name = "減碼策略2C值TextBox"
        Me.減碼策略2C值TextBox.ReadOnly = True
        Me.減碼策略2C值TextBox.Size = New System.Drawing.Size(70, 22)
        Me.減碼策略2C值TextBox.TabIndex = 416
        '
        '減碼策略2B值TextBox
        '
        Me.減碼策略2B值TextBox.Location = New System.Drawing.Point(504, 70)
        Me.減碼策略2B值TextBox.Name = "減碼策略2B值TextBox"
        Me.減碼策略2B值TextBox.ReadOnly = True
        Me.減碼策略2B值TextBox.Size = New System.Drawing.Size(70, 22)
        Me.減碼策略2B值TextBox.TabIndex = 414
        '
        '減碼策略2A值TextBox
        '
        Me.減碼策略2A值TextBox.Location = New System.Drawing.Point(210, 70)
        Me.減碼策略2A值TextBox.Name = "減碼策略2A值TextBox"
        Me.減碼策略2A值TextBox.ReadOnly = True
        Me.減碼策略2A值TextBox.Size = New System.Drawing.Size(70, 22)
        Me.減碼策略2A值TextBox.TabIndex = 413
        '
        'Label435
        '
        Me.Label435.AutoSize = True
        Me.Label435.Location = New System.Drawing.Point(352, 113)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(125, 12)
        Me.Label435.TabIndex = 410
        Me.Label435.Text = "% 時，啟動下表格策略"
        '
        '減碼策略2振幅NumericUpDown
        '
        Me.減碼策略2振幅NumericUpDown.DecimalPlaces = 2
        Me.減碼策略2振幅NumericUpDown.Location = New System.Drawing.Point(277, 108)
        Me.減碼策略2振幅NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.減碼策略2振幅NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.減碼策略2振幅NumericUpDown.Name = "減碼策略2振幅NumericUpDown"
        Me.減碼策略2振幅NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.減碼策略2振幅NumericUpDown.TabIndex = 409
        Me.減碼策略2振幅NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略2振幅NumericUpDown.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label436
        '
        Me.Label436.AutoSize = True
        Me.Label436.Location = New System.Drawing.Point(62, 113)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(213, 12)
        Me.Label436.TabIndex = 408
        Me.Label436.Text = "觸發門檻：當時間價值上漲幅度(C值) < "
        '
        '減碼策略2總開關CheckBox
        '
        Me.減碼策略2總開關CheckBox.AutoSize = True
        Me.減碼策略2總開關CheckBox.Location = New System.Drawing.Point(22, 21)
        Me.減碼策略2總開關CheckBox.Name = "減碼策略2總開關CheckBox"
        Me.減碼策略2總開關CheckBox.Size = New System.Drawing.Size(125, 16)
        Me.減碼策略2總開關CheckBox.TabIndex = 401
        Me.減碼策略2總開關CheckBox.Text = "總開關 (減碼策略2)"
        Me.減碼策略2總開關CheckBox.UseVisualStyleBackColor = True
        '
        '減碼策略2ApplyButton
        '
        Me.減碼策略2ApplyButton.Location = New System.Drawing.Point(694, 14)
        Me.減碼策略2ApplyButton.Name = "減碼策略2ApplyButton"
        Me.減碼策略2ApplyButton.Size = New System.Drawing.Size(50, 23)
        Me.減碼策略2ApplyButton.TabIndex = 400
        Me.減碼策略2ApplyButton.Text = "APPLY"
        Me.減碼策略2ApplyButton.UseVisualStyleBackColor = True
        '
        '減碼策略2LoadButton
        '
        Me.減碼策略2LoadButton.Location = New System.Drawing.Point(624, 14)
        Me.減碼策略2LoadButton.Name = "減碼策略2LoadButton"
        Me.減碼策略2LoadButton.Size = New System.Drawing.Size(50, 23)
        Me.減碼策略2LoadButton.TabIndex = 399
        Me.減碼策略2LoadButton.Text = "LOAD"
        Me.減碼策略2LoadButton.UseVisualStyleBackColor = True
        '
        '減碼策略2SaveButton
        '
        Me.減碼策略2SaveButton.Location = New System.Drawing.Point(537, 14)
        Me.減碼策略2SaveButton.Name = "減碼策略2SaveButton"
        Me.減碼策略2SaveButton.Size = New System.Drawing.Size(69, 23)
        Me.減碼策略2SaveButton.TabIndex = 398
        Me.減碼策略2SaveButton.Text = "SAVE AS"
        Me.減碼策略2SaveButton.UseVisualStyleBackColor = True
        '
        'Label441
        '
        Me.Label441.AutoSize = True
        Me.Label441.Location = New System.Drawing.Point(1080, 20)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(92, 12)
        Me.Label441.TabIndex = 117
        Me.Label441.Text = "秒 未成交則取消"
        Me.Label441.Visible = False
        '
        '減碼策略2刪單秒數NumericUpDown
        '
        Me.減碼策略2刪單秒數NumericUpDown.Location = New System.Drawing.Point(1010, 14)
        Me.減碼策略2刪單秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.減碼策略2刪單秒數NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.減碼策略2刪單秒數NumericUpDown.Name = "減碼策略2刪單秒數NumericUpDown"
        Me.減碼策略2刪單秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.減碼策略2刪單秒數NumericUpDown.TabIndex = 116
        Me.減碼策略2刪單秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略2刪單秒數NumericUpDown.Value = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.減碼策略2刪單秒數NumericUpDown.Visible = False
        '
        '減碼策略2刪單CheckBox
        '
        Me.減碼策略2刪單CheckBox.AutoSize = True
        Me.減碼策略2刪單CheckBox.Checked = True
        Me.減碼策略2刪單CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.減碼策略2刪單CheckBox.Enabled = False
        Me.減碼策略2刪單CheckBox.Location = New System.Drawing.Point(769, 18)
        Me.減碼策略2刪單CheckBox.Name = "減碼策略2刪單CheckBox"
        Me.減碼策略2刪單CheckBox.Size = New System.Drawing.Size(240, 16)
        Me.減碼策略2刪單CheckBox.TabIndex = 115
        Me.減碼策略2刪單CheckBox.Text = "啟用追回，本策略刪單時間：每筆委託後"
        Me.減碼策略2刪單CheckBox.UseVisualStyleBackColor = True
        Me.減碼策略2刪單CheckBox.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(629, 113)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 114
        Me.Button1.Text = "TimeValue"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Label360
        '
        Me.Label360.AutoSize = True
        Me.Label360.Location = New System.Drawing.Point(13, 178)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(53, 12)
        Me.Label360.TabIndex = 115
        Me.Label360.Text = "契約選擇"
        '
        'ContractComboBox
        '
        Me.ContractComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ContractComboBox.FormattingEnabled = True
        Me.ContractComboBox.Location = New System.Drawing.Point(72, 173)
        Me.ContractComboBox.Name = "ContractComboBox"
        Me.ContractComboBox.Size = New System.Drawing.Size(136, 20)
        Me.ContractComboBox.TabIndex = 116
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(727, 113)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 117
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Button52
        '
        Me.Button52.Location = New System.Drawing.Point(848, 113)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(75, 23)
        Me.Button52.TabIndex = 118
        Me.Button52.Text = "檢查部位"
        Me.Button52.UseVisualStyleBackColor = True
        Me.Button52.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(469, 118)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(64, 23)
        Me.Button2.TabIndex = 119
        Me.Button2.Text = "清空部位"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(362, 115)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(75, 23)
        Me.Button46.TabIndex = 120
        Me.Button46.Text = "上傳LOG"
        Me.Button46.UseVisualStyleBackColor = True
        Me.Button46.Visible = False
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Location = New System.Drawing.Point(13, 122)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(49, 12)
        Me.Label239.TabIndex = 121
        Me.Label239.Text = "Label239"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.AutoScrollMinSize = New System.Drawing.Size(1474, 794)
        Me.Panel1.Controls.Add(Me.KKtotalLabel)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.SplitContainer1)
        Me.Panel1.Controls.Add(Me.頁面比例2NumericUpDown)
        Me.Panel1.Controls.Add(Me.頁面比例1NumericUpDown)
        Me.Panel1.Controls.Add(Me.OneClickErrorButton)
        Me.Panel1.Controls.Add(Me.dynamicCheckBox)
        Me.Panel1.Controls.Add(Me.HideCheckBox)
        Me.Panel1.Controls.Add(Me.Label443)
        Me.Panel1.Controls.Add(Me.CloseProfitLabel)
        Me.Panel1.Controls.Add(Me.Button28)
        Me.Panel1.Controls.Add(Me.EquityLabel)
        Me.Panel1.Controls.Add(Me.全部平倉Button)
        Me.Panel1.Controls.Add(Me.設定虛擬帳務Button)
        Me.Panel1.Controls.Add(Me.Button31)
        Me.Panel1.Controls.Add(Me.LastNetTimeLabel)
        Me.Panel1.Controls.Add(Me.Label239)
        Me.Panel1.Controls.Add(Me.Button46)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button52)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.ContractComboBox)
        Me.Panel1.Controls.Add(Me.Label360)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.FIDandContractSaveButton)
        Me.Panel1.Controls.Add(Me.FIDComboBox)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.StopOrderCheckBox)
        Me.Panel1.Controls.Add(Me.SimOrderCheckBox)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.LeftDayLabel)
        Me.Panel1.Controls.Add(Me.EndDateLabel)
        Me.Panel1.Controls.Add(Me.PutQtyTextBox)
        Me.Panel1.Controls.Add(Me.CallQtyTextBox)
        Me.Panel1.Controls.Add(Me.LongPutQtyTextBox)
        Me.Panel1.Controls.Add(Me.LongCallQtyTextBox)

    End Sub
End Class
