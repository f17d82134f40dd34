using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Diagnostics;
using System.Drawing;
using System.Windows.Forms;

namespace Wiskundedoelstellingen_1
{
    public partial class wisdoel1 : System.Windows.Forms.Form
    {
        internal virtual System.Windows.Forms.Label Label384 { get; set; }

        internal virtual System.Windows.Forms.Label Label385 { get; set; }

        internal virtual System.Windows.Forms.Label Label386 { get; set; }

        internal virtual System.Windows.Forms.Label Label387 { get; set; }

        internal virtual System.Windows.Forms.Label Label388 { get; set; }

        internal virtual System.Windows.Forms.Label Label389 { get; set; }

        internal virtual System.Windows.Forms.Label Label390 { get; set; }

        internal virtual System.Windows.Forms.Label Label391 { get; set; }

        internal virtual System.Windows.Forms.Label Label392 { get; set; }

        internal virtual System.Windows.Forms.Label Label393 { get; set; }

        internal virtual System.Windows.Forms.Label Label394 { get; set; }

        internal virtual System.Windows.Forms.Label Label395 { get; set; }

        internal virtual System.Windows.Forms.Label Label396 { get; set; }

        internal virtual System.Windows.Forms.Label Label397 { get; set; }

        internal virtual System.Windows.Forms.Panel Panel15 { get; set; }

        internal virtual System.Windows.Forms.Button btVorige15
        {
            get { return _btVorige15; }
            set
            {
                if (_btVorige15 != null)
                {
                    _btVorige15.Click -= btVorige15_Click;
                }

                _btVorige15 = value;
                if (_btVorige15 != null)
                {
                    _btVorige15.Click += btVorige15_Click;
                }
            }
        }

        internal virtual System.Windows.Forms.Button btOverzicht15
        {
            get { return _btOverzicht15; }
            set
            {
                if (_btOverzicht15 != null)
                {
                    _btOverzicht15.Click -= btOverzicht15_Click;
                }

                _btOverzicht15 = value;
                if (_btOverzicht15 != null)
                {
                    _btOverzicht15.Click += btOverzicht15_Click;
                }
            }
        }

        internal virtual System.Windows.Forms.Button btVolgende15
        {
            get { return _btVolgende15; }
            set
            {
                if (_btVolgende15 != null)
                {
                    _btVolgende15.Click -= btVolgende15_Click;
                }

                _btVolgende15 = value;
                if (_btVolgende15 != null)
                {
                    _btVolgende15.Click += btVolgende15_Click;
                }
            }
        }

        internal virtual System.Windows.Forms.Label Label400 { get; set; }

        internal virtual System.Windows.Forms.Label Label401 { get; set; }

        internal virtual System.Windows.Forms.Label Label402 { get; set; }

        internal virtual System.Windows.Forms.Label Label403 { get; set; }

        internal virtual System.Windows.Forms.Panel kop15 { get; set; }

        internal virtual System.Windows.Forms.Label Label406 { get; set; }

        internal virtual System.Windows.Forms.Label Label407 { get; set; }

        internal virtual System.Windows.Forms.Label Label408 { get; set; }

        internal virtual System.Windows.Forms.Label Label409 { get; set; }

        internal virtual System.Windows.Forms.Label Label410 { get; set; }

        internal virtual System.Windows.Forms.Label Label411 { get; set; }

        internal virtual System.Windows.Forms.Label Label412 { get; set; }

        internal virtual System.Windows.Forms.Label Label413 { get; set; }

        internal virtual System.Windows.Forms.Label Label414 { get; set; }

        internal virtual System.Windows.Forms.Label Label415 { get; set; }

        internal virtual System.Windows.Forms.Label Label416 { get; set; }

        internal virtual System.Windows.Forms.Label Label417 { get; set; }

        internal virtual System.Windows.Forms.Label Label418 { get; set; }

        internal virtual System.Windows.Forms.Label Label419 { get; set; }

        internal virtual System.Windows.Forms.Label Label420 { get; set; }

        internal virtual System.Windows.Forms.Label Label421 { get; set; }

        internal virtual System.Windows.Forms.Label Label422 { get; set; }

        internal virtual System.Windows.Forms.Label Label423 { get; set; }

        internal virtual System.Windows.Forms.Label Label424 { get; set; }

        internal virtual System.Windows.Forms.Label Label425 { get; set; }

