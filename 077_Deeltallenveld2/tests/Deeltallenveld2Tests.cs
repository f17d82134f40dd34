/*
 * Drives the division-field exercise form by clicking its controls and ticking its timers by hand,
 * then checks labels, panels, colours and a stored result row. Begin enters a name and closes the
 * name panel, and Start picks an exercise from the menu. Doe clicks one control and ticks the
 * timers the form waits on, and Toets and Speel build on Doe to enter digits from the on-screen
 * keypad. Most tests open a fresh form and close it at the end. The two stop tests instead pass
 * EndsOnClick the program path and a list of steps.
 */
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using Xunit;
using static Cyrono.Testing.FormTest;

namespace Deeltallenveld2.Tests
{
    public class Deeltallenveld2Tests
    {
        // The right digits of every step of exercise 1 (20 : 10 = 2, 20 : 2 = 10, ... then 40, 10, 30, 12, 24, 18,
        // 36, 16, 9 and 4) and of the start of exercise 3 (1, 4, 9, 16, 25, 36, 49, 64, 81, 100).
        private const string Reeks1 = "20202020404040401010101030303030121212122424242418181818363636161616999444";
        private const string Reeks3 = "149162536496481100";

        /// <summary>
        /// Both name boxes are filled because the name test shows that a first name alone is
        /// refused. The final Timer100 tick leaves exercise 1 showing its first question.
        /// </summary>
        private static Deeltallenveld_2.deeltallenveld_2 Begin()
        {
            var form = Open<Deeltallenveld_2.deeltallenveld_2>();
            form.tbNaam.Text = "Tim";
            form.tbFam.Text = "Peeters";
            Click(form.btSluit);
            Tick(form.Timer100);
            return form;
        }

        /// <summary>
        /// The Timer100 tick after the menu click lets the chosen exercise set up its first
        /// question, so its counter reads 1.
        /// </summary>
        private static void Start(Deeltallenveld_2.deeltallenveld_2 form, ToolStripMenuItem menu)
        {
            Click(menu);
            Tick(form.Timer100);
        }

        // A click, then the timers that the program waits for.
        private static void Doe(Deeltallenveld_2.deeltallenveld_2 form, Control control)
        {
            Click(control);
            Tick(form.Timer100);
            // Timer3000 is ticked only while it runs, which the tests see after a finished answer.
            // A wrong answer therefore goes through Doe without that pause, and the last Timer100
            // tick brings up the next question.
            if (form.Timer3000.Enabled) Tick(form.Timer3000);
            Tick(form.Timer100);
        }

        private static void Toets(Deeltallenveld_2.deeltallenveld_2 form, char cijfer)
        {
            // The keypad button is found by its text inside the Klik panel, with KlikX excluded so
            // that only the digit keys match. First throws if no button carries that digit.
            Doe(form, form.Klik.Controls.Cast<Control>().First(c => c != form.KlikX && c.Text == cijfer.ToString()));
        }

        // Plays a whole exercise 1 with this many wrong digits (9 at the first step) first.
        private static void Speel(Deeltallenveld_2.deeltallenveld_2 form, int fouten)
        {
            // A '9' is wrong at the first step, whose answer starts with 2, so each one adds a
            // mistake without moving on. Reeks1 then finishes the exercise.
            for (int i = 0; i < fouten; i++) Toets(form, '9');
            foreach (char cijfer in Reeks1) Toets(form, cijfer);
        }

