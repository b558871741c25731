/*
 * Starts the monitor by running Form1 on the single-threaded UI apartment.
 */
using System;
using System.Windows.Forms;

namespace UsbIO3_IOM
{
	static class Program
	{
		[STAThread]
		static void Main()
		{
			Application.Run(new Form1());
		}
	}
}
