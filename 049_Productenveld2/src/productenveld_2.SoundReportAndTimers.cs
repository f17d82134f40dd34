/*
 * Runs the drill's fast polling loop and its short feedback delay. Timer100_Tick resets everything
 * when a track counter reads "1+", prepares that track's first question, copies scores when the
 * goedx or foutx flag is up, and picks which feedback label shows. From that feedback it arms
 * Timer2400 for the next step after a finished product or a right cell, or Timer1200 to clear a
 * partly right answer or pic0. Each of the two timers turns itself off when it fires.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Productenveld_2
{
    public partial class productenveld_2 : Form
    {
        /// <summary>
        /// Shows btAan and aan in place of btUit and uit, so only one button of the pair is on
        /// screen.
        /// </summary>
        private void btUit_Click(object sender, EventArgs e)
        {
            btAan.Visible = true;
            btUit.Visible = false;
            uit.Visible = false;
            aan.Visible = true;
        }

        private void Rapport_Click(object sender, EventArgs e)
        {
            ProcessRapport.Start();
        }

        /// <summary>
        /// Runs on every Timer100 tick, so each block below is checked again and again. Blocks that
        /// must act only once clear their own trigger, as happens with the "1+" counters and the
        /// goedx and foutx flags.
        /// </summary>
        private void Timer100_Tick(object sender, EventArgs e)
        {
            // The four panels are put back at fixed places on every tick, so a location set
            // anywhere else lasts only until the next tick.
            naampanel.Location = new Point(0, 0);
            evaluatiepanel.Location = new Point(10, 30);
            webpanel.Location = new Point(0, 0);
            auteurspanel.Location = new Point(0, 0);
            if (tbNaam.Text == "")
            {
                tbNaam.Focus();
            }

            // nieuwe oefening: alles terug op beginwaarde
            if (lbTel1.Text == "1+" | lbTel2.Text == "1+" | lbTel3.Text == "1+" | lbTel4.Text == "1+")
            {
                raad0.Text = "Kijk  naar  het productenveld, " + tbNaam.Text + ".";
                raad1.Text = "Fantastisch, " + tbNaam.Text + " !";
                raad2.Text = "Fantastisch, " + tbNaam.Text + " !";
                raad3.Text = "Fout, " + tbNaam.Text + ".";
                // Empties lb1 to lb100 in Panel1a and lb101 to lb200 in Panel1b; for example, i =
                // 7 clears lb7 and lb107. Each name must be a direct child of that panel, because
                // the string indexer returns null for a name it cannot find.
                for (int i = 1; i <= 100; i++)
                {
                    Panel1a.Controls["lb" + i].Text = "";
                    Panel1b.Controls["lb" + (100 + i)].Text = "";
                }
                Som1.Text = ""; Som2.Text = ""; Hon1.Text = ""; Hon2.Text = ""; Hon3.Text = "";
                Panel1a1.Visible = true;
                Panel1a2.Visible = false;
                Panel1b1.Visible = false; Panel1b2.Visible = false; Panel1b3.Visible = false; Panel1b4.Visible = false;
                vraagteken.Visible = false;
                raady.Visible = false;
                pic0.Visible = false;
                zon.Visible = false;
                raad0.Visible = true;
                raad1.Visible = false; raad2.Visible = false; raad3.Visible = false; raad4.Visible = false; raadx.Visible = false;
                goed1.Visible = false; goed2.Visible = false; fout1.Visible = false; KlikX.Visible = false;
                lbGoed.Text = "0"; lbFout.Text = "0"; lbTot.Text = "0"; lbOp.Text = "0";
                Module_1.Goed = 0; Module_1.Fout = 0; Module_1.Totaal = 0; Module_1.op = 0;
                evaluatiepanel.Visible = false;
                picBlij.Visible = false; picFier.Visible = false; picSip.Visible = false;

                // 1 en 3: de cijfers vormen het product op het productenveld; 2 en 4: klikken op het honderdveld
                bool honderdveld = lbTel2.Text == "1+" | lbTel4.Text == "1+";
                Panel1a.Visible = honderdveld;
                Klik.Visible = !honderdveld;
                lbKlik.Visible = !honderdveld;
                btHulp.Visible = !honderdveld;
            }

            // het eerste product: 2 x 10 en 1 x 1 op het productenveld, 20 en 1 op het honderdveld
            if (lbTel1.Text == "1+")
            {
                // Replacing "1+" with "1" stops the reset block from firing again. Only the first
                // "1+" counter in this order is handled per tick, so a second one still at "1+"
                // runs the reset again on the next tick.
                lbTel1.Text = "1";
                titel.Text = "Drie of vier gelijke producten vormen";
                vraagteken.Location = new Point(439, 91);
                vraagteken.Visible = true;
            }
            else if (lbTel2.Text == "1+")
            {
                lbTel2.Text = "1";
                titel.Text = "Gelijke producten op het honderdveld";
                Som1.Text = "2";
                Som2.Text = "0";
            }
            else if (lbTel3.Text == "1+")
            {
                lbTel3.Text = "1";
                titel.Text = "Moeilijke producten vormen";
                vraagteken.Location = new Point(48, 48);
                vraagteken.Visible = true;
            }
            else if (lbTel4.Text == "1+")
            {
                lbTel4.Text = "1";
                titel.Text = "Moeilijke producten op het honderdveld";
                Som2.Text = "1";
            }

            // score
            if (goedx.Visible)
            {
                // Hiding the flag makes the score labels update once per flag, not on every tick.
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

            // goed2: het product is af, zon: het vakje is juist; Timer2400 toont het volgende. goed1: eerste cijfer juist; Timer1200 ruimt op
            if (goed2.Visible)
            {
                // Only the first match runs. goed2 outranks zon, zon outranks goed1 and goed1
                // outranks fout1; with none of them, raad0 is shown again.
                raad0.Visible = false;
                raad1.Visible = false;
                raad3.Visible = false;
                fout1.Visible = false;
                raady.Visible = false;
                raad2.Visible = true;
                raadx.Visible = true;
                KlikX.Visible = true;
                btHulp.Visible = true;
                Timer2400.Enabled = true;
            }
            else if (zon.Visible)
            {
                raad0.Visible = false;
                raad3.Visible = false;
                fout1.Visible = false;
                raad1.Visible = true;
                raadx.Visible = true;
                Timer2400.Enabled = true;
            }
            else if (goed1.Visible)
            {
                raad0.Visible = false;
                raad3.Visible = false;
                fout1.Visible = false;
                raad1.Visible = true;
                Timer1200.Enabled = true;
            }
            else if (fout1.Visible)
            {
                raad0.Visible = false;
                raad3.Visible = true;
            }
            else
            {
                raad0.Visible = true;
            }
            // This check is separate from the chain above, so pic0 can arm Timer1200 along with
            // any of those branches.
            if (pic0.Visible)
            {
                Timer1200.Enabled = true;
            }
        }

        private void Timer1200_Tick(object sender, EventArgs e)
        {
            // Turning itself off first makes this a single delayed action that fires again only
            // after Timer100_Tick enables it.
            Timer1200.Enabled = false;
            // goed1 is tested again because the foutx branch of Timer100_Tick can hide it before
            // the delay ends.
            if (goed1.Visible)
            {
                raad0.Visible = true;
                raad1.Visible = false;
                goed1.Visible = false;
            }
            // pic0 is hidden in every case, which also stops Timer100_Tick from arming this timer
            // again for it.
            pic0.Visible = false;
        }
    }
}
