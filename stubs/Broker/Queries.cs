// Broker stand-in: account queries, money requests, notices and combine/split applications (answered by the query side; for now "no permission").
using Intelligence;

namespace Intelligence
{
    public enum Currency_Excode { TwdUsd, UsdTwd }
    public enum Withdraw_Kind { TWD, USD }
    public enum Withdraw_Type { RETRIVE_TODAY, RETRIVE_HISTORY }
    public enum Notice_Market { OPTIONS, FUTURES, SECURITY }
    public enum Notice_Kind { CURRENT, HISTORY, RULE }
}

namespace Smart
{
    public partial class TaiFexCom
    {
        /// <summary>Code every query and application answers until its reply exists: no permission.</summary>
        const long NoPermission = -1;

        public long RetrivePositionSum(string market, string brokerId, string account, string trader, string group) { return NoPermission; }
        public long RetrivePositionDetail(string market, string brokerId, string account, string trader, string group) { return NoPermission; }
        public long RetriveFMargin(string market, string brokerId, string account, string trader, string group) { return NoPermission; }
        public long RetriveCOVER(string market, string brokerId, string account, string trader, string comId, string comYM, string strike,
            string cp, string exchange, string group) { return NoPermission; }
        public long RetriveCOVERDetail(string market, string brokerId, string account, string trader, string comId, string comYM, string strike,
            string cp, string exchange, long requestId, string group) { return NoPermission; }
        public long RetriveStrikeDetail(string market, string brokerId, string account, string trader, string group, string kind,
            string dateFrom, string dateTo, string exchange, string comId, string all) { return NoPermission; }
        public long RetriveCoverDHistory(string market, string brokerId, string account, string trader, string group, string dateFrom,
            string dateTo) { return NoPermission; }
        public long RetriveServiceFee(string brokerId, string account, string trader, string group) { return NoPermission; }
        public long RetriveWithdraw(string market, string brokerId, string account, Withdraw_Type type) { return NoPermission; }
        public long QueryWithdraw(string market, string brokerId, string account, string date) { return NoPermission; }
        public long SendReciprocateRequest(string brokerId, string account, string comYM, SIDE_FLAG side, int qty) { return NoPermission; }
        public long ExchangeCurrency(string brokerId, string account, Currency_Excode kind, decimal amount) { return -4; }
        public long ApplyWithdraw(string brokerId, string account, string currency, decimal amount, Withdraw_Kind kind, string webId,
            string seqNo, string password) { return NoPermission; }
        public long ApplyNetOffsetCover(long requestId, string brokerId, string account, string group, string trader, string exchange,
            string comId1, string comYM1, decimal strike1, char cp1, SIDE_FLAG side1, string comId2, string comYM2, decimal strike2, char cp2,
            SIDE_FLAG side2, int qty, decimal price1, decimal price2) { return NoPermission; }
        public long ApplyNetCover(long requestId, string brokerId, string account, string exchange, string comId, string comYM, decimal strike,
            char cp, string tradeDate1, string ordNo1, string matchNo1, string seqNo1, string tradeDate2, string ordNo2, string matchNo2,
            string seqNo2, int qty) { return NoPermission; }
        public long ApplyNetAssembly(long requestId, string brokerId, string account, char kind, string tradeDate1, string ordNo1,
            string matchNo1, string seqNo1, string tradeDate2, string ordNo2, string matchNo2, string seqNo2, int qty) { return NoPermission; }
        public long ApplyNetAssemCover(long requestId, string brokerId, string account) { return NoPermission; }
        public long RetriveNotice(Notice_Market market, Notice_Kind kind) { return NoPermission; }
    }
}
