/*
 * Logs in, builds positions with Filled, then presses query or application buttons and checks the
 * reply grids by column index, often a derived field against the ones it comes from. Query and
 * Applied count the matching log lines before the click and wait for one more, so a reply left
 * from an earlier click doesn't end the wait. Each test trades its own contract month from Ym, so
 * fills from other tests don't land in its rows. The newest log line is Log[0].
 */
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using System.Windows.Forms;
using Xunit;

namespace TradeComExample.Tests
{
    /// <summary>003's account queries, money, combine/split, products and notices through Form1, from the state orders build.</summary>
    public partial class Form1Tests
    {
        /// <summary>
        /// Invariant culture makes grid values such as "31.5" parse the same on any machine.
        /// </summary>
        static decimal D(string s) { return decimal.Parse(s, CultureInfo.InvariantCulture); }
        /// <summary>A contract month this many months from now (each test trades its own).</summary>
        static string Ym(int months) { return DateTime.Now.AddMonths(months).ToString("yyyyMM"); }

        /// <summary>Places a domestic order that fills at once (open: cbOpen index) and returns its order number once its fill is in.</summary>
        string Filled(int market, string symbol, string ym, string side, string qty = "1", int open = 0, string strike = null, string cp = null)
        {
            // open 1 is passed for an order that closes an earlier fill, as the closed P&L test
            // does.
            Ctl<ComboBox>("cbOpen").SelectedIndex = open;
            if (strike != null) Set("tbTStrikePrice", strike);
            if (cp != null) Set("tbTCallPut", cp);
            Ctl<DataGridView>("dgv2010").Rows.Clear();
            // A buy at 99999 or a sell at 0.1 crosses any price, which is how the order fills at
            // once; Order must come back with no message.
            Assert.Null(Order(0, market, symbol, ym, side, side == "B" ? "99999" : "0.1", qty));
            string no = LastNewOrderNo();
            // Waits for this order number in the fill grid, so a query made right after already
            // sees the position.
            Row("dgv2011", 0, "I", 4, no);
            return no;
        }

        /// <summary>Clicks a query button (tab 帳務查詢 on 國內 unless given) and returns the grid once the reply is logged.</summary>
        List<string[]> Query(string button, string dt, string grid, string market = "國內")
        {
            Ctl<ComboBox>("cbMK").Text = market;
            // If the log already holds two "Receive 1616" lines, the wait below ends only at a
            // third.
            int before = Log.Count(l => l.StartsWith("Receive " + dt));
            // No message box may come up, such as the no-permission one.
            Assert.Null(Box(() => Click(button)));
            Until(() => Log.Count(l => l.StartsWith("Receive " + dt)) > before ? "" : null, dt + " reply");
            return Rows(grid);
        }

        /// <summary>Clicks an application button and returns its reply's log line once it is in.</summary>
        string Applied(string button, string code, string reply)
        {
            int before = Log.Count(l => l.StartsWith(reply));
            Click(button);
            // The send line must be the newest log line right after the click, before any reply
            // arrives.
            Assert.Contains(code + ": 已送出", Log[0]);
            return Until(() => Log.Count(l => l.StartsWith(reply)) > before ? Log.First(l => l.StartsWith(reply)) : null, reply);
        }

        [Fact]
        public void PositionSummaryAndDetailComeFromTheFills()
        {
            LoggedIn();
            string ym = Ym(6), no = Filled(0, "TXF", ym, "B", "2");
            string[] sum = Query("btn1616", "1616", "dgv1616").Single(r => r[6] == "TXF" && r[7] == ym);
            Assert.Equal(new[] { Broker, Account, "F", "B", "TWD", "2" }, new[] { sum[0], sum[1], sum[5], sum[10], sum[12], sum[13] });
            // 400 is two TXF lots times the contract size 200 that the catalogue test expects.
            Assert.Equal((D(sum[15]) - D(sum[17])) * 400, D(sum[16]));
            string[] lot = Query("btn1618", "1618", "dgv1618").Single(r => r[13] == no);
            // 368000 is twice the TXF original margin of 184000 that the notice test expects;
            // column 33 is N for a lot that is not part of a spread.
            Assert.Equal(new[] { "TXF", ym, "B", "2", "N", "368000" }, new[] { lot[17], lot[22], lot[18], lot[23], lot[33], lot[27] });
        }

