' Keeps the main form's monitoring view, tab strip and timers in step with the trading strategy
' objects. UpdateWatch copies order times and scheduled times from the strategy fields at the end
' of this class into column 1 of WatchForm's grid, in a fixed row order. The tab handlers
' owner-draw TabControl2, using TabStatusMap to colour tabs red, and show only the selected page's
' panels. ReadyTimer fires once to mark warm-up as done and then starts the accounting timer.
' 設定Timer sends up to four daily notifications and cancels at most one pending order per tick from
' OrderStatusDataGridView.
Imports System.Runtime.InteropServices.ComTypes
Imports System.Threading
Imports Telegram.Bot

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Assumes the grid already holds at least 27 rows in exactly this order: rows 0–3 Call, 4–7
    ''' Put, 8–15 margin recovery, 16–18 CP ratio, 19–24 double-sell and steady-clearing times,
    ''' 25–26 profit/loss timing. Adding a value means inserting it at the matching row position.
    ''' </summary>
    Public Sub UpdateWatch()
        If WatchForm.DataGridView1.RowCount > 0 Then
            Dim rowIndex As Integer = 0

            WatchForm.DataGridView1.Rows(rowIndex).Cells(1).Value = Call總點數.委託時間_大1 : rowIndex += 1
            WatchForm.DataGridView1.Rows(rowIndex).Cells(1).Value = Call總點數.委託時間_大2 : rowIndex += 1
            WatchForm.DataGridView1.Rows(rowIndex).Cells(1).Value = Call總點數.委託時間_小1 : rowIndex += 1
            WatchForm.DataGridView1.Rows(rowIndex).Cells(1).Value = Call總點數.委託時間_小2 : rowIndex += 1

            WatchForm.DataGridView1.Rows(rowIndex).Cells(1).Value = Put總點數.委託時間_大1 : rowIndex += 1
            WatchForm.DataGridView1.Rows(rowIndex).Cells(1).Value = Put總點數.委託時間_大2 : rowIndex += 1
            WatchForm.DataGridView1.Rows(rowIndex).Cells(1).Value = Put總點數.委託時間_小1 : rowIndex += 1
            WatchForm.DataGridView1.Rows(rowIndex).Cells(1).Value = Put總點數.委託時間_小2 : rowIndex += 1

            WatchForm.DataGridView1.Rows(rowIndex).Cells(1).Value = 保證金回收.委託時間_Call大1 : rowIndex += 1
            WatchForm.DataGridView1.Rows(rowIndex).Cells(1).Value = 保證金回收.委託時間_Call大2 : rowIndex += 1
            WatchForm.DataGridView1.Rows(rowIndex).Cells(1).Value = 保證金回收.委託時間_Call大3 : rowIndex += 1
            WatchForm.DataGridView1.Rows(rowIndex).Cells(1).Value = 保證金回收.委託時間_Put大1 : rowIndex += 1
            WatchForm.DataGridView1.Rows(rowIndex).Cells(1).Value = 保證金回收.委託時間_Put大2 : rowIndex += 1
            WatchForm.DataGridView1.Rows(rowIndex).Cells(1).Value = 保證金回收.委託時間_Put大3 : rowIndex += 1
            WatchForm.DataGridView1.Rows(rowIndex).Cells(1).Value = 保證金回收2.委託時間_Call尋找 : rowIndex += 1
            WatchForm.DataGridView1.Rows(rowIndex).Cells(1).Value = 保證金回收2.委託時間_Put尋找 : rowIndex += 1

            WatchForm.DataGridView1.Rows(rowIndex).Cells(1).Value = CP比值平衡法.委託時間_不介於1 : rowIndex += 1
            WatchForm.DataGridView1.Rows(rowIndex).Cells(1).Value = CP比值平衡法.委託時間_不介於2 : rowIndex += 1
            WatchForm.DataGridView1.Rows(rowIndex).Cells(1).Value = CP比值平衡法.委託時間_不介於3 : rowIndex += 1

            WatchForm.DataGridView1.Rows(rowIndex).Cells(1).Value = 雙賣建倉.委託時間 : rowIndex += 1
            ' Scheduled times show only their time of day, so the date part of these Date fields
            ' is not visible in the watch grid.
            WatchForm.DataGridView1.Rows(rowIndex).Cells(1).Value = 雙賣建倉預約時間1.ToString("HH:mm:ss") : rowIndex += 1
            WatchForm.DataGridView1.Rows(rowIndex).Cells(1).Value = 雙賣建倉預約時間2.ToString("HH:mm:ss") : rowIndex += 1
            WatchForm.DataGridView1.Rows(rowIndex).Cells(1).Value = 穩步清倉.委託時間 : rowIndex += 1
            WatchForm.DataGridView1.Rows(rowIndex).Cells(1).Value = 穩步清倉預約時間1.ToString("HH:mm:ss") : rowIndex += 1
            WatchForm.DataGridView1.Rows(rowIndex).Cells(1).Value = 穩步清倉預約時間2.ToString("HH:mm:ss") : rowIndex += 1

            WatchForm.DataGridView1.Rows(rowIndex).Cells(1).Value = 穩步清倉.獲利虧損達到初始時間 : rowIndex += 1
            WatchForm.DataGridView1.Rows(rowIndex).Cells(1).Value = 穩步清倉.獲利虧損達到持續秒數 : rowIndex += 1
        End If
    End Sub

    Private Sub Label16_Click_1(sender As Object, e As EventArgs) Handles Label16.Click

    End Sub

    ''' <summary>
    ''' The text is drawn manually, so every font created here must be disposed, while the control's
    ''' own Font must never be.
    ''' </summary>
    Private Sub TabControl2_DrawItem(sender As Object, e As DrawItemEventArgs) Handles TabControl2.DrawItem
        Dim tab = DirectCast(sender, TabControl)
        If e.Index < tab.TabPages.Count Then
            Dim g = e.Graphics
            Dim font As Font = tab.Font
            Dim color = Brushes.Black
            Dim bounds As RectangleF = tab.GetTabRect(e.Index)
            ' Far line alignment places the label at the bottom of the tab rectangle, centred
            ' horizontally.
            Dim format As New StringFormat With {
            .LineAlignment = StringAlignment.Far,
            .Alignment = StringAlignment.Center
        }

            Dim tabText As String = tab.TabPages(e.Index).Text
            ' TabStatusMap is keyed by the tab's visible text, so renaming a tab breaks its status
            ' lookup. A True result from the delegate paints the label red.
            If TabStatusMap.ContainsKey(tabText) AndAlso TabStatusMap(tabText).Invoke() Then
                font = New Font(font, FontStyle.Regular)
                color = Brushes.Red
            End If

            If e.Index = tab.SelectedIndex Then
                Dim oldFont As Font = font
                font = New Font(font.FontFamily, font.Size, FontStyle.Bold)
                ' The intermediate font is disposed only if it was created above, never tab.Font
                ' itself.
                If oldFont IsNot tab.Font Then oldFont.Dispose()
            End If

            g.DrawString(tabText, font, color, bounds, format)
            If font IsNot tab.Font Then font.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Every panel on every page is hidden first, then only the selected page's panels are shown.
    ''' Only direct children are affected, so panels nested inside other containers keep their
    ''' state.
    ''' </summary>
    Private Sub TabControl2_TabIndexChanged(sender As Object, e As EventArgs) Handles TabControl2.SelectedIndexChanged
        For Each tp As TabPage In TabControl2.TabPages
            For Each ctrl As Control In tp.Controls
                If TypeOf ctrl Is Panel Then
                    ctrl.Visible = False
                End If
            Next
        Next
        If TabControl2.SelectedTab Is Nothing Then Exit Sub
        For Each ctrl As Control In TabControl2.SelectedTab.Controls
            If TypeOf ctrl Is Panel Then
                ctrl.Visible = True
            End If
        Next
    End Sub

    Private Sub TabControl2_GotFocus(sender As Object, e As EventArgs) Handles TabControl2.GotFocus

    End Sub

    ''' <summary>
    ''' Walks the control tree recursively. A ComboBox's own children are not searched, because the
    ''' ElseIf is skipped once a ComboBox matches.
    ''' </summary>
    Private Sub DisableAllComboBoxScroll(parent As Control)
        For Each ctrl As Control In parent.Controls
            If TypeOf ctrl Is ComboBox Then
                AddHandler ctrl.MouseWheel, AddressOf PreventComboBoxScroll
            ElseIf ctrl.HasChildren Then
                DisableAllComboBoxScroll(ctrl)
            End If
        Next
    End Sub

    Private Sub PreventComboBoxScroll(sender As Object, e As MouseEventArgs)
        ' WinForms raises MouseWheel with HandledMouseEventArgs, so setting Handled stops the
        ' wheel from changing the selection.
        DirectCast(e, HandledMouseEventArgs).Handled = True
    End Sub

    Private Sub DisableAllNumericUpDownScroll(parent As Control)
        For Each ctrl As Control In parent.Controls
            If TypeOf ctrl Is NumericUpDown Then
                AddHandler ctrl.MouseWheel, AddressOf PreventNumericUpDownScroll
            ElseIf ctrl.HasChildren Then
                DisableAllNumericUpDownScroll(ctrl)
            End If
        Next
    End Sub

    Private Sub PreventNumericUpDownScroll(sender As Object, e As MouseEventArgs)
        ' Same technique as for combo boxes, so the wheel cannot alter the numeric value.
        DirectCast(e, HandledMouseEventArgs).Handled = True
    End Sub

    Private Sub ReadyTimer_Tick(sender As Object, e As EventArgs) Handles ReadyTimer.Tick
        ' Disabled first, so the warm-up logic runs only once.
        ReadyTimer.Enabled = False
        設定.達到暖機時間 = True
        writeLog("設定.達到暖機時間 = " & 設定.達到暖機時間, False)
        writeSimpleLog("達到暖機時間")


        ' An empty FID list is treated as no quote data. Without credentials the form is forced
        ' into simulated ordering. Otherwise the program restarts.
        If Me.FIDComboBox.Items.Count = 0 Then
            '無報價的情況
            If 無憑證 Then
                writeLog("未讀取到可下單期貨帳號，虛擬下單強制打勾", False)
                ' BeginInvoke queues the checkbox change on the form's UI thread instead of
                ' running it inside this handler.
                Me.BeginInvoke(New MethodInvoker(
                        Sub()
                            Me.SimOrderCheckBox.Checked = True
                            Me.SimOrderCheckBox.Enabled = False
                        End Sub))
            Else
                ReStartSub("開啟程式時，沒有順利登入API下單")
            End If
        End If

        兩分鐘產出帳務Timer.Enabled = True

    End Sub

    ''' <summary>
    ''' Each field holds the date on which its notification last fired, which limits every slot to
    ''' one send per day. Its default value, Date.MinValue, lets the first matching day fire.
    ''' </summary>
    Private lastDate強制發送1 As Date
    Private lastDate強制發送2 As Date
    Private lastDate強制發送3 As Date
    Private lastDate強制發送4 As Date

    Private Sub 設定Timer_Tick(sender As Object, e As EventArgs) Handles 設定Timer.Tick
        Dim timeOnly As TimeSpan = Date.Now.TimeOfDay
        Dim date2 As Date = Date.Today

        If 設定.強制發通知1 Then
            Dim time2 As TimeSpan = 設定.強制發通知時間1.TimeOfDay
            Dim totalDiffSeconds = Math.Abs((timeOnly - time2).TotalSeconds)

            ' The send happens only when the current time is between the target and 3 seconds
            ' after it. For example, with a target of 13:30:00, a tick at 13:30:02 sends and
            ' records today's date, so a tick at 13:30:03 is blocked. If no tick lands inside that
            ' window, nothing is sent that day.
            If lastDate強制發送1 <> date2 AndAlso timeOnly >= time2 AndAlso totalDiffSeconds <= 3 Then
                '來到目標時間
                lastDate強制發送1 = date2
                TGSend()
            End If
        End If

        If 設定.強制發通知2 Then
            Dim time2 As TimeSpan = 設定.強制發通知時間2.TimeOfDay
            Dim totalDiffSeconds = Math.Abs((timeOnly - time2).TotalSeconds)

            If lastDate強制發送2 <> date2 AndAlso timeOnly >= time2 AndAlso totalDiffSeconds <= 3 Then
                '來到目標時間
                lastDate強制發送2 = date2
                TGSend()
            End If
        End If

        If 設定.強制發通知3 Then
            Dim time2 As TimeSpan = 設定.強制發通知時間3.TimeOfDay
            Dim totalDiffSeconds = Math.Abs((timeOnly - time2).TotalSeconds)

            If lastDate強制發送3 <> date2 AndAlso timeOnly >= time2 AndAlso totalDiffSeconds <= 3 Then
                '來到目標時間
                lastDate強制發送3 = date2
                TGSend()
            End If
        End If

        If 設定.強制發通知4 Then
            Dim time2 As TimeSpan = 設定.強制發通知時間4.TimeOfDay
            Dim totalDiffSeconds = Math.Abs((timeOnly - time2).TotalSeconds)

            If lastDate強制發送4 <> date2 AndAlso timeOnly >= time2 AndAlso totalDiffSeconds <= 3 Then
                '來到目標時間
                lastDate強制發送4 = date2
                TGSend()
            End If
        End If

        ' Handles rows with a delete button ("刪") placed by manual orders. 08:45–13:45 is the day
        ' window and 15:00–05:00 the night window. Between 13:45 and 15:00 neither flag is set, so
        ' nothing is deleted.
        If OrderStatusDataGridView.RowCount > 0 Then
            Dim 要執行判斷 As Boolean
            Dim 要刪除日盤單 As Boolean
            ' TimeValue parses the formatted clock strings, so these comparisons use only the time
            ' of day.
            If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("08:45:00") AndAlso TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("13:45:00") Then
                要執行判斷 = True
                要刪除日盤單 = False
            ElseIf TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("15:00:00") OrElse TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("05:00:00") Then
                要執行判斷 = False
                要刪除日盤單 = True
            Else
                要執行判斷 = False
                要刪除日盤單 = False
            End If

            For rid = 0 To OrderStatusDataGridView.RowCount - 1

                Dim who As String = SafeCellString(OrderStatusDataGridView.Rows(rid).Cells("下單者O"))

                Dim id As String = SafeCellString(OrderStatusDataGridView.Rows(rid).Cells("委託書號O"))
                Dim status As String = SafeCellString(OrderStatusDataGridView.Rows(rid).Cells("刪O"))
                Dim mtime As Date = ParseLogTime(SafeCellString(OrderStatusDataGridView.Rows(rid).Cells("委託時間O")))

                If status = "刪" Then


                    If who = "手動下單" Then
                        If 要執行判斷 Then
                            ' An order is cancelled only once 設定.刪單秒數 seconds have passed since
                            ' its order time. For example, an order at 09:00:00 with 30 seconds is
                            ' first deleted on a tick at or after 09:00:30.
                            If Now < mtime.AddSeconds(設定.刪單秒數) Then
                                Continue For
                            End If
                            Delete(id, who)
                            ' Exit For limits this scan to one cancellation per timer tick. Other
                            ' due orders wait for later ticks.
                            Exit For
                        Else
                            If 要刪除日盤單 Then
                                If Not Now >= mtime.AddSeconds(設定.刪單秒數) Then Continue For
                                Delete(id, who)
                                Exit For
                            End If
                        End If
                    End If
                End If
            Next
        End If

        ' Second pass: rows without a delete button whose order number is still tracked in
        ' 委託單號詳細資料 are cancelled in either trading window.
        If OrderStatusDataGridView.RowCount > 0 AndAlso 委託單號詳細資料.Count > 0 Then
            Dim 要執行判斷 As Boolean
            Dim 要刪除日盤單 As Boolean
            If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("08:45:00") AndAlso TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("13:45:00") Then
                要執行判斷 = True
                要刪除日盤單 = False
            ElseIf TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("15:00:00") OrElse TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("05:00:00") Then
                要執行判斷 = False
                要刪除日盤單 = True
            Else
                要執行判斷 = False
                要刪除日盤單 = False
            End If
            If 要執行判斷 OrElse 要刪除日盤單 Then
                For rid = 0 To OrderStatusDataGridView.RowCount - 1

                    Dim who As String = SafeCellString(OrderStatusDataGridView.Rows(rid).Cells("下單者O"))

                    Dim id As String = SafeCellString(OrderStatusDataGridView.Rows(rid).Cells("委託書號O"))
                    Dim status As String = SafeCellString(OrderStatusDataGridView.Rows(rid).Cells("刪O"))
                    Dim mtime As Date = ParseLogTime(SafeCellString(OrderStatusDataGridView.Rows(rid).Cells("委託時間O")))

                    ' Rows whose 下單者 is "回補" are excluded, as are rows with an empty order number.
                    If status <> "刪" AndAlso id <> "" AndAlso 委託單號詳細資料.ContainsKey(id) AndAlso who <> "回補" Then
                        Try
                            '從字典中清除這個委託單號資訊
                            Dim removeCancelData = 委託單號詳細資料(id)
                            委託單號詳細資料.Remove(id)
                            '列印loginfo
                            Dim properties = removeCancelData.GetType().GetProperties()
                            ' Reflection writes every public property of the removed entry as
                            ' "Name: value" pairs. Nothing values appear as the text "Nothing".
                            Dim logInfo As String = ""
                            For Each prop In properties
                                Dim value = prop.GetValue(removeCancelData)
                                logInfo &= prop.Name & ": " & If(value IsNot Nothing, value.ToString(), "Nothing") & "  "
                            Next
                            ' The entry has already been removed from the dictionary before Delete
                            ' runs, so a failure in Delete does not restore it.
                            Delete(id, who)
                            Call writeLog("下單回報上沒有刪單按鈕，但需要刪單 單號=" & id & "  data=" & logInfo, False)
                        Catch ex As Exception
                            Call writeLog("下單回報上沒有刪單按鈕，但需要刪單 單號=" & id & " errMsg=" & ex.Message, False)
                            ' On an exception the error is logged and the scan moves on to the
                            ' next row. On success, the Exit For below stops after one
                            ' cancellation.
                            Continue For
                        End Try

                        Exit For
                    End If
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' These strategy instances supply the 委託時間 values that UpdateWatch shows in the watch grid.
    ''' </summary>
    Private Call總點數 As New Call總點數管控Class
    Private Put總點數 As New Put總點數管控Class
    Private 保證金回收 As New 保證金回收Class
    Private 保證金回收2 As New 保證金回收2Class

    Private 雙賣建倉 As New 雙賣建倉Class
    ''' <summary>
    ''' Scheduled times shown by UpdateWatch; only their time of day is displayed.
    ''' </summary>
    Private 雙賣建倉預約時間1, 雙賣建倉預約時間2 As Date

    Private 穩步清倉 As New 穩步清倉Class
    Private 穩步清倉預約時間1, 穩步清倉預約時間2 As Date

    ''' <summary>
    ''' When True and no FID is loaded, ReadyTimer_Tick forces simulated ordering instead of
    ''' restarting.
    ''' </summary>
    Private 無憑證 As Boolean
End Class
