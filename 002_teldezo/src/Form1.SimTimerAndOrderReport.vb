' Simulates fills for virtual orders on a timer and processes order reports from the trading side.
' 委託回報 records each reported order number in OrderNo_Dic and tracks order details in 委託單號詳細資料. It
' also updates the quota-rejection flag of the CP ratio strategy, can push a Telegram notice, and
' schedules a grid refresh on the UI thread. On every tick during trading hours, SimTimer_Tick
' checks the virtual (real = False) entries in OrderNo_Dic against the quotes in Symbol. Filled
' entries are reported through 成交回報 and removed, while unfilled non-R entries are cancelled
' through Delete.
Imports 富邦quoteCOMLib
Imports 富邦tradeCOMLib
Imports 富邦.富邦package
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Net.Http
Imports System.Web
Imports HtmlAgilityPack
Imports System.Math
Imports TradeCom
Imports Telegram.Bot
Imports Telegram.Bot.Types
Imports Telegram.Bot.Types.Enums
Imports System.Management 'WMI命名空間
Imports System.Data.SqlClient
Imports System.Threading.Thread
Imports Telegram.Bot.Args
Imports Google.Apis.Sheets.v4
Imports Google.Apis.Sheets.v4.Data
Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Services
Imports System.IO.Compression

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keyed by order number. An entry is created with zero filled volume on the first "I" report
    ''' and dropped on a "D" report, so it only holds orders that have been acknowledged and not yet
    ''' reported with "D".
    ''' </summary>
    Private 委託單號詳細資料 As New Dictionary(Of String, 委託單號詳細資料class)

    Public 設定 As New 設定Class

    Private CP比值平衡法 As New CP比值平衡法Class

    ''' <summary>
    ''' Declared WithEvents so the form can handle its events. 委託回報 uses it to send order notices to
    ''' TG_ChatId.
    ''' </summary>
    Public WithEvents TG2 As TelegramBotClient

    ''' <summary>
    ''' Matches virtual orders against current quotes. A buy fills at the ask when the ask is at or
    ''' below the limit, and a sell fills at the bid when the bid is at or above it. A zero quote
    ''' never fills.
    ''' </summary>
    Private Sub SimTimer_Tick(sender As Object, e As EventArgs) Handles SimTimer.Tick
        Dim 開始結束時間 As Boolean = False
        Dim 晚上時段 As Boolean = False

        Select Case True
            ' Select Case True takes the first matching window. The day window runs 08:45–13:45
            ' and the night window runs from 15:00 to 05:00, so ticks between 13:45 and 15:00 or
            ' between 05:00 and 08:45 do nothing.
            Case TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("08:45:00") AndAlso TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("13:45:00")
                開始結束時間 = True
            ' The night window spans midnight, so it uses OrElse: 23:10 passes the first test and
            ' 02:00 passes the second.
            Case TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("15:00:00") OrElse TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("05:00:00")
                晚上時段 = True
            Case Else
                開始結束時間 = False
        End Select


        If 開始結束時間 OrElse 晚上時段 Then
            If OrderNo_Dic.Count > 0 Then
                Dim DeleteList As New List(Of String)

                ' Iterates over a copy of the keys, so entries can be added or removed by calls
                ' made inside the loop without breaking the enumeration.
                For Each key In OrderNo_Dic.Keys.ToList

                    ' Single-leg virtual orders are handled here, only when their symbol has a
                    ' quote entry. Orders with real = True are never touched by the simulator.
                    If Symbol.ContainsKey(OrderNo_Dic(key).symbolCode) AndAlso OrderNo_Dic(key).real = False Then
                        ' An "R" order stays in OrderNo_Dic when it does not fill, so it is
                        ' checked again on the next tick. Only this branch forwards the order's
                        ' cancelQty to 成交回報.
                        If OrderNo_Dic(key).RIF = "R" Then
                            If OrderNo_Dic(key).bs = "B" Then
                                ' Example: with a buy limit of 52 and an ask of 51.5, the fill is
                                ' reported at 51.5 for the full qty. With an ask of 53, nothing
                                ' happens and the order waits.
                                If Symbol(OrderNo_Dic(key).symbolCode).賣價 > 0 AndAlso Symbol(OrderNo_Dic(key).symbolCode).賣價 <= Convert.ToDouble(OrderNo_Dic(key).p) Then
                                    成交回報(False, OrderNo_Dic(key).bs, OrderNo_Dic(key).qty, OrderNo_Dic(key).qty, OrderNo_Dic(key).cancelQty, 0, OrderNo_Dic(key).CP, OrderNo_Dic(key).strike, Symbol(OrderNo_Dic(key).symbolCode).賣價, OrderNo_Dic(key).RIF, OrderNo_Dic(key).symbolCode, key, Now.ToString("HHmmssfff"), False, 0, 0)
                                    DeleteList.Add(key)
                                End If
                            ElseIf OrderNo_Dic(key).bs = "S" Then
                                If Symbol(OrderNo_Dic(key).symbolCode).買價 > 0 AndAlso Symbol(OrderNo_Dic(key).symbolCode).買價 >= Convert.ToDouble(OrderNo_Dic(key).p) Then
                                    成交回報(False, OrderNo_Dic(key).bs, OrderNo_Dic(key).qty, OrderNo_Dic(key).qty, OrderNo_Dic(key).cancelQty, 0, OrderNo_Dic(key).CP, OrderNo_Dic(key).strike, Symbol(OrderNo_Dic(key).symbolCode).買價, OrderNo_Dic(key).RIF, OrderNo_Dic(key).symbolCode, key, Now.ToString("HHmmssfff"), False, 0, 0)
                                    DeleteList.Add(key)
                                End If
                            End If
                        Else
                            ' Every other RIF value gets a single chance. It fills now at the
                            ' quoted price, or Delete is called right away.
                            If OrderNo_Dic(key).bs = "B" Then
                                If Symbol(OrderNo_Dic(key).symbolCode).賣價 > 0 AndAlso Symbol(OrderNo_Dic(key).symbolCode).賣價 <= Convert.ToDouble(OrderNo_Dic(key).p) Then
                                    成交回報(False, OrderNo_Dic(key).bs, OrderNo_Dic(key).qty, OrderNo_Dic(key).qty, 0, 0, OrderNo_Dic(key).CP, OrderNo_Dic(key).strike, Symbol(OrderNo_Dic(key).symbolCode).賣價, OrderNo_Dic(key).RIF, OrderNo_Dic(key).symbolCode, key, Now.ToString("HHmmssfff"), False, 0, 0)
                                    DeleteList.Add(key)
                                Else
                                    Delete(key, OrderNo_Dic(key).Source)
                                End If
                            ElseIf OrderNo_Dic(key).bs = "S" Then
                                If Symbol(OrderNo_Dic(key).symbolCode).買價 > 0 AndAlso Symbol(OrderNo_Dic(key).symbolCode).買價 >= Convert.ToDouble(OrderNo_Dic(key).p) Then
                                    成交回報(False, OrderNo_Dic(key).bs, OrderNo_Dic(key).qty, OrderNo_Dic(key).qty, 0, 0, OrderNo_Dic(key).CP, OrderNo_Dic(key).strike, Symbol(OrderNo_Dic(key).symbolCode).買價, OrderNo_Dic(key).RIF, OrderNo_Dic(key).symbolCode, key, Now.ToString("HHmmssfff"), False, 0, 0)
                                    DeleteList.Add(key)
                                Else
                                    Delete(key, OrderNo_Dic(key).Source)
                                End If
                            End If
                        End If
                    ElseIf OrderNo_Dic(key).real = False Then
                        Dim ShortSymbolCode As String
                        Dim LongsymbolCode As String
                        Dim Spread_ask_bid As Decimal
                        Dim Long_ask_bid As Decimal
                        Dim Short_ask_bid As Decimal

                        If InStr(OrderNo_Dic(key).symbolCode, "/") > 0 OrElse InStr(OrderNo_Dic(key).symbolCode, ":") > 0 Then
                            ' A combination order with RIF "R" is neither filled nor cancelled
                            ' here and stays in OrderNo_Dic unchanged.
                            If OrderNo_Dic(key).RIF <> "R" Then
                                If InStr(OrderNo_Dic(key).symbolCode, "/") > 0 Then
                                    ' For "/" codes, the long leg is characters 1–8 plus 15–16,
                                    ' and the short leg is characters 1–3, then 10–14, then 15–16.
                                    ' Both legs share the first three characters and the last two.
                                    LongsymbolCode = Mid(OrderNo_Dic(key).symbolCode, 1, 8) & Mid(OrderNo_Dic(key).symbolCode, 15, 2)
                                    ShortSymbolCode = Mid(OrderNo_Dic(key).symbolCode, 1, 3) & Mid(OrderNo_Dic(key).symbolCode, 10, 5) & Mid(OrderNo_Dic(key).symbolCode, 15, 2)

                                    If OrderNo_Dic(key).bs = "B" Then
                                        ' A buy pays the short leg's ask and receives the long
                                        ' leg's bid. For example, a short ask of 50 and a long bid
                                        ' of 30 give a spread of 20, which fills against a limit
                                        ' of 22.
                                        Spread_ask_bid = Symbol(ShortSymbolCode).賣價 - Symbol(LongsymbolCode).買價
                                        Long_ask_bid = Symbol(LongsymbolCode).買價
                                        Short_ask_bid = Symbol(ShortSymbolCode).賣價
                                    ElseIf OrderNo_Dic(key).bs = "S" Then
                                        Spread_ask_bid = Symbol(ShortSymbolCode).買價 - Symbol(LongsymbolCode).賣價
                                        Long_ask_bid = Symbol(LongsymbolCode).賣價
                                        Short_ask_bid = Symbol(ShortSymbolCode).買價
                                    End If
                                ElseIf InStr(OrderNo_Dic(key).symbolCode, ":") > 0 Then
                                    ' For ":" codes, the long leg is the first 10 characters. The
                                    ' short leg is the first 3 characters followed by characters
                                    ' 12–18.
                                    LongsymbolCode = Mid(OrderNo_Dic(key).symbolCode, 1, 10)
                                    ShortSymbolCode = Mid(OrderNo_Dic(key).symbolCode, 1, 3) & Mid(OrderNo_Dic(key).symbolCode, 12, 7)
                                    If OrderNo_Dic(key).bs = "B" Then
                                        ' Both legs are bought together, so the combined price is
                                        ' the sum of the two asks (or the two bids for a sell).
                                        ' For example, asks of 12 and 15 give a combined price of
                                        ' 27.
                                        Spread_ask_bid = Symbol(ShortSymbolCode).賣價 + Symbol(LongsymbolCode).賣價
                                        Long_ask_bid = Symbol(LongsymbolCode).賣價
                                        Short_ask_bid = Symbol(ShortSymbolCode).賣價
                                    ElseIf OrderNo_Dic(key).bs = "S" Then
                                        Spread_ask_bid = Symbol(ShortSymbolCode).買價 + Symbol(LongsymbolCode).買價
                                        Long_ask_bid = Symbol(LongsymbolCode).買價
                                        Short_ask_bid = Symbol(ShortSymbolCode).買價
                                    End If
                                End If
                                If OrderNo_Dic(key).bs = "B" Then
                                    ' Both leg quotes must be positive, so a missing side on
                                    ' either leg cancels the order instead of filling it at a
                                    ' partial price. The leg prices are passed to 成交回報 as the last
                                    ' two arguments.
                                    If Long_ask_bid > 0 AndAlso Short_ask_bid > 0 AndAlso Spread_ask_bid <= OrderNo_Dic(key).p Then
                                        成交回報(False, OrderNo_Dic(key).bs, OrderNo_Dic(key).qty, OrderNo_Dic(key).qty, 0, 0, OrderNo_Dic(key).CP, OrderNo_Dic(key).strike, Spread_ask_bid, OrderNo_Dic(key).RIF, OrderNo_Dic(key).symbolCode, key, Now.ToString("HHmmssfff"), False, Convert.ToDouble(Long_ask_bid), Convert.ToDouble(Short_ask_bid))
                                        DeleteList.Add(key)
                                    Else
                                        Delete(key, OrderNo_Dic(key).Source)
                                    End If
                                ElseIf OrderNo_Dic(key).bs = "S" Then
                                    If Long_ask_bid > 0 AndAlso Short_ask_bid > 0 AndAlso Spread_ask_bid >= OrderNo_Dic(key).p Then
                                        成交回報(False, OrderNo_Dic(key).bs, OrderNo_Dic(key).qty, OrderNo_Dic(key).qty, 0, 0, OrderNo_Dic(key).CP, OrderNo_Dic(key).strike, Spread_ask_bid, OrderNo_Dic(key).RIF, OrderNo_Dic(key).symbolCode, key, Now.ToString("HHmmssfff"), False, Convert.ToDouble(Long_ask_bid), Convert.ToDouble(Short_ask_bid))
                                        DeleteList.Add(key)
                                    Else
                                        Delete(key, OrderNo_Dic(key).Source)
                                    End If
                                End If
                            End If
                        End If
                    End If

                Next

                ' Filled orders are removed only after the scan, so a filled key is not revisited
                ' during the same tick.
                If DeleteList.Count > 0 Then
                    For Each bs In DeleteList
                        OrderNo_Dic.Remove(bs)
                    Next
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Handles an order report for any OrderFunc ("I", "C", "R" or "D"). Reports marked real are
    ''' ignored past the detail bookkeeping while simulated ordering is switched on.
    ''' </summary>
    Public Sub 委託回報(real As Boolean, bs As String, qty As Integer, CP As String, strike As Integer, price As Decimal, RIF As String, symbolCode As String, Source As String, 委託書號 As String, WebID As String, CNT As String, OrderFunc As String, cancelQty As Integer, reportTime As String, Optional ErrMsg As String = "")

        writeLog("收到委託回報 real=" & real & " bs=" & bs & " qty=" & qty & " CP=" & CP & " strike=" & strike & " price=" & price & " RIF=" & RIF & " symbolCode=" & symbolCode & " Source=" & Source & " OrderNo=" & 委託書號 & " WebID=" & WebID & " CNT=" & CNT & " OrderFunc=" & OrderFunc & " CancelQty=" & cancelQty & " ErrMsg=" & ErrMsg, False)
        writeLog("SimOrderCheckBox.checked = " & SimOrderCheckBox.Checked, False)

        '委託確認回來就Add進去 減少改單時找不到
        If OrderFunc = "I" Then
            If 委託單號詳細資料.ContainsKey(委託書號) Then
            Else
                Dim O As New 委託單號詳細資料class
                O.原始委託量 = qty
                O.總成交量 = 0
                O.委託來源 = Source
                O.委託時間 = Now()
                O.錯誤訊息 = ErrMsg
                委託單號詳細資料.Add(委託書號, O)
                writeLog("Add 委託單號詳細資料 單號=" & 委託書號 & " 原始委託量=" & O.原始委託量 & " 委託來源=" & O.委託來源 & " 委託時間=" & O.委託時間 & " 錯誤訊息=" & O.錯誤訊息, False)
            End If
        ElseIf OrderFunc = "D" Then
            If 委託單號詳細資料.ContainsKey(委託書號) Then
                委託單號詳細資料.Remove(委託書號)
                writeLog("Remove 委託單號詳細資料 單號=" & 委託書號, False)
            End If
        End If


        ' In simulated mode, a real report still updates 委託單號詳細資料 above but then stops here. That
        ' keeps it out of OrderNo_Dic, the strategy flag, notices and grid refreshes.
        If SimOrderCheckBox.Checked = True Then
            If real Then
                writeLog("打勾虛擬下單 收到實單回報 不執行後續動作", False)
                Exit Sub
            End If
        End If


        ' A rejection for exceeding the control quota or the tradable amount ticks the strategy's
        ' quota checkbox and saves the strategy parameters.
        If ErrMsg.Contains("超過控管額度") OrElse ErrMsg.Contains("超過可交易額度") Then
            writeLog("委託回報 超過控管額度 或 超過可交易額度 CP比值平衡法.投資上限不足被退單 = True  ErrMsg=" & ErrMsg, False)
            CP比值平衡法_投資上限不足CheckBox.Checked = True
            CP比值平衡法參數Save("", False)
        ElseIf ErrMsg = "" Then
            ' The flag is cleared only by an error-free sell report, since a sell is what can free
            ' up quota. Error-free buys leave the flag set.
            If CP比值平衡法.投資上限不足被退單 Then
                If bs = "S" Then
                    writeLog("委託回報 賣單委託成功 CP比值平衡法.投資上限不足被退單 = False", False)
                    CP比值平衡法_投資上限不足CheckBox.Checked = False
                    CP比值平衡法參數Save("", False)
                End If
            End If
        End If

        ' Notices are sent only for new-order ("I") reports, and never for orders whose source is
        ' "回補".
        If 設定.發送委託回報 AndAlso Source <> "回補" AndAlso OrderFunc = "I" Then

            Dim TGmessage As String
            TGmessage = "[" & 設定.策略名稱 & "]  委託回報" & vbCrLf
            TGmessage += Now.ToString("yyyy/MM/dd HH:mm:ss.fff") & vbCrLf
            ' Example message line: "實單 -- BUY CALL <symbol> 2 口 價格:35". Any CP value other than
            ' "C" is shown as PUT.
            TGmessage += CType(IIf(real = True, "實單", "虛擬"), String) & " -- " & CType(IIf(bs = "B", "BUY", "SELL"), String) & " " & CType(IIf(CP = "C", "CALL", "PUT"), String) & " " & symbolCode & " " & qty & " 口 價格:" & price & vbCrLf
            TGmessage += "(下單者:" & Source & ")"

            ' A failed send is only logged, so Telegram problems never interrupt report handling.
            Try
                If TG_ChatId <> "" Then TG2.SendMessage((TG_ChatId), TGmessage)
            Catch ex As Exception
                writeLog("TG2.SendMessage Error 委託回報 " & ex.Message, False)
            End Try


        End If


        ' The refresh is posted with BeginInvoke so it runs on the UI thread without blocking the
        ' caller. The "C", "R" and "D" refreshes are skipped when the grid is empty.
        If OrderFunc = "I" Then
            Me.BeginInvoke(New ReloadMenu(AddressOf ReLoadOrderStatus))
        ElseIf OrderFunc = "C" Then
            If Me.OrderStatusDataGridView.RowCount > 0 Then
                Me.BeginInvoke(New ReloadMenu(AddressOf ClearCancelStatus))
            End If

        ElseIf OrderFunc = "R" Then
            If Me.OrderStatusDataGridView.RowCount > 0 Then
                Me.BeginInvoke(New ReloadMenu(AddressOf AfterReplaceStatus))
            End If
        ElseIf OrderFunc = "D" Then
            If Me.OrderStatusDataGridView.RowCount > 0 Then
                Me.BeginInvoke(New ReloadMenu(AddressOf AfterDealStatus))
            End If
        End If

        ' This runs for every OrderFunc, so a cancel or fill report for an unknown order number
        ' also creates an entry. An existing entry keeps the values from its first report. The
        ' real flag stored here is what SimTimer_Tick checks when choosing which entries to
        ' simulate.
        If OrderNo_Dic.ContainsKey(委託書號) Then
            '被併單了不更新
        Else
            Dim O As New OrderNoDicClass
            O.bs = bs
            O.qty = qty
            O.symbolCode = symbolCode
            O.p = price
            O.real = real
            O.RIF = RIF
            O.WebID = WebID
            O.CNT = CNT
            O.Source = Source
            O.CP = CP
            O.strike = strike
            O.cancelQty = cancelQty
            OrderNo_Dic.Add(委託書號, O)
        End If
    End Sub

End Class
