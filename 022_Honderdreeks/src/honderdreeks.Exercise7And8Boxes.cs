namespace Honderdreeks
{
    using Microsoft.VisualBasic.CompilerServices;
    using System;
    using System.CodeDom.Compiler;
    using System.Drawing;
    using System.Resources;
    using System.Windows.Forms;

    public partial class honderdreeks : Form
    {
        private void term3_TextChanged_1(object sender, EventArgs e)
        {
            if (Operators.CompareString(this.lbTel7.Text, "2", false) == 0 & Operators.CompareString(this.term3.Text, "70", false) == 0)
            {
                this.lbTel7.Text = "3";
                this.goed3.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel7.Text, "2", false) == 0 & (Operators.CompareString(this.term3.Text, "7", false) != 0)) & ((Operators.CompareString(this.term3.Text, "0", false) != 0) & (Operators.CompareString(this.term3.Text, "", false) != 0)))
            {
                this.term3.Text = "";
                this.term3.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if (Operators.CompareString(this.lbTel7.Text, "7", false) == 0 & Operators.CompareString(this.term3.Text, "10", false) == 0)
            {
                this.lbTel7.Text = "8";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel7.Text, "7", false) == 0 & (Operators.CompareString(this.term3.Text, "1", false) != 0)) & ((Operators.CompareString(this.term3.Text, "0", false) != 0) & (Operators.CompareString(this.term3.Text, "", false) != 0)))
            {
                this.term3.Text = "";
                this.term3.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if (Operators.CompareString(this.lbTel7.Text, "13", false) == 0 & Operators.CompareString(this.term3.Text, "50", false) == 0)
            {
                this.lbTel7.Text = "14";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel7.Text, "13", false) == 0 & (Operators.CompareString(this.term3.Text, "5", false) != 0)) & ((Operators.CompareString(this.term3.Text, "0", false) != 0) & (Operators.CompareString(this.term3.Text, "", false) != 0)))
            {
                this.term3.Text = "";
                this.term3.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if (Operators.CompareString(this.lbTel7.Text, "17", false) == 0 & Operators.CompareString(this.term3.Text, "60", false) == 0)
            {
                this.lbTel7.Text = "18";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel7.Text, "17", false) == 0 & (Operators.CompareString(this.term3.Text, "6", false) != 0)) & ((Operators.CompareString(this.term3.Text, "0", false) != 0) & (Operators.CompareString(this.term3.Text, "", false) != 0)))
            {
                this.term3.Text = "";
                this.term3.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if (Operators.CompareString(this.lbTel7.Text, "23", false) == 0 & Operators.CompareString(this.term3.Text, "20", false) == 0)
            {
                this.lbTel7.Text = "24";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel7.Text, "23", false) == 0 & (Operators.CompareString(this.term3.Text, "2", false) != 0)) & ((Operators.CompareString(this.term3.Text, "0", false) != 0) & (Operators.CompareString(this.term3.Text, "", false) != 0)))
            {
                this.term3.Text = "";
                this.term3.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel7.Text, "27", false) == 0 & Operators.CompareString(this.term3.Text, "0", false) == 0) | (Operators.CompareString(this.lbTel7.Text, "27", false) == 0 & Operators.CompareString(this.term3.Text, "00", false) == 0))
            {
                this.lbTel7.Text = "28";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel7.Text, "27", false) == 0 & (Operators.CompareString(this.term3.Text, "0", false) != 0)) & ((Operators.CompareString(this.term3.Text, "0", false) != 0) & (Operators.CompareString(this.term3.Text, "", false) != 0)))
            {
                this.term3.Text = "";
                this.term3.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if (Operators.CompareString(this.lbTel7.Text, "33", false) == 0 & Operators.CompareString(this.term3.Text, "40", false) == 0)
            {
                this.lbTel7.Text = "34";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel7.Text, "33", false) == 0 & (Operators.CompareString(this.term3.Text, "4", false) != 0)) & ((Operators.CompareString(this.term3.Text, "0", false) != 0) & (Operators.CompareString(this.term3.Text, "", false) != 0)))
            {
                this.term3.Text = "";
                this.term3.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if (Operators.CompareString(this.lbTel7.Text, "37", false) == 0 & Operators.CompareString(this.term3.Text, "80", false) == 0)
            {
                this.lbTel7.Text = "38";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel7.Text, "37", false) == 0 & (Operators.CompareString(this.term3.Text, "8", false) != 0)) & ((Operators.CompareString(this.term3.Text, "0", false) != 0) & (Operators.CompareString(this.term3.Text, "", false) != 0)))
            {
                this.term3.Text = "";
                this.term3.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if (Operators.CompareString(this.lbTel7.Text, "43", false) == 0 & Operators.CompareString(this.term3.Text, "70", false) == 0)
            {
                this.lbTel7.Text = "44";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel7.Text, "43", false) == 0 & (Operators.CompareString(this.term3.Text, "7", false) != 0)) & ((Operators.CompareString(this.term3.Text, "0", false) != 0) & (Operators.CompareString(this.term3.Text, "", false) != 0)))
            {
                this.term3.Text = "";
                this.term3.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if (Operators.CompareString(this.lbTel7.Text, "47", false) == 0 & Operators.CompareString(this.term3.Text, "20", false) == 0)
            {
                this.lbTel7.Text = "48";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel7.Text, "47", false) == 0 & (Operators.CompareString(this.term3.Text, "2", false) != 0)) & ((Operators.CompareString(this.term3.Text, "0", false) != 0) & (Operators.CompareString(this.term3.Text, "", false) != 0)))
            {
                this.term3.Text = "";
                this.term3.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
        }

        private void term4_TextChanged_1(object sender, EventArgs e)
        {
            if (Operators.CompareString(this.lbTel7.Text, "4", false) == 0 & Operators.CompareString(this.term4.Text, "6", false) == 0)
            {
                this.lbTel7.Text = "5";
                this.goed3.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel7.Text, "4", false) == 0 & (Operators.CompareString(this.term4.Text, "6", false) != 0)) & (Operators.CompareString(this.term4.Text, "", false) != 0))
            {
                this.term4.Text = "";
                this.term4.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if (Operators.CompareString(this.lbTel7.Text, "8", false) == 0 & Operators.CompareString(this.term4.Text, "8", false) == 0)
            {
                this.lbTel7.Text = "11";
                this.goed3.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel7.Text, "8", false) == 0 & (Operators.CompareString(this.term4.Text, "8", false) != 0)) & (Operators.CompareString(this.term4.Text, "", false) != 0))
            {
                this.term4.Text = "";
                this.term4.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if (Operators.CompareString(this.lbTel7.Text, "14", false) == 0 & Operators.CompareString(this.term4.Text, "9", false) == 0)
            {
                this.lbTel7.Text = "15";
                this.goed3.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel7.Text, "14", false) == 0 & (Operators.CompareString(this.term4.Text, "9", false) != 0)) & (Operators.CompareString(this.term4.Text, "", false) != 0))
            {
                this.term4.Text = "";
                this.term4.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if (Operators.CompareString(this.lbTel7.Text, "18", false) == 0 & Operators.CompareString(this.term4.Text, "3", false) == 0)
            {
                this.lbTel7.Text = "21";
                this.goed3.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel7.Text, "18", false) == 0 & (Operators.CompareString(this.term4.Text, "3", false) != 0)) & (Operators.CompareString(this.term4.Text, "", false) != 0))
            {
                this.term4.Text = "";
                this.term4.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if (Operators.CompareString(this.lbTel7.Text, "24", false) == 0 & Operators.CompareString(this.term4.Text, "8", false) == 0)
            {
                this.lbTel7.Text = "25";
                this.goed3.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel7.Text, "24", false) == 0 & (Operators.CompareString(this.term4.Text, "8", false) != 0)) & (Operators.CompareString(this.term4.Text, "", false) != 0))
            {
                this.term4.Text = "";
                this.term4.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if (Operators.CompareString(this.lbTel7.Text, "28", false) == 0 & Operators.CompareString(this.term4.Text, "6", false) == 0)
            {
                this.lbTel7.Text = "31";
                this.goed3.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel7.Text, "28", false) == 0 & (Operators.CompareString(this.term4.Text, "6", false) != 0)) & (Operators.CompareString(this.term4.Text, "", false) != 0))
            {
                this.term4.Text = "";
                this.term4.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if (Operators.CompareString(this.lbTel7.Text, "34", false) == 0 & Operators.CompareString(this.term4.Text, "8", false) == 0)
            {
                this.lbTel7.Text = "35";
                this.goed3.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel7.Text, "34", false) == 0 & (Operators.CompareString(this.term4.Text, "8", false) != 0)) & (Operators.CompareString(this.term4.Text, "", false) != 0))
            {
                this.term4.Text = "";
                this.term4.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if (Operators.CompareString(this.lbTel7.Text, "38", false) == 0 & Operators.CompareString(this.term4.Text, "9", false) == 0)
            {
                this.lbTel7.Text = "41";
                this.goed3.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel7.Text, "38", false) == 0 & (Operators.CompareString(this.term4.Text, "9", false) != 0)) & (Operators.CompareString(this.term4.Text, "", false) != 0))
            {
                this.term4.Text = "";
                this.term4.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if (Operators.CompareString(this.lbTel7.Text, "44", false) == 0 & Operators.CompareString(this.term4.Text, "5", false) == 0)
            {
                this.lbTel7.Text = "45";
                this.goed3.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel7.Text, "44", false) == 0 & (Operators.CompareString(this.term4.Text, "5", false) != 0)) & (Operators.CompareString(this.term4.Text, "", false) != 0))
            {
                this.term4.Text = "";
                this.term4.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if (Operators.CompareString(this.lbTel7.Text, "48", false) == 0 & Operators.CompareString(this.term4.Text, "6", false) == 0)
            {
                this.lbTel7.Text = "51";
                this.goed3.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel7.Text, "48", false) == 0 & (Operators.CompareString(this.term4.Text, "6", false) != 0)) & (Operators.CompareString(this.term4.Text, "", false) != 0))
            {
                this.term4.Text = "";
                this.term4.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
        }

        private void term1x_TextChanged(object sender, EventArgs e)
        {
            if (Operators.CompareString(this.lbTel8.Text, "3", false) == 0 & Operators.CompareString(this.term1x.Text, "2", false) == 0)
            {
                this.lbTel8.Text = "4";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel8.Text, "3", false) == 0 & (Operators.CompareString(this.term1x.Text, "2", false) != 0)) & (Operators.CompareString(this.term1x.Text, "", false) != 0))
            {
                this.term1x.Text = "";
                this.term1x.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if (Operators.CompareString(this.lbTel8.Text, "5", false) == 0 & Operators.CompareString(this.term1x.Text, "8", false) == 0)
            {
                this.lbTel8.Text = "6";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel8.Text, "5", false) == 0 & (Operators.CompareString(this.term1x.Text, "8", false) != 0)) & (Operators.CompareString(this.term1x.Text, "", false) != 0))
            {
                this.term1x.Text = "";
                this.term1x.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if (Operators.CompareString(this.lbTel8.Text, "11", false) == 0 & Operators.CompareString(this.term1x.Text, "5", false) == 0)
            {
                this.lbTel8.Text = "12";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel8.Text, "11", false) == 0 & (Operators.CompareString(this.term1x.Text, "5", false) != 0)) & (Operators.CompareString(this.term1x.Text, "", false) != 0))
            {
                this.term1x.Text = "";
                this.term1x.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if (Operators.CompareString(this.lbTel8.Text, "15", false) == 0 & Operators.CompareString(this.term1x.Text, "5", false) == 0)
            {
                this.lbTel8.Text = "16";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel8.Text, "15", false) == 0 & (Operators.CompareString(this.term1x.Text, "5", false) != 0)) & (Operators.CompareString(this.term1x.Text, "", false) != 0))
            {
                this.term1x.Text = "";
                this.term1x.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if (Operators.CompareString(this.lbTel8.Text, "21", false) == 0 & Operators.CompareString(this.term1x.Text, "2", false) == 0)
            {
                this.lbTel8.Text = "22";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel8.Text, "21", false) == 0 & (Operators.CompareString(this.term1x.Text, "2", false) != 0)) & (Operators.CompareString(this.term1x.Text, "", false) != 0))
            {
                this.term1x.Text = "";
                this.term1x.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if (Operators.CompareString(this.lbTel8.Text, "25", false) == 0 & Operators.CompareString(this.term1x.Text, "6", false) == 0)
            {
                this.lbTel8.Text = "26";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel8.Text, "25", false) == 0 & (Operators.CompareString(this.term1x.Text, "6", false) != 0)) & (Operators.CompareString(this.term1x.Text, "", false) != 0))
            {
                this.term1x.Text = "";
                this.term1x.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if (Operators.CompareString(this.lbTel8.Text, "31", false) == 0 & Operators.CompareString(this.term1x.Text, "4", false) == 0)
            {
                this.lbTel8.Text = "32";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel8.Text, "31", false) == 0 & (Operators.CompareString(this.term1x.Text, "4", false) != 0)) & (Operators.CompareString(this.term1x.Text, "", false) != 0))
            {
                this.term1x.Text = "";
                this.term1x.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if (Operators.CompareString(this.lbTel8.Text, "35", false) == 0 & Operators.CompareString(this.term1x.Text, "9", false) == 0)
            {
                this.lbTel8.Text = "36";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel8.Text, "35", false) == 0 & (Operators.CompareString(this.term1x.Text, "9", false) != 0)) & (Operators.CompareString(this.term1x.Text, "", false) != 0))
            {
                this.term1x.Text = "";
                this.term1x.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if (Operators.CompareString(this.lbTel8.Text, "41", false) == 0 & Operators.CompareString(this.term1x.Text, "3", false) == 0)
            {
                this.lbTel8.Text = "42";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel8.Text, "41", false) == 0 & (Operators.CompareString(this.term1x.Text, "3", false) != 0)) & (Operators.CompareString(this.term1x.Text, "", false) != 0))
            {
                this.term1x.Text = "";
                this.term1x.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
            else if (Operators.CompareString(this.lbTel8.Text, "45", false) == 0 & Operators.CompareString(this.term1x.Text, "6", false) == 0)
            {
                this.lbTel8.Text = "46";
                this.goed1.Visible = true;
                this.goedx.Visible = true;
            }
            else if ((Operators.CompareString(this.lbTel8.Text, "45", false) == 0 & (Operators.CompareString(this.term1x.Text, "6", false) != 0)) & (Operators.CompareString(this.term1x.Text, "", false) != 0))
            {
                this.term1x.Text = "";
                this.term1x.BackColor = Color.LightSkyBlue;
                this.fout1.Visible = true;
                this.foutx.Visible = true;
            }
        }
    }
}
