Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        Me.花式下單狀態備註14TextBox.Size = New System.Drawing.Size(352, 22)
        Me.花式下單狀態備註14TextBox.TabIndex = 319
        '
        '花式下單已跑次數14NumericUpDown
        '
        Me.花式下單已跑次數14NumericUpDown.Location = New System.Drawing.Point(905, 466)
        Me.花式下單已跑次數14NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單已跑次數14NumericUpDown.Name = "花式下單已跑次數14NumericUpDown"
        Me.花式下單已跑次數14NumericUpDown.ReadOnly = True
        Me.花式下單已跑次數14NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單已跑次數14NumericUpDown.TabIndex = 318
        Me.花式下單已跑次數14NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單倒數計時14NumericUpDown
        '
        Me.花式下單倒數計時14NumericUpDown.Location = New System.Drawing.Point(831, 466)
        Me.花式下單倒數計時14NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單倒數計時14NumericUpDown.Name = "花式下單倒數計時14NumericUpDown"
        Me.花式下單倒數計時14NumericUpDown.ReadOnly = True
        Me.花式下單倒數計時14NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單倒數計時14NumericUpDown.TabIndex = 317
        Me.花式下單倒數計時14NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單保證金14NumericUpDown
        '
        Me.花式下單保證金14NumericUpDown.Location = New System.Drawing.Point(722, 468)
        Me.花式下單保證金14NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.花式下單保證金14NumericUpDown.Name = "花式下單保證金14NumericUpDown"
        Me.花式下單保證金14NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.花式下單保證金14NumericUpDown.TabIndex = 316
        Me.花式下單保證金14NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單保證金14NumericUpDown.ThousandsSeparator = True
        '
        '花式下單次數14NumericUpDown
        '
        Me.花式下單次數14NumericUpDown.Location = New System.Drawing.Point(654, 468)
        Me.花式下單次數14NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.花式下單次數14NumericUpDown.Name = "花式下單次數14NumericUpDown"
        Me.花式下單次數14NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單次數14NumericUpDown.TabIndex = 315
        Me.花式下單次數14NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單次數14NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單間隔秒14NumericUpDown
        '
        Me.花式下單間隔秒14NumericUpDown.Location = New System.Drawing.Point(580, 468)
        Me.花式下單間隔秒14NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.花式下單間隔秒14NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.花式下單間隔秒14NumericUpDown.Name = "花式下單間隔秒14NumericUpDown"
        Me.花式下單間隔秒14NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單間隔秒14NumericUpDown.TabIndex = 314
        Me.花式下單間隔秒14NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單間隔秒14NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單口數14NumericUpDown
        '
        Me.花式下單口數14NumericUpDown.Location = New System.Drawing.Point(504, 468)
        Me.花式下單口數14NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.花式下單口數14NumericUpDown.Name = "花式下單口數14NumericUpDown"
        Me.花式下單口數14NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單口數14NumericUpDown.TabIndex = 313
        Me.花式下單口數14NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單口數14NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單價位14ComboBox
        '
        Me.花式下單價位14ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單價位14ComboBox.FormattingEnabled = True
        Me.花式下單價位14ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.花式下單價位14ComboBox.Location = New System.Drawing.Point(396, 470)
        Me.花式下單價位14ComboBox.Name = "花式下單價位14ComboBox"
        Me.花式下單價位14ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.花式下單價位14ComboBox.TabIndex = 312
        '
        '花式下單買賣14ComboBox
        '
        Me.花式下單買賣14ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣14ComboBox.FormattingEnabled = True
        Me.花式下單買賣14ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.花式下單買賣14ComboBox.Location = New System.Drawing.Point(316, 470)
        Me.花式下單買賣14ComboBox.Name = "花式下單買賣14ComboBox"
        Me.花式下單買賣14ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.花式下單買賣14ComboBox.TabIndex = 311
        '
        '花式下單履約價14ComboBox
        '
        Me.花式下單履約價14ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單履約價14ComboBox.FormattingEnabled = True
        Me.花式下單履約價14ComboBox.Location = New System.Drawing.Point(220, 470)
        Me.花式下單履約價14ComboBox.Name = "花式下單履約價14ComboBox"
        Me.花式下單履約價14ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.花式下單履約價14ComboBox.TabIndex = 310
        '
        '花式下單買賣權14ComboBox
        '
        Me.花式下單買賣權14ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣權14ComboBox.FormattingEnabled = True
        Me.花式下單買賣權14ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.花式下單買賣權14ComboBox.Location = New System.Drawing.Point(143, 472)
        Me.花式下單買賣權14ComboBox.Name = "花式下單買賣權14ComboBox"
        Me.花式下單買賣權14ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.花式下單買賣權14ComboBox.TabIndex = 309
        '
        '花式下單狀態14Button
        '
        Me.花式下單狀態14Button.Location = New System.Drawing.Point(62, 470)
        Me.花式下單狀態14Button.Name = "花式下單狀態14Button"
        Me.花式下單狀態14Button.Size = New System.Drawing.Size(65, 23)
        Me.花式下單狀態14Button.TabIndex = 308
        Me.花式下單狀態14Button.Text = "閒置中"
        Me.花式下單狀態14Button.UseVisualStyleBackColor = True
        '
        '花式下單狀態備註13TextBox
        '
        Me.花式下單狀態備註13TextBox.Enabled = False
        Me.花式下單狀態備註13TextBox.Location = New System.Drawing.Point(973, 437)
        Me.花式下單狀態備註13TextBox.Name = "花式下單狀態備註13TextBox"
        Me.花式下單狀態備註13TextBox.ReadOnly = True
        Me.花式下單狀態備註13TextBox.Size = New System.Drawing.Size(352, 22)
        Me.花式下單狀態備註13TextBox.TabIndex = 306
        '
        '花式下單已跑次數13NumericUpDown
        '
        Me.花式下單已跑次數13NumericUpDown.Location = New System.Drawing.Point(905, 437)
        Me.花式下單已跑次數13NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單已跑次數13NumericUpDown.Name = "花式下單已跑次數13NumericUpDown"
        Me.花式下單已跑次數13NumericUpDown.ReadOnly = True
        Me.花式下單已跑次數13NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單已跑次數13NumericUpDown.TabIndex = 305
        Me.花式下單已跑次數13NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單倒數計時13NumericUpDown
        '
        Me.花式下單倒數計時13NumericUpDown.Location = New System.Drawing.Point(831, 437)
        Me.花式下單倒數計時13NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單倒數計時13NumericUpDown.Name = "花式下單倒數計時13NumericUpDown"
        Me.花式下單倒數計時13NumericUpDown.ReadOnly = True
        Me.花式下單倒數計時13NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單倒數計時13NumericUpDown.TabIndex = 304
        Me.花式下單倒數計時13NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單保證金13NumericUpDown
        '
        Me.花式下單保證金13NumericUpDown.Location = New System.Drawing.Point(722, 439)
        Me.花式下單保證金13NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.花式下單保證金13NumericUpDown.Name = "花式下單保證金13NumericUpDown"
        Me.花式下單保證金13NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.花式下單保證金13NumericUpDown.TabIndex = 303
        Me.花式下單保證金13NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單保證金13NumericUpDown.ThousandsSeparator = True
        '
        '花式下單次數13NumericUpDown
        '
        Me.花式下單次數13NumericUpDown.Location = New System.Drawing.Point(654, 439)
        Me.花式下單次數13NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.花式下單次數13NumericUpDown.Name = "花式下單次數13NumericUpDown"
        Me.花式下單次數13NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單次數13NumericUpDown.TabIndex = 302
        Me.花式下單次數13NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單次數13NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單間隔秒13NumericUpDown
        '
        Me.花式下單間隔秒13NumericUpDown.Location = New System.Drawing.Point(580, 439)
        Me.花式下單間隔秒13NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.花式下單間隔秒13NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.花式下單間隔秒13NumericUpDown.Name = "花式下單間隔秒13NumericUpDown"
        Me.花式下單間隔秒13NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單間隔秒13NumericUpDown.TabIndex = 301
        Me.花式下單間隔秒13NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單間隔秒13NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單口數13NumericUpDown
        '
        Me.花式下單口數13NumericUpDown.Location = New System.Drawing.Point(504, 439)
        Me.花式下單口數13NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.花式下單口數13NumericUpDown.Name = "花式下單口數13NumericUpDown"
        Me.花式下單口數13NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單口數13NumericUpDown.TabIndex = 300
        Me.花式下單口數13NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單口數13NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單價位13ComboBox
        '
        Me.花式下單價位13ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單價位13ComboBox.FormattingEnabled = True
        Me.花式下單價位13ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.花式下單價位13ComboBox.Location = New System.Drawing.Point(396, 441)
        Me.花式下單價位13ComboBox.Name = "花式下單價位13ComboBox"
        Me.花式下單價位13ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.花式下單價位13ComboBox.TabIndex = 299
        '
        '花式下單買賣13ComboBox
        '
        Me.花式下單買賣13ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣13ComboBox.FormattingEnabled = True
        Me.花式下單買賣13ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.花式下單買賣13ComboBox.Location = New System.Drawing.Point(316, 441)
        Me.花式下單買賣13ComboBox.Name = "花式下單買賣13ComboBox"
        Me.花式下單買賣13ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.花式下單買賣13ComboBox.TabIndex = 298
        '
        '花式下單履約價13ComboBox
        '
        Me.花式下單履約價13ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單履約價13ComboBox.FormattingEnabled = True
        Me.花式下單履約價13ComboBox.Location = New System.Drawing.Point(220, 441)
        Me.花式下單履約價13ComboBox.Name = "花式下單履約價13ComboBox"
        Me.花式下單履約價13ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.花式下單履約價13ComboBox.TabIndex = 297
        '
        '花式下單買賣權13ComboBox
        '
        Me.花式下單買賣權13ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣權13ComboBox.FormattingEnabled = True
        Me.花式下單買賣權13ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.花式下單買賣權13ComboBox.Location = New System.Drawing.Point(143, 443)
        Me.花式下單買賣權13ComboBox.Name = "花式下單買賣權13ComboBox"
        Me.花式下單買賣權13ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.花式下單買賣權13ComboBox.TabIndex = 296
        '
        '花式下單狀態13Button
        '
        Me.花式下單狀態13Button.Location = New System.Drawing.Point(62, 441)
        Me.花式下單狀態13Button.Name = "花式下單狀態13Button"
        Me.花式下單狀態13Button.Size = New System.Drawing.Size(65, 23)
        Me.花式下單狀態13Button.TabIndex = 295
        Me.花式下單狀態13Button.Text = "閒置中"
        Me.花式下單狀態13Button.UseVisualStyleBackColor = True
        '
        '花式下單狀態備註12TextBox
        '
        Me.花式下單狀態備註12TextBox.Enabled = False
        Me.花式下單狀態備註12TextBox.Location = New System.Drawing.Point(973, 408)
        Me.花式下單狀態備註12TextBox.Name = "花式下單狀態備註12TextBox"
        Me.花式下單狀態備註12TextBox.ReadOnly = True
        Me.花式下單狀態備註12TextBox.Size = New System.Drawing.Size(352, 22)
        Me.花式下單狀態備註12TextBox.TabIndex = 293
        '
        '花式下單已跑次數12NumericUpDown
        '
        Me.花式下單已跑次數12NumericUpDown.Location = New System.Drawing.Point(905, 408)
        Me.花式下單已跑次數12NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單已跑次數12NumericUpDown.Name = "花式下單已跑次數12NumericUpDown"
        Me.花式下單已跑次數12NumericUpDown.ReadOnly = True
        Me.花式下單已跑次數12NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單已跑次數12NumericUpDown.TabIndex = 292
        Me.花式下單已跑次數12NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單倒數計時12NumericUpDown
        '
        Me.花式下單倒數計時12NumericUpDown.Location = New System.Drawing.Point(831, 408)
        Me.花式下單倒數計時12NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單倒數計時12NumericUpDown.Name = "花式下單倒數計時12NumericUpDown"
        Me.花式下單倒數計時12NumericUpDown.ReadOnly = True
        Me.花式下單倒數計時12NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單倒數計時12NumericUpDown.TabIndex = 291
        Me.花式下單倒數計時12NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單保證金12NumericUpDown
        '
        Me.花式下單保證金12NumericUpDown.Location = New System.Drawing.Point(722, 410)
        Me.花式下單保證金12NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.花式下單保證金12NumericUpDown.Name = "花式下單保證金12NumericUpDown"
        Me.花式下單保證金12NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.花式下單保證金12NumericUpDown.TabIndex = 290
        Me.花式下單保證金12NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單保證金12NumericUpDown.ThousandsSeparator = True
        '
        '花式下單次數12NumericUpDown
        '
        Me.花式下單次數12NumericUpDown.Location = New System.Drawing.Point(654, 410)
        Me.花式下單次數12NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.花式下單次數12NumericUpDown.Name = "花式下單次數12NumericUpDown"
        Me.花式下單次數12NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單次數12NumericUpDown.TabIndex = 289
        Me.花式下單次數12NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單次數12NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單間隔秒12NumericUpDown
        '
        Me.花式下單間隔秒12NumericUpDown.Location = New System.Drawing.Point(580, 410)
        Me.花式下單間隔秒12NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.花式下單間隔秒12NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.花式下單間隔秒12NumericUpDown.Name = "花式下單間隔秒12NumericUpDown"
        Me.花式下單間隔秒12NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單間隔秒12NumericUpDown.TabIndex = 288
        Me.花式下單間隔秒12NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單間隔秒12NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單口數12NumericUpDown
        '
        Me.花式下單口數12NumericUpDown.Location = New System.Drawing.Point(504, 410)
        Me.花式下單口數12NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.花式下單口數12NumericUpDown.Name = "花式下單口數12NumericUpDown"
        Me.花式下單口數12NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單口數12NumericUpDown.TabIndex = 287
        Me.花式下單口數12NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單口數12NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單價位12ComboBox
        '
        Me.花式下單價位12ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單價位12ComboBox.FormattingEnabled = True
        Me.花式下單價位12ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.花式下單價位12ComboBox.Location = New System.Drawing.Point(396, 412)
        Me.花式下單價位12ComboBox.Name = "花式下單價位12ComboBox"
        Me.花式下單價位12ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.花式下單價位12ComboBox.TabIndex = 286
        '
        '花式下單買賣12ComboBox
        '
        Me.花式下單買賣12ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣12ComboBox.FormattingEnabled = True
        Me.花式下單買賣12ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.花式下單買賣12ComboBox.Location = New System.Drawing.Point(316, 412)
        Me.花式下單買賣12ComboBox.Name = "花式下單買賣12ComboBox"
        Me.花式下單買賣12ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.花式下單買賣12ComboBox.TabIndex = 285
        '
        '花式下單履約價12ComboBox
        '
        Me.花式下單履約價12ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單履約價12ComboBox.FormattingEnabled = True
        Me.花式下單履約價12ComboBox.Location = New System.Drawing.Point(220, 412)
        Me.花式下單履約價12ComboBox.Name = "花式下單履約價12ComboBox"
        Me.花式下單履約價12ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.花式下單履約價12ComboBox.TabIndex = 284
        '
        '花式下單買賣權12ComboBox
        '
        Me.花式下單買賣權12ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣權12ComboBox.FormattingEnabled = True
        Me.花式下單買賣權12ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.花式下單買賣權12ComboBox.Location = New System.Drawing.Point(143, 414)
        Me.花式下單買賣權12ComboBox.Name = "花式下單買賣權12ComboBox"
        Me.花式下單買賣權12ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.花式下單買賣權12ComboBox.TabIndex = 283
        '
        '花式下單狀態12Button
        '
        Me.花式下單狀態12Button.Location = New System.Drawing.Point(62, 412)
        Me.花式下單狀態12Button.Name = "花式下單狀態12Button"
        Me.花式下單狀態12Button.Size = New System.Drawing.Size(65, 23)
        Me.花式下單狀態12Button.TabIndex = 282
        Me.花式下單狀態12Button.Text = "閒置中"
        Me.花式下單狀態12Button.UseVisualStyleBackColor = True
        '
        '花式下單狀態備註11TextBox
        '
        Me.花式下單狀態備註11TextBox.Enabled = False
        Me.花式下單狀態備註11TextBox.Location = New System.Drawing.Point(973, 379)
        Me.花式下單狀態備註11TextBox.Name = "花式下單狀態備註11TextBox"
        Me.花式下單狀態備註11TextBox.ReadOnly = True
        Me.花式下單狀態備註11TextBox.Size = New System.Drawing.Size(352, 22)
        Me.花式下單狀態備註11TextBox.TabIndex = 280
        '
        '花式下單已跑次數11NumericUpDown
        '
        Me.花式下單已跑次數11NumericUpDown.Location = New System.Drawing.Point(905, 379)
        Me.花式下單已跑次數11NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單已跑次數11NumericUpDown.Name = "花式下單已跑次數11NumericUpDown"
        Me.花式下單已跑次數11NumericUpDown.ReadOnly = True
        Me.花式下單已跑次數11NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單已跑次數11NumericUpDown.TabIndex = 279
        Me.花式下單已跑次數11NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單倒數計時11NumericUpDown
        '
        Me.花式下單倒數計時11NumericUpDown.Location = New System.Drawing.Point(831, 379)
        Me.花式下單倒數計時11NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單倒數計時11NumericUpDown.Name = "花式下單倒數計時11NumericUpDown"
        Me.花式下單倒數計時11NumericUpDown.ReadOnly = True
        Me.花式下單倒數計時11NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單倒數計時11NumericUpDown.TabIndex = 278
        Me.花式下單倒數計時11NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單保證金11NumericUpDown
        '
        Me.花式下單保證金11NumericUpDown.Location = New System.Drawing.Point(722, 381)
        Me.花式下單保證金11NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.花式下單保證金11NumericUpDown.Name = "花式下單保證金11NumericUpDown"
        Me.花式下單保證金11NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.花式下單保證金11NumericUpDown.TabIndex = 277
        Me.花式下單保證金11NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單保證金11NumericUpDown.ThousandsSeparator = True
        '
        '花式下單次數11NumericUpDown
        '
        Me.花式下單次數11NumericUpDown.Location = New System.Drawing.Point(654, 381)
        Me.花式下單次數11NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.花式下單次數11NumericUpDown.Name = "花式下單次數11NumericUpDown"
        Me.花式下單次數11NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單次數11NumericUpDown.TabIndex = 276
        Me.花式下單次數11NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單次數11NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單間隔秒11NumericUpDown
        '
        Me.花式下單間隔秒11NumericUpDown.Location = New System.Drawing.Point(580, 381)
        Me.花式下單間隔秒11NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.花式下單間隔秒11NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.花式下單間隔秒11NumericUpDown.Name = "花式下單間隔秒11NumericUpDown"
        Me.花式下單間隔秒11NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單間隔秒11NumericUpDown.TabIndex = 275
        Me.花式下單間隔秒11NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單間隔秒11NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單口數11NumericUpDown
        '
        Me.花式下單口數11NumericUpDown.Location = New System.Drawing.Point(504, 381)
        Me.花式下單口數11NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.花式下單口數11NumericUpDown.Name = "花式下單口數11NumericUpDown"
        Me.花式下單口數11NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單口數11NumericUpDown.TabIndex = 274
        Me.花式下單口數11NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單口數11NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單價位11ComboBox
        '
        Me.花式下單價位11ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單價位11ComboBox.FormattingEnabled = True
        Me.花式下單價位11ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.花式下單價位11ComboBox.Location = New System.Drawing.Point(396, 383)
        Me.花式下單價位11ComboBox.Name = "花式下單價位11ComboBox"
        Me.花式下單價位11ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.花式下單價位11ComboBox.TabIndex = 273
        '
        '花式下單買賣11ComboBox
        '
        Me.花式下單買賣11ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣11ComboBox.FormattingEnabled = True
        Me.花式下單買賣11ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.花式下單買賣11ComboBox.Location = New System.Drawing.Point(316, 383)
        Me.花式下單買賣11ComboBox.Name = "花式下單買賣11ComboBox"
        Me.花式下單買賣11ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.花式下單買賣11ComboBox.TabIndex = 272
        '
        '花式下單履約價11ComboBox
        '
        Me.花式下單履約價11ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單履約價11ComboBox.FormattingEnabled = True
        Me.花式下單履約價11ComboBox.Location = New System.Drawing.Point(220, 383)
        Me.花式下單履約價11ComboBox.Name = "花式下單履約價11ComboBox"
        Me.花式下單履約價11ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.花式下單履約價11ComboBox.TabIndex = 271
        '
        '花式下單買賣權11ComboBox
        '
        Me.花式下單買賣權11ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣權11ComboBox.FormattingEnabled = True
        Me.花式下單買賣權11ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.花式下單買賣權11ComboBox.Location = New System.Drawing.Point(143, 385)
        Me.花式下單買賣權11ComboBox.Name = "花式下單買賣權11ComboBox"
        Me.花式下單買賣權11ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.花式下單買賣權11ComboBox.TabIndex = 270
        '
        '花式下單狀態11Button
        '
        Me.花式下單狀態11Button.Location = New System.Drawing.Point(62, 383)
        Me.花式下單狀態11Button.Name = "花式下單狀態11Button"
        Me.花式下單狀態11Button.Size = New System.Drawing.Size(65, 23)
        Me.花式下單狀態11Button.TabIndex = 269
        Me.花式下單狀態11Button.Text = "閒置中"
        Me.花式下單狀態11Button.UseVisualStyleBackColor = True
        '
        '花式下單狀態備註10TextBox
        '
        Me.花式下單狀態備註10TextBox.Enabled = False
        Me.花式下單狀態備註10TextBox.Location = New System.Drawing.Point(973, 350)
        Me.花式下單狀態備註10TextBox.Name = "花式下單狀態備註10TextBox"
        Me.花式下單狀態備註10TextBox.ReadOnly = True
        Me.花式下單狀態備註10TextBox.Size = New System.Drawing.Size(352, 22)
        Me.花式下單狀態備註10TextBox.TabIndex = 267
        '
        '花式下單已跑次數10NumericUpDown
        '
        Me.花式下單已跑次數10NumericUpDown.Location = New System.Drawing.Point(905, 350)
        Me.花式下單已跑次數10NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單已跑次數10NumericUpDown.Name = "花式下單已跑次數10NumericUpDown"
        Me.花式下單已跑次數10NumericUpDown.ReadOnly = True
        Me.花式下單已跑次數10NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單已跑次數10NumericUpDown.TabIndex = 266
        Me.花式下單已跑次數10NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單倒數計時10NumericUpDown
        '
        Me.花式下單倒數計時10NumericUpDown.Location = New System.Drawing.Point(831, 350)
        Me.花式下單倒數計時10NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單倒數計時10NumericUpDown.Name = "花式下單倒數計時10NumericUpDown"
        Me.花式下單倒數計時10NumericUpDown.ReadOnly = True
        Me.花式下單倒數計時10NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單倒數計時10NumericUpDown.TabIndex = 265
        Me.花式下單倒數計時10NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單保證金10NumericUpDown
        '
        Me.花式下單保證金10NumericUpDown.Location = New System.Drawing.Point(722, 352)
        Me.花式下單保證金10NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.花式下單保證金10NumericUpDown.Name = "花式下單保證金10NumericUpDown"
        Me.花式下單保證金10NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.花式下單保證金10NumericUpDown.TabIndex = 264
        Me.花式下單保證金10NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單保證金10NumericUpDown.ThousandsSeparator = True
        '
        '花式下單次數10NumericUpDown
        '
        Me.花式下單次數10NumericUpDown.Location = New System.Drawing.Point(654, 352)
        Me.花式下單次數10NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.花式下單次數10NumericUpDown.Name = "花式下單次數10NumericUpDown"
        Me.花式下單次數10NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單次數10NumericUpDown.TabIndex = 263
        Me.花式下單次數10NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單次數10NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單間隔秒10NumericUpDown
        '
        Me.花式下單間隔秒10NumericUpDown.Location = New System.Drawing.Point(580, 352)
        Me.花式下單間隔秒10NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.花式下單間隔秒10NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.花式下單間隔秒10NumericUpDown.Name = "花式下單間隔秒10NumericUpDown"
        Me.花式下單間隔秒10NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單間隔秒10NumericUpDown.TabIndex = 262
        Me.花式下單間隔秒10NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單間隔秒10NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單口數10NumericUpDown
        '
        Me.花式下單口數10NumericUpDown.Location = New System.Drawing.Point(504, 352)
        Me.花式下單口數10NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.花式下單口數10NumericUpDown.Name = "花式下單口數10NumericUpDown"
        Me.花式下單口數10NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單口數10NumericUpDown.TabIndex = 261
        Me.花式下單口數10NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單口數10NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單價位10ComboBox
        '
        Me.花式下單價位10ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單價位10ComboBox.FormattingEnabled = True
        Me.花式下單價位10ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.花式下單價位10ComboBox.Location = New System.Drawing.Point(396, 354)
        Me.花式下單價位10ComboBox.Name = "花式下單價位10ComboBox"
        Me.花式下單價位10ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.花式下單價位10ComboBox.TabIndex = 260
        '
        '花式下單買賣10ComboBox
        '
        Me.花式下單買賣10ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣10ComboBox.FormattingEnabled = True
        Me.花式下單買賣10ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.花式下單買賣10ComboBox.Location = New System.Drawing.Point(316, 354)
        Me.花式下單買賣10ComboBox.Name = "花式下單買賣10ComboBox"
        Me.花式下單買賣10ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.花式下單買賣10ComboBox.TabIndex = 259
        '
        '花式下單履約價10ComboBox
        '
        Me.花式下單履約價10ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單履約價10ComboBox.FormattingEnabled = True
        Me.花式下單履約價10ComboBox.Location = New System.Drawing.Point(220, 354)
        Me.花式下單履約價10ComboBox.Name = "花式下單履約價10ComboBox"
        Me.花式下單履約價10ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.花式下單履約價10ComboBox.TabIndex = 258
        '
        '花式下單買賣權10ComboBox
        '
        Me.花式下單買賣權10ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣權10ComboBox.FormattingEnabled = True
        Me.花式下單買賣權10ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.花式下單買賣權10ComboBox.Location = New System.Drawing.Point(143, 356)
        Me.花式下單買賣權10ComboBox.Name = "花式下單買賣權10ComboBox"
        Me.花式下單買賣權10ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.花式下單買賣權10ComboBox.TabIndex = 257
        '
        '花式下單狀態10Button
        '
        Me.花式下單狀態10Button.Location = New System.Drawing.Point(62, 354)
        Me.花式下單狀態10Button.Name = "花式下單狀態10Button"
        Me.花式下單狀態10Button.Size = New System.Drawing.Size(65, 23)
        Me.花式下單狀態10Button.TabIndex = 256
        Me.花式下單狀態10Button.Text = "閒置中"
        Me.花式下單狀態10Button.UseVisualStyleBackColor = True
        '
        '花式下單狀態備註9TextBox
        '
        Me.花式下單狀態備註9TextBox.Enabled = False
        Me.花式下單狀態備註9TextBox.Location = New System.Drawing.Point(973, 321)
        Me.花式下單狀態備註9TextBox.Name = "花式下單狀態備註9TextBox"
        Me.花式下單狀態備註9TextBox.ReadOnly = True
        Me.花式下單狀態備註9TextBox.Size = New System.Drawing.Size(352, 22)
        Me.花式下單狀態備註9TextBox.TabIndex = 254
        '
        '花式下單已跑次數9NumericUpDown
        '
        Me.花式下單已跑次數9NumericUpDown.Location = New System.Drawing.Point(905, 321)
        Me.花式下單已跑次數9NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單已跑次數9NumericUpDown.Name = "花式下單已跑次數9NumericUpDown"
        Me.花式下單已跑次數9NumericUpDown.ReadOnly = True
        Me.花式下單已跑次數9NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單已跑次數9NumericUpDown.TabIndex = 253
        Me.花式下單已跑次數9NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單倒數計時9NumericUpDown
        '
        Me.花式下單倒數計時9NumericUpDown.Location = New System.Drawing.Point(831, 321)
        Me.花式下單倒數計時9NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單倒數計時9NumericUpDown.Name = "花式下單倒數計時9NumericUpDown"
        Me.花式下單倒數計時9NumericUpDown.ReadOnly = True
        Me.花式下單倒數計時9NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單倒數計時9NumericUpDown.TabIndex = 252
        Me.花式下單倒數計時9NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單保證金9NumericUpDown
        '
        Me.花式下單保證金9NumericUpDown.Location = New System.Drawing.Point(722, 323)
        Me.花式下單保證金9NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.花式下單保證金9NumericUpDown.Name = "花式下單保證金9NumericUpDown"
        Me.花式下單保證金9NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.花式下單保證金9NumericUpDown.TabIndex = 251
        Me.花式下單保證金9NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單保證金9NumericUpDown.ThousandsSeparator = True
        '
        '花式下單次數9NumericUpDown
        '
        Me.花式下單次數9NumericUpDown.Location = New System.Drawing.Point(654, 323)
        Me.花式下單次數9NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.花式下單次數9NumericUpDown.Name = "花式下單次數9NumericUpDown"
        Me.花式下單次數9NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單次數9NumericUpDown.TabIndex = 250
        Me.花式下單次數9NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單次數9NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單間隔秒9NumericUpDown
        '
        Me.花式下單間隔秒9NumericUpDown.Location = New System.Drawing.Point(580, 323)
        Me.花式下單間隔秒9NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.花式下單間隔秒9NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.花式下單間隔秒9NumericUpDown.Name = "花式下單間隔秒9NumericUpDown"
        Me.花式下單間隔秒9NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單間隔秒9NumericUpDown.TabIndex = 249
        Me.花式下單間隔秒9NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單間隔秒9NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單口數9NumericUpDown
        '
        Me.花式下單口數9NumericUpDown.Location = New System.Drawing.Point(504, 323)
        Me.花式下單口數9NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.花式下單口數9NumericUpDown.Name = "花式下單口數9NumericUpDown"
        Me.花式下單口數9NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單口數9NumericUpDown.TabIndex = 248
        Me.花式下單口數9NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單口數9NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單價位9ComboBox
        '
        Me.花式下單價位9ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單價位9ComboBox.FormattingEnabled = True
        Me.花式下單價位9ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.花式下單價位9ComboBox.Location = New System.Drawing.Point(396, 325)
        Me.花式下單價位9ComboBox.Name = "花式下單價位9ComboBox"
        Me.花式下單價位9ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.花式下單價位9ComboBox.TabIndex = 247
        '
        '花式下單買賣9ComboBox
        '
        Me.花式下單買賣9ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣9ComboBox.FormattingEnabled = True
        Me.花式下單買賣9ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.花式下單買賣9ComboBox.Location = New System.Drawing.Point(316, 325)
        Me.花式下單買賣9ComboBox.Name = "花式下單買賣9ComboBox"
        Me.花式下單買賣9ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.花式下單買賣9ComboBox.TabIndex = 246
        '
        '花式下單履約價9ComboBox
        '
        Me.花式下單履約價9ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單履約價9ComboBox.FormattingEnabled = True
        Me.花式下單履約價9ComboBox.Location = New System.Drawing.Point(220, 325)
        Me.花式下單履約價9ComboBox.Name = "花式下單履約價9ComboBox"
        Me.花式下單履約價9ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.花式下單履約價9ComboBox.TabIndex = 245
        '
        '花式下單買賣權9ComboBox
        '
        Me.花式下單買賣權9ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣權9ComboBox.FormattingEnabled = True
        Me.花式下單買賣權9ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.花式下單買賣權9ComboBox.Location = New System.Drawing.Point(143, 327)
        Me.花式下單買賣權9ComboBox.Name = "花式下單買賣權9ComboBox"
        Me.花式下單買賣權9ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.花式下單買賣權9ComboBox.TabIndex = 244
        '
        '花式下單狀態9Button
        '
        Me.花式下單狀態9Button.Location = New System.Drawing.Point(62, 325)
        Me.花式下單狀態9Button.Name = "花式下單狀態9Button"
        Me.花式下單狀態9Button.Size = New System.Drawing.Size(65, 23)
        Me.花式下單狀態9Button.TabIndex = 243
        Me.花式下單狀態9Button.Text = "閒置中"
        Me.花式下單狀態9Button.UseVisualStyleBackColor = True
        '
        '花式下單狀態備註8TextBox
        '
        Me.花式下單狀態備註8TextBox.Enabled = False
        Me.花式下單狀態備註8TextBox.Location = New System.Drawing.Point(973, 292)
        Me.花式下單狀態備註8TextBox.Name = "花式下單狀態備註8TextBox"
        Me.花式下單狀態備註8TextBox.ReadOnly = True
        Me.花式下單狀態備註8TextBox.Size = New System.Drawing.Size(352, 22)
        Me.花式下單狀態備註8TextBox.TabIndex = 241
        '
        '花式下單已跑次數8NumericUpDown
        '
        Me.花式下單已跑次數8NumericUpDown.Location = New System.Drawing.Point(905, 292)
        Me.花式下單已跑次數8NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單已跑次數8NumericUpDown.Name = "花式下單已跑次數8NumericUpDown"
        Me.花式下單已跑次數8NumericUpDown.ReadOnly = True
        Me.花式下單已跑次數8NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單已跑次數8NumericUpDown.TabIndex = 240
        Me.花式下單已跑次數8NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單倒數計時8NumericUpDown
        '
        Me.花式下單倒數計時8NumericUpDown.Location = New System.Drawing.Point(831, 292)
        Me.花式下單倒數計時8NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單倒數計時8NumericUpDown.Name = "花式下單倒數計時8NumericUpDown"
        Me.花式下單倒數計時8NumericUpDown.ReadOnly = True
        Me.花式下單倒數計時8NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單倒數計時8NumericUpDown.TabIndex = 239
        Me.花式下單倒數計時8NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單保證金8NumericUpDown
        '
        Me.花式下單保證金8NumericUpDown.Location = New System.Drawing.Point(722, 294)
        Me.花式下單保證金8NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.花式下單保證金8NumericUpDown.Name = "花式下單保證金8NumericUpDown"
        Me.花式下單保證金8NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.花式下單保證金8NumericUpDown.TabIndex = 238
        Me.花式下單保證金8NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單保證金8NumericUpDown.ThousandsSeparator = True
        '
        '花式下單次數8NumericUpDown
        '
        Me.花式下單次數8NumericUpDown.Location = New System.Drawing.Point(654, 294)
        Me.花式下單次數8NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.花式下單次數8NumericUpDown.Name = "花式下單次數8NumericUpDown"
        Me.花式下單次數8NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單次數8NumericUpDown.TabIndex = 237
        Me.花式下單次數8NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單次數8NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單間隔秒8NumericUpDown
        '
        Me.花式下單間隔秒8NumericUpDown.Location = New System.Drawing.Point(580, 294)
        Me.花式下單間隔秒8NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.花式下單間隔秒8NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.花式下單間隔秒8NumericUpDown.Name = "花式下單間隔秒8NumericUpDown"
        Me.花式下單間隔秒8NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單間隔秒8NumericUpDown.TabIndex = 236
        Me.花式下單間隔秒8NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單間隔秒8NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單口數8NumericUpDown
        '
        Me.花式下單口數8NumericUpDown.Location = New System.Drawing.Point(504, 294)
        Me.花式下單口數8NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.花式下單口數8NumericUpDown.Name = "花式下單口數8NumericUpDown"
        Me.花式下單口數8NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單口數8NumericUpDown.TabIndex = 235
        Me.花式下單口數8NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單口數8NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單價位8ComboBox
        '
        Me.花式下單價位8ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單價位8ComboBox.FormattingEnabled = True
        Me.花式下單價位8ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.花式下單價位8ComboBox.Location = New System.Drawing.Point(396, 296)
        Me.花式下單價位8ComboBox.Name = "花式下單價位8ComboBox"
        Me.花式下單價位8ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.花式下單價位8ComboBox.TabIndex = 234
        '
        '花式下單買賣8ComboBox
        '
        Me.花式下單買賣8ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣8ComboBox.FormattingEnabled = True
        Me.花式下單買賣8ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.花式下單買賣8ComboBox.Location = New System.Drawing.Point(316, 296)
        Me.花式下單買賣8ComboBox.Name = "花式下單買賣8ComboBox"
        Me.花式下單買賣8ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.花式下單買賣8ComboBox.TabIndex = 233
        '
        '花式下單履約價8ComboBox
        '
        Me.花式下單履約價8ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單履約價8ComboBox.FormattingEnabled = True
        Me.花式下單履約價8ComboBox.Location = New System.Drawing.Point(220, 296)
        Me.花式下單履約價8ComboBox.Name = "花式下單履約價8ComboBox"
        Me.花式下單履約價8ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.花式下單履約價8ComboBox.TabIndex = 232
        '
        '花式下單買賣權8ComboBox
        '
        Me.花式下單買賣權8ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣權8ComboBox.FormattingEnabled = True
        Me.花式下單買賣權8ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.花式下單買賣權8ComboBox.Location = New System.Drawing.Point(143, 298)
        Me.花式下單買賣權8ComboBox.Name = "花式下單買賣權8ComboBox"
        Me.花式下單買賣權8ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.花式下單買賣權8ComboBox.TabIndex = 231
        '
        '花式下單狀態8Button
        '
        Me.花式下單狀態8Button.Location = New System.Drawing.Point(62, 296)
        Me.花式下單狀態8Button.Name = "花式下單狀態8Button"
        Me.花式下單狀態8Button.Size = New System.Drawing.Size(65, 23)
        Me.花式下單狀態8Button.TabIndex = 230
        Me.花式下單狀態8Button.Text = "閒置中"
        Me.花式下單狀態8Button.UseVisualStyleBackColor = True
        '
        '花式下單狀態備註7TextBox
        '
        Me.花式下單狀態備註7TextBox.Enabled = False
        Me.花式下單狀態備註7TextBox.Location = New System.Drawing.Point(973, 263)
        Me.花式下單狀態備註7TextBox.Name = "花式下單狀態備註7TextBox"
        Me.花式下單狀態備註7TextBox.ReadOnly = True
        Me.花式下單狀態備註7TextBox.Size = New System.Drawing.Size(352, 22)
        Me.花式下單狀態備註7TextBox.TabIndex = 228
        '
        '花式下單已跑次數7NumericUpDown
        '
        Me.花式下單已跑次數7NumericUpDown.Location = New System.Drawing.Point(905, 263)
        Me.花式下單已跑次數7NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單已跑次數7NumericUpDown.Name = "花式下單已跑次數7NumericUpDown"
        Me.花式下單已跑次數7NumericUpDown.ReadOnly = True
        Me.花式下單已跑次數7NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單已跑次數7NumericUpDown.TabIndex = 227
        Me.花式下單已跑次數7NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單倒數計時7NumericUpDown
        '
        Me.花式下單倒數計時7NumericUpDown.Location = New System.Drawing.Point(831, 263)
        Me.花式下單倒數計時7NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單倒數計時7NumericUpDown.Name = "花式下單倒數計時7NumericUpDown"
        Me.花式下單倒數計時7NumericUpDown.ReadOnly = True
        Me.花式下單倒數計時7NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單倒數計時7NumericUpDown.TabIndex = 226
        Me.花式下單倒數計時7NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單保證金7NumericUpDown
        '
        Me.花式下單保證金7NumericUpDown.Location = New System.Drawing.Point(722, 265)
        Me.花式下單保證金7NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.花式下單保證金7NumericUpDown.Name = "花式下單保證金7NumericUpDown"
        Me.花式下單保證金7NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.花式下單保證金7NumericUpDown.TabIndex = 225
        Me.花式下單保證金7NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單保證金7NumericUpDown.ThousandsSeparator = True
        '
        '花式下單次數7NumericUpDown
        '
        Me.花式下單次數7NumericUpDown.Location = New System.Drawing.Point(654, 265)
        Me.花式下單次數7NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.花式下單次數7NumericUpDown.Name = "花式下單次數7NumericUpDown"
        Me.花式下單次數7NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單次數7NumericUpDown.TabIndex = 224
        Me.花式下單次數7NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單次數7NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單間隔秒7NumericUpDown
        '
        Me.花式下單間隔秒7NumericUpDown.Location = New System.Drawing.Point(580, 265)
        Me.花式下單間隔秒7NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.花式下單間隔秒7NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.花式下單間隔秒7NumericUpDown.Name = "花式下單間隔秒7NumericUpDown"
        Me.花式下單間隔秒7NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單間隔秒7NumericUpDown.TabIndex = 223
        Me.花式下單間隔秒7NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單間隔秒7NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單口數7NumericUpDown
        '
        Me.花式下單口數7NumericUpDown.Location = New System.Drawing.Point(504, 265)
        Me.花式下單口數7NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.花式下單口數7NumericUpDown.Name = "花式下單口數7NumericUpDown"
        Me.花式下單口數7NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單口數7NumericUpDown.TabIndex = 222
        Me.花式下單口數7NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單口數7NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單價位7ComboBox
        '
        Me.花式下單價位7ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單價位7ComboBox.FormattingEnabled = True
        Me.花式下單價位7ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.花式下單價位7ComboBox.Location = New System.Drawing.Point(396, 267)
        Me.花式下單價位7ComboBox.Name = "花式下單價位7ComboBox"
        Me.花式下單價位7ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.花式下單價位7ComboBox.TabIndex = 221
        '
        '花式下單買賣7ComboBox
        '
        Me.花式下單買賣7ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣7ComboBox.FormattingEnabled = True
        Me.花式下單買賣7ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.花式下單買賣7ComboBox.Location = New System.Drawing.Point(316, 267)
        Me.花式下單買賣7ComboBox.Name = "花式下單買賣7ComboBox"
        Me.花式下單買賣7ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.花式下單買賣7ComboBox.TabIndex = 220
        '
        '花式下單履約價7ComboBox
        '
        Me.花式下單履約價7ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單履約價7ComboBox.FormattingEnabled = True
        Me.花式下單履約價7ComboBox.Location = New System.Drawing.Point(220, 267)
        Me.花式下單履約價7ComboBox.Name = "花式下單履約價7ComboBox"
        Me.花式下單履約價7ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.花式下單履約價7ComboBox.TabIndex = 219
        '
        '花式下單買賣權7ComboBox
        '
        Me.花式下單買賣權7ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣權7ComboBox.FormattingEnabled = True
        Me.花式下單買賣權7ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.花式下單買賣權7ComboBox.Location = New System.Drawing.Point(143, 269)
        Me.花式下單買賣權7ComboBox.Name = "花式下單買賣權7ComboBox"
        Me.花式下單買賣權7ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.花式下單買賣權7ComboBox.TabIndex = 218
        '
        '花式下單狀態7Button
        '
        Me.花式下單狀態7Button.Location = New System.Drawing.Point(62, 267)
        Me.花式下單狀態7Button.Name = "花式下單狀態7Button"
        Me.花式下單狀態7Button.Size = New System.Drawing.Size(65, 23)
        Me.花式下單狀態7Button.TabIndex = 217
        Me.花式下單狀態7Button.Text = "閒置中"
        Me.花式下單狀態7Button.UseVisualStyleBackColor = True
        '
        '花式下單狀態備註6TextBox
        '
        Me.花式下單狀態備註6TextBox.Enabled = False
        Me.花式下單狀態備註6TextBox.Location = New System.Drawing.Point(973, 234)
        Me.花式下單狀態備註6TextBox.Name = "花式下單狀態備註6TextBox"
        Me.花式下單狀態備註6TextBox.ReadOnly = True
        Me.花式下單狀態備註6TextBox.Size = New System.Drawing.Size(352, 22)
        Me.花式下單狀態備註6TextBox.TabIndex = 215
        '
        '花式下單已跑次數6NumericUpDown
        '
        Me.花式下單已跑次數6NumericUpDown.Location = New System.Drawing.Point(905, 234)
        Me.花式下單已跑次數6NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單已跑次數6NumericUpDown.Name = "花式下單已跑次數6NumericUpDown"
        Me.花式下單已跑次數6NumericUpDown.ReadOnly = True
        Me.花式下單已跑次數6NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單已跑次數6NumericUpDown.TabIndex = 214
        Me.花式下單已跑次數6NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單倒數計時6NumericUpDown
        '
        Me.花式下單倒數計時6NumericUpDown.Location = New System.Drawing.Point(831, 234)
        Me.花式下單倒數計時6NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單倒數計時6NumericUpDown.Name = "花式下單倒數計時6NumericUpDown"
        Me.花式下單倒數計時6NumericUpDown.ReadOnly = True
        Me.花式下單倒數計時6NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單倒數計時6NumericUpDown.TabIndex = 213
        Me.花式下單倒數計時6NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單保證金6NumericUpDown
        '
        Me.花式下單保證金6NumericUpDown.Location = New System.Drawing.Point(722, 236)
        Me.花式下單保證金6NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.花式下單保證金6NumericUpDown.Name = "花式下單保證金6NumericUpDown"
        Me.花式下單保證金6NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.花式下單保證金6NumericUpDown.TabIndex = 212
        Me.花式下單保證金6NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單保證金6NumericUpDown.ThousandsSeparator = True
        '
        '花式下單次數6NumericUpDown
        '
        Me.花式下單次數6NumericUpDown.Location = New System.Drawing.Point(654, 236)
        Me.花式下單次數6NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.花式下單次數6NumericUpDown.Name = "花式下單次數6NumericUpDown"
        Me.花式下單次數6NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單次數6NumericUpDown.TabIndex = 211
        Me.花式下單次數6NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單次數6NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單間隔秒6NumericUpDown
        '
        Me.花式下單間隔秒6NumericUpDown.Location = New System.Drawing.Point(580, 236)
        Me.花式下單間隔秒6NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.花式下單間隔秒6NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.花式下單間隔秒6NumericUpDown.Name = "花式下單間隔秒6NumericUpDown"
        Me.花式下單間隔秒6NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單間隔秒6NumericUpDown.TabIndex = 210
        Me.花式下單間隔秒6NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單間隔秒6NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單口數6NumericUpDown
        '
        Me.花式下單口數6NumericUpDown.Location = New System.Drawing.Point(504, 236)
        Me.花式下單口數6NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.花式下單口數6NumericUpDown.Name = "花式下單口數6NumericUpDown"
        Me.花式下單口數6NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單口數6NumericUpDown.TabIndex = 209
        Me.花式下單口數6NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單口數6NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單價位6ComboBox
        '
        Me.花式下單價位6ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單價位6ComboBox.FormattingEnabled = True
        Me.花式下單價位6ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.花式下單價位6ComboBox.Location = New System.Drawing.Point(396, 238)
        Me.花式下單價位6ComboBox.Name = "花式下單價位6ComboBox"
        Me.花式下單價位6ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.花式下單價位6ComboBox.TabIndex = 208
        '
        '花式下單買賣6ComboBox
        '
        Me.花式下單買賣6ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣6ComboBox.FormattingEnabled = True
        Me.花式下單買賣6ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.花式下單買賣6ComboBox.Location = New System.Drawing.Point(316, 238)
        Me.花式下單買賣6ComboBox.Name = "花式下單買賣6ComboBox"
        Me.花式下單買賣6ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.花式下單買賣6ComboBox.TabIndex = 207
        '
        '花式下單履約價6ComboBox
        '
        Me.花式下單履約價6ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單履約價6ComboBox.FormattingEnabled = True
        Me.花式下單履約價6ComboBox.Location = New System.Drawing.Point(220, 238)
        Me.花式下單履約價6ComboBox.Name = "花式下單履約價6ComboBox"
        Me.花式下單履約價6ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.花式下單履約價6ComboBox.TabIndex = 206
        '
        '花式下單買賣權6ComboBox
        '
        Me.花式下單買賣權6ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣權6ComboBox.FormattingEnabled = True
        Me.花式下單買賣權6ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.花式下單買賣權6ComboBox.Location = New System.Drawing.Point(143, 240)
        Me.花式下單買賣權6ComboBox.Name = "花式下單買賣權6ComboBox"
        Me.花式下單買賣權6ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.花式下單買賣權6ComboBox.TabIndex = 205
        '
        '花式下單狀態6Button
        '
        Me.花式下單狀態6Button.Location = New System.Drawing.Point(62, 238)
        Me.花式下單狀態6Button.Name = "花式下單狀態6Button"
        Me.花式下單狀態6Button.Size = New System.Drawing.Size(65, 23)
        Me.花式下單狀態6Button.TabIndex = 204
        Me.花式下單狀態6Button.Text = "閒置中"
        Me.花式下單狀態6Button.UseVisualStyleBackColor = True
        '
        '花式下單狀態備註5TextBox
        '
        Me.花式下單狀態備註5TextBox.Enabled = False
        Me.花式下單狀態備註5TextBox.Location = New System.Drawing.Point(973, 205)
        Me.花式下單狀態備註5TextBox.Name = "花式下單狀態備註5TextBox"
        Me.花式下單狀態備註5TextBox.ReadOnly = True
        Me.花式下單狀態備註5TextBox.Size = New System.Drawing.Size(352, 22)
        Me.花式下單狀態備註5TextBox.TabIndex = 202
        '
        '花式下單已跑次數5NumericUpDown
        '
        Me.花式下單已跑次數5NumericUpDown.Location = New System.Drawing.Point(905, 205)
        Me.花式下單已跑次數5NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單已跑次數5NumericUpDown.Name = "花式下單已跑次數5NumericUpDown"
        Me.花式下單已跑次數5NumericUpDown.ReadOnly = True
        Me.花式下單已跑次數5NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單已跑次數5NumericUpDown.TabIndex = 201
        Me.花式下單已跑次數5NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單倒數計時5NumericUpDown
        '
        Me.花式下單倒數計時5NumericUpDown.Location = New System.Drawing.Point(831, 205)
        Me.花式下單倒數計時5NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單倒數計時5NumericUpDown.Name = "花式下單倒數計時5NumericUpDown"
        Me.花式下單倒數計時5NumericUpDown.ReadOnly = True
        Me.花式下單倒數計時5NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單倒數計時5NumericUpDown.TabIndex = 200
        Me.花式下單倒數計時5NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單保證金5NumericUpDown
        '
        Me.花式下單保證金5NumericUpDown.Location = New System.Drawing.Point(722, 207)
        Me.花式下單保證金5NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.花式下單保證金5NumericUpDown.Name = "花式下單保證金5NumericUpDown"
        Me.花式下單保證金5NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.花式下單保證金5NumericUpDown.TabIndex = 199
        Me.花式下單保證金5NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單保證金5NumericUpDown.ThousandsSeparator = True
        '
        '花式下單次數5NumericUpDown
        '
        Me.花式下單次數5NumericUpDown.Location = New System.Drawing.Point(654, 207)
        Me.花式下單次數5NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.花式下單次數5NumericUpDown.Name = "花式下單次數5NumericUpDown"
        Me.花式下單次數5NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單次數5NumericUpDown.TabIndex = 198
        Me.花式下單次數5NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單次數5NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單間隔秒5NumericUpDown
        '
        Me.花式下單間隔秒5NumericUpDown.Location = New System.Drawing.Point(580, 207)
        Me.花式下單間隔秒5NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.花式下單間隔秒5NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.花式下單間隔秒5NumericUpDown.Name = "花式下單間隔秒5NumericUpDown"
        Me.花式下單間隔秒5NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單間隔秒5NumericUpDown.TabIndex = 197
        Me.花式下單間隔秒5NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單間隔秒5NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單口數5NumericUpDown
        '
        Me.花式下單口數5NumericUpDown.Location = New System.Drawing.Point(504, 207)
        Me.花式下單口數5NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.花式下單口數5NumericUpDown.Name = "花式下單口數5NumericUpDown"
        Me.花式下單口數5NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單口數5NumericUpDown.TabIndex = 196
        Me.花式下單口數5NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單口數5NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
    End Sub

End Class
