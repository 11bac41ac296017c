Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Windows Form 設計工具需要下列程序
    ' 注意: 以下程序為 Windows Form 設計工具所需
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.指定清倉2定時啟動3CheckBox.UseVisualStyleBackColor = True
        Me.指定清倉2預約時間3DateTimePicker.CustomFormat = "HH:mm:ss"
        Me.指定清倉2預約時間3DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.指定清倉2預約時間3DateTimePicker.Location = New System.Drawing.Point(1029, 260)
        Me.指定清倉2預約時間3DateTimePicker.Name = "指定清倉2預約時間3DateTimePicker"
        Me.指定清倉2預約時間3DateTimePicker.ShowUpDown = True
        Me.指定清倉2預約時間3DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.指定清倉2預約時間3DateTimePicker.TabIndex = 471
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(377, 267)
        Me.Label147.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(65, 12)
        Me.Label147.TabIndex = 469
        Me.Label147.Text = "的持倉部位"
        '
        '指定清倉2庫存CPComboBox
        '
        Me.指定清倉2庫存CPComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.指定清倉2庫存CPComboBox.FormattingEnabled = True
        Me.指定清倉2庫存CPComboBox.Items.AddRange(New Object() {"僅CALL", "僅PUT", "CALL/PUT全部"})
        Me.指定清倉2庫存CPComboBox.Location = New System.Drawing.Point(247, 263)
        Me.指定清倉2庫存CPComboBox.Name = "指定清倉2庫存CPComboBox"
        Me.指定清倉2庫存CPComboBox.Size = New System.Drawing.Size(122, 20)
        Me.指定清倉2庫存CPComboBox.TabIndex = 468
        '
        '指定清倉2庫存BSComboBox
        '
        Me.指定清倉2庫存BSComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.指定清倉2庫存BSComboBox.FormattingEnabled = True
        Me.指定清倉2庫存BSComboBox.Items.AddRange(New Object() {"僅買方庫存", "僅賣方庫存", "全部庫存"})
        Me.指定清倉2庫存BSComboBox.Location = New System.Drawing.Point(112, 263)
        Me.指定清倉2庫存BSComboBox.Name = "指定清倉2庫存BSComboBox"
        Me.指定清倉2庫存BSComboBox.Size = New System.Drawing.Size(102, 20)
        Me.指定清倉2庫存BSComboBox.TabIndex = 467
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label148)
        Me.GroupBox4.Controls.Add(Me.指定清倉2上限履約價NumericUpDown)
        Me.GroupBox4.Controls.Add(Me.指定清倉2上限履約價RadioButton)
        Me.GroupBox4.Controls.Add(Me.指定清倉2上限檔位ComboBox)
        Me.GroupBox4.Controls.Add(Me.指定清倉2上限檔位RadioButton)
        Me.GroupBox4.Controls.Add(Me.Label149)
        Me.GroupBox4.Controls.Add(Me.指定清倉2上限點數NumericUpDown)
        Me.GroupBox4.Controls.Add(Me.指定清倉2上限點數RadioButton)
        Me.GroupBox4.Location = New System.Drawing.Point(532, 123)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Size = New System.Drawing.Size(171, 94)
        Me.GroupBox4.TabIndex = 466
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "下單範圍2"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(144, 70)
        Me.Label148.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(17, 12)
        Me.Label148.TabIndex = 465
        Me.Label148.Text = "點"
        '
        '指定清倉2上限履約價NumericUpDown
        '
        Me.指定清倉2上限履約價NumericUpDown.Location = New System.Drawing.Point(70, 66)
        Me.指定清倉2上限履約價NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.指定清倉2上限履約價NumericUpDown.Name = "指定清倉2上限履約價NumericUpDown"
        Me.指定清倉2上限履約價NumericUpDown.Size = New System.Drawing.Size(69, 22)
        Me.指定清倉2上限履約價NumericUpDown.TabIndex = 464
        Me.指定清倉2上限履約價NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.指定清倉2上限履約價NumericUpDown.ThousandsSeparator = True
        Me.指定清倉2上限履約價NumericUpDown.Value = New Decimal(New Integer() {21000, 0, 0, 0})
        '
        '指定清倉2上限履約價RadioButton
        '
        Me.指定清倉2上限履約價RadioButton.AutoSize = True
        Me.指定清倉2上限履約價RadioButton.Location = New System.Drawing.Point(10, 69)
        Me.指定清倉2上限履約價RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉2上限履約價RadioButton.Name = "指定清倉2上限履約價RadioButton"
        Me.指定清倉2上限履約價RadioButton.Size = New System.Drawing.Size(59, 16)
        Me.指定清倉2上限履約價RadioButton.TabIndex = 463
        Me.指定清倉2上限履約價RadioButton.Text = "履約價"
        Me.指定清倉2上限履約價RadioButton.UseVisualStyleBackColor = True
        '
        '指定清倉2上限檔位ComboBox
        '
        Me.指定清倉2上限檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.指定清倉2上限檔位ComboBox.FormattingEnabled = True
        Me.指定清倉2上限檔位ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.指定清倉2上限檔位ComboBox.Location = New System.Drawing.Point(30, 42)
        Me.指定清倉2上限檔位ComboBox.Name = "指定清倉2上限檔位ComboBox"
        Me.指定清倉2上限檔位ComboBox.Size = New System.Drawing.Size(116, 20)
        Me.指定清倉2上限檔位ComboBox.TabIndex = 462
        '
        '指定清倉2上限檔位RadioButton
        '
        Me.指定清倉2上限檔位RadioButton.AutoSize = True
        Me.指定清倉2上限檔位RadioButton.Location = New System.Drawing.Point(10, 45)
        Me.指定清倉2上限檔位RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉2上限檔位RadioButton.Name = "指定清倉2上限檔位RadioButton"
        Me.指定清倉2上限檔位RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.指定清倉2上限檔位RadioButton.TabIndex = 461
        Me.指定清倉2上限檔位RadioButton.UseVisualStyleBackColor = True
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(135, 21)
        Me.Label149.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(17, 12)
        Me.Label149.TabIndex = 459
        Me.Label149.Text = "點"
        '
        '指定清倉2上限點數NumericUpDown
        '
        Me.指定清倉2上限點數NumericUpDown.DecimalPlaces = 2
        Me.指定清倉2上限點數NumericUpDown.Location = New System.Drawing.Point(62, 17)
        Me.指定清倉2上限點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.指定清倉2上限點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.指定清倉2上限點數NumericUpDown.Name = "指定清倉2上限點數NumericUpDown"
        Me.指定清倉2上限點數NumericUpDown.Size = New System.Drawing.Size(69, 22)
        Me.指定清倉2上限點數NumericUpDown.TabIndex = 460
        Me.指定清倉2上限點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.指定清倉2上限點數NumericUpDown.ThousandsSeparator = True
        Me.指定清倉2上限點數NumericUpDown.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        '指定清倉2上限點數RadioButton
        '
        Me.指定清倉2上限點數RadioButton.AutoSize = True
        Me.指定清倉2上限點數RadioButton.Checked = True
        Me.指定清倉2上限點數RadioButton.Location = New System.Drawing.Point(10, 19)
        Me.指定清倉2上限點數RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉2上限點數RadioButton.Name = "指定清倉2上限點數RadioButton"
        Me.指定清倉2上限點數RadioButton.Size = New System.Drawing.Size(53, 16)
        Me.指定清倉2上限點數RadioButton.TabIndex = 459
        Me.指定清倉2上限點數RadioButton.TabStop = True
        Me.指定清倉2上限點數RadioButton.Text = "價格<"
        Me.指定清倉2上限點數RadioButton.UseVisualStyleBackColor = True
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(505, 161)
        Me.Label150.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(17, 12)
        Me.Label150.TabIndex = 458
        Me.Label150.Text = "至"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label151)
        Me.GroupBox5.Controls.Add(Me.指定清倉2下限履約價NumericUpDown)
        Me.GroupBox5.Controls.Add(Me.指定清倉2下限履約價RadioButton)
        Me.GroupBox5.Controls.Add(Me.指定清倉2下限檔位ComboBox)
        Me.GroupBox5.Controls.Add(Me.指定清倉2下限檔位RadioButton)
        Me.GroupBox5.Controls.Add(Me.Label152)
        Me.GroupBox5.Controls.Add(Me.指定清倉2下限點數NumericUpDown)
        Me.GroupBox5.Controls.Add(Me.指定清倉2下限點數RadioButton)
        Me.GroupBox5.Location = New System.Drawing.Point(321, 123)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Size = New System.Drawing.Size(171, 94)
        Me.GroupBox5.TabIndex = 456
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "下單範圍1"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(144, 70)
        Me.Label151.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(17, 12)
        Me.Label151.TabIndex = 465
        Me.Label151.Text = "點"
        '
        '指定清倉2下限履約價NumericUpDown
        '
        Me.指定清倉2下限履約價NumericUpDown.Location = New System.Drawing.Point(70, 66)
        Me.指定清倉2下限履約價NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.指定清倉2下限履約價NumericUpDown.Name = "指定清倉2下限履約價NumericUpDown"
        Me.指定清倉2下限履約價NumericUpDown.Size = New System.Drawing.Size(69, 22)
        Me.指定清倉2下限履約價NumericUpDown.TabIndex = 464
        Me.指定清倉2下限履約價NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.指定清倉2下限履約價NumericUpDown.ThousandsSeparator = True
        Me.指定清倉2下限履約價NumericUpDown.Value = New Decimal(New Integer() {21000, 0, 0, 0})
        '
        '指定清倉2下限履約價RadioButton
        '
        Me.指定清倉2下限履約價RadioButton.AutoSize = True
        Me.指定清倉2下限履約價RadioButton.Location = New System.Drawing.Point(10, 69)
        Me.指定清倉2下限履約價RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉2下限履約價RadioButton.Name = "指定清倉2下限履約價RadioButton"
        Me.指定清倉2下限履約價RadioButton.Size = New System.Drawing.Size(59, 16)
        Me.指定清倉2下限履約價RadioButton.TabIndex = 463
        Me.指定清倉2下限履約價RadioButton.Text = "履約價"
        Me.指定清倉2下限履約價RadioButton.UseVisualStyleBackColor = True
        '
        '指定清倉2下限檔位ComboBox
        '
        Me.指定清倉2下限檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.指定清倉2下限檔位ComboBox.FormattingEnabled = True
        Me.指定清倉2下限檔位ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.指定清倉2下限檔位ComboBox.Location = New System.Drawing.Point(30, 42)
        Me.指定清倉2下限檔位ComboBox.Name = "指定清倉2下限檔位ComboBox"
        Me.指定清倉2下限檔位ComboBox.Size = New System.Drawing.Size(116, 20)
        Me.指定清倉2下限檔位ComboBox.TabIndex = 462
        '
        '指定清倉2下限檔位RadioButton
        '
        Me.指定清倉2下限檔位RadioButton.AutoSize = True
        Me.指定清倉2下限檔位RadioButton.Location = New System.Drawing.Point(10, 45)
        Me.指定清倉2下限檔位RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉2下限檔位RadioButton.Name = "指定清倉2下限檔位RadioButton"
        Me.指定清倉2下限檔位RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.指定清倉2下限檔位RadioButton.TabIndex = 461
        Me.指定清倉2下限檔位RadioButton.UseVisualStyleBackColor = True
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(135, 21)
        Me.Label152.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(17, 12)
        Me.Label152.TabIndex = 459
        Me.Label152.Text = "點"
        '
        '指定清倉2下限點數NumericUpDown
        '
        Me.指定清倉2下限點數NumericUpDown.DecimalPlaces = 2
        Me.指定清倉2下限點數NumericUpDown.Location = New System.Drawing.Point(62, 17)
        Me.指定清倉2下限點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.指定清倉2下限點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.指定清倉2下限點數NumericUpDown.Name = "指定清倉2下限點數NumericUpDown"
        Me.指定清倉2下限點數NumericUpDown.Size = New System.Drawing.Size(69, 22)
        Me.指定清倉2下限點數NumericUpDown.TabIndex = 460
        Me.指定清倉2下限點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.指定清倉2下限點數NumericUpDown.ThousandsSeparator = True
        '
        '指定清倉2下限點數RadioButton
        '
        Me.指定清倉2下限點數RadioButton.AutoSize = True
        Me.指定清倉2下限點數RadioButton.Checked = True
        Me.指定清倉2下限點數RadioButton.Location = New System.Drawing.Point(10, 19)
        Me.指定清倉2下限點數RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉2下限點數RadioButton.Name = "指定清倉2下限點數RadioButton"
        Me.指定清倉2下限點數RadioButton.Size = New System.Drawing.Size(53, 16)
        Me.指定清倉2下限點數RadioButton.TabIndex = 459
        Me.指定清倉2下限點數RadioButton.TabStop = True
        Me.指定清倉2下限點數RadioButton.Text = "價格>"
        Me.指定清倉2下限點數RadioButton.UseVisualStyleBackColor = True
        '
        '指定清倉2定時啟動2CheckBox
        '
        Me.指定清倉2定時啟動2CheckBox.AutoSize = True
        Me.指定清倉2定時啟動2CheckBox.Location = New System.Drawing.Point(720, 263)
        Me.指定清倉2定時啟動2CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉2定時啟動2CheckBox.Name = "指定清倉2定時啟動2CheckBox"
        Me.指定清倉2定時啟動2CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.指定清倉2定時啟動2CheckBox.TabIndex = 454
        Me.指定清倉2定時啟動2CheckBox.Text = "定時啟動"
        Me.指定清倉2定時啟動2CheckBox.UseVisualStyleBackColor = True
        '
        '指定清倉2定時啟動1CheckBox
        '
        Me.指定清倉2定時啟動1CheckBox.AutoSize = True
        Me.指定清倉2定時啟動1CheckBox.Location = New System.Drawing.Point(486, 263)
        Me.指定清倉2定時啟動1CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉2定時啟動1CheckBox.Name = "指定清倉2定時啟動1CheckBox"
        Me.指定清倉2定時啟動1CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.指定清倉2定時啟動1CheckBox.TabIndex = 453
        Me.指定清倉2定時啟動1CheckBox.Text = "定時啟動"
        Me.指定清倉2定時啟動1CheckBox.UseVisualStyleBackColor = True
        '
        '指定清倉2預約時間2DateTimePicker
        '
        Me.指定清倉2預約時間2DateTimePicker.CustomFormat = "HH:mm:ss"
        Me.指定清倉2預約時間2DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.指定清倉2預約時間2DateTimePicker.Location = New System.Drawing.Point(792, 260)
        Me.指定清倉2預約時間2DateTimePicker.Name = "指定清倉2預約時間2DateTimePicker"
        Me.指定清倉2預約時間2DateTimePicker.ShowUpDown = True
        Me.指定清倉2預約時間2DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.指定清倉2預約時間2DateTimePicker.TabIndex = 452
        '
        '指定清倉2預約時間1DateTimePicker
        '
        Me.指定清倉2預約時間1DateTimePicker.CustomFormat = "HH:mm:ss"
        Me.指定清倉2預約時間1DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.指定清倉2預約時間1DateTimePicker.Location = New System.Drawing.Point(558, 260)
        Me.指定清倉2預約時間1DateTimePicker.Name = "指定清倉2預約時間1DateTimePicker"
        Me.指定清倉2預約時間1DateTimePicker.ShowUpDown = True
        Me.指定清倉2預約時間1DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.指定清倉2預約時間1DateTimePicker.TabIndex = 451
        '
        '指定清倉2重啟總開關狀態ComboBox
        '
        Me.指定清倉2重啟總開關狀態ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.指定清倉2重啟總開關狀態ComboBox.FormattingEnabled = True
        Me.指定清倉2重啟總開關狀態ComboBox.Items.AddRange(New Object() {"不執行", "執行", "維持重啟前狀態"})
        Me.指定清倉2重啟總開關狀態ComboBox.Location = New System.Drawing.Point(370, 16)
        Me.指定清倉2重啟總開關狀態ComboBox.Name = "指定清倉2重啟總開關狀態ComboBox"
        Me.指定清倉2重啟總開關狀態ComboBox.Size = New System.Drawing.Size(135, 20)
        Me.指定清倉2重啟總開關狀態ComboBox.TabIndex = 441
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(189, 21)
        Me.Label153.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(173, 12)
        Me.Label153.TabIndex = 440
        Me.Label153.Text = "程式啟動時，總開關與立即啟動"
        '
        'Label450
        '
        Me.Label450.AutoSize = True
        Me.Label450.Location = New System.Drawing.Point(1058, 164)
        Me.Label450.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(29, 12)
        Me.Label450.TabIndex = 423
        Me.Label450.Text = "秒鐘"
        '
        '指定清倉2秒數NumericUpDown
        '
        Me.指定清倉2秒數NumericUpDown.Location = New System.Drawing.Point(986, 158)
        Me.指定清倉2秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.指定清倉2秒數NumericUpDown.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.指定清倉2秒數NumericUpDown.Name = "指定清倉2秒數NumericUpDown"
        Me.指定清倉2秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.指定清倉2秒數NumericUpDown.TabIndex = 422
        Me.指定清倉2秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.指定清倉2秒數NumericUpDown.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label539
        '
        Me.Label539.AutoSize = True
        Me.Label539.Location = New System.Drawing.Point(908, 164)
        Me.Label539.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label539.Name = "Label539"
        Me.Label539.Size = New System.Drawing.Size(77, 12)
        Me.Label539.TabIndex = 421
        Me.Label539.Text = "口，下單間距"
        '
        '指定清倉2口數NumericUpDown
        '
        Me.指定清倉2口數NumericUpDown.Location = New System.Drawing.Point(839, 159)
        Me.指定清倉2口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.指定清倉2口數NumericUpDown.Name = "指定清倉2口數NumericUpDown"
        Me.指定清倉2口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.指定清倉2口數NumericUpDown.TabIndex = 420
        Me.指定清倉2口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.指定清倉2口數NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label540
        '
        Me.Label540.AutoSize = True
        Me.Label540.Location = New System.Drawing.Point(715, 165)
        Me.Label540.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(125, 12)
        Me.Label540.TabIndex = 419
        Me.Label540.Text = "開始平倉，每次下單："
        '
        'Label541
        '
        Me.Label541.AutoSize = True
        Me.Label541.Location = New System.Drawing.Point(201, 166)
        Me.Label541.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(113, 12)
        Me.Label541.TabIndex = 416
        Me.Label541.Text = "價位，指定清倉範圍"
        '
        '指定清倉2價位ComboBox
        '
        Me.指定清倉2價位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.指定清倉2價位ComboBox.FormattingEnabled = True
        Me.指定清倉2價位ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.指定清倉2價位ComboBox.Location = New System.Drawing.Point(98, 162)
        Me.指定清倉2價位ComboBox.Name = "指定清倉2價位ComboBox"
        Me.指定清倉2價位ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.指定清倉2價位ComboBox.TabIndex = 415
        '
        'Label542
        '
        Me.Label542.AutoSize = True
        Me.Label542.Location = New System.Drawing.Point(75, 166)
        Me.Label542.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(17, 12)
        Me.Label542.TabIndex = 414
        Me.Label542.Text = "以"
        '
        '指定清倉2立即啟動CheckBox
        '
        Me.指定清倉2立即啟動CheckBox.AutoSize = True
        Me.指定清倉2立即啟動CheckBox.Location = New System.Drawing.Point(63, 92)
        Me.指定清倉2立即啟動CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉2立即啟動CheckBox.Name = "指定清倉2立即啟動CheckBox"
        Me.指定清倉2立即啟動CheckBox.Size = New System.Drawing.Size(554, 16)
        Me.指定清倉2立即啟動CheckBox.TabIndex = 413
        Me.指定清倉2立即啟動CheckBox.Text = "立即啟動：勾選後系統將立即開始平倉 (備註:會依照設定的區間範圍，從點數最高的檔位開始清倉。)"
        Me.指定清倉2立即啟動CheckBox.UseVisualStyleBackColor = True
        '
        '指定清倉2總開關CheckBox
        '
        Me.指定清倉2總開關CheckBox.AutoSize = True
        Me.指定清倉2總開關CheckBox.Location = New System.Drawing.Point(22, 21)
        Me.指定清倉2總開關CheckBox.Name = "指定清倉2總開關CheckBox"
        Me.指定清倉2總開關CheckBox.Size = New System.Drawing.Size(125, 16)
        Me.指定清倉2總開關CheckBox.TabIndex = 389
        Me.指定清倉2總開關CheckBox.Text = "總開關 (指定清倉2)"
        Me.指定清倉2總開關CheckBox.UseVisualStyleBackColor = True
        '
        '指定清倉2ApplyButton
        '
        Me.指定清倉2ApplyButton.Location = New System.Drawing.Point(694, 14)
        Me.指定清倉2ApplyButton.Name = "指定清倉2ApplyButton"
        Me.指定清倉2ApplyButton.Size = New System.Drawing.Size(50, 23)
        Me.指定清倉2ApplyButton.TabIndex = 388
        Me.指定清倉2ApplyButton.Text = "APPLY"
        Me.指定清倉2ApplyButton.UseVisualStyleBackColor = True
        '
        '指定清倉2LoadButton
        '
        Me.指定清倉2LoadButton.Location = New System.Drawing.Point(624, 14)
        Me.指定清倉2LoadButton.Name = "指定清倉2LoadButton"
        Me.指定清倉2LoadButton.Size = New System.Drawing.Size(50, 23)
        Me.指定清倉2LoadButton.TabIndex = 387
        Me.指定清倉2LoadButton.Text = "LOAD"
        Me.指定清倉2LoadButton.UseVisualStyleBackColor = True
        '
        '指定清倉2SaveButton
        '
        Me.指定清倉2SaveButton.Location = New System.Drawing.Point(537, 14)
        Me.指定清倉2SaveButton.Name = "指定清倉2SaveButton"
        Me.指定清倉2SaveButton.Size = New System.Drawing.Size(69, 23)
        Me.指定清倉2SaveButton.TabIndex = 386
        Me.指定清倉2SaveButton.Text = "SAVE AS"
        Me.指定清倉2SaveButton.UseVisualStyleBackColor = True
        '
        'TabPage24
        '
        Me.TabPage24.Controls.Add(Me.Panel8)
        Me.TabPage24.Location = New System.Drawing.Point(4, 22)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage24.Size = New System.Drawing.Size(1447, 255)
        Me.TabPage24.TabIndex = 17
        Me.TabPage24.Text = "指定清倉3"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.AutoScroll = True
        Me.Panel8.AutoScrollMinSize = New System.Drawing.Size(1400, 350)
        Me.Panel8.Controls.Add(Me.Label158)
        Me.Panel8.Controls.Add(Me.Label154)
        Me.Panel8.Controls.Add(Me.Label155)
        Me.Panel8.Controls.Add(Me.Label156)
        Me.Panel8.Controls.Add(Me.Label157)
        Me.Panel8.Controls.Add(Me.Label159)
        Me.Panel8.Controls.Add(Me.Label160)
        Me.Panel8.Controls.Add(Me.Label161)
        Me.Panel8.Controls.Add(Me.Label162)
        Me.Panel8.Controls.Add(Me.指定清倉3定時啟動3CheckBox)
        Me.Panel8.Controls.Add(Me.指定清倉3預約時間3DateTimePicker)
        Me.Panel8.Controls.Add(Me.Label163)
        Me.Panel8.Controls.Add(Me.指定清倉3庫存CPComboBox)
        Me.Panel8.Controls.Add(Me.指定清倉3庫存BSComboBox)
        Me.Panel8.Controls.Add(Me.GroupBox21)
        Me.Panel8.Controls.Add(Me.Label166)
        Me.Panel8.Controls.Add(Me.GroupBox22)
        Me.Panel8.Controls.Add(Me.指定清倉3定時啟動2CheckBox)
        Me.Panel8.Controls.Add(Me.指定清倉3定時啟動1CheckBox)
        Me.Panel8.Controls.Add(Me.指定清倉3預約時間2DateTimePicker)
        Me.Panel8.Controls.Add(Me.指定清倉3預約時間1DateTimePicker)
        Me.Panel8.Controls.Add(Me.指定清倉3重啟總開關狀態ComboBox)
        Me.Panel8.Controls.Add(Me.Label169)
        Me.Panel8.Controls.Add(Me.Label451)
        Me.Panel8.Controls.Add(Me.指定清倉3秒數NumericUpDown)
        Me.Panel8.Controls.Add(Me.Label543)
        Me.Panel8.Controls.Add(Me.指定清倉3口數NumericUpDown)
        Me.Panel8.Controls.Add(Me.Label544)
        Me.Panel8.Controls.Add(Me.Label545)
        Me.Panel8.Controls.Add(Me.指定清倉3價位ComboBox)
        Me.Panel8.Controls.Add(Me.Label546)
        Me.Panel8.Controls.Add(Me.指定清倉3立即啟動CheckBox)
        Me.Panel8.Controls.Add(Me.指定清倉3總開關CheckBox)
        Me.Panel8.Controls.Add(Me.指定清倉3ApplyButton)
        Me.Panel8.Controls.Add(Me.指定清倉3LoadButton)
        Me.Panel8.Controls.Add(Me.指定清倉3SaveButton)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(3, 3)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1441, 249)
        Me.Panel8.TabIndex = 6
        '
        'Label158
        '
        Me.Label158.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label158.Location = New System.Drawing.Point(450, 232)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(2, 100)
        Me.Label158.TabIndex = 527
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(507, 297)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(245, 12)
        Me.Label154.TabIndex = 526
        Me.Label154.Text = "（可設定多組時間，定時自動啟動減倉邏輯）"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(223, 267)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(17, 12)
        Me.Label155.TabIndex = 525
        Me.Label155.Text = "及"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(67, 267)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(41, 12)
        Me.Label156.TabIndex = 524
        Me.Label156.Text = "僅清除"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.ForeColor = System.Drawing.Color.Blue
        Me.Label157.Location = New System.Drawing.Point(465, 240)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(158, 12)
        Me.Label157.TabIndex = 523
        Me.Label157.Text = "3.預約啟動時段（定時平倉）"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.ForeColor = System.Drawing.Color.Blue
        Me.Label159.Location = New System.Drawing.Point(42, 240)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(62, 12)
        Me.Label159.TabIndex = 521
        Me.Label159.Text = "2.進階設定"
        '
        'Label160
        '
        Me.Label160.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label160.Location = New System.Drawing.Point(1, 230)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(1200, 2)
        Me.Label160.TabIndex = 520
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.ForeColor = System.Drawing.Color.Blue
        Me.Label161.Location = New System.Drawing.Point(42, 70)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(86, 12)
        Me.Label161.TabIndex = 519
        Me.Label161.Text = "1.啟動條件設定"
        '
        'Label162
        '
        Me.Label162.BackColor = System.Drawing.Color.Orange
        Me.Label162.Location = New System.Drawing.Point(1, 60)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(1200, 4)
        Me.Label162.TabIndex = 518
        '
        '指定清倉3定時啟動3CheckBox
        '
        Me.指定清倉3定時啟動3CheckBox.AutoSize = True
        Me.指定清倉3定時啟動3CheckBox.Location = New System.Drawing.Point(957, 263)
        Me.指定清倉3定時啟動3CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉3定時啟動3CheckBox.Name = "指定清倉3定時啟動3CheckBox"
        Me.指定清倉3定時啟動3CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.指定清倉3定時啟動3CheckBox.TabIndex = 472
        Me.指定清倉3定時啟動3CheckBox.Text = "定時啟動"
        Me.指定清倉3定時啟動3CheckBox.UseVisualStyleBackColor = True
        '
        '指定清倉3預約時間3DateTimePicker
        '
        Me.指定清倉3預約時間3DateTimePicker.CustomFormat = "HH:mm:ss"
        Me.指定清倉3預約時間3DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.指定清倉3預約時間3DateTimePicker.Location = New System.Drawing.Point(1029, 260)
        Me.指定清倉3預約時間3DateTimePicker.Name = "指定清倉3預約時間3DateTimePicker"
        Me.指定清倉3預約時間3DateTimePicker.ShowUpDown = True
        Me.指定清倉3預約時間3DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.指定清倉3預約時間3DateTimePicker.TabIndex = 471
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(377, 267)
        Me.Label163.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(65, 12)
        Me.Label163.TabIndex = 469
        Me.Label163.Text = "的持倉部位"
        '
        '指定清倉3庫存CPComboBox
        '
        Me.指定清倉3庫存CPComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.指定清倉3庫存CPComboBox.FormattingEnabled = True
        Me.指定清倉3庫存CPComboBox.Items.AddRange(New Object() {"僅CALL", "僅PUT", "CALL/PUT全部"})
        Me.指定清倉3庫存CPComboBox.Location = New System.Drawing.Point(247, 263)
        Me.指定清倉3庫存CPComboBox.Name = "指定清倉3庫存CPComboBox"
        Me.指定清倉3庫存CPComboBox.Size = New System.Drawing.Size(122, 20)
        Me.指定清倉3庫存CPComboBox.TabIndex = 468
        '
        '指定清倉3庫存BSComboBox
        '
        Me.指定清倉3庫存BSComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.指定清倉3庫存BSComboBox.FormattingEnabled = True
        Me.指定清倉3庫存BSComboBox.Items.AddRange(New Object() {"僅買方庫存", "僅賣方庫存", "全部庫存"})
        Me.指定清倉3庫存BSComboBox.Location = New System.Drawing.Point(112, 263)
        Me.指定清倉3庫存BSComboBox.Name = "指定清倉3庫存BSComboBox"
        Me.指定清倉3庫存BSComboBox.Size = New System.Drawing.Size(102, 20)
        Me.指定清倉3庫存BSComboBox.TabIndex = 467
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Label164)
        Me.GroupBox21.Controls.Add(Me.指定清倉3上限履約價NumericUpDown)
        Me.GroupBox21.Controls.Add(Me.指定清倉3上限履約價RadioButton)
        Me.GroupBox21.Controls.Add(Me.指定清倉3上限檔位ComboBox)
        Me.GroupBox21.Controls.Add(Me.指定清倉3上限檔位RadioButton)
        Me.GroupBox21.Controls.Add(Me.Label165)
        Me.GroupBox21.Controls.Add(Me.指定清倉3上限點數NumericUpDown)
        Me.GroupBox21.Controls.Add(Me.指定清倉3上限點數RadioButton)
        Me.GroupBox21.Location = New System.Drawing.Point(532, 123)
        Me.GroupBox21.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox21.Size = New System.Drawing.Size(171, 94)
        Me.GroupBox21.TabIndex = 466
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "下單範圍2"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(144, 70)
        Me.Label164.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(17, 12)
        Me.Label164.TabIndex = 465
        Me.Label164.Text = "點"
        '
        '指定清倉3上限履約價NumericUpDown
        '
        Me.指定清倉3上限履約價NumericUpDown.Location = New System.Drawing.Point(70, 66)
        Me.指定清倉3上限履約價NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.指定清倉3上限履約價NumericUpDown.Name = "指定清倉3上限履約價NumericUpDown"
        Me.指定清倉3上限履約價NumericUpDown.Size = New System.Drawing.Size(69, 22)
        Me.指定清倉3上限履約價NumericUpDown.TabIndex = 464
        Me.指定清倉3上限履約價NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.指定清倉3上限履約價NumericUpDown.ThousandsSeparator = True
        Me.指定清倉3上限履約價NumericUpDown.Value = New Decimal(New Integer() {21000, 0, 0, 0})
        '
        '指定清倉3上限履約價RadioButton
        '
        Me.指定清倉3上限履約價RadioButton.AutoSize = True
        Me.指定清倉3上限履約價RadioButton.Location = New System.Drawing.Point(10, 69)
        Me.指定清倉3上限履約價RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉3上限履約價RadioButton.Name = "指定清倉3上限履約價RadioButton"
        Me.指定清倉3上限履約價RadioButton.Size = New System.Drawing.Size(59, 16)
        Me.指定清倉3上限履約價RadioButton.TabIndex = 463
        Me.指定清倉3上限履約價RadioButton.Text = "履約價"
        Me.指定清倉3上限履約價RadioButton.UseVisualStyleBackColor = True
        '
        '指定清倉3上限檔位ComboBox
        '
        Me.指定清倉3上限檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.指定清倉3上限檔位ComboBox.FormattingEnabled = True
        Me.指定清倉3上限檔位ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.指定清倉3上限檔位ComboBox.Location = New System.Drawing.Point(30, 42)
        Me.指定清倉3上限檔位ComboBox.Name = "指定清倉3上限檔位ComboBox"
        Me.指定清倉3上限檔位ComboBox.Size = New System.Drawing.Size(116, 20)
        Me.指定清倉3上限檔位ComboBox.TabIndex = 462
        '
        '指定清倉3上限檔位RadioButton
        '
        Me.指定清倉3上限檔位RadioButton.AutoSize = True
        Me.指定清倉3上限檔位RadioButton.Location = New System.Drawing.Point(10, 45)
        Me.指定清倉3上限檔位RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉3上限檔位RadioButton.Name = "指定清倉3上限檔位RadioButton"
        Me.指定清倉3上限檔位RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.指定清倉3上限檔位RadioButton.TabIndex = 461
        Me.指定清倉3上限檔位RadioButton.UseVisualStyleBackColor = True
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(135, 21)
        Me.Label165.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(17, 12)
        Me.Label165.TabIndex = 459
        Me.Label165.Text = "點"
        '
        '指定清倉3上限點數NumericUpDown
        '
        Me.指定清倉3上限點數NumericUpDown.DecimalPlaces = 2
        Me.指定清倉3上限點數NumericUpDown.Location = New System.Drawing.Point(62, 17)
        Me.指定清倉3上限點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.指定清倉3上限點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.指定清倉3上限點數NumericUpDown.Name = "指定清倉3上限點數NumericUpDown"
        Me.指定清倉3上限點數NumericUpDown.Size = New System.Drawing.Size(69, 22)
        Me.指定清倉3上限點數NumericUpDown.TabIndex = 460
        Me.指定清倉3上限點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.指定清倉3上限點數NumericUpDown.ThousandsSeparator = True
        Me.指定清倉3上限點數NumericUpDown.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        '指定清倉3上限點數RadioButton
        '
        Me.指定清倉3上限點數RadioButton.AutoSize = True
        Me.指定清倉3上限點數RadioButton.Checked = True
        Me.指定清倉3上限點數RadioButton.Location = New System.Drawing.Point(10, 19)
        Me.指定清倉3上限點數RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉3上限點數RadioButton.Name = "指定清倉3上限點數RadioButton"
        Me.指定清倉3上限點數RadioButton.Size = New System.Drawing.Size(53, 16)
        Me.指定清倉3上限點數RadioButton.TabIndex = 459
        Me.指定清倉3上限點數RadioButton.TabStop = True
        Me.指定清倉3上限點數RadioButton.Text = "價格<"
        Me.指定清倉3上限點數RadioButton.UseVisualStyleBackColor = True
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(505, 161)
        Me.Label166.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(17, 12)
        Me.Label166.TabIndex = 458
        Me.Label166.Text = "至"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label167)
        Me.GroupBox22.Controls.Add(Me.指定清倉3下限履約價NumericUpDown)
        Me.GroupBox22.Controls.Add(Me.指定清倉3下限履約價RadioButton)
        Me.GroupBox22.Controls.Add(Me.指定清倉3下限檔位ComboBox)
        Me.GroupBox22.Controls.Add(Me.指定清倉3下限檔位RadioButton)
        Me.GroupBox22.Controls.Add(Me.Label168)
        Me.GroupBox22.Controls.Add(Me.指定清倉3下限點數NumericUpDown)
        Me.GroupBox22.Controls.Add(Me.指定清倉3下限點數RadioButton)
        Me.GroupBox22.Location = New System.Drawing.Point(321, 123)
        Me.GroupBox22.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox22.Size = New System.Drawing.Size(171, 94)
        Me.GroupBox22.TabIndex = 456
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "下單範圍1"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(144, 70)
        Me.Label167.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(17, 12)
        Me.Label167.TabIndex = 465
        Me.Label167.Text = "點"
        '
        '指定清倉3下限履約價NumericUpDown
        '
        Me.指定清倉3下限履約價NumericUpDown.Location = New System.Drawing.Point(70, 66)
        Me.指定清倉3下限履約價NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.指定清倉3下限履約價NumericUpDown.Name = "指定清倉3下限履約價NumericUpDown"
        Me.指定清倉3下限履約價NumericUpDown.Size = New System.Drawing.Size(69, 22)
        Me.指定清倉3下限履約價NumericUpDown.TabIndex = 464
        Me.指定清倉3下限履約價NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.指定清倉3下限履約價NumericUpDown.ThousandsSeparator = True
        Me.指定清倉3下限履約價NumericUpDown.Value = New Decimal(New Integer() {21000, 0, 0, 0})
        '
        '指定清倉3下限履約價RadioButton
        '
        Me.指定清倉3下限履約價RadioButton.AutoSize = True
        Me.指定清倉3下限履約價RadioButton.Location = New System.Drawing.Point(10, 69)
        Me.指定清倉3下限履約價RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉3下限履約價RadioButton.Name = "指定清倉3下限履約價RadioButton"
        Me.指定清倉3下限履約價RadioButton.Size = New System.Drawing.Size(59, 16)
        Me.指定清倉3下限履約價RadioButton.TabIndex = 463
        Me.指定清倉3下限履約價RadioButton.Text = "履約價"
        Me.指定清倉3下限履約價RadioButton.UseVisualStyleBackColor = True
        '
        '指定清倉3下限檔位ComboBox
        '
        Me.指定清倉3下限檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.指定清倉3下限檔位ComboBox.FormattingEnabled = True
        Me.指定清倉3下限檔位ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.指定清倉3下限檔位ComboBox.Location = New System.Drawing.Point(30, 42)
        Me.指定清倉3下限檔位ComboBox.Name = "指定清倉3下限檔位ComboBox"
        Me.指定清倉3下限檔位ComboBox.Size = New System.Drawing.Size(116, 20)
        Me.指定清倉3下限檔位ComboBox.TabIndex = 462
        '
        '指定清倉3下限檔位RadioButton
        '
        Me.指定清倉3下限檔位RadioButton.AutoSize = True
        Me.指定清倉3下限檔位RadioButton.Location = New System.Drawing.Point(10, 45)
        Me.指定清倉3下限檔位RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉3下限檔位RadioButton.Name = "指定清倉3下限檔位RadioButton"
        Me.指定清倉3下限檔位RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.指定清倉3下限檔位RadioButton.TabIndex = 461
        Me.指定清倉3下限檔位RadioButton.UseVisualStyleBackColor = True
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(135, 21)
        Me.Label168.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(17, 12)
        Me.Label168.TabIndex = 459
        Me.Label168.Text = "點"
        '
        '指定清倉3下限點數NumericUpDown
        '
        Me.指定清倉3下限點數NumericUpDown.DecimalPlaces = 2
        Me.指定清倉3下限點數NumericUpDown.Location = New System.Drawing.Point(62, 17)
        Me.指定清倉3下限點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.指定清倉3下限點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.指定清倉3下限點數NumericUpDown.Name = "指定清倉3下限點數NumericUpDown"
        Me.指定清倉3下限點數NumericUpDown.Size = New System.Drawing.Size(69, 22)
        Me.指定清倉3下限點數NumericUpDown.TabIndex = 460
        Me.指定清倉3下限點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.指定清倉3下限點數NumericUpDown.ThousandsSeparator = True
        '
        '指定清倉3下限點數RadioButton
        '
        Me.指定清倉3下限點數RadioButton.AutoSize = True
        Me.指定清倉3下限點數RadioButton.Checked = True
        Me.指定清倉3下限點數RadioButton.Location = New System.Drawing.Point(10, 19)
        Me.指定清倉3下限點數RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉3下限點數RadioButton.Name = "指定清倉3下限點數RadioButton"
        Me.指定清倉3下限點數RadioButton.Size = New System.Drawing.Size(53, 16)
        Me.指定清倉3下限點數RadioButton.TabIndex = 459
        Me.指定清倉3下限點數RadioButton.TabStop = True
        Me.指定清倉3下限點數RadioButton.Text = "價格>"
        Me.指定清倉3下限點數RadioButton.UseVisualStyleBackColor = True
        '
        '指定清倉3定時啟動2CheckBox
        '
        Me.指定清倉3定時啟動2CheckBox.AutoSize = True
        Me.指定清倉3定時啟動2CheckBox.Location = New System.Drawing.Point(720, 263)
        Me.指定清倉3定時啟動2CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉3定時啟動2CheckBox.Name = "指定清倉3定時啟動2CheckBox"
        Me.指定清倉3定時啟動2CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.指定清倉3定時啟動2CheckBox.TabIndex = 454
        Me.指定清倉3定時啟動2CheckBox.Text = "定時啟動"
        Me.指定清倉3定時啟動2CheckBox.UseVisualStyleBackColor = True
        '
        '指定清倉3定時啟動1CheckBox
        '
        Me.指定清倉3定時啟動1CheckBox.AutoSize = True
        Me.指定清倉3定時啟動1CheckBox.Location = New System.Drawing.Point(486, 263)
        Me.指定清倉3定時啟動1CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉3定時啟動1CheckBox.Name = "指定清倉3定時啟動1CheckBox"
        Me.指定清倉3定時啟動1CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.指定清倉3定時啟動1CheckBox.TabIndex = 453
        Me.指定清倉3定時啟動1CheckBox.Text = "定時啟動"
        Me.指定清倉3定時啟動1CheckBox.UseVisualStyleBackColor = True
        '
        '指定清倉3預約時間2DateTimePicker
        '
        Me.指定清倉3預約時間2DateTimePicker.CustomFormat = "HH:mm:ss"
        Me.指定清倉3預約時間2DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.指定清倉3預約時間2DateTimePicker.Location = New System.Drawing.Point(792, 260)
        Me.指定清倉3預約時間2DateTimePicker.Name = "指定清倉3預約時間2DateTimePicker"
        Me.指定清倉3預約時間2DateTimePicker.ShowUpDown = True
        Me.指定清倉3預約時間2DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.指定清倉3預約時間2DateTimePicker.TabIndex = 452
        '
        '指定清倉3預約時間1DateTimePicker
        '
        Me.指定清倉3預約時間1DateTimePicker.CustomFormat = "HH:mm:ss"
        Me.指定清倉3預約時間1DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.指定清倉3預約時間1DateTimePicker.Location = New System.Drawing.Point(558, 260)
        Me.指定清倉3預約時間1DateTimePicker.Name = "指定清倉3預約時間1DateTimePicker"
        Me.指定清倉3預約時間1DateTimePicker.ShowUpDown = True
        Me.指定清倉3預約時間1DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.指定清倉3預約時間1DateTimePicker.TabIndex = 451
        '
        '指定清倉3重啟總開關狀態ComboBox
        '
        Me.指定清倉3重啟總開關狀態ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.指定清倉3重啟總開關狀態ComboBox.FormattingEnabled = True
        Me.指定清倉3重啟總開關狀態ComboBox.Items.AddRange(New Object() {"不執行", "執行", "維持重啟前狀態"})
        Me.指定清倉3重啟總開關狀態ComboBox.Location = New System.Drawing.Point(370, 16)
        Me.指定清倉3重啟總開關狀態ComboBox.Name = "指定清倉3重啟總開關狀態ComboBox"
        Me.指定清倉3重啟總開關狀態ComboBox.Size = New System.Drawing.Size(135, 20)
        Me.指定清倉3重啟總開關狀態ComboBox.TabIndex = 441
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(189, 21)
        Me.Label169.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(173, 12)
        Me.Label169.TabIndex = 440
        Me.Label169.Text = "程式啟動時，總開關與立即啟動"
        '
        'Label451
        '
        Me.Label451.AutoSize = True
        Me.Label451.Location = New System.Drawing.Point(1058, 164)
        Me.Label451.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(29, 12)
        Me.Label451.TabIndex = 423
        Me.Label451.Text = "秒鐘"
        '
        '指定清倉3秒數NumericUpDown
        '
        Me.指定清倉3秒數NumericUpDown.Location = New System.Drawing.Point(986, 158)
        Me.指定清倉3秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.指定清倉3秒數NumericUpDown.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.指定清倉3秒數NumericUpDown.Name = "指定清倉3秒數NumericUpDown"
        Me.指定清倉3秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.指定清倉3秒數NumericUpDown.TabIndex = 422
        Me.指定清倉3秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.指定清倉3秒數NumericUpDown.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label543
        '
        Me.Label543.AutoSize = True
        Me.Label543.Location = New System.Drawing.Point(908, 164)
        Me.Label543.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(77, 12)
        Me.Label543.TabIndex = 421
        Me.Label543.Text = "口，下單間距"
        '
        '指定清倉3口數NumericUpDown
        '
        Me.指定清倉3口數NumericUpDown.Location = New System.Drawing.Point(839, 159)
        Me.指定清倉3口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.指定清倉3口數NumericUpDown.Name = "指定清倉3口數NumericUpDown"
        Me.指定清倉3口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.指定清倉3口數NumericUpDown.TabIndex = 420
        Me.指定清倉3口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.指定清倉3口數NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label544
        '
        Me.Label544.AutoSize = True
        Me.Label544.Location = New System.Drawing.Point(715, 165)
        Me.Label544.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label544.Name = "Label544"
        Me.Label544.Size = New System.Drawing.Size(125, 12)
        Me.Label544.TabIndex = 419
        Me.Label544.Text = "開始平倉，每次下單："
        '
        'Label545
        '
        Me.Label545.AutoSize = True
        Me.Label545.Location = New System.Drawing.Point(201, 166)
        Me.Label545.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label545.Name = "Label545"
        Me.Label545.Size = New System.Drawing.Size(113, 12)
        Me.Label545.TabIndex = 416
        Me.Label545.Text = "價位，指定清倉範圍"
        '
        '指定清倉3價位ComboBox
        '
        Me.指定清倉3價位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.指定清倉3價位ComboBox.FormattingEnabled = True
        Me.指定清倉3價位ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.指定清倉3價位ComboBox.Location = New System.Drawing.Point(98, 162)
        Me.指定清倉3價位ComboBox.Name = "指定清倉3價位ComboBox"
        Me.指定清倉3價位ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.指定清倉3價位ComboBox.TabIndex = 415
        '
        'Label546
        '
        Me.Label546.AutoSize = True
        Me.Label546.Location = New System.Drawing.Point(75, 166)
        Me.Label546.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(17, 12)
        Me.Label546.TabIndex = 414
        Me.Label546.Text = "以"
        '
        '指定清倉3立即啟動CheckBox
        '
        Me.指定清倉3立即啟動CheckBox.AutoSize = True
        Me.指定清倉3立即啟動CheckBox.Location = New System.Drawing.Point(63, 92)
        Me.指定清倉3立即啟動CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.指定清倉3立即啟動CheckBox.Name = "指定清倉3立即啟動CheckBox"
        Me.指定清倉3立即啟動CheckBox.Size = New System.Drawing.Size(554, 16)
        Me.指定清倉3立即啟動CheckBox.TabIndex = 413
        Me.指定清倉3立即啟動CheckBox.Text = "立即啟動：勾選後系統將立即開始平倉 (備註:會依照設定的區間範圍，從點數最高的檔位開始清倉。)"
        Me.指定清倉3立即啟動CheckBox.UseVisualStyleBackColor = True
        '
        '指定清倉3總開關CheckBox
        '
        Me.指定清倉3總開關CheckBox.AutoSize = True
        Me.指定清倉3總開關CheckBox.Location = New System.Drawing.Point(22, 21)
        Me.指定清倉3總開關CheckBox.Name = "指定清倉3總開關CheckBox"
        Me.指定清倉3總開關CheckBox.Size = New System.Drawing.Size(125, 16)
        Me.指定清倉3總開關CheckBox.TabIndex = 389
        Me.指定清倉3總開關CheckBox.Text = "總開關 (指定清倉3)"
        Me.指定清倉3總開關CheckBox.UseVisualStyleBackColor = True
        '
        '指定清倉3ApplyButton
        '
        Me.指定清倉3ApplyButton.Location = New System.Drawing.Point(694, 14)
        Me.指定清倉3ApplyButton.Name = "指定清倉3ApplyButton"
        Me.指定清倉3ApplyButton.Size = New System.Drawing.Size(50, 23)
        Me.指定清倉3ApplyButton.TabIndex = 388
        Me.指定清倉3ApplyButton.Text = "APPLY"
        Me.指定清倉3ApplyButton.UseVisualStyleBackColor = True
        '
        '指定清倉3LoadButton
        '
        Me.指定清倉3LoadButton.Location = New System.Drawing.Point(624, 14)
        Me.指定清倉3LoadButton.Name = "指定清倉3LoadButton"
        Me.指定清倉3LoadButton.Size = New System.Drawing.Size(50, 23)
        Me.指定清倉3LoadButton.TabIndex = 387
        Me.指定清倉3LoadButton.Text = "LOAD"
        Me.指定清倉3LoadButton.UseVisualStyleBackColor = True
        '
        '指定清倉3SaveButton
        '
        Me.指定清倉3SaveButton.Location = New System.Drawing.Point(537, 14)
        Me.指定清倉3SaveButton.Name = "指定清倉3SaveButton"
        Me.指定清倉3SaveButton.Size = New System.Drawing.Size(69, 23)
        Me.指定清倉3SaveButton.TabIndex = 386
        Me.指定清倉3SaveButton.Text = "SAVE AS"
        Me.指定清倉3SaveButton.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Controls.Add(Me.Panel2)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1447, 255)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "花式下單法"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.AutoScrollMinSize = New System.Drawing.Size(1424, 700)
        Me.Panel2.Controls.Add(Me.花式下單顯示列數NumericUpDown)
        Me.Panel2.Controls.Add(Me.Label311)
        Me.Panel2.Controls.Add(Me.Label432)
        Me.Panel2.Controls.Add(Me.花式下單總開關CheckBox)
        Me.Panel2.Controls.Add(Me.花式下單ApplyButton)
        Me.Panel2.Controls.Add(Me.花式下單LoadButton)
        Me.Panel2.Controls.Add(Me.花式下單SaveButton)
        Me.Panel2.Controls.Add(Me.花式下單狀態備註20TextBox)
        Me.Panel2.Controls.Add(Me.花式下單已跑次數20NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單倒數計時20NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單保證金20NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單次數20NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單間隔秒20NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單口數20NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單價位20ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣20ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單履約價20ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣權20ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單狀態20Button)
        Me.Panel2.Controls.Add(Me.花式下單狀態備註19TextBox)
        Me.Panel2.Controls.Add(Me.花式下單已跑次數19NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單倒數計時19NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單保證金19NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單次數19NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單間隔秒19NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單口數19NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單價位19ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣19ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單履約價19ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣權19ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單狀態19Button)
        Me.Panel2.Controls.Add(Me.花式下單狀態備註18TextBox)
        Me.Panel2.Controls.Add(Me.花式下單已跑次數18NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單倒數計時18NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單保證金18NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單次數18NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單間隔秒18NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單口數18NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單價位18ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣18ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單履約價18ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣權18ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單狀態18Button)
        Me.Panel2.Controls.Add(Me.花式下單狀態備註17TextBox)
        Me.Panel2.Controls.Add(Me.花式下單已跑次數17NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單倒數計時17NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單保證金17NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單次數17NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單間隔秒17NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單口數17NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單價位17ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣17ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單履約價17ComboBox)
    End Sub

End Class
