// Broker stand-in: account queries, money requests, notices and combine/split applications, answered from the accounts' books (Book.cs).
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using System.Reflection;
using Intelligence;
using Package;

namespace Intelligence
{
    public enum Currency_Excode { TwdUsd, UsdTwd }
    /// <summary>ApplyWithdraw's kind as the sample client sends it: TWD for an application (申請), USD for a cancel (取消).</summary>
    public enum Withdraw_Kind { TWD, USD }
    public enum Withdraw_Type { RETRIVE_TODAY, RETRIVE_HISTORY }
    public enum Notice_Market { OPTIONS, FUTURES, SECURITY }
    public enum Notice_Kind { CURRENT, HISTORY, RULE }
}

namespace Smart
{
    /// <summary>What the replies share: number text, filters, and filling a package's text fields by name.</summary>
    internal static class Query
    {
        internal static string N(decimal d) { return Math.Round(d, 4).ToString("0.####", CultureInfo.InvariantCulture); }

        /// <summary>A filter: blank or "*" matches all, numbers compare as numbers, text without case.</summary>
        internal static bool Fits(string filter, string value)
        {
            decimal a, b;
            filter = (filter ?? "").Trim();
            if (filter == "" || filter == "*") return true;
            if (decimal.TryParse(filter, NumberStyles.Number, CultureInfo.InvariantCulture, out a) && decimal.TryParse(value, NumberStyles.Number, CultureInfo.InvariantCulture, out b)) return a == b;
            return string.Equals(filter, value, StringComparison.OrdinalIgnoreCase);
        }

        /// <summary>A yyyyMMdd date within from..to (any separators; blank ends are open).</summary>
        internal static bool Within(string date, string from, string to)
        {
            Func<string, string> digits = s => new string((s ?? "").Where(char.IsDigit).ToArray());
            return (digits(from) == "" || string.CompareOrdinal(date, digits(from)) >= 0) && (digits(to) == "" || string.CompareOrdinal(date, digits(to)) <= 0);
        }

        /// <summary>Name/value pairs, added to d when given.</summary>
        internal static Dictionary<string, object> V(Dictionary<string, object> d, params object[] pairs)
        {
            d = d ?? new Dictionary<string, object>();
            for (int i = 0; i < pairs.Length; i += 2) d[(string)pairs[i]] = pairs[i + 1];
            return d;
        }

        /// <summary>Sets every text field of the package from the values of the same name (decimals as N), the others to blank.</summary>
        internal static T Fill<T>(T p, Dictionary<string, object> v, string blank = "")
        {
            foreach (FieldInfo f in typeof(T).GetFields())
                if (f.FieldType == typeof(string))
                    f.SetValue(p, !v.ContainsKey(f.Name) ? blank : v[f.Name] is decimal ? N((decimal)v[f.Name]) : Convert.ToString(v[f.Name], CultureInfo.InvariantCulture));
            return p;
        }
    }

    public partial class TaiFexCom
    {
        /// <summary>Query code for an account that is not one of the logged-in ID's: no permission.</summary>
        const long NoPermission = -1, NoPosition = -12, NotCombinable = -13;

        static string Market(string market) { return (market ?? "").Trim().StartsWith("I", StringComparison.OrdinalIgnoreCase) ? "I" : "O"; }

        /// <summary>Answers a query for a logged-in account from its book; the reply follows on the event thread. -1 for any other account.</summary>
        long Answer(string brokerId, string account, Func<Book, PackageBase> reply)
        {
            brokerId = (brokerId ?? "").Trim();
            account = (account ?? "").Trim();
            if (login == null || GetBrokerIdAccount(brokerId, account) == null) return NoPermission;
            PackageBase p;
            lock (Ledger.Sync) p = reply(Book.Of(brokerId, account));
            PostMessage(p);
            return 0;
        }

        /// <summary>An application: -2 before a login, -3 for another's account, else what act returns: a refusal code, or the reply that follows.</summary>
        long Apply(string brokerId, string account, Func<Book, object> act)
        {
            brokerId = (brokerId ?? "").Trim();
            account = (account ?? "").Trim();
            if (login == null) return -2;
            if (GetBrokerIdAccount(brokerId, account) == null) return -3;
            object r;
            lock (Ledger.Sync) r = act(Book.Of(brokerId, account));
            if (r is long) return (long)r;
            PostMessage((PackageBase)r);
            return 0;
        }

