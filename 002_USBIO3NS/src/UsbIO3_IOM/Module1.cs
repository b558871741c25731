using System;
using Microsoft.VisualBasic;
using USB_IO3NS;

namespace UsbIO3_IOM
{
	/// <summary>
	/// Form1's open, close and status calls onto USB_IO3NS.USB_IO3, which keep the state that
	/// Form1 reads here, and its hex conversions.
	/// </summary>
	static class Module1
	{
		public static int ConFlg;	// 1 while the board is open, else 0
		public static int ExtIoF;	// the extension status of the last GetStatusVersion()
		public static int PollFlg;	// 1 while the monitor may poll
		public static int ShownConFlg;	// the ConFlg that lblConf shows
		public static int InitFlg;	// bit 0: optPorts_CheckedChanged has run
		public static int SelGroup;	// the selected port group

		public static int USB_Open()
		{
			ConFlg = USB_IO3.USB_Open() ? 1 : 0;
			return ConFlg;
		}

		public static void USB_Close()
		{
			USB_IO3.USB_Close();
			ConFlg = 0;
		}

		public static string GetStatusVersion()
		{
			USB_IO3.GetStatus();
			ExtIoF = USB_IO3.ExtIoF;
			return USB_IO3.VerStr;
		}

		/// <summary>The first n characters of s read as hex, as Val("&amp;H" ...) reads them.</summary>
		public static int HexToInt(string s, int n)
		{
			return (int)Conversion.Val("&H" + (s.Length > n ? s.Substring(0, n) : s));
		}

		/// <summary>v as its last n hex digits.</summary>
		public static string IntToHex(int v, int n)
		{
			string s = v.ToString("X").PadLeft(n, '0');
			return s.Substring(s.Length - n);
		}
	}
}
