<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmUsbIO3Main
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' The base Form constructor runs before InitializeComponent, so the controls are created on an
	''' initialized form.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' The component container is released only on an explicit dispose, not during
		' finalization, when its managed objects may already be gone.
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base form is disposed in both cases, so its own resources are released either way.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents _optPortA_0 As System.Windows.Forms.RadioButton
	Public WithEvents _optPortA_1 As System.Windows.Forms.RadioButton
	Public WithEvents _optPortA_2 As System.Windows.Forms.RadioButton
	Public WithEvents _optPortA_3 As System.Windows.Forms.RadioButton
	Public WithEvents TimIOMA As System.Windows.Forms.Timer
	Public WithEvents cmdOpenA As System.Windows.Forms.Button
	Public WithEvents cmdCloseA As System.Windows.Forms.Button
	Public WithEvents cmbBytePTA As System.Windows.Forms.ComboBox
#End Region
	Dim FrmWidth As Short
	Dim FrmHeight As Short
	Dim SELBD As Short
	''' <summary>
	''' VB array bounds are inclusive, so this holds 3 by 5 = 15 Short values, indexed 0 to 2 and 0
	''' to 4.
	''' </summary>
	Dim PTNUM(2, 4) As Short
	Dim SELBDA As Short
	''' <summary>
	''' Declared separately, with the same 3 by 5 shape as PTNUM.
	''' </summary>
	Dim PTNUMA(2, 4) As Short

End Class
