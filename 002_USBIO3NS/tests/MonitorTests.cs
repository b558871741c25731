/*
 * Drives one shared Form1 from Monitor through clicks, typed text and mouse presses, then checks
 * the result through USB_IO3 read-backs and the form's labels. Opened resets that form before each
 * use: it closes any open session, writes status 0F, selects group 0, opens and clears every
 * output, so every test starts from zero outputs. Tests that check rows pump events first so the
 * form's timer can run.
 */
using USB_IO3NS;
using UsbIO3_IOM;
using Xunit;
using static USBIO3NS.Tests.Monitor;

namespace USBIO3NS.Tests
{
	/// <summary>
	/// One test for each job of the 002 monitor, through Form1's own controls on the stand-in
	/// board, checked through the program's read-backs and labels.
	/// </summary>
	public class MonitorJobsTests
	{
		[Fact]
		public void Open_FindsTheBoardAndEnablesTheAllowedRowsAndButtons()
		{
			Form1 f = Shown();
			// Closes first when already open, so the click below always opens fresh on status 03.
			if (!f.cmdOpen.Enabled) f.cmdClose.PerformClick();
			// Status 03 sets bits 0 and 1, which enable both the low and the high rows of group 0.
			Board("03");
			f.optPort0.Checked = true;
			f.cmdOpen.PerformClick();
			Assert.Equal(1, Module1.ConFlg);
			Assert.Equal(1, Module1.PollFlg);
			Assert.True(f.cmdByteOut.Enabled && f.cmdStatusVersion.Enabled && f.cmdClose.Enabled);
			Assert.False(f.cmdOpen.Enabled);
			Assert.True(f.lblOut7.Enabled && f.lblInp0.Enabled);
		}

		[Fact]
		public void Monitor_RedrawsTheRowsAndShowsCommOn()
		{
			Form1 f = Opened();
			USB_IO3.PortOut(0x01, 0x81);
			Pump(400);
			// Inputs 00 = A5 and 01 = 3C come from the settings that Monitor.Board writes; each
			// row shows one spaced digit per bit.
			Assert.Equal(" 1 0 1 0 0 1 0 1", f.lblInp0.Text);
			Assert.Equal(" 0 0 1 1 1 1 0 0", f.lblInp1.Text);
			Assert.Equal(" 1 0 0 0 0 0 0 1", f.lblOut1.Text);
			Assert.Equal("               Comm  On", f.lblConf.Text);
		}

		[Fact]
		public void PortGroup_SwitchesTheMonitoredGroup()
		{
			Form1 f = Opened();
			f.optPort1.Checked = true;
			Pump(400);
			// Group 1 maps row 7 to port 0x17, whose input is 81.
			Assert.Equal(" 1 0 0 0 0 0 0 1", f.lblInp7.Text);
		}

		[Fact]
		public void ClickABit_TogglesItOnTheBoard()
		{
			Form1 f = Opened();
			f.optPort1.Checked = true;
			Pump(300);
			// Cell(3) is pixel 40, and in group 1 row 5 is port 0x15, so this press sets bit 3
			// (0x08) and the second press clears it.
			Press(f.lblOut5, Cell(3), 5);
			Assert.Equal(0x08, USB_IO3.PortQinp(0x15));
			Pump(300);
			Press(f.lblOut5, Cell(3), 5);
			Assert.Equal(0, USB_IO3.PortQinp(0x15));
		}

		[Fact]
		public void ByteOut_WritesThePort()
		{
			Form1 f = Opened();
			f.cmbBytePT.Text = "12";
			f.cmbByteDT.Text = "5A";
			f.cmdByteOut.PerformClick();
			Assert.Equal(0x5A, USB_IO3.PortQinp(0x12));
		}

		[Fact]
		public void BitOnAndBitOff_SetAndClearOneBit()
		{
			Form1 f = Opened();
			f.cmbBtOnPT.Text = "03";
			f.cmbBtOnBT.Text = "4";
			f.cmdBitOn.PerformClick();
			f.cmbBtOnBT.Text = "6";
			f.cmdBitOn.PerformClick();
			// Bits 4 and 6 give 0x10 | 0x40 = 0x50; clearing bit 4 then leaves 0x40.
			Assert.Equal(0x50, USB_IO3.PortQinp(0x03));
			f.cmbBtOffPT.Text = "03";
			f.cmbBtOffBT.Text = "4";
			f.cmdBitOff.PerformClick();
			Assert.Equal(0x40, USB_IO3.PortQinp(0x03));
		}

		[Fact]
		public void BitAbove7_SendsNothing()
		{
			Form1 f = Opened();
			f.cmbBtOnPT.Text = "03";
			f.cmbBtOnBT.Text = "8";
			f.cmdBitOn.PerformClick();
			// Port 03 stays 0 because Opened cleared every output and bit 8 is refused.
			Assert.Equal(0, USB_IO3.PortQinp(0x03));
		}

