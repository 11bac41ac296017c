// Broker stand-in: the trading session of the sample client (login dialog, direct login, report topics, recovery, server time) and its order entry.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Text;
using System.Threading;
using System.Windows.Forms;
using Intelligence;
using Package;

namespace Intelligence
{
    public enum RECOVER_STATUS { RECOVER_START, RECOVER_END }
    /// <summary>Order market (FUTURE, OPTION, custom KMFUTURE/KMOPTION) and product session (REGULAR, AFTERHOUR).</summary>
    public enum MARKET_FLAG { FUTURE, OPTION, KMOPTION, KMFUTURE, REGULAR, AFTERHOUR }
    public enum SIDE_FLAG { BUY, SELL }
    public enum PRICE_FLAG { LIMIT, MARKET, PROTECT, STOP, STOPLIMIT }
    public enum TIME_IN_FORCE { ROD, FOK, IOC }
    public enum POSITION_EFFECT { OPEN, COVER, DAYTRADE, AUTO }
    public enum OFFICE_FLAG { NONE }
    public enum ORDER_TYPE { NEW, CANCEL, MODIFY_PRICE, MODIFY_QTY, MODIFY }
    public enum ORDER_KIND { ORDER }
}

// The sample client imports these namespaces; nothing of theirs is used.
namespace TradeCom { internal static class NamespaceMarker { } }
namespace TradeCom.API { internal static class NamespaceMarker { } }
namespace TradeCom.Update { internal static class NamespaceMarker { } }

namespace Smart
{
    public delegate void OnRcvServerTime_EventHandler(object sender, DateTime serverTime, int ConnQuality);
    public delegate void OnRecover_EvenHandler(object sender, string Topic, RECOVER_STATUS status, uint RecoverCount);

    public partial class TaiFexCom
    {
        static readonly Dictionary<string, string> lastLogins = new Dictionary<string, string>();
        static readonly object logSync = new object();

        volatile CONNECTION_STATUS loginStatus = CONNECTION_STATUS.CLOSED;
        List<string> topics = new List<string>();
        System.Threading.Timer clock;

        public string ServerHost2 { get; set; }
        public ushort ServerPort2;
        public bool AutoRedirectPushLogin { get; set; }
        public int LoginTimeout { get; set; }

        public event OnRcvServerTime_EventHandler OnRcvServerTime;
        public event OnRecover_EvenHandler OnRecoverStatus;

        /// <summary>The logged-in ID's accounts as "BrokerId-Account", empty before a login.</summary>
        public List<string> Accounts { get { return LoginAccounts.Select(a => a.BrokerId + "-" + a.Account).ToList(); } }

        /// <summary>CONNECTING while a login procedure runs, CLOSED once it is done (its events then follow on the event thread).</summary>
        public CONNECTION_STATUS ConnectionStatus() { return loginStatus; }

        /// <summary>Asks for ID, account type and password in a dialog, then logs in to ServerHost:ServerPort.</summary>
        public void ShowLogin()
        {
            using (LoginDialog dialog = new LoginDialog())
            {
                if (dialog.ShowDialog() == DialogResult.OK)
                    StartLogin(ServerHost, ServerPort, dialog.Id.Text.Trim(), dialog.Password.Text);
            }
        }

        /// <summary>Logs in with info "ID,account type,password" (the account type may be empty; the data file has none to check).</summary>
        public long LoginDirect(string host, ushort port, string info)
        {
            string[] f = (info ?? "").Split(',');
            StartLogin(host, port, f[0].Trim(), f.Length > 2 ? f[2].Trim() : "");
            return 0;
        }

