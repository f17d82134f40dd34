using System;
using System.Diagnostics;
using System.Drawing;
using System.Windows.Forms;

namespace Wiskundedoelstellingen_2b
{
    public partial class wisdoel2b
    {
        private System.ComponentModel.IContainer components;

        // The fields behind the properties in wisdoel2b.cs.
        private Button _btCyronoStop;
        private TextBox _tbCyrono;
        private WebBrowser _Cyrono;
        private Process _Process1;
        private Process _Process2;
        private Process _Process3;
        private Label _btOpOf;
        private Label _btPdf;
        private Label _btWord;

        // The controls that the handlers use.
        internal Timer Timer1;
        internal MenuStrip MenuStrip1;
        internal ToolStripMenuItem mnSluit;
        internal ToolStripMenuItem mnStop;
        internal Label webstek;
        internal Panel webpanel;
        internal Panel infopanel0;
        internal Button btSluiten;
        internal Panel Panel0;
        internal Button btSluit0;
        internal Label ov1, ov2, ov3, ov4, ov5, ov6, ov7, ov8, ov9, ov10, ov11, ov12, ov13;
        internal Panel Panel31, Panel32, Panel33, Panel34, Panel35, Panel36, Panel37, Panel38, Panel39, Panel40, Panel41, Panel42, Panel43;
        internal Button btVorige31, btVorige32, btVorige33, btVorige34, btVorige35, btVorige36, btVorige37, btVorige38, btVorige39, btVorige40, btVorige41, btVorige42, btVorige43;
        internal Button btOverzicht31, btOverzicht32, btOverzicht33, btOverzicht34, btOverzicht35, btOverzicht36, btOverzicht37, btOverzicht38, btOverzicht39, btOverzicht40, btOverzicht41, btOverzicht42, btOverzicht43;
        internal Button btVolgende31, btVolgende32, btVolgende33, btVolgende34, btVolgende35, btVolgende36, btVolgende37, btVolgende38, btVolgende39, btVolgende40, btVolgende41, btVolgende42, btVolgende43;

        public wisdoel2b()
        {
            InitializeComponent();
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
                components.Dispose();
            base.Dispose(disposing);
        }

        // One page: a panel with its Vorige, Overzicht and Volgende buttons.
        private Panel Page(Button vorige, EventHandler v, Button overzicht, EventHandler o, Button volgende, EventHandler n)
        {
            Panel page = new Panel { Location = new Point(10, 32), Size = new Size(990, 700), Visible = false };
            vorige.Text = "Vorige"; vorige.Location = new Point(300, 650); vorige.Size = new Size(110, 30); vorige.Click += v;
            overzicht.Text = "Overzicht"; overzicht.Location = new Point(440, 650); overzicht.Size = new Size(110, 30); overzicht.Click += o;
            volgende.Text = "Volgende"; volgende.Location = new Point(580, 650); volgende.Size = new Size(110, 30); volgende.Click += n;
            page.Controls.AddRange(new Control[] { vorige, overzicht, volgende });
            return page;
        }

        // One entry of the overview, numbered as its page.
        private Label Ov(int i, EventHandler click)
        {
            Label ov = new Label { Text = i.ToString(), TextAlign = ContentAlignment.MiddleCenter, BorderStyle = BorderStyle.FixedSingle,
                                   Location = new Point(120 + (i - 1) / 5 * 260, 90 + (i - 1) % 5 * 90), Size = new Size(200, 60) };
            ov.Click += click;
            return ov;
        }

        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            this.Timer1 = new Timer(this.components) { Interval = 100, Enabled = true };
            this.Timer1.Tick += Timer1_Tick;
            this.Process1 = new Process();
            this.Process2 = new Process();
            this.Process3 = new Process();

            this.mnSluit = new ToolStripMenuItem("Sluiten", null, mnSluit_Click);
            this.mnStop = new ToolStripMenuItem("Stop", null, btStop_Click);
            this.MenuStrip1 = new MenuStrip();
            this.MenuStrip1.Items.AddRange(new ToolStripItem[] { this.mnSluit, this.mnStop });
            this.webstek = new Label { Text = "webstek", AutoSize = true, Location = new Point(900, 5) };
            this.webstek.Click += webstek_Click;

            this.tbCyrono = new TextBox { Location = new Point(1, 1), Size = new Size(408, 22), Text = "http://www.rekenhoek.example/" };
            this.btCyronoStop = new Button { Text = "Sluiten", Location = new Point(420, 0), Size = new Size(90, 24) };
            this.Cyrono = new WebBrowser { Location = new Point(0, 25), Size = new Size(984, 680) };
            this.webpanel = new Panel { Location = new Point(10, 0), Size = new Size(1000, 708), Visible = false };
            this.webpanel.Controls.AddRange(new Control[] { this.btCyronoStop, this.tbCyrono, this.Cyrono });

            this.btSluiten = new Button { Text = "Sluiten", Location = new Point(180, 160), Size = new Size(100, 30) };
            this.btSluiten.Click += btSluiten_Click_1;
            this.infopanel0 = new Panel { Location = new Point(272, 285), Size = new Size(460, 200), BorderStyle = BorderStyle.FixedSingle };
            this.infopanel0.Controls.Add(this.btSluiten);

