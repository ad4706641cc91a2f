<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWaterSelPressioneFissa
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
	Public WithEvents _labStandardParam_2 As System.Windows.Forms.Label
	Public WithEvents _labStandardParam_1 As System.Windows.Forms.Label
	Public WithEvents _labStandardParam_0 As System.Windows.Forms.Label
	Public WithEvents labStandardParam As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.butApplica = New System.Windows.Forms.Button()
        Me.butAnnulla = New System.Windows.Forms.Button()
        Me._labStandardParam_2 = New System.Windows.Forms.Label()
        Me._labStandardParam_1 = New System.Windows.Forms.Label()
        Me._labStandardParam_0 = New System.Windows.Forms.Label()
        Me.labStandardParam = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        CType(Me.labStandardParam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'butApplica
        '
        Me.butApplica.BackColor = System.Drawing.SystemColors.GrayText
        Me.butApplica.Cursor = System.Windows.Forms.Cursors.Default
        Me.butApplica.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butApplica.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butApplica.Location = New System.Drawing.Point(5, 116)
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
        Me.butAnnulla.Location = New System.Drawing.Point(207, 116)
        Me.butAnnulla.Name = "butAnnulla"
        Me.butAnnulla.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butAnnulla.Size = New System.Drawing.Size(82, 31)
        Me.butAnnulla.TabIndex = 0
        Me.butAnnulla.Text = "&Annulla"
        Me.butAnnulla.UseVisualStyleBackColor = False
        '
        '_labStandardParam_2
        '
        Me._labStandardParam_2.BackColor = System.Drawing.SystemColors.Window
        Me._labStandardParam_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._labStandardParam_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labStandardParam_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labStandardParam_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labStandardParam.SetIndex(Me._labStandardParam_2, CType(2, Short))
        Me._labStandardParam_2.Location = New System.Drawing.Point(5, 57)
        Me._labStandardParam_2.Name = "_labStandardParam_2"
        Me._labStandardParam_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labStandardParam_2.Size = New System.Drawing.Size(284, 48)
        Me._labStandardParam_2.TabIndex = 3
        Me._labStandardParam_2.Text = "Alta Pressione"
        Me._labStandardParam_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_labStandardParam_1
        '
        Me._labStandardParam_1.BackColor = System.Drawing.SystemColors.GrayText
        Me._labStandardParam_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._labStandardParam_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labStandardParam_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labStandardParam_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labStandardParam.SetIndex(Me._labStandardParam_1, CType(1, Short))
        Me._labStandardParam_1.Location = New System.Drawing.Point(5, 9)
        Me._labStandardParam_1.Name = "_labStandardParam_1"
        Me._labStandardParam_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labStandardParam_1.Size = New System.Drawing.Size(284, 48)
        Me._labStandardParam_1.TabIndex = 2
        Me._labStandardParam_1.Text = "Bassa Pressione"
        Me._labStandardParam_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_labStandardParam_0
        '
        Me._labStandardParam_0.BackColor = System.Drawing.Color.Red
        Me._labStandardParam_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._labStandardParam_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._labStandardParam_0.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labStandardParam_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labStandardParam.SetIndex(Me._labStandardParam_0, CType(0, Short))
        Me._labStandardParam_0.Location = New System.Drawing.Point(5, 116)
        Me._labStandardParam_0.Name = "_labStandardParam_0"
        Me._labStandardParam_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labStandardParam_0.Size = New System.Drawing.Size(284, 19)
        Me._labStandardParam_0.TabIndex = 1
        Me._labStandardParam_0.Text = "Da Codice ISO"
        Me._labStandardParam_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._labStandardParam_0.Visible = False
        '
        'frmWaterSelPressioneFissa
        '
        Me.AcceptButton = Me.butApplica
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GrayText
        Me.ClientSize = New System.Drawing.Size(293, 153)
        Me.ControlBox = False
        Me.Controls.Add(Me.butApplica)
        Me.Controls.Add(Me.butAnnulla)
        Me.Controls.Add(Me._labStandardParam_2)
        Me.Controls.Add(Me._labStandardParam_1)
        Me.Controls.Add(Me._labStandardParam_0)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(3, 21)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWaterSelPressioneFissa"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "sel param Standard"
        CType(Me.labStandardParam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
