/*
 * Partial class of the main WinForms form that labels the result grids, turns order-entry controls
 * into TradeCom calls and sends account, position, fee, currency-exchange and withdrawal requests
 * through the shared tfcom field. InitDGVHeader fixes each grid's column count and header text
 * from a string array. Each click handler reads text boxes, combo boxes and radio buttons, maps
 * them onto TradeCom enum flags or single-character codes, calls one tfcom method and shows a
 * MessageBox when the return code signals an error. Query handlers share the txtBrkid, txtAcct,
 * txtTrader and txtGroup inputs and the cbMK market selector, and most of them switch tcResult to
 * the tab whose grid belongs to that query. Order handlers take a fresh id from GetRequestId
 * before calling Order or FOrder, and btnOrder_Click rebuilds the contract symbol with
 * GenFullSymbol first.
 */
using TradeCom;

namespace TradeComExample
{
    using System;
    using System.Linq;
    using System.Windows.Forms;
    using Intelligence;

    public partial class Form1 : Form
    {
        // Methods
        private void InitDGVHeader()
        {
            // 委託
            string[] dgv2010Options = { "委託型態", "FrontOffice", "分公司代號", "帳號", "委託書號", "交易日期", "回報時間"
                                       , "委託日期時間", "主機別", "電子單號", "委託方式", "商品代碼", "買賣別", "市/限價", "委託價格", "新/平倉", "改量前數量", "改量後數量"
                                       , "委託錯誤碼", "錯誤訊息", "子帳號(Trader)", "商品別", "時間2" };
            // ColumnCount must be set before the loop below indexes Columns[i], or the indexer
            // throws for every column past the grid's current count; it is taken from the array so
            // header count and column count cannot drift apart (23 names here give 23 columns).
            // Count() is the LINQ extension, which returns the array length.
            this.dgv2010.ColumnCount = dgv2010Options.Count();
            for (int i = 0; i < dgv2010Options.Count(); i++)
            {
                // Header i comes from array element i, so column position depends on array order;
                // reordering the array reorders the grid's columns.
                this.dgv2010.Columns[i].HeaderText = dgv2010Options[i];
            }

            // 成交  (SUM = 27)
            string[] dgv2011Options = { "委託型態", "FrontOffice", "分公司代號", "帳號", "委託書號", "交易日期", "回報時間"
                                       , "主機別", "電子單號", "商品代碼", "買賣別","Market", "成交價格", "成交數量", "已成交總量", "剩餘成交量", "市場成交序號", "商品代號1"
                                       , "成交價格1", "成交數量1", "買賣別1", "商品代號2", "成交價格2", "成交數量2", "買賣別2", "子帳號(Trader)", "時間2" };
            // Same pattern for the second grid; the array lists 27 names, which matches the SUM
            // note above it.
            this.dgv2011.ColumnCount = dgv2011Options.Count();
            for (int i = 0; i < dgv2011Options.Count(); i++)
            {
                this.dgv2011.Columns[i].HeaderText = dgv2011Options[i];
            }

            // 3310 (SUM =31)
            string[] dgv3310Options = { "委託型態", "交易所", "上手券商", "上手帳號", "上手委託書號", "AS400委託書號", "分公司代號", "帳號", "子帳帳號"
                                      , "交易日期", "回報時間", "委託平台", "來源別", "原委託網路單號", "委託網路單號", "商品代碼", "商品年月", "履約價", "CP", "BS"
                                      , "F/I/R", "市/限價", "新/平倉", "當日沖銷", "價格", "停損價", "改量前數量", "改量後數量", "交易員", "錯誤碼", "錯誤訊息" };
            // The third grid gets one column per name in its array, so adding or removing a name
            // changes the column count with no other edit.
            this.dgv3310.ColumnCount = dgv3310Options.Count();
            for (int i = 0; i < dgv3310Options.Count(); i++)
            {
                this.dgv3310.Columns[i].HeaderText = dgv3310Options[i];
            }

            // 3311 (SUM =30)
            string[] dgv3311Options = { "委託型態", "交易所", "上手券商", "上手帳號", "上手委託書號", "AS400委託書號", "分公司代號", "帳號", "子帳帳號"
                                      , "交易日期", "回報時間", "委託平台", "來源別", "委託網路單號", "商品代碼", "商品年月", "履約價", "CP", "BS"
                                      , "F/I/R", "市/限價", "新/平倉", "當日沖銷", "成交價格", "成交均價", "成交口數", "成交序號", "剩餘有效口數", "總成交口數", "keyin" };
            this.dgv3311.ColumnCount = dgv3311Options.Count();
            for (int i = 0; i < dgv3311Options.Count(); i++)
            {
                this.dgv3311.Columns[i].HeaderText = dgv3311Options[i];
            }

            // 1614 (SUM = 16)
            string[] dgv1614Options = { "分公司", "帳號", "組別", "交易員", "交易所", "商品代碼", "商品年月", "履約價"
                                       , "CP", "幣別", "平倉損益", "交易稅", "手續費", "淨損益", "平倉口數", "平倉損益(TWD)" };
            // Sixteen names, matching the SUM note: eight on the first line and eight on the
            // second.
            this.dgv1614.ColumnCount = dgv1614Options.Count();
            for (int i = 0; i < dgv1614Options.Count(); i++)
            {
                this.dgv1614.Columns[i].HeaderText = dgv1614Options[i];
            }

            // 1616 (SUM =18)
            string[] dgv1616Options = { "分公司", "帳號", "組別", "交易員", "交易所", "期/權", "商品代碼", "商品年月", "履約價"
                                       , "CP", "BS", "交割日期(外)", "幣別", "未平倉量", "結算價", "即時價", "未平倉損益", "成交均價" };
            this.dgv1616.ColumnCount = dgv1616Options.Count();
            for (int i = 0; i < dgv1616Options.Count(); i++)
            {
                this.dgv1616.Columns[i].HeaderText = dgv1616Options[i];
            }

            // 1618 (SUM =55)
            string[] dgv1618Options = { "分公司", "帳號", "組別", "交易員", "交易所", "場內編號(外)", "上手帳號(外)", "交易方式", "上手券商"
                                       , "交割日期(外)", "結算日期(外)", "下單方式", "電子單號", "委託書號", "成交序號", "拆單序號", "成交日期", "商品代碼", "BS"
                                       , "期/權", "CP", "履約價" , "商品年月", "未平倉量", "結算價", "即時價", "未平倉損益", "原始保證金", "維持保證金", "幣別", "成交價"
                                       , "混合口數一", "當日沖銷 ", "SPREAD", "複式組合單號", "委託書號2", "成交序號2", "拆單序號2", "成交日期2"
                                       , "商品代碼2", "BS2", "期/權2" , "CP2", "履約價2", "商品年月2", "未平倉量2", "結算價2", "即時價2", "未平倉損益2"
                                       , "原始保證金2", "維持保證金2", "幣別2", "成交價2", "混合口數2", "當日沖銷2"};
            // This grid has the widest layout; its second half repeats the first-leg fields with a
            // 2 suffix so that both legs of a combined position can share one row.
            this.dgv1618.ColumnCount = dgv1618Options.Count();
            for (int i = 0; i < dgv1618Options.Count(); i++)
            {
                this.dgv1618.Columns[i].HeaderText = dgv1618Options[i];
            }

            // 1624 (SUM =38)
            string[] dgv1624Options = { "分公司", "帳號", "組別", "交易員", "交易所", "平倉日期", "平倉成交日期", "平倉委託編號", "平倉成交序號"
                                       , "平倉拆單序號", "被平成交日期", "被平委託編號", "被平成交序號" , "被平拆單序號", "指定平倉碼", "互抵", "BS", "商品代號", "商品年月"
                                       , "履約價 ", "CP", "被平商品代號", "平倉口數", "被平口數", "平倉成交價", "被平成交價", "平倉損益", "業務員代號", "幣別", "交易稅", "手續費"
                                       , "平倉權利金", "被平權利金", "平倉場內編號", "被平場內編號", "平倉電子單號", "被平電子單號", "淨損益"};
            this.dgv1624.ColumnCount = dgv1624Options.Count();
            for (int i = 0; i < dgv1624Options.Count(); i++)
            {
                this.dgv1624.Columns[i].HeaderText = dgv1624Options[i];
            }

            // 1626 (SUM =51)
            string[] dgv1626Options = { "分公司", "帳號", "組別", "交易員", "幣別", "前日餘額", "手續費", "匯率", "期交稅", "存提", "平倉損益", "未平倉損益"
                                       , "未沖銷買方選擇權市值", "未沖銷賣方選擇權市值", "委託權利金", "權利金收入與支出", "權益數", "原始保證金", "維持保證金", "可用餘額"
                                       , "可動用(出金)保證金", "委託保證金", "到期履約損益", "變動權利金", "洗價時間", "未沖銷期貨浮動損益", "昨日未沖銷期貨浮動損益", "到期結算保證金"
                                       , "足額原始保證金", "足額維持保證金", "當沖原始保證金", "多空減收保證金", "當沖應補保證金", "本日餘額", "本日權利金收入"
                                       , "本日權利金支出", "有價証券價值", "有價証券抵繳金額", "委託抵繳保證金", "剩餘可抵繳金額", "足額風險指標", "足額權益比例"
                                       , "追繳金額", "賣方垂直價差市價", "履約價款", "權益總值", "本日期貨平倉損益淨額", "超額/追繳保證金", "加收保證金"
                                       , "可動用(不含 CN$超額)", "可出金金額"};
            // Column count again follows the array length, so any row filled elsewhere must use
            // the same positions as this list.
            this.dgv1626.ColumnCount = dgv1626Options.Count();
            for (int i = 0; i < dgv1626Options.Count(); i++)
            {
                this.dgv1626.Columns[i].HeaderText = dgv1626Options[i];
            }

            // 1631 (SUM =12)
            string[] dgv1631Options = { "分公司", "帳號", "組別", "交易員", "特定費用分類", "費用分類", "口數", "計算方式"
                                       , "定額/率", "金額", "定率比率", "幣別" };
            this.dgv1631.ColumnCount = dgv1631Options.Count();
            for (int i = 0; i < dgv1631Options.Count(); i++)
            {
                this.dgv1631.Columns[i].HeaderText = dgv1631Options[i];
            }

            // 1633 (SUM =9)
            string[] dgv1633Options = { "Webid", "網路序號", "出金批號" , "後台異動時間", "申請日期", "申請時間" , "可用餘額", "ErrorCode", "訊息"};
            this.dgv1633.ColumnCount = dgv1633Options.Count();
            for (int i = 0; i < dgv1633Options.Count(); i++)
            {
                this.dgv1633.Columns[i].HeaderText = dgv1633Options[i];
            }

            // 1635 (SUM =12)
            string[] dgv1635Options = { "Webid",  "網路序號", "國內/外", "存提類別C/D", "異動日期", "存提單號", "存解款銀行", "存解款帳號", "幣別", "原幣金額", "台幣金額", "已出磁片否" };
            // Same pattern for the grid that lists deposits and withdrawals.
            this.dgv1635.ColumnCount = dgv1635Options.Count();
            for (int i = 0; i < dgv1635Options.Count(); i++)
            {
                this.dgv1635.Columns[i].HeaderText = dgv1635Options[i];
            }

            // 3314 (SUM = 37)
            string[] dgv3314Options = { "委託型態", "交易所", "上手券商", "上手帳號", "上手委託書號", "AS400委託書號", "分公司代號", "帳號", "子帳帳號"
                                      , "交易日期", "回報時間", "委託平台", "來源別", "原委託網路單號", "委託網路單號", "商品代碼", "商品年月", "履約價", "CP", "BS"
                                      , "商品代碼2", "商品年月2", "履約價2", "CP2", "BS2", "F/I/R", "市/限價", "新/平倉", "當日沖銷", "價格", "停損價"
                                      , "改量前數量", "改量後數量", "原交易員", "交易員", "錯誤碼", "錯誤訊息" };
            // This list has more columns than the single-leg list for dgv3310 because it adds a
            // second leg (code, year-month, strike, CP, BS) and an original trader column.
            this.dgv3314.ColumnCount = dgv3314Options.Count();
            for (int i = 0; i < dgv3314Options.Count(); i++)
            {
                this.dgv3314.Columns[i].HeaderText = dgv3314Options[i];
            }

            // 3315 (SUM = 30)
            string[] dgv3315Options = { "委託型態" , "交易所", "上手券商", "上手帳號", "上手委託書號", "AS400委託書號", "分公司代號", "帳號", "子帳帳號"
                                      , "交易日期", "回報時間", "委託平台", "來源別", "委託網路單號", "商品代碼", "商品年月", "履約價", "CP", "BS"
                                       , "F/I/R", "市/限價", "新/平倉", "當日沖銷", "成交價格", "成交均價", "成交口數", "成交序號", "剩餘有效口數", "總成交口數", "keyin" };
            // Same layout as dgv3311's array; both grids end with the same fill-related columns.
            this.dgv3315.ColumnCount = dgv3315Options.Count();
            for (int i = 0; i < dgv3315Options.Count(); i++)
            {
                this.dgv3315.Columns[i].HeaderText = dgv3315Options[i];
            }

            // 1643 (SUM = 23)
            string[] dgv1643Options = { "分公司", "帳號", "組別", "交易員", "履約日期", "成交日期", "委託單號", "成交序號"
                                      , "拆單序號", "交易所", "商品代碼", "商品年月", "履約價", "CP", "BS", "口數", "交易稅幣別"
                                      , "交易稅", "手續費幣別", "手續費", "交易幣別", "權利金收支/履約盈虧", "結算價" };
            this.dgv1643.ColumnCount = dgv1643Options.Count();
            for (int i = 0; i < dgv1643Options.Count(); i++)
            {
                this.dgv1643.Columns[i].HeaderText = dgv1643Options[i];
            }

            // 1645 (SUM = 39)
            string[] dgv1645Options = {"市場別" , "分公司", "帳號", "組別", "交易員", "交易所", "平倉日期", "平倉成交日期", "平倉委託編號"
                                       , "平倉成交序號", "平倉拆單序號", "被平成交日期", "被平委託編號", "被平成交序號" , "被平拆單序號", "指定平倉碼", "互抵"
                                       , "BS", "商品代號", "商品年月", "履約價 ", "CP", "被平商品代號", "平倉口數", "被平口數", "平倉成交價", "被平成交價"
                                       , "平倉損益", "業務員代號", "幣別", "交易稅", "手續費", "平倉權利金", "被平權利金"
                                       , "平倉場內編號", "被平場內編號", "平倉電子單號", "被平電子單號", "貨幣匯率" };
            this.dgv1645.ColumnCount = dgv1645Options.Count();
            for (int i = 0; i < dgv1645Options.Count(); i++)
            {
                this.dgv1645.Columns[i].HeaderText = dgv1645Options[i];
            }

            // 1655 (SUM = 21)
            string[] dgv1655Options = { "分公司", "帳號", "組別", "交易員", "交易所", "商品代碼", "年月", "履約價", "買賣權", "市場別", "新平倉", "買賣別"
                                       , "委託單價" , "成交均價", "委託量", "成交量", "交易日期", "成交時間", "委託書號" , "來源別", "原委託流水號" };
            // The last grid configured here; every grid above is sized and labelled the same way,
            // each from its own array.
            this.dgv1655.ColumnCount = dgv1655Options.Count();
            for (int i = 0; i < dgv1655Options.Count(); i++)
            {
                this.dgv1655.Columns[i].HeaderText = dgv1655Options[i];
            }

        }


