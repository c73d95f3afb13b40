using System.Diagnostics;
using System.Text;

using Xunit;

/// <summary>
/// The built program in a pseudo-terminal (util-linux's script), with two stand-in boards, driven
/// by the keys its screen lists.
/// </summary>
public class ConsoleKeysTests
{
    private readonly StringBuilder screen = new();

    private string Screen() {
        lock (screen) return screen.ToString();
    }

    /// <summary>
    /// Splitting on the prompt gives one more piece than there are prompts, so two prompts give
    /// three pieces and a count of 2.
    /// </summary>
    private int Prompts() => Screen().Split("Enter option: ").Length - 1;

    /// <summary>
    /// Waits until the text shows, for at most 30 seconds (Space's write waits 15 of them).
    /// </summary>
    private bool WaitFor(Func<bool> shown) {
        for (DateTime until = DateTime.Now.AddSeconds(30); DateTime.Now < until; Thread.Sleep(50))
            if (shown()) return true;
        return false;
    }

    private Process Start(string boards) {
        // The -q flag keeps script quiet, -f flushes its output at once, -e passes on the
        // program's exit code and -c runs the command. The typescript goes to /dev/null, and stty
        // fixes the screen at 120 columns by 50 rows.
        ProcessStartInfo start = new("script", ["-qfec", $"stty cols 120 rows 50; exec dotnet '{Path.Combine(AppContext.BaseDirectory, "DemoUSBConsole.dll")}'", "/dev/null"]) {
            RedirectStandardInput = true,
            RedirectStandardOutput = true,
        };
        start.Environment["TERM"] = "xterm";
        start.Environment["DALTALIN_USB_BOARDS"] = boards;
        Process program = Process.Start(start)!;
        Task.Run(() => {
            char[] buffer = new char[4096];
            for (int n; (n = program.StandardOutput.Read(buffer, 0, buffer.Length)) > 0;)
                lock (screen) screen.Append(buffer, 0, n);
        });
        return program;
    }

    private static void Escape(Process program) {
        program.StandardInput.Write("\u001b");
        program.StandardInput.Flush();
        Assert.True(program.WaitForExit(10000), "Esc ends the program");
        Assert.Equal(0, program.ExitCode);
    }

    [Fact]
    public void KeysWriteReadAndChooseTheBoards() {
        using Process program = Start("USB-OPT8 A:1.2;USB-OPT8 B:2.0");
        void Key(string keys) {
            // The count is read before the keys are written, so a prompt printed quickly is not
            // missed.
            int prompts = Prompts();
            program.StandardInput.Write(keys);
            program.StandardInput.Flush();
            Assert.True(WaitFor(() => Prompts() > prompts), $"no prompt after {keys}: {Screen()}");
        }
        try {
            Assert.True(WaitFor(() => Screen().Contains("Device(s) connected: USB-OPT8 A, USB-OPT8 B")), Screen());

            Key("\u001b[A");
            Key(" ");
            Key("\u001bOP");
            Assert.Contains("Output1=1, Input1=1", Screen());
            Assert.Contains("Output8=1, Input8=1", Screen());

            Key("\u001b[C");
            Key("\u001b[18~");
            // Skipping the first piece leaves one piece per occurrence, so "Version 2.0 " must
            // show exactly once.
            Assert.Single(Screen().Split("Version 2.0 ").Skip(1));
            Assert.Contains("Device USB-OPT8 B ", Screen());

            // F8 switches the watchdog on, F9 off again.
            string Watchdog() => Screen().Split("WatchDog Timeout: ")[^1];
            // Watchdog reads the text after the last timeout label, so each check sees the newest
            // state.
            Key("\u001b[19~");
            Assert.True(WaitFor(() => Watchdog().StartsWith("Active")), Screen());
            Key("\u001b[20~");
            Assert.True(WaitFor(() => Watchdog().StartsWith("Not Active")), Screen());

            Escape(program);
        } finally {
            // This kills script and the program under it when a check fails before Esc.
            if (!program.HasExited) program.Kill(true);
        }
    }

    [Fact]
    public void StartWithNoBoardWaitsForEsc() {
        using Process program = Start("");
        try {
            Assert.True(WaitFor(() => Screen().Contains("No device connected")), Screen());
            Escape(program);
        } finally {
            if (!program.HasExited) program.Kill(true);
        }
    }
}
