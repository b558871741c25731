/*
 * Drives a digital I/O board through the USB_IO3 calls and the state shared in Module1, showing
 * its output and input bits and offering byte, bit and block operations. Form1_Load fills the hex
 * combo boxes and gathers the eight output rows, the eight input rows and the four group radio
 * buttons into arrays tagged with their index. It then puts the form in the closed state.
 * cmdOpen_Click opens the connection, turns ExtIoF into the PTNUM row masks and enables the rows
 * of the current group. From then on TimIOM polls block data for the group base in PTiom and
 * redraws the bit rows. Clicking a bit of an output row toggles it on the board, and choosing a
 * group moves PTiom and re-applies the masks; Module1's ConFlg, PollFlg, SelGroup, InitFlg and
 * ShownConFlg tie these handlers together.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using System.Threading;
using USB_IO3NS;
//--------Insert for USB-IO3 -------
using System.Runtime.InteropServices;
//
namespace UsbIO3_IOM
{
	public partial class Form1 : System.Windows.Forms.Form
	{
		/// <summary>
		/// The controls exist only after InitializeComponent runs; the arrays that the handlers
		/// index are built later, in Form1_Load.
		/// </summary>
		public Form1()
		{
			//
			// Required By C# Class Designer
			//
			InitializeComponent();
		}

		//Form overrides dispose to clean up the component list.

		#region " Windows フォーム デザイナで生成されたコード "
		protected override void Dispose(bool disposing)
		{
			// Managed components, including TimIOM, which was created in the components container,
			// are released only on an explicit Dispose and not from a finalizer.
			if (disposing)
			{
				if (components != null)
				{
					components.Dispose();
				}
			}
			base.Dispose(disposing);
		}

		//Dispose(Boolean) メソッドのオーバーライド

		//NOTE: 以下のプロシージャは Windows フォーム デザイナで必要とされます。
		//      Windows フォーム デザイナを使用して変更できます。
		//      コード エディタは使用しないでください。修正の必要がない部分は削除してください。
		public System.Windows.Forms.Button cmdStatusVersion;
		public System.Windows.Forms.ComboBox cmbQPort;
		public System.Windows.Forms.Button cmdQinput;
		public System.Windows.Forms.Button cmdFBinput;
		public System.Windows.Forms.Button cmdIinput;
		public System.Windows.Forms.Button cmdBitOff;
		public System.Windows.Forms.Button cmdBitOn;
		public System.Windows.Forms.Button cmdByteOut;
		public System.Windows.Forms.ComboBox cmbFBport;
		public System.Windows.Forms.ComboBox cmbInPort;
		public System.Windows.Forms.ComboBox cmbBtOffPT;
		public System.Windows.Forms.ComboBox cmbBtOnPT;
		public System.Windows.Forms.ComboBox cmbByteDT;
		public System.Windows.Forms.ComboBox cmbBtOffBT;
		public System.Windows.Forms.ComboBox cmbBtOnBT;
		public System.Windows.Forms.ComboBox cmbBytePT;
		public System.Windows.Forms.Label Label4;
		public System.Windows.Forms.Label _lblION_5;
		public System.Windows.Forms.Label _lblION_4;
		public System.Windows.Forms.Label _Line2_3;
		public System.Windows.Forms.Label _Line2_2;
		public System.Windows.Forms.Label Label3;
		public System.Windows.Forms.Label lblVersion;
		public System.Windows.Forms.Label Label12;
		public System.Windows.Forms.Label Label8;
		public System.Windows.Forms.Label lblStatus;
		public System.Windows.Forms.Label lblQData;
		public System.Windows.Forms.Label Label1;
		public System.Windows.Forms.Label Line1;
		public System.Windows.Forms.Label Label14;
		public System.Windows.Forms.Label lblFBinpDT;
		public System.Windows.Forms.Label Label9;
		public System.Windows.Forms.Label lblFBoutDT;
		public System.Windows.Forms.Label Label13;
		public System.Windows.Forms.Label Label11;
		public System.Windows.Forms.Label Label10;
		public System.Windows.Forms.Label lblInpData;
		public System.Windows.Forms.Label Label7;
		public System.Windows.Forms.Label Label6;
		public System.Windows.Forms.Label Label5;
		public System.Windows.Forms.Label lblOut0;
		public System.Windows.Forms.Label lblOut4;
		public System.Windows.Forms.Label _lblION_1;
		public System.Windows.Forms.Label _LblOMsk_1;
		public System.Windows.Forms.Label lblConf;
		public System.Windows.Forms.Label lblInp7;
		public System.Windows.Forms.Label lblInp6;
		public System.Windows.Forms.Label lblInp5;
		public System.Windows.Forms.Label lblInp4;
		public System.Windows.Forms.Label lblInp3;
		public System.Windows.Forms.Label lblInp2;
		public System.Windows.Forms.Label lblInp1;
		public System.Windows.Forms.Label lblInp0;
		public System.Windows.Forms.Label lblOut7;
		public System.Windows.Forms.Label lblOut6;
		public System.Windows.Forms.Label lblOut5;
		public System.Windows.Forms.Label lblOut3;
		public System.Windows.Forms.Label lblOut2;
		public System.Windows.Forms.Label lblOut1;
		public System.Windows.Forms.RadioButton optPort3;
		public System.Windows.Forms.RadioButton optPort2;
		public System.Windows.Forms.RadioButton optPort1;
		public System.Windows.Forms.RadioButton optPort0;
		public System.Windows.Forms.Button cmdOutClr;
		public System.Windows.Forms.Button cmdClose;
		public System.Windows.Forms.Button cmdOpen;
		public System.Windows.Forms.Label _Line2_1;
		public System.Windows.Forms.Label Label51;
		public System.Windows.Forms.Label Label50;
		public System.Windows.Forms.Label Label29;
		public System.Windows.Forms.Label _lblPt_6;
		public System.Windows.Forms.Label _lblPt_5;
		public System.Windows.Forms.Label _lblPt_4;
		public System.Windows.Forms.Label _Line2_0;
		public System.Windows.Forms.Label Label2;
		public System.Windows.Forms.Label lblSel;
		public System.Windows.Forms.Label _lblION_3;
		public System.Windows.Forms.Label _lblION_2;
		public System.Windows.Forms.Label _lblION_0;
		public System.Windows.Forms.Label _lblOrder_15;
		public System.Windows.Forms.Label _lblOrder_14;
		public System.Windows.Forms.Label _lblOrder_13;
		public System.Windows.Forms.Label _lblOrder_12;
		public System.Windows.Forms.Label _lblOrder_11;
		public System.Windows.Forms.Label _lblOrder_10;
		public System.Windows.Forms.Label _lblOrder_9;
		public System.Windows.Forms.Label _lblOrder_8;
		public System.Windows.Forms.Label _lblOrder_7;
		public System.Windows.Forms.Label _lblOrder_6;
		public System.Windows.Forms.Label _lblOrder_5;
		public System.Windows.Forms.Label _lblOrder_4;
		public System.Windows.Forms.Label _lblPt_3;
		public System.Windows.Forms.Label _LblOMsk_3;
		public System.Windows.Forms.Label _LblOMsk_2;
		public System.Windows.Forms.Label _LblOMsk_0;
		public System.Windows.Forms.Label _lblOrder_3;
		public System.Windows.Forms.Label _lblOrder_2;
		public System.Windows.Forms.Label _lblOrder_1;
		public System.Windows.Forms.Label _lblOrder_0;
		//--------Insert for USB-IO3 -------
		private static System.Windows.Forms.Label[] lblOuts = new Label[8];
		private static System.Windows.Forms.Label[] lblInps = new Label[8];
		private static System.Windows.Forms.RadioButton[] optPorts = new RadioButton[4];
		/// <summary>
		/// PTNUM[0, g] and PTNUM[1, g] are 8-bit enable masks for the output and input rows of
		/// group g, and bit i enables row i. SetEnablePortNum fills them and SetPortEnable reads
		/// them, so g must be 0-3.
		/// </summary>
		private static int[,] PTNUM = new int[2, 4];
		private System.Windows.Forms.Button button1;
		private System.Windows.Forms.Timer TimIOM;
		private System.Windows.Forms.TextBox textBox2;
		/// <summary>
		/// This is the first port of the selected group, equal to the group times 16: 0x00, 0x10,
		/// 0x20 or 0x30. Row i maps to port PTiom + i.
		/// </summary>
		private int PTiom = 0;

		private System.ComponentModel.IContainer components;
		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			this.cmdStatusVersion = new System.Windows.Forms.Button();
			this.cmbQPort = new System.Windows.Forms.ComboBox();
			this.cmdQinput = new System.Windows.Forms.Button();
			this.cmdFBinput = new System.Windows.Forms.Button();
			this.cmdIinput = new System.Windows.Forms.Button();
			this.cmdBitOff = new System.Windows.Forms.Button();
			this.cmdBitOn = new System.Windows.Forms.Button();
			this.cmdByteOut = new System.Windows.Forms.Button();
			this.cmbFBport = new System.Windows.Forms.ComboBox();
			this.cmbInPort = new System.Windows.Forms.ComboBox();
			this.cmbBtOffPT = new System.Windows.Forms.ComboBox();
			this.cmbBtOnPT = new System.Windows.Forms.ComboBox();
			this.cmbByteDT = new System.Windows.Forms.ComboBox();
			this.cmbBtOffBT = new System.Windows.Forms.ComboBox();
			this.cmbBtOnBT = new System.Windows.Forms.ComboBox();
			this.cmbBytePT = new System.Windows.Forms.ComboBox();
			this.Label4 = new System.Windows.Forms.Label();
			this._lblION_5 = new System.Windows.Forms.Label();
			this._lblION_4 = new System.Windows.Forms.Label();
			this._Line2_3 = new System.Windows.Forms.Label();
			this._Line2_2 = new System.Windows.Forms.Label();
			this.Label3 = new System.Windows.Forms.Label();
			this.lblVersion = new System.Windows.Forms.Label();
			this.Label12 = new System.Windows.Forms.Label();
			this.Label8 = new System.Windows.Forms.Label();
			this.lblStatus = new System.Windows.Forms.Label();
			this.lblQData = new System.Windows.Forms.Label();
			this.Label1 = new System.Windows.Forms.Label();
			this.Line1 = new System.Windows.Forms.Label();
			this.Label14 = new System.Windows.Forms.Label();
			this.lblFBinpDT = new System.Windows.Forms.Label();
			this.Label9 = new System.Windows.Forms.Label();
			this.lblFBoutDT = new System.Windows.Forms.Label();
			this.Label13 = new System.Windows.Forms.Label();
			this.Label11 = new System.Windows.Forms.Label();
			this.Label10 = new System.Windows.Forms.Label();
			this.lblInpData = new System.Windows.Forms.Label();
			this.Label7 = new System.Windows.Forms.Label();
			this.Label6 = new System.Windows.Forms.Label();
			this.Label5 = new System.Windows.Forms.Label();
			this.lblOut0 = new System.Windows.Forms.Label();
			this.lblOut4 = new System.Windows.Forms.Label();
			this._lblION_1 = new System.Windows.Forms.Label();
			this._LblOMsk_1 = new System.Windows.Forms.Label();
			this.lblConf = new System.Windows.Forms.Label();
			this.lblInp7 = new System.Windows.Forms.Label();
			this.lblInp6 = new System.Windows.Forms.Label();
			this.lblInp5 = new System.Windows.Forms.Label();
			this.lblInp4 = new System.Windows.Forms.Label();
			this.lblInp3 = new System.Windows.Forms.Label();
			this.lblInp2 = new System.Windows.Forms.Label();
			this.lblInp1 = new System.Windows.Forms.Label();
			this.lblInp0 = new System.Windows.Forms.Label();
			this.lblOut7 = new System.Windows.Forms.Label();
			this.lblOut6 = new System.Windows.Forms.Label();
			this.lblOut5 = new System.Windows.Forms.Label();
			this.lblOut3 = new System.Windows.Forms.Label();
			this.lblOut2 = new System.Windows.Forms.Label();
			this.lblOut1 = new System.Windows.Forms.Label();
			this.optPort3 = new System.Windows.Forms.RadioButton();
			this.optPort2 = new System.Windows.Forms.RadioButton();
			this.optPort1 = new System.Windows.Forms.RadioButton();
			this.optPort0 = new System.Windows.Forms.RadioButton();
			this.cmdOutClr = new System.Windows.Forms.Button();
			this.cmdClose = new System.Windows.Forms.Button();
			this.cmdOpen = new System.Windows.Forms.Button();
			this._Line2_1 = new System.Windows.Forms.Label();
			this.Label51 = new System.Windows.Forms.Label();
			this.Label50 = new System.Windows.Forms.Label();
			this.Label29 = new System.Windows.Forms.Label();
			this._lblPt_6 = new System.Windows.Forms.Label();
			this._lblPt_5 = new System.Windows.Forms.Label();
			this._lblPt_4 = new System.Windows.Forms.Label();
			this._Line2_0 = new System.Windows.Forms.Label();
			this.Label2 = new System.Windows.Forms.Label();
			this.lblSel = new System.Windows.Forms.Label();
			this._lblION_3 = new System.Windows.Forms.Label();
			this._lblION_2 = new System.Windows.Forms.Label();
			this._lblION_0 = new System.Windows.Forms.Label();
			this._lblOrder_15 = new System.Windows.Forms.Label();
			this._lblOrder_14 = new System.Windows.Forms.Label();
			this._lblOrder_13 = new System.Windows.Forms.Label();
			this._lblOrder_12 = new System.Windows.Forms.Label();
			this._lblOrder_11 = new System.Windows.Forms.Label();
			this._lblOrder_10 = new System.Windows.Forms.Label();
			this._lblOrder_9 = new System.Windows.Forms.Label();
			this._lblOrder_8 = new System.Windows.Forms.Label();
			this._lblOrder_7 = new System.Windows.Forms.Label();
			this._lblOrder_6 = new System.Windows.Forms.Label();
			this._lblOrder_5 = new System.Windows.Forms.Label();
			this._lblOrder_4 = new System.Windows.Forms.Label();
			this._lblPt_3 = new System.Windows.Forms.Label();
			this._LblOMsk_3 = new System.Windows.Forms.Label();
			this._LblOMsk_2 = new System.Windows.Forms.Label();
			this._LblOMsk_0 = new System.Windows.Forms.Label();
			this._lblOrder_3 = new System.Windows.Forms.Label();
			this._lblOrder_2 = new System.Windows.Forms.Label();
			this._lblOrder_1 = new System.Windows.Forms.Label();
			this._lblOrder_0 = new System.Windows.Forms.Label();
			this.button1 = new System.Windows.Forms.Button();
			this.TimIOM = new System.Windows.Forms.Timer(this.components);
			this.textBox2 = new System.Windows.Forms.TextBox();
			this.SuspendLayout();
			//
			//cmdStatusVersion
			//
			this.cmdStatusVersion.BackColor = System.Drawing.SystemColors.Control;
			this.cmdStatusVersion.Cursor = System.Windows.Forms.Cursors.Default;
			this.cmdStatusVersion.ForeColor = System.Drawing.SystemColors.ControlText;
			this.cmdStatusVersion.Location = new System.Drawing.Point(15, 398);
			this.cmdStatusVersion.Name = "cmdStatusVersion";
			this.cmdStatusVersion.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.cmdStatusVersion.Size = new System.Drawing.Size(217, 20);
			this.cmdStatusVersion.TabIndex = 224;
			this.cmdStatusVersion.Text = "Board Status and Version of Firmware";
			this.cmdStatusVersion.UseVisualStyleBackColor = false;
			this.cmdStatusVersion.Click += new System.EventHandler(this.cmdStatusVersion_Click);
			//
			//cmbQPort
			//
			this.cmbQPort.BackColor = System.Drawing.SystemColors.Window;
			this.cmbQPort.Cursor = System.Windows.Forms.Cursors.Default;
			this.cmbQPort.ForeColor = System.Drawing.SystemColors.WindowText;
			this.cmbQPort.Location = new System.Drawing.Point(399, 291);
			this.cmbQPort.Name = "cmbQPort";
			this.cmbQPort.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.cmbQPort.Size = new System.Drawing.Size(41, 20);
			this.cmbQPort.TabIndex = 222;
			this.cmbQPort.Text = "00";
			//
			//cmdQinput
			//
			this.cmdQinput.BackColor = System.Drawing.SystemColors.Control;
			this.cmdQinput.Cursor = System.Windows.Forms.Cursors.Default;
			this.cmdQinput.ForeColor = System.Drawing.SystemColors.ControlText;
			this.cmdQinput.Location = new System.Drawing.Point(247, 291);
			this.cmdQinput.Name = "cmdQinput";
			this.cmdQinput.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.cmdQinput.Size = new System.Drawing.Size(137, 20);
			this.cmdQinput.TabIndex = 221;
			this.cmdQinput.Text = "Read Output Recorded";
			this.cmdQinput.UseVisualStyleBackColor = false;
			this.cmdQinput.Click += new System.EventHandler(this.cmdQinput_Click);
			//
			//cmdFBinput
			//
			this.cmdFBinput.BackColor = System.Drawing.SystemColors.Control;
			this.cmdFBinput.Cursor = System.Windows.Forms.Cursors.Default;
			this.cmdFBinput.ForeColor = System.Drawing.SystemColors.ControlText;
			this.cmdFBinput.Location = new System.Drawing.Point(15, 368);
			this.cmdFBinput.Name = "cmdFBinput";
			this.cmdFBinput.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.cmdFBinput.Size = new System.Drawing.Size(65, 20);
			this.cmdFBinput.TabIndex = 219;
			this.cmdFBinput.Text = "Block INP";
			this.cmdFBinput.UseVisualStyleBackColor = false;
			this.cmdFBinput.Click += new System.EventHandler(this.cmdFBinput_Click);
			//
			//cmdIinput
			//
			this.cmdIinput.BackColor = System.Drawing.SystemColors.Control;
			this.cmdIinput.Cursor = System.Windows.Forms.Cursors.Default;
			this.cmdIinput.ForeColor = System.Drawing.SystemColors.ControlText;
			this.cmdIinput.Location = new System.Drawing.Point(247, 262);
			this.cmdIinput.Name = "cmdIinput";
			this.cmdIinput.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.cmdIinput.Size = new System.Drawing.Size(137, 20);
			this.cmdIinput.TabIndex = 218;
			this.cmdIinput.Text = "Read Input Port";
			this.cmdIinput.UseVisualStyleBackColor = false;
			this.cmdIinput.Click += new System.EventHandler(this.cmdIinput_Click);
			//
			//cmdBitOff
			//
			this.cmdBitOff.BackColor = System.Drawing.SystemColors.Control;
			this.cmdBitOff.Cursor = System.Windows.Forms.Cursors.Default;
			this.cmdBitOff.ForeColor = System.Drawing.SystemColors.ControlText;
			this.cmdBitOff.Location = new System.Drawing.Point(15, 307);
			this.cmdBitOff.Name = "cmdBitOff";
			this.cmdBitOff.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.cmdBitOff.Size = new System.Drawing.Size(73, 20);
			this.cmdBitOff.TabIndex = 217;
			this.cmdBitOff.Text = "Bit OFF";
			this.cmdBitOff.UseVisualStyleBackColor = false;
			this.cmdBitOff.Click += new System.EventHandler(this.cmdBitOff_Click);
			//
			//cmdBitOn
			//
			this.cmdBitOn.BackColor = System.Drawing.SystemColors.Control;
			this.cmdBitOn.Cursor = System.Windows.Forms.Cursors.Default;
			this.cmdBitOn.ForeColor = System.Drawing.SystemColors.ControlText;
			this.cmdBitOn.Location = new System.Drawing.Point(15, 283);
			this.cmdBitOn.Name = "cmdBitOn";
			this.cmdBitOn.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.cmdBitOn.Size = new System.Drawing.Size(73, 20);
			this.cmdBitOn.TabIndex = 216;
			this.cmdBitOn.Text = "Bit ON";
			this.cmdBitOn.UseVisualStyleBackColor = false;
			this.cmdBitOn.Click += new System.EventHandler(this.cmdBitOn_Click);
			//
			//cmdByteOut
			//
			this.cmdByteOut.BackColor = System.Drawing.SystemColors.Control;
			this.cmdByteOut.Cursor = System.Windows.Forms.Cursors.Default;
			this.cmdByteOut.ForeColor = System.Drawing.SystemColors.ControlText;
			this.cmdByteOut.Location = new System.Drawing.Point(15, 259);
			this.cmdByteOut.Name = "cmdByteOut";
			this.cmdByteOut.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.cmdByteOut.Size = new System.Drawing.Size(73, 20);
			this.cmdByteOut.TabIndex = 215;
			this.cmdByteOut.Text = "Byte OUT";
			this.cmdByteOut.UseVisualStyleBackColor = false;
			this.cmdByteOut.Click += new System.EventHandler(this.cmdByteOut_Click);
			//
			//cmbFBport
			//
			this.cmbFBport.BackColor = System.Drawing.SystemColors.Window;
			this.cmbFBport.Cursor = System.Windows.Forms.Cursors.Default;
			this.cmbFBport.ForeColor = System.Drawing.SystemColors.WindowText;
			this.cmbFBport.Location = new System.Drawing.Point(95, 368);
			this.cmbFBport.Name = "cmbFBport";
			this.cmbFBport.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.cmbFBport.Size = new System.Drawing.Size(41, 20);
			this.cmbFBport.TabIndex = 209;
			this.cmbFBport.Text = "00";
			//
			//cmbInPort
			//
			this.cmbInPort.BackColor = System.Drawing.SystemColors.Window;
			this.cmbInPort.Cursor = System.Windows.Forms.Cursors.Default;
			this.cmbInPort.ForeColor = System.Drawing.SystemColors.WindowText;
			this.cmbInPort.Location = new System.Drawing.Point(399, 259);
			this.cmbInPort.Name = "cmbInPort";
			this.cmbInPort.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.cmbInPort.Size = new System.Drawing.Size(41, 20);
			this.cmbInPort.TabIndex = 205;
			this.cmbInPort.Text = "00";
			//
			//cmbBtOffPT
			//
			this.cmbBtOffPT.BackColor = System.Drawing.SystemColors.Window;
			this.cmbBtOffPT.Cursor = System.Windows.Forms.Cursors.Default;
			this.cmbBtOffPT.ForeColor = System.Drawing.SystemColors.WindowText;
			this.cmbBtOffPT.Location = new System.Drawing.Point(95, 307);
			this.cmbBtOffPT.Name = "cmbBtOffPT";
			this.cmbBtOffPT.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.cmbBtOffPT.Size = new System.Drawing.Size(41, 20);
			this.cmbBtOffPT.TabIndex = 201;
			this.cmbBtOffPT.Text = "00";
			//
			//cmbBtOnPT
			//
			this.cmbBtOnPT.BackColor = System.Drawing.SystemColors.Window;
			this.cmbBtOnPT.Cursor = System.Windows.Forms.Cursors.Default;
			this.cmbBtOnPT.ForeColor = System.Drawing.SystemColors.WindowText;
			this.cmbBtOnPT.Location = new System.Drawing.Point(95, 283);
			this.cmbBtOnPT.Name = "cmbBtOnPT";
			this.cmbBtOnPT.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.cmbBtOnPT.Size = new System.Drawing.Size(41, 20);
			this.cmbBtOnPT.TabIndex = 200;
			this.cmbBtOnPT.Text = "00";
			//
			//cmbByteDT
			//
			this.cmbByteDT.BackColor = System.Drawing.SystemColors.Window;
			this.cmbByteDT.Cursor = System.Windows.Forms.Cursors.Default;
			this.cmbByteDT.ForeColor = System.Drawing.SystemColors.WindowText;
			this.cmbByteDT.Location = new System.Drawing.Point(143, 259);
			this.cmbByteDT.Name = "cmbByteDT";
			this.cmbByteDT.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.cmbByteDT.Size = new System.Drawing.Size(41, 20);
			this.cmbByteDT.TabIndex = 199;
			this.cmbByteDT.Text = "00";
			//
			//cmbBtOffBT
			//
			this.cmbBtOffBT.BackColor = System.Drawing.SystemColors.Window;
			this.cmbBtOffBT.Cursor = System.Windows.Forms.Cursors.Default;
			this.cmbBtOffBT.ForeColor = System.Drawing.SystemColors.WindowText;
			this.cmbBtOffBT.Location = new System.Drawing.Point(183, 307);
			this.cmbBtOffBT.Name = "cmbBtOffBT";
			this.cmbBtOffBT.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.cmbBtOffBT.Size = new System.Drawing.Size(41, 20);
			this.cmbBtOffBT.TabIndex = 198;
			this.cmbBtOffBT.Text = "0";
			//
			//cmbBtOnBT
			//
			this.cmbBtOnBT.BackColor = System.Drawing.SystemColors.Window;
			this.cmbBtOnBT.Cursor = System.Windows.Forms.Cursors.Default;
			this.cmbBtOnBT.ForeColor = System.Drawing.SystemColors.WindowText;
			this.cmbBtOnBT.Location = new System.Drawing.Point(183, 283);
			this.cmbBtOnBT.Name = "cmbBtOnBT";
			this.cmbBtOnBT.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.cmbBtOnBT.Size = new System.Drawing.Size(41, 20);
			this.cmbBtOnBT.TabIndex = 197;
			this.cmbBtOnBT.Text = "0";
			//
			//cmbBytePT
			//
			this.cmbBytePT.BackColor = System.Drawing.SystemColors.Window;
			this.cmbBytePT.Cursor = System.Windows.Forms.Cursors.Default;
			this.cmbBytePT.ForeColor = System.Drawing.SystemColors.WindowText;
			this.cmbBytePT.Location = new System.Drawing.Point(95, 259);
			this.cmbBytePT.Name = "cmbBytePT";
			this.cmbBytePT.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.cmbBytePT.Size = new System.Drawing.Size(41, 20);
			this.cmbBytePT.TabIndex = 196;
			this.cmbBytePT.Text = "00";
			//
			//Label4
			//
			this.Label4.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this.Label4.Cursor = System.Windows.Forms.Cursors.Default;
			this.Label4.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this.Label4.ForeColor = System.Drawing.Color.FromArgb(0, 128, 0);
			this.Label4.Location = new System.Drawing.Point(31, 348);
			this.Label4.Name = "Label4";
			this.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Label4.Size = new System.Drawing.Size(33, 17);
			this.Label4.TabIndex = 232;
			this.Label4.Text = "INFO";
			//
			//_lblION_5
			//
			this._lblION_5.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._lblION_5.Cursor = System.Windows.Forms.Cursors.Default;
			this._lblION_5.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this._lblION_5.ForeColor = System.Drawing.Color.Blue;
			this._lblION_5.Location = new System.Drawing.Point(303, 238);
			this._lblION_5.Name = "_lblION_5";
			this._lblION_5.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._lblION_5.Size = new System.Drawing.Size(25, 17);
			this._lblION_5.TabIndex = 231;
			this._lblION_5.Text = "I N";
			//
			//_lblION_4
			//
			this._lblION_4.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._lblION_4.Cursor = System.Windows.Forms.Cursors.Default;
			this._lblION_4.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this._lblION_4.ForeColor = System.Drawing.Color.Red;
			this._lblION_4.Location = new System.Drawing.Point(39, 238);
			this._lblION_4.Name = "_lblION_4";
			this._lblION_4.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._lblION_4.Size = new System.Drawing.Size(41, 17);
			this._lblION_4.TabIndex = 230;
			this._lblION_4.Text = "OUT";
			//
			//_Line2_3
			//
			this._Line2_3.BackColor = System.Drawing.Color.FromArgb(128, 128, 255);
			this._Line2_3.Location = new System.Drawing.Point(23, 339);
			this._Line2_3.Name = "_Line2_3";
			this._Line2_3.Size = new System.Drawing.Size(192, 1);
			this._Line2_3.TabIndex = 233;
			//
			//_Line2_2
			//
			this._Line2_2.BackColor = System.Drawing.Color.FromArgb(128, 128, 255);
			this._Line2_2.Location = new System.Drawing.Point(263, 324);
			this._Line2_2.Name = "_Line2_2";
			this._Line2_2.Size = new System.Drawing.Size(216, 1);
			this._Line2_2.TabIndex = 234;
			//
			//Label3
			//
			this.Label3.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this.Label3.Cursor = System.Windows.Forms.Cursors.Default;
			this.Label3.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this.Label3.ForeColor = System.Drawing.Color.FromArgb(0, 128, 0);
			this.Label3.Location = new System.Drawing.Point(23, 214);
			this.Label3.Name = "Label3";
			this.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Label3.Size = new System.Drawing.Size(481, 25);
			this.Label3.TabIndex = 229;
			this.Label3.Text = "Samples of Port operation and Get data (All HEX expression)";
			//
			//lblVersion
			//
			this.lblVersion.BackColor = System.Drawing.Color.White;
			this.lblVersion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.lblVersion.Cursor = System.Windows.Forms.Cursors.Default;
			this.lblVersion.ForeColor = System.Drawing.SystemColors.ControlText;
			this.lblVersion.Location = new System.Drawing.Point(375, 398);
			this.lblVersion.Name = "lblVersion";
			this.lblVersion.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.lblVersion.Size = new System.Drawing.Size(121, 20);
			this.lblVersion.TabIndex = 226;
			this.lblVersion.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			//
			//Label12
			//
			this.Label12.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this.Label12.Cursor = System.Windows.Forms.Cursors.Default;
			this.Label12.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Label12.Location = new System.Drawing.Point(327, 403);
			this.Label12.Name = "Label12";
			this.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Label12.Size = new System.Drawing.Size(49, 17);
			this.Label12.TabIndex = 228;
			this.Label12.Text = "Version";
			//
			//Label8
			//
			this.Label8.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this.Label8.Cursor = System.Windows.Forms.Cursors.Default;
			this.Label8.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Label8.Location = new System.Drawing.Point(239, 403);
			this.Label8.Name = "Label8";
			this.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Label8.Size = new System.Drawing.Size(41, 17);
			this.Label8.TabIndex = 227;
			this.Label8.Text = "Status";
			//
			//lblStatus
			//
			this.lblStatus.BackColor = System.Drawing.Color.White;
			this.lblStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.lblStatus.Cursor = System.Windows.Forms.Cursors.Default;
			this.lblStatus.ForeColor = System.Drawing.SystemColors.ControlText;
			this.lblStatus.Location = new System.Drawing.Point(279, 398);
			this.lblStatus.Name = "lblStatus";
			this.lblStatus.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.lblStatus.Size = new System.Drawing.Size(33, 20);
			this.lblStatus.TabIndex = 225;
			this.lblStatus.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			//
			//lblQData
			//
			this.lblQData.BackColor = System.Drawing.Color.White;
			this.lblQData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.lblQData.Cursor = System.Windows.Forms.Cursors.Default;
			this.lblQData.ForeColor = System.Drawing.SystemColors.ControlText;
			this.lblQData.Location = new System.Drawing.Point(455, 291);
			this.lblQData.Name = "lblQData";
			this.lblQData.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.lblQData.Size = new System.Drawing.Size(33, 20);
			this.lblQData.TabIndex = 223;
			this.lblQData.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			//
			//Label1
			//
			this.Label1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this.Label1.Cursor = System.Windows.Forms.Cursors.Default;
			this.Label1.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Label1.Location = new System.Drawing.Point(87, 347);
			this.Label1.Name = "Label1";
			this.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Label1.Size = new System.Drawing.Size(81, 17);
			this.Label1.TabIndex = 220;
			this.Label1.Text = "Board Group";
			//
			//Line1
			//
			this.Line1.BackColor = System.Drawing.Color.FromArgb(128, 128, 255);
			this.Line1.Location = new System.Drawing.Point(235, 254);
			this.Line1.Name = "Line1";
			this.Line1.Size = new System.Drawing.Size(1, 80);
			this.Line1.TabIndex = 235;
			//
			//Label14
			//
			this.Label14.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this.Label14.Cursor = System.Windows.Forms.Cursors.Default;
			this.Label14.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Label14.Location = new System.Drawing.Point(255, 331);
			this.Label14.Name = "Label14";
			this.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Label14.Size = new System.Drawing.Size(249, 17);
			this.Label14.TabIndex = 214;
			this.Label14.Text = "Address : 0  -> 7 (Out,In:Both 8 x 2 chara )";
			//
			//lblFBinpDT
			//
			this.lblFBinpDT.BackColor = System.Drawing.Color.White;
			this.lblFBinpDT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.lblFBinpDT.Cursor = System.Windows.Forms.Cursors.Default;
			this.lblFBinpDT.ForeColor = System.Drawing.SystemColors.ControlText;
			this.lblFBinpDT.Location = new System.Drawing.Point(335, 368);
			this.lblFBinpDT.Name = "lblFBinpDT";
			this.lblFBinpDT.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.lblFBinpDT.Size = new System.Drawing.Size(137, 20);
			this.lblFBinpDT.TabIndex = 213;
			this.lblFBinpDT.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			//
			//Label9
			//
			this.Label9.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this.Label9.Cursor = System.Windows.Forms.Cursors.Default;
			this.Label9.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Label9.Location = new System.Drawing.Point(375, 347);
			this.Label9.Name = "Label9";
			this.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Label9.Size = new System.Drawing.Size(97, 17);
			this.Label9.TabIndex = 212;
			this.Label9.Text = "Input Data";
			//
			//lblFBoutDT
			//
			this.lblFBoutDT.BackColor = System.Drawing.Color.White;
			this.lblFBoutDT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.lblFBoutDT.Cursor = System.Windows.Forms.Cursors.Default;
			this.lblFBoutDT.ForeColor = System.Drawing.SystemColors.ControlText;
			this.lblFBoutDT.Location = new System.Drawing.Point(167, 368);
			this.lblFBoutDT.Name = "lblFBoutDT";
			this.lblFBoutDT.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.lblFBoutDT.Size = new System.Drawing.Size(137, 20);
			this.lblFBoutDT.TabIndex = 211;
			this.lblFBoutDT.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			//
			//Label13
			//
			this.Label13.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this.Label13.Cursor = System.Windows.Forms.Cursors.Default;
			this.Label13.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Label13.Location = new System.Drawing.Point(183, 347);
			this.Label13.Name = "Label13";
			this.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Label13.Size = new System.Drawing.Size(113, 17);
			this.Label13.TabIndex = 210;
			this.Label13.Text = "Out Data (Recorded)";
			//
			//Label11
			//
			this.Label11.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this.Label11.Cursor = System.Windows.Forms.Cursors.Default;
			this.Label11.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Label11.Location = new System.Drawing.Point(455, 238);
			this.Label11.Name = "Label11";
			this.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Label11.Size = new System.Drawing.Size(41, 17);
			this.Label11.TabIndex = 208;
			this.Label11.Text = "DATA";
			//
			//Label10
			//
			this.Label10.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this.Label10.Cursor = System.Windows.Forms.Cursors.Default;
			this.Label10.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Label10.Location = new System.Drawing.Point(399, 238);
			this.Label10.Name = "Label10";
			this.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Label10.Size = new System.Drawing.Size(41, 17);
			this.Label10.TabIndex = 207;
			this.Label10.Text = "PORT";
			//
			//lblInpData
			//
			this.lblInpData.BackColor = System.Drawing.Color.White;
			this.lblInpData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.lblInpData.Cursor = System.Windows.Forms.Cursors.Default;
			this.lblInpData.ForeColor = System.Drawing.SystemColors.ControlText;
			this.lblInpData.Location = new System.Drawing.Point(455, 259);
			this.lblInpData.Name = "lblInpData";
			this.lblInpData.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.lblInpData.Size = new System.Drawing.Size(33, 20);
			this.lblInpData.TabIndex = 206;
			this.lblInpData.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			//
			//Label7
			//
			this.Label7.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this.Label7.Cursor = System.Windows.Forms.Cursors.Default;
			this.Label7.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Label7.Location = new System.Drawing.Point(191, 238);
			this.Label7.Name = "Label7";
			this.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Label7.Size = new System.Drawing.Size(33, 17);
			this.Label7.TabIndex = 204;
			this.Label7.Text = "BIT";
			//
			//Label6
			//
			this.Label6.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this.Label6.Cursor = System.Windows.Forms.Cursors.Default;
			this.Label6.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Label6.Location = new System.Drawing.Point(143, 238);
			this.Label6.Name = "Label6";
			this.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Label6.Size = new System.Drawing.Size(41, 17);
			this.Label6.TabIndex = 203;
			this.Label6.Text = "BYTE";
			//
			//Label5
			//
			this.Label5.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this.Label5.Cursor = System.Windows.Forms.Cursors.Default;
			this.Label5.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Label5.Location = new System.Drawing.Point(95, 238);
			this.Label5.Name = "Label5";
			this.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Label5.Size = new System.Drawing.Size(42, 17);
			this.Label5.TabIndex = 202;
			this.Label5.Text = "PORT";
			//
			//lblOut0
			//
			this.lblOut0.BackColor = System.Drawing.Color.FromArgb(128, 128, 128);
			this.lblOut0.Cursor = System.Windows.Forms.Cursors.Default;
			this.lblOut0.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.lblOut0.ForeColor = System.Drawing.Color.Yellow;
			this.lblOut0.Location = new System.Drawing.Point(47, 71);
			this.lblOut0.Name = "lblOut0";
			this.lblOut0.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.lblOut0.Size = new System.Drawing.Size(89, 17);
			this.lblOut0.TabIndex = 138;
			this.lblOut0.Text = " 1 1 1 1 1 1 1 1";
			this.lblOut0.MouseDown += new System.Windows.Forms.MouseEventHandler(this.lblOut_MouseDown);
			//
			//lblOut4
			//
			this.lblOut4.BackColor = System.Drawing.Color.FromArgb(128, 128, 128);
			this.lblOut4.Cursor = System.Windows.Forms.Cursors.Default;
			this.lblOut4.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.lblOut4.ForeColor = System.Drawing.Color.Yellow;
			this.lblOut4.Location = new System.Drawing.Point(167, 71);
			this.lblOut4.Name = "lblOut4";
			this.lblOut4.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.lblOut4.Size = new System.Drawing.Size(89, 17);
			this.lblOut4.TabIndex = 144;
			this.lblOut4.Text = " 1 1 1 1 1 1 1 1";
			this.lblOut4.MouseDown += new System.Windows.Forms.MouseEventHandler(this.lblOut_MouseDown);
			//
			//_lblION_1
			//
			this._lblION_1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._lblION_1.Cursor = System.Windows.Forms.Cursors.Default;
			this._lblION_1.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this._lblION_1.ForeColor = System.Drawing.Color.Red;
			this._lblION_1.Location = new System.Drawing.Point(136, 57);
			this._lblION_1.Name = "_lblION_1";
			this._lblION_1.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._lblION_1.Size = new System.Drawing.Size(34, 17);
			this._lblION_1.TabIndex = 183;
			this._lblION_1.Text = "OUT";
			//
			//_LblOMsk_1
			//
			this._LblOMsk_1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._LblOMsk_1.Cursor = System.Windows.Forms.Cursors.Default;
			this._LblOMsk_1.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this._LblOMsk_1.ForeColor = System.Drawing.SystemColors.ControlText;
			this._LblOMsk_1.Location = new System.Drawing.Point(157, 55);
			this._LblOMsk_1.Name = "_LblOMsk_1";
			this._LblOMsk_1.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._LblOMsk_1.Size = new System.Drawing.Size(97, 17);
			this._LblOMsk_1.TabIndex = 162;
			this._LblOMsk_1.Text = "    0 1 2 3 4 5 6 7";
			//
			//lblConf
			//
			this.lblConf.BackColor = System.Drawing.Color.FromArgb(255, 128, 128);
			this.lblConf.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.lblConf.Cursor = System.Windows.Forms.Cursors.Default;
			this.lblConf.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this.lblConf.ForeColor = System.Drawing.SystemColors.ControlText;
			this.lblConf.Location = new System.Drawing.Point(402, 146);
			this.lblConf.Name = "lblConf";
			this.lblConf.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.lblConf.Size = new System.Drawing.Size(97, 49);
			this.lblConf.TabIndex = 161;
			this.lblConf.Text = "               Comm Off";
			this.lblConf.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			//
			//lblInp7
			//
			this.lblInp7.BackColor = System.Drawing.Color.FromArgb(128, 128, 128);
			this.lblInp7.Cursor = System.Windows.Forms.Cursors.Default;
			this.lblInp7.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.lblInp7.ForeColor = System.Drawing.Color.Cyan;
			this.lblInp7.Location = new System.Drawing.Point(410, 122);
			this.lblInp7.Name = "lblInp7";
			this.lblInp7.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.lblInp7.Size = new System.Drawing.Size(89, 17);
			this.lblInp7.TabIndex = 158;
			this.lblInp7.Text = " 1 1 1 1 1 1 1 1";
			//
			//lblInp6
			//
			this.lblInp6.BackColor = System.Drawing.Color.FromArgb(128, 128, 128);
			this.lblInp6.Cursor = System.Windows.Forms.Cursors.Default;
			this.lblInp6.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.lblInp6.ForeColor = System.Drawing.Color.Cyan;
			this.lblInp6.Location = new System.Drawing.Point(410, 106);
			this.lblInp6.Name = "lblInp6";
			this.lblInp6.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.lblInp6.Size = new System.Drawing.Size(89, 17);
			this.lblInp6.TabIndex = 157;
			this.lblInp6.Text = " 1 1 1 1 1 1 1 1";
			//
			//lblInp5
			//
			this.lblInp5.BackColor = System.Drawing.Color.FromArgb(128, 128, 128);
			this.lblInp5.Cursor = System.Windows.Forms.Cursors.Default;
			this.lblInp5.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.lblInp5.ForeColor = System.Drawing.Color.Cyan;
			this.lblInp5.Location = new System.Drawing.Point(410, 91);
			this.lblInp5.Name = "lblInp5";
			this.lblInp5.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.lblInp5.Size = new System.Drawing.Size(89, 17);
			this.lblInp5.TabIndex = 156;
			this.lblInp5.Text = " 1 1 1 1 1 1 1 1";
			//
			//lblInp4
			//
			this.lblInp4.BackColor = System.Drawing.Color.FromArgb(128, 128, 128);
			this.lblInp4.Cursor = System.Windows.Forms.Cursors.Default;
			this.lblInp4.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.lblInp4.ForeColor = System.Drawing.Color.Cyan;
			this.lblInp4.Location = new System.Drawing.Point(410, 74);
			this.lblInp4.Name = "lblInp4";
			this.lblInp4.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.lblInp4.Size = new System.Drawing.Size(89, 17);
			this.lblInp4.TabIndex = 155;
			this.lblInp4.Text = " 1 1 1 1 1 1 1 1";
			//
			//lblInp3
			//
			this.lblInp3.BackColor = System.Drawing.Color.FromArgb(128, 128, 128);
			this.lblInp3.Cursor = System.Windows.Forms.Cursors.Default;
			this.lblInp3.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.lblInp3.ForeColor = System.Drawing.Color.Cyan;
			this.lblInp3.Location = new System.Drawing.Point(290, 119);
			this.lblInp3.Name = "lblInp3";
			this.lblInp3.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.lblInp3.Size = new System.Drawing.Size(89, 17);
			this.lblInp3.TabIndex = 154;
			this.lblInp3.Text = " 1 1 1 1 1 1 1 1";
			//
			//lblInp2
			//
			this.lblInp2.BackColor = System.Drawing.Color.FromArgb(128, 128, 128);
			this.lblInp2.Cursor = System.Windows.Forms.Cursors.Default;
			this.lblInp2.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.lblInp2.ForeColor = System.Drawing.Color.Cyan;
			this.lblInp2.Location = new System.Drawing.Point(290, 103);
			this.lblInp2.Name = "lblInp2";
			this.lblInp2.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.lblInp2.Size = new System.Drawing.Size(89, 17);
			this.lblInp2.TabIndex = 153;
			this.lblInp2.Text = " 1 1 1 1 1 1 1 1";
			//
			//lblInp1
			//
			this.lblInp1.BackColor = System.Drawing.Color.FromArgb(128, 128, 128);
			this.lblInp1.Cursor = System.Windows.Forms.Cursors.Default;
			this.lblInp1.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.lblInp1.ForeColor = System.Drawing.Color.Cyan;
			this.lblInp1.Location = new System.Drawing.Point(290, 87);
			this.lblInp1.Name = "lblInp1";
			this.lblInp1.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.lblInp1.Size = new System.Drawing.Size(89, 17);
			this.lblInp1.TabIndex = 152;
			this.lblInp1.Text = " 1 1 1 1 1 1 1 1";
			//
			//lblInp0
			//
			this.lblInp0.BackColor = System.Drawing.Color.FromArgb(128, 128, 128);
			this.lblInp0.Cursor = System.Windows.Forms.Cursors.Default;
			this.lblInp0.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.lblInp0.ForeColor = System.Drawing.Color.Cyan;
			this.lblInp0.Location = new System.Drawing.Point(290, 71);
			this.lblInp0.Name = "lblInp0";
			this.lblInp0.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.lblInp0.Size = new System.Drawing.Size(89, 17);
			this.lblInp0.TabIndex = 151;
			this.lblInp0.Text = " 1 1 1 1 1 1 1 1";
			//
			//lblOut7
			//
			this.lblOut7.BackColor = System.Drawing.Color.FromArgb(128, 128, 128);
			this.lblOut7.Cursor = System.Windows.Forms.Cursors.Default;
			this.lblOut7.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.lblOut7.ForeColor = System.Drawing.Color.Yellow;
			this.lblOut7.Location = new System.Drawing.Point(167, 119);
			this.lblOut7.Name = "lblOut7";
			this.lblOut7.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.lblOut7.Size = new System.Drawing.Size(89, 17);
			this.lblOut7.TabIndex = 147;
			this.lblOut7.Text = " 1 1 1 1 1 1 1 1";
			this.lblOut7.MouseDown += new System.Windows.Forms.MouseEventHandler(this.lblOut_MouseDown);
			//
			//lblOut6
			//
			this.lblOut6.BackColor = System.Drawing.Color.FromArgb(128, 128, 128);
			this.lblOut6.Cursor = System.Windows.Forms.Cursors.Default;
			this.lblOut6.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.lblOut6.ForeColor = System.Drawing.Color.Yellow;
			this.lblOut6.Location = new System.Drawing.Point(167, 103);
			this.lblOut6.Name = "lblOut6";
			this.lblOut6.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.lblOut6.Size = new System.Drawing.Size(89, 17);
			this.lblOut6.TabIndex = 146;
			this.lblOut6.Text = " 1 1 1 1 1 1 1 1";
			this.lblOut6.MouseDown += new System.Windows.Forms.MouseEventHandler(this.lblOut_MouseDown);
			//
			//lblOut5
			//
			this.lblOut5.BackColor = System.Drawing.Color.FromArgb(128, 128, 128);
			this.lblOut5.Cursor = System.Windows.Forms.Cursors.Default;
			this.lblOut5.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.lblOut5.ForeColor = System.Drawing.Color.Yellow;
			this.lblOut5.Location = new System.Drawing.Point(167, 87);
			this.lblOut5.Name = "lblOut5";
			this.lblOut5.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.lblOut5.Size = new System.Drawing.Size(89, 17);
			this.lblOut5.TabIndex = 145;
			this.lblOut5.Text = " 1 1 1 1 1 1 1 1";
			this.lblOut5.MouseDown += new System.Windows.Forms.MouseEventHandler(this.lblOut_MouseDown);
			//
			//lblOut3
			//
			this.lblOut3.BackColor = System.Drawing.Color.FromArgb(128, 128, 128);
			this.lblOut3.Cursor = System.Windows.Forms.Cursors.Default;
			this.lblOut3.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.lblOut3.ForeColor = System.Drawing.Color.Yellow;
			this.lblOut3.Location = new System.Drawing.Point(47, 119);
			this.lblOut3.Name = "lblOut3";
			this.lblOut3.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.lblOut3.Size = new System.Drawing.Size(89, 17);
			this.lblOut3.TabIndex = 143;
			this.lblOut3.Text = " 1 1 1 1 1 1 1 1";
			this.lblOut3.MouseDown += new System.Windows.Forms.MouseEventHandler(this.lblOut_MouseDown);
			//
			//lblOut2
			//
			this.lblOut2.BackColor = System.Drawing.Color.FromArgb(128, 128, 128);
			this.lblOut2.Cursor = System.Windows.Forms.Cursors.Default;
			this.lblOut2.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.lblOut2.ForeColor = System.Drawing.Color.Yellow;
			this.lblOut2.Location = new System.Drawing.Point(47, 103);
			this.lblOut2.Name = "lblOut2";
			this.lblOut2.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.lblOut2.Size = new System.Drawing.Size(89, 17);
			this.lblOut2.TabIndex = 142;
			this.lblOut2.Text = " 1 1 1 1 1 1 1 1";
			this.lblOut2.MouseDown += new System.Windows.Forms.MouseEventHandler(this.lblOut_MouseDown);
			//
			//lblOut1
			//
			this.lblOut1.BackColor = System.Drawing.Color.FromArgb(128, 128, 128);
			this.lblOut1.Cursor = System.Windows.Forms.Cursors.Default;
			this.lblOut1.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.lblOut1.ForeColor = System.Drawing.Color.Yellow;
			this.lblOut1.Location = new System.Drawing.Point(47, 87);
			this.lblOut1.Name = "lblOut1";
			this.lblOut1.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.lblOut1.Size = new System.Drawing.Size(89, 17);
			this.lblOut1.TabIndex = 140;
			this.lblOut1.Text = " 1 1 1 1 1 1 1 1";
			this.lblOut1.MouseDown += new System.Windows.Forms.MouseEventHandler(this.lblOut_MouseDown);
			//
			//optPort3
			//
			this.optPort3.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this.optPort3.Cursor = System.Windows.Forms.Cursors.Default;
			this.optPort3.ForeColor = System.Drawing.SystemColors.ControlText;
			this.optPort3.Location = new System.Drawing.Point(263, 178);
			this.optPort3.Name = "optPort3";
			this.optPort3.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.optPort3.Size = new System.Drawing.Size(17, 17);
			this.optPort3.TabIndex = 168;
			this.optPort3.TabStop = true;
			this.optPort3.Text = "Option1";
			this.optPort3.UseVisualStyleBackColor = false;
			this.optPort3.CheckedChanged += new System.EventHandler(this.optPorts_CheckedChanged);
			//
			//optPort2
			//
			this.optPort2.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this.optPort2.Cursor = System.Windows.Forms.Cursors.Default;
			this.optPort2.ForeColor = System.Drawing.SystemColors.ControlText;
			this.optPort2.Location = new System.Drawing.Point(223, 178);
			this.optPort2.Name = "optPort2";
			this.optPort2.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.optPort2.Size = new System.Drawing.Size(17, 17);
			this.optPort2.TabIndex = 167;
			this.optPort2.TabStop = true;
			this.optPort2.Text = "Option1";
			this.optPort2.UseVisualStyleBackColor = false;
			this.optPort2.CheckedChanged += new System.EventHandler(this.optPorts_CheckedChanged);
			//
			//optPort1
			//
			this.optPort1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this.optPort1.Cursor = System.Windows.Forms.Cursors.Default;
			this.optPort1.ForeColor = System.Drawing.SystemColors.ControlText;
			this.optPort1.Location = new System.Drawing.Point(191, 178);
			this.optPort1.Name = "optPort1";
			this.optPort1.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.optPort1.Size = new System.Drawing.Size(17, 17);
			this.optPort1.TabIndex = 166;
			this.optPort1.TabStop = true;
			this.optPort1.Text = "Option1";
			this.optPort1.UseVisualStyleBackColor = false;
			this.optPort1.CheckedChanged += new System.EventHandler(this.optPorts_CheckedChanged);
			//
			//optPort0
			//
			this.optPort0.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this.optPort0.Cursor = System.Windows.Forms.Cursors.Default;
			this.optPort0.ForeColor = System.Drawing.SystemColors.ControlText;
			this.optPort0.Location = new System.Drawing.Point(159, 178);
			this.optPort0.Name = "optPort0";
			this.optPort0.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.optPort0.Size = new System.Drawing.Size(17, 17);
			this.optPort0.TabIndex = 165;
			this.optPort0.TabStop = true;
			this.optPort0.Text = "Option1";
			this.optPort0.UseVisualStyleBackColor = false;
			this.optPort0.CheckedChanged += new System.EventHandler(this.optPorts_CheckedChanged);
			//
			//cmdOutClr
			//
			this.cmdOutClr.BackColor = System.Drawing.SystemColors.Control;
			this.cmdOutClr.Cursor = System.Windows.Forms.Cursors.Default;
			this.cmdOutClr.ForeColor = System.Drawing.SystemColors.ControlText;
			this.cmdOutClr.Location = new System.Drawing.Point(298, 162);
			this.cmdOutClr.Name = "cmdOutClr";
			this.cmdOutClr.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.cmdOutClr.Size = new System.Drawing.Size(81, 33);
			this.cmdOutClr.TabIndex = 160;
			this.cmdOutClr.Text = "All Out Clr";
			this.cmdOutClr.UseVisualStyleBackColor = false;
			this.cmdOutClr.Click += new System.EventHandler(this.cmdOutClr_Click);
			//
			//cmdClose
			//
			this.cmdClose.BackColor = System.Drawing.SystemColors.Control;
			this.cmdClose.Cursor = System.Windows.Forms.Cursors.Default;
			this.cmdClose.ForeColor = System.Drawing.SystemColors.ControlText;
			this.cmdClose.Location = new System.Drawing.Point(399, 10);
			this.cmdClose.Name = "cmdClose";
			this.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.cmdClose.Size = new System.Drawing.Size(65, 22);
			this.cmdClose.TabIndex = 159;
			this.cmdClose.Text = "Close(&C)";
			this.cmdClose.UseVisualStyleBackColor = false;
			this.cmdClose.Click += new System.EventHandler(this.cmdClose_Click);
			//
			//cmdOpen
			//
			this.cmdOpen.BackColor = System.Drawing.SystemColors.Control;
			this.cmdOpen.Cursor = System.Windows.Forms.Cursors.Default;
			this.cmdOpen.ForeColor = System.Drawing.SystemColors.ControlText;
			this.cmdOpen.Location = new System.Drawing.Point(311, 10);
			this.cmdOpen.Name = "cmdOpen";
			this.cmdOpen.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.cmdOpen.Size = new System.Drawing.Size(65, 22);
			this.cmdOpen.TabIndex = 137;
			this.cmdOpen.Text = "Open(&O)";
			this.cmdOpen.UseVisualStyleBackColor = false;
			this.cmdOpen.Click += new System.EventHandler(this.cmdOpen_Click);
			//
			//_Line2_1
			//
			this._Line2_1.BackColor = System.Drawing.Color.FromArgb(128, 128, 255);
			this._Line2_1.Location = new System.Drawing.Point(15, 202);
			this._Line2_1.Name = "_Line2_1";
			this._Line2_1.Size = new System.Drawing.Size(472, 1);
			this._Line2_1.TabIndex = 194;
			//
			//Label51
			//
			this.Label51.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this.Label51.Cursor = System.Windows.Forms.Cursors.Default;
			this.Label51.ForeColor = System.Drawing.Color.FromArgb(0, 128, 0);
			this.Label51.Location = new System.Drawing.Point(23, 145);
			this.Label51.Name = "Label51";
			this.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Label51.Size = new System.Drawing.Size(379, 17);
			this.Label51.TabIndex = 193;
			this.Label51.Text = " Port No: O && I Both -> 00-07, 10-17, 20-27, 30-37   Total = 32 + 32";
			//
			//Label50
			//
			this.Label50.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this.Label50.Cursor = System.Windows.Forms.Cursors.Default;
			this.Label50.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this.Label50.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Label50.Location = new System.Drawing.Point(55, 181);
			this.Label50.Name = "Label50";
			this.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Label50.Size = new System.Drawing.Size(89, 25);
			this.Label50.TabIndex = 192;
			this.Label50.Text = "Group No.";
			//
			//Label29
			//
			this.Label29.BackColor = System.Drawing.Color.White;
			this.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.Label29.Cursor = System.Windows.Forms.Cursors.Default;
			this.Label29.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Label29.Location = new System.Drawing.Point(143, 12);
			this.Label29.Name = "Label29";
			this.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Label29.Size = new System.Drawing.Size(145, 19);
			this.Label29.TabIndex = 191;
			this.Label29.Text = "RENTANIX USB-IO3";
			//
			//_lblPt_6
			//
			this._lblPt_6.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._lblPt_6.Cursor = System.Windows.Forms.Cursors.Default;
			this._lblPt_6.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this._lblPt_6.ForeColor = System.Drawing.SystemColors.ControlText;
			this._lblPt_6.Location = new System.Drawing.Point(156, 162);
			this._lblPt_6.Name = "_lblPt_6";
			this._lblPt_6.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._lblPt_6.Size = new System.Drawing.Size(26, 17);
			this._lblPt_6.TabIndex = 190;
			this._lblPt_6.Text = "00";
			//
			//_lblPt_5
			//
			this._lblPt_5.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._lblPt_5.Cursor = System.Windows.Forms.Cursors.Default;
			this._lblPt_5.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this._lblPt_5.ForeColor = System.Drawing.SystemColors.ControlText;
			this._lblPt_5.Location = new System.Drawing.Point(188, 162);
			this._lblPt_5.Name = "_lblPt_5";
			this._lblPt_5.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._lblPt_5.Size = new System.Drawing.Size(26, 17);
			this._lblPt_5.TabIndex = 189;
			this._lblPt_5.Text = "10";
			//
			//_lblPt_4
			//
			this._lblPt_4.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._lblPt_4.Cursor = System.Windows.Forms.Cursors.Default;
			this._lblPt_4.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this._lblPt_4.ForeColor = System.Drawing.SystemColors.ControlText;
			this._lblPt_4.Location = new System.Drawing.Point(220, 162);
			this._lblPt_4.Name = "_lblPt_4";
			this._lblPt_4.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._lblPt_4.Size = new System.Drawing.Size(33, 17);
			this._lblPt_4.TabIndex = 188;
			this._lblPt_4.Text = "20";
			//
			//_Line2_0
			//
			this._Line2_0.BackColor = System.Drawing.Color.FromArgb(128, 128, 255);
			this._Line2_0.Location = new System.Drawing.Point(15, 42);
			this._Line2_0.Name = "_Line2_0";
			this._Line2_0.Size = new System.Drawing.Size(472, 1);
			this._Line2_0.TabIndex = 195;
			//
			//Label2
			//
			this.Label2.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this.Label2.Cursor = System.Windows.Forms.Cursors.Default;
			this.Label2.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this.Label2.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Label2.Location = new System.Drawing.Point(23, 12);
			this.Label2.Name = "Label2";
			this.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Label2.Size = new System.Drawing.Size(105, 25);
			this.Label2.TabIndex = 187;
			this.Label2.Text = "Target USB ：";
			//
			//lblSel
			//
			this.lblSel.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this.lblSel.Cursor = System.Windows.Forms.Cursors.Default;
			this.lblSel.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this.lblSel.ForeColor = System.Drawing.SystemColors.ControlText;
			this.lblSel.Location = new System.Drawing.Point(31, 165);
			this.lblSel.Name = "lblSel";
			this.lblSel.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.lblSel.Size = new System.Drawing.Size(105, 17);
			this.lblSel.TabIndex = 186;
			this.lblSel.Text = "Select Board";
			//
			//_lblION_3
			//
			this._lblION_3.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._lblION_3.Cursor = System.Windows.Forms.Cursors.Default;
			this._lblION_3.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this._lblION_3.ForeColor = System.Drawing.Color.Blue;
			this._lblION_3.Location = new System.Drawing.Point(386, 58);
			this._lblION_3.Name = "_lblION_3";
			this._lblION_3.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._lblION_3.Size = new System.Drawing.Size(25, 17);
			this._lblION_3.TabIndex = 185;
			this._lblION_3.Text = "I N";
			//
			//_lblION_2
			//
			this._lblION_2.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._lblION_2.Cursor = System.Windows.Forms.Cursors.Default;
			this._lblION_2.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this._lblION_2.ForeColor = System.Drawing.Color.Blue;
			this._lblION_2.Location = new System.Drawing.Point(266, 58);
			this._lblION_2.Name = "_lblION_2";
			this._lblION_2.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._lblION_2.Size = new System.Drawing.Size(25, 17);
			this._lblION_2.TabIndex = 184;
			this._lblION_2.Text = "I N";
			//
			//_lblION_0
			//
			this._lblION_0.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._lblION_0.Cursor = System.Windows.Forms.Cursors.Default;
			this._lblION_0.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this._lblION_0.ForeColor = System.Drawing.Color.Red;
			this._lblION_0.Location = new System.Drawing.Point(15, 58);
			this._lblION_0.Name = "_lblION_0";
			this._lblION_0.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._lblION_0.Size = new System.Drawing.Size(33, 17);
			this._lblION_0.TabIndex = 182;
			this._lblION_0.Text = "OUT";
			//
			//_lblOrder_15
			//
			this._lblOrder_15.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._lblOrder_15.Cursor = System.Windows.Forms.Cursors.Default;
			this._lblOrder_15.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this._lblOrder_15.ForeColor = System.Drawing.Color.Blue;
			this._lblOrder_15.Location = new System.Drawing.Point(394, 74);
			this._lblOrder_15.Name = "_lblOrder_15";
			this._lblOrder_15.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._lblOrder_15.Size = new System.Drawing.Size(17, 17);
			this._lblOrder_15.TabIndex = 181;
			this._lblOrder_15.Text = "4";
			//
			//_lblOrder_14
			//
			this._lblOrder_14.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._lblOrder_14.Cursor = System.Windows.Forms.Cursors.Default;
			this._lblOrder_14.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this._lblOrder_14.ForeColor = System.Drawing.Color.Blue;
			this._lblOrder_14.Location = new System.Drawing.Point(394, 90);
			this._lblOrder_14.Name = "_lblOrder_14";
			this._lblOrder_14.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._lblOrder_14.Size = new System.Drawing.Size(17, 17);
			this._lblOrder_14.TabIndex = 180;
			this._lblOrder_14.Text = "5";
			//
			//_lblOrder_13
			//
			this._lblOrder_13.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._lblOrder_13.Cursor = System.Windows.Forms.Cursors.Default;
			this._lblOrder_13.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this._lblOrder_13.ForeColor = System.Drawing.Color.Blue;
			this._lblOrder_13.Location = new System.Drawing.Point(394, 106);
			this._lblOrder_13.Name = "_lblOrder_13";
			this._lblOrder_13.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._lblOrder_13.Size = new System.Drawing.Size(17, 17);
			this._lblOrder_13.TabIndex = 179;
			this._lblOrder_13.Text = "6";
			//
			//_lblOrder_12
			//
			this._lblOrder_12.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._lblOrder_12.Cursor = System.Windows.Forms.Cursors.Default;
			this._lblOrder_12.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this._lblOrder_12.ForeColor = System.Drawing.Color.Blue;
			this._lblOrder_12.Location = new System.Drawing.Point(394, 122);
			this._lblOrder_12.Name = "_lblOrder_12";
			this._lblOrder_12.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._lblOrder_12.Size = new System.Drawing.Size(17, 17);
			this._lblOrder_12.TabIndex = 178;
			this._lblOrder_12.Text = "7";
			//
			//_lblOrder_11
			//
			this._lblOrder_11.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._lblOrder_11.Cursor = System.Windows.Forms.Cursors.Default;
			this._lblOrder_11.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this._lblOrder_11.ForeColor = System.Drawing.Color.Blue;
			this._lblOrder_11.Location = new System.Drawing.Point(274, 74);
			this._lblOrder_11.Name = "_lblOrder_11";
			this._lblOrder_11.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._lblOrder_11.Size = new System.Drawing.Size(17, 17);
			this._lblOrder_11.TabIndex = 177;
			this._lblOrder_11.Text = "0";
			//
			//_lblOrder_10
			//
			this._lblOrder_10.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._lblOrder_10.Cursor = System.Windows.Forms.Cursors.Default;
			this._lblOrder_10.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this._lblOrder_10.ForeColor = System.Drawing.Color.Blue;
			this._lblOrder_10.Location = new System.Drawing.Point(274, 90);
			this._lblOrder_10.Name = "_lblOrder_10";
			this._lblOrder_10.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._lblOrder_10.Size = new System.Drawing.Size(17, 17);
			this._lblOrder_10.TabIndex = 176;
			this._lblOrder_10.Text = "1";
			//
			//_lblOrder_9
			//
			this._lblOrder_9.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._lblOrder_9.Cursor = System.Windows.Forms.Cursors.Default;
			this._lblOrder_9.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this._lblOrder_9.ForeColor = System.Drawing.Color.Blue;
			this._lblOrder_9.Location = new System.Drawing.Point(274, 106);
			this._lblOrder_9.Name = "_lblOrder_9";
			this._lblOrder_9.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._lblOrder_9.Size = new System.Drawing.Size(17, 17);
			this._lblOrder_9.TabIndex = 175;
			this._lblOrder_9.Text = "2";
			//
			//_lblOrder_8
			//
			this._lblOrder_8.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._lblOrder_8.Cursor = System.Windows.Forms.Cursors.Default;
			this._lblOrder_8.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this._lblOrder_8.ForeColor = System.Drawing.Color.Blue;
			this._lblOrder_8.Location = new System.Drawing.Point(274, 122);
			this._lblOrder_8.Name = "_lblOrder_8";
			this._lblOrder_8.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._lblOrder_8.Size = new System.Drawing.Size(17, 17);
			this._lblOrder_8.TabIndex = 174;
			this._lblOrder_8.Text = "3";
			//
			//_lblOrder_7
			//
			this._lblOrder_7.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._lblOrder_7.Cursor = System.Windows.Forms.Cursors.Default;
			this._lblOrder_7.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this._lblOrder_7.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0);
			this._lblOrder_7.Location = new System.Drawing.Point(151, 74);
			this._lblOrder_7.Name = "_lblOrder_7";
			this._lblOrder_7.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._lblOrder_7.Size = new System.Drawing.Size(17, 17);
			this._lblOrder_7.TabIndex = 173;
			this._lblOrder_7.Text = "4";
			//
			//_lblOrder_6
			//
			this._lblOrder_6.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._lblOrder_6.Cursor = System.Windows.Forms.Cursors.Default;
			this._lblOrder_6.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this._lblOrder_6.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0);
			this._lblOrder_6.Location = new System.Drawing.Point(151, 90);
			this._lblOrder_6.Name = "_lblOrder_6";
			this._lblOrder_6.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._lblOrder_6.Size = new System.Drawing.Size(17, 17);
			this._lblOrder_6.TabIndex = 172;
			this._lblOrder_6.Text = "5";
			//
			//_lblOrder_5
			//
			this._lblOrder_5.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._lblOrder_5.Cursor = System.Windows.Forms.Cursors.Default;
			this._lblOrder_5.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this._lblOrder_5.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0);
			this._lblOrder_5.Location = new System.Drawing.Point(151, 106);
			this._lblOrder_5.Name = "_lblOrder_5";
			this._lblOrder_5.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._lblOrder_5.Size = new System.Drawing.Size(17, 17);
			this._lblOrder_5.TabIndex = 171;
			this._lblOrder_5.Text = "6";
			//
			//_lblOrder_4
			//
			this._lblOrder_4.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._lblOrder_4.Cursor = System.Windows.Forms.Cursors.Default;
			this._lblOrder_4.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this._lblOrder_4.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0);
			this._lblOrder_4.Location = new System.Drawing.Point(151, 122);
			this._lblOrder_4.Name = "_lblOrder_4";
			this._lblOrder_4.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._lblOrder_4.Size = new System.Drawing.Size(17, 17);
			this._lblOrder_4.TabIndex = 170;
			this._lblOrder_4.Text = "7";
			//
			//_lblPt_3
			//
			this._lblPt_3.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._lblPt_3.Cursor = System.Windows.Forms.Cursors.Default;
			this._lblPt_3.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this._lblPt_3.ForeColor = System.Drawing.SystemColors.ControlText;
			this._lblPt_3.Location = new System.Drawing.Point(259, 162);
			this._lblPt_3.Name = "_lblPt_3";
			this._lblPt_3.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._lblPt_3.Size = new System.Drawing.Size(25, 17);
			this._lblPt_3.TabIndex = 169;
			this._lblPt_3.Text = "30";
			//
			//_LblOMsk_3
			//
			this._LblOMsk_3.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._LblOMsk_3.Cursor = System.Windows.Forms.Cursors.Default;
			this._LblOMsk_3.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this._LblOMsk_3.ForeColor = System.Drawing.SystemColors.ControlText;
			this._LblOMsk_3.Location = new System.Drawing.Point(400, 55);
			this._LblOMsk_3.Name = "_LblOMsk_3";
			this._LblOMsk_3.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._LblOMsk_3.Size = new System.Drawing.Size(97, 17);
			this._LblOMsk_3.TabIndex = 164;
			this._LblOMsk_3.Text = "    0 1 2 3 4 5 6 7";
			//
			//_LblOMsk_2
			//
			this._LblOMsk_2.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._LblOMsk_2.Cursor = System.Windows.Forms.Cursors.Default;
			this._LblOMsk_2.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this._LblOMsk_2.ForeColor = System.Drawing.SystemColors.ControlText;
			this._LblOMsk_2.Location = new System.Drawing.Point(280, 55);
			this._LblOMsk_2.Name = "_LblOMsk_2";
			this._LblOMsk_2.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._LblOMsk_2.Size = new System.Drawing.Size(97, 17);
			this._LblOMsk_2.TabIndex = 163;
			this._LblOMsk_2.Text = "    0 1 2 3 4 5 6 7";
			//
			//_LblOMsk_0
			//
			this._LblOMsk_0.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._LblOMsk_0.Cursor = System.Windows.Forms.Cursors.Default;
			this._LblOMsk_0.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this._LblOMsk_0.ForeColor = System.Drawing.SystemColors.ControlText;
			this._LblOMsk_0.Location = new System.Drawing.Point(37, 55);
			this._LblOMsk_0.Name = "_LblOMsk_0";
			this._LblOMsk_0.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._LblOMsk_0.Size = new System.Drawing.Size(97, 17);
			this._LblOMsk_0.TabIndex = 141;
			this._LblOMsk_0.Text = "    0 1 2 3 4 5 6 7";
			//
			//_lblOrder_3
			//
			this._lblOrder_3.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._lblOrder_3.Cursor = System.Windows.Forms.Cursors.Default;
			this._lblOrder_3.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this._lblOrder_3.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0);
			this._lblOrder_3.Location = new System.Drawing.Point(31, 122);
			this._lblOrder_3.Name = "_lblOrder_3";
			this._lblOrder_3.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._lblOrder_3.Size = new System.Drawing.Size(17, 17);
			this._lblOrder_3.TabIndex = 150;
			this._lblOrder_3.Text = "3";
			//
			//_lblOrder_2
			//
			this._lblOrder_2.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._lblOrder_2.Cursor = System.Windows.Forms.Cursors.Default;
			this._lblOrder_2.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this._lblOrder_2.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0);
			this._lblOrder_2.Location = new System.Drawing.Point(31, 106);
			this._lblOrder_2.Name = "_lblOrder_2";
			this._lblOrder_2.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._lblOrder_2.Size = new System.Drawing.Size(17, 17);
			this._lblOrder_2.TabIndex = 149;
			this._lblOrder_2.Text = "2";
			//
			//_lblOrder_1
			//
			this._lblOrder_1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._lblOrder_1.Cursor = System.Windows.Forms.Cursors.Default;
			this._lblOrder_1.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this._lblOrder_1.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0);
			this._lblOrder_1.Location = new System.Drawing.Point(31, 90);
			this._lblOrder_1.Name = "_lblOrder_1";
			this._lblOrder_1.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._lblOrder_1.Size = new System.Drawing.Size(17, 17);
			this._lblOrder_1.TabIndex = 148;
			this._lblOrder_1.Text = "1";
			//
			//_lblOrder_0
			//
			this._lblOrder_0.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this._lblOrder_0.Cursor = System.Windows.Forms.Cursors.Default;
			this._lblOrder_0.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(128));
			this._lblOrder_0.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0);
			this._lblOrder_0.Location = new System.Drawing.Point(31, 74);
			this._lblOrder_0.Name = "_lblOrder_0";
			this._lblOrder_0.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._lblOrder_0.Size = new System.Drawing.Size(17, 17);
			this._lblOrder_0.TabIndex = 139;
			this._lblOrder_0.Text = "0";
			//
			//button1
			//
			this.button1.Location = new System.Drawing.Point(18, 465);
			this.button1.Name = "button1";
			this.button1.Size = new System.Drawing.Size(79, 21);
			this.button1.TabIndex = 236;
			this.button1.Text = "button1";
			this.button1.UseVisualStyleBackColor = true;
			this.button1.Click += new System.EventHandler(this.button1_Click);
			//
			//TimIOM
			//
			this.TimIOM.Tick += new System.EventHandler(this.TimIOM_Tick);
			//
			//textBox2
			//
			this.textBox2.Location = new System.Drawing.Point(165, 465);
			this.textBox2.Name = "textBox2";
			this.textBox2.Size = new System.Drawing.Size(82, 19);
			this.textBox2.TabIndex = 237;
			//
			//Form1
			//
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			this.ClientSize = new System.Drawing.Size(515, 432);
			this.Controls.Add(this.textBox2);
			this.Controls.Add(this.button1);
			this.Controls.Add(this.cmdStatusVersion);
			this.Controls.Add(this.cmbQPort);
			this.Controls.Add(this.cmdQinput);
			this.Controls.Add(this.cmdFBinput);
			this.Controls.Add(this.cmdIinput);
			this.Controls.Add(this.cmdBitOff);
			this.Controls.Add(this.cmdBitOn);
			this.Controls.Add(this.cmdByteOut);
			this.Controls.Add(this.cmbFBport);
			this.Controls.Add(this.cmbInPort);
			this.Controls.Add(this.cmbBtOffPT);
			this.Controls.Add(this.cmbBtOnPT);
			this.Controls.Add(this.cmbByteDT);
			this.Controls.Add(this.cmbBtOffBT);
			this.Controls.Add(this.cmbBtOnBT);
			this.Controls.Add(this.cmbBytePT);
			this.Controls.Add(this.Label4);
			this.Controls.Add(this._lblION_5);
			this.Controls.Add(this._lblION_4);
			this.Controls.Add(this._Line2_3);
			this.Controls.Add(this._Line2_2);
			this.Controls.Add(this.Label3);
			this.Controls.Add(this.lblVersion);
			this.Controls.Add(this.Label12);
			this.Controls.Add(this.Label8);
			this.Controls.Add(this.lblStatus);
			this.Controls.Add(this.lblQData);
			this.Controls.Add(this.Label1);
			this.Controls.Add(this.Line1);
			this.Controls.Add(this.Label14);
			this.Controls.Add(this.lblFBinpDT);
			this.Controls.Add(this.Label9);
			this.Controls.Add(this.lblFBoutDT);
			this.Controls.Add(this.Label13);
			this.Controls.Add(this.Label11);
			this.Controls.Add(this.Label10);
			this.Controls.Add(this.lblInpData);
			this.Controls.Add(this.Label7);
			this.Controls.Add(this.Label6);
			this.Controls.Add(this.Label5);
			this.Controls.Add(this.lblOut0);
			this.Controls.Add(this.lblOut4);
			this.Controls.Add(this._lblION_1);
			this.Controls.Add(this._LblOMsk_1);
			this.Controls.Add(this.lblConf);
			this.Controls.Add(this.lblInp7);
			this.Controls.Add(this.lblInp6);
			this.Controls.Add(this.lblInp5);
			this.Controls.Add(this.lblInp4);
			this.Controls.Add(this.lblInp3);
			this.Controls.Add(this.lblInp2);
			this.Controls.Add(this.lblInp1);
			this.Controls.Add(this.lblInp0);
			this.Controls.Add(this.lblOut7);
			this.Controls.Add(this.lblOut6);
			this.Controls.Add(this.lblOut5);
			this.Controls.Add(this.lblOut3);
			this.Controls.Add(this.lblOut2);
			this.Controls.Add(this.lblOut1);
			this.Controls.Add(this.optPort3);
			this.Controls.Add(this.optPort2);
			this.Controls.Add(this.optPort1);
			this.Controls.Add(this.optPort0);
			this.Controls.Add(this.cmdOutClr);
			this.Controls.Add(this.cmdClose);
			this.Controls.Add(this.cmdOpen);
			this.Controls.Add(this._Line2_1);
			this.Controls.Add(this.Label51);
			this.Controls.Add(this.Label50);
			this.Controls.Add(this.Label29);
			this.Controls.Add(this._lblPt_6);
			this.Controls.Add(this._lblPt_5);
			this.Controls.Add(this._lblPt_4);
			this.Controls.Add(this._Line2_0);
			this.Controls.Add(this.Label2);
			this.Controls.Add(this.lblSel);
			this.Controls.Add(this._lblION_3);
			this.Controls.Add(this._lblION_2);
			this.Controls.Add(this._lblION_0);
			this.Controls.Add(this._lblOrder_15);
			this.Controls.Add(this._lblOrder_14);
			this.Controls.Add(this._lblOrder_13);
			this.Controls.Add(this._lblOrder_12);
			this.Controls.Add(this._lblOrder_11);
			this.Controls.Add(this._lblOrder_10);
			this.Controls.Add(this._lblOrder_9);
			this.Controls.Add(this._lblOrder_8);
			this.Controls.Add(this._lblOrder_7);
			this.Controls.Add(this._lblOrder_6);
			this.Controls.Add(this._lblOrder_5);
			this.Controls.Add(this._lblOrder_4);
			this.Controls.Add(this._lblPt_3);
			this.Controls.Add(this._LblOMsk_3);
			this.Controls.Add(this._LblOMsk_2);
			this.Controls.Add(this._LblOMsk_0);
			this.Controls.Add(this._lblOrder_3);
			this.Controls.Add(this._lblOrder_2);
			this.Controls.Add(this._lblOrder_1);
			this.Controls.Add(this._lblOrder_0);
			this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle;
			this.MaximizeBox = false;
			this.Name = "Form1";
			this.Text = " Monitor for USB-IO3  ( by VC++2008 / CLI )";
			this.Load += new System.EventHandler(this.Form1_Load);
			this.FormClosed += new System.Windows.Forms.FormClosedEventHandler(this.Form1_FormClosed);
			this.ResumeLayout(false);
			this.PerformLayout();

		}
		#endregion

		/// <summary>
		/// This runs however the window is closed, so an open connection is released even if Close
		/// was never pressed.
		/// </summary>
		private void Form1_FormClosed(object sender, FormClosedEventArgs e)
		{
			// USB_Close() is called only while ConFlg shows a live connection.
			if (UsbIO3_IOM.Module1.ConFlg != 0) {
				UsbIO3_IOM.Module1.USB_Close();
			}
		}

		//---------------======
		private void lblOut_MouseDown(object sender, MouseEventArgs e)
		{
			int PN;
			int MSK;
			int X;
			int I;
			int Y;
			int IRT;
			long IOUT;
			string T = null;
			Label OBJ = null;

			short MT;
			short MY;
			short MX = 16;

			OBJ = (Label)sender;
			// Tag holds the row index 0-7 set in Form1_Load, and PN is that index plus one.
			PN = (Convert.ToInt32(OBJ.Tag) + 1);

			X = e.X;  // マウス座標を取得
			Y = e.Y;

			X = X - 5;
			IRT = 0;
			MSK = 0;
			//##### Ｘ位置が有効範囲内か？ #####
			MT = Convert.ToInt16(X / 10 * 2);     // 何文字目を操作したのか
			I = X % 10;             // 文字の座標－＞有効範囲
			if ((0 <= I) & (I <= 10) & (MT <= 14)) {
				IRT = 1;
			}

			//##### Ｙ位置が有効範囲内か？ #####
			IOUT = Y / MX;
			MY = Convert.ToInt16(Y % MX);
			if ((0 <= MY) & (MY <= 16) & (IOUT == 0)) {
				MSK = 1;
			}

			if (((IRT != 0) & (MSK != 0))) {
				// The toggle reads the bit's current state from the row text that DisplayIOM last
				// drew, not from the board.
				T = lblOuts[PN - 1].Text;
				// This is a toggle: a bit shown as " 0" is sent through BitOn, as Bit ON does, and
				// any other bit through BitOff, as Bit OFF does. The port is the group base in PTiom
				// plus the label index.
				if (T.Substring(MT, 2) == " 0") {
					USB_IO3.BitOn((PTiom + PN - 1), (MT / 2));
				} else {
					USB_IO3.BitOff((PTiom + PN - 1), (MT / 2));
				}
			}
		}

		//---------------======
		private void SetEnablePortNum()
		{
			int I;
			int PNUM;
			string DT = null;
			// ExtIoF is read only after GetStatusVersion() has run, the same order that
			// cmdStatusVersion_Click uses.
			DT = UsbIO3_IOM.Module1.GetStatusVersion();
			PNUM = UsbIO3_IOM.Module1.ExtIoF;

			// PTNUM is cleared first, so a zero mask enables no row.
			for (I = 0; I <= 7; ++I) {
				PTNUM[0, (I / 2)] = 0;
				PTNUM[1, (I / 2)] = 0;
			}
			if (PNUM != 0) {
				for (I = 0; I <= 7; ++I) {
					if ((PNUM & (1 << I)) != 0) {
						if ((I + 1) % 2 != 0) {
							PTNUM[0, (I / 2)] |= 0xF;
							PTNUM[1, (I / 2)] |= 0xF;
						} else {
							PTNUM[0, (I / 2)] |= 0xF0;
							PTNUM[1, (I / 2)] |= 0xF0;
						}
					}
				}
			}
		}

		private void SetPortEnable(int Index)
		{
		    // PTiom changes even while disconnected, but the row Enabled states are touched only
		    // when ConFlg is set.
		    PTiom = Index  * 16;
			if (UsbIO3_IOM.Module1.ConFlg != 0) {
				for (int i = 0; i < 8; i++) {
                    if ((PTNUM[0, Index] & (1 << i)) != 0) {
						lblOuts[i].Enabled = true;
					} else {
						lblOuts[i].Enabled = false;
					}
					if ((PTNUM[1, Index] & (1 << i)) != 0) {
						lblInps[i].Enabled = true;
					} else {
						lblInps[i].Enabled = false;
					}
				}
			}
		}

		private void optPorts_CheckedChanged(object sender, EventArgs e)
		{
			int Num;
			RadioButton objOption = null;

			// On the first call, SelGroup is set to 5, which lies outside the group range 0-3 that
			// PTNUM allows. This guarantees the first selection differs from SelGroup and gets applied.
			if ((UsbIO3_IOM.Module1.InitFlg & 1) == 0) {
				UsbIO3_IOM.Module1.InitFlg |= 1;
				UsbIO3_IOM.Module1.SelGroup = 5;
			}

			objOption = (RadioButton)sender;
			// Tag is the group number 0-3 assigned to the radio buttons in Form1_Load.
			Num = Convert.ToInt32(objOption.Tag);

			// SetPortEnable runs only when the chosen group differs from the last one, but
			// SelGroup is updated either way.
			if (objOption.Enabled && UsbIO3_IOM.Module1.SelGroup != Num) {
				SetPortEnable(Num);
			}

			UsbIO3_IOM.Module1.SelGroup = Num;
		}

		//---------------======
		private int HexToIntOne(SByte h)
		{
			int ret;
			h = (SByte)char.ToUpper((char)h);
			// This converts one ASCII hex digit. After upper-casing, codes above 0x40 subtract
			// 0x37, so 'b' becomes 'B' (0x42) and gives 11, while '7' (0x37) minus 0x30 gives 7.
			if (h > 0x40) {
				ret = (h - 0x37);
			} else {
				ret = (h - 0x30);
			}
			return ret;
		}

		//---------------======
		private void TimIOM_Tick(object sender, EventArgs e)
		{
			string RDT;
			string WST = "               ";

			// The board is polled only when ConFlg and PollFlg are both set. PollFlg is raised last
			// in cmdOpen_Click and cleared in cmdClose_Click.
			if (((UsbIO3_IOM.Module1.ConFlg != 0) & (UsbIO3_IOM.Module1.PollFlg != 0))) {
				// Only the selected group is read, starting at PTiom. An empty reply leaves the
				// rows as they were.
				RDT = USB_IO3.GetIOblockData(PTiom);
				if ((RDT != "")) {
					DisplayIOM(RDT);
				}
			}
			// ShownConFlg holds the last ConFlg that was displayed, so lblConf is repainted only when
			// the connection state changes.
			if (UsbIO3_IOM.Module1.ConFlg != UsbIO3_IOM.Module1.ShownConFlg) {
				if (UsbIO3_IOM.Module1.ConFlg == 1) {
					// Green means the connection is on and red means it is off. WST pads the text
					// so that it appears lower in the label.
					lblConf.BackColor = Color.FromArgb(128, 255, 128);
					lblConf.Text = WST + "Comm  On";
				} else {
					lblConf.BackColor = Color.FromArgb(255, 128, 128);
					lblConf.Text = WST + "Comm Off";
				}
				UsbIO3_IOM.Module1.ShownConFlg = UsbIO3_IOM.Module1.ConFlg;
			}
		}

		//---------------======
		private void Form1_Load(object sender, EventArgs e)
		{
			// i takes the values 0x00, 0x10, 0x20 and 0x30, and j runs 0-7, so each port list
			// holds 32 two-digit numbers: 00-07, 10-17, 20-27 and 30-37. cmbFBport receives only
			// the four group bases.
			for (int i = 0; i < 0x40; i += 0x10) {
				for (int j = 0; j < 8; j++) {
					string pt = UsbIO3_IOM.Module1.IntToHex(i + j, 2);
					cmbBytePT.Items.Add(pt);
					cmbBtOnPT.Items.Add(pt);
					cmbBtOffPT.Items.Add(pt);
					cmbInPort.Items.Add(pt);
					cmbQPort.Items.Add(pt);
				}
				cmbFBport.Items.Add(UsbIO3_IOM.Module1.IntToHex(i, 2));
			}
			// These are the byte values 00-FF for Byte OUT.
			for (int i = 0; i < 256; i++) {
				cmbByteDT.Items.Add(UsbIO3_IOM.Module1.IntToHex(i, 2));
			}
			// These are the bit numbers 0-7 as single digits, which the bit handlers parse with a
			// digit count of 1.
			for (int i = 0; i < 8; i++) {
				cmbBtOnBT.Items.Add(UsbIO3_IOM.Module1.IntToHex(i, 1));
				cmbBtOffBT.Items.Add(UsbIO3_IOM.Module1.IntToHex(i, 1));
			}

			// lblOut_MouseDown and optPorts_CheckedChanged read the index from Tag.
			lblOuts = new Label[] { lblOut0, lblOut1, lblOut2, lblOut3, lblOut4, lblOut5, lblOut6, lblOut7 };
			lblInps = new Label[] { lblInp0, lblInp1, lblInp2, lblInp3, lblInp4, lblInp5, lblInp6, lblInp7 };
			optPorts = new RadioButton[] { optPort0, optPort1, optPort2, optPort3 };
			for (int i = 0; i < 8; i++) {
				lblOuts[i].Tag = i;
				lblInps[i].Tag = i;
			}
			for (int i = 0; i < 4; i++) {
				optPorts[i].Tag = i;
			}

			// The form starts closed, as cmdClose_Click leaves it.
			cmdClose_Click(cmdClose, EventArgs.Empty);
			// This sets 100 ms between polls. The timer itself is first enabled in cmdOpen_Click.
			TimIOM.Interval = 100;
		}

		//---------------======
		// RDT is GetIOblockData's 32 hex digits: the 8 output bytes, then the 8 input bytes. Each
		// bit takes two characters of its row, bit 0 leftmost.
		private void DisplayIOM(string RDT)
		{
			for (int i = 0; i < 8; i++) {
				// Byte i starts at character i*2, and the input bytes begin at character 16.
				// HexToInt is given 2 as the digit count.
				lblOuts[i].Text = BitRow(UsbIO3_IOM.Module1.HexToInt(RDT.Substring(i * 2), 2));
				lblInps[i].Text = BitRow(UsbIO3_IOM.Module1.HexToInt(RDT.Substring(16 + i * 2), 2));
			}
		}

		/// <summary>
		/// For example, data 0x05 gives " 1 0 1 0 0 0 0 0". Bit 0 comes first, which matches the
		/// MT/2 bit index that lblOut_MouseDown sends.
		/// </summary>
		private static string BitRow(int data)
		{
			string row = "";
			for (int b = 0; b < 8; b++) {
				row += ((data & (1 << b)) != 0) ? " 1" : " 0";
			}
			return row;
		}

		//---------------======

		private void button1_Click(object sender, EventArgs e) {
		}

		private void cmdOpen_Click(object sender, EventArgs e)
		{
			// A nonzero result from USB_Open() means the connection opened. On zero, nothing on the form
			// changes.
			if (UsbIO3_IOM.Module1.USB_Open() != 0) {
				cmdOpen.Enabled = false;
				cmdClose.Enabled = true;
				TimIOM.Enabled = true;

				int EndIndex;

				if (PTiom != 0) {
                    EndIndex =  7;
				} else {
					EndIndex = 2;
				}

				for (int i = 0; i<= EndIndex; i++) {
					lblOuts[i].Enabled = true;
					lblInps[i].Enabled = true;
				}

				// The masks are rebuilt here before SetPortEnable applies them to the group that
				// PTiom already selects.
				SetEnablePortNum();

				cmdOutClr.Enabled = true;
				SetPortEnable(PTiom / 16);

				cmdByteOut.Enabled = true;
				cmdBitOn.Enabled = true;
				cmdBitOff.Enabled = true;
				cmdIinput.Enabled = true;
				cmdQinput.Enabled = true;
				cmdFBinput.Enabled = true;
				cmdStatusVersion.Enabled = true;
				TimIOM.Enabled = true;
				// PollFlg is raised only after every control is enabled, so TimIOM starts polling
				// on a fully opened form.
				UsbIO3_IOM.Module1.PollFlg = 1;
			}
		}

		private void cmdClose_Click(object sender, EventArgs e)
		{
			// The timer is left running, so the Comm indicator still follows ConFlg after closing.
			UsbIO3_IOM.Module1.USB_Close();
			UsbIO3_IOM.Module1.PollFlg = 0;
			cmdOpen.Enabled = true;
			cmdClose.Enabled = false;

			for (int i = 0; i < 8; i++) {
				lblOuts[i].Enabled = false;
				lblInps[i].Enabled = false;
			}

			cmdOutClr.Enabled = false;
			cmdByteOut.Enabled = false;
			cmdBitOn.Enabled = false;
			cmdBitOff.Enabled = false;
			cmdIinput.Enabled = false;
			cmdQinput.Enabled = false;
			cmdFBinput.Enabled = false;
			cmdStatusVersion.Enabled = false;
		}

		private void cmdOutClr_Click(object sender, EventArgs e)
		{
			USB_IO3.AllOutCls();
		}

		//---------------======
		private void cmdByteOut_Click(object sender, EventArgs e)
		{
			int DT;
			// The port text is read as two hex digits. For example, "13" gives 0x13, which is row
			// 3 of group 1.
			int PT = UsbIO3_IOM.Module1.HexToInt(cmbBytePT.Text, 2);
			DT = UsbIO3_IOM.Module1.HexToInt(cmbByteDT.Text, 2);
			USB_IO3.PortOut(PT, DT);
		}

		//---------------======
		private void cmdBitOn_Click(object sender, EventArgs e)
		{
			int BT;
			int PT = UsbIO3_IOM.Module1.HexToInt(cmbBtOnPT.Text, 2);
			// The bit number is read as a single hex digit.
			BT = UsbIO3_IOM.Module1.HexToInt(cmbBtOnBT.Text, 1);
			USB_IO3.BitOn(PT, BT);
		}

		//---------------======
		private void cmdBitOff_Click(object sender, EventArgs e)
		{
			int BT;
			int PT = UsbIO3_IOM.Module1.HexToInt(cmbBtOffPT.Text, 2);
			BT = UsbIO3_IOM.Module1.HexToInt(cmbBtOffBT.Text, 1);
			USB_IO3.BitOff(PT, BT);
		}

		//---------------======
		private void cmdIinput_Click(object sender, EventArgs e)
		{
			int DT;
			int PT = UsbIO3_IOM.Module1.HexToInt(cmbInPort.Text, 2);
			// The returned value is shown as two hex digits.
			DT = USB_IO3.PortIinp(PT);
			lblInpData.Text = UsbIO3_IOM.Module1.IntToHex(DT, 2);
		}

		//---------------======
		private void cmdQinput_Click(object sender, EventArgs e)
		{
			int DT;
			int PT = UsbIO3_IOM.Module1.HexToInt(cmbQPort.Text, 2);
			DT = USB_IO3.PortQinp(PT);
			lblQData.Text = UsbIO3_IOM.Module1.IntToHex(DT, 2);
		}

		//---------------======
		private void cmdFBinput_Click(object sender, EventArgs e)
		{
			string DT = null;
			int PT = UsbIO3_IOM.Module1.HexToInt(cmbFBport.Text, 2);
			DT = USB_IO3.GetIOblockData(PT);
			// A reply of at least 16 characters is split, with the first 16 going to the output
			// field and the next 16 to the input field. A shorter reply blanks both fields.
			if (DT.Length >= 16) {
				lblFBoutDT.Text = DT.Substring(0, 16);
				lblFBinpDT.Text = DT.Substring(16, 16);
			} else {
				lblFBoutDT.Text = "                ";
				lblFBinpDT.Text = "                ";
			}
		}

		private void cmdStatusVersion_Click(object sender, EventArgs e)
		{
			lblVersion.Text = UsbIO3_IOM.Module1.GetStatusVersion();
			// This shows ExtIoF, the same value that SetEnablePortNum turns into row masks, as two
			// hex digits.
			lblStatus.Text = UsbIO3_IOM.Module1.IntToHex(UsbIO3_IOM.Module1.ExtIoF, 2);
		}
	}

}
