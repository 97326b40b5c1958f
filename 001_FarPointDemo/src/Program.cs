using System;
using System.Windows.Forms;

namespace FpWinEntry
{
    static class Program
    {
        /// <summary>
        /// Starts the demo: the main window, which opens the orders list.
        /// </summary>
        [STAThread]
        static void Main()
        {
            Application.EnableVisualStyles();
            Application.SetCompatibleTextRenderingDefault(false);
            Application.Run(new FarPoint.Demo.MainForm());
        }
    }
}
