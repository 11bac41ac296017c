Imports System.IO
Imports Telegram.Bot

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Telegram 與存圖"
    ''' <summary>
    ''' TG2 from the token kept in conf\tgtoken.txt. conf\tgapi.txt names the Bot API server; without
    ''' it the client talks to the server on this machine (http://127.0.0.1:8081, the stand-in's port).
    ''' </summary>
    Private Sub 建立TG2()
        Dim tokenFile As String = mydocpath & "\conf\tgtoken.txt"
        Dim apiFile As String = mydocpath & "\conf\tgapi.txt"
        If Not File.Exists(tokenFile) Then Exit Sub
        Dim api As String = If(File.Exists(apiFile), File.ReadAllText(apiFile, System.Text.Encoding.UTF8).Trim(), "http://127.0.0.1:8081")
        Try
            TG2 = New TelegramBotClient(New TelegramBotClientOptions(Trim(File.ReadAllText(tokenFile, System.Text.Encoding.UTF8)), api))
        Catch ex As Exception
            writeLog("Telegram 權杖或伺服器位址有誤: " & ex.Message, False)
        End Try
    End Sub

    Private Sub 設定TelegramButton_Click(sender As Object, e As EventArgs) Handles 設定TelegramButton.Click
        Dim tokenFile As String = mydocpath & "\conf\tgtoken.txt"
        Dim token As String = Trim(InputBox("Telegram Bot 權杖 (token)", "設定TELEGRAM", If(File.Exists(tokenFile), File.ReadAllText(tokenFile, System.Text.Encoding.UTF8), "")))
        If token = "" Then Exit Sub
        Dim chatId As String = Trim(InputBox("Telegram Chat ID", "設定TELEGRAM", TG_ChatId))
        If chatId = "" Then Exit Sub
        File.WriteAllText(tokenFile, token, System.Text.Encoding.UTF8)
        File.WriteAllText(mydocpath & "\conf\tgchatid.txt", chatId, System.Text.Encoding.UTF8)
        TG_ChatId = chatId
        建立TG2()
        SendTelegram("[" & 設定.策略名稱 & "]  Telegram 設定完成")
    End Sub

    ''' <summary>
    ''' The report 設定Timer forces at its set times and TGSendTimer sends every 發訊間距 minutes, as
    ''' 通用設定 selects: T字報價及權益總值 (the account figures and a picture of the window) and 庫存 (the
    ''' open positions; a sell adds to MyOI, a buy takes from it).
    ''' </summary>
    Private Sub TGSend()
        If 設定.發送T字報價 Then
            SendTelegram("[" & 設定.策略名稱 & "]  T字報價及權益總值" & vbCrLf & Now.ToString("yyyy/MM/dd HH:mm:ss") & "  " & If(虛擬checkbox, "虛擬", "實單") & vbCrLf &
                         "期指: " & TG_期指 & vbCrLf & "帳戶總市值: " & TG_帳戶總市值 & vbCrLf & "可動用保證金: " & TG_可動用保證金 & vbCrLf &
                         "起始資金: " & TG_起始資金 & vbCrLf & "獲利金額: " & TG_獲利金額 & "  獲利率: " & TG_獲利率 & vbCrLf & "手續費: " & TG_手續費 & vbCrLf &
                         "C點數: " & TG_C點數 & "  P點數: " & TG_P點數 & "  總點數: " & TG_總點數 & "  買權比例: " & TG_比值 & vbCrLf &
                         "買權Delta: " & TG_買權Delta & "  賣權Delta: " & TG_賣權Delta & "  總Delta: " & TG_Delta總和 & vbCrLf & "時間價值: " & TG_時間價值)
            TakePhotoOld2("T字報價_" & Now.ToString("HHmmss") & ".jpg")
        End If
        If 設定.發送庫存回報 Then
            Dim msg As String = "[" & 設定.策略名稱 & "]  庫存回報" & vbCrLf & Now.ToString("yyyy/MM/dd HH:mm:ss") & vbCrLf &
                "CALL 賣/買/淨: " & ShortCallQtyTextBox.Text & "/" & LongCallQtyTextBox.Text & "/" & CallQtyTextBox.Text & vbCrLf &
                "PUT 賣/買/淨: " & ShortPutQtyTextBox.Text & "/" & LongPutQtyTextBox.Text & "/" & PutQtyTextBox.Text
            For Each code As String In Symbol.Keys.Where(Function(k) Symbol(k).MyOI <> 0).ToList()
                msg &= vbCrLf & code & ": " & If(Symbol(code).MyOI > 0, "賣 ", "買 ") & Math.Abs(Symbol(code).MyOI) & " 口"
            Next
            SendTelegram(msg)
        End If
    End Sub

    Private Sub TGSendTimer_Tick(sender As Object, e As EventArgs) Handles TGSendTimer.Tick
        ' Only while quotes arrive (the last one within 30 seconds), as for the sheet and the photos.
        If DateTime.Now.AddSeconds(-30) <= 收到報價時間 Then TGSend()
    End Sub

    ''' <summary>
    ''' A picture of the window, as far as it lies on the screen, for 一鍵報錯 (OneClickErrorForm hides itself first).
    ''' </summary>
    Public Sub TakePhotoOneClick(path As String)
        Dim area As Rectangle = Rectangle.Intersect(Bounds, Screen.FromControl(Me).Bounds)
        Using shot As New Bitmap(area.Width, area.Height)
            Using g As Graphics = Graphics.FromImage(shot)
                g.CopyFromScreen(area.Location, Point.Empty, area.Size)
            End Using
            shot.Save(path, Imaging.ImageFormat.Jpeg)
        End Using
    End Sub

    ''' <summary>
    ''' Sends a picture of the window to Telegram now.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        TakePhotoOld2("手動_" & Now.ToString("HHmmss") & ".jpg")
    End Sub
