/*
 * Drives the digit buttons 4 to 9 with the same counter steps that Klik0 to Klik3 use, and handles
 * clicks on the grid labels lb1 to lb11. Each digit handler tries lbTel1 first and lbTel3 only
 * when lbTel1 fits none of its steps. A matching step writes Som1 or completes a product in its
 * grid label. A press that fits no step shows fout1 and foutx. The grid-label handlers accept a
 * one-digit or ten answer typed straight into an empty label when Som1 and Som2 hold the expected
 * digits, and none of them changes a counter or sets audio.
 */
namespace Productenveld_2
{
    public partial class productenveld_2 : global::System.Windows.Forms.Form
    {
        /// <summary>
        /// Handles the 4 key. On lbTel1 it gives the tens digit 4 at steps 9–15 and completes the
        /// group for 24. It also covers the single-digit products 1 x 4, 4 x 1 and 2 x 2. On lbTel3
        /// it covers first digits, 2 x 2, 8 x 8, 14 and 54.
        /// </summary>
        private void Klik4_Click_1(object sender, System.EventArgs e)
        {
            // With false as the third argument, Operators.CompareString compares the two strings
            // by binary value and returns 0 only when they are equal. Case and culture play no
            // part, and "9" and " 9" differ.
            if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel1.Text, "9", false) == 0)
            {
                lbTel1.Text = "10";
                Som1.Text = "4";
                goed1.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel1.Text, "11", false) == 0)
            {
                lbTel1.Text = "12";
                Som1.Text = "4";
                goed1.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel1.Text, "13", false) == 0)
            {
                lbTel1.Text = "14";
                Som1.Text = "4";
                goed1.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel1.Text, "15", false) == 0)
            {
                lbTel1.Text = "16";
                Som1.Text = "4";
                goed1.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel1.Text, "42", false) == 0)
            {
                lbTel1.Text = "43";
                lb154.Text = "24";
                Som2.Text = "4";
                goed2.Visible = true;
                Panel1b1.Visible = true;
                raadx.Text = "  6 x 4   =   24";
                fact1a.Text = " 6";
                fact1b.Text = " 4";
                prod1.Text = "24";
                lb144.Text = "";
                lb164.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel1.Text, "44", false) == 0)
            {
                lbTel1.Text = "45";
                lb136.Text = "24";
                Som2.Text = "4";
                goed2.Visible = true;
                Panel1b2.Visible = true;
                raadx.Text = "4 x 6   =   24";
                fact2a.Text = " 4";
                fact2b.Text = " 6";
                prod2.Text = "24";
                lb135.Text = "";
                lb137.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel1.Text, "46", false) == 0)
            {
                lbTel1.Text = "47";
                lb173.Text = "24";
                Som2.Text = "4";
                goed2.Visible = true;
                Panel1b3.Visible = true;
                raadx.Text = "8 x 3   =   24";
                fact3a.Text = " 8";
                fact3b.Text = " 3";
                prod3.Text = "24";
                lb163.Text = "";
                lb183.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel1.Text, "48", false) == 0)
            {
                lbTel1.Text = "49";
                lb128.Text = "24";
                Som2.Text = "4";
                goed2.Visible = true;
                Panel1b4.Visible = true;
                raadx.Text = "3 x 8   =   24";
                fact4a.Text = " 3";
                fact4b.Text = " 8";
                prod4.Text = "24";
                lb127.Text = "";
                lb129.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel1.Text, "75", false) == 0)
            {
                lbTel1.Text = "77";
                lb104.Text = "4";
                Som2.Text = "4";
                goed2.Visible = true;
                Panel1b1.Visible = true;
                raadx.Text = "1 x 4   =   4";
                fact1a.Text = " 1";
                fact1b.Text = " 4";
                prod1.Text = " 4";
                lb103.Text = "";
                lb105.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel1.Text, "77", false) == 0)
            {
                lbTel1.Text = "79";
                lb131.Text = "4";
                Som2.Text = "4";
                goed2.Visible = true;
                Panel1b2.Visible = true;
                raadx.Text = "4 x 1   =   4";
                fact2a.Text = " 4";
                fact2b.Text = " 1";
                prod2.Text = " 4";
                lb121.Text = "";
                lb141.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel1.Text, "79", false) == 0)
            {
                // 2 x 2 is a square, so four labels are blanked: lb111 and lb113, which differ by
                // 1, and lb102 and lb122, which differ by 10.
                lbTel1.Text = "81";
                lb112.Text = "4";
                Som2.Text = "4";
                goed2.Visible = true;
                Panel1b3.Visible = true;
                raadx.Text = "2 x 2   =   4";
                fact3a.Text = " 2";
                fact3b.Text = " 2";
                prod3.Text = " 4";
                lb102.Text = "";
                lb122.Text = "";
                lb111.Text = "";
                lb113.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "13", false) == 0)
            {
                lbTel3.Text = "14";
                Som1.Text = "4";
                goed1.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "45", false) == 0)
            {
                lbTel3.Text = "46";
                Som1.Text = "4";
                goed1.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "47", false) == 0)
            {
                lbTel3.Text = "48";
                Som1.Text = "4";
                goed1.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "63", false) == 0)
            {
                lbTel3.Text = "64";
                Som1.Text = "4";
                goed1.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "65", false) == 0)
            {
                lbTel3.Text = "66";
                Som1.Text = "4";
                goed1.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "67", false) == 0)
            {
                lbTel3.Text = "68";
                Som1.Text = "4";
                goed1.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "69", false) == 0)
            {
                lbTel3.Text = "70";
                Som1.Text = "4";
                goed1.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "3", false) == 0)
            {
                lbTel3.Text = "5";
                lb112.Text = "4";
                Som2.Text = "4";
                goed2.Visible = true;
                raadx.Text = "2 x 2   =   4";
                lb102.Text = "";
                lb122.Text = "";
                lb111.Text = "";
                lb113.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "16", false) == 0)
            {
                lbTel3.Text = "17";
                lb178.Text = "64";
                Som2.Text = "4";
                goed2.Visible = true;
                raadx.Text = "8 x 8   =   64";
                lb177.Text = "";
                lb179.Text = "";
                lb168.Text = "";
                lb188.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "22", false) == 0)
            {
                lbTel3.Text = "23";
                lb117.Text = "14";
                Som2.Text = "4";
                goed2.Visible = true;
                raadx.Text = "2 x 7   =   14";
                lb116.Text = "";
                lb118.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "24", false) == 0)
            {
                lbTel3.Text = "25";
                lb162.Text = "14";
                Som2.Text = "4";
                goed2.Visible = true;
                raadx.Text = "7 x 2   =   14";
                lb152.Text = "";
                lb172.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "60", false) == 0)
            {
                lbTel3.Text = "61";
                lb186.Text = "54";
                Som2.Text = "4";
                goed2.Visible = true;
                raadx.Text = "9 x 6   =   54";
                lb176.Text = "";
                lb196.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "74", false) == 0)
            {
                lbTel3.Text = "75";
                lb159.Text = "54";
                Som2.Text = "4";
                goed2.Visible = true;
                raadx.Text = "6 x 9   =   54";
                lb158.Text = "";
                lb160.Text = "";
                goedx.Visible = true;
            }
            else
            {
                // Leaves both counters unchanged, so pressing the correct key afterwards is still
                // accepted.
                fout1.Visible = true;
                foutx.Visible = true;
            }
            // Loads the same sound after the error branch and the matching branches alike,
            // whenever aan is visible.
            if (aan.Visible)
            {
                audio.URL = @"C:\Cyrono-cd\Geluiden\Media\goed4.wav";
            }

        }


        /// <summary>
        /// Handles the 5 key. It reads lbTel3 only, because no lbTel1 step in these handlers
        /// expects a 5. It gives first digits at steps 49, 51, 59 and 73, and completes 25, 15, 35
        /// and 45.
        /// </summary>
        private void Klik5_Click_1(object sender, System.EventArgs e)
        {
            if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "49", false) == 0)
            {
                lbTel3.Text = "50";
                Som1.Text = "5";
                goed1.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "51", false) == 0)
            {
                lbTel3.Text = "52";
                Som1.Text = "5";
                goed1.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "59", false) == 0)
            {
                lbTel3.Text = "60";
                Som1.Text = "5";
                goed1.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "73", false) == 0)
            {
                lbTel3.Text = "74";
                Som1.Text = "5";
                goed1.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "10", false) == 0)
            {
                // 5 x 5 = 25 completes the square at step 10. It blanks lb144 and lb146, which
                // differ by 1, and lb135 and lb155, which differ by 10.
                lbTel3.Text = "11";
                lb145.Text = "25";
                Som2.Text = "5";
                goed2.Visible = true;
                raadx.Text = "5 x 5   =   25";
                lb144.Text = "";
                lb146.Text = "";
                lb135.Text = "";
                lb155.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "38", false) == 0)
            {
                lbTel3.Text = "39";
                lb125.Text = "15";
                Som2.Text = "5";
                goed2.Visible = true;
                raadx.Text = "3 x 5   =   15";
                lb124.Text = "";
                lb126.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "40", false) == 0)
            {
                lbTel3.Text = "41";
                lb143.Text = "15";
                Som2.Text = "5";
                goed2.Visible = true;
                raadx.Text = "5 x 3   =   15";
                lb133.Text = "";
                lb153.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "58", false) == 0)
            {
                lbTel3.Text = "59";
                lb165.Text = "35";
                Som2.Text = "5";
                goed2.Visible = true;
                raadx.Text = "7 x 5   =   35";
                lb155.Text = "";
                lb175.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "62", false) == 0)
            {
                lbTel3.Text = "63";
                lb147.Text = "35";
                Som2.Text = "5";
                goed2.Visible = true;
                raadx.Text = "5 x 7   =   35";
                lb146.Text = "";
                lb148.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "64", false) == 0)
            {
                lbTel3.Text = "65";
                lb185.Text = "45";
                Som2.Text = "5";
                goed2.Visible = true;
                raadx.Text = "9 x 5   =   45";
                lb175.Text = "";
                lb195.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "66", false) == 0)
            {
                lbTel3.Text = "67";
                lb149.Text = "45";
                Som2.Text = "5";
                goed2.Visible = true;
                raadx.Text = "5 x 9   =   45";
                lb148.Text = "";
                lb150.Text = "";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
            if (aan.Visible)
            {
                audio.URL = @"C:\Cyrono-cd\Geluiden\Media\goed4.wav";
            }


        }

        /// <summary>
        /// Handles the 6 key. On lbTel1 it completes the groups for 36 (steps 58–62) and 16 (steps
        /// 64–68), reusing Panel1b1 to Panel1b3. On lbTel3 it gives first digits and completes 16,
        /// 36, 56 and the 36s at steps 72 and 80.
        /// </summary>
        private void Klik6_Click_1(object sender, System.EventArgs e)
        {
            if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel1.Text, "58", false) == 0)
            {
                lbTel1.Text = "59";
                lb184.Text = "36";
                Som2.Text = "6";
                goed2.Visible = true;
                Panel1b1.Visible = true;
                raadx.Text = "9 x 4   =   36";
                fact1a.Text = " 9";
                fact1b.Text = " 4";
                prod1.Text = "36";
                lb174.Text = "";
                lb194.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel1.Text, "60", false) == 0)
            {
                lbTel1.Text = "61";
                lb139.Text = "36";
                Som2.Text = "6";
                goed2.Visible = true;
                Panel1b2.Visible = true;
                raadx.Text = "4 x 9   =   36";
                fact2a.Text = " 4";
                fact2b.Text = " 9";
                prod2.Text = "36";
                lb138.Text = "";
                lb140.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel1.Text, "62", false) == 0)
            {
                lbTel1.Text = "63";
                lb156.Text = "36";
                Som2.Text = "6";
                goed2.Visible = true;
                Panel1b3.Visible = true;
                raadx.Text = "6 x 6   =   36";
                fact3a.Text = " 6";
                fact3b.Text = " 6";
                prod3.Text = "36";
                lb146.Text = "";
                lb166.Text = "";
                lb155.Text = "";
                lb157.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel1.Text, "64", false) == 0)
            {
                // Starts the 16 group in Panel1b1 again, so the 9 x 4 that step 58 wrote there is
                // replaced. 4 x 4 at step 68, a square, blanks four labels.
                lbTel1.Text = "65";
                lb118.Text = "16";
                Som2.Text = "6";
                goed2.Visible = true;
                Panel1b1.Visible = true;
                raadx.Text = "2 x 8   =   16";
                fact1a.Text = " 2";
                fact1b.Text = " 8";
                prod1.Text = "16";
                lb117.Text = "";
                lb119.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel1.Text, "66", false) == 0)
            {
                lbTel1.Text = "67";
                lb172.Text = "16";
                Som2.Text = "6";
                goed2.Visible = true;
                Panel1b2.Visible = true;
                raadx.Text = "8 x 2   =   16";
                fact2a.Text = " 8";
                fact2b.Text = " 2";
                prod2.Text = "16";
                lb162.Text = "";
                lb182.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel1.Text, "68", false) == 0)
            {
                lbTel1.Text = "69";
                lb134.Text = "16";
                Som2.Text = "6";
                goed2.Visible = true;
                Panel1b3.Visible = true;
                raadx.Text = "4 x 4   =   16";
                fact3a.Text = " 4";
                fact3b.Text = " 4";
                prod3.Text = "16";
                lb124.Text = "";
                lb144.Text = "";
                lb133.Text = "";
                lb135.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "15", false) == 0)
            {
                lbTel3.Text = "16";
                Som1.Text = "6";
                goed1.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "75", false) == 0)
            {
                lbTel3.Text = "76";
                Som1.Text = "6";
                goed1.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "77", false) == 0)
            {
                lbTel3.Text = "78";
                Som1.Text = "6";
                goed1.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "8", false) == 0)
            {
                // Second digit of the square 16 on lbTel3. Klik1 wrote the 1 at step 7. It fills
                // lb134 like lbTel1 step 68, but sets no Panel1b or fact label.
                lbTel3.Text = "9";
                lb134.Text = "16";
                Som2.Text = "6";
                goed2.Visible = true;
                raadx.Text = "4 x 4   =   16";
                lb124.Text = "";
                lb144.Text = "";
                lb133.Text = "";
                lb135.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "12", false) == 0)
            {
                lbTel3.Text = "13";
                lb156.Text = "36";
                Som2.Text = "6";
                goed2.Visible = true;
                raadx.Text = "6 x 6   =   36";
                lb155.Text = "";
                lb157.Text = "";
                lb146.Text = "";
                lb166.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "50", false) == 0)
            {
                lbTel3.Text = "51";
                lb168.Text = "56";
                Som2.Text = "6";
                goed2.Visible = true;
                raadx.Text = "7 x 8   =   56";
                lb158.Text = "";
                lb178.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "52", false) == 0)
            {
                lbTel3.Text = "53";
                lb177.Text = "56";
                Som2.Text = "6";
                goed2.Visible = true;
                raadx.Text = "8 x 7   =   56";
                lb176.Text = "";
                lb178.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "72", false) == 0)
            {
                // Writes the same 9 x 4 into lb184 as lbTel1 step 58, without the panel. Each
                // counter therefore runs through its own sequence of products.
                lbTel3.Text = "73";
                lb184.Text = "36";
                Som2.Text = "6";
                goed2.Visible = true;
                raadx.Text = "9 x 4   =   36";
                lb174.Text = "";
                lb194.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "80", false) == 0)
            {
                lbTel3.Text = "81";
                lb139.Text = "36";
                Som2.Text = "6";
                goed2.Visible = true;
                raadx.Text = "4 x 9   =   36";
                lb138.Text = "";
                lb140.Text = "";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
            if (aan.Visible)
            {
                audio.URL = @"C:\Cyrono-cd\Geluiden\Media\goed4.wav";
            }
        }


        /// <summary>
        /// Handles the 7 key. It reads lbTel3 only, giving the first digit 7 at steps 53 and 55 and
        /// completing 3 x 9 and 9 x 3 = 27.
        /// </summary>
        private void Klik7_Click_1(object sender, System.EventArgs e)
        {
            if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "53", false) == 0)
            {
                lbTel3.Text = "54";
                Som1.Text = "7";
                goed1.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "55", false) == 0)
            {
                lbTel3.Text = "56";
                Som1.Text = "7";
                goed1.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "34", false) == 0)
            {
                lbTel3.Text = "35";
                lb129.Text = "27";
                Som2.Text = "7";
                goed2.Visible = true;
                raadx.Text = "3 x 9   =   27";
                lb128.Text = "";
                lb130.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "36", false) == 0)
            {
                lbTel3.Text = "37";
                lb183.Text = "27";
                Som2.Text = "7";
                goed2.Visible = true;
                raadx.Text = "9 x 3   =   27";
                lb173.Text = "";
                lb193.Text = "";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
            if (aan.Visible)
            {
                audio.URL = @"C:\Cyrono-cd\Geluiden\Media\goed4.wav";
            }
        }


        /// <summary>
        /// Handles the 8 key. On lbTel1 it completes the group for 18 at steps 50–56, using all
        /// four panels. On lbTel3 it gives the 8 of 81 at step 17 and completes 28 and 48 in both
        /// factor orders.
        /// </summary>
        private void Klik8_Click_1(object sender, System.EventArgs e)
        {
            if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel1.Text, "50", false) == 0)
            {
                lbTel1.Text = "51";
                lb119.Text = "18";
                Som2.Text = "8";
                goed2.Visible = true;
                Panel1b1.Visible = true;
                raadx.Text = "2 x 9   =   18";
                fact1a.Text = " 2";
                fact1b.Text = " 9";
                prod1.Text = "18";
                lb118.Text = "";
                lb120.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel1.Text, "52", false) == 0)
            {
                lbTel1.Text = "53";
                lb182.Text = "18";
                Som2.Text = "8";
                goed2.Visible = true;
                Panel1b2.Visible = true;
                raadx.Text = "9 x 2   =   18";
                fact2a.Text = " 9";
                fact2b.Text = " 2";
                prod2.Text = "18";
                lb172.Text = "";
                lb192.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel1.Text, "54", false) == 0)
            {
                lbTel1.Text = "55";
                lb126.Text = "18";
                Som2.Text = "8";
                goed2.Visible = true;
                Panel1b3.Visible = true;
                raadx.Text = "3 x 6   =   18";
                fact3a.Text = " 3";
                fact3b.Text = " 6";
                prod3.Text = "18";
                lb125.Text = "";
                lb127.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel1.Text, "56", false) == 0)
            {
                lbTel1.Text = "57";
                lb153.Text = "18";
                Som2.Text = "8";
                goed2.Visible = true;
                Panel1b4.Visible = true;
                raadx.Text = "6 x 3   =   18";
                fact4a.Text = " 6";
                fact4b.Text = " 3";
                prod4.Text = "18";
                lb143.Text = "";
                lb163.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "17", false) == 0)
            {
                lbTel3.Text = "18";
                Som1.Text = "8";
                goed1.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "28", false) == 0)
            {
                lbTel3.Text = "29";
                lb137.Text = "28";
                Som2.Text = "8";
                goed2.Visible = true;
                raadx.Text = "4 x 7   =   28";
                lb136.Text = "";
                lb138.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "30", false) == 0)
            {
                lbTel3.Text = "31";
                lb164.Text = "28";
                Som2.Text = "8";
                goed2.Visible = true;
                raadx.Text = "7 x 4   =   28";
                lb154.Text = "";
                lb174.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "46", false) == 0)
            {
                lbTel3.Text = "47";
                lb176.Text = "48";
                Som2.Text = "8";
                goed2.Visible = true;
                raadx.Text = "8 x 6   =   48";
                lb175.Text = "";
                lb177.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "48", false) == 0)
            {
                lbTel3.Text = "49";
                lb158.Text = "48";
                Som2.Text = "8";
                goed2.Visible = true;
                raadx.Text = "6 x 8   =   48";
                lb148.Text = "";
                lb168.Text = "";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
            if (aan.Visible)
            {
                audio.URL = @"C:\Cyrono-cd\Geluiden\Media\goed4.wav";
            }

        }


        /// <summary>
        /// Handles the 9 key. It starts the one-digit chain on lbTel1 at step 69 and completes 3 x
        /// 3 at lbTel3 step 5 and 7 x 7 at step 14. None of these branches writes Som1, because 9
        /// is the last digit of each product it handles.
        /// </summary>
        private void Klik9_Click_1(object sender, System.EventArgs e)
        {
            // Step 69 comes right after Klik2 at step 68 set lbTel1 to 69. The jump to 71 skips
            // the even step a two-digit product would use.
            if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel1.Text, "69", false) == 0)
            {
                lbTel1.Text = "71";
                lb109.Text = "9";
                Som2.Text = "9";
                goed2.Visible = true;
                Panel1b1.Visible = true;
                raadx.Text = "1 x 9   =   9";
                fact1a.Text = " 1";
                fact1b.Text = " 9";
                prod1.Text = " 9";
                lb108.Text = "";
                lb110.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel1.Text, "71", false) == 0)
            {
                lbTel1.Text = "73";
                lb181.Text = "9";
                Som2.Text = "9";
                goed2.Visible = true;
                Panel1b2.Visible = true;
                raadx.Text = "9 x 1   =   9";
                fact2a.Text = " 9";
                fact2b.Text = " 1";
                prod2.Text = " 9";
                lb171.Text = "";
                lb191.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel1.Text, "73", false) == 0)
            {
                lbTel1.Text = "75";
                lb123.Text = "9";
                Som2.Text = "9";
                goed2.Visible = true;
                Panel1b3.Visible = true;
                raadx.Text = "3 x 3   =   9";
                fact3a.Text = " 3";
                fact3b.Text = " 3";
                prod3.Text = " 9";
                lb113.Text = "";
                lb133.Text = "";
                lb122.Text = "";
                lb124.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "5", false) == 0)
            {
                // Moves from 5 to 7. The next press needs Klik1 at step 7 to give the 1 of 16.
                lbTel3.Text = "7";
                lb123.Text = "9";
                Som2.Text = "9";
                goed2.Visible = true;
                raadx.Text = "3 x 3   =   9";
                lb122.Text = "";
                lb124.Text = "";
                lb113.Text = "";
                lb133.Text = "";
                goedx.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lbTel3.Text, "14", false) == 0)
            {
                lbTel3.Text = "15";
                lb167.Text = "49";
                Som2.Text = "9";
                goed2.Visible = true;
                raadx.Text = "7 x 7   =   49";
                lb166.Text = "";
                lb168.Text = "";
                lb157.Text = "";
                lb177.Text = "";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
            if (aan.Visible)
            {
                audio.URL = @"C:\Cyrono-cd\Geluiden\Media\goed4.wav";
            }
        }

        /// <summary>
        /// Handles a click on grid label lb1, which accepts the product 1 only while the label is
        /// still empty. Entry here is judged by Som1 and Som2, not by the lbTel counters, and
        /// neither counter is advanced.
        /// </summary>
        private void lb1_Click_1(object sender, System.EventArgs e)
        {
            // A label that already holds text shows pic0 and nothing else changes. Clicking a
            // filled label twice therefore cannot overwrite it.
            if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lb1.Text, "", false) != 0)
            {
                pic0.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(Som1.Text, "", false) == 0 & Microsoft.VisualBasic.CompilerServices.Operators.CompareString(Som2.Text, "1", false) == 0)
            {
                lb1.Text = "1";
                zon.Visible = true;
                raadx.Text = "1 x 1   =   1";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }


        /// <summary>
        /// Every click on this label shows the error labels, whatever it contains. No state is read
        /// or changed.
        /// </summary>
        private void lb2_Click_1(object sender, System.EventArgs e)
        {
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }


        /// <summary>
        /// Same as lb2: every click only shows fout1 and foutx.
        /// </summary>
        private void lb3_Click_1(object sender, System.EventArgs e)
        {
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Accepts 1 x 4 = 4 when lb4 is empty, Som1 is empty, Som2 holds 4 (as Klik4 writes) and
        /// lbTel2 is not zero. Unlike lb1, it also fills Panel1b1 and its factor labels.
        /// </summary>
        private void lb4_Click_1(object sender, System.EventArgs e)
        {
            if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lb4.Text, "", false) != 0)
            {
                pic0.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(Som1.Text, "", false) == 0 & Microsoft.VisualBasic.CompilerServices.Operators.CompareString(Som2.Text, "4", false) == 0 & !(Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(lbTel2.Text) == 0.0))
            {
                lb4.Text = "4";
                zon.Visible = true;
                Panel1b1.Visible = true;
                raadx.Text = "1 x 4   =   4";
                fact1a.Text = " 1";
                fact1b.Text = " 4";
                prod1.Text = " 4";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }


        /// <summary>
        /// Always shows fout1 and foutx; the label's text is never checked.
        /// </summary>
        private void lb5_Click_1(object sender, System.EventArgs e)
        {
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }


        /// <summary>
        /// Always takes the error path, as lb5 does.
        /// </summary>
        private void lb6_Click_1(object sender, System.EventArgs e)
        {
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }


        /// <summary>
        /// Always takes the error path, as lb5 does.
        /// </summary>
        private void lb7_Click_1(object sender, System.EventArgs e)
        {
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }


        /// <summary>
        /// Always takes the error path, as lb5 does.
        /// </summary>
        private void lb8_Click_1(object sender, System.EventArgs e)
        {
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        private void lb9_Click_1(object sender, System.EventArgs e)
        {
            if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lb9.Text, "", false) != 0)
            {
                pic0.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(Som1.Text, "", false) == 0 & Microsoft.VisualBasic.CompilerServices.Operators.CompareString(Som2.Text, "9", false) == 0 & !(Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(lbTel2.Text) == 0.0))
            {
                lb9.Text = "9";
                zon.Visible = true;
                Panel1b1.Visible = true;
                raadx.Text = "1 x 9   =   9";
                fact1a.Text = " 1";
                fact1b.Text = " 9";
                prod1.Text = " 9";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Accepts the two-digit answer 10 directly into lb10. This is the only grid-label handler
        /// here that checks Som1 for a digit instead of an empty string.
        /// </summary>
        private void lb10_Click_1(object sender, System.EventArgs e)
        {
            if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(lb10.Text, "", false) != 0)
            {
                pic0.Visible = true;
            }
            else if (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(Som1.Text, "1", false) == 0 & Microsoft.VisualBasic.CompilerServices.Operators.CompareString(Som2.Text, "0", false) == 0)
            {
                lb10.Text = "10";
                zon.Visible = true;
                Panel1b1.Visible = true;
                raadx.Text = "1 x 10   =   10";
                fact1a.Text = "  1";
                fact1b.Text = "10";
                prod1.Text = "10";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Always takes the error path; lb11 has no accepting branch.
        /// </summary>
        private void lb11_Click_1(object sender, System.EventArgs e)
        {
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }
    }
}
