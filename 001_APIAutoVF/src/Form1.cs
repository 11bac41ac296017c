/*
 * Runs a one-shot API verification for a futures account. The login button copies and normalizes
 * the inputs, then connects. A CONNECT_READY status triggers Login2, and a successful LOGIN
 * response sends a PT06005 package. A 6006 byte-data reply is reported, after which the form logs
 * out and clears every input. Callbacks from TaiFexCom are re-invoked on the UI thread before
 * touching controls. Part of the ID is shown as '*' while the real characters are kept in
 * MaskedValue.
 */
using System;
using System.Text;
using System.Windows.Forms;
using Smart;
using Package;
using Intelligence;
using API_AutoVF.Properties;


namespace API_AutoVF {
  public partial class Form1 : Form {
    private TaiFexCom tfcom;
    private UTF8Encoding encoding = new UTF8Encoding();
    int SAccount = 0;
    private bool bProduction = true;
    /// <summary>
    /// The manual IP panel being visible is what selects the typed IP as the host in non-production
    /// mode.
    /// </summary>
    private bool bIPKeyIn { get { return plIP.Visible; } }

    #region Internal Only
    /// <summary>
    /// In production mode, the production host always wins. Otherwise the text in tbIP is used if
    /// the IP panel is open, or else the test host.
    /// </summary>
    private string serverIP { get { return (bProduction ? "trade.example": (bIPKeyIn ? tbIP.Text : "trade-test.example")); } }
    private const ushort serverPort = 8000;
    private string ID = "";
    private string PWD = "";
    private string BrokerID = "";
    private string Account = "";
    private string Symbol = "MXFG3";
    private string AcctName = "";
    #endregion

    #region Masked ID
    char MaskChar = '*';
    int MaskStartIndex = 6;       //the index for masking
    int MaskLength = 4;           //the length for masking
    /// <summary>
    /// Holds the real characters hidden behind the '*' window. A space marks an empty slot, so a
    /// genuine space in that window cannot be stored.
    /// </summary>
    char[] MaskedValue;
    #endregion

    int timerCnt = 0;

    public Form1() {
      InitializeComponent();
      // The host given here is replaced later, because SetLoginInfo sets ServerHost and
      // btnLogin_Click passes serverIP to Connect.
      tfcom = new TaiFexCom("10.4.99.71", serverPort, "TST", Language.Chinese, true);
      this.Text = string.Format("API自動驗證工具(期)-{0}[TradeCom Version:{1}]", bProduction?"正式":"測試", tfcom.version);
      tfcom.OnRcvMessage += OnRcvMessage;
      tfcom.OnGetStatus +=OnGetStatus;
      tfcom.OnRcvByteData += OnRcvByteData;
      tabControl1.SelectedIndex = 0;
      tcResult.SelectedIndex = 0;
      MaskedValue = new char[MaskLength];
      for (int i = 0; i < MaskLength; i++) MaskedValue[i] = ' ';
    }

    /// <summary>
    /// Runs on the TaiFexCom thread, so it re-invokes itself on the UI thread and only then updates
    /// the controls.
    /// </summary>
    private void OnGetStatus(object sender, COM_STATUS status, byte[] msg) {
      if (this.InvokeRequired) {
        OnGetStatus_EventHandler d = new OnGetStatus_EventHandler(OnGetStatus);
        this.Invoke(d, new object[] { sender, status, msg });
      } else OnGetStatusUpdateUI(sender, status, msg);
    }

    private void OnRcvMessage(object sender, PackageBase package) {
      if (this.InvokeRequired) {
        OnRcvMessage_EventHandler d = new OnRcvMessage_EventHandler(OnRcvMessage);
        this.Invoke(d, new object[] { sender, package });
      } else {
        StringBuilder StrBuf = new StringBuilder();
        // Only the LOGIN response is acted on. The account name it carries is saved for the Name
        // field of the package built in SendTestOrder.
        DT dt = (DT)package.DT;
        switch (dt) {
          case DT.LOGIN:          //Login Response
            P001503 login = (P001503)package;
            AcctName = login.Name;
            if (login.Code != 0) AddInfo("登入失敗 CODE = " + login.Code + " " + tfcom.GetMessageMap(login.Code));
            else {
              SendTestOrder();
            }
            break;
          default:
            break;
        }
      }
    }

