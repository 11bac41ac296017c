Imports System.IO
Imports System.Text

Public Class LoginForm1
    Sub New()

        ' 設計工具需要此呼叫。
        InitializeComponent()

        ' 在 InitializeComponent() 呼叫之後加入任何初始設定。

    End Sub

    ''' <summary>
    ''' Folder under which conf\pw.txt is written and read.
    ''' </summary>
    Dim mydocpath As String = Application.StartupPath

#Region "我的程式"
    ''' <summary>
    ''' Uppercases the ID, keeps all three inputs in shared fields and saves them as ID, encrypted
    ''' password and key joined by ";;;;;".
    ''' </summary>
    Private Sub OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK.Click
        '加入登入處理常式程式碼

        UsernameTextBox.Text = UCase(UsernameTextBox.Text)
        凱基身分證 = UsernameTextBox.Text
        凱基密碼 = PasswordTextBox.Text
        凱基授權碼 = KeyTextBox.Text
        If Len(凱基身分證) >= 9 Then
            ' The password is encrypted with the first eight characters of the uppercased ID as
            ' key; the load handler uses the same key to decrypt it.
            Dim str = 凱基身分證 & ";;;;;" & Encrypt(凱基密碼, Mid(凱基身分證, 1, 8)) & ";;;;;" & 凱基授權碼


            File.WriteAllText(mydocpath & "\conf\pw.txt", str, Encoding.UTF8)
            Me.Close()
        Else
            ' IDs shorter than nine characters show a message, and End then stops the whole
            ' application.
            MsgBox("ID ERROR")
            End
        End If


        ' Still runs after Me.Close, because Close does not leave this handler.
        Form1.Show警語(True) ''顯示警語

    End Sub

    Private Sub Cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel.Click
        '加入取消處理常式程式碼
        If Not Form1.reSetLogin Then
            ' Quits the application only when Form1.reSetLogin is False; otherwise the handler
            ' just returns.
            Application.Exit()
        End If
        Return
    End Sub

    Private Sub LoginForm1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Focus()

        ' 嘗試從檔案中讀取密碼
        If File.Exists(mydocpath & "\conf\pw.txt") Then
            ' Splits on the same ";;;;;" separator used when saving; the UBound checks below
            ' accept files with fewer than three fields.
            Dim strs = Split(File.ReadAllText(mydocpath & "\conf\pw.txt", Encoding.UTF8), ";;;;;")
            If UBound(strs) >= 0 Then
                ' 填充用戶名
                UsernameTextBox.Text = strs(0)
                UsernameTextBox.Text = UCase(UsernameTextBox.Text)
                凱基身分證 = UsernameTextBox.Text
            End If
            If UBound(strs) >= 1 Then
                ' 填充並解密密碼
                PasswordTextBox.Text = Decrypt(strs(1), Mid(凱基身分證, 1, 8))
            End If
            If UBound(strs) >= 2 Then
                ' 填充授權碼
                KeyTextBox.Text = strs(2)
            End If


        End If
    End Sub
#End Region
End Class
