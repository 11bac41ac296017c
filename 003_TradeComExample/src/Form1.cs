/*
 * Wraps one TaiFexCom connection object in a Windows Forms window that collects login settings and
 * reacts to the object's events. The constructor creates the object with default connection values
 * and subscribes handlers for messages, status, server time and recovery status. Before either
 * login path runs, SetLoginInfo copies the form's host, port and option checkboxes into the
 * object. Status callbacks are moved onto the UI thread before the screen is updated. Closing the
 * form logs out and then disposes the object.
 */
using System;
using System.ComponentModel;
using System.Text;
using System.Windows.Forms;
using System.Threading;
using Intelligence;
using Smart;

namespace TradeComExample
{
    public partial class Form1 : Form
    {
        /// <summary>
        /// The one connection object shared by every handler here. The constructor creates it,
        /// SetLoginInfo configures it before each login, and Form1_FormClosed logs it out and
        /// disposes it, after which nothing in this form calls it again.
        /// </summary>
        private TaiFexCom tfcom;
        private IContainer components;
        private TabControl tabControl1;
        private TabPage tpLogin;
        private TabPage tpOrder;
        private TabPage tpFOrder;
        private TabPage tpReport;
        /// <summary>
        /// Declared as a TabPage despite its button-style prefix.
        /// </summary>
        private TabPage btnAcctList;
        /// <summary>
        /// SetLoginInfo copies its Checked state into tfcom.AutoSubReportForeign on every login.
        /// </summary>
        private CheckBox cbSubReportForeign;
        /// <summary>
        /// A TextBox despite its prefix. Its text is parsed as a ushort into tfcom.ServerPort2, but
        /// only when cbConn2Push is checked.
        /// </summary>
        private TextBox cbPort2;
        /// <summary>
        /// Its text becomes tfcom.ServerHost2, again only when cbConn2Push is checked.
        /// </summary>
        private ComboBox cbHost2;
        /// <summary>
        /// Gates the second-server block in SetLoginInfo. When it is unchecked,
        /// AutoRedirectPushLogin, ServerHost2, ServerPort2 and LoginTimeout are not written, so
        /// they keep whatever values tfcom already holds.
        /// </summary>
        private CheckBox cbConn2Push;
        /// <summary>
        /// Copied into tfcom.AutoSubReport on each login.
        /// </summary>
        private CheckBox cbSubReport;
        /// <summary>
        /// Copied into tfcom.AutoRetriveProductInfo on each login.
        /// </summary>
        private CheckBox cbProductBase;
        /// <summary>
        /// A TextBox despite its prefix. Its text is parsed as a ushort straight into
        /// tfcom.ServerPort.
        /// </summary>
        private TextBox cbPort;
        /// <summary>
        /// Its text overwrites tfcom.ServerHost on each login, replacing the host passed to the
        /// constructor.
        /// </summary>
        private ComboBox cbHost;
        private Button btnLogin;
        private Panel plStatus;
        private Label labelServerTime;
        private ProgressBar pbConnQuality;
        private Label labelConnQuality;
        private Panel panel1;
        private TabControl tcResult;
        private TabPage tpMessage;
        private TabPage tpOrderRtn;
        private TabPage tpForderRtn;
        private TabPage tp1616;
        private DataGridView Info;
        private Button btnLogout;
        private Button btnLoginDirect;
        /// <summary>
        /// Its text is passed unchanged as the third argument of LoginDirect.
        /// </summary>
        private TextBox tbLogDirectInfo;
        private Label label66;
        private Label label24;
        private TextBox tbTSubAccount;
        private Label label8;
        private TextBox tbTCallPut2;
        private Label label14;
        private Label label2;
        private TextBox tbTBrokerID;
        private Label label1;
        private Label label13;
        private TextBox tbTCallPut;
        private TextBox tbTComym2;
        private TextBox tb20Code;
        private Label label3;
        private TextBox tbTQty;
        private RadioButton rbMulti;
        private TextBox tbTStrikePrice2;
        private TextBox tbIdno;
        private TextBox tbTComym;
        private TextBox tbTAccount;
        private Label label4;
        private TextBox tbTPrice;
        private TextBox tbTSide;
        private RadioButton rbSingle;
        private TextBox tbTStrikePrice;
        private Label label6;
        private ComboBox cbOpen;
        private ComboBox cbROD;
        private Label label5;
        private TextBox tbTSymbol;
        private TextBox tbTSide2;
        private Button btnGenSymbol;
        private ComboBox cbMarket;
        private Button btnOrder;
        private Label label9;
        private Label label7;
        private Label label10;
        private Label label222;
        private TextBox tbMWebID;
        private Label label17;
        private TextBox tbMCnt;
        private Label label15;
        private TextBox tbMOrderNo;
        private GroupBox groupBox1;
        private DataGridViewTextBoxColumn ColumnTime;
        private DataGridViewTextBoxColumn ColumnMsg;
        private DataGridView dgv2011;
        private Label label23;
        private DataGridView dgv2010;
        private Label label22;
        private ComboBox cbFunc;
        private TextBox tbKeyIn;
        private Label label36;
        private TextBox tbSubAccount;
        private Label label35;
        private GroupBox gbMod;
        private TextBox tbFFUTAccount;
        private Label label33;
        private Label label37;
        private TextBox tbWEBID;
        private TextBox tbFCM;
        private Label label34;
        private Label label38;
        private TextBox tbTradeDate;
        private Label label39;
        private TextBox tbOrgSource;
        private Label label40;
        private TextBox tbOrgSEQ;
        private Label label41;
        private TextBox tbOrgOrdNo;
        private CheckBox cbDayTrade;
        private Label label42;
        private ComboBox cbFFunc;
        private ComboBox cbPF;
        private ComboBox cbExchange;
        private Label label43;
        private TextBox tbStopPrice;
        private ComboBox cbFMarket;
        private Label label44;
        private TextBox tbQty;
        private TextBox tbBS;
        private Label label45;
        private TextBox tbFCP;
        private Label label46;
        private TextBox tbFIdno;
        private Label label47;
        private TextBox tbFAccount;
        private Label label48;
        private TextBox tbFBrokerID;
        private Label label49;
        private ComboBox cbFOpen;
        private Label label50;
        private ComboBox cbFROD;
        private Label label51;
        private TextBox tbFPrice;
        private Label label52;
        private Label label53;
        private TextBox tbStrikePrice;
        private Label label54;
        private TextBox tbFComym;
        private Label label55;
        private TextBox tbFSymbol;
        private Label label56;
        private Label label57;
        private DataGridView dgv3311;
        private Label label11;
        private DataGridView dgv3310;
        private Label label12;
        private DataGridView dgv1616;
        private Button btnForder;
        private Label label74;
        private Button btn1626;
        private TextBox txtGroup;
        private ComboBox cbMK;
        private Button btn1624;
        private Button btn1614;
        private TextBox txtCP_T;
        private Label label72;
        private TextBox txtComYM_T;
        private TextBox txtAcct;
        private Button btn1618;
        private TextBox tbExchange;
        private Label label69;
        private Label label62;
        private Button btn1616;
        private Label label16;
        private TextBox txtComid_T;
        private TextBox txtBrkid;
        private Label label63;
        private TextBox txtStrikePrice_T;
        private Label label68;
        private Label label61;
        private Label label60;
        private Label label67;
        private TextBox txtTrader;
        private TabPage tp1618;
        private TabPage tp1614;
        private TabPage tp1624;
        private DataGridView dgv1618;
        private DataGridView dgv1614;
        private DataGridView dgv1624;
        private TabPage tp1626;
        private DataGridView dgv1626;
        private Button btn;
        private Button btnProList;
        private Button btnGet1805;
        private TextBox txtComID;
        private Button btnDList;
        private Button btnHot;
        private GroupBox groupBox2;
        private Button btnQF;
        private Button btnFList;
        private Button btnQYm;
        private Label label73;
        private Label label32;
        private TextBox txtExchange;
        private TextBox txtFComid;
        private TextBox textBox1;
        private Button button4;
        private Button btnAcct1;
        private Button btnProcInfo;
        private GroupBox groupBox4;
        private GroupBox groupBox3;
        private Label label59;
        private Label label58;
        private ComboBox cbProListField;
        private TextBox txtQProList;
        private Button btnPList;
        private Button btnskind;
        private Button btnPoint;
        private Button btnPointF;
        private RadioButton rbO;
        private RadioButton rbF;
        private Panel panel2;
        private RadioButton rbPP;
        private RadioButton rbMP;
        private RadioButton rbSP;
        private TextBox tbBS2;
        private TextBox tbFCP2;
        private Label label18;
        private Label label19;
        private Label label20;
        private Label label21;
        private TextBox tbStrikePrice2;
        private TextBox tbFComym2;
        private CheckBox cbMleg;
        private Label label25;
        private TextBox tbFSymbol2;
        private TabPage tpForderMLeg;
        private DataGridView dgv3315;
        private Label label26;
        private DataGridView dgv3314;
        private Label label27;
        private GroupBox groupBox5;
        private Button button1;
        private ComboBox cbNK;
        private ComboBox cbNM;
        private Label label28;
        private TabPage tp1631;
        private DataGridView dgv1631;
        private TabPage tp1633;
        private DataGridView dgv1633;
        private TabPage tp1635;
        private DataGridView dgv1635;
        /// <summary>
        /// Copied into tfcom.AutoRecoverReport on each login.
        /// </summary>
        private CheckBox cbRecover;
        /// <summary>
        /// Copied into tfcom.AutoRecoverReportForeign on each login.
        /// </summary>
        private CheckBox cbRecoverF;
        private TabPage tabPage1;
        private GroupBox groupBox9;
        private Label label84;
        private ComboBox cbm;
        private TextBox tbact;
        private Button button7;
        private ComboBox cbtyp;
        private Label label81;
        private TextBox tbbrk;
        private Label label83;
        private GroupBox groupBox8;
        private Button button6;
        private RadioButton rbc;
        private RadioButton rba;
        private TextBox wseqno;
        private Label label79;
        private TextBox wwebid;
        private Label label80;
        private ComboBox wcurrency;
        private Label label77;
        private TextBox wamt;
        private Label label78;
        private TextBox wacct;
        private Label label75;
        private TextBox wborkerid;
        private Label label76;
        private GroupBox groupBox7;
        private Button button5;
        private Label label71;
        private TextBox txt1631trader;
        private Label label70;
        private TextBox txt1631g;
        private TextBox txt1631acct;
        private Label label64;
        private TextBox txt1631brokerid;
        private Label label65;
        private Label lbQueueWarn;
        private GroupBox groupBox10;
        private Button btnStrikeData;
        private TextBox tbscomid;
        private Label label100;
        private ComboBox cbStrikeType;
        private Label label95;
        private TextBox tbsdateb;
        private Label label96;
        private Label label98;
        private TextBox tbsdatee;
        private Label label97;
        private TextBox tbsexch;
        private GroupBox groupBox11;
        private Button btnCoverH;
        private Label label101;
        private TextBox tbcdateb;
        private TextBox tbcdatee;
        private TabPage tp1643;
        private DataGridView dgv1643;
        private TabPage tp1645;
        private DataGridView dgv1645;
        private GroupBox groupBox12;
        private Button button12;
        private Button button13;
        private Button button14;
        private Button button15;
        private Button button16;
        private TextBox textBox4;
        private TextBox textBox5;
        private Label label105;
        private GroupBox gbTXMX;
        private TextBox tbTXBrk;
        private TextBox tbTXYM;
        private Label label112;
        private Label label110;
        private TextBox tbTXAcct;
        private Label label111;
        private TextBox tbTXQty;
        private Label label114;
        private TextBox tbTXBS;
        private Label label113;
        private Button btnReciprocate;
        private Label label82;
        private TextBox tbwithdrawpwd;
        private TabPage tabPage2;
        private DataGridView dgv1655;
        private GroupBox groupBox14;
        private Label label93;
        private ComboBox cb1657Mkt;
        private TextBox tb1657Acct;
        private Button btn1657;
        private Label label94;
        private TextBox tb1657brk;
        private Label label99;
        private Label label102;
        private TextBox tb1657Date;
        private GroupBox groupBox15;
        private Button btn1753;
        private Label label103;
        private TextBox tb1753grp;
        private TextBox tb1753acct;
        private Label label104;
        private TextBox tb1753brk;
        private Label label106;
        private Label label107;
        private TextBox tb1753trader;
        private Button btnFEX;
        private TabPage tp1659;
        private DataGridView dgv1659;
        private TextBox textBox3;
        private TabPage tabPage3;
        private Button btn1649;
        private GroupBox gb1648;
        private TextBox tb49comid1;
        private Label label109;
        private TextBox tb49sub;
        private Label label115;
        private Label label108;
        private Label label117;
        private Label label92;
        private Label label118;
        private TextBox tb49sprice1;
        private TextBox tb49grp;
        private TextBox tb49Brk;
        private TextBox tb49cp1;
        private Label label91;
        private Label label89;
        private Label label90;
        private TextBox tb49ym1;
        private TextBox tb49exch;
        private TextBox tb49acct;
        private Label label120;
        private Label label119;
        private TextBox tb49dprice2;
        private Label label116;
        private TextBox tb49dprice1;
        private TextBox tb49comid2;
        private TextBox tb49sprice2;
        private TextBox tb49cp2;
        private TextBox tb49ym2;
        private TextBox tb49Qty;
        private Label label121;
        private TextBox tb49bs2;
        private TextBox tb49bs1;
        private Label label122;
        private GroupBox groupBox13;
        private TextBox tb65Qty;
        private Label label124;
        private Label label125;
        private Label label126;
        private TextBox tb65Mno2;
        private TextBox tb65Seq2;
        private TextBox tb65Ordno2;
        private TextBox tb65comid;
        private Button btn1665;
        private Label label129;
        private Label label130;
        private Label label131;
        private Label label132;
        private TextBox tb65sprice;
        private TextBox tb65Brk;
        private TextBox tb65cp;
        private Label label134;
        private Label label135;
        private Label label136;
        private TextBox tb65ym;
        private TextBox tb65exch;
        private TextBox tb65acct;
        private Label label123;
        private Label label127;
        private TextBox tb65Mno1;
        private TextBox tb65Seq1;
        private Label label128;
        private Label label133;
        private TextBox tb65Ordno1;
        private GroupBox groupBox16;
        private Label label137;
        private Label label138;
        private TextBox tb67Mno1;
        private TextBox tb67Seq1;
        private Label label139;
        private Label label140;
        private TextBox tb67Ordno1;
        private TextBox tb67qty;
        private Label label141;
        private Label label142;
        private Label label143;
        private TextBox tb67Mno2;
        private TextBox tb67Seq2;
        private TextBox tb67Ordno2;
        private Button btn1667;
        private Label label144;
        private Label label146;
        private TextBox tb67Brk;
        private TextBox tb67acct;
        private GroupBox groupBox17;
        private Button btn1669;
        private Label label157;
        private Label label158;
        private TextBox tb69brk;
        private TextBox tb69acct;
        private Label label147;
        private Label label145;
        private ComboBox cb67Kind;
        private GroupBox groupBox6;
        private TextBox tbExAcctno;
        private Button btnExCurrency;
        private ComboBox cbExKind;
        private Label label31;
        private Label label30;
        private TextBox tbExBrokerid;
        private TextBox tbExAmt;
        private Label label29;
        private Label label87;
        private Label label86;
        private Label label85;
        private MaskedTextBox mb65Date2;
        private MaskedTextBox mb65Date1;
        private MaskedTextBox mb67Date2;
        private MaskedTextBox mb67Date1;
        /// <summary>
        /// Created once per form. The parameterless UTF8Encoding constructor gives an encoding
        /// whose preamble is empty (no byte order mark) and which replaces invalid bytes instead of
        /// throwing.
        /// </summary>
        private UTF8Encoding encoding = new UTF8Encoding();

