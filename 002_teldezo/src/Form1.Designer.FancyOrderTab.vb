Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
        Me.Panel2.Controls.Add(Me.花式下單買賣權17ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單狀態17Button)
        Me.Panel2.Controls.Add(Me.花式下單狀態備註16TextBox)
        Me.Panel2.Controls.Add(Me.花式下單已跑次數16NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單倒數計時16NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單保證金16NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單次數16NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單間隔秒16NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單口數16NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單價位16ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣16ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單履約價16ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣權16ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單狀態16Button)
        Me.Panel2.Controls.Add(Me.花式下單狀態備註15TextBox)
        Me.Panel2.Controls.Add(Me.花式下單已跑次數15NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單倒數計時15NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單保證金15NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單次數15NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單間隔秒15NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單口數15NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單價位15ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣15ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單履約價15ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣權15ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單狀態15Button)
        Me.Panel2.Controls.Add(Me.花式下單狀態備註14TextBox)
        Me.Panel2.Controls.Add(Me.花式下單已跑次數14NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單倒數計時14NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單保證金14NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單次數14NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單間隔秒14NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單口數14NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單價位14ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣14ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單履約價14ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣權14ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單狀態14Button)
        Me.Panel2.Controls.Add(Me.花式下單狀態備註13TextBox)
        Me.Panel2.Controls.Add(Me.花式下單已跑次數13NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單倒數計時13NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單保證金13NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單次數13NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單間隔秒13NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單口數13NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單價位13ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣13ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單履約價13ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣權13ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單狀態13Button)
        Me.Panel2.Controls.Add(Me.花式下單狀態備註12TextBox)
        Me.Panel2.Controls.Add(Me.花式下單已跑次數12NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單倒數計時12NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單保證金12NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單次數12NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單間隔秒12NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單口數12NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單價位12ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣12ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單履約價12ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣權12ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單狀態12Button)
        Me.Panel2.Controls.Add(Me.花式下單狀態備註11TextBox)
        Me.Panel2.Controls.Add(Me.花式下單已跑次數11NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單倒數計時11NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單保證金11NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單次數11NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單間隔秒11NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單口數11NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單價位11ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣11ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單履約價11ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣權11ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單狀態11Button)
        Me.Panel2.Controls.Add(Me.花式下單狀態備註10TextBox)
        Me.Panel2.Controls.Add(Me.花式下單已跑次數10NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單倒數計時10NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單保證金10NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單次數10NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單間隔秒10NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單口數10NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單價位10ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣10ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單履約價10ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣權10ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單狀態10Button)
        Me.Panel2.Controls.Add(Me.花式下單狀態備註9TextBox)
        Me.Panel2.Controls.Add(Me.花式下單已跑次數9NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單倒數計時9NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單保證金9NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單次數9NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單間隔秒9NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單口數9NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單價位9ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣9ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單履約價9ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣權9ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單狀態9Button)
        Me.Panel2.Controls.Add(Me.花式下單狀態備註8TextBox)
        Me.Panel2.Controls.Add(Me.花式下單已跑次數8NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單倒數計時8NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單保證金8NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單次數8NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單間隔秒8NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單口數8NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單價位8ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣8ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單履約價8ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣權8ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單狀態8Button)
        Me.Panel2.Controls.Add(Me.花式下單狀態備註7TextBox)
        Me.Panel2.Controls.Add(Me.花式下單已跑次數7NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單倒數計時7NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單保證金7NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單次數7NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單間隔秒7NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單口數7NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單價位7ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣7ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單履約價7ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣權7ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單狀態7Button)
        Me.Panel2.Controls.Add(Me.花式下單狀態備註6TextBox)
        Me.Panel2.Controls.Add(Me.花式下單已跑次數6NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單倒數計時6NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單保證金6NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單次數6NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單間隔秒6NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單口數6NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單價位6ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣6ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單履約價6ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣權6ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單狀態6Button)
        Me.Panel2.Controls.Add(Me.花式下單狀態備註5TextBox)
        Me.Panel2.Controls.Add(Me.花式下單已跑次數5NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單倒數計時5NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單保證金5NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單次數5NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單間隔秒5NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單口數5NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單價位5ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣5ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單履約價5ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣權5ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單狀態5Button)
        Me.Panel2.Controls.Add(Me.花式下單狀態備註4TextBox)
        Me.Panel2.Controls.Add(Me.花式下單已跑次數4NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單倒數計時4NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單保證金4NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單次數4NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單間隔秒4NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單口數4NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單價位4ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣4ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單履約價4ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣權4ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單狀態4Button)
        Me.Panel2.Controls.Add(Me.花式下單狀態備註3TextBox)
        Me.Panel2.Controls.Add(Me.花式下單已跑次數3NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單倒數計時3NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單保證金3NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單次數3NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單間隔秒3NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單口數3NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單價位3ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣3ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單履約價3ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣權3ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單狀態3Button)
        Me.Panel2.Controls.Add(Me.花式下單狀態備註2TextBox)
        Me.Panel2.Controls.Add(Me.花式下單已跑次數2NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單倒數計時2NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單保證金2NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單次數2NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單間隔秒2NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單口數2NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單價位2ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣2ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單履約價2ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣權2ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單狀態2Button)
        Me.Panel2.Controls.Add(Me.花式下單狀態備註1TextBox)
        Me.Panel2.Controls.Add(Me.花式下單已跑次數1NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單倒數計時1NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單保證金1NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單次數1NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單間隔秒1NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單口數1NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單價位1ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣1ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單履約價1ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單買賣權1ComboBox)
        Me.Panel2.Controls.Add(Me.花式下單狀態1Button)
        Me.Panel2.Controls.Add(Me.Label34)
        Me.Panel2.Controls.Add(Me.Label33)
        Me.Panel2.Controls.Add(Me.Label32)
        Me.Panel2.Controls.Add(Me.Label31)
        Me.Panel2.Controls.Add(Me.Label30)
        Me.Panel2.Controls.Add(Me.Label29)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.花式下單刪單秒數NumericUpDown)
        Me.Panel2.Controls.Add(Me.花式下單刪單CheckBox)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1441, 249)
        Me.Panel2.TabIndex = 0
        '
        '花式下單顯示列數NumericUpDown
        '
        Me.花式下單顯示列數NumericUpDown.Location = New System.Drawing.Point(1283, 23)
        Me.花式下單顯示列數NumericUpDown.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.花式下單顯示列數NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.花式下單顯示列數NumericUpDown.Name = "花式下單顯示列數NumericUpDown"
        Me.花式下單顯示列數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.花式下單顯示列數NumericUpDown.TabIndex = 404
        Me.花式下單顯示列數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單顯示列數NumericUpDown.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Location = New System.Drawing.Point(1225, 29)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(53, 12)
        Me.Label311.TabIndex = 403
        Me.Label311.Text = "顯示列數"
        '
        'Label432
        '
        Me.Label432.BackColor = System.Drawing.Color.Orange
        Me.Label432.Location = New System.Drawing.Point(1, 60)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(1200, 4)
        Me.Label432.TabIndex = 402
        '
        '花式下單總開關CheckBox
        '
        Me.花式下單總開關CheckBox.AutoSize = True
        Me.花式下單總開關CheckBox.Location = New System.Drawing.Point(22, 21)
        Me.花式下單總開關CheckBox.Name = "花式下單總開關CheckBox"
        Me.花式下單總開關CheckBox.Size = New System.Drawing.Size(119, 16)
        Me.花式下單總開關CheckBox.TabIndex = 401
        Me.花式下單總開關CheckBox.Text = "總開關 (花式下單)"
        Me.花式下單總開關CheckBox.UseVisualStyleBackColor = True
        '
        '花式下單ApplyButton
        '
        Me.花式下單ApplyButton.Location = New System.Drawing.Point(694, 14)
        Me.花式下單ApplyButton.Name = "花式下單ApplyButton"
        Me.花式下單ApplyButton.Size = New System.Drawing.Size(50, 23)
        Me.花式下單ApplyButton.TabIndex = 400
        Me.花式下單ApplyButton.Text = "APPLY"
        Me.花式下單ApplyButton.UseVisualStyleBackColor = True
        '
        '花式下單LoadButton
        '
        Me.花式下單LoadButton.Location = New System.Drawing.Point(624, 14)
        Me.花式下單LoadButton.Name = "花式下單LoadButton"
        Me.花式下單LoadButton.Size = New System.Drawing.Size(50, 23)
        Me.花式下單LoadButton.TabIndex = 399
        Me.花式下單LoadButton.Text = "LOAD"
        Me.花式下單LoadButton.UseVisualStyleBackColor = True
        '
        '花式下單SaveButton
        '
        Me.花式下單SaveButton.Location = New System.Drawing.Point(537, 14)
        Me.花式下單SaveButton.Name = "花式下單SaveButton"
        Me.花式下單SaveButton.Size = New System.Drawing.Size(69, 23)
        Me.花式下單SaveButton.TabIndex = 398
        Me.花式下單SaveButton.Text = "SAVE AS"
        Me.花式下單SaveButton.UseVisualStyleBackColor = True
        '
        '花式下單狀態備註20TextBox
        '
        Me.花式下單狀態備註20TextBox.Enabled = False
        Me.花式下單狀態備註20TextBox.Location = New System.Drawing.Point(973, 640)
        Me.花式下單狀態備註20TextBox.Name = "花式下單狀態備註20TextBox"
        Me.花式下單狀態備註20TextBox.ReadOnly = True
        Me.花式下單狀態備註20TextBox.Size = New System.Drawing.Size(352, 22)
        Me.花式下單狀態備註20TextBox.TabIndex = 397
        '
        '花式下單已跑次數20NumericUpDown
        '
        Me.花式下單已跑次數20NumericUpDown.Location = New System.Drawing.Point(905, 640)
        Me.花式下單已跑次數20NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單已跑次數20NumericUpDown.Name = "花式下單已跑次數20NumericUpDown"
        Me.花式下單已跑次數20NumericUpDown.ReadOnly = True
        Me.花式下單已跑次數20NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單已跑次數20NumericUpDown.TabIndex = 396
        Me.花式下單已跑次數20NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單倒數計時20NumericUpDown
        '
        Me.花式下單倒數計時20NumericUpDown.Location = New System.Drawing.Point(831, 640)
        Me.花式下單倒數計時20NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單倒數計時20NumericUpDown.Name = "花式下單倒數計時20NumericUpDown"
        Me.花式下單倒數計時20NumericUpDown.ReadOnly = True
        Me.花式下單倒數計時20NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單倒數計時20NumericUpDown.TabIndex = 395
        Me.花式下單倒數計時20NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單保證金20NumericUpDown
        '
        Me.花式下單保證金20NumericUpDown.Location = New System.Drawing.Point(722, 642)
        Me.花式下單保證金20NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.花式下單保證金20NumericUpDown.Name = "花式下單保證金20NumericUpDown"
        Me.花式下單保證金20NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.花式下單保證金20NumericUpDown.TabIndex = 394
        Me.花式下單保證金20NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單保證金20NumericUpDown.ThousandsSeparator = True
        '
        '花式下單次數20NumericUpDown
        '
        Me.花式下單次數20NumericUpDown.Location = New System.Drawing.Point(654, 642)
        Me.花式下單次數20NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.花式下單次數20NumericUpDown.Name = "花式下單次數20NumericUpDown"
        Me.花式下單次數20NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單次數20NumericUpDown.TabIndex = 393
        Me.花式下單次數20NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單次數20NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單間隔秒20NumericUpDown
        '
        Me.花式下單間隔秒20NumericUpDown.Location = New System.Drawing.Point(580, 642)
        Me.花式下單間隔秒20NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.花式下單間隔秒20NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.花式下單間隔秒20NumericUpDown.Name = "花式下單間隔秒20NumericUpDown"
        Me.花式下單間隔秒20NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單間隔秒20NumericUpDown.TabIndex = 392
        Me.花式下單間隔秒20NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單間隔秒20NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單口數20NumericUpDown
        '
        Me.花式下單口數20NumericUpDown.Location = New System.Drawing.Point(504, 642)
        Me.花式下單口數20NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.花式下單口數20NumericUpDown.Name = "花式下單口數20NumericUpDown"
        Me.花式下單口數20NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單口數20NumericUpDown.TabIndex = 391
        Me.花式下單口數20NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單口數20NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單價位20ComboBox
        '
        Me.花式下單價位20ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單價位20ComboBox.FormattingEnabled = True
        Me.花式下單價位20ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.花式下單價位20ComboBox.Location = New System.Drawing.Point(396, 644)
        Me.花式下單價位20ComboBox.Name = "花式下單價位20ComboBox"
        Me.花式下單價位20ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.花式下單價位20ComboBox.TabIndex = 390
        '
        '花式下單買賣20ComboBox
        '
        Me.花式下單買賣20ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣20ComboBox.FormattingEnabled = True
        Me.花式下單買賣20ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.花式下單買賣20ComboBox.Location = New System.Drawing.Point(316, 644)
        Me.花式下單買賣20ComboBox.Name = "花式下單買賣20ComboBox"
        Me.花式下單買賣20ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.花式下單買賣20ComboBox.TabIndex = 389
        '
        '花式下單履約價20ComboBox
        '
        Me.花式下單履約價20ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單履約價20ComboBox.FormattingEnabled = True
        Me.花式下單履約價20ComboBox.Location = New System.Drawing.Point(220, 644)
        Me.花式下單履約價20ComboBox.Name = "花式下單履約價20ComboBox"
        Me.花式下單履約價20ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.花式下單履約價20ComboBox.TabIndex = 388
        '
        '花式下單買賣權20ComboBox
        '
        Me.花式下單買賣權20ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣權20ComboBox.FormattingEnabled = True
        Me.花式下單買賣權20ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.花式下單買賣權20ComboBox.Location = New System.Drawing.Point(143, 646)
        Me.花式下單買賣權20ComboBox.Name = "花式下單買賣權20ComboBox"
        Me.花式下單買賣權20ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.花式下單買賣權20ComboBox.TabIndex = 387
        '
        '花式下單狀態20Button
        '
        Me.花式下單狀態20Button.Location = New System.Drawing.Point(62, 644)
        Me.花式下單狀態20Button.Name = "花式下單狀態20Button"
        Me.花式下單狀態20Button.Size = New System.Drawing.Size(65, 23)
        Me.花式下單狀態20Button.TabIndex = 386
        Me.花式下單狀態20Button.Text = "閒置中"
        Me.花式下單狀態20Button.UseVisualStyleBackColor = True
        '
        '花式下單狀態備註19TextBox
        '
        Me.花式下單狀態備註19TextBox.Enabled = False
        Me.花式下單狀態備註19TextBox.Location = New System.Drawing.Point(973, 611)
        Me.花式下單狀態備註19TextBox.Name = "花式下單狀態備註19TextBox"
        Me.花式下單狀態備註19TextBox.ReadOnly = True
        Me.花式下單狀態備註19TextBox.Size = New System.Drawing.Size(352, 22)
        Me.花式下單狀態備註19TextBox.TabIndex = 384
        '
        '花式下單已跑次數19NumericUpDown
        '
        Me.花式下單已跑次數19NumericUpDown.Location = New System.Drawing.Point(905, 611)
        Me.花式下單已跑次數19NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單已跑次數19NumericUpDown.Name = "花式下單已跑次數19NumericUpDown"
        Me.花式下單已跑次數19NumericUpDown.ReadOnly = True
        Me.花式下單已跑次數19NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單已跑次數19NumericUpDown.TabIndex = 383
        Me.花式下單已跑次數19NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單倒數計時19NumericUpDown
        '
        Me.花式下單倒數計時19NumericUpDown.Location = New System.Drawing.Point(831, 611)
        Me.花式下單倒數計時19NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單倒數計時19NumericUpDown.Name = "花式下單倒數計時19NumericUpDown"
        Me.花式下單倒數計時19NumericUpDown.ReadOnly = True
        Me.花式下單倒數計時19NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單倒數計時19NumericUpDown.TabIndex = 382
        Me.花式下單倒數計時19NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單保證金19NumericUpDown
        '
        Me.花式下單保證金19NumericUpDown.Location = New System.Drawing.Point(722, 613)
        Me.花式下單保證金19NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.花式下單保證金19NumericUpDown.Name = "花式下單保證金19NumericUpDown"
        Me.花式下單保證金19NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.花式下單保證金19NumericUpDown.TabIndex = 381
        Me.花式下單保證金19NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單保證金19NumericUpDown.ThousandsSeparator = True
        '
        '花式下單次數19NumericUpDown
        '
        Me.花式下單次數19NumericUpDown.Location = New System.Drawing.Point(654, 613)
        Me.花式下單次數19NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.花式下單次數19NumericUpDown.Name = "花式下單次數19NumericUpDown"
        Me.花式下單次數19NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單次數19NumericUpDown.TabIndex = 380
        Me.花式下單次數19NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單次數19NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單間隔秒19NumericUpDown
        '
        Me.花式下單間隔秒19NumericUpDown.Location = New System.Drawing.Point(580, 613)
        Me.花式下單間隔秒19NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.花式下單間隔秒19NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.花式下單間隔秒19NumericUpDown.Name = "花式下單間隔秒19NumericUpDown"
        Me.花式下單間隔秒19NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單間隔秒19NumericUpDown.TabIndex = 379
        Me.花式下單間隔秒19NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單間隔秒19NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單口數19NumericUpDown
        '
        Me.花式下單口數19NumericUpDown.Location = New System.Drawing.Point(504, 613)
        Me.花式下單口數19NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.花式下單口數19NumericUpDown.Name = "花式下單口數19NumericUpDown"
        Me.花式下單口數19NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單口數19NumericUpDown.TabIndex = 378
        Me.花式下單口數19NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單口數19NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單價位19ComboBox
        '
        Me.花式下單價位19ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單價位19ComboBox.FormattingEnabled = True
        Me.花式下單價位19ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.花式下單價位19ComboBox.Location = New System.Drawing.Point(396, 615)
        Me.花式下單價位19ComboBox.Name = "花式下單價位19ComboBox"
        Me.花式下單價位19ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.花式下單價位19ComboBox.TabIndex = 377
        '
        '花式下單買賣19ComboBox
        '
        Me.花式下單買賣19ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣19ComboBox.FormattingEnabled = True
        Me.花式下單買賣19ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.花式下單買賣19ComboBox.Location = New System.Drawing.Point(316, 615)
        Me.花式下單買賣19ComboBox.Name = "花式下單買賣19ComboBox"
        Me.花式下單買賣19ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.花式下單買賣19ComboBox.TabIndex = 376
        '
        '花式下單履約價19ComboBox
        '
        Me.花式下單履約價19ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單履約價19ComboBox.FormattingEnabled = True
        Me.花式下單履約價19ComboBox.Location = New System.Drawing.Point(220, 615)
        Me.花式下單履約價19ComboBox.Name = "花式下單履約價19ComboBox"
        Me.花式下單履約價19ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.花式下單履約價19ComboBox.TabIndex = 375
        '
        '花式下單買賣權19ComboBox
        '
        Me.花式下單買賣權19ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣權19ComboBox.FormattingEnabled = True
        Me.花式下單買賣權19ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.花式下單買賣權19ComboBox.Location = New System.Drawing.Point(143, 617)
        Me.花式下單買賣權19ComboBox.Name = "花式下單買賣權19ComboBox"
        Me.花式下單買賣權19ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.花式下單買賣權19ComboBox.TabIndex = 374
        '
        '花式下單狀態19Button
        '
        Me.花式下單狀態19Button.Location = New System.Drawing.Point(62, 615)
        Me.花式下單狀態19Button.Name = "花式下單狀態19Button"
        Me.花式下單狀態19Button.Size = New System.Drawing.Size(65, 23)
        Me.花式下單狀態19Button.TabIndex = 373
        Me.花式下單狀態19Button.Text = "閒置中"
        Me.花式下單狀態19Button.UseVisualStyleBackColor = True
        '
        '花式下單狀態備註18TextBox
        '
        Me.花式下單狀態備註18TextBox.Enabled = False
        Me.花式下單狀態備註18TextBox.Location = New System.Drawing.Point(973, 582)
        Me.花式下單狀態備註18TextBox.Name = "花式下單狀態備註18TextBox"
        Me.花式下單狀態備註18TextBox.ReadOnly = True
        Me.花式下單狀態備註18TextBox.Size = New System.Drawing.Size(352, 22)
        Me.花式下單狀態備註18TextBox.TabIndex = 371
        '
        '花式下單已跑次數18NumericUpDown
        '
        Me.花式下單已跑次數18NumericUpDown.Location = New System.Drawing.Point(905, 582)
        Me.花式下單已跑次數18NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單已跑次數18NumericUpDown.Name = "花式下單已跑次數18NumericUpDown"
        Me.花式下單已跑次數18NumericUpDown.ReadOnly = True
        Me.花式下單已跑次數18NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單已跑次數18NumericUpDown.TabIndex = 370
        Me.花式下單已跑次數18NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單倒數計時18NumericUpDown
        '
        Me.花式下單倒數計時18NumericUpDown.Location = New System.Drawing.Point(831, 582)
        Me.花式下單倒數計時18NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單倒數計時18NumericUpDown.Name = "花式下單倒數計時18NumericUpDown"
        Me.花式下單倒數計時18NumericUpDown.ReadOnly = True
        Me.花式下單倒數計時18NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單倒數計時18NumericUpDown.TabIndex = 369
        Me.花式下單倒數計時18NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單保證金18NumericUpDown
        '
        Me.花式下單保證金18NumericUpDown.Location = New System.Drawing.Point(722, 584)
        Me.花式下單保證金18NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.花式下單保證金18NumericUpDown.Name = "花式下單保證金18NumericUpDown"
        Me.花式下單保證金18NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.花式下單保證金18NumericUpDown.TabIndex = 368
        Me.花式下單保證金18NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單保證金18NumericUpDown.ThousandsSeparator = True
        '
        '花式下單次數18NumericUpDown
        '
        Me.花式下單次數18NumericUpDown.Location = New System.Drawing.Point(654, 584)
        Me.花式下單次數18NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.花式下單次數18NumericUpDown.Name = "花式下單次數18NumericUpDown"
        Me.花式下單次數18NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單次數18NumericUpDown.TabIndex = 367
        Me.花式下單次數18NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單次數18NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單間隔秒18NumericUpDown
        '
        Me.花式下單間隔秒18NumericUpDown.Location = New System.Drawing.Point(580, 584)
        Me.花式下單間隔秒18NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.花式下單間隔秒18NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.花式下單間隔秒18NumericUpDown.Name = "花式下單間隔秒18NumericUpDown"
        Me.花式下單間隔秒18NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單間隔秒18NumericUpDown.TabIndex = 366
        Me.花式下單間隔秒18NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單間隔秒18NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單口數18NumericUpDown
        '
        Me.花式下單口數18NumericUpDown.Location = New System.Drawing.Point(504, 584)
        Me.花式下單口數18NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.花式下單口數18NumericUpDown.Name = "花式下單口數18NumericUpDown"
        Me.花式下單口數18NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單口數18NumericUpDown.TabIndex = 365
        Me.花式下單口數18NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單口數18NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單價位18ComboBox
        '
        Me.花式下單價位18ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單價位18ComboBox.FormattingEnabled = True
        Me.花式下單價位18ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.花式下單價位18ComboBox.Location = New System.Drawing.Point(396, 586)
        Me.花式下單價位18ComboBox.Name = "花式下單價位18ComboBox"
        Me.花式下單價位18ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.花式下單價位18ComboBox.TabIndex = 364
        '
        '花式下單買賣18ComboBox
        '
        Me.花式下單買賣18ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣18ComboBox.FormattingEnabled = True
        Me.花式下單買賣18ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.花式下單買賣18ComboBox.Location = New System.Drawing.Point(316, 586)
        Me.花式下單買賣18ComboBox.Name = "花式下單買賣18ComboBox"
        Me.花式下單買賣18ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.花式下單買賣18ComboBox.TabIndex = 363
        '
        '花式下單履約價18ComboBox
        '
        Me.花式下單履約價18ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單履約價18ComboBox.FormattingEnabled = True
        Me.花式下單履約價18ComboBox.Location = New System.Drawing.Point(220, 586)
        Me.花式下單履約價18ComboBox.Name = "花式下單履約價18ComboBox"
        Me.花式下單履約價18ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.花式下單履約價18ComboBox.TabIndex = 362
        '
        '花式下單買賣權18ComboBox
        '
        Me.花式下單買賣權18ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣權18ComboBox.FormattingEnabled = True
        Me.花式下單買賣權18ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.花式下單買賣權18ComboBox.Location = New System.Drawing.Point(143, 588)
        Me.花式下單買賣權18ComboBox.Name = "花式下單買賣權18ComboBox"
        Me.花式下單買賣權18ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.花式下單買賣權18ComboBox.TabIndex = 361
        '
        '花式下單狀態18Button
        '
        Me.花式下單狀態18Button.Location = New System.Drawing.Point(62, 586)
        Me.花式下單狀態18Button.Name = "花式下單狀態18Button"
        Me.花式下單狀態18Button.Size = New System.Drawing.Size(65, 23)
        Me.花式下單狀態18Button.TabIndex = 360
        Me.花式下單狀態18Button.Text = "閒置中"
        Me.花式下單狀態18Button.UseVisualStyleBackColor = True
        '
        '花式下單狀態備註17TextBox
        '
        Me.花式下單狀態備註17TextBox.Enabled = False
        Me.花式下單狀態備註17TextBox.Location = New System.Drawing.Point(973, 553)
        Me.花式下單狀態備註17TextBox.Name = "花式下單狀態備註17TextBox"
        Me.花式下單狀態備註17TextBox.ReadOnly = True
        Me.花式下單狀態備註17TextBox.Size = New System.Drawing.Size(352, 22)
        Me.花式下單狀態備註17TextBox.TabIndex = 358
        '
        '花式下單已跑次數17NumericUpDown
        '
        Me.花式下單已跑次數17NumericUpDown.Location = New System.Drawing.Point(905, 553)
        Me.花式下單已跑次數17NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單已跑次數17NumericUpDown.Name = "花式下單已跑次數17NumericUpDown"
        Me.花式下單已跑次數17NumericUpDown.ReadOnly = True
        Me.花式下單已跑次數17NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單已跑次數17NumericUpDown.TabIndex = 357
        Me.花式下單已跑次數17NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單倒數計時17NumericUpDown
        '
        Me.花式下單倒數計時17NumericUpDown.Location = New System.Drawing.Point(831, 553)
        Me.花式下單倒數計時17NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單倒數計時17NumericUpDown.Name = "花式下單倒數計時17NumericUpDown"
        Me.花式下單倒數計時17NumericUpDown.ReadOnly = True
        Me.花式下單倒數計時17NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單倒數計時17NumericUpDown.TabIndex = 356
        Me.花式下單倒數計時17NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單保證金17NumericUpDown
        '
        Me.花式下單保證金17NumericUpDown.Location = New System.Drawing.Point(722, 555)
        Me.花式下單保證金17NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.花式下單保證金17NumericUpDown.Name = "花式下單保證金17NumericUpDown"
        Me.花式下單保證金17NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.花式下單保證金17NumericUpDown.TabIndex = 355
        Me.花式下單保證金17NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單保證金17NumericUpDown.ThousandsSeparator = True
        '
        '花式下單次數17NumericUpDown
        '
        Me.花式下單次數17NumericUpDown.Location = New System.Drawing.Point(654, 555)
        Me.花式下單次數17NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.花式下單次數17NumericUpDown.Name = "花式下單次數17NumericUpDown"
        Me.花式下單次數17NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單次數17NumericUpDown.TabIndex = 354
        Me.花式下單次數17NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單次數17NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單間隔秒17NumericUpDown
        '
        Me.花式下單間隔秒17NumericUpDown.Location = New System.Drawing.Point(580, 555)
        Me.花式下單間隔秒17NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.花式下單間隔秒17NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.花式下單間隔秒17NumericUpDown.Name = "花式下單間隔秒17NumericUpDown"
        Me.花式下單間隔秒17NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單間隔秒17NumericUpDown.TabIndex = 353
        Me.花式下單間隔秒17NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單間隔秒17NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單口數17NumericUpDown
        '
        Me.花式下單口數17NumericUpDown.Location = New System.Drawing.Point(504, 555)
        Me.花式下單口數17NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.花式下單口數17NumericUpDown.Name = "花式下單口數17NumericUpDown"
        Me.花式下單口數17NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單口數17NumericUpDown.TabIndex = 352
        Me.花式下單口數17NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單口數17NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單價位17ComboBox
        '
        Me.花式下單價位17ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單價位17ComboBox.FormattingEnabled = True
        Me.花式下單價位17ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.花式下單價位17ComboBox.Location = New System.Drawing.Point(396, 557)
        Me.花式下單價位17ComboBox.Name = "花式下單價位17ComboBox"
        Me.花式下單價位17ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.花式下單價位17ComboBox.TabIndex = 351
        '
        '花式下單買賣17ComboBox
        '
        Me.花式下單買賣17ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣17ComboBox.FormattingEnabled = True
        Me.花式下單買賣17ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.花式下單買賣17ComboBox.Location = New System.Drawing.Point(316, 557)
        Me.花式下單買賣17ComboBox.Name = "花式下單買賣17ComboBox"
        Me.花式下單買賣17ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.花式下單買賣17ComboBox.TabIndex = 350
        '
        '花式下單履約價17ComboBox
        '
        Me.花式下單履約價17ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單履約價17ComboBox.FormattingEnabled = True
        Me.花式下單履約價17ComboBox.Location = New System.Drawing.Point(220, 557)
        Me.花式下單履約價17ComboBox.Name = "花式下單履約價17ComboBox"
        Me.花式下單履約價17ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.花式下單履約價17ComboBox.TabIndex = 349
        '
        '花式下單買賣權17ComboBox
        '
        Me.花式下單買賣權17ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣權17ComboBox.FormattingEnabled = True
        Me.花式下單買賣權17ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.花式下單買賣權17ComboBox.Location = New System.Drawing.Point(143, 559)
        Me.花式下單買賣權17ComboBox.Name = "花式下單買賣權17ComboBox"
        Me.花式下單買賣權17ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.花式下單買賣權17ComboBox.TabIndex = 348
        '
        '花式下單狀態17Button
        '
        Me.花式下單狀態17Button.Location = New System.Drawing.Point(62, 557)
        Me.花式下單狀態17Button.Name = "花式下單狀態17Button"
        Me.花式下單狀態17Button.Size = New System.Drawing.Size(65, 23)
        Me.花式下單狀態17Button.TabIndex = 347
        Me.花式下單狀態17Button.Text = "閒置中"
        Me.花式下單狀態17Button.UseVisualStyleBackColor = True
        '
        '花式下單狀態備註16TextBox
        '
        Me.花式下單狀態備註16TextBox.Enabled = False
        Me.花式下單狀態備註16TextBox.Location = New System.Drawing.Point(973, 524)
        Me.花式下單狀態備註16TextBox.Name = "花式下單狀態備註16TextBox"
        Me.花式下單狀態備註16TextBox.ReadOnly = True
        Me.花式下單狀態備註16TextBox.Size = New System.Drawing.Size(352, 22)
        Me.花式下單狀態備註16TextBox.TabIndex = 345
        '
        '花式下單已跑次數16NumericUpDown
        '
        Me.花式下單已跑次數16NumericUpDown.Location = New System.Drawing.Point(905, 524)
        Me.花式下單已跑次數16NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單已跑次數16NumericUpDown.Name = "花式下單已跑次數16NumericUpDown"
        Me.花式下單已跑次數16NumericUpDown.ReadOnly = True
        Me.花式下單已跑次數16NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單已跑次數16NumericUpDown.TabIndex = 344
        Me.花式下單已跑次數16NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單倒數計時16NumericUpDown
        '
        Me.花式下單倒數計時16NumericUpDown.Location = New System.Drawing.Point(831, 524)
        Me.花式下單倒數計時16NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單倒數計時16NumericUpDown.Name = "花式下單倒數計時16NumericUpDown"
        Me.花式下單倒數計時16NumericUpDown.ReadOnly = True
        Me.花式下單倒數計時16NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單倒數計時16NumericUpDown.TabIndex = 343
        Me.花式下單倒數計時16NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單保證金16NumericUpDown
        '
        Me.花式下單保證金16NumericUpDown.Location = New System.Drawing.Point(722, 526)
        Me.花式下單保證金16NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.花式下單保證金16NumericUpDown.Name = "花式下單保證金16NumericUpDown"
        Me.花式下單保證金16NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.花式下單保證金16NumericUpDown.TabIndex = 342
        Me.花式下單保證金16NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單保證金16NumericUpDown.ThousandsSeparator = True
        '
        '花式下單次數16NumericUpDown
        '
        Me.花式下單次數16NumericUpDown.Location = New System.Drawing.Point(654, 526)
        Me.花式下單次數16NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.花式下單次數16NumericUpDown.Name = "花式下單次數16NumericUpDown"
        Me.花式下單次數16NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單次數16NumericUpDown.TabIndex = 341
        Me.花式下單次數16NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單次數16NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單間隔秒16NumericUpDown
        '
        Me.花式下單間隔秒16NumericUpDown.Location = New System.Drawing.Point(580, 526)
        Me.花式下單間隔秒16NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.花式下單間隔秒16NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.花式下單間隔秒16NumericUpDown.Name = "花式下單間隔秒16NumericUpDown"
        Me.花式下單間隔秒16NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單間隔秒16NumericUpDown.TabIndex = 340
        Me.花式下單間隔秒16NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單間隔秒16NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單口數16NumericUpDown
        '
        Me.花式下單口數16NumericUpDown.Location = New System.Drawing.Point(504, 526)
        Me.花式下單口數16NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.花式下單口數16NumericUpDown.Name = "花式下單口數16NumericUpDown"
        Me.花式下單口數16NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單口數16NumericUpDown.TabIndex = 339
        Me.花式下單口數16NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單口數16NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單價位16ComboBox
        '
        Me.花式下單價位16ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單價位16ComboBox.FormattingEnabled = True
        Me.花式下單價位16ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.花式下單價位16ComboBox.Location = New System.Drawing.Point(396, 528)
        Me.花式下單價位16ComboBox.Name = "花式下單價位16ComboBox"
        Me.花式下單價位16ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.花式下單價位16ComboBox.TabIndex = 338
        '
        '花式下單買賣16ComboBox
        '
        Me.花式下單買賣16ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣16ComboBox.FormattingEnabled = True
        Me.花式下單買賣16ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.花式下單買賣16ComboBox.Location = New System.Drawing.Point(316, 528)
        Me.花式下單買賣16ComboBox.Name = "花式下單買賣16ComboBox"
        Me.花式下單買賣16ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.花式下單買賣16ComboBox.TabIndex = 337
        '
        '花式下單履約價16ComboBox
        '
        Me.花式下單履約價16ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單履約價16ComboBox.FormattingEnabled = True
        Me.花式下單履約價16ComboBox.Location = New System.Drawing.Point(220, 528)
        Me.花式下單履約價16ComboBox.Name = "花式下單履約價16ComboBox"
        Me.花式下單履約價16ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.花式下單履約價16ComboBox.TabIndex = 336
        '
        '花式下單買賣權16ComboBox
        '
        Me.花式下單買賣權16ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣權16ComboBox.FormattingEnabled = True
        Me.花式下單買賣權16ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.花式下單買賣權16ComboBox.Location = New System.Drawing.Point(143, 530)
        Me.花式下單買賣權16ComboBox.Name = "花式下單買賣權16ComboBox"
        Me.花式下單買賣權16ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.花式下單買賣權16ComboBox.TabIndex = 335
        '
        '花式下單狀態16Button
        '
        Me.花式下單狀態16Button.Location = New System.Drawing.Point(62, 528)
        Me.花式下單狀態16Button.Name = "花式下單狀態16Button"
        Me.花式下單狀態16Button.Size = New System.Drawing.Size(65, 23)
        Me.花式下單狀態16Button.TabIndex = 334
        Me.花式下單狀態16Button.Text = "閒置中"
        Me.花式下單狀態16Button.UseVisualStyleBackColor = True
        '
        '花式下單狀態備註15TextBox
        '
        Me.花式下單狀態備註15TextBox.Enabled = False
        Me.花式下單狀態備註15TextBox.Location = New System.Drawing.Point(973, 495)
        Me.花式下單狀態備註15TextBox.Name = "花式下單狀態備註15TextBox"
        Me.花式下單狀態備註15TextBox.ReadOnly = True
        Me.花式下單狀態備註15TextBox.Size = New System.Drawing.Size(352, 22)
        Me.花式下單狀態備註15TextBox.TabIndex = 332
        '
        '花式下單已跑次數15NumericUpDown
        '
        Me.花式下單已跑次數15NumericUpDown.Location = New System.Drawing.Point(905, 495)
        Me.花式下單已跑次數15NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單已跑次數15NumericUpDown.Name = "花式下單已跑次數15NumericUpDown"
        Me.花式下單已跑次數15NumericUpDown.ReadOnly = True
        Me.花式下單已跑次數15NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單已跑次數15NumericUpDown.TabIndex = 331
        Me.花式下單已跑次數15NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單倒數計時15NumericUpDown
        '
        Me.花式下單倒數計時15NumericUpDown.Location = New System.Drawing.Point(831, 495)
        Me.花式下單倒數計時15NumericUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.花式下單倒數計時15NumericUpDown.Name = "花式下單倒數計時15NumericUpDown"
        Me.花式下單倒數計時15NumericUpDown.ReadOnly = True
        Me.花式下單倒數計時15NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單倒數計時15NumericUpDown.TabIndex = 330
        Me.花式下單倒數計時15NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '花式下單保證金15NumericUpDown
        '
        Me.花式下單保證金15NumericUpDown.Location = New System.Drawing.Point(722, 497)
        Me.花式下單保證金15NumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.花式下單保證金15NumericUpDown.Name = "花式下單保證金15NumericUpDown"
        Me.花式下單保證金15NumericUpDown.Size = New System.Drawing.Size(95, 22)
        Me.花式下單保證金15NumericUpDown.TabIndex = 329
        Me.花式下單保證金15NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單保證金15NumericUpDown.ThousandsSeparator = True
        '
        '花式下單次數15NumericUpDown
        '
        Me.花式下單次數15NumericUpDown.Location = New System.Drawing.Point(654, 497)
        Me.花式下單次數15NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.花式下單次數15NumericUpDown.Name = "花式下單次數15NumericUpDown"
        Me.花式下單次數15NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單次數15NumericUpDown.TabIndex = 328
        Me.花式下單次數15NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單次數15NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        '花式下單間隔秒15NumericUpDown
        '
        Me.花式下單間隔秒15NumericUpDown.Location = New System.Drawing.Point(580, 497)
        Me.花式下單間隔秒15NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.花式下單間隔秒15NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.花式下單間隔秒15NumericUpDown.Name = "花式下單間隔秒15NumericUpDown"
        Me.花式下單間隔秒15NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單間隔秒15NumericUpDown.TabIndex = 327
        Me.花式下單間隔秒15NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單間隔秒15NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        '花式下單口數15NumericUpDown
        '
        Me.花式下單口數15NumericUpDown.Location = New System.Drawing.Point(504, 497)
        Me.花式下單口數15NumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.花式下單口數15NumericUpDown.Name = "花式下單口數15NumericUpDown"
        Me.花式下單口數15NumericUpDown.Size = New System.Drawing.Size(62, 22)
        Me.花式下單口數15NumericUpDown.TabIndex = 326
        Me.花式下單口數15NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.花式下單口數15NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '花式下單價位15ComboBox
        '
        Me.花式下單價位15ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單價位15ComboBox.FormattingEnabled = True
        Me.花式下單價位15ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.花式下單價位15ComboBox.Location = New System.Drawing.Point(396, 499)
        Me.花式下單價位15ComboBox.Name = "花式下單價位15ComboBox"
        Me.花式下單價位15ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.花式下單價位15ComboBox.TabIndex = 325
        '
        '花式下單買賣15ComboBox
        '
        Me.花式下單買賣15ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣15ComboBox.FormattingEnabled = True
        Me.花式下單買賣15ComboBox.Items.AddRange(New Object() {"BUY", "SELL"})
        Me.花式下單買賣15ComboBox.Location = New System.Drawing.Point(316, 499)
        Me.花式下單買賣15ComboBox.Name = "花式下單買賣15ComboBox"
        Me.花式下單買賣15ComboBox.Size = New System.Drawing.Size(74, 20)
        Me.花式下單買賣15ComboBox.TabIndex = 324
        '
        '花式下單履約價15ComboBox
        '
        Me.花式下單履約價15ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單履約價15ComboBox.FormattingEnabled = True
        Me.花式下單履約價15ComboBox.Location = New System.Drawing.Point(220, 499)
        Me.花式下單履約價15ComboBox.Name = "花式下單履約價15ComboBox"
        Me.花式下單履約價15ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.花式下單履約價15ComboBox.TabIndex = 323
        '
        '花式下單買賣權15ComboBox
        '
        Me.花式下單買賣權15ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.花式下單買賣權15ComboBox.FormattingEnabled = True
        Me.花式下單買賣權15ComboBox.Items.AddRange(New Object() {"CALL", "PUT"})
        Me.花式下單買賣權15ComboBox.Location = New System.Drawing.Point(143, 501)
        Me.花式下單買賣權15ComboBox.Name = "花式下單買賣權15ComboBox"
        Me.花式下單買賣權15ComboBox.Size = New System.Drawing.Size(67, 20)
        Me.花式下單買賣權15ComboBox.TabIndex = 322
        '
        '花式下單狀態15Button
        '
        Me.花式下單狀態15Button.Location = New System.Drawing.Point(62, 499)
        Me.花式下單狀態15Button.Name = "花式下單狀態15Button"
        Me.花式下單狀態15Button.Size = New System.Drawing.Size(65, 23)
        Me.花式下單狀態15Button.TabIndex = 321
        Me.花式下單狀態15Button.Text = "閒置中"
        Me.花式下單狀態15Button.UseVisualStyleBackColor = True
        '
        '花式下單狀態備註14TextBox
        '
        Me.花式下單狀態備註14TextBox.Enabled = False
        Me.花式下單狀態備註14TextBox.Location = New System.Drawing.Point(973, 466)
        Me.花式下單狀態備註14TextBox.Name = "花式下單狀態備註14TextBox"
        Me.花式下單狀態備註14TextBox.ReadOnly = True
    End Sub

End Class
