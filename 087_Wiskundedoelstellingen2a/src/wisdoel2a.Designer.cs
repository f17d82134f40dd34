using System;
using System.Diagnostics;
using System.Drawing;
using System.Windows.Forms;

namespace Wiskundedoelstellingen_2a
{
    public partial class wisdoel2a : Form
    {
        private System.ComponentModel.IContainer components;
        internal Timer Timer1;
        internal Process Process1;
        internal Process Process2;
        internal Process Process3;
        internal Process Process4;
        internal MenuStrip MenuStrip1;
        internal ToolStripMenuItem mnSluit;
        internal ToolStripMenuItem mnStop;
        internal Label webstek;
        internal Panel webpanel;
        internal TextBox tbCyrono;
        internal Button btCyronoStop;
        internal WebBrowser Cyrono;
        internal Panel infopanel1;
        internal Button btSluiten;
        internal Panel Panel0;
        internal Label ov1, ov2, ov3, ov4, ov5, ov6, ov7, ov8, ov9, ov10, ov11, ov12, ov13, ov14, ov15;
        internal Label btOpOf;
        internal Label btPdf;
        internal Label btWord;
        internal Label btVervolg;
        internal Button btSluit0;
        // Page n of the overview is Panel(n+15), with its buttons btVorige{n}, btOverzicht{n} and btVolgende{n}.
        internal Panel Panel16, Panel17, Panel18, Panel19, Panel20, Panel21, Panel22, Panel23, Panel24, Panel25, Panel26, Panel27, Panel28, Panel29, Panel30;
        internal Button btVorige1, btVorige2, btVorige3, btVorige4, btVorige5, btVorige6, btVorige7, btVorige8, btVorige9, btVorige10, btVorige11, btVorige12, btVorige13, btVorige14, btVorige15;
        internal Button btOverzicht1, btOverzicht2, btOverzicht3, btOverzicht4, btOverzicht5, btOverzicht6, btOverzicht7, btOverzicht8, btOverzicht9, btOverzicht10, btOverzicht11, btOverzicht12, btOverzicht13, btOverzicht14, btOverzicht15;
        internal Button btVolgende1, btVolgende2, btVolgende3, btVolgende4, btVolgende5, btVolgende6, btVolgende7, btVolgende8, btVolgende9, btVolgende10, btVolgende11, btVolgende12, btVolgende13, btVolgende14, btVolgende15;

        public wisdoel2a()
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
            this.Process4 = new Process();
            // Vervolg goes on to the second half of the goals (2b); the launcher names that program but starts only this one.
            this.Process4.StartInfo.FileName = "C:\\Cyrono-cd\\Wiskundeoverzicht\\Wiskundedoelstellingen-2b.exe";

            this.mnSluit = new ToolStripMenuItem("Sluiten", null, mnSluit_Click);
            this.mnStop = new ToolStripMenuItem("Stop", null, btStop_Click);
            this.MenuStrip1 = new MenuStrip();
            this.MenuStrip1.Items.AddRange(new ToolStripItem[] { this.mnSluit, this.mnStop });
            this.webstek = new Label { Text = "webstek", AutoSize = true, Location = new Point(900, 5) };
            this.webstek.Click += webstek_Click;

            this.tbCyrono = new TextBox { Location = new Point(1, 1), Size = new Size(408, 22), Text = "http://www.rekenhoek.example/" };
            this.btCyronoStop = new Button { Text = "Sluiten", Location = new Point(420, 0), Size = new Size(90, 24) };
            this.btCyronoStop.Click += btCyronoStop_Click;
            this.Cyrono = new WebBrowser { Location = new Point(0, 25), Size = new Size(984, 680) };
            this.webpanel = new Panel { Location = new Point(10, 0), Size = new Size(1000, 708), Visible = false };
            this.webpanel.Controls.AddRange(new Control[] { this.btCyronoStop, this.tbCyrono, this.Cyrono });

            this.btSluiten = new Button { Text = "Sluiten", Location = new Point(180, 160), Size = new Size(100, 30) };
            this.btSluiten.Click += btSluiten_Click_1;
            this.infopanel1 = new Panel { Location = new Point(260, 254), Size = new Size(460, 200), BorderStyle = BorderStyle.FixedSingle };
            this.infopanel1.Controls.Add(this.btSluiten);

