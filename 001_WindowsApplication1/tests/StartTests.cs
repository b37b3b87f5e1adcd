/*
 * Starts the app under mono and polls xdotool's list of visible top-level window ids, expecting
 * exactly two new ones while the process keeps running; the process is killed either way.
 */
using System;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Threading;
using Xunit;

// Runs Infosys.exe under Mono on the X display of the test run.
public class StartTests
{
    /// <summary>
    /// Name of the folder above the test output, such as Debug, so the app is taken from the same
    /// build configuration.
    /// </summary>
    static readonly string Config = new DirectoryInfo(AppContext.BaseDirectory).Parent.Name;
    static readonly string InfosysExe = Path.GetFullPath(Path.Combine(AppContext.BaseDirectory,
        "..", "..", "..", "..", "src", "bin", Config, "net48", "Infosys.exe"));

    // The visible windows straight under the root; Counter and Encounter have no titles to search by.
    static string[] TopWindows()
    {
        var info = new ProcessStartInfo("xdotool", "search --onlyvisible --maxdepth 1 --name \"\"") { RedirectStandardOutput = true };
        using var tool = Process.Start(info);
        var output = tool.StandardOutput.ReadToEnd();
        tool.WaitForExit();
        return output.Split('\n', StringSplitOptions.RemoveEmptyEntries);
    }

    [Fact]
    public void OpensCounterAndEncounter()
    {
        var before = TopWindows();
        using var infosys = Process.Start("mono", $"\"{InfosysExe}\"");
        try
        {
            string[] opened = [];
            // Up to 60 polls half a second apart, about 30 seconds, ending early once two new
            // windows show.
            for (var tries = 0; tries < 60 && opened.Length < 2; tries++)
            {
                Thread.Sleep(500);
                opened = TopWindows().Except(before).ToArray();
            }
            Assert.Equal(2, opened.Length);
            Assert.False(infosys.HasExited);
        }
        finally
        {
            // Killed in finally so a failed assertion doesn't leave the app running.
            infosys.Kill();
        }
    }
}
