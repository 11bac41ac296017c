/*
 * Handles every callback from the TaiFexCom connection and turns it into grid rows and log lines
 * on the form. OnRcvMessage switches on the package's DT value, casts the package to its concrete
 * class, and either refills one result grid, appends a report row, or writes ToLog text.
 * OnRcvServerTime, OnRecoverStatus and OnGetStatusUpdateUI show clock, link quality, recovery
 * progress and connection state. Each message goes through AddInfo, which puts the newest
 * timestamped line at the top of the Info grid. The tfcom connection and the encoding used to
 * decode status bytes are form state shared by these handlers.
 */
using System;
using System.Windows.Forms;
using System.Text;
using Intelligence;
using Package;
using Smart;

namespace TradeComExample
{
    public partial class Form1 : Form
    {
        #region 查詢1614 權益總值
        /// <summary>
        /// Entry point for every package the connection delivers. The first three handlers in this
        /// file switch to the UI thread before they touch controls. Query replies clear their grid
        /// and then rebuild it, so a grid only shows the latest reply. Order reports and rejections
        /// add one row to their grid without clearing it, so they pile up over the session.
        /// </summary>
        private void OnRcvMessage(object sender, PackageBase package)
        {
            // The event can be raised on a worker thread. Invoke blocks until the UI thread has
            // run this same method with the same arguments, and the return stops the body from
            // running a second time on the worker thread.
            if (this.InvokeRequired)
            {
                OnRcvMessage_EventHandler f = OnRcvMessage;
                this.Invoke(f, sender, package);
                return;
            }
            // Each case casts to the concrete class for that value. If a package's DT did not
            // match its real type, the cast would throw InvalidCastException. Values with no case
            // go to default and are dropped.
            switch ((DT)package.DT)
            {
                case DT.P001503:
                    P001503 p1503 = (P001503)package;
                    // A nonzero Code means the login failed. The readable text comes from
                    // tfcom.GetMessageMap for that code, and on success the full package is logged
                    // through ToLog.
                    if (p1503.Code != 0)
                    {
                        AddInfo("登入失敗 CODE = " + p1503.Code + " " + tfcom.GetMessageMap(p1503.Code));
                    }
                    else
                    {
                        AddInfo("登入成功 ");
                        AddInfo(p1503.ToLog());
                    }
                    break;
                case DT.P001507:
                    P001507 p1507 = (P001507)package;
					AddInfo("前次登入:" + p1507.ToLog());
                    break;
                case DT.P001753:
                    P001753 p1753 = (P001753)package;
                    AddInfo(p1753.ToLog());
                    break;
                case DT.P001701:
                    P001701 p1701 = (P001701)package;
                    AddInfo(p1701.ToLog());
                    break;
                case DT.P001702:
                    P001702 p1702 = (P001702)package;
                    AddInfo(p1702.ToLog());
                    break;
                case DT.P001614:
                    P001614 package1614 = (P001614)package;
                    // The summary line is logged before the grid is touched, so even an empty
                    // reply leaves its code and row count in the Info log.
                    AddInfo(string.Format("Receive {0} Code:{1} Rows:{2}", "1614", package1614.Code, package1614.Rows));
                    // The grid is cleared before the Rows check, so a reply with zero rows still
                    // empties dgv1614 and leaves no stale data.
                    dgv1614.Rows.Clear();
                    if (package1614.Rows > 0)
                    {
                        foreach (P001614_2 item in package1614.p001614_2)
                        {
                            // DataGridView fills cells in array order, so this field order must
                            // match the column order of dgv1614. Reordering the fields or the
                            // columns shifts every value into the wrong column.
                            string[] row = new string[] { item.BrokerId, item.Account, item.Group, item.Trader, item.Exchange, item.ComID, item.ComYM, item.StrikePrice, item.CP, item.CURRENCY, item.PRTLOS, item.CTAXAMT, item.ORIGNFEE, item.OSPRTLOS, item.Qty,item.OSPRTLOS_TWD};
                            dgv1614.Rows.Add(row);
                        }
                    }
                    break;
                #endregion

                #region 查詢1616 權益數
                case DT.P001616:
                    P001616 package1616 = (P001616)package;
                    // Here the grid is cleared before logging. AddInfo only writes to Info, so the
                    // order of these two steps does not matter.
                    dgv1616.Rows.Clear();
                    AddInfo(string.Format("Receive {0} Code:{1} Rows:{2}", "1616", package1616.Code, package1616.Rows));
                    if (package1616.Rows > 0)
                    {
                        foreach (P001616_2 item in package1616.p001616_2)
                        {
                            string[] row = new string[] { item.BrokerId, item.Account, item.Group, item.Trader, item.Exchange, item.ComType, item.ComID, item.ComYM, item.StrikePrice, item.CP, item.BS, item.DeliveryDate, item.Currency, item.OTQty, item.TrdPrice, item.MPrice, item.PRTLOS, item.DealPrice };
                            dgv1616.Rows.Add(row);
                        }
                    }
                    break;        
                #endregion

                #region 查詢1618 歷史交易資料查詢
                case DT.P001618:
                    P001618 package1618 = (P001618)package;
                    dgv1618.Rows.Clear();
                    AddInfo(string.Format("Receive {0} Code:{1} Rows:{2}", "1618", package1618.Code, package1618.Rows));
                    if (package1618.Rows > 0)
                    {
                        foreach (P001618_2 item in package1618.p001618_2)
                        {
                            // Each row holds one trade and then its offset record, the fields with
                            // a 2 suffix after the inline comment. Enum-like fields are turned
                            // into text with ToString. Columns in dgv1618 must follow this exact
                            // sequence for both halves.
                            string[] row = new string[] { item.BrokerId, item.Account, item.Group, item.Trader, item.Exchange, item.SeqNo, item.FcmActNo, item.TradeType, item.FCM, item.DeliveryDate, item.CloseDate, item.WEB, item.Cnt, item.OrdNo, item.MarketNo, item.sNo, item.TradeDate, item.ComID, item.BS.ToString(), item.ComType.ToString(), item.CP.ToString(), item.StrikePrice, item.ComYM, item.Qty, item.TrdPrice, item.MPrice, item.PRTLOS, item.InitialMargin, item.MTMargin,item.Currency,item.DealPrice,item.MixQty,item.DayTrade.ToString(),item.SPREAD.ToString(),item.spKey.ToString(),
							//Offset Record
							item.OrdNo2,item.MarketNo2,item.sNo2,item.TradeDate2,item.ComID2,item.BS2.ToString(),item.ComType2.ToString(),item.CP2.ToString(),item.StrikePrice2,item.ComYM2,item.Qty2,item.TrdPrice2,item.MPrice2,item.PRTLOS2,item.InitialMargin2,item.MTMargin2,item.Currency2,item.DealPrice2,item.MixQty2,item.DayTrade2.ToString()
							};
                            dgv1618.Rows.Add(row);
                        }
                    }
                    break;
                #endregion

                #region 查詢1624 沖銷查詢
                case DT.P001624:
                    P001624 package1624 = (P001624)package;
                    dgv1624.Rows.Clear();
                    AddInfo(string.Format("Receive {0} Code:{1} Rows:{2}", "1624", package1624.Code, package1624.Rows));
                    if (package1624.Rows > 0)
                    {
                        foreach(P001624_2 b in package1624.p001624_2)
                        {
                            // Both sides of an offset pair share one row: fields ending in 1 and 2
                            // sit side by side, so the column layout of dgv1624 depends on this
                            // interleaving.
                            string[] row = new string[] { b.BrokerId, b.Account, b.Group, b.Trader, b.Exchange, b.OccDT, b.TrdDT1, b.OrdNo1, b.FirmOrd1, b.OffsetSpliteSeqNo, b.TrdDT2, b.OrdNo2, b.FirmOrd2, b.OffsetSpliteSeqNo2, b.OffsetCode.ToString(), b.offset.ToString(), b.BS.ToString(), b.ComID, b.ComYM, b.StrikePrice, b.CP.ToString(),b.ComID2, b.Qty1, b.Qty2, b.TrdPrice1, b.TrdPrice2, b.PRTLOS,b.AENO,b.Currency,b.CTAXAMT,b.ORIGNFEE,b.Premium1,b.Premium2,b.InNo1,b.InNo2,b.Cnt1,b.Cnt2,b.OSRTLOS};
                            dgv1624.Rows.Add(row);
                        }
                    }
                    break;
                #endregion

                #region 查詢1626 風控浮動
                case DT.P001626:
                    P001626 package1626 = (P001626)package;
                    // This reply reports its size in Count, not Rows. Count is both logged as
                    // "Rows" and used as the guard for filling dgv1626.
                    AddInfo(string.Format("Receive {0} Code:{1} Rows:{2}", "1626", package1626.Code, package1626.Count));
                    dgv1626.Rows.Clear();
                    if (package1626.Count > 0)
                    {
                        foreach(var x in package1626.p001626_2)
                        {
                            // This is the widest balance row in the file. A column added to
                            // dgv1626 needs a value inserted at the same position in this array,
                            // or every later column shifts by one.
                            string[] row = new string[]{x.BrokerId,x.Account,x.Group,x.Trader,x.Currency,x.LCTDAB,x.ORIGNFEE,x.TAXAMT,x.CTAXAMT,x.DWAMT,x.OSPRTLOS,x.PRTLOS,x.BMKTVAL,x.SMKTVAL,x.OPREMIUM,x.TPREMIUM,x.EQUITY,x.IAMT,x.MAMT,x.EXCESS,x.ORDEXCESS,x.ORDAMT,x.ExProfit,x.Premium,x.PTime,x.FloatProfit,x.LASSPRTLOS,x.CLOSEAMT,x.ORDIAMT,x.ORDMAMT,x.DayTradeAMT,x.ReductionAMT,x.CreditAMT,x.balance,x.IPremium,x.OPremium,x.Securities,x.SecuritiesOffset,x.OffsetAMT,x.Offset,x.FULLMTRISK,x.FULLRISK,x.MarginCall,x.SellVerticalSpread,x.StrikePrice,x.ActMarketValue,x.TPRTLOS,x.MarginCall1,x.AddMargin,x.ORDAMTNOCN,x.WithdrawMnt };
                            dgv1626.Rows.Add(row);
                        }
                    }
                    break;
                #endregion

                #region 查詢1628 裁減結果
                case DT.P001628:
                    P001628 p1628 = (P001628)package;
                    // No grid for this reply: only the result code and ErrorMsg reach the log.
                    AddInfo(string.Format("Receive {0} Code:{1} Msg:{2}", "1628", p1628.Code, p1628.ErrorMsg));
                    break;
                #endregion

                #region 查詢1643 選擇權歷史成交
                case DT.P001643:
                    P001643 package1643 = (P001643)package;
                    AddInfo(string.Format("Receive {0} Code:{1} Rows:{2}", "1643", package1643.Code, package1643.Rows));
                    dgv1643.Rows.Clear();
                    if (package1643.Rows > 0)
                    {
                        // The row items come from Detail here, not from a p001643_2-style list as
                        // in the earlier cases.
                        foreach (P001643_2 item in package1643.Detail)
                        {
                            string[] row = new string[] { item.BrokerId, item.Account, item.Group, item.Trader, item.DueDate, item.TrdDate, item.OrdNo, item.FirmOrd, item.SeqNo, item.Exchange, item.ComID, item.ComYM , item.StrikePrice, item.CP.ToString(), item.BS.ToString(), item.Qty, item.TaxCurr, item.TaxAmt, item.FeeCurr, item.FeeAmt, item.TrdCurr, item.Premium, item.TrdPre};
                            dgv1643.Rows.Add(row);
                        }
                    }
                    break;
                #endregion

                #region 查詢1645 選擇權沖銷查詢
                case DT.P001645:
                    P001645 package1645 = (P001645)package;
                    AddInfo(string.Format("Receive {0} Code:{1} Rows:{2}", "1645", package1645.Code, package1645.Rows));
                    dgv1645.Rows.Clear();
                    if (package1645.Rows > 0)
                    {
                        foreach (P001645_2 item in package1645.Detail)
                        {
                            string[] row = new string[] { item.Market, item.BrokerId, item.Account, item.Group, item.Trader, item.Exchange, item.OccDT, item.TrdDT1, item.OrdNo1, item.FirmOrd1, item.OffsetSpliteSeqNo, item.TrdDT2, item.OrdNo2, item.FirmOrd2, item.OffsetSpliteSeqNo2, item.OffsetCode.ToString(), item.offset.ToString(), item.BS.ToString(), item.ComID, item.ComYM, item.StrikePrice, item.CP.ToString(),item.ComID2, item.Qty1, item.Qty2, item.TrdPrice1, item.TrdPrice2, item.PRTLOS,item.AENO, item.Currency, item.CTAXAMT, item.ORIGNFEE, item.Premium1, item.Premium2, item.InNo1, item.InNo2, item.Cnt1, item.Cnt2, item.CurrencyRate };
                            dgv1645.Rows.Add(row);
                        }
                    }
                    break;
                #endregion

                #region 查詢 1655 選擇權即時成交回報查詢
                case DT.P001655:
                    P001655 p001655 = (P001655)package;
                    // Code and ErrMessage are joined with no separator between them. For example,
                    // Code "0" with an empty ErrMessage logs just "Code:0".
                    AddInfo(string.Format("Receive {0} Code:{1}{2} Rows:{3}", "1655", p001655.Code, p001655.ErrMessage, p001655.Rows));

                    dgv1655.Rows.Clear();
                    if (p001655.Rows > 0)
                    {
                        foreach (P001655_2 item in p001655.Detail)
                        {
                            string[] row = new string[] { item.BrokerId, item.Account, item.Group, item.Trader, item.Exchange, item.Symbol,item.ComYM, item.StrikePrice, item.CP.ToString(),item.Market.ToString(),item.Offset.ToString(),item.BS.ToString(), item.Price, item.AvgPrice, item.OrdQty, item.DealQty, item.TradeDate, item.DealTime,item.OrdNo,item.Source.ToString(),item.OrdCNT };
                            dgv1655.Rows.Add(row);
                        }
                    }
                    break;
                #endregion

                #region 查詢1665 網路批次互抵申請 08.17新增查詢回覆項

                case DT.P001665:
                    P001665 P1665 = (P001665)package;
                    // Replies for this and the next two cases are logged as ToLog text with a
                    // fixed prefix. Cases 1667 and 1669 use the same prefix text, so their log
                    // lines differ only in the ToLog content.
                    AddInfo("網路批次互抵申請:" + P1665.ToLog());
                    break;
                #endregion

                #region 查詢1667 大小台拆組申請
                case DT.P001667:
                    P001667 P1667 = (P001667)package;
                    AddInfo("網路拆組申請:" + P1667.ToLog());
                    break;
                #endregion

                #region 查詢1669 跨商品拆組申請
                case DT.P001669:
                    P001669 P1669 = (P001669)package;
                    AddInfo("網路拆組申請:" + P1669.ToLog());
                    break;
                #endregion

                #region 查詢 大小台互抵完成
                case DT.P001647:
                    P001647 package1647 = (P001647)package;
                    // The ID is a plain join of BrokerId and Account with no separator. For
                    // example, "ABC" and "123" give "ABC123".
                    string ALGO_ID = package1647.BrokerId + package1647.Account;

                    // Status is compared as a string. Only "0" counts as success, and any other
                    // value, null included, takes the failure branch. The success text follows the
                    // ID directly, while the failure text starts with a space.
                    if (package1647.Status == "0")
                    {
                        AddInfo(ALGO_ID + "大小台互抵成功: 大台 " + package1647.Qty1 + " ,小台 " + package1647.Qty2);
                    }
                    else
                    {
                        AddInfo(ALGO_ID + " 大小台互抵失敗");
                    }
                    break;
                #endregion

                #region 查詢1631 期貨證金試算項
                case DT.P001631:
                    P001631 package1631 = (P001631)package;
                    AddInfo(string.Format("Receive {0} Code:{1} Rows:{2}", "1631", package1631.Code, package1631.Count));
                    dgv1631.Rows.Clear();
                    if (package1631.Count > 0)
                    {
                        foreach (P001631_2 item in package1631.p001631_2)
                        {
                            string[] row = new string[] { item.BrokerId, item.Account, item.Group, item.Trader, item.Kind, item.Class, item.Qty, item.Method.ToString(), item.Rule.ToString(), item.Amt, item.Rate, item.Currency};
                            dgv1631.Rows.Add(row);
                        }
                    }
                    break;
                #endregion

                #region 查詢154# 出入金匯率查詢
                #region 查詢1651 期貨證金試算項
                case DT.P001651:
                    P001651 p1651 = (P001651)package;
                    // Only the code is logged, without a row count, because this reply carries one
                    // record rather than a list.
                    AddInfo(string.Format("Receive {0} Code:{1}", "1651", p1651.Code));
                    string[] row1651 = new string[] { p1651.Webid, p1651.Seqno, p1651.ApplyNo, p1651.UpdateTime, p1651.ApplyDate, p1651.ApplyTime, p1651.AMT, p1651.Code, p1651.ErrorMsg };
                    // The single record is appended to dgv1633 without clearing it, so each reply
                    // adds one more row to that grid.
                    dgv1633.Rows.Add(row1651);
                    break;
                #endregion
                #region 查詢1635 期貨出金記錄
                case DT.P001635:
                    P001635 package1635 = (P001635)package;
                    // Like 1626, this reply is sized by Count, which is logged under the "Rows"
                    // label.
                    AddInfo(string.Format("Receive {0} Code:{1} Rows:{2}", "1635", package1635.Code, package1635.Count));
                    dgv1635.Rows.Clear();
                    if (package1635.Count > 0)
                    {
                        foreach (P001635_2 item in package1635.p001635_2)
                        {
                            string[] row = new string[] { item.Webid, item.Seqno, item.Market, item.Type, item.UpdateDate, item.WithdrawNo,item.BankNo,item.BankAccount,item.Currency,item.Amt,item.NTAmt,item.Status};
                            dgv1635.Rows.Add(row);
                        }
                    }
                    break;
                #endregion
                #endregion

                #region 查詢1657 客戶最新委詢價進度查詢
                case DT.P001657:
                    P001657 package1657 = (P001657)package;
                    // Sized by RowsCount and shown only in the log: the summary line first, then
                    // the full ToLog dump. No grid is filled.
                    AddInfo(string.Format("Receive {0} Code:{1} Rows:{2}", "1657", package1657.Code, package1657.RowsCount));
                    AddInfo(package1657.ToLog());
                    break;
                #endregion

                #region 查詢1659 選擇權權益數
                case DT.P001659:
                    P001659 package1659 = (P001659)package;
                    // The log label is fixed text rather than the "Receive {0}" pattern, so it
                    // shows only Code and Count.
                    AddInfo(string.Format("夜盤商品權益數<1659> Code:{0} Rows:{1}", package1659.Code, package1659.Count));
                    dgv1659.Rows.Clear();
                    if (package1659.Count > 0)
                    {
                        foreach (P001659_2 item in package1659.Detail)
                        {
                            // Row order follows the fields of each Detail item, starting with
                            // MType. dgv1659 columns must be laid out in the same sequence.
                            string[] row = new string[] { item.MType, item.BrokerId,item.Account,item.Group,item.Trader,item.Currency, item.LCTDAB, item.ORIGNFEE, item.TAXAMT, item.CTAXAMT, item.DWAMT, item.OSPRTLOS, item.PRTLOS, item.BMKTVAL, item.SMKTVAL, item.OPREMIUM, item.TPREMIUM, item.EQUITY, item.IAMT, item.MAMT, item.EXCESS, item.MoneyCall, item.ExProfit, item.Premium, item.ORDIAMT, item.ORDMAMT, item.ReductionAMT, item.ReductionMAMT, item.FULLRISK, item.AddMargin, item.SUTRATE, item.PremiumVal, item.RiskRate, item.FloatProfit, item.ActMarketValue, item.MarginCall, item.Balance, item.SecuritiesOffset, item.BookAmt };
                            dgv1659.Rows.Add(row);
                        }
                    }
                    break;
                #endregion

                #region 查詢1649 網路批次互抵即時回報
                case DT.P001649:
                    P001649 p001649 = (P001649)package;
                    AddInfo("網路批次互抵申請:" + p001649.ToLog());
                    break;
                #endregion

                #region 查詢2002 客戶有效單回報
                case DT.P002002:
                    PT02002 PT2002 = (PT02002)package;
                    AddInfo(PT2002.ToLog());
                    break;
                #endregion

                #region 查詢2010 送出期權複式單被攔，系統核退之委託回報
                case DT.P002010:
                    PT02010 p002010 = (PT02010)package;
                    // The whole report is logged through the base-class reference before its
                    // fields are copied into a row.
                    AddInfo(package.ToLog());
                    // Appended without clearing, so dgv2010 gathers one row per rejection report
                    // as it arrives.
                    string[] row2 = new string[] { p002010.OrderFunc.ToString(), p002010.FrontOffice.ToString(), p002010.BrokerId, p002010.Account, p002010.OrderNo, p002010.TradeDate, p002010.ReportTime, p002010.ClientOrderTime, p002010.WebID, p002010.CNT,p002010.TimeInForce.ToString(),p002010.Symbol,p002010.Side.ToString(),p002010.PriceMark.ToString(),p002010.Price,p002010.PositionEffect.ToString(),p002010.BeforeQty,p002010.AfterQty,p002010.Code,p002010.ErrMsg,p002010.Trader,p002010.Market,p002010.ReportTime2};
                    dgv2010.Rows.Add(row2);
                    break;
                #endregion

                #region 查詢2011 送出期權複式單，第一腳成交即時回報序號
                case DT.P002011:
                    PT02011 p002011 = (PT02011)package;
                    AddInfo(package.ToLog());
                    // This report is logged twice: the full ToLog text, then a short line with
                    // just the OrderNo in brackets.
                    AddInfo(string.Format("RCV {0} [{1}]", "2011", p002011.OrderNo));
                    // Each row carries the combined fill plus both legs, Symbol1/Symbol2 with
                    // their price, quantity and side. The column order of dgv2011 must match.
                    string[] row2011 = new string[] { p002011.OrderFunc.ToString(), p002011.FrontOffice.ToString(), p002011.BrokerId, p002011.Account, p002011.OrderNo, p002011.TradeDate, p002011.ReportTime, p002011.WebID, p002011.CNT, p002011.Symbol, p002011.Side.ToString(), p002011.Market.ToString(), p002011.DealPrice, p002011.DealQty, p002011.CumQty, p002011.LeaveQty, p002011.MarketNo, p002011.Symbol1, p002011.DealPrice1, p002011.Qty1, p002011.BS1.ToString(), p002011.Symbol2, p002011.DealPrice2, p002011.Qty2, p002011.BS2.ToString(), p002011.Trader,p002011.ReportTime2 };
                    dgv2011.Rows.Add(row2011);
                    break;
                #endregion

                #region 查詢3302 國內期權單式回報
                case DT.P003302:
                    PT03302 PT3302 = (PT03302)package;
                    AddInfo(PT3302.ToLog());
                    break;
                #endregion

                #region 查詢3310 送出國內<單式委託>回報
                case DT.P003310:
                    PT03310 PT3310 = (PT03310)package;
                    // The log line shows ErrCode, CNT and ASorderNo, so one order reply can be
                    // tied to its later fill reports in the grid.
                    AddInfo(string.Format("Receive {0} ErrCode:{1} CNT:{2} ASorderNo:{3}", "3310", PT3310.ErrCode, PT3310.CNT, PT3310.ASorderNo));
                    string[] row3310 = new string[] { PT3310.OrderFunc.ToString(), PT3310.Exchange, PT3310.FCM, PT3310.FFUT_ACCOUNT, PT3310.ORDNO, PT3310.ASorderNo, PT3310.BrokerId, PT3310.Account, PT3310.AE, PT3310.TradeDate, PT3310.ReportTime,PT3310.WEBID,PT3310.SOURCE,PT3310.OrgCnt,PT3310.CNT,PT3310.Symbol, PT3310.ComYM, PT3310.StrikePrice, PT3310.CP.ToString(),PT3310.BS.ToString(), PT3310.TimeInForce.ToString(),PT3310.PriceFlag.ToString(),PT3310.PositionEffect.ToString(),PT3310.DayTrade.ToString(),PT3310.Price, PT3310.StopPrice, PT3310.BeforeQty,PT3310.AfterQty,PT3310.KeyIn,PT3310.ErrCode,PT3310.ErrMsg};
                    dgv3310.Rows.Add(row3310);
                    break;
                #endregion

                #region 查詢3311 送出國內<單式委託>即時回報序號
                case DT.P003311:
                    PT03311 PT3311 = (PT03311)package;
                    // Fill reports log only CNT. The full details, including deal, average price
                    // and leaves quantity, go into dgv3311.
                    AddInfo(string.Format("RCV {0} [{1}]", "3311", PT3311.CNT));
                    string[] row3311 = new string[] { PT3311.OrderFunc.ToString(), PT3311.Exchange, PT3311.FCM, PT3311.FFUT_ACCOUNT, PT3311.ORDNO, PT3311.ASorderNo, PT3311.BrokerId, PT3311.Account, PT3311.AE, PT3311.TradeDate, PT3311.ReportTime,PT3311.WEBID,PT3311.SOURCE, PT3311.CNT,PT3311.Symbol, PT3311.ComYM, PT3311.StrikePrice, PT3311.CP.ToString(),PT3311.BS.ToString(), PT3311.TimeInForce.ToString(),PT3311.PriceFlag.ToString(),PT3311.PositionEffect.ToString(),PT3311.DayTrade.ToString(),PT3311.DealPrice, PT3311.AvgPrice, PT3311.DealQty, PT3311.PATSNo, PT3311.LeavesQty, PT3311.CumQty,PT3311.KeyIn};
                    dgv3311.Rows.Add(row3311);
                    break;
                #endregion

                #region 查詢3314 國內期權刪改單應答
                case DT.P003314:
                    PT03314 PT3314 = (PT03314)package;
                    // Cancel and change replies add a second symbol group (Symbol2, ComYM2,
                    // StrikePrice2, CP2, BS2) and both OrgKeyin and KeyIn. dgv3314 needs columns
                    // for all of them in this order.
                    AddInfo(string.Format("Receive {0} ErrCode:{1} CNT:{2} ASorderNo:{3}", "3314", PT3314.ErrCode, PT3314.CNT, PT3314.ASorderNo));
                    string[] row3314 = new string[] { PT3314.OrderFunc.ToString(), PT3314.Exchange, PT3314.FCM, PT3314.FFUT_ACCOUNT, PT3314.ORDNO, PT3314.ASorderNo, PT3314.BrokerId, PT3314.Account, PT3314.AE, PT3314.TradeDate, PT3314.ReportTime,PT3314.WEBID,PT3314.SOURCE,PT3314.OrgCnt,PT3314.CNT,PT3314.Symbol, PT3314.ComYM, PT3314.StrikePrice, PT3314.CP.ToString(),PT3314.BS.ToString(),PT3314.Symbol2,PT3314.ComYM2,PT3314.StrikePrice2,PT3314.CP2.ToString(),PT3314.BS2.ToString(), PT3314.TimeInForce.ToString(),PT3314.PriceFlag.ToString(),PT3314.PositionEffect.ToString(),PT3314.DayTrade.ToString(),PT3314.Price, PT3314.StopPrice, PT3314.BeforeQty,PT3314.AfterQty,PT3314.OrgKeyin,PT3314.KeyIn,PT3314.ErrCode,PT3314.ErrMsg};
                    dgv3314.Rows.Add(row3314);
                    break;
                #endregion

                #region 查詢3315 國內期權刪改單回報
                case DT.P003315:
                    PT03315 PT3315 = (PT03315)package;
                    AddInfo(string.Format("RCV {0} [{1}]", "3315", PT3315.CNT));
                    // Same field layout as the 3311 fill row, so dgv3311 and dgv3315 can share one
                    // column design.
                    string[] row3315 = new string[] { PT3315.OrderFunc.ToString(), PT3315.Exchange, PT3315.FCM, PT3315.FFUT_ACCOUNT, PT3315.ORDNO, PT3315.ASorderNo, PT3315.BrokerId, PT3315.Account, PT3315.AE, PT3315.TradeDate, PT3315.ReportTime,PT3315.WEBID,PT3315.SOURCE, PT3315.CNT, PT3315.Symbol, PT3315.ComYM, PT3315.StrikePrice, PT3315.CP.ToString(), PT3315.BS.ToString(), PT3315.TimeInForce.ToString(),PT3315.PriceFlag.ToString(),PT3315.PositionEffect.ToString(),PT3315.DayTrade.ToString(),PT3315.DealPrice, PT3315.AvgPrice, PT3315.DealQty, PT3315.PATSNo,  PT3315.LeavesQty, PT3315.CumQty, PT3315.KeyIn };
                    this.dgv3315.Rows.Add(row3315);
                    break;
                #endregion

                default:
                    break;
            }
        }
        /// <summary>
        /// Receives each server time tick with a connection-quality number and maps it onto the
        /// progress bar and two labels. It switches to the UI thread the same way as OnRcvMessage.
        /// </summary>
        private void OnRcvServerTime(object sender, DateTime serverTime, int ConnQuality)
        {
            if (this.InvokeRequired)
            {
                OnRcvServerTime_EventHandler f = OnRcvServerTime;
                this.Invoke(f, sender, serverTime, ConnQuality);
                return;
            }

            // A lower ConnQuality fills more of the bar. For example, 30 gives a bar value of 70,
            // and anything above 100, such as 150, sets the bar to 0 rather than a negative value.
            if (ConnQuality > 100)
                this.pbConnQuality.Value = 0;
            else
                this.pbConnQuality.Value = 100 - ConnQuality;
            // The "hh" format is a 12-hour clock, so 14:05:09.123 shows as "02:05:09.123". AddInfo
            // uses "HH" and would show 14.
            this.labelServerTime.Text = string.Format("{0:hh:mm:ss.fff}", serverTime);
            // The raw ConnQuality is also shown in brackets, since the bar only shows the inverted
            // value.
            this.labelConnQuality.Text = "[" + ConnQuality.ToString() + "]";

        }
        /// <summary>
        /// Logs when replay of missed messages for a topic starts and ends. Only RECOVER_START and
        /// RECOVER_END produce output, and any other status passes through silently.
        /// </summary>
        private void OnRecoverStatus(object sender, string Topic, RECOVER_STATUS status, uint RecoverCount)
        {
            if (this.InvokeRequired)
            {
                OnRecover_EvenHandler f = OnRecoverStatus;
                this.Invoke(f, sender, Topic, status, RecoverCount);
                return;
            }

            TaiFexCom s = (TaiFexCom)sender;
            switch (status)
            {
                case RECOVER_STATUS.RECOVER_START:
                    AddInfo(string.Format("開始回補 Topic:[{0}]", Topic));
                    break;
                case RECOVER_STATUS.RECOVER_END:
                    // A count of zero leaves the count out of the end message. Any other value is
                    // printed, for example "筆數:25" for 25 recovered records.
                    if (RecoverCount == 0)
                        AddInfo(string.Format("結束回補 Topic:[{0}]", Topic));
                    else
                        AddInfo(string.Format("結束回補 Topic:[{0} 筆數:{1}]", Topic, RecoverCount));
                    break;
            }
        }
        /// <summary>
        /// Reports connection and login state changes. For most statuses the detail arrives as
        /// bytes in msg and is decoded with the form's encoding field before logging. Statuses with
        /// no case are ignored.
        /// </summary>
        private void OnGetStatusUpdateUI(object sender, COM_STATUS status, byte[] msg)
        {
            TaiFexCom com = (TaiFexCom)sender;
            string s = null;
            switch (status)
            {
                case COM_STATUS.COM_ONLINE:
                    // Online status lists the logged-in accounts from the sending connection,
                    // joined with commas, instead of decoding msg.
                    AddInfo("登入成功:" + string.Join(",", com.Accounts));
                    break;
                case COM_STATUS.COM_LOGINFAIL:
                    AddInfo(string.Format("登入失敗:[{0}]", encoding.GetString(msg)));
                    break;
                case COM_STATUS.COM_LOGINUNKNOW:
                    AddInfo(string.Format("登入狀態不明:[{0}]", encoding.GetString(msg)));
                    break;
                case COM_STATUS.COM_NOVALIDCERT:
                    AddInfo(string.Format("電腦中查無您有效憑證[{0}]，請至憑證中心申請/匯入憑證後，再重新登入!!", encoding.GetString(msg)));
                    break;
                case COM_STATUS.COM_CONNECTED:
                    // Builds a three-line report: the host and port from tfcom, the server's
                    // decoded reply, and whether tfcom marks this client as internal or external
                    // together with its IP.
                    s = "伺服器" + tfcom.ServerHost + ":" + tfcom.ServerPort.ToString() +
                        Environment.NewLine +
                        "伺服器回應: [" + encoding.GetString(msg) + "]" +
                        Environment.NewLine +
                        "本身為" + (tfcom.isInternal ? "內" : "外") + "部 IP:" + tfcom.MyIP;
                    AddInfo(s);
                    break;
                case COM_STATUS.COM_DISCONNECTED:
                    s = encoding.GetString(msg);
                    // The failure reason is followed by host and port, so the log shows which
                    // endpoint could not be reached.
                    AddInfo("連線失敗:" + s + " " + tfcom.ServerHost + ":" + tfcom.ServerPort.ToString());
                    break;
                case COM_STATUS.COM_CLOSED:
                    s = encoding.GetString(msg);
                    AddInfo("斷線:" + s);
                    break;
                case COM_STATUS.COM_REGISTER:
                    // Registration is also written to the connection's own log. The raw byte
                    // length comes first, so the decoded text can be checked against the size of
                    // msg.
                    com.WriterLog("msg.Length=" + msg.Length.ToString());
                    s = encoding.GetString(msg);
                    com.WriterLog(string.Format("註冊:[{0}]", s));
                    AddInfo(string.Format("註冊:[{0}]", s));
                    break;
                case COM_STATUS.COM_UNREGISTER:
                    s = encoding.GetString(msg);
                    AddInfo(string.Format("取消註冊:[{0}]", s));
                    break;
                case COM_STATUS.COM_PUBLISHSN:
                    // The first 8 bytes are read as a 64-bit serial number in the machine's byte
                    // order, and byte 8 is the status flag. msg must hold at least 9 bytes, or
                    // these reads throw. Only 0x01 is shown as accepted, and every other value as
                    // failed.
                    long sn0 = BitConverter.ToInt64(msg, 0);
                    byte s0 = msg[8];
                    AddInfo("序號回覆: " + sn0.ToString() + " 狀態=" + (s0 == 0x01 ? "收單" : "失敗"));
                    break;
                case COM_STATUS.COM_QWARN:
                    s = encoding.GetString(msg);
                    AddInfo(s);
                    // The label keeps the last warning text, and nothing in this handler clears
                    // it.
                    lbQueueWarn.Text = s;  //這行是有緊急佇列時才顯示
                    break;
                default:
                    break;
            }
        }
        /// <summary>
        /// Every log line in the form passes through here. Rows are inserted at index 0, so the
        /// newest message is always on top.
        /// </summary>
        private void AddInfo(string msg)
        {
            // Timestamps use a 24-hour clock with milliseconds after a colon, for example
            // "14:05:09:123".
            string[] row = new string[] { DateTime.Now.ToString("HH:mm:ss:fff"), msg };
            try
            {
                // Any exception from the insert is swallowed, so a failed log write drops that
                // message instead of breaking the handler that called AddInfo.
                this.Info.Rows.Insert(0, row);
            }
            catch { }
        }
    }
}
