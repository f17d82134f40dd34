using System.ComponentModel;
using System.Diagnostics;
using System.Windows.Forms;
using AxWMPLib;
using Microsoft.VisualBasic.CompilerServices;

namespace Productenveld_2
{
    [DesignerGenerated()]
    public partial class productenveld_2 : Form
    {
        /// <summary>
        /// Holds the form's components that need disposing, such as the timers. It stays null until
        /// something assigns it, so any disposal code must check for null first.
        /// </summary>
        private IContainer components;

        /// <summary>
        /// Each control is an auto-property. It stays null until the form's initialization code
        /// assigns it, so handlers that run earlier must not touch it. The properties are virtual,
        /// so a subclass can override any of them; renaming one means updating every place that
        /// sets or reads it.
        /// </summary>
        internal virtual MenuStrip MenuStrip1 { get; set; }
        internal virtual Button btStop { get; set; }
        internal virtual PictureBox goedx { get; set; }
        internal virtual PictureBox foutx { get; set; }
        internal virtual ToolStripMenuItem mn0 { get; set; }
        internal virtual ToolStripMenuItem mn1 { get; set; }
        internal virtual ToolStripMenuItem mn2 { get; set; }
        internal virtual ToolStripMenuItem mn3 { get; set; }
        internal virtual ToolStripMenuItem mn4 { get; set; }
        internal virtual ToolStripMenuItem mnStop { get; set; }
        internal virtual ToolStripMenuItem mnInfo { get; set; }
        internal virtual ToolStripMenuItem mnAuteur { get; set; }
        internal virtual ToolStripMenuItem mnWebstek { get; set; }
        /// <summary>
        /// This resolves to System.Windows.Forms.Timer, the only Timer among the imported
        /// namespaces. It ticks on the UI thread, so its handler can update labels and panels
        /// directly. A tick is not raised while that thread is busy, so long work in a handler
        /// delays the next tick.
        /// </summary>
        internal virtual Timer Timer100 { get; set; }
        /// <summary>
        /// Same kind of timer as Timer100. Keep each handler short, because all three timers share
        /// the UI thread with input handling.
        /// </summary>
        internal virtual Timer Timer1200 { get; set; }
        internal virtual Label auteur1 { get; set; }
        internal virtual Label webstek { get; set; }
        /// <summary>
        /// This is an ActiveX host, so the Windows Media Player control must be registered on the
        /// machine or the form fails to load. Call it only from the UI thread.
        /// </summary>
        internal virtual AxWindowsMediaPlayer audio { get; set; }
        internal virtual Label uit { get; set; }
        internal virtual PictureBox aan { get; set; }
        internal virtual Button btUit { get; set; }
        internal virtual Button btAan { get; set; }
        internal virtual ToolStripMenuItem Rapport { get; set; }
        /// <summary>
        /// This is a System.Diagnostics.Process component. Its StartInfo must be set before Start
        /// is called, and a failed start throws rather than returning false silently.
        /// </summary>
        internal virtual Process ProcessRapport { get; set; }
        internal virtual Panel punten { get; set; }
        internal virtual Label lbTel8 { get; set; }
        internal virtual Label lbTel { get; set; }
        internal virtual Label lbTel5 { get; set; }
        internal virtual Label lbTel6 { get; set; }
        internal virtual Label lbTel7 { get; set; }
        internal virtual Label lbTel4 { get; set; }
        internal virtual Label Label54 { get; set; }
        internal virtual Label lbOp { get; set; }
        internal virtual Label lbTel1 { get; set; }
        internal virtual Label Label52 { get; set; }
        internal virtual Label lbTel2 { get; set; }
        internal virtual Label lbTel3 { get; set; }
        internal virtual Label Label55 { get; set; }
        internal virtual Label lbTot { get; set; }
        internal virtual Label lbGoed { get; set; }
        internal virtual Label Label53 { get; set; }
        internal virtual Label lbFout { get; set; }
        internal virtual Panel Panel1 { get; set; }
        internal virtual Panel Panel2 { get; set; }
        internal virtual Panel Panel1b { get; set; }
        internal virtual Label Label1 { get; set; }
        internal virtual Label Label2 { get; set; }
        internal virtual Label Label3 { get; set; }
        internal virtual Label Label4 { get; set; }
        internal virtual Label Label5 { get; set; }
        internal virtual Label Label6 { get; set; }
        internal virtual Label Label7 { get; set; }
        internal virtual Label Label8 { get; set; }
        internal virtual Label Label9 { get; set; }
        internal virtual Label Label10 { get; set; }
        internal virtual Label Label11 { get; set; }
        internal virtual Label Label12 { get; set; }
        internal virtual Label Label13 { get; set; }
        internal virtual Label Label14 { get; set; }
        internal virtual Label Label15 { get; set; }
        internal virtual Label Label16 { get; set; }
        internal virtual Label Label17 { get; set; }
        internal virtual Label Label18 { get; set; }
        internal virtual Label Label19 { get; set; }
        internal virtual Label Label20 { get; set; }
        internal virtual Label Label21 { get; set; }
        /// <summary>
        /// The lb labels are declared out of numeric order: lb140 comes before lb200 and lb40
        /// before lb100. Declaration order carries no meaning, so never rely on it to walk the
        /// grid.
        /// </summary>
        internal virtual Label lb140 { get; set; }
        internal virtual Label lb200 { get; set; }
        internal virtual Label lb199 { get; set; }
        internal virtual Label lb198 { get; set; }
        internal virtual Label lb197 { get; set; }
        internal virtual Label lb196 { get; set; }
        internal virtual Label lb195 { get; set; }
        internal virtual Label lb194 { get; set; }
        internal virtual Label lb193 { get; set; }
        internal virtual Label lb192 { get; set; }
        internal virtual Label lb191 { get; set; }
        internal virtual Label lb190 { get; set; }
        internal virtual Label lb189 { get; set; }
        internal virtual Label lb188 { get; set; }
        internal virtual Label lb187 { get; set; }
        internal virtual Label lb186 { get; set; }
        internal virtual Label lb185 { get; set; }
        /// <summary>
        /// If any code builds these names from numbers and looks the controls up by name, a rename
        /// here breaks that lookup at run time, not at compile time.
        /// </summary>
        internal virtual Label lb184 { get; set; }
        internal virtual Label lb183 { get; set; }
        internal virtual Label lb182 { get; set; }
        internal virtual Label lb181 { get; set; }
        internal virtual Label lb180 { get; set; }
        internal virtual Label lb179 { get; set; }
        internal virtual Label lb178 { get; set; }
        internal virtual Label lb177 { get; set; }
        internal virtual Label lb176 { get; set; }
        internal virtual Label lb175 { get; set; }
        internal virtual Label lb174 { get; set; }
        internal virtual Label lb173 { get; set; }
        internal virtual Label lb172 { get; set; }
        internal virtual Label lb171 { get; set; }
        internal virtual Label lb170 { get; set; }
        internal virtual Label lb169 { get; set; }
        internal virtual Label lb168 { get; set; }
        internal virtual Label lb167 { get; set; }
        internal virtual Label lb166 { get; set; }
        internal virtual Label lb165 { get; set; }
        internal virtual Label lb164 { get; set; }
        /// <summary>
        /// The exercise rows 1 to 4 each repeat the same pattern of controls: factor a, keer,
        /// factor b, is and product. A new row must follow that same pattern so that code handling
        /// the rows alike keeps working.
        /// </summary>
        /// <summary>
        /// The Klik0 to Klik9 and KlikX labels each exist as a separate property. Adding or
        /// removing one means updating every place that refers to the set.
        /// </summary>
        internal virtual Label Klik0 { get; set; }
        internal virtual Label Klik3 { get; set; }
        internal virtual Label Klik9 { get; set; }
        internal virtual Label Klik4 { get; set; }
        internal virtual Label Klik5 { get; set; }
        internal virtual Label Klik7 { get; set; }
        internal virtual Label Klik6 { get; set; }
        internal virtual PictureBox vraagteken { get; set; }
        internal virtual Panel webpanel { get; set; }
        internal virtual Button btCyronoStop { get; set; }
        internal virtual TextBox tbCyrono { get; set; }
        /// <summary>
        /// The WebBrowser control runs on the UI thread and must stay on it; access from another
        /// thread throws.
        /// </summary>
        internal virtual WebBrowser Cyrono { get; set; }
        internal virtual Panel evaluatiepanel { get; set; }
        internal virtual PictureBox picBlij { get; set; }
        internal virtual PictureBox picFier { get; set; }
        internal virtual PictureBox picSip { get; set; }
        internal virtual PictureBox PictureBox1 { get; set; }
        internal virtual Label lbEv1 { get; set; }
        internal virtual Label lbEv2 { get; set; }
        internal virtual Label lbEv3 { get; set; }
        internal virtual Panel naampanel { get; set; }
        internal virtual Label tijd { get; set; }
        internal virtual Label tempo { get; set; }
        internal virtual Label Label22 { get; set; }
        internal virtual Panel Panelx { get; set; }
        internal virtual Button btOK { get; set; }
        internal virtual Button btSluit { get; set; }
        internal virtual Label Raad { get; set; }
        internal virtual Label Naam1 { get; set; }
        internal virtual Label Naam4 { get; set; }
        internal virtual Label Naam0 { get; set; }
        internal virtual TextBox tbNaam { get; set; }
        internal virtual Label Label23 { get; set; }
        internal virtual Label Naam3 { get; set; }
        internal virtual TextBox tbFam { get; set; }
        internal virtual Label Naam5 { get; set; }
        internal virtual Label Naam2 { get; set; }
        internal virtual Panel Panely { get; set; }
        internal virtual PictureBox pic { get; set; }
        internal virtual Label voldoende { get; set; }
        internal virtual Panel auteurspanel { get; set; }
        internal virtual Panel infopanel { get; set; }
        internal virtual Button btSluiten { get; set; }
        internal virtual Label lbInfo1 { get; set; }
        internal virtual Label lbInfo3 { get; set; }
        internal virtual Label lbInfo2 { get; set; }
        internal virtual Label lbInfo4 { get; set; }
        internal virtual Panel Panel1a { get; set; }
        internal virtual PictureBox zon { get; set; }
        /// <summary>
        /// The Op1 to Op10 and Zij1 to Zij10 labels are declared from 10 down to 1. As with the
        /// grid labels, this order has no meaning.
        /// </summary>
        internal virtual Label Op10 { get; set; }
        internal virtual Label Op9 { get; set; }
        internal virtual Label Op8 { get; set; }
        internal virtual Label Op7 { get; set; }
        internal virtual Label Op6 { get; set; }
        internal virtual Label Op5 { get; set; }
        internal virtual Label Op4 { get; set; }
        internal virtual Label Op3 { get; set; }
        internal virtual Label Op2 { get; set; }
        internal virtual Label Op1 { get; set; }
        internal virtual Label Zij10 { get; set; }
        internal virtual Label Zij9 { get; set; }
        internal virtual Label Zij8 { get; set; }
        internal virtual Label Zij7 { get; set; }
        internal virtual Label Zij6 { get; set; }
        internal virtual Label Zij5 { get; set; }
        internal virtual Label Zij4 { get; set; }
        internal virtual Label Zij3 { get; set; }
        internal virtual Label Zij2 { get; set; }
        internal virtual Label Zij1 { get; set; }
        internal virtual Label Label150 { get; set; }
        internal virtual Label lb40 { get; set; }
        internal virtual Label lb100 { get; set; }
        internal virtual Label lb99 { get; set; }
        internal virtual Label lb98 { get; set; }
        internal virtual Label lb97 { get; set; }
        internal virtual Label lb96 { get; set; }
        internal virtual Label lb95 { get; set; }
        internal virtual Label lb94 { get; set; }
        internal virtual Label lb93 { get; set; }
        internal virtual Label lb92 { get; set; }
        internal virtual Label lb91 { get; set; }
        internal virtual Label lb90 { get; set; }
        internal virtual Label lb89 { get; set; }
        internal virtual Label lb88 { get; set; }
        internal virtual Label lb87 { get; set; }
        internal virtual Label lb86 { get; set; }
        internal virtual Label lb85 { get; set; }
        internal virtual Label lb84 { get; set; }
        internal virtual Label lb83 { get; set; }
        internal virtual Label lb82 { get; set; }
        /// <summary>
        /// This third timer is declared last, apart from the other two. Its position makes no
        /// difference to how it behaves.
        /// </summary>
    

        // The fields behind the properties that wire a handler.
        private Label _lb81;
        private Label _lb80;
        private Label _lb79;
        private Label _lb78;
        private Label _lb77;
        private Label _lb76;
        private Label _lb75;
        private Label _lb74;
        private Label _lb73;
        private Label _lb72;
        private Label _lb71;
        private Label _lb70;
        private Label _lb69;
        private Label _lb68;
        private Label _lb67;
        private Label _lb66;
        private Label _lb65;
        private Label _lb64;
        private Label _lb63;
        private Label _lb62;
        private Label _lb61;
        private Label _lb60;
        private Label _lb59;
        private Label _lb58;
        private Label _lb57;
        private Label _lb56;
        private Label _lb55;
        private Label _lb54;
        private Label _lb53;
        private Label _lb52;
        private Label _lb51;
        private Label _lb50;
        private Label _lb49;
        private Label _lb48;
        private Label _lb47;
        private Label _lb46;
        private Label _lb45;
        private Label _lb44;
        private Label _lb43;
        private Label _lb42;
        private Label _lb41;
        private Label _lb39;
        private Label _lb38;
        private Label _lb37;
        private Label _lb36;
        private Label _lb35;
        private Label _lb34;
        private Label _lb33;
        private Label _lb32;
        private Label _lb31;
        private Label _lb30;
        private Label _lb29;
        private Label _lb28;
        private Label _lb27;
        private Label _lb26;
        private Label _lb25;
        private Label _lb24;
        private Label _lb23;
        private Label _lb22;
        private Label _lb21;
        private Label _lb20;
        private Label _lb19;
        private Label _lb18;
        private Label _lb17;
        private Label _lb16;
        private Label _lb15;
        private Label _lb14;
        private Label _lb13;
        private Label _lb12;
        private Label _lb11;
        private Label _lb10;
        private Label _lb9;
        private Label _lb8;
        private Label _lb7;
        private Label _lb6;
        private Label _lb5;
        private Label _lb4;
        private Label _lb3;
        private Label _lb2;
        private Label _lb1;
        private Timer _Timer2400;
        private Label _lb163;
        private Label _lb162;
        private Label _lb161;
        private Label _lb160;
        private Label _lb159;
        private Label _lb158;
        private Label _lb157;
        private Label _lb156;
        private Label _lb155;
        private Label _lb154;
        private Label _lb153;
        private Label _lb152;
        private Label _lb151;
        private Label _lb150;
        private Label _lb149;
        private Label _lb148;
        private Label _lb147;
        private Label _lb146;
        private Label _lb145;
        private Label _lb144;
        private Label _lb143;
        private Label _lb142;
        private Label _lb141;
        private Label _lb139;
        private Label _lb138;
        private Label _lb137;
        private Label _lb136;
        private Label _lb135;
        private Label _lb134;
        private Label _lb133;
        private Label _lb132;
        private Label _lb131;
        private Label _lb130;
        private Label _lb129;
        private Label _lb128;
        private Label _lb127;
        private Label _lb126;
        private Label _lb125;
        private Label _lb124;
        private Label _lb123;
        private Label _lb122;
        private Label _lb121;
        private Label _lb120;
        private Label _lb119;
        private Label _lb118;
        private Label _lb117;
        private Label _lb116;
        private Label _lb115;
        private Label _lb114;
        private Label _lb113;
        private Label _lb112;
        private Label _lb111;
        private Label _lb110;
        private Label _lb109;
        private Label _lb108;
        private Label _lb107;
        private Label _lb106;
        private Label _lb105;
        private Label _lb104;
        private Label _lb103;
        private Label _lb102;
        private Label _lb101;
        private Label _raady;
        private Panel _Panel1b4;
        private Label _keer4;
        private Label _fact4a;
        private Label _fact4b;
        private Label _is4;
        private Label _prod4;
        private Panel _Panel1b3;
        private Label _keer3;
        private Label _fact3b;
        private Label _fact3a;
        private Label _is3;
        private Label _prod3;
        private Panel _Panel1b2;
        private Label _fact2b;
        private Label _keer2;
        private Label _is2;
        private Label _prod2;
        private Label _fact2a;
        private Panel _Panel1b1;
        private Label _keer1;
        private Label _is1;
        private Label _prod1;
        private Label _fact1b;
        private Label _fact1a;
        private PictureBox _pic0;
        private Button _btHulp;
        private Panel _Panel1a1;
        private Label _Som2;
        private Label _Som1;
        private Panel _Panel1a2;
        private Label _Hon3;
        private Label _Hon2;
        private Label _Hon1;
        private Label _titel;
        private Label _raad4;
        private Label _raad3;
        private Label _raad1;
        private Label _raad2;
        private Label _raadx;
        private Label _raad0;
        private Label _lbKlik;
        private PictureBox _goed2;
        private PictureBox _goed1;
        private PictureBox _fout1;
        private Panel _Klik;
        private Label _KlikX;
        private Label _Klik8;
        private Label _Klik1;
        private Label _Klik2;
    

