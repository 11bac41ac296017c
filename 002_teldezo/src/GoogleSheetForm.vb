' Loads a comma-separated settings file into the text boxes, falling back to the host name for the
' nickname, and on confirmation validates the entries, stamps the GUID, copies the values into
' Form1.gs and saves them back as one comma-joined line. When a sheet ID is set it resets Form1's
' sheet state, reinitialises the service and pushes an update, then starts Form1's save timer with
' a random interval. A second button encrypts a JSON file with Module1.Encrypt and writes the
' result beside the executable.
Imports System.IO
Imports System.Text

Public Class GoogleSheetForm
    Dim mydocpath As String = AppDomain.CurrentDomain.BaseDirectory

    Private Sub GoogleSheetForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' 載入設定
        If IO.File.Exists(mydocpath & "\conf\googleSheetSet.dat") Then

            Dim strAll As String = My.Computer.FileSystem.ReadAllText(mydocpath & "\conf\googleSheetSet.dat")

            ' Fields are read by position 0 to 2, so a file with fewer than three parts throws;
            ' the saved GUID in the fourth field is not restored, since GetGUID supplies a fresh
            ' one.
            Dim All As String() = Split(strAll, ",")

            電腦名稱TextBox.Text = All(0)
            策略名稱TextBox.Text = All(1)
            表單IdTextBox.Text = All(2)

        End If
        If 電腦名稱TextBox.Text = "" Then
            Dim hostname01 = System.Net.Dns.GetHostName

            電腦名稱TextBox.Text = hostname01
        End If

        GUIDTextBox.Text = GetGUID()

        策略名稱TextBox.Text = Form1.授權_期貨帳號隱藏 & "_KGI"

        If Form1.gs IsNot Nothing Then
            Label5.Text = "目前GUID；" & Form1.gs.GUID
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        If 電腦名稱TextBox.Text = "" Then
            MsgBox("請輸入暱稱")
            Exit Sub
        End If
        電腦名稱TextBox.Text = Replace(電腦名稱TextBox.Text, ",", "，")
        If 策略名稱TextBox.Text = "" Then
            MsgBox("請輸入身分證號末四碼")
            Exit Sub
        End If

        ' The timestamp uses the yyyyMMddHHmmssfff format, so a GUID "abc" becomes "abc-" followed
        ' by 17 digits.
        GUIDTextBox.Text &= "-" & Now().ToString("yyyyMMddHHmmssfff")

        Form1.gs.電腦名稱 = 電腦名稱TextBox.Text
        Form1.gs.策略名稱 = 策略名稱TextBox.Text
        Form1.gs.表單ID = 表單IdTextBox.Text
        Form1.gs.GUID = GUIDTextBox.Text

        Dim All As String = 電腦名稱TextBox.Text & "," & 策略名稱TextBox.Text & "," & 表單IdTextBox.Text & "," & GUIDTextBox.Text

        Dim confDir As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "conf"))
        Directory.CreateDirectory(confDir)

        Dim targetPath As String = Path.GetFullPath(Path.Combine(confDir, "googleSheetSet.dat"))
        Dim confDirWithSep As String = confDir & Path.DirectorySeparatorChar

        ' The resolved file path must lie inside the conf directory.
        If Not targetPath.StartsWith(confDirWithSep, StringComparison.OrdinalIgnoreCase) Then
            Throw New UnauthorizedAccessException("Invalid target path")
        End If


        Form1.sfile.WriteAllTextSafe(System.IO.Path.Combine(mydocpath, "conf"), "googleSheetSet.dat", All, System.Text.Encoding.UTF8)

        ' The index and serviceInitialized flag are reset before InitializeService so the service
        ' is rebuilt for the new sheet ID.
        If Form1.gs.表單ID <> "" Then
            Form1.GoogleSheetIndex = -1
            Form1.gs.serviceInitialized = False
            Form1.gs.InitializeService()
            Form1.GoogleSheet初始化 = True
            Form1.UpdateToGoogleSheet(Form1.gs.表單ID)
        End If

        ' 安全亂數：隨機選擇每 GS 設定秒數左右之間的時間, 單位是秒
        Dim min As Integer = CInt(IIf(Form1.設定.GS紀錄秒數 > 0, Form1.設定.GS紀錄秒數, Form1.設定GS紀錄秒數NumericUpDown.Value)) * 1000
        Dim max As Integer = min + 90000
        Dim randomNumber As Integer = SecureRandomInt(min, max)

        Form1.SaveGoogleSheetTimer.Interval = randomNumber
        Form1.SaveGoogleSheetTimer.Enabled = True

        Form1.設定策略名稱TextBox.Text = Form1.gs.策略名稱

        Me.Close()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' This relative name resolves against the current working directory, not mydocpath.
        Dim inputFile As String = "client_secret3.json"
        Dim outputFile As String = mydocpath & "\secret3.dat"
        Dim password As String = "YOUR_SECRET_PASSWORD"

        Dim jonnStr As String = IO.File.ReadAllText(inputFile, Encoding.UTF8)

        ' 加密
        Dim jonnCode As String = Module1.Encrypt(jonnStr, password)

        System.IO.File.WriteAllText(outputFile, jonnCode, Encoding.UTF8)

        MessageBox.Show("加密完成！儲存為 " & outputFile)

    End Sub

End Class
