''' <summary>
''' Reduce the quantity of the order whose number is in Label2 to NumericUpDown1.
''' </summary>
Public Class 減量Form
    Inherits Form

    Friend Label2 As New Label With {.Location = New Point(90, 15), .AutoSize = True}
    Friend WithEvents Button1 As New Button With {.Location = New Point(218, 43), .Width = 70, .Text = "確定"}
    ''' <summary>
    ''' There are no decimal places, so only whole lots from 0 to 9999 can be entered.
    ''' </summary>
    Friend NumericUpDown1 As New NumericUpDown With {.Location = New Point(90, 45), .Maximum = 9999}

    Public Sub New()
        Text = "減量"
        ClientSize = New Size(300, 85)
        Controls.AddRange({New Label With {.Text = "委託書號", .Location = New Point(12, 15), .AutoSize = True}, Label2,
                           New Label With {.Text = "口數", .Location = New Point(12, 47), .AutoSize = True}, NumericUpDown1, Button1})
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' True marks a quantity change for 改單, the same method 改價Form calls with False; the
        ' Decimal value is passed on as the new lot count.
        Form1.改單(Label2.Text, True, NumericUpDown1.Value)
        Close()
    End Sub
End Class
