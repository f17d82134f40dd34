/*
 * Handles the digit buttons four to nine and clicks on three field labels of a division exercise,
 * where entering a product's digits fills that product into a numbered cell and shows the division
 * it belongs to. Two text labels, lbTel1 and lbTel3, act as step counters: each digit handler
 * tests lbTel1 against fixed step values first, then lbTel3, and on a match advances that counter,
 * puts the digit in Som1 or Som2 and shows the tick labels. In the traced cases Som1 takes the
 * first digit of a two-digit product and the following step puts the last digit in Som2, fills the
 * cell, colours it LemonChiffon, empties the labels numbered one or ten away and writes the
 * division into raadx. A digit that matches no step shows fout1 and foutx and returns without
 * touching either counter, so the same step waits for another digit. Only a matching branch
 * reaches the sound step at the end of a handler.
 */
using System;
using System.Drawing;
using System.Web;
using System.Windows;
using System.Windows.Forms;
using System.Data.SqlServerCe;

namespace Deeltallenveld_2
{
	public partial class deeltallenveld_2: System.Windows.Forms.Form
	{
		/// <summary>
		/// Digit 4 handler: a single else-if chain keyed on the counter's current text, so one
		/// click fires at most one branch and moves the exercise exactly one step forward.
		/// </summary>
		private void Klik4_Click_1(System.Object sender,EventArgs e)
		{
			
			// lbTel1 is tested before lbTel3 in every chain here, so when lbTel1 holds a listed
			// value, lbTel3 is never consulted for that click.
			if (string.Compare(lbTel1.Text, "9", false) == 0) {
				// First-digit steps, such as 9 to 10, only advance the counter, set Som1 and show
				// goed1; no cell changes until the following step supplies Som2.
				lbTel1.Text = "10";
				Som1.Text = "4";
				goed1.Visible = true;
			} else if (string.Compare(lbTel1.Text, "11", false) == 0) {
				lbTel1.Text = "12";
				Som1.Text = "4";
				goed1.Visible = true;
			} else if (string.Compare(lbTel1.Text, "13", false) == 0) {
				lbTel1.Text = "14";
				Som1.Text = "4";
				goed1.Visible = true;
			} else if (string.Compare(lbTel1.Text, "15", false) == 0) {
				lbTel1.Text = "16";
				Som1.Text = "4";
				goed1.Visible = true;
				
			} else if (string.Compare(lbTel1.Text, "42", false) == 0) {
				// Worked case: with lbTel1 at 42, pressing 4 sets it to 43, writes 24 into lb154
				// and shows 24 : 4 = 6 in raadx.
				lbTel1.Text = "43";
				lb154.Text = "24";
				lb154.BackColor = Color.LemonChiffon;
				Som2.Text = "4";
				goed2.Visible = true;
				// lbTel1 branches also copy the division into one of four panel rows, deeltal,
				// deler and quot 1 to 4. Any later branch using the same row number overwrites
				// what an earlier one wrote there.
				Panel1b1.Visible = true;
				raadx.Text = "24 : 4   =   6";
				deeltal1.Text = "24";
				// Divisor and quotient carry two leading spaces, while the dividend carries none.
				deler1.Text = "  4";
				quot1.Text = "  6";
				// The emptied labels are numbered ten below and ten above the filled lb154.
				lb144.Text = "";
				lb164.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel1.Text, "44", false) == 0) {
				lbTel1.Text = "45";
				lb136.Text = "24";
				lb136.BackColor = Color.LemonChiffon;
				Som2.Text = "4";
				goed2.Visible = true;
				Panel1b2.Visible = true;
				raadx.Text = "24 : 6   =   4";
				deeltal2.Text = "24";
				deler2.Text = "  6";
				quot2.Text = "  4";
				lb135.Text = "";
				lb137.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel1.Text, "46", false) == 0) {
				lbTel1.Text = "47";
				lb173.Text = "24";
				lb173.BackColor = Color.LemonChiffon;
				Som2.Text = "4";
				goed2.Visible = true;
				Panel1b3.Visible = true;
				raadx.Text = "24 : 3   =   8";
				deeltal3.Text = "24";
				deler3.Text = "  3";
				quot3.Text = "  8";
				lb163.Text = "";
				lb183.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel1.Text, "48", false) == 0) {
				lbTel1.Text = "49";
				lb128.Text = "24";
				lb128.BackColor = Color.LemonChiffon;
				Som2.Text = "4";
				goed2.Visible = true;
				Panel1b4.Visible = true;
				raadx.Text = "24 : 8   =   3";
				deeltal4.Text = "24";
				deler4.Text = "  8";
				quot4.Text = "  3";
				lb127.Text = "";
				lb129.Text = "";
				goedx.Visible = true;
				
			} else if (string.Compare(lbTel1.Text, "75", false) == 0) {
				// Product 4 has one digit, so there is no Som1 step and the counter jumps by two,
				// 75 to 77; the next branch then accepts 4 again at 77.
				lbTel1.Text = "77";
				lb104.Text = "4";
				lb104.BackColor = Color.LemonChiffon;
				Som2.Text = "4";
				goed2.Visible = true;
				Panel1b1.Visible = true;
				raadx.Text = "4 : 4   =   1";
				deeltal1.Text = "4";
				deler1.Text = "  4";
				quot1.Text = "  1";
				// Here the emptied labels are numbered one below and above lb104, not ten.
				lb103.Text = "";
				lb105.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel1.Text, "77", false) == 0) {
				lbTel1.Text = "79";
				lb131.Text = "4";
				lb131.BackColor = Color.LemonChiffon;
				Som2.Text = "4";
				goed2.Visible = true;
				Panel1b2.Visible = true;
				raadx.Text = "4 : 1   =   4";
				deeltal2.Text = "4";
				deler2.Text = "  1";
				quot2.Text = "  4";
				lb121.Text = "";
				lb141.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel1.Text, "79", false) == 0) {
				lbTel1.Text = "81";
				lb112.Text = "4";
				lb112.BackColor = Color.LemonChiffon;
				Som2.Text = "4";
				goed2.Visible = true;
				Panel1b3.Visible = true;
				raadx.Text = "4 : 2   =   2";
				deeltal3.Text = "4";
				deler3.Text = "  2";
				quot3.Text = "  2";
				// When divisor and quotient are equal, as in 4 : 2 = 2, four labels are emptied,
				// those one and ten away from the cell; the unequal cases here empty only two.
				lb102.Text = "";
				lb122.Text = "";
				lb111.Text = "";
				lb113.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel3.Text, "13", false) == 0) {
				// lbTel3 first-digit steps. For example, 13 to 14 sets Som1 to 4, and the Klik9
				// branch at 14 then completes 49.
				lbTel3.Text = "14";
				Som1.Text = "4";
				goed1.Visible = true;
			} else if (string.Compare(lbTel3.Text, "45", false) == 0) {
				lbTel3.Text = "46";
				Som1.Text = "4";
				goed1.Visible = true;
			} else if (string.Compare(lbTel3.Text, "47", false) == 0) {
				lbTel3.Text = "48";
				Som1.Text = "4";
				goed1.Visible = true;
			} else if (string.Compare(lbTel3.Text, "63", false) == 0) {
				lbTel3.Text = "64";
				Som1.Text = "4";
				goed1.Visible = true;
			} else if (string.Compare(lbTel3.Text, "65", false) == 0) {
				lbTel3.Text = "66";
				Som1.Text = "4";
				goed1.Visible = true;
			} else if (string.Compare(lbTel3.Text, "67", false) == 0) {
				lbTel3.Text = "68";
				Som1.Text = "4";
				goed1.Visible = true;
			} else if (string.Compare(lbTel3.Text, "69", false) == 0) {
				lbTel3.Text = "70";
				Som1.Text = "4";
				goed1.Visible = true;
			} else if (string.Compare(lbTel3.Text, "3", false) == 0) {
				// Same cell and division as the lbTel1 step at 79, but lbTel3 branches never show
				// a panel row or fill deeltal, deler or quot. The one-digit product again moves
				// the counter by two, 3 to 5.
				lbTel3.Text = "5";
				lb112.Text = "4";
				lb112.BackColor = Color.LemonChiffon;
				Som2.Text = "4";
				goed2.Visible = true;
				raadx.Text = "4 : 2   =   2";
				lb102.Text = "";
				lb122.Text = "";
				lb111.Text = "";
				lb113.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel3.Text, "16", false) == 0) {
				// Trace: Klik6 at lbTel3 15 sets Som1 to 6 and the counter to 16; pressing 4 now
				// writes 64 into lb178 and moves to 17.
				lbTel3.Text = "17";
				lb178.Text = "64";
				lb178.BackColor = Color.LemonChiffon;
				Som2.Text = "4";
				goed2.Visible = true;
				raadx.Text = "64 : 8   =   8";
				lb177.Text = "";
				lb179.Text = "";
				lb168.Text = "";
				lb188.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel3.Text, "22", false) == 0) {
				lbTel3.Text = "23";
				lb117.Text = "14";
				lb117.BackColor = Color.LemonChiffon;
				Som2.Text = "4";
				goed2.Visible = true;
				raadx.Text = "14 : 7   =   2";
				lb116.Text = "";
				lb118.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel3.Text, "24", false) == 0) {
				lbTel3.Text = "25";
				lb162.Text = "14";
				lb162.BackColor = Color.LemonChiffon;
				Som2.Text = "4";
				goed2.Visible = true;
				raadx.Text = "14 : 2   =   7";
				lb152.Text = "";
				lb172.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel3.Text, "60", false) == 0) {
				lbTel3.Text = "61";
				lb186.Text = "54";
				lb186.BackColor = Color.LemonChiffon;
				Som2.Text = "4";
				goed2.Visible = true;
				raadx.Text = "54 : 6   =   9";
				lb176.Text = "";
				lb196.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel3.Text, "74", false) == 0) {
				lbTel3.Text = "75";
				lb159.Text = "54";
				lb159.BackColor = Color.LemonChiffon;
				Som2.Text = "4";
				goed2.Visible = true;
				raadx.Text = "54 : 9   =   6";
				lb158.Text = "";
				lb160.Text = "";
				goedx.Visible = true;
				
			} else {
				// No step expects this digit: both error labels appear, and the counters, Som1,
				// Som2 and the tick labels stay as they were.
				fout1.Visible = true;
				foutx.Visible = true;
				// Returning here is what keeps the sound below from playing after a wrong digit.
				return;
			}
			
			// The sound is set whenever aan0 is visible, after a right answer.
			// Setting URL on the Media Player control starts that file. The path is absolute, so
			// the sound only plays where that file exists.
			if (aan0.Visible) {
				audio.URL = "C:\\Cyrono-cd\\Geluiden\\Media\\goed2.wav";
			}
		}
		
		/// <summary>
		/// Digit 5 handler; unlike Klik4 it tests only lbTel3, so a 5 pressed while only lbTel1 is
		/// waiting always counts as wrong.
		/// </summary>
		private void Klik5_Click_1(System.Object sender,EventArgs e)
		{
			
			if (string.Compare(lbTel3.Text, "49", false) == 0) {
				// First-digit steps for products beginning with 5. For example, 49 to 50 leads to
				// Klik6 completing 56 at step 50.
				lbTel3.Text = "50";
				Som1.Text = "5";
				goed1.Visible = true;
			} else if (string.Compare(lbTel3.Text, "51", false) == 0) {
				lbTel3.Text = "52";
				Som1.Text = "5";
				goed1.Visible = true;
			} else if (string.Compare(lbTel3.Text, "59", false) == 0) {
				lbTel3.Text = "60";
				Som1.Text = "5";
				goed1.Visible = true;
			} else if (string.Compare(lbTel3.Text, "73", false) == 0) {
				lbTel3.Text = "74";
				Som1.Text = "5";
				goed1.Visible = true;
				
			} else if (string.Compare(lbTel3.Text, "10", false) == 0) {
				// Five-squared case: four labels around lb145 are emptied, matching the rule for
				// equal divisor and quotient.
				lbTel3.Text = "11";
				lb145.Text = "25";
				lb145.BackColor = Color.LemonChiffon;
				Som2.Text = "5";
				goed2.Visible = true;
				raadx.Text = "25 : 5   =   5";
				lb144.Text = "";
				lb146.Text = "";
				lb135.Text = "";
				lb155.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel3.Text, "38", false) == 0) {
				lbTel3.Text = "39";
				lb125.Text = "15";
				lb125.BackColor = Color.LemonChiffon;
				Som2.Text = "5";
				goed2.Visible = true;
				raadx.Text = "15 : 5   =   3";
				lb124.Text = "";
				lb126.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel3.Text, "40", false) == 0) {
				lbTel3.Text = "41";
				lb143.Text = "15";
				lb143.BackColor = Color.LemonChiffon;
				Som2.Text = "5";
				goed2.Visible = true;
				raadx.Text = "15 : 3   =   5";
				lb133.Text = "";
				lb153.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel3.Text, "58", false) == 0) {
				lbTel3.Text = "59";
				lb165.Text = "35";
				lb165.BackColor = Color.LemonChiffon;
				Som2.Text = "5";
				goed2.Visible = true;
				raadx.Text = "35 : 5   =   7";
				lb155.Text = "";
				lb175.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel3.Text, "62", false) == 0) {
				lbTel3.Text = "63";
				lb147.Text = "35";
				lb147.BackColor = Color.LemonChiffon;
				Som2.Text = "5";
				goed2.Visible = true;
				raadx.Text = "35 : 7   =   5";
				lb146.Text = "";
				lb148.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel3.Text, "64", false) == 0) {
				// Trace: Klik4 at 63 sets Som1 to 4 and the counter to 64; pressing 5 here writes
				// 45 into lb185, shows 45 : 5 = 9 and moves to 65.
				lbTel3.Text = "65";
				lb185.Text = "45";
				lb185.BackColor = Color.LemonChiffon;
				Som2.Text = "5";
				goed2.Visible = true;
				raadx.Text = "45 : 5   =   9";
				lb175.Text = "";
				lb195.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel3.Text, "66", false) == 0) {
				lbTel3.Text = "67";
				lb149.Text = "45";
				lb149.BackColor = Color.LemonChiffon;
				Som2.Text = "5";
				goed2.Visible = true;
				raadx.Text = "45 : 9   =   5";
				lb148.Text = "";
				lb150.Text = "";
				goedx.Visible = true;
			} else {
				fout1.Visible = true;
				foutx.Visible = true;
				return;
			}
			
			// Same sound step as in Klik4_Click_1, reached only when a branch above matched.
			if (aan0.Visible) {
				audio.URL = "C:\\Cyrono-cd\\Geluiden\\Media\\goed2.wav";
			}
		}
		
		/// <summary>
		/// Digit 6 handler: lbTel1 steps 58 to 68 complete products with a panel row, and the
		/// lbTel3 steps below complete products or enter a first digit.
		/// </summary>
		private void Klik6_Click_1(System.Object sender,EventArgs e)
		{
			
			// Panel rows 1 to 3 are reused for the 36 and the 16 families, so step 64 overwrites
			// row 1 that step 58 had filled.
			if (string.Compare(lbTel1.Text, "58", false) == 0) {
				lbTel1.Text = "59";
				lb184.Text = "36";
				lb184.BackColor = Color.LemonChiffon;
				Som2.Text = "6";
				goed2.Visible = true;
				Panel1b1.Visible = true;
				raadx.Text = "36 : 4   =   9";
				deeltal1.Text = "36";
				deler1.Text = "  4";
				quot1.Text = "  9";
				lb174.Text = "";
				lb194.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel1.Text, "60", false) == 0) {
				lbTel1.Text = "61";
				lb139.Text = "36";
				lb139.BackColor = Color.LemonChiffon;
				Som2.Text = "6";
				goed2.Visible = true;
				Panel1b2.Visible = true;
				raadx.Text = "36 : 9   =   4";
				deeltal2.Text = "36";
				deler2.Text = "  9";
				quot2.Text = "  4";
				lb138.Text = "";
				lb140.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel1.Text, "62", false) == 0) {
				lbTel1.Text = "63";
				lb156.Text = "36";
				lb156.BackColor = Color.LemonChiffon;
				Som2.Text = "6";
				goed2.Visible = true;
				Panel1b3.Visible = true;
				raadx.Text = "36 : 6   =   6";
				deeltal3.Text = "36";
				deler3.Text = "  6";
				quot3.Text = "  6";
				lb146.Text = "";
				lb166.Text = "";
				lb155.Text = "";
				lb157.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel1.Text, "64", false) == 0) {
				lbTel1.Text = "65";
				lb118.Text = "16";
				lb118.BackColor = Color.LemonChiffon;
				Som2.Text = "6";
				goed2.Visible = true;
				Panel1b1.Visible = true;
				raadx.Text = "16 : 8   =   2";
				deeltal1.Text = "16";
				deler1.Text = "  8";
				quot1.Text = "  2";
				lb117.Text = "";
				lb119.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel1.Text, "66", false) == 0) {
				lbTel1.Text = "67";
				lb172.Text = "16";
				lb172.BackColor = Color.LemonChiffon;
				Som2.Text = "6";
				goed2.Visible = true;
				Panel1b2.Visible = true;
				raadx.Text = "16 : 2   =   8";
				deeltal2.Text = "16";
				deler2.Text = "  2";
				quot2.Text = "  8";
				lb162.Text = "";
				lb182.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel1.Text, "68", false) == 0) {
				lbTel1.Text = "69";
				lb134.Text = "16";
				lb134.BackColor = Color.LemonChiffon;
				Som2.Text = "6";
				goed2.Visible = true;
				Panel1b3.Visible = true;
				raadx.Text = "16 : 4   =   4";
				deeltal3.Text = "16";
				deler3.Text = "  4";
				quot3.Text = "  4";
				lb124.Text = "";
				lb144.Text = "";
				lb133.Text = "";
				lb135.Text = "";
				goedx.Visible = true;
				
			} else if (string.Compare(lbTel3.Text, "15", false) == 0) {
				// Step 15 to 16 stores 6 as the first digit of 64, which Klik4 completes at step
				// 16.
				lbTel3.Text = "16";
				Som1.Text = "6";
				goed1.Visible = true;
			} else if (string.Compare(lbTel3.Text, "75", false) == 0) {
				lbTel3.Text = "76";
				Som1.Text = "6";
				goed1.Visible = true;
			} else if (string.Compare(lbTel3.Text, "77", false) == 0) {
				lbTel3.Text = "78";
				Som1.Text = "6";
				goed1.Visible = true;
				
			} else if (string.Compare(lbTel3.Text, "8", false) == 0) {
				// Same division as the lbTel1 step at 68, written only to the cell and raadx. The
				// counter moves by one because Som1 was already set at an earlier step.
				lbTel3.Text = "9";
				lb134.Text = "16";
				lb134.BackColor = Color.LemonChiffon;
				Som2.Text = "6";
				goed2.Visible = true;
				raadx.Text = "16 : 4   =   4";
				lb124.Text = "";
				lb144.Text = "";
				lb133.Text = "";
				lb135.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel3.Text, "12", false) == 0) {
				lbTel3.Text = "13";
				lb156.Text = "36";
				lb156.BackColor = Color.LemonChiffon;
				Som2.Text = "6";
				goed2.Visible = true;
				raadx.Text = "36 : 6   =   6";
				lb155.Text = "";
				lb157.Text = "";
				lb146.Text = "";
				lb166.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel3.Text, "50", false) == 0) {
				// Trace: Klik5 at 49 sets Som1 to 5 and the counter to 50; pressing 6 here writes
				// 56 into lb168 and shows 56 : 8 = 7.
				lbTel3.Text = "51";
				lb168.Text = "56";
				lb168.BackColor = Color.LemonChiffon;
				Som2.Text = "6";
				goed2.Visible = true;
				raadx.Text = "56 : 8   =   7";
				lb158.Text = "";
				lb178.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel3.Text, "52", false) == 0) {
				lbTel3.Text = "53";
				lb177.Text = "56";
				lb177.BackColor = Color.LemonChiffon;
				Som2.Text = "6";
				goed2.Visible = true;
				raadx.Text = "56 : 7   =   8";
				lb176.Text = "";
				lb178.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel3.Text, "72", false) == 0) {
				// The cell and division match the lbTel1 step at 58, reached through lbTel3 and
				// without a panel row.
				lbTel3.Text = "73";
				lb184.Text = "36";
				lb184.BackColor = Color.LemonChiffon;
				Som2.Text = "6";
				goed2.Visible = true;
				raadx.Text = "36 : 4   =   9";
				lb174.Text = "";
				lb194.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel3.Text, "80", false) == 0) {
				lbTel3.Text = "81";
				lb139.Text = "36";
				lb139.BackColor = Color.LemonChiffon;
				Som2.Text = "6";
				goed2.Visible = true;
				raadx.Text = "36 : 9   =   4";
				lb138.Text = "";
				lb140.Text = "";
				goedx.Visible = true;
				
			} else {
				fout1.Visible = true;
				foutx.Visible = true;
				return;
			}
			
			// Plays only when aan0 is visible, as in the other digit handlers.
			if (aan0.Visible) {
				audio.URL = "C:\\Cyrono-cd\\Geluiden\\Media\\goed2.wav";
			}
		}
		
		/// <summary>
		/// Digit 7 handler: only lbTel3 is tested, with two first-digit steps and two completions
		/// of 27.
		/// </summary>
		private void Klik7_Click_1(System.Object sender,EventArgs e)
		{
			
			if (string.Compare(lbTel3.Text, "53", false) == 0) {
				// 53 to 54 stores 7 as a first digit, and 55 to 56 does the same.
				lbTel3.Text = "54";
				Som1.Text = "7";
				goed1.Visible = true;
			} else if (string.Compare(lbTel3.Text, "55", false) == 0) {
				lbTel3.Text = "56";
				Som1.Text = "7";
				goed1.Visible = true;
				
			} else if (string.Compare(lbTel3.Text, "34", false) == 0) {
				// Completes 27 at lb129 with divisor 9; the branch at 36 places the same product
				// in lb183 with divisor 3.
				lbTel3.Text = "35";
				lb129.Text = "27";
				lb129.BackColor = Color.LemonChiffon;
				Som2.Text = "7";
				goed2.Visible = true;
				raadx.Text = "27 : 9   =   3";
				lb128.Text = "";
				lb130.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel3.Text, "36", false) == 0) {
				lbTel3.Text = "37";
				lb183.Text = "27";
				lb183.BackColor = Color.LemonChiffon;
				Som2.Text = "7";
				goed2.Visible = true;
				raadx.Text = "27 : 3   =   9";
				lb173.Text = "";
				lb193.Text = "";
				goedx.Visible = true;
			} else {
				fout1.Visible = true;
				foutx.Visible = true;
				return;
			}
			
			if (aan0.Visible) {
				audio.URL = "C:\\Cyrono-cd\\Geluiden\\Media\\goed2.wav";
			}
		}
		
		/// <summary>
		/// Digit 8 handler: lbTel1 steps 50 to 56 fill panel rows 1 to 4 with the four divisions of
		/// 18, each in its own cell.
		/// </summary>
		private void Klik8_Click_1(System.Object sender,EventArgs e)
		{
			
			if (string.Compare(lbTel1.Text, "50", false) == 0) {
				lbTel1.Text = "51";
				lb119.Text = "18";
				lb119.BackColor = Color.LemonChiffon;
				Som2.Text = "8";
				goed2.Visible = true;
				Panel1b1.Visible = true;
				raadx.Text = "18 : 9   =   2";
				deeltal1.Text = "18";
				deler1.Text = "  9";
				quot1.Text = "  2";
				lb118.Text = "";
				lb120.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel1.Text, "52", false) == 0) {
				lbTel1.Text = "53";
				lb182.Text = "18";
				lb182.BackColor = Color.LemonChiffon;
				Som2.Text = "8";
				goed2.Visible = true;
				Panel1b2.Visible = true;
				raadx.Text = "18 : 2   =   9";
				deeltal2.Text = "18";
				deler2.Text = "  2";
				quot2.Text = "  9";
				lb172.Text = "";
				lb192.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel1.Text, "54", false) == 0) {
				lbTel1.Text = "55";
				lb126.Text = "18";
				lb126.BackColor = Color.LemonChiffon;
				Som2.Text = "8";
				goed2.Visible = true;
				Panel1b3.Visible = true;
				raadx.Text = "18 : 6   =   3";
				deeltal3.Text = "18";
				deler3.Text = "  6";
				quot3.Text = "  3";
				lb125.Text = "";
				lb127.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel1.Text, "56", false) == 0) {
				lbTel1.Text = "57";
				lb153.Text = "18";
				lb153.BackColor = Color.LemonChiffon;
				Som2.Text = "8";
				goed2.Visible = true;
				Panel1b4.Visible = true;
				raadx.Text = "18 : 3   =   6";
				deeltal4.Text = "18";
				deler4.Text = "  3";
				quot4.Text = "  6";
				lb143.Text = "";
				lb163.Text = "";
				goedx.Visible = true;
				
			} else if (string.Compare(lbTel3.Text, "17", false) == 0) {
				// The only first-digit step that takes 8.
				lbTel3.Text = "18";
				Som1.Text = "8";
				goed1.Visible = true;
			} else if (string.Compare(lbTel3.Text, "28", false) == 0) {
				lbTel3.Text = "29";
				lb137.Text = "28";
				lb137.BackColor = Color.LemonChiffon;
				Som2.Text = "8";
				goed2.Visible = true;
				raadx.Text = "28 : 7   =   4";
				lb136.Text = "";
				lb138.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel3.Text, "30", false) == 0) {
				lbTel3.Text = "31";
				lb164.Text = "28";
				lb164.BackColor = Color.LemonChiffon;
				Som2.Text = "8";
				goed2.Visible = true;
				raadx.Text = "28 : 4   =   7";
				lb154.Text = "";
				lb174.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel3.Text, "46", false) == 0) {
				// Trace: Klik4 at 45 sets Som1 to 4 and the counter to 46; pressing 8 writes 48
				// into lb176, shows 48 : 6 = 8 and moves to 47, where Klik4 sets the next first
				// digit.
				lbTel3.Text = "47";
				lb176.Text = "48";
				lb176.BackColor = Color.LemonChiffon;
				Som2.Text = "8";
				goed2.Visible = true;
				raadx.Text = "48 : 6   =   8";
				lb175.Text = "";
				lb177.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel3.Text, "48", false) == 0) {
				lbTel3.Text = "49";
				lb158.Text = "48";
				lb158.BackColor = Color.LemonChiffon;
				Som2.Text = "8";
				goed2.Visible = true;
				raadx.Text = "48 : 8   =   6";
				lb148.Text = "";
				lb168.Text = "";
				goedx.Visible = true;
			} else {
				fout1.Visible = true;
				foutx.Visible = true;
				return;
			}
			
			if (aan0.Visible) {
				audio.URL = "C:\\Cyrono-cd\\Geluiden\\Media\\goed2.wav";
			}
		}
		
		/// <summary>
		/// Digit 9 handler: every branch completes a product ending in 9, either the one-digit 9 or
		/// 49.
		/// </summary>
		private void Klik9_Click_1(System.Object sender,EventArgs e)
		{
			
			if (string.Compare(lbTel1.Text, "69", false) == 0) {
				// One-digit product 9, so lbTel1 moves by two on each of the three steps, 69 to 71
				// to 73 to 75, and 75 is then the step Klik4 accepts.
				lbTel1.Text = "71";
				lb109.Text = "9";
				lb109.BackColor = Color.LemonChiffon;
				Som2.Text = "9";
				goed2.Visible = true;
				Panel1b1.Visible = true;
				raadx.Text = "9 : 9   =   1";
				deeltal1.Text = "9";
				deler1.Text = "  9";
				quot1.Text = "  1";
				lb108.Text = "";
				lb110.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel1.Text, "71", false) == 0) {
				lbTel1.Text = "73";
				lb181.Text = "9";
				lb181.BackColor = Color.LemonChiffon;
				Som2.Text = "9";
				goed2.Visible = true;
				Panel1b2.Visible = true;
				raadx.Text = "9 : 1   =   9";
				deeltal2.Text = "9";
				deler2.Text = "  1";
				quot2.Text = "  9";
				lb171.Text = "";
				lb191.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel1.Text, "73", false) == 0) {
				lbTel1.Text = "75";
				lb123.Text = "9";
				lb123.BackColor = Color.LemonChiffon;
				Som2.Text = "9";
				goed2.Visible = true;
				Panel1b3.Visible = true;
				raadx.Text = "9 : 3   =   3";
				deeltal3.Text = "9";
				deler3.Text = "  3";
				quot3.Text = "  3";
				lb113.Text = "";
				lb133.Text = "";
				lb122.Text = "";
				lb124.Text = "";
				goedx.Visible = true;
				
			} else if (string.Compare(lbTel3.Text, "5", false) == 0) {
				// Same single-digit pattern on lbTel3, 5 to 7, with the same cell and division as
				// the lbTel1 step at 73.
				lbTel3.Text = "7";
				lb123.Text = "9";
				lb123.BackColor = Color.LemonChiffon;
				Som2.Text = "9";
				goed2.Visible = true;
				raadx.Text = "9 : 3   =   3";
				lb122.Text = "";
				lb124.Text = "";
				lb113.Text = "";
				lb133.Text = "";
				goedx.Visible = true;
			} else if (string.Compare(lbTel3.Text, "14", false) == 0) {
				// Trace: Klik4 at lbTel3 13 sets Som1 to 4; pressing 9 at 14 writes 49 into lb167,
				// empties four labels because divisor and quotient are both 7, and moves to 15.
				lbTel3.Text = "15";
				lb167.Text = "49";
				lb167.BackColor = Color.LemonChiffon;
				Som2.Text = "9";
				goed2.Visible = true;
				raadx.Text = "49 : 7   =   7";
				lb166.Text = "";
				lb168.Text = "";
				lb157.Text = "";
				lb177.Text = "";
				goedx.Visible = true;
			} else {
				fout1.Visible = true;
				foutx.Visible = true;
				return;
			}
			
			// Sound step, skipped whenever the else branch returned.
			if (aan0.Visible) {
				audio.URL = "C:\\Cyrono-cd\\Geluiden\\Media\\goed2.wav";
			}
		}
		
		/// <summary>
		/// Click on the field label lb1; it never changes a counter and never plays the sound.
		/// </summary>
		private void lb1_Click(System.Object sender,EventArgs e)
		{
			
			// A label that already holds text only shows pic0, so a second click cannot fill it
			// again or count as an error.
			if (string.Compare(lb1.Text, "", false) != 0) {
				pic0.Visible = true;
			} else if (string.Compare(Som1.Text, "", false) == 0 & string.Compare(Som2.Text, "1", false) == 0) {
				// Fills the cell with 1 without the LemonChiffon colour the digit handlers use,
				// and shows zon as well as goedx.
				lb1.Text = "1";
				zon.Visible = true;
				raadx.Text = "1 : 1   =   1";
				goedx.Visible = true;
			} else {
				fout1.Visible = true;
				foutx.Visible = true;
				
			}
			
		}
		
		/// <summary>
		/// Clicking lb2 always shows both error labels, whatever the counters or Som fields hold.
		/// </summary>
		private void lb2_Click(System.Object sender,EventArgs e)
		{
			
			fout1.Visible = true;
			foutx.Visible = true;
			
		}
		
		/// <summary>
		/// lb3 behaves like lb2: every click counts as wrong and nothing else changes.
		/// </summary>
		private void lb3_Click(System.Object sender,EventArgs e)
		{
			
			fout1.Visible = true;
			foutx.Visible = true;
			
		}
		
	}
	
} //end of root namespace
