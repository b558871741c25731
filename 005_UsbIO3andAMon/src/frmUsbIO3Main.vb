<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmUsbIO3Main
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Every WithEvents control field below stays Nothing until InitializeComponent runs, so no
	''' code may touch a control before this call returns.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is True only for an explicit Dispose call, not for finalization. The container
		' is released only then, because during finalization its managed objects may already have
		' been collected.
		If Disposing Then
			' The container field is tested because it can still be Nothing when Dispose runs.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base call runs whether Disposing is True or False, so the window handle and child
		' controls are always released.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' Although these fields are Public, the class is Friend, so they can be reached only within
	''' this assembly.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' Each WithEvents field rewires its Handles clauses when it is reassigned. Replacing a control
	''' this way moves its handlers to the new instance.
	''' </summary>
	Public WithEvents _optPortA_0 As System.Windows.Forms.RadioButton
	Public WithEvents _optPortA_1 As System.Windows.Forms.RadioButton
	Public WithEvents _optPortA_2 As System.Windows.Forms.RadioButton
	Public WithEvents _optPortA_3 As System.Windows.Forms.RadioButton
	''' <summary>
	''' A Windows Forms Timer raises Tick on the UI thread, so its handler can update labels
	''' directly. A slow handler will freeze the window.
	''' </summary>
	Public WithEvents TimIOMA As System.Windows.Forms.Timer
	Public WithEvents cmdOpenA As System.Windows.Forms.Button
	Public WithEvents cmdCloseA As System.Windows.Forms.Button
	Public WithEvents cmbBytePTA As System.Windows.Forms.ComboBox
#End Region
	''' <summary>
	''' Short limits these values to the range -32768 to 32767.
	''' </summary>
	Dim FrmWidth As Short
	Dim FrmHeight As Short
	Dim SELBD As Short
	''' <summary>
	''' Visual Basic array bounds are upper bounds, so this declares indexes 0 to 2 by 0 to 4, which
	''' is 3 × 5 = 15 elements, not 2 × 4 = 8.
	''' </summary>
	Dim PTNUM(2, 4) As Short
	Dim SELBDA As Short
	''' <summary>
	''' This array has the same 3 × 5 shape as PTNUM. Code that indexes both with the same
	''' subscripts relies on the two shapes staying equal.
	''' </summary>
	Dim PTNUMA(2, 4) As Short

End Class
