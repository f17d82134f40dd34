/*
 * Drives the digit buttons 0 to 3 of a multiplication exercise, where an answer is typed one digit
 * at a time and checked against a step counter kept as text. The counter in lbTel1 is tried first,
 * and lbTel3 only when lbTel1 matches none of a handler's steps. In most branches a first-digit
 * step writes Som1, shows goed1 and adds one to the counter. The following second-digit step
 * writes Som2, places the whole product in a numbered grid label, blanks nearby grid labels,
 * writes the equation to raadx and shows goed2 and goedx. A digit that fits no step shows fout1
 * and foutx and leaves both counters as they were.
 */
using System;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;
using AxWMPLib;
using System.Data.SqlServerCe;

namespace Productenveld_2
{
	public partial class productenveld_2 : System.Windows.Forms.Form
	{
		 /// <summary>
		 /// Handles the 0 key. Here 0 is the second digit of 20, 40, 10 or 30 on the even lbTel1
		 /// steps, and the hundreds zeros of 100 on lbTel3. Every test is an exact string
		 /// comparison. A counter text that holds the same number in another form, such as with a
		 /// leading zero or a space, matches no branch and ends in the error branch.
		 /// </summary>
		 private void Klik0_Click_1(object sender, EventArgs e)
		{
			// Worked case: at step 1, Klik2 wrote 2 into Som1 and moved the counter to 2. Pressing
			// 0 now completes 2 x 10 = 20 and sets the counter to 3. At step 3 only Klik2
			// responds, which starts the next product with a first digit of 2.
			if (lbTel1.Text == "2")
			{
				lbTel1.Text = "3";
				// The product label's number follows 100 + 10 × (first factor − 1) + second
				// factor. For 2 x 10 that is 100 + 10 + 10 = 120, so the result goes to lb120.
				lb120.Text = "20";
				Som2.Text = "0";
				goed2.Visible = true;
				Panel1b1.Visible = true;
				raadx.Text = "  2 x 10   =   20";
				fact1a.Text = "  2";
				fact1b.Text = "10";
				prod1.Text = "20";
				// Blanks the two labels whose numbers are 10 lower and 10 higher than lb120. Each
				// non-square product blanks two labels that differ from its own by 1 or by 10.
				lb110.Text = "";
				lb130.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel1.Text == "4")
			{
				lbTel1.Text = "5";
				lb192.Text = "20";
				Som2.Text = "0";
				goed2.Visible = true;
				Panel1b2.Visible = true;
				raadx.Text = "10 x 2   =   20";
				fact2a.Text = "10";
				fact2b.Text = "  2";
				prod2.Text = "20";
				lb191.Text = "";
				lb193.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel1.Text == "6")
			{
				lbTel1.Text = "7";
				lb144.Text = "20";
				Som2.Text = "0";
				goed2.Visible = true;
				Panel1b3.Visible = true;
				raadx.Text = "5 x 4   =   20";
				fact3a.Text = "  5";
				fact3b.Text = "  4";
				prod3.Text = "20";
				lb143.Text = "";
				lb145.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel1.Text == "8")
			{
				lbTel1.Text = "9";
				lb135.Text = "20";
				Som2.Text = "0";
				goed2.Visible = true;
				Panel1b4.Visible = true;
				// In this handler, only this Panel1b4 branch also makes keer4, fact4b, is4 and
				// prod4 visible. The later Panel1b4 branches for 40, 10 and 30 set only the text
				// of those labels.
				keer4.Visible = true;
				fact4b.Visible = true;
				is4.Visible = true;
				prod4.Visible = true;
				raadx.Text = "4 x 5   =   20";
				fact4a.Text = "  4";
				fact4b.Text = "  5";
				prod4.Text = "20";
				lb125.Text = "";
				lb145.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel1.Text == "10")
			{
				// Overwrites fact1a, fact1b and prod1, which step 2 had set for 2 x 10. Each panel
				// position therefore shows only the latest equation written to it.
				lbTel1.Text = "11";
				lb140.Text = "40";
				Som2.Text = "0";
				goed2.Visible = true;
				Panel1b1.Visible = true;
				raadx.Text = "4 x 10   =   40";
				fact1a.Text = "  4";
				fact1b.Text = "10";
				prod1.Text = "40";
				lb130.Text = "";
				lb150.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel1.Text == "12")
			{
				lbTel1.Text = "13";
				lb194.Text = "40";
				Som2.Text = "0";
				goed2.Visible = true;
				Panel1b2.Visible = true;
				raadx.Text = "10 x 4   =   40";
				fact2a.Text = "10";
				fact2b.Text = "  4";
				prod2.Text = "40";
				lb193.Text = "";
				lb195.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel1.Text == "14")
			{
				lbTel1.Text = "15";
				lb148.Text = "40";
				Som2.Text = "0";
				goed2.Visible = true;
				Panel1b3.Visible = true;
				raadx.Text = "5 x 8   =   40";
				fact3a.Text = "  5";
				fact3b.Text = "  8";
				prod3.Text = "40";
				lb147.Text = "";
				lb149.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel1.Text == "16")
			{
				lbTel1.Text = "17";
				lb175.Text = "40";
				Som2.Text = "0";
				goed2.Visible = true;
				Panel1b4.Visible = true;
				raadx.Text = "8 x 5   =   40";
				fact4a.Text = "  8";
				fact4b.Text = "  5";
				prod4.Text = "40";
				lb165.Text = "";
				lb185.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel1.Text == "18")
			{
				lbTel1.Text = "19";
				lb110.Text = "10";
				Som2.Text = "0";
				goed2.Visible = true;
				Panel1b1.Visible = true;
				raadx.Text = "1 x 10   =   10";
				fact1a.Text = "  1";
				fact1b.Text = "10";
				prod1.Text = "10";
				lb120.Text = "";
				lb130.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel1.Text == "20")
			{
				lbTel1.Text = "21";
				lb191.Text = "10";
				Som2.Text = "0";
				goed2.Visible = true;
				Panel1b2.Visible = true;
				raadx.Text = "10 x 1   =   10";
				fact2a.Text = "10";
				fact2b.Text = "  1";
				prod2.Text = "10";
				lb192.Text = "";
				lb193.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel1.Text == "22")
			{
				lbTel1.Text = "23";
				lb142.Text = "10";
				Som2.Text = "0";
				goed2.Visible = true;
				Panel1b3.Visible = true;
				raadx.Text = "5 x 2   =   10";
				fact3a.Text = "  5";
				fact3b.Text = "  2";
				prod3.Text = "10";
				lb141.Text = "";
				lb143.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel1.Text == "24")
			{
				lbTel1.Text = "25";
				lb115.Text = "10";
				Som2.Text = "0";
				goed2.Visible = true;
				Panel1b4.Visible = true;
				raadx.Text = "2 x 5   =   10";
				fact4a.Text = "  2";
				fact4b.Text = "  5";
				prod4.Text = "10";
				lb105.Text = "";
				lb125.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel1.Text == "26")
			{
				lbTel1.Text = "27";
				lb130.Text = "30";
				Som2.Text = "0";
				goed2.Visible = true;
				Panel1b1.Visible = true;
				raadx.Text = "3 x 10   =   30";
				fact1a.Text = "  3";
				fact1b.Text = "10";
				prod1.Text = "30";
				lb120.Text = "";
				lb140.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel1.Text == "28")
			{
				lbTel1.Text = "29";
				lb193.Text = "30";
				Som2.Text = "0";
				goed2.Visible = true;
				Panel1b2.Visible = true;
				raadx.Text = "10 x 3   =   30";
				fact2a.Text = "10";
				fact2b.Text = "  3";
				prod2.Text = "30";
				lb192.Text = "";
				lb194.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel1.Text == "30")
			{
				lbTel1.Text = "31";
				lb146.Text = "30";
				Som2.Text = "0";
				goed2.Visible = true;
				Panel1b3.Visible = true;
				raadx.Text = "5 x 6   =   30";
				fact3a.Text = "  5";
				fact3b.Text = "  6";
				prod3.Text = "30";
				lb145.Text = "";
				lb147.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel1.Text == "32")
			{
				lbTel1.Text = "33";
				lb155.Text = "30";
				Som2.Text = "0";
				goed2.Visible = true;
				Panel1b4.Visible = true;
				raadx.Text = "6 x 5   =   30";
				fact4a.Text = "  6";
				fact4b.Text = "  5";
				prod4.Text = "30";
				lb145.Text = "";
				lb165.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel3.Text == "20")
			{
				// The hundreds path: Klik1 at lbTel3 step 19 put 1 into Hon1 and set the counter
				// to 20. This first 0 fills Hon2. There is no whole number between 20 and 21, so
				// the marker "20-" gives the second 0 a step of its own. Without it, step 21 would
				// already belong to Klik1's next first-digit step.
				lbTel3.Text = "20-";
				Hon2.Text = "0";
				goed1.Visible = true;
			}
			else if (lbTel3.Text == "20-")
			{
				lbTel3.Text = "21";
				// 10 x 10 follows the same numbering: 100 + 90 + 10 = 200. It blanks four labels,
				// as the square products do.
				lb200.Text = "100";
				Hon3.Text = "0";
				goed2.Visible = true;
				raadx.Text = "10 x 10  =  100";
				lb180.Text = "";
				lb190.Text = "";
				lb198.Text = "";
				lb199.Text = "";
				goedx.Visible = true;
			}
			else
			{
				// No counter is changed, so pressing the right key afterwards still matches the
				// step that was expected.
				fout1.Visible = true;
				foutx.Visible = true;
			}
			// Runs after the error branch as well as the matching branches, whenever aan is
			// visible. Assigning URL makes the Windows Media Player control load that file.
			if (aan.Visible == true)
			{
				audio.URL = "C:\\Cyrono-cd\\Geluiden\\Media\\goed4.wav";
			}
		}
		/// <summary>
		/// Handles the 1 key. On lbTel1 it serves only first-digit steps: it writes 1 into Som1,
		/// shows goed1 and adds one to the counter. On lbTel3 it also completes 1 x 1, 9 x 9 and
		/// the two products 21, and starts the hundreds of 100.
		/// </summary>
		private void Klik1_Click_1(object sender, EventArgs e)
		{
			// Step 17 leads into step 18, where Klik0 completes 1 x 10 = 10. The other odd steps
			// here pair the same way with the second digit of 10 or 12.
			if (lbTel1.Text == "17")
			{
				lbTel1.Text = "18";
				Som1.Text = "1";
				goed1.Visible = true;
			}
			else if (lbTel1.Text == "19")
			{
				lbTel1.Text = "20";
				Som1.Text = "1";
				goed1.Visible = true;
			}
			else if (lbTel1.Text == "21")
			{
				lbTel1.Text = "22";
				Som1.Text = "1";
				goed1.Visible = true;
			}
			else if (lbTel1.Text == "23")
			{
				lbTel1.Text = "24";
				Som1.Text = "1";
				goed1.Visible = true;
			}
			else if (lbTel1.Text == "33")
			{
				lbTel1.Text = "34";
				Som1.Text = "1";
				goed1.Visible = true;
			}
			else if (lbTel1.Text == "35")
			{
				lbTel1.Text = "36";
				Som1.Text = "1";
				goed1.Visible = true;
			}
			else if (lbTel1.Text == "37")
			{
				lbTel1.Text = "38";
				Som1.Text = "1";
				goed1.Visible = true;
			}
			else if (lbTel1.Text == "39")
			{
				lbTel1.Text = "40";
				Som1.Text = "1";
				goed1.Visible = true;
			}
			else if (lbTel1.Text == "49")
			{
				lbTel1.Text = "50";
				Som1.Text = "1";
				goed1.Visible = true;
			}
			else if (lbTel1.Text == "51")
			{
				lbTel1.Text = "52";
				Som1.Text = "1";
				goed1.Visible = true;
			}
			else if (lbTel1.Text == "53")
			{
				lbTel1.Text = "54";
				Som1.Text = "1";
				goed1.Visible = true;
			}
			else if (lbTel1.Text == "55")
			{
				lbTel1.Text = "56";
				Som1.Text = "1";
				goed1.Visible = true;
			}
			else if (lbTel1.Text == "63")
			{
				lbTel1.Text = "64";
				Som1.Text = "1";
				goed1.Visible = true;
			}
			else if (lbTel1.Text == "65")
			{
				lbTel1.Text = "66";
				Som1.Text = "1";
				goed1.Visible = true;
			}
			else if (lbTel1.Text == "67")
			{
				lbTel1.Text = "68";
				Som1.Text = "1";
				goed1.Visible = true;
			}
			else if (lbTel3.Text == "1")
			{
				lbTel3.Text = "3";
				lb101.Text = "1";
				Som2.Text = "1";
				goed2.Visible = true;
				raadx.Text = "1 x 1   =   1";
				lb102.Text = "";
				lb103.Text = "";
				lb111.Text = "";
				lb121.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel3.Text == "7")
			{
				lbTel3.Text = "8";
				Som1.Text = "1";
				goed1.Visible = true;
			}
			else if (lbTel3.Text == "19")
			{
				// Writes the hundreds digit of 100 into Hon1 instead of Som1. Klik0 then needs two
				// further presses of 0, at steps 20 and "20-".
				lbTel3.Text = "20";
				Hon1.Text = "1";
				goed1.Visible = true;
			}
			else if (lbTel3.Text == "21")
			{
				lbTel3.Text = "22";
				Som1.Text = "1";
				goed1.Visible = true;
			}
			else if (lbTel3.Text == "23")
			{
				lbTel3.Text = "24";
				Som1.Text = "1";
				goed1.Visible = true;
			}
			else if (lbTel3.Text == "37")
			{
				lbTel3.Text = "38";
				Som1.Text = "1";
				goed1.Visible = true;
			}
			else if (lbTel3.Text == "39")
			{
				lbTel3.Text = "40";
				Som1.Text = "1";
				goed1.Visible = true;
			}
			else if (lbTel3.Text == "18")
			{
				// 9 x 9 is a square, so it blanks four labels: lb188 and lb190, which differ by 1,
				// and lb179 and lb199, which differ by 10.
				lbTel3.Text = "19";
				lb189.Text = "81";
				Som2.Text = "1";
				goed2.Visible = true;
				raadx.Text = "9 x 9   =   81";
				lb188.Text = "";
				lb190.Text = "";
				lb179.Text = "";
				lb199.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel3.Text == "26")
			{
				lbTel3.Text = "27";
				lb127.Text = "21";
				Som2.Text = "1";
				goed2.Visible = true;
				raadx.Text = "3 x 7   =   21";
				lb126.Text = "";
				lb128.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel3.Text == "32")
			{
				lbTel3.Text = "33";
				lb163.Text = "21";
				Som2.Text = "1";
				goed2.Visible = true;
				raadx.Text = "7 x 3   =   21";
				lb153.Text = "";
				lb173.Text = "";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
			if (aan.Visible == true)
			{
				audio.URL = "C:\\Cyrono-cd\\Geluiden\\Media\\goed4.wav";
			}
		}
		/// <summary>
		/// Handles the 2 key. On lbTel1 it supplies the first digit of 20 and 40 and the second
		/// digit of 12. On lbTel3 it supplies first digits at the odd steps and completes 32, 72
		/// and 42 in both factor orders.
		/// </summary>
		private void Klik2_Click_1(object sender, EventArgs e)
		{
			if (lbTel1.Text == "1")
			{
				lbTel1.Text = "2";
				Som1.Text = "2";
				goed1.Visible = true;
			}
			else if (lbTel1.Text == "3")
			{
				lbTel1.Text = "4";
				Som1.Text = "2";
				goed1.Visible = true;
			}
			else if (lbTel1.Text == "5")
			{
				lbTel1.Text = "6";
				Som1.Text = "2";
				goed1.Visible = true;
			}
			else if (lbTel1.Text == "7")
			{
				lbTel1.Text = "8";
				Som1.Text = "2";
				goed1.Visible = true;
			}
			else if (lbTel1.Text == "41")
			{
				lbTel1.Text = "42";
				Som1.Text = "2";
				goed1.Visible = true;
			}
			else if (lbTel1.Text == "43")
			{
				lbTel1.Text = "44";
				Som1.Text = "2";
				goed1.Visible = true;
			}
			else if (lbTel1.Text == "45")
			{
				lbTel1.Text = "46";
				Som1.Text = "2";
				goed1.Visible = true;
			}
			else if (lbTel1.Text == "47")
			{
				lbTel1.Text = "48";
				Som1.Text = "2";
				goed1.Visible = true;
			}
			else if (lbTel1.Text == "34")
			{
				lbTel1.Text = "35";
				lb116.Text = "12";
				Som2.Text = "2";
				goed2.Visible = true;
				Panel1b1.Visible = true;
				raadx.Text = "2 x 6   =   12";
				fact1a.Text = " 2";
				fact1b.Text = " 6";
				prod1.Text = "12";
				lb115.Text = "";
				lb117.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel1.Text == "36")
			{
				lbTel1.Text = "37";
				lb152.Text = "12";
				Som2.Text = "2";
				goed2.Visible = true;
				Panel1b2.Visible = true;
				raadx.Text = "6 x 2   =   12";
				fact2a.Text = " 6";
				fact2b.Text = " 2";
				prod2.Text = "12";
				lb142.Text = "";
				lb162.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel1.Text == "38")
			{
				lbTel1.Text = "39";
				lb124.Text = "12";
				Som2.Text = "2";
				goed2.Visible = true;
				Panel1b3.Visible = true;
				raadx.Text = "3 x 4   =   12";
				fact3a.Text = " 3";
				fact3b.Text = " 4";
				prod3.Text = "12";
				lb123.Text = "";
				lb125.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel1.Text == "40")
			{
				lbTel1.Text = "41";
				lb133.Text = "12";
				Som2.Text = "2";
				goed2.Visible = true;
				Panel1b4.Visible = true;
				raadx.Text = "4 x 3   =   12";
				fact4a.Text = " 4";
				fact4b.Text = " 3";
				prod4.Text = "12";
				lb123.Text = "";
				lb143.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel3.Text == "9")
			{
				lbTel3.Text = "10";
				Som1.Text = "2";
				goed1.Visible = true;
			}
			else if (lbTel3.Text == "25")
			{
				lbTel3.Text = "26";
				Som1.Text = "2";
				goed1.Visible = true;
			}
			else if (lbTel3.Text == "27")
			{
				lbTel3.Text = "28";
				Som1.Text = "2";
				goed1.Visible = true;
			}
			else if (lbTel3.Text == "29")
			{
				lbTel3.Text = "30";
				Som1.Text = "2";
				goed1.Visible = true;
			}
			else if (lbTel3.Text == "31")
			{
				lbTel3.Text = "32";
				Som1.Text = "2";
				goed1.Visible = true;
			}
			else if (lbTel3.Text == "33")
			{
				lbTel3.Text = "34";
				Som1.Text = "2";
				goed1.Visible = true;
			}
			else if (lbTel3.Text == "35")
			{
				lbTel3.Text = "36";
				Som1.Text = "2";
				goed1.Visible = true;
			}
			else if (lbTel3.Text == "42")
			{
				lbTel3.Text = "43";
				lb138.Text = "32";
				Som2.Text = "2";
				goed2.Visible = true;
				raadx.Text = "4 x 8   =   32";
				lb137.Text = "";
				lb139.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel3.Text == "44")
			{
				lbTel3.Text = "45";
				lb174.Text = "32";
				Som2.Text = "2";
				goed2.Visible = true;
				raadx.Text = "8 x 4   =   32";
				lb164.Text = "";
				lb184.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel3.Text == "54")
			{
				lbTel3.Text = "55";
				lb188.Text = "72";
				Som2.Text = "2";
				goed2.Visible = true;
				raadx.Text = "9 x 8   =   72";
				lb178.Text = "";
				lb198.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel3.Text == "56")
			{
				lbTel3.Text = "57";
				lb179.Text = "72";
				Som2.Text = "2";
				goed2.Visible = true;
				raadx.Text = "8 x 9   =   72";
				lb178.Text = "";
				lb180.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel3.Text == "68")
			{
				lbTel3.Text = "69";
				lb166.Text = "42";
				Som2.Text = "2";
				goed2.Visible = true;
				raadx.Text = "7 x 6   =   42";
				lb156.Text = "";
				lb176.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel3.Text == "70")
			{
				lbTel3.Text = "71";
				lb157.Text = "42";
				Som2.Text = "2";
				goed2.Visible = true;
				raadx.Text = "6 x 7   =   42";
				lb156.Text = "";
				lb158.Text = "";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
			if (aan.Visible == true)
			{
				audio.URL = "C:\\Cyrono-cd\\Geluiden\\Media\\goed4.wav";
			}
		}
		/// <summary>
		/// Handles the 3 key. On lbTel1 it gives the tens digit of 30 and 36 at odd steps. On
		/// lbTel3 it gives first digits and completes 63 in both orders. It never touches the
		/// Panel1b or fact labels.
		/// </summary>
		private void Klik3_Click_1(object sender, EventArgs e)
		{
			if (lbTel1.Text == "25")
			{
				lbTel1.Text = "26";
				Som1.Text = "3";
				goed1.Visible = true;
			}
			else if (lbTel1.Text == "27")
			{
				lbTel1.Text = "28";
				Som1.Text = "3";
				goed1.Visible = true;
			}
			else if (lbTel1.Text == "29")
			{
				lbTel1.Text = "30";
				Som1.Text = "3";
				goed1.Visible = true;
			}
			else if (lbTel1.Text == "31")
			{
				lbTel1.Text = "32";
				Som1.Text = "3";
				goed1.Visible = true;
			}
			else if (lbTel1.Text == "57")
			{
				lbTel1.Text = "58";
				Som1.Text = "3";
				goed1.Visible = true;
			}
			else if (lbTel1.Text == "59")
			{
				lbTel1.Text = "60";
				Som1.Text = "3";
				goed1.Visible = true;
			}
			else if (lbTel1.Text == "61")
			{
				lbTel1.Text = "62";
				Som1.Text = "3";
				goed1.Visible = true;
			}
			else if (lbTel3.Text == "11")
			{
				lbTel3.Text = "12";
				Som1.Text = "3";
				goed1.Visible = true;
			}
			else if (lbTel3.Text == "41")
			{
				lbTel3.Text = "42";
				Som1.Text = "3";
				goed1.Visible = true;
			}
			else if (lbTel3.Text == "43")
			{
				lbTel3.Text = "44";
				Som1.Text = "3";
				goed1.Visible = true;
			}
			else if (lbTel3.Text == "57")
			{
				lbTel3.Text = "58";
				Som1.Text = "3";
				goed1.Visible = true;
			}
			else if (lbTel3.Text == "61")
			{
				lbTel3.Text = "62";
				Som1.Text = "3";
				goed1.Visible = true;
			}
			else if (lbTel3.Text == "71")
			{
				lbTel3.Text = "72";
				Som1.Text = "3";
				goed1.Visible = true;
			}
			else if (lbTel3.Text == "79")
			{
				lbTel3.Text = "80";
				Som1.Text = "3";
				goed1.Visible = true;
			}
			else if (lbTel3.Text == "76")
			{
				lbTel3.Text = "77";
				lb187.Text = "63";
				Som2.Text = "3";
				goed2.Visible = true;
				raadx.Text = "9 x 7   =   63";
				lb177.Text = "";
				lb197.Text = "";
				goedx.Visible = true;
			}
			else if (lbTel3.Text == "78")
			{
				lbTel3.Text = "79";
				lb169.Text = "63";
				Som2.Text = "3";
				goed2.Visible = true;
				raadx.Text = "7 x 9   =   63";
				lb168.Text = "";
				lb170.Text = "";
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
			if (aan.Visible == true)
			{
				audio.URL = "C:\\Cyrono-cd\\Geluiden\\Media\\goed4.wav";
			}
		}
	}
}
