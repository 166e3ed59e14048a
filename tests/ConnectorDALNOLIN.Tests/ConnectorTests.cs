using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using Autodesk.AutoCAD.ApplicationServices;
using Autodesk.AutoCAD.DatabaseServices;
using Xunit;

namespace ConnectorDALNOLIN.Tests
{
    public class ConnectorTests
    {
        /// <summary>
        /// Panel part numbers are left out by default, so Drawing lists only what the commands
        /// added.
        /// </summary>
        static readonly string[] Panels = { "P24", "P48", "T48" };

        public ConnectorTests()
        {
            Connector.material = Material.Fabric;
            Connector.ShowConnectorOptionWindow = false;
        }

        /// <summary>The drawing's block references as "name (x, y, z) rotation", connectors only unless asked.</summary>
        static List<string> Drawing(bool withPanels = false)
        {
            Database db = Application.DocumentManager.MdiActiveDocument.Database;
            List<string> refs = new List<string>();
            foreach (ObjectId id in (BlockTableRecord)db.CurrentSpaceId.GetObject(OpenMode.ForRead))
            {
                BlockReference r = (BlockReference)id.GetObject(OpenMode.ForRead);
                // Position prints with at most three decimals, and rotation is folded into 0 to
                // 359; for example, -π/2 gives -90, then 270 after adding 360 and taking the
                // remainder again.
                if (withPanels || !Panels.Contains(r.Name))
                    refs.Add(string.Format("{0} {1} {2:0}", r.Name, r.Position, (r.Rotation * 180 / Math.PI % 360 + 360) % 360));
            }
            return refs;
        }

        static void Insert(string selection = "all")
        {
            // By default the only scripted answer is "all", and Host.Run fails if the command
            // leaves it unread.
            Host.Run(new AutoCADInteraction().InsertDALNOLINConnectors, selection);
        }

        [Fact]
        public void InsertPlacesASetPerJunctionAndReplacesItOnASecondInsert()
        {
            Host.Open();
            Insert();
            List<string> placed = Drawing();
            // The default drawing gives 20 added references, 12 of them starting with CE-F.
            Assert.Equal(20, placed.Count);
            Assert.Equal(12, placed.Count(c => c.StartsWith("CE-F")));
            Connector.material = Material.Hard;
            Insert();
            // The -F to -H swap is matched against the name's trailing space, and the list must
            // match in order, so the second insert replaces every set at the same point and
            // rotation instead of adding to them.
            Assert.Equal(placed.Select(c => c.Replace("-F ", "-H ")), Drawing());
            // A catalog that cannot be read is reported, and the drawing is left as it was.
            placed = Drawing();
            string dbPath = DatabaseInteraction.dbPath;
            // The catalog folder is pointed at a subfolder that does not exist, and the finally
            // block restores it so later tests still read the catalog.
            DatabaseInteraction.dbPath = Path.Combine(dbPath, "gone");
            try { Assert.Contains("connectors.csv", Host.Run(new AutoCADInteraction().InsertDALNOLINConnectors, "all")); }
            finally { DatabaseInteraction.dbPath = dbPath; }
            Assert.Equal(placed, Drawing());
        }

        [Theory]
        [InlineData("P48 0 100 0 0;P48 48 100 0 0", "CS-F (48, 100, 0) 180")]
        [InlineData("P48 0 100 0 0;P48 96 100 0 180", "CS-F (48, 100, 0) 180")]
        [InlineData("P48 0 100 0 0;P48 50 100 0 0", "CG-F (49, 100, 0) 180")]
        [InlineData("P48 0 100 0 0;P48 49 101 0 90", "C2L-F (49, 100, 0) 90")]
        [InlineData("P48 0 100 0 0;P48 49 99 0 270", "C2L-F (49, 100, 0) 180")]
        [InlineData("P48 0 100 0 0;P48 49.5 100.8660254 0 60", "C2W-F (49, 100, 0) 60")]
        [InlineData("P48 0 100 0 0;P48 50 100 0 0;P48 49 101 0 90", "C3T-F (49, 100, 0) 0;CAP3 (49, 100, 42) 0")]
        [InlineData("P48 100 101 0 90;P48 99.1339746 99.5 0 210;P48 100.8660254 99.5 0 330", "C3Y-F (100, 100, 0) 210;CAP3 (100, 100, 42) 210")]
        [InlineData("P48 0 100 0 0;P48 50 100 0 0;P48 49 101 0 90;P48 49 99 0 270", "C4X-F (49, 100, 0) 180;CAP4 (49, 100, 42) 180")]
        [InlineData("P48 0 100 0 0;T48 48 100 0 0;P48 96 100 0 0", "ConnectorError (48, 100, 0) 0;ConnectorError (96, 100, 0) 0")]
        public void JunctionRulesPickTheSetItsPointAndRotation(string inserts, string expected)
        {
            // Defines P48 and T48 blocks with CONDB1 to CONDB4 at x offsets -1, 1, 47 and 49. For
            // example, a second unrotated P48 at x 48 puts its CONDB1 and CONDB2 at 47 and 49,
            // where the first panel's CONDB3 and CONDB4 sit.
            string blocks = string.Concat(new[] { "P48", "T48" }.Select(pn => "BLOCK " + pn + "\nATTDEF CONDB1 -1 0 0\nATTDEF CONDB2 1 0 0\n"
                + "ATTDEF CONDB3 47 0 0\nATTDEF CONDB4 49 0 0\nATTDEF PSPN 0 0 0 " + pn + "\nATTDEF PSMC 0 0 0 C100\nEND\n"));
            // Each case writes its own temporary drawing, with insert fields read as name, x, y, z
            // and rotation in degrees.
            Host.Open(blocks + string.Concat(inserts.Split(';').Select(i => "INSERT " + i + "\n")));
            Insert();
            // CE-F references are dropped, and the rest must match the expected list in order.
            Assert.Equal(expected.Split(';'), Drawing().Where(c => !c.StartsWith("CE-F")));
        }

        [Fact]
        public void RemoveCommandsEraseOnlyTheChosenConnectors()
        {
            Host.Open();
            Insert();
            List<string> placed = Drawing();
            // P48 is in the answer too, yet the next assertion finds 13 panel references left.
            Host.Run(AutoCADInteraction.RemoveSelectedDALNOLINConnector, "C2L-F,C3T-F,P48");
            Assert.Equal(placed.Where(c => !c.StartsWith("C2L-F") && !c.StartsWith("C3T-F")), Drawing());
            Assert.Equal(13, Drawing(true).Count - Drawing().Count);

            // With no pickfirst set and no scripted answer, the resulting count of 18 is the
            // baseline for the implied-selection case below.
            Host.Run(AutoCADInteraction.RemoveConnectorSelectImplied);
            Assert.Equal(18, Drawing().Count);
            var editor = Application.DocumentManager.MdiActiveDocument.Editor;
            Host.Run(() => editor.SetImpliedSelection(editor.GetSelection().Value.GetObjectIds()), "ConnectorError");
            Host.Run(AutoCADInteraction.RemoveConnectorSelectImplied);
            Assert.DoesNotContain(Drawing(), c => c.StartsWith("ConnectorError"));
            Assert.Equal(17, Drawing().Count);
        }

        [Fact]
        public void RemoveAllLeavesOnlyThePanels()
        {
            Host.Open();
            List<string> panels = Drawing(true);
            Insert();
            // The full list, panels included, must come back in its original order.
            Host.Run(new AutoCADInteraction().RemoveAllDALNOLINConnectors);
            Assert.Equal(panels, Drawing(true));
        }
    }
}
