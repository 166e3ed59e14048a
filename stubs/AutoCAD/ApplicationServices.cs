// Stand-in for the CAD host's Autodesk.AutoCAD.ApplicationServices: the active document and alert dialogs,
// which are printed to the console.
using System;
using Autodesk.AutoCAD.DatabaseServices;
using Autodesk.AutoCAD.EditorInput;

namespace Autodesk.AutoCAD.ApplicationServices
{
    public static class Application
    {
        static readonly DocumentCollection documents = new DocumentCollection();
        public static DocumentCollection DocumentManager { get { return documents; } }
        public static void ShowAlertDialog(string message) { Console.WriteLine("[alert] " + message); }
    }

    public class DocumentCollection
    {
        public Document MdiActiveDocument { get; private set; }

        /// <summary>The host's part: opens a drawing file (see Database.ReadDwgFile) and makes it the active document.</summary>
        public Document Open(string fileName)
        {
            Database db = new Database(false, false);
            db.ReadDwgFile(fileName, System.IO.FileShare.Read, true, "");
            MdiActiveDocument = new Document(db);
            return MdiActiveDocument;
        }
    }

    public class Document
    {
        internal Document(Database database)
        {
            Database = database;
            Editor = new Editor(this);
        }
        public Database Database { get; private set; }
        public Editor Editor { get; private set; }
        public TransactionManager TransactionManager { get { return Database.TransactionManager; } }
        public DocumentLock LockDocument() { return new DocumentLock(); }
    }

    public sealed class DocumentLock : IDisposable
    {
        internal DocumentLock() { }
        public void Dispose() { }
    }
}
