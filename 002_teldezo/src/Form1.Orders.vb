Imports Intelligence

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Simulated orders are numbered "test" and a running number (EditOrderStatusDataGridView knows
    ''' them by that prefix).
    ''' </summary>
    Private 虛擬單號 As Integer
    ''' <summary>
    ''' Cancels sent per order number; past three no more are sent (ShowOrderNotDeleted).
    ''' </summary>
    Private 刪單次數Dic As New Dictionary(Of String, Integer)
    Private 一分鐘買單數, 一分鐘賣單數 As Integer
    Private Const 一分鐘下單上限 As Integer = 100

    ''' <summary>
    ''' Sends one order (real) or books it in the simulation; source names who placed it. A real
    ''' order goes to the broker with its request id kept for the acknowledgement (PT02002); a
    ''' simulated one is confirmed at once and waits in OrderNo_Dic for SimTimer.
    ''' </summary>
    Public Sub Order(real As Boolean, BS As String, qty As Integer, CP As String, strike As String, price As Double, RIF As String, symbol As String, source As String)
        writeLog("Order real=" & real & " BS=" & BS & " qty=" & qty & " CP=" & CP & " strike=" & strike & " price=" & price & " RIF=" & RIF & " symbol=" & symbol & " source=" & source, True)
        If BS = "B" Then 一分鐘買單數 += 1 Else 一分鐘賣單數 += 1
        產出下單理由回報(source, BS, CP, symbol, "口數=" & qty & " 價格=" & price)
        If real Then
            Dim requestId As Long = tfcom.GetRequestId()
            RequestID_dic(requestId) = source
            Dim rc As Long = tfcom.Order(ORDER_TYPE.NEW, MARKET_FLAG.OPTION, requestId, 凱基分公司, 凱基帳號, "", symbol,
                                         If(BS = "B", SIDE_FLAG.BUY, SIDE_FLAG.SELL), PRICE_FLAG.LIMIT, CDec(price), 委託條件(RIF), CUShort(qty),
                                         POSITION_EFFECT.AUTO, OFFICE_FLAG.NONE)
            If rc <> 0 Then writeLog("委託失敗 " & tfcom.GetOrderErrMsg(rc) & " symbol=" & symbol & " source=" & source, True)
        ElseIf qty > 0 Then
            虛擬單號 += 1
            Dim no As String = "test" & 虛擬單號.ToString("00000")
            委託回報(False, BS, qty, CP, Val(strike), price, RIF, symbol, source, no, "", "", "I", 0, Now.ToString("HHmmssfff"))
            ' Its row now, before SimTimer may fill it and take it out of OrderNo_Dic.
            ReLoadOrderStatus()
        End If
    End Sub

    Private Function 委託條件(RIF As String) As TIME_IN_FORCE
        Return If(RIF = "I", TIME_IN_FORCE.IOC, If(RIF = "F", TIME_IN_FORCE.FOK, TIME_IN_FORCE.ROD))
    End Function

    ''' <summary>
    ''' Cancels an order: a simulated one leaves OrderNo_Dic at once; a real one is sent to the
    ''' broker, at most three times, and its row shows 正在刪 until the cancel report comes back.
    ''' An order unknown or filled whole gets no cancel.
    ''' </summary>
    Public Sub Delete(orderNo As String, source As String)
        writeLog("Delete 單號=" & orderNo & " source=" & source, True)
        If Not OrderNo_Dic.ContainsKey(orderNo) OrElse (OrderNo_Dic(orderNo).dealQty > 0 AndAlso OrderNo_Dic(orderNo).leaveQty = 0) Then
            ShowOrderNotDeleted(orderNo, False)
            Exit Sub
        End If
        Dim o As OrderNoDicClass = OrderNo_Dic(orderNo)
        If Not o.real Then
            OrderNo_Dic.Remove(orderNo)
            更新委託列(orderNo, "C", "", 0)
            Exit Sub
        End If
        刪單次數Dic(orderNo) = If(刪單次數Dic.ContainsKey(orderNo), 刪單次數Dic(orderNo), 0) + 1
        If 刪單次數Dic(orderNo) > 3 Then
            ShowOrderNotDeleted(orderNo, True)
            Exit Sub
        End If
        For Each row As DataGridViewRow In OrderStatusDataGridView.Rows
            If SafeCellString(row.Cells("委託書號O")) = orderNo Then row.Cells("委託回報O").Value = "正在刪"
        Next
        送改單(ORDER_TYPE.CANCEL, orderNo, o, 0, 0)
    End Sub

    ''' <summary>
    ''' 減量Form (reduce) and 改價Form: the order keeps qty lots, or gets the new price.
    ''' </summary>
    Public Sub 改單(orderNo As String, 減量 As Boolean, value As Decimal)
        writeLog("改單 單號=" & orderNo & If(減量, " 減量為 ", " 改價為 ") & value, True)
        If Not OrderNo_Dic.ContainsKey(orderNo) Then Exit Sub
        Dim o As OrderNoDicClass = OrderNo_Dic(orderNo)
        If 減量 AndAlso value >= o.qty Then Exit Sub
        If o.real AndAlso 送改單(If(減量, ORDER_TYPE.MODIFY_QTY, ORDER_TYPE.MODIFY_PRICE), orderNo, o, If(減量, o.qty - value, 0), value) <> 0 Then Exit Sub
        If 減量 Then
            If Not o.real Then o.cancelQty += o.qty - value
            o.qty = value
            If Not o.real Then 更新委託列(orderNo, If(value = 0, "C", "D"), "", value)
            If value = 0 AndAlso Not o.real Then OrderNo_Dic.Remove(orderNo)
        Else
            o.p = value
            If Not o.real Then 更新委託列(orderNo, "R", value.ToString(), 0)
        End If
    End Sub

    Private Function 送改單(type As ORDER_TYPE, orderNo As String, o As OrderNoDicClass, qty As Integer, price As Decimal) As Long
        Dim rc As Long = tfcom.Order(type, MARKET_FLAG.OPTION, tfcom.GetRequestId(), 凱基分公司, 凱基帳號, "", o.symbolCode,
                                     If(o.bs = "B", SIDE_FLAG.BUY, SIDE_FLAG.SELL), PRICE_FLAG.LIMIT, price, TIME_IN_FORCE.ROD, CUShort(qty),
                                     POSITION_EFFECT.AUTO, OFFICE_FLAG.NONE, o.WebID, o.CNT, orderNo)
        If rc <> 0 Then writeLog(type.ToString() & " 失敗 單號=" & orderNo & " " & tfcom.GetOrderErrMsg(rc), True)
        Return rc
    End Function

    ''' <summary>
    ''' Shows a cancel (C), a quantity cut to leaves lots (D) or a new price (R) in the order's row;
    ''' a cancelled order loses its buttons and its entry in 委託單號詳細資料.
    ''' </summary>
    Private Sub 更新委託列(orderNo As String, func As String, price As String, leaves As Integer)
        For Each row As DataGridViewRow In OrderStatusDataGridView.Rows
            If SafeCellString(row.Cells("委託書號O")) <> orderNo Then Continue For
            If func = "R" Then
                row.Cells("委託價O").Value = price
                Continue For
            End If
            row.Cells("取消量O").Value = CInt(Val(SafeCellString(row.Cells("委託量O")))) - CInt(Val(SafeCellString(row.Cells("成交量O")))) - leaves
            If func = "C" OrElse leaves = 0 Then
                row.Cells("刪O").Value = ""
                row.Cells("量O").Value = ""
                row.Cells("價O").Value = ""
                row.Cells("委託回報O").Value = "刪單成功"
                委託單號詳細資料.Remove(orderNo)
            End If
        Next
    End Sub

    ''' <summary>
    ''' The broker's latest report of each order (凱基委託回報回補暫存_Dic) shown in the grid for
    ''' one kind of report.
    ''' </summary>
    Private Sub 套用委託回報(func As String)
        For Each pt In 凱基委託回報回補暫存_Dic.Values.ToList()
            If pt.OrderFunc = func Then 更新委託列(pt.OrderNo, func, pt.Price, CInt(pt.AfterQty))
        Next
    End Sub

    ''' <summary>
    ''' Adds a row with 刪/量/價 for every order in OrderNo_Dic not yet in the grid, then shows the
    ''' cancels, price changes and cuts reported so far.
    ''' </summary>
    Private Sub ReLoadOrderStatus()
        For Each no In OrderNo_Dic.Keys.ToList()
            If OrderStatusDataGridView.Rows.Cast(Of DataGridViewRow)().Any(Function(r) SafeCellString(r.Cells("委託書號O")) = no) Then Continue For
            Dim o As OrderNoDicClass = OrderNo_Dic(no)
            Dim 明細 As 委託單號詳細資料class = Nothing
            委託單號詳細資料.TryGetValue(no, 明細)
            OrderStatusDataGridView.Rows.Add("刪", "量", "價", no, o.Source, o.bs, If(o.CP <> "", o.CP, CP_Check(o.symbolCode)), o.symbolCode, o.p, o.qty, 0, "", 0,
                                             If(明細 Is Nothing, Now, 明細.委託時間).ToString("yyyy/MM/dd HH:mm:ss"), "",
                                             If(明細 Is Nothing OrElse 明細.錯誤訊息 = "", "正常", 明細.錯誤訊息), o.RIF)
        Next
        ClearCancelStatus()
        AfterReplaceStatus()
        AfterDealStatus()
    End Sub

    Private Sub ClearCancelStatus()
        套用委託回報("C")
    End Sub

    Private Sub AfterReplaceStatus()
        套用委託回報("R")
    End Sub

    Private Sub AfterDealStatus()
        套用委託回報("D")
    End Sub

    Private Function SafeCellString(cell As DataGridViewCell) As String
        If cell Is Nothing OrElse cell.Value Is Nothing Then Return ""
        Return cell.Value.ToString()
    End Function

    ''' <summary>
    ''' The order time of a grid row as a Date; Object because DeleteAll stores it in an Integer.
    ''' </summary>
    Private Function ParseLogTime(text As String) As Object
        Dim t As Date
        Return If(Date.TryParse(text, t), t, Date.MinValue)
    End Function

    ''' <summary>
    ''' The end of the recovery of an account's reports: from then on its reports are handled
    ''' live, and the recovered ones of the chosen account fill the grid, on the reports' own
    ''' thread, so that no live report is kept and then put in a second time.
    ''' </summary>
    Private Sub tfcom_OnRecoverStatus(sender As Object, Topic As String, status As RECOVER_STATUS, RecoverCount As UInteger) Handles tfcom.OnRecoverStatus
        Dim account As String = Mid(Topic, InStrRev(Topic, "-") + 1)
        writeLog("凱基回補 " & Topic & " " & status.ToString() & " 筆數=" & RecoverCount, False)
        凱基委託回報回補結束_dic(account) = (status = RECOVER_STATUS.RECOVER_END)
        If 凱基委託回報回補結束_dic(account) AndAlso account = 凱基帳號 AndAlso Not 虛擬checkbox Then
            更新凱基委成回回補資料(account)
        End If
    End Sub

    ''' <summary>
    ''' Puts the account's reports kept so far (the latest per order, then the fills) into the
    ''' order grid as 回補, without counting the fills in the positions again.
    ''' </summary>
    Private Sub 更新凱基委成回回補資料(account As String)
        For Each pt In 凱基委託回報回補暫存_Dic.Values.Where(Function(p) p.Account = account).ToList()
            Dim source As String = If(thisCNT_Dic.ContainsKey(pt.CNT), thisCNT_Dic(pt.CNT), "回補")
            委託回報(True, pt.Side, Math.Max(CInt(pt.AfterQty), CInt(pt.BeforeQty)), CP_Check(pt.Symbol), Val(Mid(pt.Symbol, 4, 5)), pt.Price, pt.TimeInForce,
                 pt.Symbol, source, pt.OrderNo, pt.WebID, pt.CNT, "I", 0, pt.ReportTime, pt.ErrMsg)
        Next
        For Each pt In 凱基成交回報回補暫存_Dic.Values.Where(Function(p) p.Account = account).ToList()
            成交回報(True, pt.Side, CInt(pt.DealQty) + CInt(pt.LeaveQty), pt.DealQty, 0, pt.LeaveQty, CP_Check(pt.Symbol), Val(Mid(pt.Symbol, 4, 5)),
                 pt.DealPrice, "", pt.Symbol, pt.OrderNo, pt.ReportTime, True)
        Next
    End Sub

    Private Sub FindAsk1Bid1()
        For Each code In Symbol.Keys.ToList()
            quote1.RetriveLastPrice("TW." & code)
        Next
    End Sub

    ''' <summary>
    ''' The product part of a contract such as "TXO-202501".
    ''' </summary>
    Private Function ChangeMarket(contract As String) As String
        Return Split(contract, "-")(0)
    End Function

#Region "手動下單"
    Private Function 手動代碼() As String
        Return If(HandCPComboBox.SelectedIndex = 0, HandCallSymbolComboBox.Text, HandPutSymbolComboBox.Text)
    End Function

    Private Sub HandOrderButton_Click(sender As Object, e As EventArgs) Handles HandOrderButton.Click
        Dim code As String = 手動代碼()
        If code = "" Then Exit Sub
        Order(Not SimOrderCheckBox.Checked, If(HandBSComboBox.Text = "BUY", "B", "S"), HandQtyNumericUpDown.Value, If(HandCPComboBox.SelectedIndex = 0, "C", "P"),
              Mid(code, 4, 5), HandPriceNumericUpDown.Value, Strings.Left(HandRIFComboBox.Text, 1), code, "手動下單")
    End Sub

    ''' <summary>
    ''' The code box of the chosen side shows; the price follows side, code and price level.
    ''' </summary>
    Private Sub HandCPComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles HandCPComboBox.SelectedIndexChanged
        HandCallSymbolComboBox.Visible = HandCPComboBox.SelectedIndex = 0
        HandPutSymbolComboBox.Visible = Not HandCallSymbolComboBox.Visible
        手動委託價()
    End Sub

    Private Sub 手動委託價() Handles HandBSComboBox.SelectedIndexChanged, HandCallSymbolComboBox.SelectedIndexChanged,
                                    HandPutSymbolComboBox.SelectedIndexChanged, HandFlagComboBox.SelectedIndexChanged
        Dim code As String = 手動代碼()
        If code <> "" Then HandPriceNumericUpDown.Value = CheckOPOrderPrice(If(HandBSComboBox.Text = "BUY", "B", "S"), code, HandFlagComboBox.Text)
    End Sub

    ''' <summary>
    ''' The arrows step by the option's price tick at that price.
    ''' </summary>
    Private Sub HandPriceNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles HandPriceNumericUpDown.ValueChanged
        Dim p As Decimal = HandPriceNumericUpDown.Value
        HandPriceNumericUpDown.Increment = If(p < 10, 0.1D, If(p < 50, 0.5D, If(p < 500, 1D, If(p < 1000, 5D, 10D))))
    End Sub
#End Region

    ''' <summary>
    ''' Once a minute: the orders sent in the last minute; past the limit ordering stops (停止下單).
    ''' </summary>
    Private Sub 檢查1分鐘買賣次數Timer_Tick(sender As Object, e As EventArgs) Handles 檢查1分鐘買賣次數Timer.Tick
        writeLog("1分鐘買賣次數 買=" & 一分鐘買單數 & " 賣=" & 一分鐘賣單數, False)
        If 一分鐘買單數 + 一分鐘賣單數 > 一分鐘下單上限 Then
            StopOrderCheckBox.Checked = True
            writeSimpleLog("1分鐘內下單 " & (一分鐘買單數 + 一分鐘賣單數) & " 次，停止下單")
        End If
        一分鐘買單數 = 0
        一分鐘賣單數 = 0
    End Sub

    ''' <summary>
    ''' 設定虛擬帳務: shows the simulated account's settings, or (apply) starts the account again from
    ''' the capital given and keeps the settings in conf\setbill.txt.
    ''' </summary>
    Friend Sub 虛擬帳務設定(dlg As 設定虛擬帳務, apply As Boolean)
        If Not apply Then
            dlg.起始資金NumericUpDown.Value = 虛擬帳務.起始資金
            dlg.A值NumericUpDown.Value = 選擇權A值
            dlg.B值NumericUpDown.Value = 選擇權B值
            dlg.手續費NumericUpDown.Value = 自設手續費
            Exit Sub
        End If
        選擇權A值 = dlg.A值NumericUpDown.Value
        選擇權B值 = dlg.B值NumericUpDown.Value
        自設手續費 = dlg.手續費NumericUpDown.Value
        重設初始資金_時間 = Now.ToString("yyyy/MM/dd HH:mm:ss")
        With 虛擬帳務
            .起始資金 = dlg.起始資金NumericUpDown.Value
            .權益數 = .起始資金
            .權益總值 = .起始資金
            .可動用金額 = .起始資金
            .平倉損益 = 0
            .手續費 = 0
            .稅 = 0
            .獲利金額 = 0
        End With
        IO.File.WriteAllText(mydocpath & "\conf\setbill.txt", Encrypt(String.Join(",", 虛擬帳務.起始資金, 選擇權A值, 選擇權B值, 自設手續費, 重設初始資金_時間), "CHANGEME"), System.Text.Encoding.UTF8)
        SaveMyOI()
    End Sub
End Class