        static string Due(string comYM) { return Catalog.Expiry(comYM).ToString("yyyyMMdd", CultureInfo.InvariantCulture); }

        public long RetrivePositionSum(string market, string brokerId, string account, string trader, string group)
        {
            return Answer(brokerId, account, b =>
            {
                P001616 p = new P001616();
                foreach (IGrouping<string, Lot> g in b.Lots.Where(l => l.F.Market == Market(market) && Query.Fits(trader, l.F.Trader)).GroupBy(l => l.F.Trader + "|" + l.Contract + "|" + l.F.Side))
                {
                    Lot l = g.First();
                    decimal avg = g.Sum(x => x.F.Price * x.Qty) / g.Sum(x => x.Qty);
                    p.p001616_2.Add(Query.Fill(new P001616_2(), Query.V(null, "BrokerId", b.BrokerId, "Account", b.Account, "Group", group, "Trader", l.F.Trader,
                        "Exchange", l.F.Exchange, "ComType", l.Leg.Option ? "O" : "F", "ComID", l.F.ComId, "ComYM", l.F.ComYM, "StrikePrice", l.F.Strike, "CP", l.F.CP,
                        "BS", l.F.Side, "DeliveryDate", Due(l.F.ComYM), "Currency", l.F.Currency, "OTQty", g.Sum(x => x.Qty), "TrdPrice", l.Mark, "MPrice", l.Mark,
                        "PRTLOS", g.Sum(x => x.Float), "DealPrice", avg)));
                }
                p.Rows = p.p001616_2.Count;
                return p;
            });
        }

        /// <summary>A lot's fields as 1618 names them; suffix "2" for the second leg of a combination.</summary>
        static Dictionary<string, object> LegFields(Book b, Lot l, string s)
        {
            return Query.V(null, "OrdNo" + s, l.F.OrderNo, "MarketNo" + s, l.F.MarketNo, "sNo" + s, l.SNo, "TradeDate" + s, l.F.TradeDate, "ComID" + s, l.F.ComId,
                "BS" + s, l.F.Side, "ComType" + s, l.Leg.Option ? "O" : "F", "CP" + s, l.F.CP, "StrikePrice" + s, l.F.Strike, "ComYM" + s, l.F.ComYM, "Qty" + s, l.Qty,
                "TrdPrice" + s, l.Mark, "MPrice" + s, l.Mark, "PRTLOS" + s, l.Float, "InitialMargin" + s, b.LotMargin(l, false), "MTMargin" + s, b.LotMargin(l, true),
                "Currency" + s, l.F.Currency, "DealPrice" + s, l.F.Price, "MixQty" + s, l.SpKey == "" ? 0 : l.Qty, "DayTrade" + s, l.F.DayTrade ? "Y" : "N");
        }

        public long RetrivePositionDetail(string market, string brokerId, string account, string trader, string group)
        {
            return Answer(brokerId, account, b =>
            {
                P001618 p = new P001618();
                foreach (Lot l in b.Lots.Where(x => x.F.Market == Market(market) && Query.Fits(trader, x.F.Trader)))
                {
                    Lot two = b.Partner(l);
                    if (two != null && b.Lots.IndexOf(two) < b.Lots.IndexOf(l)) continue;
                    Dictionary<string, object> v = LegFields(b, l, "");
                    if (two != null) foreach (KeyValuePair<string, object> kv in LegFields(b, two, "2")) v[kv.Key] = kv.Value;
                    p.p001618_2.Add(Query.Fill(new P001618_2(), Query.V(v, "BrokerId", b.BrokerId, "Account", b.Account, "Group", group, "Trader", l.F.Trader,
                        "Exchange", l.F.Exchange, "SeqNo", l.F.Market == "O" ? l.F.MarketNo : "", "FcmActNo", l.F.Market == "O" ? b.Account : "",
                        "TradeType", l.F.PositionEffect, "FCM", l.F.Market == "O" ? "FCM01" : "", "DeliveryDate", Due(l.F.ComYM), "CloseDate", l.F.Market == "O" ? Due(l.F.ComYM) : "", "WEB", l.F.WebID, "Cnt", l.F.Cnt, "SPREAD", two == null ? "N" : "Y",
                        "spKey", l.SpKey)));
                }
                p.Rows = p.p001618_2.Count;
                return p;
            });
        }

