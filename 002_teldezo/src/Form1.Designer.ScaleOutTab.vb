Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart23()
        Me.Panel17.Controls.Add(Me.減碼策略已跑次數2NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略倒數計時2NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略保證金2NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略次數2NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略間隔秒2NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略口數2NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略價位2ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略買賣2ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略檔位2ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略買賣權2ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略狀態備註1TextBox)
        Me.Panel17.Controls.Add(Me.減碼策略已跑次數1NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略倒數計時1NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略保證金1NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略次數1NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略間隔秒1NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略口數1NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略價位1ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略買賣1ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略檔位1ComboBox)
        Me.Panel17.Controls.Add(Me.減碼策略買賣權1ComboBox)
        Me.Panel17.Controls.Add(Me.Label235)
        Me.Panel17.Controls.Add(Me.Label236)
        Me.Panel17.Controls.Add(Me.Label237)
        Me.Panel17.Controls.Add(Me.Label238)
        Me.Panel17.Controls.Add(Me.Label241)
        Me.Panel17.Controls.Add(Me.Label242)
        Me.Panel17.Controls.Add(Me.Label247)
        Me.Panel17.Controls.Add(Me.Label248)
        Me.Panel17.Controls.Add(Me.Label249)
        Me.Panel17.Controls.Add(Me.Label250)
        Me.Panel17.Controls.Add(Me.Label251)
        Me.Panel17.Controls.Add(Me.Label252)
        Me.Panel17.Controls.Add(Me.減碼策略刪單秒數NumericUpDown)
        Me.Panel17.Controls.Add(Me.減碼策略刪單CheckBox)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel17.Location = New System.Drawing.Point(3, 3)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(1441, 249)
        Me.Panel17.TabIndex = 2
        '
        'Label461
        '
        Me.Label461.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label461.Location = New System.Drawing.Point(1, 98)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(1200, 2)
        Me.Label461.TabIndex = 425
        '
        'Label457
        '
        Me.Label457.BackColor = System.Drawing.Color.Orange
        Me.Label457.Location = New System.Drawing.Point(1, 60)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(1200, 4)
        Me.Label457.TabIndex = 424
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(1112, 75)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(105, 12)
        Me.Label47.TabIndex = 423
        Me.Label47.Text = "雙擊A、B格子重置"
        '
        'Label453
        '
        Me.Label453.AutoSize = True
        Me.Label453.Location = New System.Drawing.Point(908, 76)
        Me.Label453.Name = "Label453"
        Me.Label453.Size = New System.Drawing.Size(183, 12)
        Me.Label453.TabIndex = 422
        Me.Label453.Text = "% ; C=(B-A)/B (時間價值上漲幅度)"
        '
        'Label454
        '
        Me.Label454.AutoSize = True
        Me.Label454.Location = New System.Drawing.Point(670, 75)
        Me.Label454.Name = "Label454"
        Me.Label454.Size = New System.Drawing.Size(156, 12)
        Me.Label454.TabIndex = 421
        Me.Label454.Text = "即時時間價值上漲幅度(C值):"
        '
        'Label455
        '
        Me.Label455.AutoSize = True
        Me.Label455.Location = New System.Drawing.Point(389, 75)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(108, 12)
        Me.Label455.TabIndex = 420
        Me.Label455.Text = "即時時間價值(B值):"
        '
        'Label456
        '
        Me.Label456.AutoSize = True
        Me.Label456.Location = New System.Drawing.Point(62, 75)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(144, 12)
        Me.Label456.TabIndex = 419
        Me.Label456.Text = "當盤時間價值最低值(A值):"
        '
        '減碼策略C值TextBox
        '
        Me.減碼策略C值TextBox.Location = New System.Drawing.Point(832, 70)
        Me.減碼策略C值TextBox.Name = "減碼策略C值TextBox"
        Me.減碼策略C值TextBox.ReadOnly = True
        Me.減碼策略C值TextBox.Size = New System.Drawing.Size(70, 22)
        Me.減碼策略C值TextBox.TabIndex = 416
        '
        '減碼策略B值TextBox
        '
        Me.減碼策略B值TextBox.Location = New System.Drawing.Point(504, 70)
        Me.減碼策略B值TextBox.Name = "減碼策略B值TextBox"
        Me.減碼策略B值TextBox.ReadOnly = True
        Me.減碼策略B值TextBox.Size = New System.Drawing.Size(70, 22)
        Me.減碼策略B值TextBox.TabIndex = 414
        '
        '減碼策略A值TextBox
        '
        Me.減碼策略A值TextBox.Location = New System.Drawing.Point(210, 70)
        Me.減碼策略A值TextBox.Name = "減碼策略A值TextBox"
        Me.減碼策略A值TextBox.ReadOnly = True
        Me.減碼策略A值TextBox.Size = New System.Drawing.Size(70, 22)
        Me.減碼策略A值TextBox.TabIndex = 413
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Location = New System.Drawing.Point(352, 113)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(125, 12)
        Me.Label229.TabIndex = 410
        Me.Label229.Text = "% 時，啟動下表格策略"
        '
        '減碼策略振幅NumericUpDown
        '
        Me.減碼策略振幅NumericUpDown.DecimalPlaces = 2
        Me.減碼策略振幅NumericUpDown.Location = New System.Drawing.Point(277, 108)
        Me.減碼策略振幅NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.減碼策略振幅NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.減碼策略振幅NumericUpDown.Name = "減碼策略振幅NumericUpDown"
        Me.減碼策略振幅NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.減碼策略振幅NumericUpDown.TabIndex = 409
        Me.減碼策略振幅NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略振幅NumericUpDown.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Location = New System.Drawing.Point(62, 113)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(213, 12)
        Me.Label230.TabIndex = 408
        Me.Label230.Text = "觸發門檻：當時間價值上漲幅度(C值) < "
        '
        '減碼策略總開關CheckBox
        '
        Me.減碼策略總開關CheckBox.AutoSize = True
        Me.減碼策略總開關CheckBox.Location = New System.Drawing.Point(22, 21)
        Me.減碼策略總開關CheckBox.Name = "減碼策略總開關CheckBox"
        Me.減碼策略總開關CheckBox.Size = New System.Drawing.Size(119, 16)
        Me.減碼策略總開關CheckBox.TabIndex = 401
        Me.減碼策略總開關CheckBox.Text = "總開關 (減碼策略)"
        Me.減碼策略總開關CheckBox.UseVisualStyleBackColor = True
        '
        '減碼策略ApplyButton
        '
        Me.減碼策略ApplyButton.Location = New System.Drawing.Point(694, 14)
        Me.減碼策略ApplyButton.Name = "減碼策略ApplyButton"
        Me.減碼策略ApplyButton.Size = New System.Drawing.Size(50, 23)
        Me.減碼策略ApplyButton.TabIndex = 400
        Me.減碼策略ApplyButton.Text = "APPLY"
        Me.減碼策略ApplyButton.UseVisualStyleBackColor = True
        '
        '減碼策略LoadButton
        '
        Me.減碼策略LoadButton.Location = New System.Drawing.Point(624, 14)
        Me.減碼策略LoadButton.Name = "減碼策略LoadButton"
        Me.減碼策略LoadButton.Size = New System.Drawing.Size(50, 23)
        Me.減碼策略LoadButton.TabIndex = 399
        Me.減碼策略LoadButton.Text = "LOAD"
        Me.減碼策略LoadButton.UseVisualStyleBackColor = True
        '
        '減碼策略SaveButton
        '
        Me.減碼策略SaveButton.Location = New System.Drawing.Point(537, 14)
        Me.減碼策略SaveButton.Name = "減碼策略SaveButton"
        Me.減碼策略SaveButton.Size = New System.Drawing.Size(69, 23)
        Me.減碼策略SaveButton.TabIndex = 398
        Me.減碼策略SaveButton.Text = "SAVE AS"
        Me.減碼策略SaveButton.UseVisualStyleBackColor = True
        '
        '減碼策略狀態備註10TextBox
        '
        Me.減碼策略狀態備註10TextBox.Enabled = False
        Me.減碼策略狀態備註10TextBox.Location = New System.Drawing.Point(881, 431)
        Me.減碼策略狀態備註10TextBox.Name = "減碼策略狀態備註10TextBox"
        Me.減碼策略狀態備註10TextBox.ReadOnly = True
        Me.減碼策略狀態備註10TextBox.Size = New System.Drawing.Size(352, 22)
        Me.減碼策略狀態備註10TextBox.TabIndex = 267
        '
        '減碼策略已跑次數10NumericUpDown
        '
        Me.減碼策略已跑次數10NumericUpDown.Location = New System.Drawing.Point(813, 431)
        Me.減碼策略已跑次數10NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.減碼策略已跑次數10NumericUpDown.Name = "減碼策略已跑次數10NumericUpDown"
        Me.減碼策略已跑次數10NumericUpDown.ReadOnly = True
        Me.減碼策略已跑次數10NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略已跑次數10NumericUpDown.TabIndex = 266
        Me.減碼策略已跑次數10NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略倒數計時10NumericUpDown
        '
        Me.減碼策略倒數計時10NumericUpDown.Location = New System.Drawing.Point(739, 431)
        Me.減碼策略倒數計時10NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.減碼策略倒數計時10NumericUpDown.Name = "減碼策略倒數計時10NumericUpDown"
        Me.減碼策略倒數計時10NumericUpDown.ReadOnly = True
        Me.減碼策略倒數計時10NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略倒數計時10NumericUpDown.TabIndex = 265
        Me.減碼策略倒數計時10NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略保證金10NumericUpDown
        '
        Me.減碼策略保證金10NumericUpDown.Location = New System.Drawing.Point(630, 433)
        Me.減碼策略保證金10NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.減碼策略保證金10NumericUpDown.Name = "減碼策略保證金10NumericUpDown"
        Me.減碼策略保證金10NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.減碼策略保證金10NumericUpDown.TabIndex = 264
        Me.減碼策略保證金10NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略保證金10NumericUpDown.ThousandsSeparator = True
        '
        '減碼策略次數10NumericUpDown
        '
        Me.減碼策略次數10NumericUpDown.Location = New System.Drawing.Point(562, 433)
        Me.減碼策略次數10NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.減碼策略次數10NumericUpDown.Name = "減碼策略次數10NumericUpDown"
        Me.減碼策略次數10NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略次數10NumericUpDown.TabIndex = 263
        Me.減碼策略次數10NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略次數10NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '減碼策略間隔秒10NumericUpDown
        '
        Me.減碼策略間隔秒10NumericUpDown.Location = New System.Drawing.Point(488, 433)
        Me.減碼策略間隔秒10NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.減碼策略間隔秒10NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.減碼策略間隔秒10NumericUpDown.Name = "減碼策略間隔秒10NumericUpDown"
        Me.減碼策略間隔秒10NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略間隔秒10NumericUpDown.TabIndex = 262
        Me.減碼策略間隔秒10NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略間隔秒10NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '減碼策略口數10NumericUpDown
        '
        Me.減碼策略口數10NumericUpDown.Location = New System.Drawing.Point(412, 433)
        Me.減碼策略口數10NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.減碼策略口數10NumericUpDown.Name = "減碼策略口數10NumericUpDown"
        Me.減碼策略口數10NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略口數10NumericUpDown.TabIndex = 261
        Me.減碼策略口數10NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略價位10ComboBox
        '
        Me.減碼策略價位10ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略價位10ComboBox.FormattingEnabled = True
        Me.減碼策略價位10ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.減碼策略價位10ComboBox.Location = New System.Drawing.Point(304, 435)
        Me.減碼策略價位10ComboBox.Name = "減碼策略價位10ComboBox"
        Me.減碼策略價位10ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.減碼策略價位10ComboBox.TabIndex = 260
        '
        '減碼策略買賣10ComboBox
        '
        Me.減碼策略買賣10ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略買賣10ComboBox.Enabled = False
        Me.減碼策略買賣10ComboBox.FormattingEnabled = True
        Me.減碼策略買賣10ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.減碼策略買賣10ComboBox.Location = New System.Drawing.Point(224, 435)
        Me.減碼策略買賣10ComboBox.Name = "減碼策略買賣10ComboBox"
        Me.減碼策略買賣10ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.減碼策略買賣10ComboBox.TabIndex = 259
        '
        '減碼策略檔位10ComboBox
        '
        Me.減碼策略檔位10ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略檔位10ComboBox.FormattingEnabled = True
        Me.減碼策略檔位10ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.減碼策略檔位10ComboBox.Location = New System.Drawing.Point(128, 435)
        Me.減碼策略檔位10ComboBox.Name = "減碼策略檔位10ComboBox"
        Me.減碼策略檔位10ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.減碼策略檔位10ComboBox.TabIndex = 258
        '
        '減碼策略買賣權10ComboBox
        '
        Me.減碼策略買賣權10ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略買賣權10ComboBox.FormattingEnabled = True
        Me.減碼策略買賣權10ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.減碼策略買賣權10ComboBox.Location = New System.Drawing.Point(51, 437)
        Me.減碼策略買賣權10ComboBox.Name = "減碼策略買賣權10ComboBox"
        Me.減碼策略買賣權10ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.減碼策略買賣權10ComboBox.TabIndex = 257
        '
        '減碼策略狀態備註9TextBox
        '
        Me.減碼策略狀態備註9TextBox.Enabled = False
        Me.減碼策略狀態備註9TextBox.Location = New System.Drawing.Point(881, 402)
        Me.減碼策略狀態備註9TextBox.Name = "減碼策略狀態備註9TextBox"
        Me.減碼策略狀態備註9TextBox.ReadOnly = True
        Me.減碼策略狀態備註9TextBox.Size = New System.Drawing.Size(352, 22)
        Me.減碼策略狀態備註9TextBox.TabIndex = 254
        '
        '減碼策略已跑次數9NumericUpDown
        '
        Me.減碼策略已跑次數9NumericUpDown.Location = New System.Drawing.Point(813, 402)
        Me.減碼策略已跑次數9NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.減碼策略已跑次數9NumericUpDown.Name = "減碼策略已跑次數9NumericUpDown"
        Me.減碼策略已跑次數9NumericUpDown.ReadOnly = True
        Me.減碼策略已跑次數9NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略已跑次數9NumericUpDown.TabIndex = 253
        Me.減碼策略已跑次數9NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略倒數計時9NumericUpDown
        '
        Me.減碼策略倒數計時9NumericUpDown.Location = New System.Drawing.Point(739, 402)
        Me.減碼策略倒數計時9NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.減碼策略倒數計時9NumericUpDown.Name = "減碼策略倒數計時9NumericUpDown"
        Me.減碼策略倒數計時9NumericUpDown.ReadOnly = True
        Me.減碼策略倒數計時9NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略倒數計時9NumericUpDown.TabIndex = 252
        Me.減碼策略倒數計時9NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略保證金9NumericUpDown
        '
        Me.減碼策略保證金9NumericUpDown.Location = New System.Drawing.Point(630, 404)
        Me.減碼策略保證金9NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.減碼策略保證金9NumericUpDown.Name = "減碼策略保證金9NumericUpDown"
        Me.減碼策略保證金9NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.減碼策略保證金9NumericUpDown.TabIndex = 251
        Me.減碼策略保證金9NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略保證金9NumericUpDown.ThousandsSeparator = True
        '
        '減碼策略次數9NumericUpDown
        '
        Me.減碼策略次數9NumericUpDown.Location = New System.Drawing.Point(562, 404)
        Me.減碼策略次數9NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.減碼策略次數9NumericUpDown.Name = "減碼策略次數9NumericUpDown"
        Me.減碼策略次數9NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略次數9NumericUpDown.TabIndex = 250
        Me.減碼策略次數9NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略次數9NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '減碼策略間隔秒9NumericUpDown
        '
        Me.減碼策略間隔秒9NumericUpDown.Location = New System.Drawing.Point(488, 404)
        Me.減碼策略間隔秒9NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.減碼策略間隔秒9NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.減碼策略間隔秒9NumericUpDown.Name = "減碼策略間隔秒9NumericUpDown"
        Me.減碼策略間隔秒9NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略間隔秒9NumericUpDown.TabIndex = 249
        Me.減碼策略間隔秒9NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略間隔秒9NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '減碼策略口數9NumericUpDown
        '
        Me.減碼策略口數9NumericUpDown.Location = New System.Drawing.Point(412, 404)
        Me.減碼策略口數9NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.減碼策略口數9NumericUpDown.Name = "減碼策略口數9NumericUpDown"
        Me.減碼策略口數9NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略口數9NumericUpDown.TabIndex = 248
        Me.減碼策略口數9NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略價位9ComboBox
        '
        Me.減碼策略價位9ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略價位9ComboBox.FormattingEnabled = True
        Me.減碼策略價位9ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.減碼策略價位9ComboBox.Location = New System.Drawing.Point(304, 406)
        Me.減碼策略價位9ComboBox.Name = "減碼策略價位9ComboBox"
        Me.減碼策略價位9ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.減碼策略價位9ComboBox.TabIndex = 247
        '
        '減碼策略買賣9ComboBox
        '
        Me.減碼策略買賣9ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略買賣9ComboBox.Enabled = False
        Me.減碼策略買賣9ComboBox.FormattingEnabled = True
        Me.減碼策略買賣9ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.減碼策略買賣9ComboBox.Location = New System.Drawing.Point(224, 406)
        Me.減碼策略買賣9ComboBox.Name = "減碼策略買賣9ComboBox"
        Me.減碼策略買賣9ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.減碼策略買賣9ComboBox.TabIndex = 246
        '
        '減碼策略檔位9ComboBox
        '
        Me.減碼策略檔位9ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略檔位9ComboBox.FormattingEnabled = True
        Me.減碼策略檔位9ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.減碼策略檔位9ComboBox.Location = New System.Drawing.Point(128, 406)
        Me.減碼策略檔位9ComboBox.Name = "減碼策略檔位9ComboBox"
        Me.減碼策略檔位9ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.減碼策略檔位9ComboBox.TabIndex = 245
        '
        '減碼策略買賣權9ComboBox
        '
        Me.減碼策略買賣權9ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略買賣權9ComboBox.FormattingEnabled = True
        Me.減碼策略買賣權9ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.減碼策略買賣權9ComboBox.Location = New System.Drawing.Point(51, 408)
        Me.減碼策略買賣權9ComboBox.Name = "減碼策略買賣權9ComboBox"
        Me.減碼策略買賣權9ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.減碼策略買賣權9ComboBox.TabIndex = 244
        '
        '減碼策略狀態備註8TextBox
        '
        Me.減碼策略狀態備註8TextBox.Enabled = False
        Me.減碼策略狀態備註8TextBox.Location = New System.Drawing.Point(881, 373)
        Me.減碼策略狀態備註8TextBox.Name = "減碼策略狀態備註8TextBox"
        Me.減碼策略狀態備註8TextBox.ReadOnly = True
        Me.減碼策略狀態備註8TextBox.Size = New System.Drawing.Size(352, 22)
        Me.減碼策略狀態備註8TextBox.TabIndex = 241
        '
        '減碼策略已跑次數8NumericUpDown
        '
        Me.減碼策略已跑次數8NumericUpDown.Location = New System.Drawing.Point(813, 373)
        Me.減碼策略已跑次數8NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.減碼策略已跑次數8NumericUpDown.Name = "減碼策略已跑次數8NumericUpDown"
        Me.減碼策略已跑次數8NumericUpDown.ReadOnly = True
        Me.減碼策略已跑次數8NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略已跑次數8NumericUpDown.TabIndex = 240
        Me.減碼策略已跑次數8NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略倒數計時8NumericUpDown
        '
        Me.減碼策略倒數計時8NumericUpDown.Location = New System.Drawing.Point(739, 373)
        Me.減碼策略倒數計時8NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.減碼策略倒數計時8NumericUpDown.Name = "減碼策略倒數計時8NumericUpDown"
        Me.減碼策略倒數計時8NumericUpDown.ReadOnly = True
        Me.減碼策略倒數計時8NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略倒數計時8NumericUpDown.TabIndex = 239
        Me.減碼策略倒數計時8NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略保證金8NumericUpDown
        '
        Me.減碼策略保證金8NumericUpDown.Location = New System.Drawing.Point(630, 375)
        Me.減碼策略保證金8NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.減碼策略保證金8NumericUpDown.Name = "減碼策略保證金8NumericUpDown"
        Me.減碼策略保證金8NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.減碼策略保證金8NumericUpDown.TabIndex = 238
        Me.減碼策略保證金8NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略保證金8NumericUpDown.ThousandsSeparator = True
        '
        '減碼策略次數8NumericUpDown
        '
        Me.減碼策略次數8NumericUpDown.Location = New System.Drawing.Point(562, 375)
        Me.減碼策略次數8NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.減碼策略次數8NumericUpDown.Name = "減碼策略次數8NumericUpDown"
        Me.減碼策略次數8NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略次數8NumericUpDown.TabIndex = 237
        Me.減碼策略次數8NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略次數8NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '減碼策略間隔秒8NumericUpDown
        '
        Me.減碼策略間隔秒8NumericUpDown.Location = New System.Drawing.Point(488, 375)
        Me.減碼策略間隔秒8NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.減碼策略間隔秒8NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.減碼策略間隔秒8NumericUpDown.Name = "減碼策略間隔秒8NumericUpDown"
        Me.減碼策略間隔秒8NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略間隔秒8NumericUpDown.TabIndex = 236
        Me.減碼策略間隔秒8NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略間隔秒8NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '減碼策略口數8NumericUpDown
        '
        Me.減碼策略口數8NumericUpDown.Location = New System.Drawing.Point(412, 375)
        Me.減碼策略口數8NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.減碼策略口數8NumericUpDown.Name = "減碼策略口數8NumericUpDown"
        Me.減碼策略口數8NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略口數8NumericUpDown.TabIndex = 235
        Me.減碼策略口數8NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略價位8ComboBox
        '
        Me.減碼策略價位8ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略價位8ComboBox.FormattingEnabled = True
        Me.減碼策略價位8ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.減碼策略價位8ComboBox.Location = New System.Drawing.Point(304, 377)
        Me.減碼策略價位8ComboBox.Name = "減碼策略價位8ComboBox"
        Me.減碼策略價位8ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.減碼策略價位8ComboBox.TabIndex = 234
        '
        '減碼策略買賣8ComboBox
        '
        Me.減碼策略買賣8ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略買賣8ComboBox.Enabled = False
        Me.減碼策略買賣8ComboBox.FormattingEnabled = True
        Me.減碼策略買賣8ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.減碼策略買賣8ComboBox.Location = New System.Drawing.Point(224, 377)
        Me.減碼策略買賣8ComboBox.Name = "減碼策略買賣8ComboBox"
        Me.減碼策略買賣8ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.減碼策略買賣8ComboBox.TabIndex = 233
        '
        '減碼策略檔位8ComboBox
        '
        Me.減碼策略檔位8ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略檔位8ComboBox.FormattingEnabled = True
        Me.減碼策略檔位8ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.減碼策略檔位8ComboBox.Location = New System.Drawing.Point(128, 377)
        Me.減碼策略檔位8ComboBox.Name = "減碼策略檔位8ComboBox"
        Me.減碼策略檔位8ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.減碼策略檔位8ComboBox.TabIndex = 232
        '
        '減碼策略買賣權8ComboBox
        '
        Me.減碼策略買賣權8ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略買賣權8ComboBox.FormattingEnabled = True
        Me.減碼策略買賣權8ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.減碼策略買賣權8ComboBox.Location = New System.Drawing.Point(51, 379)
        Me.減碼策略買賣權8ComboBox.Name = "減碼策略買賣權8ComboBox"
        Me.減碼策略買賣權8ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.減碼策略買賣權8ComboBox.TabIndex = 231
        '
        '減碼策略狀態備註7TextBox
        '
        Me.減碼策略狀態備註7TextBox.Enabled = False
        Me.減碼策略狀態備註7TextBox.Location = New System.Drawing.Point(881, 344)
        Me.減碼策略狀態備註7TextBox.Name = "減碼策略狀態備註7TextBox"
        Me.減碼策略狀態備註7TextBox.ReadOnly = True
        Me.減碼策略狀態備註7TextBox.Size = New System.Drawing.Size(352, 22)
        Me.減碼策略狀態備註7TextBox.TabIndex = 228
        '
        '減碼策略已跑次數7NumericUpDown
        '
        Me.減碼策略已跑次數7NumericUpDown.Location = New System.Drawing.Point(813, 344)
        Me.減碼策略已跑次數7NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.減碼策略已跑次數7NumericUpDown.Name = "減碼策略已跑次數7NumericUpDown"
        Me.減碼策略已跑次數7NumericUpDown.ReadOnly = True
        Me.減碼策略已跑次數7NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略已跑次數7NumericUpDown.TabIndex = 227
        Me.減碼策略已跑次數7NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略倒數計時7NumericUpDown
        '
        Me.減碼策略倒數計時7NumericUpDown.Location = New System.Drawing.Point(739, 344)
        Me.減碼策略倒數計時7NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.減碼策略倒數計時7NumericUpDown.Name = "減碼策略倒數計時7NumericUpDown"
        Me.減碼策略倒數計時7NumericUpDown.ReadOnly = True
        Me.減碼策略倒數計時7NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略倒數計時7NumericUpDown.TabIndex = 226
        Me.減碼策略倒數計時7NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略保證金7NumericUpDown
        '
        Me.減碼策略保證金7NumericUpDown.Location = New System.Drawing.Point(630, 346)
        Me.減碼策略保證金7NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.減碼策略保證金7NumericUpDown.Name = "減碼策略保證金7NumericUpDown"
        Me.減碼策略保證金7NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.減碼策略保證金7NumericUpDown.TabIndex = 225
        Me.減碼策略保證金7NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略保證金7NumericUpDown.ThousandsSeparator = True
        '
        '減碼策略次數7NumericUpDown
        '
        Me.減碼策略次數7NumericUpDown.Location = New System.Drawing.Point(562, 346)
        Me.減碼策略次數7NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.減碼策略次數7NumericUpDown.Name = "減碼策略次數7NumericUpDown"
        Me.減碼策略次數7NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略次數7NumericUpDown.TabIndex = 224
        Me.減碼策略次數7NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略次數7NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '減碼策略間隔秒7NumericUpDown
        '
        Me.減碼策略間隔秒7NumericUpDown.Location = New System.Drawing.Point(488, 346)
        Me.減碼策略間隔秒7NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.減碼策略間隔秒7NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.減碼策略間隔秒7NumericUpDown.Name = "減碼策略間隔秒7NumericUpDown"
        Me.減碼策略間隔秒7NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略間隔秒7NumericUpDown.TabIndex = 223
        Me.減碼策略間隔秒7NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略間隔秒7NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '減碼策略口數7NumericUpDown
        '
        Me.減碼策略口數7NumericUpDown.Location = New System.Drawing.Point(412, 346)
        Me.減碼策略口數7NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.減碼策略口數7NumericUpDown.Name = "減碼策略口數7NumericUpDown"
        Me.減碼策略口數7NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略口數7NumericUpDown.TabIndex = 222
        Me.減碼策略口數7NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略價位7ComboBox
        '
        Me.減碼策略價位7ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略價位7ComboBox.FormattingEnabled = True
        Me.減碼策略價位7ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.減碼策略價位7ComboBox.Location = New System.Drawing.Point(304, 348)
        Me.減碼策略價位7ComboBox.Name = "減碼策略價位7ComboBox"
        Me.減碼策略價位7ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.減碼策略價位7ComboBox.TabIndex = 221
        '
        '減碼策略買賣7ComboBox
        '
        Me.減碼策略買賣7ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略買賣7ComboBox.Enabled = False
        Me.減碼策略買賣7ComboBox.FormattingEnabled = True
        Me.減碼策略買賣7ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.減碼策略買賣7ComboBox.Location = New System.Drawing.Point(224, 348)
        Me.減碼策略買賣7ComboBox.Name = "減碼策略買賣7ComboBox"
        Me.減碼策略買賣7ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.減碼策略買賣7ComboBox.TabIndex = 220
        '
        '減碼策略檔位7ComboBox
        '
        Me.減碼策略檔位7ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略檔位7ComboBox.FormattingEnabled = True
        Me.減碼策略檔位7ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.減碼策略檔位7ComboBox.Location = New System.Drawing.Point(128, 348)
        Me.減碼策略檔位7ComboBox.Name = "減碼策略檔位7ComboBox"
        Me.減碼策略檔位7ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.減碼策略檔位7ComboBox.TabIndex = 219
        '
        '減碼策略買賣權7ComboBox
        '
        Me.減碼策略買賣權7ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略買賣權7ComboBox.FormattingEnabled = True
        Me.減碼策略買賣權7ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.減碼策略買賣權7ComboBox.Location = New System.Drawing.Point(51, 350)
        Me.減碼策略買賣權7ComboBox.Name = "減碼策略買賣權7ComboBox"
        Me.減碼策略買賣權7ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.減碼策略買賣權7ComboBox.TabIndex = 218
        '
        '減碼策略狀態備註6TextBox
        '
        Me.減碼策略狀態備註6TextBox.Enabled = False
        Me.減碼策略狀態備註6TextBox.Location = New System.Drawing.Point(881, 315)
        Me.減碼策略狀態備註6TextBox.Name = "減碼策略狀態備註6TextBox"
        Me.減碼策略狀態備註6TextBox.ReadOnly = True
        Me.減碼策略狀態備註6TextBox.Size = New System.Drawing.Size(352, 22)
        Me.減碼策略狀態備註6TextBox.TabIndex = 215
        '
        '減碼策略已跑次數6NumericUpDown
        '
        Me.減碼策略已跑次數6NumericUpDown.Location = New System.Drawing.Point(813, 315)
        Me.減碼策略已跑次數6NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.減碼策略已跑次數6NumericUpDown.Name = "減碼策略已跑次數6NumericUpDown"
        Me.減碼策略已跑次數6NumericUpDown.ReadOnly = True
        Me.減碼策略已跑次數6NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略已跑次數6NumericUpDown.TabIndex = 214
        Me.減碼策略已跑次數6NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略倒數計時6NumericUpDown
        '
        Me.減碼策略倒數計時6NumericUpDown.Location = New System.Drawing.Point(739, 315)
        Me.減碼策略倒數計時6NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.減碼策略倒數計時6NumericUpDown.Name = "減碼策略倒數計時6NumericUpDown"
        Me.減碼策略倒數計時6NumericUpDown.ReadOnly = True
        Me.減碼策略倒數計時6NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略倒數計時6NumericUpDown.TabIndex = 213
        Me.減碼策略倒數計時6NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略保證金6NumericUpDown
        '
        Me.減碼策略保證金6NumericUpDown.Location = New System.Drawing.Point(630, 317)
        Me.減碼策略保證金6NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.減碼策略保證金6NumericUpDown.Name = "減碼策略保證金6NumericUpDown"
        Me.減碼策略保證金6NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.減碼策略保證金6NumericUpDown.TabIndex = 212
        Me.減碼策略保證金6NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略保證金6NumericUpDown.ThousandsSeparator = True
        '
        '減碼策略次數6NumericUpDown
        '
        Me.減碼策略次數6NumericUpDown.Location = New System.Drawing.Point(562, 317)
        Me.減碼策略次數6NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.減碼策略次數6NumericUpDown.Name = "減碼策略次數6NumericUpDown"
        Me.減碼策略次數6NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略次數6NumericUpDown.TabIndex = 211
        Me.減碼策略次數6NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略次數6NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '減碼策略間隔秒6NumericUpDown
        '
        Me.減碼策略間隔秒6NumericUpDown.Location = New System.Drawing.Point(488, 317)
        Me.減碼策略間隔秒6NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.減碼策略間隔秒6NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.減碼策略間隔秒6NumericUpDown.Name = "減碼策略間隔秒6NumericUpDown"
        Me.減碼策略間隔秒6NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略間隔秒6NumericUpDown.TabIndex = 210
        Me.減碼策略間隔秒6NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略間隔秒6NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '減碼策略口數6NumericUpDown
        '
        Me.減碼策略口數6NumericUpDown.Location = New System.Drawing.Point(412, 317)
        Me.減碼策略口數6NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.減碼策略口數6NumericUpDown.Name = "減碼策略口數6NumericUpDown"
        Me.減碼策略口數6NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略口數6NumericUpDown.TabIndex = 209
        Me.減碼策略口數6NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略價位6ComboBox
        '
        Me.減碼策略價位6ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略價位6ComboBox.FormattingEnabled = True
        Me.減碼策略價位6ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.減碼策略價位6ComboBox.Location = New System.Drawing.Point(304, 319)
        Me.減碼策略價位6ComboBox.Name = "減碼策略價位6ComboBox"
        Me.減碼策略價位6ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.減碼策略價位6ComboBox.TabIndex = 208
        '
        '減碼策略買賣6ComboBox
        '
        Me.減碼策略買賣6ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略買賣6ComboBox.Enabled = False
        Me.減碼策略買賣6ComboBox.FormattingEnabled = True
        Me.減碼策略買賣6ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.減碼策略買賣6ComboBox.Location = New System.Drawing.Point(224, 319)
        Me.減碼策略買賣6ComboBox.Name = "減碼策略買賣6ComboBox"
        Me.減碼策略買賣6ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.減碼策略買賣6ComboBox.TabIndex = 207
        '
        '減碼策略檔位6ComboBox
        '
        Me.減碼策略檔位6ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略檔位6ComboBox.FormattingEnabled = True
        Me.減碼策略檔位6ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.減碼策略檔位6ComboBox.Location = New System.Drawing.Point(128, 319)
        Me.減碼策略檔位6ComboBox.Name = "減碼策略檔位6ComboBox"
        Me.減碼策略檔位6ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.減碼策略檔位6ComboBox.TabIndex = 206
        '
        '減碼策略買賣權6ComboBox
        '
        Me.減碼策略買賣權6ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略買賣權6ComboBox.FormattingEnabled = True
        Me.減碼策略買賣權6ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.減碼策略買賣權6ComboBox.Location = New System.Drawing.Point(51, 321)
        Me.減碼策略買賣權6ComboBox.Name = "減碼策略買賣權6ComboBox"
        Me.減碼策略買賣權6ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.減碼策略買賣權6ComboBox.TabIndex = 205
        '
        '減碼策略狀態備註5TextBox
        '
        Me.減碼策略狀態備註5TextBox.Enabled = False
        Me.減碼策略狀態備註5TextBox.Location = New System.Drawing.Point(881, 286)
        Me.減碼策略狀態備註5TextBox.Name = "減碼策略狀態備註5TextBox"
        Me.減碼策略狀態備註5TextBox.ReadOnly = True
        Me.減碼策略狀態備註5TextBox.Size = New System.Drawing.Size(352, 22)
        Me.減碼策略狀態備註5TextBox.TabIndex = 202
        '
        '減碼策略已跑次數5NumericUpDown
        '
        Me.減碼策略已跑次數5NumericUpDown.Location = New System.Drawing.Point(813, 286)
        Me.減碼策略已跑次數5NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.減碼策略已跑次數5NumericUpDown.Name = "減碼策略已跑次數5NumericUpDown"
        Me.減碼策略已跑次數5NumericUpDown.ReadOnly = True
        Me.減碼策略已跑次數5NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略已跑次數5NumericUpDown.TabIndex = 201
        Me.減碼策略已跑次數5NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略倒數計時5NumericUpDown
        '
        Me.減碼策略倒數計時5NumericUpDown.Location = New System.Drawing.Point(739, 286)
        Me.減碼策略倒數計時5NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.減碼策略倒數計時5NumericUpDown.Name = "減碼策略倒數計時5NumericUpDown"
        Me.減碼策略倒數計時5NumericUpDown.ReadOnly = True
        Me.減碼策略倒數計時5NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略倒數計時5NumericUpDown.TabIndex = 200
        Me.減碼策略倒數計時5NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略保證金5NumericUpDown
        '
        Me.減碼策略保證金5NumericUpDown.Location = New System.Drawing.Point(630, 288)
        Me.減碼策略保證金5NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.減碼策略保證金5NumericUpDown.Name = "減碼策略保證金5NumericUpDown"
        Me.減碼策略保證金5NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.減碼策略保證金5NumericUpDown.TabIndex = 199
        Me.減碼策略保證金5NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略保證金5NumericUpDown.ThousandsSeparator = True
        '
        '減碼策略次數5NumericUpDown
        '
        Me.減碼策略次數5NumericUpDown.Location = New System.Drawing.Point(562, 288)
        Me.減碼策略次數5NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.減碼策略次數5NumericUpDown.Name = "減碼策略次數5NumericUpDown"
        Me.減碼策略次數5NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略次數5NumericUpDown.TabIndex = 198
        Me.減碼策略次數5NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略次數5NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '減碼策略間隔秒5NumericUpDown
        '
        Me.減碼策略間隔秒5NumericUpDown.Location = New System.Drawing.Point(488, 288)
        Me.減碼策略間隔秒5NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.減碼策略間隔秒5NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.減碼策略間隔秒5NumericUpDown.Name = "減碼策略間隔秒5NumericUpDown"
        Me.減碼策略間隔秒5NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略間隔秒5NumericUpDown.TabIndex = 197
        Me.減碼策略間隔秒5NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略間隔秒5NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '減碼策略口數5NumericUpDown
        '
        Me.減碼策略口數5NumericUpDown.Location = New System.Drawing.Point(412, 288)
        Me.減碼策略口數5NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.減碼策略口數5NumericUpDown.Name = "減碼策略口數5NumericUpDown"
        Me.減碼策略口數5NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略口數5NumericUpDown.TabIndex = 196
        Me.減碼策略口數5NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略價位5ComboBox
        '
        Me.減碼策略價位5ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略價位5ComboBox.FormattingEnabled = True
        Me.減碼策略價位5ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.減碼策略價位5ComboBox.Location = New System.Drawing.Point(304, 290)
        Me.減碼策略價位5ComboBox.Name = "減碼策略價位5ComboBox"
        Me.減碼策略價位5ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.減碼策略價位5ComboBox.TabIndex = 195
        '
        '減碼策略買賣5ComboBox
        '
        Me.減碼策略買賣5ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略買賣5ComboBox.Enabled = False
        Me.減碼策略買賣5ComboBox.FormattingEnabled = True
        Me.減碼策略買賣5ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.減碼策略買賣5ComboBox.Location = New System.Drawing.Point(224, 290)
        Me.減碼策略買賣5ComboBox.Name = "減碼策略買賣5ComboBox"
        Me.減碼策略買賣5ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.減碼策略買賣5ComboBox.TabIndex = 194
        '
        '減碼策略檔位5ComboBox
        '
        Me.減碼策略檔位5ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略檔位5ComboBox.FormattingEnabled = True
        Me.減碼策略檔位5ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.減碼策略檔位5ComboBox.Location = New System.Drawing.Point(128, 290)
        Me.減碼策略檔位5ComboBox.Name = "減碼策略檔位5ComboBox"
        Me.減碼策略檔位5ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.減碼策略檔位5ComboBox.TabIndex = 193
        '
        '減碼策略買賣權5ComboBox
        '
        Me.減碼策略買賣權5ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略買賣權5ComboBox.FormattingEnabled = True
        Me.減碼策略買賣權5ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.減碼策略買賣權5ComboBox.Location = New System.Drawing.Point(51, 292)
        Me.減碼策略買賣權5ComboBox.Name = "減碼策略買賣權5ComboBox"
        Me.減碼策略買賣權5ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.減碼策略買賣權5ComboBox.TabIndex = 192
        '
        '減碼策略狀態備註4TextBox
        '
        Me.減碼策略狀態備註4TextBox.Enabled = False
        Me.減碼策略狀態備註4TextBox.Location = New System.Drawing.Point(881, 257)
        Me.減碼策略狀態備註4TextBox.Name = "減碼策略狀態備註4TextBox"
        Me.減碼策略狀態備註4TextBox.ReadOnly = True
        Me.減碼策略狀態備註4TextBox.Size = New System.Drawing.Size(352, 22)
        Me.減碼策略狀態備註4TextBox.TabIndex = 189
        '
        '減碼策略已跑次數4NumericUpDown
        '
        Me.減碼策略已跑次數4NumericUpDown.Location = New System.Drawing.Point(813, 257)
        Me.減碼策略已跑次數4NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.減碼策略已跑次數4NumericUpDown.Name = "減碼策略已跑次數4NumericUpDown"
        Me.減碼策略已跑次數4NumericUpDown.ReadOnly = True
        Me.減碼策略已跑次數4NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略已跑次數4NumericUpDown.TabIndex = 188
        Me.減碼策略已跑次數4NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略倒數計時4NumericUpDown
        '
        Me.減碼策略倒數計時4NumericUpDown.Location = New System.Drawing.Point(739, 257)
        Me.減碼策略倒數計時4NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.減碼策略倒數計時4NumericUpDown.Name = "減碼策略倒數計時4NumericUpDown"
        Me.減碼策略倒數計時4NumericUpDown.ReadOnly = True
        Me.減碼策略倒數計時4NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略倒數計時4NumericUpDown.TabIndex = 187
        Me.減碼策略倒數計時4NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略保證金4NumericUpDown
        '
        Me.減碼策略保證金4NumericUpDown.Location = New System.Drawing.Point(630, 259)
        Me.減碼策略保證金4NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.減碼策略保證金4NumericUpDown.Name = "減碼策略保證金4NumericUpDown"
        Me.減碼策略保證金4NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.減碼策略保證金4NumericUpDown.TabIndex = 186
        Me.減碼策略保證金4NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略保證金4NumericUpDown.ThousandsSeparator = True
        '
        '減碼策略次數4NumericUpDown
        '
        Me.減碼策略次數4NumericUpDown.Location = New System.Drawing.Point(562, 259)
        Me.減碼策略次數4NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.減碼策略次數4NumericUpDown.Name = "減碼策略次數4NumericUpDown"
        Me.減碼策略次數4NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略次數4NumericUpDown.TabIndex = 185
        Me.減碼策略次數4NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略次數4NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '減碼策略間隔秒4NumericUpDown
        '
        Me.減碼策略間隔秒4NumericUpDown.Location = New System.Drawing.Point(488, 259)
        Me.減碼策略間隔秒4NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.減碼策略間隔秒4NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.減碼策略間隔秒4NumericUpDown.Name = "減碼策略間隔秒4NumericUpDown"
        Me.減碼策略間隔秒4NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略間隔秒4NumericUpDown.TabIndex = 184
        Me.減碼策略間隔秒4NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略間隔秒4NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '減碼策略口數4NumericUpDown
        '
        Me.減碼策略口數4NumericUpDown.Location = New System.Drawing.Point(412, 259)
        Me.減碼策略口數4NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.減碼策略口數4NumericUpDown.Name = "減碼策略口數4NumericUpDown"
        Me.減碼策略口數4NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略口數4NumericUpDown.TabIndex = 183
        Me.減碼策略口數4NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略價位4ComboBox
        '
        Me.減碼策略價位4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略價位4ComboBox.FormattingEnabled = True
        Me.減碼策略價位4ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.減碼策略價位4ComboBox.Location = New System.Drawing.Point(304, 261)
        Me.減碼策略價位4ComboBox.Name = "減碼策略價位4ComboBox"
        Me.減碼策略價位4ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.減碼策略價位4ComboBox.TabIndex = 182
        '
        '減碼策略買賣4ComboBox
        '
        Me.減碼策略買賣4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略買賣4ComboBox.Enabled = False
        Me.減碼策略買賣4ComboBox.FormattingEnabled = True
        Me.減碼策略買賣4ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.減碼策略買賣4ComboBox.Location = New System.Drawing.Point(224, 261)
        Me.減碼策略買賣4ComboBox.Name = "減碼策略買賣4ComboBox"
        Me.減碼策略買賣4ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.減碼策略買賣4ComboBox.TabIndex = 181
        '
        '減碼策略檔位4ComboBox
        '
        Me.減碼策略檔位4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略檔位4ComboBox.FormattingEnabled = True
        Me.減碼策略檔位4ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.減碼策略檔位4ComboBox.Location = New System.Drawing.Point(128, 261)
        Me.減碼策略檔位4ComboBox.Name = "減碼策略檔位4ComboBox"
        Me.減碼策略檔位4ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.減碼策略檔位4ComboBox.TabIndex = 180
        '
        '減碼策略買賣權4ComboBox
        '
        Me.減碼策略買賣權4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略買賣權4ComboBox.FormattingEnabled = True
        Me.減碼策略買賣權4ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.減碼策略買賣權4ComboBox.Location = New System.Drawing.Point(51, 263)
        Me.減碼策略買賣權4ComboBox.Name = "減碼策略買賣權4ComboBox"
        Me.減碼策略買賣權4ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.減碼策略買賣權4ComboBox.TabIndex = 179
        '
        '減碼策略狀態備註3TextBox
        '
        Me.減碼策略狀態備註3TextBox.Enabled = False
        Me.減碼策略狀態備註3TextBox.Location = New System.Drawing.Point(881, 228)
        Me.減碼策略狀態備註3TextBox.Name = "減碼策略狀態備註3TextBox"
        Me.減碼策略狀態備註3TextBox.ReadOnly = True
        Me.減碼策略狀態備註3TextBox.Size = New System.Drawing.Size(352, 22)
        Me.減碼策略狀態備註3TextBox.TabIndex = 176
        '
        '減碼策略已跑次數3NumericUpDown
        '
        Me.減碼策略已跑次數3NumericUpDown.Location = New System.Drawing.Point(813, 228)
        Me.減碼策略已跑次數3NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.減碼策略已跑次數3NumericUpDown.Name = "減碼策略已跑次數3NumericUpDown"
        Me.減碼策略已跑次數3NumericUpDown.ReadOnly = True
        Me.減碼策略已跑次數3NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略已跑次數3NumericUpDown.TabIndex = 175
        Me.減碼策略已跑次數3NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略倒數計時3NumericUpDown
        '
        Me.減碼策略倒數計時3NumericUpDown.Location = New System.Drawing.Point(739, 228)
        Me.減碼策略倒數計時3NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.減碼策略倒數計時3NumericUpDown.Name = "減碼策略倒數計時3NumericUpDown"
        Me.減碼策略倒數計時3NumericUpDown.ReadOnly = True
        Me.減碼策略倒數計時3NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略倒數計時3NumericUpDown.TabIndex = 174
        Me.減碼策略倒數計時3NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略保證金3NumericUpDown
        '
        Me.減碼策略保證金3NumericUpDown.Location = New System.Drawing.Point(630, 230)
        Me.減碼策略保證金3NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.減碼策略保證金3NumericUpDown.Name = "減碼策略保證金3NumericUpDown"
        Me.減碼策略保證金3NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.減碼策略保證金3NumericUpDown.TabIndex = 173
        Me.減碼策略保證金3NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略保證金3NumericUpDown.ThousandsSeparator = True
        '
        '減碼策略次數3NumericUpDown
        '
        Me.減碼策略次數3NumericUpDown.Location = New System.Drawing.Point(562, 230)
        Me.減碼策略次數3NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.減碼策略次數3NumericUpDown.Name = "減碼策略次數3NumericUpDown"
        Me.減碼策略次數3NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略次數3NumericUpDown.TabIndex = 172
        Me.減碼策略次數3NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略次數3NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '減碼策略間隔秒3NumericUpDown
        '
        Me.減碼策略間隔秒3NumericUpDown.Location = New System.Drawing.Point(488, 230)
        Me.減碼策略間隔秒3NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.減碼策略間隔秒3NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.減碼策略間隔秒3NumericUpDown.Name = "減碼策略間隔秒3NumericUpDown"
        Me.減碼策略間隔秒3NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略間隔秒3NumericUpDown.TabIndex = 171
        Me.減碼策略間隔秒3NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.減碼策略間隔秒3NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '減碼策略口數3NumericUpDown
        '
        Me.減碼策略口數3NumericUpDown.Location = New System.Drawing.Point(412, 230)
        Me.減碼策略口數3NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.減碼策略口數3NumericUpDown.Name = "減碼策略口數3NumericUpDown"
        Me.減碼策略口數3NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.減碼策略口數3NumericUpDown.TabIndex = 170
        Me.減碼策略口數3NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '減碼策略價位3ComboBox
        '
        Me.減碼策略價位3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略價位3ComboBox.FormattingEnabled = True
        Me.減碼策略價位3ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.減碼策略價位3ComboBox.Location = New System.Drawing.Point(304, 232)
        Me.減碼策略價位3ComboBox.Name = "減碼策略價位3ComboBox"
        Me.減碼策略價位3ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.減碼策略價位3ComboBox.TabIndex = 169
        '
        '減碼策略買賣3ComboBox
        '
        Me.減碼策略買賣3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略買賣3ComboBox.Enabled = False
        Me.減碼策略買賣3ComboBox.FormattingEnabled = True
        Me.減碼策略買賣3ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.減碼策略買賣3ComboBox.Location = New System.Drawing.Point(224, 232)
        Me.減碼策略買賣3ComboBox.Name = "減碼策略買賣3ComboBox"
        Me.減碼策略買賣3ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.減碼策略買賣3ComboBox.TabIndex = 168
        '
        '減碼策略檔位3ComboBox
        '
        Me.減碼策略檔位3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略檔位3ComboBox.FormattingEnabled = True
        Me.減碼策略檔位3ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.減碼策略檔位3ComboBox.Location = New System.Drawing.Point(128, 232)
        Me.減碼策略檔位3ComboBox.Name = "減碼策略檔位3ComboBox"
        Me.減碼策略檔位3ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.減碼策略檔位3ComboBox.TabIndex = 167
        '
        '減碼策略買賣權3ComboBox
        '
        Me.減碼策略買賣權3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.減碼策略買賣權3ComboBox.FormattingEnabled = True
        Me.減碼策略買賣權3ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.減碼策略買賣權3ComboBox.Location = New System.Drawing.Point(51, 234)
        Me.減碼策略買賣權3ComboBox.Name = "減碼策略買賣權3ComboBox"
        Me.減碼策略買賣權3ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.減碼策略買賣權3ComboBox.TabIndex = 166
        '
        '減碼策略狀態備註2TextBox
        '
        Me.減碼策略狀態備註2TextBox.Enabled = False
        Me.減碼策略狀態備註2TextBox.Location = New System.Drawing.Point(881, 199)
        Me.減碼策略狀態備註2TextBox.Name = "減碼策略狀態備註2TextBox"
        Me.減碼策略狀態備註2TextBox.ReadOnly = True
    End Sub
End Class
