Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Windows Form 設計工具需要這個程序。
    '請勿使用程式碼編輯器修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.IndexLabel.Font = New System.Drawing.Font("新細明體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.IndexLabel.ForeColor = System.Drawing.Color.Navy
        Me.IndexLabel.Location = New System.Drawing.Point(1141, 92)
        Me.IndexLabel.Name = "IndexLabel"
        Me.IndexLabel.Size = New System.Drawing.Size(82, 15)
        Me.IndexLabel.TabIndex = 82
        Me.IndexLabel.Text = "大盤指數："
        '
        'MarketValueLabel
        '
        Me.MarketValueLabel.AutoSize = True
        Me.MarketValueLabel.Font = New System.Drawing.Font("新細明體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MarketValueLabel.ForeColor = System.Drawing.Color.Red
        Me.MarketValueLabel.Location = New System.Drawing.Point(538, 92)
        Me.MarketValueLabel.Name = "MarketValueLabel"
        Me.MarketValueLabel.Size = New System.Drawing.Size(97, 15)
        Me.MarketValueLabel.TabIndex = 83
        Me.MarketValueLabel.Text = "帳戶總市值："
        '
        'AvailabelMarginLabel
        '
        Me.AvailabelMarginLabel.AutoSize = True
        Me.AvailabelMarginLabel.Font = New System.Drawing.Font("新細明體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.AvailabelMarginLabel.ForeColor = System.Drawing.Color.Purple
        Me.AvailabelMarginLabel.Location = New System.Drawing.Point(705, 92)
        Me.AvailabelMarginLabel.Name = "AvailabelMarginLabel"
        Me.AvailabelMarginLabel.Size = New System.Drawing.Size(112, 15)
        Me.AvailabelMarginLabel.TabIndex = 84
        Me.AvailabelMarginLabel.Text = "可動用保證金："
        '
        'TXLabel
        '
        Me.TXLabel.AutoSize = True
        Me.TXLabel.Font = New System.Drawing.Font("新細明體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TXLabel.ForeColor = System.Drawing.Color.Navy
        Me.TXLabel.Location = New System.Drawing.Point(1000, 118)
        Me.TXLabel.Name = "TXLabel"
        Me.TXLabel.Size = New System.Drawing.Size(82, 15)
        Me.TXLabel.TabIndex = 85
        Me.TXLabel.Text = "期貨指數："
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(1122, 136)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(103, 12)
        Me.Label10.TabIndex = 87
        Me.Label10.Text = "執行組單週期(30S)"
        '
        '執行組單周期ComboBox
        '
        Me.執行組單周期ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.執行組單周期ComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.執行組單周期ComboBox.FormattingEnabled = True
        Me.執行組單周期ComboBox.Items.AddRange(New Object() {"不執行", "執行", "僅日盤執行"})
        Me.執行組單周期ComboBox.Location = New System.Drawing.Point(1136, 152)
        Me.執行組單周期ComboBox.Name = "執行組單周期ComboBox"
        Me.執行組單周期ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.執行組單周期ComboBox.TabIndex = 86
        '
        '執行重組Button
        '
        Me.執行重組Button.Location = New System.Drawing.Point(1135, 178)
        Me.執行重組Button.Name = "執行重組Button"
        Me.執行重組Button.Size = New System.Drawing.Size(75, 23)
        Me.執行重組Button.TabIndex = 88
        Me.執行重組Button.Text = "執行重組"
        Me.執行重組Button.UseVisualStyleBackColor = True
        Me.執行重組Button.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Purple
        Me.Label11.Location = New System.Drawing.Point(1335, 115)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 12)
        Me.Label11.TabIndex = 89
        Me.Label11.Text = "CALL"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Purple
        Me.Label12.Location = New System.Drawing.Point(1390, 115)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(26, 12)
        Me.Label12.TabIndex = 90
        Me.Label12.Text = "PUT"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Purple
        Me.Label13.Location = New System.Drawing.Point(1281, 136)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 12)
        Me.Label13.TabIndex = 91
        Me.Label13.Text = "賣方"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Purple
        Me.Label14.Location = New System.Drawing.Point(1281, 160)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 12)
        Me.Label14.TabIndex = 92
        Me.Label14.Text = "買方"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.Purple
        Me.Label15.Location = New System.Drawing.Point(1293, 186)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(17, 12)
        Me.Label15.TabIndex = 93
        Me.Label15.Text = "差"
        '
        'ShortCallQtyTextBox
        '
        Me.ShortCallQtyTextBox.BackColor = System.Drawing.Color.White
        Me.ShortCallQtyTextBox.Location = New System.Drawing.Point(1330, 133)
        Me.ShortCallQtyTextBox.Name = "ShortCallQtyTextBox"
        Me.ShortCallQtyTextBox.ReadOnly = True
        Me.ShortCallQtyTextBox.Size = New System.Drawing.Size(40, 22)
        Me.ShortCallQtyTextBox.TabIndex = 94
        Me.ShortCallQtyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ShortPutQtyTextBox
        '
        Me.ShortPutQtyTextBox.BackColor = System.Drawing.Color.White
        Me.ShortPutQtyTextBox.Location = New System.Drawing.Point(1385, 133)
        Me.ShortPutQtyTextBox.Name = "ShortPutQtyTextBox"
        Me.ShortPutQtyTextBox.ReadOnly = True
        Me.ShortPutQtyTextBox.Size = New System.Drawing.Size(40, 22)
        Me.ShortPutQtyTextBox.TabIndex = 95
        Me.ShortPutQtyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LongCallQtyTextBox
        '
        Me.LongCallQtyTextBox.BackColor = System.Drawing.Color.White
        Me.LongCallQtyTextBox.Location = New System.Drawing.Point(1330, 157)
        Me.LongCallQtyTextBox.Name = "LongCallQtyTextBox"
        Me.LongCallQtyTextBox.ReadOnly = True
        Me.LongCallQtyTextBox.Size = New System.Drawing.Size(40, 22)
        Me.LongCallQtyTextBox.TabIndex = 96
        Me.LongCallQtyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LongPutQtyTextBox
        '
        Me.LongPutQtyTextBox.BackColor = System.Drawing.Color.White
        Me.LongPutQtyTextBox.Location = New System.Drawing.Point(1385, 157)
        Me.LongPutQtyTextBox.Name = "LongPutQtyTextBox"
        Me.LongPutQtyTextBox.ReadOnly = True
        Me.LongPutQtyTextBox.Size = New System.Drawing.Size(40, 22)
        Me.LongPutQtyTextBox.TabIndex = 97
        Me.LongPutQtyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CallQtyTextBox
        '
        Me.CallQtyTextBox.BackColor = System.Drawing.Color.White
        Me.CallQtyTextBox.Location = New System.Drawing.Point(1330, 180)
        Me.CallQtyTextBox.Name = "CallQtyTextBox"
        Me.CallQtyTextBox.ReadOnly = True
        Me.CallQtyTextBox.Size = New System.Drawing.Size(40, 22)
        Me.CallQtyTextBox.TabIndex = 98
        Me.CallQtyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PutQtyTextBox
        '
        Me.PutQtyTextBox.BackColor = System.Drawing.Color.White
        Me.PutQtyTextBox.Location = New System.Drawing.Point(1385, 180)
        Me.PutQtyTextBox.Name = "PutQtyTextBox"
        Me.PutQtyTextBox.ReadOnly = True
        Me.PutQtyTextBox.Size = New System.Drawing.Size(40, 22)
        Me.PutQtyTextBox.TabIndex = 99
        Me.PutQtyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EndDateLabel
        '
        Me.EndDateLabel.AutoSize = True
        Me.EndDateLabel.ForeColor = System.Drawing.Color.Fuchsia
        Me.EndDateLabel.Location = New System.Drawing.Point(993, 148)
        Me.EndDateLabel.Name = "EndDateLabel"
        Me.EndDateLabel.Size = New System.Drawing.Size(53, 12)
        Me.EndDateLabel.TabIndex = 101
        Me.EndDateLabel.Text = "結算日："
        '
        'LeftDayLabel
        '
        Me.LeftDayLabel.AutoSize = True
        Me.LeftDayLabel.ForeColor = System.Drawing.Color.Fuchsia
        Me.LeftDayLabel.Location = New System.Drawing.Point(993, 168)
        Me.LeftDayLabel.Name = "LeftDayLabel"
        Me.LeftDayLabel.Size = New System.Drawing.Size(53, 12)
        Me.LeftDayLabel.TabIndex = 102
        Me.LeftDayLabel.Text = "剩餘日："
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.HandPriceNumericUpDown)
        Me.GroupBox2.Controls.Add(Me.HandPutSymbolComboBox)
        Me.GroupBox2.Controls.Add(Me.HandOrderButton)
        Me.GroupBox2.Controls.Add(Me.HandQtyNumericUpDown)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.HandFlagComboBox)
        Me.GroupBox2.Controls.Add(Me.HandRIFComboBox)
        Me.GroupBox2.Controls.Add(Me.HandCallSymbolComboBox)
        Me.GroupBox2.Controls.Add(Me.HandCPComboBox)
        Me.GroupBox2.Controls.Add(Me.HandBSComboBox)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(353, 136)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(634, 71)
        Me.GroupBox2.TabIndex = 100
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "選擇權委託"
        '
        'HandPriceNumericUpDown
        '
        Me.HandPriceNumericUpDown.DecimalPlaces = 1
        Me.HandPriceNumericUpDown.Location = New System.Drawing.Point(436, 40)
        Me.HandPriceNumericUpDown.Maximum = New Decimal(New Integer() {9999999, 0, 0, 65536})
        Me.HandPriceNumericUpDown.Name = "HandPriceNumericUpDown"
        Me.HandPriceNumericUpDown.Size = New System.Drawing.Size(69, 22)
        Me.HandPriceNumericUpDown.TabIndex = 392
        Me.HandPriceNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HandPriceNumericUpDown.ThousandsSeparator = True
        '
        'HandPutSymbolComboBox
        '
        Me.HandPutSymbolComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HandPutSymbolComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HandPutSymbolComboBox.FormattingEnabled = True
        Me.HandPutSymbolComboBox.Location = New System.Drawing.Point(168, 42)
        Me.HandPutSymbolComboBox.Name = "HandPutSymbolComboBox"
        Me.HandPutSymbolComboBox.Size = New System.Drawing.Size(97, 20)
        Me.HandPutSymbolComboBox.TabIndex = 15
        '
        'HandOrderButton
        '
        Me.HandOrderButton.Location = New System.Drawing.Point(584, 35)
        Me.HandOrderButton.Name = "HandOrderButton"
        Me.HandOrderButton.Size = New System.Drawing.Size(44, 27)
        Me.HandOrderButton.TabIndex = 14
        Me.HandOrderButton.Text = "送出"
        Me.HandOrderButton.UseVisualStyleBackColor = True
        '
        'HandQtyNumericUpDown
        '
        Me.HandQtyNumericUpDown.Location = New System.Drawing.Point(508, 40)
        Me.HandQtyNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.HandQtyNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.HandQtyNumericUpDown.Name = "HandQtyNumericUpDown"
        Me.HandQtyNumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.HandQtyNumericUpDown.TabIndex = 13
        Me.HandQtyNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HandQtyNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(517, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 12)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "委託量"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(445, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 12)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "委託價"
        '
        'HandFlagComboBox
        '
        Me.HandFlagComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HandFlagComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HandFlagComboBox.FormattingEnabled = True
        Me.HandFlagComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.HandFlagComboBox.Location = New System.Drawing.Point(340, 42)
        Me.HandFlagComboBox.Name = "HandFlagComboBox"
        Me.HandFlagComboBox.Size = New System.Drawing.Size(92, 20)
        Me.HandFlagComboBox.TabIndex = 9
        '
        'HandRIFComboBox
        '
        Me.HandRIFComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HandRIFComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HandRIFComboBox.FormattingEnabled = True
        Me.HandRIFComboBox.Items.AddRange(New Object() {"ROD", "IOC", "FOK"})
        Me.HandRIFComboBox.Location = New System.Drawing.Point(269, 42)
        Me.HandRIFComboBox.Name = "HandRIFComboBox"
        Me.HandRIFComboBox.Size = New System.Drawing.Size(62, 20)
        Me.HandRIFComboBox.TabIndex = 8
        '
        'HandCallSymbolComboBox
        '
        Me.HandCallSymbolComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HandCallSymbolComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HandCallSymbolComboBox.FormattingEnabled = True
        Me.HandCallSymbolComboBox.Location = New System.Drawing.Point(168, 42)
        Me.HandCallSymbolComboBox.Name = "HandCallSymbolComboBox"
        Me.HandCallSymbolComboBox.Size = New System.Drawing.Size(97, 20)
        Me.HandCallSymbolComboBox.TabIndex = 7
        '
        'HandCPComboBox
        '
        Me.HandCPComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HandCPComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HandCPComboBox.FormattingEnabled = True
        Me.HandCPComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.HandCPComboBox.Location = New System.Drawing.Point(96, 42)
        Me.HandCPComboBox.Name = "HandCPComboBox"
        Me.HandCPComboBox.Size = New System.Drawing.Size(67, 20)
        Me.HandCPComboBox.TabIndex = 6
        '
        'HandBSComboBox
        '
        Me.HandBSComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HandBSComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HandBSComboBox.FormattingEnabled = True
        Me.HandBSComboBox.Items.AddRange(New Object() {"SELL", "BUY"})
        Me.HandBSComboBox.Location = New System.Drawing.Point(14, 42)
        Me.HandBSComboBox.Name = "HandBSComboBox"
        Me.HandBSComboBox.Size = New System.Drawing.Size(74, 20)
        Me.HandBSComboBox.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(361, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "價位別"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(271, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "委託條件"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(186, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "商品代碼"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(104, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "買賣權"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 12)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "買賣別"
        '
        'SimOrderCheckBox
        '
        Me.SimOrderCheckBox.AutoSize = True
        Me.SimOrderCheckBox.Checked = True
        Me.SimOrderCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SimOrderCheckBox.Location = New System.Drawing.Point(275, 154)
        Me.SimOrderCheckBox.Name = "SimOrderCheckBox"
        Me.SimOrderCheckBox.Size = New System.Drawing.Size(72, 16)
        Me.SimOrderCheckBox.TabIndex = 103
        Me.SimOrderCheckBox.Text = "虛擬下單"
        Me.SimOrderCheckBox.UseVisualStyleBackColor = True
        '
        'StopOrderCheckBox
        '
        Me.StopOrderCheckBox.AutoSize = True
        Me.StopOrderCheckBox.Checked = True
        Me.StopOrderCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StopOrderCheckBox.Location = New System.Drawing.Point(275, 179)
        Me.StopOrderCheckBox.Name = "StopOrderCheckBox"
        Me.StopOrderCheckBox.Size = New System.Drawing.Size(72, 16)
        Me.StopOrderCheckBox.TabIndex = 104
        Me.StopOrderCheckBox.Text = "停止下單"
        Me.StopOrderCheckBox.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(13, 148)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 12)
        Me.Label16.TabIndex = 106
        Me.Label16.Text = "期貨帳號"
        '
        'FIDComboBox
        '
        Me.FIDComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FIDComboBox.FormattingEnabled = True
        Me.FIDComboBox.Location = New System.Drawing.Point(72, 144)
        Me.FIDComboBox.Name = "FIDComboBox"
        Me.FIDComboBox.Size = New System.Drawing.Size(136, 20)
        Me.FIDComboBox.TabIndex = 107
        '
        'FIDandContractSaveButton
        '
        Me.FIDandContractSaveButton.Location = New System.Drawing.Point(214, 171)
        Me.FIDandContractSaveButton.Name = "FIDandContractSaveButton"
        Me.FIDandContractSaveButton.Size = New System.Drawing.Size(50, 23)
        Me.FIDandContractSaveButton.TabIndex = 111
        Me.FIDandContractSaveButton.Text = "SAVE"
        Me.FIDandContractSaveButton.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage19)
        Me.TabControl1.Controls.Add(Me.TabPage18)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1455, 285)
        Me.TabControl1.TabIndex = 112
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.AlertLabel)
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1447, 259)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "報價"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'AlertLabel
        '
        Me.AlertLabel.AutoSize = True
        Me.AlertLabel.Font = New System.Drawing.Font("新細明體", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.AlertLabel.ForeColor = System.Drawing.Color.Red
        Me.AlertLabel.Location = New System.Drawing.Point(518, 84)
        Me.AlertLabel.Name = "AlertLabel"
        Me.AlertLabel.Size = New System.Drawing.Size(418, 24)
        Me.AlertLabel.TabIndex = 129
        Me.AlertLabel.Text = "權益總值已超過授權金額，請洽營業員"
        Me.AlertLabel.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OI_C, Me.點數_C, Me.價值_C, Me.Delta總點數_C, Me.Delta_C, Me.口數_C, Me.買進_C, Me.賣出_C, Me.成交_C, Me.漲跌_C, Me.漲跌幅_C, Me.總量_C, Me.履約價, Me.總量_P, Me.漲跌幅_P, Me.漲跌_P, Me.成交_P, Me.賣出_P, Me.買進_P, Me.口數_P, Me.Delta_P, Me.Delta總點數_P, Me.價值_P, Me.點數_P, Me.OI_P, Me.代碼_C, Me.代碼_P})
        ' The 在倉 columns 在倉部位表格更新 fills (lots held and their average price per side): the calls' at the left edge, the puts' at the right.
        For Each n As String In {"在倉賣Call成本", "在倉賣Call", "在倉買Call成本", "在倉買Call", "在倉買Put", "在倉買Put成本", "在倉賣Put", "在倉賣Put成本"}
            Dim c As New System.Windows.Forms.DataGridViewTextBoxColumn With {.Name = n, .HeaderText = n.Replace("在倉", ""), .Width = 55, .ReadOnly = True, .SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable}
            If n.Contains("Call") Then Me.DataGridView1.Columns.Insert(0, c) Else Me.DataGridView1.Columns.Add(c)
        Next
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Times New Roman", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 4
        Me.DataGridView1.RowTemplate.Height = 18
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1441, 253)
        Me.DataGridView1.TabIndex = 0
        '
        'OI_C
        '
        Me.OI_C.HeaderText = "OI"
        Me.OI_C.MinimumWidth = 6
        Me.OI_C.Name = "OI_C"
        Me.OI_C.ReadOnly = True
        Me.OI_C.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.OI_C.Width = 55
        '
        '點數_C
        '
        Me.點數_C.HeaderText = "點數"
        Me.點數_C.MinimumWidth = 6
        Me.點數_C.Name = "點數_C"
        Me.點數_C.ReadOnly = True
        Me.點數_C.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.點數_C.Width = 55
        '
        '價值_C
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Cornsilk
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Red
        Me.價值_C.DefaultCellStyle = DataGridViewCellStyle3
        Me.價值_C.HeaderText = "價值"
        Me.價值_C.MinimumWidth = 6
        Me.價值_C.Name = "價值_C"
        Me.價值_C.ReadOnly = True
        Me.價值_C.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.價值_C.Width = 55
        '
        'Delta總點數_C
        '
        Me.Delta總點數_C.HeaderText = "Delta總點數"
        Me.Delta總點數_C.MinimumWidth = 6
        Me.Delta總點數_C.Name = "Delta總點數_C"
        Me.Delta總點數_C.ReadOnly = True
        Me.Delta總點數_C.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Delta總點數_C.Width = 55
        '
        'Delta_C
        '
        Me.Delta_C.HeaderText = "Delta"
        Me.Delta_C.MinimumWidth = 6
        Me.Delta_C.Name = "Delta_C"
        Me.Delta_C.ReadOnly = True
        Me.Delta_C.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Delta_C.Width = 55
        '
        '口數_C
        '
        Me.口數_C.HeaderText = "口數"
        Me.口數_C.MinimumWidth = 6
        Me.口數_C.Name = "口數_C"
        Me.口數_C.ReadOnly = True
        Me.口數_C.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.口數_C.Width = 55
        '
        '買進_C
        '
        Me.買進_C.HeaderText = "買進"
        Me.買進_C.MinimumWidth = 6
        Me.買進_C.Name = "買進_C"
        Me.買進_C.ReadOnly = True
        Me.買進_C.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.買進_C.Width = 55
        '
        '賣出_C
        '
        Me.賣出_C.HeaderText = "賣出"
        Me.賣出_C.MinimumWidth = 6
        Me.賣出_C.Name = "賣出_C"
        Me.賣出_C.ReadOnly = True
        Me.賣出_C.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.賣出_C.Width = 55
        '
        '成交_C
        '
        Me.成交_C.HeaderText = "成交"
        Me.成交_C.MinimumWidth = 6
        Me.成交_C.Name = "成交_C"
        Me.成交_C.ReadOnly = True
        Me.成交_C.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.成交_C.Width = 55
        '
        '漲跌_C
        '
        Me.漲跌_C.HeaderText = "漲跌"
        Me.漲跌_C.MinimumWidth = 6
        Me.漲跌_C.Name = "漲跌_C"
        Me.漲跌_C.ReadOnly = True
        Me.漲跌_C.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.漲跌_C.Width = 55
        '
        '漲跌幅_C
        '
        Me.漲跌幅_C.HeaderText = "漲跌幅"
        Me.漲跌幅_C.MinimumWidth = 6
        Me.漲跌幅_C.Name = "漲跌幅_C"
        Me.漲跌幅_C.ReadOnly = True
        Me.漲跌幅_C.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.漲跌幅_C.Width = 55
        '
        '總量_C
        '
        Me.總量_C.HeaderText = "總量"
        Me.總量_C.MinimumWidth = 6
        Me.總量_C.Name = "總量_C"
        Me.總量_C.ReadOnly = True
        Me.總量_C.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.總量_C.Width = 55
        '
        '履約價
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.SkyBlue
        Me.履約價.DefaultCellStyle = DataGridViewCellStyle4
        Me.履約價.HeaderText = "履約價"
        Me.履約價.MinimumWidth = 6
        Me.履約價.Name = "履約價"
        Me.履約價.ReadOnly = True
        Me.履約價.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.履約價.Width = 66
        '
        '總量_P
        '
        Me.總量_P.HeaderText = "總量"
        Me.總量_P.MinimumWidth = 6
        Me.總量_P.Name = "總量_P"
        Me.總量_P.ReadOnly = True
        Me.總量_P.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.總量_P.Width = 55
        '
        '漲跌幅_P
        '
        Me.漲跌幅_P.HeaderText = "漲跌幅"
        Me.漲跌幅_P.MinimumWidth = 6
        Me.漲跌幅_P.Name = "漲跌幅_P"
        Me.漲跌幅_P.ReadOnly = True
        Me.漲跌幅_P.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.漲跌幅_P.Width = 55
        '
        '漲跌_P
        '
        Me.漲跌_P.HeaderText = "漲跌"
        Me.漲跌_P.MinimumWidth = 6
        Me.漲跌_P.Name = "漲跌_P"
        Me.漲跌_P.ReadOnly = True
        Me.漲跌_P.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.漲跌_P.Width = 55
        '
        '成交_P
        '
        Me.成交_P.HeaderText = "成交"
        Me.成交_P.MinimumWidth = 6
        Me.成交_P.Name = "成交_P"
        Me.成交_P.ReadOnly = True
        Me.成交_P.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.成交_P.Width = 55
        '
        '賣出_P
        '
        Me.賣出_P.HeaderText = "賣出"
        Me.賣出_P.MinimumWidth = 6
        Me.賣出_P.Name = "賣出_P"
        Me.賣出_P.ReadOnly = True
        Me.賣出_P.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.賣出_P.Width = 55
        '
        '買進_P
        '
        Me.買進_P.HeaderText = "買進"
        Me.買進_P.MinimumWidth = 6
        Me.買進_P.Name = "買進_P"
        Me.買進_P.ReadOnly = True
        Me.買進_P.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.買進_P.Width = 55
        '
        '口數_P
        '
        Me.口數_P.HeaderText = "口數"
        Me.口數_P.MinimumWidth = 6
        Me.口數_P.Name = "口數_P"
        Me.口數_P.ReadOnly = True
        Me.口數_P.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.口數_P.Width = 55
        '
        'Delta_P
        '
        Me.Delta_P.HeaderText = "Delta"
        Me.Delta_P.MinimumWidth = 6
        Me.Delta_P.Name = "Delta_P"
        Me.Delta_P.ReadOnly = True
        Me.Delta_P.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Delta_P.Width = 55
        '
        'Delta總點數_P
        '
        Me.Delta總點數_P.HeaderText = "Delta總點數"
        Me.Delta總點數_P.MinimumWidth = 6
        Me.Delta總點數_P.Name = "Delta總點數_P"
        Me.Delta總點數_P.ReadOnly = True
        Me.Delta總點數_P.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Delta總點數_P.Width = 55
        '
        '價值_P
        '
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Cornsilk
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Red
        Me.價值_P.DefaultCellStyle = DataGridViewCellStyle6
        Me.價值_P.HeaderText = "價值"
        Me.價值_P.MinimumWidth = 6
        Me.價值_P.Name = "價值_P"
        Me.價值_P.ReadOnly = True
        Me.價值_P.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.價值_P.Width = 55
        '
        '點數_P
        '
        Me.點數_P.HeaderText = "點數"
        Me.點數_P.MinimumWidth = 6
        Me.點數_P.Name = "點數_P"
        Me.點數_P.ReadOnly = True
        Me.點數_P.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.點數_P.Width = 55
        '
        'OI_P
        '
        Me.OI_P.HeaderText = "OI"
        Me.OI_P.MinimumWidth = 6
        Me.OI_P.Name = "OI_P"
        Me.OI_P.ReadOnly = True
        Me.OI_P.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.OI_P.Width = 55
        '
        '代碼_C
        '
        Me.代碼_C.HeaderText = "代碼_C"
        Me.代碼_C.MinimumWidth = 6
        Me.代碼_C.Name = "代碼_C"
        Me.代碼_C.ReadOnly = True
        Me.代碼_C.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.代碼_C.Visible = False
        Me.代碼_C.Width = 125
        '
        '代碼_P
        '
        Me.代碼_P.HeaderText = "代碼_P"
        Me.代碼_P.MinimumWidth = 6
        Me.代碼_P.Name = "代碼_P"
        Me.代碼_P.ReadOnly = True
        Me.代碼_P.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.代碼_P.Visible = False
        Me.代碼_P.Width = 125
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.OrderStatusDataGridView)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1447, 259)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "下單回報"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'OrderStatusDataGridView
        '
        Me.OrderStatusDataGridView.AllowUserToAddRows = False
        Me.OrderStatusDataGridView.AllowUserToDeleteRows = False
        Me.OrderStatusDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OrderStatusDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.刪O, Me.量O, Me.價O, Me.委託書號O, Me.下單者O, Me.買賣O, Me.買賣權O, Me.代碼O, Me.委託價O, Me.委託量O, Me.成交量O, Me.成交價O, Me.取消量O, Me.委託時間O, Me.成交回報O, Me.委託回報O, Me.單別O})
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.OrderStatusDataGridView.DefaultCellStyle = DataGridViewCellStyle8
        Me.OrderStatusDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OrderStatusDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.OrderStatusDataGridView.MultiSelect = False
        Me.OrderStatusDataGridView.Name = "OrderStatusDataGridView"
        Me.OrderStatusDataGridView.RowHeadersWidth = 4
        Me.OrderStatusDataGridView.RowTemplate.Height = 24
        Me.OrderStatusDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.OrderStatusDataGridView.Size = New System.Drawing.Size(1447, 259)
        Me.OrderStatusDataGridView.TabIndex = 1
        '
        '刪O
        '
        Me.刪O.HeaderText = "刪"
        Me.刪O.MinimumWidth = 6
        Me.刪O.Name = "刪O"
        Me.刪O.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.刪O.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.刪O.Width = 55
        '
        '量O
        '
        Me.量O.HeaderText = "量"
        Me.量O.MinimumWidth = 6
        Me.量O.Name = "量O"
        Me.量O.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.量O.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.量O.Width = 55
        '
        '價O
        '
        Me.價O.HeaderText = "價"
        Me.價O.MinimumWidth = 6
        Me.價O.Name = "價O"
        Me.價O.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.價O.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.價O.Width = 55
        '
        '委託書號O
        '
        Me.委託書號O.HeaderText = "委託書號"
        Me.委託書號O.MinimumWidth = 6
        Me.委託書號O.Name = "委託書號O"
        Me.委託書號O.ReadOnly = True
        Me.委託書號O.Width = 125
        '
        '下單者O
        '
        Me.下單者O.HeaderText = "下單者"
        Me.下單者O.MinimumWidth = 6
        Me.下單者O.Name = "下單者O"
        Me.下單者O.ReadOnly = True
        Me.下單者O.Width = 120
        '
        '買賣O
        '
        Me.買賣O.HeaderText = "買賣"
        Me.買賣O.MinimumWidth = 6
        Me.買賣O.Name = "買賣O"
        Me.買賣O.ReadOnly = True
        Me.買賣O.Width = 66
        '
        '買賣權O
        '
        Me.買賣權O.HeaderText = "CALL/PUT"
        Me.買賣權O.MinimumWidth = 6
        Me.買賣權O.Name = "買賣權O"
        Me.買賣權O.ReadOnly = True
        Me.買賣權O.Width = 125
        '
        '代碼O
        '
        Me.代碼O.HeaderText = "代碼"
        Me.代碼O.MinimumWidth = 6
        Me.代碼O.Name = "代碼O"
        Me.代碼O.ReadOnly = True
        Me.代碼O.Width = 125
        '
        '委託價O
        '
        Me.委託價O.HeaderText = "委託價"
        Me.委託價O.MinimumWidth = 6
        Me.委託價O.Name = "委託價O"
        Me.委託價O.ReadOnly = True
        Me.委託價O.Width = 77
        '
        '委託量O
        '
        Me.委託量O.HeaderText = "委託量"
        Me.委託量O.MinimumWidth = 6
        Me.委託量O.Name = "委託量O"
        Me.委託量O.ReadOnly = True
        Me.委託量O.Width = 77
        '
        '成交量O
        '
        Me.成交量O.HeaderText = "成交量"
        Me.成交量O.MinimumWidth = 6
        Me.成交量O.Name = "成交量O"
        Me.成交量O.ReadOnly = True
        Me.成交量O.Width = 77
        '
        '成交價O
        '
        Me.成交價O.HeaderText = "成交價"
        Me.成交價O.MinimumWidth = 6
        Me.成交價O.Name = "成交價O"
        Me.成交價O.ReadOnly = True
        Me.成交價O.Width = 77
        '
        '取消量O
        '
        Me.取消量O.HeaderText = "取消量"
        Me.取消量O.MinimumWidth = 6
        Me.取消量O.Name = "取消量O"
        Me.取消量O.ReadOnly = True
        Me.取消量O.Width = 77
        '
        '委託時間O
        '
        Me.委託時間O.HeaderText = "委託時間"
        Me.委託時間O.MinimumWidth = 6
        Me.委託時間O.Name = "委託時間O"
        Me.委託時間O.ReadOnly = True
        Me.委託時間O.Width = 120
        '
        '成交回報O
        '
        Me.成交回報O.HeaderText = "成交回報"
        Me.成交回報O.MinimumWidth = 6
        Me.成交回報O.Name = "成交回報O"
        Me.成交回報O.ReadOnly = True
        Me.成交回報O.Width = 125
        '
        '委託回報O
        '
        Me.委託回報O.HeaderText = "委託回報"
        Me.委託回報O.MinimumWidth = 6
        Me.委託回報O.Name = "委託回報O"
        Me.委託回報O.ReadOnly = True
        Me.委託回報O.Width = 125
        '
        '單別O
        '
        Me.單別O.HeaderText = "單別"
        Me.單別O.MinimumWidth = 6
        Me.單別O.Name = "單別O"
        Me.單別O.ReadOnly = True
        Me.單別O.Width = 66
        '
        'TabPage19
        '
        Me.TabPage19.Controls.Add(Me.DataGridView2)
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Size = New System.Drawing.Size(1447, 259)
        Me.TabPage19.TabIndex = 5
        Me.TabPage19.Text = "在倉部位"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CALL代碼2, Me.CALL買進價格2, Me.CALL買進口數2, Me.CALL賣出價格2, Me.CALL賣出口數2, Me.履約價2, Me.PUT代碼2, Me.PUT賣出口數2, Me.PUT賣出價格2, Me.PUT買進口數2, Me.PUT買進價格2})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowHeadersWidth = 4
        Me.DataGridView2.RowTemplate.Height = 24
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(1447, 259)
        Me.DataGridView2.TabIndex = 1
        '
        'CALL代碼2
        '
        Me.CALL代碼2.HeaderText = "CALL代碼"
        Me.CALL代碼2.MinimumWidth = 6
        Me.CALL代碼2.Name = "CALL代碼2"
        Me.CALL代碼2.ReadOnly = True
        Me.CALL代碼2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CALL代碼2.Visible = False
        Me.CALL代碼2.Width = 125
        '
        'CALL買進價格2
        '
        Me.CALL買進價格2.HeaderText = "CALL買進價格"
        Me.CALL買進價格2.MinimumWidth = 6
        Me.CALL買進價格2.Name = "CALL買進價格2"
        Me.CALL買進價格2.ReadOnly = True
        Me.CALL買進價格2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CALL買進價格2.Width = 125
        '
        'CALL買進口數2
        '
        Me.CALL買進口數2.HeaderText = "CALL買進口數"
        Me.CALL買進口數2.MinimumWidth = 6
        Me.CALL買進口數2.Name = "CALL買進口數2"
        Me.CALL買進口數2.ReadOnly = True
        Me.CALL買進口數2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CALL買進口數2.Width = 125
        '
        'CALL賣出價格2
        '
        Me.CALL賣出價格2.HeaderText = "CALL賣出價格"
        Me.CALL賣出價格2.MinimumWidth = 6
        Me.CALL賣出價格2.Name = "CALL賣出價格2"
        Me.CALL賣出價格2.ReadOnly = True
        Me.CALL賣出價格2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CALL賣出價格2.Width = 125
        '
        'CALL賣出口數2
        '
        Me.CALL賣出口數2.HeaderText = "CALL賣出口數"
        Me.CALL賣出口數2.MinimumWidth = 6
        Me.CALL賣出口數2.Name = "CALL賣出口數2"
        Me.CALL賣出口數2.ReadOnly = True
        Me.CALL賣出口數2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CALL賣出口數2.Width = 125
        '
        '履約價2
        '
        Me.履約價2.HeaderText = "履約價"
        Me.履約價2.MinimumWidth = 6
        Me.履約價2.Name = "履約價2"
        Me.履約價2.ReadOnly = True
        Me.履約價2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.履約價2.Width = 125
        '
        'PUT代碼2
        '
        Me.PUT代碼2.HeaderText = "PUT代碼"
        Me.PUT代碼2.MinimumWidth = 6
        Me.PUT代碼2.Name = "PUT代碼2"
        Me.PUT代碼2.ReadOnly = True
        Me.PUT代碼2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PUT代碼2.Visible = False
        Me.PUT代碼2.Width = 125
        '
        'PUT賣出口數2
        '
        Me.PUT賣出口數2.HeaderText = "PUT賣出口數"
        Me.PUT賣出口數2.MinimumWidth = 6
        Me.PUT賣出口數2.Name = "PUT賣出口數2"
        Me.PUT賣出口數2.ReadOnly = True
        Me.PUT賣出口數2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PUT賣出口數2.Width = 125
        '
        'PUT賣出價格2
        '
        Me.PUT賣出價格2.HeaderText = "PUT賣出價格"
        Me.PUT賣出價格2.MinimumWidth = 6
        Me.PUT賣出價格2.Name = "PUT賣出價格2"
        Me.PUT賣出價格2.ReadOnly = True
        Me.PUT賣出價格2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PUT賣出價格2.Width = 125
        '
        'PUT買進口數2
        '
        Me.PUT買進口數2.HeaderText = "PUT買進口數"
        Me.PUT買進口數2.MinimumWidth = 6
        Me.PUT買進口數2.Name = "PUT買進口數2"
        Me.PUT買進口數2.ReadOnly = True
        Me.PUT買進口數2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PUT買進口數2.Width = 125
        '
        'PUT買進價格2
        '
        Me.PUT買進價格2.HeaderText = "PUT買進價格"
        Me.PUT買進價格2.MinimumWidth = 6
        Me.PUT買進價格2.Name = "PUT買進價格2"
        Me.PUT買進價格2.ReadOnly = True
        Me.PUT買進價格2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PUT買進價格2.Width = 125
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.LogRichTextBox)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(1447, 259)
        Me.TabPage18.TabIndex = 4
        Me.TabPage18.Text = "Log"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'LogRichTextBox
        '
        Me.LogRichTextBox.BackColor = System.Drawing.Color.White
        Me.LogRichTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LogRichTextBox.Location = New System.Drawing.Point(0, 0)
        Me.LogRichTextBox.Name = "LogRichTextBox"
        Me.LogRichTextBox.ReadOnly = True
        Me.LogRichTextBox.Size = New System.Drawing.Size(1447, 259)
        Me.LogRichTextBox.TabIndex = 0
        Me.LogRichTextBox.Text = ""
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage13)
        Me.TabControl2.Controls.Add(Me.TabPage14)
        Me.TabControl2.Controls.Add(Me.TabPage15)
        Me.TabControl2.Controls.Add(Me.TabPage16)
        Me.TabControl2.Controls.Add(Me.TabPage20)
        Me.TabControl2.Controls.Add(Me.TabPage2)
        Me.TabControl2.Controls.Add(Me.TabPage21)
        Me.TabControl2.Controls.Add(Me.TabPage22)
        Me.TabControl2.Controls.Add(Me.TabPage23)
        Me.TabControl2.Controls.Add(Me.TabPage24)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Controls.Add(Me.TabPage10)
        Me.TabControl2.Controls.Add(Me.TabPage11)
        Me.TabControl2.Controls.Add(Me.TabPage12)
        Me.TabControl2.Controls.Add(Me.TabPage17)
        Me.TabControl2.Controls.Add(Me.TabPage25)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(1455, 281)
        Me.TabControl2.TabIndex = 113
        '
        'TabPage6
        '
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.Controls.Add(Me.Panel3)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1447, 255)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "通用設定"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.AutoScrollMinSize = New System.Drawing.Size(1424, 450)
        Me.Panel3.Controls.Add(Me.SetLoginButton)
        Me.Panel3.Controls.Add(Me.Label38)
        Me.Panel3.Controls.Add(Me.設定存圖路徑TextBox)
        Me.Panel3.Controls.Add(Me.GroupBox38)
        Me.Panel3.Controls.Add(Me.GroupBox32)
        Me.Panel3.Controls.Add(Me.Label170)
        Me.Panel3.Controls.Add(Me.設定GS紀錄秒數NumericUpDown)
        Me.Panel3.Controls.Add(Me.Label37)
        Me.Panel3.Controls.Add(Me.設定庫存回報CheckBox)
        Me.Panel3.Controls.Add(Me.設定T報價及權益總值CheckBox)
        Me.Panel3.Controls.Add(Me.設定TelegramButton)
        Me.Panel3.Controls.Add(Me.設定定時啟動時間DateTimePicker)
        Me.Panel3.Controls.Add(Me.設定定時重啟CheckBox)
        Me.Panel3.Controls.Add(Me.設定價平是否置中CheckBox)
        Me.Panel3.Controls.Add(Me.Label63)
        Me.Panel3.Controls.Add(Me.Label62)
        Me.Panel3.Controls.Add(Me.Label61)
        Me.Panel3.Controls.Add(Me.設定暖機時間秒NumericUpDown)
        Me.Panel3.Controls.Add(Me.Label60)
        Me.Panel3.Controls.Add(Me.設定組拆單間隔秒數NumericUpDown)
        Me.Panel3.Controls.Add(Me.Label59)
        Me.Panel3.Controls.Add(Me.Label58)
        Me.Panel3.Controls.Add(Me.設定開盤不下分NumericUpDown)
        Me.Panel3.Controls.Add(Me.Label57)
        Me.Panel3.Controls.Add(Me.設定結算日停止監盤DateTimePicker)
        Me.Panel3.Controls.Add(Me.設定強制發通知時間4DateTimePicker)
        Me.Panel3.Controls.Add(Me.設定強制發通知時間3DateTimePicker)
        Me.Panel3.Controls.Add(Me.設定強制發通知時間2DateTimePicker)
        Me.Panel3.Controls.Add(Me.設定強制發通知時間1DateTimePicker)
        Me.Panel3.Controls.Add(Me.Label56)
        Me.Panel3.Controls.Add(Me.Label55)
        Me.Panel3.Controls.Add(Me.設定更新庫存秒NumericUpDown)
        Me.Panel3.Controls.Add(Me.Label54)
        Me.Panel3.Controls.Add(Me.Label52)
        Me.Panel3.Controls.Add(Me.設定重啟程式分NumericUpDown)
        Me.Panel3.Controls.Add(Me.Label53)
        Me.Panel3.Controls.Add(Me.Label51)
        Me.Panel3.Controls.Add(Me.設定停止下單分NumericUpDown)
        Me.Panel3.Controls.Add(Me.Label50)
        Me.Panel3.Controls.Add(Me.Label49)
        Me.Panel3.Controls.Add(Me.Label48)
        Me.Panel3.Controls.Add(Me.設定刪單秒數NumericUpDown)
        Me.Panel3.Controls.Add(Me.Label46)
        Me.Panel3.Controls.Add(Me.CheckBox29)
        Me.Panel3.Controls.Add(Me.設定紀錄間距NumericUpDown)
        Me.Panel3.Controls.Add(Me.設定啟用自動記錄ComboBox)
        Me.Panel3.Controls.Add(Me.Label43)
        Me.Panel3.Controls.Add(Me.Label42)
        Me.Panel3.Controls.Add(Me.Label41)
        Me.Panel3.Controls.Add(Me.設定GoogleSheetButton)
        Me.Panel3.Controls.Add(Me.設定策略名稱TextBox)
        Me.Panel3.Controls.Add(Me.Label40)
        Me.Panel3.Controls.Add(Me.設定成交回報CheckBox)
        Me.Panel3.Controls.Add(Me.設定委託回報CheckBox)
        Me.Panel3.Controls.Add(Me.Button29)
        Me.Panel3.Controls.Add(Me.TextBox23)
        Me.Panel3.Controls.Add(Me.設定發訊間距NumericUpDown)
        Me.Panel3.Controls.Add(Me.Label39)
        Me.Panel3.Controls.Add(Me.Label36)
        Me.Panel3.Controls.Add(Me.設定ApplyButton)
        Me.Panel3.Controls.Add(Me.Label35)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1441, 249)
        Me.Panel3.TabIndex = 0
        '
        'SetLoginButton
        '
        Me.SetLoginButton.Location = New System.Drawing.Point(19, 280)
        Me.SetLoginButton.Name = "SetLoginButton"
        Me.SetLoginButton.Size = New System.Drawing.Size(236, 23)
        Me.SetLoginButton.TabIndex = 480
        Me.SetLoginButton.Text = "登入帳號、密碼及金鑰設定"
        Me.SetLoginButton.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(39, 76)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(89, 12)
        Me.Label38.TabIndex = 115
        Me.Label38.Text = "儲存圖檔路徑："
        '
        '設定存圖路徑TextBox
        '
        Me.設定存圖路徑TextBox.Location = New System.Drawing.Point(131, 70)
        Me.設定存圖路徑TextBox.Name = "設定存圖路徑TextBox"
        Me.設定存圖路徑TextBox.Size = New System.Drawing.Size(126, 22)
        Me.設定存圖路徑TextBox.TabIndex = 119
        Me.設定存圖路徑TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.Label45)
        Me.GroupBox38.Controls.Add(Me.設定時間價值延遲秒NumericUpDown)
        Me.GroupBox38.Controls.Add(Me.Label44)
        Me.GroupBox38.Controls.Add(Me.Label444)
        Me.GroupBox38.Controls.Add(Me.設定時間價值取樣次NumericUpDown)
        Me.GroupBox38.Controls.Add(Me.Label445)
        Me.GroupBox38.Controls.Add(Me.Label446)
        Me.GroupBox38.Controls.Add(Me.設定時間價值取樣秒NumericUpDown)
        Me.GroupBox38.Controls.Add(Me.Label447)
        Me.GroupBox38.Location = New System.Drawing.Point(275, 244)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(561, 76)
        Me.GroupBox38.TabIndex = 479
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "時間價值取樣設定"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(207, 51)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(80, 12)
        Me.Label45.TabIndex = 416
        Me.Label45.Text = "秒 才開始取樣"
        '
        '設定時間價值延遲秒NumericUpDown
        '
        Me.設定時間價值延遲秒NumericUpDown.Location = New System.Drawing.Point(137, 46)
        Me.設定時間價值延遲秒NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.設定時間價值延遲秒NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.設定時間價值延遲秒NumericUpDown.Name = "設定時間價值延遲秒NumericUpDown"
        Me.設定時間價值延遲秒NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.設定時間價值延遲秒NumericUpDown.TabIndex = 415
        Me.設定時間價值延遲秒NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.設定時間價值延遲秒NumericUpDown.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(30, 51)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(101, 12)
        Me.Label44.TabIndex = 414
        Me.Label44.Text = "開盤延遲：開盤後"
        '
        'Label444
        '
        Me.Label444.AutoSize = True
        Me.Label444.Location = New System.Drawing.Point(486, 25)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(68, 12)
        Me.Label444.TabIndex = 413
        Me.Label444.Text = "筆 平均計算"
        '
        '設定時間價值取樣次NumericUpDown
        '
        Me.設定時間價值取樣次NumericUpDown.Location = New System.Drawing.Point(415, 20)
        Me.設定時間價值取樣次NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.設定時間價值取樣次NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.設定時間價值取樣次NumericUpDown.Name = "設定時間價值取樣次NumericUpDown"
        Me.設定時間價值取樣次NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.設定時間價值取樣次NumericUpDown.TabIndex = 412
        Me.設定時間價值取樣次NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.設定時間價值取樣次NumericUpDown.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label445
        '
        Me.Label445.AutoSize = True
        Me.Label445.Location = New System.Drawing.Point(359, 25)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(53, 12)
        Me.Label445.TabIndex = 411
        Me.Label445.Text = "連續取幾"
        '
        'Label446
        '
        Me.Label446.AutoSize = True
        Me.Label446.Location = New System.Drawing.Point(255, 25)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(65, 12)
        Me.Label446.TabIndex = 410
        Me.Label446.Text = "秒取樣一次"
        '
        '設定時間價值取樣秒NumericUpDown
        '
        Me.設定時間價值取樣秒NumericUpDown.Location = New System.Drawing.Point(184, 20)
        Me.設定時間價值取樣秒NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.設定時間價值取樣秒NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.設定時間價值取樣秒NumericUpDown.Name = "設定時間價值取樣秒NumericUpDown"
        Me.設定時間價值取樣秒NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.設定時間價值取樣秒NumericUpDown.TabIndex = 409
        Me.設定時間價值取樣秒NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.設定時間價值取樣秒NumericUpDown.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label447
        '
        Me.Label447.AutoSize = True
        Me.Label447.Location = New System.Drawing.Point(30, 25)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(152, 12)
        Me.Label447.TabIndex = 408
        Me.Label447.Text = "時間價值資料刷新頻率：每 "
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.設定顯示雙買建倉CheckBox)
        Me.GroupBox32.Controls.Add(Me.設定顯示花式下單2CheckBox)
        Me.GroupBox32.Controls.Add(Me.設定顯示減碼策略2CheckBox)
        Me.GroupBox32.Controls.Add(Me.設定顯示加碼策略2CheckBox)
    End Sub

End Class
