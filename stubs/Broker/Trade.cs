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
        public string ServerHost2 { get; set; }
        public ushort ServerPort2;
        public bool AutoRedirectPushLogin { get; set; }
        public int LoginTimeout { get; set; }

        public event OnRcvServerTime_EventHandler OnRcvServerTime;
        public event OnRecover_EvenHandler OnRecoverStatus;

        /// <summary>The logged-in ID's accounts as "BrokerId-Account", empty before a login.</summary>
        public List<string> Accounts { get { return LoginAccounts.Select(a => a.BrokerId + "-" + a.Account).ToList(); } }

        public CONNECTION_STATUS ConnectionStatus() { return CONNECTION_STATUS.CLOSED; }
        public void ShowLogin() { }
        public long LoginDirect(string host, ushort port, string info) { return 0; }
        public void WriterLog(string text) { }

        public string GetOrderErrMsg(long code) { return "未定義的錯誤碼(" + code + ")"; }

        public long Order(ORDER_TYPE type, MARKET_FLAG market, long requestId, string brokerId, string account, string subAccount, string symbol,
            SIDE_FLAG side, PRICE_FLAG priceFlag, decimal price, TIME_IN_FORCE tif, ushort qty, POSITION_EFFECT effect, OFFICE_FLAG office)
        {
            return Order(type, market, requestId, brokerId, account, subAccount, symbol, side, priceFlag, price, tif, qty, effect, office, "", "", "");
        }

        public long Order(ORDER_TYPE type, MARKET_FLAG market, long requestId, string brokerId, string account, string subAccount, string symbol,
            SIDE_FLAG side, PRICE_FLAG priceFlag, decimal price, TIME_IN_FORCE tif, ushort qty, POSITION_EFFECT effect, OFFICE_FLAG office,
            string webId, string cnt, string orderNo)
        {
            return -1;
        }

        public long FOrder(ORDER_KIND kind, ORDER_TYPE type, long requestId, MARKET_FLAG market, string brokerId, string account,
            string subAccount, string exchange, string symbol, string comYM, decimal strike, char cp, SIDE_FLAG side, PRICE_FLAG priceFlag,
            char dayTrade, POSITION_EFFECT effect, TIME_IN_FORCE tif, decimal price, decimal stopPrice, int qty, string idno, string fcm,
            string ffutAccount, string orgSource, string orgSeq, string orgOrdNo, string tradeDate, string webId, string keyIn, char mleg,
            string symbol2, SIDE_FLAG side2, string comYM2, decimal strike2, char cp2)
        {
            return -1;
        }

        public string GenOptSymbol(string commodity, string yyyyMM, string strike, string cp) { return ""; }

        public string GenOptDoubleSymbol(string commodity, string ym1, string strike1, string cp1, string side1, string ym2, string strike2,
            string cp2, string side2) { return ""; }

        public long QueryTraderPWDStatus(string brokerId, string account, string group, string trader) { return -1; }
    }

    /// <summary>One booked fill leg; Ledger.Fills holds every fill of the broker's day, from which positions and P/L are derived.</summary>
    internal class Fill
    {
        public string BrokerId, Account, Market, Exchange, Symbol, ComId, ComYM, CP, Side, TradeDate, OrderNo, MarketNo, PositionEffect,
            SpreadKey, Currency;
        public decimal Strike, Price;
        public int Qty;
        public bool DayTrade;
    }

    internal static class Ledger
    {
        internal static readonly object Sync = new object();
        internal static readonly List<Fill> Fills = new List<Fill>();
    }
}
