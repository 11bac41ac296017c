' Refreshes the form on each Timer1 tick and drives automated order strategies. It first compares
' equity against limits derived from 授權_額度. It then fills the account labels and TG_ string fields
' from either 實際帳務 or 虛擬帳務, and walks every option-chain grid row to write quotes and time values
' and to add up points, deltas and position counts. During that walk it rebuilds 自算指數 and
' 價平履約價index from call/put mid prices. After warm-up it runs staleness, session and settlement-day
' checks, each of which can end the tick early. Only after all of these does it call the enabled
' strategy subs, passing the totals from the grid loop, so the loop must keep running before them.
Imports HtmlAgilityPack
Imports System.Text
Imports System.IO
Imports System.Security.Cryptography
Imports System.Diagnostics.PerformanceCounter
Imports Telegram.Bot
Imports Telegram.Bot.Args
Imports TradeCom
Imports QuoteCom
Imports Telegram.Bot.Types.InputFiles
Imports Telegram.Bot.Types
Imports Color = System.Drawing.Color
Imports Telegram.Bot.Types.Enums



Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Everything here reads and writes form-level fields shared with other code, so moving a
    ''' section can change what later sections see within the same tick.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim warning As Integer
        Dim closeOut As Integer
        ' The thresholds scale with 授權_額度, and the offsets jump at 500. For 200 they are warning =
        ' 2,300,000 and closeOut = 2,400,000. For 600 they become 6,600,000 and 6,800,000.
        If CInt(授權_額度) < 500 Then
            warning = CInt(授權_額度) * 10000 + 300000
            closeOut = CInt(授權_額度) * 10000 + 400000
        Else
            warning = CInt(授權_額度) * 10000 + 600000
            closeOut = CInt(授權_額度) * 10000 + 800000
        End If

        ' Above closeOut, the countdown is armed only when stopTime has already passed and
        ' StopOrderCheckBox is enabled. Each arming pushes stopTime five minutes ahead, so later
        ' ticks inside that window do not re-arm it.
        If 實際帳務.權益總值 > closeOut Then
            If stopTime < Now() AndAlso StopOrderCheckBox.Enabled = True Then
                AlertLabel.Text = String.Format("權益總值已超過授權金額，將在 05:00 後停止，請洽營業員")
                AlertLabel.Visible = True
                stopTime = Now.AddMinutes(5)
                倒數計時停止下單Timer.Enabled = True
            End If

        ElseIf 實際帳務.權益總值 > warning Then
            ' Between warning and closeOut the label is shown with whatever text it already holds;
            ' no new text is set here.
            AlertLabel.Visible = True
        Else
            ' The alert is hidden only while the countdown timer is off, so an armed countdown
            ' keeps its message visible even if equity drops back below warning.
            If 倒數計時停止下單Timer.Enabled = False Then
                AlertLabel.Visible = False
            End If
        End If

        LastNetTimeLabel.Text = "最後組拆時間:" & 最後組拆時間.ToString("MM/dd HH:mm:ss")

        Label443.Text = "實際帳務更新：" & vbCrLf & 已經收到帳務回報_最後時間.ToString("MM/dd HH:mm:ss")
        ' A pending checkMarginBool request is handed to checkMarginTimer once an account report
        ' has arrived. If no report has come within 30 seconds of the last one, the query is
        ' forced instead. Both flags are cleared first so each request hands off only once.
        If checkMarginBool = True Then
            If 已經收到帳務回報 Then
                checkMarginBool = False
                已經收到帳務回報 = False
                checkMarginTimer.Enabled = True
            Else
                ' DateDiff counts whole seconds from 已經收到帳務回報_最後時間 to now. A last report 31
                ' seconds ago gives 31, which exceeds 30 and forces the query.
                If DateDiff(DateInterval.Second, 已經收到帳務回報_最後時間, Now) > 30 Then
                    writeLog("超過30秒沒收到帳務，強制查詢帳務", False)
                    checkMarginBool = False
                    已經收到帳務回報 = False
                    checkMarginTimer.Enabled = True
                End If
            End If
        End If

        ' Red means 部位Detail可能有誤bool is set; Purple is the normal state.
        If 部位Detail可能有誤bool = True Then
            Label11.ForeColor = Color.Red
            Label12.ForeColor = Color.Red
        Else
            Label11.ForeColor = Color.Purple
            Label12.ForeColor = Color.Purple
        End If

        UpdateWatch()
        LocalTimeLabel.Text = Now.ToString("yyyy/MM/dd HH:mm:ss")
        ServerTimeLabel.Text = "Server Time : " & ServerTime

        ' 計算假價平履約價(10) gives a candidate strike, and 尋找價平履約價 matches it against 選擇權履約價ArrayList.
        ' The result picks the grid row whose prices rebuild 自算指數 below.
        Dim 下個履約價 As Integer
        下個履約價 = 計算假價平履約價(10)

        Dim 價平履約價 As Integer = 尋找價平履約價(下個履約價, 選擇權履約價ArrayList)

        If Symbol.ContainsKey("TXF") Then
            IndexLabel.Text = "大盤指數：" & Symbol("TXF").成交價 & "   (" & Math.Round(Symbol("TXF").漲跌, 2) & ") "
        End If


        ' Shows the midpoint of MX期貨買價 and MX期貨賣價; quotes of 100 and 102 show 101.
        Button3.Text = (MX期貨買價 + MX期貨賣價) / 2

        ' 虛擬checkbox picks 實際帳務 or 虛擬帳務 as the source. Both branches fill the same labels and TG_
        ' fields, so a change to one branch usually needs the matching change in the other.
        If 虛擬checkbox = False Then
            ' Format with "###,###" drops decimals and renders zero as an empty string, so a zero
            ' balance shows only the caption.
            MarketValueLabel.Text = "帳戶總市值：" & Format(實際帳務.權益總值, "###,###")
            TG_帳戶總市值 = Format(實際帳務.權益總值, "###,###")
            EquityLabel.Text = "權益數：" & Format(實際帳務.權益數, "###,###")
            ' The percentage is 可動用金額 / 權益總值 × 100 rounded to one decimal; 300,000 of 1,000,000
            ' shows 30%.
            AvailabelMarginLabel.Text = "可動用保證金：" & Format(實際帳務.可動用金額, "###,###") & " (" & Math.Round(實際帳務.可動用金額 / 實際帳務.權益總值 * 100, 1) & "%)"
            TG_可動用保證金 = Format(實際帳務.可動用金額, "###,###")
            CostsLabel.Text = "手續費/稅：" & Format(實際帳務.手續費, "###,###") & " / " & Format(實際帳務.稅, "###,###")
            TG_手續費 = Format(實際帳務.手續費, "###,###")
            TG_稅 = Format(實際帳務.稅, "###,###")
            DepositLabel.Text = "存提款：" & Format(實際帳務.存提款, "###,###")
            TG_存提款 = Format(實際帳務.存提款, "###,###")
            ' In this branch the label shows 風險指標 unformatted, while TG_維持率 uses the "###,###"
            ' pattern.
            MaintanceRateLabel.Text = "維持率：" & 實際帳務.風險指標
            TG_維持率 = Format(實際帳務.風險指標, "###,###")
            ProfitLabel.Text = "獲利金額：" & Format(實際帳務.權益總值 - 實際帳務.起始資金, "###,###")
            TG_獲利金額 = Format(實際帳務.權益總值 - 實際帳務.起始資金, "###,###")
            ' The profit rate is computed only when 起始資金 is positive, which keeps the divisor
            ' nonzero. For example, 權益總值 1,050,000 against 起始資金 1,000,000 gives 5, rounded to
            ' 小數點顯示位數 places.
            If 實際帳務.起始資金 > 0 Then
                ProfitRateLabel.Text = "獲利率：" & Math.Round((實際帳務.權益總值 - 實際帳務.起始資金) / 實際帳務.起始資金 * 100, 小數點顯示位數) & " %"
                TG_獲利率 = Math.Round((實際帳務.權益總值 - 實際帳務.起始資金) / 實際帳務.起始資金 * 100, 小數點顯示位數) & " %"
            Else
                ProfitRateLabel.Text = "獲利率：" & 0 & " %"
                TG_獲利率 = 0 & " %"
            End If
            ' A loss colours both profit labels Red; zero or a gain colours them Navy.
            If 實際帳務.權益總值 - 實際帳務.起始資金 < 0 Then
                ProfitRateLabel.ForeColor = Color.Red
                ProfitLabel.ForeColor = Color.Red
            Else
                ProfitRateLabel.ForeColor = Color.Navy
                ProfitLabel.ForeColor = Color.Navy
            End If
            StartMarginLabel.Text = "起始資金：" & Format(實際帳務.起始資金, "###,###")
            TG_起始資金 = Format(實際帳務.起始資金, "###,###")
            CloseProfitLabel.Text = "平倉損益：" & Format(實際帳務.平倉損益, "###,###")

        Else
            ' This is the simulated-account mirror of the branch above; here the label also
            ' formats 風險指標 with "###,###".
            MarketValueLabel.Text = "帳戶總市值：" & Format(虛擬帳務.權益總值, "###,###")
            TG_帳戶總市值 = Format(虛擬帳務.權益總值, "###,###")
            EquityLabel.Text = "權益數：" & Format(虛擬帳務.權益數, "###,###")
            AvailabelMarginLabel.Text = "可動用保證金：" & Format(虛擬帳務.可動用金額, "###,###") & " (" & Math.Round(虛擬帳務.可動用金額 / 虛擬帳務.權益總值 * 100, 1) & "%)"
            TG_可動用保證金 = Format(虛擬帳務.可動用金額, "###,###")
            CostsLabel.Text = "手續費/稅：" & Format(虛擬帳務.手續費, "###,###") & " / " & Format(虛擬帳務.稅, "###,###")
            TG_手續費 = Format(虛擬帳務.手續費, "###,###")
            TG_稅 = Format(虛擬帳務.稅, "###,###")
            DepositLabel.Text = "存提款：" & Format(虛擬帳務.存提款, "###,###")
            TG_存提款 = Format(虛擬帳務.存提款, "###,###")
            MaintanceRateLabel.Text = "維持率：" & Format(虛擬帳務.風險指標, "###,###")
            TG_維持率 = Format(虛擬帳務.風險指標, "###,###")
            ProfitLabel.Text = "獲利金額：" & Format(虛擬帳務.權益總值 - 虛擬帳務.起始資金, "###,###")
            TG_獲利金額 = Format(虛擬帳務.權益總值 - 虛擬帳務.起始資金, "###,###")
            If 虛擬帳務.起始資金 > 0 Then
                ProfitRateLabel.Text = "獲利率：" & Math.Round((虛擬帳務.權益總值 - 虛擬帳務.起始資金) / 虛擬帳務.起始資金 * 100, 小數點顯示位數) & " %"
                TG_獲利率 = Math.Round((虛擬帳務.權益總值 - 虛擬帳務.起始資金) / 虛擬帳務.起始資金 * 100, 小數點顯示位數) & " %"
            Else
                ProfitRateLabel.Text = "獲利率：" & 0 & " %"
                TG_獲利率 = 0 & " %"
            End If
            If 虛擬帳務.權益總值 - 虛擬帳務.起始資金 < 0 Then
                ProfitRateLabel.ForeColor = Color.Red
                ProfitLabel.ForeColor = Color.Red
            Else
                ProfitRateLabel.ForeColor = Color.Navy
                ProfitLabel.ForeColor = Color.Navy
            End If
            StartMarginLabel.Text = "起始資金：" & Format(虛擬帳務.起始資金, "###,###")
            TG_起始資金 = Format(虛擬帳務.起始資金, "###,###")
            CloseProfitLabel.Text = "平倉損益：" & Format(虛擬帳務.平倉損益, "###,###")
        End If

        ' These are accumulators for the grid pass. The point and delta sums are signed. The Qty
        ' counters split each MyOI by sign. The 總和 counters add MyOI_B and MyOI_S, and those four
        ' later choose which strategy group runs.
        Dim CallDelta總和 As Double = 0
        Dim PutDelta總和 As Double = 0
        Dim callPoint總和 As Double = 0
        Dim putPoint總和 As Double = 0
        Dim ShortPut總和 As Integer = 0
        Dim LongPut總和 As Integer = 0
        Dim ShortCall總和 As Integer = 0
        Dim LongCall總和 As Integer = 0
        Dim ShortCallQty As Integer = 0
        Dim LongCallQty As Integer = 0
        Dim ShortPutQty As Integer = 0
        Dim LongPutQty As Integer = 0
        Dim totalCallTimeValue As Double = 0
        Dim totalPutTimeValue As Double = 0

        Dim CallOI總和 As Integer = 0
        Dim PutOI總和 As Integer = 0
        ' Each row pairs a call code (代碼_C) and a put code (代碼_P) at one strike. A code missing
        ' from Symbol leaves that side's cells and totals untouched.
        For i As Integer = 0 To DataGridView1.RowCount - 1
            Dim call代碼 As String = DataGridView1.Rows(i).Cells("代碼_C").Value.ToString
            Dim put代碼 As String = DataGridView1.Rows(i).Cells("代碼_P").Value.ToString
            Dim 履約價 As Integer
            履約價 = Val(DataGridView1.Rows(i).Cells("履約價").Value)

            ' At the at-the-money row, 自算指數 comes from strike + call mid − put mid. With strike
            ' 17000, call bid/ask 120/122 and put bid/ask 80/82, that gives 17000 + 121 − 81 =
            ' 17040.
            If 履約價 = 價平履約價 Then

                ' A row with neighbours on both sides averages the three parity values of the rows
                ' above, at and below it, then rounds. If any of the six codes is missing, 自算指數
                ' keeps its previous value. A first or last row uses only its own pair.
                If i > 0 AndAlso i < DataGridView1.RowCount - 1 Then
                    Dim call前代碼 As String = DataGridView1.Rows(i - 1).Cells("代碼_C").Value.ToString
                    Dim put前代碼 As String = DataGridView1.Rows(i - 1).Cells("代碼_P").Value.ToString
                    Dim 前履約價 As Integer
                    前履約價 = Val(DataGridView1.Rows(i - 1).Cells("履約價").Value)

                    Dim call後代碼 As String = DataGridView1.Rows(i + 1).Cells("代碼_C").Value.ToString
                    Dim put後代碼 As String = DataGridView1.Rows(i + 1).Cells("代碼_P").Value.ToString
                    Dim 後履約價 As Integer
                    後履約價 = Val(DataGridView1.Rows(i + 1).Cells("履約價").Value)

                    If Symbol.ContainsKey(call代碼) AndAlso Symbol.ContainsKey(put代碼) AndAlso Symbol.ContainsKey(call前代碼) AndAlso Symbol.ContainsKey(put前代碼) AndAlso Symbol.ContainsKey(call後代碼) AndAlso Symbol.ContainsKey(put後代碼) Then

                        Dim 中間指數 As Integer = Math.Round(履約價 + (Symbol(call代碼).賣價 + Symbol(call代碼).買價) / 2 - (Symbol(put代碼).買價 + Symbol(put代碼).賣價) / 2, 0)
                        Dim 前指數 As Integer = Math.Round(前履約價 + (Symbol(call前代碼).賣價 + Symbol(call前代碼).買價) / 2 - (Symbol(put前代碼).買價 + Symbol(put前代碼).賣價) / 2, 0)
                        Dim 後指數 As Integer = Math.Round(後履約價 + (Symbol(call後代碼).賣價 + Symbol(call後代碼).買價) / 2 - (Symbol(put後代碼).買價 + Symbol(put後代碼).賣價) / 2, 0)
                        自算指數 = Math.Round((中間指數 + 前指數 + 後指數) / 3, 0)

                    End If
                Else
                    If Symbol.ContainsKey(call代碼) AndAlso Symbol.ContainsKey(put代碼) Then

                        自算指數 = Math.Round(履約價 + (Symbol(call代碼).賣價 + Symbol(call代碼).買價) / 2 - (Symbol(put代碼).買價 + Symbol(put代碼).賣價) / 2, 0)

                    End If
                End If
                ' The same parity is applied to reference prices to get MX期貨參考價; strike 17000 with
                ' references 110 and 90 gives 17020. The label then shows 自算指數 minus that value.
                Dim call參考價 As Double = Symbol(call代碼).參考價
                Dim put參考價 As Double = Symbol(put代碼).參考價
                Dim MX期貨參考價double As Double = Math.Round(履約價 + (call參考價 - put參考價), 0)
                MX期貨參考價 = MX期貨參考價double
                MX期貨中文 = 選擇權中文名稱(call代碼)
                TXLabel.Text = MX期貨中文 & "    期貨指數：" & Format(自算指數, "###,###") & " (" & 自算指數 - MX期貨參考價 & ")  "
                TG_期指 = Format(自算指數, "###,###") & " (" & 自算指數 - MX期貨參考價 & ")  "
            End If

            ' This runs on every row, not only the at-the-money one. Rows before the at-the-money
            ' row therefore snap using the 自算指數 left from the previous tick.
            Dim 下個履約價2 As Integer
            下個履約價2 = 尋找價平履約價(自算指數, 選擇權履約價ArrayList)

            ' 價平履約價index is the list position of the snapped strike and keeps its old value if
            ' nothing matches. It anchors the ±10 time-value window and the default 花式下單 strikes.
            For ii As Integer = 0 To 選擇權履約價ArrayList.Count - 1
                If CInt(選擇權履約價ArrayList(ii)) = 下個履約價2 Then
                    價平履約價index = ii
                    Exit For
                End If
            Next

            ' The snapped row is coloured Blue, and its call mid plus put mid becomes TG_價平和.
            ' Every other row is set Black.
            If 履約價 = 下個履約價2 Then
                setD1_color(i, Color.Blue)
                TG_價平和 = Symbol(call代碼).中價 + Symbol(put代碼).中價
                KKtotalLabel.Text = "價平和：" & TG_價平和
            Else
                setD1_color(i, Color.Black)
            End If

            ' 履約價位置 is this strike's position in the list, or -1 if it is not there. A value of -1
            ' still passes the window test below whenever 價平履約價index is 9 or less.
            Dim 履約價位置 As Integer = -1
            For ii As Integer = 0 To 選擇權履約價ArrayList.Count - 1
                If CInt(選擇權履約價ArrayList(ii)) = 履約價 Then
                    履約價位置 = ii
                    Exit For
                End If
            Next
            '==================================== Call =================================================================

            If Symbol.ContainsKey(call代碼) Then
                ' Only the first row's call sets the settlement date. The first eight characters
                ' of 結算日 are split 4/2/2 into year, month and day, slashes are inserted, and
                ' 13:45:00 is appended.
                If i = 0 Then
                    If Symbol(call代碼).結算日 <> "" Then
                        選擇權結算日 = Mid(Symbol(call代碼).結算日, 1, 4) & "/" & Mid(Symbol(call代碼).結算日, 5, 2) & "/" & Mid(Symbol(call代碼).結算日, 7, 2) & " 13:45:00"
                        選擇權剩餘日 = 計算剩餘日(Now.ToString("yyyy/MM/dd HH:mm:ss"), 選擇權結算日)
                        EndDateLabel.Text = "結算日：" & 選擇權結算日.ToString("yyyy/MM/dd")
                        LeftDayLabel.Text = "剩餘日：" & 選擇權剩餘日
                    End If
                End If


                DataGridView1.Rows(i).Cells("OI_C").Value = Symbol(call代碼).未平倉量
                DataGridView1.Rows(i).Cells("買進_C").Value = Symbol(call代碼).買價
                DataGridView1.Rows(i).Cells("賣出_C").Value = Symbol(call代碼).賣價
                DataGridView1.Rows(i).Cells("成交_C").Value = Symbol(call代碼).中價
                DataGridView1.Rows(i).Cells("漲跌_C").Value = Symbol(call代碼).漲跌
                ' A negative change colours the bid, ask, last and percent cells Lime; zero or a
                ' rise colours them LightPink.
                If Symbol(call代碼).漲跌 < 0 Then
                    DataGridView1.Rows(i).Cells("買進_C").Style.ForeColor = Color.Lime
                    DataGridView1.Rows(i).Cells("賣出_C").Style.ForeColor = Color.Lime
                    DataGridView1.Rows(i).Cells("成交_C").Style.ForeColor = Color.Lime
                    DataGridView1.Rows(i).Cells("漲跌幅_C").Style.ForeColor = Color.Lime
                Else
                    DataGridView1.Rows(i).Cells("買進_C").Style.ForeColor = Color.LightPink
                    DataGridView1.Rows(i).Cells("賣出_C").Style.ForeColor = Color.LightPink
                    DataGridView1.Rows(i).Cells("成交_C").Style.ForeColor = Color.LightPink
                    DataGridView1.Rows(i).Cells("漲跌幅_C").Style.ForeColor = Color.LightPink
                End If
                ' The percent change is 漲跌 / 昨收 × 100 rounded to two places; −5 against 100 shows
                ' −5%.
                DataGridView1.Rows(i).Cells("漲跌幅_C").Value = Math.Round(Symbol(call代碼).漲跌 / Symbol(call代碼).昨收 * 100, 2) & "%"
                DataGridView1.Rows(i).Cells("總量_C").Value = Symbol(call代碼).成交量
                DataGridView1.Rows(i).Cells("總量_C").Style.ForeColor = Color.Yellow
                DataGridView1.Rows(i).Cells("Delta_C").Value = Symbol(call代碼).Delta
                ' IIf evaluates both branches before choosing. A zero position displays as an
                ' empty cell.
                DataGridView1.Rows(i).Cells("口數_C").Value = IIf(Symbol(call代碼).MyOI <> 0, Symbol(call代碼).MyOI, "")
                If Symbol(call代碼).MyOI <> 0 Then
                    DataGridView1.Rows(i).Cells("口數_C").Style.ForeColor = Color.Blue
                    DataGridView1.Rows(i).Cells("口數_C").Style.BackColor = Color.Cornsilk
                Else
                    DataGridView1.Rows(i).Cells("口數_C").Style.BackColor = Color.Black
                End If


                ' Time value is computed only within 10 list positions of the at-the-money strike;
                ' all other strikes get 0. The call column uses the call's own price only when the
                ' strike is at least 100 above 自算指數. Otherwise it holds the put's time value at
                ' the same strike.
                If 履約價位置 >= 價平履約價index - 10 AndAlso 履約價位置 <= 價平履約價index + 10 Then
                    If 履約價 >= 自算指數 + 100 Then
                        DataGridView1.Rows(i).Cells("價值_C").Value = 計算時間價值("C", 自算指數, 履約價, Symbol(call代碼).中價)
                    Else
                        DataGridView1.Rows(i).Cells("價值_C").Value = 計算時間價值("P", 自算指數, 履約價, Symbol(put代碼).中價)
                    End If
                Else
                    DataGridView1.Rows(i).Cells("價值_C").Value = 0
                End If
                ' The total is read back from the cell with Val, so it adds exactly what was
                ' written, including the zeros.
                totalCallTimeValue = totalCallTimeValue + Val(DataGridView1.Rows(i).Cells("價值_C").Value)


                ' Positive MyOI is counted as short and negative as long. The delta contribution
                ' is Delta × MyOI × −1, so MyOI 2 at delta 0.4 adds −0.8. Points are MyOI × mid,
                ' so 2 × 50 adds 100.
                Dim cMyOI As Integer = Symbol(call代碼).MyOI
                Dim cMyOI_B As Integer = Symbol(call代碼).MyOI_B
                Dim cMyOI_S As Integer = Symbol(call代碼).MyOI_S
                DataGridView1.Rows(i).Cells("Delta總點數_C").Value = Symbol(call代碼).Delta * cMyOI * -1
                DataGridView1.Rows(i).Cells("點數_C").Value = cMyOI * Symbol(call代碼).中價

                CallDelta總和 = CallDelta總和 + (Symbol(call代碼).Delta * cMyOI * -1)
                callPoint總和 = callPoint總和 + (cMyOI * Symbol(call代碼).中價)

                ' These sums use MyOI_B and MyOI_S, separately from the signed MyOI counters
                ' below.
                LongCall總和 = LongCall總和 + cMyOI_B
                ShortCall總和 = ShortCall總和 + cMyOI_S

                If cMyOI < 0 Then

                    LongCallQty = LongCallQty + Math.Abs(cMyOI)

                ElseIf cMyOI > 0 Then

                    ShortCallQty = ShortCallQty + Math.Abs(cMyOI)

                End If


            End If

            '==================================== Put ==================================================================


            If Symbol.ContainsKey(put代碼) Then

                DataGridView1.Rows(i).Cells("OI_P").Value = Symbol(put代碼).未平倉量
                DataGridView1.Rows(i).Cells("買進_P").Value = Symbol(put代碼).買價
                DataGridView1.Rows(i).Cells("賣出_P").Value = Symbol(put代碼).賣價
                DataGridView1.Rows(i).Cells("成交_P").Value = Symbol(put代碼).中價
                DataGridView1.Rows(i).Cells("漲跌_P").Value = Symbol(put代碼).漲跌
                If Symbol(put代碼).漲跌 < 0 Then
                    DataGridView1.Rows(i).Cells("買進_P").Style.ForeColor = Color.Lime
                    DataGridView1.Rows(i).Cells("賣出_P").Style.ForeColor = Color.Lime
                    DataGridView1.Rows(i).Cells("成交_P").Style.ForeColor = Color.Lime
                    DataGridView1.Rows(i).Cells("漲跌幅_P").Style.ForeColor = Color.Lime
                Else
                    DataGridView1.Rows(i).Cells("買進_P").Style.ForeColor = Color.LightPink
                    DataGridView1.Rows(i).Cells("賣出_P").Style.ForeColor = Color.LightPink
                    DataGridView1.Rows(i).Cells("成交_P").Style.ForeColor = Color.LightPink
                    DataGridView1.Rows(i).Cells("漲跌幅_P").Style.ForeColor = Color.LightPink
                End If
                DataGridView1.Rows(i).Cells("漲跌幅_P").Value = Math.Round(Symbol(put代碼).漲跌 / Symbol(put代碼).昨收 * 100, 2) & "%"
                DataGridView1.Rows(i).Cells("總量_P").Value = Symbol(put代碼).成交量
                DataGridView1.Rows(i).Cells("總量_P").Style.ForeColor = Color.Yellow
                DataGridView1.Rows(i).Cells("Delta_P").Value = Symbol(put代碼).Delta
                DataGridView1.Rows(i).Cells("口數_P").Value = IIf(Symbol(put代碼).MyOI <> 0, Symbol(put代碼).MyOI, "")
                If Symbol(put代碼).MyOI <> 0 Then
                    DataGridView1.Rows(i).Cells("口數_P").Style.ForeColor = Color.Blue
                    DataGridView1.Rows(i).Cells("口數_P").Style.BackColor = Color.Cornsilk
                Else
                    DataGridView1.Rows(i).Cells("口數_P").Style.BackColor = Color.Black
                End If

                If 履約價位置 >= 價平履約價index - 10 AndAlso 履約價位置 <= 價平履約價index + 10 Then
                    ' This mirrors the call rule. The put column uses the put's own price only for
                    ' strikes at least 100 below 自算指數; otherwise it holds the call's time value at
                    ' the same strike.
                    If 履約價 <= 自算指數 - 100 Then
                        DataGridView1.Rows(i).Cells("價值_P").Value = 計算時間價值("P", 自算指數, 履約價, Symbol(put代碼).中價)
                    Else
                        DataGridView1.Rows(i).Cells("價值_P").Value = 計算時間價值("C", 自算指數, 履約價, Symbol(call代碼).中價)
                    End If
                Else
                    DataGridView1.Rows(i).Cells("價值_P").Value = 0
                End If
                totalPutTimeValue = totalPutTimeValue + Val(DataGridView1.Rows(i).Cells("價值_P").Value)


                Dim pMyOI As Integer = Symbol(put代碼).MyOI
                Dim pMyOI_B As Integer = Symbol(put代碼).MyOI_B
                Dim pMyOI_S As Integer = Symbol(put代碼).MyOI_S
                DataGridView1.Rows(i).Cells("Delta總點數_P").Value = Symbol(put代碼).Delta * pMyOI * -1
                DataGridView1.Rows(i).Cells("點數_P").Value = pMyOI * Symbol(put代碼).中價

                PutDelta總和 = PutDelta總和 + (Symbol(put代碼).Delta * pMyOI * -1)
                putPoint總和 = putPoint總和 + (pMyOI * Symbol(put代碼).中價)

                ShortPut總和 = ShortPut總和 + pMyOI_S
                LongPut總和 = LongPut總和 + pMyOI_B
                If pMyOI < 0 Then

                    LongPutQty = LongPutQty + Math.Abs(pMyOI)

                ElseIf pMyOI > 0 Then

                    ShortPutQty = ShortPutQty + Math.Abs(pMyOI)

                End If
            End If


        Next

        ' Each side's point total and their sum are rounded to two places for both the label and
        ' the TG_ field.
        CallPointLabel.Text = "買權點數：" & Math.Round(callPoint總和, 2)
        TG_C點數 = Math.Round(callPoint總和, 2)

        PutPointLabel.Text = "賣權點數：" & Math.Round(putPoint總和, 2)
        TG_P點數 = Math.Round(putPoint總和, 2)

        TotalPointLabel.Text = "總點數：" & Math.Round(callPoint總和 + putPoint總和, 2)
        TG_總點數 = Math.Round(callPoint總和 + putPoint總和, 2)

        Dim cr As Decimal
        Dim pp買權成本 As Double
        Dim pp賣權成本 As Double
        Dim pp賣權收入 As Double
        Dim pp買權收入 As Double

        ' Each side's signed point total becomes either a cost (when positive) or an income (when
        ' negative, with the sign flipped). The buy exposure is call cost plus put income; the
        ' sell exposure is call income plus put cost.
        If callPoint總和 > 0 Then
            pp買權成本 = callPoint總和
            pp買權收入 = 0
        Else
            pp買權成本 = 0
            pp買權收入 = (-1) * callPoint總和
        End If


        If putPoint總和 > 0 Then
            pp賣權成本 = putPoint總和
            pp賣權收入 = 0
        Else
            pp賣權成本 = 0
            pp賣權收入 = (-1) * putPoint總和
        End If

        Dim c買曝險 As Double = pp買權成本 + pp賣權收入
        Dim c賣曝險 As Double = pp買權收入 + pp賣權成本

        ' cr = buy / (buy + sell), or 0.5 when both are zero. callPoint總和 100 with putPoint總和 300
        ' gives 100 / 400 = 0.25. callPoint總和 300 with putPoint總和 −100 gives 400 / 400 = 1.
        If c買曝險 + c賣曝險 = 0 Then
            cr = 0.5
        Else
            cr = Math.Round(c買曝險 / (c買曝險 + c賣曝險), 2)
        End If


        CallRatioLabel.Text = "買權比例：" & cr
        TG_比值 = cr

        CallDeltaLabel.Text = "買權Delta：" & Math.Round(CallDelta總和, 小數點顯示位數)
        TG_買權Delta = Math.Round(CallDelta總和, 小數點顯示位數)

        PutDeltaLabel.Text = "賣權Delta：" & Math.Round(PutDelta總和, 小數點顯示位數)
        TG_賣權Delta = Math.Round(PutDelta總和, 小數點顯示位數)

        TotalDeltaLabel.Text = "總Delta：" & Math.Round(CallDelta總和 + PutDelta總和, 小數點顯示位數)
        TG_Delta總和 = Math.Round(CallDelta總和 + PutDelta總和, 小數點顯示位數)

        ' The net quantity is short minus long; 5 short and 2 long show 3.
        ShortCallQtyTextBox.Text = Math.Abs(ShortCallQty)
        LongCallQtyTextBox.Text = Math.Abs(LongCallQty)
        CallQtyTextBox.Text = Math.Abs(ShortCallQty) - Math.Abs(LongCallQty)

        ShortPutQtyTextBox.Text = Math.Abs(ShortPutQty)
        LongPutQtyTextBox.Text = Math.Abs(LongPutQty)
        PutQtyTextBox.Text = Math.Abs(ShortPutQty) - Math.Abs(LongPutQty)


        ' With "###,###.00", a value below 1 shows with no leading digit, so 0.5 shows as .50.
        TG_時間價值 = Math.Round(totalCallTimeValue + totalPutTimeValue, 小數點顯示位數)
        If TG_時間價值 <> "" Then
            TimeValueLabel.Text = "時間價值：" & Format(Val(TG_時間價值), "###,###.00")
        End If

        ' The aggregates are written back to the same account the labels were read from, so other
        ' readers of 實際帳務 or 虛擬帳務 see this tick's values. 時間價值 is rounded to two places here, not
        ' to 小數點顯示位數.
        If 虛擬checkbox = False Then
            實際帳務.點數_C = Math.Round(callPoint總和, 2)
            實際帳務.點數_P = Math.Round(putPoint總和, 2)
            實際帳務.買權比例 = cr
            實際帳務.買權Delta = Math.Round(CallDelta總和, 小數點顯示位數)
            實際帳務.賣權Delta = Math.Round(PutDelta總和, 小數點顯示位數)
            實際帳務.總Delta = Math.Round(CallDelta總和 + PutDelta總和, 小數點顯示位數)
            實際帳務.時間價值 = Math.Round(totalCallTimeValue + totalPutTimeValue, 2)
        Else
            虛擬帳務.點數_C = Math.Round(callPoint總和, 2)
            虛擬帳務.點數_P = Math.Round(putPoint總和, 2)
            虛擬帳務.買權比例 = cr
            虛擬帳務.買權Delta = Math.Round(CallDelta總和, 小數點顯示位數)
            虛擬帳務.賣權Delta = Math.Round(PutDelta總和, 小數點顯示位數)
            虛擬帳務.總Delta = Math.Round(CallDelta總和 + PutDelta總和, 小數點顯示位數)
            虛擬帳務.時間價值 = Math.Round(totalCallTimeValue + totalPutTimeValue, 2)
        End If


        ' This one-time setup fills each of the 20 花式下單 combo boxes with the full strike list.
        ' Even boxes move up from the at-the-money strike and odd boxes move down, each by (ii \
        ' 2) + 1, clamped to the list bounds. With 價平履約價index 30, boxes 0 to 3 select 31, 29, 32
        ' and 28. The flag is set only when strikes exist, so the setup retries on later ticks
        ' until they do.
        If 花式下單.已設定初始默認 = False Then
            If 價平履約價index >= 0 AndAlso 選擇權履約價ArrayList.Count > 0 Then
                For ii As Integer = 0 To 19
                    For iii As Integer = 0 To 選擇權履約價ArrayList.Count - 1
                        花式下單.履約價CBList(ii).Items.Add(選擇權履約價ArrayList(iii))
                    Next
                    Dim aaa As Integer = (ii \ 2) + 1
                    If ii Mod 2 = 0 Then
                        If 價平履約價index + aaa <= 花式下單.履約價CBList(ii).Items.Count - 1 Then
                            花式下單.履約價CBList(ii).SelectedIndex = 價平履約價index + aaa
                        Else
                            花式下單.履約價CBList(ii).SelectedIndex = 花式下單.履約價CBList(ii).Items.Count - 1
                        End If
                    Else
                        If 價平履約價index - aaa >= 0 Then
                            花式下單.履約價CBList(ii).SelectedIndex = 價平履約價index - aaa
                        Else
                            花式下單.履約價CBList(ii).SelectedIndex = 0
                        End If
                    End If
                Next
                花式下單參數Load("", True)
                花式下單.已設定初始默認 = True
            End If

        End If



        ' Label239 turns red while 正在更新部位 is set.
        Label239.Text = 收到報價時間.ToString
        If 正在更新部位 = False Then
            Label239.ForeColor = SystemColors.ControlText
        Else
            Label239.ForeColor = Color.Red
        End If

        ' Until 設定.達到暖機時間 is true, the worker, the staleness checks and all strategies are
        ' skipped.
        If 設定.達到暖機時間 = False Then
            SimpleLogRichTextBox.ForeColor = Color.Gray
        Else
            SimpleLogRichTextBox.ForeColor = Color.Black
            ' Once per calendar day, at or after 14:59:00, 回補全商品最後一筆價格 runs. The date key added to
            ' 下午盤重取最後一筆全商品價格Dic blocks any repeat that day.
            If 下午盤重取最後一筆全商品價格Dic.ContainsKey(Now.ToString("yyyyMMdd")) = False Then
                If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("14:59:00") Then
                    下午盤重取最後一筆全商品價格Dic.Add(Now.ToString("yyyyMMdd"), True)
                    回補全商品最後一筆價格()
                End If
            End If

            ' BackgroundWorker1 is started only when idle, so at most one run is in flight, and a
            ' new run starts on the first tick after the previous one finishes.
            If BackgroundWorker1.IsBusy <> True Then
                BackgroundWorker1.RunWorkerAsync()
            End If

            Dim 現在是盤中期間 As Boolean = False
            Dim now_nowT As DateTime = Now
            Dim now_nowTS As String = now_nowT.ToString("HH:mm:ss")
            Dim now_nowTW As DayOfWeek = now_nowT.DayOfWeek

            ' The session covers 08:45–13:45, and from 15:00 through 05:00 the next morning. The
            ' weekend override clears it from Saturday after 05:00 until Monday 08:45.
            If TimeValue(now_nowTS) >= TimeValue("08:45:00") AndAlso TimeValue(now_nowTS) <= TimeValue("13:45:00") Then
                現在是盤中期間 = True
            ElseIf TimeValue(now_nowTS) >= TimeValue("15:00:00") OrElse TimeValue(now_nowTS) <= TimeValue("05:00:00") Then
                現在是盤中期間 = True
            End If
            If (now_nowTW = DayOfWeek.Saturday AndAlso TimeValue(now_nowTS) > TimeValue("05:00:00")) OrElse (now_nowTW = DayOfWeek.Sunday OrElse (now_nowTW = DayOfWeek.Monday AndAlso TimeValue(now_nowTS) < TimeValue("08:45:00"))) Then
                現在是盤中期間 = False
            End If

            If 現在是盤中期間 Then
                GroupBox1.Text = "訊息區" & ChrW(&H2A)

                ' The lag is local time of day minus ServerTime, both parsed as times of day. A
                ' lag below −12 hours is treated as crossing midnight: local 00:00:10 against
                ' server 23:59:50 gives −23:59:40, and adding one day yields 20 seconds.
                Dim 報價落後 As TimeSpan = CDate(Now.ToString("HH:mm:ss")) - CDate(ServerTime)
                If 報價落後.TotalHours < -12 Then 報價落後 = 報價落後.Add(TimeSpan.FromDays(1))
                ' A lag beyond 設定.停止下單分 minutes ticks StopOrderCheckBox. The flag, the
                ' over60stop.txt marker and the log line are written only when the box was still
                ' unticked. Because of that, a stop the user set is not undone on recovery.
                If 報價落後.TotalMinutes > 設定.停止下單分 Then
                    If StopOrderCheckBox.Checked = False Then
                        盤中超過60秒沒收到報價 = True
                        System.IO.File.WriteAllText(mydocpath & "\conf\over60stop.txt", "True", System.Text.Encoding.UTF8)
                        writeLog("超過" & 設定.停止下單分 & "分鐘沒收到報價，停止下單  ServerTime=" & ServerTime & "  收到報價時間=" & 收到報價時間, False)
                    End If
                    writeSimpleLog("超過60秒沒收到報價，停止下單")
                    StopOrderCheckBox.Checked = True

                Else
                    ' On recovery, only a stop set by this check is undone: the box is cleared and
                    ' the marker file is deleted.
                    If 盤中超過60秒沒收到報價 = True Then
                        StopOrderCheckBox.Checked = False
                        盤中超過60秒沒收到報價 = False
                        If System.IO.File.Exists(mydocpath & "\conf\over60stop.txt") Then
                            System.IO.File.Delete(mydocpath & "\conf\over60stop.txt")
                        End If
                        writeLog("超過" & 設定.停止下單分 & "分鐘沒收到報價後已收到報價，停止下單取消  ServerTime=" & ServerTime & "  收到報價時間=" & 收到報價時間, False)
                    End If
                End If


                ' A restart needs the stall stop to be active and ReStartTimer to be off. Timer1
                ' stops first so no later tick runs during the restart. The box is unticked and
                ' saved to StopOrderCheck.txt before ReStartSub is called.
                If 報價落後.TotalMinutes > 設定.重啟程式分 Then
                    If 盤中超過60秒沒收到報價 = True AndAlso ReStartTimer.Enabled = False Then
                        writeLog("超過" & 設定.重啟程式分 & "分鐘沒收到報價，程式重啟  ServerTime=" & ServerTime & "  收到報價時間=" & 收到報價時間, False)
                        Timer1.Stop()
                        StopOrderCheckBox.Checked = False
                        System.IO.File.WriteAllText(mydocpath & "\conf\StopOrderCheck.txt", StopOrderCheckBox.Checked.ToString, System.Text.Encoding.UTF8)
                        writeLog("超過" & 設定.重啟程式分 & "分鐘沒收到報價，程式重啟前將停止下單打勾取消", False)
                        ReStartSub("超過180秒沒收到報價")
                    End If
                End If
            Else
                GroupBox1.Text = "訊息區x"
            End If

            ' The following checks apply only when today is 選擇權結算日.
            If 選擇權結算日.Date = Today Then
                ' Simulated positions are settled against 自算指數 on every tick strictly between
                ' 13:30 and 14:30.
                If 虛擬帳務.我的部位DetailList.Count > 0 Then
                    If 選擇權結算日.ToString("yyyy/MM/dd") = Now.ToString("yyyy/MM/dd") Then
                        If TimeValue(Now.ToString("HH:mm:ss")) > TimeValue("13:30:00") Then
                            If TimeValue(Now.ToString("HH:mm:ss")) < TimeValue("14:30:00") Then
                                虛擬帳務結算(自算指數)
                            End If
                        End If
                    End If
                End If

                ' This window is five seconds wide, so ReStartSub runs when a tick lands between
                ' 14:00:00 and 14:00:05 inclusive.
                If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("14:00:00") Then
                    If TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("14:00:05") Then
                        ReStartSub("結算日下午兩點重啟程式")
                    End If
                End If

                ' When enabled, reaching the configured 結算日停止監盤時間 ends the tick here, before any
                ' strategy runs.
                If 設定.結算日停止監盤 Then
                    If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue(設定.結算日停止監盤時間.ToString("HH:mm:ss")) Then
                        Exit Sub
                    End If
                End If
            End If

            ' With no quote for 300 seconds, the tick is marked "XX" and ends before any strategy
            ' runs.
            If Now.AddSeconds(-300) > 收到報價時間 Then
                GroupBox1.Text = "訊息區XX"
                Exit Sub
            End If

            ' Strategies wait while 正在更新部位 is set, since the position totals above may be
            ' mid-update.
            If 正在更新部位 = True Then Exit Sub


            ' Strategies are blocked from 08:45 through 08:45 plus 設定.開盤不下分 minutes, and from
            ' 15:00 through the same offset, with both ends inclusive. For example, 開盤不下分 = 3
            ' blocks 08:45:00–08:48:00.
            If TimeValue(Now.ToString("HH:mm:ss")) < TimeValue("08:45:00") OrElse TimeValue(Now.ToString("HH:mm:ss")) > TimeValue("08:45:00").AddMinutes(設定.開盤不下分) Then
                If TimeValue(Now.ToString("HH:mm:ss")) < TimeValue("15:00:00") OrElse TimeValue(Now.ToString("HH:mm:ss")) > TimeValue("15:00:00").AddMinutes(設定.開盤不下分) Then
                    If StopOrderCheckBox.Checked = True Then
                        Exit Sub
                    End If

                    ' A ticked StopOrderCheckBox or an off-session time ends the tick before any
                    ' strategy runs.
                    If 現在是盤中期間 = False Then Exit Sub

                    ' When all four 總和 counters are zero, only the build, clear and scaling
                    ' strategies run. Otherwise, margin recovery, the point caps and CP ratio
                    ' balancing run first, followed by the same list. Each sub receives the totals
                    ' computed earlier in this tick.
                    If LongCall總和 = 0 AndAlso ShortCall總和 = 0 AndAlso ShortPut總和 = 0 AndAlso LongPut總和 = 0 Then
                        If 雙賣建倉總開關 Then
                            雙賣建倉sub(callPoint總和, putPoint總和)
                        End If
                        If 雙買建倉總開關 Then
                            雙買建倉sub(callPoint總和, putPoint總和)
                        End If
                        If 穩步清倉總開關 Then
                            穩步清倉sub(callPoint總和, putPoint總和)
                        End If

                        If 指定清倉1.總開關 Then
                            指定清倉sub(callPoint總和, putPoint總和, 1)
                        End If
                        If 指定清倉2.總開關 Then
                            指定清倉sub(callPoint總和, putPoint總和, 2)
                        End If
                        If 指定清倉3.總開關 Then
                            指定清倉sub(callPoint總和, putPoint總和, 3)
                        End If


                        If 加碼策略.總開關 Then
                            加碼策略sub()
                        End If
                        If 減碼策略.總開關 Then
                            減碼策略sub()
                        End If

                        If 閃電清倉.總開關 Then
                            閃電清倉sub(cr)
                        End If
                        If 加碼策略2.總開關 Then
                            加碼策略2sub(callPoint總和, putPoint總和)
                        End If
                        If 減碼策略2.總開關 Then
                            減碼策略2sub(callPoint總和, putPoint總和)
                        End If
                    Else

                        ' Both margin-recovery subs receive the absolute values of the four 總和
                        ' counters.
                        If 保證金回收總開關 Then
                            保證金回收sub(Math.Abs(ShortCall總和), Math.Abs(LongCall總和), Math.Abs(ShortPut總和), Math.Abs(LongPut總和))
                        End If
                        If 保證金回收2總開關 Then
                            保證金回收2sub(Math.Abs(ShortCall總和), Math.Abs(LongCall總和), Math.Abs(ShortPut總和), Math.Abs(LongPut總和))
                        End If
                        ' Each single-side cap receives only its own side's point total.
                        If Call總點數管控總開關 Then
                            Call總點數管控sub(callPoint總和)
                        End If
                        If Put總點數管控總開關 Then
                            Put總點數管控sub(putPoint總和)
                        End If

                        ' CP比值平衡法 receives the ratio cr along with both point totals.
                        If CP比值平衡法總開關 Then
                            CP比值平衡法sub(cr, callPoint總和, putPoint總和)
                        End If


                        ' From here on, the same strategies run in the same order as in the
                        ' no-position branch.
                        If 雙賣建倉總開關 Then
                            雙賣建倉sub(callPoint總和, putPoint總和)
                        End If
                        If 雙買建倉總開關 Then
                            雙買建倉sub(callPoint總和, putPoint總和)
                        End If
                        If 穩步清倉總開關 Then
                            穩步清倉sub(callPoint總和, putPoint總和)
                        End If


                        If 指定清倉1.總開關 Then
                            指定清倉sub(callPoint總和, putPoint總和, 1)
                        End If
                        If 指定清倉2.總開關 Then
                            指定清倉sub(callPoint總和, putPoint總和, 2)
                        End If
                        If 指定清倉3.總開關 Then
                            指定清倉sub(callPoint總和, putPoint總和, 3)
                        End If

                        If 加碼策略.總開關 Then
                            加碼策略sub()
                        End If
                        If 減碼策略.總開關 Then
                            減碼策略sub()
                        End If

                        If 閃電清倉.總開關 Then
                            閃電清倉sub(cr)
                        End If
                        If 加碼策略2.總開關 Then
                            加碼策略2sub(callPoint總和, putPoint總和)
                        End If
                        If 減碼策略2.總開關 Then
                            減碼策略2sub(callPoint總和, putPoint總和)
                        End If

                    End If


                End If
            End If
        End If

    End Sub

End Class
