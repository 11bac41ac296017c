// Broker stand-in: the TaiFexCom members only 002 calls (direct login with credentials, position queries spelt Retive).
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

        public long RetivePositionSum(string brokerId, string account) { return NoPermission; }
        public long RetivePositionDetail(string brokerId, string account) { return NoPermission; }
    }
}
