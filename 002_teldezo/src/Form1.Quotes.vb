Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Const 報價議題 As String = "002_teldezo: broker connection, quote feed, option chain and market view"

    Private Function CP_Check(code As String) As String
        Throw New NotImplementedException(報價議題)
    End Function

    Private Function 計算時間價值(CP As String, index As Double, strike As Double, price As Double) As Double
        Throw New NotImplementedException(報價議題)
    End Function

    Private Function 計算剩餘日(now As String, 結算日 As Date) As Double
        Throw New NotImplementedException(報價議題)
    End Function

    Private Function 尋找價平履約價(price As Double, strikes As ArrayList) As Integer
        Throw New NotImplementedException(報價議題)
    End Function

    Private Function 計算假價平履約價(n As Integer) As Integer
        Throw New NotImplementedException(報價議題)
    End Function

    Private Function 選擇權中文名稱(code As String) As String
        Throw New NotImplementedException(報價議題)
    End Function

    Private Sub setD1_color(row As Integer, c As Color)
        Throw New NotImplementedException(報價議題)
    End Sub

    Private Sub D1價平置中()
        Throw New NotImplementedException(報價議題)
    End Sub

    Private Sub 未平倉量爬蟲()
        Throw New NotImplementedException(報價議題)
    End Sub
End Class

Partial Public Module Module1
    Private Const 報價議題 As String = "002_teldezo: broker connection, quote feed, option chain and market view"

    Public Function C月份數轉英(yyyymm As String) As String
        Throw New NotImplementedException(報價議題)
    End Function

    Public Function P月份數轉英(yyyymm As String) As String
        Throw New NotImplementedException(報價議題)
    End Function

    Public Function C月份英轉數(code As String) As String
        Throw New NotImplementedException(報價議題)
    End Function

    Public Function P月份英轉數(code As String) As String
        Throw New NotImplementedException(報價議題)
    End Function

    Public Function 月份英轉數Week(code As String) As String
        Throw New NotImplementedException(報價議題)
    End Function
End Module
