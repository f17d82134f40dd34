using System;
using System.Drawing;
using System.Windows.Forms;

namespace Deeltallenveld_2
{
    public partial class deeltallenveld_2 : Form
    {
        // The fields behind the controls that the other pieces declare as properties.
        private PictureBox _goedx, _foutx, _aan, _vraagteken, _zon;
        private Timer _Timer100, _Timer1500;
        private Label _auteur1, _webstek, _uit, _raady, _door1, _door2, _door3, _door4, _deeltal1, _deeltal2,
                      _deeltal3, _deeltal4, _deler1, _deler2, _deler3, _deler4, _is1, _is2, _is3, _is4,
                      _quot1, _quot2, _quot3, _quot4, _Klik1, _Klik8, _lb1, _lb2, _lb3, _lb4, _lb5, _lb6,
                      _lb7, _lb8, _lb9, _lb10, _lb11, _lb12, _lb13, _lb14, _lb15, _lb16, _lb17, _lb18, _lb19,
                      _lb20, _lb21, _lb22, _lb23, _lb24, _lb25, _lb26, _lb27, _lb28, _lb29, _lb30, _lb31,
                      _lb32, _lb33, _lb34, _lb35, _lb36, _lb37, _lb38, _lb39, _lb40, _lb41, _lb42, _lb43,
                      _lb44, _lb45, _lb46, _lb47, _lb48, _lb49, _lb50, _lb51, _lb52, _lb53, _lb54, _lb55,
                      _lb56, _lb57, _lb58, _lb59, _lb60, _lb61, _lb62, _lb63, _lb64, _lb65, _lb66, _lb67,
                      _lb68, _lb69, _lb70, _lb71, _lb72, _lb73, _lb74, _lb75, _lb76, _lb77, _lb78, _lb79,
                      _lb80, _lb81, _lb82, _lb83, _lb84, _lb85, _lb86, _lb87, _lb88, _lb89, _lb90, _lb91,
                      _lb92, _lb93, _lb94, _lb95, _lb96, _lb97, _lb98, _lb99, _lb100, _lb140, _lb192, _lb193,
                      _lb194, _lb195, _lb196, _lb197, _lb198, _lb199, _lb200;
        private AxWMPLib.AxWindowsMediaPlayer _audio;
        private Button _btUit, _btAan, _btHulp;
        private System.Diagnostics.Process _ProcessRapport;
        private Panel _Panel1, _Panel01, _Panel1a, _Panel1b, _Panel1b1, _Panel1b2, _Panel1b3, _Panel1b4;

        private System.ComponentModel.IContainer components;
        internal Timer Timer3000;
        internal Label Klik0, Klik2, Klik3, Klik4, Klik5, Klik6, Klik7, Klik9;
        internal Label lbTel1, lbTel2, lbTel3, lbTel4, lbGoed, lbFout, lbTot, lbOp;
        internal MenuStrip MenuStrip1;
        internal ToolStripMenuItem mn0, mn1, mn2, mn3, mn4, mnStop, mnInfo, mnAuteur, Rapport, mnWebstek;
        internal Button btStop, btSluit, btOK, btSluiten, btCyronoStop;
        internal Panel naampanel, evaluatiepanel, webpanel, auteurspanel, punten;
        internal PictureBox picBlij, picFier, picSip;
        internal Label lbEv1, lbEv2, lbEv3, Raad, tijd, tempo, voldoende;
        internal TextBox tbNaam, tbFam, tbCyrono;
        internal WebBrowser Cyrono;

        // The sound switch: the answer handlers read it as aan0.
        internal PictureBox aan0 { get { return aan; } }

        public deeltallenveld_2()
        {
            InitializeComponent();
        }

        private System.ComponentModel.ComponentResourceManager resources;

        /// <summary>A control with its text, place and size, put on its parent.</summary>
        private T Zet<T>(T c, Control ouder, string tekst, int x, int y, int b, int h, float grootte = 14F, bool zichtbaar = true) where T : Control
        {
            c.Text = tekst;
            c.Location = new Point(x, y);
            c.Size = new Size(b, h);
            c.Font = new Font("Arial", grootte);
            c.Visible = zichtbaar;
            if (c is Label) ((Label)(Control)c).TextAlign = ContentAlignment.MiddleCenter;
            if (c is PictureBox) ((PictureBox)(Control)c).Image = (Image)resources.GetObject(c.Name + ".Image");
            ouder.Controls.Add(c);
            return c;
        }

