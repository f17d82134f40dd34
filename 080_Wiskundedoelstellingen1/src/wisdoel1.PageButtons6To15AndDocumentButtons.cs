/*
 * Navigation handlers for pages 6 through 15 of the form, plus the info-panel and document
 * buttons. Each page has three buttons. Vorige goes to the previous panel, Overzicht goes to panel
 * 0 and Volgende goes to the next panel, with panel 15 wrapping to panel 0. Every page handler
 * hides the current panel before showing the target and moving it to (10, 32), so all pages appear
 * at the same top-left point. The only state these handlers share is the Visible flag of the
 * numbered panels. A timer keeps panel 0 and the info panel at fixed positions, and three buttons
 * start separate Process components.
 */
using Microsoft.VisualBasic;
using System;
using System.Drawing;
using System.Windows.Forms;


namespace Wiskundedoelstellingen_1
{
	public partial class wisdoel1 : Form
	{

        /// <summary>
        /// Vorige on page 6 hides Panel6 and shows Panel5. The target's Location is set on every
        /// switch, so a panel that was moved or placed elsewhere still lands at (10, 32) when it
        /// appears.
        /// </summary>
        private void btVorige6_Click(object sender, EventArgs e)
        {
            Panel6.Visible = false;
            Panel5.Visible = true;
            this.Panel5.Location = new Point(10, 32);
        }

        /// <summary>
        /// Overzicht returns straight to panel 0 from this page without passing the pages in
        /// between. It uses the same (10, 32) position as every other target.
        /// </summary>
        private void btOverzicht6_Click(object sender, EventArgs e)
        {
            Panel6.Visible = false;
            Panel0.Visible = true;
			this.Panel0.Location = new Point(10, 32);
        }

        /// <summary>
        /// Volgende on page 6 moves to page 7. The pages from 7 to 14 repeat this hide, show and
        /// position sequence with the numbers shifted by one.
        /// </summary>
        private void btVolgende6_Click(object sender, EventArgs e)
        {
            Panel6.Visible = false;
            Panel7.Visible = true;
			this.Panel7.Location = new Point(10, 32);
        }

        private void btVorige7_Click(object sender, EventArgs e)
        {
            Panel7.Visible = false;
            Panel6.Visible = true;
			this.Panel6.Location = new Point(10, 32);
        }

        private void btOverzicht7_Click(object sender, EventArgs e)
        {
            Panel7.Visible = false;
            Panel0.Visible = true;
			this.Panel0.Location = new Point(10, 32);
        }

        private void btVolgende7_Click(object sender, EventArgs e)
        {
            Panel7.Visible = false;
            Panel8.Visible = true;
			this.Panel8.Location = new Point(10, 32);
        }

        private void btVorige8_Click(object sender, EventArgs e)
        {
            Panel8.Visible = false;
            Panel7.Visible = true;
			this.Panel7.Location = new Point(10, 32);
        }

        private void btOverzicht8_Click(object sender, EventArgs e)
        {
            Panel8.Visible = false;
            Panel0.Visible = true;
			this.Panel0.Location = new Point(10, 32);
        }

        private void btVolgende8_Click(object sender, EventArgs e)
        {
            Panel8.Visible = false;
            Panel9.Visible = true;
			this.Panel9.Location = new Point(10, 32);
        }

        private void btVorige9_Click(object sender, EventArgs e)
        {
            Panel9.Visible = false;
            Panel8.Visible = true;
			this.Panel8.Location = new Point(10, 32);
        }

        private void btOverzicht9_Click(object sender, EventArgs e)
        {
            Panel9.Visible = false;
            Panel0.Visible = true;
			this.Panel0.Location = new Point(10, 32);
        }

        private void btVolgende9_Click(object sender, EventArgs e)
        {
            Panel9.Visible = false;
            Panel10.Visible = true;
			this.Panel10.Location = new Point(10, 32);
        }

        /// <summary>
        /// From page 10 back to page 9. If one step were dropped from any of these handlers, two
        /// pages could be visible at once or none at all.
        /// </summary>
        private void btVorige10_Click(object sender, EventArgs e)
        {
            Panel10.Visible = false;
            Panel9.Visible = true;
			this.Panel9.Location = new Point(10, 32);
        }

        private void btOverzicht10_Click(object sender, EventArgs e)
        {
            Panel10.Visible = false;
            Panel0.Visible = true;
			this.Panel0.Location = new Point(10, 32);
        }

        private void btVolgende10_Click(object sender, EventArgs e)
        {
            Panel10.Visible = false;
            Panel11.Visible = true;
			this.Panel11.Location = new Point(10, 32);
        }

