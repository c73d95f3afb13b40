/*
 * Runs an interactive console demo for a USB device server and maps keys to device requests. Main
 * draws the help text, then calls ServerStart to create the server, attach its four event handlers
 * and wait until a device connects or the connection fails. It then hooks the shutdown signals and
 * runs CheckKeyboard, which polls the keyboard every 250 ms until sigintReceived is set. Each
 * device operation re-runs ServerStart, sends one request and waits up to 15 seconds for the
 * devices to leave the Reading status, while the event handlers draw replies on the screen. The
 * local functions share server, currentDevice, outputs, cts and sigintReceived; CancelAsync is the
 * single shutdown path that disconnects and disposes the server and sets the flag.
 */
using System.Runtime.InteropServices;

using Daltalin.DemoUSBConsole;
using Daltalin.Support.Interfaces;
using Daltalin.USB;
using Daltalin.USB.Devices;
using Daltalin.USB.Enums;

/// <summary>
/// Project daltalin-demo-usb-console
/// </summary>
internal class Program
{
    /// <summary>
    /// Main Program
    /// </summary>
    private static async Task Main(string[] args) {
        // Device used by F6 and F7 and moved by the arrow keys; stays null until ServerStart or an
        // arrow key picks one.
        USBDevice? currentDevice = null;
        USBDevicesServer? server = null;
        // Set only by CancelAsync; it ends the keyboard loop and makes every operation's guard
        // fail.
        bool sigintReceived = false;
        // Desired state of eight output bits: Up and Down set all of them, Enter and Space send
        // them, and the GetState handler shows them next to the inputs.
        bool[] outputs = new bool[8];

        // Sets Screen.LastRow to 12, below the help text.
        Screen.WriteScreen();

        #region Define events for Ctrl+Break or Ctrl-C
        using CancellationTokenSource cts = new ();

        // Every key needs the server, which only ServerStart creates.
        await ServerStart();

        // The registrations are kept in a list so they stay referenced while CheckKeyboard runs.
        var term_sigs = new List<PosixSignalRegistration>();
        if (OperatingSystem.IsLinux() || OperatingSystem.IsMacOS()) {
            // Setting context.Cancel stops the signal's default termination, so CancelAsync can
            // disconnect and dispose the server and the keyboard loop can end on its own; the
            // returned task is discarded.
            term_sigs.Add(PosixSignalRegistration.Create(PosixSignal.SIGINT, context => { context.Cancel = true; _ = CancelAsync(); }));
            term_sigs.Add(PosixSignalRegistration.Create(PosixSignal.SIGQUIT, context => { context.Cancel = true; _ = CancelAsync(); }));
            term_sigs.Add(PosixSignalRegistration.Create(PosixSignal.SIGTERM, context => { context.Cancel = true; _ = CancelAsync(); }));

            await CheckKeyboard();
        } else { // Windows does not support PosixSignalRegistration
            // Console.CancelKeyPress covers Ctrl+C and Ctrl+Break on Windows.
            Console.CancelKeyPress += CancelOnReceived;
            await CheckKeyboard();
        }
        #endregion

        /// <summary>
        /// Called by Ctrl+Break or Ctrl-C
        /// </summary>
        async void CancelOnReceived(object? _, ConsoleCancelEventArgs ea) {
            // Keeps the process alive so that CancelAsync, not the runtime, ends the program.
            ea.Cancel = true;
            _ = await CancelAsync();
        }

        /// <summary>
        /// Called by Ctrl+Break or Ctrl-C; can get from CancelOnReceived or SIGINT/SIGQUIT/SIGTERM in Linux or MacOS
        /// </summary>
        async Task<int> CancelAsync() {
            int ret = 1; // 1: No has device connected, no Server initiated
            if (server is not null) {
                await server.Disconnect();

                server.USBDevicesFound -= Server_USBDevicesFound;
                server.USBDeviceConnected -= Server_USBDeviceConnected;
                server.USBDeviceDataReceived -= Server_USBDeviceDataReceived;
                server.USBDeviceDisconnected -= Server_USBDeviceDisconnected;
                // server stays non-null after Dispose; later calls are stopped by sigintReceived,
                // which is set next and is the first check in every operation guard.
                server.Dispose();
                ret = 0; // 0: Device disconnected successfully, Server disposed
            }
            // Wait for CheckKeyboard()
            sigintReceived = true;
            // Both callers discard the returned code.
            return await Task.Run(() => ret);
        }

        /// <summary>
        /// Read the keyboard and start the task that use the appropriate USB method
        /// </summary>
        async Task CheckKeyboard() {
            // Exits after CancelAsync has run, whether a key, a POSIX signal, Ctrl+C or a failed
            // operation called it.
            while (!sigintReceived) {
                if (Console.KeyAvailable) {
                    // intercept: true keeps the pressed key from being echoed over the screen
                    // layout.
                    ConsoleKeyInfo mInfo = Console.ReadKey(intercept: true);
                    switch (mInfo.Key) {
                        case ConsoleKey.Escape:
                            cts.Cancel();
                            _ = await CancelAsync();
                            break;

                        // Modifiers are not checked, so a plain C on Linux or Backspace on macOS
                        // ends the program the same way Escape does.
                        case ConsoleKey.C when OperatingSystem.IsLinux():
                        case ConsoleKey.Backspace when OperatingSystem.IsMacOS():
                            cts.Cancel();
                            _ = await CancelAsync();
                            break;

                        case ConsoleKey.F1:
                            await GetAllDeviceState();
                            break;

                        // F6 and F7 act on currentDevice, or the first device if none is chosen;
                        // F8 and F9 switch the watchdog timeout on and off.
                        case ConsoleKey.F6:
                            await GetDeviceState();
                            break;

                        case ConsoleKey.F7:
                            await GetDeviceVersion();
                            break;

                        case ConsoleKey.F8:
                            await ActiveWatchdogTimeout();
                            break;

                        case ConsoleKey.F9:
                            await UnActiveWatchdogTimeout();
                            break;

                        // Up and Down change only the local array; nothing is sent until Enter or
                        // Space.
                        case ConsoleKey.UpArrow:
                            for (int i = 0; i < outputs.Length; i++)
                                outputs[i] = true;
                            break;

                        case ConsoleKey.DownArrow:
                            for (int i = 0; i < outputs.Length; i++)
                                outputs[i] = false;
                            break;

                        // Enter sends outputs and then shuts down; Space sends them and keeps the
                        // loop running.
                        case ConsoleKey.Enter:
                            await SendData();
                            break;

                        case ConsoleKey.Spacebar:
                            await SendData(false);
                            break;

                        case ConsoleKey.LeftArrow or ConsoleKey.RightArrow:
                            {
                                if (server is not null && server.DevicesConnected.Count > 0) {
                                    // Determines the direction to move the index
                                    int i = mInfo.Key == ConsoleKey.RightArrow ? 1 : -1;
                                    // Adding Count before the modulo keeps the index from going
                                    // negative. With 3 devices and the first selected, Left gives
                                    // (3 + 0 - 1) % 3 = 2, the last device; when currentDevice is
                                    // not in the list the index is -1, so Right gives (3 - 1 + 1)
                                    // % 3 = 0.
                                    currentDevice = server.DevicesConnected[
                                        (server.DevicesConnected.Count + GetCurrentDeviceIndex(server.DevicesConnected, currentDevice) + i) % server.DevicesConnected.Count];
                                    Screen.WriteDevices(server.DevicesConnected, currentDevice);
                                }
                            }
                            break;
                    }
                    // Blanks the row below the last output and redraws the prompt one row further
                    // down, so it follows whatever the key's action drew.
                    Screen.WriteAt(Screen.LastRow + 1, 0, new String(' ', Console.WindowWidth));
                    Screen.WriteAt(Screen.LastRow + 2, 0, "Enter option: ");
                }
                // Skipping the delay after shutdown lets the loop exit at once; cts is cancelled
                // on the Escape and Enter paths, and a delay on a cancelled token would throw.
                if (!sigintReceived)
                    await Task.Delay(250, cts.Token); // Is only to check the keyboard
            }
        }

        /// <summary>
        /// Start the communication with the server and associate the events and methods to attends requests
        /// </summary>
        async Task<bool> ServerStart() {
            // null means the connection state is still unresolved; the loop below runs until it
            // becomes true or false.
            bool? bRet = null;
            // Reuses an existing server; the handlers below are attached once, when it is created.
            if (server is null) {
                server ??= new USBDevicesServer();

                server.USBDevicesFound += Server_USBDevicesFound;
                server.USBDeviceConnected += Server_USBDeviceConnected;
                server.USBDeviceDataReceived += Server_USBDeviceDataReceived;
                server.USBDeviceDisconnected += Server_USBDeviceDisconnected;
            }
            // Connect is called each time ServerStart runs, which happens before every device
            // operation.
            await server.Connect();

            // Any status other than the two cases below, including an active connection with no
            // devices, keeps the loop polling.
            while (bRet is null) {
                switch (server.ServerConnected) {
                    // currentDevice is only filled when still null, so a device chosen earlier
                    // with the arrows is not replaced.
                    case ConnectionStatus.ActiveConnection when server.DevicesConnected.Count > 0:
                        // Keeps the device that the arrow keys chose.
                        currentDevice ??= server.DevicesConnected[0];
                        bRet = true;
                        break;

                    case ConnectionStatus.Error:
                        bRet = false;
                        break;
                }
                // An empty device list draws "No device connected".
                Screen.WriteDevices(server.DevicesConnected, server.DevicesConnected.FirstOrDefault());
                // Yields between status checks; if cts is already cancelled this delay throws.
                await Task.Delay(1, cts.Token);
            }

            // Safe to read because the loop exits only after bRet is set.
            return bRet.Value;
        }

        async Task GetAllDeviceState() {
            // The checks short-circuit in order, so ServerStart runs only when the server exists
            // and has devices, and the request is skipped if it returns false.
            if (!sigintReceived
                && cts is not null
                && server is not null
                && server.DevicesConnected.Count > 0
                && await ServerStart()) {
                try {
                    // After 15 seconds the wait ends quietly even if a device still reports
                    // Reading.
                    DateTime timeOut = DateTime.Now.AddSeconds(15);
                    // The reply is drawn by Server_USBDeviceDataReceived; this loop only waits
                    // until no connected device reports Reading.
                    server.GetAllDeviceState();
                    while (!sigintReceived && server is not null && DateTime.Now < timeOut) {
                        if (server.DevicesConnected.Count > 0) {
                            // The wait ends only when none of the devices reports Reading, then
                            // pauses 50 ms before returning.
                            if (server.DevicesConnected.Where(device => device.CheckStatus() == USBDeviceStatus.Reading).Any() == false) {
                                await Task.Delay(50, cts.Token);
                                break;
                            }
                        }
                    }
                }
                catch (Exception ex) {
                    // Writes the exception one row below the current output and moves LastRow past
                    // it; the shutdown that follows ends the keyboard loop.
                    Screen.LastRow++;
                    Screen.WriteAt(Screen.LastRow, 0, new String(' ', Console.WindowWidth));
                    Screen.WriteAt(Screen.LastRow, 0, $"{ex}");
                    Screen.LastRow++;
                    cts.Cancel();
                    await CancelAsync();
                }
            }
        }

        async Task GetDeviceState() {
            if (!sigintReceived
                && cts is not null
                && server is not null
                && server.DevicesConnected.Count > 0
                && await ServerStart()) {
                try {
                    DateTime timeOut = DateTime.Now.AddSeconds(15);
                    // Requests the state of one device, falling back to the first one when none is
                    // selected.
                    server.GetDeviceState(currentDevice ?? server.DevicesConnected[0]);
                    while (!sigintReceived && server is not null && DateTime.Now < timeOut) {
                        if (server.DevicesConnected.Count > 0) {
                            if (server.DevicesConnected.Where(device => device.CheckStatus() == USBDeviceStatus.Reading).Any() == false) {
                                await Task.Delay(50, cts.Token);
                                break;
                            }
                        }
                    }
                }
                catch (Exception ex) {
                    Screen.LastRow++;
                    Screen.WriteAt(Screen.LastRow, 0, new String(' ', Console.WindowWidth));
                    Screen.WriteAt(Screen.LastRow, 0, $"{ex}");
                    Screen.LastRow++;
                    cts.Cancel();
                    await CancelAsync();
                }
            }
        }

        async Task GetDeviceVersion() {
            if (!sigintReceived
                && cts is not null
                && server is not null
                && server.DevicesConnected.Count > 0
                && await ServerStart()) {
                try {
                    DateTime timeOut = DateTime.Now.AddSeconds(15);
                    // Only the Version packet handler prints the result, as version and device
                    // name on two rows.
                    server.GetDeviceVersion(currentDevice ?? server.DevicesConnected[0]);
                    while (!sigintReceived && server is not null && DateTime.Now < timeOut) {
                        if (server.DevicesConnected.Count > 0) {
                            if (server.DevicesConnected.Where(device => device.CheckStatus() == USBDeviceStatus.Reading).Any() == false) {
                                await Task.Delay(50, cts.Token);
                                break;
                            }
                        }
                    }
                }
                catch (Exception ex) {
                    Screen.LastRow++;
                    Screen.WriteAt(Screen.LastRow, 0, new String(' ', Console.WindowWidth));
                    Screen.WriteAt(Screen.LastRow, 0, $"{ex}");
                    Screen.LastRow++;
                    cts.Cancel();
                    await CancelAsync();
                }
            }
        }

        async Task ActiveWatchdogTimeout() {
            if (!sigintReceived
                && cts is not null
                && server is not null
                && server.DevicesConnected.Count > 0
                && await ServerStart()) {
                try {
                    DateTime timeOut = DateTime.Now.AddSeconds(15);
                    // A 5000 ms timeout turns the watchdog on; the ConfigAndData reply shows
                    // whether it is active and triggered.
                    server.SendConfigAndData(timeout: TimeSpan.FromMilliseconds(5000));
                    while (!sigintReceived && server is not null && DateTime.Now < timeOut) {
                        if (server.DevicesConnected.Count > 0) {
                            // Unlike the state requests, this wait ends as soon as any one device
                            // is not Reading.
                            if (server.DevicesConnected.Where(device => device.CheckStatus() != USBDeviceStatus.Reading).Any()) {
                                break;
                            }
                        }
                    }
                }
                catch (Exception ex) {
                    Screen.LastRow++;
                    Screen.WriteAt(Screen.LastRow, 0, new String(' ', Console.WindowWidth));
                    Screen.WriteAt(Screen.LastRow, 0, $"{ex}");
                    Screen.LastRow++;
                    cts.Cancel();
                    await CancelAsync();
                }
            }
        }

        async Task UnActiveWatchdogTimeout() {
            if (!sigintReceived
                && cts is not null
                && server is not null
                && server.DevicesConnected.Count > 0
                && await ServerStart()) {
                try {
                    DateTime timeOut = DateTime.Now.AddSeconds(15);
                    // TimeSpan.Zero is what this demo sends to turn the watchdog off.
                    server.SendConfigAndData(timeout: TimeSpan.Zero);
                    while (!sigintReceived && server is not null && DateTime.Now < timeOut) {
                        if (server.DevicesConnected.Count > 0) {
                            if (server.DevicesConnected.Where(device => device.CheckStatus() != USBDeviceStatus.Reading).Any()) {
                                break;
                            }
                        }
                    }
                }
                catch (Exception ex) {
                    Screen.LastRow++;
                    Screen.WriteAt(Screen.LastRow, 0, new String(' ', Console.WindowWidth));
                    Screen.WriteAt(Screen.LastRow, 0, $"{ex}");
                    Screen.LastRow++;
                    cts.Cancel();
                    await CancelAsync();
                }
            }
        }

        /// <summary>
        /// Run test send and request data to device
        /// </summary>
        async Task SendData(bool exitProgram = true) {
            if (!sigintReceived
                && cts is not null
                && server is not null
                && server.DevicesConnected.Count > 0
                && await ServerStart()) {
                try {
                    DateTime timeOut = DateTime.Now.AddSeconds(15);
                    // Sends the eight desired output bits to the devices.
                    server.SendConfigAndData(outputs);
                    while (!sigintReceived && server is not null && DateTime.Now < timeOut) {
                        if (server.DevicesConnected.Count > 0) {
                            // The break leaves only the foreach. With exitProgram true,
                            // CancelAsync sets sigintReceived and the while loop ends; with Space
                            // the while loop runs on until the 15 second deadline.
                            foreach (USBDevice device in server.DevicesConnected) {
                                if (device.CheckStatus() != USBDeviceStatus.Reading) {
                                    if (exitProgram) {
                                        cts.Cancel();
                                        await CancelAsync();
                                    }
                                    break;
                                }
                            }
                        }
                    }
                }
                catch (Exception ex) {
                    Screen.LastRow++;
                    Screen.WriteAt(Screen.LastRow, 0, new String(' ', Console.WindowWidth));
                    Screen.WriteAt(Screen.LastRow, 0, $"{ex}");
                    Screen.LastRow++;
                    cts.Cancel();
                    await CancelAsync();
                }
            }
        }

        /// <summary>
        /// If there are new devices connected, we will collect them and add them to the currentDevice
        /// </summary>
        void Server_USBDevicesFound(USBDevice device) {
            // An empty list is passed when there is no server, so the screen shows "No device
            // connected".
            Screen.WriteDevices(server?.DevicesConnected ?? new(), device);
        }

        /// <summary>
        /// If a device has been connected from the consult, we will accept its connection
        /// </summary>
        void Server_USBDeviceConnected(USBDevice device) {
            // Accepting the device is done before the list is redrawn.
            server?.DeviceAccepted(device);
            Screen.WriteDevices(server?.DevicesConnected ?? new(), device);
        }

        /// <summary>
        /// Called when a device sends data; shows the received state, timeout or version
        /// </summary>
        void Server_USBDeviceDataReceived(IPacket<USBPacketType> packet) {
            // With a null server the lifted comparison is false, so packets are ignored.
            if (server?.DevicesConnected.Count > 0) {
                if (packet.Type == USBPacketType.GetState) {
                    // GetTimeout is called only if GetInputData succeeds. Both the bits and the
                    // timeout are drawn only if both calls succeed; the triggered flag is shown as
                    // No for a state reply.
                    if (server.GetInputData(out bool[] inputs) && server.GetTimeout(out bool timeout)) {
                        Screen.WriteDeviceBits(outputs, inputs);
                        Screen.WriteTimeout(timeout, timeoutTriggered: false);
                    }
                }
                if (packet.Type == USBPacketType.ConfigAndData) {
                    // A ConfigAndData reply shows both the timeout state and whether its event
                    // fired.
                    if (server.GetTimeout(out bool timeout) && server.GetTimeoutTriggered(out bool timeoutTriggered)) {
                        Screen.WriteTimeout(timeout, timeoutTriggered);
                    }
                }
                // The version goes on LastRow and the device name on the next row; LastRow is not
                // moved past the name, so the following prompt redraw blanks the row after it.
                if (packet.Type == USBPacketType.Version && server.GetDeviceVersion(out string version)) {
                    Screen.WriteAt(Screen.LastRow, 0, new String(' ', Console.WindowWidth));
                    Screen.WriteAt(Screen.LastRow, 0, $"Version {version} ");
                    Screen.LastRow++;
                    string device = server.GetDeviceName();
                    Screen.WriteAt(Screen.LastRow, 0, $"Device {device} ");
                }
            }
        }

        /// <summary>
        /// Called when a device has been disconnected; selects another device and refreshes the list
        /// </summary>
        void Server_USBDeviceDisconnected(USBDevice device) {
            Screen.WriteAt(Screen.LastRow, 0, new String(' ', Console.WindowWidth));
            Screen.WriteAt(Screen.LastRow, 0, $"USB device {device.Info.Name} disconnected");

            // When the selected device is gone, the first remaining one is selected, or null if
            // the list is empty.
            if (device == currentDevice) {
                currentDevice = server?.DevicesConnected.FirstOrDefault();
            }
            Screen.WriteDevices(server?.DevicesConnected ?? new(), currentDevice);

            // Redraws the prompt as CheckKeyboard does, because this event can arrive without a
            // key press.
            Screen.WriteAt(Screen.LastRow + 1, 0, new String(' ', Console.WindowWidth));
            Screen.WriteAt(Screen.LastRow + 2, 0, "Enter option: ");
        }

        /// <summary>
        /// Get the index of the provided device, if not found -1 will be return
        /// </summary>
        static int GetCurrentDeviceIndex(List<USBDevice> connected, USBDevice? target)
            => connected.FindIndex(device => device == target);
    }
}
