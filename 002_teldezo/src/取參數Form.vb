''' <summary>
''' LOAD of a strategy tab: lists the presets SAVE AS stored for the strategy named in Label1 and
''' loads the chosen one through the strategy's 參數Load.
''' </summary>
Public Class 取參數Form
    Inherits Form

    Friend Label1 As New Label With {.Location = New Point(12, 15), .AutoSize = True}
    Friend ComboBox1 As New ComboBox With {.Location = New Point(12, 45), .Width = 260, .DropDownStyle = ComboBoxStyle.DropDownList}
    Friend WithEvents Button1 As New Button With {.Text = "讀取", .Location = New Point(197, 80)}

    Public Sub New()
        Text = "取參數"
        ClientSize = New Size(285, 115)
        FormBorderStyle = FormBorderStyle.FixedDialog
        Controls.AddRange({Label1, ComboBox1, Button1})
    End Sub

    Private Sub 取參數Form_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then
            ComboBox1.Items.Clear()
            ComboBox1.Items.AddRange(Form1.參數檔名稱(Label1.Text))
            If ComboBox1.Items.Count > 0 Then ComboBox1.SelectedIndex = 0
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If ComboBox1.Text = "" Then Return
        Form1.參數存取(Label1.Text, Label1.Text & "_" & ComboBox1.Text, False)
        Close()
    End Sub
End Class
