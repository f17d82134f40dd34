/*
 * Checks clicks on the grid cells lb4 to lb52 against a target number held as two digit labels,
 * Som1 for the first digit and Som2 for the second. If a clicked cell already has text, the
 * handler only shows pic0. If the cell is empty and its condition matches, it writes the dividend
 * into the cell, shows zon and goedx, and puts the equation "dividend : divisor = quotient" into
 * raadx. Many of these success branches also show one of Panel1b1 to Panel1b4 and copy the same
 * three numbers into that panel's deeltal, deler and quot labels. Any other click shows fout1 and
 * foutx, and so does every click on a handler that has no condition. No handler here hides goedx,
 * fout1 or foutx again, and the single-digit cases read the counters lbTel2 and lbTel4 as numbers,
 * so those labels need numeric text.
 */
namespace Deeltallenveld_2
{
	public partial class deeltallenveld_2 : System.Windows.Forms.Form
	{
		/// <summary>
		/// The cell's own text is tested first, so a cell already filled by an earlier correct
		/// click only shows pic0 and never repeats its success branch.
		/// </summary>
		private void lb4_Click(object sender, System.EventArgs e)
		{
			if (lb4.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som2.Text == "4" & Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(lbTel2.Text) != 0d)
			{
				// This branch runs when Som2 is "4" and lbTel2 is not 0. Because & does not
				// short-circuit, lbTel2 is converted on every click that reaches this test, even
				// when Som2 holds another digit.
				lb4.Text = "4";
				zon.Visible = true;
				Panel1b1.Visible = true;
				raadx.Text = "4 : 4   =   1";
				// Single-digit values are written with two leading spaces, as in "  4". Two-digit
				// values are written without them, as deeltal1 "12" in lb16 shows.
				deeltal1.Text = "  4";
				deler1.Text = "  4";
				quot1.Text = "  1";
				goedx.Visible = true;
			}
			else if (Som2.Text == "4" & Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(lbTel2.Text) != 0d)
			{
				lb4.Text = "4";
				zon.Visible = true;
				raadx.Text = "1 x 4   =   4";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		/// <summary>
		/// This handler has no success path, so any click counts as wrong. The same holds for lb6,
		/// lb7, lb8 and the other handlers below that contain only these two lines.
		/// </summary>
		private void lb5_Click(object sender, System.EventArgs e)
		{
			fout1.Visible = true;
			foutx.Visible = true;
		}
		private void lb6_Click(object sender, System.EventArgs e)
		{
			fout1.Visible = true;
			foutx.Visible = true;
		}
		private void lb7_Click(object sender, System.EventArgs e)
		{
			fout1.Visible = true;
			foutx.Visible = true;
		}
		private void lb8_Click(object sender, System.EventArgs e)
		{
			fout1.Visible = true;
			foutx.Visible = true;
		}
		private void lb9_Click(object sender, System.EventArgs e)
		{
			if (lb9.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som2.Text == "9" & Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(lbTel2.Text) != 0d)
			{
				// Only Som2 and lbTel2 are tested here; Som1 is not read. The cell is filled with
				// "9" and the equation 9 : 9 = 1 goes into Panel1b1.
				lb9.Text = "9";
				zon.Visible = true;
				Panel1b1.Visible = true;
				raadx.Text = "9 : 9   =   1";
				deeltal1.Text = "9";
				deler1.Text = "  9";
				quot1.Text = "  1";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb10_Click(object sender, System.EventArgs e)
		{
			if (lb10.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "1" & Som2.Text == "0")
			{
				// For a two-digit target both digit labels are compared as strings. Som1 "1" and
				// Som2 "0" give the dividend 10, which goes into the cell and into the equation 10
				// : 10 = 1.
				lb10.Text = "10";
				zon.Visible = true;
				Panel1b1.Visible = true;
				raadx.Text = "10 : 10   =   1";
				deeltal1.Text = "10";
				deler1.Text = "10";
				quot1.Text = "  1";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb11_Click(object sender, System.EventArgs e)
		{
			fout1.Visible = true;
			foutx.Visible = true;
		}
		private void lb12_Click(object sender, System.EventArgs e)
		{
			if (lb12.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som2.Text == "4" & Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(lbTel2.Text) != 0d)
			{
				// The lbTel2 branch is tested before the lbTel4 branch. So with Som2 "4" and both
				// counters above 0, this branch runs and Panel1b3 is shown.
				lb12.Text = "4";
				zon.Visible = true;
				Panel1b3.Visible = true;
				raadx.Text = "4 : 2   =   2";
				deeltal3.Text = "  4";
				deler3.Text = "  2";
				quot3.Text = "  2";
				goedx.Visible = true;
			}
			else if (Som2.Text == "4" & Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(lbTel4.Text) > 1d)
			{
				// This branch is reached only when Som2 is "4", lbTel2 is 0 and lbTel4 is above 1,
				// for example lbTel2 "0" and lbTel4 "2". It hides raady and shows no panel.
				lb12.Text = "4";
				raady.Visible = false;
				zon.Visible = true;
				raadx.Text = "4 : 2   =   2";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb13_Click(object sender, System.EventArgs e)
		{
			fout1.Visible = true;
			foutx.Visible = true;
		}
		private void lb14_Click(object sender, System.EventArgs e)
		{
			fout1.Visible = true;
			foutx.Visible = true;
		}
		private void lb15_Click(object sender, System.EventArgs e)
		{
			if (lb15.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "1" & Som2.Text == "0")
			{
				// Target 10 is also accepted by lb10 and lb42. Here the numbers go into Panel1b4's
				// labels as 10 : 5 = 2, and each success branch fills the trio numbered like the
				// panel it shows.
				lb15.Text = "10";
				zon.Visible = true;
				Panel1b4.Visible = true;
				raadx.Text = "10 : 5   =   2";
				deeltal4.Text = "10";
				deler4.Text = "  5";
				quot4.Text = "  2";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb16_Click(object sender, System.EventArgs e)
		{
			if (lb16.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "1" & Som2.Text == "2")
			{
				// Som1 "1" and Som2 "2" also satisfy lb24, lb33 and lb52. The same target 12 is
				// therefore accepted by four cells with divisors 6, 4, 3 and 2.
				lb16.Text = "12";
				zon.Visible = true;
				Panel1b1.Visible = true;
				raadx.Text = "12 : 6   =   2";
				deeltal1.Text = "12";
				deler1.Text = "  6";
				quot1.Text = "  2";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb17_Click(object sender, System.EventArgs e)
		{
			if (lb17.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "1" & Som2.Text == "4")
			{
				// Unlike lb16, this success branch shows no panel, so only raadx shows 14 : 7 = 2.
				lb17.Text = "14";
				zon.Visible = true;
				raadx.Text = "14 : 7   =   2";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb18_Click(object sender, System.EventArgs e)
		{
			if (lb18.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "1" & Som2.Text == "6" & Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(lbTel2.Text) != 0d)
			{
				// All three tests must match: Som1 "1", Som2 "6" and a lbTel2 other than 0. With
				// lbTel2 at "0" the click falls to the error labels even though the digits match,
				// because there is no second branch.
				lb18.Text = "16";
				zon.Visible = true;
				Panel1b1.Visible = true;
				raadx.Text = "16 : 8   =   2";
				deeltal1.Text = "16";
				deler1.Text = "  8";
				quot1.Text = "  2";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb19_Click(object sender, System.EventArgs e)
		{
			if (lb19.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "1" & Som2.Text == "8")
			{
				lb19.Text = "18";
				zon.Visible = true;
				Panel1b1.Visible = true;
				raadx.Text = "18 : 9   =   2";
				deeltal1.Text = "18";
				deler1.Text = "  9";
				quot1.Text = "  2";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb20_Click(object sender, System.EventArgs e)
		{
			if (lb20.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "2" & Som2.Text == "0")
			{
				// Target 20 is accepted here with divisor 10 into Panel1b1, by lb35 with divisor 5
				// into Panel1b4, and by lb44 with divisor 4 into Panel1b3.
				lb20.Text = "20";
				zon.Visible = true;
				Panel1b1.Visible = true;
				raadx.Text = "20 : 10   =   2";
				deeltal1.Text = "20";
				deler1.Text = "10";
				quot1.Text = "  2";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb21_Click(object sender, System.EventArgs e)
		{
			fout1.Visible = true;
			foutx.Visible = true;
		}
		private void lb22_Click(object sender, System.EventArgs e)
		{
			fout1.Visible = true;
			foutx.Visible = true;
		}
		private void lb23_Click(object sender, System.EventArgs e)
		{
			if (lb23.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som2.Text == "9" & Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(lbTel2.Text) > 0d)
			{
				// Here lbTel2 must be above 0. A value of 0 moves the check on to the lbTel4 test
				// below.
				lb23.Text = "9";
				zon.Visible = true;
				Panel1b3.Visible = true;
				raadx.Text = "9 : 3   =   3";
				deeltal3.Text = "  9";
				deler3.Text = "  3";
				quot3.Text = "  3";
				goedx.Visible = true;
			}
			else if (Som2.Text == "9" & Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(lbTel4.Text) > 1d)
			{
				// This branch runs with Som2 "9", lbTel2 not above 0 and lbTel4 above 1. Like
				// lb12's second branch, it hides raady and fills no panel.
				lb23.Text = "9";
				raady.Visible = false;
				zon.Visible = true;
				raadx.Text = "9 : 3   =   3";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb24_Click(object sender, System.EventArgs e)
		{
			if (lb24.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "1" & Som2.Text == "2")
			{
				// The divisor 4 and quotient 3 go into Panel1b3. That is the same panel lb12 and
				// lb23 use, so a later correct click on one of those cells overwrites these
				// labels.
				lb24.Text = "12";
				zon.Visible = true;
				Panel1b3.Visible = true;
				raadx.Text = "12 : 4   =   3";
				deeltal3.Text = "12";
				deler3.Text = "  4";
				quot3.Text = "  3";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb25_Click(object sender, System.EventArgs e)
		{
			if (lb25.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "1" & Som2.Text == "5")
			{
				// This branch shows no panel. Target 15 also fits lb43, which shows 15 : 3 = 5 in
				// raadx.
				lb25.Text = "15";
				zon.Visible = true;
				raadx.Text = "15 : 5   =   3";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb26_Click(object sender, System.EventArgs e)
		{
			if (lb26.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "1" & Som2.Text == "8")
			{
				lb26.Text = "18";
				zon.Visible = true;
				Panel1b3.Visible = true;
				raadx.Text = "18 : 6   =   3";
				deeltal3.Text = "18";
				deler3.Text = "  6";
				quot3.Text = "  3";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb27_Click(object sender, System.EventArgs e)
		{
			if (lb27.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "2" & Som2.Text == "1")
			{
				lb27.Text = "21";
				zon.Visible = true;
				raadx.Text = "21 : 7   =   3";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb28_Click(object sender, System.EventArgs e)
		{
			if (lb28.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "2" & Som2.Text == "4")
			{
				// Target 24 is also accepted by lb36, which fills Panel1b2 with 24 : 6 = 4 instead
				// of filling Panel1b4 with 24 : 8 = 3.
				lb28.Text = "24";
				zon.Visible = true;
				Panel1b4.Visible = true;
				raadx.Text = "24 : 8   =   3";
				deeltal4.Text = "24";
				deler4.Text = "  8";
				quot4.Text = "  3";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb29_Click(object sender, System.EventArgs e)
		{
			if (lb29.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "2" & Som2.Text == "7")
			{
				lb29.Text = "27";
				zon.Visible = true;
				raadx.Text = "27 : 9   =   3";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb30_Click(object sender, System.EventArgs e)
		{
			if (lb30.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "3" & Som2.Text == "0")
			{
				// Target 30 is accepted here with divisor 10 into Panel1b1, and by lb46 with
				// divisor 6 into Panel1b3.
				lb30.Text = "30";
				zon.Visible = true;
				Panel1b1.Visible = true;
				raadx.Text = "30 : 10   =   3";
				deeltal1.Text = "30";
				deler1.Text = "10";
				quot1.Text = "  3";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb31_Click(object sender, System.EventArgs e)
		{
			if (lb31.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som2.Text == "4" & Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(lbTel2.Text) != 0d)
			{
				// The equation 4 : 1 = 4 goes into Panel1b2. The same Som2 "4" target is also
				// accepted by lb4 and lb12, with divisors 4 and 2.
				lb31.Text = "4";
				zon.Visible = true;
				Panel1b2.Visible = true;
				raadx.Text = "4 : 1   =   4";
				deeltal2.Text = "  4";
				deler2.Text = "  1";
				quot2.Text = "  4";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb32_Click(object sender, System.EventArgs e)
		{
			fout1.Visible = true;
			foutx.Visible = true;
		}
		private void lb33_Click(object sender, System.EventArgs e)
		{
			if (lb33.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "1" & Som2.Text == "2")
			{
				lb33.Text = "12";
				zon.Visible = true;
				Panel1b4.Visible = true;
				raadx.Text = "12 : 3   =   4";
				deeltal4.Text = "12";
				deler4.Text = "  3";
				quot4.Text = "  4";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb34_Click(object sender, System.EventArgs e)
		{
			if (lb34.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "1" & Som2.Text == "6" & Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(lbTel2.Text) != 0d)
			{
				// With Som1 "1", Som2 "6", lbTel2 "0" and lbTel4 "3", this first test fails and
				// the branch below runs instead.
				lb34.Text = "16";
				zon.Visible = true;
				Panel1b3.Visible = true;
				raadx.Text = "16 : 4   =   4";
				deeltal3.Text = "16";
				deler3.Text = "  4";
				quot3.Text = "  4";
				goedx.Visible = true;
			}
			else if (Som1.Text == "1" & Som2.Text == "6" & Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(lbTel4.Text) != 0d)
			{
				// This writes the same dividend and equation as the branch above, but it hides
				// raady and shows no panel.
				lb34.Text = "16";
				zon.Visible = true;
				raady.Visible = false;
				raadx.Text = "16 : 4   =   4";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb35_Click(object sender, System.EventArgs e)
		{
			if (lb35.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "2" & Som2.Text == "0")
			{
				lb35.Text = "20";
				zon.Visible = true;
				Panel1b4.Visible = true;
				raadx.Text = "20 : 5   =   4";
				deeltal4.Text = "20";
				deler4.Text = "  5";
				quot4.Text = "  4";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb36_Click(object sender, System.EventArgs e)
		{
			if (lb36.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "2" & Som2.Text == "4")
			{
				lb36.Text = "24";
				zon.Visible = true;
				Panel1b2.Visible = true;
				// Panel1b2 is also written by lb31, lb39 and lb52. Whichever of these cells is
				// solved last decides what the panel shows.
				raadx.Text = "24 : 6   =   4";
				deeltal2.Text = "24";
				deler2.Text = "  6";
				quot2.Text = "  4";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb37_Click(object sender, System.EventArgs e)
		{
			if (lb37.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "2" & Som2.Text == "8")
			{
				lb37.Text = "28";
				zon.Visible = true;
				raadx.Text = "28 : 7   =   4";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb38_Click(object sender, System.EventArgs e)
		{
			if (lb38.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "3" & Som2.Text == "2")
			{
				lb38.Text = "32";
				zon.Visible = true;
				raadx.Text = "32 : 8   =   4";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb39_Click(object sender, System.EventArgs e)
		{
			if (lb39.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "3" & Som2.Text == "6" & Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(lbTel2.Text) != 0d)
			{
				// The lbTel2 test comes first, as in lb34. With both counters other than 0, this
				// panel branch wins.
				lb39.Text = "36";
				zon.Visible = true;
				Panel1b2.Visible = true;
				raadx.Text = "36 : 9   =   4";
				deeltal2.Text = "36";
				deler2.Text = "  9";
				quot2.Text = "  4";
				goedx.Visible = true;
			}
			else if (Som1.Text == "3" & Som2.Text == "6" & Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(lbTel4.Text) != 0d)
			{
				// Unlike the matching branch in lb34, this lbTel4 path does not touch raady.
				lb39.Text = "36";
				zon.Visible = true;
				raadx.Text = "36 : 9   =   4";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb40_Click(object sender, System.EventArgs e)
		{
			if (lb40.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "4" & Som2.Text == "0")
			{
				// Target 40 goes here with divisor 10 into Panel1b1. lb48 accepts the same target
				// with divisor 8 and quotient 5 into Panel1b3.
				lb40.Text = "40";
				zon.Visible = true;
				Panel1b1.Visible = true;
				raadx.Text = "40 : 10   =   4";
				deeltal1.Text = "40";
				deler1.Text = "10";
				quot1.Text = "  4";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb41_Click(object sender, System.EventArgs e)
		{
			fout1.Visible = true;
			foutx.Visible = true;
		}
		private void lb42_Click(object sender, System.EventArgs e)
		{
			if (lb42.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "1" & Som2.Text == "0")
			{
				// Som1 "1" and Som2 "0" give the dividend 10. With divisor 2 the quotient is 5,
				// and all three numbers are written to Panel1b3.
				lb42.Text = "10";
				zon.Visible = true;
				Panel1b3.Visible = true;
				raadx.Text = "10 : 2   =   5";
				deeltal3.Text = "10";
				deler3.Text = "  2";
				quot3.Text = "  5";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb43_Click(object sender, System.EventArgs e)
		{
			if (lb43.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "1" & Som2.Text == "5")
			{
				lb43.Text = "15";
				zon.Visible = true;
				raadx.Text = "15 : 3   =   5";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb44_Click(object sender, System.EventArgs e)
		{
			if (lb44.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "2" & Som2.Text == "0")
			{
				lb44.Text = "20";
				zon.Visible = true;
				Panel1b3.Visible = true;
				raadx.Text = "20 : 4   =   5";
				deeltal3.Text = "20";
				deler3.Text = "  4";
				quot3.Text = "  5";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb45_Click(object sender, System.EventArgs e)
		{
			if (lb45.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "2" & Som2.Text == "5")
			{
				// This branch shows no panel, so the equation 25 : 5 = 5 appears only in raadx.
				lb45.Text = "25";
				zon.Visible = true;
				raadx.Text = "25 : 5   =   5";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb46_Click(object sender, System.EventArgs e)
		{
			if (lb46.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "3" & Som2.Text == "0")
			{
				lb46.Text = "30";
				zon.Visible = true;
				Panel1b3.Visible = true;
				raadx.Text = "30 : 6   =   5";
				deeltal3.Text = "30";
				deler3.Text = "  6";
				quot3.Text = "  5";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb47_Click(object sender, System.EventArgs e)
		{
			if (lb47.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "3" & Som2.Text == "5")
			{
				lb47.Text = "35";
				zon.Visible = true;
				raadx.Text = "35 : 7   =   5";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb48_Click(object sender, System.EventArgs e)
		{
			if (lb48.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "4" & Som2.Text == "0")
			{
				lb48.Text = "40";
				zon.Visible = true;
				Panel1b3.Visible = true;
				raadx.Text = "40 : 8   =   5";
				deeltal3.Text = "40";
				deler3.Text = "  8";
				quot3.Text = "  5";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb49_Click(object sender, System.EventArgs e)
		{
			if (lb49.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "4" & Som2.Text == "5")
			{
				// This branch shows no panel. It is the only handler here that accepts the target
				// 45.
				lb49.Text = "45";
				zon.Visible = true;
				raadx.Text = "45 : 9   =   5";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
		private void lb50_Click(object sender, System.EventArgs e)
		{
			// Like lb5, this handler has no success path, and the same holds for lb51.
			fout1.Visible = true;
			foutx.Visible = true;
		}
		private void lb51_Click(object sender, System.EventArgs e)
		{
			fout1.Visible = true;
			foutx.Visible = true;
		}
		private void lb52_Click(object sender, System.EventArgs e)
		{
			if (lb52.Text != "")
			{
				pic0.Visible = true;
			}
			else if (Som1.Text == "1" & Som2.Text == "2")
			{
				// This is the fourth cell that accepts target 12. The divisor 2 and quotient 6 go
				// into Panel1b2.
				lb52.Text = "12";
				zon.Visible = true;
				Panel1b2.Visible = true;
				raadx.Text = "12 : 2   =   6";
				deeltal2.Text = "12";
				deler2.Text = "  2";
				quot2.Text = "  6";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}
	}
}