    /// <summary>
    /// Any data type other than 6006 returns at once. For 6006, an ErrCode of "0000" or "9999" logs
    /// success or failure, any other code logs nothing, and every 6006 ends with logout and
    /// clearing.
    /// </summary>
    private void OnRcvByteData(object sender, ushort dataType, byte[] body) {
      if (dataType != 6006) return;
      PT06006 pkg = new PT06006(body);
      if (this.InvokeRequired) {
        OnRcvByteData_EventHandler d = new OnRcvByteData_EventHandler(OnRcvByteData);
        this.Invoke(d, new object[] { sender, dataType, body });
      } else {
        string s = string.Format("[{0}-{1}] ", pkg.BrokerId, pkg.Account);
        if (pkg.ErrCode == "0000") AddInfo(s + "API驗證成功"); 
        else if (pkg.ErrCode == "9999") AddInfo(s + "API驗證失敗");
        LogOutAndClearInputValue();
      }
    }

    private void LogOutAndClearInputValue() {
      AddInfo("登出並清空資料,若須驗證其他帳號,請重新輸入/申請驗證!");
      tfcom.Logout();
      tbID.Text = "";
      tbBroker.Text = "";
      tbAccount.Text = "";
      tbPwd.Text = "";
      // Resetting the slots to spaces stops the next ID from inheriting hidden characters from
      // this one.
      for (int i = 0; i < MaskLength; i++) MaskedValue[i] = ' ';
      tbID.Focus();
    }

    private void SendPackage(PackageBase pkgbase, long request) {
      tfcom.ReceiveRequest(pkgbase, request);
    }

    /// <summary>
    /// Several statuses are deliberately silent, and the default branch logs the status name with
    /// the message decoded as UTF-8.
    /// </summary>
    private void OnGetStatusUpdateUI(object sender, COM_STATUS status, byte[] msg) {
      string s = null;
      switch (status) {
        case COM_STATUS.LOGIN_READY:            //Login前,如收到此資訊則表示連線OK可開始Login
          break;
        case COM_STATUS.LOGIN_FAIL:             //Login失敗
          break;
        case COM_STATUS.LOGIN_UNKNOW:
          break;
        case COM_STATUS.CONNECT_READY:             //連線成功
          s = "伺服器" + tfcom.ServerHost + ":" + tfcom.ServerPort + Environment.NewLine +
            "伺服器回應: [" + encoding.GetString(msg) + "]" + Environment.NewLine +
            "本身為" + (tfcom.isInternal ? "內" : "外") + "部 IP:" + tfcom.MyIP;
          // Login2 uses the ID and PWD captured by SetLoginInfo, so SetLoginInfo must run before
          // Connect, as btnLogin_Click does.
          AddInfo(s);
          //插入登入資訊
          tfcom.Login2(ID, PWD, ' ');
          break;
        case COM_STATUS.CONNECT_FAIL:              //連線失敗
          s = encoding.GetString(msg);
          AddInfo("連線失敗:" + s + " " + tfcom.ServerHost + ":" + tfcom.ServerPort);
          break;
        case COM_STATUS.DISCONNECTED:            //連線已斷線
          s = encoding.GetString(msg);
          AddInfo("斷線:" + s);
          break;
        case COM_STATUS.NOVALIDCERT:
          AddInfo(string.Format("登入失敗:[{0}]", encoding.GetString(msg)));
          break;
        case COM_STATUS.ACK_REQUESTID:            //取得最新的序列號
          break;
        default:
          s = status + ":" + encoding.GetString(msg);
          AddInfo(s);
          break;
      }
    }

    /// <summary>
    /// New rows go in at index 0, so the newest message appears at the top. Any exception from the
    /// insert is ignored and that message is dropped.
    /// </summary>
    private void AddInfo(string msg) {
      string[] row = new string[] { System.DateTime.Now.ToString("HH:mm:ss:fff"), msg };
      try {
        Info.Rows.Insert(0, row);
      } catch {
      }
    }

    /// <summary>
    /// Sets the connection options and captures the trimmed inputs, with the ID unmasked first so
    /// the real value is sent.
    /// </summary>
    private void SetLoginInfo() {
      tfcom.ServerHost = serverIP;
      tfcom.ServerPort = serverPort;
      tfcom.AutoRetriveProductInfo = false;
      tfcom.AutoSubReport = true;
      tfcom.AutoSubReportForeign = false;

      tfcom.AutoRecoverReport = false;
      tfcom.AutoRecoverReportForeign = false;
      tfcom.AutoRecoverReportSecurity = false;

      if (!bProduction) tfcom.SkipCertCheck("EVTAVIKSkipCert"); //簽憑時,指定為略過驗證

      ID = GetUnMaskID(tbID.Text.Trim());
      PWD = tbPwd.Text.Trim();
      BrokerID = tbBroker.Text.Trim();
      // A 3-character branch code gets a fixed 4-character prefix. An account shorter than 7 is
      // left-padded with zeros, so "12345" becomes "0012345".
      Account = tbAccount.Text.Trim();
      //Check The Broker and Account
      if (BrokerID.Length == 3) BrokerID = "F004" + BrokerID;
      if (Account.Length < 7) Account = Account.PadLeft(7, '0');
    }

