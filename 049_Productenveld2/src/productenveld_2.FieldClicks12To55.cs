/*
 * Handles clicks on the cells of a multiplication grid, the labels lb12 through lb55, by checking
 * a shown product against the cell the user picks. Each checking handler runs in the same order. A
 * cell that already has text only shows pic0. Otherwise the digits in Som1 and Som2 are compared
 * with that cell's product, and on a match the product goes into the cell, zon and goedx appear,
 * and raadx gets the equation; some matches also fill one of the four summary rows Panel1b1 to
 * Panel1b4. A mismatch shows fout1 and foutx, as does any click on a cell with no product check. A
 * few cells read the counters lbTel2 and lbTel4 to choose between two correct branches.
 */
using System;
using System.Windows.Forms;

namespace Productenveld_2
{
    public partial class productenveld_2 : Form
    {
        // rekenen
        private void lb12_Click_1(object sender, EventArgs e)
        {
            //2*2 = 4
            if (lb12.Text != "")
            {
                // This test comes first, so a filled cell is never rewritten. A second click
                // cannot repeat the match or its panel updates, and the lbTel counters are not
                // parsed on such a click.
                pic0.Visible = true;
            }

            else if (Som1.Text == "" & Som2.Text == "4" & Convert.ToDouble(lbTel2.Text) != 0)
            {
                // The product is read from two digit labels: Som1 holds the tens digit and Som2
                // the units digit. For 2 x 2 = 4 Som1 must be empty, because a one-digit
                // product has no tens digit.
                lb12.Text = "4";
                zon.Visible = true;
                // Panel1b3 is the summary row for this answer. The fact3a, fact3b and prod3 labels
                // set next hold its two factors and its product.
                Panel1b3.Visible = true;
                raadx.Text = "2 x 2   =   4";
                // A one-digit value gets a leading space so it takes the width of a two-digit
                // value in the row; " 4" matches the width of "16".
                fact3a.Text = " 2";
                fact3b.Text = " 2";
                prod3.Text = " 4";
                goedx.Visible = true;                
            }

            else if (Som1.Text == "" & Som2.Text == "4" & Convert.ToDouble(lbTel4.Text) > 1)
            {
                // This branch is tried only when the first one failed. With the same digits, that
                // means lbTel2 parsed to 0. Example: lbTel2 "0" with lbTel4 "2" lands here, while
                // lbTel4 "1" fails the > 1 test and falls to the wrong-answer branch.
                lb12.Text = "4";
                // Unlike the first branch, this one hides raady and fills no summary row. It
                // leaves the panels and their fact and prod labels as an earlier answer wrote
                // them.
                raady.Visible = false;
                zon.Visible = true;
                raadx.Text = "2 x 2   =   4";
                goedx.Visible = true;               
            }

            else
            {
                {
                    // A wrong answer only turns fout1 and foutx on. No handler in this file sets
                    // either one back to false.
                    fout1.Visible = true;
                    foutx.Visible = true;                  
                }
            }
        }

        /// <summary>
        /// Cell lb13 has no product check. Every click counts as wrong, whatever Som1 and Som2 hold
        /// and whether or not the cell has text.
        /// </summary>
        private void lb13_Click_1(object sender, EventArgs e)
        {
            fout1.Visible = true;
            foutx.Visible = true;                     
        }

        /// <summary>
        /// Like lb13, every click on lb14 counts as wrong, and Som1, Som2 and the counters are
        /// never read.
        /// </summary>
        private void lb14_Click_1(object sender, EventArgs e)
        {
            fout1.Visible = true;
            foutx.Visible = true;                      
        }

