' Part of Form1 that handles the 雙買建倉 settings panel and its timer. The Apply button turns red
' when the saved setting fields no longer match the on-screen controls. On each tick, the timer
' scans the order-status grid and cancels at most one 雙買建倉 order that is marked for deletion and
' has passed its wait time. The defaults routine fills the controls and then calls 雙買建倉初始委派. The
' immediate-start checkbox stores its state in a field and in a file, and can shut down other
' strategies.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Mirrors 雙買建倉立即啟動CheckBox; it is set in Handle雙買建倉立即啟動 and also written to
    ''' BothBuyOpenStart.txt.
    ''' </summary>
    Private 雙買建倉立即啟動 As Boolean

    ''' <summary>
    ''' Checks every saved field against its control without stopping at the first difference, so
    ''' the order of checks does not matter; one mismatch is enough to flag unsaved edits.
    ''' </summary>
    Public Sub 雙買建倉ApplyColorChange(sender As Object, e As EventArgs)
        Dim 有改 As Boolean = False
        If 雙買建倉總開關 <> 雙買建倉總開關CheckBox.Checked Then 有改 = True
        If 雙買建倉重啟總開關狀態 <> 雙買建倉重啟總開關狀態ComboBox.Text Then 有改 = True
        If 雙買建倉價位 <> 雙買建倉價位ComboBox.Text Then 有改 = True
        If 雙買建倉下限點數RB <> 雙買建倉下限點數RadioButton.Checked Then 有改 = True
        If 雙買建倉下限點數 <> 雙買建倉下限點數NumericUpDown.Value Then 有改 = True
        If 雙買建倉下限檔位RB <> 雙買建倉下限檔位RadioButton.Checked Then 有改 = True
        If 雙買建倉下限檔位 <> 雙買建倉下限檔位ComboBox.Text Then 有改 = True
        If 雙買建倉上限點數RB <> 雙買建倉上限點數RadioButton.Checked Then 有改 = True
        If 雙買建倉上限點數 <> 雙買建倉上限點數NumericUpDown.Value Then 有改 = True
        If 雙買建倉上限檔位RB <> 雙買建倉上限檔位RadioButton.Checked Then 有改 = True
        If 雙買建倉上限檔位 <> 雙買建倉上限檔位ComboBox.Text Then 有改 = True
        If 雙買建倉口數 <> 雙買建倉口數NumericUpDown.Value Then 有改 = True
        If 雙買建倉秒數 <> 雙買建倉秒數NumericUpDown.Value Then 有改 = True
        If 雙買建倉優先平倉價內 <> 雙買建倉優先平倉價內CheckBox.Checked Then 有改 = True
        If 雙買建倉點數均低 <> 雙買建倉點數均低CheckBox.Checked Then 有改 = True
        If 雙買建倉點數負 <> 雙買建倉點數負RadioButton.Checked Then 有改 = True
        If 雙買建倉點數正 <> 雙買建倉點數正RadioButton.Checked Then 有改 = True
        If 雙買建倉點數均低點 <> 雙買建倉點數均低點NumericUpDown.Value Then 有改 = True
        If 雙買建倉定時啟動1 <> 雙買建倉定時啟動1CheckBox.Checked Then 有改 = True
        If 雙買建倉定時啟動2 <> 雙買建倉定時啟動2CheckBox.Checked Then 有改 = True
        If 雙買建倉定時啟動3 <> 雙買建倉定時啟動3CheckBox.Checked Then 有改 = True
        If 雙買建倉預約時間1 <> 雙買建倉預約時間1DateTimePicker.Value Then 有改 = True
        If 雙買建倉預約時間2 <> 雙買建倉預約時間2DateTimePicker.Value Then 有改 = True
        If 雙買建倉預約時間3 <> 雙買建倉預約時間3DateTimePicker.Value Then 有改 = True
        If 雙買建倉完畢啟動 <> 雙買建倉完畢啟動CheckBox.Checked Then 有改 = True
        If 雙買建倉完畢啟動CP比值平衡法 <> 雙買建倉完畢啟動CP比值平衡法CheckBox.Checked Then 有改 = True
        If 雙買建倉完畢啟動Call總點數管控 <> 雙買建倉完畢啟動Call總點數管控CheckBox.Checked Then 有改 = True
        If 雙買建倉完畢啟動Put總點數管控 <> 雙買建倉完畢啟動Put總點數管控CheckBox.Checked Then 有改 = True
        If 雙買建倉完畢啟動保證金回收1 <> 雙買建倉完畢啟動保證金回收1CheckBox.Checked Then 有改 = True
        If 雙買建倉完畢啟動保證金回收2 <> 雙買建倉完畢啟動保證金回收2CheckBox.Checked Then 有改 = True
        If 雙買建倉完畢啟動穩步清倉 <> 雙買建倉完畢啟動穩步清倉CheckBox.Checked Then 有改 = True
        If 雙買建倉完畢啟動指定清倉1 <> 雙買建倉完畢啟動指定清倉1CheckBox.Checked Then 有改 = True
        If 雙買建倉完畢啟動指定清倉2 <> 雙買建倉完畢啟動指定清倉2CheckBox.Checked Then 有改 = True
        If 雙買建倉完畢啟動指定清倉3 <> 雙買建倉完畢啟動指定清倉3CheckBox.Checked Then 有改 = True
        If 雙買建倉完畢啟動閃電清倉 <> 雙買建倉完畢啟動閃電清倉CheckBox.Checked Then 有改 = True
        If 雙買建倉完畢啟動雙賣建倉 <> 雙買建倉完畢啟動雙賣建倉CheckBox.Checked Then 有改 = True

        ' Setting ForeColor to Nothing restores the button's default color once the controls match
        ' the saved values again.
        If 有改 Then
            雙買建倉ApplyButton.ForeColor = Color.Red
        Else
            雙買建倉ApplyButton.ForeColor = Nothing
        End If
    End Sub

    Private Sub 雙買建倉Timer_Tick(sender As Object, e As EventArgs) Handles 雙買建倉Timer.Tick
        Dim 夜盤 As Boolean
        Dim 全部 As Boolean

        ' The second window crosses midnight, so it uses OrElse: 02:30 passes the check against
        ' 05:00, while 14:00 fits neither window and leaves both flags False, so nothing is
        ' deleted.
        If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("08:45:00") AndAlso TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("13:45:00") Then
            夜盤 = True
            全部 = False
        ElseIf TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("15:00:00") OrElse TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("05:00:00") Then
            夜盤 = False
            全部 = True
        Else
            夜盤 = False
            全部 = False
        End If

        If OrderStatusDataGridView.RowCount > 0 Then
            Dim 委託回報刪除 As String
            Dim 下單者 As String
            Dim 委託書號 As String
            Dim 委託時間 As DateTime
            For l = 0 To OrderStatusDataGridView.RowCount - 1
                下單者 = SafeCellString(OrderStatusDataGridView.Rows(l).Cells("下單者O"))
                委託書號 = SafeCellString(OrderStatusDataGridView.Rows(l).Cells("委託書號O"))
                委託回報刪除 = SafeCellString(OrderStatusDataGridView.Rows(l).Cells("刪O"))
                委託時間 = ParseLogTime(SafeCellString(OrderStatusDataGridView.Rows(l).Cells("委託時間O")))
                ' Only rows flagged "刪" that were placed by 雙買建倉 are candidates.
                If 委託回報刪除 = "刪" AndAlso 下單者 = "雙買建倉" Then
                    If 夜盤 Then
                        ' The deadline is two seconds before 雙買建倉秒數. With 10 seconds, a row
                        ' qualifies 8 seconds after either the strategy's last order time or the
                        ' row's own time, whichever is reached first.
                        If Now >= 雙買建倉.委託時間.AddSeconds(雙買建倉秒數 - 2) OrElse Now >= 委託時間.AddSeconds(雙買建倉秒數 - 2) Then
                            Delete(委託書號, 下單者)
                            ' Leaving the sub here means at most one deletion per tick; any
                            ' remaining rows wait for later ticks.
                            Exit Sub
                        End If
                    ElseIf 全部 Then
                        If Now >= 雙買建倉.委託時間.AddSeconds(雙買建倉秒數 - 2) OrElse Now >= 委託時間.AddSeconds(雙買建倉秒數 - 2) Then
                            Delete(委託書號, 下單者)
                            Exit Sub
                        End If
                    End If
                End If
            Next
        End If
    End Sub

