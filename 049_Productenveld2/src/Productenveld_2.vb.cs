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
        internal virtual Label lb163 { get; set; }
        internal virtual Label lb162 { get; set; }
        internal virtual Label lb161 { get; set; }
        internal virtual Label lb160 { get; set; }
        internal virtual Label lb159 { get; set; }
        internal virtual Label lb158 { get; set; }
        internal virtual Label lb157 { get; set; }
        internal virtual Label lb156 { get; set; }
        internal virtual Label lb155 { get; set; }
        internal virtual Label lb154 { get; set; }
        internal virtual Label lb153 { get; set; }
        internal virtual Label lb152 { get; set; }
        internal virtual Label lb151 { get; set; }
        internal virtual Label lb150 { get; set; }
        internal virtual Label lb149 { get; set; }
        internal virtual Label lb148 { get; set; }
        internal virtual Label lb147 { get; set; }
        internal virtual Label lb146 { get; set; }
        internal virtual Label lb145 { get; set; }
        internal virtual Label lb144 { get; set; }
        internal virtual Label lb143 { get; set; }
        internal virtual Label lb142 { get; set; }
        internal virtual Label lb141 { get; set; }
        internal virtual Label lb139 { get; set; }
        internal virtual Label lb138 { get; set; }
        internal virtual Label lb137 { get; set; }
        internal virtual Label lb136 { get; set; }
        internal virtual Label lb135 { get; set; }
        internal virtual Label lb134 { get; set; }
        internal virtual Label lb133 { get; set; }
        internal virtual Label lb132 { get; set; }
        internal virtual Label lb131 { get; set; }
        internal virtual Label lb130 { get; set; }
        internal virtual Label lb129 { get; set; }
        internal virtual Label lb128 { get; set; }
        internal virtual Label lb127 { get; set; }
        internal virtual Label lb126 { get; set; }
        internal virtual Label lb125 { get; set; }
        internal virtual Label lb124 { get; set; }
        internal virtual Label lb123 { get; set; }
        internal virtual Label lb122 { get; set; }
        internal virtual Label lb121 { get; set; }
        internal virtual Label lb120 { get; set; }
        internal virtual Label lb119 { get; set; }
        internal virtual Label lb118 { get; set; }
        internal virtual Label lb117 { get; set; }
        internal virtual Label lb116 { get; set; }
        internal virtual Label lb115 { get; set; }
        internal virtual Label lb114 { get; set; }
        internal virtual Label lb113 { get; set; }
        internal virtual Label lb112 { get; set; }
        internal virtual Label lb111 { get; set; }
        internal virtual Label lb110 { get; set; }
        internal virtual Label lb109 { get; set; }
        internal virtual Label lb108 { get; set; }
        internal virtual Label lb107 { get; set; }
        internal virtual Label lb106 { get; set; }
        internal virtual Label lb105 { get; set; }
        internal virtual Label lb104 { get; set; }
        internal virtual Label lb103 { get; set; }
        internal virtual Label lb102 { get; set; }
        internal virtual Label lb101 { get; set; }
        internal virtual Label raady { get; set; }
        /// <summary>
        /// The exercise rows 1 to 4 each repeat the same pattern of controls: factor a, keer,
        /// factor b, is and product. A new row must follow that same pattern so that code handling
        /// the rows alike keeps working.
        /// </summary>
        internal virtual Panel Panel1b4 { get; set; }
        internal virtual Label keer4 { get; set; }
        internal virtual Label fact4a { get; set; }
        internal virtual Label fact4b { get; set; }
        internal virtual Label is4 { get; set; }
        internal virtual Label prod4 { get; set; }
        internal virtual Panel Panel1b3 { get; set; }
        internal virtual Label keer3 { get; set; }
        internal virtual Label fact3b { get; set; }
        internal virtual Label fact3a { get; set; }
        internal virtual Label is3 { get; set; }
        internal virtual Label prod3 { get; set; }
        internal virtual Panel Panel1b2 { get; set; }
        internal virtual Label fact2b { get; set; }
        internal virtual Label keer2 { get; set; }
        internal virtual Label is2 { get; set; }
        internal virtual Label prod2 { get; set; }
        internal virtual Label fact2a { get; set; }
        internal virtual Panel Panel1b1 { get; set; }
        internal virtual Label keer1 { get; set; }
        internal virtual Label is1 { get; set; }
        internal virtual Label prod1 { get; set; }
        internal virtual Label fact1b { get; set; }
        internal virtual Label fact1a { get; set; }
        internal virtual PictureBox pic0 { get; set; }
        internal virtual Button btHulp { get; set; }
        internal virtual Panel Panel1a1 { get; set; }
        internal virtual Label Som2 { get; set; }
        internal virtual Label Som1 { get; set; }
        internal virtual Panel Panel1a2 { get; set; }
        internal virtual Label Hon3 { get; set; }
        internal virtual Label Hon2 { get; set; }
        internal virtual Label Hon1 { get; set; }
        internal virtual Label titel { get; set; }
        internal virtual Label raad4 { get; set; }
        internal virtual Label raad3 { get; set; }
        internal virtual Label raad1 { get; set; }
        internal virtual Label raad2 { get; set; }
        internal virtual Label raadx { get; set; }
        internal virtual Label raad0 { get; set; }
        internal virtual Label lbKlik { get; set; }
        internal virtual PictureBox goed2 { get; set; }
        internal virtual PictureBox goed1 { get; set; }
        internal virtual PictureBox fout1 { get; set; }
        /// <summary>
        /// The Klik0 to Klik9 and KlikX labels each exist as a separate property. Adding or
        /// removing one means updating every place that refers to the set.
        /// </summary>
        internal virtual Panel Klik { get; set; }
        internal virtual Label KlikX { get; set; }
        internal virtual Label Klik8 { get; set; }
        internal virtual Label Klik1 { get; set; }
        internal virtual Label Klik2 { get; set; }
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
        internal virtual Label lb81 { get; set; }
        internal virtual Label lb80 { get; set; }
        internal virtual Label lb79 { get; set; }
        internal virtual Label lb78 { get; set; }
        internal virtual Label lb77 { get; set; }
        internal virtual Label lb76 { get; set; }
        internal virtual Label lb75 { get; set; }
        internal virtual Label lb74 { get; set; }
        internal virtual Label lb73 { get; set; }
        internal virtual Label lb72 { get; set; }
        internal virtual Label lb71 { get; set; }
        internal virtual Label lb70 { get; set; }
        internal virtual Label lb69 { get; set; }
        internal virtual Label lb68 { get; set; }
        internal virtual Label lb67 { get; set; }
        internal virtual Label lb66 { get; set; }
        internal virtual Label lb65 { get; set; }
        internal virtual Label lb64 { get; set; }
        internal virtual Label lb63 { get; set; }
        internal virtual Label lb62 { get; set; }
        internal virtual Label lb61 { get; set; }
        internal virtual Label lb60 { get; set; }
        internal virtual Label lb59 { get; set; }
        internal virtual Label lb58 { get; set; }
        internal virtual Label lb57 { get; set; }
        internal virtual Label lb56 { get; set; }
        internal virtual Label lb55 { get; set; }
        internal virtual Label lb54 { get; set; }
        internal virtual Label lb53 { get; set; }
        internal virtual Label lb52 { get; set; }
        internal virtual Label lb51 { get; set; }
        internal virtual Label lb50 { get; set; }
        internal virtual Label lb49 { get; set; }
        internal virtual Label lb48 { get; set; }
        internal virtual Label lb47 { get; set; }
        internal virtual Label lb46 { get; set; }
        internal virtual Label lb45 { get; set; }
        internal virtual Label lb44 { get; set; }
        internal virtual Label lb43 { get; set; }
        internal virtual Label lb42 { get; set; }
        internal virtual Label lb41 { get; set; }
        internal virtual Label lb39 { get; set; }
        internal virtual Label lb38 { get; set; }
        internal virtual Label lb37 { get; set; }
        internal virtual Label lb36 { get; set; }
        internal virtual Label lb35 { get; set; }
        internal virtual Label lb34 { get; set; }
        internal virtual Label lb33 { get; set; }
        internal virtual Label lb32 { get; set; }
        internal virtual Label lb31 { get; set; }
        internal virtual Label lb30 { get; set; }
        internal virtual Label lb29 { get; set; }
        internal virtual Label lb28 { get; set; }
        internal virtual Label lb27 { get; set; }
        internal virtual Label lb26 { get; set; }
        internal virtual Label lb25 { get; set; }
        internal virtual Label lb24 { get; set; }
        internal virtual Label lb23 { get; set; }
        internal virtual Label lb22 { get; set; }
        internal virtual Label lb21 { get; set; }
        internal virtual Label lb20 { get; set; }
        internal virtual Label lb19 { get; set; }
        internal virtual Label lb18 { get; set; }
        internal virtual Label lb17 { get; set; }
        internal virtual Label lb16 { get; set; }
        internal virtual Label lb15 { get; set; }
        internal virtual Label lb14 { get; set; }
        internal virtual Label lb13 { get; set; }
        internal virtual Label lb12 { get; set; }
        internal virtual Label lb11 { get; set; }
        internal virtual Label lb10 { get; set; }
        internal virtual Label lb9 { get; set; }
        internal virtual Label lb8 { get; set; }
        internal virtual Label lb7 { get; set; }
        internal virtual Label lb6 { get; set; }
        internal virtual Label lb5 { get; set; }
        internal virtual Label lb4 { get; set; }
        internal virtual Label lb3 { get; set; }
        internal virtual Label lb2 { get; set; }
        internal virtual Label lb1 { get; set; }
        /// <summary>
        /// This third timer is declared last, apart from the other two. Its position makes no
        /// difference to how it behaves.
        /// </summary>
        internal virtual Timer Timer2400 { get; set; }
    }
}
