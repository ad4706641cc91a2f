Partial Class frmCylevanDiag
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Me._txtGasPreflow_3.Name = "_txtGasPreflow_3"
		Me._txtGasPreflow_3.ReadOnly = True
		Me._txtGasPreflow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasPreflow_3.Size = New System.Drawing.Size(107, 27)
		Me._txtGasPreflow_3.TabIndex = 89
		Me._txtGasPreflow_3.TabStop = False
		Me._txtGasPreflow_3.Text = "N2"
		Me._txtGasPreflow_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtPressionePreflow_3.AcceptsReturn = True
		Me._txtPressionePreflow_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressionePreflow_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressionePreflow_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressionePreflow_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressionePreflow.SetIndex(Me._txtPressionePreflow_3, CType(3, Short))
		Me._txtPressionePreflow_3.Location = New System.Drawing.Point(497, 12)
		Me._txtPressionePreflow_3.MaxLength = 0
		Me._txtPressionePreflow_3.Name = "_txtPressionePreflow_3"
		Me._txtPressionePreflow_3.ReadOnly = True
		Me._txtPressionePreflow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressionePreflow_3.Size = New System.Drawing.Size(81, 27)
		Me._txtPressionePreflow_3.TabIndex = 88
		Me._txtPressionePreflow_3.TabStop = False
		Me._txtPressionePreflow_3.Text = "0"
		Me._txtPressionePreflow_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressioneCutflow_3.AcceptsReturn = True
		Me._txtPressioneCutflow_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressioneCutflow_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressioneCutflow_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressioneCutflow_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressioneCutflow.SetIndex(Me._txtPressioneCutflow_3, CType(3, Short))
		Me._txtPressioneCutflow_3.Location = New System.Drawing.Point(497, 44)
		Me._txtPressioneCutflow_3.MaxLength = 0
		Me._txtPressioneCutflow_3.Name = "_txtPressioneCutflow_3"
		Me._txtPressioneCutflow_3.ReadOnly = True
		Me._txtPressioneCutflow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressioneCutflow_3.Size = New System.Drawing.Size(81, 27)
		Me._txtPressioneCutflow_3.TabIndex = 87
		Me._txtPressioneCutflow_3.TabStop = False
		Me._txtPressioneCutflow_3.Text = "0"
		Me._txtPressioneCutflow_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressioneSecondaryPreflow_3.AcceptsReturn = True
		Me._txtPressioneSecondaryPreflow_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressioneSecondaryPreflow_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressioneSecondaryPreflow_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressioneSecondaryPreflow_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressioneSecondaryPreflow.SetIndex(Me._txtPressioneSecondaryPreflow_3, CType(3, Short))
		Me._txtPressioneSecondaryPreflow_3.Location = New System.Drawing.Point(497, 75)
		Me._txtPressioneSecondaryPreflow_3.MaxLength = 0
		Me._txtPressioneSecondaryPreflow_3.Name = "_txtPressioneSecondaryPreflow_3"
		Me._txtPressioneSecondaryPreflow_3.ReadOnly = True
		Me._txtPressioneSecondaryPreflow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressioneSecondaryPreflow_3.Size = New System.Drawing.Size(81, 27)
		Me._txtPressioneSecondaryPreflow_3.TabIndex = 86
		Me._txtPressioneSecondaryPreflow_3.TabStop = False
		Me._txtPressioneSecondaryPreflow_3.Text = "0"
		Me._txtPressioneSecondaryPreflow_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressioneSecondaryCutflow_3.AcceptsReturn = True
		Me._txtPressioneSecondaryCutflow_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressioneSecondaryCutflow_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressioneSecondaryCutflow_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressioneSecondaryCutflow_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressioneSecondaryCutflow.SetIndex(Me._txtPressioneSecondaryCutflow_3, CType(3, Short))
		Me._txtPressioneSecondaryCutflow_3.Location = New System.Drawing.Point(497, 108)
		Me._txtPressioneSecondaryCutflow_3.MaxLength = 0
		Me._txtPressioneSecondaryCutflow_3.Name = "_txtPressioneSecondaryCutflow_3"
		Me._txtPressioneSecondaryCutflow_3.ReadOnly = True
		Me._txtPressioneSecondaryCutflow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressioneSecondaryCutflow_3.Size = New System.Drawing.Size(81, 27)
		Me._txtPressioneSecondaryCutflow_3.TabIndex = 86
		Me._txtPressioneSecondaryCutflow_3.TabStop = False
		Me._txtPressioneSecondaryCutflow_3.Text = "0"
		Me._txtPressioneSecondaryCutflow_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._labPlasmaPreflow_3.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaPreflow_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaPreflow_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaPreflow_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaPreflow.SetIndex(Me._labPlasmaPreflow_3, CType(3, Short))
		Me._labPlasmaPreflow_3.Location = New System.Drawing.Point(15, 15)
		Me._labPlasmaPreflow_3.Name = "_labPlasmaPreflow_3"
		Me._labPlasmaPreflow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaPreflow_3.Size = New System.Drawing.Size(360, 24)
		Me._labPlasmaPreflow_3.TabIndex = 97
		Me._labPlasmaPreflow_3.Text = "GAS di Preflusso"
		Me._labPlasmaPreflow_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label2_3.AutoSize = True
		Me._Label2_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_3, CType(3, Short))
		Me._Label2_3.Location = New System.Drawing.Point(582, 25)
		Me._Label2_3.Name = "_Label2_3"
		Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_3.Size = New System.Drawing.Size(29, 14)
		Me._Label2_3.TabIndex = 96
		Me._Label2_3.Text = "bar"
		Me._Label2_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labPlasmaCutflow_3.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaCutflow_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaCutflow_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaCutflow_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaCutflow.SetIndex(Me._labPlasmaCutflow_3, CType(3, Short))
		Me._labPlasmaCutflow_3.Location = New System.Drawing.Point(15, 47)
		Me._labPlasmaCutflow_3.Name = "_labPlasmaCutflow_3"
		Me._labPlasmaCutflow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaCutflow_3.Size = New System.Drawing.Size(360, 24)
		Me._labPlasmaCutflow_3.TabIndex = 95
		Me._labPlasmaCutflow_3.Text = "GAS di Taglio"
		Me._labPlasmaCutflow_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label1_3.AutoSize = True
		Me._Label1_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
		Me._Label1_3.Location = New System.Drawing.Point(582, 57)
		Me._Label1_3.Name = "_Label1_3"
		Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_3.Size = New System.Drawing.Size(29, 14)
		Me._Label1_3.TabIndex = 94
		Me._Label1_3.Text = "bar"
		Me._Label1_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labSecondaryPreflow_3.BackColor = System.Drawing.SystemColors.Control
		Me._labSecondaryPreflow_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labSecondaryPreflow_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labSecondaryPreflow_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSecondaryPreflow.SetIndex(Me._labSecondaryPreflow_3, CType(3, Short))
		Me._labSecondaryPreflow_3.Location = New System.Drawing.Point(15, 79)
		Me._labSecondaryPreflow_3.Name = "_labSecondaryPreflow_3"
		Me._labSecondaryPreflow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labSecondaryPreflow_3.Size = New System.Drawing.Size(360, 24)
		Me._labSecondaryPreflow_3.TabIndex = 93
		Me._labSecondaryPreflow_3.Text = "GAS di Protezione"
		Me._labSecondaryPreflow_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labSecondaryCutflow_3.BackColor = System.Drawing.SystemColors.Control
		Me._labSecondaryCutflow_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labSecondaryCutflow_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labSecondaryCutflow_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSecondaryCutflow.SetIndex(Me._labSecondaryCutflow_3, CType(3, Short))
		Me._labSecondaryCutflow_3.Location = New System.Drawing.Point(15, 111)
		Me._labSecondaryCutflow_3.Name = "_labSecondaryCutflow_3"
		Me._labSecondaryCutflow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labSecondaryCutflow_3.Size = New System.Drawing.Size(360, 24)
		Me._labSecondaryCutflow_3.TabIndex = 93
		Me._labSecondaryCutflow_3.Text = "GAS di Taglio"
		Me._labSecondaryCutflow_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label4_3.AutoSize = True
		Me._Label4_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label4_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label4_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.SetIndex(Me._Label4_3, CType(3, Short))
		Me._Label4_3.Location = New System.Drawing.Point(582, 88)
		Me._Label4_3.Name = "_Label4_3"
		Me._Label4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_3.Size = New System.Drawing.Size(29, 14)
		Me._Label4_3.TabIndex = 92
		Me._Label4_3.Text = "bar"
		Me._Label4_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Label10_3.AutoSize = True
		Me._Label10_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label10_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.SetIndex(Me._Label10_3, CType(3, Short))
		Me._Label10_3.Location = New System.Drawing.Point(582, 121)
		Me._Label10_3.Name = "_Label10_3"
		Me._Label10_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_3.Size = New System.Drawing.Size(29, 14)
		Me._Label10_3.TabIndex = 92
		Me._Label10_3.Text = "bar"
		Me._Label10_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._frmPressioniInput_4.BackColor = System.Drawing.SystemColors.Control
		Me._frmPressioniInput_4.Controls.Add(Me._txtGasSecondaryPreflow_4)
		Me._frmPressioniInput_4.Controls.Add(Me._txtGasSecondaryCutflow_4)
		Me._frmPressioniInput_4.Controls.Add(Me._txtGasCutflow_4)
		Me._frmPressioniInput_4.Controls.Add(Me._txtGasPreflow_4)
		Me._frmPressioniInput_4.Controls.Add(Me._txtPressionePreflow_4)
		Me._frmPressioniInput_4.Controls.Add(Me._txtPressioneCutflow_4)
		Me._frmPressioniInput_4.Controls.Add(Me._txtPressioneSecondaryPreflow_4)
		Me._frmPressioniInput_4.Controls.Add(Me._txtPressioneSecondaryCutflow_4)
		Me._frmPressioniInput_4.Controls.Add(Me._labPlasmaPreflow_4)
		Me._frmPressioniInput_4.Controls.Add(Me._Label2_4)
		Me._frmPressioniInput_4.Controls.Add(Me._labPlasmaCutflow_4)
		Me._frmPressioniInput_4.Controls.Add(Me._Label1_4)
		Me._frmPressioniInput_4.Controls.Add(Me._labSecondaryPreflow_4)
		Me._frmPressioniInput_4.Controls.Add(Me._labSecondaryCutflow_4)
		Me._frmPressioniInput_4.Controls.Add(Me._Label4_4)
		Me._frmPressioniInput_4.Controls.Add(Me._Label10_4)
		Me._frmPressioniInput_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmPressioniInput_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmPressioniInput.SetIndex(Me._frmPressioniInput_4, CType(4, Short))
		Me._frmPressioniInput_4.Location = New System.Drawing.Point(8, 152)
		Me._frmPressioniInput_4.Name = "_frmPressioniInput_4"
		Me._frmPressioniInput_4.Padding = New System.Windows.Forms.Padding(0)
		Me._frmPressioniInput_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmPressioniInput_4.Size = New System.Drawing.Size(751, 143)
		Me._frmPressioniInput_4.TabIndex = 118
		Me._frmPressioniInput_4.TabStop = False
		Me._frmPressioniInput_4.Text = "Pressioni in Ingresso"
		Me._txtGasSecondaryPreflow_4.AcceptsReturn = True
		Me._txtGasSecondaryPreflow_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasSecondaryPreflow_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasSecondaryPreflow_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasSecondaryPreflow_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasSecondaryPreflow.SetIndex(Me._txtGasSecondaryPreflow_4, CType(4, Short))
		Me._txtGasSecondaryPreflow_4.Location = New System.Drawing.Point(383, 76)
		Me._txtGasSecondaryPreflow_4.MaxLength = 0
		Me._txtGasSecondaryPreflow_4.Name = "_txtGasSecondaryPreflow_4"
		Me._txtGasSecondaryPreflow_4.ReadOnly = True
		Me._txtGasSecondaryPreflow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasSecondaryPreflow_4.Size = New System.Drawing.Size(107, 27)
		Me._txtGasSecondaryPreflow_4.TabIndex = 124
		Me._txtGasSecondaryPreflow_4.TabStop = False
		Me._txtGasSecondaryPreflow_4.Text = "H2O"
		Me._txtGasSecondaryPreflow_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtGasSecondaryCutflow_4.AcceptsReturn = True
		Me._txtGasSecondaryCutflow_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasSecondaryCutflow_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasSecondaryCutflow_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasSecondaryCutflow_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasSecondaryCutflow.SetIndex(Me._txtGasSecondaryCutflow_4, CType(4, Short))
		Me._txtGasSecondaryCutflow_4.Location = New System.Drawing.Point(383, 108)
		Me._txtGasSecondaryCutflow_4.MaxLength = 0
		Me._txtGasSecondaryCutflow_4.Name = "_txtGasSecondaryCutflow_4"
		Me._txtGasSecondaryCutflow_4.ReadOnly = True
		Me._txtGasSecondaryCutflow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasSecondaryCutflow_4.Size = New System.Drawing.Size(107, 27)
		Me._txtGasSecondaryCutflow_4.TabIndex = 124
		Me._txtGasSecondaryCutflow_4.TabStop = False
		Me._txtGasSecondaryCutflow_4.Text = "H2O"
		Me._txtGasSecondaryCutflow_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtGasCutflow_4.AcceptsReturn = True
		Me._txtGasCutflow_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasCutflow_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasCutflow_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasCutflow_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasCutflow.SetIndex(Me._txtGasCutflow_4, CType(4, Short))
		Me._txtGasCutflow_4.Location = New System.Drawing.Point(383, 44)
		Me._txtGasCutflow_4.MaxLength = 0
		Me._txtGasCutflow_4.Name = "_txtGasCutflow_4"
		Me._txtGasCutflow_4.ReadOnly = True
		Me._txtGasCutflow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasCutflow_4.Size = New System.Drawing.Size(107, 27)
		Me._txtGasCutflow_4.TabIndex = 123
		Me._txtGasCutflow_4.TabStop = False
		Me._txtGasCutflow_4.Text = "N2"
		Me._txtGasCutflow_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtGasPreflow_4.AcceptsReturn = True
		Me._txtGasPreflow_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasPreflow_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasPreflow_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasPreflow_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasPreflow.SetIndex(Me._txtGasPreflow_4, CType(4, Short))
		Me._txtGasPreflow_4.Location = New System.Drawing.Point(383, 12)
		Me._txtGasPreflow_4.MaxLength = 0
		Me._txtGasPreflow_4.Name = "_txtGasPreflow_4"
		Me._txtGasPreflow_4.ReadOnly = True
		Me._txtGasPreflow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasPreflow_4.Size = New System.Drawing.Size(107, 27)
		Me._txtGasPreflow_4.TabIndex = 122
		Me._txtGasPreflow_4.TabStop = False
		Me._txtGasPreflow_4.Text = "N2"
		Me._txtGasPreflow_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtPressionePreflow_4.AcceptsReturn = True
		Me._txtPressionePreflow_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressionePreflow_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressionePreflow_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressionePreflow_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressionePreflow.SetIndex(Me._txtPressionePreflow_4, CType(4, Short))
		Me._txtPressionePreflow_4.Location = New System.Drawing.Point(497, 12)
		Me._txtPressionePreflow_4.MaxLength = 0
		Me._txtPressionePreflow_4.Name = "_txtPressionePreflow_4"
		Me._txtPressionePreflow_4.ReadOnly = True
		Me._txtPressionePreflow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressionePreflow_4.Size = New System.Drawing.Size(81, 27)
		Me._txtPressionePreflow_4.TabIndex = 121
		Me._txtPressionePreflow_4.TabStop = False
		Me._txtPressionePreflow_4.Text = "0"
		Me._txtPressionePreflow_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressioneCutflow_4.AcceptsReturn = True
		Me._txtPressioneCutflow_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressioneCutflow_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressioneCutflow_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressioneCutflow_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressioneCutflow.SetIndex(Me._txtPressioneCutflow_4, CType(4, Short))
		Me._txtPressioneCutflow_4.Location = New System.Drawing.Point(497, 44)
		Me._txtPressioneCutflow_4.MaxLength = 0
		Me._txtPressioneCutflow_4.Name = "_txtPressioneCutflow_4"
		Me._txtPressioneCutflow_4.ReadOnly = True
		Me._txtPressioneCutflow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressioneCutflow_4.Size = New System.Drawing.Size(81, 27)
		Me._txtPressioneCutflow_4.TabIndex = 120
		Me._txtPressioneCutflow_4.TabStop = False
		Me._txtPressioneCutflow_4.Text = "0"
		Me._txtPressioneCutflow_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressioneSecondaryPreflow_4.AcceptsReturn = True
		Me._txtPressioneSecondaryPreflow_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressioneSecondaryPreflow_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressioneSecondaryPreflow_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressioneSecondaryPreflow_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressioneSecondaryPreflow.SetIndex(Me._txtPressioneSecondaryPreflow_4, CType(4, Short))
		Me._txtPressioneSecondaryPreflow_4.Location = New System.Drawing.Point(497, 75)
		Me._txtPressioneSecondaryPreflow_4.MaxLength = 0
		Me._txtPressioneSecondaryPreflow_4.Name = "_txtPressioneSecondaryPreflow_4"
		Me._txtPressioneSecondaryPreflow_4.ReadOnly = True
		Me._txtPressioneSecondaryPreflow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressioneSecondaryPreflow_4.Size = New System.Drawing.Size(81, 27)
		Me._txtPressioneSecondaryPreflow_4.TabIndex = 119
		Me._txtPressioneSecondaryPreflow_4.TabStop = False
		Me._txtPressioneSecondaryPreflow_4.Text = "0"
		Me._txtPressioneSecondaryPreflow_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressioneSecondaryCutflow_4.AcceptsReturn = True
		Me._txtPressioneSecondaryCutflow_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressioneSecondaryCutflow_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressioneSecondaryCutflow_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressioneSecondaryCutflow_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressioneSecondaryCutflow.SetIndex(Me._txtPressioneSecondaryCutflow_4, CType(4, Short))
		Me._txtPressioneSecondaryCutflow_4.Location = New System.Drawing.Point(497, 108)
		Me._txtPressioneSecondaryCutflow_4.MaxLength = 0
		Me._txtPressioneSecondaryCutflow_4.Name = "_txtPressioneSecondaryCutflow_4"
		Me._txtPressioneSecondaryCutflow_4.ReadOnly = True
		Me._txtPressioneSecondaryCutflow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressioneSecondaryCutflow_4.Size = New System.Drawing.Size(81, 27)
		Me._txtPressioneSecondaryCutflow_4.TabIndex = 119
		Me._txtPressioneSecondaryCutflow_4.TabStop = False
		Me._txtPressioneSecondaryCutflow_4.Text = "0"
		Me._txtPressioneSecondaryCutflow_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._labPlasmaPreflow_4.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaPreflow_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaPreflow_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaPreflow_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaPreflow.SetIndex(Me._labPlasmaPreflow_4, CType(4, Short))
		Me._labPlasmaPreflow_4.Location = New System.Drawing.Point(15, 15)
		Me._labPlasmaPreflow_4.Name = "_labPlasmaPreflow_4"
		Me._labPlasmaPreflow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaPreflow_4.Size = New System.Drawing.Size(360, 24)
		Me._labPlasmaPreflow_4.TabIndex = 130
		Me._labPlasmaPreflow_4.Text = "GAS di Preflusso"
		Me._labPlasmaPreflow_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label2_4.AutoSize = True
		Me._Label2_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_4, CType(4, Short))
		Me._Label2_4.Location = New System.Drawing.Point(582, 25)
		Me._Label2_4.Name = "_Label2_4"
		Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_4.Size = New System.Drawing.Size(29, 14)
		Me._Label2_4.TabIndex = 129
		Me._Label2_4.Text = "bar"
		Me._Label2_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labPlasmaCutflow_4.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaCutflow_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaCutflow_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaCutflow_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaCutflow.SetIndex(Me._labPlasmaCutflow_4, CType(4, Short))
		Me._labPlasmaCutflow_4.Location = New System.Drawing.Point(15, 47)
		Me._labPlasmaCutflow_4.Name = "_labPlasmaCutflow_4"
		Me._labPlasmaCutflow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaCutflow_4.Size = New System.Drawing.Size(360, 24)
		Me._labPlasmaCutflow_4.TabIndex = 128
		Me._labPlasmaCutflow_4.Text = "GAS di Taglio"
		Me._labPlasmaCutflow_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label1_4.AutoSize = True
		Me._Label1_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
		Me._Label1_4.Location = New System.Drawing.Point(582, 57)
		Me._Label1_4.Name = "_Label1_4"
		Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_4.Size = New System.Drawing.Size(29, 14)
		Me._Label1_4.TabIndex = 127
		Me._Label1_4.Text = "bar"
		Me._Label1_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labSecondaryPreflow_4.BackColor = System.Drawing.SystemColors.Control
		Me._labSecondaryPreflow_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labSecondaryPreflow_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labSecondaryPreflow_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSecondaryPreflow.SetIndex(Me._labSecondaryPreflow_4, CType(4, Short))
		Me._labSecondaryPreflow_4.Location = New System.Drawing.Point(15, 79)
		Me._labSecondaryPreflow_4.Name = "_labSecondaryPreflow_4"
		Me._labSecondaryPreflow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labSecondaryPreflow_4.Size = New System.Drawing.Size(360, 24)
		Me._labSecondaryPreflow_4.TabIndex = 126
		Me._labSecondaryPreflow_4.Text = "GAS di Protezione"
		Me._labSecondaryPreflow_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labSecondaryCutflow_4.BackColor = System.Drawing.SystemColors.Control
		Me._labSecondaryCutflow_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labSecondaryCutflow_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labSecondaryCutflow_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSecondaryCutflow.SetIndex(Me._labSecondaryCutflow_4, CType(4, Short))
		Me._labSecondaryCutflow_4.Location = New System.Drawing.Point(15, 111)
		Me._labSecondaryCutflow_4.Name = "_labSecondaryCutflow_4"
		Me._labSecondaryCutflow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labSecondaryCutflow_4.Size = New System.Drawing.Size(360, 24)
		Me._labSecondaryCutflow_4.TabIndex = 126
		Me._labSecondaryCutflow_4.Text = "GAS di Taglio"
		Me._labSecondaryCutflow_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label4_4.AutoSize = True
		Me._Label4_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label4_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label4_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.SetIndex(Me._Label4_4, CType(4, Short))
		Me._Label4_4.Location = New System.Drawing.Point(582, 88)
		Me._Label4_4.Name = "_Label4_4"
		Me._Label4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_4.Size = New System.Drawing.Size(29, 14)
		Me._Label4_4.TabIndex = 125
		Me._Label4_4.Text = "bar"
		Me._Label4_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Label10_4.AutoSize = True
		Me._Label10_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label10_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.SetIndex(Me._Label10_4, CType(4, Short))
		Me._Label10_4.Location = New System.Drawing.Point(582, 121)
		Me._Label10_4.Name = "_Label10_4"
		Me._Label10_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_4.Size = New System.Drawing.Size(29, 14)
		Me._Label10_4.TabIndex = 125
		Me._Label10_4.Text = "bar"
		Me._Label10_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._frmStatus_4.BackColor = System.Drawing.SystemColors.Control
		Me._frmStatus_4.Controls.Add(Me._txtProcessID_4)
		Me._frmStatus_4.Controls.Add(Me._txtSetPointTensione_4)
		Me._frmStatus_4.Controls.Add(Me._txtErroreSistema_4)
		Me._frmStatus_4.Controls.Add(Me._txtSetPointCorrente_4)
		Me._frmStatus_4.Controls.Add(Me._labPID_4)
		Me._frmStatus_4.Controls.Add(Me._Label5_4)
		Me._frmStatus_4.Controls.Add(Me._labTS_4)
		Me._frmStatus_4.Controls.Add(Me._Label9_4)
		Me._frmStatus_4.Controls.Add(Me._labER_4)
		Me._frmStatus_4.Controls.Add(Me._labCS_4)
		Me._frmStatus_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmStatus_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmStatus.SetIndex(Me._frmStatus_4, CType(4, Short))
		Me._frmStatus_4.Location = New System.Drawing.Point(8, 3)
		Me._frmStatus_4.Name = "_frmStatus_4"
		Me._frmStatus_4.Padding = New System.Windows.Forms.Padding(0)
		Me._frmStatus_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmStatus_4.Size = New System.Drawing.Size(751, 143)
		Me._frmStatus_4.TabIndex = 131
		Me._frmStatus_4.TabStop = False
		Me._frmStatus_4.Text = "Stato del Sistema"
		Me._txtProcessID_4.AcceptsReturn = True
		Me._txtProcessID_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtProcessID_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtProcessID_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtProcessID_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProcessID.SetIndex(Me._txtProcessID_4, CType(4, Short))
		Me._txtProcessID_4.Location = New System.Drawing.Point(383, 12)
		Me._txtProcessID_4.MaxLength = 0
		Me._txtProcessID_4.Name = "_txtProcessID_4"
		Me._txtProcessID_4.ReadOnly = True
		Me._txtProcessID_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtProcessID_4.Size = New System.Drawing.Size(81, 27)
		Me._txtProcessID_4.TabIndex = 136
		Me._txtProcessID_4.TabStop = False
		Me._txtProcessID_4.Text = "0"
		Me._txtProcessID_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtSetPointTensione_4.AcceptsReturn = True
		Me._txtSetPointTensione_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtSetPointTensione_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSetPointTensione_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtSetPointTensione_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSetPointTensione.SetIndex(Me._txtSetPointTensione_4, CType(4, Short))
		Me._txtSetPointTensione_4.Location = New System.Drawing.Point(383, 44)
		Me._txtSetPointTensione_4.MaxLength = 0
		Me._txtSetPointTensione_4.Name = "_txtSetPointTensione_4"
		Me._txtSetPointTensione_4.ReadOnly = True
		Me._txtSetPointTensione_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSetPointTensione_4.Size = New System.Drawing.Size(81, 27)
		Me._txtSetPointTensione_4.TabIndex = 135
		Me._txtSetPointTensione_4.TabStop = False
		Me._txtSetPointTensione_4.Text = "0"
		Me._txtSetPointTensione_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtErroreSistema_4.AcceptsReturn = True
		Me._txtErroreSistema_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtErroreSistema_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtErroreSistema_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtErroreSistema_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtErroreSistema.SetIndex(Me._txtErroreSistema_4, CType(4, Short))
		Me._txtErroreSistema_4.Location = New System.Drawing.Point(383, 108)
		Me._txtErroreSistema_4.MaxLength = 0
		Me._txtErroreSistema_4.Name = "_txtErroreSistema_4"
		Me._txtErroreSistema_4.ReadOnly = True
		Me._txtErroreSistema_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtErroreSistema_4.Size = New System.Drawing.Size(357, 27)
		Me._txtErroreSistema_4.TabIndex = 134
		Me._txtErroreSistema_4.TabStop = False
		Me._txtSetPointCorrente_4.AcceptsReturn = True
		Me._txtSetPointCorrente_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtSetPointCorrente_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSetPointCorrente_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtSetPointCorrente_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSetPointCorrente.SetIndex(Me._txtSetPointCorrente_4, CType(4, Short))
		Me._txtSetPointCorrente_4.Location = New System.Drawing.Point(383, 76)
		Me._txtSetPointCorrente_4.MaxLength = 0
		Me._txtSetPointCorrente_4.Name = "_txtSetPointCorrente_4"
		Me._txtSetPointCorrente_4.ReadOnly = True
		Me._txtSetPointCorrente_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSetPointCorrente_4.Size = New System.Drawing.Size(81, 27)
		Me._txtSetPointCorrente_4.TabIndex = 132
		Me._txtSetPointCorrente_4.TabStop = False
		Me._txtSetPointCorrente_4.Text = "0"
		Me._txtSetPointCorrente_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._labPID_4.BackColor = System.Drawing.SystemColors.Control
		Me._labPID_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPID_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPID_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPID.SetIndex(Me._labPID_4, CType(4, Short))
		Me._labPID_4.Location = New System.Drawing.Point(16, 15)
		Me._labPID_4.Name = "_labPID_4"
		Me._labPID_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPID_4.Size = New System.Drawing.Size(360, 24)
		Me._labPID_4.TabIndex = 143
		Me._labPID_4.Text = "Processo"
		Me._labPID_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label5_4.AutoSize = True
		Me._Label5_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label5_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label5_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(Me._Label5_4, CType(4, Short))
		Me._Label5_4.Location = New System.Drawing.Point(467, 56)
		Me._Label5_4.Name = "_Label5_4"
		Me._Label5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_4.Size = New System.Drawing.Size(39, 14)
		Me._Label5_4.TabIndex = 142
		Me._Label5_4.Text = "volts"
		Me._Label5_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labTS_4.BackColor = System.Drawing.SystemColors.Control
		Me._labTS_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTS_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTS_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTS.SetIndex(Me._labTS_4, CType(4, Short))
		Me._labTS_4.Location = New System.Drawing.Point(16, 47)
		Me._labTS_4.Name = "_labTS_4"
		Me._labTS_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTS_4.Size = New System.Drawing.Size(360, 24)
		Me._labTS_4.TabIndex = 141
		Me._labTS_4.Text = "Setpoint di Tensione"
		Me._labTS_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label9_4.AutoSize = True
		Me._Label9_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_4, CType(4, Short))
		Me._Label9_4.Location = New System.Drawing.Point(467, 88)
		Me._Label9_4.Name = "_Label9_4"
		Me._Label9_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_4.Size = New System.Drawing.Size(42, 14)
		Me._Label9_4.TabIndex = 140
		Me._Label9_4.Text = "amps"
		Me._Label9_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labER_4.BackColor = System.Drawing.SystemColors.Control
		Me._labER_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labER_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labER_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labER.SetIndex(Me._labER_4, CType(4, Short))
		Me._labER_4.Location = New System.Drawing.Point(16, 111)
		Me._labER_4.Name = "_labER_4"
		Me._labER_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labER_4.Size = New System.Drawing.Size(360, 24)
		Me._labER_4.TabIndex = 139
		Me._labER_4.Text = "Errore del Sistema"
		Me._labER_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labCS_4.BackColor = System.Drawing.SystemColors.Control
		Me._labCS_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCS_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCS_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCS.SetIndex(Me._labCS_4, CType(4, Short))
		Me._labCS_4.Location = New System.Drawing.Point(16, 79)
		Me._labCS_4.Name = "_labCS_4"
		Me._labCS_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCS_4.Size = New System.Drawing.Size(360, 24)
		Me._labCS_4.TabIndex = 137
		Me._labCS_4.Text = "Setpoint di Corrente"
		Me._labCS_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._frmVersione_4.BackColor = System.Drawing.SystemColors.Control
		Me._frmVersione_4.Controls.Add(Me.Label23)
		Me._frmVersione_4.Controls.Add(Me.Label17)
		Me._frmVersione_4.Controls.Add(Me.Label18)
		Me._frmVersione_4.Controls.Add(Me.Label19)
		Me._frmVersione_4.Controls.Add(Me._txtLunghezzaCavoGAS_4)
		Me._frmVersione_4.Controls.Add(Me._txtCoolantFlow_4)
		Me._frmVersione_4.Controls.Add(Me._txtCoolantTemperature_4)
		Me._frmVersione_4.Controls.Add(Me._labLunghezzaCavoGAS_4)
		Me._frmVersione_4.Controls.Add(Me._labCoolantTemperature_4)
		Me._frmVersione_4.Controls.Add(Me._labCoolantFlow_4)
		Me._frmVersione_4.Controls.Add(Me._txtModelloGeneratore_4)
		Me._frmVersione_4.Controls.Add(Me._txtVersioneFirmware_4)
		Me._frmVersione_4.Controls.Add(Me._txtModelloTorcia_4)
		Me._frmVersione_4.Controls.Add(Me._txtModelloConsole_4)
		Me._frmVersione_4.Controls.Add(Me._txtMatricola_4)
		Me._frmVersione_4.Controls.Add(Me._txtPressioneAriaInput_4)
		Me._frmVersione_4.Controls.Add(Me._labModelloGeneratore_4)
		Me._frmVersione_4.Controls.Add(Me._labVersioneFirmware_4)
		Me._frmVersione_4.Controls.Add(Me._labModelloTorcia_4)
		Me._frmVersione_4.Controls.Add(Me._labModelloConsole_4)
		Me._frmVersione_4.Controls.Add(Me._labMatricola_4)
		Me._frmVersione_4.Controls.Add(Me._labPressioneAriaInput_4)
		Me._frmVersione_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmVersione_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmVersione.SetIndex(Me._frmVersione_4, CType(4, Short))
		Me._frmVersione_4.Location = New System.Drawing.Point(8, 301)
		Me._frmVersione_4.Name = "_frmVersione_4"
		Me._frmVersione_4.Padding = New System.Windows.Forms.Padding(0)
		Me._frmVersione_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmVersione_4.Size = New System.Drawing.Size(751, 133)
		Me._frmVersione_4.TabIndex = 172
		Me._frmVersione_4.TabStop = False
		Me._frmVersione_4.Text = "Plasma System Revision"
		Me.Label23.AutoSize = True
		Me.Label23.BackColor = System.Drawing.SystemColors.Control
		Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label23.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label23.Location = New System.Drawing.Point(654, 87)
		Me.Label23.Name = "Label23"
		Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label23.Size = New System.Drawing.Size(29, 14)
		Me.Label23.TabIndex = 186
		Me.Label23.Text = "bar"
		Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label17.BackColor = System.Drawing.SystemColors.Control
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.Location = New System.Drawing.Point(654, 38)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.Size = New System.Drawing.Size(72, 24)
		Me.Label17.TabIndex = 185
		Me.Label17.Text = "°C"
		Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label18.BackColor = System.Drawing.SystemColors.Control
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label18.Location = New System.Drawing.Point(654, 58)
		Me.Label18.Name = "Label18"
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.Size = New System.Drawing.Size(72, 24)
		Me.Label18.TabIndex = 184
		Me.Label18.Text = "l/min"
		Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label19.BackColor = System.Drawing.SystemColors.Control
		Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label19.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.Location = New System.Drawing.Point(654, 14)
		Me.Label19.Name = "Label19"
		Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label19.Size = New System.Drawing.Size(72, 24)
		Me.Label19.TabIndex = 183
		Me.Label19.Text = "m"
		Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._txtLunghezzaCavoGAS_4.AcceptsReturn = True
		Me._txtLunghezzaCavoGAS_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtLunghezzaCavoGAS_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtLunghezzaCavoGAS_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
		Me._txtLunghezzaCavoGAS_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLunghezzaCavoGAS.SetIndex(Me._txtLunghezzaCavoGAS_4, CType(4, Short))
		Me._txtLunghezzaCavoGAS_4.Location = New System.Drawing.Point(584, 16)
		Me._txtLunghezzaCavoGAS_4.MaxLength = 0
		Me._txtLunghezzaCavoGAS_4.Name = "_txtLunghezzaCavoGAS_4"
		Me._txtLunghezzaCavoGAS_4.ReadOnly = True
		Me._txtLunghezzaCavoGAS_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtLunghezzaCavoGAS_4.Size = New System.Drawing.Size(64, 22)
		Me._txtLunghezzaCavoGAS_4.TabIndex = 181
		Me._txtLunghezzaCavoGAS_4.TabStop = False
		Me._txtLunghezzaCavoGAS_4.Text = "0"
		Me._txtLunghezzaCavoGAS_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtCoolantFlow_4.AcceptsReturn = True
		Me._txtCoolantFlow_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtCoolantFlow_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCoolantFlow_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
		Me._txtCoolantFlow_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCoolantFlow.SetIndex(Me._txtCoolantFlow_4, CType(4, Short))
		Me._txtCoolantFlow_4.Location = New System.Drawing.Point(584, 60)
		Me._txtCoolantFlow_4.MaxLength = 0
		Me._txtCoolantFlow_4.Name = "_txtCoolantFlow_4"
		Me._txtCoolantFlow_4.ReadOnly = True
		Me._txtCoolantFlow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCoolantFlow_4.Size = New System.Drawing.Size(64, 22)
		Me._txtCoolantFlow_4.TabIndex = 181
		Me._txtCoolantFlow_4.TabStop = False
		Me._txtCoolantFlow_4.Text = "0"
		Me._txtCoolantFlow_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtCoolantTemperature_4.AcceptsReturn = True
		Me._txtCoolantTemperature_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtCoolantTemperature_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCoolantTemperature_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
		Me._txtCoolantTemperature_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCoolantTemperature.SetIndex(Me._txtCoolantTemperature_4, CType(4, Short))
		Me._txtCoolantTemperature_4.Location = New System.Drawing.Point(584, 38)
		Me._txtCoolantTemperature_4.MaxLength = 0
		Me._txtCoolantTemperature_4.Name = "_txtCoolantTemperature_4"
		Me._txtCoolantTemperature_4.ReadOnly = True
		Me._txtCoolantTemperature_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCoolantTemperature_4.Size = New System.Drawing.Size(64, 22)
		Me._txtCoolantTemperature_4.TabIndex = 181
		Me._txtCoolantTemperature_4.TabStop = False
		Me._txtCoolantTemperature_4.Text = "0"
		Me._txtCoolantTemperature_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._labLunghezzaCavoGAS_4.BackColor = System.Drawing.SystemColors.Control
		Me._labLunghezzaCavoGAS_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labLunghezzaCavoGAS_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labLunghezzaCavoGAS_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labLunghezzaCavoGAS.SetIndex(Me._labLunghezzaCavoGAS_4, CType(4, Short))
		Me._labLunghezzaCavoGAS_4.Location = New System.Drawing.Point(378, 13)
		Me._labLunghezzaCavoGAS_4.Name = "_labLunghezzaCavoGAS_4"
		Me._labLunghezzaCavoGAS_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labLunghezzaCavoGAS_4.Size = New System.Drawing.Size(200, 24)
		Me._labLunghezzaCavoGAS_4.TabIndex = 182
		Me._labLunghezzaCavoGAS_4.Text = "Lunghezza Cavo Gas"
		Me._labLunghezzaCavoGAS_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labCoolantTemperature_4.BackColor = System.Drawing.SystemColors.Control
		Me._labCoolantTemperature_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCoolantTemperature_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCoolantTemperature_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCoolantTemperature.SetIndex(Me._labCoolantTemperature_4, CType(4, Short))
		Me._labCoolantTemperature_4.Location = New System.Drawing.Point(378, 36)
		Me._labCoolantTemperature_4.Name = "_labCoolantTemperature_4"
		Me._labCoolantTemperature_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCoolantTemperature_4.Size = New System.Drawing.Size(200, 24)
		Me._labCoolantTemperature_4.TabIndex = 182
		Me._labCoolantTemperature_4.Text = "Temperatura del Liquido"
		Me._labCoolantTemperature_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labCoolantFlow_4.BackColor = System.Drawing.SystemColors.Control
		Me._labCoolantFlow_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCoolantFlow_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCoolantFlow_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCoolantFlow.SetIndex(Me._labCoolantFlow_4, CType(4, Short))
		Me._labCoolantFlow_4.Location = New System.Drawing.Point(378, 58)
		Me._labCoolantFlow_4.Name = "_labCoolantFlow_4"
		Me._labCoolantFlow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCoolantFlow_4.Size = New System.Drawing.Size(200, 24)
		Me._labCoolantFlow_4.TabIndex = 182
		Me._labCoolantFlow_4.Text = "Portata del Liquido"
		Me._labCoolantFlow_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._txtModelloGeneratore_4.AcceptsReturn = True
		Me._txtModelloGeneratore_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtModelloGeneratore_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtModelloGeneratore_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtModelloGeneratore_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtModelloGeneratore.SetIndex(Me._txtModelloGeneratore_4, CType(4, Short))
		Me._txtModelloGeneratore_4.Location = New System.Drawing.Point(210, 16)
		Me._txtModelloGeneratore_4.MaxLength = 0
		Me._txtModelloGeneratore_4.Name = "_txtModelloGeneratore_4"
		Me._txtModelloGeneratore_4.ReadOnly = True
		Me._txtModelloGeneratore_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtModelloGeneratore_4.Size = New System.Drawing.Size(64, 22)
		Me._txtModelloGeneratore_4.TabIndex = 173
		Me._txtModelloGeneratore_4.TabStop = False
		Me._txtModelloGeneratore_4.Text = "Art.xxx"
		Me._txtModelloGeneratore_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtVersioneFirmware_4.AcceptsReturn = True
		Me._txtVersioneFirmware_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtVersioneFirmware_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtVersioneFirmware_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtVersioneFirmware_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVersioneFirmware.SetIndex(Me._txtVersioneFirmware_4, CType(4, Short))
		Me._txtVersioneFirmware_4.Location = New System.Drawing.Point(210, 38)
		Me._txtVersioneFirmware_4.MaxLength = 0
		Me._txtVersioneFirmware_4.Name = "_txtVersioneFirmware_4"
		Me._txtVersioneFirmware_4.ReadOnly = True
		Me._txtVersioneFirmware_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtVersioneFirmware_4.Size = New System.Drawing.Size(64, 22)
		Me._txtVersioneFirmware_4.TabIndex = 174
		Me._txtVersioneFirmware_4.TabStop = False
		Me._txtVersioneFirmware_4.Text = "000"
		Me._txtVersioneFirmware_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtModelloTorcia_4.AcceptsReturn = True
		Me._txtModelloTorcia_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtModelloTorcia_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtModelloTorcia_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtModelloTorcia_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtModelloTorcia.SetIndex(Me._txtModelloTorcia_4, CType(4, Short))
		Me._txtModelloTorcia_4.Location = New System.Drawing.Point(210, 60)
		Me._txtModelloTorcia_4.MaxLength = 0
		Me._txtModelloTorcia_4.Name = "_txtModelloTorcia_4"
		Me._txtModelloTorcia_4.ReadOnly = True
		Me._txtModelloTorcia_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtModelloTorcia_4.Size = New System.Drawing.Size(64, 22)
		Me._txtModelloTorcia_4.TabIndex = 175
		Me._txtModelloTorcia_4.TabStop = False
		Me._txtModelloTorcia_4.Text = "CPxxxx"
		Me._txtModelloTorcia_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtModelloConsole_4.AcceptsReturn = True
		Me._txtModelloConsole_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtModelloConsole_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtModelloConsole_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtModelloConsole_4.ForeColor = System.Drawing.SystemColors.WindowText
	End Sub
#End Region
End Class
