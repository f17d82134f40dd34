/*
 * Moves the four product drills one step forward after an answer and closes an exercise when a
 * counter reaches its end value. Timer100_Tick arms this handler when goed2 or zon shows. The
 * handler first clears the feedback of a finished product, then places the vraagteken marker from
 * the lbTel1 and lbTel3 counters, which it reads but never changes. For lbTel2 and lbTel4 it
 * advances the counter itself, loads the next factor into Som1 and Som2 and empties the cells of
 * the finished group, all gated on zon. It then hides zon, shows the evaluation panel, stores the
 * result through Module_1 and picks a grading message.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Data.SqlServerCe;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
namespace Productenveld_2
{
  public partial class productenveld_2 : Form
  {
    /// <summary>
    /// Handles one tick of the drill. It runs the four exercise tracks side by side, each with its
    /// own counter label: lbTel1 and lbTel3 count in odd steps up to "81", and lbTel2 and lbTel4
    /// count in single steps up to "41". A track whose counter holds any other text falls through
    /// all its branches and changes nothing.
    /// </summary>
    private void Timer2400_Tick(object sender, EventArgs e)
    {
      // The timer fires only once per arm. Something else must enable it again for the next step;
      // this handler never does.
      this.Timer2400.Enabled = false;
      // The feedback controls are reset only after a correct answer (goed2 shown). After a wrong
      // answer the hint and factors stay on screen for the next try.
      if (this.goed2.Visible)
      {
        // Timer100_Tick showed raad2, raadx and KlikX together with goed2, so they are hidden with
        // it here. The Som digits emptied here can be filled again further down in this same tick
        // by the lbTel2 or lbTel4 chain.
        this.raad2.Visible = false;
        this.KlikX.Visible = false;
        this.goed2.Visible = false;
        this.raadx.Visible = false;
        this.Som1.Text = "";
        this.Som2.Text = "";
      }
      // All counter checks are exact, case-sensitive text comparisons. "03" or " 3" would match no
      // step. Only odd values are tested here, so an even lbTel1 value leaves the marker where it
      // was.
      if (Operators.CompareString(this.lbTel1.Text, "3", false) == 0)
      {
        // vraagteken is the marker for the next square to answer. Its coordinates sit on the
        // grid's pixel columns and rows (48, 91, 134, 177, 220, 268, 311, 354, 397, 439), so a new
        // position must use one of these values to land on a cell.
        this.vraagteken.Location = new Point(91, 439);
        // The cell a marker position refers to is lb(100 + 10 × (row − 1) + column), where column
        // is the place of x and row the place of y in the coordinate list. Here (91, 439) is
        // column 2, row 10, which gives lb192, one of the four cells that step 9 empties.
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel1.Text, "5", false) == 0)
      {
        // Inside a group, positions come in mirror pairs made by swapping x and y. Step 5 at (177,
        // 220) is lb144, row 5 × column 4, and step 7 at (220, 177) is lb135, row 4 × column 5;
        // both give 20.
        this.vraagteken.Location = new Point(177, 220);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel1.Text, "7", false) == 0)
      {
        this.vraagteken.Location = new Point(220, 177);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel1.Text, "9", false) == 0)
      {
        // Every eighth step (9, 17, 25, ...) starts a new group. The four Panel1b panels are
        // hidden and the four cells filled in the last group are emptied before the next group
        // begins.
        this.vraagteken.Location = new Point(439, 177);
        this.vraagteken.Visible = true;
        this.Panel1b1.Visible = false;
        this.Panel1b2.Visible = false;
        this.Panel1b3.Visible = false;
        this.Panel1b4.Visible = false;
        // These are the cells of steps 1 to 7: (439, 91) set by Timer100_Tick, then steps 3, 5 and
        // 7. As rows × columns they are 2 × 10, 10 × 2, 5 × 4 and 4 × 5, all equal to 20.
        this.lb120.Text = "";
        this.lb192.Text = "";
        this.lb144.Text = "";
        this.lb135.Text = "";
      }
      else if (Operators.CompareString(this.lbTel1.Text, "11", false) == 0)
      {
        // (177, 439) mirrors step 9's (439, 177), the same pattern as steps 1 and 3.
        this.vraagteken.Location = new Point(177, 439);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel1.Text, "13", false) == 0)
      {
        // (354, 220) is column 8, row 5, cell lb148: 5 × 8 = 40, the product of this group.
        this.vraagteken.Location = new Point(354, 220);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel1.Text, "15", false) == 0)
      {
        this.vraagteken.Location = new Point(220, 354);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel1.Text, "17", false) == 0)
      {
        this.vraagteken.Location = new Point(439, 48);
        this.vraagteken.Visible = true;
        this.Panel1b1.Visible = false;
        this.Panel1b2.Visible = false;
        this.Panel1b3.Visible = false;
        this.Panel1b4.Visible = false;
        // The cells of steps 9 to 15 are 4 × 10, 10 × 4, 5 × 8 and 8 × 5, each 40.
        this.lb140.Text = "";
        this.lb194.Text = "";
        this.lb148.Text = "";
        this.lb175.Text = "";
      }
      else if (Operators.CompareString(this.lbTel1.Text, "19", false) == 0)
      {
        this.vraagteken.Location = new Point(48, 439);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel1.Text, "21", false) == 0)
      {
        // (91, 220) is column 2, row 5, cell lb142: 5 × 2 = 10, the product shared by steps 17 to
        // 23.
        this.vraagteken.Location = new Point(91, 220);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel1.Text, "23", false) == 0)
      {
        this.vraagteken.Location = new Point(220, 91);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel1.Text, "25", false) == 0)
      {
        this.vraagteken.Location = new Point(439, 134);
        this.vraagteken.Visible = true;
        this.Panel1b1.Visible = false;
        this.Panel1b2.Visible = false;
        this.Panel1b3.Visible = false;
        this.Panel1b4.Visible = false;
        // Steps 17 to 23 used 1 × 10, 10 × 1, 5 × 2 and 2 × 5, each 10.
        this.lb110.Text = "";
        this.lb191.Text = "";
        this.lb142.Text = "";
        this.lb115.Text = "";
      }
      else if (Operators.CompareString(this.lbTel1.Text, "27", false) == 0)
      {
        this.vraagteken.Location = new Point(134, 439);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel1.Text, "29", false) == 0)
      {
        // (268, 220) is column 6, row 5, cell lb146: 5 × 6 = 30.
        this.vraagteken.Location = new Point(268, 220);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel1.Text, "31", false) == 0)
      {
        this.vraagteken.Location = new Point(220, 268);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel1.Text, "33", false) == 0)
      {
        this.vraagteken.Location = new Point(268, 91);
        this.vraagteken.Visible = true;
        this.Panel1b1.Visible = false;
        this.Panel1b2.Visible = false;
        this.Panel1b3.Visible = false;
        this.Panel1b4.Visible = false;
        // The group of steps 25 to 31 has rows × columns 3 × 10, 10 × 3, 5 × 6 and 6 × 5, each 30.
        this.lb130.Text = "";
        this.lb193.Text = "";
        this.lb146.Text = "";
        this.lb155.Text = "";
      }
      else if (Operators.CompareString(this.lbTel1.Text, "35", false) == 0)
      {
        this.vraagteken.Location = new Point(91, 268);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel1.Text, "37", false) == 0)
      {
        // (177, 134) is column 4, row 3, cell lb124: 3 × 4 = 12.
        this.vraagteken.Location = new Point(177, 134);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel1.Text, "39", false) == 0)
      {
        this.vraagteken.Location = new Point(134, 177);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel1.Text, "41", false) == 0)
      {
        this.vraagteken.Location = new Point(177, 268);
        this.vraagteken.Visible = true;
        this.Panel1b1.Visible = false;
        this.Panel1b2.Visible = false;
        this.Panel1b3.Visible = false;
        this.Panel1b4.Visible = false;
        // Steps 33 to 39 used 2 × 6, 6 × 2, 3 × 4 and 4 × 3, each 12.
        this.lb116.Text = "";
        this.lb152.Text = "";
        this.lb124.Text = "";
        this.lb133.Text = "";
      }
      else if (Operators.CompareString(this.lbTel1.Text, "43", false) == 0)
      {
        this.vraagteken.Location = new Point(268, 177);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel1.Text, "45", false) == 0)
      {
        this.vraagteken.Location = new Point(134, 354);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel1.Text, "47", false) == 0)
      {
        this.vraagteken.Location = new Point(354, 134);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel1.Text, "49", false) == 0)
      {
        this.vraagteken.Location = new Point(397, 91);
        this.vraagteken.Visible = true;
        this.Panel1b1.Visible = false;
        this.Panel1b2.Visible = false;
        this.Panel1b3.Visible = false;
        this.Panel1b4.Visible = false;
        // The cells of steps 41 to 47 are 6 × 4, 4 × 6, 8 × 3 and 3 × 8, each 24.
        this.lb154.Text = "";
        this.lb136.Text = "";
        this.lb173.Text = "";
        this.lb128.Text = "";
      }
      else if (Operators.CompareString(this.lbTel1.Text, "51", false) == 0)
      {
        this.vraagteken.Location = new Point(91, 397);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel1.Text, "53", false) == 0)
      {
        this.vraagteken.Location = new Point(268, 134);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel1.Text, "55", false) == 0)
      {
        this.vraagteken.Location = new Point(134, 268);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel1.Text, "57", false) == 0)
      {
        this.vraagteken.Location = new Point(177, 397);
        this.vraagteken.Visible = true;
        this.Panel1b1.Visible = false;
        this.Panel1b2.Visible = false;
        this.Panel1b3.Visible = false;
        this.Panel1b4.Visible = false;
        // Steps 49 to 55 used 2 × 9, 9 × 2, 3 × 6 and 6 × 3, each 18.
        this.lb119.Text = "";
        this.lb182.Text = "";
        this.lb126.Text = "";
        this.lb153.Text = "";
      }
      else if (Operators.CompareString(this.lbTel1.Text, "59", false) == 0)
      {
        this.vraagteken.Location = new Point(397, 177);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel1.Text, "61", false) == 0)
      {
        this.vraagteken.Location = new Point(268, 268);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel1.Text, "63", false) == 0)
      {
        this.vraagteken.Location = new Point(354, 91);
        this.vraagteken.Visible = true;
        // From step 57 on, a group has three steps: a mirror pair plus one cell on the diagonal,
        // which has no mirror. Steps 57 to 61 used 9 × 4, 4 × 9 and 6 × 6, each 36.
        this.Panel1b1.Visible = false;
        this.Panel1b2.Visible = false;
        this.Panel1b3.Visible = false;
        this.Panel1b4.Visible = false;
        this.lb184.Text = "";
        // This group empties three cells, not four, and leaves the fourth one as it is.
        this.lb139.Text = "";
        this.lb156.Text = "";
      }
      else if (Operators.CompareString(this.lbTel1.Text, "65", false) == 0)
      {
        this.vraagteken.Location = new Point(91, 354);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel1.Text, "67", false) == 0)
      {
        // (177, 177) lies on the diagonal, column 4 and row 4, cell lb134: 4 × 4 = 16.
        this.vraagteken.Location = new Point(177, 177);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel1.Text, "69", false) == 0)
      {
        this.vraagteken.Location = new Point(397, 48);
        this.vraagteken.Visible = true;
        this.Panel1b1.Visible = false;
        this.Panel1b2.Visible = false;
        this.Panel1b3.Visible = false;
        this.Panel1b4.Visible = false;
        // Steps 63 to 67 used 2 × 8, 8 × 2 and 4 × 4, each 16, so three cells are emptied.
        this.lb118.Text = "";
        this.lb172.Text = "";
        this.lb134.Text = "";
      }
      else if (Operators.CompareString(this.lbTel1.Text, "71", false) == 0)
      {
        this.vraagteken.Location = new Point(48, 397);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel1.Text, "73", false) == 0)
      {
        this.vraagteken.Location = new Point(134, 134);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel1.Text, "75", false) == 0)
      {
        this.vraagteken.Location = new Point(177, 48);
        this.vraagteken.Visible = true;
        this.Panel1b1.Visible = false;
        this.Panel1b2.Visible = false;
        this.Panel1b3.Visible = false;
        this.Panel1b4.Visible = false;
        // The cells of steps 69 to 73 are 1 × 9, 9 × 1 and 3 × 3, each 9.
        this.lb109.Text = "";
        this.lb181.Text = "";
        this.lb123.Text = "";
      }
      else if (Operators.CompareString(this.lbTel1.Text, "77", false) == 0)
      {
        this.vraagteken.Location = new Point(48, 177);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel1.Text, "79", false) == 0)
      {
        // Step 79 is the last marker of track 1. No later branch of this chain empties its group,
        // (177, 48), (48, 177) and (91, 91), which gives 2 × 2 = 4 each. The end checks below look
        // for the value 81.
        this.vraagteken.Location = new Point(91, 91);
        this.vraagteken.Visible = true;
      }
      // This chain runs after the lbTel1 chain and is not an else-branch of it. If both counters
      // match on the same tick, the position set here wins.
      if (Operators.CompareString(this.lbTel3.Text, "3", false) == 0)
      {
        // Steps 1 to 19 walk down the diagonal. Step n uses the ((n + 1) / 2)-th coordinate for
        // both x and y, so step 9 takes the fifth value, 220. Timer100_Tick places step 1 at (48,
        // 48).
        this.vraagteken.Location = new Point(91, 91);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel3.Text, "5", false) == 0)
      {
        this.vraagteken.Location = new Point(134, 134);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel3.Text, "7", false) == 0)
      {
        this.vraagteken.Location = new Point(177, 177);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel3.Text, "9", false) == 0)
      {
        this.vraagteken.Location = new Point(220, 220);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel3.Text, "11", false) == 0)
      {
        this.vraagteken.Location = new Point(268, 268);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel3.Text, "13", false) == 0)
      {
        this.vraagteken.Location = new Point(311, 311);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel3.Text, "15", false) == 0)
      {
        this.vraagteken.Location = new Point(354, 354);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel3.Text, "17", false) == 0)
      {
        this.vraagteken.Location = new Point(397, 397);
        this.vraagteken.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel3.Text, "19", false) == 0)
      {
        // Step 19 is the last square on the diagonal (439, 439). The two-digit factor panel
        // Panel1a1 is swapped for Panel1a2, which shows the three-digit Hon value.
        this.vraagteken.Location = new Point(439, 439);
        this.vraagteken.Visible = true;
        // Row 10 × column 10 = 100 is the only three-digit product on the grid, and this is the
        // one step of track 3 that uses Panel1a2.
        this.Som1.Text = "";
        this.Som2.Text = "";
        this.Panel1a1.Visible = false;
        this.Panel1a2.Visible = true;
      }
      else if (Operators.CompareString(this.lbTel3.Text, "21", false) == 0)
      {
        // Step 21 swaps the panels back and clears the hundred digits. It also empties the ten
        // diagonal cells lb101 through lb200, whose numbers rise by 11.
        this.vraagteken.Location = new Point(311, 91);
        // (311, 91) is column 7, row 2, cell lb117, which step 23 empties.
        this.vraagteken.Visible = true;
        this.Som1.Text = "";
        this.Som2.Text = "";
        this.Hon1.Text = "";
        this.Hon2.Text = "";
        this.Hon3.Text = "";
        this.Panel1a1.Visible = true;
        this.Panel1a2.Visible = false;
        this.lb101.Text = "";
        this.lb112.Text = "";
        this.lb123.Text = "";
        this.lb134.Text = "";
        this.lb145.Text = "";
        this.lb156.Text = "";
        this.lb167.Text = "";
        this.lb178.Text = "";
        this.lb189.Text = "";
        this.lb200.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "23", false) == 0)
      {
        // From step 23 on, each step empties only the single cell answered in the step before.
        this.vraagteken.Location = new Point(91, 311);
        this.vraagteken.Visible = true;
        this.lb117.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "25", false) == 0)
      {
        this.vraagteken.Location = new Point(311, 134);
        this.vraagteken.Visible = true;
        // Step 23's marker (91, 311) is column 2, row 7, so the cell emptied here is lb162.
        this.lb162.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "27", false) == 0)
      {
        // (311, 177) is column 7, row 4, cell lb137, which step 29 empties. Step 25 before it was
        // lb127, emptied at step 27.
        this.vraagteken.Location = new Point(311, 177);
        this.vraagteken.Visible = true;
        this.lb127.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "29", false) == 0)
      {
        this.vraagteken.Location = new Point(177, 311);
        this.vraagteken.Visible = true;
        this.lb137.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "31", false) == 0)
      {
        this.vraagteken.Location = new Point(134, 311);
        this.vraagteken.Visible = true;
        this.lb164.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "33", false) == 0)
      {
        this.vraagteken.Location = new Point(397, 134);
        this.vraagteken.Visible = true;
        this.lb163.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "35", false) == 0)
      {
        this.vraagteken.Location = new Point(134, 397);
        this.vraagteken.Visible = true;
        this.lb129.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "37", false) == 0)
      {
        this.vraagteken.Location = new Point(220, 134);
        this.vraagteken.Visible = true;
        this.lb183.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "39", false) == 0)
      {
        this.vraagteken.Location = new Point(134, 220);
        this.vraagteken.Visible = true;
        this.lb125.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "41", false) == 0)
      {
        this.vraagteken.Location = new Point(354, 177);
        this.vraagteken.Visible = true;
        this.lb143.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "43", false) == 0)
      {
        this.vraagteken.Location = new Point(177, 354);
        this.vraagteken.Visible = true;
        this.lb138.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "45", false) == 0)
      {
        this.vraagteken.Location = new Point(268, 354);
        this.vraagteken.Visible = true;
        this.lb174.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "47", false) == 0)
      {
        this.vraagteken.Location = new Point(354, 268);
        this.vraagteken.Visible = true;
        this.lb176.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "49", false) == 0)
      {
        this.vraagteken.Location = new Point(354, 311);
        this.vraagteken.Visible = true;
        this.lb158.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "51", false) == 0)
      {
        this.vraagteken.Location = new Point(311, 354);
        this.vraagteken.Visible = true;
        this.lb168.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "53", false) == 0)
      {
        this.vraagteken.Location = new Point(354, 397);
        this.vraagteken.Visible = true;
        this.lb177.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "55", false) == 0)
      {
        this.vraagteken.Location = new Point(397, 354);
        this.vraagteken.Visible = true;
        this.lb188.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "57", false) == 0)
      {
        this.vraagteken.Location = new Point(220, 311);
        this.vraagteken.Visible = true;
        this.lb179.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "59", false) == 0)
      {
        this.vraagteken.Location = new Point(268, 397);
        this.vraagteken.Visible = true;
        this.lb165.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "61", false) == 0)
      {
        // (311, 220) is column 7, row 5, cell lb147, emptied by step 63.
        this.vraagteken.Location = new Point(311, 220);
        this.vraagteken.Visible = true;
        this.lb186.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "63", false) == 0)
      {
        this.vraagteken.Location = new Point(220, 397);
        this.vraagteken.Visible = true;
        this.lb147.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "65", false) == 0)
      {
        this.vraagteken.Location = new Point(397, 220);
        this.vraagteken.Visible = true;
        this.lb185.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "67", false) == 0)
      {
        this.vraagteken.Location = new Point(268, 311);
        this.vraagteken.Visible = true;
        this.lb149.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "69", false) == 0)
      {
        this.vraagteken.Location = new Point(311, 268);
        this.vraagteken.Visible = true;
        this.lb166.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "71", false) == 0)
      {
        this.vraagteken.Location = new Point(177, 397);
        this.vraagteken.Visible = true;
        this.lb157.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "73", false) == 0)
      {
        this.vraagteken.Location = new Point(397, 268);
        this.vraagteken.Visible = true;
        // Step 71's marker (177, 397) is column 4, row 9, which gives lb184. Track 1 empties the
        // same cell at its step 63, since both tracks write to the lb101 to lb200 cells of
        // Panel1b.
        this.lb184.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "75", false) == 0)
      {
        this.vraagteken.Location = new Point(311, 397);
        this.vraagteken.Visible = true;
        this.lb159.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "77", false) == 0)
      {
        this.vraagteken.Location = new Point(397, 311);
        this.vraagteken.Visible = true;
        this.lb187.Text = "";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "79", false) == 0)
      {
        this.vraagteken.Location = new Point(397, 177);
        this.vraagteken.Visible = true;
        // Step 77's cell (397, 311), lb169, is emptied here, while step 79's own cell at (397,
        // 177) stays filled.
        this.lb169.Text = "";
      }
      // The lbTel2 and lbTel4 tracks advance only while zon is visible. zon is hidden further down
      // in this same tick, so each tick moves these counters by at most one step.
      if (Operators.CompareString(this.lbTel2.Text, "1", false) == 0 & this.zon.Visible)
      {
        // The factor shown belongs to the step just entered. Steps 1 to 4 show 20, with step 1 set
        // by Timer100_Tick; steps 5 to 8 show 40, and so on, one value per group.
        this.lbTel2.Text = "2";
        // Som1 and Som2 hold the two digits of the factor shown to the pupil. For example, "2" and
        // "0" show 20, and "1" and "8" show 18. An empty Som1 makes it a one-digit factor, so ""
        // and "9" show 9.
        this.Som1.Text = "2";
        this.Som2.Text = "0";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "2", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "3";
        this.Som1.Text = "2";
        this.Som2.Text = "0";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "3", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "4";
        this.Som1.Text = "2";
        this.Som2.Text = "0";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "4", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "5";
        this.Som1.Text = "4";
        this.Som2.Text = "0";
        // In this track the new group starts on step 5, 9, 13, and so on, one step later than in
        // lbTel1. The four cells of the finished group are emptied together with the four Panel1b
        // panels.
        this.lb20.Text = "";
        // These Panel1a cells match track 1's lb120, lb192, lb144 and lb135 minus 100. They are
        // rows × columns 2 × 10, 10 × 2, 5 × 4 and 4 × 5, all 20, the value shown in steps 1 to 4.
        this.lb92.Text = "";
        this.lb44.Text = "";
        this.lb35.Text = "";
        this.Panel1b1.Visible = false;
        this.Panel1b2.Visible = false;
        this.Panel1b3.Visible = false;
        this.Panel1b4.Visible = false;
      }
      else if (Operators.CompareString(this.lbTel2.Text, "5", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "6";
        this.Som1.Text = "4";
        this.Som2.Text = "0";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "6", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "7";
        this.Som1.Text = "4";
        this.Som2.Text = "0";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "7", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "8";
        this.Som1.Text = "4";
        this.Som2.Text = "0";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "8", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "9";
        this.Som1.Text = "1";
        this.Som2.Text = "0";
        // Steps 5 to 8 showed 40, and these cells are 4 × 10, 10 × 4, 5 × 8 and 8 × 5.
        this.lb40.Text = "";
        this.lb94.Text = "";
        this.lb48.Text = "";
        this.lb75.Text = "";
        this.Panel1b1.Visible = false;
        this.Panel1b2.Visible = false;
        this.Panel1b3.Visible = false;
        this.Panel1b4.Visible = false;
      }
      else if (Operators.CompareString(this.lbTel2.Text, "9", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "10";
        this.Som1.Text = "1";
        this.Som2.Text = "0";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "10", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "11";
        this.Som1.Text = "1";
        this.Som2.Text = "0";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "11", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "12";
        this.Som1.Text = "1";
        this.Som2.Text = "0";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "12", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "13";
        this.Som1.Text = "3";
        this.Som2.Text = "0";
        // The 10 of steps 9 to 12: 1 × 10, 10 × 1, 5 × 2 and 2 × 5.
        this.lb10.Text = "";
        this.lb91.Text = "";
        this.lb42.Text = "";
        this.lb15.Text = "";
        this.Panel1b1.Visible = false;
        this.Panel1b2.Visible = false;
        this.Panel1b3.Visible = false;
        this.Panel1b4.Visible = false;
      }
      else if (Operators.CompareString(this.lbTel2.Text, "13", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "14";
        this.Som1.Text = "3";
        this.Som2.Text = "0";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "14", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "15";
        this.Som1.Text = "3";
        this.Som2.Text = "0";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "15", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "16";
        this.Som1.Text = "3";
        this.Som2.Text = "0";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "16", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "17";
        this.Som1.Text = "1";
        this.Som2.Text = "2";
        // The 30 of steps 13 to 16: 3 × 10, 10 × 3, 5 × 6 and 6 × 5.
        this.lb30.Text = "";
        this.lb93.Text = "";
        this.lb46.Text = "";
        this.lb55.Text = "";
        this.Panel1b1.Visible = false;
        this.Panel1b2.Visible = false;
        this.Panel1b3.Visible = false;
        this.Panel1b4.Visible = false;
      }
      else if (Operators.CompareString(this.lbTel2.Text, "17", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "18";
        this.Som1.Text = "1";
        this.Som2.Text = "2";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "18", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "19";
        this.Som1.Text = "1";
        this.Som2.Text = "2";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "19", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "20";
        this.Som1.Text = "1";
        this.Som2.Text = "2";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "20", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "21";
        this.Som1.Text = "2";
        this.Som2.Text = "4";
        // The 12 of steps 17 to 20: 2 × 6, 6 × 2, 3 × 4 and 4 × 3.
        this.lb16.Text = "";
        this.lb52.Text = "";
        this.lb24.Text = "";
        this.lb33.Text = "";
        this.Panel1b1.Visible = false;
        this.Panel1b2.Visible = false;
        this.Panel1b3.Visible = false;
        this.Panel1b4.Visible = false;
      }
      else if (Operators.CompareString(this.lbTel2.Text, "21", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "22";
        this.Som1.Text = "2";
        this.Som2.Text = "4";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "22", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "23";
        this.Som1.Text = "2";
        this.Som2.Text = "4";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "23", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "24";
        this.Som1.Text = "2";
        this.Som2.Text = "4";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "24", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "25";
        this.Som1.Text = "1";
        this.Som2.Text = "8";
        // The 24 of steps 21 to 24: lb54 is 6 × 4, lb36 is 4 × 6, lb73 is 8 × 3 and lb28 is 3 × 8.
        this.lb54.Text = "";
        this.lb36.Text = "";
        this.lb73.Text = "";
        this.lb28.Text = "";
        this.Panel1b1.Visible = false;
        this.Panel1b2.Visible = false;
        this.Panel1b3.Visible = false;
        this.Panel1b4.Visible = false;
      }
      else if (Operators.CompareString(this.lbTel2.Text, "25", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "26";
        this.Som1.Text = "1";
        this.Som2.Text = "8";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "26", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "27";
        this.Som1.Text = "1";
        this.Som2.Text = "8";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "27", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "28";
        this.Som1.Text = "1";
        this.Som2.Text = "8";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "28", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "29";
        this.Som1.Text = "3";
        this.Som2.Text = "6";
        // The 18 of steps 25 to 28: 2 × 9, 9 × 2, 3 × 6 and 6 × 3.
        this.lb19.Text = "";
        this.lb82.Text = "";
        this.lb26.Text = "";
        this.lb53.Text = "";
        this.Panel1b1.Visible = false;
        this.Panel1b2.Visible = false;
        this.Panel1b3.Visible = false;
        this.Panel1b4.Visible = false;
      }
      else if (Operators.CompareString(this.lbTel2.Text, "29", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "30";
        this.Som1.Text = "3";
        this.Som2.Text = "6";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "30", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "31";
        this.Som1.Text = "3";
        this.Som2.Text = "6";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "31", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "32";
        this.Som1.Text = "1";
        this.Som2.Text = "6";
        // Only three cells are emptied here, and the next group also uses three.
        this.lb84.Text = "";
        // lb84, lb39 and lb56 are 9 × 4, 4 × 9 and 6 × 6, each 36. The square 6 × 6 has no mirror,
        // which leaves three cells.
        this.lb39.Text = "";
        this.lb56.Text = "";
        this.Panel1b1.Visible = false;
        this.Panel1b2.Visible = false;
        this.Panel1b3.Visible = false;
        this.Panel1b4.Visible = false;
      }
      else if (Operators.CompareString(this.lbTel2.Text, "32", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "33";
        this.Som1.Text = "1";
        this.Som2.Text = "6";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "33", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "34";
        this.Som1.Text = "1";
        this.Som2.Text = "6";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "34", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "35";
        // The cells emptied belong to the 16 shown in steps 32 to 34: 2 × 8, 8 × 2 and 4 × 4.
        this.Som1.Text = "";
        this.Som2.Text = "9";
        this.lb18.Text = "";
        this.lb72.Text = "";
        this.lb34.Text = "";
        this.Panel1b1.Visible = false;
        this.Panel1b2.Visible = false;
        this.Panel1b3.Visible = false;
        this.Panel1b4.Visible = false;
      }
      else if (Operators.CompareString(this.lbTel2.Text, "35", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "36";
        this.Som1.Text = "";
        this.Som2.Text = "9";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "36", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "37";
        this.Som1.Text = "";
        this.Som2.Text = "9";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "37", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "38";
        this.Som1.Text = "";
        this.Som2.Text = "4";
        // The 9 of steps 35 to 37: 1 × 9, 9 × 1 and 3 × 3.
        this.lb9.Text = "";
        this.lb81.Text = "";
        this.lb23.Text = "";
        this.Panel1b1.Visible = false;
        this.Panel1b2.Visible = false;
        this.Panel1b3.Visible = false;
        this.Panel1b4.Visible = false;
      }
      else if (Operators.CompareString(this.lbTel2.Text, "38", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "39";
        this.Som1.Text = "";
        this.Som2.Text = "4";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "39", false) == 0 & this.zon.Visible)
      {
        this.lbTel2.Text = "40";
        this.Som1.Text = "";
        this.Som2.Text = "4";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "40", false) == 0 & this.zon.Visible)
        this.lbTel2.Text = "41";
      // This chain is separate from the lbTel2 one, so both counters could move in the same tick.
      // Step 1 shows 1, set by Timer100_Tick, and steps 2 to 9 show 25, 81, 4, 64, 16, 100, 49 and
      // 9, all squares. Steps 10 to 12 show 36, and from step 13 each product shows for two steps.
      // In lbTel2, the move from 40 to 41 changes only the counter and leaves the cells of 4
      // filled.
      if (Operators.CompareString(this.lbTel4.Text, "1", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "2";
        this.Som1.Text = "2";
        this.Som2.Text = "5";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "2", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "3";
        this.Som1.Text = "8";
        this.Som2.Text = "1";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "3", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "4";
        this.Som1.Text = "";
        this.Som2.Text = "4";
        // raady shows a hint on steps that ask for a square. Nothing in this handler hides it
        // again.
        this.raady.Visible = true;
        this.raady.Text = "De twee factoren moeten gelijk zijn.";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "4", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "5";
        this.Som1.Text = "6";
        this.Som2.Text = "4";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "5", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "6";
        this.Som1.Text = "1";
        this.Som2.Text = "6";
        // These five cells are the diagonal squares of steps 1 to 5: lb1 is 1 × 1, lb45 is 5 × 5,
        // lb89 is 9 × 9, lb12 is 2 × 2 and lb78 is 8 × 8.
        this.lb1.Text = "";
        this.lb45.Text = "";
        this.lb89.Text = "";
        this.lb12.Text = "";
        this.lb78.Text = "";
        this.raady.Visible = true;
        this.raady.Text = "De twee factoren moeten gelijk zijn.";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "6", false) == 0 & this.zon.Visible)
      {
        // Step 7 shows 100 with the three Hon digits in Panel1a2. Step 8 switches back to the
        // two-digit panel.
        this.lbTel4.Text = "7";
        // 10 × 10 = 100 is the one product with three digits, at cell lb100, so only this step of
        // track 4 uses Panel1a2.
        this.Som1.Text = "";
        this.Som2.Text = "";
        this.Panel1a1.Visible = false;
        this.Panel1a2.Visible = true;
        this.Hon1.Text = "1";
        this.Hon2.Text = "0";
        this.Hon3.Text = "0";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "7", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "8";
        this.Hon1.Text = "";
        this.Hon2.Text = "";
        this.Hon3.Text = "";
        this.Panel1a1.Visible = true;
        this.Panel1a2.Visible = false;
        this.Som1.Text = "4";
        this.Som2.Text = "9";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "8", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "9";
        this.Som1.Text = "";
        this.Som2.Text = "9";
        this.raady.Visible = true;
        this.raady.Text = "De twee factoren moeten gelijk zijn.";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "9", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "10";
        // 36 is shown for steps 10, 11 and 12, one step for each of its three cells: 6 × 6, 4 × 9
        // and 9 × 4.
        this.Som1.Text = "3";
        this.Som2.Text = "6";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "10", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "11";
        this.Som1.Text = "3";
        this.Som2.Text = "6";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "11", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "12";
        this.Som1.Text = "3";
        this.Som2.Text = "6";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "12", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "13";
        this.Som1.Text = "1";
        this.Som2.Text = "4";
        // Each new product here empties the cells filled for the product before it. For example,
        // step 12 clears seven cells, and the later steps clear two each.
        this.lb34.Text = "";
        // The seven cells are 4 × 4, 10 × 10, 7 × 7 and 3 × 3 plus the three cells of 36, that is,
        // every square from steps 6 to 12.
        this.lb100.Text = "";
        this.lb67.Text = "";
        this.lb23.Text = "";
        this.lb56.Text = "";
        this.lb39.Text = "";
        this.lb84.Text = "";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "13", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "14";
        this.Som1.Text = "1";
        this.Som2.Text = "4";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "14", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "15";
        this.Som1.Text = "2";
        this.Som2.Text = "1";
        // lb17 and lb62 are 2 × 7 and 7 × 2, the 14 of steps 13 and 14.
        this.lb17.Text = "";
        this.lb62.Text = "";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "15", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "16";
        this.Som1.Text = "2";
        this.Som2.Text = "1";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "16", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "17";
        this.Som1.Text = "2";
        this.Som2.Text = "8";
        // The 21 of steps 15 and 16: lb27 is 3 × 7 and lb63 is 7 × 3.
        this.lb27.Text = "";
        this.lb63.Text = "";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "17", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "18";
        this.Som1.Text = "2";
        this.Som2.Text = "8";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "18", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "19";
        this.Som1.Text = "2";
        this.Som2.Text = "7";
        // The 28 of steps 17 and 18: lb37 is 4 × 7 and lb64 is 7 × 4.
        this.lb37.Text = "";
        this.lb64.Text = "";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "19", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "20";
        this.Som1.Text = "2";
        this.Som2.Text = "7";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "20", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "21";
        this.Som1.Text = "1";
        this.Som2.Text = "5";
        // The 27 of steps 19 and 20: lb29 is 3 × 9 and lb83 is 9 × 3.
        this.lb29.Text = "";
        this.lb83.Text = "";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "21", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "22";
        this.Som1.Text = "1";
        this.Som2.Text = "5";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "22", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "23";
        this.Som1.Text = "3";
        this.Som2.Text = "2";
        // The 15 of steps 21 and 22: lb25 is 3 × 5 and lb43 is 5 × 3.
        this.lb25.Text = "";
        this.lb43.Text = "";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "23", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "24";
        this.Som1.Text = "3";
        this.Som2.Text = "2";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "24", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "25";
        this.Som1.Text = "4";
        this.Som2.Text = "8";
        // The 32 of steps 23 and 24: lb38 is 4 × 8 and lb74 is 8 × 4.
        this.lb38.Text = "";
        this.lb74.Text = "";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "25", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "26";
        this.Som1.Text = "4";
        this.Som2.Text = "8";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "26", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "27";
        this.Som1.Text = "5";
        this.Som2.Text = "6";
        // The 48 of steps 25 and 26: lb58 is 6 × 8 and lb76 is 8 × 6.
        this.lb58.Text = "";
        this.lb76.Text = "";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "27", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "28";
        this.Som1.Text = "5";
        this.Som2.Text = "6";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "28", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "29";
        this.Som1.Text = "7";
        this.Som2.Text = "2";
        // The 56 of steps 27 and 28: lb68 is 7 × 8 and lb77 is 8 × 7.
        this.lb68.Text = "";
        this.lb77.Text = "";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "29", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "30";
        this.Som1.Text = "7";
        this.Som2.Text = "2";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "30", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "31";
        this.Som1.Text = "3";
        this.Som2.Text = "5";
        // The 72 of steps 29 and 30: lb79 is 8 × 9 and lb88 is 9 × 8.
        this.lb79.Text = "";
        this.lb88.Text = "";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "31", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "32";
        this.Som1.Text = "3";
        this.Som2.Text = "5";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "32", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "33";
        this.Som1.Text = "4";
        this.Som2.Text = "5";
        // The 35 of steps 31 and 32: lb47 is 5 × 7 and lb65 is 7 × 5.
        this.lb47.Text = "";
        this.lb65.Text = "";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "33", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "34";
        this.Som1.Text = "4";
        this.Som2.Text = "5";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "34", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "35";
        this.Som1.Text = "4";
        this.Som2.Text = "2";
        // The 45 of steps 33 and 34: lb49 is 5 × 9 and lb85 is 9 × 5.
        this.lb49.Text = "";
        this.lb85.Text = "";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "35", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "36";
        this.Som1.Text = "4";
        this.Som2.Text = "2";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "36", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "37";
        this.Som1.Text = "5";
        this.Som2.Text = "4";
        // The 42 of steps 35 and 36: lb57 is 6 × 7 and lb66 is 7 × 6.
        this.lb57.Text = "";
        this.lb66.Text = "";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "37", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "38";
        this.Som1.Text = "5";
        this.Som2.Text = "4";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "38", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "39";
        this.Som1.Text = "6";
        this.Som2.Text = "3";
        // The 54 of steps 37 and 38: lb59 is 6 × 9 and lb86 is 9 × 6.
        this.lb59.Text = "";
        this.lb86.Text = "";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "39", false) == 0 & this.zon.Visible)
      {
        this.lbTel4.Text = "40";
        this.Som1.Text = "6";
        this.Som2.Text = "3";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "40", false) == 0 & this.zon.Visible)
      {
        // At step 40 the factor display is emptied and the counter is set to the end marker 41.
        this.lbTel4.Text = "41";
        this.Som1.Text = "";
        this.Som2.Text = "";
        // lb69 and lb87 are 7 × 9 and 9 × 7, the 63 of steps 39 and 40.
        this.lb69.Text = "";
        this.lb87.Text = "";
      }
      // zon must be hidden only after both counting chains have run. If it were hidden earlier,
      // lbTel2 and lbTel4 would never advance.
      if (this.zon.Visible)
      {
        // Timer100_Tick showed raad1 and raadx together with zon, so they are hidden along with
        // it.
        this.zon.Visible = false;
        this.raadx.Visible = false;
        this.raad1.Visible = false;
      }
      // & binds tighter than |, so this is an OR of four groups. Each group says: this track is
      // finished, Totaal is 40, and op is 44 or more. Module_1.op appears to count attempts from a
      // base of 40, so op 44 means four or more errors.
      if (Operators.CompareString(this.lbTel1.Text, "81", false) == 0 & Module_1.Totaal == 40.0 & Module_1.op >= 44.0 | Operators.CompareString(this.lbTel2.Text, "41", false) == 0 & Module_1.Totaal == 40.0 & Module_1.op >= 44.0 | Operators.CompareString(this.lbTel3.Text, "81", false) == 0 & Module_1.Totaal == 40.0 & Module_1.op >= 44.0 | Operators.CompareString(this.lbTel4.Text, "41", false) == 0 & Module_1.Totaal == 40.0 & Module_1.op >= 44.0)
      {
        // A counter at its end value, together with Totaal exactly 40 and op 44 or more, gives
        // "-". Every other end state takes the "+" branch below, including a Totaal other than 40.
        // For example, Totaal 40 with op 45 gives "-", but Totaal 39 with op 45 gives "+".
        this.voldoende.Text = "-";
        // tempo and tijd are set to "0" before the result is stored below, so the stored time is
        // always 0. If they were set afterwards, the stored values would be whatever was showing
        // before.
        this.tempo.Text = "0";
        this.tijd.Text = "0";
        // Once shown, the evaluation panel stays up until the next reset in Timer100_Tick hides
        // it. Timer100_Tick also keeps it at (10, 30).
        this.evaluatiepanel.Visible = true;
        // Assigning URL to the Windows Media Player control loads that file. It then plays when
        // the player's autoStart setting is on, which is the control's default. The path is
        // absolute, so the sound needs the file at exactly that place.
        this.audio.URL = "C:\\Cyrono-cd\\Geluiden\\Media\\logoff.wav";
      }
      else if (Operators.CompareString(this.lbTel1.Text, "81", false) == 0 | Operators.CompareString(this.lbTel2.Text, "41", false) == 0 | Operators.CompareString(this.lbTel3.Text, "81", false) == 0 | Operators.CompareString(this.lbTel4.Text, "41", false) == 0)
      {
        this.voldoende.Text = "+";
        this.tempo.Text = "0";
        this.tijd.Text = "0";
        this.evaluatiepanel.Visible = true;
        // The "+" branch plays a different sound file from the same absolute folder.
        this.audio.URL = "C:\\Cyrono-cd\\Geluiden\\Media\\Clap.wav";
      }
      // The result is stored only once per tick, for the first finished track in this order.
      // voldoende and tijd must already be set above, because their text is passed in here.
      // Conversions.ToInteger on tijd gets "0", so it cannot fail.
      if (Operators.CompareString(this.lbTel1.Text, "81", false) == 0)
        Module_1.resultaat_invoegen("1-PRODUCTENVELD-2 -- drie of vier gelijke producten vormen door op de juiste cijfers te klikken", this.tbFam.Text, this.tbNaam.Text, Module_1.Goed, Module_1.Fout, this.voldoende.Text, Conversions.ToInteger(this.tijd.Text), this.tempo.Text);
      else if (Operators.CompareString(this.lbTel2.Text, "41", false) == 0)
        Module_1.resultaat_invoegen("2-PRODUCTENVELD-2 -- op het honderdveld in de juiste vakje klikken voor het gegeven gelijke product", this.tbFam.Text, this.tbNaam.Text, Module_1.Goed, Module_1.Fout, this.voldoende.Text, Conversions.ToInteger(this.tijd.Text), this.tempo.Text);
      else if (Operators.CompareString(this.lbTel3.Text, "81", false) == 0)
        Module_1.resultaat_invoegen("3-PRODUCTENVELD-2 -- moeilijke producten vormen door op de juiste cijfers te klikken", this.tbFam.Text, this.tbNaam.Text, Module_1.Goed, Module_1.Fout, this.voldoende.Text, Conversions.ToInteger(this.tijd.Text), this.tempo.Text);
      else if (Operators.CompareString(this.lbTel4.Text, "41", false) == 0)
        Module_1.resultaat_invoegen("4-PRODUCTENVELD-2 -- op het honderdveld in het juiste vakje klikken voor het moeilijke product", this.tbFam.Text, this.tbNaam.Text, Module_1.Goed, Module_1.Fout, this.voldoende.Text, Conversions.ToInteger(this.tijd.Text), this.tempo.Text);
      // Grading uses op minus 40 as the error count. For example, op 40 means no errors, op 41 one
      // error, op 42 or 43 two or three errors (picFier), and op 44 or more too many (picSip). No
      // message is chosen when Totaal is not 40.
      if (Operators.CompareString(this.lbTel1.Text, "81", false) == 0 & Module_1.Totaal == 40.0 & Module_1.op == 40.0)
      {
        // This chain runs after the result has been stored, so it changes only the screen. The
        // first match wins. Tracks are checked in the order 1, 2, 3, 4, and within each track op
        // is checked as 40, 41, 42, 43 and then 44 or more.
        this.picBlij.Visible = true;
        // For example, on track 1 with Totaal 40 and op 40, picBlij shows with this text. With op
        // 42 the check falls through to the picFier branch instead.
        this.lbEv1.Text = "Alles   juist ! Bravo,";
        // On a pass, lbEv3 points the pupil to the next menu number. On too many errors it sends
        // them back to the same number.
        this.lbEv3.Text = "Kies nu in het menu  nummer 2.";
      }
      else if (Operators.CompareString(this.lbTel1.Text, "81", false) == 0 & Module_1.Totaal == 40.0 & Module_1.op == 41.0)
      {
        this.picBlij.Visible = true;
        this.lbEv1.Text = "Maar één fout ! Flink zo,";
        this.lbEv3.Text = "Kies nu in het menu  nummer 2.";
      }
      else if (Operators.CompareString(this.lbTel1.Text, "81", false) == 0 & Module_1.Totaal == 40.0 & Module_1.op == 42.0)
      {
        this.picFier.Visible = true;
        this.lbEv1.Text = "Twee fouten ! Toch goed gewerkt,";
        this.lbEv3.Text = "Kies nu in het menu  nummer 2.";
      }
      else if (Operators.CompareString(this.lbTel1.Text, "81", false) == 0 & Module_1.Totaal == 40.0 & Module_1.op == 43.0)
      {
        this.picFier.Visible = true;
        this.lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,";
        this.lbEv3.Text = "Kies nu in het menu  nummer 2.";
      }
      else if (Operators.CompareString(this.lbTel1.Text, "81", false) == 0 & Module_1.Totaal == 40.0 & Module_1.op >= 44.0)
      {
        // For track 1 this is exactly the condition that set voldoende to "-" above, so picSip and
        // "-" always appear together here.
        this.picSip.Visible = true;
        this.lbEv1.Text = "Te veel fouten ! Goed nadenken,";
        this.lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1.";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "41", false) == 0 & Module_1.Totaal == 40.0 & Module_1.op == 40.0)
      {
        this.picBlij.Visible = true;
        this.lbEv1.Text = "Alles   juist ! Bravo,";
        // A pass on track 2 points to menu number 3, one higher than the track, just as track 1
        // points to 2.
        this.lbEv3.Text = "Kies nu in het menu  nummer 3.";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "41", false) == 0 & Module_1.Totaal == 40.0 & Module_1.op == 41.0)
      {
        this.picBlij.Visible = true;
        this.lbEv1.Text = "Maar één fout ! Flink zo,";
        this.lbEv3.Text = "Kies nu in het menu  nummer 3.";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "41", false) == 0 & Module_1.Totaal == 40.0 & Module_1.op == 42.0)
      {
        this.picFier.Visible = true;
        this.lbEv1.Text = "Twee fouten ! Toch goed gewerkt,";
        this.lbEv3.Text = "Kies nu in het menu  nummer 3.";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "41", false) == 0 & Module_1.Totaal == 40.0 & Module_1.op == 43.0)
      {
        this.picFier.Visible = true;
        this.lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,";
        this.lbEv3.Text = "Kies nu in het menu  nummer 3.";
      }
      else if (Operators.CompareString(this.lbTel2.Text, "41", false) == 0 & Module_1.Totaal == 40.0 & Module_1.op >= 44.0)
      {
        this.picSip.Visible = true;
        this.lbEv1.Text = "Te veel fouten ! Goed nadenken,";
        // Too many errors on track 2 send the pupil back to menu number 2, the same track.
        this.lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2.";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "81", false) == 0 & Module_1.Totaal == 40.0 & Module_1.op == 40.0)
      {
        this.picBlij.Visible = true;
        this.lbEv1.Text = "Alles   juist ! Bravo,";
        this.lbEv3.Text = "Kies nu in het menu  nummer 4.";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "81", false) == 0 & Module_1.Totaal == 40.0 & Module_1.op == 41.0)
      {
        this.picBlij.Visible = true;
        this.lbEv1.Text = "Maar één fout ! Flink zo,";
        this.lbEv3.Text = "Kies nu in het menu  nummer 4.";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "81", false) == 0 & Module_1.Totaal == 40.0 & Module_1.op == 42.0)
      {
        this.picFier.Visible = true;
        this.lbEv1.Text = "Twee fouten ! Toch goed gewerkt,";
        this.lbEv3.Text = "Kies nu in het menu  nummer 4.";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "81", false) == 0 & Module_1.Totaal == 40.0 & Module_1.op == 43.0)
      {
        this.picFier.Visible = true;
        this.lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,";
        this.lbEv3.Text = "Kies nu in het menu  nummer 4.";
      }
      else if (Operators.CompareString(this.lbTel3.Text, "81", false) == 0 & Module_1.Totaal == 40.0 & Module_1.op >= 44.0)
      {
        this.picSip.Visible = true;
        this.lbEv1.Text = "Te veel fouten ! Goed nadenken,";
        this.lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3.";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "41", false) == 0 & Module_1.Totaal == 40.0 & Module_1.op == 40.0)
      {
        this.picBlij.Visible = true;
        this.lbEv1.Text = "Alles   juist ! Bravo,";
        // Track 4 is the last one, so a pass there ends the series instead of pointing to another
        // menu number.
        this.lbEv3.Text = "Je mag stoppen.";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "41", false) == 0 & Module_1.Totaal == 40.0 & Module_1.op == 41.0)
      {
        this.picBlij.Visible = true;
        this.lbEv1.Text = "Maar één fout ! Flink zo,";
        this.lbEv3.Text = "Je mag stoppen.";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "41", false) == 0 & Module_1.Totaal == 40.0 & Module_1.op == 42.0)
      {
        this.picFier.Visible = true;
        this.lbEv1.Text = "Twee fouten ! Toch goed gewerkt,";
        this.lbEv3.Text = "Je mag stoppen.";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "41", false) == 0 & Module_1.Totaal == 40.0 & Module_1.op == 43.0)
      {
        this.picFier.Visible = true;
        this.lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,";
        this.lbEv3.Text = "Je mag stoppen.";
      }
      else if (Operators.CompareString(this.lbTel4.Text, "41", false) == 0 & Module_1.Totaal == 40.0 & Module_1.op >= 44.0)
      {
        this.picSip.Visible = true;
        this.lbEv1.Text = "Te veel fouten ! Goed nadenken,";
        // Too many errors on the last track ask for number 4 again instead of ending the series.
        this.lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4.";
      }
    }
  }
}