        internal virtual System.Windows.Forms.Timer Timer1
        {
            get { return _Timer1; }
            set
            {
                if (_Timer1 != null)
                {
                    _Timer1.Tick -= Timer1_Tick;
                }

                _Timer1 = value;
                if (_Timer1 != null)
                {
                    _Timer1.Tick += Timer1_Tick;
                }
            }
        }

        internal virtual System.Diagnostics.Process Process1 { get; set; }

        internal virtual System.Windows.Forms.Panel infopanel1 { get; set; }

        internal virtual System.Windows.Forms.Label Label426 { get; set; }

        internal virtual System.Windows.Forms.Button btSluiten
        {
            get { return _btSluiten; }
            set
            {
                if (_btSluiten != null)
                {
                    _btSluiten.Click -= btSluiten_Click;
                }

                _btSluiten = value;
                if (_btSluiten != null)
                {
                    _btSluiten.Click += btSluiten_Click;
                }
            }
        }

        internal virtual System.Windows.Forms.Label Label427 { get; set; }

        internal virtual System.Windows.Forms.Label Label428 { get; set; }

        internal virtual System.Windows.Forms.Label Label429 { get; set; }

        internal virtual System.Windows.Forms.Panel webpanel { get; set; }

        internal virtual System.Windows.Forms.Button btCyronoStop
        {
            get { return _btCyronoStop; }
            set
            {
                if (_btCyronoStop != null)
                {
                    _btCyronoStop.Click -= btCyronoStop_Click;
                }

                _btCyronoStop = value;
                if (_btCyronoStop != null)
                {
                    _btCyronoStop.Click += btCyronoStop_Click;
                }
            }
        }

        internal virtual System.Windows.Forms.TextBox tbCyrono { get; set; }

        internal virtual System.Windows.Forms.WebBrowser Cyrono { get; set; }

        internal virtual System.Windows.Forms.Label Label136 { get; set; }

        internal virtual System.Windows.Forms.Label Label137 { get; set; }

        internal virtual System.Windows.Forms.Label Label138 { get; set; }

        internal virtual System.Windows.Forms.Label Label139 { get; set; }

        internal virtual System.Windows.Forms.Label Label140 { get; set; }

        internal virtual System.Windows.Forms.Label Label141 { get; set; }

        internal virtual System.Windows.Forms.Label Label142 { get; set; }

        internal virtual System.Windows.Forms.Label Label143 { get; set; }

        internal virtual System.Windows.Forms.Label btOpOf
        {
            get { return _btOpOf; }
            set
            {
                if (_btOpOf != null)
                {
                    _btOpOf.Click -= btOpOf_Click;
                }

                _btOpOf = value;
                if (_btOpOf != null)
                {
                    _btOpOf.Click += btOpOf_Click;
                }
            }
        }

        internal virtual System.Windows.Forms.Label btPdf
        {
            get { return _btPdf; }
            set
            {
                if (_btPdf != null)
                {
                    _btPdf.Click -= btPdf_Click;
                }

                _btPdf = value;
                if (_btPdf != null)
                {
                    _btPdf.Click += btPdf_Click;
                }
            }
        }

        internal virtual System.Windows.Forms.Label btWord
        {
            get { return _btWord; }
            set
            {
                if (_btWord != null)
                {
                    _btWord.Click -= btWord_Click_1;
                }

                _btWord = value;
                if (_btWord != null)
                {
                    _btWord.Click += btWord_Click_1;
                }
            }
        }

        internal virtual System.Diagnostics.Process Process2 { get; set; }

        internal virtual System.Diagnostics.Process Process3 { get; set; }

        private void btStop_Click(object sender, EventArgs e)
        {
            ProjectData.EndApp();
        }

        // Toont de sluitknop zijbalk.
        private void webstek_Click(object sender, EventArgs e)
        {
            Cyrono.Navigate(tbCyrono.Text);
            tbCyrono.Visible = true;
            btCyronoStop.Visible = true;
            webpanel.Visible = true;
            webpanel.Location = new Point(10, 0);
        }

        // Sluit de web browser.
        private void btCyronoStop_Click(object sender, EventArgs e)
        {
            btCyronoStop.Visible = false;
            tbCyrono.Visible = false;
            webpanel.Visible = false;
        }

        private void btStop_Click_1(object sender, EventArgs e)
        {
            ProjectData.EndApp();
        }

        private void mnSluit_Click(object sender, EventArgs e)
        {
            ProjectData.EndApp();
        }

