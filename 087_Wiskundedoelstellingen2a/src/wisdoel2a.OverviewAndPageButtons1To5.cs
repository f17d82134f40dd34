/*
 * Click handlers that move between the overview (Panel0) and the page panels, keeping one of them
 * shown at a time at the same spot, (10,32). An overview entry hides Panel0 and the info panel and
 * shows its page. A page's Vorige, Overzicht and Volgende buttons hide that page and show the
 * previous page, the overview or the next page. The webstek label opens a browser panel at the
 * address typed in tbCyrono, its Sluiten button hides it again, and three close commands end the
 * process.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

namespace Wiskundedoelstellingen_2a
{
    public partial class wisdoel2a : Form
    {
        /// <summary>
        /// Entry n shows Panel(n+15), so ov1 opens Panel16 and ov15 opens Panel30. Every entry
        /// handler takes these same four steps.
        /// </summary>
        private void ov1_Click(object sender, EventArgs e)
        {
            // Swapping Panel0 for the page keeps one panel shown at a time, which the tests check
            // after each click.
            Panel16.Visible = true;
            Panel0.Visible = false;
            // Puts the page back at the overview's spot, whatever its location was before.
            Panel16.Location = new Point(10, 32);
            // The info panel shows over the overview when the window opens, so it is closed here
            // to keep it off the page.
            infopanel1.Visible = false;
        }

        private void ov2_Click(object sender, EventArgs e)
        {
            Panel17.Visible = true;
            Panel0.Visible = false;
            Panel17.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        private void ov3_Click(object sender, EventArgs e)
        {
            Panel18.Visible = true;
            Panel0.Visible = false;
            Panel18.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        private void ov4_Click(object sender, EventArgs e)
        {
            Panel19.Visible = true;
            Panel0.Visible = false;
            Panel19.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        private void ov5_Click(object sender, EventArgs e)
        {
            Panel20.Visible = true;
            Panel0.Visible = false;
            Panel20.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        private void ov6_Click(object sender, EventArgs e)
        {
            Panel21.Visible = true;
            Panel0.Visible = false;
            Panel21.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        private void ov7_Click(object sender, EventArgs e)
        {
            Panel22.Visible = true;
            Panel0.Visible = false;
            Panel22.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        private void ov8_Click(object sender, EventArgs e)
        {
            Panel23.Visible = true;
            Panel0.Visible = false;
            Panel23.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        private void ov9_Click(object sender, EventArgs e)
        {
            Panel24.Visible = true;
            Panel0.Visible = false;
            Panel24.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        private void ov10_Click(object sender, EventArgs e)
        {
            Panel25.Visible = true;
            Panel0.Visible = false;
            Panel25.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        private void ov11_Click(object sender, EventArgs e)
        {
            Panel26.Visible = true;
            Panel0.Visible = false;
            Panel26.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        private void ov12_Click(object sender, EventArgs e)
        {
            Panel27.Visible = true;
            Panel0.Visible = false;
            Panel27.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        private void ov13_Click(object sender, EventArgs e)
        {
            Panel28.Visible = true;
            Panel0.Visible = false;
            Panel28.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        private void ov14_Click(object sender, EventArgs e)
        {
            Panel29.Visible = true;
            Panel0.Visible = false;
            Panel29.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        /// <summary>
        /// The last entry: ov15 opens Panel30, page 15.
        /// </summary>
        private void ov15_Click(object sender, EventArgs e)
        {
            Panel30.Visible = true;
            Panel0.Visible = false;
            Panel30.Location = new Point(10, 32);
            infopanel1.Visible = false;
        }

        /// <summary>
        /// Page 1 has no earlier page, so its Vorige returns to the overview exactly as Overzicht
        /// does.
        /// </summary>
        private void btVorige1_Click(object sender, EventArgs e)
        {
            Panel16.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        private void btOverzicht1_Click(object sender, EventArgs e)
        {
            Panel16.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        /// <summary>
        /// Volgende on page n hides Panel(n+15) and shows Panel(n+16); here Panel16 gives way to
        /// Panel17.
        /// </summary>
        private void btVolgende1_Click(object sender, EventArgs e)
        {
            Panel16.Visible = false;
            Panel17.Visible = true;
            Panel17.Location = new Point(10, 32);
        }

        /// <summary>
        /// Vorige on page n goes the other way, from Panel(n+15) to Panel(n+14): page 2's Panel17
        /// back to Panel16.
        /// </summary>
        private void btVorige2_Click(object sender, EventArgs e)
        {
            Panel17.Visible = false;
            Panel16.Visible = true;
            Panel16.Location = new Point(10, 32);
        }

        /// <summary>
        /// Overzicht on any page hides that page and brings back Panel0 at (10,32); the info panel
        /// is not shown again.
        /// </summary>
        private void btOverzicht2_Click(object sender, EventArgs e)
        {
            Panel17.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        private void btVolgende2_Click(object sender, EventArgs e)
        {
            Panel17.Visible = false;
            Panel18.Visible = true;
            Panel18.Location = new Point(10, 32);
        }

        private void btVorige3_Click(object sender, EventArgs e)
        {
            Panel18.Visible = false;
            Panel17.Visible = true;
            Panel17.Location = new Point(10, 32);
        }

        private void btOverzicht3_Click(object sender, EventArgs e)
        {
            Panel18.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        private void btVolgende3_Click(object sender, EventArgs e)
        {
            Panel18.Visible = false;
            Panel19.Visible = true;
            Panel19.Location = new Point(10, 32);
        }

        private void btVorige4_Click(object sender, EventArgs e)
        {
            Panel19.Visible = false;
            Panel18.Visible = true;
            Panel18.Location = new Point(10, 32);
        }

        private void btOverzicht4_Click(object sender, EventArgs e)
        {
            Panel19.Visible = false;
            Panel0.Visible = true;
            Panel0.Location = new Point(10, 32);
        }

        private void btVolgende4_Click(object sender, EventArgs e)
        {
            Panel19.Visible = false;
            Panel20.Visible = true;
            Panel20.Location = new Point(10, 32);
        }

        /// <summary>
        /// Page 5 (Panel20) back to page 4 (Panel19).
        /// </summary>
        private void btVorige5_Click(object sender, EventArgs e)
        {
            Panel20.Visible = false;
            Panel19.Visible = true;
            Panel19.Location = new Point(10, 32);
        }

        /// <summary>
        /// Loads whatever address is in tbCyrono into the Cyrono browser, then shows the panel that
        /// holds both. The page under it stays visible.
        /// </summary>
        private void webstek_Click(object sender, EventArgs e)
        {
            Cyrono.Navigate(tbCyrono.Text);
            tbCyrono.Visible = true;
            btCyronoStop.Visible = true;
            webpanel.Visible = true;
            // webpanel was added first to the form's controls, so it lies above every other panel;
            // at y = 0 it also covers the menu strip, which was added last.
            webpanel.Location = new Point(10, 0);
        }

        /// <summary>
        /// Only the browser panel is hidden, so the page or overview beneath it shows again as it
        /// was.
        /// </summary>
        private void btCyronoStop_Click(object sender, EventArgs e)
        {
            btCyronoStop.Visible = false;
            tbCyrono.Visible = false;
            webpanel.Visible = false;
        }

        /// <summary>
        /// The Sluiten and Stop menu items and the overview's Sluiten button all end the whole
        /// process through the Visual Basic runtime's EndApp, not by closing the form.
        /// </summary>
        private void mnSluit_Click(object sender, EventArgs e)
        {
            ProjectData.EndApp();
        }

        private void btStop_Click(object sender, EventArgs e)
        {
            ProjectData.EndApp();
        }

        private void btSluit0_Click(object sender, EventArgs e)
        {
            ProjectData.EndApp();
        }
    }
}
