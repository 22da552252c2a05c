/*
 * Starts the sensor test window with visual styles on a single-threaded apartment thread.
 */
using System;
using System.Windows.Forms;

namespace BelriLia
{
    static class Program
    {
        [STAThread]
        static void Main()
        {
            // Must run before any form or control is created.
            Application.EnableVisualStyles();
            Application.Run(new RgrTest_Tabbed());
        }
    }
}