        static IEnumerable<Closed> Closes(Book b, string market, string trader, string comId, string comYM, string strike, string cp, string exchange)
        {
            return b.Closed.Where(c => c.Open.F.Market == Market(market) && Query.Fits(trader, c.Open.F.Trader) && Query.Fits(comId, c.Open.F.ComId)
                && Query.Fits(comYM, c.Open.F.ComYM) && Query.Fits(strike, Query.N(c.Open.F.Strike)) && Query.Fits(cp, c.Open.F.CP) && Query.Fits(exchange, c.Open.F.Exchange));
        }

        /// <summary>A closed trade as 1624 and 1645 name it: the closing trade (1), the closed one (2) and the result.</summary>
        static Dictionary<string, object> ClosedFields(Book b, Closed c, string group)
        {
            Fill o = c.Open.F, x = c.Close;
            decimal size = c.Open.P.Multiplier * c.Qty;
            return Query.V(null, "Market", o.Market, "BrokerId", b.BrokerId, "Account", b.Account, "Group", group, "Trader", o.Trader, "Exchange", o.Exchange,
                "OccDT", c.Date, "TrdDT1", x.TradeDate, "OrdNo1", x.OrderNo, "FirmOrd1", x.MarketNo, "OffsetSpliteSeqNo", c.CloseSNo == 0 ? "" : c.CloseSNo.ToString(),
                "TrdDT2", o.TradeDate, "OrdNo2", o.OrderNo, "FirmOrd2", o.MarketNo, "OffsetSpliteSeqNo2", c.Open.SNo, "OffsetCode", c.Code, "offset", c.Code == "1" ? "Y" : "N",
                "BS", x.Side, "ComID", x.ComId, "ComYM", o.ComYM, "StrikePrice", o.Strike, "CP", o.CP, "ComID2", o.ComId, "Qty1", c.Qty, "Qty2", c.Qty,
                "TrdPrice1", x.Price, "TrdPrice2", o.Price, "PRTLOS", c.PnL, "AENO", o.Trader, "Currency", o.Currency, "CTAXAMT", c.Tax, "ORIGNFEE", c.Fee,
                "Premium1", c.Open.Leg.Option ? x.Price * size : 0m, "Premium2", c.Open.Leg.Option ? o.Price * size : 0m, "InNo1", x.WebID, "InNo2", o.WebID,
                "Cnt1", x.Cnt, "Cnt2", o.Cnt, "OSRTLOS", c.PnL - c.Fee - c.Tax, "CurrencyRate", Catalog.Rate(o.Currency));
        }

        public long RetriveCOVER(string market, string brokerId, string account, string trader, string comId, string comYM, string strike,
            string cp, string exchange, string group)
        {
            return Answer(brokerId, account, b =>
            {
                P001614 p = new P001614();
                foreach (IGrouping<string, Closed> g in Closes(b, market, trader, comId, comYM, strike, cp, exchange).GroupBy(c => c.Open.Contract))
                {
                    Fill o = g.First().Open.F;
                    decimal net = g.Sum(c => c.PnL - c.Fee - c.Tax);
                    p.p001614_2.Add(Query.Fill(new P001614_2(), Query.V(null, "BrokerId", b.BrokerId, "Account", b.Account, "Group", group, "Trader", trader,
                        "Exchange", o.Exchange, "ComID", o.ComId, "ComYM", o.ComYM, "StrikePrice", o.Strike, "CP", o.CP, "CURRENCY", o.Currency, "PRTLOS", g.Sum(c => c.PnL),
                        "CTAXAMT", g.Sum(c => c.Tax), "ORIGNFEE", g.Sum(c => c.Fee), "OSPRTLOS", net, "Qty", g.Sum(c => c.Qty), "OSPRTLOS_TWD", net * Catalog.Rate(o.Currency))));
                }
                p.Rows = p.p001614_2.Count;
                return p;
            });
        }

