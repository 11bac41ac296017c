Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改
    '請不要使用程式碼編輯器進行修改
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart24()
        Me.減碼策略狀態備註2TextBox.Size = New System.Drawing.Size(352, 22)
        Me.減碼策略狀態備註2TextBox.TabIndex = 163
        '
        '減碼策略已跑次數2NumericUpDown
        '
        Me.減碼策略已跑次數2NumericUpDown.Location = New System.Drawing.Point(813, 199)
        Me.減碼策略已跑次數2NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.減碼策略已跑次數2NumericUpDown.Name = "減碼策略已跑次數2NumericUpDown"
        Me.減碼策略已跑次數2NumericUpDown.ReadOnly = True
        Me.減碼策略已跑次數2NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略已跑次數2NumericUpDown.TabIndex = 162
        Me.減碼策略已跑次數2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略倒數計時2NumericUpDown
        '
        Me.減碼策略倒數計時2NumericUpDown.Location = New System.Drawing.Point(739, 199)
        Me.減碼策略倒數計時2NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.減碼策略倒數計時2NumericUpDown.Name = "減碼策略倒數計時2NumericUpDown"
        Me.減碼策略倒數計時2NumericUpDown.ReadOnly = True
        Me.減碼策略倒數計時2NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略倒數計時2NumericUpDown.TabIndex = 161
        Me.減碼策略倒數計時2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略保證金2NumericUpDown
        '
        Me.減碼策略保證金2NumericUpDown.Location = New System.Drawing.Point(630, 201)
        Me.減碼策略保證金2NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.減碼策略保證金2NumericUpDown.Name = "減碼策略保證金2NumericUpDown"
        Me.減碼策略保證金2NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.減碼策略保證金2NumericUpDown.TabIndex = 160
        Me.減碼策略保證金2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略保證金2NumericUpDown.ThousandsSeparator = True
        '
        '減碼策略次數2NumericUpDown
        '
        Me.減碼策略次數2NumericUpDown.Location = New System.Drawing.Point(562, 201)
        Me.減碼策略次數2NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.減碼策略次數2NumericUpDown.Name = "減碼策略次數2NumericUpDown"
        Me.減碼策略次數2NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略次數2NumericUpDown.TabIndex = 159
        Me.減碼策略次數2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略次數2NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '減碼策略間隔秒2NumericUpDown
        '
        Me.減碼策略間隔秒2NumericUpDown.Location = New System.Drawing.Point(488, 201)
        Me.減碼策略間隔秒2NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.減碼策略間隔秒2NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.減碼策略間隔秒2NumericUpDown.Name = "減碼策略間隔秒2NumericUpDown"
        Me.減碼策略間隔秒2NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略間隔秒2NumericUpDown.TabIndex = 158
        Me.減碼策略間隔秒2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略間隔秒2NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '減碼策略口數2NumericUpDown
        '
        Me.減碼策略口數2NumericUpDown.Location = New System.Drawing.Point(412, 201)
        Me.減碼策略口數2NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.減碼策略口數2NumericUpDown.Name = "減碼策略口數2NumericUpDown"
        Me.減碼策略口數2NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略口數2NumericUpDown.TabIndex = 157
        Me.減碼策略口數2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略價位2ComboBox
        '
        Me.減碼策略價位2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略價位2ComboBox.FormattingEnabled = True
        Me.減碼策略價位2ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.減碼策略價位2ComboBox.Location = New System.Drawing.Point(304, 203)
        Me.減碼策略價位2ComboBox.Name = "減碼策略價位2ComboBox"
        Me.減碼策略價位2ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.減碼策略價位2ComboBox.TabIndex = 156
        '
        '減碼策略買賣2ComboBox
        '
        Me.減碼策略買賣2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略買賣2ComboBox.Enabled = False
        Me.減碼策略買賣2ComboBox.FormattingEnabled = True
        Me.減碼策略買賣2ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.減碼策略買賣2ComboBox.Location = New System.Drawing.Point(224, 203)
        Me.減碼策略買賣2ComboBox.Name = "減碼策略買賣2ComboBox"
        Me.減碼策略買賣2ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.減碼策略買賣2ComboBox.TabIndex = 155
        '
        '減碼策略檔位2ComboBox
        '
        Me.減碼策略檔位2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略檔位2ComboBox.FormattingEnabled = True
        Me.減碼策略檔位2ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.減碼策略檔位2ComboBox.Location = New System.Drawing.Point(128, 203)
        Me.減碼策略檔位2ComboBox.Name = "減碼策略檔位2ComboBox"
        Me.減碼策略檔位2ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.減碼策略檔位2ComboBox.TabIndex = 154
        '
        '減碼策略買賣權2ComboBox
        '
        Me.減碼策略買賣權2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略買賣權2ComboBox.FormattingEnabled = True
        Me.減碼策略買賣權2ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.減碼策略買賣權2ComboBox.Location = New System.Drawing.Point(51, 205)
        Me.減碼策略買賣權2ComboBox.Name = "減碼策略買賣權2ComboBox"
        Me.減碼策略買賣權2ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.減碼策略買賣權2ComboBox.TabIndex = 153
        '
        '減碼策略狀態備註1TextBox
        '
        Me.減碼策略狀態備註1TextBox.Enabled = False
        Me.減碼策略狀態備註1TextBox.Location = New System.Drawing.Point(881, 168)
        Me.減碼策略狀態備註1TextBox.Name = "減碼策略狀態備註1TextBox"
        Me.減碼策略狀態備註1TextBox.ReadOnly = True
        Me.減碼策略狀態備註1TextBox.Size = New System.Drawing.Size(352, 22)
        Me.減碼策略狀態備註1TextBox.TabIndex = 150
        '
        '減碼策略已跑次數1NumericUpDown
        '
        Me.減碼策略已跑次數1NumericUpDown.Location = New System.Drawing.Point(813, 168)
        Me.減碼策略已跑次數1NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.減碼策略已跑次數1NumericUpDown.Name = "減碼策略已跑次數1NumericUpDown"
        Me.減碼策略已跑次數1NumericUpDown.ReadOnly = True
        Me.減碼策略已跑次數1NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略已跑次數1NumericUpDown.TabIndex = 149
        Me.減碼策略已跑次數1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略倒數計時1NumericUpDown
        '
        Me.減碼策略倒數計時1NumericUpDown.Location = New System.Drawing.Point(739, 168)
        Me.減碼策略倒數計時1NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.減碼策略倒數計時1NumericUpDown.Name = "減碼策略倒數計時1NumericUpDown"
        Me.減碼策略倒數計時1NumericUpDown.ReadOnly = True
        Me.減碼策略倒數計時1NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略倒數計時1NumericUpDown.TabIndex = 148
        Me.減碼策略倒數計時1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略保證金1NumericUpDown
        '
        Me.減碼策略保證金1NumericUpDown.Location = New System.Drawing.Point(630, 170)
        Me.減碼策略保證金1NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.減碼策略保證金1NumericUpDown.Name = "減碼策略保證金1NumericUpDown"
        Me.減碼策略保證金1NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.減碼策略保證金1NumericUpDown.TabIndex = 147
        Me.減碼策略保證金1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略保證金1NumericUpDown.ThousandsSeparator = True
        '
        '減碼策略次數1NumericUpDown
        '
        Me.減碼策略次數1NumericUpDown.Location = New System.Drawing.Point(562, 170)
        Me.減碼策略次數1NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.減碼策略次數1NumericUpDown.Name = "減碼策略次數1NumericUpDown"
        Me.減碼策略次數1NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略次數1NumericUpDown.TabIndex = 146
        Me.減碼策略次數1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略次數1NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '減碼策略間隔秒1NumericUpDown
        '
        Me.減碼策略間隔秒1NumericUpDown.Location = New System.Drawing.Point(488, 170)
        Me.減碼策略間隔秒1NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.減碼策略間隔秒1NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.減碼策略間隔秒1NumericUpDown.Name = "減碼策略間隔秒1NumericUpDown"
        Me.減碼策略間隔秒1NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略間隔秒1NumericUpDown.TabIndex = 145
        Me.減碼策略間隔秒1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略間隔秒1NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '減碼策略口數1NumericUpDown
        '
        Me.減碼策略口數1NumericUpDown.Location = New System.Drawing.Point(412, 170)
        Me.減碼策略口數1NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.減碼策略口數1NumericUpDown.Name = "減碼策略口數1NumericUpDown"
        Me.減碼策略口數1NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略口數1NumericUpDown.TabIndex = 144
        Me.減碼策略口數1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略價位1ComboBox
        '
        Me.減碼策略價位1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略價位1ComboBox.FormattingEnabled = True
        Me.減碼策略價位1ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.減碼策略價位1ComboBox.Location = New System.Drawing.Point(304, 172)
        Me.減碼策略價位1ComboBox.Name = "減碼策略價位1ComboBox"
        Me.減碼策略價位1ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.減碼策略價位1ComboBox.TabIndex = 143
        '
        '減碼策略買賣1ComboBox
        '
        Me.減碼策略買賣1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略買賣1ComboBox.Enabled = False
        Me.減碼策略買賣1ComboBox.FormattingEnabled = True
        Me.減碼策略買賣1ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.減碼策略買賣1ComboBox.Location = New System.Drawing.Point(224, 172)
        Me.減碼策略買賣1ComboBox.Name = "減碼策略買賣1ComboBox"
        Me.減碼策略買賣1ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.減碼策略買賣1ComboBox.TabIndex = 142
        '
        '減碼策略檔位1ComboBox
        '
        Me.減碼策略檔位1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略檔位1ComboBox.FormattingEnabled = True
        Me.減碼策略檔位1ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.減碼策略檔位1ComboBox.Location = New System.Drawing.Point(128, 172)
        Me.減碼策略檔位1ComboBox.Name = "減碼策略檔位1ComboBox"
        Me.減碼策略檔位1ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.減碼策略檔位1ComboBox.TabIndex = 141
        '
        '減碼策略買賣權1ComboBox
        '
        Me.減碼策略買賣權1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略買賣權1ComboBox.FormattingEnabled = True
        Me.減碼策略買賣權1ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.減碼策略買賣權1ComboBox.Location = New System.Drawing.Point(51, 174)
        Me.減碼策略買賣權1ComboBox.Name = "減碼策略買賣權1ComboBox"
        Me.減碼策略買賣權1ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.減碼策略買賣權1ComboBox.TabIndex = 140
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Location = New System.Drawing.Point(1023, 143)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(29, 12)
        Me.Label235.TabIndex = 137
        Me.Label235.Text = "狀態"
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Location = New System.Drawing.Point(815, 143)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(53, 12)
        Me.Label236.TabIndex = 136
        Me.Label236.Text = "已跑次數"
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Location = New System.Drawing.Point(742, 143)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(53, 12)
        Me.Label237.TabIndex = 135
        Me.Label237.Text = "倒數計時"
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Location = New System.Drawing.Point(641, 143)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(77, 24)
        Me.Label238.TabIndex = 134
        Me.Label238.Text = "保證金條件" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "高於不再下單" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Location = New System.Drawing.Point(564, 143)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(53, 12)
        Me.Label241.TabIndex = 133
        Me.Label241.Text = "下單次數"
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Location = New System.Drawing.Point(492, 143)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(49, 12)
        Me.Label242.TabIndex = 132
        Me.Label242.Text = "間距(秒)"
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Location = New System.Drawing.Point(417, 143)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(53, 12)
        Me.Label247.TabIndex = 131
        Me.Label247.Text = "委託口數"
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Location = New System.Drawing.Point(324, 143)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(29, 12)
        Me.Label248.TabIndex = 130
        Me.Label248.Text = "價位"
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Location = New System.Drawing.Point(237, 143)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(29, 12)
        Me.Label249.TabIndex = 129
        Me.Label249.Text = "買賣"
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Location = New System.Drawing.Point(145, 143)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(29, 12)
        Me.Label250.TabIndex = 128
        Me.Label250.Text = "檔位"
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Location = New System.Drawing.Point(58, 143)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(41, 12)
        Me.Label251.TabIndex = 127
        Me.Label251.Text = "買賣權"
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Location = New System.Drawing.Point(1080, 20)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(92, 12)
        Me.Label252.TabIndex = 117
        Me.Label252.Text = "秒 未成交則取消"
        '
        '減碼策略刪單秒數NumericUpDown
        '
        Me.減碼策略刪單秒數NumericUpDown.Location = New System.Drawing.Point(1010, 14)
        Me.減碼策略刪單秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.減碼策略刪單秒數NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.減碼策略刪單秒數NumericUpDown.Name = "減碼策略刪單秒數NumericUpDown"
        Me.減碼策略刪單秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.減碼策略刪單秒數NumericUpDown.TabIndex = 116
        Me.減碼策略刪單秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略刪單秒數NumericUpDown.Value = New Decimal(New Integer() {598, 0, 0, 0})
        '
        '減碼策略刪單CheckBox
        '
        Me.減碼策略刪單CheckBox.AutoSize = True
        Me.減碼策略刪單CheckBox.Checked = True
        Me.減碼策略刪單CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.減碼策略刪單CheckBox.Enabled = False
        Me.減碼策略刪單CheckBox.Location = New System.Drawing.Point(769, 18)
        Me.減碼策略刪單CheckBox.Name = "減碼策略刪單CheckBox"
        Me.減碼策略刪單CheckBox.Size = New System.Drawing.Size(240, 16)
        Me.減碼策略刪單CheckBox.TabIndex = 115
        Me.減碼策略刪單CheckBox.Text = "啟用追回，本策略刪單時間：每筆委託後"
        Me.減碼策略刪單CheckBox.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.Panel18)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(1447, 255)
        Me.TabPage12.TabIndex = 21
        Me.TabPage12.Text = "閃電清倉"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'Panel18
        '
        Me.Panel18.AutoScroll = True
        Me.Panel18.AutoScrollMinSize = New System.Drawing.Size(1400, 420)
        Me.Panel18.Controls.Add(Me.Label232)
        Me.Panel18.Controls.Add(Me.Label554)
        Me.Panel18.Controls.Add(Me.Label253)
        Me.Panel18.Controls.Add(Me.Label283)
        Me.Panel18.Controls.Add(Me.Label354)
        Me.Panel18.Controls.Add(Me.Label355)
        Me.Panel18.Controls.Add(Me.Label356)
        Me.Panel18.Controls.Add(Me.Label357)
        Me.Panel18.Controls.Add(Me.Label388)
        Me.Panel18.Controls.Add(Me.Label389)
        Me.Panel18.Controls.Add(Me.Label390)
        Me.Panel18.Controls.Add(Me.Label391)
        Me.Panel18.Controls.Add(Me.Label392)
        Me.Panel18.Controls.Add(Me.閃電清倉定時啟動3CheckBox)
        Me.Panel18.Controls.Add(Me.閃電清倉預約時間3DateTimePicker)
        Me.Panel18.Controls.Add(Me.閃電清倉AI智能CheckBox)
        Me.Panel18.Controls.Add(Me.閃電清倉AI智能上限NumericUpDown)
        Me.Panel18.Controls.Add(Me.閃電清倉AI智能下限NumericUpDown)
        Me.Panel18.Controls.Add(Me.Label393)
        Me.Panel18.Controls.Add(Me.閃電清倉庫存CPComboBox)
        Me.Panel18.Controls.Add(Me.閃電清倉庫存BSComboBox)
        Me.Panel18.Controls.Add(Me.GroupBox29)
        Me.Panel18.Controls.Add(Me.Label396)
        Me.Panel18.Controls.Add(Me.GroupBox30)
        Me.Panel18.Controls.Add(Me.閃電清倉定時啟動2CheckBox)
        Me.Panel18.Controls.Add(Me.閃電清倉定時啟動1CheckBox)
        Me.Panel18.Controls.Add(Me.閃電清倉預約時間2DateTimePicker)
        Me.Panel18.Controls.Add(Me.閃電清倉預約時間1DateTimePicker)
        Me.Panel18.Controls.Add(Me.閃電清倉重啟總開關狀態ComboBox)
        Me.Panel18.Controls.Add(Me.Label548)
        Me.Panel18.Controls.Add(Me.GroupBox31)
        Me.Panel18.Controls.Add(Me.閃電清倉完畢啟動CheckBox)
        Me.Panel18.Controls.Add(Me.Label549)
        Me.Panel18.Controls.Add(Me.閃電清倉秒數NumericUpDown)
        Me.Panel18.Controls.Add(Me.Label550)
        Me.Panel18.Controls.Add(Me.閃電清倉口數NumericUpDown)
        Me.Panel18.Controls.Add(Me.Label551)
        Me.Panel18.Controls.Add(Me.Label552)
        Me.Panel18.Controls.Add(Me.閃電清倉價位ComboBox)
        Me.Panel18.Controls.Add(Me.Label553)
        Me.Panel18.Controls.Add(Me.閃電清倉立即啟動CheckBox)
        Me.Panel18.Controls.Add(Me.閃電清倉總開關CheckBox)
        Me.Panel18.Controls.Add(Me.閃電清倉ApplyButton)
        Me.Panel18.Controls.Add(Me.閃電清倉LoadButton)
        Me.Panel18.Controls.Add(Me.閃電清倉SaveButton)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel18.Location = New System.Drawing.Point(3, 3)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(1441, 249)
        Me.Panel18.TabIndex = 6
        '
        'Label232
        '
        Me.Label232.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label232.Location = New System.Drawing.Point(1135, 64)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(2, 206)
        Me.Label232.TabIndex = 532
        '
        'Label554
        '
        Me.Label554.AutoSize = True
        Me.Label554.Location = New System.Drawing.Point(594, 338)
        Me.Label554.Name = "Label554"
        Me.Label554.Size = New System.Drawing.Size(245, 12)
        Me.Label554.TabIndex = 531
        Me.Label554.Text = "（可設定多組時間，定時自動啟動減倉邏輯）"
        '
        'Label253
        '
        Me.Label253.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label253.Location = New System.Drawing.Point(540, 272)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(2, 120)
        Me.Label253.TabIndex = 530
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.ForeColor = System.Drawing.Color.Blue
        Me.Label283.Location = New System.Drawing.Point(544, 281)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(158, 12)
        Me.Label283.TabIndex = 529
        Me.Label283.Text = "3.預約啟動時段（定時平倉）"
        '
        'Label354
        '
        Me.Label354.AutoSize = True
        Me.Label354.Location = New System.Drawing.Point(497, 333)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(29, 12)
        Me.Label354.TabIndex = 527
        Me.Label354.Text = "之間"
        '
        'Label355
        '
        Me.Label355.AutoSize = True
        Me.Label355.Location = New System.Drawing.Point(387, 333)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(17, 12)
        Me.Label355.TabIndex = 526
        Me.Label355.Text = "至"
        '
        'Label356
        '
        Me.Label356.AutoSize = True
        Me.Label356.Location = New System.Drawing.Point(227, 305)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(17, 12)
        Me.Label356.TabIndex = 525
        Me.Label356.Text = "及"
        '
        'Label357
        '
        Me.Label357.AutoSize = True
        Me.Label357.Location = New System.Drawing.Point(75, 305)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(41, 12)
        Me.Label357.TabIndex = 524
        Me.Label357.Text = "僅清除"
        '
        'Label388
        '
        Me.Label388.AutoSize = True
        Me.Label388.ForeColor = System.Drawing.Color.Blue
        Me.Label388.Location = New System.Drawing.Point(30, 280)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(62, 12)
        Me.Label388.TabIndex = 521
        Me.Label388.Text = "2.進階設定"
        '
        'Label389
        '
        Me.Label389.AutoSize = True
        Me.Label389.ForeColor = System.Drawing.Color.Blue
        Me.Label389.Location = New System.Drawing.Point(30, 70)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(86, 12)
        Me.Label389.TabIndex = 506
        Me.Label389.Text = "1.啟動條件設定"
        '
        'Label390
        '
        Me.Label390.AutoSize = True
        Me.Label390.Location = New System.Drawing.Point(820, 14)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(248, 12)
        Me.Label390.TabIndex = 505
        Me.Label390.Text = "註:當本策略啟動時，系統會自動關閉其他策略"
        '
        'Label391
        '
        Me.Label391.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label391.Location = New System.Drawing.Point(1, 270)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(1200, 2)
        Me.Label391.TabIndex = 485
        '
        'Label392
        '
        Me.Label392.BackColor = System.Drawing.Color.Orange
        Me.Label392.Location = New System.Drawing.Point(1, 60)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(1200, 4)
        Me.Label392.TabIndex = 484
        '
        '閃電清倉定時啟動3CheckBox
        '
        Me.閃電清倉定時啟動3CheckBox.AutoSize = True
        Me.閃電清倉定時啟動3CheckBox.Location = New System.Drawing.Point(1051, 304)
        Me.閃電清倉定時啟動3CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉定時啟動3CheckBox.Name = "閃電清倉定時啟動3CheckBox"
        Me.閃電清倉定時啟動3CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.閃電清倉定時啟動3CheckBox.TabIndex = 483
        Me.閃電清倉定時啟動3CheckBox.Text = "定時啟動"
        Me.閃電清倉定時啟動3CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉預約時間3DateTimePicker
        '
        Me.閃電清倉預約時間3DateTimePicker.CustomFormat = "HH:mm:ss"
        Me.閃電清倉預約時間3DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.閃電清倉預約時間3DateTimePicker.Location = New System.Drawing.Point(1123, 301)
        Me.閃電清倉預約時間3DateTimePicker.Name = "閃電清倉預約時間3DateTimePicker"
        Me.閃電清倉預約時間3DateTimePicker.ShowUpDown = True
        Me.閃電清倉預約時間3DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.閃電清倉預約時間3DateTimePicker.TabIndex = 482
        '
        '閃電清倉AI智能CheckBox
        '
        Me.閃電清倉AI智能CheckBox.AutoSize = True
        Me.閃電清倉AI智能CheckBox.Checked = True
        Me.閃電清倉AI智能CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.閃電清倉AI智能CheckBox.Location = New System.Drawing.Point(77, 332)
        Me.閃電清倉AI智能CheckBox.Name = "閃電清倉AI智能CheckBox"
        Me.閃電清倉AI智能CheckBox.Size = New System.Drawing.Size(221, 16)
        Me.閃電清倉AI智能CheckBox.TabIndex = 480
        Me.閃電清倉AI智能CheckBox.Text = "啟用智能平衡清倉：確保C/P比值介於"
        Me.閃電清倉AI智能CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉AI智能上限NumericUpDown
        '
        Me.閃電清倉AI智能上限NumericUpDown.DecimalPlaces = 2
        Me.閃電清倉AI智能上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.閃電清倉AI智能上限NumericUpDown.Location = New System.Drawing.Point(409, 328)
        Me.閃電清倉AI智能上限NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.閃電清倉AI智能上限NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.閃電清倉AI智能上限NumericUpDown.Name = "閃電清倉AI智能上限NumericUpDown"
        Me.閃電清倉AI智能上限NumericUpDown.Size = New System.Drawing.Size(82, 22)
        Me.閃電清倉AI智能上限NumericUpDown.TabIndex = 479
        Me.閃電清倉AI智能上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.閃電清倉AI智能上限NumericUpDown.ThousandsSeparator = True
        Me.閃電清倉AI智能上限NumericUpDown.Value = New Decimal(New Integer() {55, 0, 0, 131072})
        '
        '閃電清倉AI智能下限NumericUpDown
        '
        Me.閃電清倉AI智能下限NumericUpDown.DecimalPlaces = 2
        Me.閃電清倉AI智能下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.閃電清倉AI智能下限NumericUpDown.Location = New System.Drawing.Point(299, 328)
        Me.閃電清倉AI智能下限NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.閃電清倉AI智能下限NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.閃電清倉AI智能下限NumericUpDown.Name = "閃電清倉AI智能下限NumericUpDown"
        Me.閃電清倉AI智能下限NumericUpDown.Size = New System.Drawing.Size(82, 22)
        Me.閃電清倉AI智能下限NumericUpDown.TabIndex = 478
        Me.閃電清倉AI智能下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.閃電清倉AI智能下限NumericUpDown.ThousandsSeparator = True
        Me.閃電清倉AI智能下限NumericUpDown.Value = New Decimal(New Integer() {45, 0, 0, 131072})
        '
        'Label393
        '
        Me.Label393.AutoSize = True
        Me.Label393.Location = New System.Drawing.Point(380, 304)
        Me.Label393.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(65, 12)
        Me.Label393.TabIndex = 475
        Me.Label393.Text = "的持倉部位"
        '
        '閃電清倉庫存CPComboBox
        '
        Me.閃電清倉庫存CPComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.閃電清倉庫存CPComboBox.FormattingEnabled = True
        Me.閃電清倉庫存CPComboBox.Items.AddRange(New Object() {"僅CALL", "僅PUT", "CALL/PUT全部"})
        Me.閃電清倉庫存CPComboBox.Location = New System.Drawing.Point(250, 299)
        Me.閃電清倉庫存CPComboBox.Name = "閃電清倉庫存CPComboBox"
        Me.閃電清倉庫存CPComboBox.Size = New System.Drawing.Size(122, 20)
        Me.閃電清倉庫存CPComboBox.TabIndex = 474
        '
        '閃電清倉庫存BSComboBox
        '
        Me.閃電清倉庫存BSComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.閃電清倉庫存BSComboBox.FormattingEnabled = True
        Me.閃電清倉庫存BSComboBox.Items.AddRange(New Object() {"僅買方庫存", "僅賣方庫存", "全部庫存"})
        Me.閃電清倉庫存BSComboBox.Location = New System.Drawing.Point(122, 300)
        Me.閃電清倉庫存BSComboBox.Name = "閃電清倉庫存BSComboBox"
        Me.閃電清倉庫存BSComboBox.Size = New System.Drawing.Size(102, 20)
        Me.閃電清倉庫存BSComboBox.TabIndex = 473
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.Label394)
        Me.GroupBox29.Controls.Add(Me.閃電清倉上限履約價NumericUpDown)
        Me.GroupBox29.Controls.Add(Me.閃電清倉上限履約價RadioButton)
        Me.GroupBox29.Controls.Add(Me.閃電清倉上限檔位ComboBox)
        Me.GroupBox29.Controls.Add(Me.閃電清倉上限檔位RadioButton)
        Me.GroupBox29.Controls.Add(Me.Label395)
        Me.GroupBox29.Controls.Add(Me.閃電清倉上限點數NumericUpDown)
        Me.GroupBox29.Controls.Add(Me.閃電清倉上限點數RadioButton)
        Me.GroupBox29.Location = New System.Drawing.Point(516, 118)
        Me.GroupBox29.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox29.Size = New System.Drawing.Size(171, 94)
        Me.GroupBox29.TabIndex = 472
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "下單範圍2"
        '
        'Label394
        '
        Me.Label394.AutoSize = True
        Me.Label394.Location = New System.Drawing.Point(144, 70)
        Me.Label394.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(17, 12)
        Me.Label394.TabIndex = 465
        Me.Label394.Text = "點"
        '
        '閃電清倉上限履約價NumericUpDown
        '
        Me.閃電清倉上限履約價NumericUpDown.Location = New System.Drawing.Point(70, 66)
        Me.閃電清倉上限履約價NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.閃電清倉上限履約價NumericUpDown.Name = "閃電清倉上限履約價NumericUpDown"
        Me.閃電清倉上限履約價NumericUpDown.Size = New System.Drawing.Size(69, 22)
        Me.閃電清倉上限履約價NumericUpDown.TabIndex = 464
        Me.閃電清倉上限履約價NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.閃電清倉上限履約價NumericUpDown.ThousandsSeparator = True
        Me.閃電清倉上限履約價NumericUpDown.Value = New Decimal(New Integer() {21000, 0, 0, 0})
        '
        '閃電清倉上限履約價RadioButton
        '
        Me.閃電清倉上限履約價RadioButton.AutoSize = True
        Me.閃電清倉上限履約價RadioButton.Location = New System.Drawing.Point(10, 69)
        Me.閃電清倉上限履約價RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉上限履約價RadioButton.Name = "閃電清倉上限履約價RadioButton"
        Me.閃電清倉上限履約價RadioButton.Size = New System.Drawing.Size(59, 16)
        Me.閃電清倉上限履約價RadioButton.TabIndex = 463
        Me.閃電清倉上限履約價RadioButton.Text = "履約價"
        Me.閃電清倉上限履約價RadioButton.UseVisualStyleBackColor = True
        '
        '閃電清倉上限檔位ComboBox
        '
        Me.閃電清倉上限檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.閃電清倉上限檔位ComboBox.FormattingEnabled = True
        Me.閃電清倉上限檔位ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.閃電清倉上限檔位ComboBox.Location = New System.Drawing.Point(30, 42)
        Me.閃電清倉上限檔位ComboBox.Name = "閃電清倉上限檔位ComboBox"
        Me.閃電清倉上限檔位ComboBox.Size = New System.Drawing.Size(116, 20)
        Me.閃電清倉上限檔位ComboBox.TabIndex = 462
        '
        '閃電清倉上限檔位RadioButton
        '
        Me.閃電清倉上限檔位RadioButton.AutoSize = True
        Me.閃電清倉上限檔位RadioButton.Location = New System.Drawing.Point(10, 45)
        Me.閃電清倉上限檔位RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉上限檔位RadioButton.Name = "閃電清倉上限檔位RadioButton"
        Me.閃電清倉上限檔位RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.閃電清倉上限檔位RadioButton.TabIndex = 461
        Me.閃電清倉上限檔位RadioButton.UseVisualStyleBackColor = True
        '
        'Label395
        '
        Me.Label395.AutoSize = True
        Me.Label395.Location = New System.Drawing.Point(135, 21)
        Me.Label395.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(17, 12)
        Me.Label395.TabIndex = 459
        Me.Label395.Text = "點"
        '
        '閃電清倉上限點數NumericUpDown
        '
        Me.閃電清倉上限點數NumericUpDown.DecimalPlaces = 2
        Me.閃電清倉上限點數NumericUpDown.Location = New System.Drawing.Point(62, 17)
        Me.閃電清倉上限點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.閃電清倉上限點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.閃電清倉上限點數NumericUpDown.Name = "閃電清倉上限點數NumericUpDown"
        Me.閃電清倉上限點數NumericUpDown.Size = New System.Drawing.Size(69, 22)
        Me.閃電清倉上限點數NumericUpDown.TabIndex = 460
        Me.閃電清倉上限點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.閃電清倉上限點數NumericUpDown.ThousandsSeparator = True
        Me.閃電清倉上限點數NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        '閃電清倉上限點數RadioButton
        '
        Me.閃電清倉上限點數RadioButton.AutoSize = True
        Me.閃電清倉上限點數RadioButton.Checked = True
        Me.閃電清倉上限點數RadioButton.Location = New System.Drawing.Point(10, 19)
        Me.閃電清倉上限點數RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉上限點數RadioButton.Name = "閃電清倉上限點數RadioButton"
        Me.閃電清倉上限點數RadioButton.Size = New System.Drawing.Size(53, 16)
        Me.閃電清倉上限點數RadioButton.TabIndex = 459
        Me.閃電清倉上限點數RadioButton.TabStop = True
        Me.閃電清倉上限點數RadioButton.Text = "價格<"
        Me.閃電清倉上限點數RadioButton.UseVisualStyleBackColor = True
        '
        'Label396
        '
        Me.Label396.AutoSize = True
        Me.Label396.Location = New System.Drawing.Point(489, 156)
        Me.Label396.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(17, 12)
        Me.Label396.TabIndex = 471
        Me.Label396.Text = "至"
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.Label452)
        Me.GroupBox30.Controls.Add(Me.閃電清倉下限履約價NumericUpDown)
        Me.GroupBox30.Controls.Add(Me.閃電清倉下限履約價RadioButton)
        Me.GroupBox30.Controls.Add(Me.閃電清倉下限檔位ComboBox)
        Me.GroupBox30.Controls.Add(Me.閃電清倉下限檔位RadioButton)
        Me.GroupBox30.Controls.Add(Me.Label547)
        Me.GroupBox30.Controls.Add(Me.閃電清倉下限點數NumericUpDown)
        Me.GroupBox30.Controls.Add(Me.閃電清倉下限點數RadioButton)
        Me.GroupBox30.Location = New System.Drawing.Point(305, 118)
        Me.GroupBox30.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox30.Size = New System.Drawing.Size(171, 94)
        Me.GroupBox30.TabIndex = 470
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "下單範圍1"
        '
        'Label452
        '
        Me.Label452.AutoSize = True
        Me.Label452.Location = New System.Drawing.Point(144, 70)
        Me.Label452.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(17, 12)
        Me.Label452.TabIndex = 465
        Me.Label452.Text = "點"
        '
        '閃電清倉下限履約價NumericUpDown
        '
        Me.閃電清倉下限履約價NumericUpDown.Location = New System.Drawing.Point(70, 66)
        Me.閃電清倉下限履約價NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.閃電清倉下限履約價NumericUpDown.Name = "閃電清倉下限履約價NumericUpDown"
        Me.閃電清倉下限履約價NumericUpDown.Size = New System.Drawing.Size(69, 22)
        Me.閃電清倉下限履約價NumericUpDown.TabIndex = 464
        Me.閃電清倉下限履約價NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.閃電清倉下限履約價NumericUpDown.ThousandsSeparator = True
        Me.閃電清倉下限履約價NumericUpDown.Value = New Decimal(New Integer() {21000, 0, 0, 0})
        '
        '閃電清倉下限履約價RadioButton
        '
        Me.閃電清倉下限履約價RadioButton.AutoSize = True
        Me.閃電清倉下限履約價RadioButton.Location = New System.Drawing.Point(10, 69)
        Me.閃電清倉下限履約價RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉下限履約價RadioButton.Name = "閃電清倉下限履約價RadioButton"
        Me.閃電清倉下限履約價RadioButton.Size = New System.Drawing.Size(59, 16)
        Me.閃電清倉下限履約價RadioButton.TabIndex = 463
        Me.閃電清倉下限履約價RadioButton.Text = "履約價"
        Me.閃電清倉下限履約價RadioButton.UseVisualStyleBackColor = True
        '
        '閃電清倉下限檔位ComboBox
        '
        Me.閃電清倉下限檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.閃電清倉下限檔位ComboBox.FormattingEnabled = True
        Me.閃電清倉下限檔位ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.閃電清倉下限檔位ComboBox.Location = New System.Drawing.Point(30, 42)
        Me.閃電清倉下限檔位ComboBox.Name = "閃電清倉下限檔位ComboBox"
        Me.閃電清倉下限檔位ComboBox.Size = New System.Drawing.Size(116, 20)
        Me.閃電清倉下限檔位ComboBox.TabIndex = 462
        '
        '閃電清倉下限檔位RadioButton
        '
        Me.閃電清倉下限檔位RadioButton.AutoSize = True
        Me.閃電清倉下限檔位RadioButton.Location = New System.Drawing.Point(10, 45)
        Me.閃電清倉下限檔位RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉下限檔位RadioButton.Name = "閃電清倉下限檔位RadioButton"
        Me.閃電清倉下限檔位RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.閃電清倉下限檔位RadioButton.TabIndex = 461
        Me.閃電清倉下限檔位RadioButton.UseVisualStyleBackColor = True
        '
        'Label547
        '
        Me.Label547.AutoSize = True
        Me.Label547.Location = New System.Drawing.Point(135, 21)
        Me.Label547.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label547.Name = "Label547"
        Me.Label547.Size = New System.Drawing.Size(17, 12)
        Me.Label547.TabIndex = 459
        Me.Label547.Text = "點"
        '
        '閃電清倉下限點數NumericUpDown
        '
        Me.閃電清倉下限點數NumericUpDown.DecimalPlaces = 2
        Me.閃電清倉下限點數NumericUpDown.Location = New System.Drawing.Point(62, 17)
        Me.閃電清倉下限點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.閃電清倉下限點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.閃電清倉下限點數NumericUpDown.Name = "閃電清倉下限點數NumericUpDown"
        Me.閃電清倉下限點數NumericUpDown.Size = New System.Drawing.Size(69, 22)
        Me.閃電清倉下限點數NumericUpDown.TabIndex = 460
        Me.閃電清倉下限點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.閃電清倉下限點數NumericUpDown.ThousandsSeparator = True
        '
        '閃電清倉下限點數RadioButton
        '
        Me.閃電清倉下限點數RadioButton.AutoSize = True
        Me.閃電清倉下限點數RadioButton.Checked = True
        Me.閃電清倉下限點數RadioButton.Location = New System.Drawing.Point(10, 19)
        Me.閃電清倉下限點數RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉下限點數RadioButton.Name = "閃電清倉下限點數RadioButton"
        Me.閃電清倉下限點數RadioButton.Size = New System.Drawing.Size(53, 16)
        Me.閃電清倉下限點數RadioButton.TabIndex = 459
        Me.閃電清倉下限點數RadioButton.TabStop = True
        Me.閃電清倉下限點數RadioButton.Text = "價格>"
        Me.閃電清倉下限點數RadioButton.UseVisualStyleBackColor = True
        '
        '閃電清倉定時啟動2CheckBox
        '
        Me.閃電清倉定時啟動2CheckBox.AutoSize = True
        Me.閃電清倉定時啟動2CheckBox.Location = New System.Drawing.Point(814, 304)
        Me.閃電清倉定時啟動2CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉定時啟動2CheckBox.Name = "閃電清倉定時啟動2CheckBox"
        Me.閃電清倉定時啟動2CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.閃電清倉定時啟動2CheckBox.TabIndex = 454
        Me.閃電清倉定時啟動2CheckBox.Text = "定時啟動"
        Me.閃電清倉定時啟動2CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉定時啟動1CheckBox
        '
        Me.閃電清倉定時啟動1CheckBox.AutoSize = True
        Me.閃電清倉定時啟動1CheckBox.Location = New System.Drawing.Point(572, 304)
        Me.閃電清倉定時啟動1CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉定時啟動1CheckBox.Name = "閃電清倉定時啟動1CheckBox"
        Me.閃電清倉定時啟動1CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.閃電清倉定時啟動1CheckBox.TabIndex = 453
        Me.閃電清倉定時啟動1CheckBox.Text = "定時啟動"
        Me.閃電清倉定時啟動1CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉預約時間2DateTimePicker
        '
        Me.閃電清倉預約時間2DateTimePicker.CustomFormat = "HH:mm:ss"
        Me.閃電清倉預約時間2DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.閃電清倉預約時間2DateTimePicker.Location = New System.Drawing.Point(886, 301)
        Me.閃電清倉預約時間2DateTimePicker.Name = "閃電清倉預約時間2DateTimePicker"
        Me.閃電清倉預約時間2DateTimePicker.ShowUpDown = True
        Me.閃電清倉預約時間2DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.閃電清倉預約時間2DateTimePicker.TabIndex = 452
        '
        '閃電清倉預約時間1DateTimePicker
        '
        Me.閃電清倉預約時間1DateTimePicker.CustomFormat = "HH:mm:ss"
        Me.閃電清倉預約時間1DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.閃電清倉預約時間1DateTimePicker.Location = New System.Drawing.Point(644, 301)
        Me.閃電清倉預約時間1DateTimePicker.Name = "閃電清倉預約時間1DateTimePicker"
        Me.閃電清倉預約時間1DateTimePicker.ShowUpDown = True
        Me.閃電清倉預約時間1DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.閃電清倉預約時間1DateTimePicker.TabIndex = 451
        '
        '閃電清倉重啟總開關狀態ComboBox
        '
        Me.閃電清倉重啟總開關狀態ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.閃電清倉重啟總開關狀態ComboBox.FormattingEnabled = True
        Me.閃電清倉重啟總開關狀態ComboBox.Items.AddRange(New Object() {"不執行", "執行", "維持重啟前狀態"})
        Me.閃電清倉重啟總開關狀態ComboBox.Location = New System.Drawing.Point(370, 16)
        Me.閃電清倉重啟總開關狀態ComboBox.Name = "閃電清倉重啟總開關狀態ComboBox"
        Me.閃電清倉重啟總開關狀態ComboBox.Size = New System.Drawing.Size(135, 20)
        Me.閃電清倉重啟總開關狀態ComboBox.TabIndex = 441
        '
        'Label548
        '
        Me.Label548.AutoSize = True
        Me.Label548.Location = New System.Drawing.Point(189, 21)
        Me.Label548.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label548.Name = "Label548"
        Me.Label548.Size = New System.Drawing.Size(173, 12)
        Me.Label548.TabIndex = 440
        Me.Label548.Text = "程式啟動時，總開關與立即啟動"
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.閃電清倉完畢啟動雙買建倉CheckBox)
        Me.GroupBox31.Controls.Add(Me.閃電清倉完畢啟動穩步清倉CheckBox)
        Me.GroupBox31.Controls.Add(Me.閃電清倉完畢啟動指定清倉3CheckBox)
        Me.GroupBox31.Controls.Add(Me.閃電清倉完畢啟動指定清倉2CheckBox)
        Me.GroupBox31.Controls.Add(Me.閃電清倉完畢啟動指定清倉1CheckBox)
        Me.GroupBox31.Controls.Add(Me.閃電清倉完畢啟動雙賣建倉CheckBox)
        Me.GroupBox31.Controls.Add(Me.閃電清倉完畢啟動保證金回收2CheckBox)
        Me.GroupBox31.Controls.Add(Me.閃電清倉完畢啟動保證金回收1CheckBox)
        Me.GroupBox31.Controls.Add(Me.閃電清倉完畢啟動Put總點數管控CheckBox)
        Me.GroupBox31.Controls.Add(Me.閃電清倉完畢啟動Call總點數管控CheckBox)
        Me.GroupBox31.Controls.Add(Me.閃電清倉完畢啟動CP比值平衡法CheckBox)
        Me.GroupBox31.Location = New System.Drawing.Point(1162, 107)
        Me.GroupBox31.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox31.Size = New System.Drawing.Size(227, 153)
        Me.GroupBox31.TabIndex = 435
        Me.GroupBox31.TabStop = False
        '
        '閃電清倉完畢啟動雙買建倉CheckBox
        '
        Me.閃電清倉完畢啟動雙買建倉CheckBox.AutoSize = True
        Me.閃電清倉完畢啟動雙買建倉CheckBox.Location = New System.Drawing.Point(130, 97)
        Me.閃電清倉完畢啟動雙買建倉CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉完畢啟動雙買建倉CheckBox.Name = "閃電清倉完畢啟動雙買建倉CheckBox"
        Me.閃電清倉完畢啟動雙買建倉CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.閃電清倉完畢啟動雙買建倉CheckBox.TabIndex = 10
        Me.閃電清倉完畢啟動雙買建倉CheckBox.Text = "雙買建倉"
        Me.閃電清倉完畢啟動雙買建倉CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉完畢啟動穩步清倉CheckBox
        '
        Me.閃電清倉完畢啟動穩步清倉CheckBox.AutoSize = True
        Me.閃電清倉完畢啟動穩步清倉CheckBox.Location = New System.Drawing.Point(130, 17)
        Me.閃電清倉完畢啟動穩步清倉CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉完畢啟動穩步清倉CheckBox.Name = "閃電清倉完畢啟動穩步清倉CheckBox"
        Me.閃電清倉完畢啟動穩步清倉CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.閃電清倉完畢啟動穩步清倉CheckBox.TabIndex = 9
        Me.閃電清倉完畢啟動穩步清倉CheckBox.Text = "穩步清倉"
        Me.閃電清倉完畢啟動穩步清倉CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉完畢啟動指定清倉3CheckBox
        '
        Me.閃電清倉完畢啟動指定清倉3CheckBox.AutoSize = True
        Me.閃電清倉完畢啟動指定清倉3CheckBox.Location = New System.Drawing.Point(130, 77)
        Me.閃電清倉完畢啟動指定清倉3CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉完畢啟動指定清倉3CheckBox.Name = "閃電清倉完畢啟動指定清倉3CheckBox"
        Me.閃電清倉完畢啟動指定清倉3CheckBox.Size = New System.Drawing.Size(84, 16)
        Me.閃電清倉完畢啟動指定清倉3CheckBox.TabIndex = 8
        Me.閃電清倉完畢啟動指定清倉3CheckBox.Text = "指定清倉3*"
        Me.閃電清倉完畢啟動指定清倉3CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉完畢啟動指定清倉2CheckBox
        '
        Me.閃電清倉完畢啟動指定清倉2CheckBox.AutoSize = True
        Me.閃電清倉完畢啟動指定清倉2CheckBox.Location = New System.Drawing.Point(130, 57)
        Me.閃電清倉完畢啟動指定清倉2CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉完畢啟動指定清倉2CheckBox.Name = "閃電清倉完畢啟動指定清倉2CheckBox"
        Me.閃電清倉完畢啟動指定清倉2CheckBox.Size = New System.Drawing.Size(84, 16)
        Me.閃電清倉完畢啟動指定清倉2CheckBox.TabIndex = 7
        Me.閃電清倉完畢啟動指定清倉2CheckBox.Text = "指定清倉2*"
        Me.閃電清倉完畢啟動指定清倉2CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉完畢啟動指定清倉1CheckBox
        '
        Me.閃電清倉完畢啟動指定清倉1CheckBox.AutoSize = True
        Me.閃電清倉完畢啟動指定清倉1CheckBox.Location = New System.Drawing.Point(130, 37)
        Me.閃電清倉完畢啟動指定清倉1CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉完畢啟動指定清倉1CheckBox.Name = "閃電清倉完畢啟動指定清倉1CheckBox"
        Me.閃電清倉完畢啟動指定清倉1CheckBox.Size = New System.Drawing.Size(84, 16)
        Me.閃電清倉完畢啟動指定清倉1CheckBox.TabIndex = 6
        Me.閃電清倉完畢啟動指定清倉1CheckBox.Text = "指定清倉1*"
        Me.閃電清倉完畢啟動指定清倉1CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉完畢啟動雙賣建倉CheckBox
        '
        Me.閃電清倉完畢啟動雙賣建倉CheckBox.AutoSize = True
        Me.閃電清倉完畢啟動雙賣建倉CheckBox.Location = New System.Drawing.Point(8, 120)
        Me.閃電清倉完畢啟動雙賣建倉CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉完畢啟動雙賣建倉CheckBox.Name = "閃電清倉完畢啟動雙賣建倉CheckBox"
        Me.閃電清倉完畢啟動雙賣建倉CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.閃電清倉完畢啟動雙賣建倉CheckBox.TabIndex = 5
        Me.閃電清倉完畢啟動雙賣建倉CheckBox.Text = "雙賣建倉"
        Me.閃電清倉完畢啟動雙賣建倉CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉完畢啟動保證金回收2CheckBox
        '
        Me.閃電清倉完畢啟動保證金回收2CheckBox.AutoSize = True
        Me.閃電清倉完畢啟動保證金回收2CheckBox.Location = New System.Drawing.Point(8, 99)
        Me.閃電清倉完畢啟動保證金回收2CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉完畢啟動保證金回收2CheckBox.Name = "閃電清倉完畢啟動保證金回收2CheckBox"
        Me.閃電清倉完畢啟動保證金回收2CheckBox.Size = New System.Drawing.Size(90, 16)
        Me.閃電清倉完畢啟動保證金回收2CheckBox.TabIndex = 4
        Me.閃電清倉完畢啟動保證金回收2CheckBox.Text = "保證金回收2"
        Me.閃電清倉完畢啟動保證金回收2CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉完畢啟動保證金回收1CheckBox
        '
        Me.閃電清倉完畢啟動保證金回收1CheckBox.AutoSize = True
        Me.閃電清倉完畢啟動保證金回收1CheckBox.Location = New System.Drawing.Point(8, 78)
        Me.閃電清倉完畢啟動保證金回收1CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉完畢啟動保證金回收1CheckBox.Name = "閃電清倉完畢啟動保證金回收1CheckBox"
        Me.閃電清倉完畢啟動保證金回收1CheckBox.Size = New System.Drawing.Size(90, 16)
        Me.閃電清倉完畢啟動保證金回收1CheckBox.TabIndex = 3
        Me.閃電清倉完畢啟動保證金回收1CheckBox.Text = "保證金回收1"
        Me.閃電清倉完畢啟動保證金回收1CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉完畢啟動Put總點數管控CheckBox
        '
        Me.閃電清倉完畢啟動Put總點數管控CheckBox.AutoSize = True
        Me.閃電清倉完畢啟動Put總點數管控CheckBox.Location = New System.Drawing.Point(8, 58)
        Me.閃電清倉完畢啟動Put總點數管控CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉完畢啟動Put總點數管控CheckBox.Name = "閃電清倉完畢啟動Put總點數管控CheckBox"
        Me.閃電清倉完畢啟動Put總點數管控CheckBox.Size = New System.Drawing.Size(99, 16)
        Me.閃電清倉完畢啟動Put總點數管控CheckBox.TabIndex = 2
        Me.閃電清倉完畢啟動Put總點數管控CheckBox.Text = "Put總點數管控"
        Me.閃電清倉完畢啟動Put總點數管控CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉完畢啟動Call總點數管控CheckBox
        '
        Me.閃電清倉完畢啟動Call總點數管控CheckBox.AutoSize = True
        Me.閃電清倉完畢啟動Call總點數管控CheckBox.Location = New System.Drawing.Point(8, 37)
        Me.閃電清倉完畢啟動Call總點數管控CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉完畢啟動Call總點數管控CheckBox.Name = "閃電清倉完畢啟動Call總點數管控CheckBox"
        Me.閃電清倉完畢啟動Call總點數管控CheckBox.Size = New System.Drawing.Size(103, 16)
        Me.閃電清倉完畢啟動Call總點數管控CheckBox.TabIndex = 1
        Me.閃電清倉完畢啟動Call總點數管控CheckBox.Text = "Call總點數管控"
        Me.閃電清倉完畢啟動Call總點數管控CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉完畢啟動CP比值平衡法CheckBox
        '
        Me.閃電清倉完畢啟動CP比值平衡法CheckBox.AutoSize = True
        Me.閃電清倉完畢啟動CP比值平衡法CheckBox.Location = New System.Drawing.Point(8, 16)
        Me.閃電清倉完畢啟動CP比值平衡法CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉完畢啟動CP比值平衡法CheckBox.Name = "閃電清倉完畢啟動CP比值平衡法CheckBox"
        Me.閃電清倉完畢啟動CP比值平衡法CheckBox.Size = New System.Drawing.Size(104, 16)
        Me.閃電清倉完畢啟動CP比值平衡法CheckBox.TabIndex = 0
        Me.閃電清倉完畢啟動CP比值平衡法CheckBox.Text = "C/P 比值平衡法"
        Me.閃電清倉完畢啟動CP比值平衡法CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉完畢啟動CheckBox
        '
        Me.閃電清倉完畢啟動CheckBox.AutoSize = True
        Me.閃電清倉完畢啟動CheckBox.ForeColor = System.Drawing.Color.Blue
        Me.閃電清倉完畢啟動CheckBox.Location = New System.Drawing.Point(1143, 70)
        Me.閃電清倉完畢啟動CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉完畢啟動CheckBox.Name = "閃電清倉完畢啟動CheckBox"
        Me.閃電清倉完畢啟動CheckBox.Size = New System.Drawing.Size(249, 28)
        Me.閃電清倉完畢啟動CheckBox.TabIndex = 434
        Me.閃電清倉完畢啟動CheckBox.Text = "4.清倉完成後，自動開啟以下功能總開關：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(有*號的策略將同步打開立即啟動)"
        Me.閃電清倉完畢啟動CheckBox.UseVisualStyleBackColor = True
        '
        'Label549
        '
        Me.Label549.AutoSize = True
        Me.Label549.Location = New System.Drawing.Point(1101, 159)
        Me.Label549.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(29, 12)
        Me.Label549.TabIndex = 423
        Me.Label549.Text = "秒鐘"
        '
        '閃電清倉秒數NumericUpDown
        '
        Me.閃電清倉秒數NumericUpDown.Location = New System.Drawing.Point(1029, 153)
        Me.閃電清倉秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.閃電清倉秒數NumericUpDown.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.閃電清倉秒數NumericUpDown.Name = "閃電清倉秒數NumericUpDown"
        Me.閃電清倉秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.閃電清倉秒數NumericUpDown.TabIndex = 422
        Me.閃電清倉秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.閃電清倉秒數NumericUpDown.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label550
        '
        Me.Label550.AutoSize = True
        Me.Label550.Location = New System.Drawing.Point(951, 159)
        Me.Label550.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label550.Name = "Label550"
        Me.Label550.Size = New System.Drawing.Size(77, 12)
        Me.Label550.TabIndex = 421
        Me.Label550.Text = "口，下單間距"
        '
        '閃電清倉口數NumericUpDown
        '
        Me.閃電清倉口數NumericUpDown.Location = New System.Drawing.Point(883, 154)
        Me.閃電清倉口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.閃電清倉口數NumericUpDown.Name = "閃電清倉口數NumericUpDown"
        Me.閃電清倉口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.閃電清倉口數NumericUpDown.TabIndex = 420
        Me.閃電清倉口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.閃電清倉口數NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label551
        '
        Me.Label551.AutoSize = True
        Me.Label551.Location = New System.Drawing.Point(705, 161)
        Me.Label551.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label551.Name = "Label551"
        Me.Label551.Size = New System.Drawing.Size(173, 12)
        Me.Label551.TabIndex = 419
        Me.Label551.Text = "開始平倉，每次每一檔位下單："
        '
        'Label552
        '
        Me.Label552.AutoSize = True
        Me.Label552.Location = New System.Drawing.Point(185, 162)
        Me.Label552.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label552.Name = "Label552"
        Me.Label552.Size = New System.Drawing.Size(116, 12)
        Me.Label552.TabIndex = 416
        Me.Label552.Text = "價位，指定清倉範圍 "
        '
        '閃電清倉價位ComboBox
        '
        Me.閃電清倉價位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.閃電清倉價位ComboBox.FormattingEnabled = True
        Me.閃電清倉價位ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.閃電清倉價位ComboBox.Location = New System.Drawing.Point(82, 158)
        Me.閃電清倉價位ComboBox.Name = "閃電清倉價位ComboBox"
        Me.閃電清倉價位ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.閃電清倉價位ComboBox.TabIndex = 415
        '
        'Label553
        '
        Me.Label553.AutoSize = True
        Me.Label553.Location = New System.Drawing.Point(60, 163)
        Me.Label553.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label553.Name = "Label553"
        Me.Label553.Size = New System.Drawing.Size(17, 12)
        Me.Label553.TabIndex = 414
        Me.Label553.Text = "以"
        '
        '閃電清倉立即啟動CheckBox
        '
        Me.閃電清倉立即啟動CheckBox.AutoSize = True
        Me.閃電清倉立即啟動CheckBox.Location = New System.Drawing.Point(44, 93)
        Me.閃電清倉立即啟動CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉立即啟動CheckBox.Name = "閃電清倉立即啟動CheckBox"
        Me.閃電清倉立即啟動CheckBox.Size = New System.Drawing.Size(614, 16)
        Me.閃電清倉立即啟動CheckBox.TabIndex = 413
        Me.閃電清倉立即啟動CheckBox.Text = "立即啟動：勾選後系統將立即開始平倉 (備註:系統會依照設定的區間範圍，同時下單平倉所有符合條件的庫存。)"
        Me.閃電清倉立即啟動CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉總開關CheckBox
        '
        Me.閃電清倉總開關CheckBox.AutoSize = True
        Me.閃電清倉總開關CheckBox.Location = New System.Drawing.Point(22, 21)
        Me.閃電清倉總開關CheckBox.Name = "閃電清倉總開關CheckBox"
        Me.閃電清倉總開關CheckBox.Size = New System.Drawing.Size(119, 16)
        Me.閃電清倉總開關CheckBox.TabIndex = 389
        Me.閃電清倉總開關CheckBox.Text = "總開關 (閃電清倉)"
        Me.閃電清倉總開關CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉ApplyButton
        '
        Me.閃電清倉ApplyButton.Location = New System.Drawing.Point(694, 14)
        Me.閃電清倉ApplyButton.Name = "閃電清倉ApplyButton"
        Me.閃電清倉ApplyButton.Size = New System.Drawing.Size(50, 23)
        Me.閃電清倉ApplyButton.TabIndex = 388
    End Sub

End Class
