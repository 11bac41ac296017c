Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        保證金回收2Put尋找秒數NumericUpDown.TabIndex = 294
        保證金回收2Put尋找秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        保證金回收2Put尋找秒數NumericUpDown.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label124
        '
        Label124.AutoSize = True
        Label124.Location = New System.Drawing.Point(605, 239)
        Label124.Name = "Label124"
        Label124.Size = New System.Drawing.Size(77, 12)
        Label124.TabIndex = 293
        Label124.Text = "口，下單間距"
        '
        '保證金回收2Put尋找口數NumericUpDown
        '
        保證金回收2Put尋找口數NumericUpDown.Location = New System.Drawing.Point(537, 232)
        保證金回收2Put尋找口數NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        保證金回收2Put尋找口數NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        保證金回收2Put尋找口數NumericUpDown.Name = "保證金回收2Put尋找口數NumericUpDown"
        保證金回收2Put尋找口數NumericUpDown.Size = New System.Drawing.Size(62, 22)
        保證金回收2Put尋找口數NumericUpDown.TabIndex = 292
        保證金回收2Put尋找口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        保證金回收2Put尋找口數NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label125
        '
        Label125.AutoSize = True
        Label125.Location = New System.Drawing.Point(454, 239)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(77, 12)
        Label125.TabIndex = 291
        Label125.Text = "價位掛單買入"
        '
        '保證金回收2Put尋找價位ComboBox
        '
        保證金回收2Put尋找價位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        保證金回收2Put尋找價位ComboBox.FormattingEnabled = True
        保證金回收2Put尋找價位ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        保證金回收2Put尋找價位ComboBox.Location = New System.Drawing.Point(349, 234)
        保證金回收2Put尋找價位ComboBox.Name = "保證金回收2Put尋找價位ComboBox"
        保證金回收2Put尋找價位ComboBox.Size = New System.Drawing.Size(92, 20)
        保證金回收2Put尋找價位ComboBox.TabIndex = 290
        '
        'Label126
        '
        Label126.AutoSize = True
        Label126.Location = New System.Drawing.Point(326, 239)
        Label126.Name = "Label126"
        Label126.Size = New System.Drawing.Size(17, 12)
        Label126.TabIndex = 289
        Label126.Text = "以"
        '
        '保證金回收2Put尋找檔位ComboBox
        '
        保證金回收2Put尋找檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        保證金回收2Put尋找檔位ComboBox.FormattingEnabled = True
        保證金回收2Put尋找檔位ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        保證金回收2Put尋找檔位ComboBox.Location = New System.Drawing.Point(134, 234)
        保證金回收2Put尋找檔位ComboBox.Name = "保證金回收2Put尋找檔位ComboBox"
        保證金回收2Put尋找檔位ComboBox.Size = New System.Drawing.Size(132, 20)
        保證金回收2Put尋找檔位ComboBox.TabIndex = 288
        '
        'Label122
        '
        Label122.AutoSize = True
        Label122.Location = New System.Drawing.Point(756, 203)
        Label122.Name = "Label122"
        Label122.Size = New System.Drawing.Size(29, 12)
        Label122.TabIndex = 287
        Label122.Text = "秒鐘"
        '
        '保證金回收2Call尋找秒數NumericUpDown
        '
        保證金回收2Call尋找秒數NumericUpDown.Location = New System.Drawing.Point(688, 198)
        保證金回收2Call尋找秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        保證金回收2Call尋找秒數NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        保證金回收2Call尋找秒數NumericUpDown.Name = "保證金回收2Call尋找秒數NumericUpDown"
        保證金回收2Call尋找秒數NumericUpDown.Size = New System.Drawing.Size(62, 22)
        保證金回收2Call尋找秒數NumericUpDown.TabIndex = 286
        保證金回收2Call尋找秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        保證金回收2Call尋找秒數NumericUpDown.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label121
        '
        Label121.AutoSize = True
        Label121.Location = New System.Drawing.Point(605, 205)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(77, 12)
        Label121.TabIndex = 285
        Label121.Text = "口，下單間距"
        '
        '保證金回收2Call尋找口數NumericUpDown
        '
        保證金回收2Call尋找口數NumericUpDown.Location = New System.Drawing.Point(537, 198)
        保證金回收2Call尋找口數NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        保證金回收2Call尋找口數NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        保證金回收2Call尋找口數NumericUpDown.Name = "保證金回收2Call尋找口數NumericUpDown"
        保證金回收2Call尋找口數NumericUpDown.Size = New System.Drawing.Size(62, 22)
        保證金回收2Call尋找口數NumericUpDown.TabIndex = 284
        保證金回收2Call尋找口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        保證金回收2Call尋找口數NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label120
        '
        Label120.AutoSize = True
        Label120.Location = New System.Drawing.Point(454, 205)
        Label120.Name = "Label120"
        Label120.Size = New System.Drawing.Size(77, 12)
        Label120.TabIndex = 283
        Label120.Text = "價位掛單買入"
        '
        '保證金回收2Call尋找價位ComboBox
        '
        保證金回收2Call尋找價位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        保證金回收2Call尋找價位ComboBox.FormattingEnabled = True
        保證金回收2Call尋找價位ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        保證金回收2Call尋找價位ComboBox.Location = New System.Drawing.Point(349, 200)
        保證金回收2Call尋找價位ComboBox.Name = "保證金回收2Call尋找價位ComboBox"
        保證金回收2Call尋找價位ComboBox.Size = New System.Drawing.Size(92, 20)
        保證金回收2Call尋找價位ComboBox.TabIndex = 282
        '
        'Label119
        '
        Label119.AutoSize = True
        Label119.Location = New System.Drawing.Point(326, 205)
        Label119.Name = "Label119"
        Label119.Size = New System.Drawing.Size(17, 12)
        Label119.TabIndex = 281
        Label119.Text = "以"
        '
        '保證金回收2Call尋找檔位ComboBox
        '
        保證金回收2Call尋找檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        保證金回收2Call尋找檔位ComboBox.FormattingEnabled = True
        保證金回收2Call尋找檔位ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        保證金回收2Call尋找檔位ComboBox.Location = New System.Drawing.Point(134, 200)
        保證金回收2Call尋找檔位ComboBox.Name = "保證金回收2Call尋找檔位ComboBox"
        保證金回收2Call尋找檔位ComboBox.Size = New System.Drawing.Size(132, 20)
        保證金回收2Call尋找檔位ComboBox.TabIndex = 280
        '
        '保證金回收2Put尋找CheckBox
        '
        保證金回收2Put尋找CheckBox.AutoSize = True
        保證金回收2Put尋找CheckBox.Enabled = False
        保證金回收2Put尋找CheckBox.Location = New System.Drawing.Point(33, 238)
        保證金回收2Put尋找CheckBox.Name = "保證金回收2Put尋找CheckBox"
        保證金回收2Put尋找CheckBox.Size = New System.Drawing.Size(87, 16)
        保證金回收2Put尋找CheckBox.TabIndex = 279
        保證金回收2Put尋找CheckBox.Text = "尋找Put檔位"
        保證金回收2Put尋找CheckBox.UseVisualStyleBackColor = True
        '
        '保證金回收2Call尋找CheckBox
        '
        保證金回收2Call尋找CheckBox.AutoSize = True
        保證金回收2Call尋找CheckBox.Enabled = False
        保證金回收2Call尋找CheckBox.Location = New System.Drawing.Point(33, 204)
        保證金回收2Call尋找CheckBox.Name = "保證金回收2Call尋找CheckBox"
        保證金回收2Call尋找CheckBox.Size = New System.Drawing.Size(91, 16)
        保證金回收2Call尋找CheckBox.TabIndex = 278
        保證金回收2Call尋找CheckBox.Text = "尋找Call檔位"
        保證金回收2Call尋找CheckBox.UseVisualStyleBackColor = True
        '
        'Label118
        '
        Label118.AutoSize = True
        Label118.Location = New System.Drawing.Point(605, 133)
        Label118.Name = "Label118"
        Label118.Size = New System.Drawing.Size(239, 12)
        Label118.TabIndex = 209
        Label118.Text = "最近3分鐘內未能有效重組單時，暫停執行。"
        '
        'Label117
        '
        Label117.AutoSize = True
        Label117.Location = New System.Drawing.Point(472, 107)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(0, 12)
        Label117.TabIndex = 208
        '
        'Label116
        '
        Label116.AutoSize = True
        Label116.Location = New System.Drawing.Point(339, 107)
        Label116.Name = "Label116"
        Label116.Size = New System.Drawing.Size(377, 12)
        Label116.TabIndex = 207
        Label116.Text = "元時，自動執行以下回收動作。若無可用檔位，則往上依序遞補買入。"
        '
        'Label115
        '
        Label115.AutoSize = True
        Label115.Location = New System.Drawing.Point(39, 107)
        Label115.Name = "Label115"
        Label115.Size = New System.Drawing.Size(113, 12)
        Label115.TabIndex = 205
        Label115.Text = "當保證金餘額低於："
        '
        'Label110
        '
        Label110.AutoSize = True
        Label110.Location = New System.Drawing.Point(1080, 39)
        Label110.Name = "Label110"
        Label110.Size = New System.Drawing.Size(92, 12)
        Label110.TabIndex = 198
        Label110.Text = "秒 未成交則取消"
        '
        '保證金回收2日盤刪單秒數NumericUpDown
        '
        保證金回收2日盤刪單秒數NumericUpDown.Location = New System.Drawing.Point(1010, 33)
        保證金回收2日盤刪單秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        保證金回收2日盤刪單秒數NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        保證金回收2日盤刪單秒數NumericUpDown.Name = "保證金回收2日盤刪單秒數NumericUpDown"
        保證金回收2日盤刪單秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        保證金回收2日盤刪單秒數NumericUpDown.TabIndex = 197
        保證金回收2日盤刪單秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        保證金回收2日盤刪單秒數NumericUpDown.Value = New Decimal(New Integer() {57, 0, 0, 0})
        '
        '保證金回收2日盤刪單CheckBox
        '
        保證金回收2日盤刪單CheckBox.AutoSize = True
        保證金回收2日盤刪單CheckBox.Checked = True
        保證金回收2日盤刪單CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        保證金回收2日盤刪單CheckBox.Enabled = False
        保證金回收2日盤刪單CheckBox.Location = New System.Drawing.Point(769, 36)
        保證金回收2日盤刪單CheckBox.Name = "保證金回收2日盤刪單CheckBox"
        保證金回收2日盤刪單CheckBox.Size = New System.Drawing.Size(240, 16)
        保證金回收2日盤刪單CheckBox.TabIndex = 196
        保證金回收2日盤刪單CheckBox.Text = "啟用追回，本策略刪單時間：每筆委託後"
        保證金回收2日盤刪單CheckBox.UseVisualStyleBackColor = True
        '
        'TabPage13
        '
        TabPage13.AutoScroll = True
        TabPage13.Controls.Add(Panel10)
        TabPage13.Location = New System.Drawing.Point(4, 22)
        TabPage13.Name = "TabPage13"
        TabPage13.Padding = New System.Windows.Forms.Padding(3)
        TabPage13.Size = New System.Drawing.Size(1447, 255)
        TabPage13.TabIndex = 8
        TabPage13.Text = "Call總點數管控"
        TabPage13.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Panel10.AutoScroll = True
        Panel10.AutoScrollMinSize = New System.Drawing.Size(1600, 370)
        Panel10.Controls.Add(Label492)
        Panel10.Controls.Add(Label491)
        Panel10.Controls.Add(Label490)
        Panel10.Controls.Add(Label489)
        Panel10.Controls.Add(Label488)
        Panel10.Controls.Add(Label487)
        Panel10.Controls.Add(Label486)
        Panel10.Controls.Add(Label485)
        Panel10.Controls.Add(Label484)
        Panel10.Controls.Add(Call總點數智能dNumericUpDown)
        Panel10.Controls.Add(Label483)
        Panel10.Controls.Add(GroupBox25)
        Panel10.Controls.Add(Call總點數保證金不足CheckBox)
        Panel10.Controls.Add(GroupBox10)
        Panel10.Controls.Add(Call總點數管控總開關CheckBox)
        Panel10.Controls.Add(GroupBox6)
        Panel10.Controls.Add(Label243)
        Panel10.Controls.Add(Call總點數小於2優先平價內CheckBox)
        Panel10.Controls.Add(Label255)
        Panel10.Controls.Add(Call總點數小於2複合單CheckBox)
        Panel10.Controls.Add(Call總點數小於2秒數NumericUpDown)
        Panel10.Controls.Add(Call總點數小於2口數2NumericUpDown)
        Panel10.Controls.Add(Label254)
        Panel10.Controls.Add(Call總點數小於2價位2ComboBox)
        Panel10.Controls.Add(Call總點數小於2檔位2ComboBox)
        Panel10.Controls.Add(Label261)
        Panel10.Controls.Add(Call總點數小於2操作2ComboBox)
        Panel10.Controls.Add(Call總點數小於2口數NumericUpDown)
        Panel10.Controls.Add(Call總點數小於2價位ComboBox)
        Panel10.Controls.Add(Call總點數小於2檔位ComboBox)
        Panel10.Controls.Add(Call總點數小於2操作ComboBox)
        Panel10.Controls.Add(Label262)
        Panel10.Controls.Add(Call總點數小於2點數NumericUpDown)
        Panel10.Controls.Add(Label263)
        Panel10.Controls.Add(Call總點數小於1優先平價內CheckBox)
        Panel10.Controls.Add(Call總點數小於1複合單CheckBox)
        Panel10.Controls.Add(Call總點數小於1秒數NumericUpDown)
        Panel10.Controls.Add(Call總點數小於1口數2NumericUpDown)
        Panel10.Controls.Add(Call總點數小於1價位2ComboBox)
        Panel10.Controls.Add(Call總點數小於1檔位2ComboBox)
        Panel10.Controls.Add(Label264)
        Panel10.Controls.Add(Call總點數小於1操作2ComboBox)
        Panel10.Controls.Add(Call總點數小於1口數NumericUpDown)
        Panel10.Controls.Add(Call總點數小於1價位ComboBox)
        Panel10.Controls.Add(Call總點數小於1檔位ComboBox)
        Panel10.Controls.Add(Call總點數小於1操作ComboBox)
        Panel10.Controls.Add(Label265)
        Panel10.Controls.Add(Call總點數小於1點數NumericUpDown)
        Panel10.Controls.Add(Label266)
        Panel10.Controls.Add(Call總點數大於1優先平價內CheckBox)
        Panel10.Controls.Add(Call總點數大於1複合單CheckBox)
        Panel10.Controls.Add(Call總點數大於1秒數NumericUpDown)
        Panel10.Controls.Add(Call總點數大於1口數2NumericUpDown)
        Panel10.Controls.Add(Call總點數大於1價位2ComboBox)
        Panel10.Controls.Add(Call總點數大於1檔位2ComboBox)
        Panel10.Controls.Add(Label267)
        Panel10.Controls.Add(Call總點數大於1操作2ComboBox)
        Panel10.Controls.Add(Call總點數大於1口數NumericUpDown)
        Panel10.Controls.Add(Call總點數大於1價位ComboBox)
        Panel10.Controls.Add(Call總點數大於1檔位ComboBox)
        Panel10.Controls.Add(Call總點數大於1操作ComboBox)
        Panel10.Controls.Add(Label268)
        Panel10.Controls.Add(Call總點數大於1點數NumericUpDown)
        Panel10.Controls.Add(Label269)
        Panel10.Controls.Add(Call總點數大於2優先平價內CheckBox)
        Panel10.Controls.Add(Call總點數大於2複合單CheckBox)
        Panel10.Controls.Add(Call總點數大於2秒數NumericUpDown)
        Panel10.Controls.Add(Call總點數大於2口數2NumericUpDown)
        Panel10.Controls.Add(Call總點數大於2價位2ComboBox)
        Panel10.Controls.Add(Call總點數大於2檔位2ComboBox)
        Panel10.Controls.Add(Label270)
        Panel10.Controls.Add(Call總點數大於2操作2ComboBox)
        Panel10.Controls.Add(Call總點數大於2口數NumericUpDown)
        Panel10.Controls.Add(Call總點數大於2價位ComboBox)
        Panel10.Controls.Add(Call總點數大於2檔位ComboBox)
        Panel10.Controls.Add(Call總點數大於2操作ComboBox)
        Panel10.Controls.Add(Label271)
        Panel10.Controls.Add(Call總點數大於2點數NumericUpDown)
        Panel10.Controls.Add(Label272)
        Panel10.Controls.Add(Label273)
        Panel10.Controls.Add(Label274)
        Panel10.Controls.Add(Label275)
        Panel10.Controls.Add(Label276)
        Panel10.Controls.Add(Label277)
        Panel10.Controls.Add(Label278)
        Panel10.Controls.Add(Label279)
        Panel10.Controls.Add(Label280)
        Panel10.Controls.Add(Label281)
        Panel10.Controls.Add(TextBox58)
        Panel10.Controls.Add(Label284)
        Panel10.Controls.Add(Call總點數日盤刪單秒數NumericUpDown)
        Panel10.Controls.Add(Call總點數日盤刪單CheckBox)
        Panel10.Controls.Add(Call總點數ApplyButton)
        Panel10.Controls.Add(Call總點數LoadButton)
        Panel10.Controls.Add(Call總點數SaveButton)
        Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Panel10.Location = New System.Drawing.Point(3, 3)
        Panel10.Name = "Panel10"
        Panel10.Size = New System.Drawing.Size(1441, 249)
        Panel10.TabIndex = 3
        '
        'Label492
        '
        Label492.AutoSize = True
        Label492.ForeColor = System.Drawing.Color.Blue
        Label492.Location = New System.Drawing.Point(28, 265)
        Label492.Name = "Label492"
        Label492.Size = New System.Drawing.Size(62, 12)
        Label492.TabIndex = 498
        Label492.Text = "2.進階選項"
        '
        'Label491
        '
        Label491.AutoSize = True
        Label491.Location = New System.Drawing.Point(419, 312)
        Label491.Name = "Label491"
        Label491.Size = New System.Drawing.Size(65, 12)
        Label491.TabIndex = 497
        Label491.Text = "執行模式："
        '
        'Label490
        '
        Label490.BackColor = System.Drawing.SystemColors.ActiveBorder
        Label490.Location = New System.Drawing.Point(1, 255)
        Label490.Name = "Label490"
        Label490.Size = New System.Drawing.Size(1200, 2)
        Label490.TabIndex = 496
        '
        'Label489
        '
        Label489.AutoSize = True
        Label489.ForeColor = System.Drawing.Color.Blue
        Label489.Location = New System.Drawing.Point(28, 70)
        Label489.Name = "Label489"
        Label489.Size = New System.Drawing.Size(521, 12)
        Label489.TabIndex = 495
        Label489.Text = "1. 當選擇權點數超過或低於特定值時，自動執行以下動作：自動持續下單，直到回歸原區間為止。"
        '
        'Label488
        '
        Label488.AutoSize = True
        Label488.Location = New System.Drawing.Point(1400, 95)
        Label488.Name = "Label488"
        Label488.Size = New System.Drawing.Size(53, 12)
        Label488.TabIndex = 494
        Label488.Text = "下複合單"
        '
        'Label487
        '
        Label487.AutoSize = True
        Label487.Location = New System.Drawing.Point(1299, 95)
        Label487.Name = "Label487"
        Label487.Size = New System.Drawing.Size(77, 12)
        Label487.TabIndex = 493
        Label487.Text = "優先平倉價內"
        '
        'Label486
        '
        Label486.AutoSize = True
        Label486.Location = New System.Drawing.Point(740, 95)
        Label486.Name = "Label486"
        Label486.Size = New System.Drawing.Size(22, 12)
        Label486.TabIndex = 492
        Label486.Text = "and"
        '
        'Label485
        '
        Label485.AutoSize = True
        Label485.Location = New System.Drawing.Point(48, 95)
        Label485.Name = "Label485"
        Label485.Size = New System.Drawing.Size(29, 12)
        Label485.TabIndex = 491
        Label485.Text = "條件"
        '
        'Label484
        '
        Label484.AutoSize = True
        Label484.Location = New System.Drawing.Point(135, 95)
        Label484.Name = "Label484"
        Label484.Size = New System.Drawing.Size(53, 12)
        Label484.TabIndex = 490
        Label484.Text = "點數門檻"
        '
        'Call總點數智能dNumericUpDown
        '
        Call總點數智能dNumericUpDown.Location = New System.Drawing.Point(931, 8)
        Call總點數智能dNumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Call總點數智能dNumericUpDown.Name = "Call總點數智能dNumericUpDown"
        Call總點數智能dNumericUpDown.Size = New System.Drawing.Size(52, 22)
        Call總點數智能dNumericUpDown.TabIndex = 381
        Call總點數智能dNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Call總點數智能dNumericUpDown.ThousandsSeparator = True
        Call總點數智能dNumericUpDown.Value = New Decimal(New Integer() {99, 0, 0, 0})
        '
        'Label483
        '
        Label483.BackColor = System.Drawing.Color.Orange
        Label483.Location = New System.Drawing.Point(1, 60)
        Label483.Name = "Label483"
        Label483.Size = New System.Drawing.Size(1200, 4)
        Label483.TabIndex = 489
        '
        'GroupBox25
        '
        GroupBox25.Controls.Add(Label182)
        GroupBox25.Controls.Add(Label183)
        GroupBox25.Controls.Add(Call總點數保證金不足趴NumericUpDown)
        GroupBox25.Controls.Add(Label184)
        GroupBox25.Controls.Add(Call總點數保證金不足趴RadioButton)
        GroupBox25.Controls.Add(Call總點數保證金不足錢RadioButton)
        GroupBox25.Controls.Add(Call總點數保證金不足錢NumericUpDown)
        GroupBox25.Location = New System.Drawing.Point(168, 275)
        GroupBox25.Name = "GroupBox25"
        GroupBox25.Size = New System.Drawing.Size(180, 80)
        GroupBox25.TabIndex = 402
        GroupBox25.TabStop = False
        '
        'Label182
        '
        Label182.AutoSize = True
        Label182.Location = New System.Drawing.Point(30, 51)
        Label182.Name = "Label182"
        Label182.Size = New System.Drawing.Size(53, 12)
        Label182.TabIndex = 396
        Label182.Text = "權益總值"
        '
        'Label183
        '
        Label183.AutoSize = True
        Label183.Location = New System.Drawing.Point(162, 51)
        Label183.Name = "Label183"
        Label183.Size = New System.Drawing.Size(14, 12)
        Label183.TabIndex = 397
        Label183.Text = "%"
        '
        'Call總點數保證金不足趴NumericUpDown
        '
        Call總點數保證金不足趴NumericUpDown.Location = New System.Drawing.Point(92, 45)
        Call總點數保證金不足趴NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Call總點數保證金不足趴NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Call總點數保證金不足趴NumericUpDown.Name = "Call總點數保證金不足趴NumericUpDown"
        Call總點數保證金不足趴NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Call總點數保證金不足趴NumericUpDown.TabIndex = 396
        Call總點數保證金不足趴NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Call總點數保證金不足趴NumericUpDown.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label184
        '
        Label184.AutoSize = True
        Label184.Location = New System.Drawing.Point(161, 23)
        Label184.Name = "Label184"
        Label184.Size = New System.Drawing.Size(17, 12)
        Label184.TabIndex = 203
        Label184.Text = "元"
        '
        'Call總點數保證金不足趴RadioButton
        '
        Call總點數保證金不足趴RadioButton.AutoSize = True
        Call總點數保證金不足趴RadioButton.Checked = True
        Call總點數保證金不足趴RadioButton.Location = New System.Drawing.Point(7, 50)
        Call總點數保證金不足趴RadioButton.Name = "Call總點數保證金不足趴RadioButton"
        Call總點數保證金不足趴RadioButton.Size = New System.Drawing.Size(14, 13)
        Call總點數保證金不足趴RadioButton.TabIndex = 202
        Call總點數保證金不足趴RadioButton.TabStop = True
        Call總點數保證金不足趴RadioButton.UseVisualStyleBackColor = True
        '
        'Call總點數保證金不足錢RadioButton
        '
        Call總點數保證金不足錢RadioButton.AutoSize = True
        Call總點數保證金不足錢RadioButton.Location = New System.Drawing.Point(7, 21)
        Call總點數保證金不足錢RadioButton.Name = "Call總點數保證金不足錢RadioButton"
        Call總點數保證金不足錢RadioButton.Size = New System.Drawing.Size(14, 13)
        Call總點數保證金不足錢RadioButton.TabIndex = 201
        Call總點數保證金不足錢RadioButton.UseVisualStyleBackColor = True
        '
        'Call總點數保證金不足錢NumericUpDown
        '
        Call總點數保證金不足錢NumericUpDown.Location = New System.Drawing.Point(25, 17)
        Call總點數保證金不足錢NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Call總點數保證金不足錢NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Call總點數保證金不足錢NumericUpDown.Name = "Call總點數保證金不足錢NumericUpDown"
        Call總點數保證金不足錢NumericUpDown.Size = New System.Drawing.Size(131, 22)
        Call總點數保證金不足錢NumericUpDown.TabIndex = 200
        Call總點數保證金不足錢NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Call總點數保證金不足錢NumericUpDown.ThousandsSeparator = True
        Call總點數保證金不足錢NumericUpDown.Value = New Decimal(New Integer() {300000, 0, 0, 0})
        '
        'Call總點數保證金不足CheckBox
        '
        Call總點數保證金不足CheckBox.AutoSize = True
        Call總點數保證金不足CheckBox.Checked = True
        Call總點數保證金不足CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Call總點數保證金不足CheckBox.Location = New System.Drawing.Point(34, 293)
        Call總點數保證金不足CheckBox.Name = "Call總點數保證金不足CheckBox"
        Call總點數保證金不足CheckBox.Size = New System.Drawing.Size(132, 16)
        Call總點數保證金不足CheckBox.TabIndex = 377
        Call總點數保證金不足CheckBox.Text = "當保證金餘額不足："
        Call總點數保證金不足CheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        GroupBox10.Controls.Add(Call總點數點數小移檔RadioButton)
        GroupBox10.Controls.Add(Call總點數智能cNumericUpDown)
        GroupBox10.Controls.Add(Call總點數智能移檔RadioButton)
        GroupBox10.Controls.Add(Call總點數智能bNumericUpDown)
        GroupBox10.Controls.Add(Label257)
        GroupBox10.Controls.Add(Call總點數智能aNumericUpDown)
        GroupBox10.Controls.Add(Label256)
        GroupBox10.Controls.Add(Label258)
        GroupBox10.Controls.Add(Call總點數新賣點數小NumericUpDown)
        GroupBox10.Controls.Add(Label245)
        GroupBox10.Controls.Add(Call總點數智能eNumericUpDown)
        GroupBox10.Controls.Add(Label246)
        GroupBox10.Location = New System.Drawing.Point(710, 273)
        GroupBox10.Name = "GroupBox10"
        GroupBox10.Size = New System.Drawing.Size(790, 82)
        GroupBox10.TabIndex = 376
        GroupBox10.TabStop = False
        GroupBox10.Text = "其他(二擇一)"
        '
        'Call總點數點數小移檔RadioButton
        '
        Call總點數點數小移檔RadioButton.AutoSize = True
        Call總點數點數小移檔RadioButton.Checked = True
        Call總點數點數小移檔RadioButton.Location = New System.Drawing.Point(32, 53)
        Call總點數點數小移檔RadioButton.Name = "Call總點數點數小移檔RadioButton"
        Call總點數點數小移檔RadioButton.Size = New System.Drawing.Size(178, 16)
        Call總點數點數小移檔RadioButton.TabIndex = 377
        Call總點數點數小移檔RadioButton.TabStop = True
        Call總點數點數小移檔RadioButton.Text = "賣單新倉時，點數(bid)小於："
        Call總點數點數小移檔RadioButton.UseVisualStyleBackColor = True
        '
        'Call總點數智能cNumericUpDown
        '
        Call總點數智能cNumericUpDown.Location = New System.Drawing.Point(380, 19)
        Call總點數智能cNumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Call總點數智能cNumericUpDown.Name = "Call總點數智能cNumericUpDown"
        Call總點數智能cNumericUpDown.Size = New System.Drawing.Size(52, 22)
        Call總點數智能cNumericUpDown.TabIndex = 380
        Call總點數智能cNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Call總點數智能cNumericUpDown.ThousandsSeparator = True
        Call總點數智能cNumericUpDown.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Call總點數智能移檔RadioButton
        '
        Call總點數智能移檔RadioButton.AutoSize = True
        Call總點數智能移檔RadioButton.Location = New System.Drawing.Point(33, 22)
        Call總點數智能移檔RadioButton.Name = "Call總點數智能移檔RadioButton"
        Call總點數智能移檔RadioButton.Size = New System.Drawing.Size(131, 16)
        Call總點數智能移檔RadioButton.TabIndex = 375
        Call總點數智能移檔RadioButton.Text = "啟用智能移檔，範圍"
        Call總點數智能移檔RadioButton.UseVisualStyleBackColor = True
        '
        'Call總點數智能bNumericUpDown
        '
        Call總點數智能bNumericUpDown.Location = New System.Drawing.Point(242, 19)
        Call總點數智能bNumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Call總點數智能bNumericUpDown.Name = "Call總點數智能bNumericUpDown"
        Call總點數智能bNumericUpDown.Size = New System.Drawing.Size(52, 22)
        Call總點數智能bNumericUpDown.TabIndex = 379
        Call總點數智能bNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Call總點數智能bNumericUpDown.ThousandsSeparator = True
        Call總點數智能bNumericUpDown.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label257
        '
        Label257.AutoSize = True
        Label257.Location = New System.Drawing.Point(221, 27)
        Label257.Name = "Label257"
        Label257.Size = New System.Drawing.Size(17, 12)
        Label257.TabIndex = 351
        Label257.Text = "至"
        '
        'Call總點數智能aNumericUpDown
        '
        Call總點數智能aNumericUpDown.Location = New System.Drawing.Point(164, 19)
        Call總點數智能aNumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Call總點數智能aNumericUpDown.Name = "Call總點數智能aNumericUpDown"
        Call總點數智能aNumericUpDown.Size = New System.Drawing.Size(52, 22)
        Call總點數智能aNumericUpDown.TabIndex = 378
        Call總點數智能aNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Call總點數智能aNumericUpDown.ThousandsSeparator = True
        Call總點數智能aNumericUpDown.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label256
        '
        Label256.AutoSize = True
        Label256.Location = New System.Drawing.Point(301, 27)
        Label256.Name = "Label256"
        Label256.Size = New System.Drawing.Size(77, 12)
        Label256.TabIndex = 353
        Label256.Text = "點，最大口數"
        '
        'Label258
        '
        Label258.AutoSize = True
        Label258.Location = New System.Drawing.Point(334, 57)
        Label258.Name = "Label258"
        Label258.Size = New System.Drawing.Size(185, 12)
        Label258.TabIndex = 348
        Label258.Text = "點時，往價內移動至點數足夠為止"
        '
        'Call總點數新賣點數小NumericUpDown
        '
        Call總點數新賣點數小NumericUpDown.DecimalPlaces = 2
        Call總點數新賣點數小NumericUpDown.Location = New System.Drawing.Point(213, 50)
        Call總點數新賣點數小NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Call總點數新賣點數小NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Call總點數新賣點數小NumericUpDown.Name = "Call總點數新賣點數小NumericUpDown"
        Call總點數新賣點數小NumericUpDown.Size = New System.Drawing.Size(111, 22)
        Call總點數新賣點數小NumericUpDown.TabIndex = 347
        Call總點數新賣點數小NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Call總點數新賣點數小NumericUpDown.ThousandsSeparator = True
        Call總點數新賣點數小NumericUpDown.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label245
        '
        Label245.AutoSize = True
        Label245.Location = New System.Drawing.Point(655, 27)
        Label245.Name = "Label245"
        Label245.Size = New System.Drawing.Size(125, 12)
        Label245.TabIndex = 360
        Label245.Text = "點時，往價內移動一檔"
        Label245.Visible = False
        '
        'Call總點數智能eNumericUpDown
        '
        Call總點數智能eNumericUpDown.DecimalPlaces = 2
        Call總點數智能eNumericUpDown.Location = New System.Drawing.Point(538, 20)
        Call總點數智能eNumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Call總點數智能eNumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Call總點數智能eNumericUpDown.Name = "Call總點數智能eNumericUpDown"
        Call總點數智能eNumericUpDown.Size = New System.Drawing.Size(111, 22)
        Call總點數智能eNumericUpDown.TabIndex = 359
        Call總點數智能eNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Call總點數智能eNumericUpDown.ThousandsSeparator = True
        Call總點數智能eNumericUpDown.Visible = False
        '
        'Label246
        '
        Label246.AutoSize = True
        Label246.Location = New System.Drawing.Point(438, 27)
        Label246.Name = "Label246"
        Label246.Size = New System.Drawing.Size(169, 12)
        Label246.TabIndex = 358
        Label246.Text = "(範圍無效時，往價內移動一檔)"
        Label246.UseWaitCursor = True
        '
        'Call總點數管控總開關CheckBox
        '
        Call總點數管控總開關CheckBox.AutoSize = True
        Call總點數管控總開關CheckBox.Location = New System.Drawing.Point(22, 21)
        Call總點數管控總開關CheckBox.Name = "Call總點數管控總開關CheckBox"
        Call總點數管控總開關CheckBox.Size = New System.Drawing.Size(150, 16)
        Call總點數管控總開關CheckBox.TabIndex = 374
        Call總點數管控總開關CheckBox.Text = "總開關 (Call總點數管控)"
        Call總點數管控總開關CheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        GroupBox6.Controls.Add(Call總點數全階段RadioButton)
        GroupBox6.Controls.Add(Call總點數二階段RadioButton)
        GroupBox6.Location = New System.Drawing.Point(490, 282)
        GroupBox6.Name = "GroupBox6"
        GroupBox6.Size = New System.Drawing.Size(207, 60)
        GroupBox6.TabIndex = 373
        GroupBox6.TabStop = False
        '
        'Call總點數全階段RadioButton
        '
        Call總點數全階段RadioButton.AutoSize = True
        Call總點數全階段RadioButton.Location = New System.Drawing.Point(114, 27)
        Call總點數全階段RadioButton.Name = "Call總點數全階段RadioButton"
        Call總點數全階段RadioButton.Size = New System.Drawing.Size(83, 16)
        Call總點數全階段RadioButton.TabIndex = 1
        Call總點數全階段RadioButton.Text = "全階段執行"
        Call總點數全階段RadioButton.UseVisualStyleBackColor = True
        '
        'Call總點數二階段RadioButton
        '
        Call總點數二階段RadioButton.AutoSize = True
        Call總點數二階段RadioButton.Checked = True
        Call總點數二階段RadioButton.Location = New System.Drawing.Point(13, 27)
        Call總點數二階段RadioButton.Name = "Call總點數二階段RadioButton"
        Call總點數二階段RadioButton.Size = New System.Drawing.Size(83, 16)
        Call總點數二階段RadioButton.TabIndex = 0
        Call總點數二階段RadioButton.TabStop = True
        Call總點數二階段RadioButton.Text = "二階段執行"
        Call總點數二階段RadioButton.UseVisualStyleBackColor = True
        '
        'Label243
        '
        Label243.AutoSize = True
        Label243.Location = New System.Drawing.Point(354, 297)
        Label243.Name = "Label243"
        Label243.Size = New System.Drawing.Size(53, 12)
        Label243.TabIndex = 363
        Label243.Text = "，不下單"
        '
        'Call總點數小於2優先平價內CheckBox
        '
        Call總點數小於2優先平價內CheckBox.AutoSize = True
        Call總點數小於2優先平價內CheckBox.Checked = True
        Call總點數小於2優先平價內CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Call總點數小於2優先平價內CheckBox.Location = New System.Drawing.Point(1292, 223)
        Call總點數小於2優先平價內CheckBox.Name = "Call總點數小於2優先平價內CheckBox"
        Call總點數小於2優先平價內CheckBox.Size = New System.Drawing.Size(96, 16)
        Call總點數小於2優先平價內CheckBox.TabIndex = 344
        Call總點數小於2優先平價內CheckBox.Text = "優先平倉價內"
        Call總點數小於2優先平價內CheckBox.UseVisualStyleBackColor = True
        '
        'Label255
        '
        Label255.AutoSize = True
        Label255.Location = New System.Drawing.Point(767, 16)
        Label255.Name = "Label255"
        Label255.Size = New System.Drawing.Size(161, 12)
        Label255.TabIndex = 355
        Label255.Text = "防呆機制：避免對成交量低於"
        '
        'Call總點數小於2複合單CheckBox
        '
        Call總點數小於2複合單CheckBox.AutoSize = True
        Call總點數小於2複合單CheckBox.Location = New System.Drawing.Point(1394, 223)
        Call總點數小於2複合單CheckBox.Name = "Call總點數小於2複合單CheckBox"
        Call總點數小於2複合單CheckBox.Size = New System.Drawing.Size(72, 16)
        Call總點數小於2複合單CheckBox.TabIndex = 343
        Call總點數小於2複合單CheckBox.Text = "下複合單"
        Call總點數小於2複合單CheckBox.UseVisualStyleBackColor = True
        '
        'Call總點數小於2秒數NumericUpDown
        '
        Call總點數小於2秒數NumericUpDown.Location = New System.Drawing.Point(1213, 221)
        Call總點數小於2秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Call總點數小於2秒數NumericUpDown.Name = "Call總點數小於2秒數NumericUpDown"
        Call總點數小於2秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Call總點數小於2秒數NumericUpDown.TabIndex = 342
        Call總點數小於2秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Call總點數小於2秒數NumericUpDown.ThousandsSeparator = True
        Call總點數小於2秒數NumericUpDown.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Call總點數小於2口數2NumericUpDown
        '
        Call總點數小於2口數2NumericUpDown.Location = New System.Drawing.Point(1135, 222)
        Call總點數小於2口數2NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Call總點數小於2口數2NumericUpDown.Name = "Call總點數小於2口數2NumericUpDown"
        Call總點數小於2口數2NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Call總點數小於2口數2NumericUpDown.TabIndex = 341
        Call總點數小於2口數2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Call總點數小於2口數2NumericUpDown.ThousandsSeparator = True
        '
        'Label254
        '
        Label254.AutoSize = True
        Label254.Location = New System.Drawing.Point(1001, 15)
        Label254.Name = "Label254"
        Label254.Size = New System.Drawing.Size(101, 12)
        Label254.TabIndex = 357
        Label254.Text = "口的檔位進行下單"
        '
        'Call總點數小於2價位2ComboBox
        '
        Call總點數小於2價位2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Call總點數小於2價位2ComboBox.FormattingEnabled = True
        Call總點數小於2價位2ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Call總點數小於2價位2ComboBox.Location = New System.Drawing.Point(1033, 221)
        Call總點數小於2價位2ComboBox.Name = "Call總點數小於2價位2ComboBox"
        Call總點數小於2價位2ComboBox.Size = New System.Drawing.Size(92, 20)
        Call總點數小於2價位2ComboBox.TabIndex = 340
        '
        'Call總點數小於2檔位2ComboBox
        '
        Call總點數小於2檔位2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Call總點數小於2檔位2ComboBox.FormattingEnabled = True
        Call總點數小於2檔位2ComboBox.Items.AddRange(New Object() {"往價內8檔", "往價內7檔", "往價內6檔", "往價內5檔", "往價內4檔", "往價內3檔", "往價內2檔", "往價內1檔", "與主側同檔位", "往價外1檔", "往價外2檔", "往價外3檔", "往價外4檔", "往價外5檔", "往價外6檔", "往價外7檔", "往價外8檔"})
        Call總點數小於2檔位2ComboBox.Location = New System.Drawing.Point(892, 221)
        Call總點數小於2檔位2ComboBox.Name = "Call總點數小於2檔位2ComboBox"
        Call總點數小於2檔位2ComboBox.Size = New System.Drawing.Size(135, 20)
        Call總點數小於2檔位2ComboBox.TabIndex = 339
        '
        'Label261
        '
        Label261.AutoSize = True
        Label261.Location = New System.Drawing.Point(739, 229)
        Label261.Name = "Label261"
        Label261.Size = New System.Drawing.Size(29, 12)
        Label261.TabIndex = 338
        Label261.Text = "以及"
        '
        'Call總點數小於2操作2ComboBox
        '
        Call總點數小於2操作2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Call總點數小於2操作2ComboBox.FormattingEnabled = True
        Call總點數小於2操作2ComboBox.Items.AddRange(New Object() {"BUY CALL", "SELL PUT"})
        Call總點數小於2操作2ComboBox.Location = New System.Drawing.Point(782, 223)
        Call總點數小於2操作2ComboBox.Name = "Call總點數小於2操作2ComboBox"
        Call總點數小於2操作2ComboBox.Size = New System.Drawing.Size(104, 20)
        Call總點數小於2操作2ComboBox.TabIndex = 337
        '
        'Call總點數小於2口數NumericUpDown
        '
        Call總點數小於2口數NumericUpDown.Location = New System.Drawing.Point(662, 223)
        Call總點數小於2口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Call總點數小於2口數NumericUpDown.Name = "Call總點數小於2口數NumericUpDown"
        Call總點數小於2口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Call總點數小於2口數NumericUpDown.TabIndex = 336
        Call總點數小於2口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Call總點數小於2口數NumericUpDown.ThousandsSeparator = True
        Call總點數小於2口數NumericUpDown.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Call總點數小於2價位ComboBox
        '
        Call總點數小於2價位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Call總點數小於2價位ComboBox.FormattingEnabled = True
        Call總點數小於2價位ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Call總點數小於2價位ComboBox.Location = New System.Drawing.Point(556, 221)
        Call總點數小於2價位ComboBox.Name = "Call總點數小於2價位ComboBox"
        Call總點數小於2價位ComboBox.Size = New System.Drawing.Size(92, 20)
        Call總點數小於2價位ComboBox.TabIndex = 335
        '
        'Call總點數小於2檔位ComboBox
        '
        Call總點數小於2檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Call總點數小於2檔位ComboBox.FormattingEnabled = True
        Call總點數小於2檔位ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Call總點數小於2檔位ComboBox.Location = New System.Drawing.Point(410, 221)
        Call總點數小於2檔位ComboBox.Name = "Call總點數小於2檔位ComboBox"
        Call總點數小於2檔位ComboBox.Size = New System.Drawing.Size(132, 20)
        Call總點數小於2檔位ComboBox.TabIndex = 334
        '
        'Call總點數小於2操作ComboBox
        '
        Call總點數小於2操作ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Call總點數小於2操作ComboBox.FormattingEnabled = True
        Call總點數小於2操作ComboBox.Items.AddRange(New Object() {"SELL CALL", "BUY PUT"})
        Call總點數小於2操作ComboBox.Location = New System.Drawing.Point(293, 222)
        Call總點數小於2操作ComboBox.Name = "Call總點數小於2操作ComboBox"
        Call總點數小於2操作ComboBox.Size = New System.Drawing.Size(104, 20)
        Call總點數小於2操作ComboBox.TabIndex = 333
        '
        'Label262
        '
        Label262.AutoSize = True
        Label262.Location = New System.Drawing.Point(234, 229)
        Label262.Name = "Label262"
        Label262.Size = New System.Drawing.Size(53, 12)
        Label262.TabIndex = 332
        Label262.Text = "點時執行"
        '
        'Call總點數小於2點數NumericUpDown
        '
        Call總點數小於2點數NumericUpDown.DecimalPlaces = 2
        Call總點數小於2點數NumericUpDown.Location = New System.Drawing.Point(113, 223)
        Call總點數小於2點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Call總點數小於2點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Call總點數小於2點數NumericUpDown.Name = "Call總點數小於2點數NumericUpDown"
        Call總點數小於2點數NumericUpDown.Size = New System.Drawing.Size(111, 22)
        Call總點數小於2點數NumericUpDown.TabIndex = 331
        Call總點數小於2點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Call總點數小於2點數NumericUpDown.ThousandsSeparator = True
        Call總點數小於2點數NumericUpDown.Value = New Decimal(New Integer() {227, 0, 0, 0})
        '
        'Label263
        '
        Label263.AutoSize = True
        Label263.Location = New System.Drawing.Point(20, 229)
        Label263.Name = "Label263"
        Label263.Size = New System.Drawing.Size(89, 12)
        Label263.TabIndex = 330
        Label263.Text = "當買權點數小於"
        '
        'Call總點數小於1優先平價內CheckBox
        '
        Call總點數小於1優先平價內CheckBox.AutoSize = True
        Call總點數小於1優先平價內CheckBox.Checked = True
        Call總點數小於1優先平價內CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Call總點數小於1優先平價內CheckBox.Location = New System.Drawing.Point(1292, 190)
        Call總點數小於1優先平價內CheckBox.Name = "Call總點數小於1優先平價內CheckBox"
        Call總點數小於1優先平價內CheckBox.Size = New System.Drawing.Size(96, 16)
        Call總點數小於1優先平價內CheckBox.TabIndex = 329
        Call總點數小於1優先平價內CheckBox.Text = "優先平倉價內"
        Call總點數小於1優先平價內CheckBox.UseVisualStyleBackColor = True
        '
        'Call總點數小於1複合單CheckBox
        '
        Call總點數小於1複合單CheckBox.AutoSize = True
        Call總點數小於1複合單CheckBox.Location = New System.Drawing.Point(1394, 190)
        Call總點數小於1複合單CheckBox.Name = "Call總點數小於1複合單CheckBox"
        Call總點數小於1複合單CheckBox.Size = New System.Drawing.Size(72, 16)
        Call總點數小於1複合單CheckBox.TabIndex = 328
        Call總點數小於1複合單CheckBox.Text = "下複合單"
        Call總點數小於1複合單CheckBox.UseVisualStyleBackColor = True
        '
        'Call總點數小於1秒數NumericUpDown
        '
        Call總點數小於1秒數NumericUpDown.Location = New System.Drawing.Point(1213, 188)
        Call總點數小於1秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Call總點數小於1秒數NumericUpDown.Name = "Call總點數小於1秒數NumericUpDown"
        Call總點數小於1秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Call總點數小於1秒數NumericUpDown.TabIndex = 327
        Call總點數小於1秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Call總點數小於1秒數NumericUpDown.ThousandsSeparator = True
        Call總點數小於1秒數NumericUpDown.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Call總點數小於1口數2NumericUpDown
        '
        Call總點數小於1口數2NumericUpDown.Location = New System.Drawing.Point(1135, 189)
        Call總點數小於1口數2NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Call總點數小於1口數2NumericUpDown.Name = "Call總點數小於1口數2NumericUpDown"
        Call總點數小於1口數2NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Call總點數小於1口數2NumericUpDown.TabIndex = 326
        Call總點數小於1口數2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Call總點數小於1口數2NumericUpDown.ThousandsSeparator = True
        '
        'Call總點數小於1價位2ComboBox
        '
        Call總點數小於1價位2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Call總點數小於1價位2ComboBox.FormattingEnabled = True
        Call總點數小於1價位2ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Call總點數小於1價位2ComboBox.Location = New System.Drawing.Point(1033, 188)
        Call總點數小於1價位2ComboBox.Name = "Call總點數小於1價位2ComboBox"
        Call總點數小於1價位2ComboBox.Size = New System.Drawing.Size(92, 20)
        Call總點數小於1價位2ComboBox.TabIndex = 325
        '
        'Call總點數小於1檔位2ComboBox
        '
        Call總點數小於1檔位2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Call總點數小於1檔位2ComboBox.FormattingEnabled = True
        Call總點數小於1檔位2ComboBox.Items.AddRange(New Object() {"往價內8檔", "往價內7檔", "往價內6檔", "往價內5檔", "往價內4檔", "往價內3檔", "往價內2檔", "往價內1檔", "與主側同檔位", "往價外1檔", "往價外2檔", "往價外3檔", "往價外4檔", "往價外5檔", "往價外6檔", "往價外7檔", "往價外8檔"})
        Call總點數小於1檔位2ComboBox.Location = New System.Drawing.Point(892, 188)
        Call總點數小於1檔位2ComboBox.Name = "Call總點數小於1檔位2ComboBox"
        Call總點數小於1檔位2ComboBox.Size = New System.Drawing.Size(135, 20)
        Call總點數小於1檔位2ComboBox.TabIndex = 324
        '
        'Label264
        '
        Label264.AutoSize = True
        Label264.Location = New System.Drawing.Point(739, 196)
        Label264.Name = "Label264"
        Label264.Size = New System.Drawing.Size(29, 12)
        Label264.TabIndex = 323
        Label264.Text = "以及"
        '
        'Call總點數小於1操作2ComboBox
        '
        Call總點數小於1操作2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Call總點數小於1操作2ComboBox.FormattingEnabled = True
        Call總點數小於1操作2ComboBox.Items.AddRange(New Object() {"BUY CALL", "SELL PUT"})
        Call總點數小於1操作2ComboBox.Location = New System.Drawing.Point(782, 190)
        Call總點數小於1操作2ComboBox.Name = "Call總點數小於1操作2ComboBox"
        Call總點數小於1操作2ComboBox.Size = New System.Drawing.Size(104, 20)
        Call總點數小於1操作2ComboBox.TabIndex = 322
        '
        'Call總點數小於1口數NumericUpDown
        '
        Call總點數小於1口數NumericUpDown.Location = New System.Drawing.Point(662, 190)
        Call總點數小於1口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Call總點數小於1口數NumericUpDown.Name = "Call總點數小於1口數NumericUpDown"
        Call總點數小於1口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Call總點數小於1口數NumericUpDown.TabIndex = 321
        Call總點數小於1口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Call總點數小於1口數NumericUpDown.ThousandsSeparator = True
        Call總點數小於1口數NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Call總點數小於1價位ComboBox
        '
        Call總點數小於1價位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Call總點數小於1價位ComboBox.FormattingEnabled = True
        Call總點數小於1價位ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Call總點數小於1價位ComboBox.Location = New System.Drawing.Point(556, 188)
        Call總點數小於1價位ComboBox.Name = "Call總點數小於1價位ComboBox"
        Call總點數小於1價位ComboBox.Size = New System.Drawing.Size(92, 20)
        Call總點數小於1價位ComboBox.TabIndex = 320
        '
        'Call總點數小於1檔位ComboBox
        '
        Call總點數小於1檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Call總點數小於1檔位ComboBox.FormattingEnabled = True
        Call總點數小於1檔位ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Call總點數小於1檔位ComboBox.Location = New System.Drawing.Point(410, 188)
        Call總點數小於1檔位ComboBox.Name = "Call總點數小於1檔位ComboBox"
        Call總點數小於1檔位ComboBox.Size = New System.Drawing.Size(132, 20)
        Call總點數小於1檔位ComboBox.TabIndex = 319
        '
        'Call總點數小於1操作ComboBox
        '
        Call總點數小於1操作ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Call總點數小於1操作ComboBox.FormattingEnabled = True
        Call總點數小於1操作ComboBox.Items.AddRange(New Object() {"SELL CALL", "BUY PUT"})
        Call總點數小於1操作ComboBox.Location = New System.Drawing.Point(293, 189)
        Call總點數小於1操作ComboBox.Name = "Call總點數小於1操作ComboBox"
        Call總點數小於1操作ComboBox.Size = New System.Drawing.Size(104, 20)
        Call總點數小於1操作ComboBox.TabIndex = 318
        '
        'Label265
        '
        Label265.AutoSize = True
        Label265.Location = New System.Drawing.Point(234, 196)
        Label265.Name = "Label265"
        Label265.Size = New System.Drawing.Size(53, 12)
        Label265.TabIndex = 317
        Label265.Text = "點時執行"
        '
        'Call總點數小於1點數NumericUpDown
        '
        Call總點數小於1點數NumericUpDown.DecimalPlaces = 2
        Call總點數小於1點數NumericUpDown.Location = New System.Drawing.Point(113, 190)
        Call總點數小於1點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Call總點數小於1點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Call總點數小於1點數NumericUpDown.Name = "Call總點數小於1點數NumericUpDown"
        Call總點數小於1點數NumericUpDown.Size = New System.Drawing.Size(111, 22)
        Call總點數小於1點數NumericUpDown.TabIndex = 316
        Call總點數小於1點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Call總點數小於1點數NumericUpDown.ThousandsSeparator = True
        Call總點數小於1點數NumericUpDown.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'Label266
        '
        Label266.AutoSize = True
        Label266.Location = New System.Drawing.Point(20, 196)
        Label266.Name = "Label266"
        Label266.Size = New System.Drawing.Size(89, 12)
        Label266.TabIndex = 315
        Label266.Text = "當買權點數小於"
        '
        'Call總點數大於1優先平價內CheckBox
        '
        Call總點數大於1優先平價內CheckBox.AutoSize = True
        Call總點數大於1優先平價內CheckBox.Checked = True
        Call總點數大於1優先平價內CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Call總點數大於1優先平價內CheckBox.Location = New System.Drawing.Point(1292, 156)
        Call總點數大於1優先平價內CheckBox.Name = "Call總點數大於1優先平價內CheckBox"
        Call總點數大於1優先平價內CheckBox.Size = New System.Drawing.Size(96, 16)
        Call總點數大於1優先平價內CheckBox.TabIndex = 314
        Call總點數大於1優先平價內CheckBox.Text = "優先平倉價內"
        Call總點數大於1優先平價內CheckBox.UseVisualStyleBackColor = True
        '
        'Call總點數大於1複合單CheckBox
        '
        Call總點數大於1複合單CheckBox.AutoSize = True
        Call總點數大於1複合單CheckBox.Location = New System.Drawing.Point(1394, 156)
        Call總點數大於1複合單CheckBox.Name = "Call總點數大於1複合單CheckBox"
        Call總點數大於1複合單CheckBox.Size = New System.Drawing.Size(72, 16)
        Call總點數大於1複合單CheckBox.TabIndex = 313
        Call總點數大於1複合單CheckBox.Text = "下複合單"
        Call總點數大於1複合單CheckBox.UseVisualStyleBackColor = True
        '
        'Call總點數大於1秒數NumericUpDown
        '
        Call總點數大於1秒數NumericUpDown.Location = New System.Drawing.Point(1213, 154)
        Call總點數大於1秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Call總點數大於1秒數NumericUpDown.Name = "Call總點數大於1秒數NumericUpDown"
        Call總點數大於1秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
    End Sub

End Class
