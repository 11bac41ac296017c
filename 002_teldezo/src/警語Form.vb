Imports System.IO

''' <summary>
''' The risk warning Form1.Show警語 opens. Agreeing stores the time in conf\Alert.dat, which keeps
''' the warning away for 7 days.
''' </summary>
Public Class 警語Form
    Inherits Form

    Friend WithEvents 同意Button As New Button With {.Text = "我已閱讀並同意", .Dock = DockStyle.Bottom, .Height = 40}

    Public Sub New()
        Text = "警語"
        ClientSize = New Size(560, 300)
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        ' The label fills the form and wraps the warning at its width, in the form's font family
        ' at 11 points.
        Controls.Add(New Label With {.Dock = DockStyle.Fill, .Padding = New Padding(16), .Font = New Font(Font.FontFamily, 11),
            .Text = "期貨與選擇權交易具有高度風險，可能損失全部保證金，甚至超過原始投入金額。" & vbCrLf & vbCrLf &
                    "本程式依使用者設定的參數自動下單，策略的結果與任何獲利均無保證。請先以虛擬下單充分測試，" &
                    "並隨時監看帳戶、部位與委託狀態；一切交易決定與損益由使用者自行負責。"})
        Controls.Add(同意Button)
    End Sub

    Private Sub 同意Button_Click(sender As Object, e As EventArgs) Handles 同意Button.Click
        Dim folder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "conf")
        ' CreateDirectory does nothing when conf already exists, so even a first run can write the
        ' file.
        Directory.CreateDirectory(folder)
        ' Only the agreement time is written, as yyyy/MM/dd HH:mm:ss in UTF-8; whatever reads it
        ' to count the 7 days depends on this format.
        File.WriteAllText(Path.Combine(folder, "Alert.dat"), Now.ToString("yyyy/MM/dd HH:mm:ss"), System.Text.Encoding.UTF8)
        Close()
    End Sub
End Class
