/*
 * xUnit tests that drive the wisdoel2b form through the FormTest helpers and check which page
 * panel shows after each click or timer tick. Pages and Shown turn "which panel is visible" into
 * one index, so the tests can compare it as a number. Each test opens its own form and closes it
 * at the end. The last test instead gives EndsOnClick the program path and a way to pick a button
 * or menu entry.
 */
using System.Diagnostics;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using Wiskundedoelstellingen_2b;
using Xunit;
using static Cyrono.Testing.FormTest;

namespace Wiskundedoelstellingen2b.Tests
{
    public class WisdoelTests
    {
        /// <summary>
        /// EndsOnClick gets this path in every case of the last test, next to the form type.
        /// </summary>
        private const string Program = @"C:\Cyrono-cd\Wiskundeoverzicht\Wiskundedoelstellingen-2b.exe";

        /// <summary>
        /// The order matters: Shown adds one to each position here, and the loops index these pages
        /// in step with their button arrays.
        /// </summary>
        private static Panel[] Pages(wisdoel2b f) => new[] { f.Panel31, f.Panel32, f.Panel33, f.Panel34, f.Panel35, f.Panel36, f.Panel37,
                                                           f.Panel38, f.Panel39, f.Panel40, f.Panel41, f.Panel42, f.Panel43 };

        // The one page panel (0 = the overview, 1 = Panel31, ...) that shows.
        private static int Shown(wisdoel2b f)
        {
            // Panel0 goes first, so Panel31 gets index 1 and Panel43 gets 13. If only Panel35 is
            // visible, Select yields -1 everywhere except 5, and the result is [5].
            var shown = new[] { f.Panel0 }.Concat(Pages(f)).Select((p, i) => p.Visible ? i : -1).Where(i => i >= 0).ToArray();
            // Fails when no panel is visible or more than one is, so every caller also checks that
            // the pages exclude each other.
            Assert.Single(shown);
            return shown[0];
        }

        [Fact]
        public void WindowOpensOnTheOverviewWithItsInfoPanel()
        {
            var form = Open<wisdoel2b>();
            Assert.Equal(0, Shown(form));
            Assert.True(form.infopanel0.Visible);
            // The panel is moved away first, so that only the timer tick can bring it back to (10,
            // 32).
            form.Panel0.Location = new Point(0, 0);
            Tick(form.Timer1);
            Assert.Equal(new Point(10, 32), form.Panel0.Location);
            Assert.Equal(new Point(272, 285), form.infopanel0.Location);
            Click(form.btSluiten);
            Assert.False(form.infopanel0.Visible);
            form.Close();
        }

        [Fact]
        public void EachOverviewEntryShowsItsPageAndOverzichtReturns()
        {
            var form = Open<wisdoel2b>();
            var ov = new[] { form.ov1, form.ov2, form.ov3, form.ov4, form.ov5, form.ov6, form.ov7, form.ov8, form.ov9, form.ov10,
                             form.ov11, form.ov12, form.ov13 };
            var overzicht = new[] { form.btOverzicht31, form.btOverzicht32, form.btOverzicht33, form.btOverzicht34, form.btOverzicht35,
                                    form.btOverzicht36, form.btOverzicht37, form.btOverzicht38, form.btOverzicht39, form.btOverzicht40,
                                    form.btOverzicht41, form.btOverzicht42, form.btOverzicht43 };
            for (int i = 0; i < 13; i++)
            {
                // For i = 0, ov1 must show Panel31 (index 1) and place it where the overview
                // stood.
                Click(ov[i]);
                Assert.Equal(i + 1, Shown(form));
                Assert.Equal(new Point(10, 32), Pages(form)[i].Location);
                Assert.False(form.infopanel0.Visible);
                Click(overzicht[i]);
                Assert.Equal(0, Shown(form));
            }
            form.Close();
        }

        [Fact]
        public void VolgendeAndVorigeWalkThePagesInOrder()
        {
            var form = Open<wisdoel2b>();
            var volgende = new[] { form.btVolgende31, form.btVolgende32, form.btVolgende33, form.btVolgende34, form.btVolgende35,
                                   form.btVolgende36, form.btVolgende37, form.btVolgende38, form.btVolgende39, form.btVolgende40,
                                   form.btVolgende41, form.btVolgende42, form.btVolgende43 };
            var vorige = new[] { form.btVorige31, form.btVorige32, form.btVorige33, form.btVorige34, form.btVorige35,
                                 form.btVorige36, form.btVorige37, form.btVorige38, form.btVorige39, form.btVorige40,
                                 form.btVorige41, form.btVorige42, form.btVorige43 };
            // The walk starts on Panel31, so each Volgende button clicked belongs to the page that
            // the previous click showed.
            Click(form.ov1);
            for (int i = 0; i < 13; i++)
            {
                Click(volgende[i]);
                // For i = 11, btVolgende42 shows Panel43 (13), and for i = 12, btVolgende43
                // returns to 0.
                Assert.Equal(i < 12 ? i + 2 : 0, Shown(form));  // after the last page: the overview
            }
            Click(form.ov13);
            for (int i = 12; i >= 0; i--)
            {
                Click(vorige[i]);
                // btVorige43 at i = 12 shows Panel42 (12), down to btVorige31 at i = 0, which
                // shows the overview.
                Assert.Equal(i, Shown(form));  // before the first page: the overview
            }
            form.Close();
        }

        [Fact]
        public void WebsitePanelOpensAndCloses()
        {
            var form = Open<wisdoel2b>();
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
            var form = Open<wisdoel2b>();
            // Each StartInfo gets its own argument, and the same string goes to StartsOnClick for
            // the matching button, so each button is checked against its own process.
            form.Process1.StartInfo = new ProcessStartInfo("sleep", "31.088") { UseShellExecute = false };
            form.Process2.StartInfo = new ProcessStartInfo("sleep", "32.088") { UseShellExecute = false };
            form.Process3.StartInfo = new ProcessStartInfo("sleep", "33.088") { UseShellExecute = false };
            Assert.True(StartsOnClick(form.btOpOf, "31.088"));
            Assert.True(StartsOnClick(form.btPdf, "32.088"));
            Assert.True(StartsOnClick(form.btWord, "33.088"));
            form.Close();
        }

        // A menu entry is clicked where it stands on the menu strip.
        private static string Where(wisdoel2b f, ToolStripItem item)
        {
            // This is the centre of the item in menu-strip coordinates, turned into screen
            // coordinates. For example, Bounds.X 40 and Width 60 give x 70 before the conversion.
            var p = f.MenuStrip1.PointToScreen(new Point(item.Bounds.X + item.Width / 2, item.Bounds.Y + item.Height / 2));
            return $"mousemove {p.X} {p.Y} sleep 0.5 click 1";
        }

        [Fact]
        public void SluitenAndStopEndTheProgram()
        {
            // The button is passed directly, while the menu entries go through Where as a pointer
            // script, because they are ToolStripItems and not controls.
            Assert.True(EndsOnClick<wisdoel2b>(Program, f => f.btSluit0));
            Assert.True(EndsOnClick<wisdoel2b>(Program, f => Where(f, f.mnSluit)));
            Assert.True(EndsOnClick<wisdoel2b>(Program, f => Where(f, f.mnStop)));
        }
    }
}