        /// <summary>
        /// A two-digit product needs both digit labels: Som1 "1" and Som2 "0" form 10. No counter
        /// is read, so this cell accepts 10 whatever lbTel2 and lbTel4 hold, and a non-numeric
        /// counter cannot affect it.
        /// </summary>
        private void lb15_Click_1(object sender, EventArgs e)
        {
            //2*5 = 10     en    5*2 = 10
            if (lb15.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "1" & Som2.Text == "0")
            {
                lb15.Text = "10";
                zon.Visible = true;
                // This correct answer fills the fourth summary row, Panel1b4, through fact4a,
                // fact4b and prod4.
                Panel1b4.Visible = true;
                raadx.Text = "2 x 5   =   10";
                // Here the factors of a product that ends in 0 get two leading spaces, while rows
                // for other products use one.
                fact4a.Text = "  2";
                fact4b.Text = "  5";
                prod4.Text = "10";
                goedx.Visible = true;                 
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;               
            }
        }

        /// <summary>
        /// Matching uses the product alone, so the digits 1 and 2 are accepted by every unfilled
        /// cell whose product is 12: this one, lb24, lb33 and lb52. Each of them writes its own
        /// equation into raadx.
        /// </summary>
        private void lb16_Click_1(object sender, EventArgs e)
        {
            //2*6 = 12    en    3*4 = 12 
            if (lb16.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "1" & Som2.Text == "2")
            {
                lb16.Text = "12";
                zon.Visible = true;
                // The 2 x 6 factors go into row 1. A later correct click that also uses Panel1b1
                // overwrites fact1a, fact1b and prod1 with its own values.
                Panel1b1.Visible = true;
                raadx.Text = "2 x 6   =   12";
                fact1a.Text = " 2";
                fact1b.Text = " 6";
                prod1.Text = "12";
                goedx.Visible = true;                  
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;                
            }
        }

        /// <summary>
        /// Cells such as this one only set raadx and show goedx. They fill no summary row, so the
        /// panels keep whatever an earlier answer wrote.
        /// </summary>
        private void lb17_Click_1(object sender, EventArgs e)
        {
            //2*7 = 14
            if (lb17.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "1" & Som2.Text == "4")
            {
                lb17.Text = "14";
                zon.Visible = true;
                raadx.Text = "2 x 7   =   14";
                goedx.Visible = true;                         
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;               
            }
        }
        
