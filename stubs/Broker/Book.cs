// Broker stand-in: each account's book: open lots from the day's fills, closed trades, option expiry, combinations, money by currency and withdrawals.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using Intelligence;

namespace Smart
{
    /// <summary>An open piece of a position: the fill that opened it, its split number (拆單序號) and its combination ("" when single).</summary>
    internal class Lot
    {
        public Fill F;
        public SimLeg Leg;
        public Product P;
        public int Qty, SNo;
        public string SpKey = "";
        public bool Long { get { return F.Side == "B"; } }
        public string Contract { get { return F.Market + "|" + F.Exchange + "|" + F.ComId + "|" + F.ComYM + "|" + F.Strike + "|" + F.CP; } }
        /// <summary>The contract's current price (under Desk.Sync).</summary>
        public decimal Mark { get { return Desk.Price(Leg); } }
        public decimal Amount(decimal price) { return price * P.Multiplier * Qty; }
        public decimal Float { get { return (Mark - F.Price) * P.Multiplier * Qty * (Long ? 1 : -1); } }
        /// <summary>Margin of the lot alone: futures and sold options hold the product's margin per lot, bought options none (their premium is paid).</summary>
        public decimal Margin(bool maintenance) { return Leg.Option && Long ? 0 : Qty * (maintenance ? P.MMargin : P.Margin); }
    }

    /// <summary>A closed piece: the lot it closed, what closed it (a fill, the other lot of an offset, or a settlement) and the result.
    /// Code: 0 by an order, 1 offset (互抵), 2 designated close at a price, 3 expiry (Kind 1 exercised, 2 expired out of the money).</summary>
    internal class Closed
    {
        public Lot Open;
        public Fill Close;
        public int CloseSNo, Qty;
        public string Code, Kind = "", Date;
        public decimal PnL, Fee, Tax;
    }

    internal class Withdrawal
    {
        public string WebId, SeqNo, ApplyNo, Currency, Date, Time, Status = "申請中";
        public decimal Amt;
    }

    /// <summary>The books of every account, brought up to date from Ledger.Fills when asked; use under Ledger.Sync.</summary>
    internal class Book
    {
        static readonly Dictionary<string, Book> books = new Dictionary<string, Book>();
        static int seen;
        internal static int WithdrawSeq;

        public readonly string BrokerId, Account;
        public readonly List<Lot> Lots = new List<Lot>();
        public readonly List<Closed> Closed = new List<Closed>();
        public readonly List<Withdrawal> Withdrawals = new List<Withdrawal>();
        /// <summary>By currency code (TWD and US$ domestic; NTD, USD, JPY … foreign): the day's opening deposit, money moved today, fees and taxes.</summary>
        public readonly Dictionary<string, decimal> Deposit = new Dictionary<string, decimal>(), Moved = new Dictionary<string, decimal>(),
            Fees = new Dictionary<string, decimal>(), Taxes = new Dictionary<string, decimal>();
        /// <summary>The account's fee per lot by product id, from the catalogue.</summary>
        public readonly Dictionary<string, decimal> FeeSchedule;
        readonly Dictionary<string, int> splits = new Dictionary<string, int>();
        int combos;

        Book(string brokerId, string account)
        {
            BrokerId = brokerId;
            Account = account;
            AccountItem a = BrokerData.Account(brokerId, account);
            foreach (string d in (a == null ? "" : a.Deposit ?? "").Split('/'))
                if (d.Contains("=")) Deposit[d.Split('=')[0]] = decimal.Parse(d.Split('=')[1], CultureInfo.InvariantCulture);
            FeeSchedule = Catalog.All.ToDictionary(p => p.Id, p => p.Fee);
        }

        /// <summary>The account's book with the day's fills booked and its expired options settled.</summary>
        internal static Book Of(string brokerId, string account)
        {
            for (; seen < Ledger.Fills.Count; seen++) Get(Ledger.Fills[seen].BrokerId, Ledger.Fills[seen].Account).Add(Ledger.Fills[seen]);
            Book b = Get(brokerId, account);
            b.Expire();
            return b;
        }