        /// <summary>
        /// Ends any earlier session, checks the credentials, then queues the login's events: CONNECTED, ONLINE, 1503, 1507, one
        /// REGISTER per report topic and the recovery of the day's reports, as the Auto* flags ask.
        /// </summary>
        void StartLogin(string host, ushort port, string id, string pwd)
        {
            loginStatus = CONNECTION_STATUS.CONNECTING;
            Logout();
            ServerHost = host;
            ServerPort = port;
            BrokerData.Login found = BrokerData.Find(id);
            bool served = port != 0 && BrokerData.Serves(host);
            // The server's verdict is made up here: 3 when the host is not served or the port is
            // 0, 2 for an unknown ID, 1 for a wrong password, else 0.
            int code = !served ? 3 : found == null ? 2 : found.Password != pwd ? 1 : 0;
            if (!served) PostStatus(COM_STATUS.COM_DISCONNECTED, "無法連線,不提供此主機的服務");
            else PostStatus(COM_STATUS.COM_CONNECTED, "模擬券商 " + version + " 歡迎連線");
            if (code != 0)
            {
                if (served)
                {
                    PostMessage(new P001503 { Code = code });
                    PostStatus(COM_STATUS.COM_LOGINFAIL, GetMessageMap(code));
                }
                loginStatus = CONNECTION_STATUS.CLOSED;
                return;
            }
            login = found;
            connected = true;
            P001507 last = new P001507 { ID = id };
            List<string> subscribe = new List<string>();
            List<KeyValuePair<string, List<PackageBase>>> replay = new List<KeyValuePair<string, List<PackageBase>>>();
            lock (Desk.Sync)
            {
                string previous;
                if (lastLogins.TryGetValue(id, out previous))
                {
                    last.LastLoginTime = previous.Split('|')[0];
                    last.LastLoginIP = previous.Split('|')[1];
                }
                // The previous login time and IP come from a static dictionary, so they cover only
                // earlier logins in this process and not the broker's records.
                lastLogins[id] = Desk.Now("yyyy/MM/dd HH:mm:ss") + "|" + MyIP;
                foreach (AccountItem a in found.Accounts)
                {
                    string domestic = Desk.Topic(a.BrokerId, a.Account, false), foreign = Desk.Topic(a.BrokerId, a.Account, true);
                    if (AutoSubReport) subscribe.Add(domestic);
                    if (AutoSubReportForeign) subscribe.Add(foreign);
                    if (AutoRecoverReport) replay.Add(new KeyValuePair<string, List<PackageBase>>(domestic, Desk.Journal(domestic)));
                    if (AutoRecoverReportForeign) replay.Add(new KeyValuePair<string, List<PackageBase>>(foreign, Desk.Journal(foreign)));
                }
                topics = subscribe;
                Desk.Sessions.Add(this);
            }
            PostStatus(COM_STATUS.COM_ONLINE, "登入成功");
            PostMessage(new P001503
            {
                Name = found.Name, UserNo = found.Id,
                p001503_2 = found.Accounts.Select(a => new P001503_2 { BrokerId = a.BrokerId, Account = a.Account, IB = a.IB }).ToArray(),
            });
            PostMessage(last);
            foreach (string topic in subscribe) PostStatus(COM_STATUS.COM_REGISTER, topic);
            foreach (KeyValuePair<string, List<PackageBase>> r in replay)
            {
                Post(() => RaiseRecover(r.Key, RECOVER_STATUS.RECOVER_START, 0));
                foreach (PackageBase p in r.Value) PostMessage(p);
                Post(() => RaiseRecover(r.Key, RECOVER_STATUS.RECOVER_END, (uint)r.Value.Count));
            }
            if (AutoRetriveProductInfo) LoadProductInfo();
            StartClock();
            loginStatus = CONNECTION_STATUS.CLOSED;
        }

        /// <summary>Loads the product catalogue after a login that asks for it.</summary>
        partial void LoadProductInfo();

        /// <summary>Called by Logout: unregisters the session's report topics and leaves the desk.</summary>
        void UnregisterTopics()
        {
            List<string> gone;
            lock (Desk.Sync)
            {
                gone = topics;
                topics = new List<string>();
                Desk.Sessions.Remove(this);
            }
            foreach (string topic in gone) PostStatus(COM_STATUS.COM_UNREGISTER, topic);
        }

        internal bool Subscribed(string topic) { return topics.Contains(topic); }

