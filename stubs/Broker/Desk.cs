// Broker stand-in: the simulated exchange behind order entry (products, moving prices, order book, fills, the day's report journal).
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using Intelligence;
using Package;

namespace Smart
{
    /// <summary>One leg of an order: the contract and whether it trades on the order's side (+1) or against it (-1).</summary>
    internal class SimLeg
    {
        public string Symbol, ComId, ComYM, CP = "F", Exchange, Underlying;
        public decimal Strike;
        public int Sign = 1, MonthsAway;
        public bool Option;
    }

    internal class SimOrder
    {
        public bool Foreign, Triggered;
        public long RequestId;
        public string BrokerId, Account, Trader, OrderNo, AsOrderNo, CNT, OrgCnt, WebID, TradeDate, ClientTime, Symbol, Market, Side, KeyIn,
            Exchange = "TIMEX", DayTrade = "N";
        public List<SimLeg> Legs;
        public PRICE_FLAG PriceFlag;
        public TIME_IN_FORCE Tif;
        public POSITION_EFFECT Effect;
        public decimal Price, StopPrice, DealValue;
        public int Qty, Leaves, Cum;
        public bool Cancelled;
    }

    /// <summary>The broker's desk, shared by every session of the process: all state sits under Sync.</summary>
    internal static class Desk
    {
        internal static readonly object Sync = Ledger.Sync;
        internal static readonly List<TaiFexCom> Sessions = new List<TaiFexCom>();
        static readonly List<SimOrder> orders = new List<SimOrder>();
        static readonly List<KeyValuePair<string, PackageBase>> journal = new List<KeyValuePair<string, PackageBase>>();
        static readonly Dictionary<string, decimal> levels = new Dictionary<string, decimal>();
        static readonly Random random = new Random();
        static System.Threading.Timer ticker;
        static int orderSeq, fillSeq;

        // Underlying levels and price ticks: domestic futures and their options, and the foreign contracts served.
        static readonly Dictionary<string, string> domesticFutures = new Dictionary<string, string> { { "TXF", "TX" }, { "MXF", "TX" }, { "EXF", "EX" }, { "FXF", "FX" } };
        static readonly Dictionary<string, string> domesticOptions = new Dictionary<string, string> { { "TXO", "TX" }, { "TEO", "EX" }, { "TFO", "FX" } };
        static readonly Dictionary<string, decimal[]> bases = new Dictionary<string, decimal[]>
        {
            { "TX", new[] { 17000m, 1m } }, { "EX", new[] { 480m, 0.05m } }, { "FX", new[] { 1500m, 0.2m } },
            { "CME:ES", new[] { 4500m, 0.25m } }, { "CME:NQ", new[] { 15000m, 0.25m } }, { "CME_CBT:YM", new[] { 35000m, 1m } },
            { "NYMEX:CL", new[] { 75m, 0.01m } }, { "SGX:TW", new[] { 410m, 0.1m } }, { "SGX:CN", new[] { 12000m, 1m } },
            { "OSE:NK", new[] { 33000m, 10m } }, { "HKEX:HSI", new[] { 18000m, 1m } }, { "SFE:AP", new[] { 7000m, 1m } },
        };
        const string CallMonths = "ABCDEFGHIJKL", PutMonths = "MNOPQRSTUVWX";

        internal static string Now(string format) { return DateTime.Now.ToString(format, CultureInfo.InvariantCulture); }

        /// <summary>Topic of an account's domestic or foreign reports.</summary>
        internal static string Topic(string brokerId, string account, bool foreign) { return "RPT." + (foreign ? "O." : "I.") + brokerId + "-" + account; }

        /// <summary>Month part of a contract code: A-L (calls, futures) or M-X (puts) plus the year's last digit; a custom (5-letter) product keeps its yymmdd date. "" when malformed.</summary>
        internal static string MonthPart(string commodity, string ym, string cp)
        {
            ym = (ym ?? "").Trim();
            int n;
            if (ym.Length != 6 || !int.TryParse(ym, out n)) return "";
            if ((commodity ?? "").Length == 5) return cp + ym;
            int month = int.Parse(ym.Substring(4, 2));
            if (month < 1 || month > 12) return "";
            return (cp == "P" ? PutMonths : CallMonths)[month - 1].ToString() + ym[3];
        }

