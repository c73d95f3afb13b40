// Replacement of the Daltalin USB library's enums, packet interface and device (the library
// can't be had): just the members DemoUSBConsole calls.

namespace Daltalin.USB.Enums
{
    public enum ConnectionStatus { NoConnection, ActiveConnection, Error }

    public enum USBDeviceStatus { Idle, Reading }

    public enum USBPacketType { GetState, ConfigAndData, Version }
}

namespace Daltalin.Support.Interfaces
{
    public interface IPacket<T>
    {
        T Type { get; }
    }
}

namespace Daltalin.USB.Devices
{
    using Daltalin.USB.Enums;

    public record USBDeviceInfo(string Name);

    /// <summary>
    /// A USB board as the server sees it: its name, and whether a request to it waits for its answer.
    /// </summary>
    public class USBDevice(string name)
    {
        internal volatile bool reading;

        public USBDeviceInfo Info { get; } = new(name);

        public USBDeviceStatus CheckStatus() => reading ? USBDeviceStatus.Reading : USBDeviceStatus.Idle;
    }
}
