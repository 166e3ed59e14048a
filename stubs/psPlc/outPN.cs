// Stand-in for the psPlc part-placing library: outPnMethod places a catalog part in the active drawing as a
// block reference named by its part number, with the attributes PSPN, PSMC and PSEC.
using System;
using Autodesk.AutoCAD.ApplicationServices;
using Autodesk.AutoCAD.DatabaseServices;
using Autodesk.AutoCAD.Geometry;

namespace psPlc
{
    public static class outPN
    {
        /// <summary>Places part partNumber of the catalog at (x, y, z), turned by rotation degrees about Z.</summary>
        public static ObjectId outPnMethod(string mfg, string partNumber, string catalog, double x, double y, double z, double rotation)
        {
            Database db = Application.DocumentManager.MdiActiveDocument.Database;
            using (Transaction tr = db.TransactionManager.StartTransaction())
            {
                BlockTable bt = (BlockTable)tr.GetObject(db.BlockTableId, OpenMode.ForRead);
                ObjectId blockId = bt.Has(partNumber) ? bt[partNumber] : db.Insert(partNumber, new Database(true, true), true);
                BlockReference br = new BlockReference(new Point3d(x, y, z), blockId) { Rotation = rotation * Math.PI / 180 };
                ObjectId id = ((BlockTableRecord)tr.GetObject(db.CurrentSpaceId, OpenMode.ForWrite)).AppendEntity(br);
                tr.AddNewlyCreatedDBObject(br, true);
                foreach (string[] att in new[] { new[] { "PSPN", partNumber }, new[] { "PSMC", catalog }, new[] { "PSEC", mfg } })
                {
                    AttributeReference ar = new AttributeReference { Tag = att[0], TextString = att[1], Position = br.Position };
                    br.AttributeCollection.AppendAttribute(ar);
                    tr.AddNewlyCreatedDBObject(ar, true);
                }
                tr.Commit();
                return id;
            }
        }
    }
}
