<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWaterSelAbrasivo
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents butApplica As System.Windows.Forms.Button
	Public WithEvents butAnnulla As System.Windows.Forms.Button
    Public WithEvents _labAbrasivo_2 As System.Windows.Forms.Label
    Public WithEvents _labAbrasivo_1 As System.Windows.Forms.Label
    Public WithEvents _labAbrasivo_0 As System.Windows.Forms.Label
    Public WithEvents labAbrasivo As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.butApplica = New System.Windows.Forms.Button
        Me.butAnnulla = New System.Windows.Forms.Button
        Me._labAbrasivo_2 = New System.Windows.Forms.Label
        Me._labAbrasivo_1 = New System.Windows.Forms.Label
        Me._labAbrasivo_0 = New System.Windows.Forms.Label
        Me.labAbrasivo = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        CType(Me.labAbrasivo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'butApplica
        '
        Me.butApplica.BackColor = System.Drawing.SystemColors.GrayText
        Me.butApplica.Cursor = System.Windows.Forms.Cursors.Default
        Me.butApplica.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butApplica.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butApplica.Location = New System.Drawing.Point(5, 121)
        Me.butApplica.Name = "butApplica"
        Me.butApplica.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butApplica.Size = New System.Drawing.Size(82, 31)
        Me.butApplica.TabIndex = 4
        Me.butApplica.Text = "&OK"
        Me.butApplica.UseVisualStyleBackColor = False
        '
        'butAnnulla
        '
        Me.butAnnulla.BackColor = System.Drawing.SystemColors.GrayText
        Me.butAnnulla.Cursor = System.Windows.Forms.Cursors.Default
        Me.butAnnulla.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butAnnulla.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butAnnulla.Location = New System.Drawing.Point(207, 121)
        Me.butAnnulla.Name = "butAnnulla"
        Me.butAnnulla.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butAnnulla.Size = New System.Drawing.Size(82, 31)
        Me.butAnnulla.TabIndex = 0
        Me.butAnnulla.Text = "&Annulla"
        Me.butAnnulla.UseVisualStyleBackColor = False
        '
        '_labAbrasivo_2
        '
        Me._labAbrasivo_2.BackColor = System.Drawing.SystemColors.GrayText
        Me._labAbrasivo_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._labAbrasivo_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labAbrasivo_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labAbrasivo_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labAbrasivo.SetIndex(Me._labAbrasivo_2, CType(2, Short))
        Me._labAbrasivo_2.Location = New System.Drawing.Point(5, 57)
        Me._labAbrasivo_2.Name = "_labAbrasivo_2"
        Me._labAbrasivo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labAbrasivo_2.Size = New System.Drawing.Size(284, 48)
        Me._labAbrasivo_2.TabIndex = 3
        Me._labAbrasivo_2.Text = "Con Abrasivo"
        Me._labAbrasivo_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_labAbrasivo_1
        '
        Me._labAbrasivo_1.BackColor = System.Drawing.SystemColors.Window
        Me._labAbrasivo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._labAbrasivo_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labAbrasivo_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labAbrasivo_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labAbrasivo.SetIndex(Me._labAbrasivo_1, CType(1, Short))
        Me._labAbrasivo_1.Location = New System.Drawing.Point(5, 9)
        Me._labAbrasivo_1.Name = "_labAbrasivo_1"
        Me._labAbrasivo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labAbrasivo_1.Size = New System.Drawing.Size(284, 48)
        Me._labAbrasivo_1.TabIndex = 2
        Me._labAbrasivo_1.Text = "Senza Abrasivo"
        Me._labAbrasivo_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_labAbrasivo_0
        '
        Me._labAbrasivo_0.BackColor = System.Drawing.Color.Red
        Me._labAbrasivo_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._labAbrasivo_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._labAbrasivo_0.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labAbrasivo_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labAbrasivo.SetIndex(Me._labAbrasivo_0, CType(0, Short))
        Me._labAbrasivo_0.Location = New System.Drawing.Point(-3, 121)
        Me._labAbrasivo_0.Name = "_labAbrasivo_0"
        Me._labAbrasivo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labAbrasivo_0.Size = New System.Drawing.Size(284, 12)
        Me._labAbrasivo_0.TabIndex = 1
        Me._labAbrasivo_0.Text = "Da Codice ISO"
        Me._labAbrasivo_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._labAbrasivo_0.Visible = False
        '
        'frmWaterSelAbrasivo
        '
        Me.AcceptButton = Me.butApplica
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GrayText
        Me.ClientSize = New System.Drawing.Size(293, 164)
        Me.ControlBox = False
        Me.Controls.Add(Me.butApplica)
        Me.Controls.Add(Me.butAnnulla)
        Me.Controls.Add(Me._labAbrasivo_2)
        Me.Controls.Add(Me._labAbrasivo_1)
        Me.Controls.Add(Me._labAbrasivo_0)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(3, 21)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWaterSelAbrasivo"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "sel abrasivo"
        CType(Me.labAbrasivo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
