/*
 * Wraps the fifteen field labels lb1 to lb15 and the Timer2400 timer in properties that move their
 * event handler along with the control, and handles the form's menu and stop button. Each setter
 * detaches its handler from the control being replaced and attaches it to the new one, so
 * whichever control the property holds at a time is the only one wired to that handler. The menu
 * items mn1 to mn4 each put "1+" in exactly one of the four lbTel labels and "0" in the other
 * three. The stop menu item and the stop button both end the application.
 */
using System;
using System.Diagnostics;
using System.Windows.Forms;
using System.Data.SqlServerCe;

namespace Productenveld_2 {
    public partial class productenveld_2 : System.Windows.Forms.Form {
        
        /// <summary>
        /// Property for the label in cell 15; any assignment, including the form's own setup,
        /// passes through the setter so that lb15_Click_1 follows whichever Label the field holds.
        /// </summary>
        internal virtual System.Windows.Forms.Label lb15 {
            get {
                return this._lb15;
            }
            // DebuggerNonUserCode makes the debugger step over this setter, and Synchronized makes
            // it lock on the form instance, so two setters on the same form never swap handlers at
            // the same time.
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                // A new delegate is built on each call, but delegates for the same instance method
                // on the same target compare equal, so the -= below still removes the one an
                // earlier call attached.
                System.EventHandler value_Click = lb15_Click_1;
                // The old value is null before the first assignment, so the unhook is skipped
                // then; afterwards it stops clicks on the replaced Label from still reaching
                // lb15_Click_1.
                if (this._lb15 != null) {
                    this._lb15.Click -= value_Click;
                }
                // Example: assigning Label A and then Label B leaves A with no handler and B with
                // one; assigning null leaves none; assigning A twice removes and re-adds, so A
                // still has exactly one subscription.
                this._lb15 = value;
                // Hooked only after the field is updated, so the handler is attached to the new
                // Label and never twice to the old one.
                if (this._lb15 != null) {
                    this._lb15.Click += value_Click;
                }
            }
        }
        /// <summary>
        /// Same swap as lb15, here keeping lb14_Click_1 on whichever Label lb14 holds.
        /// </summary>
        internal virtual System.Windows.Forms.Label lb14 {
            get {
                return this._lb14;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                System.EventHandler value_Click = lb14_Click_1;
                if (this._lb14 != null) {
                    this._lb14.Click -= value_Click;
                }
                this._lb14 = value;
                if (this._lb14 != null) {
                    this._lb14.Click += value_Click;
                }
            }
        }
        /// <summary>
        /// Same swap, keeping lb13_Click_1 on the Label held by lb13.
        /// </summary>
        internal virtual System.Windows.Forms.Label lb13 {
            get {
                return this._lb13;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                System.EventHandler value_Click = lb13_Click_1;
                if (this._lb13 != null) {
                    this._lb13.Click -= value_Click;
                }
                this._lb13 = value;
                if (this._lb13 != null) {
                    this._lb13.Click += value_Click;
                }
            }
        }
        /// <summary>
        /// Same swap, keeping lb12_Click_1 on the Label held by lb12.
        /// </summary>
        internal virtual System.Windows.Forms.Label lb12 {
            get {
                return this._lb12;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                System.EventHandler value_Click = lb12_Click_1;
                if (this._lb12 != null) {
                    this._lb12.Click -= value_Click;
                }
                this._lb12 = value;
                if (this._lb12 != null) {
                    this._lb12.Click += value_Click;
                }
            }
        }
        /// <summary>
        /// Same swap, keeping lb11_Click_1 on the Label held by lb11.
        /// </summary>
        internal virtual System.Windows.Forms.Label lb11 {
            get {
                return this._lb11;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                System.EventHandler value_Click = lb11_Click_1;
                if (this._lb11 != null) {
                    this._lb11.Click -= value_Click;
                }
                this._lb11 = value;
                if (this._lb11 != null) {
                    this._lb11.Click += value_Click;
                }
            }
        }
        /// <summary>
        /// Same swap, keeping lb10_Click_1 on the Label held by lb10.
        /// </summary>
        internal virtual System.Windows.Forms.Label lb10 {
            get {
                return this._lb10;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                System.EventHandler value_Click = lb10_Click_1;
                if (this._lb10 != null) {
                    this._lb10.Click -= value_Click;
                }
                this._lb10 = value;
                if (this._lb10 != null) {
                    this._lb10.Click += value_Click;
                }
            }
        }
        /// <summary>
        /// Same swap, keeping lb9_Click_1 on the Label held by lb9.
        /// </summary>
        internal virtual System.Windows.Forms.Label lb9 {
            get {
                return this._lb9;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                System.EventHandler value_Click = lb9_Click_1;
                if (this._lb9 != null) {
                    this._lb9.Click -= value_Click;
                }
                this._lb9 = value;
                if (this._lb9 != null) {
                    this._lb9.Click += value_Click;
                }
            }
        }
        /// <summary>
        /// Same swap, keeping lb8_Click_1 on the Label held by lb8.
        /// </summary>
        internal virtual System.Windows.Forms.Label lb8 {
            get {
                return this._lb8;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                System.EventHandler value_Click = lb8_Click_1;
                if (this._lb8 != null) {
                    this._lb8.Click -= value_Click;
                }
                this._lb8 = value;
                if (this._lb8 != null) {
                    this._lb8.Click += value_Click;
                }
            }
        }
        /// <summary>
        /// Same swap, keeping lb7_Click_1 on the Label held by lb7.
        /// </summary>
        internal virtual System.Windows.Forms.Label lb7 {
            get {
                return this._lb7;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                System.EventHandler value_Click = lb7_Click_1;
                if (this._lb7 != null) {
                    this._lb7.Click -= value_Click;
                }
                this._lb7 = value;
                if (this._lb7 != null) {
                    this._lb7.Click += value_Click;
                }
            }
        }
        /// <summary>
        /// Same swap, keeping lb6_Click_1 on the Label held by lb6.
        /// </summary>
        internal virtual System.Windows.Forms.Label lb6 {
            get {
                return this._lb6;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                System.EventHandler value_Click = lb6_Click_1;
                if (this._lb6 != null) {
                    this._lb6.Click -= value_Click;
                }
                this._lb6 = value;
                if (this._lb6 != null) {
                    this._lb6.Click += value_Click;
                }
            }
        }
        /// <summary>
        /// Same swap, keeping lb5_Click_1 on the Label held by lb5.
        /// </summary>
        internal virtual System.Windows.Forms.Label lb5 {
            get {
                return this._lb5;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                System.EventHandler value_Click = lb5_Click_1;
                if (this._lb5 != null) {
                    this._lb5.Click -= value_Click;
                }
                this._lb5 = value;
                if (this._lb5 != null) {
                    this._lb5.Click += value_Click;
                }
            }
        }
        /// <summary>
        /// Same swap, keeping lb4_Click_1 on the Label held by lb4.
        /// </summary>
        internal virtual System.Windows.Forms.Label lb4 {
            get {
                return this._lb4;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                System.EventHandler value_Click = lb4_Click_1;
                if (this._lb4 != null) {
                    this._lb4.Click -= value_Click;
                }
                this._lb4 = value;
                if (this._lb4 != null) {
                    this._lb4.Click += value_Click;
                }
            }
        }
        /// <summary>
        /// Same swap, keeping lb3_Click_1 on the Label held by lb3.
        /// </summary>
        internal virtual System.Windows.Forms.Label lb3 {
            get {
                return this._lb3;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                System.EventHandler value_Click = lb3_Click_1;
                if (this._lb3 != null) {
                    this._lb3.Click -= value_Click;
                }
                this._lb3 = value;
                if (this._lb3 != null) {
                    this._lb3.Click += value_Click;
                }
            }
        }
        /// <summary>
        /// Same swap, keeping lb2_Click_1 on the Label held by lb2.
        /// </summary>
        internal virtual System.Windows.Forms.Label lb2 {
            get {
                return this._lb2;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                System.EventHandler value_Click = lb2_Click_1;
                if (this._lb2 != null) {
                    this._lb2.Click -= value_Click;
                }
                this._lb2 = value;
                if (this._lb2 != null) {
                    this._lb2.Click += value_Click;
                }
            }
        }
        /// <summary>
        /// Same swap, keeping lb1_Click_1 on the Label held by lb1.
        /// </summary>
        internal virtual System.Windows.Forms.Label lb1 {
            get {
                return this._lb1;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                System.EventHandler value_Click = lb1_Click_1;
                if (this._lb1 != null) {
                    this._lb1.Click -= value_Click;
                }
                this._lb1 = value;
                if (this._lb1 != null) {
                    this._lb1.Click += value_Click;
                }
            }
        }
        /// <summary>
        /// Timer property using the same pattern as the labels, but with the Tick event:
        /// Timer2400_Tick runs only for the timer the field currently holds.
        /// </summary>
        internal virtual System.Windows.Forms.Timer Timer2400 {
            get {
                return this._Timer2400;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                // Removing and re-adding Tick on a replacement stops a discarded timer that is
                // still enabled from calling Timer2400_Tick, which would otherwise run once for
                // each timer that still holds the handler.
                System.EventHandler value_Tick = Timer2400_Tick;
                if (this._Timer2400 != null) {
                    this._Timer2400.Tick -= value_Tick;
                }
                // This only swaps the handler; it neither starts, stops nor disposes either timer,
                // so their Enabled state is left as it was.
                this._Timer2400 = value;
                if (this._Timer2400 != null) {
                    this._Timer2400.Tick += value_Tick;
                }
            }
        }