        public long RetriveCOVERDetail(string market, string brokerId, string account, string trader, string comId, string comYM, string strike,
            string cp, string exchange, long requestId, string group)
        {
            return Answer(brokerId, account, b =>
            {
                P001624 p = new P001624();
                foreach (Closed c in Closes(b, market, trader, comId, comYM, strike, cp, exchange)) p.p001624_2.Add(Query.Fill(new P001624_2(), ClosedFields(b, c, group)));
                p.Rows = p.p001624_2.Count;
                return p;
            });
        }

        public long RetriveFMargin(string market, string brokerId, string account, string trader, string group)
        {
            return Answer(brokerId, account, b =>
            {
                P001626 p = new P001626();
                foreach (string currency in b.Currencies(Market(market) == "I"))
                    p.p001626_2.Add(Query.Fill(new P001626_2(), Query.V(b.Sheet(currency), "BrokerId", b.BrokerId, "Account", b.Account, "Group", group, "Trader", trader), "0"));
                p.Count = p.p001626_2.Count;
                return p;
            });
        }

        /// <summary>Options settled at expiry between the dates: kind "1" exercised in the money, "2" expired without value (無效履約); Premium is the
        /// exercise result (履約盈虧), TrdPre the settlement price.</summary>
        public long RetriveStrikeDetail(string market, string brokerId, string account, string trader, string group, string kind,
            string dateFrom, string dateTo, string exchange, string comId, string all)
        {
            return Answer(brokerId, account, b =>
            {
                P001643 p = new P001643();
                foreach (Closed c in Closes(b, market, trader, comId, "", "", "", exchange).Where(x => x.Kind == (kind ?? "").Trim() && Query.Within(x.Close.TradeDate, dateFrom, dateTo)))
                {
                    Fill o = c.Open.F;
                    p.Detail.Add(Query.Fill(new P001643_2(), Query.V(null, "BrokerId", b.BrokerId, "Account", b.Account, "Group", group, "Trader", o.Trader,
                        "DueDate", c.Close.TradeDate, "TrdDate", o.TradeDate, "OrdNo", o.OrderNo, "FirmOrd", o.MarketNo, "SeqNo", c.Open.SNo, "Exchange", o.Exchange,
                        "ComID", o.ComId, "ComYM", o.ComYM, "StrikePrice", o.Strike, "CP", o.CP, "BS", o.Side, "Qty", c.Qty, "TaxCurr", o.Currency, "TaxAmt", c.Tax,
                        "FeeCurr", o.Currency, "FeeAmt", c.Fee, "TrdCurr", o.Currency, "Premium", c.PnL + o.Price * c.Open.P.Multiplier * c.Qty * (c.Open.Long ? 1 : -1),
                        "TrdPre", c.Close.Price)));
                }
                p.Rows = p.Detail.Count;
                return p;
            });
        }

        /// <summary>Closed trades whose closing date is between the dates.</summary>
        public long RetriveCoverDHistory(string market, string brokerId, string account, string trader, string group, string dateFrom,
            string dateTo)
        {
            return Answer(brokerId, account, b =>
            {
                P001645 p = new P001645();
                foreach (Closed c in Closes(b, market, trader, "", "", "", "", "").Where(x => Query.Within(x.Close.TradeDate, dateFrom, dateTo)))
                    p.Detail.Add(Query.Fill(new P001645_2(), ClosedFields(b, c, group)));
                p.Rows = p.Detail.Count;
                return p;
            });
        }

        /// <summary>The account's fee schedule: one row per product (fee per lot and tax rate).</summary>
        public long RetriveServiceFee(string brokerId, string account, string trader, string group)
        {
            return Answer(brokerId, account, b =>
            {
                P001631 p = new P001631();
                foreach (Product x in Catalog.All)
                    p.p001631_2.Add(Query.Fill(new P001631_2(), Query.V(null, "BrokerId", b.BrokerId, "Account", b.Account, "Group", group, "Trader", trader, "Kind", x.Type,
                        "Class", x.Id, "Qty", 1, "Method", "逐口", "Rule", "定額", "Amt", Book.Amt(b.FeeSchedule, x.Id), "Rate", 0m, "Currency", x.Currency)));
                p.Count = p.p001631_2.Count;
                return p;
            });
        }

