Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Me.點數試算左第二NumericUpDown.Location = New System.Drawing.Point(56, 77)
        Me.點數試算左第二NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.點數試算左第二NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.點數試算左第二NumericUpDown.Name = "點數試算左第二NumericUpDown"
        Me.點數試算左第二NumericUpDown.Size = New System.Drawing.Size(111, 22)
        Me.點數試算左第二NumericUpDown.TabIndex = 352
        Me.點數試算左第二NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.點數試算左第二NumericUpDown.ThousandsSeparator = True
        Me.點數試算左第二NumericUpDown.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        '點數試算CALL2Label
        '
        Me.點數試算CALL2Label.AutoSize = True
        Me.點數試算CALL2Label.Location = New System.Drawing.Point(224, 79)
        Me.點數試算CALL2Label.Name = "點數試算CALL2Label"
        Me.點數試算CALL2Label.Size = New System.Drawing.Size(44, 12)
        Me.點數試算CALL2Label.TabIndex = 380
        Me.點數試算CALL2Label.Text = "2000.00"
        '
        '點數試算左第四NumericUpDown
        '
        Me.點數試算左第四NumericUpDown.DecimalPlaces = 2
        Me.點數試算左第四NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.點數試算左第四NumericUpDown.Location = New System.Drawing.Point(56, 124)
        Me.點數試算左第四NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.點數試算左第四NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.點數試算左第四NumericUpDown.Name = "點數試算左第四NumericUpDown"
        Me.點數試算左第四NumericUpDown.Size = New System.Drawing.Size(111, 22)
        Me.點數試算左第四NumericUpDown.TabIndex = 353
        Me.點數試算左第四NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.點數試算左第四NumericUpDown.ThousandsSeparator = True
        Me.點數試算左第四NumericUpDown.Value = New Decimal(New Integer() {11, 0, 0, 65536})
        '
        '點數試算CALL1Label
        '
        Me.點數試算CALL1Label.AutoSize = True
        Me.點數試算CALL1Label.Location = New System.Drawing.Point(224, 56)
        Me.點數試算CALL1Label.Name = "點數試算CALL1Label"
        Me.點數試算CALL1Label.Size = New System.Drawing.Size(44, 12)
        Me.點數試算CALL1Label.TabIndex = 379
        Me.點數試算CALL1Label.Text = "2400.00"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(224, 31)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(35, 12)
        Me.Label80.TabIndex = 377
        Me.Label80.Text = "CALL"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(338, 31)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(73, 12)
        Me.Label112.TabIndex = 378
        Me.Label112.Text = "PUT      Result"
        '
        '點數試算指定總點數NumericUpDown
        '
        Me.點數試算指定總點數NumericUpDown.DecimalPlaces = 2
        Me.點數試算指定總點數NumericUpDown.Location = New System.Drawing.Point(132, 81)
        Me.點數試算指定總點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.點數試算指定總點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.點數試算指定總點數NumericUpDown.Name = "點數試算指定總點數NumericUpDown"
        Me.點數試算指定總點數NumericUpDown.Size = New System.Drawing.Size(111, 22)
        Me.點數試算指定總點數NumericUpDown.TabIndex = 376
        Me.點數試算指定總點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.點數試算指定總點數NumericUpDown.ThousandsSeparator = True
        Me.點數試算指定總點數NumericUpDown.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(62, 86)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(65, 12)
        Me.Label77.TabIndex = 375
        Me.Label77.Text = "指定總點數"
        '
        '點數試算TimeLeftLabel
        '
        Me.點數試算TimeLeftLabel.AutoSize = True
        Me.點數試算TimeLeftLabel.Location = New System.Drawing.Point(440, 51)
        Me.點數試算TimeLeftLabel.Name = "點數試算TimeLeftLabel"
        Me.點數試算TimeLeftLabel.Size = New System.Drawing.Size(26, 12)
        Me.點數試算TimeLeftLabel.TabIndex = 344
        Me.點數試算TimeLeftLabel.Text = "0.00"
        '
        'Label330
        '
        Me.Label330.AutoSize = True
        Me.Label330.Location = New System.Drawing.Point(240, 51)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(197, 12)
        Me.Label330.TabIndex = 343
        Me.Label330.Text = "秒，自動套用一次設置。剩餘倒數："
        '
        '點數試算定時秒NumericUpDown
        '
        Me.點數試算定時秒NumericUpDown.Location = New System.Drawing.Point(168, 44)
        Me.點數試算定時秒NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.點數試算定時秒NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.點數試算定時秒NumericUpDown.Name = "點數試算定時秒NumericUpDown"
        Me.點數試算定時秒NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.點數試算定時秒NumericUpDown.TabIndex = 342
        Me.點數試算定時秒NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.點數試算定時秒NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '點數試算定時CheckBox
        '
        Me.點數試算定時CheckBox.AutoSize = True
        Me.點數試算定時CheckBox.Location = New System.Drawing.Point(20, 50)
        Me.點數試算定時CheckBox.Name = "點數試算定時CheckBox"
        Me.點數試算定時CheckBox.Size = New System.Drawing.Size(144, 16)
        Me.點數試算定時CheckBox.TabIndex = 171
        Me.點數試算定時CheckBox.Text = "啟用定時套用：每間隔"
        Me.點數試算定時CheckBox.UseVisualStyleBackColor = True
        '
        '點數試算ApplyButton
        '
        Me.點數試算ApplyButton.Location = New System.Drawing.Point(369, 12)
        Me.點數試算ApplyButton.Name = "點數試算ApplyButton"
        Me.點數試算ApplyButton.Size = New System.Drawing.Size(95, 23)
        Me.點數試算ApplyButton.TabIndex = 170
        Me.點數試算ApplyButton.Text = "APPLY"
        Me.點數試算ApplyButton.UseVisualStyleBackColor = True
        '
        '點數試算SaveButton
        '
        Me.點數試算SaveButton.Location = New System.Drawing.Point(132, 12)
        Me.點數試算SaveButton.Name = "點數試算SaveButton"
        Me.點數試算SaveButton.Size = New System.Drawing.Size(95, 23)
        Me.點數試算SaveButton.TabIndex = 112
        Me.點數試算SaveButton.Text = "SAVE AS"
        Me.點數試算SaveButton.UseVisualStyleBackColor = True
        '
        'Label358
        '
        Me.Label358.AutoSize = True
        Me.Label358.Location = New System.Drawing.Point(44, 19)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(77, 12)
        Me.Label358.TabIndex = 0
        Me.Label358.Text = "點數試算設置"
        '
        'TabPage16
        '
        Me.TabPage16.AutoScroll = True
        Me.TabPage16.Controls.Add(Me.Panel13)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(1447, 255)
        Me.TabPage16.TabIndex = 11
        Me.TabPage16.Text = "C/P比值平衡法"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.AutoScroll = True
        Me.Panel13.AutoScrollMinSize = New System.Drawing.Size(1400, 450)
        Me.Panel13.Controls.Add(Me.CP比值平衡法口數失衡CheckBox)
        Me.Panel13.Controls.Add(Me.CP比值平衡法買賣權皆負買進取代停止下單CheckBox)
        Me.Panel13.Controls.Add(Me.Label521)
        Me.Panel13.Controls.Add(Me.GroupBox43)
        Me.Panel13.Controls.Add(Me.Label520)
        Me.Panel13.Controls.Add(Me.Label519)
        Me.Panel13.Controls.Add(Me.Label518)
        Me.Panel13.Controls.Add(Me.Label516)
        Me.Panel13.Controls.Add(Me.Label517)
        Me.Panel13.Controls.Add(Me.Label515)
        Me.Panel13.Controls.Add(Me.Label514)
        Me.Panel13.Controls.Add(Me.Label513)
        Me.Panel13.Controls.Add(Me.Label512)
        Me.Panel13.Controls.Add(Me.Label511)
        Me.Panel13.Controls.Add(Me.Label510)
        Me.Panel13.Controls.Add(Me.Label509)
        Me.Panel13.Controls.Add(Me.Label508)
        Me.Panel13.Controls.Add(Me.Label507)
        Me.Panel13.Controls.Add(Me.Label506)
        Me.Panel13.Controls.Add(Me.Label505)
        Me.Panel13.Controls.Add(Me.Label504)
        Me.Panel13.Controls.Add(Me.Label503)
        Me.Panel13.Controls.Add(Me.CP比值平衡法_投資上限不足CheckBox)
        Me.Panel13.Controls.Add(Me.Label442)
        Me.Panel13.Controls.Add(Me.GroupBox27)
        Me.Panel13.Controls.Add(Me.CP比值平衡法不介於3價位aComboBox)
        Me.Panel13.Controls.Add(Me.CP比值平衡法不介於2價位aComboBox)
        Me.Panel13.Controls.Add(Me.CP比值平衡法不介於1價位aComboBox)
        Me.Panel13.Controls.Add(Me.GroupBox15)
        Me.Panel13.Controls.Add(Me.Label371)
        Me.Panel13.Controls.Add(Me.CP比值平衡法不下總量低於NumericUpDown)
        Me.Panel13.Controls.Add(Me.Label370)
        Me.Panel13.Controls.Add(Me.Label367)
        Me.Panel13.Controls.Add(Me.Label366)
        Me.Panel13.Controls.Add(Me.GroupBox14)
        Me.Panel13.Controls.Add(Me.Label363)
        Me.Panel13.Controls.Add(Me.CP比值平衡法下單間距秒數NumericUpDown)
        Me.Panel13.Controls.Add(Me.Label362)
        Me.Panel13.Controls.Add(Me.CP比值平衡法不介於3優先平價內CheckBox)
        Me.Panel13.Controls.Add(Me.Label326)
        Me.Panel13.Controls.Add(Me.CP比值平衡法不介於3口數bNumericUpDown)
        Me.Panel13.Controls.Add(Me.Label327)
        Me.Panel13.Controls.Add(Me.CP比值平衡法不介於3價位bComboBox)
        Me.Panel13.Controls.Add(Me.CP比值平衡法不介於3檔位bComboBox)
        Me.Panel13.Controls.Add(Me.Label328)
        Me.Panel13.Controls.Add(Me.CP比值平衡法不介於3口數aNumericUpDown)
        Me.Panel13.Controls.Add(Me.Label329)
        Me.Panel13.Controls.Add(Me.CP比值平衡法不介於3檔位aComboBox)
        Me.Panel13.Controls.Add(Me.Label361)
        Me.Panel13.Controls.Add(Me.CP比值平衡法不介於3上限NumericUpDown)
        Me.Panel13.Controls.Add(Me.CP比值平衡法不介於3下限NumericUpDown)
        Me.Panel13.Controls.Add(Me.CP比值平衡法不介於2優先平價內CheckBox)
        Me.Panel13.Controls.Add(Me.Label321)
        Me.Panel13.Controls.Add(Me.CP比值平衡法不介於2口數bNumericUpDown)
        Me.Panel13.Controls.Add(Me.Label322)
        Me.Panel13.Controls.Add(Me.CP比值平衡法不介於2價位bComboBox)
        Me.Panel13.Controls.Add(Me.CP比值平衡法不介於2檔位bComboBox)
        Me.Panel13.Controls.Add(Me.Label323)
        Me.Panel13.Controls.Add(Me.CP比值平衡法不介於2口數aNumericUpDown)
        Me.Panel13.Controls.Add(Me.Label324)
        Me.Panel13.Controls.Add(Me.CP比值平衡法不介於2檔位aComboBox)
        Me.Panel13.Controls.Add(Me.Label325)
        Me.Panel13.Controls.Add(Me.CP比值平衡法不介於2上限NumericUpDown)
        Me.Panel13.Controls.Add(Me.CP比值平衡法不介於2下限NumericUpDown)
        Me.Panel13.Controls.Add(Me.CP比值平衡法不介於1優先平價內CheckBox)
        Me.Panel13.Controls.Add(Me.Label320)
        Me.Panel13.Controls.Add(Me.CP比值平衡法不介於1口數bNumericUpDown)
        Me.Panel13.Controls.Add(Me.Label319)
        Me.Panel13.Controls.Add(Me.CP比值平衡法不介於1價位bComboBox)
        Me.Panel13.Controls.Add(Me.CP比值平衡法不介於1檔位bComboBox)
        Me.Panel13.Controls.Add(Me.Label318)
        Me.Panel13.Controls.Add(Me.CP比值平衡法不介於1口數aNumericUpDown)
        Me.Panel13.Controls.Add(Me.Label317)
        Me.Panel13.Controls.Add(Me.CP比值平衡法不介於1檔位aComboBox)
        Me.Panel13.Controls.Add(Me.Label316)
        Me.Panel13.Controls.Add(Me.CP比值平衡法不介於1上限NumericUpDown)
        Me.Panel13.Controls.Add(Me.CP比值平衡法不介於1下限NumericUpDown)
        Me.Panel13.Controls.Add(Me.Label315)
        Me.Panel13.Controls.Add(Me.Label314)
        Me.Panel13.Controls.Add(Me.Label313)
        Me.Panel13.Controls.Add(Me.CP比值平衡法總開關CheckBox)
        Me.Panel13.Controls.Add(Me.TextBox25)
        Me.Panel13.Controls.Add(Me.Label114)
        Me.Panel13.Controls.Add(Me.CP比值平衡法日盤刪單秒數NumericUpDown)
        Me.Panel13.Controls.Add(Me.CP比值平衡法日盤刪單CheckBox)
        Me.Panel13.Controls.Add(Me.CP比值平衡法ApplyButton)
        Me.Panel13.Controls.Add(Me.CP比值平衡法LoadButton)
        Me.Panel13.Controls.Add(Me.CP比值平衡法SaveButton)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(3, 3)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1441, 249)
        Me.Panel13.TabIndex = 1
        '
        'CP比值平衡法口數失衡CheckBox
        '
        Me.CP比值平衡法口數失衡CheckBox.AutoSize = True
        Me.CP比值平衡法口數失衡CheckBox.Checked = True
        Me.CP比值平衡法口數失衡CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CP比值平衡法口數失衡CheckBox.Location = New System.Drawing.Point(618, 216)
        Me.CP比值平衡法口數失衡CheckBox.Name = "CP比值平衡法口數失衡CheckBox"
        Me.CP比值平衡法口數失衡CheckBox.Size = New System.Drawing.Size(647, 16)
        Me.CP比值平衡法口數失衡CheckBox.TabIndex = 516
        Me.CP比值平衡法口數失衡CheckBox.Text = "當雙方淨賣方口數差異超過 4 倍時，系統將自動平倉口數較多一方的最價外賣方(中間偏易價,8秒/次)," &
    "以確保保證金充足"
        Me.CP比值平衡法口數失衡CheckBox.UseVisualStyleBackColor = True
        '
        'CP比值平衡法買賣權皆負買進取代停止下單CheckBox
        '
        Me.CP比值平衡法買賣權皆負買進取代停止下單CheckBox.AutoSize = True
        Me.CP比值平衡法買賣權皆負買進取代停止下單CheckBox.Checked = True
        Me.CP比值平衡法買賣權皆負買進取代停止下單CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CP比值平衡法買賣權皆負買進取代停止下單CheckBox.Location = New System.Drawing.Point(372, 340)
        Me.CP比值平衡法買賣權皆負買進取代停止下單CheckBox.Name = "CP比值平衡法買賣權皆負買進取代停止下單CheckBox"
        Me.CP比值平衡法買賣權皆負買進取代停止下單CheckBox.Size = New System.Drawing.Size(312, 16)
        Me.CP比值平衡法買賣權皆負買進取代停止下單CheckBox.TabIndex = 515
        Me.CP比值平衡法買賣權皆負買進取代停止下單CheckBox.Text = "買賣權點數皆為負值，且保證金餘額不足時，停止策略"
        Me.CP比值平衡法買賣權皆負買進取代停止下單CheckBox.UseVisualStyleBackColor = True
        '
        'Label521
        '
        Me.Label521.AutoSize = True
        Me.Label521.Location = New System.Drawing.Point(60, 394)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(65, 12)
        Me.Label521.TabIndex = 514
        Me.Label521.Text = "執行模式："
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.Label570)
        Me.GroupBox43.Controls.Add(Me.CP比值平衡法智能移檔RadioButton)
        Me.GroupBox43.Controls.Add(Me.CP比值平衡法新賣點數小RadioButton)
        Me.GroupBox43.Controls.Add(Me.CP比值平衡法新賣點數小NumericUpDown)
        Me.GroupBox43.Controls.Add(Me.Label365)
        Me.GroupBox43.Controls.Add(Me.CP比值平衡法智能下限NumericUpDown)
        Me.GroupBox43.Controls.Add(Me.Label368)
        Me.GroupBox43.Controls.Add(Me.Label369)
        Me.GroupBox43.Controls.Add(Me.CP比值平衡法智能口數NumericUpDown)
        Me.GroupBox43.Controls.Add(Me.CP比值平衡法智能上限NumericUpDown)
        Me.GroupBox43.Controls.Add(Me.Label372)
        Me.GroupBox43.Location = New System.Drawing.Point(600, 258)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(672, 73)
        Me.GroupBox43.TabIndex = 513
        Me.GroupBox43.TabStop = False
        '
        'Label570
        '
        Me.Label570.AutoSize = True
        Me.Label570.Location = New System.Drawing.Point(496, 46)
        Me.Label570.Name = "Label570"
        Me.Label570.Size = New System.Drawing.Size(169, 12)
        Me.Label570.TabIndex = 448
        Me.Label570.Text = "(範圍無效時，往價內移動一檔)"
        Me.Label570.UseWaitCursor = True
        '
        'CP比值平衡法智能移檔RadioButton
        '
        Me.CP比值平衡法智能移檔RadioButton.AutoSize = True
        Me.CP比值平衡法智能移檔RadioButton.Location = New System.Drawing.Point(11, 44)
        Me.CP比值平衡法智能移檔RadioButton.Name = "CP比值平衡法智能移檔RadioButton"
        Me.CP比值平衡法智能移檔RadioButton.Size = New System.Drawing.Size(131, 16)
        Me.CP比值平衡法智能移檔RadioButton.TabIndex = 447
        Me.CP比值平衡法智能移檔RadioButton.Text = "啟動智能移檔，範圍"
        Me.CP比值平衡法智能移檔RadioButton.UseVisualStyleBackColor = True
        '
        'CP比值平衡法新賣點數小RadioButton
        '
        Me.CP比值平衡法新賣點數小RadioButton.AutoSize = True
        Me.CP比值平衡法新賣點數小RadioButton.Checked = True
        Me.CP比值平衡法新賣點數小RadioButton.Location = New System.Drawing.Point(11, 17)
        Me.CP比值平衡法新賣點數小RadioButton.Name = "CP比值平衡法新賣點數小RadioButton"
        Me.CP比值平衡法新賣點數小RadioButton.Size = New System.Drawing.Size(167, 16)
        Me.CP比值平衡法新賣點數小RadioButton.TabIndex = 446
        Me.CP比值平衡法新賣點數小RadioButton.TabStop = True
        Me.CP比值平衡法新賣點數小RadioButton.Text = "賣側開新倉時，點數小於："
        Me.CP比值平衡法新賣點數小RadioButton.UseVisualStyleBackColor = True
        '
        'CP比值平衡法新賣點數小NumericUpDown
        '
        Me.CP比值平衡法新賣點數小NumericUpDown.Location = New System.Drawing.Point(184, 12)
        Me.CP比值平衡法新賣點數小NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.CP比值平衡法新賣點數小NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CP比值平衡法新賣點數小NumericUpDown.Name = "CP比值平衡法新賣點數小NumericUpDown"
        Me.CP比值平衡法新賣點數小NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.CP比值平衡法新賣點數小NumericUpDown.TabIndex = 435
        Me.CP比值平衡法新賣點數小NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP比值平衡法新賣點數小NumericUpDown.ThousandsSeparator = True
        Me.CP比值平衡法新賣點數小NumericUpDown.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'Label365
        '
        Me.Label365.AutoSize = True
        Me.Label365.Location = New System.Drawing.Point(257, 18)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(185, 12)
        Me.Label365.TabIndex = 436
        Me.Label365.Text = "點時，往價內移動至點數足夠為止"
        '
        'CP比值平衡法智能下限NumericUpDown
        '
        Me.CP比值平衡法智能下限NumericUpDown.Location = New System.Drawing.Point(144, 40)
        Me.CP比值平衡法智能下限NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.CP比值平衡法智能下限NumericUpDown.Name = "CP比值平衡法智能下限NumericUpDown"
        Me.CP比值平衡法智能下限NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.CP比值平衡法智能下限NumericUpDown.TabIndex = 441
        Me.CP比值平衡法智能下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP比值平衡法智能下限NumericUpDown.ThousandsSeparator = True
        Me.CP比值平衡法智能下限NumericUpDown.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label368
        '
        Me.Label368.AutoSize = True
        Me.Label368.Location = New System.Drawing.Point(214, 46)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(17, 12)
        Me.Label368.TabIndex = 443
        Me.Label368.Text = "至"
        '
        'Label369
        '
        Me.Label369.AutoSize = True
        Me.Label369.Location = New System.Drawing.Point(353, 46)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(65, 12)
        Me.Label369.TabIndex = 444
        Me.Label369.Text = "，最大口數"
        '
        'CP比值平衡法智能口數NumericUpDown
        '
        Me.CP比值平衡法智能口數NumericUpDown.Location = New System.Drawing.Point(419, 40)
        Me.CP比值平衡法智能口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.CP比值平衡法智能口數NumericUpDown.Name = "CP比值平衡法智能口數NumericUpDown"
        Me.CP比值平衡法智能口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.CP比值平衡法智能口數NumericUpDown.TabIndex = 445
        Me.CP比值平衡法智能口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP比值平衡法智能口數NumericUpDown.ThousandsSeparator = True
        Me.CP比值平衡法智能口數NumericUpDown.Value = New Decimal(New Integer() {99, 0, 0, 0})
        '
        'CP比值平衡法智能上限NumericUpDown
        '
        Me.CP比值平衡法智能上限NumericUpDown.Location = New System.Drawing.Point(253, 40)
        Me.CP比值平衡法智能上限NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.CP比值平衡法智能上限NumericUpDown.Name = "CP比值平衡法智能上限NumericUpDown"
        Me.CP比值平衡法智能上限NumericUpDown.Size = New System.Drawing.Size(58, 22)
        Me.CP比值平衡法智能上限NumericUpDown.TabIndex = 442
        Me.CP比值平衡法智能上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP比值平衡法智能上限NumericUpDown.ThousandsSeparator = True
        Me.CP比值平衡法智能上限NumericUpDown.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label372
        '
        Me.Label372.AutoSize = True
        Me.Label372.Location = New System.Drawing.Point(331, 46)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(17, 12)
        Me.Label372.TabIndex = 443
        Me.Label372.Text = "點"
        '
        'Label520
        '
        Me.Label520.AutoSize = True
        Me.Label520.ForeColor = System.Drawing.Color.Blue
        Me.Label520.Location = New System.Drawing.Point(28, 250)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(62, 12)
        Me.Label520.TabIndex = 512
        Me.Label520.Text = "2.進階選項"
        '
        'Label519
        '
        Me.Label519.AutoSize = True
        Me.Label519.Location = New System.Drawing.Point(1199, 101)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(77, 12)
        Me.Label519.TabIndex = 511
        Me.Label519.Text = "優先平倉價內"
        '
        'Label518
        '
        Me.Label518.AutoSize = True
        Me.Label518.Location = New System.Drawing.Point(1092, 101)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(53, 12)
        Me.Label518.TabIndex = 510
        Me.Label518.Text = "委託口數"
        '
        'Label516
        '
        Me.Label516.AutoSize = True
        Me.Label516.Location = New System.Drawing.Point(948, 101)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(77, 12)
        Me.Label516.TabIndex = 509
        Me.Label516.Text = "掛單價格參考"
        '
        'Label517
        '
        Me.Label517.AutoSize = True
        Me.Label517.Location = New System.Drawing.Point(840, 101)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(29, 12)
        Me.Label517.TabIndex = 508
        Me.Label517.Text = "檔位"
        '
        'Label515
        '
        Me.Label515.AutoSize = True
        Me.Label515.Location = New System.Drawing.Point(711, 101)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(97, 12)
        Me.Label515.TabIndex = 507
        Me.Label515.Text = "and 委託操作BUY"
        '
        'Label514
        '
        Me.Label514.AutoSize = True
        Me.Label514.Location = New System.Drawing.Point(652, 101)
        Me.Label514.Name = "Label514"
        Me.Label514.Size = New System.Drawing.Size(53, 12)
        Me.Label514.TabIndex = 506
        Me.Label514.Text = "委託口數"
        '
        'Label513
        '
        Me.Label513.AutoSize = True
        Me.Label513.Location = New System.Drawing.Point(519, 101)
        Me.Label513.Name = "Label513"
        Me.Label513.Size = New System.Drawing.Size(77, 12)
        Me.Label513.TabIndex = 505
        Me.Label513.Text = "掛單價格參考"
        '
        'Label512
        '
        Me.Label512.AutoSize = True
        Me.Label512.Location = New System.Drawing.Point(411, 101)
        Me.Label512.Name = "Label512"
        Me.Label512.Size = New System.Drawing.Size(29, 12)
        Me.Label512.TabIndex = 504
        Me.Label512.Text = "檔位"
        '
        'Label511
        '
        Me.Label511.AutoSize = True
        Me.Label511.Location = New System.Drawing.Point(290, 101)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(80, 12)
        Me.Label511.TabIndex = 503
        Me.Label511.Text = "委託操作SELL"
        '
        'Label510
        '
        Me.Label510.AutoSize = True
        Me.Label510.Location = New System.Drawing.Point(223, 106)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(29, 12)
        Me.Label510.TabIndex = 502
        Me.Label510.Text = "上限"
        '
        'Label509
        '
        Me.Label509.AutoSize = True
        Me.Label509.Location = New System.Drawing.Point(125, 106)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(29, 12)
        Me.Label509.TabIndex = 501
        Me.Label509.Text = "下限"
        '
        'Label508
        '
        Me.Label508.AutoSize = True
        Me.Label508.Location = New System.Drawing.Point(141, 90)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(101, 12)
        Me.Label508.TabIndex = 500
        Me.Label508.Text = "當比值超出條件時"
        '
        'Label507
        '
        Me.Label507.AutoSize = True
        Me.Label507.Location = New System.Drawing.Point(53, 101)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(29, 12)
        Me.Label507.TabIndex = 499
        Me.Label507.Text = "項次"
        '
        'Label506
        '
        Me.Label506.AutoSize = True
        Me.Label506.Location = New System.Drawing.Point(52, 221)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(468, 12)
        Me.Label506.TabIndex = 498
        Me.Label506.Text = "註: 每一項次的下單條件: 小於下限值:Sell Call + Buy Put  ; 大於上限值則  Sell Put + Buy Call"
        '
        'Label505
        '
        Me.Label505.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label505.Location = New System.Drawing.Point(1, 240)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(1300, 1)
        Me.Label505.TabIndex = 497
        '
        'Label504
        '
        Me.Label504.AutoSize = True
        Me.Label504.ForeColor = System.Drawing.Color.Blue
        Me.Label504.Location = New System.Drawing.Point(28, 70)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(509, 12)
        Me.Label504.TabIndex = 496
        Me.Label504.Text = "1. 當選擇權比值超過或低於特定值時，自動執行以下動作：自動持續下單，直到回歸原區間為止"
        '
        'Label503
        '
        Me.Label503.BackColor = System.Drawing.Color.Orange
        Me.Label503.Location = New System.Drawing.Point(1, 60)
        Me.Label503.Name = "Label503"
        Me.Label503.Size = New System.Drawing.Size(1200, 4)
        Me.Label503.TabIndex = 491
        '
        'CP比值平衡法_投資上限不足CheckBox
        '
        Me.CP比值平衡法_投資上限不足CheckBox.AutoSize = True
        Me.CP比值平衡法_投資上限不足CheckBox.Location = New System.Drawing.Point(678, 403)
        Me.CP比值平衡法_投資上限不足CheckBox.Name = "CP比值平衡法_投資上限不足CheckBox"
        Me.CP比值平衡法_投資上限不足CheckBox.Size = New System.Drawing.Size(320, 16)
        Me.CP比值平衡法_投資上限不足CheckBox.TabIndex = 455
        Me.CP比值平衡法_投資上限不足CheckBox.Text = "目前處於投資上限不足階段(會自動偵測，也可手動變更)"
        Me.CP比值平衡法_投資上限不足CheckBox.UseVisualStyleBackColor = True
        '
        'Label442
        '
        Me.Label442.AutoSize = True
        Me.Label442.Location = New System.Drawing.Point(676, 382)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(293, 12)
        Me.Label442.TabIndex = 454
        Me.Label442.Text = "下單後遇到投資上限不足退單後，加掛買進取代賣出單"
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.Label188)
        Me.GroupBox27.Controls.Add(Me.Label189)
        Me.GroupBox27.Controls.Add(Me.CP比值平衡法保證金不足趴NumericUpDown)
        Me.GroupBox27.Controls.Add(Me.Label190)
        Me.GroupBox27.Controls.Add(Me.CP比值平衡法保證金不足趴RadioButton)
        Me.GroupBox27.Controls.Add(Me.CP比值平衡法保證金不足錢RadioButton)
        Me.GroupBox27.Controls.Add(Me.CP比值平衡法保證金不足錢NumericUpDown)
        Me.GroupBox27.Location = New System.Drawing.Point(181, 290)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(180, 80)
        Me.GroupBox27.TabIndex = 453
        Me.GroupBox27.TabStop = False
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Location = New System.Drawing.Point(30, 51)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(53, 12)
        Me.Label188.TabIndex = 396
        Me.Label188.Text = "權益總值"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(162, 51)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(14, 12)
        Me.Label189.TabIndex = 397
        Me.Label189.Text = "%"
        '
        'CP比值平衡法保證金不足趴NumericUpDown
        '
        Me.CP比值平衡法保證金不足趴NumericUpDown.Location = New System.Drawing.Point(92, 45)
        Me.CP比值平衡法保證金不足趴NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.CP比值平衡法保證金不足趴NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CP比值平衡法保證金不足趴NumericUpDown.Name = "CP比值平衡法保證金不足趴NumericUpDown"
        Me.CP比值平衡法保證金不足趴NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.CP比值平衡法保證金不足趴NumericUpDown.TabIndex = 396
        Me.CP比值平衡法保證金不足趴NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP比值平衡法保證金不足趴NumericUpDown.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Location = New System.Drawing.Point(161, 23)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(17, 12)
        Me.Label190.TabIndex = 203
        Me.Label190.Text = "元"
        '
        'CP比值平衡法保證金不足趴RadioButton
        '
        Me.CP比值平衡法保證金不足趴RadioButton.AutoSize = True
        Me.CP比值平衡法保證金不足趴RadioButton.Checked = True
        Me.CP比值平衡法保證金不足趴RadioButton.Location = New System.Drawing.Point(7, 50)
        Me.CP比值平衡法保證金不足趴RadioButton.Name = "CP比值平衡法保證金不足趴RadioButton"
        Me.CP比值平衡法保證金不足趴RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.CP比值平衡法保證金不足趴RadioButton.TabIndex = 202
        Me.CP比值平衡法保證金不足趴RadioButton.TabStop = True
        Me.CP比值平衡法保證金不足趴RadioButton.UseVisualStyleBackColor = True
        '
        'CP比值平衡法保證金不足錢RadioButton
        '
        Me.CP比值平衡法保證金不足錢RadioButton.AutoSize = True
        Me.CP比值平衡法保證金不足錢RadioButton.Location = New System.Drawing.Point(7, 21)
        Me.CP比值平衡法保證金不足錢RadioButton.Name = "CP比值平衡法保證金不足錢RadioButton"
        Me.CP比值平衡法保證金不足錢RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.CP比值平衡法保證金不足錢RadioButton.TabIndex = 201
        Me.CP比值平衡法保證金不足錢RadioButton.UseVisualStyleBackColor = True
        '
        'CP比值平衡法保證金不足錢NumericUpDown
        '
        Me.CP比值平衡法保證金不足錢NumericUpDown.Location = New System.Drawing.Point(25, 17)
        Me.CP比值平衡法保證金不足錢NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.CP比值平衡法保證金不足錢NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.CP比值平衡法保證金不足錢NumericUpDown.Name = "CP比值平衡法保證金不足錢NumericUpDown"
        Me.CP比值平衡法保證金不足錢NumericUpDown.Size = New System.Drawing.Size(131, 22)
        Me.CP比值平衡法保證金不足錢NumericUpDown.TabIndex = 200
        Me.CP比值平衡法保證金不足錢NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP比值平衡法保證金不足錢NumericUpDown.ThousandsSeparator = True
        Me.CP比值平衡法保證金不足錢NumericUpDown.Value = New Decimal(New Integer() {300000, 0, 0, 0})
        '
        'CP比值平衡法不介於3價位aComboBox
        '
        Me.CP比值平衡法不介於3價位aComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CP比值平衡法不介於3價位aComboBox.FormattingEnabled = True
        Me.CP比值平衡法不介於3價位aComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.CP比值平衡法不介於3價位aComboBox.Location = New System.Drawing.Point(518, 185)
        Me.CP比值平衡法不介於3價位aComboBox.Name = "CP比值平衡法不介於3價位aComboBox"
        Me.CP比值平衡法不介於3價位aComboBox.Size = New System.Drawing.Size(92, 20)
        Me.CP比值平衡法不介於3價位aComboBox.TabIndex = 452
        '
        'CP比值平衡法不介於2價位aComboBox
        '
        Me.CP比值平衡法不介於2價位aComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CP比值平衡法不介於2價位aComboBox.FormattingEnabled = True
        Me.CP比值平衡法不介於2價位aComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.CP比值平衡法不介於2價位aComboBox.Location = New System.Drawing.Point(518, 155)
        Me.CP比值平衡法不介於2價位aComboBox.Name = "CP比值平衡法不介於2價位aComboBox"
        Me.CP比值平衡法不介於2價位aComboBox.Size = New System.Drawing.Size(92, 20)
        Me.CP比值平衡法不介於2價位aComboBox.TabIndex = 451
        '
        'CP比值平衡法不介於1價位aComboBox
        '
        Me.CP比值平衡法不介於1價位aComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CP比值平衡法不介於1價位aComboBox.FormattingEnabled = True
        Me.CP比值平衡法不介於1價位aComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.CP比值平衡法不介於1價位aComboBox.Location = New System.Drawing.Point(518, 123)
        Me.CP比值平衡法不介於1價位aComboBox.Name = "CP比值平衡法不介於1價位aComboBox"
        Me.CP比值平衡法不介於1價位aComboBox.Size = New System.Drawing.Size(92, 20)
        Me.CP比值平衡法不介於1價位aComboBox.TabIndex = 450
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.CP比值平衡法智能選上限檔數RadioButton)
        Me.GroupBox15.Controls.Add(Me.CP比值平衡法智能選上限點數RadioButton)
        Me.GroupBox15.Location = New System.Drawing.Point(1113, 258)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(113, 79)
        Me.GroupBox15.TabIndex = 449
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Visible = False
        '
        'CP比值平衡法智能選上限檔數RadioButton
        '
        Me.CP比值平衡法智能選上限檔數RadioButton.AutoSize = True
        Me.CP比值平衡法智能選上限檔數RadioButton.Location = New System.Drawing.Point(7, 52)
        Me.CP比值平衡法智能選上限檔數RadioButton.Name = "CP比值平衡法智能選上限檔數RadioButton"
        Me.CP比值平衡法智能選上限檔數RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.CP比值平衡法智能選上限檔數RadioButton.TabIndex = 444
        Me.CP比值平衡法智能選上限檔數RadioButton.UseVisualStyleBackColor = True
        Me.CP比值平衡法智能選上限檔數RadioButton.Visible = False
        '
        'CP比值平衡法智能選上限點數RadioButton
        '
        Me.CP比值平衡法智能選上限點數RadioButton.AutoSize = True
        Me.CP比值平衡法智能選上限點數RadioButton.Checked = True
        Me.CP比值平衡法智能選上限點數RadioButton.Location = New System.Drawing.Point(7, 20)
        Me.CP比值平衡法智能選上限點數RadioButton.Name = "CP比值平衡法智能選上限點數RadioButton"
        Me.CP比值平衡法智能選上限點數RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.CP比值平衡法智能選上限點數RadioButton.TabIndex = 443
        Me.CP比值平衡法智能選上限點數RadioButton.TabStop = True
        Me.CP比值平衡法智能選上限點數RadioButton.UseVisualStyleBackColor = True
        Me.CP比值平衡法智能選上限點數RadioButton.Visible = False
        '
        'Label371
        '
        Me.Label371.AutoSize = True
        Me.Label371.Location = New System.Drawing.Point(1001, 15)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(101, 12)
        Me.Label371.TabIndex = 448
        Me.Label371.Text = "口的檔位進行下單"
        '
        'CP比值平衡法不下總量低於NumericUpDown
        '
        Me.CP比值平衡法不下總量低於NumericUpDown.Location = New System.Drawing.Point(931, 8)
        Me.CP比值平衡法不下總量低於NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.CP比值平衡法不下總量低於NumericUpDown.Name = "CP比值平衡法不下總量低於NumericUpDown"
        Me.CP比值平衡法不下總量低於NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.CP比值平衡法不下總量低於NumericUpDown.TabIndex = 447
        Me.CP比值平衡法不下總量低於NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP比值平衡法不下總量低於NumericUpDown.ThousandsSeparator = True
        Me.CP比值平衡法不下總量低於NumericUpDown.Value = New Decimal(New Integer() {99, 0, 0, 0})
        '
        'Label370
        '
        Me.Label370.AutoSize = True
        Me.Label370.Location = New System.Drawing.Point(767, 16)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(161, 12)
        Me.Label370.TabIndex = 446
        Me.Label370.Text = "防呆機制：避免對成交量低於"
        '
        'Label367
        '
        Me.Label367.AutoSize = True
        Me.Label367.Location = New System.Drawing.Point(364, 314)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(221, 12)
        Me.Label367.TabIndex = 439
        Me.Label367.Text = "時，所指定的賣出口數改以執行買進取代"
        '
        'Label366
        '
        Me.Label366.AutoSize = True
        Me.Label366.Location = New System.Drawing.Point(59, 314)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(113, 12)
        Me.Label366.TabIndex = 437
        Me.Label366.Text = "當保證金餘額不足："
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.CP比值平衡法AI智能上限NumericUpDown)
        Me.GroupBox14.Controls.Add(Me.CP比值平衡法AI智能下限NumericUpDown)
        Me.GroupBox14.Controls.Add(Me.CP比值平衡法AI智能RadioButton)
        Me.GroupBox14.Controls.Add(Me.CP比值平衡法全階段RadioButton)
        Me.GroupBox14.Controls.Add(Me.CP比值平衡法三階段RadioButton)
        Me.GroupBox14.Location = New System.Drawing.Point(130, 370)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(531, 63)
        Me.GroupBox14.TabIndex = 433
        Me.GroupBox14.TabStop = False
        '
        'CP比值平衡法AI智能上限NumericUpDown
        '
        Me.CP比值平衡法AI智能上限NumericUpDown.DecimalPlaces = 2
        Me.CP比值平衡法AI智能上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.CP比值平衡法AI智能上限NumericUpDown.Location = New System.Drawing.Point(431, 22)
        Me.CP比值平衡法AI智能上限NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.CP比值平衡法AI智能上限NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.CP比值平衡法AI智能上限NumericUpDown.Name = "CP比值平衡法AI智能上限NumericUpDown"
        Me.CP比值平衡法AI智能上限NumericUpDown.Size = New System.Drawing.Size(82, 22)
        Me.CP比值平衡法AI智能上限NumericUpDown.TabIndex = 420
        Me.CP比值平衡法AI智能上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP比值平衡法AI智能上限NumericUpDown.ThousandsSeparator = True
        Me.CP比值平衡法AI智能上限NumericUpDown.Value = New Decimal(New Integer() {55, 0, 0, 131072})
        '
        'CP比值平衡法AI智能下限NumericUpDown
        '
        Me.CP比值平衡法AI智能下限NumericUpDown.DecimalPlaces = 2
        Me.CP比值平衡法AI智能下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.CP比值平衡法AI智能下限NumericUpDown.Location = New System.Drawing.Point(334, 22)
        Me.CP比值平衡法AI智能下限NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.CP比值平衡法AI智能下限NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.CP比值平衡法AI智能下限NumericUpDown.Name = "CP比值平衡法AI智能下限NumericUpDown"
        Me.CP比值平衡法AI智能下限NumericUpDown.Size = New System.Drawing.Size(82, 22)
        Me.CP比值平衡法AI智能下限NumericUpDown.TabIndex = 419
        Me.CP比值平衡法AI智能下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP比值平衡法AI智能下限NumericUpDown.ThousandsSeparator = True
        Me.CP比值平衡法AI智能下限NumericUpDown.Value = New Decimal(New Integer() {45, 0, 0, 131072})
        '
        'CP比值平衡法AI智能RadioButton
        '
        Me.CP比值平衡法AI智能RadioButton.AutoSize = True
        Me.CP比值平衡法AI智能RadioButton.Location = New System.Drawing.Point(239, 26)
        Me.CP比值平衡法AI智能RadioButton.Name = "CP比值平衡法AI智能RadioButton"
        Me.CP比值平衡法AI智能RadioButton.Size = New System.Drawing.Size(83, 16)
        Me.CP比值平衡法AI智能RadioButton.TabIndex = 2
        Me.CP比值平衡法AI智能RadioButton.Text = "AI智能執行"
        Me.CP比值平衡法AI智能RadioButton.UseVisualStyleBackColor = True
        '
        'CP比值平衡法全階段RadioButton
        '
        Me.CP比值平衡法全階段RadioButton.AutoSize = True
        Me.CP比值平衡法全階段RadioButton.Location = New System.Drawing.Point(134, 26)
        Me.CP比值平衡法全階段RadioButton.Name = "CP比值平衡法全階段RadioButton"
        Me.CP比值平衡法全階段RadioButton.Size = New System.Drawing.Size(83, 16)
        Me.CP比值平衡法全階段RadioButton.TabIndex = 1
        Me.CP比值平衡法全階段RadioButton.Text = "全階段執行"
        Me.CP比值平衡法全階段RadioButton.UseVisualStyleBackColor = True
        '
        'CP比值平衡法三階段RadioButton
        '
        Me.CP比值平衡法三階段RadioButton.AutoSize = True
        Me.CP比值平衡法三階段RadioButton.Checked = True
        Me.CP比值平衡法三階段RadioButton.Location = New System.Drawing.Point(31, 26)
        Me.CP比值平衡法三階段RadioButton.Name = "CP比值平衡法三階段RadioButton"
        Me.CP比值平衡法三階段RadioButton.Size = New System.Drawing.Size(83, 16)
        Me.CP比值平衡法三階段RadioButton.TabIndex = 0
        Me.CP比值平衡法三階段RadioButton.TabStop = True
        Me.CP比值平衡法三階段RadioButton.Text = "三階段執行"
        Me.CP比值平衡法三階段RadioButton.UseVisualStyleBackColor = True
        '
        'Label363
        '
        Me.Label363.AutoSize = True
        Me.Label363.Location = New System.Drawing.Point(342, 271)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(77, 12)
        Me.Label363.TabIndex = 432
        Me.Label363.Text = "秒，下單一次"
        '
        'CP比值平衡法下單間距秒數NumericUpDown
        '
        Me.CP比值平衡法下單間距秒數NumericUpDown.Location = New System.Drawing.Point(272, 264)
        Me.CP比值平衡法下單間距秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.CP比值平衡法下單間距秒數NumericUpDown.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.CP比值平衡法下單間距秒數NumericUpDown.Name = "CP比值平衡法下單間距秒數NumericUpDown"
        Me.CP比值平衡法下單間距秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.CP比值平衡法下單間距秒數NumericUpDown.TabIndex = 431
        Me.CP比值平衡法下單間距秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP比值平衡法下單間距秒數NumericUpDown.ThousandsSeparator = True
        Me.CP比值平衡法下單間距秒數NumericUpDown.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label362
        '
        Me.Label362.AutoSize = True
        Me.Label362.Location = New System.Drawing.Point(56, 271)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(209, 12)
        Me.Label362.TabIndex = 430
        Me.Label362.Text = "連續下單間距: 超出範圍下單時, 每間隔"
        '
        'CP比值平衡法不介於3優先平價內CheckBox
        '
        Me.CP比值平衡法不介於3優先平價內CheckBox.AutoSize = True
        Me.CP比值平衡法不介於3優先平價內CheckBox.Checked = True
        Me.CP比值平衡法不介於3優先平價內CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CP比值平衡法不介於3優先平價內CheckBox.Location = New System.Drawing.Point(1194, 187)
        Me.CP比值平衡法不介於3優先平價內CheckBox.Name = "CP比值平衡法不介於3優先平價內CheckBox"
        Me.CP比值平衡法不介於3優先平價內CheckBox.Size = New System.Drawing.Size(96, 16)
        Me.CP比值平衡法不介於3優先平價內CheckBox.TabIndex = 429
        Me.CP比值平衡法不介於3優先平價內CheckBox.Text = "優先平倉價內"
        Me.CP比值平衡法不介於3優先平價內CheckBox.UseVisualStyleBackColor = True
        '
        'Label326
        '
        Me.Label326.AutoSize = True
        Me.Label326.Location = New System.Drawing.Point(1164, 190)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(17, 12)
        Me.Label326.TabIndex = 428
        Me.Label326.Text = "口"
        '
        'CP比值平衡法不介於3口數bNumericUpDown
        '
        Me.CP比值平衡法不介於3口數bNumericUpDown.Location = New System.Drawing.Point(1092, 185)
        Me.CP比值平衡法不介於3口數bNumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.CP比值平衡法不介於3口數bNumericUpDown.Name = "CP比值平衡法不介於3口數bNumericUpDown"
        Me.CP比值平衡法不介於3口數bNumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.CP比值平衡法不介於3口數bNumericUpDown.TabIndex = 427
        Me.CP比值平衡法不介於3口數bNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP比值平衡法不介於3口數bNumericUpDown.ThousandsSeparator = True
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.Location = New System.Drawing.Point(1054, 190)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(29, 12)
        Me.Label327.TabIndex = 426
        Me.Label327.Text = "買進"
        '
        'CP比值平衡法不介於3價位bComboBox
        '
        Me.CP比值平衡法不介於3價位bComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CP比值平衡法不介於3價位bComboBox.FormattingEnabled = True
        Me.CP比值平衡法不介於3價位bComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.CP比值平衡法不介於3價位bComboBox.Location = New System.Drawing.Point(950, 185)
        Me.CP比值平衡法不介於3價位bComboBox.Name = "CP比值平衡法不介於3價位bComboBox"
        Me.CP比值平衡法不介於3價位bComboBox.Size = New System.Drawing.Size(92, 20)
        Me.CP比值平衡法不介於3價位bComboBox.TabIndex = 425
        '
        'CP比值平衡法不介於3檔位bComboBox
        '
        Me.CP比值平衡法不介於3檔位bComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CP比值平衡法不介於3檔位bComboBox.FormattingEnabled = True
        Me.CP比值平衡法不介於3檔位bComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.CP比值平衡法不介於3檔位bComboBox.Location = New System.Drawing.Point(803, 185)
        Me.CP比值平衡法不介於3檔位bComboBox.Name = "CP比值平衡法不介於3檔位bComboBox"
        Me.CP比值平衡法不介於3檔位bComboBox.Size = New System.Drawing.Size(132, 20)
        Me.CP比值平衡法不介於3檔位bComboBox.TabIndex = 424
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.Location = New System.Drawing.Point(720, 190)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(77, 12)
        Me.Label328.TabIndex = 423
        Me.Label328.Text = "口及買側深至"
        '
        'CP比值平衡法不介於3口數aNumericUpDown
        '
        Me.CP比值平衡法不介於3口數aNumericUpDown.Location = New System.Drawing.Point(650, 185)
        Me.CP比值平衡法不介於3口數aNumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.CP比值平衡法不介於3口數aNumericUpDown.Name = "CP比值平衡法不介於3口數aNumericUpDown"
        Me.CP比值平衡法不介於3口數aNumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.CP比值平衡法不介於3口數aNumericUpDown.TabIndex = 422
        Me.CP比值平衡法不介於3口數aNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP比值平衡法不介於3口數aNumericUpDown.ThousandsSeparator = True
        Me.CP比值平衡法不介於3口數aNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.Location = New System.Drawing.Point(615, 190)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(29, 12)
        Me.Label329.TabIndex = 421
        Me.Label329.Text = "賣出"
        '
        'CP比值平衡法不介於3檔位aComboBox
        '
        Me.CP比值平衡法不介於3檔位aComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CP比值平衡法不介於3檔位aComboBox.FormattingEnabled = True
        Me.CP比值平衡法不介於3檔位aComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.CP比值平衡法不介於3檔位aComboBox.Location = New System.Drawing.Point(376, 185)
        Me.CP比值平衡法不介於3檔位aComboBox.Name = "CP比值平衡法不介於3檔位aComboBox"
        Me.CP比值平衡法不介於3檔位aComboBox.Size = New System.Drawing.Size(132, 20)
        Me.CP比值平衡法不介於3檔位aComboBox.TabIndex = 420
        '
        'Label361
        '
        Me.Label361.AutoSize = True
        Me.Label361.Location = New System.Drawing.Point(293, 190)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(77, 12)
        Me.Label361.TabIndex = 419
        Me.Label361.Text = "時，賣側深至"
        '
        'CP比值平衡法不介於3上限NumericUpDown
        '
        Me.CP比值平衡法不介於3上限NumericUpDown.DecimalPlaces = 2
        Me.CP比值平衡法不介於3上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.CP比值平衡法不介於3上限NumericUpDown.Location = New System.Drawing.Point(205, 185)
        Me.CP比值平衡法不介於3上限NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.CP比值平衡法不介於3上限NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.CP比值平衡法不介於3上限NumericUpDown.Name = "CP比值平衡法不介於3上限NumericUpDown"
        Me.CP比值平衡法不介於3上限NumericUpDown.Size = New System.Drawing.Size(82, 22)
        Me.CP比值平衡法不介於3上限NumericUpDown.TabIndex = 418
        Me.CP比值平衡法不介於3上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP比值平衡法不介於3上限NumericUpDown.ThousandsSeparator = True
        Me.CP比值平衡法不介於3上限NumericUpDown.Value = New Decimal(New Integer() {7, 0, 0, 65536})
        '
        'CP比值平衡法不介於3下限NumericUpDown
        '
        Me.CP比值平衡法不介於3下限NumericUpDown.DecimalPlaces = 2
        Me.CP比值平衡法不介於3下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.CP比值平衡法不介於3下限NumericUpDown.Location = New System.Drawing.Point(108, 185)
        Me.CP比值平衡法不介於3下限NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.CP比值平衡法不介於3下限NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.CP比值平衡法不介於3下限NumericUpDown.Name = "CP比值平衡法不介於3下限NumericUpDown"
        Me.CP比值平衡法不介於3下限NumericUpDown.Size = New System.Drawing.Size(82, 22)
        Me.CP比值平衡法不介於3下限NumericUpDown.TabIndex = 417
        Me.CP比值平衡法不介於3下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP比值平衡法不介於3下限NumericUpDown.ThousandsSeparator = True
        Me.CP比值平衡法不介於3下限NumericUpDown.Value = New Decimal(New Integer() {3, 0, 0, 65536})
        '
        'CP比值平衡法不介於2優先平價內CheckBox
        '
        Me.CP比值平衡法不介於2優先平價內CheckBox.AutoSize = True
        Me.CP比值平衡法不介於2優先平價內CheckBox.Checked = True
        Me.CP比值平衡法不介於2優先平價內CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CP比值平衡法不介於2優先平價內CheckBox.Location = New System.Drawing.Point(1194, 157)
        Me.CP比值平衡法不介於2優先平價內CheckBox.Name = "CP比值平衡法不介於2優先平價內CheckBox"
        Me.CP比值平衡法不介於2優先平價內CheckBox.Size = New System.Drawing.Size(96, 16)
        Me.CP比值平衡法不介於2優先平價內CheckBox.TabIndex = 416
        Me.CP比值平衡法不介於2優先平價內CheckBox.Text = "優先平倉價內"
        Me.CP比值平衡法不介於2優先平價內CheckBox.UseVisualStyleBackColor = True
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.Location = New System.Drawing.Point(1164, 160)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(17, 12)
        Me.Label321.TabIndex = 415
        Me.Label321.Text = "口"
        '
        'CP比值平衡法不介於2口數bNumericUpDown
        '
        Me.CP比值平衡法不介於2口數bNumericUpDown.Location = New System.Drawing.Point(1092, 155)
        Me.CP比值平衡法不介於2口數bNumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.CP比值平衡法不介於2口數bNumericUpDown.Name = "CP比值平衡法不介於2口數bNumericUpDown"
        Me.CP比值平衡法不介於2口數bNumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.CP比值平衡法不介於2口數bNumericUpDown.TabIndex = 414
        Me.CP比值平衡法不介於2口數bNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP比值平衡法不介於2口數bNumericUpDown.ThousandsSeparator = True
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.Location = New System.Drawing.Point(1054, 160)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(29, 12)
        Me.Label322.TabIndex = 413
        Me.Label322.Text = "買進"
        '
        'CP比值平衡法不介於2價位bComboBox
        '
        Me.CP比值平衡法不介於2價位bComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CP比值平衡法不介於2價位bComboBox.FormattingEnabled = True
        Me.CP比值平衡法不介於2價位bComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.CP比值平衡法不介於2價位bComboBox.Location = New System.Drawing.Point(950, 155)
        Me.CP比值平衡法不介於2價位bComboBox.Name = "CP比值平衡法不介於2價位bComboBox"
        Me.CP比值平衡法不介於2價位bComboBox.Size = New System.Drawing.Size(92, 20)
        Me.CP比值平衡法不介於2價位bComboBox.TabIndex = 412
        '
        'CP比值平衡法不介於2檔位bComboBox
        '
        Me.CP比值平衡法不介於2檔位bComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CP比值平衡法不介於2檔位bComboBox.FormattingEnabled = True
        Me.CP比值平衡法不介於2檔位bComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.CP比值平衡法不介於2檔位bComboBox.Location = New System.Drawing.Point(803, 155)
        Me.CP比值平衡法不介於2檔位bComboBox.Name = "CP比值平衡法不介於2檔位bComboBox"
        Me.CP比值平衡法不介於2檔位bComboBox.Size = New System.Drawing.Size(132, 20)
        Me.CP比值平衡法不介於2檔位bComboBox.TabIndex = 411
        '
        'Label323
        '
        Me.Label323.AutoSize = True
        Me.Label323.Location = New System.Drawing.Point(720, 160)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(77, 12)
        Me.Label323.TabIndex = 410
        Me.Label323.Text = "口及買側深至"
        '
        'CP比值平衡法不介於2口數aNumericUpDown
        '
        Me.CP比值平衡法不介於2口數aNumericUpDown.Location = New System.Drawing.Point(650, 155)
        Me.CP比值平衡法不介於2口數aNumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.CP比值平衡法不介於2口數aNumericUpDown.Name = "CP比值平衡法不介於2口數aNumericUpDown"
        Me.CP比值平衡法不介於2口數aNumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.CP比值平衡法不介於2口數aNumericUpDown.TabIndex = 409
        Me.CP比值平衡法不介於2口數aNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP比值平衡法不介於2口數aNumericUpDown.ThousandsSeparator = True
        Me.CP比值平衡法不介於2口數aNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label324
        '
        Me.Label324.AutoSize = True
        Me.Label324.Location = New System.Drawing.Point(615, 160)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(29, 12)
        Me.Label324.TabIndex = 408
        Me.Label324.Text = "賣出"
        '
        'CP比值平衡法不介於2檔位aComboBox
        '
        Me.CP比值平衡法不介於2檔位aComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CP比值平衡法不介於2檔位aComboBox.FormattingEnabled = True
        Me.CP比值平衡法不介於2檔位aComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.CP比值平衡法不介於2檔位aComboBox.Location = New System.Drawing.Point(376, 155)
        Me.CP比值平衡法不介於2檔位aComboBox.Name = "CP比值平衡法不介於2檔位aComboBox"
        Me.CP比值平衡法不介於2檔位aComboBox.Size = New System.Drawing.Size(132, 20)
        Me.CP比值平衡法不介於2檔位aComboBox.TabIndex = 407
        '
        'Label325
        '
        Me.Label325.AutoSize = True
    End Sub

End Class
