/*
 * Declares the controls of a Windows Forms window as overridable internal properties. Most of
 * them, the labels, picture boxes and panels, are plain auto-properties that only store a
 * reference. Three controls, btHulp, Klik8 and Klik1, have setters that wire a Click handler.
 * Whenever one of these properties is assigned, its setter unsubscribes the handler from the
 * control it held before and subscribes it to the new one, so clicks always reach the handler
 * through whichever control is currently stored.
 */
using System;
using System.Windows.Forms;

namespace Deeltallenveld_2
{
    public partial class deeltallenveld_2 : Form
    {
        /// <summary>
        /// These label auto-properties only hold a reference, and assigning one attaches no event
        /// handler.
        /// </summary>
        internal virtual Label lb191 { get; set; }
        internal virtual Label lb190 { get; set; }
        internal virtual Label lb189 { get; set; }
        internal virtual Label lb188 { get; set; }
        internal virtual Label lb187 { get; set; }
        internal virtual Label lb186 { get; set; }
        internal virtual Label lb185 { get; set; }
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
        /// <summary>
        /// A plain picture box property with no event wiring in its setter.
        /// </summary>
        internal virtual PictureBox pic0 { get; set; }

        /// <summary>
        /// The setter keeps the Click subscription in step with the stored button, so the
        /// btHulp_Click_1 handler fires only for the button this property currently holds.
        /// </summary>
        internal virtual Button btHulp
        {
            get
            {
                return _btHulp;
            }
            set
            {
                // A fresh delegate is built on each set, but C# compares delegates by method and
                // target, so the later -= removes the subscription an earlier += added.
                EventHandler handler = btHulp_Click_1;
                // On the first assignment the backing field is still null, so there is nothing to
                // unsubscribe and this step is skipped.
                if (_btHulp != null)
                {
                    _btHulp.Click -= handler;
                }
                // The old control must be unsubscribed before this overwrite, because afterwards
                // its reference is gone and it would keep raising the handler. Assigning the same
                // button twice removes and re-adds the handler, leaving exactly one subscription.
                _btHulp = value;
                if (_btHulp != null)
                {
                    // Assigning null leaves the handler detached, because this guard skips the
                    // subscribe step.
                    _btHulp.Click += handler;
                }
            }
        }

        /// <summary>
        /// These panels and labels are plain storage with no handlers attached by their setters.
        /// </summary>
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
        /// <summary>
        /// The goed and fout picture boxes are plain auto-properties, so showing or hiding them
        /// depends on code that sets their properties.
        /// </summary>
        internal virtual PictureBox goed2 { get; set; }
        internal virtual PictureBox goed1 { get; set; }
        internal virtual PictureBox fout1 { get; set; }
        /// <summary>
        /// Klik and KlikX are plain properties, unlike Klik8 and Klik1 below, which wire their own
        /// Click handlers.
        /// </summary>
        internal virtual Panel Klik { get; set; }
        internal virtual Label KlikX { get; set; }

        /// <summary>
        /// Follows the same detach-then-attach pattern as btHulp, binding Klik8_Click_1 to the
        /// label currently stored.
        /// </summary>
        internal virtual Label Klik8
        {
            get
            {
                return _Klik8;
            }
            set
            {
                // Delegate equality lets this new instance match the one subscribed on the
                // previous assignment.
                EventHandler handler = Klik8_Click_1;
                if (_Klik8 != null)
                {
                    _Klik8.Click -= handler;
                }
                // The field is replaced only after the old label has been unsubscribed, so a
                // swapped-out label stops triggering Klik8_Click_1.
                _Klik8 = value;
                if (_Klik8 != null)
                {
                    _Klik8.Click += handler;
                }
            }
        }

        /// <summary>
        /// Uses the same pattern for Klik1 and its handler Klik1_Click_1. Reassigning it to a
        /// different label moves the subscription rather than duplicating it.
        /// </summary>
        internal virtual Label Klik1
        {
            get
            {
                return _Klik1;
            }
            set
            {
                // Because removal matches this delegate by method and target, re-setting the
                // property never stacks duplicate Klik1 handlers.
                EventHandler handler = Klik1_Click_1;
                if (_Klik1 != null)
                {
                    _Klik1.Click -= handler;
                }
                // Setting null here only detaches the previous label, since the guard below skips
                // subscribing.
                _Klik1 = value;
                if (_Klik1 != null)
                {
                    _Klik1.Click += handler;
                }
            }
        }
    }
}