        static Dictionary<string, object> WithdrawalFields(Withdrawal w)
        {
            return Query.V(null, "Webid", w.WebId, "Seqno", w.SeqNo, "Market", Book.Domestic(w.Currency) ? "I" : "O", "Type", "D", "UpdateDate", w.Date,
                "UpdateTime", w.Time, "WithdrawNo", w.ApplyNo, "ApplyNo", w.ApplyNo, "Currency", w.Currency, "Amt", w.Amt, "NTAmt", w.Amt * Catalog.Rate(w.Currency),
                "Status", w.Status);
        }

        /// <summary>Withdrawal applications of the domestic or foreign account: today's, or all.</summary>
        public long RetriveWithdraw(string market, string brokerId, string account, Withdraw_Type type)
        {
            return Answer(brokerId, account, b =>
            {
                P001635 p = new P001635();
                foreach (Withdrawal w in b.Withdrawals.Where(x => Book.Domestic(x.Currency) == (Market(market) == "I") && (type == Withdraw_Type.RETRIVE_HISTORY || x.Date == Desk.Now("yyyyMMdd"))))
                    p.p001635_2.Add(Query.Fill(new P001635_2(), WithdrawalFields(w)));
                p.Count = p.p001635_2.Count;
                return p;
            });
        }

        /// <summary>Progress of the withdrawal applications of one day (blank: today).</summary>
        public long QueryWithdraw(string market, string brokerId, string account, string date)
        {
            return Answer(brokerId, account, b =>
            {
                string day = new string((date ?? "").Where(char.IsDigit).ToArray());
                P001657 p = new P001657();
                foreach (Withdrawal w in b.Withdrawals.Where(x => Book.Domestic(x.Currency) == (Market(market) == "I") && x.Date == (day == "" ? Desk.Now("yyyyMMdd") : day)))
                    p.Detail.Add(Query.Fill(new P001657_2(), WithdrawalFields(w)));
                p.RowsCount = p.Detail.Count;
                return p;
            });
        }

        /// <summary>Large/small contract offset (大小台互抵): qty large (TXF) lots of the side against the small (MXF) lots of the other side, both of month comYM.</summary>
        public long SendReciprocateRequest(string brokerId, string account, string comYM, SIDE_FLAG side, int qty)
        {
            return Answer(brokerId, account, b =>
            {
                int per = (int)(Catalog.Find("", "TXF").Multiplier / Catalog.Find("", "MXF").Multiplier);
                List<Lot> large = b.Open("", "TXF", comYM, 0, 'F', side == SIDE_FLAG.BUY), small = b.Open("", "MXF", comYM, 0, 'F', side != SIDE_FLAG.BUY);
                bool ok = qty > 0 && large.Sum(l => l.Qty) >= qty && small.Sum(l => l.Qty) >= qty * per;
                if (ok)
                {
                    b.CloseAt(large, qty, 0, "1");
                    b.CloseAt(small, qty * per, 0, "1");
                }
                return new P001647 { BrokerId = b.BrokerId, Account = b.Account, Status = ok ? "0" : "1", Qty1 = (ok ? qty : 0).ToString(), Qty2 = (ok ? qty * per : 0).ToString() };
            });
        }

        /// <summary>Domestic TWD to US$ or back at the catalogue's rate: -1 before a login, -4 for another's account; the reply says what was moved.</summary>
        public long ExchangeCurrency(string brokerId, string account, Currency_Excode kind, decimal amount)
        {
            if (login == null) return -1;
            if (GetBrokerIdAccount((brokerId ?? "").Trim(), (account ?? "").Trim()) == null) return -4;
            return Apply(brokerId, account, b =>
            {
                bool twd = kind == Currency_Excode.TwdUsd;
                string from = twd ? "TWD" : "US$", to = twd ? "US$" : "TWD";
                decimal got = Math.Round(twd ? amount / Catalog.Rate("USD") : amount * Catalog.Rate("USD"), 2);
                string err = amount <= 0 ? "金額錯誤" : amount > (decimal)b.Sheet(from)["WithdrawMnt"] ? "可轉出金額不足" : "";
                if (err == "")
                {
                    b.Move(from, -amount);
                    b.Move(to, got);
                }
                return new P001628 { Code = err == "" ? 0 : 1, ErrorMsg = err == "" ? from + " " + Query.N(amount) + " 轉 " + to + " " + Query.N(got) : err };
            });
        }

