Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel1.Controls.Add(Me.ShortPutQtyTextBox)
        Me.Panel1.Controls.Add(Me.ShortCallQtyTextBox)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.執行重組Button)
        Me.Panel1.Controls.Add(Me.執行組單周期ComboBox)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.TXLabel)
        Me.Panel1.Controls.Add(Me.AvailabelMarginLabel)
        Me.Panel1.Controls.Add(Me.MarketValueLabel)
        Me.Panel1.Controls.Add(Me.IndexLabel)
        Me.Panel1.Controls.Add(Me.ProfitLabel)
        Me.Panel1.Controls.Add(Me.ProfitRateLabel)
        Me.Panel1.Controls.Add(Me.StartMarginLabel)
        Me.Panel1.Controls.Add(Me.MaintanceRateLabel)
        Me.Panel1.Controls.Add(Me.DepositLabel)
        Me.Panel1.Controls.Add(Me.TimeValueLabel)
        Me.Panel1.Controls.Add(Me.CostsLabel)
        Me.Panel1.Controls.Add(Me.FutOILabel)
        Me.Panel1.Controls.Add(Me.CallRatioLabel)
        Me.Panel1.Controls.Add(Me.TotalDeltaLabel)
        Me.Panel1.Controls.Add(Me.TotalPointLabel)
        Me.Panel1.Controls.Add(Me.PutDeltaLabel)
        Me.Panel1.Controls.Add(Me.CallDeltaLabel)
        Me.Panel1.Controls.Add(Me.PutPointLabel)
        Me.Panel1.Controls.Add(Me.CallPointLabel)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1474, 794)
        Me.Panel1.TabIndex = 0
        '
        'KKtotalLabel
        '
        Me.KKtotalLabel.AutoSize = True
        Me.KKtotalLabel.Font = New System.Drawing.Font("新細明體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.KKtotalLabel.ForeColor = System.Drawing.Color.Purple
        Me.KKtotalLabel.Location = New System.Drawing.Point(1141, 66)
        Me.KKtotalLabel.Name = "KKtotalLabel"
        Me.KKtotalLabel.Size = New System.Drawing.Size(67, 15)
        Me.KKtotalLabel.TabIndex = 396
        Me.KKtotalLabel.Text = "價平和："
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.teldezo.My.Resources.Resources.凱基期貨_白字
        Me.PictureBox1.Location = New System.Drawing.Point(9, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(191, 81)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 395
        Me.PictureBox1.TabStop = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(10, 210)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TabControl1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1455, 570)
        Me.SplitContainer1.SplitterDistance = 285
        Me.SplitContainer1.TabIndex = 46
        '
        '頁面比例2NumericUpDown
        '
        Me.頁面比例2NumericUpDown.Location = New System.Drawing.Point(1132, 183)
        Me.頁面比例2NumericUpDown.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.頁面比例2NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.頁面比例2NumericUpDown.Name = "頁面比例2NumericUpDown"
        Me.頁面比例2NumericUpDown.Size = New System.Drawing.Size(30, 22)
        Me.頁面比例2NumericUpDown.TabIndex = 394
        Me.頁面比例2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.頁面比例2NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '頁面比例1NumericUpDown
        '
        Me.頁面比例1NumericUpDown.Location = New System.Drawing.Point(1096, 183)
        Me.頁面比例1NumericUpDown.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.頁面比例1NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.頁面比例1NumericUpDown.Name = "頁面比例1NumericUpDown"
        Me.頁面比例1NumericUpDown.Size = New System.Drawing.Size(30, 22)
        Me.頁面比例1NumericUpDown.TabIndex = 393
        Me.頁面比例1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.頁面比例1NumericUpDown.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'OneClickErrorButton
        '
        Me.OneClickErrorButton.Location = New System.Drawing.Point(209, 115)
        Me.OneClickErrorButton.Name = "OneClickErrorButton"
        Me.OneClickErrorButton.Size = New System.Drawing.Size(75, 23)
        Me.OneClickErrorButton.TabIndex = 132
        Me.OneClickErrorButton.Text = "一鍵報錯"
        Me.OneClickErrorButton.UseVisualStyleBackColor = True
        '
        'dynamicCheckBox
        '
        Me.dynamicCheckBox.AutoSize = True
        Me.dynamicCheckBox.Location = New System.Drawing.Point(995, 188)
        Me.dynamicCheckBox.Name = "dynamicCheckBox"
        Me.dynamicCheckBox.Size = New System.Drawing.Size(99, 16)
        Me.dynamicCheckBox.TabIndex = 131
        Me.dynamicCheckBox.Text = "動態頁面:比例"
        Me.dynamicCheckBox.UseVisualStyleBackColor = True
        '
        'HideCheckBox
        '
        Me.HideCheckBox.AutoSize = True
        Me.HideCheckBox.Location = New System.Drawing.Point(214, 147)
        Me.HideCheckBox.Name = "HideCheckBox"
        Me.HideCheckBox.Size = New System.Drawing.Size(44, 16)
        Me.HideCheckBox.TabIndex = 130
        Me.HideCheckBox.Text = "hide"
        Me.HideCheckBox.UseVisualStyleBackColor = True
        '
        'Label443
        '
        Me.Label443.AutoSize = True
        Me.Label443.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Label443.ForeColor = System.Drawing.Color.Black
        Me.Label443.Location = New System.Drawing.Point(1318, 80)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(56, 12)
        Me.Label443.TabIndex = 129
        Me.Label443.Text = "帳務更新:"
        '
        'CloseProfitLabel
        '
        Me.CloseProfitLabel.AutoSize = True
        Me.CloseProfitLabel.Font = New System.Drawing.Font("新細明體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CloseProfitLabel.ForeColor = System.Drawing.Color.Navy
        Me.CloseProfitLabel.Location = New System.Drawing.Point(1297, 92)
        Me.CloseProfitLabel.Name = "CloseProfitLabel"
        Me.CloseProfitLabel.Size = New System.Drawing.Size(82, 15)
        Me.CloseProfitLabel.TabIndex = 128
        Me.CloseProfitLabel.Text = "平倉損益："
        Me.CloseProfitLabel.Visible = False
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(1142, 112)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(75, 23)
        Me.Button28.TabIndex = 127
        Me.Button28.Text = "虛擬結算"
        Me.Button28.UseVisualStyleBackColor = True
        Me.Button28.Visible = False
        '
        'EquityLabel
        '
        Me.EquityLabel.AutoSize = True
        Me.EquityLabel.Font = New System.Drawing.Font("新細明體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.EquityLabel.ForeColor = System.Drawing.Color.Navy
        Me.EquityLabel.Location = New System.Drawing.Point(1141, 118)
        Me.EquityLabel.Name = "EquityLabel"
        Me.EquityLabel.Size = New System.Drawing.Size(67, 15)
        Me.EquityLabel.TabIndex = 126
        Me.EquityLabel.Text = "權益數："
        Me.EquityLabel.Visible = False
        '
        '全部平倉Button
        '
        Me.全部平倉Button.Location = New System.Drawing.Point(1058, 112)
        Me.全部平倉Button.Name = "全部平倉Button"
        Me.全部平倉Button.Size = New System.Drawing.Size(75, 23)
        Me.全部平倉Button.TabIndex = 125
        Me.全部平倉Button.Text = "全部平倉"
        Me.全部平倉Button.UseVisualStyleBackColor = True
        Me.全部平倉Button.Visible = False
        '
        '設定虛擬帳務Button
        '
        Me.設定虛擬帳務Button.Location = New System.Drawing.Point(536, 110)
        Me.設定虛擬帳務Button.Name = "設定虛擬帳務Button"
        Me.設定虛擬帳務Button.Size = New System.Drawing.Size(64, 24)
        Me.設定虛擬帳務Button.TabIndex = 124
        Me.設定虛擬帳務Button.Text = "設定帳務"
        Me.設定虛擬帳務Button.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(958, 112)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(75, 23)
        Me.Button31.TabIndex = 123
        Me.Button31.Text = "存報表"
        Me.Button31.UseVisualStyleBackColor = True
        Me.Button31.Visible = False
        '
        'LastNetTimeLabel
        '
        Me.LastNetTimeLabel.AutoSize = True
        Me.LastNetTimeLabel.Location = New System.Drawing.Point(1318, 62)
        Me.LastNetTimeLabel.Name = "LastNetTimeLabel"
        Me.LastNetTimeLabel.Size = New System.Drawing.Size(80, 12)
        Me.LastNetTimeLabel.TabIndex = 122
        Me.LastNetTimeLabel.Text = "最後組拆時間:"
        '
        'Put總點數Timer
        '
        Me.Put總點數Timer.Interval = 250
        '
        '保證金回收Timer
        '
        Me.保證金回收Timer.Interval = 250
        '
        '保證金回收2Timer
        '
        Me.保證金回收2Timer.Interval = 250
        '
        '執行組單周期Timer
        '
        Me.執行組單周期Timer.Interval = 30000
        '
        '檢查1分鐘買賣次數Timer
        '
        Me.檢查1分鐘買賣次數Timer.Interval = 60000
        '
        'CP比值平衡法Timer
        '
        Me.CP比值平衡法Timer.Interval = 250
        '
        'Mid20SecTimer
        '
        Me.Mid20SecTimer.Interval = 20000
        '
        '點數試算Timer
        '
        Me.點數試算Timer.Interval = 250
        '
        '組拆Timer
        '
        Me.組拆Timer.Interval = 1000
        '
        '兩分鐘產出帳務Timer
        '
        Me.兩分鐘產出帳務Timer.Interval = 120000
        '
        '雙賣建倉Timer
        '
        Me.雙賣建倉Timer.Interval = 250
        '
        '穩步清倉Timer
        '
        Me.穩步清倉Timer.Interval = 250
        '
        'ReStartTimer
        '
        Me.ReStartTimer.Interval = 5000
        '
        '指定清倉Timer
        '
        Me.指定清倉Timer.Interval = 250
        '
        'CountDownTimer
        '
        Me.CountDownTimer.Interval = 1000
        '
        '倒數計時停止下單Timer
        '
        Me.倒數計時停止下單Timer.Interval = 1000
        '
        'TGSendTimer
        '
        Me.TGSendTimer.Interval = 300000
        '
        'SaveGoogleSheetTimer
        '
        Me.SaveGoogleSheetTimer.Interval = 90000
        '
        '花式下單Timer
        '
        Me.花式下單Timer.Interval = 250
        '
        '花式下單2Timer
        '
        Me.花式下單2Timer.Interval = 250
        '
        '加碼策略Timer
        '
        Me.加碼策略Timer.Interval = 250
        '
        '時間價值取樣Timer
        '
        Me.時間價值取樣Timer.Interval = 1000
        '
        '減碼策略Timer
        '
        Me.減碼策略Timer.Interval = 250
        '
        '閃電清倉Timer
        '
        Me.閃電清倉Timer.Interval = 250
        '
        '加碼策略2Timer
        '
        Me.加碼策略2Timer.Interval = 250
        '
        '減碼策略2Timer
        '
        Me.減碼策略2Timer.Interval = 250
        '
        'ReFindTimer
        '
        Me.ReFindTimer.Interval = 500
        '
        '雙買建倉Timer
        '
        Me.雙買建倉Timer.Interval = 250
        '
        '設定Timer
        '
        Me.設定Timer.Interval = 250
        '
        '每十秒檢查帳務Timer
        '
        Me.每十秒檢查帳務Timer.Interval = 10000
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1474, 794)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "J Option"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.HandPriceNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HandQtyNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.OrderStatusDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage19.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage18.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        CType(Me.設定時間價值延遲秒NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.設定時間價值取樣次NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.設定時間價值取樣秒NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        CType(Me.設定GS紀錄秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.設定暖機時間秒NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.設定組拆單間隔秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.設定開盤不下分NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.設定更新庫存秒NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.設定重啟程式分NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.設定停止下單分NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.設定刪單秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.設定紀錄間距NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.設定發訊間距NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        CType(Me.保證金回收餘額低於趴NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收餘額低於NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.保證金回收雙方差距小口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收停買Put口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收停買Call口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收Put大3點數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收Put大2點數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收Put大1點數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收Call大3點數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收Call大2點數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收Call大1點數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收Put大3秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收Put大3口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收Put大2秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收Put大2口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收Put大1秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收Put大1口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收Call大3秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收Call大3口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收Call大2秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收Call大2口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收Call大1秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收Call大1口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收不下總量低於NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收日盤刪單秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        CType(Me.保證金回收2餘額低於趴NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收2餘額低於NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.保證金回收2雙方差距小口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收2停買Put口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收2停買Call口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收2不下總量低於NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收2Put尋找秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收2Put尋找口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收2Call尋找秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收2Call尋找口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保證金回收2日盤刪單秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage13.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.Call總點數智能dNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        CType(Me.Call總點數保證金不足趴NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Call總點數保證金不足錢NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.Call總點數智能cNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Call總點數智能bNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Call總點數智能aNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Call總點數新賣點數小NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Call總點數智能eNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.Call總點數小於2秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Call總點數小於2口數2NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Call總點數小於2口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Call總點數小於2點數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Call總點數小於1秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Call總點數小於1口數2NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Call總點數小於1口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Call總點數小於1點數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Call總點數大於1秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Call總點數大於1口數2NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Call總點數大於1口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Call總點數大於1點數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Call總點數大於2秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Call總點數大於2口數2NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Call總點數大於2口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Call總點數大於2點數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Call總點數日盤刪單秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage14.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.Put總點數智能dNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        CType(Me.Put總點數保證金不足趴NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Put總點數保證金不足錢NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.Put總點數智能cNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Put總點數智能bNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Put總點數智能aNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Put總點數新賣點數小NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Put總點數智能eNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.Put總點數小於2秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Put總點數小於2口數2NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Put總點數小於2口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Put總點數小於2點數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Put總點數小於1秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Put總點數小於1口數2NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Put總點數小於1口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Put總點數小於1點數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Put總點數大於1秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Put總點數大於1口數2NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Put總點數大於1口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Put總點數大於1點數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Put總點數大於2秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Put總點數大於2口數2NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Put總點數大於2口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Put總點數大於2點數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Put總點數日盤刪單秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage15.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox44.PerformLayout()
        CType(Me.點數試算參數不介於2NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.點數試算參數不介於1NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.點數試算參數值NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.點數試算抓取外部間隔秒NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.點數試算右AINumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.點數試算右第三NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.點數試算右第二NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.點數試算右第一NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.點數試算左第一NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.點數試算左第二NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.點數試算左第四NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.點數試算指定總點數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.點數試算定時秒NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage16.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox43.PerformLayout()
        CType(Me.CP比值平衡法新賣點數小NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP比值平衡法智能下限NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP比值平衡法智能口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP比值平衡法智能上限NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        CType(Me.CP比值平衡法保證金不足趴NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP比值平衡法保證金不足錢NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.CP比值平衡法不下總量低於NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.CP比值平衡法AI智能上限NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP比值平衡法AI智能下限NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP比值平衡法下單間距秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP比值平衡法不介於3口數bNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP比值平衡法不介於3口數aNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP比值平衡法不介於3上限NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP比值平衡法不介於3下限NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP比值平衡法不介於2口數bNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP比值平衡法不介於2口數aNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP比值平衡法不介於2上限NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP比值平衡法不介於2下限NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP比值平衡法不介於1口數bNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP比值平衡法不介於1口數aNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP比值平衡法不介於1上限NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP比值平衡法不介於1下限NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP比值平衡法日盤刪單秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage20.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        CType(Me.雙賣建倉時間價值小於秒NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.雙賣建倉時間價值大於秒NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.雙賣建倉時間價值小於值NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.雙賣建倉時間價值大於值NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        CType(Me.雙賣建倉保證金不足趴NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.雙賣建倉保證金不足錢NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.雙賣建倉點數均高點NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.雙賣建倉秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.雙賣建倉口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.雙賣建倉上限點數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.雙賣建倉下限點數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        CType(Me.雙買建倉點數均低點NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.雙買建倉秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.雙買建倉口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        CType(Me.雙買建倉上限點數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox42.PerformLayout()
        CType(Me.雙買建倉下限點數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage21.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        CType(Me.穩步清倉時間價值小於秒NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.穩步清倉時間價值大於秒NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.穩步清倉時間價值小於值NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.穩步清倉時間價值大於值NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.穩步清倉獲利率持續秒NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.穩步清倉獲利率低於NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.穩步清倉獲利率高於NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.穩步清倉不處理點NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.穩步清倉點數均低點NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.穩步清倉秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.穩步清倉口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage22.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        CType(Me.指定清倉1上限履約價NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.指定清倉1上限點數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.指定清倉1下限履約價NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.指定清倉1下限點數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.指定清倉1秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.指定清倉1口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage23.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.指定清倉2上限履約價NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.指定清倉2上限點數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.指定清倉2下限履約價NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.指定清倉2下限點數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.指定清倉2秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.指定清倉2口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage24.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        CType(Me.指定清倉3上限履約價NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.指定清倉3上限點數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        CType(Me.指定清倉3下限履約價NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.指定清倉3下限點數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.指定清倉3秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.指定清倉3口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.花式下單顯示列數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單已跑次數20NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單倒數計時20NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單保證金20NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單次數20NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單間隔秒20NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單口數20NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單已跑次數19NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單倒數計時19NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單保證金19NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單次數19NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單間隔秒19NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單口數19NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單已跑次數18NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單倒數計時18NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單保證金18NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單次數18NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單間隔秒18NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單口數18NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單已跑次數17NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單倒數計時17NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單保證金17NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單次數17NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單間隔秒17NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單口數17NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單已跑次數16NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單倒數計時16NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單保證金16NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單次數16NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單間隔秒16NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單口數16NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單已跑次數15NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單倒數計時15NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單保證金15NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單次數15NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單間隔秒15NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單口數15NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單已跑次數14NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單倒數計時14NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單保證金14NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單次數14NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單間隔秒14NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單口數14NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單已跑次數13NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單倒數計時13NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單保證金13NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單次數13NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單間隔秒13NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單口數13NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單已跑次數12NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單倒數計時12NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單保證金12NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單次數12NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單間隔秒12NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單口數12NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單已跑次數11NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單倒數計時11NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單保證金11NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單次數11NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單間隔秒11NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單口數11NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單已跑次數10NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單倒數計時10NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單保證金10NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單次數10NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單間隔秒10NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單口數10NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單已跑次數9NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單倒數計時9NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單保證金9NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單次數9NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單間隔秒9NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單口數9NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單已跑次數8NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單倒數計時8NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單保證金8NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單次數8NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單間隔秒8NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單口數8NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單已跑次數7NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單倒數計時7NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單保證金7NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單次數7NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單間隔秒7NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單口數7NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單已跑次數6NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單倒數計時6NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單保證金6NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單次數6NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單間隔秒6NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單口數6NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單已跑次數5NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單倒數計時5NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單保證金5NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單次數5NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單間隔秒5NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單口數5NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單已跑次數4NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單倒數計時4NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單保證金4NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單次數4NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單間隔秒4NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單口數4NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單已跑次數3NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單倒數計時3NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單保證金3NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單次數3NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單間隔秒3NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單口數3NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單已跑次數2NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單倒數計時2NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單保證金2NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單次數2NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單間隔秒2NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單口數2NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單已跑次數1NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單倒數計時1NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單保證金1NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單次數1NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單間隔秒1NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單口數1NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單刪單秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.花式下單2顯示列數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2已跑次數20NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2倒數計時20NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2保證金20NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2次數20NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2間隔秒20NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2口數20NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2已跑次數19NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2倒數計時19NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2保證金19NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2次數19NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2間隔秒19NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2口數19NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2已跑次數18NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2倒數計時18NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2保證金18NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2次數18NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2間隔秒18NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2口數18NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2已跑次數17NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2倒數計時17NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2保證金17NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2次數17NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2間隔秒17NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2口數17NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2已跑次數16NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2倒數計時16NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2保證金16NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2次數16NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2間隔秒16NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2口數16NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2已跑次數15NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2倒數計時15NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2保證金15NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2次數15NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2間隔秒15NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2口數15NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2已跑次數14NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2倒數計時14NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2保證金14NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2次數14NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2間隔秒14NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2口數14NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2已跑次數13NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2倒數計時13NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2保證金13NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2次數13NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2間隔秒13NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2口數13NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2已跑次數12NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2倒數計時12NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2保證金12NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2次數12NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2間隔秒12NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2口數12NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2已跑次數11NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2倒數計時11NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2保證金11NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2次數11NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2間隔秒11NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2口數11NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2已跑次數10NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2倒數計時10NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2保證金10NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2次數10NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2間隔秒10NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2口數10NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2已跑次數9NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2倒數計時9NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2保證金9NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2次數9NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2間隔秒9NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2口數9NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2已跑次數8NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2倒數計時8NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2保證金8NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2次數8NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2間隔秒8NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2口數8NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2已跑次數7NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2倒數計時7NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2保證金7NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2次數7NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2間隔秒7NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2口數7NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2已跑次數6NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2倒數計時6NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2保證金6NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2次數6NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2間隔秒6NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2口數6NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2已跑次數5NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2倒數計時5NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2保證金5NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2次數5NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2間隔秒5NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2口數5NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2已跑次數4NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2倒數計時4NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2保證金4NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2次數4NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2間隔秒4NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2口數4NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2已跑次數3NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2倒數計時3NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2保證金3NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2次數3NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2間隔秒3NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2口數3NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2已跑次數2NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2倒數計時2NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2保證金2NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2次數2NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2間隔秒2NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2口數2NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2已跑次數1NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2倒數計時1NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.花式下單2保證金1NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
