/*
 * Drives the honderdreeks form through xUnit facts. Each fact opens the form, enters the names,
 * clicks menu items, tiles and buttons, and ticks the timers by hand, then checks labels, colours
 * and the last row written to wiskundepunten.sdf. Exercises start only when Timer100 sees a "1+"
 * counter, and answers are scored only on its next tick, so every click that should take effect is
 * followed by a Timer100 tick, and by a Timer1500 tick where feedback must clear.
 */
using System;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using Xunit;
using static Cyrono.Testing.FormTest;

namespace Honderdreeks.Tests
{
    public class HonderdreeksTests
    {
        /// <summary>
        /// Both names are needed, because btSluit sets lbTel1 to "1+" only when tbNaam and tbFam
        /// are filled; the tick then starts exercise 1.
        /// </summary>
        private static honderdreeks Begin()
        {
            var form = Open<honderdreeks>();
            form.tbNaam.Text = "Tim";
            form.tbFam.Text = "Peeters";
            Click(form.btSluit);
            Tick(form.Timer100);
            return form;
        }

        /// <summary>
        /// A menu click only writes "1+", so the tick is what brings up the exercise.
        /// </summary>
        private static void Kies(honderdreeks form, ToolStripMenuItem mn)
        {
            Click(mn);
            Tick(form.Timer100);
        }

        private static void AssertResult(string proef, int goed, int fout, string voldoende)
        {
            // Reads the row written last, so each result must be checked right after the exercise
            // that wrote it.
            var rij = LastResult("wiskundepunten.sdf");
            // Only the start of proef is compared, e.g. "5-HONDERDREEKS".
            Assert.StartsWith(proef, (string)rij["proef"]);
            Assert.Equal(goed, Convert.ToInt32(rij["goed"]));
            Assert.Equal(fout, Convert.ToInt32(rij["fout"]));
            Assert.Equal(voldoende, (string)rij["voldoende"]);
            Assert.Equal("Tim", (string)rij["voornaam"]);
            Assert.Equal("Peeters", (string)rij["achternaam"]);
        }

        // Ten numbers from start by stap, written as the boxes show them ("01", "100").
        private static string[] Reeks(int start, int stap)
        {
            // Example: Reeks(79, -1) gives "79" down to "70", and Reeks(1, 10) gives "01", "11" up
            // to "91"; the "00" format pads single digits and leaves 100 as "100".
            return Enumerable.Range(0, 10).Select(i => (start + i * stap).ToString("00")).ToArray();
        }

        [Fact]
        public void NameEntryRefusesAMissingNameThenStartsExerciseOne()
        {
            var form = Open<honderdreeks>();
            form.tbNaam.Text = "Tim";
            Click(form.btSluit);
            // With tbFam empty, btSluit shows Raad and keeps the name panel up.
            Assert.True(form.Raad.Visible);
            Assert.True(form.naampanel.Visible);
            Click(form.btOK);
            Assert.False(form.Raad.Visible);
            form.tbFam.Text = "Peeters";
            Click(form.btSluit);
            Tick(form.Timer100);
            Assert.False(form.naampanel.Visible);
            Assert.Equal("1", form.lbTel1.Text);
            Assert.True(form.Panel1.Visible);
            // The first round of exercise 1 puts "10" on lb5 and marks it red.
            Assert.Equal("10", form.lb5.Text);
            Assert.Equal(Color.Red, form.lb5.ForeColor);
            Assert.Equal("Tel stijgend per 1.", form.Titel.Text);
            Assert.Contains("Tim", form.raad0.Text);
            form.Close();
        }