        /// <summary>Server time once a second while the session lasts; the quality is the event queue's delay in ms (0 best, 100 at most).</summary>
        void StartClock()
        {
            int mine;
            lock (sync) mine = session;
            System.Threading.Timer timer = null;
            timer = new System.Threading.Timer(_ =>
            {
                if (disposed || session != mine)
                {
                    timer.Dispose();
                    return;
                }
                DateTime queued = DateTime.Now;
                Post(() =>
                {
                    OnRcvServerTime_EventHandler h = OnRcvServerTime;
                    if (h != null && !disposed) h(this, DateTime.Now, (int)Math.Min(100, (DateTime.Now - queued).TotalMilliseconds));
                });
            }, null, System.Threading.Timeout.Infinite, 1000);
            clock = timer;
            timer.Change(100, 1000);
        }

        void PostStatus(COM_STATUS status, string msg) { Post(() => RaiseStatus(status, msg)); }
        void PostMessage(PackageBase package) { Post(() => RaiseMessage(package)); }

        void RaiseRecover(string topic, RECOVER_STATUS status, uint count)
        {
            OnRecover_EvenHandler h = OnRecoverStatus;
            if (h != null && !disposed) h(this, topic, status, count);
        }

        /// <summary>Appends a line to the library's log file TaiFexCom.log beside the assembly.</summary>
        public void WriterLog(string text)
        {
            string path = Path.Combine(Path.GetDirectoryName(typeof(TaiFexCom).Assembly.Location), "TaiFexCom.log");
            lock (logSync) File.AppendAllText(path, Desk.Now("yyyy/MM/dd HH:mm:ss.fff ") + text + Environment.NewLine, Encoding.UTF8);
        }

        /// <summary>Text for a return code of Order, FOrder and the applications; never throws.</summary>
        public string GetOrderErrMsg(long code)
        {
            switch (code)
            {
                case 0: return "成功";
                case -1: return "無此功能權限";
                case -2: return "尚未登入";
                case -3: return "無此帳號";
                case -4: return "商品代碼錯誤";
                case -5: return "委託數量錯誤";
                case -6: return "委託價格錯誤";
                case -7: return "商品與市場別不符";
                case -8: return "查無原委託";
                case -9: return "委託已全部成交";
                case -10: return "委託已刪單";
                case -11: return "停損價格錯誤";
                case -12: return "查無未平倉部位";
                case -13: return "部位無法組拆";
                default: return "未定義的錯誤碼(" + code + ")";
            }
        }

        public long Order(ORDER_TYPE type, MARKET_FLAG market, long requestId, string brokerId, string account, string subAccount, string symbol,
            SIDE_FLAG side, PRICE_FLAG priceFlag, decimal price, TIME_IN_FORCE tif, ushort qty, POSITION_EFFECT effect, OFFICE_FLAG office)
        {
            return Order(type, market, requestId, brokerId, account, subAccount, symbol, side, priceFlag, price, tif, qty, effect, office, "", "", "");
        }

