Imports System.Reflection
Imports Intelligence
Imports teldezo

''' <summary>
''' 002's accounts behind the licence check: the simulated book's sums and position columns, the
''' restore of saved positions, the combine/split queue on the simulated book and on the broker's
''' (stand-in) book with the broker's equity.
''' </summary>
Public Class AccountsTests
    Implements IDisposable
    Const Any As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance
    Shared ReadOnly Conf As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "conf")

    ''' <summary>
    ''' The positions a test saved stay out of the other tests' start-ups.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(Path.Combine(Conf, "myoi2.txt"))
        Module2.虛擬帳務 = New 帳務Class
        Module2.實際帳務 = New 帳務Class
    End Sub

    Shared Function Run(f As Form1, name As String, ParamArray args As Object()) As Object
        Return GetType(Form1).GetMethod(name, Any).Invoke(f, If(args.Length = 0, {Nothing, EventArgs.Empty}, args))
    End Function

    Shared Sub SetMember(f As Form1, name As String, value As Object)
        Dim fi As FieldInfo = GetType(Form1).GetField(name, Any)
        If fi IsNot Nothing Then fi.SetValue(f, value) Else GetType(Form1).GetProperty(name, Any).SetValue(f, value)
    End Sub

    Shared Sub Pump(until As Func(Of Boolean), seconds As Integer)
        Dim t As Date = Now.AddSeconds(seconds)
        Do Until until() OrElse Now > t
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Form1 behind the licence check with empty books and a chain row per strike of the codes given
    ''' (call code, put code).
    ''' </summary>
    Shared Function Start(sim As Boolean, fresh As Boolean, ParamArray chain As String()()) As Form1
        If fresh AndAlso Directory.Exists(Conf) Then Directory.Delete(Conf, True)
        Directory.CreateDirectory(Conf)
        Module2.虛擬帳務 = New 帳務Class
        Module2.實際帳務 = New 帳務Class
        Symbol.Clear()
        Dim f As Form1 = StartupTests.StartBehindCheck(New Form1())
        StartupTests.Member(Of CheckBox)(f, "SimOrderCheckBox").Checked = sim
        f.設定.達到暖機時間 = True
        Dim grid = StartupTests.Member(Of DataGridView)(f, "DataGridView1")
        For Each row In chain
            grid.Rows(grid.Rows.Add()).Cells("履約價").Value = Mid(row(0), 4, 5)
            grid.Rows(grid.RowCount - 1).Cells("代碼_C").Value = row(0)
            grid.Rows(grid.RowCount - 1).Cells("代碼_P").Value = row(1)
            Symbol(row(0)) = New myFuturesItems
            Symbol(row(1)) = New myFuturesItems
        Next
        Return f
    End Function

    Shared Function Leg(bs As String, code As String, qty As Integer, price As Double) As 我的部位Class
        Return New 我的部位Class With {.完整代碼1 = code, .代碼1 = Mid(code, 1, 3), .年月1 = "202701", .履約價1 = CInt(Mid(code, 4, 5)),
            .CP1 = If("ABCDEFGHIJKL".Contains(Mid(code, 9, 1)), "C", "P"), .買賣1 = bs, .口數1 = qty, .虛擬成交價1 = price, .交易日期1 = "20270104", .委託單號1 = "test1"}
    End Function

    Shared Function Cell(f As Form1, grid As String, strike As String, column As String) As String
        Dim g = StartupTests.Member(Of DataGridView)(f, grid)
        Dim key As String = If(grid = "DataGridView1", "履約價", "履約價2")
        Return g.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(key).Value) = strike OrElse CStr(r.Cells(key).Value) = CStr(CInt(strike))).Cells(column).FormattedValue.ToString()
    End Function

    ''' <summary>
    ''' The simulated book held at the mid prices: sums as 每十秒檢查帳務 computes them (A/B value margin),
    ''' the 在倉 columns with each side's lots and running average price, a code held on both sides
    ''' showing both, and DataGridView2.
    ''' </summary>
    <Fact>
    Public Sub SimulatedBookSumsAndPositionColumns()
        Dim f As Form1 = SimulatedBook()
        Run(f, "每十秒檢查帳務Timer_Tick")
        Pump(Function() False, 1)

        ' Sold: 2 x C23000 OTM 200 -> 50000 each, C23200 OTM 400 -> 40000, P22600 OTM 200 -> 50000.
        Assert.Equal(1000000 - 2 * 100 * 50 + 3 * 50 * 50 - 50 * 50 - 80 * 50, 虛擬帳務.權益總值)
        Assert.Equal(虛擬帳務.權益總值 - 190000, 虛擬帳務.可動用金額)
        Assert.Equal(Math.Round(虛擬帳務.權益總值 / 190000 * 100, 2), 虛擬帳務.風險指標)
        Assert.Equal(虛擬帳務.權益總值 - 900000, 虛擬帳務.獲利金額)
        Assert.Equal({"3", "50.00", "1", "60.00"}, {"在倉買Call", "在倉買Call成本", "在倉賣Call", "在倉賣Call成本"}.Select(Function(c) Cell(f, "DataGridView1", "23200", c)))
        Assert.Equal({"2", "100.00"}, {"在倉賣Call", "在倉賣Call成本"}.Select(Function(c) Cell(f, "DataGridView1", "23000", c)))
        Assert.Equal({"0", "1", "80.00"}, {"在倉買Put", "在倉賣Put", "在倉賣Put成本"}.Select(Function(c) Cell(f, "DataGridView1", "22600", c)))
        Assert.Equal({"3", "1", "50", "60"}, {"CALL買進口數2", "CALL賣出口數2", "CALL買進價格2", "CALL賣出價格2"}.Select(Function(c) Cell(f, "DataGridView2", "23200", c)))
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Positions saved with their sides as fills store them ("B"/"S") come back with their counts.
    ''' </summary>
    <Fact>
    Public Sub SavedPositionsAreRestoredWithTheirCounts()
        Dim f As Form1 = SimulatedBook()
        虛擬帳務.我的部位DetailList.Add(New 我的部位Class With {.組合單Bool = True, .完整代碼1 = "TXO23400A7", .買賣1 = "S", .口數1 = 2, .完整代碼2 = "TXO22600M7", .買賣2 = "S", .口數2 = 2})
        f.SaveMyOI()
        f.Dispose()

        Dim g As Form1 = Start(True, False)
        Dim restored = CType(GetType(Form1).GetField("LoadMyOI_Dic", Any).GetValue(g), IDictionary)
        Assert.Equal(6, 虛擬帳務.我的部位DetailList.Count)
        For Each expect In {({"TXO23200A7", -2, 3, 1}), ({"TXO23000A7", 2, 0, 2}), ({"TXO22600M7", 3, 0, 3}), ({"TXO23400A7", 2, 0, 2})}
            Dim c = restored(expect(0))
            Assert.Equal({expect(1), expect(2), expect(3)}, {c.MYOI, c.MYOI_B, c.MYOI_S})
        Next
        g.Dispose()
    End Sub

    ''' <summary>
    ''' The combine/split cycle on the simulated book: the opposite lots of C23200 offset, the sold
    ''' C23000 pair with the bought C23200 left; the queue runs, books the offset's profit and the
    ''' margin falls. 執行重組 then splits the spread and combines it again.
    ''' </summary>
    <Fact>
    Public Sub SimulatedCombineSplitQueue()
        Dim f As Form1 = SimulatedBook()
        SetMember(f, "tfcom", New Smart.TaiFexCom("itrade.kgi.com.tw", 8000, "API", Language.CHS, True))
        Dim queue = CType(GetType(Form1).GetField("組拆動作List", Any).GetValue(f), List(Of 組拆動作Class))
        Dim timer = StartupTests.Member(Of Timer)(f, "組拆Timer")
        Run(f, "執行組單周期Timer_Tick")
        Assert.Equal({"互抵:TXO23200A7/TXO23200A7x1", "組:TXO23000A7/TXO23200A7x2"}, queue.Select(Function(s) s.動作 & ":" & s.完整代碼1 & "/" & s.完整代碼2 & "x" & s.口數1))
        Assert.Equal({2, 0}, {Symbol("TXO23200A7").MyOI_B, Symbol("TXO23200A7").MyOI_S})
        Pump(Function() Not timer.Enabled, 10)
        Assert.Equal(0, queue.Count)
        Assert.Equal((60 - 40) * 50, 虛擬帳務.平倉損益)
        ' The spread holds its width (200 x 50 a lot) instead of 2 x 50000; P22600 stays single.
        Assert.Equal(虛擬帳務.權益總值 - 20000 - 50000, 虛擬帳務.可動用金額)
        Assert.Equal(2, 虛擬帳務.我的部位DetailList.Count)

        Run(f, "執行重組Button_Click")
        Assert.Equal({"拆", "組"}, queue.Select(Function(s) s.動作))
        Pump(Function() Not timer.Enabled, 10)
        Assert.Equal(1, 虛擬帳務.我的部位DetailList.Where(Function(p) p.組合單Bool).Count())
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Real trading on the stand-in: orders filled there, then the program's cycle asks for the book
    ''' (1618/1616), shows it, offsets and combines through the broker, and the broker's equity (1626)
    ''' shows the margin freed; a book reply with nothing held leaves no legs; 檢查部位 finds the
    ''' program's counts agree with the broker's book.
    ''' </summary>
    <Fact>
    Public Sub RealBookCombineSplitAndEquity()
        Dim f As Form1 = Start(False, True, {"TXO17000A7", "TXO17000M7"}, {"TXO17200A7", "TXO17200M7"}, {"TXO17400A7", "TXO17400M7"}, {"TXO16800A7", "TXO16800M7"})
        Dim com As New Smart.TaiFexCom("itrade.kgi.com.tw", 8000, "API", Language.CHS, True)
        Dim equity As New List(Of Package.P001626_2)
        AddHandler com.OnRcvMessage, Sub(s, p) If TypeOf p Is Package.P001626 Then SyncLock equity : equity.AddRange(CType(p, Package.P001626).p001626_2) : End SyncLock
        SetMember(f, "tfcom", com)
        com.LoginDirect("itrade.kgi.com.tw", 8000, "A123456789", "Pass1234", ChrW(0))
        Pump(Function() com.GetBrokerIdAccount("F004001", "0001234") IsNot Nothing, 10)
        Module1.凱基分公司 = "F004001"
        Module1.凱基帳號 = "0001234"
        SetMember(f, "選擇的契約", "TXO-202701")
        For Each o In {({"TXO17200A7", "B", 2}), ({"TXO17200A7", "S", 1}), ({"TXO17000A7", "S", 1}), ({"TXO17400A7", "S", 1}), ({"TXO16800M7", "S", 1})}
            Assert.Equal(0L, com.Order(ORDER_TYPE.NEW, MARKET_FLAG.OPTION, com.GetRequestId(), "F004001", "0001234", "", o(0), If(o(1) = "B", SIDE_FLAG.BUY, SIDE_FLAG.SELL),
                                      PRICE_FLAG.MARKET, 0, TIME_IN_FORCE.IOC, CUShort(o(2)), POSITION_EFFECT.OPEN, OFFICE_FLAG.NONE))
        Next
        Dim 可動用 = Function()
                        equity.Clear()
                        Run(f, "checkMarginTimer_Tick")
                        Pump(Function() equity.Count > 0, 10)
                        Pump(Function() 實際帳務.可動用金額 = CDbl(equity.Last(Function(x) x.Currency = "TWD").ORDEXCESS), 5)
                        Return 實際帳務.可動用金額
                    End Function
        Dim before As Double = 可動用()
        Dim sheet = equity.Last(Function(x) x.Currency = "TWD")
        Assert.Equal({CDbl(sheet.ActMarketValue), CDbl(sheet.EQUITY), CDbl(sheet.FULLMTRISK)}, {實際帳務.權益總值, 實際帳務.權益數, 實際帳務.風險指標})

        Dim timer = StartupTests.Member(Of Timer)(f, "組拆Timer")
        Run(f, "執行組單周期Timer_Tick")
        Pump(Function() timer.Enabled, 10)
        Assert.Equal({"2", "1"}, {"在倉買Call", "在倉賣Call"}.Select(Function(c) Cell(f, "DataGridView1", "17200", c)))
        Dim queue = CType(GetType(Form1).GetField("組拆動作List", Any).GetValue(f), List(Of 組拆動作Class))
        Assert.Equal({"互抵:TXO17200A7/TXO17200A7", "組:TXO17000A7/TXO17200A7", "組:TXO17400A7/TXO16800M7"}, queue.Select(Function(s) s.動作 & ":" & s.完整代碼1 & "/" & s.完整代碼2))
        Pump(Function() Not timer.Enabled, 15)
        Pump(Function() Cell(f, "DataGridView1", "17200", "在倉買Call") = "1", 10)
        Assert.Equal({"1", "0"}, {"在倉買Call", "在倉賣Call"}.Select(Function(c) Cell(f, "DataGridView1", "17200", c)))
        Assert.Equal(2, 實際帳務.我的部位DetailList.Where(Function(p) p.組合單Bool).Count())
        ' Two sold lots less (the offset one and the strangle's second) at the stand-in's 38000 each.
        Assert.InRange(可動用() - before, 60000, 90000)
        ' The book's reply once nothing is held (code 0, no rows) leaves no legs to combine.
        Run(f, "tfcom_OnRcvMessage", com, New Package.P001618 With {.Code = 0, .Rows = 0})
        Assert.Empty(實際帳務.我的部位DetailList)

        f.Text = ""
        Run(f, "Button52_Click")
        Assert.Equal("", f.Text)
        com.Logout()
        Module1.凱基分公司 = ""
        Module1.凱基帳號 = ""
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Simulated mode with 1,000,000 in equity and start capital 900,000, the index at 22800, A and B
    ''' values 60000/30000; held: sold 2 C23000 at 100, bought 1 + 2 C23200 at 40 and 55 with 1 sold at
    ''' 60, sold 1 P22600 at 80; mid prices C23000 100, C23200 50, P22600 80.
    ''' </summary>
    Shared Function SimulatedBook() As Form1
        Dim f As Form1 = Start(True, True, {"TXO22600A7", "TXO22600M7"}, {"TXO23000A7", "TXO23000M7"}, {"TXO23200A7", "TXO23200M7"})
        SetMember(f, "選擇權A值", 60000.0)
        SetMember(f, "選擇權B值", 30000.0)
        f.自算指數 = 22800
        Symbol("TXO23000A7").中價 = 100
        Symbol("TXO23200A7").中價 = 50
        Symbol("TXO22600M7").中價 = 80
        Symbol("TXO23200A7").MyOI_B = 3
        Symbol("TXO23200A7").MyOI_S = 1
        虛擬帳務.權益數 = 1000000
        虛擬帳務.起始資金 = 900000
        虛擬帳務.我的部位DetailList.AddRange({Leg("S", "TXO23000A7", 2, 100), Leg("B", "TXO23200A7", 1, 40), Leg("B", "TXO23200A7", 2, 55),
                                        Leg("S", "TXO23200A7", 1, 60), Leg("S", "TXO22600M7", 1, 80)})
        Return f
    End Function
End Class
