' Processes one fill report for an order. It keeps the open-order detail map, the per-symbol
' open-interest counters and the order status grid in step with the fill. It also sends an
' optional Telegram notice and books the fill into the virtual or the real position list. A fill
' whose order row is not yet in the grid is parked in ReFindDict and ReFindTimer is started to
' retry the match later. When 回補資料 is True (back-filled data), only the order-detail map and the
' grid or retry path run. Open interest, notices and position accounting are skipped so replayed
' reports are not counted twice.
Imports QuoteCom
Imports TradeCom
Imports Telegram.Bot
Imports Telegram.Bot.Types
Imports Telegram.Bot.Requests
Imports Telegram.Bot.Types.ReplyMarkups
Imports Telegram.Bot.Exceptions
Imports Google
Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Sheets.v4
Imports Google.Apis.Sheets.v4.Data

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every argument is taken ByVal, so the reductions of dealQty in the position loops below stay
    ''' local to this call. For combination symbols, dealPrice1 and dealPrice2 carry the per-leg
    ''' prices, while DealPrice is used for single symbols.
    ''' </summary>
    Sub 成交回報(real As Boolean, bs As String, qty As Integer, dealQty As Integer, cancelQty As Integer, leaveQty As Integer, CP As String, strike As Integer, DealPrice As Decimal, RIF As String, symbolCode As String, 委託書號 As String, reportTime As String, Optional 回補資料 As Boolean = False, Optional dealPrice1 As Double = 0, Optional dealPrice2 As Double = 0)
        ' Only live reports refresh the last-received time, so a batch of back-filled reports
        ' cannot make the feed look recently active.
        If 回補資料 = False Then
            '正常即時成交回報(非回補資料)
            最後收到成交回報時間 = Now
        End If

        writeLog("收到成交回報 real=" & real & " bs=" & bs & " qty=" & qty & " dealQty=" & dealQty & " cancelQty=" & cancelQty & " leaveQty=" & leaveQty & " CP=" & CP & " strike=" & strike & " DealPrice=" & DealPrice & " symbolCode=" & symbolCode & " OrderNo=" & 委託書號 & " dealPrice1=" & dealPrice1 & " dealPrice2=" & dealPrice2 & " reportTime=" & reportTime & " 回補資料=" & 回補資料)

        ' The detail entry lives only while the order has quantity left. A fill that brings
        ' leaveQty to zero or below drops the entry. A partial fill for an unknown order creates
        ' an empty placeholder so later reports for that order find it.
        If 委託單號詳細資料.ContainsKey(委託書號) = True Then
            If leaveQty <= 0 Then
                委託單號詳細資料.Remove(委託書號)
                writeLog("Remove 委託單號詳細資料 剩餘口數=0 單號=" & 委託書號)
            End If
        Else
            writeLog("成交回報時找不到 委託單號詳細資料 單號=" & 委託書號 & "  剩餘數量=" & leaveQty)
            ' A fully filled order that was never tracked is only logged and not added, since it
            ' would be removed again at once.
            If leaveQty > 0 Then
                Dim o As New 委託單號詳細資料class

                委託單號詳細資料.Add(委託書號, o)
                writeLog("Add 委託單號詳細資料(成交回報時找不到) 單號=" & 委託書號)
            End If
        End If
        '委託回報收到成交回報
        If 回補資料 = False Then
            組拆後查帳務後尚未成交 = False
            ' A fill arriving while 正在更新部位1618 is True may interleave with that position refresh,
            ' so the detail list is flagged as possibly wrong instead of blocking the fill.
            If 正在更新部位1618 = True Then
                writeLog("收到成交回報時遇到 正在更新部位1618 部位Detail可能有誤")
                部位Detail可能有誤bool = True
            End If

            Dim MyOI_str As String = ""

            ' Symbols with all three counters at zero are left out of the before-snapshot, so the
            ' log shows only symbols that hold positions. It pairs with the after-snapshot at the
            ' end of the method.
            For Each aaa As String In Symbol.Keys
                If Symbol(aaa).MyOI <> 0 OrElse Symbol(aaa).MyOI_B <> 0 OrElse Symbol(aaa).MyOI_S <> 0 Then
                    MyOI_str += aaa & " : MyOI=" & Symbol(aaa).MyOI & " MyOI_B=" & Symbol(aaa).MyOI_B & " MyOI_S=" & Symbol(aaa).MyOI_S & vbCrLf
                End If
            Next

            writeLog("收到成交回報 前部位*=" & vbCrLf & MyOI_str)

            '總部位增減
            If Symbol.ContainsKey(symbolCode) = True Then
                ' The sign convention is a buy lowers MyOI and a sell raises it, while MyOI_B and
                ' MyOI_S each only accumulate. For example, buying 2 then selling 1 leaves MyOI =
                ' -1, MyOI_B = 2 and MyOI_S = 1.
                If bs = "B" Then
                    Symbol(symbolCode).MyOI -= dealQty
                    Symbol(symbolCode).MyOI_B += dealQty
                ElseIf bs = "S" Then
                    Symbol(symbolCode).MyOI += dealQty
                    Symbol(symbolCode).MyOI_S += dealQty
                End If
            Else
                ' A symbol not found in Symbol and longer than 10 characters is treated as a
                ' two-leg combination and split into leg codes. Shorter unknown symbols change no
                ' counters.
                If Len(symbolCode) > 10 Then
                    Dim 買代碼1 As String = ""
                    Dim 買代碼2 As String = ""
                    Dim bs1 As String = ""
                    Dim bs2 As String = ""
                    ' With "/", leg 1 is characters 1–8 plus 15–16, and leg 2 is characters 1–3,
                    ' 10–14 and 15–16. With ":", leg 1 is characters 1–10, and leg 2 is characters
                    ' 1–3 plus 12–18.
                    If InStr(symbolCode, "/") > 0 Then
                        買代碼1 = Mid(symbolCode, 1, 8) & Mid(symbolCode, 15, 2)
                        買代碼2 = Mid(symbolCode, 1, 3) & Mid(symbolCode, 10, 5) & Mid(symbolCode, 15, 2)
                        ' For a "/" combination, leg 1 takes the opposite side of the report and
                        ' leg 2 the same side. A combination buy therefore sells leg 1 and buys
                        ' leg 2.
                        If bs = "B" Then
                            bs1 = "S"
                            bs2 = "B"
                        ElseIf bs = "S" Then
                            bs1 = "B"
                            bs2 = "S"
                        End If
                    ElseIf InStr(symbolCode, ":") > 0 Then
                        買代碼1 = Mid(symbolCode, 1, 10)
                        買代碼2 = Mid(symbolCode, 1, 3) & Mid(symbolCode, 12, 7)
                        ' For a ":" combination, both legs take the report's own side.
                        If bs = "B" Then
                            bs1 = "B"
                            bs2 = "B"
                        ElseIf bs = "S" Then
                            bs1 = "S"
                            bs2 = "S"
                        End If
                    End If

                    ' Each leg is updated only if its derived code exists in Symbol, so a
                    ' combination with one unknown leg still moves the other leg. If bs is neither
                    ' "B" nor "S", bs1 and bs2 stay empty and nothing changes.
                    If Symbol.ContainsKey(買代碼1) = True Then
                        If bs1 = "B" Then
                            Symbol(買代碼1).MyOI -= dealQty
                            Symbol(買代碼1).MyOI_B += dealQty
                        ElseIf bs1 = "S" Then
                            Symbol(買代碼1).MyOI += dealQty
                            Symbol(買代碼1).MyOI_S += dealQty
                        End If
                    End If
                    If Symbol.ContainsKey(買代碼2) = True Then
                        If bs2 = "B" Then
                            Symbol(買代碼2).MyOI -= dealQty
                            Symbol(買代碼2).MyOI_B += dealQty
                        ElseIf bs2 = "S" Then
                            Symbol(買代碼2).MyOI += dealQty
                            Symbol(買代碼2).MyOI_S += dealQty
                        End If
                    End If
                End If
            End If

            ' These quantities are overwritten, not added, so OrderNo_Dic keeps whatever totals
            ' the latest report carries.
            If OrderNo_Dic.ContainsKey(委託書號) = True Then
                OrderNo_Dic(委託書號).dealQty = dealQty
                OrderNo_Dic(委託書號).cancelQty = cancelQty
                OrderNo_Dic(委託書號).leaveQty = leaveQty
            End If
        End If

        Dim OrderFound As Boolean = False

        ' The search runs from the last row upward, so the most recently added row with this order
        ' number wins. The loop stops at the first match.
        If OrderStatusDataGridView.Rows.Count > 0 Then

            For i As Integer = OrderStatusDataGridView.RowCount - 1 To 0 Step -1
                If SafeCellString(OrderStatusDataGridView.Rows(i).Cells("委託書號O")) = Trim(委託書號) Then
                    OrderFound = True

                    '成交回報找到委託 可能是盤中在補單後, 有成交回報
                    '須同時檢查在補單 ReFindDict是否有資料
                    If ReFindDict.ContainsKey(委託書號) = True Then
                        ReFindDict.Remove(委託書號)
                        writeLog("移除補單記錄，避免重複累計 單號=" & 委託書號)
                    End If

                    ' When a cumulative total exists for the order, the grid receives that total
                    ' instead of this report's increment. This way, repeated partial fills show
                    ' the running sum rather than the last slice.
                    Dim dealqty_ As Integer = If(凱基已成交單號Dic.ContainsKey(委託書號), 凱基已成交單號Dic(委託書號).總成交量, dealQty)
                    writeLog("成交回報找到委託單號=" & 委託書號 & "   i=" & i & "  總成交量=" & dealqty_ & "  dealQty=" & dealQty & "  qty=" & qty)

                    ' The row update also runs for back-filled reports, passing 回補資料 through so
                    ' the grid routine can tell the two apart.
                    EditOrderStatusDataGridView(i, DealPrice, dealqty_, cancelQty, qty, 委託書號, reportTime, 回補資料)


                    '立即發一次 TG 成交回報
                    If 設定.發送成交回報 = True Then
                        ' The notice uses this report's own dealQty, not the cumulative total
                        ' shown in the grid.
                        If 回補資料 = False Then
                            Dim msg As String = "[" & 設定.策略名稱 & "]  成交回報" & vbCrLf
                            msg = msg & IIf(real = True, "實單", "虛擬") & vbCrLf
                            msg = msg & "成交時間: " & Now.ToString("yyyy/MM/dd HH:mm:ss") & vbCrLf
                            msg = msg & "下單者: " & OrderStatusDataGridView.Rows(i).Cells("下單者O").Value.ToString & vbCrLf
                            msg = msg & "買賣: " & IIf(bs = "B", "買進", "賣出") & vbCrLf
                            msg = msg & "CALL/PUT: " & IIf(CP = "C", "CALL", "PUT") & vbCrLf
                            msg = msg & "商品代號: " & symbolCode & vbCrLf
                            msg = msg & "委託口數: " & qty & vbCrLf
                            msg = msg & "成交口數: " & dealQty & vbCrLf
                            msg = msg & "剩餘口數: " & leaveQty & vbCrLf
                            msg = msg & "成交價格: " & DealPrice & vbCrLf
                            msg = msg & "委託單號: " & 委託書號

                            ' A Telegram failure is only logged and not rethrown, so the grid
                            ' update above and the accounting below still run. Nothing is sent
                            ' when TG_ChatId is empty.
                            Try
                                If TG_ChatId <> "" Then
                                    TG2.SendMessage(chatId:=TG_ChatId, text:=msg)
                                End If
                            Catch ex As Exception
                                writeLog("TG2.SendMessage Error 成交回報 " & ex.Message)
                            End Try
                        End If
                    End If
                    Exit For
                End If
            Next
        Else
            OrderFound = False
        End If

        ' This path also runs when the grid has no rows at all.
        If OrderFound = False Then
            ' 若找不到，這可能是因為成交回報太快，UI還沒更新
            writeLog("成交回報找不到委託單號=" & 委託書號 & "，排入延遲重查 dealqty=" & dealQty)
            ' The first miss stores a full snapshot of the report with its creation time. Later
            ' misses for the same order only refresh the dealt total, so the stored prices and
            ' sides stay those of the first report.
            If ReFindDict.ContainsKey(委託書號) = False Then
                Dim reFind As New ReFindParams With {
                            .DealPrice = DealPrice,
                            .dealQty = If(凱基已成交單號Dic.ContainsKey(委託書號), 凱基已成交單號Dic(委託書號).總成交量, dealQty),
                            .cancelQty = cancelQty,
                            .qty = qty,
                            .委託書號 = 委託書號,
                            .reportTime = reportTime,
                            .回補資料 = 回補資料,
                            .real = real,
                            .bs = bs,
                            .CP = CP,
                            .symbolCode = symbolCode,
                            .leaveQty = leaveQty,
                            .建立時間 = Now
                        }
                ReFindDict.Add(委託書號, reFind)
                writeLog("ReFindDict add 單號=" & 委託書號 & "  ReFindDict.count=" & ReFindDict.Count)

                ' BeginInvoke posts the timer start onto the form's UI thread, so enabling
                ' ReFindTimer works even when this report arrives on another thread.
                Me.BeginInvoke(New Action(Sub()
                                              ReFindTimer.Enabled = True
                                          End Sub))
            Else
                ' 若已存在，更新已成交量
                If 凱基已成交單號Dic.ContainsKey(委託書號) Then
                    ' Keeping the parked dealQty at the cumulative total means the retry applies
                    ' the newest sum rather than a stale partial quantity.
                    ReFindDict(委託書號).dealQty = 凱基已成交單號Dic(委託書號).總成交量
                End If
                '若已存在，還是要進行重查
                Me.BeginInvoke(New Action(Sub()
                                              ReFindTimer.Enabled = True
                                          End Sub))
            End If
        End If


        ' From here on, only live reports touch position accounting. Virtual fills also update
        ' fees, tax, equity and realized P&L, while real fills only adjust the position list.
        If 回補資料 = False Then
            If Not real Then
                ' 虛擬單處理
                Dim 倉位找到過bool As Boolean = False
                Dim 我的部位 As New 我的部位Class
                ' A single symbol is recognised by being a Symbol key. The code is sliced into
                ' root (chars 1–3), strike (chars 4–8) and month code (chars 9–10), which is
                ' converted by the CALL or PUT month routine chosen from CP_Check.
                If Symbol.ContainsKey(symbolCode) = True Then
                    '單一選擇權
                    我的部位.代碼1 = Mid(symbolCode, 1, 3)
                    我的部位.履約價1 = Val(Mid(symbolCode, 4, 5))
                    我的部位.CP1 = CP_Check(symbolCode)
                    我的部位.年月1 = IIf(我的部位.CP1 = "C", C月份英轉數(Mid(symbolCode, 9, 2)), P月份英轉數(Mid(symbolCode, 9, 2)))
                    我的部位.完整代碼1 = symbolCode
                    '是否為平倉要判斷
                    我的部位.買賣1 = bs

                    我的部位.口數1 = dealQty
                    我的部位.交易日期1 = Now.ToString("yyyyMMdd")
                    我的部位.委託單號1 = 委託書號
                    我的部位.成交序號1 = 委託書號
                    我的部位.拆單序號1 = 委託書號       ' 凱基 成交回報 沒有 拆單序號
                    我的部位.組合單Bool = False

                    我的部位.虛擬成交價1 = DealPrice


                    虛擬帳務.手續費 += 自設手續費 * dealQty
                    虛擬帳務.權益數 -= 自設手續費 * dealQty


                    虛擬帳務.稅 += (Math.Round(DealPrice * 50 / 1000, 0, MidpointRounding.AwayFromZero) * dealQty)
                    虛擬帳務.權益數 -= (Math.Round(DealPrice * 50 / 1000, 0, MidpointRounding.AwayFromZero) * dealQty)    '期交稅

                    '這邊把平倉之前的成本計算出來
                    '若是平倉 假設為刪除一口
                    虛擬帳務.權益數 += IIf(bs = "B", DealPrice * 50 * dealQty * -1, DealPrice * 50 * dealQty)


                    ' The fee, tax and equity changes above already used the full original
                    ' dealQty, before any matching. The matching below only decides how much
                    ' closes existing rows and how much opens a new one. For example, a DealPrice
                    ' of 85 gives a tax of Round(85*50/1000) = Round(4.25) = 4 per lot.
                    If 虛擬帳務.我的部位DetailList.Count > 0 Then
                        For i1 As Integer = 0 To 虛擬帳務.我的部位DetailList.Count - 1
                            If 虛擬帳務.我的部位DetailList(i1).組合單Bool = False Then
                                If symbolCode = 虛擬帳務.我的部位DetailList(i1).完整代碼1 Then
                                    If bs <> 虛擬帳務.我的部位DetailList(i1).買賣1 Then
                                        If 虛擬帳務.我的部位DetailList(i1).口數1 > 0 AndAlso dealQty > 0 Then
                                            '平倉(登錄為相反單) 也是要扣除掉成交量 而且要記錄所賺賠的錢
                                            倉位找到過bool = True

                                            ' The closed quantity is the smaller of the remaining
                                            ' fill and the row's open lots.
                                            Dim 平倉口數1 As Integer = IIf(dealQty < 虛擬帳務.我的部位DetailList(i1).口數1, dealQty, 虛擬帳務.我的部位DetailList(i1).口數1)

                                            ' dealQty is reduced by the row's full lot count, not
                                            ' by the closed amount. A fill of 3 against 5 open
                                            ' lots becomes -2 and ends the loop. A fill of 5
                                            ' against 3 open lots leaves 2 to match against later
                                            ' rows.
                                            dealQty -= 虛擬帳務.我的部位DetailList(i1).口數1
                                            虛擬帳務.我的部位DetailList(i1).口數1 -= 平倉口數1

                                            ' A buy price is negated on either side, so the sum is
                                            ' sell minus buy. For example, opening with a buy at
                                            ' 100 and closing with a sell at 120 for 2 lots gives
                                            ' (-100 + 120) * 2 * 50 = 2000. Rows reduced to zero
                                            ' lots stay in the list.
                                            Dim 開倉成交價 As Decimal = IIf(虛擬帳務.我的部位DetailList(i1).買賣1 = "B", 虛擬帳務.我的部位DetailList(i1).虛擬成交價1 * -1, 虛擬帳務.我的部位DetailList(i1).虛擬成交價1)
                                            Dim 平倉成交價 As Decimal = IIf(bs = "B", DealPrice * -1, DealPrice)

                                            虛擬帳務.平倉損益 += (開倉成交價 + 平倉成交價) * 平倉口數1 * 50

                                            ' The loop stops once the fill is used up, so later
                                            ' matching rows keep their lots.
                                            If dealQty <= 0 Then Exit For
                                        End If
                                    End If
                                End If
                            End If
                        Next
                        ' Any remainder clears the found flag, so the leftover lots are added as a
                        ' new opposite-side row. When no row matched at all, dealQty is unchanged
                        ' and the full fill becomes a new row. With an empty list, the flag stays
                        ' False and the row is added.
                        If dealQty > 0 Then
                            倉位找到過bool = False
                            '把剩下的成交當成新倉位
                            我的部位.口數1 = dealQty
                        End If
                    End If

                ElseIf Len(symbolCode) > 10 Then
                    ' The leg codes and sides here repeat the open-interest split above, so the
                    ' two derivations must stay identical for combination matching to work.
                    Dim 買代碼1 As String = ""
                    Dim 買代碼2 As String = ""
                    Dim bs1 As String = ""
                    Dim bs2 As String = ""
                    If InStr(symbolCode, "/") > 0 Then
                        '台指期1月/2月價差組合
                        買代碼1 = Mid(symbolCode, 1, 8) & Mid(symbolCode, 14 + 1, 2)
                        買代碼2 = Mid(symbolCode, 1, 3) & Mid(symbolCode, 9 + 1, 5) & Mid(symbolCode, 14 + 1, 2)
                        If bs = "B" Then
                            bs1 = "S"
                            bs2 = "B"
                        ElseIf bs = "S" Then
                            bs1 = "B"
                            bs2 = "S"
                        End If
                    ElseIf InStr(symbolCode, ":") > 0 Then
                        'CALL SPREAD
                        買代碼1 = Mid(symbolCode, 1, 10)
                        買代碼2 = Mid(symbolCode, 1, 3) & Mid(symbolCode, 11 + 1, 7)
                        If bs = "B" Then
                            bs1 = "B"
                            bs2 = "B"
                        ElseIf bs = "S" Then
                            bs1 = "S"
                            bs2 = "S"
                        End If
                    End If

                    我的部位.代碼1 = Mid(買代碼1, 1, 3)
                    我的部位.履約價1 = Val(Mid(買代碼1, 4, 5))
                    我的部位.CP1 = CP_Check(買代碼1)
                    我的部位.年月1 = IIf(我的部位.CP1 = "C", C月份英轉數(Mid(買代碼1, 9, 2)), P月份英轉數(Mid(買代碼1, 9, 2)))
                    我的部位.完整代碼1 = 買代碼1
                    '是否為平倉要判斷
                    我的部位.買賣1 = bs1

                    我的部位.口數1 = dealQty
                    我的部位.交易日期1 = Now.ToString("yyyyMMdd")
                    我的部位.委託單號1 = 委託書號
                    我的部位.成交序號1 = 委託書號
                    我的部位.拆單序號1 = 委託書號       ' 凱基 成交回報 沒有 拆單序號
                    '這是組合單
                    我的部位.組合單Bool = True

                    '2個月份
                    '第2個代碼( 條件0 是否有代號2 ) 有才需要顯示
                    我的部位.代碼2 = Mid(買代碼2, 1, 3)
                    我的部位.履約價2 = Val(Mid(買代碼2, 4, 5))
                    我的部位.CP2 = CP_Check(買代碼2)
                    我的部位.年月2 = IIf(我的部位.CP2 = "C", C月份英轉數(Mid(買代碼2, 9, 2)), P月份英轉數(Mid(買代碼2, 9, 2)))
                    我的部位.完整代碼2 = 買代碼2
                    我的部位.買賣2 = bs2

                    我的部位.口數2 = dealQty
                    我的部位.交易日期2 = Now.ToString("yyyyMMdd")
                    我的部位.委託單號2 = 委託書號
                    我的部位.成交序號2 = 委託書號
                    我的部位.拆單序號2 = 委託書號       ' 凱基 成交回報 沒有 拆單序號

                    我的部位.虛擬成交價1 = dealPrice1
                    我的部位.虛擬成交價2 = dealPrice2


                    虛擬帳務.手續費 += 自設手續費 * 2 * dealQty
                    虛擬帳務.權益數 -= 自設手續費 * 2 * dealQty


                    虛擬帳務.稅 += ((Math.Round(dealPrice1 * 50 / 1000, 0, MidpointRounding.AwayFromZero) + Math.Round(dealPrice2 * 50 / 1000, 0, MidpointRounding.AwayFromZero)) * dealQty)
                    虛擬帳務.權益數 -= ((Math.Round(dealPrice1 * 50 / 1000, 0, MidpointRounding.AwayFromZero) + Math.Round(dealPrice2 * 50 / 1000, 0, MidpointRounding.AwayFromZero)) * dealQty)

                    '若是平倉 假設為刪除一口
                    虛擬帳務.權益數 += IIf(bs1 = "B", dealPrice1 * 50 * dealQty * -1, dealPrice1 * 50 * dealQty)
                    虛擬帳務.權益數 += IIf(bs2 = "B", dealPrice2 * 50 * dealQty * -1, dealPrice2 * 50 * dealQty)


                    ' A combination row matches only another combination row with the same two leg
                    ' codes in the same order, so a combination fill never closes single-symbol
                    ' rows.
                    If 虛擬帳務.我的部位DetailList.Count > 0 Then
                        For i1 As Integer = 0 To 虛擬帳務.我的部位DetailList.Count - 1
                            If 虛擬帳務.我的部位DetailList(i1).組合單Bool = True Then
                                If 買代碼1 = 虛擬帳務.我的部位DetailList(i1).完整代碼1 AndAlso 買代碼2 = 虛擬帳務.我的部位DetailList(i1).完整代碼2 Then
                                    ' Both legs must be on the opposite side of the stored row for
                                    ' it to count as a close. A fill that flips only one leg opens
                                    ' a new row.
                                    If bs1 <> 虛擬帳務.我的部位DetailList(i1).買賣1 AndAlso bs2 <> 虛擬帳務.我的部位DetailList(i1).買賣2 Then
                                        If 虛擬帳務.我的部位DetailList(i1).口數1 > 0 AndAlso dealQty > 0 Then

                                            倉位找到過bool = True
                                            '這邊成交量本來應使用(我的部位DetailList(i).口數1 AndAlso 我的部位DetailList(i).口數2)的最小數
                                            '不過因為數量一樣 所以直接使用1
                                            Dim 平倉口數1 As Integer = IIf(dealQty < 虛擬帳務.我的部位DetailList(i1).口數1, dealQty, 虛擬帳務.我的部位DetailList(i1).口數1)
                                            ' The leg-2 lots are reduced by the leg-1 amount on
                                            ' the assumption that both legs hold equal lots. P&L
                                            ' is booked per leg with the same sign rule as single
                                            ' symbols.
                                            dealQty -= 虛擬帳務.我的部位DetailList(i1).口數1
                                            虛擬帳務.我的部位DetailList(i1).口數1 -= 平倉口數1
                                            虛擬帳務.我的部位DetailList(i1).口數2 -= 平倉口數1


                                            虛擬帳務.平倉損益 += ((CDbl(IIf(虛擬帳務.我的部位DetailList(i1).買賣1 = "B", 虛擬帳務.我的部位DetailList(i1).虛擬成交價1 * -1, 虛擬帳務.我的部位DetailList(i1).虛擬成交價1)) + CDbl(IIf(bs1 = "B", dealPrice1 * -1, dealPrice1))) * 平倉口數1 * 50)
                                            虛擬帳務.平倉損益 += ((CDbl(IIf(虛擬帳務.我的部位DetailList(i1).買賣2 = "B", 虛擬帳務.我的部位DetailList(i1).虛擬成交價2 * -1, 虛擬帳務.我的部位DetailList(i1).虛擬成交價2)) + CDbl(IIf(bs2 = "B", dealPrice2 * -1, dealPrice2))) * 平倉口數1 * 50)

                                            If dealQty <= 0 Then Exit For
                                        End If
                                    End If
                                End If
                            End If
                        Next
                        ' Any leftover combination lots open a new row with both legs set to the
                        ' remainder.
                        If dealQty > 0 Then
                            倉位找到過bool = False
                            '把剩下的成交當成新倉位
                            我的部位.口數1 = dealQty
                            我的部位.口數2 = dealQty
                        End If
                    End If
                End If
                ' The prepared row is added only when nothing was closed, or when lots remain
                ' after closing. Otherwise, the fill was absorbed by existing rows and the new
                ' object is discarded.
                If 倉位找到過bool = False Then
                    虛擬帳務.我的部位DetailList.Add(我的部位)
                End If

                虛擬帳務計算()
                在倉部位表格更新()
                ' Only the virtual path persists open interest with SaveMyOI; the real path stops
                ' after recalculating and redrawing.
                SaveMyOI()
            ElseIf real = True Then

                ' 實際單處理
                Dim 倉位找到過bool As Boolean = False
                ' The real path mirrors the virtual one but touches only 實際帳務. It books no fees,
                ' tax, equity or realized P&L and only matches and reduces lots.
                Dim 我的部位 As New 我的部位Class
                If Symbol.ContainsKey(symbolCode) = True Then

                    '單一選擇權
                    我的部位.代碼1 = Mid(symbolCode, 1, 3)
                    我的部位.履約價1 = Val(Mid(symbolCode, 4, 5))
                    我的部位.CP1 = CP_Check(symbolCode)
                    我的部位.年月1 = IIf(我的部位.CP1 = "C", C月份英轉數(Mid(symbolCode, 9, 2)), P月份英轉數(Mid(symbolCode, 9, 2)))
                    我的部位.完整代碼1 = symbolCode
                    '是否為平倉要判斷
                    我的部位.買賣1 = bs

                    我的部位.口數1 = dealQty
                    我的部位.交易日期1 = Now.ToString("yyyyMMdd")
                    我的部位.委託單號1 = 委託書號
                    我的部位.成交序號1 = 委託書號
                    我的部位.拆單序號1 = 委託書號       ' 凱基 成交回報 沒有 拆單序號
                    我的部位.組合單Bool = False

                    我的部位.虛擬成交價1 = DealPrice

                    ' The matching rules are the same as in the virtual list: single symbols only,
                    ' same full code, opposite side and positive lots on both sides.
                    If 實際帳務.我的部位DetailList.Count > 0 Then
                        For i1 As Integer = 0 To 實際帳務.我的部位DetailList.Count - 1
                            If 實際帳務.我的部位DetailList(i1).組合單Bool = False Then
                                If symbolCode = 實際帳務.我的部位DetailList(i1).完整代碼1 Then
                                    If bs <> 實際帳務.我的部位DetailList(i1).買賣1 Then
                                        If 實際帳務.我的部位DetailList(i1).口數1 > 0 AndAlso dealQty > 0 Then
                                            '平倉(登錄為相反單) 也是要扣除掉成交量 而且要記錄所賺賠的錢
                                            倉位找到過bool = True

                                            Dim 平倉口數1 As Integer = IIf(dealQty < 實際帳務.我的部位DetailList(i1).口數1, dealQty, 實際帳務.我的部位DetailList(i1).口數1)
                                            ' As in the virtual path, subtracting the row's full
                                            ' lot count makes dealQty zero or negative whenever
                                            ' this row absorbs the rest of the fill.
                                            dealQty -= 實際帳務.我的部位DetailList(i1).口數1
                                            實際帳務.我的部位DetailList(i1).口數1 -= 平倉口數1

                                            If dealQty <= 0 Then Exit For
                                        End If
                                    End If
                                End If
                            End If
                        Next
                        ' Leftover lots after closing, or an unmatched fill, become a new real
                        ' row.
                        If dealQty > 0 Then
                            倉位找到過bool = False
                            '把剩下的成交當成新倉位
                            我的部位.口數1 = dealQty
                        End If
                    End If

                ElseIf Len(symbolCode) > 10 Then
                    ' 組合單
                    Dim 買代碼1 As String = ""
                    Dim 買代碼2 As String = ""
                    Dim bs1 As String = ""
                    Dim bs2 As String = ""
                    ' The leg split must match the open-interest split above so the leg codes line
                    ' up with the codes stored in existing real combination rows.
                    If InStr(symbolCode, "/") > 0 Then
                        '台指期1月/2月價差組合
                        買代碼1 = Mid(symbolCode, 1, 8) & Mid(symbolCode, 14 + 1, 2)
                        買代碼2 = Mid(symbolCode, 1, 3) & Mid(symbolCode, 9 + 1, 5) & Mid(symbolCode, 14 + 1, 2)
                        If bs = "B" Then
                            bs1 = "S"
                            bs2 = "B"
                        ElseIf bs = "S" Then
                            bs1 = "B"
                            bs2 = "S"
                        End If
                    ElseIf InStr(symbolCode, ":") > 0 Then
                        'CALL SPREAD
                        買代碼1 = Mid(symbolCode, 1, 10)
                        買代碼2 = Mid(symbolCode, 1, 3) & Mid(symbolCode, 11 + 1, 7)
                        If bs = "B" Then
                            bs1 = "B"
                            bs2 = "B"
                        ElseIf bs = "S" Then
                            bs1 = "S"
                            bs2 = "S"
                        End If
                    End If

                    '第2個代碼(因為是垂直價差 所以必定只有2個代碼 條件0 是否有代號2 會是True) 有才需要顯示
                    我的部位.代碼1 = Mid(買代碼1, 1, 3)
                    我的部位.履約價1 = Val(Mid(買代碼1, 4, 5))
                    我的部位.CP1 = CP_Check(買代碼1)
                    我的部位.年月1 = IIf(我的部位.CP1 = "C", C月份英轉數(Mid(買代碼1, 9, 2)), P月份英轉數(Mid(買代碼1, 9, 2)))
                    我的部位.完整代碼1 = 買代碼1
                    '是否為平倉要判斷
                    我的部位.買賣1 = bs1

                    我的部位.口數1 = dealQty
                    我的部位.交易日期1 = Now.ToString("yyyyMMdd")
                    我的部位.委託單號1 = 委託書號
                    我的部位.成交序號1 = 委託書號
                    我的部位.拆單序號1 = 委託書號       ' 凱基 成交回報 沒有 拆單序號
                    '這是組合單
                    我的部位.組合單Bool = True

                    '2個月份
                    '第2個代碼( 條件0 是否有代號2 ) 有才需要顯示
                    我的部位.代碼2 = Mid(買代碼2, 1, 3)
                    我的部位.履約價2 = Val(Mid(買代碼2, 4, 5))
                    我的部位.CP2 = CP_Check(買代碼2)
                    我的部位.年月2 = IIf(我的部位.CP2 = "C", C月份英轉數(Mid(買代碼2, 9, 2)), P月份英轉數(Mid(買代碼2, 9, 2)))
                    我的部位.完整代碼2 = 買代碼2
                    我的部位.買賣2 = bs2

                    我的部位.口數2 = dealQty
                    我的部位.交易日期2 = Now.ToString("yyyyMMdd")
                    我的部位.委託單號2 = 委託書號
                    我的部位.成交序號2 = 委託書號
                    我的部位.拆單序號2 = 委託書號       ' 凱基 成交回報 沒有 拆單序號

                    我的部位.虛擬成交價1 = dealPrice1
                    我的部位.虛擬成交價2 = dealPrice2


                    If 實際帳務.我的部位DetailList.Count > 0 Then
                        For i1 As Integer = 0 To 實際帳務.我的部位DetailList.Count - 1
                            If 實際帳務.我的部位DetailList(i1).組合單Bool = True Then
                                If 買代碼1 = 實際帳務.我的部位DetailList(i1).完整代碼1 AndAlso 買代碼2 = 實際帳務.我的部位DetailList(i1).完整代碼2 Then
                                    ' Both leg sides must oppose the stored row, and both leg lot
                                    ' counts drop by the leg-1 closed amount.
                                    If bs1 <> 實際帳務.我的部位DetailList(i1).買賣1 AndAlso bs2 <> 實際帳務.我的部位DetailList(i1).買賣2 Then
                                        If 實際帳務.我的部位DetailList(i1).口數1 > 0 AndAlso dealQty > 0 Then

                                            倉位找到過bool = True
                                            '這邊成交量本來應使用(我的部位DetailList(i).口數1 AndAlso 我的部位DetailList(i).口數2)的最小數
                                            '不過因為數量一樣 所以直接使用1
                                            Dim 平倉口數1 As Integer = IIf(dealQty < 實際帳務.我的部位DetailList(i1).口數1, dealQty, 實際帳務.我的部位DetailList(i1).口數1)
                                            dealQty -= 實際帳務.我的部位DetailList(i1).口數1
                                            實際帳務.我的部位DetailList(i1).口數1 -= 平倉口數1
                                            實際帳務.我的部位DetailList(i1).口數2 -= 平倉口數1


                                            If dealQty <= 0 Then Exit For
                                        End If
                                    End If
                                End If
                            End If
                        Next
                        If dealQty > 0 Then
                            倉位找到過bool = False
                            '把剩下的成交當成新倉位
                            我的部位.口數1 = dealQty
                            我的部位.口數2 = dealQty
                        End If
                    End If
                End If

                ' When nothing was closed, or lots remain, the new row is added before the account
                ' is recalculated and the position table is redrawn.
                If 倉位找到過bool = False Then
                    實際帳務.我的部位DetailList.Add(我的部位)
                End If

                實際帳務計算()
                在倉部位表格更新()
            End If


            ' The after-snapshot uses the same filter as the before-snapshot, so the two log
            ' entries can be compared symbol by symbol to confirm the fill's effect on open
            ' interest.
            Dim 總部位str As String = ""

            For Each aaa As String In Symbol.Keys
                If Symbol(aaa).MyOI <> 0 OrElse Symbol(aaa).MyOI_B <> 0 OrElse Symbol(aaa).MyOI_S <> 0 Then
                    總部位str += aaa & " : MyOI=" & Symbol(aaa).MyOI & " MyOI_B=" & Symbol(aaa).MyOI_B & " MyOI_S=" & Symbol(aaa).MyOI_S & vbCrLf
                End If
            Next

            writeLog("收到成交回報 後部位*=" & vbCrLf & 總部位str)
        End If

    End Sub

End Class
