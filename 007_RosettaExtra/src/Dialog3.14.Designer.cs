using Microsoft.VisualBasic.CompilerServices;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace RosettaExtra
{
    public partial class Dialog3 : System.Windows.Forms.Form
    {

        private System.Drawing.Color tooltipColor;
        private System.Drawing.Font ToolTipFont;
        private Label copyLabel;

        private void TableLayoutPanelSyousuu_MouseEnter(object sender, System.EventArgs e)
        {
            Panel4.Focus();
            tooltipColor = Color.LavenderBlush;
        }

        private void TableLayoutPanelSIs_MouseEnter(object sender, System.EventArgs e)
        {
            Panel1.Focus();
            tooltipColor = Color.FromKnownColor(KnownColor.GradientInactiveCaption);
        }

        private void LabelFontChange_MouseEnter(object sender, System.EventArgs e)
        {
            Label label = (Label)sender;
            ToolTipFont = label.Font;
        }

        private void LabelFontChange_MouseLeave(object sender, System.EventArgs e)
        {
            ToolTipFont = Label1.Font;
        }

        private void ContextMenuStrip1_Opening(object sender, CancelEventArgs e)
        {
            ContextMenuStrip menu =
                (ContextMenuStrip)sender;

            //コピーの対象のLabel
            copyLabel =
                (Label)menu.SourceControl;
        }

        //コピーをクリック
        private void ToolStripMenuItemCopy_Click(object sender, System.EventArgs e)
        {
            CopyText();
        }

        //Cキーを押してコピーを実行する
        private void ContextMenuStrip1_PreviewKeyDown(object sender, PreviewKeyDownEventArgs e)
        {
            if (e.KeyCode == Keys.C)
            {
                CopyText();
                ContextMenuStrip1.Close();
            }
        }

        private void CopyText()
        {
            string str = copyLabel.Text;

            if (str.Contains("\r\n"))
            {
                str = str.Replace("\r\n", "");
                str += "\r\n";
            }

            Clipboard.SetText(str);
        }
    }
}
