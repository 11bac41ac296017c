' Runs the settings panels and background work for two trading strategies on the main form: one
' whose pending orders a timer cancels, and a trim strategy that closes option positions one order
' at a time. Each panel has a settings object (加碼策略2, 減碼策略2) that matches its controls only after
' Apply or a load. Change events on the controls call an ApplyColorChange method, which turns the
' Apply button red while controls and object differ. For the trim strategy, 參數Save copies controls
' into the object and writes a comma-separated file, 參數Load puts a file back into the controls and
' then saves, and 減碼策略2sub uses the saved values to send one closing order per call.
Imports System.IO
Imports System.Text
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "加碼2"
    ''' <summary>
    ''' Apply copies the panel controls into the 加碼策略2 object and writes the working settings file,
    ''' with no named preset (empty name, save False).
    ''' </summary>
    Private Sub 加碼策略2ApplyButton_Click(sender As Object, e As EventArgs) Handles 加碼策略2ApplyButton.Click
        加碼策略2參數Save("", False)
        MsgBox("加碼策略2_參數已儲存")

    End Sub

    ''' <summary>
    ''' Every control listed here must also be compared in 加碼策略2ApplyColorChange, or a change to it
    ''' will not turn the Apply button red. Call it once only, because each extra call attaches the
    ''' handler again.
    ''' </summary>
    Public Sub 加碼策略2初始委派()
        AddHandler 加碼策略2總開關CheckBox.CheckedChanged, AddressOf 加碼策略2ApplyColorChange
        AddHandler 加碼策略2刪單CheckBox.CheckedChanged, AddressOf 加碼策略2ApplyColorChange
        AddHandler 加碼策略2刪單秒數NumericUpDown.ValueChanged, AddressOf 加碼策略2ApplyColorChange
        AddHandler 加碼策略2振幅NumericUpDown.ValueChanged, AddressOf 加碼策略2ApplyColorChange
        AddHandler 加碼策略2價位ComboBox.TextChanged, AddressOf 加碼策略2ApplyColorChange

        AddHandler 加碼策略2下限點數RadioButton.CheckedChanged, AddressOf 加碼策略2ApplyColorChange
        AddHandler 加碼策略2下限點數NumericUpDown.ValueChanged, AddressOf 加碼策略2ApplyColorChange
        AddHandler 加碼策略2下限檔位RadioButton.CheckedChanged, AddressOf 加碼策略2ApplyColorChange
        AddHandler 加碼策略2下限檔位ComboBox.TextChanged, AddressOf 加碼策略2ApplyColorChange

        AddHandler 加碼策略2上限點數RadioButton.CheckedChanged, AddressOf 加碼策略2ApplyColorChange
        AddHandler 加碼策略2上限點數NumericUpDown.ValueChanged, AddressOf 加碼策略2ApplyColorChange
        AddHandler 加碼策略2上限檔位RadioButton.CheckedChanged, AddressOf 加碼策略2ApplyColorChange
        AddHandler 加碼策略2上限檔位ComboBox.TextChanged, AddressOf 加碼策略2ApplyColorChange

        AddHandler 加碼策略2口數NumericUpDown.ValueChanged, AddressOf 加碼策略2ApplyColorChange
        AddHandler 加碼策略2秒數NumericUpDown.ValueChanged, AddressOf 加碼策略2ApplyColorChange
        AddHandler 加碼策略2保證金不足CheckBox.CheckedChanged, AddressOf 加碼策略2ApplyColorChange
        AddHandler 加碼策略2保證金不足錢NumericUpDown.ValueChanged, AddressOf 加碼策略2ApplyColorChange

        AddHandler 加碼策略2點數均高CheckBox.CheckedChanged, AddressOf 加碼策略2ApplyColorChange
        AddHandler 加碼策略2點數均高點NumericUpDown.ValueChanged, AddressOf 加碼策略2ApplyColorChange

        AddHandler 加碼策略2保證金不足錢RadioButton.CheckedChanged, AddressOf 加碼策略2ApplyColorChange
        AddHandler 加碼策略2保證金不足趴RadioButton.CheckedChanged, AddressOf 加碼策略2ApplyColorChange
        AddHandler 加碼策略2保證金不足趴NumericUpDown.ValueChanged, AddressOf 加碼策略2ApplyColorChange

    End Sub

    ''' <summary>
    ''' Compares each stored 加碼策略2 field with its control. If any one differs, the Apply button
    ''' turns red until the next save makes them match again.
    ''' </summary>
    Public Sub 加碼策略2ApplyColorChange(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim mode As Boolean = False
        If 加碼策略2.總開關 <> 加碼策略2總開關CheckBox.Checked Then mode = True
        If 加碼策略2.刪單秒數 <> 加碼策略2刪單秒數NumericUpDown.Value Then mode = True
        If 加碼策略2.設定振幅 <> 加碼策略2振幅NumericUpDown.Value Then mode = True
        If 加碼策略2.價位 <> 加碼策略2價位ComboBox.Text Then mode = True

        If 加碼策略2.下限點數RB <> 加碼策略2下限點數RadioButton.Checked Then mode = True
        If 加碼策略2.下限點數 <> 加碼策略2下限點數NumericUpDown.Value Then mode = True
        If 加碼策略2.下限檔位RB <> 加碼策略2下限檔位RadioButton.Checked Then mode = True
        If 加碼策略2.下限檔位 <> 加碼策略2下限檔位ComboBox.Text Then mode = True

        If 加碼策略2.上限點數RB <> 加碼策略2上限點數RadioButton.Checked Then mode = True
        If 加碼策略2.上限點數 <> 加碼策略2上限點數NumericUpDown.Value Then mode = True
        If 加碼策略2.上限檔位RB <> 加碼策略2上限檔位RadioButton.Checked Then mode = True
        If 加碼策略2.上限檔位 <> 加碼策略2上限檔位ComboBox.Text Then mode = True

        If 加碼策略2.口數 <> 加碼策略2口數NumericUpDown.Value Then mode = True
        If 加碼策略2.秒數 <> 加碼策略2秒數NumericUpDown.Value Then mode = True
        If 加碼策略2.保證金不足 <> 加碼策略2保證金不足CheckBox.Checked Then mode = True
        If 加碼策略2.保證金不足錢 <> 加碼策略2保證金不足錢NumericUpDown.Value Then mode = True
        If 加碼策略2.點數均高 <> 加碼策略2點數均高CheckBox.Checked Then mode = True
        If 加碼策略2.點數均高點 <> 加碼策略2點數均高點NumericUpDown.Value Then mode = True

        If 加碼策略2.保證金不足錢RB <> 加碼策略2保證金不足錢RadioButton.Checked Then mode = True
        If 加碼策略2.保證金不足趴RB <> 加碼策略2保證金不足趴RadioButton.Checked Then mode = True
        If 加碼策略2.保證金不足趴 <> 加碼策略2保證金不足趴NumericUpDown.Value Then mode = True

        ' Nothing becomes Color.Empty, which sets the button back to its default text colour
        ' instead of a fixed black.
        If mode Then
            加碼策略2ApplyButton.ForeColor = Color.Red
        Else
            加碼策略2ApplyButton.ForeColor = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Cancels at most one pending order per tick. The order must be marked for deletion and placed
    ''' by 加碼策略2, and the check only runs during the day or night session windows.
    ''' </summary>
    Private Sub 加碼策略2Timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles 加碼策略2Timer.Tick

        If (OrderStatusDataGridView.RowCount > 0) Then

            Dim 每日開始 As Boolean = False
            Dim 每日結束 As Boolean = False
            ' The day window is 08:45 to 13:45 inclusive. The night window crosses midnight, so it
            ' uses OrElse: 16:00 and 03:00 both match, while 14:00 and 06:00 match neither and
            ' cancel nothing.
            If TimeValue(Now().ToString("HH:mm:ss")) >= TimeValue("08:45:00") AndAlso TimeValue(Now().ToString("HH:mm:ss")) <= TimeValue("13:45:00") Then
                每日開始 = True
                每日結束 = False
            ElseIf TimeValue(Now().ToString("HH:mm:ss")) >= TimeValue("15:00:00") OrElse TimeValue(Now().ToString("HH:mm:ss")) <= TimeValue("05:00:00") Then
                每日開始 = False
                每日結束 = True
            Else
                每日開始 = False
                每日結束 = False
            End If
            For i As Integer = 0 To OrderStatusDataGridView.RowCount - 1 Step 1
                Dim dealer As String = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("下單者O"))
                Dim order As String = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("委託書號O"))
                Dim del As String = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("刪O"))
                ' The row's own order time lets an order placed before the strategy's latest 委託時間
                ' still reach its deadline.
                Dim OrderTime As DateTime = ParseLogTime(SafeCellString(OrderStatusDataGridView.Rows(i).Cells("委託時間O")))
                ' Only rows whose 刪O cell holds exactly "刪" and whose dealer is this strategy can
                ' be cancelled. Rows from other strategies or manual orders are left alone.
                If del = "刪" AndAlso dealer = "加碼策略2" Then
                    If 每日開始 Then
                        ' The deadline is 秒數 minus 2. With 秒數 = 10, an order placed at 09:00:00
                        ' becomes eligible at 09:00:08, counted from either the strategy's last
                        ' order time or the row's time, whichever comes first.
                        If Now >= 加碼策略2.委託時間.AddSeconds(加碼策略2.秒數 - 2) OrElse Now >= OrderTime.AddSeconds(加碼策略2.秒數 - 2) Then                            '秒數改成2秒前刪單  20230207
                            Delete(order, dealer)
                            ' Returning after one Delete keeps the tick to a single cancel. Any
                            ' other eligible rows wait for the following ticks.
                            Return
                        End If
                    ElseIf 每日結束 Then
                        If Now >= 加碼策略2.委託時間.AddSeconds(加碼策略2.秒數 - 2) OrElse Now >= OrderTime.AddSeconds(加碼策略2.秒數 - 2) Then                            '秒數改成2秒前刪單  20230207
                            Delete(order, dealer)
                            Return
                        End If
                    End If
                End If

            Next
        End If
    End Sub
#End Region
#Region "修改 加碼策略2"
    ''' <summary>
    ''' The combo indexes are set before the handlers are attached, so these defaults do not fire
    ''' 加碼策略2ApplyColorChange. Each index must exist in the combo's item list.
    ''' </summary>
    Public Sub 加碼策略2畫面預設()

        加碼策略2價位ComboBox.SelectedIndex = 3
        加碼策略2下限檔位ComboBox.SelectedIndex = 6
        加碼策略2上限檔位ComboBox.SelectedIndex = 6
        加碼策略2初始委派()

    End Sub

    ''' <summary>
    ''' Double-clicking either the A or the B box clears the same recordedNumbers collection on
    ''' 加碼策略, not on 加碼策略2.
    ''' </summary>
    Private Sub 加碼策略2A值TextBox_DoubleClick(sender As Object, e As EventArgs) Handles 加碼策略2A值TextBox.DoubleClick
        加碼策略.recordedNumbers.Clear()
    End Sub

    Private Sub 加碼策略2B值TextBox_DoubleClick(sender As Object, e As EventArgs) Handles 加碼策略2B值TextBox.DoubleClick
        加碼策略.recordedNumbers.Clear()

    End Sub

    Private Sub 減碼策略2總開關CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 減碼策略2總開關CheckBox.CheckedChanged
    End Sub

    ''' <summary>
    ''' Called with the total call and put points. It may send one closing order. While the C box is
    ''' below the amplitude setting, it waits at least 秒數 seconds between orders.
    ''' </summary>
    Public Sub 減碼策略2sub(ByVal CallPoint As Double, ByVal PutPoint As Double)
        ' A blank C box or a disabled master switch clears 立即啟動 and sends nothing. Val reads only
        ' the leading number, so text like "12abc" counts as 12.
        If 減碼策略2.總開關 AndAlso 減碼策略2C值TextBox.Text <> "" AndAlso Val(減碼策略2C值TextBox.Text) < 減碼策略2.設定振幅 Then
            減碼策略2立即啟動CheckBox.Checked = True
            ' 委託時間 is reset below before any order is chosen, so this spacing also applies to
            ' attempts that end without an order.
            If Now >= (減碼策略2.委託時間.AddSeconds(減碼策略2.秒數)) AndAlso 減碼策略2立即啟動CheckBox.Checked Then
                ' The only thing that blocks it is 點數均低 being on while both totals are at or below
                ' 點數均低點. With the limit at 50, totals of 40 and 30 wait, but 40 and 60 continue.
                If (減碼策略2.點數均低 AndAlso (CallPoint <= 減碼策略2.點數均低點 AndAlso PutPoint <= 減碼策略2.點數均低點)) = False Then
                    writeLog("減碼策略2 類穩步清倉 不符合暫緩作業 CALL/PUT總點數均低於=" & 減碼策略2.點數均低點 & "  Call總點數=" & CallPoint & "  Put總點數=" & PutPoint & "  點數均低開關=" & 減碼策略2.點數均低)
                    減碼策略2.委託時間 = Now
                    writeLog("減碼策略2.委託時間=" & 減碼策略2.委託時間)
                    ' The side with the larger total is reduced, and a tie counts as the call
                    ' side. Here that means buying back a short call or selling a long put.
                    If CallPoint >= PutPoint Then
                        ' The helper returns "symbol,quantity" or an empty string. Only the first
                        ' two comma parts are used.
                        Dim mys As String = Find最價內OP有部位("C", "空")
                        Dim myl As String = Find最價內OP有部位("P", "多")
                        Dim ss As String = ""
                        Dim sl As String = ""
                        Dim ns As Integer = 0
                        Dim nl As Integer = 0
                        If mys <> "" Then
                            Dim part() As String = Split(mys, ",")
                            ss = part(0)
                            ' Math.Abs makes the quantity positive, so a short position held as -3
                            ' gives ns = 3.
                            ns = Math.Abs(CInt(part(1)))
                            ' When 不處理 is on, a leg whose bid is at or below 不處理點 is dropped by
                            ' blanking its symbol. The quantity stays but is then ignored.
                            If 減碼策略2.不處理 AndAlso Symbol(ss).買價 <= 減碼策略2.不處理點 Then
                                writeLog("減碼策略2 類穩步清倉 點數太小不處理  " & ss & " 點數太小")
                                ss = ""
                            End If
                        End If
                        If myl <> "" Then
                            Dim part() As String = Split(myl, ",")
                            sl = part(0)
                            nl = Math.Abs(CInt(part(1)))
                            If 減碼策略2.不處理 AndAlso Symbol(sl).買價 <= 減碼策略2.不處理點 Then
                                writeLog("減碼策略2 類穩步清倉 點數太小不處理  " & sl & " 點數太小")
                                sl = ""
                            End If
                        End If
                        writeLog("減碼策略2 類穩步清倉 CALL總點數較大 CALL=" & CallPoint & " PUT=" & PutPoint & " CALL空頭代碼=" & ss & " PUT多頭代碼=" & sl & " CALL空頭口數=" & ns & " PUT多頭口數=" & nl, True)
                        ' When both legs are still usable, the leg with the higher bid is closed
                        ' first. A tie goes to the short leg.
                        If ss <> "" AndAlso sl <> "" Then
                            If Symbol(ss).買價 >= Symbol(sl).買價 Then
                                Dim price As Double = CheckOPOrderPrice("B", ss, 減碼策略2.價位)
                                ' The quantity is capped by both the setting and the holding: 口數 =
                                ' 2 with 3 held sends 2. Characters 4 to 8 of the symbol are
                                ' passed to Order as an integer, and SimOrderCheckBox picks the
                                ' first argument.
                                Order(Not SimOrderCheckBox.Checked, "B", Math.Min(減碼策略2.口數, ns), "C", CInt(Mid(ss, 4, 5)), price, "R", ss, "減碼策略2")
                                ' Only one order is sent per call. The other leg waits for a later
                                ' call, after 秒數 has passed again.
                                Exit Sub
                            Else
                                Dim price As Double = CheckOPOrderPrice("S", sl, 減碼策略2.價位)
                                Order(Not SimOrderCheckBox.Checked, "S", Math.Min(減碼策略2.口數, nl), "P", CInt(Mid(sl, 4, 5)), price, "R", sl, "減碼策略2")
                                Exit Sub
                            End If

                        Else
                            ' With only one usable leg, that leg is closed. With none, the
                            ' strategy turns itself off.
                            If ss <> "" Then
                                Dim price As Double = CheckOPOrderPrice("B", ss, 減碼策略2.價位)
                                Order(Not SimOrderCheckBox.Checked, "B", Math.Min(減碼策略2.口數, ns), "C", CInt(Mid(ss, 4, 5)), price, "R", ss, "減碼策略2")
                                Exit Sub
                            End If
                            If sl <> "" Then
                                Dim price As Double = CheckOPOrderPrice("S", sl, 減碼策略2.價位)
                                Order(Not SimOrderCheckBox.Checked, "S", Math.Min(減碼策略2.口數, nl), "P", CInt(Mid(sl, 4, 5)), price, "R", sl, "減碼策略2")
                                Exit Sub
                            End If
                            ' Saving here writes the cleared master switch to the working file, so
                            ' the switch is still off after a reload.
                            writeLog("減碼策略2 類穩步清倉 結束作業 找不到可平倉部位")
                            減碼策略2立即啟動CheckBox.Checked = False
                            減碼策略2總開關CheckBox.Checked = False
                            減碼策略2參數Save("", False)

                        End If
                    Else
                        ' Mirror of the call branch: the put total is larger, so it buys back a
                        ' short put or sells a long call.
                        Dim mys As String = Find最價內OP有部位("P", "空")
                        Dim myl As String = Find最價內OP有部位("C", "多")
                        Dim ss As String = ""
                        Dim sl As String = ""
                        Dim ns As Integer = 0
                        Dim nl As Integer = 0
                        If mys <> "" Then
                            Dim part() As String = Split(mys, ",")
                            ss = part(0)
                            ns = Math.Abs(CInt(part(1)))
                            If 減碼策略2.不處理 AndAlso Symbol(ss).買價 <= 減碼策略2.不處理點 Then
                                writeLog("減碼策略2 類穩步清倉 點數太小不處理  " & ss & " 點數太小")
                                ss = ""
                            End If
                        End If
                        If myl <> "" Then
                            Dim part() As String = Split(myl, ",")
                            sl = part(0)
                            nl = Math.Abs(CInt(part(1)))
                            If 減碼策略2.不處理 AndAlso Symbol(sl).買價 <= 減碼策略2.不處理點 Then
                                writeLog("減碼策略2 類穩步清倉 點數太小不處理  " & sl & " 點數太小")
                                sl = ""
                            End If
                        End If

                        writeLog("減碼策略2 類穩步清倉 PUT總點數較大 CALL=" & CallPoint & " PUT=" & PutPoint & " PUT空頭代碼=" & ss & " CALL多頭代碼=" & sl & " PUT空頭口數=" & ns & " CALL多頭口數=" & nl, True)
                        ' Same choice as the call branch: the higher bid wins, and a tie goes to
                        ' the short leg.
                        If ss <> "" AndAlso sl <> "" Then
                            If Symbol(ss).買價 >= Symbol(sl).買價 Then
                                Dim price As Double = CheckOPOrderPrice("B", ss, 減碼策略2.價位)
                                Order(Not SimOrderCheckBox.Checked, "B", Math.Min(減碼策略2.口數, ns), "P", CInt(Mid(ss, 4, 5)), price, "R", ss, "減碼策略2")
                                Exit Sub
                            Else
                                Dim price As Double = CheckOPOrderPrice("S", sl, 減碼策略2.價位)
                                Order(Not SimOrderCheckBox.Checked, "S", Math.Min(減碼策略2.口數, nl), "C", CInt(Mid(sl, 4, 5)), price, "R", sl, "減碼策略2")
                                Exit Sub
                            End If

                        Else
                            ' Only one leg usable: close it. Otherwise fall through, log, and
                            ' switch the strategy off.
                            If ss <> "" Then
                                Dim price As Double = CheckOPOrderPrice("B", ss, 減碼策略2.價位)
                                Order(Not SimOrderCheckBox.Checked, "B", Math.Min(減碼策略2.口數, ns), "P", CInt(Mid(ss, 4, 5)), price, "R", ss, "減碼策略2")
                                Exit Sub
                            End If
                            If sl <> "" Then
                                Dim price As Double = CheckOPOrderPrice("S", sl, 減碼策略2.價位)
                                Order(Not SimOrderCheckBox.Checked, "S", Math.Min(減碼策略2.口數, nl), "C", CInt(Mid(sl, 4, 5)), price, "R", sl, "減碼策略2")
                                Exit Sub
                            End If
                            writeLog("減碼策略2 類穩步清倉 結束作業 找不到可平倉部位")
                            減碼策略2立即啟動CheckBox.Checked = False
                            減碼策略2總開關CheckBox.Checked = False
                            減碼策略2參數Save("", False)

                        End If
                    End If
                End If

            End If

        Else
            減碼策略2立即啟動CheckBox.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Copies every setting from the controls into 減碼策略2 and builds one comma-joined line in a
    ''' fixed field order. 參數Load reads fields back by position, so the two orders must stay the
    ''' same.
    ''' </summary>
    Public Sub 減碼策略2參數Save(ByVal myname As String, Optional ByVal save As Boolean = False)

        writeLog("減碼策略2參數Save  myname=" & myname & "  save=" & save)

        ' Each field is followed by a comma, so ten fields split into eleven parts with an empty
        ' last part. Fields are indexed 0 for the master switch through 9 for 點數均低點.
        Dim data As String = ""
        減碼策略2.總開關 = 減碼策略2總開關CheckBox.Checked
        data = data & 減碼策略2.總開關 & ","
        減碼策略2.刪單秒數 = 減碼策略2刪單秒數NumericUpDown.Value
        data = data & 減碼策略2.刪單秒數 & ","
        減碼策略2.設定振幅 = 減碼策略2振幅NumericUpDown.Value
        data = data & 減碼策略2.設定振幅 & ","
        減碼策略2.價位 = 減碼策略2價位ComboBox.Text
        data = data & 減碼策略2.價位 & ","
        減碼策略2.口數 = 減碼策略2口數NumericUpDown.Value
        data = data & 減碼策略2.口數 & ","
        減碼策略2.秒數 = 減碼策略2秒數NumericUpDown.Value
        data = data & 減碼策略2.秒數 & ","

        減碼策略2.不處理 = 減碼策略2不處理CheckBox.Checked
        data = data & 減碼策略2.不處理 & ","
        減碼策略2.不處理點 = 減碼策略2不處理點NumericUpDown.Value
        data = data & 減碼策略2.不處理點 & ","
        減碼策略2.點數均低 = 減碼策略2點數均低CheckBox.Checked
        data = data & 減碼策略2.點數均低 & ","
        減碼策略2.點數均低點 = 減碼策略2點數均低點NumericUpDown.Value
        data = data & 減碼策略2.點數均低點 & ","

        writeLog("減碼策略2參數Save data=" & data)


        ' The working file is always written, even when a named preset is also saved.
        File.WriteAllText(mydocpath & "\conf\TrimmingOrder2Setup.txt", data, Encoding.UTF8)

        ' A preset file is named after myname, so an empty name while save is True writes a file
        ' called ".txt".
        If save = True Then
            File.WriteAllText(mydocpath & "\conf\para\" & myname & ".txt", data, Encoding.UTF8)
            MsgBox("減碼策略2參數Save  " & myname)
        End If

        減碼策略2ApplyColorChange(Nothing, EventArgs.Empty)
        ' The colour check runs after the object is updated, so the Apply button goes back to
        ' normal. The tab control is then repainted.
        TabControl2.Invalidate()
    End Sub

    ''' <summary>
    ''' Loads a named preset from the para folder, or the working file when ori is True. It then
    ''' saves, so the working file and the object match whatever the controls show.
    ''' </summary>
    Public Sub 減碼策略2參數Load(ByVal myname As String, Optional ByVal ori As Boolean = False)
        Dim MyFile As String = mydocpath & "\conf\para\" & myname & ".txt"
        If ori Then
            MyFile = mydocpath & "\conf\TrimmingOrder2Setup.txt"
        Else
            writeLog("減碼策略2參數Load  myname=" & myname)
        End If
        ' If the file does not exist, nothing is loaded, but the current controls are still saved
        ' below.
        If File.Exists(MyFile) Then
            ' Open the file to read from.
            Dim readText As String() = File.ReadAllText(MyFile, Encoding.UTF8).Split(","c)
            ' A missing field, a value that will not convert, or a number outside a
            ' NumericUpDown's range fails the load. Fields before the failing one are already
            ' applied.
            Try
                減碼策略2總開關CheckBox.Checked = False

                減碼策略2刪單秒數NumericUpDown.Value = readText(1)
                減碼策略2振幅NumericUpDown.Value = readText(2)
                減碼策略2價位ComboBox.Text = readText(3)
                減碼策略2口數NumericUpDown.Value = readText(4)
                減碼策略2秒數NumericUpDown.Value = readText(5)
                減碼策略2不處理CheckBox.Checked = readText(6)
                減碼策略2不處理點NumericUpDown.Value = readText(7)
                減碼策略2點數均低CheckBox.Checked = readText(8)
                減碼策略2點數均低點NumericUpDown.Value = readText(9)
            Catch ex As Exception
                ' The broken file is deleted, and the flag asks the program to close. The return
                ' skips the final save, so the working file is not overwritten with partial
                ' values.
                File.Delete(MyFile)
                MsgBox("減碼策略2參數讀檔失敗，將關閉程式")
                參數讀檔失敗要關程式 = True
                Return
            End Try
            If Not ori Then 減碼策略2總開關CheckBox.Checked = False
            TabControl2.Invalidate()
            ' For a preset named like "X_abc", the text after the first underscore ("abc") is
            ' shown in the save dialog's combo.
            If InStr(myname, "_") > 0 Then
                Dim part() As String = Split(myname, "_")
                存參數Form.ComboBox1.Text = part(1)
            End If

        End If
        減碼策略2參數Save("", False)
        減碼策略2ApplyColorChange(Nothing, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' The shared save dialog reads its label to know which strategy it is saving for, so the label
    ''' is set before the dialog is shown.
    ''' </summary>
    Private Sub 減碼策略2SaveButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 減碼策略2SaveButton.Click
        存參數Form.Label1.Text = "減碼策略2"

        存參數Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same pattern for the shared load dialog, which reads its label to choose the strategy.
    ''' </summary>
    Private Sub 減碼策略2LoadButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 減碼策略2LoadButton.Click
        取參數Form.Label1.Text = "減碼策略2"

        取參數Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Apply writes only the working file. Named presets are saved through the dialog.
    ''' </summary>
    Private Sub 減碼策略2ApplyButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 減碼策略2ApplyButton.Click
        減碼策略2參數Save("", False)
        MsgBox("減碼策略2_參數已儲存")

    End Sub

    ''' <summary>
    ''' 刪單CheckBox is wired here, but 減碼策略2ApplyColorChange does not compare it, so changing it
    ''' alone leaves the button as it is.
    ''' </summary>
    Public Sub 減碼策略2初始委派()
        AddHandler 減碼策略2總開關CheckBox.CheckedChanged, AddressOf 減碼策略2ApplyColorChange
        AddHandler 減碼策略2刪單CheckBox.CheckedChanged, AddressOf 減碼策略2ApplyColorChange
        AddHandler 減碼策略2刪單秒數NumericUpDown.ValueChanged, AddressOf 減碼策略2ApplyColorChange
        AddHandler 減碼策略2振幅NumericUpDown.ValueChanged, AddressOf 減碼策略2ApplyColorChange
        AddHandler 減碼策略2價位ComboBox.TextChanged, AddressOf 減碼策略2ApplyColorChange


        AddHandler 減碼策略2口數NumericUpDown.ValueChanged, AddressOf 減碼策略2ApplyColorChange
        AddHandler 減碼策略2秒數NumericUpDown.ValueChanged, AddressOf 減碼策略2ApplyColorChange
        AddHandler 減碼策略2不處理CheckBox.CheckedChanged, AddressOf 減碼策略2ApplyColorChange
        AddHandler 減碼策略2不處理點NumericUpDown.ValueChanged, AddressOf 減碼策略2ApplyColorChange
        AddHandler 減碼策略2點數均低CheckBox.CheckedChanged, AddressOf 減碼策略2ApplyColorChange
        AddHandler 減碼策略2點數均低點NumericUpDown.ValueChanged, AddressOf 減碼策略2ApplyColorChange

    End Sub

    ''' <summary>
    ''' Checks the same ten fields that 減碼策略2參數Save stores. If any control differs from its field,
    ''' the Apply button shows red.
    ''' </summary>
    Public Sub 減碼策略2ApplyColorChange(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim mode As Boolean = False
        If 減碼策略2.總開關 <> 減碼策略2總開關CheckBox.Checked Then mode = True
        If 減碼策略2.刪單秒數 <> 減碼策略2刪單秒數NumericUpDown.Value Then mode = True
        If 減碼策略2.設定振幅 <> 減碼策略2振幅NumericUpDown.Value Then mode = True
        If 減碼策略2.價位 <> 減碼策略2價位ComboBox.Text Then mode = True

        If 減碼策略2.口數 <> 減碼策略2口數NumericUpDown.Value Then mode = True
        If 減碼策略2.秒數 <> 減碼策略2秒數NumericUpDown.Value Then mode = True
        If 減碼策略2.不處理 <> 減碼策略2不處理CheckBox.Checked Then mode = True
        If 減碼策略2.不處理點 <> 減碼策略2不處理點NumericUpDown.Value Then mode = True
        If 減碼策略2.點數均低 <> 減碼策略2點數均低CheckBox.Checked Then mode = True
        If 減碼策略2.點數均低點 <> 減碼策略2點數均低點NumericUpDown.Value Then mode = True

        If mode Then
            減碼策略2ApplyButton.ForeColor = Color.Red
        Else
            減碼策略2ApplyButton.ForeColor = Nothing
        End If
    End Sub


#End Region
End Class
