// Broker stand-in: 002's two-leg option codes read as the order entry's spread symbols.
using System.Text.RegularExpressions;
using Intelligence;

namespace Smart
{
    public partial class TaiFexCom
    {
        /// <summary>
        /// "TXO17000L6:17100X6" (both legs on the order's side) and "TXO17000/17100L6" (one month, leg 1 against the order's side)
        /// as "TXO17000L6:B/17100X6:B"; any other symbol as given.
        /// </summary>
        internal static string SpreadSymbol(string symbol, SIDE_FLAG side)
        {
            string s = (symbol ?? "").Trim().ToUpperInvariant(), on = side == SIDE_FLAG.BUY ? "B" : "S", against = side == SIDE_FLAG.BUY ? "S" : "B";
            Match m = Regex.Match(s, @"^([A-Z]{3}\d{5}[A-X]\d):(\d{5}[A-X]\d)$");
            if (m.Success) return m.Groups[1] + ":" + on + "/" + m.Groups[2] + ":" + on;
            m = Regex.Match(s, @"^([A-Z]{3}\d{5})/(\d{5})([A-X]\d)$");
            return m.Success ? m.Groups[1].Value + m.Groups[3] + ":" + against + "/" + m.Groups[2] + m.Groups[3] + ":" + on : symbol;
        }
    }
}
