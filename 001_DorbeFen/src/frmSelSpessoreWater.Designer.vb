<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmSelSpessoreWater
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
	Public WithEvents butHome As System.Windows.Forms.Button
	Public WithEvents butEnd As System.Windows.Forms.Button
	Public WithEvents butSeleziona As System.Windows.Forms.Button
	Public WithEvents butGIU As System.Windows.Forms.Button
	Public WithEvents butSU As System.Windows.Forms.Button
	Public WithEvents butAnnulla As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelSpessoreWater))
Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
Me.butHome = New System.Windows.Forms.Button
Me.butEnd = New System.Windows.Forms.Button
Me.butSeleziona = New System.Windows.Forms.Button
Me.butGIU = New System.Windows.Forms.Button
Me.butSU = New System.Windows.Forms.Button
Me.butAnnulla = New System.Windows.Forms.Button
Me.fGridSpessore = New AxMSHierarchicalFlexGridLib.AxMSHFlexGrid
CType(Me.fGridSpessore, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SuspendLayout()
'
'butHome
'
Me.butHome.BackColor = System.Drawing.SystemColors.GrayText
Me.butHome.Cursor = System.Windows.Forms.Cursors.Default
Me.butHome.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.butHome.ForeColor = System.Drawing.SystemColors.ControlText
Me.butHome.Location = New System.Drawing.Point(115, 9)
Me.butHome.Name = "butHome"
Me.butHome.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.butHome.Size = New System.Drawing.Size(64, 34)
Me.butHome.TabIndex = 6
Me.butHome.Text = "&Top"
Me.butHome.UseVisualStyleBackColor = False
'
'butEnd
'
Me.butEnd.BackColor = System.Drawing.SystemColors.GrayText
Me.butEnd.Cursor = System.Windows.Forms.Cursors.Default
Me.butEnd.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.butEnd.ForeColor = System.Drawing.SystemColors.ControlText
Me.butEnd.Location = New System.Drawing.Point(115, 237)
Me.butEnd.Name = "butEnd"
Me.butEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.butEnd.Size = New System.Drawing.Size(64, 34)
Me.butEnd.TabIndex = 5
Me.butEnd.Text = "&End"
Me.butEnd.UseVisualStyleBackColor = False
'
'butSeleziona
'
Me.butSeleziona.BackColor = System.Drawing.SystemColors.GrayText
Me.butSeleziona.Cursor = System.Windows.Forms.Cursors.Default
Me.butSeleziona.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.butSeleziona.ForeColor = System.Drawing.SystemColors.ControlText
Me.butSeleziona.Location = New System.Drawing.Point(12, 276)
Me.butSeleziona.Name = "butSeleziona"
Me.butSeleziona.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.butSeleziona.Size = New System.Drawing.Size(82, 34)
Me.butSeleziona.TabIndex = 4
Me.butSeleziona.Text = "&Seleziona"
Me.butSeleziona.UseVisualStyleBackColor = False
'
'butGIU
'
Me.butGIU.BackColor = System.Drawing.SystemColors.GrayText
Me.butGIU.Cursor = System.Windows.Forms.Cursors.Default
Me.butGIU.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.butGIU.ForeColor = System.Drawing.SystemColors.ControlText
Me.butGIU.Location = New System.Drawing.Point(115, 203)
Me.butGIU.Name = "butGIU"
Me.butGIU.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.butGIU.Size = New System.Drawing.Size(64, 34)
Me.butGIU.TabIndex = 3
Me.butGIU.Text = "&Next"
Me.butGIU.UseVisualStyleBackColor = False
'
'butSU
'
Me.butSU.BackColor = System.Drawing.SystemColors.GrayText
Me.butSU.Cursor = System.Windows.Forms.Cursors.Default
Me.butSU.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.butSU.ForeColor = System.Drawing.SystemColors.ControlText
Me.butSU.Location = New System.Drawing.Point(115, 43)
Me.butSU.Name = "butSU"
Me.butSU.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.butSU.Size = New System.Drawing.Size(64, 34)
Me.butSU.TabIndex = 2
Me.butSU.Text = "&Prev"
Me.butSU.UseVisualStyleBackColor = False
'
'butAnnulla
'
Me.butAnnulla.BackColor = System.Drawing.SystemColors.GrayText
Me.butAnnulla.Cursor = System.Windows.Forms.Cursors.Default
Me.butAnnulla.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.butAnnulla.ForeColor = System.Drawing.SystemColors.ControlText
Me.butAnnulla.Location = New System.Drawing.Point(94, 276)
Me.butAnnulla.Name = "butAnnulla"
Me.butAnnulla.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.butAnnulla.Size = New System.Drawing.Size(82, 34)
Me.butAnnulla.TabIndex = 1
Me.butAnnulla.Text = "&Annulla"
Me.butAnnulla.UseVisualStyleBackColor = False
'
'fGridSpessore
'
Me.fGridSpessore.DataSource = Nothing
Me.fGridSpessore.Location = New System.Drawing.Point(9, 9)
Me.fGridSpessore.Name = "fGridSpessore"
Me.fGridSpessore.OcxState = CType(resources.GetObject("fGridSpessore.OcxState"), System.Windows.Forms.AxHost.State)
Me.fGridSpessore.Size = New System.Drawing.Size(101, 263)
Me.fGridSpessore.TabIndex = 7
'
'frmSelSpessoreWater
'
Me.AcceptButton = Me.butSeleziona
Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackColor = System.Drawing.SystemColors.GrayText
Me.ClientSize = New System.Drawing.Size(188, 316)
Me.ControlBox = False
Me.Controls.Add(Me.fGridSpessore)
Me.Controls.Add(Me.butHome)
Me.Controls.Add(Me.butEnd)
Me.Controls.Add(Me.butSeleziona)
Me.Controls.Add(Me.butGIU)
Me.Controls.Add(Me.butSU)
Me.Controls.Add(Me.butAnnulla)
Me.Cursor = System.Windows.Forms.Cursors.Default
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
Me.KeyPreview = True
Me.Location = New System.Drawing.Point(3, 21)
Me.MaximizeBox = False
Me.MinimizeBox = False
Me.Name = "frmSelSpessoreWater"
Me.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.ShowInTaskbar = False
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
Me.Text = "Spessore"
CType(Me.fGridSpessore, System.ComponentModel.ISupportInitialize).EndInit()
Me.ResumeLayout(False)

End Sub
	Friend WithEvents fGridSpessore As AxMSHierarchicalFlexGridLib.AxMSHFlexGrid
#End Region 
End Class