        static Book Get(string brokerId, string account)
        {
            Book b;
            if (!books.TryGetValue(brokerId + "-" + account, out b)) books[brokerId + "-" + account] = b = new Book(brokerId, account);
            return b;
        }

        internal static decimal Amt(Dictionary<string, decimal> d, string key) { decimal v; d.TryGetValue(key ?? "", out v); return v; }
        static void Add(Dictionary<string, decimal> d, string key, decimal v) { d[key] = Amt(d, key) + v; }
        internal void Move(string currency, decimal amount) { Add(Moved, currency, amount); }

        /// <summary>Books a fill: fee and tax; a cover, day-trade or auto fill first closes opposite lots of the contract (singles first, oldest first).</summary>
        void Add(Fill f)
        {
            Lot lot = new Lot
            {
                F = f, Qty = f.Qty, SpKey = f.SpreadKey ?? "", P = Catalog.Of(f.Exchange, f.ComId),
                Leg = f.Market == "I" ? Desk.ParseDomestic(f.Symbol, SIDE_FLAG.BUY)[0]
                    : Desk.ParseForeign(f.Exchange, f.ComId, f.ComYM, f.Strike, f.CP[0], f.CP == "F" ? MARKET_FLAG.FUTURE : MARKET_FLAG.OPTION),
            };
            lot.SNo = NextSNo(f);
            Add(Fees, f.Currency, Amt(FeeSchedule, lot.P.Id) * f.Qty);
            Add(Taxes, f.Currency, lot.P.TaxRate * lot.Amount(f.Price));
            if (f.PositionEffect != "O")
                foreach (Lot open in Lots.Where(x => x.Contract == lot.Contract && x.Long != lot.Long).OrderBy(x => x.SpKey != "").ToList())
                    if (lot.Qty > 0) Close(open, lot, Math.Min(open.Qty, lot.Qty), "0");
            if (lot.Qty > 0) Lots.Add(lot);
        }

        int NextSNo(Fill f)
        {
            int n;
            splits.TryGetValue(f.OrderNo + "/" + f.MarketNo, out n);
            return splits[f.OrderNo + "/" + f.MarketNo] = n + 1;
        }

        /// <summary>Closes n lots of open against by (both lose n; a closed piece leaves its combination) and books the result.</summary>
        Closed Close(Lot open, Lot by, int n, string code)
        {
            Unpair(open);
            Unpair(by);
            Closed c = new Closed
            {
                Open = open, Close = by.F, CloseSNo = by.SNo, Qty = n, Code = code, Date = Desk.Now("yyyyMMdd"),
                PnL = (by.F.Price - open.F.Price) * open.P.Multiplier * n * (open.Long ? 1 : -1),
                Fee = Amt(FeeSchedule, open.P.Id) * n * (code == "3" ? 1 : 2),
                Tax = open.P.TaxRate * (open.F.Price + by.F.Price) * open.P.Multiplier * n,
            };
            Closed.Add(c);
            open.Qty -= n;
            by.Qty -= n;
            Lots.RemoveAll(x => x.Qty == 0);
            return c;
        }

        /// <summary>A closing trade of the lot at a price (settlement, designated price or the market's), not from the desk.</summary>
        static Fill Settle(Lot l, decimal price, string date)
        {
            Fill f = l.F;
            return new Fill
            {
                BrokerId = f.BrokerId, Account = f.Account, Trader = f.Trader, Market = f.Market, Exchange = f.Exchange, Symbol = f.Symbol, ComId = f.ComId,
                ComYM = f.ComYM, CP = f.CP, Strike = f.Strike, Side = l.Long ? "S" : "B", Qty = l.Qty, Price = price, TradeDate = date, OrderNo = "", MarketNo = "",
                Cnt = "", WebID = "", PositionEffect = "C", SpreadKey = "", Currency = f.Currency,
            };
        }

