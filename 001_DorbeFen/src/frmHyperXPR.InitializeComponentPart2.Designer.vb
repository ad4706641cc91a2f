Partial Class frmHyperXPR
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		Me._labTipiDiGas_1.Location = New System.Drawing.Point(8, 119)
		Me._labTipiDiGas_1.Name = "_labTipiDiGas_1"
		Me._labTipiDiGas_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTipiDiGas_1.Size = New System.Drawing.Size(163, 21)
		Me._labTipiDiGas_1.TabIndex = 280
		Me._labTipiDiGas_1.Text = "Tipi Di Gas"
		Me._labTipiDiGas_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._labSpessore_1.BackColor = System.Drawing.SystemColors.Control
		Me._labSpessore_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labSpessore_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labSpessore_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSpessore.SetIndex(Me._labSpessore_1, CType(1, Short))
		Me._labSpessore_1.Location = New System.Drawing.Point(8, 152)
		Me._labSpessore_1.Name = "_labSpessore_1"
		Me._labSpessore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labSpessore_1.Size = New System.Drawing.Size(163, 21)
		Me._labSpessore_1.TabIndex = 279
		Me._labSpessore_1.Text = "J - Spessore"
		Me._labSpessore_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label18_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label18_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label18_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label18_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label18.SetIndex(Me._Label18_1, CType(1, Short))
		Me._Label18_1.Location = New System.Drawing.Point(345, 86)
		Me._Label18_1.Name = "_Label18_1"
		Me._Label18_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label18_1.Size = New System.Drawing.Size(37, 21)
		Me._Label18_1.TabIndex = 78
		Me._Label18_1.Text = "amps"
		Me._Label12_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label12_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label12_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label12_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.SetIndex(Me._Label12_1, CType(1, Short))
		Me._Label12_1.Location = New System.Drawing.Point(345, 152)
		Me._Label12_1.Name = "_Label12_1"
		Me._Label12_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label12_1.Size = New System.Drawing.Size(37, 21)
		Me._Label12_1.TabIndex = 77
		Me._Label12_1.Text = "mm"
		Me._frmDatiGenerali_1.BackColor = System.Drawing.SystemColors.Control
		Me._frmDatiGenerali_1.Controls.Add(Me._txtCorrenteArco_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._txtTensioneArco_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._txtAltezzaSfondamento_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._txtAltezzaTrasferimento_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._txtAltezzaTaglio_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._txtRitardoMovimento_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._txtRitardoInserzione_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._txtTempoSfondamento_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._txtKerf_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._txtVelocita_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._Label19_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._labCorrenteArco_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._Label17_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._labTensioneArco_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._Label15_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._labAltezzaSfondamento_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._Label13_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._labAltezzaTrasferimento_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._Label11_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._labAltezzaTaglio_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._Label9_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._labRitardoMovimento_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._Label7_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._labRitardoInserzione_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._Label5_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._labTempoSfondamento_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._Label3_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._labKerf_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._Label1_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._labVelocita_1)
		Me._frmDatiGenerali_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmDatiGenerali_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmDatiGenerali.SetIndex(Me._frmDatiGenerali_1, CType(1, Short))
		Me._frmDatiGenerali_1.Location = New System.Drawing.Point(393, 5)
		Me._frmDatiGenerali_1.Name = "_frmDatiGenerali_1"
		Me._frmDatiGenerali_1.Padding = New System.Windows.Forms.Padding(0)
		Me._frmDatiGenerali_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmDatiGenerali_1.Size = New System.Drawing.Size(387, 387)
		Me._frmDatiGenerali_1.TabIndex = 79
		Me._frmDatiGenerali_1.TabStop = False
		Me._frmDatiGenerali_1.Text = "Dati Generali CNC"
		Me._txtCorrenteArco_1.AcceptsReturn = True
		Me._txtCorrenteArco_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtCorrenteArco_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCorrenteArco_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCorrenteArco_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCorrenteArco.SetIndex(Me._txtCorrenteArco_1, CType(1, Short))
		Me._txtCorrenteArco_1.Location = New System.Drawing.Point(232, 266)
		Me._txtCorrenteArco_1.MaxLength = 0
		Me._txtCorrenteArco_1.Name = "_txtCorrenteArco_1"
		Me._txtCorrenteArco_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCorrenteArco_1.Size = New System.Drawing.Size(81, 27)
		Me._txtCorrenteArco_1.TabIndex = 34
		Me._txtCorrenteArco_1.Text = "0"
		Me._txtCorrenteArco_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtTensioneArco_1.AcceptsReturn = True
		Me._txtTensioneArco_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtTensioneArco_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTensioneArco_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTensioneArco_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTensioneArco.SetIndex(Me._txtTensioneArco_1, CType(1, Short))
		Me._txtTensioneArco_1.Location = New System.Drawing.Point(232, 237)
		Me._txtTensioneArco_1.MaxLength = 0
		Me._txtTensioneArco_1.Name = "_txtTensioneArco_1"
		Me._txtTensioneArco_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTensioneArco_1.Size = New System.Drawing.Size(81, 27)
		Me._txtTensioneArco_1.TabIndex = 33
		Me._txtTensioneArco_1.Text = "0"
		Me._txtTensioneArco_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtAltezzaSfondamento_1.AcceptsReturn = True
		Me._txtAltezzaSfondamento_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaSfondamento_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaSfondamento_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaSfondamento_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaSfondamento.SetIndex(Me._txtAltezzaSfondamento_1, CType(1, Short))
		Me._txtAltezzaSfondamento_1.Location = New System.Drawing.Point(232, 209)
		Me._txtAltezzaSfondamento_1.MaxLength = 0
		Me._txtAltezzaSfondamento_1.Name = "_txtAltezzaSfondamento_1"
		Me._txtAltezzaSfondamento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaSfondamento_1.Size = New System.Drawing.Size(81, 27)
		Me._txtAltezzaSfondamento_1.TabIndex = 32
		Me._txtAltezzaSfondamento_1.Text = "0"
		Me._txtAltezzaSfondamento_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtAltezzaTrasferimento_1.AcceptsReturn = True
		Me._txtAltezzaTrasferimento_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaTrasferimento_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaTrasferimento_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTrasferimento_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaTrasferimento.SetIndex(Me._txtAltezzaTrasferimento_1, CType(1, Short))
		Me._txtAltezzaTrasferimento_1.Location = New System.Drawing.Point(232, 181)
		Me._txtAltezzaTrasferimento_1.MaxLength = 0
		Me._txtAltezzaTrasferimento_1.Name = "_txtAltezzaTrasferimento_1"
		Me._txtAltezzaTrasferimento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaTrasferimento_1.Size = New System.Drawing.Size(81, 27)
		Me._txtAltezzaTrasferimento_1.TabIndex = 31
		Me._txtAltezzaTrasferimento_1.Text = "0"
		Me._txtAltezzaTrasferimento_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtAltezzaTaglio_1.AcceptsReturn = True
		Me._txtAltezzaTaglio_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaTaglio_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaTaglio_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTaglio_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaTaglio.SetIndex(Me._txtAltezzaTaglio_1, CType(1, Short))
		Me._txtAltezzaTaglio_1.Location = New System.Drawing.Point(232, 153)
		Me._txtAltezzaTaglio_1.MaxLength = 0
		Me._txtAltezzaTaglio_1.Name = "_txtAltezzaTaglio_1"
		Me._txtAltezzaTaglio_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaTaglio_1.Size = New System.Drawing.Size(81, 27)
		Me._txtAltezzaTaglio_1.TabIndex = 30
		Me._txtAltezzaTaglio_1.Text = "0"
		Me._txtAltezzaTaglio_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtRitardoMovimento_1.AcceptsReturn = True
		Me._txtRitardoMovimento_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtRitardoMovimento_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtRitardoMovimento_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoMovimento_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoMovimento.SetIndex(Me._txtRitardoMovimento_1, CType(1, Short))
		Me._txtRitardoMovimento_1.Location = New System.Drawing.Point(232, 125)
		Me._txtRitardoMovimento_1.MaxLength = 0
		Me._txtRitardoMovimento_1.Name = "_txtRitardoMovimento_1"
		Me._txtRitardoMovimento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtRitardoMovimento_1.Size = New System.Drawing.Size(81, 27)
		Me._txtRitardoMovimento_1.TabIndex = 29
		Me._txtRitardoMovimento_1.Text = "0"
		Me._txtRitardoMovimento_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtRitardoInserzione_1.AcceptsReturn = True
		Me._txtRitardoInserzione_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtRitardoInserzione_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtRitardoInserzione_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoInserzione_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoInserzione.SetIndex(Me._txtRitardoInserzione_1, CType(1, Short))
		Me._txtRitardoInserzione_1.Location = New System.Drawing.Point(232, 97)
		Me._txtRitardoInserzione_1.MaxLength = 0
		Me._txtRitardoInserzione_1.Name = "_txtRitardoInserzione_1"
		Me._txtRitardoInserzione_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtRitardoInserzione_1.Size = New System.Drawing.Size(81, 27)
		Me._txtRitardoInserzione_1.TabIndex = 28
		Me._txtRitardoInserzione_1.Text = "0"
		Me._txtRitardoInserzione_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtTempoSfondamento_1.AcceptsReturn = True
		Me._txtTempoSfondamento_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtTempoSfondamento_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTempoSfondamento_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTempoSfondamento_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTempoSfondamento.SetIndex(Me._txtTempoSfondamento_1, CType(1, Short))
		Me._txtTempoSfondamento_1.Location = New System.Drawing.Point(232, 69)
		Me._txtTempoSfondamento_1.MaxLength = 0
		Me._txtTempoSfondamento_1.Name = "_txtTempoSfondamento_1"
		Me._txtTempoSfondamento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTempoSfondamento_1.Size = New System.Drawing.Size(81, 27)
		Me._txtTempoSfondamento_1.TabIndex = 27
		Me._txtTempoSfondamento_1.Text = "0"
		Me._txtTempoSfondamento_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtKerf_1.AcceptsReturn = True
		Me._txtKerf_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtKerf_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtKerf_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtKerf_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtKerf.SetIndex(Me._txtKerf_1, CType(1, Short))
		Me._txtKerf_1.Location = New System.Drawing.Point(232, 41)
		Me._txtKerf_1.MaxLength = 0
		Me._txtKerf_1.Name = "_txtKerf_1"
		Me._txtKerf_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtKerf_1.Size = New System.Drawing.Size(81, 27)
		Me._txtKerf_1.TabIndex = 26
		Me._txtKerf_1.Text = "0"
		Me._txtKerf_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtVelocita_1.AcceptsReturn = True
		Me._txtVelocita_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtVelocita_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtVelocita_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtVelocita_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVelocita.SetIndex(Me._txtVelocita_1, CType(1, Short))
		Me._txtVelocita_1.Location = New System.Drawing.Point(232, 13)
		Me._txtVelocita_1.MaxLength = 0
		Me._txtVelocita_1.Name = "_txtVelocita_1"
		Me._txtVelocita_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtVelocita_1.Size = New System.Drawing.Size(81, 27)
		Me._txtVelocita_1.TabIndex = 25
		Me._txtVelocita_1.Text = "0"
		Me._txtVelocita_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._Label19_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label19_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label19_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label19_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.SetIndex(Me._Label19_1, CType(1, Short))
		Me._Label19_1.Location = New System.Drawing.Point(314, 273)
		Me._Label19_1.Name = "_Label19_1"
		Me._Label19_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label19_1.Size = New System.Drawing.Size(69, 21)
		Me._Label19_1.TabIndex = 99
		Me._Label19_1.Text = "amp"
		Me._labCorrenteArco_1.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteArco_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteArco_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteArco_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteArco.SetIndex(Me._labCorrenteArco_1, CType(1, Short))
		Me._labCorrenteArco_1.Location = New System.Drawing.Point(8, 275)
		Me._labCorrenteArco_1.Name = "_labCorrenteArco_1"
		Me._labCorrenteArco_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteArco_1.Size = New System.Drawing.Size(221, 21)
		Me._labCorrenteArco_1.TabIndex = 98
		Me._labCorrenteArco_1.Text = "N - Corrente Arco"
		Me._labCorrenteArco_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label17_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label17_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label17_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label17_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.SetIndex(Me._Label17_1, CType(1, Short))
		Me._Label17_1.Location = New System.Drawing.Point(314, 245)
		Me._Label17_1.Name = "_Label17_1"
		Me._Label17_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label17_1.Size = New System.Drawing.Size(69, 21)
		Me._Label17_1.TabIndex = 97
		Me._Label17_1.Text = "volt"
		Me._labTensioneArco_1.BackColor = System.Drawing.SystemColors.Control
		Me._labTensioneArco_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTensioneArco_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTensioneArco_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTensioneArco.SetIndex(Me._labTensioneArco_1, CType(1, Short))
		Me._labTensioneArco_1.Location = New System.Drawing.Point(8, 247)
		Me._labTensioneArco_1.Name = "_labTensioneArco_1"
		Me._labTensioneArco_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTensioneArco_1.Size = New System.Drawing.Size(221, 21)
		Me._labTensioneArco_1.TabIndex = 96
		Me._labTensioneArco_1.Text = "AG - Tensione Arco"
		Me._labTensioneArco_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label15_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label15_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label15_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label15_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.SetIndex(Me._Label15_1, CType(1, Short))
		Me._Label15_1.Location = New System.Drawing.Point(314, 216)
		Me._Label15_1.Name = "_Label15_1"
		Me._Label15_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label15_1.Size = New System.Drawing.Size(69, 21)
		Me._Label15_1.TabIndex = 95
		Me._Label15_1.Text = "mm"
		Me._labAltezzaSfondamento_1.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaSfondamento_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaSfondamento_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaSfondamento_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaSfondamento.SetIndex(Me._labAltezzaSfondamento_1, CType(1, Short))
		Me._labAltezzaSfondamento_1.Location = New System.Drawing.Point(8, 218)
		Me._labAltezzaSfondamento_1.Name = "_labAltezzaSfondamento_1"
		Me._labAltezzaSfondamento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaSfondamento_1.Size = New System.Drawing.Size(221, 21)
		Me._labAltezzaSfondamento_1.TabIndex = 94
		Me._labAltezzaSfondamento_1.Text = "AE - Altezza per Sfondamento"
		Me._labAltezzaSfondamento_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label13_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label13_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label13_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label13_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.SetIndex(Me._Label13_1, CType(1, Short))
		Me._Label13_1.Location = New System.Drawing.Point(314, 188)
		Me._Label13_1.Name = "_Label13_1"
		Me._Label13_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label13_1.Size = New System.Drawing.Size(69, 21)
		Me._Label13_1.TabIndex = 93
		Me._Label13_1.Text = "mm"
		Me._labAltezzaTrasferimento_1.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaTrasferimento_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaTrasferimento_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaTrasferimento_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaTrasferimento.SetIndex(Me._labAltezzaTrasferimento_1, CType(1, Short))
		Me._labAltezzaTrasferimento_1.Location = New System.Drawing.Point(8, 190)
		Me._labAltezzaTrasferimento_1.Name = "_labAltezzaTrasferimento_1"
		Me._labAltezzaTrasferimento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaTrasferimento_1.Size = New System.Drawing.Size(221, 21)
		Me._labAltezzaTrasferimento_1.TabIndex = 92
		Me._labAltezzaTrasferimento_1.Text = "AD - Altezza Trasferimento Arco"
		Me._labAltezzaTrasferimento_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label11_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label11_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_1, CType(1, Short))
		Me._Label11_1.Location = New System.Drawing.Point(314, 160)
		Me._Label11_1.Name = "_Label11_1"
		Me._Label11_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_1.Size = New System.Drawing.Size(69, 21)
		Me._Label11_1.TabIndex = 91
		Me._Label11_1.Text = "mm"
		Me._labAltezzaTaglio_1.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaTaglio_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaTaglio_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaTaglio_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaTaglio.SetIndex(Me._labAltezzaTaglio_1, CType(1, Short))
		Me._labAltezzaTaglio_1.Location = New System.Drawing.Point(8, 162)
		Me._labAltezzaTaglio_1.Name = "_labAltezzaTaglio_1"
		Me._labAltezzaTaglio_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaTaglio_1.Size = New System.Drawing.Size(221, 21)
		Me._labAltezzaTaglio_1.TabIndex = 90
		Me._labAltezzaTaglio_1.Text = "AF - AltezzaTaglio"
		Me._labAltezzaTaglio_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label9_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_1, CType(1, Short))
		Me._Label9_1.Location = New System.Drawing.Point(314, 132)
		Me._Label9_1.Name = "_Label9_1"
		Me._Label9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_1.Size = New System.Drawing.Size(69, 21)
		Me._Label9_1.TabIndex = 89
		Me._Label9_1.Text = "sec."
		Me._labRitardoMovimento_1.BackColor = System.Drawing.SystemColors.Control
		Me._labRitardoMovimento_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labRitardoMovimento_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labRitardoMovimento_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labRitardoMovimento.SetIndex(Me._labRitardoMovimento_1, CType(1, Short))
		Me._labRitardoMovimento_1.Location = New System.Drawing.Point(8, 134)
		Me._labRitardoMovimento_1.Name = "_labRitardoMovimento_1"
		Me._labRitardoMovimento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labRitardoMovimento_1.Size = New System.Drawing.Size(221, 21)
		Me._labRitardoMovimento_1.TabIndex = 88
		Me._labRitardoMovimento_1.Text = "CV - Ritardo Movimento dopo HCS"
		Me._labRitardoMovimento_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label7_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label7_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label7_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_1, CType(1, Short))
		Me._Label7_1.Location = New System.Drawing.Point(314, 104)
		Me._Label7_1.Name = "_Label7_1"
		Me._Label7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_1.Size = New System.Drawing.Size(69, 21)
		Me._Label7_1.TabIndex = 87
		Me._Label7_1.Text = "sec."
		Me._labRitardoInserzione_1.BackColor = System.Drawing.SystemColors.Control
		Me._labRitardoInserzione_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labRitardoInserzione_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labRitardoInserzione_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labRitardoInserzione.SetIndex(Me._labRitardoInserzione_1, CType(1, Short))
		Me._labRitardoInserzione_1.Location = New System.Drawing.Point(8, 106)
		Me._labRitardoInserzione_1.Name = "_labRitardoInserzione_1"
		Me._labRitardoInserzione_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labRitardoInserzione_1.Size = New System.Drawing.Size(221, 21)
		Me._labRitardoInserzione_1.TabIndex = 86
		Me._labRitardoInserzione_1.Text = "CU - Ritardo Inserzione HCS"
		Me._labRitardoInserzione_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label5_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label5_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label5_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(Me._Label5_1, CType(1, Short))
		Me._Label5_1.Location = New System.Drawing.Point(314, 76)
		Me._Label5_1.Name = "_Label5_1"
		Me._Label5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_1.Size = New System.Drawing.Size(69, 21)
		Me._Label5_1.TabIndex = 85
		Me._Label5_1.Text = "sec."
		Me._labTempoSfondamento_1.BackColor = System.Drawing.SystemColors.Control
		Me._labTempoSfondamento_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTempoSfondamento_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTempoSfondamento_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTempoSfondamento.SetIndex(Me._labTempoSfondamento_1, CType(1, Short))
		Me._labTempoSfondamento_1.Location = New System.Drawing.Point(8, 78)
		Me._labTempoSfondamento_1.Name = "_labTempoSfondamento_1"
		Me._labTempoSfondamento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTempoSfondamento_1.Size = New System.Drawing.Size(221, 21)
		Me._labTempoSfondamento_1.TabIndex = 84
		Me._labTempoSfondamento_1.Text = "AI - Tempo di Sfondamento"
		Me._labTempoSfondamento_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label3_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
		Me._Label3_1.Location = New System.Drawing.Point(314, 48)
		Me._Label3_1.Name = "_Label3_1"
		Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_1.Size = New System.Drawing.Size(69, 21)
		Me._Label3_1.TabIndex = 83
		Me._Label3_1.Text = "mm"
		Me._labKerf_1.BackColor = System.Drawing.SystemColors.Control
		Me._labKerf_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labKerf_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labKerf_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labKerf.SetIndex(Me._labKerf_1, CType(1, Short))
		Me._labKerf_1.Location = New System.Drawing.Point(8, 50)
		Me._labKerf_1.Name = "_labKerf_1"
		Me._labKerf_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labKerf_1.Size = New System.Drawing.Size(221, 21)
		Me._labKerf_1.TabIndex = 82
		Me._labKerf_1.Text = "AC - Kerf"
		Me._labKerf_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
		Me._Label1_1.Location = New System.Drawing.Point(314, 20)
		Me._Label1_1.Name = "_Label1_1"
		Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_1.Size = New System.Drawing.Size(69, 21)
		Me._Label1_1.TabIndex = 81
		Me._Label1_1.Text = "mm/min"
		Me._labVelocita_1.BackColor = System.Drawing.SystemColors.Control
		Me._labVelocita_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labVelocita_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labVelocita_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labVelocita.SetIndex(Me._labVelocita_1, CType(1, Short))
		Me._labVelocita_1.Location = New System.Drawing.Point(8, 22)
		Me._labVelocita_1.Name = "_labVelocita_1"
		Me._labVelocita_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labVelocita_1.Size = New System.Drawing.Size(221, 21)
		Me._labVelocita_1.TabIndex = 80
		Me._labVelocita_1.Text = "AB - Velocità di Taglio"
		Me._labVelocita_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._tabStripHyper_TabPage1.Controls.Add(Me._frmDatiGenerali_2)
		Me._tabStripHyper_TabPage1.Controls.Add(Me._frmProcesso_2)
		Me._tabStripHyper_TabPage1.Controls.Add(Me._frmGasPlasma_2)
		Me._tabStripHyper_TabPage1.Location = New System.Drawing.Point(4, 34)
		Me._tabStripHyper_TabPage1.Name = "_tabStripHyper_TabPage1"
		Me._tabStripHyper_TabPage1.Size = New System.Drawing.Size(778, 439)
		Me._tabStripHyper_TabPage1.TabIndex = 1
		Me._tabStripHyper_TabPage1.Text = "Plasma 2"
		Me._tabStripHyper_TabPage1.UseVisualStyleBackColor = True
		Me._frmDatiGenerali_2.BackColor = System.Drawing.SystemColors.Control
		Me._frmDatiGenerali_2.Controls.Add(Me._txtVelocita_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._txtKerf_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._txtTempoSfondamento_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._txtRitardoInserzione_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._txtRitardoMovimento_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._txtAltezzaTaglio_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._txtAltezzaTrasferimento_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._txtAltezzaSfondamento_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._txtTensioneArco_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._txtCorrenteArco_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._labVelocita_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._Label1_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._labKerf_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._Label3_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._labTempoSfondamento_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._Label5_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._labRitardoInserzione_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._Label7_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._labRitardoMovimento_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._Label9_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._labAltezzaTaglio_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._Label11_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._labAltezzaTrasferimento_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._Label13_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._labAltezzaSfondamento_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._Label15_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._labTensioneArco_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._Label17_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._labCorrenteArco_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._Label19_2)
		Me._frmDatiGenerali_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmDatiGenerali_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmDatiGenerali.SetIndex(Me._frmDatiGenerali_2, CType(2, Short))
		Me._frmDatiGenerali_2.Location = New System.Drawing.Point(393, 5)
		Me._frmDatiGenerali_2.Name = "_frmDatiGenerali_2"
		Me._frmDatiGenerali_2.Padding = New System.Windows.Forms.Padding(0)
		Me._frmDatiGenerali_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmDatiGenerali_2.Size = New System.Drawing.Size(387, 387)
		Me._frmDatiGenerali_2.TabIndex = 136
		Me._frmDatiGenerali_2.TabStop = False
		Me._frmDatiGenerali_2.Text = "Dati Generali CNC"
		Me._txtVelocita_2.AcceptsReturn = True
		Me._txtVelocita_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtVelocita_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtVelocita_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtVelocita_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVelocita.SetIndex(Me._txtVelocita_2, CType(2, Short))
		Me._txtVelocita_2.Location = New System.Drawing.Point(232, 13)
		Me._txtVelocita_2.MaxLength = 0
		Me._txtVelocita_2.Name = "_txtVelocita_2"
		Me._txtVelocita_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtVelocita_2.Size = New System.Drawing.Size(81, 27)
		Me._txtVelocita_2.TabIndex = 147
		Me._txtVelocita_2.Text = "0"
		Me._txtVelocita_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtKerf_2.AcceptsReturn = True
		Me._txtKerf_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtKerf_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtKerf_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtKerf_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtKerf.SetIndex(Me._txtKerf_2, CType(2, Short))
		Me._txtKerf_2.Location = New System.Drawing.Point(232, 41)
		Me._txtKerf_2.MaxLength = 0
		Me._txtKerf_2.Name = "_txtKerf_2"
		Me._txtKerf_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtKerf_2.Size = New System.Drawing.Size(81, 27)
		Me._txtKerf_2.TabIndex = 146
		Me._txtKerf_2.Text = "0"
		Me._txtKerf_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtTempoSfondamento_2.AcceptsReturn = True
		Me._txtTempoSfondamento_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtTempoSfondamento_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTempoSfondamento_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTempoSfondamento_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTempoSfondamento.SetIndex(Me._txtTempoSfondamento_2, CType(2, Short))
		Me._txtTempoSfondamento_2.Location = New System.Drawing.Point(232, 69)
		Me._txtTempoSfondamento_2.MaxLength = 0
		Me._txtTempoSfondamento_2.Name = "_txtTempoSfondamento_2"
		Me._txtTempoSfondamento_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTempoSfondamento_2.Size = New System.Drawing.Size(81, 27)
		Me._txtTempoSfondamento_2.TabIndex = 145
		Me._txtTempoSfondamento_2.Text = "0"
		Me._txtTempoSfondamento_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtRitardoInserzione_2.AcceptsReturn = True
		Me._txtRitardoInserzione_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtRitardoInserzione_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtRitardoInserzione_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoInserzione_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoInserzione.SetIndex(Me._txtRitardoInserzione_2, CType(2, Short))
		Me._txtRitardoInserzione_2.Location = New System.Drawing.Point(232, 97)
		Me._txtRitardoInserzione_2.MaxLength = 0
		Me._txtRitardoInserzione_2.Name = "_txtRitardoInserzione_2"
		Me._txtRitardoInserzione_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtRitardoInserzione_2.Size = New System.Drawing.Size(81, 27)
		Me._txtRitardoInserzione_2.TabIndex = 144
		Me._txtRitardoInserzione_2.Text = "0"
		Me._txtRitardoInserzione_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtRitardoMovimento_2.AcceptsReturn = True
		Me._txtRitardoMovimento_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtRitardoMovimento_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtRitardoMovimento_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoMovimento_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoMovimento.SetIndex(Me._txtRitardoMovimento_2, CType(2, Short))
		Me._txtRitardoMovimento_2.Location = New System.Drawing.Point(232, 125)
		Me._txtRitardoMovimento_2.MaxLength = 0
		Me._txtRitardoMovimento_2.Name = "_txtRitardoMovimento_2"
		Me._txtRitardoMovimento_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtRitardoMovimento_2.Size = New System.Drawing.Size(81, 27)
		Me._txtRitardoMovimento_2.TabIndex = 143
		Me._txtRitardoMovimento_2.Text = "0"
		Me._txtRitardoMovimento_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtAltezzaTaglio_2.AcceptsReturn = True
		Me._txtAltezzaTaglio_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaTaglio_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaTaglio_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTaglio_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaTaglio.SetIndex(Me._txtAltezzaTaglio_2, CType(2, Short))
		Me._txtAltezzaTaglio_2.Location = New System.Drawing.Point(232, 153)
		Me._txtAltezzaTaglio_2.MaxLength = 0
		Me._txtAltezzaTaglio_2.Name = "_txtAltezzaTaglio_2"
		Me._txtAltezzaTaglio_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaTaglio_2.Size = New System.Drawing.Size(81, 27)
		Me._txtAltezzaTaglio_2.TabIndex = 142
		Me._txtAltezzaTaglio_2.Text = "0"
		Me._txtAltezzaTaglio_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtAltezzaTrasferimento_2.AcceptsReturn = True
		Me._txtAltezzaTrasferimento_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaTrasferimento_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaTrasferimento_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTrasferimento_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaTrasferimento.SetIndex(Me._txtAltezzaTrasferimento_2, CType(2, Short))
		Me._txtAltezzaTrasferimento_2.Location = New System.Drawing.Point(232, 181)
		Me._txtAltezzaTrasferimento_2.MaxLength = 0
		Me._txtAltezzaTrasferimento_2.Name = "_txtAltezzaTrasferimento_2"
		Me._txtAltezzaTrasferimento_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaTrasferimento_2.Size = New System.Drawing.Size(81, 27)
		Me._txtAltezzaTrasferimento_2.TabIndex = 141
		Me._txtAltezzaTrasferimento_2.Text = "0"
		Me._txtAltezzaTrasferimento_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtAltezzaSfondamento_2.AcceptsReturn = True
		Me._txtAltezzaSfondamento_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaSfondamento_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaSfondamento_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaSfondamento_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaSfondamento.SetIndex(Me._txtAltezzaSfondamento_2, CType(2, Short))
		Me._txtAltezzaSfondamento_2.Location = New System.Drawing.Point(232, 209)
		Me._txtAltezzaSfondamento_2.MaxLength = 0
		Me._txtAltezzaSfondamento_2.Name = "_txtAltezzaSfondamento_2"
		Me._txtAltezzaSfondamento_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaSfondamento_2.Size = New System.Drawing.Size(81, 27)
		Me._txtAltezzaSfondamento_2.TabIndex = 140
		Me._txtAltezzaSfondamento_2.Text = "0"
		Me._txtAltezzaSfondamento_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtTensioneArco_2.AcceptsReturn = True
		Me._txtTensioneArco_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtTensioneArco_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTensioneArco_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTensioneArco_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTensioneArco.SetIndex(Me._txtTensioneArco_2, CType(2, Short))
		Me._txtTensioneArco_2.Location = New System.Drawing.Point(232, 237)
		Me._txtTensioneArco_2.MaxLength = 0
		Me._txtTensioneArco_2.Name = "_txtTensioneArco_2"
		Me._txtTensioneArco_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTensioneArco_2.Size = New System.Drawing.Size(81, 27)
		Me._txtTensioneArco_2.TabIndex = 139
		Me._txtTensioneArco_2.Text = "0"
		Me._txtTensioneArco_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtCorrenteArco_2.AcceptsReturn = True
		Me._txtCorrenteArco_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtCorrenteArco_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCorrenteArco_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCorrenteArco_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCorrenteArco.SetIndex(Me._txtCorrenteArco_2, CType(2, Short))
		Me._txtCorrenteArco_2.Location = New System.Drawing.Point(232, 266)
		Me._txtCorrenteArco_2.MaxLength = 0
		Me._txtCorrenteArco_2.Name = "_txtCorrenteArco_2"
		Me._txtCorrenteArco_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCorrenteArco_2.Size = New System.Drawing.Size(81, 27)
		Me._txtCorrenteArco_2.TabIndex = 138
		Me._txtCorrenteArco_2.Text = "0"
		Me._txtCorrenteArco_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._labVelocita_2.BackColor = System.Drawing.SystemColors.Control
		Me._labVelocita_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labVelocita_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labVelocita_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labVelocita.SetIndex(Me._labVelocita_2, CType(2, Short))
		Me._labVelocita_2.Location = New System.Drawing.Point(8, 22)
		Me._labVelocita_2.Name = "_labVelocita_2"
		Me._labVelocita_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labVelocita_2.Size = New System.Drawing.Size(221, 21)
		Me._labVelocita_2.TabIndex = 169
		Me._labVelocita_2.Text = "Velocità di Taglio"
		Me._labVelocita_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
		Me._Label1_2.Location = New System.Drawing.Point(314, 20)
		Me._Label1_2.Name = "_Label1_2"
		Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_2.Size = New System.Drawing.Size(69, 21)
		Me._Label1_2.TabIndex = 168
		Me._Label1_2.Text = "mm/min"
		Me._labKerf_2.BackColor = System.Drawing.SystemColors.Control
		Me._labKerf_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labKerf_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labKerf_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labKerf.SetIndex(Me._labKerf_2, CType(2, Short))
		Me._labKerf_2.Location = New System.Drawing.Point(8, 50)
		Me._labKerf_2.Name = "_labKerf_2"
		Me._labKerf_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labKerf_2.Size = New System.Drawing.Size(221, 21)
		Me._labKerf_2.TabIndex = 167
		Me._labKerf_2.Text = "Kerf"
		Me._labKerf_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label3_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_2, CType(2, Short))
		Me._Label3_2.Location = New System.Drawing.Point(314, 48)
		Me._Label3_2.Name = "_Label3_2"
		Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_2.Size = New System.Drawing.Size(69, 21)
		Me._Label3_2.TabIndex = 166
		Me._Label3_2.Text = "mm"
		Me._labTempoSfondamento_2.BackColor = System.Drawing.SystemColors.Control
		Me._labTempoSfondamento_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTempoSfondamento_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTempoSfondamento_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTempoSfondamento.SetIndex(Me._labTempoSfondamento_2, CType(2, Short))
		Me._labTempoSfondamento_2.Location = New System.Drawing.Point(8, 78)
		Me._labTempoSfondamento_2.Name = "_labTempoSfondamento_2"
		Me._labTempoSfondamento_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTempoSfondamento_2.Size = New System.Drawing.Size(221, 21)
		Me._labTempoSfondamento_2.TabIndex = 165
		Me._labTempoSfondamento_2.Text = "Tempo di Sfondamento"
		Me._labTempoSfondamento_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label5_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label5_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label5_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(Me._Label5_2, CType(2, Short))
		Me._Label5_2.Location = New System.Drawing.Point(314, 76)
		Me._Label5_2.Name = "_Label5_2"
		Me._Label5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_2.Size = New System.Drawing.Size(69, 21)
		Me._Label5_2.TabIndex = 164
		Me._Label5_2.Text = "sec."
		Me._labRitardoInserzione_2.BackColor = System.Drawing.SystemColors.Control
		Me._labRitardoInserzione_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labRitardoInserzione_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labRitardoInserzione_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labRitardoInserzione.SetIndex(Me._labRitardoInserzione_2, CType(2, Short))
		Me._labRitardoInserzione_2.Location = New System.Drawing.Point(8, 106)
		Me._labRitardoInserzione_2.Name = "_labRitardoInserzione_2"
		Me._labRitardoInserzione_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labRitardoInserzione_2.Size = New System.Drawing.Size(221, 21)
		Me._labRitardoInserzione_2.TabIndex = 163
		Me._labRitardoInserzione_2.Text = "Ritardo Inserzione HCS"
		Me._labRitardoInserzione_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label7_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label7_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label7_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_2, CType(2, Short))
		Me._Label7_2.Location = New System.Drawing.Point(314, 104)
		Me._Label7_2.Name = "_Label7_2"
		Me._Label7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_2.Size = New System.Drawing.Size(69, 21)
		Me._Label7_2.TabIndex = 162
		Me._Label7_2.Text = "sec."
		Me._labRitardoMovimento_2.BackColor = System.Drawing.SystemColors.Control
		Me._labRitardoMovimento_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labRitardoMovimento_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labRitardoMovimento_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labRitardoMovimento.SetIndex(Me._labRitardoMovimento_2, CType(2, Short))
		Me._labRitardoMovimento_2.Location = New System.Drawing.Point(8, 134)
		Me._labRitardoMovimento_2.Name = "_labRitardoMovimento_2"
		Me._labRitardoMovimento_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labRitardoMovimento_2.Size = New System.Drawing.Size(221, 21)
		Me._labRitardoMovimento_2.TabIndex = 161
		Me._labRitardoMovimento_2.Text = "Ritardo Movimento dopo HCS"
		Me._labRitardoMovimento_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label9_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_2, CType(2, Short))
		Me._Label9_2.Location = New System.Drawing.Point(314, 132)
		Me._Label9_2.Name = "_Label9_2"
		Me._Label9_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_2.Size = New System.Drawing.Size(69, 21)
		Me._Label9_2.TabIndex = 160
		Me._Label9_2.Text = "sec."
		Me._labAltezzaTaglio_2.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaTaglio_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaTaglio_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaTaglio_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaTaglio.SetIndex(Me._labAltezzaTaglio_2, CType(2, Short))
		Me._labAltezzaTaglio_2.Location = New System.Drawing.Point(8, 162)
		Me._labAltezzaTaglio_2.Name = "_labAltezzaTaglio_2"
		Me._labAltezzaTaglio_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaTaglio_2.Size = New System.Drawing.Size(221, 21)
		Me._labAltezzaTaglio_2.TabIndex = 159
		Me._labAltezzaTaglio_2.Text = "AltezzaTaglio"
		Me._labAltezzaTaglio_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label11_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label11_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_2, CType(2, Short))
		Me._Label11_2.Location = New System.Drawing.Point(314, 160)
		Me._Label11_2.Name = "_Label11_2"
		Me._Label11_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_2.Size = New System.Drawing.Size(69, 21)
	End Sub
#End Region 
End Class
