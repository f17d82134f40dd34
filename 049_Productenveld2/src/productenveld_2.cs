/*
 * Exposes the controls of a Windows Forms form as internal virtual properties, each reading and
 * writing a private field that has the property's name with a leading underscore. Every setter
 * carries MethodImplOptions.Synchronized, so an assignment runs while holding the lock on the form
 * instance, while no getter takes a lock. Four setters, for btHulp, Klik8, Klik1 and Klik2, also
 * move a Click subscription from the previously stored control to the new one, so the matching
 * handler method follows whichever control the property currently holds. All other setters only
 * store the reference.
 */
namespace Productenveld_2
{
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;
    using System;
    using System.Data.SqlServerCe;
    using System.Windows.Forms;
    using System.Runtime.CompilerServices;

    public partial class productenveld_2 : Form
    {
        // Properties
        internal virtual Label lb163
        {
            // The getter returns whatever reference the field holds, without locking; before any
            // assignment that is null, so callers that run before the controls are set up must
            // expect null.
            get { return this._lb163; }
            // Synchronized on an instance member locks on the form object itself, so this store is
            // serialized with every other synchronized setter of the same form, not only with
            // other writes to lb163.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb163 = value; }
        }

        /// <summary>
        /// Because the property is internal virtual, a derived form can override its accessors;
        /// code that swaps the label should assign through lb162 rather than the field so any
        /// override takes part.
        /// </summary>
        internal virtual Label lb162
        {
            get { return this._lb162; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb162 = value; }
        }

        /// <summary>
        /// Assigning a new Label only changes which object the field refers to; this setter does
        /// not add the label to a Controls collection, position it, or remove the earlier label
        /// from the form.
        /// </summary>
        internal virtual Label lb161
        {
            get { return this._lb161; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb161 = value; }
        }

        internal virtual Label lb160
        {
            // The getter can be called from any thread, but WinForms controls are meant to be used
            // on the thread that created them; the setter's lock does nothing to change that rule.
            get { return this._lb160; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb160 = value; }
        }

        internal virtual Label lb159
        {
            get { return this._lb159; }
            // The lock covers just the single field store, so it orders concurrent assignments but
            // does not make a caller's read of lb159 followed by a write to it one atomic step.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb159 = value; }
        }

        internal virtual Label lb158
        {
            get { return this._lb158; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb158 = value; }
        }

        internal virtual Label lb157
        {
            get { return this._lb157; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb157 = value; }
        }

        internal virtual Label lb156
        {
            get { return this._lb156; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb156 = value; }
        }

        internal virtual Label lb155
        {
            get { return this._lb155; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb155 = value; }
        }

        internal virtual Label lb154
        {
            get { return this._lb154; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb154 = value; }
        }

        internal virtual Label lb153
        {
            get { return this._lb153; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb153 = value; }
        }

        internal virtual Label lb152
        {
            get { return this._lb152; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb152 = value; }
        }

        internal virtual Label lb151
        {
            get { return this._lb151; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb151 = value; }
        }

        internal virtual Label lb150
        {
            get { return this._lb150; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb150 = value; }
        }

        /// <summary>
        /// Setting lb149 to the Label it already holds simply stores the same reference again;
        /// nothing is detached or rebuilt because this setter has no side effects.
        /// </summary>
        internal virtual Label lb149
        {
            get { return this._lb149; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb149 = value; }
        }

        internal virtual Label lb148
        {
            get { return this._lb148; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb148 = value; }
        }

        internal virtual Label lb147
        {
            get { return this._lb147; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb147 = value; }
        }

        internal virtual Label lb146
        {
            get { return this._lb146; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb146 = value; }
        }

        internal virtual Label lb145
        {
            get { return this._lb145; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb145 = value; }
        }

        internal virtual Label lb144
        {
            get { return this._lb144; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb144 = value; }
        }

        internal virtual Label lb143
        {
            get { return this._lb143; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb143 = value; }
        }

        internal virtual Label lb142
        {
            get { return this._lb142; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb142 = value; }
        }

        internal virtual Label lb141
        {
            get { return this._lb141; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb141 = value; }
        }

        internal virtual Label lb139
        {
            get { return this._lb139; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb139 = value; }
        }

        internal virtual Label lb138
        {
            get { return this._lb138; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb138 = value; }
        }

        internal virtual Label lb137
        {
            get { return this._lb137; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb137 = value; }
        }

        internal virtual Label lb136
        {
            get { return this._lb136; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb136 = value; }
        }

        internal virtual Label lb135
        {
            get { return this._lb135; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb135 = value; }
        }

        internal virtual Label lb134
        {
            get { return this._lb134; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb134 = value; }
        }

        internal virtual Label lb133
        {
            get { return this._lb133; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb133 = value; }
        }

        internal virtual Label lb132
        {
            get { return this._lb132; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb132 = value; }
        }

