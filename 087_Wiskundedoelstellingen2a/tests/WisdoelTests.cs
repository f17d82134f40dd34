/*
 * xUnit tests that open a wisdoel2a form with the Cyrono.Testing.FormTest helpers and drive it
 * with clicks and timer ticks. Pages lists the page panels in page order, and Shown turns the
 * form's state into one page number after checking that exactly one panel is visible. Navigation
 * tests compare those numbers. The process tests swap the start info for sleep commands before
 * clicking. The closing tests run the program file at a fixed path.
 */
using System.Diagnostics;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using Wiskundedoelstellingen_2a;
using Xunit;
using static Cyrono.Testing.FormTest;

namespace Wiskundedoelstellingen2a.Tests
{
    public class WisdoelTests
    {
        /// <summary>
        /// Path handed to EndsOnClick with each thing to click.
        /// </summary>
        private const string Program = @"C:\Cyrono-cd\Wiskundeoverzicht\Wiskundedoelstellingen-2a.exe";

        // Page n is Panel(n+15).
        private static Panel[] Pages(wisdoel2a f) => new[] { f.Panel16, f.Panel17, f.Panel18, f.Panel19, f.Panel20, f.Panel21, f.Panel22,
                                                           f.Panel23, f.Panel24, f.Panel25, f.Panel26, f.Panel27, f.Panel28, f.Panel29, f.Panel30 };

        // The one page (0 = the overview) that shows.
        private static int Shown(wisdoel2a f)
        {
            // Concat puts Panel0 at index 0, so page n lands at index n. Visible panels keep their
            // index and the rest become -1 and are dropped. With only Panel18 visible the result
            // is [3].
            var shown = new[] { f.Panel0 }.Concat(Pages(f)).Select((p, i) => p.Visible ? i : -1).Where(i => i >= 0).ToArray();
            // Fails when no panel, or more than one, is visible.
            Assert.Single(shown);
            return shown[0];
        }

        [Fact]
        public void WindowOpensOnTheOverviewWithItsInfoPanel()
        {
            var form = Open<wisdoel2a>();
            Assert.Equal(0, Shown(form));
            Assert.True(form.infopanel1.Visible);
            // Moves both panels away so that the next assertions show one timer tick puts them
            // back.
            form.Panel0.Location = new Point(0, 0);
            form.infopanel1.Location = new Point(0, 0);
            Tick(form.Timer1);
            Assert.Equal(new Point(10, 32), form.Panel0.Location);
            Assert.Equal(new Point(260, 254), form.infopanel1.Location);
            // The info panel's own Sluiten button must hide it.
            Click(form.btSluiten);
            Assert.False(form.infopanel1.Visible);
            form.Close();
        }

        [Fact]
        public void EachOverviewEntryShowsItsPageAndOverzichtReturns()
        {
            var form = Open<wisdoel2a>();
            var ov = new[] { form.ov1, form.ov2, form.ov3, form.ov4, form.ov5, form.ov6, form.ov7, form.ov8, form.ov9, form.ov10,
                             form.ov11, form.ov12, form.ov13, form.ov14, form.ov15 };
            var overzicht = new[] { form.btOverzicht1, form.btOverzicht2, form.btOverzicht3, form.btOverzicht4, form.btOverzicht5,
                                    form.btOverzicht6, form.btOverzicht7, form.btOverzicht8, form.btOverzicht9, form.btOverzicht10,
                                    form.btOverzicht11, form.btOverzicht12, form.btOverzicht13, form.btOverzicht14, form.btOverzicht15 };
            for (int i = 0; i < 15; i++)
            {
                // Entry i+1 must show page i+1 at (10,32) and hide the info panel; its Overzicht
                // must return to the overview.
                Click(ov[i]);
                Assert.Equal(i + 1, Shown(form));
                Assert.Equal(new Point(10, 32), Pages(form)[i].Location);
                Assert.False(form.infopanel1.Visible);
                Click(overzicht[i]);
                Assert.Equal(0, Shown(form));
            }
            form.Close();
        }

