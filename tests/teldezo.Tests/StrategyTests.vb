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
    ''' A chain of seven strikes 16800-17400, at the money at 17100 (index 3), asks 2 above the bids,
    ''' 500 lots traded each, no positions.
    ''' </summary>
    Shared Function Chain() As Form1
        If f Is Nothing Then
            Directory.CreateDirectory(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "conf", "para"))
            Dim forms = Type.GetType("teldezo.My.MyProject, teldezo").GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
            f = StartupTests.StartBehindCheck(CType(forms.GetType().GetProperty("Form1").GetValue(forms), Form1))
        End If
        Dim grid = StartupTests.Member(Of DataGridView)(f, "DataGridView1")
        grid.Rows.Clear()
        f.選擇權履約價ArrayList.Clear()
        Module1.Symbol.Clear()
        For i As Integer = 0 To Strikes.Length - 1
            Dim row = grid.Rows(grid.Rows.Add())
            row.Cells("履約價").Value = Strikes(i).ToString("00000")
            row.Cells("代碼_C").Value = C(Strikes(i))
            row.Cells("代碼_P").Value = P(Strikes(i))
            f.選擇權履約價ArrayList.Add(Strikes(i).ToString("00000"))
            Module1.Symbol(C(Strikes(i))) = New myFuturesItems With {.代碼 = C(Strikes(i)), .買價 = CallBid(i), .賣價 = CallBid(i) + 2, .中價 = CallBid(i) + 1, .成交量 = 500}
            Module1.Symbol(P(Strikes(i))) = New myFuturesItems With {.代碼 = P(Strikes(i)), .買價 = PutBid(i), .賣價 = PutBid(i) + 2, .中價 = PutBid(i) + 1, .成交量 = 500}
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
End Class
