/*
 * Drives a live Form1 through reflection under xUnit: each test gets a new window, sets its
 * private controls' text, fires button clicks, then pumps the UI thread until lines appear in the
 * Info log grid or matching rows appear in the report grids. Message boxes and the login dialog
 * are answered by a WinForms timer that keeps ticking while the click is blocked inside the modal
 * loop. Most order tests start with LoggedIn, which waits for recovery to finish and empties the
 * report grids. Controls are named as strings, so a renamed Form1 field fails at run time, not at
 * compile time.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;
using Smart;
using TradeComExample;
using Xunit;

namespace TradeComExample.Tests
{
    /// <summary>003's session and order jobs through Form1 as Program starts it, against the broker stand-in.</summary>
    public partial class Form1Tests : IDisposable
    {
        /// <summary>
        /// Instance members of either visibility, so Ctl can reach Form1's private designer fields
        /// and Click can reach Button's protected OnClick.
        /// </summary>
        const BindingFlags Any = BindingFlags.Public | BindingFlags.NonPublic | BindingFlags.Instance;
        /// <summary>
        /// The broker and account that the sample ID's login reports; Order fills them in by
        /// default, and the assertions compare report columns against them.
        /// </summary>
        const string Broker = "F004000", Account = "8298230";
        /// <summary>
        /// xUnit builds a new class instance for each test, so every test gets its own window
        /// between the constructor and Dispose.
        /// </summary>
        readonly Form1 form;

        public Form1Tests()
        {
            form = new Form1();
            form.Show();
            // Lets Load and the first paint run before a test touches any control.
            Application.DoEvents();
        }

        public void Dispose()
        {
            // ClosingTheWindowLogsOutAndSilencesTheConnection closes the form itself, and Close on
            // a disposed form throws.
            if (!form.IsDisposed) form.Close();
            // Lets the close handlers finish before the next test's window is created.
            Application.DoEvents();
        }

        /// <summary>
        /// An unknown name makes GetField return null, so GetValue throws NullReferenceException; a
        /// wrong T throws InvalidCastException.
        /// </summary>
        T Ctl<T>(string name) { return (T)typeof(Form1).GetField(name, Any).GetValue(form); }
        void Set(string name, string text) { Ctl<Control>(name).Text = text; }
        /// <summary>Clicks a button as the user does, also one on a tab page not in front (PerformClick skips hidden buttons).</summary>
        void Click(string name) { typeof(Button).GetMethod("OnClick", Any).Invoke(Ctl<Button>(name), new object[] { EventArgs.Empty }); }

        /// <summary>
        /// Column 1 of every Info row as a string; Convert.ToString turns an empty cell into "".
        /// </summary>
        List<string> Log { get { return Ctl<DataGridView>("Info").Rows.Cast<DataGridViewRow>().Select(r => Convert.ToString(r.Cells[1].Value)).ToList(); } }

        List<string[]> Rows(string grid)
        {
            // Drops the new-row placeholder, so an index in a test's assertion is that grid's
            // column position.
            return Ctl<DataGridView>(grid).Rows.Cast<DataGridViewRow>().Where(r => !r.IsNewRow)
                .Select(r => r.Cells.Cast<DataGridViewCell>().Select(c => Convert.ToString(c.Value)).ToArray()).ToList();
        }

        /// <summary>Pumps the UI thread until the condition holds, or fails after 5 s.</summary>
        T Until<T>(Func<T> probe, string what) where T : class
        {
            // The deadline uses the wall clock, so time spent inside DoEvents counts toward the 5
            // s.
            DateTime end = DateTime.Now.AddSeconds(5);
            while (DateTime.Now < end)
            {
                // Lets queued UI messages run first, including the ones that add log lines and
                // grid rows, and only then asks the probe.
                Application.DoEvents();
                T hit = probe();
                // T must be a class so that null can mean "not yet"; a yes/no probe returns "" for
                // yes and null for no, as the server-time check does.
                if (hit != null) return hit;
                Thread.Sleep(10);
            }
            throw new Xunit.Sdk.XunitException("no " + what + " in:\n" + string.Join("\n", Log));
        }

        /// <summary>
        /// Returns the first line that contains the text, so a line that is already in the log,
        /// such as one written by LoggedIn, matches at once.
        /// </summary>
        string WaitFor(string text) { return Until(() => Log.FirstOrDefault(l => l.Contains(text)), "log line with '" + text + "'"); }

        /// <summary>The order's report row in the grid whose column col reads value.</summary>
        string[] Row(string grid, int col, string value, int orderNoCol, string orderNo)
        {
            return Until(() => Rows(grid).LastOrDefault(r => r[col] == value && r[orderNoCol] == orderNo), grid + " row " + value + " of " + orderNo);
        }

        /// <summary>Runs an action that may open a modal window, serving that window from a UI timer.</summary>
        void WithModal(string typeName, Action<Form> serve, Action act)
        {
            // A Forms timer ticks on the UI thread, so it still fires while act sits in
            // ShowDialog's nested message loop.
            System.Windows.Forms.Timer t = new System.Windows.Forms.Timer { Interval = 50 };
            t.Tick += (s, e) =>
            {
                // Matches on the type name and visibility only; serve has to close or dismiss the
                // window, or the next tick serves it again 50 ms later.
                Form f = Application.OpenForms.Cast<Form>().FirstOrDefault(x => x.GetType().Name == typeName && x.Visible);
                if (f != null) serve(f);
            };
            t.Start();
            // The finally block stops the timer even when act throws, so it cannot serve a window
            // in a later step.
            try { act(); } finally { t.Stop(); }
        }

        /// <summary>The text of the message box the action shows, null when none.</summary>
        string Box(Action act)
        {
            string text = null;
            // Reads the box's private msgbox_text, then closes the box so that act returns; if no
            // box opens, text stays null, which is why Assert.Null means "no message".
            WithModal("MessageBoxForm", f => { text = (string)f.GetType().GetField("msgbox_text", Any).GetValue(f); f.Close(); }, act);
            return text;
        }

        /// <summary>
        /// The default is the comma-separated login text with an empty middle field; the
        /// direct-login theory passes the same shape with a wrong password or an unknown ID.
        /// </summary>
        void LoginDirect(string info = "Z999999999,,SamplePwd")
        {
            Set("tbLogDirectInfo", info);
            Click("btnLoginDirect");
        }

        /// <summary>Logs in the sample ID, waits for the recovery to end, then clears the report grids of replayed rows.</summary>
        void LoggedIn()
        {
            LoginDirect();
            WaitFor("登入成功:F004000-8298230");
            // The end of recovery on the O topic is the last login line this waits for.
            WaitFor("結束回補 Topic:[RPT.O.F004000-8298230");
            // Without this, replayed rows already in a grid could satisfy LastNewOrderNo before
            // the new order's own row arrives.
            foreach (string grid in new[] { "dgv2010", "dgv2011", "dgv3310", "dgv3311", "dgv3314", "dgv3315" }) Ctl<DataGridView>(grid).Rows.Clear();
        }

        /// <summary>Fills the domestic order tab and clicks 送出; returns the message box text, if any.</summary>
        string Order(int func, int market, string symbol, string ym, string side = "B", string price = "99999", string qty = "1", string acct = Account)
        {
            Set("tbTBrokerID", Broker);
            Set("tbTAccount", acct);
            // In these tests func 0 places an order, 1 cancels, 2 changes the price and 3 reduces
            // the quantity; market 2 is the custom futures item.
            Ctl<ComboBox>("cbFunc").SelectedIndex = func;
            Ctl<ComboBox>("cbMarket").SelectedIndex = market;
            Set("tbTSymbol", symbol);
            Set("tbTComym", ym);
            Set("tbTSide", side);
            Set("tbTPrice", price);
            Set("tbTQty", qty);
            // Null when the click shows no message box.
            return Box(() => Click("btnOrder"));
        }

        /// <summary>The newest order number the 2010 grid shows for a new order.</summary>
        string LastNewOrderNo() { return Until(() => Rows("dgv2010").LastOrDefault(r => r[0] == "I"), "2010 row")[4]; }

        /// <summary>
        /// The login dialog is filled by name and its OK button clicked, then the test checks the
        /// sequence of log lines and the two status labels.
        /// </summary>
        [Fact]
        public void LoginWithTheDialogShowsTheLoginSequenceAndServerTime()
        {
            WithModal("LoginDialog", f =>
            {
                f.Controls["tbId"].Text = "Z999999999";
                f.Controls["tbPwd"].Text = "SamplePwd";
                ((Button)f.Controls["btnOK"]).PerformClick();
            }, () => Click("btnLogin"));
            // The server line must also contain the text that follows it in the same log entry.
            Assert.Contains("本身為", WaitFor("伺服器trade.broker.example:8000"));
            WaitFor("登入成功:F004000-8298230");
            WaitFor("前次登入:");
            WaitFor("註冊:[RPT.I.F004000-8298230]");
            WaitFor("註冊:[RPT.O.F004000-8298230]");
            WaitFor("開始回補 Topic:[RPT.I.F004000-8298230]");
            WaitFor("結束回補 Topic:[RPT.O.F004000-8298230");
            WaitFor("Name=測試帳戶");
            // The label must show hh:mm:ss.fff, for example 09:15:02.347.
            Until(() => System.Text.RegularExpressions.Regex.IsMatch(Ctl<Label>("labelServerTime").Text, @"^\d\d:\d\d:\d\d\.\d{3}$") ? "" : null, "server time");
            Assert.Matches(@"^\[\d+\]$", Ctl<Label>("labelConnQuality").Text);
        }

        [Theory]
        [InlineData("Z999999999,,SamplePwd", "登入成功:F004000-8298230")]
        [InlineData("Z999999999,,wrong", "登入失敗 CODE = 1 密碼錯誤")]
        [InlineData("Q000000000,,SamplePwd", "登入失敗:[身分證號不存在]")]
        public void DirectLoginLogsInOrFails(string info, string line)
        {
            LoginDirect(info);
            WaitFor(line);
        }

        [Fact]
        public void LogoutUnregistersEachTopicThenCloses()
        {
            LoggedIn();
            // Already logged during LoggedIn, so this returns at once; the real checks are the
            // unregister lines that follow.
            WaitFor("註冊:[RPT.O.F004000-8298230]");
            Click("btnLogout");
            WaitFor("取消註冊:[RPT.I.F004000-8298230]");
            WaitFor("取消註冊:[RPT.O.F004000-8298230]");
            WaitFor("斷線:已登出");
        }

        [Theory]
        [InlineData(0, false, "EXF", "EXFJ8")]
        [InlineData(0, true, "EXF", "EXFJ8/E6")]
        [InlineData(1, false, "TEO", "TEO00480V8")]
        [InlineData(1, true, "TEO", "TEO00480V8:B/00500Q6:S")]
        public void GenSymbolBuildsEachKind(int market, bool multi, string symbol, string expected)
        {
            // Market and leg count are set before the click because the generated code depends on
            // both; for example EXF, single, gives EXFJ8, and the multi-leg case appends "/E6".
            Ctl<ComboBox>("cbMarket").SelectedIndex = market;
            Ctl<RadioButton>(multi ? "rbMulti" : "rbSingle").Checked = true;
            Set("tbTSymbol", symbol);
            Click("btnGenSymbol");
            Assert.Equal(expected, Ctl<TextBox>("tb20Code").Text);
        }

        [Fact]
        public void DomesticOrderGetsAnOrderReportAndAFill()
        {
            LoggedIn();
            Assert.Null(Order(0, 0, "TXF", "202612"));
            // Waits for this log entry before reading the grids.
            WaitFor("DT=2002|");
            string no = LastNewOrderNo();
            string[] rpt = Row("dgv2010", 0, "I", 4, no);
            // Picks nine report columns; TXF with 202612 comes back as the symbol TXFL6.
            Assert.Equal(new[] { Broker, Account, "TXFL6", "B", "LIMIT", "99999", "0", "1", "F" }, new[] { rpt[2], rpt[3], rpt[11], rpt[12], rpt[13], rpt[14], rpt[16], rpt[17], rpt[21] });
            string[] fill = Row("dgv2011", 0, "I", 4, no);
            // A limit buy at 99999 fills strictly between 10000 and 99999.
            Assert.True(decimal.Parse(fill[12]) > 10000 && decimal.Parse(fill[12]) < 99999);
            Assert.Equal(new[] { "1", "1", "0" }, new[] { fill[13], fill[14], fill[15] });
        }

        /// <summary>
        /// Each row breaks one input (account, quantity, price, symbol or month) and expects the
        /// matching message-box text.
        /// </summary>
        [Theory]
        [InlineData("TXF", "202612", "1", "99999", "0000001", "無此帳號")]
        [InlineData("TXF", "202612", "0", "99999", Account, "委託數量錯誤")]
        [InlineData("TXF", "202612", "1", "0", Account, "委託價格錯誤")]
        [InlineData("ZZF", "202612", "1", "99999", Account, "商品代碼錯誤")]
        [InlineData("TXF", "2026", "1", "99999", Account, "商品代碼錯誤")]
        public void RejectedDomesticOrderShowsItsText(string symbol, string ym, string qty, string price, string acct, string text)
        {
            LoggedIn();
            Assert.Equal(text, Order(0, 0, symbol, ym, price: price, qty: qty, acct: acct));
        }

        [Fact]
        public void OrderBeforeLoginIsRefused()
        {
            // No LoggedIn here, so the refusal text comes back in a message box.
            Assert.Equal("尚未登入", Order(0, 0, "TXF", "202612"));
        }

        [Fact]
        public void CancelAndChangesOfARestingOrderGiveNewRows()
        {
            LoggedIn();
            // A buy of 3 at price 1 is expected to rest unfilled, so it can be changed and
            // cancelled later.
            Order(0, 0, "MXF", "202612", price: "1", qty: "3");
            string no = LastNewOrderNo();
            string[] rpt = Row("dgv2010", 0, "I", 4, no);
            // Columns 8 and 9 of the order's report row are copied into the modify fields,
            // together with its order number.
            Set("tbMWebID", rpt[8]);
            Set("tbMCnt", rpt[9]);
            Set("tbMOrderNo", no);
            Assert.Null(Order(2, 0, "MXF", "202612", price: "2"));
            Assert.Equal("2", Row("dgv2010", 0, "R", 4, no)[14]);
            Assert.Null(Order(3, 0, "MXF", "202612", qty: "1"));
            // Reducing by 1 moves columns 16 and 17 from 3 to 2; the cancel below then shows 2 and
            // 0.
            Assert.Equal(new[] { "3", "2" }, Row("dgv2010", 0, "D", 4, no).Skip(16).Take(2));
            Assert.Null(Order(1, 0, "MXF", "202612"));
            Assert.Equal(new[] { "2", "0" }, Row("dgv2010", 0, "C", 4, no).Skip(16).Take(2));
            // A second cancel of the same order gets a message box instead of a row.
            Assert.Equal("委託已刪單", Order(1, 0, "MXF", "202612"));
            Set("tbMOrderNo", "ZZZZZ");
            Assert.Equal("查無原委託", Order(1, 0, "MXF", "202612"));
        }

        [Fact]
        public void FilledOrderCannotBeCancelled()
        {
            LoggedIn();
            Order(0, 0, "TXF", "202612");
            string no = LastNewOrderNo();
            // Waits for the fill row, so the cancel is sent only after the order has filled; WebID
            // and count are then cleared, leaving the order number to identify it.
            Row("dgv2011", 0, "I", 4, no);
            Set("tbMOrderNo", no);
            Set("tbMWebID", "");
            Set("tbMCnt", "");
            Assert.Equal("委託已全部成交", Order(1, 0, "TXF", "202612"));
        }

        [Fact]
        public void ForeignOrdersNewModifyCancelSingleAndMultiLeg()
        {
            LoggedIn();
            Set("tbFBrokerID", Broker);
            Set("tbFAccount", Account);
            Ctl<ComboBox>("cbPF").Text = "1.市價";
            // The foreign tab is sent with its own defaults for exchange, symbol and month, which
            // the fill row's columns then show.
            Assert.Null(Box(() => Click("btnForder")));
            string no = Until(() => Rows("dgv3310").LastOrDefault(r => r[0] == "I"), "3310")[4];
            string[] fill = Row("dgv3311", 0, "I", 4, no);
            Assert.Equal(new[] { "SGX", "TW", "201810", "1", "0" }, new[] { fill[1], fill[14], fill[15], fill[25], fill[27] });

            Ctl<ComboBox>("cbPF").Text = "2.限價";
            Set("tbFPrice", "1");
            Click("btnForder");
            // Skips the market order's number so that only the new resting limit order matches.
            string[] rest = Until(() => Rows("dgv3310").LastOrDefault(r => r[0] == "I" && r[4] != no), "resting 3310");
            // Columns 11, 14 and 4 of the resting row feed the modify fields.
            Set("tbWEBID", rest[11]);
            Set("tbOrgSEQ", rest[14]);
            Set("tbOrgOrdNo", rest[4]);
            Ctl<ComboBox>("cbFFunc").Text = "M.改單";
            Set("tbFPrice", "2");
            Set("tbQty", "4");
            Assert.Null(Box(() => Click("btnForder")));
            // After the change to price 2 and quantity 4, columns 24 to 27 read 2, 0, 1, 4.
            Assert.Equal(new[] { "2", "0", "1", "4" }, Row("dgv3310", 0, "M", 4, rest[4]).Skip(24).Take(4));
            Ctl<ComboBox>("cbFFunc").Text = "C.刪單";
            Click("btnForder");
            Assert.Equal("0", Row("dgv3310", 0, "C", 4, rest[4])[27]);

            Ctl<ComboBox>("cbFFunc").Text = "O.下單";
            Ctl<ComboBox>("cbPF").Text = "1.市價";
            // Multi-leg mode with the second leg sold; these reports go to the 3314 and 3315
            // grids.
            Ctl<CheckBox>("cbMleg").Checked = true;
            Set("tbBS2", "S");
            Click("btnForder");
            string[] two = Until(() => Rows("dgv3314").LastOrDefault(r => r[0] == "I"), "3314");
            Assert.Equal(new[] { "TW", "201309", "S" }, new[] { two[20], two[21], two[24] });
            Row("dgv3315", 0, "I", 4, two[4]);

            // A two-leg limit order at a negative price rests; MODIFY gives it another negative price.
            Ctl<ComboBox>("cbPF").Text = "2.限價";
            Set("tbFPrice", "-50");
            Click("btnForder");
            // Excludes the filled two-leg order so that only the new resting one matches.
            string[] spread = Until(() => Rows("dgv3314").LastOrDefault(r => r[0] == "I" && r[4] != two[4]), "resting 3314");
            Set("tbWEBID", spread[11]);
            Set("tbOrgSEQ", spread[14]);
            Set("tbOrgOrdNo", spread[4]);
            Ctl<ComboBox>("cbFFunc").Text = "M.改單";
            Set("tbFPrice", "-40");
            Set("tbQty", "1");
            Assert.Null(Box(() => Click("btnForder")));
            // Columns 29 to 32 of the MODIFY row read -40, 0, 4, 1.
            Assert.Equal(new[] { "-40", "0", "4", "1" }, Row("dgv3314", 0, "M", 4, spread[4]).Skip(29).Take(4));
        }

        [Fact]
        public void SubAccountPasswordStatusNeedsTheLoggedInAccount()
        {
            LoggedIn();
            Set("tb1753brk", Broker);
            Set("tb1753acct", Account);
            Assert.Null(Box(() => Click("btn1753")));
            WaitFor("PwdStatus=N");
            // Any other account gets the permission message instead of a status line.
            Set("tb1753acct", "0000001");
            Assert.Equal("無查詢權限!!!", Box(() => Click("btn1753")));
        }

        [Fact]
        public void ErrorCodeTextAndAccountList()
        {
            Set("textBox1", "1");
            // Error-code lookup works before login; code 1 gives the same text as the failed login
            // in the theory above.
            Assert.Equal("密碼錯誤", Box(() => Click("button4")));
            LoggedIn();
            Click("btnAcct1");
            // The account list click is expected to put the broker-account pair in the first Info
            // row.
            Assert.Equal("F004000-8298230", Log[0]);
        }

        [Fact]
        public void CustomFuturesItemSendsTheCustomFuturesMarket()
        {
            LoggedIn();
            Ctl<RadioButton>("rbSingle").Checked = true;
            Assert.Null(Order(0, 2, "MXFFX", "271021"));
            // Rows are found by symbol, built from MXFFX and 271021 with nothing in between.
            string[] rpt = Until(() => Rows("dgv2010").LastOrDefault(r => r[11] == "MXFFX271021"), "custom 2010");
            Assert.Equal("5", rpt[21]);
        }

        [Fact]
        public void SpreadFillCarriesBothLegsAndAnIocThatCannotFillIsCancelled()
        {
            LoggedIn();
            Ctl<RadioButton>("rbMulti").Checked = true;
            Set("tbTComym2", "202703");
            Set("tbTSide2", "B");
            Order(0, 0, "TXF", "202612", price: "500");
            // TXF December 2026 against March 2027 comes back as the combined symbol TXFL6/C7.
            string[] fill = Until(() => Rows("dgv2011").LastOrDefault(r => r[9] == "TXFL6/C7"), "spread 2011");
            Assert.Equal(new[] { "TXFL6", "S", "TXFC7", "B" }, new[] { fill[17], fill[20], fill[21], fill[24] });
            // The spread price in column 12 equals the second leg's price minus the first leg's,
            // taken from columns 22 and 18.
            Assert.Equal(decimal.Parse(fill[22]) - decimal.Parse(fill[18]), decimal.Parse(fill[12]));

            // Cleared so that LastNewOrderNo cannot pick up the spread's row.
            Ctl<DataGridView>("dgv2010").Rows.Clear();
            Ctl<RadioButton>("rbSingle").Checked = true;
            Ctl<ComboBox>("cbROD").Text = "IOC";
            Order(0, 0, "TXF", "202612", price: "1");
            string no = LastNewOrderNo();
            // An IOC buy at price 1 is cancelled with column 17 at 0.
            Assert.Equal("0", Row("dgv2010", 0, "C", 4, no)[17]);
        }

        [Fact]
        public void RecoveryReplaysTheDaysReportsOnTheNextLogin()
        {
            LoggedIn();
            Order(0, 0, "TXF", "202612");
            string no = LastNewOrderNo();
            Row("dgv2011", 0, "I", 4, no);
            Click("btnLogout");
            WaitFor("斷線:已登出");
            Ctl<DataGridView>("dgv2010").Rows.Clear();
            LoginDirect();
            string end = WaitFor("結束回補 Topic:[RPT.I.F004000-8298230 筆數:");
            // For example "...筆數:2]" splits to "2]", trims to "2" and passes.
            Assert.True(int.Parse(end.Split(':').Last().TrimEnd(']')) >= 2);
            // The 2010 grid was cleared before logging in again, so this row can only come from
            // the replay.
            Row("dgv2010", 0, "I", 4, no);
        }

        [Fact]
        public void ClosingTheWindowLogsOutAndSilencesTheConnection()
        {
            LoggedIn();
            // The connection object is read before the close so handlers can still be attached to
            // it afterwards.
            TaiFexCom tfcom = Ctl<TaiFexCom>("tfcom");
            int events = 0;
            form.Close();
            tfcom.OnRcvServerTime += (s, t, q) => events++;
            tfcom.OnGetStatus += (s, st, m) => events++;
            Thread.Sleep(1500);
            // Any server-time or status event in the 1.5 s after closing would fail the test, as
            // would any account still listed.
            Assert.Equal(0, events);
            Assert.Equal(0, tfcom.Accounts.Count);
        }
    }
}
