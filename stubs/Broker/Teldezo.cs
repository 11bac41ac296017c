// Broker stand-in: the TaiFexCom members only 002 calls (direct login with credentials, position queries spelt Retive).
using System;

namespace Smart
{
    public partial class TaiFexCom
    {
        /// <summary>Connect and login in one call, as the 3-argument LoginDirect: report topics and their recovery as the Auto* flags ask.</summary>
        public void LoginDirect(string host, ushort port, string id, string pwd, char c)
        {
            StartLogin(host, port, id, pwd);
        }

        /// <summary>002's position queries: the domestic market ("I") of every trader of the account, answered as P001616 and P001618.</summary>
        public long RetivePositionSum(string brokerId, string account) { return RetrivePositionSum("I", brokerId, account, "", ""); }
        public long RetivePositionDetail(string brokerId, string account) { return RetrivePositionDetail("I", brokerId, account, "", ""); }
    }
}
