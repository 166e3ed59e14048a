// Stand-in for the CAD host's Autodesk.AutoCAD.DatabaseServices: an in-memory drawing (block table, block
// table records, block references with attributes, transactions that commit or roll back, erase), read from
// a plain text file whose format this stand-in defines (see ReadDwgFile).
using System;
using System.Collections;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Runtime.Serialization;
using Autodesk.AutoCAD.Geometry;

namespace Autodesk.AutoCAD.DatabaseServices
{
    public enum OpenMode { ForRead, ForWrite }
    /// <summary>
    /// These two enums have no members here, unlike the host's text mode enums; only the default
    /// value 0 exists.
    /// </summary>
    public enum TextHorizontalMode { }
    public enum TextVerticalMode { }

    public struct ObjectId : IEquatable<ObjectId>
    {
        readonly Database db;
        readonly long handle;
        internal ObjectId(Database db, long handle) { this.db = db; this.handle = handle; }
        public static ObjectId Null { get { return new ObjectId(); } }
        public bool IsNull { get { return db == null; } }
        public Database Database { get { return db; } }
        internal long Handle { get { return handle; } }
        public bool IsErased { get { DBObject o = db == null ? null : db.Find(handle); return o != null && o.IsErased; } }
        /// <summary>Opens the object in the database's top transaction, as the host does.</summary>
        public DBObject GetObject(OpenMode mode) { return db.Open(this); }
        public bool Equals(ObjectId other) { return db == other.db && handle == other.handle; }
        public override bool Equals(object obj) { return obj is ObjectId && Equals((ObjectId)obj); }
        public override int GetHashCode() { return handle.GetHashCode(); }
        public override string ToString() { return handle.ToString(CultureInfo.InvariantCulture); }
    }

    public class ObjectIdCollection : IEnumerable<ObjectId>
    {
        readonly List<ObjectId> ids;
        public ObjectIdCollection() { ids = new List<ObjectId>(); }
        public ObjectIdCollection(ObjectId[] values) { ids = new List<ObjectId>(values); }
        public int Count { get { return ids.Count; } }
        public int Add(ObjectId id) { ids.Add(id); return ids.Count - 1; }
        public IEnumerator<ObjectId> GetEnumerator() { return ids.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return GetEnumerator(); }
    }

    public abstract class DBObject : IDisposable
    {
        internal ObjectId ObjectId { get; set; }
        internal ObjectId OwnerId { get; set; }
        internal Database Database { get { return ObjectId.Database; } }
        internal bool IsErased { get; private set; }
        /// <summary>
        /// There is no open-mode check here; the host throws eNotOpenForWrite when an object opened
        /// only for read is erased.
        /// </summary>
        public void Erase() { IsErased = true; }
        /// <summary>
        /// Both are empty here, while in the host they change the object's open mode.
        /// </summary>
        public void UpgradeOpen() { }
        public void DowngradeOpen() { }
        public void Dispose() { }
    }

    public abstract class Entity : DBObject
    {
        bool visible = true;
        public bool Visible { get { return visible; } set { visible = value; } }
        public void SetPropertiesFrom(Entity entity) { Visible = entity.Visible; }
        /// <summary>
        /// Entities other than text and block references are left unchanged here, whereas the host
        /// transforms their geometry.
        /// </summary>
        public virtual void TransformBy(Matrix3d transform) { }
    }

    public abstract class DBText : Entity
    {
        public Point3d Position { get; set; }
        public double Rotation { get; set; }
        public string TextString { get; set; }
        public TextHorizontalMode HorizontalMode { get; set; }
        public TextVerticalMode VerticalMode { get; set; }
        public ObjectId TextStyleId { get; set; }
        public override void TransformBy(Matrix3d transform) { Position = transform.Apply(Position); Rotation += transform.Rotation; }
    }

    public class AttributeDefinition : DBText
    {
        public string Tag { get; set; }
        public int FieldLength { get; set; }
    }

