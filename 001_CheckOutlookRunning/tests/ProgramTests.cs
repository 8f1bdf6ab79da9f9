/*
 * Tests the program end to end. Each test may start a renamed copy of sleep, runs the program
 * under mono, uses xdotool to find its Setup box and press a key, and then checks the exit code.
 * The office field is per test instance, and Dispose kills that process if it is still alive so no
 * copy outlives its test.
 */
using System;
using System.Diagnostics;
using System.IO;
using Xunit;

namespace CheckOutlookRunning.Tests
{
    // Runs the program as the installer does, under the X display the test run provides; a copy
    // of sleep named outlook or winword stands for the running Office program.
    public class ProgramTests : IDisposable
    {
        static readonly string Exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CheckOutlookRunning.exe");
        Process office;

        static Process Run(string arguments)
        {
            return Process.Start(new ProcessStartInfo("mono", "\"" + Exe + "\" " + arguments) { UseShellExecute = false });
        }

        void StartOffice(string name)
        {
            // A fresh directory for each copy keeps copies from colliding while the file keeps the
            // exact process name.
            string copy = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"), name);
            Directory.CreateDirectory(Path.GetDirectoryName(copy));
            File.Copy("/bin/sleep", copy);
            // 300 seconds outlives every 30-second wait below.
            office = Process.Start(copy, "300");
        }

        // Waits for the "Setup" box, then does what the arguments add (focus it and press a key).
        static void OnBox(string then = "")
        {
            // --sync blocks until a window titled exactly Setup appears; redirecting output keeps
            // the printed window ids out of the test log.
            using (var xdotool = Process.Start(new ProcessStartInfo("xdotool", "search --sync --name ^Setup$ " + then) { UseShellExecute = false, RedirectStandardOutput = true }))
                Assert.True(xdotool.WaitForExit(30000), "no Setup box showed");
        }

        static void Press(string key)
        {
            OnBox("windowfocus --sync key " + key);
        }

        static int ExitCode(Process program)
        {
            Assert.True(program.WaitForExit(30000), "the program did not end");
            return program.ExitCode;
        }

        public void Dispose()
        {
            // Null when the test started no office; already exited when the retry test killed it.
            if (office != null && !office.HasExited)
            {
                office.Kill();
                office.WaitForExit();
            }
        }

        [Fact]
        public void NoOfficeRunningExitsAtOnce()
        {
            Assert.Equal(0, ExitCode(Run("")));
        }

        [Fact]
        public void CommitOnlyWarnsAndGoesOn()
        {
            StartOffice("outlook");
            var program = Run("commit");
            Press("Return");
            Assert.Equal(0, ExitCode(program));
        }

        [Fact]
        public void CancelGivesMinusOne()
        {
            StartOffice("winword");
            var program = Run("");
            Press("Escape");
            Assert.Equal(255, ExitCode(program)); // Environment.Exit(-1), as Linux reports it
        }

        [Fact]
        public void RetryChecksAgainOnceOfficeIsClosed()
        {
            StartOffice("outlook");
            var program = Run("");
            OnBox();
            // Killed before Return so the retry finds nothing running.
            office.Kill();
            office.WaitForExit();
            Press("Return");
            Assert.Equal(0, ExitCode(program));
        }
    }
}
