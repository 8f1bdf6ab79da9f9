/*
 * Holds a setup step while any process named outlook or winword is running, asking the user to
 * close them and checking again after each prompt; it exits with code 0 once none remain.
 */
using System;
using System.Linq;
using System.Windows.Forms;
using System.Diagnostics;

namespace CheckOutlookRunning
{
    static class Program
    {
        /// <summary>
        /// The main entry point for the application.
        /// </summary>
        [STAThread]
        static void Main()
        {
            Application.EnableVisualStyles();

            // Process names are matched without the .exe extension. The check runs again on each
            // pass, so Retry picks up applications closed in the meantime.
            while (Process.GetProcessesByName("outlook").Length > 0 || Process.GetProcessesByName("winword").Length > 0)
            {
                // If "commit" appears anywhere in the command line, the user is only told to
                // restart Outlook, and the loop breaks to exit with 0 even though the applications
                // are still open.
                if (Environment.CommandLine.Contains("commit"))
                {
                    MessageBox.Show("There are office application instances running on this machine. The installation of Outlook Addin will continue." + Environment.NewLine +
                        "Please restart Outlook for the changes to take effect."
                    , "Setup", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification);
                    break;
                }
                if (DialogResult.Cancel == MessageBox.Show("Please close all office applications before continuing." + "\t",
                "Setup", MessageBoxButtons.RetryCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification))
                {
                    // Cancel ends the process with exit code -1, which distinguishes it from the
                    // exit code 0 below.
                    Environment.Exit(-1);
                }
            }
            Environment.Exit(0);
        }
    }
}
