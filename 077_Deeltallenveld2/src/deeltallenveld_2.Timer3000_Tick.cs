/*
 * Runs one step of an exercise each time Timer3000 fires, keeping all state in control properties
 * and Module_1 fields. Four counter labels, lbTel1 to lbTel4, hold the current step as text. The
 * lbTel1 and lbTel3 values mark grid labels with "?" on aqua and blank labels from earlier steps.
 * lbTel2 and lbTel4 advance one step while zon is visible, and zon is then hidden. When a counter
 * reaches its end value, a mark, a sound, a stored result through Module_1.resultaat_invoegen, and
 * a picture with messages follow from Module_1.Totaal and Module_1.op.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace Deeltallenveld_2
{
public partial class deeltallenveld_2 : Form
{
        /// <summary>
        /// Each tick reacts to whatever the counters and zon hold at that moment. The blocks run in
        /// a fixed order: feedback reset, lbTel1 and lbTel3 marking, lbTel2 and lbTel4 advancing,
        /// zon hiding, then evaluation. Later blocks read counter text that earlier blocks wrote.
        /// For example, the lbTel4 end test sees "41" in the same tick only because the advancing
        /// chain has already run, so reordering the blocks changes behaviour.
        /// </summary>
        private void Timer3000_Tick(object sender, System.EventArgs e)
        {
            // Turns the timer off before any work, so each start of Timer3000 gives one run of
            // this handler. Nothing in this method turns it back on; another tick comes only if
            // other code enables the timer again.
            Timer3000.Enabled = false;
            if ((goed2.Visible == true) & (Conversions.ToDouble(lbTel1.Text) != 0) | (goed2.Visible == true) & (Conversions.ToDouble(lbTel3.Text) != 0))
            {
                // Clears the feedback left from the previous answer by hiding these four controls.
                // When lbTel1 and lbTel3 are both 0, this is skipped and the feedback stays on
                // screen.
                raad2.Visible = false;
                KlikX.Visible = false;
                goed2.Visible = false;
                raadx.Visible = false;
                // The Som fields are emptied here first. A branch further down may refill them in
                // the same tick, and since the later write wins, the user only ever sees the final
                // values.
                Som1.Text = "";
                Som2.Text = "";
            }

            // lbTel1 is only read in this chain, never written. Each odd value from 3 to 79 marks
            // one grid label. Even values, 1, 81 and any other text match no branch and leave the
            // grid as it is. CompareString with false does an exact binary comparison, so text
            // such as "03" or " 3" would not match "3".
            if (Operators.CompareString(lbTel1.Text, "3", false) == 0)
            {
                // Example: lbTel1 holds "3", so lb192 shows "?" on aqua. Because of the else-if
                // chain, no other branch of this chain runs in the same tick.
                lb192.Text = "?";
                lb192.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel1.Text, "5", false) == 0)
            {
                lb144.Text = "?";
                lb144.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel1.Text, "7", false) == 0)
            {
                lb135.Text = "?";
                lb135.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel1.Text, "9", false) == 0)
            {
                // Value 9 opens a new group. lb140 is marked, and the four labels lb120, lb192,
                // lb144 and lb135 are blanked. The same boundary repeats every eight values up to
                // 57. From 57 on, the groups hold three labels, as the clears at 63, 69 and 75
                // show.
                lb140.Text = "?";
                lb140.BackColor = Color.Aqua;
                // The four Panel1b panels are hidden at every group boundary, so anything they
                // show lasts only within one group of steps.
                Panel1b1.Visible = false;
                Panel1b2.Visible = false;
                Panel1b3.Visible = false;
                Panel1b4.Visible = false;
                // Only Text is blanked. The aqua BackColor set by earlier steps is not reset in
                // this method, so the blanked labels keep that colour unless other code changes
                // it.
                lb120.Text = "";
                lb192.Text = "";
                lb144.Text = "";
                lb135.Text = "";
            }
            else if (Operators.CompareString(lbTel1.Text, "11", false) == 0)
            {
                lb194.Text = "?";
                lb194.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel1.Text, "13", false) == 0)
            {
                lb148.Text = "?";
                lb148.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel1.Text, "15", false) == 0)
            {
                lb175.Text = "?";
                lb175.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel1.Text, "17", false) == 0)
            {
                // Value 17 is the same kind of boundary as 9. It marks lb110 and blanks lb140,
                // lb194, lb148 and lb175, which values 9, 11, 13 and 15 marked.
                lb110.Text = "?";
                lb110.BackColor = Color.Aqua;
                Panel1b1.Visible = false;
                Panel1b2.Visible = false;
                Panel1b3.Visible = false;
                Panel1b4.Visible = false;
                lb140.Text = "";
                lb194.Text = "";
                lb148.Text = "";
                lb175.Text = "";
            }
            else if (Operators.CompareString(lbTel1.Text, "19", false) == 0)
            {
                lb191.Text = "?";
                lb191.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel1.Text, "21", false) == 0)
            {
                lb142.Text = "?";
                lb142.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel1.Text, "23", false) == 0)
            {
                lb115.Text = "?";
                lb115.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel1.Text, "25", false) == 0)
            {
                lb130.Text = "?";
                lb130.BackColor = Color.Aqua;
                Panel1b1.Visible = false;
                Panel1b2.Visible = false;
                Panel1b3.Visible = false;
                Panel1b4.Visible = false;
                lb110.Text = "";
                lb191.Text = "";
                lb142.Text = "";
                lb115.Text = "";
            }
            else if (Operators.CompareString(lbTel1.Text, "27", false) == 0)
            {
                lb193.Text = "?";
                lb193.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel1.Text, "29", false) == 0)
            {
                lb146.Text = "?";
                lb146.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel1.Text, "31", false) == 0)
            {
                lb155.Text = "?";
                lb155.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel1.Text, "33", false) == 0)
            {
                lb116.Text = "?";
                lb116.BackColor = Color.Aqua;
                Panel1b1.Visible = false;
                Panel1b2.Visible = false;
                Panel1b3.Visible = false;
                Panel1b4.Visible = false;
                lb130.Text = "";
                lb193.Text = "";
                lb146.Text = "";
                lb155.Text = "";
            }
            else if (Operators.CompareString(lbTel1.Text, "35", false) == 0)
            {
                lb152.Text = "?";
                lb152.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel1.Text, "37", false) == 0)
            {
                lb124.Text = "?";
                lb124.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel1.Text, "39", false) == 0)
            {
                lb133.Text = "?";
                lb133.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel1.Text, "41", false) == 0)
            {
                lb154.Text = "?";
                lb154.BackColor = Color.Aqua;
                Panel1b1.Visible = false;
                Panel1b2.Visible = false;
                Panel1b3.Visible = false;
                Panel1b4.Visible = false;
                lb116.Text = "";
                lb152.Text = "";
                lb124.Text = "";
                lb133.Text = "";
            }
            else if (Operators.CompareString(lbTel1.Text, "43", false) == 0)
            {
                lb136.Text = "?";
                lb136.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel1.Text, "45", false) == 0)
            {
                lb173.Text = "?";
                lb173.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel1.Text, "47", false) == 0)
            {
                lb128.Text = "?";
                lb128.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel1.Text, "49", false) == 0)
            {
                lb119.Text = "?";
                lb119.BackColor = Color.Aqua;
                Panel1b1.Visible = false;
                Panel1b2.Visible = false;
                Panel1b3.Visible = false;
                Panel1b4.Visible = false;
                lb154.Text = "";
                lb136.Text = "";
                lb173.Text = "";
                lb128.Text = "";
            }
            else if (Operators.CompareString(lbTel1.Text, "51", false) == 0)
            {
                lb182.Text = "?";
                lb182.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel1.Text, "53", false) == 0)
            {
                lb126.Text = "?";
                lb126.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel1.Text, "55", false) == 0)
            {
                lb153.Text = "?";
                lb153.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel1.Text, "57", false) == 0)
            {
                lb184.Text = "?";
                lb184.BackColor = Color.Aqua;
                Panel1b1.Visible = false;
                Panel1b2.Visible = false;
                Panel1b3.Visible = false;
                Panel1b4.Visible = false;
                lb119.Text = "";
                lb182.Text = "";
                lb126.Text = "";
                lb153.Text = "";
            }
            else if (Operators.CompareString(lbTel1.Text, "59", false) == 0)
            {
                lb139.Text = "?";
                lb139.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel1.Text, "61", false) == 0)
            {
                lb156.Text = "?";
                lb156.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel1.Text, "63", false) == 0)
            {
                // Value 63 closes a three-label group. Values 57, 59 and 61 marked lb184, lb139
                // and lb156; these are blanked now while lb118 becomes the new mark. Values 69 and
                // 75 do the same for the next two groups.
                lb118.Text = "?";
                lb118.BackColor = Color.Aqua;
                Panel1b1.Visible = false;
                Panel1b2.Visible = false;
                Panel1b3.Visible = false;
                Panel1b4.Visible = false;
                lb184.Text = "";
                lb139.Text = "";
                lb156.Text = "";
            }
            else if (Operators.CompareString(lbTel1.Text, "65", false) == 0)
            {
                lb172.Text = "?";
                lb172.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel1.Text, "67", false) == 0)
            {
                lb134.Text = "?";
                lb134.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel1.Text, "69", false) == 0)
            {
                lb109.Text = "?";
                lb109.BackColor = Color.Aqua;
                Panel1b1.Visible = false;
                Panel1b2.Visible = false;
                Panel1b3.Visible = false;
                Panel1b4.Visible = false;
                lb118.Text = "";
                lb172.Text = "";
                lb134.Text = "";
            }
            else if (Operators.CompareString(lbTel1.Text, "71", false) == 0)
            {
                lb181.Text = "?";
                lb181.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel1.Text, "73", false) == 0)
            {
                lb123.Text = "?";
                lb123.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel1.Text, "75", false) == 0)
            {
                lb104.Text = "?";
                lb104.BackColor = Color.Aqua;
                Panel1b1.Visible = false;
                Panel1b2.Visible = false;
                Panel1b3.Visible = false;
                Panel1b4.Visible = false;
                lb109.Text = "";
                lb181.Text = "";
                lb123.Text = "";
            }
            else if (Operators.CompareString(lbTel1.Text, "77", false) == 0)
            {
                lb131.Text = "?";
                lb131.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel1.Text, "79", false) == 0)
            {
                // Value 79 is the last value this chain handles. Value 81 reaches only the
                // evaluation blocks at the end of the method.
                lb112.Text = "?";
                lb112.BackColor = Color.Aqua;
            }

            // This chain is independent of the lbTel1 chain; both are tested on each tick, so if
            // both counters hold a listed value, each marks a label. lbTel3 is likewise only read.
            // From 3 to 19 the marked label number rises by 11 per step, from lb112 to lb200. From
            // 23 on, each step marks one label and blanks the one before it. Some labels (lb112,
            // lb123, lb134, lb156, lb184, lb139) are also written by the lbTel1 chain.
            if (Operators.CompareString(lbTel3.Text, "3", false) == 0)
            {
                // Example: lbTel3 "5" marks lb123. lb112, marked at "3", stays marked, because the
                // first stretch blanks nothing until value 21.
                lb112.Text = "?";
                lb112.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel3.Text, "5", false) == 0)
            {
                lb123.Text = "?";
                lb123.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel3.Text, "7", false) == 0)
            {
                lb134.Text = "?";
                lb134.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel3.Text, "9", false) == 0)
            {
                lb145.Text = "?";
                lb145.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel3.Text, "11", false) == 0)
            {
                lb156.Text = "?";
                lb156.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel3.Text, "13", false) == 0)
            {
                lb167.Text = "?";
                lb167.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel3.Text, "15", false) == 0)
            {
                lb178.Text = "?";
                lb178.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel3.Text, "17", false) == 0)
            {
                lb189.Text = "?";
                lb189.BackColor = Color.Aqua;
            }
            else if (Operators.CompareString(lbTel3.Text, "19", false) == 0)
            {
                // Value 19 ends the first stretch. lb200 is marked, both Som fields are emptied
                // and Panel1a1 is swapped for Panel1a2, which stays up until value 21 swaps them
                // back.
                lb200.Text = "?";
                lb200.BackColor = Color.Aqua;
                Som1.Text = "";
                Som2.Text = "";
                Panel1a1.Visible = false;
                Panel1a2.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "21", false) == 0)
            {
                // Value 21 resets the first stretch. The Som and Hon fields are emptied, Panel1a1
                // returns in place of Panel1a2, and lb117 becomes the new mark.
                lb117.Text = "?";
                lb117.BackColor = Color.Aqua;
                Som1.Text = "";
                Som2.Text = "";
                Hon1.Text = "";
                Hon2.Text = "";
                Hon3.Text = "";
                Panel1a1.Visible = true;
                Panel1a2.Visible = false;
                // Blanks the ten labels from lb101 to lb200 in steps of 11. This is the column
                // that values 3 to 19 filled from lb112 up to lb200.
                lb101.Text = "";
                lb112.Text = "";
                lb123.Text = "";
                lb134.Text = "";
                lb145.Text = "";
                lb156.Text = "";
                lb167.Text = "";
                lb178.Text = "";
                lb189.Text = "";
                lb200.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "23", false) == 0)
            {
                // From 23 to 79, each step marks one new label and blanks only the label marked by
                // the step before. At most one "?" from this stretch is therefore showing at a
                // time.
                lb162.Text = "?";
                lb162.BackColor = Color.Aqua;
                lb117.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "25", false) == 0)
            {
                // Example: when lbTel3 moves from "23" to "25", lb127 is marked and lb162, which
                // value 23 had marked, is blanked.
                lb127.Text = "?";
                lb127.BackColor = Color.Aqua;
                lb162.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "27", false) == 0)
            {
                lb137.Text = "?";
                lb137.BackColor = Color.Aqua;
                lb127.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "29", false) == 0)
            {
                lb164.Text = "?";
                lb164.BackColor = Color.Aqua;
                lb137.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "31", false) == 0)
            {
                lb163.Text = "?";
                lb163.BackColor = Color.Aqua;
                lb164.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "33", false) == 0)
            {
                lb129.Text = "?";
                lb129.BackColor = Color.Aqua;
                lb163.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "35", false) == 0)
            {
                lb183.Text = "?";
                lb183.BackColor = Color.Aqua;
                lb129.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "37", false) == 0)
            {
                lb125.Text = "?";
                lb125.BackColor = Color.Aqua;
                lb183.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "39", false) == 0)
            {
                lb143.Text = "?";
                lb143.BackColor = Color.Aqua;
                lb125.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "41", false) == 0)
            {
                lb138.Text = "?";
                lb138.BackColor = Color.Aqua;
                lb143.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "43", false) == 0)
            {
                lb174.Text = "?";
                lb174.BackColor = Color.Aqua;
                lb138.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "45", false) == 0)
            {
                lb176.Text = "?";
                lb176.BackColor = Color.Aqua;
                lb174.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "47", false) == 0)
            {
                lb158.Text = "?";
                lb158.BackColor = Color.Aqua;
                lb176.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "49", false) == 0)
            {
                lb168.Text = "?";
                lb168.BackColor = Color.Aqua;
                lb158.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "51", false) == 0)
            {
                lb177.Text = "?";
                lb177.BackColor = Color.Aqua;
                lb168.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "53", false) == 0)
            {
                lb188.Text = "?";
                lb188.BackColor = Color.Aqua;
                lb177.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "55", false) == 0)
            {
                lb179.Text = "?";
                lb179.BackColor = Color.Aqua;
                lb188.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "57", false) == 0)
            {
                lb165.Text = "?";
                lb165.BackColor = Color.Aqua;
                lb179.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "59", false) == 0)
            {
                lb186.Text = "?";
                lb186.BackColor = Color.Aqua;
                lb165.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "61", false) == 0)
            {
                lb147.Text = "?";
                lb147.BackColor = Color.Aqua;
                lb186.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "63", false) == 0)
            {
                lb185.Text = "?";
                lb185.BackColor = Color.Aqua;
                lb147.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "65", false) == 0)
            {
                lb149.Text = "?";
                lb149.BackColor = Color.Aqua;
                lb185.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "67", false) == 0)
            {
                lb166.Text = "?";
                lb166.BackColor = Color.Aqua;
                lb149.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "69", false) == 0)
            {
                lb157.Text = "?";
                lb157.BackColor = Color.Aqua;
                lb166.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "71", false) == 0)
            {
                // lb184 is also marked by lbTel1 at 57. The next step of this chain, at 73, blanks
                // it whichever chain wrote it.
                lb184.Text = "?";
                lb184.BackColor = Color.Aqua;
                lb157.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "73", false) == 0)
            {
                lb159.Text = "?";
                lb159.BackColor = Color.Aqua;
                lb184.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "75", false) == 0)
            {
                lb187.Text = "?";
                lb187.BackColor = Color.Aqua;
                lb159.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "77", false) == 0)
            {
                lb169.Text = "?";
                lb169.BackColor = Color.Aqua;
                lb187.Text = "";
            }
            else if (Operators.CompareString(lbTel3.Text, "79", false) == 0)
            {
                // Last step of this chain; lb139 is also marked by lbTel1 at 59. Value 81 reaches
                // only the evaluation blocks below.
                lb139.Text = "?";
                lb139.BackColor = Color.Aqua;
                lb169.Text = "";
            }

            // Advances lbTel2 by one per tick, but only while zon is visible; otherwise the value
            // stays put. The else-if chain matters: each branch writes the next value, so separate
            // ifs would match the new value in the next test and run the counter from 1 to 41 in
            // one tick. At 40 the counter simply becomes 41, which triggers the evaluation below.
            // Values outside 1 to 40 match nothing. == binds tighter than &, so each test is (text
            // equal) and (zon shown).
            if ((Operators.CompareString(lbTel2.Text, "1", false) == 0) & zon.Visible == true)
            {
                // Example: lbTel2 "1" with zon shown becomes "2", and Som1 and Som2 get "2" and
                // "0". The next two steps write the same pair, so each pair is held for a whole
                // group of steps.
                lbTel2.Text = "2";
                Som1.Text = "2";
                Som2.Text = "0";
            }
            else if ((Operators.CompareString(lbTel2.Text, "2", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "3";
                Som1.Text = "2";
                Som2.Text = "0";
            }
            else if ((Operators.CompareString(lbTel2.Text, "3", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "4";
                Som1.Text = "2";
                Som2.Text = "0";
            }
            else if ((Operators.CompareString(lbTel2.Text, "4", false) == 0) & zon.Visible == true)
            {
                // Step 4 to 5 starts a new group. The pair changes to "4" and "0", lb20, lb92,
                // lb44 and lb35 are blanked, and the Panel1b panels are hidden. The same boundary
                // comes at 8, 12, 16, 20, 24 and 28. After that the groups have three steps, with
                // boundaries at 31, 34 and 37.
                lbTel2.Text = "5";
                Som1.Text = "4";
                Som2.Text = "0";
                lb20.Text = "";
                lb92.Text = "";
                lb44.Text = "";
                lb35.Text = "";
                Panel1b1.Visible = false;
                Panel1b2.Visible = false;
                Panel1b3.Visible = false;
                Panel1b4.Visible = false;
            }
            else if ((Operators.CompareString(lbTel2.Text, "5", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "6";
                Som1.Text = "4";
                Som2.Text = "0";
            }
            else if ((Operators.CompareString(lbTel2.Text, "6", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "7";
                Som1.Text = "4";
                Som2.Text = "0";
            }
            else if ((Operators.CompareString(lbTel2.Text, "7", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "8";
                Som1.Text = "4";
                Som2.Text = "0";
            }
            else if ((Operators.CompareString(lbTel2.Text, "8", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "9";
                // At the step from 8 to 9, the pair becomes "1" and "0", and lb40, lb94, lb48 and
                // lb75 are blanked together with the panels.
                Som1.Text = "1";
                Som2.Text = "0";
                lb40.Text = "";
                lb94.Text = "";
                lb48.Text = "";
                lb75.Text = "";
                Panel1b1.Visible = false;
                Panel1b2.Visible = false;
                Panel1b3.Visible = false;
                Panel1b4.Visible = false;
            }
            else if ((Operators.CompareString(lbTel2.Text, "9", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "10";
                Som1.Text = "1";
                Som2.Text = "0";
            }
            else if ((Operators.CompareString(lbTel2.Text, "10", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "11";
                Som1.Text = "1";
                Som2.Text = "0";
            }
            else if ((Operators.CompareString(lbTel2.Text, "11", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "12";
                Som1.Text = "1";
                Som2.Text = "0";
            }
            else if ((Operators.CompareString(lbTel2.Text, "12", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "13";
                Som1.Text = "3";
                Som2.Text = "0";
                lb10.Text = "";
                lb91.Text = "";
                lb42.Text = "";
                lb15.Text = "";
                Panel1b1.Visible = false;
                Panel1b2.Visible = false;
                Panel1b3.Visible = false;
                Panel1b4.Visible = false;
            }
            else if ((Operators.CompareString(lbTel2.Text, "13", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "14";
                Som1.Text = "3";
                Som2.Text = "0";
            }
            else if ((Operators.CompareString(lbTel2.Text, "14", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "15";
                Som1.Text = "3";
                Som2.Text = "0";
            }
            else if ((Operators.CompareString(lbTel2.Text, "15", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "16";
                Som1.Text = "3";
                Som2.Text = "0";
            }
            else if ((Operators.CompareString(lbTel2.Text, "16", false) == 0) & zon.Visible == true)
            {
                // From here the pair fills both fields: "1" and "2" for values 17 to 20, then "2"
                // and "4" for 21 to 24, and so on.
                lbTel2.Text = "17";
                Som1.Text = "1";
                Som2.Text = "2";
                lb30.Text = "";
                lb93.Text = "";
                lb46.Text = "";
                lb55.Text = "";
                Panel1b1.Visible = false;
                Panel1b2.Visible = false;
                Panel1b3.Visible = false;
                Panel1b4.Visible = false;
            }
            else if ((Operators.CompareString(lbTel2.Text, "17", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "18";
                Som1.Text = "1";
                Som2.Text = "2";
            }
            else if ((Operators.CompareString(lbTel2.Text, "18", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "19";
                Som1.Text = "1";
                Som2.Text = "2";
            }
            else if ((Operators.CompareString(lbTel2.Text, "19", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "20";
                Som1.Text = "1";
                Som2.Text = "2";
            }
            else if ((Operators.CompareString(lbTel2.Text, "20", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "21";
                Som1.Text = "2";
                Som2.Text = "4";
                lb16.Text = "";
                lb52.Text = "";
                lb24.Text = "";
                lb33.Text = "";
                Panel1b1.Visible = false;
                Panel1b2.Visible = false;
                Panel1b3.Visible = false;
                Panel1b4.Visible = false;
            }
            else if ((Operators.CompareString(lbTel2.Text, "21", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "22";
                Som1.Text = "2";
                Som2.Text = "4";
            }
            else if ((Operators.CompareString(lbTel2.Text, "22", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "23";
                Som1.Text = "2";
                Som2.Text = "4";
            }
            else if ((Operators.CompareString(lbTel2.Text, "23", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "24";
                Som1.Text = "2";
                Som2.Text = "4";
            }
            else if ((Operators.CompareString(lbTel2.Text, "24", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "25";
                Som1.Text = "1";
                Som2.Text = "8";
                lb54.Text = "";
                lb36.Text = "";
                lb73.Text = "";
                lb28.Text = "";
                Panel1b1.Visible = false;
                Panel1b2.Visible = false;
                Panel1b3.Visible = false;
                Panel1b4.Visible = false;
            }
            else if ((Operators.CompareString(lbTel2.Text, "25", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "26";
                Som1.Text = "1";
                Som2.Text = "8";
            }
            else if ((Operators.CompareString(lbTel2.Text, "26", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "27";
                Som1.Text = "1";
                Som2.Text = "8";
            }
            else if ((Operators.CompareString(lbTel2.Text, "27", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "28";
                Som1.Text = "1";
                Som2.Text = "8";
            }
            else if ((Operators.CompareString(lbTel2.Text, "28", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "29";
                Som1.Text = "3";
                Som2.Text = "6";
                lb19.Text = "";
                lb82.Text = "";
                lb26.Text = "";
                lb53.Text = "";
                Panel1b1.Visible = false;
                Panel1b2.Visible = false;
                Panel1b3.Visible = false;
                Panel1b4.Visible = false;
            }
            else if ((Operators.CompareString(lbTel2.Text, "29", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "30";
                Som1.Text = "3";
                Som2.Text = "6";
            }
            else if ((Operators.CompareString(lbTel2.Text, "30", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "31";
                Som1.Text = "3";
                Som2.Text = "6";
            }
            else if ((Operators.CompareString(lbTel2.Text, "31", false) == 0) & zon.Visible == true)
            {
                // From 31 on, each boundary blanks three labels instead of four, to match the
                // three-step groups.
                lbTel2.Text = "32";
                Som1.Text = "1";
                Som2.Text = "6";
                lb84.Text = "";
                lb39.Text = "";
                lb56.Text = "";
                Panel1b1.Visible = false;
                Panel1b2.Visible = false;
                Panel1b3.Visible = false;
                Panel1b4.Visible = false;
            }
            else if ((Operators.CompareString(lbTel2.Text, "32", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "33";
                Som1.Text = "1";
                Som2.Text = "6";
            }
            else if ((Operators.CompareString(lbTel2.Text, "33", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "34";
                Som1.Text = "1";
                Som2.Text = "6";
            }
            else if ((Operators.CompareString(lbTel2.Text, "34", false) == 0) & zon.Visible == true)
            {
                // For values 35 to 40, Som1 is set to an empty string and only Som2 carries a
                // digit.
                lbTel2.Text = "35";
                Som1.Text = "";
                Som2.Text = "9";
                lb18.Text = "";
                lb72.Text = "";
                lb34.Text = "";
                Panel1b1.Visible = false;
                Panel1b2.Visible = false;
                Panel1b3.Visible = false;
                Panel1b4.Visible = false;
            }
            else if ((Operators.CompareString(lbTel2.Text, "35", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "36";
                Som1.Text = "";
                Som2.Text = "9";
            }
            else if ((Operators.CompareString(lbTel2.Text, "36", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "37";
                Som1.Text = "";
                Som2.Text = "9";
            }
            else if ((Operators.CompareString(lbTel2.Text, "37", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "38";
                Som1.Text = "";
                Som2.Text = "4";
                lb9.Text = "";
                lb81.Text = "";
                lb23.Text = "";
                Panel1b1.Visible = false;
                Panel1b2.Visible = false;
                Panel1b3.Visible = false;
                Panel1b4.Visible = false;
            }
            else if ((Operators.CompareString(lbTel2.Text, "38", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "39";
                Som1.Text = "";
                Som2.Text = "4";
            }
            else if ((Operators.CompareString(lbTel2.Text, "39", false) == 0) & zon.Visible == true)
            {
                lbTel2.Text = "40";
                Som1.Text = "";
                Som2.Text = "4";
            }
            else if ((Operators.CompareString(lbTel2.Text, "40", false) == 0) & zon.Visible == true)
                lbTel2.Text = "41";

            // Advances lbTel4 the same way as lbTel2: one step per tick, only while zon is
            // visible, with the else-if chain preventing a cascade. The pair changes on almost
            // every step up to 9. Values 10 to 12 share one pair, and from 13 on the values come
            // in pairs, each new pair blanking two labels. Both counters are tested on every tick,
            // so if both hold values from 1 to 40 while zon is visible, both advance.
            if ((Operators.CompareString(lbTel4.Text, "1", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "2";
                Som1.Text = "2";
                Som2.Text = "5";
            }
            else if ((Operators.CompareString(lbTel4.Text, "2", false) == 0) & zon.Visible == true)
            {
                // Example: lbTel4 "2" with zon shown becomes "3", with Som1 "8" and Som2 "1". On
                // the next such tick it becomes "4", with Som1 empty, Som2 "4" and the raady hint
                // shown.
                lbTel4.Text = "3";
                Som1.Text = "8";
                Som2.Text = "1";
            }
            else if ((Operators.CompareString(lbTel4.Text, "3", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "4";
                Som1.Text = "";
                Som2.Text = "4";
                // raady is made visible with the same fixed text at values 4, 6 and 9. This method
                // never hides raady again; the zon block at the end hides only raadx and raad1.
                raady.Visible = true;
                raady.Text = "Deler en quotiënt moeten gelijk zijn.";
            }
            else if ((Operators.CompareString(lbTel4.Text, "4", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "5";
                Som1.Text = "6";
                Som2.Text = "4";
            }
            else if ((Operators.CompareString(lbTel4.Text, "5", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "6";
                Som1.Text = "1";
                Som2.Text = "6";
                // Step 5 to 6 blanks five labels at once (lb1, lb45, lb89, lb12 and lb78) as well
                // as setting the new pair and showing the hint.
                lb1.Text = "";
                lb45.Text = "";
                lb89.Text = "";
                lb12.Text = "";
                lb78.Text = "";
                raady.Visible = true;
                raady.Text = "Deler en quotiënt moeten gelijk zijn.";
            }
            else if ((Operators.CompareString(lbTel4.Text, "6", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "7";
                Som1.Text = "";
                Som2.Text = "";
                // Step 6 to 7 is the only lbTel4 step that uses the Hon fields. Panel1a1 is
                // swapped for Panel1a2, Hon1 to Hon3 get "1", "0" and "0", and both Som fields are
                // emptied.
                Panel1a1.Visible = false;
                Panel1a2.Visible = true;
                Hon1.Text = "1";
                Hon2.Text = "0";
                Hon3.Text = "0";
            }
            else if ((Operators.CompareString(lbTel4.Text, "7", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "8";
                Hon1.Text = "";
                Hon2.Text = "";
                Hon3.Text = "";
                // The next step undoes that swap. The Hon fields are emptied, Panel1a1 is shown
                // again, and the pair resumes with "4" and "9".
                Panel1a1.Visible = true;
                Panel1a2.Visible = false;
                Som1.Text = "4";
                Som2.Text = "9";
            }
            else if ((Operators.CompareString(lbTel4.Text, "8", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "9";
                Som1.Text = "";
                Som2.Text = "9";
                raady.Visible = true;
                raady.Text = "Deler en quotiënt moeten gelijk zijn.";
            }
            else if ((Operators.CompareString(lbTel4.Text, "9", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "10";
                Som1.Text = "3";
                Som2.Text = "6";
            }
            else if ((Operators.CompareString(lbTel4.Text, "10", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "11";
                Som1.Text = "3";
                Som2.Text = "6";
            }
            else if ((Operators.CompareString(lbTel4.Text, "11", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "12";
                Som1.Text = "3";
                Som2.Text = "6";
            }
            else if ((Operators.CompareString(lbTel4.Text, "12", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "13";
                Som1.Text = "1";
                Som2.Text = "4";
                // Step 12 to 13 blanks seven labels in one go. Unlike the lbTel2 chain, no lbTel4
                // branch hides the Panel1b panels.
                lb34.Text = "";
                lb100.Text = "";
                lb67.Text = "";
                lb23.Text = "";
                lb56.Text = "";
                lb39.Text = "";
                lb84.Text = "";
            }
            else if ((Operators.CompareString(lbTel4.Text, "13", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "14";
                Som1.Text = "1";
                Som2.Text = "4";
            }
            else if ((Operators.CompareString(lbTel4.Text, "14", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "15";
                Som1.Text = "2";
                Som2.Text = "1";
                // From here, each new pair of steps blanks two labels (here lb17 and lb62) and
                // writes a new pair that the following step repeats.
                lb17.Text = "";
                lb62.Text = "";
            }
            else if ((Operators.CompareString(lbTel4.Text, "15", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "16";
                Som1.Text = "2";
                Som2.Text = "1";
            }
            else if ((Operators.CompareString(lbTel4.Text, "16", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "17";
                Som1.Text = "2";
                Som2.Text = "8";
                lb27.Text = "";
                lb63.Text = "";
            }
            else if ((Operators.CompareString(lbTel4.Text, "17", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "18";
                Som1.Text = "2";
                Som2.Text = "8";
            }
            else if ((Operators.CompareString(lbTel4.Text, "18", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "19";
                Som1.Text = "2";
                Som2.Text = "7";
                lb37.Text = "";
                lb64.Text = "";
            }
            else if ((Operators.CompareString(lbTel4.Text, "19", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "20";
                Som1.Text = "2";
                Som2.Text = "7";
            }
            else if ((Operators.CompareString(lbTel4.Text, "20", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "21";
                Som1.Text = "1";
                Som2.Text = "5";
                lb29.Text = "";
                lb83.Text = "";
            }
            else if ((Operators.CompareString(lbTel4.Text, "21", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "22";
                Som1.Text = "1";
                Som2.Text = "5";
            }
            else if ((Operators.CompareString(lbTel4.Text, "22", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "23";
                Som1.Text = "3";
                Som2.Text = "2";
                lb25.Text = "";
                lb43.Text = "";
            }
            else if ((Operators.CompareString(lbTel4.Text, "23", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "24";
                Som1.Text = "3";
                Som2.Text = "2";
            }
            else if ((Operators.CompareString(lbTel4.Text, "24", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "25";
                Som1.Text = "4";
                Som2.Text = "8";
                lb38.Text = "";
                lb74.Text = "";
            }
            else if ((Operators.CompareString(lbTel4.Text, "25", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "26";
                Som1.Text = "4";
                Som2.Text = "8";
            }
            else if ((Operators.CompareString(lbTel4.Text, "26", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "27";
                Som1.Text = "5";
                Som2.Text = "6";
                lb58.Text = "";
                lb76.Text = "";
            }
            else if ((Operators.CompareString(lbTel4.Text, "27", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "28";
                Som1.Text = "5";
                Som2.Text = "6";
            }
            else if ((Operators.CompareString(lbTel4.Text, "28", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "29";
                Som1.Text = "7";
                Som2.Text = "2";
                lb68.Text = "";
                lb77.Text = "";
            }
            else if ((Operators.CompareString(lbTel4.Text, "29", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "30";
                Som1.Text = "7";
                Som2.Text = "2";
            }
            else if ((Operators.CompareString(lbTel4.Text, "30", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "31";
                Som1.Text = "3";
                Som2.Text = "5";
                lb79.Text = "";
                lb88.Text = "";
            }
            else if ((Operators.CompareString(lbTel4.Text, "31", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "32";
                Som1.Text = "3";
                Som2.Text = "5";
            }
            else if ((Operators.CompareString(lbTel4.Text, "32", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "33";
                Som1.Text = "4";
                Som2.Text = "5";
                lb47.Text = "";
                lb65.Text = "";
            }
            else if ((Operators.CompareString(lbTel4.Text, "33", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "34";
                Som1.Text = "4";
                Som2.Text = "5";
            }
            else if ((Operators.CompareString(lbTel4.Text, "34", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "35";
                Som1.Text = "4";
                // Example: lbTel4 "34" with zon shown becomes "35", the pair becomes "4" and "2",
                // and lb49 and lb85 are blanked. The following tick moves it to "36" and only
                // repeats the pair.
                Som2.Text = "2";
                lb49.Text = "";
                lb85.Text = "";
            }
            else if ((Operators.CompareString(lbTel4.Text, "35", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "36";
                Som1.Text = "4";
                Som2.Text = "2";
            }
            else if ((Operators.CompareString(lbTel4.Text, "36", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "37";
                Som1.Text = "5";
                Som2.Text = "4";
                lb57.Text = "";
                lb66.Text = "";
            }
            else if ((Operators.CompareString(lbTel4.Text, "37", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "38";
                Som1.Text = "5";
                Som2.Text = "4";
            }
            else if ((Operators.CompareString(lbTel4.Text, "38", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "39";
                Som1.Text = "6";
                Som2.Text = "3";
                lb59.Text = "";
                lb86.Text = "";
            }
            else if ((Operators.CompareString(lbTel4.Text, "39", false) == 0) & zon.Visible == true)
            {
                lbTel4.Text = "40";
                Som1.Text = "6";
                Som2.Text = "3";
            }
            else if ((Operators.CompareString(lbTel4.Text, "40", false) == 0) & zon.Visible == true)
            {
                // Final step: the counter reaches 41 and both Som fields and the last two labels
                // are blanked. The evaluation blocks below react in this same tick because they
                // run after this chain.
                lbTel4.Text = "41";
                Som1.Text = "";
                Som2.Text = "";
                lb69.Text = "";
                lb87.Text = "";
            }

            // Hiding zon has to come after both advancing chains, because they test zon.Visible;
            // hiding it earlier would stop every advance. Hiding it here means one showing of zon
            // moves lbTel2 and lbTel4 by at most one step, until other code shows it again.
            if (zon.Visible == true)
            {
                zon.Visible = false;
                raadx.Visible = false;
                raad1.Visible = false;
            }

            // Fail branch: a counter holds its end value (81 for lbTel1 and lbTel3, 41 for lbTel2
            // and lbTel4), Totaal converts to 40 and op is 44 or more. & binds tighter than |,
            // giving four and-groups joined by or. No operator short-circuits, so Totaal is
            // converted four times and must always be numeric, even before any counter finishes.
            // Example: lbTel2 "41", Totaal 40, op 44 gives "-".
            if (Operators.CompareString(lbTel1.Text, "81", false) == 0 & Conversions.ToDouble(Module_1.Totaal) == 40 & Module_1.op >= 44 | Operators.CompareString(lbTel2.Text, "41", false) == 0 & Conversions.ToDouble(Module_1.Totaal) == 40 & Module_1.op >= 44 | Operators.CompareString(lbTel3.Text, "81", false) == 0 & Conversions.ToDouble(Module_1.Totaal) == 40 & Module_1.op >= 44 | Operators.CompareString(lbTel4.Text, "41", false) == 0 & Conversions.ToDouble(Module_1.Totaal) == 40 & Module_1.op >= 44)
            {
                voldoende.Text = "-";
                // tempo and tijd are set to "0" here. tijd is later converted with
                // Conversions.ToInteger for the stored record, so that conversion always sees "0".
                tempo.Text = "0";
                tijd.Text = "0";
                evaluatiepanel.Visible = true;
                // Assigns a fixed local sound file path to audio.URL. The fail branch and the pass
                // branch use different files.
                audio.URL = "C:\\Cyrono-cd\\Geluiden\\Media\\logoff.wav";
            }
            else if (Operators.CompareString(lbTel1.Text, "81", false) == 0 | Operators.CompareString(lbTel2.Text, "41", false) == 0 | Operators.CompareString(lbTel3.Text, "81", false) == 0 | Operators.CompareString(lbTel4.Text, "41", false) == 0)
            {
                // Pass branch: any finished counter not caught by the fail test. This includes
                // runs where Totaal is not 40; with lbTel1 "81", Totaal 39 and op 50 the mark is
                // still "+". One of these two branches fires whenever any end value is present, so
                // voldoende, tempo and tijd are always freshly set before the record below is
                // written.
                voldoende.Text = "+";
                tempo.Text = "0";
                tijd.Text = "0";
                evaluatiepanel.Visible = true;
                audio.URL = "C:\\Cyrono-cd\\Geluiden\\Media\\Clap.wav";
            }

            // Stores a result through Module_1.resultaat_invoegen. It passes a fixed exercise
            // description, tbFam and tbNaam, Module_1.Goed and Module_1.Fout, the mark, tijd as an
            // integer and tempo. The else-if order gives lbTel1 priority, then lbTel2, lbTel3 and
            // lbTel4, so at most one record is written per tick. A record is written on every tick
            // in which a counter holds its end value.
            if (Operators.CompareString(lbTel1.Text, "81", false) == 0)
                Module_1.resultaat_invoegen("1-DEELTALLENVELD-2 -- gelijke deeltallen vormen zoals 20:10=2, 20:2=10, 20:4=5, 20:5=4", tbFam.Text, tbNaam.Text, Module_1.Goed, Module_1.Fout, voldoende.Text, Conversions.ToInteger(tijd.Text), tempo.Text);
            else if (Operators.CompareString(lbTel2.Text, "41", false) == 0)
                Module_1.resultaat_invoegen("2-DEELTALLENVELD-2 -- klikken op deeltallen zoals bij 20:10=2, 20:2=10, 20:4=5, 20:5=4", tbFam.Text, tbNaam.Text, Module_1.Goed, Module_1.Fout, voldoende.Text, Conversions.ToInteger(tijd.Text), tempo.Text);
            else if (Operators.CompareString(lbTel3.Text, "81", false) == 0)
                Module_1.resultaat_invoegen("3-DEELTALLENVELD-2 -- moeilijke deeltallen vormen zoals bij 49:7=7, 81:9=9, 56:7=8, 56:8=7", tbFam.Text, tbNaam.Text, Module_1.Goed, Module_1.Fout, voldoende.Text, Conversions.ToInteger(tijd.Text), tempo.Text);
            else if (Operators.CompareString(lbTel4.Text, "41", false) == 0)
                Module_1.resultaat_invoegen("4-DEELTALLENVELD-2 -- klikken op deeltallen zoals bij 49:7=7, 81:9=9, 56:7=8, 56:8=7", tbFam.Text, tbNaam.Text, Module_1.Goed, Module_1.Fout, voldoende.Text, Conversions.ToInteger(tijd.Text), tempo.Text);

            // Picks the picture and sets lbEv1 and lbEv3. Each branch needs a finished counter and
            // Totaal equal to 40, and op then chooses the outcome: 40 or 41 show picBlij, 42 or 43
            // show picFier, and 44 or more show picSip with a text to redo the same menu number.
            // If Totaal is not 40, or op is below 40, no branch matches. The evaluation panel then
            // shows without this method setting any picture or these texts.
            if (Operators.CompareString(lbTel1.Text, "81", false) == 0 & Conversions.ToDouble(Module_1.Totaal) == 40 & Module_1.op == 40)
            {
                // In this branch op is 40, and its text reports no mistakes; the branch for 41
                // reports one. So op minus 40 equals the mistake count the messages state. lbEv3
                // names the next menu number, 2 after exercise 1.
                picBlij.Visible = true;
                lbEv1.Text = "Alles   juist ! Bravo,";
                lbEv3.Text = "Kies nu in het menu  nummer 2.";
            }
            else if (Operators.CompareString(lbTel1.Text, "81", false) == 0 & Conversions.ToDouble(Module_1.Totaal) == 40 & Module_1.op == 41)
            {
                picBlij.Visible = true;
                lbEv1.Text = "Maar één fout ! Flink zo,";
                lbEv3.Text = "Kies nu in het menu  nummer 2.";
            }
            else if (Operators.CompareString(lbTel1.Text, "81", false) == 0 & Conversions.ToDouble(Module_1.Totaal) == 40 & Module_1.op == 42)
            {
                // With op at 42 or 43, picFier appears with a message for two or three mistakes,
                // still pointing on to the next menu number.
                picFier.Visible = true;
                lbEv1.Text = "Twee fouten ! Toch goed gewerkt,";
                lbEv3.Text = "Kies nu in het menu  nummer 2.";
            }
            else if (Operators.CompareString(lbTel1.Text, "81", false) == 0 & Conversions.ToDouble(Module_1.Totaal) == 40 & Module_1.op == 43)
            {
                picFier.Visible = true;
                lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,";
                lbEv3.Text = "Kies nu in het menu  nummer 2.";
            }
            else if (Operators.CompareString(lbTel1.Text, "81", false) == 0 & Conversions.ToDouble(Module_1.Totaal) == 40 & Module_1.op >= 44)
            {
                // With op at 44 or more, the branch matches the "-" mark set above, and lbEv3 asks
                // to choose number 1 again instead of moving on.
                picSip.Visible = true;
                lbEv1.Text = "Te veel fouten ! Goed nadenken,";
                lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1.";
            }
            else if (Operators.CompareString(lbTel2.Text, "41", false) == 0 & Conversions.ToDouble(Module_1.Totaal) == 40 & Module_1.op == 40)
            {
                picBlij.Visible = true;
                lbEv1.Text = "Alles   juist ! Bravo,";
                // For lbTel2 the onward menu number is 3 and the redo number is 2. For lbTel3 they
                // are 4 and 3.
                lbEv3.Text = "Kies nu in het menu  nummer 3.";
            }
            else if (Operators.CompareString(lbTel2.Text, "41", false) == 0 & Conversions.ToDouble(Module_1.Totaal) == 40 & Module_1.op == 41)
            {
                picBlij.Visible = true;
                lbEv1.Text = "Maar één fout ! Flink zo,";
                lbEv3.Text = "Kies nu in het menu  nummer 3.";
            }
            else if (Operators.CompareString(lbTel2.Text, "41", false) == 0 & Conversions.ToDouble(Module_1.Totaal) == 40 & Module_1.op == 42)
            {
                picFier.Visible = true;
                lbEv1.Text = "Twee fouten ! Toch goed gewerkt,";
                lbEv3.Text = "Kies nu in het menu  nummer 3.";
            }
            else if (Operators.CompareString(lbTel2.Text, "41", false) == 0 & Conversions.ToDouble(Module_1.Totaal) == 40 & Module_1.op == 43)
            {
                picFier.Visible = true;
                lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,";
                lbEv3.Text = "Kies nu in het menu  nummer 3.";
            }
            else if (Operators.CompareString(lbTel2.Text, "41", false) == 0 & Conversions.ToDouble(Module_1.Totaal) == 40 & Module_1.op >= 44)
            {
                picSip.Visible = true;
                lbEv1.Text = "Te veel fouten ! Goed nadenken,";
                lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2.";
            }
            else if (Operators.CompareString(lbTel3.Text, "81", false) == 0 & Conversions.ToDouble(Module_1.Totaal) == 40 & Module_1.op == 40)
            {
                picBlij.Visible = true;
                lbEv1.Text = "Alles   juist ! Bravo,";
                lbEv3.Text = "Kies nu in het menu  nummer 4.";
            }
            else if (Operators.CompareString(lbTel3.Text, "81", false) == 0 & Conversions.ToDouble(Module_1.Totaal) == 40 & Module_1.op == 41)
            {
                picBlij.Visible = true;
                lbEv1.Text = "Maar één fout ! Flink zo,";
                lbEv3.Text = "Kies nu in het menu  nummer 4.";
            }
            else if (Operators.CompareString(lbTel3.Text, "81", false) == 0 & Conversions.ToDouble(Module_1.Totaal) == 40 & Module_1.op == 42)
            {
                picFier.Visible = true;
                lbEv1.Text = "Twee fouten ! Toch goed gewerkt,";
                lbEv3.Text = "Kies nu in het menu  nummer 4.";
            }
            else if (Operators.CompareString(lbTel3.Text, "81", false) == 0 & Conversions.ToDouble(Module_1.Totaal) == 40 & Module_1.op == 43)
            {
                picFier.Visible = true;
                lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,";
                lbEv3.Text = "Kies nu in het menu  nummer 4.";
            }
            else if (Operators.CompareString(lbTel3.Text, "81", false) == 0 & Conversions.ToDouble(Module_1.Totaal) == 40 & Module_1.op >= 44)
            {
                picSip.Visible = true;
                lbEv1.Text = "Te veel fouten ! Goed nadenken,";
                lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3.";
            }
            else if (Operators.CompareString(lbTel4.Text, "41", false) == 0 & Conversions.ToDouble(Module_1.Totaal) == 40 & Module_1.op == 40)
            {
                // lbTel4 is the last exercise. Good runs get a text saying the user may stop
                // instead of a next menu number, while op of 44 or more still asks to redo number
                // 4.
                picBlij.Visible = true;
                lbEv1.Text = "Alles   juist ! Bravo,";
                lbEv3.Text = "Je mag stoppen.";
            }
            else if (Operators.CompareString(lbTel4.Text, "41", false) == 0 & Conversions.ToDouble(Module_1.Totaal) == 40 & Module_1.op == 41)
            {
                picBlij.Visible = true;
                lbEv1.Text = "Maar één fout ! Flink zo,";
                lbEv3.Text = "Je mag stoppen.";
            }
            else if (Operators.CompareString(lbTel4.Text, "41", false) == 0 & Conversions.ToDouble(Module_1.Totaal) == 40 & Module_1.op == 42)
            {
                picFier.Visible = true;
                lbEv1.Text = "Twee fouten ! Toch goed gewerkt,";
                lbEv3.Text = "Je mag stoppen.";
            }
            else if (Operators.CompareString(lbTel4.Text, "41", false) == 0 & Conversions.ToDouble(Module_1.Totaal) == 40 & Module_1.op == 43)
            {
                picFier.Visible = true;
                lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,";
                lbEv3.Text = "Je mag stoppen.";
            }
            else if (Operators.CompareString(lbTel4.Text, "41", false) == 0 & Conversions.ToDouble(Module_1.Totaal) == 40 & Module_1.op >= 44)
            {
                picSip.Visible = true;
                lbEv1.Text = "Te veel fouten ! Goed nadenken,";
                lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4.";
            }
        }
}
}