        /// <summary>Cell n of a 10 by 10 field: row (n - 1) / 10 + 1, column (n - 1) % 10 + 1, after the headers.</summary>
        private Label Vak(Panel veld, int n)
        {
            int k = (n - 1) % 100;
            return Zet(new Label { Name = "lb" + n, BackColor = Color.LemonChiffon, BorderStyle = BorderStyle.FixedSingle }, veld, "",
                34 + 32 * (k % 10), 34 + 32 * (k / 10), 31, 31, 12F);
        }

        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            resources = new System.ComponentModel.ComponentResourceManager(typeof(deeltallenveld_2));
            Timer100 = new Timer(components) { Interval = 100, Enabled = true };
            Timer1500 = new Timer(components) { Interval = 1500 };
            Timer3000 = new Timer(components) { Interval = 3000 };
            Timer3000.Tick += Timer3000_Tick;
            ProcessRapport = new System.Diagnostics.Process();
            ProcessRapport.StartInfo.FileName = "C:\\Cyrono-cd\\Rapport-w.exe";
            SuspendLayout();

            // menu
            MenuStrip1 = new MenuStrip { BackColor = SystemColors.GradientActiveCaption, Font = new Font("Tahoma", 12F) };
            mn0 = new ToolStripMenuItem("Menu");
            mn1 = new ToolStripMenuItem("  1. Gelijke deeltallen vormen zoals bij 20 : 10 = 2, 20 : 2 = 10, 20 : 4 = 5, 20 : 5 = 4 : klik op de passende cijfers.");
            mn2 = new ToolStripMenuItem("  2. Klikken op de deeltallen zoals bij 20 : 10 = 2, 20 : 2 = 10, 20 : 4 = 5, 20 : 5 = 4.");
            mn3 = new ToolStripMenuItem("  3. Moeilijke deeltallen vormen zoals bij 49 : 7 = 7, 81 : 9 = 9, 56 : 7 = 8, 56 : 8 = 7 : klik op de passende cijfers.");
            mn4 = new ToolStripMenuItem("  4. Klikken op de deeltallen zoals bij 49 : 7 = 7, 81 : 9 = 9, 56 : 7 = 8, 56 : 8 = 7.");
            mnStop = new ToolStripMenuItem("       Stoppen");
            mnInfo = new ToolStripMenuItem("Info");
            mnAuteur = new ToolStripMenuItem("Auteur");
            Rapport = new ToolStripMenuItem("Rapport");
            mnWebstek = new ToolStripMenuItem("Webstek");
            mn0.DropDownItems.AddRange(new ToolStripItem[] { mn1, mn2, mn3, mn4, mnStop });
            mnInfo.DropDownItems.AddRange(new ToolStripItem[] { mnAuteur, Rapport, mnWebstek });
            MenuStrip1.Items.AddRange(new ToolStripItem[] { mn0, mnInfo });
            mn1.Click += mn1_Click;
            mn2.Click += mn2_Click;
            mn3.Click += mn3_Click;
            mn4.Click += mn4_Click;
            mnStop.Click += mnStop_Click;
            mnAuteur.Click += mnAuteur_Click_1;
            Rapport.Click += Rapport_Click;
            mnWebstek.Click += mnWebstek_Click;

            // the panels over the exercise: name, author, website, evaluation
            naampanel = Zet(new Panel { BackColor = Color.FromArgb(224, 224, 224) }, this, "", 0, 0, 1000, 712);
            Panel Panelx = Zet(new Panel { BackColor = Color.FromArgb(224, 224, 224) }, naampanel, "", 320, 48, 364, 610);
            btOK = Zet(new Button { BackColor = Color.SandyBrown, TabIndex = 3 }, Panelx, "O K", 146, 457, 75, 39, 18F, false);
            btSluit = Zet(new Button { BackColor = Color.SandyBrown, TabIndex = 2 }, Panelx, "O K", 146, 457, 75, 39, 18F);
            Raad = Zet(new Label { ForeColor = Color.Red }, Panelx, "Eerst  je  roepnaam en  familienaam invullen !", 2, 1, 360, 606, 24F, false);
            Zet(new Label { ForeColor = Color.Red }, Panelx, "In het vakje onder  r o e p n a a m  knippert de cursor. Typ daarin je roepnaam.", 2, 2, 360, 110);
            Zet(new Label { ForeColor = Color.Blue }, Panelx, "-  dat is de naam waarmee je ouders je aanspreken of roepen  -", 2, 111, 360, 102);
            Zet(new Label { ForeColor = Color.Red }, Panelx, "Druk daarna op de TAB-toets en tik in het vakje waarin de cursor knippert je familienaam.", 2, 213, 360, 150);
            Zet(new Label { ForeColor = Color.Blue }, Panelx, "Als beide vakjes ingevuld zijn, klik je op OK.", 2, 365, 360, 88);
            Zet(new Label(), Panelx, "roepnaam :", 2, 532, 180, 40, 18F);
            Zet(new Label(), Panelx, "familienaam :", 183, 532, 179, 40, 18F);
            tbNaam = Zet(new TextBox { TabIndex = 0 }, Panelx, "", 2, 573, 180, 35, 18F);
            tbFam = Zet(new TextBox { TabIndex = 1 }, Panelx, "", 183, 573, 180, 35, 18F);
            tijd = Zet(new Label(), naampanel, "", 73, 679, 13, 13, 8F);
            tempo = Zet(new Label(), naampanel, "", 47, 679, 10, 13, 8F);
            voldoende = Zet(new Label(), naampanel, "", 47, 489, 13, 13, 8F);
            btSluit.Click += btSluit_Click;
            btOK.Click += btOK_Click;

