using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Reflection;
using System.Windows.Forms;

namespace RosettaExtra
{
    public partial class Dialog3
    {
        // true: the form starts without the "RosettaExtra" argument.
        private const bool TEST_MODE = false;

        private IContainer components;

        internal virtual Label Label1 { get; set; }

        // One item a label, in the order of the label numbers: name, reading and power of the
        // whole-number names; of the decimal fraction names; SI prefix, symbol and factor.
        private static readonly string[][] AreaTexts =
        {
            ("一 いち 10^0 十 じゅう 10^1 百 ひゃく 10^2 千 せん 10^3 万 まん 10^4 億 おく 10^8 兆 ちょう 10^12 " +
             "京 けい 10^16 垓 がい 10^20 𥝱 じょ 10^24 穣 じょう 10^28 溝 こう 10^32 澗 かん 10^36 正 せい 10^40 " +
             "載 さい 10^44 極 ごく 10^48 恒河沙 ごうがしゃ 10^52 阿僧祇 あそうぎ 10^56 那由他 なゆた 10^60 " +
             "不可思議 ふかしぎ 10^64 無量大数 むりょうたいすう 10^68").Split(' '),
            ("分 ぶ 10^-1 厘 りん 10^-2 毛 もう 10^-3 糸 し 10^-4 忽 こつ 10^-5 微 び 10^-6 繊 せん 10^-7 " +
             "沙 しゃ 10^-8 塵 じん 10^-9 埃 あい 10^-10 渺 びょう 10^-11 漠 ばく 10^-12 模糊 もこ 10^-13 " +
             "逡巡 しゅんじゅん 10^-14 須臾 しゅゆ 10^-15 瞬息 しゅんそく 10^-16 弾指 だんし 10^-17 " +
             "刹那 せつな 10^-18 六徳 りっとく 10^-19 虚空 こくう 10^-20 清浄 しょうじょう 10^-21 " +
             "阿頼耶 あらや 10^-22 阿摩羅 あまら 10^-23 涅槃寂静 ねはんじゃくじょう 10^-24").Split(' '),
            ("クエタ Q 10^30 ロナ R 10^27 ヨタ Y 10^24 ゼタ Z 10^21 エクサ E 10^18 ペタ P 10^15 テラ T 10^12 " +
             "ギガ G 10^9 メガ M 10^6 キロ k 10^3 ヘクト h 10^2 デカ da 10^1 デシ d 10^-1 センチ c 10^-2 " +
             "ミリ m 10^-3 マイクロ μ 10^-6 ナノ n 10^-9 ピコ p 10^-12 フェムト f 10^-15 アト a 10^-18 " +
             "ゼプト z 10^-21 ヨクト y 10^-24 ロント r 10^-27 クエクト q 10^-30").Split(' '),
        };

        public Dialog3()
        {
            InitializeComponent();
        }

        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components != null) components.Dispose();
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        [STAThread]
        public static void Main()
        {
            Application.EnableVisualStyles();
            Application.SetCompatibleTextRenderingDefault(false);
            Application.Run(new Dialog3());
        }