        /// <summary>
        /// Points the result tab control at the page that matches the input tab being shown, so
        /// input and output stay side by side.
        /// </summary>
        private void tabControl1_TabIndexChanged(object sender, EventArgs e)
        {
            // Index 1 selects the domestic order-return page, 2 the foreign order-return page and
            // 3 the 1616 page; index 0 and any other value fall back to the message page.
            switch(this.tabControl1.SelectedIndex)
            {
                case 1:
                    this.tcResult.SelectedTab = this.tpOrderRtn;
                    break;
                case 2:
                    this.tcResult.SelectedTab = this.tpForderRtn;
                    break;
                case 3:
                    this.tcResult.SelectedTab = this.tp1616;
                    break;
                default:
                    this.tcResult.SelectedTab = this.tpMessage;
                    break;

            }
        }

        /// <summary>
        /// Shows the symbol that GenFullSymbol would build, so the user can check it before placing
        /// an order.
        /// </summary>
        private void btnGenSymbol_Click(object sender, EventArgs e)
        {
            tb20Code.Text = GenFullSymbol();
        }

        /// <summary>
        /// Builds a domestic order from the entry controls and passes it to tfcom.Order. Any
        /// validation failure shows a message and returns before anything is sent.
        /// </summary>
        private void btnOrder_Click(object sender, EventArgs e)
        {
            long RequestID = 0;
            // FUTURE is the fallback, so a combo index outside 0..3 (including -1 when nothing is
            // selected) sends a futures order.
            MARKET_FLAG Market = MARKET_FLAG.FUTURE;

            if (cbMarket.SelectedIndex == 0)
            {
                Market = MARKET_FLAG.FUTURE;
            }
            else if (cbMarket.SelectedIndex == 1)
            {
                Market = MARKET_FLAG.OPTION;
            }
            else if (cbMarket.SelectedIndex == 2)
            {
                Market = MARKET_FLAG.KMFUTURE;
            }
            else if (cbMarket.SelectedIndex == 3)
            {
                Market = MARKET_FLAG.KMOPTION;
            }

            // Only an uppercase 'B' as the first character gives BUY, and every other character,
            // including 'b', gives SELL. An empty side box makes Text[0] throw.
            SIDE_FLAG BS = tbTSide.Text[0] == 'B' ? SIDE_FLAG.BUY : SIDE_FLAG.SELL;
            // In multi-leg mode the second leg's side replaces the first one as the side argument.
            if (this.rbMulti.Checked == true)
            {
                BS = tbTSide2.Text[0] == 'B' ? SIDE_FLAG.BUY : SIDE_FLAG.SELL;
            }

            PRICE_FLAG Price = PRICE_FLAG.LIMIT;
            if(rbMP.Checked)
            {
                Price = PRICE_FLAG.MARKET;
            }
            else if(rbPP.Checked)
            {
                Price = PRICE_FLAG.PROTECT;
            }

            // A price is parsed only for limit orders, and market or protected orders send 0.
            // decimal.Parse throws on a blank or non-numeric limit price, and this method does not
            // catch it.
            decimal Price2 = Price == PRICE_FLAG.LIMIT ? decimal.Parse(tbTPrice.Text) : 0;

            TIME_IN_FORCE ROD = TIME_IN_FORCE.ROD;
            if(cbROD.Text == "FOK")
            {
                ROD = TIME_IN_FORCE.FOK;
            }

            if (cbROD.Text == "FOK")
            {
                ROD = TIME_IN_FORCE.FOK;
            }

            // This switch sets the final time-in-force. Text other than exactly ROD, FOK or IOC,
            // such as lowercase or padded text, aborts with a message before anything is sent.
            switch (cbROD.Text)
            {
                case "ROD":
                    ROD = TIME_IN_FORCE.ROD;
                    break;
                case "FOK":
                    ROD = TIME_IN_FORCE.FOK;
                    break;
                case "IOC":
                    ROD = TIME_IN_FORCE.IOC;
                    break;
                default:
                    MessageBox.Show("ROD/FOK/IOC 項目錯誤");
                    return;
            }

            UInt16 Qty = 0;
            try
            {
                // UInt16 accepts 0..65535, so negative values, values such as 70000 and
                // non-numeric text all land in the catch. A quantity of 0 parses and is sent.
                Qty = UInt16.Parse(this.tbTQty.Text);
            }
            catch
            {
                MessageBox.Show("口數輸入錯誤");
                return;
            }

            // The office flag is always NONE for orders sent from this form.
            OFFICE_FLAG OFFICE = OFFICE_FLAG.NONE;

            POSITION_EFFECT OPENCLOSE;
            // Combo positions map in order to OPEN, COVER, DAYTRADE and AUTO. No selection (-1) or
            // any other index aborts.
            switch (cbOpen.SelectedIndex)
            {
                case 0:
                    OPENCLOSE = POSITION_EFFECT.OPEN;
                    break;
                case 1:
                    OPENCLOSE = POSITION_EFFECT.COVER;
                    break;
                case 2:
                    OPENCLOSE = POSITION_EFFECT.DAYTRADE;
                    break;
                case 3:
                    OPENCLOSE = POSITION_EFFECT.AUTO;
                    break;
                default:
                    MessageBox.Show("倉別錯誤");
                    return;
            }

            ORDER_TYPE FUNC = ORDER_TYPE.NEW;
            // Unlike the open/close combo, an index outside 0..3 does not abort here and leaves
            // FUNC as NEW.
            switch (cbFunc.SelectedIndex)
            {
                case 0:
                    FUNC = ORDER_TYPE.NEW;
                    break;
                case 1:
                    FUNC = ORDER_TYPE.CANCEL;
                    break;
                case 2:
                    FUNC = ORDER_TYPE.MODIFY_PRICE;
                    break;
                case 3:
                    FUNC = ORDER_TYPE.MODIFY_QTY;
                    break;
            }


            // The symbol is rebuilt from the current inputs rather than read from the box as
            // typed, so an edit made after pressing the generate button is overwritten.
            this.tb20Code.Text = GenFullSymbol();
            string code20 = this.tb20Code.Text; 

            // The request id is taken before the call and passed into Order. The value Order
            // returns then replaces it and is read as a result code.
            RequestID = this.tfcom.GetRequestId();

            // New orders use the shorter overload. Cancel and modify calls also pass the web id,
            // count and order-number boxes that identify the existing order, and they trim the
            // sub-account, which the new-order call sends as typed.
            if (FUNC == ORDER_TYPE.NEW)
            {
                RequestID = this.tfcom.Order(ORDER_TYPE.NEW,
                                Market, RequestID,
                                tbTBrokerID.Text, tbTAccount.Text, tbTSubAccount.Text, code20,
                                BS, Price, Price2, ROD, Qty, OPENCLOSE, OFFICE);
            }
            else
            {
                RequestID = this.tfcom.Order(FUNC, Market, RequestID,
                                tbTBrokerID.Text, tbTAccount.Text, tbTSubAccount.Text.Trim(), code20,
                                BS, Price, Price2, ROD, Qty, OPENCLOSE, OFFICE, tbMWebID.Text, tbMCnt.Text, tbMOrderNo.Text);
            }

            // A result of 0 shows nothing, and any other value is passed to GetOrderErrMsg and its
            // text is shown.
            if (RequestID != 0)
            {
                MessageBox.Show(this.tfcom.GetOrderErrMsg(RequestID));
            }

        }