    public class AttributeReference : DBText
    {
        public string Tag { get; set; }
        public int FieldLength { get; set; }
        public void SetAttributeFromBlock(AttributeDefinition definition, Matrix3d blockTransform)
        {
            Tag = definition.Tag;
            TextString = definition.TextString;
            FieldLength = definition.FieldLength;
            Position = blockTransform.Apply(definition.Position);
            Rotation = definition.Rotation + blockTransform.Rotation;
        }
        /// <summary>
        /// Empty here; in the host it recomputes the attribute's alignment point.
        /// </summary>
        public void AdjustAlignment(Database database) { }
    }

    public class BlockReference : Entity
    {
        internal List<ObjectId> attributes = new List<ObjectId>();
        public BlockReference(Point3d position, ObjectId blockTableRecord)
        {
            Position = position;
            BlockTableRecord = blockTableRecord;
        }
        public Point3d Position { get; set; }
        public double Rotation { get; set; }
        public Scale3d ScaleFactors { get; set; }
        public ObjectId BlockTableRecord { get; private set; }
        public string Name { get { return ((BlockTableRecord)BlockTableRecord.Database.Find(BlockTableRecord.Handle)).Name; } }
        /// <summary>
        /// Built from rotation and position only, so ScaleFactors have no effect here, unlike the
        /// host's block transform.
        /// </summary>
        public Matrix3d BlockTransform { get { return new Matrix3d(Rotation, Position.GetAsVector()); } }
        public AttributeCollection AttributeCollection { get { return new AttributeCollection(this); } }
        public override void TransformBy(Matrix3d transform) { Position = transform.Apply(Position); Rotation += transform.Rotation; }
    }

    public class AttributeCollection : IEnumerable<ObjectId>
    {
        readonly BlockReference owner;
        internal AttributeCollection(BlockReference owner) { this.owner = owner; }
        public ObjectId AppendAttribute(AttributeReference attribute)
        {
            ObjectId id = owner.Database.Add(attribute, owner.ObjectId);
            owner.attributes.Add(id);
            return id;
        }
        public IEnumerator<ObjectId> GetEnumerator() { return owner.attributes.ToList().GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return GetEnumerator(); }
    }

    public class BlockTable : DBObject
    {
        internal List<ObjectId> records = new List<ObjectId>();
        public bool Has(string name) { return Find(name) != null; }
        public ObjectId this[string name]
        {
            get
            {
                BlockTableRecord r = Find(name);
                // A missing name throws KeyNotFoundException here, not the host's runtime
                // exception with eKeyNotFound, so handlers for that exception type will not catch
                // it.
                if (r == null) throw new KeyNotFoundException("eKeyNotFound: " + name);
                return r.ObjectId;
            }
        }
        BlockTableRecord Find(string name)
        {
            return records.Select(id => (BlockTableRecord)Database.Find(id.Handle))
                .FirstOrDefault(r => r != null && !r.IsErased && string.Equals(r.Name, name, StringComparison.OrdinalIgnoreCase));
        }
    }

    public class BlockTableRecord : DBObject, IEnumerable<ObjectId>
    {
        public static readonly string ModelSpace = "*Model_Space";
        internal List<ObjectId> entities = new List<ObjectId>();
        public string Name { get; set; }
        public ObjectId AppendEntity(Entity entity)
        {
            ObjectId id = Database.Add(entity, ObjectId);
            entities.Add(id);
            return id;
        }
        /// <summary>The references of this block that are not erased.</summary>
        public ObjectIdCollection GetBlockReferenceIds(bool directOnly, bool forceValidity)
        {
            return new ObjectIdCollection(Database.objects.Values.OfType<BlockReference>()
                .Where(r => !r.IsErased && !r.OwnerId.IsNull && r.BlockTableRecord.Equals(ObjectId))
                .Select(r => r.ObjectId).ToArray());
        }
        /// <summary>Enumerates the entities, skipping those erased, also while the loop erases some.</summary>
        public IEnumerator<ObjectId> GetEnumerator()
        {
            for (int i = 0; i < entities.Count; i++)
                if (!entities[i].IsErased)
                    yield return entities[i];
        }
        IEnumerator IEnumerable.GetEnumerator() { return GetEnumerator(); }
    }