        /// <summary>
        /// Domestic order: NEW books it (reports PT02010, fills PT02011 at the simulated market); CANCEL, MODIFY_PRICE and
        /// MODIFY_QTY (qty = lots to take off) act on the order named by webId, cnt and orderNo. 0 = accepted, else GetOrderErrMsg's code.
        /// </summary>
        public long Order(ORDER_TYPE type, MARKET_FLAG market, long requestId, string brokerId, string account, string subAccount, string symbol,
            SIDE_FLAG side, PRICE_FLAG priceFlag, decimal price, TIME_IN_FORCE tif, ushort qty, POSITION_EFFECT effect, OFFICE_FLAG office,
            string webId, string cnt, string orderNo)
        {
            brokerId = (brokerId ?? "").Trim();
            account = (account ?? "").Trim();
            if (login == null) return -2;
            if (GetBrokerIdAccount(brokerId, account) == null) return -3;
            if (type != ORDER_TYPE.NEW)
            {
                SimOrder old = Desk.Find(false, brokerId, account, orderNo, cnt, webId);
                if (old == null) return -8;
                if (type == ORDER_TYPE.CANCEL) return Desk.Change(old, "C", () => { old.Leaves = 0; return 0; });
                if (type == ORDER_TYPE.MODIFY_QTY)
                    return Desk.Change(old, "D", () => { if (qty == 0) return -5; old.Leaves = Math.Max(0, old.Leaves - qty); return 0; });
                return Desk.Change(old, "R", () =>
                {
                    if (priceFlag == PRICE_FLAG.LIMIT && old.Legs.Count == 1 && price <= 0) return -6;
                    old.PriceFlag = priceFlag;
                    old.Price = price;
                    return 0;
                });
            }
            List<SimLeg> legs = Desk.ParseDomestic(symbol, side);
            if (legs == null) return -4;
            bool option = market == MARKET_FLAG.OPTION || market == MARKET_FLAG.KMOPTION, custom = market == MARKET_FLAG.KMFUTURE || market == MARKET_FLAG.KMOPTION;
            if (market > MARKET_FLAG.KMFUTURE || legs[0].Option != option || (legs[0].ComId.Length == 5) != custom) return -7;
            if (qty == 0) return -5;
            if (priceFlag == PRICE_FLAG.LIMIT && legs.Count == 1 && price <= 0) return -6;
            // The order is booked and filled by the in-process Desk only; nothing is sent to a
            // broker or exchange.
            Desk.Enter(this, new SimOrder
            {
                RequestId = requestId, BrokerId = brokerId, Account = account, Trader = subAccount, CNT = requestId.ToString(), WebID = WebId,
                Symbol = symbol.Trim().ToUpperInvariant(), Legs = legs, Side = side == SIDE_FLAG.BUY ? "B" : "S",
                Market = market == MARKET_FLAG.FUTURE ? "F" : market == MARKET_FLAG.OPTION ? "O" : market == MARKET_FLAG.KMFUTURE ? "5" : "6",
                PriceFlag = priceFlag, Price = priceFlag == PRICE_FLAG.LIMIT ? price : 0, Tif = tif, Effect = effect, Qty = qty,
                ClientTime = Desk.Now("yyyyMMddHHmmssfff"),
            });
            return 0;
        }

        /// <summary>The stand-in's one order host (主機別).</summary>
        const string WebId = "S1";

