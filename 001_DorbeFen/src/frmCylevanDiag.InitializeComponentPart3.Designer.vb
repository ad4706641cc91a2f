Partial Class frmCylevanDiag
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me._txtGasSecondaryPreflow_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtGasSecondaryPreflow_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGasSecondaryPreflow.SetIndex(Me._txtGasSecondaryPreflow_2, CType(2, Short))
        Me._txtGasSecondaryPreflow_2.Location = New System.Drawing.Point(244, 76)
        Me._txtGasSecondaryPreflow_2.MaxLength = 0
        Me._txtGasSecondaryPreflow_2.Name = "_txtGasSecondaryPreflow_2"
        Me._txtGasSecondaryPreflow_2.ReadOnly = True
        Me._txtGasSecondaryPreflow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtGasSecondaryPreflow_2.Size = New System.Drawing.Size(81, 27)
        Me._txtGasSecondaryPreflow_2.TabIndex = 58
        Me._txtGasSecondaryPreflow_2.TabStop = False
        Me._txtGasSecondaryPreflow_2.Text = "H2O"
        Me._txtGasSecondaryPreflow_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._txtGasSecondaryCutflow_2.AcceptsReturn = True
        Me._txtGasSecondaryCutflow_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtGasSecondaryCutflow_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtGasSecondaryCutflow_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtGasSecondaryCutflow_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGasSecondaryCutflow.SetIndex(Me._txtGasSecondaryCutflow_2, CType(2, Short))
        Me._txtGasSecondaryCutflow_2.Location = New System.Drawing.Point(244, 108)
        Me._txtGasSecondaryCutflow_2.MaxLength = 0
        Me._txtGasSecondaryCutflow_2.Name = "_txtGasSecondaryCutflow_2"
        Me._txtGasSecondaryCutflow_2.ReadOnly = True
        Me._txtGasSecondaryCutflow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtGasSecondaryCutflow_2.Size = New System.Drawing.Size(81, 27)
        Me._txtGasSecondaryCutflow_2.TabIndex = 58
        Me._txtGasSecondaryCutflow_2.TabStop = False
        Me._txtGasSecondaryCutflow_2.Text = "H2O"
        Me._txtGasSecondaryCutflow_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._txtGasCutflow_2.AcceptsReturn = True
        Me._txtGasCutflow_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtGasCutflow_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtGasCutflow_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtGasCutflow_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGasCutflow.SetIndex(Me._txtGasCutflow_2, CType(2, Short))
        Me._txtGasCutflow_2.Location = New System.Drawing.Point(244, 44)
        Me._txtGasCutflow_2.MaxLength = 0
        Me._txtGasCutflow_2.Name = "_txtGasCutflow_2"
        Me._txtGasCutflow_2.ReadOnly = True
        Me._txtGasCutflow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtGasCutflow_2.Size = New System.Drawing.Size(81, 27)
        Me._txtGasCutflow_2.TabIndex = 57
        Me._txtGasCutflow_2.TabStop = False
        Me._txtGasCutflow_2.Text = "N2"
        Me._txtGasCutflow_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._txtGasPreflow_2.AcceptsReturn = True
        Me._txtGasPreflow_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtGasPreflow_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtGasPreflow_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtGasPreflow_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGasPreflow.SetIndex(Me._txtGasPreflow_2, CType(2, Short))
        Me._txtGasPreflow_2.Location = New System.Drawing.Point(244, 12)
        Me._txtGasPreflow_2.MaxLength = 0
        Me._txtGasPreflow_2.Name = "_txtGasPreflow_2"
        Me._txtGasPreflow_2.ReadOnly = True
        Me._txtGasPreflow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtGasPreflow_2.Size = New System.Drawing.Size(81, 27)
        Me._txtGasPreflow_2.TabIndex = 56
        Me._txtGasPreflow_2.TabStop = False
        Me._txtGasPreflow_2.Text = "N2"
        Me._txtGasPreflow_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._txtPressionePreflow_2.AcceptsReturn = True
        Me._txtPressionePreflow_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtPressionePreflow_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPressionePreflow_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPressionePreflow_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPressionePreflow.SetIndex(Me._txtPressionePreflow_2, CType(2, Short))
        Me._txtPressionePreflow_2.Location = New System.Drawing.Point(334, 12)
        Me._txtPressionePreflow_2.MaxLength = 0
        Me._txtPressionePreflow_2.Name = "_txtPressionePreflow_2"
        Me._txtPressionePreflow_2.ReadOnly = True
        Me._txtPressionePreflow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPressionePreflow_2.Size = New System.Drawing.Size(81, 27)
        Me._txtPressionePreflow_2.TabIndex = 55
        Me._txtPressionePreflow_2.TabStop = False
        Me._txtPressionePreflow_2.Text = "0"
        Me._txtPressionePreflow_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtPressioneCutflow_2.AcceptsReturn = True
        Me._txtPressioneCutflow_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtPressioneCutflow_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPressioneCutflow_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPressioneCutflow_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPressioneCutflow.SetIndex(Me._txtPressioneCutflow_2, CType(2, Short))
        Me._txtPressioneCutflow_2.Location = New System.Drawing.Point(334, 44)
        Me._txtPressioneCutflow_2.MaxLength = 0
        Me._txtPressioneCutflow_2.Name = "_txtPressioneCutflow_2"
        Me._txtPressioneCutflow_2.ReadOnly = True
        Me._txtPressioneCutflow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPressioneCutflow_2.Size = New System.Drawing.Size(81, 27)
        Me._txtPressioneCutflow_2.TabIndex = 54
        Me._txtPressioneCutflow_2.TabStop = False
        Me._txtPressioneCutflow_2.Text = "0"
        Me._txtPressioneCutflow_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtPressioneSecondaryPreflow_2.AcceptsReturn = True
        Me._txtPressioneSecondaryPreflow_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtPressioneSecondaryPreflow_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPressioneSecondaryPreflow_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPressioneSecondaryPreflow_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPressioneSecondaryPreflow.SetIndex(Me._txtPressioneSecondaryPreflow_2, CType(2, Short))
        Me._txtPressioneSecondaryPreflow_2.Location = New System.Drawing.Point(334, 75)
        Me._txtPressioneSecondaryPreflow_2.MaxLength = 0
        Me._txtPressioneSecondaryPreflow_2.Name = "_txtPressioneSecondaryPreflow_2"
        Me._txtPressioneSecondaryPreflow_2.ReadOnly = True
        Me._txtPressioneSecondaryPreflow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPressioneSecondaryPreflow_2.Size = New System.Drawing.Size(81, 27)
        Me._txtPressioneSecondaryPreflow_2.TabIndex = 53
        Me._txtPressioneSecondaryPreflow_2.TabStop = False
        Me._txtPressioneSecondaryPreflow_2.Text = "0"
        Me._txtPressioneSecondaryPreflow_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtPressioneSecondaryCutflow_2.AcceptsReturn = True
        Me._txtPressioneSecondaryCutflow_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtPressioneSecondaryCutflow_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPressioneSecondaryCutflow_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPressioneSecondaryCutflow_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPressioneSecondaryCutflow.SetIndex(Me._txtPressioneSecondaryCutflow_2, CType(2, Short))
        Me._txtPressioneSecondaryCutflow_2.Location = New System.Drawing.Point(334, 108)
        Me._txtPressioneSecondaryCutflow_2.MaxLength = 0
        Me._txtPressioneSecondaryCutflow_2.Name = "_txtPressioneSecondaryCutflow_2"
        Me._txtPressioneSecondaryCutflow_2.ReadOnly = True
        Me._txtPressioneSecondaryCutflow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPressioneSecondaryCutflow_2.Size = New System.Drawing.Size(81, 27)
        Me._txtPressioneSecondaryCutflow_2.TabIndex = 53
        Me._txtPressioneSecondaryCutflow_2.TabStop = False
        Me._txtPressioneSecondaryCutflow_2.Text = "0"
        Me._txtPressioneSecondaryCutflow_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._labPlasmaPreflow_2.BackColor = System.Drawing.SystemColors.Control
        Me._labPlasmaPreflow_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPlasmaPreflow_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPlasmaPreflow_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPlasmaPreflow.SetIndex(Me._labPlasmaPreflow_2, CType(2, Short))
        Me._labPlasmaPreflow_2.Location = New System.Drawing.Point(6, 15)
        Me._labPlasmaPreflow_2.Name = "_labPlasmaPreflow_2"
        Me._labPlasmaPreflow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPlasmaPreflow_2.Size = New System.Drawing.Size(232, 24)
        Me._labPlasmaPreflow_2.TabIndex = 64
        Me._labPlasmaPreflow_2.Text = "GAS di Preflusso"
        Me._labPlasmaPreflow_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Label2_2.AutoSize = True
        Me._Label2_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_2, CType(2, Short))
        Me._Label2_2.Location = New System.Drawing.Point(421, 25)
        Me._Label2_2.Name = "_Label2_2"
        Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_2.Size = New System.Drawing.Size(29, 14)
        Me._Label2_2.TabIndex = 63
        Me._Label2_2.Text = "bar"
        Me._Label2_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._labPlasmaCutflow_2.BackColor = System.Drawing.SystemColors.Control
        Me._labPlasmaCutflow_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPlasmaCutflow_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPlasmaCutflow_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPlasmaCutflow.SetIndex(Me._labPlasmaCutflow_2, CType(2, Short))
        Me._labPlasmaCutflow_2.Location = New System.Drawing.Point(6, 47)
        Me._labPlasmaCutflow_2.Name = "_labPlasmaCutflow_2"
        Me._labPlasmaCutflow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPlasmaCutflow_2.Size = New System.Drawing.Size(232, 24)
        Me._labPlasmaCutflow_2.TabIndex = 62
        Me._labPlasmaCutflow_2.Text = "GAS di Taglio"
        Me._labPlasmaCutflow_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Label1_2.AutoSize = True
        Me._Label1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(421, 57)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(29, 14)
        Me._Label1_2.TabIndex = 61
        Me._Label1_2.Text = "bar"
        Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._labSecondaryPreflow_2.BackColor = System.Drawing.SystemColors.Control
        Me._labSecondaryPreflow_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labSecondaryPreflow_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labSecondaryPreflow_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labSecondaryPreflow.SetIndex(Me._labSecondaryPreflow_2, CType(2, Short))
        Me._labSecondaryPreflow_2.Location = New System.Drawing.Point(6, 79)
        Me._labSecondaryPreflow_2.Name = "_labSecondaryPreflow_2"
        Me._labSecondaryPreflow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labSecondaryPreflow_2.Size = New System.Drawing.Size(232, 24)
        Me._labSecondaryPreflow_2.TabIndex = 60
        Me._labSecondaryPreflow_2.Text = "GAS di Protezione"
        Me._labSecondaryPreflow_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._labSecondaryCutflow_2.BackColor = System.Drawing.SystemColors.Control
        Me._labSecondaryCutflow_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labSecondaryCutflow_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labSecondaryCutflow_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labSecondaryCutflow.SetIndex(Me._labSecondaryCutflow_2, CType(2, Short))
        Me._labSecondaryCutflow_2.Location = New System.Drawing.Point(6, 111)
        Me._labSecondaryCutflow_2.Name = "_labSecondaryCutflow_2"
        Me._labSecondaryCutflow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labSecondaryCutflow_2.Size = New System.Drawing.Size(232, 24)
        Me._labSecondaryCutflow_2.TabIndex = 60
        Me._labSecondaryCutflow_2.Text = "GAS di Taglio"
        Me._labSecondaryCutflow_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Label4_2.AutoSize = True
        Me._Label4_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_2, CType(2, Short))
        Me._Label4_2.Location = New System.Drawing.Point(421, 88)
        Me._Label4_2.Name = "_Label4_2"
        Me._Label4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_2.Size = New System.Drawing.Size(29, 14)
        Me._Label4_2.TabIndex = 59
        Me._Label4_2.Text = "bar"
        Me._Label4_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label10_2.AutoSize = True
        Me._Label10_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label10_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label10_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label10_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.SetIndex(Me._Label10_2, CType(2, Short))
        Me._Label10_2.Location = New System.Drawing.Point(421, 121)
        Me._Label10_2.Name = "_Label10_2"
        Me._Label10_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label10_2.Size = New System.Drawing.Size(29, 14)
        Me._Label10_2.TabIndex = 59
        Me._Label10_2.Text = "bar"
        Me._Label10_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._frmVersione_3.BackColor = System.Drawing.SystemColors.Control
        Me._frmVersione_3.Controls.Add(Label22)
        Me._frmVersione_3.Controls.Add(Label14)
        Me._frmVersione_3.Controls.Add(Label15)
        Me._frmVersione_3.Controls.Add(Label16)
        Me._frmVersione_3.Controls.Add(_txtLunghezzaCavoGAS_3)
        Me._frmVersione_3.Controls.Add(_txtCoolantFlow_3)
        Me._frmVersione_3.Controls.Add(_txtCoolantTemperature_3)
        Me._frmVersione_3.Controls.Add(_labLunghezzaCavoGAS_3)
        Me._frmVersione_3.Controls.Add(_labCoolantTemperature_3)
        Me._frmVersione_3.Controls.Add(_labCoolantFlow_3)
        Me._frmVersione_3.Controls.Add(_txtModelloGeneratore_3)
        Me._frmVersione_3.Controls.Add(_txtVersioneFirmware_3)
        Me._frmVersione_3.Controls.Add(_txtModelloTorcia_3)
        Me._frmVersione_3.Controls.Add(_txtModelloConsole_3)
        Me._frmVersione_3.Controls.Add(_txtMatricola_3)
        Me._frmVersione_3.Controls.Add(_txtPressioneAriaInput_3)
        Me._frmVersione_3.Controls.Add(_labModelloGeneratore_3)
        Me._frmVersione_3.Controls.Add(_labVersioneFirmware_3)
        Me._frmVersione_3.Controls.Add(_labModelloTorcia_3)
        Me._frmVersione_3.Controls.Add(_labModelloConsole_3)
        Me._frmVersione_3.Controls.Add(_labMatricola_3)
        Me._frmVersione_3.Controls.Add(_labPressioneAriaInput_3)
        Me._frmVersione_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._frmVersione_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.frmVersione.SetIndex(Me._frmVersione_3, CType(3, Short))
        Me._frmVersione_3.Location = New System.Drawing.Point(8, 301)
        Me._frmVersione_3.Name = "_frmVersione_3"
        Me._frmVersione_3.Padding = New System.Windows.Forms.Padding(0)
        Me._frmVersione_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._frmVersione_3.Size = New System.Drawing.Size(751, 133)
        Me._frmVersione_3.TabIndex = 133
        Me._frmVersione_3.TabStop = False
        Me._frmVersione_3.Text = "Plasma System Revision"
        Label22.AutoSize = True
        Label22.BackColor = System.Drawing.SystemColors.Control
        Label22.Cursor = System.Windows.Forms.Cursors.Default
        Label22.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Label22.Location = New System.Drawing.Point(654, 87)
        Label22.Name = "Label22"
        Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label22.Size = New System.Drawing.Size(29, 14)
        Label22.TabIndex = 178
        Label22.Text = "bar"
        Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label14.BackColor = System.Drawing.SystemColors.Control
        Label14.Cursor = System.Windows.Forms.Cursors.Default
        Label14.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Label14.Location = New System.Drawing.Point(654, 38)
        Label14.Name = "Label14"
        Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label14.Size = New System.Drawing.Size(72, 24)
        Label14.TabIndex = 176
        Label14.Text = "°C"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label15.BackColor = System.Drawing.SystemColors.Control
        Label15.Cursor = System.Windows.Forms.Cursors.Default
        Label15.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Label15.Location = New System.Drawing.Point(654, 60)
        Label15.Name = "Label15"
        Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label15.Size = New System.Drawing.Size(72, 24)
        Label15.TabIndex = 175
        Label15.Text = "l/min"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label16.BackColor = System.Drawing.SystemColors.Control
        Label16.Cursor = System.Windows.Forms.Cursors.Default
        Label16.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Label16.Location = New System.Drawing.Point(654, 14)
        Label16.Name = "Label16"
        Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label16.Size = New System.Drawing.Size(72, 24)
        Label16.TabIndex = 174
        Label16.Text = "m"
        Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._txtLunghezzaCavoGAS_3.AcceptsReturn = True
        Me._txtLunghezzaCavoGAS_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtLunghezzaCavoGAS_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtLunghezzaCavoGAS_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me._txtLunghezzaCavoGAS_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLunghezzaCavoGAS.SetIndex(Me._txtLunghezzaCavoGAS_3, CType(3, Short))
        Me._txtLunghezzaCavoGAS_3.Location = New System.Drawing.Point(584, 16)
        Me._txtLunghezzaCavoGAS_3.MaxLength = 0
        Me._txtLunghezzaCavoGAS_3.Name = "_txtLunghezzaCavoGAS_3"
        Me._txtLunghezzaCavoGAS_3.ReadOnly = True
        Me._txtLunghezzaCavoGAS_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtLunghezzaCavoGAS_3.Size = New System.Drawing.Size(64, 22)
        Me._txtLunghezzaCavoGAS_3.TabIndex = 172
        Me._txtLunghezzaCavoGAS_3.TabStop = False
        Me._txtLunghezzaCavoGAS_3.Text = "0"
        Me._txtLunghezzaCavoGAS_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtCoolantFlow_3.AcceptsReturn = True
        Me._txtCoolantFlow_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtCoolantFlow_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCoolantFlow_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me._txtCoolantFlow_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoolantFlow.SetIndex(Me._txtCoolantFlow_3, CType(3, Short))
        Me._txtCoolantFlow_3.Location = New System.Drawing.Point(584, 60)
        Me._txtCoolantFlow_3.MaxLength = 0
        Me._txtCoolantFlow_3.Name = "_txtCoolantFlow_3"
        Me._txtCoolantFlow_3.ReadOnly = True
        Me._txtCoolantFlow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCoolantFlow_3.Size = New System.Drawing.Size(64, 22)
        Me._txtCoolantFlow_3.TabIndex = 172
        Me._txtCoolantFlow_3.TabStop = False
        Me._txtCoolantFlow_3.Text = "0"
        Me._txtCoolantFlow_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtCoolantTemperature_3.AcceptsReturn = True
        Me._txtCoolantTemperature_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtCoolantTemperature_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCoolantTemperature_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me._txtCoolantTemperature_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoolantTemperature.SetIndex(Me._txtCoolantTemperature_3, CType(3, Short))
        Me._txtCoolantTemperature_3.Location = New System.Drawing.Point(584, 38)
        Me._txtCoolantTemperature_3.MaxLength = 0
        Me._txtCoolantTemperature_3.Name = "_txtCoolantTemperature_3"
        Me._txtCoolantTemperature_3.ReadOnly = True
        Me._txtCoolantTemperature_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCoolantTemperature_3.Size = New System.Drawing.Size(64, 22)
        Me._txtCoolantTemperature_3.TabIndex = 172
        Me._txtCoolantTemperature_3.TabStop = False
        Me._txtCoolantTemperature_3.Text = "0"
        Me._txtCoolantTemperature_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._labLunghezzaCavoGAS_3.BackColor = System.Drawing.SystemColors.Control
        Me._labLunghezzaCavoGAS_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labLunghezzaCavoGAS_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labLunghezzaCavoGAS_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labLunghezzaCavoGAS.SetIndex(Me._labLunghezzaCavoGAS_3, CType(3, Short))
        Me._labLunghezzaCavoGAS_3.Location = New System.Drawing.Point(378, 13)
        Me._labLunghezzaCavoGAS_3.Name = "_labLunghezzaCavoGAS_3"
        Me._labLunghezzaCavoGAS_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labLunghezzaCavoGAS_3.Size = New System.Drawing.Size(200, 24)
        Me._labLunghezzaCavoGAS_3.TabIndex = 173
        Me._labLunghezzaCavoGAS_3.Text = "Lunghezza Cavo Gas"
        Me._labLunghezzaCavoGAS_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._labCoolantTemperature_3.BackColor = System.Drawing.SystemColors.Control
        Me._labCoolantTemperature_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCoolantTemperature_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCoolantTemperature_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCoolantTemperature.SetIndex(Me._labCoolantTemperature_3, CType(3, Short))
        Me._labCoolantTemperature_3.Location = New System.Drawing.Point(378, 36)
        Me._labCoolantTemperature_3.Name = "_labCoolantTemperature_3"
        Me._labCoolantTemperature_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCoolantTemperature_3.Size = New System.Drawing.Size(200, 24)
        Me._labCoolantTemperature_3.TabIndex = 173
        Me._labCoolantTemperature_3.Text = "Temperatura del Liquido"
        Me._labCoolantTemperature_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._labCoolantFlow_3.BackColor = System.Drawing.SystemColors.Control
        Me._labCoolantFlow_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCoolantFlow_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCoolantFlow_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCoolantFlow.SetIndex(Me._labCoolantFlow_3, CType(3, Short))
        Me._labCoolantFlow_3.Location = New System.Drawing.Point(378, 58)
        Me._labCoolantFlow_3.Name = "_labCoolantFlow_3"
        Me._labCoolantFlow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCoolantFlow_3.Size = New System.Drawing.Size(200, 24)
        Me._labCoolantFlow_3.TabIndex = 173
        Me._labCoolantFlow_3.Text = "Portata del Liquido"
        Me._labCoolantFlow_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._txtModelloGeneratore_3.AcceptsReturn = True
        Me._txtModelloGeneratore_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtModelloGeneratore_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtModelloGeneratore_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtModelloGeneratore_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtModelloGeneratore.SetIndex(Me._txtModelloGeneratore_3, CType(3, Short))
        Me._txtModelloGeneratore_3.Location = New System.Drawing.Point(210, 15)
        Me._txtModelloGeneratore_3.MaxLength = 0
        Me._txtModelloGeneratore_3.Name = "_txtModelloGeneratore_3"
        Me._txtModelloGeneratore_3.ReadOnly = True
        Me._txtModelloGeneratore_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtModelloGeneratore_3.Size = New System.Drawing.Size(64, 22)
        Me._txtModelloGeneratore_3.TabIndex = 167
        Me._txtModelloGeneratore_3.TabStop = False
        Me._txtModelloGeneratore_3.Text = "Art.xxx"
        Me._txtModelloGeneratore_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtVersioneFirmware_3.AcceptsReturn = True
        Me._txtVersioneFirmware_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtVersioneFirmware_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtVersioneFirmware_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtVersioneFirmware_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVersioneFirmware.SetIndex(Me._txtVersioneFirmware_3, CType(3, Short))
        Me._txtVersioneFirmware_3.Location = New System.Drawing.Point(210, 37)
        Me._txtVersioneFirmware_3.MaxLength = 0
        Me._txtVersioneFirmware_3.Name = "_txtVersioneFirmware_3"
        Me._txtVersioneFirmware_3.ReadOnly = True
        Me._txtVersioneFirmware_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtVersioneFirmware_3.Size = New System.Drawing.Size(64, 22)
        Me._txtVersioneFirmware_3.TabIndex = 166
        Me._txtVersioneFirmware_3.TabStop = False
        Me._txtVersioneFirmware_3.Text = "000"
        Me._txtVersioneFirmware_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtModelloTorcia_3.AcceptsReturn = True
        Me._txtModelloTorcia_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtModelloTorcia_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtModelloTorcia_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtModelloTorcia_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtModelloTorcia.SetIndex(Me._txtModelloTorcia_3, CType(3, Short))
        Me._txtModelloTorcia_3.Location = New System.Drawing.Point(210, 59)
        Me._txtModelloTorcia_3.MaxLength = 0
        Me._txtModelloTorcia_3.Name = "_txtModelloTorcia_3"
        Me._txtModelloTorcia_3.ReadOnly = True
        Me._txtModelloTorcia_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtModelloTorcia_3.Size = New System.Drawing.Size(64, 22)
        Me._txtModelloTorcia_3.TabIndex = 165
        Me._txtModelloTorcia_3.TabStop = False
        Me._txtModelloTorcia_3.Text = "CPxxxx"
        Me._txtModelloTorcia_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtModelloConsole_3.AcceptsReturn = True
        Me._txtModelloConsole_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtModelloConsole_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtModelloConsole_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtModelloConsole_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtModelloConsole.SetIndex(Me._txtModelloConsole_3, CType(3, Short))
        Me._txtModelloConsole_3.Location = New System.Drawing.Point(210, 82)
        Me._txtModelloConsole_3.MaxLength = 0
        Me._txtModelloConsole_3.Name = "_txtModelloConsole_3"
        Me._txtModelloConsole_3.ReadOnly = True
        Me._txtModelloConsole_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtModelloConsole_3.Size = New System.Drawing.Size(64, 22)
        Me._txtModelloConsole_3.TabIndex = 164
        Me._txtModelloConsole_3.TabStop = False
        Me._txtModelloConsole_3.Text = "Art.yyy"
        Me._txtModelloConsole_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtMatricola_3.AcceptsReturn = True
        Me._txtMatricola_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtMatricola_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMatricola_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMatricola_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMatricola.SetIndex(Me._txtMatricola_3, CType(3, Short))
        Me._txtMatricola_3.Location = New System.Drawing.Point(210, 104)
        Me._txtMatricola_3.MaxLength = 0
        Me._txtMatricola_3.Name = "_txtMatricola_3"
        Me._txtMatricola_3.ReadOnly = True
        Me._txtMatricola_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMatricola_3.Size = New System.Drawing.Size(64, 22)
        Me._txtMatricola_3.TabIndex = 164
        Me._txtMatricola_3.TabStop = False
        Me._txtMatricola_3.Text = "0"
        Me._txtMatricola_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtPressioneAriaInput_3.AcceptsReturn = True
        Me._txtPressioneAriaInput_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtPressioneAriaInput_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPressioneAriaInput_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPressioneAriaInput_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPressioneAriaInput.SetIndex(Me._txtPressioneAriaInput_3, CType(3, Short))
        Me._txtPressioneAriaInput_3.Location = New System.Drawing.Point(584, 82)
        Me._txtPressioneAriaInput_3.MaxLength = 0
        Me._txtPressioneAriaInput_3.Name = "_txtPressioneAriaInput_3"
        Me._txtPressioneAriaInput_3.ReadOnly = True
        Me._txtPressioneAriaInput_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPressioneAriaInput_3.Size = New System.Drawing.Size(64, 22)
        Me._txtPressioneAriaInput_3.TabIndex = 164
        Me._txtPressioneAriaInput_3.TabStop = False
        Me._txtPressioneAriaInput_3.Text = "0"
        Me._txtPressioneAriaInput_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._labModelloGeneratore_3.BackColor = System.Drawing.SystemColors.Control
        Me._labModelloGeneratore_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labModelloGeneratore_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labModelloGeneratore_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labModelloGeneratore.SetIndex(Me._labModelloGeneratore_3, CType(3, Short))
        Me._labModelloGeneratore_3.Location = New System.Drawing.Point(3, 13)
        Me._labModelloGeneratore_3.Name = "_labModelloGeneratore_3"
        Me._labModelloGeneratore_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labModelloGeneratore_3.Size = New System.Drawing.Size(204, 24)
        Me._labModelloGeneratore_3.TabIndex = 171
        Me._labModelloGeneratore_3.Text = "Modello Generatore"
        Me._labModelloGeneratore_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._labVersioneFirmware_3.BackColor = System.Drawing.SystemColors.Control
        Me._labVersioneFirmware_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labVersioneFirmware_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labVersioneFirmware_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labVersioneFirmware.SetIndex(Me._labVersioneFirmware_3, CType(3, Short))
        Me._labVersioneFirmware_3.Location = New System.Drawing.Point(3, 35)
        Me._labVersioneFirmware_3.Name = "_labVersioneFirmware_3"
        Me._labVersioneFirmware_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labVersioneFirmware_3.Size = New System.Drawing.Size(204, 24)
        Me._labVersioneFirmware_3.TabIndex = 170
        Me._labVersioneFirmware_3.Text = "Versione Firmware"
        Me._labVersioneFirmware_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._labModelloTorcia_3.BackColor = System.Drawing.SystemColors.Control
        Me._labModelloTorcia_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labModelloTorcia_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labModelloTorcia_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labModelloTorcia.SetIndex(Me._labModelloTorcia_3, CType(3, Short))
        Me._labModelloTorcia_3.Location = New System.Drawing.Point(3, 57)
        Me._labModelloTorcia_3.Name = "_labModelloTorcia_3"
        Me._labModelloTorcia_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labModelloTorcia_3.Size = New System.Drawing.Size(204, 24)
        Me._labModelloTorcia_3.TabIndex = 169
        Me._labModelloTorcia_3.Text = "Modello Torcia"
        Me._labModelloTorcia_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._labModelloConsole_3.BackColor = System.Drawing.SystemColors.Control
        Me._labModelloConsole_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labModelloConsole_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labModelloConsole_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labModelloConsole.SetIndex(Me._labModelloConsole_3, CType(3, Short))
        Me._labModelloConsole_3.Location = New System.Drawing.Point(3, 80)
        Me._labModelloConsole_3.Name = "_labModelloConsole_3"
        Me._labModelloConsole_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labModelloConsole_3.Size = New System.Drawing.Size(204, 24)
        Me._labModelloConsole_3.TabIndex = 168
        Me._labModelloConsole_3.Text = "Modello Console"
        Me._labModelloConsole_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._labMatricola_3.BackColor = System.Drawing.SystemColors.Control
        Me._labMatricola_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labMatricola_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labMatricola_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labMatricola.SetIndex(Me._labMatricola_3, CType(3, Short))
        Me._labMatricola_3.Location = New System.Drawing.Point(3, 102)
        Me._labMatricola_3.Name = "_labMatricola_3"
        Me._labMatricola_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labMatricola_3.Size = New System.Drawing.Size(204, 24)
        Me._labMatricola_3.TabIndex = 168
        Me._labMatricola_3.Text = "Numero di matricola"
        Me._labMatricola_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._labPressioneAriaInput_3.BackColor = System.Drawing.SystemColors.Control
        Me._labPressioneAriaInput_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPressioneAriaInput_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPressioneAriaInput_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPressioneAriaInput.SetIndex(Me._labPressioneAriaInput_3, CType(3, Short))
        Me._labPressioneAriaInput_3.Location = New System.Drawing.Point(374, 82)
        Me._labPressioneAriaInput_3.Name = "_labPressioneAriaInput_3"
        Me._labPressioneAriaInput_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPressioneAriaInput_3.Size = New System.Drawing.Size(204, 24)
        Me._labPressioneAriaInput_3.TabIndex = 168
        Me._labPressioneAriaInput_3.Text = "Pressione aria in ingresso"
        Me._labPressioneAriaInput_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._frmStatus_3.BackColor = System.Drawing.SystemColors.Control
        Me._frmStatus_3.Controls.Add(Me._txtProcessID_3)
        Me._frmStatus_3.Controls.Add(Me._txtSetPointTensione_3)
        Me._frmStatus_3.Controls.Add(Me._txtErroreSistema_3)
        Me._frmStatus_3.Controls.Add(Me._txtSetPointCorrente_3)
        Me._frmStatus_3.Controls.Add(Me._labPID_3)
        Me._frmStatus_3.Controls.Add(Me._Label5_3)
        Me._frmStatus_3.Controls.Add(Me._labTS_3)
        Me._frmStatus_3.Controls.Add(Me._Label9_3)
        Me._frmStatus_3.Controls.Add(Me._labER_3)
        Me._frmStatus_3.Controls.Add(Me._labCS_3)
        Me._frmStatus_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._frmStatus_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.frmStatus.SetIndex(Me._frmStatus_3, CType(3, Short))
        Me._frmStatus_3.Location = New System.Drawing.Point(8, 3)
        Me._frmStatus_3.Name = "_frmStatus_3"
        Me._frmStatus_3.Padding = New System.Windows.Forms.Padding(0)
        Me._frmStatus_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._frmStatus_3.Size = New System.Drawing.Size(751, 143)
        Me._frmStatus_3.TabIndex = 98
        Me._frmStatus_3.TabStop = False
        Me._frmStatus_3.Text = "Stato del Sistema"
        Me._txtProcessID_3.AcceptsReturn = True
        Me._txtProcessID_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtProcessID_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtProcessID_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtProcessID_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtProcessID.SetIndex(Me._txtProcessID_3, CType(3, Short))
        Me._txtProcessID_3.Location = New System.Drawing.Point(383, 12)
        Me._txtProcessID_3.MaxLength = 0
        Me._txtProcessID_3.Name = "_txtProcessID_3"
        Me._txtProcessID_3.ReadOnly = True
        Me._txtProcessID_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtProcessID_3.Size = New System.Drawing.Size(81, 27)
        Me._txtProcessID_3.TabIndex = 103
        Me._txtProcessID_3.TabStop = False
        Me._txtProcessID_3.Text = "0"
        Me._txtProcessID_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtSetPointTensione_3.AcceptsReturn = True
        Me._txtSetPointTensione_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtSetPointTensione_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSetPointTensione_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSetPointTensione_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSetPointTensione.SetIndex(Me._txtSetPointTensione_3, CType(3, Short))
        Me._txtSetPointTensione_3.Location = New System.Drawing.Point(383, 44)
        Me._txtSetPointTensione_3.MaxLength = 0
        Me._txtSetPointTensione_3.Name = "_txtSetPointTensione_3"
        Me._txtSetPointTensione_3.ReadOnly = True
        Me._txtSetPointTensione_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSetPointTensione_3.Size = New System.Drawing.Size(81, 27)
        Me._txtSetPointTensione_3.TabIndex = 102
        Me._txtSetPointTensione_3.TabStop = False
        Me._txtSetPointTensione_3.Text = "0"
        Me._txtSetPointTensione_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtErroreSistema_3.AcceptsReturn = True
        Me._txtErroreSistema_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtErroreSistema_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtErroreSistema_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtErroreSistema_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtErroreSistema.SetIndex(Me._txtErroreSistema_3, CType(3, Short))
        Me._txtErroreSistema_3.Location = New System.Drawing.Point(383, 108)
        Me._txtErroreSistema_3.MaxLength = 0
        Me._txtErroreSistema_3.Name = "_txtErroreSistema_3"
        Me._txtErroreSistema_3.ReadOnly = True
        Me._txtErroreSistema_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtErroreSistema_3.Size = New System.Drawing.Size(357, 27)
        Me._txtErroreSistema_3.TabIndex = 101
        Me._txtErroreSistema_3.TabStop = False
        Me._txtSetPointCorrente_3.AcceptsReturn = True
        Me._txtSetPointCorrente_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtSetPointCorrente_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSetPointCorrente_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSetPointCorrente_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSetPointCorrente.SetIndex(Me._txtSetPointCorrente_3, CType(3, Short))
        Me._txtSetPointCorrente_3.Location = New System.Drawing.Point(383, 76)
        Me._txtSetPointCorrente_3.MaxLength = 0
        Me._txtSetPointCorrente_3.Name = "_txtSetPointCorrente_3"
        Me._txtSetPointCorrente_3.ReadOnly = True
        Me._txtSetPointCorrente_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSetPointCorrente_3.Size = New System.Drawing.Size(81, 27)
        Me._txtSetPointCorrente_3.TabIndex = 99
        Me._txtSetPointCorrente_3.TabStop = False
        Me._txtSetPointCorrente_3.Text = "0"
        Me._txtSetPointCorrente_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._labPID_3.BackColor = System.Drawing.SystemColors.Control
        Me._labPID_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPID_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPID_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPID.SetIndex(Me._labPID_3, CType(3, Short))
        Me._labPID_3.Location = New System.Drawing.Point(16, 15)
        Me._labPID_3.Name = "_labPID_3"
        Me._labPID_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPID_3.Size = New System.Drawing.Size(360, 24)
        Me._labPID_3.TabIndex = 110
        Me._labPID_3.Text = "Processo"
        Me._labPID_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Label5_3.AutoSize = True
        Me._Label5_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label5_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_3, CType(3, Short))
        Me._Label5_3.Location = New System.Drawing.Point(467, 56)
        Me._Label5_3.Name = "_Label5_3"
        Me._Label5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_3.Size = New System.Drawing.Size(39, 14)
        Me._Label5_3.TabIndex = 109
        Me._Label5_3.Text = "volts"
        Me._Label5_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._labTS_3.BackColor = System.Drawing.SystemColors.Control
        Me._labTS_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labTS_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labTS_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labTS.SetIndex(Me._labTS_3, CType(3, Short))
        Me._labTS_3.Location = New System.Drawing.Point(16, 47)
        Me._labTS_3.Name = "_labTS_3"
        Me._labTS_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labTS_3.Size = New System.Drawing.Size(360, 24)
        Me._labTS_3.TabIndex = 108
        Me._labTS_3.Text = "Setpoint di Tensione"
        Me._labTS_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Label9_3.AutoSize = True
        Me._Label9_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label9_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.SetIndex(Me._Label9_3, CType(3, Short))
        Me._Label9_3.Location = New System.Drawing.Point(467, 88)
        Me._Label9_3.Name = "_Label9_3"
        Me._Label9_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_3.Size = New System.Drawing.Size(42, 14)
        Me._Label9_3.TabIndex = 107
        Me._Label9_3.Text = "amps"
        Me._Label9_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._labER_3.BackColor = System.Drawing.SystemColors.Control
        Me._labER_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labER_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labER_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labER.SetIndex(Me._labER_3, CType(3, Short))
        Me._labER_3.Location = New System.Drawing.Point(16, 111)
        Me._labER_3.Name = "_labER_3"
        Me._labER_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labER_3.Size = New System.Drawing.Size(360, 24)
        Me._labER_3.TabIndex = 106
        Me._labER_3.Text = "Errore del Sistema"
        Me._labER_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._labCS_3.BackColor = System.Drawing.SystemColors.Control
        Me._labCS_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCS_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCS_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCS.SetIndex(Me._labCS_3, CType(3, Short))
        Me._labCS_3.Location = New System.Drawing.Point(16, 79)
        Me._labCS_3.Name = "_labCS_3"
        Me._labCS_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCS_3.Size = New System.Drawing.Size(360, 24)
        Me._labCS_3.TabIndex = 104
        Me._labCS_3.Text = "Setpoint di Corrente"
        Me._labCS_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._frmPressioniInput_3.BackColor = System.Drawing.SystemColors.Control
        Me._frmPressioniInput_3.Controls.Add(Me._txtGasSecondaryPreflow_3)
        Me._frmPressioniInput_3.Controls.Add(Me._txtGasSecondaryCutflow_3)
        Me._frmPressioniInput_3.Controls.Add(Me._txtGasCutflow_3)
        Me._frmPressioniInput_3.Controls.Add(Me._txtGasPreflow_3)
        Me._frmPressioniInput_3.Controls.Add(Me._txtPressionePreflow_3)
        Me._frmPressioniInput_3.Controls.Add(Me._txtPressioneCutflow_3)
        Me._frmPressioniInput_3.Controls.Add(Me._txtPressioneSecondaryPreflow_3)
        Me._frmPressioniInput_3.Controls.Add(Me._txtPressioneSecondaryCutflow_3)
        Me._frmPressioniInput_3.Controls.Add(Me._labPlasmaPreflow_3)
        Me._frmPressioniInput_3.Controls.Add(Me._Label2_3)
        Me._frmPressioniInput_3.Controls.Add(Me._labPlasmaCutflow_3)
        Me._frmPressioniInput_3.Controls.Add(Me._Label1_3)
        Me._frmPressioniInput_3.Controls.Add(Me._labSecondaryPreflow_3)
        Me._frmPressioniInput_3.Controls.Add(Me._labSecondaryCutflow_3)
        Me._frmPressioniInput_3.Controls.Add(Me._Label4_3)
        Me._frmPressioniInput_3.Controls.Add(Me._Label10_3)
        Me._frmPressioniInput_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._frmPressioniInput_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.frmPressioniInput.SetIndex(Me._frmPressioniInput_3, CType(3, Short))
        Me._frmPressioniInput_3.Location = New System.Drawing.Point(8, 152)
        Me._frmPressioniInput_3.Name = "_frmPressioniInput_3"
        Me._frmPressioniInput_3.Padding = New System.Windows.Forms.Padding(0)
        Me._frmPressioniInput_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._frmPressioniInput_3.Size = New System.Drawing.Size(751, 143)
        Me._frmPressioniInput_3.TabIndex = 85
        Me._frmPressioniInput_3.TabStop = False
        Me._frmPressioniInput_3.Text = "Pressioni in Ingresso"
        Me._txtGasSecondaryPreflow_3.AcceptsReturn = True
        Me._txtGasSecondaryPreflow_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtGasSecondaryPreflow_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtGasSecondaryPreflow_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtGasSecondaryPreflow_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGasSecondaryPreflow.SetIndex(Me._txtGasSecondaryPreflow_3, CType(3, Short))
        Me._txtGasSecondaryPreflow_3.Location = New System.Drawing.Point(383, 76)
        Me._txtGasSecondaryPreflow_3.MaxLength = 0
        Me._txtGasSecondaryPreflow_3.Name = "_txtGasSecondaryPreflow_3"
        Me._txtGasSecondaryPreflow_3.ReadOnly = True
        Me._txtGasSecondaryPreflow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtGasSecondaryPreflow_3.Size = New System.Drawing.Size(107, 27)
        Me._txtGasSecondaryPreflow_3.TabIndex = 91
        Me._txtGasSecondaryPreflow_3.TabStop = False
        Me._txtGasSecondaryPreflow_3.Text = "H2O"
        Me._txtGasSecondaryPreflow_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._txtGasSecondaryCutflow_3.AcceptsReturn = True
        Me._txtGasSecondaryCutflow_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtGasSecondaryCutflow_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtGasSecondaryCutflow_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtGasSecondaryCutflow_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGasSecondaryCutflow.SetIndex(Me._txtGasSecondaryCutflow_3, CType(3, Short))
        Me._txtGasSecondaryCutflow_3.Location = New System.Drawing.Point(383, 108)
        Me._txtGasSecondaryCutflow_3.MaxLength = 0
        Me._txtGasSecondaryCutflow_3.Name = "_txtGasSecondaryCutflow_3"
        Me._txtGasSecondaryCutflow_3.ReadOnly = True
        Me._txtGasSecondaryCutflow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtGasSecondaryCutflow_3.Size = New System.Drawing.Size(107, 27)
        Me._txtGasSecondaryCutflow_3.TabIndex = 91
        Me._txtGasSecondaryCutflow_3.TabStop = False
        Me._txtGasSecondaryCutflow_3.Text = "H2O"
        Me._txtGasSecondaryCutflow_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._txtGasCutflow_3.AcceptsReturn = True
        Me._txtGasCutflow_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtGasCutflow_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtGasCutflow_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtGasCutflow_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGasCutflow.SetIndex(Me._txtGasCutflow_3, CType(3, Short))
        Me._txtGasCutflow_3.Location = New System.Drawing.Point(383, 44)
        Me._txtGasCutflow_3.MaxLength = 0
        Me._txtGasCutflow_3.Name = "_txtGasCutflow_3"
        Me._txtGasCutflow_3.ReadOnly = True
        Me._txtGasCutflow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtGasCutflow_3.Size = New System.Drawing.Size(107, 27)
        Me._txtGasCutflow_3.TabIndex = 90
        Me._txtGasCutflow_3.TabStop = False
        Me._txtGasCutflow_3.Text = "N2"
        Me._txtGasCutflow_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._txtGasPreflow_3.AcceptsReturn = True
        Me._txtGasPreflow_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtGasPreflow_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtGasPreflow_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtGasPreflow_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGasPreflow.SetIndex(Me._txtGasPreflow_3, CType(3, Short))
        Me._txtGasPreflow_3.Location = New System.Drawing.Point(383, 12)
        Me._txtGasPreflow_3.MaxLength = 0
	End Sub
#End Region 
End Class
