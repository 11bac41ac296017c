// Broker stand-in: the quote session QuoteCom as 002 calls it. It keeps what the caller sets; the quote feed itself
// (contracts, prices and their events) is not served yet.
using System;

namespace Intelligence
{
    public class QuoteCom : IDisposable
    {
        public QuoteCom(string host, ushort port, string sourceId, string token)
        {
            ServerHost = host;
            ServerPort = port;
            SourceId = sourceId;
        }

        public string ServerHost { get; private set; }
        public ushort ServerPort { get; private set; }
        public string SourceId { get; set; }
        public string LoginId { get; private set; }

        public void Connect(string host, ushort port)
        {
            ServerHost = host;
            ServerPort = port;
        }

        public void Login(string id, string pwd, char c)
        {
            LoginId = id;
        }

        public void RetriveLastPrice(string symbol)
        {
            throw new NotImplementedException("002_teldezo: broker connection, quote feed, option chain and market view");
        }

        public void SubQuotes(string symbols)
        {
            throw new NotImplementedException("002_teldezo: broker connection, quote feed, option chain and market view");
        }

        public void Dispose()
        {
        }
    }
}
