<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmUsbIO3Main
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents _optPort_3 As System.Windows.Forms.RadioButton
	Public WithEvents _optPort_2 As System.Windows.Forms.RadioButton
	Public WithEvents _optPort_1 As System.Windows.Forms.RadioButton
	Public WithEvents _optPort_0 As System.Windows.Forms.RadioButton
	Public WithEvents cmdOutClr As System.Windows.Forms.Button
	Public WithEvents cmdClose As System.Windows.Forms.Button
	Public WithEvents cmdOpen As System.Windows.Forms.Button
	Public WithEvents _Line2_1 As System.Windows.Forms.Label
	Public WithEvents Label51 As System.Windows.Forms.Label
	Public WithEvents Label50 As System.Windows.Forms.Label
	Public WithEvents Label29 As System.Windows.Forms.Label
	Public WithEvents _lblPt_6 As System.Windows.Forms.Label
	Public WithEvents _lblPt_5 As System.Windows.Forms.Label
	Public WithEvents _lblPt_4 As System.Windows.Forms.Label
	Public WithEvents _Line2_0 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents lblSel As System.Windows.Forms.Label
	Public WithEvents _lblION_3 As System.Windows.Forms.Label
	Public WithEvents _lblION_2 As System.Windows.Forms.Label
	Public WithEvents _lblION_1 As System.Windows.Forms.Label
	Public WithEvents _lblION_0 As System.Windows.Forms.Label
	Public WithEvents _lblOrder_15 As System.Windows.Forms.Label
	Public WithEvents _lblOrder_14 As System.Windows.Forms.Label
	Public WithEvents _lblOrder_13 As System.Windows.Forms.Label
	Public WithEvents _lblOrder_12 As System.Windows.Forms.Label
	Public WithEvents _lblOrder_11 As System.Windows.Forms.Label
	Public WithEvents _lblOrder_10 As System.Windows.Forms.Label
	Public WithEvents _lblOrder_9 As System.Windows.Forms.Label
	Public WithEvents _lblOrder_8 As System.Windows.Forms.Label
	Public WithEvents _lblOrder_7 As System.Windows.Forms.Label
	Public WithEvents _lblOrder_6 As System.Windows.Forms.Label
	Public WithEvents _lblOrder_5 As System.Windows.Forms.Label
	Public WithEvents _lblOrder_4 As System.Windows.Forms.Label
	Public WithEvents _lblPt_3 As System.Windows.Forms.Label
	Public WithEvents _LblOMsk_3 As System.Windows.Forms.Label
	Public WithEvents _LblOMsk_2 As System.Windows.Forms.Label
	Public WithEvents _LblOMsk_1 As System.Windows.Forms.Label
	Public WithEvents lblConf As System.Windows.Forms.Label
	Public WithEvents _lblInp_7 As System.Windows.Forms.Label
	Public WithEvents _lblInp_6 As System.Windows.Forms.Label
	Public WithEvents _lblInp_5 As System.Windows.Forms.Label
	Public WithEvents _lblInp_4 As System.Windows.Forms.Label
	Public WithEvents _lblInp_3 As System.Windows.Forms.Label
	Public WithEvents _lblInp_2 As System.Windows.Forms.Label
	Public WithEvents _lblInp_1 As System.Windows.Forms.Label
	Public WithEvents _lblInp_0 As System.Windows.Forms.Label
	Public WithEvents _LblOMsk_0 As System.Windows.Forms.Label
	Public WithEvents _lblOrder_3 As System.Windows.Forms.Label
	Public WithEvents _lblOrder_2 As System.Windows.Forms.Label
	Public WithEvents _lblOrder_1 As System.Windows.Forms.Label
	Public WithEvents _lblOut_7 As System.Windows.Forms.Label
	Public WithEvents _lblOut_6 As System.Windows.Forms.Label
	Public WithEvents _lblOut_5 As System.Windows.Forms.Label
	Public WithEvents _lblOut_4 As System.Windows.Forms.Label
	Public WithEvents _lblOut_3 As System.Windows.Forms.Label
	Public WithEvents _lblOut_2 As System.Windows.Forms.Label
	Public WithEvents _lblOut_1 As System.Windows.Forms.Label
	Public WithEvents _lblOrder_0 As System.Windows.Forms.Label
	Public WithEvents _lblOut_0 As System.Windows.Forms.Label
	Public WithEvents LblOMsk As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Line2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblION As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblInp As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblOrder As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblOut As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblPt As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents optPort As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	'-------------------------------------------------
	'Do not use the code editor to change this method.
	'It is maintained by the Windows Form Designer.
	'-------------------------------------------------
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUsbIO3Main))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._optPort_3 = New System.Windows.Forms.RadioButton
        Me._optPort_2 = New System.Windows.Forms.RadioButton
        Me._optPort_1 = New System.Windows.Forms.RadioButton
        Me._optPort_0 = New System.Windows.Forms.RadioButton
        Me.cmdOutClr = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.cmdOpen = New System.Windows.Forms.Button
        Me._Line2_1 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me._lblPt_6 = New System.Windows.Forms.Label
        Me._lblPt_5 = New System.Windows.Forms.Label
        Me._lblPt_4 = New System.Windows.Forms.Label
        Me._Line2_0 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblSel = New System.Windows.Forms.Label
        Me._lblION_3 = New System.Windows.Forms.Label
        Me._lblION_2 = New System.Windows.Forms.Label
        Me._lblION_1 = New System.Windows.Forms.Label
        Me._lblION_0 = New System.Windows.Forms.Label
        Me._lblOrder_15 = New System.Windows.Forms.Label
        Me._lblOrder_14 = New System.Windows.Forms.Label
        Me._lblOrder_13 = New System.Windows.Forms.Label
        Me._lblOrder_12 = New System.Windows.Forms.Label
        Me._lblOrder_11 = New System.Windows.Forms.Label
        Me._lblOrder_10 = New System.Windows.Forms.Label
        Me._lblOrder_9 = New System.Windows.Forms.Label
        Me._lblOrder_8 = New System.Windows.Forms.Label
        Me._lblOrder_7 = New System.Windows.Forms.Label
        Me._lblOrder_6 = New System.Windows.Forms.Label
        Me._lblOrder_5 = New System.Windows.Forms.Label
        Me._lblOrder_4 = New System.Windows.Forms.Label
        Me._lblPt_3 = New System.Windows.Forms.Label
        Me._LblOMsk_3 = New System.Windows.Forms.Label
        Me._LblOMsk_2 = New System.Windows.Forms.Label
        Me._LblOMsk_1 = New System.Windows.Forms.Label
        Me.lblConf = New System.Windows.Forms.Label
        Me._lblInp_7 = New System.Windows.Forms.Label
        Me._lblInp_6 = New System.Windows.Forms.Label
        Me._lblInp_5 = New System.Windows.Forms.Label
        Me._lblInp_4 = New System.Windows.Forms.Label
        Me._lblInp_3 = New System.Windows.Forms.Label
        Me._lblInp_2 = New System.Windows.Forms.Label
        Me._lblInp_1 = New System.Windows.Forms.Label
        Me._lblInp_0 = New System.Windows.Forms.Label
        Me._LblOMsk_0 = New System.Windows.Forms.Label
        Me._lblOrder_3 = New System.Windows.Forms.Label
        Me._lblOrder_2 = New System.Windows.Forms.Label
        Me._lblOrder_1 = New System.Windows.Forms.Label
        Me._lblOut_7 = New System.Windows.Forms.Label
        Me._lblOut_6 = New System.Windows.Forms.Label
        Me._lblOut_5 = New System.Windows.Forms.Label
        Me._lblOut_4 = New System.Windows.Forms.Label
        Me._lblOut_3 = New System.Windows.Forms.Label
        Me._lblOut_2 = New System.Windows.Forms.Label
        Me._lblOut_1 = New System.Windows.Forms.Label
        Me._lblOrder_0 = New System.Windows.Forms.Label
        Me._lblOut_0 = New System.Windows.Forms.Label
        Me.LblOMsk = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Line2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblION = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblInp = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblOrder = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblOut = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblPt = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.optPort = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.TimIOM = New System.Windows.Forms.Timer(Me.components)
        Me.cmdStatusVersion = New System.Windows.Forms.Button
        Me.cmbQPort = New System.Windows.Forms.ComboBox
        Me.cmdQinput = New System.Windows.Forms.Button
        Me.cmdFBinput = New System.Windows.Forms.Button
        Me.cmdIinput = New System.Windows.Forms.Button
        Me.cmdBitOff = New System.Windows.Forms.Button
        Me.cmdBitOn = New System.Windows.Forms.Button
        Me.cmdByteOut = New System.Windows.Forms.Button
        Me.cmbFBport = New System.Windows.Forms.ComboBox
        Me.cmbInPort = New System.Windows.Forms.ComboBox
        Me.cmbBtOffPT = New System.Windows.Forms.ComboBox
        Me.cmbBtOnPT = New System.Windows.Forms.ComboBox
        Me.cmbByteDT = New System.Windows.Forms.ComboBox
        Me.cmbBtOffBT = New System.Windows.Forms.ComboBox
        Me.cmbBtOnBT = New System.Windows.Forms.ComboBox
        Me.cmbBytePT = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me._lblION_5 = New System.Windows.Forms.Label
        Me._lblION_4 = New System.Windows.Forms.Label
        Me._Line2_3 = New System.Windows.Forms.Label
        Me._Line2_2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblVersion = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblStatus = New System.Windows.Forms.Label
        Me.lblQData = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblFBinpDT = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblFBoutDT = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblInpData = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        CType(Me.LblOMsk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblION, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblInp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optPort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_optPort_3
        '
        Me._optPort_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._optPort_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optPort_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPort.SetIndex(Me._optPort_3, CType(3, Short))
        Me._optPort_3.Location = New System.Drawing.Point(264, 176)
        Me._optPort_3.Name = "_optPort_3"
        Me._optPort_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optPort_3.Size = New System.Drawing.Size(17, 17)
        Me._optPort_3.TabIndex = 31
        Me._optPort_3.TabStop = True
        Me._optPort_3.Text = "Option1"
        Me._optPort_3.UseVisualStyleBackColor = False
        '
        '_optPort_2
        '
        Me._optPort_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._optPort_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optPort_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPort.SetIndex(Me._optPort_2, CType(2, Short))
        Me._optPort_2.Location = New System.Drawing.Point(224, 176)
        Me._optPort_2.Name = "_optPort_2"
        Me._optPort_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optPort_2.Size = New System.Drawing.Size(17, 17)
        Me._optPort_2.TabIndex = 30
        Me._optPort_2.TabStop = True
        Me._optPort_2.Text = "Option1"
        Me._optPort_2.UseVisualStyleBackColor = False
        '
        '_optPort_1
        '
        Me._optPort_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._optPort_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optPort_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPort.SetIndex(Me._optPort_1, CType(1, Short))
        Me._optPort_1.Location = New System.Drawing.Point(192, 176)
        Me._optPort_1.Name = "_optPort_1"
        Me._optPort_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optPort_1.Size = New System.Drawing.Size(17, 17)
        Me._optPort_1.TabIndex = 29
        Me._optPort_1.TabStop = True
        Me._optPort_1.Text = "Option1"
        Me._optPort_1.UseVisualStyleBackColor = False
        '
        '_optPort_0
        '
        Me._optPort_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._optPort_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optPort_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPort.SetIndex(Me._optPort_0, CType(0, Short))
        Me._optPort_0.Location = New System.Drawing.Point(160, 176)
        Me._optPort_0.Name = "_optPort_0"
        Me._optPort_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optPort_0.Size = New System.Drawing.Size(17, 17)
        Me._optPort_0.TabIndex = 28
        Me._optPort_0.TabStop = True
        Me._optPort_0.Text = "Option1"
        Me._optPort_0.UseVisualStyleBackColor = False
        '
        'cmdOutClr
        '
        Me.cmdOutClr.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOutClr.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOutClr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOutClr.Location = New System.Drawing.Point(304, 160)
        Me.cmdOutClr.Name = "cmdOutClr"
        Me.cmdOutClr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOutClr.Size = New System.Drawing.Size(81, 33)
        Me.cmdOutClr.TabIndex = 23
        Me.cmdOutClr.Text = "All Out Clr"
        Me.cmdOutClr.UseVisualStyleBackColor = False
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClose.Location = New System.Drawing.Point(400, 8)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClose.Size = New System.Drawing.Size(65, 22)
        Me.cmdClose.TabIndex = 22
        Me.cmdClose.Text = "Close(&C)"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'cmdOpen
        '
        Me.cmdOpen.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOpen.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOpen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOpen.Location = New System.Drawing.Point(312, 8)
        Me.cmdOpen.Name = "cmdOpen"
        Me.cmdOpen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOpen.Size = New System.Drawing.Size(65, 22)
        Me.cmdOpen.TabIndex = 0
        Me.cmdOpen.Text = "Open(&O)"
        Me.cmdOpen.UseVisualStyleBackColor = False
        '
        '_Line2_1
        '
        Me._Line2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line2.SetIndex(Me._Line2_1, CType(1, Short))
        Me._Line2_1.Location = New System.Drawing.Point(16, 200)
        Me._Line2_1.Name = "_Line2_1"
        Me._Line2_1.Size = New System.Drawing.Size(472, 1)
        Me._Line2_1.TabIndex = 58
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label51.Location = New System.Drawing.Point(24, 143)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(379, 17)
        Me.Label51.TabIndex = 56
        Me.Label51.Text = " Port No: O && I Both -> 00-07, 10-17, 20-27, 30-37   Total = 32 + 32"
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(56, 179)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(89, 25)
        Me.Label50.TabIndex = 55
        Me.Label50.Text = "Group No."
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(144, 10)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(145, 19)
        Me.Label29.TabIndex = 54
        Me.Label29.Text = "RENTANIX USB-IO3"
        '
        '_lblPt_6
        '
        Me._lblPt_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblPt_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPt_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblPt_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPt.SetIndex(Me._lblPt_6, CType(6, Short))
        Me._lblPt_6.Location = New System.Drawing.Point(157, 160)
        Me._lblPt_6.Name = "_lblPt_6"
        Me._lblPt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPt_6.Size = New System.Drawing.Size(26, 17)
        Me._lblPt_6.TabIndex = 53
        Me._lblPt_6.Text = "00"
        '
        '_lblPt_5
        '
        Me._lblPt_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblPt_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPt_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblPt_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPt.SetIndex(Me._lblPt_5, CType(5, Short))
        Me._lblPt_5.Location = New System.Drawing.Point(189, 160)
        Me._lblPt_5.Name = "_lblPt_5"
        Me._lblPt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPt_5.Size = New System.Drawing.Size(26, 17)
        Me._lblPt_5.TabIndex = 52
        Me._lblPt_5.Text = "10"
        '
        '_lblPt_4
        '
        Me._lblPt_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblPt_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPt_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblPt_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPt.SetIndex(Me._lblPt_4, CType(4, Short))
        Me._lblPt_4.Location = New System.Drawing.Point(221, 160)
        Me._lblPt_4.Name = "_lblPt_4"
        Me._lblPt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPt_4.Size = New System.Drawing.Size(33, 17)
        Me._lblPt_4.TabIndex = 51
        Me._lblPt_4.Text = "20"
        '
        '_Line2_0
        '
        Me._Line2_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line2.SetIndex(Me._Line2_0, CType(0, Short))
        Me._Line2_0.Location = New System.Drawing.Point(16, 40)
        Me._Line2_0.Name = "_Line2_0"
        Me._Line2_0.Size = New System.Drawing.Size(472, 1)
        Me._Line2_0.TabIndex = 59
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(24, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(105, 25)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "Target USB ："
        '
        'lblSel
        '
        Me.lblSel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSel.Location = New System.Drawing.Point(32, 163)
        Me.lblSel.Name = "lblSel"
        Me.lblSel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSel.Size = New System.Drawing.Size(105, 17)
        Me.lblSel.TabIndex = 49
        Me.lblSel.Text = "Select Board"
        '
        '_lblION_3
        '
        Me._lblION_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblION_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblION_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblION_3.ForeColor = System.Drawing.Color.Blue
        Me.lblION.SetIndex(Me._lblION_3, CType(3, Short))
        Me._lblION_3.Location = New System.Drawing.Point(392, 56)
        Me._lblION_3.Name = "_lblION_3"
        Me._lblION_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblION_3.Size = New System.Drawing.Size(25, 17)
        Me._lblION_3.TabIndex = 48
        Me._lblION_3.Text = "I N"
        '
        '_lblION_2
        '
        Me._lblION_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblION_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblION_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblION_2.ForeColor = System.Drawing.Color.Blue
        Me.lblION.SetIndex(Me._lblION_2, CType(2, Short))
        Me._lblION_2.Location = New System.Drawing.Point(272, 56)
        Me._lblION_2.Name = "_lblION_2"
        Me._lblION_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblION_2.Size = New System.Drawing.Size(25, 17)
        Me._lblION_2.TabIndex = 47
        Me._lblION_2.Text = "I N"
        '
        '_lblION_1
        '
        Me._lblION_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblION_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblION_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblION_1.ForeColor = System.Drawing.Color.Red
        Me.lblION.SetIndex(Me._lblION_1, CType(1, Short))
        Me._lblION_1.Location = New System.Drawing.Point(137, 55)
        Me._lblION_1.Name = "_lblION_1"
        Me._lblION_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblION_1.Size = New System.Drawing.Size(34, 17)
        Me._lblION_1.TabIndex = 46
        Me._lblION_1.Text = "OUT"
        '
        '_lblION_0
        '
        Me._lblION_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblION_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblION_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblION_0.ForeColor = System.Drawing.Color.Red
        Me.lblION.SetIndex(Me._lblION_0, CType(0, Short))
        Me._lblION_0.Location = New System.Drawing.Point(16, 56)
        Me._lblION_0.Name = "_lblION_0"
        Me._lblION_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblION_0.Size = New System.Drawing.Size(33, 17)
        Me._lblION_0.TabIndex = 45
        Me._lblION_0.Text = "OUT"
        '
        '_lblOrder_15
        '
        Me._lblOrder_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_15.ForeColor = System.Drawing.Color.Blue
        Me.lblOrder.SetIndex(Me._lblOrder_15, CType(15, Short))
        Me._lblOrder_15.Location = New System.Drawing.Point(400, 72)
        Me._lblOrder_15.Name = "_lblOrder_15"
        Me._lblOrder_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_15.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_15.TabIndex = 44
        Me._lblOrder_15.Text = "4"
        '
        '_lblOrder_14
        '
        Me._lblOrder_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_14.ForeColor = System.Drawing.Color.Blue
        Me.lblOrder.SetIndex(Me._lblOrder_14, CType(14, Short))
        Me._lblOrder_14.Location = New System.Drawing.Point(400, 88)
        Me._lblOrder_14.Name = "_lblOrder_14"
        Me._lblOrder_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_14.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_14.TabIndex = 43
        Me._lblOrder_14.Text = "5"
        '
        '_lblOrder_13
        '
        Me._lblOrder_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_13.ForeColor = System.Drawing.Color.Blue
        Me.lblOrder.SetIndex(Me._lblOrder_13, CType(13, Short))
        Me._lblOrder_13.Location = New System.Drawing.Point(400, 104)
        Me._lblOrder_13.Name = "_lblOrder_13"
        Me._lblOrder_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_13.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_13.TabIndex = 42
        Me._lblOrder_13.Text = "6"
        '
        '_lblOrder_12
        '
        Me._lblOrder_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_12.ForeColor = System.Drawing.Color.Blue
        Me.lblOrder.SetIndex(Me._lblOrder_12, CType(12, Short))
        Me._lblOrder_12.Location = New System.Drawing.Point(400, 120)
        Me._lblOrder_12.Name = "_lblOrder_12"
        Me._lblOrder_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_12.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_12.TabIndex = 41
        Me._lblOrder_12.Text = "7"
        '
        '_lblOrder_11
        '
        Me._lblOrder_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_11.ForeColor = System.Drawing.Color.Blue
        Me.lblOrder.SetIndex(Me._lblOrder_11, CType(11, Short))
        Me._lblOrder_11.Location = New System.Drawing.Point(280, 72)
        Me._lblOrder_11.Name = "_lblOrder_11"
        Me._lblOrder_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_11.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_11.TabIndex = 40
        Me._lblOrder_11.Text = "0"
        '
        '_lblOrder_10
        '
        Me._lblOrder_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_10.ForeColor = System.Drawing.Color.Blue
        Me.lblOrder.SetIndex(Me._lblOrder_10, CType(10, Short))
        Me._lblOrder_10.Location = New System.Drawing.Point(280, 88)
        Me._lblOrder_10.Name = "_lblOrder_10"
        Me._lblOrder_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_10.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_10.TabIndex = 39
        Me._lblOrder_10.Text = "1"
        '
        '_lblOrder_9
        '
        Me._lblOrder_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_9.ForeColor = System.Drawing.Color.Blue
        Me.lblOrder.SetIndex(Me._lblOrder_9, CType(9, Short))
        Me._lblOrder_9.Location = New System.Drawing.Point(280, 104)
        Me._lblOrder_9.Name = "_lblOrder_9"
        Me._lblOrder_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_9.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_9.TabIndex = 38
        Me._lblOrder_9.Text = "2"
        '
        '_lblOrder_8
        '
        Me._lblOrder_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_8.ForeColor = System.Drawing.Color.Blue
        Me.lblOrder.SetIndex(Me._lblOrder_8, CType(8, Short))
        Me._lblOrder_8.Location = New System.Drawing.Point(280, 120)
        Me._lblOrder_8.Name = "_lblOrder_8"
        Me._lblOrder_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_8.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_8.TabIndex = 37
        Me._lblOrder_8.Text = "3"
        '
        '_lblOrder_7
        '
        Me._lblOrder_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_7, CType(7, Short))
        Me._lblOrder_7.Location = New System.Drawing.Point(152, 72)
        Me._lblOrder_7.Name = "_lblOrder_7"
        Me._lblOrder_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_7.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_7.TabIndex = 36
        Me._lblOrder_7.Text = "4"
        '
        '_lblOrder_6
        '
        Me._lblOrder_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_6, CType(6, Short))
        Me._lblOrder_6.Location = New System.Drawing.Point(152, 88)
        Me._lblOrder_6.Name = "_lblOrder_6"
        Me._lblOrder_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_6.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_6.TabIndex = 35
        Me._lblOrder_6.Text = "5"
        '
        '_lblOrder_5
        '
        Me._lblOrder_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_5, CType(5, Short))
        Me._lblOrder_5.Location = New System.Drawing.Point(152, 104)
        Me._lblOrder_5.Name = "_lblOrder_5"
        Me._lblOrder_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_5.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_5.TabIndex = 34
        Me._lblOrder_5.Text = "6"
        '
        '_lblOrder_4
        '
        Me._lblOrder_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_4, CType(4, Short))
        Me._lblOrder_4.Location = New System.Drawing.Point(152, 120)
        Me._lblOrder_4.Name = "_lblOrder_4"
        Me._lblOrder_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_4.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_4.TabIndex = 33
        Me._lblOrder_4.Text = "7"
        '
        '_lblPt_3
        '
        Me._lblPt_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblPt_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPt_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblPt_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPt.SetIndex(Me._lblPt_3, CType(3, Short))
        Me._lblPt_3.Location = New System.Drawing.Point(260, 160)
        Me._lblPt_3.Name = "_lblPt_3"
        Me._lblPt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPt_3.Size = New System.Drawing.Size(25, 17)
        Me._lblPt_3.TabIndex = 32
        Me._lblPt_3.Text = "30"
        '
        '_LblOMsk_3
        '
        Me._LblOMsk_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._LblOMsk_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._LblOMsk_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LblOMsk_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblOMsk.SetIndex(Me._LblOMsk_3, CType(3, Short))
        Me._LblOMsk_3.Location = New System.Drawing.Point(406, 53)
        Me._LblOMsk_3.Name = "_LblOMsk_3"
        Me._LblOMsk_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LblOMsk_3.Size = New System.Drawing.Size(97, 17)
        Me._LblOMsk_3.TabIndex = 27
        Me._LblOMsk_3.Text = "    0 1 2 3 4 5 6 7"
        '
        '_LblOMsk_2
        '
        Me._LblOMsk_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._LblOMsk_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LblOMsk_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LblOMsk_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblOMsk.SetIndex(Me._LblOMsk_2, CType(2, Short))
        Me._LblOMsk_2.Location = New System.Drawing.Point(286, 53)
        Me._LblOMsk_2.Name = "_LblOMsk_2"
        Me._LblOMsk_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LblOMsk_2.Size = New System.Drawing.Size(97, 17)
        Me._LblOMsk_2.TabIndex = 26
        Me._LblOMsk_2.Text = "    0 1 2 3 4 5 6 7"
        '
        '_LblOMsk_1
        '
        Me._LblOMsk_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._LblOMsk_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LblOMsk_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LblOMsk_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblOMsk.SetIndex(Me._LblOMsk_1, CType(1, Short))
        Me._LblOMsk_1.Location = New System.Drawing.Point(158, 53)
        Me._LblOMsk_1.Name = "_LblOMsk_1"
        Me._LblOMsk_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LblOMsk_1.Size = New System.Drawing.Size(97, 17)
        Me._LblOMsk_1.TabIndex = 25
        Me._LblOMsk_1.Text = "    0 1 2 3 4 5 6 7"
        '
        'lblConf
        '
        Me.lblConf.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblConf.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblConf.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblConf.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblConf.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblConf.Location = New System.Drawing.Point(400, 147)
        Me.lblConf.Name = "lblConf"
        Me.lblConf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblConf.Size = New System.Drawing.Size(97, 49)
        Me.lblConf.TabIndex = 24
        Me.lblConf.Text = "               Comm Off"
        Me.lblConf.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblInp_7
        '
        Me._lblInp_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblInp_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInp_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInp_7.ForeColor = System.Drawing.Color.Cyan
        Me.lblInp.SetIndex(Me._lblInp_7, CType(7, Short))
        Me._lblInp_7.Location = New System.Drawing.Point(416, 120)
        Me._lblInp_7.Name = "_lblInp_7"
        Me._lblInp_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInp_7.Size = New System.Drawing.Size(89, 17)
        Me._lblInp_7.TabIndex = 21
        Me._lblInp_7.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblInp_6
        '
        Me._lblInp_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblInp_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInp_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInp_6.ForeColor = System.Drawing.Color.Cyan
        Me.lblInp.SetIndex(Me._lblInp_6, CType(6, Short))
        Me._lblInp_6.Location = New System.Drawing.Point(416, 104)
        Me._lblInp_6.Name = "_lblInp_6"
        Me._lblInp_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInp_6.Size = New System.Drawing.Size(89, 17)
        Me._lblInp_6.TabIndex = 20
        Me._lblInp_6.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblInp_5
        '
        Me._lblInp_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblInp_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInp_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInp_5.ForeColor = System.Drawing.Color.Cyan
        Me.lblInp.SetIndex(Me._lblInp_5, CType(5, Short))
        Me._lblInp_5.Location = New System.Drawing.Point(416, 89)
        Me._lblInp_5.Name = "_lblInp_5"
        Me._lblInp_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInp_5.Size = New System.Drawing.Size(89, 17)
        Me._lblInp_5.TabIndex = 19
        Me._lblInp_5.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblInp_4
        '
        Me._lblInp_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblInp_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInp_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInp_4.ForeColor = System.Drawing.Color.Cyan
        Me.lblInp.SetIndex(Me._lblInp_4, CType(4, Short))
        Me._lblInp_4.Location = New System.Drawing.Point(416, 72)
        Me._lblInp_4.Name = "_lblInp_4"
        Me._lblInp_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInp_4.Size = New System.Drawing.Size(89, 17)
        Me._lblInp_4.TabIndex = 18
        Me._lblInp_4.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblInp_3
        '
        Me._lblInp_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblInp_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInp_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInp_3.ForeColor = System.Drawing.Color.Cyan
        Me.lblInp.SetIndex(Me._lblInp_3, CType(3, Short))
        Me._lblInp_3.Location = New System.Drawing.Point(296, 117)
        Me._lblInp_3.Name = "_lblInp_3"
        Me._lblInp_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInp_3.Size = New System.Drawing.Size(89, 17)
        Me._lblInp_3.TabIndex = 17
        Me._lblInp_3.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblInp_2
        '
        Me._lblInp_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblInp_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInp_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInp_2.ForeColor = System.Drawing.Color.Cyan
        Me.lblInp.SetIndex(Me._lblInp_2, CType(2, Short))
        Me._lblInp_2.Location = New System.Drawing.Point(296, 101)
        Me._lblInp_2.Name = "_lblInp_2"
        Me._lblInp_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInp_2.Size = New System.Drawing.Size(89, 17)
        Me._lblInp_2.TabIndex = 16
        Me._lblInp_2.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblInp_1
        '
        Me._lblInp_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblInp_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInp_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInp_1.ForeColor = System.Drawing.Color.Cyan
        Me.lblInp.SetIndex(Me._lblInp_1, CType(1, Short))
        Me._lblInp_1.Location = New System.Drawing.Point(296, 85)
        Me._lblInp_1.Name = "_lblInp_1"
        Me._lblInp_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInp_1.Size = New System.Drawing.Size(89, 17)
        Me._lblInp_1.TabIndex = 15
        Me._lblInp_1.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblInp_0
        '
        Me._lblInp_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblInp_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInp_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInp_0.ForeColor = System.Drawing.Color.Cyan
        Me.lblInp.SetIndex(Me._lblInp_0, CType(0, Short))
        Me._lblInp_0.Location = New System.Drawing.Point(296, 69)
        Me._lblInp_0.Name = "_lblInp_0"
        Me._lblInp_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInp_0.Size = New System.Drawing.Size(89, 17)
        Me._lblInp_0.TabIndex = 14
        Me._lblInp_0.Text = " 1 1 1 1 1 1 1 1"
        '
        '_LblOMsk_0
        '
        Me._LblOMsk_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._LblOMsk_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LblOMsk_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LblOMsk_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblOMsk.SetIndex(Me._LblOMsk_0, CType(0, Short))
        Me._LblOMsk_0.Location = New System.Drawing.Point(38, 53)
        Me._LblOMsk_0.Name = "_LblOMsk_0"
        Me._LblOMsk_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LblOMsk_0.Size = New System.Drawing.Size(97, 17)
        Me._LblOMsk_0.TabIndex = 4
        Me._LblOMsk_0.Text = "    0 1 2 3 4 5 6 7"
        '
        '_lblOrder_3
        '
        Me._lblOrder_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_3, CType(3, Short))
        Me._lblOrder_3.Location = New System.Drawing.Point(32, 120)
        Me._lblOrder_3.Name = "_lblOrder_3"
        Me._lblOrder_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_3.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_3.TabIndex = 13
        Me._lblOrder_3.Text = "3"
        '
        '_lblOrder_2
        '
        Me._lblOrder_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_2, CType(2, Short))
        Me._lblOrder_2.Location = New System.Drawing.Point(32, 104)
        Me._lblOrder_2.Name = "_lblOrder_2"
        Me._lblOrder_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_2.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_2.TabIndex = 12
        Me._lblOrder_2.Text = "2"
        '
        '_lblOrder_1
        '
        Me._lblOrder_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_1, CType(1, Short))
        Me._lblOrder_1.Location = New System.Drawing.Point(32, 88)
        Me._lblOrder_1.Name = "_lblOrder_1"
        Me._lblOrder_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_1.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_1.TabIndex = 11
        Me._lblOrder_1.Text = "1"
        '
        '_lblOut_7
        '
        Me._lblOut_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblOut_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOut_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOut_7.ForeColor = System.Drawing.Color.Yellow
        Me.lblOut.SetIndex(Me._lblOut_7, CType(7, Short))
        Me._lblOut_7.Location = New System.Drawing.Point(168, 117)
        Me._lblOut_7.Name = "_lblOut_7"
        Me._lblOut_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOut_7.Size = New System.Drawing.Size(89, 17)
        Me._lblOut_7.TabIndex = 10
        Me._lblOut_7.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblOut_6
        '
        Me._lblOut_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblOut_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOut_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOut_6.ForeColor = System.Drawing.Color.Yellow
        Me.lblOut.SetIndex(Me._lblOut_6, CType(6, Short))
        Me._lblOut_6.Location = New System.Drawing.Point(168, 101)
        Me._lblOut_6.Name = "_lblOut_6"
        Me._lblOut_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOut_6.Size = New System.Drawing.Size(89, 17)
        Me._lblOut_6.TabIndex = 9
        Me._lblOut_6.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblOut_5
        '
        Me._lblOut_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblOut_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOut_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOut_5.ForeColor = System.Drawing.Color.Yellow
        Me.lblOut.SetIndex(Me._lblOut_5, CType(5, Short))
        Me._lblOut_5.Location = New System.Drawing.Point(168, 85)
        Me._lblOut_5.Name = "_lblOut_5"
        Me._lblOut_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOut_5.Size = New System.Drawing.Size(89, 17)
        Me._lblOut_5.TabIndex = 8
        Me._lblOut_5.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblOut_4
        '
        Me._lblOut_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblOut_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOut_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOut_4.ForeColor = System.Drawing.Color.Yellow
        Me.lblOut.SetIndex(Me._lblOut_4, CType(4, Short))
        Me._lblOut_4.Location = New System.Drawing.Point(168, 69)
        Me._lblOut_4.Name = "_lblOut_4"
        Me._lblOut_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOut_4.Size = New System.Drawing.Size(89, 17)
        Me._lblOut_4.TabIndex = 7
        Me._lblOut_4.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblOut_3
        '
        Me._lblOut_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblOut_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOut_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOut_3.ForeColor = System.Drawing.Color.Yellow
        Me.lblOut.SetIndex(Me._lblOut_3, CType(3, Short))
        Me._lblOut_3.Location = New System.Drawing.Point(48, 117)
        Me._lblOut_3.Name = "_lblOut_3"
        Me._lblOut_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOut_3.Size = New System.Drawing.Size(89, 17)
        Me._lblOut_3.TabIndex = 6
        Me._lblOut_3.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblOut_2
        '
        Me._lblOut_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblOut_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOut_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOut_2.ForeColor = System.Drawing.Color.Yellow
        Me.lblOut.SetIndex(Me._lblOut_2, CType(2, Short))
        Me._lblOut_2.Location = New System.Drawing.Point(48, 101)
        Me._lblOut_2.Name = "_lblOut_2"
        Me._lblOut_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOut_2.Size = New System.Drawing.Size(89, 17)
        Me._lblOut_2.TabIndex = 5
        Me._lblOut_2.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblOut_1
        '
        Me._lblOut_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblOut_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOut_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOut_1.ForeColor = System.Drawing.Color.Yellow
        Me.lblOut.SetIndex(Me._lblOut_1, CType(1, Short))
        Me._lblOut_1.Location = New System.Drawing.Point(48, 85)
        Me._lblOut_1.Name = "_lblOut_1"
        Me._lblOut_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOut_1.Size = New System.Drawing.Size(89, 17)
        Me._lblOut_1.TabIndex = 3
        Me._lblOut_1.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblOrder_0
        '
        Me._lblOrder_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_0, CType(0, Short))
        Me._lblOrder_0.Location = New System.Drawing.Point(32, 72)
        Me._lblOrder_0.Name = "_lblOrder_0"
        Me._lblOrder_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_0.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_0.TabIndex = 2
        Me._lblOrder_0.Text = "0"
        '
        '_lblOut_0
        '
        Me._lblOut_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblOut_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOut_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOut_0.ForeColor = System.Drawing.Color.Yellow
        Me.lblOut.SetIndex(Me._lblOut_0, CType(0, Short))
        Me._lblOut_0.Location = New System.Drawing.Point(48, 69)
        Me._lblOut_0.Name = "_lblOut_0"
        Me._lblOut_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOut_0.Size = New System.Drawing.Size(89, 17)
        Me._lblOut_0.TabIndex = 1
        Me._lblOut_0.Text = " 1 1 1 1 1 1 1 1"
        '
        'cmdStatusVersion
        '
        Me.cmdStatusVersion.BackColor = System.Drawing.SystemColors.Control
        Me.cmdStatusVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdStatusVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdStatusVersion.Location = New System.Drawing.Point(16, 396)
        Me.cmdStatusVersion.Name = "cmdStatusVersion"
        Me.cmdStatusVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdStatusVersion.Size = New System.Drawing.Size(217, 20)
        Me.cmdStatusVersion.TabIndex = 125
        Me.cmdStatusVersion.Text = "Board Status and Version of Firmware"
        Me.cmdStatusVersion.UseVisualStyleBackColor = False
        '
        'cmbQPort
        '
        Me.cmbQPort.BackColor = System.Drawing.SystemColors.Window
        Me.cmbQPort.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbQPort.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbQPort.Location = New System.Drawing.Point(400, 289)
        Me.cmbQPort.Name = "cmbQPort"
        Me.cmbQPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbQPort.Size = New System.Drawing.Size(41, 20)
        Me.cmbQPort.TabIndex = 123
        Me.cmbQPort.Text = "00"
        '
        'cmdQinput
        '
        Me.cmdQinput.BackColor = System.Drawing.SystemColors.Control
        Me.cmdQinput.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdQinput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdQinput.Location = New System.Drawing.Point(248, 289)
        Me.cmdQinput.Name = "cmdQinput"
        Me.cmdQinput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdQinput.Size = New System.Drawing.Size(137, 20)
        Me.cmdQinput.TabIndex = 122
        Me.cmdQinput.Text = "Read Output Recorded"
        Me.cmdQinput.UseVisualStyleBackColor = False
        '
        'cmdFBinput
        '
        Me.cmdFBinput.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFBinput.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFBinput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFBinput.Location = New System.Drawing.Point(16, 366)
        Me.cmdFBinput.Name = "cmdFBinput"
        Me.cmdFBinput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFBinput.Size = New System.Drawing.Size(65, 20)
        Me.cmdFBinput.TabIndex = 120
        Me.cmdFBinput.Text = "Block INP"
        Me.cmdFBinput.UseVisualStyleBackColor = False
        '
        'cmdIinput
        '
        Me.cmdIinput.BackColor = System.Drawing.SystemColors.Control
        Me.cmdIinput.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdIinput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdIinput.Location = New System.Drawing.Point(248, 260)
        Me.cmdIinput.Name = "cmdIinput"
        Me.cmdIinput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdIinput.Size = New System.Drawing.Size(137, 20)
        Me.cmdIinput.TabIndex = 119
        Me.cmdIinput.Text = "Read Input Port"
        Me.cmdIinput.UseVisualStyleBackColor = False
        '
        'cmdBitOff
        '
        Me.cmdBitOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBitOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBitOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBitOff.Location = New System.Drawing.Point(16, 305)
        Me.cmdBitOff.Name = "cmdBitOff"
        Me.cmdBitOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBitOff.Size = New System.Drawing.Size(73, 20)
        Me.cmdBitOff.TabIndex = 118
        Me.cmdBitOff.Text = "Bit OFF"
        Me.cmdBitOff.UseVisualStyleBackColor = False
        '
        'cmdBitOn
        '
        Me.cmdBitOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBitOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBitOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBitOn.Location = New System.Drawing.Point(16, 281)
        Me.cmdBitOn.Name = "cmdBitOn"
        Me.cmdBitOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBitOn.Size = New System.Drawing.Size(73, 20)
        Me.cmdBitOn.TabIndex = 117
        Me.cmdBitOn.Text = "Bit ON"
        Me.cmdBitOn.UseVisualStyleBackColor = False
        '
        'cmdByteOut
        '
        Me.cmdByteOut.BackColor = System.Drawing.SystemColors.Control
        Me.cmdByteOut.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdByteOut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdByteOut.Location = New System.Drawing.Point(16, 257)
        Me.cmdByteOut.Name = "cmdByteOut"
        Me.cmdByteOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdByteOut.Size = New System.Drawing.Size(73, 20)
        Me.cmdByteOut.TabIndex = 116
        Me.cmdByteOut.Text = "Byte OUT"
        Me.cmdByteOut.UseVisualStyleBackColor = False
        '
        'cmbFBport
        '
        Me.cmbFBport.BackColor = System.Drawing.SystemColors.Window
        Me.cmbFBport.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbFBport.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbFBport.Location = New System.Drawing.Point(96, 366)
        Me.cmbFBport.Name = "cmbFBport"
        Me.cmbFBport.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbFBport.Size = New System.Drawing.Size(41, 20)
        Me.cmbFBport.TabIndex = 110
        Me.cmbFBport.Text = "00"
        '
        'cmbInPort
        '
        Me.cmbInPort.BackColor = System.Drawing.SystemColors.Window
        Me.cmbInPort.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbInPort.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbInPort.Location = New System.Drawing.Point(400, 257)
        Me.cmbInPort.Name = "cmbInPort"
        Me.cmbInPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbInPort.Size = New System.Drawing.Size(41, 20)
        Me.cmbInPort.TabIndex = 106
        Me.cmbInPort.Text = "00"
        '
        'cmbBtOffPT
        '
        Me.cmbBtOffPT.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBtOffPT.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBtOffPT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBtOffPT.Location = New System.Drawing.Point(96, 305)
        Me.cmbBtOffPT.Name = "cmbBtOffPT"
        Me.cmbBtOffPT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBtOffPT.Size = New System.Drawing.Size(41, 20)
        Me.cmbBtOffPT.TabIndex = 102
        Me.cmbBtOffPT.Text = "00"
        '
        'cmbBtOnPT
        '
        Me.cmbBtOnPT.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBtOnPT.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBtOnPT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBtOnPT.Location = New System.Drawing.Point(96, 281)
        Me.cmbBtOnPT.Name = "cmbBtOnPT"
        Me.cmbBtOnPT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBtOnPT.Size = New System.Drawing.Size(41, 20)
        Me.cmbBtOnPT.TabIndex = 101
        Me.cmbBtOnPT.Text = "00"
        '
        'cmbByteDT
        '
        Me.cmbByteDT.BackColor = System.Drawing.SystemColors.Window
        Me.cmbByteDT.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbByteDT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbByteDT.Location = New System.Drawing.Point(144, 257)
        Me.cmbByteDT.Name = "cmbByteDT"
        Me.cmbByteDT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbByteDT.Size = New System.Drawing.Size(41, 20)
        Me.cmbByteDT.TabIndex = 100
        Me.cmbByteDT.Text = "00"
        '
        'cmbBtOffBT
        '
        Me.cmbBtOffBT.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBtOffBT.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBtOffBT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBtOffBT.Location = New System.Drawing.Point(184, 305)
        Me.cmbBtOffBT.Name = "cmbBtOffBT"
        Me.cmbBtOffBT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBtOffBT.Size = New System.Drawing.Size(41, 20)
        Me.cmbBtOffBT.TabIndex = 99
        Me.cmbBtOffBT.Text = "0"
        '
        'cmbBtOnBT
        '
        Me.cmbBtOnBT.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBtOnBT.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBtOnBT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBtOnBT.Location = New System.Drawing.Point(184, 281)
        Me.cmbBtOnBT.Name = "cmbBtOnBT"
        Me.cmbBtOnBT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBtOnBT.Size = New System.Drawing.Size(41, 20)
        Me.cmbBtOnBT.TabIndex = 98
        Me.cmbBtOnBT.Text = "0"
        '
        'cmbBytePT
        '
        Me.cmbBytePT.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBytePT.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBytePT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBytePT.Location = New System.Drawing.Point(96, 257)
        Me.cmbBytePT.Name = "cmbBytePT"
        Me.cmbBytePT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBytePT.Size = New System.Drawing.Size(41, 20)
        Me.cmbBytePT.TabIndex = 97
        Me.cmbBytePT.Text = "00"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(32, 346)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(33, 17)
        Me.Label4.TabIndex = 133
        Me.Label4.Text = "INFO"
        '
        '_lblION_5
        '
        Me._lblION_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblION_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblION_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblION_5.ForeColor = System.Drawing.Color.Blue
        Me._lblION_5.Location = New System.Drawing.Point(304, 236)
        Me._lblION_5.Name = "_lblION_5"
        Me._lblION_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblION_5.Size = New System.Drawing.Size(25, 17)
        Me._lblION_5.TabIndex = 132
        Me._lblION_5.Text = "I N"
        '
        '_lblION_4
        '
        Me._lblION_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblION_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblION_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblION_4.ForeColor = System.Drawing.Color.Red
        Me._lblION_4.Location = New System.Drawing.Point(40, 236)
        Me._lblION_4.Name = "_lblION_4"
        Me._lblION_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblION_4.Size = New System.Drawing.Size(41, 17)
        Me._lblION_4.TabIndex = 131
        Me._lblION_4.Text = "OUT"
        '
        '_Line2_3
        '
        Me._Line2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Line2_3.Location = New System.Drawing.Point(24, 337)
        Me._Line2_3.Name = "_Line2_3"
        Me._Line2_3.Size = New System.Drawing.Size(192, 1)
        Me._Line2_3.TabIndex = 134
        '
        '_Line2_2
        '
        Me._Line2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Line2_2.Location = New System.Drawing.Point(264, 322)
        Me._Line2_2.Name = "_Line2_2"
        Me._Line2_2.Size = New System.Drawing.Size(216, 1)
        Me._Line2_2.TabIndex = 135
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(24, 212)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(481, 25)
        Me.Label3.TabIndex = 130
        Me.Label3.Text = "Samples of Port operation and Get data (All HEX expression)"
        '
        'lblVersion
        '
        Me.lblVersion.BackColor = System.Drawing.Color.White
        Me.lblVersion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVersion.Location = New System.Drawing.Point(376, 396)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVersion.Size = New System.Drawing.Size(121, 20)
        Me.lblVersion.TabIndex = 127
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(328, 401)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(49, 17)
        Me.Label12.TabIndex = 129
        Me.Label12.Text = "Version"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(240, 401)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(41, 17)
        Me.Label8.TabIndex = 128
        Me.Label8.Text = "Status"
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.Color.White
        Me.lblStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatus.Location = New System.Drawing.Point(280, 396)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatus.Size = New System.Drawing.Size(33, 20)
        Me.lblStatus.TabIndex = 126
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblQData
        '
        Me.lblQData.BackColor = System.Drawing.Color.White
        Me.lblQData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblQData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblQData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblQData.Location = New System.Drawing.Point(456, 289)
        Me.lblQData.Name = "lblQData"
        Me.lblQData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblQData.Size = New System.Drawing.Size(33, 20)
        Me.lblQData.TabIndex = 124
        Me.lblQData.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(88, 345)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(81, 17)
        Me.Label1.TabIndex = 121
        Me.Label1.Text = "Board Group"
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line1.Location = New System.Drawing.Point(236, 252)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(1, 80)
        Me.Line1.TabIndex = 136
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(256, 329)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(249, 17)
        Me.Label14.TabIndex = 115
        Me.Label14.Text = "Address : 0  -> 7 (Out,In:Both 8 x 2 chara )"
        '
        'lblFBinpDT
        '
        Me.lblFBinpDT.BackColor = System.Drawing.Color.White
        Me.lblFBinpDT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFBinpDT.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFBinpDT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFBinpDT.Location = New System.Drawing.Point(336, 366)
        Me.lblFBinpDT.Name = "lblFBinpDT"
        Me.lblFBinpDT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFBinpDT.Size = New System.Drawing.Size(137, 20)
        Me.lblFBinpDT.TabIndex = 114
        Me.lblFBinpDT.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(376, 345)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(97, 17)
        Me.Label9.TabIndex = 113
        Me.Label9.Text = "Input Data"
        '
        'lblFBoutDT
        '
        Me.lblFBoutDT.BackColor = System.Drawing.Color.White
        Me.lblFBoutDT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFBoutDT.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFBoutDT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFBoutDT.Location = New System.Drawing.Point(168, 366)
        Me.lblFBoutDT.Name = "lblFBoutDT"
        Me.lblFBoutDT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFBoutDT.Size = New System.Drawing.Size(137, 20)
        Me.lblFBoutDT.TabIndex = 112
        Me.lblFBoutDT.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(184, 345)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(113, 17)
        Me.Label13.TabIndex = 111
        Me.Label13.Text = "Out Data (Recorded)"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(456, 236)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(41, 17)
        Me.Label11.TabIndex = 109
        Me.Label11.Text = "DATA"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(400, 236)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(41, 17)
        Me.Label10.TabIndex = 108
        Me.Label10.Text = "PORT"
        '
        'lblInpData
        '
        Me.lblInpData.BackColor = System.Drawing.Color.White
        Me.lblInpData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblInpData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInpData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInpData.Location = New System.Drawing.Point(456, 257)
        Me.lblInpData.Name = "lblInpData"
        Me.lblInpData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInpData.Size = New System.Drawing.Size(33, 20)
        Me.lblInpData.TabIndex = 107
        Me.lblInpData.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(192, 236)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(33, 17)
        Me.Label7.TabIndex = 105
        Me.Label7.Text = "BIT"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(144, 236)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(41, 17)
        Me.Label6.TabIndex = 104
        Me.Label6.Text = "BYTE"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(96, 236)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(42, 17)
        Me.Label5.TabIndex = 103
        Me.Label5.Text = "PORT"
        '
        'frmUsbIO3Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(514, 429)
        Me.Controls.Add(Me.cmdStatusVersion)
        Me.Controls.Add(Me.cmbQPort)
        Me.Controls.Add(Me.cmdQinput)
        Me.Controls.Add(Me.cmdFBinput)
        Me.Controls.Add(Me.cmdIinput)
        Me.Controls.Add(Me.cmdBitOff)
        Me.Controls.Add(Me.cmdBitOn)
        Me.Controls.Add(Me.cmdByteOut)
        Me.Controls.Add(Me.cmbFBport)
        Me.Controls.Add(Me.cmbInPort)
        Me.Controls.Add(Me.cmbBtOffPT)
        Me.Controls.Add(Me.cmbBtOnPT)
        Me.Controls.Add(Me.cmbByteDT)
        Me.Controls.Add(Me.cmbBtOffBT)
        Me.Controls.Add(Me.cmbBtOnBT)
        Me.Controls.Add(Me.cmbBytePT)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me._lblION_5)
        Me.Controls.Add(Me._lblION_4)
        Me.Controls.Add(Me._Line2_3)
        Me.Controls.Add(Me._Line2_2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.lblQData)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.lblFBinpDT)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lblFBoutDT)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lblInpData)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me._lblOut_0)
        Me.Controls.Add(Me._lblOut_4)
        Me.Controls.Add(Me._lblION_1)
        Me.Controls.Add(Me._LblOMsk_1)
        Me.Controls.Add(Me.lblConf)
        Me.Controls.Add(Me._lblInp_7)
        Me.Controls.Add(Me._lblInp_6)
        Me.Controls.Add(Me._lblInp_5)
        Me.Controls.Add(Me._lblInp_4)
        Me.Controls.Add(Me._lblInp_3)
        Me.Controls.Add(Me._lblInp_2)
        Me.Controls.Add(Me._lblInp_1)
        Me.Controls.Add(Me._lblInp_0)
        Me.Controls.Add(Me._lblOut_7)
        Me.Controls.Add(Me._lblOut_6)
        Me.Controls.Add(Me._lblOut_5)
        Me.Controls.Add(Me._lblOut_3)
        Me.Controls.Add(Me._lblOut_2)
        Me.Controls.Add(Me._lblOut_1)
        Me.Controls.Add(Me._optPort_3)
        Me.Controls.Add(Me._optPort_2)
        Me.Controls.Add(Me._optPort_1)
        Me.Controls.Add(Me._optPort_0)
        Me.Controls.Add(Me.cmdOutClr)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdOpen)
        Me.Controls.Add(Me._Line2_1)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me._lblPt_6)
        Me.Controls.Add(Me._lblPt_5)
        Me.Controls.Add(Me._lblPt_4)
        Me.Controls.Add(Me._Line2_0)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblSel)
        Me.Controls.Add(Me._lblION_3)
        Me.Controls.Add(Me._lblION_2)
        Me.Controls.Add(Me._lblION_0)
        Me.Controls.Add(Me._lblOrder_15)
        Me.Controls.Add(Me._lblOrder_14)
        Me.Controls.Add(Me._lblOrder_13)
        Me.Controls.Add(Me._lblOrder_12)
        Me.Controls.Add(Me._lblOrder_11)
        Me.Controls.Add(Me._lblOrder_10)
        Me.Controls.Add(Me._lblOrder_9)
        Me.Controls.Add(Me._lblOrder_8)
        Me.Controls.Add(Me._lblOrder_7)
        Me.Controls.Add(Me._lblOrder_6)
        Me.Controls.Add(Me._lblOrder_5)
        Me.Controls.Add(Me._lblOrder_4)
        Me.Controls.Add(Me._lblPt_3)
        Me.Controls.Add(Me._LblOMsk_3)
        Me.Controls.Add(Me._LblOMsk_2)
        Me.Controls.Add(Me._LblOMsk_0)
        Me.Controls.Add(Me._lblOrder_3)
        Me.Controls.Add(Me._lblOrder_2)
        Me.Controls.Add(Me._lblOrder_1)
        Me.Controls.Add(Me._lblOrder_0)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(11, 30)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUsbIO3Main"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = " Monitor for USB-IO3 (WinUSB)"
        CType(Me.LblOMsk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblION, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optPort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TimIOM As System.Windows.Forms.Timer
    Public WithEvents cmdStatusVersion As System.Windows.Forms.Button
    Public WithEvents cmbQPort As System.Windows.Forms.ComboBox
    Public WithEvents cmdQinput As System.Windows.Forms.Button
    Public WithEvents cmdFBinput As System.Windows.Forms.Button
    Public WithEvents cmdIinput As System.Windows.Forms.Button
    Public WithEvents cmdBitOff As System.Windows.Forms.Button
    Public WithEvents cmdBitOn As System.Windows.Forms.Button
    Public WithEvents cmdByteOut As System.Windows.Forms.Button
    Public WithEvents cmbFBport As System.Windows.Forms.ComboBox
    Public WithEvents cmbInPort As System.Windows.Forms.ComboBox
    Public WithEvents cmbBtOffPT As System.Windows.Forms.ComboBox
    Public WithEvents cmbBtOnPT As System.Windows.Forms.ComboBox
    Public WithEvents cmbByteDT As System.Windows.Forms.ComboBox
    Public WithEvents cmbBtOffBT As System.Windows.Forms.ComboBox
    Public WithEvents cmbBtOnBT As System.Windows.Forms.ComboBox
    Public WithEvents cmbBytePT As System.Windows.Forms.ComboBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents _lblION_5 As System.Windows.Forms.Label
    Public WithEvents _lblION_4 As System.Windows.Forms.Label
    Public WithEvents _Line2_3 As System.Windows.Forms.Label
    Public WithEvents _Line2_2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents lblVersion As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents lblStatus As System.Windows.Forms.Label
    Public WithEvents lblQData As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents lblFBinpDT As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents lblFBoutDT As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents lblInpData As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
#End Region
End Class