        [Fact]
        public void EachMenuItemStartsItsExercise()
        {
            var form = Begin();
            var menu = new[] { form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6, form.mn7, form.mn8 };
            var teller = new[] { form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6, form.lbTel7, form.lbTel8 };
            // Panels by exercise: Panel1 for 1 to 3, Panel2a for 4, oef1 for 5 to 7 and oef2 for
            // 8, with Panel2 shown from 4 on.
            var panel = new Control[] { form.Panel1, form.Panel1, form.Panel1, form.Panel2a, form.oef1, form.oef1, form.oef1, form.oef2 };
            for (int n = 0; n < 8; n++)
            {
                Kies(form, menu[n]);
                for (int i = 0; i < 8; i++)
                    Assert.Equal(i == n ? "1" : "0", teller[i].Text);
                Assert.True(panel[n].Visible);
                Assert.Equal(n >= 3, form.Panel2.Visible);
            }
            // Each check opens an exercise through the chaining overload of Begin and reads the
            // first round it laid out; e.g. mn5's first pair, 37, shows "30" in term1.
            Assert.Equal("79", Begin(form, form.mn2).lb5.Text);
            Assert.Equal("59", Begin(form, form.mn3).lb5.Text);
            Assert.True(Begin(form, form.mn4).T2.Visible);
            Assert.False(form.T3.Visible);
            Assert.Equal("30", Begin(form, form.mn5).term1.Text);
            Assert.Equal("7 T", Begin(form, form.mn6).term1.Text);
            Assert.Equal("27", Begin(form, form.mn7).som1.Text + form.som2.Text);
            Assert.Equal("27", Begin(form, form.mn8).som1x.Text + form.som2x.Text);
            form.Close();
        }

        private static honderdreeks Begin(honderdreeks form, ToolStripMenuItem mn)
        {
            Kies(form, mn);
            return form;
        }

        [Fact]
        public void RightClickFillsTheSeriesWrongClickCountsAMistakeAndOffersHelp()
        {
            var form = Begin();
            // lb20 is a wrong tile, so the counter stays at step 1 and one mistake is counted.
            Click(form.lb20);
            Tick(form.Timer100);
            Assert.Equal("1", form.lbTel1.Text);
            Assert.Equal("1", form.lbFout.Text);
            Assert.True(form.raad3.Visible);
            Assert.True(form.fout1.Visible);
            Assert.True(form.bthulp.Visible);
            Click(form.bthulp);
            Assert.True(form.hulp.Visible);
            Assert.False(form.bthulp.Visible);
            Click(form.lb5);
            Tick(form.Timer100);
            // The right tile lb5 moves the step to 2, writes "10" into lb1a and makes the scores 1
            // right, 1 total and 2 attempts.
            Assert.Equal("2", form.lbTel1.Text);
            Assert.Equal("10", form.lb1a.Text);
            Assert.Equal("1", form.lbGoed.Text);
            Assert.Equal("1", form.lbTot.Text);
            Assert.Equal("2", form.lbOp.Text);
            Assert.True(form.raad1.Visible);
            Assert.False(form.raad3.Visible);
            // The Timer1500 tick clears the praise and the goed1 picture.
            Tick(form.Timer1500);
            Assert.False(form.raad1.Visible);
            Assert.False(form.goed1.Visible);
            form.Close();
        }

