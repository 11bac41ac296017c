Imports System.Reflection
Imports teldezo

''' <summary>
''' 002's quote path behind the licence check: the quote session's handler, the option chain that
''' choosing the contract builds (DosubOP) with its moving prices, and the month codes.
''' </summary>
Public Class QuoteTests
    Const Any As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance
    Shared ReadOnly Conf As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "conf")

    Shared Function Member(Of T)(f As Object, name As String) As T
        Return StartupTests.Member(Of T)(f, name)
    End Function

    ''' <summary>
    ''' Ends a form's sessions and timers without closing it (closing ends the process).
    ''' </summary>
    Shared Sub Quiet(f As Form1)
        For Each p In GetType(Form1).GetProperties(Any).Where(Function(x) x.PropertyType Is GetType(Timer))
            Dim t = TryCast(p.GetValue(f), Timer)
            If t IsNot Nothing Then t.Stop()
        Next
        Member(Of Intelligence.QuoteCom)(f, "quote1").Dispose()
        Dim tf = Member(Of Smart.TaiFexCom)(f, "tfcom")
        If tf IsNot Nothing Then tf.Dispose()
        f.Hide()
    End Sub

    Shared Function Fresh() As Form1
        If Directory.Exists(Conf) Then Directory.Delete(Conf, True)
        Directory.CreateDirectory(Conf)
        Directory.CreateDirectory(Path.Combine(Conf, "..", "Log"))
        Return StartupTests.StartBehindCheck(New Form1())
    End Function

    ''' <summary>
    ''' The connection flag is set while the UI thread is blocked (as Form1_Load's wait blocks it);
    ''' a quote of a chain contract lands in its Symbol entry with the server time.
    ''' </summary>
    <Fact>
    Public Sub QuoteHandlerSetsTheConnectionFlagWithoutTheUiThreadAndPricesIntoSymbol()
        Dim f As Form1 = Fresh()
        Dim q = Member(Of Intelligence.QuoteCom)(f, "quote1")
        Dim code As String = "TXO17000" & Module1.C月份數轉英(Now.ToString("yyyyMM"))
        Module1.Symbol(code) = New myFuturesItems
        q.Connect("iquote.kgi.com.tw", 8000)
        Dim until As Date = Now.AddSeconds(10)
        Do Until Member(Of Boolean)(f, "凱基報價連線成功") OrElse Now > until
            Threading.Thread.Sleep(100)
        Loop
        Assert.True(Member(Of Boolean)(f, "凱基報價連線成功"))

        q.RetriveLastPrice("TW." & code)
        Assert.True(ReportingTests.WaitFor(Function() Module1.Symbol(code).賣價 > 0, 10))
        Dim s = Module1.Symbol(code)
        Assert.True(s.買價 < s.賣價 AndAlso s.中價 = (s.買價 + s.賣價) / 2 AndAlso s.Delta > 0 AndAlso s.Delta < 1)
        Assert.Matches("^\d\d:\d\d:\d\d$", Member(Of String)(f, "ServerTime"))
        Quiet(f)
    End Sub

    ''' <summary>
    ''' Start behind the check to the quote login: the licensed account alone enters FIDComboBox,
    ''' the nearest contract is chosen and DosubOP fills the chain; Timer1 shows moving prices, the
    ''' index, the open interest from the local page and the watch rows. SAVE keeps the choice.
    ''' </summary>
    <Fact>
    Public Sub ChoosingTheContractBuildsTheChainWithMovingPrices()
        Dim f As Form1 = Fresh()
        Dim root As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until Directory.Exists(Path.Combine(root, "stubs"))
            root = Path.GetDirectoryName(root.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        File.WriteAllText(Path.Combine(Conf, "oiurl.txt"), Path.Combine(root, "stubs", "OpenInterest", "oi.html"))
        ReportingTests.SetField(f, "授權_期貨帳號", "F004001-0001234")
        Member(Of Intelligence.QuoteCom)(f, "quote1").Connect("iquote.kgi.com.tw", 8000)
        f.繼續登入()

        Dim grid = Member(Of DataGridView)(f, "DataGridView1")
        Dim fid = Member(Of ComboBox)(f, "FIDComboBox")
        Assert.True(ReportingTests.WaitFor(Function() grid.RowCount > 0 AndAlso fid.Items.Count > 0 AndAlso Member(Of Integer)(f, "自算指數") > 10000, 30))
        Assert.Equal({"F004001-0001234"}, fid.Items.Cast(Of String)().ToArray())
        Dim contract As String = Member(Of ComboBox)(f, "ContractComboBox").Text
        Assert.Equal("TXO-", contract.Substring(0, 4))
        Dim ym As String = contract.Substring(4)
        Assert.Equal(41, grid.RowCount)
        For Each r As DataGridViewRow In grid.Rows
            Assert.Equal("TXO" & CInt(r.Cells("履約價").Value).ToString("00000") & Module1.C月份數轉英(ym), r.Cells("代碼_C").Value)
            Assert.Equal("TXO" & CInt(r.Cells("履約價").Value).ToString("00000") & Module1.P月份數轉英(ym), r.Cells("代碼_P").Value)
        Next

        Dim atm As Integer = Member(Of Integer)(f, "價平履約價index")
        Dim first As Object = grid.Rows(atm).Cells("成交_C").Value
        Assert.True(ReportingTests.WaitFor(Function() Not grid.Rows(atm).Cells("成交_C").Value.Equals(first), 30), "moving")
        Assert.True(CDbl(grid.Rows(atm).Cells("買進_P").Value) > 0 AndAlso CInt(grid.Rows(atm).Cells("OI_C").Value) > 0, "put bid, OI")
        Assert.Contains("期貨指數", Member(Of Label)(f, "TXLabel").Text)
        Assert.Contains(":", Member(Of Label)(f, "ServerTimeLabel").Text.Substring(13))
        Dim forms = Type.GetType("teldezo.My.MyProject, teldezo").GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Dim watch = Member(Of DataGridView)(forms.GetType().GetProperty("WatchForm").GetValue(forms), "DataGridView1")
        Assert.True(watch.RowCount = 27 AndAlso watch.Rows.Cast(Of DataGridViewRow)().All(Function(r) r.Cells(1).Value IsNot Nothing), "watch")

        Member(Of Button)(f, "FIDandContractSaveButton").PerformClick()
        Assert.Equal(contract, File.ReadAllText(Path.Combine(Conf, "selectContract.txt")))
        Assert.Equal("F004001-0001234", File.ReadAllText(Path.Combine(Conf, "selectFID.txt")))
        Quiet(f)
    End Sub

    <Fact>
    Public Sub MonthCodesConvertBothWays()
        Dim y As String = Now.ToString("yyyy")
        Assert.Equal("A" & y(3), Module1.C月份數轉英(y & "01"))
        Assert.Equal("X" & y(3), Module1.P月份數轉英(y & "12"))
        Assert.Equal(y & "12", Module1.C月份英轉數("L" & y(3)))
        Assert.Equal(y & "01", Module1.P月份英轉數("M" & y(3)))
        Assert.Equal(y & "07", Module1.月份英轉數Week("S" & y(3)))
        Dim cp = GetType(Form1).GetMethod("CP_Check", Any)
        Dim f As New Form1()
        Assert.Equal({"C", "P"}, {cp.Invoke(f, {"TXO17000L5"}), cp.Invoke(f, {"TXO17000M5"})})
        ' find_OP_ContractNew: the series of calls by month, TXO ("33") and a Friday weekly ("15").
        Assert.Equal(y & "0133," & y & "0215", f.find_OP_ContractNew("TXO17000A" & y(3) & ",TXO17000M" & y(3) & ",TXU17000B" & y(3) & ",MXFA" & y(3)))
    End Sub
End Class