#End Region

#Region "重啟與記憶體"
    ''' <summary>
    ''' ReStartTimer (5 s) then restarts; while it runs, closing leaves Application.Exit out.
    ''' </summary>
    Private Sub ReStartSub(reason As String)
        If ReStartTimer.Enabled Then Exit Sub
        writeLog("程式重啟 原因=" & reason, False)
        writeSimpleLog("程式重啟：" & reason)
        ReStartTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' Closing saves the state (SaveMyOI, column widths, splitter) and logs out; the same program then
    ''' starts again with the same arguments (under Mono through the runtime that runs this one), which
    ''' reads the state back at start, and this one ends.
    ''' </summary>
    Private Sub ReStartTimer_Tick(sender As Object, e As EventArgs) Handles ReStartTimer.Tick
        Close()
        Dim args As String = String.Join(" ", Environment.GetCommandLineArgs().Skip(1).Select(Function(a) """" & a & """"))
        If Type.GetType("Mono.Runtime") Is Nothing Then
            Process.Start(Application.ExecutablePath, args)
        Else
            Process.Start(Process.GetCurrentProcess().MainModule.FileName, """" & Application.ExecutablePath & """ " & args)
        End If
        Environment.Exit(0)
    End Sub

    Private Sub CompressMemory()
        GC.Collect()
        GC.WaitForPendingFinalizers()
        GC.Collect()
    End Sub

    Private Sub MemoryTimer_Tick(sender As Object, e As EventArgs) Handles MemoryTimer.Tick
        CompressMemory()
    End Sub
#End Region

#Region "畫面"
    ''' <summary>
    ''' 動態頁面: SplitContainer1 divides its height 頁面比例1 : 頁面比例2 and keeps it when resized; the three
    ''' values are kept in conf\dynamic.dat (flag,ratio1,ratio2), which 初始設定 reads.
    ''' </summary>
    Private Sub 動態頁面_Changed(sender As Object, e As EventArgs) Handles dynamicCheckBox.CheckedChanged, 頁面比例1NumericUpDown.ValueChanged, 頁面比例2NumericUpDown.ValueChanged, SplitContainer1.SizeChanged
        If dynamicCheckBox.Checked AndAlso SplitContainer1.Height > 0 Then
            SplitContainer1.SplitterDistance = CInt(SplitContainer1.Height * 頁面比例1NumericUpDown.Value / (頁面比例1NumericUpDown.Value + 頁面比例2NumericUpDown.Value))
        End If
        If LoadFinish AndAlso sender IsNot SplitContainer1 Then
            File.WriteAllText(mydocpath & "\conf\dynamic.dat", dynamicCheckBox.Checked & "," & 頁面比例1NumericUpDown.Value & "," & 頁面比例2NumericUpDown.Value, System.Text.Encoding.UTF8)
        End If
    End Sub

    ''' <summary>
    ''' A click on the window's background gives the scrolling panel the focus, so the mouse wheel
    ''' scrolls the page (boxes and lists ignore the wheel).
    ''' </summary>
    Private Sub 背景_Click(sender As Object, e As EventArgs) Handles Me.Click, Panel1.Click, TabControl1.Click, TabControl2.Click
        Panel1.Focus()
    End Sub

    ''' <summary>
    ''' The account's market value is asked of the broker again.
    ''' </summary>
    Private Sub MarketValueLabel_Click(sender As Object, e As EventArgs) Handles MarketValueLabel.Click
        checkMargin()
    End Sub

    ''' <summary>
    ''' The time value with the samples 時間價值取樣Timer took and their averages (A lowest, B recent).
    ''' </summary>
    Private Sub TimeValueLabel_Click(sender As Object, e As EventArgs) Handles TimeValueLabel.Click, Button1.Click
        Dim n As Integer = 設定.時間價值取樣次
        writeLog("時間價值=" & TG_時間價值 & "  取樣數=" & 加碼策略.recordedNumbers.Count &
                 If(n > 0, "  A值=" & 加碼策略.GetLowestAverage(n) & "  B值=" & 加碼策略.GetRecentAverage(n), ""), False)
    End Sub
#End Region
End Class

Partial Public Class GoogleSheet_Class
    Public Sub InsertRow(id As String, row As String())
        WriteDataLastRow(id, row)
    End Sub

    Public Sub UpdateRow(id As String, rowIndex As Integer, row As String())
        WriteDataSpecifyRow(id, row, rowIndex)
    End Sub
End Class
