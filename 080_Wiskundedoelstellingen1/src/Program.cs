/*
 * Starts the application with visual styles and runs a wisdoel1 form as its main window.
 */
using System;
using System.Windows.Forms;

namespace Wiskundedoelstellingen_1
{
    static class Program
    {
        [STAThread]
        static void Main()
        {
            Application.EnableVisualStyles();
            Application.Run(new wisdoel1());
        }
    }
}
