// Broker stand-in: the API-access verification request (6005) and its byte reply (6006), and the
// futures symbol builder.
using System;
using System.Text;
using Package;

namespace Package
{
    /// <summary>API verification request.</summary>
    public class PT06005 : PackageBase
    {
        public PT06005() { DT = (ushort)Package.DT.P006005; }
        public string IP { get; set; }
        public string ClientSendTime { get; set; }
        public string Source { get; set; }
        public long RequestID { get; set; }
        public string ID { get; set; }
        public string BrokerId { get; set; }
        public string Account { get; set; }
        public string IB { get; set; }
        public string Name { get; set; }
        public string Symbol { get; set; }
    }
}

namespace Smart
{
    public partial class TaiFexCom
    {
        /// <summary>
        /// Sends a request package. A 6005 is answered on OnRcvByteData with type 6006 and a 26-byte
        /// body: request id (8), BrokerId (7), Account (7), ErrCode (4): "0000" when the sender is
        /// logged in as the request's ID and the account is one of its accounts that has applied for
        /// API access, "9999" otherwise.
        /// </summary>
        public void ReceiveRequest(PackageBase pkg, long requestId)
        {
            PT06005 req = pkg as PT06005;
            if (req == null) return;
            Post(() =>
            {
                AccountItem item = GetBrokerIdAccount(req.BrokerId, req.Account);
                bool ok = LoginId != null && req.ID == LoginId && item != null && item.ApiApplied
                    && !string.IsNullOrEmpty(req.IP) && !string.IsNullOrEmpty(req.Source) && !string.IsNullOrEmpty(req.Symbol);
                byte[] body = new byte[26];
                BitConverter.GetBytes(requestId).CopyTo(body, 0);
                Fixed(req.BrokerId, 7).CopyTo(body, 8);
                Fixed(req.Account, 7).CopyTo(body, 15);
                Encoding.UTF8.GetBytes(ok ? "0000" : "9999").CopyTo(body, 22);
                RaiseByteData((ushort)DT.P006006, body);
            });
        }

        static byte[] Fixed(string s, int length)
        {
            byte[] b = new byte[length];
            for (int i = 0; i < length; i++) b[i] = (byte)' ';
            byte[] src = Encoding.UTF8.GetBytes(s ?? "");
            Array.Copy(src, b, Math.Min(src.Length, length));
            return b;
        }

        /// <summary>
        /// Futures symbol: commodity, month letter (A = January … L = December) and the year's last
        /// digit, e.g. ("MXF", "202612", "") gives MXFL6. A second month gives a spread, "/" then the
        /// second month's letter and digit. A custom product (5 letters) takes its expiry yymmdd as is.
        /// </summary>
        public string GenFutSymbol(string commodity, string yyyyMM, string ym2)
        {
            string s = commodity + Desk.MonthPart(commodity, yyyyMM, "");
            return string.IsNullOrEmpty(ym2) ? s : s + "/" + Desk.MonthPart(commodity, ym2, "");
        }
    }
}
