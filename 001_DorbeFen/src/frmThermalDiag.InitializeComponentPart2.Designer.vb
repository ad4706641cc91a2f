Partial Class frmThermalDiag
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        '_Label2_1
        '
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
        Me._Label2_1.Location = New System.Drawing.Point(582, 35)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(29, 14)
        Me._Label2_1.TabIndex = 27
        Me._Label2_1.Text = "bar"
        Me._Label2_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_labPP_1
        '
        Me._labPP_1.BackColor = System.Drawing.SystemColors.Control
        Me._labPP_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPP_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPP_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPP.SetIndex(Me._labPP_1, CType(1, Short))
        Me._labPP_1.Location = New System.Drawing.Point(15, 25)
        Me._labPP_1.Name = "_labPP_1"
        Me._labPP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPP_1.Size = New System.Drawing.Size(360, 24)
        Me._labPP_1.TabIndex = 26
        Me._labPP_1.Text = "GAS di Preflusso"
        Me._labPP_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_frmStatistiche_1
        '
        Me._frmStatistiche_1.BackColor = System.Drawing.SystemColors.Control
        Me._frmStatistiche_1.Controls.Add(Me._txtNumInneschi_1)
        Me._frmStatistiche_1.Controls.Add(Me._txtOreLavoro_1)
        Me._frmStatistiche_1.Controls.Add(Me._txtNumErroriInnesco_1)
        Me._frmStatistiche_1.Controls.Add(Me._labInneschi_1)
        Me._frmStatistiche_1.Controls.Add(Me._labOreLavoro_1)
        Me._frmStatistiche_1.Controls.Add(Me._labErroriInnesco_1)
        Me._frmStatistiche_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._frmStatistiche_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.frmStatistiche.SetIndex(Me._frmStatistiche_1, CType(1, Short))
        Me._frmStatistiche_1.Location = New System.Drawing.Point(8, 300)
        Me._frmStatistiche_1.Name = "_frmStatistiche_1"
        Me._frmStatistiche_1.Padding = New System.Windows.Forms.Padding(0)
        Me._frmStatistiche_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._frmStatistiche_1.Size = New System.Drawing.Size(481, 122)
        Me._frmStatistiche_1.TabIndex = 12
        Me._frmStatistiche_1.TabStop = False
        Me._frmStatistiche_1.Text = "Statistiche"
        '
        '_txtNumInneschi_1
        '
        Me._txtNumInneschi_1.AcceptsReturn = True
        Me._txtNumInneschi_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtNumInneschi_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtNumInneschi_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtNumInneschi_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNumInneschi.SetIndex(Me._txtNumInneschi_1, CType(1, Short))
        Me._txtNumInneschi_1.Location = New System.Drawing.Point(383, 20)
        Me._txtNumInneschi_1.MaxLength = 0
        Me._txtNumInneschi_1.Name = "_txtNumInneschi_1"
        Me._txtNumInneschi_1.ReadOnly = True
        Me._txtNumInneschi_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtNumInneschi_1.Size = New System.Drawing.Size(81, 27)
        Me._txtNumInneschi_1.TabIndex = 15
        Me._txtNumInneschi_1.TabStop = False
        Me._txtNumInneschi_1.Text = "0"
        Me._txtNumInneschi_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtOreLavoro_1
        '
        Me._txtOreLavoro_1.AcceptsReturn = True
        Me._txtOreLavoro_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtOreLavoro_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtOreLavoro_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtOreLavoro_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOreLavoro.SetIndex(Me._txtOreLavoro_1, CType(1, Short))
        Me._txtOreLavoro_1.Location = New System.Drawing.Point(383, 51)
        Me._txtOreLavoro_1.MaxLength = 0
        Me._txtOreLavoro_1.Name = "_txtOreLavoro_1"
        Me._txtOreLavoro_1.ReadOnly = True
        Me._txtOreLavoro_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtOreLavoro_1.Size = New System.Drawing.Size(81, 27)
        Me._txtOreLavoro_1.TabIndex = 14
        Me._txtOreLavoro_1.TabStop = False
        Me._txtOreLavoro_1.Text = "0"
        Me._txtOreLavoro_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtNumErroriInnesco_1
        '
        Me._txtNumErroriInnesco_1.AcceptsReturn = True
        Me._txtNumErroriInnesco_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtNumErroriInnesco_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtNumErroriInnesco_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtNumErroriInnesco_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNumErroriInnesco.SetIndex(Me._txtNumErroriInnesco_1, CType(1, Short))
        Me._txtNumErroriInnesco_1.Location = New System.Drawing.Point(383, 82)
        Me._txtNumErroriInnesco_1.MaxLength = 0
        Me._txtNumErroriInnesco_1.Name = "_txtNumErroriInnesco_1"
        Me._txtNumErroriInnesco_1.ReadOnly = True
        Me._txtNumErroriInnesco_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtNumErroriInnesco_1.Size = New System.Drawing.Size(81, 27)
        Me._txtNumErroriInnesco_1.TabIndex = 13
        Me._txtNumErroriInnesco_1.TabStop = False
        Me._txtNumErroriInnesco_1.Text = "0"
        Me._txtNumErroriInnesco_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_labInneschi_1
        '
        Me._labInneschi_1.BackColor = System.Drawing.SystemColors.Control
        Me._labInneschi_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labInneschi_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labInneschi_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labInneschi.SetIndex(Me._labInneschi_1, CType(1, Short))
        Me._labInneschi_1.Location = New System.Drawing.Point(15, 23)
        Me._labInneschi_1.Name = "_labInneschi_1"
        Me._labInneschi_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labInneschi_1.Size = New System.Drawing.Size(360, 24)
        Me._labInneschi_1.TabIndex = 18
        Me._labInneschi_1.Text = "Inneschi"
        Me._labInneschi_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labOreLavoro_1
        '
        Me._labOreLavoro_1.BackColor = System.Drawing.SystemColors.Control
        Me._labOreLavoro_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labOreLavoro_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labOreLavoro_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labOreLavoro.SetIndex(Me._labOreLavoro_1, CType(1, Short))
        Me._labOreLavoro_1.Location = New System.Drawing.Point(15, 54)
        Me._labOreLavoro_1.Name = "_labOreLavoro_1"
        Me._labOreLavoro_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labOreLavoro_1.Size = New System.Drawing.Size(360, 24)
        Me._labOreLavoro_1.TabIndex = 17
        Me._labOreLavoro_1.Text = "Ore di Taglio"
        Me._labOreLavoro_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labErroriInnesco_1
        '
        Me._labErroriInnesco_1.BackColor = System.Drawing.SystemColors.Control
        Me._labErroriInnesco_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labErroriInnesco_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labErroriInnesco_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labErroriInnesco.SetIndex(Me._labErroriInnesco_1, CType(1, Short))
        Me._labErroriInnesco_1.Location = New System.Drawing.Point(15, 85)
        Me._labErroriInnesco_1.Name = "_labErroriInnesco_1"
        Me._labErroriInnesco_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labErroriInnesco_1.Size = New System.Drawing.Size(360, 24)
        Me._labErroriInnesco_1.TabIndex = 16
        Me._labErroriInnesco_1.Text = "Errori Arco"
        Me._labErroriInnesco_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_tabStripTestThermal_TabPage1
        '
        Me._tabStripTestThermal_TabPage1.BackColor = System.Drawing.Color.Transparent
        Me._tabStripTestThermal_TabPage1.Controls.Add(Me._frmVersione_2)
        Me._tabStripTestThermal_TabPage1.Controls.Add(Me._frmStatus_2)
        Me._tabStripTestThermal_TabPage1.Controls.Add(Me._frmPressioniInput_2)
        Me._tabStripTestThermal_TabPage1.Controls.Add(Me._frmStatistiche_2)
        Me._tabStripTestThermal_TabPage1.Location = New System.Drawing.Point(4, 34)
        Me._tabStripTestThermal_TabPage1.Name = "_tabStripTestThermal_TabPage1"
        Me._tabStripTestThermal_TabPage1.Size = New System.Drawing.Size(778, 436)
        Me._tabStripTestThermal_TabPage1.TabIndex = 1
        Me._tabStripTestThermal_TabPage1.Text = "PLASMA & 2"
        Me._tabStripTestThermal_TabPage1.UseVisualStyleBackColor = True
        '
        '_frmVersione_2
        '
        Me._frmVersione_2.BackColor = System.Drawing.SystemColors.Control
        Me._frmVersione_2.Controls.Add(Me._txtHw_2)
        Me._frmVersione_2.Controls.Add(Me._txtFwDPC_2)
        Me._frmVersione_2.Controls.Add(Me._txtFwDMC_2)
        Me._frmVersione_2.Controls.Add(Me._txtFwCCM_2)
        Me._frmVersione_2.Controls.Add(Me._labHardware_2)
        Me._frmVersione_2.Controls.Add(Me._labFirmwareDPC_2)
        Me._frmVersione_2.Controls.Add(Me._labFirmwareDMC_2)
        Me._frmVersione_2.Controls.Add(Me._labFirmwareCCM_2)
        Me._frmVersione_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._frmVersione_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.frmVersione.SetIndex(Me._frmVersione_2, CType(2, Short))
        Me._frmVersione_2.Location = New System.Drawing.Point(497, 300)
        Me._frmVersione_2.Name = "_frmVersione_2"
        Me._frmVersione_2.Padding = New System.Windows.Forms.Padding(0)
        Me._frmVersione_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._frmVersione_2.Size = New System.Drawing.Size(280, 122)
        Me._frmVersione_2.TabIndex = 154
        Me._frmVersione_2.TabStop = False
        Me._frmVersione_2.Text = "Plasma System Revision"
        '
        '_txtHw_2
        '
        Me._txtHw_2.AcceptsReturn = True
        Me._txtHw_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtHw_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtHw_2.Enabled = False
        Me._txtHw_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtHw_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHw.SetIndex(Me._txtHw_2, CType(2, Short))
        Me._txtHw_2.Location = New System.Drawing.Point(210, 84)
        Me._txtHw_2.MaxLength = 0
        Me._txtHw_2.Name = "_txtHw_2"
        Me._txtHw_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtHw_2.Size = New System.Drawing.Size(64, 22)
        Me._txtHw_2.TabIndex = 158
        Me._txtHw_2.Text = "0.0.0"
        Me._txtHw_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtFwDPC_2
        '
        Me._txtFwDPC_2.AcceptsReturn = True
        Me._txtFwDPC_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtFwDPC_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtFwDPC_2.Enabled = False
        Me._txtFwDPC_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtFwDPC_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFwDPC.SetIndex(Me._txtFwDPC_2, CType(2, Short))
        Me._txtFwDPC_2.Location = New System.Drawing.Point(210, 62)
        Me._txtFwDPC_2.MaxLength = 0
        Me._txtFwDPC_2.Name = "_txtFwDPC_2"
        Me._txtFwDPC_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtFwDPC_2.Size = New System.Drawing.Size(64, 22)
        Me._txtFwDPC_2.TabIndex = 157
        Me._txtFwDPC_2.Text = "0.0.0"
        Me._txtFwDPC_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtFwDMC_2
        '
        Me._txtFwDMC_2.AcceptsReturn = True
        Me._txtFwDMC_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtFwDMC_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtFwDMC_2.Enabled = False
        Me._txtFwDMC_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtFwDMC_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFwDMC.SetIndex(Me._txtFwDMC_2, CType(2, Short))
        Me._txtFwDMC_2.Location = New System.Drawing.Point(210, 40)
        Me._txtFwDMC_2.MaxLength = 0
        Me._txtFwDMC_2.Name = "_txtFwDMC_2"
        Me._txtFwDMC_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtFwDMC_2.Size = New System.Drawing.Size(64, 22)
        Me._txtFwDMC_2.TabIndex = 156
        Me._txtFwDMC_2.Text = "0.0.0"
        Me._txtFwDMC_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtFwCCM_2
        '
        Me._txtFwCCM_2.AcceptsReturn = True
        Me._txtFwCCM_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtFwCCM_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtFwCCM_2.Enabled = False
        Me._txtFwCCM_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtFwCCM_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFwCCM.SetIndex(Me._txtFwCCM_2, CType(2, Short))
        Me._txtFwCCM_2.Location = New System.Drawing.Point(210, 18)
        Me._txtFwCCM_2.MaxLength = 0
        Me._txtFwCCM_2.Name = "_txtFwCCM_2"
        Me._txtFwCCM_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtFwCCM_2.Size = New System.Drawing.Size(64, 22)
        Me._txtFwCCM_2.TabIndex = 155
        Me._txtFwCCM_2.Text = "0.0.0"
        Me._txtFwCCM_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_labHardware_2
        '
        Me._labHardware_2.BackColor = System.Drawing.SystemColors.Control
        Me._labHardware_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labHardware_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labHardware_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labHardware.SetIndex(Me._labHardware_2, CType(2, Short))
        Me._labHardware_2.Location = New System.Drawing.Point(3, 82)
        Me._labHardware_2.Name = "_labHardware_2"
        Me._labHardware_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labHardware_2.Size = New System.Drawing.Size(204, 24)
        Me._labHardware_2.TabIndex = 162
        Me._labHardware_2.Text = "Hardware Version:"
        Me._labHardware_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labFirmwareDPC_2
        '
        Me._labFirmwareDPC_2.BackColor = System.Drawing.SystemColors.Control
        Me._labFirmwareDPC_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labFirmwareDPC_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labFirmwareDPC_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labFirmwareDPC.SetIndex(Me._labFirmwareDPC_2, CType(2, Short))
        Me._labFirmwareDPC_2.Location = New System.Drawing.Point(3, 60)
        Me._labFirmwareDPC_2.Name = "_labFirmwareDPC_2"
        Me._labFirmwareDPC_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labFirmwareDPC_2.Size = New System.Drawing.Size(204, 24)
        Me._labFirmwareDPC_2.TabIndex = 161
        Me._labFirmwareDPC_2.Text = "DPC Firmware Version:"
        Me._labFirmwareDPC_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labFirmwareDMC_2
        '
        Me._labFirmwareDMC_2.BackColor = System.Drawing.SystemColors.Control
        Me._labFirmwareDMC_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labFirmwareDMC_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labFirmwareDMC_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labFirmwareDMC.SetIndex(Me._labFirmwareDMC_2, CType(2, Short))
        Me._labFirmwareDMC_2.Location = New System.Drawing.Point(3, 38)
        Me._labFirmwareDMC_2.Name = "_labFirmwareDMC_2"
        Me._labFirmwareDMC_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labFirmwareDMC_2.Size = New System.Drawing.Size(204, 24)
        Me._labFirmwareDMC_2.TabIndex = 160
        Me._labFirmwareDMC_2.Text = "DMC Firmware Version:"
        Me._labFirmwareDMC_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labFirmwareCCM_2
        '
        Me._labFirmwareCCM_2.BackColor = System.Drawing.SystemColors.Control
        Me._labFirmwareCCM_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labFirmwareCCM_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labFirmwareCCM_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labFirmwareCCM.SetIndex(Me._labFirmwareCCM_2, CType(2, Short))
        Me._labFirmwareCCM_2.Location = New System.Drawing.Point(3, 16)
        Me._labFirmwareCCM_2.Name = "_labFirmwareCCM_2"
        Me._labFirmwareCCM_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labFirmwareCCM_2.Size = New System.Drawing.Size(204, 24)
        Me._labFirmwareCCM_2.TabIndex = 159
        Me._labFirmwareCCM_2.Text = "CCM Firmware Version:"
        Me._labFirmwareCCM_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_frmStatus_2
        '
        Me._frmStatus_2.BackColor = System.Drawing.SystemColors.Control
        Me._frmStatus_2.Controls.Add(Me._txtProcessID_2)
        Me._frmStatus_2.Controls.Add(Me._txtSetPointTensione_2)
        Me._frmStatus_2.Controls.Add(Me._txtErroreSistema_2)
        Me._frmStatus_2.Controls.Add(Me._txtStatoSistema_2)
        Me._frmStatus_2.Controls.Add(Me._txtSetPointCorrente_2)
        Me._frmStatus_2.Controls.Add(Me._labPID_2)
        Me._frmStatus_2.Controls.Add(Me._Label5_2)
        Me._frmStatus_2.Controls.Add(Me._labTS_2)
        Me._frmStatus_2.Controls.Add(Me._Label9_2)
        Me._frmStatus_2.Controls.Add(Me._labER_2)
        Me._frmStatus_2.Controls.Add(Me._labST_2)
        Me._frmStatus_2.Controls.Add(Me._labCS_2)
        Me._frmStatus_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._frmStatus_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.frmStatus.SetIndex(Me._frmStatus_2, CType(2, Short))
        Me._frmStatus_2.Location = New System.Drawing.Point(8, 3)
        Me._frmStatus_2.Name = "_frmStatus_2"
        Me._frmStatus_2.Padding = New System.Windows.Forms.Padding(0)
        Me._frmStatus_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._frmStatus_2.Size = New System.Drawing.Size(770, 169)
        Me._frmStatus_2.TabIndex = 65
        Me._frmStatus_2.TabStop = False
        Me._frmStatus_2.Text = "Stato del Sistema"
        '
        '_txtProcessID_2
        '
        Me._txtProcessID_2.AcceptsReturn = True
        Me._txtProcessID_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtProcessID_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtProcessID_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtProcessID_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtProcessID.SetIndex(Me._txtProcessID_2, CType(2, Short))
        Me._txtProcessID_2.Location = New System.Drawing.Point(383, 17)
        Me._txtProcessID_2.MaxLength = 0
        Me._txtProcessID_2.Name = "_txtProcessID_2"
        Me._txtProcessID_2.ReadOnly = True
        Me._txtProcessID_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtProcessID_2.Size = New System.Drawing.Size(81, 27)
        Me._txtProcessID_2.TabIndex = 70
        Me._txtProcessID_2.TabStop = False
        Me._txtProcessID_2.Text = "0"
        Me._txtProcessID_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtSetPointTensione_2
        '
        Me._txtSetPointTensione_2.AcceptsReturn = True
        Me._txtSetPointTensione_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtSetPointTensione_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSetPointTensione_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSetPointTensione_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSetPointTensione.SetIndex(Me._txtSetPointTensione_2, CType(2, Short))
        Me._txtSetPointTensione_2.Location = New System.Drawing.Point(383, 49)
        Me._txtSetPointTensione_2.MaxLength = 0
        Me._txtSetPointTensione_2.Name = "_txtSetPointTensione_2"
        Me._txtSetPointTensione_2.ReadOnly = True
        Me._txtSetPointTensione_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSetPointTensione_2.Size = New System.Drawing.Size(81, 27)
        Me._txtSetPointTensione_2.TabIndex = 69
        Me._txtSetPointTensione_2.TabStop = False
        Me._txtSetPointTensione_2.Text = "0"
        Me._txtSetPointTensione_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtErroreSistema_2
        '
        Me._txtErroreSistema_2.AcceptsReturn = True
        Me._txtErroreSistema_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtErroreSistema_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtErroreSistema_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtErroreSistema_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtErroreSistema.SetIndex(Me._txtErroreSistema_2, CType(2, Short))
        Me._txtErroreSistema_2.Location = New System.Drawing.Point(382, 142)
        Me._txtErroreSistema_2.MaxLength = 0
        Me._txtErroreSistema_2.Name = "_txtErroreSistema_2"
        Me._txtErroreSistema_2.ReadOnly = True
        Me._txtErroreSistema_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtErroreSistema_2.Size = New System.Drawing.Size(369, 27)
        Me._txtErroreSistema_2.TabIndex = 68
        Me._txtErroreSistema_2.TabStop = False
        '
        '_txtStatoSistema_2
        '
        Me._txtStatoSistema_2.AcceptsReturn = True
        Me._txtStatoSistema_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtStatoSistema_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtStatoSistema_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtStatoSistema_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatoSistema.SetIndex(Me._txtStatoSistema_2, CType(2, Short))
        Me._txtStatoSistema_2.Location = New System.Drawing.Point(382, 111)
        Me._txtStatoSistema_2.MaxLength = 0
        Me._txtStatoSistema_2.Name = "_txtStatoSistema_2"
        Me._txtStatoSistema_2.ReadOnly = True
        Me._txtStatoSistema_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtStatoSistema_2.Size = New System.Drawing.Size(369, 27)
        Me._txtStatoSistema_2.TabIndex = 67
        Me._txtStatoSistema_2.TabStop = False
        '
        '_txtSetPointCorrente_2
        '
        Me._txtSetPointCorrente_2.AcceptsReturn = True
        Me._txtSetPointCorrente_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtSetPointCorrente_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSetPointCorrente_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSetPointCorrente_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSetPointCorrente.SetIndex(Me._txtSetPointCorrente_2, CType(2, Short))
        Me._txtSetPointCorrente_2.Location = New System.Drawing.Point(382, 80)
        Me._txtSetPointCorrente_2.MaxLength = 0
        Me._txtSetPointCorrente_2.Name = "_txtSetPointCorrente_2"
        Me._txtSetPointCorrente_2.ReadOnly = True
        Me._txtSetPointCorrente_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSetPointCorrente_2.Size = New System.Drawing.Size(81, 27)
        Me._txtSetPointCorrente_2.TabIndex = 66
        Me._txtSetPointCorrente_2.TabStop = False
        Me._txtSetPointCorrente_2.Text = "0"
        Me._txtSetPointCorrente_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_labPID_2
        '
        Me._labPID_2.BackColor = System.Drawing.SystemColors.Control
        Me._labPID_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPID_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPID_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPID.SetIndex(Me._labPID_2, CType(2, Short))
        Me._labPID_2.Location = New System.Drawing.Point(16, 20)
        Me._labPID_2.Name = "_labPID_2"
        Me._labPID_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPID_2.Size = New System.Drawing.Size(360, 24)
        Me._labPID_2.TabIndex = 77
        Me._labPID_2.Text = "Processo"
        Me._labPID_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label5_2
        '
        Me._Label5_2.AutoSize = True
        Me._Label5_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label5_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_2, CType(2, Short))
        Me._Label5_2.Location = New System.Drawing.Point(467, 62)
        Me._Label5_2.Name = "_Label5_2"
        Me._Label5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_2.Size = New System.Drawing.Size(39, 14)
        Me._Label5_2.TabIndex = 76
        Me._Label5_2.Text = "volts"
        Me._Label5_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_labTS_2
        '
        Me._labTS_2.BackColor = System.Drawing.SystemColors.Control
        Me._labTS_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labTS_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labTS_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labTS.SetIndex(Me._labTS_2, CType(2, Short))
        Me._labTS_2.Location = New System.Drawing.Point(16, 52)
        Me._labTS_2.Name = "_labTS_2"
        Me._labTS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labTS_2.Size = New System.Drawing.Size(360, 24)
        Me._labTS_2.TabIndex = 75
        Me._labTS_2.Text = "Setpoint di Tensione"
        Me._labTS_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label9_2
        '
        Me._Label9_2.AutoSize = True
        Me._Label9_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label9_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.SetIndex(Me._Label9_2, CType(2, Short))
        Me._Label9_2.Location = New System.Drawing.Point(467, 93)
        Me._Label9_2.Name = "_Label9_2"
        Me._Label9_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_2.Size = New System.Drawing.Size(42, 14)
        Me._Label9_2.TabIndex = 74
        Me._Label9_2.Text = "amps"
        Me._Label9_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_labER_2
        '
        Me._labER_2.BackColor = System.Drawing.SystemColors.Control
        Me._labER_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labER_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labER_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labER.SetIndex(Me._labER_2, CType(2, Short))
        Me._labER_2.Location = New System.Drawing.Point(15, 145)
        Me._labER_2.Name = "_labER_2"
        Me._labER_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labER_2.Size = New System.Drawing.Size(360, 24)
        Me._labER_2.TabIndex = 73
        Me._labER_2.Text = "Errore del Sistema"
        Me._labER_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labST_2
        '
        Me._labST_2.BackColor = System.Drawing.SystemColors.Control
        Me._labST_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labST_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labST_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labST.SetIndex(Me._labST_2, CType(2, Short))
        Me._labST_2.Location = New System.Drawing.Point(15, 114)
        Me._labST_2.Name = "_labST_2"
        Me._labST_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labST_2.Size = New System.Drawing.Size(360, 24)
        Me._labST_2.TabIndex = 72
        Me._labST_2.Text = "Stato del Sistema"
        Me._labST_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labCS_2
        '
        Me._labCS_2.BackColor = System.Drawing.SystemColors.Control
        Me._labCS_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCS_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCS_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCS.SetIndex(Me._labCS_2, CType(2, Short))
        Me._labCS_2.Location = New System.Drawing.Point(15, 83)
        Me._labCS_2.Name = "_labCS_2"
        Me._labCS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCS_2.Size = New System.Drawing.Size(360, 24)
        Me._labCS_2.TabIndex = 71
        Me._labCS_2.Text = "Setpoint di Corrente"
        Me._labCS_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_frmPressioniInput_2
        '
        Me._frmPressioniInput_2.BackColor = System.Drawing.SystemColors.Control
        Me._frmPressioniInput_2.Controls.Add(Me._txtShieldGAS_2)
        Me._frmPressioniInput_2.Controls.Add(Me._txtCutGAS_2)
        Me._frmPressioniInput_2.Controls.Add(Me._txtPilotGAS_2)
        Me._frmPressioniInput_2.Controls.Add(Me._txtPressPreflusso_2)
        Me._frmPressioniInput_2.Controls.Add(Me._txtPressTaglio_2)
        Me._frmPressioniInput_2.Controls.Add(Me._txtPressProtezione_2)
        Me._frmPressioniInput_2.Controls.Add(Me._labPP_2)
        Me._frmPressioniInput_2.Controls.Add(Me._Label2_2)
        Me._frmPressioniInput_2.Controls.Add(Me._labPC_2)
        Me._frmPressioniInput_2.Controls.Add(Me._Label1_2)
        Me._frmPressioniInput_2.Controls.Add(Me._labSP_2)
        Me._frmPressioniInput_2.Controls.Add(Me._Label4_2)
        Me._frmPressioniInput_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._frmPressioniInput_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.frmPressioniInput.SetIndex(Me._frmPressioniInput_2, CType(2, Short))
        Me._frmPressioniInput_2.Location = New System.Drawing.Point(8, 178)
        Me._frmPressioniInput_2.Name = "_frmPressioniInput_2"
        Me._frmPressioniInput_2.Padding = New System.Windows.Forms.Padding(0)
        Me._frmPressioniInput_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._frmPressioniInput_2.Size = New System.Drawing.Size(769, 116)
        Me._frmPressioniInput_2.TabIndex = 52
        Me._frmPressioniInput_2.TabStop = False
        Me._frmPressioniInput_2.Text = "Pressioni in Ingresso"
        '
        '_txtShieldGAS_2
        '
        Me._txtShieldGAS_2.AcceptsReturn = True
        Me._txtShieldGAS_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtShieldGAS_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtShieldGAS_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtShieldGAS_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShieldGAS.SetIndex(Me._txtShieldGAS_2, CType(2, Short))
        Me._txtShieldGAS_2.Location = New System.Drawing.Point(383, 85)
        Me._txtShieldGAS_2.MaxLength = 0
        Me._txtShieldGAS_2.Name = "_txtShieldGAS_2"
        Me._txtShieldGAS_2.ReadOnly = True
        Me._txtShieldGAS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtShieldGAS_2.Size = New System.Drawing.Size(107, 27)
        Me._txtShieldGAS_2.TabIndex = 58
        Me._txtShieldGAS_2.TabStop = False
        Me._txtShieldGAS_2.Text = "H2O"
        Me._txtShieldGAS_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_txtCutGAS_2
        '
        Me._txtCutGAS_2.AcceptsReturn = True
        Me._txtCutGAS_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtCutGAS_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCutGAS_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCutGAS_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCutGAS.SetIndex(Me._txtCutGAS_2, CType(2, Short))
        Me._txtCutGAS_2.Location = New System.Drawing.Point(383, 54)
        Me._txtCutGAS_2.MaxLength = 0
        Me._txtCutGAS_2.Name = "_txtCutGAS_2"
        Me._txtCutGAS_2.ReadOnly = True
        Me._txtCutGAS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCutGAS_2.Size = New System.Drawing.Size(107, 27)
        Me._txtCutGAS_2.TabIndex = 57
        Me._txtCutGAS_2.TabStop = False
        Me._txtCutGAS_2.Text = "N2"
        Me._txtCutGAS_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_txtPilotGAS_2
        '
        Me._txtPilotGAS_2.AcceptsReturn = True
        Me._txtPilotGAS_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtPilotGAS_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPilotGAS_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPilotGAS_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPilotGAS.SetIndex(Me._txtPilotGAS_2, CType(2, Short))
        Me._txtPilotGAS_2.Location = New System.Drawing.Point(383, 22)
        Me._txtPilotGAS_2.MaxLength = 0
        Me._txtPilotGAS_2.Name = "_txtPilotGAS_2"
        Me._txtPilotGAS_2.ReadOnly = True
        Me._txtPilotGAS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPilotGAS_2.Size = New System.Drawing.Size(107, 27)
        Me._txtPilotGAS_2.TabIndex = 56
        Me._txtPilotGAS_2.TabStop = False
        Me._txtPilotGAS_2.Text = "N2"
        Me._txtPilotGAS_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_txtPressPreflusso_2
        '
        Me._txtPressPreflusso_2.AcceptsReturn = True
        Me._txtPressPreflusso_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtPressPreflusso_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPressPreflusso_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPressPreflusso_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPressPreflusso.SetIndex(Me._txtPressPreflusso_2, CType(2, Short))
        Me._txtPressPreflusso_2.Location = New System.Drawing.Point(497, 22)
        Me._txtPressPreflusso_2.MaxLength = 0
        Me._txtPressPreflusso_2.Name = "_txtPressPreflusso_2"
        Me._txtPressPreflusso_2.ReadOnly = True
        Me._txtPressPreflusso_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPressPreflusso_2.Size = New System.Drawing.Size(81, 27)
        Me._txtPressPreflusso_2.TabIndex = 55
        Me._txtPressPreflusso_2.TabStop = False
        Me._txtPressPreflusso_2.Text = "0"
        Me._txtPressPreflusso_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtPressTaglio_2
        '
        Me._txtPressTaglio_2.AcceptsReturn = True
        Me._txtPressTaglio_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtPressTaglio_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPressTaglio_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPressTaglio_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPressTaglio.SetIndex(Me._txtPressTaglio_2, CType(2, Short))
        Me._txtPressTaglio_2.Location = New System.Drawing.Point(497, 54)
        Me._txtPressTaglio_2.MaxLength = 0
        Me._txtPressTaglio_2.Name = "_txtPressTaglio_2"
        Me._txtPressTaglio_2.ReadOnly = True
        Me._txtPressTaglio_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPressTaglio_2.Size = New System.Drawing.Size(81, 27)
        Me._txtPressTaglio_2.TabIndex = 54
        Me._txtPressTaglio_2.TabStop = False
        Me._txtPressTaglio_2.Text = "0"
        Me._txtPressTaglio_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtPressProtezione_2
        '
        Me._txtPressProtezione_2.AcceptsReturn = True
        Me._txtPressProtezione_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtPressProtezione_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPressProtezione_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPressProtezione_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPressProtezione.SetIndex(Me._txtPressProtezione_2, CType(2, Short))
        Me._txtPressProtezione_2.Location = New System.Drawing.Point(497, 85)
        Me._txtPressProtezione_2.MaxLength = 0
        Me._txtPressProtezione_2.Name = "_txtPressProtezione_2"
        Me._txtPressProtezione_2.ReadOnly = True
        Me._txtPressProtezione_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPressProtezione_2.Size = New System.Drawing.Size(81, 27)
        Me._txtPressProtezione_2.TabIndex = 53
        Me._txtPressProtezione_2.TabStop = False
        Me._txtPressProtezione_2.Text = "0"
        Me._txtPressProtezione_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_labPP_2
        '
        Me._labPP_2.BackColor = System.Drawing.SystemColors.Control
        Me._labPP_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPP_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPP_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPP.SetIndex(Me._labPP_2, CType(2, Short))
        Me._labPP_2.Location = New System.Drawing.Point(15, 25)
        Me._labPP_2.Name = "_labPP_2"
        Me._labPP_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPP_2.Size = New System.Drawing.Size(360, 24)
        Me._labPP_2.TabIndex = 64
        Me._labPP_2.Text = "GAS di Preflusso"
        Me._labPP_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label2_2
        '
        Me._Label2_2.AutoSize = True
        Me._Label2_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_2, CType(2, Short))
        Me._Label2_2.Location = New System.Drawing.Point(582, 35)
        Me._Label2_2.Name = "_Label2_2"
        Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_2.Size = New System.Drawing.Size(29, 14)
        Me._Label2_2.TabIndex = 63
        Me._Label2_2.Text = "bar"
        Me._Label2_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_labPC_2
        '
        Me._labPC_2.BackColor = System.Drawing.SystemColors.Control
        Me._labPC_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPC_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPC_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPC.SetIndex(Me._labPC_2, CType(2, Short))
        Me._labPC_2.Location = New System.Drawing.Point(15, 57)
        Me._labPC_2.Name = "_labPC_2"
        Me._labPC_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPC_2.Size = New System.Drawing.Size(360, 24)
        Me._labPC_2.TabIndex = 62
        Me._labPC_2.Text = "GAS di Taglio"
        Me._labPC_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label1_2
        '
        Me._Label1_2.AutoSize = True
        Me._Label1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(582, 67)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(29, 14)
        Me._Label1_2.TabIndex = 61
        Me._Label1_2.Text = "bar"
        Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_labSP_2
        '
        Me._labSP_2.BackColor = System.Drawing.SystemColors.Control
        Me._labSP_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labSP_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labSP_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labSP.SetIndex(Me._labSP_2, CType(2, Short))
        Me._labSP_2.Location = New System.Drawing.Point(15, 88)
        Me._labSP_2.Name = "_labSP_2"
        Me._labSP_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labSP_2.Size = New System.Drawing.Size(360, 24)
        Me._labSP_2.TabIndex = 60
        Me._labSP_2.Text = "GAS di Protezione"
        Me._labSP_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label4_2
        '
        Me._Label4_2.AutoSize = True
        Me._Label4_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_2, CType(2, Short))
        Me._Label4_2.Location = New System.Drawing.Point(582, 98)
        Me._Label4_2.Name = "_Label4_2"
        Me._Label4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_2.Size = New System.Drawing.Size(29, 14)
        Me._Label4_2.TabIndex = 59
        Me._Label4_2.Text = "bar"
        Me._Label4_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_frmStatistiche_2
        '
        Me._frmStatistiche_2.BackColor = System.Drawing.SystemColors.Control
        Me._frmStatistiche_2.Controls.Add(Me._txtNumErroriInnesco_2)
        Me._frmStatistiche_2.Controls.Add(Me._txtOreLavoro_2)
        Me._frmStatistiche_2.Controls.Add(Me._txtNumInneschi_2)
        Me._frmStatistiche_2.Controls.Add(Me._labErroriInnesco_2)
        Me._frmStatistiche_2.Controls.Add(Me._labOreLavoro_2)
        Me._frmStatistiche_2.Controls.Add(Me._labInneschi_2)
        Me._frmStatistiche_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._frmStatistiche_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.frmStatistiche.SetIndex(Me._frmStatistiche_2, CType(2, Short))
        Me._frmStatistiche_2.Location = New System.Drawing.Point(8, 300)
        Me._frmStatistiche_2.Name = "_frmStatistiche_2"
        Me._frmStatistiche_2.Padding = New System.Windows.Forms.Padding(0)
        Me._frmStatistiche_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._frmStatistiche_2.Size = New System.Drawing.Size(481, 122)
        Me._frmStatistiche_2.TabIndex = 45
        Me._frmStatistiche_2.TabStop = False
        Me._frmStatistiche_2.Text = "Statistiche"
        '
        '_txtNumErroriInnesco_2
        '
        Me._txtNumErroriInnesco_2.AcceptsReturn = True
        Me._txtNumErroriInnesco_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtNumErroriInnesco_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtNumErroriInnesco_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtNumErroriInnesco_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNumErroriInnesco.SetIndex(Me._txtNumErroriInnesco_2, CType(2, Short))
        Me._txtNumErroriInnesco_2.Location = New System.Drawing.Point(383, 82)
        Me._txtNumErroriInnesco_2.MaxLength = 0
        Me._txtNumErroriInnesco_2.Name = "_txtNumErroriInnesco_2"
        Me._txtNumErroriInnesco_2.ReadOnly = True
        Me._txtNumErroriInnesco_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtNumErroriInnesco_2.Size = New System.Drawing.Size(81, 27)
        Me._txtNumErroriInnesco_2.TabIndex = 48
        Me._txtNumErroriInnesco_2.TabStop = False
        Me._txtNumErroriInnesco_2.Text = "0"
        Me._txtNumErroriInnesco_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtOreLavoro_2
        '
        Me._txtOreLavoro_2.AcceptsReturn = True
        Me._txtOreLavoro_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtOreLavoro_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtOreLavoro_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtOreLavoro_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOreLavoro.SetIndex(Me._txtOreLavoro_2, CType(2, Short))
        Me._txtOreLavoro_2.Location = New System.Drawing.Point(383, 51)
        Me._txtOreLavoro_2.MaxLength = 0
        Me._txtOreLavoro_2.Name = "_txtOreLavoro_2"
        Me._txtOreLavoro_2.ReadOnly = True
        Me._txtOreLavoro_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtOreLavoro_2.Size = New System.Drawing.Size(81, 27)
        Me._txtOreLavoro_2.TabIndex = 47
        Me._txtOreLavoro_2.TabStop = False
        Me._txtOreLavoro_2.Text = "0"
        Me._txtOreLavoro_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtNumInneschi_2
        '
        Me._txtNumInneschi_2.AcceptsReturn = True
        Me._txtNumInneschi_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtNumInneschi_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtNumInneschi_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtNumInneschi_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNumInneschi.SetIndex(Me._txtNumInneschi_2, CType(2, Short))
        Me._txtNumInneschi_2.Location = New System.Drawing.Point(383, 20)
        Me._txtNumInneschi_2.MaxLength = 0
        Me._txtNumInneschi_2.Name = "_txtNumInneschi_2"
        Me._txtNumInneschi_2.ReadOnly = True
        Me._txtNumInneschi_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtNumInneschi_2.Size = New System.Drawing.Size(81, 27)
        Me._txtNumInneschi_2.TabIndex = 46
        Me._txtNumInneschi_2.TabStop = False
        Me._txtNumInneschi_2.Text = "0"
        Me._txtNumInneschi_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_labErroriInnesco_2
        '
        Me._labErroriInnesco_2.BackColor = System.Drawing.SystemColors.Control
        Me._labErroriInnesco_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labErroriInnesco_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labErroriInnesco_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labErroriInnesco.SetIndex(Me._labErroriInnesco_2, CType(2, Short))
        Me._labErroriInnesco_2.Location = New System.Drawing.Point(15, 85)
        Me._labErroriInnesco_2.Name = "_labErroriInnesco_2"
        Me._labErroriInnesco_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labErroriInnesco_2.Size = New System.Drawing.Size(360, 24)
        Me._labErroriInnesco_2.TabIndex = 51
        Me._labErroriInnesco_2.Text = "Errori Arco"
        Me._labErroriInnesco_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labOreLavoro_2
        '
        Me._labOreLavoro_2.BackColor = System.Drawing.SystemColors.Control
        Me._labOreLavoro_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labOreLavoro_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labOreLavoro_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labOreLavoro.SetIndex(Me._labOreLavoro_2, CType(2, Short))
        Me._labOreLavoro_2.Location = New System.Drawing.Point(15, 54)
        Me._labOreLavoro_2.Name = "_labOreLavoro_2"
        Me._labOreLavoro_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labOreLavoro_2.Size = New System.Drawing.Size(360, 24)
        Me._labOreLavoro_2.TabIndex = 50
        Me._labOreLavoro_2.Text = "Ore di Taglio"
        Me._labOreLavoro_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labInneschi_2
        '
        Me._labInneschi_2.BackColor = System.Drawing.SystemColors.Control
        Me._labInneschi_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labInneschi_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labInneschi_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labInneschi.SetIndex(Me._labInneschi_2, CType(2, Short))
        Me._labInneschi_2.Location = New System.Drawing.Point(15, 23)
        Me._labInneschi_2.Name = "_labInneschi_2"
        Me._labInneschi_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labInneschi_2.Size = New System.Drawing.Size(360, 24)
        Me._labInneschi_2.TabIndex = 49
        Me._labInneschi_2.Text = "Inneschi"
        Me._labInneschi_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_tabStripTestThermal_TabPage2
        '
        Me._tabStripTestThermal_TabPage2.BackColor = System.Drawing.Color.Transparent
        Me._tabStripTestThermal_TabPage2.Controls.Add(Me._frmVersione_3)
        Me._tabStripTestThermal_TabPage2.Controls.Add(Me._frmStatus_3)
        Me._tabStripTestThermal_TabPage2.Controls.Add(Me._frmPressioniInput_3)
        Me._tabStripTestThermal_TabPage2.Controls.Add(Me._frmStatistiche_3)
        Me._tabStripTestThermal_TabPage2.Location = New System.Drawing.Point(4, 34)
        Me._tabStripTestThermal_TabPage2.Name = "_tabStripTestThermal_TabPage2"
        Me._tabStripTestThermal_TabPage2.Size = New System.Drawing.Size(778, 436)
        Me._tabStripTestThermal_TabPage2.TabIndex = 2
        Me._tabStripTestThermal_TabPage2.Text = "PLASMA & 3"
        Me._tabStripTestThermal_TabPage2.UseVisualStyleBackColor = True
        '
        '_frmVersione_3
        '
        Me._frmVersione_3.BackColor = System.Drawing.SystemColors.Control
        Me._frmVersione_3.Controls.Add(Me._txtFwCCM_3)
        Me._frmVersione_3.Controls.Add(Me._txtFwDMC_3)
        Me._frmVersione_3.Controls.Add(Me._txtFwDPC_3)
        Me._frmVersione_3.Controls.Add(Me._txtHw_3)
        Me._frmVersione_3.Controls.Add(Me._labFirmwareCCM_3)
        Me._frmVersione_3.Controls.Add(Me._labFirmwareDMC_3)
        Me._frmVersione_3.Controls.Add(Me._labFirmwareDPC_3)
        Me._frmVersione_3.Controls.Add(Me._labHardware_3)
        Me._frmVersione_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._frmVersione_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.frmVersione.SetIndex(Me._frmVersione_3, CType(3, Short))
        Me._frmVersione_3.Location = New System.Drawing.Point(497, 300)
        Me._frmVersione_3.Name = "_frmVersione_3"
        Me._frmVersione_3.Padding = New System.Windows.Forms.Padding(0)
        Me._frmVersione_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._frmVersione_3.Size = New System.Drawing.Size(280, 122)
        Me._frmVersione_3.TabIndex = 163
        Me._frmVersione_3.TabStop = False
        Me._frmVersione_3.Text = "Plasma System Revision"
        '
        '_txtFwCCM_3
        '
        Me._txtFwCCM_3.AcceptsReturn = True
        Me._txtFwCCM_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtFwCCM_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtFwCCM_3.Enabled = False
        Me._txtFwCCM_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtFwCCM_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFwCCM.SetIndex(Me._txtFwCCM_3, CType(3, Short))
        Me._txtFwCCM_3.Location = New System.Drawing.Point(210, 18)
        Me._txtFwCCM_3.MaxLength = 0
        Me._txtFwCCM_3.Name = "_txtFwCCM_3"
        Me._txtFwCCM_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtFwCCM_3.Size = New System.Drawing.Size(64, 22)
        Me._txtFwCCM_3.TabIndex = 167
        Me._txtFwCCM_3.Text = "0.0.0"
        Me._txtFwCCM_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtFwDMC_3
        '
        Me._txtFwDMC_3.AcceptsReturn = True
        Me._txtFwDMC_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtFwDMC_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtFwDMC_3.Enabled = False
        Me._txtFwDMC_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtFwDMC_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFwDMC.SetIndex(Me._txtFwDMC_3, CType(3, Short))
        Me._txtFwDMC_3.Location = New System.Drawing.Point(210, 40)
        Me._txtFwDMC_3.MaxLength = 0
        Me._txtFwDMC_3.Name = "_txtFwDMC_3"
        Me._txtFwDMC_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtFwDMC_3.Size = New System.Drawing.Size(64, 22)
        Me._txtFwDMC_3.TabIndex = 166
        Me._txtFwDMC_3.Text = "0.0.0"
        Me._txtFwDMC_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtFwDPC_3
        '
        Me._txtFwDPC_3.AcceptsReturn = True
        Me._txtFwDPC_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtFwDPC_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtFwDPC_3.Enabled = False
        Me._txtFwDPC_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtFwDPC_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFwDPC.SetIndex(Me._txtFwDPC_3, CType(3, Short))
        Me._txtFwDPC_3.Location = New System.Drawing.Point(210, 62)
        Me._txtFwDPC_3.MaxLength = 0
        Me._txtFwDPC_3.Name = "_txtFwDPC_3"
        Me._txtFwDPC_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtFwDPC_3.Size = New System.Drawing.Size(64, 22)
        Me._txtFwDPC_3.TabIndex = 165
        Me._txtFwDPC_3.Text = "0.0.0"
        Me._txtFwDPC_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtHw_3
        '
        Me._txtHw_3.AcceptsReturn = True
        Me._txtHw_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtHw_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtHw_3.Enabled = False
        Me._txtHw_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtHw_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHw.SetIndex(Me._txtHw_3, CType(3, Short))
    End Sub
End Class
