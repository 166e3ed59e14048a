/*
 * Places connectors between panel block references in the active AutoCAD drawing, and adds
 * commands that remove connectors or report on selection sets. On insert, getPanels reads each
 * selected panel's CONDB1–CONDB4 positions and part number. getConnectors links panel pairs whose
 * ends meet and then classifies each panel end's junction. acGetConnector maps the catalog offsets
 * and rotations into drawing coordinates, and the result goes to psPlc.outPN or to a marker block.
 * Statics carry shared state: Connector.material and ShowConnectorOptionWindow, plus
 * Manufacturer.catalog and MFG, which panel reading overwrites and placement reads. The linking
 * pass must fill Panel links before the grouping pass reads them.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;


using Autodesk.AutoCAD.Runtime;
using Autodesk.AutoCAD.Geometry;
using Autodesk.AutoCAD.EditorInput;
using Autodesk.AutoCAD.ApplicationServices;
using Autodesk.AutoCAD.DatabaseServices;
using psPlc;
using System.IO;

namespace ConnectorDALNOLIN
{
    /// <summary>
    /// Holds the AutoCAD command entry points and every helper they use. Static members keep
    /// settings between commands. The instance methods share the attachedPoint field and mutate the
    /// Panel objects passed to them, so panel lists built by one insert run should not be reused by
    /// another.
    /// </summary>
    public class AutoCADInteraction
    {
        #region Get Settings

        /// <summary>
        /// Set only through the DebugMsg command; it starts false and keeps its value until that
        /// command runs again.
        /// </summary>
        public static bool ShowDebugMsg = false;
        [CommandMethod("DebugMsg")]
        public static void DebugMsg()
        {
            // PromptStringOption keeps asking until it gets Y or N, so this assignment always
            // receives a definite true or false.
            ShowDebugMsg = PromptStringOption("\nShow debug message ? Y or N");
        }

        [CommandMethod("CurrentMaterial")]
        public static void CurrentConnectorMaterial()
        {
            // Each pass first asks whether to change the material and then asks for F or H. An N
            // to the first question leaves Connector.material unchanged. An answer other than F,
            // f, H or h restarts the loop from the Y/N question, because isWrong is never cleared.
            bool isWrong = true;
            do
            {
                bool changeMaterial = PromptStringOption("Current Connector Material is "+Connector.material.ToString()+". Change Material? Y or N");
                if (!changeMaterial)
                    break;
                Document doc = Autodesk.AutoCAD.ApplicationServices.Application.DocumentManager.MdiActiveDocument;
                Autodesk.AutoCAD.EditorInput.PromptStringOptions options =
                    new Autodesk.AutoCAD.EditorInput.PromptStringOptions("");

                options.Message = "\nEnter Connector Material. F for Fabric or H for Hard";
                options.AllowSpaces = false;
                Autodesk.AutoCAD.EditorInput.PromptResult material =
                    doc.Editor.GetString(options);

                // Only single letters in either case are accepted; "Fabric" or "hard" typed in
                // full does not match and sends the user back to the Y/N question.
                if (material.StringResult == "F" || material.StringResult == "f")
                {
                    Connector.material = Material.Fabric;
                    break;
                }
                else if (material.StringResult == "H" || material.StringResult == "h")
                {
                    Connector.material = Material.Hard;
                    break;
                }
                else
                    isWrong = true;
            } while (isWrong);
        }
        /// <summary>
        /// Toggles whether InsertDALNOLINConnector opens the PromptConnectors dialog. The flag is a
        /// static on Connector, so it lasts for the session and is not stored in the drawing.
        /// </summary>
        [CommandMethod("MaterialPrompt")]
        public static void ShowConnectorMaterialWindow()
        {
            // When this is true, InsertDALNOLINConnectors shows the dialog before selection.
            Connector.ShowConnectorOptionWindow = PromptStringOption("Show Material Option Window? Y or N");
        }
        #endregion

        #region Connector Functions
        /// <summary>
        /// Runs the full placement pipeline on the user's panel selection and puts each resulting
        /// connector into the drawing. The material comes from the dialog only when
        /// ShowConnectorOptionWindow is set; otherwise the last value stored in Connector.material
        /// is used unchanged.
        /// </summary>
        [CommandMethod("InsertDALNOLINConnector")]
        public void InsertDALNOLINConnectors()
        {
            if (Connector.ShowConnectorOptionWindow)
            {
                using (PromptConnectors PromptConnectorsWindow = new PromptConnectors())
                {
                    if (PromptConnectorsWindow.ShowDialog() == System.Windows.Forms.DialogResult.OK)
                    {                        
                        // A MaterialValue of "H" selects Hard and any other value selects Fabric.
                        // Cancelling the dialog leaves the previous material in place, and
                        // selection still goes ahead.
                        Connector.material = PromptConnectorsWindow.MaterialValue == "H" ? Material.Hard : Material.Fabric;
                    }
                }
            }
            // getPanels returns null when the selection is cancelled or reading fails.
            // putConnectors turns that, or an empty result, into null, and the early return below
            // stops the command without drawing anything.
            List<Panel> panels = getPanels(Connector.material);
            List<Connector> connectors = putConnectors(panels);
            if (connectors == null)
            {
                return;
            }
            // Offsets and rotations here are already in drawing coordinates, with rotation in
            // degrees, because acGetConnector rewrote them. Manufacturer.MFG and catalog hold
            // whatever the last panel read by getPanels supplied, so every connector in one run
            // uses the same manufacturer and catalog.
            foreach (Connector c in connectors)
            {
                // A connector marked Error gets a marker block drawn from ErrConnectorName.dwg in
                // DatabaseInteraction.dbPath at its computed position. Every other connector goes
                // to psPlc.outPN by part number.
                if (c.connectionType != ConnectionType.Error)
                {
                    psPlc.outPN.outPnMethod(Manufacturer.MFG, c.partNumber, Manufacturer.catalog, c.offset.X, c.offset.Y, c.offset.Z, c.rotation);
                }
                else
                    InsertErrorBlock(DatabaseInteraction.dbPath + "\\" + Connector.ErrConnectorName + ".dwg", Connector.ErrConnectorName, new Point3d(c.offset.X, c.offset.Y, c.offset.Z));
            }
        }

        //this function removes the connector selected by the user and does not use the implied selection set
        [CommandMethod ("RemoveDALNOLINConnector", CommandFlags.UsePickSet | CommandFlags.Redraw)]
        public static void RemoveSelectedDALNOLINConnector()
        {
            // Prompts for a fresh selection rather than using the pickfirst set. It erases only
            // block references whose PSPN attribute DatabaseInteraction reports as a known
            // connector part number; panels and other entities in the selection are left alone.
            Document doc = Autodesk.AutoCAD.ApplicationServices.Application.DocumentManager.MdiActiveDocument;
            Database db = doc.Database;
            Editor ed = doc.Editor;
            // PromptSelection rejects objects outside the current space, so connectors in another
            // layout are never touched; a cancelled prompt ends the command.
            PromptSelectionResult selRes = PromptSelection("\nSelect connector: ", doc, ed);
            if (selRes.Status != PromptStatus.OK)
                return;

            try
            {
                SelectionSet selSet = selRes.Value;
                ObjectId[] idArray = selSet.GetObjectIds();

                using (Transaction tr = db.TransactionManager.StartTransaction())
                {
                    // All erasures happen inside one transaction. If any step throws, the catch
                    // only writes the message, and the transaction is disposed without Commit, so
                    // none of the selected connectors are removed.
                    foreach (SelectedObject selObj in selSet)
                    {
                        Entity ent = tr.GetObject(selObj.ObjectId, OpenMode.ForRead) as Entity;
                        
                        BlockReference blkRef = ent as BlockReference;
                        if (blkRef != null)
                        {
                            foreach (Autodesk.AutoCAD.DatabaseServices.ObjectId arId in blkRef.AttributeCollection)
                            {
                                DBObject obj = tr.GetObject(arId, OpenMode.ForRead);
                                if (obj is AttributeReference)//for reading PSPN number
                                {
                                    AttributeReference ar = (AttributeReference)obj;
                                    // Contains matches any tag that includes PSPN as a substring,
                                    // not only a tag equal to PSPN.
                                    if (ar.Tag.Contains("PSPN"))
                                    {
                                        //find the part number existing in the database
                                        if (DatabaseInteraction.findMatchedConnectorPartNumber(ar.TextString))
                                        {
                                            // The block reference is reopened for write before ent
                                            // is erased. Unlike RemoveAllDALNOLINConnectors, only
                                            // this one reference is removed, and its block
                                            // definition stays in the drawing.
                                            BlockReference bref = (BlockReference)tr.GetObject(selObj.ObjectId, OpenMode.ForWrite);
                                            ent.Erase();
                                            ent.Dispose();
                                        }
                                    }

                                }

                            }
                        }
                    }

                    // Nothing selected is erased until this commit succeeds.
                    tr.Commit();
                }
            }
            catch (System.Exception ex)
            {
                ed.WriteMessage(ex.Message);
            }
        }

        //this function removes the connector selected by the user and uses the implied selection set
        [CommandMethod("RemoveSelectedDALNOLINConnector", CommandFlags.UsePickSet | CommandFlags.Redraw)]
        public static void RemoveConnectorSelectImplied()
        {
            // Same filter and erase steps as RemoveSelectedDALNOLINConnector, but it works only on
            // objects already selected before the command starts.
            Document doc = Autodesk.AutoCAD.ApplicationServices.Application.DocumentManager.MdiActiveDocument;
            Database db = doc.Database;
            Editor ed = doc.Editor;
            try
            {
                // With no pickfirst selection the status is not OK and the command ends silently
                // without prompting, so the user must select connectors first.
                PromptSelectionResult selRes = ed.SelectImplied();
                if (selRes.Status != PromptStatus.OK)
                    return;

                SelectionSet selSet = selRes.Value;
                ObjectId[] idArray = selSet.GetObjectIds();

                using (Transaction tr = db.TransactionManager.StartTransaction())
                {
                    foreach (SelectedObject selObj in selSet)
                    {
                        Entity ent = tr.GetObject(selObj.ObjectId, OpenMode.ForRead) as Entity;

                        BlockReference blkRef = ent as BlockReference;
                        if (blkRef != null)
                        {
                            foreach (Autodesk.AutoCAD.DatabaseServices.ObjectId arId in blkRef.AttributeCollection)
                            {
                                DBObject obj = tr.GetObject(arId, OpenMode.ForRead);
                                if (obj is AttributeReference)//for reading PSPN number
                                {
                                    AttributeReference ar = (AttributeReference)obj;
                                    if (ar.Tag.Contains("PSPN"))
                                    {
                                        //find the part number existing in the database
                                        if (DatabaseInteraction.findMatchedConnectorPartNumber(ar.TextString))
                                        {
                                            BlockReference bref = (BlockReference)tr.GetObject(selObj.ObjectId, OpenMode.ForWrite);
                                            ent.Erase();
                                            ent.Dispose();
                                        }
                                    }

                                }

                            }
                        }
                    }

                    // Commit makes the erasures permanent; an exception before this point leaves
                    // the drawing unchanged.
                    tr.Commit();
                }
            }
            catch (System.Exception ex)
            {
                ed.WriteMessage(ex.Message);
            }
        }

        //this function removes all the connectors in the current autocad drawing
        [CommandMethod("RemoveAllDALNOLINConnectors")]
        public void RemoveAllDALNOLINConnectors()
        {
            // Scans model space only. For every block reference whose PSPN attribute is a known
            // connector part number, it deletes all references of that block and then the block
            // definition. Connectors in paper space are not visited.
            Document doc =
              Autodesk.AutoCAD.ApplicationServices.Application.
                DocumentManager.MdiActiveDocument;
            Database db = doc.Database;

            using (Transaction tr = db.TransactionManager.StartTransaction())
            {
                BlockTable bt =
                  tr.GetObject(db.BlockTableId, OpenMode.ForRead)
                  as BlockTable;

                // The model space record is opened for read only. Erasing goes through
                // EraseBlkRefs and EraseBlk, which open each object for write in their own nested
                // transactions on the same database.
                foreach (ObjectId entId in
                  (BlockTableRecord)
                    tr.GetObject(bt[BlockTableRecord.ModelSpace],
                      OpenMode.ForRead))
                {
                    BlockReference bref =
                      tr.GetObject(entId, OpenMode.ForRead) as BlockReference;
                    if (bref != null)
                    {
                        foreach (Autodesk.AutoCAD.DatabaseServices.ObjectId arId in bref.AttributeCollection)
                        {
                            DBObject obj = tr.GetObject(arId, OpenMode.ForRead);
                            if (obj is AttributeReference)//for reading PSPN number
                            {
                                AttributeReference ar = (AttributeReference)obj;
                                if (ar.Tag.Contains("PSPN"))
                                {
                                    //find the part number existing in the database and erase the block
                                    if (DatabaseInteraction.findMatchedConnectorPartNumber(ar.TextString))
                                    {
                                        // The order matters: EraseBlk removes the definition only
                                        // when no references remain, so references must be erased
                                        // first. Either helper returning false throws out of the
                                        // command, and the outer transaction is then disposed
                                        // uncommitted, which rolls back the nested erasures too.
                                        string blkName = bref.Name;
                                        ObjectId blkId = GetBlkId(db, blkName);
                                        if (!EraseBlkRefs(blkId))
                                            throw new System.Exception(string.Format("\n Failed to Erase BlockReferences for: {0}", blkName));
                                        if (!EraseBlk(blkId))
                                            throw new System.Exception(string.Format("\n Failed to Erase Block: {0}", blkName));

                                    }
                                }

                            }

                        }
                        
                    }

                }

                // All erasures from the nested helper transactions become permanent only when this
                // outer commit runs.
                tr.Commit();
            }

        }

        
        #endregion


        #region Prompt Helper Functions
        /// <summary>
        /// Repeats the prompt until the user types a single Y or N in either case. It returns true
        /// for Y and false for N, and keeps asking on any other reply. Spaces are disabled, so the
        /// first space ends the input.
        /// </summary>
        private static bool PromptStringOption(string prompt)
        {
            bool isWrong = true;
            do
            {
                Document doc = Autodesk.AutoCAD.ApplicationServices.Application.DocumentManager.MdiActiveDocument;
                Autodesk.AutoCAD.EditorInput.PromptStringOptions options =
                    new Autodesk.AutoCAD.EditorInput.PromptStringOptions("");

                options.Message = prompt;
                options.AllowSpaces = false;
                Autodesk.AutoCAD.EditorInput.PromptResult answer =
                    doc.Editor.GetString(options);

                if (answer.StringResult == "Y" || answer.StringResult == "y")
                    return true;
                
                else if (answer.StringResult == "N" || answer.StringResult == "n")
                    return false;
                
                else
                    isWrong = true;
            } while (isWrong);

            return false;
        }
        
        /// <summary>
        /// Erases every block reference that GetBlockReferenceIds returns for the given block
        /// definition. It returns true only when at least one reference was found and erased. A
        /// null id, an id with no database, or a block with no references gives false, which
        /// callers treat as failure.
        /// </summary>
        public static bool EraseBlkRefs(ObjectId blkId)
        {
            //Erase Block References of Named Block. Assumes BlkName is Valid
            bool bRefSeen = false;
            if (blkId.IsNull)
                return false;
            Database localDb = blkId.Database;
            if (localDb == null)
                return false;
            using (Transaction tr = localDb.TransactionManager.StartTransaction())
            {
                BlockTableRecord btr = (BlockTableRecord)tr.GetObject(blkId, OpenMode.ForRead);
                // The arguments ask for direct references only and force validity, so every
                // returned id is treated as a BlockReference and opened for write.
                ObjectIdCollection blkRefs = btr.GetBlockReferenceIds(true, true);
                if (null != blkRefs && blkRefs.Count > 0)
                {
                    foreach (ObjectId blkRefId in blkRefs)//only erase actual blkRefs.  leave nested references
                        ((BlockReference)tr.GetObject(blkRefId, OpenMode.ForWrite)).Erase();
                    bRefSeen = true;
                }
                tr.Commit();
            }
            return bRefSeen;
        }

        /// <summary>
        /// Erases the block table record itself, but only when it has no references left. It
        /// returns false for a null id, a missing database, or a block that is still referenced, so
        /// it must run after EraseBlkRefs.
        /// </summary>
        public static bool EraseBlk(ObjectId blkId)
        {
            //Erase the Named Block Table Record
            bool blkErased = false;
            if (blkId.IsNull)
                return false;
            Database localDb = blkId.Database;
            if (localDb == null)
                return false;
            using (Transaction tr = localDb.TransactionManager.StartTransaction())
            {
                BlockTableRecord btr = (BlockTableRecord)tr.GetObject(blkId, OpenMode.ForRead);
                ObjectIdCollection blkRefs = btr.GetBlockReferenceIds(true, true);
                // A block still in use is left alone; the transaction still commits, having
                // changed nothing.
                if (null == blkRefs || blkRefs.Count == 0)
                {
                    btr.UpgradeOpen();
                    btr.Erase(); //then erase block
                    blkErased = true;
                }
                tr.Commit();
            }
            return blkErased;
        }


        /// <summary>
        /// Looks a block definition up by name in the block table. It returns ObjectId.Null for a
        /// null database, a blank name, or a name the table does not contain, and callers pass that
        /// on to EraseBlkRefs and EraseBlk, which then return false.
        /// </summary>
        public static ObjectId GetBlkId(Database db, string blkName)
        {
            ObjectId blkId = ObjectId.Null;
            if (db == null)
                return ObjectId.Null;
            if (string.IsNullOrWhiteSpace(blkName))
                return ObjectId.Null;
            using (Transaction tr = db.TransactionManager.StartTransaction())
            {
                BlockTable bt = (BlockTable)tr.GetObject(db.BlockTableId, OpenMode.ForRead);
                if (bt.Has(blkName))
                    blkId = bt[blkName];
                tr.Commit();
            }
            return blkId;
        }

        /// <summary>
        /// Draws a marker block at ipt for a junction with no catalog match. It loads the marker
        /// drawing at path into a side database and imports it as a block definition. It then
        /// inserts one reference at scale 1 and copies each attribute definition onto the new
        /// reference with its default text.
        /// </summary>
        public void InsertErrorBlock(string path, string blockname, Point3d ipt)
        {
            Document doc = Autodesk.AutoCAD.ApplicationServices.Application.DocumentManager.MdiActiveDocument;
            Database currentDatabase = doc.Database;
            Editor ed = doc.Editor;
            using (DocumentLock docloc = doc.LockDocument())
            {
                ObjectId blkDefId = ObjectId.Null;
                using (Database tmpDb = new Database(false, true))
                {
                    // The side database is created without a default drawing and only for reading;
                    // it is disposed as soon as the using block ends.
                    tmpDb.ReadDwgFile(path, FileShare.Read, true, "");

                    // Database.Insert takes its first argument as the new block name, so the
                    // imported definition is named after the full path until it is renamed below.
                    blkDefId = currentDatabase.Insert(path, tmpDb, true);

                    using (Transaction tr = doc.TransactionManager.StartTransaction())
                    {
                        BlockTable bt = (BlockTable)tr.GetObject(currentDatabase.BlockTableId, OpenMode.ForRead);
                        // A later marker reuses the block that the first one defined; its own copy stays unused.
                        if (bt.Has(blockname))
                            blkDefId = bt[blockname];

                        bt.UpgradeOpen();

                        // Renaming to blockname makes later lookups by name find this definition.
                        // When an earlier marker already created it, the record gets the name it
                        // already has.
                        BlockTableRecord btr = (BlockTableRecord)blkDefId.GetObject(OpenMode.ForRead);
                        btr.UpgradeOpen();
                        btr.Name = blockname;
                        btr.DowngradeOpen();
                        
                        // Writes each attribute tag of the definition to the command line; this
                        // only echoes the tags and changes nothing.
                        foreach (ObjectId arId in btr)
                        {
                            AttributeDefinition ad =
                              arId.GetObject(OpenMode.ForRead)
                              as AttributeDefinition;
                            if (ad != null)
                            {
                                ed.WriteMessage("\n"+ad.Tag);

                            }


                        }
                        //Append the block reference to the current space
                        ObjectId cspId = currentDatabase.CurrentSpaceId;
                        // The marker goes into the current space, whether that is model space or a
                        // layout, not always model space.
                        using (BlockTableRecord cspbrec =
                          (BlockTableRecord)cspId.GetObject(OpenMode.ForWrite))
                        {
                            //insert the updated block reference
                            using (BlockReference br =
                              new BlockReference(ipt, blkDefId))
                            {
                                // Transforming by the identity matrix leaves the reference
                                // unchanged; the position comes only from ipt given to the
                                // constructor.
                                Matrix3d mcs2wcs = Matrix3d.Identity;
                                br.TransformBy(mcs2wcs);
                                // Set the scale factors
                                br.ScaleFactors = new Scale3d(1, 1, 1);

                                cspbrec.AppendEntity(br);
                                tr.AddNewlyCreatedDBObject(br, true);


                                // Reads the definition through the reference's own
                                // BlockTableRecord id, so it sees whichever definition was chosen
                                // above. Without this attribute copy the marker would appear with
                                // no attribute text, since a new BlockReference gets no attribute
                                // references of its own.
                                ObjectId btrId = br.BlockTableRecord;
                                using (BlockTableRecord btr2 =
                                  (BlockTableRecord)btrId.GetObject(OpenMode.ForRead))
                                {
                                    // Get the attributes of the block def and the block ref

                                    AttributeCollection attCol =
                                      br.AttributeCollection;

                                    // For each attribute definition
                                    foreach (ObjectId arId in btr2)
                                    {
                                        AttributeDefinition ad =
                                          arId.GetObject(OpenMode.ForRead)
                                          as AttributeDefinition;
                                        if (ad != null)
                                        {
                                            // Create a new attribute reference
                                            AttributeReference ar = new AttributeReference();
                                            // Use its AttributeDefinition to initialise the text string, location, etc.
                                            ar.SetPropertiesFrom(ad);
                                            // Need to check whether the attribute is invisible
                                            ar.Visible = ad.Visible;
                                            // The attribute reference must be set as it's on a block
                                            // being inserted
                                            ar.SetAttributeFromBlock(ad, br.BlockTransform);
                                            ar.HorizontalMode = ad.HorizontalMode;
                                            ar.VerticalMode = ad.VerticalMode;
                                            ar.Rotation = ad.Rotation;
                                            ar.TextStyleId = ad.TextStyleId;
                                            // The position is set again as the definition position
                                            // shifted by ipt. With scale 1 and no rotation this
                                            // matches the block transform; a definition at (1,2,0)
                                            // placed at ipt (100,50,0) gives (101,52,0).
                                            ar.Position = ad.Position + ipt.GetAsVector();
                                            // Set its tag and field length (from the attribute definition)
                                            ar.Tag = ad.Tag;
                                            ar.FieldLength = ad.FieldLength;
                                            // Finally set its string value (from the attribute definition)
                                            ar.TextString = ad.TextString;
                                            // Called after tag, length and text are set, so
                                            // justified attributes compute their alignment point
                                            // from the final text.
                                            ar.AdjustAlignment(currentDatabase);
                                            attCol.AppendAttribute(ar);
                                            // Add the attribute ref to db
                                            tr.AddNewlyCreatedDBObject(ar, true);

                                        }
                                    }
                                }

                                br.DowngradeOpen();
                            }
                        }
                        btr.DowngradeOpen();
                        bt.DowngradeOpen();

                        ed.Regen();
                        tr.Commit();
                    }
                }
            }
        }

        /// <summary>
        /// Shared selection prompt for panel and connector picking. Duplicates are dropped,
        /// subentity picks are allowed, objects on locked layers can be picked, and objects outside
        /// the current space are rejected.
        /// </summary>
        public static PromptSelectionResult PromptSelection(string text, Document document, Editor editor)
        {
            //prompt selection
            PromptSelectionOptions opt = new PromptSelectionOptions();

            opt.MessageForAdding = text;
            opt.AllowDuplicates = false;
            opt.AllowSubSelections = true;
            opt.RejectObjectsFromNonCurrentSpace = true;
            opt.RejectObjectsOnLockedLayers = false;
            return editor.GetSelection(opt);
        }
        #endregion

        #region Panel Functions
        
        /// <summary>
        /// Reads panels from the selection like getPanels but leaves existing connectors in the
        /// drawing. A panel's PSPN value always becomes its partNumber. The method has no
        /// try/catch, so an exception from the database calls leaves it uncaught.
        /// </summary>
        public List<Panel> getPanels1(Material _surfaceMaterial)
        {
            Document doc = Autodesk.AutoCAD.ApplicationServices.Application.DocumentManager.MdiActiveDocument;
            Database db = doc.Database;
            Editor ed = doc.Editor;
            PromptSelectionResult selRes = PromptSelection("\nSelect panels to connect: ", doc, ed);
            if (selRes.Status != PromptStatus.OK)
            {
                return null;
            }

            List<Panel> panels = new List<Panel>();
            Panel panel = null;

            using (Transaction tr = db.TransactionManager.StartTransaction())
            {
                foreach (SelectedObject selObj in selRes.Value)
                {
                    Entity ent = tr.GetObject(selObj.ObjectId, OpenMode.ForRead) as Entity;

                    BlockReference bref = ent as BlockReference;
                    if (bref != null)
                    {
                        panel = new Panel();
                        foreach (Autodesk.AutoCAD.DatabaseServices.ObjectId arId in bref.AttributeCollection)
                        {
                            DBObject obj = tr.GetObject(arId, OpenMode.ForRead);
                            if (obj is AttributeReference)//for reading panel connector info
                            {
                                AttributeReference ar = (AttributeReference)obj;
                                // Each CONDB tag is checked independently, so a tag containing
                                // more than one of these strings would set more than one point.
                                // Positions are those of the attribute references in the drawing,
                                // not offsets within the block.
                                if (ar.Tag.Contains("CONDB1")) //CONDB1
                                {
                                    panel.leftOut = new Point3d(ar.Position.X, ar.Position.Y, ar.Position.Z);
                                }
                                if (ar.Tag.Contains("CONDB2")) //CONDB2
                                {
                                    panel.leftIn = new Point3d(ar.Position.X, ar.Position.Y, ar.Position.Z);
                                }
                                if (ar.Tag.Contains("CONDB3")) //CONDB3
                                {
                                    panel.rightIn = new Point3d(ar.Position.X, ar.Position.Y, ar.Position.Z);
                                }
                                // PSPN, PSMC and PSEC are tested only in the else-branches of the
                                // CONDB4 test, so they are reached only for tags that do not
                                // contain CONDB4. Each PSMC or PSEC read overwrites the shared
                                // Manufacturer value, so the last panel read wins.
                                if (ar.Tag.Contains("CONDB4")) //CONDB4
                                {
                                    panel.rightOut = new Point3d(ar.Position.X, ar.Position.Y, ar.Position.Z);
                                }
                                else if (ar.Tag.Contains("PSPN"))
                                {
                                    panel.partNumber = ar.TextString;
                                    
                                }
                                else if (ar.Tag.Contains("PSMC"))
                                {
                                    Manufacturer.catalog = ar.TextString;

                                }
                                else if (ar.Tag.Contains("PSEC"))
                                {
                                    Manufacturer.MFG = ar.TextString;
                                }
                            }

                        }
                        // DatabaseInteraction.getPanelType decides whether the block counts as a
                        // panel; blocks it rejects are dropped. A new Panel is built from the
                        // reused scratch object for each accepted block.
                        panel.surfaceMaterial = _surfaceMaterial;

                        //determine the type of panel, distance between insertion point and connectors, also determine the direction of panels
                        if(DatabaseInteraction.getPanelType(panel))
                            panels.Add(new Panel(panel));
                    }
                }

                tr.Commit();
            }
            return panels;
        }


        /// <summary>
        /// Reads the selected panels for connector placement and erases any connector blocks in the
        /// selection along the way, so a re-run replaces existing connectors. It returns null on a
        /// cancelled prompt or on any exception, and otherwise returns the accepted panels in
        /// selection order, which may be empty.
        /// </summary>
        public List<Panel> getPanels(Material _surfaceMaterial)
        {
            Document doc = Autodesk.AutoCAD.ApplicationServices.Application.DocumentManager.MdiActiveDocument;
            Database db = doc.Database;
            Editor ed = doc.Editor;
            PromptSelectionResult selRes = PromptSelection("\nSelect panels to connect: ", doc, ed);
            if (selRes.Status != PromptStatus.OK)
            {
                return null;
            }

            List<Panel> panels = new List<Panel>();
            Panel panel = null;
            try
            {
                using (Transaction tr = db.TransactionManager.StartTransaction())
                {
                    foreach (SelectedObject selObj in selRes.Value)
                    {
                        if (selObj.ObjectId.IsErased) continue; // a connector reference already erased with its block
                        Entity ent = tr.GetObject(selObj.ObjectId, OpenMode.ForRead) as Entity;

                        BlockReference bref = ent as BlockReference;
                        if (bref != null)
                        {
                            panel = new Panel();
                            foreach (Autodesk.AutoCAD.DatabaseServices.ObjectId arId in bref.AttributeCollection)
                            {
                                DBObject obj = tr.GetObject(arId, OpenMode.ForRead);
                                if (obj is AttributeReference)//for reading panel connector info
                                {
                                    AttributeReference ar = (AttributeReference)obj;
                                    if (ar.Tag.Contains("CONDB1")) //CONDB1
                                    {
                                        panel.leftOut = new Point3d(ar.Position.X, ar.Position.Y, ar.Position.Z);
                                    }
                                    if (ar.Tag.Contains("CONDB2")) //CONDB2
                                    {
                                        panel.leftIn = new Point3d(ar.Position.X, ar.Position.Y, ar.Position.Z);
                                    }
                                    if (ar.Tag.Contains("CONDB3")) //CONDB3
                                    {
                                        panel.rightIn = new Point3d(ar.Position.X, ar.Position.Y, ar.Position.Z);
                                    }
                                    if (ar.Tag.Contains("CONDB4")) //CONDB4
                                    {
                                        panel.rightOut = new Point3d(ar.Position.X, ar.Position.Y, ar.Position.Z);
                                    }
                                    else if (ar.Tag.Contains("PSPN")) 
                                    {
                                        //find the part number existing in the database
                                        if (DatabaseInteraction.findMatchedConnectorPartNumber(ar.TextString))
                                        {
                                            // A PSPN that matches a known connector marks the
                                            // block as a connector, not a panel. All references of
                                            // its block and the definition are erased, which is
                                            // why erased ids are skipped above. Such a block never
                                            // gets a partNumber, so what getPanelType decides
                                            // about it is out of this method's hands.
                                            string blkName = bref.Name;
                                            ObjectId blkId = GetBlkId(db, blkName);
                                            if (!EraseBlkRefs(blkId))
                                                throw new System.Exception(string.Format("\n Failed to Erase BlockReferences for: {0}", blkName));
                                            if (!EraseBlk(blkId))
                                                throw new System.Exception(string.Format("\n Failed to Erase Block: {0}", blkName));

                                        }
                                        else panel.partNumber = ar.TextString;

                                    }
                                    else if (ar.Tag.Contains("PSMC"))
                                    {
                                        // These statics are shared with InsertDALNOLINConnectors
                                        // and the catalog lookup. A selection mixing manufacturers
                                        // ends up with the values from the last panel read.
                                        Manufacturer.catalog = ar.TextString;

                                    }
                                    else if (ar.Tag.Contains("PSEC"))
                                    {
                                        Manufacturer.MFG = ar.TextString;
                                    }
                                }

                            }
                            // Every panel from one selection gets the same surface material, the
                            // one passed in from Connector.material.
                            panel.surfaceMaterial = _surfaceMaterial;

                            //determine the type of panel, distance between insertion point and connectors, also determine the direction of panels
                            if (DatabaseInteraction.getPanelType(panel))
                                panels.Add(new Panel(panel));
                        }
                    }

                    tr.Commit();
                }
            }
            catch (System.Exception ex)
            { 
                ed.WriteMessage(ex.Message);
                return null;
            }
            // An exception during reading is shown and no panels are returned. The transaction is
            // then disposed without a commit, so any erasures are rolled back.
            return panels;
        }

        /// <summary>
        /// Finds where a junction's connector goes and how it is turned. The center is the average
        /// of the outer end points of the joined panels on their connected sides. The angle in
        /// radians comes from the main panel or from a panel chosen by corner type. It also writes
        /// connectedDirection onto the main panel and its neighbours on the given side, which the
        /// loop below reads.
        /// </summary>
        public Vector2d getCenterPoint(List<Panel> connectedPanels, Panel mainPanel, Direction direction, out double angle)
        {
            Point3d pt = new Point3d(0, 0, 0);
            Vector2d center = new Vector2d(0, 0);
            angle = 0;

            // A null or empty list or a null main panel gives center (0,0) and angle 0 without
            // touching any panel.
            if (connectedPanels == null || connectedPanels.Count() == 0 || mainPanel == null)
            {
                center = new Vector2d(0, 0);
                angle = 0;
                return center;
            }
            mainPanel.connectedDirection = direction;
            // A lone panel is an open end: the connector sits on that panel's leftOut or rightOut
            // point, facing the main panel's angle plus π.
            if (connectedPanels.Count() < 2)
            {
                pt = (mainPanel.connectedDirection == Direction.Left) ? mainPanel.leftOut : mainPanel.rightOut;
                center = new Vector2d(pt.X, pt.Y);
                angle = mainPanel.getAngle() + Math.PI;
                return center;
            }

            // Each neighbour on the junction side gets the side by which it joins the main panel.
            // This lets the loop below pick leftOut or rightOut, and the left or right corner
            // fields, for each neighbour.
            switch (direction)
            {
                case Direction.Left:
                    if (mainPanel.attachedLeftUp != null) 
                        mainPanel.attachedLeftUp.connectedDirection = mainPanel.directionLeftUp;
                    if (mainPanel.attachedLeft != null)
                        mainPanel.attachedLeft.connectedDirection = mainPanel.directionLeft;
                    if (mainPanel.attachedLeftDown != null)
                        mainPanel.attachedLeftDown.connectedDirection = mainPanel.directionLeftDown;
                    break;
                case Direction.Right:
                    if (mainPanel.attachedRightUp != null)
                        mainPanel.attachedRightUp.connectedDirection = mainPanel.directionRightUp;
                    if (mainPanel.attachedRight != null)
                        mainPanel.attachedRight.connectedDirection = mainPanel.directionRight;
                    if (mainPanel.attachedRightDown != null)
                        mainPanel.attachedRightDown.connectedDirection = mainPanel.directionRightDown;
                    break;
            }


            // The loop acts only at the first adjacent pair whose angle difference is not zero,
            // then breaks. If every adjacent pair has a zero difference, center stays (0,0) and
            // angle stays 0. The starting angle is the main panel's angle plus π; the branches
            // below may replace it.
            for(int i = 0; i < connectedPanels.Count - 1; i++)
            {
                if(Math.Abs(Panel.findAngleDifference(connectedPanels[i], connectedPanels[i + 1])) > 0)
                {
                    angle = mainPanel.getAngle() + Math.PI;
                    for (int n = 0; n < connectedPanels.Count; ++n)
                    {
                        // With three panels, a panel whose connected side has a 2π/3 corner sets
                        // the angle to its own angle plus π/3. One with both an up and a down
                        // neighbour sets its angle plus π/2. Panels later in the list overwrite
                        // earlier choices, and a four-panel junction keeps the starting angle.
                        if (connectedPanels.Count == 3)
                        {
                            if (connectedPanels[n].connectedDirection == Direction.Left)
                            {
                                if (connectedPanels[n].attachedLeftCorner == 2 * Math.PI / 3)
                                {
                                    angle = connectedPanels[n].getAngle() + Math.PI / 3;
                                }
                                else if(connectedPanels[n].attachedLeftUp !=null && connectedPanels[n].attachedLeftDown !=null)
                                {
                                    angle = connectedPanels[n].getAngle() + Math.PI / 2;
                                }
                            }
                            else if(connectedPanels[n].connectedDirection == Direction.Right)
                            {
                                if (connectedPanels[n].attachedRightCorner == 2 * Math.PI / 3)
                                {
                                    angle = connectedPanels[n].getAngle() + Math.PI / 3;
                                }
                                else if (connectedPanels[n].attachedRightUp != null && connectedPanels[n].attachedRightDown != null)
                                {
                                    angle = connectedPanels[n].getAngle() + Math.PI / 2;
                                }
                            }

                        }
                        else if (connectedPanels.Count == 2)
                        {
                            // With two panels, the offset from the chosen panel's angle is π, π/2
                            // or π/3, depending on the corner value and on whether the neighbour
                            // is up or down. Left and right sides use mirrored choices, and later
                            // panels overwrite earlier ones.
                            if (connectedPanels[n].connectedDirection == Direction.Left)
                            {
                                if (connectedPanels[n].attachedLeftCorner == 2 * Math.PI / 3)
                                {
                                    if (connectedPanels[n].attachedLeftUp != null)
                                    {
                                        angle = connectedPanels[n].getAngle() + Math.PI;
                                    }
                                    else if(connectedPanels[n].attachedLeftDown != null)
                                    {
                                        angle = connectedPanels[n].getAngle() + Math.PI/3;
                                    }
                                }
                                else if (connectedPanels[n].attachedLeftUp != null)
                                {
                                    angle = connectedPanels[n].getAngle() + Math.PI ;
                                }
                                else if (connectedPanels[n].attachedLeftDown != null)
                                {
                                    angle = connectedPanels[n].getAngle() + Math.PI/2;
                                }
                            }
                            else if (connectedPanels[n].connectedDirection == Direction.Right)
                            {
                                if (connectedPanels[n].attachedRightCorner == 2 * Math.PI / 3)
                                {
                                    if (connectedPanels[n].attachedRightUp != null)
                                    {
                                        angle = connectedPanels[n].getAngle() + Math.PI/3;
                                    }
                                    else if (connectedPanels[n].attachedRightDown != null)
                                    {
                                        angle = connectedPanels[n].getAngle() + Math.PI;
                                    }
                                }
                                else if (connectedPanels[n].attachedRightUp != null)
                                {
                                    angle = connectedPanels[n].getAngle() + Math.PI/2;
                                }
                                else if (connectedPanels[n].attachedRightDown != null)
                                {
                                    angle = connectedPanels[n].getAngle() + Math.PI;
                                }
                            }
                        }

                        // The index (n+i+1) modulo Count visits every panel exactly once, so the
                        // sum covers every panel whatever i is. For example, out points (0,0),
                        // (4,0) and (2,6) sum to (6,6).
                        Panel panel = connectedPanels[(n + i + 1) % connectedPanels.Count];
                        pt = (panel.connectedDirection == Direction.Left) ? panel.leftOut : panel.rightOut;
                        center += new Vector2d(pt.X, pt.Y);

                    }
                    // Dividing by the count gives the plain average; the example above gives
                    // center (2,2).
                    center /= connectedPanels.Count;
                    break;
                }
            }

            return center;
        }

        /// <summary>
        /// Turns both a null or empty panel list and an empty connector result into null, so the
        /// caller needs only one check.
        /// </summary>
        public List<Connector> putConnectors(List<Panel> panels)
        {
            if (panels == null || panels.Count() < 1)
                return null;

            List<Connector> connectors = getConnectors(panels);
            if (connectors == null || connectors.Count() < 1)
            {
                return null;
            }

            return connectors;
        }

        /// <summary>
        /// Works in two passes, and their order matters. First, every unordered pair is tried
        /// against all twelve joint tests, each in both orders, and matches are written into the
        /// panels' attached fields. Then each panel's left and right ends are grouped with their
        /// neighbours, classified, and turned into placed connectors. A panel with no matches still
        /// yields End connectors for its free sides.
        /// </summary>
        public List<Connector> getConnectors(List<Panel> panels)
        {
            List<Connector> connectors = new List<Connector>();
            for (int i = 0; i < panels.Count(); ++i)
            {
                for (int j = i + 1; j < panels.Count(); ++j)
                {
                    // Both orders are tried because each test checks a fixed side of i against a
                    // fixed side of j. The null guards stop a second match from overwriting a link
                    // already made for the same side.
                    inline(panels, i, j);
                    inline(panels, j, i);

                    inlineBackward(panels, i, j);
                    inlineBackward(panels, j, i);

                    inlineBothBackward(panels, i, j);
                    inlineBothBackward(panels, j, i);

                    inlineGap(panels, i, j);
                    inlineGap(panels, j, i);

                    inlineGapBackward(panels, i, j);
                    inlineGapBackward(panels, j, i);

                    inlineGapBothBackward(panels, i, j);
                    inlineGapBothBackward(panels, j, i);

                    // Corner tests run after the inline and gap tests. An inline or gap link fills
                    // attachedLeft or attachedRight, which the corner tests never check, so one
                    // end can hold both a straight neighbour and up or down neighbours.
                    cornerUp(panels, i, j);
                    cornerUp(panels, j, i);

                    cornerUpBackward(panels, i, j);
                    cornerUpBackward(panels, j, i);

                    cornerUpBothBackward(panels, i, j);
                    cornerUpBothBackward(panels, j, i);

                    cornerDown(panels, i, j);
                    cornerDown(panels, j, i);

                    cornerDownBackward(panels, i, j);
                    cornerDownBackward(panels, j, i);

                    cornerDownBothBackward(panels, i, j);
                    cornerDownBothBackward(panels, j, i);
                }

            }

            // Link all non linked  panels
            for (int i = 0; i < panels.Count(); ++i)
            {
                // A fresh list and None type are needed for every side. getLeftConnection returns
                // without touching either when the side was already claimed by an earlier panel,
                // and None then skips that side, so each junction produces connectors only once.
                List<Connector> endConnectors = null;
                ConnectionType connectionType = ConnectionType.None;
                List<Panel> connectedPanels = new List<Panel>();
                getLeftConnection(ref panels, i, ref connectedPanels, ref connectionType);
                if (connectionType != ConnectionType.None && connectedPanels.Count() > 0)
                {
                   endConnectors = acGetConnector(connectedPanels, panels[i], connectionType, Direction.Left);//get the connector
                    // The catalog lookup never returns null: where no set fits, it gives an Error connector.
                    connectors.AddRange(endConnectors);
                }
                connectionType = ConnectionType.None;
                connectedPanels = new List<Panel>();

                // Same steps for the right end. Its rightUsed flag may already be set by a
                // neighbour processed earlier, and then nothing is added.
                getRightConnection(ref panels, i, ref connectedPanels, ref connectionType);
                if (connectionType != ConnectionType.None && connectedPanels.Count() > 0)
                {
                    endConnectors = acGetConnector(connectedPanels, panels[i], connectionType, Direction.Right);//get the connector
                     connectors.AddRange(endConnectors);
                }
               
            }
            return connectors; //////will return a list of connectors to put down
        }

        /// <summary>
        /// Puts a three- or four-panel junction into the order the catalog lookup expects. For
        /// three panels, the first panel with both up and down neighbours on one side comes first.
        /// It is followed by its up then down neighbour on the left side, or its down then up
        /// neighbour on the right. If no panel has such a pair, the list comes back empty. Any
        /// other count is returned as given.
        /// </summary>
        private List<Panel> SortconnectedPanels(List<Panel> connectedPanels, ConnectionType connectionType)
        {
            List<Panel> sortedPanels = new List<Panel>();
            if (connectedPanels.Count == 3)
            {
                // The search stops at the first panel that qualifies, so a second qualifying panel
                // is ignored.
                for (int k = 0; k < connectedPanels.Count; ++k)
                {
                    if (connectedPanels[k].attachedLeftDown != null && connectedPanels[k].attachedLeftUp != null)
                    {
                        sortedPanels.Add(connectedPanels[k]);
                        for (int l = 0; l < connectedPanels.Count; ++l)
                        {
                            if (k != l && connectedPanels[k].attachedLeftUp == connectedPanels[l])
                            {
                                sortedPanels.Add(connectedPanels[l]);
                                break;
                            }
                        }
                        for (int l = 0; l < connectedPanels.Count; ++l)
                        {
                            if (k != l && connectedPanels[k].attachedLeftDown == connectedPanels[l])
                            {
                                sortedPanels.Add(connectedPanels[l]);
                                break;
                            }
                        }
                        break;
                    }
                    else if (connectedPanels[k].attachedRightDown != null && connectedPanels[k].attachedRightUp != null)
                    {
                        sortedPanels.Add(connectedPanels[k]);
                        for (int l = 0; l < connectedPanels.Count; ++l)
                        {
                            if (k != l && connectedPanels[k].attachedRightDown == connectedPanels[l])
                            {
                                sortedPanels.Add(connectedPanels[l]);
                                break;
                            }
                        }
                        for (int l = 0; l < connectedPanels.Count; ++l)
                        {
                            if (k != l && connectedPanels[k].attachedRightUp == connectedPanels[l])
                            {
                                sortedPanels.Add(connectedPanels[l]);
                                break;
                            }
                        }
                        break;
                    }
                }
                return sortedPanels;
            }
            else if (connectedPanels.Count == 4)
            {
                // For four panels only the first panel is tested as the hub. Its next neighbour in
                // sequence is added, then that neighbour's own further neighbour if it has both
                // links on a side, then the hub's remaining neighbour. If the first panel lacks
                // both links on either side, the result is empty.
                int i = 0;
                if (connectedPanels[i].attachedLeftDown != null && connectedPanels[i].attachedLeftUp != null)
                {
                    sortedPanels.Add(connectedPanels[i]);
                    for (int k = 0; k < connectedPanels.Count; ++k)
                    {
                        if (i != k && connectedPanels[i].attachedLeftUp == connectedPanels[k])
                        {
                            sortedPanels.Add(connectedPanels[k]);
                            if (connectedPanels[k].attachedLeftDown != null && connectedPanels[k].attachedLeftUp != null)
                            {
                                for (int l = 0; l < connectedPanels.Count; ++l)
                                {
                                    if (k != l && i != l && connectedPanels[k].attachedLeftUp == connectedPanels[l])
                                    {
                                        sortedPanels.Add(connectedPanels[l]);
                                        break;
                                    }
                                }
                            }
                            if (connectedPanels[k].attachedRightDown != null && connectedPanels[k].attachedRightUp != null)
                            {
                                for (int l = 0; l < connectedPanels.Count; ++l)
                                {
                                    if (k != l && i != l && connectedPanels[k].attachedRightDown == connectedPanels[l])
                                    {
                                        sortedPanels.Add(connectedPanels[l]);
                                        break;
                                    }
                                }
                            }
                            break;
                        }

                    }
                    for (int k = 0; k < connectedPanels.Count; ++k)
                    {
                        if (i != k && connectedPanels[i].attachedLeftDown == connectedPanels[k])
                        {
                            sortedPanels.Add(connectedPanels[k]);
                            break;
                        }
                    }
                }
                else if (connectedPanels[i].attachedRightDown != null && connectedPanels[i].attachedRightUp != null)
                {
                    sortedPanels.Add(connectedPanels[i]);
                    for (int k = 0; k < connectedPanels.Count; ++k)
                    {
                        if (i != k && connectedPanels[i].attachedRightDown == connectedPanels[k])
                        {
                            sortedPanels.Add(connectedPanels[k]);
                            if (connectedPanels[k].attachedRightDown != null && connectedPanels[k].attachedRightUp != null)
                            {
                                for (int l = 0; l < connectedPanels.Count; ++l)
                                {
                                    if (k != l && i != l && connectedPanels[k].attachedRightDown == connectedPanels[l])
                                    {
                                        sortedPanels.Add(connectedPanels[l]);
                                        break;
                                    }
                                }
                            }
                            if (connectedPanels[k].attachedLeftDown != null && connectedPanels[k].attachedLeftUp != null)
                            {
                                for (int l = 0; l < connectedPanels.Count; ++l)
                                {
                                    if (k != l && i != l && connectedPanels[k].attachedLeftUp == connectedPanels[l])
                                    {
                                        sortedPanels.Add(connectedPanels[l]);
                                        break;
                                    }
                                }
                            }
                            break;
                        }

                    }
                    for (int k = 0; k < connectedPanels.Count; ++k)
                    {
                        if (i != k && connectedPanels[i].attachedRightUp == connectedPanels[k])
                        {
                            sortedPanels.Add(connectedPanels[k]);
                            break;
                        }
                    }
                }
                return sortedPanels;
            }
            // Lists of any size other than three or four, including two-panel and end junctions,
            // are returned as the same list object.
            return connectedPanels;
        }

        /// <summary>
        /// Produces the placed connectors for one junction. The center and angle are taken before
        /// sorting; the average does not depend on order, and getCenterPoint needs the unsorted
        /// list. The sorted panels and the shared catalog go to the database lookup, which gives
        /// connector offsets and rotations relative to the junction. Those are then rotated and
        /// shifted into drawing coordinates in place.
        /// </summary>
        private List<Connector> acGetConnector(List<Panel> connectedPanels, Panel currentPanel, ConnectionType connectionType, Direction dir)
        {
            List<Connector> connectors = null;
            Vector2d cpt = new Vector2d(0, 0);
            double angle = 0;
            // getCenterPoint also writes connectedDirection onto the junction's panels, which the
            // catalog lookup may depend on, so it must run before dbGetConnectors.
            cpt = getCenterPoint(connectedPanels, currentPanel, dir, out angle);
            connectedPanels = SortconnectedPanels(connectedPanels, connectionType);
            connectors = DatabaseInteraction.dbGetConnectors(Manufacturer.catalog, connectionType,connectedPanels);        
            if (connectors != null && connectors.Count() > 0)
            {
                foreach (Connector connector in connectors)
                {
                    double panelRotation = angle;
                    // The catalog rotation is in degrees and is added to the junction angle in
                    // radians. The offset is rotated by that total and added to the center. For
                    // example, angle π/2, rotation 0, offset (10,0,5) and center (100,200) give a
                    // rotation of 90 degrees and a position of (100,210,5). Z is kept from the
                    // catalog offset.
                    double connectorRot = (Math.PI * connector.rotation)/180;
                    panelRotation = angle + connectorRot;
                    double cosA = Math.Cos(panelRotation);
                    double sinA = Math.Sin(panelRotation);

                    connector.rotation = (panelRotation * 180) / Math.PI;//converted rotation to degree
                    connector.offset = new Point3d(cpt.X + connector.offset.X * cosA - connector.offset.Y * sinA,
                        cpt.Y + connector.offset.X * sinA + connector.offset.Y * cosA, connector.offset.Z);
                }
            }
            return connectors;

        }

        /// <summary>
        /// Collects the panels meeting at panel i's left end into connectedPanels, starting with
        /// panel i, and sets the junction type. The type depends on which of attachedLeft,
        /// attachedLeftUp and attachedLeftDown are set and on the left corner angle. Each
        /// neighbour's joined side is marked used, so the same junction is not collected again from
        /// that neighbour.
        /// </summary>
        public void getLeftConnection(ref List<Panel> panels, int i, ref List<Panel> connectedPanels, ref ConnectionType connectionType)
        {
            // logic for connection
            if (panels[i].leftUsed)
                return;
            // Setting the flag before looking at neighbours means a side is handled at most once,
            // even if it has no neighbours and becomes an End.
            panels[i].leftUsed = true;
            connectedPanels.Add(panels[i]);
            if (panels[i].attachedLeft != null)
            {
                connectedPanels.Add(panels[i].attachedLeft);
                // directionLeft records which side of the neighbour meets here, so the matching
                // flag on the neighbour is set rather than always its left one.
                if (panels[i].directionLeft == Direction.Left)
                    panels[i].attachedLeft.leftUsed = true;
                else
                    panels[i].attachedLeft.rightUsed = true;
                if (panels[i].attachedLeftUp != null)
                {
                    connectedPanels.Add(panels[i].attachedLeftUp);
                    if (panels[i].directionLeftUp == Direction.Left)
                        panels[i].attachedLeftUp.leftUsed = true;
                    else
                        panels[i].attachedLeftUp.rightUsed = true;
                    if (panels[i].attachedLeftDown != null)
                    {
                        connectedPanels.Add(panels[i].attachedLeftDown);
                        if (panels[i].directionLeftDown == Direction.Left)
                            panels[i].attachedLeftDown.leftUsed = true;
                        else
                            panels[i].attachedLeftDown.rightUsed = true;
                        // A straight neighbour plus both an up and a down neighbour gives four
                        // panels and is typed FourWay_90 without checking the corner value.
                        connectionType = ConnectionType.FourWay_90;
                        return;
                    }
                    else
                    {
                        // The exact comparison with 2π/3 holds when cornerDown or
                        // cornerDownBothBackward stored that same expression. Any other stored
                        // value, including the default, yields the 90-degree type.
                        if (panels[i].attachedLeftCorner == 2 * Math.PI / 3)
                        {
                            connectionType = ConnectionType.ThreeWay_120;
                            return;
                        }
                        else
                        {
                            connectionType = ConnectionType.ThreeWay_90;
                            return;
                        }

                    }

                }
                else
                {
                    if (panels[i].attachedLeftDown != null)
                    {
                        connectedPanels.Add(panels[i].attachedLeftDown);
                        if (panels[i].directionLeftDown == Direction.Left)
                            panels[i].attachedLeftDown.leftUsed = true;
                        else
                            panels[i].attachedLeftDown.rightUsed = true;
                        if (panels[i].attachedLeftCorner == 2 * Math.PI / 3)
                        {
                            connectionType = ConnectionType.ThreeWay_120;
                            return;
                        }
                        else
                        {
                            connectionType = ConnectionType.ThreeWay_90;
                            return;
                        }
                    }
                    else
                    {
                        // Only a straight neighbour gives a two-panel straight joint, typed S180.
                        connectionType = ConnectionType.S180;
                        return;
                    }
                }
            }
            else
            {
                if (panels[i].attachedLeftUp != null)
                {
                    connectedPanels.Add(panels[i].attachedLeftUp);
                    if (panels[i].directionLeftUp == Direction.Left)
                        panels[i].attachedLeftUp.leftUsed = true;
                    else
                        panels[i].attachedLeftUp.rightUsed = true;
                    if (panels[i].attachedLeftDown != null)
                    {
                        connectedPanels.Add(panels[i].attachedLeftDown);
                        if (panels[i].directionLeftDown == Direction.Left)
                            panels[i].attachedLeftDown.leftUsed = true;
                        else
                            panels[i].attachedLeftDown.rightUsed = true;
                        if (panels[i].attachedLeftCorner == 2 * Math.PI / 3)
                        {
                            connectionType = ConnectionType.ThreeWay_120;
                            return;
                        }
                        else
                        {
                            connectionType = ConnectionType.ThreeWay_90;
                            return;
                        }
                    }
                    else
                    {
                        if (panels[i].attachedLeftCorner == 2 * Math.PI / 3)
                        {
                            connectionType = ConnectionType.TwoWay_120;
                            return;
                        }
                        else
                        {
                            connectionType = ConnectionType.TwoWay_90;
                            return;
                        }
                    }
                }
                else
                {
                    if (panels[i].attachedLeftDown != null)
                    {
                        connectedPanels.Add(panels[i].attachedLeftDown);
                        if (panels[i].directionLeftDown == Direction.Left)
                            panels[i].attachedLeftDown.leftUsed = true;
                        else
                            panels[i].attachedLeftDown.rightUsed = true;
                       

                        if (panels[i].attachedLeftCorner == 2 * Math.PI / 3)
                        {
                            connectionType = ConnectionType.TwoWay_120;
                            return;
                        }
                        else
                        {
                            connectionType = ConnectionType.TwoWay_90;
                            return;
                        }
                    }
                    else
                    {
                        // No neighbour at all leaves connectedPanels holding only panel i; the
                        // caller still asks the catalog for an End connector.
                        connectionType = ConnectionType.End;
                        return;
                    }
                }
            }
        }

        /// <summary>
        /// Mirror of getLeftConnection for panel i's right end. It uses the right links, directions
        /// and corner, with the same case table: four ways, three ways at 120 or 90 degrees, S180,
        /// two ways at 120 or 90 degrees, and End.
        /// </summary>
        public void getRightConnection(ref List<Panel> panels, int i, ref List<Panel> connectedPanels, ref ConnectionType connectionType)
        {
            // logic for connection
            if (panels[i].rightUsed)
                return;
            // Claims the right side before looking at neighbours, so a junction first reached from
            // a neighbour is never collected twice.
            panels[i].rightUsed = true;
            connectedPanels.Add(panels[i]);
            if (panels[i].attachedRight != null)
            {
                connectedPanels.Add(panels[i].attachedRight);
                if (panels[i].directionRight == Direction.Left)
                    panels[i].attachedRight.leftUsed = true;
                else
                    panels[i].attachedRight.rightUsed = true;
                if (panels[i].attachedRightUp != null)
                {
                    connectedPanels.Add(panels[i].attachedRightUp);
                    if (panels[i].directionRightUp == Direction.Left)
                        panels[i].attachedRightUp.leftUsed = true;
                    else
                        panels[i].attachedRightUp.rightUsed = true;
                    if (panels[i].attachedRightDown != null)
                    {
                        connectedPanels.Add(panels[i].attachedRightDown);
                        if (panels[i].directionRightDown == Direction.Left)
                            panels[i].attachedRightDown.leftUsed = true;
                        else
                            panels[i].attachedRightDown.rightUsed = true;
                        connectionType = ConnectionType.FourWay_90;
                        return;
                    }
                    else
                    {
                        if (panels[i].attachedRightCorner == 2 * Math.PI / 3)
                        {
                            connectionType = ConnectionType.ThreeWay_120;
                            return;
                        }
                        else
                        {
                            connectionType = ConnectionType.ThreeWay_90;
                            return;
                        }

                    }

                }
                else
                {
                    if (panels[i].attachedRightDown != null)
                    {
                        connectedPanels.Add(panels[i].attachedRightDown);
                        if (panels[i].directionRightDown == Direction.Left)
                            panels[i].attachedRightDown.leftUsed = true;
                        else
                            panels[i].attachedRightDown.rightUsed = true;
                        if (panels[i].attachedRightCorner == 2 * Math.PI / 3)
                        {
                            connectionType = ConnectionType.ThreeWay_120;
                            return;
                        }
                        else
                        {
                            connectionType = ConnectionType.ThreeWay_90;
                            return;
                        }
                    }
                    else
                    {
                        connectionType = ConnectionType.S180;
                        return;
                    }
                }
            }
            else
            {
                if (panels[i].attachedRightUp != null)
                {
                    connectedPanels.Add(panels[i].attachedRightUp);
                    if (panels[i].directionRightUp == Direction.Left)
                        panels[i].attachedRightUp.leftUsed = true;
                    else
                        panels[i].attachedRightUp.rightUsed = true;
                    if (panels[i].attachedRightDown != null)
                    {
                        connectedPanels.Add(panels[i].attachedRightDown);
                        if (panels[i].directionRightDown == Direction.Left)
                            panels[i].attachedRightDown.leftUsed = true;
                        else
                            panels[i].attachedRightDown.rightUsed = true;
                        if (panels[i].attachedRightCorner == 2 * Math.PI / 3)
                        {
                            connectionType = ConnectionType.ThreeWay_120;
                            return;
                        }
                        else
                        {
                            connectionType = ConnectionType.ThreeWay_90;
                            return;
                        }
                    }
                    else
                    {
                        if (panels[i].attachedRightCorner == 2 * Math.PI / 3)
                        {
                            connectionType = ConnectionType.TwoWay_120;
                            return;
                        }
                        else
                        {
                            connectionType = ConnectionType.TwoWay_90;
                            return;
                        }
                    }
                }
                else
                {
                    if (panels[i].attachedRightDown != null)
                    {
                        connectedPanels.Add(panels[i].attachedRightDown);
                        if (panels[i].directionRightDown == Direction.Left)
                            panels[i].attachedRightDown.leftUsed = true;
                        else
                            panels[i].attachedRightDown.rightUsed = true;
                       

                        if (panels[i].attachedRightCorner == 2 * Math.PI / 3)
                        {
                            connectionType = ConnectionType.TwoWay_120;
                            return;
                        }
                        else
                        {
                            connectionType = ConnectionType.TwoWay_90;
                            return;
                        }
                    }
                    else
                    {
                        connectionType = ConnectionType.End;
                        return;
                    }
                }
            }
        }

        // right to left
        public void sortPanels(List<Panel> panels, Panel mainPanel, Direction direction, out Vector2d centerPoint, out double angle)
        {
            // Variant of getCenterPoint that sorts the panels with their own comparison and uses
            // the second panel of the first pair with a non-zero angle difference for the angle.
            // Unlike getCenterPoint, it adds no π to the angle. The center is again the average of
            // the panels' outer end points on their connected sides.
            Point3d pt = new Point3d(0, 0, 0);
            centerPoint = new Vector2d(0, 0);
            angle = 0;

            if (panels == null || panels.Count() == 0 || mainPanel == null)
            {
                centerPoint = new Vector2d(0, 0);
                angle = 0;
                return;
            }
            mainPanel.connectedDirection = direction;
            if (panels.Count() < 2)
            {
                pt = (mainPanel.connectedDirection == Direction.Left) ? mainPanel.leftOut : mainPanel.rightOut;
                centerPoint = new Vector2d(pt.X, pt.Y);
                // For a single panel the angle is the panel's own angle, where getCenterPoint
                // would add π.
                angle = mainPanel.getAngle();
                return;
            }

            switch (direction)
            {
                case Direction.Left:
                    if (mainPanel.attachedLeftUp != null)
                        mainPanel.attachedLeftUp.connectedDirection = mainPanel.directionLeftUp;
                    if (mainPanel.attachedLeft != null)
                        mainPanel.attachedLeft.connectedDirection = mainPanel.directionLeft;
                    if (mainPanel.attachedLeftDown != null)
                        mainPanel.attachedLeftDown.connectedDirection = mainPanel.directionLeftDown;
                    break;
                case Direction.Right:
                    if (mainPanel.attachedRightUp != null)
                        mainPanel.attachedRightUp.connectedDirection = mainPanel.directionRightUp;
                    if (mainPanel.attachedRight != null)
                        mainPanel.attachedRight.connectedDirection = mainPanel.directionRight;
                    if (mainPanel.attachedRightDown != null)
                        mainPanel.attachedRightDown.connectedDirection = mainPanel.directionRightDown;
                    break;
            }

            // List.Sort relies on Panel's own comparison; it reorders the caller's list in place.
            panels.Sort();

            for (int i = 0; i < panels.Count - 1; i++)
            {
                // Starting after the first angle change, the panels are collected in rotated order
                // while their out points are summed. With four panels and the change between index
                // 1 and 2, the order becomes 2, 3, 0, 1.
                if (Math.Abs(Panel.findAngleDifference(panels[i], panels[i + 1])) > 0)
                {
                    angle = panels[i + 1].getAngle();
                    List<Panel> sortedPanels = new List<Panel>();
                    for (int j = 0; j < panels.Count; j++)
                    {
                        Panel p = panels[(j + i + 1) % panels.Count];

                        sortedPanels.Add(p);

                        pt = (p.connectedDirection == Direction.Left) ? p.leftOut : p.rightOut;
                        centerPoint += new Vector2d(pt.X, pt.Y);

                    }
                    centerPoint /= panels.Count;
                    panels = sortedPanels;
                    return;
                }
            }
            return;
        }

        /// <summary>
        /// Picks panels by index in the order the indices are given. A repeated index adds the same
        /// panel twice, and an index out of range throws from the List indexer.
        /// </summary>
        public List<Panel> getConnectedPanels(List<int> connectedPanelIndices, List<Panel> panels)
        {
            List<Panel> connectedPanels = new List<Panel>();

            for (int i = 0; i < connectedPanelIndices.Count(); ++i)
            {
                connectedPanels.Add(panels[connectedPanelIndices[i]]);
            }
            return connectedPanels;
        }

        /// <summary>
        /// Links a straight, same-way joint: panel i's right end against panel j's left end, with
        /// inner and outer points crossing over. The link point is the midpoint in X of i's right
        /// points, with Y and Z taken from rightIn. For example, rightOut (10,0,0) and rightIn
        /// (12,0,0) give (11,0,0). Both panels share the same cerntPoint.
        /// </summary>
        public void inline(List<Panel> panels, int i, int j)
        {
            // Both sides must be free, so a panel end already linked by an earlier test keeps its
            // first partner.
            if (panels[i].attachedRight == null && panels[j].attachedLeft == null && Panel.equal(panels[i].rightIn, panels[j].leftOut)
                    && Panel.equal(panels[i].rightOut, panels[j].leftIn))
            {
                panels[i].attachedRight = panels[j];
                panels[i].directionRight = Direction.Left;
                // attachedPoint is an instance field used only as scratch between these two lines;
                // its value is overwritten by the next match.
                attachedPoint = new Vector2d((panels[i].rightOut.X + panels[i].rightIn.X) / 2, panels[i].rightIn.Y);
                panels[i].cerntPoint = new Vector2d((panels[i].rightOut.X + panels[i].rightIn.X) / 2, panels[i].rightIn.Y);
                panels[i].attachedRightPoint = new Point3d(attachedPoint.X, attachedPoint.Y, panels[i].rightIn.Z);

                panels[j].attachedLeft = panels[i];
                panels[j].directionLeft = Direction.Right;
                panels[j].attachedLeftPoint = panels[i].attachedRightPoint;
                panels[j].cerntPoint = panels[i].cerntPoint;
            }

        }
        /// <summary>
        /// Links two panels that meet right end to right end, one of them reversed. Each points to
        /// the other through its right-side link, with direction Right, so getRightConnection marks
        /// the partner's right side as used.
        /// </summary>
        public void inlineBackward(List<Panel> panels, int i, int j)
        {
            if (panels[i].attachedRight == null && panels[j].attachedRight == null && Panel.equal(panels[i].rightIn, panels[j].rightOut)
                    && Panel.equal(panels[i].rightOut, panels[j].rightIn))
            {
                panels[i].attachedRight = panels[j];
                panels[i].directionRight = Direction.Right;
                attachedPoint = new Vector2d((panels[i].rightOut.X + panels[i].rightIn.X) / 2, panels[i].rightIn.Y);
                panels[i].cerntPoint = new Vector2d((panels[i].rightOut.X + panels[i].rightIn.X) / 2, panels[i].rightIn.Y);
                panels[i].attachedRightPoint = new Point3d(attachedPoint.X, attachedPoint.Y, panels[i].rightIn.Z);

                panels[j].attachedRight = panels[i];
                panels[j].directionRight = Direction.Right;
                panels[j].attachedRightPoint = panels[i].attachedRightPoint;
                panels[j].cerntPoint = panels[i].cerntPoint;
            }

        }
        /// <summary>
        /// Links two panels that meet left end to left end, one reversed, with matching inner and
        /// outer points. Both record the other through attachedLeft with direction Left.
        /// </summary>
        public void inlineBothBackward(List<Panel> panels, int i, int j)
        {
            if (panels[i].attachedLeft == null && panels[j].attachedLeft == null && Panel.equal(panels[i].leftIn, panels[j].leftOut)
                    && Panel.equal(panels[i].leftOut, panels[j].leftIn))
            {
                panels[i].attachedLeft = panels[j];
                panels[i].directionLeft = Direction.Left;
                attachedPoint = new Vector2d((panels[i].leftOut.X + panels[i].leftIn.X) / 2, panels[i].leftIn.Y);
                panels[i].cerntPoint = new Vector2d((panels[i].leftOut.X + panels[i].leftIn.X) / 2, panels[i].leftIn.Y);
                panels[i].attachedLeftPoint = new Point3d(attachedPoint.X, attachedPoint.Y, panels[i].leftIn.Z);

                panels[j].attachedLeft = panels[i];
                panels[j].directionLeft = Direction.Left;
                panels[j].attachedRightPoint = panels[i].attachedLeftPoint;
                panels[j].cerntPoint = panels[i].cerntPoint;
            }
        }

        /// <summary>
        /// Links panel i's right end to panel j's left end when only their outer points meet and
        /// the panels face opposite ways, differing by π in either sign. The gap flags mark the
        /// joint as a gap rather than a flush joint. connectedDirection is set on both panels
        /// before the test and left set whether or not they match; getCenterPoint sets it again
        /// later.
        /// </summary>
        public void inlineGap(List<Panel> panels, int i, int j)
        {
            panels[i].connectedDirection = Direction.Right;
            panels[j].connectedDirection = Direction.Left;
            // logic for 2 way 180 Connector
            if (panels[i].attachedRight == null && panels[j].attachedLeft == null && Panel.equal(panels[i].rightOut, panels[j].leftOut)
                && Panel.equal(Math.Abs(Panel.findAngleDifference(panels[i], panels[j])), Math.PI))
            {
                panels[i].attachedRight = panels[j];
                panels[i].directionRight = Direction.Left;
                panels[i].gapRight = true;

                panels[j].attachedLeft = panels[i];
                panels[j].directionLeft = Direction.Right;
                panels[j].gapLeft = true;
            }
        }
        /// <summary>
        /// Gap joint between two right ends: the outer points coincide and the angle differs by π.
        /// Both panels record the other through attachedRight with gapRight set.
        /// </summary>
        public void inlineGapBackward(List<Panel> panels, int i, int j)
        {
            panels[i].connectedDirection = Direction.Right;
            panels[j].connectedDirection = Direction.Right;
            // logic for 2 way 180 Connector
            if (panels[i].attachedRight == null && panels[j].attachedRight == null && Panel.equal(panels[i].rightOut, panels[j].rightOut)
                && Panel.equal(Math.Abs(Panel.findAngleDifference(panels[i], panels[j])), Math.PI))
            {
                panels[i].attachedRight = panels[j];
                panels[i].directionRight = Direction.Right;
                panels[i].gapRight = true;

                panels[j].attachedRight = panels[i];
                panels[j].directionRight = Direction.Right;
                panels[j].gapRight = true;
            }
        }
        /// <summary>
        /// Gap joint between two left ends, tested like the other gap cases, with both panels
        /// linked through attachedLeft and gapLeft set.
        /// </summary>
        public void inlineGapBothBackward(List<Panel> panels, int i, int j)
        {
            panels[i].connectedDirection = Direction.Left;
            panels[j].connectedDirection = Direction.Left;
            // logic for 2 way 180 Connector
            if (panels[i].attachedLeft == null && panels[j].attachedLeft == null && Panel.equal(panels[i].leftOut, panels[j].leftOut)
                && Panel.equal(Math.Abs(Panel.findAngleDifference(panels[i], panels[j])), Math.PI))
            {
                panels[i].attachedLeft = panels[j];
                panels[i].directionLeft = Direction.Left;
                panels[i].gapLeft = true;

                panels[j].attachedLeft = panels[i];
                panels[j].directionLeft = Direction.Left;
                panels[j].gapLeft = true;
            }
        }

        /// <summary>
        /// Links a corner where panel i's right end meets panel j's left end at the same outer
        /// point. An angle difference of −π/2 is stored as a π/2 corner. A difference of −(π/6+π/2)
        /// is stored as that same sum, so 120-degree junctions are told apart later. j becomes i's
        /// up neighbour and i becomes j's up neighbour.
        /// </summary>
        public void cornerUp(List<Panel> panels, int i, int j)
        {
            panels[i].connectedDirection = Direction.Right;
            panels[j].connectedDirection = Direction.Left;
            // logic for 3 way 90 Connector
            if (panels[i].attachedRightUp == null && panels[j].attachedLeftUp == null && Panel.equal(panels[i].rightOut, panels[j].leftOut))
                if (Panel.equal(Panel.findAngleDifference(panels[i], panels[j]), -Math.PI / 2))
                {
                    panels[i].attachedRightUp = panels[j];
                    panels[i].attachedRightCorner = Math.PI / 2;
                    panels[i].directionRightUp = Direction.Left;

                    panels[j].attachedLeftUp = panels[i];
                    panels[j].directionLeftUp = Direction.Right;
                    panels[j].attachedLeftCorner = Math.PI / 2;

                }
                else if (Panel.equal(Panel.findAngleDifference(panels[i], panels[j]), -Math.PI / 6 - Math.PI / 2))
                {
                    panels[i].attachedRightUp = panels[j];
                    panels[i].attachedRightCorner = Math.PI / 6 + Math.PI / 2;
                    panels[i].directionRightUp = Direction.Left;

                    panels[j].attachedLeftUp = panels[i];
                    panels[j].directionLeftUp = Direction.Right;
                    panels[j].attachedLeftCorner = Math.PI / 6 + Math.PI / 2;
                }

        }

        /// <summary>
        /// Corner between two right ends at the same outer point. j becomes i's right-up neighbour
        /// and i becomes j's right-down neighbour, with both corners set to the matched angle.
        /// </summary>
        public void cornerUpBackward(List<Panel> panels, int i, int j)
        {
            panels[i].connectedDirection = Direction.Right;
            panels[j].connectedDirection = Direction.Right;
            // logic for 3 way 90 Connector
            if (panels[i].attachedRightUp == null && panels[j].attachedRightDown == null && Panel.equal(panels[i].rightOut, panels[j].rightOut))
                if (Panel.equal(Panel.findAngleDifference(panels[i], panels[j]), -Math.PI / 2))
                {
                    panels[i].attachedRightUp = panels[j];
                    panels[i].directionRightUp = Direction.Right;
                    panels[i].attachedRightCorner = Math.PI / 2;

                    panels[j].attachedRightDown = panels[i];
                    panels[j].directionRightDown = Direction.Right;
                    panels[j].attachedRightCorner = Math.PI / 2;

                }
                else if (Panel.equal(Panel.findAngleDifference(panels[i], panels[j]), -Math.PI / 6 - Math.PI / 2))
                {
                    panels[i].attachedRightUp = panels[j];
                    panels[i].directionRightUp = Direction.Right;
                    panels[i].attachedRightCorner = Math.PI / 6 + Math.PI / 2;

                    panels[j].attachedRightDown = panels[i];
                    panels[j].directionRightDown = Direction.Right;
                    panels[j].attachedRightCorner = Math.PI / 6 + Math.PI / 2;
                }

        }
        /// <summary>
        /// Corner between two left ends at the same outer point. j becomes i's left-down neighbour
        /// and i becomes j's left-up neighbour. Only the π/6+π/2 branch writes attachedLeftCorner.
        /// </summary>
        public void cornerUpBothBackward(List<Panel> panels, int i, int j)
        {
            panels[i].connectedDirection = Direction.Left;
            panels[j].connectedDirection = Direction.Left;
            // logic for 3 way 90 Connector
            if (panels[i].attachedLeftDown == null && panels[j].attachedLeftUp == null && Panel.equal(panels[i].leftOut, panels[j].leftOut))
                if (Panel.equal(Panel.findAngleDifference(panels[i], panels[j]), -Math.PI / 2))
                {
                    panels[i].attachedLeftDown = panels[j];
                    panels[i].directionLeftDown = Direction.Left;

                    panels[j].attachedLeftUp = panels[i];
                    panels[j].directionLeftUp = Direction.Left;


                }
                else if (Panel.equal(Panel.findAngleDifference(panels[i], panels[j]), -Math.PI / 6 - Math.PI / 2))
                {

                    panels[i].attachedLeftDown = panels[j];
                    panels[i].directionLeftDown = Direction.Left;
                    panels[i].attachedLeftCorner = Math.PI / 6 + Math.PI / 2;

                    panels[j].attachedLeftUp = panels[i];
                    panels[j].directionLeftUp = Direction.Left;
                    panels[j].attachedLeftCorner = Math.PI / 6 + Math.PI / 2;
                }

        }

        /// <summary>
        /// Downward counterpart of cornerUp: the angle difference must be +π/2 or +2π/3. j becomes
        /// i's right-down neighbour and i becomes j's left-down neighbour. The 2π/3 value stored
        /// here is the one the connection classifiers compare against.
        /// </summary>
        public void cornerDown(List<Panel> panels, int i, int j)
        {
            panels[i].connectedDirection = Direction.Right;
            panels[j].connectedDirection = Direction.Left;
            // logic for 3 way 90 Connector
            if (panels[i].attachedRightDown == null && panels[j].attachedLeftDown == null && Panel.equal(panels[i].rightOut, panels[j].leftOut))
                if (Panel.equal(Panel.findAngleDifference(panels[i], panels[j]), Math.PI / 2))
                {
                    panels[i].attachedRightDown = panels[j];
                    panels[i].directionRightDown = Direction.Left;
                    panels[i].attachedRightCorner = Math.PI / 2;

                    panels[j].attachedLeftDown = panels[i];
                    panels[j].directionLeftDown = Direction.Right;
                    panels[j].attachedLeftCorner = Math.PI / 2;

                }
                else if (Panel.equal(Panel.findAngleDifference(panels[i], panels[j]), 2 * Math.PI / 3))
                {
                    panels[i].attachedRightDown = panels[j];
                    panels[i].directionRightDown = Direction.Left;
                    panels[i].attachedRightCorner = 2 * Math.PI / 3;

                    panels[j].attachedLeftDown = panels[i];
                    panels[j].directionLeftDown = Direction.Right;
                    panels[j].attachedLeftCorner = 2 * Math.PI / 3;

                }

        }

        /// <summary>
        /// Downward corner between two right ends. j becomes i's right-down neighbour and i becomes
        /// j's right-up neighbour, with corner π/2 or 2π/3.
        /// </summary>
        public void cornerDownBackward(List<Panel> panels, int i, int j)
        {
            panels[i].connectedDirection = Direction.Right;
            panels[j].connectedDirection = Direction.Right;
            // logic for 3 way 90 Connector
            if (panels[i].attachedRightDown == null && panels[j].attachedRightUp == null && Panel.equal(panels[i].rightOut, panels[j].rightOut))
                if (Panel.equal(Panel.findAngleDifference(panels[i], panels[j]), Math.PI/2))
                {
                    panels[i].attachedRightDown = panels[j];
                    panels[i].directionRightDown = Direction.Right;
                    panels[i].attachedRightCorner = Math.PI / 2;
                    

                    panels[j].attachedRightUp = panels[i];
                    panels[j].directionRightUp = Direction.Right;
                    panels[j].attachedRightCorner = Math.PI / 2;
                }
                else if (Panel.equal(Panel.findAngleDifference(panels[i], panels[j]), 2*Math.PI / 3))
                {
                    panels[i].attachedRightDown = panels[j];
                    panels[i].directionRightDown = Direction.Right;
                    panels[i].attachedRightCorner = 2 * Math.PI / 3;


                    panels[j].attachedRightUp = panels[i];
                    panels[j].directionRightUp = Direction.Right;
                    panels[j].attachedRightCorner = 2 * Math.PI / 3;

                }

        }
        /// <summary>
        /// Corner between two left ends with a positive angle difference. j becomes i's left-up
        /// neighbour and i becomes j's left-down neighbour, with corner π/2 or 2π/3.
        /// </summary>
        public void cornerDownBothBackward(List<Panel> panels, int i, int j)
        {
            panels[i].connectedDirection = Direction.Left;
            panels[j].connectedDirection = Direction.Left;
            // logic for 3 way 90 Connector
            if (panels[i].attachedLeftUp == null && panels[j].attachedLeftDown == null && Panel.equal(panels[i].leftOut, panels[j].leftOut))
                if (Panel.equal(Panel.findAngleDifference(panels[i], panels[j]), Math.PI/2))
                {
                    panels[i].attachedLeftUp = panels[j];
                    panels[i].directionLeftUp = Direction.Left;
                    panels[i].attachedLeftCorner = Math.PI / 2;
                    

                    panels[j].attachedLeftDown = panels[i];
                    panels[j].directionLeftDown = Direction.Left;
                    panels[j].attachedLeftCorner = Math.PI / 2;

                }
                else if (Panel.equal(Panel.findAngleDifference(panels[i], panels[j]), 2*Math.PI / 3))
                {
                    panels[i].attachedLeftUp = panels[j];
                    panels[i].directionLeftUp = Direction.Left;
                    panels[i].attachedLeftCorner = 2 * Math.PI / 3;

                    panels[j].attachedLeftDown = panels[i];
                    panels[j].directionLeftDown = Direction.Left;
                    panels[j].attachedLeftCorner = 2 * Math.PI / 3;

                }
        }
        #endregion


        #region [Commands for Selection Sets]

        /// <summary>
        /// Prompts for two selections and reports how many ids the combined collection holds. A
        /// cancelled first prompt leaves the collection empty, and a cancelled second prompt adds
        /// nothing. Ids picked in both prompts are added once per prompt.
        /// </summary>
        [CommandMethod("MergeSelectionSets")]
        public static void MergeSelectionSets()
        {
            Editor editor = Autodesk.AutoCAD.ApplicationServices.Application.DocumentManager.MdiActiveDocument.Editor;
            PromptSelectionResult res1 = editor.GetSelection();
            ObjectIdCollection acObjIdColl = new ObjectIdCollection();

            if (res1.Status == PromptStatus.OK)
            {
                acObjIdColl = new ObjectIdCollection(res1.Value.GetObjectIds());

            }
            PromptSelectionResult res2 = editor.GetSelection();
            if (res2.Status == PromptStatus.OK)
            {
                SelectionSet intSet = res2.Value;
                if (acObjIdColl.Count == 0)
                    acObjIdColl = new ObjectIdCollection(intSet.GetObjectIds());
                else
                    foreach (Autodesk.AutoCAD.DatabaseServices.ObjectId objectId in intSet.GetObjectIds())
                        acObjIdColl.Add(objectId);
            }

            Autodesk.AutoCAD.ApplicationServices.Application.ShowAlertDialog("Number of objects selected: " + acObjIdColl.Count);
        }

        /// <summary>
        /// Reports the size of the pickfirst selection, clears it, then prompts for a new selection
        /// and reports that size. Clearing first keeps the new prompt from reusing the objects that
        /// were preselected.
        /// </summary>
        [CommandMethod("CheckForPickfirstSelection", CommandFlags.UsePickSet)]
        public static void CheckForPickfirstSelection()
        {
            Editor editor = Autodesk.AutoCAD.ApplicationServices.Application.DocumentManager.MdiActiveDocument.Editor;
            PromptSelectionResult res1 = editor.SelectImplied();

            if (res1.Status == PromptStatus.OK)
            {
                SelectionSet intSet = res1.Value; // Put pickfirst entity in SelectionSet obj

                // Show alert dialog box with number of objects in pickfirst selection

                Autodesk.AutoCAD.ApplicationServices.Application.ShowAlertDialog(
                  "Number of objects in Pickfirst selection: " +
                  intSet.Count.ToString()
                );

            }
            else
            {
                Autodesk.AutoCAD.ApplicationServices.Application.ShowAlertDialog(
                  "Number of objects in Pickfirst selection: 0"
                );
            }

            // Remove pickfirst selection (no double processing of entities)
            Autodesk.AutoCAD.DatabaseServices.ObjectId[] ids = new Autodesk.AutoCAD.DatabaseServices.ObjectId[0];
            // Setting an empty id array is what clears the pickfirst set.
            editor.SetImpliedSelection(ids);
            // Optional selection when command starts
            res1 = editor.GetSelection();

            if (res1.Status == PromptStatus.OK)
            {
                SelectionSet intSet = res1.Value;
                Autodesk.AutoCAD.ApplicationServices.Application.ShowAlertDialog(
                  "Number of objects selected: " +
                  intSet.Count.ToString()
                );
            }
            else
            {
                Autodesk.AutoCAD.ApplicationServices.Application.ShowAlertDialog(
                  "Number of objects selected: 0"
                );
            }
        }

        /// <summary>
        /// Writes the pickfirst count to the command line and then empties the set. When nothing
        /// was preselected it returns without output.
        /// </summary>
        [CommandMethod("ClearPickFirst", CommandFlags.UsePickSet | CommandFlags.Redraw)]
        public static void ClearPickFirst()
        {
            Document doc = Autodesk.AutoCAD.ApplicationServices.Application.DocumentManager.MdiActiveDocument;
            Editor ed = doc.Editor;
            try
            {
                PromptSelectionResult selRes = ed.SelectImplied();

                if (selRes.Status != PromptStatus.OK)
                    return;

                ObjectId[] idArray = selRes.Value.GetObjectIds();

                ed.WriteMessage("Pick first has " + idArray.Length.ToString() + " entities");
                //Reset the pickfirst selection
                ObjectId[] oid = new ObjectId[0];
                ed.SetImpliedSelection(oid);
            }
            catch (System.Exception ex)
            {
                ed.WriteMessage(ex.Message);
            }
        }
        
        #endregion

        /// <summary>
        /// Scratch value shared by the inline link tests; it holds only the latest link point
        /// computed and is not read anywhere else.
        /// </summary>
        Vector2d attachedPoint = new Vector2d(0, 0);

    }
}
