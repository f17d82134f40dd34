/*
 * Declares and lays out every control of the practice window for the number series up to 100, then
 * hooks the class's event handlers to them. The constructor runs InitializeComponent, which
 * creates the controls, sets their positions and starting visibility, nests them in panels, adds
 * the top-level ones to the form and finally subscribes handler methods to clicks, text changes
 * and timer ticks. Several panels share one rectangle (Panel1 and Panel2; Panel2a, oef1 and oef2;
 * the full-window name, author, web and evaluation panels), so the Visible flags decide which one
 * shows. The read-only properties give the rest of the class access to the controls by name, and
 * they hold null until InitializeComponent has run. The small helpers Vak, Teken, Teller and Naam
 * apply the repeated styling for answer boxes, signs, counters and text blocks.
 */
using System;
using System.ComponentModel;
using System.Drawing;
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
        /// Owns the two timers, because Timer100 and Timer1500 are constructed with this container.
        /// Dispose releases it only when disposing is true and it is not null, so the timers go
        /// away together with the form.
        /// </summary>
        private System.ComponentModel.IContainer components;
        /// <summary>
        /// The attribute records the name through which the field is meant to be reached. This
        /// strip holds two top items, Menu (mn0) and Info (mnInfo), and it becomes MainMenuStrip.
        /// It is added last to the form's Controls, which gives it the highest index and puts it
        /// behind every earlier control.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("MenuStrip1")]
        private System.Windows.Forms.MenuStrip _MenuStrip1;
        /// <summary>
        /// Panel1 and Panel2 share the rectangle (13,85) of 978x420 and both start hidden, so only
        /// the one made visible shows under Titel. Panel1 holds Panel3 (the series row) above
        /// Panel10 (the yellow boxes and the help).
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel1")]
        private System.Windows.Forms.Panel _Panel1;
        /// <summary>
        /// Holds Panel2a, oef1 and oef2, all placed at (0,0) with Panel2's own size. oef1 and oef2
        /// start hidden and Panel2a keeps the default Visible, so showing Panel2 shows the exercise
        /// 4 layout unless those flags are changed first.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel2")]
        private System.Windows.Forms.Panel _Panel2;
        /// <summary>
        /// raad0 to raad3 all get the same rectangle (10,575) of 980x50 and the same font, so they
        /// lie on top of each other. Only raad0 starts visible, and the other three differ only in
        /// background colour; they get no text here.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("raad3")]
        private System.Windows.Forms.Label _raad3;
        [System.Runtime.CompilerServices.AccessedThroughProperty("raad2")]
        private System.Windows.Forms.Label _raad2;
        [System.Runtime.CompilerServices.AccessedThroughProperty("raad1")]
        private System.Windows.Forms.Label _raad1;
        /// <summary>
        /// The only hint that is visible at start, and the only one given a text here. It points at
        /// the yellow boxes lb1 to lb20 of Panel10, which carry the Hand cursor and a click handler
        /// each.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("raad0")]
        private System.Windows.Forms.Label _raad0;
        /// <summary>
        /// Sits at (870,632) right of the punten bar; it has a 120x42 area, which contains both
        /// small feedback boxes goedx and foutx.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("btStop")]
        private System.Windows.Forms.Button _btStop;
        /// <summary>
        /// A 10x10 box at (894,644) that starts hidden and lies inside btStop's area (x 870 to 990,
        /// y 632 to 674). foutx sits 30 pixels further right in the same row.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("goedx")]
        private System.Windows.Forms.PictureBox _goedx;
        [System.Runtime.CompilerServices.AccessedThroughProperty("foutx")]
        private System.Windows.Forms.PictureBox _foutx;
        /// <summary>
        /// The top-level Menu item. The order of its drop-down list (mn1 to mn8, then mnStop)
        /// matches the numbers 1 to 8 at the start of the item texts, so reordering the list breaks
        /// that match.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("mn0")]
        private System.Windows.Forms.ToolStripMenuItem _mn0;
        /// <summary>
        /// The first exercise item, counting up by 1 and by 10. Its click runs mn1_Click, and each
        /// of mn1 to mn8 has its own handler.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("mn1")]
        private System.Windows.Forms.ToolStripMenuItem _mn1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("mn2")]
        private System.Windows.Forms.ToolStripMenuItem _mn2;
        [System.Runtime.CompilerServices.AccessedThroughProperty("mn3")]
        private System.Windows.Forms.ToolStripMenuItem _mn3;
        [System.Runtime.CompilerServices.AccessedThroughProperty("mn4")]
        private System.Windows.Forms.ToolStripMenuItem _mn4;
        /// <summary>
        /// Its text starts with spaces so that "Stoppen" lines up under the numbered texts above
        /// it. Clicking it runs mnStop_Click, which is a different handler from btStop_Click on the
        /// Stoppen button.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("mnStop")]
        private System.Windows.Forms.ToolStripMenuItem _mnStop;
        /// <summary>
        /// The Info top item, with Auteur, Rapport and Webstek below it. It shares the Tahoma 12
        /// font with mn0, while every drop-down item gets Tahoma 9.75 in one loop.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("mnInfo")]
        private System.Windows.Forms.ToolStripMenuItem _mnInfo;
        /// <summary>
        /// Runs mnAuteur_Click. The full-window auteurspanel that belongs with it starts hidden and
        /// comes first in the form's Controls, so it covers everything when it is shown.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("mnAuteur")]
        private System.Windows.Forms.ToolStripMenuItem _mnAuteur;
        /// <summary>
        /// Runs mnWebstek_Click. The webstek label on the menu bar is hooked to a different method,
        /// webstek_Click, so the two entry points can behave differently.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("mnWebstek")]
        private System.Windows.Forms.ToolStripMenuItem _mnWebstek;
        /// <summary>
        /// Enabled in InitializeComponent with a 100 ms interval, so Timer100_Tick fires about ten
        /// times a second once the form's message loop runs, even before any exercise is chosen.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Timer100")]
        private System.Windows.Forms.Timer _Timer100;
        /// <summary>
        /// Given a 1500 ms interval but left disabled, so Timer1500_Tick fires only after Enabled
        /// is set or Start is called.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Timer1500")]
        private System.Windows.Forms.Timer _Timer1500;
        /// <summary>
        /// The © label, 24x24 at (860,2) in the menu bar row. No handler is attached to it here.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("auteur1")]
        private System.Windows.Forms.Label _auteur1;
        /// <summary>
        /// A label in the menu bar row at (885,2), 110x24, to the right of the © label. Its Click
        /// runs webstek_Click.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("webstek")]
        private System.Windows.Forms.Label _webstek;
        /// <summary>
        /// Fills Panel2 and holds the two white picture areas Panel2a1 and Panel2a2 side by side,
        /// with the answer row Panel2a3 beneath them at y 320.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel2a")]
        private System.Windows.Forms.Panel _Panel2a;
        /// <summary>
        /// Item 5: mirror numbers from sums such as 30+7. The layout that fits it is oef1, where
        /// term1 takes two characters and term2 one.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("mn5")]
        private System.Windows.Forms.ToolStripMenuItem _mn5;
        [System.Runtime.CompilerServices.AccessedThroughProperty("mn6")]
        private System.Windows.Forms.ToolStripMenuItem _mn6;
        /// <summary>
        /// Item 7: sums such as 37=30+?. These use the same oef1 boxes as item 5, with the number
        /// typed into som1 and som2 digit by digit.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("mn7")]
        private System.Windows.Forms.ToolStripMenuItem _mn7;
        /// <summary>
        /// Item 8: sums such as 37=?T+?E. The layout that fits it is oef2, where the T and E
        /// captions are fixed read-only boxes.
        /// </summary>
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
        /// <summary>
        /// The left white area at (30,10), 440x300. It receives T1 to T9 and E1 to E9, because the
        /// layout loop sends index i below 9 here and the rest to Panel2a2.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel2a1")]
        private System.Windows.Forms.Panel _Panel2a1;
        /// <summary>
        /// T1 to T9 are the first nine entries of the staaf array. Each bar is 18x250 at x = 10 +
        /// i%9*24, so T2 (i=1) sits at x 34 and T9 (i=8) at x 202. That gives at most nine tens
        /// bars per number.
        /// </summary>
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
        /// <summary>
        /// E1 to E9 are the first nine entries of the blokje array, 22x22 each, laid out as a 3x3
        /// grid at x = 260 + i%9%3*26 and y = 198 + i%9/3*26. For E2 (i=1) that is (286,198).
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("E2")]
        private System.Windows.Forms.Label _E2;
        /// <summary>
        /// For E1 (i=0) the formula gives (260,198), the top-left block of the grid. E5 (i=4) lands
        /// at (286,224) and E9 (i=8) at (312,250), whose bottom edge at 272 stays inside the
        /// 300-high panel.
        /// </summary>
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
        /// <summary>
        /// The answer row at (30,320), 918x90. Vak places tbT, tbE, tbTa and tbEa in it at x 88,
        /// 269, 566 and 747, each with MaxLength 1, so each box takes one digit.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel2a3")]
        private System.Windows.Forms.Panel _Panel2a3;
        /// <summary>
        /// Tens digit box for the right-hand number, at x 566, under Panel2a2. Every text change
        /// runs tbTa_TextChanged.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("tbTa")]
        private System.Windows.Forms.TextBox _tbTa;
        /// <summary>
        /// Tens digit box for the left-hand number, at x 88, under Panel2a1.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("tbT")]
        private System.Windows.Forms.TextBox _tbT;
        /// <summary>
        /// Units digit box for the right-hand number, at x 747.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("tbEa")]
        private System.Windows.Forms.TextBox _tbEa;
        /// <summary>
        /// Units digit box for the left-hand number, at x 269. Like the other three it holds at
        /// most one character, so a value of 10 or more cannot be typed in it.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("tbE")]
        private System.Windows.Forms.TextBox _tbE;
        /// <summary>
        /// Sits below Panel3 at y 140 of Panel1 and is 968x275. It holds the twenty yellow boxes in
        /// two rows, the help grid and the help button.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel10")]
        private System.Windows.Forms.Panel _Panel10;
        /// <summary>
        /// Starts hidden at (8,128), 820x145, under the second row of yellow boxes, which ends at y
        /// 123. Its text is ten lines of ten numbers from 1 to 100, each padded to four characters,
        /// and the fixed-width Courier New font keeps the columns aligned.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("hulp")]
        private System.Windows.Forms.Label _hulp;
        /// <summary>
        /// lb1 to lb20 are the tegel array. Entry i sits at x = 8 + i%10*95 and y = 5 + i/10*63, so
        /// lb12 (i=11) is at (103,68), second in the lower row.
        /// </summary>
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
        /// <summary>
        /// lb11 (i=10) starts the second row at (8,68). lb20 (i=19) ends it at (863,68); its right
        /// edge at 953 stays inside Panel10's 968 width.
        /// </summary>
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
        /// <summary>
        /// lb1 (i=0) is the first yellow box at (8,5). Every box gets the big bold font, the Hand
        /// cursor and its own click handler, lb1_Click to lb20_Click.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("lb1")]
        private System.Windows.Forms.Label _lb1;
        /// <summary>
        /// The help button at (840,180), right of the help grid, which ends at x 828. It starts
        /// hidden and runs bthulp_Click.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("bthulp")]
        private System.Windows.Forms.Button _bthulp;
        /// <summary>
        /// The ampersand in "&amp;Volgende  oefening" makes Alt+V its keyboard mnemonic. It starts
        /// hidden at (740,520) and runs btOef_Click.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("btOef")]
        private System.Windows.Forms.Button _btOef;
        /// <summary>
        /// A 38x38 red box at (468,520). It lies inside the 64x64 area of goed3 at (455,508), so
        /// the two show in the same place, and both start hidden.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("fout1")]
        private System.Windows.Forms.PictureBox _fout1;
        /// <summary>
        /// The gold box sits between goed1 at x 250 and goed2 at x 660, all three 64x64 on the row
        /// y 508. Only their background colours differ.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("goed3")]
        private System.Windows.Forms.PictureBox _goed3;
        [System.Runtime.CompilerServices.AccessedThroughProperty("goed1")]
        private System.Windows.Forms.PictureBox _goed1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("goed2")]
        private System.Windows.Forms.PictureBox _goed2;
        /// <summary>
        /// The media player control is 1x1 pixel at (0,25), so it takes almost no room on screen.
        /// The sound buttons btAan and btUit sit on the menu bar row.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("audio")]
        private AxWMPLib.AxWindowsMediaPlayer _audio;
        /// <summary>
        /// btAan and btUit share the rectangle (400,0) of 100x27. btUit starts hidden, so "Geluid
        /// aan" is the one shown first. Each button runs its own click handler.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("btAan")]
        private System.Windows.Forms.Button _btAan;
        [System.Runtime.CompilerServices.AccessedThroughProperty("btUit")]
        private System.Windows.Forms.Button _btUit;
        /// <summary>
        /// aan and uit share the 24x24 spot at (502,2) beside the sound buttons. uit shows an "X"
        /// and starts hidden.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("aan")]
        private System.Windows.Forms.PictureBox _aan;
        [System.Runtime.CompilerServices.AccessedThroughProperty("uit")]
        private System.Windows.Forms.Label _uit;
        /// <summary>
        /// Runs mnRapport_Click. The Process kept in ProcessRapport is set up with a fixed absolute
        /// path to an executable and no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("mnRapport")]
        private System.Windows.Forms.ToolStripMenuItem _mnRapport;
        /// <summary>
        /// SynchronizingObject is the form, so the Process events such as Exited are raised on the
        /// form's UI thread and their handlers may touch controls directly.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("ProcessRapport")]
        private System.Diagnostics.Process _ProcessRapport;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Timer80")]
        private System.Windows.Forms.Timer _Timer80;
        /// <summary>
        /// The orange bar at (10,632), 850x41. Teller fills it left to right with the captions and
        /// counts for Goed, Fout, Totaal and op.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("punten")]
        private System.Windows.Forms.Panel _punten;
        /// <summary>
        /// lbTel1 to lbTel8 are added to the punten bar with Text "0" and Visible false. They never
        /// appear on screen unless Visible is changed, so only their text values matter.
        /// </summary>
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
        /// <summary>
        /// The count after "op". Teller places it at x 776 with width 69, so it ends at 845, just
        /// inside the 850-wide bar.
        /// </summary>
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
        /// <summary>
        /// The Totaal count at x 662. It starts at "0" with the light blue background shared by
        /// lbGoed, lbFout and lbOp.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbTot")]
        private System.Windows.Forms.Label _lbTot;
        /// <summary>
        /// Starts at "0" right after its caption: Label55 spans x 2 to 125 and lbGoed starts at
        /// 125.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbGoed")]
        private System.Windows.Forms.Label _lbGoed;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label53")]
        private System.Windows.Forms.Label _Label53;
        /// <summary>
        /// The Fout count at x 369, width 73, right after the "F o u t :" caption, which spans x
        /// 257 to 369.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbFout")]
        private System.Windows.Forms.Label _lbFout;
        /// <summary>
        /// The series row at the top of Panel1, (5,5), 968x130. It holds lb1a to lb20a, which use
        /// the same coordinate formula as the yellow boxes, so lbNa lines up in its column with lbN
        /// below.
        /// </summary>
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
        /// <summary>
        /// lb1a to lb20a are the vakje array. They are white with a single border and the big font,
        /// and no text is set here, so the series row starts empty.
        /// </summary>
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
        /// <summary>
        /// The blue title bar at (13,32) across the window width. No text is set here, so it starts
        /// blank.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Titel")]
        private System.Windows.Forms.Label _Titel;
        /// <summary>
        /// The right white area at (508,10), the mirror of Panel2a1. It receives T1a to T9a and E1a
        /// to E9a, because the loop sends index 9 to 17 here.
        /// </summary>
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
        /// <summary>
        /// T1a is staaf index 9, and 9%9 is 0, so it sits at x 10 inside Panel2a2, the same spot
        /// that T1 has inside Panel2a1.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("T1a")]
        private System.Windows.Forms.Label _T1a;
        [System.Runtime.CompilerServices.AccessedThroughProperty("E2a")]
        private System.Windows.Forms.Label _E2a;
        /// <summary>
        /// E1a is blokje index 9, which reduces to 0 in the grid formula, so it sits at (260,198)
        /// inside Panel2a2 like E1 does inside Panel2a1.
        /// </summary>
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
        /// Covers Panel2 at (0,0) and starts hidden. It holds two rows of boxes, at y 80 and y 240,
        /// each a number panel, an "=" and a sum panel.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("oef1")]
        private System.Windows.Forms.Panel _oef1;
        /// <summary>
        /// The top-row sum area at (350,80), 330x60. It holds term1 (MaxLength 2) at x 2, "+" at x
        /// 135 and term2 (MaxLength 1) at x 200. For 37 = 30 + 7, "30" goes in term1 and "7" in
        /// term2.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel2b1")]
        private System.Windows.Forms.Panel _Panel2b1;
        /// <summary>
        /// Takes one character. Its width is raised from 60 to 120 after Vak, like all four term
        /// boxes.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("term2")]
        private System.Windows.Forms.TextBox _term2;
        /// <summary>
        /// MaxLength 2 so that a whole ten such as 30 fits; the other term boxes allow only one
        /// digit.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("term1")]
        private System.Windows.Forms.TextBox _term1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("plus1a")]
        private System.Windows.Forms.Label _plus1a;
        /// <summary>
        /// The bottom-row number area at (150,240), 130x60, with som3 at x 2 and som4 at x 66.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel2b4")]
        private System.Windows.Forms.Panel _Panel2b4;
        /// <summary>
        /// som1 to som4 each take one digit. The tens digit goes in the left box (som1 or som3) and
        /// the units digit in the right box (som2 or som4), so 73 is typed as 7 then 3.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("som4")]
        private System.Windows.Forms.TextBox _som4;
        [System.Runtime.CompilerServices.AccessedThroughProperty("som3")]
        private System.Windows.Forms.TextBox _som3;
        /// <summary>
        /// Teken places the two "=" signs at x 290 on oef1. That is between the number panels,
        /// which end at x 280, and the sum panels, which start at x 350.
        /// </summary>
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
        /// <summary>
        /// The bottom-row sum area at (350,240). It holds term3 (two characters), "+" and term4
        /// (one character), the same as Panel2b1.
        /// </summary>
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
        /// <summary>
        /// The exercise 8 layout. It covers Panel2 at (0,0), starts hidden, and repeats oef1's
        /// geometry with fixed T and E captions inside the sum rows.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("oef2")]
        private System.Windows.Forms.Panel _oef2;
        /// <summary>
        /// The top-row sum area at (350,80). Left to right it holds term1x, the T caption, "+",
        /// term2x and the E caption, at x 2, 66, 135, 200 and 264.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel5")]
        private System.Windows.Forms.Panel _Panel5;
        /// <summary>
        /// Read-only and set to "E", so the child cannot change it. Only the four termNx boxes in
        /// oef2 accept typing.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("E1x")]
        private System.Windows.Forms.TextBox _E1x;
        /// <summary>
        /// Takes one digit, the number of tens before the fixed T. For 37 = ?T+?E this box gets 3
        /// and term2x gets 7.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("term1x")]
        private System.Windows.Forms.TextBox _term1x;
        [System.Runtime.CompilerServices.AccessedThroughProperty("term2x")]
        private System.Windows.Forms.TextBox _term2x;
        /// <summary>
        /// Read-only and set to "T".
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("T1x")]
        private System.Windows.Forms.TextBox _T1x;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label85")]
        private System.Windows.Forms.Label _Label85;
        /// <summary>
        /// The bottom-row number area at (150,240), holding som3x and som4x. Both are read-only and
        /// no text is set here.
        /// </summary>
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
        /// <summary>
        /// The top-row number area at (150,80). som1x and som2x are read-only, so in this layout
        /// the number is given and only the term boxes are typed.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel7")]
        private System.Windows.Forms.Panel _Panel7;
        [System.Runtime.CompilerServices.AccessedThroughProperty("som2x")]
        private System.Windows.Forms.TextBox _som2x;
        [System.Runtime.CompilerServices.AccessedThroughProperty("som1x")]
        private System.Windows.Forms.TextBox _som1x;
        /// <summary>
        /// The bottom-row sum area at (350,240), holding term3x, T2x, term4x and E2x.
        /// </summary>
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
        /// <summary>
        /// Covers the whole client area and starts hidden. It holds a close button, a text box with
        /// a site address and a browser control. No page is loaded during setup.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("webpanel")]
        private System.Windows.Forms.Panel _webpanel;
        /// <summary>
        /// At (409,1), right after the address box. It runs btCyronoStop_Click.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("btCyronoStop")]
        private System.Windows.Forms.Button _btCyronoStop;
        /// <summary>
        /// Holds the site address as plain text, 408 pixels wide at the top-left corner.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("tbCyrono")]
        private System.Windows.Forms.TextBox _tbCyrono;
        /// <summary>
        /// Fills the web panel below the 24-pixel top strip, 1000x657.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Cyrono")]
        private System.Windows.Forms.WebBrowser _Cyrono;
        /// <summary>
        /// A black panel at (10,30), 980x600, that starts hidden. Its children are inset 2 pixels,
        /// so the black shows as a thin frame.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("evaluatiepanel")]
        private System.Windows.Forms.Panel _evaluatiepanel;
        /// <summary>
        /// picBlij, picFier, picSip and PictureBox1 share the 596x596 rectangle at (2,2). Only
        /// PictureBox1 starts visible, and no images are set here.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("picBlij")]
        private System.Windows.Forms.PictureBox _picBlij;
        [System.Runtime.CompilerServices.AccessedThroughProperty("picFier")]
        private System.Windows.Forms.PictureBox _picFier;
        [System.Runtime.CompilerServices.AccessedThroughProperty("picSip")]
        private System.Windows.Forms.PictureBox _picSip;
        [System.Runtime.CompilerServices.AccessedThroughProperty("PictureBox1")]
        private System.Windows.Forms.PictureBox _PictureBox1;
        /// <summary>
        /// lbEv1 to lbEv3 stack at y 3, 302 and 422 on the right of the evaluation panel, x 600.
        /// Their pale yellow background matches the picture boxes.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbEv1")]
        private System.Windows.Forms.Label _lbEv1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbEv2")]
        private System.Windows.Forms.Label _lbEv2;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbEv3")]
        private System.Windows.Forms.Label _lbEv3;
        /// <summary>
        /// Covers the whole client area and is the only full-window panel visible at start. Its
        /// only predecessor in the form's Controls, auteurspanel, starts hidden, so the name panel
        /// is what shows first.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("naampanel")]
        private System.Windows.Forms.Panel _naampanel;
        /// <summary>
        /// tijd, tempo and voldoende are hidden labels in the name panel. Their texts start as "+",
        /// "-" and "+".
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("tijd")]
        private System.Windows.Forms.Label _tijd;
        [System.Runtime.CompilerServices.AccessedThroughProperty("tempo")]
        private System.Windows.Forms.Label _tempo;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label2")]
        private System.Windows.Forms.Label _Label2;
        /// <summary>
        /// The black right-hand column at (616,48), 364x610, holding the instructions, the two name
        /// boxes and the OK buttons.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panelx")]
        private System.Windows.Forms.Panel _Panelx;
        /// <summary>
        /// btOK and btSluit share the spot (146,457) and the text "O K". btOK starts hidden, so the
        /// visible OK runs btSluit_Click, and btOK_Click runs only once btOK is shown.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("btOK")]
        private System.Windows.Forms.Button _btOK;
        /// <summary>
        /// TabIndex 2 comes after tbNaam (0) and tbFam (1), so pressing Tab goes first name, family
        /// name, OK, the order the instructions describe.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("btSluit")]
        private System.Windows.Forms.Button _btSluit;
        /// <summary>
        /// When shown, this covers almost all of Panelx at (2,1), 360x606, with the message to fill
        /// in both names first. It starts hidden.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Raad")]
        private System.Windows.Forms.Label _Raad;
        /// <summary>
        /// Naam1 to Naam5 stack down the column at y 2, 111, 213, 365 and 452 with the instruction
        /// texts. Naam5 gets an empty text.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Naam1")]
        private System.Windows.Forms.Label _Naam1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Naam4")]
        private System.Windows.Forms.Label _Naam4;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Naam0")]
        private System.Windows.Forms.Label _Naam0;
        /// <summary>
        /// First name box at (2,573), TabIndex 0. Naam0's "roepnaam :" caption sits just above it.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("tbNaam")]
        private System.Windows.Forms.TextBox _tbNaam;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label4")]
        private System.Windows.Forms.Label _Label4;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Naam3")]
        private System.Windows.Forms.Label _Naam3;
        /// <summary>
        /// Family name box at (183,573), TabIndex 1, under the "familienaam :" caption in Label4.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("tbFam")]
        private System.Windows.Forms.TextBox _tbFam;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Naam5")]
        private System.Windows.Forms.Label _Naam5;
        [System.Runtime.CompilerServices.AccessedThroughProperty("Naam2")]
        private System.Windows.Forms.Label _Naam2;
        /// <summary>
        /// The black left-hand frame at (24,48), 595x610. It holds pic inset by 2 pixels.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panely")]
        private System.Windows.Forms.Panel _Panely;
        /// <summary>
        /// 590x606 with a pale yellow background. No image is set here.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("pic")]
        private System.Windows.Forms.PictureBox _pic;
        [System.Runtime.CompilerServices.AccessedThroughProperty("voldoende")]
        private System.Windows.Forms.Label _voldoende;
        /// <summary>
        /// Covers the whole client area, starts hidden, and is first in the form's Controls, so it
        /// lies in front of everything when shown. Its blue infopanel at (197,102), 603x503, sits
        /// near the middle of the window.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("auteurspanel")]
        private System.Windows.Forms.Panel _auteurspanel;
        [System.Runtime.CompilerServices.AccessedThroughProperty("infopanel")]
        private System.Windows.Forms.Panel _infopanel;
        /// <summary>
        /// The close button of the info panel at (258,446). It starts hidden, so btSluiten_Click
        /// can run only after Visible is set.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("btSluiten")]
        private System.Windows.Forms.Button _btSluiten;
        /// <summary>
        /// lbInfo1 to lbInfo4 fill infopanel top to bottom at y 3, 152, 263 and 404, each 597 wide.
        /// lbInfo4 gets an empty text.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbInfo1")]
        private System.Windows.Forms.Label _lbInfo1;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbInfo3")]
        private System.Windows.Forms.Label _lbInfo3;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbInfo2")]
        private System.Windows.Forms.Label _lbInfo2;
        [System.Runtime.CompilerServices.AccessedThroughProperty("lbInfo4")]
        private System.Windows.Forms.Label _lbInfo4;

        /// <summary>The controls by the names that the code uses (each field above, through its property).</summary>
        internal System.Windows.Forms.Panel Panel1 => _Panel1;
        /// <summary>
        /// Each property only returns its field, so these names always give the control stored by
        /// InitializeComponent. They give null if used before the constructor has run it.
        /// </summary>
        internal System.Windows.Forms.Panel Panel2 => _Panel2;
        internal System.Windows.Forms.Label raad3 => _raad3;
        internal System.Windows.Forms.Label raad2 => _raad2;
        internal System.Windows.Forms.Label raad1 => _raad1;
        internal System.Windows.Forms.Label raad0 => _raad0;
        internal System.Windows.Forms.Button btStop => _btStop;
        internal System.Windows.Forms.PictureBox goedx => _goedx;
        internal System.Windows.Forms.PictureBox foutx => _foutx;
        internal System.Windows.Forms.ToolStripMenuItem mn1 => _mn1;
        internal System.Windows.Forms.ToolStripMenuItem mn2 => _mn2;
        internal System.Windows.Forms.ToolStripMenuItem mn3 => _mn3;
        internal System.Windows.Forms.ToolStripMenuItem mn4 => _mn4;
        internal System.Windows.Forms.ToolStripMenuItem mnStop => _mnStop;
        internal System.Windows.Forms.ToolStripMenuItem mnAuteur => _mnAuteur;
        internal System.Windows.Forms.ToolStripMenuItem mnWebstek => _mnWebstek;
        internal System.Windows.Forms.Timer Timer100 => _Timer100;
        internal System.Windows.Forms.Timer Timer1500 => _Timer1500;
        internal System.Windows.Forms.Label webstek => _webstek;
        internal System.Windows.Forms.Panel Panel2a => _Panel2a;
        internal System.Windows.Forms.ToolStripMenuItem mn5 => _mn5;
        internal System.Windows.Forms.ToolStripMenuItem mn6 => _mn6;
        internal System.Windows.Forms.ToolStripMenuItem mn7 => _mn7;
        internal System.Windows.Forms.ToolStripMenuItem mn8 => _mn8;
        internal System.Windows.Forms.Label T2 => _T2;
        internal System.Windows.Forms.Label T3 => _T3;
        internal System.Windows.Forms.Label T4 => _T4;
        internal System.Windows.Forms.Label T5 => _T5;
        internal System.Windows.Forms.Label T6 => _T6;
        internal System.Windows.Forms.Label T7 => _T7;
        internal System.Windows.Forms.Label T8 => _T8;
        internal System.Windows.Forms.Label T9 => _T9;
        internal System.Windows.Forms.Label T1 => _T1;
        internal System.Windows.Forms.Label E2 => _E2;
        internal System.Windows.Forms.Label E1 => _E1;
        internal System.Windows.Forms.Label E3 => _E3;
        internal System.Windows.Forms.Label E4 => _E4;
        internal System.Windows.Forms.Label E5 => _E5;
        internal System.Windows.Forms.Label E6 => _E6;
        internal System.Windows.Forms.Label E7 => _E7;
        internal System.Windows.Forms.Label E8 => _E8;
        internal System.Windows.Forms.Label E9 => _E9;
        internal System.Windows.Forms.TextBox tbTa => _tbTa;
        internal System.Windows.Forms.TextBox tbT => _tbT;
        internal System.Windows.Forms.TextBox tbEa => _tbEa;
        internal System.Windows.Forms.TextBox tbE => _tbE;
        internal System.Windows.Forms.Label hulp => _hulp;
        internal System.Windows.Forms.Label lb12 => _lb12;
        internal System.Windows.Forms.Label lb13 => _lb13;
        internal System.Windows.Forms.Label lb14 => _lb14;
        internal System.Windows.Forms.Label lb15 => _lb15;
        internal System.Windows.Forms.Label lb16 => _lb16;
        internal System.Windows.Forms.Label lb17 => _lb17;
        internal System.Windows.Forms.Label lb18 => _lb18;
        internal System.Windows.Forms.Label lb19 => _lb19;
        internal System.Windows.Forms.Label lb20 => _lb20;
        internal System.Windows.Forms.Label lb11 => _lb11;
        internal System.Windows.Forms.Label lb2 => _lb2;
        internal System.Windows.Forms.Label lb3 => _lb3;
        internal System.Windows.Forms.Label lb4 => _lb4;
        internal System.Windows.Forms.Label lb5 => _lb5;
        internal System.Windows.Forms.Label lb6 => _lb6;
        internal System.Windows.Forms.Label lb7 => _lb7;
        internal System.Windows.Forms.Label lb8 => _lb8;
        internal System.Windows.Forms.Label lb9 => _lb9;
        internal System.Windows.Forms.Label lb10 => _lb10;
        internal System.Windows.Forms.Label lb1 => _lb1;
        internal System.Windows.Forms.Button bthulp => _bthulp;
        internal System.Windows.Forms.Button btOef => _btOef;
        internal System.Windows.Forms.PictureBox fout1 => _fout1;
        internal System.Windows.Forms.PictureBox goed3 => _goed3;
        internal System.Windows.Forms.PictureBox goed1 => _goed1;
        internal System.Windows.Forms.PictureBox goed2 => _goed2;
        /// <summary>
        /// The media player, for sound. It is created in InitializeComponent like every other
        /// control and placed 1x1 at (0,25).
        /// </summary>
        internal AxWMPLib.AxWindowsMediaPlayer audio => _audio;
        internal System.Windows.Forms.Button btAan => _btAan;
        internal System.Windows.Forms.Button btUit => _btUit;
        internal System.Windows.Forms.PictureBox aan => _aan;
        internal System.Windows.Forms.Label uit => _uit;
        internal System.Windows.Forms.ToolStripMenuItem mnRapport => _mnRapport;
        /// <summary>
        /// The Process object created in InitializeComponent. Its StartInfo and SynchronizingObject
        /// are set there, but it is not started there.
        /// </summary>
        internal System.Diagnostics.Process ProcessRapport => _ProcessRapport;
        internal System.Windows.Forms.Label lbTel8 => _lbTel8;
        internal System.Windows.Forms.Label lbTel5 => _lbTel5;
        internal System.Windows.Forms.Label lbTel6 => _lbTel6;
        internal System.Windows.Forms.Label lbTel7 => _lbTel7;
        internal System.Windows.Forms.Label lbTel4 => _lbTel4;
        internal System.Windows.Forms.Label lbOp => _lbOp;
        internal System.Windows.Forms.Label lbTel1 => _lbTel1;
        internal System.Windows.Forms.Label lbTel2 => _lbTel2;
        internal System.Windows.Forms.Label lbTel3 => _lbTel3;
        internal System.Windows.Forms.Label lbTot => _lbTot;
        internal System.Windows.Forms.Label lbGoed => _lbGoed;
        internal System.Windows.Forms.Label lbFout => _lbFout;
        internal System.Windows.Forms.Label lb20a => _lb20a;
        internal System.Windows.Forms.Label lb11a => _lb11a;
        internal System.Windows.Forms.Label lb12a => _lb12a;
        internal System.Windows.Forms.Label lb13a => _lb13a;
        internal System.Windows.Forms.Label lb14a => _lb14a;
        internal System.Windows.Forms.Label lb15a => _lb15a;
        internal System.Windows.Forms.Label lb16a => _lb16a;
        internal System.Windows.Forms.Label lb17a => _lb17a;
        internal System.Windows.Forms.Label lb18a => _lb18a;
        internal System.Windows.Forms.Label lb19a => _lb19a;
        internal System.Windows.Forms.Label lb10a => _lb10a;
        internal System.Windows.Forms.Label lb1a => _lb1a;
        internal System.Windows.Forms.Label lb2a => _lb2a;
        internal System.Windows.Forms.Label lb3a => _lb3a;
        internal System.Windows.Forms.Label lb4a => _lb4a;
        internal System.Windows.Forms.Label lb5a => _lb5a;
        internal System.Windows.Forms.Label lb6a => _lb6a;
        internal System.Windows.Forms.Label lb7a => _lb7a;
        internal System.Windows.Forms.Label lb8a => _lb8a;
        internal System.Windows.Forms.Label lb9a => _lb9a;
        internal System.Windows.Forms.Label Titel => _Titel;
        internal System.Windows.Forms.Label E3a => _E3a;
        internal System.Windows.Forms.Label E4a => _E4a;
        internal System.Windows.Forms.Label E5a => _E5a;
        internal System.Windows.Forms.Label E6a => _E6a;
        internal System.Windows.Forms.Label E7a => _E7a;
        internal System.Windows.Forms.Label E8a => _E8a;
        internal System.Windows.Forms.Label E9a => _E9a;
        internal System.Windows.Forms.Label T2a => _T2a;
        internal System.Windows.Forms.Label T3a => _T3a;
        internal System.Windows.Forms.Label T4a => _T4a;
        internal System.Windows.Forms.Label T5a => _T5a;
        internal System.Windows.Forms.Label T6a => _T6a;
        internal System.Windows.Forms.Label T7a => _T7a;
        internal System.Windows.Forms.Label T8a => _T8a;
        internal System.Windows.Forms.Label T9a => _T9a;
        internal System.Windows.Forms.Label T1a => _T1a;
        internal System.Windows.Forms.Label E2a => _E2a;
        internal System.Windows.Forms.Label E1a => _E1a;
        internal System.Windows.Forms.Panel oef1 => _oef1;
        internal System.Windows.Forms.TextBox term2 => _term2;
        internal System.Windows.Forms.TextBox term1 => _term1;
        internal System.Windows.Forms.TextBox som4 => _som4;
        internal System.Windows.Forms.TextBox som3 => _som3;
        internal System.Windows.Forms.TextBox som2 => _som2;
        internal System.Windows.Forms.TextBox som1 => _som1;
        internal System.Windows.Forms.TextBox term4 => _term4;
        internal System.Windows.Forms.TextBox term3 => _term3;
        internal System.Windows.Forms.Panel oef2 => _oef2;
        internal System.Windows.Forms.TextBox term1x => _term1x;
        internal System.Windows.Forms.TextBox term2x => _term2x;
        internal System.Windows.Forms.TextBox som4x => _som4x;
        internal System.Windows.Forms.TextBox som3x => _som3x;
        internal System.Windows.Forms.TextBox som2x => _som2x;
        internal System.Windows.Forms.TextBox som1x => _som1x;
        internal System.Windows.Forms.TextBox term3x => _term3x;
        internal System.Windows.Forms.TextBox term4x => _term4x;
        internal System.Windows.Forms.Panel webpanel => _webpanel;
        internal System.Windows.Forms.Button btCyronoStop => _btCyronoStop;
        internal System.Windows.Forms.TextBox tbCyrono => _tbCyrono;
        /// <summary>
        /// The browser control of the web panel. Nothing is navigated during setup, so it starts
        /// empty.
        /// </summary>
        internal System.Windows.Forms.WebBrowser Cyrono => _Cyrono;
        internal System.Windows.Forms.Panel evaluatiepanel => _evaluatiepanel;
        internal System.Windows.Forms.PictureBox picBlij => _picBlij;
        internal System.Windows.Forms.PictureBox picFier => _picFier;
        internal System.Windows.Forms.PictureBox picSip => _picSip;
        internal System.Windows.Forms.Label lbEv1 => _lbEv1;
        internal System.Windows.Forms.Label lbEv2 => _lbEv2;
        internal System.Windows.Forms.Label lbEv3 => _lbEv3;
        internal System.Windows.Forms.Panel naampanel => _naampanel;
        internal System.Windows.Forms.Label tijd => _tijd;
        internal System.Windows.Forms.Label tempo => _tempo;
        internal System.Windows.Forms.Button btOK => _btOK;
        internal System.Windows.Forms.Button btSluit => _btSluit;
        internal System.Windows.Forms.Label Raad => _Raad;
        internal System.Windows.Forms.TextBox tbNaam => _tbNaam;
        internal System.Windows.Forms.TextBox tbFam => _tbFam;
        internal System.Windows.Forms.Label voldoende => _voldoende;
        internal System.Windows.Forms.Panel auteurspanel => _auteurspanel;
        internal System.Windows.Forms.Button btSluiten => _btSluiten;

        /// <summary>
        /// Takes no arguments. Every control field is null until the call below fills it.
        /// </summary>
        public honderdreeks()
        {
            // Must run before any handler or property uses a control. It also subscribes all the
            // event handlers, so no control events reach the class before this call.
            InitializeComponent();
        }

        protected override void Dispose(bool disposing)
        {
            // components holds the two timers. The null check covers a form disposed before
            // InitializeComponent created the container.
            if (disposing && components != null) components.Dispose();
            // The base Form disposes the controls in its Controls collection, which includes every
            // top-level panel and, through them, the nested boxes and labels.
            base.Dispose(disposing);
        }

        /// <summary>
        /// The form's controls: the menu, the exercise panels (Panel1: the chart and the yellow boxes of
        /// exercises 1 to 3; Panel2: the mirror numbers of exercises 4 to 8), the feedback, the counters
        /// and the name, evaluation, author and web panels.
        /// </summary>
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            _MenuStrip1 = new MenuStrip(); _mn0 = new ToolStripMenuItem(); _mnInfo = new ToolStripMenuItem();
            _mn1 = new ToolStripMenuItem(); _mn2 = new ToolStripMenuItem(); _mn3 = new ToolStripMenuItem(); _mn4 = new ToolStripMenuItem();
            _mn5 = new ToolStripMenuItem(); _mn6 = new ToolStripMenuItem(); _mn7 = new ToolStripMenuItem(); _mn8 = new ToolStripMenuItem();
            _mnStop = new ToolStripMenuItem(); _mnAuteur = new ToolStripMenuItem(); _mnRapport = new ToolStripMenuItem(); _mnWebstek = new ToolStripMenuItem();
            _Timer100 = new Timer(components); _Timer1500 = new Timer(components);
            _btAan = new Button(); _btUit = new Button(); _aan = new PictureBox(); _uit = new Label(); _auteur1 = new Label(); _webstek = new Label();
            _Titel = new Label(); _Panel1 = new Panel(); _Panel2 = new Panel(); _Panel3 = new Panel(); _Panel10 = new Panel();
            _hulp = new Label(); _bthulp = new Button(); _btOef = new Button(); _btStop = new Button();
            _goed1 = new PictureBox(); _goed2 = new PictureBox(); _goed3 = new PictureBox(); _fout1 = new PictureBox(); _goedx = new PictureBox(); _foutx = new PictureBox();
            _raad0 = new Label(); _raad1 = new Label(); _raad2 = new Label(); _raad3 = new Label();
            _punten = new Panel(); _lbGoed = new Label(); _lbFout = new Label(); _lbTot = new Label(); _lbOp = new Label();
            _Label52 = new Label(); _Label53 = new Label(); _Label54 = new Label(); _Label55 = new Label();
            _lbTel1 = new Label(); _lbTel2 = new Label(); _lbTel3 = new Label(); _lbTel4 = new Label();
            _lbTel5 = new Label(); _lbTel6 = new Label(); _lbTel7 = new Label(); _lbTel8 = new Label();
            _Panel2a = new Panel(); _Panel2a1 = new Panel(); _Panel2a2 = new Panel(); _Panel2a3 = new Panel();
            _tbT = new TextBox(); _tbE = new TextBox(); _tbTa = new TextBox(); _tbEa = new TextBox();
            _oef1 = new Panel(); _Panel2b1 = new Panel(); _Panel2b2 = new Panel(); _Panel2b3 = new Panel(); _Panel2b4 = new Panel();
            _term1 = new TextBox(); _term2 = new TextBox(); _term3 = new TextBox(); _term4 = new TextBox();
            _som1 = new TextBox(); _som2 = new TextBox(); _som3 = new TextBox(); _som4 = new TextBox();
            _plus1a = new Label(); _plus2a = new Label(); _is1a = new Label(); _is2a = new Label();
            _oef2 = new Panel(); _Panel5 = new Panel(); _Panel6 = new Panel(); _Panel7 = new Panel(); _Panel8 = new Panel();
            _term1x = new TextBox(); _term2x = new TextBox(); _term3x = new TextBox(); _term4x = new TextBox();
            _som1x = new TextBox(); _som2x = new TextBox(); _som3x = new TextBox(); _som4x = new TextBox();
            _T1x = new TextBox(); _E1x = new TextBox(); _T2x = new TextBox(); _E2x = new TextBox();
            _Label85 = new Label(); _Label86 = new Label(); _Label87 = new Label(); _Label88 = new Label();
            _evaluatiepanel = new Panel(); _picBlij = new PictureBox(); _picFier = new PictureBox(); _picSip = new PictureBox(); _PictureBox1 = new PictureBox();
            _lbEv1 = new Label(); _lbEv2 = new Label(); _lbEv3 = new Label();
            _naampanel = new Panel(); _Panelx = new Panel(); _Panely = new Panel(); _pic = new PictureBox();
            _btOK = new Button(); _btSluit = new Button(); _Raad = new Label(); _tbNaam = new TextBox(); _tbFam = new TextBox(); _Label4 = new Label();
            _Naam0 = new Label(); _Naam1 = new Label(); _Naam2 = new Label(); _Naam3 = new Label(); _Naam4 = new Label(); _Naam5 = new Label();
            _tijd = new Label(); _tempo = new Label(); _voldoende = new Label();
            _auteurspanel = new Panel(); _infopanel = new Panel(); _btSluiten = new Button();
            _lbInfo1 = new Label(); _lbInfo2 = new Label(); _lbInfo3 = new Label(); _lbInfo4 = new Label();
            _webpanel = new Panel(); _btCyronoStop = new Button(); _tbCyrono = new TextBox(); _Cyrono = new WebBrowser();
            _audio = new AxWMPLib.AxWindowsMediaPlayer(); _ProcessRapport = new Process();
            Label[] tegel = {
                _lb1 = new Label(), _lb2 = new Label(), _lb3 = new Label(), _lb4 = new Label(), _lb5 = new Label(), _lb6 = new Label(), _lb7 = new Label(),
                _lb8 = new Label(), _lb9 = new Label(), _lb10 = new Label(), _lb11 = new Label(), _lb12 = new Label(), _lb13 = new Label(), _lb14 = new Label(),
                _lb15 = new Label(), _lb16 = new Label(), _lb17 = new Label(), _lb18 = new Label(), _lb19 = new Label(), _lb20 = new Label() };
            Label[] vakje = {
                _lb1a = new Label(), _lb2a = new Label(), _lb3a = new Label(), _lb4a = new Label(), _lb5a = new Label(), _lb6a = new Label(), _lb7a = new Label(),
                _lb8a = new Label(), _lb9a = new Label(), _lb10a = new Label(), _lb11a = new Label(), _lb12a = new Label(), _lb13a = new Label(), _lb14a = new Label(),
                _lb15a = new Label(), _lb16a = new Label(), _lb17a = new Label(), _lb18a = new Label(), _lb19a = new Label(), _lb20a = new Label() };
            Label[] staaf = {
                _T1 = new Label(), _T2 = new Label(), _T3 = new Label(), _T4 = new Label(), _T5 = new Label(), _T6 = new Label(), _T7 = new Label(), _T8 = new Label(), _T9 = new Label(),
                _T1a = new Label(), _T2a = new Label(), _T3a = new Label(), _T4a = new Label(), _T5a = new Label(), _T6a = new Label(), _T7a = new Label(), _T8a = new Label(), _T9a = new Label() };
            Label[] blokje = {
                _E1 = new Label(), _E2 = new Label(), _E3 = new Label(), _E4 = new Label(), _E5 = new Label(), _E6 = new Label(), _E7 = new Label(), _E8 = new Label(), _E9 = new Label(),
                _E1a = new Label(), _E2a = new Label(), _E3a = new Label(), _E4a = new Label(), _E5a = new Label(), _E6a = new Label(), _E7a = new Label(), _E8a = new Label(), _E9a = new Label() };
            Font groot = new Font("Arial", 27.75F, FontStyle.Bold);
            Font tekst = new Font("Arial", 20.25F);
            SuspendLayout();
            //
            // MenuStrip1: Menu (the exercises and Stoppen) and Info (Auteur, Rapport, Webstek)
            //
            _MenuStrip1.BackColor = SystemColors.GradientActiveCaption;
            _MenuStrip1.Items.AddRange(new ToolStripItem[] { _mn0, _mnInfo });
            _MenuStrip1.Location = new Point(0, 0);
            _MenuStrip1.Size = new Size(1000, 27);
            _mn0.DropDownItems.AddRange(new ToolStripItem[] { _mn1, _mn2, _mn3, _mn4, _mn5, _mn6, _mn7, _mn8, _mnStop });
            _mn0.Font = new Font("Tahoma", 12F);
            _mn0.Text = "Menu";
            _mn1.Text = "1.  Stijgend tellen per 1 en per 10.";
            _mn2.Text = "2.  Dalend tellen per 1 en per 10.";
            _mn3.Text = "3.  Stijgend en dalend tellen per 1 en per 10.";
            _mn4.Text = "4.  T en E invullen bij de voorstelling van twee spiegelbeeldgetallen.";
            _mn5.Text = "5.  De spiegelbeeldgetallen invullen bij oefeningen zoals 30+7 en 70+3.";
            _mn6.Text = "6.  De spiegelbeeldgetallen invullen bij oefeningen zoals 3T+7E en 7T+3E.";
            _mn7.Text = "7.  De spiegelbeeldgetallen invullen bij oefeningen zoals 37=30+? en 73=?+?.";
            _mn8.Text = "8.  De spiegelbeeldgetallen invullen bij oefeningen zoals 37=?T+?E en 73=?T+?E.";
            _mnStop.Text = "     Stoppen";
            _mnInfo.DropDownItems.AddRange(new ToolStripItem[] { _mnAuteur, _mnRapport, _mnWebstek });
            _mnInfo.Font = new Font("Tahoma", 12F);
            _mnInfo.Text = "Info";
            _mnAuteur.Text = "Auteur";
            _mnRapport.Text = "Rapport";
            _mnWebstek.Text = "Webstek  CYRONO";
            foreach (ToolStripMenuItem mn in new[] { _mn1, _mn2, _mn3, _mn4, _mn5, _mn6, _mn7, _mn8, _mnStop, _mnAuteur, _mnRapport, _mnWebstek })
                mn.Font = new Font("Tahoma", 9.75F);
            _Timer100.Enabled = true;
            _Timer100.Interval = 100;
            _Timer1500.Interval = 1500;
            //
            // sound on/off, author and website on the menu bar
            //
            _btAan.BackColor = Color.FromArgb(0, 0, 192); _btAan.ForeColor = Color.White;
            _btAan.Location = new Point(400, 0); _btAan.Size = new Size(100, 27); _btAan.Text = "Geluid aan";
            _btUit.BackColor = Color.FromArgb(0, 0, 192); _btUit.ForeColor = Color.White;
            _btUit.Location = new Point(400, 0); _btUit.Size = new Size(100, 27); _btUit.Text = "Geluid  uit"; _btUit.Visible = false;
            _aan.BackColor = Color.FromArgb(192, 192, 255); _aan.Location = new Point(502, 2); _aan.Size = new Size(24, 24);
            _uit.BackColor = Color.FromArgb(192, 192, 255); _uit.Location = new Point(502, 2); _uit.Size = new Size(24, 24);
            _uit.Text = "X"; _uit.TextAlign = ContentAlignment.MiddleCenter; _uit.Visible = false;
            _auteur1.BackColor = Color.FromArgb(0, 0, 192); _auteur1.ForeColor = Color.White; _auteur1.Font = new Font("Arial", 14.25F, FontStyle.Bold);
            _auteur1.Location = new Point(860, 2); _auteur1.Size = new Size(24, 24); _auteur1.Text = "©";
            _webstek.BackColor = Color.FromArgb(0, 0, 192); _webstek.ForeColor = Color.White; _webstek.Font = new Font("Arial", 12F, FontStyle.Bold | FontStyle.Italic);
            _webstek.Location = new Point(885, 2); _webstek.Size = new Size(110, 24); _webstek.Text = "Piet Peeters";
            //
            // Titel, and the two exercise panels under it
            //
            _Titel.BackColor = Color.FromArgb(0, 0, 192); _Titel.ForeColor = Color.White; _Titel.Font = new Font("Arial", 18F, FontStyle.Bold);
            _Titel.Location = new Point(13, 32); _Titel.Size = new Size(978, 48); _Titel.TextAlign = ContentAlignment.MiddleCenter;
            _Panel1.BackColor = Color.LightGreen; _Panel1.Location = new Point(13, 85); _Panel1.Size = new Size(978, 420); _Panel1.Visible = false;
            _Panel1.Controls.Add(_Panel3); _Panel1.Controls.Add(_Panel10);
            _Panel2.BackColor = Color.LightGreen; _Panel2.Location = new Point(13, 85); _Panel2.Size = new Size(978, 420); _Panel2.Visible = false;
            _Panel2.Controls.Add(_Panel2a); _Panel2.Controls.Add(_oef1); _Panel2.Controls.Add(_oef2);
            //
            // Panel3: the series, lb1a..lb20a, which the right clicks fill; Panel10: the yellow boxes lb1..lb20
            //
            _Panel3.BackColor = Color.FromArgb(192, 255, 255); _Panel3.Location = new Point(5, 5); _Panel3.Size = new Size(968, 130);
            _Panel10.BackColor = Color.LightGreen; _Panel10.Location = new Point(5, 140); _Panel10.Size = new Size(968, 275);
            _bthulp.BackColor = Color.FromArgb(255, 192, 128); _bthulp.Font = tekst;
            _bthulp.Location = new Point(840, 180); _bthulp.Size = new Size(120, 45); _bthulp.Text = "h u l p"; _bthulp.Visible = false;
            _hulp.BackColor = Color.FromArgb(0, 0, 192); _hulp.ForeColor = Color.White; _hulp.Font = new Font("Courier New", 9F, FontStyle.Bold);
            _hulp.Location = new Point(8, 128); _hulp.Size = new Size(820, 145); _hulp.TextAlign = ContentAlignment.MiddleCenter; _hulp.Visible = false;
            _hulp.Text = "  1   2   3   4   5   6   7   8   9  10\r\n 11  12  13  14  15  16  17  18  19  20\r\n 21  22  23  24  25  26  27  28  29  30\r\n" +
                " 31  32  33  34  35  36  37  38  39  40\r\n 41  42  43  44  45  46  47  48  49  50\r\n 51  52  53  54  55  56  57  58  59  60\r\n" +
                " 61  62  63  64  65  66  67  68  69  70\r\n 71  72  73  74  75  76  77  78  79  80\r\n 81  82  83  84  85  86  87  88  89  90\r\n" +
                " 91  92  93  94  95  96  97  98  99 100";
            _Panel10.Controls.Add(_bthulp); _Panel10.Controls.Add(_hulp);
            for (int i = 0; i < 20; i++)
            {
                tegel[i].BackColor = Color.FromArgb(255, 255, 128); tegel[i].ForeColor = Color.Blue; tegel[i].Font = groot;
                tegel[i].Location = new Point(8 + i % 10 * 95, 5 + i / 10 * 63); tegel[i].Size = new Size(90, 55);
                tegel[i].TextAlign = ContentAlignment.MiddleCenter; tegel[i].Cursor = Cursors.Hand;
                _Panel10.Controls.Add(tegel[i]);
                vakje[i].BackColor = Color.White; vakje[i].BorderStyle = BorderStyle.FixedSingle; vakje[i].Font = groot;
                vakje[i].Location = new Point(8 + i % 10 * 95, 5 + i / 10 * 63); vakje[i].Size = new Size(90, 55);
                vakje[i].TextAlign = ContentAlignment.MiddleCenter;
                _Panel3.Controls.Add(vakje[i]);
            }
            //
            // Panel2a (exercise 4): the tens bars T and unit blocks E of two numbers, and their boxes
            //
            _Panel2a.BackColor = Color.LightGreen; _Panel2a.Location = new Point(0, 0); _Panel2a.Size = new Size(978, 420);
            _Panel2a1.BackColor = Color.White; _Panel2a1.Location = new Point(30, 10); _Panel2a1.Size = new Size(440, 300);
            _Panel2a2.BackColor = Color.White; _Panel2a2.Location = new Point(508, 10); _Panel2a2.Size = new Size(440, 300);
            _Panel2a3.BackColor = Color.LightGreen; _Panel2a3.Location = new Point(30, 320); _Panel2a3.Size = new Size(918, 90);
            _Panel2a.Controls.Add(_Panel2a1); _Panel2a.Controls.Add(_Panel2a2); _Panel2a.Controls.Add(_Panel2a3);
            for (int i = 0; i < 18; i++)
            {
                staaf[i].BackColor = Color.OrangeRed; staaf[i].BorderStyle = BorderStyle.FixedSingle;
                staaf[i].Location = new Point(10 + i % 9 * 24, 20); staaf[i].Size = new Size(18, 250);
                blokje[i].BackColor = Color.DodgerBlue; blokje[i].BorderStyle = BorderStyle.FixedSingle;
                blokje[i].Location = new Point(260 + i % 9 % 3 * 26, 198 + i % 9 / 3 * 26); blokje[i].Size = new Size(22, 22);
                (i < 9 ? _Panel2a1 : _Panel2a2).Controls.Add(staaf[i]);
                (i < 9 ? _Panel2a1 : _Panel2a2).Controls.Add(blokje[i]);
            }
            Vak(_tbT, _Panel2a3, 88, 1); Vak(_tbE, _Panel2a3, 269, 1); Vak(_tbTa, _Panel2a3, 566, 1); Vak(_tbEa, _Panel2a3, 747, 1);
            //
            // oef1 (exercises 5 to 7): som1 som2 = term1 + term2 and som3 som4 = term3 + term4
            //
            _oef1.BackColor = Color.LightGreen; _oef1.Location = new Point(0, 0); _oef1.Size = new Size(978, 420); _oef1.Visible = false;
            _Panel2b2.Location = new Point(150, 80); _Panel2b2.Size = new Size(130, 60);
            _Panel2b1.Location = new Point(350, 80); _Panel2b1.Size = new Size(330, 60);
            _Panel2b4.Location = new Point(150, 240); _Panel2b4.Size = new Size(130, 60);
            _Panel2b3.Location = new Point(350, 240); _Panel2b3.Size = new Size(330, 60);
            _oef1.Controls.AddRange(new Control[] { _Panel2b1, _Panel2b2, _Panel2b3, _Panel2b4, _is1a, _is2a });
            Vak(_som1, _Panel2b2, 2, 1); Vak(_som2, _Panel2b2, 66, 1); Vak(_som3, _Panel2b4, 2, 1); Vak(_som4, _Panel2b4, 66, 1);
            Vak(_term1, _Panel2b1, 2, 2); Vak(_term2, _Panel2b1, 200, 1); Vak(_term3, _Panel2b3, 2, 2); Vak(_term4, _Panel2b3, 200, 1);
            _term1.Width = 120; _term2.Width = 120; _term3.Width = 120; _term4.Width = 120;
            Teken(_is1a, _oef1, 290, 80, "="); Teken(_is2a, _oef1, 290, 240, "=");
            Teken(_plus1a, _Panel2b1, 135, 2, "+"); Teken(_plus2a, _Panel2b3, 135, 2, "+");
            //
            // oef2 (exercise 8): som1x som2x = term1x T + term2x E and som3x som4x = term3x T + term4x E
            //
            _oef2.BackColor = Color.LightGreen; _oef2.Location = new Point(0, 0); _oef2.Size = new Size(978, 420); _oef2.Visible = false;
            _Panel7.Location = new Point(150, 80); _Panel7.Size = new Size(130, 60);
            _Panel5.Location = new Point(350, 80); _Panel5.Size = new Size(330, 60);
            _Panel6.Location = new Point(150, 240); _Panel6.Size = new Size(130, 60);
            _Panel8.Location = new Point(350, 240); _Panel8.Size = new Size(330, 60);
            _oef2.Controls.AddRange(new Control[] { _Panel5, _Panel6, _Panel7, _Panel8 });
            Vak(_som1x, _Panel7, 2, 1); Vak(_som2x, _Panel7, 66, 1); Vak(_som3x, _Panel6, 2, 1); Vak(_som4x, _Panel6, 66, 1);
            Vak(_term1x, _Panel5, 2, 1); Vak(_T1x, _Panel5, 66, 1); Vak(_term2x, _Panel5, 200, 1); Vak(_E1x, _Panel5, 264, 1);
            Vak(_term3x, _Panel8, 2, 1); Vak(_T2x, _Panel8, 66, 1); Vak(_term4x, _Panel8, 200, 1); Vak(_E2x, _Panel8, 264, 1);
            foreach (TextBox vak in new[] { _som1x, _som2x, _som3x, _som4x, _T1x, _E1x, _T2x, _E2x }) vak.ReadOnly = true;
            _T1x.Text = "T"; _T2x.Text = "T"; _E1x.Text = "E"; _E2x.Text = "E";
            Teken(_Label86, _oef2, 290, 80, "="); Teken(_Label87, _oef2, 290, 240, "=");
            Teken(_Label85, _Panel5, 135, 2, "+"); Teken(_Label88, _Panel8, 135, 2, "+");
            //
            // feedback: the right and wrong signs, Volgende oefening, the hints raad0..raad3
            //
            _goed1.BackColor = Color.LimeGreen; _goed1.Location = new Point(250, 508); _goed1.Size = new Size(64, 64); _goed1.Visible = false;
            _goed2.BackColor = Color.LimeGreen; _goed2.Location = new Point(660, 508); _goed2.Size = new Size(64, 64); _goed2.Visible = false;
            _goed3.BackColor = Color.Gold; _goed3.Location = new Point(455, 508); _goed3.Size = new Size(64, 64); _goed3.Visible = false;
            _fout1.BackColor = Color.Red; _fout1.Location = new Point(468, 520); _fout1.Size = new Size(38, 38); _fout1.Visible = false;
            _btOef.BackColor = Color.FromArgb(255, 192, 128); _btOef.Font = new Font("Arial", 15.75F);
            _btOef.Location = new Point(740, 520); _btOef.Size = new Size(230, 45); _btOef.Text = "&Volgende  oefening"; _btOef.Visible = false;
            foreach (Label raad in new[] { _raad0, _raad1, _raad2, _raad3 })
            {
                raad.Font = tekst; raad.Location = new Point(10, 575); raad.Size = new Size(980, 50); raad.TextAlign = ContentAlignment.MiddleCenter;
                raad.Visible = raad == _raad0;
            }
            _raad0.BackColor = Color.FromArgb(255, 255, 128); _raad0.Text = "Klik op het passende gele vakje.";
            _raad1.BackColor = Color.FromArgb(255, 192, 128);
            _raad2.BackColor = Color.FromArgb(255, 192, 192);
            _raad3.BackColor = Color.FromArgb(192, 255, 192);
            //
            // punten: Goed, Fout, Totaal, op, and the hidden counters lbTel1..lbTel8 of the exercises
            //
            _punten.BackColor = Color.FromArgb(255, 192, 128); _punten.Location = new Point(10, 632); _punten.Size = new Size(850, 41);
            Teller(_Label55, 2, 123, "G o e d :"); Teller(_lbGoed, 125, 64, "0"); Teller(_Label54, 257, 112, "F o u t :"); Teller(_lbFout, 369, 73, "0");
            Teller(_Label53, 514, 148, "T o t a a l :"); Teller(_lbTot, 662, 67, "0"); Teller(_Label52, 729, 47, "op"); Teller(_lbOp, 776, 69, "0");
            foreach (Label lb in new[] { _lbGoed, _lbFout, _lbTot, _lbOp }) lb.BackColor = Color.FromArgb(192, 255, 255);
            foreach (Label tel in new[] { _lbTel1, _lbTel2, _lbTel3, _lbTel4, _lbTel5, _lbTel6, _lbTel7, _lbTel8 })
            {
                tel.Text = "0"; tel.Visible = false;
                _punten.Controls.Add(tel);
            }
            _btStop.BackColor = Color.SandyBrown; _btStop.Font = new Font("Arial", 18F);
            _btStop.Location = new Point(870, 632); _btStop.Size = new Size(120, 42); _btStop.Text = "Stoppen";
            _goedx.Location = new Point(894, 644); _goedx.Size = new Size(10, 10); _goedx.Visible = false;
            _foutx.Location = new Point(924, 644); _foutx.Size = new Size(10, 10); _foutx.Visible = false;
            //
            // evaluatiepanel: the face, the verdict lbEv1, the name lbEv2 and what to do next lbEv3
            //
            _evaluatiepanel.BackColor = Color.Black; _evaluatiepanel.Location = new Point(10, 30); _evaluatiepanel.Size = new Size(980, 600); _evaluatiepanel.Visible = false;
            foreach (PictureBox pb in new[] { _picBlij, _picFier, _picSip, _PictureBox1 })
            {
                pb.BackColor = Color.FromArgb(255, 255, 192); pb.Location = new Point(2, 2); pb.Size = new Size(596, 596);
                pb.Visible = pb == _PictureBox1;
                _evaluatiepanel.Controls.Add(pb);
            }
            _lbEv1.Location = new Point(600, 3); _lbEv1.Size = new Size(378, 300); _lbEv1.Font = new Font("Arial", 36F);
            _lbEv2.Location = new Point(600, 302); _lbEv2.Size = new Size(378, 127); _lbEv2.Font = new Font("Arial", 36F);
            _lbEv3.Location = new Point(600, 422); _lbEv3.Size = new Size(378, 175); _lbEv3.Font = groot;
            foreach (Label ev in new[] { _lbEv1, _lbEv2, _lbEv3 })
            {
                ev.BackColor = Color.FromArgb(255, 255, 192); ev.TextAlign = ContentAlignment.MiddleCenter;
                _evaluatiepanel.Controls.Add(ev);
            }
            //
            // naampanel: first name (tbNaam) and family name (tbFam), OK (btSluit); Raad and btOK when one is missing
            //
            _naampanel.BackColor = SystemColors.GradientInactiveCaption; _naampanel.Location = new Point(0, 0); _naampanel.Size = new Size(1000, 681);
            _Panely.BackColor = Color.Black; _Panely.Location = new Point(24, 48); _Panely.Size = new Size(595, 610);
            _pic.BackColor = Color.FromArgb(255, 255, 192); _pic.Location = new Point(2, 2); _pic.Size = new Size(590, 606);
            _Panely.Controls.Add(_pic);
            _Panelx.BackColor = Color.Black; _Panelx.Location = new Point(616, 48); _Panelx.Size = new Size(364, 610);
            _btOK.BackColor = Color.SandyBrown; _btOK.Font = tekst; _btOK.Location = new Point(146, 457); _btOK.Size = new Size(75, 39); _btOK.Text = "O K"; _btOK.Visible = false;
            _btSluit.BackColor = Color.SandyBrown; _btSluit.Font = tekst; _btSluit.Location = new Point(146, 457); _btSluit.Size = new Size(75, 39); _btSluit.Text = "O K"; _btSluit.TabIndex = 2;
            _Raad.BackColor = Color.FromArgb(224, 224, 224); _Raad.Font = groot; _Raad.Location = new Point(2, 1); _Raad.Size = new Size(360, 606);
            _Raad.Text = "Eerst  je  roepnaam en  familienaam invullen !"; _Raad.TextAlign = ContentAlignment.MiddleCenter; _Raad.Visible = false;
            _Panelx.Controls.AddRange(new Control[] { _btOK, _btSluit, _Raad, _Naam1, _Naam2, _Naam3, _Naam4, _Naam5, _Naam0, _Label4, _tbNaam, _tbFam });
            Naam(_Naam1, 2, 2, 360, 110, "In   het   vakje   onder   r o e p n a a m knippert   de   cursor.   Typ    daarin  je roepnaam.");
            Naam(_Naam2, 2, 111, 360, 102, "-  dat   is   de   naam   waarmee  je  ouders  je aanspreken of roepen  -");
            Naam(_Naam3, 2, 213, 360, 160, "Druk  daarna  op  de   TAB-toets en  tik   in  het  vakje  waarin  de  cursor knippert  je  familienaam.");
            Naam(_Naam4, 2, 365, 360, 88, "Als   beide   vakjes   ingevuld   zijn,  klik  je  op  OK.");
            Naam(_Naam5, 2, 452, 360, 79, "");
            Naam(_Naam0, 2, 532, 180, 40, "roepnaam :");
            Naam(_Label4, 183, 532, 179, 40, "familienaam :");
            _tbNaam.BackColor = Color.Silver; _tbNaam.Font = new Font("Arial", 18F); _tbNaam.Location = new Point(2, 573); _tbNaam.Size = new Size(180, 35); _tbNaam.TabIndex = 0;
            _tbFam.BackColor = Color.Silver; _tbFam.Font = new Font("Arial", 18F); _tbFam.Location = new Point(183, 573); _tbFam.Size = new Size(180, 35); _tbFam.TabIndex = 1;
            _tijd.Text = "+"; _tijd.Visible = false; _tempo.Text = "-"; _tempo.Visible = false; _voldoende.Text = "+"; _voldoende.Visible = false;
            _naampanel.Controls.AddRange(new Control[] { _tijd, _tempo, _voldoende, _Panelx, _Panely });
            //
            // auteurspanel with infopanel, and webpanel with the site of tbCyrono
            //
            _auteurspanel.BackColor = SystemColors.GradientInactiveCaption; _auteurspanel.Location = new Point(0, 0); _auteurspanel.Size = new Size(1000, 681); _auteurspanel.Visible = false;
            _infopanel.BackColor = Color.Blue; _infopanel.Location = new Point(197, 102); _infopanel.Size = new Size(603, 503);
            _btSluiten.BackColor = SystemColors.ControlLight; _btSluiten.Location = new Point(258, 446); _btSluiten.Size = new Size(89, 34); _btSluiten.Text = "Sluiten"; _btSluiten.Visible = false;
            _infopanel.Controls.AddRange(new Control[] { _btSluiten, _lbInfo1, _lbInfo2, _lbInfo3, _lbInfo4 });
            Naam(_lbInfo1, 3, 3, 597, 149, "Deze  wiskundesoftware  werd  door Piet  Peeters ontworpen  met    V i s u a l    B a s i c   2005    en   geconverteerd  naar  V i s u a l   B a s i c  2010 van Microsoft.");
            Naam(_lbInfo2, 3, 152, 597, 113, "Deze  wiskundesofware  mag  vrij  gebruikt worden.");
            Naam(_lbInfo3, 3, 263, 597, 141, "Meld   tekorten,   fouten,   suggesties, ...    via piet.peeters@mail.example");
            Naam(_lbInfo4, 3, 404, 597, 96, "");
            _auteurspanel.Controls.Add(_infopanel);
            _webpanel.Location = new Point(0, 0); _webpanel.Size = new Size(1000, 681); _webpanel.Visible = false;
            _btCyronoStop.Location = new Point(409, 1); _btCyronoStop.Size = new Size(75, 23); _btCyronoStop.Text = "Sluiten";
            _tbCyrono.Location = new Point(1, 1); _tbCyrono.Size = new Size(408, 22); _tbCyrono.Text = "http://users.isp.example/cyrono/";
            _Cyrono.Location = new Point(0, 24); _Cyrono.Size = new Size(1000, 657);
            _webpanel.Controls.AddRange(new Control[] { _btCyronoStop, _tbCyrono, _Cyrono });
            _audio.Location = new Point(0, 25); _audio.Size = new Size(1, 1);
            _ProcessRapport.StartInfo.FileName = @"C:\Cyrono-cd\Rapport-w.exe";
            _ProcessRapport.SynchronizingObject = this;
            //
            // honderdreeks
            //
            BackColor = SystemColors.GradientInactiveCaption;
            ClientSize = new Size(1000, 681);
            Controls.AddRange(new Control[] {
                _auteurspanel, _naampanel, _webpanel, _evaluatiepanel, _goed1, _goed2, _goed3, _fout1, _btOef, _punten, _uit, _aan, _btUit, _btAan, _audio,
                _raad3, _raad2, _raad1, _raad0, _Titel, _Panel1, _Panel2, _auteur1, _webstek, _btStop, _goedx, _foutx, _MenuStrip1 });
            MainMenuStrip = _MenuStrip1;
            StartPosition = FormStartPosition.CenterScreen;
            Text = "Getallenkennis :  de reeks tot en met 100";
            //
            // events
            //
            _Timer100.Tick += Timer100_Tick; _Timer1500.Tick += Timer1500_Tick;
            _lb1.Click += lb1_Click; _lb2.Click += lb2_Click; _lb3.Click += lb3_Click; _lb4.Click += lb4_Click; _lb5.Click += lb5_Click;
            _lb6.Click += lb6_Click; _lb7.Click += lb7_Click; _lb8.Click += lb8_Click; _lb9.Click += lb9_Click; _lb10.Click += lb10_Click;
            _lb11.Click += lb11_Click; _lb12.Click += lb12_Click; _lb13.Click += lb13_Click; _lb14.Click += lb14_Click; _lb15.Click += lb15_Click;
            _lb16.Click += lb16_Click; _lb17.Click += lb17_Click; _lb18.Click += lb18_Click; _lb19.Click += lb19_Click; _lb20.Click += lb20_Click;
            _bthulp.Click += bthulp_Click; _btOef.Click += btOef_Click;
            _tbT.TextChanged += tbT_TextChanged; _tbE.TextChanged += tbE_TextChanged; _tbTa.TextChanged += tbTa_TextChanged; _tbEa.TextChanged += tbEa_TextChanged;
            _som1.TextChanged += som1_TextChanged_1; _som2.TextChanged += som2_TextChanged; _som3.TextChanged += som3_TextChanged_1; _som4.TextChanged += som4_TextChanged;
            _term1.TextChanged += term1_TextChanged_1; _term2.TextChanged += term2_TextChanged_1; _term3.TextChanged += term3_TextChanged_1; _term4.TextChanged += term4_TextChanged_1;
            _term1x.TextChanged += term1x_TextChanged; _term2x.TextChanged += term2x_TextChanged; _term3x.TextChanged += term3x_TextChanged; _term4x.TextChanged += term4x_TextChanged;
            _mn1.Click += mn1_Click; _mn2.Click += mn2_Click; _mn3.Click += mn3_Click; _mn4.Click += mn4_Click;
            _mn5.Click += mn5_Click; _mn6.Click += mn6_Click; _mn7.Click += mn7_Click; _mn8.Click += mn8_Click;
            _mnStop.Click += mnStop_Click; _btStop.Click += btStop_Click; _btSluit.Click += btSluit_Click; _btOK.Click += btOK_Click;
            _mnAuteur.Click += mnAuteur_Click; _btSluiten.Click += btSluiten_Click; _mnRapport.Click += mnRapport_Click;
            _mnWebstek.Click += mnWebstek_Click; _webstek.Click += webstek_Click; _btCyronoStop.Click += btCyronoStop_Click;
            _btAan.Click += btAan_Click; _btUit.Click += btUit_Click;
            ResumeLayout(false);
            PerformLayout();
        }

        /// <summary>An answer box of the exercise panels: one digit (or two), big and centred.</summary>
        private static void Vak(TextBox vak, Panel panel, int x, int lengte)
        {
            // Every box gets a new bold Arial 27.75 font. The y coordinate is always 2, so a
            // 50-high box fits inside the 60-high row panels of oef1 and oef2. For example,
            // Vak(_tbE, _Panel2a3, 269, 1) puts a box at (269,2).
            vak.BackColor = Color.White; vak.Font = new Font("Arial", 27.75F, FontStyle.Bold); vak.Location = new Point(x, 2);
            // The width starts at 60. Callers widen the term boxes to 120 afterwards, so those
            // calls must come after Vak or this size would overwrite them. lengte sets MaxLength,
            // 1 for digit boxes and 2 for the term1 and term3 tens.
            vak.Size = new Size(60, 50); vak.MaxLength = lengte; vak.TextAlign = HorizontalAlignment.Center;
            // The box is added here, so callers need not add it again to the same panel.
            panel.Controls.Add(vak);
        }

        /// <summary>A sign (=, +) between the boxes.</summary>
        private static void Teken(Label teken, Control panel, int x, int y, string tekst)
        {
            // Makes a 50x56 sign label. The panel parameter is a Control, so signs can go either
            // on the full-size oef panels ("=") or inside the small row panels ("+").
            teken.Font = new Font("Arial", 27.75F, FontStyle.Bold); teken.Location = new Point(x, y); teken.Size = new Size(50, 56);
            teken.Text = tekst; teken.TextAlign = ContentAlignment.MiddleCenter;
            // Adds the sign to the given panel.
            panel.Controls.Add(teken);
        }

        /// <summary>A caption or count on the punten bar.</summary>
        private void Teller(Label lb, int x, int breedte, string tekst)
        {
            // All captions sit at y 2 with height 34 inside the 41-high punten bar. x and breedte
            // are chosen so pairs touch: Label53 at 514 + 148 ends at 662, where lbTot starts;
            // lbTot ends at 729, where Label52 starts.
            lb.Font = new Font("Arial", 20.25F); lb.Location = new Point(x, 2); lb.Size = new Size(breedte, 34); lb.Text = tekst;
            // Instance method because it adds to the _punten field, unlike the static helpers that
            // receive their parent panel.
            _punten.Controls.Add(lb);
        }

        /// <summary>A text of the name or info panel.</summary>
        private static void Naam(Label lb, int x, int y, int breedte, int hoogte, string tekst)
        {
            // Applies the grey background and bold Arial 14.25 font shared by the name and info
            // texts.
            lb.BackColor = Color.FromArgb(224, 224, 224); lb.Font = new Font("Arial", 14.25F, FontStyle.Bold); lb.Location = new Point(x, y);
            // Unlike the other helpers this one does not add the label to a parent. The Panelx and
            // infopanel AddRange calls do that, so Naam can run before or after them.
            lb.Size = new Size(breedte, hoogte); lb.Text = tekst; lb.TextAlign = ContentAlignment.MiddleCenter;
        }
    }
}
