/*
 * Checks a learner's typed answers for two exercises, one keystroke at a time. Each handler reads
 * a label's text as a step counter: lbTel4 for tbEa, and lbTel7 for term1 and term2. It compares
 * the box's text with the one answer expected at that step. On a match it writes the next step
 * into the label and shows the goed markers. On a wrong non-empty entry it empties the box,
 * colours it LightSkyBlue and shows fout1 and foutx. Because term1 and term2 share lbTel7, their
 * turns are set only by which counter values each handler accepts.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Data.SqlServerCe;

namespace Honderdreeks
{
    public partial class honderdreeks : Form
	{
        /// <summary>
        /// Moves the exercise-4 counter in lbTel4 through ten fixed steps, and each step accepts
        /// exactly one digit in tbEa. Each new counter value is written out literally, not
        /// computed, so the jumps are uneven: 4→5, 8→11, 18→21 and so on. A counter value that is
        /// not listed, such as "5" or "51", matches no branch, so anything typed is ignored until
        /// the label holds a listed value.
        /// </summary>
        private void tbEa_TextChanged(object sender, EventArgs e)
        {
            // In each pair of branches, the first takes the correct digit and the second catches
            // any other non-empty text. Emptying tbEa raises TextChanged again with "", which
            // matches no branch, so clearing the box does not loop. For example, with lbTel4 at
            // "8", typing "5" sets it to "11" and shows goed3. Typing "3" instead clears the box
            // and leaves "8" in place, so the learner tries again. A correct digit stays in the
            // box, and this handler never restores the BackColor set after an error.
            if (lbTel4.Text == "4" && tbEa.Text == "2") { lbTel4.Text = "5"; goed3.Visible = true; goedx.Visible = true; }
            else if (lbTel4.Text == "4" && tbEa.Text != "2" && tbEa.Text != "") { tbEa.Text = ""; tbEa.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }

            else if (lbTel4.Text == "8" && tbEa.Text == "5") { lbTel4.Text = "11"; goed3.Visible = true; goedx.Visible = true; }
            else if (lbTel4.Text == "8" && tbEa.Text != "5" && tbEa.Text != "") { tbEa.Text = ""; tbEa.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }

            else if (lbTel4.Text == "14" && tbEa.Text == "9") { lbTel4.Text = "15"; goed3.Visible = true; goedx.Visible = true; }
            else if (lbTel4.Text == "14" && tbEa.Text != "9" && tbEa.Text != "") { tbEa.Text = ""; tbEa.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }

            else if (lbTel4.Text == "18" && tbEa.Text == "4") { lbTel4.Text = "21"; goed3.Visible = true; goedx.Visible = true; }
            else if (lbTel4.Text == "18" && tbEa.Text != "4" && tbEa.Text != "") { tbEa.Text = ""; tbEa.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }

            else if (lbTel4.Text == "24" && tbEa.Text == "2") { lbTel4.Text = "25"; goed3.Visible = true; goedx.Visible = true; }
            else if (lbTel4.Text == "24" && tbEa.Text != "2" && tbEa.Text != "") { tbEa.Text = ""; tbEa.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }

            else if (lbTel4.Text == "28" && tbEa.Text == "7") { lbTel4.Text = "31"; goed3.Visible = true; goedx.Visible = true; }
            else if (lbTel4.Text == "28" && tbEa.Text != "7" && tbEa.Text != "") { tbEa.Text = ""; tbEa.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }

            else if (lbTel4.Text == "34" && tbEa.Text == "6") { lbTel4.Text = "35"; goed3.Visible = true; goedx.Visible = true; }
            else if (lbTel4.Text == "34" && tbEa.Text != "6" && tbEa.Text != "") { tbEa.Text = ""; tbEa.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }

            else if (lbTel4.Text == "38" && tbEa.Text == "3") { lbTel4.Text = "41"; goed3.Visible = true; goedx.Visible = true; }
            else if (lbTel4.Text == "38" && tbEa.Text != "3" && tbEa.Text != "") { tbEa.Text = ""; tbEa.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }

            else if (lbTel4.Text == "44" && tbEa.Text == "8") { lbTel4.Text = "45"; goed3.Visible = true; goedx.Visible = true; }
            else if (lbTel4.Text == "44" && tbEa.Text != "8" && tbEa.Text != "") { tbEa.Text = ""; tbEa.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }

            else if (lbTel4.Text == "48" && tbEa.Text == "1") { lbTel4.Text = "51"; goed3.Visible = true; goedx.Visible = true; }
            else if (lbTel4.Text == "48" && tbEa.Text != "1" && tbEa.Text != "") { tbEa.Text = ""; tbEa.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }
        }

        /// <summary>
        /// Checks the two-digit answers of exercise 7 against lbTel7, raising it by one at each of
        /// ten steps (3→4, 5→6, … 45→46). TextChanged fires after every keystroke, so the handler
        /// has to tolerate the half-typed first digit before the full answer arrives.
        /// </summary>
        private void term1_TextChanged_1(object sender, EventArgs e)
        {
            // The wrong-answer test exempts "", the expected answer's first digit on its own, and
            // "0" on its own, so a lone first digit stays in the box to wait for the second. For
            // example, with the counter at "3", typing "2" matches nothing and stays. Typing "0"
            // next gives "20", so the counter becomes "4" and goed1 shows. Typing "7" first, or
            // ending up with "25", clears the box. A lone "0" is also let through, but any second
            // digit after it gives text such as "02", which is cleared.
            if (lbTel7.Text == "3" && term1.Text == "20") { lbTel7.Text = "4"; goed1.Visible = true; goedx.Visible = true; }
            else if (lbTel7.Text == "3" && term1.Text != "2" && term1.Text != "0" && term1.Text != "") { term1.Text = ""; term1.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }

            else if (lbTel7.Text == "5" && term1.Text == "80") { lbTel7.Text = "6"; goed1.Visible = true; goedx.Visible = true; }
            else if (lbTel7.Text == "5" && term1.Text != "8" && term1.Text != "0" && term1.Text != "") { term1.Text = ""; term1.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }

            else if (lbTel7.Text == "11" && term1.Text == "90") { lbTel7.Text = "12"; goed1.Visible = true; goedx.Visible = true; }
            else if (lbTel7.Text == "11" && term1.Text != "9" && term1.Text != "0" && term1.Text != "") { term1.Text = ""; term1.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }

            else if (lbTel7.Text == "15" && term1.Text == "40") { lbTel7.Text = "16"; goed1.Visible = true; goedx.Visible = true; }
            else if (lbTel7.Text == "15" && term1.Text != "4" && term1.Text != "0" && term1.Text != "") { term1.Text = ""; term1.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }

            else if (lbTel7.Text == "21" && term1.Text == "80") { lbTel7.Text = "22"; goed1.Visible = true; goedx.Visible = true; }
            else if (lbTel7.Text == "21" && term1.Text != "8" && term1.Text != "0" && term1.Text != "") { term1.Text = ""; term1.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }

            else if (lbTel7.Text == "25" && term1.Text == "60") { lbTel7.Text = "26"; goed1.Visible = true; goedx.Visible = true; }
            else if (lbTel7.Text == "25" && term1.Text != "6" && term1.Text != "0" && term1.Text != "") { term1.Text = ""; term1.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }

            else if (lbTel7.Text == "31" && term1.Text == "80") { lbTel7.Text = "32"; goed1.Visible = true; goedx.Visible = true; }
            else if (lbTel7.Text == "31" && term1.Text != "8" && term1.Text != "0" && term1.Text != "") { term1.Text = ""; term1.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }

            else if (lbTel7.Text == "35" && term1.Text == "90") { lbTel7.Text = "36"; goed1.Visible = true; goedx.Visible = true; }
            else if (lbTel7.Text == "35" && term1.Text != "9" && term1.Text != "0" && term1.Text != "") { term1.Text = ""; term1.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }

            else if (lbTel7.Text == "41" && term1.Text == "20") { lbTel7.Text = "42"; goed1.Visible = true; goedx.Visible = true; }
            else if (lbTel7.Text == "41" && term1.Text != "2" && term1.Text != "0" && term1.Text != "") { term1.Text = ""; term1.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }

            else if (lbTel7.Text == "45" && term1.Text == "60") { lbTel7.Text = "46"; goed1.Visible = true; goedx.Visible = true; }
            else if (lbTel7.Text == "45" && term1.Text != "6" && term1.Text != "0" && term1.Text != "") { term1.Text = ""; term1.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }
        }

        /// <summary>
        /// Takes single-digit answers on the same lbTel7 counter as term1, at steps 1, 6, 12, 16,
        /// 22, 26, 32, 36, 42 and 46, each raising it by one. Only step 1 shows goed1; the other
        /// nine show goed2. Both handlers test lbTel7, so typing into a box at a step that belongs
        /// to the other box matches no branch. Such an entry, even a wrong one, is neither cleared
        /// nor marked.
        /// </summary>
        private void term2_TextChanged_1(object sender, EventArgs e)
        {
            // Termen reeks 1: "7"
            if (lbTel7.Text == "1" && term2.Text == "7") { lbTel7.Text = "2"; goed1.Visible = true; goedx.Visible = true; }
            else if (lbTel7.Text == "1" && term2.Text != "7" && term2.Text != "") { term2.Text = ""; term2.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }

            // Termen reeks 2: "1"
            else if (lbTel7.Text == "6" && term2.Text == "1") { lbTel7.Text = "7"; goed2.Visible = true; goedx.Visible = true; }
            else if (lbTel7.Text == "6" && term2.Text != "1" && term2.Text != "") { term2.Text = ""; term2.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }

            // Termen reeks 3: "5"
            else if (lbTel7.Text == "12" && term2.Text == "5") { lbTel7.Text = "13"; goed2.Visible = true; goedx.Visible = true; }
            else if (lbTel7.Text == "12" && term2.Text != "5" && term2.Text != "") { term2.Text = ""; term2.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }

            // Termen reeks 4: "5"
            else if (lbTel7.Text == "16" && term2.Text == "5") { lbTel7.Text = "17"; goed2.Visible = true; goedx.Visible = true; }
            else if (lbTel7.Text == "16" && term2.Text != "5" && term2.Text != "") { term2.Text = ""; term2.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }

            // Termen reeks 5: "2"
            else if (lbTel7.Text == "22" && term2.Text == "2") { lbTel7.Text = "23"; goed2.Visible = true; goedx.Visible = true; }
            else if (lbTel7.Text == "22" && term2.Text != "2" && term2.Text != "") { term2.Text = ""; term2.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }

            // Termen reeks 6: "0"
            else if (lbTel7.Text == "26" && term2.Text == "0") { lbTel7.Text = "27"; goed2.Visible = true; goedx.Visible = true; }
            else if (lbTel7.Text == "26" && term2.Text != "0" && term2.Text != "") { term2.Text = ""; term2.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }

            // Termen reeks 7: "4"
            else if (lbTel7.Text == "32" && term2.Text == "4") { lbTel7.Text = "33"; goed2.Visible = true; goedx.Visible = true; }
            else if (lbTel7.Text == "32" && term2.Text != "4" && term2.Text != "") { term2.Text = ""; term2.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }

            // Termen reeks 8: "8"
            else if (lbTel7.Text == "36" && term2.Text == "8") { lbTel7.Text = "37"; goed2.Visible = true; goedx.Visible = true; }
            else if (lbTel7.Text == "36" && term2.Text != "8" && term2.Text != "") { term2.Text = ""; term2.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }

            // Termen reeks 9: "3"
            else if (lbTel7.Text == "42" && term2.Text == "3") { lbTel7.Text = "43"; goed2.Visible = true; goedx.Visible = true; }
            else if (lbTel7.Text == "42" && term2.Text != "3" && term2.Text != "") { term2.Text = ""; term2.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }

            // Termen reeks 10: "2"
            else if (lbTel7.Text == "46" && term2.Text == "2") { lbTel7.Text = "47"; goed2.Visible = true; goedx.Visible = true; }
            else if (lbTel7.Text == "46" && term2.Text != "2" && term2.Text != "") { term2.Text = ""; term2.BackColor = Color.LightSkyBlue; fout1.Visible = true; foutx.Visible = true; }
        }
	}
}