            auteurspanel = Zet(new Panel(), this, "", 0, 0, 1000, 674, 14F, false);
            Panel infopanel = Zet(new Panel { BackColor = Color.FromArgb(224, 224, 224) }, auteurspanel, "", 197, 102, 603, 503);
            btSluiten = Zet(new Button { BackColor = SystemColors.ControlLight }, infopanel, "Sluiten", 261, 446, 89, 34, 15.75F, false);
            Zet(new Label { ForeColor = Color.Blue }, infopanel, "Deze wiskundesoftware werd ontworpen met Visual C#.", 3, 3, 597, 149, 15.75F);
            Zet(new Label { ForeColor = Color.Blue }, infopanel, "Deze wiskundesoftware mag vrij gebruikt worden.", 3, 152, 597, 113, 15.75F);
            Zet(new Label { ForeColor = Color.Blue }, infopanel, "Meld tekorten, fouten, suggesties, ...  via info@rekensite.example", 3, 263, 597, 141, 15.75F);
            btSluiten.Click += btSluiten_Click_1;

            webpanel = Zet(new Panel(), this, "", 0, 0, 1000, 708, 14F, false);
            btCyronoStop = Zet(new Button(), webpanel, "Sluiten", 409, 1, 75, 23, 9.75F);
            tbCyrono = Zet(new TextBox(), webpanel, "http://www.rekensite.example/", 1, 1, 408, 22, 9.75F);
            Cyrono = new WebBrowser { Location = new Point(0, 24), Size = new Size(984, 680) };
            webpanel.Controls.Add(Cyrono);
            btCyronoStop.Click += btCyronoStop_Click;

            evaluatiepanel = Zet(new Panel { BackColor = Color.FromArgb(255, 255, 192) }, this, "", 10, 30, 980, 600, 14F, false);
            picBlij = Zet(new PictureBox { Name = "picBlij", SizeMode = PictureBoxSizeMode.StretchImage }, evaluatiepanel, "", 2, 2, 578, 596, 14F, false);
            picFier = Zet(new PictureBox { Name = "picFier", SizeMode = PictureBoxSizeMode.StretchImage }, evaluatiepanel, "", 2, 2, 578, 596, 14F, false);
            picSip = Zet(new PictureBox { Name = "picSip", SizeMode = PictureBoxSizeMode.StretchImage }, evaluatiepanel, "", 2, 2, 578, 596, 14F, false);
            lbEv1 = Zet(new Label { ForeColor = Color.Red }, evaluatiepanel, "", 582, 2, 378, 300, 36F);
            lbEv1.TextAlign = ContentAlignment.BottomCenter;
            lbEv2 = Zet(new Label { ForeColor = Color.Red }, evaluatiepanel, "", 599, 302, 378, 120, 36F);
            lbEv3 = Zet(new Label { ForeColor = Color.Blue }, evaluatiepanel, "", 599, 422, 378, 175, 27.75F);

