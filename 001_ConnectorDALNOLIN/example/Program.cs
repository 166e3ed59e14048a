// Plays the CAD host's part for the plug-in: loads ConnectorDALNOLIN.dll, opens a drawing, runs the commands
// of a script, then prints the drawing's block references with their attributes.
// Usage: Example.exe drawing.txt script.txt
// A script line is a command's CommandMethod name followed by the answers to its prompts; "Select <objects>"
// preselects objects (the pickfirst set). See Editor.GetSelection for how objects are named.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using Autodesk.AutoCAD.ApplicationServices;
using Autodesk.AutoCAD.DatabaseServices;
using Autodesk.AutoCAD.Runtime;

static class Program
{
    /// <summary>
    /// Returns 2 when the two arguments are not given and 0 otherwise, even when an exception ended
    /// the script early; in both of those cases the drawing is still printed.
    /// </summary>
    static int Main(string[] args)
    {
        if (args.Length != 2)
        {
            Console.WriteLine("usage: Example.exe drawing.txt script.txt");
            return 2;
        }
        // The plug-in is looked up beside this executable, not in the working directory.
        Assembly plugin = Assembly.LoadFrom(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ConnectorDALNOLIN.dll"));
        Dictionary<string, MethodInfo> commands = new Dictionary<string, MethodInfo>(StringComparer.OrdinalIgnoreCase);
        // Every exported type's public methods are scanned; a GlobalName found twice keeps the
        // method met last, and lookups ignore case.
        foreach (Type type in plugin.GetExportedTypes())
            foreach (MethodInfo method in type.GetMethods())
                foreach (CommandMethodAttribute command in method.GetCustomAttributes<CommandMethodAttribute>())
                    commands[command.GlobalName] = method;

        Document doc = Application.DocumentManager.Open(args[0]);
        // One object per declaring type is kept for the whole run, so instance commands of the
        // same class share its fields from one script line to the next.
        Dictionary<Type, object> instances = new Dictionary<Type, object>();
        try
        {
            foreach (string line in File.ReadAllLines(args[1]))
            {
                // Splitting on spaces and tabs means no single answer can itself contain a space.
                string[] words = line.Split(new[] { ' ', '\t' }, StringSplitOptions.RemoveEmptyEntries);
                if (words.Length == 0 || words[0].StartsWith("#"))
                    continue;
                Console.WriteLine("Command: " + words[0]);
                // Answers the previous line left unused are dropped so they cannot feed this
                // command's prompts.
                doc.Editor.Script.Clear();
                foreach (string answer in words.Skip(1))
                    doc.Editor.Script.Enqueue(answer);
                MethodInfo method;
                // Unlike the command lookup, this test is case-sensitive; GetSelection takes the
                // next answer, and a selection that finds nothing (null Value) sets an empty
                // pickfirst set.
                if (words[0] == "Select")
                    doc.Editor.SetImpliedSelection(doc.Editor.GetSelection().Value?.GetObjectIds() ?? new ObjectId[0]);
                else if (!commands.TryGetValue(words[0], out method))
                    Console.WriteLine("Unknown command: " + words[0]);
                else
                {
                    object target = null;
                    // A static command is invoked with target left null; an instance is created
                    // only the first time its type is needed.
                    if (!method.IsStatic && !instances.TryGetValue(method.DeclaringType, out target))
                        instances[method.DeclaringType] = target = Activator.CreateInstance(method.DeclaringType);
                    // No arguments are passed, so only commands without parameters can run.
                    method.Invoke(target, null);
                }
            }
        }
        catch (System.Exception e)
        {
            // The first exception skips all remaining script lines; an exception from inside a
            // command arrives wrapped by Invoke, so its inner message is printed.
            Console.WriteLine("Run ended: " + (e is TargetInvocationException ? e.InnerException : e).Message);
        }

        Console.WriteLine("Drawing:");
        using (Transaction tr = doc.TransactionManager.StartTransaction())
        {
            BlockTable bt = (BlockTable)tr.GetObject(doc.Database.BlockTableId, OpenMode.ForRead);
            foreach (ObjectId id in (BlockTableRecord)tr.GetObject(bt[BlockTableRecord.ModelSpace], OpenMode.ForRead))
            {
                BlockReference br = tr.GetObject(id, OpenMode.ForRead) as BlockReference;
                if (br == null)
                    continue;
                // An attribute with empty text prints as Tag@Position, any other as Tag=Text.
                IEnumerable<string> attributes = br.AttributeCollection.Select(a => (AttributeReference)tr.GetObject(a, OpenMode.ForRead))
                    .Select(a => string.IsNullOrEmpty(a.TextString) ? a.Tag + "@" + a.Position : a.Tag + "=" + a.TextString);
                // Radians become degrees in [0, 360): a rotation of -PI/2 gives -90, then -90 %
                // 360 + 360 = 270, and 270 % 360 = 270.
                Console.WriteLine("#{0} {1} at {2} rot {3:0.##}: {4}", id, br.Name, br.Position,
                    (br.Rotation * 180 / Math.PI % 360 + 360) % 360, string.Join(" ", attributes));
            }
        }
        return 0;
    }
}
