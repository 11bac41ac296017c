Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Me.保證金回收Put大2點數NumericUpDown.ThousandsSeparator = True
        Me.保證金回收Put大2點數NumericUpDown.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        '保證金回收Put大1點數NumericUpDown
        '
        Me.保證金回收Put大1點數NumericUpDown.DecimalPlaces = 2
        Me.保證金回收Put大1點數NumericUpDown.Location = New System.Drawing.Point(155, 283)
        Me.保證金回收Put大1點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.保證金回收Put大1點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.保證金回收Put大1點數NumericUpDown.Name = "保證金回收Put大1點數NumericUpDown"
        Me.保證金回收Put大1點數NumericUpDown.Size = New System.Drawing.Size(78, 22)
        Me.保證金回收Put大1點數NumericUpDown.TabIndex = 385
        Me.保證金回收Put大1點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.保證金回收Put大1點數NumericUpDown.ThousandsSeparator = True
        Me.保證金回收Put大1點數NumericUpDown.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        '保證金回收Call大3點數NumericUpDown
        '
        Me.保證金回收Call大3點數NumericUpDown.DecimalPlaces = 2
        Me.保證金回收Call大3點數NumericUpDown.Location = New System.Drawing.Point(155, 252)
        Me.保證金回收Call大3點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.保證金回收Call大3點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.保證金回收Call大3點數NumericUpDown.Name = "保證金回收Call大3點數NumericUpDown"
        Me.保證金回收Call大3點數NumericUpDown.Size = New System.Drawing.Size(78, 22)
        Me.保證金回收Call大3點數NumericUpDown.TabIndex = 384
        Me.保證金回收Call大3點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.保證金回收Call大3點數NumericUpDown.ThousandsSeparator = True
        Me.保證金回收Call大3點數NumericUpDown.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        '保證金回收Call大2點數NumericUpDown
        '
        Me.保證金回收Call大2點數NumericUpDown.DecimalPlaces = 2
        Me.保證金回收Call大2點數NumericUpDown.Location = New System.Drawing.Point(155, 221)
        Me.保證金回收Call大2點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.保證金回收Call大2點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.保證金回收Call大2點數NumericUpDown.Name = "保證金回收Call大2點數NumericUpDown"
        Me.保證金回收Call大2點數NumericUpDown.Size = New System.Drawing.Size(78, 22)
        Me.保證金回收Call大2點數NumericUpDown.TabIndex = 383
        Me.保證金回收Call大2點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.保證金回收Call大2點數NumericUpDown.ThousandsSeparator = True
        Me.保證金回收Call大2點數NumericUpDown.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        '保證金回收Call大1點數NumericUpDown
        '
        Me.保證金回收Call大1點數NumericUpDown.DecimalPlaces = 2
        Me.保證金回收Call大1點數NumericUpDown.Location = New System.Drawing.Point(155, 189)
        Me.保證金回收Call大1點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.保證金回收Call大1點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.保證金回收Call大1點數NumericUpDown.Name = "保證金回收Call大1點數NumericUpDown"
        Me.保證金回收Call大1點數NumericUpDown.Size = New System.Drawing.Size(78, 22)
        Me.保證金回收Call大1點數NumericUpDown.TabIndex = 382
        Me.保證金回收Call大1點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.保證金回收Call大1點數NumericUpDown.ThousandsSeparator = True
        Me.保證金回收Call大1點數NumericUpDown.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        '保證金回收總開關CheckBox
        '
        Me.保證金回收總開關CheckBox.AutoSize = True
        Me.保證金回收總開關CheckBox.Location = New System.Drawing.Point(22, 21)
        Me.保證金回收總開關CheckBox.Name = "保證金回收總開關CheckBox"
        Me.保證金回收總開關CheckBox.Size = New System.Drawing.Size(131, 16)
        Me.保證金回收總開關CheckBox.TabIndex = 381
        Me.保證金回收總開關CheckBox.Text = "總開關 (保證金回收)"
        Me.保證金回收總開關CheckBox.UseVisualStyleBackColor = True
        '
        'TextBox27
        '
        Me.TextBox27.Enabled = False
        Me.TextBox27.Location = New System.Drawing.Point(324, 48)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(352, 22)
        Me.TextBox27.TabIndex = 380
        Me.TextBox27.Visible = False
        '
        '保證金回收ApplyButton
        '
        Me.保證金回收ApplyButton.Location = New System.Drawing.Point(694, 14)
        Me.保證金回收ApplyButton.Name = "保證金回收ApplyButton"
        Me.保證金回收ApplyButton.Size = New System.Drawing.Size(50, 23)
        Me.保證金回收ApplyButton.TabIndex = 377
        Me.保證金回收ApplyButton.Text = "APPLY"
        Me.保證金回收ApplyButton.UseVisualStyleBackColor = True
        '
        '保證金回收LoadButton
        '
        Me.保證金回收LoadButton.Location = New System.Drawing.Point(624, 14)
        Me.保證金回收LoadButton.Name = "保證金回收LoadButton"
        Me.保證金回收LoadButton.Size = New System.Drawing.Size(50, 23)
        Me.保證金回收LoadButton.TabIndex = 376
        Me.保證金回收LoadButton.Text = "LOAD"
        Me.保證金回收LoadButton.UseVisualStyleBackColor = True
        '
        '保證金回收SaveButton
        '
        Me.保證金回收SaveButton.Location = New System.Drawing.Point(537, 14)
        Me.保證金回收SaveButton.Name = "保證金回收SaveButton"
        Me.保證金回收SaveButton.Size = New System.Drawing.Size(69, 23)
        Me.保證金回收SaveButton.TabIndex = 375
        Me.保證金回收SaveButton.Text = "SAVE AS"
        Me.保證金回收SaveButton.UseVisualStyleBackColor = True
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(958, 350)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(29, 12)
        Me.Label103.TabIndex = 273
        Me.Label103.Text = "秒鐘"
        '
        '保證金回收Put大3秒數NumericUpDown
        '
        Me.保證金回收Put大3秒數NumericUpDown.Location = New System.Drawing.Point(888, 345)
        Me.保證金回收Put大3秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.保證金回收Put大3秒數NumericUpDown.Name = "保證金回收Put大3秒數NumericUpDown"
        Me.保證金回收Put大3秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.保證金回收Put大3秒數NumericUpDown.TabIndex = 272
        Me.保證金回收Put大3秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.保證金回收Put大3秒數NumericUpDown.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(805, 350)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(77, 12)
        Me.Label104.TabIndex = 271
        Me.Label104.Text = "口，下單間距"
        '
        '保證金回收Put大3口數NumericUpDown
        '
        Me.保證金回收Put大3口數NumericUpDown.Location = New System.Drawing.Point(730, 345)
        Me.保證金回收Put大3口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.保證金回收Put大3口數NumericUpDown.Name = "保證金回收Put大3口數NumericUpDown"
        Me.保證金回收Put大3口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.保證金回收Put大3口數NumericUpDown.TabIndex = 270
        Me.保證金回收Put大3口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.保證金回收Put大3口數NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(644, 351)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(77, 12)
        Me.Label105.TabIndex = 269
        Me.Label105.Text = "價位掛單買入"
        '
        '保證金回收Put大3價位ComboBox
        '
        Me.保證金回收Put大3價位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.保證金回收Put大3價位ComboBox.FormattingEnabled = True
        Me.保證金回收Put大3價位ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.保證金回收Put大3價位ComboBox.Location = New System.Drawing.Point(540, 347)
        Me.保證金回收Put大3價位ComboBox.Name = "保證金回收Put大3價位ComboBox"
        Me.保證金回收Put大3價位ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.保證金回收Put大3價位ComboBox.TabIndex = 268
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(456, 352)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(77, 12)
        Me.Label106.TabIndex = 267
        Me.Label106.Text = "執行買入：以"
        '
        '保證金回收Put大3檔位ComboBox
        '
        Me.保證金回收Put大3檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.保證金回收Put大3檔位ComboBox.FormattingEnabled = True
        Me.保證金回收Put大3檔位ComboBox.Items.AddRange(New Object() {"往價內8檔", "往價內7檔", "往價內6檔", "往價內5檔", "往價內4檔", "往價內3檔", "往價內2檔", "往價內1檔", "與主側同檔位", "往價外1檔", "往價外2檔", "往價外3檔", "往價外4檔", "往價外5檔", "往價外6檔", "往價外7檔", "往價外8檔"})
        Me.保證金回收Put大3檔位ComboBox.Location = New System.Drawing.Point(303, 345)
        Me.保證金回收Put大3檔位ComboBox.Name = "保證金回收Put大3檔位ComboBox"
        Me.保證金回收Put大3檔位ComboBox.Size = New System.Drawing.Size(135, 20)
        Me.保證金回收Put大3檔位ComboBox.TabIndex = 266
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(244, 352)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(53, 12)
        Me.Label107.TabIndex = 265
        Me.Label107.Text = "點的檔位"
        '
        '保證金回收Put大3CheckBox
        '
        Me.保證金回收Put大3CheckBox.AutoSize = True
        Me.保證金回收Put大3CheckBox.Location = New System.Drawing.Point(45, 351)
        Me.保證金回收Put大3CheckBox.Name = "保證金回收Put大3CheckBox"
        Me.保證金回收Put大3CheckBox.Size = New System.Drawing.Size(110, 16)
        Me.保證金回收Put大3CheckBox.TabIndex = 263
        Me.保證金回收Put大3CheckBox.Text = "尋找Put大於(bid)"
        Me.保證金回收Put大3CheckBox.UseVisualStyleBackColor = True
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(958, 318)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(29, 12)
        Me.Label98.TabIndex = 262
        Me.Label98.Text = "秒鐘"
        '
        '保證金回收Put大2秒數NumericUpDown
        '
        Me.保證金回收Put大2秒數NumericUpDown.Location = New System.Drawing.Point(888, 313)
        Me.保證金回收Put大2秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.保證金回收Put大2秒數NumericUpDown.Name = "保證金回收Put大2秒數NumericUpDown"
        Me.保證金回收Put大2秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.保證金回收Put大2秒數NumericUpDown.TabIndex = 261
        Me.保證金回收Put大2秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.保證金回收Put大2秒數NumericUpDown.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(805, 318)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(77, 12)
        Me.Label99.TabIndex = 260
        Me.Label99.Text = "口，下單間距"
        '
        '保證金回收Put大2口數NumericUpDown
        '
        Me.保證金回收Put大2口數NumericUpDown.Location = New System.Drawing.Point(730, 313)
        Me.保證金回收Put大2口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.保證金回收Put大2口數NumericUpDown.Name = "保證金回收Put大2口數NumericUpDown"
        Me.保證金回收Put大2口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.保證金回收Put大2口數NumericUpDown.TabIndex = 259
        Me.保證金回收Put大2口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.保證金回收Put大2口數NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(644, 319)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(77, 12)
        Me.Label100.TabIndex = 258
        Me.Label100.Text = "價位掛單買入"
        '
        '保證金回收Put大2價位ComboBox
        '
        Me.保證金回收Put大2價位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.保證金回收Put大2價位ComboBox.FormattingEnabled = True
        Me.保證金回收Put大2價位ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.保證金回收Put大2價位ComboBox.Location = New System.Drawing.Point(540, 315)
        Me.保證金回收Put大2價位ComboBox.Name = "保證金回收Put大2價位ComboBox"
        Me.保證金回收Put大2價位ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.保證金回收Put大2價位ComboBox.TabIndex = 257
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(456, 320)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(77, 12)
        Me.Label101.TabIndex = 256
        Me.Label101.Text = "執行買入：以"
        '
        '保證金回收Put大2檔位ComboBox
        '
        Me.保證金回收Put大2檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.保證金回收Put大2檔位ComboBox.FormattingEnabled = True
        Me.保證金回收Put大2檔位ComboBox.Items.AddRange(New Object() {"往價內8檔", "往價內7檔", "往價內6檔", "往價內5檔", "往價內4檔", "往價內3檔", "往價內2檔", "往價內1檔", "與主側同檔位", "往價外1檔", "往價外2檔", "往價外3檔", "往價外4檔", "往價外5檔", "往價外6檔", "往價外7檔", "往價外8檔"})
        Me.保證金回收Put大2檔位ComboBox.Location = New System.Drawing.Point(303, 313)
        Me.保證金回收Put大2檔位ComboBox.Name = "保證金回收Put大2檔位ComboBox"
        Me.保證金回收Put大2檔位ComboBox.Size = New System.Drawing.Size(135, 20)
        Me.保證金回收Put大2檔位ComboBox.TabIndex = 255
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(244, 320)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(53, 12)
        Me.Label102.TabIndex = 254
        Me.Label102.Text = "點的檔位"
        '
        '保證金回收Put大2CheckBox
        '
        Me.保證金回收Put大2CheckBox.AutoSize = True
        Me.保證金回收Put大2CheckBox.Location = New System.Drawing.Point(45, 319)
        Me.保證金回收Put大2CheckBox.Name = "保證金回收Put大2CheckBox"
        Me.保證金回收Put大2CheckBox.Size = New System.Drawing.Size(110, 16)
        Me.保證金回收Put大2CheckBox.TabIndex = 252
        Me.保證金回收Put大2CheckBox.Text = "尋找Put大於(bid)"
        Me.保證金回收Put大2CheckBox.UseVisualStyleBackColor = True
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(958, 286)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(29, 12)
        Me.Label93.TabIndex = 251
        Me.Label93.Text = "秒鐘"
        '
        '保證金回收Put大1秒數NumericUpDown
        '
        Me.保證金回收Put大1秒數NumericUpDown.Location = New System.Drawing.Point(888, 281)
        Me.保證金回收Put大1秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.保證金回收Put大1秒數NumericUpDown.Name = "保證金回收Put大1秒數NumericUpDown"
        Me.保證金回收Put大1秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.保證金回收Put大1秒數NumericUpDown.TabIndex = 250
        Me.保證金回收Put大1秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.保證金回收Put大1秒數NumericUpDown.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(805, 286)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(77, 12)
        Me.Label94.TabIndex = 249
        Me.Label94.Text = "口，下單間距"
        '
        '保證金回收Put大1口數NumericUpDown
        '
        Me.保證金回收Put大1口數NumericUpDown.Location = New System.Drawing.Point(730, 281)
        Me.保證金回收Put大1口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.保證金回收Put大1口數NumericUpDown.Name = "保證金回收Put大1口數NumericUpDown"
        Me.保證金回收Put大1口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.保證金回收Put大1口數NumericUpDown.TabIndex = 248
        Me.保證金回收Put大1口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.保證金回收Put大1口數NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(644, 287)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(77, 12)
        Me.Label95.TabIndex = 247
        Me.Label95.Text = "價位掛單買入"
        '
        '保證金回收Put大1價位ComboBox
        '
        Me.保證金回收Put大1價位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.保證金回收Put大1價位ComboBox.FormattingEnabled = True
        Me.保證金回收Put大1價位ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.保證金回收Put大1價位ComboBox.Location = New System.Drawing.Point(540, 283)
        Me.保證金回收Put大1價位ComboBox.Name = "保證金回收Put大1價位ComboBox"
        Me.保證金回收Put大1價位ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.保證金回收Put大1價位ComboBox.TabIndex = 246
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(456, 288)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(77, 12)
        Me.Label96.TabIndex = 245
        Me.Label96.Text = "執行買入：以"
        '
        '保證金回收Put大1檔位ComboBox
        '
        Me.保證金回收Put大1檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.保證金回收Put大1檔位ComboBox.FormattingEnabled = True
        Me.保證金回收Put大1檔位ComboBox.Items.AddRange(New Object() {"往價內8檔", "往價內7檔", "往價內6檔", "往價內5檔", "往價內4檔", "往價內3檔", "往價內2檔", "往價內1檔", "與主側同檔位", "往價外1檔", "往價外2檔", "往價外3檔", "往價外4檔", "往價外5檔", "往價外6檔", "往價外7檔", "往價外8檔"})
        Me.保證金回收Put大1檔位ComboBox.Location = New System.Drawing.Point(303, 281)
        Me.保證金回收Put大1檔位ComboBox.Name = "保證金回收Put大1檔位ComboBox"
        Me.保證金回收Put大1檔位ComboBox.Size = New System.Drawing.Size(135, 20)
        Me.保證金回收Put大1檔位ComboBox.TabIndex = 244
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(244, 288)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(53, 12)
        Me.Label97.TabIndex = 243
        Me.Label97.Text = "點的檔位"
        '
        '保證金回收Put大1CheckBox
        '
        Me.保證金回收Put大1CheckBox.AutoSize = True
        Me.保證金回收Put大1CheckBox.Location = New System.Drawing.Point(45, 287)
        Me.保證金回收Put大1CheckBox.Name = "保證金回收Put大1CheckBox"
        Me.保證金回收Put大1CheckBox.Size = New System.Drawing.Size(110, 16)
        Me.保證金回收Put大1CheckBox.TabIndex = 241
        Me.保證金回收Put大1CheckBox.Text = "尋找Put大於(bid)"
        Me.保證金回收Put大1CheckBox.UseVisualStyleBackColor = True
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(958, 255)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(29, 12)
        Me.Label88.TabIndex = 240
        Me.Label88.Text = "秒鐘"
        '
        '保證金回收Call大3秒數NumericUpDown
        '
        Me.保證金回收Call大3秒數NumericUpDown.Location = New System.Drawing.Point(888, 250)
        Me.保證金回收Call大3秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.保證金回收Call大3秒數NumericUpDown.Name = "保證金回收Call大3秒數NumericUpDown"
        Me.保證金回收Call大3秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.保證金回收Call大3秒數NumericUpDown.TabIndex = 239
        Me.保證金回收Call大3秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.保證金回收Call大3秒數NumericUpDown.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(805, 255)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(77, 12)
        Me.Label89.TabIndex = 238
        Me.Label89.Text = "口，下單間距"
        '
        '保證金回收Call大3口數NumericUpDown
        '
        Me.保證金回收Call大3口數NumericUpDown.Location = New System.Drawing.Point(730, 250)
        Me.保證金回收Call大3口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.保證金回收Call大3口數NumericUpDown.Name = "保證金回收Call大3口數NumericUpDown"
        Me.保證金回收Call大3口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.保證金回收Call大3口數NumericUpDown.TabIndex = 237
        Me.保證金回收Call大3口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.保證金回收Call大3口數NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(644, 256)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(77, 12)
        Me.Label90.TabIndex = 236
        Me.Label90.Text = "價位掛單買入"
        '
        '保證金回收Call大3價位ComboBox
        '
        Me.保證金回收Call大3價位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.保證金回收Call大3價位ComboBox.FormattingEnabled = True
        Me.保證金回收Call大3價位ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.保證金回收Call大3價位ComboBox.Location = New System.Drawing.Point(540, 252)
        Me.保證金回收Call大3價位ComboBox.Name = "保證金回收Call大3價位ComboBox"
        Me.保證金回收Call大3價位ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.保證金回收Call大3價位ComboBox.TabIndex = 235
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(456, 257)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(77, 12)
        Me.Label91.TabIndex = 234
        Me.Label91.Text = "執行買入：以"
        '
        '保證金回收Call大3檔位ComboBox
        '
        Me.保證金回收Call大3檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.保證金回收Call大3檔位ComboBox.FormattingEnabled = True
        Me.保證金回收Call大3檔位ComboBox.Items.AddRange(New Object() {"往價內8檔", "往價內7檔", "往價內6檔", "往價內5檔", "往價內4檔", "往價內3檔", "往價內2檔", "往價內1檔", "與主側同檔位", "往價外1檔", "往價外2檔", "往價外3檔", "往價外4檔", "往價外5檔", "往價外6檔", "往價外7檔", "往價外8檔"})
        Me.保證金回收Call大3檔位ComboBox.Location = New System.Drawing.Point(303, 250)
        Me.保證金回收Call大3檔位ComboBox.Name = "保證金回收Call大3檔位ComboBox"
        Me.保證金回收Call大3檔位ComboBox.Size = New System.Drawing.Size(135, 20)
        Me.保證金回收Call大3檔位ComboBox.TabIndex = 233
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(244, 257)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(53, 12)
        Me.Label92.TabIndex = 232
        Me.Label92.Text = "點的檔位"
        '
        '保證金回收Call大3CheckBox
        '
        Me.保證金回收Call大3CheckBox.AutoSize = True
        Me.保證金回收Call大3CheckBox.Location = New System.Drawing.Point(45, 256)
        Me.保證金回收Call大3CheckBox.Name = "保證金回收Call大3CheckBox"
        Me.保證金回收Call大3CheckBox.Size = New System.Drawing.Size(114, 16)
        Me.保證金回收Call大3CheckBox.TabIndex = 230
        Me.保證金回收Call大3CheckBox.Text = "尋找Call大於(bid)"
        Me.保證金回收Call大3CheckBox.UseVisualStyleBackColor = True
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(958, 224)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(29, 12)
        Me.Label76.TabIndex = 229
        Me.Label76.Text = "秒鐘"
        '
        '保證金回收Call大2秒數NumericUpDown
        '
        Me.保證金回收Call大2秒數NumericUpDown.Location = New System.Drawing.Point(888, 219)
        Me.保證金回收Call大2秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.保證金回收Call大2秒數NumericUpDown.Name = "保證金回收Call大2秒數NumericUpDown"
        Me.保證金回收Call大2秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.保證金回收Call大2秒數NumericUpDown.TabIndex = 228
        Me.保證金回收Call大2秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.保證金回收Call大2秒數NumericUpDown.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(805, 224)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(77, 12)
        Me.Label84.TabIndex = 227
        Me.Label84.Text = "口，下單間距"
        '
        '保證金回收Call大2口數NumericUpDown
        '
        Me.保證金回收Call大2口數NumericUpDown.Location = New System.Drawing.Point(730, 219)
        Me.保證金回收Call大2口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.保證金回收Call大2口數NumericUpDown.Name = "保證金回收Call大2口數NumericUpDown"
        Me.保證金回收Call大2口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.保證金回收Call大2口數NumericUpDown.TabIndex = 226
        Me.保證金回收Call大2口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.保證金回收Call大2口數NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(644, 225)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(77, 12)
        Me.Label85.TabIndex = 225
        Me.Label85.Text = "價位掛單買入"
        '
        '保證金回收Call大2價位ComboBox
        '
        Me.保證金回收Call大2價位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.保證金回收Call大2價位ComboBox.FormattingEnabled = True
        Me.保證金回收Call大2價位ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.保證金回收Call大2價位ComboBox.Location = New System.Drawing.Point(540, 221)
        Me.保證金回收Call大2價位ComboBox.Name = "保證金回收Call大2價位ComboBox"
        Me.保證金回收Call大2價位ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.保證金回收Call大2價位ComboBox.TabIndex = 224
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(456, 226)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(77, 12)
        Me.Label86.TabIndex = 223
        Me.Label86.Text = "執行買入：以"
        '
        '保證金回收Call大2檔位ComboBox
        '
        Me.保證金回收Call大2檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.保證金回收Call大2檔位ComboBox.FormattingEnabled = True
        Me.保證金回收Call大2檔位ComboBox.Items.AddRange(New Object() {"往價內8檔", "往價內7檔", "往價內6檔", "往價內5檔", "往價內4檔", "往價內3檔", "往價內2檔", "往價內1檔", "與主側同檔位", "往價外1檔", "往價外2檔", "往價外3檔", "往價外4檔", "往價外5檔", "往價外6檔", "往價外7檔", "往價外8檔"})
        Me.保證金回收Call大2檔位ComboBox.Location = New System.Drawing.Point(303, 219)
        Me.保證金回收Call大2檔位ComboBox.Name = "保證金回收Call大2檔位ComboBox"
        Me.保證金回收Call大2檔位ComboBox.Size = New System.Drawing.Size(135, 20)
        Me.保證金回收Call大2檔位ComboBox.TabIndex = 222
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(244, 226)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(53, 12)
        Me.Label87.TabIndex = 221
        Me.Label87.Text = "點的檔位"
        '
        '保證金回收Call大2CheckBox
        '
        Me.保證金回收Call大2CheckBox.AutoSize = True
        Me.保證金回收Call大2CheckBox.Location = New System.Drawing.Point(45, 225)
        Me.保證金回收Call大2CheckBox.Name = "保證金回收Call大2CheckBox"
        Me.保證金回收Call大2CheckBox.Size = New System.Drawing.Size(114, 16)
        Me.保證金回收Call大2CheckBox.TabIndex = 219
        Me.保證金回收Call大2CheckBox.Text = "尋找Call大於(bid)"
        Me.保證金回收Call大2CheckBox.UseVisualStyleBackColor = True
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(958, 193)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(29, 12)
        Me.Label75.TabIndex = 218
        Me.Label75.Text = "秒鐘"
        '
        '保證金回收Call大1秒數NumericUpDown
        '
        Me.保證金回收Call大1秒數NumericUpDown.Location = New System.Drawing.Point(888, 188)
        Me.保證金回收Call大1秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.保證金回收Call大1秒數NumericUpDown.Name = "保證金回收Call大1秒數NumericUpDown"
        Me.保證金回收Call大1秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.保證金回收Call大1秒數NumericUpDown.TabIndex = 217
        Me.保證金回收Call大1秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.保證金回收Call大1秒數NumericUpDown.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(805, 193)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(77, 12)
        Me.Label74.TabIndex = 216
        Me.Label74.Text = "口，下單間距"
        '
        '保證金回收Call大1口數NumericUpDown
        '
        Me.保證金回收Call大1口數NumericUpDown.Location = New System.Drawing.Point(730, 188)
        Me.保證金回收Call大1口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.保證金回收Call大1口數NumericUpDown.Name = "保證金回收Call大1口數NumericUpDown"
        Me.保證金回收Call大1口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.保證金回收Call大1口數NumericUpDown.TabIndex = 215
        Me.保證金回收Call大1口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.保證金回收Call大1口數NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(644, 194)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(77, 12)
        Me.Label73.TabIndex = 214
        Me.Label73.Text = "價位掛單買入"
        '
        '保證金回收Call大1價位ComboBox
        '
        Me.保證金回收Call大1價位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.保證金回收Call大1價位ComboBox.FormattingEnabled = True
        Me.保證金回收Call大1價位ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.保證金回收Call大1價位ComboBox.Location = New System.Drawing.Point(540, 190)
        Me.保證金回收Call大1價位ComboBox.Name = "保證金回收Call大1價位ComboBox"
        Me.保證金回收Call大1價位ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.保證金回收Call大1價位ComboBox.TabIndex = 213
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(456, 195)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(77, 12)
        Me.Label72.TabIndex = 212
        Me.Label72.Text = "執行買入：以"
        '
        '保證金回收Call大1檔位ComboBox
        '
        Me.保證金回收Call大1檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.保證金回收Call大1檔位ComboBox.FormattingEnabled = True
        Me.保證金回收Call大1檔位ComboBox.Items.AddRange(New Object() {"往價內8檔", "往價內7檔", "往價內6檔", "往價內5檔", "往價內4檔", "往價內3檔", "往價內2檔", "往價內1檔", "與主側同檔位", "往價外1檔", "往價外2檔", "往價外3檔", "往價外4檔", "往價外5檔", "往價外6檔", "往價外7檔", "往價外8檔"})
        Me.保證金回收Call大1檔位ComboBox.Location = New System.Drawing.Point(303, 188)
        Me.保證金回收Call大1檔位ComboBox.Name = "保證金回收Call大1檔位ComboBox"
        Me.保證金回收Call大1檔位ComboBox.Size = New System.Drawing.Size(135, 20)
        Me.保證金回收Call大1檔位ComboBox.TabIndex = 211
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(244, 195)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(53, 12)
        Me.Label71.TabIndex = 210
        Me.Label71.Text = "點的檔位"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(1001, 15)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(101, 12)
        Me.Label68.TabIndex = 205
        Me.Label68.Text = "口的檔位進行下單"
        '
        '保證金回收不下總量低於NumericUpDown
        '
        Me.保證金回收不下總量低於NumericUpDown.Location = New System.Drawing.Point(931, 8)
        Me.保證金回收不下總量低於NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.保證金回收不下總量低於NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.保證金回收不下總量低於NumericUpDown.Name = "保證金回收不下總量低於NumericUpDown"
        Me.保證金回收不下總量低於NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.保證金回收不下總量低於NumericUpDown.TabIndex = 204
        Me.保證金回收不下總量低於NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.保證金回收不下總量低於NumericUpDown.Value = New Decimal(New Integer() {99, 0, 0, 0})
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(767, 16)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(161, 12)
        Me.Label67.TabIndex = 203
        Me.Label67.Text = "防呆機制：避免對成交量低於"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(749, 128)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(239, 12)
        Me.Label66.TabIndex = 202
        Me.Label66.Text = "最近3分鐘內未能有效重組單時，暫停執行。"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(364, 101)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(377, 12)
        Me.Label65.TabIndex = 201
        Me.Label65.Text = "元時，自動執行以下回收動作。若無可用檔位，則往上依序遞補買入。"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(62, 101)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(113, 12)
        Me.Label64.TabIndex = 199
        Me.Label64.Text = "當保證金餘額低於："
        '
        '保證金回收Call大1CheckBox
        '
        Me.保證金回收Call大1CheckBox.AutoSize = True
        Me.保證金回收Call大1CheckBox.Location = New System.Drawing.Point(45, 194)
        Me.保證金回收Call大1CheckBox.Name = "保證金回收Call大1CheckBox"
        Me.保證金回收Call大1CheckBox.Size = New System.Drawing.Size(114, 16)
        Me.保證金回收Call大1CheckBox.TabIndex = 198
        Me.保證金回收Call大1CheckBox.Text = "尋找Call大於(bid)"
        Me.保證金回收Call大1CheckBox.UseVisualStyleBackColor = True
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(1080, 39)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(92, 12)
        Me.Label79.TabIndex = 177
        Me.Label79.Text = "秒 未成交則取消"
        '
        '保證金回收日盤刪單秒數NumericUpDown
        '
        Me.保證金回收日盤刪單秒數NumericUpDown.Location = New System.Drawing.Point(1010, 33)
        Me.保證金回收日盤刪單秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.保證金回收日盤刪單秒數NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.保證金回收日盤刪單秒數NumericUpDown.Name = "保證金回收日盤刪單秒數NumericUpDown"
        Me.保證金回收日盤刪單秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.保證金回收日盤刪單秒數NumericUpDown.TabIndex = 176
        Me.保證金回收日盤刪單秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.保證金回收日盤刪單秒數NumericUpDown.Value = New Decimal(New Integer() {57, 0, 0, 0})
        '
        '保證金回收日盤刪單CheckBox
        '
        Me.保證金回收日盤刪單CheckBox.AutoSize = True
        Me.保證金回收日盤刪單CheckBox.Checked = True
        Me.保證金回收日盤刪單CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.保證金回收日盤刪單CheckBox.Enabled = False
        Me.保證金回收日盤刪單CheckBox.Location = New System.Drawing.Point(769, 36)
        Me.保證金回收日盤刪單CheckBox.Name = "保證金回收日盤刪單CheckBox"
        Me.保證金回收日盤刪單CheckBox.Size = New System.Drawing.Size(240, 16)
        Me.保證金回收日盤刪單CheckBox.TabIndex = 175
        Me.保證金回收日盤刪單CheckBox.Text = "啟用追回，本策略刪單時間：每筆委託後"
        Me.保證金回收日盤刪單CheckBox.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.AutoScroll = True
        Me.TabPage8.Controls.Add(Me.Panel5)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(1447, 255)
        Me.TabPage8.TabIndex = 3
        Me.TabPage8.Text = "保證金回收2"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.AutoScroll = True
        Me.Panel5.AutoScrollMinSize = New System.Drawing.Size(700, 280)
        Me.Panel5.Controls.Add(Me.保證金回收2重啟總開關狀態ComboBox)
        Me.Panel5.Controls.Add(Me.Label572)
        Me.Panel5.Controls.Add(Me.Label466)
        Me.Panel5.Controls.Add(Me.Label482)
        Me.Panel5.Controls.Add(Me.Label481)
        Me.Panel5.Controls.Add(Me.Label480)
        Me.Panel5.Controls.Add(Me.Label479)
        Me.Panel5.Controls.Add(Me.Label478)
        Me.Panel5.Controls.Add(Me.Label477)
        Me.Panel5.Controls.Add(Me.Label475)
        Me.Panel5.Controls.Add(Me.Label474)
        Me.Panel5.Controls.Add(Me.Label465)
        Me.Panel5.Controls.Add(Me.GroupBox24)
        Me.Panel5.Controls.Add(Me.GroupBox13)
        Me.Panel5.Controls.Add(Me.Label83)
        Me.Panel5.Controls.Add(Me.Label108)
        Me.Panel5.Controls.Add(Me.保證金回收2停買Put口數NumericUpDown)
        Me.Panel5.Controls.Add(Me.保證金回收2停買Call口數NumericUpDown)
        Me.Panel5.Controls.Add(Me.保證金回收2停買PutCheckBox)
        Me.Panel5.Controls.Add(Me.保證金回收2停買CallCheckBox)
        Me.Panel5.Controls.Add(Me.保證金回收2總開關CheckBox)
        Me.Panel5.Controls.Add(Me.TextBox32)
        Me.Panel5.Controls.Add(Me.保證金回收2ApplyButton)
        Me.Panel5.Controls.Add(Me.保證金回收2LoadButton)
        Me.Panel5.Controls.Add(Me.保證金回收2SaveButton)
        Me.Panel5.Controls.Add(Me.Label128)
        Me.Panel5.Controls.Add(Me.保證金回收2不下總量低於NumericUpDown)
        Me.Panel5.Controls.Add(Me.Label127)
        Me.Panel5.Controls.Add(Me.Label123)
        Me.Panel5.Controls.Add(Me.保證金回收2Put尋找秒數NumericUpDown)
        Me.Panel5.Controls.Add(Me.Label124)
        Me.Panel5.Controls.Add(Me.保證金回收2Put尋找口數NumericUpDown)
        Me.Panel5.Controls.Add(Me.Label125)
        Me.Panel5.Controls.Add(Me.保證金回收2Put尋找價位ComboBox)
        Me.Panel5.Controls.Add(Me.Label126)
        Me.Panel5.Controls.Add(Me.保證金回收2Put尋找檔位ComboBox)
        Me.Panel5.Controls.Add(Me.Label122)
        Me.Panel5.Controls.Add(Me.保證金回收2Call尋找秒數NumericUpDown)
        Me.Panel5.Controls.Add(Me.Label121)
        Me.Panel5.Controls.Add(Me.保證金回收2Call尋找口數NumericUpDown)
        Me.Panel5.Controls.Add(Me.Label120)
        Me.Panel5.Controls.Add(Me.保證金回收2Call尋找價位ComboBox)
        Me.Panel5.Controls.Add(Me.Label119)
        Me.Panel5.Controls.Add(Me.保證金回收2Call尋找檔位ComboBox)
        Me.Panel5.Controls.Add(Me.保證金回收2Put尋找CheckBox)
        Me.Panel5.Controls.Add(Me.保證金回收2Call尋找CheckBox)
        Me.Panel5.Controls.Add(Me.Label118)
        Me.Panel5.Controls.Add(Me.Label117)
        Me.Panel5.Controls.Add(Me.Label116)
        Me.Panel5.Controls.Add(Me.Label115)
        Me.Panel5.Controls.Add(Me.Label110)
        Me.Panel5.Controls.Add(Me.保證金回收2日盤刪單秒數NumericUpDown)
        Me.Panel5.Controls.Add(Me.保證金回收2日盤刪單CheckBox)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(3, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1441, 249)
        Me.Panel5.TabIndex = 1
        '
        '保證金回收2重啟總開關狀態ComboBox
        '
        Me.保證金回收2重啟總開關狀態ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.保證金回收2重啟總開關狀態ComboBox.FormattingEnabled = True
        Me.保證金回收2重啟總開關狀態ComboBox.Items.AddRange(New Object() {"不執行", "執行", "維持重啟前狀態"})
        Me.保證金回收2重啟總開關狀態ComboBox.Location = New System.Drawing.Point(363, 17)
        Me.保證金回收2重啟總開關狀態ComboBox.Name = "保證金回收2重啟總開關狀態ComboBox"
        Me.保證金回收2重啟總開關狀態ComboBox.Size = New System.Drawing.Size(135, 20)
        Me.保證金回收2重啟總開關狀態ComboBox.TabIndex = 506
        '
        'Label572
        '
        Me.Label572.AutoSize = True
        Me.Label572.Location = New System.Drawing.Point(232, 22)
        Me.Label572.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label572.Name = "Label572"
        Me.Label572.Size = New System.Drawing.Size(113, 12)
        Me.Label572.TabIndex = 505
        Me.Label572.Text = "程式啟動時，總開關"
        '
        'Label466
        '
        Me.Label466.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label466.Location = New System.Drawing.Point(850, 64)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(2, 200)
        Me.Label466.TabIndex = 504
        '
        'Label482
        '
        Me.Label482.AutoSize = True
        Me.Label482.Location = New System.Drawing.Point(692, 174)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(53, 12)
        Me.Label482.TabIndex = 497
        Me.Label482.Text = "下單間隔"
        '
        'Label481
        '
        Me.Label481.AutoSize = True
        Me.Label481.Location = New System.Drawing.Point(535, 174)
        Me.Label481.Name = "Label481"
        Me.Label481.Size = New System.Drawing.Size(53, 12)
        Me.Label481.TabIndex = 496
        Me.Label481.Text = "下單口數"
        '
        'Label480
        '
        Me.Label480.AutoSize = True
        Me.Label480.Location = New System.Drawing.Point(347, 174)
        Me.Label480.Name = "Label480"
        Me.Label480.Size = New System.Drawing.Size(77, 12)
        Me.Label480.TabIndex = 495
        Me.Label480.Text = "掛單價格參考"
        '
        'Label479
        '
        Me.Label479.AutoSize = True
        Me.Label479.Location = New System.Drawing.Point(168, 174)
        Me.Label479.Name = "Label479"
        Me.Label479.Size = New System.Drawing.Size(53, 12)
        Me.Label479.TabIndex = 494
        Me.Label479.Text = "下單檔位"
        '
        'Label478
        '
        Me.Label478.AutoSize = True
        Me.Label478.Location = New System.Drawing.Point(79, 174)
        Me.Label478.Name = "Label478"
        Me.Label478.Size = New System.Drawing.Size(53, 12)
        Me.Label478.TabIndex = 493
        Me.Label478.Text = "尋找方向"
        '
        'Label477
        '
        Me.Label477.AutoSize = True
        Me.Label477.Location = New System.Drawing.Point(13, 174)
        Me.Label477.Name = "Label477"
        Me.Label477.Size = New System.Drawing.Size(53, 12)
        Me.Label477.TabIndex = 492
        Me.Label477.Text = "是否啟動"
        '
        'Label475
        '
        Me.Label475.AutoSize = True
        Me.Label475.ForeColor = System.Drawing.Color.Blue
        Me.Label475.Location = New System.Drawing.Point(856, 70)
        Me.Label475.Name = "Label475"
        Me.Label475.Size = New System.Drawing.Size(119, 12)
        Me.Label475.TabIndex = 490
        Me.Label475.Text = "2自動選擇與風險控管"
        '
        'Label474
        '
        Me.Label474.AutoSize = True
        Me.Label474.ForeColor = System.Drawing.Color.Blue
        Me.Label474.Location = New System.Drawing.Point(25, 70)
        Me.Label474.Name = "Label474"
        Me.Label474.Size = New System.Drawing.Size(86, 12)
        Me.Label474.TabIndex = 489
        Me.Label474.Text = "1.啟動條件設定"
        '
        'Label465
        '
        Me.Label465.BackColor = System.Drawing.Color.Orange
        Me.Label465.Location = New System.Drawing.Point(1, 60)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(1200, 4)
        Me.Label465.TabIndex = 488
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Label179)
        Me.GroupBox24.Controls.Add(Me.Label180)
        Me.GroupBox24.Controls.Add(Me.保證金回收2餘額低於趴NumericUpDown)
        Me.GroupBox24.Controls.Add(Me.Label181)
        Me.GroupBox24.Controls.Add(Me.保證金回收2餘額低於趴RadioButton)
        Me.GroupBox24.Controls.Add(Me.保證金回收2餘額低於RadioButton)
        Me.GroupBox24.Controls.Add(Me.保證金回收2餘額低於NumericUpDown)
        Me.GroupBox24.Location = New System.Drawing.Point(154, 86)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(180, 80)
        Me.GroupBox24.TabIndex = 401
        Me.GroupBox24.TabStop = False
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Location = New System.Drawing.Point(30, 51)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(53, 12)
        Me.Label179.TabIndex = 396
        Me.Label179.Text = "權益總值"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Location = New System.Drawing.Point(162, 51)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(14, 12)
        Me.Label180.TabIndex = 397
        Me.Label180.Text = "%"
        '
        '保證金回收2餘額低於趴NumericUpDown
        '
        Me.保證金回收2餘額低於趴NumericUpDown.Location = New System.Drawing.Point(92, 45)
        Me.保證金回收2餘額低於趴NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.保證金回收2餘額低於趴NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.保證金回收2餘額低於趴NumericUpDown.Name = "保證金回收2餘額低於趴NumericUpDown"
        Me.保證金回收2餘額低於趴NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.保證金回收2餘額低於趴NumericUpDown.TabIndex = 396
        Me.保證金回收2餘額低於趴NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.保證金回收2餘額低於趴NumericUpDown.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(161, 23)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(17, 12)
        Me.Label181.TabIndex = 203
        Me.Label181.Text = "元"
        '
        '保證金回收2餘額低於趴RadioButton
        '
        Me.保證金回收2餘額低於趴RadioButton.AutoSize = True
        Me.保證金回收2餘額低於趴RadioButton.Checked = True
        Me.保證金回收2餘額低於趴RadioButton.Location = New System.Drawing.Point(7, 50)
        Me.保證金回收2餘額低於趴RadioButton.Name = "保證金回收2餘額低於趴RadioButton"
        Me.保證金回收2餘額低於趴RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.保證金回收2餘額低於趴RadioButton.TabIndex = 202
        Me.保證金回收2餘額低於趴RadioButton.TabStop = True
        Me.保證金回收2餘額低於趴RadioButton.UseVisualStyleBackColor = True
        '
        '保證金回收2餘額低於RadioButton
        '
        Me.保證金回收2餘額低於RadioButton.AutoSize = True
        Me.保證金回收2餘額低於RadioButton.Location = New System.Drawing.Point(7, 21)
        Me.保證金回收2餘額低於RadioButton.Name = "保證金回收2餘額低於RadioButton"
        Me.保證金回收2餘額低於RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.保證金回收2餘額低於RadioButton.TabIndex = 201
        Me.保證金回收2餘額低於RadioButton.UseVisualStyleBackColor = True
        '
        '保證金回收2餘額低於NumericUpDown
        '
        Me.保證金回收2餘額低於NumericUpDown.Location = New System.Drawing.Point(25, 17)
        Me.保證金回收2餘額低於NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.保證金回收2餘額低於NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.保證金回收2餘額低於NumericUpDown.Name = "保證金回收2餘額低於NumericUpDown"
        Me.保證金回收2餘額低於NumericUpDown.Size = New System.Drawing.Size(131, 22)
        Me.保證金回收2餘額低於NumericUpDown.TabIndex = 200
        Me.保證金回收2餘額低於NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.保證金回收2餘額低於NumericUpDown.ThousandsSeparator = True
        Me.保證金回收2餘額低於NumericUpDown.Value = New Decimal(New Integer() {300000, 0, 0, 0})
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.保證金回收2智能下單CheckBox)
        Me.GroupBox13.Controls.Add(Me.Label129)
        Me.GroupBox13.Controls.Add(Me.保證金回收2雙方差距小口數NumericUpDown)
        Me.GroupBox13.Controls.Add(Me.Label130)
        Me.GroupBox13.Location = New System.Drawing.Point(892, 85)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(378, 71)
        Me.GroupBox13.TabIndex = 400
        Me.GroupBox13.TabStop = False
        '
        '保證金回收2智能下單CheckBox
        '
        Me.保證金回收2智能下單CheckBox.AutoSize = True
        Me.保證金回收2智能下單CheckBox.Checked = True
        Me.保證金回收2智能下單CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.保證金回收2智能下單CheckBox.Location = New System.Drawing.Point(21, 18)
        Me.保證金回收2智能下單CheckBox.Name = "保證金回收2智能下單CheckBox"
        Me.保證金回收2智能下單CheckBox.Size = New System.Drawing.Size(334, 16)
        Me.保證金回收2智能下單CheckBox.TabIndex = 277
        Me.保證金回收2智能下單CheckBox.Text = "智能下單：自動挑選CALL-PUT兩方中，賣/買差最大的一方"
        Me.保證金回收2智能下單CheckBox.UseVisualStyleBackColor = True
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(45, 48)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(113, 12)
        Me.Label129.TabIndex = 299
        Me.Label129.Text = "當雙方差距小於等於"
        '
        '保證金回收2雙方差距小口數NumericUpDown
        '
        Me.保證金回收2雙方差距小口數NumericUpDown.Location = New System.Drawing.Point(160, 41)
        Me.保證金回收2雙方差距小口數NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.保證金回收2雙方差距小口數NumericUpDown.Name = "保證金回收2雙方差距小口數NumericUpDown"
        Me.保證金回收2雙方差距小口數NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.保證金回收2雙方差距小口數NumericUpDown.TabIndex = 300
        Me.保證金回收2雙方差距小口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(236, 48)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(113, 12)
        Me.Label130.TabIndex = 301
        Me.Label130.Text = "口時，雙邊同時下。"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(1143, 194)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(98, 12)
        Me.Label83.TabIndex = 399
        Me.Label83.Text = "口時，停止買PUT"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(1143, 169)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(107, 12)
        Me.Label108.TabIndex = 398
        Me.Label108.Text = "口時，停止買CALL"
        '
        '保證金回收2停買Put口數NumericUpDown
        '
        Me.保證金回收2停買Put口數NumericUpDown.Location = New System.Drawing.Point(1073, 190)
        Me.保證金回收2停買Put口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.保證金回收2停買Put口數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.保證金回收2停買Put口數NumericUpDown.Name = "保證金回收2停買Put口數NumericUpDown"
        Me.保證金回收2停買Put口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.保證金回收2停買Put口數NumericUpDown.TabIndex = 397
        Me.保證金回收2停買Put口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '保證金回收2停買Call口數NumericUpDown
        '
        Me.保證金回收2停買Call口數NumericUpDown.Location = New System.Drawing.Point(1073, 163)
        Me.保證金回收2停買Call口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.保證金回收2停買Call口數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.保證金回收2停買Call口數NumericUpDown.Name = "保證金回收2停買Call口數NumericUpDown"
        Me.保證金回收2停買Call口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.保證金回收2停買Call口數NumericUpDown.TabIndex = 396
        Me.保證金回收2停買Call口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '保證金回收2停買PutCheckBox
        '
        Me.保證金回收2停買PutCheckBox.AutoSize = True
        Me.保證金回收2停買PutCheckBox.Checked = True
        Me.保證金回收2停買PutCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.保證金回收2停買PutCheckBox.Location = New System.Drawing.Point(867, 196)
        Me.保證金回收2停買PutCheckBox.Name = "保證金回收2停買PutCheckBox"
        Me.保證金回收2停買PutCheckBox.Size = New System.Drawing.Size(201, 16)
        Me.保證金回收2停買PutCheckBox.TabIndex = 395
        Me.保證金回收2停買PutCheckBox.Text = "當PUT買方口數大於等於賣方口數"
        Me.保證金回收2停買PutCheckBox.UseVisualStyleBackColor = True
        '
        '保證金回收2停買CallCheckBox
        '
        Me.保證金回收2停買CallCheckBox.AutoSize = True
        Me.保證金回收2停買CallCheckBox.Checked = True
        Me.保證金回收2停買CallCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.保證金回收2停買CallCheckBox.Location = New System.Drawing.Point(867, 168)
        Me.保證金回收2停買CallCheckBox.Name = "保證金回收2停買CallCheckBox"
        Me.保證金回收2停買CallCheckBox.Size = New System.Drawing.Size(210, 16)
        Me.保證金回收2停買CallCheckBox.TabIndex = 394
        Me.保證金回收2停買CallCheckBox.Text = "當CALL買方口數大於等於賣方口數"
        Me.保證金回收2停買CallCheckBox.UseVisualStyleBackColor = True
        '
        '保證金回收2總開關CheckBox
        '
        Me.保證金回收2總開關CheckBox.AutoSize = True
        Me.保證金回收2總開關CheckBox.Location = New System.Drawing.Point(22, 21)
        Me.保證金回收2總開關CheckBox.Name = "保證金回收2總開關CheckBox"
        Me.保證金回收2總開關CheckBox.Size = New System.Drawing.Size(137, 16)
        Me.保證金回收2總開關CheckBox.TabIndex = 381
        Me.保證金回收2總開關CheckBox.Text = "總開關 (保證金回收2)"
        Me.保證金回收2總開關CheckBox.UseVisualStyleBackColor = True
        '
        'TextBox32
        '
        Me.TextBox32.Enabled = False
        Me.TextBox32.Location = New System.Drawing.Point(324, 43)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(352, 22)
        Me.TextBox32.TabIndex = 380
        Me.TextBox32.Visible = False
        '
        '保證金回收2ApplyButton
        '
        Me.保證金回收2ApplyButton.Location = New System.Drawing.Point(694, 14)
        Me.保證金回收2ApplyButton.Name = "保證金回收2ApplyButton"
        Me.保證金回收2ApplyButton.Size = New System.Drawing.Size(50, 23)
        Me.保證金回收2ApplyButton.TabIndex = 377
        Me.保證金回收2ApplyButton.Text = "APPLY"
        Me.保證金回收2ApplyButton.UseVisualStyleBackColor = True
        '
        '保證金回收2LoadButton
        '
        Me.保證金回收2LoadButton.Location = New System.Drawing.Point(624, 14)
        Me.保證金回收2LoadButton.Name = "保證金回收2LoadButton"
        Me.保證金回收2LoadButton.Size = New System.Drawing.Size(50, 23)
        Me.保證金回收2LoadButton.TabIndex = 376
        Me.保證金回收2LoadButton.Text = "LOAD"
        Me.保證金回收2LoadButton.UseVisualStyleBackColor = True
        '
        '保證金回收2SaveButton
        '
        Me.保證金回收2SaveButton.Location = New System.Drawing.Point(537, 14)
        Me.保證金回收2SaveButton.Name = "保證金回收2SaveButton"
        Me.保證金回收2SaveButton.Size = New System.Drawing.Size(69, 23)
        Me.保證金回收2SaveButton.TabIndex = 375
        Me.保證金回收2SaveButton.Text = "SAVE AS"
        Me.保證金回收2SaveButton.UseVisualStyleBackColor = True
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(1012, 15)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(101, 12)
        Me.Label128.TabIndex = 298
        Me.Label128.Text = "口的檔位進行下單"
        '
        '保證金回收2不下總量低於NumericUpDown
        '
        Me.保證金回收2不下總量低於NumericUpDown.Location = New System.Drawing.Point(931, 8)
        Me.保證金回收2不下總量低於NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.保證金回收2不下總量低於NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.保證金回收2不下總量低於NumericUpDown.Name = "保證金回收2不下總量低於NumericUpDown"
        Me.保證金回收2不下總量低於NumericUpDown.Size = New System.Drawing.Size(77, 22)
        Me.保證金回收2不下總量低於NumericUpDown.TabIndex = 297
        Me.保證金回收2不下總量低於NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.保證金回收2不下總量低於NumericUpDown.Value = New Decimal(New Integer() {99, 0, 0, 0})
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(767, 16)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(161, 12)
        Me.Label127.TabIndex = 296
        Me.Label127.Text = "防呆機制：避免對成交量低於"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(756, 237)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(29, 12)
        Me.Label123.TabIndex = 295
        Me.Label123.Text = "秒鐘"
        '
        '保證金回收2Put尋找秒數NumericUpDown
        '
        Me.保證金回收2Put尋找秒數NumericUpDown.Location = New System.Drawing.Point(688, 232)
        Me.保證金回收2Put尋找秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.保證金回收2Put尋找秒數NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.保證金回收2Put尋找秒數NumericUpDown.Name = "保證金回收2Put尋找秒數NumericUpDown"
        Me.保證金回收2Put尋找秒數NumericUpDown.Size = New System.Drawing.Size(62, 22)
    End Sub

End Class
