Partial Class frmUsbIO3Main
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更可能です。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUsbIO3Main))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me._optPortA_0 = New System.Windows.Forms.RadioButton
        Me._optPortA_1 = New System.Windows.Forms.RadioButton
        Me._optPortA_2 = New System.Windows.Forms.RadioButton
        Me._optPortA_3 = New System.Windows.Forms.RadioButton
        Me.TimIOMA = New System.Windows.Forms.Timer(components)
        Me.cmdOpenA = New System.Windows.Forms.Button
        Me.cmdCloseA = New System.Windows.Forms.Button
        Me.cmbBytePTA = New System.Windows.Forms.ComboBox
        Me.cmbBtOnBTA = New System.Windows.Forms.ComboBox
        Me.cmbBtOffBTA = New System.Windows.Forms.ComboBox
        Me.cmbByteDTA = New System.Windows.Forms.ComboBox
        Me.cmbBtOnPTA = New System.Windows.Forms.ComboBox
        Me.cmbBtOffPTA = New System.Windows.Forms.ComboBox
        Me.cmbInPortA = New System.Windows.Forms.ComboBox
        Me.cmdByteOutA = New System.Windows.Forms.Button
        Me.cmdBitOnA = New System.Windows.Forms.Button
        Me.cmdBitOffA = New System.Windows.Forms.Button
        Me.cmdIinputA = New System.Windows.Forms.Button
        Me.cmdQinputA = New System.Windows.Forms.Button
        Me.cmbQPortA = New System.Windows.Forms.ComboBox
        Me.cmbQPort = New System.Windows.Forms.ComboBox
        Me.cmdQinput = New System.Windows.Forms.Button
        Me.cmdIinput = New System.Windows.Forms.Button
        Me.cmdBitOff = New System.Windows.Forms.Button
        Me.cmdBitOn = New System.Windows.Forms.Button
        Me.cmdByteOut = New System.Windows.Forms.Button
        Me.cmbInPort = New System.Windows.Forms.ComboBox
        Me.cmbBtOffPT = New System.Windows.Forms.ComboBox
        Me.cmbBtOnPT = New System.Windows.Forms.ComboBox
        Me.cmbByteDT = New System.Windows.Forms.ComboBox
        Me.cmbBtOffBT = New System.Windows.Forms.ComboBox
        Me.cmbBtOnBT = New System.Windows.Forms.ComboBox
        Me.cmbBytePT = New System.Windows.Forms.ComboBox
        Me.cmdClose = New System.Windows.Forms.Button
        Me.cmdOpen = New System.Windows.Forms.Button
        Me.TimIOM = New System.Windows.Forms.Timer(components)
        Me.Frame1 = New System.Windows.Forms.Panel
        Me._optPort_0 = New System.Windows.Forms.RadioButton
        Me._optPort_1 = New System.Windows.Forms.RadioButton
        Me._optPort_2 = New System.Windows.Forms.RadioButton
        Me._optPort_3 = New System.Windows.Forms.RadioButton
        Me._lblPt_3 = New System.Windows.Forms.Label
        Me._lblPt_4 = New System.Windows.Forms.Label
        Me._lblPt_5 = New System.Windows.Forms.Label
        Me._lblPt_6 = New System.Windows.Forms.Label
        Me._lblPtA_3 = New System.Windows.Forms.Label
        Me.lblSelA = New System.Windows.Forms.Label
        Me._lblPtA_4 = New System.Windows.Forms.Label
        Me._lblPtA_5 = New System.Windows.Forms.Label
        Me._lblPtA_6 = New System.Windows.Forms.Label
        Me.Label50A = New System.Windows.Forms.Label
        Me.lblConfA = New System.Windows.Forms.Label
        Me.Label2A = New System.Windows.Forms.Label
        Me.Label29A = New System.Windows.Forms.Label
        Me.Label5A = New System.Windows.Forms.Label
        Me.Label6A = New System.Windows.Forms.Label
        Me.Label7A = New System.Windows.Forms.Label
        Me.lblInpDataA = New System.Windows.Forms.Label
        Me.Label10A = New System.Windows.Forms.Label
        Me.Label11A = New System.Windows.Forms.Label
        Me.lblQDataA = New System.Windows.Forms.Label
        Me._lblIONA_4 = New System.Windows.Forms.Label
        Me._lblIONA_5 = New System.Windows.Forms.Label
        Me._lblIONA_3 = New System.Windows.Forms.Label
        Me._lblIONA_2 = New System.Windows.Forms.Label
        Me._lblIONA_1 = New System.Windows.Forms.Label
        Me._LblOMskA_1 = New System.Windows.Forms.Label
        Me._lblIONA_0 = New System.Windows.Forms.Label
        Me._lblOutA_0 = New System.Windows.Forms.Label
        Me._lblOrderA_0 = New System.Windows.Forms.Label
        Me._lblOutA_1 = New System.Windows.Forms.Label
        Me._lblOutA_2 = New System.Windows.Forms.Label
        Me._lblOutA_3 = New System.Windows.Forms.Label
        Me._lblOutA_4 = New System.Windows.Forms.Label
        Me._lblOutA_5 = New System.Windows.Forms.Label
        Me._lblOutA_6 = New System.Windows.Forms.Label
        Me._lblOutA_7 = New System.Windows.Forms.Label
        Me._lblOrderA_1 = New System.Windows.Forms.Label
        Me._lblOrderA_2 = New System.Windows.Forms.Label
        Me._lblOrderA_3 = New System.Windows.Forms.Label
        Me._LblOMskA_0 = New System.Windows.Forms.Label
        Me._lblInpA_0 = New System.Windows.Forms.Label
        Me._lblInpA_1 = New System.Windows.Forms.Label
        Me._lblInpA_2 = New System.Windows.Forms.Label
        Me._lblInpA_3 = New System.Windows.Forms.Label
        Me._lblInpA_4 = New System.Windows.Forms.Label
        Me._lblInpA_5 = New System.Windows.Forms.Label
        Me._lblInpA_6 = New System.Windows.Forms.Label
        Me._lblInpA_7 = New System.Windows.Forms.Label
        Me._LblOMskA_2 = New System.Windows.Forms.Label
        Me._LblOMskA_3 = New System.Windows.Forms.Label
        Me._lblOrderA_4 = New System.Windows.Forms.Label
        Me._lblOrderA_5 = New System.Windows.Forms.Label
        Me._lblOrderA_6 = New System.Windows.Forms.Label
        Me._lblOrderA_7 = New System.Windows.Forms.Label
        Me._lblOrderA_8 = New System.Windows.Forms.Label
        Me._lblOrderA_9 = New System.Windows.Forms.Label
        Me._lblOrderA_10 = New System.Windows.Forms.Label
        Me._lblOrderA_11 = New System.Windows.Forms.Label
        Me._lblOrderA_12 = New System.Windows.Forms.Label
        Me._lblOrderA_13 = New System.Windows.Forms.Label
        Me._lblOrderA_14 = New System.Windows.Forms.Label
        Me._lblOrderA_15 = New System.Windows.Forms.Label
        Me._lblION_5 = New System.Windows.Forms.Label
        Me._lblION_4 = New System.Windows.Forms.Label
        Me.lblQData = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblInpData = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.LblOMsk = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.LblOMskA = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.lblION = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.lblIONA = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.lblInp = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.lblInpA = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.lblOrder = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.lblOrderA = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.lblOut = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.lblOutA = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.lblPt = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.lblPtA = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.optPort = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
        Me.optPortA = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
        Me._Line2_0A = New System.Windows.Forms.Label
        Me._Line2_1A = New System.Windows.Forms.Label
        Me.Line1A = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Frame1.SuspendLayout()
        CType(Me.LblOMsk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblOMskA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblION, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIONA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblInp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblInpA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOrderA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOutA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPtA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optPort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optPortA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_optPortA_0
        '
        Me._optPortA_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._optPortA_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optPortA_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPortA.SetIndex(Me._optPortA_0, CType(0, Short))
        Me._optPortA_0.Location = New System.Drawing.Point(136, 272)
        Me._optPortA_0.Name = "_optPortA_0"
        Me._optPortA_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optPortA_0.Size = New System.Drawing.Size(17, 17)
        Me._optPortA_0.TabIndex = 140
        Me._optPortA_0.TabStop = True
        Me._optPortA_0.Text = "Option1"
        Me._optPortA_0.UseVisualStyleBackColor = False
        '
        '_optPortA_1
        '
        Me._optPortA_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._optPortA_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optPortA_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPortA.SetIndex(Me._optPortA_1, CType(1, Short))
        Me._optPortA_1.Location = New System.Drawing.Point(168, 272)
        Me._optPortA_1.Name = "_optPortA_1"
        Me._optPortA_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optPortA_1.Size = New System.Drawing.Size(17, 17)
        Me._optPortA_1.TabIndex = 139
        Me._optPortA_1.TabStop = True
        Me._optPortA_1.Text = "Option1"
        Me._optPortA_1.UseVisualStyleBackColor = False
        '
        '_optPortA_2
        '
        Me._optPortA_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._optPortA_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optPortA_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPortA.SetIndex(Me._optPortA_2, CType(2, Short))
        Me._optPortA_2.Location = New System.Drawing.Point(200, 272)
        Me._optPortA_2.Name = "_optPortA_2"
        Me._optPortA_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optPortA_2.Size = New System.Drawing.Size(17, 17)
        Me._optPortA_2.TabIndex = 138
        Me._optPortA_2.TabStop = True
        Me._optPortA_2.Text = "Option1"
        Me._optPortA_2.UseVisualStyleBackColor = False
        '
        '_optPortA_3
        '
        Me._optPortA_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._optPortA_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optPortA_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPortA.SetIndex(Me._optPortA_3, CType(3, Short))
        Me._optPortA_3.Location = New System.Drawing.Point(232, 272)
        Me._optPortA_3.Name = "_optPortA_3"
        Me._optPortA_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optPortA_3.Size = New System.Drawing.Size(17, 17)
        Me._optPortA_3.TabIndex = 137
        Me._optPortA_3.TabStop = True
        Me._optPortA_3.Text = "Option1"
        Me._optPortA_3.UseVisualStyleBackColor = False
        '
        'TimIOMA
        '
        Me.TimIOMA.Enabled = True
        '
        'cmdOpenA
        '
        Me.cmdOpenA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOpenA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOpenA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdOpenA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOpenA.Location = New System.Drawing.Point(400, 232)
        Me.cmdOpenA.Name = "cmdOpenA"
        Me.cmdOpenA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOpenA.Size = New System.Drawing.Size(65, 20)
        Me.cmdOpenA.TabIndex = 133
        Me.cmdOpenA.Text = "Open(&O)"
        Me.cmdOpenA.UseVisualStyleBackColor = False
        '
        'cmdCloseA
        '
        Me.cmdCloseA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCloseA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCloseA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdCloseA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCloseA.Location = New System.Drawing.Point(400, 264)
        Me.cmdCloseA.Name = "cmdCloseA"
        Me.cmdCloseA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCloseA.Size = New System.Drawing.Size(65, 20)
        Me.cmdCloseA.TabIndex = 132
        Me.cmdCloseA.Text = "Close(&C)"
        Me.cmdCloseA.UseVisualStyleBackColor = False
        '
        'cmbBytePTA
        '
        Me.cmbBytePTA.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBytePTA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBytePTA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbBytePTA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBytePTA.Location = New System.Drawing.Point(576, 248)
        Me.cmbBytePTA.Name = "cmbBytePTA"
        Me.cmbBytePTA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBytePTA.Size = New System.Drawing.Size(41, 20)
        Me.cmbBytePTA.TabIndex = 122
        Me.cmbBytePTA.Text = "00"
        '
        'cmbBtOnBTA
        '
        Me.cmbBtOnBTA.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBtOnBTA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBtOnBTA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbBtOnBTA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBtOnBTA.Location = New System.Drawing.Point(664, 272)
        Me.cmbBtOnBTA.Name = "cmbBtOnBTA"
        Me.cmbBtOnBTA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBtOnBTA.Size = New System.Drawing.Size(41, 20)
        Me.cmbBtOnBTA.TabIndex = 121
        Me.cmbBtOnBTA.Text = "0"
        '
        'cmbBtOffBTA
        '
        Me.cmbBtOffBTA.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBtOffBTA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBtOffBTA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbBtOffBTA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBtOffBTA.Location = New System.Drawing.Point(664, 296)
        Me.cmbBtOffBTA.Name = "cmbBtOffBTA"
        Me.cmbBtOffBTA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBtOffBTA.Size = New System.Drawing.Size(41, 20)
        Me.cmbBtOffBTA.TabIndex = 120
        Me.cmbBtOffBTA.Text = "0"
        '
        'cmbByteDTA
        '
        Me.cmbByteDTA.BackColor = System.Drawing.SystemColors.Window
        Me.cmbByteDTA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbByteDTA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbByteDTA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbByteDTA.Location = New System.Drawing.Point(624, 248)
        Me.cmbByteDTA.Name = "cmbByteDTA"
        Me.cmbByteDTA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbByteDTA.Size = New System.Drawing.Size(41, 20)
        Me.cmbByteDTA.TabIndex = 119
        Me.cmbByteDTA.Text = "00"
        '
        'cmbBtOnPTA
        '
        Me.cmbBtOnPTA.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBtOnPTA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBtOnPTA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbBtOnPTA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBtOnPTA.Location = New System.Drawing.Point(576, 272)
        Me.cmbBtOnPTA.Name = "cmbBtOnPTA"
        Me.cmbBtOnPTA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBtOnPTA.Size = New System.Drawing.Size(41, 20)
        Me.cmbBtOnPTA.TabIndex = 118
        Me.cmbBtOnPTA.Text = "00"
        '
        'cmbBtOffPTA
        '
        Me.cmbBtOffPTA.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBtOffPTA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBtOffPTA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbBtOffPTA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBtOffPTA.Location = New System.Drawing.Point(576, 296)
        Me.cmbBtOffPTA.Name = "cmbBtOffPTA"
        Me.cmbBtOffPTA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBtOffPTA.Size = New System.Drawing.Size(41, 20)
        Me.cmbBtOffPTA.TabIndex = 117
        Me.cmbBtOffPTA.Text = "00"
        '
        'cmbInPortA
        '
        Me.cmbInPortA.BackColor = System.Drawing.SystemColors.Window
        Me.cmbInPortA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbInPortA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbInPortA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbInPortA.Location = New System.Drawing.Point(608, 344)
        Me.cmbInPortA.Name = "cmbInPortA"
        Me.cmbInPortA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbInPortA.Size = New System.Drawing.Size(41, 20)
        Me.cmbInPortA.TabIndex = 116
        Me.cmbInPortA.Text = "00"
        '
        'cmdByteOutA
        '
        Me.cmdByteOutA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdByteOutA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdByteOutA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdByteOutA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdByteOutA.Location = New System.Drawing.Point(496, 248)
        Me.cmdByteOutA.Name = "cmdByteOutA"
        Me.cmdByteOutA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdByteOutA.Size = New System.Drawing.Size(73, 20)
        Me.cmdByteOutA.TabIndex = 115
        Me.cmdByteOutA.Text = "Byte OUT"
        Me.cmdByteOutA.UseVisualStyleBackColor = False
        '
        'cmdBitOnA
        '
        Me.cmdBitOnA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBitOnA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBitOnA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdBitOnA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBitOnA.Location = New System.Drawing.Point(496, 272)
        Me.cmdBitOnA.Name = "cmdBitOnA"
        Me.cmdBitOnA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBitOnA.Size = New System.Drawing.Size(73, 20)
        Me.cmdBitOnA.TabIndex = 114
        Me.cmdBitOnA.Text = "Bit ON"
        Me.cmdBitOnA.UseVisualStyleBackColor = False
        '
        'cmdBitOffA
        '
        Me.cmdBitOffA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBitOffA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBitOffA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdBitOffA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBitOffA.Location = New System.Drawing.Point(496, 296)
        Me.cmdBitOffA.Name = "cmdBitOffA"
        Me.cmdBitOffA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBitOffA.Size = New System.Drawing.Size(73, 20)
        Me.cmdBitOffA.TabIndex = 113
        Me.cmdBitOffA.Text = "Bit OFF"
        Me.cmdBitOffA.UseVisualStyleBackColor = False
        '
        'cmdIinputA
        '
        Me.cmdIinputA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdIinputA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdIinputA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdIinputA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdIinputA.Location = New System.Drawing.Point(488, 344)
        Me.cmdIinputA.Name = "cmdIinputA"
        Me.cmdIinputA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdIinputA.Size = New System.Drawing.Size(105, 20)
        Me.cmdIinputA.TabIndex = 112
        Me.cmdIinputA.Text = "Read Input Port"
        Me.cmdIinputA.UseVisualStyleBackColor = False
        '
        'cmdQinputA
        '
        Me.cmdQinputA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdQinputA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdQinputA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdQinputA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdQinputA.Location = New System.Drawing.Point(488, 368)
        Me.cmdQinputA.Name = "cmdQinputA"
        Me.cmdQinputA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdQinputA.Size = New System.Drawing.Size(105, 20)
        Me.cmdQinputA.TabIndex = 111
        Me.cmdQinputA.Text = "Read Output REC"
        Me.cmdQinputA.UseVisualStyleBackColor = False
        '
        'cmbQPortA
        '
        Me.cmbQPortA.BackColor = System.Drawing.SystemColors.Window
        Me.cmbQPortA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbQPortA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbQPortA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbQPortA.Location = New System.Drawing.Point(608, 368)
        Me.cmbQPortA.Name = "cmbQPortA"
        Me.cmbQPortA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbQPortA.Size = New System.Drawing.Size(41, 20)
        Me.cmbQPortA.TabIndex = 110
        Me.cmbQPortA.Text = "00"
        '
        'cmbQPort
        '
        Me.cmbQPort.BackColor = System.Drawing.SystemColors.Window
        Me.cmbQPort.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbQPort.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbQPort.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbQPort.Location = New System.Drawing.Point(608, 184)
        Me.cmbQPort.Name = "cmbQPort"
        Me.cmbQPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbQPort.Size = New System.Drawing.Size(41, 20)
        Me.cmbQPort.TabIndex = 65
        Me.cmbQPort.Text = "00"
        '
        'cmdQinput
        '
        Me.cmdQinput.BackColor = System.Drawing.SystemColors.Control
        Me.cmdQinput.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdQinput.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdQinput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdQinput.Location = New System.Drawing.Point(488, 184)
        Me.cmdQinput.Name = "cmdQinput"
        Me.cmdQinput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdQinput.Size = New System.Drawing.Size(105, 20)
        Me.cmdQinput.TabIndex = 64
        Me.cmdQinput.Text = "Read Output REC"
        Me.cmdQinput.UseVisualStyleBackColor = False
        '
        'cmdIinput
        '
        Me.cmdIinput.BackColor = System.Drawing.SystemColors.Control
        Me.cmdIinput.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdIinput.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdIinput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdIinput.Location = New System.Drawing.Point(488, 160)
        Me.cmdIinput.Name = "cmdIinput"
        Me.cmdIinput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdIinput.Size = New System.Drawing.Size(105, 20)
        Me.cmdIinput.TabIndex = 63
        Me.cmdIinput.Text = "Read Input Port"
        Me.cmdIinput.UseVisualStyleBackColor = False
        '
        'cmdBitOff
        '
        Me.cmdBitOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBitOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBitOff.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdBitOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBitOff.Location = New System.Drawing.Point(496, 109)
        Me.cmdBitOff.Name = "cmdBitOff"
        Me.cmdBitOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBitOff.Size = New System.Drawing.Size(73, 20)
        Me.cmdBitOff.TabIndex = 62
        Me.cmdBitOff.Text = "Bit OFF"
        Me.cmdBitOff.UseVisualStyleBackColor = False
        '
        'cmdBitOn
        '
        Me.cmdBitOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBitOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBitOn.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdBitOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBitOn.Location = New System.Drawing.Point(496, 85)
        Me.cmdBitOn.Name = "cmdBitOn"
        Me.cmdBitOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBitOn.Size = New System.Drawing.Size(73, 20)
        Me.cmdBitOn.TabIndex = 61
        Me.cmdBitOn.Text = "Bit ON"
        Me.cmdBitOn.UseVisualStyleBackColor = False
        '
        'cmdByteOut
        '
        Me.cmdByteOut.BackColor = System.Drawing.SystemColors.Control
        Me.cmdByteOut.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdByteOut.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdByteOut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdByteOut.Location = New System.Drawing.Point(496, 61)
        Me.cmdByteOut.Name = "cmdByteOut"
        Me.cmdByteOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdByteOut.Size = New System.Drawing.Size(73, 20)
        Me.cmdByteOut.TabIndex = 60
        Me.cmdByteOut.Text = "Byte OUT"
        Me.cmdByteOut.UseVisualStyleBackColor = False
        '
        'cmbInPort
        '
        Me.cmbInPort.BackColor = System.Drawing.SystemColors.Window
        Me.cmbInPort.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbInPort.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbInPort.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbInPort.Location = New System.Drawing.Point(608, 160)
        Me.cmbInPort.Name = "cmbInPort"
        Me.cmbInPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbInPort.Size = New System.Drawing.Size(41, 20)
        Me.cmbInPort.TabIndex = 56
        Me.cmbInPort.Text = "00"
        '
        'cmbBtOffPT
        '
        Me.cmbBtOffPT.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBtOffPT.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBtOffPT.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbBtOffPT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBtOffPT.Location = New System.Drawing.Point(576, 109)
        Me.cmbBtOffPT.Name = "cmbBtOffPT"
        Me.cmbBtOffPT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBtOffPT.Size = New System.Drawing.Size(41, 20)
        Me.cmbBtOffPT.TabIndex = 52
        Me.cmbBtOffPT.Text = "00"
        '
        'cmbBtOnPT
        '
        Me.cmbBtOnPT.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBtOnPT.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBtOnPT.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbBtOnPT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBtOnPT.Location = New System.Drawing.Point(576, 85)
        Me.cmbBtOnPT.Name = "cmbBtOnPT"
        Me.cmbBtOnPT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBtOnPT.Size = New System.Drawing.Size(41, 20)
        Me.cmbBtOnPT.TabIndex = 51
        Me.cmbBtOnPT.Text = "00"
        '
        'cmbByteDT
        '
        Me.cmbByteDT.BackColor = System.Drawing.SystemColors.Window
        Me.cmbByteDT.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbByteDT.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbByteDT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbByteDT.Location = New System.Drawing.Point(624, 61)
        Me.cmbByteDT.Name = "cmbByteDT"
        Me.cmbByteDT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbByteDT.Size = New System.Drawing.Size(41, 20)
        Me.cmbByteDT.TabIndex = 50
        Me.cmbByteDT.Text = "00"
        '
        'cmbBtOffBT
        '
        Me.cmbBtOffBT.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBtOffBT.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBtOffBT.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbBtOffBT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBtOffBT.Location = New System.Drawing.Point(664, 109)
        Me.cmbBtOffBT.Name = "cmbBtOffBT"
        Me.cmbBtOffBT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBtOffBT.Size = New System.Drawing.Size(41, 20)
        Me.cmbBtOffBT.TabIndex = 49
        Me.cmbBtOffBT.Text = "0"
        '
        'cmbBtOnBT
        '
        Me.cmbBtOnBT.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBtOnBT.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBtOnBT.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbBtOnBT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBtOnBT.Location = New System.Drawing.Point(664, 85)
        Me.cmbBtOnBT.Name = "cmbBtOnBT"
        Me.cmbBtOnBT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBtOnBT.Size = New System.Drawing.Size(41, 20)
        Me.cmbBtOnBT.TabIndex = 48
        Me.cmbBtOnBT.Text = "0"
        '
        'cmbBytePT
        '
        Me.cmbBytePT.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBytePT.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBytePT.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbBytePT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBytePT.Location = New System.Drawing.Point(576, 61)
        Me.cmbBytePT.Name = "cmbBytePT"
        Me.cmbBytePT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBytePT.Size = New System.Drawing.Size(41, 20)
        Me.cmbBytePT.TabIndex = 47
        Me.cmbBytePT.Text = "00"
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClose.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClose.Location = New System.Drawing.Point(400, 80)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClose.Size = New System.Drawing.Size(65, 20)
        Me.cmdClose.TabIndex = 22
        Me.cmdClose.Text = "Close(&C)"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'cmdOpen
        '
        Me.cmdOpen.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOpen.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOpen.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdOpen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOpen.Location = New System.Drawing.Point(400, 48)
        Me.cmdOpen.Name = "cmdOpen"
        Me.cmdOpen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOpen.Size = New System.Drawing.Size(65, 20)
        Me.cmdOpen.TabIndex = 0
        Me.cmdOpen.Text = "Open(&O)"
        Me.cmdOpen.UseVisualStyleBackColor = False
        '
        'TimIOM
        '
        Me.TimIOM.Enabled = True
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame1.Controls.Add(Me._optPort_0)
        Me.Frame1.Controls.Add(Me._optPort_1)
        Me.Frame1.Controls.Add(Me._optPort_2)
        Me.Frame1.Controls.Add(Me._optPort_3)
        Me.Frame1.Controls.Add(Me._lblPt_3)
        Me.Frame1.Controls.Add(Me._lblPt_4)
        Me.Frame1.Controls.Add(Me._lblPt_5)
        Me.Frame1.Controls.Add(Me._lblPt_6)
        Me.Frame1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(135, 72)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(129, 41)
        Me.Frame1.TabIndex = 147
        '
        '_optPort_0
        '
        Me._optPort_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._optPort_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optPort_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._optPort_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPort.SetIndex(Me._optPort_0, CType(0, Short))
        Me._optPort_0.Location = New System.Drawing.Point(4, 16)
        Me._optPort_0.Name = "_optPort_0"
        Me._optPort_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optPort_0.Size = New System.Drawing.Size(17, 17)
        Me._optPort_0.TabIndex = 151
        Me._optPort_0.TabStop = True
        Me._optPort_0.Text = "Option1"
        Me._optPort_0.UseVisualStyleBackColor = False
        '
        '_optPort_1
        '
        Me._optPort_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._optPort_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optPort_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._optPort_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPort.SetIndex(Me._optPort_1, CType(1, Short))
        Me._optPort_1.Location = New System.Drawing.Point(37, 16)
        Me._optPort_1.Name = "_optPort_1"
        Me._optPort_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optPort_1.Size = New System.Drawing.Size(17, 17)
        Me._optPort_1.TabIndex = 150
        Me._optPort_1.TabStop = True
        Me._optPort_1.Text = "Option1"
        Me._optPort_1.UseVisualStyleBackColor = False
        '
        '_optPort_2
        '
        Me._optPort_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._optPort_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optPort_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._optPort_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPort.SetIndex(Me._optPort_2, CType(2, Short))
        Me._optPort_2.Location = New System.Drawing.Point(68, 16)
        Me._optPort_2.Name = "_optPort_2"
        Me._optPort_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optPort_2.Size = New System.Drawing.Size(17, 17)
        Me._optPort_2.TabIndex = 149
        Me._optPort_2.TabStop = True
        Me._optPort_2.Text = "Option1"
        Me._optPort_2.UseVisualStyleBackColor = False
        '
        '_optPort_3
        '
        Me._optPort_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._optPort_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optPort_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._optPort_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPort.SetIndex(Me._optPort_3, CType(3, Short))
        Me._optPort_3.Location = New System.Drawing.Point(100, 16)
        Me._optPort_3.Name = "_optPort_3"
        Me._optPort_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optPort_3.Size = New System.Drawing.Size(17, 17)
        Me._optPort_3.TabIndex = 148
        Me._optPort_3.TabStop = True
        Me._optPort_3.Text = "Option1"
        Me._optPort_3.UseVisualStyleBackColor = False
        '
        '_lblPt_3
        '
        Me._lblPt_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblPt_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPt_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblPt_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPt.SetIndex(Me._lblPt_3, CType(3, Short))
        Me._lblPt_3.Location = New System.Drawing.Point(97, 0)
        Me._lblPt_3.Name = "_lblPt_3"
        Me._lblPt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPt_3.Size = New System.Drawing.Size(24, 17)
        Me._lblPt_3.TabIndex = 155
        Me._lblPt_3.Text = "30"
        '
        '_lblPt_4
        '
        Me._lblPt_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblPt_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPt_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblPt_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPt.SetIndex(Me._lblPt_4, CType(4, Short))
        Me._lblPt_4.Location = New System.Drawing.Point(65, 0)
        Me._lblPt_4.Name = "_lblPt_4"
        Me._lblPt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPt_4.Size = New System.Drawing.Size(24, 17)
        Me._lblPt_4.TabIndex = 154
        Me._lblPt_4.Text = "20"
        '
        '_lblPt_5
        '
        Me._lblPt_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblPt_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPt_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblPt_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPt.SetIndex(Me._lblPt_5, CType(5, Short))
        Me._lblPt_5.Location = New System.Drawing.Point(33, 0)
        Me._lblPt_5.Name = "_lblPt_5"
        Me._lblPt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPt_5.Size = New System.Drawing.Size(24, 17)
        Me._lblPt_5.TabIndex = 153
        Me._lblPt_5.Text = "10"
        '
        '_lblPt_6
        '
        Me._lblPt_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblPt_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPt_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblPt_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPt.SetIndex(Me._lblPt_6, CType(6, Short))
        Me._lblPt_6.Location = New System.Drawing.Point(0, 0)
        Me._lblPt_6.Name = "_lblPt_6"
        Me._lblPt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPt_6.Size = New System.Drawing.Size(24, 17)
        Me._lblPt_6.TabIndex = 152
        Me._lblPt_6.Text = "00"
        '
        '_lblPtA_3
        '
        Me._lblPtA_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblPtA_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPtA_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblPtA_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPtA.SetIndex(Me._lblPtA_3, CType(3, Short))
        Me._lblPtA_3.Location = New System.Drawing.Point(230, 256)
        Me._lblPtA_3.Name = "_lblPtA_3"
        Me._lblPtA_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPtA_3.Size = New System.Drawing.Size(24, 17)
        Me._lblPtA_3.TabIndex = 146
        Me._lblPtA_3.Text = "30"
        '
        'lblSelA
        '
        Me.lblSelA.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSelA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSelA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSelA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelA.Location = New System.Drawing.Point(24, 256)
        Me.lblSelA.Name = "lblSelA"
        Me.lblSelA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSelA.Size = New System.Drawing.Size(105, 17)
        Me.lblSelA.TabIndex = 145
        Me.lblSelA.Text = "Select Board"
        '
        '_lblPtA_4
        '
        Me._lblPtA_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblPtA_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPtA_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblPtA_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPtA.SetIndex(Me._lblPtA_4, CType(4, Short))
        Me._lblPtA_4.Location = New System.Drawing.Point(198, 256)
        Me._lblPtA_4.Name = "_lblPtA_4"
        Me._lblPtA_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPtA_4.Size = New System.Drawing.Size(24, 17)
        Me._lblPtA_4.TabIndex = 144
        Me._lblPtA_4.Text = "20"
        '
        '_lblPtA_5
        '
        Me._lblPtA_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblPtA_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPtA_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblPtA_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPtA.SetIndex(Me._lblPtA_5, CType(5, Short))
        Me._lblPtA_5.Location = New System.Drawing.Point(165, 256)
        Me._lblPtA_5.Name = "_lblPtA_5"
        Me._lblPtA_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPtA_5.Size = New System.Drawing.Size(24, 17)
        Me._lblPtA_5.TabIndex = 143
        Me._lblPtA_5.Text = "10"
        '
        '_lblPtA_6
        '
        Me._lblPtA_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblPtA_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPtA_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblPtA_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPtA.SetIndex(Me._lblPtA_6, CType(6, Short))
        Me._lblPtA_6.Location = New System.Drawing.Point(133, 256)
        Me._lblPtA_6.Name = "_lblPtA_6"
        Me._lblPtA_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPtA_6.Size = New System.Drawing.Size(24, 17)
        Me._lblPtA_6.TabIndex = 142
        Me._lblPtA_6.Text = "00"
        '
        'Label50A
        '
        Me.Label50A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label50A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50A.Location = New System.Drawing.Point(48, 272)
        Me.Label50A.Name = "Label50A"
        Me.Label50A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50A.Size = New System.Drawing.Size(89, 25)
        Me.Label50A.TabIndex = 141
        Me.Label50A.Text = "Group No."
        '
        'lblConfA
        '
        Me.lblConfA.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblConfA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblConfA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblConfA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblConfA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblConfA.Location = New System.Drawing.Point(280, 232)
        Me.lblConfA.Name = "lblConfA"
        Me.lblConfA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblConfA.Size = New System.Drawing.Size(97, 49)
        Me.lblConfA.TabIndex = 136
        Me.lblConfA.Text = "               Comm Off"
        Me.lblConfA.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2A
        '
        Me.Label2A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2A.Location = New System.Drawing.Point(48, 227)
        Me.Label2A.Name = "Label2A"
        Me.Label2A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2A.Size = New System.Drawing.Size(105, 25)
        Me.Label2A.TabIndex = 135
        Me.Label2A.Text = "Target USB ："
        '
        'Label29A
        '
        Me.Label29A.BackColor = System.Drawing.Color.White
        Me.Label29A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29A.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label29A.Location = New System.Drawing.Point(152, 227)
        Me.Label29A.Name = "Label29A"
        Me.Label29A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29A.Size = New System.Drawing.Size(113, 19)
        Me.Label29A.TabIndex = 134
        Me.Label29A.Text = "RENTANIX USB-IO3-A"
        '
        'Label5A
        '
        Me.Label5A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5A.Location = New System.Drawing.Point(576, 224)
        Me.Label5A.Name = "Label5A"
        Me.Label5A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5A.Size = New System.Drawing.Size(41, 17)
        Me.Label5A.TabIndex = 131
        Me.Label5A.Text = "PORT"
        '
        'Label6A
        '
        Me.Label6A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6A.Location = New System.Drawing.Point(624, 224)
        Me.Label6A.Name = "Label6A"
        Me.Label6A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6A.Size = New System.Drawing.Size(41, 17)
        Me.Label6A.TabIndex = 130
        Me.Label6A.Text = "BYTE"
        '
        'Label7A
        '
        Me.Label7A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7A.Location = New System.Drawing.Point(672, 224)
        Me.Label7A.Name = "Label7A"
        Me.Label7A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7A.Size = New System.Drawing.Size(33, 17)
        Me.Label7A.TabIndex = 129
        Me.Label7A.Text = "BIT"
        '
        'lblInpDataA
        '
        Me.lblInpDataA.BackColor = System.Drawing.Color.White
        Me.lblInpDataA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblInpDataA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInpDataA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInpDataA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInpDataA.Location = New System.Drawing.Point(664, 344)
        Me.lblInpDataA.Name = "lblInpDataA"
        Me.lblInpDataA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInpDataA.Size = New System.Drawing.Size(33, 20)
        Me.lblInpDataA.TabIndex = 128
        Me.lblInpDataA.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10A
        '
        Me.Label10A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10A.Location = New System.Drawing.Point(609, 329)
        Me.Label10A.Name = "Label10A"
        Me.Label10A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10A.Size = New System.Drawing.Size(41, 17)
        Me.Label10A.TabIndex = 127
        Me.Label10A.Text = "PORT"
        '
        'Label11A
        '
        Me.Label11A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11A.Location = New System.Drawing.Point(664, 328)
        Me.Label11A.Name = "Label11A"
        Me.Label11A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11A.Size = New System.Drawing.Size(41, 17)
        Me.Label11A.TabIndex = 126
        Me.Label11A.Text = "DATA"
        '
        'lblQDataA
        '
        Me.lblQDataA.BackColor = System.Drawing.Color.White
        Me.lblQDataA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblQDataA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblQDataA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblQDataA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblQDataA.Location = New System.Drawing.Point(664, 368)
        Me.lblQDataA.Name = "lblQDataA"
        Me.lblQDataA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblQDataA.Size = New System.Drawing.Size(33, 20)
        Me.lblQDataA.TabIndex = 125
        Me.lblQDataA.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblIONA_4
        '
        Me._lblIONA_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblIONA_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblIONA_4.ForeColor = System.Drawing.Color.Red
        Me.lblIONA.SetIndex(Me._lblIONA_4, CType(4, Short))
        Me._lblIONA_4.Location = New System.Drawing.Point(520, 224)
        Me._lblIONA_4.Name = "_lblIONA_4"
        Me._lblIONA_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblIONA_4.Size = New System.Drawing.Size(33, 17)
        Me._lblIONA_4.TabIndex = 124
        Me._lblIONA_4.Text = "OUT"
        '
        '_lblIONA_5
        '
        Me._lblIONA_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblIONA_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblIONA_5.ForeColor = System.Drawing.Color.Blue
        Me.lblIONA.SetIndex(Me._lblIONA_5, CType(5, Short))
        Me._lblIONA_5.Location = New System.Drawing.Point(520, 328)
        Me._lblIONA_5.Name = "_lblIONA_5"
        Me._lblIONA_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblIONA_5.Size = New System.Drawing.Size(25, 17)
        Me._lblIONA_5.TabIndex = 123
        Me._lblIONA_5.Text = "I N"
        '
        '_lblIONA_3
        '
        Me._lblIONA_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblIONA_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblIONA_3.ForeColor = System.Drawing.Color.Blue
        Me.lblIONA.SetIndex(Me._lblIONA_3, CType(3, Short))
        Me._lblIONA_3.Location = New System.Drawing.Point(360, 307)
        Me._lblIONA_3.Name = "_lblIONA_3"
        Me._lblIONA_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblIONA_3.Size = New System.Drawing.Size(25, 17)
        Me._lblIONA_3.TabIndex = 70
        Me._lblIONA_3.Text = "I N"
        '
        '_lblIONA_2
        '
        Me._lblIONA_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblIONA_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblIONA_2.ForeColor = System.Drawing.Color.Blue
        Me.lblIONA.SetIndex(Me._lblIONA_2, CType(2, Short))
        Me._lblIONA_2.Location = New System.Drawing.Point(248, 307)
        Me._lblIONA_2.Name = "_lblIONA_2"
        Me._lblIONA_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblIONA_2.Size = New System.Drawing.Size(25, 17)
        Me._lblIONA_2.TabIndex = 71
        Me._lblIONA_2.Text = "I N"
        '
        '_lblIONA_1
        '
        Me._lblIONA_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblIONA_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblIONA_1.ForeColor = System.Drawing.Color.Red
        Me.lblIONA.SetIndex(Me._lblIONA_1, CType(1, Short))
        Me._lblIONA_1.Location = New System.Drawing.Point(136, 307)
        Me._lblIONA_1.Name = "_lblIONA_1"
        Me._lblIONA_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblIONA_1.Size = New System.Drawing.Size(31, 17)
        Me._lblIONA_1.TabIndex = 72
        Me._lblIONA_1.Text = "OUT"
        '
        '_LblOMskA_1
        '
        Me._LblOMskA_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._LblOMskA_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LblOMskA_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LblOMskA_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblOMskA.SetIndex(Me._LblOMskA_1, CType(1, Short))
        Me._LblOMskA_1.Location = New System.Drawing.Point(152, 304)
        Me._LblOMskA_1.Name = "_LblOMskA_1"
        Me._LblOMskA_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LblOMskA_1.Size = New System.Drawing.Size(97, 17)
        Me._LblOMskA_1.TabIndex = 88
        Me._LblOMskA_1.Text = "    0 1 2 3 4 5 6 7"
        '
        '_lblIONA_0
        '
        Me._lblIONA_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblIONA_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblIONA_0.ForeColor = System.Drawing.Color.Red
        Me.lblIONA.SetIndex(Me._lblIONA_0, CType(0, Short))
        Me._lblIONA_0.Location = New System.Drawing.Point(24, 307)
        Me._lblIONA_0.Name = "_lblIONA_0"
        Me._lblIONA_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblIONA_0.Size = New System.Drawing.Size(31, 17)
        Me._lblIONA_0.TabIndex = 73
        Me._lblIONA_0.Text = "OUT"
        '
        '_lblOutA_0
        '
        Me._lblOutA_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblOutA_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOutA_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOutA_0.ForeColor = System.Drawing.Color.Yellow
        Me.lblOutA.SetIndex(Me._lblOutA_0, CType(0, Short))
        Me._lblOutA_0.Location = New System.Drawing.Point(49, 320)
        Me._lblOutA_0.Name = "_lblOutA_0"
        Me._lblOutA_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOutA_0.Size = New System.Drawing.Size(89, 17)
        Me._lblOutA_0.TabIndex = 109
        Me._lblOutA_0.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblOrderA_0
        '
        Me._lblOrderA_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrderA_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrderA_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrderA_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrderA.SetIndex(Me._lblOrderA_0, CType(0, Short))
        Me._lblOrderA_0.Location = New System.Drawing.Point(32, 323)
        Me._lblOrderA_0.Name = "_lblOrderA_0"
        Me._lblOrderA_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrderA_0.Size = New System.Drawing.Size(20, 17)
        Me._lblOrderA_0.TabIndex = 108
        Me._lblOrderA_0.Text = "0"
        '
        '_lblOutA_1
        '
        Me._lblOutA_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblOutA_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOutA_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOutA_1.ForeColor = System.Drawing.Color.Yellow
        Me.lblOutA.SetIndex(Me._lblOutA_1, CType(1, Short))
        Me._lblOutA_1.Location = New System.Drawing.Point(49, 336)
        Me._lblOutA_1.Name = "_lblOutA_1"
        Me._lblOutA_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOutA_1.Size = New System.Drawing.Size(89, 17)
        Me._lblOutA_1.TabIndex = 107
        Me._lblOutA_1.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblOutA_2
        '
        Me._lblOutA_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblOutA_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOutA_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOutA_2.ForeColor = System.Drawing.Color.Yellow
        Me.lblOutA.SetIndex(Me._lblOutA_2, CType(2, Short))
        Me._lblOutA_2.Location = New System.Drawing.Point(49, 352)
        Me._lblOutA_2.Name = "_lblOutA_2"
        Me._lblOutA_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOutA_2.Size = New System.Drawing.Size(89, 17)
        Me._lblOutA_2.TabIndex = 106
        Me._lblOutA_2.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblOutA_3
        '
        Me._lblOutA_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblOutA_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOutA_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOutA_3.ForeColor = System.Drawing.Color.Yellow
        Me.lblOutA.SetIndex(Me._lblOutA_3, CType(3, Short))
        Me._lblOutA_3.Location = New System.Drawing.Point(49, 368)
        Me._lblOutA_3.Name = "_lblOutA_3"
        Me._lblOutA_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOutA_3.Size = New System.Drawing.Size(89, 17)
        Me._lblOutA_3.TabIndex = 105
        Me._lblOutA_3.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblOutA_4
        '
        Me._lblOutA_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblOutA_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOutA_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOutA_4.ForeColor = System.Drawing.Color.Yellow
        Me.lblOutA.SetIndex(Me._lblOutA_4, CType(4, Short))
        Me._lblOutA_4.Location = New System.Drawing.Point(161, 320)
        Me._lblOutA_4.Name = "_lblOutA_4"
        Me._lblOutA_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOutA_4.Size = New System.Drawing.Size(89, 17)
        Me._lblOutA_4.TabIndex = 104
        Me._lblOutA_4.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblOutA_5
        '
        Me._lblOutA_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblOutA_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOutA_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOutA_5.ForeColor = System.Drawing.Color.Yellow
        Me.lblOutA.SetIndex(Me._lblOutA_5, CType(5, Short))
        Me._lblOutA_5.Location = New System.Drawing.Point(161, 336)
        Me._lblOutA_5.Name = "_lblOutA_5"
        Me._lblOutA_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOutA_5.Size = New System.Drawing.Size(89, 17)
        Me._lblOutA_5.TabIndex = 103
        Me._lblOutA_5.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblOutA_6
        '
        Me._lblOutA_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblOutA_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOutA_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOutA_6.ForeColor = System.Drawing.Color.Yellow
        Me.lblOutA.SetIndex(Me._lblOutA_6, CType(6, Short))
        Me._lblOutA_6.Location = New System.Drawing.Point(161, 352)
        Me._lblOutA_6.Name = "_lblOutA_6"
        Me._lblOutA_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOutA_6.Size = New System.Drawing.Size(89, 17)
        Me._lblOutA_6.TabIndex = 102
        Me._lblOutA_6.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblOutA_7
        '
        Me._lblOutA_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblOutA_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOutA_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOutA_7.ForeColor = System.Drawing.Color.Yellow
        Me.lblOutA.SetIndex(Me._lblOutA_7, CType(7, Short))
        Me._lblOutA_7.Location = New System.Drawing.Point(161, 368)
        Me._lblOutA_7.Name = "_lblOutA_7"
        Me._lblOutA_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOutA_7.Size = New System.Drawing.Size(89, 17)
        Me._lblOutA_7.TabIndex = 101
        Me._lblOutA_7.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblOrderA_1
        '
        Me._lblOrderA_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrderA_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrderA_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrderA_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrderA.SetIndex(Me._lblOrderA_1, CType(1, Short))
        Me._lblOrderA_1.Location = New System.Drawing.Point(32, 339)
        Me._lblOrderA_1.Name = "_lblOrderA_1"
        Me._lblOrderA_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrderA_1.Size = New System.Drawing.Size(20, 17)
        Me._lblOrderA_1.TabIndex = 100
        Me._lblOrderA_1.Text = "1"
        '
        '_lblOrderA_2
        '
        Me._lblOrderA_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrderA_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrderA_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrderA_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrderA.SetIndex(Me._lblOrderA_2, CType(2, Short))
        Me._lblOrderA_2.Location = New System.Drawing.Point(32, 355)
        Me._lblOrderA_2.Name = "_lblOrderA_2"
        Me._lblOrderA_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrderA_2.Size = New System.Drawing.Size(20, 17)
        Me._lblOrderA_2.TabIndex = 99
        Me._lblOrderA_2.Text = "2"
        '
        '_lblOrderA_3
        '
        Me._lblOrderA_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrderA_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrderA_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrderA_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrderA.SetIndex(Me._lblOrderA_3, CType(3, Short))
        Me._lblOrderA_3.Location = New System.Drawing.Point(32, 371)
        Me._lblOrderA_3.Name = "_lblOrderA_3"
        Me._lblOrderA_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrderA_3.Size = New System.Drawing.Size(20, 17)
        Me._lblOrderA_3.TabIndex = 98
        Me._lblOrderA_3.Text = "3"
        '
        '_LblOMskA_0
        '
        Me._LblOMskA_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._LblOMskA_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LblOMskA_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LblOMskA_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblOMskA.SetIndex(Me._LblOMskA_0, CType(0, Short))
        Me._LblOMskA_0.Location = New System.Drawing.Point(40, 304)
        Me._LblOMskA_0.Name = "_LblOMskA_0"
        Me._LblOMskA_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LblOMskA_0.Size = New System.Drawing.Size(97, 17)
        Me._LblOMskA_0.TabIndex = 97
        Me._LblOMskA_0.Text = "    0 1 2 3 4 5 6 7"
        '
        '_lblInpA_0
        '
        Me._lblInpA_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblInpA_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInpA_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInpA_0.ForeColor = System.Drawing.Color.Cyan
        Me.lblInpA.SetIndex(Me._lblInpA_0, CType(0, Short))
        Me._lblInpA_0.Location = New System.Drawing.Point(273, 320)
        Me._lblInpA_0.Name = "_lblInpA_0"
        Me._lblInpA_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInpA_0.Size = New System.Drawing.Size(89, 17)
        Me._lblInpA_0.TabIndex = 96
        Me._lblInpA_0.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblInpA_1
        '
        Me._lblInpA_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblInpA_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInpA_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInpA_1.ForeColor = System.Drawing.Color.Cyan
        Me.lblInpA.SetIndex(Me._lblInpA_1, CType(1, Short))
        Me._lblInpA_1.Location = New System.Drawing.Point(273, 336)
        Me._lblInpA_1.Name = "_lblInpA_1"
        Me._lblInpA_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInpA_1.Size = New System.Drawing.Size(89, 17)
        Me._lblInpA_1.TabIndex = 95
        Me._lblInpA_1.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblInpA_2
        '
        Me._lblInpA_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblInpA_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInpA_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInpA_2.ForeColor = System.Drawing.Color.Cyan
        Me.lblInpA.SetIndex(Me._lblInpA_2, CType(2, Short))
        Me._lblInpA_2.Location = New System.Drawing.Point(273, 352)
        Me._lblInpA_2.Name = "_lblInpA_2"
        Me._lblInpA_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInpA_2.Size = New System.Drawing.Size(89, 17)
        Me._lblInpA_2.TabIndex = 94
        Me._lblInpA_2.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblInpA_3
        '
        Me._lblInpA_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblInpA_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInpA_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInpA_3.ForeColor = System.Drawing.Color.Cyan
        Me.lblInpA.SetIndex(Me._lblInpA_3, CType(3, Short))
        Me._lblInpA_3.Location = New System.Drawing.Point(273, 368)
        Me._lblInpA_3.Name = "_lblInpA_3"
        Me._lblInpA_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInpA_3.Size = New System.Drawing.Size(89, 17)
        Me._lblInpA_3.TabIndex = 93
        Me._lblInpA_3.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblInpA_4
        '
        Me._lblInpA_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblInpA_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInpA_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInpA_4.ForeColor = System.Drawing.Color.Cyan
        Me.lblInpA.SetIndex(Me._lblInpA_4, CType(4, Short))
        Me._lblInpA_4.Location = New System.Drawing.Point(385, 320)
        Me._lblInpA_4.Name = "_lblInpA_4"
        Me._lblInpA_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInpA_4.Size = New System.Drawing.Size(89, 17)
        Me._lblInpA_4.TabIndex = 92
        Me._lblInpA_4.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblInpA_5
        '
        Me._lblInpA_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblInpA_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInpA_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInpA_5.ForeColor = System.Drawing.Color.Cyan
        Me.lblInpA.SetIndex(Me._lblInpA_5, CType(5, Short))
        Me._lblInpA_5.Location = New System.Drawing.Point(385, 336)
        Me._lblInpA_5.Name = "_lblInpA_5"
        Me._lblInpA_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInpA_5.Size = New System.Drawing.Size(89, 17)
        Me._lblInpA_5.TabIndex = 91
        Me._lblInpA_5.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblInpA_6
        '
        Me._lblInpA_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblInpA_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInpA_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInpA_6.ForeColor = System.Drawing.Color.Cyan
        Me.lblInpA.SetIndex(Me._lblInpA_6, CType(6, Short))
        Me._lblInpA_6.Location = New System.Drawing.Point(385, 352)
        Me._lblInpA_6.Name = "_lblInpA_6"
        Me._lblInpA_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInpA_6.Size = New System.Drawing.Size(89, 17)
        Me._lblInpA_6.TabIndex = 90
        Me._lblInpA_6.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblInpA_7
        '
        Me._lblInpA_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblInpA_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInpA_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInpA_7.ForeColor = System.Drawing.Color.Cyan
        Me.lblInpA.SetIndex(Me._lblInpA_7, CType(7, Short))
        Me._lblInpA_7.Location = New System.Drawing.Point(385, 368)
        Me._lblInpA_7.Name = "_lblInpA_7"
        Me._lblInpA_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInpA_7.Size = New System.Drawing.Size(89, 17)
        Me._lblInpA_7.TabIndex = 89
        Me._lblInpA_7.Text = " 1 1 1 1 1 1 1 1"
        '
        '_LblOMskA_2
        '
        Me._LblOMskA_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._LblOMskA_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LblOMskA_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LblOMskA_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblOMskA.SetIndex(Me._LblOMskA_2, CType(2, Short))
        Me._LblOMskA_2.Location = New System.Drawing.Point(264, 304)
        Me._LblOMskA_2.Name = "_LblOMskA_2"
        Me._LblOMskA_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LblOMskA_2.Size = New System.Drawing.Size(97, 17)
        Me._LblOMskA_2.TabIndex = 87
        Me._LblOMskA_2.Text = "    0 1 2 3 4 5 6 7"
        '
        '_LblOMskA_3
        '
        Me._LblOMskA_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._LblOMskA_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._LblOMskA_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LblOMskA_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblOMskA.SetIndex(Me._LblOMskA_3, CType(3, Short))
        Me._LblOMskA_3.Location = New System.Drawing.Point(376, 304)
        Me._LblOMskA_3.Name = "_LblOMskA_3"
        Me._LblOMskA_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LblOMskA_3.Size = New System.Drawing.Size(97, 17)
        Me._LblOMskA_3.TabIndex = 86
        Me._LblOMskA_3.Text = "    0 1 2 3 4 5 6 7"
        '
        '_lblOrderA_4
        '
        Me._lblOrderA_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrderA_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrderA_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrderA_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrderA.SetIndex(Me._lblOrderA_4, CType(4, Short))
        Me._lblOrderA_4.Location = New System.Drawing.Point(144, 371)
        Me._lblOrderA_4.Name = "_lblOrderA_4"
        Me._lblOrderA_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrderA_4.Size = New System.Drawing.Size(20, 17)
        Me._lblOrderA_4.TabIndex = 85
        Me._lblOrderA_4.Text = "7"
        '
        '_lblOrderA_5
        '
        Me._lblOrderA_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrderA_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrderA_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrderA_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrderA.SetIndex(Me._lblOrderA_5, CType(5, Short))
        Me._lblOrderA_5.Location = New System.Drawing.Point(144, 355)
        Me._lblOrderA_5.Name = "_lblOrderA_5"
        Me._lblOrderA_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrderA_5.Size = New System.Drawing.Size(20, 17)
        Me._lblOrderA_5.TabIndex = 84
        Me._lblOrderA_5.Text = "6"
        '
        '_lblOrderA_6
        '
        Me._lblOrderA_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrderA_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrderA_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrderA_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrderA.SetIndex(Me._lblOrderA_6, CType(6, Short))
        Me._lblOrderA_6.Location = New System.Drawing.Point(144, 339)
        Me._lblOrderA_6.Name = "_lblOrderA_6"
        Me._lblOrderA_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrderA_6.Size = New System.Drawing.Size(20, 17)
        Me._lblOrderA_6.TabIndex = 83
        Me._lblOrderA_6.Text = "5"
        '
        '_lblOrderA_7
        '
        Me._lblOrderA_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrderA_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrderA_7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrderA_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrderA.SetIndex(Me._lblOrderA_7, CType(7, Short))
        Me._lblOrderA_7.Location = New System.Drawing.Point(144, 323)
        Me._lblOrderA_7.Name = "_lblOrderA_7"
        Me._lblOrderA_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrderA_7.Size = New System.Drawing.Size(20, 17)
        Me._lblOrderA_7.TabIndex = 82
        Me._lblOrderA_7.Text = "4"
        '
        '_lblOrderA_8
        '
        Me._lblOrderA_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrderA_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrderA_8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrderA_8.ForeColor = System.Drawing.Color.Blue
        Me.lblOrderA.SetIndex(Me._lblOrderA_8, CType(8, Short))
        Me._lblOrderA_8.Location = New System.Drawing.Point(256, 371)
        Me._lblOrderA_8.Name = "_lblOrderA_8"
        Me._lblOrderA_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrderA_8.Size = New System.Drawing.Size(20, 17)
        Me._lblOrderA_8.TabIndex = 81
        Me._lblOrderA_8.Text = "3"
        '
        '_lblOrderA_9
        '
        Me._lblOrderA_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrderA_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrderA_9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrderA_9.ForeColor = System.Drawing.Color.Blue
        Me.lblOrderA.SetIndex(Me._lblOrderA_9, CType(9, Short))
        Me._lblOrderA_9.Location = New System.Drawing.Point(256, 355)
        Me._lblOrderA_9.Name = "_lblOrderA_9"
        Me._lblOrderA_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrderA_9.Size = New System.Drawing.Size(20, 17)
        Me._lblOrderA_9.TabIndex = 80
        Me._lblOrderA_9.Text = "2"
        '
        '_lblOrderA_10
        '
        Me._lblOrderA_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrderA_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrderA_10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrderA_10.ForeColor = System.Drawing.Color.Blue
        Me.lblOrderA.SetIndex(Me._lblOrderA_10, CType(10, Short))
        Me._lblOrderA_10.Location = New System.Drawing.Point(256, 339)
        Me._lblOrderA_10.Name = "_lblOrderA_10"
        Me._lblOrderA_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrderA_10.Size = New System.Drawing.Size(20, 17)
        Me._lblOrderA_10.TabIndex = 79
        Me._lblOrderA_10.Text = "1"
        '
        '_lblOrderA_11
        '
        Me._lblOrderA_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrderA_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrderA_11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrderA_11.ForeColor = System.Drawing.Color.Blue
        Me.lblOrderA.SetIndex(Me._lblOrderA_11, CType(11, Short))
        Me._lblOrderA_11.Location = New System.Drawing.Point(256, 323)
        Me._lblOrderA_11.Name = "_lblOrderA_11"
        Me._lblOrderA_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrderA_11.Size = New System.Drawing.Size(20, 17)
        Me._lblOrderA_11.TabIndex = 78
        Me._lblOrderA_11.Text = "0"
        '
        '_lblOrderA_12
        '
        Me._lblOrderA_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrderA_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrderA_12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrderA_12.ForeColor = System.Drawing.Color.Blue
        Me.lblOrderA.SetIndex(Me._lblOrderA_12, CType(12, Short))
        Me._lblOrderA_12.Location = New System.Drawing.Point(368, 371)
        Me._lblOrderA_12.Name = "_lblOrderA_12"
        Me._lblOrderA_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrderA_12.Size = New System.Drawing.Size(20, 17)
        Me._lblOrderA_12.TabIndex = 77
        Me._lblOrderA_12.Text = "7"
        '
        '_lblOrderA_13
        '
        Me._lblOrderA_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrderA_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrderA_13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrderA_13.ForeColor = System.Drawing.Color.Blue
        Me.lblOrderA.SetIndex(Me._lblOrderA_13, CType(13, Short))
        Me._lblOrderA_13.Location = New System.Drawing.Point(368, 355)
        Me._lblOrderA_13.Name = "_lblOrderA_13"
        Me._lblOrderA_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrderA_13.Size = New System.Drawing.Size(20, 17)
        Me._lblOrderA_13.TabIndex = 76
        Me._lblOrderA_13.Text = "6"
        '
        '_lblOrderA_14
        '
        Me._lblOrderA_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrderA_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrderA_14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrderA_14.ForeColor = System.Drawing.Color.Blue
        Me.lblOrderA.SetIndex(Me._lblOrderA_14, CType(14, Short))
        Me._lblOrderA_14.Location = New System.Drawing.Point(368, 339)
        Me._lblOrderA_14.Name = "_lblOrderA_14"
        Me._lblOrderA_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrderA_14.Size = New System.Drawing.Size(20, 17)
        Me._lblOrderA_14.TabIndex = 75
        Me._lblOrderA_14.Text = "5"
        '
        '_lblOrderA_15
        '
        Me._lblOrderA_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrderA_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrderA_15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrderA_15.ForeColor = System.Drawing.Color.Blue
        Me.lblOrderA.SetIndex(Me._lblOrderA_15, CType(15, Short))
        Me._lblOrderA_15.Location = New System.Drawing.Point(368, 323)
        Me._lblOrderA_15.Name = "_lblOrderA_15"
        Me._lblOrderA_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrderA_15.Size = New System.Drawing.Size(20, 17)
        Me._lblOrderA_15.TabIndex = 74
        Me._lblOrderA_15.Text = "4"
        '
        '_lblION_5
        '
        Me._lblION_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblION_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblION_5.ForeColor = System.Drawing.Color.Blue
        Me.lblION.SetIndex(Me._lblION_5, CType(5, Short))
        Me._lblION_5.Location = New System.Drawing.Point(520, 144)
        Me._lblION_5.Name = "_lblION_5"
        Me._lblION_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblION_5.Size = New System.Drawing.Size(25, 17)
        Me._lblION_5.TabIndex = 68
        Me._lblION_5.Text = "I N"
        '
        '_lblION_4
        '
        Me._lblION_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblION_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblION_4.ForeColor = System.Drawing.Color.Red
        Me.lblION.SetIndex(Me._lblION_4, CType(4, Short))
        Me._lblION_4.Location = New System.Drawing.Point(520, 40)
        Me._lblION_4.Name = "_lblION_4"
        Me._lblION_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblION_4.Size = New System.Drawing.Size(33, 17)
        Me._lblION_4.TabIndex = 67
        Me._lblION_4.Text = "OUT"
        '
        'lblQData
        '
        Me.lblQData.BackColor = System.Drawing.Color.White
        Me.lblQData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblQData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblQData.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblQData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblQData.Location = New System.Drawing.Point(664, 184)
        Me.lblQData.Name = "lblQData"
        Me.lblQData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblQData.Size = New System.Drawing.Size(33, 20)
        Me.lblQData.TabIndex = 66
        Me.lblQData.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(664, 144)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(41, 17)
        Me.Label11.TabIndex = 59
        Me.Label11.Text = "DATA"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(610, 144)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(41, 17)
        Me.Label10.TabIndex = 58
        Me.Label10.Text = "PORT"
        '
        'lblInpData
        '
        Me.lblInpData.BackColor = System.Drawing.Color.White
        Me.lblInpData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblInpData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInpData.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInpData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInpData.Location = New System.Drawing.Point(664, 160)
        Me.lblInpData.Name = "lblInpData"
        Me.lblInpData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInpData.Size = New System.Drawing.Size(33, 20)
        Me.lblInpData.TabIndex = 57
        Me.lblInpData.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(672, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(33, 17)
        Me.Label7.TabIndex = 55
        Me.Label7.Text = "BIT"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(624, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(41, 17)
        Me.Label6.TabIndex = 54
        Me.Label6.Text = "BYTE"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(576, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(41, 17)
        Me.Label5.TabIndex = 53
        Me.Label5.Text = "PORT"
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(48, 88)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(89, 25)
        Me.Label50.TabIndex = 46
        Me.Label50.Text = "Group No."
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(160, 43)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(105, 19)
        Me.Label29.TabIndex = 45
        Me.Label29.Text = "RENTANIX USB-IO3"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(48, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(105, 25)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "Target USB ："
        '
        'lblSel
        '
        Me.lblSel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSel.Location = New System.Drawing.Point(24, 72)
        Me.lblSel.Name = "lblSel"
        Me.lblSel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSel.Size = New System.Drawing.Size(105, 17)
        Me.lblSel.TabIndex = 43
        Me.lblSel.Text = "Select Board"
        '
        '_lblION_3
        '
        Me._lblION_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblION_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblION_3.ForeColor = System.Drawing.Color.Blue
        Me.lblION.SetIndex(Me._lblION_3, CType(3, Short))
        Me._lblION_3.Location = New System.Drawing.Point(360, 120)
        Me._lblION_3.Name = "_lblION_3"
        Me._lblION_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblION_3.Size = New System.Drawing.Size(25, 17)
        Me._lblION_3.TabIndex = 42
        Me._lblION_3.Text = "I N"
        '
        '_lblION_2
        '
        Me._lblION_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblION_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblION_2.ForeColor = System.Drawing.Color.Blue
        Me.lblION.SetIndex(Me._lblION_2, CType(2, Short))
        Me._lblION_2.Location = New System.Drawing.Point(248, 120)
        Me._lblION_2.Name = "_lblION_2"
        Me._lblION_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblION_2.Size = New System.Drawing.Size(25, 17)
        Me._lblION_2.TabIndex = 41
        Me._lblION_2.Text = "I N"
        '
        '_lblION_1
        '
        Me._lblION_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblION_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblION_1.ForeColor = System.Drawing.Color.Red
        Me.lblION.SetIndex(Me._lblION_1, CType(1, Short))
        Me._lblION_1.Location = New System.Drawing.Point(136, 120)
        Me._lblION_1.Name = "_lblION_1"
        Me._lblION_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblION_1.Size = New System.Drawing.Size(31, 17)
        Me._lblION_1.TabIndex = 40
        Me._lblION_1.Text = "OUT"
        '
        '_lblION_0
        '
        Me._lblION_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblION_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblION_0.ForeColor = System.Drawing.Color.Red
        Me.lblION.SetIndex(Me._lblION_0, CType(0, Short))
        Me._lblION_0.Location = New System.Drawing.Point(24, 120)
        Me._lblION_0.Name = "_lblION_0"
        Me._lblION_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblION_0.Size = New System.Drawing.Size(31, 17)
        Me._lblION_0.TabIndex = 39
        Me._lblION_0.Text = "OUT"
        '
        '_lblOrder_15
        '
        Me._lblOrder_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_15.ForeColor = System.Drawing.Color.Blue
        Me.lblOrder.SetIndex(Me._lblOrder_15, CType(15, Short))
        Me._lblOrder_15.Location = New System.Drawing.Point(368, 136)
        Me._lblOrder_15.Name = "_lblOrder_15"
        Me._lblOrder_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_15.Size = New System.Drawing.Size(20, 17)
        Me._lblOrder_15.TabIndex = 38
        Me._lblOrder_15.Text = "4"
        '
        '_lblOrder_14
        '
        Me._lblOrder_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_14.ForeColor = System.Drawing.Color.Blue
        Me.lblOrder.SetIndex(Me._lblOrder_14, CType(14, Short))
        Me._lblOrder_14.Location = New System.Drawing.Point(368, 152)
        Me._lblOrder_14.Name = "_lblOrder_14"
        Me._lblOrder_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_14.Size = New System.Drawing.Size(20, 17)
        Me._lblOrder_14.TabIndex = 37
        Me._lblOrder_14.Text = "5"
        '
        '_lblOrder_13
        '
        Me._lblOrder_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_13.ForeColor = System.Drawing.Color.Blue
        Me.lblOrder.SetIndex(Me._lblOrder_13, CType(13, Short))
        Me._lblOrder_13.Location = New System.Drawing.Point(368, 168)
        Me._lblOrder_13.Name = "_lblOrder_13"
        Me._lblOrder_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_13.Size = New System.Drawing.Size(20, 17)
        Me._lblOrder_13.TabIndex = 36
        Me._lblOrder_13.Text = "6"
        '
        '_lblOrder_12
        '
        Me._lblOrder_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_12.ForeColor = System.Drawing.Color.Blue
        Me.lblOrder.SetIndex(Me._lblOrder_12, CType(12, Short))
        Me._lblOrder_12.Location = New System.Drawing.Point(368, 184)
        Me._lblOrder_12.Name = "_lblOrder_12"
        Me._lblOrder_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_12.Size = New System.Drawing.Size(20, 17)
        Me._lblOrder_12.TabIndex = 35
        Me._lblOrder_12.Text = "7"
        '
        '_lblOrder_11
        '
        Me._lblOrder_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_11.ForeColor = System.Drawing.Color.Blue
        Me.lblOrder.SetIndex(Me._lblOrder_11, CType(11, Short))
        Me._lblOrder_11.Location = New System.Drawing.Point(256, 136)
        Me._lblOrder_11.Name = "_lblOrder_11"
        Me._lblOrder_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_11.Size = New System.Drawing.Size(20, 17)
        Me._lblOrder_11.TabIndex = 34
        Me._lblOrder_11.Text = "0"
        '
        '_lblOrder_10
        '
        Me._lblOrder_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_10.ForeColor = System.Drawing.Color.Blue
        Me.lblOrder.SetIndex(Me._lblOrder_10, CType(10, Short))
        Me._lblOrder_10.Location = New System.Drawing.Point(256, 152)
        Me._lblOrder_10.Name = "_lblOrder_10"
        Me._lblOrder_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_10.Size = New System.Drawing.Size(20, 17)
        Me._lblOrder_10.TabIndex = 33
        Me._lblOrder_10.Text = "1"
        '
        '_lblOrder_9
        '
        Me._lblOrder_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_9.ForeColor = System.Drawing.Color.Blue
        Me.lblOrder.SetIndex(Me._lblOrder_9, CType(9, Short))
        Me._lblOrder_9.Location = New System.Drawing.Point(256, 168)
        Me._lblOrder_9.Name = "_lblOrder_9"
        Me._lblOrder_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_9.Size = New System.Drawing.Size(20, 17)
        Me._lblOrder_9.TabIndex = 32
        Me._lblOrder_9.Text = "2"
        '
        '_lblOrder_8
        '
        Me._lblOrder_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_8.ForeColor = System.Drawing.Color.Blue
        Me.lblOrder.SetIndex(Me._lblOrder_8, CType(8, Short))
        Me._lblOrder_8.Location = New System.Drawing.Point(256, 184)
        Me._lblOrder_8.Name = "_lblOrder_8"
        Me._lblOrder_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_8.Size = New System.Drawing.Size(20, 17)
        Me._lblOrder_8.TabIndex = 31
        Me._lblOrder_8.Text = "3"
        '
        '_lblOrder_7
        '
        Me._lblOrder_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_7, CType(7, Short))
        Me._lblOrder_7.Location = New System.Drawing.Point(144, 136)
        Me._lblOrder_7.Name = "_lblOrder_7"
        Me._lblOrder_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_7.Size = New System.Drawing.Size(20, 17)
        Me._lblOrder_7.TabIndex = 30
        Me._lblOrder_7.Text = "4"
        '
        '_lblOrder_6
        '
        Me._lblOrder_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_6, CType(6, Short))
        Me._lblOrder_6.Location = New System.Drawing.Point(144, 152)
        Me._lblOrder_6.Name = "_lblOrder_6"
        Me._lblOrder_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_6.Size = New System.Drawing.Size(20, 17)
        Me._lblOrder_6.TabIndex = 29
        Me._lblOrder_6.Text = "5"
        '
        '_lblOrder_5
        '
        Me._lblOrder_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_5, CType(5, Short))
        Me._lblOrder_5.Location = New System.Drawing.Point(144, 168)
        Me._lblOrder_5.Name = "_lblOrder_5"
        Me._lblOrder_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_5.Size = New System.Drawing.Size(20, 17)
        Me._lblOrder_5.TabIndex = 28
        Me._lblOrder_5.Text = "6"
        '
        '_lblOrder_4
        '
        Me._lblOrder_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_4, CType(4, Short))
        Me._lblOrder_4.Location = New System.Drawing.Point(144, 184)
        Me._lblOrder_4.Name = "_lblOrder_4"
        Me._lblOrder_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_4.Size = New System.Drawing.Size(20, 17)
        Me._lblOrder_4.TabIndex = 27
        Me._lblOrder_4.Text = "7"
        '
        '_LblOMsk_3
        '
        Me._LblOMsk_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._LblOMsk_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._LblOMsk_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LblOMsk_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblOMsk.SetIndex(Me._LblOMsk_3, CType(3, Short))
        Me._LblOMsk_3.Location = New System.Drawing.Point(376, 117)
        Me._LblOMsk_3.Name = "_LblOMsk_3"
        Me._LblOMsk_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LblOMsk_3.Size = New System.Drawing.Size(97, 17)
        Me._LblOMsk_3.TabIndex = 26
        Me._LblOMsk_3.Text = "    0 1 2 3 4 5 6 7"
        '
        '_LblOMsk_2
        '
        Me._LblOMsk_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._LblOMsk_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LblOMsk_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LblOMsk_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblOMsk.SetIndex(Me._LblOMsk_2, CType(2, Short))
        Me._LblOMsk_2.Location = New System.Drawing.Point(264, 117)
        Me._LblOMsk_2.Name = "_LblOMsk_2"
        Me._LblOMsk_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LblOMsk_2.Size = New System.Drawing.Size(97, 17)
        Me._LblOMsk_2.TabIndex = 25
        Me._LblOMsk_2.Text = "    0 1 2 3 4 5 6 7"
        '
        '_LblOMsk_1
        '
        Me._LblOMsk_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._LblOMsk_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LblOMsk_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LblOMsk_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblOMsk.SetIndex(Me._LblOMsk_1, CType(1, Short))
        Me._LblOMsk_1.Location = New System.Drawing.Point(152, 117)
        Me._LblOMsk_1.Name = "_LblOMsk_1"
        Me._LblOMsk_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LblOMsk_1.Size = New System.Drawing.Size(97, 17)
        Me._LblOMsk_1.TabIndex = 24
        Me._LblOMsk_1.Text = "    0 1 2 3 4 5 6 7"
        '
        'lblConf
        '
        Me.lblConf.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblConf.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblConf.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblConf.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblConf.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblConf.Location = New System.Drawing.Point(280, 51)
        Me.lblConf.Name = "lblConf"
        Me.lblConf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblConf.Size = New System.Drawing.Size(97, 49)
        Me.lblConf.TabIndex = 23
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
        Me._lblInp_7.Location = New System.Drawing.Point(385, 181)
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
        Me._lblInp_6.Location = New System.Drawing.Point(385, 165)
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
        Me._lblInp_5.Location = New System.Drawing.Point(385, 149)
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
        Me._lblInp_4.Location = New System.Drawing.Point(385, 133)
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
        Me._lblInp_3.Location = New System.Drawing.Point(273, 181)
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
        Me._lblInp_2.Location = New System.Drawing.Point(273, 165)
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
        Me._lblInp_1.Location = New System.Drawing.Point(273, 149)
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
        Me._lblInp_0.Location = New System.Drawing.Point(273, 133)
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
        Me._LblOMsk_0.Location = New System.Drawing.Point(40, 117)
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
        Me._lblOrder_3.Location = New System.Drawing.Point(32, 184)
        Me._lblOrder_3.Name = "_lblOrder_3"
        Me._lblOrder_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_3.Size = New System.Drawing.Size(20, 17)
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
        Me._lblOrder_2.Location = New System.Drawing.Point(32, 168)
        Me._lblOrder_2.Name = "_lblOrder_2"
        Me._lblOrder_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_2.Size = New System.Drawing.Size(20, 17)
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
        Me._lblOrder_1.Location = New System.Drawing.Point(32, 152)
        Me._lblOrder_1.Name = "_lblOrder_1"
        Me._lblOrder_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_1.Size = New System.Drawing.Size(20, 17)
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
        Me._lblOut_7.Location = New System.Drawing.Point(161, 181)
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
        Me._lblOut_6.Location = New System.Drawing.Point(161, 165)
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
        Me._lblOut_5.Location = New System.Drawing.Point(161, 149)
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
        Me._lblOut_4.Location = New System.Drawing.Point(161, 133)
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
        Me._lblOut_3.Location = New System.Drawing.Point(49, 181)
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
        Me._lblOut_2.Location = New System.Drawing.Point(49, 165)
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
        Me._lblOut_1.Location = New System.Drawing.Point(49, 149)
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
        Me._lblOrder_0.Location = New System.Drawing.Point(32, 136)
        Me._lblOrder_0.Name = "_lblOrder_0"
        Me._lblOrder_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_0.Size = New System.Drawing.Size(20, 17)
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
        Me._lblOut_0.Location = New System.Drawing.Point(49, 133)
        Me._lblOut_0.Name = "_lblOut_0"
        Me._lblOut_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOut_0.Size = New System.Drawing.Size(89, 17)
        Me._lblOut_0.TabIndex = 1
        Me._lblOut_0.Text = " 1 1 1 1 1 1 1 1"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(32, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(601, 25)
        Me.Label1.TabIndex = 69
        Me.Label1.Text = "これは、ＵＳＢ－ＩＯ３ と ＵＳＢ－ＩＯ３－Ａ を一つのアプリケーションで使用する場合のサンプルです。"
        '
        '_Line2_0A
        '
        Me._Line2_0A.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Line2_0A.Location = New System.Drawing.Point(14, 216)
        Me._Line2_0A.Name = "_Line2_0A"
        Me._Line2_0A.Size = New System.Drawing.Size(692, 1)
        Me._Line2_0A.TabIndex = 148
        '
        '_Line2_1A
        '
        Me._Line2_1A.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Line2_1A.Location = New System.Drawing.Point(13, 32)
        Me._Line2_1A.Name = "_Line2_1A"
        Me._Line2_1A.Size = New System.Drawing.Size(691, 1)
        Me._Line2_1A.TabIndex = 149
        '
        'Line1A
        '
        Me.Line1A.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line1A.Location = New System.Drawing.Point(481, 48)
        Me.Line1A.Name = "Line1A"
        Me.Line1A.Size = New System.Drawing.Size(1, 148)
        Me.Line1A.TabIndex = 150
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(481, 231)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(1, 148)
        Me.Label3.TabIndex = 151
        '
        'frmUsbIO3Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(716, 399)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Line1A)
        Me.Controls.Add(Me._Line2_1A)
        Me.Controls.Add(Me._Line2_0A)
        Me.Controls.Add(Me._lblOutA_0)
        Me.Controls.Add(Me._lblOutA_1)
        Me.Controls.Add(Me._lblOutA_2)
        Me.Controls.Add(Me._lblOutA_3)
        Me.Controls.Add(Me._lblOutA_4)
        Me.Controls.Add(Me._lblOutA_5)
        Me.Controls.Add(Me._lblOutA_6)
        Me.Controls.Add(Me._lblOutA_7)
        Me.Controls.Add(Me._lblInpA_0)
        Me.Controls.Add(Me._lblInpA_1)
        Me.Controls.Add(Me._lblInpA_2)
        Me.Controls.Add(Me._lblInpA_3)
        Me.Controls.Add(Me._lblInpA_4)
        Me.Controls.Add(Me._lblInpA_5)
        Me.Controls.Add(Me._lblInpA_6)
        Me.Controls.Add(Me._lblInpA_7)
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
        Me.Controls.Add(Me._lblOut_4)
        Me.Controls.Add(Me._lblOut_3)
        Me.Controls.Add(Me._lblOut_2)
        Me.Controls.Add(Me._lblOut_1)
        Me.Controls.Add(Me._lblOut_0)
        Me.Controls.Add(Me._lblIONA_1)
        Me.Controls.Add(Me._lblIONA_0)
        Me.Controls.Add(Me._lblION_1)
        Me.Controls.Add(Me._lblION_0)
        Me.Controls.Add(Me._LblOMskA_1)
        Me.Controls.Add(Me._LblOMskA_0)
        Me.Controls.Add(Me._LblOMsk_1)
        Me.Controls.Add(Me._LblOMsk_0)
        Me.Controls.Add(Me._optPortA_0)
        Me.Controls.Add(Me._optPortA_1)
        Me.Controls.Add(Me._optPortA_2)
        Me.Controls.Add(Me._optPortA_3)
        Me.Controls.Add(Me.cmdOpenA)
        Me.Controls.Add(Me.cmdCloseA)
        Me.Controls.Add(Me.cmbBytePTA)
        Me.Controls.Add(Me.cmbBtOnBTA)
        Me.Controls.Add(Me.cmbBtOffBTA)
        Me.Controls.Add(Me.cmbByteDTA)
        Me.Controls.Add(Me.cmbBtOnPTA)
        Me.Controls.Add(Me.cmbBtOffPTA)
        Me.Controls.Add(Me.cmbInPortA)
        Me.Controls.Add(Me.cmdByteOutA)
        Me.Controls.Add(Me.cmdBitOnA)
        Me.Controls.Add(Me.cmdBitOffA)
        Me.Controls.Add(Me.cmdIinputA)
        Me.Controls.Add(Me.cmdQinputA)
        Me.Controls.Add(Me.cmbQPortA)
        Me.Controls.Add(Me.cmbQPort)
        Me.Controls.Add(Me.cmdQinput)
        Me.Controls.Add(Me.cmdIinput)
        Me.Controls.Add(Me.cmdBitOff)
        Me.Controls.Add(Me.cmdBitOn)
        Me.Controls.Add(Me.cmdByteOut)
        Me.Controls.Add(Me.cmbInPort)
        Me.Controls.Add(Me.cmbBtOffPT)
        Me.Controls.Add(Me.cmbBtOnPT)
        Me.Controls.Add(Me.cmbByteDT)
        Me.Controls.Add(Me.cmbBtOffBT)
        Me.Controls.Add(Me.cmbBtOnBT)
        Me.Controls.Add(Me.cmbBytePT)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdOpen)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me._lblPtA_3)
        Me.Controls.Add(Me.lblSelA)
        Me.Controls.Add(Me._lblPtA_4)
        Me.Controls.Add(Me._lblPtA_5)
        Me.Controls.Add(Me._lblPtA_6)
        Me.Controls.Add(Me.Label50A)
        Me.Controls.Add(Me.lblConfA)
        Me.Controls.Add(Me.Label2A)
        Me.Controls.Add(Me.Label29A)
        Me.Controls.Add(Me.Label5A)
        Me.Controls.Add(Me.Label6A)
        Me.Controls.Add(Me.Label7A)
        Me.Controls.Add(Me.lblInpDataA)
        Me.Controls.Add(Me.Label10A)
        Me.Controls.Add(Me.Label11A)
        Me.Controls.Add(Me.lblQDataA)
        Me.Controls.Add(Me._lblIONA_4)
        Me.Controls.Add(Me._lblIONA_5)
        Me.Controls.Add(Me._lblIONA_3)
        Me.Controls.Add(Me._lblIONA_2)
        Me.Controls.Add(Me._lblOrderA_0)
        Me.Controls.Add(Me._lblOrderA_1)
        Me.Controls.Add(Me._lblOrderA_2)
        Me.Controls.Add(Me._lblOrderA_3)
        Me.Controls.Add(Me._LblOMskA_2)
        Me.Controls.Add(Me._LblOMskA_3)
        Me.Controls.Add(Me._lblOrderA_4)
        Me.Controls.Add(Me._lblOrderA_5)
        Me.Controls.Add(Me._lblOrderA_6)
        Me.Controls.Add(Me._lblOrderA_7)
        Me.Controls.Add(Me._lblOrderA_8)
        Me.Controls.Add(Me._lblOrderA_9)
        Me.Controls.Add(Me._lblOrderA_10)
        Me.Controls.Add(Me._lblOrderA_11)
        Me.Controls.Add(Me._lblOrderA_12)
        Me.Controls.Add(Me._lblOrderA_13)
        Me.Controls.Add(Me._lblOrderA_14)
        Me.Controls.Add(Me._lblOrderA_15)
        Me.Controls.Add(Me._lblION_5)
        Me.Controls.Add(Me._lblION_4)
        Me.Controls.Add(Me.lblQData)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lblInpData)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblSel)
        Me.Controls.Add(Me._lblION_3)
        Me.Controls.Add(Me._lblION_2)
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
        Me.Controls.Add(Me._LblOMsk_3)
        Me.Controls.Add(Me._LblOMsk_2)
        Me.Controls.Add(Me.lblConf)
        Me.Controls.Add(Me._lblOrder_3)
        Me.Controls.Add(Me._lblOrder_2)
        Me.Controls.Add(Me._lblOrder_1)
        Me.Controls.Add(Me._lblOrder_0)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(11, 30)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUsbIO3Main"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = " Monitor for USB-IO3 & USB-IO3-A (by WinUSB)"
        Me.Frame1.ResumeLayout(False)
        CType(Me.LblOMsk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblOMskA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblION, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIONA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInpA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOrderA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOutA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPtA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optPort, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optPortA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