            // the exercise
            Panel1 = Zet(new Panel(), this, "", 5, 30, 990, 595);
            Panel01 = Zet(new Panel { BackColor = Color.FromArgb(192, 255, 255), Dock = DockStyle.Fill }, Panel1, "", 0, 0, 990, 595);
            titel = Zet(new Label { BackColor = Color.FromArgb(0, 0, 192), ForeColor = Color.White }, Panel01, "", 180, 4, 620, 40, 18F);
            Klik = Zet(new Panel(), Panel01, "", 915, 50, 65, 464);
            KlikX = Zet(new Label { BackColor = SystemColors.Highlight }, Klik, "", 2, 2, 61, 460, 14F, false);
            Klik0 = Zet(new Label(), Klik, "0", 2, 2, 61, 46, 20.25F);
            Klik1 = Zet(new Label(), Klik, "1", 2, 48, 61, 46, 20.25F);
            Klik2 = Zet(new Label(), Klik, "2", 2, 94, 61, 46, 20.25F);
            Klik3 = Zet(new Label(), Klik, "3", 2, 140, 61, 46, 20.25F);
            Klik4 = Zet(new Label(), Klik, "4", 2, 186, 61, 46, 20.25F);
            Klik5 = Zet(new Label(), Klik, "5", 2, 232, 61, 46, 20.25F);
            Klik6 = Zet(new Label(), Klik, "6", 2, 278, 61, 46, 20.25F);
            Klik7 = Zet(new Label(), Klik, "7", 2, 324, 61, 46, 20.25F);
            Klik8 = Zet(new Label(), Klik, "8", 2, 370, 61, 46, 20.25F);
            Klik9 = Zet(new Label(), Klik, "9", 2, 416, 61, 46, 20.25F);
            foreach (Label cijfer in new[] { Klik0, Klik1, Klik2, Klik3, Klik4, Klik5, Klik6, Klik7, Klik8, Klik9 })
            {
                cijfer.BackColor = SystemColors.HotTrack;
                cijfer.ForeColor = Color.White;
                cijfer.BorderStyle = BorderStyle.FixedSingle;
            }
            Klik0.Click += Klik0_Click_1;
            Klik2.Click += Klik2_Click_1;
            Klik3.Click += Klik3_Click_1;
            Klik4.Click += Klik4_Click_1;
            Klik5.Click += Klik5_Click_1;
            Klik6.Click += Klik6_Click_1;
            Klik7.Click += Klik7_Click_1;
            Klik9.Click += Klik9_Click_1;
            lbKlik = Zet(new Label { ForeColor = Color.Red }, Panel01, "Klik op het juiste cijfer.", 728, 300, 180, 60);

            raad4 = Zet(new Label { BackColor = Color.FromArgb(192, 192, 255) }, Panel01, "", 728, 130, 180, 80, 16F, false);
            raad3 = Zet(new Label { BackColor = Color.FromArgb(192, 192, 255) }, Panel01, "", 728, 50, 180, 80, 16F, false);
            raad1 = Zet(new Label { BackColor = Color.FromArgb(192, 255, 192), ForeColor = Color.Purple }, Panel01, "", 728, 50, 180, 80, 16F, false);
            raad2 = Zet(new Label { BackColor = Color.FromArgb(192, 255, 192), ForeColor = Color.Purple }, Panel01, "", 728, 50, 180, 80, 16F, false);
            raadx = Zet(new Label { BackColor = Color.FromArgb(192, 255, 192), ForeColor = Color.FromArgb(0, 0, 192) }, Panel01, "", 728, 130, 180, 80, 16F, false);
            raad0 = Zet(new Label { BackColor = Color.FromArgb(255, 255, 128), ForeColor = Color.Red }, Panel01, "", 728, 50, 180, 160, 16F);
            raady = Zet(new Label { BackColor = Color.FromArgb(255, 255, 128), ForeColor = Color.Blue }, Panel01, "", 728, 215, 180, 80, 14F, false);

