/*
 * Handles clicks on the product-grid labels lb56 to lb100 and on a few panel and menu buttons of
 * the form. Each grid label stands for one product a x b, numbered so that label n equals
 * 10*(a-1)+b: for example, 6 x 6 gives 10*5+6 = lb56, and 10 x 10 gives lb100. A click compares
 * the two digit labels Som1 (tens) and Som2 (units) with that product's digits; lb100 compares
 * Hon1 and Hon2 instead. A match writes the product into the cell, shows zon and goedx, and puts
 * the equation in raadx, sometimes also filling one of four panels of factor and product labels; a
 * mismatch shows fout1 and foutx, and an already filled cell shows pic0. The remaining handlers
 * show and hide the author panel, check the name entry, open a web panel and swap the btAan/btUit
 * pair.
 */
namespace Productenveld_2
{
    using System;
    using System.Windows.Forms;
    using Microsoft.VisualBasic.CompilerServices;

    public partial class productenveld_2 : Form
    {
        /// <summary>
        /// Cell 6 x 6 = 36. With digits 3 and 6 the outcome depends on lbTel2 and lbTel4. A
        /// non-zero lbTel2 also opens Panel1b3 with 6, 6 and 36. Otherwise a non-zero lbTel4 gives
        /// only the basic success feedback. If both read zero, the click ends in the error branch
        /// even with the right digits.
        /// </summary>
        private void lb56_Click_1(object sender, EventArgs e)
        {
            // A cell that already holds text is never checked again; clicking it only shows pic0,
            // so each cell can be answered once.
            if (lb56.Text != "")
            {
                pic0.Visible = true;
            }
            else if ((Som1.Text == "3") & (Som2.Text == "6") & (Conversions.ToDouble(lbTel2.Text) != 0) )
            {
                lb56.Text = "36";
                zon.Visible = true;
                // Panel1b3 and its fact3a, fact3b and prod3 labels are written only in this
                // branch; the lbTel4 branch below leaves them as they are.
                Panel1b3.Visible = true;
                raadx.Text = "6 x 6   =   36";
                fact3a.Text = " 6";
                fact3b.Text = " 6";
                prod3.Text = "36";
                goedx.Visible = true;
            }
            else if ((Som1.Text == "3") & (Som2.Text == "6") & (Conversions.ToDouble(lbTel4.Text) != 0) )
            {
                // lbTel4.Text is converted only after the first condition has failed, but then it
                // is always converted, so it must also hold numeric text at that point.
                lb56.Text = "36";
                zon.Visible = true;
                raadx.Text = "6 x 6   =   36";
                goedx.Visible = true;
            }
            else
            {
                // The error markers are only made visible; this handler does not hide zon or goedx
                // from an earlier correct click, so both sets can be visible at the same time.
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Cell 6 x 7 = 42, matched by Som1 "4" and Som2 "2". lb66 (7 x 6) accepts the same digits,
        /// and the handlers do not coordinate, so one answer of 42 can be entered into either cell.
        /// </summary>
        private void lb57_Click_1(object sender, EventArgs e)
        {
            if (lb57.Text != "")
            {
                pic0.Visible = true;
            }
            else if (Som1.Text == "4" & Som2.Text == "2")
            {
                lb57.Text = "42";
                zon.Visible = true;
                raadx.Text = "6 x 7   =   42";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Cell 6 x 8 = 48, digits 4 and 8, the same pair lb76 (8 x 6) accepts.
        /// </summary>
        private void lb58_Click_1(object sender, EventArgs e)
        {
            if (lb58.Text != "")
            {
                pic0.Visible = true;
            }
            else if (Som1.Text == "4" & Som2.Text == "8")
            {
                lb58.Text = "48";
                zon.Visible = true;
                raadx.Text = "6 x 8   =   48";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Cell 6 x 9 = 54, digits 5 and 4, shared with lb86 (9 x 6).
        /// </summary>
        private void lb59_Click_1(object sender, EventArgs e)
        {
            if (lb59.Text != "")
            {
                pic0.Visible = true;
            }
            else if (Som1.Text == "5" & Som2.Text == "4")
            {
                lb59.Text = "54";
                zon.Visible = true;
                raadx.Text = "6 x 9   =   54";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// By the grid numbering this is 6 x 10. The handler makes no comparison, so every click
        /// shows the error markers, whatever Som1, Som2 or the cell's own text hold.
        /// </summary>
        private void lb60_Click_1(object sender, EventArgs e)
        {
            fout1.Visible = true;
            foutx.Visible = true;
        }

        /// <summary>
        /// Position 7 x 1 by the numbering; like lb60, every click only shows the error markers.
        /// </summary>
        private void lb61_Click_1(object sender, EventArgs e)
        {
            fout1.Visible = true;
            foutx.Visible = true;
        }

        /// <summary>
        /// Cell 7 x 2 = 14: tens digit Som1 "1", units digit Som2 "4".
        /// </summary>
        private void lb62_Click_1(object sender, EventArgs e)
        {
            if (lb62.Text != "")
            {
                pic0.Visible = true;
            }
            else if (Som1.Text == "1" & Som2.Text == "4")
            {
                lb62.Text = "14";
                zon.Visible = true;
                raadx.Text = "7 x 2   =   14";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Cell 7 x 3 = 21, digits 2 and 1.
        /// </summary>
        private void lb63_Click_1(object sender, EventArgs e)
        {
            if (lb63.Text != "")
            {
                pic0.Visible = true;
            }
            else if (Som1.Text == "2" & Som2.Text == "1")
            {
                lb63.Text = "21";
                zon.Visible = true;
                raadx.Text = "7 x 3   =   21";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Cell 7 x 4 = 28, digits 2 and 8.
        /// </summary>
        private void lb64_Click_1(object sender, EventArgs e)
        {
            if (lb64.Text != "")
            {
                pic0.Visible = true;
            }
            else if (Som1.Text == "2" & Som2.Text == "8")
            {
                lb64.Text = "28";
                zon.Visible = true;
                raadx.Text = "7 x 4   =   28";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Cell 7 x 5 = 35. The check compares text exactly, so Som1 must be "3" with no
        /// surrounding spaces.
        /// </summary>
        private void lb65_Click_1(object sender, EventArgs e)
        {
            if (lb65.Text != "")
            {
                pic0.Visible = true;
            }
            else if (Som1.Text == "3" & Som2.Text == "5")
            {
                lb65.Text = "35";
                zon.Visible = true;
                raadx.Text = "7 x 5   =   35";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Cell 7 x 6 = 42, the same digits as lb57.
        /// </summary>
        private void lb66_Click_1(object sender, EventArgs e)
        {
            if (lb66.Text != "")
            {
                pic0.Visible = true;
            }
            else if (Som1.Text == "4" & Som2.Text == "2")
            {
                lb66.Text = "42";
                zon.Visible = true;
                raadx.Text = "7 x 6   =   42";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Cell 7 x 7 = 49, digits 4 and 9.
        /// </summary>
        private void lb67_Click_1(object sender, EventArgs e)
        {
            if (lb67.Text != "")
            {
                pic0.Visible = true;
            }
            else if (Som1.Text == "4" & Som2.Text == "9")
            {
                lb67.Text = "49";
                zon.Visible = true;
                raadx.Text = "7 x 7   =   49";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Cell 7 x 8 = 56, digits 5 and 6, also accepted by lb77 (8 x 7).
        /// </summary>
        private void lb68_Click_1(object sender, EventArgs e)
        {
            if (lb68.Text != "")
            {
                pic0.Visible = true;
            }
            else if (Som1.Text == "5" & Som2.Text == "6")
            {
                lb68.Text = "56";
                zon.Visible = true;
                raadx.Text = "7 x 8   =   56";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Cell 7 x 9 = 63, shared with lb87. This handler's name lacks the _1 suffix the others
        /// carry, and any event subscription must use this exact name.
        /// </summary>
        private void lb69_Click(object sender, EventArgs e)
        {
            if (lb69.Text != "")
            {
                pic0.Visible = true;
            }
            else if (Som1.Text == "6" & Som2.Text == "3")
            {
                lb69.Text = "63";
                zon.Visible = true;
                raadx.Text = "7 x 9   =   63";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Position 7 x 10; every click shows the error markers.
        /// </summary>
        private void lb70_Click_1(object sender, EventArgs e)
        {
            fout1.Visible = true;
            foutx.Visible = true;
        }

        /// <summary>
        /// Position 8 x 1; every click shows the error markers.
        /// </summary>
        private void lb71_Click_1(object sender, EventArgs e)
        {
            fout1.Visible = true;
            foutx.Visible = true;
        }

        /// <summary>
        /// Cell 8 x 2 = 16. The only success branch requires a non-zero lbTel2 as well as digits 1
        /// and 6. There is no fallback branch, so with lbTel2 at zero the correct digits show the
        /// error markers.
        /// </summary>
        private void lb72_Click_1(object sender, EventArgs e)
        {
            if (lb72.Text != "")
            {
                pic0.Visible = true;
            }
            else if ((Som1.Text == "1") & (Som2.Text == "6") & (Conversions.ToDouble(lbTel2.Text) != 0) )
            {
                lb72.Text = "16";
                zon.Visible = true;
                // Fills the second panel with the factors 8 and 2 and the product 16.
                Panel1b2.Visible = true;
                raadx.Text = "8 x 2   =   16";
                fact2a.Text = " 8";
                fact2b.Text = " 2";
                prod2.Text = "16";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Cell 8 x 3 = 24. Unlike lb56 and lb72, this panel branch has no lbTel2 condition, so
        /// matching digits always open Panel1b3.
        /// </summary>
        private void lb73_Click_1(object sender, EventArgs e)
        {
            if (lb73.Text != "")
            {
                pic0.Visible = true;
            }
            else if ((Som1.Text == "2") & (Som2.Text == "4") )
            {
                lb73.Text = "24";
                zon.Visible = true;
                Panel1b3.Visible = true;
                raadx.Text = "8 x 3   =   24";
                fact3a.Text = " 8";
                fact3b.Text = " 3";
                prod3.Text = "24";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        private void lb74_Click_1(object sender, EventArgs e)
        {
            if (lb74.Text != "")
            {
                pic0.Visible = true;
            }
            else if (Som1.Text == "3" & Som2.Text == "2")
            {
                lb74.Text = "32";
                zon.Visible = true;
                raadx.Text = "8 x 4   =   32";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Cell 8 x 5 = 40 opens the fourth panel. lb94 (10 x 4) accepts the same digits 4 and 0
        /// but fills the second panel instead.
        /// </summary>
        private void lb75_Click_1(object sender, EventArgs e)
        {
            if (lb75.Text != "")
            {
                pic0.Visible = true;
            }
            else if ((Som1.Text == "4") & (Som2.Text == "0") )
            {
                lb75.Text = "40";
                zon.Visible = true;
                Panel1b4.Visible = true;
                raadx.Text = "8 x 5   =   40";
                // The fourth panel's single-digit factors get two leading spaces, where the other
                // panels' single-digit factors get one.
                fact4a.Text = "  8";
                fact4b.Text = "  5";
                prod4.Text = "40";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Cell 8 x 6 = 48, digits 4 and 8.
        /// </summary>
        private void lb76_Click_1(object sender, EventArgs e)
        {
            if (lb76.Text != "")
            {
                pic0.Visible = true;
            }
            else if (Som1.Text == "4" & Som2.Text == "8")
            {
                lb76.Text = "48";
                zon.Visible = true;
                raadx.Text = "8 x 6   =   48";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Cell 8 x 7 = 56, digits 5 and 6.
        /// </summary>
        private void lb77_Click_1(object sender, EventArgs e)
        {
            if (lb77.Text != "")
            {
                pic0.Visible = true;
            }
            else if (Som1.Text == "5" & Som2.Text == "6")
            {
                lb77.Text = "56";
                zon.Visible = true;
                raadx.Text = "8 x 7   =   56";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Cell 8 x 8 = 64, digits 6 and 4.
        /// </summary>
        private void lb78_Click_1(object sender, EventArgs e)
        {
            if (lb78.Text != "")
            {
                pic0.Visible = true;
            }
            else if (Som1.Text == "6" & Som2.Text == "4")
            {
                lb78.Text = "64";
                zon.Visible = true;
                raadx.Text = "8 x 8   =   64";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Cell 8 x 9 = 72, shared with lb88 (9 x 8).
        /// </summary>
        private void lb79_Click_1(object sender, EventArgs e)
        {
            if (lb79.Text != "")
            {
                pic0.Visible = true;
            }
            else if (Som1.Text == "7" & Som2.Text == "2")
            {
                lb79.Text = "72";
                zon.Visible = true;
                raadx.Text = "8 x 9   =   72";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Position 8 x 10; every click shows the error markers.
        /// </summary>
        private void lb80_Click_1(object sender, EventArgs e)
        {
            fout1.Visible = true;
            foutx.Visible = true;
        }

        /// <summary>
        /// Cell 9 x 1 = 9. A one-digit product has no tens digit, so the match needs Som1 to be
        /// empty and Som2 to be "9"; a "0" in Som1 does not match. lbTel2 must also convert to a
        /// non-zero number.
        /// </summary>
        private void lb81_Click_1(object sender, EventArgs e)
        {
            if (lb81.Text != "")
            {
                pic0.Visible = true;
            }
            else if ((Som1.Text == "") & (Som2.Text == "9") & (Conversions.ToDouble(lbTel2.Text) != 0))
            {
                lb81.Text = "9";
                zon.Visible = true;
                Panel1b2.Visible = true;
                raadx.Text = "9 x 1   =   9";
                fact2a.Text = " 9";
                fact2b.Text = " 1";
                // prod2 gets " 9" with a leading space, while two-digit products such as "18" are
                // written without one.
                prod2.Text = " 9";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Cell 9 x 2 = 18; opens the second panel on the digits alone, with no lbTel2 condition.
        /// </summary>
        private void lb82_Click_1(object sender, EventArgs e)
        {
            if (lb82.Text != "")
            {
                pic0.Visible = true;
            }
            else if (Som1.Text == "1" & Som2.Text == "8")
            {
                lb82.Text = "18";
                zon.Visible = true;
                Panel1b2.Visible = true;
                raadx.Text = "9 x 2   =   18";
                fact2a.Text = " 9";
                fact2b.Text = " 2";
                prod2.Text = "18";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Cell 9 x 3 = 27, digits 2 and 7.
        /// </summary>
        private void lb83_Click_1(object sender, EventArgs e)
        {
            if (lb83.Text != "")
            {
                pic0.Visible = true;
            }
            else if (Som1.Text == "2" & Som2.Text == "7")
            {
                lb83.Text = "27";
                zon.Visible = true;
                raadx.Text = "9 x 3   =   27";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Cell 9 x 4 = 36. It uses the same digits and the same lbTel2/lbTel4 split as lb56, but
        /// the lbTel2 branch fills the first panel, Panel1b1, with 9, 4 and 36.
        /// </summary>
        private void lb84_Click_1(object sender, EventArgs e)
        {
            if (lb84.Text != "")
            {
                pic0.Visible = true;
            }
            else if ((Som1.Text == "3") & (Som2.Text == "6") & (Conversions.ToDouble(lbTel2.Text) != 0) )
            {
                lb84.Text = "36";
                zon.Visible = true;
                Panel1b1.Visible = true;
                raadx.Text = "9 x 4   =   36";
                fact1a.Text = " 9";
                fact1b.Text = " 4";
                prod1.Text = "36";
                goedx.Visible = true;
            }
            else if ((Som1.Text == "3") & (Som2.Text == "6") & (Conversions.ToDouble(lbTel4.Text) != 0) )
            {
                // Reached only when the digits are 3 and 6, lbTel2 converts to zero and lbTel4
                // does not; no panel is touched.
                lb84.Text = "36";
                zon.Visible = true;
                raadx.Text = "9 x 4   =   36";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Cell 9 x 5 = 45, digits 4 and 5.
        /// </summary>
        private void lb85_Click_1(object sender, EventArgs e)
        {
            if (lb85.Text != "")
            {
                pic0.Visible = true;
            }
            else if (Som1.Text == "4" & Som2.Text == "5")
            {
                lb85.Text = "45";
                zon.Visible = true;
                raadx.Text = "9 x 5   =   45";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Cell 9 x 6 = 54, the same digits as lb59.
        /// </summary>
        private void lb86_Click_1(object sender, EventArgs e)
        {
            if (lb86.Text != "")
            {
                pic0.Visible = true;
            }
            else if (Som1.Text == "5" & Som2.Text == "4")
            {
                lb86.Text = "54";
                zon.Visible = true;
                raadx.Text = "9 x 6   =   54";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Cell 9 x 7 = 63, the same digits as lb69.
        /// </summary>
        private void lb87_Click_1(object sender, EventArgs e)
        {
            if (lb87.Text != "")
            {
                pic0.Visible = true;
            }
            else if (Som1.Text == "6" & Som2.Text == "3")
            {
                lb87.Text = "63";
                zon.Visible = true;
                raadx.Text = "9 x 7   =   63";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Cell 9 x 8 = 72, the same digits as lb79.
        /// </summary>
        private void lb88_Click_1(object sender, EventArgs e)
        {
            if (lb88.Text != "")
            {
                pic0.Visible = true;
            }
            else if (Som1.Text == "7" & Som2.Text == "2")
            {
                lb88.Text = "72";
                zon.Visible = true;
                raadx.Text = "9 x 8   =   72";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Cell 9 x 9 = 81, digits 8 and 1.
        /// </summary>
        private void lb89_Click_1(object sender, EventArgs e)
        {
            if (lb89.Text != "")
            {
                pic0.Visible = true;
            }
            else if (Som1.Text == "8" & Som2.Text == "1")
            {
                lb89.Text = "81";
                zon.Visible = true;
                raadx.Text = "9 x 9   =   81";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Position 9 x 10; every click shows the error markers.
        /// </summary>
        private void lb90_Click_1(object sender, EventArgs e)
        {
            fout1.Visible = true;
            foutx.Visible = true;
        }

        /// <summary>
        /// Cell 10 x 1 = 10, digits 1 and 0. It fills the second panel, with the two-digit factor
        /// "10" unpadded and the one-digit factor padded with two spaces.
        /// </summary>
        private void lb91_Click_1(object sender, EventArgs e)
        {
            if (lb91.Text != "")
            {
                pic0.Visible = true;
            }
            else if ((Som1.Text == "1") & (Som2.Text == "0") )
            {
                lb91.Text = "10";
                zon.Visible = true;
                Panel1b2.Visible = true;
                raadx.Text = "10 x 1   =   10";
                fact2a.Text = "10";
                fact2b.Text = "  1";
                prod2.Text = "10";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Cell 10 x 2 = 20, digits 2 and 0; fills the second panel the same way as lb91.
        /// </summary>
        private void lb92_Click_1(object sender, EventArgs e)
        {
            if (lb92.Text != "")
            {
                pic0.Visible = true;
            }
            else if ((Som1.Text == "2") & (Som2.Text == "0") )
            {
                lb92.Text = "20";
                zon.Visible = true;
                Panel1b2.Visible = true;
                raadx.Text = "10 x 2   =   20";
                fact2a.Text = "10";
                fact2b.Text = "  2";
                prod2.Text = "20";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Cell 10 x 3 = 30, digits 3 and 0; fills the second panel.
        /// </summary>
        private void lb93_Click_1(object sender, EventArgs e)
        {
            if (lb93.Text != "")
            {
                pic0.Visible = true;
            }
            else if ((Som1.Text == "3") & (Som2.Text == "0") )
            {
                lb93.Text = "30";
                zon.Visible = true;
                Panel1b2.Visible = true;
                raadx.Text = "10 x 3   =   30";
                fact2a.Text = "10";
                fact2b.Text = "  3";
                prod2.Text = "30";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }
        /// <summary>
        /// Cell 10 x 4 = 40, the same digits as lb75, but this cell fills the second panel.
        /// </summary>
        private void lb94_Click_1(object sender, EventArgs e)
        {
            if (lb94.Text != "")
            {
                pic0.Visible = true;
            }
            else if ((Som1.Text == "4") & (Som2.Text == "0") )
            {
                lb94.Text = "40";
                zon.Visible = true;
                Panel1b2.Visible = true;
                raadx.Text = "10 x 4   =   40";
                fact2a.Text = "10";
                fact2b.Text = "  4";
                prod2.Text = "40";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Positions 10 x 5 through 10 x 9 (lb95 to lb99) make no comparison; every click shows the
        /// error markers.
        /// </summary>
        private void lb95_Click_1(object sender, EventArgs e)
        {
            fout1.Visible = true;
            foutx.Visible = true;
        }

        /// <summary>
        /// Position 10 x 6; error markers only.
        /// </summary>
        private void lb96_Click_1(object sender, EventArgs e)
        {
            fout1.Visible = true;
            foutx.Visible = true;
        }

        /// <summary>
        /// Position 10 x 7; error markers only.
        /// </summary>
        private void lb97_Click_1(object sender, EventArgs e)
        {
            fout1.Visible = true;
            foutx.Visible = true;
        }

        /// <summary>
        /// Position 10 x 8; error markers only.
        /// </summary>
        private void lb98_Click_1(object sender, EventArgs e)
        {
            fout1.Visible = true;
            foutx.Visible = true;
        }

        /// <summary>
        /// Position 10 x 9; error markers only.
        /// </summary>
        private void lb99_Click_1(object sender, EventArgs e)
        {
            fout1.Visible = true;
            foutx.Visible = true;
        }

        /// <summary>
        /// Cell 10 x 10 = 100. This three-digit product is read from Hon1 and Hon2 rather than Som1
        /// and Som2, and it is accepted when Hon1 is "1" and Hon2 is "0"; Som1 and Som2 play no
        /// part here.
        /// </summary>
        private void lb100_Click_1(object sender, EventArgs e)
        {
            if (lb100.Text != "")
            {
                pic0.Visible = true;
            }
            else if (Hon1.Text == "1" & Hon2.Text == "0")
            {
                lb100.Text = "100";
                zon.Visible = true;
                raadx.Text = "10 x 10  =  100";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Shows the author panel together with its close button; btSluiten_Click hides both again.
        /// </summary>
        private void mnAuteur_Click(object sender, EventArgs e)
        {
            btSluiten.Visible = true;
            auteurspanel.Visible = true;
        }

        private void btSluiten_Click(object sender, EventArgs e)
        {
            btSluiten.Visible = false;
            auteurspanel.Visible = false;
        }

        /// <summary>
        /// Accepts the entry only if tbNaam is non-empty and matches none of a fixed list of words,
        /// and tbFam is non-empty. The comparisons are exact and case-sensitive, which is why
        /// several words appear in both lowercase and capitalized form; spellings in other casing
        /// or with spaces pass the check.
        /// </summary>
        private void btSluit_Click_1(object sender, EventArgs e)
        {
            if ((tbNaam.Text != "") & (tbNaam.Text != "zot") & (tbNaam.Text != "gek") & (tbNaam.Text != "ezel") & (tbNaam.Text != "x") & (tbNaam.Text != "nar") & (tbNaam.Text != "domoor") & (tbNaam.Text != "dommerik") & (tbNaam.Text != "Zot") & (tbNaam.Text != "Gek") & (tbNaam.Text != "Ezel") & (tbNaam.Text != "Nar") & (tbNaam.Text != "Domoor") & (tbNaam.Text != "Dommerik") & (tbNaam.Text != "xxx") & (tbNaam.Text != "clown") & (tbNaam.Text != "Clown") & (tbNaam.Text != "kwibus") & (tbNaam.Text != "Kwibus") & (tbNaam.Text != "aap") & (tbNaam.Text != "Aap") & (tbNaam.Text != "kalf") & (tbNaam.Text != "Kalf") & (tbNaam.Text != "koe") & (tbNaam.Text != "Koe") & (tbNaam.Text != "geit") & (tbFam.Text != ""))
            {
                // On acceptance the button hides itself along with the name panel and Panel1, and
                // lbEv2 shows the name followed by " !".
                btSluit.Visible = false;
                naampanel.Visible = false;
                Panel1.Visible = false;
                lbTel1.Text = "1+";
                lbEv2.Text = (tbNaam.Text + " !");
            }
            else
            {
                // A rejected or incomplete entry leaves the name panel open and shows the Raad
                // message with btOK to dismiss it.
                btOK.Visible = true;
                Raad.Visible = true;
            }
        }

        /// <summary>
        /// Dismisses the Raad message shown after a rejected entry. Focus moves to tbFam only when
        /// a name was typed, so with an empty name the focus stays where it is.
        /// </summary>
        private void btOK_Click_1(object sender, EventArgs e)
        {
            Raad.Visible = false;
            btOK.Visible = false;
            if (tbNaam.Text != "")
            {
                tbFam.Focus();
            }
        }

        /// <summary>
        /// Loads the text of tbCyrono into Cyrono and shows the web panel with its stop button.
        /// webstek_Click does the same from another control, and btCyronoStop_Click hides the
        /// panel.
        /// </summary>
        private void mnWebstek_Click(object sender, EventArgs e)
        {
            Cyrono.Navigate(tbCyrono.Text);
            btCyronoStop.Visible = true;
            webpanel.Visible = true;
        }

        /// <summary>
        /// Only hides the panel and its button; nothing is called on Cyrono, so the loaded page
        /// stays in it.
        /// </summary>
        private void btCyronoStop_Click(object sender, EventArgs e)
        {
            btCyronoStop.Visible = false;
            webpanel.Visible = false;
        }

        private void webstek_Click(object sender, EventArgs e)
        {
            Cyrono.Navigate(tbCyrono.Text);
            btCyronoStop.Visible = true;
            webpanel.Visible = true;
        }

        /// <summary>
        /// Swaps visibility: hides btAan and aan, and shows btUit and uit.
        /// </summary>
        private void btAan_Click(object sender, EventArgs e)
        {
            btUit.Visible = true;
            btAan.Visible = false;
            uit.Visible = true;
            aan.Visible = false;
        }
    }
}