        /// <summary>Reads a domestic full symbol back into its legs (see GenFutSymbol/GenOptSymbol/GenOptDoubleSymbol); null when it names no product.</summary>
        internal static List<SimLeg> ParseDomestic(string symbol, SIDE_FLAG side)
        {
            string[] parts = (TaiFexCom.SpreadSymbol(symbol, side) ?? "").Trim().ToUpperInvariant().Split('/');
            if (parts.Length > 2) return null;
            bool km = parts[0].Length > 5 && parts[0].Substring(0, 5).All(char.IsLetter);
            string com = parts[0].Substring(0, Math.Min(parts[0].Length, km ? 5 : 3));
            string key = com.Substring(0, Math.Min(3, com.Length)), und;
            bool option = domesticOptions.TryGetValue(key, out und);
            if (!option && !domesticFutures.TryGetValue(key, out und)) return null;
            List<SimLeg> legs = new List<SimLeg>();
            char orderSide = side == SIDE_FLAG.BUY ? 'B' : 'S';
            char[] sides = new char[parts.Length];
            for (int i = 0; i < parts.Length; i++)
            {
                string rest = i == 0 ? parts[0].Substring(com.Length) : parts[i];
                sides[i] = orderSide;
                int colon = rest.IndexOf(':');
                if (colon >= 0)
                {
                    if (rest.Length != colon + 2 || "BS".IndexOf(rest[colon + 1]) < 0) return null;
                    sides[i] = rest[colon + 1];
                    rest = rest.Substring(0, colon);
                }
                SimLeg leg = new SimLeg { ComId = com, Option = option, Underlying = und, Exchange = "TIMEX" };
                if (option)
                {
                    int strike;
                    if (rest.Length < 5 || !int.TryParse(rest.Substring(0, 5), NumberStyles.None, CultureInfo.InvariantCulture, out strike)) return null;
                    leg.Strike = strike;
                    rest = rest.Substring(5);
                }
                if (!ContractMonth(leg, rest, km)) return null;
                leg.Symbol = com + (option ? leg.Strike.ToString("00000") : "") + rest;
                legs.Add(leg);
            }
            // Futures spread: the order's side is the second (far) leg's, the first leg trades against it.
            if (legs.Count == 2 && !option) legs[0].Sign = -1;
            // Option spread: each leg carries its side; the order's side is the second leg's.
            if (legs.Count == 2 && option && sides[0] != sides[1]) legs[0].Sign = -1;
            return legs;
        }

        static bool ContractMonth(SimLeg leg, string code, bool km)
        {
            int year, month;
            if (km)
            {
                int ymd;
                if (leg.Option)
                {
                    if (code.Length != 7 || "CP".IndexOf(code[0]) < 0) return false;
                    leg.CP = code.Substring(0, 1);
                    code = code.Substring(1);
                }
                if (code.Length != 6 || !int.TryParse(code, NumberStyles.None, CultureInfo.InvariantCulture, out ymd)) return false;
                year = 2000 + ymd / 10000;
                month = ymd / 100 % 100;
                if (month < 1 || month > 12) return false;
                leg.ComYM = "20" + code;
            }
            else
            {
                if (code.Length != 2 || !char.IsDigit(code[1])) return false;
                month = CallMonths.IndexOf(code[0]) + 1;
                if (leg.Option && month == 0 && (month = PutMonths.IndexOf(code[0]) + 1) > 0) leg.CP = "P";
                else if (leg.Option) leg.CP = "C";
                if (month == 0 || (!leg.Option && CallMonths.IndexOf(code[0]) < 0)) return false;
                // The code holds one year digit: the year it names within this year -1 … +8.
                year = DateTime.Now.Year - 1;
                while (year % 10 != code[1] - '0') year++;
                leg.ComYM = year.ToString("0000") + month.ToString("00");
            }
            leg.MonthsAway = year * 12 + month - (DateTime.Now.Year * 12 + DateTime.Now.Month);
            return true;
        }

        /// <summary>A foreign leg, or null when the exchange does not list the contract or its kind does not fit the market.</summary>
        internal static SimLeg ParseForeign(string exchange, string comId, string comYM, decimal strike, char cp, MARKET_FLAG market)
        {
            string key = (exchange ?? "").Trim().ToUpperInvariant() + ":" + (comId ?? "").Trim().ToUpperInvariant();
            int ym;
            if (!bases.ContainsKey(key) || (comYM ?? "").Length != 6 || !int.TryParse(comYM, out ym) || ym % 100 < 1 || ym % 100 > 12) return null;
            bool option = cp == 'C' || cp == 'P';
            if (option != (market == MARKET_FLAG.OPTION) || (!option && cp != 'F') || (option && strike <= 0)) return null;
            return new SimLeg
            {
                Symbol = comId.Trim(), ComId = comId.Trim(), ComYM = comYM, Exchange = exchange.Trim(), Underlying = key, Option = option,
                CP = cp.ToString(), Strike = strike, MonthsAway = ym / 100 * 12 + ym % 100 - (DateTime.Now.Year * 12 + DateTime.Now.Month),
            };
        }

