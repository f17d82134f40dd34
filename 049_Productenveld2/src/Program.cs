/*
 * Runs the productenveld_2 form as the main window with visual styles on.
 */
using System;
using System.Windows.Forms;

namespace Productenveld_2
{
    static class Program
    {
        [STAThread]
        static void Main()
        {
            Application.EnableVisualStyles();
            Application.Run(new productenveld_2());
        }
    }
}