        public productenveld_2()
        {
            InitializeComponent();
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(productenveld_2));
            this.MenuStrip1 = new System.Windows.Forms.MenuStrip();
            this.mn0 = new System.Windows.Forms.ToolStripMenuItem();
            this.mn1 = new System.Windows.Forms.ToolStripMenuItem();
            this.mn2 = new System.Windows.Forms.ToolStripMenuItem();
            this.mn3 = new System.Windows.Forms.ToolStripMenuItem();
            this.mn4 = new System.Windows.Forms.ToolStripMenuItem();
            this.mnStop = new System.Windows.Forms.ToolStripMenuItem();
            this.mnInfo = new System.Windows.Forms.ToolStripMenuItem();
            this.mnAuteur = new System.Windows.Forms.ToolStripMenuItem();
            this.Rapport = new System.Windows.Forms.ToolStripMenuItem();
            this.mnWebstek = new System.Windows.Forms.ToolStripMenuItem();
            this.btStop = new System.Windows.Forms.Button();
            this.goedx = new System.Windows.Forms.PictureBox();
            this.foutx = new System.Windows.Forms.PictureBox();
            this.Timer100 = new System.Windows.Forms.Timer(this.components);
            this.Timer1200 = new System.Windows.Forms.Timer(this.components);
            this.auteur1 = new System.Windows.Forms.Label();
            this.webstek = new System.Windows.Forms.Label();
            this.uit = new System.Windows.Forms.Label();
            this.aan = new System.Windows.Forms.PictureBox();
            this.btUit = new System.Windows.Forms.Button();
            this.btAan = new System.Windows.Forms.Button();
            this.audio = new AxWMPLib.AxWindowsMediaPlayer();
            this.ProcessRapport = new System.Diagnostics.Process();
            this.punten = new System.Windows.Forms.Panel();
            this.lbTel8 = new System.Windows.Forms.Label();
            this.lbTel = new System.Windows.Forms.Label();
            this.lbTel5 = new System.Windows.Forms.Label();
            this.lbTel6 = new System.Windows.Forms.Label();
            this.lbTel7 = new System.Windows.Forms.Label();
            this.lbTel4 = new System.Windows.Forms.Label();
            this.Label54 = new System.Windows.Forms.Label();
            this.lbOp = new System.Windows.Forms.Label();
            this.lbTel1 = new System.Windows.Forms.Label();
            this.Label52 = new System.Windows.Forms.Label();
            this.lbTel2 = new System.Windows.Forms.Label();
            this.lbTel3 = new System.Windows.Forms.Label();
            this.Label55 = new System.Windows.Forms.Label();
            this.lbTot = new System.Windows.Forms.Label();
            this.lbGoed = new System.Windows.Forms.Label();
            this.Label53 = new System.Windows.Forms.Label();
            this.lbFout = new System.Windows.Forms.Label();
            this.Panel1 = new System.Windows.Forms.Panel();
            this.Panel2 = new System.Windows.Forms.Panel();
            this.Panel1b = new System.Windows.Forms.Panel();
            this.vraagteken = new System.Windows.Forms.PictureBox();
            this.Panel1a = new System.Windows.Forms.Panel();
            this.zon = new System.Windows.Forms.PictureBox();
            this.raady = new System.Windows.Forms.Label();
            this.Panel1b1 = new System.Windows.Forms.Panel();
            this.fact1a = new System.Windows.Forms.Label();
            this.keer1 = new System.Windows.Forms.Label();
            this.fact1b = new System.Windows.Forms.Label();
            this.is1 = new System.Windows.Forms.Label();
            this.prod1 = new System.Windows.Forms.Label();
            this.Panel1b2 = new System.Windows.Forms.Panel();
            this.fact2a = new System.Windows.Forms.Label();
            this.keer2 = new System.Windows.Forms.Label();
            this.fact2b = new System.Windows.Forms.Label();
            this.is2 = new System.Windows.Forms.Label();
            this.prod2 = new System.Windows.Forms.Label();
            this.Panel1b3 = new System.Windows.Forms.Panel();
            this.fact3a = new System.Windows.Forms.Label();
            this.keer3 = new System.Windows.Forms.Label();
            this.fact3b = new System.Windows.Forms.Label();
            this.is3 = new System.Windows.Forms.Label();
            this.prod3 = new System.Windows.Forms.Label();
            this.Panel1b4 = new System.Windows.Forms.Panel();
            this.fact4a = new System.Windows.Forms.Label();
            this.keer4 = new System.Windows.Forms.Label();
            this.fact4b = new System.Windows.Forms.Label();
            this.is4 = new System.Windows.Forms.Label();
            this.prod4 = new System.Windows.Forms.Label();
            this.pic0 = new System.Windows.Forms.PictureBox();
            this.btHulp = new System.Windows.Forms.Button();
            this.Panel1a1 = new System.Windows.Forms.Panel();
            this.Som2 = new System.Windows.Forms.Label();
            this.Som1 = new System.Windows.Forms.Label();
            this.Panel1a2 = new System.Windows.Forms.Panel();
            this.Hon3 = new System.Windows.Forms.Label();
            this.Hon2 = new System.Windows.Forms.Label();
            this.Hon1 = new System.Windows.Forms.Label();
            this.titel = new System.Windows.Forms.Label();
            this.raad4 = new System.Windows.Forms.Label();
            this.raad3 = new System.Windows.Forms.Label();
            this.raad1 = new System.Windows.Forms.Label();
            this.raad2 = new System.Windows.Forms.Label();
            this.raadx = new System.Windows.Forms.Label();
            this.raad0 = new System.Windows.Forms.Label();
            this.lbKlik = new System.Windows.Forms.Label();
            this.goed2 = new System.Windows.Forms.PictureBox();
            this.goed1 = new System.Windows.Forms.PictureBox();
            this.fout1 = new System.Windows.Forms.PictureBox();
            this.Klik = new System.Windows.Forms.Panel();
            this.KlikX = new System.Windows.Forms.Label();
            this.Klik8 = new System.Windows.Forms.Label();
            this.Klik1 = new System.Windows.Forms.Label();
            this.Klik2 = new System.Windows.Forms.Label();
            this.Klik0 = new System.Windows.Forms.Label();
            this.Klik3 = new System.Windows.Forms.Label();
            this.Klik9 = new System.Windows.Forms.Label();
            this.Klik4 = new System.Windows.Forms.Label();
            this.Klik5 = new System.Windows.Forms.Label();
            this.Klik7 = new System.Windows.Forms.Label();
            this.Klik6 = new System.Windows.Forms.Label();
            this.evaluatiepanel = new System.Windows.Forms.Panel();
            this.picBlij = new System.Windows.Forms.PictureBox();
            this.picFier = new System.Windows.Forms.PictureBox();
            this.picSip = new System.Windows.Forms.PictureBox();
            this.PictureBox1 = new System.Windows.Forms.PictureBox();
            this.lbEv1 = new System.Windows.Forms.Label();
            this.lbEv2 = new System.Windows.Forms.Label();
            this.lbEv3 = new System.Windows.Forms.Label();
            this.webpanel = new System.Windows.Forms.Panel();
            this.btCyronoStop = new System.Windows.Forms.Button();
            this.tbCyrono = new System.Windows.Forms.TextBox();
            this.Cyrono = new System.Windows.Forms.WebBrowser();
            this.naampanel = new System.Windows.Forms.Panel();
            this.tijd = new System.Windows.Forms.Label();
            this.tempo = new System.Windows.Forms.Label();
            this.Label22 = new System.Windows.Forms.Label();
            this.Panelx = new System.Windows.Forms.Panel();
            this.btOK = new System.Windows.Forms.Button();
            this.btSluit = new System.Windows.Forms.Button();
            this.Raad = new System.Windows.Forms.Label();
            this.Naam1 = new System.Windows.Forms.Label();
            this.Naam4 = new System.Windows.Forms.Label();
            this.Naam0 = new System.Windows.Forms.Label();
            this.tbNaam = new System.Windows.Forms.TextBox();
            this.Label23 = new System.Windows.Forms.Label();
            this.Naam3 = new System.Windows.Forms.Label();
            this.tbFam = new System.Windows.Forms.TextBox();
            this.Naam5 = new System.Windows.Forms.Label();
            this.Naam2 = new System.Windows.Forms.Label();
            this.Panely = new System.Windows.Forms.Panel();
            this.pic = new System.Windows.Forms.PictureBox();
            this.voldoende = new System.Windows.Forms.Label();
            this.auteurspanel = new System.Windows.Forms.Panel();
            this.infopanel = new System.Windows.Forms.Panel();
            this.btSluiten = new System.Windows.Forms.Button();
            this.lbInfo1 = new System.Windows.Forms.Label();
            this.lbInfo3 = new System.Windows.Forms.Label();
            this.lbInfo2 = new System.Windows.Forms.Label();
            this.lbInfo4 = new System.Windows.Forms.Label();
            this.Timer2400 = new System.Windows.Forms.Timer(this.components);
            this.MenuStrip1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.goedx)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.foutx)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.aan)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.audio)).BeginInit();
            this.punten.SuspendLayout();
            this.Panel1.SuspendLayout();
            this.Panel2.SuspendLayout();
            this.Panel1b.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.vraagteken)).BeginInit();
            this.Panel1a1.SuspendLayout();
            this.Panel1a2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.goed2)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.goed1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.fout1)).BeginInit();
            this.Klik.SuspendLayout();
            this.evaluatiepanel.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.picBlij)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.picFier)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.picSip)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.PictureBox1)).BeginInit();
            this.webpanel.SuspendLayout();
            this.naampanel.SuspendLayout();
            this.Panelx.SuspendLayout();
            this.Panely.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.pic)).BeginInit();
            this.auteurspanel.SuspendLayout();
            this.infopanel.SuspendLayout();
            this.SuspendLayout();
            this.MenuStrip1.BackColor = System.Drawing.SystemColors.GradientActiveCaption;
            this.MenuStrip1.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {this.mn0, this.mnInfo});
            this.MenuStrip1.Location = new System.Drawing.Point(0, 0);
            this.MenuStrip1.Name = "MenuStrip1";
            this.MenuStrip1.Size = new System.Drawing.Size(1000, 27);
            this.MenuStrip1.TabIndex = 0;
            this.MenuStrip1.Text = "MenuStrip1";
            this.mn0.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {this.mn1, this.mn2, this.mn3, this.mn4, this.mnStop});
            this.mn0.Font = new System.Drawing.Font("Tahoma", 12.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.mn0.Name = "mn0";
            this.mn0.Size = new System.Drawing.Size(59, 23);
            this.mn0.Text = "Menu";
            this.mn1.Font = new System.Drawing.Font("Tahoma", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.mn1.Name = "mn1";
            this.mn1.Size = new System.Drawing.Size(704, 22);
            this.mn1.Text = "  1.  Drie of vier gelijke producten vormen. De producten vormen door op de juiste cijfers te klikken.";
            this.mn2.Font = new System.Drawing.Font("Tahoma", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.mn2.Name = "mn2";
            this.mn2.Size = new System.Drawing.Size(704, 22);
            this.mn2.Text = "  2.  Gelijke producten op het honderdveld. In het juiste vakje klikken voor het gegeven product.";
            this.mn3.Font = new System.Drawing.Font("Tahoma", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.mn3.Name = "mn3";
            this.mn3.Size = new System.Drawing.Size(704, 22);
            this.mn3.Text = "  3.  Moeilijke producten vormen. De producten vormen door op de juiste cijfers te klikken.";
            this.mn4.Font = new System.Drawing.Font("Tahoma", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.mn4.Name = "mn4";
            this.mn4.Size = new System.Drawing.Size(704, 22);
            this.mn4.Text = "  4.  Moeilijke producten op het honderdveld. In het juiste vakje klikken voor het gegeven product.";
            this.mnStop.Font = new System.Drawing.Font("Tahoma", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.mnStop.Name = "mnStop";
            this.mnStop.Size = new System.Drawing.Size(704, 22);
            this.mnStop.Text = "       Stoppen";
            this.mnInfo.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {this.mnAuteur, this.Rapport, this.mnWebstek});
            this.mnInfo.Font = new System.Drawing.Font("Tahoma", 12.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.mnInfo.Name = "mnInfo";
            this.mnInfo.Size = new System.Drawing.Size(50, 23);
            this.mnInfo.Text = "Info";
            this.mnAuteur.Font = new System.Drawing.Font("Tahoma", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.mnAuteur.Name = "mnAuteur";
            this.mnAuteur.Size = new System.Drawing.Size(188, 22);
            this.mnAuteur.Text = "Auteur";
            this.Rapport.Font = new System.Drawing.Font("Tahoma", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Rapport.Name = "Rapport";
            this.Rapport.Size = new System.Drawing.Size(188, 22);
            this.Rapport.Text = "Rapport";
            this.mnWebstek.Font = new System.Drawing.Font("Tahoma", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.mnWebstek.Name = "mnWebstek";
            this.mnWebstek.Size = new System.Drawing.Size(188, 22);
            this.mnWebstek.Text = "Webstek  CYRONO";
            this.btStop.BackColor = System.Drawing.Color.SandyBrown;
            this.btStop.Cursor = System.Windows.Forms.Cursors.Hand;
            this.btStop.Font = new System.Drawing.Font("Arial", 18.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btStop.Location = new System.Drawing.Point(865, 632);
            this.btStop.Name = "btStop";
            this.btStop.Size = new System.Drawing.Size(120, 42);
            this.btStop.TabIndex = 4313;
            this.btStop.Text = "Stoppen";
            this.btStop.UseVisualStyleBackColor = false;
            this.goedx.BackColor = System.Drawing.SystemColors.Control;
            this.goedx.Image = ((System.Drawing.Image)(resources.GetObject("goedx.Image")));
            this.goedx.Location = new System.Drawing.Point(899, 656);
            this.goedx.Name = "goedx";
            this.goedx.Size = new System.Drawing.Size(10, 10);
            this.goedx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.goedx.TabIndex = 4312;
            this.goedx.TabStop = false;
            this.goedx.Visible = false;
            this.foutx.BackColor = System.Drawing.SystemColors.Control;
            this.foutx.Image = ((System.Drawing.Image)(resources.GetObject("foutx.Image")));
            this.foutx.Location = new System.Drawing.Point(929, 656);
            this.foutx.Name = "foutx";
            this.foutx.Size = new System.Drawing.Size(10, 10);
            this.foutx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.foutx.TabIndex = 4311;
            this.foutx.TabStop = false;
            this.foutx.Visible = false;
            this.Timer100.Enabled = true;
            this.Timer1200.Interval = 1200;
            this.auteur1.BackColor = System.Drawing.Color.FromArgb(0, 0, 192);
            this.auteur1.Cursor = System.Windows.Forms.Cursors.No;
            this.auteur1.Font = new System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.auteur1.ForeColor = System.Drawing.Color.White;
            this.auteur1.Location = new System.Drawing.Point(860, 2);
            this.auteur1.Name = "auteur1";
            this.auteur1.Size = new System.Drawing.Size(24, 24);
            this.auteur1.TabIndex = 4319;
            this.auteur1.Text = "©";
            this.auteur1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.webstek.BackColor = System.Drawing.Color.FromArgb(0, 0, 192);
            this.webstek.Cursor = System.Windows.Forms.Cursors.Hand;
            this.webstek.Font = new System.Drawing.Font("Monotype Corsiva", 14.25F, ((System.Drawing.FontStyle)((System.Drawing.FontStyle.Bold | System.Drawing.FontStyle.Italic))), System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.webstek.ForeColor = System.Drawing.Color.White;
            this.webstek.Location = new System.Drawing.Point(885, 2);
            this.webstek.Name = "webstek";
            this.webstek.Size = new System.Drawing.Size(100, 24);
            this.webstek.TabIndex = 4318;
            this.webstek.Text = "Alderix Ixnerio";
            this.webstek.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            this.uit.BackColor = System.Drawing.Color.FromArgb(192, 192, 255);
            this.uit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.uit.Cursor = System.Windows.Forms.Cursors.No;
            this.uit.Font = new System.Drawing.Font("Microsoft Sans Serif", 14.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.uit.ForeColor = System.Drawing.Color.Red;
            this.uit.Location = new System.Drawing.Point(502, 3);
            this.uit.Name = "uit";
            this.uit.Size = new System.Drawing.Size(24, 24);
            this.uit.TabIndex = 4360;
            this.uit.Text = "X";
            this.uit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.uit.Visible = false;
            this.aan.BackColor = System.Drawing.Color.FromArgb(192, 192, 255);
            this.aan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.aan.Cursor = System.Windows.Forms.Cursors.No;
            this.aan.Image = ((System.Drawing.Image)(resources.GetObject("aan.Image")));
            this.aan.Location = new System.Drawing.Point(502, 3);
            this.aan.Name = "aan";
            this.aan.Size = new System.Drawing.Size(24, 24);
            this.aan.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.aan.TabIndex = 4359;
            this.aan.TabStop = false;
            this.btUit.BackColor = System.Drawing.Color.FromArgb(0, 0, 192);
            this.btUit.Cursor = System.Windows.Forms.Cursors.Hand;
            this.btUit.Font = new System.Drawing.Font("Tahoma", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btUit.ForeColor = System.Drawing.Color.White;
            this.btUit.Location = new System.Drawing.Point(400, 0);
            this.btUit.Name = "btUit";
            this.btUit.Size = new System.Drawing.Size(100, 29);
            this.btUit.TabIndex = 4358;
            this.btUit.Text = "Geluid  uit";
            this.btUit.UseVisualStyleBackColor = false;
            this.btUit.Visible = false;
            this.btAan.BackColor = System.Drawing.Color.FromArgb(0, 0, 192);
            this.btAan.Cursor = System.Windows.Forms.Cursors.Hand;
            this.btAan.Font = new System.Drawing.Font("Tahoma", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btAan.ForeColor = System.Drawing.Color.White;
            this.btAan.Location = new System.Drawing.Point(400, 0);
            this.btAan.Name = "btAan";
            this.btAan.Size = new System.Drawing.Size(100, 29);
            this.btAan.TabIndex = 4357;
            this.btAan.Text = "Geluid aan";
            this.btAan.UseVisualStyleBackColor = false;
            this.audio.Enabled = true;
            this.audio.Location = new System.Drawing.Point(0, 25);
            this.audio.Name = "audio";
            this.audio.OcxState = ((System.Windows.Forms.AxHost.State)(resources.GetObject("audio.OcxState")));
            this.audio.Size = new System.Drawing.Size(1, 1);
            this.audio.TabIndex = 4328;
            this.ProcessRapport.StartInfo.Domain = "";
            this.ProcessRapport.StartInfo.FileName = "C:\\Cyrono-cd\\Rapport-w.exe";
            this.ProcessRapport.StartInfo.LoadUserProfile = false;
            this.ProcessRapport.StartInfo.Password = null;
            this.ProcessRapport.StartInfo.StandardErrorEncoding = null;
            this.ProcessRapport.StartInfo.StandardOutputEncoding = null;
            this.ProcessRapport.StartInfo.UserName = "";
            this.ProcessRapport.SynchronizingObject = this;
            this.punten.BackColor = System.Drawing.Color.FromArgb(255, 192, 128);
            this.punten.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.punten.Controls.Add(this.lbTel8);
            this.punten.Controls.Add(this.lbTel);
            this.punten.Controls.Add(this.lbTel5);
            this.punten.Controls.Add(this.lbTel6);
            this.punten.Controls.Add(this.lbTel7);
            this.punten.Controls.Add(this.lbTel4);
            this.punten.Controls.Add(this.Label54);
            this.punten.Controls.Add(this.lbOp);
            this.punten.Controls.Add(this.lbTel1);
            this.punten.Controls.Add(this.Label52);
            this.punten.Controls.Add(this.lbTel2);
            this.punten.Controls.Add(this.lbTel3);
            this.punten.Controls.Add(this.Label55);
            this.punten.Controls.Add(this.lbTot);
            this.punten.Controls.Add(this.lbGoed);
            this.punten.Controls.Add(this.Label53);
            this.punten.Controls.Add(this.lbFout);
            this.punten.Location = new System.Drawing.Point(10, 632);
            this.punten.Name = "punten";
            this.punten.Size = new System.Drawing.Size(844, 41);
            this.punten.TabIndex = 5127;
            this.lbTel8.AutoSize = true;
            this.lbTel8.BackColor = System.Drawing.Color.FromArgb(255, 255, 128);
            this.lbTel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lbTel8.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lbTel8.Location = new System.Drawing.Point(448, 9);
            this.lbTel8.Name = "lbTel8";
            this.lbTel8.Size = new System.Drawing.Size(15, 16);
            this.lbTel8.TabIndex = 3702;
            this.lbTel8.Text = "0";
            this.lbTel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.lbTel8.Visible = false;
            this.lbTel.BackColor = System.Drawing.Color.FromArgb(255, 255, 128);
            this.lbTel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lbTel.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lbTel.Location = new System.Drawing.Point(710, 9);
            this.lbTel.Name = "lbTel";
            this.lbTel.Size = new System.Drawing.Size(15, 16);
            this.lbTel.TabIndex = 4361;
            this.lbTel.Text = "0";
            this.lbTel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.lbTel.Visible = false;
            this.lbTel5.AutoSize = true;
            this.lbTel5.BackColor = System.Drawing.Color.FromArgb(255, 255, 128);
            this.lbTel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lbTel5.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lbTel5.Location = new System.Drawing.Point(246, 9);
            this.lbTel5.Name = "lbTel5";
            this.lbTel5.Size = new System.Drawing.Size(15, 16);
            this.lbTel5.TabIndex = 3701;
            this.lbTel5.Text = "0";
            this.lbTel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.lbTel5.Visible = false;
            this.lbTel6.AutoSize = true;
            this.lbTel6.BackColor = System.Drawing.Color.FromArgb(255, 255, 128);
            this.lbTel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lbTel6.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lbTel6.Location = new System.Drawing.Point(348, 9);
            this.lbTel6.Name = "lbTel6";
            this.lbTel6.Size = new System.Drawing.Size(15, 16);
            this.lbTel6.TabIndex = 3700;
            this.lbTel6.Text = "0";
            this.lbTel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.lbTel6.Visible = false;
            this.lbTel7.AutoSize = true;
            this.lbTel7.BackColor = System.Drawing.Color.FromArgb(255, 255, 128);
            this.lbTel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lbTel7.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lbTel7.Location = new System.Drawing.Point(398, 9);
            this.lbTel7.Name = "lbTel7";
            this.lbTel7.Size = new System.Drawing.Size(15, 16);
            this.lbTel7.TabIndex = 3699;
            this.lbTel7.Text = "0";
            this.lbTel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.lbTel7.Visible = false;
            this.lbTel4.AutoSize = true;
            this.lbTel4.BackColor = System.Drawing.Color.FromArgb(255, 255, 128);
            this.lbTel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lbTel4.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lbTel4.Location = new System.Drawing.Point(196, 9);
            this.lbTel4.Name = "lbTel4";
            this.lbTel4.Size = new System.Drawing.Size(15, 16);
            this.lbTel4.TabIndex = 3698;
            this.lbTel4.Text = "0";
            this.lbTel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.lbTel4.Visible = false;
            this.Label54.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
            this.Label54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.Label54.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label54.ForeColor = System.Drawing.Color.Red;
            this.Label54.Location = new System.Drawing.Point(252, 2);
            this.Label54.Name = "Label54";
            this.Label54.Size = new System.Drawing.Size(112, 34);
            this.Label54.TabIndex = 3689;
            this.Label54.Text = "F o u t :";
            this.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.lbOp.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
            this.lbOp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lbOp.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lbOp.ForeColor = System.Drawing.Color.Blue;
            this.lbOp.Location = new System.Drawing.Point(771, 2);
            this.lbOp.Name = "lbOp";
            this.lbOp.Size = new System.Drawing.Size(69, 34);
            this.lbOp.TabIndex = 3694;
            this.lbOp.Text = "100";
            this.lbOp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.lbTel1.AutoSize = true;
            this.lbTel1.BackColor = System.Drawing.Color.FromArgb(255, 255, 128);
            this.lbTel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lbTel1.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lbTel1.Location = new System.Drawing.Point(0, 9);
            this.lbTel1.Name = "lbTel1";
            this.lbTel1.Size = new System.Drawing.Size(15, 16);
            this.lbTel1.TabIndex = 3697;
            this.lbTel1.Text = "0";
            this.lbTel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.lbTel1.Visible = false;
            this.Label52.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
            this.Label52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.Label52.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label52.ForeColor = System.Drawing.Color.Blue;
            this.Label52.Location = new System.Drawing.Point(723, 2);
            this.Label52.Name = "Label52";
            this.Label52.Size = new System.Drawing.Size(47, 34);
            this.Label52.TabIndex = 3693;
            this.Label52.Text = "op";
            this.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.lbTel2.AutoSize = true;
            this.lbTel2.BackColor = System.Drawing.Color.FromArgb(255, 255, 128);
            this.lbTel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lbTel2.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lbTel2.Location = new System.Drawing.Point(50, 9);
            this.lbTel2.Name = "lbTel2";
            this.lbTel2.Size = new System.Drawing.Size(15, 16);
            this.lbTel2.TabIndex = 3696;
            this.lbTel2.Text = "0";
            this.lbTel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.lbTel2.Visible = false;
            this.lbTel3.AutoSize = true;
            this.lbTel3.BackColor = System.Drawing.Color.FromArgb(255, 255, 128);
            this.lbTel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lbTel3.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lbTel3.Location = new System.Drawing.Point(146, 9);
            this.lbTel3.Name = "lbTel3";
            this.lbTel3.Size = new System.Drawing.Size(15, 16);
            this.lbTel3.TabIndex = 3695;
            this.lbTel3.Text = "0";
            this.lbTel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.lbTel3.Visible = false;
            this.Label55.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
            this.Label55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.Label55.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label55.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0);
            this.Label55.Location = new System.Drawing.Point(2, 2);
            this.Label55.Name = "Label55";
            this.Label55.Size = new System.Drawing.Size(123, 34);
            this.Label55.TabIndex = 3687;
            this.Label55.Text = "G o e d :";
            this.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.lbTot.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
            this.lbTot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lbTot.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lbTot.ForeColor = System.Drawing.Color.Blue;
            this.lbTot.Location = new System.Drawing.Point(654, 2);
            this.lbTot.Name = "lbTot";
            this.lbTot.Size = new System.Drawing.Size(67, 34);
            this.lbTot.TabIndex = 3692;
            this.lbTot.Text = "100";
            this.lbTot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.lbGoed.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
            this.lbGoed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lbGoed.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lbGoed.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0);
            this.lbGoed.Location = new System.Drawing.Point(126, 2);
            this.lbGoed.Name = "lbGoed";
            this.lbGoed.Size = new System.Drawing.Size(64, 34);
            this.lbGoed.TabIndex = 3688;
            this.lbGoed.Text = "100";
            this.lbGoed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.Label53.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
            this.Label53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.Label53.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label53.ForeColor = System.Drawing.Color.Blue;
            this.Label53.Location = new System.Drawing.Point(505, 2);
            this.Label53.Name = "Label53";
            this.Label53.Size = new System.Drawing.Size(148, 34);
            this.Label53.TabIndex = 3691;
            this.Label53.Text = "T o t a a l :";
            this.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.lbFout.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
            this.lbFout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lbFout.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lbFout.ForeColor = System.Drawing.Color.Red;
            this.lbFout.Location = new System.Drawing.Point(365, 2);
            this.lbFout.Name = "lbFout";
            this.lbFout.Size = new System.Drawing.Size(73, 34);
            this.lbFout.TabIndex = 3690;
            this.lbFout.Text = "100";
            this.lbFout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.Panel1.BackColor = System.Drawing.Color.Black;
            this.Panel1.Location = new System.Drawing.Point(13, 32);
            this.Panel1.Name = "Panel1";
            this.Panel1.Size = new System.Drawing.Size(980, 590);
            this.Panel1.TabIndex = 5129;
            this.Panel2.BackColor = System.Drawing.Color.FromArgb(255, 224, 192);
            this.Panel2.Controls.Add(this.Panel1b);
            this.Panel2.Controls.Add(this.Panel1a1);
            this.Panel2.Controls.Add(this.Panel1a2);
            this.Panel2.Controls.Add(this.titel);
            this.Panel2.Controls.Add(this.raad4);
            this.Panel2.Controls.Add(this.raad3);
            this.Panel2.Controls.Add(this.raad1);
            this.Panel2.Controls.Add(this.raad2);
            this.Panel2.Controls.Add(this.raadx);
            this.Panel2.Controls.Add(this.raad0);
            this.Panel2.Controls.Add(this.lbKlik);
            this.Panel2.Controls.Add(this.goed2);
            this.Panel2.Controls.Add(this.goed1);
            this.Panel2.Controls.Add(this.fout1);
            this.Panel2.Controls.Add(this.Klik);
            this.Panel2.Controls.Add(this.raady);
            this.Panel2.Controls.Add(this.Panel1b1);
            this.Panel2.Controls.Add(this.Panel1b2);
            this.Panel2.Controls.Add(this.Panel1b3);
            this.Panel2.Controls.Add(this.Panel1b4);
            this.Panel2.Controls.Add(this.pic0);
            this.Panel2.Controls.Add(this.btHulp);
            this.Panel2.Cursor = System.Windows.Forms.Cursors.No;
            this.Panel2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            this.Panel2.Location = new System.Drawing.Point(16, 35);
            this.Panel2.Name = "Panel2";
            this.Panel2.Size = new System.Drawing.Size(974, 584);
            this.Panel2.TabIndex = 4285;
            this.Panel1b.BackColor = System.Drawing.Color.FromArgb(255, 224, 192);
            this.Panel1b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.Panel1b.Controls.Add(this.vraagteken);
            this.Panel1b.Cursor = System.Windows.Forms.Cursors.WaitCursor;
            this.Panel1b.Location = new System.Drawing.Point(10, 73);
            this.Panel1b.Name = "Panel1b";
            this.Panel1b.Size = new System.Drawing.Size(486, 486);
            this.Panel1b.TabIndex = 5132;
            this.Panel1b.UseWaitCursor = true;
            this.vraagteken.Image = ((System.Drawing.Image)(resources.GetObject("vraagteken.Image")));
            this.vraagteken.Location = new System.Drawing.Point(177, 48);
            this.vraagteken.Name = "vraagteken";
            this.vraagteken.Size = new System.Drawing.Size(38, 38);
            this.vraagteken.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.vraagteken.TabIndex = 1377;
            this.vraagteken.TabStop = false;
            this.vraagteken.UseWaitCursor = true;
            this.vraagteken.Visible = false;
            this.Label21 = Vak(this.Panel1b, "Label21", 0, 0);
            this.Label1 = Vak(this.Panel1b, "Label1", 1, 0);
            this.Label2 = Vak(this.Panel1b, "Label2", 2, 0);
            this.Label3 = Vak(this.Panel1b, "Label3", 3, 0);
            this.Label4 = Vak(this.Panel1b, "Label4", 4, 0);
            this.Label5 = Vak(this.Panel1b, "Label5", 5, 0);
            this.Label6 = Vak(this.Panel1b, "Label6", 6, 0);
            this.Label7 = Vak(this.Panel1b, "Label7", 7, 0);
            this.Label8 = Vak(this.Panel1b, "Label8", 8, 0);
            this.Label9 = Vak(this.Panel1b, "Label9", 9, 0);
            this.Label10 = Vak(this.Panel1b, "Label10", 10, 0);
            this.Label11 = Vak(this.Panel1b, "Label11", 0, 1);
            this.Label12 = Vak(this.Panel1b, "Label12", 0, 2);
            this.Label13 = Vak(this.Panel1b, "Label13", 0, 3);
            this.Label14 = Vak(this.Panel1b, "Label14", 0, 4);
            this.Label15 = Vak(this.Panel1b, "Label15", 0, 5);
            this.Label16 = Vak(this.Panel1b, "Label16", 0, 6);
            this.Label17 = Vak(this.Panel1b, "Label17", 0, 7);
            this.Label18 = Vak(this.Panel1b, "Label18", 0, 8);
            this.Label19 = Vak(this.Panel1b, "Label19", 0, 9);
            this.Label20 = Vak(this.Panel1b, "Label20", 0, 10);
            this.lb101 = Vak(this.Panel1b, "lb101", 1, 1);
            this.lb102 = Vak(this.Panel1b, "lb102", 2, 1);
            this.lb103 = Vak(this.Panel1b, "lb103", 3, 1);
            this.lb104 = Vak(this.Panel1b, "lb104", 4, 1);
            this.lb105 = Vak(this.Panel1b, "lb105", 5, 1);
            this.lb106 = Vak(this.Panel1b, "lb106", 6, 1);
            this.lb107 = Vak(this.Panel1b, "lb107", 7, 1);
            this.lb108 = Vak(this.Panel1b, "lb108", 8, 1);
            this.lb109 = Vak(this.Panel1b, "lb109", 9, 1);
            this.lb110 = Vak(this.Panel1b, "lb110", 10, 1);
            this.lb111 = Vak(this.Panel1b, "lb111", 1, 2);
            this.lb112 = Vak(this.Panel1b, "lb112", 2, 2);
            this.lb113 = Vak(this.Panel1b, "lb113", 3, 2);
            this.lb114 = Vak(this.Panel1b, "lb114", 4, 2);
            this.lb115 = Vak(this.Panel1b, "lb115", 5, 2);
            this.lb116 = Vak(this.Panel1b, "lb116", 6, 2);
            this.lb117 = Vak(this.Panel1b, "lb117", 7, 2);
            this.lb118 = Vak(this.Panel1b, "lb118", 8, 2);
            this.lb119 = Vak(this.Panel1b, "lb119", 9, 2);
            this.lb120 = Vak(this.Panel1b, "lb120", 10, 2);
            this.lb121 = Vak(this.Panel1b, "lb121", 1, 3);
            this.lb122 = Vak(this.Panel1b, "lb122", 2, 3);
            this.lb123 = Vak(this.Panel1b, "lb123", 3, 3);
            this.lb124 = Vak(this.Panel1b, "lb124", 4, 3);
            this.lb125 = Vak(this.Panel1b, "lb125", 5, 3);
            this.lb126 = Vak(this.Panel1b, "lb126", 6, 3);
            this.lb127 = Vak(this.Panel1b, "lb127", 7, 3);
            this.lb128 = Vak(this.Panel1b, "lb128", 8, 3);
            this.lb129 = Vak(this.Panel1b, "lb129", 9, 3);
            this.lb130 = Vak(this.Panel1b, "lb130", 10, 3);
            this.lb131 = Vak(this.Panel1b, "lb131", 1, 4);
            this.lb132 = Vak(this.Panel1b, "lb132", 2, 4);
            this.lb133 = Vak(this.Panel1b, "lb133", 3, 4);
            this.lb134 = Vak(this.Panel1b, "lb134", 4, 4);
            this.lb135 = Vak(this.Panel1b, "lb135", 5, 4);
            this.lb136 = Vak(this.Panel1b, "lb136", 6, 4);
            this.lb137 = Vak(this.Panel1b, "lb137", 7, 4);
            this.lb138 = Vak(this.Panel1b, "lb138", 8, 4);
            this.lb139 = Vak(this.Panel1b, "lb139", 9, 4);
            this.lb140 = Vak(this.Panel1b, "lb140", 10, 4);
            this.lb141 = Vak(this.Panel1b, "lb141", 1, 5);
            this.lb142 = Vak(this.Panel1b, "lb142", 2, 5);
            this.lb143 = Vak(this.Panel1b, "lb143", 3, 5);
            this.lb144 = Vak(this.Panel1b, "lb144", 4, 5);
            this.lb145 = Vak(this.Panel1b, "lb145", 5, 5);
            this.lb146 = Vak(this.Panel1b, "lb146", 6, 5);
            this.lb147 = Vak(this.Panel1b, "lb147", 7, 5);
            this.lb148 = Vak(this.Panel1b, "lb148", 8, 5);
            this.lb149 = Vak(this.Panel1b, "lb149", 9, 5);
            this.lb150 = Vak(this.Panel1b, "lb150", 10, 5);
            this.lb151 = Vak(this.Panel1b, "lb151", 1, 6);
            this.lb152 = Vak(this.Panel1b, "lb152", 2, 6);
            this.lb153 = Vak(this.Panel1b, "lb153", 3, 6);
            this.lb154 = Vak(this.Panel1b, "lb154", 4, 6);
            this.lb155 = Vak(this.Panel1b, "lb155", 5, 6);
            this.lb156 = Vak(this.Panel1b, "lb156", 6, 6);
            this.lb157 = Vak(this.Panel1b, "lb157", 7, 6);
            this.lb158 = Vak(this.Panel1b, "lb158", 8, 6);
            this.lb159 = Vak(this.Panel1b, "lb159", 9, 6);
            this.lb160 = Vak(this.Panel1b, "lb160", 10, 6);
            this.lb161 = Vak(this.Panel1b, "lb161", 1, 7);
            this.lb162 = Vak(this.Panel1b, "lb162", 2, 7);
            this.lb163 = Vak(this.Panel1b, "lb163", 3, 7);
            this.lb164 = Vak(this.Panel1b, "lb164", 4, 7);
            this.lb165 = Vak(this.Panel1b, "lb165", 5, 7);
            this.lb166 = Vak(this.Panel1b, "lb166", 6, 7);
            this.lb167 = Vak(this.Panel1b, "lb167", 7, 7);
            this.lb168 = Vak(this.Panel1b, "lb168", 8, 7);
            this.lb169 = Vak(this.Panel1b, "lb169", 9, 7);
            this.lb170 = Vak(this.Panel1b, "lb170", 10, 7);
            this.lb171 = Vak(this.Panel1b, "lb171", 1, 8);
            this.lb172 = Vak(this.Panel1b, "lb172", 2, 8);
            this.lb173 = Vak(this.Panel1b, "lb173", 3, 8);
            this.lb174 = Vak(this.Panel1b, "lb174", 4, 8);
            this.lb175 = Vak(this.Panel1b, "lb175", 5, 8);
            this.lb176 = Vak(this.Panel1b, "lb176", 6, 8);
            this.lb177 = Vak(this.Panel1b, "lb177", 7, 8);
            this.lb178 = Vak(this.Panel1b, "lb178", 8, 8);
            this.lb179 = Vak(this.Panel1b, "lb179", 9, 8);
            this.lb180 = Vak(this.Panel1b, "lb180", 10, 8);
            this.lb181 = Vak(this.Panel1b, "lb181", 1, 9);
            this.lb182 = Vak(this.Panel1b, "lb182", 2, 9);
            this.lb183 = Vak(this.Panel1b, "lb183", 3, 9);
            this.lb184 = Vak(this.Panel1b, "lb184", 4, 9);
            this.lb185 = Vak(this.Panel1b, "lb185", 5, 9);
            this.lb186 = Vak(this.Panel1b, "lb186", 6, 9);
            this.lb187 = Vak(this.Panel1b, "lb187", 7, 9);
            this.lb188 = Vak(this.Panel1b, "lb188", 8, 9);
            this.lb189 = Vak(this.Panel1b, "lb189", 9, 9);
            this.lb190 = Vak(this.Panel1b, "lb190", 10, 9);
            this.lb191 = Vak(this.Panel1b, "lb191", 1, 10);
            this.lb192 = Vak(this.Panel1b, "lb192", 2, 10);
            this.lb193 = Vak(this.Panel1b, "lb193", 3, 10);
            this.lb194 = Vak(this.Panel1b, "lb194", 4, 10);
            this.lb195 = Vak(this.Panel1b, "lb195", 5, 10);
            this.lb196 = Vak(this.Panel1b, "lb196", 6, 10);
            this.lb197 = Vak(this.Panel1b, "lb197", 7, 10);
            this.lb198 = Vak(this.Panel1b, "lb198", 8, 10);
            this.lb199 = Vak(this.Panel1b, "lb199", 9, 10);
            this.lb200 = Vak(this.Panel1b, "lb200", 10, 10);
            this.Panel1a.BackColor = System.Drawing.Color.FromArgb(255, 224, 192);
            this.Panel1a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.Panel1a.Controls.Add(this.zon);
            this.Panel1a.Cursor = System.Windows.Forms.Cursors.Hand;
            this.Panel1a.Location = new System.Drawing.Point(26, 108);
            this.Panel1a.Name = "Panel1a";
            this.Panel1a.Size = new System.Drawing.Size(486, 486);
            this.Panel1a.Visible = false;
            this.zon.Image = ((System.Drawing.Image)(resources.GetObject("zon.Image")));
            this.zon.Location = new System.Drawing.Point(4, 4);
            this.zon.Name = "zon";
            this.zon.Size = new System.Drawing.Size(40, 40);
            this.zon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.zon.TabStop = false;
            this.zon.Visible = false;
            this.Label150 = Vak(this.Panel1a, "Label150", 0, 0);
            this.Op1 = Vak(this.Panel1a, "Op1", 1, 0);
            this.Op2 = Vak(this.Panel1a, "Op2", 2, 0);
            this.Op3 = Vak(this.Panel1a, "Op3", 3, 0);
            this.Op4 = Vak(this.Panel1a, "Op4", 4, 0);
            this.Op5 = Vak(this.Panel1a, "Op5", 5, 0);
            this.Op6 = Vak(this.Panel1a, "Op6", 6, 0);
            this.Op7 = Vak(this.Panel1a, "Op7", 7, 0);
            this.Op8 = Vak(this.Panel1a, "Op8", 8, 0);
            this.Op9 = Vak(this.Panel1a, "Op9", 9, 0);
            this.Op10 = Vak(this.Panel1a, "Op10", 10, 0);
            this.Zij1 = Vak(this.Panel1a, "Zij1", 0, 1);
            this.Zij2 = Vak(this.Panel1a, "Zij2", 0, 2);
            this.Zij3 = Vak(this.Panel1a, "Zij3", 0, 3);
            this.Zij4 = Vak(this.Panel1a, "Zij4", 0, 4);
            this.Zij5 = Vak(this.Panel1a, "Zij5", 0, 5);
            this.Zij6 = Vak(this.Panel1a, "Zij6", 0, 6);
            this.Zij7 = Vak(this.Panel1a, "Zij7", 0, 7);
            this.Zij8 = Vak(this.Panel1a, "Zij8", 0, 8);
            this.Zij9 = Vak(this.Panel1a, "Zij9", 0, 9);
            this.Zij10 = Vak(this.Panel1a, "Zij10", 0, 10);
            this.lb1 = Vak(this.Panel1a, "lb1", 1, 1);
            this.lb2 = Vak(this.Panel1a, "lb2", 2, 1);
            this.lb3 = Vak(this.Panel1a, "lb3", 3, 1);
            this.lb4 = Vak(this.Panel1a, "lb4", 4, 1);
            this.lb5 = Vak(this.Panel1a, "lb5", 5, 1);
            this.lb6 = Vak(this.Panel1a, "lb6", 6, 1);
            this.lb7 = Vak(this.Panel1a, "lb7", 7, 1);
            this.lb8 = Vak(this.Panel1a, "lb8", 8, 1);
            this.lb9 = Vak(this.Panel1a, "lb9", 9, 1);
            this.lb10 = Vak(this.Panel1a, "lb10", 10, 1);
            this.lb11 = Vak(this.Panel1a, "lb11", 1, 2);
            this.lb12 = Vak(this.Panel1a, "lb12", 2, 2);
            this.lb13 = Vak(this.Panel1a, "lb13", 3, 2);
            this.lb14 = Vak(this.Panel1a, "lb14", 4, 2);
            this.lb15 = Vak(this.Panel1a, "lb15", 5, 2);
            this.lb16 = Vak(this.Panel1a, "lb16", 6, 2);
            this.lb17 = Vak(this.Panel1a, "lb17", 7, 2);
            this.lb18 = Vak(this.Panel1a, "lb18", 8, 2);
            this.lb19 = Vak(this.Panel1a, "lb19", 9, 2);
            this.lb20 = Vak(this.Panel1a, "lb20", 10, 2);
            this.lb21 = Vak(this.Panel1a, "lb21", 1, 3);
            this.lb22 = Vak(this.Panel1a, "lb22", 2, 3);
            this.lb23 = Vak(this.Panel1a, "lb23", 3, 3);
            this.lb24 = Vak(this.Panel1a, "lb24", 4, 3);
            this.lb25 = Vak(this.Panel1a, "lb25", 5, 3);
            this.lb26 = Vak(this.Panel1a, "lb26", 6, 3);
            this.lb27 = Vak(this.Panel1a, "lb27", 7, 3);
            this.lb28 = Vak(this.Panel1a, "lb28", 8, 3);
            this.lb29 = Vak(this.Panel1a, "lb29", 9, 3);
            this.lb30 = Vak(this.Panel1a, "lb30", 10, 3);
            this.lb31 = Vak(this.Panel1a, "lb31", 1, 4);
            this.lb32 = Vak(this.Panel1a, "lb32", 2, 4);
            this.lb33 = Vak(this.Panel1a, "lb33", 3, 4);
            this.lb34 = Vak(this.Panel1a, "lb34", 4, 4);
            this.lb35 = Vak(this.Panel1a, "lb35", 5, 4);
            this.lb36 = Vak(this.Panel1a, "lb36", 6, 4);
            this.lb37 = Vak(this.Panel1a, "lb37", 7, 4);
            this.lb38 = Vak(this.Panel1a, "lb38", 8, 4);
            this.lb39 = Vak(this.Panel1a, "lb39", 9, 4);
            this.lb40 = Vak(this.Panel1a, "lb40", 10, 4);
            this.lb41 = Vak(this.Panel1a, "lb41", 1, 5);
            this.lb42 = Vak(this.Panel1a, "lb42", 2, 5);
            this.lb43 = Vak(this.Panel1a, "lb43", 3, 5);
            this.lb44 = Vak(this.Panel1a, "lb44", 4, 5);
            this.lb45 = Vak(this.Panel1a, "lb45", 5, 5);
            this.lb46 = Vak(this.Panel1a, "lb46", 6, 5);
            this.lb47 = Vak(this.Panel1a, "lb47", 7, 5);
            this.lb48 = Vak(this.Panel1a, "lb48", 8, 5);
            this.lb49 = Vak(this.Panel1a, "lb49", 9, 5);
            this.lb50 = Vak(this.Panel1a, "lb50", 10, 5);
            this.lb51 = Vak(this.Panel1a, "lb51", 1, 6);
            this.lb52 = Vak(this.Panel1a, "lb52", 2, 6);
            this.lb53 = Vak(this.Panel1a, "lb53", 3, 6);
            this.lb54 = Vak(this.Panel1a, "lb54", 4, 6);
            this.lb55 = Vak(this.Panel1a, "lb55", 5, 6);
            this.lb56 = Vak(this.Panel1a, "lb56", 6, 6);
            this.lb57 = Vak(this.Panel1a, "lb57", 7, 6);
            this.lb58 = Vak(this.Panel1a, "lb58", 8, 6);
            this.lb59 = Vak(this.Panel1a, "lb59", 9, 6);
            this.lb60 = Vak(this.Panel1a, "lb60", 10, 6);
            this.lb61 = Vak(this.Panel1a, "lb61", 1, 7);
            this.lb62 = Vak(this.Panel1a, "lb62", 2, 7);
            this.lb63 = Vak(this.Panel1a, "lb63", 3, 7);
            this.lb64 = Vak(this.Panel1a, "lb64", 4, 7);
            this.lb65 = Vak(this.Panel1a, "lb65", 5, 7);
            this.lb66 = Vak(this.Panel1a, "lb66", 6, 7);
            this.lb67 = Vak(this.Panel1a, "lb67", 7, 7);
            this.lb68 = Vak(this.Panel1a, "lb68", 8, 7);
            this.lb69 = Vak(this.Panel1a, "lb69", 9, 7);
            this.lb70 = Vak(this.Panel1a, "lb70", 10, 7);
            this.lb71 = Vak(this.Panel1a, "lb71", 1, 8);
            this.lb72 = Vak(this.Panel1a, "lb72", 2, 8);
            this.lb73 = Vak(this.Panel1a, "lb73", 3, 8);
            this.lb74 = Vak(this.Panel1a, "lb74", 4, 8);
            this.lb75 = Vak(this.Panel1a, "lb75", 5, 8);
            this.lb76 = Vak(this.Panel1a, "lb76", 6, 8);
            this.lb77 = Vak(this.Panel1a, "lb77", 7, 8);
            this.lb78 = Vak(this.Panel1a, "lb78", 8, 8);
            this.lb79 = Vak(this.Panel1a, "lb79", 9, 8);
            this.lb80 = Vak(this.Panel1a, "lb80", 10, 8);
            this.lb81 = Vak(this.Panel1a, "lb81", 1, 9);
            this.lb82 = Vak(this.Panel1a, "lb82", 2, 9);
            this.lb83 = Vak(this.Panel1a, "lb83", 3, 9);
            this.lb84 = Vak(this.Panel1a, "lb84", 4, 9);
            this.lb85 = Vak(this.Panel1a, "lb85", 5, 9);
            this.lb86 = Vak(this.Panel1a, "lb86", 6, 9);
            this.lb87 = Vak(this.Panel1a, "lb87", 7, 9);
            this.lb88 = Vak(this.Panel1a, "lb88", 8, 9);
            this.lb89 = Vak(this.Panel1a, "lb89", 9, 9);
            this.lb90 = Vak(this.Panel1a, "lb90", 10, 9);
            this.lb91 = Vak(this.Panel1a, "lb91", 1, 10);
            this.lb92 = Vak(this.Panel1a, "lb92", 2, 10);
            this.lb93 = Vak(this.Panel1a, "lb93", 3, 10);
            this.lb94 = Vak(this.Panel1a, "lb94", 4, 10);
            this.lb95 = Vak(this.Panel1a, "lb95", 5, 10);
            this.lb96 = Vak(this.Panel1a, "lb96", 6, 10);
            this.lb97 = Vak(this.Panel1a, "lb97", 7, 10);
            this.lb98 = Vak(this.Panel1a, "lb98", 8, 10);
            this.lb99 = Vak(this.Panel1a, "lb99", 9, 10);
            this.lb100 = Vak(this.Panel1a, "lb100", 10, 10);
            this.raady.BackColor = System.Drawing.Color.FromArgb(255, 255, 128);
            this.raady.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.raady.ForeColor = System.Drawing.Color.Blue;
            this.raady.Location = new System.Drawing.Point(520, 214);
            this.raady.Name = "raady";
            this.raady.Size = new System.Drawing.Size(340, 28);
            this.raady.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.raady.Visible = false;
            this.Panel1b1.BackColor = System.Drawing.Color.FromArgb(192, 255, 192);
            this.Panel1b1.Controls.Add(this.fact1a);
            this.Panel1b1.Controls.Add(this.keer1);
            this.Panel1b1.Controls.Add(this.fact1b);
            this.Panel1b1.Controls.Add(this.is1);
            this.Panel1b1.Controls.Add(this.prod1);
            this.Panel1b1.Location = new System.Drawing.Point(560, 325);
            this.Panel1b1.Name = "Panel1b1";
            this.Panel1b1.Size = new System.Drawing.Size(260, 42);
            this.Panel1b1.Visible = false;
            this.fact1a.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.fact1a.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192);
            this.fact1a.Location = new System.Drawing.Point(5, 1);
            this.fact1a.Name = "fact1a";
            this.fact1a.Size = new System.Drawing.Size(55, 40);
            this.fact1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.keer1.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.keer1.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192);
            this.keer1.Location = new System.Drawing.Point(60, 1);
            this.keer1.Name = "keer1";
            this.keer1.Size = new System.Drawing.Size(35, 40);
            this.keer1.Text = "x";
            this.keer1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.fact1b.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.fact1b.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192);
            this.fact1b.Location = new System.Drawing.Point(95, 1);
            this.fact1b.Name = "fact1b";
            this.fact1b.Size = new System.Drawing.Size(55, 40);
            this.fact1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.is1.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.is1.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192);
            this.is1.Location = new System.Drawing.Point(150, 1);
            this.is1.Name = "is1";
            this.is1.Size = new System.Drawing.Size(35, 40);
            this.is1.Text = "=";
            this.is1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.prod1.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.prod1.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192);
            this.prod1.Location = new System.Drawing.Point(185, 1);
            this.prod1.Name = "prod1";
            this.prod1.Size = new System.Drawing.Size(70, 40);
            this.prod1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.Panel1b2.BackColor = System.Drawing.Color.FromArgb(192, 255, 192);
            this.Panel1b2.Controls.Add(this.fact2a);
            this.Panel1b2.Controls.Add(this.keer2);
            this.Panel1b2.Controls.Add(this.fact2b);
            this.Panel1b2.Controls.Add(this.is2);
            this.Panel1b2.Controls.Add(this.prod2);
            this.Panel1b2.Location = new System.Drawing.Point(560, 370);
            this.Panel1b2.Name = "Panel1b2";
            this.Panel1b2.Size = new System.Drawing.Size(260, 42);
            this.Panel1b2.Visible = false;
            this.fact2a.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.fact2a.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192);
            this.fact2a.Location = new System.Drawing.Point(5, 1);
            this.fact2a.Name = "fact2a";
            this.fact2a.Size = new System.Drawing.Size(55, 40);
            this.fact2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.keer2.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.keer2.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192);
            this.keer2.Location = new System.Drawing.Point(60, 1);
            this.keer2.Name = "keer2";
            this.keer2.Size = new System.Drawing.Size(35, 40);
            this.keer2.Text = "x";
            this.keer2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.fact2b.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.fact2b.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192);
            this.fact2b.Location = new System.Drawing.Point(95, 1);
            this.fact2b.Name = "fact2b";
            this.fact2b.Size = new System.Drawing.Size(55, 40);
            this.fact2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.is2.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.is2.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192);
            this.is2.Location = new System.Drawing.Point(150, 1);
            this.is2.Name = "is2";
            this.is2.Size = new System.Drawing.Size(35, 40);
            this.is2.Text = "=";
            this.is2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.prod2.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.prod2.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192);
            this.prod2.Location = new System.Drawing.Point(185, 1);
            this.prod2.Name = "prod2";
            this.prod2.Size = new System.Drawing.Size(70, 40);
            this.prod2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.Panel1b3.BackColor = System.Drawing.Color.FromArgb(192, 255, 192);
            this.Panel1b3.Controls.Add(this.fact3a);
            this.Panel1b3.Controls.Add(this.keer3);
            this.Panel1b3.Controls.Add(this.fact3b);
            this.Panel1b3.Controls.Add(this.is3);
            this.Panel1b3.Controls.Add(this.prod3);
            this.Panel1b3.Location = new System.Drawing.Point(560, 415);
            this.Panel1b3.Name = "Panel1b3";
            this.Panel1b3.Size = new System.Drawing.Size(260, 42);
            this.Panel1b3.Visible = false;
            this.fact3a.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.fact3a.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192);
            this.fact3a.Location = new System.Drawing.Point(5, 1);
            this.fact3a.Name = "fact3a";
            this.fact3a.Size = new System.Drawing.Size(55, 40);
            this.fact3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.keer3.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.keer3.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192);
            this.keer3.Location = new System.Drawing.Point(60, 1);
            this.keer3.Name = "keer3";
            this.keer3.Size = new System.Drawing.Size(35, 40);
            this.keer3.Text = "x";
            this.keer3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.fact3b.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.fact3b.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192);
            this.fact3b.Location = new System.Drawing.Point(95, 1);
            this.fact3b.Name = "fact3b";
            this.fact3b.Size = new System.Drawing.Size(55, 40);
            this.fact3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.is3.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.is3.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192);
            this.is3.Location = new System.Drawing.Point(150, 1);
            this.is3.Name = "is3";
            this.is3.Size = new System.Drawing.Size(35, 40);
            this.is3.Text = "=";
            this.is3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.prod3.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.prod3.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192);
            this.prod3.Location = new System.Drawing.Point(185, 1);
            this.prod3.Name = "prod3";
            this.prod3.Size = new System.Drawing.Size(70, 40);
            this.prod3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.Panel1b4.BackColor = System.Drawing.Color.FromArgb(192, 255, 192);
            this.Panel1b4.Controls.Add(this.fact4a);
            this.Panel1b4.Controls.Add(this.keer4);
            this.Panel1b4.Controls.Add(this.fact4b);
            this.Panel1b4.Controls.Add(this.is4);
            this.Panel1b4.Controls.Add(this.prod4);
            this.Panel1b4.Location = new System.Drawing.Point(560, 460);
            this.Panel1b4.Name = "Panel1b4";
            this.Panel1b4.Size = new System.Drawing.Size(260, 42);
            this.Panel1b4.Visible = false;
            this.fact4a.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.fact4a.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192);
            this.fact4a.Location = new System.Drawing.Point(5, 1);
            this.fact4a.Name = "fact4a";
            this.fact4a.Size = new System.Drawing.Size(55, 40);
            this.fact4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.keer4.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.keer4.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192);
            this.keer4.Location = new System.Drawing.Point(60, 1);
            this.keer4.Name = "keer4";
            this.keer4.Size = new System.Drawing.Size(35, 40);
            this.keer4.Text = "x";
            this.keer4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.fact4b.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.fact4b.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192);
            this.fact4b.Location = new System.Drawing.Point(95, 1);
            this.fact4b.Name = "fact4b";
            this.fact4b.Size = new System.Drawing.Size(55, 40);
            this.fact4b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.is4.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.is4.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192);
            this.is4.Location = new System.Drawing.Point(150, 1);
            this.is4.Name = "is4";
            this.is4.Size = new System.Drawing.Size(35, 40);
            this.is4.Text = "=";
            this.is4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.prod4.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.prod4.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192);
            this.prod4.Location = new System.Drawing.Point(185, 1);
            this.prod4.Name = "prod4";
            this.prod4.Size = new System.Drawing.Size(70, 40);
            this.prod4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.pic0.Image = ((System.Drawing.Image)(resources.GetObject("pic0.Image")));
            this.pic0.Location = new System.Drawing.Point(740, 258);
            this.pic0.Name = "pic0";
            this.pic0.Size = new System.Drawing.Size(36, 36);
            this.pic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic0.TabStop = false;
            this.pic0.Visible = false;
            this.btHulp.BackColor = System.Drawing.Color.SandyBrown;
            this.btHulp.Cursor = System.Windows.Forms.Cursors.Hand;
            this.btHulp.Font = new System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btHulp.Location = new System.Drawing.Point(540, 520);
            this.btHulp.Name = "btHulp";
            this.btHulp.Size = new System.Drawing.Size(100, 40);
            this.btHulp.Text = "Hulp";
            this.btHulp.UseVisualStyleBackColor = false;
            this.Panel1a1.BackColor = System.Drawing.Color.Navy;
            this.Panel1a1.Controls.Add(this.Som2);
            this.Panel1a1.Controls.Add(this.Som1);
            this.Panel1a1.Location = new System.Drawing.Point(674, 512);
            this.Panel1a1.Name = "Panel1a1";
            this.Panel1a1.Size = new System.Drawing.Size(56, 54);
            this.Panel1a1.TabIndex = 5131;
            this.Panel1a1.UseWaitCursor = true;
            this.Som2.BackColor = System.Drawing.Color.FromArgb(192, 255, 192);
            this.Som2.Font = new System.Drawing.Font("Arial", 24.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Som2.ForeColor = System.Drawing.Color.Blue;
            this.Som2.Location = new System.Drawing.Point(28, 2);
            this.Som2.Name = "Som2";
            this.Som2.Size = new System.Drawing.Size(26, 50);
            this.Som2.TabIndex = 623;
            this.Som2.Text = "8";
            this.Som2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.Som2.UseWaitCursor = true;
            this.Som1.BackColor = System.Drawing.Color.FromArgb(192, 255, 192);
            this.Som1.Font = new System.Drawing.Font("Arial", 24.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Som1.ForeColor = System.Drawing.Color.Red;
            this.Som1.Location = new System.Drawing.Point(2, 2);
            this.Som1.Name = "Som1";
            this.Som1.Size = new System.Drawing.Size(36, 50);
            this.Som1.TabIndex = 622;
            this.Som1.Text = "8";
            this.Som1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.Som1.UseWaitCursor = true;
            this.Panel1a2.BackColor = System.Drawing.Color.Navy;
            this.Panel1a2.Controls.Add(this.Hon3);
            this.Panel1a2.Controls.Add(this.Hon2);
            this.Panel1a2.Controls.Add(this.Hon1);
            this.Panel1a2.Location = new System.Drawing.Point(661, 512);
            this.Panel1a2.Name = "Panel1a2";
            this.Panel1a2.Size = new System.Drawing.Size(79, 54);
            this.Panel1a2.TabIndex = 5130;
            this.Panel1a2.UseWaitCursor = true;
            this.Panel1a2.Visible = false;
            this.Hon3.BackColor = System.Drawing.Color.FromArgb(192, 255, 192);
            this.Hon3.Font = new System.Drawing.Font("Arial", 24.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Hon3.ForeColor = System.Drawing.Color.Blue;
            this.Hon3.Location = new System.Drawing.Point(51, 2);
            this.Hon3.Name = "Hon3";
            this.Hon3.Size = new System.Drawing.Size(26, 50);
            this.Hon3.TabIndex = 629;
            this.Hon3.Text = "8";
            this.Hon3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.Hon3.UseWaitCursor = true;
            this.Hon2.BackColor = System.Drawing.Color.FromArgb(192, 255, 192);
            this.Hon2.Font = new System.Drawing.Font("Arial", 24.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Hon2.ForeColor = System.Drawing.Color.Red;
            this.Hon2.Location = new System.Drawing.Point(29, 2);
            this.Hon2.Name = "Hon2";
            this.Hon2.Size = new System.Drawing.Size(26, 50);
            this.Hon2.TabIndex = 628;
            this.Hon2.Text = "8";
            this.Hon2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.Hon2.UseWaitCursor = true;
            this.Hon1.BackColor = System.Drawing.Color.FromArgb(192, 255, 192);
            this.Hon1.Font = new System.Drawing.Font("Arial", 24.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Hon1.ForeColor = System.Drawing.Color.Red;
            this.Hon1.Location = new System.Drawing.Point(2, 2);
            this.Hon1.Name = "Hon1";
            this.Hon1.Size = new System.Drawing.Size(36, 50);
            this.Hon1.TabIndex = 626;
            this.Hon1.Text = "8";
            this.Hon1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.Hon1.UseWaitCursor = true;
            this.titel.BackColor = System.Drawing.Color.FromArgb(0, 0, 192);
            this.titel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.titel.Cursor = System.Windows.Forms.Cursors.WaitCursor;
            this.titel.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.titel.ForeColor = System.Drawing.Color.White;
            this.titel.Location = new System.Drawing.Point(182, 15);
            this.titel.Name = "titel";
            this.titel.Size = new System.Drawing.Size(610, 45);
            this.titel.TabIndex = 5129;
            this.titel.Text = "De maaltafels van 5, 10 en 7 plus de omkeringen";
            this.titel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.titel.UseWaitCursor = true;
            this.raad4.BackColor = System.Drawing.Color.FromArgb(192, 192, 255);
            this.raad4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.raad4.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.raad4.ForeColor = System.Drawing.Color.Black;
            this.raad4.Location = new System.Drawing.Point(564, 142);
            this.raad4.Name = "raad4";
            this.raad4.Size = new System.Drawing.Size(270, 70);
            this.raad4.TabIndex = 4334;
            this.raad4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.raad4.UseWaitCursor = true;
            this.raad4.Visible = false;
            this.raad3.BackColor = System.Drawing.Color.FromArgb(192, 192, 255);
            this.raad3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.raad3.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.raad3.ForeColor = System.Drawing.Color.Black;
            this.raad3.Location = new System.Drawing.Point(564, 78);
            this.raad3.Name = "raad3";
            this.raad3.Size = new System.Drawing.Size(270, 65);
            this.raad3.TabIndex = 4333;
            this.raad3.Text = "Fout, Lotte.";
            this.raad3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.raad3.UseWaitCursor = true;
            this.raad3.Visible = false;
            this.raad1.BackColor = System.Drawing.Color.FromArgb(192, 255, 192);
            this.raad1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.raad1.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.raad1.ForeColor = System.Drawing.Color.Purple;
            this.raad1.Location = new System.Drawing.Point(564, 78);
            this.raad1.Name = "raad1";
            this.raad1.Size = new System.Drawing.Size(270, 80);
            this.raad1.TabIndex = 4332;
            this.raad1.Text = "Fantastisch, Lotte !";
            this.raad1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.raad1.UseWaitCursor = true;
            this.raad1.Visible = false;
            this.raad2.BackColor = System.Drawing.Color.FromArgb(192, 255, 192);
            this.raad2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.raad2.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.raad2.ForeColor = System.Drawing.Color.Purple;
            this.raad2.Location = new System.Drawing.Point(564, 78);
            this.raad2.Name = "raad2";
            this.raad2.Size = new System.Drawing.Size(270, 80);
            this.raad2.TabIndex = 4331;
            this.raad2.Text = "Fantastisch, Lotte !";
            this.raad2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.raad2.UseWaitCursor = true;
            this.raad2.Visible = false;
            this.raadx.BackColor = System.Drawing.Color.FromArgb(192, 255, 192);
            this.raadx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.raadx.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.raadx.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192);
            this.raadx.Location = new System.Drawing.Point(564, 151);
            this.raadx.Name = "raadx";
            this.raadx.Size = new System.Drawing.Size(270, 60);
            this.raadx.TabIndex = 4330;
            this.raadx.Text = "10 x 10    =    100";
            this.raadx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.raadx.UseWaitCursor = true;
            this.raadx.Visible = false;
            this.raad0.BackColor = System.Drawing.Color.FromArgb(255, 255, 128);
            this.raad0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.raad0.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.raad0.ForeColor = System.Drawing.Color.Red;
            this.raad0.Location = new System.Drawing.Point(564, 78);
            this.raad0.Name = "raad0";
            this.raad0.Size = new System.Drawing.Size(270, 130);
            this.raad0.TabIndex = 4329;
            this.raad0.Text = "Kijk  naar  het productenveld, Lotte.";
            this.raad0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.raad0.UseWaitCursor = true;
            this.lbKlik.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
            this.lbKlik.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lbKlik.Cursor = System.Windows.Forms.Cursors.WaitCursor;
            this.lbKlik.Font = new System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lbKlik.ForeColor = System.Drawing.Color.Red;
            this.lbKlik.Location = new System.Drawing.Point(861, 11);
            this.lbKlik.Name = "lbKlik";
            this.lbKlik.Size = new System.Drawing.Size(100, 80);
            this.lbKlik.TabIndex = 4323;
            this.lbKlik.Text = "Klik op het juiste cijfer.";
            this.lbKlik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.lbKlik.UseWaitCursor = true;
            this.goed2.Image = ((System.Drawing.Image)(resources.GetObject("goed2.Image")));
            this.goed2.Location = new System.Drawing.Point(663, 245);
            this.goed2.Name = "goed2";
            this.goed2.Size = new System.Drawing.Size(64, 64);
            this.goed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.goed2.TabIndex = 1356;
            this.goed2.TabStop = false;
            this.goed2.Visible = false;
            this.goed1.Image = ((System.Drawing.Image)(resources.GetObject("goed1.Image")));
            this.goed1.Location = new System.Drawing.Point(664, 245);
            this.goed1.Name = "goed1";
            this.goed1.Size = new System.Drawing.Size(64, 64);
            this.goed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.goed1.TabIndex = 1355;
            this.goed1.TabStop = false;
            this.goed1.Visible = false;
            this.fout1.BackColor = System.Drawing.Color.FromArgb(255, 224, 192);
            this.fout1.Font = new System.Drawing.Font("Arial", 15.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.fout1.Image = ((System.Drawing.Image)(resources.GetObject("fout1.Image")));
            this.fout1.Location = new System.Drawing.Point(676, 258);
            this.fout1.Name = "fout1";
            this.fout1.Size = new System.Drawing.Size(36, 36);
            this.fout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.fout1.TabIndex = 927;
            this.fout1.TabStop = false;
            this.fout1.Visible = false;
            this.Klik.BackColor = System.Drawing.Color.Blue;
            this.Klik.Controls.Add(this.KlikX);
            this.Klik.Controls.Add(this.Klik8);
            this.Klik.Controls.Add(this.Klik1);
            this.Klik.Controls.Add(this.Klik2);
            this.Klik.Controls.Add(this.Klik0);
            this.Klik.Controls.Add(this.Klik3);
            this.Klik.Controls.Add(this.Klik9);
            this.Klik.Controls.Add(this.Klik4);
            this.Klik.Controls.Add(this.Klik5);
            this.Klik.Controls.Add(this.Klik7);
            this.Klik.Controls.Add(this.Klik6);
            this.Klik.Location = new System.Drawing.Point(879, 101);
            this.Klik.Name = "Klik";
            this.Klik.Size = new System.Drawing.Size(65, 464);
            this.Klik.TabIndex = 4;
            this.KlikX.BackColor = System.Drawing.SystemColors.Highlight;
            this.KlikX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.KlikX.Font = new System.Drawing.Font("Arial", 15.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.KlikX.ForeColor = System.Drawing.Color.White;
            this.KlikX.Location = new System.Drawing.Point(2, 2);
            this.KlikX.Name = "KlikX";
            this.KlikX.Size = new System.Drawing.Size(61, 460);
            this.KlikX.TabIndex = 3700;
            this.KlikX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.KlikX.Visible = false;
            this.Klik8.BackColor = System.Drawing.SystemColors.HotTrack;
            this.Klik8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.Klik8.Cursor = System.Windows.Forms.Cursors.Hand;
            this.Klik8.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Klik8.ForeColor = System.Drawing.Color.White;
            this.Klik8.Location = new System.Drawing.Point(2, 370);
            this.Klik8.Name = "Klik8";
            this.Klik8.Size = new System.Drawing.Size(61, 46);
            this.Klik8.TabIndex = 3697;
            this.Klik8.Text = "8";
            this.Klik8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.Klik1.BackColor = System.Drawing.SystemColors.HotTrack;
            this.Klik1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.Klik1.Cursor = System.Windows.Forms.Cursors.Hand;
            this.Klik1.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Klik1.ForeColor = System.Drawing.Color.White;
            this.Klik1.Location = new System.Drawing.Point(2, 48);
            this.Klik1.Name = "Klik1";
            this.Klik1.Size = new System.Drawing.Size(61, 46);
            this.Klik1.TabIndex = 3690;
            this.Klik1.Text = "1";
            this.Klik1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.Klik2.BackColor = System.Drawing.SystemColors.HotTrack;
            this.Klik2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.Klik2.Cursor = System.Windows.Forms.Cursors.Hand;
            this.Klik2.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Klik2.ForeColor = System.Drawing.Color.White;
            this.Klik2.Location = new System.Drawing.Point(2, 94);
            this.Klik2.Name = "Klik2";
            this.Klik2.Size = new System.Drawing.Size(61, 46);
            this.Klik2.TabIndex = 3691;
            this.Klik2.Text = "2";
            this.Klik2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.Klik0.BackColor = System.Drawing.SystemColors.HotTrack;
            this.Klik0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.Klik0.Cursor = System.Windows.Forms.Cursors.Hand;
            this.Klik0.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Klik0.ForeColor = System.Drawing.Color.White;
            this.Klik0.Location = new System.Drawing.Point(2, 2);
            this.Klik0.Name = "Klik0";
            this.Klik0.Size = new System.Drawing.Size(61, 46);
            this.Klik0.TabIndex = 3699;
            this.Klik0.Text = "0";
            this.Klik0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.Klik3.BackColor = System.Drawing.SystemColors.HotTrack;
            this.Klik3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.Klik3.Cursor = System.Windows.Forms.Cursors.Hand;
            this.Klik3.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Klik3.ForeColor = System.Drawing.Color.White;
            this.Klik3.Location = new System.Drawing.Point(2, 140);
            this.Klik3.Name = "Klik3";
            this.Klik3.Size = new System.Drawing.Size(61, 46);
            this.Klik3.TabIndex = 3692;
            this.Klik3.Text = "3";
            this.Klik3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.Klik9.BackColor = System.Drawing.SystemColors.HotTrack;
            this.Klik9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.Klik9.Cursor = System.Windows.Forms.Cursors.Hand;
            this.Klik9.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Klik9.ForeColor = System.Drawing.Color.White;
            this.Klik9.Location = new System.Drawing.Point(2, 416);
            this.Klik9.Name = "Klik9";
            this.Klik9.Size = new System.Drawing.Size(61, 46);
            this.Klik9.TabIndex = 3698;
            this.Klik9.Text = "9";
            this.Klik9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.Klik4.BackColor = System.Drawing.SystemColors.HotTrack;
            this.Klik4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.Klik4.Cursor = System.Windows.Forms.Cursors.Hand;
            this.Klik4.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Klik4.ForeColor = System.Drawing.Color.White;
            this.Klik4.Location = new System.Drawing.Point(2, 186);
            this.Klik4.Name = "Klik4";
            this.Klik4.Size = new System.Drawing.Size(61, 46);
            this.Klik4.TabIndex = 3693;
            this.Klik4.Text = "4";
            this.Klik4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.Klik5.BackColor = System.Drawing.SystemColors.HotTrack;
            this.Klik5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.Klik5.Cursor = System.Windows.Forms.Cursors.Hand;
            this.Klik5.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Klik5.ForeColor = System.Drawing.Color.White;
            this.Klik5.Location = new System.Drawing.Point(2, 232);
            this.Klik5.Name = "Klik5";
            this.Klik5.Size = new System.Drawing.Size(61, 46);
            this.Klik5.TabIndex = 3694;
            this.Klik5.Text = "5";
            this.Klik5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.Klik7.BackColor = System.Drawing.SystemColors.HotTrack;
            this.Klik7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.Klik7.Cursor = System.Windows.Forms.Cursors.Hand;
            this.Klik7.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Klik7.ForeColor = System.Drawing.Color.White;
            this.Klik7.Location = new System.Drawing.Point(2, 324);
            this.Klik7.Name = "Klik7";
            this.Klik7.Size = new System.Drawing.Size(61, 46);
            this.Klik7.TabIndex = 3696;
            this.Klik7.Text = "7";
            this.Klik7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.Klik6.BackColor = System.Drawing.SystemColors.HotTrack;
            this.Klik6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.Klik6.Cursor = System.Windows.Forms.Cursors.Hand;
            this.Klik6.Font = new System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Klik6.ForeColor = System.Drawing.Color.White;
            this.Klik6.Location = new System.Drawing.Point(2, 278);
            this.Klik6.Name = "Klik6";
            this.Klik6.Size = new System.Drawing.Size(61, 46);
            this.Klik6.TabIndex = 3695;
            this.Klik6.Text = "6";
            this.Klik6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.evaluatiepanel.BackColor = System.Drawing.SystemColors.ActiveCaptionText;
            this.evaluatiepanel.Controls.Add(this.picBlij);
            this.evaluatiepanel.Controls.Add(this.picFier);
            this.evaluatiepanel.Controls.Add(this.picSip);
            this.evaluatiepanel.Controls.Add(this.PictureBox1);
            this.evaluatiepanel.Controls.Add(this.lbEv1);
            this.evaluatiepanel.Controls.Add(this.lbEv2);
            this.evaluatiepanel.Controls.Add(this.lbEv3);
            this.evaluatiepanel.Location = new System.Drawing.Point(-950, 450);
            this.evaluatiepanel.Name = "evaluatiepanel";
            this.evaluatiepanel.Size = new System.Drawing.Size(980, 600);
            this.evaluatiepanel.TabIndex = 5135;
            this.evaluatiepanel.Visible = false;
            this.picBlij.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
            this.picBlij.Image = ((System.Drawing.Image)(resources.GetObject("picBlij.Image")));
            this.picBlij.Location = new System.Drawing.Point(2, 2);
            this.picBlij.Name = "picBlij";
            this.picBlij.Size = new System.Drawing.Size(596, 596);
            this.picBlij.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.picBlij.TabIndex = 3658;
            this.picBlij.TabStop = false;
            this.picBlij.Visible = false;
            this.picFier.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
            this.picFier.Image = ((System.Drawing.Image)(resources.GetObject("picFier.Image")));
            this.picFier.Location = new System.Drawing.Point(2, 2);
            this.picFier.Name = "picFier";
            this.picFier.Size = new System.Drawing.Size(596, 596);
            this.picFier.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.picFier.TabIndex = 3657;
            this.picFier.TabStop = false;
            this.picFier.Visible = false;
            this.picSip.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
            this.picSip.Image = ((System.Drawing.Image)(resources.GetObject("picSip.Image")));
            this.picSip.Location = new System.Drawing.Point(2, 2);
            this.picSip.Name = "picSip";
            this.picSip.Size = new System.Drawing.Size(596, 596);
            this.picSip.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.picSip.TabIndex = 3656;
            this.picSip.TabStop = false;
            this.picSip.Visible = false;
            this.PictureBox1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
            this.PictureBox1.Location = new System.Drawing.Point(2, 2);
            this.PictureBox1.Name = "PictureBox1";
            this.PictureBox1.Size = new System.Drawing.Size(532, 596);
            this.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.PictureBox1.TabIndex = 3655;
            this.PictureBox1.TabStop = false;
            this.lbEv1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
            this.lbEv1.Font = new System.Drawing.Font("Arial", 36.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lbEv1.ForeColor = System.Drawing.Color.Red;
            this.lbEv1.Location = new System.Drawing.Point(582, 2);
            this.lbEv1.Name = "lbEv1";
            this.lbEv1.Size = new System.Drawing.Size(378, 300);
            this.lbEv1.TabIndex = 3646;
            this.lbEv1.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            this.lbEv2.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
            this.lbEv2.Font = new System.Drawing.Font("Arial", 36.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lbEv2.ForeColor = System.Drawing.Color.Red;
            this.lbEv2.Location = new System.Drawing.Point(599, 302);
            this.lbEv2.Name = "lbEv2";
            this.lbEv2.Size = new System.Drawing.Size(378, 127);
            this.lbEv2.TabIndex = 3645;
            this.lbEv2.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            this.lbEv3.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
            this.lbEv3.Font = new System.Drawing.Font("Arial", 27.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lbEv3.ForeColor = System.Drawing.Color.Blue;
            this.lbEv3.Location = new System.Drawing.Point(599, 422);
            this.lbEv3.Name = "lbEv3";
            this.lbEv3.Size = new System.Drawing.Size(378, 175);
            this.lbEv3.TabIndex = 3644;
            this.lbEv3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.webpanel.Controls.Add(this.btCyronoStop);
            this.webpanel.Controls.Add(this.tbCyrono);
            this.webpanel.Controls.Add(this.Cyrono);
            this.webpanel.Location = new System.Drawing.Point(-930, 500);
            this.webpanel.Name = "webpanel";
            this.webpanel.Size = new System.Drawing.Size(1000, 708);
            this.webpanel.TabIndex = 5136;
            this.webpanel.Visible = false;
            this.btCyronoStop.Cursor = System.Windows.Forms.Cursors.Hand;
            this.btCyronoStop.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btCyronoStop.Location = new System.Drawing.Point(409, 1);
            this.btCyronoStop.Name = "btCyronoStop";
            this.btCyronoStop.Size = new System.Drawing.Size(75, 23);
            this.btCyronoStop.TabIndex = 3037;
            this.btCyronoStop.Text = "Sluiten";
            this.btCyronoStop.UseVisualStyleBackColor = true;
            this.tbCyrono.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tbCyrono.Location = new System.Drawing.Point(1, 1);
            this.tbCyrono.Name = "tbCyrono";
            this.tbCyrono.Size = new System.Drawing.Size(408, 22);
            this.tbCyrono.TabIndex = 3036;
            this.tbCyrono.Text = "http://wiskunde.example/";
            this.Cyrono.Location = new System.Drawing.Point(0, 24);
            this.Cyrono.MinimumSize = new System.Drawing.Size(20, 20);
            this.Cyrono.Name = "Cyrono";
            this.Cyrono.Size = new System.Drawing.Size(984, 708);
            this.Cyrono.TabIndex = 3035;
            this.naampanel.Controls.Add(this.tijd);
            this.naampanel.Controls.Add(this.tempo);
            this.naampanel.Controls.Add(this.Label22);
            this.naampanel.Controls.Add(this.Panelx);
            this.naampanel.Controls.Add(this.Panely);
            this.naampanel.Controls.Add(this.voldoende);
            this.naampanel.Location = new System.Drawing.Point(-890, 550);
            this.naampanel.Name = "naampanel";
            this.naampanel.Size = new System.Drawing.Size(1000, 712);
            this.naampanel.TabIndex = 5140;
            this.tijd.AutoSize = true;
            this.tijd.Location = new System.Drawing.Point(73, 679);
            this.tijd.Name = "tijd";
            this.tijd.Size = new System.Drawing.Size(13, 13);
            this.tijd.TabIndex = 5128;
            this.tijd.Text = "+";
            this.tijd.Visible = false;
            this.tempo.AutoSize = true;
            this.tempo.Location = new System.Drawing.Point(47, 679);
            this.tempo.Name = "tempo";
            this.tempo.Size = new System.Drawing.Size(10, 13);
            this.tempo.TabIndex = 5127;
            this.tempo.Text = "-";
            this.tempo.Visible = false;
            this.Label22.AutoSize = true;
            this.Label22.Location = new System.Drawing.Point(27, 677);
            this.Label22.Name = "Label22";
            this.Label22.Size = new System.Drawing.Size(13, 13);
            this.Label22.TabIndex = 5126;
            this.Label22.Text = "+";
            this.Label22.Visible = false;
            this.Panelx.BackColor = System.Drawing.SystemColors.ActiveCaptionText;
            this.Panelx.Controls.Add(this.btOK);
            this.Panelx.Controls.Add(this.btSluit);
            this.Panelx.Controls.Add(this.Raad);
            this.Panelx.Controls.Add(this.Naam1);
            this.Panelx.Controls.Add(this.Naam4);
            this.Panelx.Controls.Add(this.Naam0);
            this.Panelx.Controls.Add(this.tbNaam);
            this.Panelx.Controls.Add(this.Label23);
            this.Panelx.Controls.Add(this.Naam3);
            this.Panelx.Controls.Add(this.tbFam);
            this.Panelx.Controls.Add(this.Naam5);
            this.Panelx.Controls.Add(this.Naam2);
            this.Panelx.Location = new System.Drawing.Point(616, 48);
            this.Panelx.Name = "Panelx";
            this.Panelx.Size = new System.Drawing.Size(364, 610);
            this.Panelx.TabIndex = 5125;
            this.btOK.AutoSize = true;
            this.btOK.BackColor = System.Drawing.Color.SandyBrown;
            this.btOK.Cursor = System.Windows.Forms.Cursors.Hand;
            this.btOK.Font = new System.Drawing.Font("Arial", 18.0F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btOK.Location = new System.Drawing.Point(146, 457);
            this.btOK.Name = "btOK";
            this.btOK.Size = new System.Drawing.Size(75, 39);
            this.btOK.TabIndex = 3725;
            this.btOK.Text = "O K";
            this.btOK.UseVisualStyleBackColor = false;
            this.btOK.Visible = false;
            this.btSluit.AutoSize = true;
            this.btSluit.BackColor = System.Drawing.Color.SandyBrown;
            this.btSluit.Cursor = System.Windows.Forms.Cursors.Hand;
            this.btSluit.Font = new System.Drawing.Font("Arial", 18.0F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btSluit.Location = new System.Drawing.Point(146, 457);
            this.btSluit.Name = "btSluit";
            this.btSluit.Size = new System.Drawing.Size(75, 39);
            this.btSluit.TabIndex = 3724;
            this.btSluit.Text = "O K";
            this.btSluit.UseVisualStyleBackColor = false;
            this.Raad.BackColor = System.Drawing.Color.FromArgb(224, 224, 224);
            this.Raad.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.Raad.Font = new System.Drawing.Font("Arial", 24.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Raad.ForeColor = System.Drawing.Color.Red;
            this.Raad.Location = new System.Drawing.Point(2, 1);
            this.Raad.Name = "Raad";
            this.Raad.Size = new System.Drawing.Size(360, 606);
            this.Raad.TabIndex = 3723;
            this.Raad.Text = "Eerst  je  roepnaam en  familienaam invullen !";
            this.Raad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.Raad.Visible = false;
            this.Naam1.BackColor = System.Drawing.Color.FromArgb(224, 224, 224);
            this.Naam1.Font = new System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Naam1.ForeColor = System.Drawing.Color.Red;
            this.Naam1.Location = new System.Drawing.Point(2, 2);
            this.Naam1.Name = "Naam1";
            this.Naam1.Size = new System.Drawing.Size(360, 110);
            this.Naam1.TabIndex = 3715;
            this.Naam1.Text = "In   het   vakje   onder   r o e p n a a m knippert   de   cursor.   Typ    daarin  je roepnaam.";
            this.Naam1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.Naam4.BackColor = System.Drawing.Color.FromArgb(224, 224, 224);
            this.Naam4.Font = new System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Naam4.ForeColor = System.Drawing.Color.Blue;
            this.Naam4.Location = new System.Drawing.Point(2, 365);
            this.Naam4.Name = "Naam4";
            this.Naam4.Size = new System.Drawing.Size(360, 88);
            this.Naam4.TabIndex = 3709;
            this.Naam4.Text = "Als   beide   vakjes   ingevuld   zijn,  klik  je  op  OK.";
            this.Naam4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.Naam0.BackColor = System.Drawing.Color.FromArgb(224, 224, 224);
            this.Naam0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.Naam0.Font = new System.Drawing.Font("Arial", 18.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Naam0.ForeColor = System.Drawing.Color.Black;
            this.Naam0.Location = new System.Drawing.Point(2, 532);
            this.Naam0.Name = "Naam0";
            this.Naam0.Size = new System.Drawing.Size(180, 40);
            this.Naam0.TabIndex = 3710;
            this.Naam0.Text = "roepnaam :";
            this.Naam0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.tbNaam.BackColor = System.Drawing.Color.Silver;
            this.tbNaam.Font = new System.Drawing.Font("Arial", 18.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tbNaam.ForeColor = System.Drawing.Color.Blue;
            this.tbNaam.Location = new System.Drawing.Point(2, 573);
            this.tbNaam.Name = "tbNaam";
            this.tbNaam.Size = new System.Drawing.Size(180, 35);
            this.tbNaam.TabIndex = 3711;
            this.tbNaam.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            this.Label23.BackColor = System.Drawing.Color.FromArgb(224, 224, 224);
            this.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.Label23.Font = new System.Drawing.Font("Arial", 18.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label23.ForeColor = System.Drawing.Color.Black;
            this.Label23.Location = new System.Drawing.Point(183, 532);
            this.Label23.Name = "Label23";
            this.Label23.Size = new System.Drawing.Size(179, 40);
            this.Label23.TabIndex = 3718;
            this.Label23.Text = "familienaam :";
            this.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.Naam3.BackColor = System.Drawing.Color.FromArgb(224, 224, 224);
            this.Naam3.Font = new System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Naam3.ForeColor = System.Drawing.Color.Red;
            this.Naam3.Location = new System.Drawing.Point(2, 213);
            this.Naam3.Name = "Naam3";
            this.Naam3.Size = new System.Drawing.Size(360, 160);
            this.Naam3.TabIndex = 3712;
            this.Naam3.Text = "Druk  daarna  op  de   TAB-toets en  tik   in  het  vakje  waarin  de  cursor knippert  je  familienaam.";
            this.Naam3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.tbFam.BackColor = System.Drawing.Color.Silver;
            this.tbFam.Font = new System.Drawing.Font("Arial", 18.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tbFam.ForeColor = System.Drawing.Color.Blue;
            this.tbFam.Location = new System.Drawing.Point(183, 573);
            this.tbFam.Name = "tbFam";
            this.tbFam.Size = new System.Drawing.Size(180, 35);
            this.tbFam.TabIndex = 3717;
            this.Naam5.BackColor = System.Drawing.Color.FromArgb(224, 224, 224);
            this.Naam5.Font = new System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Naam5.ForeColor = System.Drawing.Color.Blue;
            this.Naam5.Location = new System.Drawing.Point(2, 452);
            this.Naam5.Name = "Naam5";
            this.Naam5.Size = new System.Drawing.Size(360, 79);
            this.Naam5.TabIndex = 3713;
            this.Naam5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.Naam2.BackColor = System.Drawing.Color.FromArgb(224, 224, 224);
            this.Naam2.Font = new System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Naam2.ForeColor = System.Drawing.Color.Blue;
            this.Naam2.Location = new System.Drawing.Point(2, 111);
            this.Naam2.Name = "Naam2";
            this.Naam2.Size = new System.Drawing.Size(360, 102);
            this.Naam2.TabIndex = 3714;
            this.Naam2.Text = "-  dat   is   de   naam   waarmee  je  ouders  je aanspreken of roepen  -";
            this.Naam2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.Panely.BackColor = System.Drawing.SystemColors.ActiveCaptionText;
            this.Panely.Controls.Add(this.pic);
            this.Panely.Location = new System.Drawing.Point(24, 48);
            this.Panely.Name = "Panely";
            this.Panely.Size = new System.Drawing.Size(595, 610);
            this.Panely.TabIndex = 0;
            this.pic.Image = ((System.Drawing.Image)(resources.GetObject("pic.Image")));
            this.pic.Location = new System.Drawing.Point(2, 2);
            this.pic.Name = "pic";
            this.pic.Size = new System.Drawing.Size(590, 606);
            this.pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic.TabIndex = 3667;
            this.pic.TabStop = false;
            this.voldoende.AutoSize = true;
            this.voldoende.Location = new System.Drawing.Point(47, 489);
            this.voldoende.Name = "voldoende";
            this.voldoende.Size = new System.Drawing.Size(13, 13);
            this.voldoende.TabIndex = 3735;
            this.voldoende.Text = "+";
            this.voldoende.Visible = false;
            this.auteurspanel.Controls.Add(this.infopanel);
            this.auteurspanel.Cursor = System.Windows.Forms.Cursors.No;
            this.auteurspanel.Location = new System.Drawing.Point(-860, 600);
            this.auteurspanel.Name = "auteurspanel";
            this.auteurspanel.Size = new System.Drawing.Size(1000, 674);
            this.auteurspanel.TabIndex = 5141;
            this.auteurspanel.Visible = false;
            this.infopanel.BackColor = System.Drawing.Color.Blue;
            this.infopanel.Controls.Add(this.btSluiten);
            this.infopanel.Controls.Add(this.lbInfo1);
            this.infopanel.Controls.Add(this.lbInfo3);
            this.infopanel.Controls.Add(this.lbInfo2);
            this.infopanel.Controls.Add(this.lbInfo4);
            this.infopanel.Cursor = System.Windows.Forms.Cursors.No;
            this.infopanel.Location = new System.Drawing.Point(197, 102);
            this.infopanel.Name = "infopanel";
            this.infopanel.Size = new System.Drawing.Size(603, 503);
            this.infopanel.TabIndex = 5063;
            this.btSluiten.AutoSize = true;
            this.btSluiten.BackColor = System.Drawing.SystemColors.ControlLight;
            this.btSluiten.Cursor = System.Windows.Forms.Cursors.Hand;
            this.btSluiten.Font = new System.Drawing.Font("Arial", 15.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btSluiten.Location = new System.Drawing.Point(261, 446);
            this.btSluiten.Name = "btSluiten";
            this.btSluiten.Size = new System.Drawing.Size(89, 34);
            this.btSluiten.TabIndex = 3691;
            this.btSluiten.Text = "Sluiten";
            this.btSluiten.UseVisualStyleBackColor = false;
            this.btSluiten.Visible = false;
            this.lbInfo1.BackColor = System.Drawing.Color.FromArgb(224, 224, 224);
            this.lbInfo1.Font = new System.Drawing.Font("Arial", 15.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lbInfo1.ForeColor = System.Drawing.Color.Blue;
            this.lbInfo1.Location = new System.Drawing.Point(3, 3);
            this.lbInfo1.Name = "lbInfo1";
            this.lbInfo1.Size = new System.Drawing.Size(597, 149);
            this.lbInfo1.TabIndex = 3693;
            this.lbInfo1.Text = "Deze  wiskundesoftware  werd  door Alderix  Ixnerio ontworpen  met    V i s u a l    B a s i c   2005    en   geconverteerd  naar  V i s u a l   B a s i c  2010 van Microsoft.";
            this.lbInfo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.lbInfo3.BackColor = System.Drawing.Color.FromArgb(224, 224, 224);
            this.lbInfo3.Font = new System.Drawing.Font("Arial", 15.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lbInfo3.ForeColor = System.Drawing.Color.Blue;
            this.lbInfo3.Location = new System.Drawing.Point(3, 263);
            this.lbInfo3.Name = "lbInfo3";
            this.lbInfo3.Size = new System.Drawing.Size(597, 141);
            this.lbInfo3.TabIndex = 3695;
            this.lbInfo3.Text = "Meld   tekorten,   fouten,   suggesties, ...    via info@wiskunde.example";
            this.lbInfo3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.lbInfo2.BackColor = System.Drawing.Color.FromArgb(224, 224, 224);
            this.lbInfo2.Font = new System.Drawing.Font("Arial", 15.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lbInfo2.ForeColor = System.Drawing.Color.Blue;
            this.lbInfo2.Location = new System.Drawing.Point(3, 152);
            this.lbInfo2.Name = "lbInfo2";
            this.lbInfo2.Size = new System.Drawing.Size(597, 113);
            this.lbInfo2.TabIndex = 3692;
            this.lbInfo2.Text = "Deze  wiskundesofware  mag  vrij  gebruikt worden.";
            this.lbInfo2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.lbInfo4.BackColor = System.Drawing.Color.FromArgb(224, 224, 224);
            this.lbInfo4.Font = new System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lbInfo4.ForeColor = System.Drawing.Color.Blue;
            this.lbInfo4.Location = new System.Drawing.Point(3, 404);
            this.lbInfo4.Name = "lbInfo4";
            this.lbInfo4.Size = new System.Drawing.Size(597, 96);
            this.lbInfo4.TabIndex = 3694;
            this.lbInfo4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.Timer2400.Interval = 2400;
            this.BackColor = System.Drawing.SystemColors.GradientInactiveCaption;
            this.ClientSize = new System.Drawing.Size(1000, 681);
            this.ControlBox = false;
            this.Controls.Add(this.auteurspanel);
            this.Controls.Add(this.naampanel);
            this.Controls.Add(this.webpanel);
            this.Controls.Add(this.evaluatiepanel);
            this.Controls.Add(this.Panel1a);
            this.Controls.Add(this.Panel2);
            this.Controls.Add(this.Panel1);
            this.Controls.Add(this.punten);
            this.Controls.Add(this.uit);
            this.Controls.Add(this.aan);
            this.Controls.Add(this.btUit);
            this.Controls.Add(this.btAan);
            this.Controls.Add(this.audio);
            this.Controls.Add(this.auteur1);
            this.Controls.Add(this.webstek);
            this.Controls.Add(this.btStop);
            this.Controls.Add(this.goedx);
            this.Controls.Add(this.foutx);
            this.Controls.Add(this.MenuStrip1);
            this.MainMenuStrip = this.MenuStrip1;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "productenveld_2";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Productenveld-2";
            this.mn1.Click += new System.EventHandler(this.mn1_Click);
            this.mn2.Click += new System.EventHandler(this.mn2_Click);
            this.mn3.Click += new System.EventHandler(this.mn3_Click);
            this.mn4.Click += new System.EventHandler(this.mn4_Click);
            this.mnStop.Click += new System.EventHandler(this.mnStop_Click);
            this.btStop.Click += new System.EventHandler(this.btStop_Click);
            this.mnAuteur.Click += new System.EventHandler(this.mnAuteur_Click);
            this.btSluiten.Click += new System.EventHandler(this.btSluiten_Click);
            this.btSluit.Click += new System.EventHandler(this.btSluit_Click_1);
            this.btOK.Click += new System.EventHandler(this.btOK_Click_1);
            this.mnWebstek.Click += new System.EventHandler(this.mnWebstek_Click);
            this.webstek.Click += new System.EventHandler(this.webstek_Click);
            this.btCyronoStop.Click += new System.EventHandler(this.btCyronoStop_Click);
            this.btAan.Click += new System.EventHandler(this.btAan_Click);
            this.btUit.Click += new System.EventHandler(this.btUit_Click);
            this.Rapport.Click += new System.EventHandler(this.Rapport_Click);
            this.Timer100.Tick += new System.EventHandler(this.Timer100_Tick);
            this.Timer1200.Tick += new System.EventHandler(this.Timer1200_Tick);
            this.Klik0.Click += new System.EventHandler(this.Klik0_Click_1);
            this.Klik3.Click += new System.EventHandler(this.Klik3_Click_1);
            this.Klik4.Click += new System.EventHandler(this.Klik4_Click_1);
            this.Klik5.Click += new System.EventHandler(this.Klik5_Click_1);
            this.Klik6.Click += new System.EventHandler(this.Klik6_Click_1);
            this.Klik7.Click += new System.EventHandler(this.Klik7_Click_1);
            this.Klik9.Click += new System.EventHandler(this.Klik9_Click_1);
            this.lb40.Click += new System.EventHandler(this.lb40_Click_1);
            this.lb82.Click += new System.EventHandler(this.lb82_Click_1);
            this.lb83.Click += new System.EventHandler(this.lb83_Click_1);
            this.lb84.Click += new System.EventHandler(this.lb84_Click_1);
            this.lb85.Click += new System.EventHandler(this.lb85_Click_1);
            this.lb86.Click += new System.EventHandler(this.lb86_Click_1);
            this.lb87.Click += new System.EventHandler(this.lb87_Click_1);
            this.lb88.Click += new System.EventHandler(this.lb88_Click_1);
            this.lb89.Click += new System.EventHandler(this.lb89_Click_1);
            this.lb90.Click += new System.EventHandler(this.lb90_Click_1);
            this.lb91.Click += new System.EventHandler(this.lb91_Click_1);
            this.lb92.Click += new System.EventHandler(this.lb92_Click_1);
            this.lb93.Click += new System.EventHandler(this.lb93_Click_1);
            this.lb94.Click += new System.EventHandler(this.lb94_Click_1);
            this.lb95.Click += new System.EventHandler(this.lb95_Click_1);
            this.lb96.Click += new System.EventHandler(this.lb96_Click_1);
            this.lb97.Click += new System.EventHandler(this.lb97_Click_1);
            this.lb98.Click += new System.EventHandler(this.lb98_Click_1);
            this.lb99.Click += new System.EventHandler(this.lb99_Click_1);
            this.lb100.Click += new System.EventHandler(this.lb100_Click_1);
            this.MenuStrip1.ResumeLayout(false);
            this.MenuStrip1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.goedx)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.foutx)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.aan)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.audio)).EndInit();
            this.punten.ResumeLayout(false);
            this.punten.PerformLayout();
            this.Panel1.ResumeLayout(false);
            this.Panel2.ResumeLayout(false);
            this.Panel1b.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.vraagteken)).EndInit();
            this.Panel1a1.ResumeLayout(false);
            this.Panel1a2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.goed2)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.goed1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.fout1)).EndInit();
            this.Klik.ResumeLayout(false);
            this.evaluatiepanel.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.picBlij)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.picFier)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.picSip)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.PictureBox1)).EndInit();
            this.webpanel.ResumeLayout(false);
            this.webpanel.PerformLayout();
            this.naampanel.ResumeLayout(false);
            this.naampanel.PerformLayout();
            this.Panelx.ResumeLayout(false);
            this.Panelx.PerformLayout();
            this.Panely.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.pic)).EndInit();
            this.auteurspanel.ResumeLayout(false);
            this.infopanel.ResumeLayout(false);
            this.infopanel.PerformLayout();
            this.ResumeLayout(false);
            this.PerformLayout();
        }

        // The places of the ten columns and rows of a field; the code puts the question mark on them.
        private static readonly int[] Plaats = { 47, 90, 133, 176, 219, 267, 310, 353, 396, 439 };

        // One square of a field in column k and row r: the headers (row or column 0) hold the factors, the corner an X.
        private System.Windows.Forms.Label Vak(System.Windows.Forms.Panel veld, string naam, int k, int r)
        {
            System.Windows.Forms.Label vak = new System.Windows.Forms.Label();
            vak.BackColor = k == 0 && r == 0 ? System.Drawing.Color.FromArgb(192, 255, 192) : k == 0 || r == 0 ? System.Drawing.Color.FromArgb(192, 255, 255) : System.Drawing.Color.LemonChiffon;
            vak.BorderStyle = k == 0 || r == 0 ? System.Windows.Forms.BorderStyle.Fixed3D : System.Windows.Forms.BorderStyle.FixedSingle;
            vak.Font = new System.Drawing.Font("Arial", 15.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            vak.ForeColor = k == 0 && r == 0 ? System.Drawing.Color.Magenta : k == 0 || r == 0 ? System.Drawing.Color.Blue : System.Drawing.Color.Red;
            vak.Location = new System.Drawing.Point(k == 0 ? 4 : Plaats[k - 1], r == 0 ? 4 : Plaats[r - 1]);
            vak.Name = naam;
            vak.Size = new System.Drawing.Size(40, 40);
            vak.Text = k == 0 && r == 0 ? "X" : k == 0 || r == 0 ? (k + r).ToString() : "";
            vak.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            veld.Controls.Add(vak);
            return vak;
        }
    }
}