        [Fact]
        public void ExercisesOneToThreeCountTheirFourRoundsToTheEvaluationAndResult()
        {
            var form = Begin();
            // Eight series of ten per exercise give the 80 numbers of its four 20-step rounds, in
            // the order they must be clicked.
            var rondes = new[] {
                new[] { Reeks(10, 1), Reeks(1, 10), Reeks(1, 10), Reeks(10, 1), Reeks(4, 10), Reeks(40, 1), Reeks(30, 1), Reeks(3, 10) },
                new[] { Reeks(79, -1), Reeks(97, -10), Reeks(98, -10), Reeks(89, -1), Reeks(69, -1), Reeks(96, -10), Reeks(92, -10), Reeks(29, -1) },
                new[] { Reeks(59, -1), Reeks(95, -10), Reeks(9, 10), Reeks(90, 1), Reeks(100, -10), Reeks(10, -1), Reeks(70, 1), Reeks(7, 10) } };
            var menu = new[] { form.mn1, form.mn2, form.mn3 };
            var tegels = new[] { form.lb1, form.lb2, form.lb3, form.lb4, form.lb5, form.lb6, form.lb7, form.lb8, form.lb9, form.lb10,
                                 form.lb11, form.lb12, form.lb13, form.lb14, form.lb15, form.lb16, form.lb17, form.lb18, form.lb19, form.lb20 };
            var reeks = new[] { form.lb1a, form.lb2a, form.lb3a, form.lb4a, form.lb5a, form.lb6a, form.lb7a, form.lb8a, form.lb9a, form.lb10a,
                                form.lb11a, form.lb12a, form.lb13a, form.lb14a, form.lb15a, form.lb16a, form.lb17a, form.lb18a, form.lb19a, form.lb20a };
            for (int n = 0; n < 3; n++)
            {
                Kies(form, menu[n]);
                var getallen = rondes[n].SelectMany(r => r).ToArray();
                for (int stap = 0; stap < 80; stap++)
                {
                    // On every tenth step the tile to click is expected to be red.
                    if (stap % 10 == 0)
                        Assert.Equal(Color.Red, tegels.Single(t => t.Text == getallen[stap]).ForeColor);
                    Click(tegels.Single(t => t.Text == getallen[stap]));
                    Tick(form.Timer100);
                    Tick(form.Timer1500);
                    // stap % 20 is the answer box within the current round, because the boxes are
                    // cleared when each round starts.
                    Assert.Equal(getallen[stap], reeks[stap % 20].Text);
                    // After every round except the last, btOef must appear, and clicking it lays
                    // out the next round.
                    if (stap % 20 == 19 && stap < 79)
                    {
                        Assert.True(form.btOef.Visible);
                        Click(form.btOef);
                    }
                }
                // The 80th right click leaves the counter at 81, past the last step, and the
                // evaluation shows.
                Assert.Equal("81", new[] { form.lbTel1, form.lbTel2, form.lbTel3 }[n].Text);
                Assert.True(form.evaluatiepanel.Visible);
                Assert.True(form.picBlij.Visible);
                Assert.Equal("Alles   juist ! Bravo,", form.lbEv1.Text);
                AssertResult((n + 1) + "-HONDERDREEKS", 80, 0, "+");
            }
            form.Close();
        }

        // Plays an exercise of 4 to 8 to its end, typing the answer that the shown numbers ask in the coloured box.
        private static void Typ(honderdreeks form, int n, int fouten)
        {
            var vakken = new[] {
                new[] { form.tbT, form.tbE, form.tbTa, form.tbEa }, new[] { form.som1, form.som2, form.som3, form.som4 },
                new[] { form.som1, form.som2, form.som3, form.som4 }, new[] { form.term1, form.term2, form.term3, form.term4 },
                new[] { form.term1x, form.term2x, form.term3x, form.term4x } }[n - 4];
            // Each "x" typed into the first box is one mistake, checked by the box being cleared
            // and coloured LightSkyBlue.
            for (int i = 0; i < fouten; i++)
            {
                vakken[0].Text = "x";
                Tick(form.Timer100);
                Assert.Equal("", vakken[0].Text);
                Assert.Equal(Color.LightSkyBlue, vakken[0].BackColor);
            }
            var staven = new[] {
                new[] { form.T1, form.T2, form.T3, form.T4, form.T5, form.T6, form.T7, form.T8, form.T9 },
                new[] { form.E1, form.E2, form.E3, form.E4, form.E5, form.E6, form.E7, form.E8, form.E9 },
                new[] { form.T1a, form.T2a, form.T3a, form.T4a, form.T5a, form.T6a, form.T7a, form.T8a, form.T9a },
                new[] { form.E1a, form.E2a, form.E3a, form.E4a, form.E5a, form.E6a, form.E7a, form.E8a, form.E9a } };
            // 40 answers: ten pairs with four boxes each.
            for (int antwoord = 0; antwoord < 40; antwoord++)
            {
                // the box to answer is the coloured one that is still empty
                var vak = vakken.Single(v => v.BackColor != Color.White && v.Text == "");
                int k = Array.IndexOf(vakken, vak);
                string getal;
                // The answer is read off the screen: in exercise 4 the count of visible labels in
                // the box's row, e.g. 2 for the tens of 27; in 5 and 6 the term's first character,
                // "3" from "30" or "7" from "7 T"; in 7 the som digit times 10 for even k, so "2"
                // asks for "20"; in 8 the som1x to som4x digit as shown.
                if (n == 4)
                    getal = staven[k].Count(l => l.Visible).ToString();
                else if (n == 5 || n == 6)
                    getal = new[] { form.term1, form.term2, form.term3, form.term4 }[k].Text.Substring(0, 1);
                else if (n == 7)
                    getal = (int.Parse(new[] { form.som1, form.som2, form.som3, form.som4 }[k].Text) * (k % 2 == 0 ? 10 : 1)).ToString();
                else
                    getal = new[] { form.som1x, form.som2x, form.som3x, form.som4x }[k].Text;
                vak.Text = getal;
                Tick(form.Timer100);
                Tick(form.Timer1500);
                // btOef shows after the last box of a pair and must be clicked to go on.
                if (form.btOef.Visible)
                    Click(form.btOef);
            }
        }

