Partial Class frmCylevanDiag
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		Me._labER_1.Size = New System.Drawing.Size(235, 24)
		Me._labER_1.TabIndex = 42
		Me._labER_1.Text = "Errore del Sistema"
		Me._labER_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label9_1.AutoSize = True
		Me._Label9_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_1, CType(1, Short))
		Me._Label9_1.Location = New System.Drawing.Point(331, 88)
		Me._Label9_1.Name = "_Label9_1"
		Me._Label9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_1.Size = New System.Drawing.Size(42, 14)
		Me._Label9_1.TabIndex = 41
		Me._Label9_1.Text = "amps"
		Me._Label9_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labTS_1.BackColor = System.Drawing.SystemColors.Control
		Me._labTS_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTS_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTS_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTS.SetIndex(Me._labTS_1, CType(1, Short))
		Me._labTS_1.Location = New System.Drawing.Point(3, 47)
		Me._labTS_1.Name = "_labTS_1"
		Me._labTS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTS_1.Size = New System.Drawing.Size(235, 24)
		Me._labTS_1.TabIndex = 40
		Me._labTS_1.Text = "Setpoint di Tensione"
		Me._labTS_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label5_1.AutoSize = True
		Me._Label5_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label5_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label5_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(Me._Label5_1, CType(1, Short))
		Me._Label5_1.Location = New System.Drawing.Point(331, 56)
		Me._Label5_1.Name = "_Label5_1"
		Me._Label5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_1.Size = New System.Drawing.Size(39, 14)
		Me._Label5_1.TabIndex = 39
		Me._Label5_1.Text = "volts"
		Me._Label5_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labPID_1.BackColor = System.Drawing.SystemColors.Control
		Me._labPID_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPID_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPID_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPID.SetIndex(Me._labPID_1, CType(1, Short))
		Me._labPID_1.Location = New System.Drawing.Point(3, 15)
		Me._labPID_1.Name = "_labPID_1"
		Me._labPID_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPID_1.Size = New System.Drawing.Size(235, 24)
		Me._labPID_1.TabIndex = 38
		Me._labPID_1.Text = "Processo"
		Me._labPID_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._frmPressioniInput_1.BackColor = System.Drawing.SystemColors.Control
		Me._frmPressioniInput_1.Controls.Add(Me._txtPressioneSecondaryPreflow_1)
		Me._frmPressioniInput_1.Controls.Add(Me._txtPressioneSecondaryCutflow_1)
		Me._frmPressioniInput_1.Controls.Add(Me._txtPressioneCutflow_1)
		Me._frmPressioniInput_1.Controls.Add(Me._txtPressionePreflow_1)
		Me._frmPressioniInput_1.Controls.Add(Me._txtGasPreflow_1)
		Me._frmPressioniInput_1.Controls.Add(Me._txtGasCutflow_1)
		Me._frmPressioniInput_1.Controls.Add(Me._txtGasSecondaryPreflow_1)
		Me._frmPressioniInput_1.Controls.Add(Me._txtGasSecondaryCutflow_1)
		Me._frmPressioniInput_1.Controls.Add(Me._Label4_1)
		Me._frmPressioniInput_1.Controls.Add(Me._Label10_1)
		Me._frmPressioniInput_1.Controls.Add(Me._labSecondaryPreflow_1)
		Me._frmPressioniInput_1.Controls.Add(Me._labSecondaryCutflow_1)
		Me._frmPressioniInput_1.Controls.Add(Me._Label1_1)
		Me._frmPressioniInput_1.Controls.Add(Me._labPlasmaCutflow_1)
		Me._frmPressioniInput_1.Controls.Add(Me._Label2_1)
		Me._frmPressioniInput_1.Controls.Add(Me._labPlasmaPreflow_1)
		Me._frmPressioniInput_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmPressioniInput_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmPressioniInput.SetIndex(Me._frmPressioniInput_1, CType(1, Short))
		Me._frmPressioniInput_1.Location = New System.Drawing.Point(8, 152)
		Me._frmPressioniInput_1.Name = "_frmPressioniInput_1"
		Me._frmPressioniInput_1.Padding = New System.Windows.Forms.Padding(0)
		Me._frmPressioniInput_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmPressioniInput_1.Size = New System.Drawing.Size(554, 142)
		Me._frmPressioniInput_1.TabIndex = 19
		Me._frmPressioniInput_1.TabStop = False
		Me._frmPressioniInput_1.Text = "Pressioni in Ingresso"
		Me._txtPressioneSecondaryPreflow_1.AcceptsReturn = True
		Me._txtPressioneSecondaryPreflow_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressioneSecondaryPreflow_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressioneSecondaryPreflow_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressioneSecondaryPreflow_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressioneSecondaryPreflow.SetIndex(Me._txtPressioneSecondaryPreflow_1, CType(1, Short))
		Me._txtPressioneSecondaryPreflow_1.Location = New System.Drawing.Point(334, 75)
		Me._txtPressioneSecondaryPreflow_1.MaxLength = 0
		Me._txtPressioneSecondaryPreflow_1.Name = "_txtPressioneSecondaryPreflow_1"
		Me._txtPressioneSecondaryPreflow_1.ReadOnly = True
		Me._txtPressioneSecondaryPreflow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressioneSecondaryPreflow_1.Size = New System.Drawing.Size(81, 27)
		Me._txtPressioneSecondaryPreflow_1.TabIndex = 25
		Me._txtPressioneSecondaryPreflow_1.TabStop = False
		Me._txtPressioneSecondaryPreflow_1.Text = "0"
		Me._txtPressioneSecondaryPreflow_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressioneSecondaryCutflow_1.AcceptsReturn = True
		Me._txtPressioneSecondaryCutflow_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressioneSecondaryCutflow_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressioneSecondaryCutflow_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressioneSecondaryCutflow_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressioneSecondaryCutflow.SetIndex(Me._txtPressioneSecondaryCutflow_1, CType(1, Short))
		Me._txtPressioneSecondaryCutflow_1.Location = New System.Drawing.Point(334, 108)
		Me._txtPressioneSecondaryCutflow_1.MaxLength = 0
		Me._txtPressioneSecondaryCutflow_1.Name = "_txtPressioneSecondaryCutflow_1"
		Me._txtPressioneSecondaryCutflow_1.ReadOnly = True
		Me._txtPressioneSecondaryCutflow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressioneSecondaryCutflow_1.Size = New System.Drawing.Size(81, 27)
		Me._txtPressioneSecondaryCutflow_1.TabIndex = 25
		Me._txtPressioneSecondaryCutflow_1.TabStop = False
		Me._txtPressioneSecondaryCutflow_1.Text = "0"
		Me._txtPressioneSecondaryCutflow_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressioneCutflow_1.AcceptsReturn = True
		Me._txtPressioneCutflow_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressioneCutflow_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressioneCutflow_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressioneCutflow_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressioneCutflow.SetIndex(Me._txtPressioneCutflow_1, CType(1, Short))
		Me._txtPressioneCutflow_1.Location = New System.Drawing.Point(334, 44)
		Me._txtPressioneCutflow_1.MaxLength = 0
		Me._txtPressioneCutflow_1.Name = "_txtPressioneCutflow_1"
		Me._txtPressioneCutflow_1.ReadOnly = True
		Me._txtPressioneCutflow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressioneCutflow_1.Size = New System.Drawing.Size(81, 27)
		Me._txtPressioneCutflow_1.TabIndex = 24
		Me._txtPressioneCutflow_1.TabStop = False
		Me._txtPressioneCutflow_1.Text = "0"
		Me._txtPressioneCutflow_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressionePreflow_1.AcceptsReturn = True
		Me._txtPressionePreflow_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressionePreflow_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressionePreflow_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressionePreflow_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressionePreflow.SetIndex(Me._txtPressionePreflow_1, CType(1, Short))
		Me._txtPressionePreflow_1.Location = New System.Drawing.Point(334, 12)
		Me._txtPressionePreflow_1.MaxLength = 0
		Me._txtPressionePreflow_1.Name = "_txtPressionePreflow_1"
		Me._txtPressionePreflow_1.ReadOnly = True
		Me._txtPressionePreflow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressionePreflow_1.Size = New System.Drawing.Size(81, 27)
		Me._txtPressionePreflow_1.TabIndex = 23
		Me._txtPressionePreflow_1.TabStop = False
		Me._txtPressionePreflow_1.Text = "0"
		Me._txtPressionePreflow_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGasPreflow_1.AcceptsReturn = True
		Me._txtGasPreflow_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasPreflow_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasPreflow_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasPreflow_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasPreflow.SetIndex(Me._txtGasPreflow_1, CType(1, Short))
		Me._txtGasPreflow_1.Location = New System.Drawing.Point(244, 12)
		Me._txtGasPreflow_1.MaxLength = 0
		Me._txtGasPreflow_1.Name = "_txtGasPreflow_1"
		Me._txtGasPreflow_1.ReadOnly = True
		Me._txtGasPreflow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasPreflow_1.Size = New System.Drawing.Size(81, 27)
		Me._txtGasPreflow_1.TabIndex = 22
		Me._txtGasPreflow_1.TabStop = False
		Me._txtGasPreflow_1.Text = "N2"
		Me._txtGasPreflow_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtGasCutflow_1.AcceptsReturn = True
		Me._txtGasCutflow_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasCutflow_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasCutflow_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasCutflow_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasCutflow.SetIndex(Me._txtGasCutflow_1, CType(1, Short))
		Me._txtGasCutflow_1.Location = New System.Drawing.Point(244, 44)
		Me._txtGasCutflow_1.MaxLength = 0
		Me._txtGasCutflow_1.Name = "_txtGasCutflow_1"
		Me._txtGasCutflow_1.ReadOnly = True
		Me._txtGasCutflow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasCutflow_1.Size = New System.Drawing.Size(81, 27)
		Me._txtGasCutflow_1.TabIndex = 21
		Me._txtGasCutflow_1.TabStop = False
		Me._txtGasCutflow_1.Text = "N2"
		Me._txtGasCutflow_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtGasSecondaryPreflow_1.AcceptsReturn = True
		Me._txtGasSecondaryPreflow_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasSecondaryPreflow_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasSecondaryPreflow_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasSecondaryPreflow_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasSecondaryPreflow.SetIndex(Me._txtGasSecondaryPreflow_1, CType(1, Short))
		Me._txtGasSecondaryPreflow_1.Location = New System.Drawing.Point(244, 76)
		Me._txtGasSecondaryPreflow_1.MaxLength = 0
		Me._txtGasSecondaryPreflow_1.Name = "_txtGasSecondaryPreflow_1"
		Me._txtGasSecondaryPreflow_1.ReadOnly = True
		Me._txtGasSecondaryPreflow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasSecondaryPreflow_1.Size = New System.Drawing.Size(81, 27)
		Me._txtGasSecondaryPreflow_1.TabIndex = 20
		Me._txtGasSecondaryPreflow_1.TabStop = False
		Me._txtGasSecondaryPreflow_1.Text = "H2O"
		Me._txtGasSecondaryPreflow_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtGasSecondaryCutflow_1.AcceptsReturn = True
		Me._txtGasSecondaryCutflow_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasSecondaryCutflow_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasSecondaryCutflow_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasSecondaryCutflow_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasSecondaryCutflow.SetIndex(Me._txtGasSecondaryCutflow_1, CType(1, Short))
		Me._txtGasSecondaryCutflow_1.Location = New System.Drawing.Point(244, 108)
		Me._txtGasSecondaryCutflow_1.MaxLength = 0
		Me._txtGasSecondaryCutflow_1.Name = "_txtGasSecondaryCutflow_1"
		Me._txtGasSecondaryCutflow_1.ReadOnly = True
		Me._txtGasSecondaryCutflow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasSecondaryCutflow_1.Size = New System.Drawing.Size(81, 27)
		Me._txtGasSecondaryCutflow_1.TabIndex = 20
		Me._txtGasSecondaryCutflow_1.TabStop = False
		Me._txtGasSecondaryCutflow_1.Text = "H2O"
		Me._txtGasSecondaryCutflow_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._Label4_1.AutoSize = True
		Me._Label4_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label4_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.SetIndex(Me._Label4_1, CType(1, Short))
		Me._Label4_1.Location = New System.Drawing.Point(421, 88)
		Me._Label4_1.Name = "_Label4_1"
		Me._Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_1.Size = New System.Drawing.Size(29, 14)
		Me._Label4_1.TabIndex = 31
		Me._Label4_1.Text = "bar"
		Me._Label4_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Label10_1.AutoSize = True
		Me._Label10_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label10_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.SetIndex(Me._Label10_1, CType(1, Short))
		Me._Label10_1.Location = New System.Drawing.Point(421, 121)
		Me._Label10_1.Name = "_Label10_1"
		Me._Label10_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_1.Size = New System.Drawing.Size(29, 14)
		Me._Label10_1.TabIndex = 31
		Me._Label10_1.Text = "bar"
		Me._Label10_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labSecondaryPreflow_1.BackColor = System.Drawing.SystemColors.Control
		Me._labSecondaryPreflow_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labSecondaryPreflow_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labSecondaryPreflow_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSecondaryPreflow.SetIndex(Me._labSecondaryPreflow_1, CType(1, Short))
		Me._labSecondaryPreflow_1.Location = New System.Drawing.Point(8, 79)
		Me._labSecondaryPreflow_1.Name = "_labSecondaryPreflow_1"
		Me._labSecondaryPreflow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labSecondaryPreflow_1.Size = New System.Drawing.Size(230, 24)
		Me._labSecondaryPreflow_1.TabIndex = 30
		Me._labSecondaryPreflow_1.Text = "GAS di Protezione"
		Me._labSecondaryPreflow_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labSecondaryCutflow_1.BackColor = System.Drawing.SystemColors.Control
		Me._labSecondaryCutflow_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labSecondaryCutflow_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labSecondaryCutflow_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSecondaryCutflow.SetIndex(Me._labSecondaryCutflow_1, CType(1, Short))
		Me._labSecondaryCutflow_1.Location = New System.Drawing.Point(8, 111)
		Me._labSecondaryCutflow_1.Name = "_labSecondaryCutflow_1"
		Me._labSecondaryCutflow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labSecondaryCutflow_1.Size = New System.Drawing.Size(230, 24)
		Me._labSecondaryCutflow_1.TabIndex = 30
		Me._labSecondaryCutflow_1.Text = "GAS di Taglio"
		Me._labSecondaryCutflow_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label1_1.AutoSize = True
		Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
		Me._Label1_1.Location = New System.Drawing.Point(421, 57)
		Me._Label1_1.Name = "_Label1_1"
		Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_1.Size = New System.Drawing.Size(29, 14)
		Me._Label1_1.TabIndex = 29
		Me._Label1_1.Text = "bar"
		Me._Label1_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labPlasmaCutflow_1.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaCutflow_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaCutflow_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaCutflow_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaCutflow.SetIndex(Me._labPlasmaCutflow_1, CType(1, Short))
		Me._labPlasmaCutflow_1.Location = New System.Drawing.Point(8, 47)
		Me._labPlasmaCutflow_1.Name = "_labPlasmaCutflow_1"
		Me._labPlasmaCutflow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaCutflow_1.Size = New System.Drawing.Size(230, 24)
		Me._labPlasmaCutflow_1.TabIndex = 28
		Me._labPlasmaCutflow_1.Text = "GAS di Taglio"
		Me._labPlasmaCutflow_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label2_1.AutoSize = True
		Me._Label2_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
		Me._Label2_1.Location = New System.Drawing.Point(421, 25)
		Me._Label2_1.Name = "_Label2_1"
		Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_1.Size = New System.Drawing.Size(29, 14)
		Me._Label2_1.TabIndex = 27
		Me._Label2_1.Text = "bar"
		Me._Label2_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labPlasmaPreflow_1.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaPreflow_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaPreflow_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaPreflow_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaPreflow.SetIndex(Me._labPlasmaPreflow_1, CType(1, Short))
		Me._labPlasmaPreflow_1.Location = New System.Drawing.Point(8, 15)
		Me._labPlasmaPreflow_1.Name = "_labPlasmaPreflow_1"
		Me._labPlasmaPreflow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaPreflow_1.Size = New System.Drawing.Size(230, 24)
		Me._labPlasmaPreflow_1.TabIndex = 26
		Me._labPlasmaPreflow_1.Text = "GAS di Preflusso"
		Me._labPlasmaPreflow_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._tabStripTestCylevan_TabPage1.BackColor = System.Drawing.SystemColors.Control
		Me._tabStripTestCylevan_TabPage1.Controls.Add(Me._frmVersione_2)
		Me._tabStripTestCylevan_TabPage1.Controls.Add(Me._frmStatus_2)
		Me._tabStripTestCylevan_TabPage1.Controls.Add(Me._frmPressioniInput_2)
		Me._tabStripTestCylevan_TabPage1.Location = New System.Drawing.Point(4, 34)
		Me._tabStripTestCylevan_TabPage1.Name = "_tabStripTestCylevan_TabPage1"
		Me._tabStripTestCylevan_TabPage1.Size = New System.Drawing.Size(572, 436)
		Me._tabStripTestCylevan_TabPage1.TabIndex = 1
		Me._tabStripTestCylevan_TabPage1.Text = "PLASMA & 2"
		Me._frmVersione_2.BackColor = System.Drawing.SystemColors.Control
		Me._frmVersione_2.Controls.Add(Me.Label12)
		Me._frmVersione_2.Controls.Add(Me.Label13)
		Me._frmVersione_2.Controls.Add(Me.Label7)
		Me._frmVersione_2.Controls.Add(Me._txtLunghezzaCavoGAS_2)
		Me._frmVersione_2.Controls.Add(Me._txtCoolantFlow_2)
		Me._frmVersione_2.Controls.Add(Me._txtCoolantTemperature_2)
		Me._frmVersione_2.Controls.Add(Me._labLunghezzaCavoGAS_2)
		Me._frmVersione_2.Controls.Add(Me._labCoolantTemperature_2)
		Me._frmVersione_2.Controls.Add(Me._labCoolantFlow_2)
		Me._frmVersione_2.Controls.Add(Me._txtModelloGeneratore_2)
		Me._frmVersione_2.Controls.Add(Me._txtVersioneFirmware_2)
		Me._frmVersione_2.Controls.Add(Me._txtModelloTorcia_2)
		Me._frmVersione_2.Controls.Add(Me._txtModelloConsole_2)
		Me._frmVersione_2.Controls.Add(Me._txtMatricola_2)
		Me._frmVersione_2.Controls.Add(Me._labModelloGeneratore_2)
		Me._frmVersione_2.Controls.Add(Me._labVersioneFirmware_2)
		Me._frmVersione_2.Controls.Add(Me._labModelloTorcia_2)
		Me._frmVersione_2.Controls.Add(Me._labModelloConsole_2)
		Me._frmVersione_2.Controls.Add(Me._labMatricola_2)
		Me._frmVersione_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmVersione_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmVersione.SetIndex(Me._frmVersione_2, CType(2, Short))
		Me._frmVersione_2.Location = New System.Drawing.Point(8, 301)
		Me._frmVersione_2.Name = "_frmVersione_2"
		Me._frmVersione_2.Padding = New System.Windows.Forms.Padding(0)
		Me._frmVersione_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmVersione_2.Size = New System.Drawing.Size(557, 133)
		Me._frmVersione_2.TabIndex = 154
		Me._frmVersione_2.TabStop = False
		Me._frmVersione_2.Text = "Plasma System Revision"
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Location = New System.Drawing.Point(502, 36)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(52, 24)
		Me.Label12.TabIndex = 170
		Me.Label12.Text = "°C"
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label13.BackColor = System.Drawing.SystemColors.Control
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.Location = New System.Drawing.Point(502, 58)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(52, 24)
		Me.Label13.TabIndex = 169
		Me.Label13.Text = "l/min"
		Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(502, 14)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(52, 24)
		Me.Label7.TabIndex = 165
		Me.Label7.Text = "m"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._txtLunghezzaCavoGAS_2.AcceptsReturn = True
		Me._txtLunghezzaCavoGAS_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtLunghezzaCavoGAS_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtLunghezzaCavoGAS_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtLunghezzaCavoGAS_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLunghezzaCavoGAS.SetIndex(Me._txtLunghezzaCavoGAS_2, CType(2, Short))
		Me._txtLunghezzaCavoGAS_2.Location = New System.Drawing.Point(451, 16)
		Me._txtLunghezzaCavoGAS_2.MaxLength = 0
		Me._txtLunghezzaCavoGAS_2.Name = "_txtLunghezzaCavoGAS_2"
		Me._txtLunghezzaCavoGAS_2.ReadOnly = True
		Me._txtLunghezzaCavoGAS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtLunghezzaCavoGAS_2.Size = New System.Drawing.Size(45, 22)
		Me._txtLunghezzaCavoGAS_2.TabIndex = 163
		Me._txtLunghezzaCavoGAS_2.TabStop = False
		Me._txtLunghezzaCavoGAS_2.Text = "0"
		Me._txtLunghezzaCavoGAS_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtCoolantFlow_2.AcceptsReturn = True
		Me._txtCoolantFlow_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtCoolantFlow_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCoolantFlow_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCoolantFlow_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCoolantFlow.SetIndex(Me._txtCoolantFlow_2, CType(2, Short))
		Me._txtCoolantFlow_2.Location = New System.Drawing.Point(451, 60)
		Me._txtCoolantFlow_2.MaxLength = 0
		Me._txtCoolantFlow_2.Name = "_txtCoolantFlow_2"
		Me._txtCoolantFlow_2.ReadOnly = True
		Me._txtCoolantFlow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCoolantFlow_2.Size = New System.Drawing.Size(45, 22)
		Me._txtCoolantFlow_2.TabIndex = 163
		Me._txtCoolantFlow_2.TabStop = False
		Me._txtCoolantFlow_2.Text = "0"
		Me._txtCoolantFlow_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtCoolantTemperature_2.AcceptsReturn = True
		Me._txtCoolantTemperature_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtCoolantTemperature_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCoolantTemperature_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCoolantTemperature_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCoolantTemperature.SetIndex(Me._txtCoolantTemperature_2, CType(2, Short))
		Me._txtCoolantTemperature_2.Location = New System.Drawing.Point(451, 38)
		Me._txtCoolantTemperature_2.MaxLength = 0
		Me._txtCoolantTemperature_2.Name = "_txtCoolantTemperature_2"
		Me._txtCoolantTemperature_2.ReadOnly = True
		Me._txtCoolantTemperature_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCoolantTemperature_2.Size = New System.Drawing.Size(45, 22)
		Me._txtCoolantTemperature_2.TabIndex = 163
		Me._txtCoolantTemperature_2.TabStop = False
		Me._txtCoolantTemperature_2.Text = "0"
		Me._txtCoolantTemperature_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._labLunghezzaCavoGAS_2.BackColor = System.Drawing.SystemColors.Control
		Me._labLunghezzaCavoGAS_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labLunghezzaCavoGAS_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labLunghezzaCavoGAS_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labLunghezzaCavoGAS.SetIndex(Me._labLunghezzaCavoGAS_2, CType(2, Short))
		Me._labLunghezzaCavoGAS_2.Location = New System.Drawing.Point(252, 14)
		Me._labLunghezzaCavoGAS_2.Name = "_labLunghezzaCavoGAS_2"
		Me._labLunghezzaCavoGAS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labLunghezzaCavoGAS_2.Size = New System.Drawing.Size(193, 24)
		Me._labLunghezzaCavoGAS_2.TabIndex = 164
		Me._labLunghezzaCavoGAS_2.Text = "Lunghezza Cavo Gas"
		Me._labLunghezzaCavoGAS_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labCoolantTemperature_2.BackColor = System.Drawing.SystemColors.Control
		Me._labCoolantTemperature_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCoolantTemperature_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCoolantTemperature_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCoolantTemperature.SetIndex(Me._labCoolantTemperature_2, CType(2, Short))
		Me._labCoolantTemperature_2.Location = New System.Drawing.Point(252, 36)
		Me._labCoolantTemperature_2.Name = "_labCoolantTemperature_2"
		Me._labCoolantTemperature_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCoolantTemperature_2.Size = New System.Drawing.Size(193, 24)
		Me._labCoolantTemperature_2.TabIndex = 164
		Me._labCoolantTemperature_2.Text = "Temperatura del Liquido"
		Me._labCoolantTemperature_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labCoolantFlow_2.BackColor = System.Drawing.SystemColors.Control
		Me._labCoolantFlow_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCoolantFlow_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCoolantFlow_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCoolantFlow.SetIndex(Me._labCoolantFlow_2, CType(2, Short))
		Me._labCoolantFlow_2.Location = New System.Drawing.Point(252, 58)
		Me._labCoolantFlow_2.Name = "_labCoolantFlow_2"
		Me._labCoolantFlow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCoolantFlow_2.Size = New System.Drawing.Size(193, 24)
		Me._labCoolantFlow_2.TabIndex = 164
		Me._labCoolantFlow_2.Text = "Portata del Liquido"
		Me._labCoolantFlow_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._txtModelloGeneratore_2.AcceptsReturn = True
		Me._txtModelloGeneratore_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtModelloGeneratore_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtModelloGeneratore_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtModelloGeneratore_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtModelloGeneratore.SetIndex(Me._txtModelloGeneratore_2, CType(2, Short))
		Me._txtModelloGeneratore_2.Location = New System.Drawing.Point(172, 16)
		Me._txtModelloGeneratore_2.MaxLength = 0
		Me._txtModelloGeneratore_2.Name = "_txtModelloGeneratore_2"
		Me._txtModelloGeneratore_2.ReadOnly = True
		Me._txtModelloGeneratore_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtModelloGeneratore_2.Size = New System.Drawing.Size(64, 22)
		Me._txtModelloGeneratore_2.TabIndex = 155
		Me._txtModelloGeneratore_2.TabStop = False
		Me._txtModelloGeneratore_2.Text = "Art.xxx"
		Me._txtModelloGeneratore_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtVersioneFirmware_2.AcceptsReturn = True
		Me._txtVersioneFirmware_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtVersioneFirmware_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtVersioneFirmware_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtVersioneFirmware_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVersioneFirmware.SetIndex(Me._txtVersioneFirmware_2, CType(2, Short))
		Me._txtVersioneFirmware_2.Location = New System.Drawing.Point(172, 38)
		Me._txtVersioneFirmware_2.MaxLength = 0
		Me._txtVersioneFirmware_2.Name = "_txtVersioneFirmware_2"
		Me._txtVersioneFirmware_2.ReadOnly = True
		Me._txtVersioneFirmware_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtVersioneFirmware_2.Size = New System.Drawing.Size(64, 22)
		Me._txtVersioneFirmware_2.TabIndex = 156
		Me._txtVersioneFirmware_2.TabStop = False
		Me._txtVersioneFirmware_2.Text = "000"
		Me._txtVersioneFirmware_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtModelloTorcia_2.AcceptsReturn = True
		Me._txtModelloTorcia_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtModelloTorcia_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtModelloTorcia_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtModelloTorcia_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtModelloTorcia.SetIndex(Me._txtModelloTorcia_2, CType(2, Short))
		Me._txtModelloTorcia_2.Location = New System.Drawing.Point(172, 60)
		Me._txtModelloTorcia_2.MaxLength = 0
		Me._txtModelloTorcia_2.Name = "_txtModelloTorcia_2"
		Me._txtModelloTorcia_2.ReadOnly = True
		Me._txtModelloTorcia_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtModelloTorcia_2.Size = New System.Drawing.Size(64, 22)
		Me._txtModelloTorcia_2.TabIndex = 157
		Me._txtModelloTorcia_2.TabStop = False
		Me._txtModelloTorcia_2.Text = "CPxxxx"
		Me._txtModelloTorcia_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtModelloConsole_2.AcceptsReturn = True
		Me._txtModelloConsole_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtModelloConsole_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtModelloConsole_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtModelloConsole_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtModelloConsole.SetIndex(Me._txtModelloConsole_2, CType(2, Short))
		Me._txtModelloConsole_2.Location = New System.Drawing.Point(172, 82)
		Me._txtModelloConsole_2.MaxLength = 0
		Me._txtModelloConsole_2.Name = "_txtModelloConsole_2"
		Me._txtModelloConsole_2.ReadOnly = True
		Me._txtModelloConsole_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtModelloConsole_2.Size = New System.Drawing.Size(64, 22)
		Me._txtModelloConsole_2.TabIndex = 158
		Me._txtModelloConsole_2.TabStop = False
		Me._txtModelloConsole_2.Text = "Art.yyy"
		Me._txtModelloConsole_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtMatricola_2.AcceptsReturn = True
		Me._txtMatricola_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtMatricola_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMatricola_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtMatricola_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMatricola.SetIndex(Me._txtMatricola_2, CType(2, Short))
		Me._txtMatricola_2.Location = New System.Drawing.Point(172, 104)
		Me._txtMatricola_2.MaxLength = 0
		Me._txtMatricola_2.Name = "_txtMatricola_2"
		Me._txtMatricola_2.ReadOnly = True
		Me._txtMatricola_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMatricola_2.Size = New System.Drawing.Size(64, 22)
		Me._txtMatricola_2.TabIndex = 158
		Me._txtMatricola_2.TabStop = False
		Me._txtMatricola_2.Text = "0"
		Me._txtMatricola_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._labModelloGeneratore_2.BackColor = System.Drawing.SystemColors.Control
		Me._labModelloGeneratore_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labModelloGeneratore_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labModelloGeneratore_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labModelloGeneratore.SetIndex(Me._labModelloGeneratore_2, CType(2, Short))
		Me._labModelloGeneratore_2.Location = New System.Drawing.Point(3, 14)
		Me._labModelloGeneratore_2.Name = "_labModelloGeneratore_2"
		Me._labModelloGeneratore_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labModelloGeneratore_2.Size = New System.Drawing.Size(166, 24)
		Me._labModelloGeneratore_2.TabIndex = 159
		Me._labModelloGeneratore_2.Text = "Modello Generatore"
		Me._labModelloGeneratore_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labVersioneFirmware_2.BackColor = System.Drawing.SystemColors.Control
		Me._labVersioneFirmware_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labVersioneFirmware_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labVersioneFirmware_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labVersioneFirmware.SetIndex(Me._labVersioneFirmware_2, CType(2, Short))
		Me._labVersioneFirmware_2.Location = New System.Drawing.Point(3, 36)
		Me._labVersioneFirmware_2.Name = "_labVersioneFirmware_2"
		Me._labVersioneFirmware_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labVersioneFirmware_2.Size = New System.Drawing.Size(166, 24)
		Me._labVersioneFirmware_2.TabIndex = 160
		Me._labVersioneFirmware_2.Text = "Versione Firmware"
		Me._labVersioneFirmware_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labModelloTorcia_2.BackColor = System.Drawing.SystemColors.Control
		Me._labModelloTorcia_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labModelloTorcia_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labModelloTorcia_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labModelloTorcia.SetIndex(Me._labModelloTorcia_2, CType(2, Short))
		Me._labModelloTorcia_2.Location = New System.Drawing.Point(3, 58)
		Me._labModelloTorcia_2.Name = "_labModelloTorcia_2"
		Me._labModelloTorcia_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labModelloTorcia_2.Size = New System.Drawing.Size(166, 24)
		Me._labModelloTorcia_2.TabIndex = 161
		Me._labModelloTorcia_2.Text = "Modello Torcia"
		Me._labModelloTorcia_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labModelloConsole_2.BackColor = System.Drawing.SystemColors.Control
		Me._labModelloConsole_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labModelloConsole_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labModelloConsole_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labModelloConsole.SetIndex(Me._labModelloConsole_2, CType(2, Short))
		Me._labModelloConsole_2.Location = New System.Drawing.Point(3, 80)
		Me._labModelloConsole_2.Name = "_labModelloConsole_2"
		Me._labModelloConsole_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labModelloConsole_2.Size = New System.Drawing.Size(166, 24)
		Me._labModelloConsole_2.TabIndex = 162
		Me._labModelloConsole_2.Text = "Modello Console"
		Me._labModelloConsole_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labMatricola_2.BackColor = System.Drawing.SystemColors.Control
		Me._labMatricola_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labMatricola_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labMatricola_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labMatricola.SetIndex(Me._labMatricola_2, CType(2, Short))
		Me._labMatricola_2.Location = New System.Drawing.Point(3, 102)
		Me._labMatricola_2.Name = "_labMatricola_2"
		Me._labMatricola_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labMatricola_2.Size = New System.Drawing.Size(166, 24)
		Me._labMatricola_2.TabIndex = 162
		Me._labMatricola_2.Text = "Numero di matricola"
		Me._labMatricola_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._frmStatus_2.BackColor = System.Drawing.SystemColors.Control
		Me._frmStatus_2.Controls.Add(Me._txtProcessID_2)
		Me._frmStatus_2.Controls.Add(Me._txtSetPointTensione_2)
		Me._frmStatus_2.Controls.Add(Me._txtErroreSistema_2)
		Me._frmStatus_2.Controls.Add(Me._txtSetPointCorrente_2)
		Me._frmStatus_2.Controls.Add(Me._labPID_2)
		Me._frmStatus_2.Controls.Add(Me._Label5_2)
		Me._frmStatus_2.Controls.Add(Me._labTS_2)
		Me._frmStatus_2.Controls.Add(Me._Label9_2)
		Me._frmStatus_2.Controls.Add(Me._labER_2)
		Me._frmStatus_2.Controls.Add(Me._labCS_2)
		Me._frmStatus_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmStatus_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmStatus.SetIndex(Me._frmStatus_2, CType(2, Short))
		Me._frmStatus_2.Location = New System.Drawing.Point(8, 3)
		Me._frmStatus_2.Name = "_frmStatus_2"
		Me._frmStatus_2.Padding = New System.Windows.Forms.Padding(0)
		Me._frmStatus_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmStatus_2.Size = New System.Drawing.Size(554, 143)
		Me._frmStatus_2.TabIndex = 65
		Me._frmStatus_2.TabStop = False
		Me._frmStatus_2.Text = "Stato del Sistema"
		Me._txtProcessID_2.AcceptsReturn = True
		Me._txtProcessID_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtProcessID_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtProcessID_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtProcessID_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProcessID.SetIndex(Me._txtProcessID_2, CType(2, Short))
		Me._txtProcessID_2.Location = New System.Drawing.Point(244, 12)
		Me._txtProcessID_2.MaxLength = 0
		Me._txtProcessID_2.Name = "_txtProcessID_2"
		Me._txtProcessID_2.ReadOnly = True
		Me._txtProcessID_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtProcessID_2.Size = New System.Drawing.Size(81, 27)
		Me._txtProcessID_2.TabIndex = 70
		Me._txtProcessID_2.TabStop = False
		Me._txtProcessID_2.Text = "0"
		Me._txtProcessID_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtSetPointTensione_2.AcceptsReturn = True
		Me._txtSetPointTensione_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtSetPointTensione_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSetPointTensione_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtSetPointTensione_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSetPointTensione.SetIndex(Me._txtSetPointTensione_2, CType(2, Short))
		Me._txtSetPointTensione_2.Location = New System.Drawing.Point(244, 44)
		Me._txtSetPointTensione_2.MaxLength = 0
		Me._txtSetPointTensione_2.Name = "_txtSetPointTensione_2"
		Me._txtSetPointTensione_2.ReadOnly = True
		Me._txtSetPointTensione_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSetPointTensione_2.Size = New System.Drawing.Size(81, 27)
		Me._txtSetPointTensione_2.TabIndex = 69
		Me._txtSetPointTensione_2.TabStop = False
		Me._txtSetPointTensione_2.Text = "0"
		Me._txtSetPointTensione_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtErroreSistema_2.AcceptsReturn = True
		Me._txtErroreSistema_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtErroreSistema_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtErroreSistema_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtErroreSistema_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtErroreSistema.SetIndex(Me._txtErroreSistema_2, CType(2, Short))
		Me._txtErroreSistema_2.Location = New System.Drawing.Point(244, 108)
		Me._txtErroreSistema_2.MaxLength = 0
		Me._txtErroreSistema_2.Name = "_txtErroreSistema_2"
		Me._txtErroreSistema_2.ReadOnly = True
		Me._txtErroreSistema_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtErroreSistema_2.Size = New System.Drawing.Size(81, 27)
		Me._txtErroreSistema_2.TabIndex = 68
		Me._txtErroreSistema_2.TabStop = False
		Me._txtErroreSistema_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtSetPointCorrente_2.AcceptsReturn = True
		Me._txtSetPointCorrente_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtSetPointCorrente_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSetPointCorrente_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtSetPointCorrente_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSetPointCorrente.SetIndex(Me._txtSetPointCorrente_2, CType(2, Short))
		Me._txtSetPointCorrente_2.Location = New System.Drawing.Point(244, 76)
		Me._txtSetPointCorrente_2.MaxLength = 0
		Me._txtSetPointCorrente_2.Name = "_txtSetPointCorrente_2"
		Me._txtSetPointCorrente_2.ReadOnly = True
		Me._txtSetPointCorrente_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSetPointCorrente_2.Size = New System.Drawing.Size(81, 27)
		Me._txtSetPointCorrente_2.TabIndex = 66
		Me._txtSetPointCorrente_2.TabStop = False
		Me._txtSetPointCorrente_2.Text = "0"
		Me._txtSetPointCorrente_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._labPID_2.BackColor = System.Drawing.SystemColors.Control
		Me._labPID_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPID_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPID_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPID.SetIndex(Me._labPID_2, CType(2, Short))
		Me._labPID_2.Location = New System.Drawing.Point(3, 15)
		Me._labPID_2.Name = "_labPID_2"
		Me._labPID_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPID_2.Size = New System.Drawing.Size(235, 24)
		Me._labPID_2.TabIndex = 77
		Me._labPID_2.Text = "Processo"
		Me._labPID_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label5_2.AutoSize = True
		Me._Label5_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label5_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label5_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(Me._Label5_2, CType(2, Short))
		Me._Label5_2.Location = New System.Drawing.Point(331, 56)
		Me._Label5_2.Name = "_Label5_2"
		Me._Label5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_2.Size = New System.Drawing.Size(39, 14)
		Me._Label5_2.TabIndex = 76
		Me._Label5_2.Text = "volts"
		Me._Label5_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labTS_2.BackColor = System.Drawing.SystemColors.Control
		Me._labTS_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTS_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTS_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTS.SetIndex(Me._labTS_2, CType(2, Short))
		Me._labTS_2.Location = New System.Drawing.Point(3, 47)
		Me._labTS_2.Name = "_labTS_2"
		Me._labTS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTS_2.Size = New System.Drawing.Size(235, 24)
		Me._labTS_2.TabIndex = 75
		Me._labTS_2.Text = "Setpoint di Tensione"
		Me._labTS_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label9_2.AutoSize = True
		Me._Label9_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_2, CType(2, Short))
		Me._Label9_2.Location = New System.Drawing.Point(331, 88)
		Me._Label9_2.Name = "_Label9_2"
		Me._Label9_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_2.Size = New System.Drawing.Size(42, 14)
		Me._Label9_2.TabIndex = 74
		Me._Label9_2.Text = "amps"
		Me._Label9_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labER_2.BackColor = System.Drawing.SystemColors.Control
		Me._labER_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labER_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labER_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labER.SetIndex(Me._labER_2, CType(2, Short))
		Me._labER_2.Location = New System.Drawing.Point(3, 111)
		Me._labER_2.Name = "_labER_2"
		Me._labER_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labER_2.Size = New System.Drawing.Size(235, 24)
		Me._labER_2.TabIndex = 73
		Me._labER_2.Text = "Errore del Sistema"
		Me._labER_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labCS_2.BackColor = System.Drawing.SystemColors.Control
		Me._labCS_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCS_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCS_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCS.SetIndex(Me._labCS_2, CType(2, Short))
		Me._labCS_2.Location = New System.Drawing.Point(3, 79)
		Me._labCS_2.Name = "_labCS_2"
		Me._labCS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCS_2.Size = New System.Drawing.Size(235, 24)
		Me._labCS_2.TabIndex = 71
		Me._labCS_2.Text = "Setpoint di Corrente"
		Me._labCS_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._frmPressioniInput_2.BackColor = System.Drawing.SystemColors.Control
		Me._frmPressioniInput_2.Controls.Add(Me._txtGasSecondaryPreflow_2)
		Me._frmPressioniInput_2.Controls.Add(Me._txtGasSecondaryCutflow_2)
		Me._frmPressioniInput_2.Controls.Add(Me._txtGasCutflow_2)
		Me._frmPressioniInput_2.Controls.Add(Me._txtGasPreflow_2)
		Me._frmPressioniInput_2.Controls.Add(Me._txtPressionePreflow_2)
		Me._frmPressioniInput_2.Controls.Add(Me._txtPressioneCutflow_2)
		Me._frmPressioniInput_2.Controls.Add(Me._txtPressioneSecondaryPreflow_2)
		Me._frmPressioniInput_2.Controls.Add(Me._txtPressioneSecondaryCutflow_2)
		Me._frmPressioniInput_2.Controls.Add(Me._labPlasmaPreflow_2)
		Me._frmPressioniInput_2.Controls.Add(Me._Label2_2)
		Me._frmPressioniInput_2.Controls.Add(Me._labPlasmaCutflow_2)
		Me._frmPressioniInput_2.Controls.Add(Me._Label1_2)
		Me._frmPressioniInput_2.Controls.Add(Me._labSecondaryPreflow_2)
		Me._frmPressioniInput_2.Controls.Add(Me._labSecondaryCutflow_2)
		Me._frmPressioniInput_2.Controls.Add(Me._Label4_2)
		Me._frmPressioniInput_2.Controls.Add(Me._Label10_2)
		Me._frmPressioniInput_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmPressioniInput_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmPressioniInput.SetIndex(Me._frmPressioniInput_2, CType(2, Short))
		Me._frmPressioniInput_2.Location = New System.Drawing.Point(8, 152)
		Me._frmPressioniInput_2.Name = "_frmPressioniInput_2"
		Me._frmPressioniInput_2.Padding = New System.Windows.Forms.Padding(0)
		Me._frmPressioniInput_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmPressioniInput_2.Size = New System.Drawing.Size(554, 143)
		Me._frmPressioniInput_2.TabIndex = 52
		Me._frmPressioniInput_2.TabStop = False
		Me._frmPressioniInput_2.Text = "Pressioni in Ingresso"
		Me._txtGasSecondaryPreflow_2.AcceptsReturn = True
		Me._txtGasSecondaryPreflow_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasSecondaryPreflow_2.Cursor = System.Windows.Forms.Cursors.IBeam
	End Sub
#End Region 
End Class
