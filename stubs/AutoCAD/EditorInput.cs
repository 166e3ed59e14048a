// Stand-in for the CAD host's Autodesk.AutoCAD.EditorInput: an editor whose prompts take their answers from a
// script (Editor.Script) and whose messages are printed to the console.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using Autodesk.AutoCAD.ApplicationServices;
using Autodesk.AutoCAD.DatabaseServices;

namespace Autodesk.AutoCAD.EditorInput
{
    /// <summary>
    /// Only OK and Error exist here; the host's enum also has values such as Cancel and None.
    /// </summary>
    public enum PromptStatus { OK, Error }

    public class PromptResult
    {
        /// <summary>
        /// No Status property exists here, so GetString never reports a cancelled or failed prompt.
        /// </summary>
        internal PromptResult(string value) { StringResult = value; }
        public string StringResult { get; private set; }
    }

    public class PromptStringOptions
    {
        public PromptStringOptions(string message) { Message = message; }
        public string Message { get; set; }
        public bool AllowSpaces { get; set; }
    }

    /// <summary>
    /// Only MessageForAdding is read by GetSelection; the other options have no effect here.
    /// </summary>
    public class PromptSelectionOptions
    {
        public string MessageForAdding { get; set; }
        public bool AllowDuplicates { get; set; }
        public bool AllowSubSelections { get; set; }
        public bool RejectObjectsFromNonCurrentSpace { get; set; }
        public bool RejectObjectsOnLockedLayers { get; set; }
    }

    public class SelectedObject
    {
        internal SelectedObject(ObjectId id) { ObjectId = id; }
        public ObjectId ObjectId { get; private set; }
    }

    public class SelectionSet : IEnumerable<SelectedObject>
    {
        readonly ObjectId[] ids;
        internal SelectionSet(ObjectId[] ids) { this.ids = ids; }
        public int Count { get { return ids.Length; } }
        public ObjectId[] GetObjectIds() { return (ObjectId[])ids.Clone(); }
        public IEnumerator<SelectedObject> GetEnumerator() { return ids.Select(id => new SelectedObject(id)).GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return GetEnumerator(); }
    }

    public class PromptSelectionResult
    {
        internal PromptSelectionResult(ObjectId[] ids)
        {
            Status = ids.Length > 0 ? PromptStatus.OK : PromptStatus.Error;
            Value = ids.Length > 0 ? new SelectionSet(ids) : null;
        }
        public PromptStatus Status { get; private set; }
        public SelectionSet Value { get; private set; }
    }

    public class Editor
    {
        readonly Document document;
        ObjectId[] implied = new ObjectId[0];
        internal Editor(Document document) { this.document = document; }

        /// <summary>The host's part: the answers the prompts take, in order. A prompt with none left throws.</summary>
        public Queue<string> Script { get; } = new Queue<string>();

        string Answer(string prompt)
        {
            prompt = prompt.Trim().TrimEnd(':', ' ');
            if (Script.Count == 0)
                throw new InvalidOperationException("No answer left in the script for: " + prompt);
            string answer = Script.Dequeue();
            Console.WriteLine(prompt + ": " + answer);
            return answer;
        }

        public PromptResult GetString(PromptStringOptions options) { return new PromptResult(Answer(options.Message)); }

        public PromptSelectionResult GetSelection() { return GetSelection(new PromptSelectionOptions()); }

        /// <summary>
        /// The answer is a comma-separated list of handles, block names (every reference of that block) or
        /// "all" (everything in the current space); "-" selects nothing.
        /// </summary>
        public PromptSelectionResult GetSelection(PromptSelectionOptions options)
        {
            string answer = Answer(options.MessageForAdding ?? "Select objects");
            Database db = document.Database;
            List<ObjectId> space = ((BlockTableRecord)db.CurrentSpaceId.GetObject(OpenMode.ForRead)).ToList();
            List<ObjectId> ids = new List<ObjectId>();
            foreach (string item in answer.Split(new[] { ',' }, StringSplitOptions.RemoveEmptyEntries))
            {
                long handle;
                if (item == "all")
                    ids.AddRange(space);
                else if (long.TryParse(item, NumberStyles.Integer, CultureInfo.InvariantCulture, out handle))
                    ids.AddRange(space.Where(id => id.ToString() == item));
                else
                    ids.AddRange(space.Where(id => { BlockReference r = id.GetObject(OpenMode.ForRead) as BlockReference; return r != null && string.Equals(r.Name, item, StringComparison.OrdinalIgnoreCase); }));
            }
            return new PromptSelectionResult(ids.Distinct().ToArray());
        }

        public PromptSelectionResult SelectImplied() { return new PromptSelectionResult(implied.Where(id => !id.IsErased).ToArray()); }

        public void SetImpliedSelection(ObjectId[] selectedObjects) { implied = selectedObjects; }

        public void WriteMessage(string message) { Console.WriteLine(message.TrimStart('\n')); }

        /// <summary>
        /// Empty here; the host redraws the display.
        /// </summary>
        public void Regen() { }
    }
}
