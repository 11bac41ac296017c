// Broker stand-in: the quote session QuoteCom as 002 calls it: connect, login, the contract list and quotes of the desk's moving prices (Desk.cs).
using System;
using System.Collections.Concurrent;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using System.Threading;
using Intelligence;
using Package;
using Smart;

namespace Intelligence
{
    public class QuoteCom : IDisposable
    {
        readonly BlockingCollection<PackageBase> outbox = new BlockingCollection<PackageBase>();
        readonly object sync = new object();
        readonly HashSet<string> subscribed = new HashSet<string>();
        readonly Dictionary<string, decimal> references = new Dictionary<string, decimal>();
        readonly Dictionary<string, int> volumes = new Dictionary<string, int>();
        readonly Random random = new Random();
        Thread worker;
        Timer feed;
        bool connected, disposed;

        public event OnRcvMessage_EventHandler OnRcvMessage;

        public QuoteCom(string host, ushort port, string sourceId, string token)
        {
            ServerHost = host;
            ServerPort = port;
            SourceId = sourceId;
        }

        public string ServerHost { get; private set; }
        public ushort ServerPort { get; private set; }
        public string SourceId { get; set; }
        public string LoginId { get; private set; }

        public void Connect(string host, ushort port)
        {
            ServerHost = host;
            ServerPort = port;
            // Connect only checks the host against BrokerData.Serves and queues a PI30001; it
            // opens no socket, whereas the broker's own quote session connects to its quote
            // server.
            connected = BrokerData.Serves(host);
            Send(new PI30001 { Status = connected ? COM_STATUS.CONNECT_READY : COM_STATUS.CONNECT_FAIL, Message = connected ? "報價連線成功" : "無法連線,不提供此主機的服務" });
        }

        /// <summary>Checks the credentials against the stand-in's accounts; on success the contract list follows.</summary>
        public void Login(string id, string pwd, char c)
        {
            BrokerData.Login found = BrokerData.Find(id);
            bool ok = connected && found != null && found.Password == pwd;
            if (ok) LoginId = id;
            Send(new PI30001 { Status = ok ? COM_STATUS.LOGIN_READY : COM_STATUS.LOGIN_FAIL, Message = !connected ? "尚未連線" : ok ? "報價登入成功" : "帳號或密碼錯誤" });
            if (ok) Send(new PI30002 { ProductList = Products() });
        }

        /// <summary>The last quote of one contract ("TW.code").</summary>
        public void RetriveLastPrice(string symbol)
        {
            PI30003 q;
            lock (Desk.Sync) q = Quote(Code(symbol), 0);
            if (q != null) Send(q);
        }

        /// <summary>Adds the contracts ("TW.a|TW.b|…") to the feed, which sends their quotes every half second.</summary>
        public void SubQuotes(string symbols)
        {
            lock (sync)
            {
                foreach (string s in (symbols ?? "").Split('|').Where(x => x.Trim().Length > 0)) subscribed.Add(Code(s));
                if (feed == null && !disposed) feed = new Timer(_ => Publish(), null, 500, 500);
            }
            lock (Desk.Sync) Desk.Start();
        }

        public void Dispose()
        {
            lock (sync)
            {
                disposed = true;
                if (feed != null) feed.Dispose();
                outbox.CompleteAdding();
            }
        }

        static string Code(string symbol)
        {
            symbol = (symbol ?? "").Trim().ToUpperInvariant();
            return symbol.StartsWith("TW.") ? symbol.Substring(3) : symbol;
        }

        static DateTime ThirdWednesday(int year, int month)
        {
            DateTime d = new DateTime(year, month, 15);
            while (d.DayOfWeek != DayOfWeek.Wednesday) d = d.AddDays(1);
            return d;
        }

        /// <summary>MX futures and the TXO chain (41 strikes, 100 apart, around the futures price) of the near month and the next.</summary>
        static string Products()
        {
            DateTime near = DateTime.Now > ThirdWednesday(DateTime.Now.Year, DateTime.Now.Month).AddHours(13.5) ? DateTime.Now.AddMonths(1) : DateTime.Now;
            List<string> codes = new List<string>();
            foreach (DateTime m in new[] { near, near.AddMonths(1) })
            {
                string ym = m.ToString("yyyyMM", CultureInfo.InvariantCulture), mx = "MXF" + Desk.MonthPart("MXF", ym, "F");
                decimal level;
                lock (Desk.Sync) level = Desk.Price(Desk.ParseDomestic(mx, SIDE_FLAG.BUY)[0]);
                codes.Add(mx);
                for (decimal k = Math.Round(level / 100) * 100 - 2000; k <= Math.Round(level / 100) * 100 + 2000; k += 100)
                    foreach (string cp in new[] { "C", "P" }) codes.Add("TXO" + k.ToString("00000") + Desk.MonthPart("TXO", ym, cp));
            }
            return string.Join(",", codes);
        }

