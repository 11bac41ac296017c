// Broker stand-in: the TaiFexCom members only 002 calls (direct login, position queries spelt Retive, combine/split/offset).
using System;

namespace Smart
{
    public partial class TaiFexCom
    {
        /// <summary>Connect and login in one call; replies come as Connect's status and Login2's P001503.</summary>
        public void LoginDirect(string host, ushort port, string id, string pwd, char c)
        {
            Connect(host, port, 0);
            Login2(id, pwd, c);
        }

        public void RetivePositionSum(string brokerId, string account)
        {
            throw new NotImplementedException("002 positions (J5)");
        }

        public void RetivePositionDetail(string brokerId, string account)
        {
            throw new NotImplementedException("002 positions (J5)");
        }

        public long ApplyNetAssembly(long requestId, string brokerId, string account, char kind, string tradeDate1, string ordNo1,
            string matchNo1, string seqNo1, string tradeDate2, string ordNo2, string matchNo2, string seqNo2, int qty)
        {
            throw new NotImplementedException("002 combine/split/offset (J13)");
        }

        public long ApplyNetCover(long requestId, string brokerId, string account, string market, string comId, string comYM,
            decimal strike, char cp, string tradeDate1, string ordNo1, string matchNo1, string seqNo1, string tradeDate2,
            string ordNo2, string matchNo2, string seqNo2, int qty)
        {
            throw new NotImplementedException("002 combine/split/offset (J13)");
        }
    }
}
