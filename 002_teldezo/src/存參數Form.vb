Imports System.IO

''' <summary>
''' SAVE AS of a strategy tab: Label1 names the strategy, ComboBox1 the preset, stored as
''' conf\para\&lt;strategy&gt;_&lt;preset&gt;.txt by the strategy's 參數Save.
''' </summary>
Public Class 存參數Form
    Inherits Form

    Friend Label1 As New Label With {.Location = New Point(12, 15), .AutoSize = True}
    ''' <summary>
    ''' Unlike the load dialog's drop-down list, this combo box is editable, so a new preset name
    ''' can be typed as well as an existing one picked.
    ''' </summary>
    Friend ComboBox1 As New ComboBox With {.Location = New Point(12, 45), .Width = 260}
    Friend WithEvents Button1 As New Button With {.Text = "儲存", .Location = New Point(197, 80)}

    Public Sub New()
        Text = "存參數"
        ClientSize = New Size(285, 115)
        FormBorderStyle = FormBorderStyle.FixedDialog
        Controls.AddRange({Label1, ComboBox1, Button1})
    End Sub

    Private Sub 存參數Form_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then
            ' The typed name is held before the list is cleared and refilled with the strategy's
            ' presets, then put back, since clearing the items would lose it.
            Dim name As String = ComboBox1.Text
            ComboBox1.Items.Clear()
            ComboBox1.Items.AddRange(Form1.參數檔名稱(Label1.Text))
            ComboBox1.Text = name
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Trim(ComboBox1.Text) = "" Then
            MsgBox("請輸入參數名稱")
            Return
        End If
        ' CreateDirectory does nothing when conf\para already exists, so this is needed only on a
        ' first save.
        Directory.CreateDirectory(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "conf", "para"))
        ' True selects saving. The preset name is trimmed, so " A " for strategy X becomes X_A.
        Form1.參數存取(Label1.Text, Label1.Text & "_" & Trim(ComboBox1.Text), True)
        Close()
    End Sub
End Class
