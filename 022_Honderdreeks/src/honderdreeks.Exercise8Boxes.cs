/*
 * Checks single digits typed into three text boxes against an expected digit per step, with the
 * text of lbTel8 serving as a step counter shared by all three handlers. On each text change a
 * handler compares the counter string and the box text. A match advances the counter and shows a
 * goed indicator together with goedx, while any other non-empty entry wipes the box, tints it
 * LightSkyBlue and shows fout1 and foutx. The counter values the three handlers react to do not
 * overlap, so at any step at most one of these boxes responds, and counter values none of them
 * lists, such as 3 or 5, leave all three inert.
 */
using System;
using System.Drawing;

namespace Honderdreeks;

public partial class honderdreeks
{
    /// <summary>
    /// Reacts at counter values 1, 6, 12, 16, 22, 26, 32, 36, 42 and 46, each time moving the
    /// counter up by exactly one. The comparisons are exact string matches, so the entry must be
    /// that single character: at counter "12" typing "9" sets it to "13", while any other string,
    /// such as "90", counts as wrong.
    /// </summary>
    private void term2x_TextChanged(object sender, EventArgs e)
    {
        // --- juiste tweede cijfers ---
        if (lbTel8.Text == "1" && term2x.Text == "7")
        {
            // Only this first step of the box shows goed1; every later correct step in this
            // handler shows goed2 instead.
            lbTel8.Text = "2";
            goed1.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "1" && term2x.Text != "7" && term2x.Text != "")
        {
            // Setting Text to empty raises TextChanged again. That nested call sees an empty box
            // and matches no branch, because every wrong-entry test requires non-empty text, so
            // the clearing neither loops nor counts as a second mistake.
            term2x.Text = ""; term2x.BackColor = Color.LightSkyBlue;
            // fout1 is shown for wrong entries in every box and at every step, so it does not
            // indicate which box or step failed.
            fout1.Visible = true; foutx.Visible = true;
        }
        else if (lbTel8.Text == "6" && term2x.Text == "1")
        {
            // On a wrong digit the counter is left unchanged, so the same step stays active and
            // the digit can be retried in this box.
            lbTel8.Text = "7";
            goed2.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "6" && term2x.Text != "1" && term2x.Text != "")
        {
            term2x.Text = ""; term2x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
        else if (lbTel8.Text == "12" && term2x.Text == "9")
        {
            lbTel8.Text = "13";
            goed2.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "12" && term2x.Text != "9" && term2x.Text != "")
        {
            term2x.Text = ""; term2x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
        else if (lbTel8.Text == "16" && term2x.Text == "4")
        {
            lbTel8.Text = "17";
            goed2.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "16" && term2x.Text != "4" && term2x.Text != "")
        {
            term2x.Text = ""; term2x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
        else if (lbTel8.Text == "22" && term2x.Text == "8")
        {
            lbTel8.Text = "23";
            goed2.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "22" && term2x.Text != "8" && term2x.Text != "")
        {
            term2x.Text = ""; term2x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
        else if (lbTel8.Text == "26" && term2x.Text == "0")
        {
            // The expected entry here is the string "0", compared as text and not as a number.
            lbTel8.Text = "27";
            goed2.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "26" && term2x.Text != "0" && term2x.Text != "")
        {
            term2x.Text = ""; term2x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
        else if (lbTel8.Text == "32" && term2x.Text == "8")
        {
            lbTel8.Text = "33";
            goed2.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "32" && term2x.Text != "8" && term2x.Text != "")
        {
            term2x.Text = ""; term2x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
        else if (lbTel8.Text == "36" && term2x.Text == "8")
        {
            lbTel8.Text = "37";
            goed2.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "36" && term2x.Text != "8" && term2x.Text != "")
        {
            term2x.Text = ""; term2x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
        else if (lbTel8.Text == "42" && term2x.Text == "2")
        {
            lbTel8.Text = "43";
            goed2.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "42" && term2x.Text != "2" && term2x.Text != "")
        {
            term2x.Text = ""; term2x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
        else if (lbTel8.Text == "46" && term2x.Text == "2")
        {
            lbTel8.Text = "47";
            goed2.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "46" && term2x.Text != "2" && term2x.Text != "")
        {
            // Counter 46 is the last value this box reacts to; after the correct digit the counter
            // reads "47", which only term3x_TextChanged handles.
            term2x.Text = ""; term2x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
    }


    /// <summary>
    /// Handles counter values 2, 7, 13, 17, 23, 27, 33, 37, 43 and 47, each one directly after a
    /// step of term2x_TextChanged, and advances the counter by one per correct digit. For example,
    /// after term2x moves the counter from "1" to "2", typing "7" here sets it to "3".
    /// </summary>
    private void term3x_TextChanged(object sender, EventArgs e)
    {
        // --- juiste derde cijfers ---
        if (lbTel8.Text == "2" && term3x.Text == "7")
        {
            lbTel8.Text = "3";
            // At this first step a correct digit shows goed3; every later correct step in this
            // handler shows goed1.
            goed3.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "2" && term3x.Text != "7" && term3x.Text != "")
        {
            // Wrong entries get the same treatment as in term2x_TextChanged: the box is cleared
            // and tinted, fout1 and foutx are shown, and the counter stays where it was.
            term3x.Text = ""; term3x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
        else if (lbTel8.Text == "7" && term3x.Text == "1")
        {
            // Counter 7 follows term2x's step at 6, so the two boxes alternate with no counter
            // value between them.
            lbTel8.Text = "8";
            goed1.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "7" && term3x.Text != "1" && term3x.Text != "")
        {
            term3x.Text = ""; term3x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
        else if (lbTel8.Text == "13" && term3x.Text == "9")
        {
            lbTel8.Text = "14";
            goed1.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "13" && term3x.Text != "9" && term3x.Text != "")
        {
            term3x.Text = ""; term3x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
        else if (lbTel8.Text == "17" && term3x.Text == "3")
        {
            lbTel8.Text = "18";
            goed1.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "17" && term3x.Text != "3" && term3x.Text != "")
        {
            term3x.Text = ""; term3x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
        else if (lbTel8.Text == "23" && term3x.Text == "8")
        {
            lbTel8.Text = "24";
            goed1.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "23" && term3x.Text != "8" && term3x.Text != "")
        {
            term3x.Text = ""; term3x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
        else if (lbTel8.Text == "27" && term3x.Text == "6")
        {
            lbTel8.Text = "28";
            goed1.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "27" && term3x.Text != "6" && term3x.Text != "")
        {
            term3x.Text = ""; term3x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
        else if (lbTel8.Text == "33" && term3x.Text == "4")
        {
            lbTel8.Text = "34";
            goed1.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "33" && term3x.Text != "4" && term3x.Text != "")
        {
            term3x.Text = ""; term3x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
        else if (lbTel8.Text == "37" && term3x.Text == "9")
        {
            lbTel8.Text = "38";
            goed1.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "37" && term3x.Text != "9" && term3x.Text != "")
        {
            term3x.Text = ""; term3x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
        else if (lbTel8.Text == "43" && term3x.Text == "5")
        {
            lbTel8.Text = "44";
            goed1.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "43" && term3x.Text != "5" && term3x.Text != "")
        {
            term3x.Text = ""; term3x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
        else if (lbTel8.Text == "47" && term3x.Text == "2")
        {
            // Counter 47 is the last step for this box; the correct digit leaves the counter at
            // "48", which term4x_TextChanged handles.
            lbTel8.Text = "48";
            goed1.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "47" && term3x.Text != "2" && term3x.Text != "")
        {
            term3x.Text = ""; term3x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
    }


    /// <summary>
    /// Handles counter values 4, 8, 14, 18, 24, 28, 34, 38, 44 and 48, and shows goed3 on every
    /// success. Unlike the other two handlers, the increment alternates between one and three: 4
    /// goes to 5, 8 to 11, 14 to 15, 18 to 21, and so on up to 48, which becomes 51.
    /// </summary>
    private void term4x_TextChanged(object sender, EventArgs e)
    {
        // --- juiste laatste cijfers ---
        if (lbTel8.Text == "4" && term4x.Text == "6")
        {
            // Counter 4 is one past the "3" that term3x_TextChanged leaves after its first step,
            // so this box stays inert until the counter reads "4".
            lbTel8.Text = "5";
            goed3.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "4" && term4x.Text != "6" && term4x.Text != "")
        {
            term4x.Text = ""; term4x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
        else if (lbTel8.Text == "8" && term4x.Text == "8")
        {
            // A correct digit at counter 8 raises the counter by three, from "8" to "11", skipping
            // 9 and 10. Because 11 appears in none of the three handlers, all three boxes then
            // ignore input.
            lbTel8.Text = "11";
            goed3.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "8" && term4x.Text != "8" && term4x.Text != "")
        {
            term4x.Text = ""; term4x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
        else if (lbTel8.Text == "14" && term4x.Text == "5")
        {
            // Steps at counter values ending in 4 add only one: "14" becomes "15", which
            // term2x_TextChanged does not list either.
            lbTel8.Text = "15";
            goed3.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "14" && term4x.Text != "5" && term4x.Text != "")
        {
            term4x.Text = ""; term4x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
        else if (lbTel8.Text == "18" && term4x.Text == "6")
        {
            // This is the same jump by three: "18" becomes "21", a value none of these handlers
            // lists.
            lbTel8.Text = "21";
            goed3.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "18" && term4x.Text != "6" && term4x.Text != "")
        {
            term4x.Text = ""; term4x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
        else if (lbTel8.Text == "24" && term4x.Text == "2")
        {
            lbTel8.Text = "25";
            goed3.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "24" && term4x.Text != "2" && term4x.Text != "")
        {
            term4x.Text = ""; term4x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
        else if (lbTel8.Text == "28" && term4x.Text == "0")
        {
            // The expected entry is the string "0"; a correct entry moves the counter from "28" to
            // "31".
            lbTel8.Text = "31";
            goed3.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "28" && term4x.Text != "0" && term4x.Text != "")
        {
            term4x.Text = ""; term4x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
        else if (lbTel8.Text == "34" && term4x.Text == "8")
        {
            lbTel8.Text = "35";
            goed3.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "34" && term4x.Text != "8" && term4x.Text != "")
        {
            term4x.Text = ""; term4x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
        else if (lbTel8.Text == "38" && term4x.Text == "8")
        {
            lbTel8.Text = "41";
            goed3.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "38" && term4x.Text != "8" && term4x.Text != "")
        {
            term4x.Text = ""; term4x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
        else if (lbTel8.Text == "44" && term4x.Text == "7")
        {
            lbTel8.Text = "45";
            goed3.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "44" && term4x.Text != "7" && term4x.Text != "")
        {
            term4x.Text = ""; term4x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
        else if (lbTel8.Text == "48" && term4x.Text == "6")
        {
            // Counter 48 is the highest value any of the three handlers reacts to. The correct
            // digit sets it to "51", after which typing in term2x, term3x or term4x has no effect.
            lbTel8.Text = "51";
            goed3.Visible = true; goedx.Visible = true;
        }
        else if (lbTel8.Text == "48" && term4x.Text != "6" && term4x.Text != "")
        {
            // The wrong-entry branch of this last step matches the others: the counter stays at
            // "48", so the digit can be entered again.
            term4x.Text = ""; term4x.BackColor = Color.LightSkyBlue;
            fout1.Visible = true; foutx.Visible = true;
        }
    }
}
