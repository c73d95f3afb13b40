// Replacement of the Daltalin USB library's server (the library can't be had): just the members
// DemoUSBConsole calls. The USB boards themselves are a plain stand-in inside it, named by the
// setting DALTALIN_USB_BOARDS: "name:version" for each board, separated by ";". A board keeps its
// eight outputs, its watchdog timeout and triggered flag, its version and name; its inputs
// follow its outputs as if wired back, and a watchdog not written to for its timeout switches
// the outputs off.

using Daltalin.Support.Interfaces;
using Daltalin.USB.Devices;
using Daltalin.USB.Enums;

namespace Daltalin.USB
{
    public class USBDevicesServer : IDisposable
    {
        private record Packet(USBPacketType Type) : IPacket<USBPacketType>;

        private class Board(string version)
        {
            public bool[] Outputs = new bool[8];
            public TimeSpan Timeout = TimeSpan.Zero;
            public bool Triggered;
            public DateTime LastWrite = DateTime.Now;
            public readonly string Version = version;
        }

        /// <summary>
        /// What the last answer said; the Get… calls read it.
        /// </summary>
        private record Answer(USBDevice Device, Board Board);

        private readonly Dictionary<USBDevice, Board> boards = [];
        private Answer? answer;

        public event Action<USBDevice>? USBDevicesFound;
        public event Action<USBDevice>? USBDeviceConnected;
        public event Action<IPacket<USBPacketType>>? USBDeviceDataReceived;
        public event Action<USBDevice>? USBDeviceDisconnected;

        public List<USBDevice> DevicesConnected { get; } = [];

        public ConnectionStatus ServerConnected { get; private set; } = ConnectionStatus.NoConnection;

        /// <summary>
        /// Finds the boards not found before and raises found and connected for each; the server is
        /// in error when there is none.
        /// </summary>
        public Task Connect() {
            string setting = Environment.GetEnvironmentVariable("DALTALIN_USB_BOARDS") ?? "";
            foreach (string[] board in setting.Split(';', StringSplitOptions.RemoveEmptyEntries).Select(b => b.Split(':', 2))) {
                if (boards.Keys.Any(device => device.Info.Name == board[0]))
                    continue;
                USBDevice device = new(board[0]);
                boards[device] = new Board(board.Length > 1 ? board[1] : "");
                USBDevicesFound?.Invoke(device);
                USBDeviceConnected?.Invoke(device);
            }
            ServerConnected = boards.Count > 0 ? ConnectionStatus.ActiveConnection : ConnectionStatus.Error;
            return Task.CompletedTask;
        }

        public void DeviceAccepted(USBDevice device) {
            if (!DevicesConnected.Contains(device))
                DevicesConnected.Add(device);
        }

        public Task Disconnect() {
            foreach (USBDevice device in DevicesConnected.ToList()) {
                DevicesConnected.Remove(device);
                USBDeviceDisconnected?.Invoke(device);
            }
            boards.Clear();
            ServerConnected = ConnectionStatus.NoConnection;
            return Task.CompletedTask;
        }

        /// <summary>
        /// Nothing to release: the stand-in boards live in memory.
        /// </summary>
        public void Dispose() { }

        public void GetAllDeviceState() => Request(DevicesConnected, USBPacketType.GetState, _ => { });

        public void GetDeviceState(USBDevice device) => Request([device], USBPacketType.GetState, _ => { });

        public void GetDeviceVersion(USBDevice device) => Request([device], USBPacketType.Version, _ => { });

        public void SendConfigAndData(bool[] outputs) => Request(DevicesConnected, USBPacketType.ConfigAndData, board => board.Outputs = (bool[])outputs.Clone());

        /// <summary>
        /// Sets the watchdog's timeout; zero switches it off.
        /// </summary>
        public void SendConfigAndData(TimeSpan timeout) => Request(DevicesConnected, USBPacketType.ConfigAndData, board => { board.Timeout = timeout; board.Triggered = false; });

        /// <summary>
        /// Marks the devices Reading; their answers come on another thread, one packet each, and the
        /// device reads Idle once its answer is handled.
        /// </summary>
        private void Request(List<USBDevice> devices, USBPacketType type, Action<Board> write) {
            List<USBDevice> asked = devices.ToList();
            asked.ForEach(device => device.reading = true);
            Task.Run(async () => {
                foreach (USBDevice device in asked) {
                    await Task.Delay(20);
                    Board board = boards[device];
                    lock (board) {
                        if (board.Timeout > TimeSpan.Zero && !board.Triggered && DateTime.Now - board.LastWrite >= board.Timeout) {
                            board.Triggered = true;
                            board.Outputs = new bool[8];
                        }
                        if (type == USBPacketType.ConfigAndData) {
                            write(board);
                            board.LastWrite = DateTime.Now;
                        }
                        answer = new Answer(device, board);
                    }
                    USBDeviceDataReceived?.Invoke(new Packet(type));
                    device.reading = false;
                }
            });
        }

        public bool GetInputData(out bool[] inputs) {
            inputs = answer is null ? [] : (bool[])answer.Board.Outputs.Clone();
            return answer is not null;
        }

        public bool GetTimeout(out bool timeout) {
            timeout = answer is not null && answer.Board.Timeout > TimeSpan.Zero;
            return answer is not null;
        }

        public bool GetTimeoutTriggered(out bool timeoutTriggered) {
            timeoutTriggered = answer is not null && answer.Board.Triggered;
            return answer is not null;
        }

        public bool GetDeviceVersion(out string version) {
            version = answer?.Board.Version ?? "";
            return answer is not null;
        }

        public string GetDeviceName() => answer?.Device.Info.Name ?? "";
    }
}
