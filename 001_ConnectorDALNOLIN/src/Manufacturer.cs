namespace ConnectorDALNOLIN
{
    /// <summary>The manufacturer (PSEC) and catalog (PSMC) read from the selected panels.</summary>
    public static class Manufacturer
    {
        public static string MFG;
        public static string catalog;
    }
}
