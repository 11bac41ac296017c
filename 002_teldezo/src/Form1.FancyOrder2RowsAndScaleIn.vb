' Sizes and shows the rows of the second fancy-order panel, and runs a ten-row scale-in order
' strategy. A timer samples the value in TG_時間價值 during two daily windows and fills the A/B/C text
' boxes from the samples. 加碼策略sub places orders row by row while the C value exceeds the set
' amplitude and stops the strategy once every row is finished. The strategy parameters go to a
' comma-separated file through 加碼策略參數Save and come back through 加碼策略參數Load. 加碼策略初始委派 must run
' first, because those methods index the control lists it fills.
Imports System.IO
Imports System.Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rows 1 to 顯示行數 are shown and rows up to 20 are hidden, by control name; a value of 0 hides
    ''' every row and a value above 20 shows all of them.
    ''' </summary>
    Public Sub 更新花式2下單行數(ByVal 顯示行數 As Integer)
        For i = 1 To 20
            控制可見Panel9("花式下單2狀態" & i & "Button", i <= 顯示行數)
            控制可見Panel9("花式下單2買賣權" & i & "ComboBox", i <= 顯示行數)
            控制可見Panel9("花式下單2檔位" & i & "ComboBox", i <= 顯示行數)
            控制可見Panel9("花式下單2買賣" & i & "ComboBox", i <= 顯示行數)
            控制可見Panel9("花式下單2價位" & i & "ComboBox", i <= 顯示行數)
            控制可見Panel9("花式下單2口數" & i & "NumericUpDown", i <= 顯示行數)
            控制可見Panel9("花式下單2間隔秒" & i & "NumericUpDown", i <= 顯示行數)
            控制可見Panel9("花式下單2次數" & i & "NumericUpDown", i <= 顯示行數)
            控制可見Panel9("花式下單2保證金" & i & "NumericUpDown", i <= 顯示行數)
            控制可見Panel9("花式下單2倒數計時" & i & "NumericUpDown", i <= 顯示行數)
            控制可見Panel9("花式下單2已跑次數" & i & "NumericUpDown", i <= 顯示行數)
            控制可見Panel9("花式下單2狀態備註" & i & "TextBox", i <= 顯示行數)
            ' The scroll height depends only on 顯示行數, so each pass sets the same value; for 10
            ' rows it is 10*31+20+91 = 421 pixels.
            Dim heafsize As Integer = 91
            Dim rowheight As Integer = 31
            Dim rectsize As Integer = 20
            Panel9.AutoScrollMinSize = New Size(Panel9.AutoScrollMinSize.Width, 顯示行數 * rowheight + rectsize + heafsize)
        Next
    End Sub

    ''' <summary>
    ''' Searches nested containers as well and takes the first match; a name that matches no control
    ''' is ignored.
    ''' </summary>
    Private Sub 控制可見Panel9(ByVal 控制項名稱 As String, ByVal 是否顯示 As Boolean)
        Dim control As Control = Panel9.Controls.Find(控制項名稱, True).FirstOrDefault()
        If control IsNot Nothing Then
            control.Visible = 是否顯示
        End If
    End Sub

    Private Sub 花式下單2顯示列數NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 花式下單2顯示列數NumericUpDown.ValueChanged
        更新花式2下單行數(花式下單2顯示列數NumericUpDown.Value)
        ' The row count is written to the conf file only after LoadFinish, so values set while the
        ' form is still loading are not saved back.
        If LoadFinish Then File.WriteAllText(mydocpath & "\conf\FlowerOrder2ShowRowsCount.txt", 花式下單2顯示列數NumericUpDown.Value.ToString)
    End Sub

    ''' <summary>
    ''' Only the time of day is compared: TimeValue puts every value on the same date.
    ''' </summary>
    Private Sub 時間價值取樣Timer_Tick(sender As Object, e As EventArgs) Handles 時間價值取樣Timer.Tick
        Dim isInTimeRange1, isInTimeRange2 As Boolean
        ' The second window, 15:00 to 05:00, crosses midnight, so it joins its two bounds with
        ' OrElse.
        If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("08:45:00") AndAlso TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("13:45:00") Then
            isInTimeRange1 = True
            isInTimeRange2 = False
        ElseIf TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("15:00:00") OrElse TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("05:00:00") Then
            isInTimeRange1 = False
            isInTimeRange2 = True
        Else
            isInTimeRange1 = False
            isInTimeRange2 = False
        End If

        ' AndAlso binds tighter than OrElse, so this skips the first 時間價值延遲秒 seconds after 08:45
        ' and after 15:00, the opening of each window.
        If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("08:45:00") AndAlso TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("08:45:00").AddSeconds(設定.時間價值延遲秒) OrElse
            TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("15:00:00") AndAlso TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("15:00:00").AddSeconds(設定.時間價值延遲秒) Then
            Exit Sub
        End If

        Dim TV As Double = Val(TG_時間價值)
        Dim currentTime As DateTime = Now

        If isInTimeRange1 OrElse isInTimeRange2 Then
            ' A sample is taken at most once every 時間價值取樣秒 seconds after the last recorded time,
            ' and only after the warm-up flag is set; a setting of zero turns sampling off.
            If 設定.時間價值取樣秒 > 0 AndAlso 設定.時間價值取樣次 > 0 AndAlso
                currentTime >= 加碼策略.紀錄時間價值時間.AddSeconds(設定.時間價值取樣秒) AndAlso
                設定.達到暖機時間 Then
                加碼策略.紀錄時間價值時間 = currentTime
                加碼策略.recordedNumbers.Add(TV)
                加碼策略.recordedTime.Add(currentTime)
                writeLog("時間價值取樣 : " & currentTime & " / " & TV)

                ' C is the percentage change of B against A, rounded to four decimals before
                ' scaling: A=50 and B=55 give (55-50)/50 = 0.1, shown as 10.
                If 加碼策略.recordedNumbers.Count >= 設定.時間價值取樣次 Then
                    加碼策略A值TextBox.Text = 加碼策略.GetLowestAverage(設定.時間價值取樣次)
                    加碼策略B值TextBox.Text = 加碼策略.GetRecentAverage(設定.時間價值取樣次)
                    加碼策略C值TextBox.Text = Math.Round((Val(加碼策略B值TextBox.Text) - Val(加碼策略A值TextBox.Text)) / Val(加碼策略A值TextBox.Text), 4) * 100

                    減碼策略A值TextBox.Text = 加碼策略.GetLowestAverage(設定.時間價值取樣次)
                    減碼策略B值TextBox.Text = 加碼策略.GetRecentAverage(設定.時間價值取樣次)
                    減碼策略C值TextBox.Text = Math.Round((Val(加碼策略B值TextBox.Text) - Val(加碼策略A值TextBox.Text)) / Val(加碼策略A值TextBox.Text), 4) * 100

                    加碼策略2A值TextBox.Text = 加碼策略.GetLowestAverage(設定.時間價值取樣次)
                    加碼策略2B值TextBox.Text = 加碼策略.GetRecentAverage(設定.時間價值取樣次)
                    加碼策略2C值TextBox.Text = Math.Round((Val(加碼策略B值TextBox.Text) - Val(加碼策略A值TextBox.Text)) / Val(加碼策略A值TextBox.Text), 4) * 100

                    減碼策略2A值TextBox.Text = 加碼策略.GetLowestAverage(設定.時間價值取樣次)
                    減碼策略2B值TextBox.Text = 加碼策略.GetRecentAverage(設定.時間價值取樣次)
                    減碼策略2C值TextBox.Text = Math.Round((Val(加碼策略B值TextBox.Text) - Val(加碼策略A值TextBox.Text)) / Val(加碼策略A值TextBox.Text), 4) * 100
                Else
                    加碼策略A值TextBox.Text = ""
                    加碼策略B值TextBox.Text = ""
                    加碼策略C值TextBox.Text = ""
                    減碼策略A值TextBox.Text = ""
                    減碼策略B值TextBox.Text = ""
                    減碼策略C值TextBox.Text = ""
                    加碼策略2A值TextBox.Text = ""
                    加碼策略2B值TextBox.Text = ""
                    加碼策略2C值TextBox.Text = ""
                    減碼策略2A值TextBox.Text = ""
                    減碼策略2B值TextBox.Text = ""
                    減碼策略2C值TextBox.Text = ""
                End If
            End If
        End If
    End Sub
    Private Sub 加碼策略總開關CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 加碼策略總開關CheckBox.CheckedChanged
    End Sub
    Public Sub 加碼策略sub()
        ' An empty C box, which means too few samples, blocks every order even when the master
        ' switch is on.
        If 加碼策略.總開關 AndAlso 加碼策略C值TextBox.Text <> "" AndAlso Val(加碼策略C值TextBox.Text) > 加碼策略.設定振幅 Then
            For i = 0 To 9
                ' IIf evaluates both arguments, so both account objects are read every time; the
                ' checkbox picks the virtual or the real available margin.
                Dim 可動用保證金 As Double = IIf(虛擬checkbox = False, 實際帳務.可動用金額, 虛擬帳務.可動用金額)
                Dim 下單保證金 As Integer = 加碼策略.保證金(i)
                ' A margin setting of 0 skips the margin check for that row.
                If 下單保證金 = 0 OrElse 可動用保證金 >= 下單保證金 Then
                    If 加碼策略.已跑次數NumUpDownList(i).Value < 加碼策略.下單次數(i) Then
                        ' 委託時間 starts at a far past date after a reset, so the first order of a
                        ' row is sent on the first pass.
                        If Now >= 加碼策略.委託時間(i).AddSeconds(加碼策略.間隔秒(i)) Then
                            加碼策略.委託時間(i) = Now
                            Dim myio As String = IIf(加碼策略.買賣(i) = "BUY", "B", "S")
                            Dim amount As Integer = 加碼策略.口數(i)
                            Dim CP As String = IIf(加碼策略.買賣權(i) = "CALL", "C", "P")
                            ' The second comma-separated field from Find價內外OP is taken as the
                            ' integer strike.
                            Dim intCPIN As Integer = Split(Find價內外OP(CP, 加碼策略.檔位(i)), ",")(1)
                            Dim CPIN As String = "R"
                            Dim contract As String = ""
                            If CP = "C" Then
                                ' The contract code is the first 3 characters of the row-0 code,
                                ' the strike padded to five digits, and characters 9 and 10 of the
                                ' row-0 code; a strike of 9800 becomes "09800".
                                contract = Mid(DataGridView1.Rows(0).Cells("代碼_C").Value.ToString, 1, 3) & intCPIN.ToString("D5") & Mid(DataGridView1.Rows(0).Cells("代碼_C").Value.ToString, 9, 2)
                            ElseIf CP = "P" Then
                                contract = Mid(DataGridView1.Rows(0).Cells("代碼_P").Value.ToString, 1, 3) & intCPIN.ToString("D5") & Mid(DataGridView1.Rows(0).Cells("代碼_P").Value.ToString, 9, 2)
                            End If
                            Dim intCPPR As Decimal = CheckOPOrderPrice(myio, contract, 加碼策略.價位(i))
                            ' The first argument is true unless the simulated-order box is
                            ' checked.
                            Order(Not SimOrderCheckBox.Checked, myio, amount, CP, intCPIN, intCPPR, CPIN, contract, "加碼策略-" & i.ToString)
                            加碼策略.倒數計時NumUpDownList(i).Value = 加碼策略.間隔秒(i)
                            加碼策略.已跑次數NumUpDownList(i).Value += 1
                            加碼策略.狀態備註TextBoxList(i).Text = "第 " & 加碼策略.已跑次數NumUpDownList(i).Value.ToString & " 次下單"
                        Else
                            ' Drops the sub-second part of the last order time, so the countdown
                            ' falls one whole second at a time.
                            Dim currentTime As New DateTime(加碼策略.委託時間(i).Year, 加碼策略.委託時間(i).Month, 加碼策略.委託時間(i).Day, 加碼策略.委託時間(i).Hour, 加碼策略.委託時間(i).Minute, 加碼策略.委託時間(i).Second)
                            ' With a 30-second interval and 12.7 seconds elapsed, Int gives 12 and
                            ' the countdown shows 18.
                            Dim differ As TimeSpan = DateTime.Now - currentTime
                            加碼策略.倒數計時NumUpDownList(i).Value = (加碼策略.間隔秒(i)) - CInt(Int(differ.TotalSeconds))
                        End If
                        加碼策略.已跑完(i) = False
                    Else
                        加碼策略.已跑完(i) = True
                        加碼策略.狀態備註TextBoxList(i).Text = "次數執行完畢"
                    End If
                Else
                    加碼策略.已跑完(i) = True
                    加碼策略.狀態備註TextBoxList(i).Text = "保證金不夠"
                End If
            Next
            ' A row counts as finished when its order count is used up or when its margin is too
            ' low, so a row short of margin can end the whole strategy.
            If Array.TrueForAll(加碼策略.已跑完, Function(x) x) = True Then
                加碼策略總開關CheckBox.Checked = False
                加碼策略參數Save("", False)
                ' After unchecking, Save reads the checkbox, so the stored switch becomes False.
                TabControl2.Invalidate()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Saves 3 header fields and then 8 fields for each of the 10 rows, each followed by a comma,
    ''' which is 83 values; the values are also copied into the 加碼策略 fields the order loop reads.
    ''' </summary>
    Public Sub 加碼策略參數Save(ByVal myname As String, Optional save As Boolean = False)
        writeLog("加碼策略參數Save  myname=" & myname & "  save=" & save)
        Dim data As String = ""

        加碼策略.總開關 = 加碼策略總開關CheckBox.Checked
        data &= 加碼策略.總開關 & ","
        加碼策略.刪單秒數 = 加碼策略刪單秒數NumericUpDown.Value
        data &= 加碼策略.刪單秒數 & ","
        加碼策略.設定振幅 = 加碼策略振幅NumericUpDown.Value
        data &= 加碼策略.設定振幅 & ","

        For i = 0 To 9
            加碼策略.買賣權(i) = 加碼策略.買賣權CBList(i).Text
            data &= 加碼策略.買賣權(i) & ","
            加碼策略.檔位(i) = 加碼策略.檔位CBList(i).Text
            data &= 加碼策略.檔位(i) & ","
            加碼策略.買賣(i) = 加碼策略.買賣CBList(i).Text
            data &= 加碼策略.買賣(i) & ","
            加碼策略.價位(i) = 加碼策略.價位CBList(i).Text
            data &= 加碼策略.價位(i) & ","
            加碼策略.口數(i) = 加碼策略.口數NumUpDownList(i).Value
            data &= 加碼策略.口數(i) & ","
            加碼策略.間隔秒(i) = 加碼策略.間隔秒NumUpDownList(i).Text
            data &= 加碼策略.間隔秒(i) & ","
            加碼策略.下單次數(i) = 加碼策略.下單次數NumUpDownList(i).Text
            data &= 加碼策略.下單次數(i) & ","
            加碼策略.保證金(i) = 加碼策略.保證金NumUpDownList(i).Text
            data &= 加碼策略.保證金(i) & ","
        Next

        ' Saving with the switch on resets every row's run state, so order counts start again from
        ' zero.
        If 加碼策略.總開關 Then
            For i = 0 To 9
                加碼策略.委託時間(i) = "1911/01/01 08:45:00"
                加碼策略.倒數計時NumUpDownList(i).Value = 0
                加碼策略.已跑次數NumUpDownList(i).Value = 0
                加碼策略.狀態備註TextBoxList(i).Text = ""
                加碼策略.已跑完(i) = False
            Next
        End If
        writeLog("加碼策略參數Save data=" & data)
        ' The working file is always overwritten; a named copy under para is written only when
        ' save is true.
        System.IO.File.WriteAllText(mydocpath & "\conf\RaiseOrderSetup.txt", data, Encoding.UTF8)
        If save Then
            System.IO.File.WriteAllText(mydocpath & "\conf\para\" & myname & ".txt", data, Encoding.UTF8)
            MsgBox("加碼策略參數Save  " & myname)
        End If
        加碼策略ApplyColorChange(Nothing, EventArgs.Empty)
        TabControl2.Invalidate()
    End Sub
    ''' <summary>
    ''' With ori set, the working file is read instead of a named file under para.
    ''' </summary>
    Public Sub 加碼策略參數Load(ByVal myname As String, Optional ByVal ori As Boolean = False)
        Dim fname As String = mydocpath & "\conf\para\" & myname & ".txt"
        If ori Then
            fname = mydocpath & "\conf\RaiseOrderSetup.txt"
        Else
            writeLog("加碼策略參數Load  myname=" & myname)
        End If
        If File.Exists(fname) = True Then
            Dim data As String = System.IO.File.ReadAllText(fname, Encoding.UTF8)
            ' The trailing comma leaves an empty last element; field 0, the saved switch, is never
            ' read back.
            Dim mydata() As String = data.Split(",")
            Try

                加碼策略總開關CheckBox.Checked = False
                加碼策略刪單秒數NumericUpDown.Value = mydata(1)
                加碼策略振幅NumericUpDown.Value = mydata(2)

                ' Row i uses fields 3+i*8 to 10+i*8, the same order Save writes, so the last row
                ' ends at index 82.
                For i = 0 To 9
                    加碼策略.買賣權CBList(i).Text = mydata(3 + i * 8)
                    加碼策略.檔位CBList(i).Text = mydata(4 + i * 8)
                    加碼策略.買賣CBList(i).Text = mydata(5 + i * 8)
                    加碼策略.價位CBList(i).Text = mydata(6 + i * 8)
                    加碼策略.口數NumUpDownList(i).Value = mydata(7 + i * 8)
                    加碼策略.間隔秒NumUpDownList(i).Text = (mydata(8 + i * 8))
                    加碼策略.下單次數NumUpDownList(i).Text = (mydata(9 + i * 8))
                    加碼策略.保證金NumUpDownList(i).Text = (mydata(10 + i * 8))
                Next
            Catch ex As Exception
                ' Any conversion or index failure deletes the file and sets the exit flag, then
                ' returns before the closing Save runs.
                File.Delete(fname)
                MsgBox("加碼策略參數讀檔失敗，將關閉程式")
                參數讀檔失敗要關程式 = True
                Return
            End Try
            If ori = False Then
                加碼策略總開關CheckBox.Checked = False  '由檔案讀取 繞過原好的關閉機制
            End If
            TabControl2.Invalidate()

            ' For a name such as "abc_def", the part after the first underscore, "def", is put
            ' into the save dialog's combo box.
            If InStr(myname, "_", CompareMethod.Binary) > 0 Then
                Dim fnameSplit() = Split(myname, "_")
                存參數Form.ComboBox1.Text = fnameSplit(1)
            End If
        End If
        加碼策略參數Save("", False)
        加碼策略ApplyColorChange(Nothing, EventArgs.Empty)
    End Sub
    ''' <summary>
    ''' Opens the parameter save dialog, labelled for this strategy.
    ''' </summary>
    Private Sub 加碼策略SaveButton_Click(sender As Object, e As EventArgs) Handles 加碼策略SaveButton.Click
        存參數Form.Label1.Text = "加碼策略"
        存參數Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the parameter load dialog, labelled for this strategy.
    ''' </summary>
    Private Sub 加碼策略LoadButton_Click(sender As Object, e As EventArgs) Handles 加碼策略LoadButton.Click
        取參數Form.Label1.Text = "加碼策略"
        取參數Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Applies the on-screen values and writes only the working file.
    ''' </summary>
    Private Sub 加碼策略ApplyButton_Click(sender As Object, e As EventArgs) Handles 加碼策略ApplyButton.Click
        加碼策略參數Save("", False)
        MsgBox("加碼策略_參數已儲存")
    End Sub
    ''' <summary>
    ''' Fills the control lists that every other strategy method indexes from 0 to 9, so it has to
    ''' run before any of them.
    ''' </summary>
    Public Sub 加碼策略初始委派()
        For i = 0 To 9
            加碼策略.委託時間(i) = "1911/01/01 08:45:00"
        Next
        加碼策略.買賣權CBList = {加碼策略買賣權1ComboBox, 加碼策略買賣權2ComboBox, 加碼策略買賣權3ComboBox, 加碼策略買賣權4ComboBox, 加碼策略買賣權5ComboBox, 加碼策略買賣權6ComboBox, 加碼策略買賣權7ComboBox, 加碼策略買賣權8ComboBox, 加碼策略買賣權9ComboBox, 加碼策略買賣權10ComboBox}
        加碼策略.檔位CBList = {加碼策略檔位1ComboBox, 加碼策略檔位2ComboBox, 加碼策略檔位3ComboBox, 加碼策略檔位4ComboBox, 加碼策略檔位5ComboBox, 加碼策略檔位6ComboBox, 加碼策略檔位7ComboBox, 加碼策略檔位8ComboBox, 加碼策略檔位9ComboBox, 加碼策略檔位10ComboBox}
        加碼策略.買賣CBList = {加碼策略買賣1ComboBox, 加碼策略買賣2ComboBox, 加碼策略買賣3ComboBox, 加碼策略買賣4ComboBox, 加碼策略買賣5ComboBox, 加碼策略買賣6ComboBox, 加碼策略買賣7ComboBox, 加碼策略買賣8ComboBox, 加碼策略買賣9ComboBox, 加碼策略買賣10ComboBox}
        加碼策略.價位CBList = {加碼策略價位1ComboBox, 加碼策略價位2ComboBox, 加碼策略價位3ComboBox, 加碼策略價位4ComboBox, 加碼策略價位5ComboBox, 加碼策略價位6ComboBox, 加碼策略價位7ComboBox, 加碼策略價位8ComboBox, 加碼策略價位9ComboBox, 加碼策略價位10ComboBox}
        加碼策略.口數NumUpDownList = {加碼策略口數1NumericUpDown, 加碼策略口數2NumericUpDown, 加碼策略口數3NumericUpDown, 加碼策略口數4NumericUpDown, 加碼策略口數5NumericUpDown, 加碼策略口數6NumericUpDown, 加碼策略口數7NumericUpDown, 加碼策略口數8NumericUpDown, 加碼策略口數9NumericUpDown, 加碼策略口數10NumericUpDown}
        加碼策略.間隔秒NumUpDownList = {加碼策略間隔秒1NumericUpDown, 加碼策略間隔秒2NumericUpDown, 加碼策略間隔秒3NumericUpDown, 加碼策略間隔秒4NumericUpDown, 加碼策略間隔秒5NumericUpDown, 加碼策略間隔秒6NumericUpDown, 加碼策略間隔秒7NumericUpDown, 加碼策略間隔秒8NumericUpDown, 加碼策略間隔秒9NumericUpDown, 加碼策略間隔秒10NumericUpDown}
        加碼策略.下單次數NumUpDownList = {加碼策略次數1NumericUpDown, 加碼策略次數2NumericUpDown, 加碼策略次數3NumericUpDown, 加碼策略次數4NumericUpDown, 加碼策略次數5NumericUpDown, 加碼策略次數6NumericUpDown, 加碼策略次數7NumericUpDown, 加碼策略次數8NumericUpDown, 加碼策略次數9NumericUpDown, 加碼策略次數10NumericUpDown}
        加碼策略.保證金NumUpDownList = {加碼策略保證金1NumericUpDown, 加碼策略保證金2NumericUpDown, 加碼策略保證金3NumericUpDown, 加碼策略保證金4NumericUpDown, 加碼策略保證金5NumericUpDown, 加碼策略保證金6NumericUpDown, 加碼策略保證金7NumericUpDown, 加碼策略保證金8NumericUpDown, 加碼策略保證金9NumericUpDown, 加碼策略保證金10NumericUpDown}
        加碼策略.倒數計時NumUpDownList = {加碼策略倒數計時1NumericUpDown, 加碼策略倒數計時2NumericUpDown, 加碼策略倒數計時3NumericUpDown, 加碼策略倒數計時4NumericUpDown, 加碼策略倒數計時5NumericUpDown, 加碼策略倒數計時6NumericUpDown, 加碼策略倒數計時7NumericUpDown, 加碼策略倒數計時8NumericUpDown, 加碼策略倒數計時9NumericUpDown, 加碼策略倒數計時10NumericUpDown}
        加碼策略.已跑次數NumUpDownList = {加碼策略已跑次數1NumericUpDown, 加碼策略已跑次數2NumericUpDown, 加碼策略已跑次數3NumericUpDown, 加碼策略已跑次數4NumericUpDown, 加碼策略已跑次數5NumericUpDown, 加碼策略已跑次數6NumericUpDown, 加碼策略已跑次數7NumericUpDown, 加碼策略已跑次數8NumericUpDown, 加碼策略已跑次數9NumericUpDown, 加碼策略已跑次數10NumericUpDown}
        加碼策略.狀態備註TextBoxList = {加碼策略狀態備註1TextBox, 加碼策略狀態備註2TextBox, 加碼策略狀態備註3TextBox, 加碼策略狀態備註4TextBox, 加碼策略狀態備註5TextBox, 加碼策略狀態備註6TextBox, 加碼策略狀態備註7TextBox, 加碼策略狀態備註8TextBox, 加碼策略狀態備註9TextBox, 加碼策略狀態備註10TextBox}
        ' The defaults alternate the first two options across rows, and position index 5 + i\2
        ' gives rows 0 and 1 index 5, on up to rows 8 and 9 at index 9.
        For i = 0 To 9
            加碼策略.買賣權CBList(i).SelectedIndex = IIf(i Mod 2 = 0, 0, 1)
            加碼策略.檔位CBList(i).SelectedIndex = 5 + i \ 2
            加碼策略.買賣CBList(i).SelectedIndex = 1
            加碼策略.價位CBList(i).SelectedIndex = 3

        Next
        ' Each parameter control is also wired to 加碼策略ApplyColorChange, which Save and Load call
        ' directly as well.
        AddHandler 加碼策略總開關CheckBox.CheckedChanged, AddressOf 加碼策略ApplyColorChange
        AddHandler 加碼策略刪單CheckBox.CheckedChanged, AddressOf 加碼策略ApplyColorChange
        AddHandler 加碼策略刪單秒數NumericUpDown.ValueChanged, AddressOf 加碼策略ApplyColorChange
        AddHandler 加碼策略振幅NumericUpDown.ValueChanged, AddressOf 加碼策略ApplyColorChange
        For i = 0 To 9
            AddHandler 加碼策略.買賣權CBList(i).TextChanged, AddressOf 加碼策略ApplyColorChange
            AddHandler 加碼策略.檔位CBList(i).TextChanged, AddressOf 加碼策略ApplyColorChange
            AddHandler 加碼策略.買賣CBList(i).TextChanged, AddressOf 加碼策略ApplyColorChange
            AddHandler 加碼策略.價位CBList(i).TextChanged, AddressOf 加碼策略ApplyColorChange
            AddHandler 加碼策略.口數NumUpDownList(i).ValueChanged, AddressOf 加碼策略ApplyColorChange
            AddHandler 加碼策略.間隔秒NumUpDownList(i).ValueChanged, AddressOf 加碼策略ApplyColorChange
            AddHandler 加碼策略.下單次數NumUpDownList(i).ValueChanged, AddressOf 加碼策略ApplyColorChange
            AddHandler 加碼策略.保證金NumUpDownList(i).ValueChanged, AddressOf 加碼策略ApplyColorChange
        Next
    End Sub

End Class