            // the field to fill in (lb101 to lb200) and the field to click (lb1 to lb100), with their headers
            Panel1a = Zet(new Panel { BorderStyle = BorderStyle.FixedSingle }, Panel01, "", 5, 50, 356, 356);
            Panel1b = Zet(new Panel { BorderStyle = BorderStyle.FixedSingle }, Panel01, "", 366, 50, 356, 356);
            vraagteken = Zet(new PictureBox { Name = "vraagteken" }, Panel1a, "", 2, 2, 31, 31, 14F, false);
            for (int i = 1; i <= 10; i++)
            {
                foreach (Panel veld in new[] { Panel1a, Panel1b })
                {
                    Zet(new Label(), veld, i.ToString(), 34 + 32 * (i - 1), 2, 31, 31, 12F);
                    Zet(new Label(), veld, i.ToString(), 2, 34 + 32 * (i - 1), 31, 31, 12F);
                }
            }
            lb1 = Vak(Panel1b, 1); lb2 = Vak(Panel1b, 2); lb3 = Vak(Panel1b, 3); lb4 = Vak(Panel1b, 4); lb5 = Vak(Panel1b, 5); lb6 = Vak(Panel1b, 6); lb7 = Vak(Panel1b, 7); lb8 = Vak(Panel1b, 8); lb9 = Vak(Panel1b, 9); lb10 = Vak(Panel1b, 10);
            lb11 = Vak(Panel1b, 11); lb12 = Vak(Panel1b, 12); lb13 = Vak(Panel1b, 13); lb14 = Vak(Panel1b, 14); lb15 = Vak(Panel1b, 15); lb16 = Vak(Panel1b, 16); lb17 = Vak(Panel1b, 17); lb18 = Vak(Panel1b, 18); lb19 = Vak(Panel1b, 19); lb20 = Vak(Panel1b, 20);
            lb21 = Vak(Panel1b, 21); lb22 = Vak(Panel1b, 22); lb23 = Vak(Panel1b, 23); lb24 = Vak(Panel1b, 24); lb25 = Vak(Panel1b, 25); lb26 = Vak(Panel1b, 26); lb27 = Vak(Panel1b, 27); lb28 = Vak(Panel1b, 28); lb29 = Vak(Panel1b, 29); lb30 = Vak(Panel1b, 30);
            lb31 = Vak(Panel1b, 31); lb32 = Vak(Panel1b, 32); lb33 = Vak(Panel1b, 33); lb34 = Vak(Panel1b, 34); lb35 = Vak(Panel1b, 35); lb36 = Vak(Panel1b, 36); lb37 = Vak(Panel1b, 37); lb38 = Vak(Panel1b, 38); lb39 = Vak(Panel1b, 39); lb40 = Vak(Panel1b, 40);
            lb41 = Vak(Panel1b, 41); lb42 = Vak(Panel1b, 42); lb43 = Vak(Panel1b, 43); lb44 = Vak(Panel1b, 44); lb45 = Vak(Panel1b, 45); lb46 = Vak(Panel1b, 46); lb47 = Vak(Panel1b, 47); lb48 = Vak(Panel1b, 48); lb49 = Vak(Panel1b, 49); lb50 = Vak(Panel1b, 50);
            lb51 = Vak(Panel1b, 51); lb52 = Vak(Panel1b, 52); lb53 = Vak(Panel1b, 53); lb54 = Vak(Panel1b, 54); lb55 = Vak(Panel1b, 55); lb56 = Vak(Panel1b, 56); lb57 = Vak(Panel1b, 57); lb58 = Vak(Panel1b, 58); lb59 = Vak(Panel1b, 59); lb60 = Vak(Panel1b, 60);
            lb61 = Vak(Panel1b, 61); lb62 = Vak(Panel1b, 62); lb63 = Vak(Panel1b, 63); lb64 = Vak(Panel1b, 64); lb65 = Vak(Panel1b, 65); lb66 = Vak(Panel1b, 66); lb67 = Vak(Panel1b, 67); lb68 = Vak(Panel1b, 68); lb69 = Vak(Panel1b, 69); lb70 = Vak(Panel1b, 70);
            lb71 = Vak(Panel1b, 71); lb72 = Vak(Panel1b, 72); lb73 = Vak(Panel1b, 73); lb74 = Vak(Panel1b, 74); lb75 = Vak(Panel1b, 75); lb76 = Vak(Panel1b, 76); lb77 = Vak(Panel1b, 77); lb78 = Vak(Panel1b, 78); lb79 = Vak(Panel1b, 79); lb80 = Vak(Panel1b, 80);
            lb81 = Vak(Panel1b, 81); lb82 = Vak(Panel1b, 82); lb83 = Vak(Panel1b, 83); lb84 = Vak(Panel1b, 84); lb85 = Vak(Panel1b, 85); lb86 = Vak(Panel1b, 86); lb87 = Vak(Panel1b, 87); lb88 = Vak(Panel1b, 88); lb89 = Vak(Panel1b, 89); lb90 = Vak(Panel1b, 90);
            lb91 = Vak(Panel1b, 91); lb92 = Vak(Panel1b, 92); lb93 = Vak(Panel1b, 93); lb94 = Vak(Panel1b, 94); lb95 = Vak(Panel1b, 95); lb96 = Vak(Panel1b, 96); lb97 = Vak(Panel1b, 97); lb98 = Vak(Panel1b, 98); lb99 = Vak(Panel1b, 99); lb100 = Vak(Panel1b, 100);
            lb101 = Vak(Panel1a, 101); lb102 = Vak(Panel1a, 102); lb103 = Vak(Panel1a, 103); lb104 = Vak(Panel1a, 104); lb105 = Vak(Panel1a, 105); lb106 = Vak(Panel1a, 106); lb107 = Vak(Panel1a, 107); lb108 = Vak(Panel1a, 108); lb109 = Vak(Panel1a, 109); lb110 = Vak(Panel1a, 110);
            lb111 = Vak(Panel1a, 111); lb112 = Vak(Panel1a, 112); lb113 = Vak(Panel1a, 113); lb114 = Vak(Panel1a, 114); lb115 = Vak(Panel1a, 115); lb116 = Vak(Panel1a, 116); lb117 = Vak(Panel1a, 117); lb118 = Vak(Panel1a, 118); lb119 = Vak(Panel1a, 119); lb120 = Vak(Panel1a, 120);
            lb121 = Vak(Panel1a, 121); lb122 = Vak(Panel1a, 122); lb123 = Vak(Panel1a, 123); lb124 = Vak(Panel1a, 124); lb125 = Vak(Panel1a, 125); lb126 = Vak(Panel1a, 126); lb127 = Vak(Panel1a, 127); lb128 = Vak(Panel1a, 128); lb129 = Vak(Panel1a, 129); lb130 = Vak(Panel1a, 130);
            lb131 = Vak(Panel1a, 131); lb132 = Vak(Panel1a, 132); lb133 = Vak(Panel1a, 133); lb134 = Vak(Panel1a, 134); lb135 = Vak(Panel1a, 135); lb136 = Vak(Panel1a, 136); lb137 = Vak(Panel1a, 137); lb138 = Vak(Panel1a, 138); lb139 = Vak(Panel1a, 139); lb140 = Vak(Panel1a, 140);
            lb141 = Vak(Panel1a, 141); lb142 = Vak(Panel1a, 142); lb143 = Vak(Panel1a, 143); lb144 = Vak(Panel1a, 144); lb145 = Vak(Panel1a, 145); lb146 = Vak(Panel1a, 146); lb147 = Vak(Panel1a, 147); lb148 = Vak(Panel1a, 148); lb149 = Vak(Panel1a, 149); lb150 = Vak(Panel1a, 150);
            lb151 = Vak(Panel1a, 151); lb152 = Vak(Panel1a, 152); lb153 = Vak(Panel1a, 153); lb154 = Vak(Panel1a, 154); lb155 = Vak(Panel1a, 155); lb156 = Vak(Panel1a, 156); lb157 = Vak(Panel1a, 157); lb158 = Vak(Panel1a, 158); lb159 = Vak(Panel1a, 159); lb160 = Vak(Panel1a, 160);
            lb161 = Vak(Panel1a, 161); lb162 = Vak(Panel1a, 162); lb163 = Vak(Panel1a, 163); lb164 = Vak(Panel1a, 164); lb165 = Vak(Panel1a, 165); lb166 = Vak(Panel1a, 166); lb167 = Vak(Panel1a, 167); lb168 = Vak(Panel1a, 168); lb169 = Vak(Panel1a, 169); lb170 = Vak(Panel1a, 170);
            lb171 = Vak(Panel1a, 171); lb172 = Vak(Panel1a, 172); lb173 = Vak(Panel1a, 173); lb174 = Vak(Panel1a, 174); lb175 = Vak(Panel1a, 175); lb176 = Vak(Panel1a, 176); lb177 = Vak(Panel1a, 177); lb178 = Vak(Panel1a, 178); lb179 = Vak(Panel1a, 179); lb180 = Vak(Panel1a, 180);
            lb181 = Vak(Panel1a, 181); lb182 = Vak(Panel1a, 182); lb183 = Vak(Panel1a, 183); lb184 = Vak(Panel1a, 184); lb185 = Vak(Panel1a, 185); lb186 = Vak(Panel1a, 186); lb187 = Vak(Panel1a, 187); lb188 = Vak(Panel1a, 188); lb189 = Vak(Panel1a, 189); lb190 = Vak(Panel1a, 190);
            lb191 = Vak(Panel1a, 191); lb192 = Vak(Panel1a, 192); lb193 = Vak(Panel1a, 193); lb194 = Vak(Panel1a, 194); lb195 = Vak(Panel1a, 195); lb196 = Vak(Panel1a, 196); lb197 = Vak(Panel1a, 197); lb198 = Vak(Panel1a, 198); lb199 = Vak(Panel1a, 199); lb200 = Vak(Panel1a, 200);
            Panel1b1 = Zet(new Panel(), Panel01, "", 5, 412, 183, 36, 14F, false);
            Panel1b2 = Zet(new Panel(), Panel01, "", 5, 450, 183, 36, 14F, false);
            Panel1b3 = Zet(new Panel(), Panel01, "", 5, 488, 183, 36, 14F, false);
            Panel1b4 = Zet(new Panel(), Panel01, "", 5, 526, 183, 36, 14F, false);
            deeltal1 = Zet(new Label(), Panel1b1, "", 2, 2, 45, 32, 16F);
            door1 = Zet(new Label(), Panel1b1, ":", 47, 2, 20, 32, 16F);
            deler1 = Zet(new Label(), Panel1b1, "", 67, 2, 45, 32, 16F);
            is1 = Zet(new Label(), Panel1b1, "=", 112, 2, 25, 32, 16F);
            quot1 = Zet(new Label(), Panel1b1, "", 137, 2, 44, 32, 16F);
            deeltal2 = Zet(new Label(), Panel1b2, "", 2, 2, 45, 32, 16F);
            door2 = Zet(new Label(), Panel1b2, ":", 47, 2, 20, 32, 16F);
            deler2 = Zet(new Label(), Panel1b2, "", 67, 2, 45, 32, 16F);
            is2 = Zet(new Label(), Panel1b2, "=", 112, 2, 25, 32, 16F);
            quot2 = Zet(new Label(), Panel1b2, "", 137, 2, 44, 32, 16F);
            deeltal3 = Zet(new Label(), Panel1b3, "", 2, 2, 45, 32, 16F);
            door3 = Zet(new Label(), Panel1b3, ":", 47, 2, 20, 32, 16F);
            deler3 = Zet(new Label(), Panel1b3, "", 67, 2, 45, 32, 16F);
            is3 = Zet(new Label(), Panel1b3, "=", 112, 2, 25, 32, 16F);
            quot3 = Zet(new Label(), Panel1b3, "", 137, 2, 44, 32, 16F);
            deeltal4 = Zet(new Label(), Panel1b4, "", 2, 2, 45, 32, 16F);
            door4 = Zet(new Label(), Panel1b4, ":", 47, 2, 20, 32, 16F);
            deler4 = Zet(new Label(), Panel1b4, "", 67, 2, 45, 32, 16F);
            is4 = Zet(new Label(), Panel1b4, "=", 112, 2, 25, 32, 16F);
            quot4 = Zet(new Label(), Panel1b4, "", 137, 2, 44, 32, 16F);

