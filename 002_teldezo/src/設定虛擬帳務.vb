''' <summary>
''' Settings of the simulated account (conf\setbill.txt), opened from the 虛擬 switch and its button.
''' </summary>
Public Class 設定虛擬帳務
    Inherits Form

    Public Sub New()
        Text = "設定虛擬帳務"
        ClientSize = New Size(300, 200)
    End Sub
End Class
