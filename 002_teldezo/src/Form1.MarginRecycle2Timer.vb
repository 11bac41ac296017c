' Loads, applies and watches the settings of the 保證金回收2 strategy on Form1, and runs the CP比值平衡法
' balancing routine. 保證金回收2參數Load reads a comma-separated file into the form's controls, then
' saves and recolours the apply button. 保證金回收2ApplyColorChange is wired to every control by
' 保證金回收2初始委派 and turns that button red whenever a control differs from its matching private field.
' 保證金回收2Timer_Tick scans the order-status grid and calls Delete for at most one overdue 保證金回收2
' order per tick. CP比值平衡法sub may first buy back one lot when funds run low and call and put
' quantities are lopsided, then runs the staged checks in CP比值平衡法判斷fun.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These fields are what 保證金回收2ApplyColorChange compares each control against; that method only
    ''' reads them, so whatever code assigns them defines the applied state.
    ''' </summary>
    Private 保證金回收2Call尋找 As Boolean
    Private 保證金回收2Put尋找 As Boolean
    Private 保證金回收2Call尋找檔位 As String
    Private 保證金回收2Put尋找檔位 As String
    Private 保證金回收2Call尋找價位 As String
    Private 保證金回收2Put尋找價位 As String
    Private 保證金回收2Call尋找口數 As Integer
    Private 保證金回收2Put尋找口數 As Integer
    Private 保證金回收2Call尋找秒數 As Integer
    Private 保證金回收2Put尋找秒數 As Integer
    Private 保證金回收2日盤刪單秒數 As Integer
    Private 保證金回收2日盤刪單 As Boolean
    Private 保證金回收2不下總量低於 As Integer
    Private 保證金回收2雙方差距小口數 As Integer
    Private 保證金回收2智能下單 As Boolean
    Private 保證金回收2餘額低於 As Integer
    Private 保證金回收2總開關 As Boolean
    Private 保證金回收2停買Call As Boolean
    Private 保證金回收2停買Put As Boolean
    Private 保證金回收2停買Call口數 As Integer
    Private 保證金回收2停買Put口數 As Integer
    Private 保證金回收2餘額低於RB As Boolean
    Private 保證金回收2餘額低於趴RB As Boolean
    Private 保證金回收2餘額低於趴 As Integer
    Private 保證金回收2重啟總開關狀態 As String

    ''' <summary>
    ''' Mode flags for CP比值平衡法sub. If more than one is True, only the first in the order 三階段, 全階段,
    ''' AI智能 takes effect.
    ''' </summary>
    Private CP比值平衡法三階段 As Boolean
    Private CP比值平衡法全階段 As Boolean
    Private CP比值平衡法AI智能 As Boolean

    ''' <summary>
    ''' The percent of equity used as the low-funds threshold, and the switch for the
    ''' quantity-imbalance buyback. Both are read at the start of CP比值平衡法sub.
    ''' </summary>
    Private CP比值平衡法保證金不足趴 As Integer
    Private CP比值平衡法口數失衡 As Boolean

    Friend WithEvents 保證金回收2重啟總開關狀態ComboBox As System.Windows.Forms.ComboBox

    Public Sub 保證金回收2參數Load(ByVal myname As String, Optional ori As Boolean = False)
        ' By default the named preset file under conf\para is read; passing ori reads the fixed
        ' setup file instead, and only preset loads are logged.
        Dim str = mydocpath & "\conf\para\" & myname & ".txt"
        If ori Then
            str = mydocpath & "\conf\MarginRecycle2Setup.txt"
        Else
            writeLog("保證金回收2參數Load  myname=" & myname, False)
        End If
        ' When the file is missing, nothing is loaded, but the save and the colour refresh after
        ' this block still run with the current control values.
        If File.Exists(str) Then
            ' The file is one comma-separated line. Index 0 holds the master switch state as
            ' saved, and indexes 1 to 24 feed the controls below in order. A missing field, a
            ' value CBool or CDec rejects, or a value outside a NumericUpDown's range throws into
            ' the Catch.
            Dim sArr() As String = File.ReadAllText(str, System.Text.Encoding.UTF8).Split(","c)
            Try
                保證金回收2總開關CheckBox.Checked = False
                保證金回收2Call尋找CheckBox.Checked = CBool(sArr(1))
                保證金回收2Put尋找CheckBox.Checked = CBool(sArr(2))
                保證金回收2Call尋找檔位ComboBox.Text = sArr(3)
                保證金回收2Put尋找檔位ComboBox.Text = sArr(4)
                保證金回收2Call尋找價位ComboBox.Text = sArr(5)
                保證金回收2Put尋找價位ComboBox.Text = sArr(6)
                保證金回收2Call尋找口數NumericUpDown.Value = CDec(sArr(7))
                保證金回收2Put尋找口數NumericUpDown.Value = CDec(sArr(8))
                保證金回收2Call尋找秒數NumericUpDown.Value = CDec(sArr(9))
                保證金回收2Put尋找秒數NumericUpDown.Value = CDec(sArr(10))
                保證金回收2日盤刪單秒數NumericUpDown.Value = CDec(sArr(11))
                保證金回收2日盤刪單CheckBox.Checked = CBool(sArr(12))
                保證金回收2不下總量低於NumericUpDown.Value = CDec(sArr(13))
                保證金回收2雙方差距小口數NumericUpDown.Value = CDec(sArr(14))
                保證金回收2智能下單CheckBox.Checked = CBool(sArr(15))
                保證金回收2餘額低於NumericUpDown.Value = CDec(sArr(16))
                保證金回收2停買CallCheckBox.Checked = CBool(sArr(17))
                保證金回收2停買PutCheckBox.Checked = CBool(sArr(18))
                保證金回收2停買Call口數NumericUpDown.Value = CDec(sArr(19))
                保證金回收2停買Put口數NumericUpDown.Value = CDec(sArr(20))
                保證金回收2餘額低於RadioButton.Checked = CBool(sArr(21))
                保證金回收2餘額低於趴RadioButton.Checked = CBool(sArr(22))
                保證金回收2餘額低於趴NumericUpDown.Value = CDec(sArr(23))
                保證金回收2重啟總開關狀態ComboBox.Text = sArr(24)
            Catch ex As Exception
                ' A file that fails to parse is deleted and the shutdown flag is raised. Exit Sub
                ' then skips the save and the colour refresh, and controls assigned before the
                ' failing field keep their new values.
                File.Delete(str)
                MsgBox("保證金回收2參數讀檔失敗，將關閉程式")
                參數讀檔失敗要關程式 = True
                Exit Sub
            End Try

            ' A preset load always leaves the master switch off. A startup load follows the
            ' restart-mode combo, and any text other than the three handled values leaves it off,
            ' because the Try block unchecked it first.
            If Not ori Then
                保證金回收2總開關CheckBox.Checked = False
            Else
                If 保證金回收2重啟總開關狀態ComboBox.Text = "不執行" Then
                    保證金回收2總開關CheckBox.Checked = False
                ElseIf 保證金回收2重啟總開關狀態ComboBox.Text = "執行" Then
                    保證金回收2總開關CheckBox.Checked = True
                ElseIf 保證金回收2重啟總開關狀態ComboBox.Text = "維持重啟前狀態" Then
                    保證金回收2總開關CheckBox.Checked = CBool(sArr(0))
                End If
            End If


            ' The first strategy's master switch follows the same rule with its own restart-mode
            ' combo; a preset, or 維持重啟前狀態, leaves it at its own applied state.
            If Not ori Then
                保證金回收總開關CheckBox.Checked = 保證金回收總開關
            Else
                If 保證金回收重啟總開關狀態ComboBox.Text = "不執行" Then
                    保證金回收總開關CheckBox.Checked = False
                ElseIf 保證金回收重啟總開關狀態ComboBox.Text = "執行" Then
                    保證金回收總開關CheckBox.Checked = True
                ElseIf 保證金回收重啟總開關狀態ComboBox.Text = "維持重啟前狀態" Then
                    保證金回收總開關CheckBox.Checked = 保證金回收總開關
                End If
            End If

            ' Forces the tab control to repaint after the master switches may have changed.
            TabControl2.Invalidate()
            ' For a preset name such as "保證金回收2_A", the text after the first underscore ("A") is
            ' shown in the save dialog's combo box.
            If InStr(myname, "_") > 0 Then
                Dim sArr1() = Split(myname, "_")
                存參數Form.ComboBox1.Text = sArr1(1)
            End If
        End If
        保證金回收2參數Save("", False)

        保證金回收2ApplyColorChange(Nothing, EventArgs.Empty)
    End Sub
    ''' <summary>
    ''' Labels the shared save dialog with this strategy's name before showing it modally, so the
    ''' dialog knows which settings it is saving.
    ''' </summary>
    Private Sub 保證金回收2SaveButton_Click(sender As Object, e As EventArgs) Handles 保證金回收2SaveButton.Click
        存參數Form.Label1.Text = "保證金回收2"
        存參數Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' The load dialog is labelled the same way before opening modally.
    ''' </summary>
    Private Sub 保證金回收2LoadButton_Click(sender As Object, e As EventArgs) Handles 保證金回收2LoadButton.Click
        取參數Form.Label1.Text = "保證金回收2"
        取參數Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Saves the current control values and confirms with a message box.
    ''' </summary>
    Private Sub 保證金回收2ApplyButton_Click(sender As Object, e As EventArgs) Handles 保證金回收2ApplyButton.Click
        保證金回收2參數Save("", False)
        MsgBox("保證金回收2_參數已儲存")
    End Sub
    ''' <summary>
    ''' Every setting control raises the change check. Calling this method again would attach each
    ''' handler a second time, so the check would run twice per change.
    ''' </summary>
    Public Sub 保證金回收2初始委派()
        AddHandler 保證金回收2總開關CheckBox.CheckedChanged, AddressOf 保證金回收2ApplyColorChange
        AddHandler 保證金回收2Call尋找CheckBox.CheckedChanged, AddressOf 保證金回收2ApplyColorChange
        AddHandler 保證金回收2Put尋找CheckBox.CheckedChanged, AddressOf 保證金回收2ApplyColorChange
        AddHandler 保證金回收2Call尋找檔位ComboBox.SelectedValueChanged, AddressOf 保證金回收2ApplyColorChange
        AddHandler 保證金回收2Put尋找檔位ComboBox.SelectedValueChanged, AddressOf 保證金回收2ApplyColorChange
        AddHandler 保證金回收2Call尋找價位ComboBox.SelectedValueChanged, AddressOf 保證金回收2ApplyColorChange
        AddHandler 保證金回收2Put尋找價位ComboBox.SelectedValueChanged, AddressOf 保證金回收2ApplyColorChange
        AddHandler 保證金回收2Call尋找口數NumericUpDown.ValueChanged, AddressOf 保證金回收2ApplyColorChange
        AddHandler 保證金回收2Put尋找口數NumericUpDown.ValueChanged, AddressOf 保證金回收2ApplyColorChange
        AddHandler 保證金回收2Call尋找秒數NumericUpDown.ValueChanged, AddressOf 保證金回收2ApplyColorChange
        AddHandler 保證金回收2Put尋找秒數NumericUpDown.ValueChanged, AddressOf 保證金回收2ApplyColorChange
        AddHandler 保證金回收2日盤刪單秒數NumericUpDown.ValueChanged, AddressOf 保證金回收2ApplyColorChange
        AddHandler 保證金回收2日盤刪單CheckBox.CheckedChanged, AddressOf 保證金回收2ApplyColorChange
        AddHandler 保證金回收2不下總量低於NumericUpDown.ValueChanged, AddressOf 保證金回收2ApplyColorChange
        AddHandler 保證金回收2雙方差距小口數NumericUpDown.ValueChanged, AddressOf 保證金回收2ApplyColorChange
        AddHandler 保證金回收2智能下單CheckBox.CheckedChanged, AddressOf 保證金回收2ApplyColorChange
        AddHandler 保證金回收2餘額低於NumericUpDown.ValueChanged, AddressOf 保證金回收2ApplyColorChange
        AddHandler 保證金回收2停買CallCheckBox.CheckedChanged, AddressOf 保證金回收2ApplyColorChange
        AddHandler 保證金回收2停買PutCheckBox.CheckedChanged, AddressOf 保證金回收2ApplyColorChange
        AddHandler 保證金回收2停買Call口數NumericUpDown.ValueChanged, AddressOf 保證金回收2ApplyColorChange
        AddHandler 保證金回收2停買Put口數NumericUpDown.ValueChanged, AddressOf 保證金回收2ApplyColorChange
        AddHandler 保證金回收2餘額低於RadioButton.CheckedChanged, AddressOf 保證金回收2ApplyColorChange
        AddHandler 保證金回收2餘額低於趴RadioButton.CheckedChanged, AddressOf 保證金回收2ApplyColorChange
        AddHandler 保證金回收2餘額低於趴NumericUpDown.ValueChanged, AddressOf 保證金回收2ApplyColorChange
        AddHandler 保證金回收2重啟總開關狀態ComboBox.SelectedValueChanged, AddressOf 保證金回收2ApplyColorChange

    End Sub
    ''' <summary>
    ''' Sets bool變了 if any control differs from its matching field, comparing text for combo boxes,
    ''' Checked for check and radio buttons, and Value for numeric boxes. It only recolours the
    ''' button and changes no settings.
    ''' </summary>
    Public Sub 保證金回收2ApplyColorChange(sender As Object, e As EventArgs)
        Dim bool變了 As Boolean = False
        If 保證金回收2總開關 <> 保證金回收2總開關CheckBox.Checked Then bool變了 = True
        If 保證金回收2Call尋找 <> 保證金回收2Call尋找CheckBox.Checked Then bool變了 = True
        If 保證金回收2Put尋找 <> 保證金回收2Put尋找CheckBox.Checked Then bool變了 = True
        If 保證金回收2Call尋找檔位 <> 保證金回收2Call尋找檔位ComboBox.Text Then bool變了 = True
        If 保證金回收2Put尋找檔位 <> 保證金回收2Put尋找檔位ComboBox.Text Then bool變了 = True
        If 保證金回收2Call尋找價位 <> 保證金回收2Call尋找價位ComboBox.Text Then bool變了 = True
        If 保證金回收2Put尋找價位 <> 保證金回收2Put尋找價位ComboBox.Text Then bool變了 = True
        If 保證金回收2Call尋找口數 <> 保證金回收2Call尋找口數NumericUpDown.Value Then bool變了 = True
        If 保證金回收2Put尋找口數 <> 保證金回收2Put尋找口數NumericUpDown.Value Then bool變了 = True
        If 保證金回收2Call尋找秒數 <> 保證金回收2Call尋找秒數NumericUpDown.Value Then bool變了 = True
        If 保證金回收2Put尋找秒數 <> 保證金回收2Put尋找秒數NumericUpDown.Value Then bool變了 = True
        If 保證金回收2日盤刪單秒數 <> 保證金回收2日盤刪單秒數NumericUpDown.Value Then bool變了 = True
        If 保證金回收2日盤刪單 <> 保證金回收2日盤刪單CheckBox.Checked Then bool變了 = True
        If 保證金回收2不下總量低於 <> 保證金回收2不下總量低於NumericUpDown.Value Then bool變了 = True
        If 保證金回收2雙方差距小口數 <> 保證金回收2雙方差距小口數NumericUpDown.Value Then bool變了 = True
        If 保證金回收2智能下單 <> 保證金回收2智能下單CheckBox.Checked Then bool變了 = True
        If 保證金回收2餘額低於 <> 保證金回收2餘額低於NumericUpDown.Value Then bool變了 = True
        If 保證金回收2停買Call <> 保證金回收2停買CallCheckBox.Checked Then bool變了 = True
        If 保證金回收2停買Put <> 保證金回收2停買PutCheckBox.Checked Then bool變了 = True
        If 保證金回收2停買Call口數 <> 保證金回收2停買Call口數NumericUpDown.Value Then bool變了 = True
        If 保證金回收2停買Put口數 <> 保證金回收2停買Put口數NumericUpDown.Value Then bool變了 = True
        If 保證金回收2餘額低於RB <> 保證金回收2餘額低於RadioButton.Checked Then bool變了 = True
        If 保證金回收2餘額低於趴RB <> 保證金回收2餘額低於趴RadioButton.Checked Then bool變了 = True
        If 保證金回收2餘額低於趴 <> 保證金回收2餘額低於趴NumericUpDown.Value Then bool變了 = True
        If 保證金回收2重啟總開關狀態 <> 保證金回收2重啟總開關狀態ComboBox.Text Then bool變了 = True

        ' Red marks unapplied edits. Setting ForeColor to Nothing returns the button to its
        ' default colour.
        If bool變了 Then
            保證金回收2ApplyButton.ForeColor = Color.Red
        Else
            保證金回收2ApplyButton.ForeColor = Nothing
        End If
    End Sub


    ''' <summary>
    ''' At most one order is removed per tick, because each Delete call is followed by Exit Sub.
    ''' Further overdue orders wait for later ticks.
    ''' </summary>
    Private Sub 保證金回收2Timer_Tick(sender As Object, e As EventArgs) Handles 保證金回收2Timer.Tick
        If OrderStatusDataGridView.RowCount > 0 Then
            Dim day_market_open As Boolean
            Dim night_market_open As Boolean
            ' The day window is 08:45:00 to 13:45:00 inclusive. The night window runs from
            ' 15:00:00 past midnight to 05:00:00.
            If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("08:45:00") AndAlso
                TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("13:45:00") Then
                day_market_open = True
                night_market_open = False
            ElseIf TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("15:00:00") OrElse
                TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("05:00:00") Then
                night_market_open = True
                day_market_open = False
            Else
                ' Outside both windows (13:45 to 15:00 and 05:00 to 08:45), no order is deleted.
                day_market_open = False
                night_market_open = False
            End If

            ' Rows are scanned from the top, so the first qualifying row wins each tick.
            For i = 0 To OrderStatusDataGridView.RowCount - 1
                Dim 下單者 As String = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("下單者O"))
                Dim 委託書號 As String = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("委託書號O"))
                Dim 刪 As String = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("刪O"))
                ' The row's own order time gives a second deadline alongside the strategy's last
                ' recorded order time.
                Dim 委託時間 As Date = ParseLogTime(SafeCellString(OrderStatusDataGridView.Rows(i).Cells("委託時間O")))
                ' Only rows whose 刪 cell reads exactly "刪" are considered. The owner text must
                ' match "保證金回收2_Call尋找" or "保證金回收2_Put尋找" exactly.
                If 刪 = "刪" Then
                    If 下單者 = "保證金回收2_Call尋找" Then
                        If day_market_open Then
                            If 保證金回收2日盤刪單 Then
                                ' Either deadline is enough. With 30 seconds and a row time of
                                ' 09:00:00, the order goes at the first tick at or after 09:00:30,
                                ' or earlier if the strategy's recorded time plus 30 seconds has
                                ' already passed.
                                If Now >= 保證金回收2.委託時間_Call尋找.AddSeconds(保證金回收2日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(保證金回收2日盤刪單秒數) Then
                                    Delete(委託書號, 下單者)
                                    Exit Sub
                                End If
                            End If
                        ElseIf night_market_open Then
                            ' The night window is gated by the same 日盤刪單 flag and seconds as the
                            ' day window.
                            If 保證金回收2日盤刪單 Then
                                If Now >= 保證金回收2.委託時間_Call尋找.AddSeconds(保證金回收2日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(保證金回收2日盤刪單秒數) Then
                                    Delete(委託書號, 下單者)
                                    Exit Sub
                                End If
                            End If
                        End If
                    ElseIf 下單者 = "保證金回收2_Put尋找" Then
                        ' The Put branch mirrors the Call branch but uses the strategy's
                        ' 委託時間_Put尋找 timestamp.
                        If day_market_open Then
                            If 保證金回收2日盤刪單 Then
                                If Now >= 保證金回收2.委託時間_Put尋找.AddSeconds(保證金回收2日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(保證金回收2日盤刪單秒數) Then
                                    Delete(委託書號, 下單者)
                                    Exit Sub
                                End If
                            End If
                        ElseIf night_market_open Then
                            If 保證金回收2日盤刪單 Then
                                If Now >= 保證金回收2.委託時間_Put尋找.AddSeconds(保證金回收2日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(保證金回收2日盤刪單秒數) Then
                                    Delete(委託書號, 下單者)
                                    Exit Sub
                                End If
                            End If
                        End If
                    End If
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Selected indexes depend on the order of each combo's item list. Handlers are attached only
    ''' after these defaults are set, so these assignments trigger no colour check.
    ''' </summary>
    Public Sub 保證金回收2畫面預設()
        保證金回收2重啟總開關狀態ComboBox.SelectedIndex = 2
        保證金回收2Call尋找檔位ComboBox.SelectedIndex = 10
        保證金回收2Put尋找檔位ComboBox.SelectedIndex = 10
        保證金回收2Call尋找價位ComboBox.SelectedIndex = 2
        保證金回收2Put尋找價位ComboBox.SelectedIndex = 2
        保證金回收2初始委派()
    End Sub
    ''' <summary>
    ''' Turning smart ordering on clears and locks both 尋找 boxes. Turning it off only unlocks them
    ''' and leaves them unchecked.
    ''' </summary>
    Private Sub 保證金回收2智能下單CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 保證金回收2智能下單CheckBox.CheckedChanged
        If 保證金回收2智能下單CheckBox.Checked Then
            保證金回收2Call尋找CheckBox.Checked = False
            保證金回收2Put尋找CheckBox.Checked = False
            保證金回收2Call尋找CheckBox.Enabled = False
            保證金回收2Put尋找CheckBox.Enabled = False
        Else
            保證金回收2Call尋找CheckBox.Enabled = True
            保證金回收2Put尋找CheckBox.Enabled = True
        End If
    End Sub

    Private Sub CP比值平衡法總開關CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles CP比值平衡法總開關CheckBox.CheckedChanged
    End Sub
    ''' <summary>
    ''' 買權比例 is a local copy of the caller's ratio, handed unchanged to each CP比值平衡法判斷fun call.
    ''' </summary>
    Public Sub CP比值平衡法sub(ByVal 原始買權比例 As Decimal, 原始點數C As Double, 原始點數P As Double)

        Dim 買權比例 As Decimal = 原始買權比例

        If CP比值平衡法口數失衡 Then

            ' IIf evaluates both account objects before picking one, so both must be readable even
            ' when only one is used.
            Dim CP比值平衡法在用帳務可動用金額 As Double = IIf(Not 虛擬checkbox, 實際帳務.可動用金額, 虛擬帳務.可動用金額)
            Dim CP比值平衡法在用帳務權益總值 As Double = IIf(Not 虛擬checkbox, 實際帳務.權益總值, 虛擬帳務.權益總值)

            ' The threshold is percent times equity, converted to Integer. With equity 1,000,000
            ' and 30%, it is 300,000, and the buyback path runs only while available funds are
            ' below that.
            Dim 保證金不足 As Integer = 0.01 * CP比值平衡法保證金不足趴 * CP比值平衡法在用帳務權益總值

            If CP比值平衡法在用帳務可動用金額 < 保證金不足 Then
                ' An 8-second cooldown measured from the last imbalance order keeps repeated calls
                ' from sending a stream of orders.
                If Now >= CP比值平衡法.委託時間_口數失衡.AddSeconds(8) Then

                    Dim Call口數 As Integer
                    ' Quantities are parsed from the text boxes, and unparsable text counts as 0.
                    If Not Int32.TryParse(CallQtyTextBox.Text, Call口數) Then Call口數 = 0
                    Dim Put口數 As Integer
                    If Not Int32.TryParse(PutQtyTextBox.Text, Put口數) Then Put口數 = 0

                    If Call口數 < 0 Then
                        Call口數 = 1
                    End If
                    If Put口數 < 0 Then
                        Put口數 = 1
                    End If

                    ' Both quantities must be non-zero, and the larger must exceed four times the
                    ' smaller. For example, C=9 and P=2 qualifies (9 > 8), while C=8 and P=2 does
                    ' not, and equal quantities never do.
                    If Call口數 <> 0 AndAlso Put口數 <> 0 AndAlso Math.Max(Call口數, Put口數) > Math.Min(Call口數, Put口數) * 4 Then
                        Dim 口數失衡的口數大邊 As String = If(Call口數 > Put口數, "C", "P")

                        Dim 費用 As String = 最價外庫存(口數失衡的口數大邊)

                        writeLog("CP比值平衡法口數失衡 找到最價外賣方庫存平倉 代碼=" & 費用 _
                                 & " call淨口數=" & Call口數 _
                                 & " put淨口數=" & Put口數 _
                                 & " CallQtyTextBox.Text=" & CallQtyTextBox.Text _
                                 & " PutQtyTextBox.Text=" & PutQtyTextBox.Text, False)

                        ' The returned code must be non-blank and at least 10 characters long;
                        ' otherwise nothing is ordered and the cooldown does not restart.
                        If Not String.IsNullOrWhiteSpace(費用) AndAlso 費用.Length >= 10 Then
                            Dim 備註 As String = "CP比值平衡法_口數失衡"
                            Dim 委託價 As Decimal = CheckOPOrderPrice("B", 費用, "中間偏易價")
                            ' The timestamp is set just before the order is sent, which starts the
                            ' next 8-second cooldown.
                            CP比值平衡法.委託時間_口數失衡 = Now
                            ' Buys one lot on the larger side. Characters 4 through 8 of the code
                            ' are converted to an integer for the strike argument, and CInt throws
                            ' if they are not numeric.
                            Order(Not SimOrderCheckBox.Checked, "B", 1, 口數失衡的口數大邊, CInt(Mid(費用, 4, 5)), 委託價, "R", 費用, 備註)
                        End If
                    End If
                End If
            End If
        End If

        ' Three-stage mode tries stage 3, then 2, then 1, stopping at the first call that returns
        ' True.
        If CP比值平衡法三階段 Then
            Dim has_sell As Boolean = False
            has_sell = CP比值平衡法判斷fun(買權比例, 3, False, 原始點數C, 原始點數P)
            If has_sell = False Then
                has_sell = CP比值平衡法判斷fun(買權比例, 2, False, 原始點數C, 原始點數P)
            End If
            If has_sell = False Then
                has_sell = CP比值平衡法判斷fun(買權比例, 1, False, 原始點數C, 原始點數P)
            End If
        ElseIf CP比值平衡法全階段 Then
            ' Full mode runs stages 1, 2 and 3 in order, whatever each returns.
            CP比值平衡法判斷fun(買權比例, 1, False, 原始點數C, 原始點數P)
            CP比值平衡法判斷fun(買權比例, 2, False, 原始點數C, 原始點數P)
            CP比值平衡法判斷fun(買權比例, 3, False, 原始點數C, 原始點數P)
        ElseIf CP比值平衡法AI智能 Then
            ' AI mode runs only stage 1, passing True for the third argument.
            CP比值平衡法判斷fun(買權比例, 1, True, 原始點數C, 原始點數P)
        End If

    End Sub
End Class