        /// <summary>Applies for a withdrawal (Withdraw_Kind.TWD) up to the currency's withdrawable amount, or cancels (USD) the application named by webId and seqNo.</summary>
        public long ApplyWithdraw(string brokerId, string account, string currency, decimal amount, Withdraw_Kind kind, string webId,
            string seqNo, string password)
        {
            return Apply(brokerId, account, b =>
            {
                P001651 r = new P001651 { Code = "0", ErrorMsg = "", ApplyDate = Desk.Now("yyyyMMdd"), ApplyTime = Desk.Now("HHmmss"), UpdateTime = Desk.Now("HHmmss") };
                currency = (currency ?? "").Trim().ToUpperInvariant();
                Withdrawal w = b.Withdrawals.FirstOrDefault(x => x.WebId == (webId ?? "").Trim() && x.SeqNo == (seqNo ?? "").Trim() && x.Status == "申請中");
                if (kind == Withdraw_Kind.USD && w == null)
                {
                    r.Code = "2";
                    r.ErrorMsg = "查無出金申請";
                    w = new Withdrawal { WebId = webId, SeqNo = seqNo, Currency = currency };
                }
                else if (kind == Withdraw_Kind.USD)
                {
                    w.Status = "已取消";
                    b.Move(w.Currency, w.Amt);
                }
                else if (amount <= 0 || amount > (decimal)b.Sheet(currency)["WithdrawMnt"])
                {
                    r.Code = "1";
                    r.ErrorMsg = "可出金額不足";
                    w = new Withdrawal { Currency = currency };
                }
                else
                {
                    string seq = (++Book.WithdrawSeq).ToString("0000000");
                    b.Withdrawals.Add(w = new Withdrawal { WebId = WebId, SeqNo = seq, ApplyNo = "W" + seq, Currency = currency, Amt = amount, Date = r.ApplyDate, Time = r.ApplyTime });
                    b.Move(currency, -amount);
                }
                r.Webid = w.WebId;
                r.Seqno = w.SeqNo;
                r.ApplyNo = w.ApplyNo;
                r.AMT = Query.N((decimal)b.Sheet(w.Currency)["WithdrawMnt"]);
                return r;
            });
        }

        /// <summary>Batch offset or designated close (1649): leg 1 and leg 2 of one contract on opposite sides offset each other; otherwise qty lots of each
        /// leg are closed at its price (0: the market's).</summary>
        public long ApplyNetOffsetCover(long requestId, string brokerId, string account, string group, string trader, string exchange,
            string comId1, string comYM1, decimal strike1, char cp1, SIDE_FLAG side1, string comId2, string comYM2, decimal strike2, char cp2,
            SIDE_FLAG side2, int qty, decimal price1, decimal price2)
        {
            return Apply(brokerId, account, b =>
            {
                if (qty <= 0) return -5L;
                List<Lot> one = b.Open(exchange, comId1, comYM1, strike1, cp1, side1 == SIDE_FLAG.BUY), two = b.Open(exchange, comId2, comYM2, strike2, cp2, side2 == SIDE_FLAG.BUY);
                if (one.Sum(l => l.Qty) < qty || two.Sum(l => l.Qty) < qty) return NoPosition;
                bool offset = one[0].Contract == two[0].Contract;
                for (int n = qty; offset && n > 0; )
                {
                    Lot a = one.First(l => l.Qty > 0), c = two.First(l => l.Qty > 0);
                    int m = Math.Min(n, Math.Min(a.Qty, c.Qty));
                    b.Net(a, c, m);
                    n -= m;
                }
                if (!offset)
                {
                    b.CloseAt(one, qty, price1, "2");
                    b.CloseAt(two, qty, price2, "2");
                }
                return new P001649 { Code = 0, ErrorMsg = "", BrokerId = b.BrokerId, Account = b.Account, RequestID = requestId, Message = (offset ? "互抵 " : "平倉 ") + qty + " 口" };
            });
        }