    private void btnLogin_Click(object sender, EventArgs e) {
      SetLoginInfo();
      tfcom.Connect(serverIP, serverPort,3000);
    }

    private void btnLogout_Click(object sender, EventArgs e) {
      tfcom.Logout();
    }

    private void SendTestOrder() {
      try {
        // A null result means the branch and account are not under the logged-in ID, so the form
        // logs out and clears instead of sending.
        AccountItem item = tfcom.GetBrokerIdAccount(BrokerID, Account);
        if (item == null) {
          AddInfo(string.Format("{0}-{1}非{2}帳號,無法認證!", BrokerID, Account, ID));
          LogOutAndClearInputValue();
          return;
        }
        // The contract symbol is built from the current year and month in yyyyMM form.
        string Ym = DateTime.Now.ToString("yyyyMM");
        Symbol = tfcom.GenFutSymbol("MXF", Ym, "");
        // The same request id goes into the package and into ReceiveRequest.
        long nReqId = tfcom.GetRequestId();
        PT06005 p06 = new PT06005();
        p06.IP = tfcom.MyIP;
        p06.ClientSendTime = DateTime.Now.ToString("yyyyMMddHHmmssfff");
        p06.Source = "TST";
        p06.RequestID = nReqId;
        p06.ID = ID;
        p06.BrokerId = BrokerID;
        p06.Account = Account;
        p06.IB = item.IB;
        p06.Name = AcctName;
        p06.Symbol = Symbol;
        SendPackage(p06, nReqId);
        AddInfo(string.Format("送出委託{0}-{1} {2},SERVER 認證中", BrokerID, Account, Symbol));
      } catch (Exception ex) {
        AddInfo(ex.Message);
      }
    }

    /// <summary>
    /// Logout runs before Dispose when the window closes.
    /// </summary>
    private void Form1_FormClosed(object sender, FormClosedEventArgs e) {
      tfcom.Logout();
      tfcom.Dispose();
    }

    private void Form1_Shown(object sender, EventArgs e) {
      lbIP.Text = serverIP + "：" + serverPort;
      tbID.Focus();
    }

    /// <summary>
    /// Because KeyPreview is on, Enter in any control is turned into Tab and moves focus to the
    /// next field.
    /// </summary>
    private void Form1_KeyDown(object sender, KeyEventArgs e) {
      if (e.KeyCode == Keys.Return) SendKeys.Send("{TAB}");
    }

    /// <summary>
    /// In production mode, double-clicking does nothing, so the IP can only be typed in test mode.
    /// </summary>
    private void lbIP_DoubleClick(object sender, EventArgs e) {
      if (bProduction) return;
      plIP.Visible = true;
    }

    private void tbIP_DoubleClick(object sender, EventArgs e) {
      plIP.Visible = false;
    }

    #region Masked ID
    /// <summary>
    /// Delete removes the character after the caret. If that position is inside the mask window,
    /// its hidden slot is emptied.
    /// </summary>
    private void tbID_KeyDown(object sender, KeyEventArgs e) {
      int idx = tbID.SelectionStart;
      if (e.KeyCode == Keys.Delete) {
        if (idx >= MaskStartIndex && idx < MaskStartIndex + MaskLength) MaskedValue[idx - MaskStartIndex] = ' ';
      }
    }

    /// <summary>
    /// With the ID shown in plain text, masking is skipped. Otherwise a typed character inside the
    /// window is stored in MaskedValue and shown as '*'. A typed '*' itself is left alone.
    /// </summary>
    private void tbID_KeyPress(object sender, KeyPressEventArgs e) {
      try {
        if (cbShowID.Checked) return;
        int idx = tbID.SelectionStart;
        CalcMaskStart(tbID.Text, idx);
        switch (e.KeyChar) {
          case (char)13:
            tbPwd.Focus();
            break;
          case (char)8:
            // Backspace removes the character before the caret, so the slot at idx-1 is cleared.
            if (idx > MaskStartIndex && idx - 1 < MaskStartIndex + MaskLength) MaskedValue[idx - 1 - MaskStartIndex] = ' ';
            break;
          default:
            if (e.KeyChar == MaskChar) break;
            if (idx >= MaskStartIndex && idx < MaskStartIndex + MaskLength) {
              MaskedValue[idx - MaskStartIndex] = e.KeyChar;
              e.KeyChar = MaskChar;
            }
            break;
        }
      } catch (Exception) {
      }
    }