        [Fact]
        public void ExercisesFourToEightTakeTheDigitsOfTheMirrorNumbersToTheEvaluationAndResult()
        {
            var form = Begin();
            var menu = new[] { form.mn4, form.mn5, form.mn6, form.mn7, form.mn8 };
            var teller = new[] { form.lbTel4, form.lbTel5, form.lbTel6, form.lbTel7, form.lbTel8 };
            for (int n = 4; n <= 8; n++)
            {
                Kies(form, menu[n - 4]);
                Typ(form, n, 0);
                // 40 right answers leave the counter at 51, because step 48 jumps by 3.
                Assert.Equal("51", teller[n - 4].Text);
                Assert.True(form.evaluatiepanel.Visible);
                Assert.True(form.picBlij.Visible);
                AssertResult(n + "-HONDERDREEKS", 40, 0, "+");
            }
            // After the eighth exercise the evaluation tells the pupil to stop.
            Assert.Equal("Je mag stoppen.", form.lbEv3.Text);
            form.Close();
        }

        [Fact]
        public void OneMistakeIsBravoThreeStillPassFourDoNot()
        {
            var form = Begin();
            // Grades for exercise 5: 1 mistake still gives picBlij, 3 give picFier with "+", and 4
            // give picSip with "-".
            foreach (int fouten in new[] { 1, 3, 4 })
            {
                Kies(form, form.mn5);
                Typ(form, 5, fouten);
                Assert.Equal(fouten.ToString(), form.lbFout.Text);
                Assert.Equal(fouten == 1, form.picBlij.Visible);
                Assert.Equal(fouten == 3, form.picFier.Visible);
                Assert.Equal(fouten == 4, form.picSip.Visible);
                AssertResult("5-HONDERDREEKS", 40, fouten, fouten == 4 ? "-" : "+");
            }
            // After a failed exercise the evaluation names the exercise to choose again.
            Assert.Equal("Kies nu in het menu opnieuw  nummer 5.", form.lbEv3.Text);
            form.Close();
        }

        [Fact]
        public void SoundButtonsTurnTheCorrectionSoundOffAndOn()
        {
            var form = Begin();
            Click(form.btAan);
            Assert.True(form.uit.Visible);
            Assert.True(form.btUit.Visible);
            Click(form.lb20);
            Tick(form.Timer100);
            // While uit shows, no sound is set, so audio.URL stays empty.
            Assert.Equal("", form.audio.URL);
            Click(form.btUit);
            Assert.True(form.aan.Visible);
            Click(form.lb20);
            Tick(form.Timer100);
            // After btUit, the wrong click loads the fout1.wav sound.
            Assert.EndsWith("fout1.wav", form.audio.URL);
            form.Close();
        }

        [Fact]
        public void ReportStartsRapportW()
        {
            var form = Begin();
            Assert.True(StartsOnClick(form.mnRapport, "Rapport-w.exe"));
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
            Assert.True(form.btSluiten.Visible);
            Click(form.btSluiten);
            Assert.False(form.auteurspanel.Visible);
            form.Close();
        }

        [Fact]
        public void StopEndsTheProgram()
        {
            // Runs the built program through typed keys and clicks, and passes when clicking
            // btStop ends it.
            Assert.True(EndsOnClick<honderdreeks>(@"C:\Cyrono-cd\wiskunde\17-Honderdreeks.exe", f => f.tbNaam, f => "type Tim",
                                                 f => "key Tab", f => "type Peeters", f => f.btSluit, f => f.btStop));
        }
    }
}
