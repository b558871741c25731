using System;
using Microsoft.VisualBasic;
using USB_IO3NS;

namespace UsbIO3_IOM
{
	/// <summary>
	/// The short names that Form1 calls, each a call onto USB_IO3NS.USB_IO3, and the state that
	/// Form1 keeps here.
	/// </summary>
	static class Module1
	{
		public static int cu;	// 1 while the board is open, else 0
		public static int ce;	// the extension status of the last kw()
		public static int ci;	// 1 while the monitor may poll
		public static int dr;	// the cu that lblConf shows
		public static int dt;	// bit 0: optPorts_CheckedChanged has run
		public static int ds;	// the selected port group

		public static int kl()
		{
			cu = USB_IO3.USB_Open() ? 1 : 0;
			return cu;
		}

		public static void km()
		{
			USB_IO3.USB_Close();
			cu = 0;
		}

		public static void kq() { USB_IO3.AllOutCls(); }

		public static void kr(int pt, int data) { USB_IO3.PortOut(pt, data); }

		public static void kt(int pt, int bt) { USB_IO3.BitOn(pt, bt); }

		public static void ku(int pt, int bt) { USB_IO3.BitOff(pt, bt); }

		public static int kv(int pt) { return USB_IO3.PortIinp(pt); }

		public static int ks(int pt) { return USB_IO3.PortQinp(pt); }

		public static string kx(int pt) { return USB_IO3.GetIOblockData(pt); }

		public static string kw()
		{
			USB_IO3.GetStatus();
			ce = USB_IO3.ExtIoF;
			return USB_IO3.VerStr;
		}

		/// <summary>The first n characters of s read as hex, as Val("&amp;H" ...) reads them.</summary>
		public static int lo(string s, int n)
		{
			return (int)Conversion.Val("&H" + (s.Length > n ? s.Substring(0, n) : s));
		}

		/// <summary>v as its last n hex digits.</summary>
		public static string lk(int v, int n)
		{
			string s = v.ToString("X").PadLeft(n, '0');
			return s.Substring(s.Length - n);
		}

		public static int toupper(int c) { return char.ToUpper((char)c); }
	}
}
