Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: 以下為設計工具所需的程序
    '可以使用設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart18()
        花式下單價位5ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單價位5ComboBox.FormattingEnabled = True
        花式下單價位5ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        花式下單價位5ComboBox.Location = New System.Drawing.Point(396, 209)
        花式下單價位5ComboBox.Name = "花式下單價位5ComboBox"
        花式下單價位5ComboBox.Size = New System.Drawing.Size(92, 20)
        花式下單價位5ComboBox.TabIndex = 195
        '
        '花式下單買賣5ComboBox
        '
        花式下單買賣5ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單買賣5ComboBox.FormattingEnabled = True
        花式下單買賣5ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        花式下單買賣5ComboBox.Location = New System.Drawing.Point(316, 209)
        花式下單買賣5ComboBox.Name = "花式下單買賣5ComboBox"
        花式下單買賣5ComboBox.Size = New System.Drawing.Size(74, 20)
        花式下單買賣5ComboBox.TabIndex = 194
        '
        '花式下單履約價5ComboBox
        '
        花式下單履約價5ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單履約價5ComboBox.FormattingEnabled = True
        花式下單履約價5ComboBox.Location = New System.Drawing.Point(220, 209)
        花式下單履約價5ComboBox.Name = "花式下單履約價5ComboBox"
        花式下單履約價5ComboBox.Size = New System.Drawing.Size(90, 20)
        花式下單履約價5ComboBox.TabIndex = 193
        '
        '花式下單買賣權5ComboBox
        '
        花式下單買賣權5ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單買賣權5ComboBox.FormattingEnabled = True
        花式下單買賣權5ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        花式下單買賣權5ComboBox.Location = New System.Drawing.Point(143, 211)
        花式下單買賣權5ComboBox.Name = "花式下單買賣權5ComboBox"
        花式下單買賣權5ComboBox.Size = New System.Drawing.Size(67, 20)
        花式下單買賣權5ComboBox.TabIndex = 192
        '
        '花式下單狀態5Button
        '
        花式下單狀態5Button.Location = New System.Drawing.Point(62, 209)
        花式下單狀態5Button.Name = "花式下單狀態5Button"
        花式下單狀態5Button.Size = New System.Drawing.Size(65, 23)
        花式下單狀態5Button.TabIndex = 191
        花式下單狀態5Button.Text = "閒置中"
        花式下單狀態5Button.UseVisualStyleBackColor = True
        '
        '花式下單狀態備註4TextBox
        '
        花式下單狀態備註4TextBox.Enabled = False
        花式下單狀態備註4TextBox.Location = New System.Drawing.Point(973, 176)
        花式下單狀態備註4TextBox.Name = "花式下單狀態備註4TextBox"
        花式下單狀態備註4TextBox.ReadOnly = True
        花式下單狀態備註4TextBox.Size = New System.Drawing.Size(352, 22)
        花式下單狀態備註4TextBox.TabIndex = 189
        '
        '花式下單已跑次數4NumericUpDown
        '
        花式下單已跑次數4NumericUpDown.Location = New System.Drawing.Point(905, 176)
        花式下單已跑次數4NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單已跑次數4NumericUpDown.Name = "花式下單已跑次數4NumericUpDown"
        花式下單已跑次數4NumericUpDown.ReadOnly = True
        花式下單已跑次數4NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單已跑次數4NumericUpDown.TabIndex = 188
        花式下單已跑次數4NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單倒數計時4NumericUpDown
        '
        花式下單倒數計時4NumericUpDown.Location = New System.Drawing.Point(831, 176)
        花式下單倒數計時4NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單倒數計時4NumericUpDown.Name = "花式下單倒數計時4NumericUpDown"
        花式下單倒數計時4NumericUpDown.ReadOnly = True
        花式下單倒數計時4NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單倒數計時4NumericUpDown.TabIndex = 187
        花式下單倒數計時4NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單保證金4NumericUpDown
        '
        花式下單保證金4NumericUpDown.Location = New System.Drawing.Point(722, 178)
        花式下單保證金4NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        花式下單保證金4NumericUpDown.Name = "花式下單保證金4NumericUpDown"
        花式下單保證金4NumericUpDown.Size = New System.Drawing.Size(95, 22)
        花式下單保證金4NumericUpDown.TabIndex = 186
        花式下單保證金4NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單保證金4NumericUpDown.ThousandsSeparator = True
        '
        '花式下單次數4NumericUpDown
        '
        花式下單次數4NumericUpDown.Location = New System.Drawing.Point(654, 178)
        花式下單次數4NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        花式下單次數4NumericUpDown.Name = "花式下單次數4NumericUpDown"
        花式下單次數4NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單次數4NumericUpDown.TabIndex = 185
        花式下單次數4NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單次數4NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單間隔秒4NumericUpDown
        '
        花式下單間隔秒4NumericUpDown.Location = New System.Drawing.Point(580, 178)
        花式下單間隔秒4NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        花式下單間隔秒4NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        花式下單間隔秒4NumericUpDown.Name = "花式下單間隔秒4NumericUpDown"
        花式下單間隔秒4NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單間隔秒4NumericUpDown.TabIndex = 184
        花式下單間隔秒4NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單間隔秒4NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單口數4NumericUpDown
        '
        花式下單口數4NumericUpDown.Location = New System.Drawing.Point(504, 178)
        花式下單口數4NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        花式下單口數4NumericUpDown.Name = "花式下單口數4NumericUpDown"
        花式下單口數4NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單口數4NumericUpDown.TabIndex = 183
        花式下單口數4NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單口數4NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單價位4ComboBox
        '
        花式下單價位4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單價位4ComboBox.FormattingEnabled = True
        花式下單價位4ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        花式下單價位4ComboBox.Location = New System.Drawing.Point(396, 180)
        花式下單價位4ComboBox.Name = "花式下單價位4ComboBox"
        花式下單價位4ComboBox.Size = New System.Drawing.Size(92, 20)
        花式下單價位4ComboBox.TabIndex = 182
        '
        '花式下單買賣4ComboBox
        '
        花式下單買賣4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單買賣4ComboBox.FormattingEnabled = True
        花式下單買賣4ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        花式下單買賣4ComboBox.Location = New System.Drawing.Point(316, 180)
        花式下單買賣4ComboBox.Name = "花式下單買賣4ComboBox"
        花式下單買賣4ComboBox.Size = New System.Drawing.Size(74, 20)
        花式下單買賣4ComboBox.TabIndex = 181
        '
        '花式下單履約價4ComboBox
        '
        花式下單履約價4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單履約價4ComboBox.FormattingEnabled = True
        花式下單履約價4ComboBox.Location = New System.Drawing.Point(220, 180)
        花式下單履約價4ComboBox.Name = "花式下單履約價4ComboBox"
        花式下單履約價4ComboBox.Size = New System.Drawing.Size(90, 20)
        花式下單履約價4ComboBox.TabIndex = 180
        '
        '花式下單買賣權4ComboBox
        '
        花式下單買賣權4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單買賣權4ComboBox.FormattingEnabled = True
        花式下單買賣權4ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        花式下單買賣權4ComboBox.Location = New System.Drawing.Point(143, 182)
        花式下單買賣權4ComboBox.Name = "花式下單買賣權4ComboBox"
        花式下單買賣權4ComboBox.Size = New System.Drawing.Size(67, 20)
        花式下單買賣權4ComboBox.TabIndex = 179
        '
        '花式下單狀態4Button
        '
        花式下單狀態4Button.Location = New System.Drawing.Point(62, 180)
        花式下單狀態4Button.Name = "花式下單狀態4Button"
        花式下單狀態4Button.Size = New System.Drawing.Size(65, 23)
        花式下單狀態4Button.TabIndex = 178
        花式下單狀態4Button.Text = "閒置中"
        花式下單狀態4Button.UseVisualStyleBackColor = True
        '
        '花式下單狀態備註3TextBox
        '
        花式下單狀態備註3TextBox.Enabled = False
        花式下單狀態備註3TextBox.Location = New System.Drawing.Point(973, 147)
        花式下單狀態備註3TextBox.Name = "花式下單狀態備註3TextBox"
        花式下單狀態備註3TextBox.ReadOnly = True
        花式下單狀態備註3TextBox.Size = New System.Drawing.Size(352, 22)
        花式下單狀態備註3TextBox.TabIndex = 176
        '
        '花式下單已跑次數3NumericUpDown
        '
        花式下單已跑次數3NumericUpDown.Location = New System.Drawing.Point(905, 147)
        花式下單已跑次數3NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單已跑次數3NumericUpDown.Name = "花式下單已跑次數3NumericUpDown"
        花式下單已跑次數3NumericUpDown.ReadOnly = True
        花式下單已跑次數3NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單已跑次數3NumericUpDown.TabIndex = 175
        花式下單已跑次數3NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單倒數計時3NumericUpDown
        '
        花式下單倒數計時3NumericUpDown.Location = New System.Drawing.Point(831, 147)
        花式下單倒數計時3NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單倒數計時3NumericUpDown.Name = "花式下單倒數計時3NumericUpDown"
        花式下單倒數計時3NumericUpDown.ReadOnly = True
        花式下單倒數計時3NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單倒數計時3NumericUpDown.TabIndex = 174
        花式下單倒數計時3NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單保證金3NumericUpDown
        '
        花式下單保證金3NumericUpDown.Location = New System.Drawing.Point(722, 149)
        花式下單保證金3NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        花式下單保證金3NumericUpDown.Name = "花式下單保證金3NumericUpDown"
        花式下單保證金3NumericUpDown.Size = New System.Drawing.Size(95, 22)
        花式下單保證金3NumericUpDown.TabIndex = 173
        花式下單保證金3NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單保證金3NumericUpDown.ThousandsSeparator = True
        '
        '花式下單次數3NumericUpDown
        '
        花式下單次數3NumericUpDown.Location = New System.Drawing.Point(654, 149)
        花式下單次數3NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        花式下單次數3NumericUpDown.Name = "花式下單次數3NumericUpDown"
        花式下單次數3NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單次數3NumericUpDown.TabIndex = 172
        花式下單次數3NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單次數3NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單間隔秒3NumericUpDown
        '
        花式下單間隔秒3NumericUpDown.Location = New System.Drawing.Point(580, 149)
        花式下單間隔秒3NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        花式下單間隔秒3NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        花式下單間隔秒3NumericUpDown.Name = "花式下單間隔秒3NumericUpDown"
        花式下單間隔秒3NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單間隔秒3NumericUpDown.TabIndex = 171
        花式下單間隔秒3NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單間隔秒3NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單口數3NumericUpDown
        '
        花式下單口數3NumericUpDown.Location = New System.Drawing.Point(504, 149)
        花式下單口數3NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        花式下單口數3NumericUpDown.Name = "花式下單口數3NumericUpDown"
        花式下單口數3NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單口數3NumericUpDown.TabIndex = 170
        花式下單口數3NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單口數3NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單價位3ComboBox
        '
        花式下單價位3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單價位3ComboBox.FormattingEnabled = True
        花式下單價位3ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        花式下單價位3ComboBox.Location = New System.Drawing.Point(396, 151)
        花式下單價位3ComboBox.Name = "花式下單價位3ComboBox"
        花式下單價位3ComboBox.Size = New System.Drawing.Size(92, 20)
        花式下單價位3ComboBox.TabIndex = 169
        '
        '花式下單買賣3ComboBox
        '
        花式下單買賣3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單買賣3ComboBox.FormattingEnabled = True
        花式下單買賣3ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        花式下單買賣3ComboBox.Location = New System.Drawing.Point(316, 151)
        花式下單買賣3ComboBox.Name = "花式下單買賣3ComboBox"
        花式下單買賣3ComboBox.Size = New System.Drawing.Size(74, 20)
        花式下單買賣3ComboBox.TabIndex = 168
        '
        '花式下單履約價3ComboBox
        '
        花式下單履約價3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單履約價3ComboBox.FormattingEnabled = True
        花式下單履約價3ComboBox.Location = New System.Drawing.Point(220, 151)
        花式下單履約價3ComboBox.Name = "花式下單履約價3ComboBox"
        花式下單履約價3ComboBox.Size = New System.Drawing.Size(90, 20)
        花式下單履約價3ComboBox.TabIndex = 167
        '
        '花式下單買賣權3ComboBox
        '
        花式下單買賣權3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單買賣權3ComboBox.FormattingEnabled = True
        花式下單買賣權3ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        花式下單買賣權3ComboBox.Location = New System.Drawing.Point(143, 153)
        花式下單買賣權3ComboBox.Name = "花式下單買賣權3ComboBox"
        花式下單買賣權3ComboBox.Size = New System.Drawing.Size(67, 20)
        花式下單買賣權3ComboBox.TabIndex = 166
        '
        '花式下單狀態3Button
        '
        花式下單狀態3Button.Location = New System.Drawing.Point(62, 151)
        花式下單狀態3Button.Name = "花式下單狀態3Button"
        花式下單狀態3Button.Size = New System.Drawing.Size(65, 23)
        花式下單狀態3Button.TabIndex = 165
        花式下單狀態3Button.Text = "閒置中"
        花式下單狀態3Button.UseVisualStyleBackColor = True
        '
        '花式下單狀態備註2TextBox
        '
        花式下單狀態備註2TextBox.Enabled = False
        花式下單狀態備註2TextBox.Location = New System.Drawing.Point(973, 118)
        花式下單狀態備註2TextBox.Name = "花式下單狀態備註2TextBox"
        花式下單狀態備註2TextBox.ReadOnly = True
        花式下單狀態備註2TextBox.Size = New System.Drawing.Size(352, 22)
        花式下單狀態備註2TextBox.TabIndex = 163
        '
        '花式下單已跑次數2NumericUpDown
        '
        花式下單已跑次數2NumericUpDown.Location = New System.Drawing.Point(905, 118)
        花式下單已跑次數2NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單已跑次數2NumericUpDown.Name = "花式下單已跑次數2NumericUpDown"
        花式下單已跑次數2NumericUpDown.ReadOnly = True
        花式下單已跑次數2NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單已跑次數2NumericUpDown.TabIndex = 162
        花式下單已跑次數2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單倒數計時2NumericUpDown
        '
        花式下單倒數計時2NumericUpDown.Location = New System.Drawing.Point(831, 118)
        花式下單倒數計時2NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單倒數計時2NumericUpDown.Name = "花式下單倒數計時2NumericUpDown"
        花式下單倒數計時2NumericUpDown.ReadOnly = True
        花式下單倒數計時2NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單倒數計時2NumericUpDown.TabIndex = 161
        花式下單倒數計時2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單保證金2NumericUpDown
        '
        花式下單保證金2NumericUpDown.Location = New System.Drawing.Point(722, 120)
        花式下單保證金2NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        花式下單保證金2NumericUpDown.Name = "花式下單保證金2NumericUpDown"
        花式下單保證金2NumericUpDown.Size = New System.Drawing.Size(95, 22)
        花式下單保證金2NumericUpDown.TabIndex = 160
        花式下單保證金2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單保證金2NumericUpDown.ThousandsSeparator = True
        '
        '花式下單次數2NumericUpDown
        '
        花式下單次數2NumericUpDown.Location = New System.Drawing.Point(654, 120)
        花式下單次數2NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        花式下單次數2NumericUpDown.Name = "花式下單次數2NumericUpDown"
        花式下單次數2NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單次數2NumericUpDown.TabIndex = 159
        花式下單次數2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單次數2NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單間隔秒2NumericUpDown
        '
        花式下單間隔秒2NumericUpDown.Location = New System.Drawing.Point(580, 120)
        花式下單間隔秒2NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        花式下單間隔秒2NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        花式下單間隔秒2NumericUpDown.Name = "花式下單間隔秒2NumericUpDown"
        花式下單間隔秒2NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單間隔秒2NumericUpDown.TabIndex = 158
        花式下單間隔秒2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單間隔秒2NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單口數2NumericUpDown
        '
        花式下單口數2NumericUpDown.Location = New System.Drawing.Point(504, 120)
        花式下單口數2NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        花式下單口數2NumericUpDown.Name = "花式下單口數2NumericUpDown"
        花式下單口數2NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單口數2NumericUpDown.TabIndex = 157
        花式下單口數2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單口數2NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單價位2ComboBox
        '
        花式下單價位2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單價位2ComboBox.FormattingEnabled = True
        花式下單價位2ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        花式下單價位2ComboBox.Location = New System.Drawing.Point(396, 122)
        花式下單價位2ComboBox.Name = "花式下單價位2ComboBox"
        花式下單價位2ComboBox.Size = New System.Drawing.Size(92, 20)
        花式下單價位2ComboBox.TabIndex = 156
        '
        '花式下單買賣2ComboBox
        '
        花式下單買賣2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單買賣2ComboBox.FormattingEnabled = True
        花式下單買賣2ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        花式下單買賣2ComboBox.Location = New System.Drawing.Point(316, 122)
        花式下單買賣2ComboBox.Name = "花式下單買賣2ComboBox"
        花式下單買賣2ComboBox.Size = New System.Drawing.Size(74, 20)
        花式下單買賣2ComboBox.TabIndex = 155
        '
        '花式下單履約價2ComboBox
        '
        花式下單履約價2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單履約價2ComboBox.FormattingEnabled = True
        花式下單履約價2ComboBox.Location = New System.Drawing.Point(220, 122)
        花式下單履約價2ComboBox.Name = "花式下單履約價2ComboBox"
        花式下單履約價2ComboBox.Size = New System.Drawing.Size(90, 20)
        花式下單履約價2ComboBox.TabIndex = 154
        '
        '花式下單買賣權2ComboBox
        '
        花式下單買賣權2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單買賣權2ComboBox.FormattingEnabled = True
        花式下單買賣權2ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        花式下單買賣權2ComboBox.Location = New System.Drawing.Point(143, 124)
        花式下單買賣權2ComboBox.Name = "花式下單買賣權2ComboBox"
        花式下單買賣權2ComboBox.Size = New System.Drawing.Size(67, 20)
        花式下單買賣權2ComboBox.TabIndex = 153
        '
        '花式下單狀態2Button
        '
        花式下單狀態2Button.Location = New System.Drawing.Point(62, 122)
        花式下單狀態2Button.Name = "花式下單狀態2Button"
        花式下單狀態2Button.Size = New System.Drawing.Size(65, 23)
        花式下單狀態2Button.TabIndex = 152
        花式下單狀態2Button.Text = "閒置中"
        花式下單狀態2Button.UseVisualStyleBackColor = True
        '
        '花式下單狀態備註1TextBox
        '
        花式下單狀態備註1TextBox.Enabled = False
        花式下單狀態備註1TextBox.Location = New System.Drawing.Point(973, 87)
        花式下單狀態備註1TextBox.Name = "花式下單狀態備註1TextBox"
        花式下單狀態備註1TextBox.ReadOnly = True
        花式下單狀態備註1TextBox.Size = New System.Drawing.Size(352, 22)
        花式下單狀態備註1TextBox.TabIndex = 150
        '
        '花式下單已跑次數1NumericUpDown
        '
        花式下單已跑次數1NumericUpDown.Location = New System.Drawing.Point(905, 87)
        花式下單已跑次數1NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單已跑次數1NumericUpDown.Name = "花式下單已跑次數1NumericUpDown"
        花式下單已跑次數1NumericUpDown.ReadOnly = True
        花式下單已跑次數1NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單已跑次數1NumericUpDown.TabIndex = 149
        花式下單已跑次數1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單倒數計時1NumericUpDown
        '
        花式下單倒數計時1NumericUpDown.Location = New System.Drawing.Point(831, 87)
        花式下單倒數計時1NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        花式下單倒數計時1NumericUpDown.Name = "花式下單倒數計時1NumericUpDown"
        花式下單倒數計時1NumericUpDown.ReadOnly = True
        花式下單倒數計時1NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單倒數計時1NumericUpDown.TabIndex = 148
        花式下單倒數計時1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單保證金1NumericUpDown
        '
        花式下單保證金1NumericUpDown.Location = New System.Drawing.Point(722, 89)
        花式下單保證金1NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        花式下單保證金1NumericUpDown.Name = "花式下單保證金1NumericUpDown"
        花式下單保證金1NumericUpDown.Size = New System.Drawing.Size(95, 22)
        花式下單保證金1NumericUpDown.TabIndex = 147
        花式下單保證金1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單保證金1NumericUpDown.ThousandsSeparator = True
        '
        '花式下單次數1NumericUpDown
        '
        花式下單次數1NumericUpDown.Location = New System.Drawing.Point(654, 89)
        花式下單次數1NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        花式下單次數1NumericUpDown.Name = "花式下單次數1NumericUpDown"
        花式下單次數1NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單次數1NumericUpDown.TabIndex = 146
        花式下單次數1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單次數1NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單間隔秒1NumericUpDown
        '
        花式下單間隔秒1NumericUpDown.Location = New System.Drawing.Point(580, 89)
        花式下單間隔秒1NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        花式下單間隔秒1NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        花式下單間隔秒1NumericUpDown.Name = "花式下單間隔秒1NumericUpDown"
        花式下單間隔秒1NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單間隔秒1NumericUpDown.TabIndex = 145
        花式下單間隔秒1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單間隔秒1NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單口數1NumericUpDown
        '
        花式下單口數1NumericUpDown.Location = New System.Drawing.Point(504, 89)
        花式下單口數1NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        花式下單口數1NumericUpDown.Name = "花式下單口數1NumericUpDown"
        花式下單口數1NumericUpDown.Size = New System.Drawing.Size(62, 22)
        花式下單口數1NumericUpDown.TabIndex = 144
        花式下單口數1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單口數1NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單價位1ComboBox
        '
        花式下單價位1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單價位1ComboBox.FormattingEnabled = True
        花式下單價位1ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        花式下單價位1ComboBox.Location = New System.Drawing.Point(396, 91)
        花式下單價位1ComboBox.Name = "花式下單價位1ComboBox"
        花式下單價位1ComboBox.Size = New System.Drawing.Size(92, 20)
        花式下單價位1ComboBox.TabIndex = 143
        '
        '花式下單買賣1ComboBox
        '
        花式下單買賣1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單買賣1ComboBox.FormattingEnabled = True
        花式下單買賣1ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        花式下單買賣1ComboBox.Location = New System.Drawing.Point(316, 91)
        花式下單買賣1ComboBox.Name = "花式下單買賣1ComboBox"
        花式下單買賣1ComboBox.Size = New System.Drawing.Size(74, 20)
        花式下單買賣1ComboBox.TabIndex = 142
        '
        '花式下單履約價1ComboBox
        '
        花式下單履約價1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單履約價1ComboBox.FormattingEnabled = True
        花式下單履約價1ComboBox.Location = New System.Drawing.Point(220, 91)
        花式下單履約價1ComboBox.Name = "花式下單履約價1ComboBox"
        花式下單履約價1ComboBox.Size = New System.Drawing.Size(90, 20)
        花式下單履約價1ComboBox.TabIndex = 141
        '
        '花式下單買賣權1ComboBox
        '
        花式下單買賣權1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        花式下單買賣權1ComboBox.FormattingEnabled = True
        花式下單買賣權1ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        花式下單買賣權1ComboBox.Location = New System.Drawing.Point(143, 93)
        花式下單買賣權1ComboBox.Name = "花式下單買賣權1ComboBox"
        花式下單買賣權1ComboBox.Size = New System.Drawing.Size(67, 20)
        花式下單買賣權1ComboBox.TabIndex = 140
        '
        '花式下單狀態1Button
        '
        花式下單狀態1Button.Location = New System.Drawing.Point(62, 91)
        花式下單狀態1Button.Name = "花式下單狀態1Button"
        花式下單狀態1Button.Size = New System.Drawing.Size(65, 23)
        花式下單狀態1Button.TabIndex = 139
        花式下單狀態1Button.Text = "閒置中"
        花式下單狀態1Button.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Location = New System.Drawing.Point(1115, 72)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(29, 12)
        Label34.TabIndex = 137
        Label34.Text = "狀態"
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Location = New System.Drawing.Point(907, 72)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(53, 12)
        Label33.TabIndex = 136
        Label33.Text = "已跑次數"
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Location = New System.Drawing.Point(834, 72)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(53, 12)
        Label32.TabIndex = 135
        Label32.Text = "倒數計時"
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Location = New System.Drawing.Point(743, 72)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(41, 12)
        Label31.TabIndex = 134
        Label31.Text = "保證金"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Location = New System.Drawing.Point(656, 72)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(53, 12)
        Label30.TabIndex = 133
        Label30.Text = "下單次數"
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Location = New System.Drawing.Point(584, 72)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(49, 12)
        Label29.TabIndex = 132
        Label29.Text = "間距(秒)"
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Location = New System.Drawing.Point(509, 72)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(53, 12)
        Label28.TabIndex = 131
        Label28.Text = "委託口數"
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Location = New System.Drawing.Point(416, 72)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(29, 12)
        Label27.TabIndex = 130
        Label27.Text = "價位"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(329, 72)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(29, 12)
        Label26.TabIndex = 129
        Label26.Text = "買賣"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Location = New System.Drawing.Point(237, 72)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(41, 12)
        Label25.TabIndex = 128
        Label25.Text = "履約價"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(150, 72)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(41, 12)
        Label24.TabIndex = 127
        Label24.Text = "買賣權"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(87, 72)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(29, 12)
        Label23.TabIndex = 126
        Label23.Text = "狀態"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(1033, 20)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(161, 12)
        Label19.TabIndex = 117
        Label19.Text = "秒鐘將未成交的委託予以取消"
        '
        '花式下單刪單秒數NumericUpDown
        '
        花式下單刪單秒數NumericUpDown.Location = New System.Drawing.Point(963, 14)
        花式下單刪單秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        花式下單刪單秒數NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        花式下單刪單秒數NumericUpDown.Name = "花式下單刪單秒數NumericUpDown"
        花式下單刪單秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        花式下單刪單秒數NumericUpDown.TabIndex = 116
        花式下單刪單秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單刪單秒數NumericUpDown.Value = New Decimal(New Integer() {3600, 0, 0, 0})
        '
        '花式下單刪單CheckBox
        '
        花式下單刪單CheckBox.AutoSize = True
        花式下單刪單CheckBox.Checked = True
        花式下單刪單CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        花式下單刪單CheckBox.Enabled = False
        花式下單刪單CheckBox.Location = New System.Drawing.Point(769, 18)
        花式下單刪單CheckBox.Name = "花式下單刪單CheckBox"
        花式下單刪單CheckBox.Size = New System.Drawing.Size(180, 16)
        花式下單刪單CheckBox.TabIndex = 115
        花式下單刪單CheckBox.Text = "啟用追回，凡ROD單，掛單後"
        花式下單刪單CheckBox.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        TabPage9.Controls.Add(Panel9)
        TabPage9.Location = New System.Drawing.Point(4, 22)
        TabPage9.Name = "TabPage9"
        TabPage9.Padding = New System.Windows.Forms.Padding(3)
        TabPage9.Size = New System.Drawing.Size(1447, 255)
        TabPage9.TabIndex = 18
        TabPage9.Text = "花式下單法2"
        TabPage9.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Panel9.AutoScroll = True
        Panel9.AutoScrollMinSize = New System.Drawing.Size(1424, 700)
        Panel9.Controls.Add(花式下單2顯示列數NumericUpDown)
        Panel9.Controls.Add(Label373)
        Panel9.Controls.Add(Label433)
        Panel9.Controls.Add(花式下單2總開關CheckBox)
        Panel9.Controls.Add(花式下單2ApplyButton)
        Panel9.Controls.Add(花式下單2LoadButton)
        Panel9.Controls.Add(花式下單2SaveButton)
        Panel9.Controls.Add(花式下單2狀態備註20TextBox)
        Panel9.Controls.Add(花式下單2已跑次數20NumericUpDown)
        Panel9.Controls.Add(花式下單2倒數計時20NumericUpDown)
        Panel9.Controls.Add(花式下單2保證金20NumericUpDown)
        Panel9.Controls.Add(花式下單2次數20NumericUpDown)
        Panel9.Controls.Add(花式下單2間隔秒20NumericUpDown)
        Panel9.Controls.Add(花式下單2口數20NumericUpDown)
        Panel9.Controls.Add(花式下單2價位20ComboBox)
        Panel9.Controls.Add(花式下單2買賣20ComboBox)
        Panel9.Controls.Add(花式下單2檔位20ComboBox)
        Panel9.Controls.Add(花式下單2買賣權20ComboBox)
        Panel9.Controls.Add(花式下單2狀態20Button)
        Panel9.Controls.Add(花式下單2狀態備註19TextBox)
        Panel9.Controls.Add(花式下單2已跑次數19NumericUpDown)
        Panel9.Controls.Add(花式下單2倒數計時19NumericUpDown)
        Panel9.Controls.Add(花式下單2保證金19NumericUpDown)
        Panel9.Controls.Add(花式下單2次數19NumericUpDown)
        Panel9.Controls.Add(花式下單2間隔秒19NumericUpDown)
        Panel9.Controls.Add(花式下單2口數19NumericUpDown)
        Panel9.Controls.Add(花式下單2價位19ComboBox)
        Panel9.Controls.Add(花式下單2買賣19ComboBox)
        Panel9.Controls.Add(花式下單2檔位19ComboBox)
        Panel9.Controls.Add(花式下單2買賣權19ComboBox)
        Panel9.Controls.Add(花式下單2狀態19Button)
        Panel9.Controls.Add(花式下單2狀態備註18TextBox)
        Panel9.Controls.Add(花式下單2已跑次數18NumericUpDown)
        Panel9.Controls.Add(花式下單2倒數計時18NumericUpDown)
        Panel9.Controls.Add(花式下單2保證金18NumericUpDown)
        Panel9.Controls.Add(花式下單2次數18NumericUpDown)
        Panel9.Controls.Add(花式下單2間隔秒18NumericUpDown)
        Panel9.Controls.Add(花式下單2口數18NumericUpDown)
        Panel9.Controls.Add(花式下單2價位18ComboBox)
        Panel9.Controls.Add(花式下單2買賣18ComboBox)
        Panel9.Controls.Add(花式下單2檔位18ComboBox)
        Panel9.Controls.Add(花式下單2買賣權18ComboBox)
        Panel9.Controls.Add(花式下單2狀態18Button)
        Panel9.Controls.Add(花式下單2狀態備註17TextBox)
        Panel9.Controls.Add(花式下單2已跑次數17NumericUpDown)
        Panel9.Controls.Add(花式下單2倒數計時17NumericUpDown)
        Panel9.Controls.Add(花式下單2保證金17NumericUpDown)
        Panel9.Controls.Add(花式下單2次數17NumericUpDown)
        Panel9.Controls.Add(花式下單2間隔秒17NumericUpDown)
        Panel9.Controls.Add(花式下單2口數17NumericUpDown)
        Panel9.Controls.Add(花式下單2價位17ComboBox)
        Panel9.Controls.Add(花式下單2買賣17ComboBox)
        Panel9.Controls.Add(花式下單2檔位17ComboBox)
        Panel9.Controls.Add(花式下單2買賣權17ComboBox)
        Panel9.Controls.Add(花式下單2狀態17Button)
        Panel9.Controls.Add(花式下單2狀態備註16TextBox)
        Panel9.Controls.Add(花式下單2已跑次數16NumericUpDown)
        Panel9.Controls.Add(花式下單2倒數計時16NumericUpDown)
        Panel9.Controls.Add(花式下單2保證金16NumericUpDown)
        Panel9.Controls.Add(花式下單2次數16NumericUpDown)
        Panel9.Controls.Add(花式下單2間隔秒16NumericUpDown)
        Panel9.Controls.Add(花式下單2口數16NumericUpDown)
        Panel9.Controls.Add(花式下單2價位16ComboBox)
        Panel9.Controls.Add(花式下單2買賣16ComboBox)
        Panel9.Controls.Add(花式下單2檔位16ComboBox)
        Panel9.Controls.Add(花式下單2買賣權16ComboBox)
        Panel9.Controls.Add(花式下單2狀態16Button)
        Panel9.Controls.Add(花式下單2狀態備註15TextBox)
        Panel9.Controls.Add(花式下單2已跑次數15NumericUpDown)
        Panel9.Controls.Add(花式下單2倒數計時15NumericUpDown)
        Panel9.Controls.Add(花式下單2保證金15NumericUpDown)
        Panel9.Controls.Add(花式下單2次數15NumericUpDown)
        Panel9.Controls.Add(花式下單2間隔秒15NumericUpDown)
        Panel9.Controls.Add(花式下單2口數15NumericUpDown)
        Panel9.Controls.Add(花式下單2價位15ComboBox)
        Panel9.Controls.Add(花式下單2買賣15ComboBox)
        Panel9.Controls.Add(花式下單2檔位15ComboBox)
        Panel9.Controls.Add(花式下單2買賣權15ComboBox)
        Panel9.Controls.Add(花式下單2狀態15Button)
        Panel9.Controls.Add(花式下單2狀態備註14TextBox)
        Panel9.Controls.Add(花式下單2已跑次數14NumericUpDown)
        Panel9.Controls.Add(花式下單2倒數計時14NumericUpDown)
        Panel9.Controls.Add(花式下單2保證金14NumericUpDown)
        Panel9.Controls.Add(花式下單2次數14NumericUpDown)
        Panel9.Controls.Add(花式下單2間隔秒14NumericUpDown)
        Panel9.Controls.Add(花式下單2口數14NumericUpDown)
        Panel9.Controls.Add(花式下單2價位14ComboBox)
        Panel9.Controls.Add(花式下單2買賣14ComboBox)
        Panel9.Controls.Add(花式下單2檔位14ComboBox)
        Panel9.Controls.Add(花式下單2買賣權14ComboBox)
        Panel9.Controls.Add(花式下單2狀態14Button)
        Panel9.Controls.Add(花式下單2狀態備註13TextBox)
        Panel9.Controls.Add(花式下單2已跑次數13NumericUpDown)
        Panel9.Controls.Add(花式下單2倒數計時13NumericUpDown)
        Panel9.Controls.Add(花式下單2保證金13NumericUpDown)
        Panel9.Controls.Add(花式下單2次數13NumericUpDown)
        Panel9.Controls.Add(花式下單2間隔秒13NumericUpDown)
        Panel9.Controls.Add(花式下單2口數13NumericUpDown)
        Panel9.Controls.Add(花式下單2價位13ComboBox)
        Panel9.Controls.Add(花式下單2買賣13ComboBox)
        Panel9.Controls.Add(花式下單2檔位13ComboBox)
        Panel9.Controls.Add(花式下單2買賣權13ComboBox)
        Panel9.Controls.Add(花式下單2狀態13Button)
        Panel9.Controls.Add(花式下單2狀態備註12TextBox)
        Panel9.Controls.Add(花式下單2已跑次數12NumericUpDown)
        Panel9.Controls.Add(花式下單2倒數計時12NumericUpDown)
        Panel9.Controls.Add(花式下單2保證金12NumericUpDown)
        Panel9.Controls.Add(花式下單2次數12NumericUpDown)
        Panel9.Controls.Add(花式下單2間隔秒12NumericUpDown)
        Panel9.Controls.Add(花式下單2口數12NumericUpDown)
        Panel9.Controls.Add(花式下單2價位12ComboBox)
        Panel9.Controls.Add(花式下單2買賣12ComboBox)
        Panel9.Controls.Add(花式下單2檔位12ComboBox)
        Panel9.Controls.Add(花式下單2買賣權12ComboBox)
        Panel9.Controls.Add(花式下單2狀態12Button)
        Panel9.Controls.Add(花式下單2狀態備註11TextBox)
        Panel9.Controls.Add(花式下單2已跑次數11NumericUpDown)
        Panel9.Controls.Add(花式下單2倒數計時11NumericUpDown)
        Panel9.Controls.Add(花式下單2保證金11NumericUpDown)
        Panel9.Controls.Add(花式下單2次數11NumericUpDown)
        Panel9.Controls.Add(花式下單2間隔秒11NumericUpDown)
        Panel9.Controls.Add(花式下單2口數11NumericUpDown)
        Panel9.Controls.Add(花式下單2價位11ComboBox)
        Panel9.Controls.Add(花式下單2買賣11ComboBox)
        Panel9.Controls.Add(花式下單2檔位11ComboBox)
        Panel9.Controls.Add(花式下單2買賣權11ComboBox)
        Panel9.Controls.Add(花式下單2狀態11Button)
        Panel9.Controls.Add(花式下單2狀態備註10TextBox)
        Panel9.Controls.Add(花式下單2已跑次數10NumericUpDown)
        Panel9.Controls.Add(花式下單2倒數計時10NumericUpDown)
        Panel9.Controls.Add(花式下單2保證金10NumericUpDown)
        Panel9.Controls.Add(花式下單2次數10NumericUpDown)
        Panel9.Controls.Add(花式下單2間隔秒10NumericUpDown)
        Panel9.Controls.Add(花式下單2口數10NumericUpDown)
        Panel9.Controls.Add(花式下單2價位10ComboBox)
        Panel9.Controls.Add(花式下單2買賣10ComboBox)
        Panel9.Controls.Add(花式下單2檔位10ComboBox)
        Panel9.Controls.Add(花式下單2買賣權10ComboBox)
        Panel9.Controls.Add(花式下單2狀態10Button)
        Panel9.Controls.Add(花式下單2狀態備註9TextBox)
        Panel9.Controls.Add(花式下單2已跑次數9NumericUpDown)
        Panel9.Controls.Add(花式下單2倒數計時9NumericUpDown)
        Panel9.Controls.Add(花式下單2保證金9NumericUpDown)
        Panel9.Controls.Add(花式下單2次數9NumericUpDown)
        Panel9.Controls.Add(花式下單2間隔秒9NumericUpDown)
        Panel9.Controls.Add(花式下單2口數9NumericUpDown)
        Panel9.Controls.Add(花式下單2價位9ComboBox)
        Panel9.Controls.Add(花式下單2買賣9ComboBox)
        Panel9.Controls.Add(花式下單2檔位9ComboBox)
        Panel9.Controls.Add(花式下單2買賣權9ComboBox)
        Panel9.Controls.Add(花式下單2狀態9Button)
        Panel9.Controls.Add(花式下單2狀態備註8TextBox)
        Panel9.Controls.Add(花式下單2已跑次數8NumericUpDown)
        Panel9.Controls.Add(花式下單2倒數計時8NumericUpDown)
        Panel9.Controls.Add(花式下單2保證金8NumericUpDown)
        Panel9.Controls.Add(花式下單2次數8NumericUpDown)
        Panel9.Controls.Add(花式下單2間隔秒8NumericUpDown)
        Panel9.Controls.Add(花式下單2口數8NumericUpDown)
        Panel9.Controls.Add(花式下單2價位8ComboBox)
        Panel9.Controls.Add(花式下單2買賣8ComboBox)
        Panel9.Controls.Add(花式下單2檔位8ComboBox)
        Panel9.Controls.Add(花式下單2買賣權8ComboBox)
        Panel9.Controls.Add(花式下單2狀態8Button)
        Panel9.Controls.Add(花式下單2狀態備註7TextBox)
        Panel9.Controls.Add(花式下單2已跑次數7NumericUpDown)
        Panel9.Controls.Add(花式下單2倒數計時7NumericUpDown)
        Panel9.Controls.Add(花式下單2保證金7NumericUpDown)
        Panel9.Controls.Add(花式下單2次數7NumericUpDown)
        Panel9.Controls.Add(花式下單2間隔秒7NumericUpDown)
        Panel9.Controls.Add(花式下單2口數7NumericUpDown)
        Panel9.Controls.Add(花式下單2價位7ComboBox)
        Panel9.Controls.Add(花式下單2買賣7ComboBox)
        Panel9.Controls.Add(花式下單2檔位7ComboBox)
        Panel9.Controls.Add(花式下單2買賣權7ComboBox)
        Panel9.Controls.Add(花式下單2狀態7Button)
        Panel9.Controls.Add(花式下單2狀態備註6TextBox)
        Panel9.Controls.Add(花式下單2已跑次數6NumericUpDown)
        Panel9.Controls.Add(花式下單2倒數計時6NumericUpDown)
        Panel9.Controls.Add(花式下單2保證金6NumericUpDown)
        Panel9.Controls.Add(花式下單2次數6NumericUpDown)
        Panel9.Controls.Add(花式下單2間隔秒6NumericUpDown)
        Panel9.Controls.Add(花式下單2口數6NumericUpDown)
        Panel9.Controls.Add(花式下單2價位6ComboBox)
        Panel9.Controls.Add(花式下單2買賣6ComboBox)
        Panel9.Controls.Add(花式下單2檔位6ComboBox)
        Panel9.Controls.Add(花式下單2買賣權6ComboBox)
        Panel9.Controls.Add(花式下單2狀態6Button)
        Panel9.Controls.Add(花式下單2狀態備註5TextBox)
        Panel9.Controls.Add(花式下單2已跑次數5NumericUpDown)
        Panel9.Controls.Add(花式下單2倒數計時5NumericUpDown)
        Panel9.Controls.Add(花式下單2保證金5NumericUpDown)
        Panel9.Controls.Add(花式下單2次數5NumericUpDown)
        Panel9.Controls.Add(花式下單2間隔秒5NumericUpDown)
        Panel9.Controls.Add(花式下單2口數5NumericUpDown)
        Panel9.Controls.Add(花式下單2價位5ComboBox)
        Panel9.Controls.Add(花式下單2買賣5ComboBox)
        Panel9.Controls.Add(花式下單2檔位5ComboBox)
        Panel9.Controls.Add(花式下單2買賣權5ComboBox)
        Panel9.Controls.Add(花式下單2狀態5Button)
        Panel9.Controls.Add(花式下單2狀態備註4TextBox)
        Panel9.Controls.Add(花式下單2已跑次數4NumericUpDown)
        Panel9.Controls.Add(花式下單2倒數計時4NumericUpDown)
        Panel9.Controls.Add(花式下單2保證金4NumericUpDown)
        Panel9.Controls.Add(花式下單2次數4NumericUpDown)
        Panel9.Controls.Add(花式下單2間隔秒4NumericUpDown)
        Panel9.Controls.Add(花式下單2口數4NumericUpDown)
        Panel9.Controls.Add(花式下單2價位4ComboBox)
        Panel9.Controls.Add(花式下單2買賣4ComboBox)
        Panel9.Controls.Add(花式下單2檔位4ComboBox)
        Panel9.Controls.Add(花式下單2買賣權4ComboBox)
        Panel9.Controls.Add(花式下單2狀態4Button)
        Panel9.Controls.Add(花式下單2狀態備註3TextBox)
        Panel9.Controls.Add(花式下單2已跑次數3NumericUpDown)
        Panel9.Controls.Add(花式下單2倒數計時3NumericUpDown)
        Panel9.Controls.Add(花式下單2保證金3NumericUpDown)
        Panel9.Controls.Add(花式下單2次數3NumericUpDown)
        Panel9.Controls.Add(花式下單2間隔秒3NumericUpDown)
        Panel9.Controls.Add(花式下單2口數3NumericUpDown)
        Panel9.Controls.Add(花式下單2價位3ComboBox)
        Panel9.Controls.Add(花式下單2買賣3ComboBox)
        Panel9.Controls.Add(花式下單2檔位3ComboBox)
        Panel9.Controls.Add(花式下單2買賣權3ComboBox)
        Panel9.Controls.Add(花式下單2狀態3Button)
        Panel9.Controls.Add(花式下單2狀態備註2TextBox)
        Panel9.Controls.Add(花式下單2已跑次數2NumericUpDown)
        Panel9.Controls.Add(花式下單2倒數計時2NumericUpDown)
        Panel9.Controls.Add(花式下單2保證金2NumericUpDown)
        Panel9.Controls.Add(花式下單2次數2NumericUpDown)
        Panel9.Controls.Add(花式下單2間隔秒2NumericUpDown)
        Panel9.Controls.Add(花式下單2口數2NumericUpDown)
        Panel9.Controls.Add(花式下單2價位2ComboBox)
        Panel9.Controls.Add(花式下單2買賣2ComboBox)
        Panel9.Controls.Add(花式下單2檔位2ComboBox)
        Panel9.Controls.Add(花式下單2買賣權2ComboBox)
        Panel9.Controls.Add(花式下單2狀態2Button)
        Panel9.Controls.Add(花式下單2狀態備註1TextBox)
        Panel9.Controls.Add(花式下單2已跑次數1NumericUpDown)
        Panel9.Controls.Add(花式下單2倒數計時1NumericUpDown)
        Panel9.Controls.Add(花式下單2保證金1NumericUpDown)
        Panel9.Controls.Add(花式下單2次數1NumericUpDown)
        Panel9.Controls.Add(花式下單2間隔秒1NumericUpDown)
        Panel9.Controls.Add(花式下單2口數1NumericUpDown)
        Panel9.Controls.Add(花式下單2價位1ComboBox)
        Panel9.Controls.Add(花式下單2買賣1ComboBox)
        Panel9.Controls.Add(花式下單2檔位1ComboBox)
        Panel9.Controls.Add(花式下單2買賣權1ComboBox)
        Panel9.Controls.Add(花式下單2狀態1Button)
        Panel9.Controls.Add(Label8)
        Panel9.Controls.Add(Label9)
        Panel9.Controls.Add(Label17)
        Panel9.Controls.Add(Label18)
        Panel9.Controls.Add(Label21)
        Panel9.Controls.Add(Label22)
        Panel9.Controls.Add(Label194)
        Panel9.Controls.Add(Label195)
        Panel9.Controls.Add(Label196)
        Panel9.Controls.Add(Label197)
        Panel9.Controls.Add(Label198)
        Panel9.Controls.Add(Label199)
        Panel9.Controls.Add(Label200)
        Panel9.Controls.Add(花式下單2刪單秒數NumericUpDown)
        Panel9.Controls.Add(花式下單2刪單CheckBox)
        Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Panel9.Location = New System.Drawing.Point(3, 3)
        Panel9.Name = "Panel9"
        Panel9.Size = New System.Drawing.Size(1441, 249)
        Panel9.TabIndex = 2
        '
        '花式下單2顯示列數NumericUpDown
        '
        花式下單2顯示列數NumericUpDown.Location = New System.Drawing.Point(1283, 23)
        花式下單2顯示列數NumericUpDown.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        花式下單2顯示列數NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        花式下單2顯示列數NumericUpDown.Name = "花式下單2顯示列數NumericUpDown"
        花式下單2顯示列數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        花式下單2顯示列數NumericUpDown.TabIndex = 406
        花式下單2顯示列數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        花式下單2顯示列數NumericUpDown.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label373
        '
        Label373.AutoSize = True
        Label373.Location = New System.Drawing.Point(1225, 29)
        Label373.Name = "Label373"
        Label373.Size = New System.Drawing.Size(53, 12)
        Label373.TabIndex = 405
        Label373.Text = "顯示列數"
        '
        'Label433
        '
        Label433.BackColor = System.Drawing.Color.Orange
        Label433.Location = New System.Drawing.Point(1, 60)
        Label433.Name = "Label433"
        Label433.Size = New System.Drawing.Size(1200, 4)
        Label433.TabIndex = 403
        '
        '花式下單2總開關CheckBox
        '
        花式下單2總開關CheckBox.AutoSize = True
        花式下單2總開關CheckBox.Location = New System.Drawing.Point(22, 21)
        花式下單2總開關CheckBox.Name = "花式下單2總開關CheckBox"
        花式下單2總開關CheckBox.Size = New System.Drawing.Size(125, 16)
        花式下單2總開關CheckBox.TabIndex = 401
        花式下單2總開關CheckBox.Text = "總開關 (花式下單2)"
        花式下單2總開關CheckBox.UseVisualStyleBackColor = True
        '
        '花式下單2ApplyButton
        '
        花式下單2ApplyButton.Location = New System.Drawing.Point(694, 14)
        花式下單2ApplyButton.Name = "花式下單2ApplyButton"
        花式下單2ApplyButton.Size = New System.Drawing.Size(50, 23)
        花式下單2ApplyButton.TabIndex = 400
        花式下單2ApplyButton.Text = "APPLY"
        花式下單2ApplyButton.UseVisualStyleBackColor = True
        '
        '花式下單2LoadButton
        '
        花式下單2LoadButton.Location = New System.Drawing.Point(624, 14)
        花式下單2LoadButton.Name = "花式下單2LoadButton"
        花式下單2LoadButton.Size = New System.Drawing.Size(50, 23)
        花式下單2LoadButton.TabIndex = 399
        花式下單2LoadButton.Text = "LOAD"
        花式下單2LoadButton.UseVisualStyleBackColor = True
        '
        '花式下單2SaveButton
        '
        花式下單2SaveButton.Location = New System.Drawing.Point(537, 14)
        花式下單2SaveButton.Name = "花式下單2SaveButton"
        花式下單2SaveButton.Size = New System.Drawing.Size(69, 23)
        花式下單2SaveButton.TabIndex = 398
        花式下單2SaveButton.Text = "SAVE AS"
        花式下單2SaveButton.UseVisualStyleBackColor = True
        '
        '花式下單2狀態備註20TextBox
        '
        花式下單2狀態備註20TextBox.Enabled = False
    End Sub

End Class
