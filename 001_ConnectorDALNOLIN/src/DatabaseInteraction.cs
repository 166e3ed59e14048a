using System;
using System.Collections.Generic;

namespace ConnectorDALNOLIN
{
    /// <summary>The panel and connector data of the catalogs.</summary>
    public static class DatabaseInteraction
    {
        const string Job = "insert and remove connectors (issue 5)";

        public static string dbPath;

        public static bool findMatchedConnectorPartNumber(string partNumber) { throw new NotImplementedException(Job); }

        public static bool getPanelType(Panel panel) { throw new NotImplementedException(Job); }

        public static List<Connector> dbGetConnectors(string catalog, ConnectionType connectionType, List<Panel> sortedPanels) { throw new NotImplementedException(Job); }
    }
}
