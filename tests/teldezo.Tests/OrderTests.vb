Imports System.Reflection
Imports teldezo

''' <summary>
''' 002's orders behind the licence check: Order and Delete, simulated (SimTimer against the
''' quotes in Symbol) and real (the broker stand-in's reports into the 下單回報 grid), the grid's
''' 刪/量/價, 全部平倉 and 虛擬結算.
''' </summary>
Public Class OrderTests
    Const Any As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance
    Shared ReadOnly Code As String = "TXO17000" & "ABCDEFGHIJKL"(Today.Month - 1) & (Today.Year Mod 10)

    ''' <summary>
    ''' StartBehindCheck with an empty simulated book: no saved positions or bill to load.
    ''' </summary>
    Shared Function Start(f As Form1) As Form1
        Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
        Directory.CreateDirectory(Path.Combine(dir, "conf"))
        Directory.CreateDirectory(Path.Combine(dir, "Log"))
        File.Delete(Path.Combine(dir, "conf", "myoi2.txt"))
        File.Delete(Path.Combine(dir, "conf", "mysimbill.txt"))
        StartupTests.StartBehindCheck(f)
        虛擬帳務.我的部位DetailList.Clear()
        虛擬帳務.平倉損益 = 0
        Return f
    End Function

    Shared Function M(Of T)(f As Object, name As String) As T
        Return StartupTests.Member(Of T)(f, name)
    End Function

    Shared Sub Run(f As Object, name As String, ParamArray args() As Object)
        f.GetType().GetMethod(name, Any).Invoke(f, args)
    End Sub

    Shared Sub Pump(done As Func(Of Boolean), what As String)
        Dim until As Date = Now.AddSeconds(15)
        Do Until done() OrElse Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Assert.True(done(), what)
    End Sub

    Shared Function Rows(f As Form1) As List(Of DataGridViewRow)
        Return M(Of DataGridView)(f, "OrderStatusDataGridView").Rows.Cast(Of DataGridViewRow)().ToList()
    End Function

    Shared Function Cell(r As DataGridViewRow, name As String) As String
        Return If(r.Cells(name).Value, "").ToString()
    End Function

    Shared Function Row(f As Form1, no As String) As DataGridViewRow
        Return Rows(f).FirstOrDefault(Function(r) Cell(r, "委託書號O") = no)
    End Function

    Shared Function Orders(f As Form1) As Dictionary(Of String, Form1.OrderNoDicClass)
        Return M(Of Dictionary(Of String, Form1.OrderNoDicClass))(f, "OrderNo_Dic")
    End Function

    ''' <summary>
    ''' A simulated order: its number and its grid row once ReLoadOrderStatus has run.
    ''' </summary>
    Shared Function SimOrder(f As Form1, bs As String, qty As Integer, price As Double, rif As String, source As String) As String
        f.Order(False, bs, qty, "C", "17000", price, rif, Code, source)
        Dim no As String = Orders(f).Keys.Last()
        Pump(Function() Row(f, no) IsNot Nothing, "row of " & no)
        Return no
    End Function

    Shared Function Simulated(f As Form1) As Form1
        M(Of CheckBox)(f, "SimOrderCheckBox").Checked = True
        Symbol(Code) = New myFuturesItems With {.買價 = 100, .賣價 = 101}
        Return f
    End Function

    ''' <summary>
    ''' SimTimer's sessions: 08:45-13:45 and 15:00-05:00.
    ''' </summary>
    Shared ReadOnly Property InSession As Boolean
        Get
            Dim t As TimeSpan = Now.TimeOfDay
            Return (t >= New TimeSpan(8, 45, 0) AndAlso t <= New TimeSpan(13, 45, 0)) OrElse t >= New TimeSpan(15, 0, 0) OrElse t <= New TimeSpan(5, 0, 0)
        End Get
    End Property

    ''' <summary>
    ''' The start-up's own login (繼續登入, past the quote connection) with the account chosen; the
    ''' recovery of its reports has ended. An ID of its own keeps these fills out of other tests'
    ''' books.
    ''' </summary>
    Shared Function LoggedIn() As Form1
        Dim f As Form1 = Start(New Form1())
        Module1.凱基身分證 = "A1234567"
        Module1.凱基密碼 = "Pass5678"
        Module1.凱基分公司 = "F004002"
        Module1.凱基帳號 = "0007654"
        GetType(Form1).GetField("凱基報價連線成功", Any).SetValue(f, True)
        f.繼續登入()
        M(Of CheckBox)(f, "SimOrderCheckBox").Checked = False
        M(Of Timer)(f, "ReadyTimer").Enabled = False
        Dim done = M(Of Dictionary(Of String, Boolean))(f, "凱基委託回報回補結束_dic")
        Pump(Function() done.ContainsKey("0007654") AndAlso done("0007654"), "recovery end")
        Return f
    End Function

    Shared Sub LogOut(f As Form1)
        Dim com As Object = M(Of Object)(f, "tfcom")
        com.Logout()
        Module1.凱基分公司 = ""
        Module1.凱基帳號 = ""
        f.Hide()
    End Sub

    <Fact>
    Public Sub SimTimerFillsSimulatedOrdersAgainstTheQuotesAnd全部平倉ClosesThem()
        Dim f As Form1 = Simulated(Start(New Form1()))
        Dim rod As String = SimOrder(f, "B", 2, 100, "R", "手動下單")
        Dim ioc As String = SimOrder(f, "B", 1, 100, "I", "手動下單")
        Assert.StartsWith("test", rod)
        Assert.Equal({"刪", "量", "價", "手動下單", "2", "正常"}, {"刪O", "量O", "價O", "下單者O", "委託量O", "委託回報O"}.Select(Function(c) Cell(Row(f, rod), c)))
        Assert.Equal({"C", "17000"}, {Orders(f)(rod).CP, Orders(f)(rod).strike.ToString()})

        Run(f, "SimTimer_Tick", Nothing, EventArgs.Empty)
        If Not InSession Then
            ' Outside the sessions nothing is matched, even at a price that would fill.
            Symbol(Code).賣價 = 99.5
            Run(f, "SimTimer_Tick", Nothing, EventArgs.Empty)
            Assert.True(Orders(f).ContainsKey(rod) AndAlso Orders(f).ContainsKey(ioc))
            f.Hide()
            Return
        End If
        ' The ask (101) is above both limits: the ROD order waits, the IOC one is cancelled.
        Assert.True(Orders(f).ContainsKey(rod))
        Assert.False(Orders(f).ContainsKey(ioc))
        Assert.Equal({"", "1", "刪單成功"}, {"刪O", "取消量O", "委託回報O"}.Select(Function(c) Cell(Row(f, ioc), c)))

        Symbol(Code).賣價 = 99.5
        Run(f, "SimTimer_Tick", Nothing, EventArgs.Empty)
        Assert.False(Orders(f).ContainsKey(rod))
        Pump(Function() Cell(Row(f, rod), "成交量O") = "2", "fill in the grid")
        Assert.Equal("99.5", Cell(Row(f, rod), "成交價O"))
        Assert.Equal(-2, Symbol(Code).MyOI)
        Dim held = 虛擬帳務.我的部位DetailList.Single()
        Assert.Equal({"B", "2", "99.5"}, {held.買賣1, held.口數1.ToString(), held.虛擬成交價1.ToString()})

        ' 全部平倉 sells the book at 0.1, which the bid (100) fills.
        Run(f, "全部平倉Button_Click", Nothing, EventArgs.Empty)
        Dim close As String = Orders(f).Keys.Single()
        Assert.Equal({"S", "2", "手動下單-全平"}, {Orders(f)(close).bs, Orders(f)(close).qty.ToString(), Orders(f)(close).Source})
        Run(f, "SimTimer_Tick", Nothing, EventArgs.Empty)
        Pump(Function() Row(f, close) IsNot Nothing AndAlso Cell(Row(f, close), "成交量O") = "2", "row of the close, filled at once")
        Assert.Equal(0, 虛擬帳務.我的部位DetailList.Sum(Function(p) p.口數1))
        Assert.Equal(50, 虛擬帳務.平倉損益)
        Assert.Equal(0, Symbol(Code).MyOI)
        f.Hide()
    End Sub

    ''' <summary>
    ''' A manual simulated order (送出); its 刪/量/價 open 減量Form and 改價Form on the running
    ''' window (the default Form1, as the program starts it).
    ''' </summary>
    <Fact>
    Public Sub GridButtonsReduceRepriceAndCancelASimulatedOrder()
        Dim forms = Type.GetType("teldezo.My.MyProject, teldezo").GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Dim f As Form1 = Simulated(Start(CType(forms.GetType().GetProperty("Form1").GetValue(forms), Form1)))
        ' 送出 on the 報價 tab: the code's quotes price it at the chosen level, then 120 by hand.
        Dim calls = M(Of ComboBox)(f, "HandCallSymbolComboBox")
        If Not calls.Items.Contains(Code) Then calls.Items.Add(Code)
        M(Of ComboBox)(f, "HandBSComboBox").SelectedItem = "SELL"
        M(Of ComboBox)(f, "HandCPComboBox").SelectedItem = "CALL"
        calls.SelectedItem = Code
        Dim price = M(Of NumericUpDown)(f, "HandPriceNumericUpDown")
        Assert.Equal(Module1.CheckOPOrderPrice("S", Code, M(Of ComboBox)(f, "HandFlagComboBox").Text), CDbl(price.Value))
        price.Value = 120
        M(Of NumericUpDown)(f, "HandQtyNumericUpDown").Value = 3
        M(Of Button)(f, "HandOrderButton").PerformClick()
        Dim no As String = Orders(f).Keys.Last()
        Pump(Function() Row(f, no) IsNot Nothing, "row of " & no)
        Assert.Equal({"手動下單", "S", "C", Code, "120", "3"}, {"下單者O", "買賣O", "買賣權O", "代碼O", "委託價O", "委託量O"}.Select(Function(c) Cell(Row(f, no), c)))
        Dim click = Sub(column As Integer) Run(f, "OrderStatusDataGridView_CellContentClick", Nothing, New DataGridViewCellEventArgs(column, Row(f, no).Index))

        click(1)
        Assert.Equal(3D, M(Of NumericUpDown)(Application.OpenForms.OfType(Of 減量Form)().Single(), "NumericUpDown1").Value)
        Dialog(Of 減量Form)(no, 1)
        Assert.Equal(1, Orders(f)(no).qty)
        Assert.Equal("2", Cell(Row(f, no), "取消量O"))

        click(2)
        Dialog(Of 改價Form)(no, 95.5D)
        Assert.Equal(95.5D, Orders(f)(no).p)
        Assert.Equal("95.5", Cell(Row(f, no), "委託價O"))

        click(0)
        Assert.False(Orders(f).ContainsKey(no))
        Assert.Equal({"", "", "", "3", "刪單成功"}, {"刪O", "量O", "價O", "取消量O", "委託回報O"}.Select(Function(c) Cell(Row(f, no), c)))
        ' A second cancel finds no order: the row says so.
        f.Delete(no, "手動下單")
        Assert.Equal("程式刪單時，找不到這筆委託單號詳細資料", Cell(Row(f, no), "委託回報O"))
        ' A cut order that then fills keeps its cut lots in 取消量 (matched in the sessions only).
        Dim cut As String = SimOrder(f, "S", 3, 120, "R", "手動下單")
        f.改單(cut, True, 1)
        Symbol(Code).買價 = 120
        Run(f, "SimTimer_Tick", Nothing, EventArgs.Empty)
        If InSession Then Pump(Function() Cell(Row(f, cut), "成交量O") = "1", "fill of the cut order")
        Assert.Equal("2", Cell(Row(f, cut), "取消量O"))
        f.Hide()
    End Sub

    Shared Sub Dialog(Of T As Form)(no As String, value As Decimal)
        Dim d As T = Application.OpenForms.OfType(Of T)().Single()
        Assert.Equal(no, M(Of Label)(d, "Label2").Text)
        M(Of NumericUpDown)(d, "NumericUpDown1").Value = value
        M(Of Button)(d, "Button1").PerformClick()
    End Sub

    ''' <summary>
    ''' Real orders, single or combined, go to the broker stand-in; its acknowledgement maps the
    ''' order to its placer and the order, cut, price-change, fill and cancel reports come back into
    ''' the grid.
    ''' </summary>
    <Fact>
    Public Sub RealOrdersReachTheBrokerAndTheirReportsTheGrid()
        Dim f As Form1 = LoggedIn()
        Dim placed = Function(source As String) Rows(f).FirstOrDefault(Function(r) Cell(r, "下單者O") = source)
        f.Order(True, "B", 2, "C", "17000", 1, "R", Code, "手動下單")
        Pump(Function() placed("手動下單") IsNot Nothing, "order report")
        Dim no As String = Cell(placed("手動下單"), "委託書號O")
        Assert.DoesNotContain("test", no)
        Assert.Equal({"刪", Code, "2", "正常"}, {"刪O", "代碼O", "委託量O", "委託回報O"}.Select(Function(c) Cell(Row(f, no), c)))

        f.改單(no, True, 1)
        Pump(Function() Cell(Row(f, no), "取消量O") = "1", "cut report")
        f.改單(no, False, 99999)
        Pump(Function() Cell(Row(f, no), "成交量O") = "1", "fill report")
        Assert.Equal("99999", Cell(Row(f, no), "委託價O"))
        ' A filled order gets no cancel: its buttons go.
        f.Delete(no, "手動下單")
        Assert.Equal({"", "1", "程式刪單時，找不到這筆委託單號詳細資料"}, {"刪O", "取消量O", "委託回報O"}.Select(Function(c) Cell(Row(f, no), c)))

        f.Order(True, "S", 1, "C", "17000", 99999, "R", Code, "刪單測試")
        Pump(Function() placed("刪單測試") IsNot Nothing, "order report")
        Dim rest As String = Cell(placed("刪單測試"), "委託書號O")
        f.Delete(rest, "刪單測試")
        Pump(Function() Cell(Row(f, rest), "委託回報O") = "刪單成功", "cancel report")
        Assert.Equal({"", "1"}, {"刪O", "取消量O"}.Select(Function(c) Cell(Row(f, rest), c)))

        ' A combination in 002's code (two calls bought together) fills as one order.
        f.Order(True, "B", 1, "C", "17000", 99999, "R", Code & ":17100" & Mid(Code, 9), "組合單")
        Pump(Function() placed("組合單") IsNot Nothing AndAlso Cell(placed("組合單"), "成交量O") = "1", "combination fill")

        ' The next login recovers the day's reports into its grid as 回補.
        Dim again As Form1 = LoggedIn()
        Pump(Function() Row(again, rest) IsNot Nothing AndAlso Cell(Row(again, no), "成交量O") = "1", "recovered orders and fill")
        Assert.Equal("回補", Cell(Row(again, no), "下單者O"))
        LogOut(f)
        LogOut(again)
    End Sub

    ''' <summary>
    ''' 虛擬結算 closes each simulated leg at its value at the index.
    ''' </summary>
    <Fact>
    Public Sub SettlementClosesTheSimulatedBookAtTheIndex()
        Dim f As Form1 = Start(New Form1())
        虛擬帳務.我的部位DetailList.Add(New 我的部位Class With {.完整代碼1 = Code, .CP1 = "C", .履約價1 = 17000, .買賣1 = "B", .口數1 = 2, .虛擬成交價1 = 150})
        虛擬帳務.我的部位DetailList.Add(New 我的部位Class With {.完整代碼1 = "TXO17200" & "MNOPQRSTUVWX"(Today.Month - 1) & (Today.Year Mod 10), .CP1 = "P", .履約價1 = 17200, .買賣1 = "S", .口數1 = 1, .虛擬成交價1 = 80})
        f.自算指數 = 17100
        Dim equity As Double = 虛擬帳務.權益數
        Run(f, "Button28_Click", Nothing, EventArgs.Empty)
        ' Call: (100 - 150) x 2 x 50 = -5000; put sold at 80, worth 100: -20 x 50 = -1000.
        Assert.Equal(-6000, 虛擬帳務.平倉損益)
        Assert.Equal(equity + 100 * 2 * 50 - 100 * 50, 虛擬帳務.權益數)
        Assert.Empty(虛擬帳務.我的部位DetailList)
        f.Hide()
    End Sub
End Class
