/*
 * Button handlers for the form that send queries and applications through the shared tfcom object
 * and show the results with AddInfo or a message box. Most query handlers read market, exchange,
 * account or product codes from text boxes, call one tfcom method, and pass each returned string
 * or package's ToLog text to AddInfo. Some handlers only start a request and treat a return of -1
 * as no permission. The 1649, 1665, 1667 and 1669 handlers first take an id from GetRequestId,
 * gather the form fields, submit, and turn a nonzero result into text through GetOrderErrMsg.
 */
using System;
using System.Windows.Forms;
using System.Collections.Generic;

using Smart;
using Package;
using Intelligence;


namespace TradeComExample
{
	public partial class Form1 : System.Windows.Forms.Form
	{

        /// <summary>
        /// 查詢提存明細
        /// </summary>
        private void button7_Click(object sender, EventArgs e)
        {
            // Only the exact text "C.存" picks today's records; any other combo text, including
            // empty, picks history.
            Withdraw_Type t = cbtyp.Text == "C.存" ? Withdraw_Type.RETRIVE_TODAY : Withdraw_Type.RETRIVE_HISTORY;

            // The long result is only checked for -1; any other value is ignored here.
            long k = tfcom.RetriveWithdraw(cbm.Text, tbbrk.Text, tbact.Text, t);

            // The result tab is switched before the check, so it changes even when the query is
            // refused.
            tcResult.SelectedTab = tp1635;
            if (k == -1)
            {
                MessageBox.Show("無查詢權限!!!");
            }
        }

        /// <summary>
        /// 帳號查詢
        /// </summary> 
        private void btnAcct1_Click(object sender, EventArgs e)
        {
            // The whole account list goes to the AddInfo overload that takes a list.
            List<string> li = tfcom.Accounts;
            AddInfo(li);
        }

        private void btn_Click(object sender, EventArgs e)
        {
            tfcom.RetriveProductDetail();
        }

        /// <summary>
        /// 商品基本資料查詢(空)
        /// </summary>		
        private void btnProList_Click(object sender, System.EventArgs e)
        {
            // Each returned string is passed to AddInfo in list order.
            List<string> innerList = tfcom.GetProcuctBaseList();

            for (int i = 0; i < innerList.Count; i++)
            {
                AddInfo(innerList[i]);
            }

            innerList = null;
        }

        private void btnHot_Click(object sender, System.EventArgs e)
        {
            AddInfo(tfcom.HotProdcuts);

        }

        /// <summary>
        /// 商品基本資料查詢(指定商品代碼)
        /// </summary>
        private void btnGet1805_Click(object sender, System.EventArgs e)
        {
            PT01805 outpack = new PT01805();
            // Queries the option market with an empty exchange argument and the trimmed code from
            // txtComID.
            outpack = tfcom.GetProductBase(MARKET_KIND.OPTION, "", txtComID.Text.Trim());

            AddInfo(outpack.ToLog());
        }

        /// <summary>
        /// 商品基本資料查詢
        /// </summary>
        private void btnProcInfo_Click(object sender, System.EventArgs e)
        {
            PT01802 outpack = new PT01802();
            outpack = tfcom.GetProductInfo(txtComID.Text.Trim());

            // A null result from GetProductInfo shows nothing.
            if (outpack != null) AddInfo(outpack.ToLog());
        }

        /// <summary>
        /// 商品基本資料查詢(明細)
        /// </summary>
        private void btnDList_Click(object sender, System.EventArgs e)
        {
            List<PT01802> innerList = new List<PT01802>();
            PT01802 oPackage = new PT01802();
            innerList = tfcom.GetProcuctDetailList(txtComID.Text.Trim());

            for (int i = 0; i < innerList.Count; i++)
            {
                oPackage = innerList[i];
                // Only the ComId of each detail package is shown, not its full ToLog text.
                AddInfo(oPackage.ComId);
            }
            innerList = null;
            oPackage = null;
        }

        private void btnPoint_Click(object sender, System.EventArgs e)
        {
            // Shows the integer returned for the txtComID product in the option market; the final
            // "0" argument is passed as is.
            int dec = tfcom.GetStrikePriceDecimal(MARKET_KIND.OPTION, "", txtComID.Text.Trim(), "0");

            AddInfo(dec.ToString());
        }

        private void btnPList_Click(object sender, System.EventArgs e)
        {
            List<string> innerList = new List<string>();


            innerList = tfcom.GetProListAllKind();



            // A null list is skipped, so nothing is shown.
            if (innerList != null)
            {
                for (int i = 0; i < innerList.Count; i++)
                {
                    AddInfo(innerList[i]);
                }
            }
            innerList = null;
        }


