Imports System.IO
Imports System.Reflection

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "欄寬與分隔線"
    ''' <summary>
    ''' conf\&lt;grid name&gt;Widths.txt holds the column widths, comma separated, in column order.
    ''' </summary>
    Public Sub LoadColumnWidths(dgv As DataGridView)
        ' Each grid gets its own width file, named from the grid's Name property.
        Dim p As String = Path.Combine(mydocpath, "conf", dgv.Name & "Widths.txt")
        If Not File.Exists(p) Then Exit Sub
        Dim w() As String = File.ReadAllText(p, System.Text.Encoding.UTF8).Split(","c)
        ' The loop stops at the shorter of the two counts. A file with 3 values for a 5-column
        ' grid sets only columns 0 to 2, and values beyond the last column are ignored.
        For i As Integer = 0 To Math.Min(w.Length, dgv.Columns.Count) - 1
            Dim width As Integer
            ' Blank, non-numeric, zero or negative entries are skipped instead of raising. For
            ' example, "80,,abc,120" sets only columns 0 and 3, and the others keep their current
            ' widths.
            If Integer.TryParse(w(i), width) AndAlso width > 0 Then dgv.Columns(i).Width = width
        Next
    End Sub

    Public Sub SaveColumnWidths(dgv As DataGridView)
        ' Columns are enumerated in index order, which is the order LoadColumnWidths reads the
        ' values back in.
        Dim w = dgv.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.Width.ToString())
        ' The whole file is replaced on each save. Nothing here creates conf, so that folder must
        ' already exist.
        File.WriteAllText(Path.Combine(mydocpath, "conf", dgv.Name & "Widths.txt"), String.Join(",", w), System.Text.Encoding.UTF8)
    End Sub

    Public Sub LoadSplitterDistance()
        Dim p As String = Path.Combine(mydocpath, "conf", "SplitterDistance.txt")
        Dim d As Integer
        ' AndAlso short-circuits, so the file is read only when it exists. A missing file,
        ' unparsable text or a value of 0 or less leaves the current splitter distance untouched.
        If File.Exists(p) AndAlso Integer.TryParse(File.ReadAllText(p, System.Text.Encoding.UTF8), d) AndAlso d > 0 Then
            SplitContainer1.SplitterDistance = d
        End If
    End Sub

    Public Sub SaveSplitterDistance()
        ' Stores the bare integer text that LoadSplitterDistance parses back.
        File.WriteAllText(Path.Combine(mydocpath, "conf", "SplitterDistance.txt"), SplitContainer1.SplitterDistance.ToString(), System.Text.Encoding.UTF8)
    End Sub
#End Region

#Region "雙緩衝"
    ''' <summary>
    ''' DoubleBuffered is protected on Control, so it is set through reflection.
    ''' </summary>
    Public Sub SetDoubleBuffered(ctl As Control, value As Boolean)
        ' The property is looked up on Control itself, so the same PropertyInfo works for any
        ' derived control passed in. Only that control is changed, not its children.
        GetType(Control).GetProperty("DoubleBuffered", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(ctl, value, Nothing)
    End Sub

    ''' <summary>
    ''' The three typed overloads only narrow the parameter type and forward to SetDoubleBuffered,
    ''' so they all behave the same.
    ''' </summary>
    Public Sub SetDoubleBuffered_TabControl(ctl As TabControl, value As Boolean)
        SetDoubleBuffered(ctl, value)
    End Sub

    Public Sub SetDoubleBuffered_TabPage(ctl As TabPage, value As Boolean)
        SetDoubleBuffered(ctl, value)
    End Sub

    Public Sub SetDoubleBuffered_Panel(ctl As Panel, value As Boolean)
        SetDoubleBuffered(ctl, value)
    End Sub
#End Region

#Region "記錄與計時"
    ''' <summary>
    ''' One line per milestone (start, warm-up reached, order stops) in Log\SimpleLog.txt.
    ''' </summary>
    Public Sub writeSimpleLog(str As String)
        ' Any exception is swallowed. A failed write loses that line but never interrupts the
        ' caller.
        Try
            ' CreateDirectory does nothing when Log already exists, so calling it on every write
            ' only costs a check.
            Directory.CreateDirectory(Path.Combine(mydocpath, "Log"))
            ' Each line is the timestamp, two spaces, the text and CRLF. AppendAllText creates the
            ' file on first use.
            File.AppendAllText(Path.Combine(mydocpath, "Log", "SimpleLog.txt"), Now.ToString("yyyy/MM/dd HH:mm:ss") & "  " & str & vbCrLf, System.Text.Encoding.UTF8)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs every second on a thread-pool thread and keeps the current time text.
    ''' </summary>
    Private Sub TimerCallback(state As Object)
        ' Only a string field is assigned here and no control is touched, so the thread-pool
        ' callback needs no Invoke onto the UI thread.
        CurrentTimeLog = Now.ToString("yyyy/MM/dd HH:mm:ss")
    End Sub

    ''' <summary>
    ''' Names the watch rows in the order UpdateWatch fills them.
    ''' </summary>
    Public Sub AddToWatch()
        ' This guard makes repeated calls add nothing, so the grid keeps exactly the 27 rows
        ' listed below.
        If WatchForm.DataGridView1.RowCount > 0 Then Exit Sub
        For Each item As String In {"Call總點數 大1", "Call總點數 大2", "Call總點數 小1", "Call總點數 小2",
                                    "Put總點數 大1", "Put總點數 大2", "Put總點數 小1", "Put總點數 小2",
                                    "保證金回收 Call大1", "保證金回收 Call大2", "保證金回收 Call大3", "保證金回收 Put大1", "保證金回收 Put大2", "保證金回收 Put大3",
                                    "保證金回收2 Call尋找", "保證金回收2 Put尋找", "CP比值平衡法 不介於1", "CP比值平衡法 不介於2", "CP比值平衡法 不介於3",
                                    "雙賣建倉 委託時間", "雙賣建倉 預約時間1", "雙賣建倉 預約時間2", "穩步清倉 委託時間", "穩步清倉 預約時間1", "穩步清倉 預約時間2",
                                    "穩步清倉 獲利虧損達到初始時間", "穩步清倉 獲利虧損達到持續秒數"}
            ' The value column starts empty and is filled later by row position. Reordering or
            ' inserting names here changes which value appears beside which name.
            WatchForm.DataGridView1.Rows.Add(item, "")
        Next
    End Sub
#End Region

#Region "設定與參數檔"
    ''' <summary>
    ''' The default combo index is set before the handlers are wired, so that first selection does
    ''' not run 設定ApplyColorChange. AddHandler does not check for duplicates, so a second call would
    ''' attach every handler twice.
    ''' </summary>
    Public Sub 設定畫面預設()
        設定啟用自動記錄ComboBox.SelectedIndex = 0
        加入變更事件(AddressOf 設定ApplyColorChange, 設定暖機時間秒NumericUpDown, 設定組拆單間隔秒數NumericUpDown, 設定價平是否置中CheckBox, 設定開盤不下分NumericUpDown, 設定定時重啟CheckBox,
              設定定時啟動時間DateTimePicker, 設定委託回報CheckBox, 設定成交回報CheckBox, 設定T報價及權益總值CheckBox, 設定庫存回報CheckBox, 設定策略名稱TextBox,
              設定發訊間距NumericUpDown, 設定存圖路徑TextBox, 設定GS紀錄秒數NumericUpDown, 設定顯示保證金回收CheckBox, 設定顯示保證金回收2CheckBox,
              設定顯示Call總點數管控CheckBox, 設定顯示Put總點數管控CheckBox, 設定顯示點數試算CheckBox, 設定顯示CP比值平衡法CheckBox, 設定顯示雙賣建倉CheckBox,
              設定顯示雙買建倉CheckBox, 設定顯示穩步清倉CheckBox, 設定顯示指定清倉1CheckBox, 設定顯示指定清倉2CheckBox, 設定顯示指定清倉3CheckBox, 設定顯示花式下單CheckBox,
              設定顯示花式下單2CheckBox, 設定顯示加碼策略CheckBox, 設定顯示減碼策略CheckBox, 設定顯示閃電清倉CheckBox, 設定顯示加碼策略2CheckBox, 設定顯示減碼策略2CheckBox,
              設定時間價值取樣秒NumericUpDown, 設定時間價值取樣次NumericUpDown, 設定時間價值延遲秒NumericUpDown, 設定啟用自動記錄ComboBox, 設定紀錄間距NumericUpDown,
              設定刪單秒數NumericUpDown, 設定結算日停止監盤DateTimePicker, 設定停止下單分NumericUpDown, 設定重啟程式分NumericUpDown,
              設定強制發通知時間1DateTimePicker, 設定強制發通知時間2DateTimePicker, 設定強制發通知時間3DateTimePicker, 設定強制發通知時間4DateTimePicker)
    End Sub

    ''' <summary>
    ''' OrElse stops at the first field that differs from its control. Both the Checked state and
    ''' the Value of the date pickers count, so ticking a picker without changing its time still
    ''' turns Apply red.
    ''' </summary>
    Public Sub 設定ApplyColorChange(sender As Object, e As EventArgs)
        Dim 變了 As Boolean = 設定.暖機時間秒 <> 設定暖機時間秒NumericUpDown.Value OrElse
            設定.組拆單間隔秒數 <> 設定組拆單間隔秒數NumericUpDown.Value OrElse
            設定.價平是否自動置中 <> 設定價平是否置中CheckBox.Checked OrElse
            設定.開盤不下分 <> 設定開盤不下分NumericUpDown.Value OrElse
            設定.定時重啟 <> 設定定時重啟CheckBox.Checked OrElse
            設定.定時啟動時間 <> 設定定時啟動時間DateTimePicker.Value OrElse
            設定.發送委託回報 <> 設定委託回報CheckBox.Checked OrElse
            設定.發送成交回報 <> 設定成交回報CheckBox.Checked OrElse
            設定.發送T字報價 <> 設定T報價及權益總值CheckBox.Checked OrElse
            設定.發送庫存回報 <> 設定庫存回報CheckBox.Checked OrElse
            設定.策略名稱 <> 設定策略名稱TextBox.Text OrElse
            設定.發訊間距 <> 設定發訊間距NumericUpDown.Value OrElse
            設定.存圖路徑 <> 設定存圖路徑TextBox.Text OrElse
            設定.GS紀錄秒數 <> 設定GS紀錄秒數NumericUpDown.Value OrElse
            設定.顯示保證金回收 <> 設定顯示保證金回收CheckBox.Checked OrElse
            設定.顯示保證金回收2 <> 設定顯示保證金回收2CheckBox.Checked OrElse
            設定.顯示Call總點數管控 <> 設定顯示Call總點數管控CheckBox.Checked OrElse
            設定.顯示Put總點數管控 <> 設定顯示Put總點數管控CheckBox.Checked OrElse
            設定.顯示點數試算 <> 設定顯示點數試算CheckBox.Checked OrElse
            設定.顯示CP比值平衡法 <> 設定顯示CP比值平衡法CheckBox.Checked OrElse
            設定.顯示雙賣建倉 <> 設定顯示雙賣建倉CheckBox.Checked OrElse
            設定.顯示雙買建倉 <> 設定顯示雙買建倉CheckBox.Checked OrElse
            設定.顯示穩步清倉 <> 設定顯示穩步清倉CheckBox.Checked OrElse
            設定.顯示指定清倉1 <> 設定顯示指定清倉1CheckBox.Checked OrElse
            設定.顯示指定清倉2 <> 設定顯示指定清倉2CheckBox.Checked OrElse
            設定.顯示指定清倉3 <> 設定顯示指定清倉3CheckBox.Checked OrElse
            設定.顯示花式下單 <> 設定顯示花式下單CheckBox.Checked OrElse
            設定.顯示花式下單2 <> 設定顯示花式下單2CheckBox.Checked OrElse
            設定.顯示加碼策略 <> 設定顯示加碼策略CheckBox.Checked OrElse
            設定.顯示減碼策略 <> 設定顯示減碼策略CheckBox.Checked OrElse
            設定.顯示閃電清倉 <> 設定顯示閃電清倉CheckBox.Checked OrElse
            設定.顯示加碼策略2 <> 設定顯示加碼策略2CheckBox.Checked OrElse
            設定.顯示減碼策略2 <> 設定顯示減碼策略2CheckBox.Checked OrElse
            設定.時間價值取樣秒 <> 設定時間價值取樣秒NumericUpDown.Value OrElse
            設定.時間價值取樣次 <> 設定時間價值取樣次NumericUpDown.Value OrElse
            設定.時間價值延遲秒 <> 設定時間價值延遲秒NumericUpDown.Value OrElse
            設定.啟用自動記錄 <> 設定啟用自動記錄ComboBox.Text OrElse
            設定.紀錄間距 <> 設定紀錄間距NumericUpDown.Value OrElse
            設定.刪單秒數 <> 設定刪單秒數NumericUpDown.Value OrElse
            設定.結算日停止監盤 <> 設定結算日停止監盤DateTimePicker.Checked OrElse
            設定.結算日停止監盤時間 <> 設定結算日停止監盤DateTimePicker.Value OrElse
            設定.停止下單分 <> 設定停止下單分NumericUpDown.Value OrElse
            設定.重啟程式分 <> 設定重啟程式分NumericUpDown.Value OrElse
            設定.強制發通知1 <> 設定強制發通知時間1DateTimePicker.Checked OrElse
            設定.強制發通知2 <> 設定強制發通知時間2DateTimePicker.Checked OrElse
            設定.強制發通知3 <> 設定強制發通知時間3DateTimePicker.Checked OrElse
            設定.強制發通知4 <> 設定強制發通知時間4DateTimePicker.Checked OrElse
            設定.強制發通知時間1 <> 設定強制發通知時間1DateTimePicker.Value OrElse
            設定.強制發通知時間2 <> 設定強制發通知時間2DateTimePicker.Value OrElse
            設定.強制發通知時間3 <> 設定強制發通知時間3DateTimePicker.Value OrElse
            設定.強制發通知時間4 <> 設定強制發通知時間4DateTimePicker.Value
        設定ApplyButton.ForeColor = If(變了, Color.Red, Nothing)
    End Sub

    ''' <summary>
    ''' Wires each control's change event (by its kind) to an ApplyColorChange handler.
    ''' </summary>
    Private Sub 加入變更事件(handler As EventHandler, ParamArray ctrls() As Control)
        ' Controls are matched by type. A control of any other type (a Label, for example) gets no
        ' handler and raises no error.
        For Each c As Control In ctrls
            If TypeOf c Is CheckBox Then AddHandler DirectCast(c, CheckBox).CheckedChanged, handler
            If TypeOf c Is RadioButton Then AddHandler DirectCast(c, RadioButton).CheckedChanged, handler
            If TypeOf c Is NumericUpDown Then AddHandler DirectCast(c, NumericUpDown).ValueChanged, handler
            If TypeOf c Is DateTimePicker Then AddHandler DirectCast(c, DateTimePicker).ValueChanged, handler
            If TypeOf c Is ComboBox Then AddHandler DirectCast(c, ComboBox).SelectedValueChanged, handler
            ' TextChanged fires on every keystroke, so the Apply colour updates while the user
            ' types.
            If TypeOf c Is TextBox Then AddHandler c.TextChanged, handler
        Next
    End Sub

    ''' <summary>
    ''' The value a setting control stands for, as the setup files hold it.
    ''' </summary>
    Private Shared Function 控制項值(c As Control) As String
        ' CStr of a Boolean gives "True" or "False", which CBool in 設控制項值 parses back. Numbers and
        ' dates are formatted with the current culture, so a round trip holds only under the same
        ' culture.
        If TypeOf c Is CheckBox Then Return CStr(DirectCast(c, CheckBox).Checked)
        If TypeOf c Is RadioButton Then Return CStr(DirectCast(c, RadioButton).Checked)
        If TypeOf c Is NumericUpDown Then Return CStr(DirectCast(c, NumericUpDown).Value)
        ' Only Value is kept. A picker's Checked state is not part of this text.
        If TypeOf c Is DateTimePicker Then Return CStr(DirectCast(c, DateTimePicker).Value)
        ' ComboBox, TextBox and every other control fall back to Text.
        Return c.Text
    End Function

    ''' <summary>
    ''' This is the inverse of 控制項值. CBool, CDec and CDate raise on text they cannot convert, and
    ''' NumericUpDown.Value raises when the number is outside Minimum to Maximum, so callers must
    ''' expect exceptions.
    ''' </summary>
    Private Shared Sub 設控制項值(c As Control, value As String)
        If TypeOf c Is CheckBox Then
            DirectCast(c, CheckBox).Checked = CBool(value)
        ElseIf TypeOf c Is RadioButton Then
            DirectCast(c, RadioButton).Checked = CBool(value)
        ElseIf TypeOf c Is NumericUpDown Then
            DirectCast(c, NumericUpDown).Value = CDec(value)
        ElseIf TypeOf c Is DateTimePicker Then
            DirectCast(c, DateTimePicker).Value = CDate(value)
        Else
            c.Text = value
        End If
    End Sub

    ''' <summary>
    ''' Preset names stored by SAVE AS for a strategy tab (conf\para\&lt;strategy&gt;_&lt;name&gt;.txt).
    ''' </summary>
    Public Function 參數檔名稱(策略 As String) As String()
        Dim folder As String = Path.Combine(mydocpath, "conf", "para")
        ' A missing para folder yields an empty list instead of an exception.
        If Not Directory.Exists(folder) Then Return {}
        ' Substring removes the strategy name and the underscore. For example, 指定清倉1_早盤.txt listed
        ' for "指定清倉1" gives "早盤". Names are sorted with the default string comparison.
        Return Directory.GetFiles(folder, 策略 & "_*.txt").Select(Function(f) Path.GetFileNameWithoutExtension(f).Substring(策略.Length + 1)).OrderBy(Function(n) n).ToArray()
    End Function

    ''' <summary>
    ''' Saves (存) or loads a named preset through the strategy's 參數Save/參數Load, e.g. "Call總點數管控"
    ''' → Call總點數參數Save(myname, True), "指定清倉2" → 指定清倉參數Load(myname, False, 2).
    ''' </summary>
    Public Sub 參數存取(策略 As String, myname As String, 存 As Boolean)
        ' The method name is assembled as text and resolved by late binding, so a misspelled or
        ' renamed 參數Save or 參數Load method fails only at run time.
        Dim 方法 As String = If(存, "參數Save", "參數Load")
        If 策略.StartsWith("指定清倉") Then
            ' Substring(4) drops the four characters 指定清倉, leaving the rule number. The 存 flag is
            ' passed as the second argument to both Save and Load, so Load always receives False
            ' there.
            CallByName(Me, "指定清倉" & 方法, CallType.Method, myname, 存, CInt(策略.Substring(4)))
        Else
            ' Replace removes every occurrence of 管控, and names without it pass through unchanged.
            ' For example, "花式下單" loads through 花式下單參數Load(myname, False), and False there means
            ' the named preset file rather than FlowerOrderSetup.txt.
            CallByName(Me, 策略.Replace("管控", "") & 方法, CallType.Method, myname, 存)
        End If
    End Sub
#End Region
End Class