        [Fact]
        public void ClosedPnLAndItsDetailFollowTheFiltersBlankMeaningAll()
        {
            LoggedIn();
            string ym = Ym(9), open = Filled(0, "TXF", ym, "B"), close = Filled(0, "TXF", ym, "S", open: 1);
            Set("txtComid_T", "TXF");
            Set("txtComYM_T", ym);
            string[] sum = Query("btn1614", "1614", "dgv1614").Single();
            string[] pair = Query("btn1624", "1624", "dgv1624").Single();
            Assert.Equal(new[] { close, open, "0", "S", "1" }, new[] { pair[7], pair[11], pair[14], pair[16], pair[22] });
            // One TXF lot, so column 26 is the price difference times 200.
            Assert.Equal((D(pair[24]) - D(pair[25])) * 200, D(pair[26]));
            Assert.Equal(new[] { pair[26], "1", "100" }, new[] { sum[10], sum[14], sum[12] });
            // Column 13 must equal column 10 less columns 11 and 12, where column 12 holds the 100
            // checked above.
            Assert.Equal(D(sum[10]) - D(sum[11]) - D(sum[12]), D(sum[13]));
            Set("txtCP_T", "C");
            // A call/put filter of C matches no futures row, and blank filters then bring the
            // close back.
            Assert.Empty(Query("btn1614", "1614", "dgv1614"));
            foreach (string box in new[] { "txtComid_T", "txtComYM_T", "txtCP_T" }) Set(box, "");
            Assert.Contains(Query("btn1624", "1624", "dgv1624"), r => r[7] == close);
        }

        [Fact]
        public void EquityAndMarginOneRowPerCurrencyMoveWithAnOpening()
        {
            LoggedIn();
            string[] before = Query("btn1626", "1626", "dgv1626").Single(r => r[4] == "TWD");
            Filled(0, "MXF", Ym(7), "B");
            string[] twd = Query("btn1626", "1626", "dgv1626").Single(r => r[4] == "TWD");
            Assert.Equal(new[] { "TWD", "2000000" }, new[] { twd[4], twd[5] });
            // The MXF opening adds 46000 to column 17, a quarter of the TXF 184000, and 25 to
            // column 6.
            Assert.Equal(new[] { 46000m, 25m }, new[] { D(twd[17]) - D(before[17]), D(twd[6]) - D(before[6]) });
            Assert.Equal(D(twd[33]) + D(twd[11]), D(twd[16]));
            Assert.Equal(D(twd[16]) + D(twd[12]) - D(twd[13]), D(twd[45]));
            string[] usd = Query("btn1626", "1626", "dgv1626", "國外").Single(r => r[4] == "USD");
            // 31.5 is the rate that the 1628 exchange in another test uses: TWD 31500 becomes US$
            // 1000.
            Assert.Equal(new[] { "50000", "31.5" }, new[] { usd[5], usd[7] });
        }

        [Fact]
        public void ExpiredOptionsAreExercisedOrInvalidAndTheClosingHistoryListsThem()
        {
            LoggedIn();
            // Market 1 is options; the put sets no strike, so it reuses the 10000 still in the
            // strike box.
            string last = Ym(-1), call = Filled(1, "TXO", last, "B", strike: "10000", cp: "CALL"), put = Filled(1, "TXO", last, "B", cp: "PUT");
            Set("tbsdateb", "20000101");
            Set("tbsdatee", "20991231");
            Set("tbscomid", "TXO");
            string[] done = Query("btnStrikeData", "1643", "dgv1643").Single(r => r[6] == call);
            Assert.Equal(new[] { "TXO", last, "10000", "C", "B", "1" }, new[] { done[10], done[11], done[12], done[13], done[14], done[15] });
            // Column 21 must be column 22 times 50.
            Assert.Equal(D(done[22]) * 50, D(done[21]));
            Ctl<ComboBox>("cbStrikeType").Text = "無效履約";
            // Switching the type to invalid exercise finds the put, with 0 in column 21.
            Assert.Equal("0", Query("btnStrikeData", "1643", "dgv1643").Single(r => r[6] == put)[21]);
            // Blank start date, with today as the end date.
            Set("tbcdateb", "");
            Set("tbcdatee", DateTime.Now.ToString("yyyyMMdd"));
            Assert.Equal("3", Query("btnCoverH", "1645", "dgv1645").Single(r => r[12] == call)[15]);
        }

