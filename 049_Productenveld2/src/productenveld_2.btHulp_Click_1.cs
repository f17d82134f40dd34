/*
 * Handles a click on btHulp by hiding btHulp and fout1, clearing raad3 and raad4, and then writing
 * fixed numbers into labels named lb1 followed by two digits. The numbers written depend on
 * lbTel1.Text and lbTel3.Text and are written only while vraagteken is visible. Every number
 * written equals row times column when those two digits are read as (row − 1) × 10 + column: for
 * lb193 that is row 10, column 3, giving "30". The lbTel1 tests and the lbTel3 tests are two
 * separate runs of independent if statements, so one click can match a case in each. Only lbTel3
 * cases also show raady and set its text to a message naming a counting step in Dutch.
 */
using System;
using System.Windows.Forms;

namespace Productenveld_2
{
public partial class productenveld_2 : Form {

    /// <summary>
    /// Neither sender nor e is read, so the outcome depends only on lbTel1.Text, lbTel3.Text and
    /// vraagteken.Visible at click time. No lb1 label is ever cleared here, so values written by an
    /// earlier click stay, and a repeated click rewrites identical text.
    /// </summary>
    private void btHulp_Click_1(object sender, EventArgs e)
        {
            // These four resets come before every test, so they take effect even when no case
            // matches or vraagteken is hidden.
            btHulp.Visible = false;
            fout1.Visible = false;
            raad3.Text = "";
            raad4.Text = "";
            // Each test pairs an odd value with the next even one and also needs vraagteken
            // visible. Matching is exact string equality, so text such as "01" or " 1" matches
            // nothing. The single & and | evaluate both sides but yield the same boolean as && and
            // ||. Here lb110 (row 1, column 10, value 10) and lb130 (row 3, column 10, value 30)
            // sit in one column with lb120 between them left unwritten.
            if ((lbTel1.Text == "1" & (vraagteken.Visible == true)) | (lbTel1.Text == "2" & (vraagteken.Visible == true))) {
              lb110.Text ="10";
              lb130.Text ="30";
              }

            // Mirror image of the previous case across the diagonal: row 10, columns 1 and 3, with
            // lb192 skipped. Consecutive lbTel1 cases keep alternating between a column and the
            // matching row like this.
            if ((lbTel1.Text == "3" & (vraagteken.Visible == true)) | (lbTel1.Text == "4" & (vraagteken.Visible == true))) {
              lb191.Text ="10";
              lb193.Text ="30";
            }

            // lb143 and lb145 are row 5, columns 3 and 5 (5×3 = 15, 5×5 = 25). The next case uses
            // lb125 and lb145 in column 5 instead.
            if ((lbTel1.Text == "5" & (vraagteken.Visible == true)) | (lbTel1.Text == "6" & (vraagteken.Visible == true))) {
              lb143.Text ="15";
              lb145.Text ="25";
            }

            if ((lbTel1.Text == "7" & (vraagteken.Visible == true)) | (lbTel1.Text == "8" & (vraagteken.Visible == true))) {
              lb125.Text ="15";
              lb145.Text ="25";
            }

            if ((lbTel1.Text == "9" & (vraagteken.Visible == true)) | (lbTel1.Text == "10" & (vraagteken.Visible == true))) {
              lb130.Text ="30";
              lb150.Text ="50";
            }

            if ((lbTel1.Text == "11" & (vraagteken.Visible == true)) | (lbTel1.Text == "12" & (vraagteken.Visible == true))) {
              lb193.Text ="30";
              lb195.Text ="50";
            }

            if ((lbTel1.Text == "13" & (vraagteken.Visible == true)) | (lbTel1.Text == "14" & (vraagteken.Visible == true))) {
              lb147.Text ="35";
              lb149.Text ="45";
            }

            if ((lbTel1.Text == "15" & (vraagteken.Visible == true)) | (lbTel1.Text == "16" & (vraagteken.Visible == true))) {
              lb165.Text ="35";
              lb185.Text ="45";
            }

            if ((lbTel1.Text == "17" & (vraagteken.Visible == true)) | (lbTel1.Text == "18" & (vraagteken.Visible == true))) {
              lb120.Text ="20";
              lb130.Text ="30";
            }

            if ((lbTel1.Text == "19" & (vraagteken.Visible == true)) | (lbTel1.Text == "20" & (vraagteken.Visible == true))) {
              lb192.Text ="20";
              lb193.Text ="30";
            }

            // lb141 is row 5, column 1 (5) and lb143 is row 5, column 3 (15). The next case writes
            // the mirrored cells lb105 and lb125 in column 5.
            if ((lbTel1.Text == "21" & (vraagteken.Visible == true)) | (lbTel1.Text == "22"  & (vraagteken.Visible == true))) {
              lb141.Text ="5";
              lb143.Text ="15";
            }

            if ((lbTel1.Text == "23" & (vraagteken.Visible == true)) | (lbTel1.Text == "24" & (vraagteken.Visible == true))) {
              lb105.Text ="5";
              lb125.Text ="15";
            }

            if ((lbTel1.Text == "25" & (vraagteken.Visible == true)) | (lbTel1.Text == "26" & (vraagteken.Visible == true))) {
              lb120.Text ="20";
              lb140.Text ="40";
            }

            if ((lbTel1.Text == "27" & (vraagteken.Visible == true)) | (lbTel1.Text == "28" & (vraagteken.Visible == true))) {
              lb192.Text ="20";
              lb194.Text ="40";
            }

            if ((lbTel1.Text == "29" & (vraagteken.Visible == true)) | (lbTel1.Text == "30" & (vraagteken.Visible == true))) {
              lb145.Text ="25";
              lb147.Text ="35";
            }

            if ((lbTel1.Text == "31" & (vraagteken.Visible == true)) | (lbTel1.Text == "32" & (vraagteken.Visible == true))) {
              lb145.Text ="25";
              lb165.Text ="35";
            }

            // lb115 and lb117 are row 2, columns 5 and 7, so their values 10 and 14 differ by 4,
            // which is two steps of the row number 2.
            if ((lbTel1.Text == "33" & (vraagteken.Visible == true)) | (lbTel1.Text == "34" & (vraagteken.Visible == true))) {
              lb115.Text ="10";
              lb117.Text ="14";
            }

            // Mirrored cells in column 2: lb142 is row 5 (10) and lb162 is row 7 (14).
            if ((lbTel1.Text == "35" & (vraagteken.Visible == true)) | (lbTel1.Text == "36" & (vraagteken.Visible == true))) {
              lb142.Text ="10";
              lb162.Text ="14";
            }

            if ((lbTel1.Text == "37" & (vraagteken.Visible == true)) | (lbTel1.Text == "38" & (vraagteken.Visible == true))) {
              lb123.Text ="9";
              lb125.Text ="15";
            }

            if ((lbTel1.Text == "39" & (vraagteken.Visible == true)) | (lbTel1.Text == "40" & (vraagteken.Visible == true))) {
              lb123.Text ="9";
              lb143.Text ="15";
            }

            if ((lbTel1.Text == "41" & (vraagteken.Visible == true)) | (lbTel1.Text == "42" & (vraagteken.Visible == true))) {
              lb144.Text ="20";
              lb164.Text ="28";
            }

            if ((lbTel1.Text == "43" & (vraagteken.Visible == true)) | (lbTel1.Text == "44" & (vraagteken.Visible == true))) {
              lb135.Text ="20";
              lb137.Text ="28";
            }

            if ((lbTel1.Text == "45" & (vraagteken.Visible == true)) | (lbTel1.Text == "46" & (vraagteken.Visible == true))) {
              lb163.Text ="21";
              lb183.Text ="27";
            }

            if ((lbTel1.Text == "47" & (vraagteken.Visible == true)) | (lbTel1.Text == "48" & (vraagteken.Visible == true))) {
              lb127.Text ="21";
              lb129.Text ="27";
            }

            if ((lbTel1.Text == "49" & (vraagteken.Visible == true)) | (lbTel1.Text == "50" & (vraagteken.Visible == true))) {
              lb118.Text ="16";
              lb120.Text ="20";
            }

            if ((lbTel1.Text == "51" & (vraagteken.Visible == true)) | (lbTel1.Text == "52" & (vraagteken.Visible == true))) {
              lb172.Text ="16";
              lb192.Text ="20";
            }

            if ((lbTel1.Text == "53" & (vraagteken.Visible == true)) | (lbTel1.Text == "54" & (vraagteken.Visible == true))) {
              lb125.Text ="15";
              lb127.Text ="21";
            }

            if ((lbTel1.Text == "55" & (vraagteken.Visible == true)) | (lbTel1.Text == "56" & (vraagteken.Visible == true))) {
              lb143.Text ="15";
              lb163.Text ="21";
            }

            // lb174 and lb194 are column 4, rows 8 and 10 (32 and 40). lbTel3 case "71"/"72"
            // writes these same two cells.
            if ((lbTel1.Text == "57" & (vraagteken.Visible == true)) | (lbTel1.Text == "58" & (vraagteken.Visible == true))) {
              lb174.Text ="32";
              lb194.Text ="40";
            }

            if ((lbTel1.Text == "59" & (vraagteken.Visible == true)) | (lbTel1.Text == "60" & (vraagteken.Visible == true))) {
              lb138.Text ="32";
              lb140.Text ="40";
            }

            // This case writes four cells instead of two. lb146 (row 5) and lb166 (row 7) lie in
            // column 6, and lb155 (column 5) and lb157 (column 7) lie in row 6. All four surround
            // lb156 (row 6, column 6, value 36), which is not written.
            if ((lbTel1.Text == "61" & (vraagteken.Visible == true)) | (lbTel1.Text == "62" & (vraagteken.Visible == true))) {
              lb146.Text ="30";
              lb166.Text ="42";
              lb155.Text ="30";
              lb157.Text ="42";
            }

            if ((lbTel1.Text == "63" & (vraagteken.Visible == true)) | (lbTel1.Text == "64" & (vraagteken.Visible == true))) {
              lb117.Text ="14";
              lb119.Text ="18";
            }

            if ((lbTel1.Text == "65" & (vraagteken.Visible == true)) | (lbTel1.Text == "66" & (vraagteken.Visible == true))) {
              lb162.Text ="14";
              lb182.Text ="18";
            }

            // Same four-sided pattern around lb134 (row 4, column 4, value 16): 12 above and to
            // the left, 20 below and to the right.
            if ((lbTel1.Text == "67" & (vraagteken.Visible == true)) | (lbTel1.Text == "68" & (vraagteken.Visible == true))) {
              lb124.Text ="12";
              lb144.Text ="20";
              lb133.Text ="12";
              lb135.Text ="20";
            }

            if ((lbTel1.Text == "69" & (vraagteken.Visible == true)) | (lbTel1.Text == "70" & (vraagteken.Visible == true))) {
              // lb108 and lb110 are row 1, columns 8 and 10 (8 and 10). The next case writes the
              // mirrored lb171 and lb191 in column 1.
              lb108.Text ="8";
              lb110.Text ="10";
            }

            if ((lbTel1.Text == "71" & (vraagteken.Visible == true)) | (lbTel1.Text == "72" & (vraagteken.Visible == true))) {
              lb171.Text ="8";
              lb191.Text ="10";
            }

            // Surrounds lb123 (row 3, column 3, value 9): 6 above and to the left, 12 below and to
            // the right.
            if ((lbTel1.Text == "73" & (vraagteken.Visible == true)) | (lbTel1.Text == "74" & (vraagteken.Visible == true))) {
              lb113.Text ="6";
              lb133.Text ="12";
              lb122.Text ="6";
              lb124.Text ="12";
            }

            if ((lbTel1.Text == "75" & (vraagteken.Visible == true)) | (lbTel1.Text == "76" & (vraagteken.Visible == true))) {
              lb103.Text ="3";
              lb105.Text ="5";
            }

            if ((lbTel1.Text == "77" & (vraagteken.Visible == true)) | (lbTel1.Text == "78" & (vraagteken.Visible == true))) {
              lb121.Text ="3";
              lb141.Text ="5";
            }

            // The last lbTel1 case surrounds lb112 (row 2, column 2, value 4): 2 above and to the
            // left, 6 below and to the right. Any lbTel1 text outside "1" to "80" falls through
            // every test above.
            if ((lbTel1.Text == "79" & (vraagteken.Visible == true)) | (lbTel1.Text == "80" & (vraagteken.Visible == true))) {
              lb102.Text ="2";
              lb122.Text ="6";
              lb111.Text ="2";
              lb113.Text ="6";
              }

            // This run of tests is not an else branch of the lbTel1 run, so it is checked on every
            // click. When both runs write the same label, the text is the same product either way,
            // so their order does not change the result. Because matching is exact, at most one
            // lbTel3 case fires, and raady.Text is set at most once. This case writes the cells
            // right of and below lb101 (row 1, column 1): lb102 and lb103 in row 1, and lb111 and
            // lb121 in column 1.
            if ((lbTel3.Text == "1" & (vraagteken.Visible == true)) | (lbTel3.Text == "2" & (vraagteken.Visible == true))) {
              lb102.Text ="2";
              lb103.Text ="3";
              lb111.Text ="2";
              lb121.Text ="3";
              // raady is made visible in every lbTel3 case but never hidden by this method, so it
              // stays visible after any case that matched.
              raady.Visible = true;
              raady.Text ="Ik tel per  één.";
              }

            // Cases "3" to "18" each write the four cells around the diagonal cell at row n,
            // column n and name step n. Here lb102 and lb122 lie above and below lb112, and lb111
            // and lb113 lie either side of it. The values 2 and 6 step by 2 through the unwritten
            // 4.
            if ((lbTel3.Text == "3" & (vraagteken.Visible == true)) | (lbTel3.Text == "4" & (vraagteken.Visible == true))) {
              lb102.Text ="2";
              lb122.Text ="6";
              lb111.Text ="2";
              lb113.Text ="6";
                     raady.Visible = true;
              raady.Text ="Ik tel per  twee.";
            }

            if ((lbTel3.Text == "5" & (vraagteken.Visible == true)) | (lbTel3.Text == "6" & (vraagteken.Visible == true))) {
              lb122.Text ="6";
              lb124.Text ="12";
              lb113.Text ="6";
              lb133.Text ="12";
                     raady.Visible = true;
              raady.Text ="Ik tel per  drie.";
            }

            if ((lbTel3.Text == "7" & (vraagteken.Visible == true)) | (lbTel3.Text == "8" & (vraagteken.Visible == true))) {
              lb124.Text ="12";
              lb144.Text ="20";
              lb133.Text ="12";
              lb135.Text ="20";
                     raady.Visible = true;
              raady.Text ="Ik tel per  vier.";
            }

            if ((lbTel3.Text == "9" & (vraagteken.Visible == true)) | (lbTel3.Text == "10" & (vraagteken.Visible == true))) {
              lb144.Text ="20";
              lb146.Text ="30";
              lb135.Text ="20";
              lb155.Text ="30";
                     raady.Visible = true;
              raady.Text ="Ik tel per  vijf.";
              }

            if ((lbTel3.Text == "11" & (vraagteken.Visible == true)) | (lbTel3.Text == "12" & (vraagteken.Visible == true))) {
              lb155.Text ="30";
              lb157.Text ="42";
              lb146.Text ="30";
              lb166.Text ="42";
                     raady.Visible = true;
              raady.Text ="Ik tel per  zes.";
              }

            if ((lbTel3.Text == "13" & (vraagteken.Visible == true)) | (lbTel3.Text == "14" & (vraagteken.Visible == true))) {
              lb166.Text ="42";
              lb168.Text ="56";
              lb157.Text ="42";
              lb177.Text ="56";
                     raady.Visible = true;
              raady.Text ="Ik tel per  zeven.";
              }

            // Around lb178 (row 8, column 8, value 64): lb177 and lb179 hold 56 and 72, and so do
            // lb168 and lb188. That is a difference of 8 each way, matching the word acht.
            if ((lbTel3.Text == "15" & (vraagteken.Visible == true)) | (lbTel3.Text == "16" & (vraagteken.Visible == true))) {
              lb177.Text ="56";
              lb179.Text ="72";
              lb168.Text ="56";
              lb188.Text ="72";
                     raady.Visible = true;
              raady.Text ="Ik tel per  acht.";
              }

            if ((lbTel3.Text == "17" & (vraagteken.Visible == true)) | (lbTel3.Text == "18" & (vraagteken.Visible == true))) {
              lb188.Text ="72";
              lb190.Text ="90";
              lb179.Text ="72";
              lb199.Text ="90";
                     raady.Visible = true;
              raady.Text ="Ik tel per  negen.";
              }

            // Row 10, column 10 has no row or column beyond it. This case therefore writes the two
            // cells before it in row 10 (lb198 and lb199: 80 and 90) and in column 10 (lb180 and
            // lb190), just as case "1"/"2" wrote the two cells after lb101.
            if ((lbTel3.Text == "19" & (vraagteken.Visible == true)) | (lbTel3.Text == "20" & (vraagteken.Visible == true))) {
              lb198.Text ="80";
              lb199.Text ="90";
              lb190.Text ="90";
              lb180.Text ="80";
                     raady.Visible = true;
              raady.Text ="Ik tel per  tien.";
              }

            // From "21" on, each case writes two cells one cell apart in a single row or column
            // and names that shared row or column number as the step. lb116 and lb118 are row 2,
            // columns 6 and 8, with values 12 and 16.
            if ((lbTel3.Text == "21" & (vraagteken.Visible == true)) | (lbTel3.Text == "22" & (vraagteken.Visible == true))) {
              lb116.Text ="12";
              lb118.Text ="16";
                     raady.Visible = true;
              raady.Text ="Ik tel per  twee.";
              }

            if ((lbTel3.Text == "23" & (vraagteken.Visible == true)) | (lbTel3.Text == "24" & (vraagteken.Visible == true))) {
              lb152.Text ="12";
              lb172.Text ="16";
                     raady.Visible = true;
              raady.Text ="Ik tel per  twee.";
              }

            if ((lbTel3.Text == "25" & (vraagteken.Visible == true)) | (lbTel3.Text == "26" & (vraagteken.Visible == true))) {
              lb126.Text ="18";
              lb128.Text ="24";
                     raady.Visible = true;
              raady.Text ="Ik tel per  drie.";
              }

            if ((lbTel3.Text == "27" & (vraagteken.Visible == true)) | (lbTel3.Text == "28" & (vraagteken.Visible == true))) {
              lb136.Text ="24";
              lb138.Text ="32";
                     raady.Visible = true;
              raady.Text ="Ik tel per  vier.";
              }

            // lb154 and lb174 share column 4 (rows 6 and 8, values 24 and 32), so the message says
            // vier rather than a row number. The step follows the shared line, not the one that
            // varies.
            if ((lbTel3.Text == "29" & (vraagteken.Visible == true)) | (lbTel3.Text == "30" & (vraagteken.Visible == true))) {
              lb154.Text ="24";
              lb174.Text ="32";
                     raady.Visible = true;
              raady.Text ="Ik tel per  vier.";
              }

            if ((lbTel3.Text == "31" & (vraagteken.Visible == true)) | (lbTel3.Text == "32" & (vraagteken.Visible == true))) {
              lb153.Text ="18";
              lb173.Text ="24";
                     raady.Visible = true;
              raady.Text ="Ik tel per  drie.";
              }

            if ((lbTel3.Text == "33" & (vraagteken.Visible == true)) | (lbTel3.Text == "34" & (vraagteken.Visible == true))) {
              lb128.Text ="24";
              lb130.Text ="30";
                     raady.Visible = true;
              raady.Text ="Ik tel per  drie.";
              }

            if ((lbTel3.Text == "35" & (vraagteken.Visible == true)) | (lbTel3.Text == "36" & (vraagteken.Visible == true))) {
              lb173.Text ="24";
              lb193.Text ="30";
                     raady.Visible = true;
              raady.Text ="Ik tel per  drie.";
              }

            if ((lbTel3.Text == "37" & (vraagteken.Visible == true)) | (lbTel3.Text == "38" & (vraagteken.Visible == true))) {
              lb124.Text ="12";
              lb126.Text ="18";
                     raady.Visible = true;
              raady.Text ="Ik tel per  drie.";
              }

            if ((lbTel3.Text == "39" & (vraagteken.Visible == true)) | (lbTel3.Text == "40" & (vraagteken.Visible == true))) {
              lb133.Text ="12";
              lb153.Text ="18";
                     raady.Visible = true;
              raady.Text ="Ik tel per  drie.";
              }

            if ((lbTel3.Text == "41" & (vraagteken.Visible == true)) | (lbTel3.Text == "42" & (vraagteken.Visible == true))) {
              lb137.Text ="28";
              lb139.Text ="36";
                     raady.Visible = true;
              raady.Text ="Ik tel per  vier.";
              }

            if ((lbTel3.Text == "43" & (vraagteken.Visible == true)) | (lbTel3.Text == "44" & (vraagteken.Visible == true))) {
              lb164.Text ="28";
              lb184.Text ="36";
                     raady.Visible = true;
              raady.Text ="Ik tel per  vier.";
              }

            if ((lbTel3.Text == "45" & (vraagteken.Visible == true)) | (lbTel3.Text == "46" & (vraagteken.Visible == true))) {
              lb175.Text ="40";
              lb177.Text ="56";
                     raady.Visible = true;
              raady.Text ="Ik tel per  acht.";
              }

            if ((lbTel3.Text == "47" & (vraagteken.Visible == true)) | (lbTel3.Text == "48" & (vraagteken.Visible == true))) {
              lb148.Text ="40";
              lb168.Text ="56";
                     raady.Visible = true;
              raady.Text ="Ik tel per  acht.";
              }

            // lb158 (row 6, value 48) and lb178 (row 8, value 64) share column 8, giving acht. 64
            // − 48 = 16, which is two steps of 8.
            if ((lbTel3.Text == "49" & (vraagteken.Visible == true)) | (lbTel3.Text == "50" & (vraagteken.Visible == true))) {
              lb158.Text ="48";
              lb178.Text ="64";
                     raady.Visible = true;
              raady.Text ="Ik tel per  acht.";
              }

            if ((lbTel3.Text == "51" & (vraagteken.Visible == true)) | (lbTel3.Text == "52" & (vraagteken.Visible == true))) {
              lb176.Text ="48";
              lb178.Text ="64";
                     raady.Visible = true;
              raady.Text ="Ik tel per  acht.";
              }

            if ((lbTel3.Text == "53" & (vraagteken.Visible == true)) | (lbTel3.Text == "54" & (vraagteken.Visible == true))) {
              lb178.Text ="64";
              lb198.Text ="80";
                     raady.Visible = true;
              raady.Text ="Ik tel per  acht.";
              }

            if ((lbTel3.Text == "55" & (vraagteken.Visible == true)) | (lbTel3.Text == "56" & (vraagteken.Visible == true))) {
              lb178.Text ="64";
              lb180.Text ="80";
                     raady.Visible = true;
              raady.Text ="Ik tel per  acht.";
              }

            // lb155 and lb175 share column 5 (rows 6 and 8, values 30 and 40), hence vijf.
            if ((lbTel3.Text == "57" & (vraagteken.Visible == true)) | (lbTel3.Text == "58" & (vraagteken.Visible == true))) {
              lb155.Text ="30";
              lb175.Text ="40";
                     raady.Visible = true;
              raady.Text ="Ik tel per  vijf.";
              }

            // lb176 and lb196 share column 6 (rows 8 and 10, values 48 and 60), hence zes.
            if ((lbTel3.Text == "59" & (vraagteken.Visible == true)) | (lbTel3.Text == "60" & (vraagteken.Visible == true))) {
              lb176.Text ="48";
              lb196.Text ="60";
                     raady.Visible = true;
              raady.Text ="Ik tel per  zes.";
              }

            if ((lbTel3.Text == "61" & (vraagteken.Visible == true)) | (lbTel3.Text == "62" & (vraagteken.Visible == true))) {
              lb146.Text ="30";
              lb148.Text ="40";
                     raady.Visible = true;
              raady.Text ="Ik tel per  vijf.";
              }

            if ((lbTel3.Text == "63" & (vraagteken.Visible == true)) | (lbTel3.Text == "64" & (vraagteken.Visible == true))) {
              lb175.Text ="40";
              lb195.Text ="50";
                     raady.Visible = true;
              raady.Text ="Ik tel per  vijf.";
              }

            if ((lbTel3.Text == "65" & (vraagteken.Visible == true)) | (lbTel3.Text == "66" & (vraagteken.Visible == true))) {
              lb148.Text ="40";
              lb150.Text ="50";
                     raady.Visible = true;
              raady.Text ="Ik tel per  vijf.";
              }

            if ((lbTel3.Text == "67" & (vraagteken.Visible == true)) | (lbTel3.Text == "68" & (vraagteken.Visible == true))) {
              lb156.Text ="36";
              lb176.Text ="48";
                     raady.Visible = true;
              raady.Text ="Ik tel per  zes.";
              }

            if ((lbTel3.Text == "69" & (vraagteken.Visible == true)) | (lbTel3.Text == "70" & (vraagteken.Visible == true))) {
              lb156.Text ="36";
              lb158.Text ="48";
                     raady.Visible = true;
              raady.Text ="Ik tel per  zes.";
              }

            if ((lbTel3.Text == "71" & (vraagteken.Visible == true)) | (lbTel3.Text == "72" & (vraagteken.Visible == true))) {
              lb174.Text ="32";
              lb194.Text ="40";
                     raady.Visible = true;
              raady.Text ="Ik tel per  vier.";
              }

            // lb158 and lb160 share row 6 (columns 8 and 10, values 48 and 60), hence zes.
            if ((lbTel3.Text == "73" & (vraagteken.Visible == true)) | (lbTel3.Text == "74" & (vraagteken.Visible == true))) {
              lb158.Text ="48";
              lb160.Text ="60";
                     raady.Visible = true;
              raady.Text ="Ik tel per  zes.";
              }

            if ((lbTel3.Text == "75" & (vraagteken.Visible == true)) | (lbTel3.Text == "76" & (vraagteken.Visible == true))) {
              lb177.Text ="56";
              lb197.Text ="70";
                     raady.Visible = true;
              raady.Text ="Ik tel per  zeven.";
              }

            if ((lbTel3.Text == "77" & (vraagteken.Visible == true)) | (lbTel3.Text == "78" & (vraagteken.Visible == true))) {
              lb168.Text ="56";
              lb170.Text ="70";
                     raady.Visible = true;
              raady.Text ="Ik tel per  zeven.";
              }

            // lb138 and lb140 share row 4 (columns 8 and 10, values 32 and 40), hence vier. If
            // lbTel3 holds text outside "1" to "80", or vraagteken is hidden, this method leaves
            // raady unchanged.
            if ((lbTel3.Text == "79" & (vraagteken.Visible == true)) | (lbTel3.Text == "80" & (vraagteken.Visible == true))) {
              lb138.Text ="32";
              lb140.Text ="40";
                     raady.Visible = true;
              raady.Text ="Ik tel per  vier.";
              }
        }
}
}
