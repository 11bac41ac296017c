' Drives two sets of automated order features on the main form: three timed close-out slots and a
' 20-row "fancy order" grid. Each close-out slot keeps a settings object that its Apply button is
' compared against, and a shared timer scans the order status grid to cancel that slot's orders
' once they have been live long enough. Fancy-order rows are started and stopped from per-row
' status buttons. Their parameters travel from the controls into the 花式下單 arrays and then to a
' comma-separated file, which the load routine reads back into the controls. Every load ends by
' saving again, so the default file always reflects what is on screen.
Imports System.Web
Imports System.Security.Cryptography
Imports System.Text
Imports System.IO
Imports Newtonsoft
Imports System.Threading.Thread
Imports Google.Apis.Sheets.v4
Imports Google.Apis.Sheets.v4.Data
Imports Google.Apis.Services
Imports Google.Apis.Auth.OAuth2


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Compares every field of the first close-out slot's applied settings with the matching
    ''' control and marks the Apply button red when any of them differ. A single mismatch is enough,
    ''' and no early exit is taken. This routine, and its copies for slots 2 and 3, are invoked from
    ''' elsewhere through the event-handler signature.
    ''' </summary>
    Public Sub 指定清倉1ApplyColorChange(sender As Object, e As EventArgs)
        Dim changed As Boolean = False
        If 指定清倉1.總開關 <> 指定清倉1總開關CheckBox.Checked Then changed = True
        If 指定清倉1.重啟總開關狀態 <> 指定清倉1重啟總開關狀態ComboBox.Text Then changed = True
        If 指定清倉1.價位 <> 指定清倉1價位ComboBox.Text Then changed = True
        ' The NumericUpDown value is a Decimal, so the stored count is converted with CDec before
        ' comparing. Point fields go the other way and convert the control to Double.
        If CDec(指定清倉1.口數) <> 指定清倉1口數NumericUpDown.Value Then changed = True
        If CDec(指定清倉1.秒數) <> 指定清倉1秒數NumericUpDown.Value Then changed = True
        If 指定清倉1.下限點數RB <> 指定清倉1下限點數RadioButton.Checked Then changed = True
        If 指定清倉1.下限點數 <> CDbl(指定清倉1下限點數NumericUpDown.Value) Then changed = True
        If 指定清倉1.下限檔位RB <> 指定清倉1下限檔位RadioButton.Checked Then changed = True
        If 指定清倉1.下限檔位 <> 指定清倉1下限檔位ComboBox.Text Then changed = True
        If 指定清倉1.下限履約價RB <> 指定清倉1下限履約價RadioButton.Checked Then changed = True
        If CDec(指定清倉1.下限履約價) <> 指定清倉1下限履約價NumericUpDown.Value Then changed = True
        If 指定清倉1.上限點數RB <> 指定清倉1上限點數RadioButton.Checked Then changed = True
        If 指定清倉1.上限點數 <> CDbl(指定清倉1上限點數NumericUpDown.Value) Then changed = True
        If 指定清倉1.上限檔位RB <> 指定清倉1上限檔位RadioButton.Checked Then changed = True
        If 指定清倉1.上限檔位 <> 指定清倉1上限檔位ComboBox.Text Then changed = True
        If 指定清倉1.上限履約價RB <> 指定清倉1上限履約價RadioButton.Checked Then changed = True
        If CDec(指定清倉1.上限履約價) <> 指定清倉1上限履約價NumericUpDown.Value Then changed = True
        If 指定清倉1.庫存BS <> 指定清倉1庫存BSComboBox.Text Then changed = True
        If 指定清倉1.庫存CP <> 指定清倉1庫存CPComboBox.Text Then changed = True

        If 指定清倉1.定時啟動1 <> 指定清倉1定時啟動1CheckBox.Checked Then changed = True
        If 指定清倉1.定時啟動2 <> 指定清倉1定時啟動2CheckBox.Checked Then changed = True
        If 指定清倉1.定時啟動3 <> 指定清倉1定時啟動3CheckBox.Checked Then changed = True
        ' A DateTimePicker value carries both date and time. A picker refilled with the same clock
        ' time on a later day therefore also counts as a change.
        If 指定清倉1.預約時間1 <> 指定清倉1預約時間1DateTimePicker.Value Then changed = True
        If 指定清倉1.預約時間2 <> 指定清倉1預約時間2DateTimePicker.Value Then changed = True
        If 指定清倉1.預約時間3 <> 指定清倉1預約時間3DateTimePicker.Value Then changed = True

        ' Assigning Nothing returns the button to its default text color once the controls match
        ' the applied settings again.
        If changed Then
            指定清倉1ApplyButton.ForeColor = Color.Red
        Else
            指定清倉1ApplyButton.ForeColor = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same check as for slot 1, reading the slot-2 settings object and the slot-2 controls.
    ''' </summary>
    Public Sub 指定清倉2ApplyColorChange(sender As Object, e As EventArgs)
        Dim changed As Boolean = False
        If 指定清倉2.總開關 <> 指定清倉2總開關CheckBox.Checked Then changed = True
        If 指定清倉2.重啟總開關狀態 <> 指定清倉2重啟總開關狀態ComboBox.Text Then changed = True
        If 指定清倉2.價位 <> 指定清倉2價位ComboBox.Text Then changed = True
        If CDec(指定清倉2.口數) <> 指定清倉2口數NumericUpDown.Value Then changed = True
        If CDec(指定清倉2.秒數) <> 指定清倉2秒數NumericUpDown.Value Then changed = True
        If 指定清倉2.下限點數RB <> 指定清倉2下限點數RadioButton.Checked Then changed = True
        If 指定清倉2.下限點數 <> CDbl(指定清倉2下限點數NumericUpDown.Value) Then changed = True
        If 指定清倉2.下限檔位RB <> 指定清倉2下限檔位RadioButton.Checked Then changed = True
        If 指定清倉2.下限檔位 <> 指定清倉2下限檔位ComboBox.Text Then changed = True
        If 指定清倉2.下限履約價RB <> 指定清倉2下限履約價RadioButton.Checked Then changed = True
        If CDec(指定清倉2.下限履約價) <> 指定清倉2下限履約價NumericUpDown.Value Then changed = True
        If 指定清倉2.上限點數RB <> 指定清倉2上限點數RadioButton.Checked Then changed = True
        If 指定清倉2.上限點數 <> CDbl(指定清倉2上限點數NumericUpDown.Value) Then changed = True
        If 指定清倉2.上限檔位RB <> 指定清倉2上限檔位RadioButton.Checked Then changed = True
        If 指定清倉2.上限檔位 <> 指定清倉2上限檔位ComboBox.Text Then changed = True
        If 指定清倉2.上限履約價RB <> 指定清倉2上限履約價RadioButton.Checked Then changed = True
        If CDec(指定清倉2.上限履約價) <> 指定清倉2上限履約價NumericUpDown.Value Then changed = True
        If 指定清倉2.庫存BS <> 指定清倉2庫存BSComboBox.Text Then changed = True
        If 指定清倉2.庫存CP <> 指定清倉2庫存CPComboBox.Text Then changed = True

        If 指定清倉2.定時啟動1 <> 指定清倉2定時啟動1CheckBox.Checked Then changed = True
        If 指定清倉2.定時啟動2 <> 指定清倉2定時啟動2CheckBox.Checked Then changed = True
        If 指定清倉2.定時啟動3 <> 指定清倉2定時啟動3CheckBox.Checked Then changed = True
        If 指定清倉2.預約時間1 <> 指定清倉2預約時間1DateTimePicker.Value Then changed = True
        If 指定清倉2.預約時間2 <> 指定清倉2預約時間2DateTimePicker.Value Then changed = True
        If 指定清倉2.預約時間3 <> 指定清倉2預約時間3DateTimePicker.Value Then changed = True

        If changed Then
            指定清倉2ApplyButton.ForeColor = Color.Red
        Else
            指定清倉2ApplyButton.ForeColor = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same check as for slot 1, reading the slot-3 settings object and the slot-3 controls.
    ''' </summary>
    Public Sub 指定清倉3ApplyColorChange(sender As Object, e As EventArgs)
        Dim changed As Boolean = False
        If 指定清倉3.總開關 <> 指定清倉3總開關CheckBox.Checked Then changed = True
        If 指定清倉3.重啟總開關狀態 <> 指定清倉3重啟總開關狀態ComboBox.Text Then changed = True
        If 指定清倉3.價位 <> 指定清倉3價位ComboBox.Text Then changed = True
        If CDec(指定清倉3.口數) <> 指定清倉3口數NumericUpDown.Value Then changed = True
        If CDec(指定清倉3.秒數) <> 指定清倉3秒數NumericUpDown.Value Then changed = True
        If 指定清倉3.下限點數RB <> 指定清倉3下限點數RadioButton.Checked Then changed = True
        If 指定清倉3.下限點數 <> CDbl(指定清倉3下限點數NumericUpDown.Value) Then changed = True
        If 指定清倉3.下限檔位RB <> 指定清倉3下限檔位RadioButton.Checked Then changed = True
        If 指定清倉3.下限檔位 <> 指定清倉3下限檔位ComboBox.Text Then changed = True
        If 指定清倉3.下限履約價RB <> 指定清倉3下限履約價RadioButton.Checked Then changed = True
        If CDec(指定清倉3.下限履約價) <> 指定清倉3下限履約價NumericUpDown.Value Then changed = True
        If 指定清倉3.上限點數RB <> 指定清倉3上限點數RadioButton.Checked Then changed = True
        If 指定清倉3.上限點數 <> CDbl(指定清倉3上限點數NumericUpDown.Value) Then changed = True
        If 指定清倉3.上限檔位RB <> 指定清倉3上限檔位RadioButton.Checked Then changed = True
        If 指定清倉3.上限檔位 <> 指定清倉3上限檔位ComboBox.Text Then changed = True
        If 指定清倉3.上限履約價RB <> 指定清倉3上限履約價RadioButton.Checked Then changed = True
        If CDec(指定清倉3.上限履約價) <> 指定清倉3上限履約價NumericUpDown.Value Then changed = True
        If 指定清倉3.庫存BS <> 指定清倉3庫存BSComboBox.Text Then changed = True
        If 指定清倉3.庫存CP <> 指定清倉3庫存CPComboBox.Text Then changed = True

        If 指定清倉3.定時啟動1 <> 指定清倉3定時啟動1CheckBox.Checked Then changed = True
        If 指定清倉3.定時啟動2 <> 指定清倉3定時啟動2CheckBox.Checked Then changed = True
        If 指定清倉3.定時啟動3 <> 指定清倉3定時啟動3CheckBox.Checked Then changed = True
        If 指定清倉3.預約時間1 <> 指定清倉3預約時間1DateTimePicker.Value Then changed = True
        If 指定清倉3.預約時間2 <> 指定清倉3預約時間2DateTimePicker.Value Then changed = True
        If 指定清倉3.預約時間3 <> 指定清倉3預約時間3DateTimePicker.Value Then changed = True

        If changed Then
            指定清倉3ApplyButton.ForeColor = Color.Red
        Else
            指定清倉3ApplyButton.ForeColor = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Scans the order status grid each tick for rows marked cancellable and placed by one of the
    ''' three close-out slots. It issues at most one Delete per tick, because it returns right after
    ''' the first cancellation. Outside both trading windows neither session flag is set, so nothing
    ''' is cancelled. Any remaining rows are handled on later ticks.
    ''' </summary>
    Private Sub 指定清倉Timer_Tick(sender As Object, e As EventArgs) Handles 指定清倉Timer.Tick
        If OrderStatusDataGridView.RowCount > 0 Then
            Dim 日盤中, 夜盤中 As Boolean
            ' Only the clock time is compared. The day window is 08:45:00 to 13:45:00 inclusive.
            ' The night window wraps past midnight, so it uses OrElse: 15:00:00 or later, or
            ' 05:00:00 or earlier.
            If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("08:45:00") AndAlso TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("13:45:00") Then
                日盤中 = True
                夜盤中 = False
            ElseIf TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("15:00:00") OrElse TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("05:00:00") Then
                日盤中 = False
                夜盤中 = True
            Else
                日盤中 = False
                夜盤中 = False
            End If
            For i As Integer = 0 To OrderStatusDataGridView.RowCount - 1
                Dim 下單者 As String = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("下單者O"))
                Dim 委託書號 As String = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("委託書號O"))
                Dim 刪單 As String = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("刪O"))
                ' The row's order time is parsed for every row, even rows that are not
                ' cancellable.
                Dim 委託時間 As DateTime = ParseLogTime(SafeCellString(OrderStatusDataGridView.Rows(i).Cells("委託時間O")))
                ' Only rows whose delete column reads "刪" are candidates. The placer name then
                ' selects which slot's seconds setting applies.
                If 刪單 = "刪" Then
                    If 下單者 = "指定清倉1" Then
                        If 日盤中 Then
                            ' The order counts as due two seconds before the slot's seconds
                            ' setting, measured from either the slot's own order time or the row's
                            ' time. For example, with 秒數 = 10 and a row time of 09:00:00, the
                            ' order is deleted from 09:00:08 on.
                            If Now >= 指定清倉1.委託時間.AddSeconds(指定清倉1.秒數 - 2) OrElse Now >= 委託時間.AddSeconds(指定清倉1.秒數 - 2) Then
                                Delete(委託書號, 下單者)
                                ' Returning here stops the scan, so the grid being changed by
                                ' Delete is not iterated further on this tick.
                                Return
                            End If
                        ElseIf 夜盤中 Then
                            ' The night branch uses the same condition as the day branch. The
                            ' session flags only decide whether any cancellation happens at all.
                            If Now >= 指定清倉1.委託時間.AddSeconds(指定清倉1.秒數 - 2) OrElse Now >= 委託時間.AddSeconds(指定清倉1.秒數 - 2) Then
                                Delete(委託書號, 下單者)
                                Return
                            End If
                        End If
                    End If
                    If 下單者 = "指定清倉2" Then
                        If 日盤中 Then
                            If Now >= 指定清倉2.委託時間.AddSeconds(指定清倉2.秒數 - 2) OrElse Now >= 委託時間.AddSeconds(指定清倉2.秒數 - 2) Then
                                Delete(委託書號, 下單者)
                                Return
                            End If
                        ElseIf 夜盤中 Then
                            If Now >= 指定清倉2.委託時間.AddSeconds(指定清倉2.秒數 - 2) OrElse Now >= 委託時間.AddSeconds(指定清倉2.秒數 - 2) Then
                                Delete(委託書號, 下單者)
                                Return
                            End If
                        End If
                    End If
                    If 下單者 = "指定清倉3" Then
                        If 日盤中 Then
                            If Now >= 指定清倉3.委託時間.AddSeconds(指定清倉3.秒數 - 2) OrElse Now >= 委託時間.AddSeconds(指定清倉3.秒數 - 2) Then
                                Delete(委託書號, 下單者)
                                Return
                            End If
                        ElseIf 夜盤中 Then
                            If Now >= 指定清倉3.委託時間.AddSeconds(指定清倉3.秒數 - 2) OrElse Now >= 委託時間.AddSeconds(指定清倉3.秒數 - 2) Then
                                Delete(委託書號, 下單者)
                                Return
                            End If
                        End If
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Fills one slot's combo boxes with fixed default indexes and its three schedule pickers with
    ''' today's date at 13:15, 04:30 and 04:40. It then calls the slot's initialisation routine. An
    ''' index outside 1–3 skips the defaults but still makes that call.
    ''' </summary>
    Public Sub 指定清倉畫面預設(ByVal index As Integer)
        If index = 1 Then
            指定清倉1重啟總開關狀態ComboBox.SelectedIndex = 2
            指定清倉1價位ComboBox.SelectedIndex = 2
            指定清倉1下限檔位ComboBox.SelectedIndex = 0
            指定清倉1上限檔位ComboBox.SelectedIndex = 0
            指定清倉1庫存BSComboBox.SelectedIndex = 2
            指定清倉1庫存CPComboBox.SelectedIndex = 2
            指定清倉1預約時間1DateTimePicker.Value = Now.ToString("yyyy/MM/dd") & " 13:15:00"
            指定清倉1預約時間2DateTimePicker.Value = Now.ToString("yyyy/MM/dd") & " 04:30:00"
            指定清倉1預約時間3DateTimePicker.Value = Now.ToString("yyyy/MM/dd") & " 04:40:00"
        ElseIf index = 2 Then
            指定清倉2重啟總開關狀態ComboBox.SelectedIndex = 2
            指定清倉2價位ComboBox.SelectedIndex = 2
            指定清倉2下限檔位ComboBox.SelectedIndex = 0
            指定清倉2上限檔位ComboBox.SelectedIndex = 0
            指定清倉2庫存BSComboBox.SelectedIndex = 2
            指定清倉2庫存CPComboBox.SelectedIndex = 2
            指定清倉2預約時間1DateTimePicker.Value = Now.ToString("yyyy/MM/dd") & " 13:15:00"
            指定清倉2預約時間2DateTimePicker.Value = Now.ToString("yyyy/MM/dd") & " 04:30:00"
            指定清倉2預約時間3DateTimePicker.Value = Now.ToString("yyyy/MM/dd") & " 04:40:00"
        ElseIf index = 3 Then
            指定清倉3重啟總開關狀態ComboBox.SelectedIndex = 2
            指定清倉3價位ComboBox.SelectedIndex = 2
            指定清倉3下限檔位ComboBox.SelectedIndex = 0
            指定清倉3上限檔位ComboBox.SelectedIndex = 0
            指定清倉3庫存BSComboBox.SelectedIndex = 2
            指定清倉3庫存CPComboBox.SelectedIndex = 2
            指定清倉3預約時間1DateTimePicker.Value = Now.ToString("yyyy/MM/dd") & " 13:15:00"
            指定清倉3預約時間2DateTimePicker.Value = Now.ToString("yyyy/MM/dd") & " 04:30:00"
            指定清倉3預約時間3DateTimePicker.Value = Now.ToString("yyyy/MM/dd") & " 04:40:00"
        End If
        指定清倉初始委派(index)
    End Sub


    ''' <summary>
    ''' Copies the immediate-start checkbox into the slot-1 settings and persists it as True/False
    ''' text, so the state survives in the conf folder.
    ''' </summary>
    Private Sub 指定清倉1立即啟動CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 指定清倉1立即啟動CheckBox.CheckedChanged
        If 指定清倉1立即啟動CheckBox.Checked Then
            Dim c = 指定清倉1.總開關
        End If
        指定清倉1.立即啟動 = 指定清倉1立即啟動CheckBox.Checked

        File.WriteAllText(mydocpath & "\conf\SpecifyCloseStart1.txt", 指定清倉1.立即啟動.ToString, System.Text.Encoding.UTF8)
        writeLog("指定清倉1立即啟動CheckBox=" & 指定清倉1立即啟動CheckBox.Checked, False)
    End Sub

    ''' <summary>
    ''' Same as slot 1, writing to the slot-2 settings and to its own conf file.
    ''' </summary>
    Private Sub 指定清倉2立即啟動CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 指定清倉2立即啟動CheckBox.CheckedChanged
        If 指定清倉2立即啟動CheckBox.Checked Then
            Dim c = 指定清倉2.總開關
        End If
        指定清倉2.立即啟動 = 指定清倉2立即啟動CheckBox.Checked

        File.WriteAllText(mydocpath & "\conf\SpecifyCloseStart2.txt", 指定清倉2.立即啟動.ToString, System.Text.Encoding.UTF8)
        writeLog("指定清倉2立即啟動CheckBox=" & 指定清倉2立即啟動CheckBox.Checked, False)
    End Sub

    ''' <summary>
    ''' Same as slot 1, writing to the slot-3 settings and to its own conf file.
    ''' </summary>
    Private Sub 指定清倉3立即啟動CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 指定清倉3立即啟動CheckBox.CheckedChanged
        If 指定清倉3立即啟動CheckBox.Checked Then
            Dim c = 指定清倉3.總開關
        End If
        指定清倉3.立即啟動 = 指定清倉3立即啟動CheckBox.Checked

        File.WriteAllText(mydocpath & "\conf\SpecifyCloseStart3.txt", 指定清倉3.立即啟動.ToString, System.Text.Encoding.UTF8)
        writeLog("指定清倉3立即啟動CheckBox=" & 指定清倉3立即啟動CheckBox.Checked, False)
    End Sub

    Private Sub 花式下單總開關CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 花式下單總開關CheckBox.CheckedChanged
    End Sub

    ''' <summary>
    ''' One handler serves all 20 status buttons. It derives the row index from the button name and
    ''' toggles that row between idle (閒置中) and running (執行中). Each click is logged together with
    ''' that row's current parameters.
    ''' </summary>
    Private Sub 花式下單狀態1Button_Click(sender As Object, e As EventArgs) Handles 花式下單狀態1Button.Click, 花式下單狀態2Button.Click, 花式下單狀態3Button.Click, 花式下單狀態4Button.Click, 花式下單狀態5Button.Click, 花式下單狀態6Button.Click, 花式下單狀態7Button.Click, 花式下單狀態8Button.Click, 花式下單狀態9Button.Click, 花式下單狀態10Button.Click, 花式下單狀態11Button.Click, 花式下單狀態12Button.Click, 花式下單狀態13Button.Click, 花式下單狀態14Button.Click, 花式下單狀態15Button.Click, 花式下單狀態16Button.Click, 花式下單狀態17Button.Click, 花式下單狀態18Button.Click, 花式下單狀態19Button.Click, 花式下單狀態20Button.Click
        Dim b As Button = sender
        If Mid(b.Name, 1, 6) = "花式下單狀態" Then
            ' The name prefix is six characters, so the row number starts at character 7. If
            ' character 8 is "B", the number has one digit; otherwise it has two. For example,
            ' "花式下單狀態7Button" gives 7 − 1 = 6, and "花式下單狀態12Button" gives 11.
            Dim n As Integer = Val(Mid(b.Name, 7, IIf(Mid(b.Name, 8, 1) = "B", 1, 2))) - 1
            ' Starting a row sets its order time to a fixed date far in the past, the same value
            ' that stopping uses.
            If b.Text = "閒置中" Then
                b.Text = "執行中"
                b.ForeColor = Color.Red
                花式下單.委託時間(n) = "1911/01/01 08:45:00"
            ElseIf b.Text = "執行中" Then
                ' Stopping also zeroes the row's run count and countdown and clears its remark, so
                ' a later start begins from a fresh state.
                b.Text = "閒置中"
                b.ForeColor = SystemColors.ControlText
                花式下單.委託時間(n) = "1911/01/01 08:45:00"
                花式下單.已跑次數NumUpDownList(n).Value = 0
                花式下單.倒數計時NumUpDownList(n).Value = 0
                花式下單.狀態備註TextBoxList(n).Text = ""
            End If
            ' The log reads values from the 花式下單 arrays. These hold what was last saved, not
            ' necessarily what the row's controls show now.
            Dim text1 As String = "花式下單按下按鈕:" & n & " " & b.Name & " " & b.Text & " "
            text1 &= "買賣權=" & 花式下單.買賣權(n) & " "
            text1 &= "履約價=" & 花式下單.履約價(n) & " "
            text1 &= "買賣=" & 花式下單.買賣(n) & " "
            text1 &= "價位=" & 花式下單.價位(n) & " "
            text1 &= "口數=" & 花式下單.口數(n) & " "
            text1 &= "間隔秒=" & 花式下單.間隔秒(n) & " "
            text1 &= "下單次數=" & 花式下單.下單次數(n) & " "
            text1 &= "保證金=" & 花式下單.保證金(n) & " "
            writeLog(text1, False)
        End If
    End Sub
    Sub 花式下單sub()
    End Sub

    ''' <summary>
    ''' Copies the grid controls into the 花式下單 arrays and serialises part of them. It always
    ''' overwrites FlowerOrderSetup.txt and also writes a named copy under para when save is True.
    ''' It then refreshes the Apply color and repaints the tab.
    ''' </summary>
    Public Sub 花式下單參數Save(myname As String, Optional save As Boolean = False)
        writeLog("花式下單參數Save  myname=" & myname & "  save=" & save, False)
        ' The layout is 總開關, then 刪單秒數, then five fields per row: 價位, 口數, 間隔秒, 下單次數, 保證金. Row i
        ' therefore occupies indexes 2+5i to 6+5i. Every field ends with a comma, so a split
        ' yields one extra empty element.
        Dim data As String = ""
        花式下單.總開關 = 花式下單總開關CheckBox.Checked : data &= 花式下單.總開關 & ","
        花式下單.刪單秒數 = 花式下單刪單秒數NumericUpDown.Value : data &= 花式下單.刪單秒數 & ","
        ' 買賣權, 履約價 and 買賣 are copied into the arrays but are not written to the file. Reloading
        ' therefore leaves those three controls unchanged.
        For i As Integer = 0 To 19
            花式下單.買賣權(i) = 花式下單.買賣權CBList(i).Text
            花式下單.履約價(i) = 花式下單.履約價CBList(i).Text
            花式下單.買賣(i) = 花式下單.買賣CBList(i).Text
            花式下單.價位(i) = 花式下單.價位CBList(i).Text : data &= 花式下單.價位(i) & ","
            花式下單.口數(i) = 花式下單.口數NumUpDownList(i).Value : data &= 花式下單.口數(i) & ","
            花式下單.間隔秒(i) = 花式下單.間隔秒NumUpDownList(i).Text : data &= 花式下單.間隔秒(i) & ","
            花式下單.下單次數(i) = 花式下單.下單次數NumUpDownList(i).Text : data &= 花式下單.下單次數(i) & ","
            花式下單.保證金(i) = 花式下單.保證金NumUpDownList(i).Text : data &= 花式下單.保證金(i) & ","
        Next

        writeLog("花式下單參數Save data=" & data, False)
        File.WriteAllText(mydocpath & "\conf\FlowerOrderSetup.txt", data, System.Text.Encoding.UTF8)
        If save Then
            File.WriteAllText(mydocpath & "\conf\para\" & myname & ".txt", data, System.Text.Encoding.UTF8)
            MsgBox("花式下單參數Save  " & myname)
        End If
        花式下單ApplyColorChange(Nothing, EventArgs.Empty)
        TabControl2.Invalidate()
    End Sub
    ''' <summary>
    ''' Reads either the named parameter file or, when ori is True, the default
    ''' FlowerOrderSetup.txt, and pushes the values into the grid controls. It then saves back to
    ''' the default file, so a named load also becomes the new default. This final save runs even
    ''' when the file does not exist.
    ''' </summary>
    Public Sub 花式下單參數Load(myname As String, Optional ori As Boolean = False)
        Dim FN As String = mydocpath & "\conf\para\" & myname & ".txt"
        If ori Then
            FN = mydocpath & "\conf\FlowerOrderSetup.txt"
        Else
            writeLog("花式下單參數Load  myname=" & myname, False)
        End If
        If File.Exists(FN) Then
            ' The stored master switch at index 0 is never read back. The checkbox is always set
            ' unchecked, so a loaded setup never starts switched on.
            Dim dataget() As String = File.ReadAllText(FN, System.Text.Encoding.UTF8).Split(",")
            ' A short file, or a value a control rejects, throws inside this block. Fields
            ' assigned before the failure stay applied.
            Try
                花式下單總開關CheckBox.Checked = False
                花式下單刪單秒數NumericUpDown.Value = dataget(1)
                ' Row i reads indexes 2+5i to 6+5i. For example, row 3 takes 價位 from index 17 and
                ' 保證金 from index 21, matching the layout written by the save routine.
                For i As Integer = 0 To 19
                    花式下單.價位CBList(i).Text = dataget(2 + i * 5)
                    花式下單.口數NumUpDownList(i).Value = dataget(3 + i * 5)
                    花式下單.間隔秒NumUpDownList(i).Text = dataget(4 + i * 5)
                    花式下單.下單次數NumUpDownList(i).Text = dataget(5 + i * 5)
                    花式下單.保證金NumUpDownList(i).Text = dataget(6 + i * 5)
                Next
            Catch ex As Exception
                ' On failure the unreadable file is deleted and the close-the-program flag is
                ' raised. The return skips the trailing save, so the default file is not rewritten
                ' from a half-loaded grid.
                File.Delete(FN)
                MsgBox("花式下單參數讀檔失敗，將關閉程式")
                參數讀檔失敗要關程式 = True
                Return
            End Try
            If ori = False Then
                花式下單總開關CheckBox.Checked = False
            End If
            TabControl2.Invalidate()
            ' A name such as "花式下單_A" puts "A", the part after the first underscore, into the save
            ' dialog's combo box.
            If InStr(myname, "_") > 0 Then
                Dim nn() As String = Split(myname, "_")
                存參數Form.ComboBox1.Text = nn(1)
            End If
        End If
        花式下單參數Save("", False)
        花式下單ApplyColorChange(Nothing, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Labels the shared parameter dialog for this feature and shows it modally. Any save happens
    ''' from within that dialog.
    ''' </summary>
    Private Sub 花式下單SaveButton_Click(sender As Object, e As EventArgs) Handles 花式下單SaveButton.Click
        存參數Form.Label1.Text = "花式下單"
        存參數Form.ShowDialog()
    End Sub

End Class