            this.ov1 = Ov(1, ov1_Click);
            this.ov2 = Ov(2, ov2_Click);
            this.ov3 = Ov(3, ov3_Click);
            this.ov4 = Ov(4, ov4_Click);
            this.ov5 = Ov(5, ov5_Click);
            this.ov6 = Ov(6, ov6_Click);
            this.ov7 = Ov(7, ov7_Click);
            this.ov8 = Ov(8, ov8_Click);
            this.ov9 = Ov(9, ov9_Click);
            this.ov10 = Ov(10, ov10_Click);
            this.ov11 = Ov(11, ov11_Click);
            this.ov12 = Ov(12, ov12_Click);
            this.ov13 = Ov(13, ov13_Click);
            this.ov14 = Ov(14, ov14_Click);
            this.ov15 = Ov(15, ov15_Click);
            this.btOpOf = new Label { Text = "OpOf", AutoSize = true, Location = new Point(120, 560) };
            this.btOpOf.Click += btOpOf_Click;
            this.btPdf = new Label { Text = "Pdf", AutoSize = true, Location = new Point(320, 560) };
            this.btPdf.Click += btPdf_Click;
            this.btWord = new Label { Text = "Word", AutoSize = true, Location = new Point(520, 560) };
            this.btWord.Click += btWord_Click_1;
            this.btVervolg = new Label { Text = "Vervolg", AutoSize = true, Location = new Point(720, 560) };
            this.btVervolg.Click += btVervolg_Click;
            this.btSluit0 = new Button { Text = "Sluiten", Location = new Point(440, 650), Size = new Size(110, 30) };
            this.btSluit0.Click += btSluit0_Click;
            this.Panel0 = new Panel { Location = new Point(10, 32), Size = new Size(990, 700) };
            this.Panel0.Controls.AddRange(new Control[] { this.ov1, this.ov2, this.ov3, this.ov4, this.ov5, this.ov6, this.ov7, this.ov8, this.ov9, this.ov10, this.ov11, this.ov12, this.ov13, this.ov14, this.ov15,
                                                          this.btOpOf, this.btPdf, this.btWord, this.btVervolg, this.btSluit0 });

            this.Panel16 = Page(this.btVorige1 = new Button(), btVorige1_Click, this.btOverzicht1 = new Button(), btOverzicht1_Click, this.btVolgende1 = new Button(), btVolgende1_Click);
            this.Panel17 = Page(this.btVorige2 = new Button(), btVorige2_Click, this.btOverzicht2 = new Button(), btOverzicht2_Click, this.btVolgende2 = new Button(), btVolgende2_Click);
            this.Panel18 = Page(this.btVorige3 = new Button(), btVorige3_Click, this.btOverzicht3 = new Button(), btOverzicht3_Click, this.btVolgende3 = new Button(), btVolgende3_Click);
            this.Panel19 = Page(this.btVorige4 = new Button(), btVorige4_Click, this.btOverzicht4 = new Button(), btOverzicht4_Click, this.btVolgende4 = new Button(), btVolgende4_Click);
            this.Panel20 = Page(this.btVorige5 = new Button(), btVorige5_Click, this.btOverzicht5 = new Button(), btOverzicht5_Click, this.btVolgende5 = new Button(), btVolgende5_Click);
            this.Panel21 = Page(this.btVorige6 = new Button(), btVorige6_Click, this.btOverzicht6 = new Button(), btOverzicht6_Click, this.btVolgende6 = new Button(), btVolgende6_Click);
            this.Panel22 = Page(this.btVorige7 = new Button(), btVorige7_Click, this.btOverzicht7 = new Button(), btOverzicht7_Click, this.btVolgende7 = new Button(), btVolgende7_Click);
            this.Panel23 = Page(this.btVorige8 = new Button(), btVorige8_Click, this.btOverzicht8 = new Button(), btOverzicht8_Click, this.btVolgende8 = new Button(), btVolgende8_Click);
            this.Panel24 = Page(this.btVorige9 = new Button(), btVorige9_Click, this.btOverzicht9 = new Button(), btOverzicht9_Click, this.btVolgende9 = new Button(), btVolgende9_Click);
            this.Panel25 = Page(this.btVorige10 = new Button(), btVorige10_Click, this.btOverzicht10 = new Button(), btOverzicht10_Click, this.btVolgende10 = new Button(), btVolgende10_Click);
            this.Panel26 = Page(this.btVorige11 = new Button(), btVorige11_Click, this.btOverzicht11 = new Button(), btOverzicht11_Click, this.btVolgende11 = new Button(), btVolgende11_Click);
            this.Panel27 = Page(this.btVorige12 = new Button(), btVorige12_Click, this.btOverzicht12 = new Button(), btOverzicht12_Click, this.btVolgende12 = new Button(), btVolgende12_Click);
            this.Panel28 = Page(this.btVorige13 = new Button(), btVorige13_Click, this.btOverzicht13 = new Button(), btOverzicht13_Click, this.btVolgende13 = new Button(), btVolgende13_Click);
            this.Panel29 = Page(this.btVorige14 = new Button(), btVorige14_Click, this.btOverzicht14 = new Button(), btOverzicht14_Click, this.btVolgende14 = new Button(), btVolgende14_Click);
            this.Panel30 = Page(this.btVorige15 = new Button(), btVorige15_Click, this.btOverzicht15 = new Button(), btOverzicht15_Click, this.btVolgende15 = new Button(), btVolgende15_Click);

            this.ClientSize = new Size(1010, 740);
            this.StartPosition = FormStartPosition.CenterScreen;
            this.Text = "Wiskundedoelstellingen 2a";
            this.MainMenuStrip = this.MenuStrip1;
            this.Controls.AddRange(new Control[] { this.webpanel, this.webstek, this.infopanel1, this.Panel0, this.Panel16, this.Panel17, this.Panel18, this.Panel19, this.Panel20, this.Panel21, this.Panel22, this.Panel23, this.Panel24, this.Panel25, this.Panel26, this.Panel27, this.Panel28, this.Panel29, this.Panel30, this.MenuStrip1 });
        }
    }
}