        private void btnskind_Click(object sender, System.EventArgs e)
        {
            List<PIProList> innerList = new List<PIProList>();
            string proList = txtQProList.Text.Trim();
            // The combo index is cast straight to ProListQueryField, so the combo's item order
            // must match the enum values; with nothing selected the index is -1 and that value is
            // passed.
            ProListQueryField prolistQueryField = (ProListQueryField)cbProListField.SelectedIndex;

            innerList = tfcom.GetProListByStockKind(prolistQueryField, proList);


            if (innerList != null)
            {
                for (int i = 0; i < innerList.Count; i++)
                {
                    // Fields are joined with no separator except one "|" between StockKind and
                    // StockEKind; for example "A", "01", "Name", "K", "E", "EN" give
                    // "A01NameK|EEN".
                    AddInfo(innerList[i].StockCode + innerList[i].StockNo + innerList[i].StockName + innerList[i].StockKind + "|" + innerList[i].StockEKind + innerList[i].StockEName);
                }
            }
            innerList = null;
        }

        private void button14_Click(object sender, EventArgs e)
        {
            // The T1 handlers below mirror the ones above but read codes from textBox4 and
            // textBox5.
            tfcom.RetriveProductDetailT1();
        }

        /// <summary>
        /// 商品基本資料查詢(空)
        /// </summary>		
        private void button15_Click(object sender, System.EventArgs e)
        {
            List<string> innerList = tfcom.GetProcuctBaseListT1();

            for (int i = 0; i < innerList.Count; i++)
            {
                AddInfo(innerList[i]);
            }

            innerList = null;
        }

        /// <summary>
        /// 商品基本資料查詢(指定商品代碼)
        /// </summary>
        private void button16_Click(object sender, System.EventArgs e)
        {
            PT01805 outpack = new PT01805();
            // GetProductBaseT1 takes only the trimmed product code, with no market or exchange.
            outpack = tfcom.GetProductBaseT1(textBox4.Text.Trim());

            AddInfo(outpack.ToLog());
        }

        /// <summary>
        /// 商品基本資料查詢(明細)
        /// </summary>
        private void button12_Click(object sender, System.EventArgs e)
        {
            List<PT01802> innerList = new List<PT01802>();
            PT01802 oPackage = new PT01802();
            innerList = tfcom.GetProcuctDetailListT1(textBox4.Text.Trim());

            for (int i = 0; i < innerList.Count; i++)
            {
                oPackage = innerList[i];
                AddInfo(oPackage.ComId);
            }
            innerList = null;
            oPackage = null;
        }

        /// <summary>
        /// 商品基本資料查詢
        /// </summary>
        private void button13_Click(object sender, System.EventArgs e)
        {
            PT01802 outpack = new PT01802();
            outpack = tfcom.GetProductInfoT1(textBox5.Text.Trim());

            // A null result shows nothing, as in btnProcInfo_Click.
            if (outpack != null) AddInfo(outpack.ToLog());
        }
        /// <summary>
        /// 商品基本資料查詢(空)
        /// </summary>		
        private void btnFList_Click(object sender, EventArgs e)
        {
            List<string> innerList = new List<string>();

            // rbF checked selects REGULAR; unchecked selects AFTERHOUR. The next two handlers use
            // the same rule.
            MARKET_FLAG flag = rbF.Checked ? MARKET_FLAG.REGULAR : MARKET_FLAG.AFTERHOUR;

            innerList = tfcom.GetProcuctBaseList(MARKET_KIND.FLEX, flag);

            for (int i = 0; i < innerList.Count; i++)
            {
                AddInfo(innerList[i]);
            }

            innerList = null;
        }
        private void btnQF_Click(object sender, EventArgs e)
        {
            PT01805 outpack = new PT01805();

            MARKET_FLAG flag = rbF.Checked ? MARKET_FLAG.REGULAR : MARKET_FLAG.AFTERHOUR;

            // Queries the FLEX market with the trimmed exchange and product codes.
            outpack = tfcom.GetProductBase(MARKET_KIND.FLEX, txtExchange.Text.Trim(), txtFComid.Text.Trim(), flag);

            AddInfo(outpack.ToLog());
        }
        private void btnQYm_Click(object sender, EventArgs e)
        {
            List<string> innerList = new List<string>();

            MARKET_FLAG flag = rbF.Checked ? MARKET_FLAG.REGULAR : MARKET_FLAG.AFTERHOUR;

            // Each string GetComYM returns for the exchange and product is shown on its own.
            innerList = tfcom.GetComYM(flag, txtExchange.Text.Trim(), txtFComid.Text.Trim());

            for (int i = 0; i < innerList.Count; i++)
            {
                AddInfo(innerList[i]);
            }

            innerList = null;
        }
        private void btnPointF_Click(object sender, EventArgs e)
        {
            // txtExchange.Text is passed as typed, without Trim, while the product code is
            // trimmed.
            int dec = tfcom.GetStrikePriceDecimal(MARKET_KIND.FLEX, txtExchange.Text, txtFComid.Text.Trim(), "0");

            AddInfo(dec.ToString());

        }
        /* 以下為文字公告查詢 */
        private void button1_Click(object sender, EventArgs e)
        {
            // Only the first character of each combo's text is tested; empty text makes Text[0]
            // throw IndexOutOfRangeException.
            Notice_Market m = Notice_Market.OPTIONS;  /* 查詢範圍 - 預設為指選 */

            // A first character other than 'F' or 'S' keeps OPTIONS.
            if (cbNM.Text[0] == 'F')  /* 查詢範圍 - 期貨 */
                m = Notice_Market.FUTURES;
            else if (cbNM.Text[0] == 'S')  /* 查詢範圍 - 證券 */
                m = Notice_Market.SECURITY;

            Notice_Kind k = Notice_Kind.CURRENT;  /* 公告種類 - 預設為當日 */

            // A first character other than 'N' or 'E' keeps CURRENT.
            if (cbNK.Text[0] == 'N')  /* 公告種類 - 歷史公告 */
                k = Notice_Kind.HISTORY;
            else if (cbNK.Text[0] == 'E')  /* 公告種類 - 規則公告 */
                k = Notice_Kind.RULE;

            tfcom.RetriveNotice(m, k);
        }
        /* 取得錯誤代號訊息 */
        private void button4_Click(object sender, EventArgs e)
        {
            // Convert.ToInt32 throws FormatException on empty or non-numeric text and
            // OverflowException outside the int range.
            int errorCode = Convert.ToInt32(textBox1.Text);
            // The mapped text is shown as returned.
            string message = tfcom.GetMessageMap(errorCode);
            MessageBox.Show(message);
        }

