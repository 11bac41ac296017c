// Broker stand-in: the account-query, money, notice and combine/split reply packages (filled by Queries.cs).
using System.Collections.Generic;

namespace Package
{
    public partial class P001614 : PackageBase
    {
        public P001614() { DT = (ushort)Package.DT.P001614; }
        public int Code, Rows;
        public List<P001614_2> p001614_2 = new List<P001614_2>();
    }

    public partial class P001614_2 : PackageBase
    {
        public string BrokerId, Account, Group, Trader, Exchange, ComID, ComYM, StrikePrice, CP, CURRENCY, PRTLOS, CTAXAMT, ORIGNFEE, OSPRTLOS, Qty,
            OSPRTLOS_TWD;
    }

    public partial class P001616 : PackageBase
    {
        public P001616() { DT = (ushort)Package.DT.P001616; }
        public int Code, Rows;
        public List<P001616_2> p001616_2 = new List<P001616_2>();
    }

    public partial class P001616_2 : PackageBase
    {
        public string BrokerId, Account, Group, Trader, Exchange, ComType, ComID, ComYM, StrikePrice, CP, BS, DeliveryDate, Currency, OTQty,
            TrdPrice, MPrice, PRTLOS, DealPrice;
    }

    public partial class P001618 : PackageBase
    {
        public P001618() { DT = (ushort)Package.DT.P001618; }
        public int Code, Rows;
        public List<P001618_2> p001618_2 = new List<P001618_2>();
    }

    public partial class P001618_2 : PackageBase
    {
        public string BrokerId, Account, Group, Trader, Exchange, SeqNo, FcmActNo, TradeType, FCM, DeliveryDate, CloseDate, WEB, Cnt, OrdNo,
            MarketNo, sNo, TradeDate, ComID, BS, ComType, CP, StrikePrice, ComYM, Qty, TrdPrice, MPrice, PRTLOS, InitialMargin, MTMargin, Currency,
            DealPrice, MixQty, DayTrade, SPREAD, spKey, OrdNo2, MarketNo2, sNo2, TradeDate2, ComID2, BS2, ComType2, CP2, StrikePrice2, ComYM2, Qty2,
            TrdPrice2, MPrice2, PRTLOS2, InitialMargin2, MTMargin2, Currency2, DealPrice2, MixQty2, DayTrade2;
    }

    public partial class P001624 : PackageBase
    {
        public P001624() { DT = (ushort)Package.DT.P001624; }
        public int Code, Rows;
        public List<P001624_2> p001624_2 = new List<P001624_2>();
    }

    public partial class P001624_2 : PackageBase
    {
        public string BrokerId, Account, Group, Trader, Exchange, OccDT, TrdDT1, OrdNo1, FirmOrd1, OffsetSpliteSeqNo, TrdDT2, OrdNo2, FirmOrd2,
            OffsetSpliteSeqNo2, OffsetCode, offset, BS, ComID, ComYM, StrikePrice, CP, ComID2, Qty1, Qty2, TrdPrice1, TrdPrice2, PRTLOS, AENO,
            Currency, CTAXAMT, ORIGNFEE, Premium1, Premium2, InNo1, InNo2, Cnt1, Cnt2, OSRTLOS;
    }

    public partial class P001626 : PackageBase
    {
        public P001626() { DT = (ushort)Package.DT.P001626; }
        public int Code, Count;
        public List<P001626_2> p001626_2 = new List<P001626_2>();
    }

    public partial class P001626_2 : PackageBase
    {
        public string BrokerId, Account, Group, Trader, Currency, LCTDAB, ORIGNFEE, TAXAMT, CTAXAMT, DWAMT, OSPRTLOS, PRTLOS, BMKTVAL, SMKTVAL,
            OPREMIUM, OPREMIUM1, OPREMIUM2, TPREMIUM, EQUITY, IAMT, MAMT, EXCESS, ORDEXCESS, ORDAMT, ExProfit, Premium, PTime, FloatProfit,
            LASSPRTLOS, CLOSEAMT, ORDIAMT, ORDMAMT, DayTradeAMT, ReductionAMT, CreditAMT, balance, IPremium, OPremium, Securities, SecuritiesOffset,
            OffsetAMT, Offset, FULLMTRISK, FULLRISK, MarginCall, SellVerticalSpread, StrikePrice, ActMarketValue, TPRTLOS, MarginCall1, AddMargin,
            ORDAMTNOCN, WithdrawMnt;
    }

    public partial class P001628 : PackageBase
    {
        public P001628() { DT = (ushort)Package.DT.P001628; }
        public int Code;
        public string ErrorMsg;
    }

    public partial class P001631 : PackageBase
    {
        public P001631() { DT = (ushort)Package.DT.P001631; }
        public int Code, Count;
        public List<P001631_2> p001631_2 = new List<P001631_2>();
    }

    public partial class P001631_2 : PackageBase
    {
        public string BrokerId, Account, Group, Trader, Kind, Class, Qty, Method, Rule, Amt, Rate, Currency;
    }

    public partial class P001635 : PackageBase
    {
        public P001635() { DT = (ushort)Package.DT.P001635; }
        public int Code, Count;
        public List<P001635_2> p001635_2 = new List<P001635_2>();
    }

