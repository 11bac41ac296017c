' Runs two timed order routines on the main form: a timer pass that cancels expired 減碼策略 orders
' listed in OrderStatusDataGridView, and 閃電清倉sub, which picks option positions inside a strike
' range and sends closing orders for them. Before ordering, 閃電清倉sub filters positions by side, by
' call or put, and by an optional 買權比例 rule. It is throttled by 閃電清倉.委託時間 plus 閃電清倉.秒數, and each
' acting pass restamps that time. When nothing is left to close, it resets the stamp, unchecks
' 閃電清倉立即啟動CheckBox and hands over to 閃電清倉完畢後啟動其他策略. Scheduled start times switch 閃電清倉 on by
' checking that same box, after shutting down the other strategies.
Imports Quote
Imports Package
Imports TradeAPI
Imports HtmlAgilityPack
Imports System.IO.Compression
Imports System.Windows.Forms.DataVisualization.Charting

Imports System.Net.Mail

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cancels at most one 減碼策略 order per tick. The first row marked 刪 whose wait has passed is
    ''' deleted and the handler returns at once, so further expired orders wait for later ticks.
    ''' Nothing is cancelled outside the day and night sessions.
    ''' </summary>
    Private Sub 減碼策略Timer_Tick(sender As Object, e As EventArgs) Handles 減碼策略Timer.Tick
        Dim 目前在日盤開盤中 As Boolean
        Dim 目前在夜盤開盤中 As Boolean

        If OrderStatusDataGridView.RowCount > 0 Then
            ' The day session is 08:45:00 to 13:45:00 inclusive. The night session crosses
            ' midnight, so it is tested with OrElse: 15:00:00 onward, or up to 05:00:00. Any other
            ' time, e.g. 14:10, leaves both flags False.
            If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("08:45:00") AndAlso TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("13:45:00") Then
                目前在日盤開盤中 = True
                目前在夜盤開盤中 = False
            ElseIf TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("15:00:00") OrElse TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("05:00:00") Then
                目前在日盤開盤中 = False
                目前在夜盤開盤中 = True
            Else
                目前在日盤開盤中 = False
                目前在夜盤開盤中 = False
            End If


            For i = 0 To OrderStatusDataGridView.RowCount - 1
                Dim 下單者str = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("下單者O"))
                Dim 委託書號str = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("委託書號O"))
                Dim 刪單str = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("刪O"))
                ' This is the row's own order time parsed from the grid; it gives the second,
                ' independent deadline checked below.
                Dim 委託時間 = ParseLogTime(SafeCellString(OrderStatusDataGridView.Rows(i).Cells("委託時間O")))

                If 刪單str = "刪" Then
                    ' 下單者 is read as a strategy name, a dash, then a key. The part after the first
                    ' dash indexes 減碼策略.委託時間, and only rows whose name part is 減碼策略 are handled.
                    Dim SplitStr = Split(下單者str, "-")

                    If SplitStr(0) = "減碼策略" Then
                        If 目前在日盤開盤中 = True Then
                            ' An order is cancelled once either the strategy's stored time for
                            ' this key or the row's own time is 刪單秒數 old. Example: 刪單秒數 = 30 and a
                            ' row time of 10:00:00 give a deadline of 10:00:30, so a tick at
                            ' 10:00:31 cancels the order even if the stored time is later.
                            If Now >= 減碼策略.委託時間(SplitStr(1)).AddSeconds(減碼策略.刪單秒數) Then
                                Delete(委託書號str, 下單者str)
                                Exit Sub
                            ElseIf Now >= 委託時間.AddSeconds(減碼策略.刪單秒數) Then
                                Delete(委託書號str, 下單者str)
                                Exit Sub
                            End If
                        ElseIf 目前在夜盤開盤中 = True Then
                            ' The night session uses the same two deadlines as the day session;
                            ' only the session flag differs.
                            If Now >= 減碼策略.委託時間(SplitStr(1)).AddSeconds(減碼策略.刪單秒數) Then
                                Delete(委託書號str, 下單者str)
                                Exit Sub
                            ElseIf Now >= 委託時間.AddSeconds(減碼策略.刪單秒數) Then
                                Delete(委託書號str, 下單者str)
                                Exit Sub
                            End If
                        Else
                            '非交易時段不能動作

                        End If
                    End If
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Screen default setup consists only of the call to 減碼策略初始委派.
    ''' </summary>
    Public Sub 減碼策略畫面預設()
        '同身策略原則 一個頁面有9大策略.然後策略內有分若干子項目
        減碼策略初始委派()
    End Sub


    ''' <summary>
    ''' Empties 加碼策略.recordedNumbers; the B value box handler below does exactly the same.
    ''' </summary>
    Private Sub 減碼策略A值TextBox_DoubleClick(sender As Object, e As EventArgs) Handles 減碼策略A值TextBox.DoubleClick
        '治癒程式 
        加碼策略.recordedNumbers.Clear()
        'UI參數改變就要重新開始,否則不合理
        'end治癒程式
    End Sub

    Private Sub 減碼策略B值TextBox_DoubleClick(sender As Object, e As EventArgs) Handles 減碼策略B值TextBox.DoubleClick
        '治癒程式 
        加碼策略.recordedNumbers.Clear()
        'UI參數改變就要重新開始,否則不合理
        'end治癒程式
    End Sub

#Region "閃電清倉"


    Private Sub 閃電清倉總開關CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 閃電清倉總開關CheckBox.CheckedChanged

    End Sub

#End Region

    ''' <summary>
    ''' Takes the call ratio used by the AI智能 rule. Orders are sent only when 委託時間 plus 秒數 has
    ''' passed and 立即啟動 is set. Each acting pass sends at most 口數 lots per position, so a full close
    ''' can take several passes spaced 秒數 apart. The scheduled-start checks at the end run on every
    ''' call, whatever the throttle.
    ''' </summary>
    Public Sub 閃電清倉sub(ByVal 買權比例 As Decimal)

        If Now >= 閃電清倉.委託時間.AddSeconds(閃電清倉.秒數) Then
            If 閃電清倉.立即啟動 Then
                ' All four indices start at -1; any index still at -1 after the bounds are
                ' resolved aborts the pass further down.
                Dim C上限價格str As String = ""
                Dim C下限價格str As String = ""
                Dim C上限index As Integer = -1
                Dim C下限index As Integer = -1

                Dim P上限價格str As String = ""
                Dim P下限價格str As String = ""
                Dim P上限index As Integer = -1
                Dim P下限index As Integer = -1

                ' Points mode: FindAboveOP returns an option code, and characters 4 to 8 of it
                ' hold the strike. The loop records that strike's position in 選擇權履約價ArrayList; it
                ' never exits early, so a repeated strike would give its last position.
                If 閃電清倉.下限點數RB Then
                    C下限價格str = FindAboveOP("C", 閃電清倉.下限點數)
                    P下限價格str = FindAboveOP("P", 閃電清倉.下限點數)
                    For i = 0 To 選擇權履約價ArrayList.Count - 1
                        If Mid(C下限價格str, 4, 5) = 選擇權履約價ArrayList.Item(i).ToString Then
                            C下限index = i
                        End If
                    Next
                    For i = 0 To 選擇權履約價ArrayList.Count - 1
                        If Mid(P下限價格str, 4, 5) = 選擇權履約價ArrayList.Item(i).ToString Then
                            P下限index = i
                        End If
                    Next
                ElseIf 閃電清倉.下限檔位RB Then
                    ' Level mode: Find價內外OP returns comma fields as in the sample. Field 0 is
                    ' taken as the strike index and field 2 as the price. A reply with fewer than
                    ' three fields leaves the index at -1.
                    Dim 處理str1 As String = Find價內外OP("C", 閃電清倉.下限檔位)
                    Dim SplitStr1 As String() = Split(處理str1, ",")
                    If UBound(SplitStr1) >= 2 Then
                        C下限index = SplitStr1(0) ' "0,-8,14700,4"
                        C下限價格str = SplitStr1(2)
                    End If
                    Dim 處理str2 As String = Find價內外OP("P", 閃電清倉.下限檔位)
                    Dim SplitStr2 As String() = Split(處理str2, ",")
                    If UBound(SplitStr2) >= 2 Then
                        P下限index = SplitStr2(0) ' "0,-8,14700,4"
                        P下限價格str = SplitStr2(2)
                    End If
                ElseIf 閃電清倉.下限履約價RB Then
                    ' Strike mode: the first strike whose text compares >= 下限履約價 gives one index
                    ' shared by calls and puts. If no strike qualifies, both stay -1.
                    For i = 0 To 選擇權履約價ArrayList.Count - 1
                        If 選擇權履約價ArrayList.Item(i).ToString >= 閃電清倉.下限履約價 Then
                            C下限index = i
                            P下限index = i
                            Exit For
                        End If
                    Next
                End If

                ' The upper bound uses the same three modes, with FindBelowOP in points mode.
                If 閃電清倉.上限點數RB Then
                    C上限價格str = FindBelowOP("C", 閃電清倉.上限點數)
                    P上限價格str = FindBelowOP("P", 閃電清倉.上限點數)
                    For i = 0 To 選擇權履約價ArrayList.Count - 1
                        If Mid(C上限價格str, 4, 5) = 選擇權履約價ArrayList.Item(i).ToString Then
                            C上限index = i
                        End If
                    Next
                    For i = 0 To 選擇權履約價ArrayList.Count - 1
                        If Mid(P上限價格str, 4, 5) = 選擇權履約價ArrayList.Item(i).ToString Then
                            P上限index = i
                        End If
                    Next
                ElseIf 閃電清倉.上限檔位RB Then
                    Dim 處理str1 As String = Find價內外OP("C", 閃電清倉.上限檔位)
                    Dim SplitStr1 As String() = Split(處理str1, ",")
                    If UBound(SplitStr1) >= 2 Then
                        C上限index = SplitStr1(0) ' "0,-8,14700,4"
                        C上限價格str = SplitStr1(2)
                    End If
                    Dim 處理str2 As String = Find價內外OP("P", 閃電清倉.上限檔位)
                    Dim SplitStr2 As String() = Split(處理str2, ",")
                    If UBound(SplitStr2) >= 2 Then
                        P上限index = SplitStr2(0) ' "0,-8,14700,4"
                        P上限價格str = SplitStr2(2)
                    End If
                ElseIf 閃電清倉.上限履約價RB Then
                    For i = 0 To 選擇權履約價ArrayList.Count - 1
                        If 選擇權履約價ArrayList.Item(i).ToString >= 閃電清倉.上限履約價 Then
                            C上限index = i
                            P上限index = i
                            Exit For
                        End If
                    Next

                End If

                閃電清倉.委託時間 = Now
                ' The stamp set just above restarts the throttle before any validation, so even an
                ' aborted pass below waits 秒數 before the next try.
                writeLog("閃電清倉.委託時間=" & 閃電清倉.委託時間, False)
                ' Price bounds for the position search default to ±99999, i.e. no limit. They are
                ' narrowed to the point values only when both bounds use points mode.
                Dim 下單B上限 As Double = 99999
                Dim 下單B下限 As Double = -99999
                If 閃電清倉.下限點數RB = True AndAlso 閃電清倉.上限點數RB = True Then
                    下單B上限 = 閃電清倉.上限點數
                    下單B下限 = 閃電清倉.下限點數
                End If

                ' If any bound failed to resolve, the pass logs all four indices and returns
                ' without placing orders.
                If C下限index < 0 OrElse C上限index < 0 OrElse P下限index < 0 OrElse P上限index < 0 Then
                    writeLog("閃電清倉 指定下單範圍錯誤，不執行" & "  C下限商品index=" & C下限index & " C上限商品index=" & C上限index & " P下限商品index=" & P下限index & " P上限商品index=" & P上限index, False)
                    Exit Sub
                Else
                    writeLog("閃電清倉 指定下單範圍" & "  C下限商品index=" & C下限index & " C上限商品index=" & C上限index & " P下限商品index=" & P下限index & " P上限商品index=" & P上限index, False)
                End If

                ' Each entry is a string of four comma fields: option code, OI, Bid and strike
                ' index. Every filter below parses it the same way and walks the list backward, so
                ' RemoveAt never shifts an unvisited item.
                Dim 目標庫存 As New ArrayList
                目標庫存 = Find先空後多價內到價外OP有部位(下單B下限, 下單B上限)
                ' 全部庫存 keeps both signs of OI and applies only the call/put filter.
                If 閃電清倉.庫存BS = "全部庫存" Then
                    If 閃電清倉.庫存CP = "僅CALL" Then
                        For i = 目標庫存.Count - 1 To 0 Step -1
                            If CP_Check(目標庫存.Item(i).ToString.Split(",")(0).Trim) = "P" Then
                                目標庫存.RemoveAt(i)
                            End If
                        Next
                    ElseIf 閃電清倉.庫存CP = "僅PUT" Then
                        For i = 目標庫存.Count - 1 To 0 Step -1
                            If CP_Check(目標庫存.Item(i).ToString.Split(",")(0).Trim) = "C" Then
                                目標庫存.RemoveAt(i)
                            End If
                        Next
                    End If
                ElseIf 閃電清倉.庫存BS = "僅買方庫存" Then
                    ' 僅買方庫存 drops entries with OI > 0 and keeps OI ≤ 0, which the order step
                    ' closes with S. A 庫存CP value other than 僅CALL or 僅PUT keeps both calls and
                    ' puts.
                    If 閃電清倉.庫存CP = "僅CALL" Then
                        For i = 目標庫存.Count - 1 To 0 Step -1
                            Dim T看法2 = 目標庫存.Item(i).ToString.Split(",")
                            Dim OP代碼 = T看法2(0).Trim
                            Dim OI = Convert.ToInt32(T看法2(1).Trim)
                            If CP_Check(OP代碼) = "P" Then
                                目標庫存.RemoveAt(i)
                            ElseIf OI > 0 Then
                                目標庫存.RemoveAt(i)
                            End If
                        Next
                    ElseIf 閃電清倉.庫存CP = "僅PUT" Then
                        For i = 目標庫存.Count - 1 To 0 Step -1
                            Dim T看法2 = 目標庫存.Item(i).ToString.Split(",")
                            Dim OP代碼 = T看法2(0).Trim
                            Dim OI = Convert.ToInt32(T看法2(1).Trim)
                            If CP_Check(OP代碼) = "C" Then
                                目標庫存.RemoveAt(i)
                            ElseIf OI > 0 Then
                                目標庫存.RemoveAt(i)
                            End If
                        Next
                    Else
                        For i = 目標庫存.Count - 1 To 0 Step -1
                            Dim T看法2 = 目標庫存.Item(i).ToString.Split(",")
                            Dim OP代碼 = T看法2(0).Trim
                            Dim OI = Convert.ToInt32(T看法2(1).Trim)
                            If OI > 0 Then
                                目標庫存.RemoveAt(i)
                            End If
                        Next
                    End If
                ElseIf 閃電清倉.庫存BS = "僅賣方庫存" Then
                    ' 僅賣方庫存 is the mirror case: it drops OI < 0 and keeps the entries that the
                    ' order step closes with B.
                    If 閃電清倉.庫存CP = "僅CALL" Then
                        For i = 目標庫存.Count - 1 To 0 Step -1
                            Dim T看法2 = 目標庫存.Item(i).ToString.Split(",")
                            Dim OP代碼 = T看法2(0).Trim
                            Dim OI = Convert.ToInt32(T看法2(1).Trim)
                            If CP_Check(OP代碼) = "P" Then
                                目標庫存.RemoveAt(i)
                            ElseIf OI < 0 Then
                                目標庫存.RemoveAt(i)
                            End If
                        Next
                    ElseIf 閃電清倉.庫存CP = "僅PUT" Then
                        For i = 目標庫存.Count - 1 To 0 Step -1
                            Dim T看法2 = 目標庫存.Item(i).ToString.Split(",")
                            Dim OP代碼 = T看法2(0).Trim
                            Dim OI = Convert.ToInt32(T看法2(1).Trim)
                            If CP_Check(OP代碼) = "C" Then
                                目標庫存.RemoveAt(i)
                            ElseIf OI < 0 Then
                                目標庫存.RemoveAt(i)
                            End If
                        Next
                    Else
                        For i = 目標庫存.Count - 1 To 0 Step -1
                            Dim T看法2 = 目標庫存.Item(i).ToString.Split(",")
                            Dim OP代碼 = T看法2(0).Trim
                            Dim OI = Convert.ToInt32(T看法2(1).Trim)
                            If OI < 0 Then
                                目標庫存.RemoveAt(i)
                            End If
                        Next
                    End If

                End If

                ' Range filter: a call is kept only if its index lies between C下限index and
                ' C上限index inclusive; Min/Max let the two bounds come in either order. Example:
                ' bounds 3 and 8 keep a call at index 5 and drop one at 10. Puts are checked
                ' against the P indices.
                For i = 目標庫存.Count - 1 To 0 Step -1
                    Dim T看法2 = 目標庫存.Item(i).ToString.Split(",")
                    Dim OP代碼 = T看法2(0).Trim
                    Dim OI = Convert.ToInt32(T看法2(1).Trim)
                    Dim Bid = Convert.ToDouble(T看法2(2).Trim)
                    Dim index = Convert.ToInt32(T看法2(3).Trim)

                    If CP_Check(OP代碼) = "C" Then
                        If index > Math.Max(C下限index, C上限index) OrElse index < Math.Min(C下限index, C上限index) Then
                            目標庫存.RemoveAt(i)
                        End If
                    ElseIf CP_Check(OP代碼) = "P" Then
                        If index > Math.Max(P下限index, P上限index) OrElse index < Math.Min(P下限index, P上限index) Then
                            目標庫存.RemoveAt(i)
                        End If

                    End If
                Next

                ' With an empty list, the Else branch ends the whole 閃電清倉 run.
                If 目標庫存.Count > 0 Then

                    Dim 目標庫存ToStr As String = ""
                    For i = 0 To 目標庫存.Count - 1
                        目標庫存ToStr = 目標庫存ToStr & 目標庫存.Item(i).ToString & vbCrLf
                    Next
                    writeLog("閃電清倉 目標庫存=" & 目標庫存ToStr, False)


                    ' AI智能 leaves some positions open depending on 買權比例. Example: with AI智能下限 =
                    ' 0.8 and 買權比例 = 0.5, puts with OI < 0 and calls with OI > 0 are removed from
                    ' the list. A ratio above AI智能上限 removes the opposite pair. A ratio between
                    ' the two limits removes nothing.
                    If 閃電清倉.AI智能 Then
                        writeLog("閃電清倉.AI智能 AI智能下限=" & 閃電清倉.AI智能下限 & "  閃電清倉.AI智能上限=" & 閃電清倉.AI智能上限 & "  買權比例=" & 買權比例, False)
                        If Convert.ToDouble(買權比例) < 閃電清倉.AI智能下限 Then
                            'SC=-1  SP=1  --->買法需平倉右邊的sp和bc
                            For i = 目標庫存.Count - 1 To 0 Step -1
                                Dim T看法2 = 目標庫存.Item(i).ToString.Split(",")
                                Dim OP代碼 = T看法2(0).Trim
                                Dim OI = Convert.ToInt32(T看法2(1).Trim)
                                If CP_Check(OP代碼) = "P" AndAlso OI < 0 Then
                                    writeLog("閃電清倉.AI智能 移除=" & 目標庫存.Item(i).ToString, False)
                                    目標庫存.RemoveAt(i)
                                ElseIf CP_Check(OP代碼) = "C" AndAlso OI > 0 Then
                                    writeLog("閃電清倉.AI智能 移除=" & 目標庫存.Item(i).ToString, False)
                                    目標庫存.RemoveAt(i)
                                End If
                            Next
                        ElseIf Convert.ToDouble(買權比例) > 閃電清倉.AI智能上限 Then
                            'SC=-1  SP=1  --->賣法需平倉右邊的sc和bp
                            For i = 目標庫存.Count - 1 To 0 Step -1
                                Dim T看法2 = 目標庫存.Item(i).ToString.Split(",")
                                Dim OP代碼 = T看法2(0).Trim
                                Dim OI = Convert.ToInt32(T看法2(1).Trim)
                                If CP_Check(OP代碼) = "C" AndAlso OI < 0 Then
                                    writeLog("閃電清倉.AI智能 移除=" & 目標庫存.Item(i).ToString, False)
                                    目標庫存.RemoveAt(i)
                                ElseIf CP_Check(OP代碼) = "P" AndAlso OI > 0 Then
                                    writeLog("閃電清倉.AI智能 移除=" & 目標庫存.Item(i).ToString, False)
                                    目標庫存.RemoveAt(i)
                                End If
                            Next
                        End If
                    End If


                    ' Each remaining entry gets one order: B when OI > 0, else S, for Min(口數,
                    ' |OI|) lots at the price CheckOPOrderPrice derives from 閃電清倉.價位. Example: 口數
                    ' = 5 and OI = -3 give a sell of 3. The first Order argument is the negation
                    ' of SimOrderCheckBox, and the strike passed is characters 4 to 8 of the code.
                    For i = 0 To 目標庫存.Count - 1
                        Dim T看法2 = 目標庫存.Item(i).ToString.Split(",")
                        Dim OP代碼 = T看法2(0).Trim
                        Dim OI = Convert.ToInt32(T看法2(1).Trim)
                        Dim Bid = Convert.ToDouble(T看法2(2).Trim)
                        Dim index = Convert.ToInt32(T看法2(3).Trim)
                        Dim 下單B買賣 As String = IIf(OI > 0, "B", "S")

                        Dim 下單價位 As Double = CheckOPOrderPrice(下單B買賣, OP代碼, 閃電清倉.價位)
                        Dim CPstr = CP_Check(OP代碼)
                        writeLog("閃電清倉下單  代碼:" & OP代碼 & " 買賣:" & 下單B買賣 & " CP:" & CPstr & " 閃電清倉.口數:" & 閃電清倉.口數 & " OI:" & OI & " index:" & index, False)
                        Order(Not SimOrderCheckBox.Checked, 下單B買賣, Math.Min(閃電清倉.口數, Math.Abs(OI)), CPstr, Mid(OP代碼, 4, 5), 下單價位, "R", OP代碼, "閃電清倉")
                    Next
                Else
                    ' No positions are left. Outstanding 閃電清倉 orders are cancelled and the start
                    ' box is unchecked. 委託時間 is reset to an early fixed date so the next start
                    ' passes the throttle at once, and then the follow-up strategies are started.
                    DeleteAll("閃電清倉")
                    writeLog("閃電清倉 結束作業 找不到可平倉部位", False)
                    閃電清倉立即啟動CheckBox.Checked = False
                    '將結束狀態回初始日期
                    閃電清倉.委託時間 = CDate("1911/01/01 08:45:00")
                    閃電清倉完畢後啟動其他策略()
                End If
            End If
        End If

        '閃電清倉的定時啟動
        If 閃電清倉.定時啟動1 = True Then
            ' Each schedule fires within a window from its time of day to two seconds later,
            ' inclusive. The checkbox test prevents repeat firing while the window lasts. Only the
            ' time-of-day part of 預約時間1 is compared, so the date is ignored. Other strategies are
            ' shut down before 立即啟動 is checked.
            If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue(閃電清倉.預約時間1.ToString("HH:mm:ss")) Then
                If TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue(閃電清倉.預約時間1.AddSeconds(2).ToString("HH:mm:ss")) Then
                    If 閃電清倉立即啟動CheckBox.Checked = False Then
                        writeLog("閃電清倉 達到預約時間1=" & 閃電清倉.預約時間1 & " Now=" & Now.ToString("HH:mm:ss"), False)
                        閃電清倉啟動後關閉其他策略()
                        閃電清倉立即啟動CheckBox.Checked = True
                    End If
                End If
            End If
        End If
        ' Schedules 2 and 3 follow the same rule. If windows overlap, only the first firing acts,
        ' because the box is already checked for the later ones.
        If 閃電清倉.定時啟動2 = True Then
            If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue(閃電清倉.預約時間2.ToString("HH:mm:ss")) Then
                If TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue(閃電清倉.預約時間2.AddSeconds(2).ToString("HH:mm:ss")) Then
                    If 閃電清倉立即啟動CheckBox.Checked = False Then
                        writeLog("閃電清倉 達到預約時間2=" & 閃電清倉.預約時間2 & " Now=" & Now.ToString("HH:mm:ss"), False)
                        閃電清倉啟動後關閉其他策略()
                        閃電清倉立即啟動CheckBox.Checked = True
                    End If
                End If
            End If
        End If
        If 閃電清倉.定時啟動3 = True Then
            If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue(閃電清倉.預約時間3.ToString("HH:mm:ss")) Then
                If TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue(閃電清倉.預約時間3.AddSeconds(2).ToString("HH:mm:ss")) Then
                    If 閃電清倉立即啟動CheckBox.Checked = False Then
                        writeLog("閃電清倉 達到預約時間3=" & 閃電清倉.預約時間3 & " Now=" & Now.ToString("HH:mm:ss"), False)
                        閃電清倉啟動後關閉其他策略()
                        閃電清倉立即啟動CheckBox.Checked = True
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Does anything only when 完畢啟動 is set. Each flagged strategy is handled on its own, so several
    ''' can start together. For each one, its master switch is checked, its parameters are saved
    ''' with an empty first argument and False, and TabControl2 is repainted.
    ''' </summary>
    Public Sub 閃電清倉完畢後啟動其他策略()

        If 閃電清倉.完畢啟動 = True Then
            If 閃電清倉.完畢啟動CP比值平衡法 = True Then
                writeLog("閃電清倉完畢後啟動其他策略=CP比值平衡法", False)
                CP比值平衡法總開關CheckBox.Checked = True
                CP比值平衡法參數Save("", False)
                TabControl2.Invalidate()
            End If
            If 閃電清倉.完畢啟動Call總點數管控 = True Then
                writeLog("閃電清倉完畢後啟動其他策略=Call總點數管控", False)
                Call總點數管控總開關CheckBox.Checked = True
                Call總點數參數Save("", False)
                TabControl2.Invalidate()
            End If
            If 閃電清倉.完畢啟動Put總點數管控 = True Then
                writeLog("閃電清倉完畢後啟動其他策略=Put總點數管控", False)
                Put總點數管控總開關CheckBox.Checked = True
                Put總點數參數Save("", False)
                TabControl2.Invalidate()
            End If
            If 閃電清倉.完畢啟動保證金回收1 = True Then
                writeLog("閃電清倉完畢後啟動其他策略=保證金回收1", False)
                保證金回收總開關CheckBox.Checked = True
                保證金回收參數Save("", False)
                TabControl2.Invalidate()
            End If
            If 閃電清倉.完畢啟動保證金回收2 = True Then
                writeLog("閃電清倉完畢後啟動其他策略=保證金回收2", False)
                保證金回收2總開關CheckBox.Checked = True
                保證金回收2參數Save("", False)
                TabControl2.Invalidate()
            End If
            If 閃電清倉.完畢啟動雙賣建倉 = True Then
                writeLog("閃電清倉完畢後啟動其他策略=雙賣建倉", False)
                雙賣建倉總開關CheckBox.Checked = True
                雙賣建倉參數Save("", False)
                TabControl2.Invalidate()
            End If
            If 閃電清倉.完畢啟動穩步清倉 = True Then
                writeLog("閃電清倉完畢後啟動其他策略=穩步清倉", False)
                穩步清倉總開關CheckBox.Checked = True
                穩步清倉參數Save("", False)
                TabControl2.Invalidate()
            End If

            ' For the three 指定清倉 slots, the slot number is passed to the save, and the slot's 立即啟動
            ' box is also checked after saving.
            If 閃電清倉.完畢啟動指定清倉1 = True Then
                writeLog("閃電清倉完畢後啟動其他策略=指定清倉1 並打開立即啟動", False)
                指定清倉1總開關CheckBox.Checked = True
                指定清倉參數Save("", False, 1)
                指定清倉1立即啟動CheckBox.Checked = True
                TabControl2.Invalidate()
            End If

            If 閃電清倉.完畢啟動指定清倉2 = True Then
                writeLog("閃電清倉完畢後啟動其他策略=指定清倉2 並打開立即啟動", False)
                指定清倉2總開關CheckBox.Checked = True
                指定清倉參數Save("", False, 2)
                指定清倉2立即啟動CheckBox.Checked = True
                TabControl2.Invalidate()
            End If

            If 閃電清倉.完畢啟動指定清倉3 = True Then
                writeLog("閃電清倉完畢後啟動其他策略=指定清倉3 並打開立即啟動", False)
                指定清倉3總開關CheckBox.Checked = True
                指定清倉參數Save("", False, 3)
                指定清倉3立即啟動CheckBox.Checked = True
                TabControl2.Invalidate()
            End If

            If 閃電清倉.完畢啟動雙買建倉 = True Then
                writeLog("閃電清倉完畢後啟動其他策略=雙買建倉", False)
                雙買建倉總開關CheckBox.Checked = True
                雙買建倉參數Save("", False)
                TabControl2.Invalidate()
            End If
        End If

    End Sub

End Class
