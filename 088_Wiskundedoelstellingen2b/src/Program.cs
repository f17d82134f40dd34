/*
 * Entry point: enables visual styles, then runs a wisdoel2b form as the main window until it
 * closes.
 */
using System;
using System.Windows.Forms;

namespace Wiskundedoelstellingen_2b
{
    static class Program
    {
        [STAThread]
        static void Main()
        {
            Application.EnableVisualStyles();
            Application.Run(new wisdoel2b());
        }
    }
}