        /// <summary>The contract's current price: futures follow their underlying plus carry, options intrinsic plus time value.</summary>
        internal static decimal Price(SimLeg leg) { return PriceAt(leg, 0); }

        /// <summary>The price with the underlying moved by shift (the quote feed's delta).</summary>
        internal static decimal PriceAt(SimLeg leg, decimal shift)
        {
            decimal u = Level(leg.Underlying) + shift, tick = bases[leg.Underlying][1];
            if (!leg.Option) return Math.Max(tick, Round(u * (1 + 0.002m * leg.MonthsAway), tick));
            decimal intrinsic = Math.Max(0, leg.CP == "C" ? u - leg.Strike : leg.Strike - u);
            double away = (double)((u - leg.Strike) / (u * 0.04m));
            decimal time = u * 0.012m * (decimal)(Math.Exp(-away * away) * Math.Sqrt(1 + Math.Max(0, leg.MonthsAway)));
            decimal p = intrinsic + time;
            return Math.Max(0.1m, Round(p, p < 10 ? 0.1m : p < 50 ? 0.5m : 1m));
        }

        static decimal Round(decimal value, decimal tick) { return Math.Round(value / tick, MidpointRounding.AwayFromZero) * tick; }

        static decimal Level(string underlying)
        {
            decimal level;
            if (!levels.TryGetValue(underlying, out level)) levels[underlying] = level = bases[underlying][0];
            return level;
        }

        /// <summary>The combination's price from the order side's view: the legs on its side paid, the others received.</summary>
        internal static decimal ComboPrice(SimOrder o) { return o.Legs.Sum(l => l.Sign * Price(l)); }

        /// <summary>Books a new order; replies follow in the sender's queue, reports go out to the account's topic.</summary>
        internal static void Enter(TaiFexCom sender, SimOrder o)
        {
            lock (Sync)
            {
                o.OrderNo = (o.Foreign ? "F" : "A") + (++orderSeq).ToString("0000");
                o.AsOrderNo = "AS" + orderSeq.ToString("000000");
                o.TradeDate = Now("yyyyMMdd");
                o.Leaves = o.Qty;
                orders.Add(o);
                if (!o.Foreign)
                {
                    PT02002 ack = new PT02002 { RequestId = o.RequestId, CNT = o.CNT, WebID = o.WebID, OrderNo = o.OrderNo, BrokerId = o.BrokerId, Account = o.Account, Symbol = o.Symbol };
                    sender.Post(() => sender.RaiseMessage(ack));
                }
                Report(o, Build(o, "I", 0));
                Match(o);
                Start();
            }
        }

        /// <summary>The account's order with this number (and CNT and web id when given).</summary>
        internal static SimOrder Find(bool foreign, string brokerId, string account, string orderNo, string cnt, string webId)
        {
            Func<string, string, bool> fits = (given, have) => string.IsNullOrEmpty((given ?? "").Trim()) || given.Trim() == have;
            lock (Sync)
                return orders.LastOrDefault(o => o.Foreign == foreign && o.BrokerId == brokerId && o.Account == account
                    && o.OrderNo == (orderNo ?? "").Trim() && fits(cnt, o.CNT) && fits(webId, o.WebID));
        }

        /// <summary>Applies a change to a live order under the desk's lock, reports it and matches it again; -10 when cancelled, -9 when filled.</summary>
        internal static long Change(SimOrder o, string func, Func<long> apply)
        {
            lock (Sync)
            {
                if (o.Cancelled) return -10;
                if (o.Leaves == 0) return -9;
                int before = o.Leaves;
                long rc = apply();
                if (rc != 0) return rc;
                if (o.Leaves == 0) o.Cancelled = true;
                Report(o, Build(o, func, before));
                Match(o);
                return 0;
            }
        }

