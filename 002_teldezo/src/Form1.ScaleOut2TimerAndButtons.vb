' Timers and buttons on the trading form that run order housekeeping against either the simulated
' book (虛擬帳務) or the real one (實際帳務), chosen throughout by 虛擬checkbox. 減碼策略2Timer cancels that
' strategy's deletable orders once they near the strategy's seconds limit. 組拆Timer drains 組拆動作List
' one entry per tick, sending combine, split or offset requests through tfcom in real mode or
' booking offset profit in simulation. When the queue is empty it recomputes the accounts, logs
' the new positions and disables itself. 全部平倉 turns each simulated position into reversing orders,
' and 檢查部位是否一致 reconciles the book's net lots against Symbol MyOI.
Imports System.IO
Imports HtmlAgilityPack

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Broker API object; 組拆Timer takes request ids, error messages and the net assembly and net
    ''' cover calls from it.
    ''' </summary>
    Private WithEvents tfcom As Smart.TaiFexCom

    ''' <summary>
    ''' Index value that Button28 passes to 虛擬帳務結算 when settling the simulated book.
    ''' </summary>
    Public 自算指數 As Integer

    ''' <summary>
    ''' Stamped with Now after every 組拆Timer tick that handles an action, and again when the drained
    ''' queue is finalised.
    ''' </summary>
    Public 最後組拆時間 As Date
    ''' <summary>
    ''' Set True only on the real-mode path, just before 實際帳務計算 runs after the combination queue
    ''' drains.
    ''' </summary>
    Private checkMarginBool As Boolean

    ''' <summary>
    ''' Scans the order grid and deletes at most one 減碼策略2 order per tick, because Exit Sub follows
    ''' the first Delete.
    ''' </summary>
    Private Sub 減碼策略2Timer_Tick(sender As Object, e As EventArgs) Handles 減碼策略2Timer.Tick
        If OrderStatusDataGridView.RowCount > 0 Then
            Dim 交易時間 As Boolean
            Dim 收盤下單 As Boolean
            ' Day session is 08:45–13:45. The night window spans midnight, so it uses OrElse (at
            ' or after 15:00, or at or before 05:00). Outside both windows neither flag is set and
            ' nothing is deleted.
            If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("08:45:00") AndAlso TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("13:45:00") Then
                交易時間 = True
                收盤下單 = False
            ElseIf TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("15:00:00") OrElse TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("05:00:00") Then
                交易時間 = False
                收盤下單 = True
            Else
                交易時間 = False
                收盤下單 = False
            End If

            ' A row qualifies only if its 刪O cell reads "刪" and its 下單者O cell is "減碼策略2".
            For i As Integer = 0 To OrderStatusDataGridView.RowCount - 1
                Dim 策略名稱 As String = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("下單者O"))
                Dim bookno As String = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("委託書號O"))
                Dim 刪 As String = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("刪O"))
                ' Per-row order time, parsed from the grid's log-time text; it is the second clock
                ' the deadline check below can use.
                Dim 改時間 As Date = ParseLogTime(SafeCellString(OrderStatusDataGridView.Rows(i).Cells("委託時間O")))
                If 刪 = "刪" AndAlso 策略名稱 = "減碼策略2" Then
                    If 交易時間 Then
                        ' Fires once either the strategy's shared 委託時間 or this row's time is
                        ' within two seconds of 秒數. Example: with 秒數 = 10 and an order at
                        ' 09:00:00, deletion starts at 09:00:08.
                        If Date.Compare(Now, 減碼策略2.委託時間.AddSeconds(減碼策略2.秒數 - 2)) >= 0 OrElse Date.Compare(Now, 改時間.AddSeconds(減碼策略2.秒數 - 2)) >= 0 Then
                            Delete(bookno, 策略名稱)
                            Exit Sub
                        End If
                    ElseIf 收盤下單 Then
                        ' The night session applies the same two-second-early deadline as the day
                        ' session.
                        If Date.Compare(Now, 減碼策略2.委託時間.AddSeconds(減碼策略2.秒數 - 2)) >= 0 OrElse Date.Compare(Now, 改時間.AddSeconds(減碼策略2.秒數 - 2)) >= 0 Then
                            Delete(bookno, 策略名稱)
                            Exit Sub
                        End If

                    End If
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Resets the price selector to its fourth entry (index 3) and then runs the strategy's initial
    ''' delegate setup.
    ''' </summary>
    Public Sub 減碼策略2畫面預設()
        減碼策略2價位ComboBox.SelectedIndex = 3
        減碼策略2初始委派()
    End Sub

    ''' <summary>
    ''' Double-clicking either the A or the B textbox clears 加碼策略.recordedNumbers, not state
    ''' belonging to 減碼策略2.
    ''' </summary>
    Private Sub 減碼策略2A值TextBox_DoubleClick(sender As Object, e As EventArgs) Handles 減碼策略2A值TextBox.DoubleClick
        加碼策略.recordedNumbers.Clear()
    End Sub

    Private Sub 減碼策略2B值TextBox_DoubleClick(sender As Object, e As EventArgs) Handles 減碼策略2B值TextBox.DoubleClick
        加碼策略.recordedNumbers.Clear()
    End Sub


    Private Sub Button46_Click(sender As Object, e As EventArgs) Handles Button46.Click

    End Sub

    ''' <summary>
    ''' Re-centres the at-the-money strike on each tick, but only while the 價平是否自動置中 setting is on.
    ''' </summary>
    Private Sub Mid20SecTimer_Tick(sender As Object, e As EventArgs) Handles Mid20SecTimer.Tick
        If 設定.價平是否自動置中 Then
            D1價平置中()
        End If
    End Sub

    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        ' Restarts with the "手動" reason string passed to ReStartSub.
        ReStartSub("手動")
    End Sub

    ''' <summary>
    ''' The interval is re-randomised on each tick, so queued actions go out at uneven spacing
    ''' rather than in a burst.
    ''' </summary>
    Private Sub 組拆Timer_Tick(sender As Object, e As EventArgs) Handles 組拆Timer.Tick

        組拆Timer.Interval = SecureRandomInt(1000, 1251)

        ' Always works on the head of the list (index 0), so actions run in queue order, one per
        ' tick.
        If 組拆動作List.Count > 0 Then

            ' A fresh request id is fetched even in simulated mode, where it only appears in logs.
            Dim reqId As Long = tfcom.GetRequestId
            Dim brk As String = 凱基分公司
            Dim acct As String = 凱基帳號

            ' Turns an eight-character date into slash form by taking characters 1–4, 5–6 and 7–8.
            ' Example: "12345678" becomes "1234/56/78".
            Dim tradedate1 As String = Mid(組拆動作List(0).交易日期1, 1, 4) & "/" & Mid(組拆動作List(0).交易日期1, 5, 2) & "/" & Mid(組拆動作List(0).交易日期1, 7, 2)
            Dim tradedate2 As String = Mid(組拆動作List(0).交易日期2, 1, 4) & "/" & Mid(組拆動作List(0).交易日期2, 5, 2) & "/" & Mid(組拆動作List(0).交易日期2, 7, 2)
            Dim ordno1 As String = 組拆動作List(0).委託單號1
            Dim ordno2 As String = 組拆動作List(0).委託單號2
            Dim matchNo1 As String = 組拆動作List(0).成交序號1
            Dim matchNo2 As String = 組拆動作List(0).成交序號2
            Dim seqNo1 As String = 組拆動作List(0).拆單序號1
            Dim seqNo2 As String = 組拆動作List(0).拆單序號2
            Dim 回傳 As String = ""

            ' 組 and 拆 go to the same ApplyNetAssembly call and differ only in kind ("3" versus
            ' "1"). In simulated mode they do nothing, and 回傳 stays empty.
            If 組拆動作List(0).動作 = "組" Then

                Dim kind As Char = "3"
                Dim qty As Integer = 組拆動作List(0).口數1

                If Not 虛擬checkbox Then
                    If Not 虛擬checkbox Then
                        writeLog("組單reqID=" & reqId & " brk=" & brk & " acct=" & acct & " kind=" & kind & " tradedate1=" & tradedate1 & " ordno1=" & ordno1 & " matchNo1=" & matchNo1 & " seqNo1=" & seqNo1 & " tradedate2=" & tradedate2 & " ordno2=" & ordno2 & " matchNo2=" & matchNo2 & " seqNo2=" & seqNo2 & " qty=" & qty, False)
                        ' A non-zero return code has its broker error text appended; zero is
                        ' logged as normal.
                        Dim retcode As Long = tfcom.ApplyNetAssembly(reqId, brk, acct, kind, tradedate1, ordno1, matchNo1, seqNo1, tradedate2, ordno2, matchNo2, seqNo2, qty)
                        回傳 = "實際組單回傳=" & retcode & IIf(retcode <> 0, " 錯誤原因=" & tfcom.GetOrderErrMsg(retcode), "　正常")
                    End If
                End If

            ElseIf 組拆動作List(0).動作 = "拆" Then

                Dim kind As Char = "1"
                Dim qty As Integer = 組拆動作List(0).口數1

                If Not 虛擬checkbox Then
                    If Not 虛擬checkbox Then
                        writeLog("拆單reqID=" & reqId & " brk=" & brk & " acct=" & acct & " kind=" & kind & " tradedate1=" & tradedate1 & " ordno1=" & ordno1 & " matchNo1=" & matchNo1 & " seqNo1=" & seqNo1 & " tradedate2=" & tradedate2 & " ordno2=" & ordno2 & " matchNo2=" & matchNo2 & " seqNo2=" & seqNo2 & " qty=" & qty, False)
                        Dim retcode As Long = tfcom.ApplyNetAssembly(reqId, brk, acct, kind, tradedate1, ordno1, matchNo1, seqNo1, tradedate2, ordno2, matchNo2, seqNo2, qty)
                        回傳 = "實際拆單回傳=" & retcode & IIf(retcode <> 0, " 錯誤原因=" & tfcom.GetOrderErrMsg(retcode), "　正常")
                    End If
                End If


            ElseIf 組拆動作List(0).動作 = "互抵" Then
                ' In simulation, bought legs are negated and sold legs kept, and the sum is scaled
                ' by leg-1 lots and 50. Example: buy at 30 and sell at 45 with 2 lots adds (−30 +
                ' 45) × 2 × 50 = 1500 to 平倉損益.
                If 虛擬checkbox Then
                    Dim 賣10 As Decimal = IIf(組拆動作List(0).買賣1 = "B", 組拆動作List(0).虛擬成交價1 * -1, 組拆動作List(0).虛擬成交價1)
                    Dim 賣20 As Decimal = IIf(組拆動作List(0).買賣2 = "B", 組拆動作List(0).虛擬成交價2 * -1, 組拆動作List(0).虛擬成交價2)
                    虛擬帳務.平倉損益 += (賣10 + 賣20) * 組拆動作List(0).口數1 * 50

                ElseIf Not 虛擬checkbox Then
                    ' The full code is sliced by position. For TXO18000B9: comID = "TXO", stkPrice
                    ' = 18000 (characters 4–8), and characters 9–10, "B9", go to the call or put
                    ' month converter chosen by CP_Check.
                    Dim comID As String = Mid(組拆動作List(0).完整代碼1, 1, 3)
                    Dim stkPrice As Decimal = Mid(組拆動作List(0).完整代碼1, 4, 5)
                    Dim CP As String = CP_Check(組拆動作List(0).完整代碼1)
                    Dim qty As Integer = 組拆動作List(0).口數1
                    Dim comYM As String = IIf(CP = "C", C月份英轉數(Mid(組拆動作List(0).完整代碼1, 9, 2)), P月份英轉數(Mid(組拆動作List(0).完整代碼1, 9, 2)))

                    writeLog("互抵reqID=" & reqId & " brk=" & brk & " acct=" & acct & " comID=" & comID & " comYM=" & comYM & " stkprice=" & stkPrice & " CP=" & CP & " tradedate1=" & tradedate1 & " ordno1=" & ordno1 & " matchNo1=" & matchNo1 & " seqNo1=" & seqNo1 & " tradedate2=" & tradedate2 & " ordno2=" & ordno2 & " matchNo2=" & matchNo2 & " seqNo2=" & seqNo2 & " qty=" & qty, False)
                    Dim retcode As Long = tfcom.ApplyNetCover(reqId, brk, acct, "TIMEX", comID, comYM, stkPrice, CP, tradedate1, ordno1, matchNo1, seqNo1, tradedate2, ordno2, matchNo2, seqNo2, qty)

                    回傳 = "實際互抵回傳=" & retcode & IIf(retcode <> 0, " 錯誤原因=" & tfcom.GetOrderErrMsg(retcode), "　正常")
                End If
            End If

            ' The summary logs "剩餘步驟" as the count before removal minus one, which is the number
            ' of actions still waiting after this one.
            writeLog("組拆動作:" & 組拆動作List(0).動作 & " 商品1=" & 組拆動作List(0).完整代碼1 & " 商品2=" & 組拆動作List(0).完整代碼2 & " 口數1=" & 組拆動作List(0).口數1 & " 口數2=" & 組拆動作List(0).口數2 & " 買賣1=" & 組拆動作List(0).買賣1 & " 買賣2=" & 組拆動作List(0).買賣2 & " CP1=" & CP_Check(組拆動作List(0).完整代碼1) & " CP2=" & CP_Check(組拆動作List(0).完整代碼2) & " 虛擬價格1=" & 組拆動作List(0).虛擬成交價1 & " 虛擬價格2=" & 組拆動作List(0).虛擬成交價2 & " 剩餘步驟=" & 組拆動作List.Count - 1 & "  " & 回傳, False)
            組拆動作List.RemoveAt(0)
            最後組拆時間 = Now
            writeLog("最後組拆時間 = " & 最後組拆時間, False)


        Else '組拆動作都組完，檢查是否符合期望
            ' Queue drained: dump the chosen book in the same comma field order that 檢查部位是否一致
            ' uses, one row per line.
            Dim 部位字串 As String = ""
            Dim 帳務物件 As New 帳務Class

            ' The placeholder object is replaced by whichever book matches the current mode.
            If Not 虛擬checkbox Then
                帳務物件 = 實際帳務
            Else
                帳務物件 = 虛擬帳務
            End If

            ' Adds both legs' lots for every row, including 口數2 on rows that are not combination
            ' rows.
            Dim 所有未平倉部位口數 As Integer = 0

            If 帳務物件.我的部位DetailList.Count > 0 Then
                For i As Integer = 0 To 帳務物件.我的部位DetailList.Count - 1
                    '組合成string
                    部位字串 &= 帳務物件.我的部位DetailList(i).完整代碼1 & ","
                    部位字串 &= 帳務物件.我的部位DetailList(i).代碼1 & ","
                    部位字串 &= 帳務物件.我的部位DetailList(i).年月1 & ","
                    部位字串 &= 帳務物件.我的部位DetailList(i).履約價1 & ","
                    部位字串 &= 帳務物件.我的部位DetailList(i).CP1 & ","
                    部位字串 &= 帳務物件.我的部位DetailList(i).買賣1 & ","
                    部位字串 &= 帳務物件.我的部位DetailList(i).口數1 & ","

                    部位字串 &= 帳務物件.我的部位DetailList(i).交易日期1 & ","
                    部位字串 &= 帳務物件.我的部位DetailList(i).委託單號1 & ","
                    部位字串 &= 帳務物件.我的部位DetailList(i).成交序號1 & ","
                    部位字串 &= 帳務物件.我的部位DetailList(i).拆單序號1 & ","
                    部位字串 &= 帳務物件.我的部位DetailList(i).虛擬成交價1 & ","
                    部位字串 &= 帳務物件.我的部位DetailList(i).組合單Bool & ","

                    部位字串 &= 帳務物件.我的部位DetailList(i).完整代碼2 & ","
                    部位字串 &= 帳務物件.我的部位DetailList(i).代碼2 & ","
                    部位字串 &= 帳務物件.我的部位DetailList(i).年月2 & ","
                    部位字串 &= 帳務物件.我的部位DetailList(i).履約價2 & ","
                    部位字串 &= 帳務物件.我的部位DetailList(i).CP2 & ","
                    部位字串 &= 帳務物件.我的部位DetailList(i).買賣2 & ","
                    部位字串 &= 帳務物件.我的部位DetailList(i).口數2 & ","

                    部位字串 &= 帳務物件.我的部位DetailList(i).交易日期2 & ","
                    部位字串 &= 帳務物件.我的部位DetailList(i).委託單號2 & ","
                    部位字串 &= 帳務物件.我的部位DetailList(i).成交序號2 & ","
                    部位字串 &= 帳務物件.我的部位DetailList(i).拆單序號2 & ","
                    部位字串 &= 帳務物件.我的部位DetailList(i).虛擬成交價2 & vbNewLine

                    所有未平倉部位口數 += 帳務物件.我的部位DetailList(i).口數1
                    所有未平倉部位口數 += 帳務物件.我的部位DetailList(i).口數2

                Next
            End If

            最後組拆時間 = Now
            writeLog("最後組拆時間 = " & 最後組拆時間, False)

            writeLog("組拆完成 新部位 = " & 所有未平倉部位口數 & " 口 " & vbNewLine & 部位字串, False)

            ' The book is recomputed after the queue finishes, so the table refresh below sees the
            ' combined or split result.
            If 虛擬checkbox Then
                虛擬帳務計算()
            Else
                checkMarginBool = True
                實際帳務計算()
            End If

            在倉部位表格更新()

            組拆Timer.Enabled = False

            檢查是否組單()

            Dim 後 As String = ""
            ' Logs only symbols with a non-zero MyOI, MyOI_B or MyOI_S, giving an after-snapshot
            ' to compare with the dump above.
            For Each abc As String In Symbol.Keys
                If Symbol(abc).MyOI <> 0 OrElse Symbol(abc).MyOI_B <> 0 OrElse Symbol(abc).MyOI_S <> 0 Then
                    後 &= abc & " : MyOI=" & Symbol(abc).MyOI & " MyOI_B=" & Symbol(abc).MyOI_B & " MyOI_S=" & Symbol(abc).MyOI_S & vbNewLine
                End If
            Next

            writeLog("組拆完成 後部位*=" & vbNewLine & 後, False)

        End If

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub OneClickErrorButton_Click(sender As Object, e As EventArgs) Handles OneClickErrorButton.Click
        ' First click shows the form 10 pixels below and right of the cursor. Location is only
        ' honoured because StartPosition is set to Manual first.
        If Not OneClickErrorForm.Visible Then
            OneClickErrorForm.StartPosition = FormStartPosition.Manual
            OneClickErrorForm.Location = New Point(Cursor.Position.X + 10, Cursor.Position.Y + 10)
            OneClickErrorForm.TopMost = False

            OneClickErrorForm.Show()
        Else
            OneClickErrorForm.TopMost = True
            ' 把視窗拉前再還原成非最上面，讓它浮到最上層
            OneClickErrorForm.TopMost = False
        End If
    End Sub

    Private Sub 設定虛擬帳務Button_Click(sender As Object, e As EventArgs) Handles 設定虛擬帳務Button.Click
        設定虛擬帳務.ShowDialog()
    End Sub

    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        ' Settles the simulated book at the current 自算指數 value.
        Dim 算指數 As Integer = 自算指數
        虛擬帳務結算(算指數)
    End Sub

    Private Sub 全部平倉Button_Click(sender As Object, e As EventArgs) Handles 全部平倉Button.Click

        ' Real orders are requested exactly when simulation mode is off.
        Dim 實際委託 As Boolean = IIf(虛擬checkbox, False, True)
        全部平倉(實際委託)

    End Sub

    Public Sub 全部平倉(real As Boolean)
        ' Only the simulated book is walked. With real = True, or with an empty book, the method
        ' returns without ordering.
        If Not real AndAlso 虛擬帳務.我的部位DetailList.Count > 0 Then
            For i As Integer = 0 To 虛擬帳務.我的部位DetailList.Count - 1

                If Not 虛擬帳務.我的部位DetailList(i).組合單Bool Then
                    ' Each position is closed with the opposite side for the same lots and
                    ' contract.
                    Dim action As String = IIf(虛擬帳務.我的部位DetailList(i).買賣1 = "B", "S", "B")
                    Dim qty As Integer = 虛擬帳務.我的部位DetailList(i).口數1
                    Dim C5 As String = 虛擬帳務.我的部位DetailList(i).CP1
                    Dim C6 As Integer = 虛擬帳務.我的部位DetailList(i).履約價1
                    ' Buys go out at 99999 and sells at 0.1, with the R flag. The single-leg path
                    ' and the combination path both use this price pairing by side.
                    Dim price As Double = IIf(action = "B", 99999, 0.1)
                    Dim mp_limit As String = "R"
                    Dim symbolCode As String = 虛擬帳務.我的部位DetailList(i).完整代碼1
                    Dim msg As String = "手動下單-全平"

                    ' Whether Order goes live depends on SimOrderCheckBox, not on 虛擬checkbox, so
                    ' the two checkboxes must agree for the intended routing.
                    Order(Not SimOrderCheckBox.Checked, action, qty, C5, C6, price, mp_limit, symbolCode, msg) '值的都是完整代碼TXO18000B9
                Else
                    ' Combination rows reverse both legs into one comma list: side, lots, CP,
                    ' strike, price, "I", full code for each leg, then a trailing empty field.
                    ' BSOP_COMBO's result is split on commas without a limit.
                    Dim abc As String() = Split(BSOP_COMBO("" &
                                                      IIf(虛擬帳務.我的部位DetailList(i).買賣1 = "B", "S", "B") & "," &
                                                      虛擬帳務.我的部位DetailList(i).口數1 & "," &
                                                      虛擬帳務.我的部位DetailList(i).CP1 & "," &
                                                      虛擬帳務.我的部位DetailList(i).履約價1 & "," &
                                                      IIf(虛擬帳務.我的部位DetailList(i).買賣1 = "B", 0.1, 99999) & "," &
                                                      "I," & 虛擬帳務.我的部位DetailList(i).完整代碼1 & "," &
                                                      IIf(虛擬帳務.我的部位DetailList(i).買賣2 = "B", "S", "B") & "," &
                                                      虛擬帳務.我的部位DetailList(i).口數2 & "," &
                                                      虛擬帳務.我的部位DetailList(i).CP2 & "," &
                                                      虛擬帳務.我的部位DetailList(i).履約價2 & "," &
                                                      IIf(虛擬帳務.我的部位DetailList(i).買賣2 = "B", 0.1, 99999) & "," &
                                                      "I," & 虛擬帳務.我的部位DetailList(i).完整代碼2 & "," &
                                                      ""), ",", -1)

                    ' Only the first seven fields of BSOP_COMBO's output feed Order; field 1 must
                    ' parse as Integer and field 4 as Decimal, or the conversion throws.
                    Order(Not SimOrderCheckBox.Checked, abc(0), CInt(abc(1)), abc(2), abc(3), CDec(abc(4)), abc(5), abc(6), "手動下單-全平(複式)")
                End If
            Next

        End If
    End Sub

    ''' <summary>
    ''' Cross-checks the positions of the current mode's book (the simulated one, or the broker's
    ''' in real trading) against Symbol MyOI. Sells count positive and buys negative, and leg 2
    ''' counts only for combination rows.
    ''' </summary>
    Public Sub 檢查部位是否一致()
        ' This local shadows the module-level 虛擬帳務, which is why the simulated book is qualified
        ' with Module2. Below, 虛擬帳務 means whichever book the mode picked, possibly the real one.
        Dim 虛擬帳務 As 帳務Class = If(虛擬checkbox, Module2.虛擬帳務, 實際帳務)

        '新增一個Dictionary()，Key是完整代碼，Value是由我的部位計算出來的口數合。
        Dim 我的部位FuturesMyOI As New Dictionary(Of String, Integer)

        '組合成string
        Dim 我的庫存字串 As String = ""

        '跑我的部位，
        For i As Integer = 0 To 虛擬帳務.我的部位DetailList.Count - 1
            ' Net lots per full code accumulate across rows. Example: S 2 and B 3 of the same code
            ' give 2 − 3 = −1.
            Dim symbolCode As String

            '買成員1，如果是B，就是負數，如果是S，就是正數
            '填入新的MyOI Dictionary，同個完整代碼累計加總
            symbolCode = 虛擬帳務.我的部位DetailList(i).完整代碼1
            ' Leg 1 is counted for every row, whether or not it belongs to a combination.
            If Not 我的部位FuturesMyOI.ContainsKey(symbolCode) Then 我的部位FuturesMyOI.Add(symbolCode, 0)
            我的部位FuturesMyOI(symbolCode) += IIf(虛擬帳務.我的部位DetailList(i).買賣1 = "S", 虛擬帳務.我的部位DetailList(i).口數1, 虛擬帳務.我的部位DetailList(i).口數1 * -1)

            '買成員2也一樣
            If 虛擬帳務.我的部位DetailList(i).組合單Bool Then
                ' Leg 2 is added only for combination rows, matching the rule in the summary.
                symbolCode = 虛擬帳務.我的部位DetailList(i).完整代碼2
                If Not 我的部位FuturesMyOI.ContainsKey(symbolCode) Then 我的部位FuturesMyOI.Add(symbolCode, 0)
                我的部位FuturesMyOI(symbolCode) += IIf(虛擬帳務.我的部位DetailList(i).買賣2 = "S", 虛擬帳務.我的部位DetailList(i).口數2, 虛擬帳務.我的部位DetailList(i).口數2 * -1)
            End If

            '組合成string
            我的庫存字串 &= 虛擬帳務.我的部位DetailList(i).完整代碼1 & ","
            我的庫存字串 &= 虛擬帳務.我的部位DetailList(i).代碼1 & ","
            我的庫存字串 &= 虛擬帳務.我的部位DetailList(i).年月1 & ","
            我的庫存字串 &= 虛擬帳務.我的部位DetailList(i).履約價1 & ","
            我的庫存字串 &= 虛擬帳務.我的部位DetailList(i).CP1 & ","
            我的庫存字串 &= 虛擬帳務.我的部位DetailList(i).買賣1 & ","
            我的庫存字串 &= 虛擬帳務.我的部位DetailList(i).口數1 & ","
            我的庫存字串 &= 虛擬帳務.我的部位DetailList(i).交易日期1 & ","
            我的庫存字串 &= 虛擬帳務.我的部位DetailList(i).委託單號1 & ","
            我的庫存字串 &= 虛擬帳務.我的部位DetailList(i).成交序號1 & ","
            我的庫存字串 &= 虛擬帳務.我的部位DetailList(i).拆單序號1 & ","
            我的庫存字串 &= 虛擬帳務.我的部位DetailList(i).虛擬成交價1 & ","
            我的庫存字串 &= 虛擬帳務.我的部位DetailList(i).組合單Bool & ","
            我的庫存字串 &= 虛擬帳務.我的部位DetailList(i).完整代碼2 & ","
            我的庫存字串 &= 虛擬帳務.我的部位DetailList(i).代碼2 & ","
            我的庫存字串 &= 虛擬帳務.我的部位DetailList(i).年月2 & ","
            我的庫存字串 &= 虛擬帳務.我的部位DetailList(i).履約價2 & ","
            我的庫存字串 &= 虛擬帳務.我的部位DetailList(i).CP2 & ","
            我的庫存字串 &= 虛擬帳務.我的部位DetailList(i).買賣2 & ","
            我的庫存字串 &= 虛擬帳務.我的部位DetailList(i).口數2 & ","
            我的庫存字串 &= 虛擬帳務.我的部位DetailList(i).交易日期2 & ","
            我的庫存字串 &= 虛擬帳務.我的部位DetailList(i).委託單號2 & ","
            我的庫存字串 &= 虛擬帳務.我的部位DetailList(i).成交序號2 & ","
            我的庫存字串 &= 虛擬帳務.我的部位DetailList(i).拆單序號2 & ","
            我的庫存字串 &= 虛擬帳務.我的部位DetailList(i).虛擬成交價2 & vbNewLine

        Next

        'symbol.myOI要跟我的部位後加回來的口數一樣，才是正常，不一樣，我的部位算法有錯！！

        Dim doesMatch As Boolean = True
        '再跑symbol.MyOI
        Dim symbolMyOIstr As String = ""

        ' Every Symbol entry's MyOI is recorded for the dump, whether or not it matches.
        For Each symbolKey As String In Symbol.Keys
            symbolMyOIstr &= symbolKey & " -> MyOI = " & Symbol(symbolKey).MyOI
            ' Only codes present in both Symbol and the rebuilt dictionary are compared; a code
            ' found on just one side cannot cause a mismatch.
            If 我的部位FuturesMyOI.ContainsKey(symbolKey) AndAlso Symbol(symbolKey).MyOI <> 我的部位FuturesMyOI.Item(symbolKey) Then
                '把即時MyOI套出來，看是不是有Symbol有算多少，如果有，要印出來
                doesMatch = False
                ' The window caption is set on mismatch but not cleared here when a later check
                ' passes.
                Me.Text = "No Match1"
            End If
        Next

        If Not doesMatch Then
            'Symbol 部位計算有誤，把資料存成txt 存起來
            Dim q As String = "我的部位:" & vbNewLine & 我的庫存字串 & vbNewLine & vbNewLine & "symbol.MyOI:" & vbNewLine & symbolMyOIstr
            ' Written to the working directory with a name stamped to the second, so two
            ' mismatches within the same second write to the same file.
            File.WriteAllText("NoMatchError_" & Now.ToString("yyyyMMddHHmmss") & ".txt", q, System.Text.Encoding.UTF8)
        End If

    End Sub

End Class
