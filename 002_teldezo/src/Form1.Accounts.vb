Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 執行組拆 sets these for 檢查是否組單: run the steps it finds, and split every combination first.
    ''' </summary>
    Private 組拆檢查後執行, 全部重組 As Boolean
    ''' <summary>
    ''' True while the real book has just come back from the broker (查帳t), so 檢查是否組單 may use it.
    ''' </summary>
    Private 組拆已查帳 As Boolean

    ''' <summary>
    ''' The simulated account from its own book at the current mid prices: 權益總值 adds the bought
    ''' options' value to 權益數 and takes off the sold ones'. A sold option holds the larger of the A
    ''' value less its out-of-the-money amount and the B value (設定虛擬帳務); two sold legs of a
    ''' combination hold the larger of theirs, a spread at most its strike width. 可動用金額 is
    ''' 權益總值 less that margin, 風險指標 the ratio of the two in %.
    ''' </summary>
    Private Sub 虛擬帳務計算()
        Dim 市值, 保證金 As Double
        For Each p In 虛擬帳務.我的部位DetailList
            Dim 腳們 As List(Of 我的部位Class) = 各腳(p)
            市值 += 腳們.Sum(Function(l) If(l.買賣1 = "B", 1, -1) * 現價(l) * 50 * l.口數1)
            Dim m As Double = 腳們.Sum(Function(l) 腳保證金(l))
            If 腳們.Count = 2 AndAlso 腳們.All(Function(l) l.買賣1 = "S") Then
                m = 腳們.Max(Function(l) 腳保證金(l))
            ElseIf 腳們.Count = 2 AndAlso 腳們(0).CP1 = 腳們(1).CP1 AndAlso 腳們(0).買賣1 <> 腳們(1).買賣1 Then
                Dim s As 我的部位Class = 腳們.First(Function(l) l.買賣1 = "S")
                m = Math.Min(m, Math.Max(0, (腳們.First(Function(l) l.買賣1 <> "S").履約價1 - s.履約價1) * If(s.CP1 = "C", 1, -1)) * 50 * s.口數1)
            End If
            保證金 += m
        Next
        虛擬帳務.權益總值 = 虛擬帳務.權益數 + 市值
        虛擬帳務.可動用金額 = 虛擬帳務.權益總值 - 保證金
        虛擬帳務.獲利金額 = 虛擬帳務.權益總值 - 虛擬帳務.起始資金
        虛擬帳務.風險指標 = If(保證金 > 0, Math.Round(虛擬帳務.權益總值 / 保證金 * 100, 2), 0)
        帳務表格更新(虛擬帳務)
    End Sub

    ''' <summary>
    ''' Settles every simulated leg at its value at the index (calls index - strike, puts strike -
    ''' index, at least 0), as closing fills would: P/L and 權益數 move, the book empties.
    ''' </summary>
    Private Sub 虛擬帳務結算(index As Double)
        writeLog("虛擬帳務結算 指數=" & index, False)
        Dim 結算 = Sub(code As String, CP As String, strike As Integer, bs As String, 口數 As Integer, 成本 As Double)
                     Dim 結算價 As Double = Math.Max(0, If(CP = "C", index - strike, strike - index))
                     虛擬帳務.平倉損益 += If(bs = "B", 結算價 - 成本, 成本 - 結算價) * 口數 * 50
                     虛擬帳務.權益數 += If(bs = "B", 結算價, -結算價) * 口數 * 50
                     If Symbol.ContainsKey(code) Then Symbol(code).MyOI = 0 : Symbol(code).MyOI_B = 0 : Symbol(code).MyOI_S = 0
                 End Sub
        For Each p In 虛擬帳務.我的部位DetailList
            結算(p.完整代碼1, p.CP1, p.履約價1, p.買賣1, p.口數1, p.虛擬成交價1)
            If p.組合單Bool Then 結算(p.完整代碼2, p.CP2, p.履約價2, p.買賣2, p.口數2, p.虛擬成交價2)
        Next
        虛擬帳務.我的部位DetailList.Clear()
        虛擬帳務計算()
        在倉部位表格更新()
        SaveMyOI()
    End Sub

    ''' <summary>
    ''' The real account: its money figures are the broker's (1626, set by the reply handler), its
    ''' positions those of 1618 with 1616's prices, followed by the fills since. The start capital is
    ''' the first 權益總值 seen (kept in myrealbill).
    ''' </summary>
    Private Sub 實際帳務計算()
        If 實際帳務.起始資金 = 0 Then 實際帳務.起始資金 = 實際帳務.權益總值
        實際帳務.獲利金額 = 實際帳務.權益總值 - 實際帳務.起始資金
        帳務表格更新(實際帳務)
    End Sub

    ''' <summary>
    ''' Fills 組拆動作List with the steps that lower the current book's margin: a combination is split
    ''' (拆) when a single lot of one of its contracts on the other side could offset a leg, or every
    ''' one when 全部重組 is set; opposite single lots of one contract offset each other (互抵); a sold
    ''' option is combined (組) with the bought one of its kind and month at the nearest strike, then
    ''' sold calls with sold puts of one month. The real book is the broker's, so it is asked for first
    ''' and checked when it is back (查帳t). When the steps are to run (組拆檢查後執行), a simulated book is
    ''' rearranged at once (its steps then only log and book the offset's profit) and 組拆Timer starts.
    ''' </summary>
    Private Sub 檢查是否組單()
        If Not 虛擬checkbox AndAlso Not 組拆已查帳 Then
            查帳()
            Exit Sub
        End If
        組拆已查帳 = False
        組拆動作List.Clear()
        Dim 帳務物件 As 帳務Class = If(虛擬checkbox, 虛擬帳務, 實際帳務)
        Dim 單腳 As List(Of 我的部位Class) = 帳務物件.我的部位DetailList.Where(Function(p) Not p.組合單Bool AndAlso p.口數1 > 0).Select(Function(p) 腳(p, "1")).ToList()
        Dim 保留 As New List(Of 我的部位Class)
        For Each p In 帳務物件.我的部位DetailList.Where(Function(x) x.組合單Bool AndAlso x.口數1 > 0)
            If 全部重組 OrElse 單腳.Any(Function(s) (s.完整代碼1 = p.完整代碼1 AndAlso s.買賣1 <> p.買賣1) OrElse (s.完整代碼1 = p.完整代碼2 AndAlso s.買賣1 <> p.買賣2)) Then
                加入步驟("拆", 腳(p, "1"), 腳(p, "2"), p.口數1)
                單腳.AddRange(各腳(p))
            Else
                保留.Add(p)
            End If
        Next
        ' Rule 0 offsets (互抵), 1 makes spreads of one kind, 2 pairs a sold call with a sold put.
        For 規則 As Integer = 0 To 2
            For Each s In 單腳.Where(Function(x) x.買賣1 = "S" AndAlso (規則 < 2 OrElse x.CP1 = "C")).ToList()
                Do While s.口數1 > 0
                    Dim b As 我的部位Class = 單腳.Where(Function(x) x.口數1 > 0 AndAlso x.代碼1 = s.代碼1 AndAlso x.年月1 = s.年月1 AndAlso 可配對(規則, s, x)).
                        OrderBy(Function(x) Math.Abs(x.履約價1 - s.履約價1)).FirstOrDefault()
                    If b Is Nothing Then Exit Do
                    Dim n As Integer = Math.Min(s.口數1, b.口數1)
                    加入步驟(If(規則 = 0, "互抵", "組"), s, b, n)
                    s.口數1 -= n
                    b.口數1 -= n
                Loop
            Next
        Next
        writeLog("檢查是否組單 虛擬=" & 虛擬checkbox & " 全部重組=" & 全部重組 & " 步驟=" & String.Join(" ", 組拆動作List.Select(Function(x) x.動作 & ":" & x.完整代碼1 & "/" & x.完整代碼2 & "x" & x.口數1)), False)

        If 組拆檢查後執行 AndAlso 虛擬checkbox AndAlso 組拆動作List.Count > 0 Then
            帳務物件.我的部位DetailList.Clear()
            帳務物件.我的部位DetailList.AddRange(保留)
            For Each step1 In 組拆動作List
                If step1.動作 = "組" Then
                    Dim r As New 我的部位Class With {.組合單Bool = True}
                    複製腳(step1, "1", r, "1")
                    複製腳(step1, "2", r, "2")
                    帳務物件.我的部位DetailList.Add(r)
                ElseIf step1.動作 = "互抵" AndAlso Symbol.ContainsKey(step1.完整代碼1) Then
                    Symbol(step1.完整代碼1).MyOI_S -= step1.口數1
                    Symbol(step1.完整代碼1).MyOI_B -= step1.口數1
                End If
            Next
            帳務物件.我的部位DetailList.AddRange(單腳.Where(Function(x) x.口數1 > 0))
            SaveMyOI()
        End If
        If 組拆檢查後執行 Then 組拆Timer.Enabled = 組拆動作List.Count > 0
        組拆檢查後執行 = False
        全部重組 = False
    End Sub

    ''' <summary>
    ''' Asks the broker for the equity of the chosen account (domestic market); 1626 answers.
    ''' </summary>
    Private Sub checkMargin()
        If 凱基分公司 <> "" AndAlso 凱基帳號 <> "" Then
            Dim rc As Long = tfcom.RetriveFMargin("I", 凱基分公司, 凱基帳號, "", "")
            writeLog("checkMargin RetriveFMargin 分公司=" & 凱基分公司 & "  帳號=" & 凱基帳號 & "  rc=" & rc, False)
        Else
            writeLog("checkMargin Error 凱基分公司=" & 凱基分公司 & "  凱基帳號=" & 凱基帳號, False)
        End If
    End Sub

    ''' <summary>
    ''' One query each time Timer1 enables the timer (checkMarginBool after reports and every ten seconds).
    ''' </summary>
    Private Sub checkMarginTimer_Tick(sender As Object, e As EventArgs) Handles checkMarginTimer.Tick
        checkMarginTimer.Enabled = False
        checkMargin()
    End Sub

    Private Sub 每十秒檢查帳務Timer_Tick(sender As Object, e As EventArgs) Handles 每十秒檢查帳務Timer.Tick
        checkMarginBool = True
        If 虛擬checkbox Then
            虛擬帳務計算()
        Else
            實際帳務計算()
        End If
        在倉部位表格更新()
    End Sub

    ''' <summary>
    ''' Asks the broker for the real positions (1618, then 1616); 查帳t waits for them.
    ''' </summary>
    Private Sub 查帳()
        If 查帳t Is Nothing Then 查帳t = New Timer(components) With {.Interval = 1000}
        更新在倉部位Detail("查帳")
        查帳t.Start()
    End Sub

    Private Sub 查帳t_Tick(sender As Object, e As EventArgs) Handles 查帳t.Tick
        If 正在更新部位1618 OrElse 正在更新部位 Then Exit Sub
        查帳t.Stop()
        實際帳務計算()
        在倉部位表格更新()
        組拆已查帳 = True
        檢查是否組單()
    End Sub

    Private Sub 執行組拆(全部 As Boolean)
        If 組拆Timer.Enabled Then Exit Sub
        全部重組 = 全部
        組拆檢查後執行 = True
        檢查是否組單()
    End Sub

    ''' <summary>
    ''' 不執行 stops the periodic combine/split; 執行 and 僅日盤執行 run it.
    ''' </summary>
    Private Sub 執行組單周期ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles 執行組單周期ComboBox.SelectedIndexChanged
        執行組單周期Timer.Enabled = 執行組單周期ComboBox.SelectedIndex > 0
    End Sub

    Private Sub 執行組單周期Timer_Tick(sender As Object, e As EventArgs) Handles 執行組單周期Timer.Tick
        ' Like the strategies, only after the warm-up; 僅日盤執行: the day session, 08:45:00 to 13:45:00.
        If Not 設定.達到暖機時間 Then Exit Sub
        If 執行組單周期ComboBox.Text = "僅日盤執行" AndAlso (TimeValue(Now.ToString("HH:mm:ss")) < TimeValue("08:45:00") OrElse TimeValue(Now.ToString("HH:mm:ss")) > TimeValue("13:45:00")) Then Exit Sub
        執行組拆(False)
    End Sub

    Private Sub 執行重組Button_Click(sender As Object, e As EventArgs) Handles 執行重組Button.Click
        執行組拆(True)
    End Sub

    Private Sub Button52_Click(sender As Object, e As EventArgs) Handles Button52.Click
        檢查部位是否一致()
    End Sub

    ''' <summary>
    ''' 清空部位: the current book and every position count start from nothing.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        For Each s In Symbol.Values
            s.MyOI = 0
            s.MyOI_B = 0
            s.MyOI_S = 0
            s.MyOI_Price = 0
        Next
        writeLog("清空部位 虛擬=" & 虛擬checkbox, False)
        If 虛擬checkbox Then
            虛擬帳務.我的部位DetailList.Clear()
            虛擬帳務計算()
            SaveMyOI()
        Else
            實際帳務.我的部位DetailList.Clear()
            實際帳務計算()
        End If
        在倉部位表格更新()
    End Sub

    ''' <summary>
    ''' 備倉部位Dt (one row per held leg: code, lots, 多單/空單, deal price) for DataGridView1's 在倉
    ''' columns, and DataGridView2. The table is replaced, not cleared, as the grid may be reading it.
    ''' </summary>
    Private Sub 帳務表格更新(帳務 As 帳務Class)
        Dim dt As DataTable = 帳務.備倉部位Dt.Clone()
        For Each p In 帳務.我的部位DetailList
            For Each l In 各腳(p).Where(Function(x) x.口數1 > 0)
                dt.Rows.Add(l.完整代碼1, l.口數1, If(l.買賣1 = "S", "空單", "多單"), l.虛擬成交價1)
            Next
        Next
        帳務.備倉部位Dt = dt
        在倉部位表格2更新(帳務)
    End Sub

    ''' <summary>
    ''' A step of 組拆動作List on leg 1 of a and of b, qty lots each.
    ''' </summary>
    Private Sub 加入步驟(動作 As String, a As 我的部位Class, b As 我的部位Class, qty As Integer)
        Dim s As New 組拆動作Class With {.動作 = 動作, .組合單Bool = True}
        複製腳(a, "1", s, "1")
        複製腳(b, "1", s, "2")
        s.口數1 = qty
        s.口數2 = qty
        組拆動作List.Add(s)
    End Sub

    Private Shared Function 可配對(規則 As Integer, s As 我的部位Class, x As 我的部位Class) As Boolean
        Select Case 規則
            Case 0
                Return x.買賣1 = "B" AndAlso x.完整代碼1 = s.完整代碼1
            Case 1
                Return x.買賣1 = "B" AndAlso x.CP1 = s.CP1 AndAlso x.完整代碼1 <> s.完整代碼1
            Case Else
                Return x.買賣1 = "S" AndAlso x.CP1 = "P"
        End Select
    End Function

    ''' <summary>
    ''' Leg n ("1" or "2") of p as a position of its own (in the fields of leg 1).
    ''' </summary>
    Private Shared Function 腳(p As 我的部位Class, n As String) As 我的部位Class
        Dim l As New 我的部位Class
        複製腳(p, n, l, "1")
        Return l
    End Function

    Private Shared Function 各腳(p As 我的部位Class) As List(Of 我的部位Class)
        Return If(p.組合單Bool, {腳(p, "1"), 腳(p, "2")}, {腳(p, "1")}).ToList()
    End Function

    ''' <summary>
    ''' Copies the leg fields of p named with the digit 從 into those of t named with 到.
    ''' </summary>
    Private Shared Sub 複製腳(p As 我的部位Class, 從 As String, t As 我的部位Class, 到 As String)
        For Each f In GetType(我的部位Class).GetFields().Where(Function(x) x.Name.EndsWith(從))
            GetType(我的部位Class).GetField(f.Name.Remove(f.Name.Length - 1) & 到).SetValue(t, f.GetValue(p))
        Next
    End Sub

    ''' <summary>
    ''' The leg's mid price, or its deal price while there is no quote.
    ''' </summary>
    Private Function 現價(l As 我的部位Class) As Double
        If Symbol.ContainsKey(l.完整代碼1) AndAlso Symbol(l.完整代碼1).中價 > 0 Then Return Symbol(l.完整代碼1).中價
        Return l.虛擬成交價1
    End Function

    Private Function 腳保證金(l As 我的部位Class) As Double
        If l.買賣1 <> "S" Then Return 0
        Dim 價外 As Double = Math.Max(0, If(l.CP1 = "C", l.履約價1 - 自算指數, 自算指數 - l.履約價1)) * 50
        Return Math.Max(選擇權A值 - 價外, 選擇權B值) * l.口數1
    End Function
End Class
