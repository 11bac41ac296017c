' These Form1 helpers pick the options contract an order string is sent against and rebuild the
' open-position grid from a ledger's position details. They also update rows of the order-status
' grid and send Telegram messages and Google Sheet rows in the background.
' RunOrderOnSelectedContract starts a worker thread that restores the saved contract choice on the
' UI thread and then calls DosubOPOrder. DosubOPOrder parses the order string, refreshes the
' position grid through 在倉部位表格2更新 and waits while 金鑰_IC is set. Every grid change is wrapped in
' Me.Invoke, so these helpers can be called from worker threads.
Imports System.Threading
Imports System.Text
Imports Telegram.Bot

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " 下單及委託書查詢 "

    ''' <summary>
    ''' Runs the order on a new thread so that the waiting in DosubOPOrder does not block the form;
    ''' only the ComboBox access is marshalled back to the UI thread.
    ''' </summary>
    Private Sub RunOrderOnSelectedContract(orderStr As String)
        Dim orderThread As New Thread(Sub()
                                          ' Invoke is synchronous, so 選擇的契約 has its new value
                                          ' before the worker thread logs it and passes it to
                                          ' DosubOPOrder.
                                          Me.Invoke(Sub()
                                                        ' selectContract.txt keeps the contract chosen last
                                                        ' time; when the file does not exist, the first item
                                                        ' in the list is used and no file is written.
                                                        If IO.File.Exists(mydocpath & "\conf\selectContract.txt") Then
                                                            Dim savedContract As String = IO.File.ReadAllText(mydocpath & "\conf\selectContract.txt", Encoding.UTF8)
                                                            If ContractComboBox.Items.Contains(savedContract) Then
                                                                ContractComboBox.Text = savedContract
                                                            Else
                                                                ' The saved contract is no longer offered, so the
                                                                ' first list item is selected and written back to
                                                                ' the file, and the next run restores that item
                                                                ' instead.
                                                                ContractComboBox.SelectedIndex = 0
                                                                writeLog("原本選擇的契約：" & savedContract & " 已經不在" & vbCrLf & "改為最近一週契約：" & ContractComboBox.Items(0).ToString, False)
                                                                IO.File.WriteAllText(mydocpath & "\conf\selectContract.txt", ContractComboBox.Items(0).ToString, Encoding.UTF8)
                                                            End If
                                                        Else
                                                            ContractComboBox.SelectedIndex = 0
                                                        End If
                                                        選擇的契約 = ContractComboBox.Text
                                                    End Sub)
                                          writeLog("選擇的契約 = " & 選擇的契約, False)
                                          DosubOPOrder(orderStr, 選擇的契約)
                                      End Sub)
        orderThread.Start()
    End Sub

    ''' <summary>
    ''' STR holds four tokens separated by spaces: a symbol code, a side field, a strike field and a
    ''' lot count.
    ''' </summary>
    Private Sub DosubOPOrder(ByVal STR As String, 選擇的契約 As String)
        FindAsk1Bid1()
        'STR : C001508741 BS R1450000 1 (產生的 call賣出權利，ask替易成交)
        '      P001508742 SB R1400000 1 (產生的 put 買進權利，bid1替易成交)
        '在指定日期開盤時開始下單(第二個執行續)
        Dim setaskbid, setBS, 選擇的市場, StrikePrice, TEXT7str As String
        選擇的市場 = ChangeMarket(選擇的契約)
        ' Split with no delimiter splits on each single space, so two spaces in a row give an
        ' empty token and shift the fields. Fewer than four tokens makes xx(3) raise an index
        ' error.
        Dim xx() As String = Split(Trim(STR))
        setaskbid = Trim(xx(1)) 'BS
        ' Takes the one character after the first "T" in the side field. When there is no "T",
        ' InStr returns 0 and Mid starts at position 1, so "BS" gives "B".
        setBS = Mid(xx(1), InStr(xx(1), "T") + 1, 1)

        StrikePrice = Trim(xx(2))
        ' For the sample "C001508741 BS R1450000 1" with contract X, this gives "1;C001508741;X".
        TEXT7str = Trim(xx(3)) & ";" & Trim(xx(0)) & ";" & 選擇的契約 '買幾口;C001508741
        '開始計算庫存
        在倉部位表格2更新(If(虛擬checkbox, 虛擬帳務, 實際帳務))

        ' Blocks this worker thread while 金鑰_IC stays True, logging and rechecking every 10
        ' seconds; the flag must be cleared elsewhere for the method to continue.
        Do While (金鑰_IC = True) '測試中
            Me.writeLog("金鑰_IC = True 測試完成中...")
            Thread.Sleep(10000)
        Loop

        writeLog("準備送出委託指令", False)

    End Sub

    ''' <summary>
    ''' DataGridView2 (在倉部位): one row per strike with the book's call and put lots and their average price.
    ''' </summary>
    Public Sub 在倉部位表格2更新(x_帳務 As 帳務Class)
        ' Maps each full symbol code to its summed buy and sell lots and its lot-weighted price
        ' totals, so that an average can be taken later.
        Dim oi_symbol As New Dictionary(Of String, symbol_OI_Class)
        Me.Invoke(Sub()
                      If x_帳務.我的部位DetailList.Count > 0 Then
                          For i = 0 To x_帳務.我的部位DetailList.Count - 1
                              Dim key1, key2 As String
                              key1 = x_帳務.我的部位DetailList(i).完整代碼1
                              If oi_symbol.ContainsKey(key1) = False Then
                                  Dim tmp1 As New symbol_OI_Class
                                  oi_symbol.Add(key1, tmp1)
                              End If
                              ' Legs whose side is neither "B" nor "S" still get a dictionary
                              ' entry with zero totals, so their strike still gets a row.
                              If x_帳務.我的部位DetailList(i).買賣1 = "B" Then
                                  oi_symbol(key1).買口數 += x_帳務.我的部位DetailList(i).口數1
                                  ' Adds price times lots, not the price alone. Buying 2 lots at
                                  ' 50 and 1 lot at 80 gives 買價格 180 and 買口數 3, which later
                                  ' averages to 60.
                                  oi_symbol(key1).買價格 += x_帳務.我的部位DetailList(i).虛擬成交價1 * x_帳務.我的部位DetailList(i).口數1
                              ElseIf x_帳務.我的部位DetailList(i).買賣1 = "S" Then
                                  oi_symbol(key1).賣口數 += x_帳務.我的部位DetailList(i).口數1
                                  oi_symbol(key1).賣價格 += x_帳務.我的部位DetailList(i).虛擬成交價1 * x_帳務.我的部位DetailList(i).口數1
                              End If
                              ' A combination position has a second leg with its own code, side,
                              ' lots and price, and that leg is added to the totals in the same
                              ' way.
                              If x_帳務.我的部位DetailList(i).組合單Bool Then
                                  key2 = x_帳務.我的部位DetailList(i).完整代碼2
                                  If oi_symbol.ContainsKey(key2) = False Then
                                      Dim tmp2 As New symbol_OI_Class
                                      oi_symbol.Add(key2, tmp2)
                                  End If
                                  If x_帳務.我的部位DetailList(i).買賣2 = "B" Then
                                      oi_symbol(key2).買口數 += x_帳務.我的部位DetailList(i).口數2
                                      oi_symbol(key2).買價格 += x_帳務.我的部位DetailList(i).虛擬成交價2 * x_帳務.我的部位DetailList(i).口數2
                                  ElseIf x_帳務.我的部位DetailList(i).買賣2 = "S" Then
                                      oi_symbol(key2).賣口數 += x_帳務.我的部位DetailList(i).口數2
                                      oi_symbol(key2).賣價格 += x_帳務.我的部位DetailList(i).虛擬成交價2 * x_帳務.我的部位DetailList(i).口數2
                                  End If
                              End If
                          Next
                      End If
                      ' The grid is rebuilt from nothing on each call. xxx records which strikes
                      ' already have a row, so a call and a put at the same strike share one row.
                      DataGridView2.Rows.Clear()
                      Dim xxx As New Dictionary(Of Integer, Boolean)
                      For Each t In oi_symbol.Keys
                          ' The strike is read from characters 4 to 8 of the code. Val stops at
                          ' the first non-digit, so "17000" gives 17000 and "1700C" gives 1700.
                          Dim cp_price As Integer = Val(Mid(t, 4, 5))
                          If xxx.ContainsKey(cp_price) = False Then
                              ' The new row goes in at index 0, so Rows(0) below is the row just
                              ' added; the Sort at the end puts the rows in order.
                              Me.DataGridView2.Rows.Insert(0)
                              Me.DataGridView2.Rows(0).Cells("履約價2").Value = cp_price
                              If CP_Check(t) = "C" Then '填call的
                                  Me.DataGridView2.Rows(0).Cells("CALL代碼2").Value = t
                                  Me.DataGridView2.Rows(0).Cells("CALL買進口數2").Value = IIf(oi_symbol(t).買口數 > 0, oi_symbol(t).買口數, "")
                                  Me.DataGridView2.Rows(0).Cells("CALL賣出口數2").Value = IIf(oi_symbol(t).賣口數 > 0, oi_symbol(t).賣口數, "")
                                  If Symbol.ContainsKey(t) Then
                                      ' On this first-row path, averages are shown only for codes
                                      ' found in Symbol. Dividing only when the lot count is above
                                      ' 0 avoids division by zero, and an empty string leaves the
                                      ' cell blank.
                                      Me.DataGridView2.Rows(0).Cells("CALL買進價格2").Value = IIf(oi_symbol(t).買口數 > 0, Math.Round(oi_symbol(t).買價格 / oi_symbol(t).買口數, 2), "")
                                      Me.DataGridView2.Rows(0).Cells("CALL賣出價格2").Value = IIf(oi_symbol(t).賣口數 > 0, Math.Round(oi_symbol(t).賣價格 / oi_symbol(t).賣口數, 2), "")
                                  End If
                              ElseIf CP_Check(t) = "P" Then '填put的
                                  Me.DataGridView2.Rows(0).Cells("PUT代碼2").Value = t
                                  Me.DataGridView2.Rows(0).Cells("PUT買進口數2").Value = IIf(oi_symbol(t).買口數 > 0, oi_symbol(t).買口數, "")
                                  Me.DataGridView2.Rows(0).Cells("PUT賣出口數2").Value = IIf(oi_symbol(t).賣口數 > 0, oi_symbol(t).賣口數, "")
                                  If Symbol.ContainsKey(t) Then
                                      Me.DataGridView2.Rows(0).Cells("PUT買進價格2").Value = IIf(oi_symbol(t).買口數 > 0, Math.Round(oi_symbol(t).買價格 / oi_symbol(t).買口數, 2), "")
                                      Me.DataGridView2.Rows(0).Cells("PUT賣出價格2").Value = IIf(oi_symbol(t).賣口數 > 0, Math.Round(oi_symbol(t).賣價格 / oi_symbol(t).賣口數, 2), "")
                                  End If
                              End If
                              xxx.Add(cp_price, True)
                          Else '如果已經加過這個履約價的1筆了，就把cp單更新到同一筆上
                              ' Searches for the row already made for this strike and fills in the
                              ' other side (call or put). Every row has 履約價2 set, because this
                              ' method is the only code here that adds rows after Clear.
                              For i = 0 To DataGridView2.RowCount - 1
                                  If CInt(DataGridView2.Rows(i).Cells("履約價2").Value.ToString) = cp_price Then
                                      If CP_Check(t) = "C" Then '填call的
                                          DataGridView2.Rows(i).Cells("CALL代碼2").Value = t
                                          DataGridView2.Rows(i).Cells("CALL買進口數2").Value = IIf(oi_symbol(t).買口數 > 0, oi_symbol(t).買口數, "")
                                          DataGridView2.Rows(i).Cells("CALL賣出口數2").Value = IIf(oi_symbol(t).賣口數 > 0, oi_symbol(t).賣口數, "")
                                          ' In virtual mode the cell shows the lot-weighted
                                          ' average. Otherwise it shows Symbol(t).MyOI_Price, and
                                          ' only when that price is above 0; if not, the cell is
                                          ' left as it was.
                                          If 虛擬checkbox Then
                                              DataGridView2.Rows(i).Cells("CALL買進價格2").Value = IIf(oi_symbol(t).買口數 > 0, Math.Round(oi_symbol(t).買價格 / oi_symbol(t).買口數, 2), "")
                                              DataGridView2.Rows(i).Cells("CALL賣出價格2").Value = IIf(oi_symbol(t).賣口數 > 0, Math.Round(oi_symbol(t).賣價格 / oi_symbol(t).賣口數, 2), "")
                                          Else
                                              If Symbol.ContainsKey(t) Then
                                                  If Symbol(t).MyOI_Price > 0 Then
                                                      Me.DataGridView2.Rows(i).Cells("CALL買進價格2").Value = IIf(oi_symbol(t).買口數 > 0, Symbol(t).MyOI_Price, "")
                                                      Me.DataGridView2.Rows(i).Cells("CALL賣出價格2").Value = IIf(oi_symbol(t).賣口數 > 0, Symbol(t).MyOI_Price, "")
                                                  End If
                                              End If
                                          End If
                                      ElseIf CP_Check(t) = "P" Then '填put的
                                          DataGridView2.Rows(i).Cells("PUT代碼2").Value = t
                                          DataGridView2.Rows(i).Cells("PUT買進口數2").Value = IIf(oi_symbol(t).買口數 > 0, oi_symbol(t).買口數, "")
                                          DataGridView2.Rows(i).Cells("PUT賣出口數2").Value = IIf(oi_symbol(t).賣口數 > 0, oi_symbol(t).賣口數, "")
                                          If 虛擬checkbox Then
                                              DataGridView2.Rows(i).Cells("PUT買進價格2").Value = IIf(oi_symbol(t).買口數 > 0, Math.Round(oi_symbol(t).買價格 / oi_symbol(t).買口數, 2), "")
                                              DataGridView2.Rows(i).Cells("PUT賣出價格2").Value = IIf(oi_symbol(t).賣口數 > 0, Math.Round(oi_symbol(t).賣價格 / oi_symbol(t).賣口數, 2), "")
                                          Else
                                              If Symbol.ContainsKey(t) Then
                                                  If Symbol(t).MyOI_Price > 0 Then
                                                      Me.DataGridView2.Rows(i).Cells("PUT買進價格2").Value = IIf(oi_symbol(t).買口數 > 0, Symbol(t).MyOI_Price, "")
                                                      Me.DataGridView2.Rows(i).Cells("PUT賣出價格2").Value = IIf(oi_symbol(t).賣口數 > 0, Symbol(t).MyOI_Price, "")
                                                  End If
                                              End If
                                          End If
                                      End If
                                      Exit For
                                  End If
                              Next
                          End If
                      Next
                      ' The sort is by the 履約價2 cell values, which are set as Integer, so the
                      ' strikes sort by number, lowest first.
                      DataGridView2.Sort(DataGridView2.Columns("履約價2"), System.ComponentModel.ListSortDirection.Ascending)

                      Me.writeLog("在倉部位表格更新完成", False)
                  End Sub)
    End Sub

    ''' <summary>
    ''' Sends on a thread-pool task and does not wait, so the caller returns at once. Nothing is
    ''' sent after cancellation through cts, or when no chat id is set.
    ''' </summary>
    Private Sub SendTelegram(sendstr As String)
        Task.Run(Sub()
                     If Not cts.Token.IsCancellationRequested AndAlso TG_ChatId <> "" Then
                         TG2.SendMessage(TG_ChatId, sendstr)
                         ' The log line is written only after SendMessage returns.
                         writeLog("發送Telegram TG_ChatId=" & TG_ChatId & "  sendstr=" & sendstr, False)
                     End If
                 End Sub)
    End Sub

    ''' <summary>
    ''' A negative rowIndex appends rowData after the last row. Zero writes to the row held in
    ''' GoogleSheetIndex, read when the task runs. A positive value writes to that row number.
    ''' </summary>
    Private Sub WriteGoogleSheet(sheetName As String, rowData() As String, rowIndex As Integer)
        If rowIndex < 0 Then
            Task.Run(Sub()
                         If Not cts.Token.IsCancellationRequested Then
                             gs.WriteDataLastRow(sheetName, rowData)
                         End If
                     End Sub)
        ElseIf rowIndex = 0 Then
            Task.Run(Sub()
                         If Not cts.Token.IsCancellationRequested Then
                             gs.WriteDataSpecifyRow(sheetName, rowData, GoogleSheetIndex)
                         End If
                     End Sub)
        Else
            ' Copies rowIndex into a local, and the task writes to that value.
            Dim targetRow As Integer = rowIndex
            Task.Run(Sub()
                         If Not cts.Token.IsCancellationRequested Then
                             gs.WriteDataSpecifyRow(sheetName, rowData, targetRow)
                         End If
                     End Sub)
        End If
    End Sub

    ''' <summary>
    ''' Marks an order the program did not delete. 已刪3次 chooses the message: True means three delete
    ''' attempts have been made, False means no details were found for the order number.
    ''' </summary>
    Private Sub ShowOrderNotDeleted(委託書號 As String, 已刪3次 As Boolean)
        If 已刪3次 Then
            Me.Invoke(Sub()
                          For i = 0 To OrderStatusDataGridView.RowCount - 1
                              ' Only the first row with a matching order number is updated. A row
                              ' whose 委託書號O cell is Nothing makes ToString raise an error.
                              If OrderStatusDataGridView.Rows(i).Cells("委託書號O").Value.ToString = 委託書號 Then
                                  OrderStatusDataGridView.Rows(i).Cells("刪O").Value = ""
                                  OrderStatusDataGridView.Rows(i).Cells("量O").Value = ""
                                  OrderStatusDataGridView.Rows(i).Cells("價O").Value = ""
                                  ' The cancelled lots are ordered lots minus filled lots: 5
                                  ' ordered and 2 filled gives 3. Val turns an empty cell into 0.
                                  OrderStatusDataGridView.Rows(i).Cells("取消量O").Value = CInt(Val(OrderStatusDataGridView.Rows(i).Cells("委託量O").Value)) - CInt(Val(OrderStatusDataGridView.Rows(i).Cells("成交量O").Value))
                                  OrderStatusDataGridView.Rows(i).Cells("委託回報O").Value = "此單號已刪3次，不再送刪單指令"
                                  Exit For
                              End If
                          Next
                      End Sub)
        Else
            Me.Invoke(Sub()
                          For i = 0 To OrderStatusDataGridView.RowCount - 1
                              If OrderStatusDataGridView.Rows(i).Cells("委託書號O").Value.ToString = 委託書號 Then
                                  OrderStatusDataGridView.Rows(i).Cells("刪O").Value = ""
                                  OrderStatusDataGridView.Rows(i).Cells("量O").Value = ""
                                  OrderStatusDataGridView.Rows(i).Cells("價O").Value = ""
                                  OrderStatusDataGridView.Rows(i).Cells("取消量O").Value = CInt(Val(OrderStatusDataGridView.Rows(i).Cells("委託量O").Value)) - CInt(Val(OrderStatusDataGridView.Rows(i).Cells("成交量O").Value))
                                  OrderStatusDataGridView.Rows(i).Cells("委託回報O").Value = "程式刪單時，找不到這筆委託單號詳細資料"
                                  Exit For
                              End If
                          Next
                      End Sub)
        End If
    End Sub

    ''' <summary>
    ''' Adds the branch-account pair to FIDComboBox only when it matches the licensed futures
    ''' account.
    ''' </summary>
    Private Sub AddFIDItem(branchNo As String, accountNo As String)
        Me.Invoke(Sub()
                      ' Only the last 11 characters are compared. The licensed account is trimmed
                      ' first, so leading or trailing spaces do not stop a match.
                      Dim myAccount As String = Strings.Right(Trim(授權_期貨帳號), 11)
                      ' Branch "F0001" and account "123456" make "F0001-123456", and its last 11
                      ' characters are "0001-123456". The full, untrimmed string is what gets
                      ' added to the list.
                      Dim thisAccount As String = Strings.Right(branchNo & "-" & accountNo, 11)
                      If myAccount = thisAccount Then
                          FIDComboBox.Items.Add(branchNo & "-" & accountNo)
                      End If
                  End Sub)
    End Sub

#End Region


End Class
