Option Strict Off
Option Explicit On

Imports DorbeFen.EnumDefinitions.ModbusCommunication
Imports DorbeFen.EnumDefinitions.ProjectType
Imports DorbeFen.KjellbergCommand
Imports System.Drawing
Imports Microsoft.VisualBasic.FileIO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmKjellbergMonitor
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	'Required by the Windows Form Designer
	''' <summary>
	''' These declarations sit in the region the Windows Forms designer rewrites, so a hand edit
	''' here can be lost the next time the form is saved in the designer.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
#End Region

	' Variabili globali della Form
	'--------------------------------------------------------------------------------
	Public nGenTherm As Short
	''' <summary>
	''' This is an instance field, so it starts at 0 in every new frmKjellbergMonitor and is lost
	''' when that form is disposed. Remembering the last tab across forms needs the value copied in
	''' and out by the caller. A Short value larger than the number of tab pages is not a valid tab
	''' to select.
	''' </summary>
	Public nPreviousTabDiag As Short                                               'Identifica l'ultimo tab di diagnostica usato per ogni tipo di tourch, così, quando una nuova Form con i tabcontrol prende il focus, possiamo mostrare l'ultimo tab usato

End Class
