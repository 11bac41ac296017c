' Checks a call-side ratio against one of three configurable bands and, when it falls outside the
' band, places option orders to pull it back. Each band slot (index 1–3) has its own limits, lot
' counts, strike steps, prices and last-order timestamp, and the timestamp lives in the shared
' CP比值平衡法 object. Orders are throttled by that timestamp. In AI mode the lot counts come from a
' target ratio and each option's mid price; otherwise fixed lot counts are used. The sell leg
' switches to a buy when margin or the investment limit is short. BSOP_CP1 turns each leg into a
' comma-separated order string, Order submits it, and every submitted order restamps the slot's
' time.
Imports Telegram.Bot
Imports QuoteCom.SKCOMLib
Imports TradeCom.ORGLib
Imports System.Data.SqlClient
Imports Google.Apis.Sheets.v4
Imports Google.Apis.Sheets.v4.Data
Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Util.Store
Imports Google.Apis.Services
Imports Telegram.Bot.Args
Imports Telegram.Bot.Types
Imports Telegram.Bot.Types.Enums
Imports Telegram.Bot.Types.ReplyMarkups
Imports System.Management
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True whenever 買权比例 is outside the selected band, even if throttling or zero lot
    ''' counts meant no order was sent. It returns False when the ratio is inside the band, and also
    ''' when the strategy is shut down for margin with both 點數C and 點數P negative. 點數C and 點數P are
    ''' the call and put values used in the AI ratio formulas, and AI智能 chooses between computed and
    ''' fixed lot counts.
    ''' </summary>
    Function CP比值平衡法判斷fun(ByVal 買權比例 As Decimal, ByVal index As Integer, ByVal AI智能 As Boolean, ByVal 點數C As Double, ByVal 點數P As Double) As Boolean
        Dim 函式執行 As Boolean = False
        ' Starts from slot 1's time so an index outside 1–3 still has a timestamp; in that case
        ' the bounds and lot counts below stay 0 and the strings stay empty.
        Dim 委託時間不介於1 As DateTime = CP比值平衡法.委託時間_不介於1
        Dim 檔位1 As String = "", 檔位2 As String = "", 民價1 As String = "", 民價2 As String = ""
        Dim LogTitle As String = ""
        ' These smart-strike settings are shared by all slots and passed unchanged to every
        ' BSOP_CP1 call below.
        Dim 智能移檔 As Boolean = CP比值平衡法智能移檔, 智能下限 As Integer = CP比值平衡法智能下限, 智能上限 As Integer = CP比值平衡法智能上限, 智能口數 As Integer = CP比值平衡法智能口數, 不下總需低於 As Integer = CP比值平衡法不下總量低於
        ' Target call ratios for AI sizing: AIDown is used when the ratio is below the band and
        ' AIUP when it is above.
        Dim AIDown As Double = CP比值平衡法AI智能下限, AIUP As Double = CP比值平衡法AI智能上限

        Dim 不介於下限 As Double, 不介於上限 As Double
        Dim 不介於口數a As Integer, 不介於口數b As Integer, 優先平價內 As Boolean
        ' Copies the chosen slot's settings into locals, so the rest of the function reads the
        ' same code path for all three slots. Only the timestamp writes further down must name the
        ' slot explicitly.
        If index = 1 Then
            委託時間不介於1 = CP比值平衡法.委託時間_不介於1
            不介於下限 = CP比值平衡法不介於1下限
            不介於上限 = CP比值平衡法不介於1上限
            不介於口數a = CP比值平衡法不介於1口數a
            不介於口數b = CP比值平衡法不介於1口數b
            檔位1 = CP比值平衡法不介於1檔位a
            檔位2 = CP比值平衡法不介於1檔位b
            民價1 = CP比值平衡法不介於1價位a
            民價2 = CP比值平衡法不介於1價位b
            優先平價內 = CP比值平衡法不介於1優先平價內
            LogTitle = "CP比值平衡法_不介於1"
        ElseIf index = 2 Then
            委託時間不介於1 = CP比值平衡法.委託時間_不介於2
            不介於下限 = CP比值平衡法不介於2下限
            不介於上限 = CP比值平衡法不介於2上限
            不介於口數a = CP比值平衡法不介於2口數a
            不介於口數b = CP比值平衡法不介於2口數b
            檔位1 = CP比值平衡法不介於2檔位a
            檔位2 = CP比值平衡法不介於2檔位b
            民價1 = CP比值平衡法不介於2價位a
            民價2 = CP比值平衡法不介於2價位b
            優先平價內 = CP比值平衡法不介於2優先平價內
            LogTitle = "CP比值平衡法_不介於2"
        ElseIf index = 3 Then
            委託時間不介於1 = CP比值平衡法.委託時間_不介於3
            不介於下限 = CP比值平衡法不介於3下限
            不介於上限 = CP比值平衡法不介於3上限
            不介於口數a = CP比值平衡法不介於3口數a
            不介於口數b = CP比值平衡法不介於3口數b
            檔位1 = CP比值平衡法不介於3檔位a
            檔位2 = CP比值平衡法不介於3檔位b
            民價1 = CP比值平衡法不介於3價位a
            民價2 = CP比值平衡法不介於3價位b
            優先平價內 = CP比值平衡法不介於3優先平價內
            LogTitle = "CP比值平衡法_不介於3"
        End If

        ' Uses the simulated account when 虛擬checkbox is off-less, otherwise the real one. IIf
        ' evaluates both account fields before picking one.
        Dim 可動用金額 As Double = IIf(虛擬checkbox = False, 實際帳務.可動用金額, 虛擬帳務.可動用金額)
        Dim 權益總值 As Double = IIf(虛擬checkbox = False, 實際帳務.權益總值, 虛擬帳務.權益總值)
        Dim 保證不足錢 As Integer = CP比值平衡法保證金不足錢
        If CP比值平衡法保證金不足錢RB = True Then
            保證不足錢 = CP比值平衡法保證金不足錢
        ElseIf CP比值平衡法保證金不足趴RB = True Then
            保證不足錢 = CP比值平衡法保證金不足趴 * 0.01 * 權益總值  '以權益總值計算
        End If


        ' Ratio below the lower bound: the calls need more weight, so the legs are sell call (side
        ' a, 檔位1/民價1) and buy put (side b, 檔位2/民價2).
        If 買權比例 < 不介於下限 Then
            函式執行 = True
            ' Throttle: nothing happens until CP比值平衡法下單間距秒數 has passed since the slot's last
            ' order.
            If Now >= 委託時間不介於1.AddSeconds(CP比值平衡法下單間距秒數) Then
                ' If three or more intervals have passed, the slot is not traded now. Instead its
                ' time is backdated so the next check comes 3 seconds later. For example, with an
                ' interval of 10 s, a last order at t=0 and now at t=40, the time is set to t=33,
                ' and the slot becomes eligible again at t=43.
                If Now > 委託時間不介於1.AddSeconds(CP比值平衡法下單間距秒數 * 3) Then  '上筆有單成交則超過3次判斷才延展
                    If index = 1 Then
                        CP比值平衡法.委託時間_不介於1 = Now.AddSeconds(-(CP比值平衡法下單間距秒數 - 3))
                    ElseIf index = 2 Then
                        CP比值平衡法.委託時間_不介於2 = Now.AddSeconds(-(CP比值平衡法下單間距秒數 - 3))
                    ElseIf index = 3 Then
                        CP比值平衡法.委託時間_不介於3 = Now.AddSeconds(-(CP比值平衡法下單間距秒數 - 3))
                    End If
                    writeLog("CP比值平衡法(AI)不介於" & index.ToString & " 超過 " & (CP比值平衡法下單間距秒數 * 3) & " 秒未符合下單，上次下單時間=" & 委託時間不介於1 & "，3秒後二次判斷", False)
                    ' Returns True without ordering, so the out-of-band state is reported but a
                    ' fresh second check is required before any order is sent.
                    Return 函式執行
                End If

                ' AI mode: both legs are built first so their symbols (field 6) are known for
                ' mid-price lookups. Their quantity field (field 1) is then overwritten with
                ' computed lot counts.
                If AI智能 = True Then  'CP比值平衡法
                    Dim BsOpStr As String, OrderStr() As String
                    Dim BsOpStr2 As String, OrderStr2() As String
                    BsOpStr = BSOP_CP1("S", "C", 檔位1, 民價1, 不介於口數a, CP比值平衡法新賣點數小, 優先平價內, 智能移檔, 智能下限, 智能上限, 智能口數, 不下總需低於)
                    BsOpStr2 = BSOP_CP1("B", "P", 檔位2, 民價2, 不介於口數b, CP比值平衡法新賣點數小, 優先平價內, 智能移檔, 智能下限, 智能上限, 智能口數, 不下總需低於)
                    ' Each order string is split on commas into at least seven fields, 0–6, which
                    ' are passed in order to Order. Field 1 is the quantity and field 6 is the
                    ' symbol key used with Symbol().
                    OrderStr = Split(BsOpStr, ",")
                    OrderStr2 = Split(BsOpStr2, ",")
                    Dim 簡約PCcallPut As Double, 簡約PCputCall As Double
                    Dim CALL需增加點數 As Double, PUT需減少點數 As Double
                    writeLog("CP比值平衡法(AI)不介於" & index.ToString & "下限 (SC or BP)  買權比值=" & 買權比例 & "  設定下限=" & 不介於下限 & "  AI智能下限=" & AIDown & "  賣側口數=" & 不介於口數a & "  買側口數=" & 不介於口數b & "  CALL=" & OrderStr(6) & "  PUT=" & OrderStr2(6) & "  CALL中價=" & Symbol(OrderStr(6)).中價 & "  PUT中價=" & Symbol(OrderStr2(6)).中價 & "", False)
                    簡約PCcallPut = AIDown * 點數P / (1 - AIDown)
                    簡約PCputCall = ((點數C - AIDown * 點數C) / AIDown)
                    ' 簡約PCcallPut is the call value X that gives X/(X+P) = AIDown with the put
                    ' fixed, so X = AIDown·P/(1−AIDown). 簡約PCputCall is the put value Y that gives
                    ' C/(C+Y) = AIDown with the call fixed, so Y = C(1−AIDown)/AIDown. For
                    ' example, with C=300, P=700 and AIDown=0.4: X≈466.67, so the call must
                    ' increase by 166.67; Y=450, so the put must decrease by 250.
                    CALL需增加點數 = 簡約PCcallPut - 點數C
                    PUT需減少點數 = 點數P - 簡約PCputCall
                    writeLog("CP比值平衡法(AI)不介於" & index.ToString & "下限 (SC or BP)  CALL原點數=" & 點數C & "  PUT原點數=" & 點數P & "  CALL需增加點數=" & CALL需增加點數 & "  PUT需減少點數=" & PUT需減少點數, False)
                    ' Algebraically X/(X+P) equals AIDown, because X+P = P/(1−AIDown). This test
                    ' therefore trips when the arithmetic degenerates, for example 點數P = 0, which
                    ' makes both X and the denominator 0. It then zeroes the sell-call side.
                    If 簡約PCcallPut + 點數P = 0 OrElse 簡約PCcallPut / (簡約PCcallPut + 點數P) > AIDown + 0.03 OrElse 簡約PCcallPut / (簡約PCcallPut + 點數P) < AIDown - 0.03 Then
                        CALL需增加點數 = 0
                        不介於口數a = 0
                        writeLog("無法透過SELL CALL提高比例，將CALL需增加點數設為0，賣側口數設為0 試算比值=" & 簡約PCcallPut / (簡約PCcallPut + 點數P), False)
                    End If
                    If 點數C + 簡約PCputCall = 0 OrElse 點數C / (點數C + 簡約PCputCall) > AIDown + 0.03 OrElse 點數C / (點數C + 簡約PCputCall) < AIDown - 0.03 Then
                        PUT需減少點數 = 0
                        不介於口數b = 0
                        writeLog("無法透過BUY PUT提高比例，將PUT需減少點數設為0，買側口數設為0 試算比值=" & 點數C / (點數C + 簡約PCputCall), False)
                    End If

                    ' The branch selection below reads these copies, which already reflect any
                    ' zeroing from the two checks above.
                    Dim OrderStr_不介於口數a As Integer = 不介於口數a, OrderStr_不介於口數b As Integer = 不介於口數b
                    Dim 轉換 As Boolean = False
                    ' All three conditions set 轉換, which replaces the sell leg with a buy. They
                    ' are checked in order: the account-level shortfall, then roughly 90000 of
                    ' available funds per sold lot (for example, 2 lots need 180000), then the
                    ' investment-limit rejection flag kept on CP比值平衡法.
                    If 可動用金額 < 保證不足錢 Then
                        轉換 = True
                        writeLog("CP比值平衡法(AI)不介於" & index.ToString & " 保證金不足 賣側改買進BP", False)
                        ' With this option on and both values negative, the strategy turns off its
                        ' master checkbox, saves its parameters and returns False. No order is
                        ' sent.
                        If CP比值平衡法買賣權皆負保證金不足停止 AndAlso 點數C < 0 AndAlso 點數P < 0 Then
                            writeLog("CP比值平衡法 買賣權皆小於0 買權點數=" & 點數C & " 賣權點數=" & 點數P & "  停止策略", False)
                            CP比值平衡法總開關CheckBox.Checked = False
                            CP比值平衡法參數Save("", False)
                            Return False
                        End If

                    ElseIf OrderStr_不介於口數a > 0 AndAlso 可動用金額 < OrderStr_不介於口數a * 90000 Then
                        轉換 = True
                        writeLog("CP比值平衡法(AI)不介於" & index.ToString & " 保證金不夠賣方一口9萬 賣側改買進BP 賣側口數=" & OrderStr_不介於口數a & " 買側口數=" & OrderStr_不介於口數b, False)
                    ElseIf CP比值平衡法.投資上限不足被退單 = True Then
                        轉換 = True
                        writeLog("CP比值平衡法(AI)不介於" & index.ToString & " 投資上限不足 賣側改買進BP", False)
                    End If
                    ' Both sides active: the needed points are split by the lot weights a:b, then
                    ' divided by each option's mid price and rounded. For example, with a=2, b=3,
                    ' a call increase of 166.67 and a call mid of 20: 166.67·2/5/20 ≈ 3.33, giving
                    ' 3 lots. Math.Round rounds .5 to the even number, so 2.5 becomes 2.
                    If OrderStr_不介於口數a > 0 AndAlso OrderStr_不介於口數b > 0 AndAlso 轉換 = False Then
                        Dim CALL口數, PUT口數 As Double
                        CALL口數 = Math.Round((CALL需增加點數 * OrderStr_不介於口數a / (OrderStr_不介於口數a + OrderStr_不介於口數b)) / Symbol(OrderStr(6)).中價, 0)
                        PUT口數 = Math.Round((PUT需減少點數 * OrderStr_不介於口數b / (OrderStr_不介於口數a + OrderStr_不介於口數b)) / Symbol(OrderStr2(6)).中價, 0)
                        If 優先平價內 = False Then
                            OrderStr(1) = (CALL口數).ToString  '把口數換掉，半平倉再下單就不用重改資料
                            OrderStr2(1) = (PUT口數).ToString
                        Else
                            ' When 優先平價內 is on, the lot count is capped at the size of the current
                            ' position in that symbol, whatever its sign. For example, 5 computed
                            ' lots with MyOI = −3 gives 3 lots. A flat position leaves the
                            ' computed count unchanged.
                            If Symbol(OrderStr(6)).MyOI <> 0 Then
                                OrderStr(1) = (Math.Min(CALL口數, Math.Abs(Symbol(OrderStr(6)).MyOI))).ToString
                            Else
                                OrderStr(1) = (CALL口數).ToString
                            End If
                            If Symbol(OrderStr2(6)).MyOI <> 0 Then
                                OrderStr2(1) = (Math.Min(PUT口數, Math.Abs(Symbol(OrderStr2(6)).MyOI))).ToString
                            Else
                                OrderStr2(1) = (PUT口數).ToString
                            End If
                        End If

                        writeLog("CP比值平衡法(AI)不介於" & index.ToString & " SELL CALL需下口數=" & CALL口數 & "  BUY PUT需下口數=" & PUT口數, True)

                        writeLog("買側的口數、檔位、價位:" & 不介於口數a & "、" & 檔位1 & "、" & 民價1, True)
                        writeLog("賣側的口數、檔位、價位:" & 不介於口數b & "、" & 檔位2 & "、" & 民價2, True)
                        writeLog("優先平價內=" & 優先平價內 & "  新賣點數不得小於=" & CP比值平衡法新賣點數小 & " 賣側改買=" & 轉換, True)
                        ' The first argument is True (live order) only when the simulated-order
                        ' checkbox is unchecked. The slot's time is stamped after the orders,
                        ' which restarts the throttle.
                        Order(Not SimOrderCheckBox.Checked, OrderStr(0), OrderStr(1), OrderStr(2), OrderStr(3), OrderStr(4), OrderStr(5), OrderStr(6), LogTitle)
                        Order(Not SimOrderCheckBox.Checked, OrderStr2(0), OrderStr2(1), OrderStr2(2), OrderStr2(3), OrderStr2(4), OrderStr2(5), OrderStr2(6), LogTitle)
                        If index = 1 Then
                            CP比值平衡法.委託時間_不介於1 = Now
                        ElseIf index = 2 Then
                            CP比值平衡法.委託時間_不介於2 = Now
                        ElseIf index = 3 Then
                            CP比值平衡法.委託時間_不介於3 = Now
                        End If
                        writeLog("CP比值平衡法(AI)不介於" & index.ToString & "  委託時間_不介於" & index.ToString & "=" & Now, False)
                    ElseIf OrderStr_不介於口數a > 0 AndAlso OrderStr_不介於口數b = 0 AndAlso 轉換 = False Then
                        Dim CALL口數 As Double
                        CALL口數 = Math.Round((CALL需增加點數) / Symbol(OrderStr(6)).中價, 0)
                        If 優先平價內 = False Then
                            OrderStr(1) = (CALL口數).ToString  '把口數換掉，半平倉再下單就不用重改資料
                        Else
                            If Symbol(OrderStr(6)).MyOI <> 0 Then
                                OrderStr(1) = (Math.Min(CALL口數, Math.Abs(Symbol(OrderStr(6)).MyOI))).ToString
                            Else
                                OrderStr(1) = (CALL口數).ToString
                            End If

                        End If
                        writeLog("CP比值平衡法(AI)不介於" & index.ToString & " SELL CALL需下口數=" & CALL口數, True)
                        writeLog("買側的口數、檔位、價位:" & 不介於口數a & "、" & 檔位1 & "、" & 民價1, True)
                        writeLog("賣側的口數、檔位、價位:" & 不介於口數b & "、" & 檔位2 & "、" & 民價2, True)
                        writeLog("優先平價內=" & 優先平價內 & "  新賣點數不得小於=" & CP比值平衡法新賣點數小 & " 賣側改買=" & 轉換, True)
                        Order(Not SimOrderCheckBox.Checked, OrderStr(0), OrderStr(1), OrderStr(2), OrderStr(3), OrderStr(4), OrderStr(5), OrderStr(6), LogTitle)
                        If index = 1 Then
                            CP比值平衡法.委託時間_不介於1 = Now
                        ElseIf index = 2 Then
                            CP比值平衡法.委託時間_不介於2 = Now
                        ElseIf index = 3 Then
                            CP比值平衡法.委託時間_不介於3 = Now
                        End If
                        writeLog("CP比值平衡法(AI)不介於" & index.ToString & "  委託時間_不介於" & index.ToString & "=" & Now, False)
                    ElseIf OrderStr_不介於口數a = 0 AndAlso OrderStr_不介於口數b > 0 Then
                        Dim PUT口數 As Double
                        PUT口數 = Math.Round((PUT需減少點數 * OrderStr_不介於口數b / (OrderStr_不介於口數a + OrderStr_不介於口數b)) / Symbol(OrderStr2(6)).中價, 0)
                        If 優先平價內 = False Then
                            OrderStr2(1) = (PUT口數).ToString  '把口數換掉，半平倉再下單就不用重改資料
                        Else
                            If Symbol(OrderStr2(6)).MyOI <> 0 Then
                                OrderStr2(1) = (Math.Min(PUT口數, Math.Abs(Symbol(OrderStr2(6)).MyOI))).ToString
                            Else
                                OrderStr2(1) = (PUT口數).ToString
                            End If
                        End If
                        writeLog("CP比值平衡法(AI)不介於" & index.ToString & "  BUY PUT需下口數=" & PUT口數, True)
                        writeLog("買側的口數、檔位、價位:" & 不介於口數a & "、" & 檔位1 & "、" & 民價1, True)
                        writeLog("賣側的口數、檔位、價位:" & 不介於口數b & "、" & 檔位2 & "、" & 民價2, True)
                        writeLog("優先平價內=" & 優先平價內 & "  新賣點數不得小於=" & CP比值平衡法新賣點數小 & " 賣側改買=" & 轉換, True)
                        Order(Not SimOrderCheckBox.Checked, OrderStr2(0), OrderStr2(1), OrderStr2(2), OrderStr2(3), OrderStr2(4), OrderStr2(5), OrderStr2(6), LogTitle)
                        If index = 1 Then
                            CP比值平衡法.委託時間_不介於1 = Now
                        ElseIf index = 2 Then
                            CP比值平衡法.委託時間_不介於2 = Now
                        ElseIf index = 3 Then
                            CP比值平衡法.委託時間_不介於3 = Now
                        End If
                        writeLog("CP比值平衡法(AI)不介於" & index.ToString & "  委託時間_不介於" & index.ToString & "=" & Now, False)
                    ElseIf 轉換 = True Then  'CP比值平衡法賣側改買的下單
                        Dim PUT口數 As Double
                        PUT口數 = Math.Round((PUT需減少點數) / Symbol(OrderStr2(6)).中價, 0)
                        If 優先平價內 = False Then
                            OrderStr2(1) = (PUT口數).ToString  '把口數換掉，半平倉再下單就不用重改資料
                        Else
                            If Symbol(OrderStr2(6)).MyOI <> 0 Then
                                OrderStr2(1) = (Math.Min(PUT口數, Math.Abs(Symbol(OrderStr2(6)).MyOI))).ToString
                            Else
                                OrderStr2(1) = (PUT口數).ToString
                            End If
                        End If
                        writeLog("CP比值平衡法(AI)不介於" & index.ToString & " (賣側改買) BUY PUT需下口數=" & PUT口數, True)
                        writeLog("買側的口數、檔位、價位:" & 不介於口數a & "、" & 檔位1 & "、" & 民價1, True)
                        writeLog("賣側的口數、檔位、價位:" & 不介於口數b & "、" & 檔位2 & "、" & 民價2, True)
                        writeLog("優先平價內=" & 優先平價內 & "  新賣點數不得小於=" & CP比值平衡法新賣點數小 & " 賣側改買=" & 轉換, True)
                        Order(Not SimOrderCheckBox.Checked, OrderStr2(0), OrderStr2(1), OrderStr2(2), OrderStr2(3), OrderStr2(4), OrderStr2(5), OrderStr2(6), LogTitle)
                        If index = 1 Then
                            CP比值平衡法.委託時間_不介於1 = Now
                        ElseIf index = 2 Then
                            CP比值平衡法.委託時間_不介於2 = Now
                        ElseIf index = 3 Then
                            CP比值平衡法.委託時間_不介於3 = Now
                        End If
                        writeLog("CP比值平衡法(AI)不介於" & index.ToString & "  委託時間_不介於" & index.ToString & "=" & Now, False)
                    End If
                Else  'BSOP-----

                    ' Fixed-lot mode: the sell side and the buy side are handled independently, so
                    ' one call can send orders for both. The 90000-per-lot test is not applied
                    ' here.
                    If 不介於口數a > 0 Then
                        Dim BsOpStr As String, OrderStr() As String
                        Dim BsOpStr2 As String = ""
                        writeLog("CP比值平衡法不介於" & index.ToString & "下限(賣側)  買權比值=" & 買權比例 & "  設定下限=" & 不介於下限, True)
                        ' On a margin shortfall, the sell call is replaced by a buy put of 不介於口數a
                        ' lots at the buy side's strike step and price. This happens after the
                        ' same both-negative stop check used in AI mode.
                        If 可動用金額 < 保證不足錢 Then
                            writeLog("CP比值平衡法不介於" + index.ToString + " 保證金不足 賣側改買進BP", False)
                            If CP比值平衡法買賣權皆負保證金不足停止 AndAlso 點數C < 0 AndAlso 點數P < 0 Then
                                writeLog("CP比值平衡法 買賣權皆小於0 買權點數=" & 點數C & " 賣權點數=" & 點數P & "  停止策略", False)
                                CP比值平衡法總開關CheckBox.Checked = False
                                CP比值平衡法參數Save("", False)
                                Return False
                            End If
                            BsOpStr = BSOP_CP1("B", "P", 檔位2, 民價2, 不介於口數a, CP比值平衡法新賣點數小, 優先平價內, 智能移檔, 智能下限, 智能上限, 智能口數, 不下總需低於)
                        ElseIf CP比值平衡法.投資上限不足被退單 = True Then
                            writeLog("CP比值平衡法不介於" + index.ToString + " 投資上限不足 賣側照下，同時以賣側口數買進BP (檔位、價位依照買側)", False)
                            ' After an investment-limit rejection, two orders are sent: a buy put
                            ' of side-a size first, then the original sell call, which is held in
                            ' BsOpStr2 and placed after the first order.
                            BsOpStr = BSOP_CP1("B", "P", 檔位2, 民價2, 不介於口數a, CP比值平衡法新賣點數小, 優先平價內, 智能移檔, 智能下限, 智能上限, 智能口數, 不下總需低於)
                            BsOpStr2 = BSOP_CP1("S", "C", 檔位1, 民價1, 不介於口數a, CP比值平衡法新賣點數小, 優先平價內, 智能移檔, 智能下限, 智能上限, 智能口數, 不下總需低於)
                        Else
                            BsOpStr = BSOP_CP1("S", "C", 檔位1, 民價1, 不介於口數a, CP比值平衡法新賣點數小, 優先平價內, 智能移檔, 智能下限, 智能上限, 智能口數, 不下總需低於)
                        End If
                        writeLog("CP比值平衡法不介於" + index.ToString + "下限(賣側)  OrderStr=" + BsOpStr, False)
                        OrderStr = Split(BsOpStr, ",")
                        writeLog("買側的口數、檔位、價位:" & 不介於口數a & "、" & 檔位1 & "、" & 民價1, True)
                        writeLog("賣側的口數、檔位、價位:" & 不介於口數b & "、" & 檔位2 & "、" & 民價2, True)
                        writeLog("優先平價內=" & 優先平價內 & "  新賣點數不得小於=" & CP比值平衡法新賣點數小 & " 賣側改買=False", True)
                        Order(Not SimOrderCheckBox.Checked, OrderStr(0), OrderStr(1), OrderStr(2), OrderStr(3), OrderStr(4), OrderStr(5), OrderStr(6), LogTitle)
                        ' BsOpStr2 stays empty unless the investment-limit path above filled it.
                        If BsOpStr2 <> "" Then '如果買側不平均仍有單，自動新增第二個強制選點賣C( BsOpStr2 )
                            Dim OrderStr_a() As String
                            OrderStr_a = Split(BsOpStr2, ",")

                            writeLog("OrderStr2:" + BsOpStr2, False)
                            Order(Not SimOrderCheckBox.Checked, OrderStr_a(0), OrderStr_a(1), OrderStr_a(2), OrderStr_a(3), OrderStr_a(4), OrderStr_a(5), OrderStr_a(6), LogTitle)
                        End If

                        If index = 1 Then
                            CP比值平衡法.委託時間_不介於1 = Now
                        ElseIf index = 2 Then
                            CP比值平衡法.委託時間_不介於2 = Now
                        ElseIf index = 3 Then
                            CP比值平衡法.委託時間_不介於3 = Now
                        End If
                        writeLog("CP比值平衡法不介於" & index.ToString & "  委託時間_不介於" & index.ToString & "=" & Now, False)
                    End If

                    ' The buy-put leg uses its own lot count, 不介於口數b, and restamps the slot time
                    ' even if the sell side already did.
                    If 不介於口數b > 0 Then
                        Dim BsOpStr As String, OrderStr() As String
                        writeLog("CP比值平衡法不介於" & index.ToString & "下限(買側)  買權比值=" & 買權比例 & "  設定下限=" & 不介於下限, True)
                        BsOpStr = BSOP_CP1("B", "P", 檔位2, 民價2, 不介於口數b, CP比值平衡法新賣點數小, 優先平價內, 智能移檔, 智能下限, 智能上限, 智能口數, 不下總需低於)
                        writeLog("CP比值平衡法不介於" + index.ToString + "下限(買側)  OrderStr=" + BsOpStr, False)
                        OrderStr = Split(BsOpStr, ",")
                        writeLog("買側的口數、檔位、價位:" & 不介於口數a & "、" & 檔位1 & "、" & 民價1, True)
                        writeLog("賣側的口數、檔位、價位:" & 不介於口數b & "、" & 檔位2 & "、" & 民價2, True)
                        writeLog("優先平價內=" & 優先平價內 & "  新賣點數不得小於=" & CP比值平衡法新賣點數小 & " 賣側改買=False", True)
                        Order(Not SimOrderCheckBox.Checked, OrderStr(0), OrderStr(1), OrderStr(2), OrderStr(3), OrderStr(4), OrderStr(5), OrderStr(6), LogTitle)
                        If index = 1 Then
                            CP比值平衡法.委託時間_不介於1 = Now
                        ElseIf index = 2 Then
                            CP比值平衡法.委託時間_不介於2 = Now
                        ElseIf index = 3 Then
                            CP比值平衡法.委託時間_不介於3 = Now
                        End If
                        writeLog("CP比值平衡法不介於" & index.ToString & "  委託時間_不介於" & index.ToString & "=" & Now, False)
                    End If
                End If
            End If


        ElseIf 買權比例 > 不介於上限 Then
            函式執行 = True
            ' Ratio above the upper bound; the same throttling and 3-second re-check apply as for
            ' the lower bound.
            If Now >= 委託時間不介於1.AddSeconds(CP比值平衡法下單間距秒數) Then
                If Now > 委託時間不介於1.AddSeconds(CP比值平衡法下單間距秒數 * 3) Then  '上筆有單成交則超過3次判斷才延展
                    If index = 1 Then
                        CP比值平衡法.委託時間_不介於1 = Now.AddSeconds(-(CP比值平衡法下單間距秒數 - 3))
                    ElseIf index = 2 Then
                        CP比值平衡法.委託時間_不介於2 = Now.AddSeconds(-(CP比值平衡法下單間距秒數 - 3))
                    ElseIf index = 3 Then
                        CP比值平衡法.委託時間_不介於3 = Now.AddSeconds(-(CP比值平衡法下單間距秒數 - 3))
                    End If
                    writeLog("CP比值平衡法(AI)不介於" & index.ToString & " 超過 " & (CP比值平衡法下單間距秒數 * 3) & " 秒未符合下單，上次下單時間=" & 委託時間不介於1 & "，3秒後二次判斷", False)
                    Return 函式執行
                End If

                ' The legs are mirrored: sell put (side a, 檔位1/民價1) lowers the call share by
                ' adding put weight, and buy call (side b, 檔位2/民價2) is the other leg.
                If AI智能 = True Then  'CP比值平衡法
                    Dim BsOpStr As String, OrderStr() As String
                    Dim BsOpStr2 As String, OrderStr2() As String
                    BsOpStr = BSOP_CP1("S", "P", 檔位1, 民價1, 不介於口數a, CP比值平衡法新賣點數小, 優先平價內, 智能移檔, 智能下限, 智能上限, 智能口數, 不下總需低於)
                    BsOpStr2 = BSOP_CP1("B", "C", 檔位2, 民價2, 不介於口數b, CP比值平衡法新賣點數小, 優先平價內, 智能移檔, 智能下限, 智能上限, 智能口數, 不下總需低於)
                    OrderStr = Split(BsOpStr, ",")
                    OrderStr2 = Split(BsOpStr2, ",")
                    Dim 簡約PCcallPut As Double, 簡約PCputCall As Double
                    Dim PUT需增加點數 As Double, CALL需減少點數 As Double
                    writeLog("CP比值平衡法(AI)不介於" & index.ToString & "上限 (SP or BC)  買權比值=" & 買權比例 & "  設定上限=" & 不介於上限 & "  AI智能上限=" & AIUP & "  賣側口數=" & 不介於口數a & "  買側口數=" & 不介於口數b & "  PUT=" & OrderStr(6) & "  CALL=" & OrderStr2(6) & "  PUT中價=" & Symbol(OrderStr(6)).中價 & "  CALL中價=" & Symbol(OrderStr2(6)).中價 & "", False)
                    簡約PCputCall = AIUP * 點數P / (1 - AIUP)
                    簡約PCcallPut = ((點數C - AIUP * 點數C) / AIUP)
                    ' The helper names are swapped compared with the lower branch. 簡約PCputCall is
                    ' the call value X with X/(X+P) = AIUP, and 簡約PCcallPut is the put value Y
                    ' with C/(C+Y) = AIUP. For example, with C=700, P=300 and AIUP=0.6: X=450, so
                    ' the call must decrease by 250; Y≈466.67, so the put must increase by 166.67.
                    CALL需減少點數 = 點數C - 簡約PCputCall
                    PUT需增加點數 = 簡約PCcallPut - 點數P
                    writeLog("CP比值平衡法(AI)不介於" & index.ToString & "上限 (SP or BC)  CALL原點數=" & 點數C & "  PUT原點數=" & 點數P & "  CALL需減少點數=" & CALL需減少點數 & "  PUT需增加點數=" & PUT需增加點數, False)
                    ' C/(C+Y) equals AIUP unless 點數C = 0, so this zeroes the sell-put side mainly
                    ' in that degenerate case.
                    If 點數C + 簡約PCcallPut = 0 OrElse 點數C / (點數C + 簡約PCcallPut) > AIUP + 0.03 OrElse 點數C / (點數C + 簡約PCcallPut) < AIUP - 0.03 Then
                        PUT需增加點數 = 0
                        不介於口數a = 0
                        writeLog("無法透過SELL PUT降低比例，將PUT需增加點數設為0，賣側口數設為0 試算比值=" & 點數C / (點數C + 簡約PCcallPut), False)
                    End If
                    ' X/(X+P) equals AIUP unless 點數P = 0. Failing this test zeroes the buy-call
                    ' side.
                    If 簡約PCputCall + 點數P = 0 OrElse 簡約PCputCall / (簡約PCputCall + 點數P) > AIUP + 0.03 OrElse 簡約PCputCall / (簡約PCputCall + 點數P) < AIUP - 0.03 Then
                        CALL需減少點數 = 0
                        不介於口數b = 0
                        writeLog("無法透過BUY CALL降低比例，將CALL需減少點數設為0，買側口數設為0 試算比值=" & 簡約PCputCall / (簡約PCputCall + 點數P), False)
                    End If

                    Dim OrderStr_不介於口數a As Integer = 不介於口數a, OrderStr_不介於口數b As Integer = 不介於口數b
                    Dim 轉換 As Boolean = False
                    ' The conditions match the lower branch but the investment-limit test comes
                    ' before the per-lot test. Since every path sets 轉換, the order only affects
                    ' which log line is written.
                    If 可動用金額 < 保證不足錢 Then
                        轉換 = True
                        writeLog("CP比值平衡法(AI)不介於" & index.ToString & " 保證金不足 賣側改買進BC", False)
                        If CP比值平衡法買賣權皆負保證金不足停止 AndAlso 點數C < 0 AndAlso 點數P < 0 Then
                            writeLog("CP比值平衡法 買賣權皆小於0 買權點數=" & 點數C & " 賣權點數=" & 點數P & "  停止策略", False)
                            CP比值平衡法總開關CheckBox.Checked = False
                            CP比值平衡法參數Save("", False)
                            Return False
                        End If

                    ElseIf CP比值平衡法.投資上限不足被退單 = True Then
                        轉換 = True
                        writeLog("CP比值平衡法(AI)不介於" & index.ToString & " 投資上限不足 賣側改買進BC", False)
                    ElseIf OrderStr_不介於口數a > 0 AndAlso 可動用金額 < OrderStr_不介於口數a * 90000 Then
                        轉換 = True
                        writeLog("CP比值平衡法(AI)不介於" & index.ToString & " 保證金不夠賣方一口9萬 賣側改買進BC 賣側口數=" & OrderStr_不介於口數a & " 買側口數=" & OrderStr_不介於口數b, False)
                    End If
                    ' The put increase and call decrease are split by the a:b lot weights, then
                    ' divided by each leg's mid price and rounded.
                    If OrderStr_不介於口數a > 0 AndAlso OrderStr_不介於口數b > 0 AndAlso 轉換 = False Then
                        Dim PUT口數, CALL口數 As Double
                        PUT口數 = Math.Round((PUT需增加點數 * OrderStr_不介於口數a / (OrderStr_不介於口數a + OrderStr_不介於口數b)) / Symbol(OrderStr(6)).中價, 0)
                        CALL口數 = Math.Round((CALL需減少點數 * OrderStr_不介於口數b / (OrderStr_不介於口數a + OrderStr_不介於口數b)) / Symbol(OrderStr2(6)).中價, 0)
                        If 優先平價內 = False Then
                            OrderStr(1) = (PUT口數).ToString  '把口數換掉，半平倉再下單就不用重改資料
                            OrderStr2(1) = (CALL口數).ToString
                        Else
                            If Symbol(OrderStr(6)).MyOI <> 0 Then
                                OrderStr(1) = (Math.Min(PUT口數, Math.Abs(Symbol(OrderStr(6)).MyOI))).ToString
                            Else
                                OrderStr(1) = (PUT口數).ToString
                            End If
                            If Symbol(OrderStr2(6)).MyOI <> 0 Then
                                OrderStr2(1) = (Math.Min(CALL口數, Math.Abs(Symbol(OrderStr2(6)).MyOI))).ToString
                            Else
                                OrderStr2(1) = (CALL口數).ToString
                            End If
                        End If

                        writeLog("CP比值平衡法(AI)不介於" & index.ToString & " SELL PUT需下口數=" & PUT口數 & "  BUY CALL需下口數=" & CALL口數, True)
                        writeLog("買側的口數、檔位、價位:" & 不介於口數a & "、" & 檔位1 & "、" & 民價1, True)
                        writeLog("賣側的口數、檔位、價位:" & 不介於口數b & "、" & 檔位2 & "、" & 民價2, True)
                        writeLog("優先平價內=" & 優先平價內 & "  新賣點數不得小於=" & CP比值平衡法新賣點數小 & " 賣側改買=" & 轉換, True)
                        Order(Not SimOrderCheckBox.Checked, OrderStr(0), OrderStr(1), OrderStr(2), OrderStr(3), OrderStr(4), OrderStr(5), OrderStr(6), LogTitle)
                        Order(Not SimOrderCheckBox.Checked, OrderStr2(0), OrderStr2(1), OrderStr2(2), OrderStr2(3), OrderStr2(4), OrderStr2(5), OrderStr2(6), LogTitle)
                        If index = 1 Then
                            CP比值平衡法.委託時間_不介於1 = Now
                        ElseIf index = 2 Then
                            CP比值平衡法.委託時間_不介於2 = Now
                        ElseIf index = 3 Then
                            CP比值平衡法.委託時間_不介於3 = Now
                        End If
                        writeLog("CP比值平衡法(AI)不介於" & index.ToString & "  委託時間_不介於" & index.ToString & "=" & Now, False)
                    ElseIf OrderStr_不介於口數a > 0 AndAlso OrderStr_不介於口數b = 0 AndAlso 轉換 = False Then
                        ' Only the sell-put side is active, so the whole put increase is used.
                        Dim PUT口數 As Double
                        PUT口數 = Math.Round((PUT需增加點數) / Symbol(OrderStr(6)).中價, 0)
                        If 優先平價內 = False Then
                            OrderStr(1) = (PUT口數).ToString  '把口數換掉，半平倉再下單就不用重改資料
                        Else
                            If Symbol(OrderStr(6)).MyOI <> 0 Then
                                OrderStr(1) = (Math.Min(PUT口數, Math.Abs(Symbol(OrderStr(6)).MyOI))).ToString
                            Else
                                OrderStr(1) = (PUT口數).ToString
                            End If
                        End If
                        writeLog("CP比值平衡法(AI)不介於" & index.ToString & " SELL PUT需下口數=" & PUT口數, True)
                        writeLog("買側的口數、檔位、價位:" & 不介於口數a & "、" & 檔位1 & "、" & 民價1, True)
                        writeLog("賣側的口數、檔位、價位:" & 不介於口數b & "、" & 檔位2 & "、" & 民價2, True)
                        writeLog("優先平價內=" & 優先平價內 & "  新賣點數不得小於=" & CP比值平衡法新賣點數小 & " 賣側改買=" & 轉換, True)
                        Order(Not SimOrderCheckBox.Checked, OrderStr(0), OrderStr(1), OrderStr(2), OrderStr(3), OrderStr(4), OrderStr(5), OrderStr(6), LogTitle)
                        If index = 1 Then
                            CP比值平衡法.委託時間_不介於1 = Now
                        ElseIf index = 2 Then
                            CP比值平衡法.委託時間_不介於2 = Now
                        ElseIf index = 3 Then
                            CP比值平衡法.委託時間_不介於3 = Now
                        End If
                        writeLog("CP比值平衡法(AI)不介於" & index.ToString & "  委託時間_不介於" & index.ToString & "=" & Now, False)
                    ElseIf OrderStr_不介於口數a = 0 AndAlso OrderStr_不介於口數b > 0 Then
                        ' Side a is 0, which also covers a conversion with side a zeroed. The
                        ' whole call decrease is bought.
                        Dim CALL口數 As Double
                        CALL口數 = Math.Round((CALL需減少點數) / Symbol(OrderStr2(6)).中價, 0)
                        If 優先平價內 = False Then
                            OrderStr2(1) = (CALL口數).ToString  '把口數換掉，半平倉再下單就不用重改資料
                        Else
                            If Symbol(OrderStr2(6)).MyOI <> 0 Then
                                OrderStr2(1) = (Math.Min(CALL口數, Math.Abs(Symbol(OrderStr2(6)).MyOI))).ToString
                            Else
                                OrderStr2(1) = (CALL口數).ToString
                            End If
                        End If
                        writeLog("CP比值平衡法(AI)不介於" & index.ToString & "  BUY CALL需下口數=" & CALL口數, True)
                        writeLog("買側的口數、檔位、價位:" & 不介於口數a & "、" & 檔位1 & "、" & 民價1, True)
                        writeLog("賣側的口數、檔位、價位:" & 不介於口數b & "、" & 檔位2 & "、" & 民價2, True)
                        writeLog("優先平價內=" & 優先平價內 & "  新賣點數不得小於=" & CP比值平衡法新賣點數小 & " 賣側改買=" & 轉換, True)
                        Order(Not SimOrderCheckBox.Checked, OrderStr2(0), OrderStr2(1), OrderStr2(2), OrderStr2(3), OrderStr2(4), OrderStr2(5), OrderStr2(6), LogTitle)
                        If index = 1 Then
                            CP比值平衡法.委託時間_不介於1 = Now
                        ElseIf index = 2 Then
                            CP比值平衡法.委託時間_不介於2 = Now
                        ElseIf index = 3 Then
                            CP比值平衡法.委託時間_不介於3 = Now
                        End If
                        writeLog("CP比值平衡法(AI)不介於" & index.ToString & "  委託時間_不介於" & index.ToString & "=" & Now, False)
                    ElseIf 轉換 = True Then  'put CP比值平衡法賣側改買的下單
                        Dim CALL口數 As Double
                        CALL口數 = Math.Round((CALL需減少點數) / Symbol(OrderStr2(6)).中價, 0)
                        If 優先平價內 = False Then
                            OrderStr2(1) = (CALL口數).ToString  '把口數換掉，半平倉再下單就不用重改資料
                        Else
                            If Symbol(OrderStr2(6)).MyOI <> 0 Then
                                OrderStr2(1) = (Math.Min(CALL口數, Math.Abs(Symbol(OrderStr2(6)).MyOI))).ToString
                            Else
                                OrderStr2(1) = (CALL口數).ToString
                            End If
                        End If
                        writeLog("CP比值平衡法(AI)不介於" & index.ToString & " (賣側改買) BUY CALL需下口數=" & CALL口數, True)
                        writeLog("買側的口數、檔位、價位:" & 不介於口數a & "、" & 檔位1 & "、" & 民價1, True)
                        writeLog("賣側的口數、檔位、價位:" & 不介於口數b & "、" & 檔位2 & "、" & 民價2, True)
                        writeLog("優先平價內=" & 優先平價內 & "  新賣點數不得小於=" & CP比值平衡法新賣點數小 & " 賣側改買=" & 轉換, True)
                        Order(Not SimOrderCheckBox.Checked, OrderStr2(0), OrderStr2(1), OrderStr2(2), OrderStr2(3), OrderStr2(4), OrderStr2(5), OrderStr2(6), LogTitle)
                        If index = 1 Then
                            CP比值平衡法.委託時間_不介於1 = Now
                        ElseIf index = 2 Then
                            CP比值平衡法.委託時間_不介於2 = Now
                        ElseIf index = 3 Then
                            CP比值平衡法.委託時間_不介於3 = Now
                        End If
                        writeLog("CP比值平衡法(AI)不介於" & index.ToString & "  委託時間_不介於" & index.ToString & "=" & Now, False)
                    End If
                Else  'BSOP-----

                    ' Fixed-lot mode for the upper bound, mirroring the lower-bound logic with
                    ' sell put as the sell leg and buy call as the buy leg.
                    If 不介於口數a > 0 Then
                        Dim BsOpStr As String, OrderStr() As String
                        Dim BsOpStr2 As String = ""
                        writeLog("CP比值平衡法不介於" & index.ToString & "上限(賣側)  買權比值=" & 買權比例 & "  設定上限=" & 不介於上限, True)
                        ' On a margin shortfall, the sell put becomes a buy call of side-a size at
                        ' the buy side's strike step and price, unless the both-negative stop
                        ' fires first.
                        If 可動用金額 < 保證不足錢 Then
                            writeLog("CP比值平衡法不介於" + index.ToString + " 保證金不足 賣側改買進BC", False)
                            If CP比值平衡法買賣權皆負保證金不足停止 AndAlso 點數C < 0 AndAlso 點數P < 0 Then
                                writeLog("CP比值平衡法 買賣權皆小於0 買權點數=" & 點數C & " 賣權點數=" & 點數P & "  停止策略", False)
                                CP比值平衡法總開關CheckBox.Checked = False
                                CP比值平衡法參數Save("", False)
                                Return False
                            End If
                            BsOpStr = BSOP_CP1("B", "C", 檔位2, 民價2, 不介於口數a, CP比值平衡法新賣點數小, 優先平價內, 智能移檔, 智能下限, 智能上限, 智能口數, 不下總需低於)
                        ElseIf CP比值平衡法.投資上限不足被退單 = True Then
                            ' After an investment-limit rejection, a buy call of side-a size is
                            ' sent first, then the original sell put from BsOpStr2.
                            writeLog("CP比值平衡法不介於" + index.ToString + " 投資上限不足 賣側照下，同時以賣側口數買進BC (檔位、價位依照買側)", False)
                            BsOpStr = BSOP_CP1("B", "C", 檔位2, 民價2, 不介於口數a, CP比值平衡法新賣點數小, 優先平價內, 智能移檔, 智能下限, 智能上限, 智能口數, 不下總需低於)
                            BsOpStr2 = BSOP_CP1("S", "P", 檔位1, 民價1, 不介於口數a, CP比值平衡法新賣點數小, 優先平價內, 智能移檔, 智能下限, 智能上限, 智能口數, 不下總需低於)
                        Else
                            BsOpStr = BSOP_CP1("S", "P", 檔位1, 民價1, 不介於口數a, CP比值平衡法新賣點數小, 優先平價內, 智能移檔, 智能下限, 智能上限, 智能口數, 不下總需低於)
                        End If
                        writeLog("CP比值平衡法不介於" + index.ToString + "上限(賣側)  OrderStr=" + BsOpStr, False)
                        OrderStr = Split(BsOpStr, ",")
                        writeLog("買側的口數、檔位、價位:" & 不介於口數a & "、" & 檔位1 & "、" & 民價1, True)
                        writeLog("賣側的口數、檔位、價位:" & 不介於口數b & "、" & 檔位2 & "、" & 民價2, True)
                        writeLog("優先平價內=" & 優先平價內 & "  新賣點數不得小於=" & CP比值平衡法新賣點數小 & " 賣側改買=False", True)
                        Order(Not SimOrderCheckBox.Checked, OrderStr(0), OrderStr(1), OrderStr(2), OrderStr(3), OrderStr(4), OrderStr(5), OrderStr(6), LogTitle)
                        If BsOpStr2 <> "" Then
                            Dim OrderStr_a() As String
                            OrderStr_a = Split(BsOpStr2, ",")

                            writeLog("OrderStr2:" + BsOpStr2, False)
                            Order(Not SimOrderCheckBox.Checked, OrderStr_a(0), OrderStr_a(1), OrderStr_a(2), OrderStr_a(3), OrderStr_a(4), OrderStr_a(5), OrderStr_a(6), LogTitle)
                        End If
                        If index = 1 Then
                            CP比值平衡法.委託時間_不介於1 = Now
                        ElseIf index = 2 Then
                            CP比值平衡法.委託時間_不介於2 = Now
                        ElseIf index = 3 Then
                            CP比值平衡法.委託時間_不介於3 = Now
                        End If
                        writeLog("CP比值平衡法不介於" & index.ToString & "  委託時間_不介於" & index.ToString & "=" & Now, False)
                    End If

                    ' The buy-call leg is sent on its own with 不介於口數b lots and restamps the slot
                    ' time.
                    If 不介於口數b > 0 Then
                        Dim BsOpStr As String, OrderStr() As String
                        writeLog("CP比值平衡法不介於" & index.ToString & "上限(買側)  買權比值=" & 買權比例 & "  設定上限=" & 不介於上限, True)
                        BsOpStr = BSOP_CP1("B", "C", 檔位2, 民價2, 不介於口數b, CP比值平衡法新賣點數小, 優先平價內, 智能移檔, 智能下限, 智能上限, 智能口數, 不下總需低於)
                        writeLog("CP比值平衡法不介於" + index.ToString + "上限(買側)  OrderStr=" + BsOpStr, False)
                        OrderStr = Split(BsOpStr, ",")
                        writeLog("買側的口數、檔位、價位:" & 不介於口數a & "、" & 檔位1 & "、" & 民價1, True)
                        writeLog("賣側的口數、檔位、價位:" & 不介於口數b & "、" & 檔位2 & "、" & 民價2, True)
                        writeLog("優先平價內=" & 優先平價內 & "  新賣點數不得小於=" & CP比值平衡法新賣點數小 & " 賣側改買=False", True)
                        Order(Not SimOrderCheckBox.Checked, OrderStr(0), OrderStr(1), OrderStr(2), OrderStr(3), OrderStr(4), OrderStr(5), OrderStr(6), LogTitle)
                        If index = 1 Then
                            CP比值平衡法.委託時間_不介於1 = Now
                        ElseIf index = 2 Then
                            CP比值平衡法.委託時間_不介於2 = Now
                        ElseIf index = 3 Then
                            CP比值平衡法.委託時間_不介於3 = Now
                        End If
                        writeLog("CP比值平衡法不介於" & index.ToString & "  委託時間_不介於" & index.ToString & "=" & Now, False)
                    End If
                End If
            End If
        End If
        ' True means the ratio was outside the band, whether or not an order was placed.
        Return 函式執行
    End Function

End Class