            Panel1a1 = Zet(new Panel(), Panel01, "", 230, 420, 54, 54);
            Som1 = Zet(new Label { BackColor = Color.FromArgb(192, 255, 192), ForeColor = Color.Red }, Panel1a1, "", 2, 2, 26, 50, 21.75F);
            Som2 = Zet(new Label { BackColor = Color.FromArgb(192, 255, 192), ForeColor = Color.Red }, Panel1a1, "", 26, 2, 26, 50, 21.75F);
            Panel1a2 = Zet(new Panel(), Panel01, "", 220, 420, 76, 54, 14F, false);
            Hon1 = Zet(new Label { BackColor = Color.FromArgb(192, 255, 192), ForeColor = Color.Red }, Panel1a2, "", 2, 2, 24, 50, 21.75F);
            Hon2 = Zet(new Label { BackColor = Color.FromArgb(192, 255, 192), ForeColor = Color.Red }, Panel1a2, "", 26, 2, 24, 50, 21.75F);
            Hon3 = Zet(new Label { BackColor = Color.FromArgb(192, 255, 192), ForeColor = Color.Red }, Panel1a2, "", 50, 2, 24, 50, 21.75F);
            fout1 = Zet(new PictureBox { Name = "fout1", BackColor = Color.Red }, Panel01, "", 334, 429, 36, 36, 14F, false);
            pic0 = Zet(new PictureBox { Name = "pic0", BackColor = Color.Orange }, Panel01, "", 320, 415, 64, 64, 14F, false);
            goed2 = Zet(new PictureBox { Name = "goed2", BackColor = Color.LimeGreen }, Panel01, "", 320, 415, 64, 64, 14F, false);
            goed1 = Zet(new PictureBox { Name = "goed1", BackColor = Color.LightGreen }, Panel01, "", 320, 415, 64, 64, 14F, false);
            zon = Zet(new PictureBox { Name = "zon", BackColor = Color.Yellow }, Panel01, "", 320, 415, 64, 64, 14F, false);
            btHulp = Zet(new Button { BackColor = Color.SandyBrown }, Panel01, "Hulp", 420, 430, 110, 40);

