/*
 * Drives the productenveld_2 form through name entry, its four menu exercises, help, the sound
 * switch, the info panels and both stop paths. Begin and Kies bring the form into an exercise by a
 * click followed by a Timer100 tick. Cijfers and Vakjes then click digit labels or hundred-field
 * squares by control name, calling Wacht after each click so the enabled timers run and the next
 * step appears. This lets a whole exercise be played to its evaluation, after which AssertResult
 * checks the row LastResult returns for wiskundepunten.sdf. The two stop tests pass EndsOnClick a
 * list of steps, turning menu entries into pointer commands through MenuClick.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using Xunit;
using Productenveld_2;
using static Cyrono.Testing.FormTest;

namespace Productenveld2.Tests
{
    public class Productenveld2Tests
    {
        // The right digits of exercise 1 (2 x 10 = 20, 10 x 2 = 20, 5 x 4 = 20, 4 x 5 = 20, 4 x 10 = 40, ...)
        // and of exercise 3 (1 x 1 = 1, 2 x 2 = 4, ... 10 x 10 = 100, ...), one click each.
        private const string Reeks1 = "20202020404040401010101030303030121212122424242418181818363636161616999444";
        private const string Reeks3 = "149162536496481100141421282821272715153232484856567272355435454542423654636336";

        // The right squares of the hundred field (lb1 to lb100) in exercises 2 and 4.
        private static readonly int[] Vakjes2 = { 20, 35, 44, 92, 40, 48, 75, 94, 10, 15, 42, 91, 30, 46, 55, 93, 16, 24, 33, 52,
            28, 36, 54, 73, 19, 26, 53, 82, 39, 56, 84, 18, 34, 72, 9, 23, 81, 4, 12, 31 };
        private static readonly int[] Vakjes4 = { 1, 45, 89, 12, 78, 34, 100, 67, 23, 39, 56, 84, 17, 62, 27, 63, 37, 64, 29, 83,
            25, 43, 38, 74, 58, 76, 68, 77, 79, 88, 47, 65, 49, 85, 57, 66, 59, 86, 69, 87 };

        /// <summary>
        /// Both names are filled in because btSluit refuses an empty family name; the Timer100 tick
        /// afterwards is what hides naampanel and sets lbTel1 to 1 in the name-entry test.
        /// </summary>
        private static productenveld_2 Begin()
        {
            var form = Open<productenveld_2>();
            form.tbNaam.Text = "Tim";
            form.tbFam.Text = "Peeters";
            Click(form.btSluit);
            Tick(form.Timer100);
            return form;
        }

        /// <summary>
        /// Each menu choice is followed by one Timer100 tick, after which the tests read the chosen
        /// exercise's counters, title and panels.
        /// </summary>
        private static void Kies(productenveld_2 form, ToolStripMenuItem mn)
        {
            Click(mn);
            Tick(form.Timer100);
        }

        // The timers as they run out after a click: the feedback, the next step and, at the end, the evaluation.
        private static void Wacht(productenveld_2 form)
        {
            Tick(form.Timer100);
            // Each slower timer is ticked only when enabled: the tests show Timer2400 running
            // after a completed product and Timer1200 after a first digit or a click on a filled
            // square.
            if (form.Timer2400.Enabled) Tick(form.Timer2400);
            if (form.Timer1200.Enabled) Tick(form.Timer1200);
            // A second Timer100 tick follows the slower timers, as in the single-step test where
            // the next product appears only after Timer2400 and then Timer100.
            Tick(form.Timer100);
        }

        private static void Cijfers(productenveld_2 form, string reeks)
        {
            foreach (char cijfer in reeks)
            {
                // Each character names a Klik0 to Klik9 label inside the Klik panel, so "20"
                // clicks Klik2 then Klik0 and fills lb120 with 20.
                Click(form.Klik.Controls["Klik" + cijfer]);
                Wacht(form);
            }
        }

        private static void Vakjes(productenveld_2 form, int[] vakjes, int van, int tot)
        {
            // van is inclusive and tot exclusive, so van 3 and tot 4 clicks only vakjes[3], which
            // is lb12 for Vakjes4.
            for (int i = van; i < tot; i++)
            {
                Click(form.Panel1a.Controls["lb" + vakjes[i]]);
                Wacht(form);
            }
        }

        /// <summary>
        /// proef is matched as a prefix of the stored name; only fout and voldoende vary between
        /// tests, e.g. 3 mistakes still give "+" and 4 give "-".
        /// </summary>
        private static void AssertResult(string proef, int fout, string voldoende)
        {
            var rij = LastResult("wiskundepunten.sdf");
            Assert.StartsWith(proef, (string)rij["proef"]);
            // Every finished exercise stores 40 right answers, matching the 40 entries of Vakjes2
            // and Vakjes4.
            Assert.Equal(40, Convert.ToInt32(rij["goed"]));
            Assert.Equal(fout, Convert.ToInt32(rij["fout"]));
            Assert.Equal(voldoende, (string)rij["voldoende"]);
            Assert.Equal("Tim", (string)rij["voornaam"]);
            Assert.Equal("Peeters", (string)rij["achternaam"]);
        }

        [Fact]
        public void NameEntryRefusesAnEmptyNameThenStartsExerciseOne()
        {
            // Only the first name is given, so btSluit is refused and shows the Raad message over
            // the still visible name panel.
            var form = Open<productenveld_2>();
            form.tbNaam.Text = "Tim";
            Click(form.btSluit);
            Assert.True(form.Raad.Visible);
            Assert.True(form.naampanel.Visible);
            // btOK clears that message and hides itself, leaving the name panel open for the
            // family name.
            Click(form.btOK);
            Assert.False(form.Raad.Visible);
            Assert.False(form.btOK.Visible);
            form.tbFam.Text = "Peeters";
            Click(form.btSluit);
            Tick(form.Timer100);
            Assert.False(form.naampanel.Visible);
            Assert.Equal("1", form.lbTel1.Text);
            Assert.Equal("Drie of vier gelijke producten vormen", form.titel.Text);
            Assert.True(form.vraagteken.Visible);
            Assert.Equal(new Point(439, 91), form.vraagteken.Location);
            Assert.True(form.Klik.Visible);
            Assert.False(form.Panel1a.Visible);
            Assert.Contains("Tim", form.raad0.Text);
            Assert.Equal("Tim !", form.lbEv2.Text);
            form.Close();
        }

        [Fact]
        public void EachMenuItemStartsItsExercise()
        {
            var form = Begin();
            // A product is formed first so that lb120 holds 20, which each menu choice must clear
            // again.
            Cijfers(form, "20");
            Assert.Equal("20", form.lb120.Text);
            var menu = new[] { form.mn1, form.mn2, form.mn3, form.mn4 };
            var teller = new[] { form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4 };
            var titel = new[] { "Drie of vier gelijke producten vormen", "Gelijke producten op het honderdveld",
                "Moeilijke producten vormen", "Moeilijke producten op het honderdveld" };
            for (int i = 0; i < 4; i++)
            {
                Kies(form, menu[i]);
                // Only the chosen exercise's counter reads 1 and the other three read 0, so a menu
                // choice resets them all.
                for (int j = 0; j < 4; j++)
                    Assert.Equal(i == j ? "1" : "0", teller[j].Text);
                Assert.Equal(titel[i], form.titel.Text);
                Assert.Equal("", form.lb120.Text);
                Assert.Equal("0", form.lbGoed.Text);
                // 1 and 3 ask for digits on the product field, 2 and 4 for a square of the hundred field
                Assert.Equal(i % 2 == 1, form.Panel1a.Visible);
                Assert.Equal(i % 2 == 0, form.Klik.Visible);
                Assert.Equal(i % 2 == 0, form.vraagteken.Visible);
                if (i == 0) Assert.Equal(new Point(439, 91), form.vraagteken.Location);
                if (i == 2) Assert.Equal(new Point(48, 48), form.vraagteken.Location);
                // Som1 and Som2 together show the asked product: empty in exercises 1 and 3, 20 in
                // exercise 2 and 1 in exercise 4.
                Assert.Equal(new[] { "", "20", "", "1" }[i], form.Som1.Text + form.Som2.Text);
            }
            form.Close();
        }

        [Fact]
        public void WrongDigitCountsAMistakeRightDigitsFormTheProduct()
        {
            var form = Begin();
            // Klik5 is no digit of 20, so it counts one mistake while lbTel1 stays at 1.
            Click(form.Klik5);
            Tick(form.Timer100);
            Assert.True(form.fout1.Visible);
            Assert.True(form.raad3.Visible);
            Assert.Equal("Fout, Tim.", form.raad3.Text);
            Assert.Equal("1", form.lbFout.Text);
            Assert.Equal("1", form.lbTel1.Text);
            // The right first digit lands in Som1 and starts Timer1200; its tick hides goed1 and
            // brings back raad0 for the second digit.
            Click(form.Klik2);
            Tick(form.Timer100);
            Assert.Equal("2", form.Som1.Text);
            Assert.True(form.raad1.Visible);
            Assert.False(form.fout1.Visible);
            Assert.True(form.Timer1200.Enabled);
            Tick(form.Timer1200);
            Assert.False(form.goed1.Visible);
            Assert.True(form.raad0.Visible);
            // The second digit completes 2 x 10 = 20: lb120 is filled, the sum appears in
            // Panel1b1, and lbGoed and lbTot reach 1.
            Click(form.Klik0);
            Tick(form.Timer100);
            Assert.Equal("20", form.lb120.Text);
            Assert.True(form.raad2.Visible);
            Assert.True(form.raadx.Visible);
            Assert.Equal("  2 x 10   =   20", form.raadx.Text);
            Assert.True(form.Panel1b1.Visible);
            Assert.Equal("  2" + "10" + "20", form.fact1a.Text + form.fact1b.Text + form.prod1.Text);
            Assert.Equal("1", form.lbGoed.Text);
            Assert.Equal("1", form.lbTot.Text);
            Assert.Equal("2", form.lbOp.Text);
            // 2.4 seconds later the next product: 10 x 2 in the bottom row
            Assert.True(form.Timer2400.Enabled);
            Tick(form.Timer2400);
            Tick(form.Timer100);
            // Over the two right digits of this product lbTel1 has gone from 1 to 3, and the
            // question mark has moved to the next cell.
            Assert.Equal("3", form.lbTel1.Text);
            Assert.Equal(new Point(91, 439), form.vraagteken.Location);
            Assert.Equal("", form.Som1.Text + form.Som2.Text);
            Assert.False(form.raad2.Visible);
            Assert.True(form.raad0.Visible);
            form.Close();
        }

        [Fact]
        public void HelpShowsTheNeighboursOnceAStep()
        {
            var form = Begin();
            // Help fills lb110 and lb130 beside the asked lb120 and hides btHulp until the product
            // is formed, after which both cells are emptied again.
            Click(form.btHulp);
            Assert.False(form.btHulp.Visible);
            Assert.Equal("10", form.lb110.Text);
            Assert.Equal("30", form.lb130.Text);
            Cijfers(form, "20");
            Assert.True(form.btHulp.Visible);
            Assert.Equal("", form.lb110.Text + form.lb130.Text);
            Kies(form, form.mn3);
            // In exercise 3 help fills lb102 and lb103 but not lb104; answering 1 empties them
            // again and hides raady.
            Click(form.btHulp);
            Assert.Equal("2", form.lb102.Text);
            Assert.Equal("3", form.lb103.Text);
            Assert.Equal("", form.lb104.Text);
            Assert.True(form.raady.Visible);
            Assert.Equal("Ik tel per  één.", form.raady.Text);
            Cijfers(form, "1");
            Assert.Equal("1", form.lb101.Text);
            Assert.Equal("", form.lb102.Text + form.lb103.Text + form.lb111.Text + form.lb121.Text);
            Assert.False(form.raady.Visible);
            form.Close();
        }

        [Fact]
        public void RightSquareOfTheHundredFieldCountsAFilledOneNot()
        {
            var form = Begin();
            Kies(form, form.mn2);
            // The wrong square lb1 counts a mistake before the right square lb20 is filled with
            // 20.
            Click(form.lb1);
            Tick(form.Timer100);
            Assert.True(form.fout1.Visible);
            Assert.True(form.raad3.Visible);
            Assert.Equal("1", form.lbFout.Text);
            Click(form.lb20);
            Tick(form.Timer100);
            Assert.Equal("20", form.lb20.Text);
            Assert.True(form.zon.Visible);
            Assert.True(form.raad1.Visible);
            Assert.Equal("2 x 10   =   20", form.raadx.Text);
            Assert.False(form.fout1.Visible);
            Assert.Equal("1", form.lbGoed.Text);
            Assert.Equal("2", form.lbOp.Text);
            Assert.True(form.Timer2400.Enabled);
            Tick(form.Timer2400);
            Assert.Equal("2", form.lbTel2.Text);
            Assert.False(form.zon.Visible);
            Assert.False(form.raad1.Visible);
            // lb20 is already filled, so clicking it again shows pic0 and leaves both lbGoed and
            // lbFout at 1.
            Click(form.lb20);
            Tick(form.Timer100);
            Assert.True(form.pic0.Visible);
            Assert.Equal("1", form.lbGoed.Text);
            Assert.Equal("1", form.lbFout.Text);
            Assert.True(form.Timer1200.Enabled);
            Tick(form.Timer1200);
            Assert.False(form.pic0.Visible);
            form.Close();
        }

        [Fact]
        public void ExerciseOneWithoutMistakesEndsInItsEvaluationAndResult()
        {
            var form = Begin();
            // With no mistakes the 74 digits of Reeks1 take lbTel1 to 81 and end in picBlij,
            // pointing to exercise 2.
            Cijfers(form, Reeks1);
            Assert.Equal("81", form.lbTel1.Text);
            Assert.True(form.evaluatiepanel.Visible);
            Assert.True(form.picBlij.Visible);
            Assert.Equal("Alles   juist ! Bravo,", form.lbEv1.Text);
            Assert.Equal("Kies nu in het menu  nummer 2.", form.lbEv3.Text);
            AssertResult("1-PRODUCTENVELD-2", 0, "+");
            form.Close();
        }

        [Fact]
        public void OneDigitSquaresAreWrongForTwentyFourAndThreeMistakesStillPass()
        {
            var form = Begin();
            Kies(form, form.mn2);
            Vakjes(form, Vakjes2, 0, 20);
            // The first 20 squares of Vakjes2 lead to the product 24.
            Assert.Equal("24", form.Som1.Text + form.Som2.Text);
            // 1 x 4, 2 x 2 and 4 x 1 end in 4 as well, but are no 24
            foreach (var vak in new[] { form.lb4, form.lb12, form.lb31 })
            {
                Click(vak);
                Wacht(form);
                Assert.Equal("", vak.Text);
            }
            Assert.Equal("3", form.lbFout.Text);
            // Three mistakes still end with picFier and a passing "+".
            Vakjes(form, Vakjes2, 20, 40);
            Assert.Equal("41", form.lbTel2.Text);
            Assert.True(form.evaluatiepanel.Visible);
            Assert.True(form.picFier.Visible);
            Assert.Equal("Drie   fouten ! Toch goed gewerkt,", form.lbEv1.Text);
            Assert.Equal("Kies nu in het menu  nummer 3.", form.lbEv3.Text);
            AssertResult("2-PRODUCTENVELD-2", 3, "+");
            form.Close();
        }

        [Fact]
        public void FourMistakesAreTooMany()
        {
            var form = Begin();
            Kies(form, form.mn3);
            // Each 9 is wrong for the first product 1 x 1, giving exactly four mistakes before
            // Reeks3 is played out, one more than the previous test, so the evaluation shows
            // picSip and "-".
            Cijfers(form, "9999" + Reeks3);
            Assert.Equal("81", form.lbTel3.Text);
            Assert.True(form.evaluatiepanel.Visible);
            Assert.True(form.picSip.Visible);
            Assert.Equal("Te veel fouten ! Goed nadenken,", form.lbEv1.Text);
            Assert.Equal("Kies nu in het menu opnieuw  nummer 3.", form.lbEv3.Text);
            AssertResult("3-PRODUCTENVELD-2", 4, "-");
            // Choosing exercise 3 again closes the evaluation and resets lbFout to 0.
            Kies(form, form.mn3);
            Assert.False(form.evaluatiepanel.Visible);
            Assert.False(form.picSip.Visible);
            Assert.Equal("0", form.lbFout.Text);
            form.Close();
        }

        [Fact]
        public void ExerciseFourAsksForEqualFactorsAndEndsTheSeries()
        {
            var form = Begin();
            Kies(form, form.mn4);
            // After three squares of Vakjes4 the asked product is 4 and raady demands equal
            // factors.
            Vakjes(form, Vakjes4, 0, 3);
            Assert.Equal("4", form.Som1.Text + form.Som2.Text);
            Assert.True(form.raady.Visible);
            Assert.Equal("De twee factoren moeten gelijk zijn.", form.raady.Text);
            // lb4 (1 x 4) is refused as a mistake, while lb12 (2 x 2) is accepted and hides raady.
            Click(form.lb4);
            Wacht(form);
            Assert.Equal("1", form.lbFout.Text);
            Vakjes(form, Vakjes4, 3, 4);
            Assert.Equal("4", form.lb12.Text);
            Assert.False(form.raady.Visible);
            Vakjes(form, Vakjes4, 4, 40);
            Assert.Equal("41", form.lbTel4.Text);
            Assert.True(form.picBlij.Visible);
            Assert.Equal("Maar één fout ! Flink zo,", form.lbEv1.Text);
            Assert.Equal("Je mag stoppen.", form.lbEv3.Text);
            AssertResult("4-PRODUCTENVELD-2", 1, "+");
            form.Close();
        }

        [Fact]
        public void SoundOffKeepsTheDigitsSilent()
        {
            var form = Begin();
            // btAan turns the sound off, swapping aan for uit and btUit; a digit click then leaves
            // audio.URL empty, and after btUit a digit click loads a file ending in goed4.wav.
            Click(form.btAan);
            Assert.False(form.aan.Visible);
            Assert.True(form.uit.Visible);
            Assert.True(form.btUit.Visible);
            Click(form.Klik5);
            Assert.True(string.IsNullOrEmpty(form.audio.URL));
            Click(form.btUit);
            Assert.True(form.aan.Visible);
            Assert.True(form.btAan.Visible);
            Click(form.Klik9);
            Assert.EndsWith("goed4.wav", form.audio.URL);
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
            // The webstek label and the mnWebstek menu item both open webpanel, closed by
            // btCyronoStop; mnAuteur opens auteurspanel, closed by btSluiten.
            Click(form.webstek);
            Assert.True(form.webpanel.Visible);
            Click(form.btCyronoStop);
            Assert.False(form.webpanel.Visible);
            Click(form.mnWebstek);
            Assert.True(form.webpanel.Visible);
            Click(form.btCyronoStop);
            Click(form.mnAuteur);
            Assert.True(form.auteurspanel.Visible);
            Assert.True(form.btSluiten.Visible);
            Click(form.btSluiten);
            Assert.False(form.auteurspanel.Visible);
            form.Close();
        }

        [Fact]
        public void StopButtonEndsTheProgram()
        {
            // The program is run from its install path and driven by steps: controls to click, and
            // strings for typing, keys and pointer moves.
            Assert.True(EndsOnClick<productenveld_2>(@"C:\Cyrono-cd\wiskunde\40-Productenveld-2.exe",
                f => f.tbNaam, f => "type Tim", f => "key Tab", f => "type Test", f => f.btSluit,
                f => f.btStop));
        }

        [Fact]
        public void StopInTheMenuEndsTheProgram()
        {
            // The menu path clicks mn0 on the strip first, then mnStop inside mn0's drop-down.
            Assert.True(EndsOnClick<productenveld_2>(@"C:\Cyrono-cd\wiskunde\40-Productenveld-2.exe",
                f => f.tbNaam, f => "type Tim", f => "key Tab", f => "type Test", f => f.btSluit,
                f => MenuClick(f.MenuStrip1, f.mn0),
                f => MenuClick(f.mn0.DropDown, f.mnStop)));
        }

        /// <summary>xdotool's words for a click on a menu entry, where it stands on the in-process form.</summary>
        private static string MenuClick(ToolStrip strip, ToolStripItem item)
        {
            // The owner's drop-down is shown while the point is measured, so the item's bounds and
            // the screen position refer to the open drop-down, then hidden again.
            var menu = item.OwnerItem as ToolStripMenuItem;
            if (menu != null) menu.ShowDropDown();
            // The point lies 20 pixels in from the item's left edge and halfway down, e.g. an item
            // at X 0, Y 24 with height 22 gives (20, 35) before conversion to screen coordinates.
            var point = strip.PointToScreen(new Point(item.Bounds.X + 20, item.Bounds.Y + item.Height / 2));
            if (menu != null) menu.HideDropDown();
            return "mousemove " + point.X + " " + point.Y + " click 1";
        }
    }
}
