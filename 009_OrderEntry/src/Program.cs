/*
 * Start of the order entry program: runs the main window.
 */
using System;
using System.Windows.Forms;

namespace OrderEntry
{
    static class Program
    {
        [STAThread]
        static void Main()
        {
            Application.EnableVisualStyles();
            Application.Run(new OrderEntry.fpOrderEntry.fpOrderEntry());
        }
    }
}
