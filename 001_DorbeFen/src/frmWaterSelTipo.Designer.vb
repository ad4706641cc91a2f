<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmWaterSelTipo
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()>
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()>
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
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
	Public WithEvents _labTipoParam_2 As System.Windows.Forms.Label
	Public WithEvents _labTipoParam_1 As System.Windows.Forms.Label
	Public WithEvents _labTipoParam_0 As System.Windows.Forms.Label
	Public WithEvents labTipoParam As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		components = New System.ComponentModel.Container()
		ToolTip1 = New System.Windows.Forms.ToolTip(components)
		butApplica = New System.Windows.Forms.Button()
		butAnnulla = New System.Windows.Forms.Button()
		_labTipoParam_2 = New System.Windows.Forms.Label()
		_labTipoParam_1 = New System.Windows.Forms.Label()
		_labTipoParam_0 = New System.Windows.Forms.Label()
		labTipoParam = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		CType(labTipoParam, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		butApplica.BackColor = System.Drawing.SystemColors.GrayText
		butApplica.Cursor = System.Windows.Forms.Cursors.Default
		butApplica.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		butApplica.ForeColor = System.Drawing.SystemColors.ControlText
		butApplica.Location = New System.Drawing.Point(5, 164)
		butApplica.Name = "butApplica"
		butApplica.RightToLeft = System.Windows.Forms.RightToLeft.No
		butApplica.Size = New System.Drawing.Size(82, 31)
		butApplica.TabIndex = 4
		butApplica.Text = "&OK"
		butApplica.UseVisualStyleBackColor = False
		butAnnulla.BackColor = System.Drawing.SystemColors.GrayText
		butAnnulla.Cursor = System.Windows.Forms.Cursors.Default
		butAnnulla.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		butAnnulla.ForeColor = System.Drawing.SystemColors.ControlText
		butAnnulla.Location = New System.Drawing.Point(207, 164)
		butAnnulla.Name = "butAnnulla"
		butAnnulla.RightToLeft = System.Windows.Forms.RightToLeft.No
		butAnnulla.Size = New System.Drawing.Size(82, 31)
		butAnnulla.TabIndex = 0
		butAnnulla.Text = "&Annulla"
		butAnnulla.UseVisualStyleBackColor = False
		_labTipoParam_2.BackColor = System.Drawing.SystemColors.GrayText
		_labTipoParam_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_labTipoParam_2.Cursor = System.Windows.Forms.Cursors.Default
		_labTipoParam_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_labTipoParam_2.ForeColor = System.Drawing.SystemColors.ControlText
		labTipoParam.SetIndex(_labTipoParam_2, CType(2, Short))
		_labTipoParam_2.Location = New System.Drawing.Point(5, 105)
		_labTipoParam_2.Name = "_labTipoParam_2"
		_labTipoParam_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		_labTipoParam_2.Size = New System.Drawing.Size(284, 48)
		_labTipoParam_2.TabIndex = 3
		_labTipoParam_2.Text = "Con Tempi di Sosta"
		_labTipoParam_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		_labTipoParam_1.BackColor = System.Drawing.SystemColors.Window
		_labTipoParam_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_labTipoParam_1.Cursor = System.Windows.Forms.Cursors.Default
		_labTipoParam_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_labTipoParam_1.ForeColor = System.Drawing.SystemColors.ControlText
		labTipoParam.SetIndex(_labTipoParam_1, CType(1, Short))
		_labTipoParam_1.Location = New System.Drawing.Point(5, 57)
		_labTipoParam_1.Name = "_labTipoParam_1"
		_labTipoParam_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_labTipoParam_1.Size = New System.Drawing.Size(284, 48)
		_labTipoParam_1.TabIndex = 2
		_labTipoParam_1.Text = "Con Foratura Dinamica"
		_labTipoParam_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		_labTipoParam_0.BackColor = System.Drawing.SystemColors.GrayText
		_labTipoParam_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_labTipoParam_0.Cursor = System.Windows.Forms.Cursors.Default
		_labTipoParam_0.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_labTipoParam_0.ForeColor = System.Drawing.SystemColors.WindowText
		labTipoParam.SetIndex(_labTipoParam_0, CType(0, Short))
		_labTipoParam_0.Location = New System.Drawing.Point(5, 9)
		_labTipoParam_0.Name = "_labTipoParam_0"
		_labTipoParam_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_labTipoParam_0.Size = New System.Drawing.Size(284, 48)
		_labTipoParam_0.TabIndex = 1
		_labTipoParam_0.Text = "Pressione Fissa"
		_labTipoParam_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.AcceptButton = butApplica
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.GrayText
		Me.ClientSize = New System.Drawing.Size(293, 207)
		Me.ControlBox = False
		Me.Controls.Add(butApplica)
		Me.Controls.Add(butAnnulla)
		Me.Controls.Add(_labTipoParam_2)
		Me.Controls.Add(_labTipoParam_1)
		Me.Controls.Add(_labTipoParam_0)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.KeyPreview = True
		Me.Location = New System.Drawing.Point(3, 21)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmWaterSelTipo"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "sel tipo taglio"
		CType(labTipoParam, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