        internal virtual Label lb131
        {
            get { return this._lb131; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb131 = value; }
        }

        /// <summary>
        /// Assigning null is accepted and leaves lb130 returning null afterwards; nothing here
        /// rejects it, so readers of the property must handle null from then on.
        /// </summary>
        internal virtual Label lb130
        {
            get { return this._lb130; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb130 = value; }
        }

        internal virtual Label lb129
        {
            get { return this._lb129; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb129 = value; }
        }

        internal virtual Label lb128
        {
            get { return this._lb128; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb128 = value; }
        }

        internal virtual Label lb127
        {
            get { return this._lb127; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb127 = value; }
        }

        internal virtual Label lb126
        {
            get { return this._lb126; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb126 = value; }
        }

        internal virtual Label lb125
        {
            get { return this._lb125; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb125 = value; }
        }

        internal virtual Label lb124
        {
            get { return this._lb124; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb124 = value; }
        }

        internal virtual Label lb123
        {
            get { return this._lb123; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb123 = value; }
        }

        internal virtual Label lb122
        {
            get { return this._lb122; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb122 = value; }
        }

        internal virtual Label lb121
        {
            get { return this._lb121; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb121 = value; }
        }

        internal virtual Label lb120
        {
            get { return this._lb120; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb120 = value; }
        }

        internal virtual Label lb119
        {
            get { return this._lb119; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb119 = value; }
        }

        internal virtual Label lb118
        {
            get { return this._lb118; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb118 = value; }
        }

        internal virtual Label lb117
        {
            get { return this._lb117; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb117 = value; }
        }

        internal virtual Label lb116
        {
            get { return this._lb116; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb116 = value; }
        }

        internal virtual Label lb115
        {
            get { return this._lb115; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb115 = value; }
        }

        internal virtual Label lb114
        {
            get { return this._lb114; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb114 = value; }
        }

        internal virtual Label lb113
        {
            get { return this._lb113; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb113 = value; }
        }

        internal virtual Label lb112
        {
            get { return this._lb112; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb112 = value; }
        }

        internal virtual Label lb111
        {
            get { return this._lb111; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb111 = value; }
        }

        internal virtual Label lb110
        {
            get { return this._lb110; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb110 = value; }
        }

        internal virtual Label lb109
        {
            get { return this._lb109; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb109 = value; }
        }

        /// <summary>
        /// Setting lb108 raises no property-changed notification, so code that needs to know when
        /// this label is replaced has to learn of it some other way.
        /// </summary>
        internal virtual Label lb108
        {
            get { return this._lb108; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb108 = value; }
        }

        internal virtual Label lb107
        {
            get { return this._lb107; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb107 = value; }
        }

        internal virtual Label lb106
        {
            get { return this._lb106; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb106 = value; }
        }

        internal virtual Label lb105
        {
            get { return this._lb105; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb105 = value; }
        }

        internal virtual Label lb104
        {
            get { return this._lb104; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb104 = value; }
        }

        internal virtual Label lb103
        {
            get { return this._lb103; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb103 = value; }
        }

        internal virtual Label lb102
        {
            get { return this._lb102; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb102 = value; }
        }

        internal virtual Label lb101
        {
            get { return this._lb101; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lb101 = value; }
        }

        /// <summary>
        /// raady is the first of seven labels whose names begin with raad; like the others here,
        /// its setter stores the reference and attaches no event handler.
        /// </summary>
        internal virtual Label raady
        {
            get { return this._raady; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._raady = value; }
        }

        /// <summary>
        /// Panel1b4 through Panel1b1 are each declared next to five labels with the same digit:
        /// keerN, factNa, factNb, isN and prodN, for N from 4 down to 1.
        /// </summary>
        internal virtual Panel Panel1b4
        {
            get { return this._Panel1b4; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._Panel1b4 = value; }
        }

        internal virtual Label keer4
        {
            get { return this._keer4; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._keer4 = value; }
        }

        /// <summary>
        /// fact4a and fact4b are stored in separate fields, so replacing one leaves the other
        /// untouched; keeping a numbered group consistent is up to the code that assigns them.
        /// </summary>
        internal virtual Label fact4a
        {
            get { return this._fact4a; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._fact4a = value; }
        }

        internal virtual Label fact4b
        {
            get { return this._fact4b; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._fact4b = value; }
        }

        internal virtual Label is4
        {
            get { return this._is4; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._is4 = value; }
        }

        internal virtual Label prod4
        {
            get { return this._prod4; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._prod4 = value; }
        }

        /// <summary>
        /// Storing a different Panel swaps only the reference; labels such as keer3 or prod3 are
        /// not moved into the new panel or out of the old one by this setter.
        /// </summary>
        internal virtual Panel Panel1b3
        {
            get { return this._Panel1b3; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._Panel1b3 = value; }
        }