        /// <summary>
        /// lb34 also accepts 16, but this cell has no lbTel4 branch. When lbTel2 parses to 0, the
        /// correct digits 1 and 6 fall through to the wrong-answer branch.
        /// </summary>
        private void lb18_Click_1(object sender, EventArgs e)
        {
            //2*8 = 16      en 4*4 = 16 
            if (lb18.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "1" & Som2.Text == "6" & Convert.ToDouble(lbTel2.Text) != 0)
            {
                lb18.Text = "16";
                zon.Visible = true;
                // A correct 16 here reuses row 1, the same row that lb16, lb19, lb20, lb30, lb40
                // and lb54 fill.
                Panel1b1.Visible = true;
                raadx.Text = "2 x 8   =   16";
                fact1a.Text = " 2";
                fact1b.Text = " 8";
                prod1.Text = "16";
                goedx.Visible = true;              
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// The product 18 is also accepted by lb26 and lb53. The three cells fill different summary
        /// rows: 1 here, 3 in lb26 and 4 in lb53.
        /// </summary>
        private void lb19_Click_1(object sender, EventArgs e)
        {
            //2*9 = 18
            if (lb19.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "1" & Som2.Text == "8")
            {
                lb19.Text = "18";
                zon.Visible = true;
                Panel1b1.Visible = true;
                raadx.Text = "2 x 9   =   18";
                fact1a.Text = " 2";
                fact1b.Text = " 9";
                prod1.Text = "18";
                goedx.Visible = true;              
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// A product of 20 is read as Som1 "2" and Som2 "0". lb35 and lb44 accept the same digits
        /// and fill rows 4 and 3.
        /// </summary>
        private void lb20_Click_1(object sender, EventArgs e)
        {
            //2*10 = 20
            if (lb20.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "2" & Som2.Text == "0")
            {
                lb20.Text = "20";
                zon.Visible = true;
                Panel1b1.Visible = true;
                raadx.Text = "2 x 10   =   20";
                // With a factor of 10, the other factor gets two leading spaces so that fact1a and
                // fact1b line up at two characters each.
                fact1a.Text = "  2";
                fact1b.Text = "10";
                prod1.Text = "20";
                goedx.Visible = true;                
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// As with lb13, every click on lb21 counts as wrong.
        /// </summary>
        private void lb21_Click_1(object sender, EventArgs e)
        {
            fout1.Visible = true;
            foutx.Visible = true;                    
        }

        /// <summary>
        /// As with lb13, every click on lb22 counts as wrong.
        /// </summary>
        private void lb22_Click_1(object sender, EventArgs e)
        {
            fout1.Visible = true;
            foutx.Visible = true;                    
        }

        /// <summary>
        /// The first branch tests lbTel2 &gt; 0, whereas lb12 tests != 0, so a negative lbTel2
        /// skips it and the second branch is tried instead. Example: lbTel2 "-1" and lbTel4 "3"
        /// land in the second branch.
        /// </summary>
        private void lb23_Click_1(object sender, EventArgs e)
        {
            //3*3 = 9
            if (lb23.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "" & Som2.Text == "9" & Convert.ToDouble(lbTel2.Text) > 0)
            {
                lb23.Text = "9";
                zon.Visible = true;
                Panel1b3.Visible = true;
                raadx.Text = "3 x 3   =   9";
                fact3a.Text = " 3";
                fact3b.Text = " 3";
                prod3.Text = " 9";
                goedx.Visible = true;               
            }

            else if (Som1.Text == "" & Som2.Text == "9" & Convert.ToDouble(lbTel4.Text) > 1)
            {
                // The second branch writes the 9 without filling a summary row and hides raady,
                // the same steps as the second branch of lb12.
                lb23.Text = "9";
                raady.Visible = false;
                zon.Visible = true;
                raadx.Text = "3 x 3   =   9";
                goedx.Visible = true;
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;                             
            }
        }

        /// <summary>
        /// This cell uses the same digits as lb16, but it writes 3 x 4 into row 3 rather than 2 x 6
        /// into row 1.
        /// </summary>
        private void lb24_Click_1(object sender, EventArgs e)
        {
            //3*4 = 12    en    2*6 = 12
            if (lb24.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "1" & Som2.Text == "2")
            {
                lb24.Text = "12";
                zon.Visible = true;
                Panel1b3.Visible = true;
                raadx.Text = "3 x 4   =   12";
                fact3a.Text = " 3";
                fact3b.Text = " 4";
                prod3.Text = "12";
                goedx.Visible = true;               
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;              
            }
        }

        /// <summary>
        /// The product 15 is also accepted by lb43. Neither cell fills a summary row; both only set
        /// raadx.
        /// </summary>
        private void lb25_Click_1(object sender, EventArgs e)
        {
            //3*5 = 15
            if (lb25.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "1" & Som2.Text == "5")
            {
                lb25.Text = "15";
                zon.Visible = true;
                raadx.Text = "3 x 5   =   15";
                goedx.Visible = true;               
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;               
            }
        }

        /// <summary>
        /// A correct 18 here fills row 3, the row that lb12, lb23, lb24 and several five-times
        /// cells also write.
        /// </summary>
        private void lb26_Click_1(object sender, EventArgs e)
        {
            //3*6 = 18
            if (lb26.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "1" & Som2.Text == "8")
            {
                lb26.Text = "18";
                zon.Visible = true;
                Panel1b3.Visible = true;
                raadx.Text = "3 x 6   =   18";
                fact3a.Text = " 3";
                fact3b.Text = " 6";
                prod3.Text = "18";
                goedx.Visible = true;              
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;              
            }
        }

        /// <summary>
        /// Digit order matters. Som1 "2" with Som2 "1" is 21; "1" with "2" would be 12 and is
        /// refused here.
        /// </summary>
        private void lb27_Click_1(object sender, EventArgs e)
        {
            //3*7 = 21
            if (lb27.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "2" & Som2.Text == "1")
            {
                lb27.Text = "21";
                zon.Visible = true;
                raadx.Text = "3 x 7   =   21";
                goedx.Visible = true;                        
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;                
            }
        }

        /// <summary>
        /// The product 24 is accepted here, in lb36 and in lb54, which fill rows 4, 2 and 1
        /// respectively.
        /// </summary>
        private void lb28_Click_1(object sender, EventArgs e)
        {
            //3*8 = 24
            if (lb28.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "2" & Som2.Text == "4")
            {
                lb28.Text = "24";
                zon.Visible = true;
                Panel1b4.Visible = true;
                raadx.Text = "3 x 8   =   24";
                fact4a.Text = " 3";
                fact4b.Text = " 8";
                prod4.Text = "24";
                goedx.Visible = true;              
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// The product 27 is checked only by this cell in this file, and a correct answer fills no
        /// summary row.
        /// </summary>
        private void lb29_Click_1(object sender, EventArgs e)
        {
            //3*9 = 27
            if (lb29.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "2" & Som2.Text == "7")
            {
                lb29.Text = "27";
                zon.Visible = true;
                raadx.Text = "3 x 9   =   27";
                goedx.Visible = true;                         
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;               
            }
        }

        /// <summary>
        /// The product 30 is also accepted by lb46 and lb55, which write 5 x 6 and 6 x 5 into rows
        /// 3 and 4.
        /// </summary>
        private void lb30_Click_1(object sender, EventArgs e)
        {
            //3*10 = 30
            if (lb30.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "3" & Som2.Text == "0")
            {
                lb30.Text = "30";
                zon.Visible = true;
                Panel1b1.Visible = true;
                raadx.Text = "3 x 10   =   30";
                fact1a.Text = "  3";
                fact1b.Text = "10";
                prod1.Text = "30";
                goedx.Visible = true;                     
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Unlike lb12, this cell has no lbTel4 branch. With lbTel2 at 0, the answer 4 counts as
        /// wrong here even though lb12 can still accept it.
        /// </summary>
        private void lb31_Click_1(object sender, EventArgs e)
        {
            //4*1 = 4

            if (lb31.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "" & Som2.Text == "4" & Convert.ToDouble(lbTel2.Text) != 0)
            {
                // An empty tens digit, the units digit "4" and a nonzero lbTel2 are checked here,
                // the same test as the first 2 x 2 branch. One shown product of 4 can fill both cells.
                lb31.Text = "4";
                zon.Visible = true;
                Panel1b2.Visible = true;
                raadx.Text = "4 x 1   =   4";
                fact2a.Text = " 4";
                fact2b.Text = " 1";
                prod2.Text = " 4";
                goedx.Visible = true;              
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Every click on lb32 counts as wrong, with no check of the digits or of the cell's text.
        /// </summary>
        private void lb32_Click_1(object sender, EventArgs e)
        {
            fout1.Visible = true;
            foutx.Visible = true;
        }

        /// <summary>
        /// This is another cell for 12. It writes 4 x 3 into row 4.
        /// </summary>
        private void lb33_Click_1(object sender, EventArgs e)
        {
            //4*3 = 12      en     3*4 = 12
            if (lb33.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "1" & Som2.Text == "2")
            {
                lb33.Text = "12";
                zon.Visible = true;
                Panel1b4.Visible = true;
                raadx.Text = "4 x 3   =   12";
                fact4a.Text = " 4";
                fact4b.Text = " 3";
                prod4.Text = "12";
                goedx.Visible = true;               
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Both branches accept 16, and the counters decide which one runs. The first needs a
        /// nonzero lbTel2. The second is tried only when lbTel2 is 0 and needs a nonzero lbTel4,
        /// whereas lb12 needs lbTel4 above 1. Example: lbTel2 "0" with lbTel4 "1" is accepted here
        /// but would fail in lb12.
        /// </summary>
        private void lb34_Click_1(object sender, EventArgs e)
        {
            //4*4 = 16      en   2*8 = 16
            if (lb34.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "1" & Som2.Text == "6" & Convert.ToDouble(lbTel2.Text) != 0)
            {
                lb34.Text = "16";
                zon.Visible = true;
                Panel1b3.Visible = true;
                raadx.Text = "4 x 4   =   16";
                fact3a.Text = " 4";
                fact3b.Text = " 4";
                prod3.Text = "16";
                goedx.Visible = true;
            
            }

            else if (Som1.Text == "1" & Som2.Text == "6" & Convert.ToDouble(lbTel4.Text) != 0)
            {
                lb34.Text = "16";
                zon.Visible = true;
                // The lbTel4 branch hides raady and fills no summary row, so row 3 keeps its
                // earlier contents.
                raady.Visible = false;
                raadx.Text = "4 x 4   =   16";
                goedx.Visible = true;                        
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// A correct 20 here writes 4 x 5 into row 4, using the two-space padding for a product
        /// that ends in 0.
        /// </summary>
        private void lb35_Click_1(object sender, EventArgs e)
        {
            //4*5 = 20
            if (lb35.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "2" & Som2.Text == "0")
            {
                lb35.Text = "20";
                zon.Visible = true;
                Panel1b4.Visible = true;
                raadx.Text = "4 x 5   =   20";
                fact4a.Text = "  4";
                fact4b.Text = "  5";
                prod4.Text = "20";
                goedx.Visible = true;             
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// A correct 24 here writes 4 x 6 into row 2.
        /// </summary>
        private void lb36_Click_1(object sender, EventArgs e)
        {
            //4*6 = 24
            if (lb36.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "2" & Som2.Text == "4")
            {
                lb36.Text = "24";
                zon.Visible = true;
                Panel1b2.Visible = true;
                raadx.Text = "4 x 6   =   24";
                fact2a.Text = " 4";
                fact2b.Text = " 6";
                prod2.Text = "24";
                goedx.Visible = true;              
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// The product 28 is checked only by this cell in this file, and a correct answer updates
        /// only raadx, zon and goedx.
        /// </summary>
        private void lb37_Click_1(object sender, EventArgs e)
        {
            //4*7 = 28
            if (lb37.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "2" & Som2.Text == "8")
            {
                lb37.Text = "28";
                zon.Visible = true;
                raadx.Text = "4 x 7   =   28";
                goedx.Visible = true;                         
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Som1 "3" with Som2 "2" forms 32. No summary row is filled.
        /// </summary>
        private void lb38_Click_1(object sender, EventArgs e)
        {
            //4*8 = 32
            if (lb38.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "3" & Som2.Text == "2")
            {
                lb38.Text = "32";
                zon.Visible = true;
                raadx.Text = "4 x 8   =   32";
                goedx.Visible = true;                      
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// The second branch accepts 36 without a summary row. Unlike the second branches of lb12,
        /// lb23 and lb34, it leaves raady as it is.
        /// </summary>
        private void lb39_Click_1(object sender, EventArgs e)
        {
            //4*9 = 36      en   9*4 = 36
            if (lb39.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "3" & Som2.Text == "6" & Convert.ToDouble(lbTel2.Text) != 0)
            {
                lb39.Text = "36";
                zon.Visible = true;
                Panel1b2.Visible = true;
                raadx.Text = "4 x 9   =   36";
                fact2a.Text = " 4";
                fact2b.Text = " 9";
                prod2.Text = "36";
                goedx.Visible = true;               
            }

            else if (Som1.Text == "3" & Som2.Text == "6" & Convert.ToDouble(lbTel4.Text) != 0)
            {
                lb39.Text = "36";
                zon.Visible = true;
                raadx.Text = "4 x 9   =   36";
                goedx.Visible = true;           
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// The product 40 is also accepted by lb48, which fills row 3 instead of row 1.
        /// </summary>
        private void lb40_Click_1(object sender, EventArgs e)
        {
            //4*10 = 40
            if (lb40.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "4" & Som2.Text == "0")
            {
                lb40.Text = "40";
                zon.Visible = true;
                Panel1b1.Visible = true;
                raadx.Text = "4 x 10   =   40";
                fact1a.Text = "  4";
                fact1b.Text = "10";
                prod1.Text = "40";
                goedx.Visible = true;                   
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Every click on lb41 counts as wrong.
        /// </summary>
        private void lb41_Click_1(object sender, EventArgs e)
        {
            fout1.Visible = true;
            foutx.Visible = true;                      
        }

        /// <summary>
        /// The product 10 is also accepted by lb15, which fills row 4 instead of row 3.
        /// </summary>
        private void lb42_Click_1(object sender, EventArgs e)
        {
            //5*2 = 10
            if (lb42.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "1" & Som2.Text == "0")
            {
                lb42.Text = "10";
                zon.Visible = true;
                Panel1b3.Visible = true;
                raadx.Text = "5 x 2   =   10";
                fact3a.Text = "  5";
                fact3b.Text = "  2";
                prod3.Text = "10";
                goedx.Visible = true;      
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// A correct 15 here only sets raadx and shows zon and goedx, as lb25 does.
        /// </summary>
        private void lb43_Click_1(object sender, EventArgs e)
        {
            //5*3 = 15
            if (lb43.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "1" & Som2.Text == "5")
            {
                lb43.Text = "15";
                zon.Visible = true;
                raadx.Text = "5 x 3   =   15";
                goedx.Visible = true;               
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;               
            }
        }

        /// <summary>
        /// A correct 20 here writes 5 x 4 into row 3.
        /// </summary>
        private void lb44_Click_1(object sender, EventArgs e)
        {
            //5*4 = 20
            if (lb44.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "2" & Som2.Text == "0")
            {
                lb44.Text = "20";
                zon.Visible = true;
                Panel1b3.Visible = true;
                raadx.Text = "5 x 4   =   20";
                fact3a.Text = "  5";
                fact3b.Text = "  4";
                prod3.Text = "20";
                goedx.Visible = true;              
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// The product 25 is checked only by this cell in this file, and no summary row is filled.
        /// </summary>
        private void lb45_Click_1(object sender, EventArgs e)
        {
            //5*5 = 25
            if (lb45.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "2" & Som2.Text == "5")
            {
                lb45.Text = "25";
                zon.Visible = true;
                raadx.Text = "5 x 5   =   25";
                goedx.Visible = true;                
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;                  
            }
        }

        /// <summary>
        /// A correct 30 here writes 5 x 6 into row 3, with two-space padding on both factors.
        /// </summary>
        private void lb46_Click_1(object sender, EventArgs e)
        {
            //5*6 = 30
            if (lb46.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "3" & Som2.Text == "0")
            {
                lb46.Text = "30";
                zon.Visible = true;
                Panel1b3.Visible = true;
                raadx.Text = "5 x 6   =   30";
                fact3a.Text = "  5";
                fact3b.Text = "  6";
                prod3.Text = "30";
                goedx.Visible = true;            
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// The product 35 is checked only by this cell in this file. A match needs Som1 "3" and
        /// Som2 "5".
        /// </summary>
        private void lb47_Click_1(object sender, EventArgs e)
        {
            //5*7 = 35
            if (lb47.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "3" & Som2.Text == "5")
            {
                lb47.Text = "35";
                zon.Visible = true;
                raadx.Text = "5 x 7   =   35";
                goedx.Visible = true;                     
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true; 
            }
        }

        /// <summary>
        /// A correct 40 here writes 5 x 8 into row 3, overwriting any earlier fact3a, fact3b and
        /// prod3 values.
        /// </summary>
        private void lb48_Click_1(object sender, EventArgs e)
        {
            //5*8 = 40
            if (lb48.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "4" & Som2.Text == "0")
            {
                lb48.Text = "40";
                zon.Visible = true;
                Panel1b3.Visible = true;
                raadx.Text = "5 x 8   =   40";
                fact3a.Text = "  5";
                fact3b.Text = "  8";
                prod3.Text = "40";
                goedx.Visible = true;         
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// The product 45 is checked only by this cell in this file, and no summary row is filled.
        /// </summary>
        private void lb49_Click_1(object sender, EventArgs e)
        {
            //5*9 = 45
            if (lb49.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "4" & Som2.Text == "5")
            {
                lb49.Text = "45";
                zon.Visible = true;
                raadx.Text = "5 x 9   =   45";
                goedx.Visible = true;                  
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// Every click on lb50 counts as wrong.
        /// </summary>
        private void lb50_Click_1(object sender, EventArgs e)
        {
            fout1.Visible = true;
            foutx.Visible = true;                    
        }

        /// <summary>
        /// Every click on lb51 counts as wrong.
        /// </summary>
        private void lb51_Click_1(object sender, EventArgs e)
        {
            fout1.Visible = true;
            foutx.Visible = true;                    
        }

        /// <summary>
        /// This is the last of the four cells that accept 12. It writes 6 x 2 into row 2.
        /// </summary>
        private void lb52_Click_1(object sender, EventArgs e)
        {
            //6*2 = 12
            if (lb52.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "1" & Som2.Text == "2")
            {
                lb52.Text = "12";
                zon.Visible = true;
                Panel1b2.Visible = true;
                raadx.Text = "6 x 2   =   12";
                fact2a.Text = " 6";
                fact2b.Text = " 2";
                prod2.Text = "12";
                goedx.Visible = true;                  
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// A correct 18 here writes 6 x 3 into row 4.
        /// </summary>
        private void lb53_Click_1(object sender, EventArgs e)
        {
            //6*3 = 18
            if (lb53.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "1" & Som2.Text == "8")
            {
                lb53.Text = "18";
                zon.Visible = true;
                Panel1b4.Visible = true;
                raadx.Text = "6 x 3   =   18";
                fact4a.Text = " 6";
                fact4b.Text = " 3";
                prod4.Text = "18";
                goedx.Visible = true;               
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;                
            }
        }

        /// <summary>
        /// A correct 24 here writes 6 x 4 into row 1.
        /// </summary>
        private void lb54_Click_1(object sender, EventArgs e)
        {
            //6*4 = 24
            if (lb54.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "2" & Som2.Text == "4")
            {
                lb54.Text = "24";
                zon.Visible = true;
                Panel1b1.Visible = true;
                raadx.Text = "6 x 4   =   24";
                fact1a.Text = " 6";
                fact1b.Text = " 4";
                prod1.Text = "24";
                goedx.Visible = true;                 
            }
            else
            {
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }

        /// <summary>
        /// A correct 30 here writes 6 x 5 into row 4, with two spaces before each factor as in the
        /// other rows for products that end in 0.
        /// </summary>
        private void lb55_Click_1(object sender, EventArgs e)
        {
            //6*5 = 30
            if (lb55.Text != "")
            {
                pic0.Visible = true;
            }

            else if (Som1.Text == "3" & Som2.Text == "0")
            {
                lb55.Text = "30";
                zon.Visible = true;
                Panel1b4.Visible = true;
                raadx.Text = "6 x 5   =   30";
                fact4a.Text = "  6";
                fact4b.Text = "  5";
                prod4.Text = "30";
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
