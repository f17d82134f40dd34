/*
 * Writes hint values into the multiplication grid lb101 to lb200 when help is asked for. The
 * puzzle is chosen from the exercise counters lbTel1 and lbTel3, which Timer100_Tick sets to "1"
 * when an exercise starts and which are compared here as exact strings. Each branch covers a pair
 * of counter values and one target cell, and writes the products found next to that target. lbTel2
 * and lbTel4 are never read, so in those exercises a click only hides btHulp and fout1. A counter
 * still reading "1+" matches no branch.
 */
namespace Deeltallenveld_2
{
    public partial class deeltallenveld_2 : System.Windows.Forms.Form
	{
        /// <summary>
        /// Help handler for the current puzzle. Two independent chains run one after the other,
        /// keyed on lbTel1 and on lbTel3, so one click can fill hints from both. Only the second
        /// chain shows the counting-step text in raady.
        /// </summary>
        private void btHulp_Click_1(object sender, System.EventArgs e)
		{
			// The help button hides itself, so it works once until other code makes it visible
			// again.
			btHulp.Visible = false;
			// Timer100_Tick answers a visible fout1 with the raad3 text, so hiding it here stops
			// that branch from being chosen on later ticks.
			fout1.Visible = false;

            // In C#, & binds tighter than |, and on bool neither operator short-circuits. This
            // reads as Tel == odd | (Tel == even & cell == "?"). An odd counter value matches
            // whatever the target cell holds, while an even value matches only while the target
            // cell still shows "?". Adding parentheses would change which branch fires.
            if (lbTel1.Text == "1" | lbTel1.Text == "2" & lb120.Text == "?") {
                // The labels lb101 to lb200 form a 10-by-10 multiplication grid. For lb1xx, take k
                // = xx - 1; the row is k / 10 + 1, the column is k % 10 + 1, and the value is row
                // * column. Here the target lb120 is row 2, column 10, which is 20. Its hints
                // lb110 (1 * 10 = 10) and lb130 (3 * 10 = 30) are the cells above and below it.
                lb110.Text = "10";
                lb130.Text = "30";
            } else if (lbTel1.Text == "3" | lbTel1.Text == "4" & lb192.Text == "?") {
                lb191.Text = "10";
                lb193.Text = "30";
            } else if (lbTel1.Text == "5" | lbTel1.Text == "6" & lb144.Text == "?") {
                lb143.Text = "15";
                lb145.Text = "25";
            } else if (lbTel1.Text == "7" | lbTel1.Text == "8" & lb135.Text == "?") {
                lb125.Text = "15";
                lb145.Text = "25";
            } else if (lbTel1.Text == "9" | lbTel1.Text == "10" & lb140.Text == "?") {
                lb130.Text = "30";
                lb150.Text = "50";
            } else if (lbTel1.Text == "11" | lbTel1.Text == "12" & lb194.Text == "?") {
                lb193.Text = "30";
                lb195.Text = "50";
            } else if (lbTel1.Text == "13" | lbTel1.Text == "14" & lb148.Text == "?") {
                // For the target lb148 at row 5, column 8: lb147 = 5 * 7 = 35 and lb149 = 5 * 9 =
                // 45.
                lb147.Text = "35";
                lb149.Text = "45";
            } else if (lbTel1.Text == "15" | lbTel1.Text == "16" & lb175.Text == "?") {
                lb165.Text = "35";
                lb185.Text = "45";
            } else if (lbTel1.Text == "17" | lbTel1.Text == "18" & lb110.Text == "?") {
                lb120.Text = "20";
                lb130.Text = "30";
            } else if (lbTel1.Text == "19" | lbTel1.Text == "20" & lb191.Text == "?") {
                lb192.Text = "20";
                lb193.Text = "30";
            } else if (lbTel1.Text == "21" | lbTel1.Text == "22" & lb142.Text == "?") {
                lb141.Text = "5";
                lb143.Text = "15";
            } else if (lbTel1.Text == "23" | lbTel1.Text == "24" & lb115.Text == "?") {
                lb105.Text = "5";
                lb125.Text = "15";
            } else if (lbTel1.Text == "25" | lbTel1.Text == "26" & lb130.Text == "?") {
                lb120.Text = "20";
                lb140.Text = "40";
            } else if (lbTel1.Text == "27" | lbTel1.Text == "28" & lb193.Text == "?") {
                lb192.Text = "20";
                lb194.Text = "40";
            } else if (lbTel1.Text == "29" | lbTel1.Text == "30" & lb146.Text == "?") {
                lb145.Text = "25";
                lb147.Text = "35";
            } else if (lbTel1.Text == "31" | lbTel1.Text == "32" & lb155.Text == "?") {
                lb145.Text = "25";
                lb165.Text = "35";
            } else if (lbTel1.Text == "33" | lbTel1.Text == "34" & lb116.Text == "?") {
                // Here the step is the column number. lb116 is 2 * 6 = 12, with hints 2 * 5 = 10
                // and 2 * 7 = 14.
                lb115.Text = "10";
                lb117.Text = "14";
            } else if (lbTel1.Text == "35" | lbTel1.Text == "36" & lb152.Text == "?") {
                lb142.Text = "10";
                lb162.Text = "14";
            } else if (lbTel1.Text == "37" | lbTel1.Text == "38" & lb124.Text == "?") {
                lb123.Text="9";
                lb125.Text="15";
            } else if (lbTel1.Text == "39" | lbTel1.Text == "40" & lb133.Text == "?") {
                lb123.Text = "9";
                lb143.Text = "15";
            } else if (lbTel1.Text == "41" | lbTel1.Text == "42" & lb154.Text == "?") {
                lb144.Text = "20";
                lb164.Text = "28";
            } else if (lbTel1.Text == "43" | lbTel1.Text == "44" & lb136.Text == "?") {
                lb135.Text = "20";
                lb137.Text = "28";
            } else if (lbTel1.Text == "45" | lbTel1.Text == "46" & lb173.Text == "?") {
                lb163.Text = "21";
                lb183.Text = "27";
            } else if (lbTel1.Text=="47" | lbTel1.Text =="48" & lb128.Text == "?") {
                lb127.Text = "21";
                lb129.Text = "27";
            } else if (lbTel1.Text == "49" | lbTel1.Text == "50" & lb119.Text == "?") {
                lb118.Text = "16";
                lb120.Text = "20";
            } else if (lbTel1.Text == "51" | lbTel1.Text == "52" & lb182.Text == "?") {
                lb172.Text = "16";
                lb192.Text = "20";
            } else if (lbTel1.Text == "53" | lbTel1.Text == "54" & lb126.Text == "?") {
                lb125.Text = "15";
                lb127.Text = "21";
            } else if (lbTel1.Text == "55" | lbTel1.Text == "56" & lb153.Text == "?") {
                lb143.Text = "15";
                lb163.Text = "21";
            } else if (lbTel1.Text == "57" | lbTel1.Text == "58" & lb184.Text == "?") {
                lb174.Text = "32";
                lb194.Text = "40";
            } else if (lbTel1.Text == "59" | lbTel1.Text == "60" & lb139.Text == "?") {
                lb138.Text = "32";
                lb140.Text = "40";
            } else if (lbTel1.Text == "61" | lbTel1.Text == "62" & lb156.Text == "?") {
                lb146.Text = "30";
                lb166.Text = "42";
                lb155.Text = "30";
                lb157.Text = "42";
            } else if (lbTel1.Text == "63" | lbTel1.Text == "64" & lb118.Text == "?") {
                lb117.Text = "14";
                lb119.Text = "18";
            } else if (lbTel1.Text == "65" | lbTel1.Text == "66" & lb172.Text == "?") {
                lb162.Text = "14";
                lb182.Text = "18";
            } else if (lbTel1.Text == "67" | lbTel1.Text == "68" & lb134.Text == "?") {
                lb124.Text="12";
                lb144.Text="20";
                lb133.Text = "12";
                lb135.Text = "20";
            } else if (lbTel1.Text=="69" | lbTel1.Text =="70" & lb109.Text == "?") {
                lb108.Text = "8";
                lb110.Text = "10";
            } else if (lbTel1.Text == "71" | lbTel1.Text == "72" & lb181.Text == "?") {
                lb171.Text = "8";
                lb191.Text = "10";
            } else if (lbTel1.Text == "73" | lbTel1.Text == "74" & lb123.Text == "?") {
                lb113.Text = "6";
                lb133.Text = "12";
                lb122.Text = "6";
                lb124.Text = "12";
            } else if (lbTel1.Text == "75" | lbTel1.Text == "76" & lb104.Text == "?") {
                lb103.Text = "3";
                lb105.Text = "5";
            } else if (lbTel1.Text == "77" | lbTel1.Text == "78" & lb131.Text == "?") {
                lb121.Text = "3";
                lb141.Text = "5";
            } else if (lbTel1.Text == "79" | lbTel1.Text == "80" & lb112.Text == "?") {
                lb102.Text = "2";
                lb122.Text = "6";
                lb111.Text = "2";
                lb113.Text = "6";
            }

            // The first ten pairs of this chain walk down the diagonal, from lb101 (1 * 1 = 1,
            // marked by Timer100_Tick for exercise 3) through lb112, lb123 and so on to lb200 (10
            // * 10 = 100).
            if (lbTel3.Text == "1" | lbTel3.Text == "2" & lb101.Text == "?")
            {

                // For the corner lb101 (1 * 1 = 1), only right and down neighbours exist, so there
                // are just two distinct hint values.
                lb102.Text = "2";
                lb103.Text = "3";
                lb111.Text = "2";
                lb121.Text = "3";
                // raady is made visible here because other code may hide it. The step word matches
                // the row or column of the target, which for this branch is 1.
                raady.Visible = true;
                raady.Text = "Ik tel per  één.";
            }
            else if(lbTel3.Text == "3" | lbTel3.Text == "4" & lb112.Text == "?")
            {
                lb102.Text = "2";
                lb122.Text = "6";
                lb111.Text = "2";
                lb113.Text = "6";
                raady.Visible = true;
                raady.Text = "Ik tel per  twee.";
            }else if(lbTel3.Text == "5" | lbTel3.Text == "6" & lb123.Text == "?")
            {
                lb122.Text = "6";
                lb124.Text = "12";
                lb113.Text = "6";
                lb133.Text = "12";
                raady.Visible = true;
                raady.Text = "Ik tel per  drie.";
            }else if(lbTel3.Text == "7" | lbTel3.Text == "8" & lb134.Text == "?")
            {
                lb124.Text = "12";
                lb144.Text = "20";
                lb133.Text = "12";
                lb135.Text = "20";
                raady.Visible = true;
                raady.Text = "Ik tel per  vier.";
            }else if(lbTel3.Text == "9" | lbTel3.Text == "10" & lb145.Text == "?")
            {
                lb144.Text = "20";
                lb146.Text = "30";
                lb135.Text = "20";
                lb155.Text = "30";
                raady.Visible = true;
                raady.Text = "Ik tel per  vijf.";
            } else if(lbTel3.Text == "11" | lbTel3.Text == "12" & lb156.Text == "?")
            {
                lb155.Text = "30";
                lb157.Text = "42";
                lb146.Text = "30";
                lb166.Text = "42";
                raady.Visible = true;
                raady.Text = "Ik tel per  zes.";
            } else if(lbTel3.Text == "13" | lbTel3.Text == "14" & lb167.Text == "?")
            {
                lb166.Text = "42";
                lb168.Text = "56";
                lb157.Text = "42";
                lb177.Text = "56";
                raady.Visible = true;
                raady.Text = "Ik tel per  zeven.";
            } else if(lbTel3.Text == "15" | lbTel3.Text == "16" & lb178.Text == "?")
            {
                lb177.Text = "56";
                lb179.Text = "72";
                lb168.Text = "56";
                lb188.Text = "72";
                raady.Visible = true;
                raady.Text = "Ik tel per  acht.";
            } else if(lbTel3.Text == "17" | lbTel3.Text == "18" & lb189.Text == "?")
            {
                lb188.Text = "72";
                lb190.Text = "90";
                lb179.Text = "72";
                lb199.Text = "90";
                raady.Visible = true;
                raady.Text = "Ik tel per  negen.";
            } else if(lbTel3.Text == "19" | lbTel3.Text == "20" & lb200.Text == "?")
            {
                lb198.Text = "80";
                lb199.Text = "90";
                lb190.Text = "90";
                lb180.Text = "80";
                raady.Visible = true;
                raady.Text = "Ik tel per  tien.";
            } else if(lbTel3.Text == "21" | lbTel3.Text == "22" & lb117.Text == "?")
            {
                lb116.Text = "12";
                lb118.Text = "16";
                raady.Visible = true;
                raady.Text = "Ik tel per  twee.";
            } else if(lbTel3.Text == "23" | lbTel3.Text == "24" & lb162.Text == "?")
            {
                lb152.Text = "12";
                lb172.Text = "16";
                raady.Visible = true;
                raady.Text = "Ik tel per  twee.";
            } else if(lbTel3.Text == "25" | lbTel3.Text == "26" & lb127.Text == "?")
            {
                lb126.Text = "18";
                lb128.Text = "24";
                raady.Visible = true;
                raady.Text = "Ik tel per  drie.";
            } else if(lbTel3.Text == "27" | lbTel3.Text == "28" & lb137.Text == "?")
            {
                lb136.Text = "24";
                lb138.Text = "32";
                raady.Visible = true;
                raady.Text = "Ik tel per  vier.";
            } else if(lbTel3.Text == "29" | lbTel3.Text == "30" & lb164.Text == "?")
            {
                lb154.Text = "24";
                lb174.Text = "32";
                raady.Visible = true;
                raady.Text = "Ik tel per  vier.";
            } else if(lbTel3.Text == "31" | lbTel3.Text == "32" & lb163.Text == "?")
            {
                lb153.Text = "18";
                lb173.Text = "24";
                raady.Visible = true;
                raady.Text = "Ik tel per  drie.";
            } else if(lbTel3.Text == "33" | lbTel3.Text == "34" & lb129.Text == "?")
            {
                lb128.Text = "24";
                lb130.Text = "30";
                raady.Visible = true;
                raady.Text = "Ik tel per  drie.";
            } else if(lbTel3.Text == "35" | lbTel3.Text == "36" & lb183.Text == "?")
            {
                lb173.Text = "24";
                lb193.Text = "30";
                raady.Visible = true;
                raady.Text = "Ik tel per  drie.";
            } else if(lbTel3.Text == "37" | lbTel3.Text == "38" & lb125.Text == "?")
            {
                lb124.Text = "12";
                lb126.Text = "18";
                raady.Visible = true;
                raady.Text = "Ik tel per  drie.";
            } else if(lbTel3.Text == "39" | lbTel3.Text == "40" & lb143.Text == "?")
            {
                lb133.Text = "12";
                lb153.Text = "18";
                raady.Visible = true;
                raady.Text = "Ik tel per  drie.";
            } else if(lbTel3.Text == "41" | lbTel3.Text == "42" & lb138.Text == "?")
            {
                lb137.Text = "28";
                lb139.Text = "36";
                raady.Visible = true;
                raady.Text = "Ik tel per  vier.";
            } else if(lbTel3.Text == "43" | lbTel3.Text == "44" & lb174.Text == "?")
            {
                lb164.Text = "28";
                lb184.Text = "36";
                raady.Visible = true;
                raady.Text = "Ik tel per  vier.";
            } else if(lbTel3.Text == "45" | lbTel3.Text == "46" & lb176.Text == "?")
            {
                lb175.Text = "40";
                lb177.Text = "56";
                raady.Visible = true;
                raady.Text = "Ik tel per  acht.";
            } else if(lbTel3.Text == "47" | lbTel3.Text == "48" & lb158.Text == "?")
            {
                lb148.Text = "40";
                lb168.Text = "56";
                raady.Visible = true;
                raady.Text = "Ik tel per  acht.";
            } else if(lbTel3.Text == "49" | lbTel3.Text == "50" & lb168.Text == "?")
            {
                lb158.Text = "48";
                lb178.Text = "64";
                raady.Visible = true;
                raady.Text = "Ik tel per  acht.";
            } else if(lbTel3.Text == "51" | lbTel3.Text == "52" & lb177.Text == "?")
            {
                lb176.Text = "48";
                lb178.Text = "64";
                raady.Visible = true;
                raady.Text = "Ik tel per  acht.";
            } else if(lbTel3.Text == "53" | lbTel3.Text == "54" & lb188.Text == "?")
            {
                lb178.Text = "64";
                lb198.Text = "80";
                raady.Visible = true;
                raady.Text = "Ik tel per  acht.";
            } else if(lbTel3.Text == "55" | lbTel3.Text == "56" & lb179.Text == "?")
            {
                lb178.Text = "64";
                lb180.Text = "80";
                raady.Visible = true;
                raady.Text = "Ik tel per  acht.";
            } else if(lbTel3.Text == "57" | lbTel3.Text == "58" & lb165.Text == "?")
            {
                lb155.Text = "30";
                lb175.Text = "40";
                raady.Visible = true;
                raady.Text = "Ik tel per  vijf.";
            } else if(lbTel3.Text == "59" | lbTel3.Text == "60" & lb186.Text == "?")
            {
                lb176.Text = "48";
                lb196.Text = "60";
                raady.Visible = true;
                raady.Text = "Ik tel per  zes.";
            } else if(lbTel3.Text == "61" | lbTel3.Text == "62" & lb147.Text == "?")
            {
                lb146.Text = "30";
                lb148.Text = "40";
                raady.Visible = true;
                raady.Text = "Ik tel per  vijf.";
            } else if(lbTel3.Text == "63" | lbTel3.Text == "64" & lb185.Text == "?")
            {
                lb175.Text = "40";
                lb195.Text = "50";
                raady.Visible = true;
                raady.Text = "Ik tel per  vijf.";
            } else if(lbTel3.Text == "65" | lbTel3.Text == "66" & lb149.Text == "?")
            {
                lb148.Text = "40";
                lb150.Text = "50";
                raady.Visible = true;
                raady.Text = "Ik tel per  vijf.";
            } else if(lbTel3.Text == "67" | lbTel3.Text == "68" & lb166.Text == "?")
            {
                lb156.Text = "36";
                lb176.Text = "48";
                raady.Visible = true;
                raady.Text = "Ik tel per  zes.";
            } else if(lbTel3.Text == "69" | lbTel3.Text == "70" & lb157.Text == "?")
            {
                lb156.Text = "36";
                lb158.Text = "48";
                raady.Visible = true;
                raady.Text = "Ik tel per  zes.";
            } else if(lbTel3.Text == "71" | lbTel3.Text == "72" & lb184.Text == "?")
            {
                lb174.Text = "32";
                lb194.Text = "40";
                raady.Visible = true;
                raady.Text = "Ik tel per  vier.";
            } else if(lbTel3.Text == "73" | lbTel3.Text == "74" & lb159.Text == "?")
            {
                lb158.Text = "48";
                lb160.Text = "60";
                raady.Visible = true;
                raady.Text = "Ik tel per  zes.";
            } else if(lbTel3.Text == "75" | lbTel3.Text == "76" & lb187.Text == "?")
            {
                lb177.Text = "56";
                lb197.Text = "70";
                raady.Visible = true;
                raady.Text = "Ik tel per  zeven.";
            } else if(lbTel3.Text == "77" | lbTel3.Text == "78" & lb169.Text == "?")
            {
                lb168.Text = "56";
                lb170.Text = "70";
                raady.Visible = true;
                raady.Text = "Ik tel per  zeven.";
            } else if(lbTel3.Text == "79" | lbTel3.Text == "80" & lb139.Text == "?")
            {
                lb138.Text = "32";
                lb140.Text = "40";
                raady.Visible = true;
                raady.Text = "Ik tel per  vier.";
            }

        }
    }
}
