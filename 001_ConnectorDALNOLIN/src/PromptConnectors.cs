/*
 * Shows a fixed-size dialog with two radio buttons preset from the session's Connector.material;
 * OK and Cancel close it through AcceptButton and CancelButton with the matching DialogResult, and
 * MaterialValue then reads the choice.
 */
using System.Drawing;
using System.Windows.Forms;

namespace ConnectorDALNOLIN
{
    /// <summary>The connector material dialog InsertDALNOLINConnector shows: MaterialValue is "F" (fabric) or "H" (hard).</summary>
    public class PromptConnectors : Form
    {
        readonly RadioButton fabric = new RadioButton { Text = "Fabric", Location = new Point(20, 15), AutoSize = true };
        readonly RadioButton hard = new RadioButton { Text = "Hard", Location = new Point(20, 40), AutoSize = true };

        public PromptConnectors()
        {
            Text = "Connector Material";
            FormBorderStyle = FormBorderStyle.FixedDialog;
            MaximizeBox = MinimizeBox = false;
            ClientSize = new Size(220, 110);
            // Both buttons are set from the current material, so the dialog opens on the session's
            // choice.
            fabric.Checked = Connector.material == Material.Fabric;
            hard.Checked = Connector.material == Material.Hard;
            Button ok = new Button { Text = "OK", DialogResult = DialogResult.OK, Location = new Point(20, 72) };
            Button cancel = new Button { Text = "Cancel", DialogResult = DialogResult.Cancel, Location = new Point(115, 72) };
            Controls.AddRange(new Control[] { fabric, hard, ok, cancel });
            AcceptButton = ok;
            CancelButton = cancel;
        }

        /// <summary>
        /// Reads only the buttons, so it gives "F" whenever Hard is unchecked, however the dialog
        /// was closed.
        /// </summary>
        public string MaterialValue { get { return hard.Checked ? "H" : "F"; } }
    }
}