        internal virtual Label keer3
        {
            get { return this._keer3; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._keer3 = value; }
        }

        internal virtual Label fact3b
        {
            get { return this._fact3b; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._fact3b = value; }
        }

        internal virtual Label fact3a
        {
            get { return this._fact3a; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._fact3a = value; }
        }

        internal virtual Label is3
        {
            get { return this._is3; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._is3 = value; }
        }

        internal virtual Label prod3
        {
            get { return this._prod3; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._prod3 = value; }
        }

        internal virtual Panel Panel1b2
        {
            get { return this._Panel1b2; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._Panel1b2 = value; }
        }

        /// <summary>
        /// Within the group numbered 2 the properties are declared in a different order than in
        /// groups 3 and 4; the order has no effect, since each one works on its own field.
        /// </summary>
        internal virtual Label fact2b
        {
            get { return this._fact2b; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._fact2b = value; }
        }

        internal virtual Label keer2
        {
            get { return this._keer2; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._keer2 = value; }
        }

        internal virtual Label is2
        {
            get { return this._is2; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._is2 = value; }
        }

        internal virtual Label prod2
        {
            get { return this._prod2; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._prod2 = value; }
        }

        internal virtual Label fact2a
        {
            get { return this._fact2a; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._fact2a = value; }
        }

        internal virtual Panel Panel1b1
        {
            get { return this._Panel1b1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._Panel1b1 = value; }
        }

        internal virtual Label keer1
        {
            get { return this._keer1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._keer1 = value; }
        }

        internal virtual Label is1
        {
            get { return this._is1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._is1 = value; }
        }

        internal virtual Label prod1
        {
            get { return this._prod1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._prod1 = value; }
        }

        internal virtual Label fact1b
        {
            get { return this._fact1b; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._fact1b = value; }
        }

        internal virtual Label fact1a
        {
            get { return this._fact1a; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._fact1a = value; }
        }

        /// <summary>
        /// pic0 is a PictureBox kept like the labels: the setter stores the reference without
        /// loading an image or changing visibility.
        /// </summary>
        internal virtual PictureBox pic0
        {
            get { return this._pic0; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._pic0 = value; }
        }

        /// <summary>
        /// Unlike the plain properties above, this setter keeps btHulp_Click_1 subscribed to Click
        /// on the stored button, so the button must be assigned through the property for its clicks
        /// to reach that handler.
        /// </summary>
        internal virtual Button btHulp
        {
            get { return this._btHulp; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // A fresh delegate is built on each call, yet the -= below still removes the
                // earlier subscription, because two delegates compare equal when they wrap the
                // same method on the same target object.
                EventHandler handler = new EventHandler(this.btHulp_Click_1);
                // On the first assignment the field is still null; this check skips the removal so
                // the setter does not dereference a null button.
                if (this._btHulp != null)
                {
                    // The handler must be detached before the field is overwritten: once _btHulp
                    // points at the new button, the old one can no longer be reached here and
                    // would keep calling btHulp_Click_1 on each click.
                    this._btHulp.Click -= handler;
                }
                // The store happens between the two steps, so even when value is null and the +=
                // is skipped, the getter afterwards returns null.
                this._btHulp = value;
                // Assigning null leaves the property empty with no subscription at all; this check
                // skips the += in that case.
                if (this._btHulp != null)
                {
                    // If the same button is assigned twice, it is first detached and then attached
                    // again, so btHulp_Click_1 stays subscribed once and a click runs it once
                    // rather than twice.
                    this._btHulp.Click += handler;
                }
            }
        }

        /// <summary>
        /// Panel1a1 is followed by Som2 and Som1, and Panel1a2 by Hon3, Hon2 and Hon1; none of
        /// these five labels or two panels has an event attached by its setter.
        /// </summary>
        internal virtual Panel Panel1a1
        {
            get { return this._Panel1a1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._Panel1a1 = value; }
        }

        internal virtual Label Som2
        {
            get { return this._Som2; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._Som2 = value; }
        }

        internal virtual Label Som1
        {
            get { return this._Som1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._Som1 = value; }
        }

        internal virtual Panel Panel1a2
        {
            get { return this._Panel1a2; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._Panel1a2 = value; }
        }

        internal virtual Label Hon3
        {
            get { return this._Hon3; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._Hon3 = value; }
        }

        internal virtual Label Hon2
        {
            get { return this._Hon2; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._Hon2 = value; }
        }

        internal virtual Label Hon1
        {
            get { return this._Hon1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._Hon1 = value; }
        }

        /// <summary>
        /// The setter leaves the titel label's text alone; assigning a new Label keeps whatever
        /// text that label object already has.
        /// </summary>
        internal virtual Label titel
        {
            get { return this._titel; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._titel = value; }
        }

        internal virtual Label raad4
        {
            get { return this._raad4; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._raad4 = value; }
        }

