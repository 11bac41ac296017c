using System;
using System.Collections.Generic;
using System.Windows.Forms;
using System.Collections.Concurrent;
using System.Drawing;
using TradeCom;

namespace TradeComExample
{
    public partial class Form1 : Form
    {

        #region 初始化 UI 部分程式

        /// <summary>
        /// Suspends layout, then continues the setup in InitializeComponentPart2 through Part5, in
        /// order.
        /// </summary>
        private void InitializeComponent()
        {
            this.tabControl1 = new System.Windows.Forms.TabControl();
            this.tpLogin = new System.Windows.Forms.TabPage();
            this.groupBox15 = new System.Windows.Forms.GroupBox();
            this.btn1753 = new System.Windows.Forms.Button();
            this.label103 = new System.Windows.Forms.Label();
            this.tb1753grp = new System.Windows.Forms.TextBox();
            this.tb1753acct = new System.Windows.Forms.TextBox();
            this.label104 = new System.Windows.Forms.Label();
            this.tb1753brk = new System.Windows.Forms.TextBox();
            this.label106 = new System.Windows.Forms.Label();
            this.label107 = new System.Windows.Forms.Label();
            this.tb1753trader = new System.Windows.Forms.TextBox();
            this.lbQueueWarn = new System.Windows.Forms.Label();
            this.cbRecoverF = new System.Windows.Forms.CheckBox();
            this.cbRecover = new System.Windows.Forms.CheckBox();
            this.label28 = new System.Windows.Forms.Label();
            this.label10 = new System.Windows.Forms.Label();
            this.label9 = new System.Windows.Forms.Label();
            this.label7 = new System.Windows.Forms.Label();
            this.label66 = new System.Windows.Forms.Label();
            this.tbLogDirectInfo = new System.Windows.Forms.TextBox();
            this.btnLoginDirect = new System.Windows.Forms.Button();
            this.btnLogout = new System.Windows.Forms.Button();
            this.btnLogin = new System.Windows.Forms.Button();
            this.cbSubReportForeign = new System.Windows.Forms.CheckBox();
            this.cbPort2 = new System.Windows.Forms.TextBox();
            this.cbHost2 = new System.Windows.Forms.ComboBox();
            this.cbConn2Push = new System.Windows.Forms.CheckBox();
            this.cbSubReport = new System.Windows.Forms.CheckBox();
            this.cbProductBase = new System.Windows.Forms.CheckBox();
            this.cbPort = new System.Windows.Forms.TextBox();
            this.cbHost = new System.Windows.Forms.ComboBox();
            this.tpOrder = new System.Windows.Forms.TabPage();
            this.textBox3 = new System.Windows.Forms.TextBox();
            this.label105 = new System.Windows.Forms.Label();
            this.panel2 = new System.Windows.Forms.Panel();
            this.rbPP = new System.Windows.Forms.RadioButton();
            this.rbMP = new System.Windows.Forms.RadioButton();
            this.rbSP = new System.Windows.Forms.RadioButton();
            this.cbFunc = new System.Windows.Forms.ComboBox();
            this.groupBox1 = new System.Windows.Forms.GroupBox();
            this.tbMCnt = new System.Windows.Forms.TextBox();
            this.tbMOrderNo = new System.Windows.Forms.TextBox();
            this.label15 = new System.Windows.Forms.Label();
            this.label17 = new System.Windows.Forms.Label();
            this.tbMWebID = new System.Windows.Forms.TextBox();
            this.label222 = new System.Windows.Forms.Label();
            this.tbIdno = new System.Windows.Forms.TextBox();
            this.tbTBrokerID = new System.Windows.Forms.TextBox();
            this.tbTSide = new System.Windows.Forms.TextBox();
            this.cbROD = new System.Windows.Forms.ComboBox();
            this.btnOrder = new System.Windows.Forms.Button();
            this.tbTStrikePrice2 = new System.Windows.Forms.TextBox();
            this.tbTCallPut2 = new System.Windows.Forms.TextBox();
            this.label13 = new System.Windows.Forms.Label();
            this.label5 = new System.Windows.Forms.Label();
            this.label14 = new System.Windows.Forms.Label();
            this.label24 = new System.Windows.Forms.Label();
            this.btnGenSymbol = new System.Windows.Forms.Button();
            this.tbTCallPut = new System.Windows.Forms.TextBox();
            this.rbSingle = new System.Windows.Forms.RadioButton();
            this.cbOpen = new System.Windows.Forms.ComboBox();
            this.label3 = new System.Windows.Forms.Label();
            this.tbTSymbol = new System.Windows.Forms.TextBox();
            this.tbTPrice = new System.Windows.Forms.TextBox();
            this.label1 = new System.Windows.Forms.Label();
            this.cbMarket = new System.Windows.Forms.ComboBox();
            this.rbMulti = new System.Windows.Forms.RadioButton();
            this.label8 = new System.Windows.Forms.Label();
            this.tbTSubAccount = new System.Windows.Forms.TextBox();
            this.tbTSide2 = new System.Windows.Forms.TextBox();
            this.label2 = new System.Windows.Forms.Label();
            this.tbTAccount = new System.Windows.Forms.TextBox();
            this.tbTComym = new System.Windows.Forms.TextBox();
            this.tbTQty = new System.Windows.Forms.TextBox();
            this.tbTStrikePrice = new System.Windows.Forms.TextBox();
            this.label6 = new System.Windows.Forms.Label();
            this.tbTComym2 = new System.Windows.Forms.TextBox();
            this.tb20Code = new System.Windows.Forms.TextBox();
            this.label4 = new System.Windows.Forms.Label();
            this.tpFOrder = new System.Windows.Forms.TabPage();
            this.label25 = new System.Windows.Forms.Label();
            this.tbFSymbol2 = new System.Windows.Forms.TextBox();
            this.tbBS2 = new System.Windows.Forms.TextBox();
            this.tbFCP2 = new System.Windows.Forms.TextBox();
            this.label18 = new System.Windows.Forms.Label();
            this.label19 = new System.Windows.Forms.Label();
            this.label20 = new System.Windows.Forms.Label();
            this.label21 = new System.Windows.Forms.Label();
            this.tbStrikePrice2 = new System.Windows.Forms.TextBox();
            this.tbFComym2 = new System.Windows.Forms.TextBox();
            this.cbMleg = new System.Windows.Forms.CheckBox();
            this.btnForder = new System.Windows.Forms.Button();
            this.tbKeyIn = new System.Windows.Forms.TextBox();
            this.label36 = new System.Windows.Forms.Label();
            this.tbSubAccount = new System.Windows.Forms.TextBox();
            this.label35 = new System.Windows.Forms.Label();
            this.gbMod = new System.Windows.Forms.GroupBox();
            this.tbFFUTAccount = new System.Windows.Forms.TextBox();
            this.label33 = new System.Windows.Forms.Label();
            this.label37 = new System.Windows.Forms.Label();
            this.tbWEBID = new System.Windows.Forms.TextBox();
            this.tbFCM = new System.Windows.Forms.TextBox();
            this.label34 = new System.Windows.Forms.Label();
            this.label38 = new System.Windows.Forms.Label();
            this.tbTradeDate = new System.Windows.Forms.TextBox();
            this.label39 = new System.Windows.Forms.Label();
            this.label40 = new System.Windows.Forms.Label();
            this.tbOrgSEQ = new System.Windows.Forms.TextBox();
            this.tbOrgSource = new System.Windows.Forms.TextBox();
            this.label41 = new System.Windows.Forms.Label();
            this.tbOrgOrdNo = new System.Windows.Forms.TextBox();
            this.cbDayTrade = new System.Windows.Forms.CheckBox();
            this.label42 = new System.Windows.Forms.Label();
            this.cbFFunc = new System.Windows.Forms.ComboBox();
            this.cbPF = new System.Windows.Forms.ComboBox();
            this.cbExchange = new System.Windows.Forms.ComboBox();
            this.label43 = new System.Windows.Forms.Label();
            this.tbStopPrice = new System.Windows.Forms.TextBox();
            this.cbFMarket = new System.Windows.Forms.ComboBox();
            this.label44 = new System.Windows.Forms.Label();
            this.tbQty = new System.Windows.Forms.TextBox();
            this.tbBS = new System.Windows.Forms.TextBox();
            this.label45 = new System.Windows.Forms.Label();
            this.tbFCP = new System.Windows.Forms.TextBox();
            this.label46 = new System.Windows.Forms.Label();
            this.tbFIdno = new System.Windows.Forms.TextBox();
            this.label47 = new System.Windows.Forms.Label();
            this.tbFAccount = new System.Windows.Forms.TextBox();
            this.label48 = new System.Windows.Forms.Label();
            this.tbFBrokerID = new System.Windows.Forms.TextBox();
            this.label49 = new System.Windows.Forms.Label();
            this.cbFOpen = new System.Windows.Forms.ComboBox();
            this.label50 = new System.Windows.Forms.Label();
            this.cbFROD = new System.Windows.Forms.ComboBox();
            this.label51 = new System.Windows.Forms.Label();
            this.tbFPrice = new System.Windows.Forms.TextBox();
            this.label52 = new System.Windows.Forms.Label();
            this.label53 = new System.Windows.Forms.Label();
            this.tbStrikePrice = new System.Windows.Forms.TextBox();
            this.label54 = new System.Windows.Forms.Label();
            this.tbFComym = new System.Windows.Forms.TextBox();
            this.label55 = new System.Windows.Forms.Label();
            this.tbFSymbol = new System.Windows.Forms.TextBox();
            this.label56 = new System.Windows.Forms.Label();
            this.label57 = new System.Windows.Forms.Label();
            this.tpReport = new System.Windows.Forms.TabPage();
            this.gbTXMX = new System.Windows.Forms.GroupBox();
            this.btnReciprocate = new System.Windows.Forms.Button();
            this.tbTXQty = new System.Windows.Forms.TextBox();
            this.label114 = new System.Windows.Forms.Label();
            this.tbTXBS = new System.Windows.Forms.TextBox();
            this.label113 = new System.Windows.Forms.Label();
            this.tbTXBrk = new System.Windows.Forms.TextBox();
            this.tbTXYM = new System.Windows.Forms.TextBox();
            this.label112 = new System.Windows.Forms.Label();
            this.label110 = new System.Windows.Forms.Label();
            this.tbTXAcct = new System.Windows.Forms.TextBox();
            this.label111 = new System.Windows.Forms.Label();
            this.groupBox11 = new System.Windows.Forms.GroupBox();
            this.btnCoverH = new System.Windows.Forms.Button();
            this.label101 = new System.Windows.Forms.Label();
            this.tbcdateb = new System.Windows.Forms.TextBox();
            this.tbcdatee = new System.Windows.Forms.TextBox();
            this.groupBox10 = new System.Windows.Forms.GroupBox();
            this.btnStrikeData = new System.Windows.Forms.Button();
            this.tbscomid = new System.Windows.Forms.TextBox();
            this.label100 = new System.Windows.Forms.Label();
            this.cbStrikeType = new System.Windows.Forms.ComboBox();
            this.label95 = new System.Windows.Forms.Label();
            this.tbsdateb = new System.Windows.Forms.TextBox();
            this.label96 = new System.Windows.Forms.Label();
            this.label98 = new System.Windows.Forms.Label();
            this.tbsdatee = new System.Windows.Forms.TextBox();
            this.label97 = new System.Windows.Forms.Label();
            this.tbsexch = new System.Windows.Forms.TextBox();
            this.label74 = new System.Windows.Forms.Label();
            this.btn1626 = new System.Windows.Forms.Button();
            this.txtGroup = new System.Windows.Forms.TextBox();
            this.cbMK = new System.Windows.Forms.ComboBox();
            this.btn1624 = new System.Windows.Forms.Button();
            this.btn1614 = new System.Windows.Forms.Button();
            this.txtCP_T = new System.Windows.Forms.TextBox();
            this.label72 = new System.Windows.Forms.Label();
            this.txtComYM_T = new System.Windows.Forms.TextBox();
            this.txtAcct = new System.Windows.Forms.TextBox();
            this.btn1618 = new System.Windows.Forms.Button();
            this.tbExchange = new System.Windows.Forms.TextBox();
            this.label69 = new System.Windows.Forms.Label();
            this.label62 = new System.Windows.Forms.Label();
            this.btn1616 = new System.Windows.Forms.Button();
            this.label16 = new System.Windows.Forms.Label();
            this.txtComid_T = new System.Windows.Forms.TextBox();
            this.txtBrkid = new System.Windows.Forms.TextBox();
            this.label63 = new System.Windows.Forms.Label();
            this.txtStrikePrice_T = new System.Windows.Forms.TextBox();
            this.label68 = new System.Windows.Forms.Label();
            this.label61 = new System.Windows.Forms.Label();
            this.label60 = new System.Windows.Forms.Label();
            this.label67 = new System.Windows.Forms.Label();
            this.txtTrader = new System.Windows.Forms.TextBox();
            this.btnAcctList = new System.Windows.Forms.TabPage();
            this.groupBox12 = new System.Windows.Forms.GroupBox();
            this.textBox5 = new System.Windows.Forms.TextBox();
            this.button12 = new System.Windows.Forms.Button();
            this.button13 = new System.Windows.Forms.Button();
            this.button14 = new System.Windows.Forms.Button();
            this.button15 = new System.Windows.Forms.Button();
            this.button16 = new System.Windows.Forms.Button();
            this.textBox4 = new System.Windows.Forms.TextBox();
            this.groupBox5 = new System.Windows.Forms.GroupBox();
            this.button1 = new System.Windows.Forms.Button();
            this.cbNK = new System.Windows.Forms.ComboBox();
            this.cbNM = new System.Windows.Forms.ComboBox();
            this.groupBox4 = new System.Windows.Forms.GroupBox();
            this.btnskind = new System.Windows.Forms.Button();
            this.btnPList = new System.Windows.Forms.Button();
            this.label59 = new System.Windows.Forms.Label();
            this.label58 = new System.Windows.Forms.Label();
            this.cbProListField = new System.Windows.Forms.ComboBox();
            this.txtQProList = new System.Windows.Forms.TextBox();
            this.groupBox3 = new System.Windows.Forms.GroupBox();
            this.btnFEX = new System.Windows.Forms.Button();
            this.btnPoint = new System.Windows.Forms.Button();
            this.btnDList = new System.Windows.Forms.Button();
            this.btnProcInfo = new System.Windows.Forms.Button();
            this.btn = new System.Windows.Forms.Button();
            this.btnProList = new System.Windows.Forms.Button();
            this.btnGet1805 = new System.Windows.Forms.Button();
            this.txtComID = new System.Windows.Forms.TextBox();
            this.btnHot = new System.Windows.Forms.Button();
            this.btnAcct1 = new System.Windows.Forms.Button();
            this.textBox1 = new System.Windows.Forms.TextBox();
            this.button4 = new System.Windows.Forms.Button();
            this.groupBox2 = new System.Windows.Forms.GroupBox();
            this.rbO = new System.Windows.Forms.RadioButton();
            this.rbF = new System.Windows.Forms.RadioButton();
            this.btnPointF = new System.Windows.Forms.Button();
            this.btnQYm = new System.Windows.Forms.Button();
            this.label73 = new System.Windows.Forms.Label();
            this.label32 = new System.Windows.Forms.Label();
            this.txtExchange = new System.Windows.Forms.TextBox();
            this.txtFComid = new System.Windows.Forms.TextBox();
            this.btnQF = new System.Windows.Forms.Button();
            this.btnFList = new System.Windows.Forms.Button();
            this.tabPage1 = new System.Windows.Forms.TabPage();
            this.groupBox6 = new System.Windows.Forms.GroupBox();
            this.tbExAcctno = new System.Windows.Forms.TextBox();
            this.btnExCurrency = new System.Windows.Forms.Button();
            this.cbExKind = new System.Windows.Forms.ComboBox();
            this.label31 = new System.Windows.Forms.Label();
            this.label30 = new System.Windows.Forms.Label();
            this.tbExBrokerid = new System.Windows.Forms.TextBox();
            this.tbExAmt = new System.Windows.Forms.TextBox();
            this.label29 = new System.Windows.Forms.Label();
            this.groupBox14 = new System.Windows.Forms.GroupBox();
            this.label102 = new System.Windows.Forms.Label();
            this.tb1657Date = new System.Windows.Forms.TextBox();
            this.label93 = new System.Windows.Forms.Label();
            this.cb1657Mkt = new System.Windows.Forms.ComboBox();
            this.tb1657Acct = new System.Windows.Forms.TextBox();
            this.btn1657 = new System.Windows.Forms.Button();
            this.label94 = new System.Windows.Forms.Label();
            this.tb1657brk = new System.Windows.Forms.TextBox();
            this.label99 = new System.Windows.Forms.Label();
            this.groupBox9 = new System.Windows.Forms.GroupBox();
            this.label84 = new System.Windows.Forms.Label();
            this.cbm = new System.Windows.Forms.ComboBox();
            this.tbact = new System.Windows.Forms.TextBox();
            this.button7 = new System.Windows.Forms.Button();
            this.cbtyp = new System.Windows.Forms.ComboBox();
            this.label81 = new System.Windows.Forms.Label();
            this.tbbrk = new System.Windows.Forms.TextBox();
            this.label83 = new System.Windows.Forms.Label();
            this.groupBox8 = new System.Windows.Forms.GroupBox();
            this.label82 = new System.Windows.Forms.Label();
            this.tbwithdrawpwd = new System.Windows.Forms.TextBox();
            this.button6 = new System.Windows.Forms.Button();
            this.rbc = new System.Windows.Forms.RadioButton();
            this.rba = new System.Windows.Forms.RadioButton();
            this.wseqno = new System.Windows.Forms.TextBox();
            this.label79 = new System.Windows.Forms.Label();
            this.wwebid = new System.Windows.Forms.TextBox();
            this.label80 = new System.Windows.Forms.Label();
            this.wcurrency = new System.Windows.Forms.ComboBox();
            this.label77 = new System.Windows.Forms.Label();
            this.wamt = new System.Windows.Forms.TextBox();
            this.label78 = new System.Windows.Forms.Label();
            this.wacct = new System.Windows.Forms.TextBox();
            this.label75 = new System.Windows.Forms.Label();
            this.wborkerid = new System.Windows.Forms.TextBox();
            this.label76 = new System.Windows.Forms.Label();
            this.groupBox7 = new System.Windows.Forms.GroupBox();
            this.button5 = new System.Windows.Forms.Button();
            this.label71 = new System.Windows.Forms.Label();
            this.txt1631trader = new System.Windows.Forms.TextBox();
            this.label70 = new System.Windows.Forms.Label();
            this.txt1631g = new System.Windows.Forms.TextBox();
            this.txt1631acct = new System.Windows.Forms.TextBox();
            this.label64 = new System.Windows.Forms.Label();
            this.txt1631brokerid = new System.Windows.Forms.TextBox();
            this.label65 = new System.Windows.Forms.Label();
            this.tabPage3 = new System.Windows.Forms.TabPage();
            this.groupBox17 = new System.Windows.Forms.GroupBox();
            this.btn1669 = new System.Windows.Forms.Button();
            this.label157 = new System.Windows.Forms.Label();
            this.label158 = new System.Windows.Forms.Label();
            this.tb69brk = new System.Windows.Forms.TextBox();
            this.tb69acct = new System.Windows.Forms.TextBox();
            this.groupBox16 = new System.Windows.Forms.GroupBox();
            this.mb67Date2 = new System.Windows.Forms.MaskedTextBox();
            this.mb67Date1 = new System.Windows.Forms.MaskedTextBox();
            this.label147 = new System.Windows.Forms.Label();
            this.label145 = new System.Windows.Forms.Label();
            this.cb67Kind = new System.Windows.Forms.ComboBox();
            this.label137 = new System.Windows.Forms.Label();
            this.label138 = new System.Windows.Forms.Label();
            this.tb67Mno1 = new System.Windows.Forms.TextBox();
            this.tb67Seq1 = new System.Windows.Forms.TextBox();
            this.label139 = new System.Windows.Forms.Label();
            this.label140 = new System.Windows.Forms.Label();
            this.tb67Ordno1 = new System.Windows.Forms.TextBox();
            this.tb67qty = new System.Windows.Forms.TextBox();
            this.label141 = new System.Windows.Forms.Label();
            this.label142 = new System.Windows.Forms.Label();
            this.label143 = new System.Windows.Forms.Label();
            this.tb67Mno2 = new System.Windows.Forms.TextBox();
            this.tb67Seq2 = new System.Windows.Forms.TextBox();
            this.tb67Ordno2 = new System.Windows.Forms.TextBox();
            this.btn1667 = new System.Windows.Forms.Button();
            this.label144 = new System.Windows.Forms.Label();
            this.label146 = new System.Windows.Forms.Label();
            this.tb67Brk = new System.Windows.Forms.TextBox();
            this.tb67acct = new System.Windows.Forms.TextBox();
            this.groupBox13 = new System.Windows.Forms.GroupBox();
            this.mb65Date2 = new System.Windows.Forms.MaskedTextBox();
            this.mb65Date1 = new System.Windows.Forms.MaskedTextBox();
            this.label123 = new System.Windows.Forms.Label();
            this.label127 = new System.Windows.Forms.Label();
            this.tb65Mno1 = new System.Windows.Forms.TextBox();
            this.tb65Seq1 = new System.Windows.Forms.TextBox();
            this.label128 = new System.Windows.Forms.Label();
            this.label133 = new System.Windows.Forms.Label();
            this.tb65Ordno1 = new System.Windows.Forms.TextBox();
            this.tb65Qty = new System.Windows.Forms.TextBox();
            this.label124 = new System.Windows.Forms.Label();
            this.label125 = new System.Windows.Forms.Label();
            this.label126 = new System.Windows.Forms.Label();
            this.tb65Mno2 = new System.Windows.Forms.TextBox();
            this.tb65Seq2 = new System.Windows.Forms.TextBox();
            this.tb65Ordno2 = new System.Windows.Forms.TextBox();
            this.tb65comid = new System.Windows.Forms.TextBox();
            this.btn1665 = new System.Windows.Forms.Button();
            this.label129 = new System.Windows.Forms.Label();
            this.label130 = new System.Windows.Forms.Label();
            this.label131 = new System.Windows.Forms.Label();
            this.label132 = new System.Windows.Forms.Label();
            this.tb65sprice = new System.Windows.Forms.TextBox();
            this.tb65Brk = new System.Windows.Forms.TextBox();
            this.tb65cp = new System.Windows.Forms.TextBox();
            this.label134 = new System.Windows.Forms.Label();
            this.label135 = new System.Windows.Forms.Label();
            this.label136 = new System.Windows.Forms.Label();
            this.tb65ym = new System.Windows.Forms.TextBox();
            this.tb65exch = new System.Windows.Forms.TextBox();
            this.tb65acct = new System.Windows.Forms.TextBox();
            this.gb1648 = new System.Windows.Forms.GroupBox();
            this.label87 = new System.Windows.Forms.Label();
            this.label86 = new System.Windows.Forms.Label();
            this.label85 = new System.Windows.Forms.Label();
            this.label122 = new System.Windows.Forms.Label();
            this.tb49bs2 = new System.Windows.Forms.TextBox();
            this.tb49bs1 = new System.Windows.Forms.TextBox();
            this.tb49Qty = new System.Windows.Forms.TextBox();
            this.label121 = new System.Windows.Forms.Label();
            this.label120 = new System.Windows.Forms.Label();
            this.label119 = new System.Windows.Forms.Label();
            this.tb49dprice2 = new System.Windows.Forms.TextBox();
            this.label116 = new System.Windows.Forms.Label();
            this.tb49dprice1 = new System.Windows.Forms.TextBox();
            this.tb49comid2 = new System.Windows.Forms.TextBox();
            this.tb49sprice2 = new System.Windows.Forms.TextBox();
            this.tb49cp2 = new System.Windows.Forms.TextBox();
            this.tb49ym2 = new System.Windows.Forms.TextBox();
            this.tb49comid1 = new System.Windows.Forms.TextBox();
            this.btn1649 = new System.Windows.Forms.Button();
            this.label109 = new System.Windows.Forms.Label();
            this.tb49sub = new System.Windows.Forms.TextBox();
            this.label115 = new System.Windows.Forms.Label();
            this.label108 = new System.Windows.Forms.Label();
            this.label117 = new System.Windows.Forms.Label();
            this.label92 = new System.Windows.Forms.Label();
            this.label118 = new System.Windows.Forms.Label();
            this.tb49sprice1 = new System.Windows.Forms.TextBox();
            this.tb49grp = new System.Windows.Forms.TextBox();
            this.tb49Brk = new System.Windows.Forms.TextBox();
            this.tb49cp1 = new System.Windows.Forms.TextBox();
            this.label91 = new System.Windows.Forms.Label();
            this.label89 = new System.Windows.Forms.Label();
            this.label90 = new System.Windows.Forms.Label();
            this.tb49ym1 = new System.Windows.Forms.TextBox();
            this.tb49exch = new System.Windows.Forms.TextBox();
            this.tb49acct = new System.Windows.Forms.TextBox();
            this.plStatus = new System.Windows.Forms.Panel();
            this.panel1 = new System.Windows.Forms.Panel();
            this.pbConnQuality = new System.Windows.Forms.ProgressBar();
            this.labelConnQuality = new System.Windows.Forms.Label();
            this.labelServerTime = new System.Windows.Forms.Label();
            this.tcResult = new System.Windows.Forms.TabControl();
            this.tpMessage = new System.Windows.Forms.TabPage();
            this.Info = new System.Windows.Forms.DataGridView();
            this.ColumnTime = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.ColumnMsg = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.tpOrderRtn = new System.Windows.Forms.TabPage();
            this.dgv2011 = new System.Windows.Forms.DataGridView();
            this.label23 = new System.Windows.Forms.Label();
            this.dgv2010 = new System.Windows.Forms.DataGridView();
            this.label22 = new System.Windows.Forms.Label();
            this.tpForderRtn = new System.Windows.Forms.TabPage();
            this.dgv3311 = new System.Windows.Forms.DataGridView();
            this.label11 = new System.Windows.Forms.Label();
            this.dgv3310 = new System.Windows.Forms.DataGridView();
            this.label12 = new System.Windows.Forms.Label();
            this.tp1616 = new System.Windows.Forms.TabPage();
            this.dgv1616 = new System.Windows.Forms.DataGridView();
            this.tp1618 = new System.Windows.Forms.TabPage();
            this.dgv1618 = new System.Windows.Forms.DataGridView();
            this.tp1614 = new System.Windows.Forms.TabPage();
            this.dgv1614 = new System.Windows.Forms.DataGridView();
            this.tp1624 = new System.Windows.Forms.TabPage();
            this.dgv1624 = new System.Windows.Forms.DataGridView();
            this.tp1626 = new System.Windows.Forms.TabPage();
            this.dgv1626 = new System.Windows.Forms.DataGridView();
            this.tpForderMLeg = new System.Windows.Forms.TabPage();
            this.dgv3315 = new System.Windows.Forms.DataGridView();
            this.label26 = new System.Windows.Forms.Label();
            this.dgv3314 = new System.Windows.Forms.DataGridView();
            this.label27 = new System.Windows.Forms.Label();
            this.tp1631 = new System.Windows.Forms.TabPage();
            this.dgv1631 = new System.Windows.Forms.DataGridView();
            this.tp1633 = new System.Windows.Forms.TabPage();
            this.dgv1633 = new System.Windows.Forms.DataGridView();
            this.tp1635 = new System.Windows.Forms.TabPage();
            this.dgv1635 = new System.Windows.Forms.DataGridView();
            this.tp1643 = new System.Windows.Forms.TabPage();
            this.dgv1643 = new System.Windows.Forms.DataGridView();
            this.tp1645 = new System.Windows.Forms.TabPage();
            this.dgv1645 = new System.Windows.Forms.DataGridView();
            this.tabPage2 = new System.Windows.Forms.TabPage();
            this.dgv1655 = new System.Windows.Forms.DataGridView();
            this.tp1659 = new System.Windows.Forms.TabPage();
            this.dgv1659 = new System.Windows.Forms.DataGridView();
            this.tabControl1.SuspendLayout();
            this.tpLogin.SuspendLayout();
            this.groupBox15.SuspendLayout();
            this.tpOrder.SuspendLayout();
            this.panel2.SuspendLayout();
            this.groupBox1.SuspendLayout();
            this.tpFOrder.SuspendLayout();
            this.gbMod.SuspendLayout();
            this.tpReport.SuspendLayout();
            this.gbTXMX.SuspendLayout();
            this.groupBox11.SuspendLayout();
            this.groupBox10.SuspendLayout();
            this.btnAcctList.SuspendLayout();
            this.groupBox12.SuspendLayout();
            this.groupBox5.SuspendLayout();
            this.groupBox4.SuspendLayout();
            this.groupBox3.SuspendLayout();
            this.groupBox2.SuspendLayout();
            this.tabPage1.SuspendLayout();
            this.groupBox6.SuspendLayout();
            this.groupBox14.SuspendLayout();
            this.groupBox9.SuspendLayout();
            this.groupBox8.SuspendLayout();
            this.groupBox7.SuspendLayout();
            this.tabPage3.SuspendLayout();
            this.groupBox17.SuspendLayout();
            this.groupBox16.SuspendLayout();
            this.groupBox13.SuspendLayout();
            this.gb1648.SuspendLayout();
            this.plStatus.SuspendLayout();
            this.panel1.SuspendLayout();
            this.tcResult.SuspendLayout();
            this.tpMessage.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.Info)).BeginInit();
            this.tpOrderRtn.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgv2011)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.dgv2010)).BeginInit();
            this.tpForderRtn.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgv3311)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.dgv3310)).BeginInit();
            this.tp1616.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgv1616)).BeginInit();
            this.tp1618.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgv1618)).BeginInit();
            this.tp1614.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgv1614)).BeginInit();
            this.tp1624.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgv1624)).BeginInit();
            this.tp1626.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgv1626)).BeginInit();
            this.tpForderMLeg.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgv3315)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.dgv3314)).BeginInit();
            this.tp1631.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgv1631)).BeginInit();
            this.tp1633.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgv1633)).BeginInit();
            this.tp1635.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgv1635)).BeginInit();
            this.tp1643.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgv1643)).BeginInit();
            this.tp1645.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgv1645)).BeginInit();
            this.tabPage2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgv1655)).BeginInit();
            this.tp1659.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgv1659)).BeginInit();
            this.SuspendLayout();
            // 
            // tabControl1
            // 
            this.tabControl1.Controls.Add(this.tpLogin);
            this.tabControl1.Controls.Add(this.tpOrder);
            this.tabControl1.Controls.Add(this.tpFOrder);
            this.tabControl1.Controls.Add(this.tpReport);
            this.tabControl1.Controls.Add(this.btnAcctList);
            this.tabControl1.Controls.Add(this.tabPage1);
            this.tabControl1.Controls.Add(this.tabPage3);
            this.tabControl1.Dock = System.Windows.Forms.DockStyle.Top;
            this.tabControl1.Location = new System.Drawing.Point(0, 0);
            this.tabControl1.Name = "tabControl1";
            this.tabControl1.SelectedIndex = 0;
            this.tabControl1.Size = new System.Drawing.Size(1297, 242);
            this.tabControl1.TabIndex = 0;
            this.tabControl1.SelectedIndexChanged += new System.EventHandler(this.tabControl1_TabIndexChanged);
            this.tabControl1.TabIndexChanged += new System.EventHandler(this.tabControl1_TabIndexChanged);
            // 
            // tpLogin
            // 
            this.tpLogin.Controls.Add(this.groupBox15);
            this.tpLogin.Controls.Add(this.lbQueueWarn);
            this.tpLogin.Controls.Add(this.cbRecoverF);
            this.tpLogin.Controls.Add(this.cbRecover);
            this.tpLogin.Controls.Add(this.label28);
            this.tpLogin.Controls.Add(this.label10);
            this.tpLogin.Controls.Add(this.label9);
            this.tpLogin.Controls.Add(this.label7);
            this.tpLogin.Controls.Add(this.label66);
            this.tpLogin.Controls.Add(this.tbLogDirectInfo);
            this.tpLogin.Controls.Add(this.btnLoginDirect);
            this.tpLogin.Controls.Add(this.btnLogout);
            this.tpLogin.Controls.Add(this.btnLogin);
            this.tpLogin.Controls.Add(this.cbSubReportForeign);
            this.tpLogin.Controls.Add(this.cbPort2);
            this.tpLogin.Controls.Add(this.cbHost2);
            this.tpLogin.Controls.Add(this.cbConn2Push);
            this.tpLogin.Controls.Add(this.cbSubReport);
            this.tpLogin.Controls.Add(this.cbProductBase);
            this.tpLogin.Controls.Add(this.cbPort);
            this.tpLogin.Controls.Add(this.cbHost);
            this.tpLogin.Location = new System.Drawing.Point(4, 22);
            this.tpLogin.Name = "tpLogin";
            this.tpLogin.Padding = new System.Windows.Forms.Padding(3);
            this.tpLogin.Size = new System.Drawing.Size(1289, 216);
            this.tpLogin.TabIndex = 0;
            this.tpLogin.Text = "登入";
            this.tpLogin.UseVisualStyleBackColor = true;
            // 
            // groupBox15
            // 
            this.groupBox15.Controls.Add(this.btn1753);
            this.groupBox15.Controls.Add(this.label103);
            this.groupBox15.Controls.Add(this.tb1753grp);
            this.groupBox15.Controls.Add(this.tb1753acct);
            this.groupBox15.Controls.Add(this.label104);
            this.groupBox15.Controls.Add(this.tb1753brk);
            this.groupBox15.Controls.Add(this.label106);
            this.groupBox15.Controls.Add(this.label107);
            this.groupBox15.Controls.Add(this.tb1753trader);
            this.groupBox15.Location = new System.Drawing.Point(849, 27);
            this.groupBox15.Name = "groupBox15";
            this.groupBox15.Size = new System.Drawing.Size(424, 70);
            this.groupBox15.TabIndex = 116;
            this.groupBox15.TabStop = false;
            this.groupBox15.Text = "子帳密碼優化";
            // 
            // btn1753
            // 
            this.btn1753.Location = new System.Drawing.Point(307, 31);
            this.btn1753.Name = "btn1753";
            this.btn1753.Size = new System.Drawing.Size(100, 23);
            this.btn1753.TabIndex = 141;
            this.btn1753.Text = "密碼優化查詢";
            this.btn1753.UseVisualStyleBackColor = true;
            this.btn1753.Click += new System.EventHandler(this.btn1753_Click);
            // 
            // label103
            // 
            this.label103.AutoSize = true;
            this.label103.ForeColor = System.Drawing.Color.Gray;
            this.label103.Location = new System.Drawing.Point(163, 16);
            this.label103.Name = "label103";
            this.label103.Size = new System.Drawing.Size(59, 12);
            this.label103.TabIndex = 140;
            this.label103.Text = "分帳Group";
            // 
            // tb1753grp
            // 
            this.tb1753grp.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tb1753grp.Location = new System.Drawing.Point(160, 31);
            this.tb1753grp.Name = "tb1753grp";
            this.tb1753grp.Size = new System.Drawing.Size(68, 22);
            this.tb1753grp.TabIndex = 139;
            // 
            // tb1753acct
            // 
            this.tb1753acct.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tb1753acct.Location = new System.Drawing.Point(78, 31);
            this.tb1753acct.MaxLength = 7;
            this.tb1753acct.Name = "tb1753acct";
            this.tb1753acct.Size = new System.Drawing.Size(80, 22);
            this.tb1753acct.TabIndex = 134;
            // 
            // label104
            // 
            this.label104.AutoSize = true;
            this.label104.ForeColor = System.Drawing.Color.Gray;
            this.label104.Location = new System.Drawing.Point(76, 16);
            this.label104.Name = "label104";
            this.label104.Size = new System.Drawing.Size(29, 12);
            this.label104.TabIndex = 137;
            this.label104.Text = "帳號";
            // 
            // tb1753brk
            // 
            this.tb1753brk.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tb1753brk.Location = new System.Drawing.Point(6, 31);
            this.tb1753brk.MaxLength = 7;
            this.tb1753brk.Name = "tb1753brk";
            this.tb1753brk.Size = new System.Drawing.Size(65, 22);
            this.tb1753brk.TabIndex = 133;
            // 
            // label106
            // 
            this.label106.AutoSize = true;
            this.label106.ForeColor = System.Drawing.Color.Gray;
            this.label106.Location = new System.Drawing.Point(7, 16);
            this.label106.Name = "label106";
            this.label106.Size = new System.Drawing.Size(29, 12);
            this.label106.TabIndex = 136;
            this.label106.Text = "公司";
            // 
            // label107
            // 
            this.label107.AutoSize = true;
            this.label107.ForeColor = System.Drawing.Color.Gray;
            this.label107.Location = new System.Drawing.Point(235, 16);
            this.label107.Name = "label107";
            this.label107.Size = new System.Drawing.Size(29, 12);
            this.label107.TabIndex = 138;
            this.label107.Text = "子帳";
            // 
            // tb1753trader
            // 
            this.tb1753trader.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tb1753trader.Location = new System.Drawing.Point(233, 31);
            this.tb1753trader.Name = "tb1753trader";
            this.tb1753trader.Size = new System.Drawing.Size(68, 22);
            this.tb1753trader.TabIndex = 135;
            // 
            // lbQueueWarn
            // 
            this.lbQueueWarn.AutoSize = true;
            this.lbQueueWarn.Font = new System.Drawing.Font("新細明體", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.lbQueueWarn.ForeColor = System.Drawing.Color.Red;
            this.lbQueueWarn.Location = new System.Drawing.Point(0, 195);
            this.lbQueueWarn.Name = "lbQueueWarn";
            this.lbQueueWarn.Size = new System.Drawing.Size(0, 13);
            this.lbQueueWarn.TabIndex = 109;
            // 
            // cbRecoverF
            // 
            this.cbRecoverF.AutoSize = true;
            this.cbRecoverF.Checked = true;
            this.cbRecoverF.CheckState = System.Windows.Forms.CheckState.Checked;
            this.cbRecoverF.Location = new System.Drawing.Point(291, 62);
            this.cbRecoverF.Name = "cbRecoverF";
            this.cbRecoverF.Size = new System.Drawing.Size(96, 16);
            this.cbRecoverF.TabIndex = 108;
            this.cbRecoverF.Text = "回補外期回報";
            this.cbRecoverF.UseVisualStyleBackColor = true;
            // 
            // cbRecover
            // 
            this.cbRecover.AutoSize = true;
            this.cbRecover.Checked = true;
            this.cbRecover.CheckState = System.Windows.Forms.CheckState.Checked;
            this.cbRecover.Location = new System.Drawing.Point(291, 40);
            this.cbRecover.Name = "cbRecover";
            this.cbRecover.Size = new System.Drawing.Size(72, 16);
            this.cbRecover.TabIndex = 107;
            this.cbRecover.Text = "回補回報";
            this.cbRecover.UseVisualStyleBackColor = true;
            // 
            // label28
            // 
            this.label28.AutoSize = true;
            this.label28.Font = new System.Drawing.Font("新細明體", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.label28.ForeColor = System.Drawing.Color.Red;
            this.label28.Location = new System.Drawing.Point(24, 102);
            this.label28.Name = "label28";
            this.label28.Size = new System.Drawing.Size(812, 13);
            this.label28.TabIndex = 106;
            this.label28.Text = "*****注意: 本範例程式在收取大量回報時, 可能會因UI(GRID)處理過慢而造成斷線, 開發人員在開發時需留意UI處理效能問題******";
            // 
            // label10
            // 
            this.label10.AutoSize = true;
            this.label10.Font = new System.Drawing.Font("新細明體", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.label10.ForeColor = System.Drawing.Color.Gray;
            this.label10.Location = new System.Drawing.Point(22, 165);
            this.label10.Name = "label10";
            this.label10.Size = new System.Drawing.Size(584, 13);
            this.label10.TabIndex = 105;
            this.label10.Text = "功能使用說明可參照TradeCom說明文件-功能別 ; 欄位說明請參照文件 TradeCom 回報格式附件";
            // 
            // label9
            // 
            this.label9.AutoSize = true;
            this.label9.Font = new System.Drawing.Font("新細明體", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.label9.ForeColor = System.Drawing.Color.Red;
            this.label9.Location = new System.Drawing.Point(23, 122);
            this.label9.Name = "label9";
            this.label9.Size = new System.Drawing.Size(627, 13);
            this.label9.TabIndex = 104;
            this.label9.Text = "本範例程式採用最簡單清楚的UI畫面呈現方式,不寫與API 使用上無關之程式碼(欄位檢核,效能控管等)";
            // 
            // label7
            // 
            this.label7.AutoSize = true;
            this.label7.Font = new System.Drawing.Font("新細明體", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.label7.ForeColor = System.Drawing.Color.Red;
            this.label7.Location = new System.Drawing.Point(24, 143);
            this.label7.Name = "label7";
            this.label7.Size = new System.Drawing.Size(542, 13);
            this.label7.TabIndex = 103;
            this.label7.Text = "讓開發者能夠快速了解敝公司提供之API 功能及使用方式,進而開發符合自身需求之系統";
            // 
            // label66
            // 
            this.label66.AutoSize = true;
            this.label66.ForeColor = System.Drawing.Color.Gray;
            this.label66.Location = new System.Drawing.Point(464, 41);
            this.label66.Name = "label66";
            this.label66.Size = new System.Drawing.Size(341, 12);
            this.label66.TabIndex = 102;
            this.label66.Text = "輸入:[ ID,開戶別,密碼]不同欄位以 , 隔開  ; Ex : A123456789,,PWD";
            // 
            // tbLogDirectInfo
            // 
            this.tbLogDirectInfo.Location = new System.Drawing.Point(460, 13);
            this.tbLogDirectInfo.Name = "tbLogDirectInfo";
            this.tbLogDirectInfo.Size = new System.Drawing.Size(210, 22);
            this.tbLogDirectInfo.TabIndex = 75;
            this.tbLogDirectInfo.Text = "Z999999999,,SamplePwd";
            // 
            // btnLoginDirect
            // 
            this.btnLoginDirect.Location = new System.Drawing.Point(542, 62);
            this.btnLoginDirect.Name = "btnLoginDirect";
            this.btnLoginDirect.Size = new System.Drawing.Size(173, 23);
            this.btnLoginDirect.TabIndex = 74;
            this.btnLoginDirect.Text = "LoginDirect";
            this.btnLoginDirect.UseVisualStyleBackColor = true;
            this.btnLoginDirect.Click += new System.EventHandler(this.btnLoginDirect_Click);
            // 
            // btnLogout
            // 
            this.btnLogout.Location = new System.Drawing.Point(720, 64);
            this.btnLogout.Name = "btnLogout";
            this.btnLogout.Size = new System.Drawing.Size(75, 23);
            this.btnLogout.TabIndex = 73;
            this.btnLogout.Text = "Log Out";
            this.btnLogout.UseVisualStyleBackColor = true;
            this.btnLogout.Click += new System.EventHandler(this.btnLogout_Click);
            // 
            // btnLogin
            // 
            this.btnLogin.Location = new System.Drawing.Point(395, 62);
            this.btnLogin.Name = "btnLogin";
            this.btnLogin.Size = new System.Drawing.Size(141, 23);
            this.btnLogin.TabIndex = 5;
            this.btnLogin.Text = "ShowLogin";
            this.btnLogin.UseVisualStyleBackColor = true;
            this.btnLogin.Click += new System.EventHandler(this.btnLogin_Click);
            // 
            // cbSubReportForeign
            // 
            this.cbSubReportForeign.AutoSize = true;
            this.cbSubReportForeign.Checked = true;
            this.cbSubReportForeign.CheckState = System.Windows.Forms.CheckState.Checked;
            this.cbSubReportForeign.Location = new System.Drawing.Point(194, 64);
            this.cbSubReportForeign.Name = "cbSubReportForeign";
            this.cbSubReportForeign.Size = new System.Drawing.Size(96, 16);
            this.cbSubReportForeign.TabIndex = 71;
            this.cbSubReportForeign.Text = "註冊外期回報";
            this.cbSubReportForeign.UseVisualStyleBackColor = true;
            // 
            // cbPort2
            // 
            this.cbPort2.Location = new System.Drawing.Point(145, 62);
            this.cbPort2.Name = "cbPort2";
            this.cbPort2.Size = new System.Drawing.Size(36, 22);
            this.cbPort2.TabIndex = 5;
            // 
            // cbHost2
            // 
            this.cbHost2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest;
            this.cbHost2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList;
            this.cbHost2.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cbHost2.FormattingEnabled = true;
            this.cbHost2.Location = new System.Drawing.Point(25, 62);
            this.cbHost2.Name = "cbHost2";
            this.cbHost2.Size = new System.Drawing.Size(116, 22);
            this.cbHost2.TabIndex = 4;
            // 
            // cbConn2Push
            // 
            this.cbConn2Push.Location = new System.Drawing.Point(25, 46);
            this.cbConn2Push.Name = "cbConn2Push";
            this.cbConn2Push.Size = new System.Drawing.Size(154, 16);
            this.cbConn2Push.TabIndex = 3;
            this.cbConn2Push.Text = "Push異常時自動連接至";
            this.cbConn2Push.UseVisualStyleBackColor = true;
            // 
            // cbSubReport
            // 
            this.cbSubReport.AutoSize = true;
            this.cbSubReport.Checked = true;
            this.cbSubReport.CheckState = System.Windows.Forms.CheckState.Checked;
            this.cbSubReport.Location = new System.Drawing.Point(193, 41);
            this.cbSubReport.Name = "cbSubReport";
            this.cbSubReport.Size = new System.Drawing.Size(72, 16);
            this.cbSubReport.TabIndex = 67;
            this.cbSubReport.Text = "註冊回報";
            this.cbSubReport.UseVisualStyleBackColor = true;
            // 
            // cbProductBase
            // 
            this.cbProductBase.AutoSize = true;
            this.cbProductBase.Checked = true;
            this.cbProductBase.CheckState = System.Windows.Forms.CheckState.Checked;
            this.cbProductBase.Location = new System.Drawing.Point(193, 19);
            this.cbProductBase.Name = "cbProductBase";
            this.cbProductBase.Size = new System.Drawing.Size(120, 16);
            this.cbProductBase.TabIndex = 66;
            this.cbProductBase.Text = "載入商品基本資料";
            this.cbProductBase.UseVisualStyleBackColor = true;
            // 
            // cbPort
            // 
            this.cbPort.Location = new System.Drawing.Point(145, 15);
            this.cbPort.Name = "cbPort";
            this.cbPort.Size = new System.Drawing.Size(36, 22);
            this.cbPort.TabIndex = 1;
            this.cbPort.Text = "8000";
            // 
            // cbHost
            // 
            this.cbHost.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest;
            this.cbHost.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList;
            this.cbHost.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cbHost.FormattingEnabled = true;
            this.cbHost.Location = new System.Drawing.Point(24, 15);
            this.cbHost.Name = "cbHost";
            this.cbHost.Size = new System.Drawing.Size(117, 22);
            this.cbHost.TabIndex = 0;
            this.cbHost.Text = "trade.broker.example";
            // 
            // tpOrder
            // 
            this.tpOrder.Controls.Add(this.textBox3);
            this.tpOrder.Controls.Add(this.label105);
            this.tpOrder.Controls.Add(this.panel2);
            this.tpOrder.Controls.Add(this.cbFunc);
            this.tpOrder.Controls.Add(this.groupBox1);
            this.tpOrder.Controls.Add(this.tbIdno);
            this.tpOrder.Controls.Add(this.tbTBrokerID);
            this.tpOrder.Controls.Add(this.tbTSide);
            this.tpOrder.Controls.Add(this.cbROD);
            this.tpOrder.Controls.Add(this.btnOrder);
            this.tpOrder.Controls.Add(this.tbTStrikePrice2);
            this.tpOrder.Controls.Add(this.tbTCallPut2);
            this.tpOrder.Controls.Add(this.label13);
            this.tpOrder.Controls.Add(this.label5);
            this.tpOrder.Controls.Add(this.label14);
            this.tpOrder.Controls.Add(this.label24);
            this.tpOrder.Controls.Add(this.btnGenSymbol);
            this.tpOrder.Controls.Add(this.tbTCallPut);
            this.tpOrder.Controls.Add(this.rbSingle);
            this.tpOrder.Controls.Add(this.cbOpen);
            this.tpOrder.Controls.Add(this.label3);
            this.tpOrder.Controls.Add(this.tbTSymbol);
            this.tpOrder.Controls.Add(this.tbTPrice);
            this.tpOrder.Controls.Add(this.label1);
            this.tpOrder.Controls.Add(this.cbMarket);
            this.tpOrder.Controls.Add(this.rbMulti);
            this.tpOrder.Controls.Add(this.label8);
            this.tpOrder.Controls.Add(this.tbTSubAccount);
            this.tpOrder.Controls.Add(this.tbTSide2);
            this.tpOrder.Controls.Add(this.label2);
            this.tpOrder.Controls.Add(this.tbTAccount);
            this.tpOrder.Controls.Add(this.tbTComym);
            this.tpOrder.Controls.Add(this.tbTQty);
            this.tpOrder.Controls.Add(this.tbTStrikePrice);
            this.tpOrder.Controls.Add(this.label6);
            this.tpOrder.Controls.Add(this.tbTComym2);
            this.tpOrder.Controls.Add(this.tb20Code);
            this.tpOrder.Controls.Add(this.label4);
            this.tpOrder.Location = new System.Drawing.Point(4, 22);
            this.tpOrder.Name = "tpOrder";
            this.tpOrder.Padding = new System.Windows.Forms.Padding(3);
            this.tpOrder.Size = new System.Drawing.Size(1289, 216);
            this.tpOrder.TabIndex = 1;
            this.tpOrder.Text = "下單(國內)";
            this.tpOrder.UseVisualStyleBackColor = true;
            // 
            // textBox3
            // 
            this.textBox3.BackColor = System.Drawing.Color.LightBlue;
            this.textBox3.Font = new System.Drawing.Font("新細明體", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.textBox3.Location = new System.Drawing.Point(679, 99);
            this.textBox3.Multiline = true;
            this.textBox3.Name = "textBox3";
            this.textBox3.ReadOnly = true;
            this.textBox3.Size = new System.Drawing.Size(367, 74);
            this.textBox3.TabIndex = 286;
            this.textBox3.Text = "2023 下半年新制: 客製化商品委託時, \r\n商品請輸入5碼, 月份請輸入到期日(yymmdd) , \r\nEX: MXFFX , 月份: 231021  \r\n下單商品全碼: MXFFX231021";
            // 
            // label105
            // 
            this.label105.AutoSize = true;
            this.label105.ForeColor = System.Drawing.Color.Gray;
            this.label105.Location = new System.Drawing.Point(735, 166);
            this.label105.Name = "label105";
            this.label105.Size = new System.Drawing.Size(0, 12);
            this.label105.TabIndex = 285;
            // 
            // panel2
            // 
            this.panel2.Controls.Add(this.rbPP);
            this.panel2.Controls.Add(this.rbMP);
            this.panel2.Controls.Add(this.rbSP);
            this.panel2.Font = new System.Drawing.Font("新細明體", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.panel2.Location = new System.Drawing.Point(99, 61);
            this.panel2.Name = "panel2";
            this.panel2.Size = new System.Drawing.Size(252, 28);
            this.panel2.TabIndex = 265;
            // 
            // rbPP
            // 
            this.rbPP.AutoSize = true;
            this.rbPP.Location = new System.Drawing.Point(142, 7);
            this.rbPP.Name = "rbPP";
            this.rbPP.Size = new System.Drawing.Size(101, 16);
            this.rbPP.TabIndex = 2;
            this.rbPP.Text = "一定範圍市價";
            this.rbPP.UseVisualStyleBackColor = true;
            // 
            // rbMP
            // 
            this.rbMP.AutoSize = true;
            this.rbMP.Location = new System.Drawing.Point(70, 7);
            this.rbMP.Name = "rbMP";
            this.rbMP.Size = new System.Drawing.Size(49, 16);
            this.rbMP.TabIndex = 1;
            this.rbMP.Text = "市價";
            this.rbMP.UseVisualStyleBackColor = true;
            // 
            // rbSP
            // 
            this.rbSP.AutoSize = true;
            this.rbSP.Checked = true;
            this.rbSP.Location = new System.Drawing.Point(3, 7);
            this.rbSP.Name = "rbSP";
            this.rbSP.Size = new System.Drawing.Size(49, 16);
            this.rbSP.TabIndex = 0;
            this.rbSP.TabStop = true;
            this.rbSP.Text = "限價";
            this.rbSP.UseVisualStyleBackColor = true;
            // 
            // cbFunc
            // 
            this.cbFunc.FormattingEnabled = true;
            this.cbFunc.Items.AddRange(new object[] { "O.下單", "C.刪單", "P.改量", "Q.改價" });
            this.cbFunc.Location = new System.Drawing.Point(365, 32);
            this.cbFunc.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
            this.cbFunc.Name = "cbFunc";
            this.cbFunc.Size = new System.Drawing.Size(58, 20);
            this.cbFunc.TabIndex = 264;
            this.cbFunc.Text = "O.下單";
            // 
            // groupBox1
            // 
            this.groupBox1.Controls.Add(this.tbMCnt);
            this.groupBox1.Controls.Add(this.tbMOrderNo);
            this.groupBox1.Controls.Add(this.label15);
            this.groupBox1.Controls.Add(this.label17);
            this.groupBox1.Controls.Add(this.tbMWebID);
            this.groupBox1.Controls.Add(this.label222);
            this.groupBox1.Location = new System.Drawing.Point(16, 99);
            this.groupBox1.Name = "groupBox1";
            this.groupBox1.Size = new System.Drawing.Size(407, 40);
            this.groupBox1.TabIndex = 263;
            this.groupBox1.TabStop = false;
            this.groupBox1.Text = "刪改單";
            // 
            // tbMCnt
            // 
            this.tbMCnt.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tbMCnt.Location = new System.Drawing.Point(180, 12);
            this.tbMCnt.Name = "tbMCnt";
            this.tbMCnt.Size = new System.Drawing.Size(110, 22);
            this.tbMCnt.TabIndex = 95;
            // 
            // tbMOrderNo
            // 
            this.tbMOrderNo.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tbMOrderNo.Location = new System.Drawing.Point(338, 12);
            this.tbMOrderNo.Name = "tbMOrderNo";
            this.tbMOrderNo.Size = new System.Drawing.Size(52, 22);
            this.tbMOrderNo.TabIndex = 96;
            // 
            // label15
            // 
            this.label15.AutoSize = true;
            this.label15.ForeColor = System.Drawing.Color.Gray;
            this.label15.Location = new System.Drawing.Point(294, 16);
            this.label15.Name = "label15";
            this.label15.Size = new System.Drawing.Size(41, 12);
            this.label15.TabIndex = 101;
            this.label15.Text = "委託書";
            // 
            // label17
            // 
            this.label17.AutoSize = true;
            this.label17.ForeColor = System.Drawing.Color.Gray;
            this.label17.Location = new System.Drawing.Point(123, 16);
            this.label17.Name = "label17";
            this.label17.Size = new System.Drawing.Size(53, 12);
            this.label17.TabIndex = 109;
            this.label17.Text = "電子單號";
            // 
            // tbMWebID
            // 
            this.tbMWebID.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tbMWebID.Location = new System.Drawing.Point(52, 12);
            this.tbMWebID.Name = "tbMWebID";
            this.tbMWebID.Size = new System.Drawing.Size(67, 22);
            this.tbMWebID.TabIndex = 94;
            // 
            // label222
            // 
            this.label222.AutoSize = true;
            this.label222.ForeColor = System.Drawing.Color.Gray;
            this.label222.Location = new System.Drawing.Point(7, 17);
            this.label222.Name = "label222";
            this.label222.Size = new System.Drawing.Size(43, 12);
            this.label222.TabIndex = 110;
            this.label222.Text = "WEBID";
            // 
            // tbIdno
            // 
            this.tbIdno.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tbIdno.Location = new System.Drawing.Point(169, 32);
            this.tbIdno.Name = "tbIdno";
            this.tbIdno.Size = new System.Drawing.Size(98, 22);
            this.tbIdno.TabIndex = 224;
            // 
            // tbTBrokerID
            // 
            this.tbTBrokerID.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tbTBrokerID.Location = new System.Drawing.Point(27, 32);
            this.tbTBrokerID.Name = "tbTBrokerID";
            this.tbTBrokerID.Size = new System.Drawing.Size(65, 22);
            this.tbTBrokerID.TabIndex = 222;
            // 
            // tbTSide
            // 
            this.tbTSide.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tbTSide.Location = new System.Drawing.Point(895, 30);
            this.tbTSide.Name = "tbTSide";
            this.tbTSide.Size = new System.Drawing.Size(26, 22);
            this.tbTSide.TabIndex = 233;
            this.tbTSide.Text = "B";
            // 
            // cbROD
            // 
            this.cbROD.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest;
            this.cbROD.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList;
            this.cbROD.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cbROD.FormattingEnabled = true;
            this.cbROD.Items.AddRange(new object[] { "ROD", "IOC", "FOK" });
            this.cbROD.Location = new System.Drawing.Point(579, 32);
            this.cbROD.Name = "cbROD";
            this.cbROD.Size = new System.Drawing.Size(62, 22);
            this.cbROD.TabIndex = 226;
            this.cbROD.Text = "ROD";
            // 
            // btnOrder
            // 
            this.btnOrder.Location = new System.Drawing.Point(487, 107);
            this.btnOrder.Name = "btnOrder";
            this.btnOrder.Size = new System.Drawing.Size(156, 32);
            this.btnOrder.TabIndex = 261;
            this.btnOrder.Text = "Order";
            this.btnOrder.UseVisualStyleBackColor = true;
            this.btnOrder.Click += new System.EventHandler(this.btnOrder_Click);
            // 
            // tbTStrikePrice2
            // 
            this.tbTStrikePrice2.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tbTStrikePrice2.Location = new System.Drawing.Point(518, 67);
            this.tbTStrikePrice2.Name = "tbTStrikePrice2";
            this.tbTStrikePrice2.Size = new System.Drawing.Size(52, 22);
            this.tbTStrikePrice2.TabIndex = 246;
            this.tbTStrikePrice2.Text = "500";
            // 
            // tbTCallPut2
            // 
            this.tbTCallPut2.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tbTCallPut2.Location = new System.Drawing.Point(574, 67);
            this.tbTCallPut2.Name = "tbTCallPut2";
            this.tbTCallPut2.Size = new System.Drawing.Size(37, 22);
            this.tbTCallPut2.TabIndex = 247;
            this.tbTCallPut2.Text = "PUT";
            // 
            // label13
            // 
            this.label13.AutoSize = true;
            this.label13.ForeColor = System.Drawing.Color.Gray;
            this.label13.Location = new System.Drawing.Point(97, 17);
            this.label13.Name = "label13";
            this.label13.Size = new System.Drawing.Size(29, 12);
            this.label13.TabIndex = 244;
            this.label13.Text = "帳號";
            // 
            // label5
            // 
            this.label5.AutoSize = true;
            this.label5.ForeColor = System.Drawing.Color.Gray;
            this.label5.Location = new System.Drawing.Point(794, 15);
            this.label5.Name = "label5";
            this.label5.Size = new System.Drawing.Size(29, 12);
            this.label5.TabIndex = 236;
            this.label5.Text = "履約";
            // 
            // label14
            // 
            this.label14.AutoSize = true;
            this.label14.ForeColor = System.Drawing.Color.Gray;
            this.label14.Location = new System.Drawing.Point(172, 17);
            this.label14.Name = "label14";
            this.label14.Size = new System.Drawing.Size(97, 12);
            this.label14.TabIndex = 245;
            this.label14.Text = "(驗章)身分證字號";
            // 
            // label24
            // 
            this.label24.AutoSize = true;
            this.label24.Font = new System.Drawing.Font("新細明體", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.label24.ForeColor = System.Drawing.Color.Gray;
            this.label24.Location = new System.Drawing.Point(275, 17);
            this.label24.Name = "label24";
            this.label24.Size = new System.Drawing.Size(91, 12);
            this.label24.TabIndex = 253;
            this.label24.Text = "子帳號(Trader)";
            // 
            // btnGenSymbol
            // 
            this.btnGenSymbol.Location = new System.Drawing.Point(680, 65);
            this.btnGenSymbol.Name = "btnGenSymbol";
            this.btnGenSymbol.Size = new System.Drawing.Size(80, 23);
            this.btnGenSymbol.TabIndex = 260;
            this.btnGenSymbol.Text = "商品全碼";
            this.btnGenSymbol.UseVisualStyleBackColor = true;
            this.btnGenSymbol.Click += new System.EventHandler(this.btnGenSymbol_Click);
            // 
            // tbTCallPut
            // 
            this.tbTCallPut.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tbTCallPut.Location = new System.Drawing.Point(852, 30);
            this.tbTCallPut.Name = "tbTCallPut";
            this.tbTCallPut.Size = new System.Drawing.Size(37, 22);
            this.tbTCallPut.TabIndex = 231;
            this.tbTCallPut.Text = "PUT";
            // 
            // rbSingle
            // 
            this.rbSingle.AutoSize = true;
            this.rbSingle.Checked = true;
            this.rbSingle.Location = new System.Drawing.Point(359, 70);
            this.rbSingle.Name = "rbSingle";
            this.rbSingle.Size = new System.Drawing.Size(35, 16);
            this.rbSingle.TabIndex = 240;
            this.rbSingle.TabStop = true;
            this.rbSingle.Text = "單";
            this.rbSingle.UseVisualStyleBackColor = true;
            // 
            // cbOpen
            // 
            this.cbOpen.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest;
            this.cbOpen.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList;
            this.cbOpen.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cbOpen.FormattingEnabled = true;
            this.cbOpen.Items.AddRange(new object[] { "O 新倉", "C 平倉", "T 當沖", "A 自動" });
            this.cbOpen.Location = new System.Drawing.Point(647, 32);
            this.cbOpen.Name = "cbOpen";
            this.cbOpen.Size = new System.Drawing.Size(62, 22);
            this.cbOpen.TabIndex = 242;
            this.cbOpen.Text = "O 新倉";
            // 
            // label3
            // 
            this.label3.AutoSize = true;
            this.label3.ForeColor = System.Drawing.Color.Gray;
            this.label3.Location = new System.Drawing.Point(893, 15);
            this.label3.Name = "label3";
            this.label3.Size = new System.Drawing.Size(29, 12);
            this.label3.TabIndex = 232;
            this.label3.Text = "買賣";
            // 
            // tbTSymbol
            // 
            this.tbTSymbol.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tbTSymbol.Location = new System.Drawing.Point(526, 32);
            this.tbTSymbol.Name = "tbTSymbol";
            this.tbTSymbol.Size = new System.Drawing.Size(46, 22);
            this.tbTSymbol.TabIndex = 225;
            this.tbTSymbol.Text = "EXF";
            // 
            // tbTPrice
            // 
            this.tbTPrice.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tbTPrice.Location = new System.Drawing.Point(927, 30);
            this.tbTPrice.Name = "tbTPrice";
            this.tbTPrice.Size = new System.Drawing.Size(48, 22);
            this.tbTPrice.TabIndex = 235;
            this.tbTPrice.Text = "8650";
            // 
            // label1
            // 
            this.label1.AutoSize = true;
            this.label1.ForeColor = System.Drawing.Color.Gray;
            this.label1.Location = new System.Drawing.Point(980, 15);
            this.label1.Name = "label1";
            this.label1.Size = new System.Drawing.Size(29, 12);
            this.label1.TabIndex = 228;
            this.label1.Text = "口數";
            // 
            // cbMarket
            // 
            this.cbMarket.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest;
            this.cbMarket.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList;
            this.cbMarket.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cbMarket.FormattingEnabled = true;
            this.cbMarket.Items.AddRange(new object[] { "F.期貨", "O.選擇權", "5.客製化期貨", "6.客製化選擇權" });
            this.cbMarket.Location = new System.Drawing.Point(432, 31);
            this.cbMarket.Name = "cbMarket";
            this.cbMarket.Size = new System.Drawing.Size(93, 22);
            this.cbMarket.TabIndex = 259;
            this.cbMarket.Text = "F.期貨";
            // 
            // rbMulti
            // 
            this.rbMulti.AutoSize = true;
            this.rbMulti.Location = new System.Drawing.Point(396, 70);
            this.rbMulti.Name = "rbMulti";
            this.rbMulti.Size = new System.Drawing.Size(35, 16);
            this.rbMulti.TabIndex = 251;
            this.rbMulti.Text = "複";
            this.rbMulti.UseVisualStyleBackColor = true;
            // 
            // label8
            // 
            this.label8.AutoSize = true;
            this.label8.ForeColor = System.Drawing.Color.Gray;
            this.label8.Location = new System.Drawing.Point(25, 17);
            this.label8.Name = "label8";
            this.label8.Size = new System.Drawing.Size(29, 12);
            this.label8.TabIndex = 241;
            this.label8.Text = "公司";
            // 
            // tbTSubAccount
            // 
            this.tbTSubAccount.Font = new System.Drawing.Font("新細明體", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.tbTSubAccount.Location = new System.Drawing.Point(273, 32);
            this.tbTSubAccount.Name = "tbTSubAccount";
            this.tbTSubAccount.Size = new System.Drawing.Size(86, 22);
            this.tbTSubAccount.TabIndex = 252;
            InitializeComponentPart2();
            InitializeComponentPart3();
            InitializeComponentPart4();
            InitializeComponentPart5();
        }

        #endregion
    }
}
