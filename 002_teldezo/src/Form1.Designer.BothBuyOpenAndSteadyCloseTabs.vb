Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Me.Label527.Location = New System.Drawing.Point(192, 146)
        Me.Label527.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(53, 12)
        Me.Label527.TabIndex = 389
        Me.Label527.Text = "價位，在"
        Me.雙賣建倉價位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.雙賣建倉價位ComboBox.FormattingEnabled = True
        Me.雙賣建倉價位ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.雙賣建倉價位ComboBox.Location = New System.Drawing.Point(89, 142)
        Me.雙賣建倉價位ComboBox.Name = "雙賣建倉價位ComboBox"
        Me.雙賣建倉價位ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.雙賣建倉價位ComboBox.TabIndex = 388
        '
        'Label528
        '
        Me.Label528.AutoSize = True
        Me.Label528.Location = New System.Drawing.Point(63, 146)
        Me.Label528.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label528.Name = "Label528"
        Me.Label528.Size = New System.Drawing.Size(17, 12)
        Me.Label528.TabIndex = 387
        Me.Label528.Text = "以"
        '
        '雙賣建倉立即啟動CheckBox
        '
        Me.雙賣建倉立即啟動CheckBox.AutoSize = True
        Me.雙賣建倉立即啟動CheckBox.Location = New System.Drawing.Point(44, 93)
        Me.雙賣建倉立即啟動CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙賣建倉立即啟動CheckBox.Name = "雙賣建倉立即啟動CheckBox"
        Me.雙賣建倉立即啟動CheckBox.Size = New System.Drawing.Size(551, 16)
        Me.雙賣建倉立即啟動CheckBox.TabIndex = 386
        Me.雙賣建倉立即啟動CheckBox.Text = "立即啟動：勾選後系統將立即開始建倉 (備註：依買權／賣權點數較低者優先建倉，以達到點數平衡)"
        Me.雙賣建倉立即啟動CheckBox.UseVisualStyleBackColor = True
        '
        '雙賣建倉總開關CheckBox
        '
        Me.雙賣建倉總開關CheckBox.AutoSize = True
        Me.雙賣建倉總開關CheckBox.Checked = True
        Me.雙賣建倉總開關CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.雙賣建倉總開關CheckBox.Location = New System.Drawing.Point(22, 21)
        Me.雙賣建倉總開關CheckBox.Name = "雙賣建倉總開關CheckBox"
        Me.雙賣建倉總開關CheckBox.Size = New System.Drawing.Size(149, 16)
        Me.雙賣建倉總開關CheckBox.TabIndex = 385
        Me.雙賣建倉總開關CheckBox.Text = "總開關 (雙賣建倉 SELL)"
        Me.雙賣建倉總開關CheckBox.UseVisualStyleBackColor = True
        '
        '雙賣建倉ApplyButton
        '
        Me.雙賣建倉ApplyButton.Location = New System.Drawing.Point(694, 14)
        Me.雙賣建倉ApplyButton.Name = "雙賣建倉ApplyButton"
        Me.雙賣建倉ApplyButton.Size = New System.Drawing.Size(50, 23)
        Me.雙賣建倉ApplyButton.TabIndex = 384
        Me.雙賣建倉ApplyButton.Text = "APPLY"
        Me.雙賣建倉ApplyButton.UseVisualStyleBackColor = True
        '
        '雙賣建倉LoadButton
        '
        Me.雙賣建倉LoadButton.Location = New System.Drawing.Point(624, 14)
        Me.雙賣建倉LoadButton.Name = "雙賣建倉LoadButton"
        Me.雙賣建倉LoadButton.Size = New System.Drawing.Size(50, 23)
        Me.雙賣建倉LoadButton.TabIndex = 383
        Me.雙賣建倉LoadButton.Text = "LOAD"
        Me.雙賣建倉LoadButton.UseVisualStyleBackColor = True
        '
        '雙賣建倉SaveButton
        '
        Me.雙賣建倉SaveButton.Location = New System.Drawing.Point(537, 14)
        Me.雙賣建倉SaveButton.Name = "雙賣建倉SaveButton"
        Me.雙賣建倉SaveButton.Size = New System.Drawing.Size(69, 23)
        Me.雙賣建倉SaveButton.TabIndex = 382
        Me.雙賣建倉SaveButton.Text = "SAVE AS"
        Me.雙賣建倉SaveButton.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel21)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1447, 255)
        Me.TabPage2.TabIndex = 24
        Me.TabPage2.Text = "雙買建倉"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel21
        '
        Me.Panel21.AutoScroll = True
        Me.Panel21.AutoScrollMinSize = New System.Drawing.Size(1400, 340)
        Me.Panel21.Controls.Add(Me.Label476)
        Me.Panel21.Controls.Add(Me.Label349)
        Me.Panel21.Controls.Add(Me.Label209)
        Me.Panel21.Controls.Add(Me.Label211)
        Me.Panel21.Controls.Add(Me.Label231)
        Me.Panel21.Controls.Add(Me.Label233)
        Me.Panel21.Controls.Add(Me.Label234)
        Me.Panel21.Controls.Add(Me.Label419)
        Me.Panel21.Controls.Add(Me.Label420)
        Me.Panel21.Controls.Add(Me.雙買建倉定時啟動3CheckBox)
        Me.Panel21.Controls.Add(Me.雙買建倉預約時間3DateTimePicker)
        Me.Panel21.Controls.Add(Me.GroupBox39)
        Me.Panel21.Controls.Add(Me.雙買建倉定時啟動2CheckBox)
        Me.Panel21.Controls.Add(Me.雙買建倉定時啟動1CheckBox)
        Me.Panel21.Controls.Add(Me.雙買建倉重啟總開關狀態ComboBox)
        Me.Panel21.Controls.Add(Me.Label437)
        Me.Panel21.Controls.Add(Me.GroupBox40)
        Me.Panel21.Controls.Add(Me.雙買建倉完畢啟動CheckBox)
        Me.Panel21.Controls.Add(Me.雙買建倉預約時間2DateTimePicker)
        Me.Panel21.Controls.Add(Me.雙買建倉預約時間1DateTimePicker)
        Me.Panel21.Controls.Add(Me.Label448)
        Me.Panel21.Controls.Add(Me.雙買建倉點數均低點NumericUpDown)
        Me.Panel21.Controls.Add(Me.雙買建倉點數均低CheckBox)
        Me.Panel21.Controls.Add(Me.雙買建倉優先平倉價內CheckBox)
        Me.Panel21.Controls.Add(Me.Label449)
        Me.Panel21.Controls.Add(Me.雙買建倉秒數NumericUpDown)
        Me.Panel21.Controls.Add(Me.Label529)
        Me.Panel21.Controls.Add(Me.雙買建倉口數NumericUpDown)
        Me.Panel21.Controls.Add(Me.Label530)
        Me.Panel21.Controls.Add(Me.GroupBox41)
        Me.Panel21.Controls.Add(Me.Label532)
        Me.Panel21.Controls.Add(Me.GroupBox42)
        Me.Panel21.Controls.Add(Me.Label534)
        Me.Panel21.Controls.Add(Me.雙買建倉價位ComboBox)
        Me.Panel21.Controls.Add(Me.Label535)
        Me.Panel21.Controls.Add(Me.雙買建倉立即啟動CheckBox)
        Me.Panel21.Controls.Add(Me.雙買建倉總開關CheckBox)
        Me.Panel21.Controls.Add(Me.雙買建倉ApplyButton)
        Me.Panel21.Controls.Add(Me.雙買建倉LoadButton)
        Me.Panel21.Controls.Add(Me.雙買建倉SaveButton)
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel21.Location = New System.Drawing.Point(3, 3)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(1441, 249)
        Me.Panel21.TabIndex = 7
        '
        'Label476
        '
        Me.Label476.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label476.Location = New System.Drawing.Point(1136, 64)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(2, 258)
        Me.Label476.TabIndex = 518
        '
        'Label349
        '
        Me.Label349.AutoSize = True
        Me.Label349.Location = New System.Drawing.Point(453, 271)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(254, 12)
        Me.Label349.TabIndex = 515
        Me.Label349.Text = "   （可設定多組時間，定時自動啟動減倉邏輯）"
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Location = New System.Drawing.Point(820, 14)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(248, 12)
        Me.Label209.TabIndex = 504
        Me.Label209.Text = "註:當本策略啟動時，系統會自動關閉其他策略"
        '
        'Label211
        '
        Me.Label211.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label211.Location = New System.Drawing.Point(414, 202)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(2, 120)
        Me.Label211.TabIndex = 503
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.ForeColor = System.Drawing.Color.Blue
        Me.Label231.Location = New System.Drawing.Point(423, 210)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(158, 12)
        Me.Label231.TabIndex = 502
        Me.Label231.Text = "3.預約啟動時段（定時建倉）"
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.ForeColor = System.Drawing.Color.Blue
        Me.Label233.Location = New System.Drawing.Point(30, 210)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(86, 12)
        Me.Label233.TabIndex = 500
        Me.Label233.Text = "2.停止條件設定"
        '
        'Label234
        '
        Me.Label234.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label234.Location = New System.Drawing.Point(1, 200)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(1136, 2)
        Me.Label234.TabIndex = 499
        '
        'Label419
        '
        Me.Label419.AutoSize = True
        Me.Label419.ForeColor = System.Drawing.Color.Blue
        Me.Label419.Location = New System.Drawing.Point(30, 70)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(86, 12)
        Me.Label419.TabIndex = 495
        Me.Label419.Text = "1.啟動條件設定"
        '
        'Label420
        '
        Me.Label420.BackColor = System.Drawing.Color.Orange
        Me.Label420.Location = New System.Drawing.Point(1, 60)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(1200, 4)
        Me.Label420.TabIndex = 493
        '
        '雙買建倉定時啟動3CheckBox
        '
        Me.雙買建倉定時啟動3CheckBox.AutoSize = True
        Me.雙買建倉定時啟動3CheckBox.Location = New System.Drawing.Point(911, 240)
        Me.雙買建倉定時啟動3CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙買建倉定時啟動3CheckBox.Name = "雙買建倉定時啟動3CheckBox"
        Me.雙買建倉定時啟動3CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.雙買建倉定時啟動3CheckBox.TabIndex = 420
        Me.雙買建倉定時啟動3CheckBox.Text = "定時啟動"
        Me.雙買建倉定時啟動3CheckBox.UseVisualStyleBackColor = True
        '
        '雙買建倉預約時間3DateTimePicker
        '
        Me.雙買建倉預約時間3DateTimePicker.CustomFormat = "HH:mm:ss"
        Me.雙買建倉預約時間3DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.雙買建倉預約時間3DateTimePicker.Location = New System.Drawing.Point(983, 236)
        Me.雙買建倉預約時間3DateTimePicker.Name = "雙買建倉預約時間3DateTimePicker"
        Me.雙買建倉預約時間3DateTimePicker.ShowUpDown = True
        Me.雙買建倉預約時間3DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.雙買建倉預約時間3DateTimePicker.TabIndex = 419
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.雙買建倉點數正RadioButton)
        Me.GroupBox39.Controls.Add(Me.雙買建倉點數負RadioButton)
        Me.GroupBox39.Location = New System.Drawing.Point(205, 224)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(50, 60)
        Me.GroupBox39.TabIndex = 417
        Me.GroupBox39.TabStop = False
        '
        '雙買建倉點數正RadioButton
        '
        Me.雙買建倉點數正RadioButton.AutoSize = True
        Me.雙買建倉點數正RadioButton.Location = New System.Drawing.Point(4, 36)
        Me.雙買建倉點數正RadioButton.Name = "雙買建倉點數正RadioButton"
        Me.雙買建倉點數正RadioButton.Size = New System.Drawing.Size(35, 16)
        Me.雙買建倉點數正RadioButton.TabIndex = 419
        Me.雙買建倉點數正RadioButton.Text = "正"
        Me.雙買建倉點數正RadioButton.UseVisualStyleBackColor = True
        '
        '雙買建倉點數負RadioButton
        '
        Me.雙買建倉點數負RadioButton.AutoSize = True
        Me.雙買建倉點數負RadioButton.Checked = True
        Me.雙買建倉點數負RadioButton.Location = New System.Drawing.Point(5, 14)
        Me.雙買建倉點數負RadioButton.Name = "雙買建倉點數負RadioButton"
        Me.雙買建倉點數負RadioButton.Size = New System.Drawing.Size(35, 16)
        Me.雙買建倉點數負RadioButton.TabIndex = 418
        Me.雙買建倉點數負RadioButton.TabStop = True
        Me.雙買建倉點數負RadioButton.Text = "負"
        Me.雙買建倉點數負RadioButton.UseVisualStyleBackColor = True
        '
        '雙買建倉定時啟動2CheckBox
        '
        Me.雙買建倉定時啟動2CheckBox.AutoSize = True
        Me.雙買建倉定時啟動2CheckBox.Location = New System.Drawing.Point(673, 240)
        Me.雙買建倉定時啟動2CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙買建倉定時啟動2CheckBox.Name = "雙買建倉定時啟動2CheckBox"
        Me.雙買建倉定時啟動2CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.雙買建倉定時啟動2CheckBox.TabIndex = 416
        Me.雙買建倉定時啟動2CheckBox.Text = "定時啟動"
        Me.雙買建倉定時啟動2CheckBox.UseVisualStyleBackColor = True
        '
        '雙買建倉定時啟動1CheckBox
        '
        Me.雙買建倉定時啟動1CheckBox.AutoSize = True
        Me.雙買建倉定時啟動1CheckBox.Location = New System.Drawing.Point(437, 240)
        Me.雙買建倉定時啟動1CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙買建倉定時啟動1CheckBox.Name = "雙買建倉定時啟動1CheckBox"
        Me.雙買建倉定時啟動1CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.雙買建倉定時啟動1CheckBox.TabIndex = 415
        Me.雙買建倉定時啟動1CheckBox.Text = "定時啟動"
        Me.雙買建倉定時啟動1CheckBox.UseVisualStyleBackColor = True
        '
        '雙買建倉重啟總開關狀態ComboBox
        '
        Me.雙買建倉重啟總開關狀態ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.雙買建倉重啟總開關狀態ComboBox.FormattingEnabled = True
        Me.雙買建倉重啟總開關狀態ComboBox.Items.AddRange(New Object() {"不執行", "執行", "維持重啟前狀態"})
        Me.雙買建倉重啟總開關狀態ComboBox.Location = New System.Drawing.Point(363, 17)
        Me.雙買建倉重啟總開關狀態ComboBox.Name = "雙買建倉重啟總開關狀態ComboBox"
        Me.雙買建倉重啟總開關狀態ComboBox.Size = New System.Drawing.Size(135, 20)
        Me.雙買建倉重啟總開關狀態ComboBox.TabIndex = 414
        '
        'Label437
        '
        Me.Label437.AutoSize = True
        Me.Label437.Location = New System.Drawing.Point(232, 22)
        Me.Label437.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(113, 12)
        Me.Label437.TabIndex = 413
        Me.Label437.Text = "程式啟動時，總開關"
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.雙買建倉完畢啟動雙賣建倉CheckBox)
        Me.GroupBox40.Controls.Add(Me.雙買建倉完畢啟動閃電清倉CheckBox)
        Me.GroupBox40.Controls.Add(Me.雙買建倉完畢啟動指定清倉3CheckBox)
        Me.GroupBox40.Controls.Add(Me.雙買建倉完畢啟動指定清倉2CheckBox)
        Me.GroupBox40.Controls.Add(Me.雙買建倉完畢啟動指定清倉1CheckBox)
        Me.GroupBox40.Controls.Add(Me.雙買建倉完畢啟動穩步清倉CheckBox)
        Me.GroupBox40.Controls.Add(Me.雙買建倉完畢啟動保證金回收2CheckBox)
        Me.GroupBox40.Controls.Add(Me.雙買建倉完畢啟動保證金回收1CheckBox)
        Me.GroupBox40.Controls.Add(Me.雙買建倉完畢啟動Put總點數管控CheckBox)
        Me.GroupBox40.Controls.Add(Me.雙買建倉完畢啟動Call總點數管控CheckBox)
        Me.GroupBox40.Controls.Add(Me.雙買建倉完畢啟動CP比值平衡法CheckBox)
        Me.GroupBox40.Location = New System.Drawing.Point(1162, 107)
        Me.GroupBox40.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox40.Size = New System.Drawing.Size(226, 145)
        Me.GroupBox40.TabIndex = 412
        Me.GroupBox40.TabStop = False
        '
        '雙買建倉完畢啟動雙賣建倉CheckBox
        '
        Me.雙買建倉完畢啟動雙賣建倉CheckBox.AutoSize = True
        Me.雙買建倉完畢啟動雙賣建倉CheckBox.Location = New System.Drawing.Point(125, 94)
        Me.雙買建倉完畢啟動雙賣建倉CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙買建倉完畢啟動雙賣建倉CheckBox.Name = "雙買建倉完畢啟動雙賣建倉CheckBox"
        Me.雙買建倉完畢啟動雙賣建倉CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.雙買建倉完畢啟動雙賣建倉CheckBox.TabIndex = 10
        Me.雙買建倉完畢啟動雙賣建倉CheckBox.Text = "雙賣建倉"
        Me.雙買建倉完畢啟動雙賣建倉CheckBox.UseVisualStyleBackColor = True
        '
        '雙買建倉完畢啟動閃電清倉CheckBox
        '
        Me.雙買建倉完畢啟動閃電清倉CheckBox.AutoSize = True
        Me.雙買建倉完畢啟動閃電清倉CheckBox.Location = New System.Drawing.Point(125, 74)
        Me.雙買建倉完畢啟動閃電清倉CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙買建倉完畢啟動閃電清倉CheckBox.Name = "雙買建倉完畢啟動閃電清倉CheckBox"
        Me.雙買建倉完畢啟動閃電清倉CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.雙買建倉完畢啟動閃電清倉CheckBox.TabIndex = 9
        Me.雙買建倉完畢啟動閃電清倉CheckBox.Text = "閃電清倉"
        Me.雙買建倉完畢啟動閃電清倉CheckBox.UseVisualStyleBackColor = True
        '
        '雙買建倉完畢啟動指定清倉3CheckBox
        '
        Me.雙買建倉完畢啟動指定清倉3CheckBox.AutoSize = True
        Me.雙買建倉完畢啟動指定清倉3CheckBox.Location = New System.Drawing.Point(125, 54)
        Me.雙買建倉完畢啟動指定清倉3CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙買建倉完畢啟動指定清倉3CheckBox.Name = "雙買建倉完畢啟動指定清倉3CheckBox"
        Me.雙買建倉完畢啟動指定清倉3CheckBox.Size = New System.Drawing.Size(84, 16)
        Me.雙買建倉完畢啟動指定清倉3CheckBox.TabIndex = 8
        Me.雙買建倉完畢啟動指定清倉3CheckBox.Text = "指定清倉3*"
        Me.雙買建倉完畢啟動指定清倉3CheckBox.UseVisualStyleBackColor = True
        '
        '雙買建倉完畢啟動指定清倉2CheckBox
        '
        Me.雙買建倉完畢啟動指定清倉2CheckBox.AutoSize = True
        Me.雙買建倉完畢啟動指定清倉2CheckBox.Location = New System.Drawing.Point(125, 34)
        Me.雙買建倉完畢啟動指定清倉2CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙買建倉完畢啟動指定清倉2CheckBox.Name = "雙買建倉完畢啟動指定清倉2CheckBox"
        Me.雙買建倉完畢啟動指定清倉2CheckBox.Size = New System.Drawing.Size(84, 16)
        Me.雙買建倉完畢啟動指定清倉2CheckBox.TabIndex = 7
        Me.雙買建倉完畢啟動指定清倉2CheckBox.Text = "指定清倉2*"
        Me.雙買建倉完畢啟動指定清倉2CheckBox.UseVisualStyleBackColor = True
        '
        '雙買建倉完畢啟動指定清倉1CheckBox
        '
        Me.雙買建倉完畢啟動指定清倉1CheckBox.AutoSize = True
        Me.雙買建倉完畢啟動指定清倉1CheckBox.Location = New System.Drawing.Point(125, 14)
        Me.雙買建倉完畢啟動指定清倉1CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙買建倉完畢啟動指定清倉1CheckBox.Name = "雙買建倉完畢啟動指定清倉1CheckBox"
        Me.雙買建倉完畢啟動指定清倉1CheckBox.Size = New System.Drawing.Size(84, 16)
        Me.雙買建倉完畢啟動指定清倉1CheckBox.TabIndex = 6
        Me.雙買建倉完畢啟動指定清倉1CheckBox.Text = "指定清倉1*"
        Me.雙買建倉完畢啟動指定清倉1CheckBox.UseVisualStyleBackColor = True
        '
        '雙買建倉完畢啟動穩步清倉CheckBox
        '
        Me.雙買建倉完畢啟動穩步清倉CheckBox.AutoSize = True
        Me.雙買建倉完畢啟動穩步清倉CheckBox.Location = New System.Drawing.Point(8, 118)
        Me.雙買建倉完畢啟動穩步清倉CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙買建倉完畢啟動穩步清倉CheckBox.Name = "雙買建倉完畢啟動穩步清倉CheckBox"
        Me.雙買建倉完畢啟動穩步清倉CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.雙買建倉完畢啟動穩步清倉CheckBox.TabIndex = 5
        Me.雙買建倉完畢啟動穩步清倉CheckBox.Text = "穩步清倉"
        Me.雙買建倉完畢啟動穩步清倉CheckBox.UseVisualStyleBackColor = True
        '
        '雙買建倉完畢啟動保證金回收2CheckBox
        '
        Me.雙買建倉完畢啟動保證金回收2CheckBox.AutoSize = True
        Me.雙買建倉完畢啟動保證金回收2CheckBox.Location = New System.Drawing.Point(8, 97)
        Me.雙買建倉完畢啟動保證金回收2CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙買建倉完畢啟動保證金回收2CheckBox.Name = "雙買建倉完畢啟動保證金回收2CheckBox"
        Me.雙買建倉完畢啟動保證金回收2CheckBox.Size = New System.Drawing.Size(90, 16)
        Me.雙買建倉完畢啟動保證金回收2CheckBox.TabIndex = 4
        Me.雙買建倉完畢啟動保證金回收2CheckBox.Text = "保證金回收2"
        Me.雙買建倉完畢啟動保證金回收2CheckBox.UseVisualStyleBackColor = True
        '
        '雙買建倉完畢啟動保證金回收1CheckBox
        '
        Me.雙買建倉完畢啟動保證金回收1CheckBox.AutoSize = True
        Me.雙買建倉完畢啟動保證金回收1CheckBox.Location = New System.Drawing.Point(8, 76)
        Me.雙買建倉完畢啟動保證金回收1CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙買建倉完畢啟動保證金回收1CheckBox.Name = "雙買建倉完畢啟動保證金回收1CheckBox"
        Me.雙買建倉完畢啟動保證金回收1CheckBox.Size = New System.Drawing.Size(90, 16)
        Me.雙買建倉完畢啟動保證金回收1CheckBox.TabIndex = 3
        Me.雙買建倉完畢啟動保證金回收1CheckBox.Text = "保證金回收1"
        Me.雙買建倉完畢啟動保證金回收1CheckBox.UseVisualStyleBackColor = True
        '
        '雙買建倉完畢啟動Put總點數管控CheckBox
        '
        Me.雙買建倉完畢啟動Put總點數管控CheckBox.AutoSize = True
        Me.雙買建倉完畢啟動Put總點數管控CheckBox.Location = New System.Drawing.Point(8, 55)
        Me.雙買建倉完畢啟動Put總點數管控CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙買建倉完畢啟動Put總點數管控CheckBox.Name = "雙買建倉完畢啟動Put總點數管控CheckBox"
        Me.雙買建倉完畢啟動Put總點數管控CheckBox.Size = New System.Drawing.Size(99, 16)
        Me.雙買建倉完畢啟動Put總點數管控CheckBox.TabIndex = 2
        Me.雙買建倉完畢啟動Put總點數管控CheckBox.Text = "Put總點數管控"
        Me.雙買建倉完畢啟動Put總點數管控CheckBox.UseVisualStyleBackColor = True
        '
        '雙買建倉完畢啟動Call總點數管控CheckBox
        '
        Me.雙買建倉完畢啟動Call總點數管控CheckBox.AutoSize = True
        Me.雙買建倉完畢啟動Call總點數管控CheckBox.Location = New System.Drawing.Point(8, 34)
        Me.雙買建倉完畢啟動Call總點數管控CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙買建倉完畢啟動Call總點數管控CheckBox.Name = "雙買建倉完畢啟動Call總點數管控CheckBox"
        Me.雙買建倉完畢啟動Call總點數管控CheckBox.Size = New System.Drawing.Size(103, 16)
        Me.雙買建倉完畢啟動Call總點數管控CheckBox.TabIndex = 1
        Me.雙買建倉完畢啟動Call總點數管控CheckBox.Text = "Call總點數管控"
        Me.雙買建倉完畢啟動Call總點數管控CheckBox.UseVisualStyleBackColor = True
        '
        '雙買建倉完畢啟動CP比值平衡法CheckBox
        '
        Me.雙買建倉完畢啟動CP比值平衡法CheckBox.AutoSize = True
        Me.雙買建倉完畢啟動CP比值平衡法CheckBox.Location = New System.Drawing.Point(8, 14)
        Me.雙買建倉完畢啟動CP比值平衡法CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙買建倉完畢啟動CP比值平衡法CheckBox.Name = "雙買建倉完畢啟動CP比值平衡法CheckBox"
        Me.雙買建倉完畢啟動CP比值平衡法CheckBox.Size = New System.Drawing.Size(104, 16)
        Me.雙買建倉完畢啟動CP比值平衡法CheckBox.TabIndex = 0
        Me.雙買建倉完畢啟動CP比值平衡法CheckBox.Text = "C/P 比值平衡法"
        Me.雙買建倉完畢啟動CP比值平衡法CheckBox.UseVisualStyleBackColor = True
        '
        '雙買建倉完畢啟動CheckBox
        '
        Me.雙買建倉完畢啟動CheckBox.AutoSize = True
        Me.雙買建倉完畢啟動CheckBox.ForeColor = System.Drawing.Color.Blue
        Me.雙買建倉完畢啟動CheckBox.Location = New System.Drawing.Point(1143, 70)
        Me.雙買建倉完畢啟動CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙買建倉完畢啟動CheckBox.Name = "雙買建倉完畢啟動CheckBox"
        Me.雙買建倉完畢啟動CheckBox.Size = New System.Drawing.Size(249, 28)
        Me.雙買建倉完畢啟動CheckBox.TabIndex = 411
        Me.雙買建倉完畢啟動CheckBox.Text = "4.建倉完成後，自動開啟以下功能總開關：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(有*號的策略將同步打開立即啟動)"
        Me.雙買建倉完畢啟動CheckBox.UseVisualStyleBackColor = True
        '
        '雙買建倉預約時間2DateTimePicker
        '
        Me.雙買建倉預約時間2DateTimePicker.CustomFormat = "HH:mm:ss"
        Me.雙買建倉預約時間2DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.雙買建倉預約時間2DateTimePicker.Location = New System.Drawing.Point(745, 236)
        Me.雙買建倉預約時間2DateTimePicker.Name = "雙買建倉預約時間2DateTimePicker"
        Me.雙買建倉預約時間2DateTimePicker.ShowUpDown = True
        Me.雙買建倉預約時間2DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.雙買建倉預約時間2DateTimePicker.TabIndex = 408
        '
        '雙買建倉預約時間1DateTimePicker
        '
        Me.雙買建倉預約時間1DateTimePicker.CustomFormat = "HH:mm:ss"
        Me.雙買建倉預約時間1DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.雙買建倉預約時間1DateTimePicker.Location = New System.Drawing.Point(509, 236)
        Me.雙買建倉預約時間1DateTimePicker.Name = "雙買建倉預約時間1DateTimePicker"
        Me.雙買建倉預約時間1DateTimePicker.ShowUpDown = True
        Me.雙買建倉預約時間1DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.雙買建倉預約時間1DateTimePicker.TabIndex = 407
        '
        'Label448
        '
        Me.Label448.AutoSize = True
        Me.Label448.Location = New System.Drawing.Point(266, 265)
        Me.Label448.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(101, 12)
        Me.Label448.TabIndex = 403
        Me.Label448.Text = "點時，結束作業。"
        '
        '雙買建倉點數均低點NumericUpDown
        '
        Me.雙買建倉點數均低點NumericUpDown.DecimalPlaces = 2
        Me.雙買建倉點數均低點NumericUpDown.Location = New System.Drawing.Point(261, 237)
        Me.雙買建倉點數均低點NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.雙買建倉點數均低點NumericUpDown.Name = "雙買建倉點數均低點NumericUpDown"
        Me.雙買建倉點數均低點NumericUpDown.Size = New System.Drawing.Size(110, 22)
        Me.雙買建倉點數均低點NumericUpDown.TabIndex = 402
        Me.雙買建倉點數均低點NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.雙買建倉點數均低點NumericUpDown.ThousandsSeparator = True
        Me.雙買建倉點數均低點NumericUpDown.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        '雙買建倉點數均低CheckBox
        '
        Me.雙買建倉點數均低CheckBox.AutoSize = True
        Me.雙買建倉點數均低CheckBox.Checked = True
        Me.雙買建倉點數均低CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.雙買建倉點數均低CheckBox.Enabled = False
        Me.雙買建倉點數均低CheckBox.Location = New System.Drawing.Point(59, 248)
        Me.雙買建倉點數均低CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙買建倉點數均低CheckBox.Name = "雙買建倉點數均低CheckBox"
        Me.雙買建倉點數均低CheckBox.Size = New System.Drawing.Size(145, 16)
        Me.雙買建倉點數均低CheckBox.TabIndex = 401
        Me.雙買建倉點數均低CheckBox.Text = "當Call/Put總點數均低於"
        Me.雙買建倉點數均低CheckBox.UseVisualStyleBackColor = True
        '
        '雙買建倉優先平倉價內CheckBox
        '
        Me.雙買建倉優先平倉價內CheckBox.AutoSize = True
        Me.雙買建倉優先平倉價內CheckBox.Location = New System.Drawing.Point(625, 165)
        Me.雙買建倉優先平倉價內CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙買建倉優先平倉價內CheckBox.Name = "雙買建倉優先平倉價內CheckBox"
        Me.雙買建倉優先平倉價內CheckBox.Size = New System.Drawing.Size(132, 16)
        Me.雙買建倉優先平倉價內CheckBox.TabIndex = 398
        Me.雙買建倉優先平倉價內CheckBox.Text = "是否要優先平倉價內"
        Me.雙買建倉優先平倉價內CheckBox.UseVisualStyleBackColor = True
        '
        'Label449
        '
        Me.Label449.AutoSize = True
        Me.Label449.Location = New System.Drawing.Point(1040, 144)
        Me.Label449.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(29, 12)
        Me.Label449.TabIndex = 396
        Me.Label449.Text = "秒鐘"
        '
        '雙買建倉秒數NumericUpDown
        '
        Me.雙買建倉秒數NumericUpDown.Location = New System.Drawing.Point(968, 138)
        Me.雙買建倉秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.雙買建倉秒數NumericUpDown.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.雙買建倉秒數NumericUpDown.Name = "雙買建倉秒數NumericUpDown"
        Me.雙買建倉秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.雙買建倉秒數NumericUpDown.TabIndex = 395
        Me.雙買建倉秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.雙買建倉秒數NumericUpDown.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label529
        '
        Me.Label529.AutoSize = True
        Me.Label529.Location = New System.Drawing.Point(890, 144)
        Me.Label529.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label529.Name = "Label529"
        Me.Label529.Size = New System.Drawing.Size(77, 12)
        Me.Label529.TabIndex = 394
        Me.Label529.Text = "口，下單間距"
        '
        '雙買建倉口數NumericUpDown
        '
        Me.雙買建倉口數NumericUpDown.Location = New System.Drawing.Point(817, 139)
        Me.雙買建倉口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.雙買建倉口數NumericUpDown.Name = "雙買建倉口數NumericUpDown"
        Me.雙買建倉口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.雙買建倉口數NumericUpDown.TabIndex = 393
        Me.雙買建倉口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.雙買建倉口數NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label530
        '
        Me.Label530.AutoSize = True
        Me.Label530.Location = New System.Drawing.Point(596, 144)
        Me.Label530.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(217, 12)
        Me.Label530.TabIndex = 392
        Me.Label530.Text = "檔位啟動減倉(買方減點數)，每次下單："
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.雙買建倉上限檔位RadioButton)
        Me.GroupBox41.Controls.Add(Me.雙買建倉上限檔位ComboBox)
        Me.GroupBox41.Controls.Add(Me.Label531)
        Me.GroupBox41.Controls.Add(Me.雙買建倉上限點數RadioButton)
        Me.GroupBox41.Controls.Add(Me.雙買建倉上限點數NumericUpDown)
        Me.GroupBox41.Location = New System.Drawing.Point(438, 119)
        Me.GroupBox41.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox41.Size = New System.Drawing.Size(150, 71)
        Me.GroupBox41.TabIndex = 391
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "下單範圍2"
        '
        '雙買建倉上限檔位RadioButton
        '
        Me.雙買建倉上限檔位RadioButton.AutoSize = True
        Me.雙買建倉上限檔位RadioButton.Location = New System.Drawing.Point(9, 48)
        Me.雙買建倉上限檔位RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.雙買建倉上限檔位RadioButton.Name = "雙買建倉上限檔位RadioButton"
        Me.雙買建倉上限檔位RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.雙買建倉上限檔位RadioButton.TabIndex = 412
        Me.雙買建倉上限檔位RadioButton.UseVisualStyleBackColor = True
        '
        '雙買建倉上限檔位ComboBox
        '
        Me.雙買建倉上限檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.雙買建倉上限檔位ComboBox.FormattingEnabled = True
        Me.雙買建倉上限檔位ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.雙買建倉上限檔位ComboBox.Location = New System.Drawing.Point(27, 43)
        Me.雙買建倉上限檔位ComboBox.Name = "雙買建倉上限檔位ComboBox"
        Me.雙買建倉上限檔位ComboBox.Size = New System.Drawing.Size(116, 20)
        Me.雙買建倉上限檔位ComboBox.TabIndex = 411
        '
        'Label531
        '
        Me.Label531.AutoSize = True
        Me.Label531.Location = New System.Drawing.Point(124, 21)
        Me.Label531.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label531.Name = "Label531"
        Me.Label531.Size = New System.Drawing.Size(17, 12)
        Me.Label531.TabIndex = 410
        Me.Label531.Text = "點"
        '
        '雙買建倉上限點數RadioButton
        '
        Me.雙買建倉上限點數RadioButton.AutoSize = True
        Me.雙買建倉上限點數RadioButton.Checked = True
        Me.雙買建倉上限點數RadioButton.Location = New System.Drawing.Point(9, 21)
        Me.雙買建倉上限點數RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.雙買建倉上限點數RadioButton.Name = "雙買建倉上限點數RadioButton"
        Me.雙買建倉上限點數RadioButton.Size = New System.Drawing.Size(29, 16)
        Me.雙買建倉上限點數RadioButton.TabIndex = 409
        Me.雙買建倉上限點數RadioButton.TabStop = True
        Me.雙買建倉上限點數RadioButton.Text = "<"
        Me.雙買建倉上限點數RadioButton.UseVisualStyleBackColor = True
        '
        '雙買建倉上限點數NumericUpDown
        '
        Me.雙買建倉上限點數NumericUpDown.DecimalPlaces = 2
        Me.雙買建倉上限點數NumericUpDown.Location = New System.Drawing.Point(41, 17)
        Me.雙買建倉上限點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.雙買建倉上限點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.雙買建倉上限點數NumericUpDown.Name = "雙買建倉上限點數NumericUpDown"
        Me.雙買建倉上限點數NumericUpDown.Size = New System.Drawing.Size(72, 22)
        Me.雙買建倉上限點數NumericUpDown.TabIndex = 408
        Me.雙買建倉上限點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.雙買建倉上限點數NumericUpDown.ThousandsSeparator = True
        Me.雙買建倉上限點數NumericUpDown.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label532
        '
        Me.Label532.AutoSize = True
        Me.Label532.Location = New System.Drawing.Point(417, 144)
        Me.Label532.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label532.Name = "Label532"
        Me.Label532.Size = New System.Drawing.Size(17, 12)
        Me.Label532.TabIndex = 391
        Me.Label532.Text = "至"
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.雙買建倉下限檔位RadioButton)
        Me.GroupBox42.Controls.Add(Me.雙買建倉下限檔位ComboBox)
        Me.GroupBox42.Controls.Add(Me.Label533)
        Me.GroupBox42.Controls.Add(Me.雙買建倉下限點數RadioButton)
        Me.GroupBox42.Controls.Add(Me.雙買建倉下限點數NumericUpDown)
        Me.GroupBox42.Location = New System.Drawing.Point(257, 117)
        Me.GroupBox42.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox42.Size = New System.Drawing.Size(150, 71)
        Me.GroupBox42.TabIndex = 390
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "下單範圍1"
        '
        '雙買建倉下限檔位RadioButton
        '
        Me.雙買建倉下限檔位RadioButton.AutoSize = True
        Me.雙買建倉下限檔位RadioButton.Location = New System.Drawing.Point(11, 50)
        Me.雙買建倉下限檔位RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.雙買建倉下限檔位RadioButton.Name = "雙買建倉下限檔位RadioButton"
        Me.雙買建倉下限檔位RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.雙買建倉下限檔位RadioButton.TabIndex = 407
        Me.雙買建倉下限檔位RadioButton.UseVisualStyleBackColor = True
        '
        '雙買建倉下限檔位ComboBox
        '
        Me.雙買建倉下限檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.雙買建倉下限檔位ComboBox.FormattingEnabled = True
        Me.雙買建倉下限檔位ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔", "價外21檔", "價外22檔", "價外23檔", "價外24檔", "價外25檔", "價外26檔", "價外27檔", "價外28檔", "價外29檔", "價外30檔", "價外31檔", "價外32檔", "價外33檔", "價外34檔", "價外35檔", "價外36檔", "價外37檔", "價外38檔", "價外39檔", "價外40檔"})
        Me.雙買建倉下限檔位ComboBox.Location = New System.Drawing.Point(29, 46)
        Me.雙買建倉下限檔位ComboBox.Name = "雙買建倉下限檔位ComboBox"
        Me.雙買建倉下限檔位ComboBox.Size = New System.Drawing.Size(116, 20)
        Me.雙買建倉下限檔位ComboBox.TabIndex = 406
        '
        'Label533
        '
        Me.Label533.AutoSize = True
        Me.Label533.Location = New System.Drawing.Point(127, 23)
        Me.Label533.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label533.Name = "Label533"
        Me.Label533.Size = New System.Drawing.Size(17, 12)
        Me.Label533.TabIndex = 405
        Me.Label533.Text = "點"
        '
        '雙買建倉下限點數RadioButton
        '
        Me.雙買建倉下限點數RadioButton.AutoSize = True
        Me.雙買建倉下限點數RadioButton.Checked = True
        Me.雙買建倉下限點數RadioButton.Location = New System.Drawing.Point(11, 23)
        Me.雙買建倉下限點數RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.雙買建倉下限點數RadioButton.Name = "雙買建倉下限點數RadioButton"
        Me.雙買建倉下限點數RadioButton.Size = New System.Drawing.Size(29, 16)
        Me.雙買建倉下限點數RadioButton.TabIndex = 404
        Me.雙買建倉下限點數RadioButton.TabStop = True
        Me.雙買建倉下限點數RadioButton.Text = ">"
        Me.雙買建倉下限點數RadioButton.UseVisualStyleBackColor = True
        '
        '雙買建倉下限點數NumericUpDown
        '
        Me.雙買建倉下限點數NumericUpDown.DecimalPlaces = 2
        Me.雙買建倉下限點數NumericUpDown.Location = New System.Drawing.Point(46, 19)
        Me.雙買建倉下限點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.雙買建倉下限點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.雙買建倉下限點數NumericUpDown.Name = "雙買建倉下限點數NumericUpDown"
        Me.雙買建倉下限點數NumericUpDown.Size = New System.Drawing.Size(72, 22)
        Me.雙買建倉下限點數NumericUpDown.TabIndex = 403
        Me.雙買建倉下限點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.雙買建倉下限點數NumericUpDown.ThousandsSeparator = True
        Me.雙買建倉下限點數NumericUpDown.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label534
        '
        Me.Label534.AutoSize = True
        Me.Label534.Location = New System.Drawing.Point(193, 146)
        Me.Label534.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label534.Name = "Label534"
        Me.Label534.Size = New System.Drawing.Size(53, 12)
        Me.Label534.TabIndex = 389
        Me.Label534.Text = "價位，在"
        '
        '雙買建倉價位ComboBox
        '
        Me.雙買建倉價位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.雙買建倉價位ComboBox.FormattingEnabled = True
        Me.雙買建倉價位ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.雙買建倉價位ComboBox.Location = New System.Drawing.Point(90, 142)
        Me.雙買建倉價位ComboBox.Name = "雙買建倉價位ComboBox"
        Me.雙買建倉價位ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.雙買建倉價位ComboBox.TabIndex = 388
        '
        'Label535
        '
        Me.Label535.AutoSize = True
        Me.Label535.Location = New System.Drawing.Point(67, 146)
        Me.Label535.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(17, 12)
        Me.Label535.TabIndex = 387
        Me.Label535.Text = "以"
        '
        '雙買建倉立即啟動CheckBox
        '
        Me.雙買建倉立即啟動CheckBox.AutoSize = True
        Me.雙買建倉立即啟動CheckBox.Location = New System.Drawing.Point(44, 93)
        Me.雙買建倉立即啟動CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.雙買建倉立即啟動CheckBox.Name = "雙買建倉立即啟動CheckBox"
        Me.雙買建倉立即啟動CheckBox.Size = New System.Drawing.Size(595, 16)
        Me.雙買建倉立即啟動CheckBox.TabIndex = 386
        Me.雙買建倉立即啟動CheckBox.Text = "立即啟動：勾選後系統將立即開始建倉 (備註：依買權／賣權點數較高者優先減倉(減點數)，以達到點數平衡)"
        Me.雙買建倉立即啟動CheckBox.UseVisualStyleBackColor = True
        '
        '雙買建倉總開關CheckBox
        '
        Me.雙買建倉總開關CheckBox.AutoSize = True
        Me.雙買建倉總開關CheckBox.Location = New System.Drawing.Point(22, 21)
        Me.雙買建倉總開關CheckBox.Name = "雙買建倉總開關CheckBox"
        Me.雙買建倉總開關CheckBox.Size = New System.Drawing.Size(146, 16)
        Me.雙買建倉總開關CheckBox.TabIndex = 385
        Me.雙買建倉總開關CheckBox.Text = "總開關 (雙買建倉 BUY)"
        Me.雙買建倉總開關CheckBox.UseVisualStyleBackColor = True
        '
        '雙買建倉ApplyButton
        '
        Me.雙買建倉ApplyButton.Location = New System.Drawing.Point(694, 14)
        Me.雙買建倉ApplyButton.Name = "雙買建倉ApplyButton"
        Me.雙買建倉ApplyButton.Size = New System.Drawing.Size(50, 23)
        Me.雙買建倉ApplyButton.TabIndex = 384
        Me.雙買建倉ApplyButton.Text = "APPLY"
        Me.雙買建倉ApplyButton.UseVisualStyleBackColor = True
        '
        '雙買建倉LoadButton
        '
        Me.雙買建倉LoadButton.Location = New System.Drawing.Point(624, 14)
        Me.雙買建倉LoadButton.Name = "雙買建倉LoadButton"
        Me.雙買建倉LoadButton.Size = New System.Drawing.Size(50, 23)
        Me.雙買建倉LoadButton.TabIndex = 383
        Me.雙買建倉LoadButton.Text = "LOAD"
        Me.雙買建倉LoadButton.UseVisualStyleBackColor = True
        '
        '雙買建倉SaveButton
        '
        Me.雙買建倉SaveButton.Location = New System.Drawing.Point(537, 14)
        Me.雙買建倉SaveButton.Name = "雙買建倉SaveButton"
        Me.雙買建倉SaveButton.Size = New System.Drawing.Size(69, 23)
        Me.雙買建倉SaveButton.TabIndex = 382
        Me.雙買建倉SaveButton.Text = "SAVE AS"
        Me.雙買建倉SaveButton.UseVisualStyleBackColor = True
        '
        'TabPage21
        '
        Me.TabPage21.Controls.Add(Me.Panel16)
        Me.TabPage21.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(1447, 255)
        Me.TabPage21.TabIndex = 14
        Me.TabPage21.Text = "穩步清倉"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'Panel16
        '
        Me.Panel16.AutoScroll = True
        Me.Panel16.AutoScrollMinSize = New System.Drawing.Size(1400, 380)
        Me.Panel16.Controls.Add(Me.Label566)
        Me.Panel16.Controls.Add(Me.Label567)
        Me.Panel16.Controls.Add(Me.穩步清倉時間價值小於秒NumericUpDown)
        Me.Panel16.Controls.Add(Me.穩步清倉時間價值大於秒NumericUpDown)
        Me.Panel16.Controls.Add(Me.Label568)
        Me.Panel16.Controls.Add(Me.Label569)
        Me.Panel16.Controls.Add(Me.穩步清倉時間價值小於值NumericUpDown)
        Me.Panel16.Controls.Add(Me.穩步清倉時間價值大於值NumericUpDown)
        Me.Panel16.Controls.Add(Me.穩步清倉時間價值小於CheckBox)
        Me.Panel16.Controls.Add(Me.穩步清倉時間價值大於CheckBox)
        Me.Panel16.Controls.Add(Me.Label342)
        Me.Panel16.Controls.Add(Me.Label210)
        Me.Panel16.Controls.Add(Me.Label352)
        Me.Panel16.Controls.Add(Me.Label353)
        Me.Panel16.Controls.Add(Me.Label359)
        Me.Panel16.Controls.Add(Me.Label374)
        Me.Panel16.Controls.Add(Me.Label375)
        Me.Panel16.Controls.Add(Me.Label376)
        Me.Panel16.Controls.Add(Me.Label377)
        Me.Panel16.Controls.Add(Me.Label378)
        Me.Panel16.Controls.Add(Me.穩步清倉定時啟動3CheckBox)
        Me.Panel16.Controls.Add(Me.穩步清倉預約時間3DateTimePicker)
        Me.Panel16.Controls.Add(Me.穩步清倉定時啟動2CheckBox)
        Me.Panel16.Controls.Add(Me.穩步清倉定時啟動1CheckBox)
        Me.Panel16.Controls.Add(Me.穩步清倉預約時間2DateTimePicker)
        Me.Panel16.Controls.Add(Me.穩步清倉預約時間1DateTimePicker)
        Me.Panel16.Controls.Add(Me.Label387)
        Me.Panel16.Controls.Add(Me.穩步清倉獲利率持續秒NumericUpDown)
        Me.Panel16.Controls.Add(Me.Label386)
        Me.Panel16.Controls.Add(Me.穩步清倉獲利率低於NumericUpDown)
        Me.Panel16.Controls.Add(Me.Label385)
        Me.Panel16.Controls.Add(Me.穩步清倉獲利率高於NumericUpDown)
        Me.Panel16.Controls.Add(Me.穩步清倉獲利率停止CheckBox)
        Me.Panel16.Controls.Add(Me.穩步清倉重啟總開關狀態ComboBox)
        Me.Panel16.Controls.Add(Me.Label382)
        Me.Panel16.Controls.Add(Me.Label379)
        Me.Panel16.Controls.Add(Me.穩步清倉不處理點NumericUpDown)
        Me.Panel16.Controls.Add(Me.穩步清倉不處理CheckBox)
        Me.Panel16.Controls.Add(Me.GroupBox19)
        Me.Panel16.Controls.Add(Me.穩步清倉完畢啟動CheckBox)
        Me.Panel16.Controls.Add(Me.Label421)
        Me.Panel16.Controls.Add(Me.穩步清倉點數均低點NumericUpDown)
        Me.Panel16.Controls.Add(Me.穩步清倉點數均低CheckBox)
        Me.Panel16.Controls.Add(Me.Label438)
        Me.Panel16.Controls.Add(Me.穩步清倉秒數NumericUpDown)
        Me.Panel16.Controls.Add(Me.Label439)
        Me.Panel16.Controls.Add(Me.穩步清倉口數NumericUpDown)
        Me.Panel16.Controls.Add(Me.Label440)
        Me.Panel16.Controls.Add(Me.穩步清倉價位ComboBox)
        Me.Panel16.Controls.Add(Me.Label536)
        Me.Panel16.Controls.Add(Me.穩步清倉立即啟動CheckBox)
        Me.Panel16.Controls.Add(Me.穩步清倉總開關CheckBox)
        Me.Panel16.Controls.Add(Me.穩步清倉ApplyButton)
        Me.Panel16.Controls.Add(Me.穩步清倉LoadButton)
        Me.Panel16.Controls.Add(Me.穩步清倉SaveButton)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Location = New System.Drawing.Point(3, 3)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(1441, 249)
        Me.Panel16.TabIndex = 4
        '
        'Label566
        '
        Me.Label566.AutoSize = True
        Me.Label566.Location = New System.Drawing.Point(374, 320)
        Me.Label566.Name = "Label566"
        Me.Label566.Size = New System.Drawing.Size(17, 12)
        Me.Label566.TabIndex = 538
        Me.Label566.Text = "秒"
        '
        'Label567
        '
        Me.Label567.AutoSize = True
        Me.Label567.Location = New System.Drawing.Point(374, 297)
        Me.Label567.Name = "Label567"
        Me.Label567.Size = New System.Drawing.Size(17, 12)
        Me.Label567.TabIndex = 537
        Me.Label567.Text = "秒"
        '
        '穩步清倉時間價值小於秒NumericUpDown
        '
        Me.穩步清倉時間價值小於秒NumericUpDown.Location = New System.Drawing.Point(304, 316)
        Me.穩步清倉時間價值小於秒NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.穩步清倉時間價值小於秒NumericUpDown.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.穩步清倉時間價值小於秒NumericUpDown.Name = "穩步清倉時間價值小於秒NumericUpDown"
        Me.穩步清倉時間價值小於秒NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.穩步清倉時間價值小於秒NumericUpDown.TabIndex = 536
        Me.穩步清倉時間價值小於秒NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.穩步清倉時間價值小於秒NumericUpDown.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        '穩步清倉時間價值大於秒NumericUpDown
        '
        Me.穩步清倉時間價值大於秒NumericUpDown.Location = New System.Drawing.Point(304, 291)
        Me.穩步清倉時間價值大於秒NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.穩步清倉時間價值大於秒NumericUpDown.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.穩步清倉時間價值大於秒NumericUpDown.Name = "穩步清倉時間價值大於秒NumericUpDown"
        Me.穩步清倉時間價值大於秒NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.穩步清倉時間價值大於秒NumericUpDown.TabIndex = 535
        Me.穩步清倉時間價值大於秒NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.穩步清倉時間價值大於秒NumericUpDown.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        'Label568
        '
        Me.Label568.AutoSize = True
        Me.Label568.Location = New System.Drawing.Point(233, 320)
        Me.Label568.Name = "Label568"
        Me.Label568.Size = New System.Drawing.Size(65, 12)
        Me.Label568.TabIndex = 534
        Me.Label568.Text = "且持續維持"
        '
        'Label569
        '
        Me.Label569.AutoSize = True
        Me.Label569.Location = New System.Drawing.Point(233, 297)
        Me.Label569.Name = "Label569"
        Me.Label569.Size = New System.Drawing.Size(65, 12)
        Me.Label569.TabIndex = 533
        Me.Label569.Text = "且持續維持"
        '
        '穩步清倉時間價值小於值NumericUpDown
        '
        Me.穩步清倉時間價值小於值NumericUpDown.DecimalPlaces = 1
        Me.穩步清倉時間價值小於值NumericUpDown.Location = New System.Drawing.Point(135, 316)
        Me.穩步清倉時間價值小於值NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.穩步清倉時間價值小於值NumericUpDown.Name = "穩步清倉時間價值小於值NumericUpDown"
        Me.穩步清倉時間價值小於值NumericUpDown.Size = New System.Drawing.Size(92, 22)
        Me.穩步清倉時間價值小於值NumericUpDown.TabIndex = 532
        Me.穩步清倉時間價值小於值NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.穩步清倉時間價值小於值NumericUpDown.ThousandsSeparator = True
        '
        '穩步清倉時間價值大於值NumericUpDown
        '
        Me.穩步清倉時間價值大於值NumericUpDown.DecimalPlaces = 1
        Me.穩步清倉時間價值大於值NumericUpDown.Location = New System.Drawing.Point(135, 291)
        Me.穩步清倉時間價值大於值NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.穩步清倉時間價值大於值NumericUpDown.Name = "穩步清倉時間價值大於值NumericUpDown"
        Me.穩步清倉時間價值大於值NumericUpDown.Size = New System.Drawing.Size(92, 22)
        Me.穩步清倉時間價值大於值NumericUpDown.TabIndex = 531
        Me.穩步清倉時間價值大於值NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.穩步清倉時間價值大於值NumericUpDown.ThousandsSeparator = True
        Me.穩步清倉時間價值大於值NumericUpDown.Value = New Decimal(New Integer() {999999, 0, 0, 0})
        '
        '穩步清倉時間價值小於CheckBox
        '
        Me.穩步清倉時間價值小於CheckBox.AutoSize = True
        Me.穩步清倉時間價值小於CheckBox.Location = New System.Drawing.Point(46, 319)
        Me.穩步清倉時間價值小於CheckBox.Name = "穩步清倉時間價值小於CheckBox"
        Me.穩步清倉時間價值小於CheckBox.Size = New System.Drawing.Size(84, 16)
        Me.穩步清倉時間價值小於CheckBox.TabIndex = 530
        Me.穩步清倉時間價值小於CheckBox.Text = "時間價值 < "
        Me.穩步清倉時間價值小於CheckBox.UseVisualStyleBackColor = True
        '
        '穩步清倉時間價值大於CheckBox
        '
        Me.穩步清倉時間價值大於CheckBox.AutoSize = True
        Me.穩步清倉時間價值大於CheckBox.Location = New System.Drawing.Point(46, 295)
        Me.穩步清倉時間價值大於CheckBox.Name = "穩步清倉時間價值大於CheckBox"
        Me.穩步清倉時間價值大於CheckBox.Size = New System.Drawing.Size(84, 16)
        Me.穩步清倉時間價值大於CheckBox.TabIndex = 529
        Me.穩步清倉時間價值大於CheckBox.Text = "時間價值 > "
        Me.穩步清倉時間價值大於CheckBox.UseVisualStyleBackColor = True
        '
        'Label342
        '
        Me.Label342.AutoSize = True
        Me.Label342.Location = New System.Drawing.Point(45, 209)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(254, 12)
        Me.Label342.TabIndex = 514
        Me.Label342.Text = "   （可設定多組時間，定時自動啟動減倉邏輯）"
        '
        'Label210
        '
        Me.Label210.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label210.Location = New System.Drawing.Point(799, 64)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(2, 300)
        Me.Label210.TabIndex = 513
        '
        'Label352
        '
        Me.Label352.AutoSize = True
        Me.Label352.ForeColor = System.Drawing.Color.Blue
        Me.Label352.Location = New System.Drawing.Point(30, 243)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(98, 12)
        Me.Label352.TabIndex = 512
        Me.Label352.Text = "4.觸發型啟動條件"
        '
        'Label353
        '
        Me.Label353.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label353.Location = New System.Drawing.Point(1, 233)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(800, 2)
        Me.Label353.TabIndex = 511
        '
        'Label359
        '
        Me.Label359.AutoSize = True
        Me.Label359.ForeColor = System.Drawing.Color.Blue
        Me.Label359.Location = New System.Drawing.Point(30, 158)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(158, 12)
        Me.Label359.TabIndex = 510
        Me.Label359.Text = "3.預約啟動時段（定時建倉）"
        '
        'Label374
        '
        Me.Label374.AutoSize = True
        Me.Label374.ForeColor = System.Drawing.Color.Blue
        Me.Label374.Location = New System.Drawing.Point(803, 70)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(86, 12)
        Me.Label374.TabIndex = 508
        Me.Label374.Text = "2.停止條件設定"
        '
        'Label375
        '
        Me.Label375.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label375.Location = New System.Drawing.Point(1, 150)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(1200, 2)
        Me.Label375.TabIndex = 507
        '
        'Label376
        '
        Me.Label376.AutoSize = True
        Me.Label376.ForeColor = System.Drawing.Color.Blue
        Me.Label376.Location = New System.Drawing.Point(30, 70)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(86, 12)
        Me.Label376.TabIndex = 506
        Me.Label376.Text = "1.啟動條件設定"
        '
        'Label377
        '
        Me.Label377.AutoSize = True
        Me.Label377.Location = New System.Drawing.Point(820, 14)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(248, 12)
        Me.Label377.TabIndex = 505
        Me.Label377.Text = "註:當本策略啟動時，系統會自動關閉其他策略"
        '
        'Label378
        '
        Me.Label378.BackColor = System.Drawing.Color.Orange
        Me.Label378.Location = New System.Drawing.Point(1, 60)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(1200, 4)
        Me.Label378.TabIndex = 494
        '
        '穩步清倉定時啟動3CheckBox
        '
        Me.穩步清倉定時啟動3CheckBox.AutoSize = True
        Me.穩步清倉定時啟動3CheckBox.Location = New System.Drawing.Point(524, 182)
        Me.穩步清倉定時啟動3CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.穩步清倉定時啟動3CheckBox.Name = "穩步清倉定時啟動3CheckBox"
        Me.穩步清倉定時啟動3CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.穩步清倉定時啟動3CheckBox.TabIndex = 457
        Me.穩步清倉定時啟動3CheckBox.Text = "定時啟動"
        Me.穩步清倉定時啟動3CheckBox.UseVisualStyleBackColor = True
        '
        '穩步清倉預約時間3DateTimePicker
        '
        Me.穩步清倉預約時間3DateTimePicker.CustomFormat = "HH:mm:ss"
        Me.穩步清倉預約時間3DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.穩步清倉預約時間3DateTimePicker.Location = New System.Drawing.Point(596, 179)
        Me.穩步清倉預約時間3DateTimePicker.Name = "穩步清倉預約時間3DateTimePicker"
        Me.穩步清倉預約時間3DateTimePicker.ShowUpDown = True
        Me.穩步清倉預約時間3DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.穩步清倉預約時間3DateTimePicker.TabIndex = 456
        '
        '穩步清倉定時啟動2CheckBox
        '
        Me.穩步清倉定時啟動2CheckBox.AutoSize = True
        Me.穩步清倉定時啟動2CheckBox.Checked = True
        Me.穩步清倉定時啟動2CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.穩步清倉定時啟動2CheckBox.Location = New System.Drawing.Point(286, 182)
        Me.穩步清倉定時啟動2CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.穩步清倉定時啟動2CheckBox.Name = "穩步清倉定時啟動2CheckBox"
        Me.穩步清倉定時啟動2CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.穩步清倉定時啟動2CheckBox.TabIndex = 454
        Me.穩步清倉定時啟動2CheckBox.Text = "定時啟動"
        Me.穩步清倉定時啟動2CheckBox.UseVisualStyleBackColor = True
        '
        '穩步清倉定時啟動1CheckBox
        '
        Me.穩步清倉定時啟動1CheckBox.AutoSize = True
        Me.穩步清倉定時啟動1CheckBox.Checked = True
        Me.穩步清倉定時啟動1CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.穩步清倉定時啟動1CheckBox.Location = New System.Drawing.Point(46, 182)
        Me.穩步清倉定時啟動1CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.穩步清倉定時啟動1CheckBox.Name = "穩步清倉定時啟動1CheckBox"
        Me.穩步清倉定時啟動1CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.穩步清倉定時啟動1CheckBox.TabIndex = 453
        Me.穩步清倉定時啟動1CheckBox.Text = "定時啟動"
        Me.穩步清倉定時啟動1CheckBox.UseVisualStyleBackColor = True
        '
        '穩步清倉預約時間2DateTimePicker
        '
        Me.穩步清倉預約時間2DateTimePicker.CustomFormat = "HH:mm:ss"
        Me.穩步清倉預約時間2DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.穩步清倉預約時間2DateTimePicker.Location = New System.Drawing.Point(358, 179)
        Me.穩步清倉預約時間2DateTimePicker.Name = "穩步清倉預約時間2DateTimePicker"
        Me.穩步清倉預約時間2DateTimePicker.ShowUpDown = True
        Me.穩步清倉預約時間2DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.穩步清倉預約時間2DateTimePicker.TabIndex = 452
        '
        '穩步清倉預約時間1DateTimePicker
        '
        Me.穩步清倉預約時間1DateTimePicker.CustomFormat = "HH:mm:ss"
        Me.穩步清倉預約時間1DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.穩步清倉預約時間1DateTimePicker.Location = New System.Drawing.Point(118, 179)
        Me.穩步清倉預約時間1DateTimePicker.Name = "穩步清倉預約時間1DateTimePicker"
        Me.穩步清倉預約時間1DateTimePicker.ShowUpDown = True
        Me.穩步清倉預約時間1DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.穩步清倉預約時間1DateTimePicker.TabIndex = 451
        '
        'Label387
        '
        Me.Label387.AutoSize = True
        Me.Label387.Location = New System.Drawing.Point(536, 266)
        Me.Label387.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(188, 12)
        Me.Label387.TabIndex = 448
        Me.Label387.Text = "秒，則運行穩步清倉作為停利/停損"
        '
        '穩步清倉獲利率持續秒NumericUpDown
        '
        Me.穩步清倉獲利率持續秒NumericUpDown.Location = New System.Drawing.Point(467, 261)
        Me.穩步清倉獲利率持續秒NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.穩步清倉獲利率持續秒NumericUpDown.Name = "穩步清倉獲利率持續秒NumericUpDown"
        Me.穩步清倉獲利率持續秒NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.穩步清倉獲利率持續秒NumericUpDown.TabIndex = 447
    End Sub

End Class