        private void ov1_Click(object sender, EventArgs e)
        {
            Panel1.Visible = true;
            Panel0.Visible = false;
            Panel1.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        private void ov2_Click(object sender, EventArgs e)
        {
            Panel2.Visible = true;
            Panel0.Visible = false;
            Panel2.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        private void ov3_Click(object sender, EventArgs e)
        {
            Panel3.Visible = true;
            Panel0.Visible = false;
            Panel3.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        private void ov4_Click(object sender, EventArgs e)
        {
            Panel4.Visible = true;
            Panel0.Visible = false;
            Panel4.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        private void ov5_Click(object sender, EventArgs e)
        {
            Panel5.Visible = true;
            Panel0.Visible = false;
            Panel5.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        private void ov6_Click(object sender, EventArgs e)
        {
            Panel6.Visible = true;
            Panel0.Visible = false;
            Panel6.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        private void ov7_Click(object sender, EventArgs e)
        {
            Panel7.Visible = true;
            Panel0.Visible = false;
            Panel7.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        private void ov8_Click(object sender, EventArgs e)
        {
            Panel8.Visible = true;
            Panel0.Visible = false;
            Panel8.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        private void ov9_Click(object sender, EventArgs e)
        {
            Panel9.Visible = true;
            Panel0.Visible = false;
            Panel9.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        private void ov10_Click(object sender, EventArgs e)
        {
            Panel10.Visible = true;
            Panel0.Visible = false;
            Panel10.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        private void ov11_Click(object sender, EventArgs e)
        {
            Panel11.Visible = true;
            Panel0.Visible = false;
            Panel11.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        private void ov12_Click(object sender, EventArgs e)
        {
            Panel12.Visible = true;
            Panel0.Visible = false;
            Panel12.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        private void ov13_Click(object sender, EventArgs e)
        {
            Panel13.Visible = true;
            Panel0.Visible = false;
            Panel13.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        private void ov14_Click(object sender, EventArgs e)
        {
            Panel14.Visible = true;
            Panel0.Visible = false;
            Panel14.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        private void ov15_Click(object sender, EventArgs e)
        {
            Panel15.Visible = true;
            Panel0.Visible = false;
            Panel15.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        private void btSluit0_Click(object sender, EventArgs e)
        {
            ProjectData.EndApp();
        }

        private void btVorige1_Click(object sender, EventArgs e)
        {
            Panel1.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        private void btOverzicht1_Click(object sender, EventArgs e)
        {
            Panel1.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        private void btVolgende1_Click(object sender, EventArgs e)
        {
            Panel1.Visible = false;
            Panel2.Visible = true;
            Panel2.Location = new Point(10, 32);
        }

        private void btVorige2_Click(object sender, EventArgs e)
        {
            Panel2.Visible = false;
            Panel1.Visible = true;
            Panel1.Location = new Point(10, 32);
        }

        private void btOverzicht2_Click(object sender, EventArgs e)
        {
            Panel2.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        private void btVolgende2_Click(object sender, EventArgs e)
        {
            Panel2.Visible = false;
            Panel3.Visible = true;
            Panel3.Location = new Point(10, 32);
        }

        private void btVorige3_Click(object sender, EventArgs e)
        {
            Panel3.Visible = false;
            Panel2.Visible = true;
            Panel2.Location = new Point(10, 32);
        }

        private void btOverzicht3_Click(object sender, EventArgs e)
        {
            Panel3.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        private void btVolgende3_Click(object sender, EventArgs e)
        {
            Panel3.Visible = false;
            Panel4.Visible = true;
            Panel4.Location = new Point(10, 32);
        }

        private void btVorige4_Click(object sender, EventArgs e)
        {
            Panel4.Visible = false;
            Panel3.Visible = true;
            Panel3.Location = new Point(10, 32);
        }

        private void btOverzicht4_Click(object sender, EventArgs e)
        {
            Panel4.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        private void btVolgende4_Click(object sender, EventArgs e)
        {
            Panel4.Visible = false;
            Panel5.Visible = true;
            Panel5.Location = new Point(10, 32);
        }

        private void btVorige5_Click(object sender, EventArgs e)
        {
            Panel5.Visible = false;
            Panel4.Visible = true;
            Panel4.Location = new Point(10, 32);
        }

        private void btOverzicht5_Click(object sender, EventArgs e)
        {
            Panel5.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        private void btVolgende5_Click(object sender, EventArgs e)
        {
            Panel5.Visible = false;
            Panel6.Visible = true;
            Panel6.Location = new Point(10, 32);
        }

        // The controls that the handlers use, by their names (each one the field of that name in wisdoel1.cs).
        internal System.Windows.Forms.Panel Panel0 => _Panel0;
        internal System.Windows.Forms.Panel Panel1 => _Panel1;
        internal System.Windows.Forms.Panel Panel2 => _Panel2;
        internal System.Windows.Forms.Panel Panel3 => _Panel3;
        internal System.Windows.Forms.Panel Panel4 => _Panel4;
        internal System.Windows.Forms.Panel Panel5 => _Panel5;
        internal System.Windows.Forms.Panel Panel6 => _Panel6;
        internal System.Windows.Forms.Panel Panel7 => _Panel7;
        internal System.Windows.Forms.Panel Panel8 => _Panel8;
        internal System.Windows.Forms.Panel Panel9 => _Panel9;
        internal System.Windows.Forms.Panel Panel10 => _Panel10;
        internal System.Windows.Forms.Panel Panel11 => _Panel11;
        internal System.Windows.Forms.Panel Panel12 => _Panel12;
        internal System.Windows.Forms.Panel Panel13 => _Panel13;
        internal System.Windows.Forms.Panel Panel14 => _Panel14;
        internal System.Windows.Forms.Label ov1 => _ov1;
        internal System.Windows.Forms.Label ov2 => _ov2;
        internal System.Windows.Forms.Label ov3 => _ov3;
        internal System.Windows.Forms.Label ov4 => _ov4;
        internal System.Windows.Forms.Label ov5 => _ov5;
        internal System.Windows.Forms.Label ov6 => _ov6;
        internal System.Windows.Forms.Label ov7 => _ov7;
        internal System.Windows.Forms.Label ov8 => _ov8;
        internal System.Windows.Forms.Label ov9 => _ov9;
        internal System.Windows.Forms.Label ov10 => _ov10;
        internal System.Windows.Forms.Label ov11 => _ov11;
        internal System.Windows.Forms.Label ov12 => _ov12;
        internal System.Windows.Forms.Label ov13 => _ov13;
        internal System.Windows.Forms.Label ov14 => _ov14;
        internal System.Windows.Forms.Label ov15 => _ov15;
        internal System.Windows.Forms.Button btVorige1 => _btVorige1;
        internal System.Windows.Forms.Button btOverzicht1 => _btOverzicht1;
        internal System.Windows.Forms.Button btVolgende1 => _btVolgende1;
        internal System.Windows.Forms.Button btVorige2 => _btVorige2;
        internal System.Windows.Forms.Button btOverzicht2 => _btOverzicht2;
        internal System.Windows.Forms.Button btVolgende2 => _btVolgende2;
        internal System.Windows.Forms.Button btVorige3 => _btVorige3;
        internal System.Windows.Forms.Button btOverzicht3 => _btOverzicht3;
        internal System.Windows.Forms.Button btVolgende3 => _btVolgende3;
        internal System.Windows.Forms.Button btVorige4 => _btVorige4;
        internal System.Windows.Forms.Button btOverzicht4 => _btOverzicht4;
        internal System.Windows.Forms.Button btVolgende4 => _btVolgende4;
        internal System.Windows.Forms.Button btVorige5 => _btVorige5;
        internal System.Windows.Forms.Button btOverzicht5 => _btOverzicht5;
        internal System.Windows.Forms.Button btVolgende5 => _btVolgende5;
        internal System.Windows.Forms.Button btVorige6 => _btVorige6;
        internal System.Windows.Forms.Button btOverzicht6 => _btOverzicht6;
        internal System.Windows.Forms.Button btVolgende6 => _btVolgende6;
        internal System.Windows.Forms.Button btVorige7 => _btVorige7;
        internal System.Windows.Forms.Button btOverzicht7 => _btOverzicht7;
        internal System.Windows.Forms.Button btVolgende7 => _btVolgende7;
        internal System.Windows.Forms.Button btVorige8 => _btVorige8;
        internal System.Windows.Forms.Button btOverzicht8 => _btOverzicht8;
        internal System.Windows.Forms.Button btVolgende8 => _btVolgende8;
        internal System.Windows.Forms.Button btVorige9 => _btVorige9;
        internal System.Windows.Forms.Button btOverzicht9 => _btOverzicht9;
        internal System.Windows.Forms.Button btVolgende9 => _btVolgende9;
        internal System.Windows.Forms.Button btVorige10 => _btVorige10;
        internal System.Windows.Forms.Button btOverzicht10 => _btOverzicht10;
        internal System.Windows.Forms.Button btVolgende10 => _btVolgende10;
        internal System.Windows.Forms.Button btVorige11 => _btVorige11;
        internal System.Windows.Forms.Button btOverzicht11 => _btOverzicht11;
        internal System.Windows.Forms.Button btVolgende11 => _btVolgende11;
        internal System.Windows.Forms.Button btVorige12 => _btVorige12;
        internal System.Windows.Forms.Button btOverzicht12 => _btOverzicht12;
        internal System.Windows.Forms.Button btVolgende12 => _btVolgende12;
        internal System.Windows.Forms.Button btVorige13 => _btVorige13;
        internal System.Windows.Forms.Button btOverzicht13 => _btOverzicht13;
        internal System.Windows.Forms.Button btVolgende13 => _btVolgende13;
        internal System.Windows.Forms.Button btVorige14 => _btVorige14;
        internal System.Windows.Forms.Button btOverzicht14 => _btOverzicht14;
        internal System.Windows.Forms.Button btVolgende14 => _btVolgende14;
        internal System.Windows.Forms.Button btSluit0 => _btSluit0;
        internal System.Windows.Forms.MenuStrip MenuStrip1 => _MenuStrip1;
        internal System.Windows.Forms.ToolStripMenuItem mnSluit => _mnSluit;
        internal System.Windows.Forms.ToolStripMenuItem mnStop => _mnStop;
        internal System.Windows.Forms.Label webstek => _webstek;

        public wisdoel1()
        {
            InitializeComponent();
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
            this.Timer1 = new System.Windows.Forms.Timer(this.components) { Interval = 100, Enabled = true };
            this.Process1 = new Process();
            this.Process2 = new Process();
            this.Process3 = new Process();

            _mnSluit = new ToolStripMenuItem("Sluiten", null, mnSluit_Click);
            _mnStop = new ToolStripMenuItem("Stop", null, btStop_Click);
            _MenuStrip1 = new MenuStrip();
            _MenuStrip1.Items.AddRange(new ToolStripItem[] { _mnSluit, _mnStop });
            _webstek = new Label { Text = "webstek", AutoSize = true, Location = new Point(900, 5) };
            _webstek.Click += webstek_Click;

            this.tbCyrono = new TextBox { Location = new Point(1, 1), Size = new Size(408, 22), Text = "http://www.rekenhoek.example/" };
            this.btCyronoStop = new Button { Text = "Sluiten", Location = new Point(420, 0), Size = new Size(90, 24) };
            this.Cyrono = new WebBrowser { Location = new Point(0, 25), Size = new Size(984, 680) };
            this.webpanel = new Panel { Location = new Point(10, 0), Size = new Size(1000, 708), Visible = false };
            this.webpanel.Controls.AddRange(new Control[] { this.btCyronoStop, this.tbCyrono, this.Cyrono });

            this.btSluiten = new Button { Text = "Sluiten", Location = new Point(180, 160), Size = new Size(100, 30) };
            this.infopanel1 = new Panel { Location = new Point(272, 285), Size = new Size(460, 200), BorderStyle = BorderStyle.FixedSingle };
            this.infopanel1.Controls.Add(this.btSluiten);

            _ov1 = Ov(1, ov1_Click); _ov2 = Ov(2, ov2_Click); _ov3 = Ov(3, ov3_Click); _ov4 = Ov(4, ov4_Click); _ov5 = Ov(5, ov5_Click);
            _ov6 = Ov(6, ov6_Click); _ov7 = Ov(7, ov7_Click); _ov8 = Ov(8, ov8_Click); _ov9 = Ov(9, ov9_Click); _ov10 = Ov(10, ov10_Click);
            _ov11 = Ov(11, ov11_Click); _ov12 = Ov(12, ov12_Click); _ov13 = Ov(13, ov13_Click); _ov14 = Ov(14, ov14_Click); _ov15 = Ov(15, ov15_Click);
            this.btOpOf = new Label { Text = "OpOf", AutoSize = true, Location = new Point(120, 560) };
            this.btPdf = new Label { Text = "Pdf", AutoSize = true, Location = new Point(380, 560) };
            this.btWord = new Label { Text = "Word", AutoSize = true, Location = new Point(640, 560) };
            _btSluit0 = new Button { Text = "Sluiten", Location = new Point(440, 650), Size = new Size(110, 30) };
            _btSluit0.Click += btSluit0_Click;
            _Panel0 = new Panel { Location = new Point(10, 32), Size = new Size(990, 700) };
            _Panel0.Controls.AddRange(new Control[] { _ov1, _ov2, _ov3, _ov4, _ov5, _ov6, _ov7, _ov8, _ov9, _ov10, _ov11, _ov12, _ov13, _ov14, _ov15,
                                                      this.btOpOf, this.btPdf, this.btWord, _btSluit0 });

            _Panel1 = Page(_btVorige1 = new Button(), btVorige1_Click, _btOverzicht1 = new Button(), btOverzicht1_Click, _btVolgende1 = new Button(), btVolgende1_Click);
            _Panel2 = Page(_btVorige2 = new Button(), btVorige2_Click, _btOverzicht2 = new Button(), btOverzicht2_Click, _btVolgende2 = new Button(), btVolgende2_Click);
            _Panel3 = Page(_btVorige3 = new Button(), btVorige3_Click, _btOverzicht3 = new Button(), btOverzicht3_Click, _btVolgende3 = new Button(), btVolgende3_Click);
            _Panel4 = Page(_btVorige4 = new Button(), btVorige4_Click, _btOverzicht4 = new Button(), btOverzicht4_Click, _btVolgende4 = new Button(), btVolgende4_Click);
            _Panel5 = Page(_btVorige5 = new Button(), btVorige5_Click, _btOverzicht5 = new Button(), btOverzicht5_Click, _btVolgende5 = new Button(), btVolgende5_Click);
            _Panel6 = Page(_btVorige6 = new Button(), btVorige6_Click, _btOverzicht6 = new Button(), btOverzicht6_Click, _btVolgende6 = new Button(), btVolgende6_Click);
            _Panel7 = Page(_btVorige7 = new Button(), btVorige7_Click, _btOverzicht7 = new Button(), btOverzicht7_Click, _btVolgende7 = new Button(), btVolgende7_Click);
            _Panel8 = Page(_btVorige8 = new Button(), btVorige8_Click, _btOverzicht8 = new Button(), btOverzicht8_Click, _btVolgende8 = new Button(), btVolgende8_Click);
            _Panel9 = Page(_btVorige9 = new Button(), btVorige9_Click, _btOverzicht9 = new Button(), btOverzicht9_Click, _btVolgende9 = new Button(), btVolgende9_Click);
            _Panel10 = Page(_btVorige10 = new Button(), btVorige10_Click, _btOverzicht10 = new Button(), btOverzicht10_Click, _btVolgende10 = new Button(), btVolgende10_Click);
            _Panel11 = Page(_btVorige11 = new Button(), btVorige11_Click, _btOverzicht11 = new Button(), btOverzicht11_Click, _btVolgende11 = new Button(), btVolgende11_Click);
            _Panel12 = Page(_btVorige12 = new Button(), btVorige12_Click, _btOverzicht12 = new Button(), btOverzicht12_Click, _btVolgende12 = new Button(), btVolgende12_Click);
            _Panel13 = Page(_btVorige13 = new Button(), btVorige13_Click, _btOverzicht13 = new Button(), btOverzicht13_Click, _btVolgende13 = new Button(), btVolgende13_Click);
            _Panel14 = Page(_btVorige14 = new Button(), btVorige14_Click, _btOverzicht14 = new Button(), btOverzicht14_Click, _btVolgende14 = new Button(), btVolgende14_Click);
            this.Panel15 = Page(this.btVorige15 = new Button(), null, this.btOverzicht15 = new Button(), null, this.btVolgende15 = new Button(), null);

            this.ClientSize = new Size(1010, 740);
            this.StartPosition = FormStartPosition.CenterScreen;
            this.Text = "Wiskundedoelstellingen 1";
            this.MainMenuStrip = _MenuStrip1;
            this.Controls.AddRange(new Control[] { this.webpanel, _webstek, this.infopanel1, _Panel0, _Panel1, _Panel2, _Panel3, _Panel4, _Panel5,
                                                   _Panel6, _Panel7, _Panel8, _Panel9, _Panel10, _Panel11, _Panel12, _Panel13, _Panel14, this.Panel15, _MenuStrip1 });
        }
    }
}
