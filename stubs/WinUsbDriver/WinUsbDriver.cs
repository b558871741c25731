// Stand-in for the WinUsbDriver library (DeviceManagement, WinUsbDevice): the members that
// USB_IO3WB.vb and USB_IO3.cs call, working on the stand-in board of stubs/native for the GUID.
using System;
using System.Runtime.InteropServices;

namespace WinUsbDriver
{
    static class Board
    {
        [DllImport("usbio3board")]
        public static extern int board_present(string id);

        [DllImport("usbio3board")]
        public static extern int board_command(string id, byte[] data, int len);

        [DllImport("usbio3board")]
        public static extern int board_reply(string id, byte[] data, int max);
    }

    public class DeviceManagement
    {
        /// <summary>The device path of a board is its GUID; found while the board is plugged in.</summary>
        public bool FindDeviceFromGuid(Guid myGuid, ref string devicePathName)
        {
            devicePathName = myGuid.ToString("B");
            return Board.board_present(devicePathName) != 0;
        }
    }

    public class WinUsbDevice
    {
        public struct devInfo
        {
            public byte bulkInPipe;
            public byte bulkOutPipe;
        }

        public devInfo myDevInfo = new devInfo();
        string devicePath;

        public bool GetDeviceHandle(string devicePathName)
        {
            devicePath = Board.board_present(devicePathName) != 0 ? devicePathName : null;
            return devicePath != null;
        }

        public bool InitializeDevice()
        {
            myDevInfo.bulkInPipe = 0x81;
            myDevInfo.bulkOutPipe = 0x01;
            return devicePath != null;
        }

        public void CloseDeviceHandle()
        {
            devicePath = null;
        }

        public bool SendViaBulkTransfer(ref byte[] buffer, uint bytesToWrite)
        {
            return devicePath != null && Board.board_command(devicePath, buffer, (int)bytesToWrite) != 0;
        }

        /// <summary>
        /// Reads one waiting reply into the buffer, whole; success is false when none waits. The
        /// second argument is a timeout to one caller and a byte count to the other: the stand-in
        /// needs neither, as a reply waits as soon as its command is written.
        /// </summary>
        public void ReadViaBulkTransfer(byte pipeID, uint bytesToRead, ref byte[] buffer, ref uint bytesRead, ref bool success)
        {
            int n = devicePath == null ? -1 : Board.board_reply(devicePath, buffer, buffer.Length);
            success = n >= 0;
            bytesRead = success ? (uint)n : 0;
        }

        public bool IsWindowsXpOrLater()
        {
            return Environment.OSVersion.Version >= new Version(5, 1);
        }
    }
}
