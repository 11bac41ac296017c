''' <summary>
''' Watch list of the strategies' last order times and schedules: Form1.AddToWatch names the rows,
''' Form1.UpdateWatch fills column 1.
''' </summary>
Public Class WatchForm
    Inherits Form

    Friend DataGridView1 As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .ReadOnly = True, .RowHeadersVisible = False,
        .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}

    Public Sub New()
        Text = "Watch"
        ClientSize = New Size(420, 640)
        DataGridView1.Columns.Add("項目", "項目")
        DataGridView1.Columns.Add("值", "值")
        Controls.Add(DataGridView1)
    End Sub
End Class
