// Broker stand-in: the product catalogue (product lists, product base data, strike decimals; answered by the product side, for now empty).
using System.Collections.Generic;
using Intelligence;
using Package;

namespace Intelligence
{
    public enum MARKET_KIND { OPTION, FLEX }
    /// <summary>Same order as the form's field list: NONE, StockCode, StockNo, StockName, StockKind, StockEName, StockEKind.</summary>
    public enum ProListQueryField { NONE = 0, StockCode, StockNo, StockName, StockKind, StockEName, StockEKind }
}

namespace Package
{
    public partial class PT01805 : PackageBase
    {
        public PT01805() { DT = 1805; }
    }

    public partial class PT01802 : PackageBase
    {
        public PT01802() { DT = 1802; }
        public string ComId;
    }

    public partial class PIProList
    {
        public string StockCode, StockNo, StockName, StockKind, StockEKind, StockEName;
    }
}

namespace Smart
{
    public partial class TaiFexCom
    {
        public List<string> HotProdcuts { get { return new List<string>(); } }

        public void RetriveProductDetail() { }
        public void RetriveProductDetailT1() { }
        public List<string> GetProcuctBaseList() { return new List<string>(); }
        public List<string> GetProcuctBaseList(MARKET_KIND kind, MARKET_FLAG flag) { return new List<string>(); }
        public List<string> GetProcuctBaseListT1() { return new List<string>(); }
        public List<string> GetProListAllKind() { return new List<string>(); }
        public List<string> GetComYM(MARKET_FLAG flag, string exchange, string comId) { return new List<string>(); }
        public PT01805 GetProductBase(MARKET_KIND kind, string exchange, string comId) { return new PT01805(); }
        public PT01805 GetProductBase(MARKET_KIND kind, string exchange, string comId, MARKET_FLAG flag) { return new PT01805(); }
        public PT01805 GetProductBaseT1(string comId) { return new PT01805(); }
        public List<PT01805> GetFlexProductList() { return new List<PT01805>(); }
        public PT01802 GetProductInfo(string comId) { return null; }
        public PT01802 GetProductInfoT1(string comId) { return null; }
        public List<PT01802> GetProcuctDetailList(string comId) { return new List<PT01802>(); }
        public List<PT01802> GetProcuctDetailListT1(string comId) { return new List<PT01802>(); }
        public int GetStrikePriceDecimal(MARKET_KIND kind, string exchange, string comId, string flag) { return 0; }
        public List<PIProList> GetProListByStockKind(ProListQueryField field, string value) { return new List<PIProList>(); }
    }
}
