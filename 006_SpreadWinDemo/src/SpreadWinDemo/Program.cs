using System;
using System.Windows.Forms;

namespace SpreadWinDemo
{
    /// <summary>
    /// Starts the demo program on its launcher window.
    /// </summary>
    static class Program
    {
        [STAThread]
        static void Main()
        {
            Application.EnableVisualStyles();
            Application.SetCompatibleTextRenderingDefault(false);
            Application.Run(new Launcher());
        }
    }
}
