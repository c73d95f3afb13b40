using System.Collections.Generic;

using Daltalin.USB.Devices;

namespace Daltalin.DemoUSBConsole
{
    /// <summary>
    /// Console layout helper; every write goes through absolute cursor positions, and LastRow
    /// tracks where the next status block should start.
    /// </summary>
    public static class Screen
    {
        /// <summary>
        /// The lastrow written in the cosole
        /// </summary>
        public static int LastRow;

        /// <summary>
        /// Write the initial instructions
        /// </summary>
        public static void WriteScreen() {
            Console.Clear();
            Console.WriteLine("Demo Daltalin USB library");
            Console.WriteLine("");
            Console.WriteLine("ESC: Quit the app");
            Console.WriteLine("F1: Read the status of all USB devices");
            Console.WriteLine("Right Arrow key: Open the next USB device in the list of devices");
            Console.WriteLine("Left Arrow key: Open the previous USB device in the list of devices");
            Console.WriteLine("Up Arrow key: Change the state of all output bits to 1");
            Console.WriteLine("Down Arrow key: Change the state of all output bits to 0");
            Console.WriteLine("Space bar: Write the output bits in the current USB Device and then read all the input bits");
            Console.WriteLine("Enter: Write the current desired value of the outputs and then exit");
            Console.WriteLine("");
            // Matches the twelve lines written above (rows 0 to 11), so later blocks placed
            // relative to LastRow land below the instructions.
            LastRow = 12;
        }

        /// <summary>
        /// Write all devices connected
        /// </summary>
        /// <param name="devices">List of connected devices</param>
        /// <param name="currentDevice">Device selected</param>
        public static void WriteDevices(List<USBDevice> devices, USBDevice currentDevice) {
            // Fixed row, independent of LastRow, so the device list always overwrites itself in
            // place instead of scrolling down.
            const int row = 19;
            // Blanks the full row first because a shorter list would otherwise leave the tail of
            // the previous, longer text visible.
            WriteAt(row, 0, new String(' ', Console.WindowWidth));
            if (devices.Count > 0) {
                string deviceNames = "";
                foreach (USBDevice device in devices) {
                    // The prefix is added only for the first name; later names get a comma
                    // separator. For names A and B the result is "Device(s) connected: A, B".
                    deviceNames += (deviceNames == "" ? "Device(s) connected: " : ", ") + device.Info.Name;
                }
                WriteAt(row, 0, deviceNames);
                LastRow = row;
            } else {
                WriteAt(row, 0, "No device connected");
                LastRow = row;
            }
        }

        /// <summary>
        /// Write a grup of output and input bits
        /// </summary>
        /// <param name="outputBits">Output bits</param>
        /// <param name="inputBits">Input bits</param>
        public static void WriteDeviceBits(bool[] outputBits, bool[] inputBits) {
            // Starts one row below the device list at row 19, so the two blocks never overlap.
            const int rowInit = 20;
            int row = rowInit;

            WriteAt(row, 0, new String(' ', Console.WindowWidth));

            // Loops over the longer of the two arrays; with 8 outputs and 4 inputs, rows 5 to 8
            // show only the output part.
            for (int i = 0; i < (outputBits.Length > inputBits.Length ? outputBits.Length : inputBits.Length); i++) {
                string inputBit = "";
                string outputBit = "";
                if (i < outputBits.Length)
                    outputBit = $"Output{i + 1}={(outputBits[i] ? 1 : 0)}";
                if (i < inputBits.Length)
                    inputBit = $"Input{i + 1}={(inputBits[i] ? 1 : 0)}";
                WriteAt(row, 0, new String(' ', Console.WindowWidth));
                // The comma is added only when an output label exists, so input-only rows carry no
                // leading separator.
                WriteAt(row, 0, outputBit + (outputBit != "" ? ", " : "") + inputBit);
                row++;
            }
            // Points one row past the last bit line, so WriteTimeout draws directly below the
            // bits.
            LastRow = row;
        }

        /// <summary>
        /// Write the result of validate timeout
        /// </summary>
        /// <param name="timeoutActive">timeout is actived</param>
        /// <param name="timeoutTriggered">timeout is triggered</param>
        public static void WriteTimeout(bool timeoutActive, bool timeoutTriggered) {
            // Starts at LastRow, so where this appears depends on whatever was drawn most
            // recently.
            int row = LastRow;
            WriteAt(row, 0, new String(' ', Console.WindowWidth));
            WriteAt(row, 0, "WatchDog Timeout: " + (timeoutActive ? "Active" : "Not Active"));
            row++;
            WriteAt(row, 0, new String(' ', Console.WindowWidth));
            WriteAt(row, 0, "WatchDog Timeout event triggered: " + (timeoutTriggered ? "Yes" : "No"));
            row++;
            LastRow = row;
        }

        /// <summary>
        /// Write a string in Screen
        /// </summary>
        /// <param name="row">row to write</param>
        /// <param name="column">column to write</param>
        /// <param name="content">String to write on row and column indicateds</param>
        public static void WriteAt(int row, int column, in string content) {
            // SetCursorPosition throws when row or column lies outside the console buffer.
            Console.SetCursorPosition(column, row);
            Console.Write(content);
        }
    }
}
