Partial Class frmUsbIO3Main
    Inherits System.Windows.Forms.Form

    Public WithEvents lblInpA As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblOrder As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblOrderA As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblOut As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblOutA As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblPt As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblPtA As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents optPort As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents optPortA As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
End Class