    private void tbID_Leave(object sender, EventArgs e) {
      if (!cbShowID.Checked) tbID.Text = SetMaskedID(tbID.Text);
    }

    private void cbShowID_CheckedChanged(object sender, EventArgs e) {
      if (cbShowID.Checked) {
        tbID.Text = GetUnMaskID(tbID.Text);
        cbShowID.Image = Resources.EyeOpen;
      } else {
        tbID.Text = SetMaskedID(tbID.Text);
        cbShowID.Image = Resources.EyeClose;
      }
      tbID.Focus();
    }

    private void cbShowPwd_CheckedChanged(object sender, EventArgs e) {
      if (cbShowPwd.Checked) {
        tbPwd.PasswordChar = '\0';
        cbShowPwd.Image = Resources.EyeOpen;
      } else {
        tbPwd.PasswordChar = '*';
        cbShowPwd.Image = Resources.EyeClose;
      }
    }

    /// <summary>
    /// A leading letter followed by '1' or '2' starts the window at 6; any other letter gives 5; a
    /// non-letter gives 4. For example, "A1..." starts at 6 and "B8..." at 5.
    /// </summary>
    private int CalcMaskStart(char s1, char s2) {
      int idx = 0;
      if (char.IsLetter(s1)) {
        if (s2 == '1' || s2 == '2') idx = 6; else idx = 5;
      } else idx = 4;
      return idx;
    }

    /// <summary>
    /// Called on each keystroke with the caret position. Two characters fix the window start. With
    /// an '@', the window moves after it and is recomputed once two characters follow the '@'.
    /// </summary>
    private void CalcMaskStart(string id, int idx) {
      if (idx < 2) return;
      string s = GetUnMaskID(id);
      int at = s.IndexOf('@');
      if (idx == 2) {
        MaskStartIndex = CalcMaskStart(id[0], id[1]);
        return;
      }
      if (at > 0) {
        // When the caret is just past the '@', the text is unmasked and the caret is restored. The
        // window is then set to at+6 until the next two characters decide it.
        if (at == idx - 1) {
          MaskStartIndex = at + 6;
          tbID.Text = s;
          tbID.SelectionStart = idx;
        } else if (idx == at + 3)
        {
          MaskStartIndex = at + 1 + CalcMaskStart(id[at + 1], id[at + 2]);
        }
      }
    }

    /// <summary>
    /// An ID shorter than two characters without a usable '@' reads past the end here, and callers
    /// rely on their own catch.
    /// </summary>
    private void CalcMaskStart(string id) {
      int idx = id.IndexOf('@');
      if (idx > 0 && id.Length > idx + 2) MaskStartIndex = idx + 1 + CalcMaskStart(id[idx + 1], id[idx + 2]);
      else MaskStartIndex = CalcMaskStart(id[0], id[1]);
    }

    /// <summary>
    /// Rebuilds the real ID, for example "A12345****" with slots "6789" becomes "A123456789".
    /// </summary>
    private string GetUnMaskID(string id) {
      if (id.IndexOf(MaskChar) < 0) return id;
      CalcMaskStart(id);
      // Each empty slot has no '*' in the text, so it adds one loop pass and raises skipped, which
      // keeps the later characters of id aligned.
      int max = id.Length; int skipped = 0;
      for (int i = 0; i < MaskLength; i++) {
        if (MaskedValue[i] == ' ') max++;
      }
      string newId = "";
      for (int i = 0; i < max; i++) {
        if (i > MaskStartIndex - 1 && i < MaskStartIndex + MaskLength) {
          if (MaskedValue[i - MaskStartIndex] != ' ') {
            newId += MaskedValue[i - MaskStartIndex];
          } else skipped++;
        } else newId += id[i - skipped];
      }
      return newId;
    }

    /// <summary>
    /// The reverse of GetUnMaskID: characters in the window are saved to MaskedValue and replaced
    /// with '*'. Any exception returns the text unchanged.
    /// </summary>
    private string SetMaskedID(string id) {
      try {
        // A '*' past index 0 means the text is already masked, which keeps a second call from
        // storing '*' as hidden characters.
        if (id.IndexOf(MaskChar) > 0) return id;
        string newId = "";
        CalcMaskStart(id);
        for (int i = 0; i < id.Length; i++) {
          if (i > MaskStartIndex - 1 && i < MaskStartIndex + MaskLength) {
            MaskedValue[i - MaskStartIndex] = id[i];
            newId += MaskChar;
          } else newId += id[i];
        }
        return newId;
      } catch {
        return id;
      }
    }
    #endregion
  }
}
