/*
 * Starts the application by running a PLC_Configurator window on an STA thread.
 */
using System;
using System.Windows.Forms;

namespace ArduinoPLCConfiguator
{
    internal static class Program
    {
        [STAThread]
        private static void Main()
        {
            Application.Run(new PLC_Configurator());
        }
    }
}
