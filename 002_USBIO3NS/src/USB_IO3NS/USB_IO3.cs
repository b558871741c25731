/*
 * Drives a WinUSB device through a text command protocol for reading and writing I/O ports and
 * bits. USB_Open or FindMyDevice has to run first, because OpenFlag gates all traffic. Each
 * high-level call builds an ASCII command from two-digit hex port and data values and passes it to
 * UsbSndGetRep. UsbSndGetRep writes the command and polls UsbGetRep until a reply arrives in gRcv,
 * and after one failure it closes and reopens the device and tries once more. Replies are parsed
 * at fixed character offsets by the hex helpers, and OutTbl keeps a copy of the output values
 * written. All state is static and shared, so the class serves one device at a time.
 */
using System;
using System.Text;
using System.Windows.Forms;
using WinUsbDriver;
using System.Runtime.InteropServices;
using Microsoft.Win32.SafeHandles;
using System.Runtime.Serialization.Formatters;
using System.Runtime.Remoting.Messaging;

namespace USB_IO3NS
{
    class USB_IO3
    {

        /// <summary>
        /// Device interface GUID that FindDeviceFromGuid looks up to get the device path.
        /// </summary>
        const string WINUSB_DEMO_GUID_STRING = "{F4A51050-0033-4c8d-9DED-730ABD2CDBB0}";
        const Int16 INVALID_HANDLE_VALUE = -1;
        const Int16 ERROR_INVALID_HANDLE = 6;
        static DeviceManagement myDeviceManagement = new DeviceManagement();
        static WinUsbDevice myWinUsbDevice = new WinUsbDevice();

        static string myDevicePathName;

        /// <summary>
        /// Shared 64-byte receive buffer that every bulk-in read fills in place.
        /// </summary>
        static byte[] rcvbuffer = new byte[64];
        static int UerrR = 0;

        public static string VerStr = "Test";
        /// <summary>
        /// Copy of the values last written to each output port, indexed through GetOutTblNo, which
        /// maps into the range 0 to 31.
        /// </summary>
        public static int[] OutTbl = new int[32];
        public static int[] BlkInTbl = new int[8];

        /// <summary>
        /// Holds the result of the last UsbSndGetRep call: 0 for a reply, nonzero for none.
        /// </summary>
        public static int flg = -1;
        public static int erf = -1;
        public static bool OpenFlag = false;
        /// <summary>
        /// Cleared while a command waits for its reply and set again once the wait ends.
        /// </summary>
        public static bool IomFlg = false;
        public static bool TEST = true;

        public static int ExtIoF = 0;
        /// <summary>
        /// Text of the last reply, or "" after a failed read.
        /// </summary>
        public static string gRcv;

        public static string TSTSTR = "TEST";

        [DllImport("kernel32.dll")]
        public static extern Int32 GetLastError();

        [DllImport("winmm.dll")]
        public static extern int timeGetTime();

        [DllImport("kernel32")]
        static extern int GetTickCount();

        [DllImport("winmm.dll")]
        static extern int sndPlaySound(string lpszSoundName, int uFlags);
        
        //System Call
        [DllImport("user32.dll")]
        static extern int ExitWindowsEx(int uFlags, int dwReserved);
        
        // Usercall
        [DllImport("Kernel32.dll")]
        static extern void Sleep(int dwMilliseconds);
        
        //-------- USB Function Start
        public static bool FindMyDevice()
        {
            bool success = false;
            // This local shadows the static field, and the static field is assigned through the
            // class name only after the handle opens.
            string myDevicePathName = "";

            try
            {
                // If the device is already open, nothing is done and true is returned.
                if (!(OpenFlag))
                {
                    Guid guidFromString = new Guid(WINUSB_DEMO_GUID_STRING);
                    success = myDeviceManagement.FindDeviceFromGuid(guidFromString, ref myDevicePathName);

                    if (success)
                    {
                        success = myWinUsbDevice.GetDeviceHandle(myDevicePathName);

                        if (success)
                        {
                            OpenFlag = true;
                            USB_IO3.myDevicePathName = myDevicePathName;
                        }
                        else
                        {
                            OpenFlag = false;
                        }
                    }

                    if (OpenFlag)
                    {
                        // Runs only after a handle has been obtained, so no pipe setup is
                        // attempted when the device is missing.
                        myWinUsbDevice.InitializeDevice();
                    }
                    else
                        MessageBox.Show("Device not found.");
                }
                return (OpenFlag);
            }
            catch (Exception)
            {
                throw;
            }

        }