        /// <summary>Options past their last trading day are settled at their value against the underlying: exercised in the money, else expired.</summary>
        void Expire()
        {
            foreach (Lot l in Lots.Where(x => x.Leg.Option && Catalog.Expiry(x.F.ComYM) < DateTime.Today).ToList())
            {
                decimal u = Desk.Price(new SimLeg { Underlying = l.Leg.Underlying });
                decimal value = Math.Max(0, l.F.CP == "C" ? u - l.F.Strike : l.F.Strike - u);
                Fill f = Settle(l, value, Catalog.Expiry(l.F.ComYM).ToString("yyyyMMdd", CultureInfo.InvariantCulture));
                Close(l, new Lot { F = f, Leg = l.Leg, P = l.P, Qty = l.Qty }, l.Qty, "3").Kind = value > 0 ? "1" : "2";
            }
        }

        /// <summary>Closes n lots from the list (in order) at the price, or at the market's when it is 0, as an application does.</summary>
        internal void CloseAt(List<Lot> lots, int n, decimal price, string code)
        {
            foreach (Lot l in lots)
            {
                int m = Math.Min(n, l.Qty);
                if (m == 0) continue;
                Fill f = Settle(l, price > 0 ? price : l.Mark, Desk.Now("yyyyMMdd"));
                Close(l, new Lot { F = f, Leg = l.Leg, P = l.P, Qty = m }, m, code);
                n -= m;
            }
        }

        /// <summary>Offsets n lots of a bought and a sold lot of one contract (互抵): the older is the opening trade, the newer closes it at its own price.</summary>
        internal void Net(Lot a, Lot b, int n)
        {
            if (Lots.IndexOf(a) > Lots.IndexOf(b)) Close(b, a, n, "1");
            else Close(a, b, n, "1");
        }

        /// <summary>The open lot a trade reference names: trade date (any separators), order number, fill number (成交序號) and split number; blank parts match any.</summary>
        internal Lot Find(string date, string ordNo, string matchNo, string seqNo)
        {
            string d = new string((date ?? "").Where(char.IsDigit).ToArray()), m = (matchNo ?? "").Trim();
            int s;
            bool anySeq = !int.TryParse(seqNo, out s);
            return Lots.FirstOrDefault(l => l.F.OrderNo == (ordNo ?? "").Trim() && (d == "" || d == l.F.TradeDate) && (m == "" || m == l.F.MarketNo) && (anySeq || s == l.SNo));
        }

        /// <summary>Open lots of one contract on one side, singles first; cp ' ' matches any.</summary>
        internal List<Lot> Open(string exchange, string comId, string comYM, decimal strike, char cp, bool buy)
        {
            string market = Query.Fits(exchange, "TIMEX") ? "I" : "O";
            return Lots.Where(l => l.F.Market == market && Query.Fits(exchange, l.F.Exchange) && string.Equals((comId ?? "").Trim(), l.F.ComId, StringComparison.OrdinalIgnoreCase)
                && (comYM ?? "").Trim() == l.F.ComYM && strike == l.F.Strike && (cp == ' ' || char.ToUpperInvariant(cp).ToString() == l.F.CP) && l.Long == buy)
                .OrderBy(l => l.SpKey != "").ToList();
        }

        internal Lot Partner(Lot l) { return l == null || l.SpKey == "" ? null : Lots.FirstOrDefault(x => x != l && x.SpKey == l.SpKey); }

        void Unpair(Lot l)
        {
            Lot p = Partner(l);
            if (p != null) p.SpKey = "";
            l.SpKey = "";
        }

        /// <summary>Two single lots of one product that make a spread: futures of two months on opposite sides, options of one kind on
        /// opposite sides, or a sold call with a sold put.</summary>
        internal static bool Combinable(Lot a, Lot b)
        {
            return a != b && a.SpKey == "" && b.SpKey == "" && a.F.Market == b.F.Market && a.F.ComId == b.F.ComId && a.Contract != b.Contract
                && (a.Leg.Option && a.F.CP != b.F.CP ? !a.Long && !b.Long : a.Long != b.Long);
        }