    public class Transaction : IDisposable
    {
        readonly TransactionManager manager;
        readonly Dictionary<long, DBObject> snapshot;
        bool ended;
        internal Transaction(TransactionManager manager, Dictionary<long, DBObject> snapshot) { this.manager = manager; this.snapshot = snapshot; }
        /// <summary>
        /// The mode is ignored, as in ObjectId.GetObject, and the live object is returned.
        /// </summary>
        public DBObject GetObject(ObjectId id, OpenMode mode) { return id.Database.Open(id); }
        /// <summary>
        /// Empty here; rollback instead comes from the snapshot the transaction took when it
        /// started.
        /// </summary>
        public void AddNewlyCreatedDBObject(DBObject obj, bool add) { }
        public void Commit() { ended = true; }
        /// <summary>A transaction disposed without Commit rolls back all done since it started, nested work included.</summary>
        public void Dispose()
        {
            if (!ended) manager.Database.Restore(snapshot);
            manager.End(this);
        }
    }

    public class TransactionManager
    {
        readonly List<Transaction> open = new List<Transaction>();
        internal TransactionManager(Database database) { Database = database; }
        internal Database Database { get; private set; }
        public Transaction StartTransaction()
        {
            Transaction t = new Transaction(this, Database.Snapshot());
            open.Add(t);
            return t;
        }
        internal void End(Transaction t) { open.Remove(t); }
    }

    public class Database : IDisposable
    {
        internal Dictionary<long, DBObject> objects = new Dictionary<long, DBObject>();
        long nextHandle = 1;

        /// <summary>
        /// Both flags are ignored; only a block table and model space are built, with no layers,
        /// styles or paper space as in the host.
        /// </summary>
        public Database(bool buildDefaultDrawing, bool noDocument)
        {
            TransactionManager = new TransactionManager(this);
            BlockTable bt = new BlockTable();
            BlockTableId = Add(bt, ObjectId.Null);
            CurrentSpaceId = AddBlock(BlockTableRecord.ModelSpace);
        }

        public ObjectId BlockTableId { get; private set; }
        public ObjectId CurrentSpaceId { get; private set; }
        public TransactionManager TransactionManager { get; private set; }

        internal ObjectId Add(DBObject obj, ObjectId owner)
        {
            ObjectId id = new ObjectId(this, nextHandle++);
            obj.ObjectId = id;
            obj.OwnerId = owner;
            objects[id.Handle] = obj;
            return id;
        }

        internal DBObject Find(long handle)
        {
            DBObject o;
            return objects.TryGetValue(handle, out o) ? o : null;
        }

        internal DBObject Open(ObjectId id)
        {
            DBObject o = Find(id.Handle);
            if (o == null) throw new InvalidOperationException("eNullObjectId: " + id);
            if (o.IsErased) throw new InvalidOperationException("eWasErased: " + id);
            return o;
        }

        ObjectId AddBlock(string name)
        {
            ObjectId id = Add(new BlockTableRecord { Name = name }, BlockTableId);
            ((BlockTable)Find(BlockTableId.Handle)).records.Add(id);
            return id;
        }

        BlockTableRecord GetOrAddBlock(string name)
        {
            BlockTable bt = (BlockTable)Find(BlockTableId.Handle);
            return (BlockTableRecord)Find((bt.Has(name) ? bt[name] : AddBlock(name)).Handle);
        }

