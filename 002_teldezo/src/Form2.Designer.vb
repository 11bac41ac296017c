<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.閃電清倉定時啟動3CheckBox = New System.Windows.Forms.CheckBox()
        Me.閃電清倉預約時間3DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.閃電清倉AI智能CheckBox = New System.Windows.Forms.CheckBox()
        Me.閃電清倉AI智能上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.閃電清倉AI智能下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label283 = New System.Windows.Forms.Label()
        Me.閃電清倉庫存CPComboBox = New System.Windows.Forms.ComboBox()
        Me.閃電清倉庫存BSComboBox = New System.Windows.Forms.ComboBox()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.Label311 = New System.Windows.Forms.Label()
        Me.閃電清倉上限履約價NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.閃電清倉上限履約價RadioButton = New System.Windows.Forms.RadioButton()
        Me.閃電清倉上限檔位ComboBox = New System.Windows.Forms.ComboBox()
        Me.閃電清倉上限檔位RadioButton = New System.Windows.Forms.RadioButton()
        Me.Label354 = New System.Windows.Forms.Label()
        Me.閃電清倉上限點數NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.閃電清倉上限點數RadioButton = New System.Windows.Forms.RadioButton()
        Me.Label355 = New System.Windows.Forms.Label()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.Label356 = New System.Windows.Forms.Label()
        Me.閃電清倉下限履約價NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.閃電清倉下限履約價RadioButton = New System.Windows.Forms.RadioButton()
        Me.閃電清倉下限檔位ComboBox = New System.Windows.Forms.ComboBox()
        Me.閃電清倉下限檔位RadioButton = New System.Windows.Forms.RadioButton()
        Me.Label357 = New System.Windows.Forms.Label()
        Me.閃電清倉下限點數NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.閃電清倉下限點數RadioButton = New System.Windows.Forms.RadioButton()
        Me.閃電清倉定時啟動2CheckBox = New System.Windows.Forms.CheckBox()
        Me.閃電清倉定時啟動1CheckBox = New System.Windows.Forms.CheckBox()
        Me.閃電清倉預約時間2DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.閃電清倉預約時間1DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.閃電清倉重啟總開關狀態ComboBox = New System.Windows.Forms.ComboBox()
        Me.Label390 = New System.Windows.Forms.Label()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.閃電清倉完畢啟動雙買建倉CheckBox = New System.Windows.Forms.CheckBox()
        Me.閃電清倉完畢啟動穩步清倉CheckBox = New System.Windows.Forms.CheckBox()
        Me.閃電清倉完畢啟動指定清倉3CheckBox = New System.Windows.Forms.CheckBox()
        Me.閃電清倉完畢啟動指定清倉2CheckBox = New System.Windows.Forms.CheckBox()
        Me.閃電清倉完畢啟動指定清倉1CheckBox = New System.Windows.Forms.CheckBox()
        Me.閃電清倉完畢啟動雙賣建倉CheckBox = New System.Windows.Forms.CheckBox()
        Me.閃電清倉完畢啟動保證金回收2CheckBox = New System.Windows.Forms.CheckBox()
        Me.閃電清倉完畢啟動保證金回收1CheckBox = New System.Windows.Forms.CheckBox()
        Me.閃電清倉完畢啟動Put總點數管控CheckBox = New System.Windows.Forms.CheckBox()
        Me.閃電清倉完畢啟動Call總點數管控CheckBox = New System.Windows.Forms.CheckBox()
        Me.閃電清倉完畢啟動CP比值平衡法CheckBox = New System.Windows.Forms.CheckBox()
        Me.閃電清倉完畢啟動CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label392 = New System.Windows.Forms.Label()
        Me.閃電清倉秒數NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label393 = New System.Windows.Forms.Label()
        Me.閃電清倉口數NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label394 = New System.Windows.Forms.Label()
        Me.Label395 = New System.Windows.Forms.Label()
        Me.閃電清倉價位ComboBox = New System.Windows.Forms.ComboBox()
        Me.Label396 = New System.Windows.Forms.Label()
        Me.閃電清倉立即啟動CheckBox = New System.Windows.Forms.CheckBox()
        Me.閃電清倉總開關CheckBox = New System.Windows.Forms.CheckBox()
        Me.閃電清倉ApplyButton = New System.Windows.Forms.Button()
        Me.閃電清倉LoadButton = New System.Windows.Forms.Button()
        Me.閃電清倉SaveButton = New System.Windows.Forms.Button()
        Me.Label457 = New System.Windows.Forms.Label()
        Me.Label461 = New System.Windows.Forms.Label()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.Label419 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Panel18.SuspendLayout()
        CType(Me.閃電清倉AI智能上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.閃電清倉AI智能下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox29.SuspendLayout()
        CType(Me.閃電清倉上限履約價NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.閃電清倉上限點數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox30.SuspendLayout()
        CType(Me.閃電清倉下限履約價NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.閃電清倉下限點數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox31.SuspendLayout()
        CType(Me.閃電清倉秒數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.閃電清倉口數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel18
        '
        Me.Panel18.AutoScroll = True
        Me.Panel18.AutoScrollMinSize = New System.Drawing.Size(1424, 460)
        Me.Panel18.Controls.Add(Me.Label111)
        Me.Panel18.Controls.Add(Me.Label5)
        Me.Panel18.Controls.Add(Me.Label4)
        Me.Panel18.Controls.Add(Me.Label3)
        Me.Panel18.Controls.Add(Me.Label2)
        Me.Panel18.Controls.Add(Me.Label1)
        Me.Panel18.Controls.Add(Me.Label131)
        Me.Panel18.Controls.Add(Me.Label143)
        Me.Panel18.Controls.Add(Me.Label419)
        Me.Panel18.Controls.Add(Me.Label209)
        Me.Panel18.Controls.Add(Me.Label461)
        Me.Panel18.Controls.Add(Me.Label457)
        Me.Panel18.Controls.Add(Me.閃電清倉定時啟動3CheckBox)
        Me.Panel18.Controls.Add(Me.閃電清倉預約時間3DateTimePicker)
        Me.Panel18.Controls.Add(Me.閃電清倉AI智能CheckBox)
        Me.Panel18.Controls.Add(Me.閃電清倉AI智能上限NumericUpDown)
        Me.Panel18.Controls.Add(Me.閃電清倉AI智能下限NumericUpDown)
        Me.Panel18.Controls.Add(Me.Label283)
        Me.Panel18.Controls.Add(Me.閃電清倉庫存CPComboBox)
        Me.Panel18.Controls.Add(Me.閃電清倉庫存BSComboBox)
        Me.Panel18.Controls.Add(Me.GroupBox29)
        Me.Panel18.Controls.Add(Me.Label355)
        Me.Panel18.Controls.Add(Me.GroupBox30)
        Me.Panel18.Controls.Add(Me.閃電清倉定時啟動2CheckBox)
        Me.Panel18.Controls.Add(Me.閃電清倉定時啟動1CheckBox)
        Me.Panel18.Controls.Add(Me.閃電清倉預約時間2DateTimePicker)
        Me.Panel18.Controls.Add(Me.閃電清倉預約時間1DateTimePicker)
        Me.Panel18.Controls.Add(Me.閃電清倉重啟總開關狀態ComboBox)
        Me.Panel18.Controls.Add(Me.Label390)
        Me.Panel18.Controls.Add(Me.GroupBox31)
        Me.Panel18.Controls.Add(Me.閃電清倉完畢啟動CheckBox)
        Me.Panel18.Controls.Add(Me.Label392)
        Me.Panel18.Controls.Add(Me.閃電清倉秒數NumericUpDown)
        Me.Panel18.Controls.Add(Me.Label393)
        Me.Panel18.Controls.Add(Me.閃電清倉口數NumericUpDown)
        Me.Panel18.Controls.Add(Me.Label394)
        Me.Panel18.Controls.Add(Me.Label395)
        Me.Panel18.Controls.Add(Me.閃電清倉價位ComboBox)
        Me.Panel18.Controls.Add(Me.Label396)
        Me.Panel18.Controls.Add(Me.閃電清倉立即啟動CheckBox)
        Me.Panel18.Controls.Add(Me.閃電清倉總開關CheckBox)
        Me.Panel18.Controls.Add(Me.閃電清倉ApplyButton)
        Me.Panel18.Controls.Add(Me.閃電清倉LoadButton)
        Me.Panel18.Controls.Add(Me.閃電清倉SaveButton)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel18.Location = New System.Drawing.Point(0, 0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(1423, 712)
        Me.Panel18.TabIndex = 5
        '
        '閃電清倉定時啟動3CheckBox
        '
        Me.閃電清倉定時啟動3CheckBox.AutoSize = True
        Me.閃電清倉定時啟動3CheckBox.Location = New System.Drawing.Point(537, 425)
        Me.閃電清倉定時啟動3CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉定時啟動3CheckBox.Name = "閃電清倉定時啟動3CheckBox"
        Me.閃電清倉定時啟動3CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.閃電清倉定時啟動3CheckBox.TabIndex = 483
        Me.閃電清倉定時啟動3CheckBox.Text = "定時啟動"
        Me.閃電清倉定時啟動3CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉預約時間3DateTimePicker
        '
        Me.閃電清倉預約時間3DateTimePicker.CustomFormat = "HH:mm:ss"
        Me.閃電清倉預約時間3DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.閃電清倉預約時間3DateTimePicker.Location = New System.Drawing.Point(609, 421)
        Me.閃電清倉預約時間3DateTimePicker.Name = "閃電清倉預約時間3DateTimePicker"
        Me.閃電清倉預約時間3DateTimePicker.ShowUpDown = True
        Me.閃電清倉預約時間3DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.閃電清倉預約時間3DateTimePicker.TabIndex = 482
        '
        '閃電清倉AI智能CheckBox
        '
        Me.閃電清倉AI智能CheckBox.AutoSize = True
        Me.閃電清倉AI智能CheckBox.Location = New System.Drawing.Point(77, 342)
        Me.閃電清倉AI智能CheckBox.Name = "閃電清倉AI智能CheckBox"
        Me.閃電清倉AI智能CheckBox.Size = New System.Drawing.Size(221, 16)
        Me.閃電清倉AI智能CheckBox.TabIndex = 480
        Me.閃電清倉AI智能CheckBox.Text = "啟用智能平衡清倉：確保C/P比值介於"
        Me.閃電清倉AI智能CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉AI智能上限NumericUpDown
        '
        Me.閃電清倉AI智能上限NumericUpDown.DecimalPlaces = 2
        Me.閃電清倉AI智能上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.閃電清倉AI智能上限NumericUpDown.Location = New System.Drawing.Point(409, 338)
        Me.閃電清倉AI智能上限NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.閃電清倉AI智能上限NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.閃電清倉AI智能上限NumericUpDown.Name = "閃電清倉AI智能上限NumericUpDown"
        Me.閃電清倉AI智能上限NumericUpDown.Size = New System.Drawing.Size(82, 22)
        Me.閃電清倉AI智能上限NumericUpDown.TabIndex = 479
        Me.閃電清倉AI智能上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.閃電清倉AI智能上限NumericUpDown.ThousandsSeparator = True
        Me.閃電清倉AI智能上限NumericUpDown.Value = New Decimal(New Integer() {60, 0, 0, 131072})
        '
        '閃電清倉AI智能下限NumericUpDown
        '
        Me.閃電清倉AI智能下限NumericUpDown.DecimalPlaces = 2
        Me.閃電清倉AI智能下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.閃電清倉AI智能下限NumericUpDown.Location = New System.Drawing.Point(299, 338)
        Me.閃電清倉AI智能下限NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.閃電清倉AI智能下限NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.閃電清倉AI智能下限NumericUpDown.Name = "閃電清倉AI智能下限NumericUpDown"
        Me.閃電清倉AI智能下限NumericUpDown.Size = New System.Drawing.Size(82, 22)
        Me.閃電清倉AI智能下限NumericUpDown.TabIndex = 478
        Me.閃電清倉AI智能下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.閃電清倉AI智能下限NumericUpDown.ThousandsSeparator = True
        Me.閃電清倉AI智能下限NumericUpDown.Value = New Decimal(New Integer() {40, 0, 0, 131072})
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.Location = New System.Drawing.Point(380, 309)
        Me.Label283.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(65, 12)
        Me.Label283.TabIndex = 475
        Me.Label283.Text = "的持倉部位"
        '
        '閃電清倉庫存CPComboBox
        '
        Me.閃電清倉庫存CPComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.閃電清倉庫存CPComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.閃電清倉庫存CPComboBox.FormattingEnabled = True
        Me.閃電清倉庫存CPComboBox.Items.AddRange(New Object() {"僅CALL", "僅PUT", "CALL/PUT全部"})
        Me.閃電清倉庫存CPComboBox.Location = New System.Drawing.Point(250, 304)
        Me.閃電清倉庫存CPComboBox.Name = "閃電清倉庫存CPComboBox"
        Me.閃電清倉庫存CPComboBox.Size = New System.Drawing.Size(122, 20)
        Me.閃電清倉庫存CPComboBox.TabIndex = 474
        '
        '閃電清倉庫存BSComboBox
        '
        Me.閃電清倉庫存BSComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.閃電清倉庫存BSComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.閃電清倉庫存BSComboBox.FormattingEnabled = True
        Me.閃電清倉庫存BSComboBox.Items.AddRange(New Object() {"僅買方庫存", "僅賣方庫存", "全部庫存"})
        Me.閃電清倉庫存BSComboBox.Location = New System.Drawing.Point(122, 305)
        Me.閃電清倉庫存BSComboBox.Name = "閃電清倉庫存BSComboBox"
        Me.閃電清倉庫存BSComboBox.Size = New System.Drawing.Size(102, 20)
        Me.閃電清倉庫存BSComboBox.TabIndex = 473
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.Label311)
        Me.GroupBox29.Controls.Add(Me.閃電清倉上限履約價NumericUpDown)
        Me.GroupBox29.Controls.Add(Me.閃電清倉上限履約價RadioButton)
        Me.GroupBox29.Controls.Add(Me.閃電清倉上限檔位ComboBox)
        Me.GroupBox29.Controls.Add(Me.閃電清倉上限檔位RadioButton)
        Me.GroupBox29.Controls.Add(Me.Label354)
        Me.GroupBox29.Controls.Add(Me.閃電清倉上限點數NumericUpDown)
        Me.GroupBox29.Controls.Add(Me.閃電清倉上限點數RadioButton)
        Me.GroupBox29.Location = New System.Drawing.Point(531, 146)
        Me.GroupBox29.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox29.Size = New System.Drawing.Size(171, 94)
        Me.GroupBox29.TabIndex = 472
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "下單範圍2"
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Location = New System.Drawing.Point(144, 70)
        Me.Label311.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(17, 12)
        Me.Label311.TabIndex = 465
        Me.Label311.Text = "點"
        '
        '閃電清倉上限履約價NumericUpDown
        '
        Me.閃電清倉上限履約價NumericUpDown.Location = New System.Drawing.Point(70, 66)
        Me.閃電清倉上限履約價NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.閃電清倉上限履約價NumericUpDown.Name = "閃電清倉上限履約價NumericUpDown"
        Me.閃電清倉上限履約價NumericUpDown.Size = New System.Drawing.Size(69, 22)
        Me.閃電清倉上限履約價NumericUpDown.TabIndex = 464
        Me.閃電清倉上限履約價NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.閃電清倉上限履約價NumericUpDown.ThousandsSeparator = True
        Me.閃電清倉上限履約價NumericUpDown.Value = New Decimal(New Integer() {21000, 0, 0, 0})
        '
        '閃電清倉上限履約價RadioButton
        '
        Me.閃電清倉上限履約價RadioButton.AutoSize = True
        Me.閃電清倉上限履約價RadioButton.Location = New System.Drawing.Point(10, 69)
        Me.閃電清倉上限履約價RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉上限履約價RadioButton.Name = "閃電清倉上限履約價RadioButton"
        Me.閃電清倉上限履約價RadioButton.Size = New System.Drawing.Size(59, 16)
        Me.閃電清倉上限履約價RadioButton.TabIndex = 463
        Me.閃電清倉上限履約價RadioButton.Text = "履約價"
        Me.閃電清倉上限履約價RadioButton.UseVisualStyleBackColor = True
        '
        '閃電清倉上限檔位ComboBox
        '
        Me.閃電清倉上限檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.閃電清倉上限檔位ComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.閃電清倉上限檔位ComboBox.FormattingEnabled = True
        Me.閃電清倉上限檔位ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔"})
        Me.閃電清倉上限檔位ComboBox.Location = New System.Drawing.Point(30, 42)
        Me.閃電清倉上限檔位ComboBox.Name = "閃電清倉上限檔位ComboBox"
        Me.閃電清倉上限檔位ComboBox.Size = New System.Drawing.Size(116, 20)
        Me.閃電清倉上限檔位ComboBox.TabIndex = 462
        '
        '閃電清倉上限檔位RadioButton
        '
        Me.閃電清倉上限檔位RadioButton.AutoSize = True
        Me.閃電清倉上限檔位RadioButton.Location = New System.Drawing.Point(10, 45)
        Me.閃電清倉上限檔位RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉上限檔位RadioButton.Name = "閃電清倉上限檔位RadioButton"
        Me.閃電清倉上限檔位RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.閃電清倉上限檔位RadioButton.TabIndex = 461
        Me.閃電清倉上限檔位RadioButton.UseVisualStyleBackColor = True
        '
        'Label354
        '
        Me.Label354.AutoSize = True
        Me.Label354.Location = New System.Drawing.Point(135, 21)
        Me.Label354.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(17, 12)
        Me.Label354.TabIndex = 459
        Me.Label354.Text = "點"
        '
        '閃電清倉上限點數NumericUpDown
        '
        Me.閃電清倉上限點數NumericUpDown.DecimalPlaces = 2
        Me.閃電清倉上限點數NumericUpDown.Location = New System.Drawing.Point(62, 17)
        Me.閃電清倉上限點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.閃電清倉上限點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.閃電清倉上限點數NumericUpDown.Name = "閃電清倉上限點數NumericUpDown"
        Me.閃電清倉上限點數NumericUpDown.Size = New System.Drawing.Size(69, 22)
        Me.閃電清倉上限點數NumericUpDown.TabIndex = 460
        Me.閃電清倉上限點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.閃電清倉上限點數NumericUpDown.ThousandsSeparator = True
        Me.閃電清倉上限點數NumericUpDown.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        '閃電清倉上限點數RadioButton
        '
        Me.閃電清倉上限點數RadioButton.AutoSize = True
        Me.閃電清倉上限點數RadioButton.Checked = True
        Me.閃電清倉上限點數RadioButton.Location = New System.Drawing.Point(10, 19)
        Me.閃電清倉上限點數RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉上限點數RadioButton.Name = "閃電清倉上限點數RadioButton"
        Me.閃電清倉上限點數RadioButton.Size = New System.Drawing.Size(53, 16)
        Me.閃電清倉上限點數RadioButton.TabIndex = 459
        Me.閃電清倉上限點數RadioButton.TabStop = True
        Me.閃電清倉上限點數RadioButton.Text = "價格<"
        Me.閃電清倉上限點數RadioButton.UseVisualStyleBackColor = True
        '
        'Label355
        '
        Me.Label355.AutoSize = True
        Me.Label355.Location = New System.Drawing.Point(504, 184)
        Me.Label355.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(17, 12)
        Me.Label355.TabIndex = 471
        Me.Label355.Text = "至"
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.Label356)
        Me.GroupBox30.Controls.Add(Me.閃電清倉下限履約價NumericUpDown)
        Me.GroupBox30.Controls.Add(Me.閃電清倉下限履約價RadioButton)
        Me.GroupBox30.Controls.Add(Me.閃電清倉下限檔位ComboBox)
        Me.GroupBox30.Controls.Add(Me.閃電清倉下限檔位RadioButton)
        Me.GroupBox30.Controls.Add(Me.Label357)
        Me.GroupBox30.Controls.Add(Me.閃電清倉下限點數NumericUpDown)
        Me.GroupBox30.Controls.Add(Me.閃電清倉下限點數RadioButton)
        Me.GroupBox30.Location = New System.Drawing.Point(320, 146)
        Me.GroupBox30.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox30.Size = New System.Drawing.Size(171, 94)
        Me.GroupBox30.TabIndex = 470
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "下單範圍1"
        '
        'Label356
        '
        Me.Label356.AutoSize = True
        Me.Label356.Location = New System.Drawing.Point(144, 70)
        Me.Label356.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(17, 12)
        Me.Label356.TabIndex = 465
        Me.Label356.Text = "點"
        '
        '閃電清倉下限履約價NumericUpDown
        '
        Me.閃電清倉下限履約價NumericUpDown.Location = New System.Drawing.Point(70, 66)
        Me.閃電清倉下限履約價NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.閃電清倉下限履約價NumericUpDown.Name = "閃電清倉下限履約價NumericUpDown"
        Me.閃電清倉下限履約價NumericUpDown.Size = New System.Drawing.Size(69, 22)
        Me.閃電清倉下限履約價NumericUpDown.TabIndex = 464
        Me.閃電清倉下限履約價NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.閃電清倉下限履約價NumericUpDown.ThousandsSeparator = True
        Me.閃電清倉下限履約價NumericUpDown.Value = New Decimal(New Integer() {21000, 0, 0, 0})
        '
        '閃電清倉下限履約價RadioButton
        '
        Me.閃電清倉下限履約價RadioButton.AutoSize = True
        Me.閃電清倉下限履約價RadioButton.Location = New System.Drawing.Point(10, 69)
        Me.閃電清倉下限履約價RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉下限履約價RadioButton.Name = "閃電清倉下限履約價RadioButton"
        Me.閃電清倉下限履約價RadioButton.Size = New System.Drawing.Size(59, 16)
        Me.閃電清倉下限履約價RadioButton.TabIndex = 463
        Me.閃電清倉下限履約價RadioButton.Text = "履約價"
        Me.閃電清倉下限履約價RadioButton.UseVisualStyleBackColor = True
        '
        '閃電清倉下限檔位ComboBox
        '
        Me.閃電清倉下限檔位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.閃電清倉下限檔位ComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.閃電清倉下限檔位ComboBox.FormattingEnabled = True
        Me.閃電清倉下限檔位ComboBox.Items.AddRange(New Object() {"價內4檔", "價內3檔", "價內2檔", "價內1檔", "價平", "價外1檔", "價外2檔", "價外3檔", "價外4檔", "價外5檔", "價外6檔", "價外7檔", "價外8檔", "價外9檔", "價外10檔", "價外11檔", "價外12檔", "價外13檔", "價外14檔", "價外15檔", "價外16檔", "價外17檔", "價外18檔", "價外19檔", "價外20檔"})
        Me.閃電清倉下限檔位ComboBox.Location = New System.Drawing.Point(30, 42)
        Me.閃電清倉下限檔位ComboBox.Name = "閃電清倉下限檔位ComboBox"
        Me.閃電清倉下限檔位ComboBox.Size = New System.Drawing.Size(116, 20)
        Me.閃電清倉下限檔位ComboBox.TabIndex = 462
        '
        '閃電清倉下限檔位RadioButton
        '
        Me.閃電清倉下限檔位RadioButton.AutoSize = True
        Me.閃電清倉下限檔位RadioButton.Location = New System.Drawing.Point(10, 45)
        Me.閃電清倉下限檔位RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉下限檔位RadioButton.Name = "閃電清倉下限檔位RadioButton"
        Me.閃電清倉下限檔位RadioButton.Size = New System.Drawing.Size(14, 13)
        Me.閃電清倉下限檔位RadioButton.TabIndex = 461
        Me.閃電清倉下限檔位RadioButton.UseVisualStyleBackColor = True
        '
        'Label357
        '
        Me.Label357.AutoSize = True
        Me.Label357.Location = New System.Drawing.Point(135, 21)
        Me.Label357.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(17, 12)
        Me.Label357.TabIndex = 459
        Me.Label357.Text = "點"
        '
        '閃電清倉下限點數NumericUpDown
        '
        Me.閃電清倉下限點數NumericUpDown.DecimalPlaces = 2
        Me.閃電清倉下限點數NumericUpDown.Location = New System.Drawing.Point(62, 17)
        Me.閃電清倉下限點數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.閃電清倉下限點數NumericUpDown.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.閃電清倉下限點數NumericUpDown.Name = "閃電清倉下限點數NumericUpDown"
        Me.閃電清倉下限點數NumericUpDown.Size = New System.Drawing.Size(69, 22)
        Me.閃電清倉下限點數NumericUpDown.TabIndex = 460
        Me.閃電清倉下限點數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.閃電清倉下限點數NumericUpDown.ThousandsSeparator = True
        Me.閃電清倉下限點數NumericUpDown.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        '閃電清倉下限點數RadioButton
        '
        Me.閃電清倉下限點數RadioButton.AutoSize = True
        Me.閃電清倉下限點數RadioButton.Checked = True
        Me.閃電清倉下限點數RadioButton.Location = New System.Drawing.Point(10, 19)
        Me.閃電清倉下限點數RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉下限點數RadioButton.Name = "閃電清倉下限點數RadioButton"
        Me.閃電清倉下限點數RadioButton.Size = New System.Drawing.Size(53, 16)
        Me.閃電清倉下限點數RadioButton.TabIndex = 459
        Me.閃電清倉下限點數RadioButton.TabStop = True
        Me.閃電清倉下限點數RadioButton.Text = "價格>"
        Me.閃電清倉下限點數RadioButton.UseVisualStyleBackColor = True
        '
        '閃電清倉定時啟動2CheckBox
        '
        Me.閃電清倉定時啟動2CheckBox.AutoSize = True
        Me.閃電清倉定時啟動2CheckBox.Location = New System.Drawing.Point(300, 425)
        Me.閃電清倉定時啟動2CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉定時啟動2CheckBox.Name = "閃電清倉定時啟動2CheckBox"
        Me.閃電清倉定時啟動2CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.閃電清倉定時啟動2CheckBox.TabIndex = 454
        Me.閃電清倉定時啟動2CheckBox.Text = "定時啟動"
        Me.閃電清倉定時啟動2CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉定時啟動1CheckBox
        '
        Me.閃電清倉定時啟動1CheckBox.AutoSize = True
        Me.閃電清倉定時啟動1CheckBox.Location = New System.Drawing.Point(58, 425)
        Me.閃電清倉定時啟動1CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉定時啟動1CheckBox.Name = "閃電清倉定時啟動1CheckBox"
        Me.閃電清倉定時啟動1CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.閃電清倉定時啟動1CheckBox.TabIndex = 453
        Me.閃電清倉定時啟動1CheckBox.Text = "定時啟動"
        Me.閃電清倉定時啟動1CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉預約時間2DateTimePicker
        '
        Me.閃電清倉預約時間2DateTimePicker.CustomFormat = "HH:mm:ss"
        Me.閃電清倉預約時間2DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.閃電清倉預約時間2DateTimePicker.Location = New System.Drawing.Point(372, 421)
        Me.閃電清倉預約時間2DateTimePicker.Name = "閃電清倉預約時間2DateTimePicker"
        Me.閃電清倉預約時間2DateTimePicker.ShowUpDown = True
        Me.閃電清倉預約時間2DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.閃電清倉預約時間2DateTimePicker.TabIndex = 452
        '
        '閃電清倉預約時間1DateTimePicker
        '
        Me.閃電清倉預約時間1DateTimePicker.CustomFormat = "HH:mm:ss"
        Me.閃電清倉預約時間1DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.閃電清倉預約時間1DateTimePicker.Location = New System.Drawing.Point(130, 422)
        Me.閃電清倉預約時間1DateTimePicker.Name = "閃電清倉預約時間1DateTimePicker"
        Me.閃電清倉預約時間1DateTimePicker.ShowUpDown = True
        Me.閃電清倉預約時間1DateTimePicker.Size = New System.Drawing.Size(150, 22)
        Me.閃電清倉預約時間1DateTimePicker.TabIndex = 451
        '
        '閃電清倉重啟總開關狀態ComboBox
        '
        Me.閃電清倉重啟總開關狀態ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.閃電清倉重啟總開關狀態ComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.閃電清倉重啟總開關狀態ComboBox.FormattingEnabled = True
        Me.閃電清倉重啟總開關狀態ComboBox.Items.AddRange(New Object() {"不執行", "執行", "維持重啟前狀態"})
        Me.閃電清倉重啟總開關狀態ComboBox.Location = New System.Drawing.Point(370, 16)
        Me.閃電清倉重啟總開關狀態ComboBox.Name = "閃電清倉重啟總開關狀態ComboBox"
        Me.閃電清倉重啟總開關狀態ComboBox.Size = New System.Drawing.Size(135, 20)
        Me.閃電清倉重啟總開關狀態ComboBox.TabIndex = 441
        '
        'Label390
        '
        Me.Label390.AutoSize = True
        Me.Label390.Location = New System.Drawing.Point(189, 21)
        Me.Label390.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(173, 12)
        Me.Label390.TabIndex = 440
        Me.Label390.Text = "程式啟動時，總開關與立即啟動"
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.閃電清倉完畢啟動雙買建倉CheckBox)
        Me.GroupBox31.Controls.Add(Me.閃電清倉完畢啟動穩步清倉CheckBox)
        Me.GroupBox31.Controls.Add(Me.閃電清倉完畢啟動指定清倉3CheckBox)
        Me.GroupBox31.Controls.Add(Me.閃電清倉完畢啟動指定清倉2CheckBox)
        Me.GroupBox31.Controls.Add(Me.閃電清倉完畢啟動指定清倉1CheckBox)
        Me.GroupBox31.Controls.Add(Me.閃電清倉完畢啟動雙賣建倉CheckBox)
        Me.GroupBox31.Controls.Add(Me.閃電清倉完畢啟動保證金回收2CheckBox)
        Me.GroupBox31.Controls.Add(Me.閃電清倉完畢啟動保證金回收1CheckBox)
        Me.GroupBox31.Controls.Add(Me.閃電清倉完畢啟動Put總點數管控CheckBox)
        Me.GroupBox31.Controls.Add(Me.閃電清倉完畢啟動Call總點數管控CheckBox)
        Me.GroupBox31.Controls.Add(Me.閃電清倉完畢啟動CP比值平衡法CheckBox)
        Me.GroupBox31.Location = New System.Drawing.Point(841, 291)
        Me.GroupBox31.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox31.Size = New System.Drawing.Size(227, 153)
        Me.GroupBox31.TabIndex = 435
        Me.GroupBox31.TabStop = False
        '
        '閃電清倉完畢啟動雙買建倉CheckBox
        '
        Me.閃電清倉完畢啟動雙買建倉CheckBox.AutoSize = True
        Me.閃電清倉完畢啟動雙買建倉CheckBox.Location = New System.Drawing.Point(130, 97)
        Me.閃電清倉完畢啟動雙買建倉CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉完畢啟動雙買建倉CheckBox.Name = "閃電清倉完畢啟動雙買建倉CheckBox"
        Me.閃電清倉完畢啟動雙買建倉CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.閃電清倉完畢啟動雙買建倉CheckBox.TabIndex = 10
        Me.閃電清倉完畢啟動雙買建倉CheckBox.Text = "雙買建倉"
        Me.閃電清倉完畢啟動雙買建倉CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉完畢啟動穩步清倉CheckBox
        '
        Me.閃電清倉完畢啟動穩步清倉CheckBox.AutoSize = True
        Me.閃電清倉完畢啟動穩步清倉CheckBox.Location = New System.Drawing.Point(130, 17)
        Me.閃電清倉完畢啟動穩步清倉CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉完畢啟動穩步清倉CheckBox.Name = "閃電清倉完畢啟動穩步清倉CheckBox"
        Me.閃電清倉完畢啟動穩步清倉CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.閃電清倉完畢啟動穩步清倉CheckBox.TabIndex = 9
        Me.閃電清倉完畢啟動穩步清倉CheckBox.Text = "穩步清倉"
        Me.閃電清倉完畢啟動穩步清倉CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉完畢啟動指定清倉3CheckBox
        '
        Me.閃電清倉完畢啟動指定清倉3CheckBox.AutoSize = True
        Me.閃電清倉完畢啟動指定清倉3CheckBox.Location = New System.Drawing.Point(130, 77)
        Me.閃電清倉完畢啟動指定清倉3CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉完畢啟動指定清倉3CheckBox.Name = "閃電清倉完畢啟動指定清倉3CheckBox"
        Me.閃電清倉完畢啟動指定清倉3CheckBox.Size = New System.Drawing.Size(78, 16)
        Me.閃電清倉完畢啟動指定清倉3CheckBox.TabIndex = 8
        Me.閃電清倉完畢啟動指定清倉3CheckBox.Text = "指定清倉3"
        Me.閃電清倉完畢啟動指定清倉3CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉完畢啟動指定清倉2CheckBox
        '
        Me.閃電清倉完畢啟動指定清倉2CheckBox.AutoSize = True
        Me.閃電清倉完畢啟動指定清倉2CheckBox.Location = New System.Drawing.Point(130, 57)
        Me.閃電清倉完畢啟動指定清倉2CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉完畢啟動指定清倉2CheckBox.Name = "閃電清倉完畢啟動指定清倉2CheckBox"
        Me.閃電清倉完畢啟動指定清倉2CheckBox.Size = New System.Drawing.Size(78, 16)
        Me.閃電清倉完畢啟動指定清倉2CheckBox.TabIndex = 7
        Me.閃電清倉完畢啟動指定清倉2CheckBox.Text = "指定清倉2"
        Me.閃電清倉完畢啟動指定清倉2CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉完畢啟動指定清倉1CheckBox
        '
        Me.閃電清倉完畢啟動指定清倉1CheckBox.AutoSize = True
        Me.閃電清倉完畢啟動指定清倉1CheckBox.Location = New System.Drawing.Point(130, 37)
        Me.閃電清倉完畢啟動指定清倉1CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉完畢啟動指定清倉1CheckBox.Name = "閃電清倉完畢啟動指定清倉1CheckBox"
        Me.閃電清倉完畢啟動指定清倉1CheckBox.Size = New System.Drawing.Size(78, 16)
        Me.閃電清倉完畢啟動指定清倉1CheckBox.TabIndex = 6
        Me.閃電清倉完畢啟動指定清倉1CheckBox.Text = "指定清倉1"
        Me.閃電清倉完畢啟動指定清倉1CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉完畢啟動雙賣建倉CheckBox
        '
        Me.閃電清倉完畢啟動雙賣建倉CheckBox.AutoSize = True
        Me.閃電清倉完畢啟動雙賣建倉CheckBox.Location = New System.Drawing.Point(8, 120)
        Me.閃電清倉完畢啟動雙賣建倉CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉完畢啟動雙賣建倉CheckBox.Name = "閃電清倉完畢啟動雙賣建倉CheckBox"
        Me.閃電清倉完畢啟動雙賣建倉CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.閃電清倉完畢啟動雙賣建倉CheckBox.TabIndex = 5
        Me.閃電清倉完畢啟動雙賣建倉CheckBox.Text = "雙賣建倉"
        Me.閃電清倉完畢啟動雙賣建倉CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉完畢啟動保證金回收2CheckBox
        '
        Me.閃電清倉完畢啟動保證金回收2CheckBox.AutoSize = True
        Me.閃電清倉完畢啟動保證金回收2CheckBox.Location = New System.Drawing.Point(8, 99)
        Me.閃電清倉完畢啟動保證金回收2CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉完畢啟動保證金回收2CheckBox.Name = "閃電清倉完畢啟動保證金回收2CheckBox"
        Me.閃電清倉完畢啟動保證金回收2CheckBox.Size = New System.Drawing.Size(90, 16)
        Me.閃電清倉完畢啟動保證金回收2CheckBox.TabIndex = 4
        Me.閃電清倉完畢啟動保證金回收2CheckBox.Text = "保證金回收2"
        Me.閃電清倉完畢啟動保證金回收2CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉完畢啟動保證金回收1CheckBox
        '
        Me.閃電清倉完畢啟動保證金回收1CheckBox.AutoSize = True
        Me.閃電清倉完畢啟動保證金回收1CheckBox.Location = New System.Drawing.Point(8, 78)
        Me.閃電清倉完畢啟動保證金回收1CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉完畢啟動保證金回收1CheckBox.Name = "閃電清倉完畢啟動保證金回收1CheckBox"
        Me.閃電清倉完畢啟動保證金回收1CheckBox.Size = New System.Drawing.Size(90, 16)
        Me.閃電清倉完畢啟動保證金回收1CheckBox.TabIndex = 3
        Me.閃電清倉完畢啟動保證金回收1CheckBox.Text = "保證金回收1"
        Me.閃電清倉完畢啟動保證金回收1CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉完畢啟動Put總點數管控CheckBox
        '
        Me.閃電清倉完畢啟動Put總點數管控CheckBox.AutoSize = True
        Me.閃電清倉完畢啟動Put總點數管控CheckBox.Location = New System.Drawing.Point(8, 58)
        Me.閃電清倉完畢啟動Put總點數管控CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉完畢啟動Put總點數管控CheckBox.Name = "閃電清倉完畢啟動Put總點數管控CheckBox"
        Me.閃電清倉完畢啟動Put總點數管控CheckBox.Size = New System.Drawing.Size(99, 16)
        Me.閃電清倉完畢啟動Put總點數管控CheckBox.TabIndex = 2
        Me.閃電清倉完畢啟動Put總點數管控CheckBox.Text = "Put總點數管控"
        Me.閃電清倉完畢啟動Put總點數管控CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉完畢啟動Call總點數管控CheckBox
        '
        Me.閃電清倉完畢啟動Call總點數管控CheckBox.AutoSize = True
        Me.閃電清倉完畢啟動Call總點數管控CheckBox.Location = New System.Drawing.Point(8, 37)
        Me.閃電清倉完畢啟動Call總點數管控CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉完畢啟動Call總點數管控CheckBox.Name = "閃電清倉完畢啟動Call總點數管控CheckBox"
        Me.閃電清倉完畢啟動Call總點數管控CheckBox.Size = New System.Drawing.Size(103, 16)
        Me.閃電清倉完畢啟動Call總點數管控CheckBox.TabIndex = 1
        Me.閃電清倉完畢啟動Call總點數管控CheckBox.Text = "Call總點數管控"
        Me.閃電清倉完畢啟動Call總點數管控CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉完畢啟動CP比值平衡法CheckBox
        '
        Me.閃電清倉完畢啟動CP比值平衡法CheckBox.AutoSize = True
        Me.閃電清倉完畢啟動CP比值平衡法CheckBox.Location = New System.Drawing.Point(8, 16)
        Me.閃電清倉完畢啟動CP比值平衡法CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉完畢啟動CP比值平衡法CheckBox.Name = "閃電清倉完畢啟動CP比值平衡法CheckBox"
        Me.閃電清倉完畢啟動CP比值平衡法CheckBox.Size = New System.Drawing.Size(104, 16)
        Me.閃電清倉完畢啟動CP比值平衡法CheckBox.TabIndex = 0
        Me.閃電清倉完畢啟動CP比值平衡法CheckBox.Text = "C/P 比值平衡法"
        Me.閃電清倉完畢啟動CP比值平衡法CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉完畢啟動CheckBox
        '
        Me.閃電清倉完畢啟動CheckBox.AutoSize = True
        Me.閃電清倉完畢啟動CheckBox.Location = New System.Drawing.Point(822, 271)
        Me.閃電清倉完畢啟動CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉完畢啟動CheckBox.Name = "閃電清倉完畢啟動CheckBox"
        Me.閃電清倉完畢啟動CheckBox.Size = New System.Drawing.Size(249, 16)
        Me.閃電清倉完畢啟動CheckBox.TabIndex = 434
        Me.閃電清倉完畢啟動CheckBox.Text = "4.清倉完成後，自動開啟以下功能總開關："
        Me.閃電清倉完畢啟動CheckBox.UseVisualStyleBackColor = True
        '
        'Label392
        '
        Me.Label392.AutoSize = True
        Me.Label392.Location = New System.Drawing.Point(1116, 187)
        Me.Label392.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(29, 12)
        Me.Label392.TabIndex = 423
        Me.Label392.Text = "秒鐘"
        '
        '閃電清倉秒數NumericUpDown
        '
        Me.閃電清倉秒數NumericUpDown.Location = New System.Drawing.Point(1044, 181)
        Me.閃電清倉秒數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.閃電清倉秒數NumericUpDown.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.閃電清倉秒數NumericUpDown.Name = "閃電清倉秒數NumericUpDown"
        Me.閃電清倉秒數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.閃電清倉秒數NumericUpDown.TabIndex = 422
        Me.閃電清倉秒數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.閃電清倉秒數NumericUpDown.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label393
        '
        Me.Label393.AutoSize = True
        Me.Label393.Location = New System.Drawing.Point(966, 187)
        Me.Label393.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(77, 12)
        Me.Label393.TabIndex = 421
        Me.Label393.Text = "口，下單間距"
        '
        '閃電清倉口數NumericUpDown
        '
        Me.閃電清倉口數NumericUpDown.Location = New System.Drawing.Point(898, 182)
        Me.閃電清倉口數NumericUpDown.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.閃電清倉口數NumericUpDown.Name = "閃電清倉口數NumericUpDown"
        Me.閃電清倉口數NumericUpDown.Size = New System.Drawing.Size(64, 22)
        Me.閃電清倉口數NumericUpDown.TabIndex = 420
        Me.閃電清倉口數NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.閃電清倉口數NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label394
        '
        Me.Label394.AutoSize = True
        Me.Label394.Location = New System.Drawing.Point(720, 189)
        Me.Label394.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(173, 12)
        Me.Label394.TabIndex = 419
        Me.Label394.Text = "開始平倉，每次每一檔位下單："
        '
        'Label395
        '
        Me.Label395.AutoSize = True
        Me.Label395.Location = New System.Drawing.Point(200, 190)
        Me.Label395.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(116, 12)
        Me.Label395.TabIndex = 416
        Me.Label395.Text = "價位，指定清倉範圍 "
        '
        '閃電清倉價位ComboBox
        '
        Me.閃電清倉價位ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.閃電清倉價位ComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.閃電清倉價位ComboBox.FormattingEnabled = True
        Me.閃電清倉價位ComboBox.Items.AddRange(New Object() {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重一價", "加重二價", "加重三價", "加重四價", "加重五價", "加重六價"})
        Me.閃電清倉價位ComboBox.Location = New System.Drawing.Point(97, 186)
        Me.閃電清倉價位ComboBox.Name = "閃電清倉價位ComboBox"
        Me.閃電清倉價位ComboBox.Size = New System.Drawing.Size(92, 20)
        Me.閃電清倉價位ComboBox.TabIndex = 415
        '
        'Label396
        '
        Me.Label396.AutoSize = True
        Me.Label396.Location = New System.Drawing.Point(75, 191)
        Me.Label396.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(17, 12)
        Me.Label396.TabIndex = 414
        Me.Label396.Text = "以"
        '
        '閃電清倉立即啟動CheckBox
        '
        Me.閃電清倉立即啟動CheckBox.AutoSize = True
        Me.閃電清倉立即啟動CheckBox.Location = New System.Drawing.Point(44, 121)
        Me.閃電清倉立即啟動CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.閃電清倉立即啟動CheckBox.Name = "閃電清倉立即啟動CheckBox"
        Me.閃電清倉立即啟動CheckBox.Size = New System.Drawing.Size(614, 16)
        Me.閃電清倉立即啟動CheckBox.TabIndex = 413
        Me.閃電清倉立即啟動CheckBox.Text = "立即啟動：勾選後系統將立即開始平倉 (備註:系統會依照設定的區間範圍，同時下單平倉所有符合條件的庫存。)"
        Me.閃電清倉立即啟動CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉總開關CheckBox
        '
        Me.閃電清倉總開關CheckBox.AutoSize = True
        Me.閃電清倉總開關CheckBox.Location = New System.Drawing.Point(22, 21)
        Me.閃電清倉總開關CheckBox.Name = "閃電清倉總開關CheckBox"
        Me.閃電清倉總開關CheckBox.Size = New System.Drawing.Size(119, 16)
        Me.閃電清倉總開關CheckBox.TabIndex = 389
        Me.閃電清倉總開關CheckBox.Text = "總開關 (閃電清倉)"
        Me.閃電清倉總開關CheckBox.UseVisualStyleBackColor = True
        '
        '閃電清倉ApplyButton
        '
        Me.閃電清倉ApplyButton.Location = New System.Drawing.Point(694, 14)
        Me.閃電清倉ApplyButton.Name = "閃電清倉ApplyButton"
        Me.閃電清倉ApplyButton.Size = New System.Drawing.Size(50, 23)
        Me.閃電清倉ApplyButton.TabIndex = 388
        Me.閃電清倉ApplyButton.Text = "APPLY"
        Me.閃電清倉ApplyButton.UseVisualStyleBackColor = True
        '
        '閃電清倉LoadButton
        '
        Me.閃電清倉LoadButton.Location = New System.Drawing.Point(624, 14)
        Me.閃電清倉LoadButton.Name = "閃電清倉LoadButton"
        Me.閃電清倉LoadButton.Size = New System.Drawing.Size(50, 23)
        Me.閃電清倉LoadButton.TabIndex = 387
        Me.閃電清倉LoadButton.Text = "LOAD"
        Me.閃電清倉LoadButton.UseVisualStyleBackColor = True
        '
        '閃電清倉SaveButton
        '
        Me.閃電清倉SaveButton.Location = New System.Drawing.Point(537, 14)
        Me.閃電清倉SaveButton.Name = "閃電清倉SaveButton"
        Me.閃電清倉SaveButton.Size = New System.Drawing.Size(69, 23)
        Me.閃電清倉SaveButton.TabIndex = 386
        Me.閃電清倉SaveButton.Text = "SAVE AS"
        Me.閃電清倉SaveButton.UseVisualStyleBackColor = True
        '
        'Label457
        '
        Me.Label457.BackColor = System.Drawing.Color.Orange
        Me.Label457.Location = New System.Drawing.Point(1, 60)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(1200, 4)
        Me.Label457.TabIndex = 484
        '
        'Label461
        '
        Me.Label461.BackColor = System.Drawing.Color.Black
        Me.Label461.Location = New System.Drawing.Point(1, 252)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(1200, 2)
        Me.Label461.TabIndex = 485
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Location = New System.Drawing.Point(820, 14)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(248, 12)
        Me.Label209.TabIndex = 505
        Me.Label209.Text = "註:當本策略啟動時，系統會自動關閉其他策略"
        '
        'Label419
        '
        Me.Label419.AutoSize = True
        Me.Label419.ForeColor = System.Drawing.Color.Blue
        Me.Label419.Location = New System.Drawing.Point(30, 83)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(86, 12)
        Me.Label419.TabIndex = 506
        Me.Label419.Text = "1.啟動條件設定"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.ForeColor = System.Drawing.Color.Blue
        Me.Label143.Location = New System.Drawing.Point(30, 271)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(62, 12)
        Me.Label143.TabIndex = 521
        Me.Label143.Text = "2.進階設定"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(75, 310)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(41, 12)
        Me.Label131.TabIndex = 524
        Me.Label131.Text = "僅清除"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(227, 310)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(17, 12)
        Me.Label1.TabIndex = 525
        Me.Label1.Text = "及"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(387, 343)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 12)
        Me.Label2.TabIndex = 526
        Me.Label2.Text = "至"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(497, 343)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 527
        Me.Label3.Text = "之間"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(1, 376)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(800, 2)
        Me.Label4.TabIndex = 528
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(30, 397)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(158, 12)
        Me.Label5.TabIndex = 529
        Me.Label5.Text = "3.預約啟動時段（定時平倉）"
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.Black
        Me.Label111.Location = New System.Drawing.Point(799, 254)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(2, 300)
        Me.Label111.TabIndex = 530
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1423, 712)
        Me.Controls.Add(Me.Panel18)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Form2"
        Me.Text = "Form2"
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        CType(Me.閃電清倉AI智能上限NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.閃電清倉AI智能下限NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        CType(Me.閃電清倉上限履約價NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.閃電清倉上限點數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        CType(Me.閃電清倉下限履約價NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.閃電清倉下限點數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        CType(Me.閃電清倉秒數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.閃電清倉口數NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents 閃電清倉定時啟動3CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 閃電清倉預約時間3DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents 閃電清倉AI智能CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 閃電清倉AI智能上限NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents 閃電清倉AI智能下限NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label283 As System.Windows.Forms.Label
    Friend WithEvents 閃電清倉庫存CPComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 閃電清倉庫存BSComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents 閃電清倉上限履約價NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents 閃電清倉上限履約價RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents 閃電清倉上限檔位ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 閃電清倉上限檔位RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Label354 As System.Windows.Forms.Label
    Friend WithEvents 閃電清倉上限點數NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents 閃電清倉上限點數RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Label355 As System.Windows.Forms.Label
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents Label356 As System.Windows.Forms.Label
    Friend WithEvents 閃電清倉下限履約價NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents 閃電清倉下限履約價RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents 閃電清倉下限檔位ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 閃電清倉下限檔位RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Label357 As System.Windows.Forms.Label
    Friend WithEvents 閃電清倉下限點數NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents 閃電清倉下限點數RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents 閃電清倉定時啟動2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 閃電清倉定時啟動1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 閃電清倉預約時間2DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents 閃電清倉預約時間1DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents 閃電清倉重啟總開關狀態ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label390 As System.Windows.Forms.Label
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents 閃電清倉完畢啟動雙買建倉CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 閃電清倉完畢啟動穩步清倉CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 閃電清倉完畢啟動指定清倉3CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 閃電清倉完畢啟動指定清倉2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 閃電清倉完畢啟動指定清倉1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 閃電清倉完畢啟動雙賣建倉CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 閃電清倉完畢啟動保證金回收2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 閃電清倉完畢啟動保證金回收1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 閃電清倉完畢啟動Put總點數管控CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 閃電清倉完畢啟動Call總點數管控CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 閃電清倉完畢啟動CP比值平衡法CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 閃電清倉完畢啟動CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label392 As System.Windows.Forms.Label
    Friend WithEvents 閃電清倉秒數NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label393 As System.Windows.Forms.Label
    Friend WithEvents 閃電清倉口數NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label394 As System.Windows.Forms.Label
    Friend WithEvents Label395 As System.Windows.Forms.Label
    Friend WithEvents 閃電清倉價位ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label396 As System.Windows.Forms.Label
    Friend WithEvents 閃電清倉立即啟動CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 閃電清倉總開關CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 閃電清倉ApplyButton As System.Windows.Forms.Button
    Friend WithEvents 閃電清倉LoadButton As System.Windows.Forms.Button
    Friend WithEvents 閃電清倉SaveButton As System.Windows.Forms.Button
    Friend WithEvents Label457 As System.Windows.Forms.Label
    Friend WithEvents Label461 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Label419 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
End Class
