Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Const 帳務議題 As String = "002_teldezo: accounts, positions, margin check and combine/split"

    Private Sub 虛擬帳務計算()
        Throw New NotImplementedException(帳務議題)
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

    Private Sub 實際帳務計算()
        Throw New NotImplementedException(帳務議題)
    End Sub

    Private Sub 檢查是否組單()
        Throw New NotImplementedException(帳務議題)
    End Sub

    Private Sub checkMargin()
        Throw New NotImplementedException(帳務議題)
    End Sub
End Class