        private void InitializeComponent()
        {
            components = new Container();
            ToolTip1 = new ToolTip(components) { OwnerDraw = true };
            ToolTip2 = new ToolTip(components);
            ContextMenuStrip1 = new ContextMenuStrip(components);
            ToolStripMenuItemCopy = new ToolStripMenuItem { Text = "コピー(&C)" };
            Label1 = new Label { Dock = DockStyle.Top, Text = "命数の一覧表", TextAlign = ContentAlignment.MiddleCenter,
                Font = new Font("MS UI Gothic", 12F, FontStyle.Bold), Height = 28 };
            SplitContainer1 = new SplitContainer { Dock = DockStyle.Fill };
            SplitContainer2 = new SplitContainer { Dock = DockStyle.Fill };
            Panel1 = new Panel { Dock = DockStyle.Fill, AutoScroll = true };
            Panel3 = new Panel { Dock = DockStyle.Fill, AutoScroll = true };
            Panel4 = new Panel { Dock = DockStyle.Fill, AutoScroll = true };
            TableLayoutPanel33 = NewTable(1);
            TableLayoutPanel41 = NewTable(3);
            TableLayoutPanel40 = NewTable(1);
            TableLayoutPanel42 = NewTable(3);
            TableLayoutPanel1 = NewTable(1);
            TableLayoutPanel2 = NewTable(3);
            SuspendLayout();
            ContextMenuStrip1.Items.Add(ToolStripMenuItemCopy);

            // Every declared label, in the order of its number, goes to the three areas in turn.
            var labels = new List<Label>();
            for (int n = 108; n <= 2922; n++)
            {
                PropertyInfo p = typeof(Dialog3).GetProperty("Label" + n, BindingFlags.Instance | BindingFlags.NonPublic);
                if (p == null) continue;
                var label = new Label { Name = p.Name, AutoSize = true, Margin = new Padding(6, 3, 6, 3),
                    ContextMenuStrip = ContextMenuStrip1 };
                p.SetValue(this, label, null);
                labels.Add(label);
            }
            TableLayoutPanel[] areas = { TableLayoutPanel41, TableLayoutPanel42, TableLayoutPanel2 };
            int perArea = (labels.Count + areas.Length - 1) / areas.Length;
            for (int a = 0; a < areas.Length; a++)
            {
                List<Label> run = labels.GetRange(a * perArea, Math.Min(perArea, labels.Count - a * perArea));
                for (int i = 0; i < run.Count && i < AreaTexts[a].Length; i++)
                {
                    run[i].Text = AreaTexts[a][i];
                    ToolTip1.SetToolTip(run[i], run[i].Text);
                }
                areas[a].SuspendLayout();
                areas[a].RowCount = (run.Count + 2) / 3;
                areas[a].Controls.AddRange(run.ToArray());
                areas[a].ResumeLayout(false);
            }
            foreach (Label label in new[] { Label1603, Label1604, Label1605, Label1606, Label1607, Label1608,
                Label1609, Label1610, Label1611, Label1612, Label2650 })
            {
                label.MouseEnter += LabelFontChange_MouseEnter;
                label.MouseLeave += LabelFontChange_MouseLeave;
            }

            TableLayoutPanel33.Controls.Add(TableLayoutPanel41);
            TableLayoutPanel40.Controls.Add(TableLayoutPanel42);
            TableLayoutPanel1.Controls.Add(TableLayoutPanel2);
            Panel3.Controls.Add(TableLayoutPanel33);
            Panel4.Controls.Add(TableLayoutPanel40);
            Panel1.Controls.Add(TableLayoutPanel1);
            SplitContainer1.Panel1.Controls.Add(Panel3);
            SplitContainer1.Panel2.Controls.Add(SplitContainer2);
            SplitContainer2.Panel1.Controls.Add(Panel4);
            SplitContainer2.Panel2.Controls.Add(Panel1);

            AutoScaleDimensions = new SizeF(6F, 12F);
            AutoScaleMode = AutoScaleMode.Font;
            ClientSize = new Size(1100, 700);
            Controls.Add(SplitContainer1);
            Controls.Add(Label1);
            Name = "Dialog3";
            StartPosition = FormStartPosition.CenterScreen;
            Text = "命数の一覧表";
            Load += Dialog3_Load;
            ResumeLayout(false);
        }

        private static TableLayoutPanel NewTable(int columns)
        {
            var table = new TableLayoutPanel { AutoSize = true, Dock = DockStyle.Top, ColumnCount = columns,
                GrowStyle = TableLayoutPanelGrowStyle.AddRows };
            for (int c = 0; c < columns; c++) table.ColumnStyles.Add(new ColumnStyle(SizeType.AutoSize));
            return table;
        }
    }
}
