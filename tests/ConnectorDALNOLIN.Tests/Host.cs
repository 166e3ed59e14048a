/*
 * Holds the shared test helpers and turns off xUnit's parallel runs. The tests share static state:
 * Connector.material, DatabaseInteraction.dbPath, Console.Out and the active document, so
 * concurrent runs would interfere with each other.
 */
using System;
using System.IO;
using Autodesk.AutoCAD.ApplicationServices;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace ConnectorDALNOLIN.Tests
{
    /// <summary>Opens a drawing in the host stand-in and runs a command with scripted answers, returning what it printed.</summary>
    static class Host
    {
        public static Document Open(string drawing = null)
        {
            string path = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "drawing.txt");
            if (drawing != null)
                File.WriteAllText(path = Path.GetTempFileName(), drawing);
            return Application.DocumentManager.Open(path);
        }

        public static string Run(Action command, params string[] answers)
        {
            var editor = Application.DocumentManager.MdiActiveDocument.Editor;
            foreach (string answer in answers)
                editor.Script.Enqueue(answer);
            TextWriter console = Console.Out;
            StringWriter output = new StringWriter();
            // Redirecting Console.Out captures what the command prints; the finally block restores
            // it even if the command throws.
            Console.SetOut(output);
            try { command(); }
            finally { Console.SetOut(console); }
            // A leftover answer fails the test, so every call must pass exactly the answers the
            // command reads.
            Assert.Empty(editor.Script);
            return output.ToString();
        }
    }
}