        /// <summary>
        /// Builds the full contract symbol through tfcom from the symbol, year-month, strike,
        /// call/put and side boxes, choosing the generator by market and by single or multi-leg
        /// mode.
        /// </summary>
        private string GenFullSymbol()
        {
            string strAns = "";
            // Combo indices 0 and 2 (FUTURE and KMFUTURE in btnOrder_Click) are futures. Every
            // other index, including -1, is handled as options.
            if (cbMarket.SelectedIndex == 0 || cbMarket.SelectedIndex == 2)
            {
                if (this.rbSingle.Checked == true)
                {
                    // A single-leg future passes an empty second year-month. The multi-leg branch
                    // passes tbTComym2 so that a spread symbol is built.
                    strAns = this.tfcom.GenFutSymbol(tbTSymbol.Text, tbTComym.Text, "");
                }
                else
                {
                    strAns = this.tfcom.GenFutSymbol(tbTSymbol.Text, tbTComym.Text, tbTComym2.Text);
                }
            }
            else
            {
                if (this.rbSingle.Checked == true)
                {
                    strAns = this.tfcom.GenOptSymbol(tbTSymbol.Text, tbTComym.Text, tbTStrikePrice.Text, tbTCallPut.Text);
                }
                else
                {
                    // A two-leg option symbol needs strike, call/put and side for each leg, taken
                    // from the unsuffixed boxes and the boxes with a 2 suffix.
                    strAns = this.tfcom.GenOptDoubleSymbol(tbTSymbol.Text, tbTComym.Text, tbTStrikePrice.Text, tbTCallPut.Text, tbTSide.Text,
                                               tbTComym2.Text, tbTStrikePrice2.Text, tbTCallPut2.Text, tbTSide2.Text);
                }
            }

            return strAns;
        }