        private void btVorige11_Click(object sender, EventArgs e)
        {
            Panel11.Visible = false;
            Panel10.Visible = true;
			this.Panel10.Location = new Point(10, 32);
        }

        private void btOverzicht11_Click(object sender, EventArgs e)
        {
            Panel11.Visible = false;
            Panel0.Visible = true;
			this.Panel0.Location = new Point(10, 32);
        }

        private void btVolgende11_Click(object sender, EventArgs e)
        {
            Panel11.Visible = false;
            Panel12.Visible = true;
			this.Panel12.Location = new Point(10, 32);
        }

        private void btVorige12_Click(object sender, EventArgs e)
        {
            Panel12.Visible = false;
            Panel11.Visible = true;
			this.Panel11.Location = new Point(10, 32);
        }

        private void btOverzicht12_Click(object sender, EventArgs e)
        {
            Panel12.Visible = false;
            Panel0.Visible = true;
			this.Panel0.Location = new Point(10, 32);
        }

        private void btVolgende12_Click(object sender, EventArgs e)
        {
            Panel12.Visible = false;
            Panel13.Visible = true;
			this.Panel13.Location = new Point(10, 32);
        }

        private void btVorige13_Click(object sender, EventArgs e)
        {
            Panel13.Visible = false;
            Panel12.Visible = true;
			this.Panel12.Location = new Point(10, 32);
        }

        private void btOverzicht13_Click(object sender, EventArgs e)
        {
            Panel13.Visible = false;
            Panel0.Visible = true;
			this.Panel0.Location = new Point(10, 32);
        }

        private void btVolgende13_Click(object sender, EventArgs e)
        {
            Panel13.Visible = false;
            Panel14.Visible = true;
			this.Panel14.Location = new Point(10, 32);
        }

        private void btVorige14_Click(object sender, EventArgs e)
        {
            Panel14.Visible = false;
            Panel13.Visible = true;
			this.Panel13.Location = new Point(10, 32);
        }

        private void btOverzicht14_Click(object sender, EventArgs e)
        {
            Panel14.Visible = false;
            Panel0.Visible = true;
			this.Panel0.Location = new Point(10, 32);
        }

        private void btVolgende14_Click(object sender, EventArgs e)
        {
            Panel14.Visible = false;
            Panel15.Visible = true;
			this.Panel15.Location = new Point(10, 32);
        }

        /// <summary>
        /// From the last page back to page 14, mirroring btVolgende14.
        /// </summary>
        private void btVorige15_Click(object sender, EventArgs e)
        {
            Panel15.Visible = false;
            Panel14.Visible = true;
			this.Panel14.Location = new Point(10, 32);
        }

        private void btOverzicht15_Click(object sender, EventArgs e)
        {
            Panel15.Visible = false;
            Panel0.Visible = true;
			this.Panel0.Location = new Point(10, 32);
        }

        /// <summary>
        /// Page 15 has no next page, so Volgende wraps to panel 0. Its effect is the same as
        /// btOverzicht15.
        /// </summary>
        private void btVolgende15_Click(object sender, EventArgs e)
        {
            Panel15.Visible = false;
            Panel0.Visible = true;
			this.Panel0.Location = new Point(10, 32);
        }

        /// <summary>
        /// On every Timer1 tick this puts Panel0 back at (10, 32) and infopanel1 back at (272,
        /// 285), whichever page is showing. Any change to these two positions made elsewhere is
        /// undone on the next tick. Visibility is left alone.
        /// </summary>
        private void Timer1_Tick(object sender, EventArgs e)
        {
            this.Panel0.Location = new Point(10, 32);
            infopanel1.Location = new Point(272, 285);
        }

        /// <summary>
        /// Only hides infopanel1. The timer keeps setting its Location even while it is hidden, so
        /// it is back at (272, 285) whenever it is shown again.
        /// </summary>
        private void btSluiten_Click(object sender, EventArgs e)
        {
            infopanel1.Visible = false;
        }

        /// <summary>
        /// Starts Process1 with whatever program or file its StartInfo names; this handler passes
        /// no arguments. An exception from Start, for example when no file name is set or the file
        /// is not found, is not caught here.
        /// </summary>
        private void btOpOf_Click(object sender, EventArgs e)
        {
            Process1.Start();
        }

        /// <summary>
        /// Same pattern as btOpOf, with Process2. Each click calls Start again, so repeated clicks
        /// can start the target more than once.
        /// </summary>
        private void btPdf_Click(object sender, EventArgs e)
        {
            Process2.Start();
        }

        /// <summary>
        /// Same pattern with Process3. Like the other two, it does not wait for the process or
        /// check whether it exited.
        /// </summary>
        private void btWord_Click_1(object sender, EventArgs e)
        {
            Process3.Start();
        }

	}
}
