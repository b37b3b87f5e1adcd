/*
 * Shows an Encounter window modelessly, then runs the message loop until the Counter form closes.
 */
using System;
using System.Windows.Forms;

namespace WindowsApplication1
{
    static class Program
    {
        [STAThread]
        static void Main()
        {
            Application.EnableVisualStyles();
            new Encounter().Show();
            Application.Run(new Counter());
        }
    }
}