#Region "雙買建倉"
    ''' <summary>
    ''' Sets the defaults that are applied before the delegate setup in 雙買建倉初始委派.
    ''' </summary>
    Public Sub 雙買建倉畫面預設()
        雙買建倉重啟總開關狀態ComboBox.SelectedIndex = 2
        雙買建倉價位ComboBox.SelectedIndex = 2
        雙買建倉下限檔位ComboBox.SelectedIndex = 3
        雙買建倉上限檔位ComboBox.SelectedIndex = 3
        雙買建倉預約時間1DateTimePicker.Value = Now.ToString("yyyy/MM/dd") & " 09:45:00"
        雙買建倉預約時間2DateTimePicker.Value = Now.ToString("yyyy/MM/dd") & " 22:45:00"
        雙買建倉預約時間3DateTimePicker.Value = Now.ToString("yyyy/MM/dd") & " 23:45:00"

        雙買建倉點數均低點NumericUpDown.Maximum = CInt(授權_額度) \ 100 * 1000

        雙買建倉初始委派()
    End Sub
    Private Sub 雙買建倉立即啟動CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 雙買建倉立即啟動CheckBox.CheckedChanged
        Handle雙買建倉立即啟動()
    End Sub
    Public Sub Handle雙買建倉立即啟動()
        ' Logs both values so the log shows why other strategies were or were not shut down.
        writeLog("雙買建倉立即啟動CheckBox=" & 雙買建倉立即啟動CheckBox.Checked & "  雙買建倉總開關=" & 雙買建倉總開關, False)
        ' Other strategies are closed only when the master switch is also on, but the flag and the
        ' file below are updated either way.
        If 雙買建倉立即啟動CheckBox.Checked AndAlso 雙買建倉總開關 Then
            雙買建倉啟動後關閉其他策略()
        End If
        雙買建倉立即啟動 = 雙買建倉立即啟動CheckBox.Checked
        ' Saves the flag as the text "True" or "False" in UTF-8, overwriting any earlier contents.
        IO.File.WriteAllText(mydocpath & "\conf\BothBuyOpenStart.txt", 雙買建倉立即啟動.ToString, System.Text.Encoding.UTF8)
    End Sub
#End Region

    Private Sub 穩步清倉總開關CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 穩步清倉總開關CheckBox.CheckedChanged
    End Sub

End Class