        public Form1()
        {
            // Must run before the lines below, because they set SelectedIndex on tabControl1 and
            // tcResult, and those fields are assigned by the designer code.
            InitializeComponent();
            //                    (IP           , Port, UserID, Language)
            tfcom = new TaiFexCom("trade-server.example", 8000, "API", Language.zh_TW, true);
            // The window title shows the library's version, which is read from the object just
            // created.
            this.Text = "TradeCom 範例程式 [ Version : " + tfcom.version + " ]";
            // All four handlers are attached once, before any login can start, so events from the
            // first connection are not missed. Each handler stays attached for the life of the
            // form.
            tfcom.OnRcvMessage += new OnRcvMessage_EventHandler(OnRcvMessage);
            tfcom.OnGetStatus += new OnGetStatus_EventHandler(OnGetStatus);
            tfcom.OnRcvServerTime += new OnRcvServerTime_EventHandler(OnRcvServerTime);
            tfcom.OnRecoverStatus += new OnRecover_EvenHandler(OnRecoverStatus);
            // Both tab controls start on their first page, whatever page the designer left
            // selected.
            tabControl1.SelectedIndex = 0;
            tcResult.SelectedIndex = 0;


            InitDGVHeader();
        }

        /// <summary>
        /// Logout is called while the object is still usable, and Dispose comes second. After
        /// Dispose the object must not be touched, so this handler is the last user of tfcom.
        /// </summary>
        private void Form1_FormClosed(object sender, FormClosedEventArgs e)
        {
            tfcom.Logout();

            tfcom.Dispose();
        }

