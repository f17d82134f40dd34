/*
 * Runs the honderdreeks form as the main window with visual styles on.
 */
using System;
using System.Windows.Forms;

namespace Honderdreeks
{
    static class Program
    {
        [STAThread]
        static void Main()
        {
            Application.EnableVisualStyles();
            Application.Run(new honderdreeks());
        }
    }
}
