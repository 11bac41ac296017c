Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        'Call總點數大於1秒數NumericUpDown
        Me.Call總點數大於1秒數NumericUpDown.TabIndex = 312
        Me.Call總點數大於1秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Call總點數大於1秒數NumericUpDown.ThousandsSeparator = True
        Me.Call總點數大於1秒數NumericUpDown.Value = New Decimal(New Integer() {8, 0, 0, 0})
        'Call總點數大於1口數2NumericUpDown
        Me.Call總點數大於1口數2NumericUpDown.Location = New System.Drawing.Point(1135, 155)
        Me.Call總點數大於1口數2NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Call總點數大於1口數2NumericUpDown.Name = "Call總點數大於1口數2NumericUpDown"
        Me.Call總點數大於1口數2NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.Call總點數大於1口數2NumericUpDown.TabIndex = 311
        Me.Call總點數大於1口數2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Call總點數大於1口數2NumericUpDown.ThousandsSeparator = True
        'Call總點數大於1價位2ComboBox
        Me.Call總點數大於1價位2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Call總點數大於1價位2ComboBox.FormattingEnabled = True
        Me.Call總點數大於1價位2ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.Call總點數大於1價位2ComboBox.Location = New System.Drawing.Point(1033, 154)
        Me.Call總點數大於1價位2ComboBox.Name = "Call總點數大於1價位2ComboBox"
        Me.Call總點數大於1價位2ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.Call總點數大於1價位2ComboBox.TabIndex = 310
        'Call總點數大於1檔位2ComboBox
        Me.Call總點數大於1檔位2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Call總點數大於1檔位2ComboBox.FormattingEnabled = True
        Me.Call總點數大於1檔位2ComboBox.Items.AddRange(New Object() {"往價內8檔", "往價內7檔", "往價內6檔", "往價內5檔", "往價內4檔", "往價內3檔", "往價內2檔", "往價內1檔", "與主側同檔位", "往價外1檔", "往價外2檔", "往價外3檔", "往價外4檔", "往價外5檔", "往價外6檔", "往價外7檔", "往價外8檔"})
        Me.Call總點數大於1檔位2ComboBox.Location = New System.Drawing.Point(892, 154)
        Me.Call總點數大於1檔位2ComboBox.Name = "Call總點數大於1檔位2ComboBox"
        Me.Call總點數大於1檔位2ComboBox.Size = New System.Drawing.Size(135, 20)
        Me.Call總點數大於1檔位2ComboBox.TabIndex = 309
        'Label267
        Me.Label267.AutoSize = True
        Me.Label267.Location = New System.Drawing.Point(739, 162)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(29, 12)
        Me.Label267.TabIndex = 308
        Me.Label267.Text = "以及"
        'Call總點數大於1操作2ComboBox
        Me.Call總點數大於1操作2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Call總點數大於1操作2ComboBox.FormattingEnabled = True
        Me.Call總點數大於1操作2ComboBox.Items.AddRange(New Object() {"SELL CALL", "BUY PUT"})
        Me.Call總點數大於1操作2ComboBox.Location = New System.Drawing.Point(782, 156)
        Me.Call總點數大於1操作2ComboBox.Name = "Call總點數大於1操作2ComboBox"
        Me.Call總點數大於1操作2ComboBox.Size = New System.Drawing.Size(104, 20)
        Me.Call總點數大於1操作2ComboBox.TabIndex = 307
        'Call總點數大於1口數NumericUpDown
        Me.Call總點數大於1口數NumericUpDown.Location = New System.Drawing.Point(662, 156)
        Me.Call總點數大於1口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Call總點數大於1口數NumericUpDown.Name = "Call總點數大於1口數NumericUpDown"
        Me.Call總點數大於1口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.Call總點數大於1口數NumericUpDown.TabIndex = 306
        Me.Call總點數大於1口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Call總點數大於1口數NumericUpDown.ThousandsSeparator = True
        Me.Call總點數大於1口數NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'Call總點數大於1價位ComboBox
        Me.Call總點數大於1價位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Call總點數大於1價位ComboBox.FormattingEnabled = True
        Me.Call總點數大於1價位ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.Call總點數大於1價位ComboBox.Location = New System.Drawing.Point(556, 154)
        Me.Call總點數大於1價位ComboBox.Name = "Call總點數大於1價位ComboBox"
        Me.Call總點數大於1價位ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.Call總點數大於1價位ComboBox.TabIndex = 305
        'Call總點數大於1檔位ComboBox
        Me.Call總點數大於1檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Call總點數大於1檔位ComboBox.FormattingEnabled = True
        Me.Call總點數大於1檔位ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.Call總點數大於1檔位ComboBox.Location = New System.Drawing.Point(410, 154)
        Me.Call總點數大於1檔位ComboBox.Name = "Call總點數大於1檔位ComboBox"
        Me.Call總點數大於1檔位ComboBox.Size = New System.Drawing.Size(132, 20)
        Me.Call總點數大於1檔位ComboBox.TabIndex = 304
        'Call總點數大於1操作ComboBox
        Me.Call總點數大於1操作ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Call總點數大於1操作ComboBox.FormattingEnabled = True
        Me.Call總點數大於1操作ComboBox.Items.AddRange(New Object() {"BUY CALL", "SELL PUT"})
        Me.Call總點數大於1操作ComboBox.Location = New System.Drawing.Point(293, 155)
        Me.Call總點數大於1操作ComboBox.Name = "Call總點數大於1操作ComboBox"
        Me.Call總點數大於1操作ComboBox.Size = New System.Drawing.Size(104, 20)
        Me.Call總點數大於1操作ComboBox.TabIndex = 303
        'Label268
        Me.Label268.AutoSize = True
        Me.Label268.Location = New System.Drawing.Point(234, 162)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(53, 12)
        Me.Label268.TabIndex = 302
        Me.Label268.Text = "點時執行"
        'Call總點數大於1點數NumericUpDown
        Me.Call總點數大於1點數NumericUpDown.DecimalPlaces = 2
        Me.Call總點數大於1點數NumericUpDown.Location = New System.Drawing.Point(113, 156)
        Me.Call總點數大於1點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Call總點數大於1點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.Call總點數大於1點數NumericUpDown.Name = "Call總點數大於1點數NumericUpDown"
        Me.Call總點數大於1點數NumericUpDown.Size = New System.Drawing.Size(111, 22)
        Me.Call總點數大於1點數NumericUpDown.TabIndex = 301
        Me.Call總點數大於1點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Call總點數大於1點數NumericUpDown.ThousandsSeparator = True
        Me.Call總點數大於1點數NumericUpDown.Value = New Decimal(New Integer() {400, 0, 0, 0})
        'Label269
        Me.Label269.AutoSize = True
        Me.Label269.Location = New System.Drawing.Point(20, 162)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(89, 12)
        Me.Label269.TabIndex = 300
        Me.Label269.Text = "當買權點數大於"
        'Call總點數大於2優先平價內CheckBox
        Me.Call總點數大於2優先平價內CheckBox.AutoSize = True
        Me.Call總點數大於2優先平價內CheckBox.Checked = True
        Me.Call總點數大於2優先平價內CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Call總點數大於2優先平價內CheckBox.Location = New System.Drawing.Point(1292, 120)
        Me.Call總點數大於2優先平價內CheckBox.Name = "Call總點數大於2優先平價內CheckBox"
        Me.Call總點數大於2優先平價內CheckBox.Size = New System.Drawing.Size(96, 16)
        Me.Call總點數大於2優先平價內CheckBox.TabIndex = 299
        Me.Call總點數大於2優先平價內CheckBox.Text = "優先平倉價內"
        Me.Call總點數大於2優先平價內CheckBox.UseVisualStyleBackColor = True
        'Call總點數大於2複合單CheckBox
        Me.Call總點數大於2複合單CheckBox.AutoSize = True
        Me.Call總點數大於2複合單CheckBox.Location = New System.Drawing.Point(1394, 120)
        Me.Call總點數大於2複合單CheckBox.Name = "Call總點數大於2複合單CheckBox"
        Me.Call總點數大於2複合單CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.Call總點數大於2複合單CheckBox.TabIndex = 298
        Me.Call總點數大於2複合單CheckBox.Text = "下複合單"
        Me.Call總點數大於2複合單CheckBox.UseVisualStyleBackColor = True
        'Call總點數大於2秒數NumericUpDown
        Me.Call總點數大於2秒數NumericUpDown.Location = New System.Drawing.Point(1213, 118)
        Me.Call總點數大於2秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Call總點數大於2秒數NumericUpDown.Name = "Call總點數大於2秒數NumericUpDown"
        Me.Call總點數大於2秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.Call總點數大於2秒數NumericUpDown.TabIndex = 297
        Me.Call總點數大於2秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Call總點數大於2秒數NumericUpDown.ThousandsSeparator = True
        Me.Call總點數大於2秒數NumericUpDown.Value = New Decimal(New Integer() {8, 0, 0, 0})
        'Call總點數大於2口數2NumericUpDown
        Me.Call總點數大於2口數2NumericUpDown.Location = New System.Drawing.Point(1135, 119)
        Me.Call總點數大於2口數2NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Call總點數大於2口數2NumericUpDown.Name = "Call總點數大於2口數2NumericUpDown"
        Me.Call總點數大於2口數2NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.Call總點數大於2口數2NumericUpDown.TabIndex = 296
        Me.Call總點數大於2口數2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Call總點數大於2口數2NumericUpDown.ThousandsSeparator = True
        'Call總點數大於2價位2ComboBox
        Me.Call總點數大於2價位2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Call總點數大於2價位2ComboBox.FormattingEnabled = True
        Me.Call總點數大於2價位2ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.Call總點數大於2價位2ComboBox.Location = New System.Drawing.Point(1033, 118)
        Me.Call總點數大於2價位2ComboBox.Name = "Call總點數大於2價位2ComboBox"
        Me.Call總點數大於2價位2ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.Call總點數大於2價位2ComboBox.TabIndex = 295
        'Call總點數大於2檔位2ComboBox
        Me.Call總點數大於2檔位2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Call總點數大於2檔位2ComboBox.FormattingEnabled = True
        Me.Call總點數大於2檔位2ComboBox.Items.AddRange(New Object() {"往價內8檔", "往價內7檔", "往價內6檔", "往價內5檔", "往價內4檔", "往價內3檔", "往價內2檔", "往價內1檔", "與主側同檔位", "往價外1檔", "往價外2檔", "往價外3檔", "往價外4檔", "往價外5檔", "往價外6檔", "往價外7檔", "往價外8檔"})
        Me.Call總點數大於2檔位2ComboBox.Location = New System.Drawing.Point(892, 118)
        Me.Call總點數大於2檔位2ComboBox.Name = "Call總點數大於2檔位2ComboBox"
        Me.Call總點數大於2檔位2ComboBox.Size = New System.Drawing.Size(135, 20)
        Me.Call總點數大於2檔位2ComboBox.TabIndex = 294
        'Label270
        Me.Label270.AutoSize = True
        Me.Label270.Location = New System.Drawing.Point(739, 126)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(29, 12)
        Me.Label270.TabIndex = 293
        Me.Label270.Text = "以及"
        'Call總點數大於2操作2ComboBox
        Me.Call總點數大於2操作2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Call總點數大於2操作2ComboBox.FormattingEnabled = True
        Me.Call總點數大於2操作2ComboBox.Items.AddRange(New Object() {"SELL CALL", "BUY PUT"})
        Me.Call總點數大於2操作2ComboBox.Location = New System.Drawing.Point(782, 120)
        Me.Call總點數大於2操作2ComboBox.Name = "Call總點數大於2操作2ComboBox"
        Me.Call總點數大於2操作2ComboBox.Size = New System.Drawing.Size(104, 20)
        Me.Call總點數大於2操作2ComboBox.TabIndex = 292
        'Call總點數大於2口數NumericUpDown
        Me.Call總點數大於2口數NumericUpDown.Location = New System.Drawing.Point(662, 120)
        Me.Call總點數大於2口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Call總點數大於2口數NumericUpDown.Name = "Call總點數大於2口數NumericUpDown"
        Me.Call總點數大於2口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.Call總點數大於2口數NumericUpDown.TabIndex = 291
        Me.Call總點數大於2口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Call總點數大於2口數NumericUpDown.ThousandsSeparator = True
        Me.Call總點數大於2口數NumericUpDown.Value = New Decimal(New Integer() {2, 0, 0, 0})
        'Call總點數大於2價位ComboBox
        Me.Call總點數大於2價位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Call總點數大於2價位ComboBox.FormattingEnabled = True
        Me.Call總點數大於2價位ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.Call總點數大於2價位ComboBox.Location = New System.Drawing.Point(556, 118)
        Me.Call總點數大於2價位ComboBox.Name = "Call總點數大於2價位ComboBox"
        Me.Call總點數大於2價位ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.Call總點數大於2價位ComboBox.TabIndex = 290
        'Call總點數大於2檔位ComboBox
        Me.Call總點數大於2檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Call總點數大於2檔位ComboBox.FormattingEnabled = True
        Me.Call總點數大於2檔位ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.Call總點數大於2檔位ComboBox.Location = New System.Drawing.Point(410, 118)
        Me.Call總點數大於2檔位ComboBox.Name = "Call總點數大於2檔位ComboBox"
        Me.Call總點數大於2檔位ComboBox.Size = New System.Drawing.Size(132, 20)
        Me.Call總點數大於2檔位ComboBox.TabIndex = 289
        'Call總點數大於2操作ComboBox
        Me.Call總點數大於2操作ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Call總點數大於2操作ComboBox.FormattingEnabled = True
        Me.Call總點數大於2操作ComboBox.Items.AddRange(New Object() {"BUY CALL", "SELL PUT"})
        Me.Call總點數大於2操作ComboBox.Location = New System.Drawing.Point(293, 119)
        Me.Call總點數大於2操作ComboBox.Name = "Call總點數大於2操作ComboBox"
        Me.Call總點數大於2操作ComboBox.Size = New System.Drawing.Size(104, 20)
        Me.Call總點數大於2操作ComboBox.TabIndex = 217
        'Label271
        Me.Label271.AutoSize = True
        Me.Label271.Location = New System.Drawing.Point(234, 126)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(53, 12)
        Me.Label271.TabIndex = 216
        Me.Label271.Text = "點時執行"
        'Call總點數大於2點數NumericUpDown
        Me.Call總點數大於2點數NumericUpDown.DecimalPlaces = 2
        Me.Call總點數大於2點數NumericUpDown.Location = New System.Drawing.Point(113, 120)
        Me.Call總點數大於2點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Call總點數大於2點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.Call總點數大於2點數NumericUpDown.Name = "Call總點數大於2點數NumericUpDown"
        Me.Call總點數大於2點數NumericUpDown.Size = New System.Drawing.Size(111, 22)
        Me.Call總點數大於2點數NumericUpDown.TabIndex = 215
        Me.Call總點數大於2點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Call總點數大於2點數NumericUpDown.ThousandsSeparator = True
        Me.Call總點數大於2點數NumericUpDown.Value = New Decimal(New Integer() {440, 0, 0, 0})
        'Label272
        Me.Label272.AutoSize = True
        Me.Label272.Location = New System.Drawing.Point(20, 126)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(89, 12)
        Me.Label272.TabIndex = 214
        Me.Label272.Text = "當買權點數大於"
        'Label273
        Me.Label273.AutoSize = True
        Me.Label273.Location = New System.Drawing.Point(1208, 95)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(73, 12)
        Me.Label273.TabIndex = 213
        Me.Label273.Text = "下單間距(秒)"
        'Label274
        Me.Label274.AutoSize = True
        Me.Label274.Location = New System.Drawing.Point(1139, 95)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(53, 12)
        Me.Label274.TabIndex = 212
        Me.Label274.Text = "委託口數"
        'Label275
        Me.Label275.AutoSize = True
        Me.Label275.Location = New System.Drawing.Point(1031, 95)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(77, 12)
        Me.Label275.TabIndex = 211
        Me.Label275.Text = "掛單價格參考"
        'Label276
        Me.Label276.AutoSize = True
        Me.Label276.Location = New System.Drawing.Point(924, 95)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(53, 12)
        Me.Label276.TabIndex = 210
        Me.Label276.Text = "相對檔位"
        'Label277
        Me.Label277.AutoSize = True
        Me.Label277.Location = New System.Drawing.Point(800, 95)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(53, 12)
        Me.Label277.TabIndex = 209
        Me.Label277.Text = "委託操作"
        'Label278
        Me.Label278.AutoSize = True
        Me.Label278.Location = New System.Drawing.Point(665, 95)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(53, 12)
        Me.Label278.TabIndex = 208
        Me.Label278.Text = "委託口數"
        'Label279
        Me.Label279.AutoSize = True
        Me.Label279.Location = New System.Drawing.Point(560, 95)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(77, 12)
        Me.Label279.TabIndex = 207
        Me.Label279.Text = "掛單價格參考"
        'Label280
        Me.Label280.AutoSize = True
        Me.Label280.Location = New System.Drawing.Point(451, 95)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(29, 12)
        Me.Label280.TabIndex = 206
        Me.Label280.Text = "檔位"
        'Label281
        Me.Label281.AutoSize = True
        Me.Label281.Location = New System.Drawing.Point(311, 95)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(53, 12)
        Me.Label281.TabIndex = 205
        Me.Label281.Text = "委託操作"
        'TextBox58
        Me.TextBox58.Enabled = False
        Me.TextBox58.Location = New System.Drawing.Point(324, 43)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.ReadOnly = True
        Me.TextBox58.Size = New System.Drawing.Size(352, 22)
        Me.TextBox58.TabIndex = 204
        Me.TextBox58.Visible = False
        'Label284
        Me.Label284.AutoSize = True
        Me.Label284.Location = New System.Drawing.Point(1080, 39)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(92, 12)
        Me.Label284.TabIndex = 198
        Me.Label284.Text = "秒 未成交則取消"
        'Call總點數日盤刪單秒數NumericUpDown
        Me.Call總點數日盤刪單秒數NumericUpDown.Location = New System.Drawing.Point(1010, 33)
        Me.Call總點數日盤刪單秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Call總點數日盤刪單秒數NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Call總點數日盤刪單秒數NumericUpDown.Name = "Call總點數日盤刪單秒數NumericUpDown"
        Me.Call總點數日盤刪單秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.Call總點數日盤刪單秒數NumericUpDown.TabIndex = 197
        Me.Call總點數日盤刪單秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Call總點數日盤刪單秒數NumericUpDown.ThousandsSeparator = True
        Me.Call總點數日盤刪單秒數NumericUpDown.Value = New Decimal(New Integer() {6, 0, 0, 0})
        'Call總點數日盤刪單CheckBox
        Me.Call總點數日盤刪單CheckBox.AutoSize = True
        Me.Call總點數日盤刪單CheckBox.Checked = True
        Me.Call總點數日盤刪單CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Call總點數日盤刪單CheckBox.Enabled = False
        Me.Call總點數日盤刪單CheckBox.Location = New System.Drawing.Point(769, 36)
        Me.Call總點數日盤刪單CheckBox.Name = "Call總點數日盤刪單CheckBox"
        Me.Call總點數日盤刪單CheckBox.Size = New System.Drawing.Size(240, 16)
        Me.Call總點數日盤刪單CheckBox.TabIndex = 196
        Me.Call總點數日盤刪單CheckBox.Text = "啟用追回，本策略刪單時間：每筆委託後"
        Me.Call總點數日盤刪單CheckBox.UseVisualStyleBackColor = True
        'Call總點數ApplyButton
        Me.Call總點數ApplyButton.Location = New System.Drawing.Point(694, 14)
        Me.Call總點數ApplyButton.Name = "Call總點數ApplyButton"
        Me.Call總點數ApplyButton.Size = New System.Drawing.Size(50, 23)
        Me.Call總點數ApplyButton.TabIndex = 195
        Me.Call總點數ApplyButton.Text = "APPLY"
        Me.Call總點數ApplyButton.UseVisualStyleBackColor = True
        'Call總點數LoadButton
        Me.Call總點數LoadButton.Location = New System.Drawing.Point(624, 14)
        Me.Call總點數LoadButton.Name = "Call總點數LoadButton"
        Me.Call總點數LoadButton.Size = New System.Drawing.Size(50, 23)
        Me.Call總點數LoadButton.TabIndex = 194
        Me.Call總點數LoadButton.Text = "LOAD"
        Me.Call總點數LoadButton.UseVisualStyleBackColor = True
        'Call總點數SaveButton
        Me.Call總點數SaveButton.Location = New System.Drawing.Point(537, 14)
        Me.Call總點數SaveButton.Name = "Call總點數SaveButton"
        Me.Call總點數SaveButton.Size = New System.Drawing.Size(69, 23)
        Me.Call總點數SaveButton.TabIndex = 193
        Me.Call總點數SaveButton.Text = "SAVE AS"
        Me.Call總點數SaveButton.UseVisualStyleBackColor = True
        'TabPage14
        Me.TabPage14.AutoScroll = True
        Me.TabPage14.Controls.Add(Me.Panel11)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(1447, 255)
        Me.TabPage14.TabIndex = 9
        Me.TabPage14.Text = "Put總點數管控"
        Me.TabPage14.UseVisualStyleBackColor = True
        'Panel11
        Me.Panel11.AutoScroll = True
        Me.Panel11.AutoScrollMinSize = New System.Drawing.Size(1600, 380)
        Me.Panel11.Controls.Add(Me.Label502)
        Me.Panel11.Controls.Add(Me.Label501)
        Me.Panel11.Controls.Add(Me.Label499)
        Me.Panel11.Controls.Add(Me.Label500)
        Me.Panel11.Controls.Add(Me.Label497)
        Me.Panel11.Controls.Add(Me.Label498)
        Me.Panel11.Controls.Add(Me.Label496)
        Me.Panel11.Controls.Add(Me.Label494)
        Me.Panel11.Controls.Add(Me.Label495)
        Me.Panel11.Controls.Add(Me.Put總點數智能dNumericUpDown)
        Me.Panel11.Controls.Add(Me.Label493)
        Me.Panel11.Controls.Add(Me.GroupBox26)
        Me.Panel11.Controls.Add(Me.Put總點數保證金不足CheckBox)
        Me.Panel11.Controls.Add(Me.GroupBox7)
        Me.Panel11.Controls.Add(Me.Put總點數管控總開關CheckBox)
        Me.Panel11.Controls.Add(Me.GroupBox11)
        Me.Panel11.Controls.Add(Me.Label288)
        Me.Panel11.Controls.Add(Me.Put總點數小於2優先平價內CheckBox)
        Me.Panel11.Controls.Add(Me.Label259)
        Me.Panel11.Controls.Add(Me.Put總點數小於2複合單CheckBox)
        Me.Panel11.Controls.Add(Me.Put總點數小於2秒數NumericUpDown)
        Me.Panel11.Controls.Add(Me.Put總點數小於2口數2NumericUpDown)
        Me.Panel11.Controls.Add(Me.Label286)
        Me.Panel11.Controls.Add(Me.Put總點數小於2價位2ComboBox)
        Me.Panel11.Controls.Add(Me.Put總點數小於2檔位2ComboBox)
        Me.Panel11.Controls.Add(Me.Label289)
        Me.Panel11.Controls.Add(Me.Put總點數小於2操作2ComboBox)
        Me.Panel11.Controls.Add(Me.Put總點數小於2口數NumericUpDown)
        Me.Panel11.Controls.Add(Me.Put總點數小於2價位ComboBox)
        Me.Panel11.Controls.Add(Me.Put總點數小於2檔位ComboBox)
        Me.Panel11.Controls.Add(Me.Put總點數小於2操作ComboBox)
        Me.Panel11.Controls.Add(Me.Label290)
        Me.Panel11.Controls.Add(Me.Put總點數小於2點數NumericUpDown)
        Me.Panel11.Controls.Add(Me.Label291)
        Me.Panel11.Controls.Add(Me.Put總點數小於1優先平價內CheckBox)
        Me.Panel11.Controls.Add(Me.Put總點數小於1複合單CheckBox)
        Me.Panel11.Controls.Add(Me.Put總點數小於1秒數NumericUpDown)
        Me.Panel11.Controls.Add(Me.Put總點數小於1口數2NumericUpDown)
        Me.Panel11.Controls.Add(Me.Put總點數小於1價位2ComboBox)
        Me.Panel11.Controls.Add(Me.Put總點數小於1檔位2ComboBox)
        Me.Panel11.Controls.Add(Me.Label292)
        Me.Panel11.Controls.Add(Me.Put總點數小於1操作2ComboBox)
        Me.Panel11.Controls.Add(Me.Put總點數小於1口數NumericUpDown)
        Me.Panel11.Controls.Add(Me.Put總點數小於1價位ComboBox)
        Me.Panel11.Controls.Add(Me.Put總點數小於1檔位ComboBox)
        Me.Panel11.Controls.Add(Me.Put總點數小於1操作ComboBox)
        Me.Panel11.Controls.Add(Me.Label293)
        Me.Panel11.Controls.Add(Me.Put總點數小於1點數NumericUpDown)
        Me.Panel11.Controls.Add(Me.Label294)
        Me.Panel11.Controls.Add(Me.Put總點數大於1優先平價內CheckBox)
        Me.Panel11.Controls.Add(Me.Put總點數大於1複合單CheckBox)
        Me.Panel11.Controls.Add(Me.Put總點數大於1秒數NumericUpDown)
        Me.Panel11.Controls.Add(Me.Put總點數大於1口數2NumericUpDown)
        Me.Panel11.Controls.Add(Me.Put總點數大於1價位2ComboBox)
        Me.Panel11.Controls.Add(Me.Put總點數大於1檔位2ComboBox)
        Me.Panel11.Controls.Add(Me.Label295)
        Me.Panel11.Controls.Add(Me.Put總點數大於1操作2ComboBox)
        Me.Panel11.Controls.Add(Me.Put總點數大於1口數NumericUpDown)
        Me.Panel11.Controls.Add(Me.Put總點數大於1價位ComboBox)
        Me.Panel11.Controls.Add(Me.Put總點數大於1檔位ComboBox)
        Me.Panel11.Controls.Add(Me.Put總點數大於1操作ComboBox)
        Me.Panel11.Controls.Add(Me.Label296)
        Me.Panel11.Controls.Add(Me.Put總點數大於1點數NumericUpDown)
        Me.Panel11.Controls.Add(Me.Label297)
        Me.Panel11.Controls.Add(Me.Put總點數大於2優先平價內CheckBox)
        Me.Panel11.Controls.Add(Me.Put總點數大於2複合單CheckBox)
        Me.Panel11.Controls.Add(Me.Put總點數大於2秒數NumericUpDown)
        Me.Panel11.Controls.Add(Me.Put總點數大於2口數2NumericUpDown)
        Me.Panel11.Controls.Add(Me.Put總點數大於2價位2ComboBox)
        Me.Panel11.Controls.Add(Me.Put總點數大於2檔位2ComboBox)
        Me.Panel11.Controls.Add(Me.Label298)
        Me.Panel11.Controls.Add(Me.Put總點數大於2操作2ComboBox)
        Me.Panel11.Controls.Add(Me.Put總點數大於2口數NumericUpDown)
        Me.Panel11.Controls.Add(Me.Put總點數大於2價位ComboBox)
        Me.Panel11.Controls.Add(Me.Put總點數大於2檔位ComboBox)
        Me.Panel11.Controls.Add(Me.Put總點數大於2操作ComboBox)
        Me.Panel11.Controls.Add(Me.Label299)
        Me.Panel11.Controls.Add(Me.Put總點數大於2點數NumericUpDown)
        Me.Panel11.Controls.Add(Me.Label300)
        Me.Panel11.Controls.Add(Me.Label301)
        Me.Panel11.Controls.Add(Me.Label302)
        Me.Panel11.Controls.Add(Me.Label303)
        Me.Panel11.Controls.Add(Me.Label304)
        Me.Panel11.Controls.Add(Me.Label305)
        Me.Panel11.Controls.Add(Me.Label306)
        Me.Panel11.Controls.Add(Me.Label307)
        Me.Panel11.Controls.Add(Me.Label308)
        Me.Panel11.Controls.Add(Me.Label309)
        Me.Panel11.Controls.Add(Me.TextBox56)
        Me.Panel11.Controls.Add(Me.Label312)
        Me.Panel11.Controls.Add(Me.Put總點數日盤刪單秒數NumericUpDown)
        Me.Panel11.Controls.Add(Me.Put總點數日盤刪單CheckBox)
        Me.Panel11.Controls.Add(Me.Put總點數ApplyButton)
        Me.Panel11.Controls.Add(Me.Put總點數LoadButton)
        Me.Panel11.Controls.Add(Me.Put總點數SaveButton)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(3, 3)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1441, 249)
        Me.Panel11.TabIndex = 4
        'Label502
        Me.Label502.AutoSize = True
        Me.Label502.Location = New System.Drawing.Point(740, 95)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(22, 12)
        Me.Label502.TabIndex = 502
        Me.Label502.Text = "and"
        'Label501
        Me.Label501.AutoSize = True
        Me.Label501.Location = New System.Drawing.Point(419, 312)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(65, 12)
        Me.Label501.TabIndex = 501
        Me.Label501.Text = "執行模式："
        'Label499
        Me.Label499.AutoSize = True
        Me.Label499.ForeColor = System.Drawing.Color.Blue
        Me.Label499.Location = New System.Drawing.Point(28, 265)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(62, 12)
        Me.Label499.TabIndex = 500
        Me.Label499.Text = "2.進階選項"
        'Label500
        Me.Label500.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label500.Location = New System.Drawing.Point(1, 255)
        Me.Label500.Name = "Label500"
        Me.Label500.Size = New System.Drawing.Size(1200, 2)
        Me.Label500.TabIndex = 499
        'Label497
        Me.Label497.AutoSize = True
        Me.Label497.Location = New System.Drawing.Point(1400, 95)
        Me.Label497.Name = "Label497"
        Me.Label497.Size = New System.Drawing.Size(53, 12)
        Me.Label497.TabIndex = 498
        Me.Label497.Text = "下複合單"
        'Label498
        Me.Label498.AutoSize = True
        Me.Label498.Location = New System.Drawing.Point(1299, 95)
        Me.Label498.Name = "Label498"
        Me.Label498.Size = New System.Drawing.Size(77, 12)
        Me.Label498.TabIndex = 497
        Me.Label498.Text = "優先平倉價內"
        'Label496
        Me.Label496.AutoSize = True
        Me.Label496.ForeColor = System.Drawing.Color.Blue
        Me.Label496.Location = New System.Drawing.Point(28, 70)
        Me.Label496.Name = "Label496"
        Me.Label496.Size = New System.Drawing.Size(521, 12)
        Me.Label496.TabIndex = 496
        Me.Label496.Text = "1. 當選擇權點數超過或低於特定值時，自動執行以下動作：自動持續下單，直到回歸原區間為止。"
        'Label494
        Me.Label494.AutoSize = True
        Me.Label494.Location = New System.Drawing.Point(48, 95)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(29, 12)
        Me.Label494.TabIndex = 493
        Me.Label494.Text = "條件"
        'Label495
        Me.Label495.AutoSize = True
        Me.Label495.Location = New System.Drawing.Point(135, 95)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(53, 12)
        Me.Label495.TabIndex = 492
        Me.Label495.Text = "點數門檻"
        'Put總點數智能dNumericUpDown
        Me.Put總點數智能dNumericUpDown.Location = New System.Drawing.Point(931, 8)
        Me.Put總點數智能dNumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Put總點數智能dNumericUpDown.Name = "Put總點數智能dNumericUpDown"
        Me.Put總點數智能dNumericUpDown.Size = New System.Drawing.Size(52, 22)
        Me.Put總點數智能dNumericUpDown.TabIndex = 382
        Me.Put總點數智能dNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Put總點數智能dNumericUpDown.ThousandsSeparator = True
        Me.Put總點數智能dNumericUpDown.Value = New Decimal(New Integer() {99, 0, 0, 0})
        'Label493
        Me.Label493.BackColor = System.Drawing.Color.Orange
        Me.Label493.Location = New System.Drawing.Point(1, 60)
        Me.Label493.Name = "Label493"
        Me.Label493.Size = New System.Drawing.Size(1200, 4)
        Me.Label493.TabIndex = 490
        'GroupBox26
        Me.GroupBox26.Controls.Add(Me.Label185)
        Me.GroupBox26.Controls.Add(Me.Label186)
        Me.GroupBox26.Controls.Add(Me.Put總點數保證金不足趴NumericUpDown)
        Me.GroupBox26.Controls.Add(Me.Label187)
        Me.GroupBox26.Controls.Add(Me.Put總點數保證金不足趴RadioButton)
        Me.GroupBox26.Controls.Add(Me.Put總點數保證金不足錢RadioButton)
        Me.GroupBox26.Controls.Add(Me.Put總點數保證金不足錢NumericUpDown)
        Me.GroupBox26.Location = New System.Drawing.Point(168, 275)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(180, 80)
        Me.GroupBox26.TabIndex = 402
        Me.GroupBox26.TabStop = False
        'Label185
        Me.Label185.AutoSize = True
        Me.Label185.Location = New System.Drawing.Point(30, 51)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(53, 12)
        Me.Label185.TabIndex = 396
        Me.Label185.Text = "權益總值"
        'Label186
        Me.Label186.AutoSize = True
        Me.Label186.Location = New System.Drawing.Point(162, 51)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(14, 12)
        Me.Label186.TabIndex = 397
        Me.Label186.Text = "%"
        'Put總點數保證金不足趴NumericUpDown
        Me.Put總點數保證金不足趴NumericUpDown.Location = New System.Drawing.Point(92, 45)
        Me.Put總點數保證金不足趴NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Put總點數保證金不足趴NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Put總點數保證金不足趴NumericUpDown.Name = "Put總點數保證金不足趴NumericUpDown"
        Me.Put總點數保證金不足趴NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.Put總點數保證金不足趴NumericUpDown.TabIndex = 396
        Me.Put總點數保證金不足趴NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Put總點數保證金不足趴NumericUpDown.Value = New Decimal(New Integer() {30, 0, 0, 0})
        'Label187
        Me.Label187.AutoSize = True
        Me.Label187.Location = New System.Drawing.Point(161, 23)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(17, 12)
        Me.Label187.TabIndex = 203
        Me.Label187.Text = "元"
        'Put總點數保證金不足趴RadioButton
        Me.Put總點數保證金不足趴RadioButton.AutoSize = True
        Me.Put總點數保證金不足趴RadioButton.Checked = True
        Me.Put總點數保證金不足趴RadioButton.Location = New System.Drawing.Point(7, 50)
        Me.Put總點數保證金不足趴RadioButton.Name = "Put總點數保證金不足趴RadioButton"
        Me.Put總點數保證金不足趴RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.Put總點數保證金不足趴RadioButton.TabIndex = 202
        Me.Put總點數保證金不足趴RadioButton.TabStop = True
        Me.Put總點數保證金不足趴RadioButton.UseVisualStyleBackColor = True
        'Put總點數保證金不足錢RadioButton
        Me.Put總點數保證金不足錢RadioButton.AutoSize = True
        Me.Put總點數保證金不足錢RadioButton.Location = New System.Drawing.Point(7, 21)
        Me.Put總點數保證金不足錢RadioButton.Name = "Put總點數保證金不足錢RadioButton"
        Me.Put總點數保證金不足錢RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.Put總點數保證金不足錢RadioButton.TabIndex = 201
        Me.Put總點數保證金不足錢RadioButton.UseVisualStyleBackColor = True
        'Put總點數保證金不足錢NumericUpDown
        Me.Put總點數保證金不足錢NumericUpDown.Location = New System.Drawing.Point(25, 17)
        Me.Put總點數保證金不足錢NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Put總點數保證金不足錢NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.Put總點數保證金不足錢NumericUpDown.Name = "Put總點數保證金不足錢NumericUpDown"
        Me.Put總點數保證金不足錢NumericUpDown.Size = New System.Drawing.Size(131, 22)
        Me.Put總點數保證金不足錢NumericUpDown.TabIndex = 200
        Me.Put總點數保證金不足錢NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Put總點數保證金不足錢NumericUpDown.ThousandsSeparator = True
        Me.Put總點數保證金不足錢NumericUpDown.Value = New Decimal(New Integer() {300000, 0, 0, 0})
        'Put總點數保證金不足CheckBox
        Me.Put總點數保證金不足CheckBox.AutoSize = True
        Me.Put總點數保證金不足CheckBox.Checked = True
        Me.Put總點數保證金不足CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Put總點數保證金不足CheckBox.Location = New System.Drawing.Point(34, 293)
        Me.Put總點數保證金不足CheckBox.Name = "Put總點數保證金不足CheckBox"
        Me.Put總點數保證金不足CheckBox.Size = New System.Drawing.Size(132, 16)
        Me.Put總點數保證金不足CheckBox.TabIndex = 377
        Me.Put總點數保證金不足CheckBox.Text = "當保證金餘額不足："
        Me.Put總點數保證金不足CheckBox.UseVisualStyleBackColor = True
        'GroupBox7
        Me.GroupBox7.Controls.Add(Me.Put總點數點數小移檔RadioButton)
        Me.GroupBox7.Controls.Add(Me.Put總點數智能cNumericUpDown)
        Me.GroupBox7.Controls.Add(Me.Put總點數智能移檔RadioButton)
        Me.GroupBox7.Controls.Add(Me.Put總點數智能bNumericUpDown)
        Me.GroupBox7.Controls.Add(Me.Label240)
        Me.GroupBox7.Controls.Add(Me.Put總點數智能aNumericUpDown)
        Me.GroupBox7.Controls.Add(Me.Label244)
        Me.GroupBox7.Controls.Add(Me.Label260)
        Me.GroupBox7.Controls.Add(Me.Put總點數新賣點數小NumericUpDown)
        Me.GroupBox7.Controls.Add(Me.Label285)
        Me.GroupBox7.Controls.Add(Me.Put總點數智能eNumericUpDown)
        Me.GroupBox7.Controls.Add(Me.Label287)
        Me.GroupBox7.Location = New System.Drawing.Point(710, 273)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(790, 82)
        Me.GroupBox7.TabIndex = 376
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "其他(二擇一)"
        'Put總點數點數小移檔RadioButton
        Me.Put總點數點數小移檔RadioButton.AutoSize = True
        Me.Put總點數點數小移檔RadioButton.Checked = True
        Me.Put總點數點數小移檔RadioButton.Location = New System.Drawing.Point(32, 53)
        Me.Put總點數點數小移檔RadioButton.Name = "Put總點數點數小移檔RadioButton"
        Me.Put總點數點數小移檔RadioButton.Size = New System.Drawing.Size(178, 16)
        Me.Put總點數點數小移檔RadioButton.TabIndex = 377
        Me.Put總點數點數小移檔RadioButton.TabStop = True
        Me.Put總點數點數小移檔RadioButton.Text = "賣單新倉時，點數(bid)小於："
        Me.Put總點數點數小移檔RadioButton.UseVisualStyleBackColor = True
        'Put總點數智能cNumericUpDown
        Me.Put總點數智能cNumericUpDown.Location = New System.Drawing.Point(378, 19)
        Me.Put總點數智能cNumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Put總點數智能cNumericUpDown.Name = "Put總點數智能cNumericUpDown"
        Me.Put總點數智能cNumericUpDown.Size = New System.Drawing.Size(52, 22)
        Me.Put總點數智能cNumericUpDown.TabIndex = 381
        Me.Put總點數智能cNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Put總點數智能cNumericUpDown.ThousandsSeparator = True
        Me.Put總點數智能cNumericUpDown.Value = New Decimal(New Integer() {80, 0, 0, 0})
        'Put總點數智能移檔RadioButton
        Me.Put總點數智能移檔RadioButton.AutoSize = True
        Me.Put總點數智能移檔RadioButton.Location = New System.Drawing.Point(33, 22)
        Me.Put總點數智能移檔RadioButton.Name = "Put總點數智能移檔RadioButton"
        Me.Put總點數智能移檔RadioButton.Size = New System.Drawing.Size(131, 16)
        Me.Put總點數智能移檔RadioButton.TabIndex = 375
        Me.Put總點數智能移檔RadioButton.Text = "啟用智能移檔，範圍"
        Me.Put總點數智能移檔RadioButton.UseVisualStyleBackColor = True
        'Put總點數智能bNumericUpDown
        Me.Put總點數智能bNumericUpDown.Location = New System.Drawing.Point(243, 19)
        Me.Put總點數智能bNumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Put總點數智能bNumericUpDown.Name = "Put總點數智能bNumericUpDown"
        Me.Put總點數智能bNumericUpDown.Size = New System.Drawing.Size(52, 22)
        Me.Put總點數智能bNumericUpDown.TabIndex = 380
        Me.Put總點數智能bNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Put總點數智能bNumericUpDown.ThousandsSeparator = True
        Me.Put總點數智能bNumericUpDown.Value = New Decimal(New Integer() {10, 0, 0, 0})
        'Label240
        Me.Label240.AutoSize = True
        Me.Label240.Location = New System.Drawing.Point(221, 27)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(17, 12)
        Me.Label240.TabIndex = 351
        Me.Label240.Text = "至"
        'Put總點數智能aNumericUpDown
        Me.Put總點數智能aNumericUpDown.Location = New System.Drawing.Point(164, 19)
        Me.Put總點數智能aNumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Put總點數智能aNumericUpDown.Name = "Put總點數智能aNumericUpDown"
        Me.Put總點數智能aNumericUpDown.Size = New System.Drawing.Size(52, 22)
        Me.Put總點數智能aNumericUpDown.TabIndex = 379
        Me.Put總點數智能aNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Put總點數智能aNumericUpDown.ThousandsSeparator = True
        Me.Put總點數智能aNumericUpDown.Value = New Decimal(New Integer() {5, 0, 0, 0})
        'Label244
        Me.Label244.AutoSize = True
        Me.Label244.Location = New System.Drawing.Point(301, 27)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(77, 12)
        Me.Label244.TabIndex = 353
        Me.Label244.Text = "點，最大口數"
        'Label260
        Me.Label260.AutoSize = True
        Me.Label260.Location = New System.Drawing.Point(334, 57)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(185, 12)
        Me.Label260.TabIndex = 348
        Me.Label260.Text = "點時，往價內移動至點數足夠為止"
        'Put總點數新賣點數小NumericUpDown
        Me.Put總點數新賣點數小NumericUpDown.DecimalPlaces = 2
        Me.Put總點數新賣點數小NumericUpDown.Location = New System.Drawing.Point(213, 50)
        Me.Put總點數新賣點數小NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Put總點數新賣點數小NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.Put總點數新賣點數小NumericUpDown.Name = "Put總點數新賣點數小NumericUpDown"
        Me.Put總點數新賣點數小NumericUpDown.Size = New System.Drawing.Size(111, 22)
        Me.Put總點數新賣點數小NumericUpDown.TabIndex = 347
        Me.Put總點數新賣點數小NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Put總點數新賣點數小NumericUpDown.ThousandsSeparator = True
        Me.Put總點數新賣點數小NumericUpDown.Value = New Decimal(New Integer() {20, 0, 0, 0})
        'Label285
        Me.Label285.AutoSize = True
        Me.Label285.Location = New System.Drawing.Point(816, 27)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(125, 12)
        Me.Label285.TabIndex = 360
        Me.Label285.Text = "點時，往價內移動一檔"
        Me.Label285.Visible = False
        'Put總點數智能eNumericUpDown
        Me.Put總點數智能eNumericUpDown.DecimalPlaces = 2
        Me.Put總點數智能eNumericUpDown.Location = New System.Drawing.Point(699, 20)
        Me.Put總點數智能eNumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Put總點數智能eNumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.Put總點數智能eNumericUpDown.Name = "Put總點數智能eNumericUpDown"
        Me.Put總點數智能eNumericUpDown.Size = New System.Drawing.Size(111, 22)
        Me.Put總點數智能eNumericUpDown.TabIndex = 359
        Me.Put總點數智能eNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Put總點數智能eNumericUpDown.ThousandsSeparator = True
        Me.Put總點數智能eNumericUpDown.Visible = False
        'Label287
        Me.Label287.AutoSize = True
        Me.Label287.Location = New System.Drawing.Point(438, 27)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(169, 12)
        Me.Label287.TabIndex = 358
        Me.Label287.Text = "(範圍無效時，往價內移動一檔)"
        'Put總點數管控總開關CheckBox
        Me.Put總點數管控總開關CheckBox.AutoSize = True
        Me.Put總點數管控總開關CheckBox.Location = New System.Drawing.Point(22, 21)
        Me.Put總點數管控總開關CheckBox.Name = "Put總點數管控總開關CheckBox"
        Me.Put總點數管控總開關CheckBox.Size = New System.Drawing.Size(146, 16)
        Me.Put總點數管控總開關CheckBox.TabIndex = 374
        Me.Put總點數管控總開關CheckBox.Text = "總開關 (Put總點數管控)"
        Me.Put總點數管控總開關CheckBox.UseVisualStyleBackColor = True
        'GroupBox11
        Me.GroupBox11.Controls.Add(Me.Put總點數全階段RadioButton)
        Me.GroupBox11.Controls.Add(Me.Put總點數二階段RadioButton)
        Me.GroupBox11.Location = New System.Drawing.Point(490, 282)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(207, 60)
        Me.GroupBox11.TabIndex = 373
        Me.GroupBox11.TabStop = False
        'Put總點數全階段RadioButton
        Me.Put總點數全階段RadioButton.AutoSize = True
        Me.Put總點數全階段RadioButton.Location = New System.Drawing.Point(114, 27)
        Me.Put總點數全階段RadioButton.Name = "Put總點數全階段RadioButton"
        Me.Put總點數全階段RadioButton.Size = New System.Drawing.Size(83, 16)
        Me.Put總點數全階段RadioButton.TabIndex = 1
        Me.Put總點數全階段RadioButton.Text = "全階段執行"
        Me.Put總點數全階段RadioButton.UseVisualStyleBackColor = True
        'Put總點數二階段RadioButton
        Me.Put總點數二階段RadioButton.AutoSize = True
        Me.Put總點數二階段RadioButton.Checked = True
        Me.Put總點數二階段RadioButton.Location = New System.Drawing.Point(13, 27)
        Me.Put總點數二階段RadioButton.Name = "Put總點數二階段RadioButton"
        Me.Put總點數二階段RadioButton.Size = New System.Drawing.Size(83, 16)
        Me.Put總點數二階段RadioButton.TabIndex = 0
        Me.Put總點數二階段RadioButton.TabStop = True
        Me.Put總點數二階段RadioButton.Text = "二階段執行"
        Me.Put總點數二階段RadioButton.UseVisualStyleBackColor = True
        'Label288
        Me.Label288.AutoSize = True
        Me.Label288.Location = New System.Drawing.Point(354, 297)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(53, 12)
        Me.Label288.TabIndex = 363
        Me.Label288.Text = "，不下單"
        'Put總點數小於2優先平價內CheckBox
        Me.Put總點數小於2優先平價內CheckBox.AutoSize = True
        Me.Put總點數小於2優先平價內CheckBox.Checked = True
        Me.Put總點數小於2優先平價內CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Put總點數小於2優先平價內CheckBox.Location = New System.Drawing.Point(1292, 223)
        Me.Put總點數小於2優先平價內CheckBox.Name = "Put總點數小於2優先平價內CheckBox"
        Me.Put總點數小於2優先平價內CheckBox.Size = New System.Drawing.Size(96, 16)
        Me.Put總點數小於2優先平價內CheckBox.TabIndex = 344
        Me.Put總點數小於2優先平價內CheckBox.Text = "優先平倉價內"
        Me.Put總點數小於2優先平價內CheckBox.UseVisualStyleBackColor = True
        'Label259
        Me.Label259.AutoSize = True
        Me.Label259.Location = New System.Drawing.Point(767, 16)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(161, 12)
        Me.Label259.TabIndex = 355
        Me.Label259.Text = "防呆機制：避免對成交量低於"
        'Put總點數小於2複合單CheckBox
        Me.Put總點數小於2複合單CheckBox.AutoSize = True
        Me.Put總點數小於2複合單CheckBox.Location = New System.Drawing.Point(1394, 223)
        Me.Put總點數小於2複合單CheckBox.Name = "Put總點數小於2複合單CheckBox"
        Me.Put總點數小於2複合單CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.Put總點數小於2複合單CheckBox.TabIndex = 343
        Me.Put總點數小於2複合單CheckBox.Text = "下複合單"
        Me.Put總點數小於2複合單CheckBox.UseVisualStyleBackColor = True
        'Put總點數小於2秒數NumericUpDown
        Me.Put總點數小於2秒數NumericUpDown.Location = New System.Drawing.Point(1213, 221)
        Me.Put總點數小於2秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Put總點數小於2秒數NumericUpDown.Name = "Put總點數小於2秒數NumericUpDown"
        Me.Put總點數小於2秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.Put總點數小於2秒數NumericUpDown.TabIndex = 342
        Me.Put總點數小於2秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Put總點數小於2秒數NumericUpDown.ThousandsSeparator = True
        Me.Put總點數小於2秒數NumericUpDown.Value = New Decimal(New Integer() {8, 0, 0, 0})
        'Put總點數小於2口數2NumericUpDown
        Me.Put總點數小於2口數2NumericUpDown.Location = New System.Drawing.Point(1135, 222)
        Me.Put總點數小於2口數2NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Put總點數小於2口數2NumericUpDown.Name = "Put總點數小於2口數2NumericUpDown"
        Me.Put總點數小於2口數2NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.Put總點數小於2口數2NumericUpDown.TabIndex = 341
        Me.Put總點數小於2口數2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Put總點數小於2口數2NumericUpDown.ThousandsSeparator = True
        'Label286
        Me.Label286.AutoSize = True
        Me.Label286.Location = New System.Drawing.Point(1001, 15)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(101, 12)
        Me.Label286.TabIndex = 357
        Me.Label286.Text = "口的檔位進行下單"
        'Put總點數小於2價位2ComboBox
        Me.Put總點數小於2價位2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Put總點數小於2價位2ComboBox.FormattingEnabled = True
        Me.Put總點數小於2價位2ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.Put總點數小於2價位2ComboBox.Location = New System.Drawing.Point(1033, 221)
        Me.Put總點數小於2價位2ComboBox.Name = "Put總點數小於2價位2ComboBox"
        Me.Put總點數小於2價位2ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.Put總點數小於2價位2ComboBox.TabIndex = 340
        'Put總點數小於2檔位2ComboBox
        Me.Put總點數小於2檔位2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Put總點數小於2檔位2ComboBox.FormattingEnabled = True
        Me.Put總點數小於2檔位2ComboBox.Items.AddRange(New Object() {"往價內8檔", "往價內7檔", "往價內6檔", "往價內5檔", "往價內4檔", "往價內3檔", "往價內2檔", "往價內1檔", "與主側同檔位", "往價外1檔", "往價外2檔", "往價外3檔", "往價外4檔", "往價外5檔", "往價外6檔", "往價外7檔", "往價外8檔"})
        Me.Put總點數小於2檔位2ComboBox.Location = New System.Drawing.Point(892, 221)
        Me.Put總點數小於2檔位2ComboBox.Name = "Put總點數小於2檔位2ComboBox"
        Me.Put總點數小於2檔位2ComboBox.Size = New System.Drawing.Size(135, 20)
        Me.Put總點數小於2檔位2ComboBox.TabIndex = 339
        'Label289
        Me.Label289.AutoSize = True
        Me.Label289.Location = New System.Drawing.Point(739, 229)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(29, 12)
        Me.Label289.TabIndex = 338
        Me.Label289.Text = "以及"
        'Put總點數小於2操作2ComboBox
        Me.Put總點數小於2操作2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Put總點數小於2操作2ComboBox.FormattingEnabled = True
        Me.Put總點數小於2操作2ComboBox.Items.AddRange(New Object() {"BUY PUT", "SELL CALL"})
        Me.Put總點數小於2操作2ComboBox.Location = New System.Drawing.Point(782, 223)
        Me.Put總點數小於2操作2ComboBox.Name = "Put總點數小於2操作2ComboBox"
        Me.Put總點數小於2操作2ComboBox.Size = New System.Drawing.Size(104, 20)
        Me.Put總點數小於2操作2ComboBox.TabIndex = 337
        'Put總點數小於2口數NumericUpDown
        Me.Put總點數小於2口數NumericUpDown.Location = New System.Drawing.Point(662, 223)
        Me.Put總點數小於2口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Put總點數小於2口數NumericUpDown.Name = "Put總點數小於2口數NumericUpDown"
        Me.Put總點數小於2口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.Put總點數小於2口數NumericUpDown.TabIndex = 336
        Me.Put總點數小於2口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Put總點數小於2口數NumericUpDown.ThousandsSeparator = True
        Me.Put總點數小於2口數NumericUpDown.Value = New Decimal(New Integer() {2, 0, 0, 0})
        'Put總點數小於2價位ComboBox
        Me.Put總點數小於2價位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Put總點數小於2價位ComboBox.FormattingEnabled = True
        Me.Put總點數小於2價位ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.Put總點數小於2價位ComboBox.Location = New System.Drawing.Point(556, 221)
        Me.Put總點數小於2價位ComboBox.Name = "Put總點數小於2價位ComboBox"
        Me.Put總點數小於2價位ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.Put總點數小於2價位ComboBox.TabIndex = 335
        'Put總點數小於2檔位ComboBox
        Me.Put總點數小於2檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Put總點數小於2檔位ComboBox.FormattingEnabled = True
        Me.Put總點數小於2檔位ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.Put總點數小於2檔位ComboBox.Location = New System.Drawing.Point(410, 221)
        Me.Put總點數小於2檔位ComboBox.Name = "Put總點數小於2檔位ComboBox"
        Me.Put總點數小於2檔位ComboBox.Size = New System.Drawing.Size(132, 20)
        Me.Put總點數小於2檔位ComboBox.TabIndex = 334
        'Put總點數小於2操作ComboBox
        Me.Put總點數小於2操作ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Put總點數小於2操作ComboBox.FormattingEnabled = True
        Me.Put總點數小於2操作ComboBox.Items.AddRange(New Object() {"SELL PUT", "BUY CALL"})
        Me.Put總點數小於2操作ComboBox.Location = New System.Drawing.Point(293, 222)
        Me.Put總點數小於2操作ComboBox.Name = "Put總點數小於2操作ComboBox"
        Me.Put總點數小於2操作ComboBox.Size = New System.Drawing.Size(104, 20)
        Me.Put總點數小於2操作ComboBox.TabIndex = 333
        'Label290
        Me.Label290.AutoSize = True
        Me.Label290.Location = New System.Drawing.Point(234, 229)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(53, 12)
        Me.Label290.TabIndex = 332
        Me.Label290.Text = "點時執行"
        'Put總點數小於2點數NumericUpDown
        Me.Put總點數小於2點數NumericUpDown.DecimalPlaces = 2
        Me.Put總點數小於2點數NumericUpDown.Location = New System.Drawing.Point(113, 223)
        Me.Put總點數小於2點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Put總點數小於2點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.Put總點數小於2點數NumericUpDown.Name = "Put總點數小於2點數NumericUpDown"
        Me.Put總點數小於2點數NumericUpDown.Size = New System.Drawing.Size(111, 22)
        Me.Put總點數小於2點數NumericUpDown.TabIndex = 331
        Me.Put總點數小於2點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Put總點數小於2點數NumericUpDown.ThousandsSeparator = True
        Me.Put總點數小於2點數NumericUpDown.Value = New Decimal(New Integer() {227, 0, 0, 0})
        'Label291
        Me.Label291.AutoSize = True
        Me.Label291.Location = New System.Drawing.Point(20, 229)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(89, 12)
        Me.Label291.TabIndex = 330
        Me.Label291.Text = "當賣權點數小於"
        'Put總點數小於1優先平價內CheckBox
        Me.Put總點數小於1優先平價內CheckBox.AutoSize = True
        Me.Put總點數小於1優先平價內CheckBox.Checked = True
    End Sub
End Class
