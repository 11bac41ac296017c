Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart19()
        花式下單2狀態備註20TextBox.Location = New System.Drawing.Point(973, 640)
        花式下單2狀態備註20TextBox.Name = "花式下單2狀態備註20TextBox"
        花式下單2狀態備註20TextBox.ReadOnly = True
        花式下單2狀態備註20TextBox.Size = New System.Drawing.Size(352, 22)
        花式下單2狀態備註20TextBox.TabIndex = 397
        '
        '花式下單2已跑次數20NumericUpDown
        '
        花式下單2已跑次數20NumericUpDown.Location = New System.Drawing.Point(905, 640)
        花式下單2已跑次數20NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2已跑次數20NumericUpDown.Name = "花式下單2已跑次數20NumericUpDown"
        花式下單2已跑次數20NumericUpDown.ReadOnly = True
        花式下單2已跑次數20NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2已跑次數20NumericUpDown.TabIndex = 396
        花式下單2已跑次數20NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單2倒數計時20NumericUpDown
        '
        花式下單2倒數計時20NumericUpDown.Location = New System.Drawing.Point(831, 640)
        花式下單2倒數計時20NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2倒數計時20NumericUpDown.Name = "花式下單2倒數計時20NumericUpDown"
        花式下單2倒數計時20NumericUpDown.ReadOnly = True
        花式下單2倒數計時20NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2倒數計時20NumericUpDown.TabIndex = 395
        花式下單2倒數計時20NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單2保證金20NumericUpDown
        '
        花式下單2保證金20NumericUpDown.Location = New System.Drawing.Point(722, 642)
        花式下單2保證金20NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        花式下單2保證金20NumericUpDown.Name = "花式下單2保證金20NumericUpDown"
        花式下單2保證金20NumericUpDown.Size = New System.Drawing.Size(95, 22)
        花式下單2保證金20NumericUpDown.TabIndex = 394
        花式下單2保證金20NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2保證金20NumericUpDown.ThousandsSeparator = True
        '
        '花式下單2次數20NumericUpDown
        '
        花式下單2次數20NumericUpDown.Location = New System.Drawing.Point(654, 642)
        花式下單2次數20NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        花式下單2次數20NumericUpDown.Name = "花式下單2次數20NumericUpDown"
        花式下單2次數20NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2次數20NumericUpDown.TabIndex = 393
        花式下單2次數20NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2次數20NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單2間隔秒20NumericUpDown
        '
        花式下單2間隔秒20NumericUpDown.Location = New System.Drawing.Point(580, 642)
        花式下單2間隔秒20NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        花式下單2間隔秒20NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        花式下單2間隔秒20NumericUpDown.Name = "花式下單2間隔秒20NumericUpDown"
        花式下單2間隔秒20NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2間隔秒20NumericUpDown.TabIndex = 392
        花式下單2間隔秒20NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2間隔秒20NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單2口數20NumericUpDown
        '
        花式下單2口數20NumericUpDown.Location = New System.Drawing.Point(504, 642)
        花式下單2口數20NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        花式下單2口數20NumericUpDown.Name = "花式下單2口數20NumericUpDown"
        花式下單2口數20NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2口數20NumericUpDown.TabIndex = 391
        花式下單2口數20NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2口數20NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單2價位20ComboBox
        '
        花式下單2價位20ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2價位20ComboBox.FormattingEnabled = True
        花式下單2價位20ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        花式下單2價位20ComboBox.Location = New System.Drawing.Point(396, 644)
        花式下單2價位20ComboBox.Name = "花式下單2價位20ComboBox"
        花式下單2價位20ComboBox.Size = New System.Drawing.Size(92, 20)
        花式下單2價位20ComboBox.TabIndex = 390
        '
        '花式下單2買賣20ComboBox
        '
        花式下單2買賣20ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣20ComboBox.FormattingEnabled = True
        花式下單2買賣20ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        花式下單2買賣20ComboBox.Location = New System.Drawing.Point(316, 644)
        花式下單2買賣20ComboBox.Name = "花式下單2買賣20ComboBox"
        花式下單2買賣20ComboBox.Size = New System.Drawing.Size(74, 20)
        花式下單2買賣20ComboBox.TabIndex = 389
        '
        '花式下單2檔位20ComboBox
        '
        花式下單2檔位20ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2檔位20ComboBox.FormattingEnabled = True
        花式下單2檔位20ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        花式下單2檔位20ComboBox.Location = New System.Drawing.Point(220, 644)
        花式下單2檔位20ComboBox.Name = "花式下單2檔位20ComboBox"
        花式下單2檔位20ComboBox.Size = New System.Drawing.Size(90, 20)
        花式下單2檔位20ComboBox.TabIndex = 388
        '
        '花式下單2買賣權20ComboBox
        '
        花式下單2買賣權20ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣權20ComboBox.FormattingEnabled = True
        花式下單2買賣權20ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        花式下單2買賣權20ComboBox.Location = New System.Drawing.Point(143, 646)
        花式下單2買賣權20ComboBox.Name = "花式下單2買賣權20ComboBox"
        花式下單2買賣權20ComboBox.Size = New System.Drawing.Size(67, 20)
        花式下單2買賣權20ComboBox.TabIndex = 387
        '
        '花式下單2狀態20Button
        '
        花式下單2狀態20Button.Location = New System.Drawing.Point(62, 644)
        花式下單2狀態20Button.Name = "花式下單2狀態20Button"
        花式下單2狀態20Button.Size = New System.Drawing.Size(65, 23)
        花式下單2狀態20Button.TabIndex = 386
        花式下單2狀態20Button.Text = "閒置中"
        花式下單2狀態20Button.UseVisualStyleBackColor = True
        '
        '花式下單2狀態備註19TextBox
        '
        花式下單2狀態備註19TextBox.Enabled = False
        花式下單2狀態備註19TextBox.Location = New System.Drawing.Point(973, 611)
        花式下單2狀態備註19TextBox.Name = "花式下單2狀態備註19TextBox"
        花式下單2狀態備註19TextBox.ReadOnly = True
        花式下單2狀態備註19TextBox.Size = New System.Drawing.Size(352, 22)
        花式下單2狀態備註19TextBox.TabIndex = 384
        '
        '花式下單2已跑次數19NumericUpDown
        '
        花式下單2已跑次數19NumericUpDown.Location = New System.Drawing.Point(905, 611)
        花式下單2已跑次數19NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2已跑次數19NumericUpDown.Name = "花式下單2已跑次數19NumericUpDown"
        花式下單2已跑次數19NumericUpDown.ReadOnly = True
        花式下單2已跑次數19NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2已跑次數19NumericUpDown.TabIndex = 383
        花式下單2已跑次數19NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單2倒數計時19NumericUpDown
        '
        花式下單2倒數計時19NumericUpDown.Location = New System.Drawing.Point(831, 611)
        花式下單2倒數計時19NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2倒數計時19NumericUpDown.Name = "花式下單2倒數計時19NumericUpDown"
        花式下單2倒數計時19NumericUpDown.ReadOnly = True
        花式下單2倒數計時19NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2倒數計時19NumericUpDown.TabIndex = 382
        花式下單2倒數計時19NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單2保證金19NumericUpDown
        '
        花式下單2保證金19NumericUpDown.Location = New System.Drawing.Point(722, 613)
        花式下單2保證金19NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        花式下單2保證金19NumericUpDown.Name = "花式下單2保證金19NumericUpDown"
        花式下單2保證金19NumericUpDown.Size = New System.Drawing.Size(95, 22)
        花式下單2保證金19NumericUpDown.TabIndex = 381
        花式下單2保證金19NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2保證金19NumericUpDown.ThousandsSeparator = True
        '
        '花式下單2次數19NumericUpDown
        '
        花式下單2次數19NumericUpDown.Location = New System.Drawing.Point(654, 613)
        花式下單2次數19NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        花式下單2次數19NumericUpDown.Name = "花式下單2次數19NumericUpDown"
        花式下單2次數19NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2次數19NumericUpDown.TabIndex = 380
        花式下單2次數19NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2次數19NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單2間隔秒19NumericUpDown
        '
        花式下單2間隔秒19NumericUpDown.Location = New System.Drawing.Point(580, 613)
        花式下單2間隔秒19NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        花式下單2間隔秒19NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        花式下單2間隔秒19NumericUpDown.Name = "花式下單2間隔秒19NumericUpDown"
        花式下單2間隔秒19NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2間隔秒19NumericUpDown.TabIndex = 379
        花式下單2間隔秒19NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2間隔秒19NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單2口數19NumericUpDown
        '
        花式下單2口數19NumericUpDown.Location = New System.Drawing.Point(504, 613)
        花式下單2口數19NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        花式下單2口數19NumericUpDown.Name = "花式下單2口數19NumericUpDown"
        花式下單2口數19NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2口數19NumericUpDown.TabIndex = 378
        花式下單2口數19NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2口數19NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單2價位19ComboBox
        '
        花式下單2價位19ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2價位19ComboBox.FormattingEnabled = True
        花式下單2價位19ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        花式下單2價位19ComboBox.Location = New System.Drawing.Point(396, 615)
        花式下單2價位19ComboBox.Name = "花式下單2價位19ComboBox"
        花式下單2價位19ComboBox.Size = New System.Drawing.Size(92, 20)
        花式下單2價位19ComboBox.TabIndex = 377
        '
        '花式下單2買賣19ComboBox
        '
        花式下單2買賣19ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣19ComboBox.FormattingEnabled = True
        花式下單2買賣19ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        花式下單2買賣19ComboBox.Location = New System.Drawing.Point(316, 615)
        花式下單2買賣19ComboBox.Name = "花式下單2買賣19ComboBox"
        花式下單2買賣19ComboBox.Size = New System.Drawing.Size(74, 20)
        花式下單2買賣19ComboBox.TabIndex = 376
        '
        '花式下單2檔位19ComboBox
        '
        花式下單2檔位19ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2檔位19ComboBox.FormattingEnabled = True
        花式下單2檔位19ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        花式下單2檔位19ComboBox.Location = New System.Drawing.Point(220, 615)
        花式下單2檔位19ComboBox.Name = "花式下單2檔位19ComboBox"
        花式下單2檔位19ComboBox.Size = New System.Drawing.Size(90, 20)
        花式下單2檔位19ComboBox.TabIndex = 375
        '
        '花式下單2買賣權19ComboBox
        '
        花式下單2買賣權19ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣權19ComboBox.FormattingEnabled = True
        花式下單2買賣權19ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        花式下單2買賣權19ComboBox.Location = New System.Drawing.Point(143, 617)
        花式下單2買賣權19ComboBox.Name = "花式下單2買賣權19ComboBox"
        花式下單2買賣權19ComboBox.Size = New System.Drawing.Size(67, 20)
        花式下單2買賣權19ComboBox.TabIndex = 374
        '
        '花式下單2狀態19Button
        '
        花式下單2狀態19Button.Location = New System.Drawing.Point(62, 615)
        花式下單2狀態19Button.Name = "花式下單2狀態19Button"
        花式下單2狀態19Button.Size = New System.Drawing.Size(65, 23)
        花式下單2狀態19Button.TabIndex = 373
        花式下單2狀態19Button.Text = "閒置中"
        花式下單2狀態19Button.UseVisualStyleBackColor = True
        '
        '花式下單2狀態備註18TextBox
        '
        花式下單2狀態備註18TextBox.Enabled = False
        花式下單2狀態備註18TextBox.Location = New System.Drawing.Point(973, 582)
        花式下單2狀態備註18TextBox.Name = "花式下單2狀態備註18TextBox"
        花式下單2狀態備註18TextBox.ReadOnly = True
        花式下單2狀態備註18TextBox.Size = New System.Drawing.Size(352, 22)
        花式下單2狀態備註18TextBox.TabIndex = 371
        '
        '花式下單2已跑次數18NumericUpDown
        '
        花式下單2已跑次數18NumericUpDown.Location = New System.Drawing.Point(905, 582)
        花式下單2已跑次數18NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2已跑次數18NumericUpDown.Name = "花式下單2已跑次數18NumericUpDown"
        花式下單2已跑次數18NumericUpDown.ReadOnly = True
        花式下單2已跑次數18NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2已跑次數18NumericUpDown.TabIndex = 370
        花式下單2已跑次數18NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單2倒數計時18NumericUpDown
        '
        花式下單2倒數計時18NumericUpDown.Location = New System.Drawing.Point(831, 582)
        花式下單2倒數計時18NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2倒數計時18NumericUpDown.Name = "花式下單2倒數計時18NumericUpDown"
        花式下單2倒數計時18NumericUpDown.ReadOnly = True
        花式下單2倒數計時18NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2倒數計時18NumericUpDown.TabIndex = 369
        花式下單2倒數計時18NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單2保證金18NumericUpDown
        '
        花式下單2保證金18NumericUpDown.Location = New System.Drawing.Point(722, 584)
        花式下單2保證金18NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        花式下單2保證金18NumericUpDown.Name = "花式下單2保證金18NumericUpDown"
        花式下單2保證金18NumericUpDown.Size = New System.Drawing.Size(95, 22)
        花式下單2保證金18NumericUpDown.TabIndex = 368
        花式下單2保證金18NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2保證金18NumericUpDown.ThousandsSeparator = True
        '
        '花式下單2次數18NumericUpDown
        '
        花式下單2次數18NumericUpDown.Location = New System.Drawing.Point(654, 584)
        花式下單2次數18NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        花式下單2次數18NumericUpDown.Name = "花式下單2次數18NumericUpDown"
        花式下單2次數18NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2次數18NumericUpDown.TabIndex = 367
        花式下單2次數18NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2次數18NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單2間隔秒18NumericUpDown
        '
        花式下單2間隔秒18NumericUpDown.Location = New System.Drawing.Point(580, 584)
        花式下單2間隔秒18NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        花式下單2間隔秒18NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        花式下單2間隔秒18NumericUpDown.Name = "花式下單2間隔秒18NumericUpDown"
        花式下單2間隔秒18NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2間隔秒18NumericUpDown.TabIndex = 366
        花式下單2間隔秒18NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2間隔秒18NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單2口數18NumericUpDown
        '
        花式下單2口數18NumericUpDown.Location = New System.Drawing.Point(504, 584)
        花式下單2口數18NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        花式下單2口數18NumericUpDown.Name = "花式下單2口數18NumericUpDown"
        花式下單2口數18NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2口數18NumericUpDown.TabIndex = 365
        花式下單2口數18NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2口數18NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單2價位18ComboBox
        '
        花式下單2價位18ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2價位18ComboBox.FormattingEnabled = True
        花式下單2價位18ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        花式下單2價位18ComboBox.Location = New System.Drawing.Point(396, 586)
        花式下單2價位18ComboBox.Name = "花式下單2價位18ComboBox"
        花式下單2價位18ComboBox.Size = New System.Drawing.Size(92, 20)
        花式下單2價位18ComboBox.TabIndex = 364
        '
        '花式下單2買賣18ComboBox
        '
        花式下單2買賣18ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣18ComboBox.FormattingEnabled = True
        花式下單2買賣18ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        花式下單2買賣18ComboBox.Location = New System.Drawing.Point(316, 586)
        花式下單2買賣18ComboBox.Name = "花式下單2買賣18ComboBox"
        花式下單2買賣18ComboBox.Size = New System.Drawing.Size(74, 20)
        花式下單2買賣18ComboBox.TabIndex = 363
        '
        '花式下單2檔位18ComboBox
        '
        花式下單2檔位18ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2檔位18ComboBox.FormattingEnabled = True
        花式下單2檔位18ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        花式下單2檔位18ComboBox.Location = New System.Drawing.Point(220, 586)
        花式下單2檔位18ComboBox.Name = "花式下單2檔位18ComboBox"
        花式下單2檔位18ComboBox.Size = New System.Drawing.Size(90, 20)
        花式下單2檔位18ComboBox.TabIndex = 362
        '
        '花式下單2買賣權18ComboBox
        '
        花式下單2買賣權18ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣權18ComboBox.FormattingEnabled = True
        花式下單2買賣權18ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        花式下單2買賣權18ComboBox.Location = New System.Drawing.Point(143, 588)
        花式下單2買賣權18ComboBox.Name = "花式下單2買賣權18ComboBox"
        花式下單2買賣權18ComboBox.Size = New System.Drawing.Size(67, 20)
        花式下單2買賣權18ComboBox.TabIndex = 361
        '
        '花式下單2狀態18Button
        '
        花式下單2狀態18Button.Location = New System.Drawing.Point(62, 586)
        花式下單2狀態18Button.Name = "花式下單2狀態18Button"
        花式下單2狀態18Button.Size = New System.Drawing.Size(65, 23)
        花式下單2狀態18Button.TabIndex = 360
        花式下單2狀態18Button.Text = "閒置中"
        花式下單2狀態18Button.UseVisualStyleBackColor = True
        '
        '花式下單2狀態備註17TextBox
        '
        花式下單2狀態備註17TextBox.Enabled = False
        花式下單2狀態備註17TextBox.Location = New System.Drawing.Point(973, 553)
        花式下單2狀態備註17TextBox.Name = "花式下單2狀態備註17TextBox"
        花式下單2狀態備註17TextBox.ReadOnly = True
        花式下單2狀態備註17TextBox.Size = New System.Drawing.Size(352, 22)
        花式下單2狀態備註17TextBox.TabIndex = 358
        '
        '花式下單2已跑次數17NumericUpDown
        '
        花式下單2已跑次數17NumericUpDown.Location = New System.Drawing.Point(905, 553)
        花式下單2已跑次數17NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2已跑次數17NumericUpDown.Name = "花式下單2已跑次數17NumericUpDown"
        花式下單2已跑次數17NumericUpDown.ReadOnly = True
        花式下單2已跑次數17NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2已跑次數17NumericUpDown.TabIndex = 357
        花式下單2已跑次數17NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單2倒數計時17NumericUpDown
        '
        花式下單2倒數計時17NumericUpDown.Location = New System.Drawing.Point(831, 553)
        花式下單2倒數計時17NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2倒數計時17NumericUpDown.Name = "花式下單2倒數計時17NumericUpDown"
        花式下單2倒數計時17NumericUpDown.ReadOnly = True
        花式下單2倒數計時17NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2倒數計時17NumericUpDown.TabIndex = 356
        花式下單2倒數計時17NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單2保證金17NumericUpDown
        '
        花式下單2保證金17NumericUpDown.Location = New System.Drawing.Point(722, 555)
        花式下單2保證金17NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        花式下單2保證金17NumericUpDown.Name = "花式下單2保證金17NumericUpDown"
        花式下單2保證金17NumericUpDown.Size = New System.Drawing.Size(95, 22)
        花式下單2保證金17NumericUpDown.TabIndex = 355
        花式下單2保證金17NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2保證金17NumericUpDown.ThousandsSeparator = True
        '
        '花式下單2次數17NumericUpDown
        '
        花式下單2次數17NumericUpDown.Location = New System.Drawing.Point(654, 555)
        花式下單2次數17NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        花式下單2次數17NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        花式下單2次數17NumericUpDown.Name = "花式下單2次數17NumericUpDown"
        花式下單2次數17NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2次數17NumericUpDown.TabIndex = 354
        花式下單2次數17NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2次數17NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單2間隔秒17NumericUpDown
        '
        花式下單2間隔秒17NumericUpDown.Location = New System.Drawing.Point(580, 555)
        花式下單2間隔秒17NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        花式下單2間隔秒17NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        花式下單2間隔秒17NumericUpDown.Name = "花式下單2間隔秒17NumericUpDown"
        花式下單2間隔秒17NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2間隔秒17NumericUpDown.TabIndex = 353
        花式下單2間隔秒17NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2間隔秒17NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單2口數17NumericUpDown
        '
        花式下單2口數17NumericUpDown.Location = New System.Drawing.Point(504, 555)
        花式下單2口數17NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        花式下單2口數17NumericUpDown.Name = "花式下單2口數17NumericUpDown"
        花式下單2口數17NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2口數17NumericUpDown.TabIndex = 352
        花式下單2口數17NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2口數17NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單2價位17ComboBox
        '
        花式下單2價位17ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2價位17ComboBox.FormattingEnabled = True
        花式下單2價位17ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        花式下單2價位17ComboBox.Location = New System.Drawing.Point(396, 557)
        花式下單2價位17ComboBox.Name = "花式下單2價位17ComboBox"
        花式下單2價位17ComboBox.Size = New System.Drawing.Size(92, 20)
        花式下單2價位17ComboBox.TabIndex = 351
        '
        '花式下單2買賣17ComboBox
        '
        花式下單2買賣17ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣17ComboBox.FormattingEnabled = True
        花式下單2買賣17ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        花式下單2買賣17ComboBox.Location = New System.Drawing.Point(316, 557)
        花式下單2買賣17ComboBox.Name = "花式下單2買賣17ComboBox"
        花式下單2買賣17ComboBox.Size = New System.Drawing.Size(74, 20)
        花式下單2買賣17ComboBox.TabIndex = 350
        '
        '花式下單2檔位17ComboBox
        '
        花式下單2檔位17ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2檔位17ComboBox.FormattingEnabled = True
        花式下單2檔位17ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        花式下單2檔位17ComboBox.Location = New System.Drawing.Point(220, 557)
        花式下單2檔位17ComboBox.Name = "花式下單2檔位17ComboBox"
        花式下單2檔位17ComboBox.Size = New System.Drawing.Size(90, 20)
        花式下單2檔位17ComboBox.TabIndex = 349
        '
        '花式下單2買賣權17ComboBox
        '
        花式下單2買賣權17ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣權17ComboBox.FormattingEnabled = True
        花式下單2買賣權17ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        花式下單2買賣權17ComboBox.Location = New System.Drawing.Point(143, 559)
        花式下單2買賣權17ComboBox.Name = "花式下單2買賣權17ComboBox"
        花式下單2買賣權17ComboBox.Size = New System.Drawing.Size(67, 20)
        花式下單2買賣權17ComboBox.TabIndex = 348
        '
        '花式下單2狀態17Button
        '
        花式下單2狀態17Button.Location = New System.Drawing.Point(62, 557)
        花式下單2狀態17Button.Name = "花式下單2狀態17Button"
        花式下單2狀態17Button.Size = New System.Drawing.Size(65, 23)
        花式下單2狀態17Button.TabIndex = 347
        花式下單2狀態17Button.Text = "閒置中"
        花式下單2狀態17Button.UseVisualStyleBackColor = True
        '
        '花式下單2狀態備註16TextBox
        '
        花式下單2狀態備註16TextBox.Enabled = False
        花式下單2狀態備註16TextBox.Location = New System.Drawing.Point(973, 524)
        花式下單2狀態備註16TextBox.Name = "花式下單2狀態備註16TextBox"
        花式下單2狀態備註16TextBox.ReadOnly = True
        花式下單2狀態備註16TextBox.Size = New System.Drawing.Size(352, 22)
        花式下單2狀態備註16TextBox.TabIndex = 345
        '
        '花式下單2已跑次數16NumericUpDown
        '
        花式下單2已跑次數16NumericUpDown.Location = New System.Drawing.Point(905, 524)
        花式下單2已跑次數16NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2已跑次數16NumericUpDown.Name = "花式下單2已跑次數16NumericUpDown"
        花式下單2已跑次數16NumericUpDown.ReadOnly = True
        花式下單2已跑次數16NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2已跑次數16NumericUpDown.TabIndex = 344
        花式下單2已跑次數16NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單2倒數計時16NumericUpDown
        '
        花式下單2倒數計時16NumericUpDown.Location = New System.Drawing.Point(831, 524)
        花式下單2倒數計時16NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2倒數計時16NumericUpDown.Name = "花式下單2倒數計時16NumericUpDown"
        花式下單2倒數計時16NumericUpDown.ReadOnly = True
        花式下單2倒數計時16NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2倒數計時16NumericUpDown.TabIndex = 343
        花式下單2倒數計時16NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單2保證金16NumericUpDown
        '
        花式下單2保證金16NumericUpDown.Location = New System.Drawing.Point(722, 526)
        花式下單2保證金16NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        花式下單2保證金16NumericUpDown.Name = "花式下單2保證金16NumericUpDown"
        花式下單2保證金16NumericUpDown.Size = New System.Drawing.Size(95, 22)
        花式下單2保證金16NumericUpDown.TabIndex = 342
        花式下單2保證金16NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2保證金16NumericUpDown.ThousandsSeparator = True
        '
        '花式下單2次數16NumericUpDown
        '
        花式下單2次數16NumericUpDown.Location = New System.Drawing.Point(654, 526)
        花式下單2次數16NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        花式下單2次數16NumericUpDown.Name = "花式下單2次數16NumericUpDown"
        花式下單2次數16NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2次數16NumericUpDown.TabIndex = 341
        花式下單2次數16NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2次數16NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單2間隔秒16NumericUpDown
        '
        花式下單2間隔秒16NumericUpDown.Location = New System.Drawing.Point(580, 526)
        花式下單2間隔秒16NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        花式下單2間隔秒16NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        花式下單2間隔秒16NumericUpDown.Name = "花式下單2間隔秒16NumericUpDown"
        花式下單2間隔秒16NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2間隔秒16NumericUpDown.TabIndex = 340
        花式下單2間隔秒16NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2間隔秒16NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單2口數16NumericUpDown
        '
        花式下單2口數16NumericUpDown.Location = New System.Drawing.Point(504, 526)
        花式下單2口數16NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        花式下單2口數16NumericUpDown.Name = "花式下單2口數16NumericUpDown"
        花式下單2口數16NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2口數16NumericUpDown.TabIndex = 339
        花式下單2口數16NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2口數16NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單2價位16ComboBox
        '
        花式下單2價位16ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2價位16ComboBox.FormattingEnabled = True
        花式下單2價位16ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        花式下單2價位16ComboBox.Location = New System.Drawing.Point(396, 528)
        花式下單2價位16ComboBox.Name = "花式下單2價位16ComboBox"
        花式下單2價位16ComboBox.Size = New System.Drawing.Size(92, 20)
        花式下單2價位16ComboBox.TabIndex = 338
        '
        '花式下單2買賣16ComboBox
        '
        花式下單2買賣16ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣16ComboBox.FormattingEnabled = True
        花式下單2買賣16ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        花式下單2買賣16ComboBox.Location = New System.Drawing.Point(316, 528)
        花式下單2買賣16ComboBox.Name = "花式下單2買賣16ComboBox"
        花式下單2買賣16ComboBox.Size = New System.Drawing.Size(74, 20)
        花式下單2買賣16ComboBox.TabIndex = 337
        '
        '花式下單2檔位16ComboBox
        '
        花式下單2檔位16ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2檔位16ComboBox.FormattingEnabled = True
        花式下單2檔位16ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        花式下單2檔位16ComboBox.Location = New System.Drawing.Point(220, 528)
        花式下單2檔位16ComboBox.Name = "花式下單2檔位16ComboBox"
        花式下單2檔位16ComboBox.Size = New System.Drawing.Size(90, 20)
        花式下單2檔位16ComboBox.TabIndex = 336
        '
        '花式下單2買賣權16ComboBox
        '
        花式下單2買賣權16ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣權16ComboBox.FormattingEnabled = True
        花式下單2買賣權16ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        花式下單2買賣權16ComboBox.Location = New System.Drawing.Point(143, 530)
        花式下單2買賣權16ComboBox.Name = "花式下單2買賣權16ComboBox"
        花式下單2買賣權16ComboBox.Size = New System.Drawing.Size(67, 20)
        花式下單2買賣權16ComboBox.TabIndex = 335
        '
        '花式下單2狀態16Button
        '
        花式下單2狀態16Button.Location = New System.Drawing.Point(62, 528)
        花式下單2狀態16Button.Name = "花式下單2狀態16Button"
        花式下單2狀態16Button.Size = New System.Drawing.Size(65, 23)
        花式下單2狀態16Button.TabIndex = 334
        花式下單2狀態16Button.Text = "閒置中"
        花式下單2狀態16Button.UseVisualStyleBackColor = True
        '
        '花式下單2狀態備註15TextBox
        '
        花式下單2狀態備註15TextBox.Enabled = False
        花式下單2狀態備註15TextBox.Location = New System.Drawing.Point(973, 495)
        花式下單2狀態備註15TextBox.Name = "花式下單2狀態備註15TextBox"
        花式下單2狀態備註15TextBox.ReadOnly = True
        花式下單2狀態備註15TextBox.Size = New System.Drawing.Size(352, 22)
        花式下單2狀態備註15TextBox.TabIndex = 332
        '
        '花式下單2已跑次數15NumericUpDown
        '
        花式下單2已跑次數15NumericUpDown.Location = New System.Drawing.Point(905, 495)
        花式下單2已跑次數15NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2已跑次數15NumericUpDown.Name = "花式下單2已跑次數15NumericUpDown"
        花式下單2已跑次數15NumericUpDown.ReadOnly = True
        花式下單2已跑次數15NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2已跑次數15NumericUpDown.TabIndex = 331
        花式下單2已跑次數15NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單2倒數計時15NumericUpDown
        '
        花式下單2倒數計時15NumericUpDown.Location = New System.Drawing.Point(831, 495)
        花式下單2倒數計時15NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2倒數計時15NumericUpDown.Name = "花式下單2倒數計時15NumericUpDown"
        花式下單2倒數計時15NumericUpDown.ReadOnly = True
        花式下單2倒數計時15NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2倒數計時15NumericUpDown.TabIndex = 330
        花式下單2倒數計時15NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單2保證金15NumericUpDown
        '
        花式下單2保證金15NumericUpDown.Location = New System.Drawing.Point(722, 497)
        花式下單2保證金15NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        花式下單2保證金15NumericUpDown.Name = "花式下單2保證金15NumericUpDown"
        花式下單2保證金15NumericUpDown.Size = New System.Drawing.Size(95, 22)
        花式下單2保證金15NumericUpDown.TabIndex = 329
        花式下單2保證金15NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2保證金15NumericUpDown.ThousandsSeparator = True
        '
        '花式下單2次數15NumericUpDown
        '
        花式下單2次數15NumericUpDown.Location = New System.Drawing.Point(654, 497)
        花式下單2次數15NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        花式下單2次數15NumericUpDown.Name = "花式下單2次數15NumericUpDown"
        花式下單2次數15NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2次數15NumericUpDown.TabIndex = 328
        花式下單2次數15NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2次數15NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單2間隔秒15NumericUpDown
        '
        花式下單2間隔秒15NumericUpDown.Location = New System.Drawing.Point(580, 497)
        花式下單2間隔秒15NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        花式下單2間隔秒15NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        花式下單2間隔秒15NumericUpDown.Name = "花式下單2間隔秒15NumericUpDown"
        花式下單2間隔秒15NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2間隔秒15NumericUpDown.TabIndex = 327
        花式下單2間隔秒15NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2間隔秒15NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單2口數15NumericUpDown
        '
        花式下單2口數15NumericUpDown.Location = New System.Drawing.Point(504, 497)
        花式下單2口數15NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        花式下單2口數15NumericUpDown.Name = "花式下單2口數15NumericUpDown"
        花式下單2口數15NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2口數15NumericUpDown.TabIndex = 326
        花式下單2口數15NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2口數15NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單2價位15ComboBox
        '
        花式下單2價位15ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2價位15ComboBox.FormattingEnabled = True
        花式下單2價位15ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        花式下單2價位15ComboBox.Location = New System.Drawing.Point(396, 499)
        花式下單2價位15ComboBox.Name = "花式下單2價位15ComboBox"
        花式下單2價位15ComboBox.Size = New System.Drawing.Size(92, 20)
        花式下單2價位15ComboBox.TabIndex = 325
        '
        '花式下單2買賣15ComboBox
        '
        花式下單2買賣15ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣15ComboBox.FormattingEnabled = True
        花式下單2買賣15ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        花式下單2買賣15ComboBox.Location = New System.Drawing.Point(316, 499)
        花式下單2買賣15ComboBox.Name = "花式下單2買賣15ComboBox"
        花式下單2買賣15ComboBox.Size = New System.Drawing.Size(74, 20)
        花式下單2買賣15ComboBox.TabIndex = 324
        '
        '花式下單2檔位15ComboBox
        '
        花式下單2檔位15ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2檔位15ComboBox.FormattingEnabled = True
        花式下單2檔位15ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        花式下單2檔位15ComboBox.Location = New System.Drawing.Point(220, 499)
        花式下單2檔位15ComboBox.Name = "花式下單2檔位15ComboBox"
        花式下單2檔位15ComboBox.Size = New System.Drawing.Size(90, 20)
        花式下單2檔位15ComboBox.TabIndex = 323
        '
        '花式下單2買賣權15ComboBox
        '
        花式下單2買賣權15ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣權15ComboBox.FormattingEnabled = True
        花式下單2買賣權15ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        花式下單2買賣權15ComboBox.Location = New System.Drawing.Point(143, 501)
        花式下單2買賣權15ComboBox.Name = "花式下單2買賣權15ComboBox"
        花式下單2買賣權15ComboBox.Size = New System.Drawing.Size(67, 20)
        花式下單2買賣權15ComboBox.TabIndex = 322
        '
        '花式下單2狀態15Button
        '
        花式下單2狀態15Button.Location = New System.Drawing.Point(62, 499)
        花式下單2狀態15Button.Name = "花式下單2狀態15Button"
        花式下單2狀態15Button.Size = New System.Drawing.Size(65, 23)
        花式下單2狀態15Button.TabIndex = 321
        花式下單2狀態15Button.Text = "閒置中"
        花式下單2狀態15Button.UseVisualStyleBackColor = True
        '
        '花式下單2狀態備註14TextBox
        '
        花式下單2狀態備註14TextBox.Enabled = False
        花式下單2狀態備註14TextBox.Location = New System.Drawing.Point(973, 466)
        花式下單2狀態備註14TextBox.Name = "花式下單2狀態備註14TextBox"
        花式下單2狀態備註14TextBox.ReadOnly = True
        花式下單2狀態備註14TextBox.Size = New System.Drawing.Size(352, 22)
        花式下單2狀態備註14TextBox.TabIndex = 319
        '
        '花式下單2已跑次數14NumericUpDown
        '
        花式下單2已跑次數14NumericUpDown.Location = New System.Drawing.Point(905, 466)
        花式下單2已跑次數14NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2已跑次數14NumericUpDown.Name = "花式下單2已跑次數14NumericUpDown"
        花式下單2已跑次數14NumericUpDown.ReadOnly = True
        花式下單2已跑次數14NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2已跑次數14NumericUpDown.TabIndex = 318
        花式下單2已跑次數14NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單2倒數計時14NumericUpDown
        '
        花式下單2倒數計時14NumericUpDown.Location = New System.Drawing.Point(831, 466)
        花式下單2倒數計時14NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2倒數計時14NumericUpDown.Name = "花式下單2倒數計時14NumericUpDown"
        花式下單2倒數計時14NumericUpDown.ReadOnly = True
        花式下單2倒數計時14NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2倒數計時14NumericUpDown.TabIndex = 317
        花式下單2倒數計時14NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單2保證金14NumericUpDown
        '
        花式下單2保證金14NumericUpDown.Location = New System.Drawing.Point(722, 468)
        花式下單2保證金14NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        花式下單2保證金14NumericUpDown.Name = "花式下單2保證金14NumericUpDown"
        花式下單2保證金14NumericUpDown.Size = New System.Drawing.Size(95, 22)
        花式下單2保證金14NumericUpDown.TabIndex = 316
        花式下單2保證金14NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2保證金14NumericUpDown.ThousandsSeparator = True
        '
        '花式下單2次數14NumericUpDown
        '
        花式下單2次數14NumericUpDown.Location = New System.Drawing.Point(654, 468)
        花式下單2次數14NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        花式下單2次數14NumericUpDown.Name = "花式下單2次數14NumericUpDown"
        花式下單2次數14NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2次數14NumericUpDown.TabIndex = 315
        花式下單2次數14NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2次數14NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單2間隔秒14NumericUpDown
        '
        花式下單2間隔秒14NumericUpDown.Location = New System.Drawing.Point(580, 468)
        花式下單2間隔秒14NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        花式下單2間隔秒14NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        花式下單2間隔秒14NumericUpDown.Name = "花式下單2間隔秒14NumericUpDown"
        花式下單2間隔秒14NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2間隔秒14NumericUpDown.TabIndex = 314
        花式下單2間隔秒14NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2間隔秒14NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單2口數14NumericUpDown
        '
        花式下單2口數14NumericUpDown.Location = New System.Drawing.Point(504, 468)
        花式下單2口數14NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        花式下單2口數14NumericUpDown.Name = "花式下單2口數14NumericUpDown"
        花式下單2口數14NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2口數14NumericUpDown.TabIndex = 313
        花式下單2口數14NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2口數14NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單2價位14ComboBox
        '
        花式下單2價位14ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2價位14ComboBox.FormattingEnabled = True
        花式下單2價位14ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        花式下單2價位14ComboBox.Location = New System.Drawing.Point(396, 470)
        花式下單2價位14ComboBox.Name = "花式下單2價位14ComboBox"
        花式下單2價位14ComboBox.Size = New System.Drawing.Size(92, 20)
        花式下單2價位14ComboBox.TabIndex = 312
        '
        '花式下單2買賣14ComboBox
        '
        花式下單2買賣14ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣14ComboBox.FormattingEnabled = True
        花式下單2買賣14ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        花式下單2買賣14ComboBox.Location = New System.Drawing.Point(316, 470)
        花式下單2買賣14ComboBox.Name = "花式下單2買賣14ComboBox"
        花式下單2買賣14ComboBox.Size = New System.Drawing.Size(74, 20)
        花式下單2買賣14ComboBox.TabIndex = 311
        '
        '花式下單2檔位14ComboBox
        '
        花式下單2檔位14ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2檔位14ComboBox.FormattingEnabled = True
        花式下單2檔位14ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        花式下單2檔位14ComboBox.Location = New System.Drawing.Point(220, 470)
        花式下單2檔位14ComboBox.Name = "花式下單2檔位14ComboBox"
        花式下單2檔位14ComboBox.Size = New System.Drawing.Size(90, 20)
        花式下單2檔位14ComboBox.TabIndex = 310
        '
        '花式下單2買賣權14ComboBox
        '
        花式下單2買賣權14ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣權14ComboBox.FormattingEnabled = True
        花式下單2買賣權14ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        花式下單2買賣權14ComboBox.Location = New System.Drawing.Point(143, 472)
        花式下單2買賣權14ComboBox.Name = "花式下單2買賣權14ComboBox"
        花式下單2買賣權14ComboBox.Size = New System.Drawing.Size(67, 20)
        花式下單2買賣權14ComboBox.TabIndex = 309
        '
        '花式下單2狀態14Button
        '
        花式下單2狀態14Button.Location = New System.Drawing.Point(62, 470)
        花式下單2狀態14Button.Name = "花式下單2狀態14Button"
        花式下單2狀態14Button.Size = New System.Drawing.Size(65, 23)
        花式下單2狀態14Button.TabIndex = 308
        花式下單2狀態14Button.Text = "閒置中"
        花式下單2狀態14Button.UseVisualStyleBackColor = True
        '
        '花式下單2狀態備註13TextBox
        '
        花式下單2狀態備註13TextBox.Enabled = False
        花式下單2狀態備註13TextBox.Location = New System.Drawing.Point(973, 437)
        花式下單2狀態備註13TextBox.Name = "花式下單2狀態備註13TextBox"
        花式下單2狀態備註13TextBox.ReadOnly = True
        花式下單2狀態備註13TextBox.Size = New System.Drawing.Size(352, 22)
        花式下單2狀態備註13TextBox.TabIndex = 306
        '
        '花式下單2已跑次數13NumericUpDown
        '
        花式下單2已跑次數13NumericUpDown.Location = New System.Drawing.Point(905, 437)
        花式下單2已跑次數13NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2已跑次數13NumericUpDown.Name = "花式下單2已跑次數13NumericUpDown"
        花式下單2已跑次數13NumericUpDown.ReadOnly = True
        花式下單2已跑次數13NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2已跑次數13NumericUpDown.TabIndex = 305
        花式下單2已跑次數13NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單2倒數計時13NumericUpDown
        '
        花式下單2倒數計時13NumericUpDown.Location = New System.Drawing.Point(831, 437)
        花式下單2倒數計時13NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2倒數計時13NumericUpDown.Name = "花式下單2倒數計時13NumericUpDown"
        花式下單2倒數計時13NumericUpDown.ReadOnly = True
        花式下單2倒數計時13NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2倒數計時13NumericUpDown.TabIndex = 304
        花式下單2倒數計時13NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單2保證金13NumericUpDown
        '
        花式下單2保證金13NumericUpDown.Location = New System.Drawing.Point(722, 439)
        花式下單2保證金13NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        花式下單2保證金13NumericUpDown.Name = "花式下單2保證金13NumericUpDown"
        花式下單2保證金13NumericUpDown.Size = New System.Drawing.Size(95, 22)
        花式下單2保證金13NumericUpDown.TabIndex = 303
        花式下單2保證金13NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2保證金13NumericUpDown.ThousandsSeparator = True
        '
        '花式下單2次數13NumericUpDown
        '
        花式下單2次數13NumericUpDown.Location = New System.Drawing.Point(654, 439)
        花式下單2次數13NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        花式下單2次數13NumericUpDown.Name = "花式下單2次數13NumericUpDown"
        花式下單2次數13NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2次數13NumericUpDown.TabIndex = 302
        花式下單2次數13NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2次數13NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單2間隔秒13NumericUpDown
        '
        花式下單2間隔秒13NumericUpDown.Location = New System.Drawing.Point(580, 439)
        花式下單2間隔秒13NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        花式下單2間隔秒13NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        花式下單2間隔秒13NumericUpDown.Name = "花式下單2間隔秒13NumericUpDown"
        花式下單2間隔秒13NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2間隔秒13NumericUpDown.TabIndex = 301
        花式下單2間隔秒13NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2間隔秒13NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單2口數13NumericUpDown
        '
        花式下單2口數13NumericUpDown.Location = New System.Drawing.Point(504, 439)
        花式下單2口數13NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        花式下單2口數13NumericUpDown.Name = "花式下單2口數13NumericUpDown"
        花式下單2口數13NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2口數13NumericUpDown.TabIndex = 300
        花式下單2口數13NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2口數13NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單2價位13ComboBox
        '
        花式下單2價位13ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2價位13ComboBox.FormattingEnabled = True
        花式下單2價位13ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        花式下單2價位13ComboBox.Location = New System.Drawing.Point(396, 441)
        花式下單2價位13ComboBox.Name = "花式下單2價位13ComboBox"
        花式下單2價位13ComboBox.Size = New System.Drawing.Size(92, 20)
        花式下單2價位13ComboBox.TabIndex = 299
        '
        '花式下單2買賣13ComboBox
        '
        花式下單2買賣13ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣13ComboBox.FormattingEnabled = True
        花式下單2買賣13ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        花式下單2買賣13ComboBox.Location = New System.Drawing.Point(316, 441)
        花式下單2買賣13ComboBox.Name = "花式下單2買賣13ComboBox"
        花式下單2買賣13ComboBox.Size = New System.Drawing.Size(74, 20)
        花式下單2買賣13ComboBox.TabIndex = 298
        '
        '花式下單2檔位13ComboBox
        '
        花式下單2檔位13ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2檔位13ComboBox.FormattingEnabled = True
        花式下單2檔位13ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        花式下單2檔位13ComboBox.Location = New System.Drawing.Point(220, 441)
        花式下單2檔位13ComboBox.Name = "花式下單2檔位13ComboBox"
        花式下單2檔位13ComboBox.Size = New System.Drawing.Size(90, 20)
        花式下單2檔位13ComboBox.TabIndex = 297
        '
        '花式下單2買賣權13ComboBox
        '
        花式下單2買賣權13ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣權13ComboBox.FormattingEnabled = True
        花式下單2買賣權13ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        花式下單2買賣權13ComboBox.Location = New System.Drawing.Point(143, 443)
        花式下單2買賣權13ComboBox.Name = "花式下單2買賣權13ComboBox"
        花式下單2買賣權13ComboBox.Size = New System.Drawing.Size(67, 20)
        花式下單2買賣權13ComboBox.TabIndex = 296
        '
        '花式下單2狀態13Button
        '
        花式下單2狀態13Button.Location = New System.Drawing.Point(62, 441)
        花式下單2狀態13Button.Name = "花式下單2狀態13Button"
        花式下單2狀態13Button.Size = New System.Drawing.Size(65, 23)
        花式下單2狀態13Button.TabIndex = 295
        花式下單2狀態13Button.Text = "閒置中"
        花式下單2狀態13Button.UseVisualStyleBackColor = True
        '
        '花式下單2狀態備註12TextBox
        '
        花式下單2狀態備註12TextBox.Enabled = False
        花式下單2狀態備註12TextBox.Location = New System.Drawing.Point(973, 408)
        花式下單2狀態備註12TextBox.Name = "花式下單2狀態備註12TextBox"
        花式下單2狀態備註12TextBox.ReadOnly = True
        花式下單2狀態備註12TextBox.Size = New System.Drawing.Size(352, 22)
        花式下單2狀態備註12TextBox.TabIndex = 293
        '
        '花式下單2已跑次數12NumericUpDown
        '
        花式下單2已跑次數12NumericUpDown.Location = New System.Drawing.Point(905, 408)
        花式下單2已跑次數12NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2已跑次數12NumericUpDown.Name = "花式下單2已跑次數12NumericUpDown"
        花式下單2已跑次數12NumericUpDown.ReadOnly = True
        花式下單2已跑次數12NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2已跑次數12NumericUpDown.TabIndex = 292
        花式下單2已跑次數12NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單2倒數計時12NumericUpDown
        '
        花式下單2倒數計時12NumericUpDown.Location = New System.Drawing.Point(831, 408)
        花式下單2倒數計時12NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單2倒數計時12NumericUpDown.Name = "花式下單2倒數計時12NumericUpDown"
        花式下單2倒數計時12NumericUpDown.ReadOnly = True
        花式下單2倒數計時12NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2倒數計時12NumericUpDown.TabIndex = 291
        花式下單2倒數計時12NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單2保證金12NumericUpDown
        '
        花式下單2保證金12NumericUpDown.Location = New System.Drawing.Point(722, 410)
        花式下單2保證金12NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        花式下單2保證金12NumericUpDown.Name = "花式下單2保證金12NumericUpDown"
        花式下單2保證金12NumericUpDown.Size = New System.Drawing.Size(95, 22)
        花式下單2保證金12NumericUpDown.TabIndex = 290
        花式下單2保證金12NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2保證金12NumericUpDown.ThousandsSeparator = True
        '
        '花式下單2次數12NumericUpDown
        '
        花式下單2次數12NumericUpDown.Location = New System.Drawing.Point(654, 410)
        花式下單2次數12NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        花式下單2次數12NumericUpDown.Name = "花式下單2次數12NumericUpDown"
        花式下單2次數12NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2次數12NumericUpDown.TabIndex = 289
        花式下單2次數12NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2次數12NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單2間隔秒12NumericUpDown
        '
        花式下單2間隔秒12NumericUpDown.Location = New System.Drawing.Point(580, 410)
        花式下單2間隔秒12NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        花式下單2間隔秒12NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        花式下單2間隔秒12NumericUpDown.Name = "花式下單2間隔秒12NumericUpDown"
        花式下單2間隔秒12NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2間隔秒12NumericUpDown.TabIndex = 288
        花式下單2間隔秒12NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2間隔秒12NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單2口數12NumericUpDown
        '
        花式下單2口數12NumericUpDown.Location = New System.Drawing.Point(504, 410)
        花式下單2口數12NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        花式下單2口數12NumericUpDown.Name = "花式下單2口數12NumericUpDown"
        花式下單2口數12NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單2口數12NumericUpDown.TabIndex = 287
        花式下單2口數12NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2口數12NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單2價位12ComboBox
        '
        花式下單2價位12ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2價位12ComboBox.FormattingEnabled = True
        花式下單2價位12ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        花式下單2價位12ComboBox.Location = New System.Drawing.Point(396, 412)
        花式下單2價位12ComboBox.Name = "花式下單2價位12ComboBox"
        花式下單2價位12ComboBox.Size = New System.Drawing.Size(92, 20)
        花式下單2價位12ComboBox.TabIndex = 286
        '
        '花式下單2買賣12ComboBox
        '
        花式下單2買賣12ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單2買賣12ComboBox.FormattingEnabled = True
        花式下單2買賣12ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
    End Sub

End Class