        internal virtual Label raad3
        {
            get { return this._raad3; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._raad3 = value; }
        }

        internal virtual Label raad1
        {
            get { return this._raad1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._raad1 = value; }
        }

        internal virtual Label raad2
        {
            get { return this._raad2; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._raad2 = value; }
        }

        internal virtual Label raadx
        {
            get { return this._raadx; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._raadx = value; }
        }

        internal virtual Label raad0
        {
            get { return this._raad0; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._raad0 = value; }
        }

        /// <summary>
        /// lbKlik shares a name prefix with the Klik properties below, but its setter, like
        /// KlikX's, attaches no Click handler.
        /// </summary>
        internal virtual Label lbKlik
        {
            get { return this._lbKlik; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._lbKlik = value; }
        }

        /// <summary>
        /// goed2, goed1 and fout1 are three PictureBox properties stored like the rest; replacing
        /// one does not change what the others show.
        /// </summary>
        internal virtual PictureBox goed2
        {
            get { return this._goed2; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._goed2 = value; }
        }

        internal virtual PictureBox goed1
        {
            get { return this._goed1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._goed1 = value; }
        }

        internal virtual PictureBox fout1
        {
            get { return this._fout1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._fout1 = value; }
        }

        /// <summary>
        /// Klik is a Panel, and its setter attaches nothing, so clicks on the panel itself run no
        /// handler through this property; only Klik8, Klik1 and Klik2 are wired among these Klik
        /// members.
        /// </summary>
        internal virtual Panel Klik
        {
            get { return this._Klik; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._Klik = value; }
        }

        /// <summary>
        /// Unlike Klik8, Klik1 and Klik2, the KlikX label gets no Click subscription from its
        /// setter, so any handler for it must be attached outside this property.
        /// </summary>
        internal virtual Label KlikX
        {
            get { return this._KlikX; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { this._KlikX = value; }
        }

        /// <summary>
        /// Klik8 follows the same detach, store and attach steps as btHulp, but on a Label, which
        /// raises Click from the mouse; a Label cannot take focus, so the keyboard does not trigger
        /// it as it would a focused button.
        /// </summary>
        internal virtual Label Klik8
        {
            get { return this._Klik8; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // For example, setting Klik8 to label A attaches Klik8_Click_1 to A; then setting
                // it to label B removes the handler from A, so clicking A no longer runs it, and
                // adds it to B; setting it to null afterwards removes it from B and adds none.
                EventHandler handler = new EventHandler(this.Klik8_Click_1);
                // Skipping the removal when the field is null covers the first assignment, when no
                // label has been stored yet.
                if (this._Klik8 != null)
                {
                    this._Klik8.Click -= handler;
                }
                this._Klik8 = value;
                // Checking the field after the store means a null assignment ends with no label
                // stored and no handler attached.
                if (this._Klik8 != null)
                {
                    this._Klik8.Click += handler;
                }
            }
        }

        /// <summary>
        /// Because the setter holds the form's lock through detach, store and attach, two threads
        /// assigning Klik1 at once cannot interleave these steps, so Klik1_Click_1 ends up attached
        /// only to the label stored last.
        /// </summary>
        internal virtual Label Klik1
        {
            get { return this._Klik1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The lock is released when the setter returns, so it is not held later while
                // Klik1_Click_1 runs in response to a click.
                EventHandler handler = new EventHandler(this.Klik1_Click_1);
                if (this._Klik1 != null)
                {
                    // Removing a handler that is not subscribed leaves the event unchanged, so
                    // this line has no effect if the old label never received Klik1_Click_1.
                    this._Klik1.Click -= handler;
                }
                this._Klik1 = value;
                if (this._Klik1 != null)
                {
                    this._Klik1.Click += handler;
                }
            }
        }

        /// <summary>
        /// Klik2 repeats the pattern with its own handler, Klik2_Click_1; when a new clickable
        /// label is added, copying this setter rather than a plain one is what connects its Click
        /// event.
        /// </summary>
        internal virtual Label Klik2
        {
            get { return this._Klik2; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The delegate pairs Klik2_Click_1 with this form instance, so the same method
                // bound to another form instance counts as a different subscription and is neither
                // removed nor duplicated here.
                EventHandler handler = new EventHandler(this.Klik2_Click_1);
                if (this._Klik2 != null)
                {
                    this._Klik2.Click -= handler;
                }
                // After this line the getter already returns the new label, even before the +=
                // below has attached the handler; the getter takes no lock, so another thread can
                // see the label in that moment.
                this._Klik2 = value;
                if (this._Klik2 != null)
                {
                    // The handler is added last, after the field holds the new label, so for any
                    // non-null value the subscription and the stored label refer to the same
                    // object once the setter returns.
                    this._Klik2.Click += handler;
                }
            }
        }
    }
}
