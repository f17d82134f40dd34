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

        private System.Windows.Forms.Button _btVorige15;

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

        private System.Windows.Forms.Button _btOverzicht15;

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

        private System.Windows.Forms.Button _btVolgende15;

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

        private System.Windows.Forms.Timer _Timer1;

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

        private System.Windows.Forms.Button _btSluiten;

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

        private System.Windows.Forms.Button _btCyronoStop;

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
        private System.Windows.Forms.Label _btOpOf;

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

        private System.Windows.Forms.Label _btPdf;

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

        private System.Windows.Forms.Label _btWord;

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
    }
}
