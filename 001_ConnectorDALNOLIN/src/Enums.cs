namespace ConnectorDALNOLIN
{
    /// <summary>The surface of the panels, which picks the connector parts.</summary>
    public enum Material { Fabric, Hard }

    /// <summary>An end of a panel: Left is its CONDB1/CONDB2 end, Right its CONDB3/CONDB4 end.</summary>
    public enum Direction { Left, Right }

    /// <summary>The kind of junction at a panel end.</summary>
    public enum ConnectionType { None, End, S180, TwoWay_90, TwoWay_120, ThreeWay_90, ThreeWay_120, FourWay_90, Error }
}
