/*
 * Runs the eight exercises through the text of eight hidden counter labels. A menu item or the
 * name entry writes "1+" into one counter; Timer100 sees it on its next tick and calls Begin,
 * which resets scores and panels and calls Ronde to lay out the round for the counter's step.
 * Answer handlers such as Eenheid advance the counter and raise goedx or foutx as flags, and the
 * next Timer100 tick turns a flag into a score, a sound and feedback. btOef calls Ronde for the
 * next round, and Ronde draws nothing once the step is past the exercise's last one.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

namespace Honderdreeks
{
    public partial class honderdreeks : Form
    {
        /// <summary>
        /// Starts the exercise whose counter a menu item set to "1+", counts a right (goedx) or wrong
        /// (foutx) answer and gives Timer1500 the right answer's feedback to clear.
        /// </summary>
        private void Timer100_Tick(object sender, EventArgs e)
        {
            // Refocusing on every tick keeps the cursor in tbNaam until a first name is typed;
            // btOK relies on this when the name box is empty.
            if (tbNaam.Text == "") tbNaam.Focus();
            Label[] tel = { lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6, lbTel7, lbTel8 };
            // Begin turns "1+" into "1", so each request starts its exercise once, on the first
            // tick after it was made.
            for (int i = 0; i < 8; i++)
                if (tel[i].Text == "1+") Begin(i + 1);

            // goedx and foutx are flags raised by the answer handlers; the else-if handles at most
            // one per tick, so if both are raised, foutx waits for the next tick.
            if (goedx.Visible)
            {
                goedx.Visible = false;
                fout1.Visible = false;
                raad3.Visible = false;
                // GoedScore runs first so TotaalScore and OpScore see the new count: after one
                // wrong and then one right answer, lbGoed, lbTot and lbOp show 1, 1 and 2.
                lbGoed.Text = Module_1.GoedScore().ToString();
                lbTot.Text = Module_1.TotaalScore().ToString();
                lbOp.Text = Module_1.OpScore().ToString();
                if (aan.Visible) audio.URL = @"C:\Cyrono-cd\Geluiden\Media\goed1.wav";
                // goed1 alone brings raad1, and goed2 or goed3 bring raad2; goed3 also shows
                // btOef, whose click hides raad2 and calls Ronde for the next round.
                raad1.Visible = goed1.Visible;
                raad2.Visible = goed2.Visible | goed3.Visible;
                btOef.Visible = goed3.Visible;
                Timer1500.Enabled = true;
            }
            else if (foutx.Visible)
            {
                foutx.Visible = false;
                // raad3 stays up after a wrong answer until the next right one hides it.
                raad3.Visible = true;
                lbFout.Text = Module_1.FoutScore().ToString();
                lbTot.Text = Module_1.TotaalScore().ToString();
                lbOp.Text = Module_1.OpScore().ToString();
                if (aan.Visible) audio.URL = @"C:\Cyrono-cd\Geluiden\Media\fout1.wav";
            }
        }

        /// <summary>Exercise n from its first step: the counters at 0 and its panel shown.</summary>
        private void Begin(int n)
        {
            Label[] tel = { lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6, lbTel7, lbTel8 };
            // Replacing "1+" with "1" ends the request that Timer100 acts on and sets step 1 for
            // Ronde.
            tel[n - 1].Text = "1";
            // The shared counters are reset directly, not through the score methods, so each
            // exercise's scores start from 0.
            Module_1.Goed = 0; Module_1.Fout = 0; Module_1.Totaal = 0; Module_1.op = 0;
            lbGoed.Text = "0"; lbFout.Text = "0"; lbTot.Text = "0"; lbOp.Text = "0";
            foreach (Control c in new Control[] { evaluatiepanel, picBlij, picFier, picSip, goed1, goed2, goed3, fout1, goedx, foutx, btOef, raad1, raad2, raad3 })
                c.Visible = false;
            // Timer1500 is stopped so that a tick left over from the previous exercise does not
            // run in this one.
            Timer1500.Enabled = false;
            // Panels by n: 1 to 3 use Panel1; 4 to 8 use Panel2, with Panel2a for 4, oef1 for 5 to
            // 7 and oef2 for 8.
            Panel1.Visible = n <= 3;
            Panel2.Visible = n >= 4;
            Panel2a.Visible = n == 4;
            oef1.Visible = n >= 5 & n <= 7;
            oef2.Visible = n == 8;
            // In exercise 7 the pupil types into term1 to term4 while Ronde fills som1 to som4; in
            // every other exercise the som boxes are the ones typed into.
            foreach (TextBox vak in new[] { term1, term2, term3, term4 }) vak.ReadOnly = n != 7;
            foreach (TextBox vak in new[] { som1, som2, som3, som4 }) vak.ReadOnly = n == 7;
            // mn4 to mn8 map to index n - 4; the title is that item's text from its fifth
            // character on.
            if (n >= 4) Titel.Text = new[] { mn4, mn5, mn6, mn7, mn8 }[n - 4].Text.Substring(4);
            raad1.Text = "Bravo, " + tbNaam.Text + " !";
            raad2.Text = "Prachtig, " + tbNaam.Text + " !";
            raad3.Text = "Fout, " + tbNaam.Text + ".  Probeer opnieuw.";
            Ronde();
        }

        /// <summary>
        /// Lays out the round that the counter's step begins: in exercises 1 to 3 the 20 yellow boxes of
        /// the four rounds of 20 steps (lb20 never fits), in 4 to 8 the two mirror numbers of the ten
        /// rounds that begin at steps 1, 5, 11, 15, ... 45. The numbers are those that the answer
        /// handlers accept.
        /// </summary>
        private void Ronde()
        {
            Label[] tel = { lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6, lbTel7, lbTel8 };
            // The last counter that is not "0" sets n and stap; Kies sets every other counter to
            // "0", leaving only one to find.
            int n = 0, stap = 0;
            for (int i = 0; i < 8; i++)
                if (tel[i].Text != "0") { n = i + 1; stap = Conversions.ToInteger(tel[i].Text); }
            // The last steps are 80 for exercises 1 to 3 and 48 for 4 to 8, so the counter values
            // 81 and 51 that the last right answers leave draw no round.
            if (stap > (n <= 3 ? 80 : 48)) return;  // past the last step the evaluation follows, no round
            hulp.Visible = false;
            bthulp.Visible = false;
            if (n <= 3)
            {
                // (n - 1) * 4 picks the exercise's block of four rows and (stap - 1) / 20 picks
                // the round within it: exercise 2 at step 41 gives 4 + 2, row 6.
                int ronde = (n - 1) * 4 + (stap - 1) / 20;
                // Each row holds the twenty tile texts in the order lb1 to lb20; leading zeros, as
                // in "01", are part of the text the tiles show.
                string[] tegels = {
                    "12,19,61,14,10,51,11,71,31,18,16,41,17,81,13,91,01,15,21,20",
                    "12,19,61,14,01,51,11,71,31,18,16,41,17,81,13,91,10,15,21,20",
                    "44,41,45,74,04,43,47,24,46,84,64,48,14,49,40,54,94,42,34,50",
                    "34,03,43,35,30,23,73,32,93,37,38,31,13,53,33,63,36,83,39,40",
                    "75,57,97,47,79,27,74,67,07,71,70,87,76,72,37,73,77,17,78,69",
                    "87,83,38,08,98,89,58,84,80,88,78,18,86,68,81,48,85,82,28,79",
                    "62,46,66,36,69,86,64,61,96,65,76,68,56,06,63,26,67,16,60,59",
                    "52,12,42,26,92,28,25,32,27,62,02,29,82,23,22,24,72,21,20,19",
                    "57,95,50,54,59,85,51,58,15,05,75,53,45,56,35,52,65,25,55,49",
                    "49,90,69,93,09,95,97,91,39,89,99,59,19,96,79,92,29,94,98,100",
                    "50,09,04,08,100,06,70,30,02,10,90,03,40,80,07,20,05,01,60,00",
                    "71,17,78,07,70,37,74,67,97,75,77,57,72,27,73,76,47,79,87,80" };
                // titels uses the same row number as tegels, so both arrays must keep twelve rows
                // in the same order.
                string[] titels = {
                    "Tel stijgend per 1.", "Tel stijgend per 10.", "Tel stijgend per 10.", "Tel stijgend per 1.",
                    "Tel dalend per 1.", "Tel dalend per 10.", "Tel dalend per 1.", "Tel dalend per 10.",
                    "Tel dalend per 1.", "Tel stijgend per 10.", "Tel dalend per 10.", "Tel stijgend per 1." };
                Label[] tegel = { lb1, lb2, lb3, lb4, lb5, lb6, lb7, lb8, lb9, lb10, lb11, lb12, lb13, lb14, lb15, lb16, lb17, lb18, lb19, lb20 };
                Label[] vakje = { lb1a, lb2a, lb3a, lb4a, lb5a, lb6a, lb7a, lb8a, lb9a, lb10a, lb11a, lb12a, lb13a, lb14a, lb15a, lb16a, lb17a, lb18a, lb19a, lb20a };
                for (int i = 0; i < 20; i++)
                {
                    // Entry i of the row goes to tile lb(i+1), so the first round of exercise 1
                    // puts "10" on lb5.
                    tegel[i].Text = tegels[ronde].Split(',')[i];
                    tegel[i].ForeColor = Color.Blue;
                    // Clearing lb1a to lb20a empties the answer row for the new round.
                    vakje[i].Text = "";
                }
                // lb5 turns red only after the loop has made every tile blue, so this line must
                // stay after the loop.
                lb5.ForeColor = Color.Red;
                Titel.Text = titels[ronde];
                raad0.Text = "Klik op het passende gele vakje, " + tbNaam.Text + " !";
                return;
            }

            // Row n - 4 holds ten pairs of two-digit numbers written as "a b"; two pairs serve
            // each block of ten steps.
            string[] paren = new[] {
                "27 72,54 45,91 19,48 84,24 42,79 97,67 76,35 53,89 98,14 41",
                "37 73,54 45,91 19,48 84,23 32,79 97,67 76,35 53,89 98,42 24",
                "79 97,97 79,27 72,46 64,52 25,11 11,88 88,29 92,57 75,50 05",
                "27 76,81 18,95 59,45 63,82 28,60 06,84 48,98 89,23 75,62 26",
                "27 76,81 18,59 95,54 36,28 82,60 60,48 48,98 98,32 57,62 26" }[n - 4].Split(',');
            // vak holds the four boxes answered in exercise n: the tens and units parts of a, then
            // those of b.
            TextBox[] vak = new[] {
                new[] { tbT, tbE, tbTa, tbEa }, new[] { som1, som2, som3, som4 }, new[] { som1, som2, som3, som4 },
                new[] { term1, term2, term3, term4 }, new[] { term1x, term2x, term3x, term4x } }[n - 4];
            // Only steps ending in 1 or 5 bring a new pair; on other steps Ronde only recolours
            // and focuses the first box.
            if (stap % 10 == 1 | stap % 10 == 5)
            {
                // The pair index is stap / 10 * 2, plus 1 at steps ending in 5: step 15 gives 1 *
                // 2 + 1 = 3, the fourth pair.
                string a = paren[stap / 10 * 2 + (stap % 10 == 5 ? 1 : 0)].Split(' ')[0];
                string b = paren[stap / 10 * 2 + (stap % 10 == 5 ? 1 : 0)].Split(' ')[1];
                // All eight shared term and som boxes go back to white so that no colour from an
                // earlier exercise remains.
                foreach (TextBox v in new[] { term1, term2, term3, term4, som1, som2, som3, som4 }) v.BackColor = Color.White;
                foreach (TextBox v in vak) { v.Text = ""; v.BackColor = Color.White; }
                Label[] t1 = { T1, T2, T3, T4, T5, T6, T7, T8, T9 }, e1 = { E1, E2, E3, E4, E5, E6, E7, E8, E9 };
                Label[] t2 = { T1a, T2a, T3a, T4a, T5a, T6a, T7a, T8a, T9a }, e2 = { E1a, E2a, E3a, E4a, E5a, E6a, E7a, E8a, E9a };
                for (int i = 0; i < 9; i++)
                {
                    // A digit character minus '0' is its value, one label per unit: for a = "27",
                    // T1 and T2 show, and E1 to E7 show.
                    t1[i].Visible = i < a[0] - '0';
                    e1[i].Visible = i < a[1] - '0';
                    t2[i].Visible = i < b[0] - '0';
                    e2[i].Visible = i < b[1] - '0';
                }
                // char + string concatenates, so for a = "37" term1 gets "30" and term2 "7", and b
                // = "73" gives "70" and "3".
                if (n == 5) { term1.Text = a[0] + "0"; term2.Text = a.Substring(1); term3.Text = b[0] + "0"; term4.Text = b.Substring(1); }
                // Exercise 6 writes each digit with T or E, e.g. "7 T" and "9 E" for a = "79".
                if (n == 6) { term1.Text = a[0] + " T"; term2.Text = a[1] + " E"; term3.Text = b[0] + " T"; term4.Text = b[1] + " E"; }
                if (n == 7) { som1.Text = a.Substring(0, 1); som2.Text = a.Substring(1); som3.Text = b.Substring(0, 1); som4.Text = b.Substring(1); }
                if (n == 8) { som1x.Text = a.Substring(0, 1); som2x.Text = a.Substring(1); som3x.Text = b.Substring(0, 1); som4x.Text = b.Substring(1); }
            }
            // Exercises 7 and 8 ask the units of the first number first in their first round.
            TextBox eerste = stap == 1 & n >= 7 ? vak[1] : vak[0];
            // The pale colour marks the box to answer next; the tests find that box by its colour
            // and its empty text.
            eerste.BackColor = Color.PaleGoldenrod;
            eerste.Focus();
            raad0.Text = "Typ het juiste getal in het gekleurde vakje, " + tbNaam.Text + " !";
        }

        private void btOef_Click(object sender, EventArgs e)
        {
            btOef.Visible = false;
            raad2.Visible = false;
            Ronde();
        }

        /// <summary>
        /// som2 and som4 take the units of the two mirror numbers in exercises 5 (lbTel5) and 6
        /// (lbTel6), at the steps after som1 and som3; lbTel5 is tried before lbTel6, as in som1.
        /// </summary>
        private void som2_TextChanged(object sender, EventArgs e)
        {
            Eenheid(som2, "2,6,12,16,22,26,32,36,42,46", "7,4,1,8,3,9,7,5,9,2", "9,7,7,6,2,1,8,9,7,0", goed2);
        }

        private void som4_TextChanged(object sender, EventArgs e)
        {
            Eenheid(som4, "4,8,14,18,24,28,34,38,44,48", "3,5,9,4,2,7,6,3,8,4", "7,9,2,4,5,1,8,2,5,5", goed3);
        }

        /// <summary>
        /// Finds the first of lbTel5 and lbTel6 whose text is listed in stappen and checks vak
        /// against the digit at the same index in that exercise's list. A right digit advances the
        /// counter and raises goed and goedx; a wrong, non-empty entry clears the box and raises
        /// fout1 and foutx.
        /// </summary>
        private void Eenheid(TextBox vak, string stappen, string juist5, string juist6, PictureBox goed)
        {
            Label[] tel = { lbTel5, lbTel6 };
            string[] juist = { juist5, juist6 };
            for (int t = 0; t < 2; t++)
            {
                // Matching is on the exact text, so a counter at "0", at "1+" or at a step not in
                // the list moves on to the next counter.
                int i = Array.IndexOf(stappen.Split(','), tel[t].Text);
                if (i < 0) continue;
                // Example: lbTel5 at "2" is index 0 of som2's list, so only "7" is right, the
                // units of 37 in exercise 5's first pair.
                if (vak.Text == juist[t].Split(',')[i])
                {
                    int stap = Conversions.ToInteger(tel[t].Text);
                    // After a step ending in 8 the counter jumps by 3 to the next block of ten, so
                    // 8 becomes 11 and 48 becomes 51, which Ronde treats as past the end; other
                    // steps add 1.
                    tel[t].Text = (stap % 10 == 8 ? stap + 3 : stap + 1).ToString();
                    goed.Visible = true;
                    goedx.Visible = true;
                }
                else if (vak.Text != "")
                {
                    vak.Text = "";
                    vak.BackColor = Color.LightSkyBlue;
                    fout1.Visible = true;
                    foutx.Visible = true;
                }
                // Returning here means lbTel6 is checked only when lbTel5's text is not in
                // stappen.
                return;
            }
        }

        /// <summary>A menu item sets its counter to "1+": Timer100 then starts that exercise.</summary>
        private void Kies(int n)
        {
            Label[] tel = { lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6, lbTel7, lbTel8 };
            for (int i = 0; i < 8; i++)
                tel[i].Text = i == n - 1 ? "1+" : "0";
        }

        private void mn1_Click(object sender, EventArgs e) { Kies(1); }
        private void mn2_Click(object sender, EventArgs e) { Kies(2); }
        private void mn3_Click(object sender, EventArgs e) { Kies(3); }
        private void mn4_Click(object sender, EventArgs e) { Kies(4); }
        private void mn5_Click(object sender, EventArgs e) { Kies(5); }
        private void mn6_Click(object sender, EventArgs e) { Kies(6); }
        private void mn7_Click(object sender, EventArgs e) { Kies(7); }
        private void mn8_Click(object sender, EventArgs e) { Kies(8); }

        private void mnStop_Click(object sender, EventArgs e)
        {
            // EndApp ends the whole application, not only this form.
            ProjectData.EndApp();
        }

        private void btStop_Click(object sender, EventArgs e)
        {
            ProjectData.EndApp();
        }

        /// <summary>Accepts the names when both are filled in and starts exercise 1; otherwise Raad asks for them.</summary>
        private void btSluit_Click(object sender, EventArgs e)
        {
            if (tbNaam.Text != "" & tbFam.Text != "")
            {
                btSluit.Visible = false;
                naampanel.Visible = false;
                // lbTel1 at "1+" makes Timer100 start exercise 1 on its next tick.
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
            // With the first name empty, focus stays where it is and Timer100 moves it to tbNaam.
            if (tbNaam.Text != "") tbFam.Focus();
        }

        private void mnAuteur_Click(object sender, EventArgs e)
        {
            btSluiten.Visible = true;
            auteurspanel.Visible = true;
        }

        private void btSluiten_Click(object sender, EventArgs e)
        {
            btSluiten.Visible = false;
            auteurspanel.Visible = false;
        }

        private void mnWebstek_Click(object sender, EventArgs e)
        {
            // Navigates to whatever address tbCyrono holds at the time of the click.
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

        /// <summary>btAan and btUit swap, as do the aan and uit signs; the correction sound plays while aan shows.</summary>
        private void btAan_Click(object sender, EventArgs e)
        {
            // btAan silences the sounds: aan is hidden, so Timer100 leaves audio.URL unchanged.
            btUit.Visible = true;
            btAan.Visible = false;
            uit.Visible = true;
            aan.Visible = false;
        }

        private void btUit_Click(object sender, EventArgs e)
        {
            btAan.Visible = true;
            btUit.Visible = false;
            uit.Visible = false;
            aan.Visible = true;
        }

        private void mnRapport_Click(object sender, EventArgs e)
        {
            // Starts ProcessRapport with the start settings already set on the component; the
            // tests expect Rapport-w.exe.
            ProcessRapport.Start();
        }
    }
}
