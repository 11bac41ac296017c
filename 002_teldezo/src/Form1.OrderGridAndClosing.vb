' Handles the main form's order-status grid, its shutdown, and saving and loading of positions and
' accounts. A timer retries fill reports that could not yet be matched to a grid row, and
' EditOrderStatusDataGridView posts the matched row's update to the UI thread. Grid button clicks
' open delete, reduce-quantity or change-price actions. Closing saves state, stops timers,
' disconnects the trading and quote objects and forces the process to end. SaveMyOI and LoadMyOI
' share a fixed field order for the encrypted files under conf, and writeLog feeds both a
' size-rotated log file and the on-screen log box.
Option Explicit On
Imports System.Text
Imports System.IO
Imports System.Drawing.Printing
Imports System.Security.Cryptography
Imports FileSFdll.Files
Imports System.Threading
Imports System.Runtime.CompilerServices
Imports Telegram.Bot
Imports Telegram.Bot.Types.Enums
Imports 富邦Macro
Imports System.Net.Http
Imports HtmlAgilityPack
Imports Google.Apis.Sheets.v4
Partial Public Class Form1
    ''' <summary>
    ''' Works through ReFindDict, which holds fill reports waiting for a matching grid row. Each
    ''' entry is either dropped as stale or matched against 委託書號O. On a match the row is updated,
    ''' the entry is removed and a Telegram fill message may be sent. When the dictionary is empty
    ''' the timer turns itself off.
    ''' </summary>
    Private Sub ReFindTimer_Tick(sender As Object, e As EventArgs) Handles ReFindTimer.Tick
        Dim key As String
        Try
            ' 嘗試處理 ReFindDict 中的所有項目
            For Each key In ReFindDict.Keys.ToList()
                Dim item As ReFindParams = ReFindDict(key)
                ' 檢查是否超過 10 秒
                If (Now - item.建立時間).TotalSeconds > 10 Then
                    writeLog("ReFindDict 時間過久，移除單號=" & key & " 建立時間=" & item.建立時間.ToString("HH:mm:ss.fff"))
                    ReFindDict.Remove(key)
                Else
                    ' Scans from the last row to the first, so the newest row with this order
                    ' number is used. Every branch after a match leaves the loop, so only one row
                    ' is updated per entry.
                    For the_i As Integer = OrderStatusDataGridView.RowCount - 1 To 0 Step -1
                        If Trim(OrderStatusDataGridView.Rows(the_i).Cells("委託書號O").Value.ToString) = Trim(item.委託書號) Then
                            Dim the_D As Integer
                            ' The fill quantity uses the cumulative total from the filled-order
                            ' dictionary when it has this order number. Otherwise it falls back to
                            ' the report's own dealQty.
                            the_D = If(凱基已成交單號Dic.ContainsKey(item.委託書號), 凱基已成交單號Dic(item.委託書號).總成交量, item.dealQty)
                            EditOrderStatusDataGridView(the_i, item.DealPrice, the_D, item.cancelQty, item.qty, item.委託書號, item.reportTime, item.回補資料)
                            writeLog("成交回報二次排查 找到了 單號=" & item.委託書號 & "  dealQty(總成交量)=" & item.dealQty & "  qty=" & item.qty & "  i=" & the_i)
                            ReFindDict.Remove(key)
                            ' When fill messages are turned off, or the report is backfill data
                            ' (回補資料), the grid is still updated but no message is built.
                            If 設定.發送成交回報 = False Then Exit For
                            If item.回補資料 = True Then Exit For
                            Dim the_msg As String = ""
                            the_msg += "[" & 設定.策略名稱 & "] 成交回報" & vbCrLf
                            the_msg += If(item.real, "實單", "虛擬") & vbCrLf
                            ' The message shows the time it was built, not item.reportTime.
                            the_msg += "成交時間: " & Now.ToString("yyyy/MM/dd HH:mm:ss") & vbCrLf
                            the_msg += "下單者: " & OrderStatusDataGridView.Rows(the_i).Cells("下單者O").Value.ToString & vbCrLf
                            the_msg += "買賣: " & If(item.bs = "B", "買進", "賣出") & vbCrLf
                            the_msg += "CALL/PUT: " & If(item.CP = "C", "CALL", "PUT") & vbCrLf
                            the_msg += "商品代號: " & item.symbolCode & vbCrLf
                            the_msg += "委託口數: " & item.qty & vbCrLf
                            the_msg += "成交口數: " & item.dealQty & vbCrLf
                            the_msg += "剩餘口數: " & item.leaveQty & vbCrLf
                            the_msg += "成交價格: " & item.DealPrice & vbCrLf
                            the_msg += "委託單號: " & item.委託書號
                            ' A failed send is ignored and not retried, because the entry was
                            ' already removed from ReFindDict above.
                            Try
                                If TG_ChatId <> "" Then
                                    TG2.SendMessage(chatId:=CType(TG_ChatId, Telegram.Bot.Types.ChatId), text:=the_msg)
                                End If
                                Exit For
                            Catch ex As Exception
                                Exit For
                            End Try
                        End If
                    Next
                End If
            Next
            ' 檢查是否要關閉計時器
            If ReFindDict.Count = 0 Then
                ReFindTimer.Enabled = False
            End If
        Catch ex As Exception
            writeLog("ReFindTimer_Tick 發生例外: " & ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Parameterless delegate that this file uses to post lambdas to the UI thread with
    ''' BeginInvoke.
    ''' </summary>
    Delegate Sub DGVValueInvokerVoidString()
    ''' <summary>
    ''' Applies a fill or cancel report to row i. The cell changes are posted with BeginInvoke, so
    ''' the method returns before the row changes, and i must still point to the same row when the
    ''' posted code runs. Rows whose order number starts with "test" and whose status is not 正常 are
    ''' left alone.
    ''' </summary>
    Public Sub EditOrderStatusDataGridView(i As Integer, DealPrice As Decimal, dealQty As Integer, cancelQty As Integer, OriQty As Integer,
                                           OrderNo As String, reportTime As String, 回補 As Boolean)
        ' Mid(...,1,4) takes the first four characters of the order number.
        If Mid(OrderStatusDataGridView.Rows(i).Cells("委託書號O").Value.ToString, 1, 4) = "test" AndAlso OrderStatusDataGridView.Rows(i).Cells("委託回報O").Value.ToString <> "正常" Then Exit Sub
        ' ✅ 廢單回來後，若排程二次檢查中存在，先撤銷以免重複寫入
        If ReFindDict.ContainsKey(OrderNo) Then
            ReFindDict.Remove(OrderNo)

            writeLog("排入延遲重查的單號已被更新 單號=" & OrderNo)
        End If
        ' 呼叫 BeginInvoke
        Me.BeginInvoke(New DGVValueInvokerVoidString(Sub()
                                                         ' Backfilled reports (回補 = True) skip both the
                                                         ' position save and 產出成交回報 at the end, so only the
                                                         ' grid cells change.
                                                         If 回補 = False Then
                                                             ' 更新顯示資料表格 也 虛擬與實際 在倉表格 及 虛擬 期貨部位表格 虛擬 資金表格
                                                             SaveMyOI()
                                                         End If
                                                         ' 更新顯示資料表格
                                                         OrderStatusDataGridView.Rows(i).Cells("成交量O").Value = dealQty.ToString
                                                         ' Pink marks a row that has received a fill or
                                                         ' cancel report.
                                                         OrderStatusDataGridView.Rows(i).Defaultcellstyle.backcolor = Color.Pink

                                                         '更新 在倉部位表格雙擊加入部位三顆按鈕狀態
                                                         Call 在倉部位表格更新()

                                                         ' 更新委託書狀態 ComboBox
                                                         Dim oldValue As String = ""
                                                         Dim cellStyle As DataGridViewCellStyle = OrderStatusDataGridView.Rows(i).DefaultCellStyle
                                                         If cellStyle.BackColor = Color.LightBlue AndAlso Not String.IsNullOrEmpty(cellStyle.SelectionBackColor.ToString()) Then
                                                             cellStyle.BackColor = Color.LightBlue
                                                             cellStyle.SelectionBackColor = Color.LightBlue
                                                         End If

                                                         ' Read before the status cell is overwritten below,
                                                         ' because it decides between 刪單掛失 and 攔截失敗.
                                                         Dim 正在刪 As Boolean = OrderStatusDataGridView.Rows(i).Cells("委託回報O").Value.ToString.Contains("正在刪")

                                                         ' The markers are tested in order, so a later match
                                                         ' wins. Text with both 改 and 成 ends as "", and 取
                                                         ' overrides all the others. Text with no marker also
                                                         ' sets the status to "".
                                                         If InStr(reportTime, "改") > 0 Then oldValue = "正在改價"
                                                         If InStr(reportTime, "減") > 0 Then oldValue = "減量中"
                                                         If InStr(reportTime, "成") > 0 Then oldValue = ""
                                                         If InStr(reportTime, "取") > 0 Then
                                                             If 正在刪 = True Then
                                                                 oldValue = "刪單掛失"
                                                             Else
                                                                 oldValue = "攔截失敗"
                                                             End If
                                                         End If
                                                         OrderStatusDataGridView.Rows(i).Cells("委託回報O").Value = oldValue
                                                         OrderStatusDataGridView.Rows(i).Cells("取消量O").Value = cancelQty.ToString       ' 新增：設定已取消口數
                                                         ' A report with no original quantity uses the
                                                         ' cancelled quantity instead. Example: OriQty 0 and
                                                         ' cancelQty 2 make 委託量O show 2.
                                                         If OriQty = 0 Then
                                                             OriQty = cancelQty
                                                             OrderStatusDataGridView.Rows(i).Cells("委託量O").Value = OriQty.ToString
                                                         End If
                                                         ' 更新成交價
                                                         OrderStatusDataGridView.Rows(i).Cells("成交價O").Value = DealPrice
                                                         ' 產出成交回報 runs last, so it sees the cells already
                                                         ' updated above.
                                                         If 回補 = False Then 產出成交回報(i)

                                                     End Sub))
    End Sub
    ''' <summary>
    ''' Columns 0, 1 and 2 hold the 刪, 量 and 價 buttons; the clicked cell's text and its column index
    ''' must both match. Clicks on the header row (RowIndex -1) are ignored.
    ''' </summary>
    Private Sub OrderStatusDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles OrderStatusDataGridView.CellContentClick
        If e.RowIndex >= 0 Then
            If OrderStatusDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString = "刪" AndAlso e.ColumnIndex = 0 Then
                Dim OrderNo As String = OrderStatusDataGridView.Rows(e.RowIndex).Cells("委託書號O").Value.ToString
                Dim user As String = OrderStatusDataGridView.Rows(e.RowIndex).Cells("下單者O").Value.ToString
                Delete(OrderNo, user)
            ElseIf OrderStatusDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString = "量" AndAlso e.ColumnIndex = 1 Then
                減量Form.Label2.Text = OrderStatusDataGridView.Rows(e.RowIndex).Cells("委託書號O").Value.ToString
                減量Form.NumericUpDown1.Value = CDec(OrderStatusDataGridView.Rows(e.RowIndex).Cells("委託量O").Value.ToString)
                減量Form.Show()
            ElseIf OrderStatusDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString = "價" AndAlso e.ColumnIndex = 2 Then
                改價Form.Label2.Text = OrderStatusDataGridView.Rows(e.RowIndex).Cells("委託書號O").Value.ToString
                改價Form.NumericUpDown1.Value = CDec(OrderStatusDataGridView.Rows(e.RowIndex).Cells("委託價O").Value.ToString)
                改價Form.Show()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The flag is needed because MyBase.OnFormClosing and Application.Exit both raise FormClosing
    ''' again. Those repeat calls re-enter this handler and return at once.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If isClosingHandled Then
            Return ' 確保只執行一次
        Else
            isClosingHandled = True ' 標記為已處理
        End If
        ' Positions and accounts are saved first, before any connection is closed or timer
        ' stopped.
        Call SaveMyOI()
        ' 新增的 Log 及 組態資料寫入，加強防呆

        If Not Directory.Exists(mydocpath & "\Log") Then Directory.CreateDirectory(mydocpath & "\Log")
        ' The on-screen log is saved as "S" plus the current LogFilename, in the Log folder
        ' created just above.
        sfile.WriteAllTextSafe(system.IO.Path.Combine(mydocpath, "Log"), "S" + LogFilename, LogRichTextBox.Text, Encoding.UTF8)
        SaveColumnWidths(DataGridView1)
        SaveColumnWidths(DataGridView2)
        SaveColumnWidths(OrderStatusDataGridView)
        SaveSplitterDistance()
        If myTimer2 IsNot Nothing Then
            myTimer2.Dispose()
        End If
        ' This raises FormClosing again; the flag makes that nested call return immediately.
        MyBase.OnFormClosing(e)

        ' Timers are stopped so no tick runs during teardown. Any exception here is ignored, so
        ' the exit steps after the block still run.
        Try
            Dim list As System.Windows.Forms.Timer() = {
                    Timer1, 檢查1分鐘買賣次數Timer, Mid20SecTimer, Call總點數Timer, Put總點數Timer,
                    保證金回收Timer, 保證金回收2Timer, CP比值平衡法Timer, 點數試算Timer, 雙賣建倉Timer,
                    穩步清倉Timer, 指定清倉Timer, 花式下單Timer, 花式下單2Timer, 時間價值取樣Timer,
                    加碼策略Timer, 減碼策略Timer, 閃電清倉Timer, 加碼策略2Timer, 減碼策略2Timer,
                    SimTimer, MemoryTimer, TGSendTimer, ReadyTimer, 倒數計時停止下單Timer, checkMarginTimer
                    }

            For Each timer As System.Windows.Forms.Timer In list
                timer.Stop()
            Next
            If Not tfcom Is Nothing Then
                tfcom.Logout()
                tfcom.Dispose()
            End If
            If Not quote1 Is Nothing Then
                quote1.Dispose() ' 斷線凱基行情 API
            End If
            ' Signals cancellation to every task that was given this token source's token.
            cts.Cancel()
        Catch ex As Exception
        End Try

        ' When ReStartTimer is on, Application.Exit is skipped. The background task below ends the
        ' process 20 seconds later in both cases.
        If Not ReStartTimer.Enabled Then application.Exit()

        Task.Run(Sub()
                     Thread.Sleep(20000)
                     ' Environment.Exit ends the process even if foreground threads are still
                     ' running.
                     Environment.Exit(0)
                 End Sub)
    End Sub
    Public Sub SaveMyOI()
        If DataGridView1.RowCount > 0 Then
            Dim oistr As String = ""
            For Each getkey As String In Symbol.Keys
                If Symbol(getkey).MyOI <> 0 Then
                    oistr += getkey & "," & Symbol(getkey).MyOI & "," & Symbol(getkey).MyOI_B & "," & Symbol(getkey).MyOI_S & ";"
                End If
            Next
        End If

        '實際及虛擬 雙儲存
        If 虛擬帳務.我的部位DetailList.Count > 0 Then
            Dim myoistr2 As String = ""
            For index As Integer = 0 To 虛擬帳務.我的部位DetailList.Count - 1
                If 虛擬帳務.我的部位DetailList(index).口數1 > 0 OrElse 虛擬帳務.我的部位DetailList(index).口數2 > 0 Then
                    myoistr2 += 虛擬帳務.我的部位DetailList(index).完整代碼1 & ","      ' 0
                    myoistr2 += 虛擬帳務.我的部位DetailList(index).代碼1 & ","          ' 1
                    myoistr2 += 虛擬帳務.我的部位DetailList(index).年月1 & ","          ' 2
                    myoistr2 += 虛擬帳務.我的部位DetailList(index).履約價1 & ","        ' 3
                    myoistr2 += 虛擬帳務.我的部位DetailList(index).CP1 & ","            ' 4
                    myoistr2 += 虛擬帳務.我的部位DetailList(index).買賣1 & ","          ' 5
                    myoistr2 += 虛擬帳務.我的部位DetailList(index).口數1 & ","          ' 6
                    myoistr2 += 虛擬帳務.我的部位DetailList(index).交易日期1 & ","      ' 7
                    myoistr2 += 虛擬帳務.我的部位DetailList(index).委託單號1 & ","      ' 8
                    myoistr2 += 虛擬帳務.我的部位DetailList(index).成交序號1 & ","      ' 9
                    myoistr2 += 虛擬帳務.我的部位DetailList(index).拆單序號1 & ","      ' 10
                    myoistr2 += 虛擬帳務.我的部位DetailList(index).虛擬成交價1 & ","    ' 11
                    myoistr2 += 虛擬帳務.我的部位DetailList(index).組合單Bool & ","     ' 12

                    myoistr2 += 虛擬帳務.我的部位DetailList(index).完整代碼2 & ","      ' 13
                    myoistr2 += 虛擬帳務.我的部位DetailList(index).代碼2 & ","          ' 14
                    myoistr2 += 虛擬帳務.我的部位DetailList(index).年月2 & ","          ' 15
                    myoistr2 += 虛擬帳務.我的部位DetailList(index).履約價2 & ","        ' 16
                    myoistr2 += 虛擬帳務.我的部位DetailList(index).CP2 & ","            ' 17
                    myoistr2 += 虛擬帳務.我的部位DetailList(index).買賣2 & ","          ' 18
                    myoistr2 += 虛擬帳務.我的部位DetailList(index).口數2 & ","          ' 19
                    myoistr2 += 虛擬帳務.我的部位DetailList(index).交易日期2 & ","      ' 20
                    myoistr2 += 虛擬帳務.我的部位DetailList(index).委託單號2 & ","      ' 21
                    myoistr2 += 虛擬帳務.我的部位DetailList(index).成交序號2 & ","      ' 22
                    myoistr2 += 虛擬帳務.我的部位DetailList(index).拆單序號2 & ","      ' 23
                    myoistr2 += 虛擬帳務.我的部位DetailList(index).虛擬成交價2 & ","    ' 24
                    myoistr2 += vbCrLf
                End If
            Next
            ' Encrypt uses the same key string that LoadMyOI passes to Decrypt. If either side
            ' changes, saved files fail to load, and LoadMyOI then deletes them.
            Dim content As String = Encrypt(myoistr2, "YOUR_ENCRYPTION_KEY")
            File.WriteAllText(mydocpath + "\conf\myoi2.txt", content, Encoding.UTF8)
            writeLog("儲存虛擬部位:" & vbCrLf & myoistr2)
        Else
            ' With no positions, an existing myoi2.txt is emptied, so old positions are not
            ' reloaded on the next start.
            If File.Exists(mydocpath + "\conf\myoi2.txt") Then
                File.WriteAllText(mydocpath + "\conf\myoi2.txt", "")
                writeLog("清空虛擬部位 myoi2.txt")
            End If
        End If
        '儲存帳務資金 分實際及虛擬

        Dim mysimstr As String = 虛擬帳務.權益數 & "," & 虛擬帳務.起始資金 & "," & 虛擬帳務.獲利金額 & "," & 虛擬帳務.手續費 & "," &
            虛擬帳務.權益總值 & "," & 虛擬帳務.可動用金額 & "," & 虛擬帳務.平倉損益 & "," & 虛擬帳務.稅
        ' Eight fields in fixed order. LoadMyOI maps indexes 0–7 of the virtual file back onto the
        ' same 虛擬帳務 members.
        Dim simcontent As String = Encrypt(mysimstr, "YOUR_ENCRYPTION_KEY")
        File.WriteAllText(mydocpath + "\conf\mysimbill.txt", simcontent, Encoding.UTF8)
        ' The real account is saved in the same layout, but LoadMyOI restores only field 1 (起始資金)
        ' from it.
        Dim myrealstr As String = 實際帳務.權益數 & "," & 實際帳務.起始資金 & "," & 實際帳務.獲利金額 & "," & 實際帳務.手續費 & "," &
            實際帳務.權益總值 & "," & 實際帳務.可動用金額 & "," & 實際帳務.平倉損益 & "," & 實際帳務.稅
        Dim realcontent As String = Encrypt(myrealstr, "YOUR_ENCRYPTION_KEY")
        File.WriteAllText(mydocpath + "\conf\myrealbill.txt", realcontent, Encoding.UTF8)
        ' Check box states are written as Boolean.ToString text.
        File.WriteAllText(mydocpath & "\conf\SimOrderCheck.txt", SimOrderCheckBox.Checked.ToString, Encoding.UTF8)
        File.WriteAllText(mydocpath & "\conf\StopOrderCheck.txt", StopOrderCheckBox.Checked.ToString, Encoding.UTF8)
        File.WriteAllText(mydocpath & "\conf\MarginBestCombo.txt", 執行組單周期ComboBox.Text, Encoding.UTF8)
    End Sub
    ''' <summary>
    ''' Restores what SaveMyOI wrote. Each file is handled on its own, and a file that fails to
    ''' parse is deleted after a message box. The list and LoadMyOI_Dic are added to, not cleared,
    ''' so a second call on the same collections would count positions twice.
    ''' </summary>
    Public Sub LoadMyOI()
        Dim isover60stop As Boolean
        If File.Exists(mydocpath + "\conf\over60stop.txt") Then isover60stop = CBool(File.ReadAllText(mydocpath + "\conf\over60stop.txt", Encoding.UTF8))
        If File.Exists(mydocpath + "\conf\mysimbill.txt") Then
            Try
                ' Val reads the leading number and CInt rounds it. Missing trailing fields leave
                ' the current values unchanged. Example: "1000,500" sets only 權益數 = 1000 and 起始資金
                ' = 500.
                Dim simstr() As String = Split(Decrypt(File.ReadAllText(mydocpath + "\conf\mysimbill.txt", Encoding.UTF8), "YOUR_ENCRYPTION_KEY"), ",")
                If UBound(simstr) >= 0 Then 虛擬帳務.權益數 = CInt(Val(simstr(0)))
                If UBound(simstr) >= 1 Then 虛擬帳務.起始資金 = CInt(Val(simstr(1)))
                If UBound(simstr) >= 2 Then 虛擬帳務.獲利金額 = CInt(Val(simstr(2)))
                If UBound(simstr) >= 3 Then 虛擬帳務.手續費 = CInt(Val(simstr(3)))
                If UBound(simstr) >= 4 Then 虛擬帳務.權益總值 = CInt(Val(simstr(4)))
                If UBound(simstr) >= 5 Then 虛擬帳務.可動用金額 = CInt(Val(simstr(5)))
                If UBound(simstr) >= 6 Then 虛擬帳務.平倉損益 = CInt(Val(simstr(6)))
                If UBound(simstr) >= 7 Then 虛擬帳務.稅 = CInt(Val(simstr(7)))
            Catch ex As Exception
                writeLog("mysimbill.txt檔案毀損，刪除此檔案")
                File.Delete(mydocpath + "\conf\mysimbill.txt")
                MsgBox("mysimbill.txt檔案毀損，刪除此檔案")
            End Try
        End If
        If File.Exists(mydocpath + "\conf\myrealbill.txt") Then
            Try
                Dim realstr() As String = Split(Decrypt(File.ReadAllText(mydocpath + "\conf\myrealbill.txt", Encoding.UTF8), "YOUR_ENCRYPTION_KEY"), ",")
                If UBound(realstr) >= 1 Then 實際帳務.起始資金 = CInt(Val(realstr(1)))
            Catch ex As Exception
                writeLog("myrealbill.txt檔案毀損，刪除此檔案")
                File.Delete(mydocpath + "\conf\myrealbill.txt")
                MsgBox("myrealbill.txt檔案毀損，刪除此檔案")
            End Try
        End If

        If File.Exists(mydocpath + "\conf\myoi2.txt") = True Then
            Try
                ' 讀取檔案內容 (假設內容是加密的字符串Base64編碼)
                Dim dellll As String = Decrypt(File.ReadAllText(mydocpath + "\conf\myoi2.txt", Encoding.Default), "YOUR_ENCRYPTION_KEY")

                Dim 暫存字串 As String = ""
                ' 遍歷每一行數據
                Dim oneline As String
                ' Reading stops at the first blank line or at the end of the text. A line with
                ' fewer than 25 fields, or text that CInt, CDbl or CBool cannot convert, throws
                ' and jumps to the Catch. Lines added to the list before that point stay in it.
                Using reader As New StringReader(dellll)
                    Do
                        oneline = reader.ReadLine
                        If String.IsNullOrWhiteSpace(oneline) Then Exit Do
                        暫存字串 += oneline & vbCrLf
                        Dim lineParts As String() = oneline.Split(","c)
                        Dim myDetail As New 我的部位Class
                        ' Field indexes match the order written by SaveMyOI.
                        myDetail.完整代碼1 = lineParts(0)
                        myDetail.代碼1 = lineParts(1)
                        myDetail.年月1 = lineParts(2)
                        myDetail.履約價1 = CInt(lineParts(3))
                        myDetail.CP1 = lineParts(4)
                        myDetail.買賣1 = lineParts(5)
                        myDetail.口數1 = CInt(lineParts(6))
                        myDetail.交易日期1 = lineParts(7)
                        myDetail.委託單號1 = lineParts(8)
                        myDetail.成交序號1 = lineParts(9)
                        myDetail.拆單序號1 = lineParts(10)
                        myDetail.虛擬成交價1 = CDbl(lineParts(11))
                        myDetail.組合單Bool = CBool(lineParts(12))
                        myDetail.完整代碼2 = lineParts(13)
                        myDetail.代碼2 = lineParts(14)
                        myDetail.年月2 = lineParts(15)
                        myDetail.履約價2 = CInt(lineParts(16))
                        myDetail.CP2 = lineParts(17)
                        myDetail.買賣2 = lineParts(18)
                        myDetail.口數2 = CInt(lineParts(19))
                        myDetail.交易日期2 = lineParts(20)
                        myDetail.委託單號2 = lineParts(21)
                        myDetail.成交序號2 = lineParts(22)
                        myDetail.拆單序號2 = lineParts(23)
                        myDetail.虛擬成交價2 = CDbl(lineParts(24))

                        虛擬帳務.我的部位DetailList.Add(myDetail)

                    Loop Until reader.Peek = -1
                End Using
                writeLog("讀取虛擬部位:" & vbCrLf & 暫存字串)
                ' Holdings are summed per full symbol code. A sell adds its quantity to MYOI and
                ' MYOI_S, and a buy subtracts from MYOI and adds to MYOI_B. For example, S 3 plus
                ' B 1 on the same code gives MYOI=2, MYOI_S=3, MYOI_B=1. The second leg is counted
                ' only when 組合單Bool is True.
                For index As Integer = 0 To 虛擬帳務.我的部位DetailList.Count - 1
                    ' The sums are keyed by full symbol code, so legs of different positions with
                    ' the same code add up in one entry.
                    Dim getkey As String = 虛擬帳務.我的部位DetailList(index).完整代碼1
                    If Not LoadMyOI_Dic.ContainsKey(getkey) Then
                        Dim value As New loadMyOI_Class
                        LoadMyOI_Dic.Add(getkey, value)
                    End If
                    If 虛擬帳務.我的部位DetailList(index).買賣1 = "S" Then
                        LoadMyOI_Dic(getkey).MYOI += 虛擬帳務.我的部位DetailList(index).口數1
                        LoadMyOI_Dic(getkey).MYOI_S += 虛擬帳務.我的部位DetailList(index).口數1
                    ElseIf 虛擬帳務.我的部位DetailList(index).買賣1 = "B" Then
                        LoadMyOI_Dic(getkey).MYOI += 虛擬帳務.我的部位DetailList(index).口數1 * -1
                        LoadMyOI_Dic(getkey).MYOI_B += 虛擬帳務.我的部位DetailList(index).口數1
                    End If
                    If 虛擬帳務.我的部位DetailList(index).組合單Bool = True Then
                        getkey = 虛擬帳務.我的部位DetailList(index).完整代碼2
                        If Not LoadMyOI_Dic.ContainsKey(getkey) Then
                            Dim value As New loadMyOI_Class
                            LoadMyOI_Dic.Add(getkey, value)
                        End If
                        If 虛擬帳務.我的部位DetailList(index).買賣2 = "S" Then
                            LoadMyOI_Dic(getkey).MYOI += 虛擬帳務.我的部位DetailList(index).口數2
                            LoadMyOI_Dic(getkey).MYOI_S += 虛擬帳務.我的部位DetailList(index).口數2
                        ElseIf 虛擬帳務.我的部位DetailList(index).買賣2 = "B" Then
                            LoadMyOI_Dic(getkey).MYOI += 虛擬帳務.我的部位DetailList(index).口數2 * -1
                            LoadMyOI_Dic(getkey).MYOI_B += 虛擬帳務.我的部位DetailList(index).口數2
                        End If
                    End If
                Next
                在倉部位表格更新()

            Catch ex As Exception
                ' After a parse error, LoadMyOI_Dic is not filled and 在倉部位表格更新 is not called. The
                ' file is then deleted, so the next start loads no virtual positions.
                writeLog("讀取 myoi2.txt 發生錯誤：" & ex.Message)
                MsgBox("myoi2.txt檔案毀損，刪除此檔案")
                File.Delete(mydocpath + "\conf\myoi2.txt")
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Writes a timestamped line to the current log file and posts the same text to LogRichTextBox
    ''' on the UI thread. With OrderLog = True, the message is also added to OrderLogTemp. Every
    ''' exception is ignored, so logging never raises an error for the caller.
    ''' </summary>
    Public Sub writeLog(str As String, Optional OrderLog As Boolean = False)
        Try
            ' Configuration: Set maximum file size (in bytes)
            Dim logFolder As String = Path.Combine(mydocpath, "Log")       ' Log 檔案所在資料夾
            Dim logString As String = Now.ToString("yyyy/MM/dd HH:mm:ss.fff") + "  " + str + vbCrLf
            Dim LogStr As String = Now.ToString("yyyy/MM/dd HH:mm:ss.fff") + "  " + str
            Dim logFilePath As String = Path.Combine(logFolder, LogFilename)
            ' 5 × 1024 × 1024 = 5,242,880 bytes.
            Const maxFileSize As Long = 5 * 1024 * 1024   ' 5MB max

            ' Check if the current log file exceeds the max size
            If File.Exists(logFilePath) Then
                Dim fileInfo As New FileInfo(logFilePath)
                ' The size is checked before the write, so a file can pass 5 MB by one entry.
                ' Rotation changes the shared LogFilename, so later entries and the closing save
                ' in Form1_FormClosing use the new name, which carries a timestamp to the second
                ' plus "B".
                If fileInfo.Length > maxFileSize Then
                    ' File size exceeds the max allowed size, create a new log file
                    LogFilename = "Log_" & Now.ToString("yyyyMMddHHmmss") & "B.txt" ' Create a new log file with current timestamp
                    logFilePath = Path.Combine(logFolder, LogFilename)
                End If
            End If

            ' Write the log entry to the file
            Try
                ' Opens the file in append mode and closes it after each entry. A failed write is
                ' ignored, and the UI update below still runs.
                Using writer As New StreamWriter(logFilePath, True, Encoding.UTF8)
                    writer.Write(logString)
                End Using
            Catch ex As Exception
            End Try
            ' 更新 UI，這應該放在主線程調用
            Me.BeginInvoke(New DGVValueInvokerVoidString(Sub()

                                                             ' 在 UI 主線程更新 RichTextBox
                                                             If LogRichTextBox.Lines.Length > 10000 Then
                                                                 ' 只保留 5000 行，刪除其餘舊資料
                                                                 Dim lines = LogRichTextBox.Lines
                                                                 Dim newLines = lines.Skip(lines.Length - 5000).ToArray()
                                                                 LogRichTextBox.Lines = newLines
                                                             End If

                                                             LogRichTextBox.AppendText(LogStr & vbCrLf)
                                                             ' 滾動到最底部
                                                             LogRichTextBox.SelectionStart = LogRichTextBox.TextLength
                                                             ' The caret is moved to the end first, so
                                                             ' ScrollToCaret shows the newest line.
                                                             LogRichTextBox.ScrollToCaret()
                                                         End Sub))
            '組單的coed
            If OrderLog = True Then
                '取代str中所有 "," 為 "，"
                str = str.Replace(",", "，")
                ' Commas are replaced with full-width commas so each message stays one field in
                ' the comma-separated OrderLogTemp. The file and on-screen text were already built
                ' from the original, so they keep ASCII commas.
                OrderLogTemp += str + ","
            End If

        Catch ex As Exception
        End Try
    End Sub
End Class
