/*
 * Lays out the foreign-order, account-query and miscellaneous tab controls and wires their buttons
 * to click handlers.
 */
using System;
using System.Windows.Forms;
using System.Drawing;
using TradeCom;

namespace TradeComExample
{
    public partial class Form1 : System.Windows.Forms.Form
	{
		
		/// <summary>
		/// Only sets properties on controls, so every control must already be constructed before
		/// this runs, or it throws NullReferenceException.
		/// </summary>
		private void InitializeComponentPart2()
		{
			//
			// tbTSide2
			//
			this.tbTSide2.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.tbTSide2.Location = new System.Drawing.Point(617, 67);
			this.tbTSide2.Name = "tbTSide2";
			this.tbTSide2.Size = new System.Drawing.Size(26, 22);
			this.tbTSide2.TabIndex = 248;
			this.tbTSide2.Text = "S";
			//
			// label2
			//
			this.label2.AutoSize = true;
			this.label2.ForeColor = System.Drawing.Color.Gray;
			this.label2.Location = new System.Drawing.Point(928, 15);
			this.label2.Name = "label2";
			this.label2.Size = new System.Drawing.Size(29, 12);
			this.label2.TabIndex = 230;
			this.label2.Text = "價格";
			//
			// tbTAccount
			//
			this.tbTAccount.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.tbTAccount.Location = new System.Drawing.Point(99, 32);
			this.tbTAccount.Name = "tbTAccount";
			this.tbTAccount.Size = new System.Drawing.Size(64, 22);
			this.tbTAccount.TabIndex = 223;
			//
			// tbTComym
			//
			this.tbTComym.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.tbTComym.Location = new System.Drawing.Point(718, 30);
			this.tbTComym.Name = "tbTComym";
			this.tbTComym.Size = new System.Drawing.Size(72, 22);
			this.tbTComym.TabIndex = 227;
			this.tbTComym.Text = "201810";
			//
			// tbTQty
			//
			this.tbTQty.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.tbTQty.Location = new System.Drawing.Point(981, 30);
			this.tbTQty.Name = "tbTQty";
			this.tbTQty.Size = new System.Drawing.Size(35, 22);
			this.tbTQty.TabIndex = 237;
			this.tbTQty.Text = "1";
			//
			// tbTStrikePrice
			//
			this.tbTStrikePrice.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.tbTStrikePrice.Location = new System.Drawing.Point(796, 30);
			this.tbTStrikePrice.Name = "tbTStrikePrice";
			this.tbTStrikePrice.Size = new System.Drawing.Size(52, 22);
			this.tbTStrikePrice.TabIndex = 229;
			this.tbTStrikePrice.Text = "480";
			//
			// label6
			//
			this.label6.AutoSize = true;
			this.label6.ForeColor = System.Drawing.Color.Gray;
			this.label6.Location = new System.Drawing.Point(524, 17);
			this.label6.Name = "label6";
			this.label6.Size = new System.Drawing.Size(29, 12);
			this.label6.TabIndex = 238;
			this.label6.Text = "商品";
			//
			// tbTComym2
			//
			this.tbTComym2.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.tbTComym2.Location = new System.Drawing.Point(440, 67);
			this.tbTComym2.Name = "tbTComym2";
			this.tbTComym2.Size = new System.Drawing.Size(74, 22);
			this.tbTComym2.TabIndex = 243;
			this.tbTComym2.Text = "201605";
			//
			// tb20Code
			//
			this.tb20Code.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.tb20Code.Font = new System.Drawing.Font("Verdana", 14.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.tb20Code.Location = new System.Drawing.Point(766, 63);
			this.tb20Code.Name = "tb20Code";
			this.tb20Code.Size = new System.Drawing.Size(220, 24);
			this.tb20Code.TabIndex = 221;
			this.tb20Code.TabStop = false;
			this.tb20Code.Text = "comid";
			//
			// label4
			//
			this.label4.AutoSize = true;
			this.label4.ForeColor = System.Drawing.Color.Gray;
			this.label4.Location = new System.Drawing.Point(716, 15);
			this.label4.Name = "label4";
			this.label4.Size = new System.Drawing.Size(29, 12);
			this.label4.TabIndex = 234;
			this.label4.Text = "月份";
			//
			// tpFOrder
			//
			this.tpFOrder.Controls.Add(this.label25);
			this.tpFOrder.Controls.Add(this.tbFSymbol2);
			this.tpFOrder.Controls.Add(this.tbBS2);
			this.tpFOrder.Controls.Add(this.tbFCP2);
			this.tpFOrder.Controls.Add(this.label18);
			this.tpFOrder.Controls.Add(this.label19);
			this.tpFOrder.Controls.Add(this.label20);
			this.tpFOrder.Controls.Add(this.label21);
			this.tpFOrder.Controls.Add(this.tbStrikePrice2);
			this.tpFOrder.Controls.Add(this.tbFComym2);
			this.tpFOrder.Controls.Add(this.cbMleg);
			this.tpFOrder.Controls.Add(this.btnForder);
			this.tpFOrder.Controls.Add(this.tbKeyIn);
			this.tpFOrder.Controls.Add(this.label36);
			this.tpFOrder.Controls.Add(this.tbSubAccount);
			this.tpFOrder.Controls.Add(this.label35);
			this.tpFOrder.Controls.Add(this.gbMod);
			this.tpFOrder.Controls.Add(this.cbDayTrade);
			this.tpFOrder.Controls.Add(this.label42);
			this.tpFOrder.Controls.Add(this.cbFFunc);
			this.tpFOrder.Controls.Add(this.cbPF);
			this.tpFOrder.Controls.Add(this.cbExchange);
			this.tpFOrder.Controls.Add(this.label43);
			this.tpFOrder.Controls.Add(this.tbStopPrice);
			this.tpFOrder.Controls.Add(this.cbFMarket);
			this.tpFOrder.Controls.Add(this.label44);
			this.tpFOrder.Controls.Add(this.tbQty);
			this.tpFOrder.Controls.Add(this.tbBS);
			this.tpFOrder.Controls.Add(this.label45);
			this.tpFOrder.Controls.Add(this.tbFCP);
			this.tpFOrder.Controls.Add(this.label46);
			this.tpFOrder.Controls.Add(this.tbFIdno);
			this.tpFOrder.Controls.Add(this.label47);
			this.tpFOrder.Controls.Add(this.tbFAccount);
			this.tpFOrder.Controls.Add(this.label48);
			this.tpFOrder.Controls.Add(this.tbFBrokerID);
			this.tpFOrder.Controls.Add(this.label49);
			this.tpFOrder.Controls.Add(this.cbFOpen);
			this.tpFOrder.Controls.Add(this.label50);
			this.tpFOrder.Controls.Add(this.cbFROD);
			this.tpFOrder.Controls.Add(this.label51);
			this.tpFOrder.Controls.Add(this.tbFPrice);
			this.tpFOrder.Controls.Add(this.label52);
			this.tpFOrder.Controls.Add(this.label53);
			this.tpFOrder.Controls.Add(this.tbStrikePrice);
			this.tpFOrder.Controls.Add(this.label54);
			this.tpFOrder.Controls.Add(this.tbFComym);
			this.tpFOrder.Controls.Add(this.label55);
			this.tpFOrder.Controls.Add(this.tbFSymbol);
			this.tpFOrder.Controls.Add(this.label56);
			this.tpFOrder.Controls.Add(this.label57);
			this.tpFOrder.Location = new System.Drawing.Point(4, 22);
			this.tpFOrder.Name = "tpFOrder";
			this.tpFOrder.Size = new System.Drawing.Size(1289, 216);
			this.tpFOrder.TabIndex = 2;
			this.tpFOrder.Text = "下單(國外)";
			this.tpFOrder.UseVisualStyleBackColor = true;
			//
			// label25
			//
			this.label25.AutoSize = true;
			this.label25.Location = new System.Drawing.Point(276, 107);
			this.label25.Name = "label25";
			this.label25.Size = new System.Drawing.Size(59, 12);
			this.label25.TabIndex = 272;
			this.label25.Text = "商品代碼2";
			//
			// tbFSymbol2
			//
			this.tbFSymbol2.Location = new System.Drawing.Point(275, 122);
			this.tbFSymbol2.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
			this.tbFSymbol2.MaxLength = 30;
			this.tbFSymbol2.Name = "tbFSymbol2";
			this.tbFSymbol2.Size = new System.Drawing.Size(59, 22);
			this.tbFSymbol2.TabIndex = 273;
			this.tbFSymbol2.Text = "TW";
			//
			// tbBS2
			//
			this.tbBS2.Location = new System.Drawing.Point(500, 121);
			this.tbBS2.MaxLength = 1;
			this.tbBS2.Name = "tbBS2";
			this.tbBS2.Size = new System.Drawing.Size(45, 22);
			this.tbBS2.TabIndex = 271;
			this.tbBS2.Text = "B";
			//
			// tbFCP2
			//
			this.tbFCP2.Location = new System.Drawing.Point(455, 121);
			this.tbFCP2.MaxLength = 1;
			this.tbFCP2.Name = "tbFCP2";
			this.tbFCP2.Size = new System.Drawing.Size(39, 22);
			this.tbFCP2.TabIndex = 270;
			this.tbFCP2.Text = "F";
			//
			// label18
			//
			this.label18.AutoSize = true;
			this.label18.Location = new System.Drawing.Point(508, 107);
			this.label18.Name = "label18";
			this.label18.Size = new System.Drawing.Size(47, 12);
			this.label18.TabIndex = 264;
			this.label18.Text = "買賣別2";
			//
			// label19
			//
			this.label19.AutoSize = true;
			this.label19.Location = new System.Drawing.Point(341, 107);
			this.label19.Name = "label19";
			this.label19.Size = new System.Drawing.Size(59, 12);
			this.label19.TabIndex = 265;
			this.label19.Text = "商品月份2";
			//
			// label20
			//
			this.label20.AutoSize = true;
			this.label20.Location = new System.Drawing.Point(404, 107);
			this.label20.Name = "label20";
			this.label20.Size = new System.Drawing.Size(47, 12);
			this.label20.TabIndex = 266;
			this.label20.Text = "履約價2";
			//
			// label21
			//
			this.label21.AutoSize = true;
			this.label21.Location = new System.Drawing.Point(457, 107);
			this.label21.Name = "label21";
			this.label21.Size = new System.Drawing.Size(47, 12);
			this.label21.TabIndex = 267;
			this.label21.Text = "買賣權2";
			//
			// tbStrikePrice2
			//
			this.tbStrikePrice2.Location = new System.Drawing.Point(400, 121);
			this.tbStrikePrice2.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
			this.tbStrikePrice2.MaxLength = 14;
			this.tbStrikePrice2.Name = "tbStrikePrice2";
			this.tbStrikePrice2.Size = new System.Drawing.Size(49, 22);
			this.tbStrikePrice2.TabIndex = 269;
			this.tbStrikePrice2.Text = "0";
			//
			// tbFComym2
			//
			this.tbFComym2.Location = new System.Drawing.Point(337, 121);
			this.tbFComym2.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
			this.tbFComym2.MaxLength = 6;
			this.tbFComym2.Name = "tbFComym2";
			this.tbFComym2.Size = new System.Drawing.Size(57, 22);
			this.tbFComym2.TabIndex = 268;
			this.tbFComym2.Text = "201309";
			//
			// cbMleg
			//
			this.cbMleg.AutoSize = true;
			this.cbMleg.Location = new System.Drawing.Point(209, 123);
			this.cbMleg.Name = "cbMleg";
			this.cbMleg.Size = new System.Drawing.Size(60, 16);
			this.cbMleg.TabIndex = 263;
			this.cbMleg.Text = "複式單";
			this.cbMleg.UseVisualStyleBackColor = true;
			//
			// btnForder
			//
			this.btnForder.Location = new System.Drawing.Point(561, 115);
			this.btnForder.Name = "btnForder";
			this.btnForder.Size = new System.Drawing.Size(156, 32);
			this.btnForder.TabIndex = 262;
			this.btnForder.Text = "Order";
			this.btnForder.UseVisualStyleBackColor = true;
			this.btnForder.Click += new System.EventHandler(this.btnForder_Click);
			//
			// tbKeyIn
			//
			this.tbKeyIn.Location = new System.Drawing.Point(845, 79);
			this.tbKeyIn.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
			this.tbKeyIn.MaxLength = 7;
			this.tbKeyIn.Name = "tbKeyIn";
			this.tbKeyIn.Size = new System.Drawing.Size(89, 22);
			this.tbKeyIn.TabIndex = 258;
			//
			// label36
			//
			this.label36.AutoSize = true;
			this.label36.Location = new System.Drawing.Point(846, 64);
			this.label36.Name = "label36";
			this.label36.Size = new System.Drawing.Size(41, 12);
			this.label36.TabIndex = 257;
			this.label36.Text = "交易員";
			//
			// tbSubAccount
			//
			this.tbSubAccount.Location = new System.Drawing.Point(845, 39);
			this.tbSubAccount.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
			this.tbSubAccount.MaxLength = 7;
			this.tbSubAccount.Name = "tbSubAccount";
			this.tbSubAccount.Size = new System.Drawing.Size(83, 22);
			this.tbSubAccount.TabIndex = 255;
			//
			// label35
			//
			this.label35.AutoSize = true;
			this.label35.Location = new System.Drawing.Point(846, 24);
			this.label35.Name = "label35";
			this.label35.Size = new System.Drawing.Size(73, 12);
			this.label35.TabIndex = 254;
			this.label35.Text = "營業員(子帳)";
			//
			// gbMod
			//
			this.gbMod.Controls.Add(this.tbFFUTAccount);
			this.gbMod.Controls.Add(this.label33);
			this.gbMod.Controls.Add(this.label37);
			this.gbMod.Controls.Add(this.tbWEBID);
			this.gbMod.Controls.Add(this.tbFCM);
			this.gbMod.Controls.Add(this.label34);
			this.gbMod.Controls.Add(this.label38);
			this.gbMod.Controls.Add(this.tbTradeDate);
			this.gbMod.Controls.Add(this.label39);
			this.gbMod.Controls.Add(this.label40);
			this.gbMod.Controls.Add(this.tbOrgSEQ);
			this.gbMod.Controls.Add(this.tbOrgSource);
			this.gbMod.Controls.Add(this.label41);
			this.gbMod.Controls.Add(this.tbOrgOrdNo);
			this.gbMod.Location = new System.Drawing.Point(3, 146);
			this.gbMod.Name = "gbMod";
			this.gbMod.Size = new System.Drawing.Size(730, 58);
			this.gbMod.TabIndex = 252;
			this.gbMod.TabStop = false;
			this.gbMod.Text = "刪改單[原委託資訊]";
			//
			// tbFFUTAccount
			//
			this.tbFFUTAccount.Location = new System.Drawing.Point(514, 30);
			this.tbFFUTAccount.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
			this.tbFFUTAccount.MaxLength = 20;
			this.tbFFUTAccount.Name = "tbFFUTAccount";
			this.tbFFUTAccount.Size = new System.Drawing.Size(78, 22);
			this.tbFFUTAccount.TabIndex = 163;
			//
			// label33
			//
			this.label33.AutoSize = true;
			this.label33.Location = new System.Drawing.Point(512, 16);
			this.label33.Name = "label33";
			this.label33.Size = new System.Drawing.Size(149, 12);
			this.label33.TabIndex = 161;
			this.label33.Text = "上手帳號(FFUT_ACCOUNT)";
			//
			// label37
			//
			this.label37.AutoSize = true;
			this.label37.Font = new System.Drawing.Font("新細明體", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
			this.label37.ForeColor = System.Drawing.SystemColors.ActiveCaptionText;
			this.label37.Location = new System.Drawing.Point(10, 18);
			this.label37.Name = "label37";
			this.label37.Size = new System.Drawing.Size(74, 12);
			this.label37.TabIndex = 150;
			this.label37.Text = "平台(webid)";
			//
			// tbWEBID
			//
			this.tbWEBID.Location = new System.Drawing.Point(6, 33);
			this.tbWEBID.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
			this.tbWEBID.MaxLength = 16;
			this.tbWEBID.Name = "tbWEBID";
			this.tbWEBID.Size = new System.Drawing.Size(63, 22);
			this.tbWEBID.TabIndex = 151;
			//
			// tbFCM
			//
			this.tbFCM.Location = new System.Drawing.Point(410, 30);
			this.tbFCM.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
			this.tbFCM.MaxLength = 10;
			this.tbFCM.Name = "tbFCM";
			this.tbFCM.Size = new System.Drawing.Size(54, 22);
			this.tbFCM.TabIndex = 162;
			//
			// label34
			//
			this.label34.AutoSize = true;
			this.label34.Location = new System.Drawing.Point(408, 17);
			this.label34.Name = "label34";
			this.label34.Size = new System.Drawing.Size(85, 12);
			this.label34.TabIndex = 160;
			this.label34.Text = "上手券商(FCM)";
			//
			// label38
			//
			this.label38.AutoSize = true;
			this.label38.Font = new System.Drawing.Font("新細明體", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
			this.label38.Location = new System.Drawing.Point(321, 16);
			this.label38.Name = "label38";
			this.label38.Size = new System.Drawing.Size(57, 12);
			this.label38.TabIndex = 148;
			this.label38.Text = "交易日期";
			//
			// tbTradeDate
			//
			this.tbTradeDate.Location = new System.Drawing.Point(323, 32);
			this.tbTradeDate.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
			this.tbTradeDate.MaxLength = 10;
			this.tbTradeDate.Name = "tbTradeDate";
			this.tbTradeDate.Size = new System.Drawing.Size(83, 22);
			this.tbTradeDate.TabIndex = 149;
			//
			// label39
			//
			this.label39.AutoSize = true;
			this.label39.Location = new System.Drawing.Point(679, 15);
			this.label39.Name = "label39";
			this.label39.Size = new System.Drawing.Size(35, 12);
			this.label39.TabIndex = 146;
			this.label39.Text = "source";
			this.label39.Visible = false;
			//
			// label40
			//
			this.label40.AutoSize = true;
			this.label40.Font = new System.Drawing.Font("新細明體", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
			this.label40.Location = new System.Drawing.Point(88, 17);
			this.label40.Name = "label40";
			this.label40.Size = new System.Drawing.Size(93, 12);
			this.label40.TabIndex = 142;
			this.label40.Text = "網路單號(CNT)";
			//
			// tbOrgSEQ
			//
			this.tbOrgSEQ.Location = new System.Drawing.Point(75, 33);
			this.tbOrgSEQ.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
			this.tbOrgSEQ.MaxLength = 16;
			this.tbOrgSEQ.Name = "tbOrgSEQ";
			this.tbOrgSEQ.Size = new System.Drawing.Size(113, 22);
			this.tbOrgSEQ.TabIndex = 144;
			//
			// tbOrgSource
			//
			this.tbOrgSource.Location = new System.Drawing.Point(679, 30);
			this.tbOrgSource.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
			this.tbOrgSource.MaxLength = 16;
			this.tbOrgSource.Name = "tbOrgSource";
			this.tbOrgSource.Size = new System.Drawing.Size(45, 22);
			this.tbOrgSource.TabIndex = 147;
			this.tbOrgSource.Visible = false;
			//
			// label41
			//
			this.label41.AutoSize = true;
			this.label41.Font = new System.Drawing.Font("新細明體", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
			this.label41.Location = new System.Drawing.Point(194, 17);
			this.label41.Name = "label41";
			this.label41.Size = new System.Drawing.Size(138, 12);
			this.label41.TabIndex = 143;
			this.label41.Text = "上手委託書號(ORDNO)";
			//
			// tbOrgOrdNo
			//
			this.tbOrgOrdNo.Location = new System.Drawing.Point(194, 32);
			this.tbOrgOrdNo.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
			this.tbOrgOrdNo.MaxLength = 20;
			this.tbOrgOrdNo.Name = "tbOrgOrdNo";
			this.tbOrgOrdNo.Size = new System.Drawing.Size(103, 22);
			this.tbOrgOrdNo.TabIndex = 145;
			//
			// cbDayTrade
			//
			this.cbDayTrade.AutoSize = true;
			this.cbDayTrade.Location = new System.Drawing.Point(747, 83);
			this.cbDayTrade.Name = "cbDayTrade";
			this.cbDayTrade.Size = new System.Drawing.Size(72, 16);
			this.cbDayTrade.TabIndex = 251;
			this.cbDayTrade.Text = "當日沖銷";
			this.cbDayTrade.UseVisualStyleBackColor = true;
			//
			// label42
			//
			this.label42.AutoSize = true;
			this.label42.Location = new System.Drawing.Point(618, 64);
			this.label42.Name = "label42";
			this.label42.Size = new System.Drawing.Size(53, 12);
			this.label42.TabIndex = 250;
			this.label42.Text = "價格旗標";
			//
			// cbFFunc
			//
			this.cbFFunc.FormattingEnabled = true;
			this.cbFFunc.Items.AddRange(new object[] {
            "O.下單",
            "C.刪單",
            "M.改單"});
			this.cbFFunc.Location = new System.Drawing.Point(278, 39);
			this.cbFFunc.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
			this.cbFFunc.Name = "cbFFunc";
			this.cbFFunc.Size = new System.Drawing.Size(58, 20);
			this.cbFFunc.TabIndex = 249;
			this.cbFFunc.Text = "O.下單";
			//
			// cbPF
			//
			this.cbPF.FormattingEnabled = true;
			this.cbPF.Items.AddRange(new object[] {
            "1.市價",
            "2.限價",
            "3.停傊市價",
            "4.停損限價"});
			this.cbPF.Location = new System.Drawing.Point(609, 79);
			this.cbPF.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
			this.cbPF.Name = "cbPF";
			this.cbPF.Size = new System.Drawing.Size(76, 20);
			this.cbPF.TabIndex = 248;
			this.cbPF.Text = "2.限價";
			//
			// cbExchange
			//
			this.cbExchange.FormattingEnabled = true;
			this.cbExchange.Items.AddRange(new object[] {
            "CME_CBT:美國芝加哥期貨交易所",
            "CME:芝加哥商品交易所",
            "M_NYBOT:紐約期貨交易所",
            "NYMEX:紐約商業交易所",
            "EURONEXT:歐洲交易所",
            "SGX:新加坡期貨交易所",
            "TCE:東京工業交易所",
            "OSE:大阪證券交易所",
            "HKEX:香港交易所",
            "SFE:澳洲雪梨期貨交易所"});
			this.cbExchange.Location = new System.Drawing.Point(423, 37);
			this.cbExchange.Name = "cbExchange";
			this.cbExchange.Size = new System.Drawing.Size(182, 20);
			this.cbExchange.TabIndex = 247;
			this.cbExchange.Text = "SGX:新加坡期貨交易所";
			//
			// label43
			//
			this.label43.AutoSize = true;
			this.label43.Location = new System.Drawing.Point(694, 62);
			this.label43.Name = "label43";
			this.label43.Size = new System.Drawing.Size(53, 12);
			this.label43.TabIndex = 245;
			this.label43.Text = "停損價格";
			//
			// tbStopPrice
			//
			this.tbStopPrice.Location = new System.Drawing.Point(690, 77);
			this.tbStopPrice.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
			this.tbStopPrice.MaxLength = 14;
			this.tbStopPrice.Name = "tbStopPrice";
			this.tbStopPrice.Size = new System.Drawing.Size(49, 22);
			this.tbStopPrice.TabIndex = 246;
			this.tbStopPrice.Text = "0";
			//
			// cbFMarket
			//
			this.cbFMarket.FormattingEnabled = true;
			this.cbFMarket.Items.AddRange(new object[] {
            "F 期貨",
            "O 選擇權"});
			this.cbFMarket.Location = new System.Drawing.Point(337, 38);
			this.cbFMarket.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
			this.cbFMarket.Name = "cbFMarket";
			this.cbFMarket.Size = new System.Drawing.Size(83, 20);
			this.cbFMarket.TabIndex = 244;
			this.cbFMarket.Text = "F 期貨";
			//
			// label44
			//
			this.label44.AutoSize = true;
			this.label44.Location = new System.Drawing.Point(336, 20);
			this.label44.Name = "label44";
			this.label44.Size = new System.Drawing.Size(41, 12);
			this.label44.TabIndex = 243;
			this.label44.Text = "商品別";
			//
			// tbQty
			//
			this.tbQty.Location = new System.Drawing.Point(550, 78);
			this.tbQty.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
			this.tbQty.MaxLength = 4;
			this.tbQty.Name = "tbQty";
			this.tbQty.Size = new System.Drawing.Size(50, 22);
			this.tbQty.TabIndex = 234;
			this.tbQty.Text = "1";
			//
			// tbBS
			//
			this.tbBS.Location = new System.Drawing.Point(438, 79);
			this.tbBS.MaxLength = 1;
			this.tbBS.Name = "tbBS";
			this.tbBS.Size = new System.Drawing.Size(45, 22);
			this.tbBS.TabIndex = 242;
			this.tbBS.Text = "B";
			//
			// label45
			//
			this.label45.AutoSize = true;
			this.label45.Location = new System.Drawing.Point(426, 20);
			this.label45.Name = "label45";
			this.label45.Size = new System.Drawing.Size(169, 12);
			this.label45.TabIndex = 218;
			this.label45.Text = "交易所(可自行輸入交易所代碼)";
			//
			// tbFCP
			//
			this.tbFCP.Location = new System.Drawing.Point(393, 79);
			this.tbFCP.MaxLength = 1;
			this.tbFCP.Name = "tbFCP";
			this.tbFCP.Size = new System.Drawing.Size(39, 22);
			this.tbFCP.TabIndex = 241;
			this.tbFCP.Text = "F";
			//
			// label46
			//
			this.label46.AutoSize = true;
			this.label46.Location = new System.Drawing.Point(446, 65);
			this.label46.Name = "label46";
			this.label46.Size = new System.Drawing.Size(41, 12);
			this.label46.TabIndex = 219;
			this.label46.Text = "買賣別";
			//
			// tbFIdno
			//
			this.tbFIdno.Location = new System.Drawing.Point(172, 37);
			this.tbFIdno.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
			this.tbFIdno.MaxLength = 10;
			this.tbFIdno.Name = "tbFIdno";
			this.tbFIdno.Size = new System.Drawing.Size(98, 22);
			this.tbFIdno.TabIndex = 240;
			//
			// label47
			//
			this.label47.AutoSize = true;
			this.label47.Location = new System.Drawing.Point(617, 20);
			this.label47.Name = "label47";
			this.label47.Size = new System.Drawing.Size(53, 12);
			this.label47.TabIndex = 220;
			this.label47.Text = "商品代碼";
			//
			// tbFAccount
			//
			this.tbFAccount.Location = new System.Drawing.Point(87, 39);
			this.tbFAccount.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
			this.tbFAccount.MaxLength = 7;
			this.tbFAccount.Name = "tbFAccount";
			this.tbFAccount.Size = new System.Drawing.Size(78, 22);
			this.tbFAccount.TabIndex = 239;
			//
			// label48
			//
			this.label48.AutoSize = true;
			this.label48.Location = new System.Drawing.Point(279, 65);
			this.label48.Name = "label48";
			this.label48.Size = new System.Drawing.Size(53, 12);
			this.label48.TabIndex = 221;
			this.label48.Text = "商品月份";
			//
			// tbFBrokerID
			//
			this.tbFBrokerID.Location = new System.Drawing.Point(24, 39);
			this.tbFBrokerID.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
			this.tbFBrokerID.MaxLength = 7;
			this.tbFBrokerID.Name = "tbFBrokerID";
			this.tbFBrokerID.Size = new System.Drawing.Size(54, 22);
			this.tbFBrokerID.TabIndex = 238;
			//
			// label49
			//
			this.label49.AutoSize = true;
			this.label49.Location = new System.Drawing.Point(342, 65);
			this.label49.Name = "label49";
			this.label49.Size = new System.Drawing.Size(41, 12);
			this.label49.TabIndex = 222;
			this.label49.Text = "履約價";
			//
			// cbFOpen
			//
			this.cbFOpen.FormattingEnabled = true;
			this.cbFOpen.Items.AddRange(new object[] {
            "O 新倉",
            "C 平倉",
            "A 自動"});
			this.cbFOpen.Location = new System.Drawing.Point(746, 37);
			this.cbFOpen.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
			this.cbFOpen.Name = "cbFOpen";
			this.cbFOpen.Size = new System.Drawing.Size(63, 20);
			this.cbFOpen.TabIndex = 237;
			this.cbFOpen.Text = "O 新倉";
			//
			// label50
			//
			this.label50.AutoSize = true;
			this.label50.Location = new System.Drawing.Point(395, 65);
			this.label50.Name = "label50";
			this.label50.Size = new System.Drawing.Size(41, 12);
			this.label50.TabIndex = 223;
			this.label50.Text = "買賣權";
			//
			// cbFROD
			//
			this.cbFROD.FormattingEnabled = true;
			this.cbFROD.Items.AddRange(new object[] {
            "FOK",
            "IOC",
            "ROD",
            "GTC"});
			this.cbFROD.Location = new System.Drawing.Point(683, 39);
			this.cbFROD.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
			this.cbFROD.Name = "cbFROD";
			this.cbFROD.Size = new System.Drawing.Size(58, 20);
			this.cbFROD.TabIndex = 236;
			this.cbFROD.Text = "ROD";
			//
			// label51
			//
			this.label51.AutoSize = true;
			this.label51.Location = new System.Drawing.Point(554, 66);
			this.label51.Name = "label51";
			this.label51.Size = new System.Drawing.Size(53, 12);
			this.label51.TabIndex = 224;
			this.label51.Text = "委託口數";
			//
			// tbFPrice
			//
			this.tbFPrice.Location = new System.Drawing.Point(489, 79);
			this.tbFPrice.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
			this.tbFPrice.MaxLength = 14;
			this.tbFPrice.Name = "tbFPrice";
			this.tbFPrice.Size = new System.Drawing.Size(55, 22);
			this.tbFPrice.TabIndex = 235;
			this.tbFPrice.Text = "125";
			//
			// label52
			//
			this.label52.AutoSize = true;
			this.label52.Location = new System.Drawing.Point(495, 66);
			this.label52.Name = "label52";
			this.label52.Size = new System.Drawing.Size(53, 12);
			this.label52.TabIndex = 225;
			this.label52.Text = "委託價格";
			//
			// label53
			//
			this.label53.AutoSize = true;
			this.label53.Location = new System.Drawing.Point(680, 24);
			this.label53.Name = "label53";
			this.label53.Size = new System.Drawing.Size(53, 12);
			this.label53.TabIndex = 226;
			this.label53.Text = "委託條件";
			//
			// tbStrikePrice
			//
			this.tbStrikePrice.Location = new System.Drawing.Point(338, 79);
			this.tbStrikePrice.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
			this.tbStrikePrice.MaxLength = 14;
			this.tbStrikePrice.Name = "tbStrikePrice";
			this.tbStrikePrice.Size = new System.Drawing.Size(49, 22);
			this.tbStrikePrice.TabIndex = 233;
			this.tbStrikePrice.Text = "0";
			//
			// label54
			//
			this.label54.AutoSize = true;
			this.label54.Location = new System.Drawing.Point(744, 22);
			this.label54.Name = "label54";
			this.label54.Size = new System.Drawing.Size(44, 12);
			this.label54.TabIndex = 227;
			this.label54.Text = "新/平倉";
			//
			// tbFComym
			//
			this.tbFComym.Location = new System.Drawing.Point(275, 79);
			this.tbFComym.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
			this.tbFComym.MaxLength = 6;
			this.tbFComym.Name = "tbFComym";
			this.tbFComym.Size = new System.Drawing.Size(57, 22);
			this.tbFComym.TabIndex = 232;
			this.tbFComym.Text = "201810";
			//
			// label55
			//
			this.label55.AutoSize = true;
			this.label55.Location = new System.Drawing.Point(23, 24);
			this.label55.Name = "label55";
			this.label55.Size = new System.Drawing.Size(29, 12);
			this.label55.TabIndex = 228;
			this.label55.Text = "公司";
			//
			// tbFSymbol
			//
			this.tbFSymbol.Location = new System.Drawing.Point(616, 35);
			this.tbFSymbol.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
			this.tbFSymbol.MaxLength = 30;
			this.tbFSymbol.Name = "tbFSymbol";
			this.tbFSymbol.Size = new System.Drawing.Size(59, 22);
			this.tbFSymbol.TabIndex = 231;
			this.tbFSymbol.Text = "TW";
			//
			// label56
			//
			this.label56.AutoSize = true;
			this.label56.Location = new System.Drawing.Point(91, 24);
			this.label56.Name = "label56";
			this.label56.Size = new System.Drawing.Size(53, 12);
			this.label56.TabIndex = 229;
			this.label56.Text = "客戶帳號";
			//
			// label57
			//
			this.label57.AutoSize = true;
			this.label57.Location = new System.Drawing.Point(172, 22);
			this.label57.Name = "label57";
			this.label57.Size = new System.Drawing.Size(41, 12);
			this.label57.TabIndex = 230;
			this.label57.Text = "登入ID";
			//
			// tpReport
			//
			this.tpReport.Controls.Add(this.gbTXMX);
			this.tpReport.Controls.Add(this.groupBox11);
			this.tpReport.Controls.Add(this.groupBox10);
			this.tpReport.Controls.Add(this.label74);
			this.tpReport.Controls.Add(this.btn1626);
			this.tpReport.Controls.Add(this.txtGroup);
			this.tpReport.Controls.Add(this.cbMK);
			this.tpReport.Controls.Add(this.btn1624);
			this.tpReport.Controls.Add(this.btn1614);
			this.tpReport.Controls.Add(this.txtCP_T);
			this.tpReport.Controls.Add(this.label72);
			this.tpReport.Controls.Add(this.txtComYM_T);
			this.tpReport.Controls.Add(this.txtAcct);
			this.tpReport.Controls.Add(this.btn1618);
			this.tpReport.Controls.Add(this.tbExchange);
			this.tpReport.Controls.Add(this.label69);
			this.tpReport.Controls.Add(this.label62);
			this.tpReport.Controls.Add(this.btn1616);
			this.tpReport.Controls.Add(this.label16);
			this.tpReport.Controls.Add(this.txtComid_T);
			this.tpReport.Controls.Add(this.txtBrkid);
			this.tpReport.Controls.Add(this.label63);
			this.tpReport.Controls.Add(this.txtStrikePrice_T);
			this.tpReport.Controls.Add(this.label68);
			this.tpReport.Controls.Add(this.label61);
			this.tpReport.Controls.Add(this.label60);
			this.tpReport.Controls.Add(this.label67);
			this.tpReport.Controls.Add(this.txtTrader);
			this.tpReport.Location = new System.Drawing.Point(4, 22);
			this.tpReport.Name = "tpReport";
			this.tpReport.Size = new System.Drawing.Size(1289, 216);
			this.tpReport.TabIndex = 3;
			this.tpReport.Text = "帳務查詢";
			this.tpReport.UseVisualStyleBackColor = true;
			//
			// gbTXMX
			//
			this.gbTXMX.BackColor = System.Drawing.Color.Transparent;
			this.gbTXMX.Controls.Add(this.btnReciprocate);
			this.gbTXMX.Controls.Add(this.tbTXQty);
			this.gbTXMX.Controls.Add(this.label114);
			this.gbTXMX.Controls.Add(this.tbTXBS);
			this.gbTXMX.Controls.Add(this.label113);
			this.gbTXMX.Controls.Add(this.tbTXBrk);
			this.gbTXMX.Controls.Add(this.tbTXYM);
			this.gbTXMX.Controls.Add(this.label112);
			this.gbTXMX.Controls.Add(this.label110);
			this.gbTXMX.Controls.Add(this.tbTXAcct);
			this.gbTXMX.Controls.Add(this.label111);
			this.gbTXMX.Font = new System.Drawing.Font("新細明體", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
			this.gbTXMX.Location = new System.Drawing.Point(655, 6);
			this.gbTXMX.Name = "gbTXMX";
			this.gbTXMX.Size = new System.Drawing.Size(600, 58);
			this.gbTXMX.TabIndex = 153;
			this.gbTXMX.TabStop = false;
			this.gbTXMX.Text = "大小台互抵(2018.12 New)";
			//
			// btnReciprocate
			//
			this.btnReciprocate.BackColor = System.Drawing.Color.RoyalBlue;
			this.btnReciprocate.FlatAppearance.BorderColor = System.Drawing.Color.Navy;
			this.btnReciprocate.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.btnReciprocate.ForeColor = System.Drawing.Color.White;
			this.btnReciprocate.Location = new System.Drawing.Point(432, 25);
			this.btnReciprocate.Name = "btnReciprocate";
			this.btnReciprocate.Size = new System.Drawing.Size(133, 28);
			this.btnReciprocate.TabIndex = 157;
			this.btnReciprocate.Text = "大小台互抵(1647)";
			this.btnReciprocate.UseVisualStyleBackColor = false;
			this.btnReciprocate.Click += new System.EventHandler(this.btnReciprocate_Click);
			//
			// tbTXQty
			//
			this.tbTXQty.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.tbTXQty.Location = new System.Drawing.Point(256, 31);
			this.tbTXQty.MaxLength = 6;
			this.tbTXQty.Name = "tbTXQty";
			this.tbTXQty.Size = new System.Drawing.Size(80, 22);
			this.tbTXQty.TabIndex = 155;
			//
			// label114
			//
			this.label114.AutoSize = true;
			this.label114.ForeColor = System.Drawing.Color.Gray;
			this.label114.Location = new System.Drawing.Point(257, 16);
			this.label114.Name = "label114";
			this.label114.Size = new System.Drawing.Size(83, 12);
			this.label114.TabIndex = 156;
			this.label114.Text = "大台抵消口數";
			//
			// tbTXBS
			//
			this.tbTXBS.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.tbTXBS.Location = new System.Drawing.Point(342, 31);
			this.tbTXBS.MaxLength = 6;
			this.tbTXBS.Name = "tbTXBS";
			this.tbTXBS.Size = new System.Drawing.Size(38, 22);
			this.tbTXBS.TabIndex = 153;
			this.tbTXBS.Text = "B";
			//
			// label113
			//
			this.label113.AutoSize = true;
			this.label113.ForeColor = System.Drawing.Color.Gray;
			this.label113.Location = new System.Drawing.Point(341, 17);
			this.label113.Name = "label113";
			this.label113.Size = new System.Drawing.Size(74, 12);
			this.label113.TabIndex = 154;
			this.label113.Text = "買賣別(B/S)";
			//
			// tbTXBrk
			//
			this.tbTXBrk.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.tbTXBrk.Location = new System.Drawing.Point(17, 33);
			this.tbTXBrk.MaxLength = 7;
			this.tbTXBrk.Name = "tbTXBrk";
			this.tbTXBrk.Size = new System.Drawing.Size(65, 22);
			this.tbTXBrk.TabIndex = 147;
			//
			// tbTXYM
			//
			this.tbTXYM.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.tbTXYM.Location = new System.Drawing.Point(173, 32);
			this.tbTXYM.MaxLength = 6;
			this.tbTXYM.Name = "tbTXYM";
			this.tbTXYM.Size = new System.Drawing.Size(80, 22);
			this.tbTXYM.TabIndex = 151;
			//
			// label112
			//
			this.label112.AutoSize = true;
			this.label112.ForeColor = System.Drawing.Color.Gray;
			this.label112.Location = new System.Drawing.Point(18, 18);
			this.label112.Name = "label112";
			this.label112.Size = new System.Drawing.Size(31, 12);
			this.label112.TabIndex = 149;
			this.label112.Text = "公司";
			//
			// label110
			//
			this.label110.AutoSize = true;
			this.label110.ForeColor = System.Drawing.Color.Gray;
			this.label110.Location = new System.Drawing.Point(171, 16);
			this.label110.Name = "label110";
			this.label110.Size = new System.Drawing.Size(57, 12);
			this.label110.TabIndex = 152;
			this.label110.Text = "抵消年月";
			//
			// tbTXAcct
			//
			this.tbTXAcct.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.tbTXAcct.Location = new System.Drawing.Point(89, 33);
			this.tbTXAcct.MaxLength = 7;
			this.tbTXAcct.Name = "tbTXAcct";
			this.tbTXAcct.Size = new System.Drawing.Size(80, 22);
			this.tbTXAcct.TabIndex = 148;
			//
			// label111
			//
			this.label111.AutoSize = true;
			this.label111.ForeColor = System.Drawing.Color.Gray;
			this.label111.Location = new System.Drawing.Point(87, 18);
			this.label111.Name = "label111";
			this.label111.Size = new System.Drawing.Size(31, 12);
			this.label111.TabIndex = 150;
			this.label111.Text = "帳號";
			//
			// groupBox11
			//
			this.groupBox11.Controls.Add(this.btnCoverH);
			this.groupBox11.Controls.Add(this.label101);
			this.groupBox11.Controls.Add(this.tbcdateb);
			this.groupBox11.Controls.Add(this.tbcdatee);
			this.groupBox11.Location = new System.Drawing.Point(29, 165);
			this.groupBox11.Name = "groupBox11";
			this.groupBox11.Size = new System.Drawing.Size(454, 41);
			this.groupBox11.TabIndex = 146;
			this.groupBox11.TabStop = false;
			this.groupBox11.Text = "平倉明細歷史查詢(第一列之公司帳號亦為查詢條件)";
			//
			// btnCoverH
			//
			this.btnCoverH.BackColor = System.Drawing.Color.RoyalBlue;
			this.btnCoverH.FlatAppearance.BorderColor = System.Drawing.Color.Navy;
			this.btnCoverH.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.btnCoverH.ForeColor = System.Drawing.Color.White;
			this.btnCoverH.Location = new System.Drawing.Point(282, 9);
			this.btnCoverH.Name = "btnCoverH";
			this.btnCoverH.Size = new System.Drawing.Size(155, 28);
			this.btnCoverH.TabIndex = 145;
			this.btnCoverH.Text = "平倉明細歷史查詢(1645)";
			this.btnCoverH.UseVisualStyleBackColor = false;
			this.btnCoverH.Click += new System.EventHandler(this.btnCoverH_Click);
			//
			// label101
			//
			this.label101.AutoSize = true;
			this.label101.ForeColor = System.Drawing.Color.Gray;
			this.label101.Location = new System.Drawing.Point(11, 18);
			this.label101.Name = "label101";
			this.label101.Size = new System.Drawing.Size(53, 12);
			this.label101.TabIndex = 135;
			this.label101.Text = "查詢日起";
			//
			// tbcdateb
			//
			this.tbcdateb.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.tbcdateb.Location = new System.Drawing.Point(70, 12);
			this.tbcdateb.MaxLength = 8;
			this.tbcdateb.Name = "tbcdateb";
			this.tbcdateb.Size = new System.Drawing.Size(80, 22);
			this.tbcdateb.TabIndex = 134;
			this.tbcdateb.Text = "20170201";
			//
			// tbcdatee
			//
			this.tbcdatee.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.tbcdatee.Location = new System.Drawing.Point(156, 12);
			this.tbcdatee.MaxLength = 8;
			this.tbcdatee.Name = "tbcdatee";
			this.tbcdatee.Size = new System.Drawing.Size(80, 22);
			this.tbcdatee.TabIndex = 136;
			this.tbcdatee.Text = "20170215";
			//
			// groupBox10
			//
			this.groupBox10.Controls.Add(this.btnStrikeData);
			this.groupBox10.Controls.Add(this.tbscomid);
			this.groupBox10.Controls.Add(this.label100);
			this.groupBox10.Controls.Add(this.cbStrikeType);
			this.groupBox10.Controls.Add(this.label95);
			this.groupBox10.Controls.Add(this.tbsdateb);
			this.groupBox10.Controls.Add(this.label96);
			this.groupBox10.Controls.Add(this.label98);
			this.groupBox10.Controls.Add(this.tbsdatee);
			this.groupBox10.Controls.Add(this.label97);
			this.groupBox10.Controls.Add(this.tbsexch);
			this.groupBox10.Location = new System.Drawing.Point(24, 101);
			this.groupBox10.Name = "groupBox10";
			this.groupBox10.Size = new System.Drawing.Size(730, 60);
			this.groupBox10.TabIndex = 145;
			this.groupBox10.TabStop = false;
			this.groupBox10.Text = "到期&無效履約查詢(第一列之公司帳號亦為查詢條件)";
			//
			// btnStrikeData
			//
			this.btnStrikeData.BackColor = System.Drawing.Color.RoyalBlue;
			this.btnStrikeData.FlatAppearance.BorderColor = System.Drawing.Color.Navy;
			this.btnStrikeData.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.btnStrikeData.ForeColor = System.Drawing.Color.White;
			this.btnStrikeData.Location = new System.Drawing.Point(418, 23);
			this.btnStrikeData.Name = "btnStrikeData";
			this.btnStrikeData.Size = new System.Drawing.Size(214, 28);
			this.btnStrikeData.TabIndex = 145;
			this.btnStrikeData.Text = "到期 / 無效履約查詢(1643)";
			this.btnStrikeData.UseVisualStyleBackColor = false;
			this.btnStrikeData.Click += new System.EventHandler(this.btnStrikeData_Click);
			//
			// tbscomid
			//
			this.tbscomid.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.tbscomid.Location = new System.Drawing.Point(347, 32);
			this.tbscomid.MaxLength = 10;
			this.tbscomid.Name = "tbscomid";
			this.tbscomid.Size = new System.Drawing.Size(65, 22);
			this.tbscomid.TabIndex = 140;
			//
			// label100
			//
			this.label100.AutoSize = true;
			this.label100.ForeColor = System.Drawing.Color.Gray;
			this.label100.Location = new System.Drawing.Point(11, 17);
			this.label100.Name = "label100";
			this.label100.Size = new System.Drawing.Size(53, 12);
			this.label100.TabIndex = 144;
			this.label100.Text = "查詢類別";
			//
			// cbStrikeType
			//
			this.cbStrikeType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest;
			this.cbStrikeType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList;
			this.cbStrikeType.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.cbStrikeType.ForeColor = System.Drawing.Color.Gray;
			this.cbStrikeType.FormattingEnabled = true;
			this.cbStrikeType.Items.AddRange(new object[] {
            "到期履約",
            "無效履約"});
			this.cbStrikeType.Location = new System.Drawing.Point(13, 32);
			this.cbStrikeType.Name = "cbStrikeType";
			this.cbStrikeType.Size = new System.Drawing.Size(73, 22);
			this.cbStrikeType.TabIndex = 133;
			this.cbStrikeType.Text = "到期履約";
			//
			// label95
			//
			this.label95.AutoSize = true;
			this.label95.ForeColor = System.Drawing.Color.Gray;
			this.label95.Location = new System.Drawing.Point(88, 17);
			this.label95.Name = "label95";
			this.label95.Size = new System.Drawing.Size(53, 12);
			this.label95.TabIndex = 135;
			this.label95.Text = "查詢日起";
			//
			// tbsdateb
			//
			this.tbsdateb.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.tbsdateb.Location = new System.Drawing.Point(90, 32);
			this.tbsdateb.MaxLength = 8;
			this.tbsdateb.Name = "tbsdateb";
			this.tbsdateb.Size = new System.Drawing.Size(80, 22);
			this.tbsdateb.TabIndex = 134;
			this.tbsdateb.Text = "20170214";
			//
			// label96
			//
			this.label96.AutoSize = true;
			this.label96.ForeColor = System.Drawing.Color.Gray;
			this.label96.Location = new System.Drawing.Point(174, 17);
			this.label96.Name = "label96";
			this.label96.Size = new System.Drawing.Size(53, 12);
			this.label96.TabIndex = 137;
			this.label96.Text = "查詢日迄";
			//
			// label98
			//
			this.label98.AutoSize = true;
			this.label98.ForeColor = System.Drawing.Color.Gray;
			this.label98.Location = new System.Drawing.Point(347, 17);
			this.label98.Name = "label98";
			this.label98.Size = new System.Drawing.Size(53, 12);
			this.label98.TabIndex = 141;
			this.label98.Text = "商品代碼";
			//
			// tbsdatee
			//
			this.tbsdatee.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.tbsdatee.Location = new System.Drawing.Point(176, 32);
			this.tbsdatee.MaxLength = 8;
			this.tbsdatee.Name = "tbsdatee";
			this.tbsdatee.Size = new System.Drawing.Size(80, 22);
			this.tbsdatee.TabIndex = 136;
			this.tbsdatee.Text = "20170214";
			//
			// label97
			//
			this.label97.AutoSize = true;
			this.label97.ForeColor = System.Drawing.Color.Gray;
			this.label97.Location = new System.Drawing.Point(266, 16);
			this.label97.Name = "label97";
			this.label97.Size = new System.Drawing.Size(51, 12);
			this.label97.TabIndex = 139;
			this.label97.Text = "Exchange";
			//
			// tbsexch
			//
			this.tbsexch.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.tbsexch.Location = new System.Drawing.Point(261, 32);
			this.tbsexch.MaxLength = 6;
			this.tbsexch.Name = "tbsexch";
			this.tbsexch.Size = new System.Drawing.Size(80, 22);
			this.tbsexch.TabIndex = 138;
			//
			// label74
			//
			this.label74.AutoSize = true;
			this.label74.ForeColor = System.Drawing.Color.Gray;
			this.label74.Location = new System.Drawing.Point(263, 6);
			this.label74.Name = "label74";
			this.label74.Size = new System.Drawing.Size(59, 12);
			this.label74.TabIndex = 132;
			this.label74.Text = "分帳Group";
			//
			// btn1626
			//
			this.btn1626.BackColor = System.Drawing.Color.RoyalBlue;
			this.btn1626.FlatAppearance.BorderColor = System.Drawing.Color.Navy;
			this.btn1626.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.btn1626.ForeColor = System.Drawing.Color.White;
			this.btn1626.Location = new System.Drawing.Point(633, 67);
			this.btn1626.Name = "btn1626";
			this.btn1626.Size = new System.Drawing.Size(107, 28);
			this.btn1626.TabIndex = 119;
			this.btn1626.Text = "分帳權益數(1626)";
			this.btn1626.UseVisualStyleBackColor = false;
			this.btn1626.Click += new System.EventHandler(this.btn1626_Click);
			//
			// txtGroup
			//
			this.txtGroup.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtGroup.Location = new System.Drawing.Point(260, 21);
			this.txtGroup.Name = "txtGroup";
			this.txtGroup.Size = new System.Drawing.Size(68, 22);
			this.txtGroup.TabIndex = 131;
			//
			// cbMK
			//
			this.cbMK.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest;
			this.cbMK.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList;
			this.cbMK.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.cbMK.ForeColor = System.Drawing.Color.Gray;
			this.cbMK.FormattingEnabled = true;
			this.cbMK.Items.AddRange(new object[] {
            "國內",
            "國外"});
			this.cbMK.Location = new System.Drawing.Point(24, 21);
			this.cbMK.Name = "cbMK";
			this.cbMK.Size = new System.Drawing.Size(73, 22);
			this.cbMK.TabIndex = 108;
			//
			// btn1624
			//
			this.btn1624.BackColor = System.Drawing.Color.RoyalBlue;
			this.btn1624.FlatAppearance.BorderColor = System.Drawing.Color.Navy;
			this.btn1624.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.btn1624.ForeColor = System.Drawing.Color.White;
			this.btn1624.Location = new System.Drawing.Point(514, 67);
			this.btn1624.Name = "btn1624";
			this.btn1624.Size = new System.Drawing.Size(119, 28);
			this.btn1624.TabIndex = 130;
			this.btn1624.Text = "分帳平倉明細(1624)";
			this.btn1624.UseVisualStyleBackColor = false;
			this.btn1624.Click += new System.EventHandler(this.btn1624_Click);
			//
			// btn1614
			//
			this.btn1614.BackColor = System.Drawing.Color.RoyalBlue;
			this.btn1614.FlatAppearance.BorderColor = System.Drawing.Color.Navy;
			this.btn1614.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.btn1614.ForeColor = System.Drawing.Color.White;
			this.btn1614.Location = new System.Drawing.Point(417, 68);
			this.btn1614.Name = "btn1614";
			this.btn1614.Size = new System.Drawing.Size(95, 28);
			this.btn1614.TabIndex = 112;
			this.btn1614.Text = "分帳平倉(1614)";
			this.btn1614.UseVisualStyleBackColor = false;
			this.btn1614.Click += new System.EventHandler(this.btn1614_Click);
			//
			// txtCP_T
			//
			this.txtCP_T.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtCP_T.Location = new System.Drawing.Point(250, 74);
			this.txtCP_T.MaxLength = 1;
			this.txtCP_T.Name = "txtCP_T";
			this.txtCP_T.Size = new System.Drawing.Size(80, 22);
			this.txtCP_T.TabIndex = 125;
			//
			// label72
			//
			this.label72.AutoSize = true;
			this.label72.ForeColor = System.Drawing.Color.Gray;
			this.label72.Location = new System.Drawing.Point(336, 57);
			this.label72.Name = "label72";
			this.label72.Size = new System.Drawing.Size(51, 12);
			this.label72.TabIndex = 129;
			this.label72.Text = "Exchange";
			//
			// txtComYM_T
			//
			this.txtComYM_T.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtComYM_T.Location = new System.Drawing.Point(95, 75);
			this.txtComYM_T.MaxLength = 6;
			this.txtComYM_T.Name = "txtComYM_T";
			this.txtComYM_T.Size = new System.Drawing.Size(80, 22);
			this.txtComYM_T.TabIndex = 121;
			//
			// txtAcct
			//
			this.txtAcct.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtAcct.Location = new System.Drawing.Point(178, 21);
			this.txtAcct.MaxLength = 7;
			this.txtAcct.Name = "txtAcct";
			this.txtAcct.Size = new System.Drawing.Size(80, 22);
			this.txtAcct.TabIndex = 110;
			this.txtAcct.Text = "8298230";
			//
			// btn1618
			//
			this.btn1618.BackColor = System.Drawing.Color.RoyalBlue;
			this.btn1618.FlatAppearance.BorderColor = System.Drawing.Color.Navy;
			this.btn1618.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.btn1618.ForeColor = System.Drawing.Color.White;
			this.btn1618.Location = new System.Drawing.Point(526, 18);
			this.btn1618.Name = "btn1618";
			this.btn1618.Size = new System.Drawing.Size(119, 28);
			this.btn1618.TabIndex = 118;
			this.btn1618.Text = "分帳庫存明細(1618)";
			this.btn1618.UseVisualStyleBackColor = false;
			this.btn1618.Click += new System.EventHandler(this.btn1618_Click);
			//
			// tbExchange
			//
			this.tbExchange.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.tbExchange.Location = new System.Drawing.Point(331, 73);
			this.tbExchange.MaxLength = 6;
			this.tbExchange.Name = "tbExchange";
			this.tbExchange.Size = new System.Drawing.Size(80, 22);
			this.tbExchange.TabIndex = 128;
			//
			// label69
			//
			this.label69.AutoSize = true;
			this.label69.ForeColor = System.Drawing.Color.Gray;
			this.label69.Location = new System.Drawing.Point(93, 60);
			this.label69.Name = "label69";
			this.label69.Size = new System.Drawing.Size(53, 12);
			this.label69.TabIndex = 123;
			this.label69.Text = "商品年月";
			//
			// label62
			//
			this.label62.AutoSize = true;
			this.label62.ForeColor = System.Drawing.Color.Gray;
			this.label62.Location = new System.Drawing.Point(176, 6);
			this.label62.Name = "label62";
			this.label62.Size = new System.Drawing.Size(29, 12);
			this.label62.TabIndex = 114;
			this.label62.Text = "帳號";
			//
			// btn1616
			//
			this.btn1616.BackColor = System.Drawing.Color.RoyalBlue;
			this.btn1616.FlatAppearance.BorderColor = System.Drawing.Color.Navy;
			this.btn1616.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.btn1616.ForeColor = System.Drawing.Color.White;
			this.btn1616.Location = new System.Drawing.Point(406, 18);
			this.btn1616.Name = "btn1616";
			this.btn1616.Size = new System.Drawing.Size(119, 28);
			this.btn1616.TabIndex = 117;
			this.btn1616.Text = "分帳庫存彙總(1616)";
			this.btn1616.UseVisualStyleBackColor = false;
			this.btn1616.Click += new System.EventHandler(this.btn1616_Click);
			//
			// label16
			//
			this.label16.AutoSize = true;
			this.label16.ForeColor = System.Drawing.Color.Gray;
			this.label16.Location = new System.Drawing.Point(182, 59);
			this.label16.Name = "label16";
			this.label16.Size = new System.Drawing.Size(41, 12);
			this.label16.TabIndex = 126;
			this.label16.Text = "履約價";
			//
			// txtComid_T
			//
			this.txtComid_T.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtComid_T.Location = new System.Drawing.Point(24, 75);
			this.txtComid_T.MaxLength = 10;
			this.txtComid_T.Name = "txtComid_T";
			this.txtComid_T.Size = new System.Drawing.Size(65, 22);
			this.txtComid_T.TabIndex = 120;
			//
			// txtBrkid
			//
			this.txtBrkid.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtBrkid.Location = new System.Drawing.Point(106, 21);
			this.txtBrkid.MaxLength = 7;
			this.txtBrkid.Name = "txtBrkid";
			this.txtBrkid.Size = new System.Drawing.Size(65, 22);
			this.txtBrkid.TabIndex = 109;
			this.txtBrkid.Text = "F004000";
			//
			// label63
			//
			this.label63.AutoSize = true;
			this.label63.ForeColor = System.Drawing.Color.Gray;
			this.label63.Location = new System.Drawing.Point(35, 6);
			this.label63.Name = "label63";
			this.label63.Size = new System.Drawing.Size(41, 12);
			this.label63.TabIndex = 116;
			this.label63.Text = "市場別";
			//
			// txtStrikePrice_T
			//
			this.txtStrikePrice_T.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtStrikePrice_T.Location = new System.Drawing.Point(178, 74);
			this.txtStrikePrice_T.MaxLength = 7;
			this.txtStrikePrice_T.Name = "txtStrikePrice_T";
			this.txtStrikePrice_T.Size = new System.Drawing.Size(65, 22);
			this.txtStrikePrice_T.TabIndex = 124;
			//
			// label68
			//
			this.label68.AutoSize = true;
			this.label68.ForeColor = System.Drawing.Color.Gray;
			this.label68.Location = new System.Drawing.Point(24, 60);
			this.label68.Name = "label68";
			this.label68.Size = new System.Drawing.Size(53, 12);
			this.label68.TabIndex = 122;
			this.label68.Text = "商品代碼";
			//
			// label61
			//
			this.label61.AutoSize = true;
			this.label61.ForeColor = System.Drawing.Color.Gray;
			this.label61.Location = new System.Drawing.Point(107, 6);
			this.label61.Name = "label61";
			this.label61.Size = new System.Drawing.Size(29, 12);
			this.label61.TabIndex = 113;
			this.label61.Text = "公司";
			//
			// label60
			//
			this.label60.AutoSize = true;
			this.label60.ForeColor = System.Drawing.Color.Gray;
			this.label60.Location = new System.Drawing.Point(335, 6);
			this.label60.Name = "label60";
			this.label60.Size = new System.Drawing.Size(65, 12);
			this.label60.TabIndex = 115;
			this.label60.Text = "分帳交易員";
			//
			// label67
			//
			this.label67.AutoSize = true;
			this.label67.ForeColor = System.Drawing.Color.Gray;
			this.label67.Location = new System.Drawing.Point(253, 59);
			this.label67.Name = "label67";
			this.label67.Size = new System.Drawing.Size(66, 12);
			this.label67.TabIndex = 127;
			this.label67.Text = "買賣權(C/P)";
			//
			// txtTrader
			//
			this.txtTrader.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtTrader.Location = new System.Drawing.Point(333, 21);
			this.txtTrader.Name = "txtTrader";
			this.txtTrader.Size = new System.Drawing.Size(68, 22);
			this.txtTrader.TabIndex = 111;
			//
			// btnAcctList
			//
			this.btnAcctList.Controls.Add(this.groupBox12);
			this.btnAcctList.Controls.Add(this.groupBox5);
			this.btnAcctList.Controls.Add(this.groupBox4);
			this.btnAcctList.Controls.Add(this.groupBox3);
			this.btnAcctList.Controls.Add(this.btnAcct1);
			this.btnAcctList.Controls.Add(this.textBox1);
			this.btnAcctList.Controls.Add(this.button4);
			this.btnAcctList.Controls.Add(this.groupBox2);
			this.btnAcctList.Location = new System.Drawing.Point(4, 22);
			this.btnAcctList.Name = "btnAcctList";
			this.btnAcctList.Size = new System.Drawing.Size(1289, 216);
			this.btnAcctList.TabIndex = 4;
			this.btnAcctList.Text = "其它";
			this.btnAcctList.UseVisualStyleBackColor = true;
			//
			// groupBox12
			//
			this.groupBox12.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
			this.groupBox12.Controls.Add(this.textBox5);
			this.groupBox12.Controls.Add(this.button12);
			this.groupBox12.Controls.Add(this.button13);
			this.groupBox12.Controls.Add(this.button14);
			this.groupBox12.Controls.Add(this.button15);
			this.groupBox12.Controls.Add(this.button16);
			this.groupBox12.Controls.Add(this.textBox4);
			this.groupBox12.Font = new System.Drawing.Font("新細明體", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
			this.groupBox12.Location = new System.Drawing.Point(36, 82);
			this.groupBox12.Name = "groupBox12";
			this.groupBox12.Size = new System.Drawing.Size(638, 44);
			this.groupBox12.TabIndex = 93;
			this.groupBox12.TabStop = false;
			this.groupBox12.Text = "期貨商品查詢--午盤(T+1) 商品";
			//
			// textBox5
			//
			this.textBox5.Location = new System.Drawing.Point(431, 13);
			this.textBox5.Name = "textBox5";
			this.textBox5.Size = new System.Drawing.Size(54, 22);
			this.textBox5.TabIndex = 88;
			this.textBox5.Text = "TXFE7";
			//
			// button12
			//
			this.button12.Location = new System.Drawing.Point(307, 13);
			this.button12.Name = "button12";
			this.button12.Size = new System.Drawing.Size(98, 23);
			this.button12.TabIndex = 60;
			this.button12.Text = "商品明細列表";
			this.button12.UseVisualStyleBackColor = true;
			this.button12.Click += new System.EventHandler(this.button12_Click);
			//
			// button13
			//
			this.button13.Location = new System.Drawing.Point(488, 12);
			this.button13.Name = "button13";
			this.button13.Size = new System.Drawing.Size(89, 23);
			this.button13.TabIndex = 87;
			this.button13.Text = "商品明細查詢";
			this.button13.UseVisualStyleBackColor = true;
			this.button13.Click += new System.EventHandler(this.button13_Click);
			//
			// button14
			//
			this.button14.Location = new System.Drawing.Point(7, 13);
			this.button14.Name = "button14";
			this.button14.Size = new System.Drawing.Size(81, 23);
			this.button14.TabIndex = 0;
			this.button14.Text = "下載商品檔";
			this.button14.UseVisualStyleBackColor = true;
			this.button14.Click += new System.EventHandler(this.button14_Click);
			//
			// button15
			//
			this.button15.Location = new System.Drawing.Point(89, 13);
			this.button15.Name = "button15";
			this.button15.Size = new System.Drawing.Size(68, 23);
			this.button15.TabIndex = 1;
			this.button15.Text = "商品列表";
			this.button15.UseVisualStyleBackColor = true;
			this.button15.Click += new System.EventHandler(this.button15_Click);
			//
			// button16
			//
			this.button16.Location = new System.Drawing.Point(231, 13);
			this.button16.Name = "button16";
			this.button16.Size = new System.Drawing.Size(75, 23);
			this.button16.TabIndex = 2;
			this.button16.Text = "商品查詢";
			this.button16.UseVisualStyleBackColor = true;
			this.button16.Click += new System.EventHandler(this.button16_Click);
			//
			// textBox4
			//
			this.textBox4.Location = new System.Drawing.Point(161, 15);
			this.textBox4.Name = "textBox4";
			this.textBox4.Size = new System.Drawing.Size(66, 22);
			this.textBox4.TabIndex = 59;
			this.textBox4.Text = "TXF";
			//
			// groupBox5
			//
			this.groupBox5.Controls.Add(this.button1);
			this.groupBox5.Controls.Add(this.cbNK);
			this.groupBox5.Controls.Add(this.cbNM);
			this.groupBox5.Location = new System.Drawing.Point(707, 84);
			this.groupBox5.Name = "groupBox5";
			this.groupBox5.Size = new System.Drawing.Size(241, 52);
			this.groupBox5.TabIndex = 91;
			this.groupBox5.TabStop = false;
			this.groupBox5.Text = "公告查詢";
			//
			// button1
			//
			this.button1.Location = new System.Drawing.Point(148, 20);
			this.button1.Name = "button1";
			this.button1.Size = new System.Drawing.Size(76, 22);
			this.button1.TabIndex = 90;
			this.button1.Text = "公告查詢";
			this.button1.UseVisualStyleBackColor = true;
			this.button1.Click += new System.EventHandler(this.button1_Click);
			//
			// cbNK
			//
			this.cbNK.FormattingEnabled = true;
			this.cbNK.Items.AddRange(new object[] {
            "A.全部",
            "N.一般",
            "E.緊急"});
			this.cbNK.Location = new System.Drawing.Point(84, 22);
			this.cbNK.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
			this.cbNK.Name = "cbNK";
			this.cbNK.Size = new System.Drawing.Size(58, 20);
			this.cbNK.TabIndex = 266;
			this.cbNK.Text = "A:全部";
			//
			// cbNM
			//
			this.cbNM.FormattingEnabled = true;
			this.cbNM.Items.AddRange(new object[] {
            "A:全部",
            "F:期貨",
            "S:證券"});
			this.cbNM.Location = new System.Drawing.Point(21, 23);
			this.cbNM.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
			this.cbNM.Name = "cbNM";
			this.cbNM.Size = new System.Drawing.Size(58, 20);
			this.cbNM.TabIndex = 265;
			this.cbNM.Text = "A:全部";
			//
			// groupBox4
			//
			this.groupBox4.Controls.Add(this.btnskind);
			this.groupBox4.Controls.Add(this.btnPList);
			this.groupBox4.Controls.Add(this.label59);
			this.groupBox4.Controls.Add(this.label58);
			this.groupBox4.Controls.Add(this.cbProListField);
			this.groupBox4.Controls.Add(this.txtQProList);
			this.groupBox4.Location = new System.Drawing.Point(631, 15);
			this.groupBox4.Name = "groupBox4";
			this.groupBox4.Size = new System.Drawing.Size(384, 52);
			this.groupBox4.TabIndex = 89;
			this.groupBox4.TabStop = false;
			this.groupBox4.Text = "股票期貨";
			//
			// btnskind
			//
			this.btnskind.Location = new System.Drawing.Point(283, 22);
			this.btnskind.Name = "btnskind";
			this.btnskind.Size = new System.Drawing.Size(75, 23);
			this.btnskind.TabIndex = 69;
			this.btnskind.Text = "商品查詢";
		}
	}
}
