/*
 * Sets positions, sizes, default values and click handlers for the query, currency, withdrawal and
 * combine tab controls.
 */
using System;
using System.Drawing;
using System.Security.Cryptography;
using System.Windows.Forms;
using TradeCom.API;
using TradeCom.Update;

namespace TradeComExample
{
    public partial class Form1 : Form
    {
        private void InitializeComponentPart3()
        {
            // 
            // btnskind
            // 
            this.btnskind.UseVisualStyleBackColor = true;
            this.btnskind.Click += new System.EventHandler(this.btnskind_Click);
            // 
            // btnPList
            // 
            this.btnPList.Location = new System.Drawing.Point(13, 22);
            this.btnPList.Name = "btnPList";
            this.btnPList.Size = new System.Drawing.Size(68, 23);
            this.btnPList.TabIndex = 68;
            this.btnPList.Text = "類別列表";
            this.btnPList.UseVisualStyleBackColor = true;
            this.btnPList.Click += new System.EventHandler(this.btnPList_Click);
            // 
            // label59
            // 
            this.label59.AutoSize = true;
            this.label59.ForeColor = System.Drawing.Color.Gray;
            this.label59.Location = new System.Drawing.Point(188, 8);
            this.label59.Name = "label59";
            this.label59.Size = new System.Drawing.Size(41, 12);
            this.label59.TabIndex = 67;
            this.label59.Text = "查詢值";
            // 
            // label58
            // 
            this.label58.AutoSize = true;
            this.label58.ForeColor = System.Drawing.Color.Gray;
            this.label58.Location = new System.Drawing.Point(91, 9);
            this.label58.Name = "label58";
            this.label58.Size = new System.Drawing.Size(53, 12);
            this.label58.TabIndex = 66;
            this.label58.Text = "查詢欄位";
            // 
            // cbProListField
            // 
            this.cbProListField.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest;
            this.cbProListField.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList;
            this.cbProListField.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cbProListField.FormattingEnabled = true;
            this.cbProListField.Items.AddRange(new object[] {
            "NONE",
            "StockCode",
            "StockNo",
            "StockName",
            "StockKind",
            "StockEName",
            "StockEKind"});
            this.cbProListField.Location = new System.Drawing.Point(89, 23);
            this.cbProListField.Name = "cbProListField";
            this.cbProListField.Size = new System.Drawing.Size(90, 22);
            this.cbProListField.TabIndex = 65;
            this.cbProListField.Text = "StockKind";
            // 
            // txtQProList
            // 
            this.txtQProList.Location = new System.Drawing.Point(185, 23);
            this.txtQProList.Name = "txtQProList";
            this.txtQProList.Size = new System.Drawing.Size(93, 22);
            this.txtQProList.TabIndex = 64;
            this.txtQProList.Text = "化學工業";
            // 
            // groupBox3
            // 
            this.groupBox3.Controls.Add(this.btnFEX);
            this.groupBox3.Controls.Add(this.btnPoint);
            this.groupBox3.Controls.Add(this.btnDList);
            this.groupBox3.Controls.Add(this.btnProcInfo);
            this.groupBox3.Controls.Add(this.btn);
            this.groupBox3.Controls.Add(this.btnProList);
            this.groupBox3.Controls.Add(this.btnGet1805);
            this.groupBox3.Controls.Add(this.txtComID);
            this.groupBox3.Controls.Add(this.btnHot);
            this.groupBox3.Location = new System.Drawing.Point(148, 3);
            this.groupBox3.Name = "groupBox3";
            this.groupBox3.Size = new System.Drawing.Size(425, 73);
            this.groupBox3.TabIndex = 88;
            this.groupBox3.TabStop = false;
            this.groupBox3.Text = "期貨商品查詢";
            // 
            // btnFEX
            // 
            this.btnFEX.Font = new System.Drawing.Font("新細明體", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.btnFEX.ForeColor = System.Drawing.Color.Red;
            this.btnFEX.Location = new System.Drawing.Point(250, 14);
            this.btnFEX.Name = "btnFEX";
            this.btnFEX.Size = new System.Drawing.Size(123, 23);
            this.btnFEX.TabIndex = 89;
            this.btnFEX.Text = "客制商品(2023)";
            this.btnFEX.UseVisualStyleBackColor = true;
            this.btnFEX.Click += new System.EventHandler(this.btnFEX_Click);
            // 
            // btnPoint
            // 
            this.btnPoint.Location = new System.Drawing.Point(358, 36);
            this.btnPoint.Name = "btnPoint";
            this.btnPoint.Size = new System.Drawing.Size(60, 33);
            this.btnPoint.TabIndex = 88;
            this.btnPoint.Text = "履約價小數位數";
            this.btnPoint.UseVisualStyleBackColor = true;
            this.btnPoint.Click += new System.EventHandler(this.btnPoint_Click);
            // 
            // btnDList
            // 
            this.btnDList.Location = new System.Drawing.Point(257, 43);
            this.btnDList.Name = "btnDList";
            this.btnDList.Size = new System.Drawing.Size(98, 23);
            this.btnDList.TabIndex = 60;
            this.btnDList.Text = "商品明細列表";
            this.btnDList.UseVisualStyleBackColor = true;
            this.btnDList.Click += new System.EventHandler(this.btnDList_Click);
            // 
            // btnProcInfo
            // 
            this.btnProcInfo.Location = new System.Drawing.Point(165, 43);
            this.btnProcInfo.Name = "btnProcInfo";
            this.btnProcInfo.Size = new System.Drawing.Size(89, 23);
            this.btnProcInfo.TabIndex = 87;
            this.btnProcInfo.Text = "商品明細查詢";
            this.btnProcInfo.UseVisualStyleBackColor = true;
            this.btnProcInfo.Click += new System.EventHandler(this.btnProcInfo_Click);
            // 
            // btn
            // 
            this.btn.Location = new System.Drawing.Point(15, 14);
            this.btn.Name = "btn";
            this.btn.Size = new System.Drawing.Size(81, 23);
            this.btn.TabIndex = 0;
            this.btn.Text = "下載商品檔";
            this.btn.UseVisualStyleBackColor = true;
            this.btn.Click += new System.EventHandler(this.btn_Click);
            // 
            // btnProList
            // 
            this.btnProList.Location = new System.Drawing.Point(102, 14);
            this.btnProList.Name = "btnProList";
            this.btnProList.Size = new System.Drawing.Size(68, 23);
            this.btnProList.TabIndex = 1;
            this.btnProList.Text = "商品列表";
            this.btnProList.UseVisualStyleBackColor = true;
            this.btnProList.Click += new System.EventHandler(this.btnProList_Click);
            // 
            // btnGet1805
            // 
            this.btnGet1805.Location = new System.Drawing.Point(87, 43);
            this.btnGet1805.Name = "btnGet1805";
            this.btnGet1805.Size = new System.Drawing.Size(75, 23);
            this.btnGet1805.TabIndex = 2;
            this.btnGet1805.Text = "商品查詢";
            this.btnGet1805.UseVisualStyleBackColor = true;
            this.btnGet1805.Click += new System.EventHandler(this.btnGet1805_Click);
            // 
            // txtComID
            // 
            this.txtComID.Location = new System.Drawing.Point(15, 43);
            this.txtComID.Name = "txtComID";
            this.txtComID.Size = new System.Drawing.Size(66, 22);
            this.txtComID.TabIndex = 59;
            this.txtComID.Text = "TXF";
            // 
            // btnHot
            // 
            this.btnHot.Location = new System.Drawing.Point(176, 14);
            this.btnHot.Name = "btnHot";
            this.btnHot.Size = new System.Drawing.Size(68, 23);
            this.btnHot.TabIndex = 61;
            this.btnHot.Text = "熱門商品";
            this.btnHot.UseVisualStyleBackColor = true;
            this.btnHot.Click += new System.EventHandler(this.btnHot_Click);
            // 
            // btnAcct1
            // 
            this.btnAcct1.Location = new System.Drawing.Point(21, 3);
            this.btnAcct1.Name = "btnAcct1";
            this.btnAcct1.Size = new System.Drawing.Size(121, 23);
            this.btnAcct1.TabIndex = 85;
            this.btnAcct1.Text = "登入帳號查詢1";
            this.btnAcct1.UseVisualStyleBackColor = true;
            this.btnAcct1.Click += new System.EventHandler(this.btnAcct1_Click);
            // 
            // textBox1
            // 
            this.textBox1.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.textBox1.Location = new System.Drawing.Point(707, 158);
            this.textBox1.Name = "textBox1";
            this.textBox1.Size = new System.Drawing.Size(102, 22);
            this.textBox1.TabIndex = 84;
            // 
            // button4
            // 
            this.button4.Location = new System.Drawing.Point(815, 158);
            this.button4.Name = "button4";
            this.button4.Size = new System.Drawing.Size(121, 23);
            this.button4.TabIndex = 83;
            this.button4.Text = "查錯誤碼(Service)";
            this.button4.UseVisualStyleBackColor = true;
            this.button4.Click += new System.EventHandler(this.button4_Click);
            // 
            // groupBox2
            // 
            this.groupBox2.Controls.Add(this.rbO);
            this.groupBox2.Controls.Add(this.rbF);
            this.groupBox2.Controls.Add(this.btnPointF);
            this.groupBox2.Controls.Add(this.btnQYm);
            this.groupBox2.Controls.Add(this.label73);
            this.groupBox2.Controls.Add(this.label32);
            this.groupBox2.Controls.Add(this.txtExchange);
            this.groupBox2.Controls.Add(this.txtFComid);
            this.groupBox2.Controls.Add(this.btnQF);
            this.groupBox2.Controls.Add(this.btnFList);
            this.groupBox2.Location = new System.Drawing.Point(21, 132);
            this.groupBox2.Name = "groupBox2";
            this.groupBox2.Size = new System.Drawing.Size(629, 59);
            this.groupBox2.TabIndex = 62;
            this.groupBox2.TabStop = false;
            this.groupBox2.Text = "外期商品查詢";
            // 
            // rbO
            // 
            this.rbO.AutoSize = true;
            this.rbO.Location = new System.Drawing.Point(273, 32);
            this.rbO.Name = "rbO";
            this.rbO.Size = new System.Drawing.Size(59, 16);
            this.rbO.TabIndex = 78;
            this.rbO.Text = "選擇權";
            this.rbO.UseVisualStyleBackColor = true;
            // 
            // rbF
            // 
            this.rbF.AutoSize = true;
            this.rbF.Checked = true;
            this.rbF.Location = new System.Drawing.Point(223, 33);
            this.rbF.Name = "rbF";
            this.rbF.Size = new System.Drawing.Size(47, 16);
            this.rbF.TabIndex = 77;
            this.rbF.TabStop = true;
            this.rbF.Text = "期貨";
            this.rbF.UseVisualStyleBackColor = true;
            // 
            // btnPointF
            // 
            this.btnPointF.Location = new System.Drawing.Point(494, 29);
            this.btnPointF.Name = "btnPointF";
            this.btnPointF.Size = new System.Drawing.Size(127, 22);
            this.btnPointF.TabIndex = 76;
            this.btnPointF.Text = "履約價小數位數";
            this.btnPointF.UseVisualStyleBackColor = true;
            this.btnPointF.Click += new System.EventHandler(this.btnPointF_Click);
            // 
            // btnQYm
            // 
            this.btnQYm.Location = new System.Drawing.Point(415, 29);
            this.btnQYm.Name = "btnQYm";
            this.btnQYm.Size = new System.Drawing.Size(75, 23);
            this.btnQYm.TabIndex = 75;
            this.btnQYm.Text = "商品年月";
            this.btnQYm.UseVisualStyleBackColor = true;
            this.btnQYm.Click += new System.EventHandler(this.btnQYm_Click);
            // 
            // label73
            // 
            this.label73.AutoSize = true;
            this.label73.ForeColor = System.Drawing.Color.Gray;
            this.label73.Location = new System.Drawing.Point(157, 16);
            this.label73.Name = "label73";
            this.label73.Size = new System.Drawing.Size(41, 12);
            this.label73.TabIndex = 74;
            this.label73.Text = "Symbol";
            // 
            // label32
            // 
            this.label32.AutoSize = true;
            this.label32.ForeColor = System.Drawing.Color.Gray;
            this.label32.Location = new System.Drawing.Point(89, 15);
            this.label32.Name = "label32";
            this.label32.Size = new System.Drawing.Size(51, 12);
            this.label32.TabIndex = 73;
            this.label32.Text = "Exchange";
            // 
            // txtExchange
            // 
            this.txtExchange.Location = new System.Drawing.Point(89, 31);
            this.txtExchange.Name = "txtExchange";
            this.txtExchange.Size = new System.Drawing.Size(64, 22);
            this.txtExchange.TabIndex = 72;
            // 
            // txtFComid
            // 
            this.txtFComid.Location = new System.Drawing.Point(154, 31);
            this.txtFComid.Name = "txtFComid";
            this.txtFComid.Size = new System.Drawing.Size(64, 22);
            this.txtFComid.TabIndex = 71;
            // 
            // btnQF
            // 
            this.btnQF.Location = new System.Drawing.Point(334, 31);
            this.btnQF.Name = "btnQF";
            this.btnQF.Size = new System.Drawing.Size(75, 23);
            this.btnQF.TabIndex = 3;
            this.btnQF.Text = "商品查詢";
            this.btnQF.UseVisualStyleBackColor = true;
            this.btnQF.Click += new System.EventHandler(this.btnQF_Click);
            // 
            // btnFList
            // 
            this.btnFList.Location = new System.Drawing.Point(15, 29);
            this.btnFList.Name = "btnFList";
            this.btnFList.Size = new System.Drawing.Size(68, 23);
            this.btnFList.TabIndex = 2;
            this.btnFList.Text = "商品列表";
            this.btnFList.UseVisualStyleBackColor = true;
            this.btnFList.Click += new System.EventHandler(this.btnFList_Click);
            // 
            // tabPage1
            // 
            this.tabPage1.Controls.Add(this.groupBox6);
            this.tabPage1.Controls.Add(this.groupBox14);
            this.tabPage1.Controls.Add(this.groupBox9);
            this.tabPage1.Controls.Add(this.groupBox8);
            this.tabPage1.Controls.Add(this.groupBox7);
            this.tabPage1.Location = new System.Drawing.Point(4, 22);
            this.tabPage1.Name = "tabPage1";
            this.tabPage1.Padding = new System.Windows.Forms.Padding(3);
            this.tabPage1.Size = new System.Drawing.Size(1289, 216);
            this.tabPage1.TabIndex = 5;
            this.tabPage1.Text = "台外幣互轉&手續費&出金";
            this.tabPage1.UseVisualStyleBackColor = true;
            // 
            // groupBox6
            // 
            this.groupBox6.Controls.Add(this.tbExAcctno);
            this.groupBox6.Controls.Add(this.btnExCurrency);
            this.groupBox6.Controls.Add(this.cbExKind);
            this.groupBox6.Controls.Add(this.label31);
            this.groupBox6.Controls.Add(this.label30);
            this.groupBox6.Controls.Add(this.tbExBrokerid);
            this.groupBox6.Controls.Add(this.tbExAmt);
            this.groupBox6.Controls.Add(this.label29);
            this.groupBox6.Location = new System.Drawing.Point(37, 23);
            this.groupBox6.Name = "groupBox6";
            this.groupBox6.Size = new System.Drawing.Size(589, 38);
            this.groupBox6.TabIndex = 275;
            this.groupBox6.TabStop = false;
            // 
            // tbExAcctno
            // 
            this.tbExAcctno.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tbExAcctno.Location = new System.Drawing.Point(145, 11);
            this.tbExAcctno.MaxLength = 7;
            this.tbExAcctno.Name = "tbExAcctno";
            this.tbExAcctno.Size = new System.Drawing.Size(80, 22);
            this.tbExAcctno.TabIndex = 135;
            // 
            // btnExCurrency
            // 
            this.btnExCurrency.BackColor = System.Drawing.Color.RoyalBlue;
            this.btnExCurrency.FlatAppearance.BorderColor = System.Drawing.Color.Navy;
            this.btnExCurrency.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.btnExCurrency.ForeColor = System.Drawing.Color.White;
            this.btnExCurrency.Location = new System.Drawing.Point(453, 9);
            this.btnExCurrency.Name = "btnExCurrency";
            this.btnExCurrency.Size = new System.Drawing.Size(113, 23);
            this.btnExCurrency.TabIndex = 133;
            this.btnExCurrency.Text = "台外幣互轉(1628)";
            this.btnExCurrency.UseVisualStyleBackColor = false;
            this.btnExCurrency.Click += new System.EventHandler(this.btnExCurrency_Click);
            // 
            // cbExKind
            // 
            this.cbExKind.ForeColor = System.Drawing.SystemColors.GrayText;
            this.cbExKind.FormattingEnabled = true;
            this.cbExKind.Items.AddRange(new object[] {
            "1.台幣轉外幣",
            "2.外幣轉台幣"});
            this.cbExKind.Location = new System.Drawing.Point(229, 11);
            this.cbExKind.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
            this.cbExKind.Name = "cbExKind";
            this.cbExKind.Size = new System.Drawing.Size(98, 20);
            this.cbExKind.TabIndex = 265;
            this.cbExKind.Text = "1.台幣轉外幣";
            // 
            // label31
            // 
            this.label31.AutoSize = true;
            this.label31.ForeColor = System.Drawing.Color.Gray;
            this.label31.Location = new System.Drawing.Point(13, 20);
            this.label31.Name = "label31";
            this.label31.Size = new System.Drawing.Size(29, 12);
            this.label31.TabIndex = 136;
            this.label31.Text = "公司";
            // 
            // label30
            // 
            this.label30.AutoSize = true;
            this.label30.ForeColor = System.Drawing.Color.Gray;
            this.label30.Location = new System.Drawing.Point(336, 18);
            this.label30.Name = "label30";
            this.label30.Size = new System.Drawing.Size(29, 12);
            this.label30.TabIndex = 139;
            this.label30.Text = "金額";
            // 
            // tbExBrokerid
            // 
            this.tbExBrokerid.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tbExBrokerid.Location = new System.Drawing.Point(46, 12);
            this.tbExBrokerid.MaxLength = 7;
            this.tbExBrokerid.Name = "tbExBrokerid";
            this.tbExBrokerid.Size = new System.Drawing.Size(65, 22);
            this.tbExBrokerid.TabIndex = 134;
            // 
            // tbExAmt
            // 
            this.tbExAmt.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tbExAmt.Location = new System.Drawing.Point(372, 8);
            this.tbExAmt.MaxLength = 0;
            this.tbExAmt.Name = "tbExAmt";
            this.tbExAmt.Size = new System.Drawing.Size(75, 22);
            this.tbExAmt.TabIndex = 138;
            this.tbExAmt.Text = "10000";
            // 
            // label29
            // 
            this.label29.AutoSize = true;
            this.label29.ForeColor = System.Drawing.Color.Gray;
            this.label29.Location = new System.Drawing.Point(113, 17);
            this.label29.Name = "label29";
            this.label29.Size = new System.Drawing.Size(29, 12);
            this.label29.TabIndex = 137;
            this.label29.Text = "帳號";
            // 
            // groupBox14
            // 
            this.groupBox14.Controls.Add(this.label102);
            this.groupBox14.Controls.Add(this.tb1657Date);
            this.groupBox14.Controls.Add(this.label93);
            this.groupBox14.Controls.Add(this.cb1657Mkt);
            this.groupBox14.Controls.Add(this.tb1657Acct);
            this.groupBox14.Controls.Add(this.btn1657);
            this.groupBox14.Controls.Add(this.label94);
            this.groupBox14.Controls.Add(this.tb1657brk);
            this.groupBox14.Controls.Add(this.label99);
            this.groupBox14.Location = new System.Drawing.Point(639, 169);
            this.groupBox14.Name = "groupBox14";
            this.groupBox14.Size = new System.Drawing.Size(627, 38);
            this.groupBox14.TabIndex = 274;
            this.groupBox14.TabStop = false;
            // 
            // label102
            // 
            this.label102.AutoSize = true;
            this.label102.ForeColor = System.Drawing.Color.Gray;
            this.label102.Location = new System.Drawing.Point(347, 17);
            this.label102.Name = "label102";
            this.label102.Size = new System.Drawing.Size(29, 12);
            this.label102.TabIndex = 270;
            this.label102.Text = "日期";
            // 
            // tb1657Date
            // 
            this.tb1657Date.Location = new System.Drawing.Point(385, 11);
            this.tb1657Date.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
            this.tb1657Date.MaxLength = 10;
            this.tb1657Date.Name = "tb1657Date";
            this.tb1657Date.Size = new System.Drawing.Size(83, 22);
            this.tb1657Date.TabIndex = 269;
            // 
            // label93
            // 
            this.label93.AutoSize = true;
            this.label93.ForeColor = System.Drawing.Color.Gray;
            this.label93.Location = new System.Drawing.Point(6, 17);
            this.label93.Name = "label93";
            this.label93.Size = new System.Drawing.Size(41, 12);
            this.label93.TabIndex = 267;
            this.label93.Text = "市場別";
            // 
            // cb1657Mkt
            // 
            this.cb1657Mkt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest;
            this.cb1657Mkt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList;
            this.cb1657Mkt.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cb1657Mkt.ForeColor = System.Drawing.Color.Gray;
            this.cb1657Mkt.FormattingEnabled = true;
            this.cb1657Mkt.Items.AddRange(new object[] {
            "I.國內",
            "O.國外"});
            this.cb1657Mkt.Location = new System.Drawing.Point(47, 10);
            this.cb1657Mkt.Name = "cb1657Mkt";
            this.cb1657Mkt.Size = new System.Drawing.Size(73, 22);
            this.cb1657Mkt.TabIndex = 266;
            this.cb1657Mkt.Text = "I.國內";
            // 
            // tb1657Acct
            // 
            this.tb1657Acct.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tb1657Acct.Location = new System.Drawing.Point(256, 10);
            this.tb1657Acct.MaxLength = 7;
            this.tb1657Acct.Name = "tb1657Acct";
            this.tb1657Acct.Size = new System.Drawing.Size(80, 22);
            this.tb1657Acct.TabIndex = 135;
            // 
            // btn1657
            // 
            this.btn1657.BackColor = System.Drawing.Color.RoyalBlue;
            this.btn1657.FlatAppearance.BorderColor = System.Drawing.Color.Navy;
            this.btn1657.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.btn1657.ForeColor = System.Drawing.Color.White;
            this.btn1657.Location = new System.Drawing.Point(482, 10);
            this.btn1657.Name = "btn1657";
            this.btn1657.Size = new System.Drawing.Size(113, 23);
            this.btn1657.TabIndex = 133;
            this.btn1657.Text = "出金查詢(1657)";
            this.btn1657.UseVisualStyleBackColor = false;
            this.btn1657.Click += new System.EventHandler(this.btn1657_Click);
            // 
            // label94
            // 
            this.label94.AutoSize = true;
            this.label94.ForeColor = System.Drawing.Color.Gray;
            this.label94.Location = new System.Drawing.Point(123, 18);
            this.label94.Name = "label94";
            this.label94.Size = new System.Drawing.Size(29, 12);
            this.label94.TabIndex = 136;
            this.label94.Text = "公司";
            // 
            // tb1657brk
            // 
            this.tb1657brk.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tb1657brk.Location = new System.Drawing.Point(156, 10);
            this.tb1657brk.MaxLength = 7;
            this.tb1657brk.Name = "tb1657brk";
            this.tb1657brk.Size = new System.Drawing.Size(65, 22);
            this.tb1657brk.TabIndex = 134;
            // 
            // label99
            // 
            this.label99.AutoSize = true;
            this.label99.ForeColor = System.Drawing.Color.Gray;
            this.label99.Location = new System.Drawing.Point(224, 16);
            this.label99.Name = "label99";
            this.label99.Size = new System.Drawing.Size(29, 12);
            this.label99.TabIndex = 137;
            this.label99.Text = "帳號";
            // 
            // groupBox9
            // 
            this.groupBox9.Controls.Add(this.label84);
            this.groupBox9.Controls.Add(this.cbm);
            this.groupBox9.Controls.Add(this.tbact);
            this.groupBox9.Controls.Add(this.button7);
            this.groupBox9.Controls.Add(this.cbtyp);
            this.groupBox9.Controls.Add(this.label81);
            this.groupBox9.Controls.Add(this.tbbrk);
            this.groupBox9.Controls.Add(this.label83);
            this.groupBox9.Location = new System.Drawing.Point(37, 169);
            this.groupBox9.Name = "groupBox9";
            this.groupBox9.Size = new System.Drawing.Size(596, 38);
            this.groupBox9.TabIndex = 273;
            this.groupBox9.TabStop = false;
            // 
            // label84
            // 
            this.label84.AutoSize = true;
            this.label84.ForeColor = System.Drawing.Color.Gray;
            this.label84.Location = new System.Drawing.Point(6, 17);
            this.label84.Name = "label84";
            this.label84.Size = new System.Drawing.Size(41, 12);
            this.label84.TabIndex = 267;
            this.label84.Text = "市場別";
            // 
            // cbm
            // 
            this.cbm.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest;
            this.cbm.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList;
            this.cbm.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cbm.ForeColor = System.Drawing.Color.Gray;
            this.cbm.FormattingEnabled = true;
            this.cbm.Items.AddRange(new object[] {
            "I.國內",
            "O.國外"});
            this.cbm.Location = new System.Drawing.Point(47, 10);
            this.cbm.Name = "cbm";
            this.cbm.Size = new System.Drawing.Size(73, 22);
            this.cbm.TabIndex = 266;
            this.cbm.Text = "I.國內";
            // 
            // tbact
            // 
            this.tbact.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tbact.Location = new System.Drawing.Point(256, 10);
            this.tbact.MaxLength = 7;
            this.tbact.Name = "tbact";
            this.tbact.Size = new System.Drawing.Size(80, 22);
            this.tbact.TabIndex = 135;
            // 
            // button7
            // 
            this.button7.BackColor = System.Drawing.Color.RoyalBlue;
            this.button7.FlatAppearance.BorderColor = System.Drawing.Color.Navy;
            this.button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.button7.ForeColor = System.Drawing.Color.White;
            this.button7.Location = new System.Drawing.Point(393, 11);
            this.button7.Name = "button7";
            this.button7.Size = new System.Drawing.Size(154, 23);
            this.button7.TabIndex = 133;
            this.button7.Text = "出金申請查詢(1635)";
            this.button7.UseVisualStyleBackColor = false;
            this.button7.Click += new System.EventHandler(this.button7_Click);
            // 
            // cbtyp
            // 
            this.cbtyp.Enabled = false;
            this.cbtyp.ForeColor = System.Drawing.SystemColors.GrayText;
            this.cbtyp.FormattingEnabled = true;
            this.cbtyp.Items.AddRange(new object[] {
            "C.存",
            "D.提"});
            this.cbtyp.Location = new System.Drawing.Point(340, 13);
            this.cbtyp.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
            this.cbtyp.Name = "cbtyp";
            this.cbtyp.Size = new System.Drawing.Size(47, 20);
            this.cbtyp.TabIndex = 265;
            this.cbtyp.Text = "D.提";
            // 
            // label81
            // 
            this.label81.AutoSize = true;
            this.label81.ForeColor = System.Drawing.Color.Gray;
            this.label81.Location = new System.Drawing.Point(123, 18);
            this.label81.Name = "label81";
            this.label81.Size = new System.Drawing.Size(29, 12);
            this.label81.TabIndex = 136;
            this.label81.Text = "公司";
            // 
            // tbbrk
            // 
            this.tbbrk.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tbbrk.Location = new System.Drawing.Point(156, 10);
            this.tbbrk.MaxLength = 7;
            this.tbbrk.Name = "tbbrk";
            this.tbbrk.Size = new System.Drawing.Size(65, 22);
            this.tbbrk.TabIndex = 134;
            // 
            // label83
            // 
            this.label83.AutoSize = true;
            this.label83.ForeColor = System.Drawing.Color.Gray;
            this.label83.Location = new System.Drawing.Point(224, 16);
            this.label83.Name = "label83";
            this.label83.Size = new System.Drawing.Size(29, 12);
            this.label83.TabIndex = 137;
            this.label83.Text = "帳號";
            // 
            // groupBox8
            // 
            this.groupBox8.Controls.Add(this.label82);
            this.groupBox8.Controls.Add(this.tbwithdrawpwd);
            this.groupBox8.Controls.Add(this.button6);
            this.groupBox8.Controls.Add(this.rbc);
            this.groupBox8.Controls.Add(this.rba);
            this.groupBox8.Controls.Add(this.wseqno);
            this.groupBox8.Controls.Add(this.label79);
            this.groupBox8.Controls.Add(this.wwebid);
            this.groupBox8.Controls.Add(this.label80);
            this.groupBox8.Controls.Add(this.wcurrency);
            this.groupBox8.Controls.Add(this.label77);
            this.groupBox8.Controls.Add(this.wamt);
            this.groupBox8.Controls.Add(this.label78);
            this.groupBox8.Controls.Add(this.wacct);
            this.groupBox8.Controls.Add(this.label75);
            this.groupBox8.Controls.Add(this.wborkerid);
            this.groupBox8.Controls.Add(this.label76);
            this.groupBox8.Location = new System.Drawing.Point(38, 104);
            this.groupBox8.Name = "groupBox8";
            this.groupBox8.Size = new System.Drawing.Size(1060, 59);
            this.groupBox8.TabIndex = 272;
            this.groupBox8.TabStop = false;
            // 
            // label82
            // 
            this.label82.AutoSize = true;
            this.label82.Font = new System.Drawing.Font("新細明體", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.label82.ForeColor = System.Drawing.Color.Red;
            this.label82.Location = new System.Drawing.Point(387, 15);
            this.label82.Name = "label82";
            this.label82.Size = new System.Drawing.Size(270, 13);
            this.label82.TabIndex = 275;
            this.label82.Text = "出金密碼(帳號委任時必須輸入);2022/2 Add";
            // 
            // tbwithdrawpwd
            // 
            this.tbwithdrawpwd.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tbwithdrawpwd.Location = new System.Drawing.Point(384, 30);
            this.tbwithdrawpwd.Name = "tbwithdrawpwd";
            this.tbwithdrawpwd.Size = new System.Drawing.Size(92, 22);
            this.tbwithdrawpwd.TabIndex = 274;
            // 
            // button6
            // 
            this.button6.BackColor = System.Drawing.Color.RoyalBlue;
            this.button6.FlatAppearance.BorderColor = System.Drawing.Color.Navy;
            this.button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.button6.ForeColor = System.Drawing.Color.White;
            this.button6.Location = new System.Drawing.Point(824, 32);
            this.button6.Name = "button6";
            this.button6.Size = new System.Drawing.Size(84, 23);
            this.button6.TabIndex = 273;
            this.button6.Text = "申請(取消)";
            this.button6.UseVisualStyleBackColor = false;
            this.button6.Click += new System.EventHandler(this.button6_Click);
            // 
            // rbc
            // 
            this.rbc.AutoSize = true;
            this.rbc.Location = new System.Drawing.Point(527, 33);
            this.rbc.Name = "rbc";
            this.rbc.Size = new System.Drawing.Size(137, 16);
            this.rbc.TabIndex = 272;
            this.rbc.Text = "取消(webid & 序號必填)";
            this.rbc.UseVisualStyleBackColor = true;
            // 
            // rba
            // 
            this.rba.AutoSize = true;
            this.rba.Checked = true;
            this.rba.Location = new System.Drawing.Point(480, 34);
            this.rba.Name = "rba";
            this.rba.Size = new System.Drawing.Size(47, 16);
            this.rba.TabIndex = 271;
            this.rba.TabStop = true;
            this.rba.Text = "申請";
            this.rba.UseVisualStyleBackColor = true;
            // 
            // wseqno
            // 
            this.wseqno.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.wseqno.Location = new System.Drawing.Point(738, 31);
            this.wseqno.MaxLength = 7;
            this.wseqno.Name = "wseqno";
            this.wseqno.Size = new System.Drawing.Size(80, 22);
            this.wseqno.TabIndex = 268;
            // 
            // label79
            // 
            this.label79.AutoSize = true;
            this.label79.ForeColor = System.Drawing.Color.Gray;
            this.label79.Location = new System.Drawing.Point(747, 16);
            this.label79.Name = "label79";
            this.label79.Size = new System.Drawing.Size(53, 12);
            this.label79.TabIndex = 270;
            this.label79.Text = "網路序號";
            // 
            // wwebid
            // 
            this.wwebid.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.wwebid.Location = new System.Drawing.Point(666, 31);
            this.wwebid.MaxLength = 7;
            this.wwebid.Name = "wwebid";
            this.wwebid.Size = new System.Drawing.Size(65, 22);
            this.wwebid.TabIndex = 267;
            // 
            // label80
            // 
            this.label80.AutoSize = true;
            this.label80.ForeColor = System.Drawing.Color.Gray;
            this.label80.Location = new System.Drawing.Point(674, 16);
            this.label80.Name = "label80";
            this.label80.Size = new System.Drawing.Size(43, 12);
            this.label80.TabIndex = 269;
            this.label80.Text = "WEBID";
            // 
            // wcurrency
            // 
            this.wcurrency.ForeColor = System.Drawing.SystemColors.GrayText;
            this.wcurrency.FormattingEnabled = true;
            this.wcurrency.Items.AddRange(new object[] {
            "TWD:台幣國內",
            "NTD:台幣國外",
            "US$:美元國內",
            "USD:美元國外",
            "EUD:歐元國外",
            "JPY:日幣國外",
            "CNY:人民幣"});
            this.wcurrency.Location = new System.Drawing.Point(169, 33);
            this.wcurrency.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
            this.wcurrency.Name = "wcurrency";
            this.wcurrency.Size = new System.Drawing.Size(105, 20);
            this.wcurrency.TabIndex = 266;
            this.wcurrency.Text = "TWD:台幣國內";
            // 
            // label77
            // 
            this.label77.AutoSize = true;
            this.label77.ForeColor = System.Drawing.Color.Gray;
            this.label77.Location = new System.Drawing.Point(282, 16);
            this.label77.Name = "label77";
            this.label77.Size = new System.Drawing.Size(29, 12);
            this.label77.TabIndex = 136;
            this.label77.Text = "金額";
            // 
            // wamt
            // 
            this.wamt.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.wamt.Location = new System.Drawing.Point(279, 31);
            this.wamt.Name = "wamt";
            this.wamt.Size = new System.Drawing.Size(99, 22);
            this.wamt.TabIndex = 135;
            // 
            // label78
            // 
            this.label78.AutoSize = true;
            this.label78.ForeColor = System.Drawing.Color.Gray;
            this.label78.Location = new System.Drawing.Point(167, 16);
            this.label78.Name = "label78";
            this.label78.Size = new System.Drawing.Size(29, 12);
            this.label78.TabIndex = 134;
            this.label78.Text = "幣別";
            // 
            // wacct
            // 
            this.wacct.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.wacct.Location = new System.Drawing.Point(78, 32);
            this.wacct.MaxLength = 7;
            this.wacct.Name = "wacct";
            this.wacct.Size = new System.Drawing.Size(80, 22);
            this.wacct.TabIndex = 116;
            // 
            // label75
            // 
            this.label75.AutoSize = true;
            this.label75.ForeColor = System.Drawing.Color.Gray;
            this.label75.Location = new System.Drawing.Point(77, 17);
            this.label75.Name = "label75";
            this.label75.Size = new System.Drawing.Size(29, 12);
            this.label75.TabIndex = 118;
            this.label75.Text = "帳號";
            // 
            // wborkerid
            // 
            this.wborkerid.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.wborkerid.Location = new System.Drawing.Point(9, 32);
            this.wborkerid.MaxLength = 7;
            this.wborkerid.Name = "wborkerid";
            this.wborkerid.Size = new System.Drawing.Size(65, 22);
            this.wborkerid.TabIndex = 115;
            // 
            // label76
            // 
            this.label76.AutoSize = true;
            this.label76.ForeColor = System.Drawing.Color.Gray;
            this.label76.Location = new System.Drawing.Point(6, 17);
            this.label76.Name = "label76";
            this.label76.Size = new System.Drawing.Size(29, 12);
            this.label76.TabIndex = 117;
            this.label76.Text = "公司";
            // 
            // groupBox7
            // 
            this.groupBox7.Controls.Add(this.button5);
            this.groupBox7.Controls.Add(this.label71);
            this.groupBox7.Controls.Add(this.txt1631trader);
            this.groupBox7.Controls.Add(this.label70);
            this.groupBox7.Controls.Add(this.txt1631g);
            this.groupBox7.Controls.Add(this.txt1631acct);
            this.groupBox7.Controls.Add(this.label64);
            this.groupBox7.Controls.Add(this.txt1631brokerid);
            this.groupBox7.Controls.Add(this.label65);
            this.groupBox7.Location = new System.Drawing.Point(38, 67);
            this.groupBox7.Name = "groupBox7";
            this.groupBox7.Size = new System.Drawing.Size(595, 40);
            this.groupBox7.TabIndex = 271;
            this.groupBox7.TabStop = false;
            // 
            // button5
            // 
            this.button5.BackColor = System.Drawing.Color.RoyalBlue;
            this.button5.FlatAppearance.BorderColor = System.Drawing.Color.Navy;
            this.button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.button5.ForeColor = System.Drawing.Color.White;
            this.button5.Location = new System.Drawing.Point(506, 11);
            this.button5.Name = "button5";
            this.button5.Size = new System.Drawing.Size(84, 23);
            this.button5.TabIndex = 146;
            this.button5.Text = "手續費(1631)";
            this.button5.UseVisualStyleBackColor = false;
            this.button5.Click += new System.EventHandler(this.button5_Click);
            // 
            // label71
            // 
            this.label71.AutoSize = true;
            this.label71.ForeColor = System.Drawing.Color.Gray;
            this.label71.Location = new System.Drawing.Point(364, 17);
            this.label71.Name = "label71";
            this.label71.Size = new System.Drawing.Size(65, 12);
            this.label71.TabIndex = 145;
            this.label71.Text = "分帳交易員";
            // 
            // txt1631trader
            // 
            this.txt1631trader.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txt1631trader.Location = new System.Drawing.Point(432, 12);
            this.txt1631trader.Name = "txt1631trader";
            this.txt1631trader.Size = new System.Drawing.Size(68, 22);
            this.txt1631trader.TabIndex = 144;
            // 
            // label70
            // 
            this.label70.AutoSize = true;
            this.label70.ForeColor = System.Drawing.Color.Gray;
            this.label70.Location = new System.Drawing.Point(228, 18);
            this.label70.Name = "label70";
            this.label70.Size = new System.Drawing.Size(59, 12);
            this.label70.TabIndex = 143;
            this.label70.Text = "分帳Group";
            // 
            // txt1631g
            // 
            this.txt1631g.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txt1631g.Location = new System.Drawing.Point(290, 13);
            this.txt1631g.Name = "txt1631g";
            this.txt1631g.Size = new System.Drawing.Size(68, 22);
            this.txt1631g.TabIndex = 142;
            // 
            // txt1631acct
            // 
            this.txt1631acct.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txt1631acct.Location = new System.Drawing.Point(142, 13);
            this.txt1631acct.MaxLength = 7;
            this.txt1631acct.Name = "txt1631acct";
            this.txt1631acct.Size = new System.Drawing.Size(80, 22);
            this.txt1631acct.TabIndex = 139;
            // 
            // label64
            // 
            this.label64.AutoSize = true;
            this.label64.ForeColor = System.Drawing.Color.Gray;
            this.label64.Location = new System.Drawing.Point(10, 22);
            this.label64.Name = "label64";
            this.label64.Size = new System.Drawing.Size(29, 12);
            this.label64.TabIndex = 140;
            this.label64.Text = "公司";
            // 
            // txt1631brokerid
            // 
            this.txt1631brokerid.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txt1631brokerid.Location = new System.Drawing.Point(43, 14);
            this.txt1631brokerid.MaxLength = 7;
            this.txt1631brokerid.Name = "txt1631brokerid";
            this.txt1631brokerid.Size = new System.Drawing.Size(65, 22);
            this.txt1631brokerid.TabIndex = 138;
            // 
            // label65
            // 
            this.label65.AutoSize = true;
            this.label65.ForeColor = System.Drawing.Color.Gray;
            this.label65.Location = new System.Drawing.Point(110, 19);
            this.label65.Name = "label65";
            this.label65.Size = new System.Drawing.Size(29, 12);
            this.label65.TabIndex = 141;
            this.label65.Text = "帳號";
            // 
            // tabPage3
            // 
            this.tabPage3.Controls.Add(this.groupBox17);
            this.tabPage3.Controls.Add(this.groupBox16);
            this.tabPage3.Controls.Add(this.groupBox13);
            this.tabPage3.Controls.Add(this.gb1648);
            this.tabPage3.Location = new System.Drawing.Point(4, 22);
            this.tabPage3.Name = "tabPage3";
            this.tabPage3.Padding = new System.Windows.Forms.Padding(3);
            this.tabPage3.Size = new System.Drawing.Size(1289, 216);
            this.tabPage3.TabIndex = 6;
            this.tabPage3.Text = "組拆功能";
            this.tabPage3.UseVisualStyleBackColor = true;
            // 
            // groupBox17
            // 
            this.groupBox17.Controls.Add(this.btn1669);
            this.groupBox17.Controls.Add(this.label157);
            this.groupBox17.Controls.Add(this.label158);
            this.groupBox17.Controls.Add(this.tb69brk);
            this.groupBox17.Controls.Add(this.tb69acct);
            this.groupBox17.Location = new System.Drawing.Point(427, 141);
            this.groupBox17.Name = "groupBox17";
            this.groupBox17.Size = new System.Drawing.Size(352, 64);
            this.groupBox17.TabIndex = 155;
            this.groupBox17.TabStop = false;
            this.groupBox17.Text = "網路部分拆平組";
            // 
            // btn1669
            // 
            this.btn1669.Location = new System.Drawing.Point(159, 21);
            this.btn1669.Name = "btn1669";
            this.btn1669.Size = new System.Drawing.Size(159, 34);
            this.btn1669.TabIndex = 16;
            this.btn1669.Text = "網路部分拆平組(1669)";
            this.btn1669.UseVisualStyleBackColor = true;
            this.btn1669.Click += new System.EventHandler(this.btn1669_Click);
            // 
            // label157
            // 
            this.label157.AutoSize = true;
            this.label157.ForeColor = System.Drawing.Color.Gray;
            this.label157.Location = new System.Drawing.Point(74, 18);
            this.label157.Name = "label157";
            this.label157.Size = new System.Drawing.Size(29, 12);
            this.label157.TabIndex = 148;
            this.label157.Text = "帳號";
            // 
            // label158
            // 
            this.label158.AutoSize = true;
            this.label158.ForeColor = System.Drawing.Color.Gray;
            this.label158.Location = new System.Drawing.Point(5, 18);
            this.label158.Name = "label158";
            this.label158.Size = new System.Drawing.Size(29, 12);
            this.label158.TabIndex = 147;
            this.label158.Text = "公司";
            // 
            // tb69brk
            // 
            this.tb69brk.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tb69brk.Location = new System.Drawing.Point(6, 33);
            this.tb69brk.MaxLength = 7;
            this.tb69brk.Name = "tb69brk";
            this.tb69brk.Size = new System.Drawing.Size(65, 22);
            this.tb69brk.TabIndex = 0;
            // 
            // tb69acct
            // 
            this.tb69acct.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tb69acct.Location = new System.Drawing.Point(76, 33);
            this.tb69acct.MaxLength = 7;
            this.tb69acct.Name = "tb69acct";
            this.tb69acct.Size = new System.Drawing.Size(80, 22);
            this.tb69acct.TabIndex = 1;
            // 
            // groupBox16
            // 
            this.groupBox16.Controls.Add(this.mb67Date2);
            this.groupBox16.Controls.Add(this.mb67Date1);
            this.groupBox16.Controls.Add(this.label147);
            this.groupBox16.Controls.Add(this.label145);
            this.groupBox16.Controls.Add(this.cb67Kind);
            this.groupBox16.Controls.Add(this.label137);
            this.groupBox16.Controls.Add(this.label138);
            this.groupBox16.Controls.Add(this.tb67Mno1);
            this.groupBox16.Controls.Add(this.tb67Seq1);
            this.groupBox16.Controls.Add(this.label139);
            this.groupBox16.Controls.Add(this.label140);
            this.groupBox16.Controls.Add(this.tb67Ordno1);
            this.groupBox16.Controls.Add(this.tb67qty);
            this.groupBox16.Controls.Add(this.label141);
            this.groupBox16.Controls.Add(this.label142);
            this.groupBox16.Controls.Add(this.label143);
            this.groupBox16.Controls.Add(this.tb67Mno2);
            this.groupBox16.Controls.Add(this.tb67Seq2);
            this.groupBox16.Controls.Add(this.tb67Ordno2);
            this.groupBox16.Controls.Add(this.btn1667);
            this.groupBox16.Controls.Add(this.label144);
            this.groupBox16.Controls.Add(this.label146);
            this.groupBox16.Controls.Add(this.tb67Brk);
            this.groupBox16.Controls.Add(this.tb67acct);
            this.groupBox16.Location = new System.Drawing.Point(951, 6);
            this.groupBox16.Name = "groupBox16";
            this.groupBox16.Size = new System.Drawing.Size(330, 199);
            this.groupBox16.TabIndex = 154;
            this.groupBox16.TabStop = false;
            this.groupBox16.Text = "網路拆組申請";
            // 
            // mb67Date2
            // 
            this.mb67Date2.Location = new System.Drawing.Point(19, 121);
            this.mb67Date2.Mask = "0000/00/00";
            this.mb67Date2.Name = "mb67Date2";
            this.mb67Date2.Size = new System.Drawing.Size(83, 22);
            this.mb67Date2.TabIndex = 269;
            this.mb67Date2.ValidatingType = typeof(System.DateTime);
            // 
            // mb67Date1
            // 
            this.mb67Date1.Location = new System.Drawing.Point(19, 96);
            this.mb67Date1.Mask = "0000/00/00";
            this.mb67Date1.Name = "mb67Date1";
            this.mb67Date1.Size = new System.Drawing.Size(83, 22);
            this.mb67Date1.TabIndex = 268;
            this.mb67Date1.ValidatingType = typeof(System.DateTime);
            // 
            // label147
            // 
            this.label147.AutoSize = true;
            this.label147.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(192)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))));
            this.label147.ForeColor = System.Drawing.Color.Black;
            this.label147.Location = new System.Drawing.Point(8, 62);
            this.label147.Name = "label147";
            this.label147.Size = new System.Drawing.Size(275, 12);
            this.label147.TabIndex = 267;
            this.label147.Text = "異動別為 1.單筆拆解 或 3.單筆組合 才須輸下方欄位";
            // 
            // label145
            // 
            this.label145.AutoSize = true;
            this.label145.ForeColor = System.Drawing.Color.Gray;
            this.label145.Location = new System.Drawing.Point(160, 15);
            this.label145.Name = "label145";
            this.label145.Size = new System.Drawing.Size(41, 12);
            this.label145.TabIndex = 266;
            this.label145.Text = "異動別";
            // 
            // cb67Kind
            // 
            this.cb67Kind.FormattingEnabled = true;
            this.cb67Kind.Items.AddRange(new object[] {
            "0.全部組合",
            "1.單筆拆解",
            "3.單筆組合",
            "4.全部拆解組合",
            "5.全拆全平全組"});
            this.cb67Kind.Location = new System.Drawing.Point(162, 33);
            this.cb67Kind.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
            this.cb67Kind.Name = "cb67Kind";
            this.cb67Kind.Size = new System.Drawing.Size(94, 20);
            this.cb67Kind.TabIndex = 2;
            this.cb67Kind.Text = "0.全部組合";
            // 
            // label137
            // 
            this.label137.AutoSize = true;
            this.label137.ForeColor = System.Drawing.Color.Gray;
            this.label137.Location = new System.Drawing.Point(271, 78);
            this.label137.Name = "label137";
            this.label137.Size = new System.Drawing.Size(53, 12);
            this.label137.TabIndex = 244;
            this.label137.Text = "拆單序號";
            // 
            // label138
            // 
            this.label138.AutoSize = true;
            this.label138.ForeColor = System.Drawing.Color.Gray;
            this.label138.Location = new System.Drawing.Point(24, 81);
            this.label138.Name = "label138";
            this.label138.Size = new System.Drawing.Size(53, 12);
            this.label138.TabIndex = 239;
            this.label138.Text = "交易日期";
            // 
            // tb67Mno1
            // 
            this.tb67Mno1.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tb67Mno1.Location = new System.Drawing.Point(185, 94);
            this.tb67Mno1.MaxLength = 10;
            this.tb67Mno1.Name = "tb67Mno1";
            this.tb67Mno1.Size = new System.Drawing.Size(87, 22);
            this.tb67Mno1.TabIndex = 9;
            // 
            // tb67Seq1
            // 
            this.tb67Seq1.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tb67Seq1.Location = new System.Drawing.Point(273, 94);
            this.tb67Seq1.MaxLength = 3;
            this.tb67Seq1.Name = "tb67Seq1";
            this.tb67Seq1.Size = new System.Drawing.Size(39, 22);
            this.tb67Seq1.TabIndex = 10;
            // 
            // label139
            // 
            this.label139.AutoSize = true;
            this.label139.ForeColor = System.Drawing.Color.Gray;
            this.label139.Location = new System.Drawing.Point(182, 79);
            this.label139.Name = "label139";
            this.label139.Size = new System.Drawing.Size(53, 12);
            this.label139.TabIndex = 243;
            this.label139.Text = "成交序號";
            // 
            // label140
            // 
            this.label140.AutoSize = true;
            this.label140.ForeColor = System.Drawing.Color.Gray;
            this.label140.Location = new System.Drawing.Point(104, 80);
            this.label140.Name = "label140";
            this.label140.Size = new System.Drawing.Size(53, 12);
            this.label140.TabIndex = 240;
            this.label140.Text = "委託單號";
            // 
            // tb67Ordno1
            // 
            this.tb67Ordno1.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tb67Ordno1.Location = new System.Drawing.Point(102, 95);
            this.tb67Ordno1.MaxLength = 8;
            this.tb67Ordno1.Name = "tb67Ordno1";
            this.tb67Ordno1.Size = new System.Drawing.Size(80, 22);
            this.tb67Ordno1.TabIndex = 8;
            // 
            // tb67qty
            // 
            this.tb67qty.Location = new System.Drawing.Point(262, 31);
            this.tb67qty.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
            this.tb67qty.MaxLength = 4;
            this.tb67qty.Name = "tb67qty";
            this.tb67qty.Size = new System.Drawing.Size(31, 22);
            this.tb67qty.TabIndex = 3;
            this.tb67qty.Text = "1";
            // 
            // label141
            // 
            this.label141.AutoSize = true;
            this.label141.Location = new System.Drawing.Point(264, 17);
            this.label141.Name = "label141";
            this.label141.Size = new System.Drawing.Size(29, 12);
            this.label141.TabIndex = 235;
            this.label141.Text = "口數";
            // 
            // label142
            // 
            this.label142.AutoSize = true;
            this.label142.ForeColor = System.Drawing.Color.Gray;
            this.label142.Location = new System.Drawing.Point(8, 128);
            this.label142.Name = "label142";
            this.label142.Size = new System.Drawing.Size(14, 12);
            this.label142.TabIndex = 162;
            this.label142.Text = "2.";
            // 
            // label143
            // 
            this.label143.AutoSize = true;
            this.label143.ForeColor = System.Drawing.Color.Gray;
            this.label143.Location = new System.Drawing.Point(8, 101);
            this.label143.Name = "label143";
            this.label143.Size = new System.Drawing.Size(14, 12);
            this.label143.TabIndex = 161;
            this.label143.Text = "1.";
            // 
            // tb67Mno2
            // 
            this.tb67Mno2.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tb67Mno2.Location = new System.Drawing.Point(187, 120);
            this.tb67Mno2.MaxLength = 10;
            this.tb67Mno2.Name = "tb67Mno2";
            this.tb67Mno2.Size = new System.Drawing.Size(85, 22);
            this.tb67Mno2.TabIndex = 13;
            // 
            // tb67Seq2
            // 
            this.tb67Seq2.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tb67Seq2.Location = new System.Drawing.Point(274, 120);
            this.tb67Seq2.MaxLength = 3;
            this.tb67Seq2.Name = "tb67Seq2";
            this.tb67Seq2.Size = new System.Drawing.Size(38, 22);
            this.tb67Seq2.TabIndex = 14;
            // 
            // tb67Ordno2
            // 
            this.tb67Ordno2.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tb67Ordno2.Location = new System.Drawing.Point(103, 121);
            this.tb67Ordno2.MaxLength = 8;
            this.tb67Ordno2.Name = "tb67Ordno2";
            this.tb67Ordno2.Size = new System.Drawing.Size(82, 22);
            this.tb67Ordno2.TabIndex = 12;
            // 
            // btn1667
            // 
            this.btn1667.Location = new System.Drawing.Point(25, 149);
            this.btn1667.Name = "btn1667";
            this.btn1667.Size = new System.Drawing.Size(159, 34);
            this.btn1667.TabIndex = 16;
            this.btn1667.Text = "網路拆組申請(1667)";
            this.btn1667.UseVisualStyleBackColor = true;
            this.btn1667.Click += new System.EventHandler(this.btn1667_Click);
            // 
            // label144
            // 
            this.label144.AutoSize = true;
            this.label144.ForeColor = System.Drawing.Color.Gray;
            this.label144.Location = new System.Drawing.Point(74, 18);
            this.label144.Name = "label144";
            this.label144.Size = new System.Drawing.Size(29, 12);
            this.label144.TabIndex = 148;
            this.label144.Text = "帳號";
            // 
            // label146
            // 
            this.label146.AutoSize = true;
            this.label146.ForeColor = System.Drawing.Color.Gray;
            this.label146.Location = new System.Drawing.Point(5, 18);
            this.label146.Name = "label146";
            this.label146.Size = new System.Drawing.Size(29, 12);
            this.label146.TabIndex = 147;
            this.label146.Text = "公司";
            // 
            // tb67Brk
            // 
            this.tb67Brk.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tb67Brk.Location = new System.Drawing.Point(6, 33);
            this.tb67Brk.MaxLength = 7;
            this.tb67Brk.Name = "tb67Brk";
            this.tb67Brk.Size = new System.Drawing.Size(65, 22);
            this.tb67Brk.TabIndex = 0;
            // 
            // tb67acct
            // 
            this.tb67acct.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tb67acct.Location = new System.Drawing.Point(76, 33);
            this.tb67acct.MaxLength = 7;
            this.tb67acct.Name = "tb67acct";
            this.tb67acct.Size = new System.Drawing.Size(80, 22);
            this.tb67acct.TabIndex = 1;
            // 
            // groupBox13
            // 
            this.groupBox13.Controls.Add(this.mb65Date2);
            this.groupBox13.Controls.Add(this.mb65Date1);
            this.groupBox13.Controls.Add(this.label123);
            this.groupBox13.Controls.Add(this.label127);
            this.groupBox13.Controls.Add(this.tb65Mno1);
            this.groupBox13.Controls.Add(this.tb65Seq1);
            this.groupBox13.Controls.Add(this.label128);
            this.groupBox13.Controls.Add(this.label133);
            this.groupBox13.Controls.Add(this.tb65Ordno1);
            this.groupBox13.Controls.Add(this.tb65Qty);
            this.groupBox13.Controls.Add(this.label124);
            this.groupBox13.Controls.Add(this.label125);
            this.groupBox13.Controls.Add(this.label126);
            this.groupBox13.Controls.Add(this.tb65Mno2);
            this.groupBox13.Controls.Add(this.tb65Seq2);
            this.groupBox13.Controls.Add(this.tb65Ordno2);
            this.groupBox13.Controls.Add(this.tb65comid);
            this.groupBox13.Controls.Add(this.btn1665);
            this.groupBox13.Controls.Add(this.label129);
            this.groupBox13.Controls.Add(this.label130);
            this.groupBox13.Controls.Add(this.label131);
            this.groupBox13.Controls.Add(this.label132);
            this.groupBox13.Controls.Add(this.tb65sprice);
            this.groupBox13.Controls.Add(this.tb65Brk);
            this.groupBox13.Controls.Add(this.tb65cp);
            this.groupBox13.Controls.Add(this.label134);
            this.groupBox13.Controls.Add(this.label135);
            this.groupBox13.Controls.Add(this.label136);
            this.groupBox13.Controls.Add(this.tb65ym);
            this.groupBox13.Controls.Add(this.tb65exch);
            this.groupBox13.Controls.Add(this.tb65acct);
            this.groupBox13.Location = new System.Drawing.Point(427, 5);
            this.groupBox13.Name = "groupBox13";
            this.groupBox13.Size = new System.Drawing.Size(518, 130);
            this.groupBox13.TabIndex = 153;
            this.groupBox13.TabStop = false;
            this.groupBox13.Text = "網路指定平倉申請";
            // 
            // mb65Date2
            // 
            this.mb65Date2.Location = new System.Drawing.Point(26, 100);
            this.mb65Date2.Mask = "0000/00/00";
            this.mb65Date2.Name = "mb65Date2";
            this.mb65Date2.Size = new System.Drawing.Size(83, 22);
            this.mb65Date2.TabIndex = 245;
            this.mb65Date2.ValidatingType = typeof(System.DateTime);
            // 
            // mb65Date1
            // 
            this.mb65Date1.Location = new System.Drawing.Point(26, 75);
            this.mb65Date1.Mask = "0000/00/00";
            this.mb65Date1.Name = "mb65Date1";
            this.mb65Date1.Size = new System.Drawing.Size(83, 22);
            this.mb65Date1.TabIndex = 242;
            this.mb65Date1.ValidatingType = typeof(System.DateTime);
            // 
            // label123
            // 
            this.label123.AutoSize = true;
            this.label123.ForeColor = System.Drawing.Color.Gray;
            this.label123.Location = new System.Drawing.Point(286, 58);
            this.label123.Name = "label123";
            this.label123.Size = new System.Drawing.Size(53, 12);
            this.label123.TabIndex = 244;
            this.label123.Text = "拆單序號";
            // 
            // label127
            // 
            this.label127.AutoSize = true;
            this.label127.ForeColor = System.Drawing.Color.Gray;
            this.label127.Location = new System.Drawing.Point(24, 60);
            this.label127.Name = "label127";
            this.label127.Size = new System.Drawing.Size(53, 12);
            this.label127.TabIndex = 239;
            this.label127.Text = "交易日期";
            // 
            // tb65Mno1
            // 
            this.tb65Mno1.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tb65Mno1.Location = new System.Drawing.Point(198, 73);
            this.tb65Mno1.MaxLength = 10;
            this.tb65Mno1.Name = "tb65Mno1";
            this.tb65Mno1.Size = new System.Drawing.Size(87, 22);
            this.tb65Mno1.TabIndex = 9;
            // 
            // tb65Seq1
            // 
            this.tb65Seq1.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tb65Seq1.Location = new System.Drawing.Point(286, 73);
            this.tb65Seq1.MaxLength = 3;
            this.tb65Seq1.Name = "tb65Seq1";
            this.tb65Seq1.Size = new System.Drawing.Size(39, 22);
            this.tb65Seq1.TabIndex = 10;
            // 
            // label128
            // 
            this.label128.AutoSize = true;
            this.label128.ForeColor = System.Drawing.Color.Gray;
            this.label128.Location = new System.Drawing.Point(195, 58);
            this.label128.Name = "label128";
            this.label128.Size = new System.Drawing.Size(53, 12);
            this.label128.TabIndex = 243;
            this.label128.Text = "成交序號";
            // 
            // label133
            // 
            this.label133.AutoSize = true;
            this.label133.ForeColor = System.Drawing.Color.Gray;
            this.label133.Location = new System.Drawing.Point(117, 59);
            this.label133.Name = "label133";
            this.label133.Size = new System.Drawing.Size(53, 12);
            this.label133.TabIndex = 240;
            this.label133.Text = "委託單號";
            // 
            // tb65Ordno1
            // 
            this.tb65Ordno1.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tb65Ordno1.Location = new System.Drawing.Point(115, 74);
            this.tb65Ordno1.MaxLength = 8;
            this.tb65Ordno1.Name = "tb65Ordno1";
            this.tb65Ordno1.Size = new System.Drawing.Size(80, 22);
            this.tb65Ordno1.TabIndex = 8;
            // 
            // tb65Qty
            // 
            this.tb65Qty.Location = new System.Drawing.Point(335, 74);
            this.tb65Qty.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
            this.tb65Qty.MaxLength = 4;
            this.tb65Qty.Name = "tb65Qty";
            this.tb65Qty.Size = new System.Drawing.Size(31, 22);
            this.tb65Qty.TabIndex = 15;
            this.tb65Qty.Text = "1";
            // 
            // label124
            // 
            this.label124.AutoSize = true;
            this.label124.Location = new System.Drawing.Point(337, 60);
            this.label124.Name = "label124";
            this.label124.Size = new System.Drawing.Size(29, 12);
            this.label124.TabIndex = 235;
            this.label124.Text = "口數";
            // 
            // label125
            // 
            this.label125.AutoSize = true;
            this.label125.ForeColor = System.Drawing.Color.Gray;
            this.label125.Location = new System.Drawing.Point(8, 106);
            this.label125.Name = "label125";
            this.label125.Size = new System.Drawing.Size(14, 12);
            this.label125.TabIndex = 162;
            this.label125.Text = "2.";
            // 
            // label126
            // 
            this.label126.AutoSize = true;
            this.label126.ForeColor = System.Drawing.Color.Gray;
            this.label126.Location = new System.Drawing.Point(8, 79);
            this.label126.Name = "label126";
            this.label126.Size = new System.Drawing.Size(14, 12);
            this.label126.TabIndex = 161;
            this.label126.Text = "1.";
            // 
            // tb65Mno2
            // 
            this.tb65Mno2.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tb65Mno2.Location = new System.Drawing.Point(200, 99);
            this.tb65Mno2.MaxLength = 10;
            this.tb65Mno2.Name = "tb65Mno2";
            this.tb65Mno2.Size = new System.Drawing.Size(85, 22);
            this.tb65Mno2.TabIndex = 13;
            // 
            // tb65Seq2
            // 
            this.tb65Seq2.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tb65Seq2.Location = new System.Drawing.Point(287, 99);
            this.tb65Seq2.MaxLength = 3;
            this.tb65Seq2.Name = "tb65Seq2";
            this.tb65Seq2.Size = new System.Drawing.Size(38, 22);
            this.tb65Seq2.TabIndex = 14;
            // 
            // tb65Ordno2
            // 
            this.tb65Ordno2.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tb65Ordno2.Location = new System.Drawing.Point(116, 100);
            this.tb65Ordno2.MaxLength = 8;
            this.tb65Ordno2.Name = "tb65Ordno2";
            this.tb65Ordno2.Size = new System.Drawing.Size(82, 22);
            this.tb65Ordno2.TabIndex = 12;
            // 
            // tb65comid
            // 
            this.tb65comid.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tb65comid.Location = new System.Drawing.Point(243, 33);
            this.tb65comid.MaxLength = 7;
            this.tb65comid.Name = "tb65comid";
            this.tb65comid.Size = new System.Drawing.Size(65, 22);
            this.tb65comid.TabIndex = 3;
            // 
            // btn1665
            // 
            this.btn1665.Location = new System.Drawing.Point(379, 64);
            this.btn1665.Name = "btn1665";
            this.btn1665.Size = new System.Drawing.Size(127, 60);
            this.btn1665.TabIndex = 16;
            this.btn1665.Text = "網路指定平倉申請(1665)";
            this.btn1665.UseVisualStyleBackColor = true;
            this.btn1665.Click += new System.EventHandler(this.btn1665_Click);
            // 
            // label129
            // 
            this.label129.AutoSize = true;
            this.label129.ForeColor = System.Drawing.Color.Gray;
            this.label129.Location = new System.Drawing.Point(74, 18);
            this.label129.Name = "label129";
            this.label129.Size = new System.Drawing.Size(29, 12);
            this.label129.TabIndex = 148;
            this.label129.Text = "帳號";
            // 
            // label130
            // 
            this.label130.AutoSize = true;
            this.label130.ForeColor = System.Drawing.Color.Gray;
            this.label130.Location = new System.Drawing.Point(467, 17);
            this.label130.Name = "label130";
            this.label130.Size = new System.Drawing.Size(39, 12);
            this.label130.TabIndex = 143;
            this.label130.Text = "(F/C/P)";
            // 
            // label131
            // 
            this.label131.AutoSize = true;
            this.label131.ForeColor = System.Drawing.Color.Gray;
            this.label131.Location = new System.Drawing.Point(5, 18);
            this.label131.Name = "label131";
            this.label131.Size = new System.Drawing.Size(29, 12);
            this.label131.TabIndex = 147;
            this.label131.Text = "公司";
            // 
            // label132
            // 
            this.label132.AutoSize = true;
            this.label132.ForeColor = System.Drawing.Color.Gray;
            this.label132.Location = new System.Drawing.Point(243, 18);
            this.label132.Name = "label132";
            this.label132.Size = new System.Drawing.Size(53, 12);
            this.label132.TabIndex = 138;
            this.label132.Text = "商品代碼";
            // 
            // tb65sprice
            // 
            this.tb65sprice.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tb65sprice.Location = new System.Drawing.Point(397, 32);
            this.tb65sprice.MaxLength = 13;
            this.tb65sprice.Name = "tb65sprice";
            this.tb65sprice.Size = new System.Drawing.Size(65, 22);
            this.tb65sprice.TabIndex = 5;
            this.tb65sprice.Text = "0";
            // 
            // tb65Brk
            // 
            this.tb65Brk.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tb65Brk.Location = new System.Drawing.Point(6, 33);
            this.tb65Brk.MaxLength = 7;
            this.tb65Brk.Name = "tb65Brk";
            this.tb65Brk.Size = new System.Drawing.Size(65, 22);
            this.tb65Brk.TabIndex = 0;
            // 
            // tb65cp
            // 
            this.tb65cp.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tb65cp.Location = new System.Drawing.Point(466, 32);
            this.tb65cp.MaxLength = 1;
            this.tb65cp.Name = "tb65cp";
            this.tb65cp.Size = new System.Drawing.Size(33, 22);
            this.tb65cp.TabIndex = 6;
            this.tb65cp.Text = "F";
            // 
            // label134
            // 
            this.label134.AutoSize = true;
        }
    }
}
