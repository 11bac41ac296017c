Imports System.Reflection
Imports teldezo

''' <summary>
''' The automatic strategies behind the licence check, on the default Form1 (the window the
''' program runs; Module1's chain lookups read it): the option-chain lookups, the price levels,
''' the order-string builders, and each strategy's decision on a chain the test sets up.
''' </summary>
Public Class StrategyTests
    Const Any As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance
    Shared f As Form1
    Shared ReadOnly Strikes As Integer() = {16800, 16900, 17000, 17100, 17200, 17300, 17400}
    Shared ReadOnly CallBid As Double() = {330, 245, 170, 110, 62, 30, 11}
    Shared ReadOnly PutBid As Double() = {10, 28, 58, 100, 160, 235, 320}

    ''' <summary>
    ''' A chain of seven strikes 16800-17400 (less shift), at the money at 17100 (index 3), asks 2
    ''' above the bids, 500 lots traded each, no positions (no saved book loaded).
    ''' </summary>
    Shared Function Chain(Optional shift As Integer = 0) As Form1
        If f Is Nothing Then
            Dim conf As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "conf")
            Directory.CreateDirectory(Path.Combine(conf, "para"))
            For Each n In {"myoi2.txt", "mysimbill.txt", "myrealbill.txt"}
                File.Delete(Path.Combine(conf, n))
            Next
            Dim forms = Type.GetType("teldezo.My.MyProject, teldezo").GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
            f = StartupTests.StartBehindCheck(CType(forms.GetType().GetProperty("Form1").GetValue(forms), Form1))
        End If
        Dim grid = StartupTests.Member(Of DataGridView)(f, "DataGridView1")
        grid.Rows.Clear()
        f.選擇權履約價ArrayList.Clear()
        Module1.Symbol.Clear()
        For i As Integer = 0 To Strikes.Length - 1
            Dim strike As Integer = Strikes(i) - shift
            Dim row = grid.Rows(grid.Rows.Add())
            row.Cells("履約價").Value = strike.ToString("00000")
            row.Cells("代碼_C").Value = C(strike)
            row.Cells("代碼_P").Value = P(strike)
            f.選擇權履約價ArrayList.Add(strike.ToString("00000"))
            Module1.Symbol(C(strike)) = New myFuturesItems With {.代碼 = C(strike), .買價 = CallBid(i), .賣價 = CallBid(i) + 2, .中價 = CallBid(i) + 1, .成交量 = 500}
            Module1.Symbol(P(strike)) = New myFuturesItems With {.代碼 = P(strike), .買價 = PutBid(i), .賣價 = PutBid(i) + 2, .中價 = PutBid(i) + 1, .成交量 = 500}
        Next
        f.價平履約價index = 3
        Return f
    End Function

    Shared Function C(strike As Integer) As String
        Return "TXO" & strike.ToString("00000") & "L5"
    End Function

    Shared Function P(strike As Integer) As String
        Return "TXO" & strike.ToString("00000") & "X5"
    End Function

    Shared Function Run(name As String, ParamArray args As Object()) As Object
        Return GetType(Form1).GetMethod(name, Any).Invoke(f, args)
    End Function

    ''' <summary>
    ''' Short (MyOI above 0) and long (below 0) positions on the chain.
    ''' </summary>
    Shared Sub Hold(ParamArray held As Object())
        For i As Integer = 0 To held.Length - 1 Step 2
            Module1.Symbol(CStr(held(i))).MyOI = CInt(held(i + 1))
        Next
    End Sub

    ''' <summary>
    ''' Sets tab controls as a user would: NumericUpDown values, CheckBox/RadioButton states, texts.
    ''' </summary>
    Shared Sub Ctl(ParamArray pairs As Object())
        For i As Integer = 0 To pairs.Length - 1 Step 2
            Dim c As Object = StartupTests.Member(Of Object)(f, CStr(pairs(i)))
            If TypeOf c Is NumericUpDown Then
                c.Value = CDec(pairs(i + 1))
            ElseIf TypeOf pairs(i + 1) Is Boolean Then
                c.Checked = pairs(i + 1)
            Else
                c.Text = CStr(pairs(i + 1))
            End If
        Next
    End Sub

    ''' <summary>
    ''' The orders act sends (simulated, so into OrderNo_Dic) as "source bs+qty code @price rif".
    ''' </summary>
    Shared Function Placed(act As Action) As String()
        Dim d = StartupTests.Member(Of Dictionary(Of String, Form1.OrderNoDicClass))(f, "OrderNo_Dic")
        d.Clear()
        act()
        Return d.Values.Select(Function(o) o.Source & " " & o.bs & o.qty & " " & o.symbolCode & " @" & o.p & " " & o.RIF).ToArray()
    End Function

    ''' <summary>
    ''' The chain in simulated trading with 5,000,000 free in the simulated account.
    ''' </summary>
    Shared Function Sim(Optional shift As Integer = 0) As Form1
        Chain(shift)
        StartupTests.Member(Of CheckBox)(f, "SimOrderCheckBox").Checked = True
        f.虛擬checkbox = True
        Module2.虛擬帳務.可動用金額 = 5000000
        Module2.虛擬帳務.權益總值 = 5000000
        Return f
    End Function

    Shared Sub SetField(o As Object, name As String, value As Object)
        o.GetType().GetField(name, Any).SetValue(o, value)
    End Sub

    ''' <summary>
    ''' Points walk in from the far out-of-the-money end; 檔位 counts from the at-the-money strike and
    ''' stops at the chain's ends; held strikes are found from in the money out, by side and range.
    ''' </summary>
    <Fact>
    Public Sub LookupsWalkTheChain()
        Chain()
        Assert.Equal(C(17200), Module1.FindAboveOP("C", 50))
        Assert.Equal(P(17000), Module1.FindAboveOP("P", 50))
        Assert.Equal("", Module1.FindAboveOP("C", 1000))
        Assert.Equal(C(17200), Module1.FindBelowOP("C", 100))
        Assert.Equal("", Module1.FindBelowOP("P", 5))
        Assert.Equal("5,17300," & C(17300), Module1.Find價內外OP("C", "價外2檔"))
        Assert.Equal("1,16900," & P(16900), Module1.Find價內外OP("P", "價外2檔"))
        Assert.Equal("5,17300," & P(17300), Module1.Find價內外OP("P", "價內2檔"))
        Assert.Equal("0,16800," & C(16800), Module1.Find價內外OP("C", "價內4檔"))
        Assert.Equal("3,17100," & P(17100), Module1.Find價內外OP("P", "價平"))

        Hold(C(16900), -1, C(17000), 2, C(17200), 3, P(16800), 5, P(16900), -2, P(17000), 1)
        Assert.Equal(C(17000) & ",2", Run("Find最價內OP有部位", "C", "空"))
        Assert.Equal(C(16900) & ",-1", Run("Find最價內OP有部位", "C", "多"))
        Assert.Equal(P(17000) & ",1", Run("Find最價內OP有部位", "P", "空"))
        Assert.Equal(C(17200) & ",3", Run("Find最價內OP有部位指定範圍", "C", "", 3, 6, -99999.0, 99999.0))
        Assert.Equal("", Run("Find最價內OP有部位指定範圍", "C", "", 3, 6, 0.0, 50.0))
        Assert.Equal(P(16900) & ",-2", Run("Find最價內OP有部位指定範圍", "P", "", 0, 2, 20.0, 50.0))
        Assert.Equal({C(17000) & ",2,170,2", C(17200) & ",3,62,4", P(17000) & ",1,58,2", P(16900) & ",-2,28,1"},
                     CType(Run("Find先空後多價內到價外OP有部位", 20.0, 200.0), ArrayList).Cast(Of String)())
        Assert.Equal(C(17200), Run("最價外庫存", "C"))
        Assert.Equal(P(16800), Run("最價外庫存", "P"))
    End Sub

    ''' <summary>
    ''' Each named level from bid 62 and ask 65 (tick 1) for a buy and a sell, then in 0.1
    ''' ticks; 0.1 at least; 0 for a code with no quote.
    ''' </summary>
    <Fact>
    Public Sub PriceLevels()
        Chain()
        Module1.Symbol(C(17200)).賣價 = 65
        Dim levels = {"立即成交價", "中間偏易價", "中間偏難價", "不二價", "加重二價"}
        Assert.Equal({65.0, 64, 63, 62, 67}, levels.Select(Function(l) Module1.CheckOPOrderPrice("B", C(17200), l)))
        Assert.Equal({62.0, 63, 64, 65, 60}, levels.Select(Function(l) Module1.CheckOPOrderPrice("S", C(17200), l)))
        ' Bid 9.3, ask 9.8: tick 0.1.
        Module1.Symbol(C(17400)).買價 = 9.3
        Module1.Symbol(C(17400)).賣價 = 9.8
        Assert.Equal({9.6, 9.5, 9.0}, {Module1.CheckOPOrderPrice("B", C(17400), "中間偏易價"), Module1.CheckOPOrderPrice("S", C(17400), "中間偏易價"), Module1.CheckOPOrderPrice("S", C(17400), "加重三價")})
        Module1.Symbol(C(17400)).買價 = 0.3
        Assert.Equal(0.1, Module1.CheckOPOrderPrice("S", C(17400), "加重六價"))
        Assert.Equal(0.0, Module1.CheckOPOrderPrice("B", "TXO99999L5", "立即成交價"))
    End Sub

    ''' <summary>
    ''' BSOP: the second leg counts from the first leg's 檔位; a new sell moves in until its bid
    ''' reaches 新賣點數小, or with 智能移檔 to the nearest strike in range that is not short too
    ''' many; 優先平價內 closes the deepest in-the-money position held against it; a thin strike gives
    ''' way inward; moves are noted in field 14; a combination goes IOC.
    ''' </summary>
    <Fact>
    Public Sub BSOPBuildsBothLegs()
        Chain()
        Dim bsop = Function(op1 As String, n1 As Integer, pos1 As String, op2 As String, pos2 As String, 平 As Boolean, 智能 As Boolean, a As Decimal, b As Decimal, cc As Decimal, d As Decimal, 新賣 As Decimal, 複合 As Boolean) _
            CStr(Run("BSOP", op1, n1, pos1, "立即成交價", op2, 1, pos2, "不二價", 平, 智能, a, b, cc, d, 0D, 新賣, 複合))
        Assert.Equal("B,2,C,17200,64,R," & C(17200) & ",S,1,C,17400,13,R," & C(17400),
                     bsop("BUY CALL", 2, "價外1檔", "SELL CALL", "往價外2檔", False, False, 0, 0, 0, 0, 0, False))
        ' SELL PUT at 16900 (bid 28) moves in to 17000 (58); BUY PUT two steps further in: 17200.
        Dim s = bsop("SELL PUT", 1, "價外2檔", "BUY PUT", "往價內3檔", False, False, 0, 0, 0, 0, 50, True).Split(","c)
        Assert.Equal({"S", "P", "17000", "58", "I", P(17000), "B", "P", "17200", "I", P(17200)}, {s(0), s(2), s(3), s(4), s(5), s(6), s(7), s(9), s(10), s(12), s(13)})
        Assert.Contains("移檔" & P(16900) & "→" & P(17000), s(14))
        ' 智能移檔 100-200: SELL CALL at 17400 goes to 17100 (110) unless it is short 3 there: then 17000 (170).
        Assert.Equal(C(17100), bsop("SELL CALL", 1, "價外3檔", "BUY PUT", "與主側同檔位", False, True, 100, 200, 3, 0, 0, False).Split(","c)(6))
        Hold(C(17100), 3)
        Assert.Equal(C(17000), bsop("SELL CALL", 1, "價外3檔", "BUY PUT", "與主側同檔位", False, True, 100, 200, 3, 0, 0, False).Split(","c)(6))
        ' Out of range everywhere: one step in, 17300.
        Assert.Equal(C(17300), bsop("SELL CALL", 1, "價外3檔", "BUY PUT", "與主側同檔位", False, True, 900, 999, 3, 0, 0, False).Split(","c)(6))
        ' 優先平價內: BUY CALL buys back the deepest short call (17000 short 2 before 17100 short 3), 2 lots.
        Hold(C(17000), 2)
        Assert.Equal("B,2,C,17000,172,R," & C(17000), String.Join(",", bsop("BUY CALL", 5, "價外1檔", "BUY PUT", "與主側同檔位", True, False, 0, 0, 0, 0, 0, False).Split(","c).Take(7)))
        ' 17300 traded 50 lots, below 100: the BUY CALL goes to 17200.
        Module1.Symbol(C(17300)).成交量 = 50
        Assert.Equal(C(17200), bsop("BUY CALL", 1, "價外2檔", "BUY PUT", "與主側同檔位", False, False, 0, 0, 0, 100, 0, False).Split(","c)(6))
    End Sub

    ''' <summary>
    ''' A combination on one side is "leg1:leg2" at the sum, a spread "prefix strike1/strike2 month"
    ''' on leg 2's side at leg 2 less leg 1; M1 steps from a code, M2 prices a code, CP1 is one BSOP leg.
    ''' </summary>
    <Fact>
    Public Sub OtherBuilders()
        Chain()
        Assert.Equal("S,1,C,17200,-51,I,TXO17200/17400L5", Module1.BSOP_COMBO("B,1,C,17200,64,I," & C(17200) & ",S,1,C,17400,13,I," & C(17400)))
        Assert.Equal("S,1,P,17000,120,I,TXO17000X5:17200L5", Module1.BSOP_COMBO("S,1,P,17000,58,I," & P(17000) & ",S,1,C,17200,62,I," & C(17200)))
        Assert.Equal("B,3,C,17300,32,R," & C(17300), Run("BSOP_M1", C(17200), "往價外1檔", "B", 3, "立即成交價"))
        Assert.Equal("B,1,P,16800,12,R," & P(16800), Run("BSOP_M1", P(17000), "往價外2檔", "B", 1, "立即成交價"))
        Assert.Equal("B,1,P,16900,28,R," & P(16900), Run("BSOP_M2", P(16900), "B", 1, "不二價"))
        Assert.Equal("S,2,C,17100,110,R," & C(17100), Run("BSOP_CP1", "S", "C", "價外1檔", "立即成交價", 2, 100, False, False, 0, 0, 0, 0))
    End Sub

    ''' <summary>
    ''' Call總點數管控 (全階段): the call points above 大於1 buy the call one out and sell the one two
    ''' further; as a combination both go as one IOC spread on the sell side.
    ''' </summary>
    <Fact>
    Public Sub CallTotalPointsOrdersBothLegsOrTheSpread()
        Sim()
        Ctl("Call總點數全階段RadioButton", True, "Call總點數保證金不足CheckBox", False, "Call總點數點數小移檔RadioButton", True, "Call總點數新賣點數小NumericUpDown", 0, "Call總點數智能dNumericUpDown", 0,
            "Call總點數大於1點數NumericUpDown", 100, "Call總點數大於2點數NumericUpDown", 9999, "Call總點數小於1點數NumericUpDown", 0, "Call總點數小於2點數NumericUpDown", 0,
            "Call總點數大於1秒數NumericUpDown", 0, "Call總點數大於1操作ComboBox", "BUY CALL", "Call總點數大於1口數NumericUpDown", 1, "Call總點數大於1檔位ComboBox", "價外1檔",
            "Call總點數大於1價位ComboBox", "立即成交價", "Call總點數大於1操作2ComboBox", "SELL CALL", "Call總點數大於1口數2NumericUpDown", 1, "Call總點數大於1檔位2ComboBox", "往價外2檔",
            "Call總點數大於1價位2ComboBox", "不二價", "Call總點數大於1複合單CheckBox", False, "Call總點數大於1優先平價內CheckBox", False)
        f.Call總點數參數Save("")
        Assert.Equal({"Call總點數管控_大1a B1 " & C(17200) & " @64 R", "Call總點數管控_大1b S1 " & C(17400) & " @13 R"}, Placed(Sub() f.Call總點數管控sub(150)))
        Ctl("Call總點數大於1複合單CheckBox", True)
        f.Call總點數參數Save("")
        Assert.Equal({"Call總點數管控_大1ab S1 TXO17200/17400L5 @-53 I"}, Placed(Sub() f.Call總點數管控sub(150)))
    End Sub

    ''' <summary>
    ''' Put總點數管控: put points below 小於1 sell the put two out, moved in to 17000 whose bid
    ''' reaches 新賣點數小 50.
    ''' </summary>
    <Fact>
    Public Sub PutTotalPointsSellsWhereTheBidIsEnough()
        Sim()
        Ctl("Put總點數全階段RadioButton", True, "Put總點數保證金不足CheckBox", False, "Put總點數點數小移檔RadioButton", True, "Put總點數新賣點數小NumericUpDown", 50, "Put總點數智能dNumericUpDown", 0,
            "Put總點數大於1點數NumericUpDown", 9999, "Put總點數大於2點數NumericUpDown", 9999, "Put總點數小於1點數NumericUpDown", 200, "Put總點數小於2點數NumericUpDown", 0,
            "Put總點數小於1秒數NumericUpDown", 0, "Put總點數小於1操作ComboBox", "SELL PUT", "Put總點數小於1口數NumericUpDown", 2, "Put總點數小於1檔位ComboBox", "價外2檔",
            "Put總點數小於1價位ComboBox", "立即成交價", "Put總點數小於1口數2NumericUpDown", 0, "Put總點數小於1複合單CheckBox", False, "Put總點數小於1優先平價內CheckBox", False)
        f.Put總點數參數Save("")
        Assert.Equal({"Put總點數管控_小1a S2 " & P(17000) & " @58 R"}, Placed(Sub() f.Put總點數管控sub(150)))
    End Sub

    ''' <summary>
    ''' 保證金回收 (just after a combine, margin short): buys the call one step out from the
    ''' farthest whose bid is above 50.
    ''' </summary>
    <Fact>
    Public Sub MarginRecycleBuysFarOut()
        Sim()
        Module2.虛擬帳務.可動用金額 = 50000
        SetField(f, "最後組拆時間", Now)
        SetField(f, "組拆後查帳務後尚未成交", True)
        For Each s In {"Call大2", "Call大3", "Put大1", "Put大2", "Put大3"}
            Ctl("保證金回收" & s & "CheckBox", False)
        Next
        Ctl("保證金回收智能下單CheckBox", False, "保證金回收Call大1CheckBox", True, "保證金回收Call大1點數NumericUpDown", 50, "保證金回收Call大1檔位ComboBox", "往價外1檔",
            "保證金回收Call大1價位ComboBox", "立即成交價", "保證金回收Call大1口數NumericUpDown", 1, "保證金回收Call大1秒數NumericUpDown", 0, "保證金回收不下總量低於NumericUpDown", 1,
            "保證金回收餘額低於RadioButton", True, "保證金回收餘額低於NumericUpDown", 100000, "保證金回收停買CallCheckBox", False)
        f.保證金回收參數Save("")
        Assert.Equal({"保證金回收_Call大1 B1 " & C(17300) & " @32 R"}, Placed(Sub() f.保證金回收sub(5, 0, 5, 0)))
    End Sub

    ''' <summary>
    ''' 保證金回收2: buys the put at its 檔位.
    ''' </summary>
    <Fact>
    Public Sub MarginRecycle2BuysAtItsStrike()
        Sim()
        Module2.虛擬帳務.可動用金額 = 50000
        SetField(f, "最後組拆時間", Now)
        SetField(f, "組拆後查帳務後尚未成交", True)
        Ctl("保證金回收2智能下單CheckBox", False, "保證金回收2Call尋找CheckBox", False, "保證金回收2Put尋找CheckBox", True, "保證金回收2Put尋找檔位ComboBox", "價外2檔",
            "保證金回收2Put尋找價位ComboBox", "中間偏易價", "保證金回收2Put尋找口數NumericUpDown", 3, "保證金回收2Put尋找秒數NumericUpDown", 1, "保證金回收2不下總量低於NumericUpDown", 1,
            "保證金回收2餘額低於RadioButton", True, "保證金回收2餘額低於NumericUpDown", 100000, "保證金回收2停買PutCheckBox", False)
        f.保證金回收2參數Save("")
        Assert.Equal({"保證金回收2_Put尋找 B3 " & P(16900) & " @29 R"}, Placed(Sub() f.保證金回收2sub(5, 0, 5, 0)))
    End Sub

    ''' <summary>
    ''' C/P比值平衡法 (全階段): a call share below band 1 sells a call and buys a put; with AI智能, a
    ''' call share above it sells a put and buys a call, lots in the ratio of their counts.
    ''' </summary>
    <Fact>
    Public Sub CallPutRatioSellsCallsAndBuysPutsBelowTheBand()
        Sim()
        Ctl("CP比值平衡法全階段RadioButton", True, "CP比值平衡法口數失衡CheckBox", False, "CP比值平衡法保證金不足錢RadioButton", True, "CP比值平衡法保證金不足錢NumericUpDown", 0,
            "CP比值平衡法下單間距秒數NumericUpDown", 10, "CP比值平衡法新賣點數小NumericUpDown", 1, "CP比值平衡法不下總量低於NumericUpDown", 0, "CP比值平衡法智能移檔RadioButton", False,
            "CP比值平衡法不介於1下限NumericUpDown", 0.4, "CP比值平衡法不介於1上限NumericUpDown", 0.6, "CP比值平衡法不介於1檔位aComboBox", "價外1檔", "CP比值平衡法不介於1價位aComboBox", "立即成交價",
            "CP比值平衡法不介於1口數aNumericUpDown", 1, "CP比值平衡法不介於1檔位bComboBox", "價外2檔", "CP比值平衡法不介於1價位bComboBox", "立即成交價", "CP比值平衡法不介於1口數bNumericUpDown", 1,
            "CP比值平衡法不介於1優先平價內CheckBox", False, "CP比值平衡法不介於2下限NumericUpDown", 0, "CP比值平衡法不介於2上限NumericUpDown", 1, "CP比值平衡法不介於3下限NumericUpDown", 0, "CP比值平衡法不介於3上限NumericUpDown", 1)
        f.CP比值平衡法參數Save("")
        StartupTests.Member(Of Object)(f, "CP比值平衡法").委託時間_不介於1 = Now.AddSeconds(-11)
        Assert.Equal({"CP比值平衡法_不介於1 S1 " & C(17200) & " @62 R", "CP比值平衡法_不介於1 B1 " & P(16900) & " @30 R"}, Placed(Sub() f.CP比值平衡法sub(0.3D, 100, 200)))
        ' AI智能 above band 1: the 200 points to add to puts and take off calls split 1:3 between the
        ' sold put (mid 59, 1 lot) and the bought call (mid 31, 5 lots).
        Ctl("CP比值平衡法AI智能RadioButton", True, "CP比值平衡法AI智能下限NumericUpDown", 0.4, "CP比值平衡法AI智能上限NumericUpDown", 0.5, "CP比值平衡法不介於1口數bNumericUpDown", 3)
        f.CP比值平衡法參數Save("")
        StartupTests.Member(Of Object)(f, "CP比值平衡法").委託時間_不介於1 = Now.AddSeconds(-11)
        Assert.Equal({"CP比值平衡法_不介於1 S1 " & P(17000) & " @58 R", "CP比值平衡法_不介於1 B5 " & C(17300) & " @32 R"}, Placed(Sub() f.CP比值平衡法sub(0.75D, 300, 100)))
    End Sub

    ''' <summary>
    ''' 雙賣建倉 (立即啟動): the side with fewer points sells its least-held strike between the bounds;
    ''' its timer cancels the order once stale (in a session); with one bound unresolved the other
    ''' alone is used; 立即啟動 with the switch on turns the other strategies off.
    ''' </summary>
    <Fact>
    Public Sub BothSellOpenSellsTheLeastHeldAndCancelsAndClosesTheOthers()
        Sim()
        Ctl("雙賣建倉總開關CheckBox", False, "雙賣建倉下限點數RadioButton", True, "雙賣建倉下限點數NumericUpDown", 20, "雙賣建倉上限點數RadioButton", True, "雙賣建倉上限點數NumericUpDown", 150,
            "雙賣建倉口數NumericUpDown", 2, "雙賣建倉秒數NumericUpDown", 5, "雙賣建倉價位ComboBox", "立即成交價", "雙賣建倉保證金不足CheckBox", False, "雙賣建倉點數均高CheckBox", False,
            "雙賣建倉定時啟動1CheckBox", False, "雙賣建倉定時啟動2CheckBox", False, "雙賣建倉定時啟動3CheckBox", False, "雙賣建倉時間價值大於CheckBox", False, "雙賣建倉時間價值小於CheckBox", False,
            "雙賣建倉立即啟動CheckBox", True)
        f.雙賣建倉參數Save("")
        Hold(C(17300), 1)
        Dim state As Object = StartupTests.Member(Of Object)(f, "雙賣建倉")
        state.委託時間 = Now.AddSeconds(-10)
        Assert.Equal({"雙賣建倉 S2 " & C(17200) & " @62 R"}, Placed(Sub() f.雙賣建倉sub(100, 200)))

        Dim orders = StartupTests.Member(Of Dictionary(Of String, Form1.OrderNoDicClass))(f, "OrderNo_Dic")
        Dim no As String = orders.Keys.Single()
        ReportingTests.WaitFor(Function() StartupTests.Member(Of DataGridView)(f, "OrderStatusDataGridView").Rows.Cast(Of DataGridViewRow)().Any(Function(r) "" & r.Cells("委託書號O").Value = no), 10)
        state.委託時間 = Now.AddSeconds(-10)
        Run("雙賣建倉Timer_Tick", Nothing, EventArgs.Empty)
        Dim t As TimeSpan = Now.TimeOfDay
        Assert.Equal(t >= New TimeSpan(8, 45, 0) AndAlso t <= New TimeSpan(13, 45, 0) OrElse t >= New TimeSpan(15, 0, 0) OrElse t <= New TimeSpan(5, 0, 0), Not orders.ContainsKey(no))

        ' A lower bound above every bid leaves the upper bound alone, and its strike is sold.
        Ctl("雙賣建倉下限點數NumericUpDown", 400)
        f.雙賣建倉參數Save("")
        state.委託時間 = Now.AddSeconds(-10)
        Assert.Equal({"雙賣建倉 S2 " & C(17100) & " @110 R"}, Placed(Sub() f.雙賣建倉sub(100, 200)))

        Ctl("Call總點數管控總開關CheckBox", True)
        f.Call總點數參數Save("")
        Ctl("雙賣建倉總開關CheckBox", True, "雙賣建倉立即啟動CheckBox", False)
        f.雙賣建倉參數Save("")
        Ctl("雙賣建倉立即啟動CheckBox", True)
        Assert.False(StartupTests.Member(Of CheckBox)(f, "Call總點數管控總開關CheckBox").Checked)
        Ctl("雙賣建倉總開關CheckBox", False, "雙賣建倉立即啟動CheckBox", False)
        f.雙賣建倉參數Save("")
    End Sub

    ''' <summary>
    ''' 雙買建倉: the side with more points buys back its most-held strike between the bounds.
    ''' </summary>
    <Fact>
    Public Sub BothBuyOpenBuysTheMostHeld()
        Sim()
        Ctl("雙買建倉下限點數RadioButton", True, "雙買建倉下限點數NumericUpDown", 20, "雙買建倉上限點數RadioButton", True, "雙買建倉上限點數NumericUpDown", 150,
            "雙買建倉口數NumericUpDown", 1, "雙買建倉秒數NumericUpDown", 3, "雙買建倉價位ComboBox", "立即成交價", "雙買建倉點數均低CheckBox", False, "雙買建倉優先平倉價內CheckBox", False,
            "雙買建倉定時啟動1CheckBox", False, "雙買建倉定時啟動2CheckBox", False, "雙買建倉定時啟動3CheckBox", False, "雙買建倉立即啟動CheckBox", True)
        f.雙買建倉參數Save("")
        Hold(C(17200), 3)
        StartupTests.Member(Of Object)(f, "雙買建倉").委託時間 = Now.AddSeconds(-10)
        Assert.Equal({"雙買建倉 B1 " & C(17200) & " @64 R"}, Placed(Sub() f.雙買建倉sub(200, 100)))
        ' Strikes below 10000 keep their five-character codes.
        Sim(10000)
        Hold(C(7200), 3)
        StartupTests.Member(Of Object)(f, "雙買建倉").委託時間 = Now.AddSeconds(-10)
        Assert.Equal({"雙買建倉 B1 " & C(7200) & " @64 R"}, Placed(Sub() f.雙買建倉sub(200, 100)))
        Ctl("雙買建倉立即啟動CheckBox", False)
    End Sub

    ''' <summary>
    ''' 穩步清倉: with more call points, the deepest short call (its bid above the long put's) is
    ''' bought back, 口數 at a time.
    ''' </summary>
    <Fact>
    Public Sub SteadilyCloseBuysBackTheDeepestShortCall()
        Sim()
        Ctl("穩步清倉價位ComboBox", "立即成交價", "穩步清倉口數NumericUpDown", 1, "穩步清倉秒數NumericUpDown", 10, "穩步清倉不處理CheckBox", False, "穩步清倉點數均低CheckBox", False,
            "穩步清倉定時啟動1CheckBox", False, "穩步清倉定時啟動2CheckBox", False, "穩步清倉定時啟動3CheckBox", False, "穩步清倉獲利率停止CheckBox", False,
            "穩步清倉時間價值大於CheckBox", False, "穩步清倉時間價值小於CheckBox", False, "穩步清倉立即啟動CheckBox", True)
        f.穩步清倉參數Save("")
        Hold(C(17000), 2, P(16900), -2)
        StartupTests.Member(Of Object)(f, "穩步清倉").委託時間 = Now.AddSeconds(-20)
        Assert.Equal({"穩步清倉 B1 " & C(17000) & " @172 R"}, Placed(Sub() f.穩步清倉sub(200, 100)))
        Ctl("穩步清倉立即啟動CheckBox", False)
    End Sub

    ''' <summary>
    ''' 指定清倉1 over the whole chain: of the deepest held call and put, the dearer is closed.
    ''' </summary>
    <Fact>
    Public Sub SpecifyCloseClosesTheDearerLeg()
        Sim()
        Ctl("指定清倉1價位ComboBox", "立即成交價", "指定清倉1口數NumericUpDown", 1, "指定清倉1秒數NumericUpDown", 3, "指定清倉1下限檔位RadioButton", True, "指定清倉1下限檔位ComboBox", "價內4檔",
            "指定清倉1上限檔位RadioButton", True, "指定清倉1上限檔位ComboBox", "價外4檔", "指定清倉1庫存BSComboBox", "全部庫存", "指定清倉1庫存CPComboBox", "CALL/PUT全部",
            "指定清倉1定時啟動1CheckBox", False, "指定清倉1定時啟動2CheckBox", False, "指定清倉1定時啟動3CheckBox", False, "指定清倉1立即啟動CheckBox", True)
        f.指定清倉參數Save("", False, 1)
        Hold(C(17200), 3, P(17000), 1)
        StartupTests.Member(Of Object)(f, "指定清倉1").委託時間 = Now.AddSeconds(-10)
        Assert.Equal({"指定清倉1 B1 " & C(17200) & " @64 R"}, Placed(Sub() f.指定清倉sub(100, 100, 1)))
        Ctl("指定清倉1立即啟動CheckBox", False)
    End Sub

    ''' <summary>
    ''' 閃電清倉 between bid 20 and 200: every held leg in range, shorts first, each up to 口數.
    ''' </summary>
    <Fact>
    Public Sub LightningCloseClosesEveryLegInRange()
        Sim()
        Ctl("閃電清倉價位ComboBox", "立即成交價", "閃電清倉口數NumericUpDown", 5, "閃電清倉秒數NumericUpDown", 3, "閃電清倉下限點數RadioButton", True, "閃電清倉下限點數NumericUpDown", 20,
            "閃電清倉上限點數RadioButton", True, "閃電清倉上限點數NumericUpDown", 200, "閃電清倉庫存BSComboBox", "全部庫存", "閃電清倉庫存CPComboBox", "CALL/PUT全部", "閃電清倉AI智能CheckBox", False,
            "閃電清倉定時啟動1CheckBox", False, "閃電清倉定時啟動2CheckBox", False, "閃電清倉定時啟動3CheckBox", False, "閃電清倉立即啟動CheckBox", True)
        f.閃電清倉參數Save("")
        Hold(C(17000), 2, C(16900), -1, P(16900), -2, P(17000), 1)
        StartupTests.Member(Of Object)(f, "閃電清倉").委託時間 = Now.AddSeconds(-10)
        Assert.Equal({"閃電清倉 B2 " & C(17000) & " @172 R", "閃電清倉 B1 " & P(17000) & " @60 R", "閃電清倉 S2 " & P(16900) & " @28 R"}, Placed(Sub() f.閃電清倉sub(0.5D)))
        Ctl("閃電清倉立即啟動CheckBox", False)
    End Sub

    ''' <summary>
    ''' 花式下單 and 花式下單2: a running row orders its strike, or its 檔位, on the timer.
    ''' </summary>
    <Fact>
    Public Sub FlowerOrdersPlaceTheirRunningRows()
        Sim()
        For Each n In {"花式下單", "花式下單2"}
            Dim o As Object = CallByName(f, n, CallType.Get)
            o.買賣權CBList(0).Text = If(n = "花式下單", "CALL", "PUT")
            o.買賣CBList(0).Text = If(n = "花式下單", "BUY", "SELL")
            o.價位CBList(0).Text = "立即成交價"
            o.口數NumUpDownList(0).Value = 1
            o.間隔秒NumUpDownList(0).Value = 1
            o.下單次數NumUpDownList(0).Value = 1
            o.保證金NumUpDownList(0).Value = 0
            If n = "花式下單" Then
                o.履約價CBList(0).Items.Add("17200")
                o.履約價CBList(0).Text = "17200"
            Else
                o.檔位CBList(0).Text = "價外1檔"
            End If
            Ctl(n & "總開關CheckBox", True)
            CallByName(f, n & "參數Save", CallType.Method, "", False)
            If o.狀態ButtonList(0).Text <> "執行中" Then Run(n & "狀態1Button_Click", o.狀態ButtonList(0), EventArgs.Empty)
        Next
        Assert.Equal({"花式下單-0 B1 " & C(17200) & " @64 R"}, Placed(Sub() Run("花式下單Timer_Tick", Nothing, EventArgs.Empty)))
        Assert.Equal({"花式下單2-0 S1 " & P(17000) & " @58 R"}, Placed(Sub() Run("花式下單2Timer_Tick", Nothing, EventArgs.Empty)))
    End Sub

    ''' <summary>
    ''' 加碼策略 (C above 振幅) and 減碼策略 (C below it): each row orders its 檔位.
    ''' </summary>
    <Fact>
    Public Sub RaiseAndTrimOrderTheirRows()
        Sim()
        For Each n In {"加碼策略", "減碼策略"}
            Dim o As Object = CallByName(f, n, CallType.Get)
            For i As Integer = 1 To 9
                o.下單次數NumUpDownList(i).Value = 0
            Next
            o.買賣權CBList(0).Text = If(n = "加碼策略", "PUT", "CALL")
            o.檔位CBList(0).Text = If(n = "加碼策略", "價外1檔", "價外2檔")
            o.買賣CBList(0).Text = If(n = "加碼策略", "SELL", "BUY")
            o.價位CBList(0).Text = "立即成交價"
            o.口數NumUpDownList(0).Value = 2
            o.間隔秒NumUpDownList(0).Value = 1
            o.下單次數NumUpDownList(0).Value = 1
            o.保證金NumUpDownList(0).Value = 0
            Ctl(n & "總開關CheckBox", True, n & "振幅NumericUpDown", 5, n & "C值TextBox", If(n = "加碼策略", "10", "1"))
            CallByName(f, n & "參數Save", CallType.Method, "", False)
        Next
        Assert.Equal({"加碼策略-0 S2 " & P(17000) & " @58 R"}, Placed(Sub() f.加碼策略sub()))
        Assert.Equal({"減碼策略-0 B2 " & C(17300) & " @32 R"}, Placed(Sub() f.減碼策略sub()))
    End Sub

    ''' <summary>
    ''' 加碼策略2 sells like 雙賣建倉, 減碼策略2 buys back like 穩步清倉.
    ''' </summary>
    <Fact>
    Public Sub RaiseAndTrim2SellAndBuyBack()
        Sim()
        For Each n In {"加碼策略2", "減碼策略2"}
            Ctl(n & "總開關CheckBox", True, n & "振幅NumericUpDown", 5, n & "C值TextBox", If(n = "加碼策略2", "10", "1"), n & "價位ComboBox", "立即成交價", n & "口數NumericUpDown", 1,
                n & "秒數NumericUpDown", 3)
        Next
        Ctl("加碼策略2下限點數RadioButton", True, "加碼策略2下限點數NumericUpDown", 20, "加碼策略2上限點數RadioButton", True, "加碼策略2上限點數NumericUpDown", 150,
            "加碼策略2保證金不足CheckBox", False, "加碼策略2點數均高CheckBox", False, "減碼策略2點數均低CheckBox", False, "減碼策略2不處理CheckBox", False)
        f.加碼策略2參數Save("")
        f.減碼策略2參數Save("")
        Assert.Equal({"加碼策略2 S1 " & C(17300) & " @30 R"}, Placed(Sub() f.加碼策略2sub(100, 200)))
        Sim(10000)
        StartupTests.Member(Of Object)(f, "加碼策略2").委託時間 = Now.AddSeconds(-10)
        Assert.Equal({"加碼策略2 S1 " & C(7300) & " @30 R"}, Placed(Sub() f.加碼策略2sub(100, 200)))
        Sim()
        Hold(C(17000), 2)
        Assert.Equal({"減碼策略2 B1 " & C(17000) & " @172 R"}, Placed(Sub() f.減碼策略2sub(200, 100)))
    End Sub
End Class