        [Fact]
        public void VolgendeAndVorigeWalkThePagesInOrder()
        {
            var form = Open<wisdoel2a>();
            var volgende = new[] { form.btVolgende1, form.btVolgende2, form.btVolgende3, form.btVolgende4, form.btVolgende5,
                                   form.btVolgende6, form.btVolgende7, form.btVolgende8, form.btVolgende9, form.btVolgende10,
                                   form.btVolgende11, form.btVolgende12, form.btVolgende13, form.btVolgende14, form.btVolgende15 };
            var vorige = new[] { form.btVorige1, form.btVorige2, form.btVorige3, form.btVorige4, form.btVorige5,
                                 form.btVorige6, form.btVorige7, form.btVorige8, form.btVorige9, form.btVorige10,
                                 form.btVorige11, form.btVorige12, form.btVorige13, form.btVorige14, form.btVorige15 };
            Click(form.ov1);
            for (int i = 0; i < 15; i++)
            {
                Click(volgende[i]);
                // At i = 0, Volgende on page 1 shows page 2. At i = 14, Volgende on page 15 shows
                // the overview, numbered 0.
                Assert.Equal(i < 14 ? i + 2 : 0, Shown(form));  // after the last page: the overview
            }
            // The walk back starts from the last page.
            Click(form.ov15);
            for (int i = 14; i >= 0; i--)
            {
                Click(vorige[i]);
                // At i = 14, Vorige on page 15 shows page 14. At i = 0, Vorige on page 1 shows the
                // overview.
                Assert.Equal(i, Shown(form));  // before the first page: the overview
            }
            form.Close();
        }

        [Fact]
        public void WebsitePanelOpensAndCloses()
        {
            var form = Open<wisdoel2a>();
            Click(form.webstek);
            Assert.True(form.webpanel.Visible);
            Assert.Equal(new Point(10, 0), form.webpanel.Location);
            Click(form.btCyronoStop);
            Assert.False(form.webpanel.Visible);
            form.Close();
        }

        // The programs behind OpOf, Pdf and Word are named nowhere; a stand-in shows that each label starts its own.
        [Fact]
        public void OpOfPdfAndWordStartTheirProcesses()
        {
            var form = Open<wisdoel2a>();
            // UseShellExecute false runs the sleep file directly. Each process gets its own
            // argument, so each label is checked against its own start.
            form.Process1.StartInfo = new ProcessStartInfo("sleep", "31.087") { UseShellExecute = false };
            form.Process2.StartInfo = new ProcessStartInfo("sleep", "32.087") { UseShellExecute = false };
            form.Process3.StartInfo = new ProcessStartInfo("sleep", "33.087") { UseShellExecute = false };
            Assert.True(StartsOnClick(form.btOpOf, "31.087"));
            Assert.True(StartsOnClick(form.btPdf, "32.087"));
            Assert.True(StartsOnClick(form.btWord, "33.087"));
            form.Close();
        }

        // Vervolg starts the follow-up overview (a stand-in here) and then closes this window.
        [Fact]
        public void VervolgStartsTheFollowUpAndCloses()
        {
            var form = Open<wisdoel2a>();
            form.Process4.StartInfo = new ProcessStartInfo("sleep", "34.087") { UseShellExecute = false };
            // The follow-up process must start and the window must then be disposed.
            Assert.True(StartsOnClick(form.btVervolg, "34.087"));
            Assert.True(form.IsDisposed);
        }

        // A menu entry is clicked where it stands on the menu strip.
        private static string Where(wisdoel2a f, ToolStripItem item)
        {
            // Centre of the item's bounds in menu-strip coordinates, turned into screen
            // coordinates. Bounds at (4,2) of size 50x20 give (29,12) plus the strip's screen
            // origin.
            var p = f.MenuStrip1.PointToScreen(new Point(item.Bounds.X + item.Width / 2, item.Bounds.Y + item.Height / 2));
            // Moves the pointer there, waits half a second, then clicks button 1.
            return $"mousemove {p.X} {p.Y} sleep 0.5 click 1";
        }

        [Fact]
        public void SluitenAndStopEndTheProgram()
        {
            // The overview's Sluiten button and both menu items must each end the running program.
            Assert.True(EndsOnClick<wisdoel2a>(Program, f => f.btSluit0));
            Assert.True(EndsOnClick<wisdoel2a>(Program, f => Where(f, f.mnSluit)));
            Assert.True(EndsOnClick<wisdoel2a>(Program, f => Where(f, f.mnStop)));
        }
    }
}
