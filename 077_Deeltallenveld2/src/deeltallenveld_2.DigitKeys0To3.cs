namespace Deeltallenveld_2
{
	
	public partial class deeltallenveld_2 : System.Windows.Forms.Form
	{
		/// <summary>
		/// Handles the 0 button. lbTel1 (or lbTel3) holds the current step as text, and every
		/// branch both checks the answer and moves the step on. For example, step "2" expects 0 (20
		/// : 10 = 2), then sets "3" so the next click is checked against a different branch.
		/// </summary>
		private void Klik0_Click_1(object sender, System.EventArgs e)
		{
			//gekozen: 20:10=2
			if ((lbTel1.Text + "") == "2") {
				//vak 2 tonen
				lbTel1.Text = "3";
				//deeltal tonen
				lb120.Text = "20";
				// LemonChiffon marks the revealed dividend cell so it stands out from the
				// unanswered cells in the grid.
				lb120.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "0";
				//kleine paneeltje tonen
				goed2.Visible = true;
				// Each of the four facts for one dividend fills its own small panel (Panel1b1 to
				// Panel1b4), so all four stay on screen together. The 40 group starting at step 10
				// reuses the same four panels and overwrites them.
				Panel1b1.Visible = true;
				// raadx repeats the whole fact in one line, spaced to line up with the other facts
				// shown there.
				raadx.Text = "20 : 10   =   2";
				deeltal1.Text = "20";
				// Single-digit divisors and quotients elsewhere are padded with two spaces so they
				// right-align with two-digit ones in the panel; 10 needs no padding.
				deler1.Text = "10";
				quot1.Text = "  2";
				// Blanks the grid cells on either side of the revealed dividend, so only the
				// answer cell shows a number in that row.
				lb110.Text = "";
				lb130.Text = "";
				// goedx is the larger "correct" marker; goed2 is the small one for the second part
				// of the step.
				goedx.Visible = true;
				
				//gekozen: 20:2=10
			} else if ((lbTel1.Text + "") == "4") {
				//vak 6 tonen
				lbTel1.Text = "5";
				//deeltal tonen
				lb192.Text = "20";
				// The 20 group cycles through the four panels in order: :10 in panel 1, :2 in
				// panel 2, :4 in panel 3, :5 in panel 4. Later groups keep that order.
				lb192.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "0";
				//kleine paneeltje tonen
				goed2.Visible = true;
				Panel1b2.Visible = true;
				raadx.Text = "20 : 2   =   10";
				deeltal2.Text = "20";
				deler2.Text = "  2";
				quot2.Text = "10";
				lb191.Text = "";
				lb193.Text = "";
				goedx.Visible = true;
				
				//gekozen: 20:4=5
			} else if ((lbTel1.Text + "") == "6") {
				//vak 14 tonen
				lbTel1.Text = "7";
				//deeltal tonen
				lb144.Text = "20";
				lb144.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "0";
				//kleine paneeltje tonen
				goed2.Visible = true;
				Panel1b3.Visible = true;
				raadx.Text = "20 : 4   =   5";
				deeltal3.Text = "20";
				deler3.Text = "  4";
				quot3.Text = "  5";
				lb143.Text = "";
				lb145.Text = "";
				goedx.Visible = true;
				
				//gekozen: 20:5=4
			} else if ((lbTel1.Text + "") == "8") {
				//vak 18 tonen
				lbTel1.Text = "9";
				//deeltal tonen
				lb135.Text = "20";
				lb135.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "0";
				//kleine paneeltje tonen
				goed2.Visible = true;
				Panel1b4.Visible = true;
				raadx.Text = "20 : 5   =   4";
				deeltal4.Text = "20";
				deler4.Text = "  5";
				quot4.Text = "  4";
				lb125.Text = "";
				lb145.Text = "";
				// lb145 is blanked here and also in the step 32 branch, so those two facts share a
				// neighbouring cell.
				goedx.Visible = true;
				
				//gekozen: 40:10=4
				//vak 10 tonen
			} else if ((lbTel1.Text + "") == "10") {
				// From this step on, the "vak" comment above the else-if belongs to this branch
				// and not to the one before it.
				lbTel1.Text = "11";
				//deeltal tonen
				lb140.Text = "40";
				lb140.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "0";
				//kleine paneeltje tonen
				goed2.Visible = true;
				Panel1b1.Visible = true;
				raadx.Text = "40 : 10   =   4";
				deeltal1.Text = "40";
				deler1.Text = "10";
				quot1.Text = "  4";
				lb130.Text = "";
				lb150.Text = "";
				goedx.Visible = true;
				
				//gekozen: 40:4=10
				//vak 20 tonen
			} else if ((lbTel1.Text + "") == "12") {
				lbTel1.Text = "13";
				//deeltal tonen
				lb194.Text = "40";
				lb194.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "0";
				//kleine paneeltje tonen
				goed2.Visible = true;
				Panel1b2.Visible = true;
				raadx.Text = "40 : 4   =   10";
				deeltal2.Text = "40";
				deler2.Text = "  4";
				quot2.Text = "10";
				lb193.Text = "";
				lb195.Text = "";
				goedx.Visible = true;
				
				//gekozen: 40:8=5
				//vak 24 tonen
			} else if ((lbTel1.Text + "") == "14") {
				lbTel1.Text = "15";
				//deeltal tonen
				lb148.Text = "40";
				lb148.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "0";
				//kleine paneeltje tonen
				goed2.Visible = true;
				Panel1b3.Visible = true;
				raadx.Text = "40 : 8   =   5";
				deeltal3.Text = "40";
				deler3.Text = "  8";
				quot3.Text = "  5";
				lb147.Text = "";
				lb149.Text = "";
				goedx.Visible = true;
				
				//gekozen: 40:5=8
				//vak 28 tonen
			} else if ((lbTel1.Text + "") == "16") {
				lbTel1.Text = "17";
				// Unlike the other branches, this one has no "deeltal tonen" comment, but it does
				// the same thing.
				lb175.Text = "40";
				lb175.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "0";
				//kleine paneeltje tonen
				goed2.Visible = true;
				Panel1b4.Visible = true;
				raadx.Text = "40 : 5   =   8";
				deeltal4.Text = "40";
				deler4.Text = "  5";
				quot4.Text = "  8";
				lb174.Text = "";
				lb176.Text = "";
				goedx.Visible = true;
				
				//gekozen: 10:10=1
				//vak 18 tonen
			} else if ((lbTel1.Text + "") == "18") {
				lbTel1.Text = "19";
				//deeltal tonen
				lb110.Text = "10";
				lb110.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "0";
				//kleine paneeltje tonen
				goed2.Visible = true;
				Panel1b1.Visible = true;
				raadx.Text = "10 : 10   =   1";
				deeltal1.Text = "10";
				deler1.Text = "10";
				quot1.Text = "  1";
				lb120.Text = "";
				lb130.Text = "";
				goedx.Visible = true;
				
				//gekozen: 10:1=10
				//vak 40 tonen
			} else if ((lbTel1.Text + "") == "20") {
				// 10 : 1 = 10 needs a 0 as its last digit, so it is handled here on the 0 button
				// and not on the 1 button.
				lbTel1.Text = "21";
				//deeltal tonen
				lb191.Text = "10";
				lb191.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "0";
				//kleine paneeltje tonen
				goed2.Visible = true;
				Panel1b2.Visible = true;
				raadx.Text = "10 : 1   =   10";
				deeltal2.Text = "10";
				deler2.Text = "  1";
				quot2.Text = "10";
				lb192.Text = "";
				lb193.Text = "";
				goedx.Visible = true;
				
				//gekozen: 10:2=5
				//vak 42 tonen
			} else if ((lbTel1.Text + "") == "22") {
				lbTel1.Text = "23";
				//deeltal tonen
				lb142.Text = "10";
				lb142.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "0";
				//kleine paneeltje tonen
				goed2.Visible = true;
				Panel1b3.Visible = true;
				raadx.Text = "10 : 2   =   5";
				deeltal3.Text = "10";
				deler3.Text = "  2";
				quot3.Text = "  5";
				lb141.Text = "";
				lb143.Text = "";
				goedx.Visible = true;
				
				//gekozen: 10:5=2
				//vak 24 tonen
			} else if ((lbTel1.Text + "") == "24") {
				lbTel1.Text = "25";
				//deeltal tonen
				lb115.Text = "10";
				lb115.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "0";
				//kleine paneeltje tonen
				goed2.Visible = true;
				Panel1b4.Visible = true;
				raadx.Text = "10 : 5   =   2";
				deeltal4.Text = "10";
				deler4.Text = "  5";
				quot4.Text = "  2";
				lb105.Text = "";
				lb125.Text = "";
				goedx.Visible = true;
				
				//gekozen: 30:10=3
				//vak 32 tonen
			} else if ((lbTel1.Text + "") == "26") {
				lbTel1.Text = "27";
				//deeltal tonen
				lb130.Text = "30";
				lb130.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "0";
				//kleine paneeltje tonen
				goed2.Visible = true;
				Panel1b1.Visible = true;
				raadx.Text = "30 : 10   =   3";
				deeltal1.Text = "30";
				deler1.Text = "10";
				quot1.Text = "  3";
				lb120.Text = "";
				lb140.Text = "";
				goedx.Visible = true;
				
				//gekozen: 30:3=10
				//vak 36 tonen
			} else if ((lbTel1.Text + "") == "28") {
				lbTel1.Text = "29";
				//deeltal tonen
				lb193.Text = "30";
				lb193.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "0";
				//kleine paneeltje tonen
				goed2.Visible = true;
				Panel1b2.Visible = true;
				raadx.Text = "30 : 3   =   10";
				deeltal2.Text = "30";
				deler2.Text = "  3";
				quot2.Text = "10";
				lb192.Text = "";
				lb194.Text = "";
				goedx.Visible = true;
				
				//gekozen: 30:6=5
				//vak 38 tonen
			} else if ((lbTel1.Text + "") == "30") {
				lbTel1.Text = "31";
				//deeltal tonen
				lb146.Text = "30";
				lb146.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "0";
				//kleine paneeltje tonen
				goed2.Visible = true;
				Panel1b3.Visible = true;
				raadx.Text = "30 : 6   =   5";
				deeltal3.Text = "30";
				deler3.Text = "  6";
				quot3.Text = "  5";
				lb145.Text = "";
				lb147.Text = "";
				goedx.Visible = true;
				
				//gekozen: 30:5=6
				//vak 40 tonen
			} else if ((lbTel1.Text + "") == "32") {
				lbTel1.Text = "33";
				//deeltal tonen
				lb155.Text = "30";
				lb155.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "0";
				//kleine paneeltje tonen
				goed2.Visible = true;
				Panel1b4.Visible = true;
				raadx.Text = "30 : 5   =   6";
				deeltal4.Text = "30";
				deler4.Text = "  5";
				quot4.Text = "  6";
				lb145.Text = "";
				lb165.Text = "";
				goedx.Visible = true;
				
				//WEGSTREEPT
			} else if ((lbTel3.Text + "") == "20") {
				//vak 3 -
				lbTel3.Text = "20-";
				//som3 resetten
				Hon2.Text = "0";
				//kleine paneeltje tonen
				goed1.Visible = true;
				
				//WEGSTREEPT 100:10=10
			} else if ((lbTel3.Text + "") == "20-") {
				//vak 4 tonen
				lbTel3.Text = "21";
				//deeltal tonen
				lb200.Text = "100";
				// 100 is the only three-digit dividend. It uses Hon2/Hon3 instead of Som2 and
				// takes two 0 clicks: the first sets "20-" and the second finishes the step. No
				// Panel1b slot is filled for it.
				lb200.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Hon3.Text = "0";
				//kleine paneeltje tonen
				goed2.Visible = true;
				// This fact uses less padding than the others because the line is one digit wider.
				raadx.Text = "100 : 10  =  10";
				lb180.Text = "";
				lb190.Text = "";
				lb198.Text = "";
				lb199.Text = "";
				// The four cells around 100 are blanked, above, below and on both sides, because
				// its cell sits inside the grid rather than on an edge row.
				goedx.Visible = true;
				
				//fout
			} else {
				//testvlak fout tonen
				fout1.Visible = true;
				// No step value matched the pressed digit. The step is left unchanged, so the same
				// question can be answered again.
				foutx.Visible = true;
				return;
			}

			// aan0 being visible stands for sound switched on. Assigning URL to the Windows Media
			// Player control loads the file, and it starts playing with the control's default
			// auto-start.
			if (aan0.Visible) {
				// The sound file is read from a fixed absolute path, so it only plays when that
				// folder exists on the machine.
				audio.URL = @"C:\Cyrono-cd\Geluiden\Media\goed2.wav";
			}
		}
		
		/// <summary>
		/// Handles the 1 button. All lbTel1 values are tested before any lbTel3 value, so an lbTel3
		/// branch is reached only when lbTel1 holds a value this button does not check.
		/// </summary>
		private void Klik1_Click_1(object sender, System.EventArgs e)
		{
			//gekozen: 18 + 1 = 19
			if ((lbTel1.Text + "") == "17") {
				//vak 2 tonen
				lbTel1.Text = "18";
				//kleine paneeltje tonen
				Som1.Text = "1";
				// On an odd step only Som1 and goed1 change. This is the first digit of a two-part
				// answer, and the grid stays as it is until the following even step.
				goed1.Visible = true;
				
				//gekozen: 20 - 1 = 19
			} else if ((lbTel1.Text + "") == "19") {
				//vak 3 tonen
				lbTel1.Text = "20";
				//kleine paneeltje tonen
				Som1.Text = "1";
				goed1.Visible = true;
				
				//gekozen: 21 + 1 = 22
			} else if ((lbTel1.Text + "") == "21") {
				//vak 4 tonen
				lbTel1.Text = "22";
				//kleine paneeltje tonen
				Som1.Text = "1";
				goed1.Visible = true;
				
				//gekozen: 23 + 1 = 24
			} else if ((lbTel1.Text + "") == "23") {
				//vak 6 tonen
				lbTel1.Text = "24";
				//kleine paneeltje tonen
				Som1.Text = "1";
				goed1.Visible = true;
				
				//gekozen: 33 + 1 = 34
			} else if ((lbTel1.Text + "") == "33") {
				//vak 14 tonen
				lbTel1.Text = "34";
				//kleine paneeltje tonen
				Som1.Text = "1";
				goed1.Visible = true;
				
				//gekozen: 35 + 1 = 36
			} else if ((lbTel1.Text + "") == "35") {
				//vak 16 tonen
				lbTel1.Text = "36";
				//kleine paneeltje tonen
				Som1.Text = "1";
				goed1.Visible = true;
				
				//gekozen: 37 + 1 = 38
			} else if ((lbTel1.Text + "") == "37") {
				//vak 18 tonen
				lbTel1.Text = "38";
				//kleine paneeltje tonen
				Som1.Text = "1";
				goed1.Visible = true;
				
				//gekozen: 39 + 1 = 40
			} else if ((lbTel1.Text + "") == "39") {
				//vak 20 tonen
				lbTel1.Text = "40";
				//kleine paneeltje tonen
				Som1.Text = "1";
				goed1.Visible = true;
				
				//gekozen: 49 + 1 = 50
			} else if ((lbTel1.Text + "") == "49") {
				//vak 28 tonen
				lbTel1.Text = "50";
				//kleine paneeltje tonen
				Som1.Text = "1";
				goed1.Visible = true;
				
				//gekozen: 51 + 1 = 52
			} else if ((lbTel1.Text + "") == "51") {
				//vak 30 tonen
				lbTel1.Text = "52";
				//kleine paneeltje tonen
				Som1.Text = "1";
				goed1.Visible = true;
				
				//gekozen: 53 + 1 = 54
			} else if ((lbTel1.Text + "") == "53") {
				//vak 32 tonen
				lbTel1.Text = "54";
				//kleine paneeltje tonen
				Som1.Text = "1";
				goed1.Visible = true;
				
				//gekozen: 55 + 1 = 56
			} else if ((lbTel1.Text + "") == "55") {
				//vak 34 tonen
				lbTel1.Text = "56";
				//kleine paneeltje tonen
				Som1.Text = "1";
				goed1.Visible = true;
				
				//gekozen: 63 + 1 = 64
			} else if ((lbTel1.Text + "") == "63") {
				//vak 42 tonen
				lbTel1.Text = "64";
				//kleine paneeltje tonen
				Som1.Text = "1";
				goed1.Visible = true;
				
				//gekozen: 65 + 1 = 66
			} else if ((lbTel1.Text + "") == "65") {
				//vak 38 tonen
				lbTel1.Text = "66";
				//kleine paneeltje tonen
				Som1.Text = "1";
				goed1.Visible = true;
				
				//gekozen: 67 + 1 = 68
			} else if ((lbTel1.Text + "") == "67") {
				//vak 40 tonen
				lbTel1.Text = "68";
				//kleine paneeltje tonen
				Som1.Text = "1";
				goed1.Visible = true;
				
				//gekozen: 1 + 1 = 2
			} else if ((lbTel3.Text + "") == "1") {
				//vak 3 tonen
				lbTel3.Text = "3";
				//deeltal tonen
				lb101.Text = "1";
				// The 1 : 1 = 1 fact fills a corner cell, so it blanks the cells to the right and
				// below it instead of the cells on either side.
				lb101.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "1";
				//kleine paneeltje tonen
				goed2.Visible = true;
				// The lbTel3 division branches do not set any Panel1b or deeltal/deler/quot
				// labels; they only reveal the cell and update raadx.
				raadx.Text = "1 : 1   =   1";
				lb102.Text = "";
				lb103.Text = "";
				lb111.Text = "";
				lb121.Text = "";
				goedx.Visible = true;
				
				//gekozen: 7 + 1 = 8
			} else if ((lbTel3.Text + "") == "7") {
				//vak 8 tonen
				lbTel3.Text = "8";
				//kleine paneeltje tonen
				Som1.Text = "1";
				goed1.Visible = true;
				
				//gekozen: 19 + 1
			} else if ((lbTel3.Text + "") == "19") {
				//vak 20 tonen
				lbTel3.Text = "20";
				//deeltal tonen
				Hon1.Text = "1";
				//kleine paneeltje tonen
				goed1.Visible = true;
				
				//gekozen: 21 + 1 = 22
			} else if ((lbTel3.Text + "") == "21") {
				//vak 22 tonen
				lbTel3.Text = "22";
				//kleine paneeltje tonen
				Som1.Text = "1";
				goed1.Visible = true;
				
				//gekozen: 23 + 1 = 24
			} else if ((lbTel3.Text + "") == "23") {
				//vak 24 tonen
				lbTel3.Text = "24";
				//kleine paneeltje tonen
				Som1.Text = "1";
				goed1.Visible = true;
				
				//gekozen: 37 + 1 = 38
			} else if ((lbTel3.Text + "") == "37") {
				//vak 38 tonen
				lbTel3.Text = "38";
				//kleine paneeltje tonen
				Som1.Text = "1";
				goed1.Visible = true;
				
				//gekozen: 39 + 1 = 40
			} else if ((lbTel3.Text + "") == "39") {
				//vak 40 tonen
				lbTel3.Text = "40";
				//kleine paneeltje tonen
				Som1.Text = "1";
				goed1.Visible = true;
				
				//gekozen: 81/9 = 9
			} else if ((lbTel3.Text + "") == "18") {
				//vak 19 tonen
				lbTel3.Text = "19";
				//deeltal tonen
				lb189.Text = "81";
				lb189.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "1";
				//kleine paneeltje tonen
				goed2.Visible = true;
				raadx.Text = "81 : 9   =   9";
				lb188.Text = "";
				lb190.Text = "";
				lb179.Text = "";
				lb199.Text = "";
				goedx.Visible = true;
				
				//gekozen: 21/7 = 3
			} else if ((lbTel3.Text + "") == "26") {
				//vak 27 tonen
				lbTel3.Text = "27";
				//deeltal tonen
				lb127.Text = "21";
				lb127.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "1";
				//kleine paneeltje tonen
				goed2.Visible = true;
				raadx.Text = "21 : 7   =   3";
				lb126.Text = "";
				lb128.Text = "";
				goedx.Visible = true;
				
				//gekozen: 21/3 = 7
			} else if ((lbTel3.Text + "") == "32") {
				//vak 33 tonen
				lbTel3.Text = "33";
				//deeltal tonen
				lb163.Text = "21";
				lb163.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "1";
				//kleine paneeltje tonen
				goed2.Visible = true;
				raadx.Text = "21 : 3   =   7";
				lb153.Text = "";
				lb173.Text = "";
				goedx.Visible = true;
				
				//fout
			} else {
				//testvlak fout tonen
				fout1.Visible = true;
				foutx.Visible = true;
				return;
			}

			if (aan0.Visible) {
				audio.URL = @"C:\Cyrono-cd\Geluiden\Media\goed2.wav";
			}
		}
		
		/// <summary>
		/// Handles the 2 button. It follows the same layout as the 0 and 1 buttons: first the odd
		/// lbTel1 steps, then the even lbTel1 division steps, then the lbTel3 steps.
		/// </summary>
		private void Klik2_Click_1(object sender, System.EventArgs e)
		{
			//gekozen: 1 + 2 =3
			if ((lbTel1.Text + "") == "1") {
				//vak 3 tonen
				lbTel1.Text = "2";
				//kleine paneeltje tonen
				Som1.Text = "2";
				// Steps 1, 3, 5 and 7 are the first part of the four facts for 20; each is
				// followed by a 0 on the even step in the handler for the 0 button.
				goed1.Visible = true;
				
				//gekozen: 3 + 2 = 5
			} else if ((lbTel1.Text + "") == "3") {
				//vak 6 tonen
				lbTel1.Text = "4";
				//kleine paneeltje tonen
				Som1.Text = "2";
				goed1.Visible = true;
				
				//gekozen: 5 + 2 = 7
			} else if ((lbTel1.Text + "") == "5") {
				//vak 14 tonen
				lbTel1.Text = "6";
				//kleine paneeltje tonen
				Som1.Text = "2";
				goed1.Visible = true;
				
				//gekozen: 7 + 2 = 9
			} else if ((lbTel1.Text + "") == "7") {
				//vak 18 tonen
				lbTel1.Text = "8";
				//kleine paneeltje tonen
				Som1.Text = "2";
				goed1.Visible = true;
				
				//gekozen: 41 + 2 = 43
			} else if ((lbTel1.Text + "") == "41") {
				//vak 30 tonen
				lbTel1.Text = "42";
				//kleine paneeltje tonen
				Som1.Text = "2";
				goed1.Visible = true;
				
				//gekozen: 43 + 2 = 45
			} else if ((lbTel1.Text + "") == "43") {
				//vak 32 tonen
				lbTel1.Text = "44";
				//kleine paneeltje tonen
				Som1.Text = "2";
				goed1.Visible = true;
				
				//gekozen: 45 + 2 = 47
			} else if ((lbTel1.Text + "") == "45") {
				//vak 34 tonen
				lbTel1.Text = "46";
				//kleine paneeltje tonen
				Som1.Text = "2";
				goed1.Visible = true;
				
				//gekozen: 47 + 2 = 49
			} else if ((lbTel1.Text + "") == "47") {
				//vak 38 tonen
				lbTel1.Text = "48";
				//kleine paneeltje tonen
				Som1.Text = "2";
				goed1.Visible = true;
				
				//gekozen: 12:6=2
			} else if ((lbTel1.Text + "") == "34") {
				//vak 35 tonen
				lbTel1.Text = "35";
				//deeltal tonen
				lb116.Text = "12";
				// The 12 group uses the same panel order as the 20 and 40 groups: :6, :2, :4, :3
				// in panels 1 to 4.
				lb116.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "2";
				//kleine paneeltje tonen
				goed2.Visible = true;
				Panel1b1.Visible = true;
				raadx.Text = "12 : 6   =   2";
				deeltal1.Text = "12";
				deler1.Text = "  6";
				quot1.Text = "  2";
				lb115.Text = "";
				lb117.Text = "";
				goedx.Visible = true;
				
				//gekozen: 12:2=6
			} else if ((lbTel1.Text + "") == "36") {
				//vak 37 tonen
				lbTel1.Text = "37";
				//deeltal tonen
				lb152.Text = "12";
				lb152.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "2";
				//kleine paneeltje tonen
				goed2.Visible = true;
				Panel1b2.Visible = true;
				raadx.Text = "12 : 2   =   6";
				deeltal2.Text = "12";
				deler2.Text = "  2";
				quot2.Text = "  6";
				lb142.Text = "";
				lb162.Text = "";
				goedx.Visible = true;
				
				//gekozen: 12:4=3
			} else if ((lbTel1.Text + "") == "38") {
				//vak 39 tonen
				lbTel1.Text = "39";
				//deeltal tonen
				lb124.Text = "12";
				lb124.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "2";
				//kleine paneeltje tonen
				goed2.Visible = true;
				Panel1b3.Visible = true;
				raadx.Text = "12 : 4   =   3";
				deeltal3.Text = "12";
				deler3.Text = "  4";
				quot3.Text = "  3";
				lb123.Text = "";
				lb125.Text = "";
				goedx.Visible = true;
				
				//gekozen: 12:3=4
			} else if ((lbTel1.Text + "") == "40") {
				//vak 41 tonen
				lbTel1.Text = "41";
				//deeltal tonen
				lb133.Text = "12";
				lb133.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "2";
				//kleine paneeltje tonen
				goed2.Visible = true;
				Panel1b4.Visible = true;
				raadx.Text = "12 : 3   =   4";
				deeltal4.Text = "12";
				deler4.Text = "  3";
				quot4.Text = "  4";
				// lb123 is blanked here and also at step 38. Both the 12 : 4 and 12 : 3 cells
				// touch it.
				lb123.Text = "";
				lb143.Text = "";
				goedx.Visible = true;
				
				//3 + 2 = 5
			} else if ((lbTel3.Text + "") == "9") {
				//vak 10 tonen
				lbTel3.Text = "10";
				//kleine paneeltje tonen
				Som1.Text = "2";
				goed1.Visible = true;
				
				//gekozen: 25 + 2 = 27
			} else if ((lbTel3.Text + "") == "25") {
				//vak 26 tonen
				lbTel3.Text = "26";
				//kleine paneeltje tonen
				Som1.Text = "2";
				goed1.Visible = true;
				
				//gekozen: 27 + 2 = 29
			} else if ((lbTel3.Text + "") == "27") {
				//vak 28 tonen
				lbTel3.Text = "28";
				//kleine paneeltje tonen
				Som1.Text = "2";
				goed1.Visible = true;
				
				//gekozen: 29 + 2 = 31
			} else if ((lbTel3.Text + "") == "29") {
				//vak 30 tonen
				lbTel3.Text = "30";
				//kleine paneeltje tonen
				Som1.Text = "2";
				goed1.Visible = true;
				
				//gekozen: 31 + 2 = 33
			} else if ((lbTel3.Text + "") == "31") {
				//vak 32 tonen
				lbTel3.Text = "32";
				//kleine paneeltje tonen
				Som1.Text = "2";
				goed1.Visible = true;
				
				//gekozen: 33 + 2 = 35
			} else if ((lbTel3.Text + "") == "33") {
				//vak 34 tonen
				lbTel3.Text = "34";
				//kleine paneeltje tonen
				Som1.Text = "2";
				goed1.Visible = true;
				
				//gekozen: 35 + 2 = 37
			} else if ((lbTel3.Text + "") == "35") {
				//vak 36 tonen
				lbTel3.Text = "36";
				//kleine paneeltje tonen
				Som1.Text = "2";
				goed1.Visible = true;
				
				//gekozen: 32 / 8 = 4
			} else if ((lbTel3.Text + "") == "42") {
				//vak 43 tonen
				lbTel3.Text = "43";
				//deeltal tonen
				lb138.Text = "32";
				lb138.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "2";
				//kleine paneeltje tonen
				goed2.Visible = true;
				raadx.Text = "32 : 8   =   4";
				lb137.Text = "";
				lb139.Text = "";
				goedx.Visible = true;
				
				//gekozen: 32 / 4 = 8
			} else if ((lbTel3.Text + "") == "44") {
				//vak 45 tonen
				lbTel3.Text = "45";
				//deeltal tonen
				lb174.Text = "32";
				lb174.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "2";
				//kleine paneeltje tonen
				goed2.Visible = true;
				raadx.Text = "32 : 4   =   8";
				lb164.Text = "";
				lb184.Text = "";
				goedx.Visible = true;
				
				//gekozen: 72 / 8 = 9
			} else if ((lbTel3.Text + "") == "54") {
				//vak 55 tonen
				lbTel3.Text = "55";
				//deeltal tonen
				lb188.Text = "72";
				lb188.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "2";
				//kleine paneeltje tonen
				goed2.Visible = true;
				raadx.Text = "72 : 8   =   9";
				lb178.Text = "";
				lb198.Text = "";
				goedx.Visible = true;
				
				//gekozen: 72 / 9 = 8
			} else if ((lbTel3.Text + "") == "56") {
				//vak 57 tonen
				lbTel3.Text = "57";
				//deeltal tonen
				lb179.Text = "72";
				lb179.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "2";
				//kleine paneeltje tonen
				goed2.Visible = true;
				raadx.Text = "72 : 9   =   8";
				lb178.Text = "";
				lb180.Text = "";
				goedx.Visible = true;
				
				//gekozen: 42 / 6 = 7
			} else if ((lbTel3.Text + "") == "68") {
				//vak 69 tonen
				lbTel3.Text = "69";
				//deeltal tonen
				lb166.Text = "42";
				lb166.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "2";
				//kleine paneeltje tonen
				goed2.Visible = true;
				raadx.Text = "42 : 6   =   7";
				lb156.Text = "";
				lb176.Text = "";
				goedx.Visible = true;
				
				//gekozen: 42 / 7 = 6
			} else if ((lbTel3.Text + "") == "70") {
				//vak 71 tonen
				lbTel3.Text = "71";
				//deeltal tonen
				lb157.Text = "42";
				lb157.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "2";
				//kleine paneeltje tonen
				goed2.Visible = true;
				raadx.Text = "42 : 7   =   6";
				lb156.Text = "";
				lb158.Text = "";
				goedx.Visible = true;
				
				//fout
			} else {
				//testvlak fout tonen
				fout1.Visible = true;
				foutx.Visible = true;
				return;
			}

			if (aan0.Visible) {
				audio.URL = @"C:\Cyrono-cd\Geluiden\Media\goed2.wav";
			}
		}
		
		/// <summary>
		/// Handles the 3 button. Its step values do not overlap with the other handlers for the
		/// same counter, so each step value accepts only one digit.
		/// </summary>
		private void Klik3_Click_1(object sender, System.EventArgs e)
		{
			//gekozen: 25 + 3 = 28
			if ((lbTel1.Text + "") == "25") {
				//vak 26 tonen
				lbTel1.Text = "26";
				//kleine paneeltje tonen
				Som1.Text = "3";
				goed1.Visible = true;
				
				//gekozen: 27 + 3 = 30
			} else if ((lbTel1.Text + "") == "27") {
				//vak 28 tonen
				lbTel1.Text = "28";
				//kleine paneeltje tonen
				Som1.Text = "3";
				goed1.Visible = true;
				
				//gekozen: 29 + 3 = 32
			} else if ((lbTel1.Text + "") == "29") {
				//vak 30 tonen
				lbTel1.Text = "30";
				//kleine paneeltje tonen
				Som1.Text = "3";
				goed1.Visible = true;
				
				//gekozen: 31 + 3 = 34
			} else if ((lbTel1.Text + "") == "31") {
				//vak 32 tonen
				lbTel1.Text = "32";
				//kleine paneeltje tonen
				Som1.Text = "3";
				goed1.Visible = true;
				
				//gekozen: 57 + 3 = 60
			} else if ((lbTel1.Text + "") == "57") {
				//vak 45 tonen
				lbTel1.Text = "58";
				//kleine paneeltje tonen
				Som1.Text = "3";
				goed1.Visible = true;
				
				//gekozen: 59 + 3 = 62
			} else if ((lbTel1.Text + "") == "59") {
				//vak 47 tonen
				lbTel1.Text = "60";
				//kleine paneeltje tonen
				Som1.Text = "3";
				goed1.Visible = true;
				
				//gekozen: 61 + 3 = 64
			} else if ((lbTel1.Text + "") == "61") {
				//vak 49 tonen
				lbTel1.Text = "62";
				//kleine paneeltje tonen
				Som1.Text = "3";
				goed1.Visible = true;
				
				//gekozen: 11 + 3 = 14
			} else if ((lbTel3.Text + "") == "11") {
				//vak 12 tonen
				lbTel3.Text = "12";
				//kleine paneeltje tonen
				Som1.Text = "3";
				goed1.Visible = true;
				
				//gekozen: 41 + 3 = 44
			} else if ((lbTel3.Text + "") == "41") {
				//vak 42 tonen
				lbTel3.Text = "42";
				//kleine paneeltje tonen
				Som1.Text = "3";
				goed1.Visible = true;
				
				//gekozen: 43 + 3 = 46
			} else if ((lbTel3.Text + "") == "43") {
				//vak 44 tonen
				lbTel3.Text = "44";
				//kleine paneeltje tonen
				Som1.Text = "3";
				goed1.Visible = true;
				
				//gekozen: 57 + 3 = 60
			} else if ((lbTel3.Text + "") == "57") {
				//vak 58 tonen
				lbTel3.Text = "58";
				//kleine paneeltje tonen
				Som1.Text = "3";
				goed1.Visible = true;
				
				//gekozen: 61 + 3 = 64
			} else if ((lbTel3.Text + "") == "61") {
				//vak 62 tonen
				lbTel3.Text = "62";
				//kleine paneeltje tonen
				Som1.Text = "3";
				goed1.Visible = true;
				
				//gekozen: 71 + 3 = 74
			} else if ((lbTel3.Text + "") == "71") {
				//vak 72 tonen
				lbTel3.Text = "72";
				//kleine paneeltje tonen
				Som1.Text = "3";
				goed1.Visible = true;
				
				//gekozen: 79 + 3 = 82
			} else if ((lbTel3.Text + "") == "79") {
				//vak 80 tonen
				lbTel3.Text = "80";
				//kleine paneeltje tonen
				Som1.Text = "3";
				goed1.Visible = true;
				
				//gekozen: 63 / 7 = 9
			} else if ((lbTel3.Text + "") == "76") {
				//vak 77 tonen
				lbTel3.Text = "77";
				//deeltal tonen
				lb187.Text = "63";
				// 63 appears in two cells (63 : 7 and 63 : 9). Each step reveals only its own cell
				// and blanks that cell's neighbours.
				lb187.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "3";
				//kleine paneeltje tonen
				goed2.Visible = true;
				raadx.Text = "63 : 7   =   9";
				lb177.Text = "";
				lb197.Text = "";
				goedx.Visible = true;
				
				//gekozen: 63 / 9 = 7
			} else if ((lbTel3.Text + "") == "78") {
				//vak 79 tonen
				lbTel3.Text = "79";
				//deeltal tonen
				lb169.Text = "63";
				lb169.BackColor = System.Drawing.Color.LemonChiffon;
				//som2 resetten
				Som2.Text = "3";
				//kleine paneeltje tonen
				goed2.Visible = true;
				raadx.Text = "63 : 9   =   7";
				lb168.Text = "";
				lb170.Text = "";
				goedx.Visible = true;
				
				//fout
			} else {
				//testvlak fout tonen
				fout1.Visible = true;
				foutx.Visible = true;
				return;
			}

			if (aan0.Visible) {
				audio.URL = @"C:\Cyrono-cd\Geluiden\Media\goed2.wav";
			}
		}
	}
}
