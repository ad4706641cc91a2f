' Declares one part of a designer-generated form holding a component container, a tooltip and a
' short tab field.
Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmCylevan
	Inherits System.Windows.Forms.Form
	
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' Being public, this tooltip can be reached from code outside the form.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
	
	'*******************************
	'* Uso dei tabs per i modelli  *
	'*******************************
	Public nPreviousTabCylevan As Short
End Class
