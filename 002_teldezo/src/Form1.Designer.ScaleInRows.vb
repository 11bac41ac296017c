Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart22()
        Me.加碼策略檔位8ComboBox.Location = New System.Drawing.Point(128, 377)
        Me.加碼策略檔位8ComboBox.Name = "加碼策略檔位8ComboBox"
        Me.加碼策略檔位8ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.加碼策略檔位8ComboBox.TabIndex = 232
        '
        '加碼策略買賣權8ComboBox
        '
        Me.加碼策略買賣權8ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略買賣權8ComboBox.FormattingEnabled = True
        Me.加碼策略買賣權8ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.加碼策略買賣權8ComboBox.Location = New System.Drawing.Point(51, 379)
        Me.加碼策略買賣權8ComboBox.Name = "加碼策略買賣權8ComboBox"
        Me.加碼策略買賣權8ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.加碼策略買賣權8ComboBox.TabIndex = 231
        '
        '加碼策略狀態備註7TextBox
        '
        Me.加碼策略狀態備註7TextBox.Enabled = False
        Me.加碼策略狀態備註7TextBox.Location = New System.Drawing.Point(881, 344)
        Me.加碼策略狀態備註7TextBox.Name = "加碼策略狀態備註7TextBox"
        Me.加碼策略狀態備註7TextBox.ReadOnly = True
        Me.加碼策略狀態備註7TextBox.Size = New System.Drawing.Size(352, 22)
        Me.加碼策略狀態備註7TextBox.TabIndex = 228
        '
        '加碼策略已跑次數7NumericUpDown
        '
        Me.加碼策略已跑次數7NumericUpDown.Location = New System.Drawing.Point(813, 344)
        Me.加碼策略已跑次數7NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.加碼策略已跑次數7NumericUpDown.Name = "加碼策略已跑次數7NumericUpDown"
        Me.加碼策略已跑次數7NumericUpDown.ReadOnly = True
        Me.加碼策略已跑次數7NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略已跑次數7NumericUpDown.TabIndex = 227
        Me.加碼策略已跑次數7NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略倒數計時7NumericUpDown
        '
        Me.加碼策略倒數計時7NumericUpDown.Location = New System.Drawing.Point(739, 344)
        Me.加碼策略倒數計時7NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.加碼策略倒數計時7NumericUpDown.Name = "加碼策略倒數計時7NumericUpDown"
        Me.加碼策略倒數計時7NumericUpDown.ReadOnly = True
        Me.加碼策略倒數計時7NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略倒數計時7NumericUpDown.TabIndex = 226
        Me.加碼策略倒數計時7NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略保證金7NumericUpDown
        '
        Me.加碼策略保證金7NumericUpDown.Location = New System.Drawing.Point(630, 346)
        Me.加碼策略保證金7NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.加碼策略保證金7NumericUpDown.Name = "加碼策略保證金7NumericUpDown"
        Me.加碼策略保證金7NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.加碼策略保證金7NumericUpDown.TabIndex = 225
        Me.加碼策略保證金7NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略保證金7NumericUpDown.ThousandsSeparator = True
        '
        '加碼策略次數7NumericUpDown
        '
        Me.加碼策略次數7NumericUpDown.Location = New System.Drawing.Point(562, 346)
        Me.加碼策略次數7NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.加碼策略次數7NumericUpDown.Name = "加碼策略次數7NumericUpDown"
        Me.加碼策略次數7NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略次數7NumericUpDown.TabIndex = 224
        Me.加碼策略次數7NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略次數7NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '加碼策略間隔秒7NumericUpDown
        '
        Me.加碼策略間隔秒7NumericUpDown.Location = New System.Drawing.Point(488, 346)
        Me.加碼策略間隔秒7NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.加碼策略間隔秒7NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.加碼策略間隔秒7NumericUpDown.Name = "加碼策略間隔秒7NumericUpDown"
        Me.加碼策略間隔秒7NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略間隔秒7NumericUpDown.TabIndex = 223
        Me.加碼策略間隔秒7NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略間隔秒7NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '加碼策略口數7NumericUpDown
        '
        Me.加碼策略口數7NumericUpDown.Location = New System.Drawing.Point(412, 346)
        Me.加碼策略口數7NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.加碼策略口數7NumericUpDown.Name = "加碼策略口數7NumericUpDown"
        Me.加碼策略口數7NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略口數7NumericUpDown.TabIndex = 222
        Me.加碼策略口數7NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略價位7ComboBox
        '
        Me.加碼策略價位7ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略價位7ComboBox.FormattingEnabled = True
        Me.加碼策略價位7ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.加碼策略價位7ComboBox.Location = New System.Drawing.Point(304, 348)
        Me.加碼策略價位7ComboBox.Name = "加碼策略價位7ComboBox"
        Me.加碼策略價位7ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.加碼策略價位7ComboBox.TabIndex = 221
        '
        '加碼策略買賣7ComboBox
        '
        Me.加碼策略買賣7ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略買賣7ComboBox.Enabled = False
        Me.加碼策略買賣7ComboBox.FormattingEnabled = True
        Me.加碼策略買賣7ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.加碼策略買賣7ComboBox.Location = New System.Drawing.Point(224, 348)
        Me.加碼策略買賣7ComboBox.Name = "加碼策略買賣7ComboBox"
        Me.加碼策略買賣7ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.加碼策略買賣7ComboBox.TabIndex = 220
        '
        '加碼策略檔位7ComboBox
        '
        Me.加碼策略檔位7ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略檔位7ComboBox.FormattingEnabled = True
        Me.加碼策略檔位7ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.加碼策略檔位7ComboBox.Location = New System.Drawing.Point(128, 348)
        Me.加碼策略檔位7ComboBox.Name = "加碼策略檔位7ComboBox"
        Me.加碼策略檔位7ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.加碼策略檔位7ComboBox.TabIndex = 219
        '
        '加碼策略買賣權7ComboBox
        '
        Me.加碼策略買賣權7ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略買賣權7ComboBox.FormattingEnabled = True
        Me.加碼策略買賣權7ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.加碼策略買賣權7ComboBox.Location = New System.Drawing.Point(51, 350)
        Me.加碼策略買賣權7ComboBox.Name = "加碼策略買賣權7ComboBox"
        Me.加碼策略買賣權7ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.加碼策略買賣權7ComboBox.TabIndex = 218
        '
        '加碼策略狀態備註6TextBox
        '
        Me.加碼策略狀態備註6TextBox.Enabled = False
        Me.加碼策略狀態備註6TextBox.Location = New System.Drawing.Point(881, 315)
        Me.加碼策略狀態備註6TextBox.Name = "加碼策略狀態備註6TextBox"
        Me.加碼策略狀態備註6TextBox.ReadOnly = True
        Me.加碼策略狀態備註6TextBox.Size = New System.Drawing.Size(352, 22)
        Me.加碼策略狀態備註6TextBox.TabIndex = 215
        '
        '加碼策略已跑次數6NumericUpDown
        '
        Me.加碼策略已跑次數6NumericUpDown.Location = New System.Drawing.Point(813, 315)
        Me.加碼策略已跑次數6NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.加碼策略已跑次數6NumericUpDown.Name = "加碼策略已跑次數6NumericUpDown"
        Me.加碼策略已跑次數6NumericUpDown.ReadOnly = True
        Me.加碼策略已跑次數6NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略已跑次數6NumericUpDown.TabIndex = 214
        Me.加碼策略已跑次數6NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略倒數計時6NumericUpDown
        '
        Me.加碼策略倒數計時6NumericUpDown.Location = New System.Drawing.Point(739, 315)
        Me.加碼策略倒數計時6NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.加碼策略倒數計時6NumericUpDown.Name = "加碼策略倒數計時6NumericUpDown"
        Me.加碼策略倒數計時6NumericUpDown.ReadOnly = True
        Me.加碼策略倒數計時6NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略倒數計時6NumericUpDown.TabIndex = 213
        Me.加碼策略倒數計時6NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略保證金6NumericUpDown
        '
        Me.加碼策略保證金6NumericUpDown.Location = New System.Drawing.Point(630, 317)
        Me.加碼策略保證金6NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.加碼策略保證金6NumericUpDown.Name = "加碼策略保證金6NumericUpDown"
        Me.加碼策略保證金6NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.加碼策略保證金6NumericUpDown.TabIndex = 212
        Me.加碼策略保證金6NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略保證金6NumericUpDown.ThousandsSeparator = True
        '
        '加碼策略次數6NumericUpDown
        '
        Me.加碼策略次數6NumericUpDown.Location = New System.Drawing.Point(562, 317)
        Me.加碼策略次數6NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.加碼策略次數6NumericUpDown.Name = "加碼策略次數6NumericUpDown"
        Me.加碼策略次數6NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略次數6NumericUpDown.TabIndex = 211
        Me.加碼策略次數6NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略次數6NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '加碼策略間隔秒6NumericUpDown
        '
        Me.加碼策略間隔秒6NumericUpDown.Location = New System.Drawing.Point(488, 317)
        Me.加碼策略間隔秒6NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.加碼策略間隔秒6NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.加碼策略間隔秒6NumericUpDown.Name = "加碼策略間隔秒6NumericUpDown"
        Me.加碼策略間隔秒6NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略間隔秒6NumericUpDown.TabIndex = 210
        Me.加碼策略間隔秒6NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略間隔秒6NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '加碼策略口數6NumericUpDown
        '
        Me.加碼策略口數6NumericUpDown.Location = New System.Drawing.Point(412, 317)
        Me.加碼策略口數6NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.加碼策略口數6NumericUpDown.Name = "加碼策略口數6NumericUpDown"
        Me.加碼策略口數6NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略口數6NumericUpDown.TabIndex = 209
        Me.加碼策略口數6NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略價位6ComboBox
        '
        Me.加碼策略價位6ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略價位6ComboBox.FormattingEnabled = True
        Me.加碼策略價位6ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.加碼策略價位6ComboBox.Location = New System.Drawing.Point(304, 319)
        Me.加碼策略價位6ComboBox.Name = "加碼策略價位6ComboBox"
        Me.加碼策略價位6ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.加碼策略價位6ComboBox.TabIndex = 208
        '
        '加碼策略買賣6ComboBox
        '
        Me.加碼策略買賣6ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略買賣6ComboBox.Enabled = False
        Me.加碼策略買賣6ComboBox.FormattingEnabled = True
        Me.加碼策略買賣6ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.加碼策略買賣6ComboBox.Location = New System.Drawing.Point(224, 319)
        Me.加碼策略買賣6ComboBox.Name = "加碼策略買賣6ComboBox"
        Me.加碼策略買賣6ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.加碼策略買賣6ComboBox.TabIndex = 207
        '
        '加碼策略檔位6ComboBox
        '
        Me.加碼策略檔位6ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略檔位6ComboBox.FormattingEnabled = True
        Me.加碼策略檔位6ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.加碼策略檔位6ComboBox.Location = New System.Drawing.Point(128, 319)
        Me.加碼策略檔位6ComboBox.Name = "加碼策略檔位6ComboBox"
        Me.加碼策略檔位6ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.加碼策略檔位6ComboBox.TabIndex = 206
        '
        '加碼策略買賣權6ComboBox
        '
        Me.加碼策略買賣權6ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略買賣權6ComboBox.FormattingEnabled = True
        Me.加碼策略買賣權6ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.加碼策略買賣權6ComboBox.Location = New System.Drawing.Point(51, 321)
        Me.加碼策略買賣權6ComboBox.Name = "加碼策略買賣權6ComboBox"
        Me.加碼策略買賣權6ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.加碼策略買賣權6ComboBox.TabIndex = 205
        '
        '加碼策略狀態備註5TextBox
        '
        Me.加碼策略狀態備註5TextBox.Enabled = False
        Me.加碼策略狀態備註5TextBox.Location = New System.Drawing.Point(881, 286)
        Me.加碼策略狀態備註5TextBox.Name = "加碼策略狀態備註5TextBox"
        Me.加碼策略狀態備註5TextBox.ReadOnly = True
        Me.加碼策略狀態備註5TextBox.Size = New System.Drawing.Size(352, 22)
        Me.加碼策略狀態備註5TextBox.TabIndex = 202
        '
        '加碼策略已跑次數5NumericUpDown
        '
        Me.加碼策略已跑次數5NumericUpDown.Location = New System.Drawing.Point(813, 286)
        Me.加碼策略已跑次數5NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.加碼策略已跑次數5NumericUpDown.Name = "加碼策略已跑次數5NumericUpDown"
        Me.加碼策略已跑次數5NumericUpDown.ReadOnly = True
        Me.加碼策略已跑次數5NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略已跑次數5NumericUpDown.TabIndex = 201
        Me.加碼策略已跑次數5NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略倒數計時5NumericUpDown
        '
        Me.加碼策略倒數計時5NumericUpDown.Location = New System.Drawing.Point(739, 286)
        Me.加碼策略倒數計時5NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.加碼策略倒數計時5NumericUpDown.Name = "加碼策略倒數計時5NumericUpDown"
        Me.加碼策略倒數計時5NumericUpDown.ReadOnly = True
        Me.加碼策略倒數計時5NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略倒數計時5NumericUpDown.TabIndex = 200
        Me.加碼策略倒數計時5NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略保證金5NumericUpDown
        '
        Me.加碼策略保證金5NumericUpDown.Location = New System.Drawing.Point(630, 288)
        Me.加碼策略保證金5NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.加碼策略保證金5NumericUpDown.Name = "加碼策略保證金5NumericUpDown"
        Me.加碼策略保證金5NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.加碼策略保證金5NumericUpDown.TabIndex = 199
        Me.加碼策略保證金5NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略保證金5NumericUpDown.ThousandsSeparator = True
        '
        '加碼策略次數5NumericUpDown
        '
        Me.加碼策略次數5NumericUpDown.Location = New System.Drawing.Point(562, 288)
        Me.加碼策略次數5NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.加碼策略次數5NumericUpDown.Name = "加碼策略次數5NumericUpDown"
        Me.加碼策略次數5NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略次數5NumericUpDown.TabIndex = 198
        Me.加碼策略次數5NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略次數5NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '加碼策略間隔秒5NumericUpDown
        '
        Me.加碼策略間隔秒5NumericUpDown.Location = New System.Drawing.Point(488, 288)
        Me.加碼策略間隔秒5NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.加碼策略間隔秒5NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.加碼策略間隔秒5NumericUpDown.Name = "加碼策略間隔秒5NumericUpDown"
        Me.加碼策略間隔秒5NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略間隔秒5NumericUpDown.TabIndex = 197
        Me.加碼策略間隔秒5NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略間隔秒5NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '加碼策略口數5NumericUpDown
        '
        Me.加碼策略口數5NumericUpDown.Location = New System.Drawing.Point(412, 288)
        Me.加碼策略口數5NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.加碼策略口數5NumericUpDown.Name = "加碼策略口數5NumericUpDown"
        Me.加碼策略口數5NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略口數5NumericUpDown.TabIndex = 196
        Me.加碼策略口數5NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略價位5ComboBox
        '
        Me.加碼策略價位5ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略價位5ComboBox.FormattingEnabled = True
        Me.加碼策略價位5ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.加碼策略價位5ComboBox.Location = New System.Drawing.Point(304, 290)
        Me.加碼策略價位5ComboBox.Name = "加碼策略價位5ComboBox"
        Me.加碼策略價位5ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.加碼策略價位5ComboBox.TabIndex = 195
        '
        '加碼策略買賣5ComboBox
        '
        Me.加碼策略買賣5ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略買賣5ComboBox.Enabled = False
        Me.加碼策略買賣5ComboBox.FormattingEnabled = True
        Me.加碼策略買賣5ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.加碼策略買賣5ComboBox.Location = New System.Drawing.Point(224, 290)
        Me.加碼策略買賣5ComboBox.Name = "加碼策略買賣5ComboBox"
        Me.加碼策略買賣5ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.加碼策略買賣5ComboBox.TabIndex = 194
        '
        '加碼策略檔位5ComboBox
        '
        Me.加碼策略檔位5ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略檔位5ComboBox.FormattingEnabled = True
        Me.加碼策略檔位5ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.加碼策略檔位5ComboBox.Location = New System.Drawing.Point(128, 290)
        Me.加碼策略檔位5ComboBox.Name = "加碼策略檔位5ComboBox"
        Me.加碼策略檔位5ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.加碼策略檔位5ComboBox.TabIndex = 193
        '
        '加碼策略買賣權5ComboBox
        '
        Me.加碼策略買賣權5ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略買賣權5ComboBox.FormattingEnabled = True
        Me.加碼策略買賣權5ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.加碼策略買賣權5ComboBox.Location = New System.Drawing.Point(51, 292)
        Me.加碼策略買賣權5ComboBox.Name = "加碼策略買賣權5ComboBox"
        Me.加碼策略買賣權5ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.加碼策略買賣權5ComboBox.TabIndex = 192
        '
        '加碼策略狀態備註4TextBox
        '
        Me.加碼策略狀態備註4TextBox.Enabled = False
        Me.加碼策略狀態備註4TextBox.Location = New System.Drawing.Point(881, 257)
        Me.加碼策略狀態備註4TextBox.Name = "加碼策略狀態備註4TextBox"
        Me.加碼策略狀態備註4TextBox.ReadOnly = True
        Me.加碼策略狀態備註4TextBox.Size = New System.Drawing.Size(352, 22)
        Me.加碼策略狀態備註4TextBox.TabIndex = 189
        '
        '加碼策略已跑次數4NumericUpDown
        '
        Me.加碼策略已跑次數4NumericUpDown.Location = New System.Drawing.Point(813, 257)
        Me.加碼策略已跑次數4NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.加碼策略已跑次數4NumericUpDown.Name = "加碼策略已跑次數4NumericUpDown"
        Me.加碼策略已跑次數4NumericUpDown.ReadOnly = True
        Me.加碼策略已跑次數4NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略已跑次數4NumericUpDown.TabIndex = 188
        Me.加碼策略已跑次數4NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略倒數計時4NumericUpDown
        '
        Me.加碼策略倒數計時4NumericUpDown.Location = New System.Drawing.Point(739, 257)
        Me.加碼策略倒數計時4NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.加碼策略倒數計時4NumericUpDown.Name = "加碼策略倒數計時4NumericUpDown"
        Me.加碼策略倒數計時4NumericUpDown.ReadOnly = True
        Me.加碼策略倒數計時4NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略倒數計時4NumericUpDown.TabIndex = 187
        Me.加碼策略倒數計時4NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略保證金4NumericUpDown
        '
        Me.加碼策略保證金4NumericUpDown.Location = New System.Drawing.Point(630, 259)
        Me.加碼策略保證金4NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.加碼策略保證金4NumericUpDown.Name = "加碼策略保證金4NumericUpDown"
        Me.加碼策略保證金4NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.加碼策略保證金4NumericUpDown.TabIndex = 186
        Me.加碼策略保證金4NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略保證金4NumericUpDown.ThousandsSeparator = True
        '
        '加碼策略次數4NumericUpDown
        '
        Me.加碼策略次數4NumericUpDown.Location = New System.Drawing.Point(562, 259)
        Me.加碼策略次數4NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.加碼策略次數4NumericUpDown.Name = "加碼策略次數4NumericUpDown"
        Me.加碼策略次數4NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略次數4NumericUpDown.TabIndex = 185
        Me.加碼策略次數4NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略次數4NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '加碼策略間隔秒4NumericUpDown
        '
        Me.加碼策略間隔秒4NumericUpDown.Location = New System.Drawing.Point(488, 259)
        Me.加碼策略間隔秒4NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.加碼策略間隔秒4NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.加碼策略間隔秒4NumericUpDown.Name = "加碼策略間隔秒4NumericUpDown"
        Me.加碼策略間隔秒4NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略間隔秒4NumericUpDown.TabIndex = 184
        Me.加碼策略間隔秒4NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略間隔秒4NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '加碼策略口數4NumericUpDown
        '
        Me.加碼策略口數4NumericUpDown.Location = New System.Drawing.Point(412, 259)
        Me.加碼策略口數4NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.加碼策略口數4NumericUpDown.Name = "加碼策略口數4NumericUpDown"
        Me.加碼策略口數4NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略口數4NumericUpDown.TabIndex = 183
        Me.加碼策略口數4NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略價位4ComboBox
        '
        Me.加碼策略價位4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略價位4ComboBox.FormattingEnabled = True
        Me.加碼策略價位4ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.加碼策略價位4ComboBox.Location = New System.Drawing.Point(304, 261)
        Me.加碼策略價位4ComboBox.Name = "加碼策略價位4ComboBox"
        Me.加碼策略價位4ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.加碼策略價位4ComboBox.TabIndex = 182
        '
        '加碼策略買賣4ComboBox
        '
        Me.加碼策略買賣4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略買賣4ComboBox.Enabled = False
        Me.加碼策略買賣4ComboBox.FormattingEnabled = True
        Me.加碼策略買賣4ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.加碼策略買賣4ComboBox.Location = New System.Drawing.Point(224, 261)
        Me.加碼策略買賣4ComboBox.Name = "加碼策略買賣4ComboBox"
        Me.加碼策略買賣4ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.加碼策略買賣4ComboBox.TabIndex = 181
        '
        '加碼策略檔位4ComboBox
        '
        Me.加碼策略檔位4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略檔位4ComboBox.FormattingEnabled = True
        Me.加碼策略檔位4ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.加碼策略檔位4ComboBox.Location = New System.Drawing.Point(128, 261)
        Me.加碼策略檔位4ComboBox.Name = "加碼策略檔位4ComboBox"
        Me.加碼策略檔位4ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.加碼策略檔位4ComboBox.TabIndex = 180
        '
        '加碼策略買賣權4ComboBox
        '
        Me.加碼策略買賣權4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略買賣權4ComboBox.FormattingEnabled = True
        Me.加碼策略買賣權4ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.加碼策略買賣權4ComboBox.Location = New System.Drawing.Point(51, 263)
        Me.加碼策略買賣權4ComboBox.Name = "加碼策略買賣權4ComboBox"
        Me.加碼策略買賣權4ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.加碼策略買賣權4ComboBox.TabIndex = 179
        '
        '加碼策略狀態備註3TextBox
        '
        Me.加碼策略狀態備註3TextBox.Enabled = False
        Me.加碼策略狀態備註3TextBox.Location = New System.Drawing.Point(881, 228)
        Me.加碼策略狀態備註3TextBox.Name = "加碼策略狀態備註3TextBox"
        Me.加碼策略狀態備註3TextBox.ReadOnly = True
        Me.加碼策略狀態備註3TextBox.Size = New System.Drawing.Size(352, 22)
        Me.加碼策略狀態備註3TextBox.TabIndex = 176
        '
        '加碼策略已跑次數3NumericUpDown
        '
        Me.加碼策略已跑次數3NumericUpDown.Location = New System.Drawing.Point(813, 228)
        Me.加碼策略已跑次數3NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.加碼策略已跑次數3NumericUpDown.Name = "加碼策略已跑次數3NumericUpDown"
        Me.加碼策略已跑次數3NumericUpDown.ReadOnly = True
        Me.加碼策略已跑次數3NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略已跑次數3NumericUpDown.TabIndex = 175
        Me.加碼策略已跑次數3NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略倒數計時3NumericUpDown
        '
        Me.加碼策略倒數計時3NumericUpDown.Location = New System.Drawing.Point(739, 228)
        Me.加碼策略倒數計時3NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.加碼策略倒數計時3NumericUpDown.Name = "加碼策略倒數計時3NumericUpDown"
        Me.加碼策略倒數計時3NumericUpDown.ReadOnly = True
        Me.加碼策略倒數計時3NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略倒數計時3NumericUpDown.TabIndex = 174
        Me.加碼策略倒數計時3NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略保證金3NumericUpDown
        '
        Me.加碼策略保證金3NumericUpDown.Location = New System.Drawing.Point(630, 230)
        Me.加碼策略保證金3NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.加碼策略保證金3NumericUpDown.Name = "加碼策略保證金3NumericUpDown"
        Me.加碼策略保證金3NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.加碼策略保證金3NumericUpDown.TabIndex = 173
        Me.加碼策略保證金3NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略保證金3NumericUpDown.ThousandsSeparator = True
        '
        '加碼策略次數3NumericUpDown
        '
        Me.加碼策略次數3NumericUpDown.Location = New System.Drawing.Point(562, 230)
        Me.加碼策略次數3NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.加碼策略次數3NumericUpDown.Name = "加碼策略次數3NumericUpDown"
        Me.加碼策略次數3NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略次數3NumericUpDown.TabIndex = 172
        Me.加碼策略次數3NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略次數3NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '加碼策略間隔秒3NumericUpDown
        '
        Me.加碼策略間隔秒3NumericUpDown.Location = New System.Drawing.Point(488, 230)
        Me.加碼策略間隔秒3NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.加碼策略間隔秒3NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.加碼策略間隔秒3NumericUpDown.Name = "加碼策略間隔秒3NumericUpDown"
        Me.加碼策略間隔秒3NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略間隔秒3NumericUpDown.TabIndex = 171
        Me.加碼策略間隔秒3NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略間隔秒3NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '加碼策略口數3NumericUpDown
        '
        Me.加碼策略口數3NumericUpDown.Location = New System.Drawing.Point(412, 230)
        Me.加碼策略口數3NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.加碼策略口數3NumericUpDown.Name = "加碼策略口數3NumericUpDown"
        Me.加碼策略口數3NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略口數3NumericUpDown.TabIndex = 170
        Me.加碼策略口數3NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略價位3ComboBox
        '
        Me.加碼策略價位3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略價位3ComboBox.FormattingEnabled = True
        Me.加碼策略價位3ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.加碼策略價位3ComboBox.Location = New System.Drawing.Point(304, 232)
        Me.加碼策略價位3ComboBox.Name = "加碼策略價位3ComboBox"
        Me.加碼策略價位3ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.加碼策略價位3ComboBox.TabIndex = 169
        '
        '加碼策略買賣3ComboBox
        '
        Me.加碼策略買賣3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略買賣3ComboBox.Enabled = False
        Me.加碼策略買賣3ComboBox.FormattingEnabled = True
        Me.加碼策略買賣3ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.加碼策略買賣3ComboBox.Location = New System.Drawing.Point(224, 232)
        Me.加碼策略買賣3ComboBox.Name = "加碼策略買賣3ComboBox"
        Me.加碼策略買賣3ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.加碼策略買賣3ComboBox.TabIndex = 168
        '
        '加碼策略檔位3ComboBox
        '
        Me.加碼策略檔位3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略檔位3ComboBox.FormattingEnabled = True
        Me.加碼策略檔位3ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.加碼策略檔位3ComboBox.Location = New System.Drawing.Point(128, 232)
        Me.加碼策略檔位3ComboBox.Name = "加碼策略檔位3ComboBox"
        Me.加碼策略檔位3ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.加碼策略檔位3ComboBox.TabIndex = 167
        '
        '加碼策略買賣權3ComboBox
        '
        Me.加碼策略買賣權3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略買賣權3ComboBox.FormattingEnabled = True
        Me.加碼策略買賣權3ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.加碼策略買賣權3ComboBox.Location = New System.Drawing.Point(51, 234)
        Me.加碼策略買賣權3ComboBox.Name = "加碼策略買賣權3ComboBox"
        Me.加碼策略買賣權3ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.加碼策略買賣權3ComboBox.TabIndex = 166
        '
        '加碼策略狀態備註2TextBox
        '
        Me.加碼策略狀態備註2TextBox.Enabled = False
        Me.加碼策略狀態備註2TextBox.Location = New System.Drawing.Point(881, 199)
        Me.加碼策略狀態備註2TextBox.Name = "加碼策略狀態備註2TextBox"
        Me.加碼策略狀態備註2TextBox.ReadOnly = True
        Me.加碼策略狀態備註2TextBox.Size = New System.Drawing.Size(352, 22)
        Me.加碼策略狀態備註2TextBox.TabIndex = 163
        '
        '加碼策略已跑次數2NumericUpDown
        '
        Me.加碼策略已跑次數2NumericUpDown.Location = New System.Drawing.Point(813, 199)
        Me.加碼策略已跑次數2NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.加碼策略已跑次數2NumericUpDown.Name = "加碼策略已跑次數2NumericUpDown"
        Me.加碼策略已跑次數2NumericUpDown.ReadOnly = True
        Me.加碼策略已跑次數2NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略已跑次數2NumericUpDown.TabIndex = 162
        Me.加碼策略已跑次數2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略倒數計時2NumericUpDown
        '
        Me.加碼策略倒數計時2NumericUpDown.Location = New System.Drawing.Point(739, 199)
        Me.加碼策略倒數計時2NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.加碼策略倒數計時2NumericUpDown.Name = "加碼策略倒數計時2NumericUpDown"
        Me.加碼策略倒數計時2NumericUpDown.ReadOnly = True
        Me.加碼策略倒數計時2NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略倒數計時2NumericUpDown.TabIndex = 161
        Me.加碼策略倒數計時2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略保證金2NumericUpDown
        '
        Me.加碼策略保證金2NumericUpDown.Location = New System.Drawing.Point(630, 201)
        Me.加碼策略保證金2NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.加碼策略保證金2NumericUpDown.Name = "加碼策略保證金2NumericUpDown"
        Me.加碼策略保證金2NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.加碼策略保證金2NumericUpDown.TabIndex = 160
        Me.加碼策略保證金2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略保證金2NumericUpDown.ThousandsSeparator = True
        '
        '加碼策略次數2NumericUpDown
        '
        Me.加碼策略次數2NumericUpDown.Location = New System.Drawing.Point(562, 201)
        Me.加碼策略次數2NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.加碼策略次數2NumericUpDown.Name = "加碼策略次數2NumericUpDown"
        Me.加碼策略次數2NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略次數2NumericUpDown.TabIndex = 159
        Me.加碼策略次數2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略次數2NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '加碼策略間隔秒2NumericUpDown
        '
        Me.加碼策略間隔秒2NumericUpDown.Location = New System.Drawing.Point(488, 201)
        Me.加碼策略間隔秒2NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.加碼策略間隔秒2NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.加碼策略間隔秒2NumericUpDown.Name = "加碼策略間隔秒2NumericUpDown"
        Me.加碼策略間隔秒2NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略間隔秒2NumericUpDown.TabIndex = 158
        Me.加碼策略間隔秒2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略間隔秒2NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '加碼策略口數2NumericUpDown
        '
        Me.加碼策略口數2NumericUpDown.Location = New System.Drawing.Point(412, 201)
        Me.加碼策略口數2NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.加碼策略口數2NumericUpDown.Name = "加碼策略口數2NumericUpDown"
        Me.加碼策略口數2NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略口數2NumericUpDown.TabIndex = 157
        Me.加碼策略口數2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略價位2ComboBox
        '
        Me.加碼策略價位2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略價位2ComboBox.FormattingEnabled = True
        Me.加碼策略價位2ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.加碼策略價位2ComboBox.Location = New System.Drawing.Point(304, 203)
        Me.加碼策略價位2ComboBox.Name = "加碼策略價位2ComboBox"
        Me.加碼策略價位2ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.加碼策略價位2ComboBox.TabIndex = 156
        '
        '加碼策略買賣2ComboBox
        '
        Me.加碼策略買賣2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略買賣2ComboBox.Enabled = False
        Me.加碼策略買賣2ComboBox.FormattingEnabled = True
        Me.加碼策略買賣2ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.加碼策略買賣2ComboBox.Location = New System.Drawing.Point(224, 203)
        Me.加碼策略買賣2ComboBox.Name = "加碼策略買賣2ComboBox"
        Me.加碼策略買賣2ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.加碼策略買賣2ComboBox.TabIndex = 155
        '
        '加碼策略檔位2ComboBox
        '
        Me.加碼策略檔位2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略檔位2ComboBox.FormattingEnabled = True
        Me.加碼策略檔位2ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.加碼策略檔位2ComboBox.Location = New System.Drawing.Point(128, 203)
        Me.加碼策略檔位2ComboBox.Name = "加碼策略檔位2ComboBox"
        Me.加碼策略檔位2ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.加碼策略檔位2ComboBox.TabIndex = 154
        '
        '加碼策略買賣權2ComboBox
        '
        Me.加碼策略買賣權2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略買賣權2ComboBox.FormattingEnabled = True
        Me.加碼策略買賣權2ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.加碼策略買賣權2ComboBox.Location = New System.Drawing.Point(51, 205)
        Me.加碼策略買賣權2ComboBox.Name = "加碼策略買賣權2ComboBox"
        Me.加碼策略買賣權2ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.加碼策略買賣權2ComboBox.TabIndex = 153
        '
        '加碼策略狀態備註1TextBox
        '
        Me.加碼策略狀態備註1TextBox.Enabled = False
        Me.加碼策略狀態備註1TextBox.Location = New System.Drawing.Point(881, 168)
        Me.加碼策略狀態備註1TextBox.Name = "加碼策略狀態備註1TextBox"
        Me.加碼策略狀態備註1TextBox.ReadOnly = True
        Me.加碼策略狀態備註1TextBox.Size = New System.Drawing.Size(352, 22)
        Me.加碼策略狀態備註1TextBox.TabIndex = 150
        '
        '加碼策略已跑次數1NumericUpDown
        '
        Me.加碼策略已跑次數1NumericUpDown.Location = New System.Drawing.Point(813, 168)
        Me.加碼策略已跑次數1NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.加碼策略已跑次數1NumericUpDown.Name = "加碼策略已跑次數1NumericUpDown"
        Me.加碼策略已跑次數1NumericUpDown.ReadOnly = True
        Me.加碼策略已跑次數1NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略已跑次數1NumericUpDown.TabIndex = 149
        Me.加碼策略已跑次數1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略倒數計時1NumericUpDown
        '
        Me.加碼策略倒數計時1NumericUpDown.Location = New System.Drawing.Point(739, 168)
        Me.加碼策略倒數計時1NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.加碼策略倒數計時1NumericUpDown.Name = "加碼策略倒數計時1NumericUpDown"
        Me.加碼策略倒數計時1NumericUpDown.ReadOnly = True
        Me.加碼策略倒數計時1NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略倒數計時1NumericUpDown.TabIndex = 148
        Me.加碼策略倒數計時1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略保證金1NumericUpDown
        '
        Me.加碼策略保證金1NumericUpDown.Location = New System.Drawing.Point(630, 170)
        Me.加碼策略保證金1NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.加碼策略保證金1NumericUpDown.Name = "加碼策略保證金1NumericUpDown"
        Me.加碼策略保證金1NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.加碼策略保證金1NumericUpDown.TabIndex = 147
        Me.加碼策略保證金1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略保證金1NumericUpDown.ThousandsSeparator = True
        '
        '加碼策略次數1NumericUpDown
        '
        Me.加碼策略次數1NumericUpDown.Location = New System.Drawing.Point(562, 170)
        Me.加碼策略次數1NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.加碼策略次數1NumericUpDown.Name = "加碼策略次數1NumericUpDown"
        Me.加碼策略次數1NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略次數1NumericUpDown.TabIndex = 146
        Me.加碼策略次數1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略次數1NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '加碼策略間隔秒1NumericUpDown
        '
        Me.加碼策略間隔秒1NumericUpDown.Location = New System.Drawing.Point(488, 170)
        Me.加碼策略間隔秒1NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.加碼策略間隔秒1NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.加碼策略間隔秒1NumericUpDown.Name = "加碼策略間隔秒1NumericUpDown"
        Me.加碼策略間隔秒1NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略間隔秒1NumericUpDown.TabIndex = 145
        Me.加碼策略間隔秒1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略間隔秒1NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '加碼策略口數1NumericUpDown
        '
        Me.加碼策略口數1NumericUpDown.Location = New System.Drawing.Point(412, 170)
        Me.加碼策略口數1NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.加碼策略口數1NumericUpDown.Name = "加碼策略口數1NumericUpDown"
        Me.加碼策略口數1NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.加碼策略口數1NumericUpDown.TabIndex = 144
        Me.加碼策略口數1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '加碼策略價位1ComboBox
        '
        Me.加碼策略價位1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略價位1ComboBox.FormattingEnabled = True
        Me.加碼策略價位1ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.加碼策略價位1ComboBox.Location = New System.Drawing.Point(304, 172)
        Me.加碼策略價位1ComboBox.Name = "加碼策略價位1ComboBox"
        Me.加碼策略價位1ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.加碼策略價位1ComboBox.TabIndex = 143
        '
        '加碼策略買賣1ComboBox
        '
        Me.加碼策略買賣1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略買賣1ComboBox.Enabled = False
        Me.加碼策略買賣1ComboBox.FormattingEnabled = True
        Me.加碼策略買賣1ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.加碼策略買賣1ComboBox.Location = New System.Drawing.Point(224, 172)
        Me.加碼策略買賣1ComboBox.Name = "加碼策略買賣1ComboBox"
        Me.加碼策略買賣1ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.加碼策略買賣1ComboBox.TabIndex = 142
        '
        '加碼策略檔位1ComboBox
        '
        Me.加碼策略檔位1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略檔位1ComboBox.FormattingEnabled = True
        Me.加碼策略檔位1ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.加碼策略檔位1ComboBox.Location = New System.Drawing.Point(128, 172)
        Me.加碼策略檔位1ComboBox.Name = "加碼策略檔位1ComboBox"
        Me.加碼策略檔位1ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.加碼策略檔位1ComboBox.TabIndex = 141
        '
        '加碼策略買賣權1ComboBox
        '
        Me.加碼策略買賣權1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.加碼策略買賣權1ComboBox.FormattingEnabled = True
        Me.加碼策略買賣權1ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.加碼策略買賣權1ComboBox.Location = New System.Drawing.Point(51, 174)
        Me.加碼策略買賣權1ComboBox.Name = "加碼策略買賣權1ComboBox"
        Me.加碼策略買賣權1ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.加碼策略買賣權1ComboBox.TabIndex = 140
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Location = New System.Drawing.Point(1023, 143)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(29, 12)
        Me.Label212.TabIndex = 137
        Me.Label212.Text = "狀態"
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Location = New System.Drawing.Point(815, 143)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(53, 12)
        Me.Label213.TabIndex = 136
        Me.Label213.Text = "已跑次數"
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Location = New System.Drawing.Point(742, 143)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(53, 12)
        Me.Label214.TabIndex = 135
        Me.Label214.Text = "倒數計時"
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Location = New System.Drawing.Point(641, 143)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(77, 24)
        Me.Label215.TabIndex = 134
        Me.Label215.Text = "保證金條件  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "低於不再下單"
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Location = New System.Drawing.Point(564, 143)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(53, 12)
        Me.Label216.TabIndex = 133
        Me.Label216.Text = "下單次數"
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Location = New System.Drawing.Point(492, 143)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(49, 12)
        Me.Label217.TabIndex = 132
        Me.Label217.Text = "間距(秒)"
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Location = New System.Drawing.Point(417, 143)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(53, 12)
        Me.Label218.TabIndex = 131
        Me.Label218.Text = "委託口數"
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Location = New System.Drawing.Point(324, 143)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(29, 12)
        Me.Label219.TabIndex = 130
        Me.Label219.Text = "價位"
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Location = New System.Drawing.Point(237, 143)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(29, 12)
        Me.Label220.TabIndex = 129
        Me.Label220.Text = "買賣"
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Location = New System.Drawing.Point(145, 143)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(29, 12)
        Me.Label221.TabIndex = 128
        Me.Label221.Text = "檔位"
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Location = New System.Drawing.Point(58, 143)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(41, 12)
        Me.Label222.TabIndex = 127
        Me.Label222.Text = "買賣權"
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Location = New System.Drawing.Point(1080, 20)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(92, 12)
        Me.Label223.TabIndex = 117
        Me.Label223.Text = "秒 未成交則取消"
        '
        '加碼策略刪單秒數NumericUpDown
        '
        Me.加碼策略刪單秒數NumericUpDown.Location = New System.Drawing.Point(1010, 14)
        Me.加碼策略刪單秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.加碼策略刪單秒數NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.加碼策略刪單秒數NumericUpDown.Name = "加碼策略刪單秒數NumericUpDown"
        Me.加碼策略刪單秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.加碼策略刪單秒數NumericUpDown.TabIndex = 116
        Me.加碼策略刪單秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.加碼策略刪單秒數NumericUpDown.Value = New Decimal(New Integer() {598, 0, 0, 0})
        '
        '加碼策略刪單CheckBox
        '
        Me.加碼策略刪單CheckBox.AutoSize = True
        Me.加碼策略刪單CheckBox.Checked = True
        Me.加碼策略刪單CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.加碼策略刪單CheckBox.Enabled = False
        Me.加碼策略刪單CheckBox.Location = New System.Drawing.Point(769, 18)
        Me.加碼策略刪單CheckBox.Name = "加碼策略刪單CheckBox"
        Me.加碼策略刪單CheckBox.Size = New System.Drawing.Size(240, 16)
        Me.加碼策略刪單CheckBox.TabIndex = 115
        Me.加碼策略刪單CheckBox.Text = "啟用追回，本策略刪單時間：每筆委託後"
        Me.加碼策略刪單CheckBox.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.Panel17)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(1447, 255)
        Me.TabPage11.TabIndex = 20
        Me.TabPage11.Text = "減碼策略"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'Panel17
        '
        Me.Panel17.AutoScroll = True
        Me.Panel17.AutoScrollMinSize = New System.Drawing.Size(1424, 550)
        Me.Panel17.Controls.Add(Me.Label461)
        Me.Panel17.Controls.Add(Me.Label457)
        Me.Panel17.Controls.Add(Me.Label47)
        Me.Panel17.Controls.Add(Me.Label453)
        Me.Panel17.Controls.Add(Me.Label454)
        Me.Panel17.Controls.Add(Me.Label455)
        Me.Panel17.Controls.Add(Me.Label456)
        Me.Panel17.Controls.Add(Me.減碼策略C值TextBox)
        Me.Panel17.Controls.Add(Me.減碼策略B值TextBox)
        Me.Panel17.Controls.Add(Me.減碼策略A值TextBox)
        Me.Panel17.Controls.Add(Me.Label229)
        Me.Panel17.Controls.Add(Me.減碼策略振幅NumericUpDown)
        Me.Panel17.Controls.Add(Me.Label230)
        Me.Panel17.Controls.Add(Me.減碼策略總開關CheckBox)
        Me.Panel17.Controls.Add(Me.減碼策略ApplyButton)
        Me.Panel17.Controls.Add(Me.減碼策略LoadButton)
        Me.Panel17.Controls.Add(Me.減碼策略SaveButton)
        Me.Panel17.Controls.Add(Me.減碼策略狀態備註10TextBox)
        Me.Panel17.Controls.Add(Me.減碼策略已跑次數10NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略倒數計時10NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略保證金10NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略次數10NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略間隔秒10NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略口數10NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略價位10ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略買賣10ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略檔位10ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略買賣權10ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略狀態備註9TextBox)
        Me.Panel17.Controls.Add(Me.減碼策略已跑次數9NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略倒數計時9NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略保證金9NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略次數9NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略間隔秒9NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略口數9NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略價位9ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略買賣9ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略檔位9ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略買賣權9ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略狀態備註8TextBox)
        Me.Panel17.Controls.Add(Me.減碼策略已跑次數8NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略倒數計時8NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略保證金8NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略次數8NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略間隔秒8NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略口數8NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略價位8ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略買賣8ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略檔位8ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略買賣權8ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略狀態備註7TextBox)
        Me.Panel17.Controls.Add(Me.減碼策略已跑次數7NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略倒數計時7NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略保證金7NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略次數7NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略間隔秒7NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略口數7NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略價位7ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略買賣7ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略檔位7ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略買賣權7ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略狀態備註6TextBox)
        Me.Panel17.Controls.Add(Me.減碼策略已跑次數6NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略倒數計時6NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略保證金6NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略次數6NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略間隔秒6NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略口數6NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略價位6ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略買賣6ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略檔位6ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略買賣權6ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略狀態備註5TextBox)
        Me.Panel17.Controls.Add(Me.減碼策略已跑次數5NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略倒數計時5NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略保證金5NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略次數5NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略間隔秒5NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略口數5NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略價位5ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略買賣5ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略檔位5ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略買賣權5ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略狀態備註4TextBox)
        Me.Panel17.Controls.Add(Me.減碼策略已跑次數4NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略倒數計時4NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略保證金4NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略次數4NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略間隔秒4NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略口數4NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略價位4ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略買賣4ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略檔位4ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略買賣權4ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略狀態備註3TextBox)
        Me.Panel17.Controls.Add(Me.減碼策略已跑次數3NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略倒數計時3NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略保證金3NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略次數3NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略間隔秒3NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略口數3NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略價位3ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略買賣3ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略檔位3ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略買賣權3ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略狀態備註2TextBox)
    End Sub

End Class
