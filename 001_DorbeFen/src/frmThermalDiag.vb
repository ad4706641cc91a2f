' Declares part of a designer-generated form that holds a tooltip and two public Short fields,
' which other code can read or set.
Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmThermalDiag
    Inherits System.Windows.Forms.Form
  '----------------------------------------------------------------------------------------------------
  ' Descrizione:  visualizzazione dati servizio
  ' Data:         27 Ottobre 2010
  ' ---------------------------------------------------------------------------------------------------
#Region "Windows Form Designer generated code "
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
#End Region
  ''' <summary>
  ''' Both Short fields start at zero until something assigns them.
  ''' </summary>
  Public nGenTherm As Short
  Public nPreviousTabDiag As Short
End Class
