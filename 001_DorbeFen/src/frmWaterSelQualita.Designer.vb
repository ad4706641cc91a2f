<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWaterSelQualita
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
	Public WithEvents _labQualitaParam_5 As System.Windows.Forms.Label
	Public WithEvents _labQualitaParam_4 As System.Windows.Forms.Label
	Public WithEvents _labQualitaParam_3 As System.Windows.Forms.Label
	Public WithEvents _labQualitaParam_2 As System.Windows.Forms.Label
	Public WithEvents _labQualitaParam_1 As System.Windows.Forms.Label
	Public WithEvents labQualitaParam As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.butApplica = New System.Windows.Forms.Button()
        Me.butAnnulla = New System.Windows.Forms.Button()
        Me._labQualitaParam_5 = New System.Windows.Forms.Label()
        Me._labQualitaParam_4 = New System.Windows.Forms.Label()
        Me._labQualitaParam_3 = New System.Windows.Forms.Label()
        Me._labQualitaParam_2 = New System.Windows.Forms.Label()
        Me._labQualitaParam_1 = New System.Windows.Forms.Label()
        Me.labQualitaParam = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        CType(Me.labQualitaParam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'butApplica
        '
        Me.butApplica.BackColor = System.Drawing.SystemColors.GrayText
        Me.butApplica.Cursor = System.Windows.Forms.Cursors.Default
        Me.butApplica.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butApplica.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butApplica.Location = New System.Drawing.Point(8, 206)
        Me.butApplica.Name = "butApplica"
        Me.butApplica.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butApplica.Size = New System.Drawing.Size(82, 31)
        Me.butApplica.TabIndex = 6
        Me.butApplica.Text = "&OK"
        Me.butApplica.UseVisualStyleBackColor = False
        '
        'butAnnulla
        '
        Me.butAnnulla.BackColor = System.Drawing.SystemColors.GrayText
        Me.butAnnulla.Cursor = System.Windows.Forms.Cursors.Default
        Me.butAnnulla.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butAnnulla.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butAnnulla.Location = New System.Drawing.Point(90, 206)
        Me.butAnnulla.Name = "butAnnulla"
        Me.butAnnulla.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butAnnulla.Size = New System.Drawing.Size(82, 31)
        Me.butAnnulla.TabIndex = 0
        Me.butAnnulla.Text = "&Annulla"
        Me.butAnnulla.UseVisualStyleBackColor = False
        '
        '_labQualitaParam_5
        '
        Me._labQualitaParam_5.BackColor = System.Drawing.SystemColors.GrayText
        Me._labQualitaParam_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._labQualitaParam_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._labQualitaParam_5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labQualitaParam_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labQualitaParam.SetIndex(Me._labQualitaParam_5, CType(5, Short))
        Me._labQualitaParam_5.Location = New System.Drawing.Point(8, 155)
        Me._labQualitaParam_5.Name = "_labQualitaParam_5"
        Me._labQualitaParam_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labQualitaParam_5.Size = New System.Drawing.Size(164, 36)
        Me._labQualitaParam_5.TabIndex = 5
        Me._labQualitaParam_5.Text = "Q5"
        Me._labQualitaParam_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_labQualitaParam_4
        '
        Me._labQualitaParam_4.BackColor = System.Drawing.SystemColors.GrayText
        Me._labQualitaParam_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._labQualitaParam_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labQualitaParam_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labQualitaParam_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labQualitaParam.SetIndex(Me._labQualitaParam_4, CType(4, Short))
        Me._labQualitaParam_4.Location = New System.Drawing.Point(8, 119)
        Me._labQualitaParam_4.Name = "_labQualitaParam_4"
        Me._labQualitaParam_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labQualitaParam_4.Size = New System.Drawing.Size(164, 36)
        Me._labQualitaParam_4.TabIndex = 4
        Me._labQualitaParam_4.Text = "Q4"
        Me._labQualitaParam_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_labQualitaParam_3
        '
        Me._labQualitaParam_3.BackColor = System.Drawing.SystemColors.GrayText
        Me._labQualitaParam_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._labQualitaParam_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labQualitaParam_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labQualitaParam_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labQualitaParam.SetIndex(Me._labQualitaParam_3, CType(3, Short))
        Me._labQualitaParam_3.Location = New System.Drawing.Point(8, 83)
        Me._labQualitaParam_3.Name = "_labQualitaParam_3"
        Me._labQualitaParam_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labQualitaParam_3.Size = New System.Drawing.Size(164, 36)
        Me._labQualitaParam_3.TabIndex = 3
        Me._labQualitaParam_3.Text = "Q3"
        Me._labQualitaParam_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_labQualitaParam_2
        '
        Me._labQualitaParam_2.BackColor = System.Drawing.SystemColors.Window
        Me._labQualitaParam_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._labQualitaParam_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labQualitaParam_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labQualitaParam_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labQualitaParam.SetIndex(Me._labQualitaParam_2, CType(2, Short))
        Me._labQualitaParam_2.Location = New System.Drawing.Point(8, 47)
        Me._labQualitaParam_2.Name = "_labQualitaParam_2"
        Me._labQualitaParam_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labQualitaParam_2.Size = New System.Drawing.Size(164, 36)
        Me._labQualitaParam_2.TabIndex = 2
        Me._labQualitaParam_2.Text = "Q2"
        Me._labQualitaParam_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_labQualitaParam_1
        '
        Me._labQualitaParam_1.BackColor = System.Drawing.SystemColors.GrayText
        Me._labQualitaParam_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._labQualitaParam_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labQualitaParam_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labQualitaParam_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labQualitaParam.SetIndex(Me._labQualitaParam_1, CType(1, Short))
        Me._labQualitaParam_1.Location = New System.Drawing.Point(8, 11)
        Me._labQualitaParam_1.Name = "_labQualitaParam_1"
        Me._labQualitaParam_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labQualitaParam_1.Size = New System.Drawing.Size(164, 36)
        Me._labQualitaParam_1.TabIndex = 1
        Me._labQualitaParam_1.Text = "Q1"
        Me._labQualitaParam_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmWaterSelQualita
        '
        Me.AcceptButton = Me.butApplica
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GrayText
        Me.ClientSize = New System.Drawing.Size(179, 249)
        Me.ControlBox = False
        Me.Controls.Add(Me.butApplica)
        Me.Controls.Add(Me.butAnnulla)
        Me.Controls.Add(Me._labQualitaParam_5)
        Me.Controls.Add(Me._labQualitaParam_4)
        Me.Controls.Add(Me._labQualitaParam_3)
        Me.Controls.Add(Me._labQualitaParam_2)
        Me.Controls.Add(Me._labQualitaParam_1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(3, 21)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWaterSelQualita"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "sel qualita"
        CType(Me.labQualitaParam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