        /// <summary>
        /// Shared by both login buttons. It writes the form's current values into tfcom fields, so
        /// any change made in the controls takes effect only at the next login click. The port
        /// lines pass tfcom fields by out, which C# permits only for fields, not properties.
        /// </summary>
        private void SetLoginInfo()
        {
            tfcom.ServerHost = cbHost.Text;
            // ushort.TryParse always writes its out argument and sets it to 0 on failure. For
            // example, "8000" gives 8000, while an empty box or "70000" (above 65535) gives 0,
            // which replaces the constructor's 8000.
            ushort.TryParse(cbPort.Text, out tfcom.ServerPort);

            if (cbConn2Push.Checked)
            {
                // This line runs only inside the Checked branch, so it can only ever assign true.
                // Unchecking the box before a later login leaves the earlier true in place.
                tfcom.AutoRedirectPushLogin = cbConn2Push.Checked;
                tfcom.ServerHost2 = cbHost2.Text;
                // Follows the same TryParse rule as ServerPort: text that is empty or not a valid
                // ushort stores 0 in ServerPort2.
                ushort.TryParse(cbPort2.Text, out tfcom.ServerPort2);
                // This fixed timeout is applied only on the second-server path. The normal path
                // leaves LoginTimeout as it is.
                tfcom.LoginTimeout = 8000;
            }
            // These five flags are written on every call, whatever the checkbox states, so they
            // always match the form at the time of the login click.
            tfcom.AutoRetriveProductInfo = cbProductBase.Checked;
            tfcom.AutoSubReport = cbSubReport.Checked;
            tfcom.AutoSubReportForeign = cbSubReportForeign.Checked;
            tfcom.AutoRecoverReport = cbRecover.Checked;
            tfcom.AutoRecoverReportForeign = cbRecoverF.Checked;
        }