        [Fact]
        public void LargeAndSmallContractsOffsetOnceThenFail()
        {
            LoggedIn();
            string ym = Ym(12);
            Filled(0, "TXF", ym, "B");
            // Four short MXF lots against one long TXF lot make one set that can be offset at
            // quantity 1.
            Filled(0, "MXF", ym, "S", "4");
            Set("tbTXBrk", Broker);
            Set("tbTXAcct", Account);
            Set("tbTXYM", ym);
            Set("tbTXQty", "1");
            Assert.Null(Box(() => Click("btnReciprocate")));
            WaitFor(Broker + Account + "大小台互抵成功: 大台 1 ,小台 4");
            // Nothing is left to offset, so this click fails, and the month is gone from the
            // position summary.
            Click("btnReciprocate");
            WaitFor(Broker + Account + " 大小台互抵失敗");
            Assert.DoesNotContain(Query("btn1616", "1616", "dgv1616"), r => r[7] == ym);
        }

        [Fact]
        public void ProductCatalogueAnswersEachLookupOnceLoaded()
        {
            int n = Log.Count;
            Click("btnProList");
            // Before login the catalogue button adds no log line.
            Assert.Equal(n, Log.Count);
            LoggedIn();
            // logged clicks and tells whether any line contains the text; first clicks and returns
            // the newest line.
            Func<string, string, bool> logged = (button, text) => { Click(button); return Log.Any(l => l.Contains(text)); };
            Func<string, string> first = button => { Click(button); return Log[0]; };
            Assert.True(logged("btnProList", "TIMEX,TXF,臺股期貨"));
            Assert.True(logged("btnGet1805", "ContractSize=200|"));
            Assert.True(logged("btnProcInfo", "ProductId=TXF|"));
            Assert.Matches("^TXF[A-L][0-9]$", first("btnDList"));
            Assert.Equal("0", first("btnPoint"));
            Assert.True(logged("btnHot", "TIMEX,TXO,臺指選擇權"));
            Assert.True(logged("btnFEX", "ComId=MXFFX|"));
            Assert.True(logged("btnPList", "化學工業"));
            Click("btnskind");
            // Take(2) is compared in newest-first order.
            Assert.Equal(new[] { "CFF1710東聯化學工業|ChemicalOriental Union Chemical", "CEF1722台肥化學工業|ChemicalTaiwan Fertilizer" }, Log.Take(2));
            Set("txtExchange", "SGX");
            Set("txtFComid", "TW");
            Assert.True(logged("btnFList", "SGX,TW,FTSE Taiwan Index"));
            Assert.Matches("^20[0-9]{4}$", first("btnQYm"));
            Assert.Equal("1", first("btnPointF"));
            Assert.True(logged("btnQF", "ComId=TW|"));
            Click("button15");
            // Take(4) lists the newest four lines, so this is the reverse of the order in which
            // they were logged.
            Assert.Equal(new[] { "TIMEX,TXO,臺指選擇權", "TIMEX,EXF,電子期貨", "TIMEX,MXF,小型臺指期貨", "TIMEX,TXF,臺股期貨" }, Log.Take(4));
            Assert.True(logged("button16", "Session=AFTERHOUR"));
            Assert.True(logged("button13", "ComId=TXFE7|"));
        }

        [Fact]
        public void NoticesAreLogged()
        {
            LoggedIn();
            Ctl<ComboBox>("cbNM").Text = "F:期貨";
            Ctl<ComboBox>("cbNK").Text = "E.緊急";
            Click("button1");
            WaitFor("Title=臺股期貨(TXF) 原始保證金 184000 元，維持保證金 141000 元");
            WaitFor("DT=1702|");
        }

        [Fact]
        public void CurrencyExchangeFeesWithdrawalRecordsAndProgress()
        {
            LoggedIn();
            Set("tbExBrokerid", Broker);
            Set("tbExAcctno", Account);
            Set("tbExAmt", "31500");
            Assert.Null(Box(() => Click("btnExCurrency")));
            WaitFor("Receive 1628 Code:0 Msg:TWD 31500 轉 US$ 1000");
            Assert.Equal("1000", Query("btn1626", "1626", "dgv1626").Single(r => r[4] == "US$")[9]);
            Set("txt1631brokerid", Broker);
            Set("txt1631acct", Account);
            Assert.Null(Box(() => Click("button5")));
            // Skip(5) followed by indexes 0 and 4 keeps columns 5 and 9, so the row must read TXF
            // and 50.
            Assert.Equal(new[] { "TXF", "50" }, Until(() => Rows("dgv1631").FirstOrDefault(r => r[5] == "TXF"), "1631 TXF").Skip(5).Where((c, i) => i == 0 || i == 4));
            string[] app = Withdraw("1000");
            Set("tbbrk", Broker);
            Set("tbact", Account);
            Click("button7");
            // The record is matched on column 1 of the withdrawal row, the seq number.
            string[] rec = Until(() => Rows("dgv1635").FirstOrDefault(r => r[1] == app[1]), "1635 record");
            Assert.Equal(new[] { "I", "TWD", "1000", "申請中" }, new[] { rec[2], rec[8], rec[9], rec[11] });
            Set("tb1657brk", Broker);
            Set("tb1657Acct", Account);
            Click("btn1657");
            WaitFor("Seqno=" + app[1] + "|");
        }