        /// <summary>
        /// Builds a foreign order from the F-prefixed controls and sends it with tfcom.FOrder. Most
        /// choices are read from the first character of a combo or text box, so an empty box throws
        /// IndexOutOfRangeException.
        /// </summary>
        private void btnForder_Click(object sender, EventArgs e)
        {
            // The kind is always ORDER from this handler.
            ORDER_KIND KIND = ORDER_KIND.ORDER;

            ORDER_TYPE FUNC = ORDER_TYPE.NEW;
            
            // 'M' modify, 'C' cancel, 'O' new. Any other first character leaves the NEW default.
            switch (cbFFunc.Text[0])
            {
                case 'M':
                    FUNC = ORDER_TYPE.MODIFY;
                    break;
                case 'C':
                    FUNC = ORDER_TYPE.CANCEL;
                    break;
                case 'O':
                    FUNC = ORDER_TYPE.NEW;
                    break;
            }

            MARKET_FLAG Market = MARKET_FLAG.FUTURE;

            switch (cbFMarket.Text[0])
            {
                case 'F':
                    Market = MARKET_FLAG.FUTURE;
                    break;
                case 'O':
                    Market = MARKET_FLAG.OPTION;
                    break;
            }

            string strExchange = cbExchange.Text;
            // Keeps only the text before the first colon, so an entry such as "ABC:description"
            // sends "ABC". Text with no colon is sent whole.
            if (strExchange.Contains(":"))
            {
                strExchange = strExchange.Substring(0, strExchange.IndexOf(':'));
            }

            // Strike and stop price use decimal.Parse and throw on blank text. The order price
            // uses TryParse, so blank or bad text quietly becomes 0.
            decimal STRIKEPRICE = decimal.Parse(tbStrikePrice.Text);
            decimal PRICE = 0;
            decimal.TryParse(tbFPrice.Text, out PRICE);
            
            decimal STOPPRICE = decimal.Parse(tbStopPrice.Text);
            // Convert.ToInt32 throws on blank or non-numeric text. Negative values are not
            // rejected here.
            int QTY = Convert.ToInt32(tbQty.Text);

            // The call/put code is sent as the raw first character, with no check of its value.
            char CP = tbFCP.Text[0];

            SIDE_FLAG BS = SIDE_FLAG.BUY;
            switch (tbBS.Text[0])
            {
                case 'B':
                    BS = SIDE_FLAG.BUY;
                    break;
                case 'S':
                    BS = SIDE_FLAG.SELL;
                    break;               
            }
            
            PRICE_FLAG Price = PRICE_FLAG.MARKET;
            // The price type comes from a leading digit: 1 market, 2 limit, 3 stop, 4 stop-limit.
            // Any other character leaves MARKET.
            switch (cbPF.Text[0])
            {
                case '1':
                    Price = PRICE_FLAG.MARKET;
                    break;
                case '2':
                    Price = PRICE_FLAG.LIMIT;
                    break;
                case '3':
                    Price = PRICE_FLAG.STOP;
                    break;
                case '4':
                    Price = PRICE_FLAG.STOPLIMIT;
                    break;
            }
            
            char DAYTRADE = cbDayTrade.Checked ? 'Y' : 'N';

            POSITION_EFFECT NEWCLOSE = POSITION_EFFECT.OPEN;
            // 'O' open, 'C' cover, 'A' auto. Any other character leaves OPEN.
            switch (cbFOpen.Text[0])
            {
                case 'O':
                    NEWCLOSE = POSITION_EFFECT.OPEN;
                    break;
                case 'C':
                    NEWCLOSE = POSITION_EFFECT.COVER;
                    break;
                case 'A':
                    NEWCLOSE = POSITION_EFFECT.AUTO;
                    break;
            }
            
            // FOK is the default here, whereas the domestic handler defaults to ROD. An
            // unrecognised first character keeps FOK.
            TIME_IN_FORCE ROD = TIME_IN_FORCE.FOK;
            switch (cbFROD.Text[0])
            {
                case 'F':
                    ROD = TIME_IN_FORCE.FOK;
                    break;
                case 'I':
                    ROD = TIME_IN_FORCE.IOC;
                    break;
                case 'R':
                    ROD = TIME_IN_FORCE.ROD;
                    break;
            }

            char MLEG = cbMleg.Checked ? 'Y' : 'N';

            // Second-leg defaults (empty symbol, BUY, year-month empty, strike 0, CP space) are
            // what FOrder receives when the multi-leg box is unchecked.
            string FSYMBOL = "";
            SIDE_FLAG BS2 = SIDE_FLAG.BUY;
            string fcomym = "";
            decimal STRIKEPRICE2 = 0;
            char CP2 = ' ';

            // The second-leg boxes are read only when multi-leg is checked, so they may stay blank
            // for single-leg orders. When it is checked, a blank second strike makes decimal.Parse
            // throw.
            if (MLEG == 'Y')
            {
                FSYMBOL = tbFSymbol2.Text.Trim();
                fcomym = tbFComym2.Text.Trim();

                switch (tbBS2.Text[0])
                {
                    case 'B':
                        BS2 = SIDE_FLAG.BUY;
                        break;
                    case 'S':
                        BS2 = SIDE_FLAG.SELL;
                        break;
                }
                
                STRIKEPRICE2 = decimal.Parse(tbStrikePrice2.Text);

                CP2 = tbFCP2.Text[0];
            }

            long RequestID = this.tfcom.GetRequestId();
            // Unlike btnOrder_Click, the request id is not overwritten. FOrder's result goes into
            // rc, and the original-order fields (source, sequence, order number, trade date, web
            // id, key-in) are passed for every function type.
            long rc = this.tfcom.FOrder(KIND, FUNC, RequestID,
                                      Market, tbFBrokerID.Text, tbFAccount.Text, tbSubAccount.Text, strExchange,
                                      tbFSymbol.Text, tbFComym.Text, STRIKEPRICE, CP, BS,
                                      Price, DAYTRADE, NEWCLOSE, ROD, PRICE, STOPPRICE, QTY,
                                      tbFIdno.Text, tbFCM.Text, tbFFUTAccount.Text,
                                      tbOrgSource.Text, tbOrgSEQ.Text, tbOrgOrdNo.Text, tbTradeDate.Text, tbWEBID.Text, tbKeyIn.Text,
                                      MLEG, FSYMBOL, BS2, fcomym, STRIKEPRICE2, CP2);

            // Any nonzero rc is turned into text with GetOrderErrMsg and shown. A result of 0
            // shows nothing.
            if (rc != 0)
            {
                MessageBox.Show(this.tfcom.GetOrderErrMsg(rc));
            }
        }

