// Broker stand-in: the product catalogue (data file products.txt: products and currency rates), its lookups for the session, and notices drawn from it.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Text;
using Intelligence;
using Package;

namespace Intelligence
{
    public enum MARKET_KIND { OPTION, FLEX }
    /// <summary>Same order as the form's field list: NONE, StockCode, StockNo, StockName, StockKind, StockEName, StockEKind.</summary>
    public enum ProListQueryField { NONE = 0, StockCode, StockNo, StockName, StockKind, StockEName, StockEKind }
}

namespace Package
{
    /// <summary>Product base data (Session REGULAR or AFTERHOUR).</summary>
    public partial class PT01805 : PackageBase
    {
        public PT01805() { DT = 1805; }
        public string Exchange, ComId, ComName, Kind, Currency, ContractSize, StrikeStep, StrikeDecimal, Margin, MMargin, Fee, Session, Months;
    }

    /// <summary>One contract of a product: ComId is its full symbol.</summary>
    public partial class PT01802 : PackageBase
    {
        public PT01802() { DT = 1802; }
        public string ComId;
        public string Exchange, ProductId, ComName, ComYM, StrikePrice, CP, LastTradeDate, RefPrice, Session;
    }

    public partial class PIProList
    {
        public string StockCode, StockNo, StockName, StockKind, StockEKind, StockEName;
    }
}

namespace Smart
{
    /// <summary>A product line of products.txt.</summary>
    internal class Product
    {
        public string Type, Exchange, Id, Name, Currency, Sessions, Months;
        public decimal Multiplier, Step, Margin, MMargin, Fee, TaxRate;
        public int Decimals;
        public bool Hot;
        public string[] Stock;
        public bool Option { get { return Type.EndsWith("O"); } }
        public bool Domestic { get { return Exchange == "TIMEX"; } }
    }

    /// <summary>The catalogue, read once from products.txt beside the assembly.</summary>
    internal static class Catalog
    {
        static readonly Dictionary<string, decimal> rates = new Dictionary<string, decimal>();
        static readonly Lazy<List<Product>> products = new Lazy<List<Product>>(Load);

        internal static List<Product> All { get { return products.Value; } }

        static List<Product> Load()
        {
            List<Product> list = new List<Product>();
            Func<string, decimal> num = s => decimal.Parse(s, CultureInfo.InvariantCulture);
            foreach (string line in File.ReadAllLines(Path.Combine(Path.GetDirectoryName(typeof(Catalog).Assembly.Location), "products.txt"), Encoding.UTF8))
            {
                string[] f = line.Split(',');
                if (line.StartsWith("#") || f.Length < 3) continue;
                if (f[0] == "rate") { rates[f[1]] = num(f[2]); continue; }
                list.Add(new Product
                {
                    Type = f[0], Exchange = f[1], Id = f[2], Name = f[3], Currency = f[4], Multiplier = num(f[5]), Step = num(f[6]), Decimals = int.Parse(f[7]),
                    Margin = num(f[8]), MMargin = num(f[9]), Fee = num(f[10]), TaxRate = num(f[11]), Sessions = f[12], Months = f[13], Hot = f[14] == "H",
                    Stock = f.Length > 15 ? f.Skip(15).ToArray() : null,
                });
            }
            return list;
        }

        /// <summary>The product of that exchange ("" is the domestic TIMEX) and id, else null.</summary>
        internal static Product Find(string exchange, string id)
        {
            exchange = (exchange ?? "").Trim().ToUpperInvariant();
            id = (id ?? "").Trim().ToUpperInvariant();
            return All.FirstOrDefault(p => p.Exchange == (exchange == "" ? "TIMEX" : exchange) && p.Id == id);
        }

        /// <summary>The product of a traded contract: its own line, else (a custom product) the line of its first three letters.</summary>
        internal static Product Of(string exchange, string comId)
        {
            return Find(exchange, comId) ?? Find(exchange, comId.Substring(0, Math.Min(3, comId.Length)))
                ?? new Product { Type = "F", Exchange = exchange, Id = comId, Name = comId, Multiplier = 1, Sessions = "R", Months = "M1" };
        }

