<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmUsbIO3AMain
#Region "Windows Form Designer generated code "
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
	Public WithEvents _optPortA_3 As System.Windows.Forms.RadioButton
	Public WithEvents _optPortA_2 As System.Windows.Forms.RadioButton
	Public WithEvents _optPortA_1 As System.Windows.Forms.RadioButton
	Public WithEvents _optPortA_0 As System.Windows.Forms.RadioButton
	Public WithEvents cmdOutClrA As System.Windows.Forms.Button
	Public WithEvents cmdCloseA As System.Windows.Forms.Button
	Public WithEvents cmdOpenA As System.Windows.Forms.Button
	Public WithEvents _Line2_1A As System.Windows.Forms.Label
	Public WithEvents Label51A As System.Windows.Forms.Label
	Public WithEvents Label50A As System.Windows.Forms.Label
	Public WithEvents Label29A As System.Windows.Forms.Label
	Public WithEvents _lblPt_6A As System.Windows.Forms.Label
	Public WithEvents _lblPt_5A As System.Windows.Forms.Label
	Public WithEvents _lblPt_4A As System.Windows.Forms.Label
	Public WithEvents _Line2_0A As System.Windows.Forms.Label
	Public WithEvents Label2A As System.Windows.Forms.Label
	Public WithEvents lblSelA As System.Windows.Forms.Label
	Public WithEvents _lblION_3A As System.Windows.Forms.Label
	Public WithEvents _lblION_2A As System.Windows.Forms.Label
	Public WithEvents _lblION_1A As System.Windows.Forms.Label
	Public WithEvents _lblION_0A As System.Windows.Forms.Label
	Public WithEvents _lblOrder_15A As System.Windows.Forms.Label
	Public WithEvents _lblOrder_14A As System.Windows.Forms.Label
	Public WithEvents _lblOrder_13A As System.Windows.Forms.Label
	Public WithEvents _lblOrder_12A As System.Windows.Forms.Label
	Public WithEvents _lblOrder_11A As System.Windows.Forms.Label
	Public WithEvents _lblOrder_10A As System.Windows.Forms.Label
	Public WithEvents _lblOrder_9A As System.Windows.Forms.Label
	Public WithEvents _lblOrder_8A As System.Windows.Forms.Label
	Public WithEvents _lblOrder_7A As System.Windows.Forms.Label
	Public WithEvents _lblOrder_6A As System.Windows.Forms.Label
	Public WithEvents _lblOrder_5A As System.Windows.Forms.Label
	Public WithEvents _lblOrder_4A As System.Windows.Forms.Label
	Public WithEvents _lblPt_3A As System.Windows.Forms.Label
	Public WithEvents _LblOMsk_3A As System.Windows.Forms.Label
	Public WithEvents _LblOMsk_2A As System.Windows.Forms.Label
	Public WithEvents _LblOMsk_1A As System.Windows.Forms.Label
	Public WithEvents lblConfA As System.Windows.Forms.Label
	Public WithEvents _lblInpA_7 As System.Windows.Forms.Label
	Public WithEvents _lblInpA_6 As System.Windows.Forms.Label
	Public WithEvents _lblInpA_5 As System.Windows.Forms.Label
	Public WithEvents _lblInpA_4 As System.Windows.Forms.Label
	Public WithEvents _lblInpA_3 As System.Windows.Forms.Label
	Public WithEvents _lblInpA_2 As System.Windows.Forms.Label
	Public WithEvents _lblInpA_1 As System.Windows.Forms.Label
	Public WithEvents _lblInpA_0 As System.Windows.Forms.Label
	Public WithEvents _LblOMsk_0A As System.Windows.Forms.Label
	Public WithEvents _lblOrder_3A As System.Windows.Forms.Label
	Public WithEvents _lblOrder_2A As System.Windows.Forms.Label
	Public WithEvents _lblOrder_1A As System.Windows.Forms.Label
	Public WithEvents _lblOutA_7 As System.Windows.Forms.Label
	Public WithEvents _lblOutA_6 As System.Windows.Forms.Label
	Public WithEvents _lblOutA_5 As System.Windows.Forms.Label
	Public WithEvents _lblOutA_4 As System.Windows.Forms.Label
	Public WithEvents _lblOutA_3 As System.Windows.Forms.Label
	Public WithEvents _lblOutA_2 As System.Windows.Forms.Label
	Public WithEvents _lblOutA_1 As System.Windows.Forms.Label
	Public WithEvents _lblOrder_0A As System.Windows.Forms.Label
	Public WithEvents _lblOutA_0 As System.Windows.Forms.Label
    Public WithEvents LblOMsk As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Line2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblION As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblInp As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblOrder As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblOut As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblPt As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents optPort As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUsbIO3AMain))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._optPortA_3 = New System.Windows.Forms.RadioButton
        Me._optPortA_2 = New System.Windows.Forms.RadioButton
        Me._optPortA_1 = New System.Windows.Forms.RadioButton
        Me._optPortA_0 = New System.Windows.Forms.RadioButton
        Me.cmdOutClrA = New System.Windows.Forms.Button
        Me.cmdCloseA = New System.Windows.Forms.Button
        Me.cmdOpenA = New System.Windows.Forms.Button
        Me._Line2_1A = New System.Windows.Forms.Label
        Me.Label51A = New System.Windows.Forms.Label
        Me.Label50A = New System.Windows.Forms.Label
        Me.Label29A = New System.Windows.Forms.Label
        Me._lblPt_6A = New System.Windows.Forms.Label
        Me._lblPt_5A = New System.Windows.Forms.Label
        Me._lblPt_4A = New System.Windows.Forms.Label
        Me._Line2_0A = New System.Windows.Forms.Label
        Me.Label2A = New System.Windows.Forms.Label
        Me.lblSelA = New System.Windows.Forms.Label
        Me._lblION_3A = New System.Windows.Forms.Label
        Me._lblION_2A = New System.Windows.Forms.Label
        Me._lblION_1A = New System.Windows.Forms.Label
        Me._lblION_0A = New System.Windows.Forms.Label
        Me._lblOrder_15A = New System.Windows.Forms.Label
        Me._lblOrder_14A = New System.Windows.Forms.Label
        Me._lblOrder_13A = New System.Windows.Forms.Label
        Me._lblOrder_12A = New System.Windows.Forms.Label
        Me._lblOrder_11A = New System.Windows.Forms.Label
        Me._lblOrder_10A = New System.Windows.Forms.Label
        Me._lblOrder_9A = New System.Windows.Forms.Label
        Me._lblOrder_8A = New System.Windows.Forms.Label
        Me._lblOrder_7A = New System.Windows.Forms.Label
        Me._lblOrder_6A = New System.Windows.Forms.Label
        Me._lblOrder_5A = New System.Windows.Forms.Label
        Me._lblOrder_4A = New System.Windows.Forms.Label
        Me._lblPt_3A = New System.Windows.Forms.Label
        Me._LblOMsk_3A = New System.Windows.Forms.Label
        Me._LblOMsk_2A = New System.Windows.Forms.Label
        Me._LblOMsk_1A = New System.Windows.Forms.Label
        Me.lblConfA = New System.Windows.Forms.Label
        Me._lblInpA_7 = New System.Windows.Forms.Label
        Me._lblInpA_6 = New System.Windows.Forms.Label
        Me._lblInpA_5 = New System.Windows.Forms.Label
        Me._lblInpA_4 = New System.Windows.Forms.Label
        Me._lblInpA_3 = New System.Windows.Forms.Label
        Me._lblInpA_2 = New System.Windows.Forms.Label
        Me._lblInpA_1 = New System.Windows.Forms.Label
        Me._lblInpA_0 = New System.Windows.Forms.Label
        Me._LblOMsk_0A = New System.Windows.Forms.Label
        Me._lblOrder_3A = New System.Windows.Forms.Label
        Me._lblOrder_2A = New System.Windows.Forms.Label
        Me._lblOrder_1A = New System.Windows.Forms.Label
        Me._lblOutA_7 = New System.Windows.Forms.Label
        Me._lblOutA_6 = New System.Windows.Forms.Label
        Me._lblOutA_5 = New System.Windows.Forms.Label
        Me._lblOutA_4 = New System.Windows.Forms.Label
        Me._lblOutA_3 = New System.Windows.Forms.Label
        Me._lblOutA_2 = New System.Windows.Forms.Label
        Me._lblOutA_1 = New System.Windows.Forms.Label
        Me._lblOrder_0A = New System.Windows.Forms.Label
        Me._lblOutA_0 = New System.Windows.Forms.Label
        Me.LblOMsk = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Line2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblION = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblInp = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblOrder = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblOut = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblPt = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.optPort = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.TimIOMA = New System.Windows.Forms.Timer(Me.components)
        Me.cmdStatusVersionA = New System.Windows.Forms.Button
        Me.cmbQPortA = New System.Windows.Forms.ComboBox
        Me.cmdQinputA = New System.Windows.Forms.Button
        Me.cmdFBinputA = New System.Windows.Forms.Button
        Me.cmdIinputA = New System.Windows.Forms.Button
        Me.cmdBitOffA = New System.Windows.Forms.Button
        Me.cmdBitOnA = New System.Windows.Forms.Button
        Me.cmdByteOutA = New System.Windows.Forms.Button
        Me.cmbFBportA = New System.Windows.Forms.ComboBox
        Me.cmbInPortA = New System.Windows.Forms.ComboBox
        Me.cmbBtOffPTA = New System.Windows.Forms.ComboBox
        Me.cmbBtOnPTA = New System.Windows.Forms.ComboBox
        Me.cmbByteDTA = New System.Windows.Forms.ComboBox
        Me.cmbBtOffBTA = New System.Windows.Forms.ComboBox
        Me.cmbBtOnBTA = New System.Windows.Forms.ComboBox
        Me.cmbBytePTA = New System.Windows.Forms.ComboBox
        Me.Label4A = New System.Windows.Forms.Label
        Me._lblION_5A = New System.Windows.Forms.Label
        Me._lblION_4A = New System.Windows.Forms.Label
        Me._Line2_3A = New System.Windows.Forms.Label
        Me._Line2_2A = New System.Windows.Forms.Label
        Me.Label3A = New System.Windows.Forms.Label
        Me.lblVersionA = New System.Windows.Forms.Label
        Me.Label12A = New System.Windows.Forms.Label
        Me.Label8A = New System.Windows.Forms.Label
        Me.lblStatusA = New System.Windows.Forms.Label
        Me.lblQDataA = New System.Windows.Forms.Label
        Me.Label1A = New System.Windows.Forms.Label
        Me.Line1A = New System.Windows.Forms.Label
        Me.Label14A = New System.Windows.Forms.Label
        Me.lblFBinpDTA = New System.Windows.Forms.Label
        Me.Label9A = New System.Windows.Forms.Label
        Me.lblFBoutDTA = New System.Windows.Forms.Label
        Me.Label13A = New System.Windows.Forms.Label
        Me.Label11A = New System.Windows.Forms.Label
        Me.Label10A = New System.Windows.Forms.Label
        Me.lblInpDataA = New System.Windows.Forms.Label
        Me.Label7A = New System.Windows.Forms.Label
        Me.Label6A = New System.Windows.Forms.Label
        Me.Label5A = New System.Windows.Forms.Label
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
        '_optPortA_3
        '
        Me._optPortA_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._optPortA_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optPortA_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPort.SetIndex(Me._optPortA_3, CType(3, Short))
        Me._optPortA_3.Location = New System.Drawing.Point(264, 176)
        Me._optPortA_3.Name = "_optPortA_3"
        Me._optPortA_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optPortA_3.Size = New System.Drawing.Size(17, 17)
        Me._optPortA_3.TabIndex = 31
        Me._optPortA_3.TabStop = True
        Me._optPortA_3.Text = "Option1"
        Me._optPortA_3.UseVisualStyleBackColor = False
        '
        '_optPortA_2
        '
        Me._optPortA_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._optPortA_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optPortA_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPort.SetIndex(Me._optPortA_2, CType(2, Short))
        Me._optPortA_2.Location = New System.Drawing.Point(224, 176)
        Me._optPortA_2.Name = "_optPortA_2"
        Me._optPortA_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optPortA_2.Size = New System.Drawing.Size(17, 17)
        Me._optPortA_2.TabIndex = 30
        Me._optPortA_2.TabStop = True
        Me._optPortA_2.Text = "Option1"
        Me._optPortA_2.UseVisualStyleBackColor = False
        '
        '_optPortA_1
        '
        Me._optPortA_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._optPortA_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optPortA_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPort.SetIndex(Me._optPortA_1, CType(1, Short))
        Me._optPortA_1.Location = New System.Drawing.Point(192, 176)
        Me._optPortA_1.Name = "_optPortA_1"
        Me._optPortA_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optPortA_1.Size = New System.Drawing.Size(17, 17)
        Me._optPortA_1.TabIndex = 29
        Me._optPortA_1.TabStop = True
        Me._optPortA_1.Text = "Option1"
        Me._optPortA_1.UseVisualStyleBackColor = False
        '
        '_optPortA_0
        '
        Me._optPortA_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._optPortA_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optPortA_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPort.SetIndex(Me._optPortA_0, CType(0, Short))
        Me._optPortA_0.Location = New System.Drawing.Point(160, 176)
        Me._optPortA_0.Name = "_optPortA_0"
        Me._optPortA_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optPortA_0.Size = New System.Drawing.Size(17, 17)
        Me._optPortA_0.TabIndex = 28
        Me._optPortA_0.TabStop = True
        Me._optPortA_0.Text = "Option1"
        Me._optPortA_0.UseVisualStyleBackColor = False
        '
        'cmdOutClrA
        '
        Me.cmdOutClrA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOutClrA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOutClrA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOutClrA.Location = New System.Drawing.Point(304, 160)
        Me.cmdOutClrA.Name = "cmdOutClrA"
        Me.cmdOutClrA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOutClrA.Size = New System.Drawing.Size(81, 33)
        Me.cmdOutClrA.TabIndex = 23
        Me.cmdOutClrA.Text = "All Out Clr"
        Me.cmdOutClrA.UseVisualStyleBackColor = False
        '
        'cmdCloseA
        '
        Me.cmdCloseA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCloseA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCloseA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCloseA.Location = New System.Drawing.Point(400, 8)
        Me.cmdCloseA.Name = "cmdCloseA"
        Me.cmdCloseA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCloseA.Size = New System.Drawing.Size(65, 22)
        Me.cmdCloseA.TabIndex = 22
        Me.cmdCloseA.Text = "Close(&C)"
        Me.cmdCloseA.UseVisualStyleBackColor = False
        '
        'cmdOpenA
        '
        Me.cmdOpenA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOpenA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOpenA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOpenA.Location = New System.Drawing.Point(312, 8)
        Me.cmdOpenA.Name = "cmdOpenA"
        Me.cmdOpenA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOpenA.Size = New System.Drawing.Size(65, 22)
        Me.cmdOpenA.TabIndex = 0
        Me.cmdOpenA.Text = "Open(&O)"
        Me.cmdOpenA.UseVisualStyleBackColor = False
        '
        '_Line2_1A
        '
        Me._Line2_1A.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line2.SetIndex(Me._Line2_1A, CType(1, Short))
        Me._Line2_1A.Location = New System.Drawing.Point(16, 200)
        Me._Line2_1A.Name = "_Line2_1A"
        Me._Line2_1A.Size = New System.Drawing.Size(472, 1)
        Me._Line2_1A.TabIndex = 58
        '
        'Label51A
        '
        Me.Label51A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label51A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label51A.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label51A.Location = New System.Drawing.Point(24, 143)
        Me.Label51A.Name = "Label51A"
        Me.Label51A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51A.Size = New System.Drawing.Size(379, 17)
        Me.Label51A.TabIndex = 56
        Me.Label51A.Text = " Port No: O && I Both -> 00-07, 10-17, 20-27, 30-37   Total = 32 + 32"
        '
        'Label50A
        '
        Me.Label50A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label50A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50A.Location = New System.Drawing.Point(56, 179)
        Me.Label50A.Name = "Label50A"
        Me.Label50A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50A.Size = New System.Drawing.Size(89, 25)
        Me.Label50A.TabIndex = 55
        Me.Label50A.Text = "Group No."
        '
        'Label29A
        '
        Me.Label29A.BackColor = System.Drawing.Color.White
        Me.Label29A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29A.Location = New System.Drawing.Point(144, 10)
        Me.Label29A.Name = "Label29A"
        Me.Label29A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29A.Size = New System.Drawing.Size(145, 19)
        Me.Label29A.TabIndex = 54
        Me.Label29A.Text = "RENTANIX USB-IO3-A"
        '
        '_lblPt_6A
        '
        Me._lblPt_6A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblPt_6A.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPt_6A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblPt_6A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPt.SetIndex(Me._lblPt_6A, CType(6, Short))
        Me._lblPt_6A.Location = New System.Drawing.Point(157, 160)
        Me._lblPt_6A.Name = "_lblPt_6A"
        Me._lblPt_6A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPt_6A.Size = New System.Drawing.Size(26, 17)
        Me._lblPt_6A.TabIndex = 53
        Me._lblPt_6A.Text = "00"
        '
        '_lblPt_5A
        '
        Me._lblPt_5A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblPt_5A.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPt_5A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblPt_5A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPt.SetIndex(Me._lblPt_5A, CType(5, Short))
        Me._lblPt_5A.Location = New System.Drawing.Point(189, 160)
        Me._lblPt_5A.Name = "_lblPt_5A"
        Me._lblPt_5A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPt_5A.Size = New System.Drawing.Size(26, 17)
        Me._lblPt_5A.TabIndex = 52
        Me._lblPt_5A.Text = "10"
        '
        '_lblPt_4A
        '
        Me._lblPt_4A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblPt_4A.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPt_4A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblPt_4A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPt.SetIndex(Me._lblPt_4A, CType(4, Short))
        Me._lblPt_4A.Location = New System.Drawing.Point(221, 160)
        Me._lblPt_4A.Name = "_lblPt_4A"
        Me._lblPt_4A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPt_4A.Size = New System.Drawing.Size(33, 17)
        Me._lblPt_4A.TabIndex = 51
        Me._lblPt_4A.Text = "20"
        '
        '_Line2_0A
        '
        Me._Line2_0A.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line2.SetIndex(Me._Line2_0A, CType(0, Short))
        Me._Line2_0A.Location = New System.Drawing.Point(16, 40)
        Me._Line2_0A.Name = "_Line2_0A"
        Me._Line2_0A.Size = New System.Drawing.Size(472, 1)
        Me._Line2_0A.TabIndex = 59
        '
        'Label2A
        '
        Me.Label2A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2A.Location = New System.Drawing.Point(24, 10)
        Me.Label2A.Name = "Label2A"
        Me.Label2A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2A.Size = New System.Drawing.Size(105, 25)
        Me.Label2A.TabIndex = 50
        Me.Label2A.Text = "Target USB ："
        '
        'lblSelA
        '
        Me.lblSelA.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSelA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSelA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSelA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelA.Location = New System.Drawing.Point(32, 163)
        Me.lblSelA.Name = "lblSelA"
        Me.lblSelA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSelA.Size = New System.Drawing.Size(105, 17)
        Me.lblSelA.TabIndex = 49
        Me.lblSelA.Text = "Select Board"
        '
        '_lblION_3A
        '
        Me._lblION_3A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblION_3A.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblION_3A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblION_3A.ForeColor = System.Drawing.Color.Blue
        Me.lblION.SetIndex(Me._lblION_3A, CType(3, Short))
        Me._lblION_3A.Location = New System.Drawing.Point(392, 56)
        Me._lblION_3A.Name = "_lblION_3A"
        Me._lblION_3A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblION_3A.Size = New System.Drawing.Size(25, 17)
        Me._lblION_3A.TabIndex = 48
        Me._lblION_3A.Text = "I N"
        '
        '_lblION_2A
        '
        Me._lblION_2A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblION_2A.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblION_2A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblION_2A.ForeColor = System.Drawing.Color.Blue
        Me.lblION.SetIndex(Me._lblION_2A, CType(2, Short))
        Me._lblION_2A.Location = New System.Drawing.Point(272, 56)
        Me._lblION_2A.Name = "_lblION_2A"
        Me._lblION_2A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblION_2A.Size = New System.Drawing.Size(25, 17)
        Me._lblION_2A.TabIndex = 47
        Me._lblION_2A.Text = "I N"
        '
        '_lblION_1A
        '
        Me._lblION_1A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblION_1A.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblION_1A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblION_1A.ForeColor = System.Drawing.Color.Red
        Me.lblION.SetIndex(Me._lblION_1A, CType(1, Short))
        Me._lblION_1A.Location = New System.Drawing.Point(137, 55)
        Me._lblION_1A.Name = "_lblION_1A"
        Me._lblION_1A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblION_1A.Size = New System.Drawing.Size(34, 17)
        Me._lblION_1A.TabIndex = 46
        Me._lblION_1A.Text = "OUT"
        '
        '_lblION_0A
        '
        Me._lblION_0A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblION_0A.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblION_0A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblION_0A.ForeColor = System.Drawing.Color.Red
        Me.lblION.SetIndex(Me._lblION_0A, CType(0, Short))
        Me._lblION_0A.Location = New System.Drawing.Point(16, 56)
        Me._lblION_0A.Name = "_lblION_0A"
        Me._lblION_0A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblION_0A.Size = New System.Drawing.Size(33, 17)
        Me._lblION_0A.TabIndex = 45
        Me._lblION_0A.Text = "OUT"
        '
        '_lblOrder_15A
        '
        Me._lblOrder_15A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_15A.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_15A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_15A.ForeColor = System.Drawing.Color.Blue
        Me.lblOrder.SetIndex(Me._lblOrder_15A, CType(15, Short))
        Me._lblOrder_15A.Location = New System.Drawing.Point(400, 72)
        Me._lblOrder_15A.Name = "_lblOrder_15A"
        Me._lblOrder_15A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_15A.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_15A.TabIndex = 44
        Me._lblOrder_15A.Text = "4"
        '
        '_lblOrder_14A
        '
        Me._lblOrder_14A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_14A.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_14A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_14A.ForeColor = System.Drawing.Color.Blue
        Me.lblOrder.SetIndex(Me._lblOrder_14A, CType(14, Short))
        Me._lblOrder_14A.Location = New System.Drawing.Point(400, 88)
        Me._lblOrder_14A.Name = "_lblOrder_14A"
        Me._lblOrder_14A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_14A.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_14A.TabIndex = 43
        Me._lblOrder_14A.Text = "5"
        '
        '_lblOrder_13A
        '
        Me._lblOrder_13A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_13A.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_13A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_13A.ForeColor = System.Drawing.Color.Blue
        Me.lblOrder.SetIndex(Me._lblOrder_13A, CType(13, Short))
        Me._lblOrder_13A.Location = New System.Drawing.Point(400, 104)
        Me._lblOrder_13A.Name = "_lblOrder_13A"
        Me._lblOrder_13A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_13A.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_13A.TabIndex = 42
        Me._lblOrder_13A.Text = "6"
        '
        '_lblOrder_12A
        '
        Me._lblOrder_12A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_12A.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_12A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_12A.ForeColor = System.Drawing.Color.Blue
        Me.lblOrder.SetIndex(Me._lblOrder_12A, CType(12, Short))
        Me._lblOrder_12A.Location = New System.Drawing.Point(400, 120)
        Me._lblOrder_12A.Name = "_lblOrder_12A"
        Me._lblOrder_12A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_12A.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_12A.TabIndex = 41
        Me._lblOrder_12A.Text = "7"
        '
        '_lblOrder_11A
        '
        Me._lblOrder_11A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_11A.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_11A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_11A.ForeColor = System.Drawing.Color.Blue
        Me.lblOrder.SetIndex(Me._lblOrder_11A, CType(11, Short))
        Me._lblOrder_11A.Location = New System.Drawing.Point(280, 72)
        Me._lblOrder_11A.Name = "_lblOrder_11A"
        Me._lblOrder_11A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_11A.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_11A.TabIndex = 40
        Me._lblOrder_11A.Text = "0"
        '
        '_lblOrder_10A
        '
        Me._lblOrder_10A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_10A.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_10A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_10A.ForeColor = System.Drawing.Color.Blue
        Me.lblOrder.SetIndex(Me._lblOrder_10A, CType(10, Short))
        Me._lblOrder_10A.Location = New System.Drawing.Point(280, 88)
        Me._lblOrder_10A.Name = "_lblOrder_10A"
        Me._lblOrder_10A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_10A.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_10A.TabIndex = 39
        Me._lblOrder_10A.Text = "1"
        '
        '_lblOrder_9A
        '
        Me._lblOrder_9A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_9A.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_9A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_9A.ForeColor = System.Drawing.Color.Blue
        Me.lblOrder.SetIndex(Me._lblOrder_9A, CType(9, Short))
        Me._lblOrder_9A.Location = New System.Drawing.Point(280, 104)
        Me._lblOrder_9A.Name = "_lblOrder_9A"
        Me._lblOrder_9A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_9A.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_9A.TabIndex = 38
        Me._lblOrder_9A.Text = "2"
        '
        '_lblOrder_8A
        '
        Me._lblOrder_8A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_8A.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_8A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_8A.ForeColor = System.Drawing.Color.Blue
        Me.lblOrder.SetIndex(Me._lblOrder_8A, CType(8, Short))
        Me._lblOrder_8A.Location = New System.Drawing.Point(280, 120)
        Me._lblOrder_8A.Name = "_lblOrder_8A"
        Me._lblOrder_8A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_8A.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_8A.TabIndex = 37
        Me._lblOrder_8A.Text = "3"
        '
        '_lblOrder_7A
        '
        Me._lblOrder_7A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_7A.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_7A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_7A.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_7A, CType(7, Short))
        Me._lblOrder_7A.Location = New System.Drawing.Point(152, 72)
        Me._lblOrder_7A.Name = "_lblOrder_7A"
        Me._lblOrder_7A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_7A.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_7A.TabIndex = 36
        Me._lblOrder_7A.Text = "4"
        '
        '_lblOrder_6A
        '
        Me._lblOrder_6A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_6A.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_6A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_6A.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_6A, CType(6, Short))
        Me._lblOrder_6A.Location = New System.Drawing.Point(152, 88)
        Me._lblOrder_6A.Name = "_lblOrder_6A"
        Me._lblOrder_6A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_6A.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_6A.TabIndex = 35
        Me._lblOrder_6A.Text = "5"
        '
        '_lblOrder_5A
        '
        Me._lblOrder_5A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_5A.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_5A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_5A.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_5A, CType(5, Short))
        Me._lblOrder_5A.Location = New System.Drawing.Point(152, 104)
        Me._lblOrder_5A.Name = "_lblOrder_5A"
        Me._lblOrder_5A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_5A.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_5A.TabIndex = 34
        Me._lblOrder_5A.Text = "6"
        '
        '_lblOrder_4A
        '
        Me._lblOrder_4A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_4A.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_4A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_4A.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_4A, CType(4, Short))
        Me._lblOrder_4A.Location = New System.Drawing.Point(152, 120)
        Me._lblOrder_4A.Name = "_lblOrder_4A"
        Me._lblOrder_4A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_4A.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_4A.TabIndex = 33
        Me._lblOrder_4A.Text = "7"
        '
        '_lblPt_3A
        '
        Me._lblPt_3A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblPt_3A.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPt_3A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblPt_3A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPt.SetIndex(Me._lblPt_3A, CType(3, Short))
        Me._lblPt_3A.Location = New System.Drawing.Point(260, 160)
        Me._lblPt_3A.Name = "_lblPt_3A"
        Me._lblPt_3A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPt_3A.Size = New System.Drawing.Size(25, 17)
        Me._lblPt_3A.TabIndex = 32
        Me._lblPt_3A.Text = "30"
        '
        '_LblOMsk_3A
        '
        Me._LblOMsk_3A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._LblOMsk_3A.Cursor = System.Windows.Forms.Cursors.Default
        Me._LblOMsk_3A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LblOMsk_3A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblOMsk.SetIndex(Me._LblOMsk_3A, CType(3, Short))
        Me._LblOMsk_3A.Location = New System.Drawing.Point(406, 53)
        Me._LblOMsk_3A.Name = "_LblOMsk_3A"
        Me._LblOMsk_3A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LblOMsk_3A.Size = New System.Drawing.Size(97, 17)
        Me._LblOMsk_3A.TabIndex = 27
        Me._LblOMsk_3A.Text = "    0 1 2 3 4 5 6 7"
        '
        '_LblOMsk_2A
        '
        Me._LblOMsk_2A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._LblOMsk_2A.Cursor = System.Windows.Forms.Cursors.Default
        Me._LblOMsk_2A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LblOMsk_2A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblOMsk.SetIndex(Me._LblOMsk_2A, CType(2, Short))
        Me._LblOMsk_2A.Location = New System.Drawing.Point(286, 53)
        Me._LblOMsk_2A.Name = "_LblOMsk_2A"
        Me._LblOMsk_2A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LblOMsk_2A.Size = New System.Drawing.Size(97, 17)
        Me._LblOMsk_2A.TabIndex = 26
        Me._LblOMsk_2A.Text = "    0 1 2 3 4 5 6 7"
        '
        '_LblOMsk_1A
        '
        Me._LblOMsk_1A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._LblOMsk_1A.Cursor = System.Windows.Forms.Cursors.Default
        Me._LblOMsk_1A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LblOMsk_1A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblOMsk.SetIndex(Me._LblOMsk_1A, CType(1, Short))
        Me._LblOMsk_1A.Location = New System.Drawing.Point(158, 53)
        Me._LblOMsk_1A.Name = "_LblOMsk_1A"
        Me._LblOMsk_1A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LblOMsk_1A.Size = New System.Drawing.Size(97, 17)
        Me._LblOMsk_1A.TabIndex = 25
        Me._LblOMsk_1A.Text = "    0 1 2 3 4 5 6 7"
        '
        'lblConfA
        '
        Me.lblConfA.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblConfA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblConfA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblConfA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblConfA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblConfA.Location = New System.Drawing.Point(400, 147)
        Me.lblConfA.Name = "lblConfA"
        Me.lblConfA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblConfA.Size = New System.Drawing.Size(97, 49)
        Me.lblConfA.TabIndex = 24
        Me.lblConfA.Text = "               Comm Off"
        Me.lblConfA.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblInpA_7
        '
        Me._lblInpA_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblInpA_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInpA_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInpA_7.ForeColor = System.Drawing.Color.Cyan
        Me.lblInp.SetIndex(Me._lblInpA_7, CType(7, Short))
        Me._lblInpA_7.Location = New System.Drawing.Point(416, 120)
        Me._lblInpA_7.Name = "_lblInpA_7"
        Me._lblInpA_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInpA_7.Size = New System.Drawing.Size(89, 17)
        Me._lblInpA_7.TabIndex = 21
        Me._lblInpA_7.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblInpA_6
        '
        Me._lblInpA_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblInpA_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInpA_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInpA_6.ForeColor = System.Drawing.Color.Cyan
        Me.lblInp.SetIndex(Me._lblInpA_6, CType(6, Short))
        Me._lblInpA_6.Location = New System.Drawing.Point(416, 104)
        Me._lblInpA_6.Name = "_lblInpA_6"
        Me._lblInpA_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInpA_6.Size = New System.Drawing.Size(89, 17)
        Me._lblInpA_6.TabIndex = 20
        Me._lblInpA_6.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblInpA_5
        '
        Me._lblInpA_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblInpA_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInpA_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInpA_5.ForeColor = System.Drawing.Color.Cyan
        Me.lblInp.SetIndex(Me._lblInpA_5, CType(5, Short))
        Me._lblInpA_5.Location = New System.Drawing.Point(416, 89)
        Me._lblInpA_5.Name = "_lblInpA_5"
        Me._lblInpA_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInpA_5.Size = New System.Drawing.Size(89, 17)
        Me._lblInpA_5.TabIndex = 19
        Me._lblInpA_5.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblInpA_4
        '
        Me._lblInpA_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblInpA_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInpA_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInpA_4.ForeColor = System.Drawing.Color.Cyan
        Me.lblInp.SetIndex(Me._lblInpA_4, CType(4, Short))
        Me._lblInpA_4.Location = New System.Drawing.Point(416, 72)
        Me._lblInpA_4.Name = "_lblInpA_4"
        Me._lblInpA_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInpA_4.Size = New System.Drawing.Size(89, 17)
        Me._lblInpA_4.TabIndex = 18
        Me._lblInpA_4.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblInpA_3
        '
        Me._lblInpA_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblInpA_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInpA_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInpA_3.ForeColor = System.Drawing.Color.Cyan
        Me.lblInp.SetIndex(Me._lblInpA_3, CType(3, Short))
        Me._lblInpA_3.Location = New System.Drawing.Point(296, 117)
        Me._lblInpA_3.Name = "_lblInpA_3"
        Me._lblInpA_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInpA_3.Size = New System.Drawing.Size(89, 17)
        Me._lblInpA_3.TabIndex = 17
        Me._lblInpA_3.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblInpA_2
        '
        Me._lblInpA_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblInpA_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInpA_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInpA_2.ForeColor = System.Drawing.Color.Cyan
        Me.lblInp.SetIndex(Me._lblInpA_2, CType(2, Short))
        Me._lblInpA_2.Location = New System.Drawing.Point(296, 101)
        Me._lblInpA_2.Name = "_lblInpA_2"
        Me._lblInpA_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInpA_2.Size = New System.Drawing.Size(89, 17)
        Me._lblInpA_2.TabIndex = 16
        Me._lblInpA_2.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblInpA_1
        '
        Me._lblInpA_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblInpA_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInpA_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInpA_1.ForeColor = System.Drawing.Color.Cyan
        Me.lblInp.SetIndex(Me._lblInpA_1, CType(1, Short))
        Me._lblInpA_1.Location = New System.Drawing.Point(296, 85)
        Me._lblInpA_1.Name = "_lblInpA_1"
        Me._lblInpA_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInpA_1.Size = New System.Drawing.Size(89, 17)
        Me._lblInpA_1.TabIndex = 15
        Me._lblInpA_1.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblInpA_0
        '
        Me._lblInpA_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblInpA_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInpA_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInpA_0.ForeColor = System.Drawing.Color.Cyan
        Me.lblInp.SetIndex(Me._lblInpA_0, CType(0, Short))
        Me._lblInpA_0.Location = New System.Drawing.Point(296, 69)
        Me._lblInpA_0.Name = "_lblInpA_0"
        Me._lblInpA_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInpA_0.Size = New System.Drawing.Size(89, 17)
        Me._lblInpA_0.TabIndex = 14
        Me._lblInpA_0.Text = " 1 1 1 1 1 1 1 1"
        '
        '_LblOMsk_0A
        '
        Me._LblOMsk_0A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._LblOMsk_0A.Cursor = System.Windows.Forms.Cursors.Default
        Me._LblOMsk_0A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LblOMsk_0A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblOMsk.SetIndex(Me._LblOMsk_0A, CType(0, Short))
        Me._LblOMsk_0A.Location = New System.Drawing.Point(38, 53)
        Me._LblOMsk_0A.Name = "_LblOMsk_0A"
        Me._LblOMsk_0A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LblOMsk_0A.Size = New System.Drawing.Size(97, 17)
        Me._LblOMsk_0A.TabIndex = 4
        Me._LblOMsk_0A.Text = "    0 1 2 3 4 5 6 7"
        '
        '_lblOrder_3A
        '
        Me._lblOrder_3A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_3A.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_3A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_3A.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_3A, CType(3, Short))
        Me._lblOrder_3A.Location = New System.Drawing.Point(32, 120)
        Me._lblOrder_3A.Name = "_lblOrder_3A"
        Me._lblOrder_3A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_3A.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_3A.TabIndex = 13
        Me._lblOrder_3A.Text = "3"
        '
        '_lblOrder_2A
        '
        Me._lblOrder_2A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_2A.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_2A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_2A.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_2A, CType(2, Short))
        Me._lblOrder_2A.Location = New System.Drawing.Point(32, 104)
        Me._lblOrder_2A.Name = "_lblOrder_2A"
        Me._lblOrder_2A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_2A.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_2A.TabIndex = 12
        Me._lblOrder_2A.Text = "2"
        '
        '_lblOrder_1A
        '
        Me._lblOrder_1A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_1A.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_1A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_1A.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_1A, CType(1, Short))
        Me._lblOrder_1A.Location = New System.Drawing.Point(32, 88)
        Me._lblOrder_1A.Name = "_lblOrder_1A"
        Me._lblOrder_1A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_1A.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_1A.TabIndex = 11
        Me._lblOrder_1A.Text = "1"
        '
        '_lblOutA_7
        '
        Me._lblOutA_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblOutA_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOutA_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOutA_7.ForeColor = System.Drawing.Color.Yellow
        Me.lblOut.SetIndex(Me._lblOutA_7, CType(7, Short))
        Me._lblOutA_7.Location = New System.Drawing.Point(168, 117)
        Me._lblOutA_7.Name = "_lblOutA_7"
        Me._lblOutA_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOutA_7.Size = New System.Drawing.Size(89, 17)
        Me._lblOutA_7.TabIndex = 10
        Me._lblOutA_7.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblOutA_6
        '
        Me._lblOutA_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblOutA_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOutA_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOutA_6.ForeColor = System.Drawing.Color.Yellow
        Me.lblOut.SetIndex(Me._lblOutA_6, CType(6, Short))
        Me._lblOutA_6.Location = New System.Drawing.Point(168, 101)
        Me._lblOutA_6.Name = "_lblOutA_6"
        Me._lblOutA_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOutA_6.Size = New System.Drawing.Size(89, 17)
        Me._lblOutA_6.TabIndex = 9
        Me._lblOutA_6.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblOutA_5
        '
        Me._lblOutA_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblOutA_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOutA_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOutA_5.ForeColor = System.Drawing.Color.Yellow
        Me.lblOut.SetIndex(Me._lblOutA_5, CType(5, Short))
        Me._lblOutA_5.Location = New System.Drawing.Point(168, 85)
        Me._lblOutA_5.Name = "_lblOutA_5"
        Me._lblOutA_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOutA_5.Size = New System.Drawing.Size(89, 17)
        Me._lblOutA_5.TabIndex = 8
        Me._lblOutA_5.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblOutA_4
        '
        Me._lblOutA_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblOutA_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOutA_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOutA_4.ForeColor = System.Drawing.Color.Yellow
        Me.lblOut.SetIndex(Me._lblOutA_4, CType(4, Short))
        Me._lblOutA_4.Location = New System.Drawing.Point(168, 69)
        Me._lblOutA_4.Name = "_lblOutA_4"
        Me._lblOutA_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOutA_4.Size = New System.Drawing.Size(89, 17)
        Me._lblOutA_4.TabIndex = 7
        Me._lblOutA_4.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblOutA_3
        '
        Me._lblOutA_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblOutA_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOutA_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOutA_3.ForeColor = System.Drawing.Color.Yellow
        Me.lblOut.SetIndex(Me._lblOutA_3, CType(3, Short))
        Me._lblOutA_3.Location = New System.Drawing.Point(48, 117)
        Me._lblOutA_3.Name = "_lblOutA_3"
        Me._lblOutA_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOutA_3.Size = New System.Drawing.Size(89, 17)
        Me._lblOutA_3.TabIndex = 6
        Me._lblOutA_3.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblOutA_2
        '
        Me._lblOutA_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblOutA_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOutA_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOutA_2.ForeColor = System.Drawing.Color.Yellow
        Me.lblOut.SetIndex(Me._lblOutA_2, CType(2, Short))
        Me._lblOutA_2.Location = New System.Drawing.Point(48, 101)
        Me._lblOutA_2.Name = "_lblOutA_2"
        Me._lblOutA_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOutA_2.Size = New System.Drawing.Size(89, 17)
        Me._lblOutA_2.TabIndex = 5
        Me._lblOutA_2.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblOutA_1
        '
        Me._lblOutA_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblOutA_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOutA_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOutA_1.ForeColor = System.Drawing.Color.Yellow
        Me.lblOut.SetIndex(Me._lblOutA_1, CType(1, Short))
        Me._lblOutA_1.Location = New System.Drawing.Point(48, 85)
        Me._lblOutA_1.Name = "_lblOutA_1"
        Me._lblOutA_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOutA_1.Size = New System.Drawing.Size(89, 17)
        Me._lblOutA_1.TabIndex = 3
        Me._lblOutA_1.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblOrder_0A
        '
        Me._lblOrder_0A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_0A.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_0A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_0A.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_0A, CType(0, Short))
        Me._lblOrder_0A.Location = New System.Drawing.Point(32, 72)
        Me._lblOrder_0A.Name = "_lblOrder_0A"
        Me._lblOrder_0A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_0A.Size = New System.Drawing.Size(17, 17)
        Me._lblOrder_0A.TabIndex = 2
        Me._lblOrder_0A.Text = "0"
        '
        '_lblOutA_0
        '
        Me._lblOutA_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblOutA_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOutA_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOutA_0.ForeColor = System.Drawing.Color.Yellow
        Me.lblOut.SetIndex(Me._lblOutA_0, CType(0, Short))
        Me._lblOutA_0.Location = New System.Drawing.Point(48, 69)
        Me._lblOutA_0.Name = "_lblOutA_0"
        Me._lblOutA_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOutA_0.Size = New System.Drawing.Size(89, 17)
        Me._lblOutA_0.TabIndex = 1
        Me._lblOutA_0.Text = " 1 1 1 1 1 1 1 1"
        '
        'cmdStatusVersionA
        '
        Me.cmdStatusVersionA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdStatusVersionA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdStatusVersionA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdStatusVersionA.Location = New System.Drawing.Point(16, 396)
        Me.cmdStatusVersionA.Name = "cmdStatusVersionA"
        Me.cmdStatusVersionA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdStatusVersionA.Size = New System.Drawing.Size(217, 20)
        Me.cmdStatusVersionA.TabIndex = 125
        Me.cmdStatusVersionA.Text = "Board Status and Version of Firmware"
        Me.cmdStatusVersionA.UseVisualStyleBackColor = False
        '
        'cmbQPortA
        '
        Me.cmbQPortA.BackColor = System.Drawing.SystemColors.Window
        Me.cmbQPortA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbQPortA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbQPortA.Location = New System.Drawing.Point(400, 289)
        Me.cmbQPortA.Name = "cmbQPortA"
        Me.cmbQPortA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbQPortA.Size = New System.Drawing.Size(41, 20)
        Me.cmbQPortA.TabIndex = 123
        Me.cmbQPortA.Text = "00"
        '
        'cmdQinputA
        '
        Me.cmdQinputA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdQinputA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdQinputA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdQinputA.Location = New System.Drawing.Point(248, 289)
        Me.cmdQinputA.Name = "cmdQinputA"
        Me.cmdQinputA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdQinputA.Size = New System.Drawing.Size(137, 20)
        Me.cmdQinputA.TabIndex = 122
        Me.cmdQinputA.Text = "Read Output Recorded"
        Me.cmdQinputA.UseVisualStyleBackColor = False
        '
        'cmdFBinputA
        '
        Me.cmdFBinputA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFBinputA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFBinputA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFBinputA.Location = New System.Drawing.Point(16, 366)
        Me.cmdFBinputA.Name = "cmdFBinputA"
        Me.cmdFBinputA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFBinputA.Size = New System.Drawing.Size(65, 20)
        Me.cmdFBinputA.TabIndex = 120
        Me.cmdFBinputA.Text = "Block INP"
        Me.cmdFBinputA.UseVisualStyleBackColor = False
        '
        'cmdIinputA
        '
        Me.cmdIinputA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdIinputA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdIinputA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdIinputA.Location = New System.Drawing.Point(248, 260)
        Me.cmdIinputA.Name = "cmdIinputA"
        Me.cmdIinputA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdIinputA.Size = New System.Drawing.Size(137, 20)
        Me.cmdIinputA.TabIndex = 119
        Me.cmdIinputA.Text = "Read Input Port"
        Me.cmdIinputA.UseVisualStyleBackColor = False
        '
        'cmdBitOffA
        '
        Me.cmdBitOffA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBitOffA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBitOffA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBitOffA.Location = New System.Drawing.Point(16, 305)
        Me.cmdBitOffA.Name = "cmdBitOffA"
        Me.cmdBitOffA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBitOffA.Size = New System.Drawing.Size(73, 20)
        Me.cmdBitOffA.TabIndex = 118
        Me.cmdBitOffA.Text = "Bit OFF"
        Me.cmdBitOffA.UseVisualStyleBackColor = False
        '
        'cmdBitOnA
        '
        Me.cmdBitOnA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBitOnA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBitOnA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBitOnA.Location = New System.Drawing.Point(16, 281)
        Me.cmdBitOnA.Name = "cmdBitOnA"
        Me.cmdBitOnA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBitOnA.Size = New System.Drawing.Size(73, 20)
        Me.cmdBitOnA.TabIndex = 117
        Me.cmdBitOnA.Text = "Bit ON"
        Me.cmdBitOnA.UseVisualStyleBackColor = False
        '
        'cmdByteOutA
        '
        Me.cmdByteOutA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdByteOutA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdByteOutA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdByteOutA.Location = New System.Drawing.Point(16, 257)
        Me.cmdByteOutA.Name = "cmdByteOutA"
        Me.cmdByteOutA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdByteOutA.Size = New System.Drawing.Size(73, 20)
        Me.cmdByteOutA.TabIndex = 116
        Me.cmdByteOutA.Text = "Byte OUT"
        Me.cmdByteOutA.UseVisualStyleBackColor = False
        '
        'cmbFBportA
        '
        Me.cmbFBportA.BackColor = System.Drawing.SystemColors.Window
        Me.cmbFBportA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbFBportA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbFBportA.Location = New System.Drawing.Point(96, 366)
        Me.cmbFBportA.Name = "cmbFBportA"
        Me.cmbFBportA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbFBportA.Size = New System.Drawing.Size(41, 20)
        Me.cmbFBportA.TabIndex = 110
        Me.cmbFBportA.Text = "00"
        '
        'cmbInPortA
        '
        Me.cmbInPortA.BackColor = System.Drawing.SystemColors.Window
        Me.cmbInPortA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbInPortA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbInPortA.Location = New System.Drawing.Point(400, 257)
        Me.cmbInPortA.Name = "cmbInPortA"
        Me.cmbInPortA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbInPortA.Size = New System.Drawing.Size(41, 20)
        Me.cmbInPortA.TabIndex = 106
        Me.cmbInPortA.Text = "00"
        '
        'cmbBtOffPTA
        '
        Me.cmbBtOffPTA.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBtOffPTA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBtOffPTA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBtOffPTA.Location = New System.Drawing.Point(96, 305)
        Me.cmbBtOffPTA.Name = "cmbBtOffPTA"
        Me.cmbBtOffPTA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBtOffPTA.Size = New System.Drawing.Size(41, 20)
        Me.cmbBtOffPTA.TabIndex = 102
        Me.cmbBtOffPTA.Text = "00"
        '
        'cmbBtOnPTA
        '
        Me.cmbBtOnPTA.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBtOnPTA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBtOnPTA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBtOnPTA.Location = New System.Drawing.Point(96, 281)
        Me.cmbBtOnPTA.Name = "cmbBtOnPTA"
        Me.cmbBtOnPTA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBtOnPTA.Size = New System.Drawing.Size(41, 20)
        Me.cmbBtOnPTA.TabIndex = 101
        Me.cmbBtOnPTA.Text = "00"
        '
        'cmbByteDTA
        '
        Me.cmbByteDTA.BackColor = System.Drawing.SystemColors.Window
        Me.cmbByteDTA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbByteDTA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbByteDTA.Location = New System.Drawing.Point(144, 257)
        Me.cmbByteDTA.Name = "cmbByteDTA"
        Me.cmbByteDTA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbByteDTA.Size = New System.Drawing.Size(41, 20)
        Me.cmbByteDTA.TabIndex = 100
        Me.cmbByteDTA.Text = "00"
        '
        'cmbBtOffBTA
        '
        Me.cmbBtOffBTA.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBtOffBTA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBtOffBTA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBtOffBTA.Location = New System.Drawing.Point(184, 305)
        Me.cmbBtOffBTA.Name = "cmbBtOffBTA"
        Me.cmbBtOffBTA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBtOffBTA.Size = New System.Drawing.Size(41, 20)
        Me.cmbBtOffBTA.TabIndex = 99
        Me.cmbBtOffBTA.Text = "0"
        '
        'cmbBtOnBTA
        '
        Me.cmbBtOnBTA.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBtOnBTA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBtOnBTA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBtOnBTA.Location = New System.Drawing.Point(184, 281)
        Me.cmbBtOnBTA.Name = "cmbBtOnBTA"
        Me.cmbBtOnBTA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBtOnBTA.Size = New System.Drawing.Size(41, 20)
        Me.cmbBtOnBTA.TabIndex = 98
        Me.cmbBtOnBTA.Text = "0"
        '
        'cmbBytePTA
        '
        Me.cmbBytePTA.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBytePTA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBytePTA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBytePTA.Location = New System.Drawing.Point(96, 257)
        Me.cmbBytePTA.Name = "cmbBytePTA"
        Me.cmbBytePTA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBytePTA.Size = New System.Drawing.Size(41, 20)
        Me.cmbBytePTA.TabIndex = 97
        Me.cmbBytePTA.Text = "00"
        '
        'Label4A
        '
        Me.Label4A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4A.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4A.Location = New System.Drawing.Point(32, 346)
        Me.Label4A.Name = "Label4A"
        Me.Label4A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4A.Size = New System.Drawing.Size(33, 17)
        Me.Label4A.TabIndex = 133
        Me.Label4A.Text = "INFO"
        '
        '_lblION_5A
        '
        Me._lblION_5A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblION_5A.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblION_5A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblION_5A.ForeColor = System.Drawing.Color.Blue
        Me._lblION_5A.Location = New System.Drawing.Point(304, 236)
        Me._lblION_5A.Name = "_lblION_5A"
        Me._lblION_5A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblION_5A.Size = New System.Drawing.Size(25, 17)
        Me._lblION_5A.TabIndex = 132
        Me._lblION_5A.Text = "I N"
        '
        '_lblION_4A
        '
        Me._lblION_4A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblION_4A.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblION_4A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblION_4A.ForeColor = System.Drawing.Color.Red
        Me._lblION_4A.Location = New System.Drawing.Point(40, 236)
        Me._lblION_4A.Name = "_lblION_4A"
        Me._lblION_4A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblION_4A.Size = New System.Drawing.Size(41, 17)
        Me._lblION_4A.TabIndex = 131
        Me._lblION_4A.Text = "OUT"
        '
        '_Line2_3A
        '
        Me._Line2_3A.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Line2_3A.Location = New System.Drawing.Point(24, 337)
        Me._Line2_3A.Name = "_Line2_3A"
        Me._Line2_3A.Size = New System.Drawing.Size(192, 1)
        Me._Line2_3A.TabIndex = 134
        '
        '_Line2_2A
        '
        Me._Line2_2A.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Line2_2A.Location = New System.Drawing.Point(264, 322)
        Me._Line2_2A.Name = "_Line2_2A"
        Me._Line2_2A.Size = New System.Drawing.Size(216, 1)
        Me._Line2_2A.TabIndex = 135
        '
        'Label3A
        '
        Me.Label3A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3A.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3A.Location = New System.Drawing.Point(24, 212)
        Me.Label3A.Name = "Label3A"
        Me.Label3A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3A.Size = New System.Drawing.Size(481, 25)
        Me.Label3A.TabIndex = 130
        Me.Label3A.Text = "Samples of Port operation and Get data (All HEX expression)"
        '
        'lblVersionA
        '
        Me.lblVersionA.BackColor = System.Drawing.Color.White
        Me.lblVersionA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVersionA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVersionA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVersionA.Location = New System.Drawing.Point(376, 396)
        Me.lblVersionA.Name = "lblVersionA"
        Me.lblVersionA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVersionA.Size = New System.Drawing.Size(121, 20)
        Me.lblVersionA.TabIndex = 127
        Me.lblVersionA.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12A
        '
        Me.Label12A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12A.Location = New System.Drawing.Point(328, 401)
        Me.Label12A.Name = "Label12A"
        Me.Label12A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12A.Size = New System.Drawing.Size(49, 17)
        Me.Label12A.TabIndex = 129
        Me.Label12A.Text = "Version"
        '
        'Label8A
        '
        Me.Label8A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8A.Location = New System.Drawing.Point(240, 401)
        Me.Label8A.Name = "Label8A"
        Me.Label8A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8A.Size = New System.Drawing.Size(41, 17)
        Me.Label8A.TabIndex = 128
        Me.Label8A.Text = "Status"
        '
        'lblStatusA
        '
        Me.lblStatusA.BackColor = System.Drawing.Color.White
        Me.lblStatusA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStatusA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatusA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatusA.Location = New System.Drawing.Point(280, 396)
        Me.lblStatusA.Name = "lblStatusA"
        Me.lblStatusA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatusA.Size = New System.Drawing.Size(33, 20)
        Me.lblStatusA.TabIndex = 126
        Me.lblStatusA.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblQDataA
        '
        Me.lblQDataA.BackColor = System.Drawing.Color.White
        Me.lblQDataA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblQDataA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblQDataA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblQDataA.Location = New System.Drawing.Point(456, 289)
        Me.lblQDataA.Name = "lblQDataA"
        Me.lblQDataA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblQDataA.Size = New System.Drawing.Size(33, 20)
        Me.lblQDataA.TabIndex = 124
        Me.lblQDataA.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1A
        '
        Me.Label1A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1A.Location = New System.Drawing.Point(88, 345)
        Me.Label1A.Name = "Label1A"
        Me.Label1A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1A.Size = New System.Drawing.Size(81, 17)
        Me.Label1A.TabIndex = 121
        Me.Label1A.Text = "Board Group"
        '
        'Line1A
        '
        Me.Line1A.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line1A.Location = New System.Drawing.Point(236, 252)
        Me.Line1A.Name = "Line1A"
        Me.Line1A.Size = New System.Drawing.Size(1, 80)
        Me.Line1A.TabIndex = 136
        '
        'Label14A
        '
        Me.Label14A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14A.Location = New System.Drawing.Point(256, 329)
        Me.Label14A.Name = "Label14A"
        Me.Label14A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14A.Size = New System.Drawing.Size(249, 17)
        Me.Label14A.TabIndex = 115
        Me.Label14A.Text = "Address : 0  -> 7 (Out,In:Both 8 x 2 chara )"
        '
        'lblFBinpDTA
        '
        Me.lblFBinpDTA.BackColor = System.Drawing.Color.White
        Me.lblFBinpDTA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFBinpDTA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFBinpDTA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFBinpDTA.Location = New System.Drawing.Point(336, 366)
        Me.lblFBinpDTA.Name = "lblFBinpDTA"
        Me.lblFBinpDTA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFBinpDTA.Size = New System.Drawing.Size(137, 20)
        Me.lblFBinpDTA.TabIndex = 114
        Me.lblFBinpDTA.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9A
        '
        Me.Label9A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9A.Location = New System.Drawing.Point(376, 345)
        Me.Label9A.Name = "Label9A"
        Me.Label9A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9A.Size = New System.Drawing.Size(97, 17)
        Me.Label9A.TabIndex = 113
        Me.Label9A.Text = "Input Data"
        '
        'lblFBoutDTA
        '
        Me.lblFBoutDTA.BackColor = System.Drawing.Color.White
        Me.lblFBoutDTA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFBoutDTA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFBoutDTA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFBoutDTA.Location = New System.Drawing.Point(168, 366)
        Me.lblFBoutDTA.Name = "lblFBoutDTA"
        Me.lblFBoutDTA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFBoutDTA.Size = New System.Drawing.Size(137, 20)
        Me.lblFBoutDTA.TabIndex = 112
        Me.lblFBoutDTA.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13A
        '
        Me.Label13A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13A.Location = New System.Drawing.Point(184, 345)
        Me.Label13A.Name = "Label13A"
        Me.Label13A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13A.Size = New System.Drawing.Size(113, 17)
        Me.Label13A.TabIndex = 111
        Me.Label13A.Text = "Out Data (Recorded)"
        '
        'Label11A
        '
        Me.Label11A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11A.Location = New System.Drawing.Point(456, 236)
        Me.Label11A.Name = "Label11A"
        Me.Label11A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11A.Size = New System.Drawing.Size(41, 17)
        Me.Label11A.TabIndex = 109
        Me.Label11A.Text = "DATA"
        '
        'Label10A
        '
        Me.Label10A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10A.Location = New System.Drawing.Point(400, 236)
        Me.Label10A.Name = "Label10A"
        Me.Label10A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10A.Size = New System.Drawing.Size(41, 17)
        Me.Label10A.TabIndex = 108
        Me.Label10A.Text = "PORT"
        '
        'lblInpDataA
        '
        Me.lblInpDataA.BackColor = System.Drawing.Color.White
        Me.lblInpDataA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblInpDataA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInpDataA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInpDataA.Location = New System.Drawing.Point(456, 257)
        Me.lblInpDataA.Name = "lblInpDataA"
        Me.lblInpDataA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInpDataA.Size = New System.Drawing.Size(33, 20)
        Me.lblInpDataA.TabIndex = 107
        Me.lblInpDataA.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7A
        '
        Me.Label7A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7A.Location = New System.Drawing.Point(192, 236)
        Me.Label7A.Name = "Label7A"
        Me.Label7A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7A.Size = New System.Drawing.Size(33, 17)
        Me.Label7A.TabIndex = 105
        Me.Label7A.Text = "BIT"
        '
        'Label6A
        '
        Me.Label6A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6A.Location = New System.Drawing.Point(144, 236)
        Me.Label6A.Name = "Label6A"
        Me.Label6A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6A.Size = New System.Drawing.Size(41, 17)
        Me.Label6A.TabIndex = 104
        Me.Label6A.Text = "BYTE"
        '
        'Label5A
        '
        Me.Label5A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5A.Location = New System.Drawing.Point(96, 236)
        Me.Label5A.Name = "Label5A"
        Me.Label5A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5A.Size = New System.Drawing.Size(42, 17)
        Me.Label5A.TabIndex = 103
        Me.Label5A.Text = "PORT"
        '
        'frmUsbIO3AMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(514, 429)
        Me.Controls.Add(Me.cmdStatusVersionA)
        Me.Controls.Add(Me.cmbQPortA)
        Me.Controls.Add(Me.cmdQinputA)
        Me.Controls.Add(Me.cmdFBinputA)
        Me.Controls.Add(Me.cmdIinputA)
        Me.Controls.Add(Me.cmdBitOffA)
        Me.Controls.Add(Me.cmdBitOnA)
        Me.Controls.Add(Me.cmdByteOutA)
        Me.Controls.Add(Me.cmbFBportA)
        Me.Controls.Add(Me.cmbInPortA)
        Me.Controls.Add(Me.cmbBtOffPTA)
        Me.Controls.Add(Me.cmbBtOnPTA)
        Me.Controls.Add(Me.cmbByteDTA)
        Me.Controls.Add(Me.cmbBtOffBTA)
        Me.Controls.Add(Me.cmbBtOnBTA)
        Me.Controls.Add(Me.cmbBytePTA)
        Me.Controls.Add(Me.Label4A)
        Me.Controls.Add(Me._lblION_5A)
        Me.Controls.Add(Me._lblION_4A)
        Me.Controls.Add(Me._Line2_3A)
        Me.Controls.Add(Me._Line2_2A)
        Me.Controls.Add(Me.Label3A)
        Me.Controls.Add(Me.lblVersionA)
        Me.Controls.Add(Me.Label12A)
        Me.Controls.Add(Me.Label8A)
        Me.Controls.Add(Me.lblStatusA)
        Me.Controls.Add(Me.lblQDataA)
        Me.Controls.Add(Me.Label1A)
        Me.Controls.Add(Me.Line1A)
        Me.Controls.Add(Me.Label14A)
        Me.Controls.Add(Me.lblFBinpDTA)
        Me.Controls.Add(Me.Label9A)
        Me.Controls.Add(Me.lblFBoutDTA)
        Me.Controls.Add(Me.Label13A)
        Me.Controls.Add(Me.Label11A)
        Me.Controls.Add(Me.Label10A)
        Me.Controls.Add(Me.lblInpDataA)
        Me.Controls.Add(Me.Label7A)
        Me.Controls.Add(Me.Label6A)
        Me.Controls.Add(Me.Label5A)
        Me.Controls.Add(Me._lblOutA_0)
        Me.Controls.Add(Me._lblOutA_4)
        Me.Controls.Add(Me._lblION_1A)
        Me.Controls.Add(Me._LblOMsk_1A)
        Me.Controls.Add(Me.lblConfA)
        Me.Controls.Add(Me._lblInpA_7)
        Me.Controls.Add(Me._lblInpA_6)
        Me.Controls.Add(Me._lblInpA_5)
        Me.Controls.Add(Me._lblInpA_4)
        Me.Controls.Add(Me._lblInpA_3)
        Me.Controls.Add(Me._lblInpA_2)
        Me.Controls.Add(Me._lblInpA_1)
        Me.Controls.Add(Me._lblInpA_0)
        Me.Controls.Add(Me._lblOutA_7)
        Me.Controls.Add(Me._lblOutA_6)
        Me.Controls.Add(Me._lblOutA_5)
        Me.Controls.Add(Me._lblOutA_3)
        Me.Controls.Add(Me._lblOutA_2)
        Me.Controls.Add(Me._lblOutA_1)
        Me.Controls.Add(Me._optPortA_3)
        Me.Controls.Add(Me._optPortA_2)
        Me.Controls.Add(Me._optPortA_1)
        Me.Controls.Add(Me._optPortA_0)
        Me.Controls.Add(Me.cmdOutClrA)
        Me.Controls.Add(Me.cmdCloseA)
        Me.Controls.Add(Me.cmdOpenA)
        Me.Controls.Add(Me._Line2_1A)
        Me.Controls.Add(Me.Label51A)
        Me.Controls.Add(Me.Label50A)
        Me.Controls.Add(Me.Label29A)
        Me.Controls.Add(Me._lblPt_6A)
        Me.Controls.Add(Me._lblPt_5A)
        Me.Controls.Add(Me._lblPt_4A)
        Me.Controls.Add(Me._Line2_0A)
        Me.Controls.Add(Me.Label2A)
        Me.Controls.Add(Me.lblSelA)
        Me.Controls.Add(Me._lblION_3A)
        Me.Controls.Add(Me._lblION_2A)
        Me.Controls.Add(Me._lblION_0A)
        Me.Controls.Add(Me._lblOrder_15A)
        Me.Controls.Add(Me._lblOrder_14A)
        Me.Controls.Add(Me._lblOrder_13A)
        Me.Controls.Add(Me._lblOrder_12A)
        Me.Controls.Add(Me._lblOrder_11A)
        Me.Controls.Add(Me._lblOrder_10A)
        Me.Controls.Add(Me._lblOrder_9A)
        Me.Controls.Add(Me._lblOrder_8A)
        Me.Controls.Add(Me._lblOrder_7A)
        Me.Controls.Add(Me._lblOrder_6A)
        Me.Controls.Add(Me._lblOrder_5A)
        Me.Controls.Add(Me._lblOrder_4A)
        Me.Controls.Add(Me._lblPt_3A)
        Me.Controls.Add(Me._LblOMsk_3A)
        Me.Controls.Add(Me._LblOMsk_2A)
        Me.Controls.Add(Me._LblOMsk_0A)
        Me.Controls.Add(Me._lblOrder_3A)
        Me.Controls.Add(Me._lblOrder_2A)
        Me.Controls.Add(Me._lblOrder_1A)
        Me.Controls.Add(Me._lblOrder_0A)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(11, 30)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUsbIO3AMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = " Monitor for USB-IO3 -A(WinUSB)"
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
    Friend WithEvents TimIOMA As System.Windows.Forms.Timer
    Public WithEvents cmdStatusVersionA As System.Windows.Forms.Button
    Public WithEvents cmbQPortA As System.Windows.Forms.ComboBox
    Public WithEvents cmdQinputA As System.Windows.Forms.Button
    Public WithEvents cmdFBinputA As System.Windows.Forms.Button
    Public WithEvents cmdIinputA As System.Windows.Forms.Button
    Public WithEvents cmdBitOffA As System.Windows.Forms.Button
    Public WithEvents cmdBitOnA As System.Windows.Forms.Button
    Public WithEvents cmdByteOutA As System.Windows.Forms.Button
    Public WithEvents cmbFBportA As System.Windows.Forms.ComboBox
    Public WithEvents cmbInPortA As System.Windows.Forms.ComboBox
    Public WithEvents cmbBtOffPTA As System.Windows.Forms.ComboBox
    Public WithEvents cmbBtOnPTA As System.Windows.Forms.ComboBox
    Public WithEvents cmbByteDTA As System.Windows.Forms.ComboBox
    Public WithEvents cmbBtOffBTA As System.Windows.Forms.ComboBox
    Public WithEvents cmbBtOnBTA As System.Windows.Forms.ComboBox
    Public WithEvents cmbBytePTA As System.Windows.Forms.ComboBox
    Public WithEvents Label4A As System.Windows.Forms.Label
    Public WithEvents _lblION_5A As System.Windows.Forms.Label
    Public WithEvents _lblION_4A As System.Windows.Forms.Label
    Public WithEvents _Line2_3A As System.Windows.Forms.Label
    Public WithEvents _Line2_2A As System.Windows.Forms.Label
    Public WithEvents Label3A As System.Windows.Forms.Label
    Public WithEvents lblVersionA As System.Windows.Forms.Label
    Public WithEvents Label12A As System.Windows.Forms.Label
    Public WithEvents Label8A As System.Windows.Forms.Label
    Public WithEvents lblStatusA As System.Windows.Forms.Label
    Public WithEvents lblQDataA As System.Windows.Forms.Label
    Public WithEvents Label1A As System.Windows.Forms.Label
    Public WithEvents Line1A As System.Windows.Forms.Label
    Public WithEvents Label14A As System.Windows.Forms.Label
    Public WithEvents lblFBinpDTA As System.Windows.Forms.Label
    Public WithEvents Label9A As System.Windows.Forms.Label
    Public WithEvents lblFBoutDTA As System.Windows.Forms.Label
    Public WithEvents Label13A As System.Windows.Forms.Label
    Public WithEvents Label11A As System.Windows.Forms.Label
    Public WithEvents Label10A As System.Windows.Forms.Label
    Public WithEvents lblInpDataA As System.Windows.Forms.Label
    Public WithEvents Label7A As System.Windows.Forms.Label
    Public WithEvents Label6A As System.Windows.Forms.Label
    Public WithEvents Label5A As System.Windows.Forms.Label
#End Region 
End Class
