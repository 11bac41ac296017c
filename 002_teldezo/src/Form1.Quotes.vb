Imports System.IO
Imports System.Text
Imports HtmlAgilityPack
Imports Package

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every contract code the quote login listed, comma separated (DosubOP's str).
    ''' </summary>
    Private 全商品代碼 As String = ""

    ''' <summary>
    ''' The quote session's packages, on its event thread: the status sets the connection flag
    ''' without the UI thread (Form1_Load waits for it there); the contract list fills
    ''' ContractComboBox on the UI thread; a quote sets the server time, the MX futures or Symbol.
    ''' </summary>
    Private Sub quote1_OnRcvMessage(sender As Object, pkg As PackageBase) Handles quote1.OnRcvMessage
        If pkg.DT = 30001 Then
            Dim st = DirectCast(pkg, PI30001)
            writeLog("報價狀態=" & st.Status.ToString & "  " & st.Message, False)
            If st.Status = Intelligence.COM_STATUS.CONNECT_READY Then 凱基報價連線成功 = True
        ElseIf pkg.DT = 30002 Then
            全商品代碼 = DirectCast(pkg, PI30002).ProductList
            Dim mx As String = Split(全商品代碼, ",").FirstOrDefault(Function(c) c.StartsWith("MXF"))
            If mx IsNot Nothing Then quote1.SubQuotes("TW." & mx)
            Me.Invoke(Sub() 填入契約())
        ElseIf pkg.DT = 30003 Then
            Dim q = DirectCast(pkg, PI30003)
            ServerTime = q.Time
            收到報價時間 = Now
            If q.Symbol.StartsWith("MXF") Then
                MX期貨買價 = q.Bid
                MX期貨賣價 = q.Ask
                MX期貨參考價 = q.Reference
                MX期貨中文 = q.Name
            ElseIf Symbol.ContainsKey(q.Symbol) Then
                With Symbol(q.Symbol)
                    .代碼 = q.Symbol
                    .中文名稱 = q.Name
                    .買價 = q.Bid
                    .賣價 = q.Ask
                    .成交價 = q.Last
                    .中價 = (q.Bid + q.Ask) / 2
                    .成交量 = q.Volume
                    .漲跌 = q.Change
                    .參考價 = q.Reference
                    .昨收 = q.Reference
                    .Delta = q.Delta
                    .結算日 = q.SettleDate
                    .成交時間 = q.Time
                End With
            End If
        End If
    End Sub

    ''' <summary>
    ''' The option series of the contract list as "TXO-202501" (prefix from find_OP_ContractNew's
    ''' series digit and side type), then the one SAVE kept, else the nearest, is chosen.
    ''' </summary>
    Private Sub 填入契約()
        ContractComboBox.Items.Clear()
        For Each c In Split(find_OP_ContractNew(全商品代碼), ",")
            If c <> "" Then ContractComboBox.Items.Add("TX" & If(Mid(c, 8, 1) = "5", "UVXYZ", "12O45")(CInt(Mid(c, 7, 1)) - 1) & "-" & Mid(c, 1, 6))
        Next
        If ContractComboBox.Items.Count = 0 Then Exit Sub
        Dim saved As String = Path.Combine(mydocpath, "conf", "selectContract.txt")
        ContractComboBox.SelectedIndex = Math.Max(0, ContractComboBox.Items.IndexOf(If(File.Exists(saved), File.ReadAllText(saved, Encoding.UTF8), "")))
    End Sub

    Private Sub ContractComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ContractComboBox.SelectedIndexChanged
        選擇的契約 = ContractComboBox.Text
        writeLog("選擇的契約 = " & 選擇的契約, False)
        DataGridView1.Rows.Clear()
        選擇權履約價ArrayList.Clear()
        HandCallSymbolComboBox.Items.Clear()
        HandPutSymbolComboBox.Items.Clear()
        ' Mono draws no cell text in a row lower than the font's line (10.2pt in 18 px rows).
        If Type.GetType("Mono.Runtime") IsNot Nothing Then DataGridView1.RowTemplate.Height = Math.Max(DataGridView1.RowTemplate.Height, DataGridView1.DefaultCellStyle.Font.Height + 4)
        DosubOP(全商品代碼, 選擇的契約)
    End Sub

    Private Sub FIDandContractSaveButton_Click(sender As Object, e As EventArgs) Handles FIDandContractSaveButton.Click
        File.WriteAllText(Path.Combine(mydocpath, "conf", "selectContract.txt"), ContractComboBox.Text, Encoding.UTF8)
        File.WriteAllText(Path.Combine(mydocpath, "conf", "selectFID.txt"), FIDComboBox.Text, Encoding.UTF8)
        writeLog("SAVE 帳號=" & FIDComboBox.Text & "  契約=" & ContractComboBox.Text, False)
    End Sub

    ''' <summary>
    ''' The trade login's accounts go through AddFIDItem, so only the licensed account enters
    ''' FIDComboBox; the one SAVE kept, else the first, is chosen.
    ''' </summary>
    Private Sub 登入帳號(p As P001503)
        writeLog("下單登入 Code=" & p.Code, False)
        If p.p001503_2 Is Nothing Then Exit Sub
        For Each a In p.p001503_2
            AddFIDItem(a.BrokerId, a.Account)
        Next
        Dim saved As String = Path.Combine(mydocpath, "conf", "selectFID.txt")
        Dim fid As String = If(File.Exists(saved), File.ReadAllText(saved, Encoding.UTF8), "")
        Me.Invoke(Sub()
                      If FIDComboBox.Items.Count > 0 Then FIDComboBox.SelectedIndex = Math.Max(0, FIDComboBox.Items.IndexOf(fid))
                  End Sub)
    End Sub

    ''' <summary>
    ''' "C" or "P" from the month letter before the year digit (A-L calls, M-X puts), else "".
    ''' </summary>
    Private Function CP_Check(code As String) As String
        Dim m As Char = Mid(Strings.Right(Trim(code), 2), 1, 1)
        Return If(m >= "A"c AndAlso m <= "L"c, "C", If(m >= "M"c AndAlso m <= "X"c, "P", ""))
    End Function

    ''' <summary>
    ''' Price less the intrinsic value at the index, e.g. a 17100 call at 120 with the index at
    ''' 17150 has 70.
    ''' </summary>
    Private Function 計算時間價值(CP As String, index As Double, strike As Double, price As Double) As Double
        Return Math.Round(price - Math.Max(0, If(CP = "C", index - strike, strike - index)), 2)
    End Function

    Private Function 計算剩餘日(now As String, 結算日 As Date) As Double
        Return Math.Round((結算日 - CDate(now)).TotalDays, 2)
    End Function

    ''' <summary>
    ''' The strike nearest to the price (the lower on a tie); 0 when there are none.
    ''' </summary>
    Private Function 尋找價平履約價(price As Double, strikes As ArrayList) As Integer
        If strikes.Count = 0 Then Return 0
        Return strikes.Cast(Of Object).Select(Function(s) CInt(s)).OrderBy(Function(k) Math.Abs(k - price)).ThenBy(Function(k) k).First()
    End Function

    ''' <summary>
    ''' An index from put-call parity (strike + call mid - put mid) at the row, within n rows of
    ''' the last at-the-money row, where the two mids are closest; 自算指數 when no row has both.
    ''' </summary>
    Private Function 計算假價平履約價(n As Integer) As Integer
        Dim best As Double = Double.MaxValue
        Dim 指數 As Integer = 自算指數
        For i As Integer = Math.Max(0, 價平履約價index - n) To Math.Min(DataGridView1.RowCount - 1, 價平履約價index + n)
            Dim c As String = CStr(DataGridView1.Rows(i).Cells("代碼_C").Value), p As String = CStr(DataGridView1.Rows(i).Cells("代碼_P").Value)
            If Symbol.ContainsKey(c) AndAlso Symbol.ContainsKey(p) AndAlso Symbol(c).中價 > 0 AndAlso Symbol(p).中價 > 0 AndAlso Math.Abs(Symbol(c).中價 - Symbol(p).中價) < best Then
                best = Math.Abs(Symbol(c).中價 - Symbol(p).中價)
                指數 = Math.Round(Val(DataGridView1.Rows(i).Cells("履約價").Value) + Symbol(c).中價 - Symbol(p).中價)
            End If
        Next
        Return 指數
    End Function

    ''' <summary>
    ''' e.g. "TXO17000A5" → "台指選 2025/01", "TX117000A5" → "TX1週選 2025/01".
    ''' </summary>
    Private Function 選擇權中文名稱(code As String) As String
        Dim ym As String = 月份英轉數Week(Mid(code, 9, 2))
        Return If(Mid(code, 1, 3) = "TXO", "台指選", Mid(code, 1, 3) & "週選") & " " & Mid(ym, 1, 4) & "/" & Mid(ym, 5, 2)
    End Function

    Private Sub setD1_color(row As Integer, c As Color)
        DataGridView1.Rows(row).Cells("履約價").Style.ForeColor = c
    End Sub

    ''' <summary>
    ''' Scrolls DataGridView1 so the at-the-money row sits in the middle.
    ''' </summary>
    Private Sub D1價平置中()
        If DataGridView1.RowCount = 0 Then Exit Sub
        DataGridView1.FirstDisplayedScrollingRowIndex = Math.Min(DataGridView1.RowCount - 1, Math.Max(0, 價平履約價index - DataGridView1.DisplayedRowCount(False) \ 2))
    End Sub

    ''' <summary>
    ''' Open interest of the chain into Symbol(code).未平倉量, from the page whose address
    ''' conf\oiurl.txt holds: a table whose header row names 契約, 履約價, 買賣權 (買權/賣權) and 未平倉量.
    ''' </summary>
    Private Sub 未平倉量爬蟲()
        Dim conf As String = Path.Combine(mydocpath, "conf", "oiurl.txt")
        If Not File.Exists(conf) Then
            writeLog("未平倉量爬蟲：沒有 conf\oiurl.txt", False)
            Exit Sub
        End If
        Try
            Dim rows = New HtmlWeb().Load(File.ReadAllText(conf, Encoding.UTF8).Trim()).DocumentNode.SelectNodes("//tr")
            Dim head = rows(0).SelectNodes("th|td").Select(Function(x) x.InnerText.Trim()).ToList()
            For Each r In rows.Skip(1)
                Dim c = r.SelectNodes("td").Select(Function(x) x.InnerText.Trim()).ToList()
                Dim code As String = c(head.IndexOf("契約")) & CInt(c(head.IndexOf("履約價"))).ToString("00000") & If(c(head.IndexOf("買賣權")) = "買權", 近月英C, 近月英P)
                If Symbol.ContainsKey(code) Then Symbol(code).未平倉量 = CInt(c(head.IndexOf("未平倉量")).Replace(",", ""))
            Next
        Catch ex As Exception
            writeLog("未平倉量爬蟲 失敗 " & ex.Message, False)
        End Try
    End Sub
End Class

Partial Public Module Module1
    ''' <summary>
    ''' "202501" → "A5" (calls A-L by month, then the year's last digit).
    ''' </summary>
    Public Function C月份數轉英(yyyymm As String) As String
        Return ChrW(64 + CInt(Mid(yyyymm, 5, 2))) & Mid(yyyymm, 4, 1)
    End Function

    ''' <summary>
    ''' "202501" → "M5" (puts M-X).
    ''' </summary>
    Public Function P月份數轉英(yyyymm As String) As String
        Return ChrW(76 + CInt(Mid(yyyymm, 5, 2))) & Mid(yyyymm, 4, 1)
    End Function

    Public Function C月份英轉數(code As String) As String
        Return 月份英轉數Week(code)
    End Function

    Public Function P月份英轉數(code As String) As String
        Return 月份英轉數Week(code)
    End Function

    ''' <summary>
    ''' "A5" or "M5" → "202501": the month from the letter (calls or puts), the year the one
    ''' ending in the digit from last year on.
    ''' </summary>
    Public Function 月份英轉數Week(code As String) As String
        Dim y As Integer = Now.Year - 1
        Do Until y Mod 10 = Val(Mid(code, 2, 1))
            y += 1
        Loop
        Return y & ((AscW(code) - 65) Mod 12 + 1).ToString("00")
    End Function
End Module