        /// <summary>n lots of l as a lot of their own (the next split number) when l holds more, else l.</summary>
        Lot Piece(Lot l, int n)
        {
            if (n >= l.Qty) return l;
            Lot p = new Lot { F = l.F, Leg = l.Leg, P = l.P, Qty = n, SNo = NextSNo(l.F), SpKey = l.SpKey };
            l.Qty -= n;
            Lots.Insert(Lots.IndexOf(l) + 1, p);
            return p;
        }

        internal void Combine(Lot a, Lot b, int n)
        {
            a = Piece(a, n);
            b = Piece(b, n);
            a.SpKey = b.SpKey = "C" + (++combos);
        }

        /// <summary>Takes n lots of a combination apart.</summary>
        internal void Split(Lot a, int n)
        {
            Lot b = Partner(a);
            a = Piece(a, n);
            b = Piece(b, n);
            a.SpKey = b.SpKey = "";
        }

        /// <summary>Splits every combination (split), offsets every bought lot against a sold lot of its contract (net), then combines what can be.</summary>
        internal string Reorganize(bool split, bool net)
        {
            int s = 0, o = 0, c = 0;
            Lot[] p;
            foreach (Lot l in Lots.Where(x => split && x.SpKey != ""))
            {
                l.SpKey = "";
                s++;
            }
            while (net && (p = Pair((a, b) => a.Contract == b.Contract && a.Long && !b.Long)) != null)
            {
                o += Math.Min(p[0].Qty, p[1].Qty);
                Net(p[0], p[1], Math.Min(p[0].Qty, p[1].Qty));
            }
            for (; (p = Pair(Combinable)) != null; c++) Combine(p[0], p[1], Math.Min(p[0].Qty, p[1].Qty));
            return "拆解 " + s / 2 + " 組，互抵 " + o + " 口，組合 " + c + " 組";
        }

        Lot[] Pair(Func<Lot, Lot, bool> fits) { return (from a in Lots from b in Lots where fits(a, b) select new[] { a, b }).FirstOrDefault(); }

        /// <summary>A lot's margin; a combination holds the larger of its legs' on the first leg.</summary>
        internal decimal LotMargin(Lot l, bool maintenance)
        {
            Lot p = Partner(l);
            if (p == null) return l.Margin(maintenance);
            return Lots.IndexOf(l) < Lots.IndexOf(p) ? Math.Max(l.Margin(maintenance), p.Margin(maintenance)) : 0;
        }

        internal static bool Domestic(string currency) { return currency == "TWD" || currency == "US$"; }

        /// <summary>Currencies of the domestic (TWD, US$) or the foreign account that hold money or positions; TWD always.</summary>
        internal List<string> Currencies(bool domestic)
        {
            return Deposit.Keys.Concat(Moved.Keys).Concat(Fees.Keys).Concat(Lots.Select(l => l.F.Currency)).Concat(new[] { "TWD" }).Distinct()
                .Where(c => Domestic(c) == domestic).OrderBy(c => c != "TWD").ThenBy(c => c).ToList();
        }

