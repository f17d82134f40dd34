/*
 * Part of a Windows Forms form that pages through a set of panels and also hosts a web panel and
 * three external launches. The ov1 to ov13 handlers each hide Panel0 and the info panel and bring
 * up one of Panel31 to Panel43. Each of those panels has previous, overview and next handlers that
 * hand visibility along a fixed chain, all placed at the same origin. No page index is stored
 * anywhere, so the current page exists only as which panel is visible. Wrapper properties over
 * backing fields move Click bindings when a control is reassigned, and several handlers end the
 * application outright.
 */
using System;
using System.Windows.Forms;
using System.Diagnostics;
using System.Drawing;
using System.Drawing.Imaging;
using System.Drawing.Drawing2D;
using System.Media;

namespace Wiskundedoelstellingen_2b
{
    public partial class wisdoel2b : System.Windows.Forms.Form
    {

        //Buttons


        internal virtual System.Windows.Forms.Button btCyronoStop
        {
            // The getter returns the backing field as is, so it gives null until the setter has
            // run once.
            get
            {
                return this._btCyronoStop;
            }
            // DebuggerStepThrough makes the debugger step over this setter. Synchronized makes the
            // runtime lock the form instance for the whole body, so two assignments cannot
            // interleave their detach and attach steps.
            [System.Diagnostics.DebuggerStepThrough()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // A fresh delegate is built on every assignment, yet the -= below still removes
                // the one added earlier. Delegates compare equal by target and method, so both
                // refer to btCyronoStop_Click_1 on this form.
                System.EventHandler eventHandler = new System.EventHandler(this.btCyronoStop_Click_1);
                // Detach from the old button before swapping. Otherwise a replaced button would
                // keep calling btCyronoStop_Click_1.
                if (this._btCyronoStop != null)
                {
                    this._btCyronoStop.Click -= eventHandler;
                }

                // Storing the field between the two null checks means assigning null only detaches
                // the old button and leaves the property empty.
                this._btCyronoStop = value;
                if (this._btCyronoStop != null)
                {
                    this._btCyronoStop.Click += eventHandler;
                }
            }
        }
        /// <summary>
        /// Plain storage with no event wiring. webstek_Click reads its Text as the address, and
        /// both webstek_Click and btCyronoStop_Click_1 toggle its visibility.
        /// </summary>
        internal virtual System.Windows.Forms.TextBox tbCyrono
        {
            get
            {
                return this._tbCyrono;
            }
            [System.Diagnostics.DebuggerStepThrough()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._tbCyrono = value;
            }
        }
        /// <summary>
        /// The WebBrowser that webstek_Click navigates. The setter attaches no handlers, so
        /// navigation events are not observed here.
        /// </summary>
        internal virtual System.Windows.Forms.WebBrowser Cyrono
        {
            get
            {
                return this._Cyrono;
            }
            [System.Diagnostics.DebuggerStepThrough()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Cyrono = value;
            }
        }
        /// <summary>
        /// Holds the Process component that btOpOf_Click starts. Process.Start reads this object's
        /// StartInfo, so the file name must be set on it before the first click, or the call
        /// throws.
        /// </summary>
        internal virtual System.Diagnostics.Process Process1
        {
            get
            {
                return this._Process1;
            }
            [System.Diagnostics.DebuggerStepThrough()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Process1 = value;
            }
        }
        /// <summary>
        /// A Label rather than a Button serves as the clickable control. Label still raises Click,
        /// so the same handler wiring works.
        /// </summary>
        internal virtual System.Windows.Forms.Label btOpOf
        {
            get
            {
                return this._btOpOf;
            }
            [System.Diagnostics.DebuggerStepThrough()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // The same detach-then-attach pattern as btCyronoStop: the click binding follows
                // whichever Label is assigned.
                System.EventHandler eventHandler = new System.EventHandler(this.btOpOf_Click);
                if (this._btOpOf != null)
                {
                    this._btOpOf.Click -= eventHandler;
                }

                this._btOpOf = value;
                if (this._btOpOf != null)
                {
                    this._btOpOf.Click += eventHandler;
                }
            }
        }
        /// <summary>
        /// Same rebinding as btOpOf, with btPdf_Click as the handler. btPdf_Click starts Process2.
        /// </summary>
        internal virtual System.Windows.Forms.Label btPdf
        {
            get
            {
                return this._btPdf;
            }
            [System.Diagnostics.DebuggerStepThrough()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler eventHandler = new System.EventHandler(this.btPdf_Click);
                if (this._btPdf != null)
                {
                    this._btPdf.Click -= eventHandler;
                }

                this._btPdf = value;
                if (this._btPdf != null)
                {
                    this._btPdf.Click += eventHandler;
                }
            }
        }
        /// <summary>
        /// Same rebinding again, with btWord_Click as the handler. btWord_Click starts Process3.
        /// </summary>
        internal virtual System.Windows.Forms.Label btWord
        {
            get
            {
                return this._btWord;
            }
            [System.Diagnostics.DebuggerStepThrough()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler eventHandler = new System.EventHandler(this.btWord_Click);
                if (this._btWord != null)
                {
                    this._btWord.Click -= eventHandler;
                }

                this._btWord = value;
                if (this._btWord != null)
                {
                    this._btWord.Click += eventHandler;
                }
            }
        }
        /// <summary>
        /// Started only by btPdf_Click. Like Process1, its StartInfo has to be set elsewhere before
        /// that click.
        /// </summary>
        internal virtual System.Diagnostics.Process Process2
        {
            get
            {
                return this._Process2;
            }
            [System.Diagnostics.DebuggerStepThrough()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Process2 = value;
            }
        }
        /// <summary>
        /// Started only by btWord_Click, and it needs the same prior StartInfo setup as the other
        /// two processes.
        /// </summary>
        internal virtual System.Diagnostics.Process Process3
        {
            get
            {
                return this._Process3;
            }
            [System.Diagnostics.DebuggerStepThrough()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Process3 = value;
            }
        }








