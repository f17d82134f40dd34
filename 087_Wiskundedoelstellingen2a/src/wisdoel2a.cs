using System;
using System.Drawing;
using System.Windows.Forms;

namespace Wiskundedoelstellingen_2a
{
    public partial class wisdoel2a : Form
    {
        /// <summary>
        /// Goes back from the page in Panel20 to the overview Panel0. Every handler in this chain
        /// works the same way: it hides the current panel, shows the target and moves the target to
        /// (10, 32), so every page opens at that one spot and the page just left is not left
        /// showing behind it.
        /// </summary>
        private void btOverzicht5_Click(object sender, EventArgs e)
        {
            Panel20.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        /// <summary>
        /// Forward step. A button with suffix n sits on Panel(n+15): suffix 5 on Panel20 leads to
        /// Panel21, and btVolgende6 on Panel21 leads to Panel22, and so on up to Panel30.
        /// </summary>
        private void btVolgende5_Click(object sender, EventArgs e)
        {
            Panel20.Visible = false;
            Panel21.Visible = true;
            Panel21.Location = new Point(10, 32);
        }

        /// <summary>
        /// Backward step that mirrors btVolgende5: Panel21 is hidden and Panel20 is shown again at
        /// (10, 32). Each Vorige and Volgende pair undoes the other.
        /// </summary>
        private void btVorige6_Click(object sender, EventArgs e)
        {
            Panel21.Visible = false;
            Panel20.Visible = true;
            Panel20.Location = new Point(10, 32);
        }

        /// <summary>
        /// Every Overzicht button leads to Panel0 with the same hide, show and move steps, from
        /// whichever page it sits on.
        /// </summary>
        private void btOverzicht6_Click(object sender, EventArgs e)
        {
            Panel21.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        private void btVolgende6_Click(object sender, EventArgs e)
        {
            Panel21.Visible = false;
            Panel22.Visible = true;
            Panel22.Location = new Point(10, 32);
        }

        private void btVorige7_Click(object sender, EventArgs e)
        {
            Panel22.Visible = false;
            Panel21.Visible = true;
            Panel21.Location = new Point(10, 32);
        }

        private void btOverzicht7_Click(object sender, EventArgs e)
        {
            Panel22.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        private void btVolgende7_Click(object sender, EventArgs e)
        {
            Panel22.Visible = false;
            Panel23.Visible = true;
            Panel23.Location = new Point(10, 32);
        }

        /// <summary>
        /// Suffix 8 sits on Panel23, so this returns to Panel22. Adding a page means adding a
        /// matching Vorige, Overzicht and Volgende handler and moving the last Volgende along.
        /// </summary>
        private void btVorige8_Click(object sender, EventArgs e)
        {
            Panel23.Visible = false;
            Panel22.Visible = true;
            Panel22.Location = new Point(10, 32);
        }

        private void btOverzicht8_Click(object sender, EventArgs e)
        {
            Panel23.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        private void btVolgende8_Click(object sender, EventArgs e)
        {
            Panel23.Visible = false;
            Panel24.Visible = true;
            Panel24.Location = new Point(10, 32);
        }

        private void btVorige9_Click(object sender, EventArgs e)
        {
            Panel24.Visible = false;
            Panel23.Visible = true;
            Panel23.Location = new Point(10, 32);
        }

        private void btOverzicht9_Click(object sender, EventArgs e)
        {
            Panel24.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        private void btVolgende9_Click(object sender, EventArgs e)
        {
            Panel24.Visible = false;
            Panel25.Visible = true;
            Panel25.Location = new Point(10, 32);
        }

        private void btVorige10_Click(object sender, EventArgs e)
        {
            Panel25.Visible = false;
            Panel24.Visible = true;
            Panel24.Location = new Point(10, 32);
        }

        private void btOverzicht10_Click(object sender, EventArgs e)
        {
            Panel25.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        /// <summary>
        /// Moves from Panel25 to Panel26. The target's location is set each time, so a page whose
        /// location was changed elsewhere is put back at (10, 32) when it is entered.
        /// </summary>
        private void btVolgende10_Click(object sender, EventArgs e)
        {
            Panel25.Visible = false;
            Panel26.Visible = true;
            Panel26.Location = new Point(10, 32);
        }

        private void btVorige11_Click(object sender, EventArgs e)
        {
            Panel26.Visible = false;
            Panel25.Visible = true;
            Panel25.Location = new Point(10, 32);
        }

        private void btOverzicht11_Click(object sender, EventArgs e)
        {
            Panel26.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        private void btVolgende11_Click(object sender, EventArgs e)
        {
            Panel26.Visible = false;
            Panel27.Visible = true;
            Panel27.Location = new Point(10, 32);
        }

        private void btVorige12_Click(object sender, EventArgs e)
        {
            Panel27.Visible = false;
            Panel26.Visible = true;
            Panel26.Location = new Point(10, 32);
        }

        private void btOverzicht12_Click(object sender, EventArgs e)
        {
            Panel27.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        private void btVolgende12_Click(object sender, EventArgs e)
        {
            Panel27.Visible = false;
            Panel28.Visible = true;
            Panel28.Location = new Point(10, 32);
        }

        private void btVorige13_Click(object sender, EventArgs e)
        {
            Panel28.Visible = false;
            Panel27.Visible = true;
            Panel27.Location = new Point(10, 32);
        }

        private void btOverzicht13_Click(object sender, EventArgs e)
        {
            Panel28.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        private void btVolgende13_Click(object sender, EventArgs e)
        {
            Panel28.Visible = false;
            Panel29.Visible = true;
            Panel29.Location = new Point(10, 32);
        }

        /// <summary>
        /// Vorige on the page with suffix 14 (Panel29) returns to Panel28.
        /// </summary>
        private void btVorige14_Click(object sender, EventArgs e)
        {
            Panel29.Visible = false;
            Panel28.Visible = true;
            Panel28.Location = new Point(10, 32);
        }

        private void btOverzicht14_Click(object sender, EventArgs e)
        {
            Panel29.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        private void btVolgende14_Click(object sender, EventArgs e)
        {
            Panel29.Visible = false;
            Panel30.Visible = true;
            Panel30.Location = new Point(10, 32);
        }

        private void btVorige15_Click(object sender, EventArgs e)
        {
            Panel30.Visible = false;
            Panel29.Visible = true;
            Panel29.Location = new Point(10, 32);
        }

        private void btOverzicht15_Click(object sender, EventArgs e)
        {
            Panel30.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        /// <summary>
        /// Last forward step. Panel30 has no next page in this chain, so Volgende here returns to
        /// Panel0 exactly as btOverzicht15 does.
        /// </summary>
        private void btVolgende15_Click(object sender, EventArgs e)
        {
            Panel30.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        /// <summary>
        /// On each tick Panel0 is put back at (10, 32) and infopanel1 at (260, 254), undoing any
        /// move of them since the last tick. The numbered pages are not touched here and keep the
        /// location their last handler gave them.
        /// </summary>
        private void Timer1_Tick(object sender, EventArgs e)
        {
            Panel0.Location = new Point(10, 32);
            infopanel1.Location = new Point(260, 254);
        }

        /// <summary>
        /// Only hides infopanel1. The timer still sets its location while it is hidden, so if it is
        /// shown again it appears at (260, 254).
        /// </summary>
        private void btSluiten_Click_1(object sender, EventArgs e)
        {
            infopanel1.Visible = false;
        }

        /// <summary>
        /// Starts Process1 with whatever start settings that component holds. btOpOf_Click starts
        /// the same component, so both buttons launch the same target.
        /// </summary>
        private void btWord_Click(object sender, EventArgs e)
        {
            Process1.Start();
        }

        private void btOpOf_Click(object sender, EventArgs e)
        {
            Process1.Start();
        }

        /// <summary>
        /// Starts Process2, a component separate from the ones the other buttons start.
        /// </summary>
        private void btPdf_Click(object sender, EventArgs e)
        {
            Process2.Start();
        }

        /// <summary>
        /// Starts Process3, not Process1 as btWord_Click does, so the two handlers with Word in
        /// their names launch different targets.
        /// </summary>
        private void btWord_Click_1(object sender, EventArgs e)
        {
            Process3.Start();
        }

        /// <summary>
        /// Start comes before Close so the launch is issued while this form and its Process4
        /// component still exist. Reversing the two would close the form before the next step is
        /// started.
        /// </summary>
        private void btVervolg_Click(object sender, EventArgs e)
        {
            Process4.Start();
            Close();
        }
    }
}
