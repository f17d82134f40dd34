using System;
using System.Windows.Forms;
using AxWMPLib;
using System.Data.SqlServerCe;

namespace Deeltallenveld_2
{
	public partial class deeltallenveld_2 : Form {
		/// <summary>
		/// Square for 6·3 in the table of 6. It is correct only when the two entered digits are "1"
		/// and "8". A non-empty Text marks the square as already filled, so a second click only
		/// shows pic0 and changes nothing else.
		/// </summary>
		private void lb53_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 6 :
			// 6·3 = 18        lb53    
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb53.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "1" && Som2.Text == "8") {
					// Veld laten zien :
					lb53.Text = "18";
					// The correct branch always shows zon and goedx. The wrong branch always shows
					// fout1 and foutx. Neither branch hides the other's signals, so after a wrong
					// try and then a right one, both can be visible at once.
					zon.Visible = true;
					// Panel1b4 and the deeltal4/deler4/quot4 labels are shared with lb55 and lb75.
					// Whichever of these squares is solved last decides what this panel shows.
					Panel1b4.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "18 : 3   =   6";
					// The dividend, divisor and quotient are written into the panel as separate
					// strings. Single digits get two leading spaces, so "  3" lines up under "18".
					deeltal4.Text = "18";
					deler4.Text = "  3";
					quot4.Text = "  6";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 6·4, which gives 24. The same digits "2","4" also fill lb73 (8·3). Each
		/// square keeps its own filled state, so the pupil has to click both.
		/// </summary>
		private void lb54_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 6 :
			// 6·4 = 24        lb54
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb54.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "2" && Som2.Text == "4") {
					// Veld laten zien :
					lb54.Text = "24";
					zon.Visible = true;
					// Panel1b1 is also filled by lb84. The last correct click of the two
					// overwrites the other's division fact.
					Panel1b1.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "24 : 4   =   6";
					// The three labels together must read dividend, divisor, quotient, with 24 : 4
					// = 6. They have to match raadx, which is set just above.
					deeltal1.Text = "24";
					deler1.Text = "  4";
					quot1.Text = "  6";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 6·5, which gives 30. The digits "3","0" also fill lb93 (10·3).
		/// </summary>
		private void lb55_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 6 :
			// 6·5 = 30        lb55
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb55.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "3" && Som2.Text == "0") {
					// Veld laten zien :
					lb55.Text = "30";
					zon.Visible = true;
					// This writes to the same panel 4 as lb53 and lb75.
					Panel1b4.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "30 : 5   =   6";
					deeltal4.Text = "30";
					deler4.Text = "  5";
					quot4.Text = "  6";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 6·6, which gives 36. The digits "3","6" are also correct for lb84 (9·4). Here
		/// the answer is accepted only if lbTel2 or lbTel4 holds a number other than zero.
		/// </summary>
		private void lb56_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 6 :
			// 6·6 = 36        lb56        
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb56.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "3" & Som2.Text == "6" & !(Double.Parse(lbTel2.Text) == 0)) {
					// Veld laten zien :
					lb56.Text = "36";
					// This first branch runs when lbTel2 is nonzero, and only then is panel 3
					// filled. Double.Parse is applied to the label text, so that text must be a
					// parsable number whenever the digits match. The non-short-circuit & means
					// lbTel2 is parsed even when the digits differ.
					zon.Visible = true;
					// Panel1b3 is also written by lb73 (24 : 3 = 8).
					Panel1b3.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "36 : 6   =   6";
					deeltal3.Text = "36";
					deler3.Text = "  6";
					quot3.Text = "  6";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else if (Som1.Text == "3" & Som2.Text == "6" & !(Double.Parse(lbTel4.Text) == 0)) {
					// Veld laten zien :
					lb56.Text = "36";
					// This second branch is reached when lbTel2 is zero but lbTel4 is nonzero. The
					// square and raadx are filled, but no panel is touched. If both counters are
					// zero, the answer counts as wrong even with the right digits.
					zon.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "36 : 6   =   6";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 7·6 seen as 6·7, which gives 42. The digits "4","2" also fill lb66.
		/// </summary>
		private void lb57_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 6 :
			// 6·7 = 42        lb57
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb57.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "4" && Som2.Text == "2") {
					// Veld laten zien :
					lb57.Text = "42";
					// Only raadx carries the fact for this square. No numbered panel is updated.
					zon.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "42 : 7   =   6";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 6·8, which gives 48. The same digits fill lb76 (8·6).
		/// </summary>
		private void lb58_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 6 :
			// 6·8 = 48        lb58
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb58.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "4" && Som2.Text == "8") {
					// Veld laten zien :
					lb58.Text = "48";
					// No panel is updated for this square. Only the raadx line shows 48 : 8 = 6.
					zon.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "48 : 8   =   6";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 6·9, which gives 54. The same digits fill lb86 (9·6).
		/// </summary>
		private void lb59_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 6 :
			// 6·9 = 54        lb59
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb59.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "5" && Som2.Text == "4") {
					// Veld laten zien :
					lb59.Text = "54";
					// Only the raadx line changes here.
					zon.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "54 : 9   =   6";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// The table of 6 stops at 6·9, so this square has no product. Every click counts as wrong,
		/// whatever was entered, and the square is never filled.
		/// </summary>
		private void lb60_Click(object sender, EventArgs e)
		{
			// 6·10 bestaat niet
			// Fout inkleuren :
			fout1.Visible = true;
			// Laat zien dat uitleg nu nog compleet moet :
			foutx.Visible = true;
		}
		
		/// <summary>
		/// This is a square past the end of the table of 6. It always shows the error signals.
		/// </summary>
		private void lb61_Click(object sender, EventArgs e)
		{
			// 6·11 bestaat niet
			// Fout inkleuren :
			fout1.Visible = true;
			// Laat zien dat uitleg nu nog compleet moet :
			foutx.Visible = true;
		}
		
		/// <summary>
		/// Square for 7·2, which gives 14. The answer is checked only by the two digit labels, with
		/// no counter condition.
		/// </summary>
		private void lb62_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 7 :
			// 7·2 = 14        lb62
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb62.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "1" && Som2.Text == "4") {
					// Veld laten zien :
					lb62.Text = "14";
					// Only raadx carries the fact here.
					zon.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "14 : 2   =   7";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 7·3, which gives 21.
		/// </summary>
		private void lb63_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 7 :
			// 7·3 = 21        lb63
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb63.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "2" && Som2.Text == "1") {
					// Veld laten zien :
					lb63.Text = "21";
					// Only raadx changes, to 21 : 3 = 7.
					zon.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "21 : 3   =   7";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 7·4, which gives 28.
		/// </summary>
		private void lb64_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 7 :
			// 7·4 = 28        lb64
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb64.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "2" && Som2.Text == "8") {
					// Veld laten zien :
					lb64.Text = "28";
					// Only raadx changes.
					zon.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "28 : 4   =   7";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 7·5, which gives 35.
		/// </summary>
		private void lb65_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 7 :
			// 7·5 = 35        lb65
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb65.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "3" && Som2.Text == "5") {
					// Veld laten zien :
					lb65.Text = "35";
					// Only raadx changes.
					zon.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "35 : 5   =   7";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 7·6, which gives 42. These are the same digits as lb57, but this square reads
		/// the fact as 42 : 6 = 7, not 42 : 7 = 6.
		/// </summary>
		private void lb66_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 7 :
			// 7·6 = 42        lb66
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb66.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "4" && Som2.Text == "2") {
					// Veld laten zien :
					lb66.Text = "42";
					// Only raadx changes.
					zon.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "42 : 6   =   7";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 7·7, which gives 49. It is the square in the table of 7, so the divisor
		/// equals the quotient.
		/// </summary>
		private void lb67_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 7 :
			// 7·7 = 49        lb67
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb67.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "4" && Som2.Text == "9") {
					// Veld laten zien :
					lb67.Text = "49";
					// Only raadx changes.
					zon.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "49 : 7   =   7";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 7·8, which gives 56. The same digits fill lb77 (8·7).
		/// </summary>
		private void lb68_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 7 :
			// 7·8 = 56        lb68
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb68.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "5" && Som2.Text == "6") {
					// Veld laten zien :
					lb68.Text = "56";
					// Only raadx changes.
					zon.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "56 : 8   =   7";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 7·9, which gives 63. The same digits fill lb87 (9·7).
		/// </summary>
		private void lb69_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 7 :
			// 7·9 = 63        lb69
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb69.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "6" && Som2.Text == "3") {
					// Veld laten zien :
					lb69.Text = "63";
					// Only raadx changes.
					zon.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "63 : 9   =   7";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// This square lies past 7·9. It always shows the error signals and never fills.
		/// </summary>
		private void lb70_Click(object sender, EventArgs e)
		{
			// 7·10 bestaat niet
			// Fout inkleuren :
			fout1.Visible = true;
			// Laat zien dat uitleg nu nog compleet moet :
			foutx.Visible = true;
		}
		
		/// <summary>
		/// This square lies past the table of 7. It always shows the error signals.
		/// </summary>
		private void lb71_Click(object sender, EventArgs e)
		{
			// 7·11 bestaat niet
			// Fout inkleuren :
			fout1.Visible = true;
			// Laat zien dat uitleg nu nog compleet moet :
			foutx.Visible = true;
		}
		
		/// <summary>
		/// Square for 8·2, which gives 16. Like lb56, it also requires lbTel2 to be nonzero, but
		/// there is no lbTel4 fallback. With lbTel2 at zero, the right digits count as wrong.
		/// </summary>
		private void lb72_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 8 :
			// 8·2 = 16        lb72
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb72.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "1" & Som2.Text == "6" & !(Double.Parse(lbTel2.Text) == 0)) {
					// Veld laten zien :
					lb72.Text = "16";
					// Double.Parse on lbTel2 runs whenever this condition is evaluated, because &
					// does not short-circuit.
					zon.Visible = true;
					// Panel1b2 is shared with lb81, lb82 and lb91 to lb94. The last correct one
					// wins.
					Panel1b2.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "16 : 2   =   8";
					deeltal2.Text = "16";
					deler2.Text = "  2";
					quot2.Text = "  8";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 8·3, which gives 24. The same digits fill lb54.
		/// </summary>
		private void lb73_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 8 :
			// 8·3 = 24        lb73
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb73.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "2" && Som2.Text == "4") {
					// Veld laten zien :
					lb73.Text = "24";
					zon.Visible = true;
					// Panel 3 is shared with the first branch of lb56.
					Panel1b3.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "24 : 3   =   8";
					deeltal3.Text = "24";
					deler3.Text = "  3";
					quot3.Text = "  8";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 8·4, which gives 32.
		/// </summary>
		private void lb74_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 8 :
			// 8·4 = 32        lb74
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb74.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "3" && Som2.Text == "2") {
					// Veld laten zien :
					lb74.Text = "32";
					// Only raadx changes.
					zon.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "32 : 4   =   8";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 8·5, which gives 40. The same digits fill lb94 (10·4).
		/// </summary>
		private void lb75_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 8 :
			// 8·5 = 40        lb75
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb75.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "4" && Som2.Text == "0") {
					// Veld laten zien :
					lb75.Text = "40";
					zon.Visible = true;
					// Panel 4 is shared with lb53 and lb55.
					Panel1b4.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "40 : 5   =   8";
					deeltal4.Text = "40";
					deler4.Text = "  5";
					quot4.Text = "  8";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 8·6, which gives 48. The same digits fill lb58.
		/// </summary>
		private void lb76_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 8 :
			// 8·6 = 48        lb76
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb76.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "4" && Som2.Text == "8") {
					// Veld laten zien :
					lb76.Text = "48";
					// Only raadx changes.
					zon.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "48 : 6   =   8";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 8·7, which gives 56. The same digits fill lb68.
		/// </summary>
		private void lb77_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 8 :
			// 8·7 = 56        lb77
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb77.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "5" && Som2.Text == "6") {
					// Veld laten zien :
					lb77.Text = "56";
					// Only raadx changes.
					zon.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "56 : 7   =   8";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 8·8, which gives 64.
		/// </summary>
		private void lb78_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 8 :
			// 8·8 = 64        lb78
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb78.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "6" && Som2.Text == "4") {
					// Veld laten zien :
					lb78.Text = "64";
					// Only raadx changes.
					zon.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "64 : 8   =   8";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 8·9, which gives 72. The same digits fill lb88.
		/// </summary>
		private void lb79_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 8 :
			// 8·9 = 72        lb79
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb79.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "7" && Som2.Text == "2") {
					// Veld laten zien :
					lb79.Text = "72";
					// Only raadx changes.
					zon.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "72 : 9   =   8";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// This square lies past 8·9. It always shows the error signals.
		/// </summary>
		private void lb80_Click(object sender, EventArgs e)
		{
			// 8·10 bestaat niet
			// Fout inkleuren :
			fout1.Visible = true;
			// Laat zien dat uitleg nu nog compleet moet :
			foutx.Visible = true;
		}
		
		/// <summary>
		/// Square for 9·1, which gives 9. It is a one-digit answer, so only Som2 is checked and
		/// Som1 may hold anything. lbTel2 must also be nonzero.
		/// </summary>
		private void lb81_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 9 :
			// 9·1 = 9         lb81
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb81.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som2.Text == "9" & !(Double.Parse(lbTel2.Text) == 0)) {
					// Veld laten zien :
					lb81.Text = "9";
					// lb81 gets "9" without padding. The panel copy below is padded to "  9" so it
					// aligns with the two-digit entries.
					zon.Visible = true;
					// This writes to the shared panel 2.
					Panel1b2.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "9 : 1   =   9";
					deeltal2.Text = "  9";
					deler2.Text = "  1";
					quot2.Text = "  9";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 9·2, which gives 18. The same digits fill lb53 (6·3).
		/// </summary>
		private void lb82_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 9 :
			// 9·2 = 18        lb82
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb82.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "1" && Som2.Text == "8") {
					// Veld laten zien :
					lb82.Text = "18";
					zon.Visible = true;
					// This writes to the shared panel 2.
					Panel1b2.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "18 : 2   =   9";
					deeltal2.Text = "18";
					deler2.Text = "  2";
					quot2.Text = "  9";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 9·3, which gives 27.
		/// </summary>
		private void lb83_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 9 :
			// 9·3 = 27        lb83
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb83.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "2" && Som2.Text == "7") {
					// Veld laten zien :
					lb83.Text = "27";
					// Only raadx changes.
					zon.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "27 : 3   =   9";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 9·4, which gives 36. It uses the same two-branch counter rule as lb56. With
		/// lbTel2 nonzero, panel 1 is filled. Otherwise, with lbTel4 nonzero, only the square and
		/// raadx are filled.
		/// </summary>
		private void lb84_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 9 :
			// 9·4 = 36        lb84
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb84.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "3" & Som2.Text == "6" & !(Double.Parse(lbTel2.Text) == 0)) {
					// Veld laten zien :
					lb84.Text = "36";
					zon.Visible = true;
					// Panel 1 is shared with lb54.
					Panel1b1.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "36 : 4   =   9";
					deeltal1.Text = "36";
					deler1.Text = "  4";
					quot1.Text = "  9";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else if (Som1.Text == "3" & Som2.Text == "6" & !(Double.Parse(lbTel4.Text) == 0)) {
					// Veld laten zien :
					lb84.Text = "36";
					// In this second branch no panel is written.
					zon.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "36 : 4   =   9";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 9·5, which gives 45.
		/// </summary>
		private void lb85_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 9 :
			// 9·5 = 45        lb85
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb85.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "4" && Som2.Text == "5") {
					// Veld laten zien :
					lb85.Text = "45";
					// Only raadx changes.
					zon.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "45 : 5   =   9";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 9·6, which gives 54. The same digits fill lb59.
		/// </summary>
		private void lb86_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 9 :
			// 9·6 = 54        lb86
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb86.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "5" && Som2.Text == "4") {
					// Veld laten zien :
					lb86.Text = "54";
					// Only raadx changes.
					zon.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "54 : 6   =   9";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 9·7, which gives 63. The same digits fill lb69.
		/// </summary>
		private void lb87_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 9 :
			// 9·7 = 63        lb87
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb87.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "6" && Som2.Text == "3") {
					// Veld laten zien :
					lb87.Text = "63";
					// Only raadx changes.
					zon.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "63 : 7   =   9";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 9·8, which gives 72. The same digits fill lb79.
		/// </summary>
		private void lb88_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 9 :
			// 9·8 = 72        lb88
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb88.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "7" && Som2.Text == "2") {
					// Veld laten zien :
					lb88.Text = "72";
					// Only raadx changes.
					zon.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "72 : 8   =   9";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 9·9, which gives 81.
		/// </summary>
		private void lb89_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 9 :
			// 9·9 = 81        lb89
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb89.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "8" && Som2.Text == "1") {
					// Veld laten zien :
					lb89.Text = "81";
					// Only raadx changes.
					zon.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "81 : 9   =   9";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// This square lies past 9·9. It always shows the error signals.
		/// </summary>
		private void lb90_Click(object sender, EventArgs e)
		{
			// 9·10 bestaat niet
			// Fout inkleuren :
			fout1.Visible = true;
			// Laat zien dat uitleg nu nog compleet moet :
			foutx.Visible = true;
		}
		
		/// <summary>
		/// Square for 10·1, which gives 10. The same digits "1","0" are checked, with no counter
		/// condition.
		/// </summary>
		private void lb91_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 10 :
			// 10·1 = 10       lb91
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb91.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "1" && Som2.Text == "0") {
					// Veld laten zien :
					lb91.Text = "10";
					zon.Visible = true;
					// Panels 2 for the table of 10 all write here. The quotient 10 has no padding
					// because it already has two characters.
					Panel1b2.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "10 : 1   =   10";
					deeltal2.Text = "10";
					deler2.Text = "  1";
					quot2.Text = "10";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 10·2, which gives 20.
		/// </summary>
		private void lb92_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 10 :
			// 10·2 = 20       lb92
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb92.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "2" && Som2.Text == "0") {
					// Veld laten zien :
					lb92.Text = "20";
					zon.Visible = true;
					// This writes to the shared panel 2.
					Panel1b2.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "20 : 2   =   10";
					deeltal2.Text = "20";
					deler2.Text = "  2";
					quot2.Text = "10";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 10·3, which gives 30. The same digits fill lb55.
		/// </summary>
		private void lb93_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 10 :
			// 10·3 = 30       lb93
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb93.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "3" && Som2.Text == "0") {
					// Veld laten zien :
					lb93.Text = "30";
					zon.Visible = true;
					// This writes to the shared panel 2.
					Panel1b2.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "30 : 3   =   10";
					deeltal2.Text = "30";
					deler2.Text = "  3";
					quot2.Text = "10";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// Square for 10·4, which gives 40. The same digits fill lb75.
		/// </summary>
		private void lb94_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 10 :
			// 10·4 = 40       lb94
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb94.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Som1.Text == "4" && Som2.Text == "0") {
					// Veld laten zien :
					lb94.Text = "40";
					zon.Visible = true;
					// This writes to the shared panel 2.
					Panel1b2.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "40 : 4   =   10";
					deeltal2.Text = "40";
					deler2.Text = "  4";
					quot2.Text = "10";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		/// <summary>
		/// The table of 10 jumps from 10·4 straight to the 100 square. Squares 95 to 99 always show
		/// the error signals.
		/// </summary>
		private void lb95_Click(object sender, EventArgs e)
		{
			// 10·5 bestaat niet
			// Fout inkleuren :
			fout1.Visible = true;
			// Laat zien dat uitleg nu nog compleet moet :
			foutx.Visible = true;
		}
		
		/// <summary>
		/// This square always shows the error signals and is never filled.
		/// </summary>
		private void lb96_Click(object sender, EventArgs e)
		{
			// 10·6 bestaat niet
			// Fout inkleuren :
			fout1.Visible = true;
			// Laat zien dat uitleg nu nog compleet moet :
			foutx.Visible = true;
		}
		
		/// <summary>
		/// This square always shows the error signals and is never filled.
		/// </summary>
		private void lb97_Click(object sender, EventArgs e)
		{
			// 10·7 bestaat niet
			// Fout inkleuren :
			fout1.Visible = true;
			// Laat zien dat uitleg nu nog compleet moet :
			foutx.Visible = true;
		}
		
		/// <summary>
		/// This square always shows the error signals and is never filled.
		/// </summary>
		private void lb98_Click(object sender, EventArgs e)
		{
			// 10·8 bestaat niet
			// Fout inkleuren :
			fout1.Visible = true;
			// Laat zien dat uitleg nu nog compleet moet :
			foutx.Visible = true;
		}
		
		/// <summary>
		/// This square always shows the error signals and is never filled.
		/// </summary>
		private void lb99_Click(object sender, EventArgs e)
		{
			// 10·9 bestaat niet
			// Fout inkleuren :
			fout1.Visible = true;
			// Laat zien dat uitleg nu nog compleet moet :
			foutx.Visible = true;
		}
		
		/// <summary>
		/// Square for 10·10, which gives 100. It is the only three-digit answer, so it is read from
		/// Hon1 and Hon2 instead of Som1 and Som2. The hundreds digit "1" and tens "0" must match.
		/// </summary>
		private void lb100_Click(object sender, EventArgs e)
		{
			// Vul het deeltal in op de plaats van de lege vierkantjes in het deeltal van de vermenigvuldigingstabel van 10 :
			// 10·10 = 100        lb100
			// 
			// Even controleren of het veld niet al is ingevuld :
			if (lb100.Text != "") {
				// Geluid :
				pic0.Visible = true;
			} else {
			   // Controleren of de som wel goed is :
				if (Hon1.Text == "1" && Hon2.Text == "0") {
					// Veld laten zien :
					lb100.Text = "100";
					// Only raadx changes. The spacing in its text differs from the two-digit facts
					// to fit "100".
					zon.Visible = true;
					// Einduitleg voor bovenste deeltal uit beeld halen :
					raadx.Text = "100 : 10  =  10";
					// Laat zien dat uitleg nu compleet is :
					goedx.Visible = true;
				} else {
					// Fout inkleuren :
					fout1.Visible = true;
					// Laat zien dat uitleg nu nog compleet moet :
					foutx.Visible = true;
				}
			}
		}
		
		private void mnAuteur_Click_1(object sender, EventArgs e)
		{
			//Applicatie auteur
			btSluiten.Visible = true;
			// The close button is shown together with the panel, so the panel can always be hidden
			// again.
			auteurspanel.Visible = true;
		}


		private void btSluiten_Click_1(object sender, EventArgs e)
		{
			// This hides both controls at once, which undoes exactly what mnAuteur_Click_1 shows.
			btSluiten.Visible = false;
			auteurspanel.Visible = false;
		}
	}
}
