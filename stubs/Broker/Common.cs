// Broker stand-in: the shared types of the broker's client library (enums, delegates, the package
// base class), as the three parts call them. See stubs/Broker/README in the root README.
using System;
using System.Collections.Generic;
using System.Reflection;
using System.Text;
using Intelligence;
using Package;

namespace Intelligence
{
    /// <summary>Language of the library's messages. Chinese, CHS and zh_TW are the names the parts use.</summary>
    public enum Language { Chinese = 0, CHS = 0, zh_TW = 0, English = 1 }

    /// <summary>
    /// Connection and session states. 001 and 003 use different names: equal values mean the same
    /// state (CONNECT_READY = COM_CONNECTED, CONNECT_FAIL = COM_DISCONNECTED, DISCONNECTED =
    /// COM_CLOSED, LOGIN_FAIL = COM_LOGINFAIL, LOGIN_UNKNOW = COM_LOGINUNKNOW, NOVALIDCERT =
    /// COM_NOVALIDCERT).
    /// </summary>
    public enum COM_STATUS
    {
        COM_CONNECTED = 1, CONNECT_READY = 1,
        COM_DISCONNECTED = 2, CONNECT_FAIL = 2,
        COM_CLOSED = 3, DISCONNECTED = 3,
        COM_LOGINFAIL = 4, LOGIN_FAIL = 4,
        COM_LOGINUNKNOW = 5, LOGIN_UNKNOW = 5,
        COM_NOVALIDCERT = 6, NOVALIDCERT = 6,
        COM_ONLINE = 7,
        LOGIN_READY = 8,
        ACK_REQUESTID = 9,
        COM_REGISTER = 10,
        COM_UNREGISTER = 11,
        COM_PUBLISHSN = 12,
        COM_QWARN = 13,
    }

    public enum CONNECTION_STATUS { CLOSED = 0, CONNECTING = 1, CONNECTED = 2 }
}

namespace Smart
{
    public delegate void OnRcvMessage_EventHandler(object sender, PackageBase package);
    public delegate void OnGetStatus_EventHandler(object sender, COM_STATUS status, byte[] msg);
    public delegate void OnRcvByteData_EventHandler(object sender, ushort dataType, byte[] body);
}

namespace Package
{
    /// <summary>Package types by number; LOGIN is the login reply P001503.</summary>
    public enum DT : ushort
    {
        LOGIN = 1503, P001503 = 1503,
        P001507 = 1507, P001614 = 1614, P001616 = 1616, P001618 = 1618, P001624 = 1624, P001626 = 1626,
        P001628 = 1628, P001631 = 1631, P001635 = 1635, P001643 = 1643, P001645 = 1645, P001647 = 1647,
        P001649 = 1649, P001651 = 1651, P001655 = 1655, P001657 = 1657, P001659 = 1659, P001665 = 1665,
        P001667 = 1667, P001669 = 1669, P001701 = 1701, P001702 = 1702, P001753 = 1753,
        P002002 = 2002, P002010 = 2010, P002011 = 2011, P003302 = 3302, P003310 = 3310, P003311 = 3311,
        P003314 = 3314, P003315 = 3315,
        P006005 = 6005, P006006 = 6006,
    }

    /// <summary>Base of every package: its type number, the user it belongs to and a log line.</summary>
    public class PackageBase
    {
        protected static readonly Encoding UTF8Encoder = Encoding.UTF8;

        public ushort DT { get; set; }
        public string UserNo { get; set; }

        /// <summary>The public fields and properties of the package, each followed by '|'.</summary>
        public virtual string ToLog()
        {
            StringBuilder sb = new StringBuilder();
            foreach (MemberInfo m in GetType().GetMembers(BindingFlags.Public | BindingFlags.Instance))
            {
                object v;
                if (m is FieldInfo) v = ((FieldInfo)m).GetValue(this);
                else if (m is PropertyInfo && ((PropertyInfo)m).GetIndexParameters().Length == 0) v = ((PropertyInfo)m).GetValue(this, null);
                else continue;
                if (v is System.Collections.IEnumerable && !(v is string))
                {
                    foreach (object item in (System.Collections.IEnumerable)v)
                        sb.Append(item is PackageBase ? ((PackageBase)item).ToLog() : Convert.ToString(item)).Append('|');
                    continue;
                }
                sb.Append(m.Name).Append('=').Append(v).Append('|');
            }
            return sb.ToString();
        }
    }

    /// <summary>Login reply: Code 0 is success, with the holder's name and account list.</summary>
    public class P001503 : PackageBase
    {
        public P001503() { DT = (ushort)Package.DT.P001503; }
        public int Code { get; set; }
        public string Name { get; set; }
        public P001503_2[] p001503_2 { get; set; }
    }

    /// <summary>One account of the login reply.</summary>
    public class P001503_2 : PackageBase
    {
        public string BrokerId { get; set; }
        public string Account { get; set; }
        public string IB { get; set; }
    }
}
