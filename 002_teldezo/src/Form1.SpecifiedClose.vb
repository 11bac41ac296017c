' Runs one of three configurable close-out tasks for option positions, chosen by index, each time
' it is called. When the task's checkbox is on and its wait interval has passed, it turns the
' task's lower and upper bounds (by premium points, by moneyness level or by strike) into index
' positions in the strike list. It then looks for a held call and/or put in that range that fits
' the long/short and call/put filters, and sends one closing order of at most the configured
' quantity. Last, it checks three daily schedule times and ticks the task's checkbox when one is
' reached. State lives on the chosen task object (its last order time) and in the form's
' checkboxes.
Imports System.CodeDom.Compiler

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Index 1, 2 or 3 picks the task. Any other value keeps task 1 with its checkbox treated as
    ''' off, so no order is sent and no checkbox is ticked.
    ''' </summary>
    Sub 指定清倉sub(CallPoint As Decimal, PutPoint As Decimal, index As Integer)
        Dim 指定清倉 As 指定清倉Class = 指定清倉1
        Dim 指定清倉立即啟動CheckBox As Boolean = False
        If index = 1 Then
            指定清倉 = 指定清倉1
            指定清倉立即啟動CheckBox = 指定清倉1立即啟動CheckBox.Checked
        ElseIf index = 2 Then
            指定清倉 = 指定清倉2
            指定清倉立即啟動CheckBox = 指定清倉2立即啟動CheckBox.Checked
        ElseIf index = 3 Then
            指定清倉 = 指定清倉3
            指定清倉立即啟動CheckBox = 指定清倉3立即啟動CheckBox.Checked
        End If
        ' Acts at most once per 秒數 seconds after the time stored in 委託時間. Example: stamped
        ' 10:00:00 with 秒數 = 5 means the next attempt comes no earlier than 10:00:05.
        If Now >= 指定清倉.委託時間.AddSeconds(指定清倉.秒數) Then
            If 指定清倉立即啟動CheckBox Then
                ' The -1 indexes mean "not resolved". Any bound still at -1 ends the pass at the
                ' range check before an order is placed.
                Dim C庫存call下限商品Str As String = ""
                Dim C庫存call上限商品Str As String = ""
                Dim C庫存call下限商品Index As Integer = -1
                Dim C庫存call上限商品Index As Integer = -1
                Dim C庫存put下限商品Str As String = ""
                Dim C庫存put上限商品Str As String = ""
                Dim C庫存put下限商品Index As Integer = -1
                Dim C庫存put上限商品Index As Integer = -1

                If 指定清倉.下限點數RB Then
                    ' The returned symbol holds the strike in characters 4 to 8, which is matched
                    ' against the strike list. The loop has no Exit For, so the last matching
                    ' entry wins, and an empty result leaves the index at -1.
                    C庫存call下限商品Str = FindAboveOP("C", 指定清倉.下限點數)
                    C庫存put下限商品Str = FindAboveOP("P", 指定清倉.下限點數)
                    For fIndex = 0 To 選擇權履約價ArrayList.Count - 1
                        If Mid(C庫存call下限商品Str, 4, 5) = 選擇權履約價ArrayList(fIndex).ToString Then
                            C庫存call下限商品Index = fIndex
                        End If
                    Next
                    For fIndex = 0 To 選擇權履約價ArrayList.Count - 1
                        If Mid(C庫存put下限商品Str, 4, 5) = 選擇權履約價ArrayList(fIndex).ToString Then
                            C庫存put下限商品Index = fIndex
                        End If
                    Next
                ElseIf 指定清倉.下限檔位RB Then
                    Dim [Cstr]() As String
                    Dim Pstr() As String
                    ' Find價內外OP returns a comma list: field 0 is the strike-list index and field 2
                    ' is the symbol. A result with fewer than three fields leaves the bound
                    ' unresolved.
                    [Cstr] = Split(Find價內外OP("C", 指定清倉.下限檔位), ",")
                    If UBound([Cstr]) >= 2 Then
                        C庫存call下限商品Index = [Cstr](0)
                        C庫存call下限商品Str = [Cstr](2)
                    End If
                    Pstr = Split(Find價內外OP("P", 指定清倉.下限檔位), ",")
                    If UBound(Pstr) >= 2 Then
                        C庫存put下限商品Index = Pstr(0)
                        C庫存put下限商品Str = Pstr(2)
                    End If
                ElseIf 指定清倉.下限履約價RB Then    '改履約價是為了一價格差買賣用
                    For fIndex = 0 To 選擇權履約價ArrayList.Count - 1
                        ' Takes the first strike in list order that compares at or above the
                        ' configured value. Calls and puts share the strike list, so both get the
                        ' same index.
                        If 選擇權履約價ArrayList(fIndex).ToString >= 指定清倉.下限履約價 Then
                            C庫存call下限商品Index = fIndex
                            C庫存put下限商品Index = fIndex
                            Exit For
                        End If
                    Next
                End If
                If 指定清倉.上限點數RB Then
                    C庫存call上限商品Str = FindBelowOP("C", 指定清倉.上限點數)
                    C庫存put上限商品Str = FindBelowOP("P", 指定清倉.上限點數)
                    For fIndex = 0 To 選擇權履約價ArrayList.Count - 1
                        If Mid(C庫存call上限商品Str, 4, 5) = 選擇權履約價ArrayList(fIndex).ToString Then
                            C庫存call上限商品Index = fIndex
                        End If
                    Next
                    For fIndex = 0 To 選擇權履約價ArrayList.Count - 1
                        If Mid(C庫存put上限商品Str, 4, 5) = 選擇權履約價ArrayList(fIndex).ToString Then
                            C庫存put上限商品Index = fIndex
                        End If
                    Next
                ElseIf 指定清倉.上限檔位RB Then
                    Dim [Cstr]() As String
                    Dim Pstr() As String
                    ' Same field layout and three-field minimum as the lower-bound moneyness case.
                    [Cstr] = Split(Find價內外OP("C", 指定清倉.上限檔位), ",")
                    If UBound([Cstr]) >= 2 Then
                        C庫存call上限商品Index = [Cstr](0)
                        C庫存call上限商品Str = [Cstr](2)
                    End If
                    Pstr = Split(Find價內外OP("P", 指定清倉.上限檔位), ",")
                    If UBound(Pstr) >= 2 Then
                        C庫存put上限商品Index = Pstr(0)
                        C庫存put上限商品Str = Pstr(2)
                    End If
                ElseIf 指定清倉.上限履約價RB Then    '改履約價是為了一價格差買賣用
                    For fIndex = 0 To 選擇權履約價ArrayList.Count - 1
                        ' Same first-match rule as the lower-strike case, applied to the upper
                        ' bound.
                        If 選擇權履約價ArrayList(fIndex).ToString >= 指定清倉.上限履約價 Then
                            C庫存call上限商品Index = fIndex
                            C庫存put上限商品Index = fIndex
                            Exit For
                        End If
                    Next
                End If
                指定清倉.委託時間 = Now
                writeLog("指定清倉" & index & ".委託時間=" & 指定清倉.委託時間)
                ' ±99999 put no limit on premium. Real premium limits reach the search only when
                ' both bounds use points mode; mixed modes rely on the index range alone.
                Dim MaxPoint As Double = 99999
                Dim MinPoint As Double = -99999
                If 指定清倉.下限點數RB AndAlso 指定清倉.上限點數RB Then
                    MaxPoint = 指定清倉.上限點數
                    MinPoint = 指定清倉.下限點數
                End If
                ' Each side needs both bounds resolved. One missing index stops the whole pass,
                ' even if the other side was complete.
                If C庫存call下限商品Index < 0 OrElse C庫存call上限商品Index < 0 OrElse C庫存put下限商品Index < 0 OrElse C庫存put上限商品Index < 0 Then
                    writeLog("指定清倉" & index & " 指定下單範圍錯誤，不執行  C下限商品index=" & C庫存call下限商品Index & " C上限商品index=" & C庫存call上限商品Index & " P下限商品index=" & C庫存put下限商品Index & " P上限商品index=" & C庫存put上限商品Index)
                    Exit Sub
                Else
                    writeLog("指定清倉" & index & " 指定下單範圍  C下限商品index=" & C庫存call下限商品Index & " C上限商品index=" & C庫存call上限商品Index & " P下限商品index=" & C庫存put下限商品Index & " P上限商品index=" & C庫存put上限商品Index)
                End If
                Dim 庫存call商品str As String = ""
                Dim 庫存put商品str As String = ""
                ' 庫存BS picks the side: all positions (""), long only ("多") or short only ("空").
                ' 庫存CP picks call only, put only, or both. Min/Max make the range independent of
                ' which bound gives the higher index; for example, lower 12 and upper 7 search
                ' 7..12. A 庫存BS value outside the three leaves both results empty, which leads to
                ' the "nothing to close" log.
                If 指定清倉.庫存BS = "全部庫存" Then
                    If 指定清倉.庫存CP = "僅CALL" Then
                        庫存call商品str = Find最價內OP有部位指定範圍("C", "", Math.Min(C庫存call下限商品Index, C庫存call上限商品Index), Math.Max(C庫存call下限商品Index, C庫存call上限商品Index), MinPoint, MaxPoint)
                    ElseIf 指定清倉.庫存CP = "僅PUT" Then
                        庫存put商品str = Find最價內OP有部位指定範圍("P", "", Math.Min(C庫存put下限商品Index, C庫存put上限商品Index), Math.Max(C庫存put下限商品Index, C庫存put上限商品Index), MinPoint, MaxPoint)
                    Else
                        庫存call商品str = Find最價內OP有部位指定範圍("C", "", Math.Min(C庫存call下限商品Index, C庫存call上限商品Index), Math.Max(C庫存call下限商品Index, C庫存call上限商品Index), MinPoint, MaxPoint)
                        庫存put商品str = Find最價內OP有部位指定範圍("P", "", Math.Min(C庫存put下限商品Index, C庫存put上限商品Index), Math.Max(C庫存put下限商品Index, C庫存put上限商品Index), MinPoint, MaxPoint)
                    End If
                ElseIf 指定清倉.庫存BS = "僅買方庫存" Then
                    If 指定清倉.庫存CP = "僅CALL" Then
                        庫存call商品str = Find最價內OP有部位指定範圍("C", "多", Math.Min(C庫存call下限商品Index, C庫存call上限商品Index), Math.Max(C庫存call下限商品Index, C庫存call上限商品Index), MinPoint, MaxPoint)
                    ElseIf 指定清倉.庫存CP = "僅PUT" Then
                        庫存put商品str = Find最價內OP有部位指定範圍("P", "多", Math.Min(C庫存put下限商品Index, C庫存put上限商品Index), Math.Max(C庫存put下限商品Index, C庫存put上限商品Index), MinPoint, MaxPoint)
                    Else
                        庫存call商品str = Find最價內OP有部位指定範圍("C", "多", Math.Min(C庫存call下限商品Index, C庫存call上限商品Index), Math.Max(C庫存call下限商品Index, C庫存call上限商品Index), MinPoint, MaxPoint)
                        庫存put商品str = Find最價內OP有部位指定範圍("P", "多", Math.Min(C庫存put下限商品Index, C庫存put上限商品Index), Math.Max(C庫存put下限商品Index, C庫存put上限商品Index), MinPoint, MaxPoint)
                    End If
                ElseIf 指定清倉.庫存BS = "僅賣方庫存" Then
                    If 指定清倉.庫存CP = "僅CALL" Then
                        庫存call商品str = Find最價內OP有部位指定範圍("C", "空", Math.Min(C庫存call下限商品Index, C庫存call上限商品Index), Math.Max(C庫存call下限商品Index, C庫存call上限商品Index), MinPoint, MaxPoint)
                    ElseIf 指定清倉.庫存CP = "僅PUT" Then
                        庫存put商品str = Find最價內OP有部位指定範圍("P", "空", Math.Min(C庫存put下限商品Index, C庫存put上限商品Index), Math.Max(C庫存put下限商品Index, C庫存put上限商品Index), MinPoint, MaxPoint)
                    Else
                        庫存call商品str = Find最價內OP有部位指定範圍("C", "空", Math.Min(C庫存call下限商品Index, C庫存call上限商品Index), Math.Max(C庫存call下限商品Index, C庫存call上限商品Index), MinPoint, MaxPoint)
                        庫存put商品str = Find最價內OP有部位指定範圍("P", "空", Math.Min(C庫存put下限商品Index, C庫存put上限商品Index), Math.Max(C庫存put下限商品Index, C庫存put上限商品Index), MinPoint, MaxPoint)
                    End If
                End If

                ' The quotes below are filled only for logging. A symbol missing from Symbol
                ' leaves them at 0.
                Dim 平倉call商品代碼 As String = ""
                Dim 平倉put商品代碼 As String = ""
                Dim 平倉CALL口數 As Integer = 0
                Dim 平倉Put口數 As Integer = 0
                Dim 平倉call商品中價 As Double = 0
                Dim 平倉call商品買價 As Double = 0
                Dim 平倉call商品賣價 As Double = 0
                Dim 平倉put商品中價 As Double = 0
                Dim 平倉put商品買價 As Double = 0
                Dim 平倉put商品賣價 As Double = 0
                If 庫存call商品str <> "" Then
                    Dim [Cstr]() As String
                    ' The search result is read as "symbol,signed quantity". Field 1 converts
                    ' implicitly to Integer.
                    [Cstr] = Split(庫存call商品str, ",")
                    平倉call商品代碼 = [Cstr](0)
                    平倉CALL口數 = [Cstr](1)
                    If Symbol.ContainsKey(平倉call商品代碼) Then
                        平倉call商品中價 = Symbol(平倉call商品代碼).中價
                        平倉call商品買價 = Symbol(平倉call商品代碼).買價
                        平倉call商品賣價 = Symbol(平倉call商品代碼).賣價
                    End If
                End If
                If 庫存put商品str <> "" Then
                    Dim Pstr() As String
                    Pstr = Split(庫存put商品str, ",")
                    平倉put商品代碼 = Pstr(0)
                    平倉Put口數 = Pstr(1)
                    If Symbol.ContainsKey(平倉put商品代碼) Then
                        平倉put商品中價 = Symbol(平倉put商品代碼).中價
                        平倉put商品買價 = Symbol(平倉put商品代碼).買價
                        平倉put商品賣價 = Symbol(平倉put商品代碼).賣價
                    End If
                End If
                writeLog("指定清倉" & index & " CALL權利金(中價、買、賣)=" & 平倉call商品中價 & "、" & 平倉call商品買價 & "、" & 平倉call商品賣價 & " PUT權利金(中價、買、賣)=" & 平倉put商品中價 & "、" & 平倉put商品買價 & "、" & 平倉put商品賣價 & " CALL代碼=" & 平倉call商品代碼 & " PUT多頭代碼=" & 平倉put商品代碼 & " CALL口數=" & 平倉CALL口數 & " PUT口數=" & 平倉Put口數, True)
                ' One order per pass. When both legs exist, the leg with the higher mid price goes
                ' first (the call on a tie), and the other leg waits for a later pass after the
                ' interval.
                If 平倉call商品代碼 <> "" AndAlso 平倉put商品代碼 <> "" Then      '同時有部位
                    If Symbol(平倉call商品代碼).中價 >= Symbol(平倉put商品代碼).中價 Then   '先下call
                        ' A positive quantity sends "B", and a negative one sends "S" for the
                        ' absolute value. Size is capped at the task's 口數; for example, 口數 = 2
                        ' with a position of -5 sends S for 2 lots. The first argument is the
                        ' inverse of the simulation checkbox, and the fifth passes the strike cut
                        ' from the symbol.
                        If 平倉CALL口數 > 0 Then
                            Dim m_MyPriceS As Double = CheckOPOrderPrice("B", 平倉call商品代碼, 指定清倉.價位)   '0:中價,1:低一檔,2:高一檔 
                            Order(Not SimOrderCheckBox.Checked, "B", Math.Min(指定清倉.口數, 平倉CALL口數), "C", Mid(平倉call商品代碼, 4, 5), m_MyPriceS, "R", 平倉call商品代碼, "指定清倉" & index)
                        ElseIf 平倉CALL口數 < 0 Then
                            Dim m_MyPriceS As Double = CheckOPOrderPrice("S", 平倉call商品代碼, 指定清倉.價位)   '0:中價,1:低一檔,2:高一檔 
                            Order(Not SimOrderCheckBox.Checked, "S", Math.Min(指定清倉.口數, Math.Abs(平倉CALL口數)), "C", Mid(平倉call商品代碼, 4, 5), m_MyPriceS, "R", 平倉call商品代碼, "指定清倉" & index)
                        End If
                    Else    '先下put
                        ' Put leg, same sign and size rules as the call leg.
                        If 平倉Put口數 > 0 Then
                            Dim m_MyPriceS As Double = CheckOPOrderPrice("B", 平倉put商品代碼, 指定清倉.價位)   '0:中價,1:低一檔,2:高一檔 
                            Order(Not SimOrderCheckBox.Checked, "B", Math.Min(指定清倉.口數, 平倉Put口數), "P", Mid(平倉put商品代碼, 4, 5), m_MyPriceS, "R", 平倉put商品代碼, "指定清倉" & index)
                        ElseIf 平倉Put口數 < 0 Then
                            Dim m_MyPriceS As Double = CheckOPOrderPrice("S", 平倉put商品代碼, 指定清倉.價位)   '0:中價,1:低一檔,2:高一檔 
                            Order(Not SimOrderCheckBox.Checked, "S", Math.Min(指定清倉.口數, Math.Abs(平倉Put口數)), "P", Mid(平倉put商品代碼, 4, 5), m_MyPriceS, "R", 平倉put商品代碼, "指定清倉" & index)
                        End If
                    End If
                ElseIf 平倉call商品代碼 <> "" Then
                    ' Only a call position was found. The sign and size rules are the same as
                    ' above.
                    If 平倉CALL口數 > 0 Then
                        Dim m_MyPriceS As Double = CheckOPOrderPrice("B", 平倉call商品代碼, 指定清倉.價位)   '0:中價,1:低一檔,2:高一檔 
                        Order(Not SimOrderCheckBox.Checked, "B", Math.Min(指定清倉.口數, 平倉CALL口數), "C", Mid(平倉call商品代碼, 4, 5), m_MyPriceS, "R", 平倉call商品代碼, "指定清倉" & index)
                    ElseIf 平倉CALL口數 < 0 Then
                        Dim m_MyPriceS As Double = CheckOPOrderPrice("S", 平倉call商品代碼, 指定清倉.價位)   '0:中價,1:低一檔,2:高一檔 
                        Order(Not SimOrderCheckBox.Checked, "S", Math.Min(指定清倉.口數, Math.Abs(平倉CALL口數)), "C", Mid(平倉call商品代碼, 4, 5), m_MyPriceS, "R", 平倉call商品代碼, "指定清倉" & index)
                    End If
                ElseIf 平倉put商品代碼 <> "" Then
                    ' Only a put position was found. The sign and size rules are the same as
                    ' above.
                    If 平倉Put口數 > 0 Then
                        Dim m_MyPriceS As Double = CheckOPOrderPrice("B", 平倉put商品代碼, 指定清倉.價位)   '0:中價,1:低一檔,2:高一檔 
                        Order(Not SimOrderCheckBox.Checked, "B", Math.Min(指定清倉.口數, 平倉Put口數), "P", Mid(平倉put商品代碼, 4, 5), m_MyPriceS, "R", 平倉put商品代碼, "指定清倉" & index)
                    ElseIf 平倉Put口數 < 0 Then
                        Dim m_MyPriceS As Double = CheckOPOrderPrice("S", 平倉put商品代碼, 指定清倉.價位)   '0:中價,1:低一檔,2:高一檔 
                        Order(Not SimOrderCheckBox.Checked, "S", Math.Min(指定清倉.口數, Math.Abs(平倉Put口數)), "P", Mid(平倉put商品代碼, 4, 5), m_MyPriceS, "R", 平倉put商品代碼, "指定清倉" & index)
                    End If
                Else
                    ' Reached when no call or put position fits the filters and range. The stamp
                    ' is still updated, so the next search waits an interval.
                    writeLog("指定清倉" & index & " 結束作業 找不到可平倉部位")
                End If
            End If
        End If

        ' The schedules only tick the checkbox. This pass already captured the checkbox state at
        ' entry, so the order branch runs on a later call. The window is the time of day from
        ' 預約時間1 through two seconds after it, inclusive, with the date ignored. If adding two
        ' seconds crosses midnight, the upper time wraps below the lower and the window never
        ' matches.
        If 指定清倉.定時啟動1 Then
            If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue(指定清倉.預約時間1.ToString("HH:mm:ss")) Then
                If TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue(指定清倉.預約時間1.AddSeconds(2).ToString("HH:mm:ss")) Then    '兩秒內立即啟動
                    ' An already-checked box is left alone, so repeated calls inside the
                    ' two-second window log the trigger only once.
                    If Not 指定清倉立即啟動CheckBox Then
                        writeLog("指定清倉" & index & " 達到預約時間1=" & 指定清倉.預約時間1 & " Now=" & Now.ToString("HH:mm:ss"))
                        If index = 1 Then
                            指定清倉1立即啟動CheckBox.Checked = True
                        ElseIf index = 2 Then
                            指定清倉2立即啟動CheckBox.Checked = True
                        ElseIf index = 3 Then
                            指定清倉3立即啟動CheckBox.Checked = True
                        End If
                    End If
                End If
            End If
        End If
        ' Second schedule, same window rules as the first.
        If 指定清倉.定時啟動2 Then
            If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue(指定清倉.預約時間2.ToString("HH:mm:ss")) Then
                If TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue(指定清倉.預約時間2.AddSeconds(2).ToString("HH:mm:ss")) Then
                    If Not 指定清倉立即啟動CheckBox Then
                        writeLog("指定清倉" & index & " 達到預約時間2=" & 指定清倉.預約時間2 & " Now=" & Now.ToString("HH:mm:ss"))
                        If index = 1 Then
                            指定清倉1立即啟動CheckBox.Checked = True
                        ElseIf index = 2 Then
                            指定清倉2立即啟動CheckBox.Checked = True
                        ElseIf index = 3 Then
                            指定清倉3立即啟動CheckBox.Checked = True
                        End If
                    End If
                End If
            End If
        End If
        ' Third schedule, same window rules. The Exit Sub lines below end the method just as
        ' falling through would.
        If 指定清倉.定時啟動3 Then
            If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue(指定清倉.預約時間3.ToString("HH:mm:ss")) Then
                If TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue(指定清倉.預約時間3.AddSeconds(2).ToString("HH:mm:ss")) Then
                    If Not 指定清倉立即啟動CheckBox Then
                        writeLog("指定清倉" & index & " 達到預約時間3=" & 指定清倉.預約時間3 & " Now=" & Now.ToString("HH:mm:ss"))
                        If index = 1 Then
                            指定清倉1立即啟動CheckBox.Checked = True
                            Exit Sub
                        ElseIf index = 2 Then
                            指定清倉2立即啟動CheckBox.Checked = True
                            Exit Sub
                        ElseIf index = 3 Then
                            指定清倉3立即啟動CheckBox.Checked = True
                        End If
                    End If
                End If
            End If
        End If
    End Sub
End Class
