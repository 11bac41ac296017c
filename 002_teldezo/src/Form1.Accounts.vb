Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Const 帳務議題 As String = "002_teldezo: accounts, positions, margin check and combine/split"

    Private Sub 虛擬帳務計算()
        Throw New NotImplementedException(帳務議題)
    End Sub

    Private Sub 虛擬帳務結算(index As Double)
        Throw New NotImplementedException(帳務議題)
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
