Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Order string of one or two legs: bs,qty,cp,strike,price,rif,symbol (then the second leg, and
    ''' as field 14 a note of the strikes moved, when any). 操作 is "BUY CALL", "SELL PUT"…, 檔位 the
    ''' strike ("價外3檔"…), 檔位2 the second leg's step from it ("往價外2檔"…); 智能c is the most lots
    ''' held short a smart move may add to, 智能d the least traded volume, 智能e has no screen field.
    ''' A combination order (複合單) goes IOC, as the simulation fills combinations only then.
    ''' </summary>
    Private Function BSOP(操作 As String, 口數 As Integer, 檔位 As String, 價位 As String, 操作2 As String, 口數2 As Integer, 檔位2 As String, 價位2 As String, 優先平價內 As Boolean, 智能移檔 As Boolean, 智能a As Decimal, 智能b As Decimal, 智能c As Decimal, 智能d As Decimal, 智能e As Decimal, 新賣點數小 As Decimal, 複合單 As Boolean) As String
        Dim 其他 As String = ""
        Dim rif As String = If(複合單, "I", "R")
        Dim s As String = 單腳(Mid(操作, 1, 1), If(操作.EndsWith("CALL"), "C", "P"), 檔位數(檔位), 口數, 價位, rif, 優先平價內, 智能移檔, 智能a, 智能b, 智能c, 新賣點數小, 智能d, 其他) & "," &
            單腳(Mid(操作2, 1, 1), If(操作2.EndsWith("CALL"), "C", "P"), 檔位數(檔位) + 檔位數(檔位2), 口數2, 價位2, rif, 優先平價內, 智能移檔, 智能a, 智能b, 智能c, 新賣點數小, 智能d, 其他)
        Return If(其他 = "", s, s & "," & 其他)
    End Function

    ''' <summary>
    ''' One leg at 檔位 ("往價外2檔"…) from the strike of the chain code point.
    ''' </summary>
    Private Function BSOP_M1(point As String, 檔位 As String, BS As String, 口數 As Integer, 價位 As String) As String
        Dim i As Integer = 選擇權履約價ArrayList.IndexOf(Mid(point, 4, 5))
        Dim CP As String = If(鏈代碼("C", i) = point, "C", "P")
        i = Math.Max(0, Math.Min(選擇權履約價ArrayList.Count - 1, i + If(CP = "C", 1, -1) * 檔位數(檔位)))
        Return 腳(BS, 口數, CP, 鏈代碼(CP, i), 價位, "R")
    End Function

    Private Function BSOP_M2(code As String, BS As String, 口數 As Integer, 價位 As String) As String
        Return 腳(BS, 口數, If(鏈代碼("C", 選擇權履約價ArrayList.IndexOf(Mid(code, 4, 5))) = code, "C", "P"), code, 價位, "R")
    End Function

    Private Function BSOP_CP1(BS As String, CP As String, 檔位 As String, 價位 As String, 口數 As Integer, 新賣點數小 As Integer, 優先平價內 As Boolean, 智能移檔 As Boolean, 智能下限 As Integer, 智能上限 As Integer, 智能口數 As Integer, 不下總量低於 As Integer) As String
        Return 單腳(BS, CP, 檔位數(檔位), 口數, 價位, "R", 優先平價內, 智能移檔, 智能下限, 智能上限, 智能口數, 新賣點數小, 不下總量低於, "")
    End Function

    ''' <summary>
    ''' One leg. With 優先平價內 it closes the deepest in-the-money position held against BS on CP
    ''' (at most the lots held). Otherwise the strike is n steps out of the money (into it when n is
    ''' negative) from the at-the-money one; a new sell then moves toward the money: with 智能移檔 to
    ''' the nearest strike (the inner one on a tie) whose bid lies in 下限..上限 and that is short
    ''' fewer than 最大口數, or one step when none is; else until its bid reaches 新賣點數小. Last, a
    ''' strike that traded fewer than 總量低於 lots gives way to the nearest inner one that did, if any.
    ''' </summary>
    Private Function 單腳(BS As String, CP As String, n As Integer, 口數 As Integer, 價位 As String, rif As String, 優先平價內 As Boolean, 智能移檔 As Boolean, 下限 As Decimal, 上限 As Decimal, 最大口數 As Decimal, 新賣點數小 As Decimal, 總量低於 As Decimal, ByRef 其他 As String) As String
        Dim 部位() As String = Split(If(優先平價內, Find最價內OP有部位(CP, If(BS = "B", "空", "多")), ""), ",")
        If 部位(0) <> "" Then
            其他 &= BS & CP & "優先平倉" & 部位(0) & " "
            Return 腳(BS, Math.Min(口數, Math.Abs(CInt(部位(1)))), CP, 部位(0), 價位, rif)
        End If
        Dim 內 As Integer = If(CP = "C", -1, 1)
        Dim last As Integer = 選擇權履約價ArrayList.Count - 1
        Dim 起 As Integer = Math.Max(0, Math.Min(last, 價平履約價index - 內 * n)), i As Integer = 起
        If BS = "S" AndAlso 智能移檔 Then
            Dim found As Integer = -1
            For d As Integer = 0 To last
                For Each j In {i + 內 * d, i - 內 * d}
                    If found < 0 AndAlso j >= 0 AndAlso j <= last AndAlso 鏈報價(CP, j).買價 >= 下限 AndAlso 鏈報價(CP, j).買價 <= 上限 AndAlso 鏈報價(CP, j).MyOI < 最大口數 Then found = j
                Next
            Next
            i = If(found >= 0, found, Math.Max(0, Math.Min(last, i + 內)))
        ElseIf BS = "S" Then
            While 鏈報價(CP, i).買價 < 新賣點數小 AndAlso i + 內 >= 0 AndAlso i + 內 <= last
                i += 內
            End While
        End If
        Dim k As Integer = i
        While k >= 0 AndAlso k <= last AndAlso 鏈報價(CP, k).成交量 < 總量低於
            k += 內
        End While
        If k >= 0 AndAlso k <= last Then i = k
        If i <> 起 Then 其他 &= BS & CP & "移檔" & 鏈代碼(CP, 起) & "→" & 鏈代碼(CP, i) & " "
        Return 腳(BS, 口數, CP, 鏈代碼(CP, i), 價位, rif)
    End Function

    Private Function 腳(BS As String, 口數 As Integer, CP As String, code As String, 價位 As String, rif As String) As String
        Return BS & "," & 口數 & "," & CP & "," & CInt(Val(Mid(code, 4, 5))) & "," & CheckOPOrderPrice(BS, code, 價位) & "," & rif & "," & code
    End Function

    Private Function Find最價內OP有部位(CP As String, 多空 As String) As String
        Return Find最價內OP有部位指定範圍(CP, 多空, 0, 選擇權履約價ArrayList.Count - 1, Double.MinValue, Double.MaxValue)
    End Function

    ''' <summary>
    ''' "code,MyOI" of the deepest in-the-money strike from minIndex to maxIndex whose bid lies in
    ''' minPoint..maxPoint and that is held 空 (MyOI above 0), 多 (below 0) or, with "", either way;
    ''' "" when none is.
    ''' </summary>
    Private Function Find最價內OP有部位指定範圍(CP As String, 多空 As String, minIndex As Integer, maxIndex As Integer, minPoint As Double, maxPoint As Double) As String
        For Each i In 價內到價外(CP)
            Dim q As myFuturesItems = 鏈報價(CP, i)
            If i >= minIndex AndAlso i <= maxIndex AndAlso q.買價 >= minPoint AndAlso q.買價 <= maxPoint AndAlso 有部位(q.MyOI, 多空) Then Return 鏈代碼(CP, i) & "," & q.MyOI
        Next
        Return ""
    End Function

    ''' <summary>
    ''' "code,MyOI,bid,index" of every held strike whose bid lies in 下限..上限: short ones first,
    ''' then long ones, calls before puts, each from in the money to out of it.
    ''' </summary>
    Private Function Find先空後多價內到價外OP有部位(下限 As Double, 上限 As Double) As ArrayList
        Dim list As New ArrayList
        For Each 多空 In {"空", "多"}
            For Each CP In {"C", "P"}
                For Each i In 價內到價外(CP)
                    Dim q As myFuturesItems = 鏈報價(CP, i)
                    If 有部位(q.MyOI, 多空) AndAlso q.買價 >= 下限 AndAlso q.買價 <= 上限 Then list.Add(鏈代碼(CP, i) & "," & q.MyOI & "," & q.買價 & "," & i)
                Next
            Next
        Next
        Return list
    End Function

    ''' <summary>
    ''' The farthest out-of-the-money code held short on CP, "" when none is.
    ''' </summary>
    Private Function 最價外庫存(CP As String) As String
        For Each i In 價內到價外(CP).Reverse()
            If 鏈報價(CP, i).MyOI > 0 Then Return 鏈代碼(CP, i)
        Next
        Return ""
    End Function

    Private Shared Function 有部位(MyOI As Integer, 多空 As String) As Boolean
        Return If(多空 = "空", MyOI > 0, If(多空 = "多", MyOI < 0, MyOI <> 0))
    End Function

    Private Sub 雙賣建倉立即啟動CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 雙賣建倉立即啟動CheckBox.CheckedChanged
        writeLog("雙賣建倉立即啟動CheckBox=" & 雙賣建倉立即啟動CheckBox.Checked & "  雙賣建倉總開關=" & 雙賣建倉總開關, False)
        If 雙賣建倉立即啟動CheckBox.Checked AndAlso 雙賣建倉總開關 Then 雙賣建倉啟動後關閉其他策略()
    End Sub

    ''' <summary>
    ''' As the other opening strategies' timers: in the day (08:45-13:45) or night (15:00-05:00)
    ''' session one of this strategy's open orders a tick is cancelled once 雙賣建倉秒數 less 2 seconds
    ''' have passed since the strategy's last order or the order's own time.
    ''' </summary>
    Private Sub 雙賣建倉Timer_Tick(sender As Object, e As EventArgs) Handles 雙賣建倉Timer.Tick
        Dim t As Date = TimeValue(Now.ToString("HH:mm:ss"))
        If (t < TimeValue("08:45:00") OrElse t > TimeValue("13:45:00")) AndAlso t < TimeValue("15:00:00") AndAlso t > TimeValue("05:00:00") Then Exit Sub
        For l As Integer = 0 To OrderStatusDataGridView.RowCount - 1
            Dim cells As DataGridViewCellCollection = OrderStatusDataGridView.Rows(l).Cells
            If SafeCellString(cells("刪O")) = "刪" AndAlso SafeCellString(cells("下單者O")) = "雙賣建倉" AndAlso (Now >= 雙賣建倉.委託時間.AddSeconds(雙賣建倉秒數 - 2) OrElse
                Now >= CDate(ParseLogTime(SafeCellString(cells("委託時間O")))).AddSeconds(雙賣建倉秒數 - 2)) Then
                Delete(SafeCellString(cells("委託書號O")), "雙賣建倉")
                Exit Sub
            End If
        Next
    End Sub
End Class

Partial Public Module Module1
    ''' <summary>
    ''' The two legs (7 fields each) as one combination order bs,qty,cp,strike,price,rif,code in the
    ''' forms the simulation and the fill reports read: legs on one side as
    ''' "&lt;leg 1 code&gt;:&lt;leg 2 strike and month&gt;" at the sum of their prices; a spread (one
    ''' contract kind and month) as "&lt;prefix&gt;&lt;strike 1&gt;/&lt;strike 2&gt;&lt;month&gt;" on leg 2's
    ''' side, leg 1 trading against it, at leg 2's price less leg 1's.
    ''' </summary>
    Public Function BSOP_COMBO(legs As String) As String
        Dim f() As String = Split(legs, ",")
        Dim 同邊 As Boolean = f(0) = f(7)
        Dim code As String = If(同邊, f(6) & ":", Mid(f(6), 1, 8) & "/") & Mid(f(13), 4)
        Dim price As Double = Math.Round(Val(f(11)) + If(同邊, 1, -1) * Val(f(4)), 1)
        Return f(7) & "," & f(1) & "," & f(2) & "," & f(3) & "," & price & "," & f(5) & "," & code
    End Function

    ''' <summary>
    ''' The code farthest out of the money whose bid is above point, "" when none is.
    ''' </summary>
    Public Function FindAboveOP(CP As String, point As Double) As String
        For Each i In 價內到價外(CP).Reverse()
            If 鏈報價(CP, i).買價 > point Then Return 鏈代碼(CP, i)
        Next
        Return ""
    End Function

    ''' <summary>
    ''' The code nearest the money whose bid is still below point, walking in from the far
    ''' out-of-the-money end; "" when the farthest is not below it.
    ''' </summary>
    Public Function FindBelowOP(CP As String, point As Double) As String
        Dim code As String = ""
        For Each i In 價內到價外(CP).Reverse()
            If 鏈報價(CP, i).買價 >= point Then Exit For
            code = 鏈代碼(CP, i)
        Next
        Return code
    End Function

    ''' <summary>
    ''' index,strike,code of the option 檔位 ("價內2檔", "價平", "價外3檔"…) steps from the
    ''' at-the-money strike, held to the ends of the chain; "" with no chain.
    ''' </summary>
    Public Function Find價內外OP(CP As String, 檔位 As String) As String
        Dim last As Integer = Form1.選擇權履約價ArrayList.Count - 1
        If last < 0 Then Return ""
        Dim i As Integer = Math.Max(0, Math.Min(last, Form1.價平履約價index + If(CP = "C", 1, -1) * 檔位數(檔位)))
        Return i & "," & CInt(Form1.選擇權履約價ArrayList(i)) & "," & 鏈代碼(CP, i)
    End Function

    ''' <summary>
    ''' The limit price of a named level from the code's bid and ask, in exchange ticks (0.1 below
    ''' 10, 0.5 below 50, 1 below 500, 5 below 1000, then 10) and 0.1 at least: 立即成交價 the other
    ''' side's best, 中間偏易價/中間偏難價 the middle rounded toward/away from it, 不二價 the own side's
    ''' best, 加重一價…加重六價 the other side's best 1-6 ticks further. 0 for a code with no quote.
    ''' </summary>
    Public Function CheckOPOrderPrice(BS As String, code As String, 價位 As String) As Double
        If Not Symbol.ContainsKey(code) Then Return 0
        Dim q As myFuturesItems = Symbol(code)
        Dim 對方 As Double = If(BS = "B", q.賣價, q.買價), 中 As Double = (q.買價 + q.賣價) / 2, t As Double = 跳動點(中)
        Dim 偏易 As Double = If(BS = "B", Math.Ceiling(Math.Round(中 / t, 6)), Math.Floor(Math.Round(中 / t, 6))) * t
        Dim p As Double
        Select Case 價位
            Case "中間偏易價" : p = 偏易
            Case "中間偏難價" : p = If(BS = "B", Math.Floor(Math.Round(中 / t, 6)), Math.Ceiling(Math.Round(中 / t, 6))) * t
            Case "不二價" : p = If(BS = "B", q.買價, q.賣價)
            Case Else : p = 對方 + If(BS = "B", 1, -1) * ("一二三四五六".IndexOf(Mid(價位, 3, 1)) + 1) * 跳動點(對方)
        End Select
        Return Math.Max(0.1, Math.Round(p, 1))
    End Function

    Private Function 跳動點(p As Double) As Double
        Return If(p < 10, 0.1, If(p < 50, 0.5, If(p < 500, 1, If(p < 1000, 5, 10))))
    End Function

    ''' <summary>
    ''' Steps of a 檔位 name: 價內n檔/往價內n檔 -n, 價外n檔/往價外n檔 n, 價平 and 與主側同檔位 0.
    ''' </summary>
    Friend Function 檔位數(檔位 As String) As Integer
        Dim n As Integer = CInt(Val(New String(If(檔位, "").Where(AddressOf Char.IsDigit).ToArray())))
        Return If(If(檔位, "").Contains("內"), -n, n)
    End Function

    ''' <summary>
    ''' The chain's code at a strike index (DataGridView1's rows follow 選擇權履約價ArrayList, strikes
    ''' rising), "" past either end.
    ''' </summary>
    Friend Function 鏈代碼(CP As String, i As Integer) As String
        If i < 0 OrElse i >= Form1.選擇權履約價ArrayList.Count Then Return ""
        Return "" & Form1.DataGridView1.Rows(i).Cells(If(CP = "C", "代碼_C", "代碼_P")).Value
    End Function

    Friend Function 鏈報價(CP As String, i As Integer) As myFuturesItems
        Dim code As String = 鏈代碼(CP, i)
        Return If(Symbol.ContainsKey(code), Symbol(code), New myFuturesItems)
    End Function

    ''' <summary>
    ''' The chain's indexes from the deepest in the money to the farthest out (calls up the strikes,
    ''' puts down).
    ''' </summary>
    Friend Function 價內到價外(CP As String) As IEnumerable(Of Integer)
        Dim r As IEnumerable(Of Integer) = Enumerable.Range(0, Form1.選擇權履約價ArrayList.Count)
        Return If(CP = "C", r, r.Reverse())
    End Function
End Module