        //***STOP***

        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining | global::System.Runtime.CompilerServices.MethodImplOptions.NoOptimization)]
        private void btStop_Click(object sender, EventArgs e)
        {
            // ProjectData.EndApp from the Visual Basic runtime ends the whole process at once. No
            // FormClosing handling runs first.
            Microsoft.VisualBasic.CompilerServices.ProjectData.EndApp();
        }

        /// <summary>
        /// This opens the web panel. It is the only handler here that places a panel at (10, 0)
        /// instead of the pages' (10, 32).
        /// </summary>
        private void webstek_Click(object sender, System.EventArgs e)
        {
            // Navigation starts before the panel is shown, so the page can load while the panel
            // appears. Whatever is in tbCyrono at click time is used as the address.
            Cyrono.Navigate(tbCyrono.Text);
            // The address box and the stop button become visible together, so the user can edit
            // the address and close the panel. Editing the address navigates nowhere until the
            // next webstek click.
            tbCyrono.Visible = true;
            btCyronoStop.Visible = true;

            webpanel.Visible = true;
            // The location is set after Visible. With an empty address box, Navigate still runs
            // and the panel still opens.
            webpanel.Location = new Point(10, 0);
        }

        /// <summary>
        /// Bound through the btCyronoStop setter rather than elsewhere, so it follows whichever
        /// button is assigned there.
        /// </summary>
        private void btCyronoStop_Click_1(object sender, EventArgs e)
        {
            // This only hides the browser controls. The WebBrowser keeps its current page, and the
            // next webstek click navigates again from tbCyrono.
            btCyronoStop.Visible = false;
            tbCyrono.Visible = false;
            webpanel.Visible = false;
        }

        /// <summary>
        /// One of three identical handlers that end the application, with btStop_Click and
        /// mnSluit_Click. Changing the exit behaviour means changing each of them, and
        /// btSluit0_Click too.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining | global::System.Runtime.CompilerServices.MethodImplOptions.NoOptimization)]
        private void btStop_Click_1(object sender, EventArgs e)
        {
            Microsoft.VisualBasic.CompilerServices.ProjectData.EndApp();
        }

        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining | global::System.Runtime.CompilerServices.MethodImplOptions.NoOptimization)]
        private void mnSluit_Click(object sender, EventArgs e)
        {
            // The menu route to exit. It behaves the same as the stop buttons.
            Microsoft.VisualBasic.CompilerServices.ProjectData.EndApp();
        }



        //********************* Panelen openen ********************************

        private void ov1_Click(object sender, System.EventArgs e)
        {
            // ovN opens panel 30+N, so ov1 opens Panel31 and ov13 opens Panel43. The target is
            // shown before Panel0 is hidden, then moved to the shared origin (10, 32). The info
            // panel is hidden as well.
            Panel31.Visible = true;
            Panel0.Visible = false;
            Panel31.Location = new Point(10, 32);
            // Nothing in the return handlers shows infopanel0 again, so once a page has opened it
            // stays hidden.
            infopanel0.Visible = false;
        }
        private void ov2_Click(object sender, System.EventArgs e)
        {
            // The same pattern with Panel32. Because every page sits at (10, 32), the panels
            // overlap completely, and the visibility flags alone decide which one shows.
            Panel32.Visible = true;
            Panel0.Visible = false;
            Panel32.Location = new Point(10, 32);
            infopanel0.Visible = false;

        }

        private void ov3_Click(object sender, System.EventArgs e)
        {
            // Opens Panel33 directly, skipping the chain. A page can be reached either from here
            // or with next from Panel32.
            Panel33.Visible = true;
            Panel0.Visible = false;
            Panel33.Location = new Point(10, 32);
            infopanel0.Visible = false;
        }

        private void ov4_Click(object sender, System.EventArgs e)
        {
            // Opens Panel34. The other ov handlers up to ov13 repeat this with the panel number
            // raised by one each time.
            Panel34.Visible = true;
            Panel0.Visible = false;
            Panel34.Location = new Point(10, 32);
            infopanel0.Visible = false;
        }

        private void ov5_Click(object sender, System.EventArgs e)
        {
            // Opens Panel35 and hides Panel0 and the info panel, like the handlers above.
            Panel35.Visible = true;
            Panel0.Visible = false;
            Panel35.Location = new Point(10, 32);
            infopanel0.Visible = false;
        }

        private void ov6_Click(object sender, System.EventArgs e)
        {
            // Opens Panel36. None of these handlers hides other pages, since Panel0 is expected to
            // be the only visible panel when an overview item is clicked.
            Panel36.Visible = true;
            Panel0.Visible = false;
            Panel36.Location = new Point(10, 32);
            infopanel0.Visible = false;
        }

        private void ov7_Click(object sender, System.EventArgs e)
        {
            // Opens Panel37.
            Panel37.Visible = true;
            Panel0.Visible = false;
            Panel37.Location = new Point(10, 32);
            infopanel0.Visible = false;
        }

        private void ov8_Click(object sender, System.EventArgs e)
        {
            // Opens Panel38.
            Panel38.Visible = true;
            Panel0.Visible = false;
            Panel38.Location = new Point(10, 32);
            infopanel0.Visible = false;
        }

        private void ov9_Click(object sender, System.EventArgs e)
        {
            // Opens Panel39.
            Panel39.Visible = true;
            Panel0.Visible = false;
            Panel39.Location = new Point(10, 32);
            infopanel0.Visible = false;
        }

        private void ov10_Click(object sender, System.EventArgs e)
        {
            // Opens Panel40. From here on the panel number is no longer 30+N in the name's two
            // digits, but the offset still holds: ov10 maps to Panel40.
            Panel40.Visible = true;
            Panel0.Visible = false;
            Panel40.Location = new Point(10, 32);
            infopanel0.Visible = false;
        }

        private void ov11_Click(object sender, System.EventArgs e)
        {
            // Opens Panel41.
            Panel41.Visible = true;
            Panel0.Visible = false;
            Panel41.Location = new Point(10, 32);
            infopanel0.Visible = false;
        }

        private void ov12_Click(object sender, System.EventArgs e)
        {
            // Opens Panel42.
            Panel42.Visible = true;
            Panel0.Visible = false;
            Panel42.Location = new Point(10, 32);
            infopanel0.Visible = false;
        }

        private void ov13_Click(object sender, System.EventArgs e)
        {
            // Opens Panel43, the last page in the chain.
            Panel43.Visible = true;
            Panel0.Visible = false;
            Panel43.Location = new Point(10, 32);
            infopanel0.Visible = false;
        }

        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining | global::System.Runtime.CompilerServices.MethodImplOptions.NoOptimization)]
        private void btSluit0_Click(object sender, System.EventArgs e)
        {
            // A fourth exit path with the same EndApp call.
            Microsoft.VisualBasic.CompilerServices.ProjectData.EndApp();
        }

        /// <summary>
        /// On the first page, previous has no earlier page, so it returns to Panel0 and matches
        /// btOverzicht31_Click exactly.
        /// </summary>
        private void btVorige31_Click(object sender, EventArgs e)
        {
            Panel31.Visible = false;
            Panel0.Visible = true;
            // Panel0 is moved back to (10, 32) on every return. Timer1_Tick also forces that
            // position, so the two stay consistent.
            Panel0.Location = new Point(10, 32);
        }

        /// <summary>
        /// Each overview handler hides only its own page. This is enough because navigation keeps
        /// one page visible at a time.
        /// </summary>
        private void btOverzicht31_Click(object sender, EventArgs e)
        {
            Panel31.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        /// <summary>
        /// Next hides the current page and shows the following number, so Panel31 leads to Panel32.
        /// Each step moves the target to the shared origin.
        /// </summary>
        private void btVolgende31_Click(object sender, EventArgs e)
        {
            Panel31.Visible = false;
            Panel32.Visible = true;
            Panel32.Location = new Point(10, 32);
        }

        /// <summary>
        /// Previous mirrors next: Panel32 goes back to Panel31.
        /// </summary>
        private void btVorige32_Click(object sender, EventArgs e)
        {
            Panel32.Visible = false;
            Panel31.Visible = true;
            Panel31.Location = new Point(10, 32);
        }

        private void btOverzicht32_Click(object sender, EventArgs e)
        {
            Panel32.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        /// <summary>
        /// Next from Panel32 shows Panel33. The same +1 step repeats up to Panel42.
        /// </summary>
        private void btVolgende32_Click(object sender, EventArgs e)
        {
            Panel32.Visible = false;
            Panel33.Visible = true;
            Panel33.Location = new Point(10, 32);
        }
        /// <summary>
        /// Previous from Panel33 shows Panel32. Every previous handler from here to Panel43 steps
        /// the number down by one.
        /// </summary>
        private void btVorige33_Click(object sender, EventArgs e)
        {
            Panel33.Visible = false;
            Panel32.Visible = true;
            Panel32.Location = new Point(10, 32);
        }

        private void btOverzicht33_Click(object sender, EventArgs e)
        {
            Panel33.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        /// <summary>
        /// Next from Panel33 shows Panel34.
        /// </summary>
        private void btVolgende33_Click(object sender, EventArgs e)
        {
            Panel33.Visible = false;
            Panel34.Visible = true;
            Panel34.Location = new Point(10, 32);
        }
        private void btVorige34_Click(object sender, EventArgs e)
        {
            Panel34.Visible = false;
            Panel33.Visible = true;
            Panel33.Location = new Point(10, 32);
        }

        private void btOverzicht34_Click(object sender, EventArgs e)
        {
            Panel34.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        /// <summary>
        /// Next from Panel34 shows Panel35.
        /// </summary>
        private void btVolgende34_Click(object sender, EventArgs e)
        {
            Panel34.Visible = false;
            Panel35.Visible = true;
            Panel35.Location = new Point(10, 32);
        }

        private void btVorige35_Click(object sender, EventArgs e)
        {
            Panel35.Visible = false;
            Panel34.Visible = true;
            Panel34.Location = new Point(10, 32);
        }

        private void btOverzicht35_Click(object sender, EventArgs e)
        {
            Panel35.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        /// <summary>
        /// Next from Panel35 shows Panel36.
        /// </summary>
        private void btVolgende35_Click(object sender, EventArgs e)
        {
            Panel35.Visible = false;
            Panel36.Visible = true;
            Panel36.Location = new Point(10, 32);
        }
        private void btVorige36_Click(object sender, EventArgs e)
        {
            Panel36.Visible = false;
            Panel35.Visible = true;
            Panel35.Location = new Point(10, 32);
        }

        private void btOverzicht36_Click(object sender, EventArgs e)
        {
            Panel36.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        /// <summary>
        /// Next from Panel36 shows Panel37.
        /// </summary>
        private void btVolgende36_Click(object sender, EventArgs e)
        {
            Panel36.Visible = false;
            Panel37.Visible = true;
            Panel37.Location = new Point(10, 32);
        }
        private void btVorige37_Click(object sender, EventArgs e)
        {
            Panel37.Visible = false;
            Panel36.Visible = true;
            Panel36.Location = new Point(10, 32);
        }

        private void btOverzicht37_Click(object sender, EventArgs e)
        {
            Panel37.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        /// <summary>
        /// Next from Panel37 shows Panel38.
        /// </summary>
        private void btVolgende37_Click(object sender, EventArgs e)
        {
            Panel37.Visible = false;
            Panel38.Visible = true;
            Panel38.Location = new Point(10, 32);
        }

        private void btVorige38_Click(object sender, EventArgs e)
        {
            Panel38.Visible = false;
            Panel37.Visible = true;
            Panel37.Location = new Point(10, 32);
        }

        private void btOverzicht38_Click(object sender, EventArgs e)
        {
            Panel38.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        /// <summary>
        /// Next from Panel38 shows Panel39.
        /// </summary>
        private void btVolgende38_Click(object sender, EventArgs e)
        {
            Panel38.Visible = false;
            Panel39.Visible = true;
            Panel39.Location = new Point(10, 32);
        }

        private void btVorige39_Click(object sender, EventArgs e)
        {
            Panel39.Visible = false;
            Panel38.Visible = true;
            Panel38.Location = new Point(10, 32);
        }

        private void btOverzicht39_Click(object sender, EventArgs e)
        {
            Panel39.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        /// <summary>
        /// Next from Panel39 shows Panel40.
        /// </summary>
        private void btVolgende39_Click(object sender, EventArgs e)
        {
            Panel39.Visible = false;
            Panel40.Visible = true;
            Panel40.Location = new Point(10, 32);
        }

        private void btVorige40_Click(object sender, EventArgs e)
        {
            Panel40.Visible = false;
            Panel39.Visible = true;
            Panel39.Location = new Point(10, 32);
        }

        private void btOverzicht40_Click(object sender, EventArgs e)
        {
            Panel40.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        /// <summary>
        /// Next from Panel40 shows Panel41.
        /// </summary>
        private void btVolgende40_Click(object sender, EventArgs e)
        {
            Panel40.Visible = false;
            Panel41.Visible = true;
            Panel41.Location = new Point(10, 32);
        }

        private void btVorige41_Click(object sender, EventArgs e)
        {
            Panel41.Visible = false;
            Panel40.Visible = true;
            Panel40.Location = new Point(10, 32);
        }

        private void btOverzicht41_Click(object sender, EventArgs e)
        {
            Panel41.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        /// <summary>
        /// Next from Panel41 shows Panel42.
        /// </summary>
        private void btVolgende41_Click(object sender, EventArgs e)
        {
            Panel41.Visible = false;
            Panel42.Visible = true;
            Panel42.Location = new Point(10, 32);
        }

        private void btVorige42_Click(object sender, EventArgs e)
        {
            Panel42.Visible = false;
            Panel41.Visible = true;
            Panel41.Location = new Point(10, 32);
        }

        private void btOverzicht42_Click(object sender, EventArgs e)
        {
            Panel42.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        /// <summary>
        /// Next from Panel42 shows Panel43, the end of the chain.
        /// </summary>
        private void btVolgende42_Click(object sender, EventArgs e)
        {
            Panel42.Visible = false;
            Panel43.Visible = true;
            Panel43.Location = new Point(10, 32);
        }
        /// <summary>
        /// Previous from the last page shows Panel42.
        /// </summary>
        private void btVorige43_Click(object sender, EventArgs e)
        {
            Panel43.Visible = false;
            Panel42.Visible = true;
            Panel42.Location = new Point(10, 32);
        }

        private void btOverzicht43_Click(object sender, EventArgs e)
        {
            Panel43.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        /// <summary>
        /// Next on the last page has no following page. It returns to Panel0, the same result as
        /// btOverzicht43_Click, so the chain ends at the overview rather than wrapping to Panel31.
        /// </summary>
        private void btVolgende43_Click(object sender, EventArgs e)
        {
            Panel43.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        /// <summary>
        /// On every tick this pins Panel0 at (10, 32) and infopanel0 at (272, 285). Any other code
        /// that moves these two panels is undone on the next tick. The tick changes only Location
        /// and leaves visibility to the click handlers.
        /// </summary>
        private void Timer1_Tick(object sender, EventArgs e)
        {
            Panel0.Location = new Point(10, 32);
            infopanel0.Location = new Point(272, 285);
        }
        /// <summary>
        /// Hides only the info panel. Nothing shown here makes it visible again, and the timer
        /// keeps moving it whether it is shown or not.
        /// </summary>
        private void btSluiten_Click_1(object sender, EventArgs e)
        {
            infopanel0.Visible = false;
        }



        /// <summary>
        /// Bound through the btOpOf setter. It starts whatever Process1 is configured to run, and
        /// the returned bool is not used.
        /// </summary>
        private void btOpOf_Click(object sender, System.EventArgs e)
        {
            Process1.Start();
        }

        /// <summary>
        /// Starts Process2 with its preset StartInfo.
        /// </summary>
        private void btPdf_Click(object sender, System.EventArgs e)
        {
            Process2.Start();
        }

        /// <summary>
        /// Starts Process3 with its preset StartInfo. Each click makes a new Start call, with no
        /// check for an earlier run.
        /// </summary>
        private void btWord_Click(object sender, System.EventArgs e)
        {
            Process3.Start();
        }
    }
}
