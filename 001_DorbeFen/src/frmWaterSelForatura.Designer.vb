<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWaterSelForatura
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
	Public WithEvents _txtValueForatura_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtValueForatura_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtValueForatura_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtValueForatura_0 As System.Windows.Forms.TextBox
	Public WithEvents butApplica As System.Windows.Forms.Button
	Public WithEvents butAnnulla As System.Windows.Forms.Button
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents _labForaturaParam_3 As System.Windows.Forms.Label
	Public WithEvents _labForaturaParam_2 As System.Windows.Forms.Label
	Public WithEvents _labForaturaParam_1 As System.Windows.Forms.Label
	Public WithEvents _labForaturaParam_0 As System.Windows.Forms.Label
    Public WithEvents labForaturaParam As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtValueForatura As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me._txtValueForatura_3 = New System.Windows.Forms.TextBox
        Me._txtValueForatura_2 = New System.Windows.Forms.TextBox
        Me._txtValueForatura_1 = New System.Windows.Forms.TextBox
        Me._txtValueForatura_0 = New System.Windows.Forms.TextBox
        Me.butApplica = New System.Windows.Forms.Button
        Me.butAnnulla = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me._labForaturaParam_3 = New System.Windows.Forms.Label
        Me._labForaturaParam_2 = New System.Windows.Forms.Label
        Me._labForaturaParam_1 = New System.Windows.Forms.Label
        Me._labForaturaParam_0 = New System.Windows.Forms.Label
        Me.labForaturaParam = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.txtValueForatura = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
        CType(Me.labForaturaParam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValueForatura, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_txtValueForatura_3
        '
        Me._txtValueForatura_3.AcceptsReturn = True
        Me._txtValueForatura_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtValueForatura_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtValueForatura_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtValueForatura_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValueForatura.SetIndex(Me._txtValueForatura_3, CType(3, Short))
        Me._txtValueForatura_3.Location = New System.Drawing.Point(163, 89)
        Me._txtValueForatura_3.MaxLength = 0
        Me._txtValueForatura_3.Name = "_txtValueForatura_3"
        Me._txtValueForatura_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtValueForatura_3.Size = New System.Drawing.Size(95, 27)
        Me._txtValueForatura_3.TabIndex = 3
        Me._txtValueForatura_3.Text = "0000.000"
        Me._txtValueForatura_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtValueForatura_2
        '
        Me._txtValueForatura_2.AcceptsReturn = True
        Me._txtValueForatura_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtValueForatura_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtValueForatura_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtValueForatura_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValueForatura.SetIndex(Me._txtValueForatura_2, CType(2, Short))
        Me._txtValueForatura_2.Location = New System.Drawing.Point(163, 61)
        Me._txtValueForatura_2.MaxLength = 0
        Me._txtValueForatura_2.Name = "_txtValueForatura_2"
        Me._txtValueForatura_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtValueForatura_2.Size = New System.Drawing.Size(95, 27)
        Me._txtValueForatura_2.TabIndex = 2
        Me._txtValueForatura_2.Text = "0.000"
        Me._txtValueForatura_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtValueForatura_1
        '
        Me._txtValueForatura_1.AcceptsReturn = True
        Me._txtValueForatura_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtValueForatura_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtValueForatura_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtValueForatura_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValueForatura.SetIndex(Me._txtValueForatura_1, CType(1, Short))
        Me._txtValueForatura_1.Location = New System.Drawing.Point(163, 33)
        Me._txtValueForatura_1.MaxLength = 0
        Me._txtValueForatura_1.Name = "_txtValueForatura_1"
        Me._txtValueForatura_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtValueForatura_1.Size = New System.Drawing.Size(95, 27)
        Me._txtValueForatura_1.TabIndex = 1
        Me._txtValueForatura_1.Text = "00"
        Me._txtValueForatura_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtValueForatura_0
        '
        Me._txtValueForatura_0.AcceptsReturn = True
        Me._txtValueForatura_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtValueForatura_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtValueForatura_0.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtValueForatura_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValueForatura.SetIndex(Me._txtValueForatura_0, CType(0, Short))
        Me._txtValueForatura_0.Location = New System.Drawing.Point(163, 5)
        Me._txtValueForatura_0.MaxLength = 0
        Me._txtValueForatura_0.Name = "_txtValueForatura_0"
        Me._txtValueForatura_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtValueForatura_0.Size = New System.Drawing.Size(95, 27)
        Me._txtValueForatura_0.TabIndex = 0
        Me._txtValueForatura_0.Text = "00"
        Me._txtValueForatura_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'butApplica
        '
        Me.butApplica.BackColor = System.Drawing.SystemColors.GrayText
        Me.butApplica.Cursor = System.Windows.Forms.Cursors.Default
        Me.butApplica.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butApplica.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butApplica.Location = New System.Drawing.Point(12, 126)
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
        Me.butAnnulla.Location = New System.Drawing.Point(209, 126)
        Me.butAnnulla.Name = "butAnnulla"
        Me.butAnnulla.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butAnnulla.Size = New System.Drawing.Size(82, 31)
        Me.butAnnulla.TabIndex = 5
        Me.butAnnulla.Text = "&Annulla"
        Me.butAnnulla.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.GrayText
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(260, 89)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(43, 27)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "mm/'"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.GrayText
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(260, 61)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(31, 27)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "mm"
        '
        '_labForaturaParam_3
        '
        Me._labForaturaParam_3.BackColor = System.Drawing.SystemColors.GrayText
        Me._labForaturaParam_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labForaturaParam_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labForaturaParam_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labForaturaParam.SetIndex(Me._labForaturaParam_3, CType(3, Short))
        Me._labForaturaParam_3.Location = New System.Drawing.Point(2, 89)
        Me._labForaturaParam_3.Name = "_labForaturaParam_3"
        Me._labForaturaParam_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labForaturaParam_3.Size = New System.Drawing.Size(156, 27)
        Me._labForaturaParam_3.TabIndex = 9
        Me._labForaturaParam_3.Text = "Velocità"
        Me._labForaturaParam_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labForaturaParam_2
        '
        Me._labForaturaParam_2.BackColor = System.Drawing.SystemColors.GrayText
        Me._labForaturaParam_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labForaturaParam_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labForaturaParam_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labForaturaParam.SetIndex(Me._labForaturaParam_2, CType(2, Short))
        Me._labForaturaParam_2.Location = New System.Drawing.Point(2, 61)
        Me._labForaturaParam_2.Name = "_labForaturaParam_2"
        Me._labForaturaParam_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labForaturaParam_2.Size = New System.Drawing.Size(156, 27)
        Me._labForaturaParam_2.TabIndex = 8
        Me._labForaturaParam_2.Text = "Raggio"
        Me._labForaturaParam_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labForaturaParam_1
        '
        Me._labForaturaParam_1.BackColor = System.Drawing.SystemColors.GrayText
        Me._labForaturaParam_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labForaturaParam_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labForaturaParam_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labForaturaParam.SetIndex(Me._labForaturaParam_1, CType(1, Short))
        Me._labForaturaParam_1.Location = New System.Drawing.Point(2, 33)
        Me._labForaturaParam_1.Name = "_labForaturaParam_1"
        Me._labForaturaParam_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labForaturaParam_1.Size = New System.Drawing.Size(156, 27)
        Me._labForaturaParam_1.TabIndex = 7
        Me._labForaturaParam_1.Text = "Giri Alta Pressione"
        Me._labForaturaParam_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labForaturaParam_0
        '
        Me._labForaturaParam_0.BackColor = System.Drawing.SystemColors.GrayText
        Me._labForaturaParam_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._labForaturaParam_0.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labForaturaParam_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labForaturaParam.SetIndex(Me._labForaturaParam_0, CType(0, Short))
        Me._labForaturaParam_0.Location = New System.Drawing.Point(2, 5)
        Me._labForaturaParam_0.Name = "_labForaturaParam_0"
        Me._labForaturaParam_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labForaturaParam_0.Size = New System.Drawing.Size(156, 27)
        Me._labForaturaParam_0.TabIndex = 6
        Me._labForaturaParam_0.Text = "Giri Bassa Pressione"
        Me._labForaturaParam_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmWaterSelForatura
        '
        Me.AcceptButton = Me.butApplica
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GrayText
        Me.ClientSize = New System.Drawing.Size(303, 163)
        Me.ControlBox = False
        Me.Controls.Add(Me._txtValueForatura_3)
        Me.Controls.Add(Me._txtValueForatura_2)
        Me.Controls.Add(Me._txtValueForatura_1)
        Me.Controls.Add(Me._txtValueForatura_0)
        Me.Controls.Add(Me.butApplica)
        Me.Controls.Add(Me.butAnnulla)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me._labForaturaParam_3)
        Me.Controls.Add(Me._labForaturaParam_2)
        Me.Controls.Add(Me._labForaturaParam_1)
        Me.Controls.Add(Me._labForaturaParam_0)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(3, 21)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWaterSelForatura"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "sel param Foratura"
        CType(Me.labForaturaParam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValueForatura, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
