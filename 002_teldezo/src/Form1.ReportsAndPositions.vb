' Writes trading records as rows in monthly CSV files under mydocpath\Log\report, and refreshes
' the open-position columns of DataGridView1. Each file name comes from the first grid row's 代碼_C:
' its first three characters, a dash, and C月份英轉數 of characters 9–10. Order-reason, fill and
' account rows are appended in code page 950, with a header written first when the file is absent.
' Account figures come from 實際帳務 or 虛擬帳務 depending on 虛擬checkbox. A timer writes account rows
' inside two daily windows, and the position methods send requests through tfcom or aggregate
' 備倉部位Dt into the grid on the UI thread.
Imports System.Text
Imports QuoteCom = Intelligence

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Index into 選擇權履約價ArrayList for the order-reason log; an out-of-range value throws inside
    ''' that method's Try, so no row is written.
    ''' </summary>
    Public 價平履約價index As Int32
    ''' <summary>
    ''' Cleared each time 更新在倉部位Detail sends a request.
    ''' </summary>
    Dim 部位Detail可能有誤bool As Boolean
    ''' <summary>
    ''' Set True when a detail request starts and echoed in the request logs; nothing in this class
    ''' sets it back to False.
    ''' </summary>
    Public 正在更新部位1618 As Boolean
    ''' <summary>
    ''' Keyed by account; fills are written for 凱基帳號 only when its entry is True, or when
    ''' SimOrderCheckBox is checked. No code in this class adds entries.
    ''' </summary>
    Private 凱基委託回報回補結束_dic As New Dictionary(Of String, Boolean)

    '新增下單理由回報寫檔
    Public Sub 產出下單理由回報(ByVal 下單者 As String, ByVal BS As String, ByVal CP As String, ByVal 代碼 As String, ByVal 說明 As String)
        ' Any failure is caught and logged, and no row is added: an empty grid, a short code, a
        ' bad strike index.
        Try
            ' No RowCount check here, unlike the other writers, so an empty grid raises and goes
            ' to the Catch.
            Dim C帳號 As String = DataGridView1.Rows(0).Cells("代碼_C").Value.ToString
            ' Mid is 1-based. A code starting "ABC" with ninth and tenth characters "XY" gives
            ' "ABC-" & C月份英轉數("XY"), so every row in the same contract month goes into one file.
            Dim 年月 As String = Mid(C帳號, 1, 3) & "-" & C月份英轉數(Mid(C帳號, 9, 2))

            Dim 下單理由回報csvname As String = "下單理由回報_" & 年月 & ".csv"
            ' CreateDirectory also creates the missing Log folder above report.
            If Not sfile.DirectoryExistsSafe(mydocpath, "Log", "report") Then
                IO.Directory.CreateDirectory(mydocpath & "\Log\report")
            End If
            Dim csContent As String
            ' The header is written only when the file is missing, so the first row of each month
            ' creates the file with its header line.
            If Not sfile.ExistsSafe(IO.Path.Combine(mydocpath, "Log", "report"), 下單理由回報csvname) Then
                Dim CSV_header As String = "日期,時間,下單者,買賣別,C/P別,商品代碼,帳戶總市值,可用保證金,手續費,自算指數,價平履約價,說明"
                sfile.AppendAllTextSafe(IO.Path.Combine(mydocpath, "Log", "report"), 下單理由回報csvname, CSV_header & vbCrLf, Encoding.GetEncoding(950))
            End If
            csContent = ""
            csContent = csContent & Now.ToString("yyyy/MM/dd") & ","
            ' In virtual mode the time column gets a "虛擬-" prefix, so real and virtual rows can
            ' share one file and still be told apart.
            csContent = csContent & CStr(IIf(虛擬checkbox = False, "", "虛擬-")) & Now.ToString("HH:mm:ss") & ","
            csContent = csContent & 下單者 & ","
            csContent = csContent & BS & ","
            csContent = csContent & CP & ","
            csContent = csContent & 代碼 & ","
            ' IIf evaluates both branches, so 實際帳務 and 虛擬帳務 must both be non-null even though only
            ' one value is used.
            csContent = csContent & CStr(IIf(虛擬checkbox = False, 實際帳務.權益數, 虛擬帳務.權益數)) & ","
            csContent = csContent & CStr(IIf(虛擬checkbox = False, 實際帳務.可動用金額, 虛擬帳務.可動用金額)) & ","
            csContent = csContent & CStr(IIf(虛擬checkbox = False, 實際帳務.手續費, 虛擬帳務.手續費)) & ","
            csContent = csContent & 自算指數 & ","
            csContent = csContent & 選擇權履約價ArrayList(價平履約價index).ToString & ","
            csContent = csContent & 說明 & ","
            sfile.AppendAllTextSafe(IO.Path.Combine(mydocpath, "Log", "report"), 下單理由回報csvname, csContent & vbCrLf, Encoding.GetEncoding(950))
        Catch ex As Exception
            writeLog("產出下單理由回報(OrderReason) 失敗 " & ex.Message, False)
        End Try
    End Sub

    '成交回報寫檔
    Public Sub 產出成交回報(ByVal k As Int32)
        ' Rows are written only in simulation, or after the back-fill flag for the current account
        ' is True, so fills reported before that point are not logged.
        If (Me.SimOrderCheckBox.Checked OrElse (Not String.IsNullOrWhiteSpace(凱基帳號) AndAlso 凱基委託回報回補結束_dic.ContainsKey(凱基帳號) AndAlso 凱基委託回報回補結束_dic(凱基帳號) = True)) Then
            If Me.DataGridView1.RowCount > 0 Then
                Try
                    Dim C帳號 As String = DataGridView1.Rows(0).Cells("代碼_C").Value.ToString
                    Dim 年月 As String = Mid(C帳號, 1, 3) & "-" & C月份英轉數(Mid(C帳號, 9, 2))

                    Dim 成交回報csvname As String = "成交回報_" & 年月 & ".csv"

                    ' Checks the folder with IO.Directory rather than sfile, but builds the same
                    ' path.
                    If Not IO.Directory.Exists(mydocpath & "\Log\report") Then
                        IO.Directory.CreateDirectory(mydocpath & "\Log\report")
                    End If
                    Dim csContent As String
                    ' The header is built from the grid's own column headers from index 3 on, so
                    ' the first three columns are left out of both header and rows. Adding or
                    ' reordering columns within a month shifts rows against the existing header.
                    If Not sfile.ExistsFullPathSafe(mydocpath & "\Log\report\" & 成交回報csvname) Then
                        Dim CSV_header As String = ""
                        For a As Int32 = 3 To OrderStatusDataGridView.ColumnCount - 1
                            CSV_header = CSV_header & OrderStatusDataGridView.Columns(a).HeaderText & ","
                        Next
                        sfile.AppendAllTextSafe(IO.Path.Combine(mydocpath, "Log", "report"), 成交回報csvname, CSV_header & vbCrLf, Encoding.GetEncoding(950))
                    End If
                    csContent = ""
                    For a As Int32 = 3 To OrderStatusDataGridView.ColumnCount - 1
                        ' Values in the 成交回報 column get a "-- " prefix.
                        If OrderStatusDataGridView.Columns(a).HeaderText = "成交回報" Then
                            csContent = csContent & "-- "
                        End If
                        ' k must be a valid row of OrderStatusDataGridView, and an empty cell's
                        ' Value.ToString throws; both cases end in the Catch.
                        csContent = csContent & OrderStatusDataGridView.Rows(k).Cells(a).Value.ToString & ","
                    Next

                    sfile.AppendAllTextSafe(IO.Path.Combine(mydocpath, "Log", "report"), 成交回報csvname, csContent & vbCrLf, Encoding.GetEncoding(950))
                Catch ex As Exception
                    writeLog("產出成交回報(FillRecord) 失敗 " & ex.Message, False)
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fires the account snapshot on each tick, but only inside the time windows below and only
    ''' while auto-recording is set to "啟動".
    ''' </summary>
    Private Sub 兩分鐘產出帳務Timer_Tick(sender As Object, e As EventArgs) Handles 兩分鐘產出帳務Timer.Tick
        Dim 時間到了foropen, 時間到了forclose As Boolean
        ' The first window is 08:43–13:47. The second crosses midnight, which is why it joins
        ' ≥14:58 and ≤05:02 with OrElse. For example, 10:00 is open, 20:00 and 03:00 are close,
        ' and 14:00 matches neither.
        If (TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("08:43:00") AndAlso TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("13:47:00")) Then
            時間到了foropen = True
            時間到了forclose = False
        ElseIf (TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("14:58:00") OrElse TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("05:02:00")) Then
            時間到了foropen = False
            時間到了forclose = True
        Else
            時間到了foropen = False
            時間到了forclose = False
        End If
        ' Both flags lead to the same call; they only tell the windows apart.
        If 時間到了foropen OrElse 時間到了forclose Then
            If 設定.啟用自動記錄 = "啟動" Then
                產出帳務資訊()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds one snapshot row of the selected account to the monthly 帳務資訊 file, with the same
    ''' folder, header and encoding handling as the order-reason log.
    ''' </summary>
    Public Sub 產出帳務資訊()
        If Me.DataGridView1.RowCount > 0 Then
            Try
                Dim C帳號 As String = DataGridView1.Rows(0).Cells("代碼_C").Value.ToString
                Dim 年月 As String = Mid(C帳號, 1, 3) & "-" & C月份英轉數(Mid(C帳號, 9, 2))

                Dim 損益csvname As String = "帳務資訊_" & 年月 & ".csv"
                If Not sfile.DirectoryExistsSafe(mydocpath, "Log", "report") Then
                    IO.Directory.CreateDirectory(mydocpath & "\Log\report")
                End If
                Dim csContent As String
                If Not sfile.ExistsSafe(IO.Path.Combine(mydocpath, "Log", "report"), 損益csvname) Then
                    ' 17 header names, matching the 17 values appended below in order.
                    Dim CSV_header As String = "日期,時間,週期,買權點數,賣權點數,總點數,買權比例,買權Delta,賣權Delta,總Delta,時間價值,帳戶總市值,可用保證金,期貨指數,手續費,存提款,維持率"
                    sfile.AppendAllTextSafe(IO.Path.Combine(mydocpath, "Log", "report"), 損益csvname, CSV_header & vbCrLf, Encoding.GetEncoding(950))
                End If
                csContent = ""
                csContent = csContent & Now.ToString("yyyy/MM/dd") & ","
                csContent = csContent & CStr(IIf(虛擬checkbox = False, "", "虛擬-")) & Now.ToString("HH:mm:ss") & ","
                ' The 週期 column holds the year-month prefix used in the file name.
                csContent = csContent & 年月 & ","
                csContent = csContent & CStr(IIf(虛擬checkbox = False, 實際帳務.點數_C, 虛擬帳務.點數_C)) & ","
                csContent = csContent & CStr(IIf(虛擬checkbox = False, 實際帳務.點數_P, 虛擬帳務.點數_P)) & ","
                ' Call plus put points, rounded to 2 decimals; total Delta below is rounded to
                ' 小數點顯示位數 instead.
                csContent = csContent & CStr(IIf(虛擬checkbox = False, Math.Round(實際帳務.點數_C + 實際帳務.點數_P, 2), Math.Round(虛擬帳務.點數_C + 虛擬帳務.點數_P, 2))) & ","
                csContent = csContent & CStr(IIf(虛擬checkbox = False, 實際帳務.買權比例, 虛擬帳務.買權比例)) & ","
                csContent = csContent & CStr(IIf(虛擬checkbox = False, 實際帳務.買權Delta, 虛擬帳務.買權Delta)) & ","
                csContent = csContent & CStr(IIf(虛擬checkbox = False, 實際帳務.賣權Delta, 虛擬帳務.賣權Delta)) & ","
                csContent = csContent & CStr(IIf(虛擬checkbox = False, Math.Round(實際帳務.買權Delta + 實際帳務.賣權Delta, 小數點顯示位數), Math.Round(虛擬帳務.買權Delta + 虛擬帳務.賣權Delta, 小數點顯示位數))) & ","
                csContent = csContent & CStr(IIf(虛擬checkbox = False, 實際帳務.時間價值, 虛擬帳務.時間價值)) & ","
                csContent = csContent & CStr(IIf(虛擬checkbox = False, 實際帳務.權益總值, 虛擬帳務.權益總值)) & ","
                csContent = csContent & CStr(IIf(虛擬checkbox = False, 實際帳務.可動用金額, 虛擬帳務.可動用金額)) & ","
                csContent = csContent & 自算指數 & ","
                csContent = csContent & CStr(IIf(虛擬checkbox = False, 實際帳務.手續費, 虛擬帳務.手續費)) & ","
                csContent = csContent & CStr(IIf(虛擬checkbox = False, 實際帳務.存提款, 虛擬帳務.存提款)) & ","
                csContent = csContent & CStr(IIf(虛擬checkbox = False, 實際帳務.風險指標, 虛擬帳務.風險指標)) & ","
                sfile.AppendAllTextSafe(IO.Path.Combine(mydocpath, "Log", "report"), 損益csvname, csContent & vbCrLf, Encoding.GetEncoding(950))
                ' Also copies the written row to the program log.
                writeLog("產出帳務資訊 = " & csContent, False)
            Catch ex As Exception
                writeLog("產出帳務資訊 失敗 " & ex.Message, False)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' For each grid row, asks quote1 for the last price of both the call and put codes, each
    ''' prefixed with "TW.".
    ''' </summary>
    Public Sub 回補全商品最後一筆價格()
        If Me.DataGridView1.RowCount > 0 Then
            writeLog("申請回補全商品最後一筆價格", False)
            For a As Int32 = 0 To (DataGridView1.RowCount - 1)
                Dim C月份代碼 As String = DataGridView1.Rows(a).Cells("代碼_C").Value.ToString
                Dim P月份代碼 As String = DataGridView1.Rows(a).Cells("代碼_P").Value.ToString
                quote1.RetriveLastPrice("TW." & C月份代碼)
                quote1.RetriveLastPrice("TW." & P月份代碼)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Clicking the label triggers a full last-price request.
    ''' </summary>
    Private Sub TXLabel_Click(sender As Object, e As EventArgs) Handles TXLabel.Click
        回補全商品最後一筆價格()
    End Sub

    Public Sub 在倉部位表格更新()
        ' Points at 虛擬帳務 or 實際帳務, so the new instance created here is discarded at once.
        Dim 帳務資料 As New 帳務Class
        If 虛擬checkbox Then
            帳務資料 = 虛擬帳務
        Else
            帳務資料 = 實際帳務
        End If
        Dim 部位彙總 As New Dictionary(Of String, symbol_OI_Class)
        ' BeginInvoke queues the aggregation and grid update on the UI thread and returns at once;
        ' 部位彙總 and 帳務資料 are captured by the lambda.
        Me.BeginInvoke(New Action(Sub()
                                      For b As Int32 = 0 To 帳務資料.備倉部位Dt.Rows.Count - 1
                                          Dim 商品代碼 As String = 帳務資料.備倉部位Dt.Rows(b).Item(0).ToString
                                          Dim 口數 As Int32 = 0

                                          ' Item(0) holds the product code; an unparsable 口數 stays
                                          ' 0.
                                          Int32.TryParse(帳務資料.備倉部位Dt.Rows(b).Item("口數").ToString, 口數)
                                          Dim 多空 As String = 帳務資料.備倉部位Dt.Rows(b).Item("多/空").ToString
                                          ' 現價 is converted implicitly to Decimal; a non-numeric
                                          ' value throws inside the queued lambda, where nothing
                                          ' here catches it.
                                          Dim 現有權利金 As Decimal = 帳務資料.備倉部位Dt.Rows(b).Item("現價").ToString

                                          If 部位彙總.ContainsKey(商品代碼) Then

                                              Dim 彙總 As symbol_OI_Class = 部位彙總(商品代碼)
                                              ' Weighted average of 現價 by lots. Example: 2 short
                                              ' lots at 50, then 3 more at 40, gives (100+120)/5 =
                                              ' 44 on 5 lots. Any 多/空 value other than "空單" counts
                                              ' as long.
                                              If 多空 = "空單" Then
                                                  彙總.ave_price_SEC = ((彙總.ave_price_SEC * 彙總.OI_SEC) + (現有權利金 * 口數)) / (彙總.OI_SEC + 口數)
                                                  彙總.OI_SEC = 彙總.OI_SEC + 口數
                                              Else
                                                  彙總.ave_price_BUY = ((彙總.ave_price_BUY * 彙總.OI_BUY) + (現有權利金 * 口數)) / (彙總.OI_BUY + 口數)
                                                  彙總.OI_BUY = 彙總.OI_BUY + 口數
                                              End If

                                              部位彙總(商品代碼) = 彙總
                                          Else
                                              ' A new entry starts at zero, so its first average
                                              ' is just 現有權利金.
                                              Dim 新彙總 As New symbol_OI_Class
                                              With 新彙總
                                                  .OI_BUY = 0
                                                  .OI_SEC = 0
                                                  .ave_price_BUY = 0
                                                  .ave_price_SEC = 0
                                              End With
                                              If 多空 = "空單" Then
                                                  新彙總.ave_price_SEC = ((新彙總.ave_price_SEC * 新彙總.OI_SEC) + (現有權利金 * 口數)) / (新彙總.OI_SEC + 口數)
                                                  新彙總.OI_SEC = 新彙總.OI_SEC + 口數
                                              Else
                                                  新彙總.ave_price_BUY = ((新彙總.ave_price_BUY * 新彙總.OI_BUY) + (現有權利金 * 口數)) / (新彙總.OI_BUY + 口數)
                                                  新彙總.OI_BUY = 新彙總.OI_BUY + 口數
                                              End If
                                              部位彙總.Add(商品代碼, 新彙總)
                                          End If

                                      Next
                                      '更新在庫彙總
                                      For a As Int32 = 0 To Me.DataGridView1.RowCount - 1
                                          Dim C月份代碼 As String = Me.DataGridView1.Rows(a).Cells("代碼_C").Value.ToString
                                          Dim P月份代碼 As String = Me.DataGridView1.Rows(a).Cells("代碼_P").Value.ToString

                                          ' Long call lots and average go into the row whose 代碼_C
                                          ' matches.
                                          If 部位彙總.ContainsKey(C月份代碼) Then
                                              Dim 彙總 As symbol_OI_Class = 部位彙總(C月份代碼)
                                              Me.DataGridView1.Rows(a).Cells("在倉買Call").Value = 彙總.OI_BUY
                                              Me.DataGridView1.Rows(a).Cells("在倉買Call成本").Value = 彙總.ave_price_BUY.ToString("0.00")
                                          Else
                                              ' An empty string clears cells of codes with no open
                                              ' position.
                                              Me.DataGridView1.Rows(a).Cells("在倉買Call").Value = ""
                                              Me.DataGridView1.Rows(a).Cells("在倉買Call成本").Value = ""
                                          End If
                                          ' The key is removed only after both long and short call
                                          ' cells are filled. A code repeated in a later grid row
                                          ' therefore shows blanks there.
                                          If 部位彙總.ContainsKey(C月份代碼) Then
                                              Dim 彙總 As symbol_OI_Class = 部位彙總(C月份代碼)
                                              Me.DataGridView1.Rows(a).Cells("在倉賣Call").Value = 彙總.OI_SEC
                                              Me.DataGridView1.Rows(a).Cells("在倉賣Call成本").Value = 彙總.ave_price_SEC.ToString("0.00")
                                              部位彙總.Remove(C月份代碼)
                                          Else
                                              Me.DataGridView1.Rows(a).Cells("在倉賣Call").Value = ""
                                              Me.DataGridView1.Rows(a).Cells("在倉賣Call成本").Value = ""
                                          End If

                                          If 部位彙總.ContainsKey(P月份代碼) Then
                                              Dim 彙總 As symbol_OI_Class = 部位彙總(P月份代碼)
                                              Me.DataGridView1.Rows(a).Cells("在倉買Put").Value = 彙總.OI_BUY
                                              Me.DataGridView1.Rows(a).Cells("在倉買Put成本").Value = 彙總.ave_price_BUY.ToString("0.00")
                                          Else
                                              Me.DataGridView1.Rows(a).Cells("在倉買Put").Value = ""
                                              Me.DataGridView1.Rows(a).Cells("在倉買Put成本").Value = ""
                                          End If
                                          If 部位彙總.ContainsKey(P月份代碼) Then
                                              Dim 彙總 As symbol_OI_Class = 部位彙總(P月份代碼)
                                              Me.DataGridView1.Rows(a).Cells("在倉賣Put").Value = 彙總.OI_SEC
                                              Me.DataGridView1.Rows(a).Cells("在倉賣Put成本").Value = 彙總.ave_price_SEC.ToString("0.00")
                                              部位彙總.Remove(P月份代碼)
                                          Else
                                              Me.DataGridView1.Rows(a).Cells("在倉賣Put").Value = ""
                                              Me.DataGridView1.Rows(a).Cells("在倉賣Put成本").Value = ""
                                          End If
                                      Next
                                  End Sub))
    End Sub

    '更新在倉部位
    Public Sub 更新在倉部位Sum()
        ' Requests need both the branch and the account; otherwise only an error is logged.
        If 凱基分公司 <> "" AndAlso 凱基帳號 <> "" Then
            writeLog("更新在倉部位Sum RetivePositionSum 分公司=" & 凱基分公司 & "  帳號=" & 凱基帳號 & "  正在更新部位1618=" & 正在更新部位1618, False)
            tfcom.RetivePositionSum(凱基分公司, 凱基帳號)
        Else
            writeLog("更新在倉部位Sum Error 凱基分公司=" & 凱基分公司 & "  凱基帳號=" & 凱基帳號, False)
        End If
    End Sub

    '更新在倉部位明細
    Public Sub 更新在倉部位Detail(ByVal sender1 As String)
        ' Each detail request first clears 部位Detail可能有誤bool and raises 正在更新部位1618, even when the
        ' request is not sent.
        writeLog("更新在倉部位Detail  sender1=" & sender1, False)
        部位Detail可能有誤bool = False
        正在更新部位1618 = True
        If 凱基分公司 <> "" AndAlso 凱基帳號 <> "" Then
            writeLog("更新在倉部位Detail RetivePositionDetail 分公司=" & 凱基分公司 & "  帳號=" & 凱基帳號 & "  正在更新部位1618=" & 正在更新部位1618, False)
            tfcom.RetivePositionDetail(凱基分公司, 凱基帳號)
        Else
            writeLog("更新在倉部位Detail Error 凱基分公司=" & 凱基分公司 & "  凱基帳號=" & 凱基帳號, False)
        End If
    End Sub
End Class
