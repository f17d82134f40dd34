/*
 * Checks each entry typed into the som1 text box against a fixed answer that depends on which
 * counter label is in a given state. Each accepted entry moves that counter label one value past
 * its state, and each rejected one clears the box. Two labels are involved: lbTel5 is checked
 * through states 1, 5, 11, 15, 21, 25, 31, 35, 41 and 45, and lbTel6 through the same ten states,
 * each with its own answer. Because every branch is part of a single else-if chain, the lbTel6
 * checks only run while lbTel5 holds none of its ten listed states.
 */
using System;
using System.Drawing;
using System.Media;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
namespace Honderdreeks
{
    public partial class honderdreeks : global::System.Windows.Forms.Form
    {
        
        /// <summary>
        /// Runs on every change to som1.Text, including each keystroke and each change the code
        /// makes itself. At most one branch fires per call. A branch pair first tests for the exact
        /// expected text, then for any other non-empty text. An empty box matches no branch, so
        /// clearing the box leaves both labels and all indicators as they are. The comparisons use
        /// Operators.CompareString with binary (case-sensitive, exact) matching. Input such as " 3"
        /// or "03" therefore counts as a wrong answer, not a match.
        /// </summary>
        private void som1_TextChanged_1(object sender, System.EventArgs e)
        {
            // The non-short-circuit & evaluates both comparisons every time. Only the combined
            // result matters, so the branch outcome is the same as with &&.
            if ((Operators.CompareString(this.lbTel5.Text, "1", false) == 0 & Operators.CompareString(this.som1.Text, "3", false) == 0))
            {
                // Moving the label from "1" to "2" takes lbTel5 out of every listed state. From
                // then on none of the lbTel5 branches can match, and the same answer is not
                // accepted twice. Control also falls through to the lbTel6 checks on later
                // changes.
                this.lbTel5.Text = "2";
                // goed1 and goedx only ever become visible in this handler. Neither they nor the
                // fout indicators are hidden again here, so both sets can show at once after a
                // wrong entry followed by a right one.
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel5.Text, "1", false) == 0 & !(Operators.CompareString(this.som1.Text, "3", false) == 0) & !(Operators.CompareString(this.som1.Text, "", false) == 0)))
            {
                // Assigning the empty string raises TextChanged again before this call returns.
                // That nested call matches nothing, because every wrong-answer branch excludes ""
                // and every right-answer branch needs a non-empty digit. The re-entry is harmless
                // only as long as that exclusion stays in each wrong branch.
                this.som1.Text = "";
                // The highlight is set on a wrong entry only. No branch restores the original
                // colour, so the box stays LightSkyBlue even after a later correct answer.
                this.som1.BackColor = System.Drawing.Color.LightSkyBlue;
                // A wrong entry leaves lbTel5 unchanged, so the same state is asked again on the
                // next non-empty input.
                this.fout1.Visible = true;
                this.foutx.Visible = true;
                    }
                else if ((Operators.CompareString(this.lbTel5.Text, "5", false) == 0 & Operators.CompareString(this.som1.Text, "5", false) == 0))
                {
                    // Example: with lbTel5 "5", typing "5" sets the label to "6" and shows the
                    // goed indicators. Typing "7" instead would clear the box and show fout1 and
                    // foutx.
                    this.lbTel5.Text = "6";
                    this.goed1.Visible = true;
                    this.goedx.Visible = true;
                }
            else if ((Operators.CompareString(this.lbTel5.Text, "5", false) == 0 & !(Operators.CompareString(this.som1.Text, "5", false) == 0) & !(Operators.CompareString(this.som1.Text, "", false) == 0)))
            {
                this.som1.Text = "";
                this.som1.BackColor = System.Drawing.Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true; }
            else if ((Operators.CompareString(this.lbTel5.Text, "11", false) == 0 & Operators.CompareString(this.som1.Text, "9", false) == 0))
            {
                // Example: with lbTel5 "11", typing "9" sets the label to "12", which matches no
                // state, so later input in som1 is passed on to the lbTel6 checks.
                this.lbTel5.Text = "12";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel5.Text, "11", false) == 0 & !(Operators.CompareString(this.som1.Text, "9", false) == 0) & !(Operators.CompareString(this.som1.Text, "", false) == 0)))
            {
                this.som1.Text = "";
                this.som1.BackColor = System.Drawing.Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true; }
            else if ((Operators.CompareString(this.lbTel5.Text, "15", false) == 0 & Operators.CompareString(this.som1.Text, "4", false) == 0))
            {
                this.lbTel5.Text = "16";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel5.Text, "15", false) == 0 & !(Operators.CompareString(this.som1.Text, "4", false) == 0) & !(Operators.CompareString(this.som1.Text, "", false) == 0)))
            {
                this.som1.Text = "";
                this.som1.BackColor = System.Drawing.Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel5.Text, "21", false) == 0 & Operators.CompareString(this.som1.Text, "2", false) == 0))
            {
                this.lbTel5.Text = "22";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel5.Text, "21", false) == 0 & !(Operators.CompareString(this.som1.Text, "2", false) == 0) & !(Operators.CompareString(this.som1.Text, "", false) == 0)))
            {
                this.som1.Text = "";
                this.som1.BackColor = System.Drawing.Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel5.Text, "25", false) == 0 & Operators.CompareString(this.som1.Text, "7", false) == 0))
            {
                // Each state's answer is a single character, so the first keystroke decides the
                // outcome. A second digit typed after an accepted answer reaches a label state
                // that no longer matches.
                this.lbTel5.Text = "26";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel5.Text, "25", false) == 0 & !(Operators.CompareString(this.som1.Text, "7", false) == 0) & !(Operators.CompareString(this.som1.Text, "", false) == 0)))
            {
                this.som1.Text = "";
                this.som1.BackColor = System.Drawing.Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel5.Text, "31", false) == 0 & Operators.CompareString(this.som1.Text, "6", false) == 0))
            {
                this.lbTel5.Text = "32";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel5.Text, "31", false) == 0 & !(Operators.CompareString(this.som1.Text, "6", false) == 0) & !(Operators.CompareString(this.som1.Text, "", false) == 0)))
            {
                this.som1.Text = "";
                this.som1.BackColor = System.Drawing.Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel5.Text, "35", false) == 0 & Operators.CompareString(this.som1.Text, "3", false) == 0))
            {
                // States "1" and "35" both expect "3", and "15" and "45" both expect "4". The
                // answer is tied to the label state, not unique across states.
                this.lbTel5.Text = "36";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel5.Text, "35", false) == 0 & !(Operators.CompareString(this.som1.Text, "3", false) == 0) & !(Operators.CompareString(this.som1.Text, "", false) == 0)))
            {
                this.som1.Text = "";
                this.som1.BackColor = System.Drawing.Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel5.Text, "41", false) == 0 & Operators.CompareString(this.som1.Text, "8", false) == 0))
            {
                this.lbTel5.Text = "42";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel5.Text, "41", false) == 0 & !(Operators.CompareString(this.som1.Text, "8", false) == 0) & !(Operators.CompareString(this.som1.Text, "", false) == 0)))
            {
                this.som1.Text = "";
                this.som1.BackColor = System.Drawing.Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel5.Text, "45", false) == 0 & Operators.CompareString(this.som1.Text, "4", false) == 0))
            {
                this.lbTel5.Text = "46";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel5.Text, "45", false) == 0 & !(Operators.CompareString(this.som1.Text, "4", false) == 0) & !(Operators.CompareString(this.som1.Text, "", false) == 0)))
            {
                this.som1.Text = "";
                this.som1.BackColor = System.Drawing.Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel6.Text, "1", false) == 0 & Operators.CompareString(this.som1.Text, "7", false) == 0))
            {
                // Reached only when lbTel5 holds none of its ten states, for example "2" after its
                // first answer was accepted. Example: with lbTel6 "1", typing "7" moves it to "2".
                this.lbTel6.Text = "2";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel6.Text, "1", false) == 0 & !(Operators.CompareString(this.som1.Text, "7", false) == 0) & !(Operators.CompareString(this.som1.Text, "", false) == 0)))
            {
                // Wrong answers for lbTel6 use the same fout1 and foutx indicators and the same
                // cleared, highlighted box as for lbTel5. The indicators alone do not show which
                // label was being checked.
                this.som1.Text = "";
                this.som1.BackColor = System.Drawing.Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel6.Text, "5", false) == 0 & Operators.CompareString(this.som1.Text, "9", false) == 0))
            {
                this.lbTel6.Text = "6";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel6.Text, "5", false) == 0 & !(Operators.CompareString(this.som1.Text, "9", false) == 0) & !(Operators.CompareString(this.som1.Text, "", false) == 0)))
            {
                this.som1.Text = "";
                this.som1.BackColor = System.Drawing.Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel6.Text, "11", false) == 0 & Operators.CompareString(this.som1.Text, "2", false) == 0))
            {
                this.lbTel6.Text = "12";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel6.Text, "11", false) == 0 & !(Operators.CompareString(this.som1.Text, "2", false) == 0) & !(Operators.CompareString(this.som1.Text, "", false) == 0)))
            {
                this.som1.Text = "";
                this.som1.BackColor = System.Drawing.Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel6.Text, "15", false) == 0 & Operators.CompareString(this.som1.Text, "4", false) == 0))
            {
                this.lbTel6.Text = "16";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel6.Text, "15", false) == 0 & !(Operators.CompareString(this.som1.Text, "4", false) == 0) & !(Operators.CompareString(this.som1.Text, "", false) == 0)))
            {
                this.som1.Text = "";
                this.som1.BackColor = System.Drawing.Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel6.Text, "21", false) == 0 & Operators.CompareString(this.som1.Text, "5", false) == 0))
            {
                this.lbTel6.Text = "22";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel6.Text, "21", false) == 0 & !(Operators.CompareString(this.som1.Text, "5", false) == 0) & !(Operators.CompareString(this.som1.Text, "", false) == 0)))
            {
                this.som1.Text = "";
                this.som1.BackColor = System.Drawing.Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel6.Text, "25", false) == 0 & Operators.CompareString(this.som1.Text, "1", false) == 0))
            {
                // Example: with lbTel6 "25", typing "1" sets it to "26". Any other non-empty entry
                // such as "2" clears som1 and shows the fout indicators.
                this.lbTel6.Text = "26";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel6.Text, "25", false) == 0 & !(Operators.CompareString(this.som1.Text, "1", false) == 0) & !(Operators.CompareString(this.som1.Text, "", false) == 0)))
            {
                this.som1.Text = "";
                this.som1.BackColor = System.Drawing.Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel6.Text, "31", false) == 0 & Operators.CompareString(this.som1.Text, "8", false) == 0))
            {
                this.lbTel6.Text = "32";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel6.Text, "31", false) == 0 & !(Operators.CompareString(this.som1.Text, "8", false) == 0) & !(Operators.CompareString(this.som1.Text, "", false) == 0)))
            {
                this.som1.Text = "";
                this.som1.BackColor = System.Drawing.Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel6.Text, "35", false) == 0 & Operators.CompareString(this.som1.Text, "2", false) == 0))
            {
                this.lbTel6.Text = "36";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel6.Text, "35", false) == 0 & !(Operators.CompareString(this.som1.Text, "2", false) == 0) & !(Operators.CompareString(this.som1.Text, "", false) == 0)))
            {
                this.som1.Text = "";
                this.som1.BackColor = System.Drawing.Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel6.Text, "41", false) == 0 & Operators.CompareString(this.som1.Text, "5", false) == 0))
            {
                // States "41" and "45" of lbTel6 both expect "5", as do states "21" and "41". Each
                // accepted entry still advances only the label whose state matched.
                this.lbTel6.Text = "42";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel6.Text, "41", false) == 0 & !(Operators.CompareString(this.som1.Text, "5", false) == 0) & !(Operators.CompareString(this.som1.Text, "", false) == 0)))
            {
                this.som1.Text = "";
                this.som1.BackColor = System.Drawing.Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel6.Text, "45", false) == 0 & Operators.CompareString(this.som1.Text, "5", false) == 0))
            {
                // The last pair in the chain. When lbTel5 holds none of its states and lbTel6
                // holds none of its states either, no branch fires, and the typed text stays in
                // som1 unchecked.
                this.lbTel6.Text = "46";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel6.Text, "45", false) == 0 & !(Operators.CompareString(this.som1.Text, "5", false) == 0) & !(Operators.CompareString(this.som1.Text, "", false) == 0)))
            {
                // This clearing call re-enters the handler in the same way as the lbTel5 branches.
                // The nested empty-text call falls through the whole chain without effect.
                this.som1.Text = "";
                this.som1.BackColor = System.Drawing.Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
        }
    }
}
