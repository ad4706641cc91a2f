<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWaterSelValori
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
	Public WithEvents _txtValue_5 As System.Windows.Forms.TextBox
	Public WithEvents _txtValue_4 As System.Windows.Forms.TextBox
	Public WithEvents _txtValue_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtValue_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtValue_1 As System.Windows.Forms.TextBox
	Public WithEvents butAnnulla As System.Windows.Forms.Button
	Public WithEvents _labUnita_5 As System.Windows.Forms.Label
	Public WithEvents _labUnita_4 As System.Windows.Forms.Label
	Public WithEvents _labUnita_3 As System.Windows.Forms.Label
	Public WithEvents _labUnita_2 As System.Windows.Forms.Label
	Public WithEvents _labUnita_1 As System.Windows.Forms.Label
	Public WithEvents _labValue_5 As System.Windows.Forms.Label
	Public WithEvents _labValue_4 As System.Windows.Forms.Label
	Public WithEvents _labValue_3 As System.Windows.Forms.Label
	Public WithEvents _labValue_2 As System.Windows.Forms.Label
	Public WithEvents _labValue_1 As System.Windows.Forms.Label
	Public WithEvents labUnita As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents labValue As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents txtValue As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.butApplica = New System.Windows.Forms.Button()
        Me._txtValue_5 = New System.Windows.Forms.TextBox()
        Me._txtValue_4 = New System.Windows.Forms.TextBox()
        Me._txtValue_3 = New System.Windows.Forms.TextBox()
        Me._txtValue_2 = New System.Windows.Forms.TextBox()
        Me._txtValue_1 = New System.Windows.Forms.TextBox()
        Me.butAnnulla = New System.Windows.Forms.Button()
        Me._labUnita_5 = New System.Windows.Forms.Label()
        Me._labUnita_4 = New System.Windows.Forms.Label()
        Me._labUnita_3 = New System.Windows.Forms.Label()
        Me._labUnita_2 = New System.Windows.Forms.Label()
        Me._labUnita_1 = New System.Windows.Forms.Label()
        Me._labValue_5 = New System.Windows.Forms.Label()
        Me._labValue_4 = New System.Windows.Forms.Label()
        Me._labValue_3 = New System.Windows.Forms.Label()
        Me._labValue_2 = New System.Windows.Forms.Label()
        Me._labValue_1 = New System.Windows.Forms.Label()
        Me.labUnita = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labValue = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.txtValue = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        CType(Me.labUnita, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'butApplica
        '
        Me.butApplica.BackColor = System.Drawing.SystemColors.GrayText
        Me.butApplica.Cursor = System.Windows.Forms.Cursors.Default
        Me.butApplica.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butApplica.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butApplica.Location = New System.Drawing.Point(22, 194)
        Me.butApplica.Name = "butApplica"
        Me.butApplica.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butApplica.Size = New System.Drawing.Size(82, 31)
        Me.butApplica.TabIndex = 5
        Me.butApplica.Text = "&OK"
        Me.butApplica.UseVisualStyleBackColor = False
        '
        '_txtValue_5
        '
        Me._txtValue_5.AcceptsReturn = True
        Me._txtValue_5.BackColor = System.Drawing.SystemColors.Window
        Me._txtValue_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._txtValue_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtValue_5.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtValue_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue.SetIndex(Me._txtValue_5, CType(5, Short))
        Me._txtValue_5.Location = New System.Drawing.Point(43, 127)
        Me._txtValue_5.MaxLength = 0
        Me._txtValue_5.Name = "_txtValue_5"
        Me._txtValue_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtValue_5.Size = New System.Drawing.Size(115, 31)
        Me._txtValue_5.TabIndex = 4
        Me._txtValue_5.Text = "0.000"
        Me._txtValue_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtValue_4
        '
        Me._txtValue_4.AcceptsReturn = True
        Me._txtValue_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtValue_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._txtValue_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtValue_4.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtValue_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue.SetIndex(Me._txtValue_4, CType(4, Short))
        Me._txtValue_4.Location = New System.Drawing.Point(43, 96)
        Me._txtValue_4.MaxLength = 0
        Me._txtValue_4.Name = "_txtValue_4"
        Me._txtValue_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtValue_4.Size = New System.Drawing.Size(115, 31)
        Me._txtValue_4.TabIndex = 3
        Me._txtValue_4.Text = "0.000"
        Me._txtValue_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtValue_3
        '
        Me._txtValue_3.AcceptsReturn = True
        Me._txtValue_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtValue_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._txtValue_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtValue_3.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtValue_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue.SetIndex(Me._txtValue_3, CType(3, Short))
        Me._txtValue_3.Location = New System.Drawing.Point(43, 65)
        Me._txtValue_3.MaxLength = 0
        Me._txtValue_3.Name = "_txtValue_3"
        Me._txtValue_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtValue_3.Size = New System.Drawing.Size(115, 31)
        Me._txtValue_3.TabIndex = 2
        Me._txtValue_3.Text = "0.000"
        Me._txtValue_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtValue_2
        '
        Me._txtValue_2.AcceptsReturn = True
        Me._txtValue_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtValue_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._txtValue_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtValue_2.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtValue_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue.SetIndex(Me._txtValue_2, CType(2, Short))
        Me._txtValue_2.Location = New System.Drawing.Point(43, 34)
        Me._txtValue_2.MaxLength = 0
        Me._txtValue_2.Name = "_txtValue_2"
        Me._txtValue_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtValue_2.Size = New System.Drawing.Size(115, 31)
        Me._txtValue_2.TabIndex = 1
        Me._txtValue_2.Text = "0.000"
        Me._txtValue_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtValue_1
        '
        Me._txtValue_1.AcceptsReturn = True
        Me._txtValue_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtValue_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._txtValue_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtValue_1.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtValue_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue.SetIndex(Me._txtValue_1, CType(1, Short))
        Me._txtValue_1.Location = New System.Drawing.Point(43, 3)
        Me._txtValue_1.MaxLength = 0
        Me._txtValue_1.Name = "_txtValue_1"
        Me._txtValue_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtValue_1.Size = New System.Drawing.Size(115, 31)
        Me._txtValue_1.TabIndex = 0
        Me._txtValue_1.Text = "0.000"
        Me._txtValue_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'butAnnulla
        '
        Me.butAnnulla.BackColor = System.Drawing.SystemColors.GrayText
        Me.butAnnulla.Cursor = System.Windows.Forms.Cursors.Default
        Me.butAnnulla.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butAnnulla.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butAnnulla.Location = New System.Drawing.Point(126, 194)
        Me.butAnnulla.Name = "butAnnulla"
        Me.butAnnulla.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butAnnulla.Size = New System.Drawing.Size(82, 31)
        Me.butAnnulla.TabIndex = 6
        Me.butAnnulla.Text = "&Annulla"
        Me.butAnnulla.UseVisualStyleBackColor = False
        '
        '_labUnita_5
        '
        Me._labUnita_5.BackColor = System.Drawing.SystemColors.GrayText
        Me._labUnita_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._labUnita_5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labUnita_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labUnita.SetIndex(Me._labUnita_5, CType(5, Short))
        Me._labUnita_5.Location = New System.Drawing.Point(155, 127)
        Me._labUnita_5.Name = "_labUnita_5"
        Me._labUnita_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labUnita_5.Size = New System.Drawing.Size(67, 31)
        Me._labUnita_5.TabIndex = 16
        Me._labUnita_5.Text = "mm/mim"
        Me._labUnita_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_labUnita_4
        '
        Me._labUnita_4.BackColor = System.Drawing.SystemColors.GrayText
        Me._labUnita_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labUnita_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labUnita_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labUnita.SetIndex(Me._labUnita_4, CType(4, Short))
        Me._labUnita_4.Location = New System.Drawing.Point(155, 96)
        Me._labUnita_4.Name = "_labUnita_4"
        Me._labUnita_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labUnita_4.Size = New System.Drawing.Size(67, 31)
        Me._labUnita_4.TabIndex = 15
        Me._labUnita_4.Text = "mm/mim"
        Me._labUnita_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_labUnita_3
        '
        Me._labUnita_3.BackColor = System.Drawing.SystemColors.GrayText
        Me._labUnita_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labUnita_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labUnita_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labUnita.SetIndex(Me._labUnita_3, CType(3, Short))
        Me._labUnita_3.Location = New System.Drawing.Point(155, 65)
        Me._labUnita_3.Name = "_labUnita_3"
        Me._labUnita_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labUnita_3.Size = New System.Drawing.Size(67, 31)
        Me._labUnita_3.TabIndex = 14
        Me._labUnita_3.Text = "mm/mim"
        Me._labUnita_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_labUnita_2
        '
        Me._labUnita_2.BackColor = System.Drawing.SystemColors.GrayText
        Me._labUnita_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labUnita_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labUnita_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labUnita.SetIndex(Me._labUnita_2, CType(2, Short))
        Me._labUnita_2.Location = New System.Drawing.Point(155, 34)
        Me._labUnita_2.Name = "_labUnita_2"
        Me._labUnita_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labUnita_2.Size = New System.Drawing.Size(67, 31)
        Me._labUnita_2.TabIndex = 13
        Me._labUnita_2.Text = "mm/mim"
        Me._labUnita_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_labUnita_1
        '
        Me._labUnita_1.BackColor = System.Drawing.SystemColors.GrayText
        Me._labUnita_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labUnita_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labUnita_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labUnita.SetIndex(Me._labUnita_1, CType(1, Short))
        Me._labUnita_1.Location = New System.Drawing.Point(155, 3)
        Me._labUnita_1.Name = "_labUnita_1"
        Me._labUnita_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labUnita_1.Size = New System.Drawing.Size(67, 31)
        Me._labUnita_1.TabIndex = 12
        Me._labUnita_1.Text = "mm/mim"
        Me._labUnita_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_labValue_5
        '
        Me._labValue_5.BackColor = System.Drawing.SystemColors.GrayText
        Me._labValue_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._labValue_5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labValue_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labValue.SetIndex(Me._labValue_5, CType(5, Short))
        Me._labValue_5.Location = New System.Drawing.Point(12, 127)
        Me._labValue_5.Name = "_labValue_5"
        Me._labValue_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labValue_5.Size = New System.Drawing.Size(27, 31)
        Me._labValue_5.TabIndex = 11
        Me._labValue_5.Text = "Q5"
        Me._labValue_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_labValue_4
        '
        Me._labValue_4.BackColor = System.Drawing.SystemColors.GrayText
        Me._labValue_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labValue_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labValue_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labValue.SetIndex(Me._labValue_4, CType(4, Short))
        Me._labValue_4.Location = New System.Drawing.Point(12, 96)
        Me._labValue_4.Name = "_labValue_4"
        Me._labValue_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labValue_4.Size = New System.Drawing.Size(27, 31)
        Me._labValue_4.TabIndex = 10
        Me._labValue_4.Text = "Q4"
        Me._labValue_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_labValue_3
        '
        Me._labValue_3.BackColor = System.Drawing.SystemColors.GrayText
        Me._labValue_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labValue_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labValue_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labValue.SetIndex(Me._labValue_3, CType(3, Short))
        Me._labValue_3.Location = New System.Drawing.Point(12, 65)
        Me._labValue_3.Name = "_labValue_3"
        Me._labValue_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labValue_3.Size = New System.Drawing.Size(27, 31)
        Me._labValue_3.TabIndex = 9
        Me._labValue_3.Text = "Q3"
        Me._labValue_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_labValue_2
        '
        Me._labValue_2.BackColor = System.Drawing.SystemColors.GrayText
        Me._labValue_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labValue_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labValue_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labValue.SetIndex(Me._labValue_2, CType(2, Short))
        Me._labValue_2.Location = New System.Drawing.Point(12, 34)
        Me._labValue_2.Name = "_labValue_2"
        Me._labValue_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labValue_2.Size = New System.Drawing.Size(27, 31)
        Me._labValue_2.TabIndex = 8
        Me._labValue_2.Text = "Q2"
        Me._labValue_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_labValue_1
        '
        Me._labValue_1.BackColor = System.Drawing.SystemColors.GrayText
        Me._labValue_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labValue_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labValue_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labValue.SetIndex(Me._labValue_1, CType(1, Short))
        Me._labValue_1.Location = New System.Drawing.Point(12, 3)
        Me._labValue_1.Name = "_labValue_1"
        Me._labValue_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labValue_1.Size = New System.Drawing.Size(27, 31)
        Me._labValue_1.TabIndex = 7
        Me._labValue_1.Text = "Q1"
        Me._labValue_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmWaterSelValori
        '
        Me.AcceptButton = Me.butApplica
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GrayText
        Me.ClientSize = New System.Drawing.Size(220, 237)
        Me.ControlBox = False
        Me.Controls.Add(Me.butApplica)
        Me.Controls.Add(Me._txtValue_5)
        Me.Controls.Add(Me._txtValue_4)
        Me.Controls.Add(Me._txtValue_3)
        Me.Controls.Add(Me._txtValue_2)
        Me.Controls.Add(Me._txtValue_1)
        Me.Controls.Add(Me.butAnnulla)
        Me.Controls.Add(Me._labUnita_5)
        Me.Controls.Add(Me._labUnita_4)
        Me.Controls.Add(Me._labUnita_3)
        Me.Controls.Add(Me._labUnita_2)
        Me.Controls.Add(Me._labUnita_1)
        Me.Controls.Add(Me._labValue_5)
        Me.Controls.Add(Me._labValue_4)
        Me.Controls.Add(Me._labValue_3)
        Me.Controls.Add(Me._labValue_2)
        Me.Controls.Add(Me._labValue_1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(3, 21)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWaterSelValori"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "sel valore"
        CType(Me.labUnita, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
