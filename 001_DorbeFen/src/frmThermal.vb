' Declares part of a designer-generated Windows form, holding a tooltip, a status-strip label and
' a public Short field.
Option Strict On
Option Explicit On
Imports VB = Microsoft.VisualBasic

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class frmThermal
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' WithEvents lets Handles clauses in this class attach to the label's events.
    ''' </summary>
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
#End Region

    ''' <summary>
    ''' Starts at zero when the form is created and holds values from -32768 to 32767.
    ''' </summary>
    Public nPreviousTabThermal As Short
End Class
