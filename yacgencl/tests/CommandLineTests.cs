/*
 * Runs the built command line program as a child process under Mono and checks the text it prints
 * to standard output, once with no arguments and once with a parameter file that does not exist.
 * Each argument is wrapped in double quotes, so a path containing spaces stays one argument.
 */
using System;
using System.Diagnostics;
using System.IO;
using Xunit;

public class CommandLineTests
{
    /// <summary>Runs yacgencl.exe, built beside the tests, under Mono; returns what it printed.</summary>
    internal static string RunCommandLine(params string[] arguments)
    {
        var start = new ProcessStartInfo("mono")
        {
            Arguments = "yacgencl.exe " + string.Join(" ", Array.ConvertAll(arguments, a => "\"" + a + "\"")),
            WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory,
            UseShellExecute = false,
            RedirectStandardOutput = true,
        };
        start.EnvironmentVariables["MONO_IOMAP"] = "all";
        start.EnvironmentVariables.Remove("DISPLAY"); // the command line runs with no display
        using (var process = Process.Start(start))
        {
            // Reading all output before waiting keeps the child from blocking on a full output
            // pipe.
            string output = process.StandardOutput.ReadToEnd();
            process.WaitForExit();
            return output;
        }
    }

    [Fact]
    public void WithoutArgumentsItPrintsItsUsage()
    {
        Assert.Contains("yacgencl gprfile.gpr (key1 value1", RunCommandLine());
    }

    [Fact]
    public void AGenerationFileThatIsNotThereIsNamed()
    {
        Assert.Contains("Can't find property file missing.gpr", RunCommandLine("missing.gpr"));
    }
}