        /// <summary>
        /// Selects counter 1: lbTel1 shows "1+" and lbTel2 to lbTel4 are reset to "0", so after any
        /// of the four menu items exactly one label reads "1+".
        /// </summary>
        private void mn1_Click(object sender, EventArgs e) {
            lbTel1.Text = "1+";
            lbTel2.Text = "0";
            lbTel3.Text = "0";
            lbTel4.Text = "0";
        }

        /// <summary>
        /// Selects counter 2, resetting the other three to "0"; choosing it after mn1 moves the
        /// "1+" from lbTel1 to lbTel2.
        /// </summary>
        private void mn2_Click(object sender, EventArgs e) {
            lbTel1.Text = "0";
            lbTel2.Text = "1+";
            lbTel3.Text = "0";
            lbTel4.Text = "0";
        }

        /// <summary>
        /// Selects counter 3, the same pattern with lbTel3 getting "1+".
        /// </summary>
        private void mn3_Click(object sender, EventArgs e) {
            lbTel1.Text = "0";
            lbTel2.Text = "0";
            lbTel3.Text = "1+";
            lbTel4.Text = "0";
        }

        /// <summary>
        /// Selects counter 4, the same pattern with lbTel4 getting "1+"; all four labels are always
        /// rewritten, so earlier contents never remain.
        /// </summary>
        private void mn4_Click(object sender, EventArgs e) {
            lbTel1.Text = "0";
            lbTel2.Text = "0";
            lbTel3.Text = "0";
            lbTel4.Text = "1+";
        }

        /// <summary>
        /// Ends the whole application through the Visual Basic runtime's End behaviour, not by
        /// closing this form, so the process stops at once.
        /// </summary>
        private void mnStop_Click(object sender, EventArgs e) {
            Microsoft.VisualBasic.CompilerServices.ProjectData.EndApp();
        }

        /// <summary>
        /// Same exit as the stop menu item, so the button and the menu behave the same; any change
        /// to shutdown must be made in both handlers.
        /// </summary>
        private void btStop_Click(object sender, EventArgs e) {
            Microsoft.VisualBasic.CompilerServices.ProjectData.EndApp();
        }
    }
}
