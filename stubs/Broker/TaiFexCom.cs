// Broker stand-in: the trading session of the broker's client library (connect, login, logout and
// the event dispatcher). In process only: no host named by a caller is ever resolved or dialled.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Net.NetworkInformation;
using System.Net.Sockets;
using System.Text;
using System.Threading;
using Intelligence;
using Package;

namespace Smart
{
    public partial class TaiFexCom : IDisposable
    {
        static long lastRequestId;

        readonly object sync = new object();
        readonly Queue<KeyValuePair<int, Action>> queue = new Queue<KeyValuePair<int, Action>>();
        Thread worker;
        bool disposed;
        int session;
        bool connected;
        BrokerData.Login login;

        public string ServerHost { get; set; }
        public ushort ServerPort;
        public string Source { get; private set; }
        public Language Lang { get; private set; }
        public bool AutoRetriveProductInfo, AutoSubReport, AutoSubReportForeign, AutoRecoverReport,
            AutoRecoverReportForeign, AutoRecoverReportSecurity;

        public event OnRcvMessage_EventHandler OnRcvMessage;
        public event OnGetStatus_EventHandler OnGetStatus;
        public event OnRcvByteData_EventHandler OnRcvByteData;

        public TaiFexCom(string host, ushort port, string source, Language lang, bool flag)
        {
            ServerHost = host;
            ServerPort = port;
            Source = source;
            Lang = lang;
        }

        public string version { get { return typeof(TaiFexCom).Assembly.GetName().Version.ToString(3) + " (stand-in)"; } }

        /// <summary>This machine's first IPv4 address other than loopback, else 127.0.0.1.</summary>
        public string MyIP
        {
            get
            {
                try
                {
                    foreach (NetworkInterface ni in NetworkInterface.GetAllNetworkInterfaces())
                        foreach (UnicastIPAddressInformation a in ni.GetIPProperties().UnicastAddresses)
                            if (a.Address.AddressFamily == AddressFamily.InterNetwork && !System.Net.IPAddress.IsLoopback(a.Address))
                                return a.Address.ToString();
                }
                catch (Exception) { }
                return "127.0.0.1";
            }
        }

        /// <summary>True when MyIP is in a private range.</summary>
        public bool isInternal
        {
            get
            {
                byte[] b = System.Net.IPAddress.Parse(MyIP).GetAddressBytes();
                return b[0] == 10 || b[0] == 127 || (b[0] == 172 && b[1] >= 16 && b[1] < 32) || (b[0] == 192 && b[1] == 168);
            }
        }

        /// <summary>The account list of the logged-in ID, empty before a login.</summary>
        internal List<AccountItem> LoginAccounts { get { return login == null ? new List<AccountItem>() : login.Accounts; } }
        internal string LoginId { get { return login == null ? null : login.Id; } }

        public void Connect(string host, ushort port, int timeoutMs)
        {
            ServerHost = host;
            ServerPort = port;
            Post(() =>
            {
                if (!BrokerData.Serves(host))
                {
                    connected = false;
                    RaiseStatus(COM_STATUS.CONNECT_FAIL, "無法連線,不提供此主機的服務");
                    return;
                }
                connected = true;
                RaiseStatus(COM_STATUS.CONNECT_READY, "模擬券商 " + version + " 歡迎連線");
            });
        }

        /// <summary>The stand-in checks no certificate at sign-in, so there is nothing to skip.</summary>
        public void SkipCertCheck(string key)
        {
        }

        public void Login2(string id, string pwd, char c)
        {
            Post(() =>
            {
                P001503 reply = new P001503();
                // Credentials are checked in process against accounts.txt, not by the broker's
                // server.
                BrokerData.Login found = BrokerData.Find(id);
                if (!connected) reply.Code = 3;
                else if (found == null) reply.Code = 2;
                else if (found.Password != pwd) reply.Code = 1;
                else
                {
                    login = found;
                    reply.Name = found.Name;
                    reply.UserNo = found.Id;
                    reply.p001503_2 = found.Accounts.Select(a => new P001503_2 { BrokerId = a.BrokerId, Account = a.Account, IB = a.IB }).ToArray();
                }
                RaiseMessage(reply);
            });
        }

        /// <summary>Text for a login or query return code; never throws.</summary>
        public string GetMessageMap(int code)
        {
            switch (code)
            {
                case 0: return "成功";
                case 1: return "密碼錯誤";
                case 2: return "身分證號不存在";
                case 3: return "尚未連線";
                case -1: return "無查詢權限";
                default: return "未定義的代碼(" + code + ")";
            }
        }

