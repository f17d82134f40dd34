/*
 * Checks the text typed into som3 against an expected answer that depends on the step shown in
 * lbTel5 or lbTel6. lbTel5 is tested first, across its steps 3, 7, 13, 17, 23, 27, 33, 37, 43 and
 * 47. lbTel6 is reached only when lbTel5 holds none of those values, or when som3 is empty. A
 * correct entry moves that counter up by one and shows goed1 and goedx. Any other non-empty entry
 * clears som3, turns it LightSkyBlue and shows fout1 and foutx. Empty text and unlisted counter
 * values change nothing.
 */
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Windows.Forms;

namespace Honderdreeks
{
	public partial class honderdreeks : global::System.Windows.Forms.Form
	{
		/// <summary>
		/// Runs on every change to som3's text, including the change made when a wrong-answer
		/// branch clears it. That second call sees an empty box. Every correct branch needs a
		/// specific digit and every wrong branch needs non-empty text, so the second call matches
		/// nothing and the handler cannot loop.
		/// </summary>
		private void som3_TextChanged_1(object sender, EventArgs e)
		{
            // CompareString with false does a binary, case-sensitive comparison and returns 0 on
            // equality. Each step is a pair: a "correct" branch, then a "wrong" branch for the
            // same counter value. With lbTel5 at "3", typing "7" sets lbTel5 to "4" and shows
            // goed1 and goedx.
            if (Operators.CompareString(lbTel5.Text, "3", false) == 0 && Operators.CompareString(som3.Text, "7", false) == 0) {
                // The advanced values ("4", "8", "14" and so on) have no branch of their own.
                // After a correct answer, later typing falls through to the lbTel6 checks, or is
                // ignored if lbTel6 is also at an unlisted value.
                lbTel5.Text = "4";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel5.Text, "3", false) == 0 && Operators.CompareString(som3.Text, "7", false) != 0 && Operators.CompareString(som3.Text, "", false) != 0) {
                // Clearing the box lets the user retype at the same step. The counter is not
                // changed here, so the same answer is expected again.
                som3.Text = "";
                // The correct branches never reset this colour, and no branch hides fout1, foutx,
                // goed1 or goedx. Once shown, these indicators stay visible as far as this method
                // goes.
                som3.BackColor = System.Drawing.Color.LightSkyBlue;
                fout1.Visible = true;
                foutx.Visible = true;
            }
            else if (Operators.CompareString(lbTel5.Text, "7", false) == 0 && Operators.CompareString(som3.Text, "4", false) == 0) {
                lbTel5.Text = "8";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel5.Text, "7", false) == 0 && Operators.CompareString(som3.Text, "4", false) != 0 && Operators.CompareString(som3.Text, "", false) != 0) {
                som3.Text = "";
                som3.BackColor = System.Drawing.Color.LightSkyBlue;
                fout1.Visible = true;
                foutx.Visible = true;
            }
            else if (Operators.CompareString(lbTel5.Text, "13", false) == 0 && Operators.CompareString(som3.Text, "1", false) == 0) {
                lbTel5.Text = "14";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel5.Text, "13", false) == 0 && Operators.CompareString(som3.Text, "1", false) != 0 && Operators.CompareString(som3.Text, "", false) != 0) {
                som3.Text = "";
                som3.BackColor = System.Drawing.Color.LightSkyBlue;
                fout1.Visible = true;
                foutx.Visible = true;
            }
            else if (Operators.CompareString(lbTel5.Text, "17", false) == 0 && Operators.CompareString(som3.Text, "8", false) == 0) {
                lbTel5.Text = "18";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel5.Text, "17", false) == 0 && Operators.CompareString(som3.Text, "8", false) != 0 && Operators.CompareString(som3.Text, "", false) != 0) {
                som3.Text = "";
                som3.BackColor = System.Drawing.Color.LightSkyBlue;
                fout1.Visible = true;
                foutx.Visible = true;
            }
            else if (Operators.CompareString(lbTel5.Text, "23", false) == 0 && Operators.CompareString(som3.Text, "3", false) == 0) {
                lbTel5.Text = "24";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel5.Text, "23", false) == 0 && Operators.CompareString(som3.Text, "3", false) != 0 && Operators.CompareString(som3.Text, "", false) != 0) {
                som3.Text = "";
                som3.BackColor = System.Drawing.Color.LightSkyBlue;
                fout1.Visible = true;
                foutx.Visible = true;
            }
            else if (Operators.CompareString(lbTel5.Text, "27", false) == 0 && Operators.CompareString(som3.Text, "9", false) == 0) {
                lbTel5.Text = "28";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel5.Text, "27", false) == 0 && Operators.CompareString(som3.Text, "9", false) != 0 && Operators.CompareString(som3.Text, "", false) != 0) {
                som3.Text = "";
                som3.BackColor = System.Drawing.Color.LightSkyBlue;
                fout1.Visible = true;
                foutx.Visible = true;
            }
            else if (Operators.CompareString(lbTel5.Text, "33", false) == 0 && Operators.CompareString(som3.Text, "7", false) == 0) {
                lbTel5.Text = "34";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel5.Text, "33", false) == 0 && Operators.CompareString(som3.Text, "7", false) != 0 && Operators.CompareString(som3.Text, "", false) != 0) {
                som3.Text = "";
                som3.BackColor = System.Drawing.Color.LightSkyBlue;
                fout1.Visible = true;
                foutx.Visible = true;
            }
            else if (Operators.CompareString(lbTel5.Text, "37", false) == 0 && Operators.CompareString(som3.Text, "5", false) == 0) {
                lbTel5.Text = "38";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel5.Text, "37", false) == 0 && Operators.CompareString(som3.Text, "5", false) != 0 && Operators.CompareString(som3.Text, "", false) != 0) {
                som3.Text = "";
                som3.BackColor = System.Drawing.Color.LightSkyBlue;
                fout1.Visible = true;
                foutx.Visible = true;
            }
            else if (Operators.CompareString(lbTel5.Text, "43", false) == 0 && Operators.CompareString(som3.Text, "9", false) == 0) {
                lbTel5.Text = "44";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel5.Text, "43", false) == 0 && Operators.CompareString(som3.Text, "9", false) != 0 && Operators.CompareString(som3.Text, "", false) != 0) {
                som3.Text = "";
                som3.BackColor = System.Drawing.Color.LightSkyBlue;
                fout1.Visible = true;
                foutx.Visible = true;
            }
            else if (Operators.CompareString(lbTel5.Text, "47", false) == 0 && Operators.CompareString(som3.Text, "2", false) == 0) {
                lbTel5.Text = "48";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel5.Text, "47", false) == 0 && Operators.CompareString(som3.Text, "2", false) != 0 && Operators.CompareString(som3.Text, "", false) != 0) {
                // A wrong answer at a listed lbTel5 step ends the chain here. lbTel6 is never
                // consulted for it, even if lbTel6 is also at a listed step.
                som3.Text = "";
                som3.BackColor = System.Drawing.Color.LightSkyBlue;
                fout1.Visible = true;
                foutx.Visible = true;
            }
			else if (Operators.CompareString(lbTel6.Text, "3", false) == 0 && Operators.CompareString(som3.Text, "9", false) == 0) {
				lbTel6.Text = "4";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel6.Text, "3", false) == 0 && Operators.CompareString(som3.Text, "9", false) != 0 && Operators.CompareString(som3.Text, "", false) != 0) {
				som3.Text = "";
				som3.BackColor = System.Drawing.Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}
			else if (Operators.CompareString(lbTel6.Text, "7", false) == 0 && Operators.CompareString(som3.Text, "7", false) == 0) {
				lbTel6.Text = "8";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel6.Text, "7", false) == 0 && Operators.CompareString(som3.Text, "7", false) != 0 && Operators.CompareString(som3.Text, "", false) != 0) {
				som3.Text = "";
				som3.BackColor = System.Drawing.Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}
			else if (Operators.CompareString(lbTel6.Text, "13", false) == 0 && Operators.CompareString(som3.Text, "7", false) == 0) {
				lbTel6.Text = "14";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel6.Text, "13", false) == 0 && Operators.CompareString(som3.Text, "7", false) != 0 && Operators.CompareString(som3.Text, "", false) != 0) {
				som3.Text = "";
				som3.BackColor = System.Drawing.Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}
			else if (Operators.CompareString(lbTel6.Text, "17", false) == 0 && Operators.CompareString(som3.Text, "6", false) == 0) {
				lbTel6.Text = "18";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel6.Text, "17", false) == 0 && Operators.CompareString(som3.Text, "6", false) != 0 && Operators.CompareString(som3.Text, "", false) != 0) {
				som3.Text = "";
				som3.BackColor = System.Drawing.Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}
			else if (Operators.CompareString(lbTel6.Text, "23", false) == 0 && Operators.CompareString(som3.Text, "2", false) == 0) {
				lbTel6.Text = "24";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel6.Text, "23", false) == 0 && Operators.CompareString(som3.Text, "2", false) != 0 && Operators.CompareString(som3.Text, "", false) != 0) {
				som3.Text = "";
				som3.BackColor = System.Drawing.Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}
			else if (Operators.CompareString(lbTel6.Text, "27", false) == 0 && Operators.CompareString(som3.Text, "1", false) == 0) {
				lbTel6.Text = "28";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel6.Text, "27", false) == 0 && Operators.CompareString(som3.Text, "1", false) != 0 && Operators.CompareString(som3.Text, "", false) != 0) {
				som3.Text = "";
				som3.BackColor = System.Drawing.Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}
			else if (Operators.CompareString(lbTel6.Text, "33", false) == 0 && Operators.CompareString(som3.Text, "8", false) == 0) {
				lbTel6.Text = "34";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel6.Text, "33", false) == 0 && Operators.CompareString(som3.Text, "8", false) != 0 && Operators.CompareString(som3.Text, "", false) != 0) {
				som3.Text = "";
				som3.BackColor = System.Drawing.Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}
			else if (Operators.CompareString(lbTel6.Text, "37", false) == 0 && Operators.CompareString(som3.Text, "9", false) == 0) {
				lbTel6.Text = "38";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel6.Text, "37", false) == 0 && Operators.CompareString(som3.Text, "9", false) != 0 && Operators.CompareString(som3.Text, "", false) != 0) {
				som3.Text = "";
				som3.BackColor = System.Drawing.Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}
			else if (Operators.CompareString(lbTel6.Text, "43", false) == 0 && Operators.CompareString(som3.Text, "7", false) == 0) {
				lbTel6.Text = "44";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel6.Text, "43", false) == 0 && Operators.CompareString(som3.Text, "7", false) != 0 && Operators.CompareString(som3.Text, "", false) != 0) {
				som3.Text = "";
				som3.BackColor = System.Drawing.Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}
			else if (Operators.CompareString(lbTel6.Text, "47", false) == 0 && Operators.CompareString(som3.Text, "0", false) == 0) {
				lbTel6.Text = "48";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel6.Text, "47", false) == 0 && Operators.CompareString(som3.Text, "0", false) != 0 && Operators.CompareString(som3.Text, "", false) != 0) {
				// If som3 is non-empty but neither counter sits at a listed value, no branch
				// matches. The method then returns without touching any control.
				som3.Text = "";
				som3.BackColor = System.Drawing.Color.LightSkyBlue;
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
	}
}
