using System;
using System.Diagnostics;
using System.Drawing;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using Xunit;

namespace RosettaExtra.Tests
{
    // Each job runs in a child process (Scenarios.Main), started as RosettaExtra.exe is started:
    // with or without the argument that Dialog3_Load checks.
    public class Dialog3Tests
    {
        private static int Run(string firstArg, string scenario)
        {
            string exe = new Uri(Assembly.GetExecutingAssembly().CodeBase).LocalPath;
            var psi = new ProcessStartInfo("mono", "\"" + exe + "\" " + firstArg + " " + scenario) { UseShellExecute = false };
            using (Process p = Process.Start(psi))
            {
                if (!p.WaitForExit(60000)) { p.Kill(); return -1; }
                return p.ExitCode;
            }
        }

        [Fact]
        public void StartedWithArgumentShowsTheTable() => Assert.Equal(0, Run("RosettaExtra", "ShowTable"));

        [Fact]
        public void StartedWithoutArgumentRefuses() => Assert.Equal(0, Run("Other", "Refuse"));

        [Fact]
        public void HoverShowsTheTooltipInTheAreasColourAndTheLabelsFont() => Assert.Equal(0, Run("RosettaExtra", "Hover"));

        [Fact]
        public void RightClickAndCKeyCopyTheLabelText() => Assert.Equal(0, Run("RosettaExtra", "Copy"));
    }

    // The child process: starts Dialog3 through its Main and checks the shown window from a timer.
    // Exit code 0 is a pass; a failed check exits with its number.
    public static class Scenarios
    {
        private const BindingFlags Any = BindingFlags.Instance | BindingFlags.NonPublic | BindingFlags.Public;

        [STAThread]
        public static void Main(string[] args)
        {
            MethodInfo check = typeof(Scenarios).GetMethod(args[1], BindingFlags.Static | BindingFlags.NonPublic);
            var timer = new Timer { Interval = 300 };
            timer.Tick += (s, e) =>
            {
                timer.Stop();
                int code;
                try { code = (int)check.Invoke(null, null); }
                catch (Exception ex) { Console.Error.WriteLine(ex); code = 99; }
                if (code >= 0) Environment.Exit(code);
            };
            timer.Start();
            Dialog3.Main();
            // Main returns when the form has gone: a pass only for the refusal.
            Environment.Exit(refused && (Form() == null || Form().IsDisposed) ? 0 : 98);
        }

        private static bool refused;

        private static Dialog3 Form() => Application.OpenForms.OfType<Dialog3>().FirstOrDefault();
        private static T Get<T>(Dialog3 f, string name) => (T)typeof(Dialog3).GetProperty(name, Any).GetValue(f, null);
        private static void Raise(Control c, string method, EventArgs e) =>
            c.GetType().GetMethod(method, Any, null, new[] { e.GetType() }, null).Invoke(c, new object[] { e });

        private static int ShowTable()
        {
            Dialog3 f = Form();
            if (f == null || !f.Visible) return 1;
            Label first = Get<Label>(f, "Label108");
            if (first.Text != "一" || !first.Visible) return 2;
            TableLayoutPanel si = Get<TableLayoutPanel>(f, "TableLayoutPanel2");
            if (si.Controls[0].Text != "クエタ" || si.Controls[2].Text != "10^30") return 3;
            return 0;
        }

        // The refusal: the message box opens, and once it is answered the form and the program end.
        private static int Refuse()
        {
            Form box = Application.OpenForms.Cast<Form>().FirstOrDefault(x => x.GetType().Name == "MessageBoxForm");
            if (box == null || box.Text != "コマンドエラー") return 1;
            refused = true;
            box.Controls.OfType<Button>().First().PerformClick();
            return -1;
        }

        private static int Hover()
        {
            Dialog3 f = Form();
            Label label = (Label)Get<TableLayoutPanel>(f, "TableLayoutPanel42").Controls[0];
            ToolTip tip = Get<ToolTip>(f, "ToolTip1");
            string drawn = null;
            tip.Draw += (s, e) => drawn = e.ToolTipText;
            Raise(Get<TableLayoutPanel>(f, "TableLayoutPanel42"), "OnMouseEnter", EventArgs.Empty);
            // Under Xvfb no window manager makes the form active, and the tooltip only shows over
            // the active form: ShowAlways stands in for that.
            tip.ShowAlways = true;
            Cursor.Position = label.PointToScreen(new Point(label.Width / 2, label.Height / 2));
            var sw = Stopwatch.StartNew();
            while (drawn == null && sw.ElapsedMilliseconds < 5000) { Application.DoEvents(); System.Threading.Thread.Sleep(20); }
            if (drawn != "分") return 1;
            if (tip.BackColor != Color.LavenderBlush) return 2;
            // A label with a font of its own lends it to the tooltip while the pointer is on it.
            Label special = Get<Label>(f, "Label1603");
            Raise(special, "OnMouseEnter", EventArgs.Empty);
            if (!ReferenceEquals(typeof(Dialog3).GetField("ToolTipFont", Any).GetValue(f), special.Font)) return 3;
            Raise(special, "OnMouseLeave", EventArgs.Empty);
            if (!ReferenceEquals(typeof(Dialog3).GetField("ToolTipFont", Any).GetValue(f), Get<Label>(f, "Label1").Font)) return 4;
            return 0;
        }

        // A right-click: the WM_CONTEXTMENU message that opens the label's menu.
        private static void RightClick(Label label)
        {
            Point p = label.PointToScreen(new Point(2, 2));
            object[] m = { Message.Create(label.Handle, 0x007B, label.Handle, (IntPtr)((p.Y << 16) | p.X)) };
            typeof(Control).GetMethod("WndProc", Any).Invoke(label, m);
            Application.DoEvents();
        }

        private static int Copy()
        {
            Dialog3 f = Form();
            ContextMenuStrip menu = Get<ContextMenuStrip>(f, "ContextMenuStrip1");
            Label label = Get<Label>(f, "Label108");
            RightClick(label);
            Get<ToolStripMenuItem>(f, "ToolStripMenuItemCopy").PerformClick();
            if (Clipboard.GetText() != "一") return 1;
            // A text over two lines is copied as one line that ends in a line break.
            Label two = Get<Label>(f, "Label112");
            two.Text = "無量\r\n大数";
            RightClick(two);
            Raise(menu, "OnPreviewKeyDown", new PreviewKeyDownEventArgs(Keys.C));
            if (Clipboard.GetText() != "無量大数\r\n") return 2;
            if (menu.Visible) return 3;
            return 0;
        }
    }
}