        /// <summary>
        /// Foreign order: NEW books it (PT03310/PT03311, or PT03314/PT03315 when mleg is 'Y'); CANCEL and MODIFY (new price, stop
        /// price and remaining qty where given) act on the order named by orgOrdNo, orgSeq (its CNT) and webId.
        /// </summary>
        public long FOrder(ORDER_KIND kind, ORDER_TYPE type, long requestId, MARKET_FLAG market, string brokerId, string account,
            string subAccount, string exchange, string symbol, string comYM, decimal strike, char cp, SIDE_FLAG side, PRICE_FLAG priceFlag,
            char dayTrade, POSITION_EFFECT effect, TIME_IN_FORCE tif, decimal price, decimal stopPrice, int qty, string idno, string fcm,
            string ffutAccount, string orgSource, string orgSeq, string orgOrdNo, string tradeDate, string webId, string keyIn, char mleg,
            string symbol2, SIDE_FLAG side2, string comYM2, decimal strike2, char cp2)
        {
            brokerId = (brokerId ?? "").Trim();
            account = (account ?? "").Trim();
            if (login == null) return -2;
            if (GetBrokerIdAccount(brokerId, account) == null) return -3;
            if (type == ORDER_TYPE.CANCEL || type == ORDER_TYPE.MODIFY)
            {
                SimOrder old = Desk.Find(true, brokerId, account, orgOrdNo, orgSeq, webId);
                if (old == null) return -8;
                if (type == ORDER_TYPE.CANCEL) return Desk.Change(old, "C", () => { old.Leaves = 0; old.OrgCnt = old.CNT; return 0; });
                return Desk.Change(old, "M", () =>
                {
                    if (qty < 0) return -5;
                    if (price != 0) old.Price = price;
                    if (stopPrice > 0) old.StopPrice = stopPrice;
                    if (qty > 0) old.Leaves = qty;
                    old.OrgCnt = old.CNT;
                    return 0;
                });
            }
            SimLeg leg = Desk.ParseForeign(exchange, symbol, comYM, strike, cp, market);
            if (leg == null) return -4;
            List<SimLeg> legs = new List<SimLeg> { leg };
            if (mleg == 'Y')
            {
                SimLeg second = Desk.ParseForeign(exchange, symbol2, comYM2, strike2, cp2, market);
                if (second == null) return -4;
                second.Sign = side2 == side ? 1 : -1;
                legs.Add(second);
            }
            if (qty <= 0) return -5;
            bool stop = priceFlag == PRICE_FLAG.STOP || priceFlag == PRICE_FLAG.STOPLIMIT;
            if ((priceFlag == PRICE_FLAG.LIMIT || priceFlag == PRICE_FLAG.STOPLIMIT) && legs.Count == 1 && price <= 0) return -6;
            if (stop && stopPrice <= 0) return -11;
            Desk.Enter(this, new SimOrder
            {
                Foreign = true, RequestId = requestId, BrokerId = brokerId, Account = account, Trader = subAccount, CNT = requestId.ToString(),
                WebID = WebId, Symbol = leg.Symbol, Legs = legs, Side = side == SIDE_FLAG.BUY ? "B" : "S", Market = market == MARKET_FLAG.OPTION ? "O" : "F",
                PriceFlag = priceFlag, Price = priceFlag == PRICE_FLAG.LIMIT || priceFlag == PRICE_FLAG.STOPLIMIT ? price : 0,
                StopPrice = stop ? stopPrice : 0, Tif = tif, Effect = effect, Qty = qty, DayTrade = dayTrade == 'Y' ? "Y" : "N", KeyIn = keyIn,
                Exchange = leg.Exchange, ClientTime = Desk.Now("yyyyMMddHHmmssfff"),
            });
            return 0;
        }

        /// <summary>Domestic report of an order: PT02010 for func I/C/R/D (n = quantity before), PT02011 for a fill ("F" + fill number, n = lots).</summary>
        internal static PackageBase DomesticReport(SimOrder o, string func, int n)
        {
            if (func[0] != 'F')
                return new PT02010
                {
                    RequestId = o.RequestId, OrderFunc = func, FrontOffice = "N", BrokerId = o.BrokerId, Account = o.Account, OrderNo = o.OrderNo,
                    TradeDate = o.TradeDate, ReportTime = Desk.Now("HHmmssfff"), ClientOrderTime = o.ClientTime, WebID = o.WebID, CNT = o.CNT,
                    TimeInForce = o.Tif.ToString(), Symbol = o.Symbol, Side = o.Side, PriceMark = o.PriceFlag.ToString(), Price = o.Price.ToString(),
                    PositionEffect = o.Effect.ToString(), BeforeQty = n.ToString(), AfterQty = o.Leaves.ToString(), Code = "", ErrMsg = "",
                    Trader = o.Trader, Market = o.Market, ReportTime2 = Desk.Now("HH:mm:ss.fff"),
                };
            PT02011 f = new PT02011
            {
                RequestId = o.RequestId, OrderNo = o.OrderNo, OrderFunc = "I", FrontOffice = "N", BrokerId = o.BrokerId, Account = o.Account,
                TradeDate = o.TradeDate, ReportTime = Desk.Now("HHmmssfff"), WebID = o.WebID, CNT = o.CNT, Symbol = o.Symbol, Side = o.Side,
                Market = o.Market, DealPrice = Desk.ComboPrice(o).ToString(), DealQty = n.ToString(), CumQty = o.Cum.ToString(),
                LeaveQty = o.Leaves.ToString(), MarketNo = func.Substring(1), Trader = o.Trader, ReportTime2 = Desk.Now("HH:mm:ss.fff"),
            };
            if (o.Legs.Count == 2)
            {
                string[] bs = o.Legs.Select(l => (o.Side == "B") == (l.Sign > 0) ? "B" : "S").ToArray();
                f.Symbol1 = o.Legs[0].Symbol; f.DealPrice1 = Desk.Price(o.Legs[0]).ToString(); f.Qty1 = f.DealQty; f.BS1 = bs[0];
                f.Symbol2 = o.Legs[1].Symbol; f.DealPrice2 = Desk.Price(o.Legs[1]).ToString(); f.Qty2 = f.DealQty; f.BS2 = bs[1];
            }
            return f;
        }

