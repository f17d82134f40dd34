using System;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace Honderdreeks
{
	public partial class honderdreeks : System.Windows.Forms.Form
	{
		private void lb10_Click(object sender, System.EventArgs e)
		{
			if (Operators.CompareString(lbTel1.Text, "9", false) == 0)
			{
				lbTel1.Text = "10";
				lb9a.Text = "18";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel1.Text, "39", false) == 0)
			{
				lbTel1.Text = "40";
				lb19a.Text = "18";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel1.Text, "49", false) == 0)
			{
				lbTel1.Text = "50";
				lb9a.Text = "84";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel1.Text, "68", false) == 0)
			{
				lbTel1.Text = "69";
				lb8a.Text = "37";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "9", false) == 0)
			{
				lbTel2.Text = "10";
				lb9a.Text = "71";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "22", false) == 0)
			{
				lbTel2.Text = "23";
				lb2a.Text = "88";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "32", false) == 0)
			{
				lbTel2.Text = "33";
				lb12a.Text = "88";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "45", false) == 0)
			{
				lbTel2.Text = "46";
				lb5a.Text = "65";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "64", false) == 0)
			{
				lbTel2.Text = "65";
				lb4a.Text = "62";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "20", false) == 0)
			{
				lbTel3.Text = "21";
				lb20a.Text = "05";
				goed3.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "29", false) == 0)
			{
				lbTel3.Text = "30";
				lb9a.Text = "89";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "50", false) == 0)
			{
				lbTel3.Text = "51";
				lb10a.Text = "10";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "51", false) == 0)
			{
				lbTel3.Text = "52";
				lb11a.Text = "10";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "66", false) == 0)
			{
				lbTel3.Text = "67";
				lb6a.Text = "75";
				goed2.Visible = true;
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
			if (Operators.CompareString(lbTel1.Text, "7", false) == 0)
			{
				lbTel1.Text = "8";
				lb7a.Text = "16";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel1.Text, "37", false) == 0)
			{
				lbTel1.Text = "38";
				lb17a.Text = "16";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel1.Text, "47", false) == 0)
			{
				lbTel1.Text = "48";
				lb7a.Text = "64";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel1.Text, "69", false) == 0)
			{
				lbTel1.Text = "70";
				lb9a.Text = "38";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "10", false) == 0)
			{
				lbTel2.Text = "11";
				lb10a.Text = "70";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "23", false) == 0)
			{
				lbTel2.Text = "24";
				lb3a.Text = "78";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "53", false) == 0)
			{
				lbTel2.Text = "54";
				lb13a.Text = "76";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "70", false) == 0)
			{
				lbTel2.Text = "71";
				lb10a.Text = "02";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "13", false) == 0)
			{
				lbTel3.Text = "14";
				lb13a.Text = "75";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "30", false) == 0)
			{
				lbTel3.Text = "31";
				lb10a.Text = "99";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "40", false) == 0)
			{
				lbTel3.Text = "41";
				lb20a.Text = "99";
				goed3.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "42", false) == 0)
			{
				lbTel3.Text = "43";
				lb2a.Text = "90";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "68", false) == 0)
			{
				lbTel3.Text = "69";
				lb8a.Text = "77";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "78", false) == 0)
			{
				lbTel3.Text = "79";
				lb18a.Text = "77";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}

		private void lb12_Click(object sender, System.EventArgs e)
		{
			if (Operators.CompareString(lbTel1.Text, "15", false) == 0)
			{
				lbTel1.Text = "16";
				lb15a.Text = "41";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel1.Text, "25", false) == 0)
			{
				lbTel1.Text = "26";
				lb5a.Text = "41";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel1.Text, "59", false) == 0)
			{
				lbTel1.Text = "60";
				lb19a.Text = "48";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel1.Text, "62", false) == 0)
			{
				lbTel1.Text = "63";
				lb2a.Text = "31";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "12", false) == 0)
			{
				lbTel2.Text = "13";
				lb12a.Text = "87";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "29", false) == 0)
			{
				lbTel2.Text = "30";
				lb9a.Text = "18";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "42", false) == 0)
			{
				lbTel2.Text = "43";
				lb2a.Text = "68";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "71", false) == 0)
			{
				lbTel2.Text = "72";
				lb11a.Text = "29";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "7", false) == 0)
			{
				lbTel3.Text = "8";
				lb7a.Text = "53";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "26", false) == 0)
			{
				lbTel3.Text = "27";
				lb6a.Text = "59";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "58", false) == 0)
			{
				lbTel3.Text = "59";
				lb18a.Text = "03";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "76", false) == 0)
			{
				lbTel3.Text = "77";
				lb16a.Text = "57";
				goed2.Visible = true;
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
			if (Operators.CompareString(lbTel1.Text, "8", false) == 0)
			{
				lbTel1.Text = "9";
				lb8a.Text = "17";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel1.Text, "38", false) == 0)
			{
				lbTel1.Text = "39";
				lb18a.Text = "17";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel1.Text, "42", false) == 0)
			{
				lbTel1.Text = "43";
				lb2a.Text = "14";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel1.Text, "72", false) == 0)
			{
				lbTel1.Text = "73";
				lb12a.Text = "13";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "4", false) == 0)
			{
				lbTel2.Text = "5";
				lb4a.Text = "76";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "34", false) == 0)
			{
				lbTel2.Text = "35";
				lb14a.Text = "86";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "55", false) == 0)
			{
				lbTel2.Text = "56";
				lb15a.Text = "56";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "62", false) == 0)
			{
				lbTel2.Text = "63";
				lb2a.Text = "82";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "16", false) == 0)
			{
				lbTel3.Text = "17";
				lb16a.Text = "45";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "22", false) == 0)
			{
				lbTel3.Text = "23";
				lb2a.Text = "19";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "47", false) == 0)
			{
				lbTel3.Text = "48";
				lb7a.Text = "40";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "63", false) == 0)
			{
				lbTel3.Text = "64";
				lb3a.Text = "72";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}

		private void lb14_Click(object sender, System.EventArgs e)
		{
			if (Operators.CompareString(lbTel1.Text, "19", false) == 0)
			{
				lbTel1.Text = "20";
				lb19a.Text = "81";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel1.Text, "29", false) == 0)
			{
				lbTel1.Text = "30";
				lb9a.Text = "81";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel1.Text, "60", false) == 0)
			{
				lbTel1.Text = "61";
				lb20a.Text = "49";
				goed3.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel1.Text, "76", false) == 0)
			{
				lbTel1.Text = "77";
				lb16a.Text = "53";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "8", false) == 0)
			{
				lbTel2.Text = "9";
				lb8a.Text = "72";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "24", false) == 0)
			{
				lbTel2.Text = "25";
				lb4a.Text = "68";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "60", false) == 0)
			{
				lbTel2.Text = "61";
				lb20a.Text = "06";
				goed3.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "77", false) == 0)
			{
				lbTel2.Text = "78";
				lb17a.Text = "23";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "4", false) == 0)
			{
				lbTel3.Text = "5";
				lb4a.Text = "56";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "37", false) == 0)
			{
				lbTel3.Text = "38";
				lb17a.Text = "96";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "43", false) == 0)
			{
				lbTel3.Text = "44";
				lb3a.Text = "80";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "73", false) == 0)
			{
				lbTel3.Text = "74";
				lb13a.Text = "27";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else
			{
				fout1.Visible = true;
				foutx.Visible = true;
			}
		}

		private void lb15_Click(object sender, System.EventArgs e)
		{
			if (Operators.CompareString(lbTel1.Text, "4", false) == 0)
			{
				lbTel1.Text = "5";
				lb4a.Text = "13";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel1.Text, "34", false) == 0)
			{
				lbTel1.Text = "35";
				lb14a.Text = "13";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel1.Text, "51", false) == 0)
			{
				lbTel1.Text = "52";
				lb11a.Text = "40";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel1.Text, "64", false) == 0)
			{
				lbTel1.Text = "65";
				lb4a.Text = "33";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel1.Text, "74", false) == 0)
			{
				lbTel1.Text = "75";
				lb14a.Text = "33";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "17", false) == 0)
			{
				lbTel2.Text = "18";
				lb17a.Text = "37";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "39", false) == 0)
			{
				lbTel2.Text = "40";
				lb19a.Text = "81";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "47", false) == 0)
			{
				lbTel2.Text = "48";
				lb7a.Text = "63";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "68", false) == 0)
			{
				lbTel2.Text = "69";
				lb8a.Text = "22";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "78", false) == 0)
			{
				lbTel2.Text = "79";
				lb18a.Text = "22";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "17", false) == 0)
			{
				lbTel3.Text = "18";
				lb17a.Text = "35";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "28", false) == 0)
			{
				lbTel3.Text = "29";
				lb8a.Text = "79";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "54", false) == 0)
			{
				lbTel3.Text = "55";
				lb14a.Text = "07";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "64", false) == 0)
			{
				lbTel3.Text = "65";
				lb4a.Text = "73";
				goed2.Visible = true;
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
			if (Operators.CompareString(lbTel1.Text, "20", false) == 0)
			{
				lbTel1.Text = "21";
				lb20a.Text = "91";
				goed3.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel1.Text, "30", false) == 0)
			{
				lbTel1.Text = "31";
				lb10a.Text = "91";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel1.Text, "46", false) == 0)
			{
				lbTel1.Text = "47";
				lb6a.Text = "54";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel1.Text, "77", false) == 0)
			{
				lbTel1.Text = "78";
				lb17a.Text = "63";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "7", false) == 0)
			{
				lbTel2.Text = "8";
				lb7a.Text = "73";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "26", false) == 0)
			{
				lbTel2.Text = "27";
				lb6a.Text = "48";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "58", false) == 0)
			{
				lbTel2.Text = "59";
				lb18a.Text = "26";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "76", false) == 0)
			{
				lbTel2.Text = "77";
				lb16a.Text = "24";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "8", false) == 0)
			{
				lbTel3.Text = "9";
				lb8a.Text = "52";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "33", false) == 0)
			{
				lbTel3.Text = "34";
				lb13a.Text = "92";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "49", false) == 0)
			{
				lbTel3.Text = "50";
				lb9a.Text = "20";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "67", false) == 0)
			{
				lbTel3.Text = "68";
				lb7a.Text = "76";
				goed1.Visible = true;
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
			if (Operators.CompareString(lbTel1.Text, "11", false) == 0)
			{
				lbTel1.Text = "12";
				lb11a.Text = "01";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel1.Text, "31", false) == 0)
			{
				lbTel1.Text = "32";
				lb11a.Text = "10";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel1.Text, "50", false) == 0)
			{
				lbTel1.Text = "51";
				lb10a.Text = "94";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel1.Text, "67", false) == 0)
			{
				lbTel1.Text = "68";
				lb7a.Text = "36";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "3", false) == 0)
			{
				lbTel2.Text = "4";
				lb3a.Text = "77";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "13", false) == 0)
			{
				lbTel2.Text = "14";
				lb13a.Text = "77";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "35", false) == 0)
			{
				lbTel2.Text = "36";
				lb15a.Text = "85";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "43", false) == 0)
			{
				lbTel2.Text = "44";
				lb3a.Text = "67";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "63", false) == 0)
			{
				lbTel2.Text = "64";
				lb3a.Text = "72";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "14", false) == 0)
			{
				lbTel3.Text = "15";
				lb14a.Text = "65";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "23", false) == 0)
			{
				lbTel3.Text = "24";
				lb3a.Text = "29";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "56", false) == 0)
			{
				lbTel3.Text = "57";
				lb16a.Text = "05";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "75", false) == 0)
			{
				lbTel3.Text = "76";
				lb15a.Text = "47";
				goed1.Visible = true;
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
			if (Operators.CompareString(lbTel1.Text, "6", false) == 0)
			{
				lbTel1.Text = "7";
				lb6a.Text = "15";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel1.Text, "36", false) == 0)
			{
				lbTel1.Text = "37";
				lb16a.Text = "15";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel1.Text, "53", false) == 0)
			{
				lbTel1.Text = "54";
				lb13a.Text = "42";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel1.Text, "79", false) == 0)
			{
				lbTel1.Text = "80";
				lb19a.Text = "83";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "19", false) == 0)
			{
				lbTel2.Text = "20";
				lb19a.Text = "17";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "38", false) == 0)
			{
				lbTel2.Text = "39";
				lb18a.Text = "82";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "59", false) == 0)
			{
				lbTel2.Text = "60";
				lb19a.Text = "16";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel2.Text, "79", false) == 0)
			{
				lbTel2.Text = "80";
				lb19a.Text = "21";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "18", false) == 0)
			{
				lbTel3.Text = "19";
				lb18a.Text = "25";
				goed2.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "35", false) == 0)
			{
				lbTel3.Text = "36";
				lb15a.Text = "94";
				goed1.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "60", false) == 0)
			{
				lbTel3.Text = "61";
				lb20a.Text = "01";
				goed3.Visible = true;
				goedx.Visible = true;
			}
			else if (Operators.CompareString(lbTel3.Text, "70", false) == 0)
			{
				lbTel3.Text = "71";
				lb10a.Text = "79";
				goed2.Visible = true;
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
