/*
 * Checks answers on the honderdreeks form: clicks on the 19 and 20 labels and single-digit entries
 * in the tbT, tbE and tbTa boxes. Each handler compares text against counter labels
 * (lbTel1–lbTel4), which act as step numbers. On a correct answer it advances the matching counter
 * by one and shows goed labels. On a wrong answer it shows fout labels. The three text boxes share
 * lbTel4, so the order in which they accept answers comes only from which counter values each
 * handler recognises.
 */
using System;
using System.Data.SqlServerCe;
using System.Drawing;
using System.Windows.Forms;
namespace Honderdreeks
{
	public partial class honderdreeks : System.Windows.Forms.Form
	{
		/// <summary>
		/// Handles a click on the 19 label. Each listed counter value is a step where 19 is the
		/// right choice; any other state counts as wrong.
		/// </summary>
		private void lb19_Click(object sender, EventArgs e)
		{
			// The chain stops at the first match, so lbTel1 is tested before lbTel2 and lbTel3. If
			// lbTel1 is "13" and lbTel2 is "2" at the same time, only lbTel1 advances and lb13a is
			// written.
			if (lbTel1.Text == "13")
			{
				// Each correct branch does the same three things: advances its counter by exactly
				// one (here 13 becomes 14), writes a value into one label, and shows a goed label
				// together with goedx.
				lbTel1.Text = "14";
				lb13a.Text = "21";
				goed1.Visible = true;
				goedx.Visible = true;
			}

			else if(lbTel1.Text == "23")
			{
				lbTel1.Text = "24";
				lb3a.Text = "21";
				goed1.Visible = true;
				goedx.Visible = true;
			}

			else if(lbTel1.Text == "44")
			{
				lbTel1.Text = "45";
				lb4a.Text = "34";
				goed2.Visible = true;
				goedx.Visible = true;
			}

			else if (lbTel1.Text == "70")
			{
				lbTel1.Text = "71";
				lb10a.Text = "39";
				goed2.Visible = true;
				goedx.Visible = true;
			}

			else if (lbTel2.Text == "2")
			{
				// The lbTel2 branches are reached only when lbTel1 holds none of 13, 23, 44 or 70.
				lbTel2.Text = "3";
				lb2a.Text = "78";
				goed2.Visible = true;
				goedx.Visible = true;
			}

			else if (lbTel2.Text == "28")
			{
				lbTel2.Text = "29";
				lb8a.Text = "28";
				goed2.Visible = true;
				goedx.Visible = true; 
			}

			else if(lbTel2.Text == "50")
			{
				lbTel2.Text = "51";
				lb10a.Text = "60";
				goed2.Visible = true;
				goedx.Visible = true;
			}

			else if(lbTel2.Text == "80")
			{
				lbTel2.Text = "81";
				lb20a.Text = "20";
				// This is the only branch in this method that shows goed3 instead of goed1 or
				// goed2.
				goed3.Visible = true;
				goedx.Visible = true;
			}

			else if (lbTel3.Text == "5")
			{
				// The lbTel3 branches run only when neither lbTel1 nor lbTel2 matched. Steps 5 and
				// 45 both write to lb5a, and steps 39 and 79 both write to lb19a, with different
				// values each time.
				lbTel3.Text = "6";
				lb5a.Text = "55";
				goed1.Visible = true;
				goedx.Visible = true;
			}

			else if (lbTel3.Text == "15")
			{
				lbTel3.Text = "16";
				lb15a.Text = "55";
				goed1.Visible = true;
				goedx.Visible = true;
			}

			else if (lbTel3.Text == "39")
			{
				lbTel3.Text = "40";
				lb19a.Text = "98";
				goed1.Visible = true;
				goedx.Visible = true;
			}

			else if (lbTel3.Text == "45")
			{
				lbTel3.Text = "46";
				lb5a.Text = "60";
				goed1.Visible = true;
				goedx.Visible = true;
			}

			else if (lbTel3.Text == "79")
			{
				lbTel3.Text = "80";
				lb19a.Text = "87";
				goed1.Visible = true;
				goedx.Visible = true;
			}

			else
			{
				// Reached when no counter is at a step that expects 19. No counter changes, so the
				// exercise stays at the same step.
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}

		/// <summary>
		/// Every click on 20 counts as wrong, whatever the counters hold. It is also the only
		/// handler here that makes bthulp visible.
		/// </summary>
		private void lb20_Click(object sender, EventArgs e)
		{	
			fout1.Visible = true;
			bthulp.Visible = true;
			foutx.Visible = true;
		}

		/// <summary>
		/// TextChanged fires on every edit, so each keystroke is judged at once. With single-digit
		/// answers, the first typed character decides the outcome.
		/// </summary>
		private void tbT_TextChanged(object sender, EventArgs e)
		{
			// tbT is paired with lbTel4 values 1, 5, 11, 15, 21, 25, 31, 35, 41 and 45. For
			// example, with lbTel4 at "1", typing "2" here moves it to "2", which hands the next
			// step to tbE.
			if (lbTel4.Text == "1" && tbT.Text == "2")
			{
				// Once the counter moves past a tbT step, further typing in tbT matches no branch
				// until lbTel4 reaches another tbT value. A second digit typed after a correct one
				// is therefore ignored.
				lbTel4.Text = "2";
				goed1.Visible = true;
				goedx.Visible = true;

			}

			else if (lbTel4.Text == "1" && tbT.Text != "2" && tbT.Text != "")
			{
				// Clearing the box raises TextChanged again with an empty string. No branch
				// matches "": the correct branches need a specific digit and the wrong branches
				// need non-empty text. So the handler does not loop and does not report a second
				// error.
				tbT.Text = "";
				// The box is tinted after a wrong answer. Nothing in these handlers resets the
				// colour on a correct answer.
				tbT.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}

			else if(lbTel4.Text == "5" && tbT.Text == "5")
			{
				lbTel4.Text = "6";
				goed1.Visible = true;
				goedx.Visible = true;

			}

			else if (lbTel4.Text == "5" && tbT.Text != "5" && tbT.Text != "")
			{
				tbT.Text = "";
				tbT.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}

			else if (lbTel4.Text == "11" && tbT.Text == "9")
			{
				lbTel4.Text = "12";
				goed1.Visible = true;
				goedx.Visible = true;

			}

			else if (lbTel4.Text == "11" && tbT.Text != "9" && tbT.Text != "")
			{
				tbT.Text = "";
				tbT.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}
			else if (lbTel4.Text == "15" && tbT.Text == "4")
			{
				lbTel4.Text = "16";
				goed1.Visible = true;
				goedx.Visible = true;

			}

			else if (lbTel4.Text == "15" && tbT.Text != "4" && tbT.Text != "")
			{
				tbT.Text = "";
				tbT.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}
			else if (lbTel4.Text == "21" && tbT.Text == "2")
			{
				lbTel4.Text = "22";
				goed1.Visible = true;
				goedx.Visible = true;

			}

			else if (lbTel4.Text == "21" && tbT.Text != "2" && tbT.Text != "")
			{
				tbT.Text = "";
				tbT.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}
			else if (lbTel4.Text == "25" && tbT.Text == "7")
			{
				lbTel4.Text = "26";
				goed1.Visible = true;
				goedx.Visible = true;

			}

			else if (lbTel4.Text == "25" && tbT.Text != "7" && tbT.Text != "")
			{
				tbT.Text = "";
				tbT.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}
			else if (lbTel4.Text == "31" && tbT.Text == "6")
			{
				lbTel4.Text = "32";
				goed1.Visible = true;
				goedx.Visible = true;

			}

			else if (lbTel4.Text == "31" && tbT.Text != "6" && tbT.Text != "")
			{
				tbT.Text = "";
				tbT.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}
			else if (lbTel4.Text == "35" && tbT.Text == "3")
			{
				lbTel4.Text = "36";
				goed1.Visible = true;
				goedx.Visible = true;

			}

			else if (lbTel4.Text == "35" && tbT.Text != "3" && tbT.Text != "")
			{
				tbT.Text = "";
				tbT.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}
			else if (lbTel4.Text == "41" && tbT.Text == "8")
			{
				lbTel4.Text = "42";
				goed1.Visible = true;
				goedx.Visible = true;

			}

			else if (lbTel4.Text == "41" && tbT.Text != "8" && tbT.Text != "")
			{
				tbT.Text = "";
				tbT.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}
			else if (lbTel4.Text == "45" && tbT.Text == "1")
			{
				lbTel4.Text = "46";
				goed1.Visible = true;
				goedx.Visible = true;

			}

			else if (lbTel4.Text == "45" && tbT.Text != "1" && tbT.Text != "")
			{
				tbT.Text = "";
				tbT.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}

		/// <summary>
		/// Runs the same check for tbE at lbTel4 values 2, 6, 12, 16, 22, 26, 32, 36, 42 and 46.
		/// Unlike tbT and tbTa, a correct answer here shows goed2.
		/// </summary>
		private void tbE_TextChanged(object sender, EventArgs e)
		{
			// Continuing the trace: with lbTel4 at "2" after a correct tbT entry, typing "7" here
			// moves it to "3" and passes control to tbTa.
			if (lbTel4.Text == "2" && tbE.Text == "7")
			{
				lbTel4.Text = "3";
				goed2.Visible = true;
				goedx.Visible = true;

			}

			else if (lbTel4.Text == "2" && tbE.Text != "7" && tbE.Text != "")
			{
				// Same clear-and-tint rule as tbT. The cleared text fires the handler once more
				// but falls through every branch.
				tbE.Text = "";
				tbE.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}

			else if (lbTel4.Text == "6" && tbE.Text == "4")
			{
				lbTel4.Text = "7";
				goed2.Visible = true;
				goedx.Visible = true;

			}

			else if (lbTel4.Text == "6" && tbE.Text != "4" && tbE.Text != "")
			{
				tbE.Text = "";
				tbE.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}

			else if (lbTel4.Text == "12" && tbE.Text == "1")
			{
				lbTel4.Text = "13";
				goed2.Visible = true;
				goedx.Visible = true;

			}

			else if (lbTel4.Text == "12" && tbE.Text != "1" && tbE.Text != "")
			{
				tbE.Text = "";
				tbE.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}

			else if (lbTel4.Text == "16" && tbE.Text == "8")
			{
				lbTel4.Text = "17";
				goed2.Visible = true;
				goedx.Visible = true;

			}

			else if (lbTel4.Text == "16" && tbE.Text != "8" && tbE.Text != "")
			{
				tbE.Text = "";
				tbE.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}

			else if (lbTel4.Text == "22" && tbE.Text == "4")
			{
				lbTel4.Text = "23";
				goed2.Visible = true;
				goedx.Visible = true;

			}

			else if (lbTel4.Text == "22" && tbE.Text != "4" && tbE.Text != "")
			{
				tbE.Text = "";
				tbE.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}

			else if (lbTel4.Text == "26" && tbE.Text == "9")
			{
				lbTel4.Text = "27";
				goed2.Visible = true;
				goedx.Visible = true;

			}

			else if (lbTel4.Text == "26" && tbE.Text != "9" && tbE.Text != "")
			{
				tbE.Text = "";
				tbE.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}

			else if (lbTel4.Text == "32" && tbE.Text == "7")
			{
				lbTel4.Text = "33";
				goed2.Visible = true;
				goedx.Visible = true;

			}

			else if (lbTel4.Text == "32" && tbE.Text != "7" && tbE.Text != "")
			{
				tbE.Text = "";
				tbE.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}

			else if (lbTel4.Text == "36" && tbE.Text == "5")
			{
				lbTel4.Text = "37";
				goed2.Visible = true;
				goedx.Visible = true;

			}

			else if (lbTel4.Text == "36" && tbE.Text != "5" && tbE.Text != "")
			{
				tbE.Text = "";
				tbE.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}

			else if (lbTel4.Text == "42" && tbE.Text == "9")
			{
				lbTel4.Text = "43";
				goed2.Visible = true;
				goedx.Visible = true;

			}

			else if (lbTel4.Text == "42" && tbE.Text != "9" && tbE.Text != "")
			{
				tbE.Text = "";
				tbE.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}

			else if (lbTel4.Text == "46" && tbE.Text == "4")
			{
				// Last tbE step: 46 becomes 47, which only tbTa recognises.
				lbTel4.Text = "47";

				goed2.Visible = true;
				goedx.Visible = true;
			}

			else if (lbTel4.Text == "46" && tbE.Text != "4" && tbE.Text != "")
			{
				tbE.Text = "";
				tbE.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}

		/// <summary>
		/// Checks tbTa at lbTel4 values 3, 7, 13, 17, 23, 27, 33, 37, 43 and 47, each one step
		/// after a tbE value. Completing the trace, "7" at step 3 moves lbTel4 to "4". None of the
		/// three text handlers matches 4, 8 to 10, 14 and similar values, so typing has no effect
		/// at those steps.
		/// </summary>
		private void tbTa_TextChanged(object sender, EventArgs e)
		{
			// A wrong digit only shows fout labels and clears the box; the counter stays put, so
			// the same answer is asked again.
			if (lbTel4.Text == "3" && tbTa.Text == "7")
			{
				lbTel4.Text = "4";
				goed1.Visible = true;
				goedx.Visible = true;
			}

			else if (lbTel4.Text == "3" && tbTa.Text != "7" && tbTa.Text != "")
			{
				// Emptying the text re-enters this handler with "", which matches nothing, so only
				// one error is shown per wrong entry.
				tbTa.Text = "";
				tbTa.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}

			else if (lbTel4.Text == "7" && tbTa.Text == "4")
			{
				lbTel4.Text = "8";
				goed1.Visible = true;
				goedx.Visible = true;
			}
				 
			else if (lbTel4.Text == "7" && tbTa.Text != "4" && tbTa.Text != "")
			{
				tbTa.Text = "";
				tbTa.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}

			else if (lbTel4.Text == "13" && tbTa.Text == "1")
			{
				lbTel4.Text = "14";
				goed1.Visible = true;
				goedx.Visible = true;
			}

			else if (lbTel4.Text == "13" && tbTa.Text != "1" && tbTa.Text != "")
			{
				tbTa.Text = "";
				tbTa.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}

			else if (lbTel4.Text == "17" && tbTa.Text == "8")
			{
				lbTel4.Text = "18";
				goed1.Visible = true;
				goedx.Visible = true;
			}

			else if (lbTel4.Text == "17" && tbTa.Text != "8" && tbTa.Text != "")
			{
				tbTa.Text = "";
				tbTa.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}

			else if (lbTel4.Text == "23" && tbTa.Text == "4")
			{
				lbTel4.Text = "24";
				goed1.Visible = true;
				goedx.Visible = true;
			}

			else if (lbTel4.Text == "23" && tbTa.Text != "4" && tbTa.Text != "")
			{
				tbTa.Text = "";
				tbTa.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}

			else if (lbTel4.Text == "27" && tbTa.Text == "9")
			{
				lbTel4.Text = "28";
				goed1.Visible = true;
				goedx.Visible = true;
			}

			else if (lbTel4.Text == "27" && tbTa.Text != "9" && tbTa.Text != "")
			{
				tbTa.Text = "";
				tbTa.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}

			else if (lbTel4.Text == "33" && tbTa.Text == "7")
			{
				lbTel4.Text = "34";
				goed1.Visible = true;
				goedx.Visible = true;
			}

			else if (lbTel4.Text == "33" && tbTa.Text != "7" && tbTa.Text != "")
			{
				tbTa.Text = "";
				tbTa.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}

			else if (lbTel4.Text == "37" && tbTa.Text == "5")
			{
				lbTel4.Text = "38";
				goed1.Visible = true;
				goedx.Visible = true;
			}

			else if (lbTel4.Text == "37" && tbTa.Text != "5" && tbTa.Text != "")
			{
				tbTa.Text = "";
				tbTa.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}

			else if (lbTel4.Text == "43" && tbTa.Text == "9")
			{
				lbTel4.Text = "44";
				goed1.Visible = true;
				goedx.Visible = true;
			}

			else if (lbTel4.Text == "43" && tbTa.Text != "9" && tbTa.Text != "")
			{
				tbTa.Text = "";
				tbTa.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}

			else if (lbTel4.Text == "47" && tbTa.Text == "4")
			{
				// Final step of the cycle: 47 becomes 48. None of tbT, tbE or tbTa has a branch
				// for 48, so after this all three boxes stop reacting to input.
				lbTel4.Text = "48";
				goed1.Visible = true;
				goedx.Visible = true;
			}

			else if (lbTel4.Text == "47" && tbTa.Text != "4" && tbTa.Text != "")
			{
				tbTa.Text = "";
				tbTa.BackColor = Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
	}

}