        /// <summary>Applies for (or with webId and seqNo cancels) a TWD withdrawal on tab 台外幣互轉&amp;手續費&amp;出金; returns the 1651 row.</summary>
        string[] Withdraw(string amount, string[] cancel = null)
        {
            Set("wborkerid", Broker);
            Set("wacct", Account);
            Set("wamt", amount);
            // rba applies and rbc cancels; a cancel carries the earlier row's columns 0 and 1 as
            // web id and seq number.
            Ctl<RadioButton>(cancel == null ? "rba" : "rbc").Checked = true;
            Set("wwebid", cancel == null ? "" : cancel[0]);
            Set("wseqno", cancel == null ? "" : cancel[1]);
            int before = Rows("dgv1633").Count;
            Assert.Null(Box(() => Click("button6")));
            // Waits for a new row, so the result is this request's reply and not an earlier one.
            return Until(() => Rows("dgv1633").Count > before ? Rows("dgv1633").Last() : null, "1651 row");
        }

        [Fact]
        public void WithdrawalApplyThenCancelReturnsTheMoneyAndCannotCancelTwice()
        {
            LoggedIn();
            Func<decimal> moved = () => D(Query("btn1626", "1626", "dgv1626").Single(r => r[4] == "TWD")[9]);
            decimal start = moved();
            string[] app = Withdraw("5000");
            // Column 7 is 0 when the application is accepted, and the first web id is S1.
            Assert.Equal(new[] { "0", "S1" }, new[] { app[7], app[0] });
            // Applying for 5000 lowers column 9 of the TWD row by 5000, and the cancel puts it
            // back.
            Assert.Equal(start - 5000, moved());
            Assert.Equal("0", Withdraw("1", app)[7]);
            Assert.Equal(start, moved());
            // Comparing Skip(7) with two values means the row ends at column 8: status 2 and its
            // message.
            Assert.Equal(new[] { "2", "查無出金申請" }, Withdraw("1", app).Skip(7));
            // An amount far above what is available gets status 1.
            Assert.Equal(new[] { "1", "可出金額不足" }, Withdraw("999999999").Skip(7));
        }

        [Fact]
        public void SpreadPositionSplitsAndCombinesAgain()
        {
            LoggedIn();
            string ym = Ym(15);
            // With rbMulti set and the second leg filled in first, the sell of the 17000 call goes
            // out with a buy of the 17100 call as one spread.
            Ctl<RadioButton>("rbMulti").Checked = true;
            Set("tbTComym2", ym);
            Set("tbTStrikePrice2", "17100");
            Set("tbTCallPut2", "CALL");
            Set("tbTSide2", "B");
            Filled(1, "TXO", ym, "S", strike: "17000", cp: "CALL");
            string[] spread = Query("btn1618", "1618", "dgv1618").Single(r => r[22] == ym);
            Assert.Equal(new[] { "Y", "17000", "S", "17100", "B" }, new[] { spread[33], spread[21], spread[18], spread[43], spread[40] });
            Set("tb67Brk", Broker);
            Set("tb67acct", Account);
            string[] fields = { "mb67Date1", "tb67Ordno1", "tb67Mno1", "tb67Seq1", "mb67Date2", "tb67Ordno2", "tb67Mno2", "tb67Seq2" };
            // Columns for leg one's date, order number, mno and seq, then the same for leg two.
            int[] cols = { 16, 13, 14, 15, 38, 35, 36, 37 };
            for (int i = 0; i < fields.Length; i++) Set(fields[i], spread[cols[i]]);
            Ctl<ComboBox>("cb67Kind").Text = "1.單筆拆解";
            Assert.Contains("Message=拆解 1 組", Applied("btn1667", "1667 網路拆組申請", "網路拆組申請:"));
            // After the split the month holds two lots, each with N in column 33, so a second
            // split click finds nothing to split.
            Assert.Equal(new[] { "N", "N" }, Query("btn1618", "1618", "dgv1618").Where(r => r[22] == ym).Select(r => r[33]));
            Click("btn1667");
            Assert.Contains("1667 網路拆組申請: 部位無法組拆", Log[0]);
            Ctl<ComboBox>("cb67Kind").Text = "3.單筆組合";
            Assert.Contains("Message=組合 1 組", Applied("btn1667", "1667 網路拆組申請", "網路拆組申請:"));
            Assert.Equal("Y", Query("btn1618", "1618", "dgv1618").Single(r => r[22] == ym)[33]);
        }

