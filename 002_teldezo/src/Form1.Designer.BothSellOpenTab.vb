Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意:  以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        '
        'Label325
        '
        Me.Label325.Location = New System.Drawing.Point(293, 160)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(77, 12)
        Me.Label325.TabIndex = 406
        Me.Label325.Text = "時，賣側深至"
        '
        'CP比值平衡法不介於2上限NumericUpDown
        '
        Me.CP比值平衡法不介於2上限NumericUpDown.DecimalPlaces = 2
        Me.CP比值平衡法不介於2上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.CP比值平衡法不介於2上限NumericUpDown.Location = New System.Drawing.Point(205, 155)
        Me.CP比值平衡法不介於2上限NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.CP比值平衡法不介於2上限NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.CP比值平衡法不介於2上限NumericUpDown.Name = "CP比值平衡法不介於2上限NumericUpDown"
        Me.CP比值平衡法不介於2上限NumericUpDown.Size = New System.Drawing.Size(82, 22)
        Me.CP比值平衡法不介於2上限NumericUpDown.TabIndex = 405
        Me.CP比值平衡法不介於2上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP比值平衡法不介於2上限NumericUpDown.ThousandsSeparator = True
        Me.CP比值平衡法不介於2上限NumericUpDown.Value = New Decimal(New Integer() {65, 0, 0, 131072})
        '
        'CP比值平衡法不介於2下限NumericUpDown
        '
        Me.CP比值平衡法不介於2下限NumericUpDown.DecimalPlaces = 2
        Me.CP比值平衡法不介於2下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.CP比值平衡法不介於2下限NumericUpDown.Location = New System.Drawing.Point(108, 155)
        Me.CP比值平衡法不介於2下限NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.CP比值平衡法不介於2下限NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.CP比值平衡法不介於2下限NumericUpDown.Name = "CP比值平衡法不介於2下限NumericUpDown"
        Me.CP比值平衡法不介於2下限NumericUpDown.Size = New System.Drawing.Size(82, 22)
        Me.CP比值平衡法不介於2下限NumericUpDown.TabIndex = 404
        Me.CP比值平衡法不介於2下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP比值平衡法不介於2下限NumericUpDown.ThousandsSeparator = True
        Me.CP比值平衡法不介於2下限NumericUpDown.Value = New Decimal(New Integer() {35, 0, 0, 131072})
        '
        'CP比值平衡法不介於1優先平價內CheckBox
        '
        Me.CP比值平衡法不介於1優先平價內CheckBox.AutoSize = True
        Me.CP比值平衡法不介於1優先平價內CheckBox.Checked = True
        Me.CP比值平衡法不介於1優先平價內CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CP比值平衡法不介於1優先平價內CheckBox.Location = New System.Drawing.Point(1194, 125)
        Me.CP比值平衡法不介於1優先平價內CheckBox.Name = "CP比值平衡法不介於1優先平價內CheckBox"
        Me.CP比值平衡法不介於1優先平價內CheckBox.Size = New System.Drawing.Size(96, 16)
        Me.CP比值平衡法不介於1優先平價內CheckBox.TabIndex = 403
        Me.CP比值平衡法不介於1優先平價內CheckBox.Text = "優先平倉價內"
        Me.CP比值平衡法不介於1優先平價內CheckBox.UseVisualStyleBackColor = True
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Location = New System.Drawing.Point(1164, 128)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(17, 12)
        Me.Label320.TabIndex = 402
        Me.Label320.Text = "口"
        '
        'CP比值平衡法不介於1口數bNumericUpDown
        '
        Me.CP比值平衡法不介於1口數bNumericUpDown.Location = New System.Drawing.Point(1092, 123)
        Me.CP比值平衡法不介於1口數bNumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.CP比值平衡法不介於1口數bNumericUpDown.Name = "CP比值平衡法不介於1口數bNumericUpDown"
        Me.CP比值平衡法不介於1口數bNumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.CP比值平衡法不介於1口數bNumericUpDown.TabIndex = 401
        Me.CP比值平衡法不介於1口數bNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP比值平衡法不介於1口數bNumericUpDown.ThousandsSeparator = True
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Location = New System.Drawing.Point(1054, 128)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(29, 12)
        Me.Label319.TabIndex = 400
        Me.Label319.Text = "買進"
        '
        'CP比值平衡法不介於1價位bComboBox
        '
        Me.CP比值平衡法不介於1價位bComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CP比值平衡法不介於1價位bComboBox.FormattingEnabled = True
        Me.CP比值平衡法不介於1價位bComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.CP比值平衡法不介於1價位bComboBox.Location = New System.Drawing.Point(950, 123)
        Me.CP比值平衡法不介於1價位bComboBox.Name = "CP比值平衡法不介於1價位bComboBox"
        Me.CP比值平衡法不介於1價位bComboBox.Size = New System.Drawing.Size(92, 20)
        Me.CP比值平衡法不介於1價位bComboBox.TabIndex = 399
        '
        'CP比值平衡法不介於1檔位bComboBox
        '
        Me.CP比值平衡法不介於1檔位bComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CP比值平衡法不介於1檔位bComboBox.FormattingEnabled = True
        Me.CP比值平衡法不介於1檔位bComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.CP比值平衡法不介於1檔位bComboBox.Location = New System.Drawing.Point(803, 123)
        Me.CP比值平衡法不介於1檔位bComboBox.Name = "CP比值平衡法不介於1檔位bComboBox"
        Me.CP比值平衡法不介於1檔位bComboBox.Size = New System.Drawing.Size(132, 20)
        Me.CP比值平衡法不介於1檔位bComboBox.TabIndex = 398
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Location = New System.Drawing.Point(720, 128)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(77, 12)
        Me.Label318.TabIndex = 397
        Me.Label318.Text = "口及買側深至"
        '
        'CP比值平衡法不介於1口數aNumericUpDown
        '
        Me.CP比值平衡法不介於1口數aNumericUpDown.Location = New System.Drawing.Point(650, 123)
        Me.CP比值平衡法不介於1口數aNumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.CP比值平衡法不介於1口數aNumericUpDown.Name = "CP比值平衡法不介於1口數aNumericUpDown"
        Me.CP比值平衡法不介於1口數aNumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.CP比值平衡法不介於1口數aNumericUpDown.TabIndex = 396
        Me.CP比值平衡法不介於1口數aNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP比值平衡法不介於1口數aNumericUpDown.ThousandsSeparator = True
        Me.CP比值平衡法不介於1口數aNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Location = New System.Drawing.Point(615, 128)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(29, 12)
        Me.Label317.TabIndex = 395
        Me.Label317.Text = "賣出"
        '
        'CP比值平衡法不介於1檔位aComboBox
        '
        Me.CP比值平衡法不介於1檔位aComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CP比值平衡法不介於1檔位aComboBox.FormattingEnabled = True
        Me.CP比值平衡法不介於1檔位aComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.CP比值平衡法不介於1檔位aComboBox.Location = New System.Drawing.Point(376, 123)
        Me.CP比值平衡法不介於1檔位aComboBox.Name = "CP比值平衡法不介於1檔位aComboBox"
        Me.CP比值平衡法不介於1檔位aComboBox.Size = New System.Drawing.Size(132, 20)
        Me.CP比值平衡法不介於1檔位aComboBox.TabIndex = 394
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.Location = New System.Drawing.Point(293, 128)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(77, 12)
        Me.Label316.TabIndex = 393
        Me.Label316.Text = "時，賣側深至"
        '
        'CP比值平衡法不介於1上限NumericUpDown
        '
        Me.CP比值平衡法不介於1上限NumericUpDown.DecimalPlaces = 2
        Me.CP比值平衡法不介於1上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.CP比值平衡法不介於1上限NumericUpDown.Location = New System.Drawing.Point(205, 123)
        Me.CP比值平衡法不介於1上限NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.CP比值平衡法不介於1上限NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.CP比值平衡法不介於1上限NumericUpDown.Name = "CP比值平衡法不介於1上限NumericUpDown"
        Me.CP比值平衡法不介於1上限NumericUpDown.Size = New System.Drawing.Size(82, 22)
        Me.CP比值平衡法不介於1上限NumericUpDown.TabIndex = 392
        Me.CP比值平衡法不介於1上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP比值平衡法不介於1上限NumericUpDown.ThousandsSeparator = True
        Me.CP比值平衡法不介於1上限NumericUpDown.Value = New Decimal(New Integer() {6, 0, 0, 65536})
        '
        'CP比值平衡法不介於1下限NumericUpDown
        '
        Me.CP比值平衡法不介於1下限NumericUpDown.DecimalPlaces = 2
        Me.CP比值平衡法不介於1下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.CP比值平衡法不介於1下限NumericUpDown.Location = New System.Drawing.Point(108, 123)
        Me.CP比值平衡法不介於1下限NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.CP比值平衡法不介於1下限NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.CP比值平衡法不介於1下限NumericUpDown.Name = "CP比值平衡法不介於1下限NumericUpDown"
        Me.CP比值平衡法不介於1下限NumericUpDown.Size = New System.Drawing.Size(82, 22)
        Me.CP比值平衡法不介於1下限NumericUpDown.TabIndex = 391
        Me.CP比值平衡法不介於1下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP比值平衡法不介於1下限NumericUpDown.ThousandsSeparator = True
        Me.CP比值平衡法不介於1下限NumericUpDown.Value = New Decimal(New Integer() {4, 0, 0, 65536})
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Location = New System.Drawing.Point(52, 190)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(50, 12)
        Me.Label315.TabIndex = 390
        Me.Label315.Text = "3.不介於"
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.Location = New System.Drawing.Point(52, 160)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(50, 12)
        Me.Label314.TabIndex = 389
        Me.Label314.Text = "2.不介於"
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Location = New System.Drawing.Point(52, 128)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(50, 12)
        Me.Label313.TabIndex = 388
        Me.Label313.Text = "1.不介於"
        '
        'CP比值平衡法總開關CheckBox
        '
        Me.CP比值平衡法總開關CheckBox.AutoSize = True
        Me.CP比值平衡法總開關CheckBox.Location = New System.Drawing.Point(22, 21)
        Me.CP比值平衡法總開關CheckBox.Name = "CP比值平衡法總開關CheckBox"
        Me.CP比值平衡法總開關CheckBox.Size = New System.Drawing.Size(145, 16)
        Me.CP比值平衡法總開關CheckBox.TabIndex = 387
        Me.CP比值平衡法總開關CheckBox.Text = "總開關 (CP比值平衡法)"
        Me.CP比值平衡法總開關CheckBox.UseVisualStyleBackColor = True
        '
        'TextBox25
        '
        Me.TextBox25.Enabled = False
        Me.TextBox25.Location = New System.Drawing.Point(324, 43)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(352, 22)
        Me.TextBox25.TabIndex = 386
        Me.TextBox25.Visible = False
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(1080, 39)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(92, 12)
        Me.Label114.TabIndex = 380
        Me.Label114.Text = "秒 未成交則取消"
        '
        'CP比值平衡法日盤刪單秒數NumericUpDown
        '
        Me.CP比值平衡法日盤刪單秒數NumericUpDown.Location = New System.Drawing.Point(1010, 33)
        Me.CP比值平衡法日盤刪單秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.CP比值平衡法日盤刪單秒數NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CP比值平衡法日盤刪單秒數NumericUpDown.Name = "CP比值平衡法日盤刪單秒數NumericUpDown"
        Me.CP比值平衡法日盤刪單秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.CP比值平衡法日盤刪單秒數NumericUpDown.TabIndex = 379
        Me.CP比值平衡法日盤刪單秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP比值平衡法日盤刪單秒數NumericUpDown.ThousandsSeparator = True
        Me.CP比值平衡法日盤刪單秒數NumericUpDown.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'CP比值平衡法日盤刪單CheckBox
        '
        Me.CP比值平衡法日盤刪單CheckBox.AutoSize = True
        Me.CP比值平衡法日盤刪單CheckBox.Checked = True
        Me.CP比值平衡法日盤刪單CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CP比值平衡法日盤刪單CheckBox.Enabled = False
        Me.CP比值平衡法日盤刪單CheckBox.Location = New System.Drawing.Point(769, 36)
        Me.CP比值平衡法日盤刪單CheckBox.Name = "CP比值平衡法日盤刪單CheckBox"
        Me.CP比值平衡法日盤刪單CheckBox.Size = New System.Drawing.Size(240, 16)
        Me.CP比值平衡法日盤刪單CheckBox.TabIndex = 378
        Me.CP比值平衡法日盤刪單CheckBox.Text = "啟用追回，本策略刪單時間：每筆委託後"
        Me.CP比值平衡法日盤刪單CheckBox.UseVisualStyleBackColor = True
        '
        'CP比值平衡法ApplyButton
        '
        Me.CP比值平衡法ApplyButton.Location = New System.Drawing.Point(694, 14)
        Me.CP比值平衡法ApplyButton.Name = "CP比值平衡法ApplyButton"
        Me.CP比值平衡法ApplyButton.Size = New System.Drawing.Size(50, 23)
        Me.CP比值平衡法ApplyButton.TabIndex = 377
        Me.CP比值平衡法ApplyButton.Text = "APPLY"
        Me.CP比值平衡法ApplyButton.UseVisualStyleBackColor = True
        '
        'CP比值平衡法LoadButton
        '
        Me.CP比值平衡法LoadButton.Location = New System.Drawing.Point(624, 14)
        Me.CP比值平衡法LoadButton.Name = "CP比值平衡法LoadButton"
        Me.CP比值平衡法LoadButton.Size = New System.Drawing.Size(50, 23)
        Me.CP比值平衡法LoadButton.TabIndex = 376
        Me.CP比值平衡法LoadButton.Text = "LOAD"
        Me.CP比值平衡法LoadButton.UseVisualStyleBackColor = True
        '
        'CP比值平衡法SaveButton
        '
        Me.CP比值平衡法SaveButton.Location = New System.Drawing.Point(537, 14)
        Me.CP比值平衡法SaveButton.Name = "CP比值平衡法SaveButton"
        Me.CP比值平衡法SaveButton.Size = New System.Drawing.Size(69, 23)
        Me.CP比值平衡法SaveButton.TabIndex = 375
        Me.CP比值平衡法SaveButton.Text = "SAVE AS"
        Me.CP比值平衡法SaveButton.UseVisualStyleBackColor = True
        '
        'TabPage20
        '
        Me.TabPage20.Controls.Add(Me.Panel15)
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage20.Size = New System.Drawing.Size(1447, 255)
        Me.TabPage20.TabIndex = 13
        Me.TabPage20.Text = "雙賣建倉"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'Panel15
        '
        Me.Panel15.AutoScroll = True
        Me.Panel15.AutoScrollMinSize = New System.Drawing.Size(1400, 380)
        Me.Panel15.Controls.Add(Me.Label565)
        Me.Panel15.Controls.Add(Me.Label564)
        Me.Panel15.Controls.Add(Me.雙賣建倉時間價值小於秒NumericUpDown)
        Me.Panel15.Controls.Add(Me.雙賣建倉時間價值大於秒NumericUpDown)
        Me.Panel15.Controls.Add(Me.Label563)
        Me.Panel15.Controls.Add(Me.Label562)
        Me.Panel15.Controls.Add(Me.雙賣建倉時間價值小於值NumericUpDown)
        Me.Panel15.Controls.Add(Me.雙賣建倉時間價值大於值NumericUpDown)
        Me.Panel15.Controls.Add(Me.雙賣建倉時間價值小於CheckBox)
        Me.Panel15.Controls.Add(Me.雙賣建倉時間價值大於CheckBox)
        Me.Panel15.Controls.Add(Me.Label364)
        Me.Panel15.Controls.Add(Me.Label192)
        Me.Panel15.Controls.Add(Me.Label350)
        Me.Panel15.Controls.Add(Me.Label111)
        Me.Panel15.Controls.Add(Me.Label191)
        Me.Panel15.Controls.Add(Me.Label193)
        Me.Panel15.Controls.Add(Me.Label208)
        Me.Panel15.Controls.Add(Me.Label341)
        Me.Panel15.Controls.Add(Me.Label523)
        Me.Panel15.Controls.Add(Me.Label522)
        Me.Panel15.Controls.Add(Me.雙賣建倉定時啟動3CheckBox)
        Me.Panel15.Controls.Add(Me.雙賣建倉預約時間3DateTimePicker)
        Me.Panel15.Controls.Add(Me.GroupBox28)
        Me.Panel15.Controls.Add(Me.雙賣建倉定時啟動2CheckBox)
        Me.Panel15.Controls.Add(Me.雙賣建倉定時啟動1CheckBox)
        Me.Panel15.Controls.Add(Me.雙賣建倉重啟總開關狀態ComboBox)
        Me.Panel15.Controls.Add(Me.Label381)
        Me.Panel15.Controls.Add(Me.GroupBox18)
        Me.Panel15.Controls.Add(Me.雙賣建倉完畢啟動CheckBox)
        Me.Panel15.Controls.Add(Me.雙賣建倉預約時間2DateTimePicker)
        Me.Panel15.Controls.Add(Me.雙賣建倉預約時間1DateTimePicker)
        Me.Panel15.Controls.Add(Me.Label348)
        Me.Panel15.Controls.Add(Me.雙賣建倉點數均高點NumericUpDown)
        Me.Panel15.Controls.Add(Me.雙賣建倉點數均高CheckBox)
        Me.Panel15.Controls.Add(Me.Label347)
        Me.Panel15.Controls.Add(Me.雙賣建倉保證金不足CheckBox)
        Me.Panel15.Controls.Add(Me.Label346)
        Me.Panel15.Controls.Add(Me.雙賣建倉秒數NumericUpDown)
        Me.Panel15.Controls.Add(Me.Label383)
        Me.Panel15.Controls.Add(Me.雙賣建倉口數NumericUpDown)
        Me.Panel15.Controls.Add(Me.Label384)
        Me.Panel15.Controls.Add(Me.GroupBox17)
        Me.Panel15.Controls.Add(Me.Label525)
        Me.Panel15.Controls.Add(Me.GroupBox16)
        Me.Panel15.Controls.Add(Me.Label527)
        Me.Panel15.Controls.Add(Me.雙賣建倉價位ComboBox)
        Me.Panel15.Controls.Add(Me.Label528)
        Me.Panel15.Controls.Add(Me.雙賣建倉立即啟動CheckBox)
        Me.Panel15.Controls.Add(Me.雙賣建倉總開關CheckBox)
        Me.Panel15.Controls.Add(Me.雙賣建倉ApplyButton)
        Me.Panel15.Controls.Add(Me.雙賣建倉LoadButton)
        Me.Panel15.Controls.Add(Me.雙賣建倉SaveButton)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel15.Location = New System.Drawing.Point(3, 3)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(1441, 249)
        Me.Panel15.TabIndex = 6
        '
        'Label565
        '
        Me.Label565.AutoSize = True
        Me.Label565.Location = New System.Drawing.Point(765, 340)
        Me.Label565.Name = "Label565"
        Me.Label565.Size = New System.Drawing.Size(17, 12)
        Me.Label565.TabIndex = 528
        Me.Label565.Text = "秒"
        '
        'Label564
        '
        Me.Label564.AutoSize = True
        Me.Label564.Location = New System.Drawing.Point(765, 317)
        Me.Label564.Name = "Label564"
        Me.Label564.Size = New System.Drawing.Size(17, 12)
        Me.Label564.TabIndex = 527
        Me.Label564.Text = "秒"
        '
        '雙賣建倉時間價值小於秒NumericUpDown
        '
        Me.雙賣建倉時間價值小於秒NumericUpDown.Location = New System.Drawing.Point(695, 336)
        Me.雙賣建倉時間價值小於秒NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.雙賣建倉時間價值小於秒NumericUpDown.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.雙賣建倉時間價值小於秒NumericUpDown.Name = "雙賣建倉時間價值小於秒NumericUpDown"
        Me.雙賣建倉時間價值小於秒NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.雙賣建倉時間價值小於秒NumericUpDown.TabIndex = 526
        Me.雙賣建倉時間價值小於秒NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.雙賣建倉時間價值小於秒NumericUpDown.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        '雙賣建倉時間價值大於秒NumericUpDown
        '
        Me.雙賣建倉時間價值大於秒NumericUpDown.Location = New System.Drawing.Point(695, 311)
        Me.雙賣建倉時間價值大於秒NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.雙賣建倉時間價值大於秒NumericUpDown.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.雙賣建倉時間價值大於秒NumericUpDown.Name = "雙賣建倉時間價值大於秒NumericUpDown"
        Me.雙賣建倉時間價值大於秒NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.雙賣建倉時間價值大於秒NumericUpDown.TabIndex = 525
        Me.雙賣建倉時間價值大於秒NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.雙賣建倉時間價值大於秒NumericUpDown.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        'Label563
        '
        Me.Label563.AutoSize = True
        Me.Label563.Location = New System.Drawing.Point(624, 340)
        Me.Label563.Name = "Label563"
        Me.Label563.Size = New System.Drawing.Size(65, 12)
        Me.Label563.TabIndex = 524
        Me.Label563.Text = "且持續維持"
        '
        'Label562
        '
        Me.Label562.AutoSize = True
        Me.Label562.Location = New System.Drawing.Point(624, 317)
        Me.Label562.Name = "Label562"
        Me.Label562.Size = New System.Drawing.Size(65, 12)
        Me.Label562.TabIndex = 523
        Me.Label562.Text = "且持續維持"
        '
        '雙賣建倉時間價值小於值NumericUpDown
        '
        Me.雙賣建倉時間價值小於值NumericUpDown.DecimalPlaces = 1
        Me.雙賣建倉時間價值小於值NumericUpDown.Location = New System.Drawing.Point(526, 336)
        Me.雙賣建倉時間價值小於值NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.雙賣建倉時間價值小於值NumericUpDown.Name = "雙賣建倉時間價值小於值NumericUpDown"
        Me.雙賣建倉時間價值小於值NumericUpDown.Size = New System.Drawing.Size(92, 22)
        Me.雙賣建倉時間價值小於值NumericUpDown.TabIndex = 522
        Me.雙賣建倉時間價值小於值NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.雙賣建倉時間價值小於值NumericUpDown.ThousandsSeparator = True
        '
        '雙賣建倉時間價值大於值NumericUpDown
        '
        Me.雙賣建倉時間價值大於值NumericUpDown.DecimalPlaces = 1
        Me.雙賣建倉時間價值大於值NumericUpDown.Location = New System.Drawing.Point(526, 311)
        Me.雙賣建倉時間價值大於值NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.雙賣建倉時間價值大於值NumericUpDown.Name = "雙賣建倉時間價值大於值NumericUpDown"
        Me.雙賣建倉時間價值大於值NumericUpDown.Size = New System.Drawing.Size(92, 22)
        Me.雙賣建倉時間價值大於值NumericUpDown.TabIndex = 521
        Me.雙賣建倉時間價值大於值NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.雙賣建倉時間價值大於值NumericUpDown.ThousandsSeparator = True
        Me.雙賣建倉時間價值大於值NumericUpDown.Value = New Decimal(New Integer() {999999, 0, 0, 0})
        '
        '雙賣建倉時間價值小於CheckBox
        '
        Me.雙賣建倉時間價值小於CheckBox.AutoSize = True
        Me.雙賣建倉時間價值小於CheckBox.Location = New System.Drawing.Point(437, 339)
        Me.雙賣建倉時間價值小於CheckBox.Name = "雙賣建倉時間價值小於CheckBox"
        Me.雙賣建倉時間價值小於CheckBox.Size = New System.Drawing.Size(84, 16)
        Me.雙賣建倉時間價值小於CheckBox.TabIndex = 520
        Me.雙賣建倉時間價值小於CheckBox.Text = "時間價值 < "
        Me.雙賣建倉時間價值小於CheckBox.UseVisualStyleBackColor = True
        '
        '雙賣建倉時間價值大於CheckBox
        '
        Me.雙賣建倉時間價值大於CheckBox.AutoSize = True
        Me.雙賣建倉時間價值大於CheckBox.Location = New System.Drawing.Point(437, 315)
        Me.雙賣建倉時間價值大於CheckBox.Name = "雙賣建倉時間價值大於CheckBox"
        Me.雙賣建倉時間價值大於CheckBox.Size = New System.Drawing.Size(84, 16)
        Me.雙賣建倉時間價值大於CheckBox.TabIndex = 519
        Me.雙賣建倉時間價值大於CheckBox.Text = "時間價值 > "
        Me.雙賣建倉時間價值大於CheckBox.UseVisualStyleBackColor = True
        '
        'Label364
        '
        Me.Label364.AutoSize = True
        Me.Label364.ForeColor = System.Drawing.Color.Blue
        Me.Label364.Location = New System.Drawing.Point(423, 294)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(98, 12)
        Me.Label364.TabIndex = 518
        Me.Label364.Text = "4.觸發型啟動條件"
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label192.Location = New System.Drawing.Point(1136, 64)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(2, 300)
        Me.Label192.TabIndex = 517
        '
        'Label350
        '
        Me.Label350.AutoSize = True
        Me.Label350.Location = New System.Drawing.Point(453, 271)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(254, 12)
        Me.Label350.TabIndex = 516
        Me.Label350.Text = "   （可設定多組時間，定時自動啟動建倉邏輯）"
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label111.Location = New System.Drawing.Point(414, 202)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(2, 162)
        Me.Label111.TabIndex = 502
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.ForeColor = System.Drawing.Color.Blue
        Me.Label191.Location = New System.Drawing.Point(423, 210)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(158, 12)
        Me.Label191.TabIndex = 501
        Me.Label191.Text = "3.預約啟動時段（定時建倉）"
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.ForeColor = System.Drawing.Color.Blue
        Me.Label193.Location = New System.Drawing.Point(30, 210)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(86, 12)
        Me.Label193.TabIndex = 499
        Me.Label193.Text = "2.停止條件設定"
        '
        'Label208
        '
        Me.Label208.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label208.Location = New System.Drawing.Point(1, 200)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(1136, 2)
        Me.Label208.TabIndex = 498
        '
        'Label341
        '
        Me.Label341.AutoSize = True
        Me.Label341.ForeColor = System.Drawing.Color.Blue
        Me.Label341.Location = New System.Drawing.Point(30, 70)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(86, 12)
        Me.Label341.TabIndex = 494
        Me.Label341.Text = "1.啟動條件設定"
        '
        'Label523
        '
        Me.Label523.AutoSize = True
        Me.Label523.Location = New System.Drawing.Point(820, 14)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(248, 12)
        Me.Label523.TabIndex = 493
        Me.Label523.Text = "註:當本策略啟動時，系統會自動關閉其他策略"
        '
        'Label522
        '
        Me.Label522.BackColor = System.Drawing.Color.Orange
        Me.Label522.Location = New System.Drawing.Point(1, 60)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(1200, 4)
        Me.Label522.TabIndex = 492
        '
        '雙賣建倉定時啟動3CheckBox
        '
        Me.雙賣建倉定時啟動3CheckBox.AutoSize = True
        Me.雙賣建倉定時啟動3CheckBox.Location = New System.Drawing.Point(911, 240)
        Me.雙賣建倉定時啟動3CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙賣建倉定時啟動3CheckBox.Name = "雙賣建倉定時啟動3CheckBox"
        Me.雙賣建倉定時啟動3CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.雙賣建倉定時啟動3CheckBox.TabIndex = 457
        Me.雙賣建倉定時啟動3CheckBox.Text = "定時啟動"
        Me.雙賣建倉定時啟動3CheckBox.UseVisualStyleBackColor = True
        '
        '雙賣建倉預約時間3DateTimePicker
        '
        Me.雙賣建倉預約時間3DateTimePicker.CustomFormat = "HH:mm:ss"
        Me.雙賣建倉預約時間3DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.雙賣建倉預約時間3DateTimePicker.Location = New System.Drawing.Point(983, 236)
        Me.雙賣建倉預約時間3DateTimePicker.Name = "雙賣建倉預約時間3DateTimePicker"
        Me.雙賣建倉預約時間3DateTimePicker.ShowUpDown = True
        Me.雙賣建倉預約時間3DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.雙賣建倉預約時間3DateTimePicker.TabIndex = 456
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.Label343)
        Me.GroupBox28.Controls.Add(Me.Label344)
        Me.GroupBox28.Controls.Add(Me.雙賣建倉保證金不足趴NumericUpDown)
        Me.GroupBox28.Controls.Add(Me.Label345)
        Me.GroupBox28.Controls.Add(Me.雙賣建倉保證金不足趴RadioButton)
        Me.GroupBox28.Controls.Add(Me.雙賣建倉保證金不足錢RadioButton)
        Me.GroupBox28.Controls.Add(Me.雙賣建倉保證金不足錢NumericUpDown)
        Me.GroupBox28.Location = New System.Drawing.Point(142, 226)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(180, 80)
        Me.GroupBox28.TabIndex = 454
        Me.GroupBox28.TabStop = False
        '
        'Label343
        '
        Me.Label343.AutoSize = True
        Me.Label343.Location = New System.Drawing.Point(30, 51)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(53, 12)
        Me.Label343.TabIndex = 396
        Me.Label343.Text = "權益總值"
        '
        'Label344
        '
        Me.Label344.AutoSize = True
        Me.Label344.Location = New System.Drawing.Point(162, 51)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(14, 12)
        Me.Label344.TabIndex = 397
        Me.Label344.Text = "%"
        '
        '雙賣建倉保證金不足趴NumericUpDown
        '
        Me.雙賣建倉保證金不足趴NumericUpDown.Location = New System.Drawing.Point(92, 45)
        Me.雙賣建倉保證金不足趴NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.雙賣建倉保證金不足趴NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.雙賣建倉保證金不足趴NumericUpDown.Name = "雙賣建倉保證金不足趴NumericUpDown"
        Me.雙賣建倉保證金不足趴NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.雙賣建倉保證金不足趴NumericUpDown.TabIndex = 396
        Me.雙賣建倉保證金不足趴NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.雙賣建倉保證金不足趴NumericUpDown.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label345
        '
        Me.Label345.AutoSize = True
        Me.Label345.Location = New System.Drawing.Point(161, 23)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(17, 12)
        Me.Label345.TabIndex = 203
        Me.Label345.Text = "元"
        '
        '雙賣建倉保證金不足趴RadioButton
        '
        Me.雙賣建倉保證金不足趴RadioButton.AutoSize = True
        Me.雙賣建倉保證金不足趴RadioButton.Checked = True
        Me.雙賣建倉保證金不足趴RadioButton.Location = New System.Drawing.Point(7, 50)
        Me.雙賣建倉保證金不足趴RadioButton.Name = "雙賣建倉保證金不足趴RadioButton"
        Me.雙賣建倉保證金不足趴RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.雙賣建倉保證金不足趴RadioButton.TabIndex = 202
        Me.雙賣建倉保證金不足趴RadioButton.TabStop = True
        Me.雙賣建倉保證金不足趴RadioButton.UseVisualStyleBackColor = True
        '
        '雙賣建倉保證金不足錢RadioButton
        '
        Me.雙賣建倉保證金不足錢RadioButton.AutoSize = True
        Me.雙賣建倉保證金不足錢RadioButton.Location = New System.Drawing.Point(7, 21)
        Me.雙賣建倉保證金不足錢RadioButton.Name = "雙賣建倉保證金不足錢RadioButton"
        Me.雙賣建倉保證金不足錢RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.雙賣建倉保證金不足錢RadioButton.TabIndex = 201
        Me.雙賣建倉保證金不足錢RadioButton.UseVisualStyleBackColor = True
        '
        '雙賣建倉保證金不足錢NumericUpDown
        '
        Me.雙賣建倉保證金不足錢NumericUpDown.Location = New System.Drawing.Point(25, 17)
        Me.雙賣建倉保證金不足錢NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.雙賣建倉保證金不足錢NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.雙賣建倉保證金不足錢NumericUpDown.Name = "雙賣建倉保證金不足錢NumericUpDown"
        Me.雙賣建倉保證金不足錢NumericUpDown.Size = New System.Drawing.Size(131, 22)
        Me.雙賣建倉保證金不足錢NumericUpDown.TabIndex = 200
        Me.雙賣建倉保證金不足錢NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.雙賣建倉保證金不足錢NumericUpDown.ThousandsSeparator = True
        Me.雙賣建倉保證金不足錢NumericUpDown.Value = New Decimal(New Integer() {300000, 0, 0, 0})
        '
        '雙賣建倉定時啟動2CheckBox
        '
        Me.雙賣建倉定時啟動2CheckBox.AutoSize = True
        Me.雙賣建倉定時啟動2CheckBox.Checked = True
        Me.雙賣建倉定時啟動2CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.雙賣建倉定時啟動2CheckBox.Location = New System.Drawing.Point(673, 240)
        Me.雙賣建倉定時啟動2CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙賣建倉定時啟動2CheckBox.Name = "雙賣建倉定時啟動2CheckBox"
        Me.雙賣建倉定時啟動2CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.雙賣建倉定時啟動2CheckBox.TabIndex = 416
        Me.雙賣建倉定時啟動2CheckBox.Text = "定時啟動"
        Me.雙賣建倉定時啟動2CheckBox.UseVisualStyleBackColor = True
        '
        '雙賣建倉定時啟動1CheckBox
        '
        Me.雙賣建倉定時啟動1CheckBox.AutoSize = True
        Me.雙賣建倉定時啟動1CheckBox.Checked = True
        Me.雙賣建倉定時啟動1CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.雙賣建倉定時啟動1CheckBox.Location = New System.Drawing.Point(437, 240)
        Me.雙賣建倉定時啟動1CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙賣建倉定時啟動1CheckBox.Name = "雙賣建倉定時啟動1CheckBox"
        Me.雙賣建倉定時啟動1CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.雙賣建倉定時啟動1CheckBox.TabIndex = 415
        Me.雙賣建倉定時啟動1CheckBox.Text = "定時啟動"
        Me.雙賣建倉定時啟動1CheckBox.UseVisualStyleBackColor = True
        '
        '雙賣建倉重啟總開關狀態ComboBox
        '
        Me.雙賣建倉重啟總開關狀態ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.雙賣建倉重啟總開關狀態ComboBox.FormattingEnabled = True
        Me.雙賣建倉重啟總開關狀態ComboBox.Items.AddRange(New Object() {"不執行", "執行", "維持重啟前狀態"})
        Me.雙賣建倉重啟總開關狀態ComboBox.Location = New System.Drawing.Point(363, 17)
        Me.雙賣建倉重啟總開關狀態ComboBox.Name = "雙賣建倉重啟總開關狀態ComboBox"
        Me.雙賣建倉重啟總開關狀態ComboBox.Size = New System.Drawing.Size(135, 20)
        Me.雙賣建倉重啟總開關狀態ComboBox.TabIndex = 414
        '
        'Label381
        '
        Me.Label381.AutoSize = True
        Me.Label381.Location = New System.Drawing.Point(232, 22)
        Me.Label381.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(113, 12)
        Me.Label381.TabIndex = 413
        Me.Label381.Text = "程式啟動時，總開關"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.雙賣建倉完畢啟動雙買建倉CheckBox)
        Me.GroupBox18.Controls.Add(Me.雙賣建倉完畢啟動閃電清倉CheckBox)
        Me.GroupBox18.Controls.Add(Me.雙賣建倉完畢啟動指定清倉3CheckBox)
        Me.GroupBox18.Controls.Add(Me.雙賣建倉完畢啟動指定清倉2CheckBox)
        Me.GroupBox18.Controls.Add(Me.雙賣建倉完畢啟動指定清倉1CheckBox)
        Me.GroupBox18.Controls.Add(Me.雙賣建倉完畢啟動穩步清倉CheckBox)
        Me.GroupBox18.Controls.Add(Me.雙賣建倉完畢啟動保證金回收2CheckBox)
        Me.GroupBox18.Controls.Add(Me.雙賣建倉完畢啟動保證金回收1CheckBox)
        Me.GroupBox18.Controls.Add(Me.雙賣建倉完畢啟動Put總點數管控CheckBox)
        Me.GroupBox18.Controls.Add(Me.雙賣建倉完畢啟動Call總點數管控CheckBox)
        Me.GroupBox18.Controls.Add(Me.雙賣建倉完畢啟動CP比值平衡法CheckBox)
        Me.GroupBox18.Location = New System.Drawing.Point(1162, 107)
        Me.GroupBox18.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox18.Size = New System.Drawing.Size(230, 149)
        Me.GroupBox18.TabIndex = 412
        Me.GroupBox18.TabStop = False
        '
        '雙賣建倉完畢啟動雙買建倉CheckBox
        '
        Me.雙賣建倉完畢啟動雙買建倉CheckBox.AutoSize = True
        Me.雙賣建倉完畢啟動雙買建倉CheckBox.Location = New System.Drawing.Point(136, 95)
        Me.雙賣建倉完畢啟動雙買建倉CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙賣建倉完畢啟動雙買建倉CheckBox.Name = "雙賣建倉完畢啟動雙買建倉CheckBox"
        Me.雙賣建倉完畢啟動雙買建倉CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.雙賣建倉完畢啟動雙買建倉CheckBox.TabIndex = 10
        Me.雙賣建倉完畢啟動雙買建倉CheckBox.Text = "雙買建倉"
        Me.雙賣建倉完畢啟動雙買建倉CheckBox.UseVisualStyleBackColor = True
        '
        '雙賣建倉完畢啟動閃電清倉CheckBox
        '
        Me.雙賣建倉完畢啟動閃電清倉CheckBox.AutoSize = True
        Me.雙賣建倉完畢啟動閃電清倉CheckBox.Location = New System.Drawing.Point(136, 75)
        Me.雙賣建倉完畢啟動閃電清倉CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙賣建倉完畢啟動閃電清倉CheckBox.Name = "雙賣建倉完畢啟動閃電清倉CheckBox"
        Me.雙賣建倉完畢啟動閃電清倉CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.雙賣建倉完畢啟動閃電清倉CheckBox.TabIndex = 9
        Me.雙賣建倉完畢啟動閃電清倉CheckBox.Text = "閃電清倉"
        Me.雙賣建倉完畢啟動閃電清倉CheckBox.UseVisualStyleBackColor = True
        '
        '雙賣建倉完畢啟動指定清倉3CheckBox
        '
        Me.雙賣建倉完畢啟動指定清倉3CheckBox.AutoSize = True
        Me.雙賣建倉完畢啟動指定清倉3CheckBox.Location = New System.Drawing.Point(136, 55)
        Me.雙賣建倉完畢啟動指定清倉3CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙賣建倉完畢啟動指定清倉3CheckBox.Name = "雙賣建倉完畢啟動指定清倉3CheckBox"
        Me.雙賣建倉完畢啟動指定清倉3CheckBox.Size = New System.Drawing.Size(84, 16)
        Me.雙賣建倉完畢啟動指定清倉3CheckBox.TabIndex = 8
        Me.雙賣建倉完畢啟動指定清倉3CheckBox.Text = "指定清倉3*"
        Me.雙賣建倉完畢啟動指定清倉3CheckBox.UseVisualStyleBackColor = True
        '
        '雙賣建倉完畢啟動指定清倉2CheckBox
        '
        Me.雙賣建倉完畢啟動指定清倉2CheckBox.AutoSize = True
        Me.雙賣建倉完畢啟動指定清倉2CheckBox.Location = New System.Drawing.Point(136, 35)
        Me.雙賣建倉完畢啟動指定清倉2CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙賣建倉完畢啟動指定清倉2CheckBox.Name = "雙賣建倉完畢啟動指定清倉2CheckBox"
        Me.雙賣建倉完畢啟動指定清倉2CheckBox.Size = New System.Drawing.Size(84, 16)
        Me.雙賣建倉完畢啟動指定清倉2CheckBox.TabIndex = 7
        Me.雙賣建倉完畢啟動指定清倉2CheckBox.Text = "指定清倉2*"
        Me.雙賣建倉完畢啟動指定清倉2CheckBox.UseVisualStyleBackColor = True
        '
        '雙賣建倉完畢啟動指定清倉1CheckBox
        '
        Me.雙賣建倉完畢啟動指定清倉1CheckBox.AutoSize = True
        Me.雙賣建倉完畢啟動指定清倉1CheckBox.Location = New System.Drawing.Point(136, 15)
        Me.雙賣建倉完畢啟動指定清倉1CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙賣建倉完畢啟動指定清倉1CheckBox.Name = "雙賣建倉完畢啟動指定清倉1CheckBox"
        Me.雙賣建倉完畢啟動指定清倉1CheckBox.Size = New System.Drawing.Size(84, 16)
        Me.雙賣建倉完畢啟動指定清倉1CheckBox.TabIndex = 6
        Me.雙賣建倉完畢啟動指定清倉1CheckBox.Text = "指定清倉1*"
        Me.雙賣建倉完畢啟動指定清倉1CheckBox.UseVisualStyleBackColor = True
        '
        '雙賣建倉完畢啟動穩步清倉CheckBox
        '
        Me.雙賣建倉完畢啟動穩步清倉CheckBox.AutoSize = True
        Me.雙賣建倉完畢啟動穩步清倉CheckBox.Checked = True
        Me.雙賣建倉完畢啟動穩步清倉CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.雙賣建倉完畢啟動穩步清倉CheckBox.Location = New System.Drawing.Point(8, 118)
        Me.雙賣建倉完畢啟動穩步清倉CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙賣建倉完畢啟動穩步清倉CheckBox.Name = "雙賣建倉完畢啟動穩步清倉CheckBox"
        Me.雙賣建倉完畢啟動穩步清倉CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.雙賣建倉完畢啟動穩步清倉CheckBox.TabIndex = 5
        Me.雙賣建倉完畢啟動穩步清倉CheckBox.Text = "穩步清倉"
        Me.雙賣建倉完畢啟動穩步清倉CheckBox.UseVisualStyleBackColor = True
        '
        '雙賣建倉完畢啟動保證金回收2CheckBox
        '
        Me.雙賣建倉完畢啟動保證金回收2CheckBox.AutoSize = True
        Me.雙賣建倉完畢啟動保證金回收2CheckBox.Location = New System.Drawing.Point(8, 97)
        Me.雙賣建倉完畢啟動保證金回收2CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙賣建倉完畢啟動保證金回收2CheckBox.Name = "雙賣建倉完畢啟動保證金回收2CheckBox"
        Me.雙賣建倉完畢啟動保證金回收2CheckBox.Size = New System.Drawing.Size(90, 16)
        Me.雙賣建倉完畢啟動保證金回收2CheckBox.TabIndex = 4
        Me.雙賣建倉完畢啟動保證金回收2CheckBox.Text = "保證金回收2"
        Me.雙賣建倉完畢啟動保證金回收2CheckBox.UseVisualStyleBackColor = True
        '
        '雙賣建倉完畢啟動保證金回收1CheckBox
        '
        Me.雙賣建倉完畢啟動保證金回收1CheckBox.AutoSize = True
        Me.雙賣建倉完畢啟動保證金回收1CheckBox.Location = New System.Drawing.Point(8, 76)
        Me.雙賣建倉完畢啟動保證金回收1CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙賣建倉完畢啟動保證金回收1CheckBox.Name = "雙賣建倉完畢啟動保證金回收1CheckBox"
        Me.雙賣建倉完畢啟動保證金回收1CheckBox.Size = New System.Drawing.Size(90, 16)
        Me.雙賣建倉完畢啟動保證金回收1CheckBox.TabIndex = 3
        Me.雙賣建倉完畢啟動保證金回收1CheckBox.Text = "保證金回收1"
        Me.雙賣建倉完畢啟動保證金回收1CheckBox.UseVisualStyleBackColor = True
        '
        '雙賣建倉完畢啟動Put總點數管控CheckBox
        '
        Me.雙賣建倉完畢啟動Put總點數管控CheckBox.AutoSize = True
        Me.雙賣建倉完畢啟動Put總點數管控CheckBox.Location = New System.Drawing.Point(8, 55)
        Me.雙賣建倉完畢啟動Put總點數管控CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙賣建倉完畢啟動Put總點數管控CheckBox.Name = "雙賣建倉完畢啟動Put總點數管控CheckBox"
        Me.雙賣建倉完畢啟動Put總點數管控CheckBox.Size = New System.Drawing.Size(99, 16)
        Me.雙賣建倉完畢啟動Put總點數管控CheckBox.TabIndex = 2
        Me.雙賣建倉完畢啟動Put總點數管控CheckBox.Text = "Put總點數管控"
        Me.雙賣建倉完畢啟動Put總點數管控CheckBox.UseVisualStyleBackColor = True
        '
        '雙賣建倉完畢啟動Call總點數管控CheckBox
        '
        Me.雙賣建倉完畢啟動Call總點數管控CheckBox.AutoSize = True
        Me.雙賣建倉完畢啟動Call總點數管控CheckBox.Location = New System.Drawing.Point(8, 34)
        Me.雙賣建倉完畢啟動Call總點數管控CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙賣建倉完畢啟動Call總點數管控CheckBox.Name = "雙賣建倉完畢啟動Call總點數管控CheckBox"
        Me.雙賣建倉完畢啟動Call總點數管控CheckBox.Size = New System.Drawing.Size(103, 16)
        Me.雙賣建倉完畢啟動Call總點數管控CheckBox.TabIndex = 1
        Me.雙賣建倉完畢啟動Call總點數管控CheckBox.Text = "Call總點數管控"
        Me.雙賣建倉完畢啟動Call總點數管控CheckBox.UseVisualStyleBackColor = True
        '
        '雙賣建倉完畢啟動CP比值平衡法CheckBox
        '
        Me.雙賣建倉完畢啟動CP比值平衡法CheckBox.AutoSize = True
        Me.雙賣建倉完畢啟動CP比值平衡法CheckBox.Checked = True
        Me.雙賣建倉完畢啟動CP比值平衡法CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.雙賣建倉完畢啟動CP比值平衡法CheckBox.Location = New System.Drawing.Point(8, 14)
        Me.雙賣建倉完畢啟動CP比值平衡法CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙賣建倉完畢啟動CP比值平衡法CheckBox.Name = "雙賣建倉完畢啟動CP比值平衡法CheckBox"
        Me.雙賣建倉完畢啟動CP比值平衡法CheckBox.Size = New System.Drawing.Size(104, 16)
        Me.雙賣建倉完畢啟動CP比值平衡法CheckBox.TabIndex = 0
        Me.雙賣建倉完畢啟動CP比值平衡法CheckBox.Text = "C/P 比值平衡法"
        Me.雙賣建倉完畢啟動CP比值平衡法CheckBox.UseVisualStyleBackColor = True
        '
        '雙賣建倉完畢啟動CheckBox
        '
        Me.雙賣建倉完畢啟動CheckBox.AutoSize = True
        Me.雙賣建倉完畢啟動CheckBox.Checked = True
        Me.雙賣建倉完畢啟動CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.雙賣建倉完畢啟動CheckBox.ForeColor = System.Drawing.Color.Blue
        Me.雙賣建倉完畢啟動CheckBox.Location = New System.Drawing.Point(1143, 70)
        Me.雙賣建倉完畢啟動CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙賣建倉完畢啟動CheckBox.Name = "雙賣建倉完畢啟動CheckBox"
        Me.雙賣建倉完畢啟動CheckBox.Size = New System.Drawing.Size(249, 28)
        Me.雙賣建倉完畢啟動CheckBox.TabIndex = 411
        Me.雙賣建倉完畢啟動CheckBox.Text = "5.建倉完成後，自動開啟以下功能總開關：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(有*號的策略將同步打開立即啟動)"
        Me.雙賣建倉完畢啟動CheckBox.UseVisualStyleBackColor = True
        '
        '雙賣建倉預約時間2DateTimePicker
        '
        Me.雙賣建倉預約時間2DateTimePicker.CustomFormat = "HH:mm:ss"
        Me.雙賣建倉預約時間2DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.雙賣建倉預約時間2DateTimePicker.Location = New System.Drawing.Point(745, 236)
        Me.雙賣建倉預約時間2DateTimePicker.Name = "雙賣建倉預約時間2DateTimePicker"
        Me.雙賣建倉預約時間2DateTimePicker.ShowUpDown = True
        Me.雙賣建倉預約時間2DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.雙賣建倉預約時間2DateTimePicker.TabIndex = 408
        '
        '雙賣建倉預約時間1DateTimePicker
        '
        Me.雙賣建倉預約時間1DateTimePicker.CustomFormat = "HH:mm:ss"
        Me.雙賣建倉預約時間1DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.雙賣建倉預約時間1DateTimePicker.Location = New System.Drawing.Point(509, 236)
        Me.雙賣建倉預約時間1DateTimePicker.Name = "雙賣建倉預約時間1DateTimePicker"
        Me.雙賣建倉預約時間1DateTimePicker.ShowUpDown = True
        Me.雙賣建倉預約時間1DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.雙賣建倉預約時間1DateTimePicker.TabIndex = 407
        '
        'Label348
        '
        Me.Label348.AutoSize = True
        Me.Label348.Location = New System.Drawing.Point(307, 320)
        Me.Label348.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(101, 12)
        Me.Label348.TabIndex = 403
        Me.Label348.Text = "點時，結束作業。"
        '
        '雙賣建倉點數均高點NumericUpDown
        '
        Me.雙賣建倉點數均高點NumericUpDown.DecimalPlaces = 2
        Me.雙賣建倉點數均高點NumericUpDown.Location = New System.Drawing.Point(189, 315)
        Me.雙賣建倉點數均高點NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.雙賣建倉點數均高點NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.雙賣建倉點數均高點NumericUpDown.Name = "雙賣建倉點數均高點NumericUpDown"
        Me.雙賣建倉點數均高點NumericUpDown.Size = New System.Drawing.Size(110, 22)
        Me.雙賣建倉點數均高點NumericUpDown.TabIndex = 402
        Me.雙賣建倉點數均高點NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.雙賣建倉點數均高點NumericUpDown.ThousandsSeparator = True
        Me.雙賣建倉點數均高點NumericUpDown.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        '雙賣建倉點數均高CheckBox
        '
        Me.雙賣建倉點數均高CheckBox.AutoSize = True
        Me.雙賣建倉點數均高CheckBox.Location = New System.Drawing.Point(44, 319)
        Me.雙賣建倉點數均高CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙賣建倉點數均高CheckBox.Name = "雙賣建倉點數均高CheckBox"
        Me.雙賣建倉點數均高CheckBox.Size = New System.Drawing.Size(145, 16)
        Me.雙賣建倉點數均高CheckBox.TabIndex = 401
        Me.雙賣建倉點數均高CheckBox.Text = "當Call/Put總點數均高於"
        Me.雙賣建倉點數均高CheckBox.UseVisualStyleBackColor = True
        '
        'Label347
        '
        Me.Label347.AutoSize = True
        Me.Label347.Location = New System.Drawing.Point(327, 247)
        Me.Label347.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(89, 12)
        Me.Label347.TabIndex = 400
        Me.Label347.Text = "時，結束作業。"
        '
        '雙賣建倉保證金不足CheckBox
        '
        Me.雙賣建倉保證金不足CheckBox.AutoSize = True
        Me.雙賣建倉保證金不足CheckBox.Checked = True
        Me.雙賣建倉保證金不足CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.雙賣建倉保證金不足CheckBox.Enabled = False
        Me.雙賣建倉保證金不足CheckBox.Location = New System.Drawing.Point(44, 247)
        Me.雙賣建倉保證金不足CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙賣建倉保證金不足CheckBox.Name = "雙賣建倉保證金不足CheckBox"
        Me.雙賣建倉保證金不足CheckBox.Size = New System.Drawing.Size(96, 16)
        Me.雙賣建倉保證金不足CheckBox.TabIndex = 398
        Me.雙賣建倉保證金不足CheckBox.Text = "當保證金不足"
        Me.雙賣建倉保證金不足CheckBox.UseVisualStyleBackColor = True
        '
        'Label346
        '
        Me.Label346.AutoSize = True
        Me.Label346.Location = New System.Drawing.Point(966, 144)
        Me.Label346.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(29, 12)
        Me.Label346.TabIndex = 396
        Me.Label346.Text = "秒鐘"
        '
        '雙賣建倉秒數NumericUpDown
        '
        Me.雙賣建倉秒數NumericUpDown.Location = New System.Drawing.Point(897, 138)
        Me.雙賣建倉秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.雙賣建倉秒數NumericUpDown.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.雙賣建倉秒數NumericUpDown.Name = "雙賣建倉秒數NumericUpDown"
        Me.雙賣建倉秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.雙賣建倉秒數NumericUpDown.TabIndex = 395
        Me.雙賣建倉秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.雙賣建倉秒數NumericUpDown.Value = New Decimal(New Integer() {13, 0, 0, 0})
        '
        'Label383
        '
        Me.Label383.AutoSize = True
        Me.Label383.Location = New System.Drawing.Point(819, 144)
        Me.Label383.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(77, 12)
        Me.Label383.TabIndex = 394
        Me.Label383.Text = "口，下單間距"
        '
        '雙賣建倉口數NumericUpDown
        '
        Me.雙賣建倉口數NumericUpDown.Location = New System.Drawing.Point(747, 139)
        Me.雙賣建倉口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.雙賣建倉口數NumericUpDown.Name = "雙賣建倉口數NumericUpDown"
        Me.雙賣建倉口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.雙賣建倉口數NumericUpDown.TabIndex = 393
        Me.雙賣建倉口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.雙賣建倉口數NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label384
        '
        Me.Label384.AutoSize = True
        Me.Label384.Location = New System.Drawing.Point(595, 144)
        Me.Label384.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(149, 12)
        Me.Label384.TabIndex = 392
        Me.Label384.Text = "檔位啟動建倉，每次下單："
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.雙賣建倉上限檔位RadioButton)
        Me.GroupBox17.Controls.Add(Me.雙賣建倉上限檔位ComboBox)
        Me.GroupBox17.Controls.Add(Me.Label524)
        Me.GroupBox17.Controls.Add(Me.雙賣建倉上限點數RadioButton)
        Me.GroupBox17.Controls.Add(Me.雙賣建倉上限點數NumericUpDown)
        Me.GroupBox17.Location = New System.Drawing.Point(437, 119)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox17.Size = New System.Drawing.Size(150, 71)
        Me.GroupBox17.TabIndex = 391
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "下單範圍2"
        '
        '雙賣建倉上限檔位RadioButton
        '
        Me.雙賣建倉上限檔位RadioButton.AutoSize = True
        Me.雙賣建倉上限檔位RadioButton.Checked = True
        Me.雙賣建倉上限檔位RadioButton.Location = New System.Drawing.Point(9, 48)
        Me.雙賣建倉上限檔位RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.雙賣建倉上限檔位RadioButton.Name = "雙賣建倉上限檔位RadioButton"
        Me.雙賣建倉上限檔位RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.雙賣建倉上限檔位RadioButton.TabIndex = 412
        Me.雙賣建倉上限檔位RadioButton.TabStop = True
        Me.雙賣建倉上限檔位RadioButton.UseVisualStyleBackColor = True
        '
        '雙賣建倉上限檔位ComboBox
        '
        Me.雙賣建倉上限檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.雙賣建倉上限檔位ComboBox.FormattingEnabled = True
        Me.雙賣建倉上限檔位ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.雙賣建倉上限檔位ComboBox.Location = New System.Drawing.Point(27, 43)
        Me.雙賣建倉上限檔位ComboBox.Name = "雙賣建倉上限檔位ComboBox"
        Me.雙賣建倉上限檔位ComboBox.Size = New System.Drawing.Size(116, 20)
        Me.雙賣建倉上限檔位ComboBox.TabIndex = 411
        '
        'Label524
        '
        Me.Label524.AutoSize = True
        Me.Label524.Location = New System.Drawing.Point(124, 21)
        Me.Label524.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(17, 12)
        Me.Label524.TabIndex = 410
        Me.Label524.Text = "點"
        '
        '雙賣建倉上限點數RadioButton
        '
        Me.雙賣建倉上限點數RadioButton.AutoSize = True
        Me.雙賣建倉上限點數RadioButton.Location = New System.Drawing.Point(9, 21)
        Me.雙賣建倉上限點數RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.雙賣建倉上限點數RadioButton.Name = "雙賣建倉上限點數RadioButton"
        Me.雙賣建倉上限點數RadioButton.Size = New System.Drawing.Size(29, 16)
        Me.雙賣建倉上限點數RadioButton.TabIndex = 409
        Me.雙賣建倉上限點數RadioButton.Text = "<"
        Me.雙賣建倉上限點數RadioButton.UseVisualStyleBackColor = True
        '
        '雙賣建倉上限點數NumericUpDown
        '
        Me.雙賣建倉上限點數NumericUpDown.DecimalPlaces = 2
        Me.雙賣建倉上限點數NumericUpDown.Location = New System.Drawing.Point(41, 17)
        Me.雙賣建倉上限點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.雙賣建倉上限點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.雙賣建倉上限點數NumericUpDown.Name = "雙賣建倉上限點數NumericUpDown"
        Me.雙賣建倉上限點數NumericUpDown.Size = New System.Drawing.Size(72, 22)
        Me.雙賣建倉上限點數NumericUpDown.TabIndex = 408
        Me.雙賣建倉上限點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.雙賣建倉上限點數NumericUpDown.ThousandsSeparator = True
        Me.雙賣建倉上限點數NumericUpDown.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label525
        '
        Me.Label525.AutoSize = True
        Me.Label525.Location = New System.Drawing.Point(416, 144)
        Me.Label525.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(17, 12)
        Me.Label525.TabIndex = 391
        Me.Label525.Text = "至"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.雙賣建倉下限檔位RadioButton)
        Me.GroupBox16.Controls.Add(Me.雙賣建倉下限檔位ComboBox)
        Me.GroupBox16.Controls.Add(Me.Label526)
        Me.GroupBox16.Controls.Add(Me.雙賣建倉下限點數RadioButton)
        Me.GroupBox16.Controls.Add(Me.雙賣建倉下限點數NumericUpDown)
        Me.GroupBox16.Location = New System.Drawing.Point(256, 117)
        Me.GroupBox16.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox16.Size = New System.Drawing.Size(150, 71)
        Me.GroupBox16.TabIndex = 390
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "下單範圍1"
        '
        '雙賣建倉下限檔位RadioButton
        '
        Me.雙賣建倉下限檔位RadioButton.AutoSize = True
        Me.雙賣建倉下限檔位RadioButton.Checked = True
        Me.雙賣建倉下限檔位RadioButton.Location = New System.Drawing.Point(11, 50)
        Me.雙賣建倉下限檔位RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.雙賣建倉下限檔位RadioButton.Name = "雙賣建倉下限檔位RadioButton"
        Me.雙賣建倉下限檔位RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.雙賣建倉下限檔位RadioButton.TabIndex = 407
        Me.雙賣建倉下限檔位RadioButton.TabStop = True
        Me.雙賣建倉下限檔位RadioButton.UseVisualStyleBackColor = True
        '
        '雙賣建倉下限檔位ComboBox
        '
        Me.雙賣建倉下限檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.雙賣建倉下限檔位ComboBox.FormattingEnabled = True
        Me.雙賣建倉下限檔位ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.雙賣建倉下限檔位ComboBox.Location = New System.Drawing.Point(29, 46)
        Me.雙賣建倉下限檔位ComboBox.Name = "雙賣建倉下限檔位ComboBox"
        Me.雙賣建倉下限檔位ComboBox.Size = New System.Drawing.Size(116, 20)
        Me.雙賣建倉下限檔位ComboBox.TabIndex = 406
        '
        'Label526
        '
        Me.Label526.AutoSize = True
        Me.Label526.Location = New System.Drawing.Point(127, 23)
        Me.Label526.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(17, 12)
        Me.Label526.TabIndex = 405
        Me.Label526.Text = "點"
        '
        '雙賣建倉下限點數RadioButton
        '
        Me.雙賣建倉下限點數RadioButton.AutoSize = True
        Me.雙賣建倉下限點數RadioButton.Location = New System.Drawing.Point(11, 23)
        Me.雙賣建倉下限點數RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.雙賣建倉下限點數RadioButton.Name = "雙賣建倉下限點數RadioButton"
        Me.雙賣建倉下限點數RadioButton.Size = New System.Drawing.Size(29, 16)
        Me.雙賣建倉下限點數RadioButton.TabIndex = 404
        Me.雙賣建倉下限點數RadioButton.Text = ">"
        Me.雙賣建倉下限點數RadioButton.UseVisualStyleBackColor = True
        '
        '雙賣建倉下限點數NumericUpDown
        '
        Me.雙賣建倉下限點數NumericUpDown.DecimalPlaces = 2
        Me.雙賣建倉下限點數NumericUpDown.Location = New System.Drawing.Point(46, 19)
        Me.雙賣建倉下限點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.雙賣建倉下限點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.雙賣建倉下限點數NumericUpDown.Name = "雙賣建倉下限點數NumericUpDown"
        Me.雙賣建倉下限點數NumericUpDown.Size = New System.Drawing.Size(72, 22)
        Me.雙賣建倉下限點數NumericUpDown.TabIndex = 403
        Me.雙賣建倉下限點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.雙賣建倉下限點數NumericUpDown.ThousandsSeparator = True
        Me.雙賣建倉下限點數NumericUpDown.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label527
        '
        Me.Label527.AutoSize = True
    End Sub


End Class