        /// <summary>NT$ for one unit of the currency (TWD and NTD are 1; US$ is USD).</summary>
        internal static decimal Rate(string currency)
        {
            decimal r;
            return All.Count > 0 && rates.TryGetValue(currency == "US$" ? "USD" : currency ?? "", out r) ? r : 1;
        }

        /// <summary>Last trading day: the date of a custom yyyymmdd month, else the month's third Wednesday.</summary>
        internal static DateTime Expiry(string ym)
        {
            DateTime d;
            if (DateTime.TryParseExact(ym, "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, out d)) return d;
            if (!DateTime.TryParseExact(ym, "yyyyMM", CultureInfo.InvariantCulture, DateTimeStyles.None, out d)) return DateTime.MaxValue;
            while (d.DayOfWeek != DayOfWeek.Wednesday) d = d.AddDays(1);
            return d.AddDays(14);
        }

        /// <summary>The listed months (yyyyMM, or yyyymmdd for weekly custom products) still trading today.</summary>
        internal static List<string> Months(Product p)
        {
            List<string> list = new List<string>();
            int n = int.Parse(p.Months.Substring(1));
            DateTime today = DateTime.Today;
            if (p.Months[0] == 'W')
                for (DateTime d = today; list.Count < n; d = d.AddDays(1))
                {
                    if (d.DayOfWeek == DayOfWeek.Wednesday) list.Add(d.ToString("yyyyMMdd", CultureInfo.InvariantCulture));
                }
            else
                for (DateTime m = today.AddDays(1 - today.Day); list.Count < n; m = m.AddMonths(1))
                {
                    string ym = m.ToString("yyyyMM", CultureInfo.InvariantCulture);
                    if ((p.Months[0] == 'M' || m.Month % 3 == 0) && Expiry(ym) >= today) list.Add(ym);
                }
            return list;
        }

        /// <summary>The domestic full symbol (as Gen*Symbol builds it) of a contract; cp "" for futures.</summary>
        internal static string Symbol(Product p, string ym, decimal strike, string cp)
        {
            return p.Id + (p.Option ? strike.ToString("00000", CultureInfo.InvariantCulture) : "") + Desk.MonthPart(p.Id, ym.Length == 8 ? ym.Substring(2) : ym, cp);
        }

        internal static PT01805 Base(Product p, string session)
        {
            if (p == null) return new PT01805();
            return new PT01805
            {
                Exchange = p.Exchange, ComId = p.Id, ComName = p.Name, Kind = p.Type, Currency = p.Currency, ContractSize = Query.N(p.Multiplier),
                StrikeStep = Query.N(p.Step), StrikeDecimal = p.Decimals.ToString(), Margin = Query.N(p.Margin), MMargin = Query.N(p.MMargin),
                Fee = Query.N(p.Fee), Session = session, Months = string.Join(" ", Months(p)),
            };
        }

        /// <summary>A contract with its current price (call under Desk.Sync); the price is blank where the desk does not trade it.</summary>
        internal static PT01802 Contract(Product p, string ym, decimal strike, string cp, string session)
        {
            string symbol = Symbol(p, ym, strike, cp);
            List<SimLeg> legs = Desk.ParseDomestic(symbol, SIDE_FLAG.BUY);
            return new PT01802
            {
                ComId = symbol, Exchange = p.Exchange, ProductId = p.Id, ComName = p.Name, ComYM = ym, StrikePrice = Query.N(strike), CP = cp == "" ? "F" : cp,
                LastTradeDate = Expiry(ym).ToString("yyyyMMdd", CultureInfo.InvariantCulture), RefPrice = legs == null ? "" : Query.N(Desk.Price(legs[0])), Session = session,
            };
        }

        /// <summary>The listed contracts of a domestic product: each month, and for options five strikes around the money, call and put.</summary>
        internal static List<PT01802> Contracts(Product p, string session)
        {
            List<PT01802> list = new List<PT01802>();
            foreach (string ym in Months(p))
            {
                if (!p.Option)
                {
                    list.Add(Contract(p, ym, 0, "", session));
                    continue;
                }
                List<SimLeg> probe = Desk.ParseDomestic(Symbol(p, ym, 0, "C"), SIDE_FLAG.BUY);
                decimal atm = probe == null ? 0 : Math.Round(Desk.Price(new SimLeg { Underlying = probe[0].Underlying }) / p.Step) * p.Step;
                for (int i = -2; i <= 2; i++)
                    foreach (string cp in new[] { "C", "P" })
                        if (atm + i * p.Step > 0) list.Add(Contract(p, ym, atm + i * p.Step, cp, session));
            }
            return list;
        }

        /// <summary>Notices drawn from the catalogue for the market's products: last trading days (current), past expiries (history), margins and fees (rules).</summary>
        internal static List<string[]> Notices(Notice_Market market, Notice_Kind kind)
        {
            string type = market == Notice_Market.FUTURES ? "F" : market == Notice_Market.SECURITY ? "SF" : "O";
            List<string[]> list = new List<string[]>();
            foreach (Product p in All.Where(x => x.Type == type && x.Domestic))
            {
                string ym = Months(p)[0], last = DateTime.ParseExact(ym, "yyyyMM", CultureInfo.InvariantCulture).AddMonths(-1).ToString("yyyyMM", CultureInfo.InvariantCulture);
                string today = DateTime.Today.ToString("yyyy/MM/dd", CultureInfo.InvariantCulture);
                if (kind == Notice_Kind.CURRENT)
                    list.Add(new[] { today, p.Name + "(" + p.Id + ") " + ym + " 契約最後交易日為 " + Expiry(ym).ToString("yyyy/MM/dd", CultureInfo.InvariantCulture) });
                else if (kind == Notice_Kind.HISTORY)
                    list.Add(new[] { Expiry(last).ToString("yyyy/MM/dd", CultureInfo.InvariantCulture), p.Name + "(" + p.Id + ") " + last + " 契約已到期" });
                else
                    list.Add(new[] { today, p.Name + "(" + p.Id + ") 原始保證金 " + Query.N(p.Margin) + " 元，維持保證金 " + Query.N(p.MMargin) + " 元，手續費每口 " + Query.N(p.Fee) + " 元" });
            }
            return list;
        }
    }

    public partial class TaiFexCom
    {
        bool productsLoaded, productsT1Loaded;

        partial void LoadProductInfo() { productsLoaded = productsT1Loaded = true; }

        /// <summary>Downloads the catalogue for this session (the product lookups answer once it is loaded); needs a login.</summary>
        public void RetriveProductDetail() { if (login != null) productsLoaded = true; }
        public void RetriveProductDetailT1() { if (login != null) productsT1Loaded = true; }

        /// <summary>The loaded products: domestic or foreign, of the regular or the afternoon session.</summary>
        List<Product> Loaded(bool domestic, bool afternoon)
        {
            if (!(afternoon && domestic ? productsT1Loaded : productsLoaded)) return new List<Product>();
            return Catalog.All.Where(p => p.Domestic == domestic && p.Sessions.Contains(afternoon ? "A" : "R")).ToList();
        }

        static List<string> Lines(IEnumerable<Product> list) { return list.Select(p => p.Exchange + "," + p.Id + "," + p.Name).ToList(); }

        public List<string> HotProdcuts { get { return Lines(Loaded(true, false).Concat(Loaded(false, false)).Where(p => p.Hot)); } }

        public List<string> GetProcuctBaseList() { return Lines(Loaded(true, false)); }
        public List<string> GetProcuctBaseList(MARKET_KIND kind, MARKET_FLAG flag) { return Lines(Loaded(kind == MARKET_KIND.OPTION, flag == MARKET_FLAG.AFTERHOUR)); }
        public List<string> GetProcuctBaseListT1() { return Lines(Loaded(true, true)); }

        public List<string> GetProListAllKind() { return Loaded(true, false).Where(p => p.Stock != null).Select(p => p.Stock[2]).Distinct().ToList(); }

        public List<string> GetComYM(MARKET_FLAG flag, string exchange, string comId)
        {
            Product p = Loaded(exchange == "" || exchange == "TIMEX", flag == MARKET_FLAG.AFTERHOUR).FirstOrDefault(x => x == Catalog.Find(exchange, comId));
            return p == null ? new List<string>() : Catalog.Months(p);
        }

        PT01805 Base(bool domestic, bool afternoon, string exchange, string comId)
        {
            return Catalog.Base(Loaded(domestic, afternoon).FirstOrDefault(x => x == Catalog.Find(domestic ? "" : exchange, comId)), afternoon ? "AFTERHOUR" : "REGULAR");
        }

        public PT01805 GetProductBase(MARKET_KIND kind, string exchange, string comId) { return Base(kind == MARKET_KIND.OPTION, false, exchange, comId); }
        public PT01805 GetProductBase(MARKET_KIND kind, string exchange, string comId, MARKET_FLAG flag)
        {
            return Base(kind == MARKET_KIND.OPTION, flag == MARKET_FLAG.AFTERHOUR, exchange, comId);
        }
        public PT01805 GetProductBaseT1(string comId) { return Base(true, true, "", comId); }

        public List<PT01805> GetFlexProductList() { return Loaded(true, false).Where(p => p.Type[0] == 'K').Select(p => Catalog.Base(p, "REGULAR")).ToList(); }

        /// <summary>A domestic contract by its full symbol (any month the desk reads), or a product's first listed contract; null when unknown.</summary>
        PT01802 Info(string comId, bool afternoon)
        {
            lock (Desk.Sync)
            {
                Product p = Loaded(true, afternoon).FirstOrDefault(x => x == Catalog.Find("", comId));
                string session = afternoon ? "AFTERHOUR" : "REGULAR";
                if (p != null) return Catalog.Contracts(p, session).FirstOrDefault();
                List<SimLeg> legs = Desk.ParseDomestic(comId, SIDE_FLAG.BUY);
                if (legs == null || legs.Count != 1 || (p = Loaded(true, afternoon).FirstOrDefault(x => x.Id == legs[0].ComId)) == null) return null;
                return Catalog.Contract(p, legs[0].ComYM, legs[0].Strike, legs[0].Option ? legs[0].CP : "", session);
            }
        }

        List<PT01802> Details(string comId, bool afternoon)
        {
            lock (Desk.Sync)
            {
                Product p = Loaded(true, afternoon).FirstOrDefault(x => x == Catalog.Find("", comId));
                return p == null ? new List<PT01802>() : Catalog.Contracts(p, afternoon ? "AFTERHOUR" : "REGULAR");
            }
        }

        public PT01802 GetProductInfo(string comId) { return Info(comId, false); }
        public PT01802 GetProductInfoT1(string comId) { return Info(comId, true); }
        public List<PT01802> GetProcuctDetailList(string comId) { return Details(comId, false); }
        public List<PT01802> GetProcuctDetailListT1(string comId) { return Details(comId, true); }

        /// <summary>Strike decimals of a domestic (OPTION) or foreign (FLEX) product; -1 when it is not in the loaded catalogue.</summary>
        public int GetStrikePriceDecimal(MARKET_KIND kind, string exchange, string comId, string flag)
        {
            Product p = Loaded(kind == MARKET_KIND.OPTION, false).FirstOrDefault(x => x == Catalog.Find(kind == MARKET_KIND.OPTION ? "" : exchange, comId));
            return p == null ? -1 : p.Decimals;
        }

        /// <summary>Stock futures whose field equals the value (NONE: all).</summary>
        public List<PIProList> GetProListByStockKind(ProListQueryField field, string value)
        {
            System.Reflection.FieldInfo f = typeof(PIProList).GetField(field.ToString());
            return Loaded(true, false).Where(p => p.Stock != null)
                .Select(p => new PIProList { StockCode = p.Id, StockNo = p.Stock[0], StockName = p.Stock[1], StockKind = p.Stock[2], StockEName = p.Stock[3], StockEKind = p.Stock[4] })
                .Where(x => field == ProListQueryField.NONE || (f != null && (string)f.GetValue(x) == value)).ToList();
        }
    }
}
