' Declares a Windows form's designer-held tooltip and status label, plus one public Short field
' that any code in the program can read or set.
Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmKjellberg
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
#End Region
	''' <summary>
	''' Public and unset here, so it starts at zero.
	''' </summary>
	Public nPreviousTabKjellberg As Short

End Class