        [Fact]
        public void NameEntryRefusesAnEmptyNameThenStartsExerciseOne()
        {
            var form = Open<Deeltallenveld_2.deeltallenveld_2>();
            form.tbNaam.Text = "Tim";
            Click(form.btSluit);
            Assert.True(form.Raad.Visible);
            Assert.True(form.naampanel.Visible);
            // btOK closes the refusal panel Raad so that the name can be entered again.
            Click(form.btOK);
            Assert.False(form.Raad.Visible);
            // This first name is also refused, even with a family name filled in.
            form.tbNaam.Text = "aap";
            form.tbFam.Text = "Peeters";
            Click(form.btSluit);
            Assert.True(form.Raad.Visible);
            Click(form.btOK);
            form.tbNaam.Text = "Tim";
            Click(form.btSluit);
            // Only after a valid name does the Timer100 tick start exercise 1: counter 1 and an
            // aqua question mark on lb120.
            Tick(form.Timer100);
            Assert.False(form.naampanel.Visible);
            Assert.Equal("1", form.lbTel1.Text);
            Assert.Equal("?", form.lb120.Text);
            Assert.Equal(Color.Aqua, form.lb120.BackColor);
            Assert.Contains("Tim", form.raad0.Text);
            Assert.Equal("Tim !", form.lbEv2.Text);
            Assert.Equal("0", form.lbGoed.Text);
            form.Close();
        }

        [Fact]
        public void EachMenuItemStartsItsExercise()
        {
            var form = Begin();
            // A wrong digit first, so the check that lbFout reads 0 shows that switching exercises
            // resets the mistakes.
            Toets(form, '5');
            Start(form, form.mn2);
            Assert.Equal(new[] { "0", "1", "0", "0" }, new[] { form.lbTel1.Text, form.lbTel2.Text, form.lbTel3.Text, form.lbTel4.Text });
            Assert.Equal("0", form.lbFout.Text);
            Assert.Equal("", form.lb120.Text);
            // Exercise 2 splits its dividend over Som1 and Som2, so their joined text is compared.
            Assert.Equal("20", form.Som1.Text + form.Som2.Text);
            Assert.Equal("Klikken op gelijke deeltallen", form.titel.Text);
            Start(form, form.mn3);
            Assert.Equal(new[] { "0", "0", "1", "0" }, new[] { form.lbTel1.Text, form.lbTel2.Text, form.lbTel3.Text, form.lbTel4.Text });
            Assert.Equal("?", form.lb101.Text);
            Assert.Equal("", form.Som1.Text + form.Som2.Text);
            Start(form, form.mn4);
            Assert.Equal(new[] { "0", "0", "0", "1" }, new[] { form.lbTel1.Text, form.lbTel2.Text, form.lbTel3.Text, form.lbTel4.Text });
            Assert.Equal("", form.lb101.Text);
            Assert.Equal("1", form.Som1.Text + form.Som2.Text);
            Start(form, form.mn1);
            Assert.Equal(new[] { "1", "0", "0", "0" }, new[] { form.lbTel1.Text, form.lbTel2.Text, form.lbTel3.Text, form.lbTel4.Text });
            Assert.Equal("?", form.lb120.Text);
            Assert.Equal("Gelijke deeltallen vormen", form.titel.Text);
            form.Close();
        }

        [Fact]
        public void WrongDigitCountsAMistakeRightDigitsFormTheDividend()
        {
            var form = Begin();
            // A wrong key shows fout1 and raad3 and raises the mistakes to 1, while the counter
            // stays on this question.
            Click(form.Klik5);
            Tick(form.Timer100);
            Assert.True(form.fout1.Visible);
            Assert.True(form.raad3.Visible);
            Assert.Equal("1", form.lbFout.Text);
            Assert.Equal("1", form.lbTel1.Text);
            // A right first digit goes into Som1 and shows raad1 until Timer1500 hides it again.
            Click(form.Klik2);
            Tick(form.Timer100);
            Assert.Equal("2", form.Som1.Text);
            Assert.True(form.raad1.Visible);
            Assert.False(form.fout1.Visible);
            Tick(form.Timer1500);
            Tick(form.Timer100);
            Assert.False(form.raad1.Visible);
            Assert.True(form.raad0.Visible);
            // The second digit completes 20 on lb120, and raadx then shows the division that place
            // stands for.
            Click(form.Klik0);
            Tick(form.Timer100);
            Assert.Equal("20", form.lb120.Text);
            Assert.True(form.raad2.Visible);
            Assert.Equal("20 : 10   =   2", form.raadx.Text);
            Assert.True(form.Panel1b1.Visible);
            Assert.True(form.KlikX.Visible);
            Assert.Equal("1", form.lbGoed.Text);
            Assert.Equal("1", form.lbTot.Text);
            Assert.Equal("2", form.lbOp.Text);
            // three seconds later the next place of 20, 20 : 2 = 10, gets the question mark
            Assert.True(form.Timer3000.Enabled);
            Tick(form.Timer3000);
            Tick(form.Timer100);
            // The counter goes from 1 to 3: exercise 1 adds two per finished place, so after n
            // places it reads 1 + 2n.
            Assert.Equal("3", form.lbTel1.Text);
            Assert.Equal("?", form.lb192.Text);
            Assert.Equal(Color.Aqua, form.lb192.BackColor);
            Assert.False(form.KlikX.Visible);
            Assert.False(form.raad2.Visible);
            Assert.True(form.raad0.Visible);
            Assert.Equal("", form.Som1.Text);
            form.Close();
        }