            // counters, stop, sound, author and website buttons
            punten = Zet(new Panel(), this, "", 5, 630, 850, 41);
            Zet(new Label { BackColor = Color.FromArgb(192, 255, 255), ForeColor = Color.Green }, punten, "G o e d :", 2, 2, 123, 34, 20.25F);
            lbGoed = Zet(new Label { BackColor = Color.FromArgb(192, 255, 255), ForeColor = Color.Green }, punten, "0", 126, 2, 64, 34, 20.25F);
            Zet(new Label { BackColor = Color.FromArgb(192, 255, 255), ForeColor = Color.Red }, punten, "F o u t :", 252, 2, 112, 34, 20.25F);
            lbFout = Zet(new Label { BackColor = Color.FromArgb(192, 255, 255), ForeColor = Color.Red }, punten, "0", 365, 2, 73, 34, 20.25F);
            Zet(new Label { BackColor = Color.FromArgb(192, 255, 255), ForeColor = Color.Blue }, punten, "T o t a a l :", 505, 2, 148, 34, 20.25F);
            lbTot = Zet(new Label { BackColor = Color.FromArgb(192, 255, 255), ForeColor = Color.Blue }, punten, "0", 654, 2, 67, 34, 20.25F);
            Zet(new Label { BackColor = Color.FromArgb(192, 255, 255), ForeColor = Color.Blue }, punten, "op", 723, 2, 47, 34, 20.25F);
            lbOp = Zet(new Label { BackColor = Color.FromArgb(192, 255, 255), ForeColor = Color.Blue }, punten, "0", 771, 2, 69, 34, 20.25F);
            lbTel1 = Zet(new Label(), punten, "0", 0, 9, 15, 16, 8F, false);
            lbTel2 = Zet(new Label(), punten, "0", 0, 9, 15, 16, 8F, false);
            lbTel3 = Zet(new Label(), punten, "0", 0, 9, 15, 16, 8F, false);
            lbTel4 = Zet(new Label(), punten, "0", 0, 9, 15, 16, 8F, false);
            btStop = Zet(new Button { BackColor = Color.SandyBrown }, this, "Stoppen", 870, 630, 120, 42, 18F);
            btStop.Click += btStop_Click;
            uit = Zet(new Label { BackColor = Color.FromArgb(192, 192, 255), ForeColor = Color.Red }, this, "X", 502, 3, 24, 24, 14.25F, false);
            aan = Zet(new PictureBox { Name = "aan", BackColor = Color.LimeGreen }, this, "", 502, 3, 24, 24);
            btUit = Zet(new Button { BackColor = Color.FromArgb(0, 0, 192), ForeColor = Color.White }, this, "Geluid  uit", 400, 0, 100, 29, 11.25F, false);
            btAan = Zet(new Button { BackColor = Color.FromArgb(0, 0, 192), ForeColor = Color.White }, this, "Geluid aan", 400, 0, 100, 29, 11.25F);
            btUit.Click += btUit_Click;
            btAan.Click += btAan_Click;
            audio = new AxWMPLib.AxWindowsMediaPlayer();
            ((System.ComponentModel.ISupportInitialize)audio).BeginInit();
            Zet(audio, this, "", 0, 25, 1, 1);
            ((System.ComponentModel.ISupportInitialize)audio).EndInit();
            auteur1 = Zet(new Label { BackColor = Color.FromArgb(0, 0, 192), ForeColor = Color.White }, this, "\u00a9", 860, 2, 24, 24, 14.25F);
            webstek = Zet(new Label { BackColor = Color.FromArgb(0, 0, 192), ForeColor = Color.White, Cursor = Cursors.Hand }, this, "Webstek", 885, 2, 100, 24, 12F);
            webstek.Click += webstek_Click;
            goedx = Zet(new PictureBox { Name = "goedx" }, this, "", 895, 639, 10, 10, 14F, false);
            foutx = Zet(new PictureBox { Name = "foutx" }, this, "", 925, 639, 10, 10, 14F, false);
            Controls.Add(MenuStrip1);
            MainMenuStrip = MenuStrip1;

            ClientSize = new Size(1000, 680);
            MaximizeBox = false;
            Name = "deeltallenveld_2";
            StartPosition = FormStartPosition.CenterScreen;
            Text = "Deeltallenveld-2";
            ResumeLayout(false);
            PerformLayout();
        }
    }
}
