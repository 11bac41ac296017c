' Moves the general settings between the form's controls, the shared 設定 object and comma-separated
' text files under mydocpath\conf. 設定參數Save reads every control into 設定 and builds one record of
' 51 fields. It resets the timers, shows or hides each strategy tab in TabControl2, and writes the
' record to MySetup0.txt, plus a named copy when asked. 設定參數Load reads a record back into the
' controls by position and then always calls 設定參數Save, so 設定, the tabs and MySetup0.txt match what
' was loaded. If googleSheetSet.dat exists, Load then starts the sheet timer with a randomised
' interval.
Option Strict Off
Option Explicit On

Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' myname only names the copy in conf\para and is used only when save is True. With save False,
    ''' only 設定, the UI and MySetup0.txt are refreshed, which is how Load and the Apply button call
    ''' it.
    ''' </summary>
    Sub 設定參數Save(ByVal myname As String, save As Boolean)
        writeLog("設定參數Save  myname=" & myname & "  save=" & save, False)

        設定存圖路徑TextBox.Text = Trim(設定存圖路徑TextBox.Text)
        ' Removes a single trailing backslash from the image path after trimming, so "D:\pic\" is
        ' stored as "D:\pic".
        If Strings.Right(設定存圖路徑TextBox.Text, 1) = "\" Then
            設定存圖路徑TextBox.Text = 設定存圖路徑TextBox.Text.Substring(0, 設定存圖路徑TextBox.TextLength - 1)
        End If

        ' s collects the fields in a fixed order, each followed by a comma. 設定參數Load reads them
        ' back by index 0 to 50, so adding or moving a field here means changing the same index
        ' there.
        Dim s As String = ""

        設定.暖機時間秒 = Convert.ToInt32(設定暖機時間秒NumericUpDown.Value)
        s = s & 設定.暖機時間秒 & ","

        設定.組拆單間隔秒數 = Convert.ToInt32(設定組拆單間隔秒數NumericUpDown.Value)
        s = s & 設定.組拆單間隔秒數 & ","

        設定.價平是否自動置中 = 設定價平是否置中CheckBox.Checked
        ' Booleans are written as "True" or "False" by string concatenation, and Load turns them
        ' back into Boolean through implicit conversion under Option Strict Off.
        s = s & 設定.價平是否自動置中 & ","

        設定.開盤不下分 = Convert.ToInt32(設定開盤不下分NumericUpDown.Value)
        s = s & 設定.開盤不下分 & ","

        設定.定時重啟 = 設定定時重啟CheckBox.Checked
        s = s & 設定.定時重啟 & ","

        設定.定時啟動時間 = 設定定時啟動時間DateTimePicker.Value
        ' The date is written with VB's default Date-to-string conversion. Load parses it back by
        ' implicit conversion, so the stored form depends on the current culture.
        s = s & 設定.定時啟動時間 & ","

        設定.發送委託回報 = 設定委託回報CheckBox.Checked
        s = s & 設定.發送委託回報 & ","

        設定.發送成交回報 = 設定成交回報CheckBox.Checked
        s = s & 設定.發送成交回報 & ","

        設定.發送T字報價 = 設定T報價及權益總值CheckBox.Checked
        s = s & 設定.發送T字報價 & ","

        設定.發送庫存回報 = 設定庫存回報CheckBox.Checked
        s = s & 設定.發送庫存回報 & ","

        設定策略名稱TextBox.Text = Replace(設定策略名稱TextBox.Text, ",", "，")
        設定.策略名稱 = 設定策略名稱TextBox.Text
        s = s & 設定.策略名稱 & ","

        設定.發訊間距 = Convert.ToInt32(設定發訊間距NumericUpDown.Value)
        s = s & 設定.發訊間距 & ","
        ' The value is in minutes and the timer wants milliseconds, so 5 gives 5 × 60 × 1000 =
        ' 300000.
        TGSendTimer.Interval = 設定.發訊間距 * 60 * 1000

        設定存圖路徑TextBox.Text = Replace(設定存圖路徑TextBox.Text, ",", "")
        設定.存圖路徑 = 設定存圖路徑TextBox.Text
        s = s & 設定.存圖路徑 & ","

        設定.GS紀錄秒數 = Convert.ToInt32(設定GS紀錄秒數NumericUpDown.Value)
        s = s & 設定.GS紀錄秒數 & ","

        設定.顯示保證金回收 = 設定顯示保證金回收CheckBox.Checked
        s = s & 設定.顯示保證金回收 & ","

        設定.顯示保證金回收2 = 設定顯示保證金回收2CheckBox.Checked
        s = s & 設定.顯示保證金回收2 & ","

        設定.顯示Call總點數管控 = 設定顯示Call總點數管控CheckBox.Checked
        s = s & 設定.顯示Call總點數管控 & ","

        設定.顯示Put總點數管控 = 設定顯示Put總點數管控CheckBox.Checked
        s = s & 設定.顯示Put總點數管控 & ","

        設定.顯示點數試算 = 設定顯示點數試算CheckBox.Checked
        s = s & 設定.顯示點數試算 & ","

        設定.顯示CP比值平衡法 = 設定顯示CP比值平衡法CheckBox.Checked
        s = s & 設定.顯示CP比值平衡法 & ","

        設定.顯示雙賣建倉 = 設定顯示雙賣建倉CheckBox.Checked
        s = s & 設定.顯示雙賣建倉 & ","

        設定.顯示雙買建倉 = 設定顯示雙買建倉CheckBox.Checked
        s = s & 設定.顯示雙買建倉 & ","

        設定.顯示穩步清倉 = 設定顯示穩步清倉CheckBox.Checked
        s = s & 設定.顯示穩步清倉 & ","

        設定.顯示指定清倉1 = 設定顯示指定清倉1CheckBox.Checked
        s = s & 設定.顯示指定清倉1 & ","

        設定.顯示指定清倉2 = 設定顯示指定清倉2CheckBox.Checked
        s = s & 設定.顯示指定清倉2 & ","

        設定.顯示指定清倉3 = 設定顯示指定清倉3CheckBox.Checked
        s = s & 設定.顯示指定清倉3 & ","

        設定.顯示花式下單 = 設定顯示花式下單CheckBox.Checked
        s = s & 設定.顯示花式下單 & ","

        設定.顯示花式下單2 = 設定顯示花式下單2CheckBox.Checked
        s = s & 設定.顯示花式下單2 & ","

        設定.顯示加碼策略 = 設定顯示加碼策略CheckBox.Checked
        s = s & 設定.顯示加碼策略 & ","

        設定.顯示減碼策略 = 設定顯示減碼策略CheckBox.Checked
        s = s & 設定.顯示減碼策略 & ","

        設定.顯示閃電清倉 = 設定顯示閃電清倉CheckBox.Checked
        s = s & 設定.顯示閃電清倉 & ","

        設定.顯示加碼策略2 = 設定顯示加碼策略2CheckBox.Checked
        s = s & 設定.顯示加碼策略2 & ","

        設定.顯示減碼策略2 = 設定顯示減碼策略2CheckBox.Checked
        s = s & 設定.顯示減碼策略2 & ","

        設定.時間價值取樣秒 = Convert.ToInt32(設定時間價值取樣秒NumericUpDown.Value)
        s = s & 設定.時間價值取樣秒 & ","

        設定.時間價值取樣次 = Convert.ToInt32(設定時間價值取樣次NumericUpDown.Value)
        s = s & 設定.時間價值取樣次 & ","

        設定.時間價值延遲秒 = Convert.ToInt32(設定時間價值延遲秒NumericUpDown.Value)
        s = s & 設定.時間價值延遲秒 & ","

        設定.啟用自動記錄 = 設定啟用自動記錄ComboBox.Text
        s = s & 設定.啟用自動記錄 & ","

        設定.紀錄間距 = Convert.ToInt32(設定紀錄間距NumericUpDown.Value)
        s = s & 設定.紀錄間距 & ","

        設定.刪單秒數 = Convert.ToInt32(設定刪單秒數NumericUpDown.Value)
        s = s & 設定.刪單秒數 & ","

        設定.結算日停止監盤 = 設定結算日停止監盤DateTimePicker.Checked
        ' The DateTimePicker's Checked state and its Value are stored as two separate fields, 39
        ' and 40.
        s = s & 設定.結算日停止監盤 & ","

        設定.結算日停止監盤時間 = 設定結算日停止監盤DateTimePicker.Value
        s = s & 設定.結算日停止監盤時間 & ","

        設定.停止下單分 = Convert.ToInt32(設定停止下單分NumericUpDown.Value)
        s = s & 設定.停止下單分 & ","

        設定.重啟程式分 = Convert.ToInt32(設定重啟程式分NumericUpDown.Value)
        s = s & 設定.重啟程式分 & ","

        設定.強制發通知1 = 設定強制發通知時間1DateTimePicker.Checked
        s = s & 設定.強制發通知1 & ","

        設定.強制發通知2 = 設定強制發通知時間2DateTimePicker.Checked
        s = s & 設定.強制發通知2 & ","

        設定.強制發通知3 = 設定強制發通知時間3DateTimePicker.Checked
        s = s & 設定.強制發通知3 & ","

        設定.強制發通知4 = 設定強制發通知時間4DateTimePicker.Checked
        s = s & 設定.強制發通知4 & ","

        設定.強制發通知時間1 = 設定強制發通知時間1DateTimePicker.Value
        s = s & 設定.強制發通知時間1 & ","

        設定.強制發通知時間2 = 設定強制發通知時間2DateTimePicker.Value
        s = s & 設定.強制發通知時間2 & ","

        設定.強制發通知時間3 = 設定強制發通知時間3DateTimePicker.Value
        s = s & 設定.強制發通知時間3 & ","

        設定.強制發通知時間4 = 設定強制發通知時間4DateTimePicker.Value
        s = s & 設定.強制發通知時間4 & ","

        兩分鐘產出帳務Timer.Interval = 設定.紀錄間距 * 1000 * 60

        ' Each strategy flag set to False hides its tab, turns that strategy's master switch off
        ' and calls the strategy's own parameter save with an empty name and False. A hidden
        ' strategy is therefore not left switched on. A True flag only shows the tab again and
        ' leaves the switch unchanged.
        If 設定.顯示保證金回收 = False Then
            設定.HideTab("保證金回收", TabControl2)
            保證金回收總開關CheckBox.Checked = False
            保證金回收參數Save("", False)
        Else
            設定.ShowTab("保證金回收", TabControl2)
        End If

        If 設定.顯示保證金回收2 = False Then
            設定.HideTab("保證金回收2", TabControl2)
            保證金回收2總開關CheckBox.Checked = False
            保證金回收2參數Save("", False)
        Else
            設定.ShowTab("保證金回收2", TabControl2)
        End If

        ' Call總點數管控 and Put總點數管控 use their own save methods (Call總點數參數Save and Put總點數參數Save) and
        ' switches, following the same hide-and-disable pattern.
        If 設定.顯示Call總點數管控 = False Then
            設定.HideTab("Call總點數管控", TabControl2)
            Call總點數管控總開關CheckBox.Checked = False
            Call總點數參數Save("", False)
        Else
            設定.ShowTab("Call總點數管控", TabControl2)
        End If

        If 設定.顯示Put總點數管控 = False Then
            設定.HideTab("Put總點數管控", TabControl2)
            Put總點數管控總開關CheckBox.Checked = False
            Put總點數參數Save("", False)
        Else
            設定.ShowTab("Put總點數管控", TabControl2)
        End If

        ' 點數試算 has no master switch or parameter save here, so hiding it only removes the tab.
        If 設定.顯示點數試算 = False Then
            設定.HideTab("點數試算", TabControl2)
        Else
            設定.ShowTab("點數試算", TabControl2)
        End If

        ' The tab is looked up by the caption "C/P比值平衡法", which differs from the flag name and
        ' must match the tab's text.
        If 設定.顯示CP比值平衡法 = False Then
            設定.HideTab("C/P比值平衡法", TabControl2)
            CP比值平衡法總開關CheckBox.Checked = False
            CP比值平衡法參數Save("", False)
        Else
            設定.ShowTab("C/P比值平衡法", TabControl2)
        End If

        If 設定.顯示雙賣建倉 = False Then
            設定.HideTab("雙賣建倉", TabControl2)
            雙賣建倉總開關CheckBox.Checked = False
            雙賣建倉參數Save("", False)
        Else
            設定.ShowTab("雙賣建倉", TabControl2)
        End If

        If 設定.顯示雙買建倉 = False Then
            設定.HideTab("雙買建倉", TabControl2)
            雙買建倉總開關CheckBox.Checked = False
            雙買建倉參數Save("", False)
        Else
            設定.ShowTab("雙買建倉", TabControl2)
        End If

        If 設定.顯示穩步清倉 = False Then
            設定.HideTab("穩步清倉", TabControl2)
            穩步清倉總開關CheckBox.Checked = False
            穩步清倉參數Save("", False)
        Else
            設定.ShowTab("穩步清倉", TabControl2)
        End If

        ' The three 指定清倉 tabs share one save method, and the trailing 1, 2 or 3 picks which one.
        If 設定.顯示指定清倉1 = False Then
            設定.HideTab("指定清倉1", TabControl2)
            指定清倉1總開關CheckBox.Checked = False
            指定清倉參數Save("", False, 1)
        Else
            設定.ShowTab("指定清倉1", TabControl2)
        End If

        If 設定.顯示指定清倉2 = False Then
            設定.HideTab("指定清倉2", TabControl2)
            指定清倉2總開關CheckBox.Checked = False
            指定清倉參數Save("", False, 2)
        Else
            設定.ShowTab("指定清倉2", TabControl2)
        End If

        If 設定.顯示指定清倉3 = False Then
            設定.HideTab("指定清倉3", TabControl2)
            指定清倉3總開關CheckBox.Checked = False
            指定清倉參數Save("", False, 3)
        Else
            設定.ShowTab("指定清倉3", TabControl2)
        End If

        If 設定.顯示花式下單 = False Then
            設定.HideTab("花式下單法", TabControl2)
            花式下單總開關CheckBox.Checked = False
            花式下單參數Save("", False)
        Else
            設定.ShowTab("花式下單法", TabControl2)
        End If

        If 設定.顯示花式下單2 = False Then
            設定.HideTab("花式下單法2", TabControl2)
            花式下單2總開關CheckBox.Checked = False
            花式下單2參數Save("", False)
        Else
            設定.ShowTab("花式下單法2", TabControl2)
        End If

        If 設定.顯示加碼策略 = False Then
            設定.HideTab("加碼策略", TabControl2)
            加碼策略總開關CheckBox.Checked = False
            加碼策略參數Save("", False)
        Else
            設定.ShowTab("加碼策略", TabControl2)
        End If

        If 設定.顯示減碼策略 = False Then
            設定.HideTab("減碼策略", TabControl2)
            減碼策略總開關CheckBox.Checked = False
            減碼策略參數Save("", False)
        Else
            設定.ShowTab("減碼策略", TabControl2)
        End If

        If 設定.顯示閃電清倉 = False Then
            設定.HideTab("閃電清倉", TabControl2)
            閃電清倉總開關CheckBox.Checked = False
            閃電清倉參數Save("", False)
        Else
            設定.ShowTab("閃電清倉", TabControl2)
        End If

        If 設定.顯示加碼策略2 = False Then
            設定.HideTab("加碼策略2", TabControl2)
            加碼策略2總開關CheckBox.Checked = False
            加碼策略2參數Save("", False)
        Else
            設定.ShowTab("加碼策略2", TabControl2)
        End If

        If 設定.顯示減碼策略2 = False Then
            設定.HideTab("減碼策略2", TabControl2)
            減碼策略2總開關CheckBox.Checked = False
            減碼策略2參數Save("", False)
        Else
            設定.ShowTab("減碼策略2", TabControl2)
        End If

        ' Requests a redraw of TabControl2 after its set of tabs may have changed.
        TabControl2.Invalidate()

        writeLog("設定參數Save data=" & s, False)

        ' MySetup0.txt is rewritten on every call and is the file Load reads when ori is True.
        sfile.WriteAllTextSafe(IO.Path.Combine(mydocpath, "conf"), "MySetup0.txt", s, System.Text.Encoding.UTF8)

        If save Then
            Dim p = mydocpath & "\conf\para\" & myname & ".txt"
            ' The named copy goes to conf\para\<myname>.txt, the path Load reads when ori is
            ' False.
            sfile.WriteAllTextSafe(IO.Path.Combine(mydocpath, "conf", "para"), myname & ".txt", s, System.Text.Encoding.UTF8)

            Dim path = 設定.存圖路徑
            ' The image folder is checked for write access only on an explicit save. A failure is
            ' logged and the user is warned, but the path is still kept.
            If Not 資料夾可寫入(path) Then
                writeLog("設定.存圖路徑 權限失敗!", False)
                MessageBox.Show("⚠️ 此資料夾無法寫入，請選擇其他路徑，否則將無法存圖檔。")
            End If

            MsgBox("設定參數Save  " & myname)
        End If

        設定ApplyColorChange(Nothing, EventArgs.Empty)

    End Sub
    ''' <summary>
    ''' ori True reads MySetup0.txt and skips the log line; otherwise the named file in conf\para is
    ''' read. If the chosen file is missing, the controls keep their current values and the Save
    ''' call below still refreshes 設定 and MySetup0.txt from them.
    ''' </summary>
    Sub 設定參數Load(ByVal myname As String, Optional ori As Boolean = False)
        Dim s As String
        Dim s1 As String()
        Dim ss As String()

        s = mydocpath & "\conf\para\" & myname & ".txt"
        If ori Then
            s = mydocpath & "\conf\MySetup0.txt"
        Else
            writeLog("設定參數Load  myname=" & myname, False)
        End If


        If File.Exists(s) = True Then
            ' Save ends each field with a comma, so a full record splits into 52 elements, and the
            ' last empty one is ignored. Strings go into NumericUpDown, CheckBox and
            ' DateTimePicker values by implicit conversion. An unparsable value, an out-of-range
            ' number or a record with fewer than 51 fields throws inside the Try.
            s1 = File.ReadAllText(s, System.Text.Encoding.UTF8).Split(","c)
            Try
                設定暖機時間秒NumericUpDown.Value = s1(0)
                設定組拆單間隔秒數NumericUpDown.Value = s1(1)
                設定價平是否置中CheckBox.Checked = s1(2)
                設定開盤不下分NumericUpDown.Value = s1(3)
                設定定時重啟CheckBox.Checked = s1(4)
                設定定時啟動時間DateTimePicker.Value = s1(5)
                設定委託回報CheckBox.Checked = s1(6)
                設定成交回報CheckBox.Checked = s1(7)
                設定T報價及權益總值CheckBox.Checked = s1(8)
                設定庫存回報CheckBox.Checked = s1(9)

                設定策略名稱TextBox.Text = s1(10)
                設定發訊間距NumericUpDown.Value = s1(11)
                ' The send timer is set here from the control's value, matching the calculation in
                ' Save.
                TGSendTimer.Interval = Convert.ToInt32(設定發訊間距NumericUpDown.Value) * 60 * 1000

                ' An empty stored path keeps whatever path the text box already holds.
                If s1(12) <> "" Then
                    設定存圖路徑TextBox.Text = s1(12)
                End If

                設定GS紀錄秒數NumericUpDown.Value = s1(13)

                設定顯示保證金回收CheckBox.Checked = s1(14)
                設定顯示保證金回收2CheckBox.Checked = s1(15)
                設定顯示Call總點數管控CheckBox.Checked = s1(16)
                設定顯示Put總點數管控CheckBox.Checked = s1(17)
                設定顯示點數試算CheckBox.Checked = s1(18)
                設定顯示CP比值平衡法CheckBox.Checked = s1(19)
                設定顯示雙賣建倉CheckBox.Checked = s1(20)
                設定顯示雙買建倉CheckBox.Checked = s1(21)
                設定顯示穩步清倉CheckBox.Checked = s1(22)
                設定顯示指定清倉1CheckBox.Checked = s1(23)
                設定顯示指定清倉2CheckBox.Checked = s1(24)
                設定顯示指定清倉3CheckBox.Checked = s1(25)
                設定顯示花式下單CheckBox.Checked = s1(26)
                設定顯示花式下單2CheckBox.Checked = s1(27)
                設定顯示加碼策略CheckBox.Checked = s1(28)
                設定顯示減碼策略CheckBox.Checked = s1(29)
                設定顯示閃電清倉CheckBox.Checked = s1(30)
                設定顯示加碼策略2CheckBox.Checked = s1(31)
                設定顯示減碼策略2CheckBox.Checked = s1(32)

                設定時間價值取樣秒NumericUpDown.Value = s1(33)
                設定時間價值取樣次NumericUpDown.Value = s1(34)
                設定時間價值延遲秒NumericUpDown.Value = s1(35)
                設定啟用自動記錄ComboBox.Text = s1(36)
                設定紀錄間距NumericUpDown.Value = s1(37)

                設定刪單秒數NumericUpDown.Value = s1(38)

                設定結算日停止監盤DateTimePicker.Checked = s1(39)
                設定結算日停止監盤DateTimePicker.Value = s1(40)
                設定停止下單分NumericUpDown.Value = s1(41)
                設定重啟程式分NumericUpDown.Value = s1(42)

                設定強制發通知時間1DateTimePicker.Checked = s1(43)
                設定強制發通知時間2DateTimePicker.Checked = s1(44)
                設定強制發通知時間3DateTimePicker.Checked = s1(45)
                設定強制發通知時間4DateTimePicker.Checked = s1(46)
                設定強制發通知時間1DateTimePicker.Value = s1(47)
                設定強制發通知時間2DateTimePicker.Value = s1(48)
                設定強制發通知時間3DateTimePicker.Value = s1(49)
                設定強制發通知時間4DateTimePicker.Value = s1(50)

            Catch ex As Exception
                ' On any failure the file is deleted and the caller is told through 參數讀檔失敗要關程式.
                ' The early Return skips the Save and sheet-timer steps, and controls assigned
                ' before the failure keep their new values.
                File.Delete(s)
                MsgBox("設定參數讀檔失敗，將關閉程式")
                參數讀檔失敗要關程式 = True
                Return
            End Try

            TabControl2.Invalidate()
            ' For a name like "abc_2", the part after the first underscore ("2") is put into
            ' 存參數Form.ComboBox1. For "a_b_c" it is "b".
            If InStr(myname, "_") > 0 Then
                ss = Split(myname, "_")
                存參數Form.ComboBox1.Text = ss(1)
            End If
        End If

        設定參數Save("", False)

        'google regist
        If File.Exists(mydocpath & "\conf\googleSheetSet.dat") = True Then

            ' googleSheetSet.dat holds four comma-separated values in this order: computer name,
            ' strategy name, form ID and GUID.
            Dim parts = Split(IO.File.ReadAllText(mydocpath & "\conf\googleSheetSet.dat", System.Text.Encoding.UTF8), ",")
            gs.電腦名稱 = parts(0)
            gs.策略名稱 = parts(1)
            gs.表單ID = parts(2)
            gs.GUID = parts(3)

            ' 設定.GS紀錄秒數 has just been refreshed from the control by the Save call above. The
            ' control value is the fallback when that field is 0 or less. Seconds become
            ' milliseconds, so 60 gives 60000.
            Dim intervalMs As Integer = CInt(IIf(設定.GS紀錄秒數 > 0, 設定.GS紀錄秒數, 設定GS紀錄秒數NumericUpDown.Value)) * 1000

            Dim minMs = intervalMs
            Dim maxMs = intervalMs + 90 * 1000
            ' The timer interval is drawn by SecureRandomInt between the base interval and 90
            ' seconds more, so 60 seconds gives a value in the 60000 to 150000 ms range.
            Dim randomInterval = SecureRandomInt(minMs, maxMs)

            SaveGoogleSheetTimer.Interval = randomInterval
            SaveGoogleSheetTimer.Enabled = True

        End If

        設定ApplyColorChange(Nothing, EventArgs.Empty)

    End Sub

    ''' <summary>
    ''' Clears the last-sent markers of the four forced notifications before saving, so the
    ''' forced-send tracking starts afresh under the applied times. The save uses an empty name, so
    ''' only MySetup0.txt is written.
    ''' </summary>
    Private Sub 設定ApplyButton_Click(sender As Object, e As EventArgs) Handles 設定ApplyButton.Click
        lastDate強制發送1 = Nothing
        lastDate強制發送2 = Nothing
        lastDate強制發送3 = Nothing
        lastDate強制發送4 = Nothing

        設定參數Save("", False)
        MsgBox("設定_參數已儲存")

    End Sub

End Class
