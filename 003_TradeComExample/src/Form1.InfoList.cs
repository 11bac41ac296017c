using System.Collections.Generic;
using System.Windows.Forms;

namespace TradeComExample
{
    public partial class Form1 : Form
    {
        /// <summary>Logs each item as its own row, in list order.</summary>
        private void AddInfo(List<string> items)
        {
            foreach (string item in items)
            {
                AddInfo(item);
            }
        }
    }
}