        [Fact]
        public void OffsetApplicationsCloseOpposingLotsAndRefuseWhatNamesNoPosition()
        {
            LoggedIn();
            string ym = Ym(16), buy = Filled(0, "TXF", ym, "B"), sell = Filled(0, "TXF", ym, "S");
            List<string[]> lots = Query("btn1618", "1618", "dgv1618").Where(r => r[22] == ym).ToList();
            Assert.Equal(2, lots.Count);
            Set("tb65Brk", Broker);
            Set("tb65acct", Account);
            Set("tb65comid", "TXF");
            Set("tb65ym", ym);
            string[] fields = { "mb65Date1", "tb65Ordno1", "tb65Mno1", "tb65Seq1", "mb65Date2", "tb65Ordno2", "tb65Mno2", "tb65Seq2" };
            // i / 4 picks the first lot for the first four boxes and the second lot for the rest,
            // and i % 4 picks the column: i = 5 sets tb65Ordno2 from lots[1][13].
            for (int i = 0; i < fields.Length; i++) Set(fields[i], lots[i / 4][new[] { 16, 13, 14, 15 }[i % 4]]);
            Assert.Contains("Message=互抵 1 口", Applied("btn1665", "1665 網路指定平倉申請", "網路批次互抵申請:"));
            // Column 14 of the offset sell is 1, where the ordinary close in the closed P&L test
            // shows 0.
            Assert.Equal("1", Query("btn1624", "1624", "dgv1624").Single(r => r[7] == sell)[14]);
            Click("btn1665");
            Assert.Contains("1665 網路指定平倉申請: 查無未平倉部位", Log[0]);

            // A fresh buy and sell for the batch offset, which clears the month entirely.
            Filled(0, "TXF", ym, "B");
            Filled(0, "TXF", ym, "S");
            Set("tb49Brk", Broker);
            Set("tb49acct", Account);
            foreach (string box in new[] { "tb49comid1", "tb49comid2" }) Set(box, "TXF");
            foreach (string box in new[] { "tb49ym1", "tb49ym2" }) Set(box, ym);
            Assert.Contains("Message=互抵 1 口", Applied("btn1649", "1649 批次互抵&指定平倉申請", "網路批次互抵申請:"));
            Assert.DoesNotContain(Query("btn1618", "1618", "dgv1618"), r => r[22] == ym);

            // One more lot for the partial split, then an account number that does not exist.
            Filled(0, "TXF", ym, "B");
            Set("tb69brk", Broker);
            Set("tb69acct", Account);
            Assert.Contains("Message=拆解", Applied("btn1669", "1669 網路部分拆平組申請", "網路拆組申請:"));
            Set("tb69acct", "0000001");
            Click("btn1669");
            Assert.Contains("1669 網路部分拆平組申請: 無此帳號", Log[0]);
        }

        [Fact]
        public void QueriesForAnAccountNotLoggedInAnswerNoPermission()
        {
            // Each button is refused before login, and again after login when its account box
            // names another account.
            string[] buttons = { "btn1616", "btn1618", "btn1614", "btn1624", "btn1626", "btnStrikeData", "btnCoverH", "button5", "button7", "btn1657" };
            foreach (string b in buttons) Assert.Equal("無查詢權限!!!", Box(() => Click(b)));
            LoggedIn();
            foreach (string box in new[] { "txtAcct", "txt1631acct", "tbact", "tb1657Acct" }) Set(box, "0000001");
            foreach (string b in buttons) Assert.Equal("無查詢權限!!!", Box(() => Click(b)));
        }
    }
}
