Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Me.Put總點數小於1優先平價內CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Put總點數小於1優先平價內CheckBox.Location = New System.Drawing.Point(1292, 190)
        Me.Put總點數小於1優先平價內CheckBox.Name = "Put總點數小於1優先平價內CheckBox"
        Me.Put總點數小於1優先平價內CheckBox.Size = New System.Drawing.Size(96, 16)
        Me.Put總點數小於1優先平價內CheckBox.TabIndex = 329
        Me.Put總點數小於1優先平價內CheckBox.Text = "優先平倉價內"
        Me.Put總點數小於1優先平價內CheckBox.UseVisualStyleBackColor = True
        '
        'Put總點數小於1複合單CheckBox
        '
        Me.Put總點數小於1複合單CheckBox.AutoSize = True
        Me.Put總點數小於1複合單CheckBox.Location = New System.Drawing.Point(1394, 190)
        Me.Put總點數小於1複合單CheckBox.Name = "Put總點數小於1複合單CheckBox"
        Me.Put總點數小於1複合單CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.Put總點數小於1複合單CheckBox.TabIndex = 328
        Me.Put總點數小於1複合單CheckBox.Text = "下複合單"
        Me.Put總點數小於1複合單CheckBox.UseVisualStyleBackColor = True
        '
        'Put總點數小於1秒數NumericUpDown
        '
        Me.Put總點數小於1秒數NumericUpDown.Location = New System.Drawing.Point(1213, 188)
        Me.Put總點數小於1秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Put總點數小於1秒數NumericUpDown.Name = "Put總點數小於1秒數NumericUpDown"
        Me.Put總點數小於1秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.Put總點數小於1秒數NumericUpDown.TabIndex = 327
        Me.Put總點數小於1秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Put總點數小於1秒數NumericUpDown.ThousandsSeparator = True
        Me.Put總點數小於1秒數NumericUpDown.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Put總點數小於1口數2NumericUpDown
        '
        Me.Put總點數小於1口數2NumericUpDown.Location = New System.Drawing.Point(1135, 189)
        Me.Put總點數小於1口數2NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Put總點數小於1口數2NumericUpDown.Name = "Put總點數小於1口數2NumericUpDown"
        Me.Put總點數小於1口數2NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.Put總點數小於1口數2NumericUpDown.TabIndex = 326
        Me.Put總點數小於1口數2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Put總點數小於1口數2NumericUpDown.ThousandsSeparator = True
        '
        'Put總點數小於1價位2ComboBox
        '
        Me.Put總點數小於1價位2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Put總點數小於1價位2ComboBox.FormattingEnabled = True
        Me.Put總點數小於1價位2ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.Put總點數小於1價位2ComboBox.Location = New System.Drawing.Point(1033, 188)
        Me.Put總點數小於1價位2ComboBox.Name = "Put總點數小於1價位2ComboBox"
        Me.Put總點數小於1價位2ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.Put總點數小於1價位2ComboBox.TabIndex = 325
        '
        'Put總點數小於1檔位2ComboBox
        '
        Me.Put總點數小於1檔位2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Put總點數小於1檔位2ComboBox.FormattingEnabled = True
        Me.Put總點數小於1檔位2ComboBox.Items.AddRange(New Object() {"往價內8檔", "往價內7檔", "往價內6檔", "往價內5檔", "往價內4檔", "往價內3檔", "往價內2檔", "往價內1檔", "與主側同檔位", "往價外1檔", "往價外2檔", "往價外3檔", "往價外4檔", "往價外5檔", "往價外6檔", "往價外7檔", "往價外8檔"})
        Me.Put總點數小於1檔位2ComboBox.Location = New System.Drawing.Point(892, 188)
        Me.Put總點數小於1檔位2ComboBox.Name = "Put總點數小於1檔位2ComboBox"
        Me.Put總點數小於1檔位2ComboBox.Size = New System.Drawing.Size(135, 20)
        Me.Put總點數小於1檔位2ComboBox.TabIndex = 324
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Location = New System.Drawing.Point(739, 196)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(29, 12)
        Me.Label292.TabIndex = 323
        Me.Label292.Text = "以及"
        '
        'Put總點數小於1操作2ComboBox
        '
        Me.Put總點數小於1操作2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Put總點數小於1操作2ComboBox.FormattingEnabled = True
        Me.Put總點數小於1操作2ComboBox.Items.AddRange(New Object() {"BUY PUT", "SELL CALL"})
        Me.Put總點數小於1操作2ComboBox.Location = New System.Drawing.Point(782, 190)
        Me.Put總點數小於1操作2ComboBox.Name = "Put總點數小於1操作2ComboBox"
        Me.Put總點數小於1操作2ComboBox.Size = New System.Drawing.Size(104, 20)
        Me.Put總點數小於1操作2ComboBox.TabIndex = 322
        '
        'Put總點數小於1口數NumericUpDown
        '
        Me.Put總點數小於1口數NumericUpDown.Location = New System.Drawing.Point(662, 190)
        Me.Put總點數小於1口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Put總點數小於1口數NumericUpDown.Name = "Put總點數小於1口數NumericUpDown"
        Me.Put總點數小於1口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.Put總點數小於1口數NumericUpDown.TabIndex = 321
        Me.Put總點數小於1口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Put總點數小於1口數NumericUpDown.ThousandsSeparator = True
        Me.Put總點數小於1口數NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Put總點數小於1價位ComboBox
        '
        Me.Put總點數小於1價位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Put總點數小於1價位ComboBox.FormattingEnabled = True
        Me.Put總點數小於1價位ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.Put總點數小於1價位ComboBox.Location = New System.Drawing.Point(556, 188)
        Me.Put總點數小於1價位ComboBox.Name = "Put總點數小於1價位ComboBox"
        Me.Put總點數小於1價位ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.Put總點數小於1價位ComboBox.TabIndex = 320
        '
        'Put總點數小於1檔位ComboBox
        '
        Me.Put總點數小於1檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Put總點數小於1檔位ComboBox.FormattingEnabled = True
        Me.Put總點數小於1檔位ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.Put總點數小於1檔位ComboBox.Location = New System.Drawing.Point(410, 188)
        Me.Put總點數小於1檔位ComboBox.Name = "Put總點數小於1檔位ComboBox"
        Me.Put總點數小於1檔位ComboBox.Size = New System.Drawing.Size(132, 20)
        Me.Put總點數小於1檔位ComboBox.TabIndex = 319
        '
        'Put總點數小於1操作ComboBox
        '
        Me.Put總點數小於1操作ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Put總點數小於1操作ComboBox.FormattingEnabled = True
        Me.Put總點數小於1操作ComboBox.Items.AddRange(New Object() {"SELL PUT", "BUY CALL"})
        Me.Put總點數小於1操作ComboBox.Location = New System.Drawing.Point(293, 189)
        Me.Put總點數小於1操作ComboBox.Name = "Put總點數小於1操作ComboBox"
        Me.Put總點數小於1操作ComboBox.Size = New System.Drawing.Size(104, 20)
        Me.Put總點數小於1操作ComboBox.TabIndex = 318
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Location = New System.Drawing.Point(234, 196)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(53, 12)
        Me.Label293.TabIndex = 317
        Me.Label293.Text = "點時執行"
        '
        'Put總點數小於1點數NumericUpDown
        '
        Me.Put總點數小於1點數NumericUpDown.DecimalPlaces = 2
        Me.Put總點數小於1點數NumericUpDown.Location = New System.Drawing.Point(113, 190)
        Me.Put總點數小於1點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Put總點數小於1點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.Put總點數小於1點數NumericUpDown.Name = "Put總點數小於1點數NumericUpDown"
        Me.Put總點數小於1點數NumericUpDown.Size = New System.Drawing.Size(111, 22)
        Me.Put總點數小於1點數NumericUpDown.TabIndex = 316
        Me.Put總點數小於1點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Put總點數小於1點數NumericUpDown.ThousandsSeparator = True
        Me.Put總點數小於1點數NumericUpDown.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Location = New System.Drawing.Point(20, 196)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(89, 12)
        Me.Label294.TabIndex = 315
        Me.Label294.Text = "當賣權點數小於"
        '
        'Put總點數大於1優先平價內CheckBox
        '
        Me.Put總點數大於1優先平價內CheckBox.AutoSize = True
        Me.Put總點數大於1優先平價內CheckBox.Checked = True
        Me.Put總點數大於1優先平價內CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Put總點數大於1優先平價內CheckBox.Location = New System.Drawing.Point(1292, 156)
        Me.Put總點數大於1優先平價內CheckBox.Name = "Put總點數大於1優先平價內CheckBox"
        Me.Put總點數大於1優先平價內CheckBox.Size = New System.Drawing.Size(96, 16)
        Me.Put總點數大於1優先平價內CheckBox.TabIndex = 314
        Me.Put總點數大於1優先平價內CheckBox.Text = "優先平倉價內"
        Me.Put總點數大於1優先平價內CheckBox.UseVisualStyleBackColor = True
        '
        'Put總點數大於1複合單CheckBox
        '
        Me.Put總點數大於1複合單CheckBox.AutoSize = True
        Me.Put總點數大於1複合單CheckBox.Location = New System.Drawing.Point(1394, 156)
        Me.Put總點數大於1複合單CheckBox.Name = "Put總點數大於1複合單CheckBox"
        Me.Put總點數大於1複合單CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.Put總點數大於1複合單CheckBox.TabIndex = 313
        Me.Put總點數大於1複合單CheckBox.Text = "下複合單"
        Me.Put總點數大於1複合單CheckBox.UseVisualStyleBackColor = True
        '
        'Put總點數大於1秒數NumericUpDown
        '
        Me.Put總點數大於1秒數NumericUpDown.Location = New System.Drawing.Point(1213, 154)
        Me.Put總點數大於1秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Put總點數大於1秒數NumericUpDown.Name = "Put總點數大於1秒數NumericUpDown"
        Me.Put總點數大於1秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.Put總點數大於1秒數NumericUpDown.TabIndex = 312
        Me.Put總點數大於1秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Put總點數大於1秒數NumericUpDown.ThousandsSeparator = True
        Me.Put總點數大於1秒數NumericUpDown.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Put總點數大於1口數2NumericUpDown
        '
        Me.Put總點數大於1口數2NumericUpDown.Location = New System.Drawing.Point(1135, 155)
        Me.Put總點數大於1口數2NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Put總點數大於1口數2NumericUpDown.Name = "Put總點數大於1口數2NumericUpDown"
        Me.Put總點數大於1口數2NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.Put總點數大於1口數2NumericUpDown.TabIndex = 311
        Me.Put總點數大於1口數2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Put總點數大於1口數2NumericUpDown.ThousandsSeparator = True
        '
        'Put總點數大於1價位2ComboBox
        '
        Me.Put總點數大於1價位2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Put總點數大於1價位2ComboBox.FormattingEnabled = True
        Me.Put總點數大於1價位2ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.Put總點數大於1價位2ComboBox.Location = New System.Drawing.Point(1033, 154)
        Me.Put總點數大於1價位2ComboBox.Name = "Put總點數大於1價位2ComboBox"
        Me.Put總點數大於1價位2ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.Put總點數大於1價位2ComboBox.TabIndex = 310
        '
        'Put總點數大於1檔位2ComboBox
        '
        Me.Put總點數大於1檔位2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Put總點數大於1檔位2ComboBox.FormattingEnabled = True
        Me.Put總點數大於1檔位2ComboBox.Items.AddRange(New Object() {"往價內8檔", "往價內7檔", "往價內6檔", "往價內5檔", "往價內4檔", "往價內3檔", "往價內2檔", "往價內1檔", "與主側同檔位", "往價外1檔", "往價外2檔", "往價外3檔", "往價外4檔", "往價外5檔", "往價外6檔", "往價外7檔", "往價外8檔"})
        Me.Put總點數大於1檔位2ComboBox.Location = New System.Drawing.Point(892, 154)
        Me.Put總點數大於1檔位2ComboBox.Name = "Put總點數大於1檔位2ComboBox"
        Me.Put總點數大於1檔位2ComboBox.Size = New System.Drawing.Size(135, 20)
        Me.Put總點數大於1檔位2ComboBox.TabIndex = 309
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Location = New System.Drawing.Point(739, 162)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(29, 12)
        Me.Label295.TabIndex = 308
        Me.Label295.Text = "以及"
        '
        'Put總點數大於1操作2ComboBox
        '
        Me.Put總點數大於1操作2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Put總點數大於1操作2ComboBox.FormattingEnabled = True
        Me.Put總點數大於1操作2ComboBox.Items.AddRange(New Object() {"SELL PUT", "BUY CALL"})
        Me.Put總點數大於1操作2ComboBox.Location = New System.Drawing.Point(782, 156)
        Me.Put總點數大於1操作2ComboBox.Name = "Put總點數大於1操作2ComboBox"
        Me.Put總點數大於1操作2ComboBox.Size = New System.Drawing.Size(104, 20)
        Me.Put總點數大於1操作2ComboBox.TabIndex = 307
        '
        'Put總點數大於1口數NumericUpDown
        '
        Me.Put總點數大於1口數NumericUpDown.Location = New System.Drawing.Point(662, 156)
        Me.Put總點數大於1口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Put總點數大於1口數NumericUpDown.Name = "Put總點數大於1口數NumericUpDown"
        Me.Put總點數大於1口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.Put總點數大於1口數NumericUpDown.TabIndex = 306
        Me.Put總點數大於1口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Put總點數大於1口數NumericUpDown.ThousandsSeparator = True
        Me.Put總點數大於1口數NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Put總點數大於1價位ComboBox
        '
        Me.Put總點數大於1價位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Put總點數大於1價位ComboBox.FormattingEnabled = True
        Me.Put總點數大於1價位ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.Put總點數大於1價位ComboBox.Location = New System.Drawing.Point(556, 154)
        Me.Put總點數大於1價位ComboBox.Name = "Put總點數大於1價位ComboBox"
        Me.Put總點數大於1價位ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.Put總點數大於1價位ComboBox.TabIndex = 305
        '
        'Put總點數大於1檔位ComboBox
        '
        Me.Put總點數大於1檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Put總點數大於1檔位ComboBox.FormattingEnabled = True
        Me.Put總點數大於1檔位ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.Put總點數大於1檔位ComboBox.Location = New System.Drawing.Point(410, 154)
        Me.Put總點數大於1檔位ComboBox.Name = "Put總點數大於1檔位ComboBox"
        Me.Put總點數大於1檔位ComboBox.Size = New System.Drawing.Size(132, 20)
        Me.Put總點數大於1檔位ComboBox.TabIndex = 304
        '
        'Put總點數大於1操作ComboBox
        '
        Me.Put總點數大於1操作ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Put總點數大於1操作ComboBox.FormattingEnabled = True
        Me.Put總點數大於1操作ComboBox.Items.AddRange(New Object() {"BUY PUT", "SELL CALL"})
        Me.Put總點數大於1操作ComboBox.Location = New System.Drawing.Point(293, 155)
        Me.Put總點數大於1操作ComboBox.Name = "Put總點數大於1操作ComboBox"
        Me.Put總點數大於1操作ComboBox.Size = New System.Drawing.Size(104, 20)
        Me.Put總點數大於1操作ComboBox.TabIndex = 303
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.Location = New System.Drawing.Point(234, 162)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(53, 12)
        Me.Label296.TabIndex = 302
        Me.Label296.Text = "點時執行"
        '
        'Put總點數大於1點數NumericUpDown
        '
        Me.Put總點數大於1點數NumericUpDown.DecimalPlaces = 2
        Me.Put總點數大於1點數NumericUpDown.Location = New System.Drawing.Point(113, 156)
        Me.Put總點數大於1點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Put總點數大於1點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.Put總點數大於1點數NumericUpDown.Name = "Put總點數大於1點數NumericUpDown"
        Me.Put總點數大於1點數NumericUpDown.Size = New System.Drawing.Size(111, 22)
        Me.Put總點數大於1點數NumericUpDown.TabIndex = 301
        Me.Put總點數大於1點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Put總點數大於1點數NumericUpDown.ThousandsSeparator = True
        Me.Put總點數大於1點數NumericUpDown.Value = New Decimal(New Integer() {400, 0, 0, 0})
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.Location = New System.Drawing.Point(20, 162)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(89, 12)
        Me.Label297.TabIndex = 300
        Me.Label297.Text = "當賣權點數大於"
        '
        'Put總點數大於2優先平價內CheckBox
        '
        Me.Put總點數大於2優先平價內CheckBox.AutoSize = True
        Me.Put總點數大於2優先平價內CheckBox.Checked = True
        Me.Put總點數大於2優先平價內CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Put總點數大於2優先平價內CheckBox.Location = New System.Drawing.Point(1292, 120)
        Me.Put總點數大於2優先平價內CheckBox.Name = "Put總點數大於2優先平價內CheckBox"
        Me.Put總點數大於2優先平價內CheckBox.Size = New System.Drawing.Size(96, 16)
        Me.Put總點數大於2優先平價內CheckBox.TabIndex = 299
        Me.Put總點數大於2優先平價內CheckBox.Text = "優先平倉價內"
        Me.Put總點數大於2優先平價內CheckBox.UseVisualStyleBackColor = True
        '
        'Put總點數大於2複合單CheckBox
        '
        Me.Put總點數大於2複合單CheckBox.AutoSize = True
        Me.Put總點數大於2複合單CheckBox.Location = New System.Drawing.Point(1394, 120)
        Me.Put總點數大於2複合單CheckBox.Name = "Put總點數大於2複合單CheckBox"
        Me.Put總點數大於2複合單CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.Put總點數大於2複合單CheckBox.TabIndex = 298
        Me.Put總點數大於2複合單CheckBox.Text = "下複合單"
        Me.Put總點數大於2複合單CheckBox.UseVisualStyleBackColor = True
        '
        'Put總點數大於2秒數NumericUpDown
        '
        Me.Put總點數大於2秒數NumericUpDown.Location = New System.Drawing.Point(1213, 118)
        Me.Put總點數大於2秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Put總點數大於2秒數NumericUpDown.Name = "Put總點數大於2秒數NumericUpDown"
        Me.Put總點數大於2秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.Put總點數大於2秒數NumericUpDown.TabIndex = 297
        Me.Put總點數大於2秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Put總點數大於2秒數NumericUpDown.ThousandsSeparator = True
        Me.Put總點數大於2秒數NumericUpDown.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Put總點數大於2口數2NumericUpDown
        '
        Me.Put總點數大於2口數2NumericUpDown.Location = New System.Drawing.Point(1135, 119)
        Me.Put總點數大於2口數2NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Put總點數大於2口數2NumericUpDown.Name = "Put總點數大於2口數2NumericUpDown"
        Me.Put總點數大於2口數2NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.Put總點數大於2口數2NumericUpDown.TabIndex = 296
        Me.Put總點數大於2口數2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Put總點數大於2口數2NumericUpDown.ThousandsSeparator = True
        '
        'Put總點數大於2價位2ComboBox
        '
        Me.Put總點數大於2價位2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Put總點數大於2價位2ComboBox.FormattingEnabled = True
        Me.Put總點數大於2價位2ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.Put總點數大於2價位2ComboBox.Location = New System.Drawing.Point(1033, 118)
        Me.Put總點數大於2價位2ComboBox.Name = "Put總點數大於2價位2ComboBox"
        Me.Put總點數大於2價位2ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.Put總點數大於2價位2ComboBox.TabIndex = 295
        '
        'Put總點數大於2檔位2ComboBox
        '
        Me.Put總點數大於2檔位2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Put總點數大於2檔位2ComboBox.FormattingEnabled = True
        Me.Put總點數大於2檔位2ComboBox.Items.AddRange(New Object() {"往價內8檔", "往價內7檔", "往價內6檔", "往價內5檔", "往價內4檔", "往價內3檔", "往價內2檔", "往價內1檔", "與主側同檔位", "往價外1檔", "往價外2檔", "往價外3檔", "往價外4檔", "往價外5檔", "往價外6檔", "往價外7檔", "往價外8檔"})
        Me.Put總點數大於2檔位2ComboBox.Location = New System.Drawing.Point(892, 118)
        Me.Put總點數大於2檔位2ComboBox.Name = "Put總點數大於2檔位2ComboBox"
        Me.Put總點數大於2檔位2ComboBox.Size = New System.Drawing.Size(135, 20)
        Me.Put總點數大於2檔位2ComboBox.TabIndex = 294
        '
        'Label298
        '
        Me.Label298.AutoSize = True
        Me.Label298.Location = New System.Drawing.Point(739, 126)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(29, 12)
        Me.Label298.TabIndex = 293
        Me.Label298.Text = "以及"
        '
        'Put總點數大於2操作2ComboBox
        '
        Me.Put總點數大於2操作2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Put總點數大於2操作2ComboBox.FormattingEnabled = True
        Me.Put總點數大於2操作2ComboBox.Items.AddRange(New Object() {"SELL PUT", "BUY CALL"})
        Me.Put總點數大於2操作2ComboBox.Location = New System.Drawing.Point(782, 120)
        Me.Put總點數大於2操作2ComboBox.Name = "Put總點數大於2操作2ComboBox"
        Me.Put總點數大於2操作2ComboBox.Size = New System.Drawing.Size(104, 20)
        Me.Put總點數大於2操作2ComboBox.TabIndex = 292
        '
        'Put總點數大於2口數NumericUpDown
        '
        Me.Put總點數大於2口數NumericUpDown.Location = New System.Drawing.Point(662, 120)
        Me.Put總點數大於2口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Put總點數大於2口數NumericUpDown.Name = "Put總點數大於2口數NumericUpDown"
        Me.Put總點數大於2口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.Put總點數大於2口數NumericUpDown.TabIndex = 291
        Me.Put總點數大於2口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Put總點數大於2口數NumericUpDown.ThousandsSeparator = True
        Me.Put總點數大於2口數NumericUpDown.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Put總點數大於2價位ComboBox
        '
        Me.Put總點數大於2價位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Put總點數大於2價位ComboBox.FormattingEnabled = True
        Me.Put總點數大於2價位ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.Put總點數大於2價位ComboBox.Location = New System.Drawing.Point(556, 118)
        Me.Put總點數大於2價位ComboBox.Name = "Put總點數大於2價位ComboBox"
        Me.Put總點數大於2價位ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.Put總點數大於2價位ComboBox.TabIndex = 290
        '
        'Put總點數大於2檔位ComboBox
        '
        Me.Put總點數大於2檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Put總點數大於2檔位ComboBox.FormattingEnabled = True
        Me.Put總點數大於2檔位ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.Put總點數大於2檔位ComboBox.Location = New System.Drawing.Point(410, 118)
        Me.Put總點數大於2檔位ComboBox.Name = "Put總點數大於2檔位ComboBox"
        Me.Put總點數大於2檔位ComboBox.Size = New System.Drawing.Size(132, 20)
        Me.Put總點數大於2檔位ComboBox.TabIndex = 289
        '
        'Put總點數大於2操作ComboBox
        '
        Me.Put總點數大於2操作ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Put總點數大於2操作ComboBox.FormattingEnabled = True
        Me.Put總點數大於2操作ComboBox.Items.AddRange(New Object() {"BUY PUT", "SELL CALL"})
        Me.Put總點數大於2操作ComboBox.Location = New System.Drawing.Point(293, 119)
        Me.Put總點數大於2操作ComboBox.Name = "Put總點數大於2操作ComboBox"
        Me.Put總點數大於2操作ComboBox.Size = New System.Drawing.Size(104, 20)
        Me.Put總點數大於2操作ComboBox.TabIndex = 217
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.Location = New System.Drawing.Point(234, 126)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(53, 12)
        Me.Label299.TabIndex = 216
        Me.Label299.Text = "點時執行"
        '
        'Put總點數大於2點數NumericUpDown
        '
        Me.Put總點數大於2點數NumericUpDown.DecimalPlaces = 2
        Me.Put總點數大於2點數NumericUpDown.Location = New System.Drawing.Point(113, 120)
        Me.Put總點數大於2點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Put總點數大於2點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.Put總點數大於2點數NumericUpDown.Name = "Put總點數大於2點數NumericUpDown"
        Me.Put總點數大於2點數NumericUpDown.Size = New System.Drawing.Size(111, 22)
        Me.Put總點數大於2點數NumericUpDown.TabIndex = 215
        Me.Put總點數大於2點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Put總點數大於2點數NumericUpDown.ThousandsSeparator = True
        Me.Put總點數大於2點數NumericUpDown.Value = New Decimal(New Integer() {440, 0, 0, 0})
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Location = New System.Drawing.Point(20, 126)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(89, 12)
        Me.Label300.TabIndex = 214
        Me.Label300.Text = "當賣權點數大於"
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Location = New System.Drawing.Point(1208, 95)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(73, 12)
        Me.Label301.TabIndex = 213
        Me.Label301.Text = "下單間距(秒)"
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.Location = New System.Drawing.Point(1139, 95)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(53, 12)
        Me.Label302.TabIndex = 212
        Me.Label302.Text = "委託口數"
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Location = New System.Drawing.Point(1031, 95)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(77, 12)
        Me.Label303.TabIndex = 211
        Me.Label303.Text = "掛單價格參考"
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.Location = New System.Drawing.Point(924, 95)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(53, 12)
        Me.Label304.TabIndex = 210
        Me.Label304.Text = "相對檔位"
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Location = New System.Drawing.Point(800, 95)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(53, 12)
        Me.Label305.TabIndex = 209
        Me.Label305.Text = "委託操作"
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Location = New System.Drawing.Point(665, 95)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(53, 12)
        Me.Label306.TabIndex = 208
        Me.Label306.Text = "委託口數"
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Location = New System.Drawing.Point(560, 95)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(77, 12)
        Me.Label307.TabIndex = 207
        Me.Label307.Text = "掛單價格參考"
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.Location = New System.Drawing.Point(451, 95)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(29, 12)
        Me.Label308.TabIndex = 206
        Me.Label308.Text = "檔位"
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.Location = New System.Drawing.Point(311, 95)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(53, 12)
        Me.Label309.TabIndex = 205
        Me.Label309.Text = "委託操作"
        '
        'TextBox56
        '
        Me.TextBox56.Enabled = False
        Me.TextBox56.Location = New System.Drawing.Point(324, 43)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.ReadOnly = True
        Me.TextBox56.Size = New System.Drawing.Size(352, 22)
        Me.TextBox56.TabIndex = 204
        Me.TextBox56.Visible = False
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Location = New System.Drawing.Point(1080, 39)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(92, 12)
        Me.Label312.TabIndex = 198
        Me.Label312.Text = "秒 未成交則取消"
        '
        'Put總點數日盤刪單秒數NumericUpDown
        '
        Me.Put總點數日盤刪單秒數NumericUpDown.Location = New System.Drawing.Point(1010, 33)
        Me.Put總點數日盤刪單秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Put總點數日盤刪單秒數NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Put總點數日盤刪單秒數NumericUpDown.Name = "Put總點數日盤刪單秒數NumericUpDown"
        Me.Put總點數日盤刪單秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.Put總點數日盤刪單秒數NumericUpDown.TabIndex = 197
        Me.Put總點數日盤刪單秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Put總點數日盤刪單秒數NumericUpDown.ThousandsSeparator = True
        Me.Put總點數日盤刪單秒數NumericUpDown.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'Put總點數日盤刪單CheckBox
        '
        Me.Put總點數日盤刪單CheckBox.AutoSize = True
        Me.Put總點數日盤刪單CheckBox.Checked = True
        Me.Put總點數日盤刪單CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Put總點數日盤刪單CheckBox.Enabled = False
        Me.Put總點數日盤刪單CheckBox.Location = New System.Drawing.Point(769, 36)
        Me.Put總點數日盤刪單CheckBox.Name = "Put總點數日盤刪單CheckBox"
        Me.Put總點數日盤刪單CheckBox.Size = New System.Drawing.Size(240, 16)
        Me.Put總點數日盤刪單CheckBox.TabIndex = 196
        Me.Put總點數日盤刪單CheckBox.Text = "啟用追回，本策略刪單時間：每筆委託後"
        Me.Put總點數日盤刪單CheckBox.UseVisualStyleBackColor = True
        '
        'Put總點數ApplyButton
        '
        Me.Put總點數ApplyButton.Location = New System.Drawing.Point(694, 14)
        Me.Put總點數ApplyButton.Name = "Put總點數ApplyButton"
        Me.Put總點數ApplyButton.Size = New System.Drawing.Size(50, 23)
        Me.Put總點數ApplyButton.TabIndex = 195
        Me.Put總點數ApplyButton.Text = "APPLY"
        Me.Put總點數ApplyButton.UseVisualStyleBackColor = True
        '
        'Put總點數LoadButton
        '
        Me.Put總點數LoadButton.Location = New System.Drawing.Point(624, 14)
        Me.Put總點數LoadButton.Name = "Put總點數LoadButton"
        Me.Put總點數LoadButton.Size = New System.Drawing.Size(50, 23)
        Me.Put總點數LoadButton.TabIndex = 194
        Me.Put總點數LoadButton.Text = "LOAD"
        Me.Put總點數LoadButton.UseVisualStyleBackColor = True
        '
        'Put總點數SaveButton
        '
        Me.Put總點數SaveButton.Location = New System.Drawing.Point(537, 14)
        Me.Put總點數SaveButton.Name = "Put總點數SaveButton"
        Me.Put總點數SaveButton.Size = New System.Drawing.Size(69, 23)
        Me.Put總點數SaveButton.TabIndex = 193
        Me.Put總點數SaveButton.Text = "SAVE AS"
        Me.Put總點數SaveButton.UseVisualStyleBackColor = True
        '
        'TabPage15
        '
        Me.TabPage15.AutoScroll = True
        Me.TabPage15.Controls.Add(Me.Panel12)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(1447, 255)
        Me.TabPage15.TabIndex = 10
        Me.TabPage15.Text = "點數試算"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'Panel12
        '
        Me.Panel12.AutoScroll = True
        Me.Panel12.AutoScrollMinSize = New System.Drawing.Size(1424, 300)
        Me.Panel12.Controls.Add(Me.GroupBox44)
        Me.Panel12.Controls.Add(Me.點數試算啟動多空策略CheckBox)
        Me.Panel12.Controls.Add(Me.Label331)
        Me.Panel12.Controls.Add(Me.點數試算LoadButton)
        Me.Panel12.Controls.Add(Me.GroupBox9)
        Me.Panel12.Controls.Add(Me.GroupBox8)
        Me.Panel12.Controls.Add(Me.點數試算指定總點數NumericUpDown)
        Me.Panel12.Controls.Add(Me.Label77)
        Me.Panel12.Controls.Add(Me.點數試算TimeLeftLabel)
        Me.Panel12.Controls.Add(Me.Label330)
        Me.Panel12.Controls.Add(Me.點數試算定時秒NumericUpDown)
        Me.Panel12.Controls.Add(Me.點數試算定時CheckBox)
        Me.Panel12.Controls.Add(Me.點數試算ApplyButton)
        Me.Panel12.Controls.Add(Me.點數試算SaveButton)
        Me.Panel12.Controls.Add(Me.Label358)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(3, 3)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1441, 249)
        Me.Panel12.TabIndex = 1
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.Label560)
        Me.GroupBox44.Controls.Add(Me.點數試算參數不介於2NumericUpDown)
        Me.GroupBox44.Controls.Add(Me.Label559)
        Me.GroupBox44.Controls.Add(Me.點數試算參數不介於1NumericUpDown)
        Me.GroupBox44.Controls.Add(Me.點數試算參數值不介於CheckBox)
        Me.GroupBox44.Controls.Add(Me.Label558)
        Me.GroupBox44.Controls.Add(Me.點數試算參數值NumericUpDown)
        Me.GroupBox44.Controls.Add(Me.Label557)
        Me.GroupBox44.Controls.Add(Me.點數試算手動輸入CheckBox)
        Me.GroupBox44.Controls.Add(Me.Label556)
        Me.GroupBox44.Controls.Add(Me.點數試算抓取外部間隔秒NumericUpDown)
        Me.GroupBox44.Controls.Add(Me.Label555)
        Me.GroupBox44.Controls.Add(Me.點數試算外部文字檔路徑TextBox)
        Me.GroupBox44.Controls.Add(Me.點數試算抓取外部資料CheckBox)
        Me.GroupBox44.Location = New System.Drawing.Point(880, 113)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(476, 143)
        Me.GroupBox44.TabIndex = 391
        Me.GroupBox44.TabStop = False
        '
        'Label560
        '
        Me.Label560.AutoSize = True
        Me.Label560.Location = New System.Drawing.Point(320, 115)
        Me.Label560.Name = "Label560"
        Me.Label560.Size = New System.Drawing.Size(77, 12)
        Me.Label560.TabIndex = 353
        Me.Label560.Text = "% 之間才生效"
        '
        '點數試算參數不介於2NumericUpDown
        '
        Me.點數試算參數不介於2NumericUpDown.DecimalPlaces = 2
        Me.點數試算參數不介於2NumericUpDown.Location = New System.Drawing.Point(244, 109)
        Me.點數試算參數不介於2NumericUpDown.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.點數試算參數不介於2NumericUpDown.Name = "點數試算參數不介於2NumericUpDown"
        Me.點數試算參數不介於2NumericUpDown.Size = New System.Drawing.Size(70, 22)
        Me.點數試算參數不介於2NumericUpDown.TabIndex = 352
        Me.點數試算參數不介於2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.點數試算參數不介於2NumericUpDown.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label559
        '
        Me.Label559.AutoSize = True
        Me.Label559.Location = New System.Drawing.Point(211, 115)
        Me.Label559.Name = "Label559"
        Me.Label559.Size = New System.Drawing.Size(29, 12)
        Me.Label559.TabIndex = 351
        Me.Label559.Text = "% 至"
        '
        '點數試算參數不介於1NumericUpDown
        '
        Me.點數試算參數不介於1NumericUpDown.DecimalPlaces = 2
        Me.點數試算參數不介於1NumericUpDown.Location = New System.Drawing.Point(137, 109)
        Me.點數試算參數不介於1NumericUpDown.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.點數試算參數不介於1NumericUpDown.Name = "點數試算參數不介於1NumericUpDown"
        Me.點數試算參數不介於1NumericUpDown.Size = New System.Drawing.Size(70, 22)
        Me.點數試算參數不介於1NumericUpDown.TabIndex = 350
        Me.點數試算參數不介於1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '點數試算參數值不介於CheckBox
        '
        Me.點數試算參數值不介於CheckBox.AutoSize = True
        Me.點數試算參數值不介於CheckBox.Location = New System.Drawing.Point(15, 114)
        Me.點數試算參數值不介於CheckBox.Name = "點數試算參數值不介於CheckBox"
        Me.點數試算參數值不介於CheckBox.Size = New System.Drawing.Size(120, 16)
        Me.點數試算參數值不介於CheckBox.TabIndex = 349
        Me.點數試算參數值不介於CheckBox.Text = "參數值僅在不介於"
        Me.點數試算參數值不介於CheckBox.UseVisualStyleBackColor = True
        '
        'Label558
        '
        Me.Label558.AutoSize = True
        Me.Label558.Location = New System.Drawing.Point(327, 84)
        Me.Label558.Name = "Label558"
        Me.Label558.Size = New System.Drawing.Size(14, 12)
        Me.Label558.TabIndex = 348
        Me.Label558.Text = "%"
        '
        '點數試算參數值NumericUpDown
        '
        Me.點數試算參數值NumericUpDown.DecimalPlaces = 2
        Me.點數試算參數值NumericUpDown.Location = New System.Drawing.Point(251, 78)
        Me.點數試算參數值NumericUpDown.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.點數試算參數值NumericUpDown.Name = "點數試算參數值NumericUpDown"
        Me.點數試算參數值NumericUpDown.Size = New System.Drawing.Size(70, 22)
        Me.點數試算參數值NumericUpDown.TabIndex = 347
        Me.點數試算參數值NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.點數試算參數值NumericUpDown.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label557
        '
        Me.Label557.AutoSize = True
        Me.Label557.Location = New System.Drawing.Point(204, 84)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(41, 12)
        Me.Label557.TabIndex = 346
        Me.Label557.Text = "參數值"
        '
        '點數試算手動輸入CheckBox
        '
        Me.點數試算手動輸入CheckBox.AutoSize = True
        Me.點數試算手動輸入CheckBox.Location = New System.Drawing.Point(15, 83)
        Me.點數試算手動輸入CheckBox.Name = "點數試算手動輸入CheckBox"
        Me.點數試算手動輸入CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.點數試算手動輸入CheckBox.TabIndex = 345
        Me.點數試算手動輸入CheckBox.Text = "手動輸入"
        Me.點數試算手動輸入CheckBox.UseVisualStyleBackColor = True
        '
        'Label556
        '
        Me.Label556.AutoSize = True
        Me.Label556.Location = New System.Drawing.Point(159, 52)
        Me.Label556.Name = "Label556"
        Me.Label556.Size = New System.Drawing.Size(17, 12)
        Me.Label556.TabIndex = 344
        Me.Label556.Text = "秒"
        '
        '點數試算抓取外部間隔秒NumericUpDown
        '
        Me.點數試算抓取外部間隔秒NumericUpDown.Location = New System.Drawing.Point(91, 47)
        Me.點數試算抓取外部間隔秒NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.點數試算抓取外部間隔秒NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.點數試算抓取外部間隔秒NumericUpDown.Name = "點數試算抓取外部間隔秒NumericUpDown"
        Me.點數試算抓取外部間隔秒NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.點數試算抓取外部間隔秒NumericUpDown.TabIndex = 343
        Me.點數試算抓取外部間隔秒NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.點數試算抓取外部間隔秒NumericUpDown.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label555
        '
        Me.Label555.AutoSize = True
        Me.Label555.Location = New System.Drawing.Point(34, 52)
        Me.Label555.Name = "Label555"
        Me.Label555.Size = New System.Drawing.Size(53, 12)
        Me.Label555.TabIndex = 2
        Me.Label555.Text = "抓取週期"
        '
        '點數試算外部文字檔路徑TextBox
        '
        Me.點數試算外部文字檔路徑TextBox.Location = New System.Drawing.Point(116, 15)
        Me.點數試算外部文字檔路徑TextBox.Name = "點數試算外部文字檔路徑TextBox"
        Me.點數試算外部文字檔路徑TextBox.ReadOnly = True
        Me.點數試算外部文字檔路徑TextBox.Size = New System.Drawing.Size(339, 22)
        Me.點數試算外部文字檔路徑TextBox.TabIndex = 1
        '
        '點數試算抓取外部資料CheckBox
        '
        Me.點數試算抓取外部資料CheckBox.AutoSize = True
        Me.點數試算抓取外部資料CheckBox.Location = New System.Drawing.Point(15, 19)
        Me.點數試算抓取外部資料CheckBox.Name = "點數試算抓取外部資料CheckBox"
        Me.點數試算抓取外部資料CheckBox.Size = New System.Drawing.Size(96, 16)
        Me.點數試算抓取外部資料CheckBox.TabIndex = 0
        Me.點數試算抓取外部資料CheckBox.Text = "抓取外部資料"
        Me.點數試算抓取外部資料CheckBox.UseVisualStyleBackColor = True
        '
        '點數試算啟動多空策略CheckBox
        '
        Me.點數試算啟動多空策略CheckBox.AutoSize = True
        Me.點數試算啟動多空策略CheckBox.Checked = True
        Me.點數試算啟動多空策略CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.點數試算啟動多空策略CheckBox.Location = New System.Drawing.Point(887, 98)
        Me.點數試算啟動多空策略CheckBox.Name = "點數試算啟動多空策略CheckBox"
        Me.點數試算啟動多空策略CheckBox.Size = New System.Drawing.Size(96, 16)
        Me.點數試算啟動多空策略CheckBox.TabIndex = 390
        Me.點數試算啟動多空策略CheckBox.Text = "啟動多空策略"
        Me.點數試算啟動多空策略CheckBox.UseVisualStyleBackColor = True
        '
        'Label331
        '
        Me.Label331.Location = New System.Drawing.Point(540, 54)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(49, 12)
        Me.Label331.TabIndex = 0
        Me.Label331.Text = "Label331"
        Me.Label331.Visible = False
        '
        '點數試算LoadButton
        '
        Me.點數試算LoadButton.Location = New System.Drawing.Point(251, 12)
        Me.點數試算LoadButton.Name = "點數試算LoadButton"
        Me.點數試算LoadButton.Size = New System.Drawing.Size(95, 23)
        Me.點數試算LoadButton.TabIndex = 389
        Me.點數試算LoadButton.Text = "LOAD"
        Me.點數試算LoadButton.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.點數試算比值AI上限Label)
        Me.GroupBox9.Controls.Add(Me.點數試算比值第三上限Label)
        Me.GroupBox9.Controls.Add(Me.點數試算比值第二上限Label)
        Me.GroupBox9.Controls.Add(Me.點數試算比值第一上限Label)
        Me.GroupBox9.Controls.Add(Me.點數試算比值AI下限Label)
        Me.GroupBox9.Controls.Add(Me.點數試算比值第三下限Label)
        Me.GroupBox9.Controls.Add(Me.點數試算比值第二下限Label)
        Me.GroupBox9.Controls.Add(Me.點數試算比值第一下限Label)
        Me.GroupBox9.Controls.Add(Me.點數試算右AINumericUpDown)
        Me.GroupBox9.Controls.Add(Me.點數試算右第三NumericUpDown)
        Me.GroupBox9.Controls.Add(Me.點數試算右第二NumericUpDown)
        Me.GroupBox9.Controls.Add(Me.點數試算右第一NumericUpDown)
        Me.GroupBox9.Controls.Add(Me.Label337)
        Me.GroupBox9.Controls.Add(Me.Label338)
        Me.GroupBox9.Controls.Add(Me.Label339)
        Me.GroupBox9.Controls.Add(Me.Label340)
        Me.GroupBox9.Controls.Add(Me.Label310)
        Me.GroupBox9.Controls.Add(Me.Label282)
        Me.GroupBox9.Location = New System.Drawing.Point(454, 113)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(417, 166)
        Me.GroupBox9.TabIndex = 388
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "比值管控"
        '
        '點數試算比值AI上限Label
        '
        Me.點數試算比值AI上限Label.AutoSize = True
        Me.點數試算比值AI上限Label.Location = New System.Drawing.Point(355, 131)
        Me.點數試算比值AI上限Label.Name = "點數試算比值AI上限Label"
        Me.點數試算比值AI上限Label.Size = New System.Drawing.Size(26, 12)
        Me.點數試算比值AI上限Label.TabIndex = 387
        Me.點數試算比值AI上限Label.Text = "0.55"
        '
        '點數試算比值第三上限Label
        '
        Me.點數試算比值第三上限Label.AutoSize = True
        Me.點數試算比值第三上限Label.Location = New System.Drawing.Point(355, 106)
        Me.點數試算比值第三上限Label.Name = "點數試算比值第三上限Label"
        Me.點數試算比值第三上限Label.Size = New System.Drawing.Size(20, 12)
        Me.點數試算比值第三上限Label.TabIndex = 386
        Me.點數試算比值第三上限Label.Text = "0.7"
        '
        '點數試算比值第二上限Label
        '
        Me.點數試算比值第二上限Label.AutoSize = True
        Me.點數試算比值第二上限Label.Location = New System.Drawing.Point(355, 79)
        Me.點數試算比值第二上限Label.Name = "點數試算比值第二上限Label"
        Me.點數試算比值第二上限Label.Size = New System.Drawing.Size(26, 12)
        Me.點數試算比值第二上限Label.TabIndex = 385
        Me.點數試算比值第二上限Label.Text = "0.65"
        '
        '點數試算比值第一上限Label
        '
        Me.點數試算比值第一上限Label.AutoSize = True
        Me.點數試算比值第一上限Label.Location = New System.Drawing.Point(355, 52)
        Me.點數試算比值第一上限Label.Name = "點數試算比值第一上限Label"
        Me.點數試算比值第一上限Label.Size = New System.Drawing.Size(20, 12)
        Me.點數試算比值第一上限Label.TabIndex = 384
        Me.點數試算比值第一上限Label.Text = "0.6"
        '
        '點數試算比值AI下限Label
        '
        Me.點數試算比值AI下限Label.AutoSize = True
        Me.點數試算比值AI下限Label.Location = New System.Drawing.Point(280, 131)
        Me.點數試算比值AI下限Label.Name = "點數試算比值AI下限Label"
        Me.點數試算比值AI下限Label.Size = New System.Drawing.Size(26, 12)
        Me.點數試算比值AI下限Label.TabIndex = 383
        Me.點數試算比值AI下限Label.Text = "0.45"
        '
        '點數試算比值第三下限Label
        '
        Me.點數試算比值第三下限Label.AutoSize = True
        Me.點數試算比值第三下限Label.Location = New System.Drawing.Point(280, 106)
        Me.點數試算比值第三下限Label.Name = "點數試算比值第三下限Label"
        Me.點數試算比值第三下限Label.Size = New System.Drawing.Size(20, 12)
        Me.點數試算比值第三下限Label.TabIndex = 382
        Me.點數試算比值第三下限Label.Text = "0.3"
        '
        '點數試算比值第二下限Label
        '
        Me.點數試算比值第二下限Label.AutoSize = True
        Me.點數試算比值第二下限Label.Location = New System.Drawing.Point(280, 79)
        Me.點數試算比值第二下限Label.Name = "點數試算比值第二下限Label"
        Me.點數試算比值第二下限Label.Size = New System.Drawing.Size(26, 12)
        Me.點數試算比值第二下限Label.TabIndex = 381
        Me.點數試算比值第二下限Label.Text = "0.35"
        '
        '點數試算比值第一下限Label
        '
        Me.點數試算比值第一下限Label.AutoSize = True
        Me.點數試算比值第一下限Label.Location = New System.Drawing.Point(280, 52)
        Me.點數試算比值第一下限Label.Name = "點數試算比值第一下限Label"
        Me.點數試算比值第一下限Label.Size = New System.Drawing.Size(20, 12)
        Me.點數試算比值第一下限Label.TabIndex = 380
        Me.點數試算比值第一下限Label.Text = "0.4"
        '
        '點數試算右AINumericUpDown
        '
        Me.點數試算右AINumericUpDown.DecimalPlaces = 2
        Me.點數試算右AINumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.點數試算右AINumericUpDown.Location = New System.Drawing.Point(96, 129)
        Me.點數試算右AINumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.點數試算右AINumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.點數試算右AINumericUpDown.Name = "點數試算右AINumericUpDown"
        Me.點數試算右AINumericUpDown.Size = New System.Drawing.Size(111, 22)
        Me.點數試算右AINumericUpDown.TabIndex = 357
        Me.點數試算右AINumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.點數試算右AINumericUpDown.ThousandsSeparator = True
        Me.點數試算右AINumericUpDown.Value = New Decimal(New Integer() {5, 0, 0, 131072})
        '
        '點數試算右第三NumericUpDown
        '
        Me.點數試算右第三NumericUpDown.DecimalPlaces = 2
        Me.點數試算右第三NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.點數試算右第三NumericUpDown.Location = New System.Drawing.Point(96, 104)
        Me.點數試算右第三NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.點數試算右第三NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.點數試算右第三NumericUpDown.Name = "點數試算右第三NumericUpDown"
        Me.點數試算右第三NumericUpDown.Size = New System.Drawing.Size(111, 22)
        Me.點數試算右第三NumericUpDown.TabIndex = 356
        Me.點數試算右第三NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.點數試算右第三NumericUpDown.ThousandsSeparator = True
        Me.點數試算右第三NumericUpDown.Value = New Decimal(New Integer() {5, 0, 0, 131072})
        '
        '點數試算右第二NumericUpDown
        '
        Me.點數試算右第二NumericUpDown.DecimalPlaces = 2
        Me.點數試算右第二NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.點數試算右第二NumericUpDown.Location = New System.Drawing.Point(96, 77)
        Me.點數試算右第二NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.點數試算右第二NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.點數試算右第二NumericUpDown.Name = "點數試算右第二NumericUpDown"
        Me.點數試算右第二NumericUpDown.Size = New System.Drawing.Size(111, 22)
        Me.點數試算右第二NumericUpDown.TabIndex = 355
        Me.點數試算右第二NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.點數試算右第二NumericUpDown.ThousandsSeparator = True
        Me.點數試算右第二NumericUpDown.Value = New Decimal(New Integer() {5, 0, 0, 131072})
        '
        '點數試算右第一NumericUpDown
        '
        Me.點數試算右第一NumericUpDown.DecimalPlaces = 2
        Me.點數試算右第一NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.點數試算右第一NumericUpDown.Location = New System.Drawing.Point(96, 50)
        Me.點數試算右第一NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.點數試算右第一NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.點數試算右第一NumericUpDown.Name = "點數試算右第一NumericUpDown"
        Me.點數試算右第一NumericUpDown.Size = New System.Drawing.Size(111, 22)
        Me.點數試算右第一NumericUpDown.TabIndex = 354
        Me.點數試算右第一NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.點數試算右第一NumericUpDown.ThousandsSeparator = True
        Me.點數試算右第一NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'Label337
        '
        Me.Label337.AutoSize = True
        Me.Label337.Location = New System.Drawing.Point(38, 56)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(39, 12)
        Me.Label337.TabIndex = 350
        Me.Label337.Text = "第1 +/-"
        '
        'Label338
        '
        Me.Label338.AutoSize = True
        Me.Label338.Location = New System.Drawing.Point(38, 83)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(39, 12)
        Me.Label338.TabIndex = 351
        Me.Label338.Text = "第2 +/-"
        '
        'Label339
        '
        Me.Label339.AutoSize = True
        Me.Label339.Location = New System.Drawing.Point(38, 109)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(39, 12)
        Me.Label339.TabIndex = 352
        Me.Label339.Text = "第3 +/-"
        '
        'Label340
        '
        Me.Label340.AutoSize = True
        Me.Label340.Location = New System.Drawing.Point(20, 135)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(57, 12)
        Me.Label340.TabIndex = 353
        Me.Label340.Text = "AI智能 +/-"
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Location = New System.Drawing.Point(157, 31)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(20, 12)
        Me.Label310.TabIndex = 1
        Me.Label310.Text = "0.5"
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Location = New System.Drawing.Point(35, 31)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(89, 12)
        Me.Label282.TabIndex = 0
        Me.Label282.Text = "基礎策略中心點"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label336)
        Me.GroupBox8.Controls.Add(Me.點數試算PUT4Label)
        Me.GroupBox8.Controls.Add(Me.Label332)
        Me.GroupBox8.Controls.Add(Me.點數試算PUT3Label)
        Me.GroupBox8.Controls.Add(Me.Label333)
        Me.GroupBox8.Controls.Add(Me.點數試算PUT2Label)
        Me.GroupBox8.Controls.Add(Me.Label334)
        Me.GroupBox8.Controls.Add(Me.點數試算PUT1Label)
        Me.GroupBox8.Controls.Add(Me.Label335)
        Me.GroupBox8.Controls.Add(Me.點數試算CALL4Label)
        Me.GroupBox8.Controls.Add(Me.點數試算左第一NumericUpDown)
        Me.GroupBox8.Controls.Add(Me.點數試算CALL3Label)
        Me.GroupBox8.Controls.Add(Me.點數試算左第二NumericUpDown)
        Me.GroupBox8.Controls.Add(Me.點數試算CALL2Label)
        Me.GroupBox8.Controls.Add(Me.點數試算左第四NumericUpDown)
        Me.GroupBox8.Controls.Add(Me.點數試算CALL1Label)
        Me.GroupBox8.Controls.Add(Me.Label80)
        Me.GroupBox8.Controls.Add(Me.Label112)
        Me.GroupBox8.Location = New System.Drawing.Point(29, 113)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(419, 171)
        Me.GroupBox8.TabIndex = 387
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "CALL總點數/PUT總點數"
        '
        'Label336
        '
        Me.Label336.AutoSize = True
        Me.Label336.Location = New System.Drawing.Point(70, 31)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(77, 12)
        Me.Label336.TabIndex = 350
        Me.Label336.Text = "各檔位倍比值"
        '
        '點數試算PUT4Label
        '
        Me.點數試算PUT4Label.AutoSize = True
        Me.點數試算PUT4Label.Location = New System.Drawing.Point(338, 131)
        Me.點數試算PUT4Label.Name = "點數試算PUT4Label"
        Me.點數試算PUT4Label.Size = New System.Drawing.Size(38, 12)
        Me.點數試算PUT4Label.TabIndex = 386
        Me.點數試算PUT4Label.Text = "909.09"
        '
        'Label332
        '
        Me.Label332.AutoSize = True
        Me.Label332.Location = New System.Drawing.Point(15, 56)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(38, 12)
        Me.Label332.TabIndex = 346
        Me.Label332.Text = "第1 乘"
        '
        '點數試算PUT3Label
        '
        Me.點數試算PUT3Label.AutoSize = True
        Me.點數試算PUT3Label.Location = New System.Drawing.Point(338, 106)
        Me.點數試算PUT3Label.Name = "點數試算PUT3Label"
        Me.點數試算PUT3Label.Size = New System.Drawing.Size(29, 12)
        Me.點數試算PUT3Label.TabIndex = 385
        Me.點數試算PUT3Label.Text = "1000"
        '
        'Label333
        '
        Me.Label333.AutoSize = True
        Me.Label333.Location = New System.Drawing.Point(15, 81)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(38, 12)
        Me.Label333.TabIndex = 347
        Me.Label333.Text = "第2 乘"
        '
        '點數試算PUT2Label
        '
        Me.點數試算PUT2Label.AutoSize = True
        Me.點數試算PUT2Label.Location = New System.Drawing.Point(338, 79)
        Me.點數試算PUT2Label.Name = "點數試算PUT2Label"
        Me.點數試算PUT2Label.Size = New System.Drawing.Size(44, 12)
        Me.點數試算PUT2Label.TabIndex = 384
        Me.點數試算PUT2Label.Text = "2000.00"
        '
        'Label334
        '
        Me.Label334.AutoSize = True
        Me.Label334.Location = New System.Drawing.Point(15, 106)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(23, 12)
        Me.Label334.TabIndex = 348
        Me.Label334.Text = "第3"
        '
        '點數試算PUT1Label
        '
        Me.點數試算PUT1Label.AutoSize = True
        Me.點數試算PUT1Label.Location = New System.Drawing.Point(338, 56)
        Me.點數試算PUT1Label.Name = "點數試算PUT1Label"
        Me.點數試算PUT1Label.Size = New System.Drawing.Size(44, 12)
        Me.點數試算PUT1Label.TabIndex = 383
        Me.點數試算PUT1Label.Text = "2400.00"
        '
        'Label335
        '
        Me.Label335.AutoSize = True
        Me.Label335.Location = New System.Drawing.Point(15, 131)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(38, 12)
        Me.Label335.TabIndex = 349
        Me.Label335.Text = "第4 除"
        '
        '點數試算CALL4Label
        '
        Me.點數試算CALL4Label.AutoSize = True
        Me.點數試算CALL4Label.Location = New System.Drawing.Point(224, 131)
        Me.點數試算CALL4Label.Name = "點數試算CALL4Label"
        Me.點數試算CALL4Label.Size = New System.Drawing.Size(38, 12)
        Me.點數試算CALL4Label.TabIndex = 382
        Me.點數試算CALL4Label.Text = "909.09"
        '
        '點數試算左第一NumericUpDown
        '
        Me.點數試算左第一NumericUpDown.DecimalPlaces = 2
        Me.點數試算左第一NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.點數試算左第一NumericUpDown.Location = New System.Drawing.Point(56, 50)
        Me.點數試算左第一NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.點數試算左第一NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.點數試算左第一NumericUpDown.Name = "點數試算左第一NumericUpDown"
        Me.點數試算左第一NumericUpDown.Size = New System.Drawing.Size(111, 22)
        Me.點數試算左第一NumericUpDown.TabIndex = 351
        Me.點數試算左第一NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.點數試算左第一NumericUpDown.ThousandsSeparator = True
        Me.點數試算左第一NumericUpDown.Value = New Decimal(New Integer() {12, 0, 0, 65536})
        '
        '點數試算CALL3Label
        '
        Me.點數試算CALL3Label.AutoSize = True
        Me.點數試算CALL3Label.Location = New System.Drawing.Point(224, 106)
        Me.點數試算CALL3Label.Name = "點數試算CALL3Label"
        Me.點數試算CALL3Label.Size = New System.Drawing.Size(29, 12)
        Me.點數試算CALL3Label.TabIndex = 381
        Me.點數試算CALL3Label.Text = "1000"
        '
        '點數試算左第二NumericUpDown
        '
        Me.點數試算左第二NumericUpDown.DecimalPlaces = 2
        Me.點數試算左第二NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
    End Sub
End Class
