Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Const 通知議題 As String = "002_teldezo: Telegram, Google Sheet, screenshots, logs, restart and the remaining handlers"

    Private Sub TGSend()
        Throw New NotImplementedException(通知議題)
    End Sub

    Private Sub ReStartSub(reason As String)
        Throw New NotImplementedException(通知議題)
    End Sub

    Private Sub CompressMemory()
        Throw New NotImplementedException(通知議題)
    End Sub

    Public Sub TakePhotoOneClick(path As String)
        Throw New NotImplementedException(通知議題)
    End Sub
End Class

Partial Public Class GoogleSheet_Class
    Private Const 通知議題 As String = "002_teldezo: Telegram, Google Sheet, screenshots, logs, restart and the remaining handlers"

    Public Sub InsertRow(id As String, row As String())
        Throw New NotImplementedException(通知議題)
    End Sub

    Public Sub UpdateRow(id As String, rowIndex As Integer, row As String())
        Throw New NotImplementedException(通知議題)
    End Sub
End Class
