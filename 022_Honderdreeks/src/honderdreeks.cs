using System.ComponentModel;
using System.Data.SqlServerCe;
using System.Diagnostics;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using AxWMPLib;
using System.Windows.Forms;

namespace Honderdreeks
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class honderdreeks : global::System.Windows.Forms.Form
    {
        /// <summary>
        /// Container that the designer gives non-visual components such as timers, so that
        /// disposing the form disposes them too. It stays null when no such component is
        /// registered.
        /// </summary>
        private System.ComponentModel.IContainer components;
        /// <summary>
        /// Every field below carries this attribute, whose string must match the field name without
        /// its leading underscore. Other code reaches the control through the property of that
        /// name. If you rename a field or that property, change the string to match, or tools that
        /// rely on the attribute lose the link.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("MenuStrip1")]
        private System.Windows.Forms.MenuStrip _MenuStrip1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel1")]
        private System.Windows.Forms.Panel _Panel1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel2")]
        private System.Windows.Forms.Panel _Panel2;
        [System.Runtime.CompilerServices.AccessedThroughProperty("raad3")]
        private System.Windows.Forms.Label _raad3;
        [System.Runtime.CompilerServices.AccessedThroughProperty("raad2")]
        private System.Windows.Forms.Label _raad2;
        [System.Runtime.CompilerServices.AccessedThroughProperty("raad1")]
        private System.Windows.Forms.Label _raad1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("raad0")]
        private System.Windows.Forms.Label _raad0;
        [System.Runtime.CompilerServices.AccessedThroughProperty("btStop")]
        private System.Windows.Forms.Button _btStop;
        [System.Runtime.CompilerServices.AccessedThroughProperty("goedx")]
        private System.Windows.Forms.PictureBox _goedx;
        [System.Runtime.CompilerServices.AccessedThroughProperty("foutx")]
        private System.Windows.Forms.PictureBox _foutx;
        [System.Runtime.CompilerServices.AccessedThroughProperty("mn0")]
        private System.Windows.Forms.ToolStripMenuItem _mn0;
        [System.Runtime.CompilerServices.AccessedThroughProperty("mn1")]
        private System.Windows.Forms.ToolStripMenuItem _mn1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("mn2")]
        private System.Windows.Forms.ToolStripMenuItem _mn2;
        [System.Runtime.CompilerServices.AccessedThroughProperty("mn3")]
        private System.Windows.Forms.ToolStripMenuItem _mn3;
        [System.Runtime.CompilerServices.AccessedThroughProperty("mn4")]
        private System.Windows.Forms.ToolStripMenuItem _mn4;
        [System.Runtime.CompilerServices.AccessedThroughProperty("mnStop")]
        private System.Windows.Forms.ToolStripMenuItem _mnStop;
        [System.Runtime.CompilerServices.AccessedThroughProperty("mnInfo")]
        private System.Windows.Forms.ToolStripMenuItem _mnInfo;
        [System.Runtime.CompilerServices.AccessedThroughProperty("mnAuteur")]
        private System.Windows.Forms.ToolStripMenuItem _mnAuteur;
        [System.Runtime.CompilerServices.AccessedThroughProperty("mnWebstek")]
        private System.Windows.Forms.ToolStripMenuItem _mnWebstek;
        /// <summary>
        /// The three timers are Windows Forms timers. Their Tick events run on the UI thread, so
        /// handlers can touch these controls directly, but a long handler holds up input and
        /// painting.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Timer100")]
        private System.Windows.Forms.Timer _Timer100;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Timer1500")]
        private System.Windows.Forms.Timer _Timer1500;
        [System.Runtime.CompilerServices.AccessedThroughProperty("auteur1")]
        private System.Windows.Forms.Label _auteur1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("webstek")]
        private System.Windows.Forms.Label _webstek;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel2a")]
        private System.Windows.Forms.Panel _Panel2a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("mn5")]
        private System.Windows.Forms.ToolStripMenuItem _mn5;
        [System.Runtime.CompilerServices.AccessedThroughProperty("mn6")]
        private System.Windows.Forms.ToolStripMenuItem _mn6;
        [System.Runtime.CompilerServices.AccessedThroughProperty("mn7")]
        private System.Windows.Forms.ToolStripMenuItem _mn7;
        [System.Runtime.CompilerServices.AccessedThroughProperty("mn8")]
        private System.Windows.Forms.ToolStripMenuItem _mn8;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel1a")]
        private System.Windows.Forms.Panel _Panel1a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("vb1")]
        private System.Windows.Forms.Panel _vb1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("plus2")]
        private System.Windows.Forms.Label _plus2;
        [System.Runtime.CompilerServices.AccessedThroughProperty("is2")]
        private System.Windows.Forms.Label _is2;
        [System.Runtime.CompilerServices.AccessedThroughProperty("een3")]
        private System.Windows.Forms.Label _een3;
        [System.Runtime.CompilerServices.AccessedThroughProperty("tien4")]
        private System.Windows.Forms.Label _tien4;
        [System.Runtime.CompilerServices.AccessedThroughProperty("een4")]
        private System.Windows.Forms.Label _een4;
        [System.Runtime.CompilerServices.AccessedThroughProperty("tien3")]
        private System.Windows.Forms.Label _tien3;
        [System.Runtime.CompilerServices.AccessedThroughProperty("plus1")]
        private System.Windows.Forms.Label _plus1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("is1")]
        private System.Windows.Forms.Label _is1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("een1")]
        private System.Windows.Forms.Label _een1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("tien2")]
        private System.Windows.Forms.Label _tien2;
        [System.Runtime.CompilerServices.AccessedThroughProperty("een2")]
        private System.Windows.Forms.Label _een2;
        [System.Runtime.CompilerServices.AccessedThroughProperty("tien1")]
        private System.Windows.Forms.Label _tien1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("een2x")]
        private System.Windows.Forms.Label _een2x;
        [System.Runtime.CompilerServices.AccessedThroughProperty("een1x")]
        private System.Windows.Forms.Label _een1x;
        [System.Runtime.CompilerServices.AccessedThroughProperty("tien2x")]
        private System.Windows.Forms.Label _tien2x;
        [System.Runtime.CompilerServices.AccessedThroughProperty("tien1x")]
        private System.Windows.Forms.Label _tien1x;
        [System.Runtime.CompilerServices.AccessedThroughProperty("E15")]
        private System.Windows.Forms.Label _E15;
        [System.Runtime.CompilerServices.AccessedThroughProperty("E14")]
        private System.Windows.Forms.Label _E14;
        [System.Runtime.CompilerServices.AccessedThroughProperty("E12")]
        private System.Windows.Forms.Label _E12;
        [System.Runtime.CompilerServices.AccessedThroughProperty("E13")]
        private System.Windows.Forms.Label _E13;
        [System.Runtime.CompilerServices.AccessedThroughProperty("E11")]
        private System.Windows.Forms.Label _E11;
        [System.Runtime.CompilerServices.AccessedThroughProperty("T12")]
        private System.Windows.Forms.Label _T12;
        [System.Runtime.CompilerServices.AccessedThroughProperty("T11")]
        private System.Windows.Forms.Label _T11;
        [System.Runtime.CompilerServices.AccessedThroughProperty("T15")]
        private System.Windows.Forms.Label _T15;
        [System.Runtime.CompilerServices.AccessedThroughProperty("T14")]
        private System.Windows.Forms.Label _T14;
        [System.Runtime.CompilerServices.AccessedThroughProperty("T13")]
        private System.Windows.Forms.Label _T13;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel2a1")]
        private System.Windows.Forms.Panel _Panel2a1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("T2")]
        private System.Windows.Forms.Label _T2;
        [System.Runtime.CompilerServices.AccessedThroughProperty("T3")]
        private System.Windows.Forms.Label _T3;
        [System.Runtime.CompilerServices.AccessedThroughProperty("T4")]
        private System.Windows.Forms.Label _T4;
        [System.Runtime.CompilerServices.AccessedThroughProperty("T5")]
        private System.Windows.Forms.Label _T5;
        [System.Runtime.CompilerServices.AccessedThroughProperty("T6")]
        private System.Windows.Forms.Label _T6;
        [System.Runtime.CompilerServices.AccessedThroughProperty("T7")]
        private System.Windows.Forms.Label _T7;
        [System.Runtime.CompilerServices.AccessedThroughProperty("T8")]
        private System.Windows.Forms.Label _T8;
        [System.Runtime.CompilerServices.AccessedThroughProperty("T9")]
        private System.Windows.Forms.Label _T9;
        [System.Runtime.CompilerServices.AccessedThroughProperty("T1")]
        private System.Windows.Forms.Label _T1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("E2")]
        private System.Windows.Forms.Label _E2;
        [System.Runtime.CompilerServices.AccessedThroughProperty("E1")]
        private System.Windows.Forms.Label _E1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("E3")]
        private System.Windows.Forms.Label _E3;
        [System.Runtime.CompilerServices.AccessedThroughProperty("E4")]
        private System.Windows.Forms.Label _E4;
        [System.Runtime.CompilerServices.AccessedThroughProperty("E5")]
        private System.Windows.Forms.Label _E5;
        [System.Runtime.CompilerServices.AccessedThroughProperty("E6")]
        private System.Windows.Forms.Label _E6;
        [System.Runtime.CompilerServices.AccessedThroughProperty("E7")]
        private System.Windows.Forms.Label _E7;
        [System.Runtime.CompilerServices.AccessedThroughProperty("E8")]
        private System.Windows.Forms.Label _E8;
        [System.Runtime.CompilerServices.AccessedThroughProperty("E9")]
        private System.Windows.Forms.Label _E9;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel2a3")]
        private System.Windows.Forms.Panel _Panel2a3;
        [System.Runtime.CompilerServices.AccessedThroughProperty("tbTa")]
        private System.Windows.Forms.TextBox _tbTa;
        [System.Runtime.CompilerServices.AccessedThroughProperty("tbT")]
        private System.Windows.Forms.TextBox _tbT;
        [System.Runtime.CompilerServices.AccessedThroughProperty("tbEa")]
        private System.Windows.Forms.TextBox _tbEa;
        [System.Runtime.CompilerServices.AccessedThroughProperty("tbE")]
        private System.Windows.Forms.TextBox _tbE;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel10")]
        private System.Windows.Forms.Panel _Panel10;
        [System.Runtime.CompilerServices.AccessedThroughProperty("hulp")]
        private System.Windows.Forms.Label _hulp;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb12")]
        private System.Windows.Forms.Label _lb12;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb13")]
        private System.Windows.Forms.Label _lb13;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb14")]
        private System.Windows.Forms.Label _lb14;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb15")]
        private System.Windows.Forms.Label _lb15;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb16")]
        private System.Windows.Forms.Label _lb16;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb17")]
        private System.Windows.Forms.Label _lb17;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb18")]
        private System.Windows.Forms.Label _lb18;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb19")]
        private System.Windows.Forms.Label _lb19;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb20")]
        private System.Windows.Forms.Label _lb20;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb11")]
        private System.Windows.Forms.Label _lb11;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb2")]
        private System.Windows.Forms.Label _lb2;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb3")]
        private System.Windows.Forms.Label _lb3;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb4")]
        private System.Windows.Forms.Label _lb4;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb5")]
        private System.Windows.Forms.Label _lb5;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb6")]
        private System.Windows.Forms.Label _lb6;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb7")]
        private System.Windows.Forms.Label _lb7;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb8")]
        private System.Windows.Forms.Label _lb8;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb9")]
        private System.Windows.Forms.Label _lb9;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb10")]
        private System.Windows.Forms.Label _lb10;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb1")]
        private System.Windows.Forms.Label _lb1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("bthulp")]
        private System.Windows.Forms.Button _bthulp;
        [System.Runtime.CompilerServices.AccessedThroughProperty("btOef")]
        private System.Windows.Forms.Button _btOef;
        [System.Runtime.CompilerServices.AccessedThroughProperty("fout1")]
        private System.Windows.Forms.PictureBox _fout1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("goed3")]
        private System.Windows.Forms.PictureBox _goed3;
        [System.Runtime.CompilerServices.AccessedThroughProperty("goed1")]
        private System.Windows.Forms.PictureBox _goed1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("goed2")]
        private System.Windows.Forms.PictureBox _goed2;
        /// <summary>
        /// This is an ActiveX host control. It needs the Windows Media Player COM component
        /// registered on the machine, or the form fails while it is being built. Run the process as
        /// STA, as Windows Forms requires.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("audio")]
        private AxWMPLib.AxWindowsMediaPlayer _audio;
        [System.Runtime.CompilerServices.AccessedThroughProperty("btAan")]
        private System.Windows.Forms.Button _btAan;
        [System.Runtime.CompilerServices.AccessedThroughProperty("btUit")]
        private System.Windows.Forms.Button _btUit;
        [System.Runtime.CompilerServices.AccessedThroughProperty("aan")]
        private System.Windows.Forms.PictureBox _aan;
        [System.Runtime.CompilerServices.AccessedThroughProperty("uit")]
        private System.Windows.Forms.Label _uit;
        [System.Runtime.CompilerServices.AccessedThroughProperty("mnRapport")]
        private System.Windows.Forms.ToolStripMenuItem _mnRapport;
        /// <summary>
        /// A Process component owned by the form. Starting it launches a separate program, which
        /// keeps running on its own after this form closes.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("ProcessRapport")]
        private System.Diagnostics.Process _ProcessRapport;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Timer80")]
        private System.Windows.Forms.Timer _Timer80;
        [System.Runtime.CompilerServices.AccessedThroughProperty("punten")]
        private System.Windows.Forms.Panel _punten;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbTel8")]
        private System.Windows.Forms.Label _lbTel8;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbTel9")]
        private System.Windows.Forms.Label _lbTel9;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label1")]
        private System.Windows.Forms.Label _Label1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbTel5")]
        private System.Windows.Forms.Label _lbTel5;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbTel6")]
        private System.Windows.Forms.Label _lbTel6;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbTel7")]
        private System.Windows.Forms.Label _lbTel7;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbTel4")]
        private System.Windows.Forms.Label _lbTel4;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label54")]
        private System.Windows.Forms.Label _Label54;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbOp")]
        private System.Windows.Forms.Label _lbOp;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbTel1")]
        private System.Windows.Forms.Label _lbTel1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label52")]
        private System.Windows.Forms.Label _Label52;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbTel2")]
        private System.Windows.Forms.Label _lbTel2;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbTel3")]
        private System.Windows.Forms.Label _lbTel3;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label55")]
        private System.Windows.Forms.Label _Label55;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbTot")]
        private System.Windows.Forms.Label _lbTot;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbGoed")]
        private System.Windows.Forms.Label _lbGoed;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label53")]
        private System.Windows.Forms.Label _Label53;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbFout")]
        private System.Windows.Forms.Label _lbFout;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel3")]
        private System.Windows.Forms.Panel _Panel3;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb20a")]
        private System.Windows.Forms.Label _lb20a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb11a")]
        private System.Windows.Forms.Label _lb11a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb12a")]
        private System.Windows.Forms.Label _lb12a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb13a")]
        private System.Windows.Forms.Label _lb13a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb14a")]
        private System.Windows.Forms.Label _lb14a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb15a")]
        private System.Windows.Forms.Label _lb15a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb16a")]
        private System.Windows.Forms.Label _lb16a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb17a")]
        private System.Windows.Forms.Label _lb17a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb18a")]
        private System.Windows.Forms.Label _lb18a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb19a")]
        private System.Windows.Forms.Label _lb19a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb10a")]
        private System.Windows.Forms.Label _lb10a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb1a")]
        private System.Windows.Forms.Label _lb1a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb2a")]
        private System.Windows.Forms.Label _lb2a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb3a")]
        private System.Windows.Forms.Label _lb3a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb4a")]
        private System.Windows.Forms.Label _lb4a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb5a")]
        private System.Windows.Forms.Label _lb5a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb6a")]
        private System.Windows.Forms.Label _lb6a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb7a")]
        private System.Windows.Forms.Label _lb7a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb8a")]
        private System.Windows.Forms.Label _lb8a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb9a")]
        private System.Windows.Forms.Label _lb9a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Titel")]
        private System.Windows.Forms.Label _Titel;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel2a2")]
        private System.Windows.Forms.Panel _Panel2a2;
        [System.Runtime.CompilerServices.AccessedThroughProperty("E3a")]
        private System.Windows.Forms.Label _E3a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("E4a")]
        private System.Windows.Forms.Label _E4a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("E5a")]
        private System.Windows.Forms.Label _E5a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("E6a")]
        private System.Windows.Forms.Label _E6a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("E7a")]
        private System.Windows.Forms.Label _E7a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("E8a")]
        private System.Windows.Forms.Label _E8a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("E9a")]
        private System.Windows.Forms.Label _E9a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("T2a")]
        private System.Windows.Forms.Label _T2a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("T3a")]
        private System.Windows.Forms.Label _T3a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("T4a")]
        private System.Windows.Forms.Label _T4a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("T5a")]
        private System.Windows.Forms.Label _T5a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("T6a")]
        private System.Windows.Forms.Label _T6a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("T7a")]
        private System.Windows.Forms.Label _T7a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("T8a")]
        private System.Windows.Forms.Label _T8a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("T9a")]
        private System.Windows.Forms.Label _T9a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("T1a")]
        private System.Windows.Forms.Label _T1a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("E2a")]
        private System.Windows.Forms.Label _E2a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("E1a")]
        private System.Windows.Forms.Label _E1a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("vb2")]
        private System.Windows.Forms.Panel _vb2;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label3")]
        private System.Windows.Forms.Label _Label3;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label5")]
        private System.Windows.Forms.Label _Label5;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label6")]
        private System.Windows.Forms.Label _Label6;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label7")]
        private System.Windows.Forms.Label _Label7;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label8")]
        private System.Windows.Forms.Label _Label8;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label9")]
        private System.Windows.Forms.Label _Label9;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label10")]
        private System.Windows.Forms.Label _Label10;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label11")]
        private System.Windows.Forms.Label _Label11;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label12")]
        private System.Windows.Forms.Label _Label12;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label13")]
        private System.Windows.Forms.Label _Label13;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label14")]
        private System.Windows.Forms.Label _Label14;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label15")]
        private System.Windows.Forms.Label _Label15;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label16")]
        private System.Windows.Forms.Label _Label16;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label17")]
        private System.Windows.Forms.Label _Label17;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label18")]
        private System.Windows.Forms.Label _Label18;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label19")]
        private System.Windows.Forms.Label _Label19;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label20")]
        private System.Windows.Forms.Label _Label20;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label21")]
        private System.Windows.Forms.Label _Label21;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label22")]
        private System.Windows.Forms.Label _Label22;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label23")]
        private System.Windows.Forms.Label _Label23;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label24")]
        private System.Windows.Forms.Label _Label24;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label25")]
        private System.Windows.Forms.Label _Label25;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label26")]
        private System.Windows.Forms.Label _Label26;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label27")]
        private System.Windows.Forms.Label _Label27;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label28")]
        private System.Windows.Forms.Label _Label28;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label29")]
        private System.Windows.Forms.Label _Label29;
        /// <summary>
        /// oef1 and oef2 are separate panels for the two exercise layouts. Their TextBoxes hold
        /// pupil input as plain text, so any reader of them must handle empty or non-numeric
        /// entries.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("oef1")]
        private System.Windows.Forms.Panel _oef1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel2b1")]
        private System.Windows.Forms.Panel _Panel2b1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("term2")]
        private System.Windows.Forms.TextBox _term2;
        [System.Runtime.CompilerServices.AccessedThroughProperty("term1")]
        private System.Windows.Forms.TextBox _term1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("plus1a")]
        private System.Windows.Forms.Label _plus1a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel2b4")]
        private System.Windows.Forms.Panel _Panel2b4;
        [System.Runtime.CompilerServices.AccessedThroughProperty("som4")]
        private System.Windows.Forms.TextBox _som4;
        [System.Runtime.CompilerServices.AccessedThroughProperty("som3")]
        private System.Windows.Forms.TextBox _som3;
        [System.Runtime.CompilerServices.AccessedThroughProperty("is2a")]
        private System.Windows.Forms.Label _is2a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("is1a")]
        private System.Windows.Forms.Label _is1a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel2b2")]
        private System.Windows.Forms.Panel _Panel2b2;
        [System.Runtime.CompilerServices.AccessedThroughProperty("som2")]
        private System.Windows.Forms.TextBox _som2;
        [System.Runtime.CompilerServices.AccessedThroughProperty("som1")]
        private System.Windows.Forms.TextBox _som1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel2b3")]
        private System.Windows.Forms.Panel _Panel2b3;
        [System.Runtime.CompilerServices.AccessedThroughProperty("term4")]
        private System.Windows.Forms.TextBox _term4;
        [System.Runtime.CompilerServices.AccessedThroughProperty("term3")]
        private System.Windows.Forms.TextBox _term3;
        [System.Runtime.CompilerServices.AccessedThroughProperty("plus2a")]
        private System.Windows.Forms.Label _plus2a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("vb4")]
        private System.Windows.Forms.Panel _vb4;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label45")]
        private System.Windows.Forms.Label _Label45;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label60")]
        private System.Windows.Forms.Label _Label60;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label61")]
        private System.Windows.Forms.Label _Label61;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label62")]
        private System.Windows.Forms.Label _Label62;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label63")]
        private System.Windows.Forms.Label _Label63;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label64")]
        private System.Windows.Forms.Label _Label64;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label65")]
        private System.Windows.Forms.Label _Label65;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label66")]
        private System.Windows.Forms.Label _Label66;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label67")]
        private System.Windows.Forms.Label _Label67;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label68")]
        private System.Windows.Forms.Label _Label68;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label69")]
        private System.Windows.Forms.Label _Label69;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label70")]
        private System.Windows.Forms.Label _Label70;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label71")]
        private System.Windows.Forms.Label _Label71;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label72")]
        private System.Windows.Forms.Label _Label72;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label73")]
        private System.Windows.Forms.Label _Label73;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label74")]
        private System.Windows.Forms.Label _Label74;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label75")]
        private System.Windows.Forms.Label _Label75;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label76")]
        private System.Windows.Forms.Label _Label76;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label77")]
        private System.Windows.Forms.Label _Label77;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label78")]
        private System.Windows.Forms.Label _Label78;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label79")]
        private System.Windows.Forms.Label _Label79;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label80")]
        private System.Windows.Forms.Label _Label80;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label81")]
        private System.Windows.Forms.Label _Label81;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label82")]
        private System.Windows.Forms.Label _Label82;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label83")]
        private System.Windows.Forms.Label _Label83;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label84")]
        private System.Windows.Forms.Label _Label84;
        [System.Runtime.CompilerServices.AccessedThroughProperty("vb3")]
        private System.Windows.Forms.Panel _vb3;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label30")]
        private System.Windows.Forms.Label _Label30;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label31")]
        private System.Windows.Forms.Label _Label31;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label32")]
        private System.Windows.Forms.Label _Label32;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label33")]
        private System.Windows.Forms.Label _Label33;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label34")]
        private System.Windows.Forms.Label _Label34;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label35")]
        private System.Windows.Forms.Label _Label35;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label36")]
        private System.Windows.Forms.Label _Label36;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label37")]
        private System.Windows.Forms.Label _Label37;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label38")]
        private System.Windows.Forms.Label _Label38;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label39")]
        private System.Windows.Forms.Label _Label39;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label40")]
        private System.Windows.Forms.Label _Label40;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label41")]
        private System.Windows.Forms.Label _Label41;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label42")]
        private System.Windows.Forms.Label _Label42;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label43")]
        private System.Windows.Forms.Label _Label43;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label44")]
        private System.Windows.Forms.Label _Label44;
        [System.Runtime.CompilerServices.AccessedThroughProperty("T")]
        private System.Windows.Forms.Label _T;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label46")]
        private System.Windows.Forms.Label _Label46;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label47")]
        private System.Windows.Forms.Label _Label47;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label48")]
        private System.Windows.Forms.Label _Label48;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label49")]
        private System.Windows.Forms.Label _Label49;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label50")]
        private System.Windows.Forms.Label _Label50;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label51")]
        private System.Windows.Forms.Label _Label51;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label56")]
        private System.Windows.Forms.Label _Label56;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label57")]
        private System.Windows.Forms.Label _Label57;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label58")]
        private System.Windows.Forms.Label _Label58;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label59")]
        private System.Windows.Forms.Label _Label59;
        [System.Runtime.CompilerServices.AccessedThroughProperty("oef2")]
        private System.Windows.Forms.Panel _oef2;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel5")]
        private System.Windows.Forms.Panel _Panel5;
        [System.Runtime.CompilerServices.AccessedThroughProperty("E1x")]
        private System.Windows.Forms.TextBox _E1x;
        [System.Runtime.CompilerServices.AccessedThroughProperty("term1x")]
        private System.Windows.Forms.TextBox _term1x;
        [System.Runtime.CompilerServices.AccessedThroughProperty("term2x")]
        private System.Windows.Forms.TextBox _term2x;
        [System.Runtime.CompilerServices.AccessedThroughProperty("T1x")]
        private System.Windows.Forms.TextBox _T1x;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label85")]
        private System.Windows.Forms.Label _Label85;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel6")]
        private System.Windows.Forms.Panel _Panel6;
        [System.Runtime.CompilerServices.AccessedThroughProperty("som4x")]
        private System.Windows.Forms.TextBox _som4x;
        [System.Runtime.CompilerServices.AccessedThroughProperty("som3x")]
        private System.Windows.Forms.TextBox _som3x;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label86")]
        private System.Windows.Forms.Label _Label86;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label87")]
        private System.Windows.Forms.Label _Label87;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel7")]
        private System.Windows.Forms.Panel _Panel7;
        [System.Runtime.CompilerServices.AccessedThroughProperty("som2x")]
        private System.Windows.Forms.TextBox _som2x;
        [System.Runtime.CompilerServices.AccessedThroughProperty("som1x")]
        private System.Windows.Forms.TextBox _som1x;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel8")]
        private System.Windows.Forms.Panel _Panel8;
        [System.Runtime.CompilerServices.AccessedThroughProperty("E2x")]
        private System.Windows.Forms.TextBox _E2x;
        [System.Runtime.CompilerServices.AccessedThroughProperty("term3x")]
        private System.Windows.Forms.TextBox _term3x;
        [System.Runtime.CompilerServices.AccessedThroughProperty("term4x")]
        private System.Windows.Forms.TextBox _term4x;
        [System.Runtime.CompilerServices.AccessedThroughProperty("T2x")]
        private System.Windows.Forms.TextBox _T2x;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label88")]
        private System.Windows.Forms.Label _Label88;
        [System.Runtime.CompilerServices.AccessedThroughProperty("webpanel")]
        private System.Windows.Forms.Panel _webpanel;
        [System.Runtime.CompilerServices.AccessedThroughProperty("btCyronoStop")]
        private System.Windows.Forms.Button _btCyronoStop;
        [System.Runtime.CompilerServices.AccessedThroughProperty("tbCyrono")]
        private System.Windows.Forms.TextBox _tbCyrono;
        /// <summary>
        /// This WebBrowser control wraps the installed Internet Explorer engine. Like the media
        /// player, it must be created on an STA UI thread.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Cyrono")]
        private System.Windows.Forms.WebBrowser _Cyrono;
        [System.Runtime.CompilerServices.AccessedThroughProperty("evaluatiepanel")]
        private System.Windows.Forms.Panel _evaluatiepanel;
        [System.Runtime.CompilerServices.AccessedThroughProperty("picBlij")]
        private System.Windows.Forms.PictureBox _picBlij;
        [System.Runtime.CompilerServices.AccessedThroughProperty("picFier")]
        private System.Windows.Forms.PictureBox _picFier;
        [System.Runtime.CompilerServices.AccessedThroughProperty("picSip")]
        private System.Windows.Forms.PictureBox _picSip;
        [System.Runtime.CompilerServices.AccessedThroughProperty("PictureBox1")]
        private System.Windows.Forms.PictureBox _PictureBox1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbEv1")]
        private System.Windows.Forms.Label _lbEv1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbEv2")]
        private System.Windows.Forms.Label _lbEv2;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbEv3")]
        private System.Windows.Forms.Label _lbEv3;
        /// <summary>
        /// The name panel holds two TextBoxes, tbNaam and tbFam. Their text is read as typed, so it
        /// may be empty or padded with spaces.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("naampanel")]
        private System.Windows.Forms.Panel _naampanel;
        [System.Runtime.CompilerServices.AccessedThroughProperty("tijd")]
        private System.Windows.Forms.Label _tijd;
        [System.Runtime.CompilerServices.AccessedThroughProperty("tempo")]
        private System.Windows.Forms.Label _tempo;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label2")]
        private System.Windows.Forms.Label _Label2;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panelx")]
        private System.Windows.Forms.Panel _Panelx;
        [System.Runtime.CompilerServices.AccessedThroughProperty("btOK")]
        private System.Windows.Forms.Button _btOK;
        [System.Runtime.CompilerServices.AccessedThroughProperty("btSluit")]
        private System.Windows.Forms.Button _btSluit;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Raad")]
        private System.Windows.Forms.Label _Raad;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Naam1")]
        private System.Windows.Forms.Label _Naam1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Naam4")]
        private System.Windows.Forms.Label _Naam4;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Naam0")]
        private System.Windows.Forms.Label _Naam0;
        [System.Runtime.CompilerServices.AccessedThroughProperty("tbNaam")]
        private System.Windows.Forms.TextBox _tbNaam;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label4")]
        private System.Windows.Forms.Label _Label4;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Naam3")]
        private System.Windows.Forms.Label _Naam3;
        [System.Runtime.CompilerServices.AccessedThroughProperty("tbFam")]
        private System.Windows.Forms.TextBox _tbFam;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Naam5")]
        private System.Windows.Forms.Label _Naam5;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Naam2")]
        private System.Windows.Forms.Label _Naam2;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panely")]
        private System.Windows.Forms.Panel _Panely;
        [System.Runtime.CompilerServices.AccessedThroughProperty("pic")]
        private System.Windows.Forms.PictureBox _pic;
        [System.Runtime.CompilerServices.AccessedThroughProperty("voldoende")]
        private System.Windows.Forms.Label _voldoende;
        [System.Runtime.CompilerServices.AccessedThroughProperty("auteurspanel")]
        private System.Windows.Forms.Panel _auteurspanel;
        [System.Runtime.CompilerServices.AccessedThroughProperty("infopanel")]
        private System.Windows.Forms.Panel _infopanel;
        [System.Runtime.CompilerServices.AccessedThroughProperty("btSluiten")]
        private System.Windows.Forms.Button _btSluiten;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbInfo1")]
        private System.Windows.Forms.Label _lbInfo1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbInfo3")]
        private System.Windows.Forms.Label _lbInfo3;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbInfo2")]
        private System.Windows.Forms.Label _lbInfo2;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbInfo4")]
        private System.Windows.Forms.Label _lbInfo4;
    }
}
