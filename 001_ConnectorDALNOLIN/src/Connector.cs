using Autodesk.AutoCAD.Geometry;

namespace ConnectorDALNOLIN
{
    /// <summary>One catalog part placed at a junction, and the connector settings of the session.</summary>
    public class Connector
    {
        public static Material material = Material.Fabric;
        public static bool ShowConnectorOptionWindow = false;
        /// <summary>The marker block (and drawing file in dbPath) placed where no connector fits.</summary>
        public static string ErrConnectorName = "ConnectorError";

        public ConnectionType connectionType;
        public string partNumber;
        /// <summary>Offset from the junction in the connector's own frame; acGetConnector turns it into the drawing point.</summary>
        public Point3d offset;
        /// <summary>Rotation in degrees.</summary>
        public double rotation;
    }
}