            this.ov1 = Ov(1, ov1_Click); this.ov2 = Ov(2, ov2_Click); this.ov3 = Ov(3, ov3_Click); this.ov4 = Ov(4, ov4_Click); this.ov5 = Ov(5, ov5_Click);
            this.ov6 = Ov(6, ov6_Click); this.ov7 = Ov(7, ov7_Click); this.ov8 = Ov(8, ov8_Click); this.ov9 = Ov(9, ov9_Click); this.ov10 = Ov(10, ov10_Click);
            this.ov11 = Ov(11, ov11_Click); this.ov12 = Ov(12, ov12_Click); this.ov13 = Ov(13, ov13_Click);
            this.btOpOf = new Label { Text = "OpOf", AutoSize = true, Location = new Point(120, 560) };
            this.btPdf = new Label { Text = "Pdf", AutoSize = true, Location = new Point(380, 560) };
            this.btWord = new Label { Text = "Word", AutoSize = true, Location = new Point(640, 560) };
            this.btSluit0 = new Button { Text = "Sluiten", Location = new Point(440, 650), Size = new Size(110, 30) };
            this.btSluit0.Click += btSluit0_Click;
            this.Panel0 = new Panel { Location = new Point(10, 32), Size = new Size(990, 700) };
            this.Panel0.Controls.AddRange(new Control[] { this.ov1, this.ov2, this.ov3, this.ov4, this.ov5, this.ov6, this.ov7, this.ov8, this.ov9, this.ov10, this.ov11, this.ov12, this.ov13,
                                                          this.btOpOf, this.btPdf, this.btWord, this.btSluit0 });

            this.Panel31 = Page(this.btVorige31 = new Button(), btVorige31_Click, this.btOverzicht31 = new Button(), btOverzicht31_Click, this.btVolgende31 = new Button(), btVolgende31_Click);
            this.Panel32 = Page(this.btVorige32 = new Button(), btVorige32_Click, this.btOverzicht32 = new Button(), btOverzicht32_Click, this.btVolgende32 = new Button(), btVolgende32_Click);
            this.Panel33 = Page(this.btVorige33 = new Button(), btVorige33_Click, this.btOverzicht33 = new Button(), btOverzicht33_Click, this.btVolgende33 = new Button(), btVolgende33_Click);
            this.Panel34 = Page(this.btVorige34 = new Button(), btVorige34_Click, this.btOverzicht34 = new Button(), btOverzicht34_Click, this.btVolgende34 = new Button(), btVolgende34_Click);
            this.Panel35 = Page(this.btVorige35 = new Button(), btVorige35_Click, this.btOverzicht35 = new Button(), btOverzicht35_Click, this.btVolgende35 = new Button(), btVolgende35_Click);
            this.Panel36 = Page(this.btVorige36 = new Button(), btVorige36_Click, this.btOverzicht36 = new Button(), btOverzicht36_Click, this.btVolgende36 = new Button(), btVolgende36_Click);
            this.Panel37 = Page(this.btVorige37 = new Button(), btVorige37_Click, this.btOverzicht37 = new Button(), btOverzicht37_Click, this.btVolgende37 = new Button(), btVolgende37_Click);
            this.Panel38 = Page(this.btVorige38 = new Button(), btVorige38_Click, this.btOverzicht38 = new Button(), btOverzicht38_Click, this.btVolgende38 = new Button(), btVolgende38_Click);
            this.Panel39 = Page(this.btVorige39 = new Button(), btVorige39_Click, this.btOverzicht39 = new Button(), btOverzicht39_Click, this.btVolgende39 = new Button(), btVolgende39_Click);
            this.Panel40 = Page(this.btVorige40 = new Button(), btVorige40_Click, this.btOverzicht40 = new Button(), btOverzicht40_Click, this.btVolgende40 = new Button(), btVolgende40_Click);
            this.Panel41 = Page(this.btVorige41 = new Button(), btVorige41_Click, this.btOverzicht41 = new Button(), btOverzicht41_Click, this.btVolgende41 = new Button(), btVolgende41_Click);
            this.Panel42 = Page(this.btVorige42 = new Button(), btVorige42_Click, this.btOverzicht42 = new Button(), btOverzicht42_Click, this.btVolgende42 = new Button(), btVolgende42_Click);
            this.Panel43 = Page(this.btVorige43 = new Button(), btVorige43_Click, this.btOverzicht43 = new Button(), btOverzicht43_Click, this.btVolgende43 = new Button(), btVolgende43_Click);

            this.ClientSize = new Size(1010, 740);
            this.StartPosition = FormStartPosition.CenterScreen;
            this.Text = "Wiskundedoelstellingen 2b";
            this.MainMenuStrip = this.MenuStrip1;
            this.Controls.AddRange(new Control[] { this.webpanel, this.webstek, this.infopanel0, this.Panel0, this.Panel31, this.Panel32, this.Panel33, this.Panel34, this.Panel35, this.Panel36, this.Panel37, this.Panel38, this.Panel39, this.Panel40, this.Panel41, this.Panel42, this.Panel43, this.MenuStrip1 });
        }
    }
}