        /// <summary>
        /// Reads a drawing in this stand-in's text format, one item a line ('#' starts a comment):
        /// BLOCK name / ATTDEF tag x y z [default text] ... / END defines a block; an ATTDEF outside a block goes
        /// to model space; INSERT name x y z [rotation in degrees] places a reference in model space with the
        /// block's attributes.
        /// </summary>
        public void ReadDwgFile(string fileName, FileShare fileSharing, bool allowCPConversion, string password)
        {
            if (Path.DirectorySeparatorChar == '/')
                fileName = fileName.Replace('\\', '/');
            BlockTableRecord space = (BlockTableRecord)Find(CurrentSpaceId.Handle);
            BlockTableRecord current = space;
            foreach (string raw in File.ReadAllLines(fileName))
            {
                string line = raw.Trim();
                if (line.Length == 0 || line.StartsWith("#")) continue;
                string[] t = line.Split(new[] { ' ', '\t' }, StringSplitOptions.RemoveEmptyEntries);
                Func<int, double> num = i => t.Length > i ? double.Parse(t[i], CultureInfo.InvariantCulture) : 0;
                Func<int, string> rest = i => string.Join(" ", t.Skip(i));
                switch (t[0].ToUpperInvariant())
                {
                    case "BLOCK":
                        current = GetOrAddBlock(t[1]);
                        break;
                    case "END":
                        current = space;
                        break;
                    case "ATTDEF":
                        current.AppendEntity(new AttributeDefinition { Tag = t[1], Position = new Point3d(num(2), num(3), num(4)), TextString = rest(5) });
                        break;
                    case "INSERT":
                        BlockTableRecord block = GetOrAddBlock(t[1]);
                        BlockReference last = new BlockReference(new Point3d(num(2), num(3), num(4)), block.ObjectId) { Rotation = num(5) * Math.PI / 180 };
                        space.AppendEntity(last);
                        foreach (AttributeDefinition ad in block.Select(id => Find(id.Handle)).OfType<AttributeDefinition>())
                        {
                            AttributeReference ar = new AttributeReference();
                            ar.SetAttributeFromBlock(ad, last.BlockTransform);
                            last.AttributeCollection.AppendAttribute(ar);
                        }
                        break;
                    default:
                        throw new InvalidDataException(fileName + ": unknown line: " + line);
                }
            }
        }

        /// <summary>Copies the model space of another database into a new block definition of this one.</summary>
        public ObjectId Insert(string blockName, Database dataBase, bool preserveSourceDatabase)
        {
            ObjectId id = AddBlock(blockName);
            BlockTableRecord btr = (BlockTableRecord)Find(id.Handle);
            foreach (ObjectId e in (BlockTableRecord)dataBase.Find(dataBase.CurrentSpaceId.Handle))
                btr.AppendEntity((Entity)Clone(dataBase.Find(e.Handle)));
            return id;
        }

        public void Dispose() { }

        internal Dictionary<long, DBObject> Snapshot() { return objects.ToDictionary(kv => kv.Key, kv => Clone(kv.Value)); }

        internal void Restore(Dictionary<long, DBObject> snapshot)
        {
            foreach (long h in objects.Keys.ToList())
                if (snapshot.ContainsKey(h)) CopyState(snapshot[h], objects[h]);
                else objects.Remove(h);
        }

        static DBObject Clone(DBObject o)
        {
            DBObject c = (DBObject)FormatterServices.GetUninitializedObject(o.GetType());
            CopyState(o, c);
            return c;
        }

        static void CopyState(object from, object to)
        {
            for (Type t = from.GetType(); t != typeof(object); t = t.BaseType)
                foreach (FieldInfo f in t.GetFields(BindingFlags.Instance | BindingFlags.Public | BindingFlags.NonPublic | BindingFlags.DeclaredOnly))
                {
                    object v = f.GetValue(from);
                    List<ObjectId> list = v as List<ObjectId>;
                    f.SetValue(to, list != null ? new List<ObjectId>(list) : v);
                }
        }
    }
}
