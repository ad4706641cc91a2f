' Declares the fields of a diagnostics form: a tooltip, a group box, a set of labels, and three
' public fields that other code can read or set. With Option Strict Off, narrowing conversions and
' late-bound member calls compile without explicit casts.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmCylevanDiag
	Inherits System.Windows.Forms.Form

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' WithEvents lets event handlers attach to these controls through Handles clauses.
	''' </summary>
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents labErrorCode As System.Windows.Forms.Label
	Friend WithEvents labHardFault As System.Windows.Forms.Label
	Friend WithEvents labMarkAck As System.Windows.Forms.Label
	Friend WithEvents labSpotAck As System.Windows.Forms.Label
	Friend WithEvents labCornerAck As System.Windows.Forms.Label
	Friend WithEvents labPilotArcActive As System.Windows.Forms.Label
	Friend WithEvents labArcTransferred As System.Windows.Forms.Label
	Friend WithEvents labConsoleReady As System.Windows.Forms.Label
	Friend WithEvents labPurgeActive As System.Windows.Forms.Label
	Friend WithEvents labSecCutAct As System.Windows.Forms.Label
	Friend WithEvents labSecPreAct As System.Windows.Forms.Label
	Friend WithEvents labPlasmaCutAct As System.Windows.Forms.Label
	Friend WithEvents labPlasmaPreAct As System.Windows.Forms.Label
	Friend WithEvents labProtocolMode As System.Windows.Forms.Label
	Friend WithEvents labCommunicationReady As System.Windows.Forms.Label
	Friend WithEvents labPowerSourceReady As System.Windows.Forms.Label
	Friend WithEvents labMainCurrent As System.Windows.Forms.Label
	Friend WithEvents labProcActive As System.Windows.Forms.Label
	Friend WithEvents labRunAck As System.Windows.Forms.Label
	Friend WithEvents labCurrentFlow As System.Windows.Forms.Label

	''' <summary>
	''' Short is a 16-bit signed type, so assigning a value outside -32768 to 32767 raises an
	''' overflow at run time.
	''' </summary>
	Public nGenCylevan As Short
	Public nPreviousTabDiag As Short
	''' <summary>
	''' Because this field is typed as Object, it can hold any value, and member access on it is
	''' resolved only at run time.
	''' </summary>
	Public mEditBackColorNormal_C As Object
End Class
