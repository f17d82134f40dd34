/*
 * Updates the counting-exercise form once an answer has been handled. It runs through seven
 * independent if/else-if chains in a fixed order: it picks the next on-screen cue, hides the
 * answer feedback, highlights and focuses the next input box, and detects a finished exercise. For
 * a finished exercise it sets a pass mark, logs the result and shows the evaluation. Every
 * decision reads the counter labels lbTel1 to lbTel8 and the shared values Module_1.Goed, Totaal,
 * op and Fout. Exercises 1 to 3 end when their counter shows "81", and exercises 4 to 8 end at
 * "51". The order matters: the cue chain must read goed2.Visible before the feedback chain can
 * hide it, and the pass/fail chain must set tijd.Text before the logging chain converts it.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace Honderdreeks;

public partial class honderdreeks
{
    /// <summary>
    /// Tick handler that never uses sender or e; every choice comes from control state and
    /// Module_1. Each chain below fires at most one branch per tick, but several chains can act in
    /// the same tick. For example, a finished exercise can hide feedback, show the panel, log and
    /// grade all in one run.
    /// </summary>
    private void Timer1500_Tick(object sender, EventArgs e)
    {
        // Disabling first makes the timer one-shot: the handler runs once each time the timer is
        // enabled again, instead of repeating these checks on every interval.
        Timer1500.Enabled = false;
        if ((Module_1.Goed == 10) & goed2.Visible & (Operators.CompareString(lbTel1.Text, "0", TextCompare: false) != 0))
        {
            // In every branch lb5 turns blue and one other label turns red, and raad0 asks the
            // pupil, named from tbNaam, to click the yellow box with the red number. Titel gives
            // the new counting direction and step. Nothing here restores the colour of a label
            // that an earlier tick turned red.
            lb5.ForeColor = Color.Blue;
            lb17.ForeColor = Color.Red;
            raad0.Text = "Klik op het gele vakje met het rode getal, " + tbNaam.Text + " !";
            Titel.Text = "Tel stijgend per 10.";
        }
        else if ((Module_1.Goed == 30) & goed2.Visible & (Operators.CompareString(lbTel1.Text, "0", TextCompare: false) != 0))
        {
            // Goed 30 with lbTel1 keeps the red target on lb17, the same as Goed 10; only the
            // title changes from steps of 10 to steps of 1.
            lb5.ForeColor = Color.Blue;
            lb17.ForeColor = Color.Red;
            raad0.Text = "Klik op het gele vakje met het rode getal, " + tbNaam.Text + " !";
            Titel.Text = "Tel  stijgend  per  1.";
        }
        else if ((Module_1.Goed == 50) & goed2.Visible & (Operators.CompareString(lbTel1.Text, "0", TextCompare: false) != 0))
        {
            // Example: Goed = 50 and lbTel1 = "12". The first two branches fail on Goed and this
            // one matches, so lb15 becomes the red target and the title asks for counting up by 1.
            lb5.ForeColor = Color.Blue;
            lb15.ForeColor = Color.Red;
            raad0.Text = "Klik op het gele vakje met het rode getal, " + tbNaam.Text + " !";
            Titel.Text = "Tel  stijgend  per  1.";
        }
        else if ((Module_1.Goed == 70) & goed2.Visible & (Operators.CompareString(lbTel1.Text, "0", TextCompare: false) != 0))
        {
            // Goed 70 with lbTel1 moves the red target to lb2 and returns the title to steps of
            // 10.
            lb5.ForeColor = Color.Blue;
            lb2.ForeColor = Color.Red;
            raad0.Text = "Klik op het gele vakje met het rode getal, " + tbNaam.Text + " !";
            Titel.Text = "Tel stijgend per 10.";
        }
        else if ((Module_1.Goed == 10) & goed2.Visible & (Operators.CompareString(lbTel2.Text, "0", TextCompare: false) != 0))
        {
            // The lbTel2 branches are reached only when every lbTel1 branch failed. All their
            // titles ask for counting down, alternating between steps of 10 and 1 as Goed goes 10,
            // 30, 50, 70. Each Goed value has its own red target.
            lb5.ForeColor = Color.Blue;
            lb3.ForeColor = Color.Red;
            raad0.Text = "Klik op het gele vakje met het rode getal, " + tbNaam.Text + " !";
            Titel.Text = "Tel  dalend  per  10.";
        }
        else if ((Module_1.Goed == 30) & goed2.Visible & (Operators.CompareString(lbTel2.Text, "0", TextCompare: false) != 0))
        {
            lb5.ForeColor = Color.Blue;
            lb6.ForeColor = Color.Red;
            raad0.Text = "Klik op het gele vakje met het rode getal, " + tbNaam.Text + " !";
            Titel.Text = "Tel   dalend   per   1.";
        }
        else if ((Module_1.Goed == 50) & goed2.Visible & (Operators.CompareString(lbTel2.Text, "0", TextCompare: false) != 0))
        {
            lb5.ForeColor = Color.Blue;
            lb9.ForeColor = Color.Red;
            raad0.Text = "Klik op het gele vakje met het rode getal, " + tbNaam.Text + " !";
            Titel.Text = "Tel  dalend  per  10.";
        }
        else if ((Module_1.Goed == 70) & goed2.Visible & (Operators.CompareString(lbTel2.Text, "0", TextCompare: false) != 0))
        {
            lb5.ForeColor = Color.Blue;
            lb12.ForeColor = Color.Red;
            raad0.Text = "Klik op het gele vakje met het rode getal, " + tbNaam.Text + " !";
            Titel.Text = "Tel   dalend   per   1.";
        }
        else if ((Module_1.Goed == 10) & goed2.Visible & (Operators.CompareString(lbTel3.Text, "0", TextCompare: false) != 0))
        {
            // The lbTel3 branches mix directions: Goed 10 and 50 give counting-down titles, and 30
            // and 70 give counting-up ones. Goed 10 and 30 both mark lb2 red, so at Goed 30 only
            // the title changes.
            lb5.ForeColor = Color.Blue;
            lb2.ForeColor = Color.Red;
            raad0.Text = "Klik op het gele vakje met het rode getal, " + tbNaam.Text + " !";
            Titel.Text = "Tel  dalend  per  10.";
        }
        else if ((Module_1.Goed == 30) & goed2.Visible & (Operators.CompareString(lbTel3.Text, "0", TextCompare: false) != 0))
        {
            lb5.ForeColor = Color.Blue;
            lb2.ForeColor = Color.Red;
            raad0.Text = "Klik op het gele vakje met het rode getal, " + tbNaam.Text + " !";
            Titel.Text = "Tel  stijgend  per  1.";
        }
        else if ((Module_1.Goed == 50) & goed2.Visible & (Operators.CompareString(lbTel3.Text, "0", TextCompare: false) != 0))
        {
            lb5.ForeColor = Color.Blue;
            lb10.ForeColor = Color.Red;
            raad0.Text = "Klik op het gele vakje met het rode getal, " + tbNaam.Text + " !";
            Titel.Text = "Tel   dalend   per   1.";
        }
        else if ((Module_1.Goed == 70) & goed2.Visible & (Operators.CompareString(lbTel3.Text, "0", TextCompare: false) != 0))
        {
            lb5.ForeColor = Color.Blue;
            lb4.ForeColor = Color.Red;
            raad0.Text = "Klik op het gele vakje met het rode getal, " + tbNaam.Text + " !";
            Titel.Text = "Tel stijgend per 10.";
        }

        if ((goed1.Visible & (Conversions.ToDouble(lbTel1.Text) != 0.0)) | (goed1.Visible & (Conversions.ToDouble(lbTel2.Text) != 0.0)) | (goed1.Visible & (Conversions.ToDouble(lbTel3.Text) != 0.0)))
        {
            // Example: goed1 visible and lbTel2 = "7" gives 7.0 != 0.0. goed1 and raad1 are
            // hidden, and raad0 now asks for the matching yellow box.
            goed1.Visible = false;
            raad1.Visible = false;
            raad0.Text = "Klik op het passende gele vakje, " + tbNaam.Text + " !";
        }
        else if ((goed3.Visible & (Conversions.ToDouble(lbTel1.Text) != 0.0)) | (goed3.Visible & (Conversions.ToDouble(lbTel2.Text) != 0.0)) | (goed3.Visible & (Conversions.ToDouble(lbTel3.Text) != 0.0)))
        {
            // goed3 with an exercise 1 to 3 counter running: raad0 points the pupil to the
            // next-exercise button.
            goed3.Visible = false;
            raad2.Visible = false;
            raad0.Text = "Klik op VOLGENDE OEFENING, " + tbNaam.Text + " !";
        }
        else if ((goed3.Visible & (Conversions.ToDouble(lbTel4.Text) != 0.0)) | (goed3.Visible & (Conversions.ToDouble(lbTel5.Text) != 0.0)) | (goed3.Visible & (Conversions.ToDouble(lbTel6.Text) != 0.0)) | (goed3.Visible & (Conversions.ToDouble(lbTel7.Text) != 0.0)) | (goed3.Visible & (Conversions.ToDouble(lbTel8.Text) != 0.0)))
        {
            // The same hiding applies to exercises 4 to 8 (lbTel4 to lbTel8), but the prompt tells
            // the pupil to hold Alt and press v. These five conversions run only when both earlier
            // conditions are false.
            goed3.Visible = false;
            raad2.Visible = false;
            raad0.Text = "Houd de Alttoets ingedrukt en druk dan op de letter v, " + tbNaam.Text + " !";
        }
        else if (goed1.Visible)
        {
            // Fallback when no tested counter is non-zero. The first visible indicator, checked in
            // the order goed1, goed2, goed3, is hidden and raad0 keeps its text. goed2 is hidden
            // only here, which is why the cue chain above must run first.
            goed1.Visible = false;
            raad1.Visible = false;
        }
        else if (goed2.Visible)
        {
            goed2.Visible = false;
            raad2.Visible = false;
        }
        else if (goed3.Visible)
        {
            goed3.Visible = false;
            raad2.Visible = false;
        }

        // Focus chain for exercises 4 to 8. The counter text picks which input box is tinted
        // PaleGoldenrod and focused. Each list is matched by exact binary string comparison, so
        // "12" matches but "012" or " 12" does not. Values in no list, such as "1", "5", "10" or
        // "51", change neither colours nor focus. For lbTel4 to lbTel6, values ending in 2 or 6
        // pick the first box, 3 or 7 the second, and 4 or 8 the third.
        if ((Operators.CompareString(lbTel4.Text, "2", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "6", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "12", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "16", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "22", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "26", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "32", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "36", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "42", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "46", TextCompare: false) == 0))
        {
            // Example: lbTel4 = "26" matches the first list, so tbE is tinted and focused. No
            // later branch runs, even if lbTel5 to lbTel8 would also match.
            tbE.BackColor = Color.PaleGoldenrod;
            tbE.Focus();
        }
        else if ((Operators.CompareString(lbTel4.Text, "3", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "7", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "13", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "17", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "23", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "27", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "33", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "37", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "43", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "47", TextCompare: false) == 0))
        {
            // lbTel4 ending in 3 or 7, for example "17", selects tbTa.
            tbTa.BackColor = Color.PaleGoldenrod;
            tbTa.Focus();
        }
        else if ((Operators.CompareString(lbTel4.Text, "4", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "8", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "14", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "18", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "24", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "28", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "34", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "38", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "44", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "48", TextCompare: false) == 0))
        {
            // lbTel4 ending in 4 or 8, for example "38", selects tbEa.
            tbEa.BackColor = Color.PaleGoldenrod;
            tbEa.Focus();
        }
        else if ((Operators.CompareString(lbTel5.Text, "2", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "6", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "12", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "16", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "22", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "26", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "32", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "36", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "42", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "46", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "2", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "6", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "12", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "16", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "22", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "26", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "32", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "36", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "42", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "46", TextCompare: false) == 0))
        {
            // lbTel5 and lbTel6 share the som boxes: a match on either counter selects the same
            // box, and these branches run only when lbTel4 matched no list.
            som2.BackColor = Color.PaleGoldenrod;
            som2.Focus();
        }
        else if ((Operators.CompareString(lbTel5.Text, "3", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "7", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "13", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "17", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "23", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "27", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "33", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "37", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "43", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "47", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "3", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "7", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "13", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "17", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "23", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "27", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "33", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "37", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "43", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "47", TextCompare: false) == 0))
        {
            som3.BackColor = Color.PaleGoldenrod;
            som3.Focus();
        }
        else if ((Operators.CompareString(lbTel5.Text, "4", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "8", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "14", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "18", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "24", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "28", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "34", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "38", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "44", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "48", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "4", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "8", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "14", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "18", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "24", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "28", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "34", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "38", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "44", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "48", TextCompare: false) == 0))
        {
            som4.BackColor = Color.PaleGoldenrod;
            som4.Focus();
        }
        else if ((Operators.CompareString(lbTel7.Text, "6", TextCompare: false) == 0) | (Operators.CompareString(lbTel7.Text, "12", TextCompare: false) == 0) | (Operators.CompareString(lbTel7.Text, "16", TextCompare: false) == 0) | (Operators.CompareString(lbTel7.Text, "22", TextCompare: false) == 0) | (Operators.CompareString(lbTel7.Text, "26", TextCompare: false) == 0) | (Operators.CompareString(lbTel7.Text, "32", TextCompare: false) == 0) | (Operators.CompareString(lbTel7.Text, "36", TextCompare: false) == 0) | (Operators.CompareString(lbTel7.Text, "42", TextCompare: false) == 0) | (Operators.CompareString(lbTel7.Text, "46", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "6", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "12", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "16", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "22", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "26", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "32", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "36", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "42", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "46", TextCompare: false) == 0))
        {
            // lbTel7 and lbTel8 share the term boxes, and each branch tints a pair. The x box's
            // Focus call runs second, so it ends up with focus when both controls can take it.
            // Example: lbTel8 = "14", with lbTel4 to lbTel7 matching no list, reaches the last
            // branch; term4 and term4x are tinted and term4x is focused.
            term2.BackColor = Color.PaleGoldenrod;
            term2.Focus();
            term2x.BackColor = Color.PaleGoldenrod;
            term2x.Focus();
        }
        else if ((Operators.CompareString(lbTel7.Text, "2", TextCompare: false) == 0) | (Operators.CompareString(lbTel7.Text, "7", TextCompare: false) == 0) | (Operators.CompareString(lbTel7.Text, "13", TextCompare: false) == 0) | (Operators.CompareString(lbTel7.Text, "17", TextCompare: false) == 0) | (Operators.CompareString(lbTel7.Text, "23", TextCompare: false) == 0) | (Operators.CompareString(lbTel7.Text, "27", TextCompare: false) == 0) | (Operators.CompareString(lbTel7.Text, "33", TextCompare: false) == 0) | (Operators.CompareString(lbTel7.Text, "37", TextCompare: false) == 0) | (Operators.CompareString(lbTel7.Text, "43", TextCompare: false) == 0) | (Operators.CompareString(lbTel7.Text, "47", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "2", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "7", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "13", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "17", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "23", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "27", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "33", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "37", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "43", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "47", TextCompare: false) == 0))
        {
            term3.BackColor = Color.PaleGoldenrod;
            term3.Focus();
            term3x.BackColor = Color.PaleGoldenrod;
            term3x.Focus();
        }
        else if ((Operators.CompareString(lbTel7.Text, "4", TextCompare: false) == 0) | (Operators.CompareString(lbTel7.Text, "8", TextCompare: false) == 0) | (Operators.CompareString(lbTel7.Text, "14", TextCompare: false) == 0) | (Operators.CompareString(lbTel7.Text, "18", TextCompare: false) == 0) | (Operators.CompareString(lbTel7.Text, "24", TextCompare: false) == 0) | (Operators.CompareString(lbTel7.Text, "28", TextCompare: false) == 0) | (Operators.CompareString(lbTel7.Text, "34", TextCompare: false) == 0) | (Operators.CompareString(lbTel7.Text, "38", TextCompare: false) == 0) | (Operators.CompareString(lbTel7.Text, "44", TextCompare: false) == 0) | (Operators.CompareString(lbTel7.Text, "48", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "4", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "8", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "14", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "18", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "24", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "28", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "34", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "38", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "44", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "48", TextCompare: false) == 0))
        {
            term4.BackColor = Color.PaleGoldenrod;
            term4.Focus();
            term4x.BackColor = Color.PaleGoldenrod;
            term4x.Focus();
        }

        // Completion test. A counter at its end value ("81" for exercises 1 to 3, "51" for 4 to 8)
        // hides goed3 and shows the evaluation panel. The pass/fail, logging and grading chains
        // below test the same end values, so changing an end value means changing it in all four
        // places.
        if ((Operators.CompareString(lbTel1.Text, "81", TextCompare: false) == 0) | (Operators.CompareString(lbTel2.Text, "81", TextCompare: false) == 0) | (Operators.CompareString(lbTel3.Text, "81", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "51", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "51", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "51", TextCompare: false) == 0) | (Operators.CompareString(lbTel7.Text, "51", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "51", TextCompare: false) == 0))
        {
            goed3.Visible = false;
            evaluatiepanel.Visible = true;
        }

        // Pass/fail chain. A finished exercise is marked "-" when Totaal is exactly 80 with op at
        // least 84 (exercises 1 to 3), or exactly 40 with op at least 44 (exercises 4 to 8). Any
        // other finished state is marked "+" by the else-if, including one with a different
        // Totaal. Example: lbTel4 = "51", Totaal = 40, op = 43 fails op >= 44 and gets "+"; op =
        // 44 gets "-".
        if (
            (Operators.CompareString(lbTel1.Text, "81", TextCompare: false) == 0 & (Module_1.Totaal == 80.0)
             & (Module_1.op >= 84.0)
            )
            | (Operators.CompareString(lbTel2.Text, "81", TextCompare: false) == 0 & (Module_1.Totaal == 80.0)
               & (Module_1.op >= 84.0))
            | (Operators.CompareString(lbTel3.Text, "81", TextCompare: false) == 0 & (Module_1.Totaal == 80.0)
               & (Module_1.op >= 84.0))
            | (Operators.CompareString(lbTel4.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0)
               & (Module_1.op >= 44.0))
            | (Operators.CompareString(lbTel5.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0)
               & (Module_1.op >= 44.0))
            | (Operators.CompareString(lbTel6.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0)
               & (Module_1.op >= 44.0))
            | (Operators.CompareString(lbTel7.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0)
               & (Module_1.op >= 44.0))
            | (Operators.CompareString(lbTel8.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0)
               & (Module_1.op >= 44.0)))
        {
            // Both outcomes set tempo and tijd to "0" before the logging chain reads them. Every
            // logging branch requires a finished counter, which means one of these two branches
            // has run, so the logged time is always 0.
            voldoende.Text = "-";
            tempo.Text = "0";
            tijd.Text = "0";
            // The failing sound is selected by assigning its file path to audio.URL; this method
            // makes no separate play call.
            audio.URL = @"C:\Cyrono-cd\Geluiden\Media\logoff.wav";
        }
        else if ((Operators.CompareString(lbTel1.Text, "81", TextCompare: false) == 0) | (Operators.CompareString(lbTel2.Text, "81", TextCompare: false) == 0) | (Operators.CompareString(lbTel3.Text, "81", TextCompare: false) == 0) | (Operators.CompareString(lbTel4.Text, "51", TextCompare: false) == 0) | (Operators.CompareString(lbTel5.Text, "51", TextCompare: false) == 0) | (Operators.CompareString(lbTel6.Text, "51", TextCompare: false) == 0) | (Operators.CompareString(lbTel7.Text, "51", TextCompare: false) == 0) | (Operators.CompareString(lbTel8.Text, "51", TextCompare: false) == 0))
        {
            // The "+" or "-" left in voldoende.Text is the pass mark handed to resultaat_invoegen
            // below.
            voldoende.Text = "+";
            tempo.Text = "0";
            tijd.Text = "0";
            audio.URL = @"C:\Cyrono-cd\Geluiden\Media\Clap.wav";
        }

        // Logging chain. It records the finished exercise through Module_1.resultaat_invoegen with
        // these arguments: an exercise description whose leading digit is the exercise number, the
        // tbFam and tbNaam texts, Module_1.Goed and Module_1.Fout, the pass mark, tijd converted
        // to an integer, and tempo as text. Only the first finished counter in the order lbTel1 to
        // lbTel8 is logged. Conversions.ToInteger("0") gives 0 here because of the chain above.
        if (Operators.CompareString(lbTel1.Text, "81", TextCompare: false) == 0)
        {
            // Exercise 1: counting up by 1 and by 10.
            Module_1.resultaat_invoegen("1-HONDERDREEKS -- stijgend tellen per 1 en per 10", tbFam.Text, tbNaam.Text, Module_1.Goed, Module_1.Fout, voldoende.Text, Conversions.ToInteger(tijd.Text), tempo.Text);
        }
        else if (Operators.CompareString(lbTel2.Text, "81", TextCompare: false) == 0)
        {
            // Exercise 2: counting down by 1 and by 10.
            Module_1.resultaat_invoegen("2-HONDERDREEKS -- dalend tellen per 1 en per 10", tbFam.Text, tbNaam.Text, Module_1.Goed, Module_1.Fout, voldoende.Text, Conversions.ToInteger(tijd.Text), tempo.Text);
        }
        else if (Operators.CompareString(lbTel3.Text, "81", TextCompare: false) == 0)
        {
            // Exercise 3: counting up and down by 1 and by 10.
            Module_1.resultaat_invoegen("3-HONDERDREEKS -- stijgend en dalend tellen per 1 en per 10", tbFam.Text, tbNaam.Text, Module_1.Goed, Module_1.Fout, voldoende.Text, Conversions.ToInteger(tijd.Text), tempo.Text);
        }
        else if (Operators.CompareString(lbTel4.Text, "51", TextCompare: false) == 0)
        {
            // Exercises 4 to 8 end at "51" rather than "81". Their descriptions name mirror-image
            // number tasks, such as 37 and 73, and differ in how the answer is split into tens and
            // units.
            Module_1.resultaat_invoegen("4-HONDERDREEKS -- T en E invullen bij de voorstelling van twee spiegelbeeldgetallen", tbFam.Text, tbNaam.Text, Module_1.Goed, Module_1.Fout, voldoende.Text, Conversions.ToInteger(tijd.Text), tempo.Text);
        }
        else if (Operators.CompareString(lbTel5.Text, "51", TextCompare: false) == 0)
        {
            Module_1.resultaat_invoegen("5-HONDERDREEKS -- de spiegelbeeldgetallen invullen bij oefeningen zoals 30+7 en 70+3", tbFam.Text, tbNaam.Text, Module_1.Goed, Module_1.Fout, voldoende.Text, Conversions.ToInteger(tijd.Text), tempo.Text);
        }
        else if (Operators.CompareString(lbTel6.Text, "51", TextCompare: false) == 0)
        {
            Module_1.resultaat_invoegen("6-HONDERDREEKS -- de spiegelbeeldgetallen invullen bij oefeningen zoals 3T+7E en 7T+3E", tbFam.Text, tbNaam.Text, Module_1.Goed, Module_1.Fout, voldoende.Text, Conversions.ToInteger(tijd.Text), tempo.Text);
        }
        else if (Operators.CompareString(lbTel7.Text, "51", TextCompare: false) == 0)
        {
            Module_1.resultaat_invoegen("7-HONDERDREEKS -- de spiegelbeeldgetallen invullen bij oefeningen zoals 37=30+? en 73=?+?", tbFam.Text, tbNaam.Text, Module_1.Goed, Module_1.Fout, voldoende.Text, Conversions.ToInteger(tijd.Text), tempo.Text);
        }
        else if (Operators.CompareString(lbTel8.Text, "51", TextCompare: false) == 0)
        {
            Module_1.resultaat_invoegen("8-HONDERDREEKS -- de spiegelbeeldgetallen invullen bij oefn. zoals 37=?T+?E en 73=?T+?E", tbFam.Text, tbNaam.Text, Module_1.Goed, Module_1.Fout, voldoende.Text, Conversions.ToInteger(tijd.Text), tempo.Text);
        }

        // Grading chain. For the finished exercise it shows one picture and fills lbEv1 with an
        // error count and lbEv3 with the next menu choice. The messages treat op minus Totaal as
        // the number of errors: 0 or 1 shows picBlij, 2 or 3 shows picFier, and 4 or more shows
        // picSip, which matches the "-" mark above. Comparisons use exact double equality, so an
        // op below Totaal or a fractional op selects no branch, and no picture or message is set.
        if (Operators.CompareString(lbTel1.Text, "81", TextCompare: false) == 0 & (Module_1.Totaal == 80.0) & (Module_1.op == 80.0))
        {
            // Example: exercise 1 finished with Totaal = 80 and op = 81. The second branch runs:
            // picBlij is shown, lbEv1 reports only one error and lbEv3 points to menu number 2.
            // Only the chosen picture is made visible; none is hidden here.
            picBlij.Visible = true;
            lbEv1.Text = "Alles   juist ! Bravo,";
            lbEv3.Text = "Kies nu in het menu  nummer 2.";
        }
        else if (Operators.CompareString(lbTel1.Text, "81", TextCompare: false) == 0 & (Module_1.Totaal == 80.0) & (Module_1.op == 81.0))
        {
            picBlij.Visible = true;
            lbEv1.Text = "Maar één fout ! Flink zo,";
            lbEv3.Text = "Kies nu in het menu  nummer 2.";
        }
        else if (Operators.CompareString(lbTel1.Text, "81", TextCompare: false) == 0 & (Module_1.Totaal == 80.0) & (Module_1.op == 82.0))
        {
            // Two errors (op = Totaal + 2) already switch to picFier but still count as a pass and
            // point to the next menu number.
            picFier.Visible = true;
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,";
            lbEv3.Text = "Kies nu in het menu  nummer 2.";
        }
        else if (Operators.CompareString(lbTel1.Text, "81", TextCompare: false) == 0 & (Module_1.Totaal == 80.0) & (Module_1.op == 83.0))
        {
            picFier.Visible = true;
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,";
            lbEv3.Text = "Kies nu in het menu  nummer 2.";
        }
        else if (Operators.CompareString(lbTel1.Text, "81", TextCompare: false) == 0 & (Module_1.Totaal == 80.0) & (Module_1.op >= 84.0))
        {
            // Fail for exercise 1: this is the same condition as the "-" branch above, and lbEv3
            // sends the pupil back to menu number 1.
            picSip.Visible = true;
            lbEv1.Text = "Te veel fouten ! Goed nadenken,";
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1.";
        }
        else if (Operators.CompareString(lbTel2.Text, "81", TextCompare: false) == 0 & (Module_1.Totaal == 80.0) & (Module_1.op == 80.0))
        {
            // Exercise 2 uses the same five-step grading, pointing to number 3 on a pass and back
            // to number 2 on a fail.
            picBlij.Visible = true;
            lbEv1.Text = "Alles   juist ! Bravo,";
            lbEv3.Text = "Kies nu in het menu  nummer 3.";
        }
        else if (Operators.CompareString(lbTel2.Text, "81", TextCompare: false) == 0 & (Module_1.Totaal == 80.0) & (Module_1.op == 81.0))
        {
            picBlij.Visible = true;
            lbEv1.Text = "Maar één fout ! Flink zo,";
            lbEv3.Text = "Kies nu in het menu  nummer 3.";
        }
        else if (Operators.CompareString(lbTel2.Text, "81", TextCompare: false) == 0 & (Module_1.Totaal == 80.0) & (Module_1.op == 82.0))
        {
            picFier.Visible = true;
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,";
            lbEv3.Text = "Kies nu in het menu  nummer 3.";
        }
        else if (Operators.CompareString(lbTel2.Text, "81", TextCompare: false) == 0 & (Module_1.Totaal == 80.0) & (Module_1.op == 83.0))
        {
            picFier.Visible = true;
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,";
            lbEv3.Text = "Kies nu in het menu  nummer 3.";
        }
        else if (Operators.CompareString(lbTel2.Text, "81", TextCompare: false) == 0 & (Module_1.Totaal == 80.0) & (Module_1.op >= 84.0))
        {
            picSip.Visible = true;
            lbEv1.Text = "Te veel fouten ! Goed nadenken,";
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2.";
        }
        else if (Operators.CompareString(lbTel3.Text, "81", TextCompare: false) == 0 & (Module_1.Totaal == 80.0) & (Module_1.op == 80.0))
        {
            // Exercise 3 points to number 4 on a pass and back to number 3 on a fail.
            picBlij.Visible = true;
            lbEv1.Text = "Alles   juist ! Bravo,";
            lbEv3.Text = "Kies nu in het menu  nummer 4.";
        }
        else if (Operators.CompareString(lbTel3.Text, "81", TextCompare: false) == 0 & (Module_1.Totaal == 80.0) & (Module_1.op == 81.0))
        {
            picBlij.Visible = true;
            lbEv1.Text = "Maar één fout ! Flink zo,";
            lbEv3.Text = "Kies nu in het menu  nummer 4.";
        }
        else if (Operators.CompareString(lbTel3.Text, "81", TextCompare: false) == 0 & (Module_1.Totaal == 80.0) & (Module_1.op == 82.0))
        {
            picFier.Visible = true;
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,";
            lbEv3.Text = "Kies nu in het menu  nummer 4.";
        }
        else if (Operators.CompareString(lbTel3.Text, "81", TextCompare: false) == 0 & (Module_1.Totaal == 80.0) & (Module_1.op == 83.0))
        {
            picFier.Visible = true;
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,";
            lbEv3.Text = "Kies nu in het menu  nummer 4.";
        }
        else if (Operators.CompareString(lbTel3.Text, "81", TextCompare: false) == 0 & (Module_1.Totaal == 80.0) & (Module_1.op >= 84.0))
        {
            picSip.Visible = true;
            lbEv1.Text = "Te veel fouten ! Goed nadenken,";
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3." ;
        }
        else if (Operators.CompareString(lbTel4.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0) & (Module_1.op == 40.0))
        {
            // Exercises 4 to 8 grade against Totaal 40, so the thresholds become op 40, 41, 42, 43
            // and 44 or more. Exercise 4 points to number 5 on a pass and back to number 4 on a
            // fail.
            picBlij.Visible = true;
            lbEv1.Text = "Alles   juist ! Bravo,";
            lbEv3.Text = "Kies nu in het menu  nummer 5.";
        }
        else if (Operators.CompareString(lbTel4.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0) & (Module_1.op == 41.0))
        {
            picBlij.Visible = true;
            lbEv1.Text = "Maar één fout ! Flink zo,";
            lbEv3.Text = "Kies nu in het menu  nummer 5.";
        }
        else if (Operators.CompareString(lbTel4.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0) & (Module_1.op == 42.0))
        {
            picFier.Visible = true;
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,";
            lbEv3.Text = "Kies nu in het menu  nummer 5.";
        }
        else if (Operators.CompareString(lbTel4.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0) & (Module_1.op == 43.0))
        {
            picFier.Visible = true;
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,";
            lbEv3.Text = "Kies nu in het menu  nummer 5.";
        }
        else if (Operators.CompareString(lbTel4.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0) & (Module_1.op >= 44.0))
        {
            picSip.Visible = true;
            lbEv1.Text = "Te veel fouten ! Goed nadenken,";
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4." ;
        }
        else if (Operators.CompareString(lbTel5.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0) & (Module_1.op == 40.0))
        {
            // Exercise 5 points to number 6 on a pass and back to number 5 on a fail.
            picBlij.Visible = true;
            lbEv1.Text = "Alles   juist ! Bravo,";
            lbEv3.Text = "Kies nu in het menu  nummer 6.";
        }
        else if (Operators.CompareString(lbTel5.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0) & (Module_1.op == 41.0))
        {
            picBlij.Visible = true;
            lbEv1.Text = "Maar één fout ! Flink zo,";
            lbEv3.Text = "Kies nu in het menu  nummer 6.";
        }
        else if (Operators.CompareString(lbTel5.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0) & (Module_1.op == 42.0))
        {
            picFier.Visible = true;
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,";
            lbEv3.Text = "Kies nu in het menu  nummer 6.";
        }
        else if (Operators.CompareString(lbTel5.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0) & (Module_1.op == 43.0))
        {
            picFier.Visible = true;
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,";
            lbEv3.Text = "Kies nu in het menu  nummer 6.";
        }
        else if (Operators.CompareString(lbTel5.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0) & (Module_1.op >= 44.0))
        {
            picSip.Visible = true;
            lbEv1.Text = "Te veel fouten ! Goed nadenken,";
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5." ;
        }
        else if (Operators.CompareString(lbTel6.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0) & (Module_1.op == 40.0))
        {
            // Exercise 6 points to number 7 on a pass and back to number 6 on a fail.
            picBlij.Visible = true;
            lbEv1.Text = "Alles   juist ! Bravo,";
            lbEv3.Text = "Kies nu in het menu  nummer 7.";
        }
        else if (Operators.CompareString(lbTel6.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0) & (Module_1.op == 41.0))
        {
            picBlij.Visible = true;
            lbEv1.Text = "Maar één fout ! Flink zo,";
            lbEv3.Text = "Kies nu in het menu  nummer 7.";
        }
        else if (Operators.CompareString(lbTel6.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0) & (Module_1.op == 42.0))
        {
            picFier.Visible = true;
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,";
            lbEv3.Text = "Kies nu in het menu  nummer 7.";
        }
        else if (Operators.CompareString(lbTel6.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0) & (Module_1.op == 43.0))
        {
            picFier.Visible = true;
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,";
            lbEv3.Text = "Kies nu in het menu  nummer 7.";
        }
        else if (Operators.CompareString(lbTel6.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0) & (Module_1.op >= 44.0))
        {
            picSip.Visible = true;
            lbEv1.Text = "Te veel fouten ! Goed nadenken,";
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 6." ;
        }
        else if (Operators.CompareString(lbTel7.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0) & (Module_1.op == 40.0))
        {
            // Exercise 7 points to number 8 on a pass and back to number 7 on a fail.
            picBlij.Visible = true;
            lbEv1.Text = "Alles   juist ! Bravo,";
            lbEv3.Text = "Kies nu in het menu  nummer 8.";
        }
        else if (Operators.CompareString(lbTel7.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0) & (Module_1.op == 41.0))
        {
            picBlij.Visible = true;
            lbEv1.Text = "Maar één fout ! Flink zo,";
            lbEv3.Text = "Kies nu in het menu  nummer 8.";
        }
        else if (Operators.CompareString(lbTel7.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0) & (Module_1.op == 42.0))
        {
            picFier.Visible = true;
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,";
            lbEv3.Text = "Kies nu in het menu  nummer 8.";
        }
        else if (Operators.CompareString(lbTel7.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0) & (Module_1.op == 43.0))
        {
            picFier.Visible = true;
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,";
            lbEv3.Text = "Kies nu in het menu  nummer 8.";
        }
        else if (Operators.CompareString(lbTel7.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0) & (Module_1.op >= 44.0))
        {
            picSip.Visible = true;
            lbEv1.Text = "Te veel fouten ! Goed nadenken,";
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 7." ;
        }
        else if (Operators.CompareString(lbTel8.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0) & (Module_1.op == 40.0))
        {
            // Exercise 8 is the last: a pass ends with a message that the pupil may stop instead
            // of a next menu number.
            picBlij.Visible = true;
            lbEv1.Text = "Alles   juist ! Bravo,";
            lbEv3.Text = "Je mag stoppen.";
        }
        else if (Operators.CompareString(lbTel8.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0) & (Module_1.op == 41.0))
        {
            picBlij.Visible = true;
            lbEv1.Text = "Maar één fout ! Flink zo,";
            lbEv3.Text = "Je mag stoppen.";
        }
        else if (Operators.CompareString(lbTel8.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0) & (Module_1.op == 42.0))
        {
            picFier.Visible = true;
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,";
            lbEv3.Text = "Je mag stoppen.";
        }
        else if (Operators.CompareString(lbTel8.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0) & (Module_1.op == 43.0))
        {
            picFier.Visible = true;
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,";
            lbEv3.Text = "Je mag stoppen.";
        }
        else if (Operators.CompareString(lbTel8.Text, "51", TextCompare: false) == 0 & (Module_1.Totaal == 40.0) & (Module_1.op >= 44.0))
        {
            // A fail on exercise 8 still points back to number 8, as with the other exercises.
            picSip.Visible = true;
            lbEv1.Text = "Te veel fouten ! Goed nadenken,";
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 8.";
        }
    }
}
