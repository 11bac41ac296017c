Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.GroupBox32.Controls.Add(Me.設定顯示閃電清倉CheckBox)
        Me.GroupBox32.Controls.Add(Me.設定顯示減碼策略CheckBox)
        Me.GroupBox32.Controls.Add(Me.設定顯示加碼策略CheckBox)
        Me.GroupBox32.Controls.Add(Me.設定顯示花式下單CheckBox)
        Me.GroupBox32.Controls.Add(Me.設定顯示指定清倉3CheckBox)
        Me.GroupBox32.Controls.Add(Me.設定顯示指定清倉2CheckBox)
        Me.GroupBox32.Controls.Add(Me.設定顯示指定清倉1CheckBox)
        Me.GroupBox32.Controls.Add(Me.設定顯示穩步清倉CheckBox)
        Me.GroupBox32.Controls.Add(Me.設定顯示雙賣建倉CheckBox)
        Me.GroupBox32.Controls.Add(Me.設定顯示CP比值平衡法CheckBox)
        Me.GroupBox32.Controls.Add(Me.設定顯示點數試算CheckBox)
        Me.GroupBox32.Controls.Add(Me.設定顯示Put總點數管控CheckBox)
        Me.GroupBox32.Controls.Add(Me.設定顯示Call總點數管控CheckBox)
        Me.GroupBox32.Controls.Add(Me.設定顯示保證金回收2CheckBox)
        Me.GroupBox32.Controls.Add(Me.設定顯示保證金回收CheckBox)
        Me.GroupBox32.Location = New System.Drawing.Point(1115, 19)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(245, 298)
        Me.GroupBox32.TabIndex = 478
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "頁籤顯示設定(隱藏項目總開關恆關閉)"
        '
        '設定顯示雙買建倉CheckBox
        '
        Me.設定顯示雙買建倉CheckBox.AutoSize = True
        Me.設定顯示雙買建倉CheckBox.Location = New System.Drawing.Point(14, 177)
        Me.設定顯示雙買建倉CheckBox.Name = "設定顯示雙買建倉CheckBox"
        Me.設定顯示雙買建倉CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.設定顯示雙買建倉CheckBox.TabIndex = 18
        Me.設定顯示雙買建倉CheckBox.Text = "雙買建倉"
        Me.設定顯示雙買建倉CheckBox.UseVisualStyleBackColor = True
        '
        '設定顯示花式下單2CheckBox
        '
        Me.設定顯示花式下單2CheckBox.AutoSize = True
        Me.設定顯示花式下單2CheckBox.Location = New System.Drawing.Point(132, 45)
        Me.設定顯示花式下單2CheckBox.Name = "設定顯示花式下單2CheckBox"
        Me.設定顯示花式下單2CheckBox.Size = New System.Drawing.Size(90, 16)
        Me.設定顯示花式下單2CheckBox.TabIndex = 17
        Me.設定顯示花式下單2CheckBox.Text = "花式下單法2"
        Me.設定顯示花式下單2CheckBox.UseVisualStyleBackColor = True
        '
        '設定顯示減碼策略2CheckBox
        '
        Me.設定顯示減碼策略2CheckBox.AutoSize = True
        Me.設定顯示減碼策略2CheckBox.Location = New System.Drawing.Point(132, 155)
        Me.設定顯示減碼策略2CheckBox.Name = "設定顯示減碼策略2CheckBox"
        Me.設定顯示減碼策略2CheckBox.Size = New System.Drawing.Size(78, 16)
        Me.設定顯示減碼策略2CheckBox.TabIndex = 16
        Me.設定顯示減碼策略2CheckBox.Text = "減碼策略2"
        Me.設定顯示減碼策略2CheckBox.UseVisualStyleBackColor = True
        '
        '設定顯示加碼策略2CheckBox
        '
        Me.設定顯示加碼策略2CheckBox.AutoSize = True
        Me.設定顯示加碼策略2CheckBox.Location = New System.Drawing.Point(132, 133)
        Me.設定顯示加碼策略2CheckBox.Name = "設定顯示加碼策略2CheckBox"
        Me.設定顯示加碼策略2CheckBox.Size = New System.Drawing.Size(78, 16)
        Me.設定顯示加碼策略2CheckBox.TabIndex = 15
        Me.設定顯示加碼策略2CheckBox.Text = "加碼策略2"
        Me.設定顯示加碼策略2CheckBox.UseVisualStyleBackColor = True
        '
        '設定顯示閃電清倉CheckBox
        '
        Me.設定顯示閃電清倉CheckBox.AutoSize = True
        Me.設定顯示閃電清倉CheckBox.Location = New System.Drawing.Point(132, 111)
        Me.設定顯示閃電清倉CheckBox.Name = "設定顯示閃電清倉CheckBox"
        Me.設定顯示閃電清倉CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.設定顯示閃電清倉CheckBox.TabIndex = 14
        Me.設定顯示閃電清倉CheckBox.Text = "閃電清倉"
        Me.設定顯示閃電清倉CheckBox.UseVisualStyleBackColor = True
        '
        '設定顯示減碼策略CheckBox
        '
        Me.設定顯示減碼策略CheckBox.AutoSize = True
        Me.設定顯示減碼策略CheckBox.Location = New System.Drawing.Point(132, 89)
        Me.設定顯示減碼策略CheckBox.Name = "設定顯示減碼策略CheckBox"
        Me.設定顯示減碼策略CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.設定顯示減碼策略CheckBox.TabIndex = 13
        Me.設定顯示減碼策略CheckBox.Text = "減碼策略"
        Me.設定顯示減碼策略CheckBox.UseVisualStyleBackColor = True
        '
        '設定顯示加碼策略CheckBox
        '
        Me.設定顯示加碼策略CheckBox.AutoSize = True
        Me.設定顯示加碼策略CheckBox.Location = New System.Drawing.Point(132, 67)
        Me.設定顯示加碼策略CheckBox.Name = "設定顯示加碼策略CheckBox"
        Me.設定顯示加碼策略CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.設定顯示加碼策略CheckBox.TabIndex = 12
        Me.設定顯示加碼策略CheckBox.Text = "加碼策略"
        Me.設定顯示加碼策略CheckBox.UseVisualStyleBackColor = True
        '
        '設定顯示花式下單CheckBox
        '
        Me.設定顯示花式下單CheckBox.AutoSize = True
        Me.設定顯示花式下單CheckBox.Location = New System.Drawing.Point(132, 23)
        Me.設定顯示花式下單CheckBox.Name = "設定顯示花式下單CheckBox"
        Me.設定顯示花式下單CheckBox.Size = New System.Drawing.Size(84, 16)
        Me.設定顯示花式下單CheckBox.TabIndex = 11
        Me.設定顯示花式下單CheckBox.Text = "花式下單法"
        Me.設定顯示花式下單CheckBox.UseVisualStyleBackColor = True
        '
        '設定顯示指定清倉3CheckBox
        '
        Me.設定顯示指定清倉3CheckBox.AutoSize = True
        Me.設定顯示指定清倉3CheckBox.Location = New System.Drawing.Point(14, 265)
        Me.設定顯示指定清倉3CheckBox.Name = "設定顯示指定清倉3CheckBox"
        Me.設定顯示指定清倉3CheckBox.Size = New System.Drawing.Size(78, 16)
        Me.設定顯示指定清倉3CheckBox.TabIndex = 10
        Me.設定顯示指定清倉3CheckBox.Text = "指定清倉3"
        Me.設定顯示指定清倉3CheckBox.UseVisualStyleBackColor = True
        '
        '設定顯示指定清倉2CheckBox
        '
        Me.設定顯示指定清倉2CheckBox.AutoSize = True
        Me.設定顯示指定清倉2CheckBox.Location = New System.Drawing.Point(14, 243)
        Me.設定顯示指定清倉2CheckBox.Name = "設定顯示指定清倉2CheckBox"
        Me.設定顯示指定清倉2CheckBox.Size = New System.Drawing.Size(78, 16)
        Me.設定顯示指定清倉2CheckBox.TabIndex = 9
        Me.設定顯示指定清倉2CheckBox.Text = "指定清倉2"
        Me.設定顯示指定清倉2CheckBox.UseVisualStyleBackColor = True
        '
        '設定顯示指定清倉1CheckBox
        '
        Me.設定顯示指定清倉1CheckBox.AutoSize = True
        Me.設定顯示指定清倉1CheckBox.Location = New System.Drawing.Point(14, 221)
        Me.設定顯示指定清倉1CheckBox.Name = "設定顯示指定清倉1CheckBox"
        Me.設定顯示指定清倉1CheckBox.Size = New System.Drawing.Size(78, 16)
        Me.設定顯示指定清倉1CheckBox.TabIndex = 8
        Me.設定顯示指定清倉1CheckBox.Text = "指定清倉1"
        Me.設定顯示指定清倉1CheckBox.UseVisualStyleBackColor = True
        '
        '設定顯示穩步清倉CheckBox
        '
        Me.設定顯示穩步清倉CheckBox.AutoSize = True
        Me.設定顯示穩步清倉CheckBox.Checked = True
        Me.設定顯示穩步清倉CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.設定顯示穩步清倉CheckBox.Location = New System.Drawing.Point(14, 199)
        Me.設定顯示穩步清倉CheckBox.Name = "設定顯示穩步清倉CheckBox"
        Me.設定顯示穩步清倉CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.設定顯示穩步清倉CheckBox.TabIndex = 7
        Me.設定顯示穩步清倉CheckBox.Text = "穩步清倉"
        Me.設定顯示穩步清倉CheckBox.UseVisualStyleBackColor = True
        '
        '設定顯示雙賣建倉CheckBox
        '
        Me.設定顯示雙賣建倉CheckBox.AutoSize = True
        Me.設定顯示雙賣建倉CheckBox.Checked = True
        Me.設定顯示雙賣建倉CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.設定顯示雙賣建倉CheckBox.Location = New System.Drawing.Point(14, 155)
        Me.設定顯示雙賣建倉CheckBox.Name = "設定顯示雙賣建倉CheckBox"
        Me.設定顯示雙賣建倉CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.設定顯示雙賣建倉CheckBox.TabIndex = 6
        Me.設定顯示雙賣建倉CheckBox.Text = "雙賣建倉"
        Me.設定顯示雙賣建倉CheckBox.UseVisualStyleBackColor = True
        '
        '設定顯示CP比值平衡法CheckBox
        '
        Me.設定顯示CP比值平衡法CheckBox.AutoSize = True
        Me.設定顯示CP比值平衡法CheckBox.Checked = True
        Me.設定顯示CP比值平衡法CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.設定顯示CP比值平衡法CheckBox.Location = New System.Drawing.Point(14, 133)
        Me.設定顯示CP比值平衡法CheckBox.Name = "設定顯示CP比值平衡法CheckBox"
        Me.設定顯示CP比值平衡法CheckBox.Size = New System.Drawing.Size(98, 16)
        Me.設定顯示CP比值平衡法CheckBox.TabIndex = 5
        Me.設定顯示CP比值平衡法CheckBox.Text = "CP比值平衡法"
        Me.設定顯示CP比值平衡法CheckBox.UseVisualStyleBackColor = True
        '
        '設定顯示點數試算CheckBox
        '
        Me.設定顯示點數試算CheckBox.AutoSize = True
        Me.設定顯示點數試算CheckBox.Location = New System.Drawing.Point(14, 111)
        Me.設定顯示點數試算CheckBox.Name = "設定顯示點數試算CheckBox"
        Me.設定顯示點數試算CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.設定顯示點數試算CheckBox.TabIndex = 4
        Me.設定顯示點數試算CheckBox.Text = "點數試算"
        Me.設定顯示點數試算CheckBox.UseVisualStyleBackColor = True
        '
        '設定顯示Put總點數管控CheckBox
        '
        Me.設定顯示Put總點數管控CheckBox.AutoSize = True
        Me.設定顯示Put總點數管控CheckBox.Location = New System.Drawing.Point(14, 89)
        Me.設定顯示Put總點數管控CheckBox.Name = "設定顯示Put總點數管控CheckBox"
        Me.設定顯示Put總點數管控CheckBox.Size = New System.Drawing.Size(99, 16)
        Me.設定顯示Put總點數管控CheckBox.TabIndex = 3
        Me.設定顯示Put總點數管控CheckBox.Text = "Put總點數管控"
        Me.設定顯示Put總點數管控CheckBox.UseVisualStyleBackColor = True
        '
        '設定顯示Call總點數管控CheckBox
        '
        Me.設定顯示Call總點數管控CheckBox.AutoSize = True
        Me.設定顯示Call總點數管控CheckBox.Location = New System.Drawing.Point(14, 67)
        Me.設定顯示Call總點數管控CheckBox.Name = "設定顯示Call總點數管控CheckBox"
        Me.設定顯示Call總點數管控CheckBox.Size = New System.Drawing.Size(103, 16)
        Me.設定顯示Call總點數管控CheckBox.TabIndex = 2
        Me.設定顯示Call總點數管控CheckBox.Text = "Call總點數管控"
        Me.設定顯示Call總點數管控CheckBox.UseVisualStyleBackColor = True
        '
        '設定顯示保證金回收2CheckBox
        '
        Me.設定顯示保證金回收2CheckBox.AutoSize = True
        Me.設定顯示保證金回收2CheckBox.Location = New System.Drawing.Point(14, 45)
        Me.設定顯示保證金回收2CheckBox.Name = "設定顯示保證金回收2CheckBox"
        Me.設定顯示保證金回收2CheckBox.Size = New System.Drawing.Size(90, 16)
        Me.設定顯示保證金回收2CheckBox.TabIndex = 1
        Me.設定顯示保證金回收2CheckBox.Text = "保證金回收2"
        Me.設定顯示保證金回收2CheckBox.UseVisualStyleBackColor = True
        '
        '設定顯示保證金回收CheckBox
        '
        Me.設定顯示保證金回收CheckBox.AutoSize = True
        Me.設定顯示保證金回收CheckBox.Location = New System.Drawing.Point(14, 23)
        Me.設定顯示保證金回收CheckBox.Name = "設定顯示保證金回收CheckBox"
        Me.設定顯示保證金回收CheckBox.Size = New System.Drawing.Size(84, 16)
        Me.設定顯示保證金回收CheckBox.TabIndex = 0
        Me.設定顯示保證金回收CheckBox.Text = "保證金回收"
        Me.設定顯示保證金回收CheckBox.UseVisualStyleBackColor = True
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(146, 244)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(99, 12)
        Me.Label170.TabIndex = 458
        Me.Label170.Text = "秒紀錄Google表單"
        '
        '設定GS紀錄秒數NumericUpDown
        '
        Me.設定GS紀錄秒數NumericUpDown.Location = New System.Drawing.Point(71, 240)
        Me.設定GS紀錄秒數NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.設定GS紀錄秒數NumericUpDown.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.設定GS紀錄秒數NumericUpDown.Name = "設定GS紀錄秒數NumericUpDown"
        Me.設定GS紀錄秒數NumericUpDown.Size = New System.Drawing.Size(69, 22)
        Me.設定GS紀錄秒數NumericUpDown.TabIndex = 457
        Me.設定GS紀錄秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.設定GS紀錄秒數NumericUpDown.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(48, 244)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(17, 12)
        Me.Label37.TabIndex = 456
        Me.Label37.Text = "每"
        '
        '設定庫存回報CheckBox
        '
        Me.設定庫存回報CheckBox.AutoSize = True
        Me.設定庫存回報CheckBox.Location = New System.Drawing.Point(104, 158)
        Me.設定庫存回報CheckBox.Name = "設定庫存回報CheckBox"
        Me.設定庫存回報CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.設定庫存回報CheckBox.TabIndex = 455
        Me.設定庫存回報CheckBox.Text = "庫存回報"
        Me.設定庫存回報CheckBox.UseVisualStyleBackColor = True
        '
        '設定T報價及權益總值CheckBox
        '
        Me.設定T報價及權益總值CheckBox.AutoSize = True
        Me.設定T報價及權益總值CheckBox.Location = New System.Drawing.Point(104, 136)
        Me.設定T報價及權益總值CheckBox.Name = "設定T報價及權益總值CheckBox"
        Me.設定T報價及權益總值CheckBox.Size = New System.Drawing.Size(151, 16)
        Me.設定T報價及權益總值CheckBox.TabIndex = 454
        Me.設定T報價及權益總值CheckBox.Text = "T字報價及權益總值回報"
        Me.設定T報價及權益總值CheckBox.UseVisualStyleBackColor = True
        '
        '設定TelegramButton
        '
        Me.設定TelegramButton.Location = New System.Drawing.Point(118, 106)
        Me.設定TelegramButton.Name = "設定TelegramButton"
        Me.設定TelegramButton.Size = New System.Drawing.Size(140, 23)
        Me.設定TelegramButton.TabIndex = 453
        Me.設定TelegramButton.Text = "設定TELEGRAM"
        Me.設定TelegramButton.UseVisualStyleBackColor = True
        '
        '設定定時啟動時間DateTimePicker
        '
        Me.設定定時啟動時間DateTimePicker.CustomFormat = "HH:mm:ss"
        Me.設定定時啟動時間DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.設定定時啟動時間DateTimePicker.Location = New System.Drawing.Point(959, 297)
        Me.設定定時啟動時間DateTimePicker.Name = "設定定時啟動時間DateTimePicker"
        Me.設定定時啟動時間DateTimePicker.ShowUpDown = True
        Me.設定定時啟動時間DateTimePicker.Size = New System.Drawing.Size(116, 22)
        Me.設定定時啟動時間DateTimePicker.TabIndex = 452
        '
        '設定定時重啟CheckBox
        '
        Me.設定定時重啟CheckBox.AutoSize = True
        Me.設定定時重啟CheckBox.Location = New System.Drawing.Point(887, 301)
        Me.設定定時重啟CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.設定定時重啟CheckBox.Name = "設定定時重啟CheckBox"
        Me.設定定時重啟CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.設定定時重啟CheckBox.TabIndex = 171
        Me.設定定時重啟CheckBox.Text = "定時重啟"
        Me.設定定時重啟CheckBox.UseVisualStyleBackColor = True
        '
        '設定價平是否置中CheckBox
        '
        Me.設定價平是否置中CheckBox.AutoSize = True
        Me.設定價平是否置中CheckBox.Checked = True
        Me.設定價平是否置中CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.設定價平是否置中CheckBox.Location = New System.Drawing.Point(887, 271)
        Me.設定價平是否置中CheckBox.Name = "設定價平是否置中CheckBox"
        Me.設定價平是否置中CheckBox.Size = New System.Drawing.Size(156, 16)
        Me.設定價平是否置中CheckBox.TabIndex = 170
        Me.設定價平是否置中CheckBox.Text = "設定每20秒價平自動置中"
        Me.設定價平是否置中CheckBox.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(885, 241)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(113, 12)
        Me.Label63.TabIndex = 168
        Me.Label63.Text = "第一階段組單點數："
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(1050, 210)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(29, 12)
        Me.Label62.TabIndex = 167
        Me.Label62.Text = "秒鐘"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(1050, 184)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(29, 12)
        Me.Label61.TabIndex = 166
        Me.Label61.Text = "秒鐘"
        '
        '設定暖機時間秒NumericUpDown
        '
        Me.設定暖機時間秒NumericUpDown.Location = New System.Drawing.Point(988, 204)
        Me.設定暖機時間秒NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.設定暖機時間秒NumericUpDown.Name = "設定暖機時間秒NumericUpDown"
        Me.設定暖機時間秒NumericUpDown.Size = New System.Drawing.Size(56, 22)
        Me.設定暖機時間秒NumericUpDown.TabIndex = 165
        Me.設定暖機時間秒NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.設定暖機時間秒NumericUpDown.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(897, 211)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(89, 12)
        Me.Label60.TabIndex = 164
        Me.Label60.Text = "啟動暖機時間："
        '
        '設定組拆單間隔秒數NumericUpDown
        '
        Me.設定組拆單間隔秒數NumericUpDown.Location = New System.Drawing.Point(988, 178)
        Me.設定組拆單間隔秒數NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.設定組拆單間隔秒數NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.設定組拆單間隔秒數NumericUpDown.Name = "設定組拆單間隔秒數NumericUpDown"
        Me.設定組拆單間隔秒數NumericUpDown.Size = New System.Drawing.Size(56, 22)
        Me.設定組拆單間隔秒數NumericUpDown.TabIndex = 163
        Me.設定組拆單間隔秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.設定組拆單間隔秒數NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(885, 185)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(101, 12)
        Me.Label59.TabIndex = 162
        Me.Label59.Text = "重組單下單間距："
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(982, 158)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(89, 12)
        Me.Label58.TabIndex = 161
        Me.Label58.Text = "分鐘之內不監盤"
        '
        '設定開盤不下分NumericUpDown
        '
        Me.設定開盤不下分NumericUpDown.Location = New System.Drawing.Point(920, 152)
        Me.設定開盤不下分NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.設定開盤不下分NumericUpDown.Name = "設定開盤不下分NumericUpDown"
        Me.設定開盤不下分NumericUpDown.Size = New System.Drawing.Size(56, 22)
        Me.設定開盤不下分NumericUpDown.TabIndex = 160
        Me.設定開盤不下分NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.設定開盤不下分NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(885, 158)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(29, 12)
        Me.Label57.TabIndex = 159
        Me.Label57.Text = "開盤"
        '
        '設定結算日停止監盤DateTimePicker
        '
        Me.設定結算日停止監盤DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.設定結算日停止監盤DateTimePicker.Location = New System.Drawing.Point(424, 158)
        Me.設定結算日停止監盤DateTimePicker.Name = "設定結算日停止監盤DateTimePicker"
        Me.設定結算日停止監盤DateTimePicker.ShowCheckBox = True
        Me.設定結算日停止監盤DateTimePicker.ShowUpDown = True
        Me.設定結算日停止監盤DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.設定結算日停止監盤DateTimePicker.TabIndex = 158
        Me.設定結算日停止監盤DateTimePicker.Value = New Date(2025, 5, 19, 13, 15, 10, 0)
        '
        '設定強制發通知時間4DateTimePicker
        '
        Me.設定強制發通知時間4DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.設定強制發通知時間4DateTimePicker.Location = New System.Drawing.Point(887, 124)
        Me.設定強制發通知時間4DateTimePicker.Name = "設定強制發通知時間4DateTimePicker"
        Me.設定強制發通知時間4DateTimePicker.ShowCheckBox = True
        Me.設定強制發通知時間4DateTimePicker.ShowUpDown = True
        Me.設定強制發通知時間4DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.設定強制發通知時間4DateTimePicker.TabIndex = 157
        Me.設定強制發通知時間4DateTimePicker.Value = New Date(2025, 5, 19, 4, 58, 59, 0)
        '
        '設定強制發通知時間3DateTimePicker
        '
        Me.設定強制發通知時間3DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.設定強制發通知時間3DateTimePicker.Location = New System.Drawing.Point(887, 95)
        Me.設定強制發通知時間3DateTimePicker.Name = "設定強制發通知時間3DateTimePicker"
        Me.設定強制發通知時間3DateTimePicker.ShowCheckBox = True
        Me.設定強制發通知時間3DateTimePicker.ShowUpDown = True
        Me.設定強制發通知時間3DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.設定強制發通知時間3DateTimePicker.TabIndex = 156
        Me.設定強制發通知時間3DateTimePicker.Value = New Date(2025, 5, 19, 15, 1, 1, 0)
        '
        '設定強制發通知時間2DateTimePicker
        '
        Me.設定強制發通知時間2DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.設定強制發通知時間2DateTimePicker.Location = New System.Drawing.Point(887, 66)
        Me.設定強制發通知時間2DateTimePicker.Name = "設定強制發通知時間2DateTimePicker"
        Me.設定強制發通知時間2DateTimePicker.ShowCheckBox = True
        Me.設定強制發通知時間2DateTimePicker.ShowUpDown = True
        Me.設定強制發通知時間2DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.設定強制發通知時間2DateTimePicker.TabIndex = 155
        Me.設定強制發通知時間2DateTimePicker.Value = New Date(2025, 5, 19, 13, 44, 50, 0)
        '
        '設定強制發通知時間1DateTimePicker
        '
        Me.設定強制發通知時間1DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.設定強制發通知時間1DateTimePicker.Location = New System.Drawing.Point(887, 37)
        Me.設定強制發通知時間1DateTimePicker.Name = "設定強制發通知時間1DateTimePicker"
        Me.設定強制發通知時間1DateTimePicker.ShowCheckBox = True
        Me.設定強制發通知時間1DateTimePicker.ShowUpDown = True
        Me.設定強制發通知時間1DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.設定強制發通知時間1DateTimePicker.TabIndex = 154
        Me.設定強制發通知時間1DateTimePicker.Value = New Date(2025, 5, 19, 8, 46, 10, 0)
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(913, 19)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(89, 12)
        Me.Label56.TabIndex = 153
        Me.Label56.Text = "強制發通知時間"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(461, 242)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(125, 12)
        Me.Label55.TabIndex = 152
        Me.Label55.Text = "秒鐘更新一次即時庫存"
        Me.Label55.Visible = False
        '
        '設定更新庫存秒NumericUpDown
        '
        Me.設定更新庫存秒NumericUpDown.Location = New System.Drawing.Point(388, 237)
        Me.設定更新庫存秒NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.設定更新庫存秒NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.設定更新庫存秒NumericUpDown.Name = "設定更新庫存秒NumericUpDown"
        Me.設定更新庫存秒NumericUpDown.Size = New System.Drawing.Size(67, 22)
        Me.設定更新庫存秒NumericUpDown.TabIndex = 151
        Me.設定更新庫存秒NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.設定更新庫存秒NumericUpDown.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.設定更新庫存秒NumericUpDown.Visible = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(365, 242)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(17, 12)
        Me.Label54.TabIndex = 150
        Me.Label54.Text = "每"
        Me.Label54.Visible = False
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(506, 216)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(113, 12)
        Me.Label52.TabIndex = 149
        Me.Label52.Text = "分鐘後嘗試重啟程式"
        '
        '設定重啟程式分NumericUpDown
        '
        Me.設定重啟程式分NumericUpDown.Location = New System.Drawing.Point(447, 211)
        Me.設定重啟程式分NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.設定重啟程式分NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.設定重啟程式分NumericUpDown.Name = "設定重啟程式分NumericUpDown"
        Me.設定重啟程式分NumericUpDown.Size = New System.Drawing.Size(53, 22)
        Me.設定重啟程式分NumericUpDown.TabIndex = 148
        Me.設定重啟程式分NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.設定重啟程式分NumericUpDown.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(365, 216)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(77, 12)
        Me.Label53.TabIndex = 147
        Me.Label53.Text = "連線報時落後"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(506, 190)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(89, 12)
        Me.Label51.TabIndex = 146
        Me.Label51.Text = "分鐘後暫停下單"
        '
        '設定停止下單分NumericUpDown
        '
        Me.設定停止下單分NumericUpDown.Location = New System.Drawing.Point(447, 185)
        Me.設定停止下單分NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.設定停止下單分NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.設定停止下單分NumericUpDown.Name = "設定停止下單分NumericUpDown"
        Me.設定停止下單分NumericUpDown.Size = New System.Drawing.Size(53, 22)
        Me.設定停止下單分NumericUpDown.TabIndex = 145
        Me.設定停止下單分NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.設定停止下單分NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(365, 190)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(77, 12)
        Me.Label50.TabIndex = 144
        Me.Label50.Text = "連線報時落後"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(582, 164)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(77, 12)
        Me.Label49.TabIndex = 143
        Me.Label49.Text = "起，停止監盤"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(365, 164)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(53, 12)
        Me.Label48.TabIndex = 142
        Me.Label48.Text = "結算日的"
        '
        '設定刪單秒數NumericUpDown
        '
        Me.設定刪單秒數NumericUpDown.Location = New System.Drawing.Point(547, 102)
        Me.設定刪單秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.設定刪單秒數NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.設定刪單秒數NumericUpDown.Name = "設定刪單秒數NumericUpDown"
        Me.設定刪單秒數NumericUpDown.Size = New System.Drawing.Size(87, 22)
        Me.設定刪單秒數NumericUpDown.TabIndex = 138
        Me.設定刪單秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.設定刪單秒數NumericUpDown.Value = New Decimal(New Integer() {3600, 0, 0, 0})
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(394, 134)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(243, 12)
        Me.Label46.TabIndex = 137
        Me.Label46.Text = "秒鐘將未成交的委託予以取消 (Only手動下單)"
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Checked = True
        Me.CheckBox29.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox29.Enabled = False
        Me.CheckBox29.Location = New System.Drawing.Point(367, 107)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(174, 16)
        Me.CheckBox29.TabIndex = 136
        Me.CheckBox29.Text = "啟用追回  凡ROD單，掛單後"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        '設定紀錄間距NumericUpDown
        '
        Me.設定紀錄間距NumericUpDown.Location = New System.Drawing.Point(437, 69)
        Me.設定紀錄間距NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.設定紀錄間距NumericUpDown.Name = "設定紀錄間距NumericUpDown"
        Me.設定紀錄間距NumericUpDown.Size = New System.Drawing.Size(153, 22)
        Me.設定紀錄間距NumericUpDown.TabIndex = 133
        Me.設定紀錄間距NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.設定紀錄間距NumericUpDown.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        '設定啟用自動記錄ComboBox
        '
        Me.設定啟用自動記錄ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.設定啟用自動記錄ComboBox.FormattingEnabled = True
        Me.設定啟用自動記錄ComboBox.Items.AddRange(New Object() {"啟動", "不啟動"})
        Me.設定啟用自動記錄ComboBox.Location = New System.Drawing.Point(437, 41)
        Me.設定啟用自動記錄ComboBox.Name = "設定啟用自動記錄ComboBox"
        Me.設定啟用自動記錄ComboBox.Size = New System.Drawing.Size(153, 20)
        Me.設定啟用自動記錄ComboBox.TabIndex = 132
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(345, 75)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(85, 12)
        Me.Label43.TabIndex = 129
        Me.Label43.Text = "紀錄間距(分)："
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(341, 47)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(89, 12)
        Me.Label42.TabIndex = 128
        Me.Label42.Text = "啟用自動記錄："
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(444, 19)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(77, 12)
        Me.Label41.TabIndex = 127
        Me.Label41.Text = "歷史紀錄設置"
        '
        '設定GoogleSheetButton
        '
        Me.設定GoogleSheetButton.Location = New System.Drawing.Point(132, 211)
        Me.設定GoogleSheetButton.Name = "設定GoogleSheetButton"
        Me.設定GoogleSheetButton.Size = New System.Drawing.Size(126, 23)
        Me.設定GoogleSheetButton.TabIndex = 126
        Me.設定GoogleSheetButton.Text = "設定Google表單"
        Me.設定GoogleSheetButton.UseVisualStyleBackColor = True
        '
        '設定策略名稱TextBox
        '
        Me.設定策略名稱TextBox.Location = New System.Drawing.Point(131, 183)
        Me.設定策略名稱TextBox.Name = "設定策略名稱TextBox"
        Me.設定策略名稱TextBox.Size = New System.Drawing.Size(126, 22)
        Me.設定策略名稱TextBox.TabIndex = 125
        Me.設定策略名稱TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(39, 189)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(89, 12)
        Me.Label40.TabIndex = 124
        Me.Label40.Text = "程式策略名稱："
        '
        '設定成交回報CheckBox
        '
        Me.設定成交回報CheckBox.AutoSize = True
        Me.設定成交回報CheckBox.Location = New System.Drawing.Point(19, 159)
        Me.設定成交回報CheckBox.Name = "設定成交回報CheckBox"
        Me.設定成交回報CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.設定成交回報CheckBox.TabIndex = 123
        Me.設定成交回報CheckBox.Text = "成交回報"
        Me.設定成交回報CheckBox.UseVisualStyleBackColor = True
        '
        '設定委託回報CheckBox
        '
        Me.設定委託回報CheckBox.AutoSize = True
        Me.設定委託回報CheckBox.Location = New System.Drawing.Point(19, 137)
        Me.設定委託回報CheckBox.Name = "設定委託回報CheckBox"
        Me.設定委託回報CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.設定委託回報CheckBox.TabIndex = 122
        Me.設定委託回報CheckBox.Text = "委託回報"
        Me.設定委託回報CheckBox.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Enabled = False
        Me.Button29.Location = New System.Drawing.Point(13, 106)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(99, 23)
        Me.Button29.TabIndex = 121
        Me.Button29.Text = "取得權杖"
        Me.Button29.UseVisualStyleBackColor = True
        Me.Button29.Visible = False
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(132, 78)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(126, 22)
        Me.TextBox23.TabIndex = 120
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox23.Visible = False
        '
        '設定發訊間距NumericUpDown
        '
        Me.設定發訊間距NumericUpDown.Location = New System.Drawing.Point(131, 41)
        Me.設定發訊間距NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.設定發訊間距NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.設定發訊間距NumericUpDown.Name = "設定發訊間距NumericUpDown"
        Me.設定發訊間距NumericUpDown.Size = New System.Drawing.Size(126, 22)
        Me.設定發訊間距NumericUpDown.TabIndex = 117
        Me.設定發訊間距NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.設定發訊間距NumericUpDown.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(49, 84)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(79, 12)
        Me.Label39.TabIndex = 116
        Me.Label39.Text = "LINE權杖碼："
        Me.Label39.Visible = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(41, 47)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(85, 12)
        Me.Label36.TabIndex = 113
        Me.Label36.Text = "發送間距(分)："
        '
        '設定ApplyButton
        '
        Me.設定ApplyButton.Location = New System.Drawing.Point(132, 12)
        Me.設定ApplyButton.Name = "設定ApplyButton"
        Me.設定ApplyButton.Size = New System.Drawing.Size(50, 23)
        Me.設定ApplyButton.TabIndex = 112
        Me.設定ApplyButton.Text = "APPLY"
        Me.設定ApplyButton.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(44, 19)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(53, 12)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "通知設置"
        '
        'TabPage7
        '
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.Controls.Add(Me.Panel4)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(1447, 255)
        Me.TabPage7.TabIndex = 2
        Me.TabPage7.Text = "保證金回收"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.AutoScroll = True
        Me.Panel4.AutoScrollMinSize = New System.Drawing.Size(700, 400)
        Me.Panel4.Controls.Add(Me.保證金回收重啟總開關狀態ComboBox)
        Me.Panel4.Controls.Add(Me.Label571)
        Me.Panel4.Controls.Add(Me.Label561)
        Me.Panel4.Controls.Add(Me.Label473)
        Me.Panel4.Controls.Add(Me.Label472)
        Me.Panel4.Controls.Add(Me.Label471)
        Me.Panel4.Controls.Add(Me.Label470)
        Me.Panel4.Controls.Add(Me.Label469)
        Me.Panel4.Controls.Add(Me.Label468)
        Me.Panel4.Controls.Add(Me.Label467)
        Me.Panel4.Controls.Add(Me.Label464)
        Me.Panel4.Controls.Add(Me.Label431)
        Me.Panel4.Controls.Add(Me.Label430)
        Me.Panel4.Controls.Add(Me.GroupBox23)
        Me.Panel4.Controls.Add(Me.GroupBox12)
        Me.Panel4.Controls.Add(Me.Label82)
        Me.Panel4.Controls.Add(Me.Label81)
        Me.Panel4.Controls.Add(Me.保證金回收停買Put口數NumericUpDown)
        Me.Panel4.Controls.Add(Me.保證金回收停買Call口數NumericUpDown)
        Me.Panel4.Controls.Add(Me.保證金回收停買PutCheckBox)
        Me.Panel4.Controls.Add(Me.保證金回收停買CallCheckBox)
        Me.Panel4.Controls.Add(Me.保證金回收Put大3點數NumericUpDown)
        Me.Panel4.Controls.Add(Me.保證金回收Put大2點數NumericUpDown)
        Me.Panel4.Controls.Add(Me.保證金回收Put大1點數NumericUpDown)
        Me.Panel4.Controls.Add(Me.保證金回收Call大3點數NumericUpDown)
        Me.Panel4.Controls.Add(Me.保證金回收Call大2點數NumericUpDown)
        Me.Panel4.Controls.Add(Me.保證金回收Call大1點數NumericUpDown)
        Me.Panel4.Controls.Add(Me.保證金回收總開關CheckBox)
        Me.Panel4.Controls.Add(Me.TextBox27)
        Me.Panel4.Controls.Add(Me.保證金回收ApplyButton)
        Me.Panel4.Controls.Add(Me.保證金回收LoadButton)
        Me.Panel4.Controls.Add(Me.保證金回收SaveButton)
        Me.Panel4.Controls.Add(Me.Label103)
        Me.Panel4.Controls.Add(Me.保證金回收Put大3秒數NumericUpDown)
        Me.Panel4.Controls.Add(Me.Label104)
        Me.Panel4.Controls.Add(Me.保證金回收Put大3口數NumericUpDown)
        Me.Panel4.Controls.Add(Me.Label105)
        Me.Panel4.Controls.Add(Me.保證金回收Put大3價位ComboBox)
        Me.Panel4.Controls.Add(Me.Label106)
        Me.Panel4.Controls.Add(Me.保證金回收Put大3檔位ComboBox)
        Me.Panel4.Controls.Add(Me.Label107)
        Me.Panel4.Controls.Add(Me.保證金回收Put大3CheckBox)
        Me.Panel4.Controls.Add(Me.Label98)
        Me.Panel4.Controls.Add(Me.保證金回收Put大2秒數NumericUpDown)
        Me.Panel4.Controls.Add(Me.Label99)
        Me.Panel4.Controls.Add(Me.保證金回收Put大2口數NumericUpDown)
        Me.Panel4.Controls.Add(Me.Label100)
        Me.Panel4.Controls.Add(Me.保證金回收Put大2價位ComboBox)
        Me.Panel4.Controls.Add(Me.Label101)
        Me.Panel4.Controls.Add(Me.保證金回收Put大2檔位ComboBox)
        Me.Panel4.Controls.Add(Me.Label102)
        Me.Panel4.Controls.Add(Me.保證金回收Put大2CheckBox)
        Me.Panel4.Controls.Add(Me.Label93)
        Me.Panel4.Controls.Add(Me.保證金回收Put大1秒數NumericUpDown)
        Me.Panel4.Controls.Add(Me.Label94)
        Me.Panel4.Controls.Add(Me.保證金回收Put大1口數NumericUpDown)
        Me.Panel4.Controls.Add(Me.Label95)
        Me.Panel4.Controls.Add(Me.保證金回收Put大1價位ComboBox)
        Me.Panel4.Controls.Add(Me.Label96)
        Me.Panel4.Controls.Add(Me.保證金回收Put大1檔位ComboBox)
        Me.Panel4.Controls.Add(Me.Label97)
        Me.Panel4.Controls.Add(Me.保證金回收Put大1CheckBox)
        Me.Panel4.Controls.Add(Me.Label88)
        Me.Panel4.Controls.Add(Me.保證金回收Call大3秒數NumericUpDown)
        Me.Panel4.Controls.Add(Me.Label89)
        Me.Panel4.Controls.Add(Me.保證金回收Call大3口數NumericUpDown)
        Me.Panel4.Controls.Add(Me.Label90)
        Me.Panel4.Controls.Add(Me.保證金回收Call大3價位ComboBox)
        Me.Panel4.Controls.Add(Me.Label91)
        Me.Panel4.Controls.Add(Me.保證金回收Call大3檔位ComboBox)
        Me.Panel4.Controls.Add(Me.Label92)
        Me.Panel4.Controls.Add(Me.保證金回收Call大3CheckBox)
        Me.Panel4.Controls.Add(Me.Label76)
        Me.Panel4.Controls.Add(Me.保證金回收Call大2秒數NumericUpDown)
        Me.Panel4.Controls.Add(Me.Label84)
        Me.Panel4.Controls.Add(Me.保證金回收Call大2口數NumericUpDown)
        Me.Panel4.Controls.Add(Me.Label85)
        Me.Panel4.Controls.Add(Me.保證金回收Call大2價位ComboBox)
        Me.Panel4.Controls.Add(Me.Label86)
        Me.Panel4.Controls.Add(Me.保證金回收Call大2檔位ComboBox)
        Me.Panel4.Controls.Add(Me.Label87)
        Me.Panel4.Controls.Add(Me.保證金回收Call大2CheckBox)
        Me.Panel4.Controls.Add(Me.Label75)
        Me.Panel4.Controls.Add(Me.保證金回收Call大1秒數NumericUpDown)
        Me.Panel4.Controls.Add(Me.Label74)
        Me.Panel4.Controls.Add(Me.保證金回收Call大1口數NumericUpDown)
        Me.Panel4.Controls.Add(Me.Label73)
        Me.Panel4.Controls.Add(Me.保證金回收Call大1價位ComboBox)
        Me.Panel4.Controls.Add(Me.Label72)
        Me.Panel4.Controls.Add(Me.保證金回收Call大1檔位ComboBox)
        Me.Panel4.Controls.Add(Me.Label71)
        Me.Panel4.Controls.Add(Me.Label68)
        Me.Panel4.Controls.Add(Me.保證金回收不下總量低於NumericUpDown)
        Me.Panel4.Controls.Add(Me.Label67)
        Me.Panel4.Controls.Add(Me.Label66)
        Me.Panel4.Controls.Add(Me.Label65)
        Me.Panel4.Controls.Add(Me.Label64)
        Me.Panel4.Controls.Add(Me.保證金回收Call大1CheckBox)
        Me.Panel4.Controls.Add(Me.Label79)
        Me.Panel4.Controls.Add(Me.保證金回收日盤刪單秒數NumericUpDown)
        Me.Panel4.Controls.Add(Me.保證金回收日盤刪單CheckBox)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(3, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1441, 249)
        Me.Panel4.TabIndex = 1
        '
        '保證金回收重啟總開關狀態ComboBox
        '
        Me.保證金回收重啟總開關狀態ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.保證金回收重啟總開關狀態ComboBox.FormattingEnabled = True
        Me.保證金回收重啟總開關狀態ComboBox.Items.AddRange(New Object() {"不執行", "執行", "維持重啟前狀態"})
        Me.保證金回收重啟總開關狀態ComboBox.Location = New System.Drawing.Point(363, 17)
        Me.保證金回收重啟總開關狀態ComboBox.Name = "保證金回收重啟總開關狀態ComboBox"
        Me.保證金回收重啟總開關狀態ComboBox.Size = New System.Drawing.Size(135, 20)
        Me.保證金回收重啟總開關狀態ComboBox.TabIndex = 505
        '
        'Label571
        '
        Me.Label571.AutoSize = True
        Me.Label571.Location = New System.Drawing.Point(232, 22)
        Me.Label571.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label571.Name = "Label571"
        Me.Label571.Size = New System.Drawing.Size(113, 12)
        Me.Label571.TabIndex = 504
        Me.Label571.Text = "程式啟動時，總開關"
        '
        'Label561
        '
        Me.Label561.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label561.Location = New System.Drawing.Point(993, 64)
        Me.Label561.Name = "Label561"
        Me.Label561.Size = New System.Drawing.Size(2, 320)
        Me.Label561.TabIndex = 503
        '
        'Label473
        '
        Me.Label473.AutoSize = True
        Me.Label473.Location = New System.Drawing.Point(891, 169)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(53, 12)
        Me.Label473.TabIndex = 496
        Me.Label473.Text = "下單間隔"
        '
        'Label472
        '
        Me.Label472.AutoSize = True
        Me.Label472.Location = New System.Drawing.Point(728, 169)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(53, 12)
        Me.Label472.TabIndex = 495
        Me.Label472.Text = "下單口數"
        '
        'Label471
        '
        Me.Label471.AutoSize = True
        Me.Label471.Location = New System.Drawing.Point(538, 169)
        Me.Label471.Name = "Label471"
        Me.Label471.Size = New System.Drawing.Size(77, 12)
        Me.Label471.TabIndex = 494
        Me.Label471.Text = "掛單價格參考"
        '
        'Label470
        '
        Me.Label470.AutoSize = True
        Me.Label470.Location = New System.Drawing.Point(456, 169)
        Me.Label470.Name = "Label470"
        Me.Label470.Size = New System.Drawing.Size(53, 12)
        Me.Label470.TabIndex = 493
        Me.Label470.Text = "下單動作"
        '
        'Label469
        '
        Me.Label469.AutoSize = True
        Me.Label469.Location = New System.Drawing.Point(329, 169)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(53, 12)
        Me.Label469.TabIndex = 492
        Me.Label469.Text = "相對檔位"
        '
        'Label468
        '
        Me.Label468.AutoSize = True
        Me.Label468.Location = New System.Drawing.Point(118, 169)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(53, 12)
        Me.Label468.TabIndex = 491
        Me.Label468.Text = "尋找方向"
        '
        'Label467
        '
        Me.Label467.AutoSize = True
        Me.Label467.Location = New System.Drawing.Point(25, 169)
        Me.Label467.Name = "Label467"
        Me.Label467.Size = New System.Drawing.Size(53, 12)
        Me.Label467.TabIndex = 490
        Me.Label467.Text = "是否啟動"
        '
        'Label464
        '
        Me.Label464.BackColor = System.Drawing.Color.Orange
        Me.Label464.Location = New System.Drawing.Point(1, 60)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(1200, 4)
        Me.Label464.TabIndex = 488
        '
        'Label431
        '
        Me.Label431.AutoSize = True
        Me.Label431.ForeColor = System.Drawing.Color.Blue
        Me.Label431.Location = New System.Drawing.Point(996, 70)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(119, 12)
        Me.Label431.TabIndex = 397
        Me.Label431.Text = "2自動選擇與風險控管"
        '
        'Label430
        '
        Me.Label430.AutoSize = True
        Me.Label430.ForeColor = System.Drawing.Color.Blue
        Me.Label430.Location = New System.Drawing.Point(25, 70)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(86, 12)
        Me.Label430.TabIndex = 396
        Me.Label430.Text = "1.啟動條件設定"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.Label178)
        Me.GroupBox23.Controls.Add(Me.Label177)
        Me.GroupBox23.Controls.Add(Me.保證金回收餘額低於趴NumericUpDown)
        Me.GroupBox23.Controls.Add(Me.Label171)
        Me.GroupBox23.Controls.Add(Me.保證金回收餘額低於趴RadioButton)
        Me.GroupBox23.Controls.Add(Me.保證金回收餘額低於RadioButton)
        Me.GroupBox23.Controls.Add(Me.保證金回收餘額低於NumericUpDown)
        Me.GroupBox23.Location = New System.Drawing.Point(178, 77)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(180, 80)
        Me.GroupBox23.TabIndex = 395
        Me.GroupBox23.TabStop = False
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Location = New System.Drawing.Point(30, 51)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(53, 12)
        Me.Label178.TabIndex = 396
        Me.Label178.Text = "權益總值"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Location = New System.Drawing.Point(162, 51)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(14, 12)
        Me.Label177.TabIndex = 397
        Me.Label177.Text = "%"
        '
        '保證金回收餘額低於趴NumericUpDown
        '
        Me.保證金回收餘額低於趴NumericUpDown.Location = New System.Drawing.Point(92, 45)
        Me.保證金回收餘額低於趴NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.保證金回收餘額低於趴NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.保證金回收餘額低於趴NumericUpDown.Name = "保證金回收餘額低於趴NumericUpDown"
        Me.保證金回收餘額低於趴NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.保證金回收餘額低於趴NumericUpDown.TabIndex = 396
        Me.保證金回收餘額低於趴NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.保證金回收餘額低於趴NumericUpDown.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(161, 23)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(17, 12)
        Me.Label171.TabIndex = 203
        Me.Label171.Text = "元"
        '
        '保證金回收餘額低於趴RadioButton
        '
        Me.保證金回收餘額低於趴RadioButton.AutoSize = True
        Me.保證金回收餘額低於趴RadioButton.Checked = True
        Me.保證金回收餘額低於趴RadioButton.Location = New System.Drawing.Point(7, 50)
        Me.保證金回收餘額低於趴RadioButton.Name = "保證金回收餘額低於趴RadioButton"
        Me.保證金回收餘額低於趴RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.保證金回收餘額低於趴RadioButton.TabIndex = 202
        Me.保證金回收餘額低於趴RadioButton.TabStop = True
        Me.保證金回收餘額低於趴RadioButton.UseVisualStyleBackColor = True
        '
        '保證金回收餘額低於RadioButton
        '
        Me.保證金回收餘額低於RadioButton.AutoSize = True
        Me.保證金回收餘額低於RadioButton.Location = New System.Drawing.Point(7, 21)
        Me.保證金回收餘額低於RadioButton.Name = "保證金回收餘額低於RadioButton"
        Me.保證金回收餘額低於RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.保證金回收餘額低於RadioButton.TabIndex = 201
        Me.保證金回收餘額低於RadioButton.UseVisualStyleBackColor = True
        '
        '保證金回收餘額低於NumericUpDown
        '
        Me.保證金回收餘額低於NumericUpDown.Location = New System.Drawing.Point(25, 17)
        Me.保證金回收餘額低於NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.保證金回收餘額低於NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.保證金回收餘額低於NumericUpDown.Name = "保證金回收餘額低於NumericUpDown"
        Me.保證金回收餘額低於NumericUpDown.Size = New System.Drawing.Size(131, 22)
        Me.保證金回收餘額低於NumericUpDown.TabIndex = 200
        Me.保證金回收餘額低於NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.保證金回收餘額低於NumericUpDown.ThousandsSeparator = True
        Me.保證金回收餘額低於NumericUpDown.Value = New Decimal(New Integer() {300000, 0, 0, 0})
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.保證金回收智能下單CheckBox)
        Me.GroupBox12.Controls.Add(Me.Label69)
        Me.GroupBox12.Controls.Add(Me.保證金回收雙方差距小口數NumericUpDown)
        Me.GroupBox12.Controls.Add(Me.Label70)
        Me.GroupBox12.Location = New System.Drawing.Point(1032, 85)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(345, 71)
        Me.GroupBox12.TabIndex = 394
        Me.GroupBox12.TabStop = False
        '
        '保證金回收智能下單CheckBox
        '
        Me.保證金回收智能下單CheckBox.AutoSize = True
        Me.保證金回收智能下單CheckBox.Checked = True
        Me.保證金回收智能下單CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.保證金回收智能下單CheckBox.Location = New System.Drawing.Point(6, 17)
        Me.保證金回收智能下單CheckBox.Name = "保證金回收智能下單CheckBox"
        Me.保證金回收智能下單CheckBox.Size = New System.Drawing.Size(334, 16)
        Me.保證金回收智能下單CheckBox.TabIndex = 275
        Me.保證金回收智能下單CheckBox.Text = "智能下單：自動挑選CALL-PUT兩方中，賣/買差最大的一方"
        Me.保證金回收智能下單CheckBox.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(27, 45)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(113, 12)
        Me.Label69.TabIndex = 206
        Me.Label69.Text = "當雙方差距小於等於"
        '
        '保證金回收雙方差距小口數NumericUpDown
        '
        Me.保證金回收雙方差距小口數NumericUpDown.Location = New System.Drawing.Point(144, 38)
        Me.保證金回收雙方差距小口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.保證金回收雙方差距小口數NumericUpDown.Name = "保證金回收雙方差距小口數NumericUpDown"
        Me.保證金回收雙方差距小口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.保證金回收雙方差距小口數NumericUpDown.TabIndex = 207
        Me.保證金回收雙方差距小口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(214, 45)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(113, 12)
        Me.Label70.TabIndex = 208
        Me.Label70.Text = "口時，雙邊同時下。"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(1283, 194)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(98, 12)
        Me.Label82.TabIndex = 393
        Me.Label82.Text = "口時，停止買PUT"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(1283, 169)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(107, 12)
        Me.Label81.TabIndex = 392
        Me.Label81.Text = "口時，停止買CALL"
        '
        '保證金回收停買Put口數NumericUpDown
        '
        Me.保證金回收停買Put口數NumericUpDown.Location = New System.Drawing.Point(1213, 190)
        Me.保證金回收停買Put口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.保證金回收停買Put口數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.保證金回收停買Put口數NumericUpDown.Name = "保證金回收停買Put口數NumericUpDown"
        Me.保證金回收停買Put口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.保證金回收停買Put口數NumericUpDown.TabIndex = 391
        Me.保證金回收停買Put口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '保證金回收停買Call口數NumericUpDown
        '
        Me.保證金回收停買Call口數NumericUpDown.Location = New System.Drawing.Point(1213, 163)
        Me.保證金回收停買Call口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.保證金回收停買Call口數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.保證金回收停買Call口數NumericUpDown.Name = "保證金回收停買Call口數NumericUpDown"
        Me.保證金回收停買Call口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.保證金回收停買Call口數NumericUpDown.TabIndex = 390
        Me.保證金回收停買Call口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '保證金回收停買PutCheckBox
        '
        Me.保證金回收停買PutCheckBox.AutoSize = True
        Me.保證金回收停買PutCheckBox.Checked = True
        Me.保證金回收停買PutCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.保證金回收停買PutCheckBox.Location = New System.Drawing.Point(1007, 196)
        Me.保證金回收停買PutCheckBox.Name = "保證金回收停買PutCheckBox"
        Me.保證金回收停買PutCheckBox.Size = New System.Drawing.Size(201, 16)
        Me.保證金回收停買PutCheckBox.TabIndex = 389
        Me.保證金回收停買PutCheckBox.Text = "當PUT買方口數大於等於賣方口數"
        Me.保證金回收停買PutCheckBox.UseVisualStyleBackColor = True
        '
        '保證金回收停買CallCheckBox
        '
        Me.保證金回收停買CallCheckBox.AutoSize = True
        Me.保證金回收停買CallCheckBox.Checked = True
        Me.保證金回收停買CallCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.保證金回收停買CallCheckBox.Location = New System.Drawing.Point(1007, 168)
        Me.保證金回收停買CallCheckBox.Name = "保證金回收停買CallCheckBox"
        Me.保證金回收停買CallCheckBox.Size = New System.Drawing.Size(210, 16)
        Me.保證金回收停買CallCheckBox.TabIndex = 388
        Me.保證金回收停買CallCheckBox.Text = "當CALL買方口數大於等於賣方口數"
        Me.保證金回收停買CallCheckBox.UseVisualStyleBackColor = True
        '
        '保證金回收Put大3點數NumericUpDown
        '
        Me.保證金回收Put大3點數NumericUpDown.DecimalPlaces = 2
        Me.保證金回收Put大3點數NumericUpDown.Location = New System.Drawing.Point(155, 347)
        Me.保證金回收Put大3點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.保證金回收Put大3點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.保證金回收Put大3點數NumericUpDown.Name = "保證金回收Put大3點數NumericUpDown"
        Me.保證金回收Put大3點數NumericUpDown.Size = New System.Drawing.Size(78, 22)
        Me.保證金回收Put大3點數NumericUpDown.TabIndex = 387
        Me.保證金回收Put大3點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.保證金回收Put大3點數NumericUpDown.ThousandsSeparator = True
        Me.保證金回收Put大3點數NumericUpDown.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        '保證金回收Put大2點數NumericUpDown
        '
        Me.保證金回收Put大2點數NumericUpDown.DecimalPlaces = 2
        Me.保證金回收Put大2點數NumericUpDown.Location = New System.Drawing.Point(155, 314)
        Me.保證金回收Put大2點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.保證金回收Put大2點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.保證金回收Put大2點數NumericUpDown.Name = "保證金回收Put大2點數NumericUpDown"
        Me.保證金回收Put大2點數NumericUpDown.Size = New System.Drawing.Size(78, 22)
        Me.保證金回收Put大2點數NumericUpDown.TabIndex = 386
        Me.保證金回收Put大2點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub

End Class
