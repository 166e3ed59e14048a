using System;
using System.Windows.Forms;

namespace ConnectorDALNOLIN
{
    /// <summary>The connector material dialog InsertDALNOLINConnector shows.</summary>
    public class PromptConnectors : Form
    {
        public string MaterialValue { get { throw new NotImplementedException("insert and remove connectors (issue 5)"); } }
    }
}
