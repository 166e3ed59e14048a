/*
 * Tests the yes/no and letter prompts of the settings commands, and the commands that count
 * selections and the pickfirst set. The constructor opens the default drawing before every test,
 * so each test starts without an earlier pickfirst set.
 */
using Autodesk.AutoCAD.ApplicationServices;
using Autodesk.AutoCAD.EditorInput;
using Xunit;

namespace ConnectorDALNOLIN.Tests
{
    public class SettingsAndSelectionTests
    {
        public SettingsAndSelectionTests() { Host.Open(); }

        [Fact]
        public void CurrentMaterialAsksAgainAfterAWrongLetterThenChanges()
        {
            Connector.material = Material.Fabric;
            // A wrong letter restarts at the yes/no question: Y, then x (rejected), then Y, then
            // H. So the letter prompt is printed twice.
            string output = Host.Run(AutoCADInteraction.CurrentConnectorMaterial, "Y", "x", "Y", "H");
            Assert.Equal(Material.Hard, Connector.material);
            // Splitting on the prompt text gives one piece more than its number of occurrences.
            Assert.Equal(2, output.Split(new[] { "F for Fabric or H for Hard" }, System.StringSplitOptions.None).Length - 1);
            Host.Run(AutoCADInteraction.CurrentConnectorMaterial, "n");
            Assert.Equal(Material.Hard, Connector.material);
            // Lower-case answers are accepted.
            Host.Run(AutoCADInteraction.CurrentConnectorMaterial, "y", "f");
            Assert.Equal(Material.Fabric, Connector.material);
        }

        [Fact]
        public void DebugMsgAndMaterialPromptKeepTheYesNoAnswer()
        {
            // "maybe" is not taken as an answer, so the command asks again and reads "y".
            Host.Run(AutoCADInteraction.DebugMsg, "maybe", "y");
            Assert.True(AutoCADInteraction.ShowDebugMsg);
            Host.Run(AutoCADInteraction.ShowConnectorMaterialWindow, "Y");
            Assert.True(Connector.ShowConnectorOptionWindow);
        }

        [Fact]
        public void MergeSelectionSetsCountsBothSelections()
        {
            Assert.Contains("Number of objects selected: 6", Host.Run(AutoCADInteraction.MergeSelectionSets, "P24", "T48"));
        }

        [Fact]
        public void CheckForPickfirstSelectionCountsThePickfirstSetThenANewSelection()
        {
            Editor editor = Application.DocumentManager.MdiActiveDocument.Editor;
            // Makes the T48 references the pickfirst set through a scripted selection.
            Host.Run(() => editor.SetImpliedSelection(editor.GetSelection().Value.GetObjectIds()), "T48");
            string output = Host.Run(AutoCADInteraction.CheckForPickfirstSelection, "P24");
            Assert.Contains("Pickfirst selection: 1", output);
            // The pickfirst set is counted first, then a new P24 selection is counted on its own.
            Assert.Contains("Number of objects selected: 5", output);
            // The previous run leaves no pickfirst set, so the count is 0.
            Assert.Contains("Pickfirst selection: 0", Host.Run(AutoCADInteraction.CheckForPickfirstSelection, "-"));
        }

        [Fact]
        public void ClearPickFirstReportsAndEmptiesThePickfirstSet()
        {
            Editor editor = Application.DocumentManager.MdiActiveDocument.Editor;
            Host.Run(() => editor.SetImpliedSelection(editor.GetSelection().Value.GetObjectIds()), "P48");
            Assert.Contains("Pick first has 7 entities", Host.Run(AutoCADInteraction.ClearPickFirst));
            // After clearing, SelectImplied no longer returns OK.
            Assert.NotEqual(PromptStatus.OK, editor.SelectImplied().Status);
        }
    }
}