        private void btn1616_Click(object sender, EventArgs e)
        {
            // The market code is "I" only when the combo text is exactly 國內. Every other text,
            // including an empty one, sends "O".
            string market = (this.cbMK.Text == "國內" ? "I" : "O");

            // Logs the untrimmed broker, account and trader text joined with no separator, before
            // the query is sent.
            this.tfcom.WriterLog(this.txtBrkid.Text.Trim() + this.txtAcct.Text.Trim() + this.txtTrader.Text);

            long rc = this.tfcom.RetrivePositionSum(market,
                this.txtBrkid.Text.Trim(), this.txtAcct.Text.Trim(), this.txtTrader.Text.Trim(), this.txtGroup.Text.Trim());
            // Old rows are cleared after the request call returns, and then the 1616 tab is
            // brought forward.
            this.dgv1616.Rows.Clear();
            this.tcResult.SelectedTab = this.tp1616;
            
            // Only -1 is reported, as the no-query-permission message. Any other return value is
            // ignored by this handler.
            if (rc == -1)
            {
                MessageBox.Show("無查詢權限!!!");
            }
        }

        private void btn1618_Click(object sender, EventArgs e)
        {
            string market = (this.cbMK.Text == "國內" ? "I" : "O");

            // Same inputs as the 1616 query, but this handler does not clear dgv1618 before
            // switching to its tab.
            long rc = this.tfcom.RetrivePositionDetail(market,
                this.txtBrkid.Text.Trim(), this.txtAcct.Text.Trim(), this.txtTrader.Text.Trim(), this.txtGroup.Text.Trim());
            this.tcResult.SelectedTab = this.tp1618;
            
            if (rc == -1)
            {
                MessageBox.Show("無查詢權限!!!");
            }
        }