        private void btnLogin_Click(object sender, EventArgs e)
        {
            // Settings must be copied before the dialog is shown, so that the login uses the host,
            // port and options currently on the form.
            SetLoginInfo();

            tfcom.ShowLogin();

            // The click handler does not return until the connection reports CLOSED, polling every
            // 100 ms. Pending window messages are processed on each pass, so the form and the
            // status events sent through Invoke keep running until the status reads CLOSED.
            while ( tfcom.ConnectionStatus() != CONNECTION_STATUS.CLOSED )
            {
                // Other handlers of this form, including this one and btnLogout_Click, can run
                // inside this call. Any of them may change tfcom while the loop is still waiting.
                // Without this call, an OnGetStatus Invoke from another thread would wait for the
                // UI thread that this loop is holding.
                Application.DoEvents();
                // Limits the wait loop to about ten checks per second instead of spinning the CPU.
                System.Threading.Thread.Sleep(100);
            }
        }

        /// <summary>
        /// Unlike btnLogin_Click, this returns as soon as LoginDirect returns, with no wait loop.
        /// </summary>
        private void btnLoginDirect_Click(object sender, EventArgs e)
        {
            SetLoginInfo();
            // The host and port are read back from tfcom right after SetLoginInfo stored them, so
            // a port that failed to parse arrives here as 0.
            tfcom.LoginDirect(tfcom.ServerHost, tfcom.ServerPort, tbLogDirectInfo.Text);
        }

        private void btnLogout_Click(object sender, EventArgs e)
        {
            // Only asks the object to log out. The form's controls and tfcom's settings are left
            // unchanged.
            tfcom.Logout();
        }
        /// <summary>
        /// May be raised on a thread other than the UI thread. In that case it calls itself again
        /// through Invoke with the same three arguments and returns, so OnGetStatusUpdateUI runs
        /// exactly once, on the UI thread. Invoke blocks the raising thread until the UI pass
        /// finishes, which is why btnLogin_Click's loop pumps messages while it waits.
        /// </summary>
        void OnGetStatus(object sender, COM_STATUS status, byte [] msg)
        {
            if (this.InvokeRequired)
            {
                // A new delegate of the event's own type pointing back at this method, so the
                // second pass takes the same route with InvokeRequired now false.
                OnGetStatus_EventHandler old = new OnGetStatus_EventHandler(OnGetStatus);
                this.Invoke(old, new object[] { sender, status, msg });
                return;
            }
            // Reached only on the UI thread, either directly or through the Invoke pass above, so
            // control updates made there are on the thread that owns them.
            OnGetStatusUpdateUI(sender, status, msg);
        }

    }
}