        [Fact]
        public void HelpShowsTheNeighboursOnceAnExercise()
        {
            var form = Begin();
            // Help fills the neighbours of the questioned lb120 (20), here lb110 = 10 and lb130 =
            // 30. It then hides the button until the exercise restarts.
            Click(form.btHulp);
            Assert.Equal("10", form.lb110.Text);
            Assert.Equal("30", form.lb130.Text);
            Assert.False(form.btHulp.Visible);
            Toets(form, '2');
            Toets(form, '0');
            Assert.Equal("", form.lb110.Text);
            Start(form, form.mn1);
            Assert.True(form.btHulp.Visible);
            // 40 at row 8, column 5: its neighbours in the column, 35 and 45
            foreach (char cijfer in "20202020404040") Toets(form, cijfer);
            // Seven places answered (four of 20, three of 40) give 1 + 2 × 7 = 15.
            Assert.Equal("15", form.lbTel1.Text);
            Click(form.btHulp);
            Assert.Equal("35", form.lb165.Text);
            Assert.Equal("45", form.lb185.Text);
            form.Close();
        }

        [Fact]
        public void ExerciseThreeFormsOneHundredWithThreeDigits()
        {
            var form = Begin();
            Start(form, form.mn3);
            // The first 15 digits are nine answers (1, 4, 9 with one digit each, then six
            // two-digit squares), so the counter reads 1 + 2 × 9 = 19.
            foreach (char cijfer in Reeks3.Substring(0, 15)) Toets(form, cijfer);
            Assert.Equal("19", form.lbTel3.Text);
            Assert.Equal("?", form.lb200.Text);
            Assert.True(form.Panel1a2.Visible);
            // After only two digits of 100, the counter shows "20-" and the question mark stays,
            // because the answer still needs its third digit.
            Toets(form, '1');
            Toets(form, '0');
            Assert.Equal("20-", form.lbTel3.Text);
            Assert.Equal("?", form.lb200.Text);
            Click(form.Klik0);
            Tick(form.Timer100);
            Assert.Equal("100", form.lb200.Text);
            Assert.Equal("100 : 10  =  10", form.raadx.Text);
            // Here Timer3000 alone moves on to lb117 and back to Panel1a1. Ten right answers and
            // no mistakes remain.
            Tick(form.Timer3000);
            Assert.Equal("21", form.lbTel3.Text);
            Assert.Equal("?", form.lb117.Text);
            Assert.Equal("", form.lb200.Text);
            Assert.True(form.Panel1a1.Visible);
            Assert.Equal("10", form.lbGoed.Text);
            Assert.Equal("0", form.lbFout.Text);
            form.Close();
        }