        /// <summary>Designated offset (1665): the bought and the sold lot the two trade references name, of the contract given, offset qty lots.</summary>
        public long ApplyNetCover(long requestId, string brokerId, string account, string exchange, string comId, string comYM, decimal strike,
            char cp, string tradeDate1, string ordNo1, string matchNo1, string seqNo1, string tradeDate2, string ordNo2, string matchNo2,
            string seqNo2, int qty)
        {
            return Apply(brokerId, account, b =>
            {
                if (qty <= 0) return -5L;
                Lot a = b.Find(tradeDate1, ordNo1, matchNo1, seqNo1), c = b.Find(tradeDate2, ordNo2, matchNo2, seqNo2);
                if (a == null || c == null || a.Contract != c.Contract || a.Long == c.Long || Math.Min(a.Qty, c.Qty) < qty || !Query.Fits(exchange, a.F.Exchange)
                    || !Query.Fits(comId, a.F.ComId) || !Query.Fits(comYM, a.F.ComYM) || (strike != 0 && strike != a.F.Strike) || (cp != ' ' && char.ToUpperInvariant(cp).ToString() != a.F.CP))
                    return NoPosition;
                b.Net(a, c, qty);
                return new P001665 { Code = 0, ErrorMsg = "", BrokerId = b.BrokerId, Account = b.Account, RequestID = requestId, Message = "互抵 " + qty + " 口" };
            });
        }

        /// <summary>Combine/split (1667): kind 1 splits the combination the references name, 3 combines the two lots they name, 0 combines all,
        /// 4 splits all and combines again, 5 splits all, offsets all and combines again.</summary>
        public long ApplyNetAssembly(long requestId, string brokerId, string account, char kind, string tradeDate1, string ordNo1,
            string matchNo1, string seqNo1, string tradeDate2, string ordNo2, string matchNo2, string seqNo2, int qty)
        {
            return Apply(brokerId, account, b =>
            {
                string done;
                if (kind == '1' || kind == '3')
                {
                    Lot a = b.Find(tradeDate1, ordNo1, matchNo1, seqNo1), c = b.Find(tradeDate2, ordNo2, matchNo2, seqNo2);
                    if (kind == '1' && (ordNo2 ?? "").Trim() == "") c = b.Partner(a);
                    if (a == null || c == null) return NoPosition;
                    if (qty <= 0 || qty > Math.Min(a.Qty, c.Qty)) return -5L;
                    if (kind == '1' ? b.Partner(a) != c : !Book.Combinable(a, c)) return NotCombinable;
                    if (kind == '1') b.Split(a, qty);
                    else b.Combine(a, c, qty);
                    done = (kind == '1' ? "拆解 " : "組合 ") + qty + " 組";
                }
                else if ("045".IndexOf(kind) >= 0)
                {
                    if (b.Lots.Count == 0) return NoPosition;
                    done = b.Reorganize(kind != '0', kind == '5');
                }
                else return NoPermission;
                return new P001667 { Code = 0, BrokerId = b.BrokerId, Account = b.Account, RequestID = requestId, Message = done };
            });
        }

        /// <summary>Partial split, offset and combine (1669): every combination is split, opposite lots of a contract offset, the rest combined again.</summary>
        public long ApplyNetAssemCover(long requestId, string brokerId, string account)
        {
            return Apply(brokerId, account, b => b.Lots.Count == 0 ? (object)NoPosition
                : new P001669 { Code = 0, ErrorMsg = "", BrokerId = b.BrokerId, Account = b.Account, RequestID = requestId, Message = b.Reorganize(true, true) });
        }

        /// <summary>Notices drawn from the catalogue, one P001701 each, then P001702 with the count; -1 before a login.</summary>
        public long RetriveNotice(Notice_Market market, Notice_Kind kind)
        {
            if (login == null) return NoPermission;
            List<string[]> list = Catalog.Notices(market, kind);
            for (int i = 0; i < list.Count; i++)
                PostMessage(new P001701 { Code = 0, Market = market.ToString(), Kind = kind.ToString(), Seq = (i + 1).ToString(), Date = list[i][0], Title = list[i][1] });
            PostMessage(new P001702 { Code = 0, Market = market.ToString(), Kind = kind.ToString(), Count = list.Count });
            return 0;
        }
    }
}
