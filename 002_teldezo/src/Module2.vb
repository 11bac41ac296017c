''' <summary>
''' The real account (from the broker's replies) and the simulated one (kept by the program).
''' </summary>
Public Module Module2
    Public 實際帳務 As New 帳務Class
    Public 虛擬帳務 As New 帳務Class
End Module

Public Class 帳務Class
    Public 我的部位DetailList As New List(Of 我的部位Class)
    ''' <summary>
    ''' One row per held contract: column 0 the contract code, then 口數, 多/空 and 現價.
    ''' </summary>
    Public 備倉部位Dt As New DataTable
    Public 可動用金額, 權益總值, 權益數, 起始資金, 存提款, 平倉損益, 手續費, 稅, 時間價值, 獲利金額, 風險指標 As Double
    Public 總Delta, 買權Delta, 賣權Delta, 買權比例, 點數_C, 點數_P As Double

    Public Sub New()
        備倉部位Dt.Columns.Add("商品代碼")
        備倉部位Dt.Columns.Add("口數")
        備倉部位Dt.Columns.Add("多/空")
        備倉部位Dt.Columns.Add("現價")
    End Sub
End Class

''' <summary>
''' One position: a single leg, or with 組合單Bool a two-leg combination (fields ending in 2).
''' </summary>
Public Class 我的部位Class
    Public 完整代碼1, 代碼1, 年月1, CP1, 買賣1, 交易日期1, 委託單號1, 成交序號1, 拆單序號1 As String
    Public 履約價1, 口數1 As Integer
    Public 虛擬成交價1 As Double
    Public 完整代碼2, 代碼2, 年月2, CP2, 買賣2, 交易日期2, 委託單號2, 成交序號2, 拆單序號2 As String
    Public 履約價2, 口數2 As Integer
    Public 虛擬成交價2 As Double
    Public 組合單Bool As Boolean
End Class

''' <summary>
''' A step of the combine/split queue: the legs it acts on and 動作 ("組", "拆" or "互抵").
''' </summary>
Public Class 組拆動作Class
    Inherits 我的部位Class
    Public 動作 As String
End Class