        public static bool SendDataViaTransfer(string sndStr)
        {
            bool success = false;      
            uint numberOfBytesWritten;
            string sndString = "";

            // A carriage return ends every command. GetBytes gives an array sized to the text, and
            // non-ASCII characters become '?'.
            sndString = sndStr + "\r";           

            ASCIIEncoding encoding = new ASCIIEncoding();
            byte[] sndByte = encoding.GetBytes(sndString);
            numberOfBytesWritten = Convert.ToUInt32(sndByte.Length);
            success = myWinUsbDevice.SendViaBulkTransfer(ref sndByte, numberOfBytesWritten);
            

            return success;
        }

        public static bool ReadDataViaBulkTransfer()
        {
            uint numberOfBytesRead = 0;
            uint numberOfBytesToRead = 64;
            bool success = false;


            try
            {
                // Reads up to 64 bytes from the bulk-in pipe into the shared rcvbuffer.
                myWinUsbDevice.ReadViaBulkTransfer(myWinUsbDevice.myDevInfo.bulkInPipe, numberOfBytesToRead, ref rcvbuffer, ref numberOfBytesRead, ref success);

                if (success)
                {
                    ASCIIEncoding encoding = new ASCIIEncoding();
                    string rcvdData = encoding.GetString(rcvbuffer);
                    // The whole 64-byte buffer is decoded, then cut to the bytes actually received
                    // minus the last one. For example, 6 bytes read keeps the first 5 characters.
                    rcvdData = rcvdData.Substring(0, (int)numberOfBytesRead - 1);
                    gRcv = rcvdData;
                }
                else
                {
                    gRcv = "";
                }
            }
            catch (Exception)
            {
                MessageBox.Show("異常が発生しました(ReadData)\r\nStop to RUN !");
                Application.Exit();
                throw;
            }

            return success;
        }

        public static bool SendAndReceiveViaBulkTransfers(string sndStr)
        {
            bool success = false;
            uint numberOfBytesWritten;
            string sndString = "";

            try
            {
                sndString = sndStr + "\r";
                ASCIIEncoding encoding = new ASCIIEncoding();
                byte[] sndByte = encoding.GetBytes(sndString);
                numberOfBytesWritten = Convert.ToUInt32(sndByte.Length);

                // Nothing is sent while the device is closed, so the method then returns false.
                if (OpenFlag)
                {
                    success = myWinUsbDevice.SendViaBulkTransfer(ref sndByte, numberOfBytesWritten);
                    // The result is true only if both the write and the read succeed. The reply
                    // text is left in gRcv.
                    success &= ReadDataViaBulkTransfer();
                }
            }
            catch (Exception)
            {
                throw;
            }

            return success;
        }
        //-------- USB Function End

        #region USB_IO API

        public static bool USB_Open()
        {

            OpenFlag = FindMyDevice();

            // erf records the outcome: 0 when opened, 1 when not.
            if (OpenFlag)
            {
                erf = 0;
                IomFlg = true;
            }
            else
                erf = 1;

            return OpenFlag;
        }

        public static void USB_Close()
        {

            if (OpenFlag)
            {
                myWinUsbDevice.CloseDeviceHandle();
                OpenFlag = false;
            }
            IomFlg = false;

        }

        public static void USB_Write(String WrtMes)
        {


            bool success = false;

            if (OpenFlag)
            {
                success = SendDataViaTransfer(WrtMes);

                // A failed write marks the device closed, so later calls to UsbSndGetRep return -1
                // at once.
                if (!(success))
                {
                    OpenFlag = false;
                    MessageBox.Show("異常が発生しました(USB_Write)\r\nStop to RUN !");
                    Application.Exit();
                }
            }
        }

        public static string USB_Read()
        {

            ReadDataViaBulkTransfer();
            return gRcv;

        }

        public static void AllInit()
        {
            flg = UsbSndGetRep("ET", 0);
            if (flg != 0) TimeOutMessage();
            OutTbl[0] = 0;
        }

        public static void AllOutCls()
        {
            flg = UsbSndGetRep("EC", 0);
            if (flg != 0) TimeOutMessage();
            OutTbl[0] = 0;
        }

        public static void PortOut(int PT, int DT)
        {
            int OTno;
            // Port and data each become two uppercase hex digits, and RightStr keeps only the last
            // two. For example, PortOut(0x12, 0xA5) sends "EO12A5".
            flg = UsbSndGetRep("EO" + RightStr("0" + PT.ToString("X"), 2) + RightStr("0" + DT.ToString("X"), 2), 0);
            if (flg != 0) TimeOutMessage();
            OTno = GetOutTblNo(PT);
            OutTbl[OTno] = DT;
        }

