''' <summary>
''' Reduce the quantity of the order whose number is in Label2 to NumericUpDown1.
''' </summary>
Public Class 減量Form
    Inherits Form

    Friend Label2 As New Label With {.Location = New Point(90, 15), .AutoSize = True}
    Friend NumericUpDown1 As New NumericUpDown With {.Location = New Point(90, 45), .Maximum = 9999}

    Public Sub New()
        Text = "減量"
        ClientSize = New Size(260, 85)
        Controls.AddRange({New Label With {.Text = "委託書號", .Location = New Point(12, 15), .AutoSize = True}, Label2,
                           New Label With {.Text = "口數", .Location = New Point(12, 47), .AutoSize = True}, NumericUpDown1})
    End Sub
End Class
