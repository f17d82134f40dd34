/*
 * Entry point: enables visual styles, then runs a wisdoel2a form as the main window until it
 * closes.
 */
using System;
using System.Windows.Forms;

namespace Wiskundedoelstellingen_2a
{
    static class Program
    {
        [STAThread]
        static void Main()
        {
            Application.EnableVisualStyles();
            Application.Run(new wisdoel2a());
        }
    }
}