        private void btn1614_Click(object sender, EventArgs e)
        {
            string market = (this.cbMK.Text == "國內" ? "I" : "O");

            // Adds contract filters (commodity, year-month, strike, CP) and exchange to the shared
            // account fields, all trimmed.
            long rc = this.tfcom.RetriveCOVER(market,
                this.txtBrkid.Text.Trim(), this.txtAcct.Text.Trim(), this.txtTrader.Text.Trim(),
                this.txtComid_T.Text.Trim(), this.txtComYM_T.Text.Trim(), this.txtStrikePrice_T.Text.Trim(), this.txtCP_T.Text.Trim(),
                this.tbExchange.Text.Trim(), this.txtGroup.Text.Trim());
            this.tcResult.SelectedTab = this.tp1614;
            
            if (rc == -1)
            {
                MessageBox.Show("無查詢權限!!!");
            }
        }

        private void btn1624_Click(object sender, EventArgs e)
        {
            string market = (this.cbMK.Text == "國內" ? "I" : "O");

            // Of the query handlers, only this one takes a request id and passes it to tfcom,
            // placed just before the group argument.
            long requestID = this.tfcom.GetRequestId();
            long rc = this.tfcom.RetriveCOVERDetail(market,
                this.txtBrkid.Text.Trim(), this.txtAcct.Text.Trim(), this.txtTrader.Text.Trim(),
                this.txtComid_T.Text.Trim(), this.txtComYM_T.Text.Trim(), this.txtStrikePrice_T.Text.Trim(), this.txtCP_T.Text.Trim(),
                this.tbExchange.Text.Trim(), requestID, this.txtGroup.Text.Trim());
            this.tcResult.SelectedTab = this.tp1624;
            
            if (rc == -1)
            {
                MessageBox.Show("無查詢權限!!!");
            }
        }

