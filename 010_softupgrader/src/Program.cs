using System;
using System.Windows.Forms;

namespace soft_upgrader
{
    static class Program
    {
        /// <summary>The add-on activation program: its only form is ActivationForm.</summary>
        [STAThread]
        static void Main()
        {
            Application.EnableVisualStyles();
            Application.SetCompatibleTextRenderingDefault(false);
            Application.Run(new ActivationForm());
        }
    }
}
