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

        public long RetivePositionSum(string brokerId, string account) { return NoPermission; }
        public long RetivePositionDetail(string brokerId, string account) { return NoPermission; }
    }
}