        /// <summary>The logged-in ID's account with exactly this broker id and account, else null.</summary>
        public AccountItem GetBrokerIdAccount(string brokerId, string account)
        {
            return LoginAccounts.FirstOrDefault(a => a.BrokerId == brokerId && a.Account == account);
        }

        public long GetRequestId()
        {
            return Interlocked.Increment(ref lastRequestId);
        }

        /// <summary>Ends the session: pending replies are dropped and DISCONNECTED follows.</summary>
        public void Logout()
        {
            lock (sync)
            {
                if (!connected && login == null) return;
                session++;
            }
            connected = false;
            login = null;
            UnregisterTopics();
            Post(() => RaiseStatus(COM_STATUS.DISCONNECTED, "已登出"));
        }

        /// <summary>Silences the instance: nothing queued or later is raised.</summary>
        public void Dispose()
        {
            lock (sync)
            {
                disposed = true;
                queue.Clear();
                Monitor.PulseAll(sync);
            }
        }

        /// <summary>Queues a reply for the worker thread; it is dropped if the session ends first.</summary>
        internal void Post(Action reply)
        {
            lock (sync)
            {
                if (disposed) return;
                queue.Enqueue(new KeyValuePair<int, Action>(session, reply));
                if (worker == null)
                {
                    worker = new Thread(Run) { IsBackground = true, Name = "TaiFexCom events" };
                    worker.Start();
                }
                Monitor.PulseAll(sync);
            }
        }

        void Run()
        {
            while (true)
            {
                KeyValuePair<int, Action> next;
                lock (sync)
                {
                    while (!disposed && queue.Count == 0) Monitor.Wait(sync);
                    if (disposed) return;
                    next = queue.Dequeue();
                    if (next.Key != session) continue;
                }
                try { next.Value(); }
                catch (Exception) { }
            }
        }

        internal void RaiseStatus(COM_STATUS status, string msg)
        {
            OnGetStatus_EventHandler h = OnGetStatus;
            if (h != null && !disposed) h(this, status, Encoding.UTF8.GetBytes(msg ?? ""));
        }

        internal void RaiseMessage(PackageBase package)
        {
            OnRcvMessage_EventHandler h = OnRcvMessage;
            if (h != null && !disposed) h(this, package);
        }

        internal void RaiseByteData(ushort dataType, byte[] body)
        {
            OnRcvByteData_EventHandler h = OnRcvByteData;
            if (h != null && !disposed) h(this, dataType, body);
        }
    }

    /// <summary>An account of the logged-in ID.</summary>
    public class AccountItem
    {
        public string BrokerId { get; set; }
        public string Account { get; set; }
        public string IB { get; set; }
        public bool ApiApplied { get; set; }
        /// <summary>Money on deposit at the start of the day, "currency=amount" joined by '/'.</summary>
        public string Deposit { get; set; }
    }

    /// <summary>The stand-in's data file accounts.txt, read once, beside the assembly.</summary>
    internal static class BrokerData
    {
        internal class Login
        {
            public string Id, Password, Name;
            public List<AccountItem> Accounts = new List<AccountItem>();
        }

        static readonly Lazy<List<Login>> logins = new Lazy<List<Login>>(Load);

        /// <summary>
        /// The stand-in answers for every host name and for loopback; an empty host or any other IP
        /// address is not served (it is never dialled either way).
        /// </summary>
        internal static bool Serves(string host)
        {
            System.Net.IPAddress ip;
            host = (host ?? "").Trim();
            if (host.Length == 0) return false;
            return !System.Net.IPAddress.TryParse(host, out ip) || System.Net.IPAddress.IsLoopback(ip);
        }

        internal static Login Find(string id)
        {
            return logins.Value.FirstOrDefault(l => l.Id == id);
        }

        internal static AccountItem Account(string brokerId, string account)
        {
            return logins.Value.SelectMany(l => l.Accounts).FirstOrDefault(a => a.BrokerId == brokerId && a.Account == account);
        }

        static List<Login> Load()
        {
            string path = Path.Combine(Path.GetDirectoryName(typeof(BrokerData).Assembly.Location), "accounts.txt");
            List<Login> list = new List<Login>();
            foreach (string line in File.ReadAllLines(path, Encoding.UTF8))
            {
                if (line.Trim().Length == 0 || line.StartsWith("#")) continue;
                string[] f = line.Split(',');
                Login l = new Login { Id = f[0], Password = f[1], Name = f[2] };
                foreach (string acct in f[3].Split(';'))
                {
                    string[] a = acct.Split(':');
                    l.Accounts.Add(new AccountItem { BrokerId = a[0], Account = a[1], IB = a[2], ApiApplied = a[3] == "Y", Deposit = a.Length > 4 ? a[4] : "" });
                }
                list.Add(l);
            }
            return list;
        }
    }
}
