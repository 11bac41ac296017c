Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart20()
        花式下單2買賣12ComboBox.Location = New System.Drawing.Point(316, 412)
        花式下單2買賣12ComboBox.Name = "花式下單2買賣12ComboBox"
        花式下單2買賣12ComboBox.Size = New System.Drawing.Size(74, 20)
        花式下單2買賣12ComboBox.TabIndex = 285
        '花式下單2檔位12ComboBox
        花式下單2檔位12ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2檔位12ComboBox.FormattingEnabled = True
        花式下單2檔位12ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        花式下單2檔位12ComboBox.Location = New System.Drawing.Point(220, 412)
        花式下單2檔位12ComboBox.Name = "花式下單2檔位12ComboBox"
        花式下單2檔位12ComboBox.Size = New System.Drawing.Size(90, 20)
        花式下單2檔位12ComboBox.TabIndex = 284
        '花式下單2買賣權12ComboBox
        花式下單2買賣權12ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣權12ComboBox.FormattingEnabled = True
        花式下單2買賣權12ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        花式下單2買賣權12ComboBox.Location = New System.Drawing.Point(143, 414)
        花式下單2買賣權12ComboBox.Name = "花式下單2買賣權12ComboBox"
        花式下單2買賣權12ComboBox.Size = New System.Drawing.Size(67, 20)
        花式下單2買賣權12ComboBox.TabIndex = 283
        '花式下單2狀態12Button
        花式下單2狀態12Button.Location = New System.Drawing.Point(62, 412)
        花式下單2狀態12Button.Name = "花式下單2狀態12Button"
        花式下單2狀態12Button.Size = New System.Drawing.Size(65, 23)
        花式下單2狀態12Button.TabIndex = 282
        花式下單2狀態12Button.Text = "閒置中"
        花式下單2狀態12Button.UseVisualStyleBackColor = True
        '花式下單2狀態備註11TextBox
        花式下單2狀態備註11TextBox.Enabled = False
        花式下單2狀態備註11TextBox.Location = New System.Drawing.Point(973, 379)
        花式下單2狀態備註11TextBox.Name = "花式下單2狀態備註11TextBox"
        花式下單2狀態備註11TextBox.ReadOnly = True
        花式下單2狀態備註11TextBox.Size = New System.Drawing.Size(352, 22)
        花式下單2狀態備註11TextBox.TabIndex = 280
        '花式下單2已跑次數11NumericUpDown
        花式下單2已跑次數11NumericUpDown.Location = New System.Drawing.Point(905, 379)
        花式下單2已跑次數11NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2已跑次數11NumericUpDown.Name = "花式下單2已跑次數11NumericUpDown"
        花式下單2已跑次數11NumericUpDown.ReadOnly = True
        花式下單2已跑次數11NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2已跑次數11NumericUpDown.TabIndex = 279
        花式下單2已跑次數11NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '花式下單2倒數計時11NumericUpDown
        花式下單2倒數計時11NumericUpDown.Location = New System.Drawing.Point(831, 379)
        花式下單2倒數計時11NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2倒數計時11NumericUpDown.Name = "花式下單2倒數計時11NumericUpDown"
        花式下單2倒數計時11NumericUpDown.ReadOnly = True
        花式下單2倒數計時11NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2倒數計時11NumericUpDown.TabIndex = 278
        花式下單2倒數計時11NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '花式下單2保證金11NumericUpDown
        花式下單2保證金11NumericUpDown.Location = New System.Drawing.Point(722, 381)
        花式下單2保證金11NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        花式下單2保證金11NumericUpDown.Name = "花式下單2保證金11NumericUpDown"
        花式下單2保證金11NumericUpDown.Size = New System.Drawing.Size(95, 22)
        花式下單2保證金11NumericUpDown.TabIndex = 277
        花式下單2保證金11NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2保證金11NumericUpDown.ThousandsSeparator = True
        '花式下單2次數11NumericUpDown
        花式下單2次數11NumericUpDown.Location = New System.Drawing.Point(654, 381)
        花式下單2次數11NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        花式下單2次數11NumericUpDown.Name = "花式下單2次數11NumericUpDown"
        花式下單2次數11NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2次數11NumericUpDown.TabIndex = 276
        花式下單2次數11NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2次數11NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '花式下單2間隔秒11NumericUpDown
        花式下單2間隔秒11NumericUpDown.Location = New System.Drawing.Point(580, 381)
        花式下單2間隔秒11NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        花式下單2間隔秒11NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        花式下單2間隔秒11NumericUpDown.Name = "花式下單2間隔秒11NumericUpDown"
        花式下單2間隔秒11NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2間隔秒11NumericUpDown.TabIndex = 275
        花式下單2間隔秒11NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2間隔秒11NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '花式下單2口數11NumericUpDown
        花式下單2口數11NumericUpDown.Location = New System.Drawing.Point(504, 381)
        花式下單2口數11NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        花式下單2口數11NumericUpDown.Name = "花式下單2口數11NumericUpDown"
        花式下單2口數11NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2口數11NumericUpDown.TabIndex = 274
        花式下單2口數11NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2口數11NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '花式下單2價位11ComboBox
        花式下單2價位11ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2價位11ComboBox.FormattingEnabled = True
        花式下單2價位11ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        花式下單2價位11ComboBox.Location = New System.Drawing.Point(396, 383)
        花式下單2價位11ComboBox.Name = "花式下單2價位11ComboBox"
        花式下單2價位11ComboBox.Size = New System.Drawing.Size(92, 20)
        花式下單2價位11ComboBox.TabIndex = 273
        '花式下單2買賣11ComboBox
        花式下單2買賣11ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣11ComboBox.FormattingEnabled = True
        花式下單2買賣11ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        花式下單2買賣11ComboBox.Location = New System.Drawing.Point(316, 383)
        花式下單2買賣11ComboBox.Name = "花式下單2買賣11ComboBox"
        花式下單2買賣11ComboBox.Size = New System.Drawing.Size(74, 20)
        花式下單2買賣11ComboBox.TabIndex = 272
        '花式下單2檔位11ComboBox
        花式下單2檔位11ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2檔位11ComboBox.FormattingEnabled = True
        花式下單2檔位11ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        花式下單2檔位11ComboBox.Location = New System.Drawing.Point(220, 383)
        花式下單2檔位11ComboBox.Name = "花式下單2檔位11ComboBox"
        花式下單2檔位11ComboBox.Size = New System.Drawing.Size(90, 20)
        花式下單2檔位11ComboBox.TabIndex = 271
        '花式下單2買賣權11ComboBox
        花式下單2買賣權11ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣權11ComboBox.FormattingEnabled = True
        花式下單2買賣權11ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        花式下單2買賣權11ComboBox.Location = New System.Drawing.Point(143, 385)
        花式下單2買賣權11ComboBox.Name = "花式下單2買賣權11ComboBox"
        花式下單2買賣權11ComboBox.Size = New System.Drawing.Size(67, 20)
        花式下單2買賣權11ComboBox.TabIndex = 270
        '花式下單2狀態11Button
        花式下單2狀態11Button.Location = New System.Drawing.Point(62, 383)
        花式下單2狀態11Button.Name = "花式下單2狀態11Button"
        花式下單2狀態11Button.Size = New System.Drawing.Size(65, 23)
        花式下單2狀態11Button.TabIndex = 269
        花式下單2狀態11Button.Text = "閒置中"
        花式下單2狀態11Button.UseVisualStyleBackColor = True
        '花式下單2狀態備註10TextBox
        花式下單2狀態備註10TextBox.Enabled = False
        花式下單2狀態備註10TextBox.Location = New System.Drawing.Point(973, 350)
        花式下單2狀態備註10TextBox.Name = "花式下單2狀態備註10TextBox"
        花式下單2狀態備註10TextBox.ReadOnly = True
        花式下單2狀態備註10TextBox.Size = New System.Drawing.Size(352, 22)
        花式下單2狀態備註10TextBox.TabIndex = 267
        '花式下單2已跑次數10NumericUpDown
        花式下單2已跑次數10NumericUpDown.Location = New System.Drawing.Point(905, 350)
        花式下單2已跑次數10NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2已跑次數10NumericUpDown.Name = "花式下單2已跑次數10NumericUpDown"
        花式下單2已跑次數10NumericUpDown.ReadOnly = True
        花式下單2已跑次數10NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2已跑次數10NumericUpDown.TabIndex = 266
        花式下單2已跑次數10NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '花式下單2倒數計時10NumericUpDown
        花式下單2倒數計時10NumericUpDown.Location = New System.Drawing.Point(831, 350)
        花式下單2倒數計時10NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2倒數計時10NumericUpDown.Name = "花式下單2倒數計時10NumericUpDown"
        花式下單2倒數計時10NumericUpDown.ReadOnly = True
        花式下單2倒數計時10NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2倒數計時10NumericUpDown.TabIndex = 265
        花式下單2倒數計時10NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '花式下單2保證金10NumericUpDown
        花式下單2保證金10NumericUpDown.Location = New System.Drawing.Point(722, 352)
        花式下單2保證金10NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        花式下單2保證金10NumericUpDown.Name = "花式下單2保證金10NumericUpDown"
        花式下單2保證金10NumericUpDown.Size = New System.Drawing.Size(95, 22)
        花式下單2保證金10NumericUpDown.TabIndex = 264
        花式下單2保證金10NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2保證金10NumericUpDown.ThousandsSeparator = True
        '花式下單2次數10NumericUpDown
        花式下單2次數10NumericUpDown.Location = New System.Drawing.Point(654, 352)
        花式下單2次數10NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        花式下單2次數10NumericUpDown.Name = "花式下單2次數10NumericUpDown"
        花式下單2次數10NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2次數10NumericUpDown.TabIndex = 263
        花式下單2次數10NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2次數10NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '花式下單2間隔秒10NumericUpDown
        花式下單2間隔秒10NumericUpDown.Location = New System.Drawing.Point(580, 352)
        花式下單2間隔秒10NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        花式下單2間隔秒10NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        花式下單2間隔秒10NumericUpDown.Name = "花式下單2間隔秒10NumericUpDown"
        花式下單2間隔秒10NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2間隔秒10NumericUpDown.TabIndex = 262
        花式下單2間隔秒10NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2間隔秒10NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '花式下單2口數10NumericUpDown
        花式下單2口數10NumericUpDown.Location = New System.Drawing.Point(504, 352)
        花式下單2口數10NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        花式下單2口數10NumericUpDown.Name = "花式下單2口數10NumericUpDown"
        花式下單2口數10NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2口數10NumericUpDown.TabIndex = 261
        花式下單2口數10NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2口數10NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '花式下單2價位10ComboBox
        花式下單2價位10ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2價位10ComboBox.FormattingEnabled = True
        花式下單2價位10ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        花式下單2價位10ComboBox.Location = New System.Drawing.Point(396, 354)
        花式下單2價位10ComboBox.Name = "花式下單2價位10ComboBox"
        花式下單2價位10ComboBox.Size = New System.Drawing.Size(92, 20)
        花式下單2價位10ComboBox.TabIndex = 260
        '花式下單2買賣10ComboBox
        花式下單2買賣10ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣10ComboBox.FormattingEnabled = True
        花式下單2買賣10ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        花式下單2買賣10ComboBox.Location = New System.Drawing.Point(316, 354)
        花式下單2買賣10ComboBox.Name = "花式下單2買賣10ComboBox"
        花式下單2買賣10ComboBox.Size = New System.Drawing.Size(74, 20)
        花式下單2買賣10ComboBox.TabIndex = 259
        '花式下單2檔位10ComboBox
        花式下單2檔位10ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2檔位10ComboBox.FormattingEnabled = True
        花式下單2檔位10ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        花式下單2檔位10ComboBox.Location = New System.Drawing.Point(220, 354)
        花式下單2檔位10ComboBox.Name = "花式下單2檔位10ComboBox"
        花式下單2檔位10ComboBox.Size = New System.Drawing.Size(90, 20)
        花式下單2檔位10ComboBox.TabIndex = 258
        '花式下單2買賣權10ComboBox
        花式下單2買賣權10ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣權10ComboBox.FormattingEnabled = True
        花式下單2買賣權10ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        花式下單2買賣權10ComboBox.Location = New System.Drawing.Point(143, 356)
        花式下單2買賣權10ComboBox.Name = "花式下單2買賣權10ComboBox"
        花式下單2買賣權10ComboBox.Size = New System.Drawing.Size(67, 20)
        花式下單2買賣權10ComboBox.TabIndex = 257
        '花式下單2狀態10Button
        花式下單2狀態10Button.Location = New System.Drawing.Point(62, 354)
        花式下單2狀態10Button.Name = "花式下單2狀態10Button"
        花式下單2狀態10Button.Size = New System.Drawing.Size(65, 23)
        花式下單2狀態10Button.TabIndex = 256
        花式下單2狀態10Button.Text = "閒置中"
        花式下單2狀態10Button.UseVisualStyleBackColor = True
        '花式下單2狀態備註9TextBox
        花式下單2狀態備註9TextBox.Enabled = False
        花式下單2狀態備註9TextBox.Location = New System.Drawing.Point(973, 321)
        花式下單2狀態備註9TextBox.Name = "花式下單2狀態備註9TextBox"
        花式下單2狀態備註9TextBox.ReadOnly = True
        花式下單2狀態備註9TextBox.Size = New System.Drawing.Size(352, 22)
        花式下單2狀態備註9TextBox.TabIndex = 254
        '花式下單2已跑次數9NumericUpDown
        花式下單2已跑次數9NumericUpDown.Location = New System.Drawing.Point(905, 321)
        花式下單2已跑次數9NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2已跑次數9NumericUpDown.Name = "花式下單2已跑次數9NumericUpDown"
        花式下單2已跑次數9NumericUpDown.ReadOnly = True
        花式下單2已跑次數9NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2已跑次數9NumericUpDown.TabIndex = 253
        花式下單2已跑次數9NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '花式下單2倒數計時9NumericUpDown
        花式下單2倒數計時9NumericUpDown.Location = New System.Drawing.Point(831, 321)
        花式下單2倒數計時9NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2倒數計時9NumericUpDown.Name = "花式下單2倒數計時9NumericUpDown"
        花式下單2倒數計時9NumericUpDown.ReadOnly = True
        花式下單2倒數計時9NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2倒數計時9NumericUpDown.TabIndex = 252
        花式下單2倒數計時9NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '花式下單2保證金9NumericUpDown
        花式下單2保證金9NumericUpDown.Location = New System.Drawing.Point(722, 323)
        花式下單2保證金9NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        花式下單2保證金9NumericUpDown.Name = "花式下單2保證金9NumericUpDown"
        花式下單2保證金9NumericUpDown.Size = New System.Drawing.Size(95, 22)
        花式下單2保證金9NumericUpDown.TabIndex = 251
        花式下單2保證金9NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2保證金9NumericUpDown.ThousandsSeparator = True
        '花式下單2次數9NumericUpDown
        花式下單2次數9NumericUpDown.Location = New System.Drawing.Point(654, 323)
        花式下單2次數9NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        花式下單2次數9NumericUpDown.Name = "花式下單2次數9NumericUpDown"
        花式下單2次數9NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2次數9NumericUpDown.TabIndex = 250
        花式下單2次數9NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2次數9NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '花式下單2間隔秒9NumericUpDown
        花式下單2間隔秒9NumericUpDown.Location = New System.Drawing.Point(580, 323)
        花式下單2間隔秒9NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        花式下單2間隔秒9NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        花式下單2間隔秒9NumericUpDown.Name = "花式下單2間隔秒9NumericUpDown"
        花式下單2間隔秒9NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2間隔秒9NumericUpDown.TabIndex = 249
        花式下單2間隔秒9NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2間隔秒9NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '花式下單2口數9NumericUpDown
        花式下單2口數9NumericUpDown.Location = New System.Drawing.Point(504, 323)
        花式下單2口數9NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        花式下單2口數9NumericUpDown.Name = "花式下單2口數9NumericUpDown"
        花式下單2口數9NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2口數9NumericUpDown.TabIndex = 248
        花式下單2口數9NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2口數9NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '花式下單2價位9ComboBox
        花式下單2價位9ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2價位9ComboBox.FormattingEnabled = True
        花式下單2價位9ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        花式下單2價位9ComboBox.Location = New System.Drawing.Point(396, 325)
        花式下單2價位9ComboBox.Name = "花式下單2價位9ComboBox"
        花式下單2價位9ComboBox.Size = New System.Drawing.Size(92, 20)
        花式下單2價位9ComboBox.TabIndex = 247
        '花式下單2買賣9ComboBox
        花式下單2買賣9ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣9ComboBox.FormattingEnabled = True
        花式下單2買賣9ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        花式下單2買賣9ComboBox.Location = New System.Drawing.Point(316, 325)
        花式下單2買賣9ComboBox.Name = "花式下單2買賣9ComboBox"
        花式下單2買賣9ComboBox.Size = New System.Drawing.Size(74, 20)
        花式下單2買賣9ComboBox.TabIndex = 246
        '花式下單2檔位9ComboBox
        花式下單2檔位9ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2檔位9ComboBox.FormattingEnabled = True
        花式下單2檔位9ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        花式下單2檔位9ComboBox.Location = New System.Drawing.Point(220, 325)
        花式下單2檔位9ComboBox.Name = "花式下單2檔位9ComboBox"
        花式下單2檔位9ComboBox.Size = New System.Drawing.Size(90, 20)
        花式下單2檔位9ComboBox.TabIndex = 245
        '花式下單2買賣權9ComboBox
        花式下單2買賣權9ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣權9ComboBox.FormattingEnabled = True
        花式下單2買賣權9ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        花式下單2買賣權9ComboBox.Location = New System.Drawing.Point(143, 327)
        花式下單2買賣權9ComboBox.Name = "花式下單2買賣權9ComboBox"
        花式下單2買賣權9ComboBox.Size = New System.Drawing.Size(67, 20)
        花式下單2買賣權9ComboBox.TabIndex = 244
        '花式下單2狀態9Button
        花式下單2狀態9Button.Location = New System.Drawing.Point(62, 325)
        花式下單2狀態9Button.Name = "花式下單2狀態9Button"
        花式下單2狀態9Button.Size = New System.Drawing.Size(65, 23)
        花式下單2狀態9Button.TabIndex = 243
        花式下單2狀態9Button.Text = "閒置中"
        花式下單2狀態9Button.UseVisualStyleBackColor = True
        '花式下單2狀態備註8TextBox
        花式下單2狀態備註8TextBox.Enabled = False
        花式下單2狀態備註8TextBox.Location = New System.Drawing.Point(973, 292)
        花式下單2狀態備註8TextBox.Name = "花式下單2狀態備註8TextBox"
        花式下單2狀態備註8TextBox.ReadOnly = True
        花式下單2狀態備註8TextBox.Size = New System.Drawing.Size(352, 22)
        花式下單2狀態備註8TextBox.TabIndex = 241
        '花式下單2已跑次數8NumericUpDown
        花式下單2已跑次數8NumericUpDown.Location = New System.Drawing.Point(905, 292)
        花式下單2已跑次數8NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2已跑次數8NumericUpDown.Name = "花式下單2已跑次數8NumericUpDown"
        花式下單2已跑次數8NumericUpDown.ReadOnly = True
        花式下單2已跑次數8NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2已跑次數8NumericUpDown.TabIndex = 240
        花式下單2已跑次數8NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '花式下單2倒數計時8NumericUpDown
        花式下單2倒數計時8NumericUpDown.Location = New System.Drawing.Point(831, 292)
        花式下單2倒數計時8NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2倒數計時8NumericUpDown.Name = "花式下單2倒數計時8NumericUpDown"
        花式下單2倒數計時8NumericUpDown.ReadOnly = True
        花式下單2倒數計時8NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2倒數計時8NumericUpDown.TabIndex = 239
        花式下單2倒數計時8NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '花式下單2保證金8NumericUpDown
        花式下單2保證金8NumericUpDown.Location = New System.Drawing.Point(722, 294)
        花式下單2保證金8NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        花式下單2保證金8NumericUpDown.Name = "花式下單2保證金8NumericUpDown"
        花式下單2保證金8NumericUpDown.Size = New System.Drawing.Size(95, 22)
        花式下單2保證金8NumericUpDown.TabIndex = 238
        花式下單2保證金8NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2保證金8NumericUpDown.ThousandsSeparator = True
        '花式下單2次數8NumericUpDown
        花式下單2次數8NumericUpDown.Location = New System.Drawing.Point(654, 294)
        花式下單2次數8NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        花式下單2次數8NumericUpDown.Name = "花式下單2次數8NumericUpDown"
        花式下單2次數8NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2次數8NumericUpDown.TabIndex = 237
        花式下單2次數8NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2次數8NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '花式下單2間隔秒8NumericUpDown
        花式下單2間隔秒8NumericUpDown.Location = New System.Drawing.Point(580, 294)
        花式下單2間隔秒8NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        花式下單2間隔秒8NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        花式下單2間隔秒8NumericUpDown.Name = "花式下單2間隔秒8NumericUpDown"
        花式下單2間隔秒8NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2間隔秒8NumericUpDown.TabIndex = 236
        花式下單2間隔秒8NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2間隔秒8NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '花式下單2口數8NumericUpDown
        花式下單2口數8NumericUpDown.Location = New System.Drawing.Point(504, 294)
        花式下單2口數8NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        花式下單2口數8NumericUpDown.Name = "花式下單2口數8NumericUpDown"
        花式下單2口數8NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2口數8NumericUpDown.TabIndex = 235
        花式下單2口數8NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2口數8NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '花式下單2價位8ComboBox
        花式下單2價位8ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2價位8ComboBox.FormattingEnabled = True
        花式下單2價位8ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        花式下單2價位8ComboBox.Location = New System.Drawing.Point(396, 296)
        花式下單2價位8ComboBox.Name = "花式下單2價位8ComboBox"
        花式下單2價位8ComboBox.Size = New System.Drawing.Size(92, 20)
        花式下單2價位8ComboBox.TabIndex = 234
        '花式下單2買賣8ComboBox
        花式下單2買賣8ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣8ComboBox.FormattingEnabled = True
        花式下單2買賣8ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        花式下單2買賣8ComboBox.Location = New System.Drawing.Point(316, 296)
        花式下單2買賣8ComboBox.Name = "花式下單2買賣8ComboBox"
        花式下單2買賣8ComboBox.Size = New System.Drawing.Size(74, 20)
        花式下單2買賣8ComboBox.TabIndex = 233
        '花式下單2檔位8ComboBox
        花式下單2檔位8ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2檔位8ComboBox.FormattingEnabled = True
        花式下單2檔位8ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        花式下單2檔位8ComboBox.Location = New System.Drawing.Point(220, 296)
        花式下單2檔位8ComboBox.Name = "花式下單2檔位8ComboBox"
        花式下單2檔位8ComboBox.Size = New System.Drawing.Size(90, 20)
        花式下單2檔位8ComboBox.TabIndex = 232
        '花式下單2買賣權8ComboBox
        花式下單2買賣權8ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣權8ComboBox.FormattingEnabled = True
        花式下單2買賣權8ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        花式下單2買賣權8ComboBox.Location = New System.Drawing.Point(143, 298)
        花式下單2買賣權8ComboBox.Name = "花式下單2買賣權8ComboBox"
        花式下單2買賣權8ComboBox.Size = New System.Drawing.Size(67, 20)
        花式下單2買賣權8ComboBox.TabIndex = 231
        '花式下單2狀態8Button
        花式下單2狀態8Button.Location = New System.Drawing.Point(62, 296)
        花式下單2狀態8Button.Name = "花式下單2狀態8Button"
        花式下單2狀態8Button.Size = New System.Drawing.Size(65, 23)
        花式下單2狀態8Button.TabIndex = 230
        花式下單2狀態8Button.Text = "閒置中"
        花式下單2狀態8Button.UseVisualStyleBackColor = True
        '花式下單2狀態備註7TextBox
        花式下單2狀態備註7TextBox.Enabled = False
        花式下單2狀態備註7TextBox.Location = New System.Drawing.Point(973, 263)
        花式下單2狀態備註7TextBox.Name = "花式下單2狀態備註7TextBox"
        花式下單2狀態備註7TextBox.ReadOnly = True
        花式下單2狀態備註7TextBox.Size = New System.Drawing.Size(352, 22)
        花式下單2狀態備註7TextBox.TabIndex = 228
        '花式下單2已跑次數7NumericUpDown
        花式下單2已跑次數7NumericUpDown.Location = New System.Drawing.Point(905, 263)
        花式下單2已跑次數7NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2已跑次數7NumericUpDown.Name = "花式下單2已跑次數7NumericUpDown"
        花式下單2已跑次數7NumericUpDown.ReadOnly = True
        花式下單2已跑次數7NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2已跑次數7NumericUpDown.TabIndex = 227
        花式下單2已跑次數7NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '花式下單2倒數計時7NumericUpDown
        花式下單2倒數計時7NumericUpDown.Location = New System.Drawing.Point(831, 263)
        花式下單2倒數計時7NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2倒數計時7NumericUpDown.Name = "花式下單2倒數計時7NumericUpDown"
        花式下單2倒數計時7NumericUpDown.ReadOnly = True
        花式下單2倒數計時7NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2倒數計時7NumericUpDown.TabIndex = 226
        花式下單2倒數計時7NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '花式下單2保證金7NumericUpDown
        花式下單2保證金7NumericUpDown.Location = New System.Drawing.Point(722, 265)
        花式下單2保證金7NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        花式下單2保證金7NumericUpDown.Name = "花式下單2保證金7NumericUpDown"
        花式下單2保證金7NumericUpDown.Size = New System.Drawing.Size(95, 22)
        花式下單2保證金7NumericUpDown.TabIndex = 225
        花式下單2保證金7NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2保證金7NumericUpDown.ThousandsSeparator = True
        '花式下單2次數7NumericUpDown
        花式下單2次數7NumericUpDown.Location = New System.Drawing.Point(654, 265)
        花式下單2次數7NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        花式下單2次數7NumericUpDown.Name = "花式下單2次數7NumericUpDown"
        花式下單2次數7NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2次數7NumericUpDown.TabIndex = 224
        花式下單2次數7NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2次數7NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '花式下單2間隔秒7NumericUpDown
        花式下單2間隔秒7NumericUpDown.Location = New System.Drawing.Point(580, 265)
        花式下單2間隔秒7NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        花式下單2間隔秒7NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        花式下單2間隔秒7NumericUpDown.Name = "花式下單2間隔秒7NumericUpDown"
        花式下單2間隔秒7NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2間隔秒7NumericUpDown.TabIndex = 223
        花式下單2間隔秒7NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2間隔秒7NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '花式下單2口數7NumericUpDown
        花式下單2口數7NumericUpDown.Location = New System.Drawing.Point(504, 265)
        花式下單2口數7NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        花式下單2口數7NumericUpDown.Name = "花式下單2口數7NumericUpDown"
        花式下單2口數7NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2口數7NumericUpDown.TabIndex = 222
        花式下單2口數7NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2口數7NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '花式下單2價位7ComboBox
        花式下單2價位7ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2價位7ComboBox.FormattingEnabled = True
        花式下單2價位7ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        花式下單2價位7ComboBox.Location = New System.Drawing.Point(396, 267)
        花式下單2價位7ComboBox.Name = "花式下單2價位7ComboBox"
        花式下單2價位7ComboBox.Size = New System.Drawing.Size(92, 20)
        花式下單2價位7ComboBox.TabIndex = 221
        '花式下單2買賣7ComboBox
        花式下單2買賣7ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣7ComboBox.FormattingEnabled = True
        花式下單2買賣7ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        花式下單2買賣7ComboBox.Location = New System.Drawing.Point(316, 267)
        花式下單2買賣7ComboBox.Name = "花式下單2買賣7ComboBox"
        花式下單2買賣7ComboBox.Size = New System.Drawing.Size(74, 20)
        花式下單2買賣7ComboBox.TabIndex = 220
        '花式下單2檔位7ComboBox
        花式下單2檔位7ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2檔位7ComboBox.FormattingEnabled = True
        花式下單2檔位7ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        花式下單2檔位7ComboBox.Location = New System.Drawing.Point(220, 267)
        花式下單2檔位7ComboBox.Name = "花式下單2檔位7ComboBox"
        花式下單2檔位7ComboBox.Size = New System.Drawing.Size(90, 20)
        花式下單2檔位7ComboBox.TabIndex = 219
        '花式下單2買賣權7ComboBox
        花式下單2買賣權7ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣權7ComboBox.FormattingEnabled = True
        花式下單2買賣權7ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        花式下單2買賣權7ComboBox.Location = New System.Drawing.Point(143, 269)
        花式下單2買賣權7ComboBox.Name = "花式下單2買賣權7ComboBox"
        花式下單2買賣權7ComboBox.Size = New System.Drawing.Size(67, 20)
        花式下單2買賣權7ComboBox.TabIndex = 218
        '花式下單2狀態7Button
        花式下單2狀態7Button.Location = New System.Drawing.Point(62, 267)
        花式下單2狀態7Button.Name = "花式下單2狀態7Button"
        花式下單2狀態7Button.Size = New System.Drawing.Size(65, 23)
        花式下單2狀態7Button.TabIndex = 217
        花式下單2狀態7Button.Text = "閒置中"
        花式下單2狀態7Button.UseVisualStyleBackColor = True
        '花式下單2狀態備註6TextBox
        花式下單2狀態備註6TextBox.Enabled = False
        花式下單2狀態備註6TextBox.Location = New System.Drawing.Point(973, 234)
        花式下單2狀態備註6TextBox.Name = "花式下單2狀態備註6TextBox"
        花式下單2狀態備註6TextBox.ReadOnly = True
        花式下單2狀態備註6TextBox.Size = New System.Drawing.Size(352, 22)
        花式下單2狀態備註6TextBox.TabIndex = 215
        '花式下單2已跑次數6NumericUpDown
        花式下單2已跑次數6NumericUpDown.Location = New System.Drawing.Point(905, 234)
        花式下單2已跑次數6NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2已跑次數6NumericUpDown.Name = "花式下單2已跑次數6NumericUpDown"
        花式下單2已跑次數6NumericUpDown.ReadOnly = True
        花式下單2已跑次數6NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2已跑次數6NumericUpDown.TabIndex = 214
        花式下單2已跑次數6NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '花式下單2倒數計時6NumericUpDown
        花式下單2倒數計時6NumericUpDown.Location = New System.Drawing.Point(831, 234)
        花式下單2倒數計時6NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2倒數計時6NumericUpDown.Name = "花式下單2倒數計時6NumericUpDown"
        花式下單2倒數計時6NumericUpDown.ReadOnly = True
        花式下單2倒數計時6NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2倒數計時6NumericUpDown.TabIndex = 213
        花式下單2倒數計時6NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '花式下單2保證金6NumericUpDown
        花式下單2保證金6NumericUpDown.Location = New System.Drawing.Point(722, 236)
        花式下單2保證金6NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        花式下單2保證金6NumericUpDown.Name = "花式下單2保證金6NumericUpDown"
        花式下單2保證金6NumericUpDown.Size = New System.Drawing.Size(95, 22)
        花式下單2保證金6NumericUpDown.TabIndex = 212
        花式下單2保證金6NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2保證金6NumericUpDown.ThousandsSeparator = True
        '花式下單2次數6NumericUpDown
        花式下單2次數6NumericUpDown.Location = New System.Drawing.Point(654, 236)
        花式下單2次數6NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        花式下單2次數6NumericUpDown.Name = "花式下單2次數6NumericUpDown"
        花式下單2次數6NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2次數6NumericUpDown.TabIndex = 211
        花式下單2次數6NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2次數6NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '花式下單2間隔秒6NumericUpDown
        花式下單2間隔秒6NumericUpDown.Location = New System.Drawing.Point(580, 236)
        花式下單2間隔秒6NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        花式下單2間隔秒6NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        花式下單2間隔秒6NumericUpDown.Name = "花式下單2間隔秒6NumericUpDown"
        花式下單2間隔秒6NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2間隔秒6NumericUpDown.TabIndex = 210
        花式下單2間隔秒6NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2間隔秒6NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '花式下單2口數6NumericUpDown
        花式下單2口數6NumericUpDown.Location = New System.Drawing.Point(504, 236)
        花式下單2口數6NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        花式下單2口數6NumericUpDown.Name = "花式下單2口數6NumericUpDown"
        花式下單2口數6NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2口數6NumericUpDown.TabIndex = 209
        花式下單2口數6NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2口數6NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '花式下單2價位6ComboBox
        花式下單2價位6ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2價位6ComboBox.FormattingEnabled = True
        花式下單2價位6ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        花式下單2價位6ComboBox.Location = New System.Drawing.Point(396, 238)
        花式下單2價位6ComboBox.Name = "花式下單2價位6ComboBox"
        花式下單2價位6ComboBox.Size = New System.Drawing.Size(92, 20)
        花式下單2價位6ComboBox.TabIndex = 208
        '花式下單2買賣6ComboBox
        花式下單2買賣6ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣6ComboBox.FormattingEnabled = True
        花式下單2買賣6ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        花式下單2買賣6ComboBox.Location = New System.Drawing.Point(316, 238)
        花式下單2買賣6ComboBox.Name = "花式下單2買賣6ComboBox"
        花式下單2買賣6ComboBox.Size = New System.Drawing.Size(74, 20)
        花式下單2買賣6ComboBox.TabIndex = 207
        '花式下單2檔位6ComboBox
        花式下單2檔位6ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2檔位6ComboBox.FormattingEnabled = True
        花式下單2檔位6ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        花式下單2檔位6ComboBox.Location = New System.Drawing.Point(220, 238)
        花式下單2檔位6ComboBox.Name = "花式下單2檔位6ComboBox"
        花式下單2檔位6ComboBox.Size = New System.Drawing.Size(90, 20)
        花式下單2檔位6ComboBox.TabIndex = 206
        '花式下單2買賣權6ComboBox
        花式下單2買賣權6ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣權6ComboBox.FormattingEnabled = True
        花式下單2買賣權6ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        花式下單2買賣權6ComboBox.Location = New System.Drawing.Point(143, 240)
        花式下單2買賣權6ComboBox.Name = "花式下單2買賣權6ComboBox"
        花式下單2買賣權6ComboBox.Size = New System.Drawing.Size(67, 20)
        花式下單2買賣權6ComboBox.TabIndex = 205
        '花式下單2狀態6Button
        花式下單2狀態6Button.Location = New System.Drawing.Point(62, 238)
        花式下單2狀態6Button.Name = "花式下單2狀態6Button"
        花式下單2狀態6Button.Size = New System.Drawing.Size(65, 23)
        花式下單2狀態6Button.TabIndex = 204
        花式下單2狀態6Button.Text = "閒置中"
        花式下單2狀態6Button.UseVisualStyleBackColor = True
        '花式下單2狀態備註5TextBox
        花式下單2狀態備註5TextBox.Enabled = False
        花式下單2狀態備註5TextBox.Location = New System.Drawing.Point(973, 205)
        花式下單2狀態備註5TextBox.Name = "花式下單2狀態備註5TextBox"
        花式下單2狀態備註5TextBox.ReadOnly = True
        花式下單2狀態備註5TextBox.Size = New System.Drawing.Size(352, 22)
        花式下單2狀態備註5TextBox.TabIndex = 202
        '花式下單2已跑次數5NumericUpDown
        花式下單2已跑次數5NumericUpDown.Location = New System.Drawing.Point(905, 205)
        花式下單2已跑次數5NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2已跑次數5NumericUpDown.Name = "花式下單2已跑次數5NumericUpDown"
        花式下單2已跑次數5NumericUpDown.ReadOnly = True
        花式下單2已跑次數5NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2已跑次數5NumericUpDown.TabIndex = 201
        花式下單2已跑次數5NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '花式下單2倒數計時5NumericUpDown
        花式下單2倒數計時5NumericUpDown.Location = New System.Drawing.Point(831, 205)
        花式下單2倒數計時5NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2倒數計時5NumericUpDown.Name = "花式下單2倒數計時5NumericUpDown"
        花式下單2倒數計時5NumericUpDown.ReadOnly = True
        花式下單2倒數計時5NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2倒數計時5NumericUpDown.TabIndex = 200
        花式下單2倒數計時5NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '花式下單2保證金5NumericUpDown
        花式下單2保證金5NumericUpDown.Location = New System.Drawing.Point(722, 207)
        花式下單2保證金5NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        花式下單2保證金5NumericUpDown.Name = "花式下單2保證金5NumericUpDown"
        花式下單2保證金5NumericUpDown.Size = New System.Drawing.Size(95, 22)
        花式下單2保證金5NumericUpDown.TabIndex = 199
        花式下單2保證金5NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2保證金5NumericUpDown.ThousandsSeparator = True
        '花式下單2次數5NumericUpDown
        花式下單2次數5NumericUpDown.Location = New System.Drawing.Point(654, 207)
        花式下單2次數5NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        花式下單2次數5NumericUpDown.Name = "花式下單2次數5NumericUpDown"
        花式下單2次數5NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2次數5NumericUpDown.TabIndex = 198
        花式下單2次數5NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2次數5NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '花式下單2間隔秒5NumericUpDown
        花式下單2間隔秒5NumericUpDown.Location = New System.Drawing.Point(580, 207)
        花式下單2間隔秒5NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        花式下單2間隔秒5NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        花式下單2間隔秒5NumericUpDown.Name = "花式下單2間隔秒5NumericUpDown"
        花式下單2間隔秒5NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2間隔秒5NumericUpDown.TabIndex = 197
        花式下單2間隔秒5NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2間隔秒5NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '花式下單2口數5NumericUpDown
        花式下單2口數5NumericUpDown.Location = New System.Drawing.Point(504, 207)
        花式下單2口數5NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        花式下單2口數5NumericUpDown.Name = "花式下單2口數5NumericUpDown"
        花式下單2口數5NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2口數5NumericUpDown.TabIndex = 196
        花式下單2口數5NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2口數5NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '花式下單2價位5ComboBox
        花式下單2價位5ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2價位5ComboBox.FormattingEnabled = True
        花式下單2價位5ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        花式下單2價位5ComboBox.Location = New System.Drawing.Point(396, 209)
        花式下單2價位5ComboBox.Name = "花式下單2價位5ComboBox"
        花式下單2價位5ComboBox.Size = New System.Drawing.Size(92, 20)
        花式下單2價位5ComboBox.TabIndex = 195
        '花式下單2買賣5ComboBox
        花式下單2買賣5ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣5ComboBox.FormattingEnabled = True
        花式下單2買賣5ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        花式下單2買賣5ComboBox.Location = New System.Drawing.Point(316, 209)
        花式下單2買賣5ComboBox.Name = "花式下單2買賣5ComboBox"
        花式下單2買賣5ComboBox.Size = New System.Drawing.Size(74, 20)
        花式下單2買賣5ComboBox.TabIndex = 194
        '花式下單2檔位5ComboBox
        花式下單2檔位5ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2檔位5ComboBox.FormattingEnabled = True
        花式下單2檔位5ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        花式下單2檔位5ComboBox.Location = New System.Drawing.Point(220, 209)
        花式下單2檔位5ComboBox.Name = "花式下單2檔位5ComboBox"
        花式下單2檔位5ComboBox.Size = New System.Drawing.Size(90, 20)
        花式下單2檔位5ComboBox.TabIndex = 193
        '花式下單2買賣權5ComboBox
        花式下單2買賣權5ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣權5ComboBox.FormattingEnabled = True
        花式下單2買賣權5ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        花式下單2買賣權5ComboBox.Location = New System.Drawing.Point(143, 211)
        花式下單2買賣權5ComboBox.Name = "花式下單2買賣權5ComboBox"
        花式下單2買賣權5ComboBox.Size = New System.Drawing.Size(67, 20)
        花式下單2買賣權5ComboBox.TabIndex = 192
        '花式下單2狀態5Button
        花式下單2狀態5Button.Location = New System.Drawing.Point(62, 209)
        花式下單2狀態5Button.Name = "花式下單2狀態5Button"
        花式下單2狀態5Button.Size = New System.Drawing.Size(65, 23)
        花式下單2狀態5Button.TabIndex = 191
        花式下單2狀態5Button.Text = "閒置中"
        花式下單2狀態5Button.UseVisualStyleBackColor = True
        '花式下單2狀態備註4TextBox
        花式下單2狀態備註4TextBox.Enabled = False
        花式下單2狀態備註4TextBox.Location = New System.Drawing.Point(973, 176)
        花式下單2狀態備註4TextBox.Name = "花式下單2狀態備註4TextBox"
        花式下單2狀態備註4TextBox.ReadOnly = True
        花式下單2狀態備註4TextBox.Size = New System.Drawing.Size(352, 22)
        花式下單2狀態備註4TextBox.TabIndex = 189
        '花式下單2已跑次數4NumericUpDown
        花式下單2已跑次數4NumericUpDown.Location = New System.Drawing.Point(905, 176)
        花式下單2已跑次數4NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2已跑次數4NumericUpDown.Name = "花式下單2已跑次數4NumericUpDown"
        花式下單2已跑次數4NumericUpDown.ReadOnly = True
        花式下單2已跑次數4NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2已跑次數4NumericUpDown.TabIndex = 188
        花式下單2已跑次數4NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '花式下單2倒數計時4NumericUpDown
        花式下單2倒數計時4NumericUpDown.Location = New System.Drawing.Point(831, 176)
        花式下單2倒數計時4NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2倒數計時4NumericUpDown.Name = "花式下單2倒數計時4NumericUpDown"
        花式下單2倒數計時4NumericUpDown.ReadOnly = True
        花式下單2倒數計時4NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2倒數計時4NumericUpDown.TabIndex = 187
        花式下單2倒數計時4NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '花式下單2保證金4NumericUpDown
        花式下單2保證金4NumericUpDown.Location = New System.Drawing.Point(722, 178)
        花式下單2保證金4NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        花式下單2保證金4NumericUpDown.Name = "花式下單2保證金4NumericUpDown"
        花式下單2保證金4NumericUpDown.Size = New System.Drawing.Size(95, 22)
        花式下單2保證金4NumericUpDown.TabIndex = 186
        花式下單2保證金4NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2保證金4NumericUpDown.ThousandsSeparator = True
        '花式下單2次數4NumericUpDown
        花式下單2次數4NumericUpDown.Location = New System.Drawing.Point(654, 178)
        花式下單2次數4NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        花式下單2次數4NumericUpDown.Name = "花式下單2次數4NumericUpDown"
        花式下單2次數4NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2次數4NumericUpDown.TabIndex = 185
        花式下單2次數4NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2次數4NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '花式下單2間隔秒4NumericUpDown
        花式下單2間隔秒4NumericUpDown.Location = New System.Drawing.Point(580, 178)
        花式下單2間隔秒4NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        花式下單2間隔秒4NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        花式下單2間隔秒4NumericUpDown.Name = "花式下單2間隔秒4NumericUpDown"
        花式下單2間隔秒4NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2間隔秒4NumericUpDown.TabIndex = 184
        花式下單2間隔秒4NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2間隔秒4NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '花式下單2口數4NumericUpDown
        花式下單2口數4NumericUpDown.Location = New System.Drawing.Point(504, 178)
        花式下單2口數4NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        花式下單2口數4NumericUpDown.Name = "花式下單2口數4NumericUpDown"
        花式下單2口數4NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2口數4NumericUpDown.TabIndex = 183
        花式下單2口數4NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2口數4NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '花式下單2價位4ComboBox
        花式下單2價位4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2價位4ComboBox.FormattingEnabled = True
        花式下單2價位4ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        花式下單2價位4ComboBox.Location = New System.Drawing.Point(396, 180)
        花式下單2價位4ComboBox.Name = "花式下單2價位4ComboBox"
        花式下單2價位4ComboBox.Size = New System.Drawing.Size(92, 20)
        花式下單2價位4ComboBox.TabIndex = 182
        '花式下單2買賣4ComboBox
        花式下單2買賣4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣4ComboBox.FormattingEnabled = True
        花式下單2買賣4ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        花式下單2買賣4ComboBox.Location = New System.Drawing.Point(316, 180)
        花式下單2買賣4ComboBox.Name = "花式下單2買賣4ComboBox"
        花式下單2買賣4ComboBox.Size = New System.Drawing.Size(74, 20)
        花式下單2買賣4ComboBox.TabIndex = 181
        '花式下單2檔位4ComboBox
        花式下單2檔位4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2檔位4ComboBox.FormattingEnabled = True
        花式下單2檔位4ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        花式下單2檔位4ComboBox.Location = New System.Drawing.Point(220, 180)
        花式下單2檔位4ComboBox.Name = "花式下單2檔位4ComboBox"
        花式下單2檔位4ComboBox.Size = New System.Drawing.Size(90, 20)
        花式下單2檔位4ComboBox.TabIndex = 180
        '花式下單2買賣權4ComboBox
        花式下單2買賣權4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣權4ComboBox.FormattingEnabled = True
        花式下單2買賣權4ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        花式下單2買賣權4ComboBox.Location = New System.Drawing.Point(143, 182)
        花式下單2買賣權4ComboBox.Name = "花式下單2買賣權4ComboBox"
        花式下單2買賣權4ComboBox.Size = New System.Drawing.Size(67, 20)
        花式下單2買賣權4ComboBox.TabIndex = 179
        '花式下單2狀態4Button
        花式下單2狀態4Button.Location = New System.Drawing.Point(62, 180)
        花式下單2狀態4Button.Name = "花式下單2狀態4Button"
        花式下單2狀態4Button.Size = New System.Drawing.Size(65, 23)
        花式下單2狀態4Button.TabIndex = 178
        花式下單2狀態4Button.Text = "閒置中"
        花式下單2狀態4Button.UseVisualStyleBackColor = True
        '花式下單2狀態備註3TextBox
        花式下單2狀態備註3TextBox.Enabled = False
        花式下單2狀態備註3TextBox.Location = New System.Drawing.Point(973, 147)
        花式下單2狀態備註3TextBox.Name = "花式下單2狀態備註3TextBox"
        花式下單2狀態備註3TextBox.ReadOnly = True
        花式下單2狀態備註3TextBox.Size = New System.Drawing.Size(352, 22)
        花式下單2狀態備註3TextBox.TabIndex = 176
        '花式下單2已跑次數3NumericUpDown
        花式下單2已跑次數3NumericUpDown.Location = New System.Drawing.Point(905, 147)
        花式下單2已跑次數3NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2已跑次數3NumericUpDown.Name = "花式下單2已跑次數3NumericUpDown"
        花式下單2已跑次數3NumericUpDown.ReadOnly = True
        花式下單2已跑次數3NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2已跑次數3NumericUpDown.TabIndex = 175
        花式下單2已跑次數3NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '花式下單2倒數計時3NumericUpDown
        花式下單2倒數計時3NumericUpDown.Location = New System.Drawing.Point(831, 147)
        花式下單2倒數計時3NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2倒數計時3NumericUpDown.Name = "花式下單2倒數計時3NumericUpDown"
        花式下單2倒數計時3NumericUpDown.ReadOnly = True
        花式下單2倒數計時3NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2倒數計時3NumericUpDown.TabIndex = 174
        花式下單2倒數計時3NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '花式下單2保證金3NumericUpDown
        花式下單2保證金3NumericUpDown.Location = New System.Drawing.Point(722, 149)
        花式下單2保證金3NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        花式下單2保證金3NumericUpDown.Name = "花式下單2保證金3NumericUpDown"
        花式下單2保證金3NumericUpDown.Size = New System.Drawing.Size(95, 22)
        花式下單2保證金3NumericUpDown.TabIndex = 173
        花式下單2保證金3NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2保證金3NumericUpDown.ThousandsSeparator = True
        '花式下單2次數3NumericUpDown
        花式下單2次數3NumericUpDown.Location = New System.Drawing.Point(654, 149)
        花式下單2次數3NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        花式下單2次數3NumericUpDown.Name = "花式下單2次數3NumericUpDown"
        花式下單2次數3NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2次數3NumericUpDown.TabIndex = 172
        花式下單2次數3NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2次數3NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '花式下單2間隔秒3NumericUpDown
        花式下單2間隔秒3NumericUpDown.Location = New System.Drawing.Point(580, 149)
        花式下單2間隔秒3NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        花式下單2間隔秒3NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        花式下單2間隔秒3NumericUpDown.Name = "花式下單2間隔秒3NumericUpDown"
        花式下單2間隔秒3NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2間隔秒3NumericUpDown.TabIndex = 171
        花式下單2間隔秒3NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2間隔秒3NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
    End Sub

End Class