        [Fact]
        public void ClickingTheFieldFindsEachPlaceOfTheDividend()
        {
            var form = Begin();
            Start(form, form.mn2);
            // lb21 is not a place of 20, so the click counts a mistake.
            Click(form.lb21);
            Tick(form.Timer100);
            Assert.True(form.fout1.Visible);
            Assert.Equal("1", form.lbFout.Text);
            Click(form.lb20);
            Tick(form.Timer100);
            Assert.Equal("20", form.lb20.Text);
            Assert.True(form.raad1.Visible);
            Assert.False(form.fout1.Visible);
            Assert.Equal("20 : 10   =   2", form.raadx.Text);
            Assert.Equal("1", form.lbGoed.Text);
            // the field waits until the next place is asked
            Assert.False(form.Panel1b.Enabled);
            Tick(form.Timer3000);
            Tick(form.Timer100);
            Assert.True(form.Panel1b.Enabled);
            Assert.Equal("2", form.lbTel2.Text);
            Assert.False(form.raad1.Visible);
            // a place already found only gives a hint
            Click(form.lb20);
            Tick(form.Timer100);
            Assert.True(form.raad4.Visible);
            Assert.Equal("1", form.lbFout.Text);
            // Exercise 2 adds one to its counter per place found. The three remaining places of 20
            // take it from 2 to 5, after which the field is cleared for 40.
            Doe(form, form.lb92);
            Doe(form, form.lb44);
            Doe(form, form.lb35);
            // all four places of 20 found: the field is cleared for 40
            Assert.Equal("5", form.lbTel2.Text);
            Assert.Equal("40", form.Som1.Text + form.Som2.Text);
            Assert.Equal("", form.lb20.Text);
            Assert.Equal("", form.lb35.Text);
            Assert.Equal("4", form.lbGoed.Text);
            form.Close();
        }

        [Fact]
        public void ExerciseFourTakesOnlyTheSquareForFour()
        {
            var form = Begin();
            Start(form, form.mn4);
            // Three right squares take the counter from 1 to 4, one per click.
            Doe(form, form.lb1);
            Doe(form, form.lb45);
            Doe(form, form.lb89);
            Assert.Equal("4", form.lbTel4.Text);
            Assert.Equal("4", form.Som1.Text + form.Som2.Text);
            Assert.Equal("Deler en quotiënt moeten gelijk zijn.", form.raady.Text);
            // This click counts a mistake and leaves the counter at 4. The right square after it
            // moves on to 5.
            Doe(form, form.lb4);
            Assert.Equal("1", form.lbFout.Text);
            Assert.Equal("4", form.lbTel4.Text);
            Doe(form, form.lb12);
            Assert.Equal("5", form.lbTel4.Text);
            Assert.Equal("64", form.Som1.Text + form.Som2.Text);
            Assert.Equal("4", form.lbGoed.Text);
            form.Close();
        }

        [Fact]
        public void ExerciseOneWithoutMistakesEndsInItsEvaluationAndResult()
        {
            var form = Begin();
            Speel(form, 0);
            // Forty answers at two counter steps each give 1 + 2 × 40 = 81.
            Assert.Equal("81", form.lbTel1.Text);
            Assert.True(form.evaluatiepanel.Visible);
            Assert.True(form.picBlij.Visible);
            Assert.Equal("Alles   juist ! Bravo,", form.lbEv1.Text);
            Assert.Equal("Kies nu in het menu  nummer 2.", form.lbEv3.Text);
            // The result row is read from the database file after the evaluation. Its right-answer
            // count equals the 40 answers of Reeks1.
            var row = LastResult("wiskundepunten.sdf");
            Assert.StartsWith("1-DEELTALLENVELD-2", (string)row["proef"]);
            Assert.Equal(40L, System.Convert.ToInt64(row["goed"]));
            Assert.Equal(0L, System.Convert.ToInt64(row["fout"]));
            Assert.Equal("+", row["voldoende"]);
            Assert.Equal("Tim", row["voornaam"]);
            Assert.Equal("Peeters", row["achternaam"]);
            form.Close();
        }

        [Fact]
        public void ThreeMistakesStillPassFourDoNot()
        {
            var form = Begin();
            // With three mistakes the result still passes ("+") and picFier shows.
            Speel(form, 3);
            Assert.True(form.picFier.Visible);
            Assert.Equal("Kies nu in het menu  nummer 2.", form.lbEv3.Text);
            var row = LastResult("wiskundepunten.sdf");
            Assert.Equal("+", row["voldoende"]);
            Assert.Equal(3L, System.Convert.ToInt64(row["fout"]));
            // Restarting exercise 1 from the menu hides the evaluation panel before the second
            // run.
            Start(form, form.mn1);
            Assert.False(form.evaluatiepanel.Visible);
            // Four mistakes fail ("-"), show picSip and advise doing exercise 1 again. The right
            // answers stay at 40.
            Speel(form, 4);
            Assert.True(form.picSip.Visible);
            Assert.Equal("Kies nu in het menu opnieuw  nummer 1.", form.lbEv3.Text);
            row = LastResult("wiskundepunten.sdf");
            Assert.Equal("-", row["voldoende"]);
            Assert.Equal(40L, System.Convert.ToInt64(row["goed"]));
            Assert.Equal(4L, System.Convert.ToInt64(row["fout"]));
            form.Close();
        }

