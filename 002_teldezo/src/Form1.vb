' Builds the main trading window and drives startup. On load it restores the grid and splitter
' layout, starts a one-second timer and connects the quote client, then 檢查登入檔案 reads the account,
' password and license from files under conf. After that, 繼續登入 subscribes and loads positions,
' applies UI defaults and each strategy's saved parameters, waits for the quote connection and
' logs in to quotes and to the futures trading client. 檢查登入檔案 must run first, because it fills the
' credential and license fields those later steps use. Unhandled exceptions from any thread are
' routed to writeLog.
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Text.Encoding
Imports System.Threading
Imports Intelligence
Imports Smart
Imports Microsoft.VisualBasic.Logging
Imports System.Text
Imports System.Net.Mail
Imports System.Security.AccessControl
Imports Microsoft.VisualBasic.FileIO
Imports HtmlAgilityPack
Imports System.Diagnostics
Imports System.Drawing.Drawing2D
Imports Telegram.Bot
Imports Telegram.Bot.Types
Imports Telegram.Bot.Types.Enums
Imports Google.Apis.Sheets.v4
Imports Google.Apis.Sheets.v4.Data

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Machine-wide counters for total processor time and percentage of committed memory; a
    ''' processor-time counter returns zero on its first NextValue read, so a meaningful figure
    ''' needs two samples.
    ''' </summary>
    Dim cpu As New PerformanceCounter("Processor", "% Processor Time", "_Total")
    Dim memory As New PerformanceCounter("Memory", "% Committed Bytes in Use")
    ''' <summary>
    ''' Folder of the running executable, not the working directory; every conf, Log and pic path
    ''' below is built from it.
    ''' </summary>
    Dim mydocpath As String = AppDomain.CurrentDomain.BaseDirectory
    Public sfile As New FileClassLibrary.Class1

    Dim 小數點顯示位數 As Integer = 2
    ''' <summary>
    ''' Maps each strategy tab's caption to a lambda that reads that strategy's master switch when
    ''' it is invoked, so callers always see the current value rather than a snapshot. Clear comes
    ''' first because Dictionary.Add throws on a duplicate key, so a second call without it would
    ''' fail.
    ''' </summary>
    Private Sub InitTabStatusMap()
        TabStatusMap.Clear()

        TabStatusMap.Add("保證金回收", Function() 保證金回收總開關)
        TabStatusMap.Add("保證金回收2", Function() 保證金回收2總開關)
        TabStatusMap.Add("Call總點數管控", Function() Call總點數管控總開關)
        TabStatusMap.Add("Put總點數管控", Function() Put總點數管控總開關)
        TabStatusMap.Add("C/P比值平衡法", Function() CP比值平衡法總開關)
        TabStatusMap.Add("雙賣建倉", Function() 雙賣建倉總開關)
        TabStatusMap.Add("雙買建倉", Function() 雙買建倉總開關)
        TabStatusMap.Add("穩步清倉", Function() 穩步清倉總開關)
        TabStatusMap.Add("指定清倉1", Function() 指定清倉1.總開關)
        TabStatusMap.Add("指定清倉2", Function() 指定清倉2.總開關)
        TabStatusMap.Add("指定清倉3", Function() 指定清倉3.總開關)
        TabStatusMap.Add("花式下單法", Function() 花式下單.總開關)
        TabStatusMap.Add("花式下單法2", Function() 花式下單2.總開關)
        TabStatusMap.Add("加碼策略", Function() 加碼策略.總開關)
        TabStatusMap.Add("減碼策略", Function() 減碼策略.總開關)
        TabStatusMap.Add("閃電清倉", Function() 閃電清倉.總開關)
        TabStatusMap.Add("加碼策略2", Function() 加碼策略2.總開關)
        TabStatusMap.Add("減碼策略2", Function() 減碼策略2.總開關)
    End Sub
    Dim TabStatusMap As New Dictionary(Of String, Func(Of Boolean))()

    Dim LoadFinish As Boolean = False

    Dim CurrentTimeLog As String = ""

    Dim TestDate As Date = "2025/03/31 08:45:00"


    ''' <summary>
    ''' Checked at the very end of 初始設定; if any parameter loader sets it, the process exits right
    ''' after all loaders have run.
    ''' </summary>
    Dim 參數讀檔失敗要關程式 As Boolean = False
    ''' <summary>
    ''' The quote client is created here so it already exists when Form1_Load calls Connect on it.
    ''' </summary>
    Public Sub New()

        ' 此為設計工具所需的呼叫。
        InitializeComponent()

        ' 在 InitializeComponent() 呼叫之後加入任何初始設定。
        quote1 = New QuoteCom("", 8000, "API", "YOUR_API_TOKEN")
        ' ThreadException covers only exceptions on the Windows Forms UI thread; once a handler is
        ' attached the default error dialog is not shown and the message loop keeps running.
        AddHandler System.Windows.Forms.Application.ThreadException, AddressOf Application_ThreadException
        ' Covers exceptions on other threads; the runtime still ends the process after this event,
        ' so logging is all the handler can do.
        AddHandler AppDomain.CurrentDomain.UnhandledException, AddressOf CurrentDomain_UnhandledException


    End Sub

    Private Sub Application_ThreadException(sender As Object, e As System.Threading.ThreadExceptionEventArgs)
        writeLog("UI Thread Exception: " & e.Exception.ToString(), False)
        writeLog("UI Thread StackTrace: " & e.Exception.StackTrace, False)
    End Sub

    Private Sub CurrentDomain_UnhandledException(sender As Object, e As System.UnhandledExceptionEventArgs)
        ' ExceptionObject is typed Object and need not be an Exception, hence the TryCast and the
        ' skip when it is Nothing.
        Dim ex As Exception = TryCast(e.ExceptionObject, Exception)
        If ex IsNot Nothing Then
            writeLog("非UI Thread Exception: " & ex.ToString(), False)
            writeLog("非UI Thread StackTrace: " & ex.StackTrace, False)
        End If
    End Sub

    ''' <summary>
    ''' Startup order matters: the tab status map and layout come first, the quote connection is
    ''' opened before credentials are read, and the login sequence runs only when both the account
    ''' and the password are non-empty. Otherwise the app shows a message and exits with code 1.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load

        InitTabStatusMap()

        設定.RecordOriginalTabOrder(Me.TabControl2)
        Me.DisableAllComboBoxScroll(Me.TabControl2)

        Me.DisableAllNumericUpDownScroll(Me.TabControl2)


        LoadColumnWidths(DataGridView1)
        LoadColumnWidths(DataGridView2)
        LoadColumnWidths(OrderStatusDataGridView)
        LoadSplitterDistance()
        ' A System.Threading.Timer fires its first callback immediately and then every 1000 ms on
        ' a thread-pool thread, so any control access inside TimerCallback has to go through
        ' Invoke.
        myTimer2 = New System.Threading.Timer(AddressOf TimerCallback, Nothing, 0, 1000)


        設定存圖路徑TextBox.Text = IO.Path.Combine(mydocpath, "pic")

        ' The title is extended again in 檢查登入檔案 with the masked ID, license expiry, quota and
        ' account.
        Me.Text = Me.Text & "  Ver=" & My.Application.Info.Version.ToString

        writeSimpleLog("程式開啟")
        程式開啟時間 = DateTime.Now
        writeLog("程式開啟 版本=" & My.Application.Info.Version.ToString, False)


        ' Only opens the connection; the login is sent later in 繼續登入, once the connection flag has
        ' become true.
        quote1.Connect("iquote.kgi.com.tw", UInt16.Parse("8000"))

        SetAllBuffered()

        檢查登入檔案()

        Dim cnt As Integer = 0
        If 凱基身分證 <> "" AndAlso 凱基密碼 <> "" Then


            For cnt = 1 To 99999
            Next
            繼續登入()

        Else
            MsgBox("登入資訊有誤!")
            Environment.Exit(1)
        End If

        ' Set last, so it stays False for the whole startup sequence, including the wait loop in
        ' 繼續登入.
        LoadFinish = True
    End Sub

    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
    End Sub

    ''' <summary>
    ''' Shows the disclaimer window unless the user accepted it within the last seven days. The time
    ''' of acceptance is read from conf\Alert.dat. A missing file, a read error or an unparsable
    ''' date all lead to showing it.
    ''' </summary>
    Public Sub Show警語(強制回應 As Boolean)
        ' Reuses an open, visible instance instead of creating a second one.
        Dim existing = Application.OpenForms.OfType(Of 警語Form)().FirstOrDefault(Function(f) f.Visible AndAlso Not f.IsDisposed)
        If existing IsNot Nothing Then
            If existing.WindowState = FormWindowState.Minimized Then
                existing.WindowState = FormWindowState.Normal
            End If

            ' Switching TopMost on and then off raises the window above all others once without
            ' leaving it pinned there.
            existing.TopMost = True
            existing.TopMost = False
            existing.Activate()
            existing.BringToFront()
            Return
        End If

        Dim 要顯示 As Boolean = True
        Dim lastTime As DateTime = DateTime.MinValue
        Dim folder = IO.Path.Combine(mydocpath, "conf")
        Dim filename = "Alert.dat"

        If sfile.ExistsSafe(folder, filename) Then
            Try
                Dim txt = sfile.ReadAllTextSafe(folder, filename, System.Text.Encoding.UTF8)
                Dim ret = DateTime.TryParse(txt, lastTime)
                If ret Then
                    ' Example: an acceptance 6.5 days ago gives 6.5, so the window is hidden; 7.0
                    ' days or more shows it.
                    Dim diffDays As Double = (DateTime.Now - lastTime).TotalDays
                    要顯示 = diffDays >= 7
                Else
                    要顯示 = True
                End If
            Catch ex As Exception
                要顯示 = True
            End Try
        Else
            要顯示 = True
        End If

        writeLog($"上次同意警語時間={lastTime}, 要顯示={要顯示}", False)

        If 要顯示 Then
            Dim alertForm As New 警語Form()
            ' For a modeless Show, CenterParent has no effect without an owner, so the position is
            ' set by hand. Example: parent Left 100 and Width 1000, dialog Width 400, giving Left
            ' = 100 + 300 = 400.
            If 強制回應 = False Then
                alertForm.StartPosition = FormStartPosition.CenterParent
                alertForm.Show()
                alertForm.TopMost = True
                ' 計算置中位置：父視窗左上角座標加上父視窗一半寬高，再減去警語視窗寬高的一半
                alertForm.Left = Me.Left + (Me.Width - alertForm.Width) \ 2
                alertForm.Top = Me.Top + (Me.Height - alertForm.Height) \ 2
                alertForm.TopMost = False
            Else
                alertForm.StartPosition = FormStartPosition.CenterParent
                alertForm.ShowDialog()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Second half of startup, run only after the credentials have been loaded.
    ''' </summary>
    Public Sub 繼續登入()
        AddToWatch()
        LoadMyOI()


        初始設定()

        quote1.SourceId = "API"

        ' Pumps the message queue so connection events can be handled and can set 凱基報價連線成功. The
        ' loop has no timeout, so startup waits here until that flag becomes true.
        Do
            System.Windows.Forms.Application.DoEvents()
            Thread.Sleep(100)
        Loop Until 凱基報價連線成功

        quote1.Login(凱基身分證, 凱基密碼, ChrW(0))

        ' The trading client is set to fetch product info and to subscribe to and recover
        ' execution reports automatically, with foreign-futures reports off. It logs in directly
        ' with the same account and password.
        tfcom = New TaiFexCom("itrade.kgi.com.tw", 8000, "API", Intelligence.Language.CHS, True)
        tfcom.ServerHost = "itrade.kgi.com.tw"
        tfcom.ServerPort = CUShort("8000")
        tfcom.AutoRetriveProductInfo = True
        tfcom.AutoSubReport = True
        tfcom.AutoRecoverReport = True
        tfcom.AutoSubReportForeign = False ' 是否自動重新定閱海外期貨的即時成交回報
        tfcom.AutoRecoverReportForeign = False
        tfcom.LoginDirect(tfcom.ServerHost, tfcom.ServerPort, 凱基身分證, 凱基密碼, ChrW(0))


        writeLog("暖機時間(秒)=" & 設定.暖機時間秒, False)
        ' Converts seconds to milliseconds, for example 30 seconds gives 30000.
        ReadyTimer.Interval = 設定.暖機時間秒 * 1000
        ReadyTimer.Enabled = True

    End Sub

    ''' <summary>
    ''' Makes sure the conf and Log folders exist, then reads credentials and the license.
    ''' conf\pw.txt holds fields separated by ";;;;;": the ID, the encrypted password and the
    ''' license string. The password key is the first eight characters of the ID; Mid returns fewer
    ''' if the ID is shorter. If the file or the license is missing, LoginForm1 is shown as a modal
    ''' dialog.
    ''' </summary>
    Public Sub 檢查登入檔案()
        If Not Directory.Exists(mydocpath & "\conf") Then
            Directory.CreateDirectory(mydocpath & "\conf")
        End If
        If Not Directory.Exists(mydocpath & "\Log") Then
            Directory.CreateDirectory(mydocpath & "\Log")
        End If

        If IO.File.Exists(mydocpath & "\conf\pw.txt") Then
            Dim pwtext As String = IO.File.ReadAllText(mydocpath & "\conf\pw.txt", System.Text.Encoding.UTF8)
            Dim aa() As String = Split(pwtext, ";;;;;")

            凱基身分證 = aa(0)
            Dim UserByte As String = Mid(凱基身分證, 1, 8)

            凱基密碼 = Decrypt(aa(1), UserByte)
            ' The UBound check avoids an index error when the file holds only the ID and the
            ' password.
            If UBound(aa) >= 2 AndAlso aa(2) <> "" Then

                凱基授權碼 = aa(2)
            Else
                MsgBox("沒有授權碼")
                LoginForm1.ShowDialog()
            End If
                writeLog("登入身分證字號=" & 凱基身分證, False)
        Else
            writeLog("找不到帳號檔案(pw)", False)
            LoginForm1.ShowDialog()
        End If

        凱基授權碼解碼 = Decrypt(凱基授權碼, "CHANGEME")

        ' The decoded license must have at least eight comma-separated fields, with the literal in
        ' field 3. Field 0 is not used. Field 8 is optional; when it is absent, 授權_只能虛擬 keeps its
        ' previous value.
        Dim auth() As String = Split(凱基授權碼解碼, ",")
        If UBound(auth) >= 7 AndAlso auth(3) = "KGI" Then
            授權_身分別 = auth(1)
            授權_身分證字號 = auth(2)
            授權_期貨帳號 = auth(4)
            授權_AllUser = If(auth(5) <> "", CBool(auth(5)), False)
            授權_期限 = auth(6)
            授權_額度 = auth(7)
            If UBound(auth) >= 8 Then
                If auth(8) <> "" Then
                    授權_只能虛擬 = CBool(auth(8))
                Else
                    授權_只能虛擬 = False
                End If
            End If

            writeLog("授權資訊:身分別=" & 授權_身分別 & " 身分證字號=" & 授權_身分證字號 & " 期貨帳號=" & 授權_期貨帳號 & " AllUser=" & 授權_AllUser & " 期限=" & 授權_期限 & " 額度=" & 授權_額度 & " 限用虛擬=" & 授權_只能虛擬, False)

            ' A simulation-only license locks the simulated-order checkbox on, so the user cannot
            ' switch to real orders.
            If 授權_只能虛擬 = True Then
                Me.SimOrderCheckBox.Enabled = False
                SimOrderCheckBox.Checked = True
            End If

            If Now > 授權_期限 Then
                writeLog("授權期限已過期", False)
                MsgBox("授權期限已過期，請輸入新的授權碼")
                LoginForm1.ShowDialog()
            End If
            ' Masks the ID, so "A123456789" becomes "A******789"; the account shows "***" plus its
            ' last four characters after trimming.
            Dim xxx As String = Mid(凱基身分證, 1, 1) & "******" & Strings.Right(凱基身分證, 3)

            授權_期貨帳號隱藏 = "***" & Strings.Right(Trim(授權_期貨帳號), 4)
            Me.Text = Me.Text & " 身份證字號=" & xxx & " 授權期限=" & 授權_期限 & " 授權額度=" & 授權_額度 & "萬" & " 授權帳號=" & 授權_期貨帳號隱藏
        Else

            ' An invalid license deletes pw.txt, so the next start asks for login details again,
            ' and then the app exits.
            writeLog("授權碼異常", False)
            MsgBox("授權碼異常，請重新開啟程式並輸入登入資訊")
            If IO.File.Exists(mydocpath & "\conf\pw.txt") Then


                IO.File.Delete(mydocpath & "\conf\pw.txt")
            End If
            Environment.Exit(1)
        End If


        If IO.File.Exists(mydocpath & "\conf\tgchatid.txt") Then
            TG_ChatId = Trim(IO.File.ReadAllText(mydocpath & "\conf\tgchatid.txt", System.Text.Encoding.UTF8))
        End If
        建立TG2()

    End Sub

    ''' <summary>
    ''' Sets the manual-order combo defaults, then restores switches from conf files. Each text
    ''' value goes through CBool, which throws on text that is not a Boolean. After that, every
    ''' strategy's screen defaults are applied before its saved parameters are loaded.
    ''' </summary>
    Public Sub 初始設定()

        ''主要單子用，其他為回傳用
        HandBSComboBox.SelectedIndex = 0
        HandCPComboBox.SelectedIndex = 0
        HandRIFComboBox.SelectedIndex = 0 ''Octype=R
        HandFlagComboBox.SelectedIndex = 2

        執行組單周期ComboBox.SelectedIndex = 1

        ' The saved simulated-order choice applies only when the license allows real orders;
        ' otherwise the box is forced on and disabled.
        Dim simpath As String = mydocpath & "\conf\SimOrderCheck.txt"
        If IO.File.Exists(simpath) Then
            If 授權_只能虛擬 = False Then
                Dim simtext As String = IO.File.ReadAllText(simpath, System.Text.Encoding.UTF8)
                SimOrderCheckBox.Checked = CBool(simtext)
            Else
                SimOrderCheckBox.Enabled = False
                SimOrderCheckBox.Checked = True
            End If
        End If
        writeLog("虛擬下單=" & SimOrderCheckBox.Checked, False)


        Dim stoppath As String = mydocpath & "\conf\StopOrderCheck.txt"
        If IO.File.Exists(stoppath) Then
            Dim stoptext As String = IO.File.ReadAllText(stoppath, System.Text.Encoding.UTF8)
            StopOrderCheckBox.Checked = CBool(stoptext)
        End If
        writeLog("停止下單=" & StopOrderCheckBox.Checked, False)


        Dim MarginBestComboPatch As String = mydocpath & "\conf\MarginBestCombo.txt"
        If IO.File.Exists(MarginBestComboPatch) Then
            Dim MarginBestComboText As String = IO.File.ReadAllText(MarginBestComboPatch, System.Text.Encoding.UTF8)
            執行組單周期ComboBox.Text = MarginBestComboText
        End If

        writeLog("執行組單周期=" & 執行組單周期ComboBox.Text, False)

        '自動隱藏不重要損益標的
        Dim hide As String = mydocpath & "\conf\hide.dat"
        If IO.File.Exists(hide) Then
            Dim hidetext As String = IO.File.ReadAllText(hide, System.Text.Encoding.UTF8)
            If hidetext <> "" Then
                Me.HideCheckBox.Checked = CBool(hidetext)
            End If
        End If

        Dim dynamicpath As String = mydocpath & "\conf\dynamic.dat"
        If IO.File.Exists(dynamicpath) Then
            ' dynamic.dat holds "flag,ratio1,ratio2". The ratios are applied only when all three
            ' fields exist. NumericUpDown.Value throws if a value lies outside that control's
            ' Minimum and Maximum.
            Dim dynamictxt() As String = Split(IO.File.ReadAllText(dynamicpath, System.Text.Encoding.UTF8), ",")
            If dynamictxt(0) <> "" Then
                dynamicCheckBox.Checked = CBool(dynamictxt(0))
            End If
            If UBound(dynamictxt) >= 2 Then
                頁面比例1NumericUpDown.Value = dynamictxt(1)
                頁面比例2NumericUpDown.Value = dynamictxt(2)
            End If

        End If


        ' In simulated mode all four setbill fields (1 to 4) are loaded; in real mode only the
        ' capital-reset time in field 4. Field 0 is unused in both modes. Any failure while
        ' decrypting or parsing deletes the file.
        If SimOrderCheckBox.Checked = True Then
            Dim setbillpatch As String = mydocpath & "\conf\setbill.txt"
            If IO.File.Exists(setbillpatch) Then
                Try
                    Dim setbilltext As String = Decrypt(IO.File.ReadAllText(setbillpatch, System.Text.Encoding.UTF8), "CHANGEME")
                    Dim txt() As String = Split(setbilltext, ",")
                    If UBound(txt) >= 4 Then
                        選擇權A值 = txt(1)
                        選擇權B值 = txt(2)
                        自設手續費 = txt(3)
                        重設初始資金_時間 = txt(4)
                    End If

                Catch ex As Exception
                    IO.File.Delete(setbillpatch)
                    MsgBox("setbill.txt檔案毀損，刪除此檔案")
                End Try

            End If
        Else
            Dim setbillpatch As String = mydocpath & "\conf\setbill.txt"
            If IO.File.Exists(setbillpatch) Then
                Try
                    Dim setbilltext As String = Decrypt(IO.File.ReadAllText(setbillpatch, System.Text.Encoding.UTF8), "CHANGEME")
                    Dim txt() As String = Split(setbilltext, ",")
                    If UBound(txt) >= 4 Then

                        重設初始資金_時間 = txt(4)
                    End If

                Catch ex As Exception
                    IO.File.Delete(setbillpatch)
                    MsgBox("setbill.txt檔案毀損，刪除此檔案")
                End Try

            End If
        End If


        ' Each strategy pairs a screen-defaults call with a parameter load that takes an empty
        ' string and True. 指定清倉 runs three times, for slots 1 to 3.
        Call總點數畫面預設()
        Call總點數參數Load("", True)

        Put總點數畫面預設()
        Put總點數參數Load("", True)

        保證金回收畫面預設()
        保證金回收參數Load("", True)

        保證金回收2畫面預設()
        保證金回收2參數Load("", True)

        CP比值平衡法畫面預設()
        CP比值平衡法參數Load("", True)

        點數試算畫面預設()
        點數試算參數Load("", True)

        雙賣建倉畫面預設()
        雙賣建倉參數Load("", True)

        雙買建倉畫面預設()
        雙買建倉參數Load("", True)

        穩步清倉畫面預設()
        穩步清倉參數Load("", True)

        指定清倉畫面預設(1)
        指定清倉參數Load("", True, 1)
        指定清倉畫面預設(2)
        指定清倉參數Load("", True, 2)
        指定清倉畫面預設(3)
        指定清倉參數Load("", True, 3)

        花式下單畫面預設()
        花式下單參數Load("", True)

        花式下單2畫面預設()
        花式下單2參數Load("", True)

        加碼策略畫面預設()
        加碼策略參數Load("", True)

        減碼策略畫面預設()
        減碼策略參數Load("", True)

        閃電清倉畫面預設()
        閃電清倉參數Load("", True)

        加碼策略2畫面預設()
        加碼策略2參數Load("", True)

        減碼策略2畫面預設()
        減碼策略2參數Load("", True)

        設定畫面預設()
        設定參數Load("", True)

        If 參數讀檔失敗要關程式 Then

            Environment.Exit(1)
        End If

    End Sub

    ''' <summary>
    ''' Turns on double buffering for the main grid, the tab controls, their pages and the panels,
    ''' to cut flicker while they redraw often.
    ''' </summary>
    Public Sub SetAllBuffered()
        SetDoubleBuffered(DataGridView1, True)
        SetDoubleBuffered_TabControl(TabControl1, True)
        SetDoubleBuffered_TabControl(TabControl2, True)
        SetDoubleBuffered_TabPage(TabPage1, True)
        SetDoubleBuffered_TabPage(TabPage2, True)

        SetDoubleBuffered_TabPage(TabPage4, True)
        SetDoubleBuffered_TabPage(TabPage5, True)
        SetDoubleBuffered_TabPage(TabPage6, True)
        SetDoubleBuffered_TabPage(TabPage7, True)
        SetDoubleBuffered_TabPage(TabPage8, True)
        SetDoubleBuffered_TabPage(TabPage9, True)
        SetDoubleBuffered_TabPage(TabPage10, True)
        SetDoubleBuffered_TabPage(TabPage11, True)
        SetDoubleBuffered_TabPage(TabPage12, True)
        SetDoubleBuffered_TabPage(TabPage13, True)
        SetDoubleBuffered_TabPage(TabPage14, True)
        SetDoubleBuffered_TabPage(TabPage15, True)
        SetDoubleBuffered_TabPage(TabPage16, True)
        SetDoubleBuffered_TabPage(TabPage17, True)
        SetDoubleBuffered_TabPage(TabPage18, True)
        SetDoubleBuffered_TabPage(TabPage19, True)
        SetDoubleBuffered_TabPage(TabPage20, True)
        SetDoubleBuffered_TabPage(TabPage21, True)
        SetDoubleBuffered_TabPage(TabPage22, True)
        SetDoubleBuffered_TabPage(TabPage23, True)
        SetDoubleBuffered_TabPage(TabPage24, True)
        SetDoubleBuffered_TabPage(TabPage25, True)
        SetDoubleBuffered_Panel(Panel1, True)
        SetDoubleBuffered_Panel(Panel2, True)
        SetDoubleBuffered_Panel(Panel3, True)
        SetDoubleBuffered_Panel(Panel4, True)
        SetDoubleBuffered_Panel(Panel5, True)
        SetDoubleBuffered_Panel(Panel6, True)
        SetDoubleBuffered_Panel(Panel7, True)
        SetDoubleBuffered_Panel(Panel8, True)
        SetDoubleBuffered_Panel(Panel9, True)
        SetDoubleBuffered_Panel(Panel10, True)
        SetDoubleBuffered_Panel(Panel11, True)
        SetDoubleBuffered_Panel(Panel12, True)
        SetDoubleBuffered_Panel(Panel13, True)
        SetDoubleBuffered_Panel(Panel15, True)
        SetDoubleBuffered_Panel(Panel16, True)
        SetDoubleBuffered_Panel(Panel17, True)
        SetDoubleBuffered_Panel(Panel18, True)
        SetDoubleBuffered_Panel(Panel19, True)
        SetDoubleBuffered_Panel(Panel20, True)
        SetDoubleBuffered_Panel(Panel21, True)
    End Sub

End Class