        /* 期貨及選擇權提存金查詢 */
        private void btn1657_Click(object sender, EventArgs e)
        {
            // All four inputs go as raw text; -1 is read as no permission.
            if (tfcom.QueryWithdraw(cb1657Mkt.Text, tb1657brk.Text, tb1657Acct.Text, tb1657Date.Text) == -1)
            {
                MessageBox.Show("無查詢權限!!!");
            }
        }

        private void btn1753_Click(object sender, EventArgs e)
        {
            // Same -1 check as the withdrawal query, here for trader password status.
            if (tfcom.QueryTraderPWDStatus(tb1753brk.Text, tb1753acct.Text, tb1753grp.Text, tb1753trader.Text) == -1)
            {
                MessageBox.Show("無查詢權限!!!");
            }
        }

        /// <summary>
        /// 商品基本資料查詢(FLEX)
        /// </summary>
        private void btnFEX_Click(object sender, System.EventArgs e)
        {
            // Every FLEX product package is shown through its ToLog text.
            List<PT01805> innerList = tfcom.GetFlexProductList();

            for (int i = 0; i < innerList.Count; i++)
            {
                AddInfo(innerList[i].ToLog());
            }
        }
        /* For 1649 Test*/
        private void btn1649_Click(object sender, EventArgs e)
        {
            // The request id is taken before any field is read and is passed as the first
            // argument.
            long requestId = tfcom.GetRequestId();
            string broker;
            string acct;
            string group;
            string trader;
            string exch;       // 交易所 

            string comid1;     // 商品 1
            string ym1;        // 年月 1
            decimal sprice1=0;    // 履約價 1
            char cp1;          // 買賣權 1
            SIDE_FLAG bs1;          // 買賣 1
            decimal dprice1=0;   // 價格  1
            string comid2;     // 商品 2
            string ym2;        // 年月 2
            decimal sprice2 = 0;    // 履約價 2
            char cp2;          // 買賣權 2
            SIDE_FLAG bs2;          // 買賣  2
            decimal dprice2 = 0;   // 價格  2
            int qty;
            // 批次互抵 & 指定平倉 申請
            broker = tb49Brk.Text;
            acct = tb49acct.Text;
            group = tb49grp.Text;
            trader = tb49sub.Text;
            exch = tb49exch.Text;
            comid1 = tb49comid1.Text;
            ym1 = tb49ym1.Text;
            // TryParse leaves 0 when parsing fails, so a blank or invalid price field sends 0.
            decimal.TryParse(tb49sprice1.Text, out sprice1);
            // An empty call/put box sends a space character instead of throwing.
            cp1 = tb49cp1.Text == "" ? ' ' : tb49cp1.Text[0];
            // Any first character other than 'B' or 'b' gives SELL, so "S" and "X" both sell;
            // empty text throws on [0].
            bs1 = tb49bs1.Text.ToUpper()[0] == 'B' ? SIDE_FLAG.BUY : SIDE_FLAG.SELL;
            decimal.TryParse(tb49dprice1.Text, out dprice1);
            comid2 = tb49comid2.Text;
            ym2 = tb49ym2.Text;
            decimal.TryParse(tb49sprice2.Text, out sprice2);
            cp2 = tb49cp2.Text == "" ? ' ' : tb49cp2.Text[0];
            bs2 = tb49bs2.Text.ToUpper()[0] == 'B' ? SIDE_FLAG.BUY : SIDE_FLAG.SELL;
            decimal.TryParse(tb49dprice2.Text, out dprice2);
            // A blank or invalid quantity sends 0.
            Int32.TryParse(tb49Qty.Text, out qty);
            // Both leg prices go after qty at the end of the argument list, not beside their own
            // legs.
            long errCode = tfcom.ApplyNetOffsetCover(requestId, broker, acct, group, trader, exch, comid1, ym1,sprice1, cp1, bs1, comid2, ym2, sprice2,
                cp2, bs2, qty, dprice1, dprice2);
            // Zero means sent; any other code is turned into text by GetOrderErrMsg.
            string message = errCode == 0 ? "已送出" : tfcom.GetOrderErrMsg(errCode);
            AddInfo("1649 批次互抵&指定平倉申請: " + message);
        }
        /* For 1665 Test */
        private void btn1665_Click(object sender, EventArgs e)
        {
                long requestId = tfcom.GetRequestId();
                /* 網路指定平倉 */
                string broker = tb65Brk.Text;
                string acct = tb65acct.Text;
                string exch = tb65exch.Text;
                string comid = tb65comid.Text;
                string ym = tb65ym.Text;
                decimal sprice=0;
                decimal.TryParse(tb65sprice.Text, out sprice);
                // Unlike 1649, there is no blank guard here, so an empty call/put box throws on
                // [0].
                char cp = tb65cp.Text[0];
                string date1 = mb65Date1.Text;
                string ordno1 = tb65Ordno1.Text;
                string mno1 = tb65Mno1.Text;
                string seqno1 = tb65Seq1.Text;
                string date2 = mb65Date2.Text;
                string ordno2 = tb65Ordno2.Text;
                string mno2 = tb65Mno2.Text;
                string seqno2 = tb65Seq2.Text;
                int qty;
                // A blank or invalid quantity sends 0.
                Int32.TryParse(tb65Qty.Text, out qty);
                long errCode = tfcom.ApplyNetCover(requestId, broker, acct, exch, comid, ym, sprice, cp, date1, ordno1, mno1, seqno1,
                    date2, ordno2, mno2, seqno2, qty);
                // Zero means sent; other codes go through GetOrderErrMsg.
                string message = errCode == 0 ? "已送出" : tfcom.GetOrderErrMsg(errCode);
                AddInfo("1665 網路指定平倉申請: " + message);
        }
        /* For 1667 Test */
        private void btn1667_Click(object sender, EventArgs e)
        {
            long requestId = tfcom.GetRequestId();
            string broker = tb67Brk.Text;
            string acct = tb67acct.Text;
            // The first character of the kind combo is sent as the flag; empty text throws on [0].
            char flag = cb67Kind.Text[0];
            // Only flags '1' and '3' send the two order references; any other flag, such as '2',
            // sends all eight fields as empty strings.
            bool used = flag == '1' || flag == '3';
        
            string date1 = used ? mb67Date1.Text : "";
            string ordno1 = used ? tb67Ordno1.Text : "";
            string mno1 = used ? tb67Mno1.Text : "";
            string seqno1 = used ? tb67Seq1.Text : "";
            string date2 = used ? mb67Date2.Text : "";
            string ordno2 = used ? tb67Ordno2.Text : "";
            string mno2 = used ? tb67Mno2.Text : "";
            string seqno2 = used ? tb67Seq2.Text : "";
            int qty;
            Int32.TryParse(tb67qty.Text, out qty);
            long errCode = tfcom.ApplyNetAssembly(requestId, broker, acct, flag, date1, ordno1, mno1, seqno1, date2,
                ordno2, mno2, seqno2, qty);
            // Zero means sent; other codes go through GetOrderErrMsg.
            string message = errCode == 0 ? "已送出" : tfcom.GetOrderErrMsg(errCode);
            AddInfo("1667 網路拆組申請: " + message);
        }
        /* For 1669 Test */
        private void btn1669_Click(object sender, EventArgs e)
        {
            long requestId = tfcom.GetRequestId();
            // This application needs only the broker and account fields.
            long errCode = tfcom.ApplyNetAssemCover(requestId, tb69brk.Text, tb69acct.Text);
            string message = errCode == 0 ? "已送出" : tfcom.GetOrderErrMsg(errCode);
            AddInfo("1669 網路部分拆平組申請: " + message);
        }

        /// <summary>
        /// When disposing is true the components container is released; base.Dispose runs in every
        /// case.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }
    }
}