        /// <summary>The contract's quote at the desk's price (caller holds Desk.Sync): bid and ask a tick around it, change against the first price seen.</summary>
        PI30003 Quote(string code, int traded)
        {
            List<SimLeg> legs = Desk.ParseDomestic(code, SIDE_FLAG.BUY);
            if (legs == null || legs.Count != 1) return null;
            SimLeg l = legs[0];
            // Every quote here is built from the simulated desk's price rather than relayed market
            // data. Bid and ask always sit exactly one tick from it: 0.1 below 10, 0.5 below 50,
            // else 1. For example, a price of 42 gives a bid of 41.5 and an ask of 42.5.
            decimal p = Desk.Price(l), tick = p < 10 ? 0.1m : p < 50 ? 0.5m : 1m, reference;
            int volume;
            lock (sync)
            {
                if (!references.TryGetValue(code, out reference)) references[code] = reference = p;
                volumes.TryGetValue(code, out volume);
                volumes[code] = volume += traded;
            }
            DateTime settle = ThirdWednesday(int.Parse(l.ComYM.Substring(0, 4)), int.Parse(l.ComYM.Substring(4)));
            return new PI30003
            {
                Symbol = code, Name = (l.Option ? "台指選擇權 " : "小型台指 ") + l.ComYM, Time = Desk.Now("HH:mm:ss"), SettleDate = settle.ToString("yyyyMMdd"),
                Bid = p - tick, Ask = p + tick, Last = p, Reference = reference, Change = p - reference, Volume = volume,
                Delta = l.Option ? Math.Round((Desk.PriceAt(l, 50) - Desk.PriceAt(l, -50)) / 100, 2) : 1,
            };
        }

        void Publish()
        {
            List<PI30003> quotes = new List<PI30003>();
            List<string> codes;
            lock (sync) codes = subscribed.ToList();
            lock (Desk.Sync)
                foreach (string c in codes)
                {
                    // Traded volume grows by a random 0 to 3 lots per contract on each half-second
                    // tick, not by real trades.
                    PI30003 q = Quote(c, random.Next(0, 4));
                    if (q != null) quotes.Add(q);
                }
            quotes.ForEach(Send);
        }

        /// <summary>Queues a package for the event thread, which raises it after the call has returned.</summary>
        void Send(PackageBase p)
        {
            lock (sync)
            {
                if (disposed) return;
                outbox.Add(p);
                if (worker == null)
                {
                    worker = new Thread(() =>
                    {
                        foreach (PackageBase next in outbox.GetConsumingEnumerable())
                        {
                            OnRcvMessage_EventHandler h = OnRcvMessage;
                            try { if (h != null && !disposed) h(this, next); }
                            catch (Exception) { }
                        }
                    }) { IsBackground = true, Name = "QuoteCom events" };
                    worker.Start();
                }
            }
        }
    }
}

namespace Package
{
    /// <summary>Quote session status: the result of Connect (CONNECT_READY/CONNECT_FAIL) and Login (LOGIN_READY/LOGIN_FAIL).</summary>
    public partial class PI30001 : PackageBase
    {
        public PI30001() { DT = 30001; }
        public COM_STATUS Status { get; set; }
        public string Message { get; set; }
    }

    /// <summary>The contracts served after login, comma separated, the near month first.</summary>
    public partial class PI30002 : PackageBase
    {
        public PI30002() { DT = 30002; }
        public string ProductList { get; set; }
    }

    /// <summary>One contract's quote; Time is the server's HH:mm:ss, SettleDate yyyyMMdd.</summary>
    public partial class PI30003 : PackageBase
    {
        public PI30003() { DT = 30003; }
        public string Symbol { get; set; }
        public string Name { get; set; }
        public string Time { get; set; }
        public string SettleDate { get; set; }
        public decimal Bid { get; set; }
        public decimal Ask { get; set; }
        public decimal Last { get; set; }
        public decimal Reference { get; set; }
        public decimal Change { get; set; }
        public decimal Delta { get; set; }
        public int Volume { get; set; }
    }
}
