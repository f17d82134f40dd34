/*
 * Drives the exercise screen from a repeating timer that reads label texts and marker visibility
 * set by other handlers. A counter label reading "1+" asks for a full reset and the start of that
 * exercise. The markers goedx, foutx, goed1, goed2, fout1, zon and pic0 signal what has just
 * happened. The menu items and the name dialog only write the counters, so the exercise actually
 * starts on the next Timer100 tick. Timer1500 removes the goed1 praise later, and the remaining
 * handlers exit the process, show a web panel, switch the sound markers or start a report process.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Deeltallenveld_2
{
    public partial class deeltallenveld_2 : Form
    {
        /// <summary>
        /// Starts a new exercise when a counter reads "1+", counts each answer that goedx or foutx
        /// marks, and shows the feedback. A finished dividend (goed2) or a right cell (zon) starts
        /// Timer3000, which moves on to the next one.
        /// </summary>
        private void Timer100_Tick(object sender, EventArgs e)
        {
            // This runs on every tick, so the name box keeps taking the focus back while it is
            // empty. btOK_Click relies on this when the first name is missing.
            if (tbNaam.Text == "")
                tbNaam.Focus();

            //nieuwe oefening: alles terug op beginwaarde
            if (lbTel1.Text == "1+" | lbTel2.Text == "1+" | lbTel3.Text == "1+" | lbTel4.Text == "1+")
            {
                // The feedback texts are rebuilt here so that they carry the current first name.
                // With |, every counter is tested, and any one of them triggers the same reset.
                raad0.Text = "Kijk  naar  het deeltallenveld, " + tbNaam.Text + ".";
                raad1.Text = "Fantastisch, " + tbNaam.Text + " !";
                raad2.Text = "Fantastisch, " + tbNaam.Text + " !";
                raad3.Text = "Fout, " + tbNaam.Text + ".";
                raad4.Text = "Hierop klikte je al, " + tbNaam.Text + " !";
                // Each name from lb1 to lb200 must exist directly in that panel's Controls,
                // because the string indexer returns null for a missing key and the .Text access
                // would then throw.
                for (int i = 1; i <= 100; i++)
                {
                    Panel1b.Controls["lb" + i].Text = "";
                    Panel1a.Controls["lb" + (100 + i)].Text = "";
                    Panel1a.Controls["lb" + (100 + i)].BackColor = Color.LemonChiffon;
                }
                Som1.Text = ""; Som2.Text = ""; Hon1.Text = ""; Hon2.Text = ""; Hon3.Text = "";
                Panel1a1.Visible = true;
                Panel1a2.Visible = false;
                Panel1b1.Visible = false;
                Panel1b2.Visible = false;
                Panel1b3.Visible = false;
                Panel1b4.Visible = false;
                raad0.Visible = true;
                raad1.Visible = false;
                raad2.Visible = false;
                raad3.Visible = false;
                raad4.Visible = false;
                raadx.Visible = false;
                raady.Visible = false;
                goed1.Visible = false;
                goed2.Visible = false;
                fout1.Visible = false;
                pic0.Visible = false;
                zon.Visible = false;
                KlikX.Visible = false;
                btHulp.Visible = true;
                lbGoed.Text = "0";
                lbFout.Text = "0";
                lbTot.Text = "0";
                lbOp.Text = "0";
                // These counters are zeroed together with the score labels above, so both start
                // from 0.
                Module_1.Goed = 0;
                Module_1.Fout = 0;
                Module_1.Totaal = 0;
                Module_1.op = 0;
                evaluatiepanel.Visible = false;
                picBlij.Visible = false;
                picFier.Visible = false;
                picSip.Visible = false;
            }

            //oefeningen 1 en 3: het eerste deeltal krijgt het vraagteken; 2 en 4: het eerste deeltal staat in Som
            if (lbTel1.Text == "1+")
            {
                // Replacing "1+" with "1" makes the reset above run only once, because later ticks
                // see "1" and skip it. The chain starts only the first marked counter, in the
                // order 1 to 4.
                lbTel1.Text = "1";
                titel.Text = "Gelijke deeltallen vormen";
                // Exercise 1 starts with lb120 marked and exercise 3 with lb101. For counter value
                // 1, btHulp_Click_1 fills in the neighbours of these cells.
                lb120.Text = "?";
                lb120.BackColor = Color.Aqua;
            }
            else if (lbTel2.Text == "1+")
            {
                lbTel2.Text = "1";
                titel.Text = "Klikken op gelijke deeltallen";
                Som1.Text = "2";
                Som2.Text = "0";
            }
            else if (lbTel3.Text == "1+")
            {
                lbTel3.Text = "1";
                titel.Text = "Moeilijke deeltallen vormen";
                lb101.Text = "?";
                lb101.BackColor = Color.Aqua;
            }
            else if (lbTel4.Text == "1+")
            {
                lbTel4.Text = "1";
                titel.Text = "Klikken op moeilijke deeltallen";
                Som2.Text = "1";
            }

            //score
            if (goedx.Visible)
            {
                // goedx and foutx are one-shot signals. Hiding them on the same tick means each
                // answer refreshes the score labels once, not on every tick.
                goedx.Visible = false;
                lbGoed.Text = Module_1.GoedScore().ToString();
                lbTot.Text = Module_1.TotaalScore().ToString();
                lbOp.Text = Module_1.OpScore().ToString();
            }
            else if (foutx.Visible)
            {
                foutx.Visible = false;
                raad1.Visible = false;
                raad2.Visible = false;
                goed1.Visible = false;
                lbFout.Text = Module_1.FoutScore().ToString();
                lbTot.Text = Module_1.TotaalScore().ToString();
                lbOp.Text = Module_1.OpScore().ToString();
            }

            //goed2: het deeltal is gevormd, zon: het vak is juist; Timer3000 toont het volgende
            if (goed2.Visible | zon.Visible)
            {
                raad0.Visible = false;
                raad3.Visible = false;
                raad4.Visible = false;
                goed1.Visible = false;
                fout1.Visible = false;
                pic0.Visible = false;
                // raad1 follows zon and raad2 follows goed2, and KlikX appears only with goed2, so
                // the two kinds of success show different texts.
                raad1.Visible = zon.Visible;
                raad2.Visible = goed2.Visible;
                raadx.Visible = true;
                KlikX.Visible = goed2.Visible;
                Timer3000.Enabled = true;
            }
            else if (goed1.Visible)
            {
                raad0.Visible = false;
                raad3.Visible = false;
                raad4.Visible = false;
                fout1.Visible = false;
                pic0.Visible = false;
                raad1.Visible = true;
                // While goed1 stays visible, this branch runs again on every tick and keeps raad1
                // shown until Timer1500 hides goed1.
                Timer1500.Enabled = true;
            }
            else if (fout1.Visible)
            {
                raad0.Visible = false;
                raad3.Visible = true;
            }
            else
                raad0.Visible = true;
            // This is checked after the chain, so a visible pic0 replaces the raad0 prompt with
            // raad4, even when the final else branch has just shown raad0.
            if (pic0.Visible)
            {
                raad0.Visible = false;
                raad4.Visible = true;
            }
            // while a right cell is shown, the field waits for Timer3000
            Panel1b.Enabled = !zon.Visible;
        }

        /// <summary>The first digit of a dividend was right: its praise goes after 1.5 seconds.</summary>
        private void Timer1500_Tick(object sender, EventArgs e)
        {
            // Disabling the timer first makes each Enabled = true from Timer100_Tick give a single
            // tick. The goed1 check covers the case where the marker is already hidden, for
            // example by the foutx branch or by a reset.
            Timer1500.Enabled = false;
            if (goed1.Visible)
            {
                goed1.Visible = false;
                raad1.Visible = false;
            }
        }

        //****programmamenu****

        private void mn1_Click(object sender, EventArgs e)
        {
            // Each menu item marks its own exercise with "1+" and sets the other three counters to
            // "0". Timer100_Tick then sees exactly one marked counter and starts that exercise on
            // its next tick.
            lbTel1.Text = "1+";
            lbTel2.Text = "0";
            lbTel3.Text = "0";
            lbTel4.Text = "0";
        }

        private void mn2_Click(object sender, EventArgs e)
        {
            lbTel1.Text = "0";
            lbTel2.Text = "1+";
            lbTel3.Text = "0";
            lbTel4.Text = "0";
        }

        private void mn3_Click(object sender, EventArgs e)
        {
            lbTel1.Text = "0";
            lbTel2.Text = "0";
            lbTel3.Text = "1+";
            lbTel4.Text = "0";
        }

        private void mn4_Click(object sender, EventArgs e)
        {
            lbTel1.Text = "0";
            lbTel2.Text = "0";
            lbTel3.Text = "0";
            lbTel4.Text = "1+";
        }

        private void mnStop_Click(object sender, EventArgs e)
        {
            // Environment.Exit ends the whole process at once with exit code 0.
            Environment.Exit(0);
        }

        private void btStop_Click(object sender, EventArgs e)
        {
            Environment.Exit(0);
        }

        /// <summary>
        /// Array.IndexOf uses exact, case-sensitive string equality, so the capitalised forms are
        /// listed separately. A name such as "ZOT", or " zot" with a leading space, is not found.
        /// </summary>
        private static readonly string[] Scheldnamen = { "zot", "gek", "ezel", "x", "nar", "domoor", "dommerik", "Zot", "Gek", "Ezel", "Nar", "Domoor",
            "Dommerik", "xxx", "clown", "Clown", "kwibus", "Kwibus", "aap", "Aap", "kalf", "Kalf", "koe", "Koe", "geit" };

        private void btSluit_Click(object sender, EventArgs e)
        {
            // Both names must be filled in, and the first name may be none of the words above.
            if (tbNaam.Text != "" & Array.IndexOf(Scheldnamen, tbNaam.Text) < 0 & tbFam.Text != "")
            {
                // For "Jan" with a family name, IndexOf returns -1 and this branch runs; &
                // evaluates all three tests. Setting lbTel1 to "1+" starts exercise 1 on the next
                // Timer100 tick.
                btSluit.Visible = false;
                naampanel.Visible = false;
                lbTel1.Text = "1+";
                lbEv2.Text = tbNaam.Text + " !";
            }
            else
            {
                btOK.Visible = true;
                Raad.Visible = true;
            }
        }

        private void btOK_Click(object sender, EventArgs e)
        {
            Raad.Visible = false;
            btOK.Visible = false;
            // With the first name filled in, focus moves to the family name box. Otherwise
            // Timer100_Tick gives the focus back to tbNaam on its next tick.
            if (tbNaam.Text != "")
                tbFam.Focus();
        }

        private void mnWebstek_Click(object sender, EventArgs e)
        {
            // Both web menu entries do the same thing: they navigate Cyrono to the address typed
            // in tbCyrono and show the panel with its close button.
            Cyrono.Navigate(tbCyrono.Text);
            btCyronoStop.Visible = true;
            webpanel.Visible = true;
        }

        private void webstek_Click(object sender, EventArgs e)
        {
            Cyrono.Navigate(tbCyrono.Text);
            btCyronoStop.Visible = true;
            webpanel.Visible = true;
        }

        private void btCyronoStop_Click(object sender, EventArgs e)
        {
            btCyronoStop.Visible = false;
            webpanel.Visible = false;
        }

        private void btAan_Click(object sender, EventArgs e)
        {
            // Sound off: the answer handlers play only while aan is shown.
            btUit.Visible = true;
            btAan.Visible = false;
            uit.Visible = true;
            aan.Visible = false;
        }

        private void btUit_Click(object sender, EventArgs e)
        {
            // This reverses btAan_Click and shows aan again.
            btAan.Visible = true;
            btUit.Visible = false;
            uit.Visible = false;
            aan.Visible = true;
        }

        private void Rapport_Click(object sender, EventArgs e)
        {
            // ProcessRapport starts with whatever start settings it already holds; nothing is set
            // here.
            ProcessRapport.Start();
        }
    }
}
