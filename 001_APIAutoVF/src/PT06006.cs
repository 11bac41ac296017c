/*
 * Decodes a fixed-layout binary reply into a request ID, broker code, account and result code, and
 * keeps them as properties. Key joins broker code and account, and ToLog writes the fields as one
 * pipe-delimited line.
 */
using System;
using System.Linq;
using System.Text;

namespace API_AutoVF
{
    public class PT06006 : Package.PackageBase
    {
        /// <summary>
        /// Concatenates with no separator, so broker "1234567" and account "0000001" give
        /// "12345670000001".
        /// </summary>
        public string Key { get { return BrokerId + Account; } }

        public PT06006() { }
        /// <summary>
        /// Fields are read back to back by advancing index: 8 bytes of request ID at offset 0, 7
        /// bytes of broker code at 8, 7 of account at 15 and 4 of result code at 22, so src needs
        /// at least 26 bytes.
        /// </summary>
        public PT06006(byte[] src)
        {
            // In C# the leading zero is ignored, so this stores the integer 6006.
            this.DT = 06006;
            int index = 0;

            // 請求識別碼 
            this.requestID = BitConverter.ToInt64(src, index); index += 8;
            // 券商代號
            this.BrokerId = UTF8Encoder.GetString(src, index, 7); index += 7;
            // 帳號
            this.Account = UTF8Encoder.GetString(src, index, 7); index += 7;
            // 結果代碼
            this.ErrCode = UTF8Encoder.GetString(src, index, 4); index += 4;

        }

        #region 變數定義
        private string body;

        // 查限紀錄請求序號:requestID: 0 :long(8) 可不傳(=0 or NoSet) 主要給API 專用做為識別，每個請求的流水號，
        // 12006回傳值的同一次查詢結果中榜此欄位會保持一樣
        private long requestIdValue;
        public long requestID { get { return this.requestIdValue; } set { this.requestIdValue = value; } }

        // 券商代號:BrokerId: 1 :string(7) 該會員在集中市場登錄委託的代號，代收方券商若因獨立作業狀況，而有多個券商代號須代收者，
        // 應併陳於此欄
        private string brokerId;
        public string BrokerId { get { return this.brokerId; } set { this.brokerId = value; } }

        // 顧客帳號:Account: 2 :string(7)
        private string account;
        public string Account { get { return this.account; } set { this.account = value; } }

        // 結果代碼:ErrCode: 3 :string(4) RC0000表示正常，非RC0000則有錯誤情形產生
        private string errCode;
        public string ErrCode { get { return this.errCode; } set { this.errCode = value; } }
        #endregion

        #region implements
        /// <summary>
        /// 把樣版物件解出來並放到log字串後面
        /// </summary>
        public override string ToLog()
            {
                StringBuilder sb = new StringBuilder();
                // UserNo comes from the base class, and requestID is left out of the line. Every
                // field ends with '|', so the line ends with one too.
                sb.Append(this.UserNo).Append('|')
                  .Append(this.BrokerId).Append('|')
                  .Append(this.Account).Append('|')
                  .Append(this.ErrCode).Append('|')
                ;
                return sb.ToString();
            }
        #endregion
    }
}
