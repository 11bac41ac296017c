' Runs two ten-slot option-order strategies from the form, 加碼策略 and 減碼策略, whose settings are kept
' both in a strategy object and in rows of WinForms controls. The ApplyColorChange handlers
' compare the stored values with the controls and turn the Apply button red while they differ.
' 減碼策略參數Save copies the controls into the object and writes a comma-separated file, and 減碼策略參數Load
' reads such a file back into the controls and then calls Save. 減碼策略sub places timed orders per
' slot while the C value is below the set amplitude, and the 加碼策略 timer cancels that strategy's
' tagged working orders after a delay. 減碼策略初始委派 must run before the other 減碼策略 methods, because it
' builds the control arrays they index.
Option Strict Off
Imports System.Runtime.InteropServices
Imports System.Net.Sockets
Imports System.Text
Imports System.IO
Imports System.Diagnostics.Eventing
Imports Package
Imports SKCOMLib
Imports QuoteCom
Imports TradeCom
Imports System.Data.SqlClient
Imports System.Threading.Timer
Imports Telegram.Bot
Imports System.Net.Mail
Imports FileClassLibrary
Imports teldezo.Module1
Imports teldezo.Module2
Imports System.ServiceProcess
Imports System.Management
Imports System.Math
Imports System.Data.OleDb
Imports HtmlAgilityPack
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Recomputes the dirty flag from scratch on each call, so any one field that differs between
    ''' 加碼策略's stored settings and its controls makes the Apply button red, and undoing every edit
    ''' restores the default colour. Its EventHandler signature lets control change events be wired
    ''' to it.
    ''' </summary>
    Public Sub 加碼策略ApplyColorChange(sender As Object, e As EventArgs)
        Dim ischanged = False

        If (加碼策略.總開關 <> 加碼策略總開關CheckBox.Checked) Then ischanged = True
        If (加碼策略.刪單秒數 <> 加碼策略刪單秒數NumericUpDown.Value) Then ischanged = True
        If (加碼策略.設定振幅 <> 加碼策略振幅NumericUpDown.Value) Then ischanged = True

        ' Slots are fixed at indices 0 to 9, so every stored array and control list must hold at
        ' least ten entries.
        For i = 0 To 9
            If (加碼策略.買賣權(i) <> 加碼策略.買賣權CBList(i).Text) Then ischanged = True
            If (加碼策略.檔位(i) <> 加碼策略.檔位CBList(i).Text) Then ischanged = True
            If (加碼策略.買賣(i) <> 加碼策略.買賣CBList(i).Text) Then ischanged = True
            If (加碼策略.價位(i) <> 加碼策略.價位CBList(i).Text) Then ischanged = True
            If (加碼策略.口數(i) <> 加碼策略.口數NumUpDownList(i).Value) Then ischanged = True
            If (加碼策略.間隔秒(i) <> 加碼策略.間隔秒NumUpDownList(i).Value) Then ischanged = True
            If (加碼策略.下單次數(i) <> 加碼策略.下單次數NumUpDownList(i).Value) Then ischanged = True
            If (加碼策略.保證金(i) <> 加碼策略.保證金NumUpDownList(i).Value) Then ischanged = True
        Next

        ' Assigning Nothing sets Color.Empty, so the button falls back to its ambient foreground
        ' colour.
        If (ischanged = True) Then
            加碼策略ApplyButton.ForeColor = Color.Red
        Else
            加碼策略ApplyButton.ForeColor = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Cancels at most one 加碼策略 working order per tick: a row marked 刪 whose placer tag starts with
    ''' 加碼策略 is cancelled once its delay has passed, and only inside the day or night session
    ''' window.
    ''' </summary>
    Private Sub 加碼策略Timer_Tick(sender As Object, e As EventArgs) Handles 加碼策略Timer.Tick

        '委託時間  刪O
        If (OrderStatusDataGridView.RowCount > 0) Then
            Dim isDayTime As Boolean
            Dim isNightTime As Boolean
            ' Day is 08:45 to 13:45 inclusive. The night branch crosses midnight, so it joins its
            ' two bounds with OrElse: 02:30 counts as night, while 14:00 or 06:30 is neither, and
            ' then no order is cancelled.
            If (TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("08:45:00")) AndAlso (TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("13:45:00")) Then
                isDayTime = True
                isNightTime = False
            ElseIf (TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("15:00:00")) OrElse (TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("05:00:00")) Then
                isDayTime = False
                isNightTime = True
            Else
                isDayTime = False
                isNightTime = False
            End If

            For row As Integer = 0 To OrderStatusDataGridView.RowCount - 1
                Dim 委託者 As String = SafeCellString(OrderStatusDataGridView.Rows(row).Cells("下單者O"))
                Dim 委託書號 As String = SafeCellString(OrderStatusDataGridView.Rows(row).Cells("委託書號O"))
                Dim Move刪O As String = SafeCellString(OrderStatusDataGridView.Rows(row).Cells("刪O"))
                Dim 委託時間 As Date = ParseLogTime(SafeCellString(OrderStatusDataGridView.Rows(row).Cells("委託時間O")))

                If (Move刪O = "刪") Then
                    ' The placer tag is split on a dash; the first part must be 加碼策略 and the
                    ' second is used as the slot index into 加碼策略.委託時間.
                    Dim tmpArgs() As String = Split(委託者, "-")
                    If (tmpArgs(0) = "加碼策略") Then
                        If (isDayTime) Then
                            ' Either clock can trigger the cancel: the slot's last submission time
                            ' or the row's own order time, each plus 刪單秒數. Example: with 刪單秒數 = 5
                            ' and an order at 09:00:00, the first tick at or after 09:00:05
                            ' cancels it.
                            If (Now() >= 加碼策略.委託時間(tmpArgs(1)).AddSeconds(加碼策略.刪單秒數)) OrElse (Now() >= 委託時間.AddSeconds(加碼策略.刪單秒數)) Then
                                Delete(委託書號, 委託者)
                                ' Returning after one Delete leaves any other expired rows for
                                ' later ticks, so each tick sends at most one cancellation.
                                Return
                            End If
                        ElseIf (isNightTime) Then
                            ' Applies the same test as the day branch; only the session window
                            ' differs.
                            If (Now() >= 加碼策略.委託時間(tmpArgs(1)).AddSeconds(加碼策略.刪單秒數)) OrElse (Now() >= 委託時間.AddSeconds(加碼策略.刪單秒數)) Then
                                Delete(委託書號, 委託者)
                                Return
                            End If
                        End If
                    End If
                End If
            Next
        End If

    End Sub


    Public Sub 加碼策略畫面預設()
        加碼策略初始委派()
    End Sub

    Private Sub 加碼策略A值TextBox_DoubleClick(sender As Object, e As EventArgs) Handles 加碼策略A值TextBox.DoubleClick
        加碼策略.recordedNumbers.Clear()
    End Sub
    Private Sub 加碼策略B值TextBox_DoubleClick(sender As Object, e As EventArgs) Handles 加碼策略B值TextBox.DoubleClick
        加碼策略.recordedNumbers.Clear()
    End Sub

    Private Sub 減碼策略總開關CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 減碼策略總開關CheckBox.CheckedChanged

    End Sub
    ''' <summary>
    ''' Acts only while the switch is on, the C value box is not empty and its Val is below 設定振幅.
    ''' Val returns 0 for non-numeric text, so such text passes the threshold whenever 設定振幅 is
    ''' positive.
    ''' </summary>
    Public Sub 減碼策略sub()
        If 減碼策略.總開關 = True AndAlso 減碼策略C值TextBox.Text <> "" AndAlso Val(減碼策略C值TextBox.Text) < 減碼策略.設定振幅 Then

            For i = 0 To 9
                ' Available funds come from the simulated account when 虛擬checkbox is set and from
                ' the real one otherwise; IIf evaluates both branches.
                Dim 可動用 As Double = IIf(虛擬checkbox = False, 實際帳務.可動用金額, 虛擬帳務.可動用金額)
                Dim myMargin As Integer = 減碼策略.保證金(i)

                ' A margin of 0 turns the check off. Otherwise the slot goes on only while
                ' available funds are at or below that margin, and in any other case it is marked
                ' finished with the note 保證金不夠.
                If (myMargin = 0 OrElse 可動用 <= myMargin) Then
                    If (減碼策略.已跑次數NumUpDownList(i).Value < 減碼策略.下單次數(i)) Then
                        ' 委託時間 starts at the 1911 sentinel set by Save or 初始委派, so a slot's first
                        ' order fires on the first qualifying call, and each later one waits 間隔秒
                        ' after the one before.
                        If (Now() >= 減碼策略.委託時間(i).AddSeconds(減碼策略.間隔秒(i))) Then
                            減碼策略.委託時間(i) = Now()
                            ' Any 買賣 other than BUY sends S, and any 買賣權 other than CALL sends P.
                            Dim BSstring As String = IIf(減碼策略.買賣(i) = "BUY", "B", "S")
                            Dim myint = 減碼策略.口數(i)
                            Dim cpstring As String = IIf(減碼策略.買賣權(i) = "CALL", "C", "P")


                            ' Takes the second comma-separated field of Find價內外OP's result as the
                            ' strike. With Option Strict Off it is converted to Integer
                            ' implicitly, so a non-numeric field throws.
                            Dim myint2 As Integer = Split(Find價內外OP(cpstring, 減碼策略.檔位(i)), ",")(1)
                            Dim CPstring2 = "R"

                            ' The code keeps characters 1–3 and 9–10 of row 0's call or put code
                            ' and puts the strike, padded to five digits, in between: strike 17500
                            ' gives 17500 and 9800 gives 09800.
                            Dim myopcode As String = ""
                            If cpstring = "C" Then
                                myopcode = Mid(DataGridView1.Rows(0).Cells("代碼_C").Value.ToString, 1, 3) + myint2.ToString("D5") + Mid(DataGridView1.Rows(0).Cells("代碼_C").Value.ToString, 9, 2)
                            ElseIf cpstring = "P" Then
                                myopcode = Mid(DataGridView1.Rows(0).Cells("代碼_P").Value.ToString, 1, 3) + myint2.ToString("D5") + Mid(DataGridView1.Rows(0).Cells("代碼_P").Value.ToString, 9, 2)
                            End If

                            ' CheckOPOrderPrice resolves the slot's 價位 choice into the Decimal
                            ' price passed to Order.
                            Dim myprice As Decimal = CheckOPOrderPrice(BSstring, myopcode, 減碼策略.價位(i))
                            ' The first argument is True when SimOrderCheckBox is unchecked; the
                            ' tag 減碼策略-i carries the slot index with the order.
                            Order(Not SimOrderCheckBox.Checked, BSstring, myint, cpstring, myint2, myprice, CPstring2, myopcode, "減碼策略-" & i.ToString)

                            減碼策略.倒數計時NumUpDownList(i).Value = 減碼策略.間隔秒(i)
                            減碼策略.已跑次數NumUpDownList(i).Value += 1
                            減碼策略.狀態備註TextBoxList(i).Text = "第 " & 減碼策略.已跑次數NumUpDownList(i).Value.ToString & " 次下單"
                        Else
                            ' Truncating the last order time to whole seconds and flooring the
                            ' elapsed time keeps the countdown between 0 and 間隔秒. Example:
                            ' interval 10, ordered at 10:00:00.7, now 10:00:03.2 gives elapsed 3
                            ' and shows 7; at 10:00:10.5, still before 10:00:10.7, elapsed is 10
                            ' and it shows 0.
                            Dim time0 As Date = New Date(減碼策略.委託時間(i).Year, 減碼策略.委託時間(i).Month, 減碼策略.委託時間(i).Day, 減碼策略.委託時間(i).Hour, 減碼策略.委託時間(i).Minute, 減碼策略.委託時間(i).Second)
                            Dim time1 As Date = Date.Now
                            Dim diff As TimeSpan = time1 - time0
                            Dim intSecond As Integer = CInt(Math.Floor(diff.TotalSeconds))

                            減碼策略.倒數計時NumUpDownList(i).Value = 減碼策略.間隔秒(i) - intSecond
                        End If
                        減碼策略.已跑完(i) = False
                    Else
                        減碼策略.已跑完(i) = True
                        減碼策略.狀態備註TextBoxList(i).Text = "次數執行完畢"
                    End If
                Else
                    減碼策略.已跑完(i) = True
                    減碼策略.狀態備註TextBoxList(i).Text = "保證金不夠"
                End If
            Next


            ' Once every slot is finished, for whatever reason, the switch is unchecked and saved,
            ' so the working file records it as off and later calls do nothing.
            If Array.TrueForAll(減碼策略.已跑完, Function(x) x) = True Then
                減碼策略總開關CheckBox.Checked = False
                減碼策略參數Save("", False)
                tabControl2.Invalidate()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Copies each control value into 減碼策略 and serialises the values in the same order: three
    ''' header fields, then eight per slot, each followed by a comma. That makes 83 fields, which
    ''' split into 84 parts with an empty last one. The layout must match the indices 減碼策略參數Load
    ''' reads.
    ''' </summary>
    Public Sub 減碼策略參數Save(myname As String, Optional save As Boolean = False)
        writeLog("減碼策略參數Save" & "  myname=" & myname & "  save=" & save, False)
        Dim mystr = ""

        減碼策略.總開關 = 減碼策略總開關CheckBox.Checked
        mystr += 減碼策略.總開關 & ","
        減碼策略.刪單秒數 = 減碼策略刪單秒數NumericUpDown.Value
        mystr += 減碼策略.刪單秒數 & ","
        減碼策略.設定振幅 = 減碼策略振幅NumericUpDown.Value
        mystr += 減碼策略.設定振幅 & ","

        For i = 0 To 9
            減碼策略.買賣權(i) = 減碼策略.買賣權CBList(i).Text
            mystr += 減碼策略.買賣權(i) & ","
            減碼策略.檔位(i) = 減碼策略.檔位CBList(i).Text
            mystr += 減碼策略.檔位(i) & ","
            減碼策略.買賣(i) = 減碼策略.買賣CBList(i).Text
            mystr += 減碼策略.買賣(i) & ","
            減碼策略.價位(i) = 減碼策略.價位CBList(i).Text
            mystr += 減碼策略.價位(i) & ","
            減碼策略.口數(i) = 減碼策略.口數NumUpDownList(i).Value
            mystr += 減碼策略.口數(i) & ","
            減碼策略.間隔秒(i) = 減碼策略.間隔秒NumUpDownList(i).Text
            mystr += 減碼策略.間隔秒(i) & ","
            減碼策略.下單次數(i) = 減碼策略.下單次數NumUpDownList(i).Text
            mystr += 減碼策略.下單次數(i) & ","
            減碼策略.保證金(i) = 減碼策略.保證金NumUpDownList(i).Text
            mystr += 減碼策略.保證金(i) & ","
        Next

        ' Turning the switch on restarts every slot: the sentinel order time makes orders due at
        ' once and the run counters restart from zero. Saving with the switch off leaves progress
        ' as it was.
        If 減碼策略.總開關 = True Then
            For i = 0 To 9
                減碼策略.委託時間(i) = "1911/01/01 08:45:00"
                減碼策略.倒數計時NumUpDownList(i).Value = 0
                減碼策略.已跑次數NumUpDownList(i).Value = 0
                減碼策略.狀態備註TextBoxList(i).Text = ""
                減碼策略.已跑完(i) = False
            Next
        End If
        writeLog("減碼策略參數Save" & " data=" & mystr, False)
        ' The working file is always rewritten; a named copy under conf\para is written only when
        ' save is True.
        File.WriteAllText(mydocpath & "\conf\TrimmingOrderSetup.txt", mystr, Encoding.UTF8)
        If save = True Then
            File.WriteAllText(mydocpath & "\conf\para\" & myname & ".txt", mystr, Encoding.UTF8)
            MsgBox("減碼策略參數Save" & "  " + myname)
        End If
        減碼策略ApplyColorChange(Nothing, EventArgs.Empty)
        ' The stored values now equal the controls, so the ApplyColorChange call just before this
        ' resets the Apply button colour.
        tabControl2.Invalidate()
    End Sub

    ''' <summary>
    ''' Reads a named preset, or the working file when ori is True, into the controls, then always
    ''' calls 減碼策略參數Save. The loaded values, or the current controls if the file is absent, thereby
    ''' become the stored settings and the working file.
    ''' </summary>
    Public Sub 減碼策略參數Load(myname As String, Optional ori As Boolean = False)
        Dim filenameString As String = mydocpath + "\conf\para\" + myname + ".txt"
        If ori = True Then
            filenameString = mydocpath + "\conf\TrimmingOrderSetup.txt"
        Else
            writeLog("減碼策略參數Load" & "  myname=" & myname, False)
        End If


        If IO.File.Exists(filenameString) Then
            Dim data As String = File.ReadAllText(filenameString, Encoding.UTF8)
            Dim ary As String() = data.Split(",")


            ' ary(0), the saved switch state, is ignored, so loading always leaves the switch off.
            ' Slot i reads indices 3+i*8 through 10+i*8, so slot 9 ends at index 82.
            Try
                減碼策略總開關CheckBox.Checked = False
                減碼策略刪單秒數NumericUpDown.Value = ary(1)
                減碼策略振幅NumericUpDown.Value = ary(2)
                For i = 0 To 9
                    減碼策略.買賣權CBList(i).Text = ary(3 + i * 8)
                    減碼策略.檔位CBList(i).Text = ary(4 + i * 8)
                    減碼策略.買賣CBList(i).Text = ary(5 + i * 8)
                    減碼策略.價位CBList(i).Text = ary(6 + i * 8)
                    減碼策略.口數NumUpDownList(i).Value = ary(7 + i * 8)
                    減碼策略.間隔秒NumUpDownList(i).Text = ary(8 + i * 8)
                    減碼策略.下單次數NumUpDownList(i).Text = ary(9 + i * 8)
                    減碼策略.保證金NumUpDownList(i).Text = ary(10 + i * 8)
                Next
            Catch ex As Exception
                ' Any failure, such as too few fields or a value outside a NumericUpDown's range,
                ' deletes the file, sets 參數讀檔失敗要關程式 and returns before Save. Controls set before
                ' the failure keep their new values.
                File.Delete(filenameString)
                MsgBox("減碼策略參數讀檔失敗，將關閉程式")
                參數讀檔失敗要關程式 = True
                Return
            End Try

            If ori = False Then
                減碼策略總開關CheckBox.Checked = False
            End If
            tabControl2.Invalidate()
            ' For names with an underscore, the text between the first and second underscore goes
            ' to 存參數Form's combo box: abc_def shows def.
            If InStr(myname, "_") > 0 Then
                Dim myArray() As String = Split(myname, "_")
                存參數Form.ComboBox1.Text = myArray(1)
            End If

        End If

        減碼策略參數Save("", False)
        減碼策略ApplyColorChange(Nothing, EventArgs.Empty)
    End Sub

    Private Sub 減碼策略SaveButton_Click(sender As Object, e As EventArgs) Handles 減碼策略SaveButton.Click
        存參數Form.Label1.Text = "減碼策略"
        存參數Form.ShowDialog()
    End Sub

    Private Sub 減碼策略LoadButton_Click(sender As Object, e As EventArgs) Handles 減碼策略LoadButton.Click
        取參數Form.Label1.Text = "減碼策略"
        取參數Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Applies the current controls as the stored settings and working file without writing a named
    ''' preset.
    ''' </summary>
    Private Sub 減碼策略ApplyButton_Click(sender As Object, e As EventArgs) Handles 減碼策略ApplyButton.Click
        減碼策略參數Save("", False)
        MsgBox("減碼策略_參數已儲存")
    End Sub


    ''' <summary>
    ''' Builds the control arrays that map slot index 0–9 to each slot's controls; the save, load,
    ''' order and colour methods all index them, so this must run first.
    ''' </summary>
    Public Sub 減碼策略初始委派()
        For i = 0 To 9
            減碼策略.委託時間(i) = "1911/01/01 08:45:00"
        Next
        減碼策略.買賣權CBList = {減碼策略買賣權1ComboBox, 減碼策略買賣權2ComboBox, 減碼策略買賣權3ComboBox, 減碼策略買賣權4ComboBox, 減碼策略買賣權5ComboBox, 減碼策略買賣權6ComboBox, 減碼策略買賣權7ComboBox, 減碼策略買賣權8ComboBox, 減碼策略買賣權9ComboBox, 減碼策略買賣權10ComboBox}
        減碼策略.檔位CBList = {減碼策略檔位1ComboBox, 減碼策略檔位2ComboBox, 減碼策略檔位3ComboBox, 減碼策略檔位4ComboBox, 減碼策略檔位5ComboBox, 減碼策略檔位6ComboBox, 減碼策略檔位7ComboBox, 減碼策略檔位8ComboBox, 減碼策略檔位9ComboBox, 減碼策略檔位10ComboBox}
        減碼策略.買賣CBList = {減碼策略買賣1ComboBox, 減碼策略買賣2ComboBox, 減碼策略買賣3ComboBox, 減碼策略買賣4ComboBox, 減碼策略買賣5ComboBox, 減碼策略買賣6ComboBox, 減碼策略買賣7ComboBox, 減碼策略買賣8ComboBox, 減碼策略買賣9ComboBox, 減碼策略買賣10ComboBox}
        減碼策略.價位CBList = {減碼策略價位1ComboBox, 減碼策略價位2ComboBox, 減碼策略價位3ComboBox, 減碼策略價位4ComboBox, 減碼策略價位5ComboBox, 減碼策略價位6ComboBox, 減碼策略價位7ComboBox, 減碼策略價位8ComboBox, 減碼策略價位9ComboBox, 減碼策略價位10ComboBox}
        減碼策略.口數NumUpDownList = {減碼策略口數1NumericUpDown, 減碼策略口數2NumericUpDown, 減碼策略口數3NumericUpDown, 減碼策略口數4NumericUpDown, 減碼策略口數5NumericUpDown, 減碼策略口數6NumericUpDown, 減碼策略口數7NumericUpDown, 減碼策略口數8NumericUpDown, 減碼策略口數9NumericUpDown, 減碼策略口數10NumericUpDown}
        減碼策略.間隔秒NumUpDownList = {減碼策略間隔秒1NumericUpDown, 減碼策略間隔秒2NumericUpDown, 減碼策略間隔秒3NumericUpDown, 減碼策略間隔秒4NumericUpDown, 減碼策略間隔秒5NumericUpDown, 減碼策略間隔秒6NumericUpDown, 減碼策略間隔秒7NumericUpDown, 減碼策略間隔秒8NumericUpDown, 減碼策略間隔秒9NumericUpDown, 減碼策略間隔秒10NumericUpDown}
        減碼策略.下單次數NumUpDownList = {減碼策略次數1NumericUpDown, 減碼策略次數2NumericUpDown, 減碼策略次數3NumericUpDown, 減碼策略次數4NumericUpDown, 減碼策略次數5NumericUpDown, 減碼策略次數6NumericUpDown, 減碼策略次數7NumericUpDown, 減碼策略次數8NumericUpDown, 減碼策略次數9NumericUpDown, 減碼策略次數10NumericUpDown}
        減碼策略.保證金NumUpDownList = {減碼策略保證金1NumericUpDown, 減碼策略保證金2NumericUpDown, 減碼策略保證金3NumericUpDown, 減碼策略保證金4NumericUpDown, 減碼策略保證金5NumericUpDown, 減碼策略保證金6NumericUpDown, 減碼策略保證金7NumericUpDown, 減碼策略保證金8NumericUpDown, 減碼策略保證金9NumericUpDown, 減碼策略保證金10NumericUpDown}


        減碼策略.倒數計時NumUpDownList = {減碼策略倒數計時1NumericUpDown, 減碼策略倒數計時2NumericUpDown, 減碼策略倒數計時3NumericUpDown, 減碼策略倒數計時4NumericUpDown, 減碼策略倒數計時5NumericUpDown, 減碼策略倒數計時6NumericUpDown, 減碼策略倒數計時7NumericUpDown, 減碼策略倒數計時8NumericUpDown, 減碼策略倒數計時9NumericUpDown, 減碼策略倒數計時10NumericUpDown}
        減碼策略.已跑次數NumUpDownList = {減碼策略已跑次數1NumericUpDown, 減碼策略已跑次數2NumericUpDown, 減碼策略已跑次數3NumericUpDown, 減碼策略已跑次數4NumericUpDown, 減碼策略已跑次數5NumericUpDown, 減碼策略已跑次數6NumericUpDown, 減碼策略已跑次數7NumericUpDown, 減碼策略已跑次數8NumericUpDown, 減碼策略已跑次數9NumericUpDown, 減碼策略已跑次數10NumericUpDown}
        減碼策略.狀態備註TextBoxList = {減碼策略狀態備註1TextBox, 減碼策略狀態備註2TextBox, 減碼策略狀態備註3TextBox, 減碼策略狀態備註4TextBox, 減碼策略狀態備註5TextBox, 減碼策略狀態備註6TextBox, 減碼策略狀態備註7TextBox, 減碼策略狀態備註8TextBox, 減碼策略狀態備註9TextBox, 減碼策略狀態備註10TextBox}

        ' Even slots take the first 買賣權 entry and odd slots the second. 檔位 index 5 + i \ 2 pairs
        ' the slots: 0–1 get 5, 2–3 get 6, up to 8–9 with 9, so that combo box needs at least ten
        ' items.
        For i = 0 To 9
            減碼策略.買賣權CBList(i).SelectedIndex = IIf(i Mod 2 = 0, 0, 1)
            減碼策略.檔位CBList(i).SelectedIndex = 5 + i \ 2
            減碼策略.買賣CBList(i).SelectedIndex = 0
            減碼策略.價位CBList(i).SelectedIndex = 3
        Next

        ' Handlers are attached after the defaults are set, so those assignments do not trigger
        ' the colour check. 減碼策略刪單CheckBox also triggers it, although the check never compares
        ' that box.
        AddHandler 減碼策略總開關CheckBox.CheckedChanged, AddressOf 減碼策略ApplyColorChange
        AddHandler 減碼策略刪單CheckBox.CheckedChanged, AddressOf 減碼策略ApplyColorChange
        AddHandler 減碼策略刪單秒數NumericUpDown.ValueChanged, AddressOf 減碼策略ApplyColorChange
        AddHandler 減碼策略振幅NumericUpDown.ValueChanged, AddressOf 減碼策略ApplyColorChange
        For i = 0 To 9
            AddHandler 減碼策略.買賣權CBList(i).TextChanged, AddressOf 減碼策略ApplyColorChange
            AddHandler 減碼策略.檔位CBList(i).TextChanged, AddressOf 減碼策略ApplyColorChange
            AddHandler 減碼策略.買賣CBList(i).TextChanged, AddressOf 減碼策略ApplyColorChange
            AddHandler 減碼策略.價位CBList(i).TextChanged, AddressOf 減碼策略ApplyColorChange
            AddHandler 減碼策略.口數NumUpDownList(i).ValueChanged, AddressOf 減碼策略ApplyColorChange
            AddHandler 減碼策略.間隔秒NumUpDownList(i).ValueChanged, AddressOf 減碼策略ApplyColorChange
            AddHandler 減碼策略.下單次數NumUpDownList(i).ValueChanged, AddressOf 減碼策略ApplyColorChange

            AddHandler 減碼策略.保證金NumUpDownList(i).ValueChanged, AddressOf 減碼策略ApplyColorChange

        Next
    End Sub

    ''' <summary>
    ''' Runs the same dirty check as 加碼策略ApplyColorChange, against 減碼策略's stored settings and the
    ''' control arrays from 減碼策略初始委派.
    ''' </summary>
    Public Sub 減碼策略ApplyColorChange(sender As Object, e As EventArgs)
        Dim ischanged = False

        If (減碼策略.總開關 <> 減碼策略總開關CheckBox.Checked) Then ischanged = True
        If (減碼策略.刪單秒數 <> 減碼策略刪單秒數NumericUpDown.Value) Then ischanged = True
        If (減碼策略.設定振幅 <> 減碼策略振幅NumericUpDown.Value) Then ischanged = True

        For i = 0 To 9
            If (減碼策略.買賣權(i) <> 減碼策略.買賣權CBList(i).Text) Then ischanged = True
            If (減碼策略.檔位(i) <> 減碼策略.檔位CBList(i).Text) Then ischanged = True
            If (減碼策略.買賣(i) <> 減碼策略.買賣CBList(i).Text) Then ischanged = True
            If (減碼策略.價位(i) <> 減碼策略.價位CBList(i).Text) Then ischanged = True
            If (減碼策略.口數(i) <> 減碼策略.口數NumUpDownList(i).Value) Then ischanged = True
            If (減碼策略.間隔秒(i) <> 減碼策略.間隔秒NumUpDownList(i).Value) Then ischanged = True
            If (減碼策略.下單次數(i) <> 減碼策略.下單次數NumUpDownList(i).Value) Then ischanged = True
            If (減碼策略.保證金(i) <> 減碼策略.保證金NumUpDownList(i).Value) Then ischanged = True
        Next

        If (ischanged = True) Then
            減碼策略ApplyButton.ForeColor = Color.Red
        Else
            減碼策略ApplyButton.ForeColor = Nothing
        End If
    End Sub
End Class
