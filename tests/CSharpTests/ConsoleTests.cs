/*
 * Starts the built exercise2.exe under mono from the test output folder and checks that it prints
 * exactly one line and exits with code 0.
 */
using System;
using System.Diagnostics;
using System.IO;
using Xunit;

namespace CSharpTests
{
    public class ConsoleTests
    {
        [Fact]
        public void Exercise2PrintsThatItRuns()
        {
            var info = new ProcessStartInfo("mono", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "exercise2.exe"))
            {
                UseShellExecute = false,
                RedirectStandardOutput = true
            };
            using (var program = Process.Start(info))
            {
                // ReadToEnd blocks until the child closes its output, so the whole output is
                // collected before the wait for exit.
                Assert.Equal("Console application is running." + Environment.NewLine, program.StandardOutput.ReadToEnd());
                // The ten-second limit stops a hung child from stalling the test run.
                Assert.True(program.WaitForExit(10000));
                Assert.Equal(0, program.ExitCode);
            }
        }
    }
}
