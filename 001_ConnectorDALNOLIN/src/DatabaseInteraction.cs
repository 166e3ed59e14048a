using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using Autodesk.AutoCAD.Geometry;

namespace ConnectorDALNOLIN
{
    /// <summary>
    /// The panel and connector data of the catalogs: CSV files in dbPath (the dbPath setting, relative to the
    /// plug-in's folder). panels.csv: catalog, partNumber, panelType. connectors.csv: catalog, connectionType,
    /// material, gap (Y, N or *), panelType (or *), partNumber, x, y, z, rotation; one row per part of a junction's set.
    /// </summary>
    public static class DatabaseInteraction
    {
        public static string dbPath = Path.Combine(Path.GetDirectoryName(new Uri(typeof(DatabaseInteraction).Assembly.CodeBase).LocalPath), Properties.Settings.Default.dbPath);

        static IEnumerable<string[]> Rows(string file)
        {
            return File.ReadAllLines(Path.Combine(dbPath, file)).Skip(1).Where(l => l.Trim().Length > 0)
                .Select(l => l.Split(',').Select(s => s.Trim()).ToArray());
        }

        /// <summary>Whether the text is the part number of a connector (or of the error marker).</summary>
        public static bool findMatchedConnectorPartNumber(string partNumber)
        {
            return partNumber == Connector.ErrConnectorName || Rows("connectors.csv").Any(r => r[5] == partNumber);
        }

        /// <summary>Recognises the panel by its part number in the current catalog and sets its type.</summary>
        public static bool getPanelType(Panel panel)
        {
            string[] row = Rows("panels.csv").FirstOrDefault(r => r[0] == Manufacturer.catalog && r[1] == panel.partNumber);
            if (row == null)
                return false;
            panel.panelType = row[2];
            return true;
        }

        /// <summary>
        /// The parts of the connector set for a junction of the sorted panels, with offsets and rotations (degrees)
        /// in the junction's frame; one Error connector where no set fits (panels of different types, or no row).
        /// </summary>
        public static List<Connector> dbGetConnectors(string catalog, ConnectionType connectionType, List<Panel> sortedPanels)
        {
            List<string> types = sortedPanels.Select(p => p.panelType).Distinct().ToList();
            Panel first = sortedPanels.FirstOrDefault();
            string material = (first != null ? first.surfaceMaterial : Connector.material).ToString();
            string gap = first != null && (first.connectedDirection == Direction.Left ? first.gapLeft : first.gapRight) ? "Y" : "N";
            Func<string, double> num = s => double.Parse(s, CultureInfo.InvariantCulture);
            List<Connector> connectors = Rows("connectors.csv")
                .Where(r => r[0] == catalog && r[1] == connectionType.ToString() && r[2] == material && (r[3] == "*" || r[3] == gap)
                    && (r[4] == "*" || types.Count == 1 && types[0] == r[4]))
                .Select(r => new Connector { connectionType = connectionType, partNumber = r[5], offset = new Point3d(num(r[6]), num(r[7]), num(r[8])), rotation = num(r[9]) })
                .ToList();
            if (connectors.Count == 0)
                connectors.Add(new Connector { connectionType = ConnectionType.Error, partNumber = Connector.ErrConnectorName });
            return connectors;
        }
    }
}
