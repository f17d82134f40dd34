/*
 * Declares the fields behind the controls and components of the wisdoel1 form, and releases them
 * when the form is disposed. The fields follow one layout: Panel0 with btSluit0 and the labels
 * ov15 down to ov1; then Panel1 to Panel15, each with btVorigeN, btOverzichtN and btVolgendeN
 * buttons, a kopN panel and a run of labels; then infopanel1, webpanel with a WebBrowser, a Timer
 * and three Process components. Each field except components carries AccessedThroughProperty,
 * which names the property that reaches the field. Dispose disposes the components container on
 * the managed path only. Then, in a finally block, it sets the control fields to null and calls
 * Form.Dispose, which walks the control tree.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Windows.Forms;

namespace Wiskundedoelstellingen_1
{
    [Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class wisdoel1: Form
    {

        // Form overrides dispose to clean up the component list.
        [System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            // The try/finally split keeps two steps apart. The try part may throw from
            // components.Dispose, and the finally part must still run so the form drops its
            // references and Form.Dispose gets called. If the finally body were simply placed
            // after the try, an exception from one registered component would skip base.Dispose
            // and leave the window handle and child controls undisposed. There is no catch, so
            // such an exception still reaches the caller, but only after the finally part has
            // finished.
            try
            {
                // disposing is true when the call comes from Dispose() or from closing a non-modal
                // form, and false when it comes from the Component finalizer. Only the true path
                // may touch other managed objects. Worked cases: true with a non-null container
                // disposes everything registered in components; true with a null container skips
                // the call; false skips it in every case, because during finalization the
                // container may already have been finalized itself. The 'is not null' pattern
                // tests for null without invoking any overloaded equality operator.
                if (disposing && components is not null)
                    components.Dispose();
            }
            finally
            {
                // From here each backing field is assigned null directly, not through the property
                // named in its AccessedThroughProperty attribute, so no property setter code runs
                // during teardown. Assigning null disposes nothing; the form only drops its own
                // reference. A control that sits in a parent's Controls collection stays reachable
                // there until base.Dispose at the end walks that tree. These assignments run on
                // both the disposing path and the finalizer path.
                _auteur1 = null;
                // Clearing _webstek and _auteur1 leaves the Label objects themselves untouched.
                // Their Text and any event handlers attached to them stay as they were until the
                // labels are disposed through their parent.
                _webstek = null;
                // _mnStop, _mn and _mnSluit are ToolStripMenuItems. These are components, not
                // Controls, so they are never in a Controls collection. When they belong to a
                // strip or drop-down, they are disposed along with that owner rather than by the
                // control-tree walk itself.
                _mnStop = null;
                // _MenuStrip1 is a Control. If it is among the form's controls, base.Dispose
                // disposes it, and with it the items it owns.
                _MenuStrip1 = null;
                _mn = null;
                _mnSluit = null;
                // The Panel0 group is cleared in the same order in which its fields are declared
                // below: panel, btSluit0, Label13, ov15 down to ov1, then Label32, Label33 and
                // Label5. Keeping this list in step with the declarations makes it quick to check
                // that a newly added control field is also cleared here.
                _Panel0 = null;
                _btSluit0 = null;
                _Label13 = null;
                // The ov labels appear here, and in the declarations, from ov15 down to ov1.
                // Nothing in this class groups them in an array or collection, so any code that
                // handles all of them has to name each field or look them up through a parent's
                // Controls.
                _ov15 = null;
                _ov14 = null;
                _ov13 = null;
                _ov12 = null;
                _ov11 = null;
                _ov10 = null;
                _ov9 = null;
                _ov8 = null;
                _ov7 = null;
                _ov6 = null;
                _ov5 = null;
                _ov4 = null;
                _ov3 = null;
                _ov2 = null;
                _ov1 = null;
                _Label32 = null;
                _Label33 = null;
                _Label5 = null;
                // In the Panel1 block the three buttons come after the labels, while from Panel2
                // onward they follow the panel directly. The order makes no difference here,
                // because each assignment is independent of the others.
                _Panel1 = null;
                _Label101 = null;
                _Label102 = null;
                _Label103 = null;
                _Label104 = null;
                // _kop1 is a Panel, as is every kopN field from kop1 to kop15, not a Label.
                // Clearing the field does not clear or dispose any controls placed inside that
                // panel.
                _kop1 = null;
                _Label107 = null;
                _Label108 = null;
                _Label109 = null;
                _Label110 = null;
                _Label111 = null;
                _Label112 = null;
                _Label113 = null;
                _Label114 = null;
                _Label115 = null;
                _Label116 = null;
                _Label117 = null;
                _Label118 = null;
                _Label119 = null;
                _Label120 = null;
                _Label121 = null;
                _Label122 = null;
                _Label123 = null;
                _Label124 = null;
                _Label125 = null;
                _Label126 = null;
                _btVorige1 = null;
                _btOverzicht1 = null;
                _btVolgende1 = null;
                // Label numbers do not follow page order. The Panel2 block uses Label3, Label4,
                // Label7, Label8 and Label11 to Label31, while Label5 and Label13 sit in the
                // Panel0 block. Locate a label by its field name rather than by assuming its
                // number falls in a page's range.
                _Panel2 = null;
                _btVorige2 = null;
                _btOverzicht2 = null;
                _btVolgende2 = null;
                _Label3 = null;
                _Label4 = null;
                _Label7 = null;
                _Label8 = null;
                _kop2 = null;
                _Label11 = null;
                _Label12 = null;
                _Label14 = null;
                _Label15 = null;
                _Label16 = null;
                _Label17 = null;
                _Label18 = null;
                _Label19 = null;
                _Label20 = null;
                _Label21 = null;
                _Label22 = null;
                _Label23 = null;
                _Label24 = null;
                _Label25 = null;
                _Label26 = null;
                _Label27 = null;
                _Label28 = null;
                _Label29 = null;
                _Label30 = null;
                _Label31 = null;
                // From Panel2 through Panel15 each block has the same sequence: panel, btVorigeN,
                // btOverzichtN, btVolgendeN, four labels, kopN, then a longer run of labels.
                _Panel3 = null;
                _btVorige3 = null;
                _btOverzicht3 = null;
                _btVolgende3 = null;
                _Label36 = null;
                _Label37 = null;
                _Label38 = null;
                _Label39 = null;
                _kop3 = null;
                _Label42 = null;
                _Label43 = null;
                _Label44 = null;
                _Label45 = null;
                _Label46 = null;
                _Label47 = null;
                _Label48 = null;
                _Label49 = null;
                _Label50 = null;
                _Label51 = null;
                _Label52 = null;
                _Label53 = null;
                _Label54 = null;
                _Label55 = null;
                _Label56 = null;
                _Label57 = null;
                _Label58 = null;
                _Label59 = null;
                _Label60 = null;
                _Label61 = null;
                // Worked numbering for Panel4: its first four labels are Label64 to Label67, and
                // after kop4 the run is Label70 to Label89. That is the Panel3 values (Label36 to
                // Label39, Label42 to Label61) shifted by 28.
                _Panel4 = null;
                _btVorige4 = null;
                _btOverzicht4 = null;
                _btVolgende4 = null;
                _Label64 = null;
                _Label65 = null;
                _Label66 = null;
                _Label67 = null;
                _kop4 = null;
                _Label70 = null;
                _Label71 = null;
                _Label72 = null;
                _Label73 = null;
                _Label74 = null;
                _Label75 = null;
                _Label76 = null;
                _Label77 = null;
                _Label78 = null;
                _Label79 = null;
                _Label80 = null;
                _Label81 = null;
                _Label82 = null;
                _Label83 = null;
                _Label84 = null;
                _Label85 = null;
                _Label86 = null;
                _Label87 = null;
                _Label88 = null;
                _Label89 = null;
                // Panel5 does not follow the shift-by-28 numbering. After Label92 to Label95 and
                // kop5 come Label98, Label127 to Label135, Label144 and Label145. Label136 to
                // Label143 are cleared near the end of this list instead, so a search by number
                // range alone would miss them.
                _Panel5 = null;
                _btVorige5 = null;
                _btOverzicht5 = null;
                _btVolgende5 = null;
                _Label92 = null;
                _Label93 = null;
                _Label94 = null;
                _Label95 = null;
                _kop5 = null;
                _Label98 = null;
                _Label127 = null;
                _Label128 = null;
                _Label129 = null;
                _Label130 = null;
                _Label131 = null;
                _Label132 = null;
                _Label133 = null;
                _Label134 = null;
                _Label135 = null;
                _Label144 = null;
                _Label145 = null;
                // The Panel6 block resumes the regular layout with a new base: Label148 to
                // Label151, then kop6, then Label154 to Label173.
                _Panel6 = null;
                _btVorige6 = null;
                _btOverzicht6 = null;
                _btVolgende6 = null;
                _Label148 = null;
                _Label149 = null;
                _Label150 = null;
                _Label151 = null;
                _kop6 = null;
                _Label154 = null;
                _Label155 = null;
                _Label156 = null;
                _Label157 = null;
                _Label158 = null;
                _Label159 = null;
                _Label160 = null;
                _Label161 = null;
                _Label162 = null;
                _Label163 = null;
                _Label164 = null;
                _Label165 = null;
                _Label166 = null;
                _Label167 = null;
                _Label168 = null;
                _Label169 = null;
                _Label170 = null;
                _Label171 = null;
                _Label172 = null;
                _Label173 = null;
                // Worked example of the regular layout for Panel7: labels 176 to 179, kop7, then
                // labels 182 to 201. The two numbers skipped after the first four labels (180 and
                // 181) have no field in this class.
                _Panel7 = null;
                _btVorige7 = null;
                _btOverzicht7 = null;
                _btVolgende7 = null;
                _Label176 = null;
                _Label177 = null;
                _Label178 = null;
                _Label179 = null;
                _kop7 = null;
                _Label182 = null;
                _Label183 = null;
                _Label184 = null;
                _Label185 = null;
                _Label186 = null;
                _Label187 = null;
                _Label188 = null;
                _Label189 = null;
                _Label190 = null;
                _Label191 = null;
                _Label192 = null;
                _Label193 = null;
                _Label194 = null;
                _Label195 = null;
                _Label196 = null;
                _Label197 = null;
                _Label198 = null;
                _Label199 = null;
                _Label200 = null;
                _Label201 = null;
                // Panel8 through Panel15 continue the regular layout, each block starting 28 label
                // numbers above the previous one: 204, 232, 260, 288, 316, 344, 372 and 400.
                _Panel8 = null;
                _btVorige8 = null;
                _btOverzicht8 = null;
                _btVolgende8 = null;
                _Label204 = null;
                _Label205 = null;
                _Label206 = null;
                _Label207 = null;
                _kop8 = null;
                _Label210 = null;
                _Label211 = null;
                _Label212 = null;
                _Label213 = null;
                _Label214 = null;
                _Label215 = null;
                _Label216 = null;
                _Label217 = null;
                _Label218 = null;
                _Label219 = null;
                _Label220 = null;
                _Label221 = null;
                _Label222 = null;
                _Label223 = null;
                _Label224 = null;
                _Label225 = null;
                _Label226 = null;
                _Label227 = null;
                _Label228 = null;
                _Label229 = null;
                // _Panel9 and its children are cleared in the same independent fashion as every
                // other block. Disposing Panel9 itself, when base.Dispose reaches it, also
                // disposes the controls inside it.
                _Panel9 = null;
                _btVorige9 = null;
                _btOverzicht9 = null;
                _btVolgende9 = null;
                _Label232 = null;
                _Label233 = null;
                _Label234 = null;
                _Label235 = null;
                _kop9 = null;
                _Label238 = null;
                _Label239 = null;
                _Label240 = null;
                _Label241 = null;
                _Label242 = null;
                _Label243 = null;
                _Label244 = null;
                _Label245 = null;
                _Label246 = null;
                _Label247 = null;
                _Label248 = null;
                _Label249 = null;
                _Label250 = null;
                _Label251 = null;
                _Label252 = null;
                _Label253 = null;
                _Label254 = null;
                _Label255 = null;
                _Label256 = null;
                _Label257 = null;
                // The Panel10 block uses Label260 to Label263 before kop10 and Label266 to
                // Label285 after it, matching the regular layout.
                _Panel10 = null;
                _btVorige10 = null;
                _btOverzicht10 = null;
                _btVolgende10 = null;
                _Label260 = null;
                _Label261 = null;
                _Label262 = null;
                _Label263 = null;
                _kop10 = null;
                _Label266 = null;
                _Label267 = null;
                _Label268 = null;
                _Label269 = null;
                _Label270 = null;
                _Label271 = null;
                _Label272 = null;
                _Label273 = null;
                _Label274 = null;
                _Label275 = null;
                _Label276 = null;
                _Label277 = null;
                _Label278 = null;
                _Label279 = null;
                _Label280 = null;
                _Label281 = null;
                _Label282 = null;
                _Label283 = null;
                _Label284 = null;
                _Label285 = null;
                // The btVorige11, btOverzicht11 and btVolgende11 references are dropped here. Any
                // Click handlers attached to these buttons stay attached to the Button objects
                // until those objects are disposed.
                _Panel11 = null;
                _btVorige11 = null;
                _btOverzicht11 = null;
                _btVolgende11 = null;
                _Label288 = null;
                _Label289 = null;
                _Label290 = null;
                _Label291 = null;
                _kop11 = null;
                _Label294 = null;
                _Label295 = null;
                _Label296 = null;
                _Label297 = null;
                _Label298 = null;
                _Label299 = null;
                _Label300 = null;
                _Label301 = null;
                _Label302 = null;
                _Label303 = null;
                _Label304 = null;
                _Label305 = null;
                _Label306 = null;
                _Label307 = null;
                _Label308 = null;
                _Label309 = null;
                _Label310 = null;
                _Label311 = null;
                _Label312 = null;
                _Label313 = null;
                // Panel12 block: Label316 to Label319, kop12, then Label322 to Label341.
                _Panel12 = null;
                _btVorige12 = null;
                _btOverzicht12 = null;
                _btVolgende12 = null;
                _Label316 = null;
                _Label317 = null;
                _Label318 = null;
                _Label319 = null;
                _kop12 = null;
                _Label322 = null;
                _Label323 = null;
                _Label324 = null;
                _Label325 = null;
                _Label326 = null;
                _Label327 = null;
                _Label328 = null;
                _Label329 = null;
                _Label330 = null;
                _Label331 = null;
                _Label332 = null;
                _Label333 = null;
                _Label334 = null;
                _Label335 = null;
                _Label336 = null;
                _Label337 = null;
                _Label338 = null;
                _Label339 = null;
                _Label340 = null;
                _Label341 = null;
                // The Panel13 block is cleared like the blocks before it. After this point,
                // reading these fields yields null, so any code that runs after Dispose and
                // touches them gets a NullReferenceException rather than a disposed control.
                _Panel13 = null;
                _btVorige13 = null;
                _btOverzicht13 = null;
                _btVolgende13 = null;
                _Label344 = null;
                _Label345 = null;
                _Label346 = null;
                _Label347 = null;
                _kop13 = null;
                _Label350 = null;
                _Label351 = null;
                _Label352 = null;
                _Label353 = null;
                _Label354 = null;
                _Label355 = null;
                _Label356 = null;
                _Label357 = null;
                _Label358 = null;
                _Label359 = null;
                _Label360 = null;
                _Label361 = null;
                _Label362 = null;
                _Label363 = null;
                _Label364 = null;
                _Label365 = null;
                _Label366 = null;
                _Label367 = null;
                _Label368 = null;
                _Label369 = null;
                // Panel14 block: Label372 to Label375, kop14, then Label378 to Label397.
                _Panel14 = null;
                _btVorige14 = null;
                _btOverzicht14 = null;
                _btVolgende14 = null;
                _Label372 = null;
                _Label373 = null;
                _Label374 = null;
                _Label375 = null;
                _kop14 = null;
                _Label378 = null;
                _Label379 = null;
                _Label380 = null;
                _Label381 = null;
                _Label382 = null;
                _Label383 = null;
                _Label384 = null;
                _Label385 = null;
                _Label386 = null;
                _Label387 = null;
                _Label388 = null;
                _Label389 = null;
                _Label390 = null;
                _Label391 = null;
                _Label392 = null;
                _Label393 = null;
                _Label394 = null;
                _Label395 = null;
                _Label396 = null;
                _Label397 = null;
                // Panel15 is the last numbered page block: Label400 to Label403, kop15, then
                // Label406 to Label425. Like the others, it has btVorige, btOverzicht and
                // btVolgende buttons.
                _Panel15 = null;
                _btVorige15 = null;
                _btOverzicht15 = null;
                _btVolgende15 = null;
                _Label400 = null;
                _Label401 = null;
                _Label402 = null;
                _Label403 = null;
                _kop15 = null;
                _Label406 = null;
                _Label407 = null;
                _Label408 = null;
                _Label409 = null;
                _Label410 = null;
                _Label411 = null;
                _Label412 = null;
                _Label413 = null;
                _Label414 = null;
                _Label415 = null;
                _Label416 = null;
                _Label417 = null;
                _Label418 = null;
                _Label419 = null;
                _Label420 = null;
                _Label421 = null;
                _Label422 = null;
                _Label423 = null;
                _Label424 = null;
                _Label425 = null;
                // Clearing _Timer1 does not stop the timer. A Windows Forms Timer keeps raising
                // Tick until it is disabled or disposed, and while enabled it is kept alive by its
                // own registration with the message loop, not by this field.
                _Timer1 = null;
                // Clearing _Process1 neither ends a process it started nor closes its handle. A
                // started process runs independently of this form, and the handle is released only
                // by Dispose or Close on the Process object.
                _Process1 = null;
                // The infopanel1 group (panel, Label426, btSluiten, Label427 to Label429) is
                // cleared in declaration order, just like the page blocks.
                _infopanel1 = null;
                _Label426 = null;
                _btSluiten = null;
                _Label427 = null;
                _Label428 = null;
                _Label429 = null;
                // _webpanel and the controls declared with it are cleared before the browser
                // field. Disposing the browser is left to the control tree walked by base.Dispose,
                // not to these assignments.
                _webpanel = null;
                _btCyronoStop = null;
                _tbCyrono = null;
                // _Cyrono is a WebBrowser, a Control that hosts an ActiveX browser engine. Setting
                // the field to null does not release that engine; it goes only when the control is
                // disposed.
                _Cyrono = null;
                // Label136 to Label143 are cleared here, near the end, which matches their
                // declaration position rather than their numeric place between Label135 and
                // Label144.
                _Label136 = null;
                _Label137 = null;
                _Label138 = null;
                _Label139 = null;
                _Label140 = null;
                _Label141 = null;
                _Label142 = null;
                _Label143 = null;
                // btOpOf, btPdf and btWord are declared as Labels even though their names begin
                // with bt. Clearing them therefore follows the same rules as for any other Label.
                _btOpOf = null;
                _btPdf = null;
                _btWord = null;
                // _Process2 and _Process3 are handled like _Process1. The reference is dropped,
                // but a running process and its handle are unaffected by this assignment.
                _Process2 = null;
                _Process3 = null;
                // base.Dispose(disposing) runs last, inside finally, so the Form always gets its
                // own teardown. On the disposing path, Control.Dispose destroys the window handle
                // and disposes the child controls in Controls, recursively. Those children are
                // still reachable there even though the fields above are now null.
                base.Dispose(disposing);
            }
        }

        /// <summary>
        /// components holds non-control components that need disposal with the form. As a field it
        /// starts as null, and nothing in this class assigns it, which is why Dispose tests it for
        /// null before use. This field is the only one here without an AccessedThroughProperty
        /// attribute, and Dispose does not set it back to null.
        /// </summary>
        private System.ComponentModel.IContainer components;

        /// <summary>
        /// AccessedThroughProperty has no runtime effect. It records, for tools and compilers, that
        /// the field is reached through a property named auteur1. Each control field below carries
        /// the same attribute with its own property name.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("auteur1")]
        private System.Windows.Forms.Label _auteur1;

        /// <summary>
        /// _webstek is a plain Label. Like every Label, it cannot take keyboard focus, so any Click
        /// it raises comes from the mouse or from code.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("webstek")]
        private System.Windows.Forms.Label _webstek;

        /// <summary>
        /// _mnStop is a ToolStripMenuItem. Its Click fires when the item is chosen by mouse,
        /// keyboard or shortcut, provided the item is enabled and visible.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("mnStop")]
        private System.Windows.Forms.ToolStripMenuItem _mnStop;

        /// <summary>
        /// _MenuStrip1 is the only MenuStrip field here. Its items are held in its Items
        /// collection, not in Controls.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("MenuStrip1")]
        private System.Windows.Forms.MenuStrip _MenuStrip1;

        /// <summary>
        /// _mn is a ToolStripMenuItem; its field type is all this class shows about it.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("mn")]
        private System.Windows.Forms.ToolStripMenuItem _mn;

        /// <summary>
        /// _mnSluit is a ToolStripMenuItem like _mnStop and _mn, and is cleared together with them
        /// in Dispose.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("mnSluit")]
        private System.Windows.Forms.ToolStripMenuItem _mnSluit;

        /// <summary>
        /// _Panel0 is a Panel. Hiding it hides every control inside it, and disposing it disposes
        /// them.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel0")]
        private System.Windows.Forms.Panel _Panel0;

        /// <summary>
        /// _btSluit0 is a Button. A Button raises Click on mouse release, on Space or Enter while
        /// focused, and on PerformClick, but not while disabled.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("btSluit0")]
        private System.Windows.Forms.Button _btSluit0;

        /// <summary>
        /// _Label13 belongs to the Panel0 group in both the declarations and Dispose, even though
        /// its number lies between labels of the Panel2 block.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label13")]
        private System.Windows.Forms.Label _Label13;

        /// <summary>
        /// _ov15 is the first of fifteen Label fields ov15 down to ov1, declared in descending
        /// order. All fifteen are listed and cleared individually.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("ov15")]
        private System.Windows.Forms.Label _ov15;

        /// <summary>
        /// _ov14 is a Label; its declared type is all this class shows.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("ov14")]
        private System.Windows.Forms.Label _ov14;

        /// <summary>
        /// _ov13 is a Label. By default a Label treats an ampersand in its Text as a mnemonic
        /// marker, so text containing '&amp;' shows differently unless UseMnemonic is false.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("ov13")]
        private System.Windows.Forms.Label _ov13;

        /// <summary>
        /// _ov12 is a Label field of the ov series.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("ov12")]
        private System.Windows.Forms.Label _ov12;

        /// <summary>
        /// _ov11 is a Label field of the ov series.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("ov11")]
        private System.Windows.Forms.Label _ov11;

        /// <summary>
        /// _ov10 is a Label. As with the other ov labels, the number in its name does not match its
        /// position among the declarations, which run downward.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("ov10")]
        private System.Windows.Forms.Label _ov10;

        /// <summary>
        /// _ov9 through _ov1 follow, each a Label.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("ov9")]
        private System.Windows.Forms.Label _ov9;

        [System.Runtime.CompilerServices.AccessedThroughProperty("ov8")]
        private System.Windows.Forms.Label _ov8;

        [System.Runtime.CompilerServices.AccessedThroughProperty("ov7")]
        private System.Windows.Forms.Label _ov7;

        [System.Runtime.CompilerServices.AccessedThroughProperty("ov6")]
        private System.Windows.Forms.Label _ov6;

        [System.Runtime.CompilerServices.AccessedThroughProperty("ov5")]
        private System.Windows.Forms.Label _ov5;

        [System.Runtime.CompilerServices.AccessedThroughProperty("ov4")]
        private System.Windows.Forms.Label _ov4;

        [System.Runtime.CompilerServices.AccessedThroughProperty("ov3")]
        private System.Windows.Forms.Label _ov3;

        [System.Runtime.CompilerServices.AccessedThroughProperty("ov2")]
        private System.Windows.Forms.Label _ov2;

        /// <summary>
        /// _ov1 is the last ov field and the lowest-numbered one.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("ov1")]
        private System.Windows.Forms.Label _ov1;

        /// <summary>
        /// _Label32 and _Label33 are declared after the ov labels. Their numbers fall between those
        /// used by the Panel2 and Panel3 blocks.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label32")]
        private System.Windows.Forms.Label _Label32;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label33")]
        private System.Windows.Forms.Label _Label33;

        /// <summary>
        /// _Label5 closes the Panel0 group in both lists.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label5")]
        private System.Windows.Forms.Label _Label5;

        /// <summary>
        /// _Panel1 opens the first page block. Its labels are numbered from 101, unlike the pages
        /// after it.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel1")]
        private System.Windows.Forms.Panel _Panel1;

        /// <summary>
        /// Label101 to Label104 precede kop1, matching the four-labels-then-kop pattern that the
        /// later pages use.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label101")]
        private System.Windows.Forms.Label _Label101;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label102")]
        private System.Windows.Forms.Label _Label102;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label103")]
        private System.Windows.Forms.Label _Label103;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label104")]
        private System.Windows.Forms.Label _Label104;

        /// <summary>
        /// _kop1 is a Panel, so it can hold child controls of its own. Those children are disposed
        /// with it, not by clearing this field.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("kop1")]
        private System.Windows.Forms.Panel _kop1;

        /// <summary>
        /// Label107 to Label126 form the long label run of page 1, numbered six above its first
        /// label as in later pages (101 + 6 = 107).
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label107")]
        private System.Windows.Forms.Label _Label107;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label108")]
        private System.Windows.Forms.Label _Label108;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label109")]
        private System.Windows.Forms.Label _Label109;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label110")]
        private System.Windows.Forms.Label _Label110;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label111")]
        private System.Windows.Forms.Label _Label111;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label112")]
        private System.Windows.Forms.Label _Label112;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label113")]
        private System.Windows.Forms.Label _Label113;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label114")]
        private System.Windows.Forms.Label _Label114;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label115")]
        private System.Windows.Forms.Label _Label115;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label116")]
        private System.Windows.Forms.Label _Label116;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label117")]
        private System.Windows.Forms.Label _Label117;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label118")]
        private System.Windows.Forms.Label _Label118;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label119")]
        private System.Windows.Forms.Label _Label119;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label120")]
        private System.Windows.Forms.Label _Label120;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label121")]
        private System.Windows.Forms.Label _Label121;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label122")]
        private System.Windows.Forms.Label _Label122;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label123")]
        private System.Windows.Forms.Label _Label123;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label124")]
        private System.Windows.Forms.Label _Label124;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label125")]
        private System.Windows.Forms.Label _Label125;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label126")]
        private System.Windows.Forms.Label _Label126;

        /// <summary>
        /// In page 1 the btVorige1, btOverzicht1 and btVolgende1 buttons are declared after the
        /// labels, while the later pages declare their buttons straight after the panel.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("btVorige1")]
        private System.Windows.Forms.Button _btVorige1;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btOverzicht1")]
        private System.Windows.Forms.Button _btOverzicht1;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btVolgende1")]
        private System.Windows.Forms.Button _btVolgende1;

        /// <summary>
        /// _Panel2 opens page 2, the first block whose buttons directly follow the panel.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel2")]
        private System.Windows.Forms.Panel _Panel2;

        /// <summary>
        /// _btVorige2 is a Button. Each page has its own btVorige, btOverzicht and btVolgende
        /// fields, so changing one page's button never affects another page's.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("btVorige2")]
        private System.Windows.Forms.Button _btVorige2;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btOverzicht2")]
        private System.Windows.Forms.Button _btOverzicht2;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btVolgende2")]
        private System.Windows.Forms.Button _btVolgende2;

        /// <summary>
        /// Label3, Label4, Label7 and Label8 play the role that four consecutively numbered labels
        /// play on the other pages. Here the numbers are not consecutive.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label3")]
        private System.Windows.Forms.Label _Label3;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label4")]
        private System.Windows.Forms.Label _Label4;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label7")]
        private System.Windows.Forms.Label _Label7;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label8")]
        private System.Windows.Forms.Label _Label8;

        /// <summary>
        /// _kop2 is a Panel like every kopN field.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("kop2")]
        private System.Windows.Forms.Panel _kop2;

        /// <summary>
        /// Label11, Label12 and Label14 to Label31 form page 2's long label run. Label13 is absent
        /// from this run because it is declared with Panel0.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label11")]
        private System.Windows.Forms.Label _Label11;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label12")]
        private System.Windows.Forms.Label _Label12;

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

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label30")]
        private System.Windows.Forms.Label _Label30;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label31")]
        private System.Windows.Forms.Label _Label31;

        /// <summary>
        /// _Panel3 begins the regular numbering. Its first label is Label36, and each following
        /// page's first label is 28 higher, except at Panel5 and Panel6.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel3")]
        private System.Windows.Forms.Panel _Panel3;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btVorige3")]
        private System.Windows.Forms.Button _btVorige3;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btOverzicht3")]
        private System.Windows.Forms.Button _btOverzicht3;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btVolgende3")]
        private System.Windows.Forms.Button _btVolgende3;

        /// <summary>
        /// Label36 to Label39 are the four labels before kop3.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label36")]
        private System.Windows.Forms.Label _Label36;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label37")]
        private System.Windows.Forms.Label _Label37;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label38")]
        private System.Windows.Forms.Label _Label38;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label39")]
        private System.Windows.Forms.Label _Label39;

        /// <summary>
        /// _kop3 separates the first four labels of page 3 from its long run.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("kop3")]
        private System.Windows.Forms.Panel _kop3;

        /// <summary>
        /// Label42 to Label61 are page 3's long run, starting six above the first label (36 + 6 =
        /// 42) and ending 25 above it (36 + 25 = 61).
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label42")]
        private System.Windows.Forms.Label _Label42;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label43")]
        private System.Windows.Forms.Label _Label43;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label44")]
        private System.Windows.Forms.Label _Label44;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label45")]
        private System.Windows.Forms.Label _Label45;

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

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label52")]
        private System.Windows.Forms.Label _Label52;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label53")]
        private System.Windows.Forms.Label _Label53;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label54")]
        private System.Windows.Forms.Label _Label54;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label55")]
        private System.Windows.Forms.Label _Label55;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label56")]
        private System.Windows.Forms.Label _Label56;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label57")]
        private System.Windows.Forms.Label _Label57;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label58")]
        private System.Windows.Forms.Label _Label58;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label59")]
        private System.Windows.Forms.Label _Label59;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label60")]
        private System.Windows.Forms.Label _Label60;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label61")]
        private System.Windows.Forms.Label _Label61;

        /// <summary>
        /// _Panel4 opens page 4. Its labels are the page 3 numbers plus 28.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel4")]
        private System.Windows.Forms.Panel _Panel4;

        /// <summary>
        /// _btVorige4, _btOverzicht4 and _btVolgende4 are Buttons. Assigning a Button to a form's
        /// AcceptButton or CancelButton makes Enter or Escape click it; plain field storage like
        /// this does neither.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("btVorige4")]
        private System.Windows.Forms.Button _btVorige4;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btOverzicht4")]
        private System.Windows.Forms.Button _btOverzicht4;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btVolgende4")]
        private System.Windows.Forms.Button _btVolgende4;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label64")]
        private System.Windows.Forms.Label _Label64;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label65")]
        private System.Windows.Forms.Label _Label65;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label66")]
        private System.Windows.Forms.Label _Label66;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label67")]
        private System.Windows.Forms.Label _Label67;

        /// <summary>
        /// _kop4 is the kop panel of page 4.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("kop4")]
        private System.Windows.Forms.Panel _kop4;

        /// <summary>
        /// Label70 to Label89 are page 4's long run (64 + 6 to 64 + 25).
        /// </summary>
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

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label85")]
        private System.Windows.Forms.Label _Label85;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label86")]
        private System.Windows.Forms.Label _Label86;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label87")]
        private System.Windows.Forms.Label _Label87;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label88")]
        private System.Windows.Forms.Label _Label88;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label89")]
        private System.Windows.Forms.Label _Label89;

        /// <summary>
        /// _Panel5 opens the page whose label numbers leave the regular pattern.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel5")]
        private System.Windows.Forms.Panel _Panel5;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btVorige5")]
        private System.Windows.Forms.Button _btVorige5;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btOverzicht5")]
        private System.Windows.Forms.Button _btOverzicht5;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btVolgende5")]
        private System.Windows.Forms.Button _btVolgende5;

        /// <summary>
        /// Label92 to Label95 still follow the pattern (64 + 28 = 92).
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label92")]
        private System.Windows.Forms.Label _Label92;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label93")]
        private System.Windows.Forms.Label _Label93;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label94")]
        private System.Windows.Forms.Label _Label94;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label95")]
        private System.Windows.Forms.Label _Label95;

        /// <summary>
        /// _kop5 is the kop panel of page 5.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("kop5")]
        private System.Windows.Forms.Panel _kop5;

        /// <summary>
        /// _Label98 is followed directly by Label127, not by Label99. Page 5's long run mixes
        /// Label98, Label127 to Label135, Label144 and Label145.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label98")]
        private System.Windows.Forms.Label _Label98;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label127")]
        private System.Windows.Forms.Label _Label127;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label128")]
        private System.Windows.Forms.Label _Label128;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label129")]
        private System.Windows.Forms.Label _Label129;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label130")]
        private System.Windows.Forms.Label _Label130;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label131")]
        private System.Windows.Forms.Label _Label131;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label132")]
        private System.Windows.Forms.Label _Label132;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label133")]
        private System.Windows.Forms.Label _Label133;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label134")]
        private System.Windows.Forms.Label _Label134;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label135")]
        private System.Windows.Forms.Label _Label135;

        /// <summary>
        /// Label144 and Label145 end page 5's run. Label136 to Label143 are declared much further
        /// down, after the web panel fields.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label144")]
        private System.Windows.Forms.Label _Label144;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label145")]
        private System.Windows.Forms.Label _Label145;

        /// <summary>
        /// _Panel6 opens page 6, which returns to the regular pattern from a base of 148.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel6")]
        private System.Windows.Forms.Panel _Panel6;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btVorige6")]
        private System.Windows.Forms.Button _btVorige6;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btOverzicht6")]
        private System.Windows.Forms.Button _btOverzicht6;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btVolgende6")]
        private System.Windows.Forms.Button _btVolgende6;

        /// <summary>
        /// Label148 to Label151 come before kop6.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label148")]
        private System.Windows.Forms.Label _Label148;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label149")]
        private System.Windows.Forms.Label _Label149;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label150")]
        private System.Windows.Forms.Label _Label150;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label151")]
        private System.Windows.Forms.Label _Label151;

        /// <summary>
        /// _kop6 is the kop panel of page 6.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("kop6")]
        private System.Windows.Forms.Panel _kop6;

        /// <summary>
        /// Label154 to Label173 are page 6's long run (148 + 6 to 148 + 25).
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label154")]
        private System.Windows.Forms.Label _Label154;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label155")]
        private System.Windows.Forms.Label _Label155;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label156")]
        private System.Windows.Forms.Label _Label156;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label157")]
        private System.Windows.Forms.Label _Label157;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label158")]
        private System.Windows.Forms.Label _Label158;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label159")]
        private System.Windows.Forms.Label _Label159;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label160")]
        private System.Windows.Forms.Label _Label160;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label161")]
        private System.Windows.Forms.Label _Label161;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label162")]
        private System.Windows.Forms.Label _Label162;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label163")]
        private System.Windows.Forms.Label _Label163;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label164")]
        private System.Windows.Forms.Label _Label164;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label165")]
        private System.Windows.Forms.Label _Label165;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label166")]
        private System.Windows.Forms.Label _Label166;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label167")]
        private System.Windows.Forms.Label _Label167;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label168")]
        private System.Windows.Forms.Label _Label168;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label169")]
        private System.Windows.Forms.Label _Label169;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label170")]
        private System.Windows.Forms.Label _Label170;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label171")]
        private System.Windows.Forms.Label _Label171;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label172")]
        private System.Windows.Forms.Label _Label172;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label173")]
        private System.Windows.Forms.Label _Label173;

        /// <summary>
        /// _Panel7 opens page 7, with a base label number of 176.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel7")]
        private System.Windows.Forms.Panel _Panel7;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btVorige7")]
        private System.Windows.Forms.Button _btVorige7;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btOverzicht7")]
        private System.Windows.Forms.Button _btOverzicht7;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btVolgende7")]
        private System.Windows.Forms.Button _btVolgende7;

        /// <summary>
        /// Label176 to Label179 come before kop7.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label176")]
        private System.Windows.Forms.Label _Label176;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label177")]
        private System.Windows.Forms.Label _Label177;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label178")]
        private System.Windows.Forms.Label _Label178;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label179")]
        private System.Windows.Forms.Label _Label179;

        /// <summary>
        /// _kop7 is the kop panel of page 7.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("kop7")]
        private System.Windows.Forms.Panel _kop7;

        /// <summary>
        /// Label182 to Label201 are page 7's long run.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label182")]
        private System.Windows.Forms.Label _Label182;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label183")]
        private System.Windows.Forms.Label _Label183;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label184")]
        private System.Windows.Forms.Label _Label184;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label185")]
        private System.Windows.Forms.Label _Label185;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label186")]
        private System.Windows.Forms.Label _Label186;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label187")]
        private System.Windows.Forms.Label _Label187;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label188")]
        private System.Windows.Forms.Label _Label188;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label189")]
        private System.Windows.Forms.Label _Label189;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label190")]
        private System.Windows.Forms.Label _Label190;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label191")]
        private System.Windows.Forms.Label _Label191;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label192")]
        private System.Windows.Forms.Label _Label192;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label193")]
        private System.Windows.Forms.Label _Label193;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label194")]
        private System.Windows.Forms.Label _Label194;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label195")]
        private System.Windows.Forms.Label _Label195;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label196")]
        private System.Windows.Forms.Label _Label196;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label197")]
        private System.Windows.Forms.Label _Label197;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label198")]
        private System.Windows.Forms.Label _Label198;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label199")]
        private System.Windows.Forms.Label _Label199;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label200")]
        private System.Windows.Forms.Label _Label200;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label201")]
        private System.Windows.Forms.Label _Label201;

        /// <summary>
        /// _Panel8 opens page 8, with a base of 204 (176 + 28).
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel8")]
        private System.Windows.Forms.Panel _Panel8;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btVorige8")]
        private System.Windows.Forms.Button _btVorige8;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btOverzicht8")]
        private System.Windows.Forms.Button _btOverzicht8;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btVolgende8")]
        private System.Windows.Forms.Button _btVolgende8;

        /// <summary>
        /// Label204 to Label207 come before kop8.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label204")]
        private System.Windows.Forms.Label _Label204;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label205")]
        private System.Windows.Forms.Label _Label205;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label206")]
        private System.Windows.Forms.Label _Label206;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label207")]
        private System.Windows.Forms.Label _Label207;

        /// <summary>
        /// _kop8 is the kop panel of page 8.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("kop8")]
        private System.Windows.Forms.Panel _kop8;

        /// <summary>
        /// Label210 to Label229 are page 8's long run.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label210")]
        private System.Windows.Forms.Label _Label210;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label211")]
        private System.Windows.Forms.Label _Label211;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label212")]
        private System.Windows.Forms.Label _Label212;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label213")]
        private System.Windows.Forms.Label _Label213;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label214")]
        private System.Windows.Forms.Label _Label214;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label215")]
        private System.Windows.Forms.Label _Label215;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label216")]
        private System.Windows.Forms.Label _Label216;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label217")]
        private System.Windows.Forms.Label _Label217;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label218")]
        private System.Windows.Forms.Label _Label218;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label219")]
        private System.Windows.Forms.Label _Label219;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label220")]
        private System.Windows.Forms.Label _Label220;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label221")]
        private System.Windows.Forms.Label _Label221;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label222")]
        private System.Windows.Forms.Label _Label222;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label223")]
        private System.Windows.Forms.Label _Label223;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label224")]
        private System.Windows.Forms.Label _Label224;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label225")]
        private System.Windows.Forms.Label _Label225;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label226")]
        private System.Windows.Forms.Label _Label226;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label227")]
        private System.Windows.Forms.Label _Label227;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label228")]
        private System.Windows.Forms.Label _Label228;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label229")]
        private System.Windows.Forms.Label _Label229;

        /// <summary>
        /// _Panel9 opens page 9, with a base of 232.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel9")]
        private System.Windows.Forms.Panel _Panel9;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btVorige9")]
        private System.Windows.Forms.Button _btVorige9;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btOverzicht9")]
        private System.Windows.Forms.Button _btOverzicht9;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btVolgende9")]
        private System.Windows.Forms.Button _btVolgende9;

        /// <summary>
        /// Label232 to Label235 come before kop9.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label232")]
        private System.Windows.Forms.Label _Label232;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label233")]
        private System.Windows.Forms.Label _Label233;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label234")]
        private System.Windows.Forms.Label _Label234;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label235")]
        private System.Windows.Forms.Label _Label235;

        /// <summary>
        /// _kop9 is the kop panel of page 9.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("kop9")]
        private System.Windows.Forms.Panel _kop9;

        /// <summary>
        /// Label238 to Label257 are page 9's long run.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label238")]
        private System.Windows.Forms.Label _Label238;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label239")]
        private System.Windows.Forms.Label _Label239;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label240")]
        private System.Windows.Forms.Label _Label240;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label241")]
        private System.Windows.Forms.Label _Label241;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label242")]
        private System.Windows.Forms.Label _Label242;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label243")]
        private System.Windows.Forms.Label _Label243;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label244")]
        private System.Windows.Forms.Label _Label244;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label245")]
        private System.Windows.Forms.Label _Label245;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label246")]
        private System.Windows.Forms.Label _Label246;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label247")]
        private System.Windows.Forms.Label _Label247;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label248")]
        private System.Windows.Forms.Label _Label248;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label249")]
        private System.Windows.Forms.Label _Label249;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label250")]
        private System.Windows.Forms.Label _Label250;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label251")]
        private System.Windows.Forms.Label _Label251;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label252")]
        private System.Windows.Forms.Label _Label252;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label253")]
        private System.Windows.Forms.Label _Label253;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label254")]
        private System.Windows.Forms.Label _Label254;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label255")]
        private System.Windows.Forms.Label _Label255;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label256")]
        private System.Windows.Forms.Label _Label256;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label257")]
        private System.Windows.Forms.Label _Label257;

        /// <summary>
        /// _Panel10 opens page 10, with a base of 260.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel10")]
        private System.Windows.Forms.Panel _Panel10;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btVorige10")]
        private System.Windows.Forms.Button _btVorige10;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btOverzicht10")]
        private System.Windows.Forms.Button _btOverzicht10;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btVolgende10")]
        private System.Windows.Forms.Button _btVolgende10;

        /// <summary>
        /// Label260 to Label263 come before kop10.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label260")]
        private System.Windows.Forms.Label _Label260;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label261")]
        private System.Windows.Forms.Label _Label261;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label262")]
        private System.Windows.Forms.Label _Label262;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label263")]
        private System.Windows.Forms.Label _Label263;

        /// <summary>
        /// _kop10 is the kop panel of page 10.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("kop10")]
        private System.Windows.Forms.Panel _kop10;

        /// <summary>
        /// Label266 to Label285 are page 10's long run.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label266")]
        private System.Windows.Forms.Label _Label266;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label267")]
        private System.Windows.Forms.Label _Label267;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label268")]
        private System.Windows.Forms.Label _Label268;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label269")]
        private System.Windows.Forms.Label _Label269;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label270")]
        private System.Windows.Forms.Label _Label270;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label271")]
        private System.Windows.Forms.Label _Label271;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label272")]
        private System.Windows.Forms.Label _Label272;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label273")]
        private System.Windows.Forms.Label _Label273;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label274")]
        private System.Windows.Forms.Label _Label274;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label275")]
        private System.Windows.Forms.Label _Label275;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label276")]
        private System.Windows.Forms.Label _Label276;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label277")]
        private System.Windows.Forms.Label _Label277;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label278")]
        private System.Windows.Forms.Label _Label278;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label279")]
        private System.Windows.Forms.Label _Label279;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label280")]
        private System.Windows.Forms.Label _Label280;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label281")]
        private System.Windows.Forms.Label _Label281;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label282")]
        private System.Windows.Forms.Label _Label282;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label283")]
        private System.Windows.Forms.Label _Label283;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label284")]
        private System.Windows.Forms.Label _Label284;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label285")]
        private System.Windows.Forms.Label _Label285;

        /// <summary>
        /// _Panel11 opens page 11, with a base of 288.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel11")]
        private System.Windows.Forms.Panel _Panel11;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btVorige11")]
        private System.Windows.Forms.Button _btVorige11;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btOverzicht11")]
        private System.Windows.Forms.Button _btOverzicht11;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btVolgende11")]
        private System.Windows.Forms.Button _btVolgende11;

        /// <summary>
        /// Label288 to Label291 come before kop11.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label288")]
        private System.Windows.Forms.Label _Label288;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label289")]
        private System.Windows.Forms.Label _Label289;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label290")]
        private System.Windows.Forms.Label _Label290;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label291")]
        private System.Windows.Forms.Label _Label291;

        /// <summary>
        /// _kop11 is the kop panel of page 11.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("kop11")]
        private System.Windows.Forms.Panel _kop11;

        /// <summary>
        /// Label294 to Label313 are page 11's long run.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label294")]
        private System.Windows.Forms.Label _Label294;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label295")]
        private System.Windows.Forms.Label _Label295;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label296")]
        private System.Windows.Forms.Label _Label296;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label297")]
        private System.Windows.Forms.Label _Label297;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label298")]
        private System.Windows.Forms.Label _Label298;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label299")]
        private System.Windows.Forms.Label _Label299;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label300")]
        private System.Windows.Forms.Label _Label300;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label301")]
        private System.Windows.Forms.Label _Label301;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label302")]
        private System.Windows.Forms.Label _Label302;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label303")]
        private System.Windows.Forms.Label _Label303;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label304")]
        private System.Windows.Forms.Label _Label304;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label305")]
        private System.Windows.Forms.Label _Label305;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label306")]
        private System.Windows.Forms.Label _Label306;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label307")]
        private System.Windows.Forms.Label _Label307;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label308")]
        private System.Windows.Forms.Label _Label308;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label309")]
        private System.Windows.Forms.Label _Label309;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label310")]
        private System.Windows.Forms.Label _Label310;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label311")]
        private System.Windows.Forms.Label _Label311;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label312")]
        private System.Windows.Forms.Label _Label312;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label313")]
        private System.Windows.Forms.Label _Label313;

        /// <summary>
        /// _Panel12 opens page 12, with a base of 316.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel12")]
        private System.Windows.Forms.Panel _Panel12;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btVorige12")]
        private System.Windows.Forms.Button _btVorige12;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btOverzicht12")]
        private System.Windows.Forms.Button _btOverzicht12;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btVolgende12")]
        private System.Windows.Forms.Button _btVolgende12;

        /// <summary>
        /// Label316 to Label319 come before kop12.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label316")]
        private System.Windows.Forms.Label _Label316;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label317")]
        private System.Windows.Forms.Label _Label317;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label318")]
        private System.Windows.Forms.Label _Label318;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label319")]
        private System.Windows.Forms.Label _Label319;

        /// <summary>
        /// _kop12 is the kop panel of page 12.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("kop12")]
        private System.Windows.Forms.Panel _kop12;

        /// <summary>
        /// Label322 to Label341 are page 12's long run.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label322")]
        private System.Windows.Forms.Label _Label322;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label323")]
        private System.Windows.Forms.Label _Label323;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label324")]
        private System.Windows.Forms.Label _Label324;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label325")]
        private System.Windows.Forms.Label _Label325;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label326")]
        private System.Windows.Forms.Label _Label326;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label327")]
        private System.Windows.Forms.Label _Label327;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label328")]
        private System.Windows.Forms.Label _Label328;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label329")]
        private System.Windows.Forms.Label _Label329;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label330")]
        private System.Windows.Forms.Label _Label330;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label331")]
        private System.Windows.Forms.Label _Label331;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label332")]
        private System.Windows.Forms.Label _Label332;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label333")]
        private System.Windows.Forms.Label _Label333;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label334")]
        private System.Windows.Forms.Label _Label334;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label335")]
        private System.Windows.Forms.Label _Label335;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label336")]
        private System.Windows.Forms.Label _Label336;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label337")]
        private System.Windows.Forms.Label _Label337;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label338")]
        private System.Windows.Forms.Label _Label338;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label339")]
        private System.Windows.Forms.Label _Label339;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label340")]
        private System.Windows.Forms.Label _Label340;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label341")]
        private System.Windows.Forms.Label _Label341;

        /// <summary>
        /// _Panel13 opens page 13, with a base of 344.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel13")]
        private System.Windows.Forms.Panel _Panel13;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btVorige13")]
        private System.Windows.Forms.Button _btVorige13;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btOverzicht13")]
        private System.Windows.Forms.Button _btOverzicht13;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btVolgende13")]
        private System.Windows.Forms.Button _btVolgende13;

        /// <summary>
        /// Label344 to Label347 come before kop13.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label344")]
        private System.Windows.Forms.Label _Label344;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label345")]
        private System.Windows.Forms.Label _Label345;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label346")]
        private System.Windows.Forms.Label _Label346;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label347")]
        private System.Windows.Forms.Label _Label347;

        /// <summary>
        /// _kop13 is the kop panel of page 13.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("kop13")]
        private System.Windows.Forms.Panel _kop13;

        /// <summary>
        /// Label350 to Label369 are page 13's long run.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label350")]
        private System.Windows.Forms.Label _Label350;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label351")]
        private System.Windows.Forms.Label _Label351;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label352")]
        private System.Windows.Forms.Label _Label352;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label353")]
        private System.Windows.Forms.Label _Label353;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label354")]
        private System.Windows.Forms.Label _Label354;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label355")]
        private System.Windows.Forms.Label _Label355;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label356")]
        private System.Windows.Forms.Label _Label356;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label357")]
        private System.Windows.Forms.Label _Label357;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label358")]
        private System.Windows.Forms.Label _Label358;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label359")]
        private System.Windows.Forms.Label _Label359;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label360")]
        private System.Windows.Forms.Label _Label360;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label361")]
        private System.Windows.Forms.Label _Label361;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label362")]
        private System.Windows.Forms.Label _Label362;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label363")]
        private System.Windows.Forms.Label _Label363;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label364")]
        private System.Windows.Forms.Label _Label364;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label365")]
        private System.Windows.Forms.Label _Label365;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label366")]
        private System.Windows.Forms.Label _Label366;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label367")]
        private System.Windows.Forms.Label _Label367;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label368")]
        private System.Windows.Forms.Label _Label368;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label369")]
        private System.Windows.Forms.Label _Label369;

        /// <summary>
        /// _Panel14 opens page 14, with a base of 372.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel14")]
        private System.Windows.Forms.Panel _Panel14;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btVorige14")]
        private System.Windows.Forms.Button _btVorige14;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btOverzicht14")]
        private System.Windows.Forms.Button _btOverzicht14;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btVolgende14")]
        private System.Windows.Forms.Button _btVolgende14;

        /// <summary>
        /// Label372 to Label375 come before kop14.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label372")]
        private System.Windows.Forms.Label _Label372;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label373")]
        private System.Windows.Forms.Label _Label373;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label374")]
        private System.Windows.Forms.Label _Label374;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label375")]
        private System.Windows.Forms.Label _Label375;

        /// <summary>
        /// _kop14 is the kop panel of page 14.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("kop14")]
        private System.Windows.Forms.Panel _kop14;

        /// <summary>
        /// Label378 to Label397 are page 14's long run.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label378")]
        private System.Windows.Forms.Label _Label378;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label379")]
        private System.Windows.Forms.Label _Label379;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label380")]
        private System.Windows.Forms.Label _Label380;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label381")]
        private System.Windows.Forms.Label _Label381;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label382")]
        private System.Windows.Forms.Label _Label382;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label383")]
        private System.Windows.Forms.Label _Label383;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label384")]
        private System.Windows.Forms.Label _Label384;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label385")]
        private System.Windows.Forms.Label _Label385;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label386")]
        private System.Windows.Forms.Label _Label386;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label387")]
        private System.Windows.Forms.Label _Label387;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label388")]
        private System.Windows.Forms.Label _Label388;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label389")]
        private System.Windows.Forms.Label _Label389;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label390")]
        private System.Windows.Forms.Label _Label390;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label391")]
        private System.Windows.Forms.Label _Label391;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label392")]
        private System.Windows.Forms.Label _Label392;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label393")]
        private System.Windows.Forms.Label _Label393;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label394")]
        private System.Windows.Forms.Label _Label394;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label395")]
        private System.Windows.Forms.Label _Label395;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label396")]
        private System.Windows.Forms.Label _Label396;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label397")]
        private System.Windows.Forms.Label _Label397;

        /// <summary>
        /// _Panel15 opens page 15, with a base of 400. It is the last page block, but it declares a
        /// btVolgende15 button like the others.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Panel15")]
        private System.Windows.Forms.Panel _Panel15;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btVorige15")]
        private System.Windows.Forms.Button _btVorige15;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btOverzicht15")]
        private System.Windows.Forms.Button _btOverzicht15;

        [System.Runtime.CompilerServices.AccessedThroughProperty("btVolgende15")]
        private System.Windows.Forms.Button _btVolgende15;

        /// <summary>
        /// Label400 to Label403 come before kop15.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label400")]
        private System.Windows.Forms.Label _Label400;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label401")]
        private System.Windows.Forms.Label _Label401;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label402")]
        private System.Windows.Forms.Label _Label402;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label403")]
        private System.Windows.Forms.Label _Label403;

        /// <summary>
        /// _kop15 is the kop panel of page 15.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("kop15")]
        private System.Windows.Forms.Panel _kop15;

        /// <summary>
        /// Label406 to Label425 are page 15's long run. Label425 is the highest label number in the
        /// page blocks, and the info panel labels start at Label426.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label406")]
        private System.Windows.Forms.Label _Label406;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label407")]
        private System.Windows.Forms.Label _Label407;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label408")]
        private System.Windows.Forms.Label _Label408;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label409")]
        private System.Windows.Forms.Label _Label409;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label410")]
        private System.Windows.Forms.Label _Label410;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label411")]
        private System.Windows.Forms.Label _Label411;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label412")]
        private System.Windows.Forms.Label _Label412;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label413")]
        private System.Windows.Forms.Label _Label413;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label414")]
        private System.Windows.Forms.Label _Label414;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label415")]
        private System.Windows.Forms.Label _Label415;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label416")]
        private System.Windows.Forms.Label _Label416;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label417")]
        private System.Windows.Forms.Label _Label417;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label418")]
        private System.Windows.Forms.Label _Label418;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label419")]
        private System.Windows.Forms.Label _Label419;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label420")]
        private System.Windows.Forms.Label _Label420;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label421")]
        private System.Windows.Forms.Label _Label421;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label422")]
        private System.Windows.Forms.Label _Label422;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label423")]
        private System.Windows.Forms.Label _Label423;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label424")]
        private System.Windows.Forms.Label _Label424;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label425")]
        private System.Windows.Forms.Label _Label425;

        /// <summary>
        /// _Timer1 is a System.Windows.Forms.Timer. Its Tick runs on the UI thread through the
        /// message loop, so a handler may touch controls directly but blocks the form while it
        /// runs. It fires only while Enabled is true.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Timer1")]
        private System.Windows.Forms.Timer _Timer1;

        /// <summary>
        /// _Process1 is a System.Diagnostics.Process component. Starting it launches a separate
        /// operating system process that does not end when this form closes.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Process1")]
        private System.Diagnostics.Process _Process1;

        /// <summary>
        /// _infopanel1 is a Panel holding the info group fields that follow: Label426, btSluiten,
        /// and Label427 to Label429.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("infopanel1")]
        private System.Windows.Forms.Panel _infopanel1;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label426")]
        private System.Windows.Forms.Label _Label426;

        /// <summary>
        /// _btSluiten is a Button, separate from btSluit0 in Panel0; the two fields are
        /// independent.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("btSluiten")]
        private System.Windows.Forms.Button _btSluiten;

        /// <summary>
        /// Label427 to Label429 end the info group and continue the numbering from Label426.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label427")]
        private System.Windows.Forms.Label _Label427;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label428")]
        private System.Windows.Forms.Label _Label428;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label429")]
        private System.Windows.Forms.Label _Label429;

        /// <summary>
        /// webpanel is declared with btCyronoStop, tbCyrono and the Cyrono browser. Removing the
        /// panel from the control tree would also drop the browser from the tree that base.Dispose
        /// walks.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("webpanel")]
        private System.Windows.Forms.Panel _webpanel;

        /// <summary>
        /// _btCyronoStop is a Button. Nothing in this class connects it to the browser; any link
        /// lies in the handlers attached to its Click.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("btCyronoStop")]
        private System.Windows.Forms.Button _btCyronoStop;

        /// <summary>
        /// tbCyrono is a plain TextBox. Whatever text it holds becomes input to the browser only
        /// if code elsewhere reads it and passes it on.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("tbCyrono")]
        private System.Windows.Forms.TextBox _tbCyrono;

        /// <summary>
        /// _Cyrono is a WebBrowser. It must be created and used on a single-threaded apartment
        /// thread, as a Windows Forms UI thread normally is, and navigation completes
        /// asynchronously, with DocumentCompleted raised later.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Cyrono")]
        private System.Windows.Forms.WebBrowser _Cyrono;

        /// <summary>
        /// Label136 to Label143 are declared here, after the web panel fields, instead of among
        /// page 5's labels where their numbers would place them.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label136")]
        private System.Windows.Forms.Label _Label136;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label137")]
        private System.Windows.Forms.Label _Label137;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label138")]
        private System.Windows.Forms.Label _Label138;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label139")]
        private System.Windows.Forms.Label _Label139;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label140")]
        private System.Windows.Forms.Label _Label140;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label141")]
        private System.Windows.Forms.Label _Label141;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label142")]
        private System.Windows.Forms.Label _Label142;

        [System.Runtime.CompilerServices.AccessedThroughProperty("Label143")]
        private System.Windows.Forms.Label _Label143;

        /// <summary>
        /// _btOpOf is declared as a Label. It cannot take keyboard focus, so it raises Click from
        /// the mouse or code only, never from Enter or Space.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("btOpOf")]
        private System.Windows.Forms.Label _btOpOf;

        /// <summary>
        /// _btPdf is a Label, like _btOpOf and _btWord.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("btPdf")]
        private System.Windows.Forms.Label _btPdf;

        /// <summary>
        /// _btWord is a Label, like _btOpOf and _btPdf.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("btWord")]
        private System.Windows.Forms.Label _btWord;

        /// <summary>
        /// _Process2 is a Process component. Its started process, if any, outlives both this field
        /// and the form.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Process2")]
        private System.Diagnostics.Process _Process2;

        /// <summary>
        /// _Process3 is the third Process component. Like the other two, it is only set to null in
        /// Dispose, which does not close its handle.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("Process3")]
        private System.Diagnostics.Process _Process3;
    }
}
