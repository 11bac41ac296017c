// Broker stand-in: the session and order packages (previous login, password status, order ack, domestic and foreign order and fill reports).
using System.Collections.Generic;

namespace Package
{
    /// <summary>Previous login of the ID (empty on its first login).</summary>
    public partial class P001507 : PackageBase
    {
        public P001507() { DT = (ushort)Package.DT.P001507; }
        public string ID, LastLoginTime, LastLoginIP;
    }

    /// <summary>Sub-account (trader) password status; Code 0 = found.</summary>
    public partial class P001753 : PackageBase
    {
        public P001753() { DT = (ushort)Package.DT.P001753; }
        public int Code;
        public string BrokerId, Account, Group, Trader, PwdStatus, ErrMsg;
    }

    /// <summary>Order acknowledgement: which CNT (電子單號) the request id got.</summary>
    public partial class PT02002 : PackageBase
    {
        public PT02002() { DT = (ushort)Package.DT.P002002; }
        public long RequestId;
        public string CNT, WebID, OrderNo, BrokerId, Account, Symbol;
    }

    /// <summary>
    /// Domestic order report. OrderFunc: I new, C cancel, R price changed, D quantity reduced.
    /// Side "B"/"S"; Code "" when accepted.
    /// </summary>
    public partial class PT02010 : PackageBase
    {
        public PT02010() { DT = (ushort)Package.DT.P002010; }
        public long RequestId;
        public string OrderFunc, FrontOffice, BrokerId, Account, OrderNo, TradeDate, ReportTime, ClientOrderTime, WebID, CNT,
            TimeInForce, Symbol, Side, PriceMark, Price, PositionEffect, BeforeQty, AfterQty, Code, ErrMsg, Trader, Market, ReportTime2;
    }

    /// <summary>Domestic fill report; a spread fill also carries each leg (1 and 2).</summary>
    public partial class PT02011 : PackageBase
    {
        public PT02011() { DT = (ushort)Package.DT.P002011; }
        public long RequestId;
        public string OrderNo, OrderFunc, FrontOffice, BrokerId, Account, TradeDate, ReportTime, WebID, CNT, Symbol, Side, Market,
            DealPrice, DealQty, CumQty, LeaveQty, MarketNo, Symbol1, DealPrice1, Qty1, BS1 = "", Symbol2, DealPrice2, Qty2, BS2 = "", Trader, ReportTime2;
    }

    /// <summary>Domestic single-leg report (pushed by the server; not sent by this stand-in).</summary>
    public partial class PT03302 : PackageBase
    {
        public PT03302() { DT = (ushort)Package.DT.P003302; }
    }

    /// <summary>Foreign order reply (single leg). OrderFunc: I new, C cancel, M modify.</summary>
    public partial class PT03310 : PackageBase
    {
        public PT03310() { DT = (ushort)Package.DT.P003310; }
        public string ErrCode, CNT, ASorderNo, OrderFunc, Exchange, FCM, FFUT_ACCOUNT, ORDNO, BrokerId, Account, AE, TradeDate, ReportTime,
            WEBID, SOURCE, OrgCnt, Symbol, ComYM, StrikePrice, CP, BS, TimeInForce, PriceFlag, PositionEffect, DayTrade, Price, StopPrice,
            BeforeQty, AfterQty, KeyIn, ErrMsg;
    }

    /// <summary>Foreign fill (single leg).</summary>
    public partial class PT03311 : PackageBase
    {
        public PT03311() { DT = (ushort)Package.DT.P003311; }
        public string CNT, OrderFunc, Exchange, FCM, FFUT_ACCOUNT, ORDNO, ASorderNo, BrokerId, Account, AE, TradeDate, ReportTime, WEBID,
            SOURCE, Symbol, ComYM, StrikePrice, CP, BS, TimeInForce, PriceFlag, PositionEffect, DayTrade, DealPrice, AvgPrice, DealQty, PATSNo,
            LeavesQty, CumQty, KeyIn;
    }

    /// <summary>Foreign order reply (two legs).</summary>
    public partial class PT03314 : PackageBase
    {
        public PT03314() { DT = (ushort)Package.DT.P003314; }
        public string ErrCode, CNT, ASorderNo, OrderFunc, Exchange, FCM, FFUT_ACCOUNT, ORDNO, BrokerId, Account, AE, TradeDate, ReportTime,
            WEBID, SOURCE, OrgCnt, Symbol, ComYM, StrikePrice, CP, BS, Symbol2, ComYM2, StrikePrice2, CP2, BS2, TimeInForce, PriceFlag,
            PositionEffect, DayTrade, Price, StopPrice, BeforeQty, AfterQty, OrgKeyin, KeyIn, ErrMsg;
    }

    /// <summary>Foreign fill (two legs).</summary>
    public partial class PT03315 : PackageBase
    {
        public PT03315() { DT = (ushort)Package.DT.P003315; }
        public string CNT, OrderFunc, Exchange, FCM, FFUT_ACCOUNT, ORDNO, ASorderNo, BrokerId, Account, AE, TradeDate, ReportTime, WEBID,
            SOURCE, Symbol, ComYM, StrikePrice, CP, BS, TimeInForce, PriceFlag, PositionEffect, DayTrade, DealPrice, AvgPrice, DealQty, PATSNo,
            LeavesQty, CumQty, KeyIn;
    }
}
