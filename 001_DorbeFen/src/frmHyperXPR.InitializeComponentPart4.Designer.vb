Partial Class frmHyperXPR
	Inherits System.Windows.Forms.Form
#Region "Codice generato da Progettazione Windows Form "
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart4()
		' NOTA: la procedura che segue è richiesta da Progettazione Windows Form
		' Può essere modificata in Progettazione Windows Form.
		' Non modificarla nell'editor del codice.
Me._txtTempoSfondamento_3.Name = "_txtTempoSfondamento_3"
Me._txtTempoSfondamento_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txtTempoSfondamento_3.Size = New System.Drawing.Size(81, 27)
Me._txtTempoSfondamento_3.TabIndex = 47
Me._txtTempoSfondamento_3.Text = "0"
Me._txtTempoSfondamento_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
Me._txtKerf_3.AcceptsReturn = True
Me._txtKerf_3.BackColor = System.Drawing.SystemColors.Window
Me._txtKerf_3.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txtKerf_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._txtKerf_3.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtKerf.SetIndex(Me._txtKerf_3, CType(3, Short))
Me._txtKerf_3.Location = New System.Drawing.Point(232, 41)
Me._txtKerf_3.MaxLength = 0
Me._txtKerf_3.Name = "_txtKerf_3"
Me._txtKerf_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txtKerf_3.Size = New System.Drawing.Size(81, 27)
Me._txtKerf_3.TabIndex = 46
Me._txtKerf_3.Text = "0"
Me._txtKerf_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
Me._txtVelocita_3.AcceptsReturn = True
Me._txtVelocita_3.BackColor = System.Drawing.SystemColors.Window
Me._txtVelocita_3.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txtVelocita_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._txtVelocita_3.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtVelocita.SetIndex(Me._txtVelocita_3, CType(3, Short))
Me._txtVelocita_3.Location = New System.Drawing.Point(232, 13)
Me._txtVelocita_3.MaxLength = 0
Me._txtVelocita_3.Name = "_txtVelocita_3"
Me._txtVelocita_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txtVelocita_3.Size = New System.Drawing.Size(81, 27)
Me._txtVelocita_3.TabIndex = 45
Me._txtVelocita_3.Text = "0"
Me._txtVelocita_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
Me._Label19_3.BackColor = System.Drawing.SystemColors.Control
Me._Label19_3.Cursor = System.Windows.Forms.Cursors.Default
Me._Label19_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._Label19_3.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label19.SetIndex(Me._Label19_3, CType(3, Short))
Me._Label19_3.Location = New System.Drawing.Point(314, 273)
Me._Label19_3.Name = "_Label19_3"
Me._Label19_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label19_3.Size = New System.Drawing.Size(69, 21)
Me._Label19_3.TabIndex = 208
Me._Label19_3.Text = "amps"
Me._labCorrenteArco_3.BackColor = System.Drawing.SystemColors.Control
Me._labCorrenteArco_3.Cursor = System.Windows.Forms.Cursors.Default
Me._labCorrenteArco_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._labCorrenteArco_3.ForeColor = System.Drawing.SystemColors.ControlText
Me.labCorrenteArco.SetIndex(Me._labCorrenteArco_3, CType(3, Short))
Me._labCorrenteArco_3.Location = New System.Drawing.Point(8, 275)
Me._labCorrenteArco_3.Name = "_labCorrenteArco_3"
Me._labCorrenteArco_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._labCorrenteArco_3.Size = New System.Drawing.Size(221, 21)
Me._labCorrenteArco_3.TabIndex = 207
Me._labCorrenteArco_3.Text = "Corrente Arco"
Me._labCorrenteArco_3.TextAlign = System.Drawing.ContentAlignment.TopRight
Me._Label17_3.BackColor = System.Drawing.SystemColors.Control
Me._Label17_3.Cursor = System.Windows.Forms.Cursors.Default
Me._Label17_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._Label17_3.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label17.SetIndex(Me._Label17_3, CType(3, Short))
Me._Label17_3.Location = New System.Drawing.Point(314, 245)
Me._Label17_3.Name = "_Label17_3"
Me._Label17_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label17_3.Size = New System.Drawing.Size(69, 21)
Me._Label17_3.TabIndex = 206
Me._Label17_3.Text = "volts"
Me._labTensioneArco_3.BackColor = System.Drawing.SystemColors.Control
Me._labTensioneArco_3.Cursor = System.Windows.Forms.Cursors.Default
Me._labTensioneArco_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._labTensioneArco_3.ForeColor = System.Drawing.SystemColors.ControlText
Me.labTensioneArco.SetIndex(Me._labTensioneArco_3, CType(3, Short))
Me._labTensioneArco_3.Location = New System.Drawing.Point(8, 247)
Me._labTensioneArco_3.Name = "_labTensioneArco_3"
Me._labTensioneArco_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._labTensioneArco_3.Size = New System.Drawing.Size(221, 21)
Me._labTensioneArco_3.TabIndex = 205
Me._labTensioneArco_3.Text = "Tensione Arco"
Me._labTensioneArco_3.TextAlign = System.Drawing.ContentAlignment.TopRight
Me._Label15_3.BackColor = System.Drawing.SystemColors.Control
Me._Label15_3.Cursor = System.Windows.Forms.Cursors.Default
Me._Label15_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._Label15_3.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label15.SetIndex(Me._Label15_3, CType(3, Short))
Me._Label15_3.Location = New System.Drawing.Point(314, 216)
Me._Label15_3.Name = "_Label15_3"
Me._Label15_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label15_3.Size = New System.Drawing.Size(69, 21)
Me._Label15_3.TabIndex = 204
Me._Label15_3.Text = "mm"
Me._labAltezzaSfondamento_3.BackColor = System.Drawing.SystemColors.Control
Me._labAltezzaSfondamento_3.Cursor = System.Windows.Forms.Cursors.Default
Me._labAltezzaSfondamento_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._labAltezzaSfondamento_3.ForeColor = System.Drawing.SystemColors.ControlText
Me.labAltezzaSfondamento.SetIndex(Me._labAltezzaSfondamento_3, CType(3, Short))
Me._labAltezzaSfondamento_3.Location = New System.Drawing.Point(8, 218)
Me._labAltezzaSfondamento_3.Name = "_labAltezzaSfondamento_3"
Me._labAltezzaSfondamento_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._labAltezzaSfondamento_3.Size = New System.Drawing.Size(221, 21)
Me._labAltezzaSfondamento_3.TabIndex = 203
Me._labAltezzaSfondamento_3.Text = "Altezza per Sfondamento"
Me._labAltezzaSfondamento_3.TextAlign = System.Drawing.ContentAlignment.TopRight
Me._Label13_3.BackColor = System.Drawing.SystemColors.Control
Me._Label13_3.Cursor = System.Windows.Forms.Cursors.Default
Me._Label13_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._Label13_3.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label13.SetIndex(Me._Label13_3, CType(3, Short))
Me._Label13_3.Location = New System.Drawing.Point(314, 188)
Me._Label13_3.Name = "_Label13_3"
Me._Label13_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label13_3.Size = New System.Drawing.Size(69, 21)
Me._Label13_3.TabIndex = 202
Me._Label13_3.Text = "mm"
Me._labAltezzaTrasferimento_3.BackColor = System.Drawing.SystemColors.Control
Me._labAltezzaTrasferimento_3.Cursor = System.Windows.Forms.Cursors.Default
Me._labAltezzaTrasferimento_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._labAltezzaTrasferimento_3.ForeColor = System.Drawing.SystemColors.ControlText
Me.labAltezzaTrasferimento.SetIndex(Me._labAltezzaTrasferimento_3, CType(3, Short))
Me._labAltezzaTrasferimento_3.Location = New System.Drawing.Point(8, 190)
Me._labAltezzaTrasferimento_3.Name = "_labAltezzaTrasferimento_3"
Me._labAltezzaTrasferimento_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._labAltezzaTrasferimento_3.Size = New System.Drawing.Size(221, 21)
Me._labAltezzaTrasferimento_3.TabIndex = 201
Me._labAltezzaTrasferimento_3.Text = "Altezza Trasferimento Arco"
Me._labAltezzaTrasferimento_3.TextAlign = System.Drawing.ContentAlignment.TopRight
Me._Label11_3.BackColor = System.Drawing.SystemColors.Control
Me._Label11_3.Cursor = System.Windows.Forms.Cursors.Default
Me._Label11_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._Label11_3.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label11.SetIndex(Me._Label11_3, CType(3, Short))
Me._Label11_3.Location = New System.Drawing.Point(314, 160)
Me._Label11_3.Name = "_Label11_3"
Me._Label11_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label11_3.Size = New System.Drawing.Size(69, 21)
Me._Label11_3.TabIndex = 200
Me._Label11_3.Text = "mm"
Me._labAltezzaTaglio_3.BackColor = System.Drawing.SystemColors.Control
Me._labAltezzaTaglio_3.Cursor = System.Windows.Forms.Cursors.Default
Me._labAltezzaTaglio_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._labAltezzaTaglio_3.ForeColor = System.Drawing.SystemColors.ControlText
Me.labAltezzaTaglio.SetIndex(Me._labAltezzaTaglio_3, CType(3, Short))
Me._labAltezzaTaglio_3.Location = New System.Drawing.Point(8, 162)
Me._labAltezzaTaglio_3.Name = "_labAltezzaTaglio_3"
Me._labAltezzaTaglio_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._labAltezzaTaglio_3.Size = New System.Drawing.Size(221, 21)
Me._labAltezzaTaglio_3.TabIndex = 199
Me._labAltezzaTaglio_3.Text = "AltezzaTaglio"
Me._labAltezzaTaglio_3.TextAlign = System.Drawing.ContentAlignment.TopRight
Me._Label9_3.BackColor = System.Drawing.SystemColors.Control
Me._Label9_3.Cursor = System.Windows.Forms.Cursors.Default
Me._Label9_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._Label9_3.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label9.SetIndex(Me._Label9_3, CType(3, Short))
Me._Label9_3.Location = New System.Drawing.Point(314, 132)
Me._Label9_3.Name = "_Label9_3"
Me._Label9_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label9_3.Size = New System.Drawing.Size(69, 21)
Me._Label9_3.TabIndex = 198
Me._Label9_3.Text = "sec."
Me._labRitardoMovimento_3.BackColor = System.Drawing.SystemColors.Control
Me._labRitardoMovimento_3.Cursor = System.Windows.Forms.Cursors.Default
Me._labRitardoMovimento_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._labRitardoMovimento_3.ForeColor = System.Drawing.SystemColors.ControlText
Me.labRitardoMovimento.SetIndex(Me._labRitardoMovimento_3, CType(3, Short))
Me._labRitardoMovimento_3.Location = New System.Drawing.Point(8, 134)
Me._labRitardoMovimento_3.Name = "_labRitardoMovimento_3"
Me._labRitardoMovimento_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._labRitardoMovimento_3.Size = New System.Drawing.Size(221, 21)
Me._labRitardoMovimento_3.TabIndex = 197
Me._labRitardoMovimento_3.Text = "Ritardo Movimento dopo HCS"
Me._labRitardoMovimento_3.TextAlign = System.Drawing.ContentAlignment.TopRight
Me._Label7_3.BackColor = System.Drawing.SystemColors.Control
Me._Label7_3.Cursor = System.Windows.Forms.Cursors.Default
Me._Label7_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._Label7_3.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label7.SetIndex(Me._Label7_3, CType(3, Short))
Me._Label7_3.Location = New System.Drawing.Point(314, 104)
Me._Label7_3.Name = "_Label7_3"
Me._Label7_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label7_3.Size = New System.Drawing.Size(69, 21)
Me._Label7_3.TabIndex = 196
Me._Label7_3.Text = "sec."
Me._labRitardoInserzione_3.BackColor = System.Drawing.SystemColors.Control
Me._labRitardoInserzione_3.Cursor = System.Windows.Forms.Cursors.Default
Me._labRitardoInserzione_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._labRitardoInserzione_3.ForeColor = System.Drawing.SystemColors.ControlText
Me.labRitardoInserzione.SetIndex(Me._labRitardoInserzione_3, CType(3, Short))
Me._labRitardoInserzione_3.Location = New System.Drawing.Point(8, 106)
Me._labRitardoInserzione_3.Name = "_labRitardoInserzione_3"
Me._labRitardoInserzione_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._labRitardoInserzione_3.Size = New System.Drawing.Size(221, 21)
Me._labRitardoInserzione_3.TabIndex = 195
Me._labRitardoInserzione_3.Text = "Ritardo Inserzione HCS"
Me._labRitardoInserzione_3.TextAlign = System.Drawing.ContentAlignment.TopRight
Me._Label5_3.BackColor = System.Drawing.SystemColors.Control
Me._Label5_3.Cursor = System.Windows.Forms.Cursors.Default
Me._Label5_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._Label5_3.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label5.SetIndex(Me._Label5_3, CType(3, Short))
Me._Label5_3.Location = New System.Drawing.Point(314, 76)
Me._Label5_3.Name = "_Label5_3"
Me._Label5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label5_3.Size = New System.Drawing.Size(69, 21)
Me._Label5_3.TabIndex = 194
Me._Label5_3.Text = "sec."
Me._labTempoSfondamento_3.BackColor = System.Drawing.SystemColors.Control
Me._labTempoSfondamento_3.Cursor = System.Windows.Forms.Cursors.Default
Me._labTempoSfondamento_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._labTempoSfondamento_3.ForeColor = System.Drawing.SystemColors.ControlText
Me.labTempoSfondamento.SetIndex(Me._labTempoSfondamento_3, CType(3, Short))
Me._labTempoSfondamento_3.Location = New System.Drawing.Point(8, 78)
Me._labTempoSfondamento_3.Name = "_labTempoSfondamento_3"
Me._labTempoSfondamento_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._labTempoSfondamento_3.Size = New System.Drawing.Size(221, 21)
Me._labTempoSfondamento_3.TabIndex = 193
Me._labTempoSfondamento_3.Text = "Tempo di Sfondamento"
Me._labTempoSfondamento_3.TextAlign = System.Drawing.ContentAlignment.TopRight
Me._Label3_3.BackColor = System.Drawing.SystemColors.Control
Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
Me._Label3_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label3.SetIndex(Me._Label3_3, CType(3, Short))
Me._Label3_3.Location = New System.Drawing.Point(314, 48)
Me._Label3_3.Name = "_Label3_3"
Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label3_3.Size = New System.Drawing.Size(69, 21)
Me._Label3_3.TabIndex = 192
Me._Label3_3.Text = "mm"
Me._labKerf_3.BackColor = System.Drawing.SystemColors.Control
Me._labKerf_3.Cursor = System.Windows.Forms.Cursors.Default
Me._labKerf_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._labKerf_3.ForeColor = System.Drawing.SystemColors.ControlText
Me.labKerf.SetIndex(Me._labKerf_3, CType(3, Short))
Me._labKerf_3.Location = New System.Drawing.Point(8, 50)
Me._labKerf_3.Name = "_labKerf_3"
Me._labKerf_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._labKerf_3.Size = New System.Drawing.Size(221, 21)
Me._labKerf_3.TabIndex = 191
Me._labKerf_3.Text = "Kerf"
Me._labKerf_3.TextAlign = System.Drawing.ContentAlignment.TopRight
Me._Label1_3.BackColor = System.Drawing.SystemColors.Control
Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
Me._Label1_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
Me._Label1_3.Location = New System.Drawing.Point(314, 20)
Me._Label1_3.Name = "_Label1_3"
Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label1_3.Size = New System.Drawing.Size(69, 21)
Me._Label1_3.TabIndex = 190
Me._Label1_3.Text = "mm/min"
Me._labVelocita_3.BackColor = System.Drawing.SystemColors.Control
Me._labVelocita_3.Cursor = System.Windows.Forms.Cursors.Default
Me._labVelocita_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._labVelocita_3.ForeColor = System.Drawing.SystemColors.ControlText
Me.labVelocita.SetIndex(Me._labVelocita_3, CType(3, Short))
Me._labVelocita_3.Location = New System.Drawing.Point(8, 22)
Me._labVelocita_3.Name = "_labVelocita_3"
Me._labVelocita_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._labVelocita_3.Size = New System.Drawing.Size(221, 21)
Me._labVelocita_3.TabIndex = 189
Me._labVelocita_3.Text = "Velocità di Taglio"
Me._labVelocita_3.TextAlign = System.Drawing.ContentAlignment.TopRight
Me._tabStripHyper_TabPage3.Controls.Add(Me._frmProcesso_4)
Me._tabStripHyper_TabPage3.Controls.Add(Me._frmDatiGenerali_4)
Me._tabStripHyper_TabPage3.Location = New System.Drawing.Point(4, 34)
Me._tabStripHyper_TabPage3.Name = "_tabStripHyper_TabPage3"
Me._tabStripHyper_TabPage3.Size = New System.Drawing.Size(778, 439)
Me._tabStripHyper_TabPage3.TabIndex = 3
Me._tabStripHyper_TabPage3.Text = "Plasma 4"
Me._tabStripHyper_TabPage3.UseVisualStyleBackColor = True
Me._frmProcesso_4.BackColor = System.Drawing.SystemColors.Control
Me._frmProcesso_4.Controls.Add(Me._cbTipoTorcia_4)
Me._frmProcesso_4.Controls.Add(Me._cbSpessore_4)
Me._frmProcesso_4.Controls.Add(Me._cbTipoGas_4)
Me._frmProcesso_4.Controls.Add(Me._cbCorrente_4)
Me._frmProcesso_4.Controls.Add(Me._cbMateriale_4)
Me._frmProcesso_4.Controls.Add(Me._Label18_4)
Me._frmProcesso_4.Controls.Add(Me._Label12_4)
Me._frmProcesso_4.Controls.Add(Me._labSpessore_4)
Me._frmProcesso_4.Controls.Add(Me._labTipiDiGas_4)
Me._frmProcesso_4.Controls.Add(Me._labCorrenteNominale_4)
Me._frmProcesso_4.Controls.Add(Me._labMateriale_4)
Me._frmProcesso_4.Controls.Add(Me._labTipoTorcia_4)
Me._frmProcesso_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._frmProcesso_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
Me.frmProcesso.SetIndex(Me._frmProcesso_4, CType(4, Short))
Me._frmProcesso_4.Location = New System.Drawing.Point(5, 5)
Me._frmProcesso_4.Name = "_frmProcesso_4"
Me._frmProcesso_4.Padding = New System.Windows.Forms.Padding(0)
Me._frmProcesso_4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._frmProcesso_4.Size = New System.Drawing.Size(386, 219)
Me._frmProcesso_4.TabIndex = 232
Me._frmProcesso_4.TabStop = False
Me._frmProcesso_4.Text = "Selezione Processo"
Me._cbTipoTorcia_4.BackColor = System.Drawing.SystemColors.Window
Me._cbTipoTorcia_4.Cursor = System.Windows.Forms.Cursors.Default
Me._cbTipoTorcia_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._cbTipoTorcia_4.ForeColor = System.Drawing.SystemColors.WindowText
Me.cbTipoTorcia.SetIndex(Me._cbTipoTorcia_4, CType(4, Short))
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
Me.cbSpessore.SetIndex(Me._cbSpessore_4, CType(4, Short))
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
Me.cbTipoGas.SetIndex(Me._cbTipoGas_4, CType(4, Short))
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
Me.cbCorrente.SetIndex(Me._cbCorrente_4, CType(4, Short))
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
Me.cbMateriale.SetIndex(Me._cbMateriale_4, CType(4, Short))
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
Me.Label18.SetIndex(Me._Label18_4, CType(4, Short))
Me._Label18_4.Location = New System.Drawing.Point(345, 72)
Me._Label18_4.Name = "_Label18_4"
Me._Label18_4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label18_4.Size = New System.Drawing.Size(37, 21)
Me._Label18_4.TabIndex = 244
Me._Label18_4.Text = "amp"
Me._Label12_4.BackColor = System.Drawing.SystemColors.Control
Me._Label12_4.Cursor = System.Windows.Forms.Cursors.Default
Me._Label12_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._Label12_4.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label12.SetIndex(Me._Label12_4, CType(4, Short))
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
Me.labSpessore.SetIndex(Me._labSpessore_4, CType(4, Short))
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
Me.labTipiDiGas.SetIndex(Me._labTipiDiGas_4, CType(4, Short))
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
Me.labCorrenteNominale.SetIndex(Me._labCorrenteNominale_4, CType(4, Short))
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
Me.labMateriale.SetIndex(Me._labMateriale_4, CType(4, Short))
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
Me.labTipoTorcia.SetIndex(Me._labTipoTorcia_4, CType(4, Short))
Me._labTipoTorcia_4.Location = New System.Drawing.Point(8, 22)
Me._labTipoTorcia_4.Name = "_labTipoTorcia_4"
Me._labTipoTorcia_4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._labTipoTorcia_4.Size = New System.Drawing.Size(163, 21)
Me._labTipoTorcia_4.TabIndex = 238
Me._labTipoTorcia_4.Text = "Tipo Torcia"
Me._labTipoTorcia_4.TextAlign = System.Drawing.ContentAlignment.TopRight
Me._frmDatiGenerali_4.BackColor = System.Drawing.SystemColors.Control
Me._frmDatiGenerali_4.Controls.Add(Me._txtCorrenteArco_4)
Me._frmDatiGenerali_4.Controls.Add(Me._txtTensioneArco_4)
Me._frmDatiGenerali_4.Controls.Add(Me._txtAltezzaSfondamento_4)
Me._frmDatiGenerali_4.Controls.Add(Me._txtAltezzaTrasferimento_4)
Me._frmDatiGenerali_4.Controls.Add(Me._txtAltezzaTaglio_4)
Me._frmDatiGenerali_4.Controls.Add(Me._txtRitardoMovimento_4)
Me._frmDatiGenerali_4.Controls.Add(Me._txtRitardoInserzione_4)
Me._frmDatiGenerali_4.Controls.Add(Me._txtTempoSfondamento_4)
Me._frmDatiGenerali_4.Controls.Add(Me._txtKerf_4)
Me._frmDatiGenerali_4.Controls.Add(Me._txtVelocita_4)
Me._frmDatiGenerali_4.Controls.Add(Me._Label19_4)
Me._frmDatiGenerali_4.Controls.Add(Me._labCorrenteArco_4)
Me._frmDatiGenerali_4.Controls.Add(Me._Label17_4)
Me._frmDatiGenerali_4.Controls.Add(Me._labTensioneArco_4)
Me._frmDatiGenerali_4.Controls.Add(Me._Label15_4)
Me._frmDatiGenerali_4.Controls.Add(Me._labAltezzaSfondamento_4)
Me._frmDatiGenerali_4.Controls.Add(Me._Label13_4)
Me._frmDatiGenerali_4.Controls.Add(Me._labAltezzaTrasferimento_4)
Me._frmDatiGenerali_4.Controls.Add(Me._Label11_4)
Me._frmDatiGenerali_4.Controls.Add(Me._labAltezzaTaglio_4)
Me._frmDatiGenerali_4.Controls.Add(Me._Label9_4)
Me._frmDatiGenerali_4.Controls.Add(Me._labRitardoMovimento_4)
Me._frmDatiGenerali_4.Controls.Add(Me._Label7_4)
Me._frmDatiGenerali_4.Controls.Add(Me._labRitardoInserzione_4)
Me._frmDatiGenerali_4.Controls.Add(Me._Label5_4)
Me._frmDatiGenerali_4.Controls.Add(Me._labTempoSfondamento_4)
Me._frmDatiGenerali_4.Controls.Add(Me._Label3_4)
Me._frmDatiGenerali_4.Controls.Add(Me._labKerf_4)
Me._frmDatiGenerali_4.Controls.Add(Me._Label1_4)
Me._frmDatiGenerali_4.Controls.Add(Me._labVelocita_4)
Me._frmDatiGenerali_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._frmDatiGenerali_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
Me.frmDatiGenerali.SetIndex(Me._frmDatiGenerali_4, CType(4, Short))
Me._frmDatiGenerali_4.Location = New System.Drawing.Point(393, 5)
Me._frmDatiGenerali_4.Name = "_frmDatiGenerali_4"
Me._frmDatiGenerali_4.Padding = New System.Windows.Forms.Padding(0)
Me._frmDatiGenerali_4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._frmDatiGenerali_4.Size = New System.Drawing.Size(387, 399)
Me._frmDatiGenerali_4.TabIndex = 245
Me._frmDatiGenerali_4.TabStop = False
Me._frmDatiGenerali_4.Text = "Dati Generali CNC"
Me._txtCorrenteArco_4.AcceptsReturn = True
Me._txtCorrenteArco_4.BackColor = System.Drawing.SystemColors.Window
Me._txtCorrenteArco_4.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txtCorrenteArco_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._txtCorrenteArco_4.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtCorrenteArco.SetIndex(Me._txtCorrenteArco_4, CType(4, Short))
Me._txtCorrenteArco_4.Location = New System.Drawing.Point(232, 266)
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
Me.txtTensioneArco.SetIndex(Me._txtTensioneArco_4, CType(4, Short))
Me._txtTensioneArco_4.Location = New System.Drawing.Point(232, 237)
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
Me.txtAltezzaSfondamento.SetIndex(Me._txtAltezzaSfondamento_4, CType(4, Short))
Me._txtAltezzaSfondamento_4.Location = New System.Drawing.Point(232, 209)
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
Me.txtAltezzaTrasferimento.SetIndex(Me._txtAltezzaTrasferimento_4, CType(4, Short))
Me._txtAltezzaTrasferimento_4.Location = New System.Drawing.Point(232, 181)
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
Me.txtAltezzaTaglio.SetIndex(Me._txtAltezzaTaglio_4, CType(4, Short))
Me._txtAltezzaTaglio_4.Location = New System.Drawing.Point(232, 153)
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
Me.txtRitardoMovimento.SetIndex(Me._txtRitardoMovimento_4, CType(4, Short))
Me._txtRitardoMovimento_4.Location = New System.Drawing.Point(232, 125)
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
Me.txtRitardoInserzione.SetIndex(Me._txtRitardoInserzione_4, CType(4, Short))
Me._txtRitardoInserzione_4.Location = New System.Drawing.Point(232, 97)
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
Me.txtTempoSfondamento.SetIndex(Me._txtTempoSfondamento_4, CType(4, Short))
Me._txtTempoSfondamento_4.Location = New System.Drawing.Point(232, 69)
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
Me.txtKerf.SetIndex(Me._txtKerf_4, CType(4, Short))
Me._txtKerf_4.Location = New System.Drawing.Point(232, 41)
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
Me.txtVelocita.SetIndex(Me._txtVelocita_4, CType(4, Short))
Me._txtVelocita_4.Location = New System.Drawing.Point(232, 13)
Me._txtVelocita_4.MaxLength = 0
Me._txtVelocita_4.Name = "_txtVelocita_4"
Me._txtVelocita_4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txtVelocita_4.Size = New System.Drawing.Size(81, 27)
Me._txtVelocita_4.TabIndex = 246
Me._txtVelocita_4.Text = "0"
Me._txtVelocita_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
Me._Label19_4.BackColor = System.Drawing.SystemColors.Control
Me._Label19_4.Cursor = System.Windows.Forms.Cursors.Default
Me._Label19_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._Label19_4.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label19.SetIndex(Me._Label19_4, CType(4, Short))
Me._Label19_4.Location = New System.Drawing.Point(314, 273)
Me._Label19_4.Name = "_Label19_4"
Me._Label19_4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label19_4.Size = New System.Drawing.Size(69, 21)
Me._Label19_4.TabIndex = 276
Me._Label19_4.Text = "amps"
Me._labCorrenteArco_4.BackColor = System.Drawing.SystemColors.Control
Me._labCorrenteArco_4.Cursor = System.Windows.Forms.Cursors.Default
Me._labCorrenteArco_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._labCorrenteArco_4.ForeColor = System.Drawing.SystemColors.ControlText
Me.labCorrenteArco.SetIndex(Me._labCorrenteArco_4, CType(4, Short))
Me._labCorrenteArco_4.Location = New System.Drawing.Point(8, 275)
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
Me.Label17.SetIndex(Me._Label17_4, CType(4, Short))
Me._Label17_4.Location = New System.Drawing.Point(314, 245)
Me._Label17_4.Name = "_Label17_4"
Me._Label17_4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label17_4.Size = New System.Drawing.Size(69, 21)
Me._Label17_4.TabIndex = 274
Me._Label17_4.Text = "volts"
Me._labTensioneArco_4.BackColor = System.Drawing.SystemColors.Control
Me._labTensioneArco_4.Cursor = System.Windows.Forms.Cursors.Default
Me._labTensioneArco_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._labTensioneArco_4.ForeColor = System.Drawing.SystemColors.ControlText
Me.labTensioneArco.SetIndex(Me._labTensioneArco_4, CType(4, Short))
Me._labTensioneArco_4.Location = New System.Drawing.Point(8, 247)
Me._labTensioneArco_4.Name = "_labTensioneArco_4"
Me._labTensioneArco_4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._labTensioneArco_4.Size = New System.Drawing.Size(221, 21)
Me._labTensioneArco_4.TabIndex = 273
Me._labTensioneArco_4.Text = "Tensione Arco"
Me._labTensioneArco_4.TextAlign = System.Drawing.ContentAlignment.TopRight
Me._Label15_4.BackColor = System.Drawing.SystemColors.Control
Me._Label15_4.Cursor = System.Windows.Forms.Cursors.Default
Me._Label15_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._Label15_4.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label15.SetIndex(Me._Label15_4, CType(4, Short))
Me._Label15_4.Location = New System.Drawing.Point(314, 216)
Me._Label15_4.Name = "_Label15_4"
Me._Label15_4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label15_4.Size = New System.Drawing.Size(69, 21)
Me._Label15_4.TabIndex = 272
Me._Label15_4.Text = "mm"
Me._labAltezzaSfondamento_4.BackColor = System.Drawing.SystemColors.Control
Me._labAltezzaSfondamento_4.Cursor = System.Windows.Forms.Cursors.Default
Me._labAltezzaSfondamento_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._labAltezzaSfondamento_4.ForeColor = System.Drawing.SystemColors.ControlText
Me.labAltezzaSfondamento.SetIndex(Me._labAltezzaSfondamento_4, CType(4, Short))
Me._labAltezzaSfondamento_4.Location = New System.Drawing.Point(8, 218)
Me._labAltezzaSfondamento_4.Name = "_labAltezzaSfondamento_4"
Me._labAltezzaSfondamento_4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._labAltezzaSfondamento_4.Size = New System.Drawing.Size(221, 21)
Me._labAltezzaSfondamento_4.TabIndex = 271
Me._labAltezzaSfondamento_4.Text = "Altezza per Sfondamento"
Me._labAltezzaSfondamento_4.TextAlign = System.Drawing.ContentAlignment.TopRight
Me._Label13_4.BackColor = System.Drawing.SystemColors.Control
Me._Label13_4.Cursor = System.Windows.Forms.Cursors.Default
Me._Label13_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._Label13_4.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label13.SetIndex(Me._Label13_4, CType(4, Short))
Me._Label13_4.Location = New System.Drawing.Point(314, 188)
Me._Label13_4.Name = "_Label13_4"
Me._Label13_4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label13_4.Size = New System.Drawing.Size(69, 21)
Me._Label13_4.TabIndex = 270
Me._Label13_4.Text = "mm"
Me._labAltezzaTrasferimento_4.BackColor = System.Drawing.SystemColors.Control
Me._labAltezzaTrasferimento_4.Cursor = System.Windows.Forms.Cursors.Default
Me._labAltezzaTrasferimento_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._labAltezzaTrasferimento_4.ForeColor = System.Drawing.SystemColors.ControlText
Me.labAltezzaTrasferimento.SetIndex(Me._labAltezzaTrasferimento_4, CType(4, Short))
Me._labAltezzaTrasferimento_4.Location = New System.Drawing.Point(8, 190)
Me._labAltezzaTrasferimento_4.Name = "_labAltezzaTrasferimento_4"
Me._labAltezzaTrasferimento_4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._labAltezzaTrasferimento_4.Size = New System.Drawing.Size(221, 21)
Me._labAltezzaTrasferimento_4.TabIndex = 269
Me._labAltezzaTrasferimento_4.Text = "Altezza Trasferimento Arco"
Me._labAltezzaTrasferimento_4.TextAlign = System.Drawing.ContentAlignment.TopRight
Me._Label11_4.BackColor = System.Drawing.SystemColors.Control
Me._Label11_4.Cursor = System.Windows.Forms.Cursors.Default
Me._Label11_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._Label11_4.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label11.SetIndex(Me._Label11_4, CType(4, Short))
Me._Label11_4.Location = New System.Drawing.Point(314, 160)
Me._Label11_4.Name = "_Label11_4"
Me._Label11_4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label11_4.Size = New System.Drawing.Size(69, 21)
Me._Label11_4.TabIndex = 268
Me._Label11_4.Text = "mm"
Me._labAltezzaTaglio_4.BackColor = System.Drawing.SystemColors.Control
Me._labAltezzaTaglio_4.Cursor = System.Windows.Forms.Cursors.Default
Me._labAltezzaTaglio_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._labAltezzaTaglio_4.ForeColor = System.Drawing.SystemColors.ControlText
Me.labAltezzaTaglio.SetIndex(Me._labAltezzaTaglio_4, CType(4, Short))
Me._labAltezzaTaglio_4.Location = New System.Drawing.Point(8, 162)
Me._labAltezzaTaglio_4.Name = "_labAltezzaTaglio_4"
Me._labAltezzaTaglio_4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._labAltezzaTaglio_4.Size = New System.Drawing.Size(221, 21)
Me._labAltezzaTaglio_4.TabIndex = 267
Me._labAltezzaTaglio_4.Text = "AltezzaTaglio"
Me._labAltezzaTaglio_4.TextAlign = System.Drawing.ContentAlignment.TopRight
Me._Label9_4.BackColor = System.Drawing.SystemColors.Control
Me._Label9_4.Cursor = System.Windows.Forms.Cursors.Default
Me._Label9_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._Label9_4.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label9.SetIndex(Me._Label9_4, CType(4, Short))
Me._Label9_4.Location = New System.Drawing.Point(314, 132)
Me._Label9_4.Name = "_Label9_4"
Me._Label9_4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label9_4.Size = New System.Drawing.Size(69, 21)
Me._Label9_4.TabIndex = 266
Me._Label9_4.Text = "sec."
Me._labRitardoMovimento_4.BackColor = System.Drawing.SystemColors.Control
Me._labRitardoMovimento_4.Cursor = System.Windows.Forms.Cursors.Default
Me._labRitardoMovimento_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._labRitardoMovimento_4.ForeColor = System.Drawing.SystemColors.ControlText
Me.labRitardoMovimento.SetIndex(Me._labRitardoMovimento_4, CType(4, Short))
Me._labRitardoMovimento_4.Location = New System.Drawing.Point(8, 134)
Me._labRitardoMovimento_4.Name = "_labRitardoMovimento_4"
Me._labRitardoMovimento_4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._labRitardoMovimento_4.Size = New System.Drawing.Size(221, 21)
Me._labRitardoMovimento_4.TabIndex = 265
Me._labRitardoMovimento_4.Text = "Ritardo Movimento dopo HCS"
Me._labRitardoMovimento_4.TextAlign = System.Drawing.ContentAlignment.TopRight
Me._Label7_4.BackColor = System.Drawing.SystemColors.Control
Me._Label7_4.Cursor = System.Windows.Forms.Cursors.Default
Me._Label7_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._Label7_4.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label7.SetIndex(Me._Label7_4, CType(4, Short))
Me._Label7_4.Location = New System.Drawing.Point(314, 104)
Me._Label7_4.Name = "_Label7_4"
Me._Label7_4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label7_4.Size = New System.Drawing.Size(69, 21)
Me._Label7_4.TabIndex = 264
Me._Label7_4.Text = "sec."
Me._labRitardoInserzione_4.BackColor = System.Drawing.SystemColors.Control
Me._labRitardoInserzione_4.Cursor = System.Windows.Forms.Cursors.Default
Me._labRitardoInserzione_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._labRitardoInserzione_4.ForeColor = System.Drawing.SystemColors.ControlText
Me.labRitardoInserzione.SetIndex(Me._labRitardoInserzione_4, CType(4, Short))
Me._labRitardoInserzione_4.Location = New System.Drawing.Point(8, 106)
Me._labRitardoInserzione_4.Name = "_labRitardoInserzione_4"
Me._labRitardoInserzione_4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._labRitardoInserzione_4.Size = New System.Drawing.Size(221, 21)
Me._labRitardoInserzione_4.TabIndex = 263
Me._labRitardoInserzione_4.Text = "Ritardo Inserzione HCS"
Me._labRitardoInserzione_4.TextAlign = System.Drawing.ContentAlignment.TopRight
Me._Label5_4.BackColor = System.Drawing.SystemColors.Control
Me._Label5_4.Cursor = System.Windows.Forms.Cursors.Default
Me._Label5_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._Label5_4.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label5.SetIndex(Me._Label5_4, CType(4, Short))
Me._Label5_4.Location = New System.Drawing.Point(314, 76)
Me._Label5_4.Name = "_Label5_4"
Me._Label5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label5_4.Size = New System.Drawing.Size(69, 21)
Me._Label5_4.TabIndex = 262
Me._Label5_4.Text = "sec."
Me._labTempoSfondamento_4.BackColor = System.Drawing.SystemColors.Control
End Sub

#End Region 
End Class
