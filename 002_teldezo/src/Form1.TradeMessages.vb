' Takes each package from the trading connection, picks a branch by its DT type code, and merges
' it into the form's order, fill, account and position state. Order reports (2010) and fill
' reports (2011) for TX-prefixed symbols go one of two ways. Once the account's flag in
' 凱基委託回報回補結束_dic is True, they are forwarded to 委託回報 or 成交回報. Until then they are only parked per
' order number in the replay buffers. A 2002 package links a CNT to the value stored for its
' RequestId, which lets a later 2010 tell this program's own orders from others. Account replies
' (1626) copy TWD figures into 實際帳務 and tune checkMarginTimer, while position replies (1616, 1618)
' rebuild 實際帳務.我的部位DetailList and the per-symbol MyOI counts in Symbol.
Imports System.Runtime.InteropServices
Imports Package
Imports FileClassLibrary
Imports System.Net.Http
Imports System.Security.Cryptography
Imports Telegram.Bot
Imports Telegram.Bot.Args
Imports HtmlAgilityPack
Imports System.Windows.Forms.DataVisualization.Charting
Imports TradeCom
Imports QuoteCom

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub tfcom_OnRcvMessage(sender As Object, Package As PackageBase) Handles tfcom.OnRcvMessage
        writeLog("tfcom_OnRcvMessage  Package.DT = " & Package.DT)

        ' Each branch casts Package to the concrete type for its DT. A DT with no branch is only
        ' logged on entry and otherwise ignored.
        If Package.DT = CUShort("1503") Then
            登入帳號(DirectCast(Package, P001503))
        ElseIf Package.DT = CUShort("2002") Then
            Dim pt = DirectCast(Package, PT02002)
            ' In virtual-order mode the package is dropped after the cast, so no CNT mapping is
            ' recorded.
            If 虛擬checkbox = True Then
                writeLog("虛擬單 收到凱基PT2002 略過")
                Exit Sub
            End If
            writeLog("收到凱基PT2002  RequestId=" & pt.RequestId & "  CNT=" & pt.CNT)
            ' Only the first mapping for a CNT is kept. If the RequestId is not in RequestID_dic,
            ' the CNT stays unmapped, and a later 2010 for it is labelled as coming from another
            ' source.
            If Not thisCNT_Dic.ContainsKey(pt.CNT) Then
                If RequestID_dic.ContainsKey(pt.RequestId) Then
                    thisCNT_Dic.Add(pt.CNT, RequestID_dic(pt.RequestId))
                End If
            End If




        ElseIf Package.DT = CUShort("2010") Then
            ' Virtual-order mode drops order reports before any buffering, so the replay buffers
            ' only hold real-order packages.
            If 虛擬checkbox = True Then
                writeLog("虛擬單 收到凱基PT2010 略過")
                Exit Sub
            End If
            Dim pt = DirectCast(Package, PT02010)

            writeLog("收到凱基PT2010  RequestId=" & pt.RequestId & "  WebID=" & pt.WebID & "  CNT=" & pt.CNT & "  OrderNo=" & pt.OrderNo & "  OrderFunc=" & pt.OrderFunc & "  symbol=" & pt.Symbol & "  bs_Side=" & pt.Side & "  AfterQty=" & pt.AfterQty & "  BeforeQty=" & pt.BeforeQty & "  price=" & pt.Price & "  TimeInForce=" & pt.TimeInForce & "  TradeDate=" & pt.TradeDate & "  ErrMsg=" & pt.ErrMsg & "  Account=" & pt.Account)
            ' Only symbols that start with TX and are at least 10 characters long are handled.
            ' Anything else falls through with nothing buffered and checkMarginBool left
            ' unchanged.
            If Mid(pt.Symbol, 1, 2) = "TX" Then
                If Len(pt.Symbol) >= 10 Then    '長度不足=舊契約有問題  組委託碼格式會報錯

                    Dim oldOrder As String = ""                        '確認是否為舊單 例:11503050316
                    ' oldOrder carries whatever 2002 stored for this CNT, so 委託回報 can tell its own
                    ' orders apart from orders that never passed through RequestID_dic.
                    If Not thisCNT_Dic.ContainsKey(pt.CNT) Then
                        oldOrder = "Order from other source"
                    Else
                        oldOrder = thisCNT_Dic(pt.CNT)
                    End If
                    Dim cp提單 As String = CP_Check(pt.Symbol)
                    ' Characters 4 to 8 are read as the five-digit strike, the same layout built
                    ' for Symbol keys below (a three-character ComID plus a zero-padded strike).
                    ' For example, "09800" converts to 9800. The implicit conversion requires
                    ' those characters to be numeric.
                    Dim 履約價提單 As Integer = Mid(pt.Symbol, 4, 5)
                    Dim MIT As String = pt.TimeInForce
                    ' Indexes by pt.Account directly, so every account that reports must already
                    ' have an entry here.
                    If 凱基委託回報回補結束_dic(pt.Account) = True Then

                        ' Only the selected account is forwarded. The cancelled-quantity argument
                        ' is BeforeQty minus AfterQty; for example, 5 before and 3 after passes 2.
                        If pt.Account = 凱基帳號 Then
                            委託回報(True, pt.Side, pt.AfterQty, cp提單, 履約價提單, pt.Price, MIT, pt.Symbol, oldOrder, pt.OrderNo, pt.WebID, pt.CNT, pt.OrderFunc, CInt(pt.BeforeQty) - CInt(pt.AfterQty), pt.ReportTime, pt.ErrMsg)
                        Else
                            writeLog("非選擇帳號委回 單號=" & pt.OrderNo & " 帳號=" & pt.Account)
                        End If

                        ' After replay has ended, the buffer is overwritten on every report, so it
                        ' always holds the newest report for each order number.
                        If Not 凱基委託回報回補暫存_Dic.ContainsKey(pt.OrderNo) Then
                            凱基委託回報回補暫存_Dic.Add(pt.OrderNo, pt)
                        Else
                            凱基委託回報回補暫存_Dic(pt.OrderNo) = pt
                        End If
                    Else
                        ' While replay is running, reports are buffered but not forwarded, and
                        ' only reports for the selected account are kept.
                        writeLog("凱基回補尚未結束 Package.DT = 2010")
                        If pt.Account = 凱基帳號 Then
                            If Not 凱基委託回報回補暫存_Dic.ContainsKey(pt.OrderNo) Then
                                凱基委託回報回補暫存_Dic.Add(pt.OrderNo, pt)
                            Else
                                If pt.OrderFunc = "I" Then
                                    If 凱基委託回報回補暫存_Dic(pt.OrderNo).OrderFunc = "D" Then
                                    End If
                                ElseIf pt.OrderFunc = "D" Then
                                    If 凱基委託回報回補暫存_Dic(pt.OrderNo).OrderFunc = "I" Then
                                        凱基委託回報回補暫存_Dic(pt.OrderNo) = pt
                                    End If
                                End If
                            End If
                        Else
                            writeLog("非選擇帳號回補 單號=" & pt.OrderNo & " 帳號=" & pt.Account)
                        End If

                    End If

                    ' Set for every TX report that gets this far, whether or not replay has
                    ' finished, so the margin state is queried again after any order change.
                    checkMarginBool = True
                    If pt.OrderFunc <> "I" AndAlso pt.OrderFunc <> "C" AndAlso pt.OrderFunc <> "R" AndAlso pt.OrderFunc <> "D" Then
                        Exit Sub
                    End If
                End If
            End If

        ElseIf Package.DT = CUShort("2011") Then
            ' Virtual-order mode drops fill reports before either the fill tally or the replay
            ' buffer is touched.
            If 虛擬checkbox = True Then
                writeLog("虛擬單 收到凱基PT2011 略過")
                Exit Sub
            End If
            Dim pt = DirectCast(Package, PT02011)

            writeLog("收到凱基PT2011  RequestId=" & pt.RequestId & "  WebID=" & pt.WebID & "  CNT=" & pt.CNT & "  OrderNo=" & pt.OrderNo & "  symbol=" & pt.Symbol & "  bs_Side=" & pt.Side & "  DealQty=" & pt.DealQty & "  DealPrice=" & pt.DealPrice & "  LeaveQty=" & pt.LeaveQty & "  Account=" & pt.Account)
            If Mid(pt.Symbol, 1, 2) = "TX" Then
                ' Same symbol filter and strike extraction as the order report above.
                If Len(pt.Symbol) >= 10 Then
                    Dim cp提單 As String = CP_Check(pt.Symbol)
                    Dim 履約價提單 As Integer = Mid(pt.Symbol, 4, 5)
                    If 凱基委託回報回補結束_dic(pt.Account) = True Then
                        ' The first fill for an order number seeds both the single and the total
                        ' quantity. Later fills add to the total and replace the remaining
                        ' quantity; for example, fills of 2 and then 1 give a 總成交量 of 3.
                        If Not 凱基已成交單號Dic.ContainsKey(pt.OrderNo) Then
                            Dim c As New 凱基已成交單號Class
                            c.成交價 = pt.DealPrice
                            c.成交時間 = pt.ReportTime
                            c.成交量 = pt.DealQty
                            c.買賣 = pt.Side
                            c.商品代碼 = pt.Symbol
                            c.總成交量 = pt.DealQty
                            c.剩餘量 = pt.LeaveQty
                            凱基已成交單號Dic.Add(pt.OrderNo, c)
                        Else
                            凱基已成交單號Dic(pt.OrderNo).剩餘量 = pt.LeaveQty
                            凱基已成交單號Dic(pt.OrderNo).總成交量 += CInt(pt.DealQty)
                        End If

                        If 凱基已成交單號Dic.ContainsKey(pt.OrderNo) Then
                            writeLog("收到凱基PT2011 單號=" & pt.OrderNo & " 單筆成交量=" & pt.DealQty & " 總成交量=" & 凱基已成交單號Dic(pt.OrderNo).總成交量)
                        End If
                        ' The order quantity passed on is DealQty plus LeaveQty, so a fill of 1
                        ' with 2 remaining reports an order of 3. Fills for other accounts still
                        ' update the tally above but are not forwarded.
                        If pt.Account = 凱基帳號 Then
                            成交回報(True, pt.Side, CInt(pt.DealQty) + CInt(pt.LeaveQty), pt.DealQty, 0,
                pt.LeaveQty, cp提單, 履約價提單, pt.DealPrice, "", pt.Symbol, pt.OrderNo, pt.ReportTime)
                        Else
                            writeLog("非選擇帳號成回 單號=" & pt.OrderNo & " 帳號=" & pt.Account)
                        End If

                        checkMarginBool = True
                        ' The fill replay buffer keeps only the first fill seen for each order
                        ' number. Later partial fills for that order are not added to it, either
                        ' here or during replay.
                        If Not 凱基成交回報回補暫存_Dic.ContainsKey(pt.OrderNo) Then
                            凱基成交回報回補暫存_Dic.Add(pt.OrderNo, pt)
                        End If
                    Else
                        ' During replay, fills are buffered for every account, unlike order
                        ' reports, which are filtered to the selected account.
                        writeLog("成交回報回補暫存 = " & pt.OrderNo)

                        If Not 凱基成交回報回補暫存_Dic.ContainsKey(pt.OrderNo) Then
                            凱基成交回報回補暫存_Dic.Add(pt.OrderNo, pt)
                        End If
                    End If
                End If
            End If

        ElseIf Package.DT = CUShort("1626") Then
            Dim pt = DirectCast(Package, P001626)
            writeLog("PT1626 return code = " & pt.Code)
            ' Code 9 stretches the query timer to 2500 ms and raises checkMarginBool so the query
            ' is sent again. Code 0 sets the timer back to 1100 ms. Any other code leaves the
            ' interval unchanged.
            If pt.Code = 9 Then
                checkMarginTimer.Interval = 2500
                checkMarginBool = True
                已經收到帳務回報 = True
                writeLog("PT1626 帳務頻繁查詢 2.5秒後重查")
            ElseIf pt.Code = 0 Then
                checkMarginTimer.Interval = 1100
            End If

            ' Only TWD rows are used. If several TWD rows arrive, the last one's values are the
            ' ones left in 實際帳務.
            If pt.Count > 0 Then
                For Each p1626_2 As P001626_2 In pt.p001626_2
                    If p1626_2.Currency = "TWD" Then
                        Dim st As String = ""

                        st = st & "  Currency=" & p1626_2.Currency
                        st = st & "  LCTDAB=" & p1626_2.LCTDAB
                        st = st & "  ORIGNFEE=" & p1626_2.ORIGNFEE
                        st = st & "  CTAXAMT=" & p1626_2.CTAXAMT
                        st = st & "  DWAMT=" & p1626_2.DWAMT
                        st = st & "  OSPRTLOS=" & p1626_2.OSPRTLOS
                        st = st & "  PRTLOS=" & p1626_2.PRTLOS
                        st = st & "  BMKTVAL=" & p1626_2.BMKTVAL
                        st = st & "  SMKTVAL=" & p1626_2.SMKTVAL
                        st = st & "  OPREMIUM1=" & p1626_2.OPREMIUM1
                        st = st & "  OPREMIUM2=" & p1626_2.OPREMIUM2
                        st = st & "  TPREMIUM=" & p1626_2.TPREMIUM
                        st = st & "  EQUITY=" & p1626_2.EQUITY
                        st = st & "  IAMT=" & p1626_2.IAMT
                        st = st & "  MAMT=" & p1626_2.MAMT
                        st = st & "  EXCESS=" & p1626_2.EXCESS
                        st = st & "  ORDEXCESS=" & p1626_2.ORDEXCESS
                        st = st & "  ORDAMT=" & p1626_2.ORDAMT
                        st = st & "  ExProfit=" & p1626_2.ExProfit
                        st = st & "  ORDAMTNOCN=" & p1626_2.ORDAMTNOCN
                        st = st & "  Premium=" & p1626_2.Premium
                        st = st & "  PTime=" & p1626_2.PTime
                        st = st & "  FloatProfit=" & p1626_2.FloatProfit
                        st = st & "  LASSPRTLOS=" & p1626_2.LASSPRTLOS
                        st = st & "  CLOSEAMT=" & p1626_2.CLOSEAMT
                        st = st & "  ORDIAMT=" & p1626_2.ORDIAMT
                        st = st & "  ORDMAMT=" & p1626_2.ORDMAMT
                        st = st & "  Balance=" & p1626_2.balance
                        st = st & "  IPremium=" & p1626_2.IPremium
                        st = st & "  ActMarketValue=" & p1626_2.ActMarketValue
                        st = st & "  FULLMTRISK=" & p1626_2.FULLMTRISK
                        st = st & "  FULLRISK=" & p1626_2.FULLRISK
                        st = st & "  MarginCall=" & p1626_2.MarginCall
                        已經收到帳務回報 = True
                        已經收到帳務回報_最後時間 = Now
                        writeLog("收到凱基PT1626(帳務查詢) " & st)
                        ' An account reply that arrives within 3 seconds of 最後組拆時間 sets
                        ' 組拆後查帳務後尚未成交.
                        If Now <= 最後組拆時間.AddSeconds(3) Then
                            組拆後查帳務後尚未成交 = True
                        End If
                        實際帳務.手續費 = p1626_2.ORIGNFEE             '使用實際帳務時取代自行計算-
                        實際帳務.稅 = p1626_2.CTAXAMT
                        實際帳務.存提款 = p1626_2.DWAMT
                        實際帳務.權益數 = p1626_2.EQUITY
                        實際帳務.權益總值 = p1626_2.ActMarketValue                '凱基版DLL
                        實際帳務.可動用金額 = p1626_2.ORDEXCESS
                        實際帳務.平倉損益 = p1626_2.OSPRTLOS
                        實際帳務.風險指標 = p1626_2.FULLMTRISK
                    End If
                Next

            Else
                writeLog("PT1626 pt.Count <= 0 pt.Count=" & pt.Count)

            End If

        ElseIf Package.DT = CUShort("1667") Then
            Dim pt = DirectCast(Package, P001667)
            writeLog("PT1667 return code = " & pt.Code)
            ' This reply is only logged; no state changes.
            Dim st As String = pt.BrokerId & "  " & pt.Account & "  " & pt.RequestID & "  " & pt.Message
            writeLog("收到凱基PT1667(網路組拆) " & st)
        ElseIf Package.DT = CUShort("1616") Then
            Dim pt = DirectCast(Package, P001616)
            ' Position sums are ignored while simulated ordering is on, so Symbol and the detail
            ' list keep their last values.
            If Not SimOrderCheckBox.Checked Then
                writeLog("PT1616 return code = " & pt.Code)
                If pt.Rows > 0 Then
                    Dim st As String = ""
                    For Each p1616_2 As P001616_2 In pt.p001616_2
                        st = st & "p1616部位: ComType=" & p1616_2.ComType & "  ComID=" & p1616_2.ComID & "  ComYM=" & p1616_2.ComYM & "  StrikePrice=" & p1616_2.StrikePrice & "  CP=" & p1616_2.CP & "  BS=" & p1616_2.BS & "  OTQty=" & p1616_2.OTQty & "  DealPrice=" & p1616_2.DealPrice & "  Account=" & p1616_2.Account & vbCrLf

                        ' Only option rows whose ComID starts with TX are matched against Symbol
                        ' keys.
                        If p1616_2.ComType = "O" AndAlso Mid(p1616_2.ComID, 1, 2) = "TX" AndAlso Not SimOrderCheckBox.Checked Then
                            Dim price As Integer = p1616_2.StrikePrice
                            ' The strike is padded to five characters to match the key layout, so
                            ' 9800 becomes "09800" while 12000 stays "12000".
                            Dim str_price As String = IIf(price >= 10000, CStr(price), "0" & price)
                            Dim yy As String = ""
                            ' The month suffix is chosen by CP. A CP other than C or P leaves yy
                            ' empty, and the resulting key will then only match a Symbol entry
                            ' keyed without a suffix.
                            If p1616_2.CP = "C" Then yy = C月份數轉英(p1616_2.ComYM)
                            If p1616_2.CP = "P" Then yy = P月份數轉英(p1616_2.ComYM)
                            Dim str_all As String = p1616_2.ComID + str_price + yy
                            If Symbol.ContainsKey(str_all) Then
                                Dim myoi As Integer = p1616_2.OTQty
                                Symbol(str_all).MyOI_Price = p1616_2.DealPrice     '只在虛擬單使用
                                If 實際帳務.我的部位DetailList.Count > 0 Then
                                    For n As Integer = 0 To 實際帳務.我的部位DetailList.Count - 1
                                        ' Leg 1 is checked first, so a detail row whose two legs
                                        ' both match the same key and side only gets its leg-1
                                        ' price updated.
                                        If str_all = 實際帳務.我的部位DetailList(n).完整代碼1 AndAlso p1616_2.BS = 實際帳務.我的部位DetailList(n).買賣1 Then
                                            實際帳務.我的部位DetailList(n).虛擬成交價1 = p1616_2.DealPrice
                                        ElseIf str_all = 實際帳務.我的部位DetailList(n).完整代碼2 AndAlso p1616_2.BS = 實際帳務.我的部位DetailList(n).買賣2 Then
                                            實際帳務.我的部位DetailList(n).虛擬成交價2 = p1616_2.DealPrice
                                        End If
                                    Next
                                End If
                            End If
                        End If

                    Next
                    在倉部位表格更新()
                    ' The table is refreshed only when rows arrive or the code is 0. A nonzero
                    ' code with no rows leaves the table as it was.
                    writeLog("收到凱基PT1616(部位彙總sum查詢結果)  正在更新部位1618=" & 正在更新部位1618 & vbCrLf & st)
                ElseIf pt.Code = 0 Then
                    在倉部位表格更新()
                    writeLog("收到凱基PT1616(部位彙總sum查詢結果) = 沒有部位  pt.Rows=0")
                End If
            End If
        ElseIf Package.DT = CUShort("1618") Then
            Dim pt = DirectCast(Package, P001618)
            ' With simulated ordering on, the detail list and the MyOI counts are not touched.
            If Not SimOrderCheckBox.Checked Then
                writeLog("PT1618 return code = " & pt.Code)
                正在更新部位 = True
                ' The detail list is cleared only once rows have actually arrived. The empty and
                ' error cases are handled separately below.
                If pt.Rows > 0 Then
                    實際帳務.我的部位DetailList.Clear()
                    Dim st As String = ""
                    For Each p1618_2 In pt.p001618_2
                        Dim 我的部位 As New 我的部位Class
                        ' Only rows whose first three ComID characters match 選擇的契約 are kept.
                        If Mid(p1618_2.ComID, 1, 3) = Mid(選擇的契約, 1, 3) Then
                        Else
                            Continue For
                        End If
                        我的部位.代碼1 = p1618_2.ComID
                        我的部位.年月1 = p1618_2.ComYM
                        我的部位.履約價1 = Val(p1618_2.StrikePrice)
                        我的部位.CP1 = p1618_2.CP
                        我的部位.完整代碼1 = 我的部位.代碼1 & IIf(我的部位.履約價1 < 10000, "0" & 我的部位.履約價1, 我的部位.履約價1) & IIf(我的部位.CP1 = "C", C月份數轉英(我的部位.年月1), P月份數轉英(我的部位.年月1))
                        我的部位.買賣1 = p1618_2.BS
                        我的部位.口數1 = p1618_2.Qty
                        我的部位.交易日期1 = p1618_2.TradeDate
                        我的部位.委託單號1 = p1618_2.OrdNo
                        我的部位.成交序號1 = p1618_2.MarketNo
                        我的部位.拆單序號1 = p1618_2.sNo

                        我的部位.組合單Bool = IIf(p1618_2.SPREAD = "Y", True, False)
                        If 我的部位.組合單Bool Then

                            ' A spread whose second leg belongs to another contract is dropped as
                            ' a whole, including its first leg.
                            If Mid(p1618_2.ComID2, 1, 3) = Mid(選擇的契約, 1, 3) Then
                            Else
                                Continue For
                            End If
                            我的部位.代碼2 = p1618_2.ComID2
                            我的部位.年月2 = p1618_2.ComYM2
                            我的部位.履約價2 = Val(p1618_2.StrikePrice2)
                            我的部位.CP2 = p1618_2.CP2
                            我的部位.完整代碼2 = 我的部位.代碼2 & IIf(我的部位.履約價2 < 10000, "0" & 我的部位.履約價2, 我的部位.履約價2) & IIf(我的部位.CP2 = "C", C月份數轉英(我的部位.年月2), P月份數轉英(我的部位.年月2))
                            我的部位.買賣2 = p1618_2.BS2
                            我的部位.口數2 = p1618_2.Qty2
                            我的部位.交易日期2 = p1618_2.TradeDate2
                            我的部位.委託單號2 = p1618_2.OrdNo2
                            我的部位.成交序號2 = p1618_2.MarketNo2
                            我的部位.拆單序號2 = p1618_2.sNo2
                        End If
                        實際帳務.我的部位DetailList.Add(我的部位)
                        ' The log text is collected only for rows that passed the contract filter.
                        st = st & "p1618部位: ComType=" & p1618_2.ComType & "  ComID=" & p1618_2.ComID & "  ComYM=" & p1618_2.ComYM & "  StrikePrice=" & p1618_2.StrikePrice & "  CP=" & p1618_2.CP & "  BS=" & p1618_2.BS & "  Qty=" & p1618_2.Qty & "  MixQty=" & p1618_2.MixQty & "  SPREAD=" & p1618_2.SPREAD & "  spKey=" & p1618_2.spKey & "  sNO=" & p1618_2.sNo & "  TradeDate=" & p1618_2.TradeDate & "  OrdNO=" & p1618_2.OrdNo & "  MarketNo=" & p1618_2.MarketNo & "  Account=" & p1618_2.Account & vbCrLf
                        If p1618_2.SPREAD = "Y" Then
                            st = st & "p1618部位2: ComType2=" & p1618_2.ComType2 & "  ComID2=" & p1618_2.ComID2 & "  ComYM2=" & p1618_2.ComYM2 & "  StrikePrice2=" & p1618_2.StrikePrice2 & "  CP2=" & p1618_2.CP2 & "  BS2=" & p1618_2.BS2 & "  Qty2=" & p1618_2.Qty2 & "  MixQty2=" & p1618_2.MixQty2 & "  sNO2=" & p1618_2.sNo2 & "  TradeDate2=" & p1618_2.TradeDate2 & "  OrdNO2=" & p1618_2.OrdNo2 & "  MarketNo2=" & p1618_2.MarketNo2 & vbCrLf
                        End If
                    Next
                    正在更新部位1618 = False
                    ' All counts are zeroed before summing, so symbols missing from this reply end
                    ' with no position rather than a stale one.
                    For Each str_all In Symbol.Keys
                        Symbol(str_all).MyOI = 0        '重置
                        Symbol(str_all).MyOI_B = 0      '重置
                        Symbol(str_all).MyOI_S = 0      '重置
                        Symbol(str_all).MyOI_Price = 0      '只在虛擬單使用
                    Next
                    ' Sells add to MyOI and buys subtract, while MyOI_B and MyOI_S hold positive
                    ' totals. For example, buying 2 and selling 3 of the same key gives MyOI 1,
                    ' MyOI_B 2 and MyOI_S 3.
                    For n As Integer = 0 To 實際帳務.我的部位DetailList.Count - 1
                        Dim d1 As String = 實際帳務.我的部位DetailList(n).完整代碼1
                        If d1 <> "" AndAlso Symbol.ContainsKey(d1) Then
                            If 實際帳務.我的部位DetailList(n).買賣1 = "S" Then
                                Symbol(d1).MyOI += 實際帳務.我的部位DetailList(n).口數1
                                Symbol(d1).MyOI_S += 實際帳務.我的部位DetailList(n).口數1
                            ElseIf 實際帳務.我的部位DetailList(n).買賣1 = "B" Then
                                Symbol(d1).MyOI += 實際帳務.我的部位DetailList(n).口數1 * -1
                                Symbol(d1).MyOI_B += 實際帳務.我的部位DetailList(n).口數1
                            End If
                        End If
                        ' For spreads the second leg is added to its own key the same way, so one
                        ' detail row can change two symbols.
                        If 實際帳務.我的部位DetailList(n).組合單Bool Then
                            Dim d2 As String = 實際帳務.我的部位DetailList(n).完整代碼2
                            If d2 <> "" AndAlso Symbol.ContainsKey(d2) Then
                                If 實際帳務.我的部位DetailList(n).買賣2 = "S" Then
                                    Symbol(d2).MyOI += 實際帳務.我的部位DetailList(n).口數2
                                    Symbol(d2).MyOI_S += 實際帳務.我的部位DetailList(n).口數2
                                ElseIf 實際帳務.我的部位DetailList(n).買賣2 = "B" Then
                                    Symbol(d2).MyOI += 實際帳務.我的部位DetailList(n).口數2 * -1
                                    Symbol(d2).MyOI_B += 實際帳務.我的部位DetailList(n).口數2
                                End If
                            End If
                        End If
                    Next
                    正在更新部位 = False
                    writeLog("收到凱基PT1618(部位彙總detail查詢結果) 正在更新部位1618=" & 正在更新部位1618 & vbCrLf & st)

                    Dim st2 As String = ""

                    For Each str_all In Symbol.Keys
                        ' Only symbols with a nonzero count are logged, which keeps the dump down
                        ' to held positions.
                        If Symbol(str_all).MyOI <> 0 OrElse Symbol(str_all).MyOI_B <> 0 OrElse Symbol(str_all).MyOI_S <> 0 Then
                            st2 = st2 & str_all & " : MyOI=" & Symbol(str_all).MyOI & " MyOI_B=" & Symbol(str_all).MyOI_B & " MyOI_S=" & Symbol(str_all).MyOI_S & vbCrLf
                        End If
                    Next

                    writeLog("收到凱基PT1618(部位彙總detail查詢結果) 後部位*=" & vbCrLf & st2)

                    更新在倉部位Sum()
                ElseIf pt.Code = 0 Then
                    實際帳務.我的部位DetailList.Clear()
                    For Each str_all As String In Symbol.Keys
                        Symbol(str_all).MyOI = 0     '重置
                        Symbol(str_all).MyOI_B = 0      '重置
                        Symbol(str_all).MyOI_S = 0      '重置
                        Symbol(str_all).MyOI_Price = 0      '只在虛擬單使用
                    Next
                    正在更新部位 = False
                    ' With code 0 and no rows, the list and counts are cleared the same way as
                    ' when rows arrive, so the grid shows no position.
                    writeLog("收到凱基PT1618(部位彙總detail查詢結果) = 沒有部位  pt.Rows=0 pt.code=0  " & AvailabelMarginLabel.Text)
                    在倉部位表格更新()
                    正在更新部位1618 = False
                Else
                    ' A nonzero code with no rows leaves the detail list and the MyOI counts
                    ' unchanged. Only the interval of 執行組單周期Timer and the two update flags are
                    ' touched.
                    writeLog("收到凱基PT1618(部位彙總detail查詢結果) = 沒有部位  pt.Rows=0 pt.code<>0  " & AvailabelMarginLabel.Text)
                    '若組單週期為25-35秒，則隨機偏移Interval：-1250~-1000 或 +1000~+1250
                    If 執行組單周期Timer.Interval >= 25000 AndAlso 執行組單周期Timer.Interval <= 35000 Then
                        Dim adjust As Integer
                        If SecureRandomBit() = 0 Then
                            adjust = SecureRandomInt(-1250, -999)
                        Else
                            adjust = SecureRandomInt(1000, 1251)
                        End If
                        Dim newInterval As Integer = 執行組單周期Timer.Interval + adjust
                        ' The result is clamped back into 25000 to 35000 ms. For example, 34500
                        ' plus 1100 gives 35600, which is clamped to 35000.
                        newInterval = Math.Max(25000, Math.Min(35000, newInterval))
                        執行組單周期Timer.Interval = newInterval
                        writeLog("組單週期 Interval 更新為 " & newInterval & " (偏移=" & adjust & ")")
                    End If
                    正在更新部位 = False
                    正在更新部位1618 = False
                End If
            End If
        End If

    End Sub

End Class
