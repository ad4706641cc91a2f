Partial Class frmCylevanDiag
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        Me.txtModelloConsole.SetIndex(Me._txtModelloConsole_4, CType(4, Short))
        Me._txtModelloConsole_4.Location = New System.Drawing.Point(210, 82)
        Me._txtModelloConsole_4.MaxLength = 0
        Me._txtModelloConsole_4.Name = "_txtModelloConsole_4"
        Me._txtModelloConsole_4.ReadOnly = True
        Me._txtModelloConsole_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtModelloConsole_4.Size = New System.Drawing.Size(64, 22)
        Me._txtModelloConsole_4.TabIndex = 176
        Me._txtModelloConsole_4.TabStop = False
        Me._txtModelloConsole_4.Text = "Art.yyy"
        Me._txtModelloConsole_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMatricola_4
        '
        Me._txtMatricola_4.AcceptsReturn = True
        Me._txtMatricola_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtMatricola_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMatricola_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMatricola_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMatricola.SetIndex(Me._txtMatricola_4, CType(4, Short))
        Me._txtMatricola_4.Location = New System.Drawing.Point(210, 104)
        Me._txtMatricola_4.MaxLength = 0
        Me._txtMatricola_4.Name = "_txtMatricola_4"
        Me._txtMatricola_4.ReadOnly = True
        Me._txtMatricola_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMatricola_4.Size = New System.Drawing.Size(64, 22)
        Me._txtMatricola_4.TabIndex = 176
        Me._txtMatricola_4.TabStop = False
        Me._txtMatricola_4.Text = "0"
        Me._txtMatricola_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtPressioneAriaInput_4
        '
        Me._txtPressioneAriaInput_4.AcceptsReturn = True
        Me._txtPressioneAriaInput_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtPressioneAriaInput_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPressioneAriaInput_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPressioneAriaInput_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPressioneAriaInput.SetIndex(Me._txtPressioneAriaInput_4, CType(4, Short))
        Me._txtPressioneAriaInput_4.Location = New System.Drawing.Point(584, 82)
        Me._txtPressioneAriaInput_4.MaxLength = 0
        Me._txtPressioneAriaInput_4.Name = "_txtPressioneAriaInput_4"
        Me._txtPressioneAriaInput_4.ReadOnly = True
        Me._txtPressioneAriaInput_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPressioneAriaInput_4.Size = New System.Drawing.Size(64, 22)
        Me._txtPressioneAriaInput_4.TabIndex = 176
        Me._txtPressioneAriaInput_4.TabStop = False
        Me._txtPressioneAriaInput_4.Text = "0"
        Me._txtPressioneAriaInput_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_labModelloGeneratore_4
        '
        Me._labModelloGeneratore_4.BackColor = System.Drawing.SystemColors.Control
        Me._labModelloGeneratore_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labModelloGeneratore_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labModelloGeneratore_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labModelloGeneratore.SetIndex(Me._labModelloGeneratore_4, CType(4, Short))
        Me._labModelloGeneratore_4.Location = New System.Drawing.Point(3, 13)
        Me._labModelloGeneratore_4.Name = "_labModelloGeneratore_4"
        Me._labModelloGeneratore_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labModelloGeneratore_4.Size = New System.Drawing.Size(204, 24)
        Me._labModelloGeneratore_4.TabIndex = 177
        Me._labModelloGeneratore_4.Text = "Modello Generatore"
        Me._labModelloGeneratore_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labVersioneFirmware_4
        '
        Me._labVersioneFirmware_4.BackColor = System.Drawing.SystemColors.Control
        Me._labVersioneFirmware_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labVersioneFirmware_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labVersioneFirmware_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labVersioneFirmware.SetIndex(Me._labVersioneFirmware_4, CType(4, Short))
        Me._labVersioneFirmware_4.Location = New System.Drawing.Point(3, 35)
        Me._labVersioneFirmware_4.Name = "_labVersioneFirmware_4"
        Me._labVersioneFirmware_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labVersioneFirmware_4.Size = New System.Drawing.Size(204, 24)
        Me._labVersioneFirmware_4.TabIndex = 178
        Me._labVersioneFirmware_4.Text = "Versione Firmware"
        Me._labVersioneFirmware_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labModelloTorcia_4
        '
        Me._labModelloTorcia_4.BackColor = System.Drawing.SystemColors.Control
        Me._labModelloTorcia_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labModelloTorcia_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labModelloTorcia_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labModelloTorcia.SetIndex(Me._labModelloTorcia_4, CType(4, Short))
        Me._labModelloTorcia_4.Location = New System.Drawing.Point(3, 57)
        Me._labModelloTorcia_4.Name = "_labModelloTorcia_4"
        Me._labModelloTorcia_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labModelloTorcia_4.Size = New System.Drawing.Size(204, 24)
        Me._labModelloTorcia_4.TabIndex = 179
        Me._labModelloTorcia_4.Text = "Modello Torcia"
        Me._labModelloTorcia_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labModelloConsole_4
        '
        Me._labModelloConsole_4.BackColor = System.Drawing.SystemColors.Control
        Me._labModelloConsole_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labModelloConsole_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labModelloConsole_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labModelloConsole.SetIndex(Me._labModelloConsole_4, CType(4, Short))
        Me._labModelloConsole_4.Location = New System.Drawing.Point(3, 80)
        Me._labModelloConsole_4.Name = "_labModelloConsole_4"
        Me._labModelloConsole_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labModelloConsole_4.Size = New System.Drawing.Size(204, 24)
        Me._labModelloConsole_4.TabIndex = 180
        Me._labModelloConsole_4.Text = "Modello Console"
        Me._labModelloConsole_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labMatricola_4
        '
        Me._labMatricola_4.BackColor = System.Drawing.SystemColors.Control
        Me._labMatricola_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labMatricola_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labMatricola_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labMatricola.SetIndex(Me._labMatricola_4, CType(4, Short))
        Me._labMatricola_4.Location = New System.Drawing.Point(3, 102)
        Me._labMatricola_4.Name = "_labMatricola_4"
        Me._labMatricola_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labMatricola_4.Size = New System.Drawing.Size(204, 24)
        Me._labMatricola_4.TabIndex = 180
        Me._labMatricola_4.Text = "Numero di matricola"
        Me._labMatricola_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labPressioneAriaInput_4
        '
        Me._labPressioneAriaInput_4.BackColor = System.Drawing.SystemColors.Control
        Me._labPressioneAriaInput_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPressioneAriaInput_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPressioneAriaInput_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPressioneAriaInput.SetIndex(Me._labPressioneAriaInput_4, CType(4, Short))
        Me._labPressioneAriaInput_4.Location = New System.Drawing.Point(374, 82)
        Me._labPressioneAriaInput_4.Name = "_labPressioneAriaInput_4"
        Me._labPressioneAriaInput_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPressioneAriaInput_4.Size = New System.Drawing.Size(204, 24)
        Me._labPressioneAriaInput_4.TabIndex = 180
        Me._labPressioneAriaInput_4.Text = "Pressione aria in ingresso"
        Me._labPressioneAriaInput_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'butChiudi
        '
        Me.butChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.butChiudi.Cursor = System.Windows.Forms.Cursors.Default
        Me.butChiudi.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butChiudi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butChiudi.Location = New System.Drawing.Point(637, 528)
        Me.butChiudi.Name = "butChiudi"
        Me.butChiudi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butChiudi.Size = New System.Drawing.Size(158, 41)
        Me.butChiudi.TabIndex = 3
        Me.butChiudi.Text = "Chiudi"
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
        Me.statusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.statusBar_Panel1, Me.statusBar_Panel2, Me.statusBar_Panel3})
        Me.statusBar.Location = New System.Drawing.Point(0, 575)
        Me.statusBar.Name = "statusBar"
        Me.statusBar.Size = New System.Drawing.Size(800, 25)
        Me.statusBar.TabIndex = 8
        '
        'statusBar_Panel1
        '
        Me.statusBar_Panel1.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.statusBar_Panel1.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.statusBar_Panel1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statusBar_Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.statusBar_Panel1.Name = "statusBar_Panel1"
        Me.statusBar_Panel1.Size = New System.Drawing.Size(585, 25)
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
        Me.statusBar_Panel2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statusBar_Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.statusBar_Panel2.Name = "statusBar_Panel2"
        Me.statusBar_Panel2.Size = New System.Drawing.Size(100, 25)
        Me.statusBar_Panel2.Text = "22:45"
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
        Me.statusBar_Panel3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statusBar_Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.statusBar_Panel3.Name = "statusBar_Panel3"
        Me.statusBar_Panel3.Size = New System.Drawing.Size(100, 25)
        Me.statusBar_Panel3.Text = "17-Feb-15"
        Me.statusBar_Panel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.statusBar_Panel3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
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
        Me.labTitolo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labTitolo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labTitolo.Location = New System.Drawing.Point(321, 13)
        Me.labTitolo.Name = "labTitolo"
        Me.labTitolo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labTitolo.Size = New System.Drawing.Size(471, 28)
        Me.labTitolo.TabIndex = 9
        Me.labTitolo.Text = "Hxxxxx - yyyy - mmm - ggg - aaa"
        Me.labTitolo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'butTEST
        '
        Me.butTEST.BackColor = System.Drawing.SystemColors.Control
        Me.butTEST.Cursor = System.Windows.Forms.Cursors.Default
        Me.butTEST.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butTEST.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butTEST.Location = New System.Drawing.Point(479, 528)
        Me.butTEST.Name = "butTEST"
        Me.butTEST.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butTEST.Size = New System.Drawing.Size(158, 41)
        Me.butTEST.TabIndex = 145
        Me.butTEST.UseVisualStyleBackColor = False
        '
        'labProcessoAttivo
        '
        Me.labProcessoAttivo.BackColor = System.Drawing.SystemColors.Control
        Me.labProcessoAttivo.Cursor = System.Windows.Forms.Cursors.Default
        Me.labProcessoAttivo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labProcessoAttivo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labProcessoAttivo.Location = New System.Drawing.Point(77, 13)
        Me.labProcessoAttivo.Name = "labProcessoAttivo"
        Me.labProcessoAttivo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labProcessoAttivo.Size = New System.Drawing.Size(244, 28)
        Me.labProcessoAttivo.TabIndex = 146
        Me.labProcessoAttivo.Text = "processo attivo..................."
        Me.labProcessoAttivo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.labErrorCode)
        Me.GroupBox1.Controls.Add(Me.labHardFault)
        Me.GroupBox1.Controls.Add(Me.labMarkAck)
        Me.GroupBox1.Controls.Add(Me.labSpotAck)
        Me.GroupBox1.Controls.Add(Me.labCornerAck)
        Me.GroupBox1.Controls.Add(Me.labPilotArcActive)
        Me.GroupBox1.Controls.Add(Me.labArcTransferred)
        Me.GroupBox1.Controls.Add(Me.labConsoleReady)
        Me.GroupBox1.Controls.Add(Me.labPurgeActive)
        Me.GroupBox1.Controls.Add(Me.labSecCutAct)
        Me.GroupBox1.Controls.Add(Me.labSecPreAct)
        Me.GroupBox1.Controls.Add(Me.labPlasmaCutAct)
        Me.GroupBox1.Controls.Add(Me.labPlasmaPreAct)
        Me.GroupBox1.Controls.Add(Me.labProtocolMode)
        Me.GroupBox1.Controls.Add(Me.labCommunicationReady)
        Me.GroupBox1.Controls.Add(Me.labPowerSourceReady)
        Me.GroupBox1.Controls.Add(Me.labMainCurrent)
        Me.GroupBox1.Controls.Add(Me.labProcActive)
        Me.GroupBox1.Controls.Add(Me.labRunAck)
        Me.GroupBox1.Controls.Add(Me.labCurrentFlow)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(600, 44)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(195, 472)
        Me.GroupBox1.TabIndex = 166
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "STATUS"
        '
        'labErrorCode
        '
        Me.labErrorCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labErrorCode.Enabled = False
        Me.labErrorCode.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labErrorCode.Location = New System.Drawing.Point(8, 177)
        Me.labErrorCode.Name = "labErrorCode"
        Me.labErrorCode.Size = New System.Drawing.Size(174, 16)
        Me.labErrorCode.TabIndex = 185
        Me.labErrorCode.Text = "Error Code"
        '
        'labHardFault
        '
        Me.labHardFault.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labHardFault.Enabled = False
        Me.labHardFault.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labHardFault.Location = New System.Drawing.Point(8, 441)
        Me.labHardFault.Name = "labHardFault"
        Me.labHardFault.Size = New System.Drawing.Size(174, 16)
        Me.labHardFault.TabIndex = 184
        Me.labHardFault.Text = "Hardware Fault"
        '
        'labMarkAck
        '
        Me.labMarkAck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labMarkAck.Enabled = False
        Me.labMarkAck.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labMarkAck.Location = New System.Drawing.Point(8, 419)
        Me.labMarkAck.Name = "labMarkAck"
        Me.labMarkAck.Size = New System.Drawing.Size(174, 16)
        Me.labMarkAck.TabIndex = 183
        Me.labMarkAck.Text = "Mark Acknowledge"
        '
        'labSpotAck
        '
        Me.labSpotAck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labSpotAck.Enabled = False
        Me.labSpotAck.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labSpotAck.Location = New System.Drawing.Point(8, 397)
        Me.labSpotAck.Name = "labSpotAck"
        Me.labSpotAck.Size = New System.Drawing.Size(174, 16)
        Me.labSpotAck.TabIndex = 182
        Me.labSpotAck.Text = "Spot Acknowledge"
        '
        'labCornerAck
        '
        Me.labCornerAck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labCornerAck.Enabled = False
        Me.labCornerAck.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labCornerAck.Location = New System.Drawing.Point(8, 375)
        Me.labCornerAck.Name = "labCornerAck"
        Me.labCornerAck.Size = New System.Drawing.Size(174, 16)
        Me.labCornerAck.TabIndex = 181
        Me.labCornerAck.Text = "Corner Acknowledge"
        '
        'labPilotArcActive
        '
        Me.labPilotArcActive.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPilotArcActive.Enabled = False
        Me.labPilotArcActive.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labPilotArcActive.Location = New System.Drawing.Point(8, 353)
        Me.labPilotArcActive.Name = "labPilotArcActive"
        Me.labPilotArcActive.Size = New System.Drawing.Size(174, 16)
        Me.labPilotArcActive.TabIndex = 180
        Me.labPilotArcActive.Text = "Pilot Arc Active"
        '
        'labArcTransferred
        '
        Me.labArcTransferred.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labArcTransferred.Enabled = False
        Me.labArcTransferred.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labArcTransferred.Location = New System.Drawing.Point(8, 331)
        Me.labArcTransferred.Name = "labArcTransferred"
        Me.labArcTransferred.Size = New System.Drawing.Size(174, 16)
        Me.labArcTransferred.TabIndex = 179
        Me.labArcTransferred.Text = "Arc Transferred"
        '
        'labConsoleReady
        '
        Me.labConsoleReady.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labConsoleReady.Enabled = False
        Me.labConsoleReady.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labConsoleReady.Location = New System.Drawing.Point(8, 309)
        Me.labConsoleReady.Name = "labConsoleReady"
        Me.labConsoleReady.Size = New System.Drawing.Size(174, 16)
        Me.labConsoleReady.TabIndex = 178
        Me.labConsoleReady.Text = "Console Ready"
        '
        'labPurgeActive
        '
        Me.labPurgeActive.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPurgeActive.Enabled = False
        Me.labPurgeActive.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labPurgeActive.Location = New System.Drawing.Point(8, 287)
        Me.labPurgeActive.Name = "labPurgeActive"
        Me.labPurgeActive.Size = New System.Drawing.Size(174, 16)
        Me.labPurgeActive.TabIndex = 177
        Me.labPurgeActive.Text = "Purge Active"
        '
        'labSecCutAct
        '
        Me.labSecCutAct.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labSecCutAct.Enabled = False
        Me.labSecCutAct.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labSecCutAct.Location = New System.Drawing.Point(8, 265)
        Me.labSecCutAct.Name = "labSecCutAct"
        Me.labSecCutAct.Size = New System.Drawing.Size(174, 16)
        Me.labSecCutAct.TabIndex = 176
        Me.labSecCutAct.Text = "Secondary Cutflow Active"
        '
        'labSecPreAct
        '
        Me.labSecPreAct.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labSecPreAct.Enabled = False
        Me.labSecPreAct.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labSecPreAct.Location = New System.Drawing.Point(8, 243)
        Me.labSecPreAct.Name = "labSecPreAct"
        Me.labSecPreAct.Size = New System.Drawing.Size(174, 16)
        Me.labSecPreAct.TabIndex = 175
        Me.labSecPreAct.Text = "Secondary Preflow Active"
        '
        'labPlasmaCutAct
        '
        Me.labPlasmaCutAct.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPlasmaCutAct.Enabled = False
        Me.labPlasmaCutAct.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labPlasmaCutAct.Location = New System.Drawing.Point(8, 221)
        Me.labPlasmaCutAct.Name = "labPlasmaCutAct"
        Me.labPlasmaCutAct.Size = New System.Drawing.Size(174, 16)
        Me.labPlasmaCutAct.TabIndex = 174
        Me.labPlasmaCutAct.Text = "Plasma Cutflow Active"
        '
        'labPlasmaPreAct
        '
        Me.labPlasmaPreAct.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPlasmaPreAct.Enabled = False
        Me.labPlasmaPreAct.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labPlasmaPreAct.Location = New System.Drawing.Point(8, 199)
        Me.labPlasmaPreAct.Name = "labPlasmaPreAct"
        Me.labPlasmaPreAct.Size = New System.Drawing.Size(174, 16)
        Me.labPlasmaPreAct.TabIndex = 173
        Me.labPlasmaPreAct.Text = "Plasma Preflow Active"
        '
        'labProtocolMode
        '
        Me.labProtocolMode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labProtocolMode.Enabled = False
        Me.labProtocolMode.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labProtocolMode.Location = New System.Drawing.Point(8, 155)
        Me.labProtocolMode.Name = "labProtocolMode"
        Me.labProtocolMode.Size = New System.Drawing.Size(174, 16)
        Me.labProtocolMode.TabIndex = 172
        Me.labProtocolMode.Text = "Protocol Mode"
        '
        'labCommunicationReady
        '
        Me.labCommunicationReady.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labCommunicationReady.Enabled = False
        Me.labCommunicationReady.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labCommunicationReady.Location = New System.Drawing.Point(8, 133)
        Me.labCommunicationReady.Name = "labCommunicationReady"
        Me.labCommunicationReady.Size = New System.Drawing.Size(174, 16)
        Me.labCommunicationReady.TabIndex = 171
        Me.labCommunicationReady.Text = "Communication Ready"
        '
        'labPowerSourceReady
        '
        Me.labPowerSourceReady.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPowerSourceReady.Enabled = False
        Me.labPowerSourceReady.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labPowerSourceReady.Location = New System.Drawing.Point(8, 111)
        Me.labPowerSourceReady.Name = "labPowerSourceReady"
        Me.labPowerSourceReady.Size = New System.Drawing.Size(174, 16)
        Me.labPowerSourceReady.TabIndex = 170
        Me.labPowerSourceReady.Text = "Power Source Ready"
        '
        'labMainCurrent
        '
        Me.labMainCurrent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labMainCurrent.Enabled = False
        Me.labMainCurrent.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labMainCurrent.Location = New System.Drawing.Point(8, 89)
        Me.labMainCurrent.Name = "labMainCurrent"
        Me.labMainCurrent.Size = New System.Drawing.Size(174, 16)
        Me.labMainCurrent.TabIndex = 169
        Me.labMainCurrent.Text = "Main Current"
        '
        'labProcActive
        '
        Me.labProcActive.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labProcActive.Enabled = False
        Me.labProcActive.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labProcActive.Location = New System.Drawing.Point(8, 67)
        Me.labProcActive.Name = "labProcActive"
        Me.labProcActive.Size = New System.Drawing.Size(174, 16)
        Me.labProcActive.TabIndex = 168
        Me.labProcActive.Text = "Process Active"
        '
        'labRunAck
        '
        Me.labRunAck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labRunAck.Enabled = False
        Me.labRunAck.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labRunAck.Location = New System.Drawing.Point(8, 45)
        Me.labRunAck.Name = "labRunAck"
        Me.labRunAck.Size = New System.Drawing.Size(174, 16)
        Me.labRunAck.TabIndex = 167
        Me.labRunAck.Text = "Run Acknowledge"
        '
        'labCurrentFlow
        '
        Me.labCurrentFlow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labCurrentFlow.Enabled = False
        Me.labCurrentFlow.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labCurrentFlow.Location = New System.Drawing.Point(8, 23)
        Me.labCurrentFlow.Name = "labCurrentFlow"
        Me.labCurrentFlow.Size = New System.Drawing.Size(174, 16)
        Me.labCurrentFlow.TabIndex = 166
        Me.labCurrentFlow.Text = "CurrentFlow"
        '
        'frmCylevanDiag
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.labProcessoAttivo)
        Me.Controls.Add(Me.butTEST)
        Me.Controls.Add(Me.butConsumabili)
        Me.Controls.Add(Me.butClear)
        Me.Controls.Add(Me.butFaultInfo)
        Me.Controls.Add(Me.tabStripTestCylevan)
        Me.Controls.Add(Me.butChiudi)
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me.statusBar)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.labTitolo)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(1, 1)
        Me.MaximizeBox = False
        Me.Name = "frmCylevanDiag"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.tabStripTestCylevan.ResumeLayout(False)
        Me._tabStripTestCylevan_TabPage0.ResumeLayout(False)
        Me._frmVersione_1.ResumeLayout(False)
        Me._frmVersione_1.PerformLayout()
        Me._frmStatus_1.ResumeLayout(False)
        Me._frmStatus_1.PerformLayout()
        Me._frmPressioniInput_1.ResumeLayout(False)
        Me._frmPressioniInput_1.PerformLayout()
        Me._tabStripTestCylevan_TabPage1.ResumeLayout(False)
        Me._frmVersione_2.ResumeLayout(False)
        Me._frmVersione_2.PerformLayout()
        Me._frmStatus_2.ResumeLayout(False)
        Me._frmStatus_2.PerformLayout()
        Me._frmPressioniInput_2.ResumeLayout(False)
        Me._frmPressioniInput_2.PerformLayout()
        Me._frmVersione_3.ResumeLayout(False)
        Me._frmVersione_3.PerformLayout()
        Me._frmStatus_3.ResumeLayout(False)
        Me._frmStatus_3.PerformLayout()
        Me._frmPressioniInput_3.ResumeLayout(False)
        Me._frmPressioniInput_3.PerformLayout()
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
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frmPressioniInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frmStatistiche, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frmStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frmVersione, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labCS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labER, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labErroriInnesco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labLunghezzaCavoGAS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labCoolantTemperature, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labCoolantFlow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labModelloGeneratore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labVersioneFirmware, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labModelloTorcia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labModelloConsole, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labMatricola, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labPressioneAriaInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labOreLavoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labPlasmaCutflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labPID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labPlasmaPreflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labSecondaryPreflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labSecondaryCutflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labST, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labTS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasCutflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtErroreSistema, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLunghezzaCavoGAS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoolantFlow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoolantTemperature, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtModelloGeneratore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVersioneFirmware, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtModelloTorcia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtModelloConsole, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMatricola, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPressioneAriaInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasPreflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPressionePreflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPressioneSecondaryPreflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPressioneSecondaryCutflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPressioneCutflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProcessID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSetPointCorrente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSetPointTensione, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasSecondaryPreflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasSecondaryCutflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatoSistema, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