        private void btn1626_Click(object sender, EventArgs e)
        {
            string market = (this.cbMK.Text == "國內" ? "I" : "O");

            // The margin query uses only the shared market, broker, account, trader and group
            // inputs.
            long rc = this.tfcom.RetriveFMargin(market,
                this.txtBrkid.Text.Trim(), this.txtAcct.Text.Trim(), this.txtTrader.Text.Trim(),
                this.txtGroup.Text.Trim());
            this.tcResult.SelectedTab = this.tp1626;
            if (rc == -1)
            {
                MessageBox.Show("無查詢權限!!!");
                return;
            }
        }

        private void btnStrikeData_Click(object sender, EventArgs e)
        {
            string market = (this.cbMK.Text == "國內" ? "I" : "O");
            // "1" is sent only when the combo text is exactly 到期履約, and every other text sends
            // "2". The last argument is always the fixed "*".
            string QUERY_KIND = this.cbStrikeType.Text == "到期履約" ? "1" : "2";
            // This query and the one in btnCoverH_Click do not switch tcResult, so whichever tab
            // is currently shown stays in front.
            long rc = this.tfcom.RetriveStrikeDetail(market,
                    this.txtBrkid.Text.Trim(), this.txtAcct.Text.Trim(), this.txtTrader.Text.Trim(), this.txtGroup.Text.Trim(),
                    QUERY_KIND, tbsdateb.Text.Trim(), tbsdatee.Text.Trim(), tbsexch.Text.Trim(), tbscomid.Text.Trim(), "*");

            if (rc == -1)
            {
                MessageBox.Show("無查詢權限!!!");
                return;
            }

        }