        /// <summary>Foreign report of an order, as DomesticReport: PT03310/PT03311, or PT03314/PT03315 for two legs.</summary>
        internal static PackageBase ForeignReport(SimOrder o, string func, int n)
        {
            bool fill = func[0] == 'F', two = o.Legs.Count == 2;
            PackageBase p = fill ? (two ? (PackageBase)new PT03315() : new PT03311()) : two ? (PackageBase)new PT03314() : new PT03310();
            SimLeg a = o.Legs[0], b = o.Legs[two ? 1 : 0];
            decimal deal = Desk.ComboPrice(o);
            Dictionary<string, string> v = new Dictionary<string, string>
            {
                { "CNT", o.CNT }, { "OrderFunc", fill ? "I" : func }, { "Exchange", o.Exchange }, { "FCM", "FCM01" }, { "FFUT_ACCOUNT", o.Account },
                { "ORDNO", o.OrderNo }, { "ASorderNo", o.AsOrderNo }, { "BrokerId", o.BrokerId }, { "Account", o.Account }, { "AE", o.Trader },
                { "TradeDate", o.TradeDate }, { "ReportTime", Desk.Now("HHmmssfff") }, { "WEBID", o.WebID }, { "SOURCE", "API" },
                { "Symbol", a.Symbol }, { "ComYM", a.ComYM }, { "StrikePrice", a.Strike.ToString() }, { "CP", a.CP }, { "BS", o.Side },
                { "TimeInForce", o.Tif.ToString() }, { "PriceFlag", o.PriceFlag.ToString() }, { "PositionEffect", o.Effect.ToString() },
                { "DayTrade", o.DayTrade }, { "KeyIn", o.KeyIn }, { "OrgKeyin", o.KeyIn }, { "ErrCode", "" }, { "ErrMsg", "" }, { "OrgCnt", o.OrgCnt ?? "" },
                { "Price", o.Price.ToString() }, { "StopPrice", o.StopPrice.ToString() }, { "BeforeQty", n.ToString() }, { "AfterQty", o.Leaves.ToString() },
                { "Symbol2", b.Symbol }, { "ComYM2", b.ComYM }, { "StrikePrice2", b.Strike.ToString() }, { "CP2", b.CP },
                { "BS2", (o.Side == "B") == (b.Sign > 0) ? "B" : "S" },
                { "DealPrice", deal.ToString() }, { "AvgPrice", o.Cum == 0 ? "0" : Math.Round(o.DealValue / o.Cum, 4).ToString() }, { "DealQty", n.ToString() },
                { "PATSNo", fill ? func.Substring(1) : "" }, { "LeavesQty", o.Leaves.ToString() }, { "CumQty", o.Cum.ToString() },
            };
            foreach (System.Reflection.FieldInfo field in p.GetType().GetFields())
                if (v.ContainsKey(field.Name)) field.SetValue(p, v[field.Name]);
            return p;
        }

        /// <summary>Option symbol: commodity, strike as 5 digits, month letter (A-L calls, M-X puts) and year digit; e.g. TXO17000L6.</summary>
        public string GenOptSymbol(string commodity, string yyyyMM, string strike, string cp)
        {
            decimal k;
            string side = (cp ?? "").Trim().ToUpperInvariant();
            if (!decimal.TryParse(strike, System.Globalization.NumberStyles.Number, System.Globalization.CultureInfo.InvariantCulture, out k)
                || k <= 0 || k >= 100000 || k != Math.Floor(k) || side.Length == 0 || "CP".IndexOf(side[0]) < 0) return "";
            string month = Desk.MonthPart(commodity, yyyyMM, side.Substring(0, 1));
            return month == "" ? "" : commodity + k.ToString("00000") + month;
        }