        /// <summary>Order report (func I/C/R/D/M, n = quantity before) or fill report (func "F" + fill number, n = quantity filled).</summary>
        static PackageBase Build(SimOrder o, string func, int n)
        {
            return o.Foreign ? TaiFexCom.ForeignReport(o, func, n) : TaiFexCom.DomesticReport(o, func, n);
        }

        static void Report(SimOrder o, PackageBase p)
        {
            string topic = Topic(o.BrokerId, o.Account, o.Foreign);
            journal.Add(new KeyValuePair<string, PackageBase>(topic, p));
            foreach (TaiFexCom s in Sessions)
                if (s.Subscribed(topic))
                {
                    TaiFexCom target = s;
                    target.Post(() => target.RaiseMessage(p));
                }
        }

        /// <summary>Orders still working (their margin is held).</summary>
        internal static IEnumerable<SimOrder> Resting { get { return orders.Where(o => !o.Cancelled && o.Leaves > 0); } }

        /// <summary>The day's reports on a topic, in the order they went out.</summary>
        internal static List<PackageBase> Journal(string topic)
        {
            lock (Sync) return journal.Where(j => j.Key == topic).Select(j => j.Value).ToList();
        }

        /// <summary>Fills the order whole at the market when its price allows; an IOC/FOK order that cannot fill is cancelled.</summary>
        static void Match(SimOrder o)
        {
            if (o.Cancelled || o.Leaves == 0) return;
            decimal market = ComboPrice(o);
            bool buy = o.Side == "B";
            if ((o.PriceFlag == PRICE_FLAG.STOP || o.PriceFlag == PRICE_FLAG.STOPLIMIT) && !o.Triggered)
            {
                if (buy ? market < o.StopPrice : market > o.StopPrice) return;
                o.Triggered = true;
            }
            bool limited = o.PriceFlag == PRICE_FLAG.LIMIT || o.PriceFlag == PRICE_FLAG.STOPLIMIT;
            if (limited && (buy ? market > o.Price : market < o.Price))
            {
                if (o.Tif == TIME_IN_FORCE.ROD) return;
                int before = o.Leaves;
                o.Leaves = 0;
                o.Cancelled = true;
                Report(o, Build(o, "C", before));
                return;
            }
            int qty = o.Leaves;
            string fillNo = (++fillSeq).ToString("00000");
            List<decimal> prices = o.Legs.Select(Price).ToList();
            for (int i = 0; i < o.Legs.Count; i++)
            {
                SimLeg l = o.Legs[i];
                bool legBuy = buy == (l.Sign > 0);
                Ledger.Fills.Add(new Fill
                {
                    BrokerId = o.BrokerId, Account = o.Account, Trader = o.Trader, Market = o.Foreign ? "O" : "I", Exchange = l.Exchange, Symbol = l.Symbol,
                    ComId = l.ComId, ComYM = l.ComYM, CP = l.CP, Strike = l.Strike, Side = legBuy ? "B" : "S", Qty = qty, Price = prices[i],
                    TradeDate = o.TradeDate, OrderNo = o.OrderNo, MarketNo = fillNo, Cnt = o.CNT, WebID = o.WebID,
                    PositionEffect = o.Effect.ToString().Substring(0, 1), DayTrade = o.Effect == POSITION_EFFECT.DAYTRADE || o.DayTrade == "Y",
                    SpreadKey = o.Legs.Count > 1 ? o.OrderNo + "-" + fillNo : "", Currency = Currency(l),
                });
            }
            o.Leaves = 0;
            o.Cum += qty;
            o.DealValue += market * qty;
            Report(o, Build(o, "F" + fillNo, qty));
        }

        internal static string Currency(SimLeg l)
        {
            switch (l.Exchange)
            {
                case "TIMEX": return "TWD";
                case "OSE": return "JPY";
                case "HKEX": return "HKD";
                case "SFE": return "AUD";
                default: return "USD";
            }
        }

        /// <summary>Starts the market clock: every half second each underlying moves a little and resting orders are matched.</summary>
        internal static void Start()
        {
            if (ticker != null) return;
            ticker = new System.Threading.Timer(_ =>
            {
                lock (Sync)
                {
                    foreach (string u in levels.Keys.ToList())
                        levels[u] = Math.Max(bases[u][1], levels[u] * (1 + (decimal)(random.NextDouble() - 0.5) * 0.002m));
                    foreach (SimOrder o in orders.Where(x => !x.Cancelled && x.Leaves > 0).ToList())
                        Match(o);
                }
            }, null, 500, 500);
        }
    }
}