        private void btnCoverH_Click(object sender, EventArgs e)
        {
            string market = (this.cbMK.Text == "國內" ? "I" : "O");
            // Sends the shared account fields plus the begin and end date boxes, trimmed and not
            // validated here.
            long rc = this.tfcom.RetriveCoverDHistory(market,
                                             txtBrkid.Text.Trim(),
                                             txtAcct.Text.Trim(),
                                             txtTrader.Text.Trim(),
                                             txtGroup.Text.Trim(),
                                             tbcdateb.Text.Trim(),
                                             tbcdatee.Text.Trim());
            if (rc == -1)
            {
                MessageBox.Show("無查詢權限!!!");
                return;
            }
        }

        private void btnReciprocate_Click(object sender, EventArgs e)
        {
            // The side is case-insensitive here, unlike in btnOrder_Click: "b..." and "B..." both
            // give BUY. An empty box makes Substring throw.
            SIDE_FLAG TBS = tbTXBS.Text.Substring(0, 1).ToUpper().Equals("B") ? SIDE_FLAG.BUY : SIDE_FLAG.SELL;

            int TQTY = 0;
            // A quantity that fails to parse becomes 0 and is still sent.
            int.TryParse(tbTXQty.Text, out TQTY);

            long rc = this.tfcom.SendReciprocateRequest(tbTXBrk.Text.Trim(),
                                             tbTXAcct.Text.Trim(),
                                             tbTXYM.Text.Trim(),
                                             TBS,
                                             TQTY);
            if (rc == -1)
            {
                MessageBox.Show("無權限!!!");
                return;
            }
        }

        /// <summary>
        /// Sends a TWD/USD conversion request and turns known negative return codes into messages.
        /// </summary>
        private void btnExCurrency_Click(object sender, EventArgs e)
        {
            long rc;
            decimal EXAMT;
            decimal.TryParse(tbExAmt.Text, out EXAMT);
            // One check rejects both unparsable text (TryParse leaves 0) and a typed zero.
            // Negative amounts pass this check.
            if (EXAMT == 0)
            {
                MessageBox.Show("金額輸入錯誤");
                return;
            }

            this.tcResult.SelectedTab = tpMessage;
            // Combo index 0 selects TwdUsd. Every other index, including no selection, selects
            // UsdTwd.
            Currency_Excode EXKIND = cbExKind.SelectedIndex == 0 ? Currency_Excode.TwdUsd : Currency_Excode.UsdTwd;
            rc = this.tfcom.ExchangeCurrency(tbExBrokerid.Text,
                                            tbExAcctno.Text,
                                            EXKIND,
                                            EXAMT);
            
            string strErrMsg = "";
            // Codes 0, -1, -3, -4 and -13 have fixed texts, and any other code is shown with its
            // number, for example -2 gives "Unknow Code: -2".
            switch (rc)
            {
                case 0:
                    strErrMsg = "";
                    break;
                case -1:
                    strErrMsg = "尚未連線";
                    break;
                case -3:
                    strErrMsg = "尚未安裝簽章元件";
                    break;
                case -4:
                    strErrMsg = "無此帳號查詢權限";
                    break;
                case -13:
                    strErrMsg = "找不到有效憑證";
                    break;
                default:
                    strErrMsg = "Unknow Code: " + rc.ToString();
                    break;
            } 
                        
            // Success (0) maps to an empty string, so no box is shown.
            if(strErrMsg != "")
            {
                MessageBox.Show(strErrMsg);
            }
        }

        private void button5_Click(object sender, EventArgs e)
        {
            // Service-fee query; it reads its own 1631 input boxes rather than the shared account
            // fields.
            long rc = this.tfcom.RetriveServiceFee(this.txt1631brokerid.Text,
                                            this.txt1631acct.Text,
                                            this.txt1631trader.Text,
                                            this.txt1631g.Text);
            this.tcResult.SelectedTab = this.tp1631;
            if (rc == -1)
            {
                MessageBox.Show("無查詢權限!!!");
            }
        }

        /// <summary>
        /// Sends a withdrawal request. It uses the same non-zero amount check as
        /// btnExCurrency_Click and switches to the 1633 tab before calling tfcom.
        /// </summary>
        private void button6_Click(object sender, EventArgs e)
        {
            long rc;
            decimal EXAMT;
            decimal.TryParse(this.wamt.Text, out EXAMT);
            if (EXAMT == 0)
            {
                MessageBox.Show("金額輸入錯誤");
                return;
            }

            this.tcResult.SelectedTab = this.tp1633;
            // The TWD kind is chosen only when rba is checked. Otherwise the kind is USD.
            Withdraw_Kind EXKIND = rba.Checked ? Withdraw_Kind.TWD : Withdraw_Kind.USD;

            // Only the first three characters of the currency text are sent, and text shorter than
            // three characters makes Substring throw.
            string currency = this.wcurrency.Text.Substring(0, 3);
            string pwd = tbwithdrawpwd.Text.Trim();
            rc = this.tfcom.ApplyWithdraw(
                                            this.wborkerid.Text, this.wacct.Text,
                                            currency, EXAMT, EXKIND,
                                            this.wwebid.Text, this.wseqno.Text,
                                            pwd);

            // Any nonzero result is described with GetOrderErrMsg, the same lookup the order
            // handlers use.
            if (rc != 0)
            {
                MessageBox.Show(this.tfcom.GetOrderErrMsg(rc));
                return;
            }
        }


    }
}