        /// <summary>Option spread: leg 1 with ":" and its side, "/", then leg 2 without the commodity and with its side, e.g. TXO17000L6:B/17100L6:S.</summary>
        public string GenOptDoubleSymbol(string commodity, string ym1, string strike1, string cp1, string side1, string ym2, string strike2,
            string cp2, string side2)
        {
            string leg1 = GenOptSymbol(commodity, ym1, strike1, cp1), leg2 = GenOptSymbol(commodity, ym2, strike2, cp2);
            string s1 = (side1 ?? "").Trim().ToUpperInvariant(), s2 = (side2 ?? "").Trim().ToUpperInvariant();
            if (leg1 == "" || leg2 == "" || s1 == "" || s2 == "" || "BS".IndexOf(s1[0]) < 0 || "BS".IndexOf(s2[0]) < 0) return "";
            return leg1 + ":" + s1[0] + "/" + leg2.Substring(commodity.Length) + ":" + s2[0];
        }

        /// <summary>Password status of a sub-account (trader): -1 when the account is not the logged-in ID's; the data file holds no trader passwords.</summary>
        public long QueryTraderPWDStatus(string brokerId, string account, string group, string trader)
        {
            if (login == null || GetBrokerIdAccount((brokerId ?? "").Trim(), (account ?? "").Trim()) == null) return -1;
            PostMessage(new P001753
            {
                Code = 0, BrokerId = brokerId.Trim(), Account = account.Trim(), Group = group, Trader = trader, PwdStatus = "N", ErrMsg = "子帳號未設定密碼",
            });
            return 0;
        }
    }

    /// <summary>The login dialog of ShowLogin: ID, account type (開戶別), password.</summary>
    internal class LoginDialog : Form
    {
        internal readonly TextBox Id = new TextBox { Name = "tbId", Left = 90, Top = 12, Width = 160 };
        internal readonly TextBox Type = new TextBox { Name = "tbType", Left = 90, Top = 42, Width = 160 };
        internal readonly TextBox Password = new TextBox { Name = "tbPwd", Left = 90, Top = 72, Width = 160, PasswordChar = '*' };

        public LoginDialog()
        {
            Text = "登入";
            FormBorderStyle = FormBorderStyle.FixedDialog;
            StartPosition = FormStartPosition.CenterScreen;
            ClientSize = new System.Drawing.Size(270, 140);
            MinimizeBox = MaximizeBox = false;
            Button ok = new Button { Name = "btnOK", Text = "登入", Left = 90, Top = 104, DialogResult = DialogResult.OK };
            Button cancel = new Button { Name = "btnCancel", Text = "取消", Left = 175, Top = 104, DialogResult = DialogResult.Cancel };
            Controls.AddRange(new Control[]
            {
                new Label { Text = "身分證字號", Left = 10, Top = 15, Width = 78 }, Id, new Label { Text = "開戶別", Left = 10, Top = 45, Width = 78 }, Type,
                new Label { Text = "密碼", Left = 10, Top = 75, Width = 78 }, Password, ok, cancel,
            });
            AcceptButton = ok;
            CancelButton = cancel;
        }
    }

    /// <summary>One booked fill leg (Market "I" domestic/"O" foreign, Side "B"/"S", PositionEffect O/C/D/A = OPEN/COVER/DAYTRADE/AUTO).</summary>
    internal class Fill
    {
        public string BrokerId, Account, Trader, Market, Exchange, Symbol, ComId, ComYM, CP, Side, TradeDate, OrderNo, MarketNo, Cnt, WebID,
            PositionEffect, SpreadKey, Currency;
        public decimal Strike, Price;
        public int Qty;
        public bool DayTrade;
    }

    /// <summary>Ledger.Fills: every fill of the broker's day, in order, for positions and P/L; read and write it under Ledger.Sync.</summary>
    internal static class Ledger
    {
        internal static readonly object Sync = new object();
        internal static readonly List<Fill> Fills = new List<Fill>();
    }
}
