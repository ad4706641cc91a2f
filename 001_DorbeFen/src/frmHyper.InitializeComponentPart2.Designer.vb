Partial Class frmHyper
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		Me._frmProcesso_1.Controls.Add(_cbMateriale_1)
		Me._frmProcesso_1.Controls.Add(_labTipoTorcia_1)
		Me._frmProcesso_1.Controls.Add(_labMateriale_1)
		Me._frmProcesso_1.Controls.Add(_labCorrenteNominale_1)
		Me._frmProcesso_1.Controls.Add(_labTipiDiGas_1)
		Me._frmProcesso_1.Controls.Add(_labSpessore_1)
		Me._frmProcesso_1.Controls.Add(_Label18_1)
		Me._frmProcesso_1.Controls.Add(_Label12_1)
		Me._frmProcesso_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmProcesso_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmProcesso.SetIndex(_frmProcesso_1, CType(1, Short))
		Me._frmProcesso_1.Location = New System.Drawing.Point(5, 5)
		Me._frmProcesso_1.Name = "_frmProcesso_1"
		Me._frmProcesso_1.Padding = New System.Windows.Forms.Padding(0)
		Me._frmProcesso_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmProcesso_1.Size = New System.Drawing.Size(386, 165)
		Me._frmProcesso_1.TabIndex = 76
		Me._frmProcesso_1.TabStop = False
		Me._frmProcesso_1.Text = "Selezione Processo"
		Me._cbTipoTorcia_1.BackColor = System.Drawing.SystemColors.Window
		Me._cbTipoTorcia_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbTipoTorcia_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbTipoTorcia_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbTipoTorcia.SetIndex(_cbTipoTorcia_1, CType(1, Short))
		Me._cbTipoTorcia_1.Location = New System.Drawing.Point(171, 15)
		Me._cbTipoTorcia_1.Name = "_cbTipoTorcia_1"
		Me._cbTipoTorcia_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbTipoTorcia_1.Size = New System.Drawing.Size(166, 26)
		Me._cbTipoTorcia_1.TabIndex = 14
		Me._cbTipoTorcia_1.Text = "Tipo Torcia"
		Me._cbSpessore_1.BackColor = System.Drawing.SystemColors.Window
		Me._cbSpessore_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbSpessore_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbSpessore_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbSpessore.SetIndex(_cbSpessore_1, CType(1, Short))
		Me._cbSpessore_1.Location = New System.Drawing.Point(171, 127)
		Me._cbSpessore_1.Name = "_cbSpessore_1"
		Me._cbSpessore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbSpessore_1.Size = New System.Drawing.Size(166, 26)
		Me._cbSpessore_1.TabIndex = 18
		Me._cbSpessore_1.Text = "Spessore"
		Me._cbTipoGas_1.BackColor = System.Drawing.SystemColors.Window
		Me._cbTipoGas_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbTipoGas_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbTipoGas_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbTipoGas.SetIndex(_cbTipoGas_1, CType(1, Short))
		Me._cbTipoGas_1.Location = New System.Drawing.Point(171, 99)
		Me._cbTipoGas_1.Name = "_cbTipoGas_1"
		Me._cbTipoGas_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbTipoGas_1.Size = New System.Drawing.Size(166, 26)
		Me._cbTipoGas_1.Sorted = True
		Me._cbTipoGas_1.TabIndex = 17
		Me._cbTipoGas_1.Text = "Tipi di Gas"
		Me._cbCorrente_1.BackColor = System.Drawing.SystemColors.Window
		Me._cbCorrente_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbCorrente_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbCorrente_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbCorrente.SetIndex(_cbCorrente_1, CType(1, Short))
		Me._cbCorrente_1.Location = New System.Drawing.Point(171, 71)
		Me._cbCorrente_1.Name = "_cbCorrente_1"
		Me._cbCorrente_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbCorrente_1.Size = New System.Drawing.Size(166, 26)
		Me._cbCorrente_1.TabIndex = 16
		Me._cbCorrente_1.Text = "Corrente Nominale"
		Me._cbMateriale_1.BackColor = System.Drawing.SystemColors.Window
		Me._cbMateriale_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbMateriale_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbMateriale_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbMateriale.SetIndex(_cbMateriale_1, CType(1, Short))
		Me._cbMateriale_1.Location = New System.Drawing.Point(171, 43)
		Me._cbMateriale_1.Name = "_cbMateriale_1"
		Me._cbMateriale_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbMateriale_1.Size = New System.Drawing.Size(166, 26)
		Me._cbMateriale_1.TabIndex = 15
		Me._cbMateriale_1.Text = "Materiale"
		Me._labTipoTorcia_1.BackColor = System.Drawing.SystemColors.Control
		Me._labTipoTorcia_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTipoTorcia_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTipoTorcia_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTipoTorcia.SetIndex(_labTipoTorcia_1, CType(1, Short))
		Me._labTipoTorcia_1.Location = New System.Drawing.Point(8, 22)
		Me._labTipoTorcia_1.Name = "_labTipoTorcia_1"
		Me._labTipoTorcia_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTipoTorcia_1.Size = New System.Drawing.Size(163, 21)
		Me._labTipoTorcia_1.TabIndex = 283
		Me._labTipoTorcia_1.Text = "Tipo Torcia"
		Me._labTipoTorcia_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._labMateriale_1.BackColor = System.Drawing.SystemColors.Control
		Me._labMateriale_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labMateriale_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labMateriale_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labMateriale.SetIndex(_labMateriale_1, CType(1, Short))
		Me._labMateriale_1.Location = New System.Drawing.Point(8, 50)
		Me._labMateriale_1.Name = "_labMateriale_1"
		Me._labMateriale_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labMateriale_1.Size = New System.Drawing.Size(163, 21)
		Me._labMateriale_1.TabIndex = 282
		Me._labMateriale_1.Text = "Materiale"
		Me._labMateriale_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._labCorrenteNominale_1.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteNominale_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteNominale_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteNominale_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteNominale.SetIndex(_labCorrenteNominale_1, CType(1, Short))
		Me._labCorrenteNominale_1.Location = New System.Drawing.Point(8, 78)
		Me._labCorrenteNominale_1.Name = "_labCorrenteNominale_1"
		Me._labCorrenteNominale_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteNominale_1.Size = New System.Drawing.Size(163, 21)
		Me._labCorrenteNominale_1.TabIndex = 281
		Me._labCorrenteNominale_1.Text = "Corrente Nominale"
		Me._labCorrenteNominale_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._labTipiDiGas_1.BackColor = System.Drawing.SystemColors.Control
		Me._labTipiDiGas_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTipiDiGas_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTipiDiGas_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTipiDiGas.SetIndex(_labTipiDiGas_1, CType(1, Short))
		Me._labTipiDiGas_1.Location = New System.Drawing.Point(8, 106)
		Me._labTipiDiGas_1.Name = "_labTipiDiGas_1"
		Me._labTipiDiGas_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTipiDiGas_1.Size = New System.Drawing.Size(163, 21)
		Me._labTipiDiGas_1.TabIndex = 280
		Me._labTipiDiGas_1.Text = "Tipi Di Gas"
		Me._labTipiDiGas_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._labSpessore_1.BackColor = System.Drawing.SystemColors.Control
		Me._labSpessore_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labSpessore_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labSpessore_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSpessore.SetIndex(_labSpessore_1, CType(1, Short))
		Me._labSpessore_1.Location = New System.Drawing.Point(8, 134)
		Me._labSpessore_1.Name = "_labSpessore_1"
		Me._labSpessore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labSpessore_1.Size = New System.Drawing.Size(163, 21)
		Me._labSpessore_1.TabIndex = 279
		Me._labSpessore_1.Text = "Spessore"
		Me._labSpessore_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label18_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label18_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label18_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label18_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label18.SetIndex(_Label18_1, CType(1, Short))
		Me._Label18_1.Location = New System.Drawing.Point(345, 72)
		Me._Label18_1.Name = "_Label18_1"
		Me._Label18_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label18_1.Size = New System.Drawing.Size(37, 21)
		Me._Label18_1.TabIndex = 78
		Me._Label18_1.Text = "A"
		Me._Label12_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label12_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label12_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label12_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.SetIndex(_Label12_1, CType(1, Short))
		Me._Label12_1.Location = New System.Drawing.Point(345, 128)
		Me._Label12_1.Name = "_Label12_1"
		Me._Label12_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label12_1.Size = New System.Drawing.Size(37, 21)
		Me._Label12_1.TabIndex = 77
		Me._Label12_1.Text = "mm"
		Me._frmDatiGenerali_1.BackColor = System.Drawing.SystemColors.Control
		Me._frmDatiGenerali_1.Controls.Add(_txtCorrenteSpigolo_1)
		Me._frmDatiGenerali_1.Controls.Add(_txtCorrenteArco_1)
		Me._frmDatiGenerali_1.Controls.Add(_txtTensioneArco_1)
		Me._frmDatiGenerali_1.Controls.Add(_txtAltezzaSfondamento_1)
		Me._frmDatiGenerali_1.Controls.Add(_txtAltezzaTrasferimento_1)
		Me._frmDatiGenerali_1.Controls.Add(_txtAltezzaTaglio_1)
		Me._frmDatiGenerali_1.Controls.Add(_txtRitardoMovimento_1)
		Me._frmDatiGenerali_1.Controls.Add(_txtRitardoInserzione_1)
		Me._frmDatiGenerali_1.Controls.Add(_txtTempoSfondamento_1)
		Me._frmDatiGenerali_1.Controls.Add(_txtKerf_1)
		Me._frmDatiGenerali_1.Controls.Add(_txtVelocita_1)
		Me._frmDatiGenerali_1.Controls.Add(_Label21_1)
		Me._frmDatiGenerali_1.Controls.Add(_labCorrenteSpigolo_1)
		Me._frmDatiGenerali_1.Controls.Add(_Label19_1)
		Me._frmDatiGenerali_1.Controls.Add(_labCorrenteArco_1)
		Me._frmDatiGenerali_1.Controls.Add(_Label17_1)
		Me._frmDatiGenerali_1.Controls.Add(_labTensioneArco_1)
		Me._frmDatiGenerali_1.Controls.Add(_Label15_1)
		Me._frmDatiGenerali_1.Controls.Add(_labAltezzaSfondamento_1)
		Me._frmDatiGenerali_1.Controls.Add(_Label13_1)
		Me._frmDatiGenerali_1.Controls.Add(_labAltezzaTrasferimento_1)
		Me._frmDatiGenerali_1.Controls.Add(_Label11_1)
		Me._frmDatiGenerali_1.Controls.Add(_labAltezzaTaglio_1)
		Me._frmDatiGenerali_1.Controls.Add(_Label9_1)
		Me._frmDatiGenerali_1.Controls.Add(_labRitardoMovimento_1)
		Me._frmDatiGenerali_1.Controls.Add(_Label7_1)
		Me._frmDatiGenerali_1.Controls.Add(_labRitardoInserzione_1)
		Me._frmDatiGenerali_1.Controls.Add(_Label5_1)
		Me._frmDatiGenerali_1.Controls.Add(_labTempoSfondamento_1)
		Me._frmDatiGenerali_1.Controls.Add(_Label3_1)
		Me._frmDatiGenerali_1.Controls.Add(_labKerf_1)
		Me._frmDatiGenerali_1.Controls.Add(_Label1_1)
		Me._frmDatiGenerali_1.Controls.Add(_labVelocita_1)
		Me._frmDatiGenerali_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmDatiGenerali_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmDatiGenerali.SetIndex(_frmDatiGenerali_1, CType(1, Short))
		Me._frmDatiGenerali_1.Location = New System.Drawing.Point(393, 5)
		Me._frmDatiGenerali_1.Name = "_frmDatiGenerali_1"
		Me._frmDatiGenerali_1.Padding = New System.Windows.Forms.Padding(0)
		Me._frmDatiGenerali_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmDatiGenerali_1.Size = New System.Drawing.Size(387, 383)
		Me._frmDatiGenerali_1.TabIndex = 79
		Me._frmDatiGenerali_1.TabStop = False
		Me._frmDatiGenerali_1.Text = "Dati Generali CNC"
		Me._txtCorrenteSpigolo_1.AcceptsReturn = True
		Me._txtCorrenteSpigolo_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtCorrenteSpigolo_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCorrenteSpigolo_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCorrenteSpigolo_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCorrenteSpigolo.SetIndex(_txtCorrenteSpigolo_1, CType(1, Short))
		Me._txtCorrenteSpigolo_1.Location = New System.Drawing.Point(232, 321)
		Me._txtCorrenteSpigolo_1.MaxLength = 0
		Me._txtCorrenteSpigolo_1.Name = "_txtCorrenteSpigolo_1"
		Me._txtCorrenteSpigolo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCorrenteSpigolo_1.Size = New System.Drawing.Size(81, 27)
		Me._txtCorrenteSpigolo_1.TabIndex = 35
		Me._txtCorrenteSpigolo_1.Text = "0"
		Me._txtCorrenteSpigolo_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtCorrenteArco_1.AcceptsReturn = True
		Me._txtCorrenteArco_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtCorrenteArco_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCorrenteArco_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCorrenteArco_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCorrenteArco.SetIndex(_txtCorrenteArco_1, CType(1, Short))
		Me._txtCorrenteArco_1.Location = New System.Drawing.Point(232, 291)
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
		Me._txtTensioneArco_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTensioneArco_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTensioneArco.SetIndex(_txtTensioneArco_1, CType(1, Short))
		Me._txtTensioneArco_1.Location = New System.Drawing.Point(232, 262)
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
		Me._txtAltezzaSfondamento_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaSfondamento_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaSfondamento.SetIndex(_txtAltezzaSfondamento_1, CType(1, Short))
		Me._txtAltezzaSfondamento_1.Location = New System.Drawing.Point(232, 234)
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
		Me._txtAltezzaTrasferimento_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTrasferimento_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaTrasferimento.SetIndex(_txtAltezzaTrasferimento_1, CType(1, Short))
		Me._txtAltezzaTrasferimento_1.Location = New System.Drawing.Point(232, 206)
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
		Me._txtAltezzaTaglio_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTaglio_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaTaglio.SetIndex(_txtAltezzaTaglio_1, CType(1, Short))
		Me._txtAltezzaTaglio_1.Location = New System.Drawing.Point(232, 178)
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
		Me._txtRitardoMovimento_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoMovimento_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoMovimento.SetIndex(_txtRitardoMovimento_1, CType(1, Short))
		Me._txtRitardoMovimento_1.Location = New System.Drawing.Point(232, 150)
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
		Me._txtRitardoInserzione_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoInserzione_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoInserzione.SetIndex(_txtRitardoInserzione_1, CType(1, Short))
		Me._txtRitardoInserzione_1.Location = New System.Drawing.Point(232, 122)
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
		Me._txtTempoSfondamento_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTempoSfondamento_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTempoSfondamento.SetIndex(_txtTempoSfondamento_1, CType(1, Short))
		Me._txtTempoSfondamento_1.Location = New System.Drawing.Point(232, 94)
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
		Me._txtKerf_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtKerf_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtKerf.SetIndex(_txtKerf_1, CType(1, Short))
		Me._txtKerf_1.Location = New System.Drawing.Point(232, 66)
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
		Me._txtVelocita_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtVelocita_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVelocita.SetIndex(_txtVelocita_1, CType(1, Short))
		Me._txtVelocita_1.Location = New System.Drawing.Point(232, 38)
		Me._txtVelocita_1.MaxLength = 0
		Me._txtVelocita_1.Name = "_txtVelocita_1"
		Me._txtVelocita_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtVelocita_1.Size = New System.Drawing.Size(81, 27)
		Me._txtVelocita_1.TabIndex = 25
		Me._txtVelocita_1.Text = "0"
		Me._txtVelocita_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._Label21_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label21_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label21_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label21_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label21.SetIndex(_Label21_1, CType(1, Short))
		Me._Label21_1.Location = New System.Drawing.Point(314, 328)
		Me._Label21_1.Name = "_Label21_1"
		Me._Label21_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label21_1.Size = New System.Drawing.Size(69, 21)
		Me._Label21_1.TabIndex = 101
		Me._Label21_1.Text = "%"
		Me._labCorrenteSpigolo_1.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteSpigolo_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteSpigolo_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteSpigolo_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteSpigolo.SetIndex(_labCorrenteSpigolo_1, CType(1, Short))
		Me._labCorrenteSpigolo_1.Location = New System.Drawing.Point(8, 328)
		Me._labCorrenteSpigolo_1.Name = "_labCorrenteSpigolo_1"
		Me._labCorrenteSpigolo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteSpigolo_1.Size = New System.Drawing.Size(221, 21)
		Me._labCorrenteSpigolo_1.TabIndex = 100
		Me._labCorrenteSpigolo_1.Text = "Corrente di Spigolo"
		Me._labCorrenteSpigolo_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label19_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label19_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label19_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label19_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.SetIndex(_Label19_1, CType(1, Short))
		Me._Label19_1.Location = New System.Drawing.Point(314, 298)
		Me._Label19_1.Name = "_Label19_1"
		Me._Label19_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label19_1.Size = New System.Drawing.Size(69, 21)
		Me._Label19_1.TabIndex = 99
		Me._Label19_1.Text = "amps"
		Me._labCorrenteArco_1.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteArco_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteArco_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteArco_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteArco.SetIndex(_labCorrenteArco_1, CType(1, Short))
		Me._labCorrenteArco_1.Location = New System.Drawing.Point(8, 300)
		Me._labCorrenteArco_1.Name = "_labCorrenteArco_1"
		Me._labCorrenteArco_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteArco_1.Size = New System.Drawing.Size(221, 21)
		Me._labCorrenteArco_1.TabIndex = 98
		Me._labCorrenteArco_1.Text = "Corrente Arco"
		Me._labCorrenteArco_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label17_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label17_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label17_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label17_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.SetIndex(_Label17_1, CType(1, Short))
		Me._Label17_1.Location = New System.Drawing.Point(314, 270)
		Me._Label17_1.Name = "_Label17_1"
		Me._Label17_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label17_1.Size = New System.Drawing.Size(69, 21)
		Me._Label17_1.TabIndex = 97
		Me._Label17_1.Text = "volts"
		Me._labTensioneArco_1.BackColor = System.Drawing.SystemColors.Control
		Me._labTensioneArco_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTensioneArco_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTensioneArco_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTensioneArco.SetIndex(_labTensioneArco_1, CType(1, Short))
		Me._labTensioneArco_1.Location = New System.Drawing.Point(8, 272)
		Me._labTensioneArco_1.Name = "_labTensioneArco_1"
		Me._labTensioneArco_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTensioneArco_1.Size = New System.Drawing.Size(221, 21)
		Me._labTensioneArco_1.TabIndex = 96
		Me._labTensioneArco_1.Text = "Tensione Arco"
		Me._labTensioneArco_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label15_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label15_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label15_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label15_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.SetIndex(_Label15_1, CType(1, Short))
		Me._Label15_1.Location = New System.Drawing.Point(314, 241)
		Me._Label15_1.Name = "_Label15_1"
		Me._Label15_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label15_1.Size = New System.Drawing.Size(69, 21)
		Me._Label15_1.TabIndex = 95
		Me._Label15_1.Text = "mm"
		Me._labAltezzaSfondamento_1.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaSfondamento_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaSfondamento_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaSfondamento_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaSfondamento.SetIndex(_labAltezzaSfondamento_1, CType(1, Short))
		Me._labAltezzaSfondamento_1.Location = New System.Drawing.Point(8, 243)
		Me._labAltezzaSfondamento_1.Name = "_labAltezzaSfondamento_1"
		Me._labAltezzaSfondamento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaSfondamento_1.Size = New System.Drawing.Size(221, 21)
		Me._labAltezzaSfondamento_1.TabIndex = 94
		Me._labAltezzaSfondamento_1.Text = "Altezza per Sfondamento"
		Me._labAltezzaSfondamento_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label13_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label13_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label13_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label13_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.SetIndex(_Label13_1, CType(1, Short))
		Me._Label13_1.Location = New System.Drawing.Point(314, 213)
		Me._Label13_1.Name = "_Label13_1"
		Me._Label13_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label13_1.Size = New System.Drawing.Size(69, 21)
		Me._Label13_1.TabIndex = 93
		Me._Label13_1.Text = "mm"
		Me._labAltezzaTrasferimento_1.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaTrasferimento_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaTrasferimento_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaTrasferimento_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaTrasferimento.SetIndex(_labAltezzaTrasferimento_1, CType(1, Short))
		Me._labAltezzaTrasferimento_1.Location = New System.Drawing.Point(8, 215)
		Me._labAltezzaTrasferimento_1.Name = "_labAltezzaTrasferimento_1"
		Me._labAltezzaTrasferimento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaTrasferimento_1.Size = New System.Drawing.Size(221, 21)
		Me._labAltezzaTrasferimento_1.TabIndex = 92
		Me._labAltezzaTrasferimento_1.Text = "Altezza Trasferimento Arco"
		Me._labAltezzaTrasferimento_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label11_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label11_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(_Label11_1, CType(1, Short))
		Me._Label11_1.Location = New System.Drawing.Point(314, 185)
		Me._Label11_1.Name = "_Label11_1"
		Me._Label11_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_1.Size = New System.Drawing.Size(69, 21)
		Me._Label11_1.TabIndex = 91
		Me._Label11_1.Text = "mm"
		Me._labAltezzaTaglio_1.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaTaglio_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaTaglio_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaTaglio_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaTaglio.SetIndex(_labAltezzaTaglio_1, CType(1, Short))
		Me._labAltezzaTaglio_1.Location = New System.Drawing.Point(8, 187)
		Me._labAltezzaTaglio_1.Name = "_labAltezzaTaglio_1"
		Me._labAltezzaTaglio_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaTaglio_1.Size = New System.Drawing.Size(221, 21)
		Me._labAltezzaTaglio_1.TabIndex = 90
		Me._labAltezzaTaglio_1.Text = "AltezzaTaglio"
		Me._labAltezzaTaglio_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label9_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(_Label9_1, CType(1, Short))
		Me._Label9_1.Location = New System.Drawing.Point(314, 157)
		Me._Label9_1.Name = "_Label9_1"
		Me._Label9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_1.Size = New System.Drawing.Size(69, 21)
		Me._Label9_1.TabIndex = 89
		Me._Label9_1.Text = "sec."
		Me._labRitardoMovimento_1.BackColor = System.Drawing.SystemColors.Control
		Me._labRitardoMovimento_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labRitardoMovimento_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labRitardoMovimento_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labRitardoMovimento.SetIndex(_labRitardoMovimento_1, CType(1, Short))
		Me._labRitardoMovimento_1.Location = New System.Drawing.Point(8, 159)
		Me._labRitardoMovimento_1.Name = "_labRitardoMovimento_1"
		Me._labRitardoMovimento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labRitardoMovimento_1.Size = New System.Drawing.Size(221, 21)
		Me._labRitardoMovimento_1.TabIndex = 88
		Me._labRitardoMovimento_1.Text = "Ritardo Movimento dopo HCS"
		Me._labRitardoMovimento_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label7_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label7_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label7_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(_Label7_1, CType(1, Short))
		Me._Label7_1.Location = New System.Drawing.Point(314, 129)
		Me._Label7_1.Name = "_Label7_1"
		Me._Label7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_1.Size = New System.Drawing.Size(69, 21)
		Me._Label7_1.TabIndex = 87
		Me._Label7_1.Text = "sec."
		Me._labRitardoInserzione_1.BackColor = System.Drawing.SystemColors.Control
		Me._labRitardoInserzione_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labRitardoInserzione_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labRitardoInserzione_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labRitardoInserzione.SetIndex(_labRitardoInserzione_1, CType(1, Short))
		Me._labRitardoInserzione_1.Location = New System.Drawing.Point(8, 131)
		Me._labRitardoInserzione_1.Name = "_labRitardoInserzione_1"
		Me._labRitardoInserzione_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labRitardoInserzione_1.Size = New System.Drawing.Size(221, 21)
		Me._labRitardoInserzione_1.TabIndex = 86
		Me._labRitardoInserzione_1.Text = "Ritardo Inserzione HCS"
		Me._labRitardoInserzione_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label5_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label5_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label5_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(_Label5_1, CType(1, Short))
		Me._Label5_1.Location = New System.Drawing.Point(314, 101)
		Me._Label5_1.Name = "_Label5_1"
		Me._Label5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_1.Size = New System.Drawing.Size(69, 21)
		Me._Label5_1.TabIndex = 85
		Me._Label5_1.Text = "sec."
		Me._labTempoSfondamento_1.BackColor = System.Drawing.SystemColors.Control
		Me._labTempoSfondamento_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTempoSfondamento_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTempoSfondamento_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTempoSfondamento.SetIndex(_labTempoSfondamento_1, CType(1, Short))
		Me._labTempoSfondamento_1.Location = New System.Drawing.Point(8, 103)
		Me._labTempoSfondamento_1.Name = "_labTempoSfondamento_1"
		Me._labTempoSfondamento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTempoSfondamento_1.Size = New System.Drawing.Size(221, 21)
		Me._labTempoSfondamento_1.TabIndex = 84
		Me._labTempoSfondamento_1.Text = "Tempo di Sfondamento"
		Me._labTempoSfondamento_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label3_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_1, CType(1, Short))
		Me._Label3_1.Location = New System.Drawing.Point(314, 73)
		Me._Label3_1.Name = "_Label3_1"
		Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_1.Size = New System.Drawing.Size(69, 21)
		Me._Label3_1.TabIndex = 83
		Me._Label3_1.Text = "mm"
		Me._labKerf_1.BackColor = System.Drawing.SystemColors.Control
		Me._labKerf_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labKerf_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labKerf_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labKerf.SetIndex(_labKerf_1, CType(1, Short))
		Me._labKerf_1.Location = New System.Drawing.Point(8, 75)
		Me._labKerf_1.Name = "_labKerf_1"
		Me._labKerf_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labKerf_1.Size = New System.Drawing.Size(221, 21)
		Me._labKerf_1.TabIndex = 82
		Me._labKerf_1.Text = "Kerf"
		Me._labKerf_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(_Label1_1, CType(1, Short))
		Me._Label1_1.Location = New System.Drawing.Point(314, 45)
		Me._Label1_1.Name = "_Label1_1"
		Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_1.Size = New System.Drawing.Size(69, 21)
		Me._Label1_1.TabIndex = 81
		Me._Label1_1.Text = "mm/min"
		Me._labVelocita_1.BackColor = System.Drawing.SystemColors.Control
		Me._labVelocita_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labVelocita_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labVelocita_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labVelocita.SetIndex(_labVelocita_1, CType(1, Short))
		Me._labVelocita_1.Location = New System.Drawing.Point(8, 47)
		Me._labVelocita_1.Name = "_labVelocita_1"
		Me._labVelocita_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labVelocita_1.Size = New System.Drawing.Size(221, 21)
		Me._labVelocita_1.TabIndex = 80
		Me._labVelocita_1.Text = "Velocità di Taglio"
		Me._labVelocita_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._tabStripHyper_TabPage1.Controls.Add(_frmDatiGenerali_2)
		Me._tabStripHyper_TabPage1.Controls.Add(_frmProcesso_2)
		Me._tabStripHyper_TabPage1.Controls.Add(_frmGasPlasma_2)
		Me._tabStripHyper_TabPage1.Controls.Add(_frmGasProtezione_2)
		Me._tabStripHyper_TabPage1.Location = New System.Drawing.Point(4, 34)
		Me._tabStripHyper_TabPage1.Name = "_tabStripHyper_TabPage1"
		Me._tabStripHyper_TabPage1.Size = New System.Drawing.Size(778, 439)
		Me._tabStripHyper_TabPage1.TabIndex = 1
		Me._tabStripHyper_TabPage1.Text = "Plasma 2"
		Me._tabStripHyper_TabPage1.UseVisualStyleBackColor = True
		Me._frmDatiGenerali_2.BackColor = System.Drawing.SystemColors.Control
		Me._frmDatiGenerali_2.Controls.Add(_txtVelocita_2)
		Me._frmDatiGenerali_2.Controls.Add(_txtKerf_2)
		Me._frmDatiGenerali_2.Controls.Add(_txtTempoSfondamento_2)
		Me._frmDatiGenerali_2.Controls.Add(_txtRitardoInserzione_2)
		Me._frmDatiGenerali_2.Controls.Add(_txtRitardoMovimento_2)
		Me._frmDatiGenerali_2.Controls.Add(_txtAltezzaTaglio_2)
		Me._frmDatiGenerali_2.Controls.Add(_txtAltezzaTrasferimento_2)
		Me._frmDatiGenerali_2.Controls.Add(_txtAltezzaSfondamento_2)
		Me._frmDatiGenerali_2.Controls.Add(_txtTensioneArco_2)
		Me._frmDatiGenerali_2.Controls.Add(_txtCorrenteArco_2)
		Me._frmDatiGenerali_2.Controls.Add(_txtCorrenteSpigolo_2)
		Me._frmDatiGenerali_2.Controls.Add(_labVelocita_2)
		Me._frmDatiGenerali_2.Controls.Add(_Label1_2)
		Me._frmDatiGenerali_2.Controls.Add(_labKerf_2)
		Me._frmDatiGenerali_2.Controls.Add(_Label3_2)
		Me._frmDatiGenerali_2.Controls.Add(_labTempoSfondamento_2)
		Me._frmDatiGenerali_2.Controls.Add(_Label5_2)
		Me._frmDatiGenerali_2.Controls.Add(_labRitardoInserzione_2)
		Me._frmDatiGenerali_2.Controls.Add(_Label7_2)
		Me._frmDatiGenerali_2.Controls.Add(_labRitardoMovimento_2)
		Me._frmDatiGenerali_2.Controls.Add(_Label9_2)
		Me._frmDatiGenerali_2.Controls.Add(_labAltezzaTaglio_2)
		Me._frmDatiGenerali_2.Controls.Add(_Label11_2)
		Me._frmDatiGenerali_2.Controls.Add(_labAltezzaTrasferimento_2)
		Me._frmDatiGenerali_2.Controls.Add(_Label13_2)
		Me._frmDatiGenerali_2.Controls.Add(_labAltezzaSfondamento_2)
		Me._frmDatiGenerali_2.Controls.Add(_Label15_2)
		Me._frmDatiGenerali_2.Controls.Add(_labTensioneArco_2)
		Me._frmDatiGenerali_2.Controls.Add(_Label17_2)
		Me._frmDatiGenerali_2.Controls.Add(_labCorrenteArco_2)
		Me._frmDatiGenerali_2.Controls.Add(_Label19_2)
		Me._frmDatiGenerali_2.Controls.Add(_labCorrenteSpigolo_2)
		Me._frmDatiGenerali_2.Controls.Add(_Label21_2)
		Me._frmDatiGenerali_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmDatiGenerali_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmDatiGenerali.SetIndex(_frmDatiGenerali_2, CType(2, Short))
		Me._frmDatiGenerali_2.Location = New System.Drawing.Point(393, 5)
		Me._frmDatiGenerali_2.Name = "_frmDatiGenerali_2"
		Me._frmDatiGenerali_2.Padding = New System.Windows.Forms.Padding(0)
		Me._frmDatiGenerali_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmDatiGenerali_2.Size = New System.Drawing.Size(387, 383)
		Me._frmDatiGenerali_2.TabIndex = 136
		Me._frmDatiGenerali_2.TabStop = False
		Me._frmDatiGenerali_2.Text = "Dati Generali CNC"
		Me._txtVelocita_2.AcceptsReturn = True
		Me._txtVelocita_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtVelocita_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtVelocita_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtVelocita_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVelocita.SetIndex(_txtVelocita_2, CType(2, Short))
		Me._txtVelocita_2.Location = New System.Drawing.Point(232, 38)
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
		Me._txtKerf_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtKerf_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtKerf.SetIndex(_txtKerf_2, CType(2, Short))
		Me._txtKerf_2.Location = New System.Drawing.Point(232, 66)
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
		Me._txtTempoSfondamento_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTempoSfondamento_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTempoSfondamento.SetIndex(_txtTempoSfondamento_2, CType(2, Short))
		Me._txtTempoSfondamento_2.Location = New System.Drawing.Point(232, 94)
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
		Me._txtRitardoInserzione_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoInserzione_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoInserzione.SetIndex(_txtRitardoInserzione_2, CType(2, Short))
		Me._txtRitardoInserzione_2.Location = New System.Drawing.Point(232, 122)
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
		Me._txtRitardoMovimento_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoMovimento_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoMovimento.SetIndex(_txtRitardoMovimento_2, CType(2, Short))
		Me._txtRitardoMovimento_2.Location = New System.Drawing.Point(232, 150)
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
		Me._txtAltezzaTaglio_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTaglio_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaTaglio.SetIndex(_txtAltezzaTaglio_2, CType(2, Short))
		Me._txtAltezzaTaglio_2.Location = New System.Drawing.Point(232, 178)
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
		Me._txtAltezzaTrasferimento_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTrasferimento_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaTrasferimento.SetIndex(_txtAltezzaTrasferimento_2, CType(2, Short))
		Me._txtAltezzaTrasferimento_2.Location = New System.Drawing.Point(232, 206)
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
		Me._txtAltezzaSfondamento_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaSfondamento_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaSfondamento.SetIndex(_txtAltezzaSfondamento_2, CType(2, Short))
		Me._txtAltezzaSfondamento_2.Location = New System.Drawing.Point(232, 234)
		Me._txtAltezzaSfondamento_2.MaxLength = 0
		Me._txtAltezzaSfondamento_2.Name = "_txtAltezzaSfondamento_2"
	End Sub
#End Region 
End Class
