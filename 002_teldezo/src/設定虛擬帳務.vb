''' <summary>
''' Settings of the simulated account (conf\setbill.txt), opened from the 虛擬 switch and its button.
''' </summary>
Public Class 設定虛擬帳務
    Inherits Form

    ''' <summary>
    ''' 起始資金 takes whole amounts only, up to 999999999, and shows them with thousands separators.
    ''' </summary>
    Friend 起始資金NumericUpDown As New NumericUpDown With {.Location = New Point(110, 12), .Width = 150, .Maximum = 999999999, .ThousandsSeparator = True}
    ''' <summary>
    ''' A值 and B值 share this range but keep two decimals; 每口手續費 below is capped at 9999 with one
    ''' decimal.
    ''' </summary>
    Friend A值NumericUpDown As New NumericUpDown With {.Location = New Point(110, 42), .Width = 150, .Maximum = 999999999, .DecimalPlaces = 2}
    Friend B值NumericUpDown As New NumericUpDown With {.Location = New Point(110, 72), .Width = 150, .Maximum = 999999999, .DecimalPlaces = 2}
    Friend 手續費NumericUpDown As New NumericUpDown With {.Location = New Point(110, 102), .Width = 150, .Maximum = 9999, .DecimalPlaces = 1}
    Friend WithEvents Button1 As New Button With {.Location = New Point(110, 145), .Width = 80, .Text = "確定"}

    Public Sub New()
        Text = "設定虛擬帳務"
        ClientSize = New Size(300, 200)
        StartPosition = FormStartPosition.CenterScreen
        Controls.AddRange({New Label With {.Text = "起始資金", .Location = New Point(12, 15), .AutoSize = True}, 起始資金NumericUpDown,
                           New Label With {.Text = "A值", .Location = New Point(12, 45), .AutoSize = True}, A值NumericUpDown,
                           New Label With {.Text = "B值", .Location = New Point(12, 75), .AutoSize = True}, B值NumericUpDown,
                           New Label With {.Text = "每口手續費", .Location = New Point(12, 105), .AutoSize = True}, 手續費NumericUpDown, Button1})
    End Sub

    ''' <summary>
    ''' Form1.虛擬帳務設定 with False fills the four fields from the stored settings before the form is
    ''' shown.
    ''' </summary>
    Private Sub 設定虛擬帳務_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Form1.虛擬帳務設定(Me, False)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' True writes the fields back through the same method; closing the form any other way
        ' leaves the stored settings as they were.
        Form1.虛擬帳務設定(Me, True)
        Close()
    End Sub
End Class
