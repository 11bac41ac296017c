Imports System.Reflection
Imports teldezo

''' <summary>
''' 002's start-up: the licence check refuses a bad licence as Form1.vb codes it, and the start-up
''' behind the check writes and reads every conf file and shows the main window's tabs.
''' </summary>
Public Class StartupTests
    Const Any As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance
    Shared ReadOnly Dir As String = AppDomain.CurrentDomain.BaseDirectory
    Shared ReadOnly Conf As String = Path.Combine(Dir, "conf")
    Const ChildVar As String = "TELDEZO_LICENCE_CHILD"

    ''' <summary>
    ''' A field of a form; a control (WithEvents) is a property in VB.
    ''' </summary>
    Shared Function Member(Of T)(f As Object, name As String) As T
        Dim fi As FieldInfo = f.GetType().GetField(name, Any)
        Return CType(If(fi IsNot Nothing, fi.GetValue(f), f.GetType().GetProperty(name, Any).GetValue(f)), T)
    End Function

    ''' <summary>
    ''' A licence that does not decode is refused: message, conf\pw.txt deleted, exit code 1. Form1
    ''' ends the process, so the parent reruns this test in a child runner, which shows Form1 and
    ''' closes the message box as a user would.
    ''' </summary>
    <Fact>
    Public Sub MalformedLicenceIsRefused()
        If Environment.GetEnvironmentVariable(ChildVar) = "1" Then
            Dim closer As New Timer With {.Interval = 300}
            AddHandler closer.Tick, Sub()
                                        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(x) TypeOf x IsNot Form1).ToList()
                                            box.Close()
                                        Next
                                    End Sub
            closer.Start()
            Call New Form1().Show()
            Return
        End If

        If Directory.Exists(Conf) Then Directory.Delete(Conf, True)
        Directory.CreateDirectory(Conf)
        Dim pw As String = Path.Combine(Conf, "pw.txt")
        File.WriteAllText(pw, "A123456789;;;;;" & Module1.Encrypt("Pass1234", "A1234567") & ";;;;;NOT-A-LICENCE", Text.Encoding.UTF8)

        Dim runner As String = Environment.GetCommandLineArgs()(0)
        Dim psi As New ProcessStartInfo("mono", String.Format("""{0}"" ""{1}"" -noshadow -method {2}", runner, GetType(StartupTests).Assembly.Location, GetType(StartupTests).FullName & "." & NameOf(MalformedLicenceIsRefused))) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        psi.EnvironmentVariables(ChildVar) = "1"
        Dim started As Date = Now
        Using child As Process = Process.Start(psi)
            child.StandardOutput.ReadToEndAsync()
            child.StandardError.ReadToEndAsync()
            Assert.True(child.WaitForExit(120000), "the child did not end")
            Assert.Equal(1, child.ExitCode)
        End Using
        Assert.False(File.Exists(pw))
        Dim log As String = Directory.GetFiles(Path.Combine(Dir, "Log"), "Log_*.txt").Where(Function(p) File.GetLastWriteTime(p) >= started.AddSeconds(-1)).
            Select(Function(p) File.ReadAllText(p)).FirstOrDefault(Function(t) t.Contains("授權碼異常"))
        Assert.NotNull(log)
    End Sub

    ''' <summary>
    ''' The start-up behind the licence check (StartBehindCheck). The first start writes
    ''' every setup file with the screen defaults and shows the tabs 通用設定 sets; once every tab is
    ''' set to show, a second start shows all of them, reads every file back unchanged and keeps
    ''' the applied switches.
    ''' </summary>
    <Fact>
    Public Sub StartupBehindTheCheckWritesAndReadsEveryConfFileAndShowsTheTabs()
        If Directory.Exists(Conf) Then Directory.Delete(Conf, True)
        Directory.CreateDirectory(Conf)
        Dim files As String() = {"CallTotalPointSetup", "PutTotalPointSetup", "MarginRecycleSetup", "MarginRecycle2Setup", "CPPointRatioSetup",
            "PointCaluSetup", "BothSellOpenSetup", "BothBuyOpenSetup", "SteadilyCloseSetup", "SpecifyCloseSetup1", "SpecifyCloseSetup2",
            "SpecifyCloseSetup3", "FlowerOrderSetup", "FlowerOrder2Setup", "RaiseOrderSetup", "TrimmingOrderSetup", "LightningCloseSetup",
            "RaiseOrder2Setup", "TrimmingOrder2Setup", "MySetup0"}

        Dim first As Form1 = StartBehindCheck(New Form1())
        Assert.All(files, Sub(n) Assert.True(File.ReadAllText(Path.Combine(Conf, n & ".txt")).Split(","c).Length > 5, n))
        Dim tabs = Member(Of TabControl)(first, "TabControl2")
        Dim order = Member(Of Form1.設定Class)(first, "設定").originalTabOrder.ToList()
        Dim shown = tabs.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToList()
        Assert.Equal(20, shown.Count + Member(Of Form1.設定Class)(first, "設定").hiddenTabs.Count)
        Assert.Contains("通用設定", shown)
        For Each pair In {({"穩步清倉", "設定顯示穩步清倉CheckBox"}), ({"指定清倉1", "設定顯示指定清倉1CheckBox"}), ({"C/P比值平衡法", "設定顯示CP比值平衡法CheckBox"})}
            Assert.Equal(Member(Of CheckBox)(first, pair(1)).Checked, shown.Contains(pair(0)))
        Next
        Assert.True(first.Visible AndAlso Member(Of TabControl)(first, "TabControl1").TabPages.Count = 4)

        ' 通用設定: show every strategy tab and apply.
        For Each box In GetType(Form1).GetProperties(Any).Where(Function(p) p.Name.StartsWith("設定顯示") AndAlso p.PropertyType Is GetType(CheckBox))
            CType(box.GetValue(first), CheckBox).Checked = True
        Next
        first.設定參數Save("", False)
        Assert.Equal(order, tabs.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToList())
        ' 保證金回收 switched on (保證金回收2 off) and 穩步清倉's time-value trigger ticked, both applied.
        Member(Of CheckBox)(first, "保證金回收總開關CheckBox").Checked = True
        first.保證金回收參數Save("", False)
        Member(Of CheckBox)(first, "穩步清倉時間價值大於CheckBox").Checked = True
        first.穩步清倉參數Save("", False)
        Dim written = files.ToDictionary(Function(n) n, Function(n) File.ReadAllText(Path.Combine(Conf, n & ".txt")))
        first.Hide()

        Dim second As Form1 = StartBehindCheck(New Form1())
        Assert.Equal(order, Member(Of TabControl)(second, "TabControl2").TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToList())
        For Each n In files
            Assert.Equal(written(n), File.ReadAllText(Path.Combine(Conf, n & ".txt")))
        Next
        Assert.True(Member(Of CheckBox)(second, "保證金回收總開關CheckBox").Checked)
        Assert.True(Member(Of CheckBox)(second, "穩步清倉時間價值大於CheckBox").Checked)
        second.Hide()
    End Sub

    ''' <summary>
    ''' SAVE AS then LOAD of a strategy tab through 存參數Form/取參數Form, on the default Form1 the
    ''' dialogs reach (the running window in the program), for each kind of Save/Load signature.
    ''' </summary>
    <Fact>
    Public Sub SaveAsAndLoadAPresetThroughTheDialogs()
        If Directory.Exists(Conf) Then Directory.Delete(Conf, True)
        Directory.CreateDirectory(Conf)
        Dim forms = Type.GetType("teldezo.My.MyProject, teldezo").GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Dim f As Form1 = StartBehindCheck(CType(forms.GetType().GetProperty("Form1").GetValue(forms), Form1))
        Dim busy As Boolean = False
        Dim user As New Timer With {.Interval = 100}
        AddHandler user.Tick, Sub()
                                  For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible AndAlso TypeOf x IsNot Form1).ToList()
                                      If TypeOf box Is 存參數Form OrElse TypeOf box Is 取參數Form Then
                                          If busy Then Continue For
                                          busy = True
                                          If TypeOf box Is 存參數Form Then Member(Of ComboBox)(box, "ComboBox1").Text = "t1"
                                          box.BeginInvoke(Sub()
                                                              Member(Of Button)(box, "Button1").PerformClick()
                                                              busy = False
                                                          End Sub)
                                      Else
                                          box.Close()
                                      End If
                                  Next
                              End Sub
        user.Start()
        For Each strategy In {({"Call總點數", "Call總點數大於1點數NumericUpDown"}), ({"指定清倉2", "指定清倉2口數NumericUpDown"}),
                         ({"保證金回收", "保證金回收Call大1點數NumericUpDown"}), ({"雙賣建倉", "雙賣建倉口數NumericUpDown"})}
            Dim box = Member(Of NumericUpDown)(f, strategy(1))
            box.Value = 7
            GetType(Form1).GetMethod(strategy(0) & "SaveButton_Click", Any).Invoke(f, {Nothing, EventArgs.Empty})
            box.Value = 3
            GetType(Form1).GetMethod(strategy(0) & "LoadButton_Click", Any).Invoke(f, {Nothing, EventArgs.Empty})
            Assert.Equal(7D, box.Value)
        Next
        user.Stop()
        Assert.Equal(4, Directory.GetFiles(Path.Combine(Conf, "para"), "*_t1.txt").Length)
        f.Hide()
    End Sub

    ''' <summary>
    ''' Form1 with its Load (which runs the licence check) taken off: the test runs Load's steps
    ''' before the check that the screen needs, then 繼續登入 up to its wait for the quote connection.
    ''' </summary>
    Shared Function StartBehindCheck(f As Form1) As Form1
        Dim load As MethodInfo = GetType(Form1).GetMethod("Form1_Load", Any)
        GetType(Form).GetEvent("Load").RemoveEventHandler(f, [Delegate].CreateDelegate(GetType(EventHandler), f, load))
        ' Load runs with the window made: LoadMyOI posts the position table to it (a saved conf\myoi2.txt).
        f.Handle.ToString()
        GetType(Form1).GetMethod("InitTabStatusMap", Any).Invoke(f, Nothing)
        f.設定.RecordOriginalTabOrder(Member(Of TabControl)(f, "TabControl2"))
        f.LoadColumnWidths(Member(Of DataGridView)(f, "DataGridView1"))
        f.LoadSplitterDistance()
        f.SetAllBuffered()
        Module1.凱基身分證 = "A123456789"
        Module1.凱基密碼 = "Pass1234"
        f.AddToWatch()
        f.LoadMyOI()
        f.初始設定()
        f.Show()
        Application.DoEvents()
        Return f
    End Function
End Class
