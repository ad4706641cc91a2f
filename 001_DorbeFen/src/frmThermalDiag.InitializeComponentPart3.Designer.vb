Partial Class frmThermalDiag
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		'
		'_txtHw_3
		'
		Me._txtHw_3.Location = New System.Drawing.Point(210, 84)
		Me._txtHw_3.MaxLength = 0
		Me._txtHw_3.Name = "_txtHw_3"
		Me._txtHw_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHw_3.Size = New System.Drawing.Size(64, 22)
		Me._txtHw_3.TabIndex = 164
		Me._txtHw_3.Text = "0.0.0"
		Me._txtHw_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_labFirmwareCCM_3
		'
		Me._labFirmwareCCM_3.BackColor = System.Drawing.SystemColors.Control
		Me._labFirmwareCCM_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labFirmwareCCM_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labFirmwareCCM_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labFirmwareCCM.SetIndex(Me._labFirmwareCCM_3, CType(3, Short))
		Me._labFirmwareCCM_3.Location = New System.Drawing.Point(3, 16)
		Me._labFirmwareCCM_3.Name = "_labFirmwareCCM_3"
		Me._labFirmwareCCM_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labFirmwareCCM_3.Size = New System.Drawing.Size(204, 24)
		Me._labFirmwareCCM_3.TabIndex = 171
		Me._labFirmwareCCM_3.Text = "CCM Firmware Version:"
		Me._labFirmwareCCM_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_labFirmwareDMC_3
		'
		Me._labFirmwareDMC_3.BackColor = System.Drawing.SystemColors.Control
		Me._labFirmwareDMC_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labFirmwareDMC_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labFirmwareDMC_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labFirmwareDMC.SetIndex(Me._labFirmwareDMC_3, CType(3, Short))
		Me._labFirmwareDMC_3.Location = New System.Drawing.Point(3, 38)
		Me._labFirmwareDMC_3.Name = "_labFirmwareDMC_3"
		Me._labFirmwareDMC_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labFirmwareDMC_3.Size = New System.Drawing.Size(204, 24)
		Me._labFirmwareDMC_3.TabIndex = 170
		Me._labFirmwareDMC_3.Text = "DMC Firmware Version:"
		Me._labFirmwareDMC_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_labFirmwareDPC_3
		'
		Me._labFirmwareDPC_3.BackColor = System.Drawing.SystemColors.Control
		Me._labFirmwareDPC_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labFirmwareDPC_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labFirmwareDPC_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labFirmwareDPC.SetIndex(Me._labFirmwareDPC_3, CType(3, Short))
		Me._labFirmwareDPC_3.Location = New System.Drawing.Point(3, 60)
		Me._labFirmwareDPC_3.Name = "_labFirmwareDPC_3"
		Me._labFirmwareDPC_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labFirmwareDPC_3.Size = New System.Drawing.Size(204, 24)
		Me._labFirmwareDPC_3.TabIndex = 169
		Me._labFirmwareDPC_3.Text = "DPC Firmware Version:"
		Me._labFirmwareDPC_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_labHardware_3
		'
		Me._labHardware_3.BackColor = System.Drawing.SystemColors.Control
		Me._labHardware_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labHardware_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labHardware_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labHardware.SetIndex(Me._labHardware_3, CType(3, Short))
		Me._labHardware_3.Location = New System.Drawing.Point(3, 82)
		Me._labHardware_3.Name = "_labHardware_3"
		Me._labHardware_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labHardware_3.Size = New System.Drawing.Size(204, 24)
		Me._labHardware_3.TabIndex = 168
		Me._labHardware_3.Text = "Hardware Version:"
		Me._labHardware_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_frmStatus_3
		'
		Me._frmStatus_3.BackColor = System.Drawing.SystemColors.Control
		Me._frmStatus_3.Controls.Add(Me._txtProcessID_3)
		Me._frmStatus_3.Controls.Add(Me._txtSetPointTensione_3)
		Me._frmStatus_3.Controls.Add(Me._txtErroreSistema_3)
		Me._frmStatus_3.Controls.Add(Me._txtStatoSistema_3)
		Me._frmStatus_3.Controls.Add(Me._txtSetPointCorrente_3)
		Me._frmStatus_3.Controls.Add(Me._labPID_3)
		Me._frmStatus_3.Controls.Add(Me._Label5_3)
		Me._frmStatus_3.Controls.Add(Me._labTS_3)
		Me._frmStatus_3.Controls.Add(Me._Label9_3)
		Me._frmStatus_3.Controls.Add(Me._labER_3)
		Me._frmStatus_3.Controls.Add(Me._labST_3)
		Me._frmStatus_3.Controls.Add(Me._labCS_3)
		Me._frmStatus_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmStatus_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmStatus.SetIndex(Me._frmStatus_3, CType(3, Short))
		Me._frmStatus_3.Location = New System.Drawing.Point(8, 3)
		Me._frmStatus_3.Name = "_frmStatus_3"
		Me._frmStatus_3.Padding = New System.Windows.Forms.Padding(0)
		Me._frmStatus_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmStatus_3.Size = New System.Drawing.Size(770, 169)
		Me._frmStatus_3.TabIndex = 98
		Me._frmStatus_3.TabStop = False
		Me._frmStatus_3.Text = "Stato del Sistema"
		'
		'_txtProcessID_3
		'
		Me._txtProcessID_3.AcceptsReturn = True
		Me._txtProcessID_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtProcessID_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtProcessID_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtProcessID_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProcessID.SetIndex(Me._txtProcessID_3, CType(3, Short))
		Me._txtProcessID_3.Location = New System.Drawing.Point(383, 17)
		Me._txtProcessID_3.MaxLength = 0
		Me._txtProcessID_3.Name = "_txtProcessID_3"
		Me._txtProcessID_3.ReadOnly = True
		Me._txtProcessID_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtProcessID_3.Size = New System.Drawing.Size(81, 27)
		Me._txtProcessID_3.TabIndex = 103
		Me._txtProcessID_3.TabStop = False
		Me._txtProcessID_3.Text = "0"
		Me._txtProcessID_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_txtSetPointTensione_3
		'
		Me._txtSetPointTensione_3.AcceptsReturn = True
		Me._txtSetPointTensione_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtSetPointTensione_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSetPointTensione_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtSetPointTensione_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSetPointTensione.SetIndex(Me._txtSetPointTensione_3, CType(3, Short))
		Me._txtSetPointTensione_3.Location = New System.Drawing.Point(383, 49)
		Me._txtSetPointTensione_3.MaxLength = 0
		Me._txtSetPointTensione_3.Name = "_txtSetPointTensione_3"
		Me._txtSetPointTensione_3.ReadOnly = True
		Me._txtSetPointTensione_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSetPointTensione_3.Size = New System.Drawing.Size(81, 27)
		Me._txtSetPointTensione_3.TabIndex = 102
		Me._txtSetPointTensione_3.TabStop = False
		Me._txtSetPointTensione_3.Text = "0"
		Me._txtSetPointTensione_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_txtErroreSistema_3
		'
		Me._txtErroreSistema_3.AcceptsReturn = True
		Me._txtErroreSistema_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtErroreSistema_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtErroreSistema_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtErroreSistema_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtErroreSistema.SetIndex(Me._txtErroreSistema_3, CType(3, Short))
		Me._txtErroreSistema_3.Location = New System.Drawing.Point(382, 142)
		Me._txtErroreSistema_3.MaxLength = 0
		Me._txtErroreSistema_3.Name = "_txtErroreSistema_3"
		Me._txtErroreSistema_3.ReadOnly = True
		Me._txtErroreSistema_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtErroreSistema_3.Size = New System.Drawing.Size(369, 27)
		Me._txtErroreSistema_3.TabIndex = 101
		Me._txtErroreSistema_3.TabStop = False
		'
		'_txtStatoSistema_3
		'
		Me._txtStatoSistema_3.AcceptsReturn = True
		Me._txtStatoSistema_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtStatoSistema_3.CausesValidation = False
		Me._txtStatoSistema_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtStatoSistema_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtStatoSistema_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtStatoSistema.SetIndex(Me._txtStatoSistema_3, CType(3, Short))
		Me._txtStatoSistema_3.Location = New System.Drawing.Point(382, 111)
		Me._txtStatoSistema_3.MaxLength = 0
		Me._txtStatoSistema_3.Name = "_txtStatoSistema_3"
		Me._txtStatoSistema_3.ReadOnly = True
		Me._txtStatoSistema_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtStatoSistema_3.Size = New System.Drawing.Size(369, 27)
		Me._txtStatoSistema_3.TabIndex = 100
		Me._txtStatoSistema_3.TabStop = False
		'
		'_txtSetPointCorrente_3
		'
		Me._txtSetPointCorrente_3.AcceptsReturn = True
		Me._txtSetPointCorrente_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtSetPointCorrente_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSetPointCorrente_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtSetPointCorrente_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSetPointCorrente.SetIndex(Me._txtSetPointCorrente_3, CType(3, Short))
		Me._txtSetPointCorrente_3.Location = New System.Drawing.Point(382, 80)
		Me._txtSetPointCorrente_3.MaxLength = 0
		Me._txtSetPointCorrente_3.Name = "_txtSetPointCorrente_3"
		Me._txtSetPointCorrente_3.ReadOnly = True
		Me._txtSetPointCorrente_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSetPointCorrente_3.Size = New System.Drawing.Size(81, 27)
		Me._txtSetPointCorrente_3.TabIndex = 99
		Me._txtSetPointCorrente_3.TabStop = False
		Me._txtSetPointCorrente_3.Text = "0"
		Me._txtSetPointCorrente_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_labPID_3
		'
		Me._labPID_3.BackColor = System.Drawing.SystemColors.Control
		Me._labPID_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPID_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPID_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPID.SetIndex(Me._labPID_3, CType(3, Short))
		Me._labPID_3.Location = New System.Drawing.Point(16, 20)
		Me._labPID_3.Name = "_labPID_3"
		Me._labPID_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPID_3.Size = New System.Drawing.Size(360, 24)
		Me._labPID_3.TabIndex = 110
		Me._labPID_3.Text = "Processo"
		Me._labPID_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_Label5_3
		'
		Me._Label5_3.AutoSize = True
		Me._Label5_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label5_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label5_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(Me._Label5_3, CType(3, Short))
		Me._Label5_3.Location = New System.Drawing.Point(467, 62)
		Me._Label5_3.Name = "_Label5_3"
		Me._Label5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_3.Size = New System.Drawing.Size(39, 14)
		Me._Label5_3.TabIndex = 109
		Me._Label5_3.Text = "volts"
		Me._Label5_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'_labTS_3
		'
		Me._labTS_3.BackColor = System.Drawing.SystemColors.Control
		Me._labTS_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTS_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTS_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTS.SetIndex(Me._labTS_3, CType(3, Short))
		Me._labTS_3.Location = New System.Drawing.Point(16, 52)
		Me._labTS_3.Name = "_labTS_3"
		Me._labTS_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTS_3.Size = New System.Drawing.Size(360, 24)
		Me._labTS_3.TabIndex = 108
		Me._labTS_3.Text = "Setpoint di Tensione"
		Me._labTS_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_Label9_3
		'
		Me._Label9_3.AutoSize = True
		Me._Label9_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_3, CType(3, Short))
		Me._Label9_3.Location = New System.Drawing.Point(467, 93)
		Me._Label9_3.Name = "_Label9_3"
		Me._Label9_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_3.Size = New System.Drawing.Size(42, 14)
		Me._Label9_3.TabIndex = 107
		Me._Label9_3.Text = "amps"
		Me._Label9_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'_labER_3
		'
		Me._labER_3.BackColor = System.Drawing.SystemColors.Control
		Me._labER_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labER_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labER_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labER.SetIndex(Me._labER_3, CType(3, Short))
		Me._labER_3.Location = New System.Drawing.Point(15, 145)
		Me._labER_3.Name = "_labER_3"
		Me._labER_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labER_3.Size = New System.Drawing.Size(360, 24)
		Me._labER_3.TabIndex = 106
		Me._labER_3.Text = "Errore del Sistema"
		Me._labER_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_labST_3
		'
		Me._labST_3.BackColor = System.Drawing.SystemColors.Control
		Me._labST_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labST_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labST_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labST.SetIndex(Me._labST_3, CType(3, Short))
		Me._labST_3.Location = New System.Drawing.Point(15, 114)
		Me._labST_3.Name = "_labST_3"
		Me._labST_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labST_3.Size = New System.Drawing.Size(360, 24)
		Me._labST_3.TabIndex = 105
		Me._labST_3.Text = "Stato del Sistema"
		Me._labST_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_labCS_3
		'
		Me._labCS_3.BackColor = System.Drawing.SystemColors.Control
		Me._labCS_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCS_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCS_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCS.SetIndex(Me._labCS_3, CType(3, Short))
		Me._labCS_3.Location = New System.Drawing.Point(15, 83)
		Me._labCS_3.Name = "_labCS_3"
		Me._labCS_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCS_3.Size = New System.Drawing.Size(360, 24)
		Me._labCS_3.TabIndex = 104
		Me._labCS_3.Text = "Setpoint di Corrente"
		Me._labCS_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_frmPressioniInput_3
		'
		Me._frmPressioniInput_3.BackColor = System.Drawing.SystemColors.Control
		Me._frmPressioniInput_3.Controls.Add(Me._txtShieldGAS_3)
		Me._frmPressioniInput_3.Controls.Add(Me._txtCutGAS_3)
		Me._frmPressioniInput_3.Controls.Add(Me._txtPilotGAS_3)
		Me._frmPressioniInput_3.Controls.Add(Me._txtPressPreflusso_3)
		Me._frmPressioniInput_3.Controls.Add(Me._txtPressTaglio_3)
		Me._frmPressioniInput_3.Controls.Add(Me._txtPressProtezione_3)
		Me._frmPressioniInput_3.Controls.Add(Me._labPP_3)
		Me._frmPressioniInput_3.Controls.Add(Me._Label2_3)
		Me._frmPressioniInput_3.Controls.Add(Me._labPC_3)
		Me._frmPressioniInput_3.Controls.Add(Me._Label1_3)
		Me._frmPressioniInput_3.Controls.Add(Me._labSP_3)
		Me._frmPressioniInput_3.Controls.Add(Me._Label4_3)
		Me._frmPressioniInput_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmPressioniInput_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmPressioniInput.SetIndex(Me._frmPressioniInput_3, CType(3, Short))
		Me._frmPressioniInput_3.Location = New System.Drawing.Point(8, 178)
		Me._frmPressioniInput_3.Name = "_frmPressioniInput_3"
		Me._frmPressioniInput_3.Padding = New System.Windows.Forms.Padding(0)
		Me._frmPressioniInput_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmPressioniInput_3.Size = New System.Drawing.Size(769, 116)
		Me._frmPressioniInput_3.TabIndex = 85
		Me._frmPressioniInput_3.TabStop = False
		Me._frmPressioniInput_3.Text = "Pressioni in Ingresso"
		'
		'_txtShieldGAS_3
		'
		Me._txtShieldGAS_3.AcceptsReturn = True
		Me._txtShieldGAS_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtShieldGAS_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtShieldGAS_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtShieldGAS_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtShieldGAS.SetIndex(Me._txtShieldGAS_3, CType(3, Short))
		Me._txtShieldGAS_3.Location = New System.Drawing.Point(383, 85)
		Me._txtShieldGAS_3.MaxLength = 0
		Me._txtShieldGAS_3.Name = "_txtShieldGAS_3"
		Me._txtShieldGAS_3.ReadOnly = True
		Me._txtShieldGAS_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtShieldGAS_3.Size = New System.Drawing.Size(107, 27)
		Me._txtShieldGAS_3.TabIndex = 91
		Me._txtShieldGAS_3.TabStop = False
		Me._txtShieldGAS_3.Text = "H2O"
		Me._txtShieldGAS_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'_txtCutGAS_3
		'
		Me._txtCutGAS_3.AcceptsReturn = True
		Me._txtCutGAS_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtCutGAS_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCutGAS_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCutGAS_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCutGAS.SetIndex(Me._txtCutGAS_3, CType(3, Short))
		Me._txtCutGAS_3.Location = New System.Drawing.Point(383, 54)
		Me._txtCutGAS_3.MaxLength = 0
		Me._txtCutGAS_3.Name = "_txtCutGAS_3"
		Me._txtCutGAS_3.ReadOnly = True
		Me._txtCutGAS_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCutGAS_3.Size = New System.Drawing.Size(107, 27)
		Me._txtCutGAS_3.TabIndex = 90
		Me._txtCutGAS_3.TabStop = False
		Me._txtCutGAS_3.Text = "N2"
		Me._txtCutGAS_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'_txtPilotGAS_3
		'
		Me._txtPilotGAS_3.AcceptsReturn = True
		Me._txtPilotGAS_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtPilotGAS_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPilotGAS_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPilotGAS_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPilotGAS.SetIndex(Me._txtPilotGAS_3, CType(3, Short))
		Me._txtPilotGAS_3.Location = New System.Drawing.Point(383, 22)
		Me._txtPilotGAS_3.MaxLength = 0
		Me._txtPilotGAS_3.Name = "_txtPilotGAS_3"
		Me._txtPilotGAS_3.ReadOnly = True
		Me._txtPilotGAS_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPilotGAS_3.Size = New System.Drawing.Size(107, 27)
		Me._txtPilotGAS_3.TabIndex = 89
		Me._txtPilotGAS_3.TabStop = False
		Me._txtPilotGAS_3.Text = "N2"
		Me._txtPilotGAS_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'_txtPressPreflusso_3
		'
		Me._txtPressPreflusso_3.AcceptsReturn = True
		Me._txtPressPreflusso_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressPreflusso_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressPreflusso_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressPreflusso_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressPreflusso.SetIndex(Me._txtPressPreflusso_3, CType(3, Short))
		Me._txtPressPreflusso_3.Location = New System.Drawing.Point(497, 22)
		Me._txtPressPreflusso_3.MaxLength = 0
		Me._txtPressPreflusso_3.Name = "_txtPressPreflusso_3"
		Me._txtPressPreflusso_3.ReadOnly = True
		Me._txtPressPreflusso_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressPreflusso_3.Size = New System.Drawing.Size(81, 27)
		Me._txtPressPreflusso_3.TabIndex = 88
		Me._txtPressPreflusso_3.TabStop = False
		Me._txtPressPreflusso_3.Text = "0"
		Me._txtPressPreflusso_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_txtPressTaglio_3
		'
		Me._txtPressTaglio_3.AcceptsReturn = True
		Me._txtPressTaglio_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressTaglio_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressTaglio_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressTaglio_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressTaglio.SetIndex(Me._txtPressTaglio_3, CType(3, Short))
		Me._txtPressTaglio_3.Location = New System.Drawing.Point(497, 54)
		Me._txtPressTaglio_3.MaxLength = 0
		Me._txtPressTaglio_3.Name = "_txtPressTaglio_3"
		Me._txtPressTaglio_3.ReadOnly = True
		Me._txtPressTaglio_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressTaglio_3.Size = New System.Drawing.Size(81, 27)
		Me._txtPressTaglio_3.TabIndex = 87
		Me._txtPressTaglio_3.TabStop = False
		Me._txtPressTaglio_3.Text = "0"
		Me._txtPressTaglio_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_txtPressProtezione_3
		'
		Me._txtPressProtezione_3.AcceptsReturn = True
		Me._txtPressProtezione_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressProtezione_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressProtezione_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressProtezione_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressProtezione.SetIndex(Me._txtPressProtezione_3, CType(3, Short))
		Me._txtPressProtezione_3.Location = New System.Drawing.Point(497, 85)
		Me._txtPressProtezione_3.MaxLength = 0
		Me._txtPressProtezione_3.Name = "_txtPressProtezione_3"
		Me._txtPressProtezione_3.ReadOnly = True
		Me._txtPressProtezione_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressProtezione_3.Size = New System.Drawing.Size(81, 27)
		Me._txtPressProtezione_3.TabIndex = 86
		Me._txtPressProtezione_3.TabStop = False
		Me._txtPressProtezione_3.Text = "0"
		Me._txtPressProtezione_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_labPP_3
		'
		Me._labPP_3.BackColor = System.Drawing.SystemColors.Control
		Me._labPP_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPP_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPP_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPP.SetIndex(Me._labPP_3, CType(3, Short))
		Me._labPP_3.Location = New System.Drawing.Point(15, 25)
		Me._labPP_3.Name = "_labPP_3"
		Me._labPP_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPP_3.Size = New System.Drawing.Size(360, 24)
		Me._labPP_3.TabIndex = 97
		Me._labPP_3.Text = "GAS di Preflusso"
		Me._labPP_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_Label2_3
		'
		Me._Label2_3.AutoSize = True
		Me._Label2_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_3, CType(3, Short))
		Me._Label2_3.Location = New System.Drawing.Point(582, 35)
		Me._Label2_3.Name = "_Label2_3"
		Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_3.Size = New System.Drawing.Size(29, 14)
		Me._Label2_3.TabIndex = 96
		Me._Label2_3.Text = "bar"
		Me._Label2_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'_labPC_3
		'
		Me._labPC_3.BackColor = System.Drawing.SystemColors.Control
		Me._labPC_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPC_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPC_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPC.SetIndex(Me._labPC_3, CType(3, Short))
		Me._labPC_3.Location = New System.Drawing.Point(15, 57)
		Me._labPC_3.Name = "_labPC_3"
		Me._labPC_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPC_3.Size = New System.Drawing.Size(360, 24)
		Me._labPC_3.TabIndex = 95
		Me._labPC_3.Text = "GAS di Taglio"
		Me._labPC_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_Label1_3
		'
		Me._Label1_3.AutoSize = True
		Me._Label1_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
		Me._Label1_3.Location = New System.Drawing.Point(582, 67)
		Me._Label1_3.Name = "_Label1_3"
		Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_3.Size = New System.Drawing.Size(29, 14)
		Me._Label1_3.TabIndex = 94
		Me._Label1_3.Text = "bar"
		Me._Label1_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'_labSP_3
		'
		Me._labSP_3.BackColor = System.Drawing.SystemColors.Control
		Me._labSP_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labSP_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labSP_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSP.SetIndex(Me._labSP_3, CType(3, Short))
		Me._labSP_3.Location = New System.Drawing.Point(15, 88)
		Me._labSP_3.Name = "_labSP_3"
		Me._labSP_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labSP_3.Size = New System.Drawing.Size(360, 24)
		Me._labSP_3.TabIndex = 93
		Me._labSP_3.Text = "GAS di Protezione"
		Me._labSP_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_Label4_3
		'
		Me._Label4_3.AutoSize = True
		Me._Label4_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label4_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label4_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.SetIndex(Me._Label4_3, CType(3, Short))
		Me._Label4_3.Location = New System.Drawing.Point(582, 98)
		Me._Label4_3.Name = "_Label4_3"
		Me._Label4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_3.Size = New System.Drawing.Size(29, 14)
		Me._Label4_3.TabIndex = 92
		Me._Label4_3.Text = "bar"
		Me._Label4_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'_frmStatistiche_3
		'
		Me._frmStatistiche_3.BackColor = System.Drawing.SystemColors.Control
		Me._frmStatistiche_3.Controls.Add(Me._txtNumErroriInnesco_3)
		Me._frmStatistiche_3.Controls.Add(Me._txtOreLavoro_3)
		Me._frmStatistiche_3.Controls.Add(Me._txtNumInneschi_3)
		Me._frmStatistiche_3.Controls.Add(Me._labErroriInnesco_3)
		Me._frmStatistiche_3.Controls.Add(Me._labOreLavoro_3)
		Me._frmStatistiche_3.Controls.Add(Me._labInneschi_3)
		Me._frmStatistiche_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmStatistiche_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmStatistiche.SetIndex(Me._frmStatistiche_3, CType(3, Short))
		Me._frmStatistiche_3.Location = New System.Drawing.Point(8, 300)
		Me._frmStatistiche_3.Name = "_frmStatistiche_3"
		Me._frmStatistiche_3.Padding = New System.Windows.Forms.Padding(0)
		Me._frmStatistiche_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmStatistiche_3.Size = New System.Drawing.Size(481, 122)
		Me._frmStatistiche_3.TabIndex = 78
		Me._frmStatistiche_3.TabStop = False
		Me._frmStatistiche_3.Text = "Statistiche"
		'
		'_txtNumErroriInnesco_3
		'
		Me._txtNumErroriInnesco_3.AcceptsReturn = True
		Me._txtNumErroriInnesco_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtNumErroriInnesco_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtNumErroriInnesco_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtNumErroriInnesco_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNumErroriInnesco.SetIndex(Me._txtNumErroriInnesco_3, CType(3, Short))
		Me._txtNumErroriInnesco_3.Location = New System.Drawing.Point(383, 82)
		Me._txtNumErroriInnesco_3.MaxLength = 0
		Me._txtNumErroriInnesco_3.Name = "_txtNumErroriInnesco_3"
		Me._txtNumErroriInnesco_3.ReadOnly = True
		Me._txtNumErroriInnesco_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtNumErroriInnesco_3.Size = New System.Drawing.Size(81, 27)
		Me._txtNumErroriInnesco_3.TabIndex = 81
		Me._txtNumErroriInnesco_3.TabStop = False
		Me._txtNumErroriInnesco_3.Text = "0"
		Me._txtNumErroriInnesco_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_txtOreLavoro_3
		'
		Me._txtOreLavoro_3.AcceptsReturn = True
		Me._txtOreLavoro_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtOreLavoro_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtOreLavoro_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtOreLavoro_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtOreLavoro.SetIndex(Me._txtOreLavoro_3, CType(3, Short))
		Me._txtOreLavoro_3.Location = New System.Drawing.Point(383, 51)
		Me._txtOreLavoro_3.MaxLength = 0
		Me._txtOreLavoro_3.Name = "_txtOreLavoro_3"
		Me._txtOreLavoro_3.ReadOnly = True
		Me._txtOreLavoro_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtOreLavoro_3.Size = New System.Drawing.Size(81, 27)
		Me._txtOreLavoro_3.TabIndex = 80
		Me._txtOreLavoro_3.TabStop = False
		Me._txtOreLavoro_3.Text = "0"
		Me._txtOreLavoro_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_txtNumInneschi_3
		'
		Me._txtNumInneschi_3.AcceptsReturn = True
		Me._txtNumInneschi_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtNumInneschi_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtNumInneschi_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtNumInneschi_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNumInneschi.SetIndex(Me._txtNumInneschi_3, CType(3, Short))
		Me._txtNumInneschi_3.Location = New System.Drawing.Point(383, 20)
		Me._txtNumInneschi_3.MaxLength = 0
		Me._txtNumInneschi_3.Name = "_txtNumInneschi_3"
		Me._txtNumInneschi_3.ReadOnly = True
		Me._txtNumInneschi_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtNumInneschi_3.Size = New System.Drawing.Size(81, 27)
		Me._txtNumInneschi_3.TabIndex = 79
		Me._txtNumInneschi_3.TabStop = False
		Me._txtNumInneschi_3.Text = "0"
		Me._txtNumInneschi_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_labErroriInnesco_3
		'
		Me._labErroriInnesco_3.BackColor = System.Drawing.SystemColors.Control
		Me._labErroriInnesco_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labErroriInnesco_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labErroriInnesco_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labErroriInnesco.SetIndex(Me._labErroriInnesco_3, CType(3, Short))
		Me._labErroriInnesco_3.Location = New System.Drawing.Point(15, 85)
		Me._labErroriInnesco_3.Name = "_labErroriInnesco_3"
		Me._labErroriInnesco_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labErroriInnesco_3.Size = New System.Drawing.Size(360, 24)
		Me._labErroriInnesco_3.TabIndex = 84
		Me._labErroriInnesco_3.Text = "Errori Arco"
		Me._labErroriInnesco_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_labOreLavoro_3
		'
		Me._labOreLavoro_3.BackColor = System.Drawing.SystemColors.Control
		Me._labOreLavoro_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labOreLavoro_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labOreLavoro_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labOreLavoro.SetIndex(Me._labOreLavoro_3, CType(3, Short))
		Me._labOreLavoro_3.Location = New System.Drawing.Point(15, 54)
		Me._labOreLavoro_3.Name = "_labOreLavoro_3"
		Me._labOreLavoro_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labOreLavoro_3.Size = New System.Drawing.Size(360, 24)
		Me._labOreLavoro_3.TabIndex = 83
		Me._labOreLavoro_3.Text = "Ore di Taglio"
		Me._labOreLavoro_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_labInneschi_3
		'
		Me._labInneschi_3.BackColor = System.Drawing.SystemColors.Control
		Me._labInneschi_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labInneschi_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labInneschi_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labInneschi.SetIndex(Me._labInneschi_3, CType(3, Short))
		Me._labInneschi_3.Location = New System.Drawing.Point(15, 23)
		Me._labInneschi_3.Name = "_labInneschi_3"
		Me._labInneschi_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labInneschi_3.Size = New System.Drawing.Size(360, 24)
		Me._labInneschi_3.TabIndex = 82
		Me._labInneschi_3.Text = "Inneschi"
		Me._labInneschi_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_tabStripTestThermal_TabPage3
		'
		Me._tabStripTestThermal_TabPage3.BackColor = System.Drawing.Color.Transparent
		Me._tabStripTestThermal_TabPage3.Controls.Add(Me._frmStatistiche_4)
		Me._tabStripTestThermal_TabPage3.Controls.Add(Me._frmPressioniInput_4)
		Me._tabStripTestThermal_TabPage3.Controls.Add(Me._frmStatus_4)
		Me._tabStripTestThermal_TabPage3.Controls.Add(Me._frmVersione_4)
		Me._tabStripTestThermal_TabPage3.Location = New System.Drawing.Point(4, 34)
		Me._tabStripTestThermal_TabPage3.Name = "_tabStripTestThermal_TabPage3"
		Me._tabStripTestThermal_TabPage3.Size = New System.Drawing.Size(778, 436)
		Me._tabStripTestThermal_TabPage3.TabIndex = 3
		Me._tabStripTestThermal_TabPage3.Text = "PLASMA & 4"
		Me._tabStripTestThermal_TabPage3.UseVisualStyleBackColor = True
		'
		'_frmStatistiche_4
		'
		Me._frmStatistiche_4.BackColor = System.Drawing.SystemColors.Control
		Me._frmStatistiche_4.Controls.Add(Me._txtNumErroriInnesco_4)
		Me._frmStatistiche_4.Controls.Add(Me._txtOreLavoro_4)
		Me._frmStatistiche_4.Controls.Add(Me._txtNumInneschi_4)
		Me._frmStatistiche_4.Controls.Add(Me._labErroriInnesco_4)
		Me._frmStatistiche_4.Controls.Add(Me._labOreLavoro_4)
		Me._frmStatistiche_4.Controls.Add(Me._labInneschi_4)
		Me._frmStatistiche_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmStatistiche_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmStatistiche.SetIndex(Me._frmStatistiche_4, CType(4, Short))
		Me._frmStatistiche_4.Location = New System.Drawing.Point(8, 300)
		Me._frmStatistiche_4.Name = "_frmStatistiche_4"
		Me._frmStatistiche_4.Padding = New System.Windows.Forms.Padding(0)
		Me._frmStatistiche_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmStatistiche_4.Size = New System.Drawing.Size(481, 122)
		Me._frmStatistiche_4.TabIndex = 111
		Me._frmStatistiche_4.TabStop = False
		Me._frmStatistiche_4.Text = "Statistiche"
		'
		'_txtNumErroriInnesco_4
		'
		Me._txtNumErroriInnesco_4.AcceptsReturn = True
		Me._txtNumErroriInnesco_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtNumErroriInnesco_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtNumErroriInnesco_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtNumErroriInnesco_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNumErroriInnesco.SetIndex(Me._txtNumErroriInnesco_4, CType(4, Short))
		Me._txtNumErroriInnesco_4.Location = New System.Drawing.Point(383, 82)
		Me._txtNumErroriInnesco_4.MaxLength = 0
		Me._txtNumErroriInnesco_4.Name = "_txtNumErroriInnesco_4"
		Me._txtNumErroriInnesco_4.ReadOnly = True
		Me._txtNumErroriInnesco_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtNumErroriInnesco_4.Size = New System.Drawing.Size(81, 27)
		Me._txtNumErroriInnesco_4.TabIndex = 114
		Me._txtNumErroriInnesco_4.TabStop = False
		Me._txtNumErroriInnesco_4.Text = "0"
		Me._txtNumErroriInnesco_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_txtOreLavoro_4
		'
		Me._txtOreLavoro_4.AcceptsReturn = True
		Me._txtOreLavoro_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtOreLavoro_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtOreLavoro_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtOreLavoro_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtOreLavoro.SetIndex(Me._txtOreLavoro_4, CType(4, Short))
		Me._txtOreLavoro_4.Location = New System.Drawing.Point(383, 51)
		Me._txtOreLavoro_4.MaxLength = 0
		Me._txtOreLavoro_4.Name = "_txtOreLavoro_4"
		Me._txtOreLavoro_4.ReadOnly = True
		Me._txtOreLavoro_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtOreLavoro_4.Size = New System.Drawing.Size(81, 27)
		Me._txtOreLavoro_4.TabIndex = 113
		Me._txtOreLavoro_4.TabStop = False
		Me._txtOreLavoro_4.Text = "0"
		Me._txtOreLavoro_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_txtNumInneschi_4
		'
		Me._txtNumInneschi_4.AcceptsReturn = True
		Me._txtNumInneschi_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtNumInneschi_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtNumInneschi_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtNumInneschi_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNumInneschi.SetIndex(Me._txtNumInneschi_4, CType(4, Short))
		Me._txtNumInneschi_4.Location = New System.Drawing.Point(383, 20)
		Me._txtNumInneschi_4.MaxLength = 0
		Me._txtNumInneschi_4.Name = "_txtNumInneschi_4"
		Me._txtNumInneschi_4.ReadOnly = True
		Me._txtNumInneschi_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtNumInneschi_4.Size = New System.Drawing.Size(81, 27)
		Me._txtNumInneschi_4.TabIndex = 112
		Me._txtNumInneschi_4.TabStop = False
		Me._txtNumInneschi_4.Text = "0"
		Me._txtNumInneschi_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_labErroriInnesco_4
		'
		Me._labErroriInnesco_4.BackColor = System.Drawing.SystemColors.Control
		Me._labErroriInnesco_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labErroriInnesco_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labErroriInnesco_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labErroriInnesco.SetIndex(Me._labErroriInnesco_4, CType(4, Short))
		Me._labErroriInnesco_4.Location = New System.Drawing.Point(15, 85)
		Me._labErroriInnesco_4.Name = "_labErroriInnesco_4"
		Me._labErroriInnesco_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labErroriInnesco_4.Size = New System.Drawing.Size(360, 24)
		Me._labErroriInnesco_4.TabIndex = 117
		Me._labErroriInnesco_4.Text = "Errori Arco"
		Me._labErroriInnesco_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_labOreLavoro_4
		'
		Me._labOreLavoro_4.BackColor = System.Drawing.SystemColors.Control
		Me._labOreLavoro_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labOreLavoro_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labOreLavoro_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labOreLavoro.SetIndex(Me._labOreLavoro_4, CType(4, Short))
		Me._labOreLavoro_4.Location = New System.Drawing.Point(15, 54)
		Me._labOreLavoro_4.Name = "_labOreLavoro_4"
		Me._labOreLavoro_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labOreLavoro_4.Size = New System.Drawing.Size(360, 24)
		Me._labOreLavoro_4.TabIndex = 116
		Me._labOreLavoro_4.Text = "Ore di Taglio"
		Me._labOreLavoro_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_labInneschi_4
		'
		Me._labInneschi_4.BackColor = System.Drawing.SystemColors.Control
		Me._labInneschi_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labInneschi_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labInneschi_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labInneschi.SetIndex(Me._labInneschi_4, CType(4, Short))
		Me._labInneschi_4.Location = New System.Drawing.Point(15, 23)
		Me._labInneschi_4.Name = "_labInneschi_4"
		Me._labInneschi_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labInneschi_4.Size = New System.Drawing.Size(360, 24)
		Me._labInneschi_4.TabIndex = 115
		Me._labInneschi_4.Text = "Inneschi"
		Me._labInneschi_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_frmPressioniInput_4
		'
		Me._frmPressioniInput_4.BackColor = System.Drawing.SystemColors.Control
		Me._frmPressioniInput_4.Controls.Add(Me._txtShieldGAS_4)
		Me._frmPressioniInput_4.Controls.Add(Me._txtCutGAS_4)
		Me._frmPressioniInput_4.Controls.Add(Me._txtPilotGAS_4)
		Me._frmPressioniInput_4.Controls.Add(Me._txtPressPreflusso_4)
		Me._frmPressioniInput_4.Controls.Add(Me._txtPressTaglio_4)
		Me._frmPressioniInput_4.Controls.Add(Me._txtPressProtezione_4)
		Me._frmPressioniInput_4.Controls.Add(Me._labPP_4)
		Me._frmPressioniInput_4.Controls.Add(Me._Label2_4)
		Me._frmPressioniInput_4.Controls.Add(Me._labPC_4)
		Me._frmPressioniInput_4.Controls.Add(Me._Label1_4)
		Me._frmPressioniInput_4.Controls.Add(Me._labSP_4)
		Me._frmPressioniInput_4.Controls.Add(Me._Label4_4)
		Me._frmPressioniInput_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmPressioniInput_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmPressioniInput.SetIndex(Me._frmPressioniInput_4, CType(4, Short))
		Me._frmPressioniInput_4.Location = New System.Drawing.Point(8, 178)
		Me._frmPressioniInput_4.Name = "_frmPressioniInput_4"
		Me._frmPressioniInput_4.Padding = New System.Windows.Forms.Padding(0)
		Me._frmPressioniInput_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmPressioniInput_4.Size = New System.Drawing.Size(769, 116)
		Me._frmPressioniInput_4.TabIndex = 118
		Me._frmPressioniInput_4.TabStop = False
		Me._frmPressioniInput_4.Text = "Pressioni in Ingresso"
		'
		'_txtShieldGAS_4
		'
		Me._txtShieldGAS_4.AcceptsReturn = True
		Me._txtShieldGAS_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtShieldGAS_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtShieldGAS_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtShieldGAS_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtShieldGAS.SetIndex(Me._txtShieldGAS_4, CType(4, Short))
		Me._txtShieldGAS_4.Location = New System.Drawing.Point(383, 85)
		Me._txtShieldGAS_4.MaxLength = 0
		Me._txtShieldGAS_4.Name = "_txtShieldGAS_4"
		Me._txtShieldGAS_4.ReadOnly = True
		Me._txtShieldGAS_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtShieldGAS_4.Size = New System.Drawing.Size(107, 27)
		Me._txtShieldGAS_4.TabIndex = 124
		Me._txtShieldGAS_4.TabStop = False
		Me._txtShieldGAS_4.Text = "H2O"
		Me._txtShieldGAS_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'_txtCutGAS_4
		'
		Me._txtCutGAS_4.AcceptsReturn = True
		Me._txtCutGAS_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtCutGAS_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCutGAS_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCutGAS_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCutGAS.SetIndex(Me._txtCutGAS_4, CType(4, Short))
		Me._txtCutGAS_4.Location = New System.Drawing.Point(383, 54)
		Me._txtCutGAS_4.MaxLength = 0
		Me._txtCutGAS_4.Name = "_txtCutGAS_4"
		Me._txtCutGAS_4.ReadOnly = True
		Me._txtCutGAS_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCutGAS_4.Size = New System.Drawing.Size(107, 27)
		Me._txtCutGAS_4.TabIndex = 123
		Me._txtCutGAS_4.TabStop = False
		Me._txtCutGAS_4.Text = "N2"
		Me._txtCutGAS_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'_txtPilotGAS_4
		'
		Me._txtPilotGAS_4.AcceptsReturn = True
		Me._txtPilotGAS_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtPilotGAS_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPilotGAS_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPilotGAS_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPilotGAS.SetIndex(Me._txtPilotGAS_4, CType(4, Short))
		Me._txtPilotGAS_4.Location = New System.Drawing.Point(383, 22)
		Me._txtPilotGAS_4.MaxLength = 0
		Me._txtPilotGAS_4.Name = "_txtPilotGAS_4"
		Me._txtPilotGAS_4.ReadOnly = True
		Me._txtPilotGAS_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPilotGAS_4.Size = New System.Drawing.Size(107, 27)
		Me._txtPilotGAS_4.TabIndex = 122
		Me._txtPilotGAS_4.TabStop = False
		Me._txtPilotGAS_4.Text = "N2"
		Me._txtPilotGAS_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'_txtPressPreflusso_4
		'
		Me._txtPressPreflusso_4.AcceptsReturn = True
		Me._txtPressPreflusso_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressPreflusso_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressPreflusso_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressPreflusso_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressPreflusso.SetIndex(Me._txtPressPreflusso_4, CType(4, Short))
		Me._txtPressPreflusso_4.Location = New System.Drawing.Point(497, 22)
		Me._txtPressPreflusso_4.MaxLength = 0
		Me._txtPressPreflusso_4.Name = "_txtPressPreflusso_4"
		Me._txtPressPreflusso_4.ReadOnly = True
		Me._txtPressPreflusso_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressPreflusso_4.Size = New System.Drawing.Size(81, 27)
		Me._txtPressPreflusso_4.TabIndex = 121
		Me._txtPressPreflusso_4.TabStop = False
		Me._txtPressPreflusso_4.Text = "0"
		Me._txtPressPreflusso_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_txtPressTaglio_4
		'
		Me._txtPressTaglio_4.AcceptsReturn = True
		Me._txtPressTaglio_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressTaglio_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressTaglio_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressTaglio_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressTaglio.SetIndex(Me._txtPressTaglio_4, CType(4, Short))
		Me._txtPressTaglio_4.Location = New System.Drawing.Point(497, 54)
		Me._txtPressTaglio_4.MaxLength = 0
		Me._txtPressTaglio_4.Name = "_txtPressTaglio_4"
		Me._txtPressTaglio_4.ReadOnly = True
		Me._txtPressTaglio_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressTaglio_4.Size = New System.Drawing.Size(81, 27)
		Me._txtPressTaglio_4.TabIndex = 120
		Me._txtPressTaglio_4.TabStop = False
		Me._txtPressTaglio_4.Text = "0"
		Me._txtPressTaglio_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_txtPressProtezione_4
		'
		Me._txtPressProtezione_4.AcceptsReturn = True
		Me._txtPressProtezione_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressProtezione_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressProtezione_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressProtezione_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressProtezione.SetIndex(Me._txtPressProtezione_4, CType(4, Short))
		Me._txtPressProtezione_4.Location = New System.Drawing.Point(497, 85)
		Me._txtPressProtezione_4.MaxLength = 0
		Me._txtPressProtezione_4.Name = "_txtPressProtezione_4"
		Me._txtPressProtezione_4.ReadOnly = True
		Me._txtPressProtezione_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressProtezione_4.Size = New System.Drawing.Size(81, 27)
		Me._txtPressProtezione_4.TabIndex = 119
		Me._txtPressProtezione_4.TabStop = False
		Me._txtPressProtezione_4.Text = "0"
		Me._txtPressProtezione_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_labPP_4
		'
		Me._labPP_4.BackColor = System.Drawing.SystemColors.Control
		Me._labPP_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPP_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPP_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPP.SetIndex(Me._labPP_4, CType(4, Short))
		Me._labPP_4.Location = New System.Drawing.Point(15, 25)
		Me._labPP_4.Name = "_labPP_4"
		Me._labPP_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPP_4.Size = New System.Drawing.Size(360, 24)
		Me._labPP_4.TabIndex = 130
		Me._labPP_4.Text = "GAS di Preflusso"
		Me._labPP_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_Label2_4
		'
		Me._Label2_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_4, CType(4, Short))
		Me._Label2_4.Location = New System.Drawing.Point(582, 31)
		Me._Label2_4.Name = "_Label2_4"
		Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_4.Size = New System.Drawing.Size(169, 18)
		Me._Label2_4.TabIndex = 129
		Me._Label2_4.Text = "bar"
		Me._Label2_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'_labPC_4
		'
		Me._labPC_4.BackColor = System.Drawing.SystemColors.Control
		Me._labPC_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPC_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPC_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPC.SetIndex(Me._labPC_4, CType(4, Short))
		Me._labPC_4.Location = New System.Drawing.Point(15, 57)
		Me._labPC_4.Name = "_labPC_4"
		Me._labPC_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPC_4.Size = New System.Drawing.Size(360, 24)
		Me._labPC_4.TabIndex = 128
		Me._labPC_4.Text = "GAS di Taglio"
		Me._labPC_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_Label1_4
		'
		Me._Label1_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
		Me._Label1_4.Location = New System.Drawing.Point(582, 63)
		Me._Label1_4.Name = "_Label1_4"
		Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_4.Size = New System.Drawing.Size(169, 18)
		Me._Label1_4.TabIndex = 127
		Me._Label1_4.Text = "bar"
		Me._Label1_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'_labSP_4
		'
		Me._labSP_4.BackColor = System.Drawing.SystemColors.Control
		Me._labSP_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labSP_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labSP_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSP.SetIndex(Me._labSP_4, CType(4, Short))
	End Sub
#End Region 
End Class