        [Fact]
        public void SoundOffKeepsTheAnswersSilent()
        {
            var form = Begin();
            Click(form.Klik3);
            // The wrong key leaves the audio URL empty.
            Assert.True(string.IsNullOrEmpty(form.audio.URL));
            Tick(form.Timer100);
            // btAan turns the sound off: it hides aan and shows btUit, so the right 2 stays
            // silent.
            Click(form.btAan);
            Assert.False(form.aan.Visible);
            Assert.True(form.btUit.Visible);
            Click(form.Klik2);
            Assert.True(string.IsNullOrEmpty(form.audio.URL));
            // btUit brings the sound back, so the 0 that completes 20 loads goed2.wav.
            Click(form.btUit);
            Assert.True(form.aan.Visible);
            Click(form.Klik0);
            Assert.EndsWith("goed2.wav", form.audio.URL);
            form.Close();
        }

        [Fact]
        public void ReportStartsRapportW()
        {
            var form = Begin();
            Assert.True(StartsOnClick(form.Rapport, "Rapport-w.exe"));
            form.Close();
        }

        [Fact]
        public void WebsiteAndAuthorPanelsOpenAndClose()
        {
            var form = Begin();
            Click(form.webstek);
            Assert.True(form.webpanel.Visible);
            Click(form.btCyronoStop);
            Assert.False(form.webpanel.Visible);
            Click(form.mnWebstek);
            Assert.True(form.webpanel.Visible);
            Click(form.btCyronoStop);
            Click(form.mnAuteur);
            Assert.True(form.auteurspanel.Visible);
            Click(form.btSluiten);
            Assert.False(form.auteurspanel.Visible);
            form.Close();
        }

        [Fact]
        public void StopButtonEndsTheProgram()
        {
            // The steps type a first name, tab to the family box and type a family name, then
            // close the name panel and press stop.
            Assert.True(EndsOnClick<Deeltallenveld_2.deeltallenveld_2>(@"C:\Cyrono-cd\wiskunde\48-Deeltallenveld-2.exe",
                f => f.tbNaam, f => "type Tim", f => "key Tab", f => "type Test", f => f.btSluit, f => f.btStop));
        }

        [Fact]
        public void StopInTheMenuEndsTheProgram()
        {
            Assert.True(EndsOnClick<Deeltallenveld_2.deeltallenveld_2>(@"C:\Cyrono-cd\wiskunde\48-Deeltallenveld-2.exe",
                f => f.tbNaam, f => "type Tim", f => "key Tab", f => "type Test", f => f.btSluit,
                f => MenuClick(f.MenuStrip1, f.mn0), f => MenuClick(f.mn0.DropDown, f.mnStop)));
        }

        // xdotool's words for a click on a menu entry, where it stands on the in-process form.
        private static string MenuClick(ToolStrip strip, ToolStripItem item)
        {
            // The parent menu is dropped down so that the item is laid out, and its bounds can be
            // read relative to the strip passed in.
            var menu = item.OwnerItem as ToolStripMenuItem;
            if (menu != null) menu.ShowDropDown();
            // The point lies 20 pixels in from the item's left edge and halfway down, converted to
            // screen coordinates.
            var point = strip.PointToScreen(new Point(item.Bounds.X + 20, item.Bounds.Y + item.Height / 2));
            // The drop-down is hidden again so that the form is left as it was before the steps
            // run.
            if (menu != null) menu.HideDropDown();
            return "mousemove " + point.X + " " + point.Y + " click 1";
        }
    }
}