		[Fact]
		public void ReadInputPort_ShowsTheInput()
		{
			Form1 f = Opened();
			f.cmbInPort.Text = "01";
			f.cmdIinput.PerformClick();
			Assert.Equal("3C", f.lblInpData.Text);
		}

		[Fact]
		public void ReadOutputRecorded_ShowsTheOutput()
		{
			Form1 f = Opened();
			USB_IO3.PortOut(0x31, 0x07);
			f.cmbQPort.Text = "31";
			f.cmdQinput.PerformClick();
			Assert.Equal("07", f.lblQData.Text);
		}

		[Fact]
		public void BlockInp_ShowsTheGroupsOutputsAndInputs()
		{
			Form1 f = Opened();
			USB_IO3.PortOut(0x01, 0xC3);
			f.cmbFBport.Text = "00";
			f.cmdFBinput.PerformClick();
			// Eight ports of group 0, two hex digits each: port 00 is 00, port 01 is C3, and the
			// rest are 0.
			Assert.Equal("00C3000000000000", f.lblFBoutDT.Text);
			Assert.Equal("A53C000000000000", f.lblFBinpDT.Text);
		}

		[Fact]
		public void StatusAndVersion_ShowsTheExtensionStatusAndVersionLine()
		{
			Form1 f = Opened();
			f.cmdStatusVersion.PerformClick();
			Assert.Equal("0F", f.lblStatus.Text);
			Assert.Equal("Stand-in V1.00", f.lblVersion.Text);
		}

		[Fact]
		public void OutputAllClear_ClearsEveryPort()
		{
			Form1 f = Opened();
			USB_IO3.PortOut(0x02, 0xFF);
			USB_IO3.PortOut(0x37, 0x11);
			f.cmdOutClr.PerformClick();
			Assert.Equal(0, USB_IO3.PortQinp(0x02) + USB_IO3.PortQinp(0x37));
		}

		[Fact]
		public void Close_ClosesTheBoardAndDisablesTheControls()
		{
			Form1 f = Opened();
			f.cmdClose.PerformClick();
			Assert.Equal(0, Module1.ConFlg);
			Assert.False(USB_IO3.OpenFlag);
			Assert.False(f.cmdByteOut.Enabled || f.lblOut0.Enabled);
			Assert.True(f.cmdOpen.Enabled);
		}
	}

	/// <summary>
	/// The rules the 002 jobs rest on: the bit cells of lblOut_MouseDown, the row masks of
	/// SetEnablePortNum and the Comm indicator of TimIOM_Tick.
	/// </summary>
	public class MonitorRulesTests
	{
		[Fact]
		public void ClickBelowTheFirstLineOrRightOfBit7_SendsNothing()
		{
			Form1 f = Opened();
			Pump(300);
			// y = 16 lies below the first text line, and Cell(8) = 90 lies right of bit 7's cell,
			// so neither press writes port 02.
			Press(f.lblOut2, Cell(1), 16);
			Press(f.lblOut2, Cell(8), 5);
			Assert.Equal(0, USB_IO3.PortQinp(0x02));
			// y = 15 is still on the first line, so the press on bit 7 at pixel 80 sets 0x80.
			Press(f.lblOut2, Cell(7), 15);
			Assert.Equal(0x80, USB_IO3.PortQinp(0x02));
		}

		[Fact]
		public void SetEnablePortNum_EvenBitsEnableLowRowsOddBitsHighRows()
		{
			Form1 f = Opened();
			// Status 06 sets bits 1 and 2: in group 0, row 3 is off and row 4 on; group 1 reads
			// bits 2 and 3, so the pattern reverses.
			Board("06");
			f.cmdClose.PerformClick();
			f.cmdOpen.PerformClick();
			Assert.False(f.lblOut3.Enabled || f.lblInp3.Enabled);
			Assert.True(f.lblOut4.Enabled && f.lblInp7.Enabled);
			f.optPort1.Checked = true;
			Assert.True(f.lblOut3.Enabled && f.lblInp0.Enabled);
			Assert.False(f.lblOut4.Enabled || f.lblInp7.Enabled);
			Board("00");
			f.cmdClose.PerformClick();
			f.cmdOpen.PerformClick();
			Assert.False(f.lblOut3.Enabled || f.lblInp0.Enabled);
		}

		[Fact]
		public void CommIndicator_FollowsTheConnection()
		{
			Form1 f = Opened();
			Pump(300);
			Assert.Equal("               Comm  On", f.lblConf.Text);
			f.cmdClose.PerformClick();
			Pump(300);
			Assert.Equal("               Comm Off", f.lblConf.Text);
		}
	}
}
