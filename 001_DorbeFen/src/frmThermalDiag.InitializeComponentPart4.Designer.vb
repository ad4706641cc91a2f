Partial Class frmThermalDiag
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		' 
		'labSP_4
		' 
		Me._labSP_4.Location = New System.Drawing.Point(15, 88)
		Me._labSP_4.Name = "_labSP_4"
		Me._labSP_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labSP_4.Size = New System.Drawing.Size(360, 24)
		Me._labSP_4.TabIndex = 126
		Me._labSP_4.Text = "GAS di Protezione"
		Me._labSP_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		' 
		'Label4_4
		' 
		Me._Label4_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label4_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_4.Font = New System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label4_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.SetIndex(Me._Label4_4, CType(4, Short))
		Me._Label4_4.Location = New System.Drawing.Point(582, 94)
		Me._Label4_4.Name = "_Label4_4"
		Me._Label4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_4.Size = New System.Drawing.Size(169, 18)
		Me._Label4_4.TabIndex = 125
		Me._Label4_4.Text = "bar"
		Me._Label4_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		' 
		'frmStatus_4
		' 
		Me._frmStatus_4.BackColor = System.Drawing.SystemColors.Control
		Me._frmStatus_4.Controls.Add(Me._txtProcessID_4)
		Me._frmStatus_4.Controls.Add(Me._txtSetPointTensione_4)
		Me._frmStatus_4.Controls.Add(Me._txtErroreSistema_4)
		Me._frmStatus_4.Controls.Add(Me._txtStatoSistema_4)
		Me._frmStatus_4.Controls.Add(Me._txtSetPointCorrente_4)
		Me._frmStatus_4.Controls.Add(Me._labPID_4)
		Me._frmStatus_4.Controls.Add(Me._Label5_4)
		Me._frmStatus_4.Controls.Add(Me._labTS_4)
		Me._frmStatus_4.Controls.Add(Me._Label9_4)
		Me._frmStatus_4.Controls.Add(Me._labER_4)
		Me._frmStatus_4.Controls.Add(Me._labST_4)
		Me._frmStatus_4.Controls.Add(Me._labCS_4)
		Me._frmStatus_4.Font = New System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmStatus_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmStatus.SetIndex(Me._frmStatus_4, CType(4, Short))
		Me._frmStatus_4.Location = New System.Drawing.Point(8, 3)
		Me._frmStatus_4.Name = "_frmStatus_4"
		Me._frmStatus_4.Padding = New System.Windows.Forms.Padding(0)
		Me._frmStatus_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmStatus_4.Size = New System.Drawing.Size(770, 169)
		Me._frmStatus_4.TabIndex = 131
		Me._frmStatus_4.TabStop = False
		Me._frmStatus_4.Text = "Stato del Sistema"
		' 
		'txtProcessID_4
		' 
		Me._txtProcessID_4.AcceptsReturn = True
		Me._txtProcessID_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtProcessID_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtProcessID_4.Font = New System.Drawing.Font("Verdana", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtProcessID_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProcessID.SetIndex(Me._txtProcessID_4, CType(4, Short))
		Me._txtProcessID_4.Location = New System.Drawing.Point(383, 17)
		Me._txtProcessID_4.MaxLength = 0
		Me._txtProcessID_4.Name = "_txtProcessID_4"
		Me._txtProcessID_4.ReadOnly = True
		Me._txtProcessID_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtProcessID_4.Size = New System.Drawing.Size(81, 27)
		Me._txtProcessID_4.TabIndex = 136
		Me._txtProcessID_4.TabStop = False
		Me._txtProcessID_4.Text = "0"
		Me._txtProcessID_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		' 
		'txtSetPointTensione_4
		' 
		Me._txtSetPointTensione_4.AcceptsReturn = True
		Me._txtSetPointTensione_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtSetPointTensione_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSetPointTensione_4.Font = New System.Drawing.Font("Verdana", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtSetPointTensione_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSetPointTensione.SetIndex(Me._txtSetPointTensione_4, CType(4, Short))
		Me._txtSetPointTensione_4.Location = New System.Drawing.Point(383, 49)
		Me._txtSetPointTensione_4.MaxLength = 0
		Me._txtSetPointTensione_4.Name = "_txtSetPointTensione_4"
		Me._txtSetPointTensione_4.ReadOnly = True
		Me._txtSetPointTensione_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSetPointTensione_4.Size = New System.Drawing.Size(81, 27)
		Me._txtSetPointTensione_4.TabIndex = 135
		Me._txtSetPointTensione_4.TabStop = False
		Me._txtSetPointTensione_4.Text = "0"
		Me._txtSetPointTensione_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		' 
		'txtErroreSistema_4
		' 
		Me._txtErroreSistema_4.AcceptsReturn = True
		Me._txtErroreSistema_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtErroreSistema_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtErroreSistema_4.Font = New System.Drawing.Font("Verdana", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtErroreSistema_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtErroreSistema.SetIndex(Me._txtErroreSistema_4, CType(4, Short))
		Me._txtErroreSistema_4.Location = New System.Drawing.Point(382, 142)
		Me._txtErroreSistema_4.MaxLength = 0
		Me._txtErroreSistema_4.Name = "_txtErroreSistema_4"
		Me._txtErroreSistema_4.ReadOnly = True
		Me._txtErroreSistema_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtErroreSistema_4.Size = New System.Drawing.Size(369, 27)
		Me._txtErroreSistema_4.TabIndex = 134
		Me._txtErroreSistema_4.TabStop = False
		' 
		'txtStatoSistema_4
		' 
		Me._txtStatoSistema_4.AcceptsReturn = True
		Me._txtStatoSistema_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtStatoSistema_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtStatoSistema_4.Font = New System.Drawing.Font("Verdana", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtStatoSistema_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtStatoSistema.SetIndex(Me._txtStatoSistema_4, CType(4, Short))
		Me._txtStatoSistema_4.Location = New System.Drawing.Point(382, 111)
		Me._txtStatoSistema_4.MaxLength = 0
		Me._txtStatoSistema_4.Name = "_txtStatoSistema_4"
		Me._txtStatoSistema_4.ReadOnly = True
		Me._txtStatoSistema_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtStatoSistema_4.Size = New System.Drawing.Size(369, 27)
		Me._txtStatoSistema_4.TabIndex = 133
		Me._txtStatoSistema_4.TabStop = False
		' 
		'txtSetPointCorrente_4
		' 
		Me._txtSetPointCorrente_4.AcceptsReturn = True
		Me._txtSetPointCorrente_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtSetPointCorrente_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSetPointCorrente_4.Font = New System.Drawing.Font("Verdana", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtSetPointCorrente_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSetPointCorrente.SetIndex(Me._txtSetPointCorrente_4, CType(4, Short))
		Me._txtSetPointCorrente_4.Location = New System.Drawing.Point(382, 80)
		Me._txtSetPointCorrente_4.MaxLength = 0
		Me._txtSetPointCorrente_4.Name = "_txtSetPointCorrente_4"
		Me._txtSetPointCorrente_4.ReadOnly = True
		Me._txtSetPointCorrente_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSetPointCorrente_4.Size = New System.Drawing.Size(81, 27)
		Me._txtSetPointCorrente_4.TabIndex = 132
		Me._txtSetPointCorrente_4.TabStop = False
		Me._txtSetPointCorrente_4.Text = "0"
		Me._txtSetPointCorrente_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		' 
		'labPID_4
		' 
		Me._labPID_4.BackColor = System.Drawing.SystemColors.Control
		Me._labPID_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPID_4.Font = New System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPID_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPID.SetIndex(Me._labPID_4, CType(4, Short))
		Me._labPID_4.Location = New System.Drawing.Point(16, 20)
		Me._labPID_4.Name = "_labPID_4"
		Me._labPID_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPID_4.Size = New System.Drawing.Size(360, 24)
		Me._labPID_4.TabIndex = 143
		Me._labPID_4.Text = "Processo"
		Me._labPID_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		' 
		'Label5_4
		' 
		Me._Label5_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label5_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_4.Font = New System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label5_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(Me._Label5_4, CType(4, Short))
		Me._Label5_4.Location = New System.Drawing.Point(467, 58)
		Me._Label5_4.Name = "_Label5_4"
		Me._Label5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_4.Size = New System.Drawing.Size(284, 18)
		Me._Label5_4.TabIndex = 142
		Me._Label5_4.Text = "volts"
		Me._Label5_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		' 
		'labTS_4
		' 
		Me._labTS_4.BackColor = System.Drawing.SystemColors.Control
		Me._labTS_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTS_4.Font = New System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTS_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTS.SetIndex(Me._labTS_4, CType(4, Short))
		Me._labTS_4.Location = New System.Drawing.Point(16, 52)
		Me._labTS_4.Name = "_labTS_4"
		Me._labTS_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTS_4.Size = New System.Drawing.Size(360, 24)
		Me._labTS_4.TabIndex = 141
		Me._labTS_4.Text = "Setpoint di Tensione"
		Me._labTS_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		' 
		'Label9_4
		' 
		Me._Label9_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_4.Font = New System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_4, CType(4, Short))
		Me._Label9_4.Location = New System.Drawing.Point(467, 89)
		Me._Label9_4.Name = "_Label9_4"
		Me._Label9_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_4.Size = New System.Drawing.Size(284, 18)
		Me._Label9_4.TabIndex = 140
		Me._Label9_4.Text = "amps"
		Me._Label9_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		' 
		'labER_4
		' 
		Me._labER_4.BackColor = System.Drawing.SystemColors.Control
		Me._labER_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labER_4.Font = New System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labER_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labER.SetIndex(Me._labER_4, CType(4, Short))
		Me._labER_4.Location = New System.Drawing.Point(15, 145)
		Me._labER_4.Name = "_labER_4"
		Me._labER_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labER_4.Size = New System.Drawing.Size(360, 24)
		Me._labER_4.TabIndex = 139
		Me._labER_4.Text = "Errore del Sistema"
		Me._labER_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		' 
		'labST_4
		' 
		Me._labST_4.BackColor = System.Drawing.SystemColors.Control
		Me._labST_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labST_4.Font = New System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labST_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labST.SetIndex(Me._labST_4, CType(4, Short))
		Me._labST_4.Location = New System.Drawing.Point(15, 114)
		Me._labST_4.Name = "_labST_4"
		Me._labST_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labST_4.Size = New System.Drawing.Size(360, 24)
		Me._labST_4.TabIndex = 138
		Me._labST_4.Text = "Stato del Sistema"
		Me._labST_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		' 
		'labCS_4
		' 
		Me._labCS_4.BackColor = System.Drawing.SystemColors.Control
		Me._labCS_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCS_4.Font = New System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCS_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCS.SetIndex(Me._labCS_4, CType(4, Short))
		Me._labCS_4.Location = New System.Drawing.Point(15, 83)
		Me._labCS_4.Name = "_labCS_4"
		Me._labCS_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCS_4.Size = New System.Drawing.Size(360, 24)
		Me._labCS_4.TabIndex = 137
		Me._labCS_4.Text = "Setpoint di Corrente"
		Me._labCS_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		' 
		'frmVersione_4
		' 
		Me._frmVersione_4.BackColor = System.Drawing.SystemColors.Control
		Me._frmVersione_4.Controls.Add(Me._txtHw_4)
		Me._frmVersione_4.Controls.Add(Me._txtFwDPC_4)
		Me._frmVersione_4.Controls.Add(Me._txtFwDMC_4)
		Me._frmVersione_4.Controls.Add(Me._txtFwCCM_4)
		Me._frmVersione_4.Controls.Add(Me._labHardware_4)
		Me._frmVersione_4.Controls.Add(Me._labFirmwareDPC_4)
		Me._frmVersione_4.Controls.Add(Me._labFirmwareDMC_4)
		Me._frmVersione_4.Controls.Add(Me._labFirmwareCCM_4)
		Me._frmVersione_4.Font = New System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmVersione_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmVersione.SetIndex(Me._frmVersione_4, CType(4, Short))
		Me._frmVersione_4.Location = New System.Drawing.Point(497, 300)
		Me._frmVersione_4.Name = "_frmVersione_4"
		Me._frmVersione_4.Padding = New System.Windows.Forms.Padding(0)
		Me._frmVersione_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmVersione_4.Size = New System.Drawing.Size(280, 122)
		Me._frmVersione_4.TabIndex = 172
		Me._frmVersione_4.TabStop = False
		Me._frmVersione_4.Text = "Plasma System Revision"
		' 
		'txtHw_4
		' 
		Me._txtHw_4.AcceptsReturn = True
		Me._txtHw_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtHw_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHw_4.Enabled = False
		Me._txtHw_4.Font = New System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtHw_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHw.SetIndex(Me._txtHw_4, CType(4, Short))
		Me._txtHw_4.Location = New System.Drawing.Point(210, 84)
		Me._txtHw_4.MaxLength = 0
		Me._txtHw_4.Name = "_txtHw_4"
		Me._txtHw_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHw_4.Size = New System.Drawing.Size(64, 22)
		Me._txtHw_4.TabIndex = 176
		Me._txtHw_4.Text = "0.0.0"
		Me._txtHw_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		' 
		'txtFwDPC_4
		' 
		Me._txtFwDPC_4.AcceptsReturn = True
		Me._txtFwDPC_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtFwDPC_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFwDPC_4.Enabled = False
		Me._txtFwDPC_4.Font = New System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFwDPC_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFwDPC.SetIndex(Me._txtFwDPC_4, CType(4, Short))
		Me._txtFwDPC_4.Location = New System.Drawing.Point(210, 62)
		Me._txtFwDPC_4.MaxLength = 0
		Me._txtFwDPC_4.Name = "_txtFwDPC_4"
		Me._txtFwDPC_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFwDPC_4.Size = New System.Drawing.Size(64, 22)
		Me._txtFwDPC_4.TabIndex = 175
		Me._txtFwDPC_4.Text = "0.0.0"
		Me._txtFwDPC_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		' 
		'txtFwDMC_4
		' 
		Me._txtFwDMC_4.AcceptsReturn = True
		Me._txtFwDMC_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtFwDMC_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFwDMC_4.Enabled = False
		Me._txtFwDMC_4.Font = New System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFwDMC_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFwDMC.SetIndex(Me._txtFwDMC_4, CType(4, Short))
		Me._txtFwDMC_4.Location = New System.Drawing.Point(210, 40)
		Me._txtFwDMC_4.MaxLength = 0
		Me._txtFwDMC_4.Name = "_txtFwDMC_4"
		Me._txtFwDMC_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFwDMC_4.Size = New System.Drawing.Size(64, 22)
		Me._txtFwDMC_4.TabIndex = 174
		Me._txtFwDMC_4.Text = "0.0.0"
		Me._txtFwDMC_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		' 
		'txtFwCCM_4
		' 
		Me._txtFwCCM_4.AcceptsReturn = True
		Me._txtFwCCM_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtFwCCM_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtFwCCM_4.Enabled = False
		Me._txtFwCCM_4.Font = New System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtFwCCM_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFwCCM.SetIndex(Me._txtFwCCM_4, CType(4, Short))
		Me._txtFwCCM_4.Location = New System.Drawing.Point(210, 18)
		Me._txtFwCCM_4.MaxLength = 0
		Me._txtFwCCM_4.Name = "_txtFwCCM_4"
		Me._txtFwCCM_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtFwCCM_4.Size = New System.Drawing.Size(64, 22)
		Me._txtFwCCM_4.TabIndex = 173
		Me._txtFwCCM_4.Text = "0.0.0"
		Me._txtFwCCM_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		' 
		'labHardware_4
		' 
		Me._labHardware_4.BackColor = System.Drawing.SystemColors.Control
		Me._labHardware_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labHardware_4.Font = New System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labHardware_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labHardware.SetIndex(Me._labHardware_4, CType(4, Short))
		Me._labHardware_4.Location = New System.Drawing.Point(3, 81)
		Me._labHardware_4.Name = "_labHardware_4"
		Me._labHardware_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labHardware_4.Size = New System.Drawing.Size(204, 24)
		Me._labHardware_4.TabIndex = 180
		Me._labHardware_4.Text = "Hardware Version:"
		Me._labHardware_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		' 
		'labFirmwareDPC_4
		' 
		Me._labFirmwareDPC_4.BackColor = System.Drawing.SystemColors.Control
		Me._labFirmwareDPC_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labFirmwareDPC_4.Font = New System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labFirmwareDPC_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labFirmwareDPC.SetIndex(Me._labFirmwareDPC_4, CType(4, Short))
		Me._labFirmwareDPC_4.Location = New System.Drawing.Point(3, 59)
		Me._labFirmwareDPC_4.Name = "_labFirmwareDPC_4"
		Me._labFirmwareDPC_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labFirmwareDPC_4.Size = New System.Drawing.Size(204, 24)
		Me._labFirmwareDPC_4.TabIndex = 179
		Me._labFirmwareDPC_4.Text = "DPC Firmware Version:"
		Me._labFirmwareDPC_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		' 
		'labFirmwareDMC_4
		' 
		Me._labFirmwareDMC_4.BackColor = System.Drawing.SystemColors.Control
		Me._labFirmwareDMC_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labFirmwareDMC_4.Font = New System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labFirmwareDMC_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labFirmwareDMC.SetIndex(Me._labFirmwareDMC_4, CType(4, Short))
		Me._labFirmwareDMC_4.Location = New System.Drawing.Point(3, 37)
		Me._labFirmwareDMC_4.Name = "_labFirmwareDMC_4"
		Me._labFirmwareDMC_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labFirmwareDMC_4.Size = New System.Drawing.Size(204, 24)
		Me._labFirmwareDMC_4.TabIndex = 178
		Me._labFirmwareDMC_4.Text = "DMC Firmware Version:"
		Me._labFirmwareDMC_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		' 
		'labFirmwareCCM_4
		' 
		Me._labFirmwareCCM_4.BackColor = System.Drawing.SystemColors.Control
		Me._labFirmwareCCM_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labFirmwareCCM_4.Font = New System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labFirmwareCCM_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labFirmwareCCM.SetIndex(Me._labFirmwareCCM_4, CType(4, Short))
		Me._labFirmwareCCM_4.Location = New System.Drawing.Point(3, 15)
		Me._labFirmwareCCM_4.Name = "_labFirmwareCCM_4"
		Me._labFirmwareCCM_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labFirmwareCCM_4.Size = New System.Drawing.Size(204, 24)
		Me._labFirmwareCCM_4.TabIndex = 177
		Me._labFirmwareCCM_4.Text = "CCM Firmware Version:"
		Me._labFirmwareCCM_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		' 
		'butChiudi
		' 
		Me.butChiudi.BackColor = System.Drawing.SystemColors.Control
		Me.butChiudi.Cursor = System.Windows.Forms.Cursors.Default
		Me.butChiudi.Font = New System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.butChiudi.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butChiudi.Location = New System.Drawing.Point(717, 528)
		Me.butChiudi.Name = "butChiudi"
		Me.butChiudi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butChiudi.Size = New System.Drawing.Size(79, 41)
		Me.butChiudi.TabIndex = 3
		Me.butChiudi.Text = "&Chiudi"
		Me.butChiudi.UseVisualStyleBackColor = False
		' 
		'Picture1
		' 
		Me.Picture1.BackColor = System.Drawing.SystemColors.WindowText
		Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.Image = My.Resources.Resources.LogoNew
		Me.Picture1.Location = New System.Drawing.Point(4, 13)
		Me.Picture1.Name = "Picture1"
		Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Picture1.Size = New System.Drawing.Size(64, 32)
		Me.Picture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.Picture1.TabIndex = 10
		Me.Picture1.TabStop = False
		' 
		'statusBar
		' 
		Me.statusBar.AutoSize = False
		Me.statusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem(){Me.statusBar_Panel1, Me.statusBar_Panel2, Me.statusBar_Panel3, Me.statusBar_Panel4})
		Me.statusBar.Location = New System.Drawing.Point(0, 575)
		Me.statusBar.Name = "statusBar"
		Me.statusBar.Size = New System.Drawing.Size(800, 25)
		Me.statusBar.TabIndex = 8
		' 
		'statusBar_Panel1
		' 
		Me.statusBar_Panel1.AutoSize = False
		Me.statusBar_Panel1.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
		Me.statusBar_Panel1.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
		Me.statusBar_Panel1.Font = New System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.statusBar_Panel1.Margin = New System.Windows.Forms.Padding(0)
		Me.statusBar_Panel1.Name = "statusBar_Panel1"
		Me.statusBar_Panel1.Size = New System.Drawing.Size(433, 25)
		Me.statusBar_Panel1.Spring = True
		Me.statusBar_Panel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		' 
		'statusBar_Panel2
		' 
		Me.statusBar_Panel2.AutoSize = False
		Me.statusBar_Panel2.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
		Me.statusBar_Panel2.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
		Me.statusBar_Panel2.Font = New System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.statusBar_Panel2.Margin = New System.Windows.Forms.Padding(0)
		Me.statusBar_Panel2.Name = "statusBar_Panel2"
		Me.statusBar_Panel2.Size = New System.Drawing.Size(201, 25)
		Me.statusBar_Panel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.statusBar_Panel2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
		' 
		'statusBar_Panel3
		' 
		Me.statusBar_Panel3.AutoSize = False
		Me.statusBar_Panel3.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
		Me.statusBar_Panel3.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
		Me.statusBar_Panel3.Font = New System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.statusBar_Panel3.Margin = New System.Windows.Forms.Padding(0)
		Me.statusBar_Panel3.Name = "statusBar_Panel3"
		Me.statusBar_Panel3.Size = New System.Drawing.Size(71, 25)
		Me.statusBar_Panel3.Text = "22:45"
		Me.statusBar_Panel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.statusBar_Panel3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
		' 
		'statusBar_Panel4
		' 
		Me.statusBar_Panel4.AutoSize = False
		Me.statusBar_Panel4.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
		Me.statusBar_Panel4.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
		Me.statusBar_Panel4.Font = New System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.statusBar_Panel4.Margin = New System.Windows.Forms.Padding(0)
		Me.statusBar_Panel4.Name = "statusBar_Panel4"
		Me.statusBar_Panel4.Size = New System.Drawing.Size(80, 25)
		Me.statusBar_Panel4.Text = "17-Feb-15"
		Me.statusBar_Panel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.statusBar_Panel4.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
		' 
		'Label3
		' 
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(360, 285)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(82, 31)
		Me.Label3.TabIndex = 144
		Me.Label3.Text = "Label3"
		' 
		'labTitolo
		' 
		Me.labTitolo.BackColor = System.Drawing.SystemColors.Control
		Me.labTitolo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.labTitolo.Cursor = System.Windows.Forms.Cursors.Default
		Me.labTitolo.Font = New System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.labTitolo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTitolo.Location = New System.Drawing.Point(72, 16)
		Me.labTitolo.Name = "labTitolo"
		Me.labTitolo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.labTitolo.Size = New System.Drawing.Size(720, 28)
		Me.labTitolo.TabIndex = 9
		Me.labTitolo.Text = "processo attivo..................."
		Me.labTitolo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		' 
		'frmThermalDiag
		' 
		Me.AutoScaleDimensions = New System.Drawing.SizeF(8F, 14F)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(800, 600)
		Me.ControlBox = False
		Me.Controls.Add(Me.butConsumabili)
		Me.Controls.Add(Me.butClear)
		Me.Controls.Add(Me.butFaultInfo)
		Me.Controls.Add(Me.tabStripTestThermal)
		Me.Controls.Add(Me.butChiudi)
		Me.Controls.Add(Me.Picture1)
		Me.Controls.Add(Me.statusBar)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.labTitolo)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.KeyPreview = True
		Me.Location = New System.Drawing.Point(1, 1)
		Me.MaximizeBox = False
		Me.Name = "frmThermalDiag"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.tabStripTestThermal.ResumeLayout(False)
		Me._tabStripTestThermal_TabPage0.ResumeLayout(False)
		Me._frmVersione_1.ResumeLayout(False)
		Me._frmVersione_1.PerformLayout()
		Me._frmStatus_1.ResumeLayout(False)
		Me._frmStatus_1.PerformLayout()
		Me._frmPressioniInput_1.ResumeLayout(False)
		Me._frmPressioniInput_1.PerformLayout()
		Me._frmStatistiche_1.ResumeLayout(False)
		Me._frmStatistiche_1.PerformLayout()
		Me._tabStripTestThermal_TabPage1.ResumeLayout(False)
		Me._frmVersione_2.ResumeLayout(False)
		Me._frmVersione_2.PerformLayout()
		Me._frmStatus_2.ResumeLayout(False)
		Me._frmStatus_2.PerformLayout()
		Me._frmPressioniInput_2.ResumeLayout(False)
		Me._frmPressioniInput_2.PerformLayout()
		Me._frmStatistiche_2.ResumeLayout(False)
		Me._frmStatistiche_2.PerformLayout()
		Me._tabStripTestThermal_TabPage2.ResumeLayout(False)
		Me._frmVersione_3.ResumeLayout(False)
		Me._frmVersione_3.PerformLayout()
		Me._frmStatus_3.ResumeLayout(False)
		Me._frmStatus_3.PerformLayout()
		Me._frmPressioniInput_3.ResumeLayout(False)
		Me._frmPressioniInput_3.PerformLayout()
		Me._frmStatistiche_3.ResumeLayout(False)
		Me._frmStatistiche_3.PerformLayout()
		Me._tabStripTestThermal_TabPage3.ResumeLayout(False)
		Me._frmStatistiche_4.ResumeLayout(False)
		Me._frmStatistiche_4.PerformLayout()
		Me._frmPressioniInput_4.ResumeLayout(False)
		Me._frmPressioniInput_4.PerformLayout()
		Me._frmStatus_4.ResumeLayout(False)
		Me._frmStatus_4.PerformLayout()
		Me._frmVersione_4.ResumeLayout(False)
		Me._frmVersione_4.PerformLayout()
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.statusBar.ResumeLayout(False)
		Me.statusBar.PerformLayout()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.frmPressioniInput, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.frmStatistiche, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.frmStatus, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.frmVersione, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.labCS, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.labER, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.labErroriInnesco, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.labFirmwareCCM, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.labFirmwareDMC, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.labFirmwareDPC, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.labHardware, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.labInneschi, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.labOreLavoro, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.labPC, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.labPID, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.labPP, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.labSP, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.labST, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.labTS, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtCutGAS, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtErroreSistema, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFwCCM, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFwDMC, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFwDPC, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtHw, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtNumErroriInnesco, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtNumInneschi, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtOreLavoro, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPilotGAS, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPressPreflusso, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPressProtezione, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPressTaglio, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtProcessID, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSetPointCorrente, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSetPointTensione, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtShieldGAS, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtStatoSistema, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region
End Class
