Partial Class frmHyper
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		Me._txtProtezioneTaglio_3.MaxLength = 0
		Me._txtProtezioneTaglio_3.Name = "_txtProtezioneTaglio_3"
		Me._txtProtezioneTaglio_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtProtezioneTaglio_3.Size = New System.Drawing.Size(53, 27)
		Me._txtProtezioneTaglio_3.TabIndex = 286
		Me._txtProtezioneTaglio_3.Text = "0"
		Me._txtProtezioneTaglio_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtProtezionePreflusso_3.AcceptsReturn = True
		Me._txtProtezionePreflusso_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtProtezionePreflusso_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtProtezionePreflusso_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtProtezionePreflusso_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProtezionePreflusso.SetIndex(_txtProtezionePreflusso_3, CType(3, Short))
		Me._txtProtezionePreflusso_3.Location = New System.Drawing.Point(244, 19)
		Me._txtProtezionePreflusso_3.MaxLength = 0
		Me._txtProtezionePreflusso_3.Name = "_txtProtezionePreflusso_3"
		Me._txtProtezionePreflusso_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtProtezionePreflusso_3.Size = New System.Drawing.Size(53, 27)
		Me._txtProtezionePreflusso_3.TabIndex = 285
		Me._txtProtezionePreflusso_3.Text = "0"
		Me._txtProtezionePreflusso_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._Label10_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label10_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.SetIndex(_Label10_3, CType(3, Short))
		Me._Label10_3.Location = New System.Drawing.Point(300, 50)
		Me._Label10_3.Name = "_Label10_3"
		Me._Label10_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_3.Size = New System.Drawing.Size(29, 19)
		Me._Label10_3.TabIndex = 290
		Me._Label10_3.Text = "%"
		Me._labProtezioneTaglio_3.BackColor = System.Drawing.SystemColors.Control
		Me._labProtezioneTaglio_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labProtezioneTaglio_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labProtezioneTaglio_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labProtezioneTaglio.SetIndex(_labProtezioneTaglio_3, CType(3, Short))
		Me._labProtezioneTaglio_3.Location = New System.Drawing.Point(76, 49)
		Me._labProtezioneTaglio_3.Name = "_labProtezioneTaglio_3"
		Me._labProtezioneTaglio_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labProtezioneTaglio_3.Size = New System.Drawing.Size(161, 20)
		Me._labProtezioneTaglio_3.TabIndex = 289
		Me._labProtezioneTaglio_3.Text = "Taglio"
		Me._labProtezioneTaglio_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label16_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label16_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label16_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label16_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.SetIndex(_Label16_3, CType(3, Short))
		Me._Label16_3.Location = New System.Drawing.Point(300, 22)
		Me._Label16_3.Name = "_Label16_3"
		Me._Label16_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label16_3.Size = New System.Drawing.Size(29, 19)
		Me._Label16_3.TabIndex = 288
		Me._Label16_3.Text = "%"
		Me._labProtezionePreflusso_3.BackColor = System.Drawing.SystemColors.Control
		Me._labProtezionePreflusso_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labProtezionePreflusso_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labProtezionePreflusso_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labProtezionePreflusso.SetIndex(_labProtezionePreflusso_3, CType(3, Short))
		Me._labProtezionePreflusso_3.Location = New System.Drawing.Point(76, 24)
		Me._labProtezionePreflusso_3.Name = "_labProtezionePreflusso_3"
		Me._labProtezionePreflusso_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labProtezionePreflusso_3.Size = New System.Drawing.Size(161, 17)
		Me._labProtezionePreflusso_3.TabIndex = 287
		Me._labProtezionePreflusso_3.Text = "Preflusso"
		Me._labProtezionePreflusso_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._tabStripHyper_TabPage3.Controls.Add(Me._frmGasProtezione_4)
		Me._tabStripHyper_TabPage3.Controls.Add(Me._frmGasPlasma_4)
		Me._tabStripHyper_TabPage3.Controls.Add(Me._frmProcesso_4)
		Me._tabStripHyper_TabPage3.Controls.Add(Me._frmDatiGenerali_4)
		Me._tabStripHyper_TabPage3.Location = New System.Drawing.Point(4, 34)
		Me._tabStripHyper_TabPage3.Name = "_tabStripHyper_TabPage3"
		Me._tabStripHyper_TabPage3.Size = New System.Drawing.Size(778, 439)
		Me._tabStripHyper_TabPage3.TabIndex = 3
		Me._tabStripHyper_TabPage3.Text = "Plasma 4"
		Me._tabStripHyper_TabPage3.UseVisualStyleBackColor = True
		Me._frmGasProtezione_4.BackColor = System.Drawing.SystemColors.Control
		Me._frmGasProtezione_4.Controls.Add(_txtProtezionePreflusso_4)
		Me._frmGasProtezione_4.Controls.Add(_txtProtezioneTaglio_4)
		Me._frmGasProtezione_4.Controls.Add(_labProtezionePreflusso_4)
		Me._frmGasProtezione_4.Controls.Add(_Label16_4)
		Me._frmGasProtezione_4.Controls.Add(_labProtezioneTaglio_4)
		Me._frmGasProtezione_4.Controls.Add(_Label10_4)
		Me._frmGasProtezione_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmGasProtezione_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmGasProtezione.SetIndex(_frmGasProtezione_4, CType(4, Short))
		Me._frmGasProtezione_4.Location = New System.Drawing.Point(5, 303)
		Me._frmGasProtezione_4.Name = "_frmGasProtezione_4"
		Me._frmGasProtezione_4.Padding = New System.Windows.Forms.Padding(0)
		Me._frmGasProtezione_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmGasProtezione_4.Size = New System.Drawing.Size(386, 85)
		Me._frmGasProtezione_4.TabIndex = 211
		Me._frmGasProtezione_4.TabStop = False
		Me._frmGasProtezione_4.Text = "Gas Protezione (N2)"
		Me._txtProtezionePreflusso_4.AcceptsReturn = True
		Me._txtProtezionePreflusso_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtProtezionePreflusso_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtProtezionePreflusso_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtProtezionePreflusso_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProtezionePreflusso.SetIndex(_txtProtezionePreflusso_4, CType(4, Short))
		Me._txtProtezionePreflusso_4.Location = New System.Drawing.Point(244, 19)
		Me._txtProtezionePreflusso_4.MaxLength = 0
		Me._txtProtezionePreflusso_4.Name = "_txtProtezionePreflusso_4"
		Me._txtProtezionePreflusso_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtProtezionePreflusso_4.Size = New System.Drawing.Size(53, 27)
		Me._txtProtezionePreflusso_4.TabIndex = 213
		Me._txtProtezionePreflusso_4.Text = "0"
		Me._txtProtezionePreflusso_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtProtezioneTaglio_4.AcceptsReturn = True
		Me._txtProtezioneTaglio_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtProtezioneTaglio_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtProtezioneTaglio_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtProtezioneTaglio_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProtezioneTaglio.SetIndex(_txtProtezioneTaglio_4, CType(4, Short))
		Me._txtProtezioneTaglio_4.Location = New System.Drawing.Point(244, 47)
		Me._txtProtezioneTaglio_4.MaxLength = 0
		Me._txtProtezioneTaglio_4.Name = "_txtProtezioneTaglio_4"
		Me._txtProtezioneTaglio_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtProtezioneTaglio_4.Size = New System.Drawing.Size(53, 27)
		Me._txtProtezioneTaglio_4.TabIndex = 212
		Me._txtProtezioneTaglio_4.Text = "0"
		Me._txtProtezioneTaglio_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._labProtezionePreflusso_4.BackColor = System.Drawing.SystemColors.Control
		Me._labProtezionePreflusso_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labProtezionePreflusso_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labProtezionePreflusso_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labProtezionePreflusso.SetIndex(_labProtezionePreflusso_4, CType(4, Short))
		Me._labProtezionePreflusso_4.Location = New System.Drawing.Point(76, 24)
		Me._labProtezionePreflusso_4.Name = "_labProtezionePreflusso_4"
		Me._labProtezionePreflusso_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labProtezionePreflusso_4.Size = New System.Drawing.Size(161, 17)
		Me._labProtezionePreflusso_4.TabIndex = 217
		Me._labProtezionePreflusso_4.Text = "Preflusso"
		Me._labProtezionePreflusso_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label16_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label16_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label16_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label16_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.SetIndex(_Label16_4, CType(4, Short))
		Me._Label16_4.Location = New System.Drawing.Point(300, 22)
		Me._Label16_4.Name = "_Label16_4"
		Me._Label16_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label16_4.Size = New System.Drawing.Size(29, 19)
		Me._Label16_4.TabIndex = 216
		Me._Label16_4.Text = "%"
		Me._labProtezioneTaglio_4.BackColor = System.Drawing.SystemColors.Control
		Me._labProtezioneTaglio_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labProtezioneTaglio_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labProtezioneTaglio_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labProtezioneTaglio.SetIndex(_labProtezioneTaglio_4, CType(4, Short))
		Me._labProtezioneTaglio_4.Location = New System.Drawing.Point(76, 49)
		Me._labProtezioneTaglio_4.Name = "_labProtezioneTaglio_4"
		Me._labProtezioneTaglio_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labProtezioneTaglio_4.Size = New System.Drawing.Size(161, 20)
		Me._labProtezioneTaglio_4.TabIndex = 215
		Me._labProtezioneTaglio_4.Text = "Taglio"
		Me._labProtezioneTaglio_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label10_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label10_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.SetIndex(_Label10_4, CType(4, Short))
		Me._Label10_4.Location = New System.Drawing.Point(300, 50)
		Me._Label10_4.Name = "_Label10_4"
		Me._Label10_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_4.Size = New System.Drawing.Size(29, 19)
		Me._Label10_4.TabIndex = 214
		Me._Label10_4.Text = "%"
		Me._frmGasPlasma_4.BackColor = System.Drawing.SystemColors.Control
		Me._frmGasPlasma_4.Controls.Add(_txtGas2_4)
		Me._frmGasPlasma_4.Controls.Add(_txtGas1_4)
		Me._frmGasPlasma_4.Controls.Add(_txtPlasmaTaglio_4)
		Me._frmGasPlasma_4.Controls.Add(_txtPlasmaPreflusso_4)
		Me._frmGasPlasma_4.Controls.Add(_Label14_4)
		Me._frmGasPlasma_4.Controls.Add(_labGas2_4)
		Me._frmGasPlasma_4.Controls.Add(_Label6_4)
		Me._frmGasPlasma_4.Controls.Add(_labGas1_4)
		Me._frmGasPlasma_4.Controls.Add(_labMiscelaDiGas_4)
		Me._frmGasPlasma_4.Controls.Add(_Label8_4)
		Me._frmGasPlasma_4.Controls.Add(_labPlasmaTaglio_4)
		Me._frmGasPlasma_4.Controls.Add(_Label4_4)
		Me._frmGasPlasma_4.Controls.Add(_labPlasmaPreflusso_4)
		Me._frmGasPlasma_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmGasPlasma_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmGasPlasma.SetIndex(_frmGasPlasma_4, CType(4, Short))
		Me._frmGasPlasma_4.Location = New System.Drawing.Point(5, 171)
		Me._frmGasPlasma_4.Name = "_frmGasPlasma_4"
		Me._frmGasPlasma_4.Padding = New System.Windows.Forms.Padding(0)
		Me._frmGasPlasma_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmGasPlasma_4.Size = New System.Drawing.Size(386, 130)
		Me._frmGasPlasma_4.TabIndex = 218
		Me._frmGasPlasma_4.TabStop = False
		Me._frmGasPlasma_4.Text = "Gas Plasma (H35 && N2)"
		Me._txtGas2_4.AcceptsReturn = True
		Me._txtGas2_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtGas2_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGas2_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGas2_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGas2.SetIndex(_txtGas2_4, CType(4, Short))
		Me._txtGas2_4.Location = New System.Drawing.Point(284, 99)
		Me._txtGas2_4.MaxLength = 0
		Me._txtGas2_4.Name = "_txtGas2_4"
		Me._txtGas2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGas2_4.Size = New System.Drawing.Size(53, 27)
		Me._txtGas2_4.TabIndex = 222
		Me._txtGas2_4.Text = "0"
		Me._txtGas2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGas1_4.AcceptsReturn = True
		Me._txtGas1_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtGas1_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGas1_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGas1_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGas1.SetIndex(_txtGas1_4, CType(4, Short))
		Me._txtGas1_4.Location = New System.Drawing.Point(176, 99)
		Me._txtGas1_4.MaxLength = 0
		Me._txtGas1_4.Name = "_txtGas1_4"
		Me._txtGas1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGas1_4.Size = New System.Drawing.Size(53, 27)
		Me._txtGas1_4.TabIndex = 221
		Me._txtGas1_4.Text = "0"
		Me._txtGas1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPlasmaTaglio_4.AcceptsReturn = True
		Me._txtPlasmaTaglio_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlasmaTaglio_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlasmaTaglio_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPlasmaTaglio_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlasmaTaglio.SetIndex(_txtPlasmaTaglio_4, CType(4, Short))
		Me._txtPlasmaTaglio_4.Location = New System.Drawing.Point(176, 41)
		Me._txtPlasmaTaglio_4.MaxLength = 0
		Me._txtPlasmaTaglio_4.Name = "_txtPlasmaTaglio_4"
		Me._txtPlasmaTaglio_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlasmaTaglio_4.Size = New System.Drawing.Size(53, 27)
		Me._txtPlasmaTaglio_4.TabIndex = 220
		Me._txtPlasmaTaglio_4.Text = "0"
		Me._txtPlasmaTaglio_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPlasmaPreflusso_4.AcceptsReturn = True
		Me._txtPlasmaPreflusso_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlasmaPreflusso_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlasmaPreflusso_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPlasmaPreflusso_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlasmaPreflusso.SetIndex(_txtPlasmaPreflusso_4, CType(4, Short))
		Me._txtPlasmaPreflusso_4.Location = New System.Drawing.Point(176, 13)
		Me._txtPlasmaPreflusso_4.MaxLength = 0
		Me._txtPlasmaPreflusso_4.Name = "_txtPlasmaPreflusso_4"
		Me._txtPlasmaPreflusso_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlasmaPreflusso_4.Size = New System.Drawing.Size(53, 27)
		Me._txtPlasmaPreflusso_4.TabIndex = 219
		Me._txtPlasmaPreflusso_4.Text = "0"
		Me._txtPlasmaPreflusso_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._Label14_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label14_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label14_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label14_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.SetIndex(_Label14_4, CType(4, Short))
		Me._Label14_4.Location = New System.Drawing.Point(340, 101)
		Me._Label14_4.Name = "_Label14_4"
		Me._Label14_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label14_4.Size = New System.Drawing.Size(29, 20)
		Me._Label14_4.TabIndex = 231
		Me._Label14_4.Text = "%"
		Me._labGas2_4.BackColor = System.Drawing.SystemColors.Control
		Me._labGas2_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._labGas2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGas2_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGas2_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGas2.SetIndex(_labGas2_4, CType(4, Short))
		Me._labGas2_4.Location = New System.Drawing.Point(284, 73)
		Me._labGas2_4.Name = "_labGas2_4"
		Me._labGas2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGas2_4.Size = New System.Drawing.Size(53, 28)
		Me._labGas2_4.TabIndex = 230
		Me._labGas2_4.Text = "N2"
		Me._labGas2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._Label6_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label6_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(_Label6_4, CType(4, Short))
		Me._Label6_4.Location = New System.Drawing.Point(232, 101)
		Me._Label6_4.Name = "_Label6_4"
		Me._Label6_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_4.Size = New System.Drawing.Size(29, 20)
		Me._Label6_4.TabIndex = 229
		Me._Label6_4.Text = "%"
		Me._labGas1_4.BackColor = System.Drawing.SystemColors.Control
		Me._labGas1_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._labGas1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGas1_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGas1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGas1.SetIndex(_labGas1_4, CType(4, Short))
		Me._labGas1_4.Location = New System.Drawing.Point(176, 73)
		Me._labGas1_4.Name = "_labGas1_4"
		Me._labGas1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGas1_4.Size = New System.Drawing.Size(53, 28)
		Me._labGas1_4.TabIndex = 228
		Me._labGas1_4.Text = "H35"
		Me._labGas1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._labMiscelaDiGas_4.BackColor = System.Drawing.SystemColors.Control
		Me._labMiscelaDiGas_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labMiscelaDiGas_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labMiscelaDiGas_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labMiscelaDiGas.SetIndex(_labMiscelaDiGas_4, CType(4, Short))
		Me._labMiscelaDiGas_4.Location = New System.Drawing.Point(8, 101)
		Me._labMiscelaDiGas_4.Name = "_labMiscelaDiGas_4"
		Me._labMiscelaDiGas_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labMiscelaDiGas_4.Size = New System.Drawing.Size(165, 20)
		Me._labMiscelaDiGas_4.TabIndex = 227
		Me._labMiscelaDiGas_4.Text = "Miscela di GAS"
		Me._labMiscelaDiGas_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label8_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label8_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.SetIndex(_Label8_4, CType(4, Short))
		Me._Label8_4.Location = New System.Drawing.Point(232, 43)
		Me._Label8_4.Name = "_Label8_4"
		Me._Label8_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_4.Size = New System.Drawing.Size(29, 20)
		Me._Label8_4.TabIndex = 226
		Me._Label8_4.Text = "%"
		Me._labPlasmaTaglio_4.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaTaglio_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaTaglio_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaTaglio_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaTaglio.SetIndex(_labPlasmaTaglio_4, CType(4, Short))
		Me._labPlasmaTaglio_4.Location = New System.Drawing.Point(12, 43)
		Me._labPlasmaTaglio_4.Name = "_labPlasmaTaglio_4"
		Me._labPlasmaTaglio_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaTaglio_4.Size = New System.Drawing.Size(161, 20)
		Me._labPlasmaTaglio_4.TabIndex = 225
		Me._labPlasmaTaglio_4.Text = "Taglio"
		Me._labPlasmaTaglio_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label4_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label4_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label4_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.SetIndex(_Label4_4, CType(4, Short))
		Me._Label4_4.Location = New System.Drawing.Point(232, 15)
		Me._Label4_4.Name = "_Label4_4"
		Me._Label4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_4.Size = New System.Drawing.Size(29, 20)
		Me._Label4_4.TabIndex = 224
		Me._Label4_4.Text = "%"
		Me._labPlasmaPreflusso_4.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaPreflusso_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaPreflusso_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaPreflusso_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaPreflusso.SetIndex(_labPlasmaPreflusso_4, CType(4, Short))
		Me._labPlasmaPreflusso_4.Location = New System.Drawing.Point(12, 15)
		Me._labPlasmaPreflusso_4.Name = "_labPlasmaPreflusso_4"
		Me._labPlasmaPreflusso_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaPreflusso_4.Size = New System.Drawing.Size(161, 20)
		Me._labPlasmaPreflusso_4.TabIndex = 223
		Me._labPlasmaPreflusso_4.Text = "Preflusso"
		Me._labPlasmaPreflusso_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._frmProcesso_4.BackColor = System.Drawing.SystemColors.Control
		Me._frmProcesso_4.Controls.Add(_cbTipoTorcia_4)
		Me._frmProcesso_4.Controls.Add(_cbSpessore_4)
		Me._frmProcesso_4.Controls.Add(_cbTipoGas_4)
		Me._frmProcesso_4.Controls.Add(_cbCorrente_4)
		Me._frmProcesso_4.Controls.Add(_cbMateriale_4)
		Me._frmProcesso_4.Controls.Add(_Label18_4)
		Me._frmProcesso_4.Controls.Add(_Label12_4)
		Me._frmProcesso_4.Controls.Add(_labSpessore_4)
		Me._frmProcesso_4.Controls.Add(_labTipiDiGas_4)
		Me._frmProcesso_4.Controls.Add(_labCorrenteNominale_4)
		Me._frmProcesso_4.Controls.Add(_labMateriale_4)
		Me._frmProcesso_4.Controls.Add(_labTipoTorcia_4)
		Me._frmProcesso_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmProcesso_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmProcesso.SetIndex(_frmProcesso_4, CType(4, Short))
		Me._frmProcesso_4.Location = New System.Drawing.Point(5, 5)
		Me._frmProcesso_4.Name = "_frmProcesso_4"
		Me._frmProcesso_4.Padding = New System.Windows.Forms.Padding(0)
		Me._frmProcesso_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmProcesso_4.Size = New System.Drawing.Size(386, 165)
		Me._frmProcesso_4.TabIndex = 232
		Me._frmProcesso_4.TabStop = False
		Me._frmProcesso_4.Text = "Selezione Processo"
		Me._cbTipoTorcia_4.BackColor = System.Drawing.SystemColors.Window
		Me._cbTipoTorcia_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbTipoTorcia_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbTipoTorcia_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbTipoTorcia.SetIndex(_cbTipoTorcia_4, CType(4, Short))
		Me._cbTipoTorcia_4.Location = New System.Drawing.Point(171, 15)
		Me._cbTipoTorcia_4.Name = "_cbTipoTorcia_4"
		Me._cbTipoTorcia_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbTipoTorcia_4.Size = New System.Drawing.Size(166, 26)
		Me._cbTipoTorcia_4.TabIndex = 237
		Me._cbTipoTorcia_4.Text = "Tipo Torcia"
		Me._cbSpessore_4.BackColor = System.Drawing.SystemColors.Window
		Me._cbSpessore_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbSpessore_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbSpessore_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbSpessore.SetIndex(_cbSpessore_4, CType(4, Short))
		Me._cbSpessore_4.Location = New System.Drawing.Point(171, 127)
		Me._cbSpessore_4.Name = "_cbSpessore_4"
		Me._cbSpessore_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbSpessore_4.Size = New System.Drawing.Size(166, 26)
		Me._cbSpessore_4.TabIndex = 236
		Me._cbSpessore_4.Text = "Spessore"
		Me._cbTipoGas_4.BackColor = System.Drawing.SystemColors.Window
		Me._cbTipoGas_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbTipoGas_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbTipoGas_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbTipoGas.SetIndex(_cbTipoGas_4, CType(4, Short))
		Me._cbTipoGas_4.Location = New System.Drawing.Point(171, 99)
		Me._cbTipoGas_4.Name = "_cbTipoGas_4"
		Me._cbTipoGas_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbTipoGas_4.Size = New System.Drawing.Size(166, 26)
		Me._cbTipoGas_4.Sorted = True
		Me._cbTipoGas_4.TabIndex = 235
		Me._cbTipoGas_4.Text = "Tipi di Gas"
		Me._cbCorrente_4.BackColor = System.Drawing.SystemColors.Window
		Me._cbCorrente_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbCorrente_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbCorrente_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbCorrente.SetIndex(_cbCorrente_4, CType(4, Short))
		Me._cbCorrente_4.Location = New System.Drawing.Point(171, 71)
		Me._cbCorrente_4.Name = "_cbCorrente_4"
		Me._cbCorrente_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbCorrente_4.Size = New System.Drawing.Size(166, 26)
		Me._cbCorrente_4.TabIndex = 234
		Me._cbCorrente_4.Text = "Corrente Nominale"
		Me._cbMateriale_4.BackColor = System.Drawing.SystemColors.Window
		Me._cbMateriale_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbMateriale_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbMateriale_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbMateriale.SetIndex(_cbMateriale_4, CType(4, Short))
		Me._cbMateriale_4.Location = New System.Drawing.Point(171, 43)
		Me._cbMateriale_4.Name = "_cbMateriale_4"
		Me._cbMateriale_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbMateriale_4.Size = New System.Drawing.Size(166, 26)
		Me._cbMateriale_4.TabIndex = 233
		Me._cbMateriale_4.Text = "Materiale"
		Me._Label18_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label18_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label18_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label18_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label18.SetIndex(_Label18_4, CType(4, Short))
		Me._Label18_4.Location = New System.Drawing.Point(345, 72)
		Me._Label18_4.Name = "_Label18_4"
		Me._Label18_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label18_4.Size = New System.Drawing.Size(37, 21)
		Me._Label18_4.TabIndex = 244
		Me._Label18_4.Text = "A"
		Me._Label12_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label12_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label12_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label12_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.SetIndex(_Label12_4, CType(4, Short))
		Me._Label12_4.Location = New System.Drawing.Point(345, 128)
		Me._Label12_4.Name = "_Label12_4"
		Me._Label12_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label12_4.Size = New System.Drawing.Size(37, 21)
		Me._Label12_4.TabIndex = 243
		Me._Label12_4.Text = "mm"
		Me._labSpessore_4.BackColor = System.Drawing.SystemColors.Control
		Me._labSpessore_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labSpessore_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labSpessore_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSpessore.SetIndex(_labSpessore_4, CType(4, Short))
		Me._labSpessore_4.Location = New System.Drawing.Point(8, 134)
		Me._labSpessore_4.Name = "_labSpessore_4"
		Me._labSpessore_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labSpessore_4.Size = New System.Drawing.Size(163, 21)
		Me._labSpessore_4.TabIndex = 242
		Me._labSpessore_4.Text = "Spessore"
		Me._labSpessore_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._labTipiDiGas_4.BackColor = System.Drawing.SystemColors.Control
		Me._labTipiDiGas_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTipiDiGas_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTipiDiGas_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTipiDiGas.SetIndex(_labTipiDiGas_4, CType(4, Short))
		Me._labTipiDiGas_4.Location = New System.Drawing.Point(8, 106)
		Me._labTipiDiGas_4.Name = "_labTipiDiGas_4"
		Me._labTipiDiGas_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTipiDiGas_4.Size = New System.Drawing.Size(163, 21)
		Me._labTipiDiGas_4.TabIndex = 241
		Me._labTipiDiGas_4.Text = "Tipi Di Gas"
		Me._labTipiDiGas_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._labCorrenteNominale_4.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteNominale_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteNominale_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteNominale_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteNominale.SetIndex(_labCorrenteNominale_4, CType(4, Short))
		Me._labCorrenteNominale_4.Location = New System.Drawing.Point(8, 78)
		Me._labCorrenteNominale_4.Name = "_labCorrenteNominale_4"
		Me._labCorrenteNominale_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteNominale_4.Size = New System.Drawing.Size(163, 21)
		Me._labCorrenteNominale_4.TabIndex = 240
		Me._labCorrenteNominale_4.Text = "Corrente Nominale"
		Me._labCorrenteNominale_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._labMateriale_4.BackColor = System.Drawing.SystemColors.Control
		Me._labMateriale_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labMateriale_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labMateriale_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labMateriale.SetIndex(_labMateriale_4, CType(4, Short))
		Me._labMateriale_4.Location = New System.Drawing.Point(8, 50)
		Me._labMateriale_4.Name = "_labMateriale_4"
		Me._labMateriale_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labMateriale_4.Size = New System.Drawing.Size(163, 21)
		Me._labMateriale_4.TabIndex = 239
		Me._labMateriale_4.Text = "Materiale"
		Me._labMateriale_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._labTipoTorcia_4.BackColor = System.Drawing.SystemColors.Control
		Me._labTipoTorcia_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTipoTorcia_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTipoTorcia_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTipoTorcia.SetIndex(_labTipoTorcia_4, CType(4, Short))
		Me._labTipoTorcia_4.Location = New System.Drawing.Point(8, 22)
		Me._labTipoTorcia_4.Name = "_labTipoTorcia_4"
		Me._labTipoTorcia_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTipoTorcia_4.Size = New System.Drawing.Size(163, 21)
		Me._labTipoTorcia_4.TabIndex = 238
		Me._labTipoTorcia_4.Text = "Tipo Torcia"
		Me._labTipoTorcia_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._frmDatiGenerali_4.BackColor = System.Drawing.SystemColors.Control
		Me._frmDatiGenerali_4.Controls.Add(_txtCorrenteSpigolo_4)
		Me._frmDatiGenerali_4.Controls.Add(_txtCorrenteArco_4)
		Me._frmDatiGenerali_4.Controls.Add(_txtTensioneArco_4)
		Me._frmDatiGenerali_4.Controls.Add(_txtAltezzaSfondamento_4)
		Me._frmDatiGenerali_4.Controls.Add(_txtAltezzaTrasferimento_4)
		Me._frmDatiGenerali_4.Controls.Add(_txtAltezzaTaglio_4)
		Me._frmDatiGenerali_4.Controls.Add(_txtRitardoMovimento_4)
		Me._frmDatiGenerali_4.Controls.Add(_txtRitardoInserzione_4)
		Me._frmDatiGenerali_4.Controls.Add(_txtTempoSfondamento_4)
		Me._frmDatiGenerali_4.Controls.Add(_txtKerf_4)
		Me._frmDatiGenerali_4.Controls.Add(_txtVelocita_4)
		Me._frmDatiGenerali_4.Controls.Add(_Label21_4)
		Me._frmDatiGenerali_4.Controls.Add(_labCorrenteSpigolo_4)
		Me._frmDatiGenerali_4.Controls.Add(_Label19_4)
		Me._frmDatiGenerali_4.Controls.Add(_labCorrenteArco_4)
		Me._frmDatiGenerali_4.Controls.Add(_Label17_4)
		Me._frmDatiGenerali_4.Controls.Add(_labTensioneArco_4)
		Me._frmDatiGenerali_4.Controls.Add(_Label15_4)
		Me._frmDatiGenerali_4.Controls.Add(_labAltezzaSfondamento_4)
		Me._frmDatiGenerali_4.Controls.Add(_Label13_4)
		Me._frmDatiGenerali_4.Controls.Add(_labAltezzaTrasferimento_4)
		Me._frmDatiGenerali_4.Controls.Add(_Label11_4)
		Me._frmDatiGenerali_4.Controls.Add(_labAltezzaTaglio_4)
		Me._frmDatiGenerali_4.Controls.Add(_Label9_4)
		Me._frmDatiGenerali_4.Controls.Add(_labRitardoMovimento_4)
		Me._frmDatiGenerali_4.Controls.Add(_Label7_4)
		Me._frmDatiGenerali_4.Controls.Add(_labRitardoInserzione_4)
		Me._frmDatiGenerali_4.Controls.Add(_Label5_4)
		Me._frmDatiGenerali_4.Controls.Add(_labTempoSfondamento_4)
		Me._frmDatiGenerali_4.Controls.Add(_Label3_4)
		Me._frmDatiGenerali_4.Controls.Add(_labKerf_4)
		Me._frmDatiGenerali_4.Controls.Add(_Label1_4)
		Me._frmDatiGenerali_4.Controls.Add(_labVelocita_4)
		Me._frmDatiGenerali_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmDatiGenerali_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmDatiGenerali.SetIndex(_frmDatiGenerali_4, CType(4, Short))
		Me._frmDatiGenerali_4.Location = New System.Drawing.Point(393, 5)
		Me._frmDatiGenerali_4.Name = "_frmDatiGenerali_4"
		Me._frmDatiGenerali_4.Padding = New System.Windows.Forms.Padding(0)
		Me._frmDatiGenerali_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmDatiGenerali_4.Size = New System.Drawing.Size(387, 383)
		Me._frmDatiGenerali_4.TabIndex = 245
		Me._frmDatiGenerali_4.TabStop = False
		Me._frmDatiGenerali_4.Text = "Dati Generali CNC"
		Me._txtCorrenteSpigolo_4.AcceptsReturn = True
		Me._txtCorrenteSpigolo_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtCorrenteSpigolo_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCorrenteSpigolo_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCorrenteSpigolo_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCorrenteSpigolo.SetIndex(_txtCorrenteSpigolo_4, CType(4, Short))
		Me._txtCorrenteSpigolo_4.Location = New System.Drawing.Point(232, 321)
		Me._txtCorrenteSpigolo_4.MaxLength = 0
		Me._txtCorrenteSpigolo_4.Name = "_txtCorrenteSpigolo_4"
		Me._txtCorrenteSpigolo_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCorrenteSpigolo_4.Size = New System.Drawing.Size(81, 27)
		Me._txtCorrenteSpigolo_4.TabIndex = 256
		Me._txtCorrenteSpigolo_4.Text = "0"
		Me._txtCorrenteSpigolo_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtCorrenteArco_4.AcceptsReturn = True
		Me._txtCorrenteArco_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtCorrenteArco_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCorrenteArco_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCorrenteArco_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCorrenteArco.SetIndex(_txtCorrenteArco_4, CType(4, Short))
		Me._txtCorrenteArco_4.Location = New System.Drawing.Point(232, 291)
		Me._txtCorrenteArco_4.MaxLength = 0
		Me._txtCorrenteArco_4.Name = "_txtCorrenteArco_4"
		Me._txtCorrenteArco_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCorrenteArco_4.Size = New System.Drawing.Size(81, 27)
		Me._txtCorrenteArco_4.TabIndex = 255
		Me._txtCorrenteArco_4.Text = "0"
		Me._txtCorrenteArco_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtTensioneArco_4.AcceptsReturn = True
		Me._txtTensioneArco_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtTensioneArco_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTensioneArco_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTensioneArco_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTensioneArco.SetIndex(_txtTensioneArco_4, CType(4, Short))
		Me._txtTensioneArco_4.Location = New System.Drawing.Point(232, 262)
		Me._txtTensioneArco_4.MaxLength = 0
		Me._txtTensioneArco_4.Name = "_txtTensioneArco_4"
		Me._txtTensioneArco_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTensioneArco_4.Size = New System.Drawing.Size(81, 27)
		Me._txtTensioneArco_4.TabIndex = 254
		Me._txtTensioneArco_4.Text = "0"
		Me._txtTensioneArco_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtAltezzaSfondamento_4.AcceptsReturn = True
		Me._txtAltezzaSfondamento_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaSfondamento_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaSfondamento_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaSfondamento_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaSfondamento.SetIndex(_txtAltezzaSfondamento_4, CType(4, Short))
		Me._txtAltezzaSfondamento_4.Location = New System.Drawing.Point(232, 234)
		Me._txtAltezzaSfondamento_4.MaxLength = 0
		Me._txtAltezzaSfondamento_4.Name = "_txtAltezzaSfondamento_4"
		Me._txtAltezzaSfondamento_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaSfondamento_4.Size = New System.Drawing.Size(81, 27)
		Me._txtAltezzaSfondamento_4.TabIndex = 253
		Me._txtAltezzaSfondamento_4.Text = "0"
		Me._txtAltezzaSfondamento_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtAltezzaTrasferimento_4.AcceptsReturn = True
		Me._txtAltezzaTrasferimento_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaTrasferimento_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaTrasferimento_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTrasferimento_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaTrasferimento.SetIndex(_txtAltezzaTrasferimento_4, CType(4, Short))
		Me._txtAltezzaTrasferimento_4.Location = New System.Drawing.Point(232, 206)
		Me._txtAltezzaTrasferimento_4.MaxLength = 0
		Me._txtAltezzaTrasferimento_4.Name = "_txtAltezzaTrasferimento_4"
		Me._txtAltezzaTrasferimento_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaTrasferimento_4.Size = New System.Drawing.Size(81, 27)
		Me._txtAltezzaTrasferimento_4.TabIndex = 252
		Me._txtAltezzaTrasferimento_4.Text = "0"
		Me._txtAltezzaTrasferimento_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtAltezzaTaglio_4.AcceptsReturn = True
		Me._txtAltezzaTaglio_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaTaglio_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaTaglio_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTaglio_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaTaglio.SetIndex(_txtAltezzaTaglio_4, CType(4, Short))
		Me._txtAltezzaTaglio_4.Location = New System.Drawing.Point(232, 178)
		Me._txtAltezzaTaglio_4.MaxLength = 0
		Me._txtAltezzaTaglio_4.Name = "_txtAltezzaTaglio_4"
		Me._txtAltezzaTaglio_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaTaglio_4.Size = New System.Drawing.Size(81, 27)
		Me._txtAltezzaTaglio_4.TabIndex = 251
		Me._txtAltezzaTaglio_4.Text = "0"
		Me._txtAltezzaTaglio_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtRitardoMovimento_4.AcceptsReturn = True
		Me._txtRitardoMovimento_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtRitardoMovimento_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtRitardoMovimento_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoMovimento_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoMovimento.SetIndex(_txtRitardoMovimento_4, CType(4, Short))
		Me._txtRitardoMovimento_4.Location = New System.Drawing.Point(232, 150)
		Me._txtRitardoMovimento_4.MaxLength = 0
		Me._txtRitardoMovimento_4.Name = "_txtRitardoMovimento_4"
		Me._txtRitardoMovimento_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtRitardoMovimento_4.Size = New System.Drawing.Size(81, 27)
		Me._txtRitardoMovimento_4.TabIndex = 250
		Me._txtRitardoMovimento_4.Text = "0"
		Me._txtRitardoMovimento_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtRitardoInserzione_4.AcceptsReturn = True
		Me._txtRitardoInserzione_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtRitardoInserzione_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtRitardoInserzione_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoInserzione_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoInserzione.SetIndex(_txtRitardoInserzione_4, CType(4, Short))
		Me._txtRitardoInserzione_4.Location = New System.Drawing.Point(232, 122)
		Me._txtRitardoInserzione_4.MaxLength = 0
		Me._txtRitardoInserzione_4.Name = "_txtRitardoInserzione_4"
		Me._txtRitardoInserzione_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtRitardoInserzione_4.Size = New System.Drawing.Size(81, 27)
		Me._txtRitardoInserzione_4.TabIndex = 249
		Me._txtRitardoInserzione_4.Text = "0"
		Me._txtRitardoInserzione_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtTempoSfondamento_4.AcceptsReturn = True
		Me._txtTempoSfondamento_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtTempoSfondamento_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTempoSfondamento_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTempoSfondamento_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTempoSfondamento.SetIndex(_txtTempoSfondamento_4, CType(4, Short))
		Me._txtTempoSfondamento_4.Location = New System.Drawing.Point(232, 94)
		Me._txtTempoSfondamento_4.MaxLength = 0
		Me._txtTempoSfondamento_4.Name = "_txtTempoSfondamento_4"
		Me._txtTempoSfondamento_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTempoSfondamento_4.Size = New System.Drawing.Size(81, 27)
		Me._txtTempoSfondamento_4.TabIndex = 248
		Me._txtTempoSfondamento_4.Text = "0"
		Me._txtTempoSfondamento_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtKerf_4.AcceptsReturn = True
		Me._txtKerf_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtKerf_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtKerf_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtKerf_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtKerf.SetIndex(_txtKerf_4, CType(4, Short))
		Me._txtKerf_4.Location = New System.Drawing.Point(232, 66)
		Me._txtKerf_4.MaxLength = 0
		Me._txtKerf_4.Name = "_txtKerf_4"
		Me._txtKerf_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtKerf_4.Size = New System.Drawing.Size(81, 27)
		Me._txtKerf_4.TabIndex = 247
		Me._txtKerf_4.Text = "0"
		Me._txtKerf_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtVelocita_4.AcceptsReturn = True
		Me._txtVelocita_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtVelocita_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtVelocita_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtVelocita_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVelocita.SetIndex(_txtVelocita_4, CType(4, Short))
		Me._txtVelocita_4.Location = New System.Drawing.Point(232, 38)
		Me._txtVelocita_4.MaxLength = 0
		Me._txtVelocita_4.Name = "_txtVelocita_4"
		Me._txtVelocita_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtVelocita_4.Size = New System.Drawing.Size(81, 27)
		Me._txtVelocita_4.TabIndex = 246
		Me._txtVelocita_4.Text = "0"
		Me._txtVelocita_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._Label21_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label21_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label21_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label21_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label21.SetIndex(_Label21_4, CType(4, Short))
		Me._Label21_4.Location = New System.Drawing.Point(314, 328)
		Me._Label21_4.Name = "_Label21_4"
		Me._Label21_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label21_4.Size = New System.Drawing.Size(69, 21)
		Me._Label21_4.TabIndex = 278
		Me._Label21_4.Text = "%"
		Me._labCorrenteSpigolo_4.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteSpigolo_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteSpigolo_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteSpigolo_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteSpigolo.SetIndex(_labCorrenteSpigolo_4, CType(4, Short))
		Me._labCorrenteSpigolo_4.Location = New System.Drawing.Point(8, 328)
		Me._labCorrenteSpigolo_4.Name = "_labCorrenteSpigolo_4"
		Me._labCorrenteSpigolo_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteSpigolo_4.Size = New System.Drawing.Size(221, 21)
		Me._labCorrenteSpigolo_4.TabIndex = 277
		Me._labCorrenteSpigolo_4.Text = "Corrente di Spigolo"
		Me._labCorrenteSpigolo_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label19_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label19_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label19_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label19_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.SetIndex(_Label19_4, CType(4, Short))
		Me._Label19_4.Location = New System.Drawing.Point(314, 298)
		Me._Label19_4.Name = "_Label19_4"
		Me._Label19_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label19_4.Size = New System.Drawing.Size(69, 21)
		Me._Label19_4.TabIndex = 276
		Me._Label19_4.Text = "amps"
		Me._labCorrenteArco_4.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteArco_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteArco_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteArco_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteArco.SetIndex(_labCorrenteArco_4, CType(4, Short))
		Me._labCorrenteArco_4.Location = New System.Drawing.Point(8, 300)
		Me._labCorrenteArco_4.Name = "_labCorrenteArco_4"
		Me._labCorrenteArco_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteArco_4.Size = New System.Drawing.Size(221, 21)
		Me._labCorrenteArco_4.TabIndex = 275
		Me._labCorrenteArco_4.Text = "Corrente Arco"
		Me._labCorrenteArco_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label17_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label17_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label17_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label17_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.SetIndex(_Label17_4, CType(4, Short))
		Me._Label17_4.Location = New System.Drawing.Point(314, 270)
		Me._Label17_4.Name = "_Label17_4"
		Me._Label17_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label17_4.Size = New System.Drawing.Size(69, 21)
		Me._Label17_4.TabIndex = 274
		Me._Label17_4.Text = "volts"
		Me._labTensioneArco_4.BackColor = System.Drawing.SystemColors.Control
		Me._labTensioneArco_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTensioneArco_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTensioneArco_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTensioneArco.SetIndex(_labTensioneArco_4, CType(4, Short))
	End Sub
#End Region
End Class
