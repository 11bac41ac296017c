Imports System.Drawing
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports teldezo

''' <summary>
''' 002's reports behind the licence check: Telegram through the Bot API stand-in, the Google Sheet
''' through its local store, 一鍵報錯's zip and the restart's saved state.
''' </summary>
Public Class ReportingTests
    Implements IDisposable
    Const Any As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance
    Shared ReadOnly Dir As String = AppDomain.CurrentDomain.BaseDirectory
    Shared ReadOnly Conf As String = Path.Combine(Dir, "conf")
    Const RestartChild As String = "TELDEZO_RESTART_CHILD"

    Shared Function Member(Of T)(f As Object, name As String) As T
        Return StartupTests.Member(Of T)(f, name)
    End Function

    Shared Sub SetField(f As Object, name As String, value As Object)
        f.GetType().GetField(name, Any).SetValue(f, value)
    End Sub

    Shared Sub Run(f As Object, name As String, ParamArray args As Object())
        f.GetType().GetMethod(name, Any).Invoke(f, args)
    End Sub

    ''' <summary>
    ''' A fresh default Form1 (the instance GoogleSheetForm, OneClickErrorForm and the sheet class
    ''' reach as Form1) started behind the licence check, on an empty conf folder.
    ''' </summary>
    Shared ReadOnly Forms As Object = Type.GetType("teldezo.My.MyProject, teldezo").GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)

    Shared Function Fresh(Optional clean As Boolean = True) As Form1
        If clean AndAlso Directory.Exists(Conf) Then Directory.Delete(Conf, True)
        Directory.CreateDirectory(Conf)
        Forms.GetType().GetProperty("Form1").SetValue(Forms, Nothing)
        Dim f As Form1 = CType(Forms.GetType().GetProperty("Form1").GetValue(Forms), Form1)
        ' Load runs with the window's handle made, which the start-up's BeginInvoke calls need.
        Dim handle As IntPtr = f.Handle
        StartupTests.StartBehindCheck(f)
        ' On the screen as a whole: X11 refuses to copy a picture of what lies beyond the screen.
        Dim screen As Rectangle = Windows.Forms.Screen.PrimaryScreen.Bounds
        f.SetBounds(0, 0, Math.Min(f.Width, screen.Width), Math.Min(f.Height, screen.Height))
        Return f
    End Function

    ''' <summary>
    ''' Each test ends with its window disposed (its timers stop) and no conf files left for the next.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.GetType().GetProperty("Form1").SetValue(Forms, Nothing)
        If Environment.GetEnvironmentVariable(RestartChild) Is Nothing AndAlso Directory.Exists(Conf) Then Directory.Delete(Conf, True)
    End Sub

    ''' <summary>
    ''' Answers the dialogs a user meets: input boxes get the next answer, message boxes are closed.
    ''' </summary>
    Shared Function User(ParamArray answers As String()) As Timer
        Dim queue As New Queue(Of String)(answers)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible AndAlso x.Modal).ToList()
                                   Dim input = box.Controls.OfType(Of TextBox)().FirstOrDefault()
                                   If input IsNot Nothing AndAlso queue.Count > 0 Then input.Text = queue.Dequeue()
                                   box.DialogResult = DialogResult.OK
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    Shared Function WaitFor(test As Func(Of Boolean), Optional seconds As Integer = 15) As Boolean
        Dim until As Date = Now.AddSeconds(seconds)
        Do Until test() OrElse Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
        Return test()
    End Function

    Shared Function FreePort() As Integer
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port As Integer = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Return port
    End Function

    ''' <summary>
    ''' 設定TELEGRAM takes the token and chat id and greets the chat; a real order's order and fill
    ''' reports, then the report 設定Timer forces (account figures, a picture of the window, positions)
    ''' reach the chat. The periodic report waits for quotes.
    ''' </summary>
    <Fact>
    Public Sub TelegramReportsReachTheBotApiStandIn()
        Dim received As String = Path.Combine(Dir, "tg-received")
        If Directory.Exists(received) Then Directory.Delete(received, True)
        Dim port As Integer = FreePort()
        Dim server As New TelegramBotApi.BotApiServer(port, received)
        server.Start()
        Try
            Dim f As Form1 = Fresh()
            File.WriteAllText(Path.Combine(Conf, "tgapi.txt"), "http://127.0.0.1:" & port & vbLf)
            Dim chat As String = Path.Combine(received, "777")
            Dim texts As Func(Of String()) = Function() If(Directory.Exists(chat), Directory.GetFiles(chat, "*.txt").OrderBy(Function(p) CInt(Path.GetFileNameWithoutExtension(p))).Select(Function(p) File.ReadAllText(p)).ToArray(), {})

            Dim answers As Timer = User("123456:TEST-token", "777")
            Run(f, "設定TelegramButton_Click", Nothing, EventArgs.Empty)
            answers.Stop()
            Assert.Equal("777", File.ReadAllText(Path.Combine(Conf, "tgchatid.txt")))
            Assert.True(WaitFor(Function() texts().Length = 1))
            Assert.Contains("Telegram 設定完成", texts()(0))

            For Each box In {"設定委託回報CheckBox", "設定成交回報CheckBox", "設定T報價及權益總值CheckBox", "設定庫存回報CheckBox", "設定強制發通知時間1DateTimePicker"}
                Dim c As Object = Member(Of Control)(f, box)
                c.Checked = True
            Next
            Member(Of DateTimePicker)(f, "設定強制發通知時間1DateTimePicker").Value = Now
            Member(Of TextBox)(f, "設定存圖路徑TextBox").Text = Path.Combine(Dir, "pic")
            f.設定參數Save("", False)

            ' A real order through the start-up's own login (an ID no other test trades with): its order
            ' and fill reports come back from the broker stand-in and go on to the chat.
            Module1.凱基身分證 = "Z999999999"
            Module1.凱基密碼 = "SamplePwd"
            Module1.凱基分公司 = "F004000"
            Module1.凱基帳號 = "8298230"
            SetField(f, "凱基報價連線成功", True)
            f.繼續登入()
            Member(Of CheckBox)(f, "SimOrderCheckBox").Checked = False
            Member(Of Timer)(f, "ReadyTimer").Enabled = False
            Dim recovered = Member(Of Dictionary(Of String, Boolean))(f, "凱基委託回報回補結束_dic")
            Assert.True(WaitFor(Function() recovered.ContainsKey("8298230") AndAlso recovered("8298230")))
            Dim code As String = "TXO17000" & "ABCDEFGHIJKL"(Today.Month - 1) & (Today.Year Mod 10)
            f.Order(True, "B", 1, "C", "17000", 99999, "R", code, "手動下單")
            Assert.True(WaitFor(Function() texts().Length = 3))
            Assert.Contains("實單 -- BUY CALL " & code & " 1 口 價格:99999", texts().Single(Function(t) t.Contains("委託回報")))
            Assert.Contains("成交口數: 1", texts().Single(Function(t) t.Contains("成交回報")))
            Member(Of Object)(f, "tfcom").Logout()
            Module1.凱基分公司 = ""
            Module1.凱基帳號 = ""

            Run(f, "TGSendTimer_Tick", Nothing, EventArgs.Empty)
            SetField(f, "收到報價時間", Now)
            Run(f, "設定Timer_Tick", Nothing, EventArgs.Empty)
            Assert.True(WaitFor(Function() texts().Length = 5 AndAlso Directory.GetFiles(chat, "*.jpg").Length = 1))
            Assert.Contains("T字報價及權益總值", texts().First(Function(t) t.Contains("帳戶總市值")))
            Assert.Contains("CALL 賣/買/淨", texts().First(Function(t) t.Contains("庫存回報")))
            Using photo As Image = Image.FromFile(Directory.GetFiles(chat, "*.jpg")(0))
                Assert.Equal(f.Bounds.Size, photo.Size)
            End Using
            ' Button3 (hidden) sends a picture of the window by hand.
            Run(f, "Button3_Click", Nothing, EventArgs.Empty)
            Assert.True(WaitFor(Function() Directory.GetFiles(chat, "*.jpg").Length = 2))
            Threading.Thread.Sleep(500)
            Assert.Equal(7, Directory.GetFiles(chat).Length)
        Finally
            server.Stop()
        End Try
    End Sub

    ''' <summary>
    ''' GoogleSheetForm encrypts the service key (secret3.dat, which the sheet class reads) and sets
    ''' the sheet: its first row goes in at once; SaveGoogleSheetTimer rewrites that row in session
    ''' while quotes arrive. Another machine's GUID uploads nothing.
    ''' </summary>
    <Fact>
    Public Sub SheetSetInGoogleSheetFormReceivesItsRows()
        Dim f As Form1 = Fresh()
        Dim id As String = "sheet" & Now.Ticks
        Dim sheet As String = Path.Combine(Dir, "GoogleSheets", id, "teldezo.tsv")
        Directory.CreateDirectory(Path.GetDirectoryName(sheet))
        File.WriteAllText(sheet, "")
        File.WriteAllText(Path.Combine(Environment.CurrentDirectory, "client_secret3.json"),
                          "{""type"":""authorized_user"",""client_id"":""teldezo"",""client_secret"":""local"",""refresh_token"":""local""}")
        File.Delete(Path.Combine(Dir, "secret3.dat"))
        Dim rows As Func(Of String()()) = Function() File.ReadAllLines(sheet).Select(Function(l) l.Split(ControlChars.Tab)).ToArray()

        Dim answers As Timer = User()
        Run(f, "設定GoogleSheetButton_Click", Nothing, EventArgs.Empty)
        Application.DoEvents()
        Dim form As GoogleSheetForm = Application.OpenForms.OfType(Of GoogleSheetForm)().Single()
        Run(form, "Button2_Click", Nothing, EventArgs.Empty)
        Member(Of TextBox)(form, "表單IdTextBox").Text = id
        Member(Of Button)(form, "Button1").PerformClick()
        answers.Stop()
        Assert.True(WaitFor(Function() rows().Length = 1))
        Assert.Equal(28, rows()(0).Length)
        Assert.Equal(f.gs.GUID, rows()(0)(0))
        Assert.True(Member(Of Timer)(f, "SaveGoogleSheetTimer").Enabled)

        SetField(f, "TG_帳戶總市值", "1,234,567")
        SetField(f, "收到報價時間", Now)
        Run(f, "SaveGoogleSheetTimer_Tick", Nothing, EventArgs.Empty)
        Dim t As TimeSpan = Now.TimeOfDay
        If t >= New TimeSpan(8, 45, 0) AndAlso t <= New TimeSpan(13, 45, 0) OrElse t >= New TimeSpan(15, 0, 0) OrElse t <= New TimeSpan(5, 0, 0) Then
            ' The sheet file is read while the upload may be rewriting it.
            Assert.True(WaitFor(Function() rows().Select(Function(r) r.ElementAtOrDefault(6)).FirstOrDefault() = "1,234,567"))
        Else
            Threading.Thread.Sleep(1000)
            Assert.Equal("", rows()(0)(6))
        End If
        Dim before As String = File.ReadAllText(sheet)
        SetField(f, "TG_帳戶總市值", "7")
        f.gs.GUID = "ANOTHER-MACHINE"
        f.UpdateToGoogleSheet(id)
        Threading.Thread.Sleep(1000)
        Assert.Equal(before, File.ReadAllText(sheet))
    End Sub

    ''' <summary>
    ''' 一鍵報錯 packs the recent conf and log files with a picture of the window into a zip beside the
    ''' program.
    ''' </summary>
    <Fact>
    Public Sub OneClickErrorPacksConfLogsAndAPictureIntoAZip()
        Dim f As Form1 = Fresh()
        f.writeSimpleLog("一鍵報錯")
        For Each old In Directory.GetFiles(Dir, "打包的LOG檔案_*.zip")
            File.Delete(old)
        Next
        Dim answers As Timer = User()
        Run(f, "OneClickErrorButton_Click", Nothing, EventArgs.Empty)
        Application.DoEvents()
        Member(Of Button)(Application.OpenForms.OfType(Of OneClickErrorForm)().Single(), "Button1").PerformClick()
        answers.Stop()
        Using zip = Compression.ZipFile.OpenRead(Directory.GetFiles(Dir, "打包的LOG檔案_*.zip").Single())
            Dim names = zip.Entries.Select(Function(e) e.FullName.Replace("\", "/")).ToList()
            Assert.Contains("conf/MySetup0.txt", names)
            Assert.Contains(names, Function(n) n.ToLower() = "log/simplelog.txt")
            Dim picture As New MemoryStream()
            zip.Entries.Single(Function(e) e.Name.StartsWith("截圖_") AndAlso e.Name.EndsWith(".jpg")).Open().CopyTo(picture)
            Using shot As Image = Image.FromStream(picture)
                Assert.Equal(f.Bounds.Size, shot.Size)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' 動態頁面:比例 divides the grids' split by the two ratios and keeps them in conf\dynamic.dat,
    ''' which the next start reads.
    ''' </summary>
    <Fact>
    Public Sub DynamicPageRatioSplitsTheGridsAndIsKept()
        Dim f As Form1 = Fresh()
        SetField(f, "LoadFinish", True)
        Member(Of NumericUpDown)(f, "頁面比例1NumericUpDown").Value = 1
        Member(Of NumericUpDown)(f, "頁面比例2NumericUpDown").Value = 2
        Member(Of CheckBox)(f, "dynamicCheckBox").Checked = True
        Dim split As SplitContainer = Member(Of SplitContainer)(f, "SplitContainer1")
        Assert.Equal(split.Height \ 3, split.SplitterDistance, 1)
        Assert.Equal("True,1,2", File.ReadAllText(Path.Combine(Conf, "dynamic.dat")))
        f.Hide()
        Dim again As Form1 = Fresh(False)
        Assert.True(Member(Of CheckBox)(again, "dynamicCheckBox").Checked)
        Assert.Equal(2D, Member(Of NumericUpDown)(again, "頁面比例2NumericUpDown").Value)
        again.Hide()
    End Sub

    ''' <summary>
    ''' 存報表 (Button31) restarts the program: closing saves the state, and the same program starts
    ''' again with the same arguments. The program here is this test in a child runner, so the
    ''' restarted runner runs it again, finds the marker, starts Form1 behind the check and writes
    ''' what the start read back; the parent compares it with what was set before the restart.
    ''' </summary>
    <Fact>
    Public Sub RestartBringsTheProgramBackWithItsState()
        Dim marker As String = Path.Combine(Dir, "restart.marker")
        Dim result As String = Path.Combine(Dir, "restart.result")
        If Environment.GetEnvironmentVariable(RestartChild) = "1" Then
            Dim f As Form1
            If File.Exists(marker) Then
                File.Delete(marker)
                f = Fresh(False)
                Dim p = 虛擬帳務.我的部位DetailList.Single()
                File.WriteAllText(result, String.Join(";", 虛擬帳務.起始資金, p.完整代碼1 & " " & p.買賣1 & " " & p.口數1,
                    Member(Of IDictionary)(f, "LoadMyOI_Dic")("TXO17000L5").MYOI, Member(Of CheckBox)(f, "StopOrderCheckBox").Checked,
                    Member(Of DataGridView)(f, "DataGridView1").Columns(0).Width))
                Return
            End If
            f = Fresh()
            虛擬帳務.起始資金 = 1234567
            虛擬帳務.我的部位DetailList.Add(New 我的部位Class With {.完整代碼1 = "TXO17000L5", .代碼1 = "TXO", .年月1 = "202612", .履約價1 = 17000, .CP1 = "C",
                .買賣1 = "S", .口數1 = 2, .交易日期1 = "20261215", .委託單號1 = "t0001", .虛擬成交價1 = 35})
            Member(Of CheckBox)(f, "StopOrderCheckBox").Checked = True
            Member(Of DataGridView)(f, "DataGridView1").Columns(0).Width = 77
            File.WriteAllText(marker, "")
            Run(f, "Button31_Click", Nothing, EventArgs.Empty)
            WaitFor(Function() False, 60)
            Return
        End If

        File.Delete(marker)
        File.Delete(result)
        Dim psi As New ProcessStartInfo("mono", String.Format("""{0}"" ""{1}"" -noshadow -method {2}", Environment.GetCommandLineArgs()(0), GetType(ReportingTests).Assembly.Location,
            GetType(ReportingTests).FullName & "." & NameOf(RestartBringsTheProgramBackWithItsState))) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        psi.EnvironmentVariables(RestartChild) = "1"
        Using child As Process = Process.Start(psi)
            child.StandardOutput.ReadToEndAsync()
            child.StandardError.ReadToEndAsync()
            Assert.True(child.WaitForExit(60000), "the child did not restart")
            Assert.Equal(0, child.ExitCode)
        End Using
        Assert.True(WaitFor(Function() File.Exists(result), 60), "the program did not come back")
        Assert.Equal("1234567;TXO17000L5 S 2;2;True;77", File.ReadAllText(result))
    End Sub
End Class
