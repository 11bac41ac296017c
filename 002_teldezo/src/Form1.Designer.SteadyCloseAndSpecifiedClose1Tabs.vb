Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Me.穩步清倉獲利率持續秒NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.穩步清倉獲利率持續秒NumericUpDown.Value = New Decimal(New Integer() {600, 0, 0, 0})
        '
        'Label386
        '
        Me.Label386.AutoSize = True
        Me.Label386.Location = New System.Drawing.Point(369, 266)
        Me.Label386.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(98, 12)
        Me.Label386.TabIndex = 446
        Me.Label386.Text = "%，持續時間超過"
        '
        '穩步清倉獲利率低於NumericUpDown
        '
        Me.穩步清倉獲利率低於NumericUpDown.DecimalPlaces = 2
        Me.穩步清倉獲利率低於NumericUpDown.Location = New System.Drawing.Point(286, 261)
        Me.穩步清倉獲利率低於NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.穩步清倉獲利率低於NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.穩步清倉獲利率低於NumericUpDown.Name = "穩步清倉獲利率低於NumericUpDown"
        Me.穩步清倉獲利率低於NumericUpDown.Size = New System.Drawing.Size(78, 22)
        Me.穩步清倉獲利率低於NumericUpDown.TabIndex = 445
        Me.穩步清倉獲利率低於NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.穩步清倉獲利率低於NumericUpDown.ThousandsSeparator = True
        Me.穩步清倉獲利率低於NumericUpDown.Value = New Decimal(New Integer() {20, 0, 0, -2147483648})
        '
        'Label385
        '
        Me.Label385.AutoSize = True
        Me.Label385.Location = New System.Drawing.Point(223, 266)
        Me.Label385.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(62, 12)
        Me.Label385.TabIndex = 444
        Me.Label385.Text = "%，或低於"
        '
        '穩步清倉獲利率高於NumericUpDown
        '
        Me.穩步清倉獲利率高於NumericUpDown.DecimalPlaces = 2
        Me.穩步清倉獲利率高於NumericUpDown.Location = New System.Drawing.Point(139, 261)
        Me.穩步清倉獲利率高於NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.穩步清倉獲利率高於NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.穩步清倉獲利率高於NumericUpDown.Name = "穩步清倉獲利率高於NumericUpDown"
        Me.穩步清倉獲利率高於NumericUpDown.Size = New System.Drawing.Size(78, 22)
        Me.穩步清倉獲利率高於NumericUpDown.TabIndex = 443
        Me.穩步清倉獲利率高於NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.穩步清倉獲利率高於NumericUpDown.ThousandsSeparator = True
        Me.穩步清倉獲利率高於NumericUpDown.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        '穩步清倉獲利率停止CheckBox
        '
        Me.穩步清倉獲利率停止CheckBox.AutoSize = True
        Me.穩步清倉獲利率停止CheckBox.Location = New System.Drawing.Point(47, 266)
        Me.穩步清倉獲利率停止CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.穩步清倉獲利率停止CheckBox.Name = "穩步清倉獲利率停止CheckBox"
        Me.穩步清倉獲利率停止CheckBox.Size = New System.Drawing.Size(96, 16)
        Me.穩步清倉獲利率停止CheckBox.TabIndex = 442
        Me.穩步清倉獲利率停止CheckBox.Text = "當獲利率高於"
        Me.穩步清倉獲利率停止CheckBox.UseVisualStyleBackColor = True
        '
        '穩步清倉重啟總開關狀態ComboBox
        '
        Me.穩步清倉重啟總開關狀態ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.穩步清倉重啟總開關狀態ComboBox.FormattingEnabled = True
        Me.穩步清倉重啟總開關狀態ComboBox.Items.AddRange(New Object() {"不執行", "執行", "維持重啟前狀態"})
        Me.穩步清倉重啟總開關狀態ComboBox.Location = New System.Drawing.Point(363, 17)
        Me.穩步清倉重啟總開關狀態ComboBox.Name = "穩步清倉重啟總開關狀態ComboBox"
        Me.穩步清倉重啟總開關狀態ComboBox.Size = New System.Drawing.Size(135, 20)
        Me.穩步清倉重啟總開關狀態ComboBox.TabIndex = 441
        '
        'Label382
        '
        Me.Label382.AutoSize = True
        Me.Label382.Location = New System.Drawing.Point(185, 22)
        Me.Label382.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(173, 12)
        Me.Label382.TabIndex = 440
        Me.Label382.Text = "程式啟動時，總開關與立即啟動"
        '
        'Label379
        '
        Me.Label379.AutoSize = True
        Me.Label379.Location = New System.Drawing.Point(965, 92)
        Me.Label379.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(113, 12)
        Me.Label379.TabIndex = 439
        Me.Label379.Text = "點以下的持倉部位。"
        '
        '穩步清倉不處理點NumericUpDown
        '
        Me.穩步清倉不處理點NumericUpDown.DecimalPlaces = 2
        Me.穩步清倉不處理點NumericUpDown.Location = New System.Drawing.Point(881, 87)
        Me.穩步清倉不處理點NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.穩步清倉不處理點NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.穩步清倉不處理點NumericUpDown.Name = "穩步清倉不處理點NumericUpDown"
        Me.穩步清倉不處理點NumericUpDown.Size = New System.Drawing.Size(78, 22)
        Me.穩步清倉不處理點NumericUpDown.TabIndex = 438
        Me.穩步清倉不處理點NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.穩步清倉不處理點NumericUpDown.ThousandsSeparator = True
        Me.穩步清倉不處理點NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '穩步清倉不處理CheckBox
        '
        Me.穩步清倉不處理CheckBox.AutoSize = True
        Me.穩步清倉不處理CheckBox.Location = New System.Drawing.Point(821, 91)
        Me.穩步清倉不處理CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.穩步清倉不處理CheckBox.Name = "穩步清倉不處理CheckBox"
        Me.穩步清倉不處理CheckBox.Size = New System.Drawing.Size(60, 16)
        Me.穩步清倉不處理CheckBox.TabIndex = 437
        Me.穩步清倉不處理CheckBox.Text = "不處理"
        Me.穩步清倉不處理CheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.穩步清倉完畢啟動雙買建倉CheckBox)
        Me.GroupBox19.Controls.Add(Me.穩步清倉完畢啟動閃電清倉CheckBox)
        Me.GroupBox19.Controls.Add(Me.穩步清倉完畢啟動指定清倉3CheckBox)
        Me.GroupBox19.Controls.Add(Me.穩步清倉完畢啟動指定清倉2CheckBox)
        Me.GroupBox19.Controls.Add(Me.穩步清倉完畢啟動指定清倉1CheckBox)
        Me.GroupBox19.Controls.Add(Me.穩步清倉完畢啟動雙賣建倉CheckBox)
        Me.GroupBox19.Controls.Add(Me.穩步清倉完畢啟動保證金回收2CheckBox)
        Me.GroupBox19.Controls.Add(Me.穩步清倉完畢啟動保證金回收1CheckBox)
        Me.GroupBox19.Controls.Add(Me.穩步清倉完畢啟動Put總點數管控CheckBox)
        Me.GroupBox19.Controls.Add(Me.穩步清倉完畢啟動Call總點數管控CheckBox)
        Me.GroupBox19.Controls.Add(Me.穩步清倉完畢啟動CP比值平衡法CheckBox)
        Me.GroupBox19.Location = New System.Drawing.Point(826, 190)
        Me.GroupBox19.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox19.Size = New System.Drawing.Size(263, 152)
        Me.GroupBox19.TabIndex = 435
        Me.GroupBox19.TabStop = False
        '
        '穩步清倉完畢啟動雙買建倉CheckBox
        '
        Me.穩步清倉完畢啟動雙買建倉CheckBox.AutoSize = True
        Me.穩步清倉完畢啟動雙買建倉CheckBox.Location = New System.Drawing.Point(130, 96)
        Me.穩步清倉完畢啟動雙買建倉CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.穩步清倉完畢啟動雙買建倉CheckBox.Name = "穩步清倉完畢啟動雙買建倉CheckBox"
        Me.穩步清倉完畢啟動雙買建倉CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.穩步清倉完畢啟動雙買建倉CheckBox.TabIndex = 11
        Me.穩步清倉完畢啟動雙買建倉CheckBox.Text = "雙買建倉"
        Me.穩步清倉完畢啟動雙買建倉CheckBox.UseVisualStyleBackColor = True
        '
        '穩步清倉完畢啟動閃電清倉CheckBox
        '
        Me.穩步清倉完畢啟動閃電清倉CheckBox.AutoSize = True
        Me.穩步清倉完畢啟動閃電清倉CheckBox.Location = New System.Drawing.Point(130, 76)
        Me.穩步清倉完畢啟動閃電清倉CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.穩步清倉完畢啟動閃電清倉CheckBox.Name = "穩步清倉完畢啟動閃電清倉CheckBox"
        Me.穩步清倉完畢啟動閃電清倉CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.穩步清倉完畢啟動閃電清倉CheckBox.TabIndex = 10
        Me.穩步清倉完畢啟動閃電清倉CheckBox.Text = "閃電清倉"
        Me.穩步清倉完畢啟動閃電清倉CheckBox.UseVisualStyleBackColor = True
        '
        '穩步清倉完畢啟動指定清倉3CheckBox
        '
        Me.穩步清倉完畢啟動指定清倉3CheckBox.AutoSize = True
        Me.穩步清倉完畢啟動指定清倉3CheckBox.Location = New System.Drawing.Point(130, 56)
        Me.穩步清倉完畢啟動指定清倉3CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.穩步清倉完畢啟動指定清倉3CheckBox.Name = "穩步清倉完畢啟動指定清倉3CheckBox"
        Me.穩步清倉完畢啟動指定清倉3CheckBox.Size = New System.Drawing.Size(84, 16)
        Me.穩步清倉完畢啟動指定清倉3CheckBox.TabIndex = 8
        Me.穩步清倉完畢啟動指定清倉3CheckBox.Text = "指定清倉3*"
        Me.穩步清倉完畢啟動指定清倉3CheckBox.UseVisualStyleBackColor = True
        '
        '穩步清倉完畢啟動指定清倉2CheckBox
        '
        Me.穩步清倉完畢啟動指定清倉2CheckBox.AutoSize = True
        Me.穩步清倉完畢啟動指定清倉2CheckBox.Location = New System.Drawing.Point(130, 36)
        Me.穩步清倉完畢啟動指定清倉2CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.穩步清倉完畢啟動指定清倉2CheckBox.Name = "穩步清倉完畢啟動指定清倉2CheckBox"
        Me.穩步清倉完畢啟動指定清倉2CheckBox.Size = New System.Drawing.Size(84, 16)
        Me.穩步清倉完畢啟動指定清倉2CheckBox.TabIndex = 7
        Me.穩步清倉完畢啟動指定清倉2CheckBox.Text = "指定清倉2*"
        Me.穩步清倉完畢啟動指定清倉2CheckBox.UseVisualStyleBackColor = True
        '
        '穩步清倉完畢啟動指定清倉1CheckBox
        '
        Me.穩步清倉完畢啟動指定清倉1CheckBox.AutoSize = True
        Me.穩步清倉完畢啟動指定清倉1CheckBox.Location = New System.Drawing.Point(130, 16)
        Me.穩步清倉完畢啟動指定清倉1CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.穩步清倉完畢啟動指定清倉1CheckBox.Name = "穩步清倉完畢啟動指定清倉1CheckBox"
        Me.穩步清倉完畢啟動指定清倉1CheckBox.Size = New System.Drawing.Size(84, 16)
        Me.穩步清倉完畢啟動指定清倉1CheckBox.TabIndex = 6
        Me.穩步清倉完畢啟動指定清倉1CheckBox.Text = "指定清倉1*"
        Me.穩步清倉完畢啟動指定清倉1CheckBox.UseVisualStyleBackColor = True
        '
        '穩步清倉完畢啟動雙賣建倉CheckBox
        '
        Me.穩步清倉完畢啟動雙賣建倉CheckBox.AutoSize = True
        Me.穩步清倉完畢啟動雙賣建倉CheckBox.Checked = True
        Me.穩步清倉完畢啟動雙賣建倉CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.穩步清倉完畢啟動雙賣建倉CheckBox.Location = New System.Drawing.Point(8, 120)
        Me.穩步清倉完畢啟動雙賣建倉CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.穩步清倉完畢啟動雙賣建倉CheckBox.Name = "穩步清倉完畢啟動雙賣建倉CheckBox"
        Me.穩步清倉完畢啟動雙賣建倉CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.穩步清倉完畢啟動雙賣建倉CheckBox.TabIndex = 5
        Me.穩步清倉完畢啟動雙賣建倉CheckBox.Text = "雙賣建倉"
        Me.穩步清倉完畢啟動雙賣建倉CheckBox.UseVisualStyleBackColor = True
        '
        '穩步清倉完畢啟動保證金回收2CheckBox
        '
        Me.穩步清倉完畢啟動保證金回收2CheckBox.AutoSize = True
        Me.穩步清倉完畢啟動保證金回收2CheckBox.Location = New System.Drawing.Point(8, 99)
        Me.穩步清倉完畢啟動保證金回收2CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.穩步清倉完畢啟動保證金回收2CheckBox.Name = "穩步清倉完畢啟動保證金回收2CheckBox"
        Me.穩步清倉完畢啟動保證金回收2CheckBox.Size = New System.Drawing.Size(90, 16)
        Me.穩步清倉完畢啟動保證金回收2CheckBox.TabIndex = 4
        Me.穩步清倉完畢啟動保證金回收2CheckBox.Text = "保證金回收2"
        Me.穩步清倉完畢啟動保證金回收2CheckBox.UseVisualStyleBackColor = True
        '
        '穩步清倉完畢啟動保證金回收1CheckBox
        '
        Me.穩步清倉完畢啟動保證金回收1CheckBox.AutoSize = True
        Me.穩步清倉完畢啟動保證金回收1CheckBox.Location = New System.Drawing.Point(8, 78)
        Me.穩步清倉完畢啟動保證金回收1CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.穩步清倉完畢啟動保證金回收1CheckBox.Name = "穩步清倉完畢啟動保證金回收1CheckBox"
        Me.穩步清倉完畢啟動保證金回收1CheckBox.Size = New System.Drawing.Size(90, 16)
        Me.穩步清倉完畢啟動保證金回收1CheckBox.TabIndex = 3
        Me.穩步清倉完畢啟動保證金回收1CheckBox.Text = "保證金回收1"
        Me.穩步清倉完畢啟動保證金回收1CheckBox.UseVisualStyleBackColor = True
        '
        '穩步清倉完畢啟動Put總點數管控CheckBox
        '
        Me.穩步清倉完畢啟動Put總點數管控CheckBox.AutoSize = True
        Me.穩步清倉完畢啟動Put總點數管控CheckBox.Location = New System.Drawing.Point(8, 58)
        Me.穩步清倉完畢啟動Put總點數管控CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.穩步清倉完畢啟動Put總點數管控CheckBox.Name = "穩步清倉完畢啟動Put總點數管控CheckBox"
        Me.穩步清倉完畢啟動Put總點數管控CheckBox.Size = New System.Drawing.Size(99, 16)
        Me.穩步清倉完畢啟動Put總點數管控CheckBox.TabIndex = 2
        Me.穩步清倉完畢啟動Put總點數管控CheckBox.Text = "Put總點數管控"
        Me.穩步清倉完畢啟動Put總點數管控CheckBox.UseVisualStyleBackColor = True
        '
        '穩步清倉完畢啟動Call總點數管控CheckBox
        '
        Me.穩步清倉完畢啟動Call總點數管控CheckBox.AutoSize = True
        Me.穩步清倉完畢啟動Call總點數管控CheckBox.Location = New System.Drawing.Point(8, 37)
        Me.穩步清倉完畢啟動Call總點數管控CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.穩步清倉完畢啟動Call總點數管控CheckBox.Name = "穩步清倉完畢啟動Call總點數管控CheckBox"
        Me.穩步清倉完畢啟動Call總點數管控CheckBox.Size = New System.Drawing.Size(103, 16)
        Me.穩步清倉完畢啟動Call總點數管控CheckBox.TabIndex = 1
        Me.穩步清倉完畢啟動Call總點數管控CheckBox.Text = "Call總點數管控"
        Me.穩步清倉完畢啟動Call總點數管控CheckBox.UseVisualStyleBackColor = True
        '
        '穩步清倉完畢啟動CP比值平衡法CheckBox
        '
        Me.穩步清倉完畢啟動CP比值平衡法CheckBox.AutoSize = True
        Me.穩步清倉完畢啟動CP比值平衡法CheckBox.Location = New System.Drawing.Point(8, 16)
        Me.穩步清倉完畢啟動CP比值平衡法CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.穩步清倉完畢啟動CP比值平衡法CheckBox.Name = "穩步清倉完畢啟動CP比值平衡法CheckBox"
        Me.穩步清倉完畢啟動CP比值平衡法CheckBox.Size = New System.Drawing.Size(104, 16)
        Me.穩步清倉完畢啟動CP比值平衡法CheckBox.TabIndex = 0
        Me.穩步清倉完畢啟動CP比值平衡法CheckBox.Text = "C/P 比值平衡法"
        Me.穩步清倉完畢啟動CP比值平衡法CheckBox.UseVisualStyleBackColor = True
        '
        '穩步清倉完畢啟動CheckBox
        '
        Me.穩步清倉完畢啟動CheckBox.AutoSize = True
        Me.穩步清倉完畢啟動CheckBox.Checked = True
        Me.穩步清倉完畢啟動CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.穩步清倉完畢啟動CheckBox.ForeColor = System.Drawing.Color.Blue
        Me.穩步清倉完畢啟動CheckBox.Location = New System.Drawing.Point(826, 160)
        Me.穩步清倉完畢啟動CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.穩步清倉完畢啟動CheckBox.Name = "穩步清倉完畢啟動CheckBox"
        Me.穩步清倉完畢啟動CheckBox.Size = New System.Drawing.Size(249, 28)
        Me.穩步清倉完畢啟動CheckBox.TabIndex = 434
        Me.穩步清倉完畢啟動CheckBox.Text = "5.清倉完成後，自動開啟以下功能總開關：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(有*號的策略將同步打開立即啟動)"
        Me.穩步清倉完畢啟動CheckBox.UseVisualStyleBackColor = True
        '
        'Label421
        '
        Me.Label421.AutoSize = True
        Me.Label421.Location = New System.Drawing.Point(1084, 120)
        Me.Label421.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(197, 12)
        Me.Label421.TabIndex = 426
        Me.Label421.Text = "點時，就會暫停平倉，但會持續監控"
        '
        '穩步清倉點數均低點NumericUpDown
        '
        Me.穩步清倉點數均低點NumericUpDown.DecimalPlaces = 2
        Me.穩步清倉點數均低點NumericUpDown.Location = New System.Drawing.Point(966, 115)
        Me.穩步清倉點數均低點NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.穩步清倉點數均低點NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.穩步清倉點數均低點NumericUpDown.Name = "穩步清倉點數均低點NumericUpDown"
        Me.穩步清倉點數均低點NumericUpDown.Size = New System.Drawing.Size(110, 22)
        Me.穩步清倉點數均低點NumericUpDown.TabIndex = 425
        Me.穩步清倉點數均低點NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.穩步清倉點數均低點NumericUpDown.ThousandsSeparator = True
        Me.穩步清倉點數均低點NumericUpDown.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        '穩步清倉點數均低CheckBox
        '
        Me.穩步清倉點數均低CheckBox.AutoSize = True
        Me.穩步清倉點數均低CheckBox.Location = New System.Drawing.Point(821, 119)
        Me.穩步清倉點數均低CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.穩步清倉點數均低CheckBox.Name = "穩步清倉點數均低CheckBox"
        Me.穩步清倉點數均低CheckBox.Size = New System.Drawing.Size(145, 16)
        Me.穩步清倉點數均低CheckBox.TabIndex = 424
        Me.穩步清倉點數均低CheckBox.Text = "當Call/Put總點數均低於"
        Me.穩步清倉點數均低CheckBox.UseVisualStyleBackColor = True
        '
        'Label438
        '
        Me.Label438.AutoSize = True
        Me.Label438.Location = New System.Drawing.Point(725, 122)
        Me.Label438.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(29, 12)
        Me.Label438.TabIndex = 423
        Me.Label438.Text = "秒鐘"
        '
        '穩步清倉秒數NumericUpDown
        '
        Me.穩步清倉秒數NumericUpDown.Location = New System.Drawing.Point(653, 116)
        Me.穩步清倉秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.穩步清倉秒數NumericUpDown.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.穩步清倉秒數NumericUpDown.Name = "穩步清倉秒數NumericUpDown"
        Me.穩步清倉秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.穩步清倉秒數NumericUpDown.TabIndex = 422
        Me.穩步清倉秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.穩步清倉秒數NumericUpDown.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label439
        '
        Me.Label439.AutoSize = True
        Me.Label439.Location = New System.Drawing.Point(575, 122)
        Me.Label439.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(77, 12)
        Me.Label439.TabIndex = 421
        Me.Label439.Text = "口，下單間距"
        '
        '穩步清倉口數NumericUpDown
        '
        Me.穩步清倉口數NumericUpDown.Location = New System.Drawing.Point(507, 117)
        Me.穩步清倉口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.穩步清倉口數NumericUpDown.Name = "穩步清倉口數NumericUpDown"
        Me.穩步清倉口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.穩步清倉口數NumericUpDown.TabIndex = 420
        Me.穩步清倉口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.穩步清倉口數NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label440
        '
        Me.Label440.AutoSize = True
        Me.Label440.Location = New System.Drawing.Point(206, 123)
        Me.Label440.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(296, 12)
        Me.Label440.TabIndex = 416
        Me.Label440.Text = "價位，從點數較高的檔位開始依序平倉。 ，每次下單："
        '
        '穩步清倉價位ComboBox
        '
        Me.穩步清倉價位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.穩步清倉價位ComboBox.FormattingEnabled = True
        Me.穩步清倉價位ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.穩步清倉價位ComboBox.Location = New System.Drawing.Point(103, 119)
        Me.穩步清倉價位ComboBox.Name = "穩步清倉價位ComboBox"
        Me.穩步清倉價位ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.穩步清倉價位ComboBox.TabIndex = 415
        '
        'Label536
        '
        Me.Label536.AutoSize = True
        Me.Label536.Location = New System.Drawing.Point(80, 123)
        Me.Label536.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label536.Name = "Label536"
        Me.Label536.Size = New System.Drawing.Size(17, 12)
        Me.Label536.TabIndex = 414
        Me.Label536.Text = "以"
        '
        '穩步清倉立即啟動CheckBox
        '
        Me.穩步清倉立即啟動CheckBox.AutoSize = True
        Me.穩步清倉立即啟動CheckBox.Location = New System.Drawing.Point(58, 93)
        Me.穩步清倉立即啟動CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.穩步清倉立即啟動CheckBox.Name = "穩步清倉立即啟動CheckBox"
        Me.穩步清倉立即啟動CheckBox.Size = New System.Drawing.Size(695, 16)
        Me.穩步清倉立即啟動CheckBox.TabIndex = 413
        Me.穩步清倉立即啟動CheckBox.Text = "立即啟動：勾選後系統將立即開始平倉 (備註：系統會依照買權／賣權的點數大小，優先平倉較高點數的部位，以達成點數平衡)"
        Me.穩步清倉立即啟動CheckBox.UseVisualStyleBackColor = True
        '
        '穩步清倉總開關CheckBox
        '
        Me.穩步清倉總開關CheckBox.AutoSize = True
        Me.穩步清倉總開關CheckBox.Location = New System.Drawing.Point(22, 21)
        Me.穩步清倉總開關CheckBox.Name = "穩步清倉總開關CheckBox"
        Me.穩步清倉總開關CheckBox.Size = New System.Drawing.Size(119, 16)
        Me.穩步清倉總開關CheckBox.TabIndex = 389
        Me.穩步清倉總開關CheckBox.Text = "總開關 (穩步清倉)"
        Me.穩步清倉總開關CheckBox.UseVisualStyleBackColor = True
        '
        '穩步清倉ApplyButton
        '
        Me.穩步清倉ApplyButton.Location = New System.Drawing.Point(694, 14)
        Me.穩步清倉ApplyButton.Name = "穩步清倉ApplyButton"
        Me.穩步清倉ApplyButton.Size = New System.Drawing.Size(50, 23)
        Me.穩步清倉ApplyButton.TabIndex = 388
        Me.穩步清倉ApplyButton.Text = "APPLY"
        Me.穩步清倉ApplyButton.UseVisualStyleBackColor = True
        '
        '穩步清倉LoadButton
        '
        Me.穩步清倉LoadButton.Location = New System.Drawing.Point(624, 14)
        Me.穩步清倉LoadButton.Name = "穩步清倉LoadButton"
        Me.穩步清倉LoadButton.Size = New System.Drawing.Size(50, 23)
        Me.穩步清倉LoadButton.TabIndex = 387
        Me.穩步清倉LoadButton.Text = "LOAD"
        Me.穩步清倉LoadButton.UseVisualStyleBackColor = True
        '
        '穩步清倉SaveButton
        '
        Me.穩步清倉SaveButton.Location = New System.Drawing.Point(537, 14)
        Me.穩步清倉SaveButton.Name = "穩步清倉SaveButton"
        Me.穩步清倉SaveButton.Size = New System.Drawing.Size(69, 23)
        Me.穩步清倉SaveButton.TabIndex = 386
        Me.穩步清倉SaveButton.Text = "SAVE AS"
        Me.穩步清倉SaveButton.UseVisualStyleBackColor = True
        '
        'TabPage22
        '
        Me.TabPage22.Controls.Add(Me.Panel6)
        Me.TabPage22.Location = New System.Drawing.Point(4, 22)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage22.Size = New System.Drawing.Size(1447, 255)
        Me.TabPage22.TabIndex = 15
        Me.TabPage22.Text = "指定清倉1"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.AutoScroll = True
        Me.Panel6.AutoScrollMinSize = New System.Drawing.Size(1400, 350)
        Me.Panel6.Controls.Add(Me.Label132)
        Me.Panel6.Controls.Add(Me.Label20)
        Me.Panel6.Controls.Add(Me.Label78)
        Me.Panel6.Controls.Add(Me.Label133)
        Me.Panel6.Controls.Add(Me.Label135)
        Me.Panel6.Controls.Add(Me.Label136)
        Me.Panel6.Controls.Add(Me.Label137)
        Me.Panel6.Controls.Add(Me.Label138)
        Me.Panel6.Controls.Add(Me.Label139)
        Me.Panel6.Controls.Add(Me.指定清倉1定時啟動3CheckBox)
        Me.Panel6.Controls.Add(Me.指定清倉1預約時間3DateTimePicker)
        Me.Panel6.Controls.Add(Me.Label176)
        Me.Panel6.Controls.Add(Me.指定清倉1庫存CPComboBox)
        Me.Panel6.Controls.Add(Me.指定清倉1庫存BSComboBox)
        Me.Panel6.Controls.Add(Me.GroupBox20)
        Me.Panel6.Controls.Add(Me.Label140)
        Me.Panel6.Controls.Add(Me.GroupBox3)
        Me.Panel6.Controls.Add(Me.指定清倉1定時啟動2CheckBox)
        Me.Panel6.Controls.Add(Me.指定清倉1定時啟動1CheckBox)
        Me.Panel6.Controls.Add(Me.指定清倉1預約時間2DateTimePicker)
        Me.Panel6.Controls.Add(Me.指定清倉1預約時間1DateTimePicker)
        Me.Panel6.Controls.Add(Me.指定清倉1重啟總開關狀態ComboBox)
        Me.Panel6.Controls.Add(Me.Label172)
        Me.Panel6.Controls.Add(Me.Label351)
        Me.Panel6.Controls.Add(Me.指定清倉1秒數NumericUpDown)
        Me.Panel6.Controls.Add(Me.Label380)
        Me.Panel6.Controls.Add(Me.指定清倉1口數NumericUpDown)
        Me.Panel6.Controls.Add(Me.Label418)
        Me.Panel6.Controls.Add(Me.Label537)
        Me.Panel6.Controls.Add(Me.指定清倉1價位ComboBox)
        Me.Panel6.Controls.Add(Me.Label538)
        Me.Panel6.Controls.Add(Me.指定清倉1立即啟動CheckBox)
        Me.Panel6.Controls.Add(Me.指定清倉1總開關CheckBox)
        Me.Panel6.Controls.Add(Me.指定清倉1ApplyButton)
        Me.Panel6.Controls.Add(Me.指定清倉1LoadButton)
        Me.Panel6.Controls.Add(Me.指定清倉1SaveButton)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(3, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1441, 249)
        Me.Panel6.TabIndex = 5
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label132.Location = New System.Drawing.Point(450, 232)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(2, 100)
        Me.Label132.TabIndex = 519
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(507, 297)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(245, 12)
        Me.Label20.TabIndex = 518
        Me.Label20.Text = "（可設定多組時間，定時自動啟動減倉邏輯）"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.ForeColor = System.Drawing.Color.Blue
        Me.Label78.Location = New System.Drawing.Point(465, 240)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(158, 12)
        Me.Label78.TabIndex = 517
        Me.Label78.Text = "3.預約啟動時段（定時平倉）"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(223, 267)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(17, 12)
        Me.Label133.TabIndex = 515
        Me.Label133.Text = "及"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(67, 267)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(41, 12)
        Me.Label135.TabIndex = 514
        Me.Label135.Text = "僅清除"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.ForeColor = System.Drawing.Color.Blue
        Me.Label136.Location = New System.Drawing.Point(42, 240)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(62, 12)
        Me.Label136.TabIndex = 513
        Me.Label136.Text = "2.進階設定"
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label137.Location = New System.Drawing.Point(1, 230)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(1200, 2)
        Me.Label137.TabIndex = 508
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.ForeColor = System.Drawing.Color.Blue
        Me.Label138.Location = New System.Drawing.Point(42, 70)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(86, 12)
        Me.Label138.TabIndex = 507
        Me.Label138.Text = "1.啟動條件設定"
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.Color.Orange
        Me.Label139.Location = New System.Drawing.Point(1, 60)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(1200, 4)
        Me.Label139.TabIndex = 495
        '
        '指定清倉1定時啟動3CheckBox
        '
        Me.指定清倉1定時啟動3CheckBox.AutoSize = True
        Me.指定清倉1定時啟動3CheckBox.Location = New System.Drawing.Point(957, 263)
        Me.指定清倉1定時啟動3CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉1定時啟動3CheckBox.Name = "指定清倉1定時啟動3CheckBox"
        Me.指定清倉1定時啟動3CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.指定清倉1定時啟動3CheckBox.TabIndex = 472
        Me.指定清倉1定時啟動3CheckBox.Text = "定時啟動"
        Me.指定清倉1定時啟動3CheckBox.UseVisualStyleBackColor = True
        '
        '指定清倉1預約時間3DateTimePicker
        '
        Me.指定清倉1預約時間3DateTimePicker.CustomFormat = "HH:mm:ss"
        Me.指定清倉1預約時間3DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.指定清倉1預約時間3DateTimePicker.Location = New System.Drawing.Point(1029, 260)
        Me.指定清倉1預約時間3DateTimePicker.Name = "指定清倉1預約時間3DateTimePicker"
        Me.指定清倉1預約時間3DateTimePicker.ShowUpDown = True
        Me.指定清倉1預約時間3DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.指定清倉1預約時間3DateTimePicker.TabIndex = 471
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Location = New System.Drawing.Point(377, 267)
        Me.Label176.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(65, 12)
        Me.Label176.TabIndex = 469
        Me.Label176.Text = "的持倉部位"
        '
        '指定清倉1庫存CPComboBox
        '
        Me.指定清倉1庫存CPComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.指定清倉1庫存CPComboBox.FormattingEnabled = True
        Me.指定清倉1庫存CPComboBox.Items.AddRange(New Object() {"僅CALL", "僅PUT", "CALL/PUT全部"})
        Me.指定清倉1庫存CPComboBox.Location = New System.Drawing.Point(247, 263)
        Me.指定清倉1庫存CPComboBox.Name = "指定清倉1庫存CPComboBox"
        Me.指定清倉1庫存CPComboBox.Size = New System.Drawing.Size(122, 20)
        Me.指定清倉1庫存CPComboBox.TabIndex = 468
        '
        '指定清倉1庫存BSComboBox
        '
        Me.指定清倉1庫存BSComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.指定清倉1庫存BSComboBox.FormattingEnabled = True
        Me.指定清倉1庫存BSComboBox.Items.AddRange(New Object() {"僅買方庫存", "僅賣方庫存", "全部庫存"})
        Me.指定清倉1庫存BSComboBox.Location = New System.Drawing.Point(112, 263)
        Me.指定清倉1庫存BSComboBox.Name = "指定清倉1庫存BSComboBox"
        Me.指定清倉1庫存BSComboBox.Size = New System.Drawing.Size(102, 20)
        Me.指定清倉1庫存BSComboBox.TabIndex = 467
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label174)
        Me.GroupBox20.Controls.Add(Me.指定清倉1上限履約價NumericUpDown)
        Me.GroupBox20.Controls.Add(Me.指定清倉1上限履約價RadioButton)
        Me.GroupBox20.Controls.Add(Me.指定清倉1上限檔位ComboBox)
        Me.GroupBox20.Controls.Add(Me.指定清倉1上限檔位RadioButton)
        Me.GroupBox20.Controls.Add(Me.Label175)
        Me.GroupBox20.Controls.Add(Me.指定清倉1上限點數NumericUpDown)
        Me.GroupBox20.Controls.Add(Me.指定清倉1上限點數RadioButton)
        Me.GroupBox20.Location = New System.Drawing.Point(532, 123)
        Me.GroupBox20.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox20.Size = New System.Drawing.Size(171, 94)
        Me.GroupBox20.TabIndex = 466
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "下單範圍2"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Location = New System.Drawing.Point(144, 70)
        Me.Label174.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(17, 12)
        Me.Label174.TabIndex = 465
        Me.Label174.Text = "點"
        '
        '指定清倉1上限履約價NumericUpDown
        '
        Me.指定清倉1上限履約價NumericUpDown.Location = New System.Drawing.Point(70, 66)
        Me.指定清倉1上限履約價NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.指定清倉1上限履約價NumericUpDown.Name = "指定清倉1上限履約價NumericUpDown"
        Me.指定清倉1上限履約價NumericUpDown.Size = New System.Drawing.Size(69, 22)
        Me.指定清倉1上限履約價NumericUpDown.TabIndex = 464
        Me.指定清倉1上限履約價NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.指定清倉1上限履約價NumericUpDown.ThousandsSeparator = True
        Me.指定清倉1上限履約價NumericUpDown.Value = New Decimal(New Integer() {21000, 0, 0, 0})
        '
        '指定清倉1上限履約價RadioButton
        '
        Me.指定清倉1上限履約價RadioButton.AutoSize = True
        Me.指定清倉1上限履約價RadioButton.Location = New System.Drawing.Point(10, 69)
        Me.指定清倉1上限履約價RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉1上限履約價RadioButton.Name = "指定清倉1上限履約價RadioButton"
        Me.指定清倉1上限履約價RadioButton.Size = New System.Drawing.Size(59, 16)
        Me.指定清倉1上限履約價RadioButton.TabIndex = 463
        Me.指定清倉1上限履約價RadioButton.Text = "履約價"
        Me.指定清倉1上限履約價RadioButton.UseVisualStyleBackColor = True
        '
        '指定清倉1上限檔位ComboBox
        '
        Me.指定清倉1上限檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.指定清倉1上限檔位ComboBox.FormattingEnabled = True
        Me.指定清倉1上限檔位ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.指定清倉1上限檔位ComboBox.Location = New System.Drawing.Point(30, 42)
        Me.指定清倉1上限檔位ComboBox.Name = "指定清倉1上限檔位ComboBox"
        Me.指定清倉1上限檔位ComboBox.Size = New System.Drawing.Size(116, 20)
        Me.指定清倉1上限檔位ComboBox.TabIndex = 462
        '
        '指定清倉1上限檔位RadioButton
        '
        Me.指定清倉1上限檔位RadioButton.AutoSize = True
        Me.指定清倉1上限檔位RadioButton.Location = New System.Drawing.Point(10, 45)
        Me.指定清倉1上限檔位RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉1上限檔位RadioButton.Name = "指定清倉1上限檔位RadioButton"
        Me.指定清倉1上限檔位RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.指定清倉1上限檔位RadioButton.TabIndex = 461
        Me.指定清倉1上限檔位RadioButton.UseVisualStyleBackColor = True
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(135, 21)
        Me.Label175.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(17, 12)
        Me.Label175.TabIndex = 459
        Me.Label175.Text = "點"
        '
        '指定清倉1上限點數NumericUpDown
        '
        Me.指定清倉1上限點數NumericUpDown.DecimalPlaces = 2
        Me.指定清倉1上限點數NumericUpDown.Location = New System.Drawing.Point(62, 17)
        Me.指定清倉1上限點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.指定清倉1上限點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.指定清倉1上限點數NumericUpDown.Name = "指定清倉1上限點數NumericUpDown"
        Me.指定清倉1上限點數NumericUpDown.Size = New System.Drawing.Size(69, 22)
        Me.指定清倉1上限點數NumericUpDown.TabIndex = 460
        Me.指定清倉1上限點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.指定清倉1上限點數NumericUpDown.ThousandsSeparator = True
        Me.指定清倉1上限點數NumericUpDown.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        '指定清倉1上限點數RadioButton
        '
        Me.指定清倉1上限點數RadioButton.AutoSize = True
        Me.指定清倉1上限點數RadioButton.Checked = True
        Me.指定清倉1上限點數RadioButton.Location = New System.Drawing.Point(10, 19)
        Me.指定清倉1上限點數RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉1上限點數RadioButton.Name = "指定清倉1上限點數RadioButton"
        Me.指定清倉1上限點數RadioButton.Size = New System.Drawing.Size(53, 16)
        Me.指定清倉1上限點數RadioButton.TabIndex = 459
        Me.指定清倉1上限點數RadioButton.TabStop = True
        Me.指定清倉1上限點數RadioButton.Text = "價格<"
        Me.指定清倉1上限點數RadioButton.UseVisualStyleBackColor = True
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(505, 161)
        Me.Label140.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(17, 12)
        Me.Label140.TabIndex = 458
        Me.Label140.Text = "至"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label173)
        Me.GroupBox3.Controls.Add(Me.指定清倉1下限履約價NumericUpDown)
        Me.GroupBox3.Controls.Add(Me.指定清倉1下限履約價RadioButton)
        Me.GroupBox3.Controls.Add(Me.指定清倉1下限檔位ComboBox)
        Me.GroupBox3.Controls.Add(Me.指定清倉1下限檔位RadioButton)
        Me.GroupBox3.Controls.Add(Me.Label141)
        Me.GroupBox3.Controls.Add(Me.指定清倉1下限點數NumericUpDown)
        Me.GroupBox3.Controls.Add(Me.指定清倉1下限點數RadioButton)
        Me.GroupBox3.Location = New System.Drawing.Point(321, 123)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Size = New System.Drawing.Size(171, 94)
        Me.GroupBox3.TabIndex = 456
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "下單範圍1"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(144, 70)
        Me.Label173.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(17, 12)
        Me.Label173.TabIndex = 465
        Me.Label173.Text = "點"
        '
        '指定清倉1下限履約價NumericUpDown
        '
        Me.指定清倉1下限履約價NumericUpDown.Location = New System.Drawing.Point(70, 66)
        Me.指定清倉1下限履約價NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.指定清倉1下限履約價NumericUpDown.Name = "指定清倉1下限履約價NumericUpDown"
        Me.指定清倉1下限履約價NumericUpDown.Size = New System.Drawing.Size(69, 22)
        Me.指定清倉1下限履約價NumericUpDown.TabIndex = 464
        Me.指定清倉1下限履約價NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.指定清倉1下限履約價NumericUpDown.ThousandsSeparator = True
        Me.指定清倉1下限履約價NumericUpDown.Value = New Decimal(New Integer() {21000, 0, 0, 0})
        '
        '指定清倉1下限履約價RadioButton
        '
        Me.指定清倉1下限履約價RadioButton.AutoSize = True
        Me.指定清倉1下限履約價RadioButton.Location = New System.Drawing.Point(10, 69)
        Me.指定清倉1下限履約價RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉1下限履約價RadioButton.Name = "指定清倉1下限履約價RadioButton"
        Me.指定清倉1下限履約價RadioButton.Size = New System.Drawing.Size(59, 16)
        Me.指定清倉1下限履約價RadioButton.TabIndex = 463
        Me.指定清倉1下限履約價RadioButton.Text = "履約價"
        Me.指定清倉1下限履約價RadioButton.UseVisualStyleBackColor = True
        '
        '指定清倉1下限檔位ComboBox
        '
        Me.指定清倉1下限檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.指定清倉1下限檔位ComboBox.FormattingEnabled = True
        Me.指定清倉1下限檔位ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.指定清倉1下限檔位ComboBox.Location = New System.Drawing.Point(30, 42)
        Me.指定清倉1下限檔位ComboBox.Name = "指定清倉1下限檔位ComboBox"
        Me.指定清倉1下限檔位ComboBox.Size = New System.Drawing.Size(116, 20)
        Me.指定清倉1下限檔位ComboBox.TabIndex = 462
        '
        '指定清倉1下限檔位RadioButton
        '
        Me.指定清倉1下限檔位RadioButton.AutoSize = True
        Me.指定清倉1下限檔位RadioButton.Location = New System.Drawing.Point(10, 45)
        Me.指定清倉1下限檔位RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉1下限檔位RadioButton.Name = "指定清倉1下限檔位RadioButton"
        Me.指定清倉1下限檔位RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.指定清倉1下限檔位RadioButton.TabIndex = 461
        Me.指定清倉1下限檔位RadioButton.UseVisualStyleBackColor = True
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(135, 21)
        Me.Label141.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(17, 12)
        Me.Label141.TabIndex = 459
        Me.Label141.Text = "點"
        '
        '指定清倉1下限點數NumericUpDown
        '
        Me.指定清倉1下限點數NumericUpDown.DecimalPlaces = 2
        Me.指定清倉1下限點數NumericUpDown.Location = New System.Drawing.Point(62, 17)
        Me.指定清倉1下限點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.指定清倉1下限點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.指定清倉1下限點數NumericUpDown.Name = "指定清倉1下限點數NumericUpDown"
        Me.指定清倉1下限點數NumericUpDown.Size = New System.Drawing.Size(69, 22)
        Me.指定清倉1下限點數NumericUpDown.TabIndex = 460
        Me.指定清倉1下限點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.指定清倉1下限點數NumericUpDown.ThousandsSeparator = True
        '
        '指定清倉1下限點數RadioButton
        '
        Me.指定清倉1下限點數RadioButton.AutoSize = True
        Me.指定清倉1下限點數RadioButton.Checked = True
        Me.指定清倉1下限點數RadioButton.Location = New System.Drawing.Point(10, 19)
        Me.指定清倉1下限點數RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉1下限點數RadioButton.Name = "指定清倉1下限點數RadioButton"
        Me.指定清倉1下限點數RadioButton.Size = New System.Drawing.Size(53, 16)
        Me.指定清倉1下限點數RadioButton.TabIndex = 459
        Me.指定清倉1下限點數RadioButton.TabStop = True
        Me.指定清倉1下限點數RadioButton.Text = "價格>"
        Me.指定清倉1下限點數RadioButton.UseVisualStyleBackColor = True
        '
        '指定清倉1定時啟動2CheckBox
        '
        Me.指定清倉1定時啟動2CheckBox.AutoSize = True
        Me.指定清倉1定時啟動2CheckBox.Location = New System.Drawing.Point(720, 263)
        Me.指定清倉1定時啟動2CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉1定時啟動2CheckBox.Name = "指定清倉1定時啟動2CheckBox"
        Me.指定清倉1定時啟動2CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.指定清倉1定時啟動2CheckBox.TabIndex = 454
        Me.指定清倉1定時啟動2CheckBox.Text = "定時啟動"
        Me.指定清倉1定時啟動2CheckBox.UseVisualStyleBackColor = True
        '
        '指定清倉1定時啟動1CheckBox
        '
        Me.指定清倉1定時啟動1CheckBox.AutoSize = True
        Me.指定清倉1定時啟動1CheckBox.Location = New System.Drawing.Point(486, 263)
        Me.指定清倉1定時啟動1CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉1定時啟動1CheckBox.Name = "指定清倉1定時啟動1CheckBox"
        Me.指定清倉1定時啟動1CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.指定清倉1定時啟動1CheckBox.TabIndex = 453
        Me.指定清倉1定時啟動1CheckBox.Text = "定時啟動"
        Me.指定清倉1定時啟動1CheckBox.UseVisualStyleBackColor = True
        '
        '指定清倉1預約時間2DateTimePicker
        '
        Me.指定清倉1預約時間2DateTimePicker.CustomFormat = "HH:mm:ss"
        Me.指定清倉1預約時間2DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.指定清倉1預約時間2DateTimePicker.Location = New System.Drawing.Point(792, 260)
        Me.指定清倉1預約時間2DateTimePicker.Name = "指定清倉1預約時間2DateTimePicker"
        Me.指定清倉1預約時間2DateTimePicker.ShowUpDown = True
        Me.指定清倉1預約時間2DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.指定清倉1預約時間2DateTimePicker.TabIndex = 452
        '
        '指定清倉1預約時間1DateTimePicker
        '
        Me.指定清倉1預約時間1DateTimePicker.CustomFormat = "HH:mm:ss"
        Me.指定清倉1預約時間1DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.指定清倉1預約時間1DateTimePicker.Location = New System.Drawing.Point(558, 260)
        Me.指定清倉1預約時間1DateTimePicker.Name = "指定清倉1預約時間1DateTimePicker"
        Me.指定清倉1預約時間1DateTimePicker.ShowUpDown = True
        Me.指定清倉1預約時間1DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.指定清倉1預約時間1DateTimePicker.TabIndex = 451
        '
        '指定清倉1重啟總開關狀態ComboBox
        '
        Me.指定清倉1重啟總開關狀態ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.指定清倉1重啟總開關狀態ComboBox.FormattingEnabled = True
        Me.指定清倉1重啟總開關狀態ComboBox.Items.AddRange(New Object() {"不執行", "執行", "維持重啟前狀態"})
        Me.指定清倉1重啟總開關狀態ComboBox.Location = New System.Drawing.Point(370, 16)
        Me.指定清倉1重啟總開關狀態ComboBox.Name = "指定清倉1重啟總開關狀態ComboBox"
        Me.指定清倉1重啟總開關狀態ComboBox.Size = New System.Drawing.Size(135, 20)
        Me.指定清倉1重啟總開關狀態ComboBox.TabIndex = 441
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(189, 21)
        Me.Label172.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(173, 12)
        Me.Label172.TabIndex = 440
        Me.Label172.Text = "程式啟動時，總開關與立即啟動"
        '
        'Label351
        '
        Me.Label351.AutoSize = True
        Me.Label351.Location = New System.Drawing.Point(1058, 164)
        Me.Label351.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(29, 12)
        Me.Label351.TabIndex = 423
        Me.Label351.Text = "秒鐘"
        '
        '指定清倉1秒數NumericUpDown
        '
        Me.指定清倉1秒數NumericUpDown.Location = New System.Drawing.Point(986, 158)
        Me.指定清倉1秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.指定清倉1秒數NumericUpDown.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.指定清倉1秒數NumericUpDown.Name = "指定清倉1秒數NumericUpDown"
        Me.指定清倉1秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.指定清倉1秒數NumericUpDown.TabIndex = 422
        Me.指定清倉1秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.指定清倉1秒數NumericUpDown.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label380
        '
        Me.Label380.AutoSize = True
        Me.Label380.Location = New System.Drawing.Point(908, 164)
        Me.Label380.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(77, 12)
        Me.Label380.TabIndex = 421
        Me.Label380.Text = "口，下單間距"
        '
        '指定清倉1口數NumericUpDown
        '
        Me.指定清倉1口數NumericUpDown.Location = New System.Drawing.Point(839, 159)
        Me.指定清倉1口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.指定清倉1口數NumericUpDown.Name = "指定清倉1口數NumericUpDown"
        Me.指定清倉1口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.指定清倉1口數NumericUpDown.TabIndex = 420
        Me.指定清倉1口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.指定清倉1口數NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label418
        '
        Me.Label418.AutoSize = True
        Me.Label418.Location = New System.Drawing.Point(715, 165)
        Me.Label418.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(125, 12)
        Me.Label418.TabIndex = 419
        Me.Label418.Text = "開始平倉，每次下單："
        '
        'Label537
        '
        Me.Label537.AutoSize = True
        Me.Label537.Location = New System.Drawing.Point(201, 166)
        Me.Label537.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(113, 12)
        Me.Label537.TabIndex = 416
        Me.Label537.Text = "價位，指定清倉範圍"
        '
        '指定清倉1價位ComboBox
        '
        Me.指定清倉1價位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.指定清倉1價位ComboBox.FormattingEnabled = True
        Me.指定清倉1價位ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.指定清倉1價位ComboBox.Location = New System.Drawing.Point(98, 162)
        Me.指定清倉1價位ComboBox.Name = "指定清倉1價位ComboBox"
        Me.指定清倉1價位ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.指定清倉1價位ComboBox.TabIndex = 415
        '
        'Label538
        '
        Me.Label538.AutoSize = True
        Me.Label538.Location = New System.Drawing.Point(75, 166)
        Me.Label538.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label538.Name = "Label538"
        Me.Label538.Size = New System.Drawing.Size(17, 12)
        Me.Label538.TabIndex = 414
        Me.Label538.Text = "以"
        '
        '指定清倉1立即啟動CheckBox
        '
        Me.指定清倉1立即啟動CheckBox.AutoSize = True
        Me.指定清倉1立即啟動CheckBox.Location = New System.Drawing.Point(63, 92)
        Me.指定清倉1立即啟動CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉1立即啟動CheckBox.Name = "指定清倉1立即啟動CheckBox"
        Me.指定清倉1立即啟動CheckBox.Size = New System.Drawing.Size(554, 16)
        Me.指定清倉1立即啟動CheckBox.TabIndex = 413
        Me.指定清倉1立即啟動CheckBox.Text = "立即啟動：勾選後系統將立即開始平倉 (備註:會依照設定的區間範圍，從點數最高的檔位開始清倉。)"
        Me.指定清倉1立即啟動CheckBox.UseVisualStyleBackColor = True
        '
        '指定清倉1總開關CheckBox
        '
        Me.指定清倉1總開關CheckBox.AutoSize = True
        Me.指定清倉1總開關CheckBox.Location = New System.Drawing.Point(22, 21)
        Me.指定清倉1總開關CheckBox.Name = "指定清倉1總開關CheckBox"
        Me.指定清倉1總開關CheckBox.Size = New System.Drawing.Size(125, 16)
        Me.指定清倉1總開關CheckBox.TabIndex = 389
        Me.指定清倉1總開關CheckBox.Text = "總開關 (指定清倉1)"
        Me.指定清倉1總開關CheckBox.UseVisualStyleBackColor = True
        '
        '指定清倉1ApplyButton
        '
        Me.指定清倉1ApplyButton.Location = New System.Drawing.Point(694, 14)
        Me.指定清倉1ApplyButton.Name = "指定清倉1ApplyButton"
        Me.指定清倉1ApplyButton.Size = New System.Drawing.Size(50, 23)
        Me.指定清倉1ApplyButton.TabIndex = 388
        Me.指定清倉1ApplyButton.Text = "APPLY"
        Me.指定清倉1ApplyButton.UseVisualStyleBackColor = True
        '
        '指定清倉1LoadButton
        '
        Me.指定清倉1LoadButton.Location = New System.Drawing.Point(624, 14)
        Me.指定清倉1LoadButton.Name = "指定清倉1LoadButton"
        Me.指定清倉1LoadButton.Size = New System.Drawing.Size(50, 23)
        Me.指定清倉1LoadButton.TabIndex = 387
        Me.指定清倉1LoadButton.Text = "LOAD"
        Me.指定清倉1LoadButton.UseVisualStyleBackColor = True
        '
        '指定清倉1SaveButton
        '
        Me.指定清倉1SaveButton.Location = New System.Drawing.Point(537, 14)
        Me.指定清倉1SaveButton.Name = "指定清倉1SaveButton"
        Me.指定清倉1SaveButton.Size = New System.Drawing.Size(69, 23)
        Me.指定清倉1SaveButton.TabIndex = 386
        Me.指定清倉1SaveButton.Text = "SAVE AS"
        Me.指定清倉1SaveButton.UseMnemonic = False
        Me.指定清倉1SaveButton.UseVisualStyleBackColor = True
        '
        'TabPage23
        '
        Me.TabPage23.Controls.Add(Me.Panel7)
        Me.TabPage23.Location = New System.Drawing.Point(4, 22)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage23.Size = New System.Drawing.Size(1447, 255)
        Me.TabPage23.TabIndex = 16
        Me.TabPage23.Text = "指定清倉2"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.AutoScroll = True
        Me.Panel7.AutoScrollMinSize = New System.Drawing.Size(1400, 350)
        Me.Panel7.Controls.Add(Me.Label142)
        Me.Panel7.Controls.Add(Me.Label109)
        Me.Panel7.Controls.Add(Me.Label113)
        Me.Panel7.Controls.Add(Me.Label131)
        Me.Panel7.Controls.Add(Me.Label134)
        Me.Panel7.Controls.Add(Me.Label143)
        Me.Panel7.Controls.Add(Me.Label144)
        Me.Panel7.Controls.Add(Me.Label145)
        Me.Panel7.Controls.Add(Me.Label146)
        Me.Panel7.Controls.Add(Me.指定清倉2定時啟動3CheckBox)
        Me.Panel7.Controls.Add(Me.指定清倉2預約時間3DateTimePicker)
        Me.Panel7.Controls.Add(Me.Label147)
        Me.Panel7.Controls.Add(Me.指定清倉2庫存CPComboBox)
        Me.Panel7.Controls.Add(Me.指定清倉2庫存BSComboBox)
        Me.Panel7.Controls.Add(Me.GroupBox4)
        Me.Panel7.Controls.Add(Me.Label150)
        Me.Panel7.Controls.Add(Me.GroupBox5)
        Me.Panel7.Controls.Add(Me.指定清倉2定時啟動2CheckBox)
        Me.Panel7.Controls.Add(Me.指定清倉2定時啟動1CheckBox)
        Me.Panel7.Controls.Add(Me.指定清倉2預約時間2DateTimePicker)
        Me.Panel7.Controls.Add(Me.指定清倉2預約時間1DateTimePicker)
        Me.Panel7.Controls.Add(Me.指定清倉2重啟總開關狀態ComboBox)
        Me.Panel7.Controls.Add(Me.Label153)
        Me.Panel7.Controls.Add(Me.Label450)
        Me.Panel7.Controls.Add(Me.指定清倉2秒數NumericUpDown)
        Me.Panel7.Controls.Add(Me.Label539)
        Me.Panel7.Controls.Add(Me.指定清倉2口數NumericUpDown)
        Me.Panel7.Controls.Add(Me.Label540)
        Me.Panel7.Controls.Add(Me.Label541)
        Me.Panel7.Controls.Add(Me.指定清倉2價位ComboBox)
        Me.Panel7.Controls.Add(Me.Label542)
        Me.Panel7.Controls.Add(Me.指定清倉2立即啟動CheckBox)
        Me.Panel7.Controls.Add(Me.指定清倉2總開關CheckBox)
        Me.Panel7.Controls.Add(Me.指定清倉2ApplyButton)
        Me.Panel7.Controls.Add(Me.指定清倉2LoadButton)
        Me.Panel7.Controls.Add(Me.指定清倉2SaveButton)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(3, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1441, 249)
        Me.Panel7.TabIndex = 6
        '
        'Label142
        '
        Me.Label142.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label142.Location = New System.Drawing.Point(450, 232)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(2, 100)
        Me.Label142.TabIndex = 526
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(507, 297)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(245, 12)
        Me.Label109.TabIndex = 525
        Me.Label109.Text = "（可設定多組時間，定時自動啟動減倉邏輯）"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(223, 267)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(17, 12)
        Me.Label113.TabIndex = 524
        Me.Label113.Text = "及"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(67, 267)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(41, 12)
        Me.Label131.TabIndex = 523
        Me.Label131.Text = "僅清除"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.ForeColor = System.Drawing.Color.Blue
        Me.Label134.Location = New System.Drawing.Point(465, 240)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(158, 12)
        Me.Label134.TabIndex = 522
        Me.Label134.Text = "3.預約啟動時段（定時平倉）"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.ForeColor = System.Drawing.Color.Blue
        Me.Label143.Location = New System.Drawing.Point(42, 240)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(62, 12)
        Me.Label143.TabIndex = 520
        Me.Label143.Text = "2.進階設定"
        '
        'Label144
        '
        Me.Label144.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label144.Location = New System.Drawing.Point(1, 230)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(1200, 2)
        Me.Label144.TabIndex = 519
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.ForeColor = System.Drawing.Color.Blue
        Me.Label145.Location = New System.Drawing.Point(42, 70)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(86, 12)
        Me.Label145.TabIndex = 518
        Me.Label145.Text = "1.啟動條件設定"
        '
        'Label146
        '
        Me.Label146.BackColor = System.Drawing.Color.Orange
        Me.Label146.Location = New System.Drawing.Point(1, 60)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(1200, 4)
        Me.Label146.TabIndex = 496
        '
        '指定清倉2定時啟動3CheckBox
        '
        Me.指定清倉2定時啟動3CheckBox.AutoSize = True
        Me.指定清倉2定時啟動3CheckBox.Location = New System.Drawing.Point(957, 263)
        Me.指定清倉2定時啟動3CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉2定時啟動3CheckBox.Name = "指定清倉2定時啟動3CheckBox"
        Me.指定清倉2定時啟動3CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.指定清倉2定時啟動3CheckBox.TabIndex = 472
        Me.指定清倉2定時啟動3CheckBox.Text = "定時啟動"
    End Sub

End Class