    public partial class P001635_2 : PackageBase
    {
        public string Webid, Seqno, Market, Type, UpdateDate, WithdrawNo, BankNo, BankAccount, Currency, Amt, NTAmt, Status;
    }

    public partial class P001643 : PackageBase
    {
        public P001643() { DT = (ushort)Package.DT.P001643; }
        public int Code, Rows;
        public List<P001643_2> Detail = new List<P001643_2>();
    }

    public partial class P001643_2 : PackageBase
    {
        public string BrokerId, Account, Group, Trader, DueDate, TrdDate, OrdNo, FirmOrd, SeqNo, Exchange, ComID, ComYM, StrikePrice, CP, BS, Qty,
            TaxCurr, TaxAmt, FeeCurr, FeeAmt, TrdCurr, Premium, TrdPre;
    }

    public partial class P001645 : PackageBase
    {
        public P001645() { DT = (ushort)Package.DT.P001645; }
        public int Code, Rows;
        public List<P001645_2> Detail = new List<P001645_2>();
    }

    public partial class P001645_2 : PackageBase
    {
        public string Market, BrokerId, Account, Group, Trader, Exchange, OccDT, TrdDT1, OrdNo1, FirmOrd1, OffsetSpliteSeqNo, TrdDT2, OrdNo2,
            FirmOrd2, OffsetSpliteSeqNo2, OffsetCode, offset, BS, ComID, ComYM, StrikePrice, CP, ComID2, Qty1, Qty2, TrdPrice1, TrdPrice2, PRTLOS,
            AENO, Currency, CTAXAMT, ORIGNFEE, Premium1, Premium2, InNo1, InNo2, Cnt1, Cnt2, CurrencyRate;
    }

    public partial class P001647 : PackageBase
    {
        public P001647() { DT = (ushort)Package.DT.P001647; }
        public string BrokerId, Account, Status, Qty1, Qty2;
    }

    public partial class P001649 : PackageBase
    {
        public P001649() { DT = (ushort)Package.DT.P001649; }
        public int Code;
        public string ErrorMsg, BrokerId, Account, Message;
        public long RequestID;
    }

    public partial class P001651 : PackageBase
    {
        public P001651() { DT = (ushort)Package.DT.P001651; }
        public string Code, Webid, Seqno, ApplyNo, UpdateTime, ApplyDate, ApplyTime, AMT, ErrorMsg;
    }

    public partial class P001655 : PackageBase
    {
        public P001655() { DT = (ushort)Package.DT.P001655; }
        public int Code, Rows;
        public string ErrMessage;
        public List<P001655_2> Detail = new List<P001655_2>();
    }

    public partial class P001655_2 : PackageBase
    {
        public string BrokerId, Account, Group, Trader, Exchange, Symbol, ComYM, StrikePrice, CP, Market, Offset, BS, Price, AvgPrice, OrdQty,
            DealQty, TradeDate, DealTime, OrdNo, Source, OrdCNT;
    }

    public partial class P001657 : PackageBase
    {
        public P001657() { DT = (ushort)Package.DT.P001657; }
        public int Code, RowsCount;
        public List<P001657_2> Detail = new List<P001657_2>();
    }

    public partial class P001657_2 : PackageBase
    {
        public string Webid, Seqno, ApplyNo, Currency, Amt, Status, UpdateDate, UpdateTime;
    }

    public partial class P001659 : PackageBase
    {
        public P001659() { DT = (ushort)Package.DT.P001659; }
        public int Code, Count;
        public List<P001659_2> Detail = new List<P001659_2>();
    }

    public partial class P001659_2 : PackageBase
    {
        public string MType, BrokerId, Account, Group, Trader, Currency, LCTDAB, ORIGNFEE, TAXAMT, CTAXAMT, DWAMT, OSPRTLOS, PRTLOS, BMKTVAL,
            SMKTVAL, OPREMIUM, TPREMIUM, EQUITY, IAMT, MAMT, EXCESS, MoneyCall, ExProfit, Premium, ORDIAMT, ORDMAMT, ReductionAMT, ReductionMAMT,
            FULLRISK, AddMargin, SUTRATE, PremiumVal, RiskRate, FloatProfit, ActMarketValue, MarginCall, Balance, SecuritiesOffset, BookAmt;
    }

    public partial class P001665 : PackageBase
    {
        public P001665() { DT = (ushort)Package.DT.P001665; }
        public int Code;
        public string ErrorMsg, BrokerId, Account, Message;
        public long RequestID;
    }

    public partial class P001667 : PackageBase
    {
        public P001667() { DT = (ushort)Package.DT.P001667; }
        public int Code;
        public string BrokerId, Account, Message;
        public long RequestID;
    }

    public partial class P001669 : PackageBase
    {
        public P001669() { DT = (ushort)Package.DT.P001669; }
        public int Code;
        public string ErrorMsg, BrokerId, Account, Message;
        public long RequestID;
    }

    /// <summary>One notice (RetriveNotice); P001702 follows the last with their count.</summary>
    public partial class P001701 : PackageBase
    {
        public P001701() { DT = (ushort)Package.DT.P001701; }
        public int Code;
        public string Market, Kind, Seq, Date, Title;
    }

    public partial class P001702 : PackageBase
    {
        public P001702() { DT = (ushort)Package.DT.P001702; }
        public int Code, Count;
        public string Market, Kind;
    }
}
