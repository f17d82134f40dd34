/*
 * Starts the deeltallenveld_2 form on a single-threaded apartment thread with visual styles
 * enabled.
 */
using System;
using System.Windows.Forms;

namespace Deeltallenveld_2
{
    static class Program
    {
        [STAThread]
        static void Main()
        {
            Application.EnableVisualStyles();
            Application.Run(new deeltallenveld_2());
        }
    }
}
