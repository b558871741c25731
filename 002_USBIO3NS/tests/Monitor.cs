using System;
using System.IO;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;
using UsbIO3_IOM;

namespace USBIO3NS.Tests
{
	/// <summary>
	/// Form1 as Main starts it, shown, on a stand-in board whose settings file this class writes.
	/// </summary>
	static class Monitor
	{
		static readonly string Settings = Path.Combine(Path.GetTempPath(), "USBIO3NS.Tests.board.txt");
		static Form1 form;

		public static void Board(string status)
		{
			File.WriteAllText(Settings, "status " + status + "\nin 00 A5\nin 01 3C\nin 17 81\n");
		}

		public static Form1 Shown()
		{
			if (form == null) {
				Board("0F");
				Environment.SetEnvironmentVariable("USBIO3_BOARD", Settings);
				form = new Form1();
				form.Show();
			}
			return form;
		}

		/// <summary>The form, opened on the board in group 0, with all outputs cleared.</summary>
		public static Form1 Opened()
		{
			Form1 f = Shown();
			if (!f.cmdOpen.Enabled) f.cmdClose.PerformClick();
			Board("0F");
			f.optPort0.Checked = true;
			f.cmdOpen.PerformClick();
			f.cmdOutClr.PerformClick();
			return f;
		}

		/// <summary>Lets the form handle its events, its timer among them, for a while.</summary>
		public static void Pump(int ms)
		{
			int t = Environment.TickCount;
			while (Environment.TickCount - t < ms) {
				Application.DoEvents();
				Thread.Sleep(5);
			}
		}

		/// <summary>A mouse press on a label at pixel (x, y), as the label raises it.</summary>
		public static void Press(Label l, int x, int y)
		{
			typeof(Control).GetMethod("OnMouseDown", BindingFlags.Instance | BindingFlags.NonPublic)
				.Invoke(l, new object[] { new MouseEventArgs(MouseButtons.Left, 1, x, y, 0) });
		}

		/// <summary>The pixel x of bit b's cell in an output row.</summary>
		public static int Cell(int b)
		{
			return 5 + 10 * b + 5;
		}
	}
}