        public static int PortQinp(int PT)
        {

            Sleep(1);
            flg = UsbSndGetRep("EO" + RightStr("0" + PT.ToString("X"), 2), 0);
            if (flg != 0) { TimeOutMessage(); return 0; }
            // Characters 3 and 4 of the reply hold the port value as two hex digits.
            return HexToIntTwo(gRcv.Substring(3, 2));
        }

        public static void BitOn(int PT, int BT)
        {
            int OTno;
            // Bit numbers above 7 are ignored, so neither the device nor OutTbl changes.
            if (BT > 7) return;
            // The bit is sent as one hex digit, so BitOn(0x12, 3) sends "EN123" and sets 0x08 in
            // the table copy.
            flg = UsbSndGetRep("EN" + RightStr("0" + PT.ToString("X"), 2) + BT.ToString("X"), 0);
            if (flg != 0) TimeOutMessage();
            OTno = GetOutTblNo(PT);
            OutTbl[OTno] |= 1 << BT;
        }

        public static void BitOff(int PT, int BT)
        {
            int OTno;
            if (BT > 7) return;
            flg = UsbSndGetRep("EF" + RightStr("0" + PT.ToString("X"), 2) + BT.ToString("X"), 0);
            if (flg != 0) TimeOutMessage();
            OTno = GetOutTblNo(PT);
            OutTbl[OTno] &= ~(1 << BT);
        }

        public static int PortIinp(int PT)
        {

            Sleep(1);
            flg = UsbSndGetRep("EI" + RightStr("0" + PT.ToString("X"), 2), 0);
            if (flg != 0) { TimeOutMessage(); return 0; }
            return HexToIntTwo(gRcv.Substring(3, 2));
        }

        /// <summary>
        /// Closes unconditionally, then waits one second while still pumping window messages before
        /// searching for the device again.
        /// </summary>
        public static void USB_Close_ReOpen()
        {
            OpenFlag = false;
            myWinUsbDevice.CloseDeviceHandle();
            WaitH(1000);
            OpenFlag = FindMyDevice();
            WaitH(10);

        }

        public static void GetStatus()
        {
            //hexadecimal,extIO flag:2 last byte

            flg = UsbSndGetRep("FC", 0);
            if (flg != 0) { TimeOutMessage(); return; }
            // Characters 3 and 4 of the reply become ExtIoF, and the version query then stores its
            // whole reply in VerStr.
            ExtIoF = HexToInt(gRcv.Substring(3, 2));
            WaitH(10);
            flg = UsbSndGetRep("V", 0);
            if (flg != 0) TimeOutMessage();
            VerStr = gRcv;
        }

        public static string GetIOblockData(int pn)
        {
            // Only bits 4 and 5 are kept, so pn becomes 0x00, 0x10, 0x20 or 0x30. For example,
            // 0x3F sends "FB30".
            pn = (pn & 0x30);
            int RplL = UsbSndGetRep("FB" + RightStr("0" + pn.ToString("X"), 2), 0);
            if (RplL != 0) { TimeOutMessage(); return ""; }
            return gRcv.Substring(5);
        }

        static int GetPulseWidth(ref double pulwid, int tout)
        {
            int er;

            IomFlg = false;
            // The wait is tout × 10 + 100 ms, so tout 5 waits 150 ms. In the reply, character 3 is
            // a status digit and characters 4 to 9 are a six-digit hex value. A timeout returns 9.
            tout = tout * 10 + 100;
            if (UsbGetRep(tout) == 0)
            {
                er = HexToInt(gRcv.Substring(3, 1));
                pulwid = HexToInt(gRcv.Substring(4, 6));
            }
            else
            {
                er = 9;
                pulwid = 0;
                TimeOutMessage();
            }
            IomFlg = true;
            return er;
        }
        static int GetIntervalPulse(ref double intpul, int tout)
        {
            int er;

            IomFlg = false;
            tout = tout * 10 + 100;
            if (UsbGetRep(tout) == 0)
            {
                er = HexToInt(gRcv.Substring(3, 1));
                intpul = HexToInt(gRcv.Substring(4, 6));
            }
            else
            {
                er = 9;
                intpul = 0;
                TimeOutMessage();
            }
            IomFlg = true;
            return er;
        }
        static void TimeOutMessage()
        {
            DspErrMs("Time Out! Review TimeOut value and Rerun.");
            Application.Exit();
        }