        /// <summary>The equity figures of one currency as P001626 names them (the form's headers): balance, P/L, premiums, margins, excess and what can be withdrawn.</summary>
        internal Dictionary<string, object> Sheet(string currency)
        {
            List<Lot> lots = Lots.Where(l => l.F.Currency == currency).ToList();
            List<Lot> buys = lots.Where(l => l.Leg.Option && l.Long).ToList(), sells = lots.Where(l => l.Leg.Option && !l.Long).ToList();
            List<Closed> closed = Closed.Where(c => c.Open.F.Currency == currency).ToList();
            List<Fill> fills = Ledger.Fills.Where(f => f.BrokerId == BrokerId && f.Account == Account && f.Currency == currency && f.CP != "F").ToList();
            Func<string, decimal> premium = side => fills.Where(f => f.Side == side).Sum(f => f.Price * Catalog.Of(f.Exchange, f.ComId).Multiplier * f.Qty);
            Func<SimOrder, SimLeg, bool> buying = (o, l) => l.Option && (o.Side == "B") == (l.Sign > 0);
            List<SimOrder> orders = Desk.Resting.Where(o => o.BrokerId == BrokerId && o.Account == Account && Desk.Currency(o.Legs[0]) == currency).ToList();
            decimal realized = closed.Sum(c => c.PnL), futures = lots.Where(l => !l.Leg.Option).Sum(l => l.Float);
            decimal paid = buys.Sum(l => l.Amount(l.F.Price)), received = sells.Sum(l => l.Amount(l.F.Price)), bval = buys.Sum(l => l.Amount(l.Mark)),
                sval = sells.Sum(l => l.Amount(l.Mark)), fee = Amt(Fees, currency), tax = Amt(Taxes, currency);
            decimal balance = Amt(Deposit, currency) + Amt(Moved, currency) + realized - fee - tax + received - paid, equity = balance + futures, worth = equity + bval - sval;
            decimal iamt = lots.Sum(l => LotMargin(l, false)), mamt = lots.Sum(l => LotMargin(l, true)), full = lots.Sum(l => l.Margin(false)), fullm = lots.Sum(l => l.Margin(true));
            decimal ordpremium = orders.Sum(o => o.Leaves * o.Legs.Where(l => buying(o, l)).Sum(l => Desk.Price(l) * Catalog.Of(l.Exchange, l.ComId).Multiplier));
            decimal ordamt = orders.Sum(o => o.Leaves * o.Legs.Max(l => buying(o, l) ? 0 : Catalog.Of(l.Exchange, l.ComId).Margin)) + ordpremium;
            decimal excess = worth - iamt;
            return new Dictionary<string, object>
            {
                { "Currency", currency }, { "LCTDAB", Amt(Deposit, currency) }, { "ORIGNFEE", fee }, { "TAXAMT", Catalog.Rate(currency) }, { "CTAXAMT", tax },
                { "DWAMT", Amt(Moved, currency) }, { "OSPRTLOS", realized }, { "PRTLOS", futures }, { "BMKTVAL", bval }, { "SMKTVAL", sval }, { "OPREMIUM", ordpremium },
                { "OPREMIUM1", paid }, { "OPREMIUM2", received }, { "TPREMIUM", premium("S") - premium("B") }, { "EQUITY", equity }, { "IAMT", iamt }, { "MAMT", mamt },
                { "EXCESS", excess }, { "ORDEXCESS", excess - ordamt }, { "ORDAMT", ordamt }, { "ORDAMTNOCN", excess - ordamt },
                { "ExProfit", closed.Where(c => c.Code == "3").Sum(c => c.PnL) }, { "Premium", bval - paid + received - sval }, { "PTime", Desk.Now("HHmmss") },
                { "FloatProfit", futures }, { "ORDIAMT", full }, { "ORDMAMT", fullm }, { "DayTradeAMT", lots.Where(l => l.F.DayTrade).Sum(l => LotMargin(l, false)) },
                { "ReductionAMT", full - iamt }, { "balance", balance }, { "IPremium", premium("S") }, { "OPremium", premium("B") },
                { "FULLMTRISK", fullm == 0 ? 999.99m : Math.Round(worth / fullm * 100, 2) }, { "FULLRISK", full == 0 ? 999.99m : Math.Round(equity / full * 100, 2) },
                { "MarginCall", worth < mamt ? iamt - worth : 0 }, { "ActMarketValue", worth }, { "MarginCall1", excess },
                { "TPRTLOS", closed.Where(c => !c.Open.Leg.Option).Sum(c => c.PnL - c.Fee - c.Tax) }, { "WithdrawMnt", Math.Max(0, Math.Min(balance, excess - ordamt)) },
            };
        }
    }
}
