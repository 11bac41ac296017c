' Places buy orders on option contracts through up to three Call slots and three Put slots when
' the available margin falls below a configured floor. 保證金回收sub first stops if more than 180
' seconds have passed since 最後組拆時間, or while 組拆後查帳務後尚未成交 is False. It then reads balances from the
' real or the virtual account, depending on 虛擬checkbox. For each slot it finds a contract with
' FindAboveOP, builds the order fields with BSOP_M1, checks traded volume in Symbol and sends
' through Order. Per-slot timestamps kept in 保證金回收 persist between calls and limit each slot to
' one attempt per its own interval, so repeated calls are what drive the orders over time.
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' The four arguments are the Call and Put lots held on the sell and buy sides. They feed the
    ''' stop-buy tests, the two-side balance test and the choice of side, and they are echoed into
    ''' the order logs. Nothing is returned. The effects are orders, log lines, Label64's colour,
    ''' the slot timestamps in 保證金回收, and the two fields that suppress repeated log text.
    ''' </summary>
    Sub 保證金回收sub(Call賣方口數 As Integer, Call買方口數 As Integer, Put賣方口數 As Integer, Put買方口數 As Integer)
        '最後組拆時間超過三分鐘後不執行保證金回收
        If 最後組拆時間.AddSeconds(180) < Now Then
            ' 已寫過保證金回收超時Log makes the timeout message appear once per expired stretch. The Else
            ' branch clears it as soon as a call lands inside the window again, so the next expiry
            ' logs once more. Example: with 最後組拆時間 at 10:00:00, calls up to 10:03:00 go on. The
            ' first call at 10:03:01 writes the line, and later calls exit silently.
            If Not 已寫過保證金回收超時Log Then
                Call writeLog("最後組拆時間 = " & 最後組拆時間 & "  超過三分鐘不執行 保證金回收", False)
                已寫過保證金回收超時Log = True
            End If
            ' Leaving here also skips the 組拆後查帳務後尚未成交 test below, so Label64 keeps whatever colour
            ' the last call that passed the time gate gave it.
            Exit Sub
        Else
            已寫過保證金回收超時Log = False
        End If

        ' This is the second gate. With the flag False, no margin check or order runs in this
        ' call, and Label64 is painted red to show the skip.
        If Not 組拆後查帳務後尚未成交 Then
            Label64.ForeColor = Color.Red
            Exit Sub
        Else
            ' The colour is reset on every call that passes, so a red label from an earlier skip
            ' does not linger once the flag is True again.
            Label64.ForeColor = SystemColors.ControlText
        End If

        ' These come from 實際帳務 when 虛擬checkbox is False and from 虛擬帳務 otherwise. IIf evaluates
        ' both branches, so both account objects are read either way. 可用保證金 is compared with the
        ' floor, and 權益總值 scales the floor in percent mode.
        Dim 可用保證金, 權益總值 As Double
        ' The floor is declared Integer, so a percent-based value is rounded to a whole number
        ' when it is assigned below.
        Dim 保證金回收餘額低於tmp As Integer
        Dim tmp As String
        ' 停買Call and 停買Put start False on every call. Each becomes True only when its feature flag
        ' is on and the buy surplus reaches the configured lots. While True, every order on that
        ' side is blocked for this call.
        Dim 停買Call As Boolean
        Dim 停買Put As Boolean
        ' This only changes behaviour when 保證金回收智能下單 is on, but it is still computed and written
        ' into the order logs in the other mode.
        Dim 可以雙邊同時下 As Boolean

        可用保證金 = IIf(虛擬checkbox = False, 實際帳務.可動用金額, 虛擬帳務.可動用金額)
        權益總值 = IIf(虛擬checkbox = False, 實際帳務.權益總值, 虛擬帳務.權益總值)

        保證金回收餘額低於tmp = 保證金回收餘額低於
        ' By default the floor is the fixed amount 保證金回收餘額低於. When 保證金回收餘額低於趴RB is set, it becomes
        ' 保證金回收餘額低於趴 percent of 權益總值. Example: 20 percent of 1,234,567 is 246,913.4, stored as
        ' 246,913. An available margin of 200,000 then triggers the rest of the routine, while
        ' 250,000 does nothing.
        If 保證金回收餘額低於趴RB Then
            保證金回收餘額低於tmp = 保證金回收餘額低於趴 * 0.01 * 權益總值
        End If

        '當可動用金額低於保證金回收餘額
        If 可用保證金 < 保證金回收餘額低於tmp Then
            ' The summary names the available margin, the floor, the equity, and which mode
            ' produced the floor: percent or fixed amount.
            tmp = "保證金回收:可動用金額tmp=" & 可用保證金 & " 保證金回收餘額低於tmp=" & 保證金回收餘額低於tmp & " 權益總值=" & 權益總值 & " " & CStr(IIf(保證金回收餘額低於趴RB, "用%數=" & 保證金回收餘額低於趴, "用錢=" & 保證金回收餘額低於))
            ' The summary is logged only when its text differs from 上次保證金回收金額Log. A steady
            ' shortfall therefore logs once, and any change in balance, floor or equity logs
            ' again. The stored text is not cleared when margin recovers, so a later shortfall
            ' with exactly the same figures stays silent.
            If tmp <> 上次保證金回收金額Log Then
                Call writeLog(tmp, False)
                上次保證金回收金額Log = tmp
            End If

            '當買方口數扣賣方口數大於等於停買口數時，停止該邊的保證金回收下單
            If 保證金回收停買Call Then
                ' Absolute values are taken of each count, so signed and unsigned inputs give the
                ' same result. Example: Call buy 5 and sell 2 with 保證金回收停買Call口數 3 gives 5 - 2 =
                ' 3, which reaches 3, so Call orders stop. With buy 4 the surplus is 2, and Call
                ' orders go on.
                If (System.Math.Abs(Call買方口數) - System.Math.Abs(Call賣方口數)) >= 保證金回收停買Call口數 Then
                    停買Call = True
                End If
            End If
            If 保證金回收停買Put Then
                ' The Put side uses the same rule with its own lot threshold. The two sides are
                ' decided independently, so one can be stopped while the other keeps ordering.
                If (System.Math.Abs(Put買方口數) - System.Math.Abs(Put賣方口數)) >= 保證金回收停買Put口數 Then
                    停買Put = True
                End If
            End If
            ' This compares net sold lots (sell minus buy) between the sides, using the raw signed
            ' counts and taking the absolute gap. Example: Call sell 10 and buy 2 give 8; Put sell
            ' 7 and buy 1 give 6; the gap is 2. With 保證金回收雙方差距小口數 2 both sides may be ordered.
            ' With 1, only the side with more net sold is ordered.
            If (System.Math.Abs(Call賣方口數 - Call買方口數 - (Put賣方口數 - Put買方口數))) <= 保證金回收雙方差距小口數 Then
                可以雙邊同時下 = True
            End If
            ' In this mode the balance test and the net-sold comparison decide which slots run.
            ' The per-slot 尋找 flags used in the Else branch at the end are not read here.
            If 保證金回收智能下單 Then
                ' When the positions are balanced, all six slots are tried in order: Call大1 to 3,
                ' then Put大1 to 3. Each is gated only by its own interval and its side's stop
                ' flag, so one call can send up to six orders.
                If 可以雙邊同時下 Then
                    ' The slot runs once at least 保證金回收Call大1秒數 seconds have passed since
                    ' 委託時間_Call大1. Example: with a stamp of 10:00:00 and an interval of 30, it
                    ' runs again from 10:00:30.
                    If Now >= 保證金回收.委託時間_Call大1.AddSeconds(保證金回收Call大1秒數) Then
                        Dim acPoint As String    '符合大於Call大1點數的商品代碼
                        ' An empty result means no Call contract met the 保證金回收Call大1點數
                        ' requirement. Nothing is then sent and the stamp is left unchanged, so
                        ' the slot is tried again on the very next call.
                        acPoint = FindAboveOP("C", 保證金回收Call大1點數)
                        If acPoint <> "" Then
                            Dim order_string() As String
                            ' BSOP_M1 is given the contract, the level, the literal "B", the lots
                            ' and the price, and returns comma-separated order fields. Fields 0 to
                            ' 6 are forwarded to Order, and field 6 also serves as the Symbol key
                            ' for the volume check. A result with fewer than seven fields makes
                            ' the indexing throw.
                            order_string = Split(BSOP_M1(acPoint, 保證金回收Call大1檔位, "B", 保證金回收Call大1口數, 保證金回收Call大1價位), ",")
                            ' When the Call side is stopped, neither the order nor the stamp
                            ' update happens. The slot is then re-evaluated on every call instead
                            ' of waiting for its interval.
                            If 停買Call = False Then
                                ' AndAlso short-circuits, so Symbol is indexed only when the key
                                ' exists. A contract with no Symbol entry, or with traded volume
                                ' below 保證金回收不下總量低於, is skipped. Example: with a threshold of 100,
                                ' volume 80 logs the skip and volume 150 sends the order.
                                If Symbol.ContainsKey(order_string(6)) AndAlso Symbol(order_string(6)).成交量 >= 保證金回收不下總量低於 Then
                                    Call writeLog("保證金回收: 可用保證金=" & 可用保證金 & " 設定保證金餘額低於=" & 保證金回收餘額低於tmp & " 可以雙邊同時下=" & 可以雙邊同時下, True)
                                    Call writeLog("智能下單=" & 保證金回收智能下單 & " 庫存口數(C賣、C買、P賣、P買)=" & Call賣方口數 & "、" & Call買方口數 & "、" & Put賣方口數 & "、" & Put買方口數, True)
                                    Call writeLog("尋找CALL點數大於:" & 保證金回收Call大1點數 & " 商品代碼:" & acPoint & " 目前買價:" & Symbol(acPoint).買價, True)
                                    Call writeLog("檔位、口數、價位:" & 保證金回收Call大1檔位 & "、" & 保證金回收Call大1口數 & "、" & 保證金回收Call大1價位, True)
                                    ' The first argument is True when SimOrderCheckBox is
                                    ' unchecked. The last is a tag naming this slot, and each of
                                    ' the six slots passes a different tag.
                                    Call Order(SimOrderCheckBox.Checked = False, order_string(0), order_string(1), order_string(2), order_string(3), order_string(4), order_string(5), order_string(6), "保證金回收_Call大1")
                                Else
                                    ' A volume skip still uses up the interval, because the stamp
                                    ' below is set whether or not Order was called. A thin
                                    ' contract is looked at again only after the next interval.
                                    Call writeLog("保證金回收總量低於，略過此次下單", False)
                                End If
                                保證金回收.委託時間_Call大1 = CDate(Now.ToString("yyyy/MM/dd HH:mm:ss"))
                                ' The stamp just set goes through Now, then a yyyy/MM/dd HH:mm:ss
                                ' string, then CDate, which drops fractional seconds. The next
                                ' allowed time therefore falls on whole seconds.
                                Call writeLog("保證金回收.委託時間_Call大1 = " & 保證金回收.委託時間_Call大1, False)
                            End If
                        End If
                    End If
                    ' Call大2 repeats the Call大1 steps with its own points, level, lots, price and
                    ' interval fields. It has its own stamp, so the slots throttle independently.
                    If Now >= 保證金回收.委託時間_Call大2.AddSeconds(保證金回收Call大2秒數) Then
                        Dim acPoint As String    '符合大於Call大2點數的商品代碼
                        ' Each slot searches with its own point setting, so the Call slots may
                        ' each send an order in the same call.
                        acPoint = FindAboveOP("C", 保證金回收Call大2點數)
                        If acPoint <> "" Then
                            Dim order_string() As String
                            order_string = Split(BSOP_M1(acPoint, 保證金回收Call大2檔位, "B", 保證金回收Call大2口數, 保證金回收Call大2價位), ",")
                            If 停買Call = False Then
                                If Symbol.ContainsKey(order_string(6)) AndAlso Symbol(order_string(6)).成交量 >= 保證金回收不下總量低於 Then
                                    Call writeLog("保證金回收: 可用保證金=" & 可用保證金 & " 設定保證金餘額低於=" & 保證金回收餘額低於tmp & " 可以雙邊同時下=" & 可以雙邊同時下, True)
                                    Call writeLog("智能下單=" & 保證金回收智能下單 & " 庫存口數(C賣、C買、P賣、P買)=" & Call賣方口數 & "、" & Call買方口數 & "、" & Put賣方口數 & "、" & Put買方口數, True)
                                    Call writeLog("尋找CALL點數大於:" & 保證金回收Call大2點數 & " 商品代碼:" & acPoint & " 目前買價:" & Symbol(acPoint).買價, True)
                                    Call writeLog("檔位、口數、價位:" & 保證金回收Call大2檔位 & "、" & 保證金回收Call大2口數 & "、" & 保證金回收Call大2價位, True)
                                    Call Order(SimOrderCheckBox.Checked = False, order_string(0), order_string(1), order_string(2), order_string(3), order_string(4), order_string(5), order_string(6), "保證金回收_Call大2")
                                Else
                                    Call writeLog("保證金回收總量低於，略過此次下單", False)
                                End If
                                保證金回收.委託時間_Call大2 = CDate(Now.ToString("yyyy/MM/dd HH:mm:ss"))
                                Call writeLog("保證金回收.委託時間_Call大2 = " & 保證金回收.委託時間_Call大2, False)
                            End If
                        End If
                    End If
                    ' Call大3 is the last Call slot in this branch. It follows the same gates, and
                    ' an empty search result again leaves its stamp unchanged.
                    If Now >= 保證金回收.委託時間_Call大3.AddSeconds(保證金回收Call大3秒數) Then
                        Dim acPoint As String    '符合大於Call大3點數的商品代碼
                        acPoint = FindAboveOP("C", 保證金回收Call大3點數)
                        If acPoint <> "" Then
                            Dim order_string() As String
                            order_string = Split(BSOP_M1(acPoint, 保證金回收Call大3檔位, "B", 保證金回收Call大3口數, 保證金回收Call大3價位), ",")
                            If 停買Call = False Then
                                If Symbol.ContainsKey(order_string(6)) AndAlso Symbol(order_string(6)).成交量 >= 保證金回收不下總量低於 Then
                                    Call writeLog("保證金回收: 可用保證金=" & 可用保證金 & " 設定保證金餘額低於=" & 保證金回收餘額低於tmp & " 可以雙邊同時下=" & 可以雙邊同時下, True)
                                    Call writeLog("智能下單=" & 保證金回收智能下單 & " 庫存口數(C賣、C買、P賣、P買)=" & Call賣方口數 & "、" & Call買方口數 & "、" & Put賣方口數 & "、" & Put買方口數, True)
                                    Call writeLog("尋找CALL點數大於:" & 保證金回收Call大3點數 & " 商品代碼:" & acPoint & " 目前買價:" & Symbol(acPoint).買價, True)
                                    Call writeLog("檔位、口數、價位:" & 保證金回收Call大3檔位 & "、" & 保證金回收Call大3口數 & "、" & 保證金回收Call大3價位, True)
                                    Call Order(SimOrderCheckBox.Checked = False, order_string(0), order_string(1), order_string(2), order_string(3), order_string(4), order_string(5), order_string(6), "保證金回收_Call大3")
                                Else
                                    Call writeLog("保證金回收總量低於，略過此次下單", False)
                                End If
                                保證金回收.委託時間_Call大3 = CDate(Now.ToString("yyyy/MM/dd HH:mm:ss"))
                                Call writeLog("保證金回收.委託時間_Call大3 = " & 保證金回收.委託時間_Call大3, False)
                            End If
                        End If
                    End If
                    ' The Put slots search with "P" and are blocked by 停買Put instead of 停買Call.
                    ' Otherwise they mirror the Call slots, with their own stamps in 保證金回收.
                    If Now >= 保證金回收.委託時間_Put大1.AddSeconds(保證金回收Put大1秒數) Then
                        Dim acPoint As String    '符合大於Put大1點數的商品代碼
                        acPoint = FindAboveOP("P", 保證金回收Put大1點數)
                        If acPoint <> "" Then
                            Dim order_string() As String
                            order_string = Split(BSOP_M1(acPoint, 保證金回收Put大1檔位, "B", 保證金回收Put大1口數, 保證金回收Put大1價位), ",")
                            ' Only the Put stop applies here, so a stopped Call side does not keep
                            ' Put orders from going out.
                            If 停買Put = False Then
                                If Symbol.ContainsKey(order_string(6)) AndAlso Symbol(order_string(6)).成交量 >= 保證金回收不下總量低於 Then
                                    Call writeLog("保證金回收: 可用保證金=" & 可用保證金 & " 設定保證金餘額低於=" & 保證金回收餘額低於tmp & " 可以雙邊同時下=" & 可以雙邊同時下, True)
                                    Call writeLog("智能下單=" & 保證金回收智能下單 & " 庫存口數(C賣、C買、P賣、P買)=" & Call賣方口數 & "、" & Call買方口數 & "、" & Put賣方口數 & "、" & Put買方口數, True)
                                    Call writeLog("尋找PUT點數大於:" & 保證金回收Put大1點數 & " 商品代碼:" & acPoint & " 目前買價:" & Symbol(acPoint).買價, True)
                                    Call writeLog("檔位、口數、價位:" & 保證金回收Put大1檔位 & "、" & 保證金回收Put大1口數 & "、" & 保證金回收Put大1價位, True)
                                    Call Order(SimOrderCheckBox.Checked = False, order_string(0), order_string(1), order_string(2), order_string(3), order_string(4), order_string(5), order_string(6), "保證金回收_Put大1")
                                Else
                                    Call writeLog("保證金回收總量低於，略過此次下單", False)
                                End If
                                保證金回收.委託時間_Put大1 = CDate(Now.ToString("yyyy/MM/dd HH:mm:ss"))
                                Call writeLog("保證金回收.委託時間_Put大1 = " & 保證金回收.委託時間_Put大1, False)
                            End If
                        End If
                    End If
                    ' Put大2 runs on its own 保證金回收Put大2秒數 interval, independent of Put大1's stamp.
                    If Now >= 保證金回收.委託時間_Put大2.AddSeconds(保證金回收Put大2秒數) Then
                        Dim acPoint As String    '符合大於Put大2點數的商品代碼
                        acPoint = FindAboveOP("P", 保證金回收Put大2點數)
                        If acPoint <> "" Then
                            Dim order_string() As String
                            order_string = Split(BSOP_M1(acPoint, 保證金回收Put大2檔位, "B", 保證金回收Put大2口數, 保證金回收Put大2價位), ",")
                            If 停買Put = False Then
                                If Symbol.ContainsKey(order_string(6)) AndAlso Symbol(order_string(6)).成交量 >= 保證金回收不下總量低於 Then
                                    Call writeLog("保證金回收: 可用保證金=" & 可用保證金 & " 設定保證金餘額低於=" & 保證金回收餘額低於tmp & " 可以雙邊同時下=" & 可以雙邊同時下, True)
                                    Call writeLog("智能下單=" & 保證金回收智能下單 & " 庫存口數(C賣、C買、P賣、P買)=" & Call賣方口數 & "、" & Call買方口數 & "、" & Put賣方口數 & "、" & Put買方口數, True)
                                    Call writeLog("尋找PUT點數大於:" & 保證金回收Put大2點數 & " 商品代碼:" & acPoint & " 目前買價:" & Symbol(acPoint).買價, True)
                                    Call writeLog("檔位、口數、價位:" & 保證金回收Put大2檔位 & "、" & 保證金回收Put大2口數 & "、" & 保證金回收Put大2價位, True)
                                    Call Order(SimOrderCheckBox.Checked = False, order_string(0), order_string(1), order_string(2), order_string(3), order_string(4), order_string(5), order_string(6), "保證金回收_Put大2")
                                Else
                                    Call writeLog("保證金回收總量低於，略過此次下單", False)
                                End If
                                保證金回收.委託時間_Put大2 = CDate(Now.ToString("yyyy/MM/dd HH:mm:ss"))
                                Call writeLog("保證金回收.委託時間_Put大2 = " & 保證金回收.委託時間_Put大2, False)
                            End If
                        End If
                    End If
                    ' Put大3 is the final slot of the balanced branch. After it, the smart-mode
                    ' work for this call is done.
                    If Now >= 保證金回收.委託時間_Put大3.AddSeconds(保證金回收Put大3秒數) Then
                        Dim acPoint As String    '符合大於Put大3點數的商品代碼
                        acPoint = FindAboveOP("P", 保證金回收Put大3點數)
                        If acPoint <> "" Then
                            Dim order_string() As String
                            order_string = Split(BSOP_M1(acPoint, 保證金回收Put大3檔位, "B", 保證金回收Put大3口數, 保證金回收Put大3價位), ",")
                            If 停買Put = False Then
                                If Symbol.ContainsKey(order_string(6)) AndAlso Symbol(order_string(6)).成交量 >= 保證金回收不下總量低於 Then
                                    Call writeLog("保證金回收: 可用保證金=" & 可用保證金 & " 設定保證金餘額低於=" & 保證金回收餘額低於tmp & " 可以雙邊同時下=" & 可以雙邊同時下, True)
                                    Call writeLog("智能下單=" & 保證金回收智能下單 & " 庫存口數(C賣、C買、P賣、P買)=" & Call賣方口數 & "、" & Call買方口數 & "、" & Put賣方口數 & "、" & Put買方口數, True)
                                    Call writeLog("尋找PUT點數大於:" & 保證金回收Put大3點數 & " 商品代碼:" & acPoint & " 目前買價:" & Symbol(acPoint).買價, True)
                                    Call writeLog("檔位、口數、價位:" & 保證金回收Put大3檔位 & "、" & 保證金回收Put大3口數 & "、" & 保證金回收Put大3價位, True)
                                    Call Order(SimOrderCheckBox.Checked = False, order_string(0), order_string(1), order_string(2), order_string(3), order_string(4), order_string(5), order_string(6), "保證金回收_Put大3")
                                Else
                                    Call writeLog("保證金回收總量低於，略過此次下單", False)
                                End If
                                保證金回收.委託時間_Put大3 = CDate(Now.ToString("yyyy/MM/dd HH:mm:ss"))
                                ' A stamp logged here is what the next call compares against
                                ' 保證金回收Put大3秒數 for this slot.
                                Call writeLog("保證金回收.委託時間_Put大3 = " & 保證金回收.委託時間_Put大3, False)
                            End If
                        End If
                    End If
                Else        '當不能雙邊同時下時，只下淨賣方口數較多的一邊
                    ' When the positions are unbalanced, only one side is ordered: the one with
                    ' more net sold lots. The >= sends ties to Call. Example: Call net 8 against
                    ' Put net 5 runs the Call slots. Call 3 against Put 5 runs the Put slots. Both
                    ' at 4 runs the Call slots.
                    If Call賣方口數 - Call買方口數 >= Put賣方口數 - Put買方口數 Then '當Call淨賣方口數>=Put淨賣方口數時，只在Call這邊累加
                        ' These blocks read and write the same 保證金回收 stamps as the balanced
                        ' branch. Moving between branches across calls does not reset any
                        ' interval.
                        If Now >= 保證金回收.委託時間_Call大1.AddSeconds(保證金回收Call大1秒數) Then
                            Dim acPoint As String    '符合大於Call大1點數的商品代碼
                            acPoint = FindAboveOP("C", 保證金回收Call大1點數)
                            If acPoint <> "" Then
                                Dim order_string() As String
                                order_string = Split(BSOP_M1(acPoint, 保證金回收Call大1檔位, "B", 保證金回收Call大1口數, 保證金回收Call大1價位), ",")
                                ' Even on the chosen side, 停買Call can block all three slots. The
                                ' Put side is not tried instead during this call.
                                If 停買Call = False Then
                                    If Symbol.ContainsKey(order_string(6)) AndAlso Symbol(order_string(6)).成交量 >= 保證金回收不下總量低於 Then
                                        Call writeLog("保證金回收: 可用保證金=" & 可用保證金 & " 設定保證金餘額低於=" & 保證金回收餘額低於tmp & " 可以雙邊同時下=" & 可以雙邊同時下, True)
                                        Call writeLog("智能下單=" & 保證金回收智能下單 & " 庫存口數(C賣、C買、P賣、P買)=" & Call賣方口數 & "、" & Call買方口數 & "、" & Put賣方口數 & "、" & Put買方口數, True)
                                        Call writeLog("尋找CALL點數大於:" & 保證金回收Call大1點數 & " 商品代碼:" & acPoint & " 目前買價:" & Symbol(acPoint).買價, True)
                                        Call writeLog("檔位、口數、價位:" & 保證金回收Call大1檔位 & "、" & 保證金回收Call大1口數 & "、" & 保證金回收Call大1價位, True)
                                        Call Order(SimOrderCheckBox.Checked = False, order_string(0), order_string(1), order_string(2), order_string(3), order_string(4), order_string(5), order_string(6), "保證金回收_Call大1")
                                    Else
                                        Call writeLog("保證金回收總量低於，略過此次下單", False)
                                    End If
                                    保證金回收.委託時間_Call大1 = CDate(Now.ToString("yyyy/MM/dd HH:mm:ss"))
                                    Call writeLog("保證金回收.委託時間_Call大1 = " & 保證金回收.委託時間_Call大1, False)
                                End If
                            End If
                        End If
                        ' Call大2 on the chosen Call side follows the same interval, search, stop
                        ' and volume gates as in the balanced branch.
                        If Now >= 保證金回收.委託時間_Call大2.AddSeconds(保證金回收Call大2秒數) Then
                            Dim acPoint As String    '符合大於Call大2點數的商品代碼
                            acPoint = FindAboveOP("C", 保證金回收Call大2點數)
                            If acPoint <> "" Then
                                Dim order_string() As String
                                order_string = Split(BSOP_M1(acPoint, 保證金回收Call大2檔位, "B", 保證金回收Call大2口數, 保證金回收Call大2價位), ",")
                                If 停買Call = False Then
                                    If Symbol.ContainsKey(order_string(6)) AndAlso Symbol(order_string(6)).成交量 >= 保證金回收不下總量低於 Then
                                        Call writeLog("保證金回收: 可用保證金=" & 可用保證金 & " 設定保證金餘額低於=" & 保證金回收餘額低於tmp & " 可以雙邊同時下=" & 可以雙邊同時下, True)
                                        Call writeLog("智能下單=" & 保證金回收智能下單 & " 庫存口數(C賣、C買、P賣、P買)=" & Call賣方口數 & "、" & Call買方口數 & "、" & Put賣方口數 & "、" & Put買方口數, True)
                                        Call writeLog("尋找CALL點數大於:" & 保證金回收Call大2點數 & " 商品代碼:" & acPoint & " 目前買價:" & Symbol(acPoint).買價, True)
                                        Call writeLog("檔位、口數、價位:" & 保證金回收Call大2檔位 & "、" & 保證金回收Call大2口數 & "、" & 保證金回收Call大2價位, True)
                                        Call Order(SimOrderCheckBox.Checked = False, order_string(0), order_string(1), order_string(2), order_string(3), order_string(4), order_string(5), order_string(6), "保證金回收_Call大2")
                                    Else
                                        Call writeLog("保證金回收總量低於，略過此次下單", False)
                                    End If
                                    保證金回收.委託時間_Call大2 = CDate(Now.ToString("yyyy/MM/dd HH:mm:ss"))
                                    Call writeLog("保證金回收.委託時間_Call大2 = " & 保證金回收.委託時間_Call大2, False)
                                End If
                            End If
                        End If
                        ' Call大3 closes the Call-only path. The Put slots are untouched in this
                        ' call even if their intervals have passed.
                        If Now >= 保證金回收.委託時間_Call大3.AddSeconds(保證金回收Call大3秒數) Then
                            Dim acPoint As String    '符合大於Call大3點數的商品代碼
                            acPoint = FindAboveOP("C", 保證金回收Call大3點數)
                            If acPoint <> "" Then
                                Dim order_string() As String
                                order_string = Split(BSOP_M1(acPoint, 保證金回收Call大3檔位, "B", 保證金回收Call大3口數, 保證金回收Call大3價位), ",")
                                If 停買Call = False Then
                                    If Symbol.ContainsKey(order_string(6)) AndAlso Symbol(order_string(6)).成交量 >= 保證金回收不下總量低於 Then
                                        Call writeLog("保證金回收: 可用保證金=" & 可用保證金 & " 設定保證金餘額低於=" & 保證金回收餘額低於tmp & " 可以雙邊同時下=" & 可以雙邊同時下, True)
                                        Call writeLog("智能下單=" & 保證金回收智能下單 & " 庫存口數(C賣、C買、P賣、P買)=" & Call賣方口數 & "、" & Call買方口數 & "、" & Put賣方口數 & "、" & Put買方口數, True)
                                        Call writeLog("尋找CALL點數大於:" & 保證金回收Call大3點數 & " 商品代碼:" & acPoint & " 目前買價:" & Symbol(acPoint).買價, True)
                                        Call writeLog("檔位、口數、價位:" & 保證金回收Call大3檔位 & "、" & 保證金回收Call大3口數 & "、" & 保證金回收Call大3價位, True)
                                        Call Order(SimOrderCheckBox.Checked = False, order_string(0), order_string(1), order_string(2), order_string(3), order_string(4), order_string(5), order_string(6), "保證金回收_Call大3")
                                    Else
                                        Call writeLog("保證金回收總量低於，略過此次下單", False)
                                    End If
                                    保證金回收.委託時間_Call大3 = CDate(Now.ToString("yyyy/MM/dd HH:mm:ss"))
                                    Call writeLog("保證金回收.委託時間_Call大3 = " & 保證金回收.委託時間_Call大3, False)
                                End If
                            End If
                        End If
                    Else    '當Call淨賣方口數<Put淨賣方口數時，只在Put這邊累加
                        ' This path is reached only when Put net sold is strictly greater than
                        ' Call net sold. Only the three Put slots are considered.
                        If Now >= 保證金回收.委託時間_Put大1.AddSeconds(保證金回收Put大1秒數) Then
                            Dim acPoint As String    '符合大於Put大1點數的商品代碼
                            acPoint = FindAboveOP("P", 保證金回收Put大1點數)
                            If acPoint <> "" Then
                                Dim order_string() As String
                                order_string = Split(BSOP_M1(acPoint, 保證金回收Put大1檔位, "B", 保證金回收Put大1口數, 保證金回收Put大1價位), ",")
                                ' 停買Put can block every slot on this path, and then nothing is
                                ' ordered during this call.
                                If 停買Put = False Then
                                    If Symbol.ContainsKey(order_string(6)) AndAlso Symbol(order_string(6)).成交量 >= 保證金回收不下總量低於 Then
                                        Call writeLog("保證金回收: 可用保證金=" & 可用保證金 & " 設定保證金餘額低於=" & 保證金回收餘額低於tmp & " 可以雙邊同時下=" & 可以雙邊同時下, True)
                                        Call writeLog("智能下單=" & 保證金回收智能下單 & " 庫存口數(C賣、C買、P賣、P買)=" & Call賣方口數 & "、" & Call買方口數 & "、" & Put賣方口數 & "、" & Put買方口數, True)
                                        Call writeLog("尋找PUT點數大於:" & 保證金回收Put大1點數 & " 商品代碼:" & acPoint & " 目前買價:" & Symbol(acPoint).買價, True)
                                        Call writeLog("檔位、口數、價位:" & 保證金回收Put大1檔位 & "、" & 保證金回收Put大1口數 & "、" & 保證金回收Put大1價位, True)
                                        Call Order(SimOrderCheckBox.Checked = False, order_string(0), order_string(1), order_string(2), order_string(3), order_string(4), order_string(5), order_string(6), "保證金回收_Put大1")
                                    Else
                                        Call writeLog("保證金回收總量低於，略過此次下單", False)
                                    End If
                                    保證金回收.委託時間_Put大1 = CDate(Now.ToString("yyyy/MM/dd HH:mm:ss"))
                                    Call writeLog("保證金回收.委託時間_Put大1 = " & 保證金回收.委託時間_Put大1, False)
                                End If
                            End If
                        End If
                        ' Put大2 on the Put-only path shares its stamp with the balanced branch's
                        ' Put大2 block.
                        If Now >= 保證金回收.委託時間_Put大2.AddSeconds(保證金回收Put大2秒數) Then
                            Dim acPoint As String    '符合大於Put大2點數的商品代碼
                            acPoint = FindAboveOP("P", 保證金回收Put大2點數)
                            If acPoint <> "" Then
                                Dim order_string() As String
                                order_string = Split(BSOP_M1(acPoint, 保證金回收Put大2檔位, "B", 保證金回收Put大2口數, 保證金回收Put大2價位), ",")
                                If 停買Put = False Then
                                    If Symbol.ContainsKey(order_string(6)) AndAlso Symbol(order_string(6)).成交量 >= 保證金回收不下總量低於 Then
                                        Call writeLog("保證金回收: 可用保證金=" & 可用保證金 & " 設定保證金餘額低於=" & 保證金回收餘額低於tmp & " 可以雙邊同時下=" & 可以雙邊同時下, True)
                                        Call writeLog("智能下單=" & 保證金回收智能下單 & " 庫存口數(C賣、C買、P賣、P買)=" & Call賣方口數 & "、" & Call買方口數 & "、" & Put賣方口數 & "、" & Put買方口數, True)
                                        Call writeLog("尋找PUT點數大於:" & 保證金回收Put大2點數 & " 商品代碼:" & acPoint & " 目前買價:" & Symbol(acPoint).買價, True)
                                        Call writeLog("檔位、口數、價位:" & 保證金回收Put大2檔位 & "、" & 保證金回收Put大2口數 & "、" & 保證金回收Put大2價位, True)
                                        Call Order(SimOrderCheckBox.Checked = False, order_string(0), order_string(1), order_string(2), order_string(3), order_string(4), order_string(5), order_string(6), "保證金回收_Put大2")
                                    Else
                                        Call writeLog("保證金回收總量低於，略過此次下單", False)
                                    End If
                                    保證金回收.委託時間_Put大2 = CDate(Now.ToString("yyyy/MM/dd HH:mm:ss"))
                                    Call writeLog("保證金回收.委託時間_Put大2 = " & 保證金回收.委託時間_Put大2, False)
                                End If
                            End If
                        End If
                        ' Put大3 is the last slot of the unbalanced Put path.
                        If Now >= 保證金回收.委託時間_Put大3.AddSeconds(保證金回收Put大3秒數) Then
                            Dim acPoint As String    '符合大於Put大3點數的商品代碼
                            acPoint = FindAboveOP("P", 保證金回收Put大3點數)
                            If acPoint <> "" Then
                                Dim order_string() As String
                                order_string = Split(BSOP_M1(acPoint, 保證金回收Put大3檔位, "B", 保證金回收Put大3口數, 保證金回收Put大3價位), ",")
                                If 停買Put = False Then
                                    If Symbol.ContainsKey(order_string(6)) AndAlso Symbol(order_string(6)).成交量 >= 保證金回收不下總量低於 Then
                                        Call writeLog("保證金回收: 可用保證金=" & 可用保證金 & " 設定保證金餘額低於=" & 保證金回收餘額低於tmp & " 可以雙邊同時下=" & 可以雙邊同時下, True)
                                        Call writeLog("智能下單=" & 保證金回收智能下單 & " 庫存口數(C賣、C買、P賣、P買)=" & Call賣方口數 & "、" & Call買方口數 & "、" & Put賣方口數 & "、" & Put買方口數, True)
                                        Call writeLog("尋找PUT點數大於:" & 保證金回收Put大3點數 & " 商品代碼:" & acPoint & " 目前買價:" & Symbol(acPoint).買價, True)
                                        Call writeLog("檔位、口數、價位:" & 保證金回收Put大3檔位 & "、" & 保證金回收Put大3口數 & "、" & 保證金回收Put大3價位, True)
                                        Call Order(SimOrderCheckBox.Checked = False, order_string(0), order_string(1), order_string(2), order_string(3), order_string(4), order_string(5), order_string(6), "保證金回收_Put大3")
                                    Else
                                        Call writeLog("保證金回收總量低於，略過此次下單", False)
                                    End If
                                    保證金回收.委託時間_Put大3 = CDate(Now.ToString("yyyy/MM/dd HH:mm:ss"))
                                    ' As in every slot, this stamp is written only after a search
                                    ' hit with the side not stopped.
                                    Call writeLog("保證金回收.委託時間_Put大3 = " & 保證金回收.委託時間_Put大3, False)
                                End If
                            End If
                        End If
                    End If
                End If
            Else
                ' When smart ordering is off, each slot runs only if its own 尋找 flag is on. There
                ' is no balance test or side choice, so any mix of the six slots can fire in one
                ' call.
                If 保證金回收Call大1尋找 AndAlso Now >= 保證金回收.委託時間_Call大1.AddSeconds(保證金回收Call大1秒數) Then
                    Dim acPoint As String    '符合大於Call大1點數的商品代碼
                    acPoint = FindAboveOP("C", 保證金回收Call大1點數)
                    If acPoint <> "" Then
                        Dim order_string() As String
                        order_string = Split(BSOP_M1(acPoint, 保證金回收Call大1檔位, "B", 保證金回收Call大1口數, 保證金回收Call大1價位), ",")
                        ' The stop-buy limit still applies in this mode, so a large Call buy
                        ' surplus blocks Call orders even when the 尋找 flags are on.
                        If 停買Call = False Then
                            If Symbol.ContainsKey(order_string(6)) AndAlso Symbol(order_string(6)).成交量 >= 保證金回收不下總量低於 Then
                                Call writeLog("保證金回收: 可用保證金=" & 可用保證金 & " 設定保證金餘額低於=" & 保證金回收餘額低於tmp & " 可以雙邊同時下=" & 可以雙邊同時下, True)
                                Call writeLog("智能下單=" & 保證金回收智能下單 & " 庫存口數(C賣、C買、P賣、P買)=" & Call賣方口數 & "、" & Call買方口數 & "、" & Put賣方口數 & "、" & Put買方口數, True)
                                Call writeLog("尋找CALL點數大於:" & 保證金回收Call大1點數 & " 商品代碼:" & acPoint & " 目前買價:" & Symbol(acPoint).買價, True)
                                Call writeLog("檔位、口數、價位:" & 保證金回收Call大1檔位 & "、" & 保證金回收Call大1口數 & "、" & 保證金回收Call大1價位, True)
                                Call Order(SimOrderCheckBox.Checked = False, order_string(0), order_string(1), order_string(2), order_string(3), order_string(4), order_string(5), order_string(6), "保證金回收_Call大1")
                            Else
                                Call writeLog("保證金回收總量低於，略過此次下單", False)
                            End If
                            保證金回收.委託時間_Call大1 = CDate(Now.ToString("yyyy/MM/dd HH:mm:ss"))
                            Call writeLog("保證金回收.委託時間_Call大1 = " & 保證金回收.委託時間_Call大1, False)
                        End If
                    End If
                End If
                ' Call大2 needs both 保證金回收Call大2尋找 and its interval. Because AndAlso
                ' short-circuits, a disabled slot never reads its stamp or calls FindAboveOP.
                If 保證金回收Call大2尋找 AndAlso Now >= 保證金回收.委託時間_Call大2.AddSeconds(保證金回收Call大2秒數) Then
                    Dim acPoint As String    '符合大於Call大2點數的商品代碼
                    acPoint = FindAboveOP("C", 保證金回收Call大2點數)
                    If acPoint <> "" Then
                        Dim order_string() As String
                        order_string = Split(BSOP_M1(acPoint, 保證金回收Call大2檔位, "B", 保證金回收Call大2口數, 保證金回收Call大2價位), ",")
                        If 停買Call = False Then
                            If Symbol.ContainsKey(order_string(6)) AndAlso Symbol(order_string(6)).成交量 >= 保證金回收不下總量低於 Then
                                Call writeLog("保證金回收: 可用保證金=" & 可用保證金 & " 設定保證金餘額低於=" & 保證金回收餘額低於tmp & " 可以雙邊同時下=" & 可以雙邊同時下, True)
                                Call writeLog("智能下單=" & 保證金回收智能下單 & " 庫存口數(C賣、C買、P賣、P買)=" & Call賣方口數 & "、" & Call買方口數 & "、" & Put賣方口數 & "、" & Put買方口數, True)
                                Call writeLog("尋找CALL點數大於:" & 保證金回收Call大2點數 & " 商品代碼:" & acPoint & " 目前買價:" & Symbol(acPoint).買價, True)
                                Call writeLog("檔位、口數、價位:" & 保證金回收Call大2檔位 & "、" & 保證金回收Call大2口數 & "、" & 保證金回收Call大2價位, True)
                                Call Order(SimOrderCheckBox.Checked = False, order_string(0), order_string(1), order_string(2), order_string(3), order_string(4), order_string(5), order_string(6), "保證金回收_Call大2")
                            Else
                                Call writeLog("保證金回收總量低於，略過此次下單", False)
                            End If
                            保證金回收.委託時間_Call大2 = CDate(Now.ToString("yyyy/MM/dd HH:mm:ss"))
                            Call writeLog("保證金回收.委託時間_Call大2 = " & 保證金回收.委託時間_Call大2, False)
                        End If
                    End If
                End If
                ' Call大3 follows the same flag-and-interval gate. Its stamp is shared with the
                ' smart-mode blocks, so switching modes keeps the timing.
                If 保證金回收Call大3尋找 AndAlso Now >= 保證金回收.委託時間_Call大3.AddSeconds(保證金回收Call大3秒數) Then
                    Dim acPoint As String    '符合大於Call大3點數的商品代碼
                    acPoint = FindAboveOP("C", 保證金回收Call大3點數)
                    If acPoint <> "" Then
                        Dim order_string() As String
                        order_string = Split(BSOP_M1(acPoint, 保證金回收Call大3檔位, "B", 保證金回收Call大3口數, 保證金回收Call大3價位), ",")
                        If 停買Call = False Then
                            If Symbol.ContainsKey(order_string(6)) AndAlso Symbol(order_string(6)).成交量 >= 保證金回收不下總量低於 Then
                                Call writeLog("保證金回收: 可用保證金=" & 可用保證金 & " 設定保證金餘額低於=" & 保證金回收餘額低於tmp & " 可以雙邊同時下=" & 可以雙邊同時下, True)
                                Call writeLog("智能下單=" & 保證金回收智能下單 & " 庫存口數(C賣、C買、P賣、P買)=" & Call賣方口數 & "、" & Call買方口數 & "、" & Put賣方口數 & "、" & Put買方口數, True)
                                Call writeLog("尋找CALL點數大於:" & 保證金回收Call大3點數 & " 商品代碼:" & acPoint & " 目前買價:" & Symbol(acPoint).買價, True)
                                Call writeLog("檔位、口數、價位:" & 保證金回收Call大3檔位 & "、" & 保證金回收Call大3口數 & "、" & 保證金回收Call大3價位, True)
                                Call Order(SimOrderCheckBox.Checked = False, order_string(0), order_string(1), order_string(2), order_string(3), order_string(4), order_string(5), order_string(6), "保證金回收_Call大3")
                            Else
                                Call writeLog("保證金回收總量低於，略過此次下單", False)
                            End If
                            保證金回收.委託時間_Call大3 = CDate(Now.ToString("yyyy/MM/dd HH:mm:ss"))
                            Call writeLog("保證金回收.委託時間_Call大3 = " & 保證金回收.委託時間_Call大3, False)
                        End If
                    End If
                End If
                ' The Put slots in this mode check 停買Put and search with "P". Apart from that they
                ' match the Call slots above.
                If 保證金回收Put大1尋找 AndAlso Now >= 保證金回收.委託時間_Put大1.AddSeconds(保證金回收Put大1秒數) Then
                    Dim acPoint As String    '符合大於Put大1點數的商品代碼
                    acPoint = FindAboveOP("P", 保證金回收Put大1點數)
                    If acPoint <> "" Then
                        Dim order_string() As String
                        order_string = Split(BSOP_M1(acPoint, 保證金回收Put大1檔位, "B", 保證金回收Put大1口數, 保證金回收Put大1價位), ",")
                        If 停買Put = False Then
                            If Symbol.ContainsKey(order_string(6)) AndAlso Symbol(order_string(6)).成交量 >= 保證金回收不下總量低於 Then
                                Call writeLog("保證金回收: 可用保證金=" & 可用保證金 & " 設定保證金餘額低於=" & 保證金回收餘額低於tmp & " 可以雙邊同時下=" & 可以雙邊同時下, True)
                                Call writeLog("智能下單=" & 保證金回收智能下單 & " 庫存口數(C賣、C買、P賣、P買)=" & Call賣方口數 & "、" & Call買方口數 & "、" & Put賣方口數 & "、" & Put買方口數, True)
                                Call writeLog("尋找PUT點數大於:" & 保證金回收Put大1點數 & " 商品代碼:" & acPoint & " 目前買價:" & Symbol(acPoint).買價, True)
                                Call writeLog("檔位、口數、價位:" & 保證金回收Put大1檔位 & "、" & 保證金回收Put大1口數 & "、" & 保證金回收Put大1價位, True)
                                Call Order(SimOrderCheckBox.Checked = False, order_string(0), order_string(1), order_string(2), order_string(3), order_string(4), order_string(5), order_string(6), "保證金回收_Put大1")
                            Else
                                Call writeLog("保證金回收總量低於，略過此次下單", False)
                            End If
                            保證金回收.委託時間_Put大1 = CDate(Now.ToString("yyyy/MM/dd HH:mm:ss"))
                            Call writeLog("保證金回收.委託時間_Put大1 = " & 保證金回收.委託時間_Put大1, False)
                        End If
                    End If
                End If
                ' Put大2 needs both 保證金回收Put大2尋找 and its interval before it searches.
                If 保證金回收Put大2尋找 AndAlso Now >= 保證金回收.委託時間_Put大2.AddSeconds(保證金回收Put大2秒數) Then
                    Dim acPoint As String    '符合大於Put大2點數的商品代碼
                    acPoint = FindAboveOP("P", 保證金回收Put大2點數)
                    If acPoint <> "" Then
                        Dim order_string() As String
                        order_string = Split(BSOP_M1(acPoint, 保證金回收Put大2檔位, "B", 保證金回收Put大2口數, 保證金回收Put大2價位), ",")
                        If 停買Put = False Then
                            If Symbol.ContainsKey(order_string(6)) AndAlso Symbol(order_string(6)).成交量 >= 保證金回收不下總量低於 Then
                                Call writeLog("保證金回收: 可用保證金=" & 可用保證金 & " 設定保證金餘額低於=" & 保證金回收餘額低於tmp & " 可以雙邊同時下=" & 可以雙邊同時下, True)
                                Call writeLog("智能下單=" & 保證金回收智能下單 & " 庫存口數(C賣、C買、P賣、P買)=" & Call賣方口數 & "、" & Call買方口數 & "、" & Put賣方口數 & "、" & Put買方口數, True)
                                Call writeLog("尋找PUT點數大於:" & 保證金回收Put大2點數 & " 商品代碼:" & acPoint & " 目前買價:" & Symbol(acPoint).買價, True)
                                Call writeLog("檔位、口數、價位:" & 保證金回收Put大2檔位 & "、" & 保證金回收Put大2口數 & "、" & 保證金回收Put大2價位, True)
                                Call Order(SimOrderCheckBox.Checked = False, order_string(0), order_string(1), order_string(2), order_string(3), order_string(4), order_string(5), order_string(6), "保證金回收_Put大2")
                            Else
                                Call writeLog("保證金回收總量低於，略過此次下單", False)
                            End If
                            保證金回收.委託時間_Put大2 = CDate(Now.ToString("yyyy/MM/dd HH:mm:ss"))
                            Call writeLog("保證金回收.委託時間_Put大2 = " & 保證金回收.委託時間_Put大2, False)
                        End If
                    End If
                End If
                ' Put大3 is the last slot of the routine. Once it is done, the call ends with any
                ' orders sent and stamps updated.
                If 保證金回收Put大3尋找 AndAlso Now >= 保證金回收.委託時間_Put大3.AddSeconds(保證金回收Put大3秒數) Then
                    Dim acPoint As String    '符合大於Put大3點數的商品代碼
                    acPoint = FindAboveOP("P", 保證金回收Put大3點數)
                    If acPoint <> "" Then
                        Dim order_string() As String
                        order_string = Split(BSOP_M1(acPoint, 保證金回收Put大3檔位, "B", 保證金回收Put大3口數, 保證金回收Put大3價位), ",")
                        If 停買Put = False Then
                            If Symbol.ContainsKey(order_string(6)) AndAlso Symbol(order_string(6)).成交量 >= 保證金回收不下總量低於 Then
                                Call writeLog("保證金回收: 可用保證金=" & 可用保證金 & " 設定保證金餘額低於=" & 保證金回收餘額低於tmp & " 可以雙邊同時下=" & 可以雙邊同時下, True)
                                Call writeLog("智能下單=" & 保證金回收智能下單 & " 庫存口數(C賣、C買、P賣、P買)=" & Call賣方口數 & "、" & Call買方口數 & "、" & Put賣方口數 & "、" & Put買方口數, True)
                                Call writeLog("尋找PUT點數大於:" & 保證金回收Put大3點數 & " 商品代碼:" & acPoint & " 目前買價:" & Symbol(acPoint).買價, True)
                                Call writeLog("檔位、口數、價位:" & 保證金回收Put大3檔位 & "、" & 保證金回收Put大3口數 & "、" & 保證金回收Put大3價位, True)
                                Call Order(SimOrderCheckBox.Checked = False, order_string(0), order_string(1), order_string(2), order_string(3), order_string(4), order_string(5), order_string(6), "保證金回收_Put大3")
                            Else
                                Call writeLog("保證金回收總量低於，略過此次下單", False)
                            End If
                            保證金回收.委託時間_Put大3 = CDate(Now.ToString("yyyy/MM/dd HH:mm:ss"))
                            ' This logged stamp is the base for Put大3's next interval in either
                            ' mode.
                            Call writeLog("保證金回收.委託時間_Put大3 = " & 保證金回收.委託時間_Put大3, False)
                        End If
                    End If
                End If
            End If
        End If
    End Sub
End Class