        /// <summary>
        /// Returns -1 when closed, 0 on a reply, and nonzero after the retry also times out.
        /// </summary>
        public static Int32 UsbSndGetRep(string Cm, Int32 tout)
        {

            int rplx;
            int rplFlg = 0;

            if (!(OpenFlag)) return -1;

            IomFlg = false;
            // A nonzero tout is appended as two hex digits, and the reply wait becomes tout × 10 +
            // 1200 ms. With tout 0 the wait is 1200 ms.
            if (tout != 0) Cm = Cm + RightStr("0" + tout.ToString("X"), 2);
            tout = tout * 10 + 1200;
            while (true)
            {
                USB_Write(Cm);
                rplx = UsbGetRep(tout);
                IomFlg = true;
                if (rplx == 0)
                    break;
                // Only one retry is made. The first failure reopens the device and does one read
                // to drain any stale reply, and the second failure ends in TimeOutMessage.
                if (rplFlg >= 1)
                {
                    TimeOutMessage();
                    break;
                }
                rplFlg += 1;
                UerrR += 1;
                USB_Close_ReOpen();
                ReadDataViaBulkTransfer();
            }
            return rplx;
        }

        public static int UsbGetRep(int wt_tim)
        {
            Int32 tmr;

            // The deadline is absolute in tick milliseconds. The do-while means at least one read
            // happens even when wt_tim is 0.
            tmr = GetTickCount() + wt_tim;
            do
            {

                if (ReadDataViaBulkTransfer())
                {
                    erf = 0;
                    break;
                }
                // Polls every 10 ms. erf stays 1 unless a later read succeeds.
                WaitH(10);
                erf = 1;
            } while (GetTickCount() < tmr);
            return erf;
        }

        static void MyConCommInit()
        {
            Application.DoEvents();
            USB_Write("ET");
            // Writes "ET" directly through USB_Write, so this path has none of the retry logic in
            // UsbSndGetRep.
            int Rdy = UsbGetRep(1000);
        }
        /// <summary>
        /// Busy-waits for tw milliseconds while calling DoEvents so the window keeps handling
        /// messages. The elapsed time is measured as a difference from the start tick.
        /// </summary>
        static void WaitH(int tw)
        {
            int tmr, tmr2;

            tmr = GetTickCount();
            while (true)
            {
                tmr2 = GetTickCount() - tmr;
                if (tmr2 >= tw) break;
                Application.DoEvents();
            }
        }

        static int GetOutTblNo(int pt)
        {
            int cpt;

            cpt = 0;
            // Ports whose low nibble is 8 or higher, or whose value is 0x38 or above, map to entry
            // 0. For example, 0x23 maps to 2 × 8 + 3 = 19, and 0x37 maps to 31.
            if ((pt & 0x0f) < 8)
            {
                if (pt < 0x38)
                {
                    cpt = (pt / 16) * 8 + (pt & 0x0f);
                }
            }

            return cpt;
        }

        static void DspErrMs(String mess)
        {
            MessageBox.Show(mess + "\r\nStop to RUN !");
            Application.Exit();
        }
        static String RightStr(String str, Int32 n)
        {
            int pos;

            pos = str.Length;
            if (pos >= 0)
            {
                // Keeps the rightmost n characters. For example, "0A5" with n 2 gives "A5".
                str = str.Substring(pos - n, n);
            }
            else
                str = "";

            return str;
        }
        static Int32 HexToIntTwo(string h)
        {
            int i1;
            int i2;

            h = h.ToUpper();
            // Characters above '@' are treated as letters (subtract 55) and others as digits
            // (subtract 48). For example, "a5" becomes 10 << 4 | 5 = 165.
            if (h[0] > '@') i1 = h[0] - 55;
            else i1 = h[0] - 48;
            i1 <<= 4;
            if (h[1] > '@') i2 = h[1] - 55;
            else i2 = h[1] - 48;

            return i1 | i2;
        }
        static Int32 HexToInt(string h)
        {
            int i;
            int k = 0;
            h = h.ToUpper();

            for (i = 0; i < h.Length; i++)
            {
                if (h[i] > '@') k |= h[i] - 55;
                else k |= h[i] - 48;
                // Shifts after every digit except the last. OR works here because each shift
                // leaves the low nibble zero, so "1F" gives 1, then 16, then 31.
                if(i < h.Length - 1) k <<= 4;
            }
            return k;

        }

        /// <summary>
        /// Overwrites dstr starting at pos with sstr and keeps dstr's length. For example,
        /// ("ABCDE", 1, "xy") gives "AxyDE", and any characters of sstr past the end of dstr are
        /// dropped.
        /// </summary>
        static String PutMidString(String dstr, Int32 pos, String sstr)
        {
            int i;
            string outs = "";

            for (i = 0; i < dstr.Length; i++)
            {
                if (i >= pos && i <= (pos + sstr.Length - 1))
                    outs += sstr[i - pos];
                else
                    outs += dstr[i];
            }

            return outs;
        }

        #endregion
    }

}
