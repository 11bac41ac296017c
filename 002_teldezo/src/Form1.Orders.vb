Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Const 下單議題 As String = "002_teldezo: orders, the order status grid, manual and simulated trading"

    ''' <summary>
    ''' Sends one order (real) or books it in the simulation; source names who placed it.
    ''' </summary>
    Public Sub Order(real As Boolean, BS As String, qty As Integer, CP As String, strike As String, price As Double, RIF As String, symbol As String, source As String)
        Throw New NotImplementedException(下單議題)
    End Sub

    Public Sub Delete(orderNo As String, source As String)
        Throw New NotImplementedException(下單議題)
    End Sub

    Private Sub ReLoadOrderStatus()
        Throw New NotImplementedException(下單議題)
    End Sub

    Private Sub ClearCancelStatus()
        Throw New NotImplementedException(下單議題)
    End Sub

    Private Sub AfterReplaceStatus()
        Throw New NotImplementedException(下單議題)
    End Sub

    Private Sub AfterDealStatus()
        Throw New NotImplementedException(下單議題)
    End Sub

    Private Function SafeCellString(cell As DataGridViewCell) As String
        Throw New NotImplementedException(下單議題)
    End Function

    ''' <summary>
    ''' The order time of a grid row as a Date; Object because DeleteAll stores it in an Integer.
    ''' </summary>
    Private Function ParseLogTime(text As String) As Object
        Throw New NotImplementedException(下單議題)
    End Function

    Private Sub 更新凱基委成回回補資料(account As String)
        Throw New NotImplementedException(下單議題)
    End Sub

    Private Sub FindAsk1Bid1()
        Throw New NotImplementedException(下單議題)
    End Sub

    Private Function ChangeMarket(contract As String) As String
        Throw New NotImplementedException(下單議題)
    End Function
End Class
