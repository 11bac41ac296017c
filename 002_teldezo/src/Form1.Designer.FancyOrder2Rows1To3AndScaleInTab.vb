Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart21()
        花式下單2口數3NumericUpDown.Location = New System.Drawing.Point(504, 149)
        花式下單2口數3NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        花式下單2口數3NumericUpDown.Name = "花式下單2口數3NumericUpDown"
        花式下單2口數3NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2口數3NumericUpDown.TabIndex = 170
        花式下單2口數3NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2口數3NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單2價位3ComboBox
        '
        花式下單2價位3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2價位3ComboBox.FormattingEnabled = True
        花式下單2價位3ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        花式下單2價位3ComboBox.Location = New System.Drawing.Point(396, 151)
        花式下單2價位3ComboBox.Name = "花式下單2價位3ComboBox"
        花式下單2價位3ComboBox.Size = New System.Drawing.Size(92, 20)
        花式下單2價位3ComboBox.TabIndex = 169
        '
        '花式下單2買賣3ComboBox
        '
        花式下單2買賣3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣3ComboBox.FormattingEnabled = True
        花式下單2買賣3ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        花式下單2買賣3ComboBox.Location = New System.Drawing.Point(316, 151)
        花式下單2買賣3ComboBox.Name = "花式下單2買賣3ComboBox"
        花式下單2買賣3ComboBox.Size = New System.Drawing.Size(74, 20)
        花式下單2買賣3ComboBox.TabIndex = 168
        '
        '花式下單2檔位3ComboBox
        '
        花式下單2檔位3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2檔位3ComboBox.FormattingEnabled = True
        花式下單2檔位3ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        花式下單2檔位3ComboBox.Location = New System.Drawing.Point(220, 151)
        花式下單2檔位3ComboBox.Name = "花式下單2檔位3ComboBox"
        花式下單2檔位3ComboBox.Size = New System.Drawing.Size(90, 20)
        花式下單2檔位3ComboBox.TabIndex = 167
        '
        '花式下單2買賣權3ComboBox
        '
        花式下單2買賣權3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣權3ComboBox.FormattingEnabled = True
        花式下單2買賣權3ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        花式下單2買賣權3ComboBox.Location = New System.Drawing.Point(143, 153)
        花式下單2買賣權3ComboBox.Name = "花式下單2買賣權3ComboBox"
        花式下單2買賣權3ComboBox.Size = New System.Drawing.Size(67, 20)
        花式下單2買賣權3ComboBox.TabIndex = 166
        '
        '花式下單2狀態3Button
        '
        花式下單2狀態3Button.Location = New System.Drawing.Point(62, 151)
        花式下單2狀態3Button.Name = "花式下單2狀態3Button"
        花式下單2狀態3Button.Size = New System.Drawing.Size(65, 23)
        花式下單2狀態3Button.TabIndex = 165
        花式下單2狀態3Button.Text = "閒置中"
        花式下單2狀態3Button.UseVisualStyleBackColor = True
        '
        '花式下單2狀態備註2TextBox
        '
        花式下單2狀態備註2TextBox.Enabled = False
        花式下單2狀態備註2TextBox.Location = New System.Drawing.Point(973, 118)
        花式下單2狀態備註2TextBox.Name = "花式下單2狀態備註2TextBox"
        花式下單2狀態備註2TextBox.ReadOnly = True
        花式下單2狀態備註2TextBox.Size = New System.Drawing.Size(352, 22)
        花式下單2狀態備註2TextBox.TabIndex = 163
        '
        '花式下單2已跑次數2NumericUpDown
        '
        花式下單2已跑次數2NumericUpDown.Location = New System.Drawing.Point(905, 118)
        花式下單2已跑次數2NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2已跑次數2NumericUpDown.Name = "花式下單2已跑次數2NumericUpDown"
        花式下單2已跑次數2NumericUpDown.ReadOnly = True
        花式下單2已跑次數2NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2已跑次數2NumericUpDown.TabIndex = 162
        花式下單2已跑次數2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單2倒數計時2NumericUpDown
        '
        花式下單2倒數計時2NumericUpDown.Location = New System.Drawing.Point(831, 118)
        花式下單2倒數計時2NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2倒數計時2NumericUpDown.Name = "花式下單2倒數計時2NumericUpDown"
        花式下單2倒數計時2NumericUpDown.ReadOnly = True
        花式下單2倒數計時2NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2倒數計時2NumericUpDown.TabIndex = 161
        花式下單2倒數計時2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單2保證金2NumericUpDown
        '
        花式下單2保證金2NumericUpDown.Location = New System.Drawing.Point(722, 120)
        花式下單2保證金2NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        花式下單2保證金2NumericUpDown.Name = "花式下單2保證金2NumericUpDown"
        花式下單2保證金2NumericUpDown.Size = New System.Drawing.Size(95, 22)
        花式下單2保證金2NumericUpDown.TabIndex = 160
        花式下單2保證金2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2保證金2NumericUpDown.ThousandsSeparator = True
        '
        '花式下單2次數2NumericUpDown
        '
        花式下單2次數2NumericUpDown.Location = New System.Drawing.Point(654, 120)
        花式下單2次數2NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        花式下單2次數2NumericUpDown.Name = "花式下單2次數2NumericUpDown"
        花式下單2次數2NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2次數2NumericUpDown.TabIndex = 159
        花式下單2次數2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2次數2NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單2間隔秒2NumericUpDown
        '
        花式下單2間隔秒2NumericUpDown.Location = New System.Drawing.Point(580, 120)
        花式下單2間隔秒2NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        花式下單2間隔秒2NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        花式下單2間隔秒2NumericUpDown.Name = "花式下單2間隔秒2NumericUpDown"
        花式下單2間隔秒2NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2間隔秒2NumericUpDown.TabIndex = 158
        花式下單2間隔秒2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2間隔秒2NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單2口數2NumericUpDown
        '
        花式下單2口數2NumericUpDown.Location = New System.Drawing.Point(504, 120)
        花式下單2口數2NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        花式下單2口數2NumericUpDown.Name = "花式下單2口數2NumericUpDown"
        花式下單2口數2NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2口數2NumericUpDown.TabIndex = 157
        花式下單2口數2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2口數2NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單2價位2ComboBox
        '
        花式下單2價位2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2價位2ComboBox.FormattingEnabled = True
        花式下單2價位2ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        花式下單2價位2ComboBox.Location = New System.Drawing.Point(396, 122)
        花式下單2價位2ComboBox.Name = "花式下單2價位2ComboBox"
        花式下單2價位2ComboBox.Size = New System.Drawing.Size(92, 20)
        花式下單2價位2ComboBox.TabIndex = 156
        '
        '花式下單2買賣2ComboBox
        '
        花式下單2買賣2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣2ComboBox.FormattingEnabled = True
        花式下單2買賣2ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        花式下單2買賣2ComboBox.Location = New System.Drawing.Point(316, 122)
        花式下單2買賣2ComboBox.Name = "花式下單2買賣2ComboBox"
        花式下單2買賣2ComboBox.Size = New System.Drawing.Size(74, 20)
        花式下單2買賣2ComboBox.TabIndex = 155
        '
        '花式下單2檔位2ComboBox
        '
        花式下單2檔位2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2檔位2ComboBox.FormattingEnabled = True
        花式下單2檔位2ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        花式下單2檔位2ComboBox.Location = New System.Drawing.Point(220, 122)
        花式下單2檔位2ComboBox.Name = "花式下單2檔位2ComboBox"
        花式下單2檔位2ComboBox.Size = New System.Drawing.Size(90, 20)
        花式下單2檔位2ComboBox.TabIndex = 154
        '
        '花式下單2買賣權2ComboBox
        '
        花式下單2買賣權2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣權2ComboBox.FormattingEnabled = True
        花式下單2買賣權2ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        花式下單2買賣權2ComboBox.Location = New System.Drawing.Point(143, 124)
        花式下單2買賣權2ComboBox.Name = "花式下單2買賣權2ComboBox"
        花式下單2買賣權2ComboBox.Size = New System.Drawing.Size(67, 20)
        花式下單2買賣權2ComboBox.TabIndex = 153
        '
        '花式下單2狀態2Button
        '
        花式下單2狀態2Button.Location = New System.Drawing.Point(62, 122)
        花式下單2狀態2Button.Name = "花式下單2狀態2Button"
        花式下單2狀態2Button.Size = New System.Drawing.Size(65, 23)
        花式下單2狀態2Button.TabIndex = 152
        花式下單2狀態2Button.Text = "閒置中"
        花式下單2狀態2Button.UseVisualStyleBackColor = True
        '
        '花式下單2狀態備註1TextBox
        '
        花式下單2狀態備註1TextBox.Enabled = False
        花式下單2狀態備註1TextBox.Location = New System.Drawing.Point(973, 87)
        花式下單2狀態備註1TextBox.Name = "花式下單2狀態備註1TextBox"
        花式下單2狀態備註1TextBox.ReadOnly = True
        花式下單2狀態備註1TextBox.Size = New System.Drawing.Size(352, 22)
        花式下單2狀態備註1TextBox.TabIndex = 150
        '
        '花式下單2已跑次數1NumericUpDown
        '
        花式下單2已跑次數1NumericUpDown.Location = New System.Drawing.Point(905, 87)
        花式下單2已跑次數1NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2已跑次數1NumericUpDown.Name = "花式下單2已跑次數1NumericUpDown"
        花式下單2已跑次數1NumericUpDown.ReadOnly = True
        花式下單2已跑次數1NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2已跑次數1NumericUpDown.TabIndex = 149
        花式下單2已跑次數1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單2倒數計時1NumericUpDown
        '
        花式下單2倒數計時1NumericUpDown.Location = New System.Drawing.Point(831, 87)
        花式下單2倒數計時1NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2倒數計時1NumericUpDown.Name = "花式下單2倒數計時1NumericUpDown"
        花式下單2倒數計時1NumericUpDown.ReadOnly = True
        花式下單2倒數計時1NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2倒數計時1NumericUpDown.TabIndex = 148
        花式下單2倒數計時1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單2保證金1NumericUpDown
        '
        花式下單2保證金1NumericUpDown.Location = New System.Drawing.Point(722, 89)
        花式下單2保證金1NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        花式下單2保證金1NumericUpDown.Name = "花式下單2保證金1NumericUpDown"
        花式下單2保證金1NumericUpDown.Size = New System.Drawing.Size(95, 22)
        花式下單2保證金1NumericUpDown.TabIndex = 147
        花式下單2保證金1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2保證金1NumericUpDown.ThousandsSeparator = True
        '
        '花式下單2次數1NumericUpDown
        '
        花式下單2次數1NumericUpDown.Location = New System.Drawing.Point(654, 89)
        花式下單2次數1NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        花式下單2次數1NumericUpDown.Name = "花式下單2次數1NumericUpDown"
        花式下單2次數1NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2次數1NumericUpDown.TabIndex = 146
        花式下單2次數1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2次數1NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單2間隔秒1NumericUpDown
        '
        花式下單2間隔秒1NumericUpDown.Location = New System.Drawing.Point(580, 89)
        花式下單2間隔秒1NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        花式下單2間隔秒1NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        花式下單2間隔秒1NumericUpDown.Name = "花式下單2間隔秒1NumericUpDown"
        花式下單2間隔秒1NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2間隔秒1NumericUpDown.TabIndex = 145
        花式下單2間隔秒1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2間隔秒1NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單2口數1NumericUpDown
        '
        花式下單2口數1NumericUpDown.Location = New System.Drawing.Point(504, 89)
        花式下單2口數1NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        花式下單2口數1NumericUpDown.Name = "花式下單2口數1NumericUpDown"
        花式下單2口數1NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2口數1NumericUpDown.TabIndex = 144
        花式下單2口數1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2口數1NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單2價位1ComboBox
        '
        花式下單2價位1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2價位1ComboBox.FormattingEnabled = True
        花式下單2價位1ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        花式下單2價位1ComboBox.Location = New System.Drawing.Point(396, 91)
        花式下單2價位1ComboBox.Name = "花式下單2價位1ComboBox"
        花式下單2價位1ComboBox.Size = New System.Drawing.Size(92, 20)
        花式下單2價位1ComboBox.TabIndex = 143
        '
        '花式下單2買賣1ComboBox
        '
        花式下單2買賣1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣1ComboBox.FormattingEnabled = True
        花式下單2買賣1ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        花式下單2買賣1ComboBox.Location = New System.Drawing.Point(316, 91)
        花式下單2買賣1ComboBox.Name = "花式下單2買賣1ComboBox"
        花式下單2買賣1ComboBox.Size = New System.Drawing.Size(74, 20)
        花式下單2買賣1ComboBox.TabIndex = 142
        '
        '花式下單2檔位1ComboBox
        '
        花式下單2檔位1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2檔位1ComboBox.FormattingEnabled = True
        花式下單2檔位1ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        花式下單2檔位1ComboBox.Location = New System.Drawing.Point(220, 91)
        花式下單2檔位1ComboBox.Name = "花式下單2檔位1ComboBox"
        花式下單2檔位1ComboBox.Size = New System.Drawing.Size(90, 20)
        花式下單2檔位1ComboBox.TabIndex = 141
        '
        '花式下單2買賣權1ComboBox
        '
        花式下單2買賣權1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣權1ComboBox.FormattingEnabled = True
        花式下單2買賣權1ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        花式下單2買賣權1ComboBox.Location = New System.Drawing.Point(143, 93)
        花式下單2買賣權1ComboBox.Name = "花式下單2買賣權1ComboBox"
        花式下單2買賣權1ComboBox.Size = New System.Drawing.Size(67, 20)
        花式下單2買賣權1ComboBox.TabIndex = 140
        '
        '花式下單2狀態1Button
        '
        花式下單2狀態1Button.Location = New System.Drawing.Point(62, 91)
        花式下單2狀態1Button.Name = "花式下單2狀態1Button"
        花式下單2狀態1Button.Size = New System.Drawing.Size(65, 23)
        花式下單2狀態1Button.TabIndex = 139
        花式下單2狀態1Button.Text = "閒置中"
        花式下單2狀態1Button.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(1115, 72)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(29, 12)
        Label8.TabIndex = 137
        Label8.Text = "狀態"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(907, 72)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(53, 12)
        Label9.TabIndex = 136
        Label9.Text = "已跑次數"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(834, 72)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(53, 12)
        Label17.TabIndex = 135
        Label17.Text = "倒數計時"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(743, 72)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(41, 12)
        Label18.TabIndex = 134
        Label18.Text = "保證金"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(656, 72)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(53, 12)
        Label21.TabIndex = 133
        Label21.Text = "下單次數"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(584, 72)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(49, 12)
        Label22.TabIndex = 132
        Label22.Text = "間距(秒)"
        '
        'Label194
        '
        Label194.AutoSize = True
        Label194.Location = New System.Drawing.Point(509, 72)
        Label194.Name = "Label194"
        Label194.Size = New System.Drawing.Size(53, 12)
        Label194.TabIndex = 131
        Label194.Text = "委託口數"
        '
        'Label195
        '
        Label195.AutoSize = True
        Label195.Location = New System.Drawing.Point(416, 72)
        Label195.Name = "Label195"
        Label195.Size = New System.Drawing.Size(29, 12)
        Label195.TabIndex = 130
        Label195.Text = "價位"
        '
        'Label196
        '
        Label196.AutoSize = True
        Label196.Location = New System.Drawing.Point(329, 72)
        Label196.Name = "Label196"
        Label196.Size = New System.Drawing.Size(29, 12)
        Label196.TabIndex = 129
        Label196.Text = "買賣"
        '
        'Label197
        '
        Label197.AutoSize = True
        Label197.Location = New System.Drawing.Point(237, 72)
        Label197.Name = "Label197"
        Label197.Size = New System.Drawing.Size(29, 12)
        Label197.TabIndex = 128
        Label197.Text = "檔位"
        '
        'Label198
        '
        Label198.AutoSize = True
        Label198.Location = New System.Drawing.Point(150, 72)
        Label198.Name = "Label198"
        Label198.Size = New System.Drawing.Size(41, 12)
        Label198.TabIndex = 127
        Label198.Text = "買賣權"
        '
        'Label199
        '
        Label199.AutoSize = True
        Label199.Location = New System.Drawing.Point(87, 72)
        Label199.Name = "Label199"
        Label199.Size = New System.Drawing.Size(29, 12)
        Label199.TabIndex = 126
        Label199.Text = "狀態"
        '
        'Label200
        '
        Label200.AutoSize = True
        Label200.Location = New System.Drawing.Point(1033, 20)
        Label200.Name = "Label200"
        Label200.Size = New System.Drawing.Size(161, 12)
        Label200.TabIndex = 117
        Label200.Text = "秒鐘將未成交的委託予以取消"
        '
        '花式下單2刪單秒數NumericUpDown
        '
        花式下單2刪單秒數NumericUpDown.Location = New System.Drawing.Point(963, 14)
        花式下單2刪單秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        花式下單2刪單秒數NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        花式下單2刪單秒數NumericUpDown.Name = "花式下單2刪單秒數NumericUpDown"
        花式下單2刪單秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        花式下單2刪單秒數NumericUpDown.TabIndex = 116
        花式下單2刪單秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2刪單秒數NumericUpDown.Value = New Decimal(New Integer() {3600, 0, 0, 0})
        '
        '花式下單2刪單CheckBox
        '
        花式下單2刪單CheckBox.AutoSize = True
        花式下單2刪單CheckBox.Checked = True
        花式下單2刪單CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        花式下單2刪單CheckBox.Enabled = False
        花式下單2刪單CheckBox.Location = New System.Drawing.Point(769, 18)
        花式下單2刪單CheckBox.Name = "花式下單2刪單CheckBox"
        花式下單2刪單CheckBox.Size = New System.Drawing.Size(180, 16)
        花式下單2刪單CheckBox.TabIndex = 115
        花式下單2刪單CheckBox.Text = "啟用追回，凡ROD單，掛單後"
        花式下單2刪單CheckBox.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        TabPage10.Controls.Add(Panel14)
        TabPage10.Location = New System.Drawing.Point(4, 22)
        TabPage10.Name = "TabPage10"
        TabPage10.Padding = New System.Windows.Forms.Padding(3)
        TabPage10.Size = New System.Drawing.Size(1447, 255)
        TabPage10.TabIndex = 19
        TabPage10.Text = "加碼策略"
        TabPage10.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        Panel14.AutoScroll = True
        Panel14.AutoScrollMinSize = New System.Drawing.Size(1424, 550)
        Panel14.Controls.Add(Label460)
        Panel14.Controls.Add(Label434)
        Panel14.Controls.Add(Label201)
        Panel14.Controls.Add(Label202)
        Panel14.Controls.Add(加碼策略C值TextBox)
        Panel14.Controls.Add(Label203)
        Panel14.Controls.Add(加碼策略B值TextBox)
        Panel14.Controls.Add(加碼策略A值TextBox)
        Panel14.Controls.Add(Label204)
        Panel14.Controls.Add(Label205)
        Panel14.Controls.Add(Label206)
        Panel14.Controls.Add(加碼策略振幅NumericUpDown)
        Panel14.Controls.Add(Label207)
        Panel14.Controls.Add(加碼策略總開關CheckBox)
        Panel14.Controls.Add(加碼策略ApplyButton)
        Panel14.Controls.Add(加碼策略LoadButton)
        Panel14.Controls.Add(加碼策略SaveButton)
        Panel14.Controls.Add(加碼策略狀態備註10TextBox)
        Panel14.Controls.Add(加碼策略已跑次數10NumericUpDown)
        Panel14.Controls.Add(加碼策略倒數計時10NumericUpDown)
        Panel14.Controls.Add(加碼策略保證金10NumericUpDown)
        Panel14.Controls.Add(加碼策略次數10NumericUpDown)
        Panel14.Controls.Add(加碼策略間隔秒10NumericUpDown)
        Panel14.Controls.Add(加碼策略口數10NumericUpDown)
        Panel14.Controls.Add(加碼策略價位10ComboBox)
        Panel14.Controls.Add(加碼策略買賣10ComboBox)
        Panel14.Controls.Add(加碼策略檔位10ComboBox)
        Panel14.Controls.Add(加碼策略買賣權10ComboBox)
        Panel14.Controls.Add(加碼策略狀態備註9TextBox)
        Panel14.Controls.Add(加碼策略已跑次數9NumericUpDown)
        Panel14.Controls.Add(加碼策略倒數計時9NumericUpDown)
        Panel14.Controls.Add(加碼策略保證金9NumericUpDown)
        Panel14.Controls.Add(加碼策略次數9NumericUpDown)
        Panel14.Controls.Add(加碼策略間隔秒9NumericUpDown)
        Panel14.Controls.Add(加碼策略口數9NumericUpDown)
        Panel14.Controls.Add(加碼策略價位9ComboBox)
        Panel14.Controls.Add(加碼策略買賣9ComboBox)
        Panel14.Controls.Add(加碼策略檔位9ComboBox)
        Panel14.Controls.Add(加碼策略買賣權9ComboBox)
        Panel14.Controls.Add(加碼策略狀態備註8TextBox)
        Panel14.Controls.Add(加碼策略已跑次數8NumericUpDown)
        Panel14.Controls.Add(加碼策略倒數計時8NumericUpDown)
        Panel14.Controls.Add(加碼策略保證金8NumericUpDown)
        Panel14.Controls.Add(加碼策略次數8NumericUpDown)
        Panel14.Controls.Add(加碼策略間隔秒8NumericUpDown)
        Panel14.Controls.Add(加碼策略口數8NumericUpDown)
        Panel14.Controls.Add(加碼策略價位8ComboBox)
        Panel14.Controls.Add(加碼策略買賣8ComboBox)
        Panel14.Controls.Add(加碼策略檔位8ComboBox)
        Panel14.Controls.Add(加碼策略買賣權8ComboBox)
        Panel14.Controls.Add(加碼策略狀態備註7TextBox)
        Panel14.Controls.Add(加碼策略已跑次數7NumericUpDown)
        Panel14.Controls.Add(加碼策略倒數計時7NumericUpDown)
        Panel14.Controls.Add(加碼策略保證金7NumericUpDown)
        Panel14.Controls.Add(加碼策略次數7NumericUpDown)
        Panel14.Controls.Add(加碼策略間隔秒7NumericUpDown)
        Panel14.Controls.Add(加碼策略口數7NumericUpDown)
        Panel14.Controls.Add(加碼策略價位7ComboBox)
        Panel14.Controls.Add(加碼策略買賣7ComboBox)
        Panel14.Controls.Add(加碼策略檔位7ComboBox)
        Panel14.Controls.Add(加碼策略買賣權7ComboBox)
        Panel14.Controls.Add(加碼策略狀態備註6TextBox)
        Panel14.Controls.Add(加碼策略已跑次數6NumericUpDown)
        Panel14.Controls.Add(加碼策略倒數計時6NumericUpDown)
        Panel14.Controls.Add(加碼策略保證金6NumericUpDown)
        Panel14.Controls.Add(加碼策略次數6NumericUpDown)
        Panel14.Controls.Add(加碼策略間隔秒6NumericUpDown)
        Panel14.Controls.Add(加碼策略口數6NumericUpDown)
        Panel14.Controls.Add(加碼策略價位6ComboBox)
        Panel14.Controls.Add(加碼策略買賣6ComboBox)
        Panel14.Controls.Add(加碼策略檔位6ComboBox)
        Panel14.Controls.Add(加碼策略買賣權6ComboBox)
        Panel14.Controls.Add(加碼策略狀態備註5TextBox)
        Panel14.Controls.Add(加碼策略已跑次數5NumericUpDown)
        Panel14.Controls.Add(加碼策略倒數計時5NumericUpDown)
        Panel14.Controls.Add(加碼策略保證金5NumericUpDown)
        Panel14.Controls.Add(加碼策略次數5NumericUpDown)
        Panel14.Controls.Add(加碼策略間隔秒5NumericUpDown)
        Panel14.Controls.Add(加碼策略口數5NumericUpDown)
        Panel14.Controls.Add(加碼策略價位5ComboBox)
        Panel14.Controls.Add(加碼策略買賣5ComboBox)
        Panel14.Controls.Add(加碼策略檔位5ComboBox)
        Panel14.Controls.Add(加碼策略買賣權5ComboBox)
        Panel14.Controls.Add(加碼策略狀態備註4TextBox)
        Panel14.Controls.Add(加碼策略已跑次數4NumericUpDown)
        Panel14.Controls.Add(加碼策略倒數計時4NumericUpDown)
        Panel14.Controls.Add(加碼策略保證金4NumericUpDown)
        Panel14.Controls.Add(加碼策略次數4NumericUpDown)
        Panel14.Controls.Add(加碼策略間隔秒4NumericUpDown)
        Panel14.Controls.Add(加碼策略口數4NumericUpDown)
        Panel14.Controls.Add(加碼策略價位4ComboBox)
        Panel14.Controls.Add(加碼策略買賣4ComboBox)
        Panel14.Controls.Add(加碼策略檔位4ComboBox)
        Panel14.Controls.Add(加碼策略買賣權4ComboBox)
        Panel14.Controls.Add(加碼策略狀態備註3TextBox)
        Panel14.Controls.Add(加碼策略已跑次數3NumericUpDown)
        Panel14.Controls.Add(加碼策略倒數計時3NumericUpDown)
        Panel14.Controls.Add(加碼策略保證金3NumericUpDown)
        Panel14.Controls.Add(加碼策略次數3NumericUpDown)
        Panel14.Controls.Add(加碼策略間隔秒3NumericUpDown)
        Panel14.Controls.Add(加碼策略口數3NumericUpDown)
        Panel14.Controls.Add(加碼策略價位3ComboBox)
        Panel14.Controls.Add(加碼策略買賣3ComboBox)
        Panel14.Controls.Add(加碼策略檔位3ComboBox)
        Panel14.Controls.Add(加碼策略買賣權3ComboBox)
        Panel14.Controls.Add(加碼策略狀態備註2TextBox)
        Panel14.Controls.Add(加碼策略已跑次數2NumericUpDown)
        Panel14.Controls.Add(加碼策略倒數計時2NumericUpDown)
        Panel14.Controls.Add(加碼策略保證金2NumericUpDown)
        Panel14.Controls.Add(加碼策略次數2NumericUpDown)
        Panel14.Controls.Add(加碼策略間隔秒2NumericUpDown)
        Panel14.Controls.Add(加碼策略口數2NumericUpDown)
        Panel14.Controls.Add(加碼策略價位2ComboBox)
        Panel14.Controls.Add(加碼策略買賣2ComboBox)
        Panel14.Controls.Add(加碼策略檔位2ComboBox)
        Panel14.Controls.Add(加碼策略買賣權2ComboBox)
        Panel14.Controls.Add(加碼策略狀態備註1TextBox)
        Panel14.Controls.Add(加碼策略已跑次數1NumericUpDown)
        Panel14.Controls.Add(加碼策略倒數計時1NumericUpDown)
        Panel14.Controls.Add(加碼策略保證金1NumericUpDown)
        Panel14.Controls.Add(加碼策略次數1NumericUpDown)
        Panel14.Controls.Add(加碼策略間隔秒1NumericUpDown)
        Panel14.Controls.Add(加碼策略口數1NumericUpDown)
        Panel14.Controls.Add(加碼策略價位1ComboBox)
        Panel14.Controls.Add(加碼策略買賣1ComboBox)
        Panel14.Controls.Add(加碼策略檔位1ComboBox)
        Panel14.Controls.Add(加碼策略買賣權1ComboBox)
        Panel14.Controls.Add(Label212)
        Panel14.Controls.Add(Label213)
        Panel14.Controls.Add(Label214)
        Panel14.Controls.Add(Label215)
        Panel14.Controls.Add(Label216)
        Panel14.Controls.Add(Label217)
        Panel14.Controls.Add(Label218)
        Panel14.Controls.Add(Label219)
        Panel14.Controls.Add(Label220)
        Panel14.Controls.Add(Label221)
        Panel14.Controls.Add(Label222)
        Panel14.Controls.Add(Label223)
        Panel14.Controls.Add(加碼策略刪單秒數NumericUpDown)
        Panel14.Controls.Add(加碼策略刪單CheckBox)
        Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Panel14.Location = New System.Drawing.Point(3, 3)
        Panel14.Name = "Panel14"
        Panel14.Size = New System.Drawing.Size(1441, 249)
        Panel14.TabIndex = 2
        '
        'Label460
        '
        Label460.BackColor = System.Drawing.SystemColors.ActiveBorder
        Label460.Location = New System.Drawing.Point(1, 98)
        Label460.Name = "Label460"
        Label460.Size = New System.Drawing.Size(1200, 2)
        Label460.TabIndex = 420
        '
        'Label434
        '
        Label434.BackColor = System.Drawing.Color.Orange
        Label434.Location = New System.Drawing.Point(1, 60)
        Label434.Name = "Label434"
        Label434.Size = New System.Drawing.Size(1200, 4)
        Label434.TabIndex = 419
        '
        'Label201
        '
        Label201.AutoSize = True
        Label201.Location = New System.Drawing.Point(1112, 75)
        Label201.Name = "Label201"
        Label201.Size = New System.Drawing.Size(105, 12)
        Label201.TabIndex = 418
        Label201.Text = "雙擊A、B格子重置"
        '
        'Label202
        '
        Label202.AutoSize = True
        Label202.Location = New System.Drawing.Point(908, 76)
        Label202.Name = "Label202"
        Label202.Size = New System.Drawing.Size(183, 12)
        Label202.TabIndex = 417
        Label202.Text = "% ; C=(B-A)/B (時間價值上漲幅度)"
        '
        '加碼策略C值TextBox
        '
        加碼策略C值TextBox.Location = New System.Drawing.Point(832, 70)
        加碼策略C值TextBox.Name = "加碼策略C值TextBox"
        加碼策略C值TextBox.ReadOnly = True
        加碼策略C值TextBox.Size = New System.Drawing.Size(70, 22)
        加碼策略C值TextBox.TabIndex = 416
        '
        'Label203
        '
        Label203.AutoSize = True
        Label203.Location = New System.Drawing.Point(670, 75)
        Label203.Name = "Label203"
        Label203.Size = New System.Drawing.Size(156, 12)
        Label203.TabIndex = 415
        Label203.Text = "即時時間價值上漲幅度(C值):"
        '
        '加碼策略B值TextBox
        '
        加碼策略B值TextBox.Location = New System.Drawing.Point(504, 70)
        加碼策略B值TextBox.Name = "加碼策略B值TextBox"
        加碼策略B值TextBox.ReadOnly = True
        加碼策略B值TextBox.Size = New System.Drawing.Size(70, 22)
        加碼策略B值TextBox.TabIndex = 414
        '
        '加碼策略A值TextBox
        '
        加碼策略A值TextBox.Location = New System.Drawing.Point(210, 70)
        加碼策略A值TextBox.Name = "加碼策略A值TextBox"
        加碼策略A值TextBox.ReadOnly = True
        加碼策略A值TextBox.Size = New System.Drawing.Size(70, 22)
        加碼策略A值TextBox.TabIndex = 413
        '
        'Label204
        '
        Label204.AutoSize = True
        Label204.Location = New System.Drawing.Point(389, 75)
        Label204.Name = "Label204"
        Label204.Size = New System.Drawing.Size(108, 12)
        Label204.TabIndex = 412
        Label204.Text = "即時時間價值(B值):"
        '
        'Label205
        '
        Label205.AutoSize = True
        Label205.Location = New System.Drawing.Point(62, 75)
        Label205.Name = "Label205"
        Label205.Size = New System.Drawing.Size(144, 12)
        Label205.TabIndex = 411
        Label205.Text = "當盤時間價值最低值(A值):"
        '
        'Label206
        '
        Label206.AutoSize = True
        Label206.Location = New System.Drawing.Point(352, 113)
        Label206.Name = "Label206"
        Label206.Size = New System.Drawing.Size(125, 12)
        Label206.TabIndex = 410
        Label206.Text = "% 時，啟動下表格策略"
        '
        '加碼策略振幅NumericUpDown
        '
        加碼策略振幅NumericUpDown.DecimalPlaces = 2
        加碼策略振幅NumericUpDown.Location = New System.Drawing.Point(277, 108)
        加碼策略振幅NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        加碼策略振幅NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        加碼策略振幅NumericUpDown.Name = "加碼策略振幅NumericUpDown"
        加碼策略振幅NumericUpDown.Size = New System.Drawing.Size(64, 22)
        加碼策略振幅NumericUpDown.TabIndex = 409
        加碼策略振幅NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        加碼策略振幅NumericUpDown.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label207
        '
        Label207.AutoSize = True
        Label207.Location = New System.Drawing.Point(62, 113)
        Label207.Name = "Label207"
        Label207.Size = New System.Drawing.Size(213, 12)
        Label207.TabIndex = 408
        Label207.Text = "觸發門檻：當時間價值上漲幅度(C值) > "
        '
        '加碼策略總開關CheckBox
        '
        加碼策略總開關CheckBox.AutoSize = True
        加碼策略總開關CheckBox.Location = New System.Drawing.Point(22, 21)
        加碼策略總開關CheckBox.Name = "加碼策略總開關CheckBox"
        加碼策略總開關CheckBox.Size = New System.Drawing.Size(119, 16)
        加碼策略總開關CheckBox.TabIndex = 401
        加碼策略總開關CheckBox.Text = "總開關 (加碼策略)"
        加碼策略總開關CheckBox.UseVisualStyleBackColor = True
        '
        '加碼策略ApplyButton
        '
        加碼策略ApplyButton.Location = New System.Drawing.Point(694, 14)
        加碼策略ApplyButton.Name = "加碼策略ApplyButton"
        加碼策略ApplyButton.Size = New System.Drawing.Size(50, 23)
        加碼策略ApplyButton.TabIndex = 400
        加碼策略ApplyButton.Text = "APPLY"
        加碼策略ApplyButton.UseVisualStyleBackColor = True
        '
        '加碼策略LoadButton
        '
        加碼策略LoadButton.Location = New System.Drawing.Point(624, 14)
        加碼策略LoadButton.Name = "加碼策略LoadButton"
        加碼策略LoadButton.Size = New System.Drawing.Size(50, 23)
        加碼策略LoadButton.TabIndex = 399
        加碼策略LoadButton.Text = "LOAD"
        加碼策略LoadButton.UseVisualStyleBackColor = True
        '
        '加碼策略SaveButton
        '
        加碼策略SaveButton.Location = New System.Drawing.Point(537, 14)
        加碼策略SaveButton.Name = "加碼策略SaveButton"
        加碼策略SaveButton.Size = New System.Drawing.Size(69, 23)
        加碼策略SaveButton.TabIndex = 398
        加碼策略SaveButton.Text = "SAVE AS"
        加碼策略SaveButton.UseVisualStyleBackColor = True
        '
        '加碼策略狀態備註10TextBox
        '
        加碼策略狀態備註10TextBox.Enabled = False
        加碼策略狀態備註10TextBox.Location = New System.Drawing.Point(881, 431)
        加碼策略狀態備註10TextBox.Name = "加碼策略狀態備註10TextBox"
        加碼策略狀態備註10TextBox.ReadOnly = True
        加碼策略狀態備註10TextBox.Size = New System.Drawing.Size(352, 22)
        加碼策略狀態備註10TextBox.TabIndex = 267
        '
        '加碼策略已跑次數10NumericUpDown
        '
        加碼策略已跑次數10NumericUpDown.Location = New System.Drawing.Point(813, 431)
        加碼策略已跑次數10NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        加碼策略已跑次數10NumericUpDown.Name = "加碼策略已跑次數10NumericUpDown"
        加碼策略已跑次數10NumericUpDown.ReadOnly = True
        加碼策略已跑次數10NumericUpDown.Size = New System.Drawing.Size(62, 22)
        加碼策略已跑次數10NumericUpDown.TabIndex = 266
        加碼策略已跑次數10NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略倒數計時10NumericUpDown
        '
        加碼策略倒數計時10NumericUpDown.Location = New System.Drawing.Point(739, 431)
        加碼策略倒數計時10NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        加碼策略倒數計時10NumericUpDown.Name = "加碼策略倒數計時10NumericUpDown"
        加碼策略倒數計時10NumericUpDown.ReadOnly = True
        加碼策略倒數計時10NumericUpDown.Size = New System.Drawing.Size(62, 22)
        加碼策略倒數計時10NumericUpDown.TabIndex = 265
        加碼策略倒數計時10NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略保證金10NumericUpDown
        '
        加碼策略保證金10NumericUpDown.Location = New System.Drawing.Point(630, 433)
        加碼策略保證金10NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        加碼策略保證金10NumericUpDown.Name = "加碼策略保證金10NumericUpDown"
        加碼策略保證金10NumericUpDown.Size = New System.Drawing.Size(95, 22)
        加碼策略保證金10NumericUpDown.TabIndex = 264
        加碼策略保證金10NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        加碼策略保證金10NumericUpDown.ThousandsSeparator = True
        '
        '加碼策略次數10NumericUpDown
        '
        加碼策略次數10NumericUpDown.Location = New System.Drawing.Point(562, 433)
        加碼策略次數10NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        加碼策略次數10NumericUpDown.Name = "加碼策略次數10NumericUpDown"
        加碼策略次數10NumericUpDown.Size = New System.Drawing.Size(62, 22)
        加碼策略次數10NumericUpDown.TabIndex = 263
        加碼策略次數10NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        加碼策略次數10NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '加碼策略間隔秒10NumericUpDown
        '
        加碼策略間隔秒10NumericUpDown.Location = New System.Drawing.Point(488, 433)
        加碼策略間隔秒10NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        加碼策略間隔秒10NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        加碼策略間隔秒10NumericUpDown.Name = "加碼策略間隔秒10NumericUpDown"
        加碼策略間隔秒10NumericUpDown.Size = New System.Drawing.Size(62, 22)
        加碼策略間隔秒10NumericUpDown.TabIndex = 262
        加碼策略間隔秒10NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        加碼策略間隔秒10NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '加碼策略口數10NumericUpDown
        '
        加碼策略口數10NumericUpDown.Location = New System.Drawing.Point(412, 433)
        加碼策略口數10NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        加碼策略口數10NumericUpDown.Name = "加碼策略口數10NumericUpDown"
        加碼策略口數10NumericUpDown.Size = New System.Drawing.Size(62, 22)
        加碼策略口數10NumericUpDown.TabIndex = 261
        加碼策略口數10NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略價位10ComboBox
        '
        加碼策略價位10ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        加碼策略價位10ComboBox.FormattingEnabled = True
        加碼策略價位10ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        加碼策略價位10ComboBox.Location = New System.Drawing.Point(304, 435)
        加碼策略價位10ComboBox.Name = "加碼策略價位10ComboBox"
        加碼策略價位10ComboBox.Size = New System.Drawing.Size(92, 20)
        加碼策略價位10ComboBox.TabIndex = 260
        '
        '加碼策略買賣10ComboBox
        '
        加碼策略買賣10ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        加碼策略買賣10ComboBox.Enabled = False
        加碼策略買賣10ComboBox.FormattingEnabled = True
        加碼策略買賣10ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        加碼策略買賣10ComboBox.Location = New System.Drawing.Point(224, 435)
        加碼策略買賣10ComboBox.Name = "加碼策略買賣10ComboBox"
        加碼策略買賣10ComboBox.Size = New System.Drawing.Size(74, 20)
        加碼策略買賣10ComboBox.TabIndex = 259
        '
        '加碼策略檔位10ComboBox
        '
        加碼策略檔位10ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        加碼策略檔位10ComboBox.FormattingEnabled = True
        加碼策略檔位10ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        加碼策略檔位10ComboBox.Location = New System.Drawing.Point(128, 435)
        加碼策略檔位10ComboBox.Name = "加碼策略檔位10ComboBox"
        加碼策略檔位10ComboBox.Size = New System.Drawing.Size(90, 20)
        加碼策略檔位10ComboBox.TabIndex = 258
        '
        '加碼策略買賣權10ComboBox
        '
        加碼策略買賣權10ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        加碼策略買賣權10ComboBox.FormattingEnabled = True
        加碼策略買賣權10ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        加碼策略買賣權10ComboBox.Location = New System.Drawing.Point(51, 437)
        加碼策略買賣權10ComboBox.Name = "加碼策略買賣權10ComboBox"
        加碼策略買賣權10ComboBox.Size = New System.Drawing.Size(67, 20)
        加碼策略買賣權10ComboBox.TabIndex = 257
        '
        '加碼策略狀態備註9TextBox
        '
        加碼策略狀態備註9TextBox.Enabled = False
        加碼策略狀態備註9TextBox.Location = New System.Drawing.Point(881, 402)
        加碼策略狀態備註9TextBox.Name = "加碼策略狀態備註9TextBox"
        加碼策略狀態備註9TextBox.ReadOnly = True
        加碼策略狀態備註9TextBox.Size = New System.Drawing.Size(352, 22)
        加碼策略狀態備註9TextBox.TabIndex = 254
        '
        '加碼策略已跑次數9NumericUpDown
        '
        加碼策略已跑次數9NumericUpDown.Location = New System.Drawing.Point(813, 402)
        加碼策略已跑次數9NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        加碼策略已跑次數9NumericUpDown.Name = "加碼策略已跑次數9NumericUpDown"
        加碼策略已跑次數9NumericUpDown.ReadOnly = True
        加碼策略已跑次數9NumericUpDown.Size = New System.Drawing.Size(62, 22)
        加碼策略已跑次數9NumericUpDown.TabIndex = 253
        加碼策略已跑次數9NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略倒數計時9NumericUpDown
        '
        加碼策略倒數計時9NumericUpDown.Location = New System.Drawing.Point(739, 402)
        加碼策略倒數計時9NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        加碼策略倒數計時9NumericUpDown.Name = "加碼策略倒數計時9NumericUpDown"
        加碼策略倒數計時9NumericUpDown.ReadOnly = True
        加碼策略倒數計時9NumericUpDown.Size = New System.Drawing.Size(62, 22)
        加碼策略倒數計時9NumericUpDown.TabIndex = 252
        加碼策略倒數計時9NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略保證金9NumericUpDown
        '
        加碼策略保證金9NumericUpDown.Location = New System.Drawing.Point(630, 404)
        加碼策略保證金9NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        加碼策略保證金9NumericUpDown.Name = "加碼策略保證金9NumericUpDown"
        加碼策略保證金9NumericUpDown.Size = New System.Drawing.Size(95, 22)
        加碼策略保證金9NumericUpDown.TabIndex = 251
        加碼策略保證金9NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        加碼策略保證金9NumericUpDown.ThousandsSeparator = True
        '
        '加碼策略次數9NumericUpDown
        '
        加碼策略次數9NumericUpDown.Location = New System.Drawing.Point(562, 404)
        加碼策略次數9NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        加碼策略次數9NumericUpDown.Name = "加碼策略次數9NumericUpDown"
        加碼策略次數9NumericUpDown.Size = New System.Drawing.Size(62, 22)
        加碼策略次數9NumericUpDown.TabIndex = 250
        加碼策略次數9NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        加碼策略次數9NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '加碼策略間隔秒9NumericUpDown
        '
        加碼策略間隔秒9NumericUpDown.Location = New System.Drawing.Point(488, 404)
        加碼策略間隔秒9NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        加碼策略間隔秒9NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        加碼策略間隔秒9NumericUpDown.Name = "加碼策略間隔秒9NumericUpDown"
        加碼策略間隔秒9NumericUpDown.Size = New System.Drawing.Size(62, 22)
        加碼策略間隔秒9NumericUpDown.TabIndex = 249
        加碼策略間隔秒9NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        加碼策略間隔秒9NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '加碼策略口數9NumericUpDown
        '
        加碼策略口數9NumericUpDown.Location = New System.Drawing.Point(412, 404)
        加碼策略口數9NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        加碼策略口數9NumericUpDown.Name = "加碼策略口數9NumericUpDown"
        加碼策略口數9NumericUpDown.Size = New System.Drawing.Size(62, 22)
        加碼策略口數9NumericUpDown.TabIndex = 248
        加碼策略口數9NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略價位9ComboBox
        '
        加碼策略價位9ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        加碼策略價位9ComboBox.FormattingEnabled = True
        加碼策略價位9ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        加碼策略價位9ComboBox.Location = New System.Drawing.Point(304, 406)
        加碼策略價位9ComboBox.Name = "加碼策略價位9ComboBox"
        加碼策略價位9ComboBox.Size = New System.Drawing.Size(92, 20)
        加碼策略價位9ComboBox.TabIndex = 247
        '
        '加碼策略買賣9ComboBox
        '
        加碼策略買賣9ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        加碼策略買賣9ComboBox.Enabled = False
        加碼策略買賣9ComboBox.FormattingEnabled = True
        加碼策略買賣9ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        加碼策略買賣9ComboBox.Location = New System.Drawing.Point(224, 406)
        加碼策略買賣9ComboBox.Name = "加碼策略買賣9ComboBox"
        加碼策略買賣9ComboBox.Size = New System.Drawing.Size(74, 20)
        加碼策略買賣9ComboBox.TabIndex = 246
        '
        '加碼策略檔位9ComboBox
        '
        加碼策略檔位9ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        加碼策略檔位9ComboBox.FormattingEnabled = True
        加碼策略檔位9ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        加碼策略檔位9ComboBox.Location = New System.Drawing.Point(128, 406)
        加碼策略檔位9ComboBox.Name = "加碼策略檔位9ComboBox"
        加碼策略檔位9ComboBox.Size = New System.Drawing.Size(90, 20)
        加碼策略檔位9ComboBox.TabIndex = 245
        '
        '加碼策略買賣權9ComboBox
        '
        加碼策略買賣權9ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        加碼策略買賣權9ComboBox.FormattingEnabled = True
        加碼策略買賣權9ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        加碼策略買賣權9ComboBox.Location = New System.Drawing.Point(51, 408)
        加碼策略買賣權9ComboBox.Name = "加碼策略買賣權9ComboBox"
        加碼策略買賣權9ComboBox.Size = New System.Drawing.Size(67, 20)
        加碼策略買賣權9ComboBox.TabIndex = 244
        '
        '加碼策略狀態備註8TextBox
        '
        加碼策略狀態備註8TextBox.Enabled = False
        加碼策略狀態備註8TextBox.Location = New System.Drawing.Point(881, 373)
        加碼策略狀態備註8TextBox.Name = "加碼策略狀態備註8TextBox"
        加碼策略狀態備註8TextBox.ReadOnly = True
        加碼策略狀態備註8TextBox.Size = New System.Drawing.Size(352, 22)
        加碼策略狀態備註8TextBox.TabIndex = 241
        '
        '加碼策略已跑次數8NumericUpDown
        '
        加碼策略已跑次數8NumericUpDown.Location = New System.Drawing.Point(813, 373)
        加碼策略已跑次數8NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        加碼策略已跑次數8NumericUpDown.Name = "加碼策略已跑次數8NumericUpDown"
        加碼策略已跑次數8NumericUpDown.ReadOnly = True
        加碼策略已跑次數8NumericUpDown.Size = New System.Drawing.Size(62, 22)
        加碼策略已跑次數8NumericUpDown.TabIndex = 240
        加碼策略已跑次數8NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略倒數計時8NumericUpDown
        '
        加碼策略倒數計時8NumericUpDown.Location = New System.Drawing.Point(739, 373)
        加碼策略倒數計時8NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        加碼策略倒數計時8NumericUpDown.Name = "加碼策略倒數計時8NumericUpDown"
        加碼策略倒數計時8NumericUpDown.ReadOnly = True
        加碼策略倒數計時8NumericUpDown.Size = New System.Drawing.Size(62, 22)
        加碼策略倒數計時8NumericUpDown.TabIndex = 239
        加碼策略倒數計時8NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略保證金8NumericUpDown
        '
        加碼策略保證金8NumericUpDown.Location = New System.Drawing.Point(630, 375)
        加碼策略保證金8NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        加碼策略保證金8NumericUpDown.Name = "加碼策略保證金8NumericUpDown"
        加碼策略保證金8NumericUpDown.Size = New System.Drawing.Size(95, 22)
        加碼策略保證金8NumericUpDown.TabIndex = 238
        加碼策略保證金8NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        加碼策略保證金8NumericUpDown.ThousandsSeparator = True
        '
        '加碼策略次數8NumericUpDown
        '
        加碼策略次數8NumericUpDown.Location = New System.Drawing.Point(562, 375)
        加碼策略次數8NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        加碼策略次數8NumericUpDown.Name = "加碼策略次數8NumericUpDown"
        加碼策略次數8NumericUpDown.Size = New System.Drawing.Size(62, 22)
        加碼策略次數8NumericUpDown.TabIndex = 237
        加碼策略次數8NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        加碼策略次數8NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '加碼策略間隔秒8NumericUpDown
        '
        加碼策略間隔秒8NumericUpDown.Location = New System.Drawing.Point(488, 375)
        加碼策略間隔秒8NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        加碼策略間隔秒8NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        加碼策略間隔秒8NumericUpDown.Name = "加碼策略間隔秒8NumericUpDown"
        加碼策略間隔秒8NumericUpDown.Size = New System.Drawing.Size(62, 22)
        加碼策略間隔秒8NumericUpDown.TabIndex = 236
        加碼策略間隔秒8NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        加碼策略間隔秒8NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '加碼策略口數8NumericUpDown
        '
        加碼策略口數8NumericUpDown.Location = New System.Drawing.Point(412, 375)
        加碼策略口數8NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        加碼策略口數8NumericUpDown.Name = "加碼策略口數8NumericUpDown"
        加碼策略口數8NumericUpDown.Size = New System.Drawing.Size(62, 22)
        加碼策略口數8NumericUpDown.TabIndex = 235
        加碼策略口數8NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略價位8ComboBox
        '
        加碼策略價位8ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        加碼策略價位8ComboBox.FormattingEnabled = True
        加碼策略價位8ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        加碼策略價位8ComboBox.Location = New System.Drawing.Point(304, 377)
        加碼策略價位8ComboBox.Name = "加碼策略價位8ComboBox"
        加碼策略價位8ComboBox.Size = New System.Drawing.Size(92, 20)
        加碼策略價位8ComboBox.TabIndex = 234
        '
        '加碼策略買賣8ComboBox
        '
        加碼策略買賣8ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        加碼策略買賣8ComboBox.Enabled = False
        加碼策略買賣8ComboBox.FormattingEnabled = True
        加碼策略買賣8ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        加碼策略買賣8ComboBox.Location = New System.Drawing.Point(224, 377)
        加碼策略買賣8ComboBox.Name = "加碼策略買賣8ComboBox"
        加碼策略買賣8ComboBox.Size = New System.Drawing.Size(74, 20)
        加碼策略買賣8ComboBox.TabIndex = 233
        '
        '加碼策略檔位8ComboBox
        '
        加碼策略檔位8ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        加碼策略檔位8ComboBox.FormattingEnabled = True
        加碼策略檔位8ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
    End Sub

End Class
