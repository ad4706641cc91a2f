Partial Class frmCylevan
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_2, CType(2, Short))
		Me._Label2_2.Location = New System.Drawing.Point(331, 172)
		Me._Label2_2.Name = "_Label2_2"
		Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_2.Size = New System.Drawing.Size(49, 21)
		Me._Label2_2.TabIndex = 171
		Me._Label2_2.Text = "amp"
		Me._Label2_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labInchMm_2.BackColor = System.Drawing.SystemColors.Control
		Me._labInchMm_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labInchMm_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labInchMm_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labInchMm.SetIndex(_labInchMm_2, CType(2, Short))
		Me._labInchMm_2.Location = New System.Drawing.Point(331, 84)
		Me._labInchMm_2.Name = "_labInchMm_2"
		Me._labInchMm_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labInchMm_2.Size = New System.Drawing.Size(49, 21)
		Me._labInchMm_2.TabIndex = 170
		Me._labInchMm_2.Text = "mm"
		Me._labInchMm_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labCorrenteNominale_2.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteNominale_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteNominale_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteNominale_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteNominale.SetIndex(_labCorrenteNominale_2, CType(2, Short))
		Me._labCorrenteNominale_2.Location = New System.Drawing.Point(9, 172)
		Me._labCorrenteNominale_2.Name = "_labCorrenteNominale_2"
		Me._labCorrenteNominale_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteNominale_2.Size = New System.Drawing.Size(123, 21)
		Me._labCorrenteNominale_2.TabIndex = 168
		Me._labCorrenteNominale_2.Text = "Corrente"
		Me._labCorrenteNominale_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labSpessore_2.BackColor = System.Drawing.SystemColors.Control
		Me._labSpessore_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labSpessore_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labSpessore_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSpessore.SetIndex(_labSpessore_2, CType(2, Short))
		Me._labSpessore_2.Location = New System.Drawing.Point(9, 84)
		Me._labSpessore_2.Name = "_labSpessore_2"
		Me._labSpessore_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labSpessore_2.Size = New System.Drawing.Size(123, 21)
		Me._labSpessore_2.TabIndex = 167
		Me._labSpessore_2.Text = "Spessore"
		Me._labSpessore_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labGasUsati_2.BackColor = System.Drawing.SystemColors.Control
		Me._labGasUsati_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGasUsati_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGasUsati_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasUsati.SetIndex(_labGasUsati_2, CType(2, Short))
		Me._labGasUsati_2.Location = New System.Drawing.Point(9, 128)
		Me._labGasUsati_2.Name = "_labGasUsati_2"
		Me._labGasUsati_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGasUsati_2.Size = New System.Drawing.Size(123, 21)
		Me._labGasUsati_2.TabIndex = 166
		Me._labGasUsati_2.Text = "GAS Utilizzati"
		Me._labGasUsati_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labMateriale_2.BackColor = System.Drawing.SystemColors.Control
		Me._labMateriale_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labMateriale_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labMateriale_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labMateriale.SetIndex(_labMateriale_2, CType(2, Short))
		Me._labMateriale_2.Location = New System.Drawing.Point(9, 40)
		Me._labMateriale_2.Name = "_labMateriale_2"
		Me._labMateriale_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labMateriale_2.Size = New System.Drawing.Size(123, 21)
		Me._labMateriale_2.TabIndex = 165
		Me._labMateriale_2.Text = "Materiale"
		Me._labMateriale_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._tabStripCylevan_TabPage2.BackColor = System.Drawing.SystemColors.Control
		Me._tabStripCylevan_TabPage2.Controls.Add(_frmProcesso_3)
		Me._tabStripCylevan_TabPage2.Controls.Add(_frmDatiGenerali_3)
		Me._tabStripCylevan_TabPage2.Controls.Add(_frmGasPlasma_3)
		Me._tabStripCylevan_TabPage2.Location = New System.Drawing.Point(4, 34)
		Me._tabStripCylevan_TabPage2.Name = "_tabStripCylevan_TabPage2"
		Me._tabStripCylevan_TabPage2.Size = New System.Drawing.Size(772, 370)
		Me._tabStripCylevan_TabPage2.TabIndex = 2
		Me._tabStripCylevan_TabPage2.Text = "PLASMA 3"
		Me._frmProcesso_3.BackColor = System.Drawing.SystemColors.Control
		Me._frmProcesso_3.Controls.Add(_cbCorrente_3)
		Me._frmProcesso_3.Controls.Add(_cbMateriale_3)
		Me._frmProcesso_3.Controls.Add(_cbGasUsati_3)
		Me._frmProcesso_3.Controls.Add(_cbSpessore_3)
		Me._frmProcesso_3.Controls.Add(_Label2_3)
		Me._frmProcesso_3.Controls.Add(_labInchMm_3)
		Me._frmProcesso_3.Controls.Add(_labCorrenteNominale_3)
		Me._frmProcesso_3.Controls.Add(_labSpessore_3)
		Me._frmProcesso_3.Controls.Add(_labGasUsati_3)
		Me._frmProcesso_3.Controls.Add(_labMateriale_3)
		Me._frmProcesso_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmProcesso_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmProcesso.SetIndex(_frmProcesso_3, CType(3, Short))
		Me._frmProcesso_3.Location = New System.Drawing.Point(5, 3)
		Me._frmProcesso_3.Name = "_frmProcesso_3"
		Me._frmProcesso_3.Padding = New System.Windows.Forms.Padding(0)
		Me._frmProcesso_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmProcesso_3.Size = New System.Drawing.Size(387, 208)
		Me._frmProcesso_3.TabIndex = 203
		Me._frmProcesso_3.TabStop = False
		Me._frmProcesso_3.Text = "Selezione Processo"
		Me._cbCorrente_3.BackColor = System.Drawing.SystemColors.Window
		Me._cbCorrente_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbCorrente_3.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbCorrente_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbCorrente.SetIndex(_cbCorrente_3, CType(3, Short))
		Me._cbCorrente_3.Location = New System.Drawing.Point(135, 162)
		Me._cbCorrente_3.Name = "_cbCorrente_3"
		Me._cbCorrente_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbCorrente_3.Size = New System.Drawing.Size(188, 31)
		Me._cbCorrente_3.TabIndex = 53
		Me._cbCorrente_3.Text = "70A"
		Me._cbMateriale_3.BackColor = System.Drawing.SystemColors.Window
		Me._cbMateriale_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbMateriale_3.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbMateriale_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbMateriale.SetIndex(_cbMateriale_3, CType(3, Short))
		Me._cbMateriale_3.Location = New System.Drawing.Point(135, 30)
		Me._cbMateriale_3.Name = "_cbMateriale_3"
		Me._cbMateriale_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbMateriale_3.Size = New System.Drawing.Size(188, 31)
		Me._cbMateriale_3.TabIndex = 50
		Me._cbMateriale_3.Text = "Stainless Steel"
		Me._cbGasUsati_3.BackColor = System.Drawing.SystemColors.Window
		Me._cbGasUsati_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbGasUsati_3.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbGasUsati_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbGasUsati.SetIndex(_cbGasUsati_3, CType(3, Short))
		Me._cbGasUsati_3.Location = New System.Drawing.Point(135, 118)
		Me._cbGasUsati_3.Name = "_cbGasUsati_3"
		Me._cbGasUsati_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbGasUsati_3.Size = New System.Drawing.Size(188, 31)
		Me._cbGasUsati_3.Sorted = True
		Me._cbGasUsati_3.TabIndex = 52
		Me._cbGasUsati_3.Text = "N2/O2"
		Me._cbSpessore_3.BackColor = System.Drawing.SystemColors.Window
		Me._cbSpessore_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbSpessore_3.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbSpessore_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbSpessore.SetIndex(_cbSpessore_3, CType(3, Short))
		Me._cbSpessore_3.Location = New System.Drawing.Point(135, 74)
		Me._cbSpessore_3.Name = "_cbSpessore_3"
		Me._cbSpessore_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbSpessore_3.Size = New System.Drawing.Size(188, 31)
		Me._cbSpessore_3.TabIndex = 51
		Me._cbSpessore_3.Text = "10mm"
		Me._Label2_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_3, CType(3, Short))
		Me._Label2_3.Location = New System.Drawing.Point(331, 172)
		Me._Label2_3.Name = "_Label2_3"
		Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_3.Size = New System.Drawing.Size(49, 21)
		Me._Label2_3.TabIndex = 210
		Me._Label2_3.Text = "amp"
		Me._Label2_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labInchMm_3.BackColor = System.Drawing.SystemColors.Control
		Me._labInchMm_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labInchMm_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labInchMm_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labInchMm.SetIndex(_labInchMm_3, CType(3, Short))
		Me._labInchMm_3.Location = New System.Drawing.Point(331, 84)
		Me._labInchMm_3.Name = "_labInchMm_3"
		Me._labInchMm_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labInchMm_3.Size = New System.Drawing.Size(49, 21)
		Me._labInchMm_3.TabIndex = 209
		Me._labInchMm_3.Text = "mm"
		Me._labInchMm_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labCorrenteNominale_3.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteNominale_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteNominale_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteNominale_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteNominale.SetIndex(_labCorrenteNominale_3, CType(3, Short))
		Me._labCorrenteNominale_3.Location = New System.Drawing.Point(9, 172)
		Me._labCorrenteNominale_3.Name = "_labCorrenteNominale_3"
		Me._labCorrenteNominale_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteNominale_3.Size = New System.Drawing.Size(123, 21)
		Me._labCorrenteNominale_3.TabIndex = 207
		Me._labCorrenteNominale_3.Text = "Corrente"
		Me._labCorrenteNominale_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labSpessore_3.BackColor = System.Drawing.SystemColors.Control
		Me._labSpessore_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labSpessore_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labSpessore_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSpessore.SetIndex(_labSpessore_3, CType(3, Short))
		Me._labSpessore_3.Location = New System.Drawing.Point(9, 84)
		Me._labSpessore_3.Name = "_labSpessore_3"
		Me._labSpessore_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labSpessore_3.Size = New System.Drawing.Size(123, 21)
		Me._labSpessore_3.TabIndex = 206
		Me._labSpessore_3.Text = "Spessore"
		Me._labSpessore_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labGasUsati_3.BackColor = System.Drawing.SystemColors.Control
		Me._labGasUsati_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGasUsati_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGasUsati_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasUsati.SetIndex(_labGasUsati_3, CType(3, Short))
		Me._labGasUsati_3.Location = New System.Drawing.Point(9, 128)
		Me._labGasUsati_3.Name = "_labGasUsati_3"
		Me._labGasUsati_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGasUsati_3.Size = New System.Drawing.Size(123, 21)
		Me._labGasUsati_3.TabIndex = 205
		Me._labGasUsati_3.Text = "GAS Utilizzati"
		Me._labGasUsati_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labMateriale_3.BackColor = System.Drawing.SystemColors.Control
		Me._labMateriale_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labMateriale_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labMateriale_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labMateriale.SetIndex(_labMateriale_3, CType(3, Short))
		Me._labMateriale_3.Location = New System.Drawing.Point(9, 40)
		Me._labMateriale_3.Name = "_labMateriale_3"
		Me._labMateriale_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labMateriale_3.Size = New System.Drawing.Size(123, 21)
		Me._labMateriale_3.TabIndex = 204
		Me._labMateriale_3.Text = "Materiale"
		Me._labMateriale_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._frmDatiGenerali_3.BackColor = System.Drawing.SystemColors.Control
		Me._frmDatiGenerali_3.Controls.Add(_txtCorrenteArco_3)
		Me._frmDatiGenerali_3.Controls.Add(_txtCorrenteSpigolo_3)
		Me._frmDatiGenerali_3.Controls.Add(_txtTensioneArco_3)
		Me._frmDatiGenerali_3.Controls.Add(_txtAltezzaSfondamento_3)
		Me._frmDatiGenerali_3.Controls.Add(_txtAltezzaTrasferimento_3)
		Me._frmDatiGenerali_3.Controls.Add(_txtAltezzaTaglio_3)
		Me._frmDatiGenerali_3.Controls.Add(_txtRitardoMovimentoHCS_3)
		Me._frmDatiGenerali_3.Controls.Add(_txtRitardoInserzioneHCS_3)
		Me._frmDatiGenerali_3.Controls.Add(_txtTempoSfondamento_3)
		Me._frmDatiGenerali_3.Controls.Add(_txtKerf_3)
		Me._frmDatiGenerali_3.Controls.Add(_txtVelocita_3)
		Me._frmDatiGenerali_3.Controls.Add(_Label1_3)
		Me._frmDatiGenerali_3.Controls.Add(_Label3_3)
		Me._frmDatiGenerali_3.Controls.Add(_labTempoSfondamento_3)
		Me._frmDatiGenerali_3.Controls.Add(_Label5_3)
		Me._frmDatiGenerali_3.Controls.Add(_labRitardoInserzione_3)
		Me._frmDatiGenerali_3.Controls.Add(_Label7_3)
		Me._frmDatiGenerali_3.Controls.Add(_labRitardoMovimento_3)
		Me._frmDatiGenerali_3.Controls.Add(_Label9_3)
		Me._frmDatiGenerali_3.Controls.Add(_labAltezzaTaglio_3)
		Me._frmDatiGenerali_3.Controls.Add(_Label11_3)
		Me._frmDatiGenerali_3.Controls.Add(_labAltezzaTrasferimento_3)
		Me._frmDatiGenerali_3.Controls.Add(_Label13_3)
		Me._frmDatiGenerali_3.Controls.Add(_labAltezzaSfondamento_3)
		Me._frmDatiGenerali_3.Controls.Add(_Label15_3)
		Me._frmDatiGenerali_3.Controls.Add(_labTensioneArco_3)
		Me._frmDatiGenerali_3.Controls.Add(_Label17_3)
		Me._frmDatiGenerali_3.Controls.Add(_labCorrenteArco_3)
		Me._frmDatiGenerali_3.Controls.Add(_labCorrenteSpigolo_3)
		Me._frmDatiGenerali_3.Controls.Add(_Label19_3)
		Me._frmDatiGenerali_3.Controls.Add(_Label20_3)
		Me._frmDatiGenerali_3.Controls.Add(_labKerf_3)
		Me._frmDatiGenerali_3.Controls.Add(_labVelocita_3)
		Me._frmDatiGenerali_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmDatiGenerali_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmDatiGenerali.SetIndex(_frmDatiGenerali_3, CType(3, Short))
		Me._frmDatiGenerali_3.Location = New System.Drawing.Point(393, 3)
		Me._frmDatiGenerali_3.Name = "_frmDatiGenerali_3"
		Me._frmDatiGenerali_3.Padding = New System.Windows.Forms.Padding(0)
		Me._frmDatiGenerali_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmDatiGenerali_3.Size = New System.Drawing.Size(385, 368)
		Me._frmDatiGenerali_3.TabIndex = 182
		Me._frmDatiGenerali_3.TabStop = False
		Me._frmDatiGenerali_3.Text = "Dati Generali CNC"
		Me._txtCorrenteArco_3.AcceptsReturn = True
		Me._txtCorrenteArco_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtCorrenteArco_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCorrenteArco_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCorrenteArco_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCorrenteArco.SetIndex(_txtCorrenteArco_3, CType(3, Short))
		Me._txtCorrenteArco_3.Location = New System.Drawing.Point(249, 302)
		Me._txtCorrenteArco_3.MaxLength = 0
		Me._txtCorrenteArco_3.Name = "_txtCorrenteArco_3"
		Me._txtCorrenteArco_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCorrenteArco_3.Size = New System.Drawing.Size(90, 27)
		Me._txtCorrenteArco_3.TabIndex = 67
		Me._txtCorrenteArco_3.Text = "000000"
		Me._txtCorrenteArco_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtCorrenteSpigolo_3.AcceptsReturn = True
		Me._txtCorrenteSpigolo_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtCorrenteSpigolo_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCorrenteSpigolo_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCorrenteSpigolo_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCorrenteSpigolo.SetIndex(_txtCorrenteSpigolo_3, CType(3, Short))
		Me._txtCorrenteSpigolo_3.Location = New System.Drawing.Point(249, 334)
		Me._txtCorrenteSpigolo_3.MaxLength = 0
		Me._txtCorrenteSpigolo_3.Name = "_txtCorrenteSpigolo_3"
		Me._txtCorrenteSpigolo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCorrenteSpigolo_3.Size = New System.Drawing.Size(90, 27)
		Me._txtCorrenteSpigolo_3.TabIndex = 67
		Me._txtCorrenteSpigolo_3.Text = "000000"
		Me._txtCorrenteSpigolo_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtTensioneArco_3.AcceptsReturn = True
		Me._txtTensioneArco_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtTensioneArco_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTensioneArco_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTensioneArco_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTensioneArco.SetIndex(_txtTensioneArco_3, CType(3, Short))
		Me._txtTensioneArco_3.Location = New System.Drawing.Point(249, 270)
		Me._txtTensioneArco_3.MaxLength = 0
		Me._txtTensioneArco_3.Name = "_txtTensioneArco_3"
		Me._txtTensioneArco_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTensioneArco_3.Size = New System.Drawing.Size(90, 27)
		Me._txtTensioneArco_3.TabIndex = 66
		Me._txtTensioneArco_3.Text = "000000"
		Me._txtTensioneArco_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtAltezzaSfondamento_3.AcceptsReturn = True
		Me._txtAltezzaSfondamento_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaSfondamento_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaSfondamento_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaSfondamento_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaSfondamento.SetIndex(_txtAltezzaSfondamento_3, CType(3, Short))
		Me._txtAltezzaSfondamento_3.Location = New System.Drawing.Point(249, 238)
		Me._txtAltezzaSfondamento_3.MaxLength = 0
		Me._txtAltezzaSfondamento_3.Name = "_txtAltezzaSfondamento_3"
		Me._txtAltezzaSfondamento_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaSfondamento_3.Size = New System.Drawing.Size(90, 27)
		Me._txtAltezzaSfondamento_3.TabIndex = 65
		Me._txtAltezzaSfondamento_3.Text = "000000"
		Me._txtAltezzaSfondamento_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtAltezzaTrasferimento_3.AcceptsReturn = True
		Me._txtAltezzaTrasferimento_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaTrasferimento_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaTrasferimento_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTrasferimento_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaTrasferimento.SetIndex(_txtAltezzaTrasferimento_3, CType(3, Short))
		Me._txtAltezzaTrasferimento_3.Location = New System.Drawing.Point(249, 206)
		Me._txtAltezzaTrasferimento_3.MaxLength = 0
		Me._txtAltezzaTrasferimento_3.Name = "_txtAltezzaTrasferimento_3"
		Me._txtAltezzaTrasferimento_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaTrasferimento_3.Size = New System.Drawing.Size(90, 27)
		Me._txtAltezzaTrasferimento_3.TabIndex = 64
		Me._txtAltezzaTrasferimento_3.Text = "000000"
		Me._txtAltezzaTrasferimento_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtAltezzaTaglio_3.AcceptsReturn = True
		Me._txtAltezzaTaglio_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaTaglio_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaTaglio_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTaglio_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaTaglio.SetIndex(_txtAltezzaTaglio_3, CType(3, Short))
		Me._txtAltezzaTaglio_3.Location = New System.Drawing.Point(249, 174)
		Me._txtAltezzaTaglio_3.MaxLength = 0
		Me._txtAltezzaTaglio_3.Name = "_txtAltezzaTaglio_3"
		Me._txtAltezzaTaglio_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaTaglio_3.Size = New System.Drawing.Size(90, 27)
		Me._txtAltezzaTaglio_3.TabIndex = 63
		Me._txtAltezzaTaglio_3.Text = "000000"
		Me._txtAltezzaTaglio_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtRitardoMovimentoHCS_3.AcceptsReturn = True
		Me._txtRitardoMovimentoHCS_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtRitardoMovimentoHCS_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtRitardoMovimentoHCS_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoMovimentoHCS_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoMovimentoHCS.SetIndex(_txtRitardoMovimentoHCS_3, CType(3, Short))
		Me._txtRitardoMovimentoHCS_3.Location = New System.Drawing.Point(249, 142)
		Me._txtRitardoMovimentoHCS_3.MaxLength = 0
		Me._txtRitardoMovimentoHCS_3.Name = "_txtRitardoMovimentoHCS_3"
		Me._txtRitardoMovimentoHCS_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtRitardoMovimentoHCS_3.Size = New System.Drawing.Size(90, 27)
		Me._txtRitardoMovimentoHCS_3.TabIndex = 62
		Me._txtRitardoMovimentoHCS_3.Text = "000000"
		Me._txtRitardoMovimentoHCS_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtRitardoInserzioneHCS_3.AcceptsReturn = True
		Me._txtRitardoInserzioneHCS_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtRitardoInserzioneHCS_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtRitardoInserzioneHCS_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoInserzioneHCS_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoInserzioneHCS.SetIndex(_txtRitardoInserzioneHCS_3, CType(3, Short))
		Me._txtRitardoInserzioneHCS_3.Location = New System.Drawing.Point(249, 110)
		Me._txtRitardoInserzioneHCS_3.MaxLength = 0
		Me._txtRitardoInserzioneHCS_3.Name = "_txtRitardoInserzioneHCS_3"
		Me._txtRitardoInserzioneHCS_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtRitardoInserzioneHCS_3.Size = New System.Drawing.Size(90, 27)
		Me._txtRitardoInserzioneHCS_3.TabIndex = 61
		Me._txtRitardoInserzioneHCS_3.Text = "000000"
		Me._txtRitardoInserzioneHCS_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtTempoSfondamento_3.AcceptsReturn = True
		Me._txtTempoSfondamento_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtTempoSfondamento_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTempoSfondamento_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTempoSfondamento_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTempoSfondamento.SetIndex(_txtTempoSfondamento_3, CType(3, Short))
		Me._txtTempoSfondamento_3.Location = New System.Drawing.Point(249, 78)
		Me._txtTempoSfondamento_3.MaxLength = 0
		Me._txtTempoSfondamento_3.Name = "_txtTempoSfondamento_3"
		Me._txtTempoSfondamento_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTempoSfondamento_3.Size = New System.Drawing.Size(90, 27)
		Me._txtTempoSfondamento_3.TabIndex = 60
		Me._txtTempoSfondamento_3.Text = "000000"
		Me._txtTempoSfondamento_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtKerf_3.AcceptsReturn = True
		Me._txtKerf_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtKerf_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtKerf_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtKerf_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtKerf.SetIndex(_txtKerf_3, CType(3, Short))
		Me._txtKerf_3.Location = New System.Drawing.Point(249, 46)
		Me._txtKerf_3.MaxLength = 0
		Me._txtKerf_3.Name = "_txtKerf_3"
		Me._txtKerf_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtKerf_3.Size = New System.Drawing.Size(90, 27)
		Me._txtKerf_3.TabIndex = 59
		Me._txtKerf_3.Text = "000000"
		Me._txtKerf_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtVelocita_3.AcceptsReturn = True
		Me._txtVelocita_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtVelocita_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtVelocita_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtVelocita_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVelocita.SetIndex(_txtVelocita_3, CType(3, Short))
		Me._txtVelocita_3.Location = New System.Drawing.Point(249, 14)
		Me._txtVelocita_3.MaxLength = 0
		Me._txtVelocita_3.Name = "_txtVelocita_3"
		Me._txtVelocita_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtVelocita_3.Size = New System.Drawing.Size(90, 27)
		Me._txtVelocita_3.TabIndex = 58
		Me._txtVelocita_3.Text = "000000"
		Me._txtVelocita_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._Label1_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(_Label1_3, CType(3, Short))
		Me._Label1_3.Location = New System.Drawing.Point(336, 15)
		Me._Label1_3.Name = "_Label1_3"
		Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_3.Size = New System.Drawing.Size(49, 21)
		Me._Label1_3.TabIndex = 202
		Me._Label1_3.Text = "mm/'"
		Me._Label1_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Label3_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_3, CType(3, Short))
		Me._Label3_3.Location = New System.Drawing.Point(336, 52)
		Me._Label3_3.Name = "_Label3_3"
		Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_3.Size = New System.Drawing.Size(49, 21)
		Me._Label3_3.TabIndex = 201
		Me._Label3_3.Text = "mm"
		Me._Label3_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labTempoSfondamento_3.BackColor = System.Drawing.SystemColors.Control
		Me._labTempoSfondamento_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTempoSfondamento_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTempoSfondamento_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTempoSfondamento.SetIndex(_labTempoSfondamento_3, CType(3, Short))
		Me._labTempoSfondamento_3.Location = New System.Drawing.Point(4, 84)
		Me._labTempoSfondamento_3.Name = "_labTempoSfondamento_3"
		Me._labTempoSfondamento_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTempoSfondamento_3.Size = New System.Drawing.Size(242, 21)
		Me._labTempoSfondamento_3.TabIndex = 200
		Me._labTempoSfondamento_3.Text = "Ritardo Sfondamento"
		Me._labTempoSfondamento_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label5_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label5_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label5_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(_Label5_3, CType(3, Short))
		Me._Label5_3.Location = New System.Drawing.Point(336, 84)
		Me._Label5_3.Name = "_Label5_3"
		Me._Label5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_3.Size = New System.Drawing.Size(49, 21)
		Me._Label5_3.TabIndex = 199
		Me._Label5_3.Text = "sec"
		Me._Label5_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labRitardoInserzione_3.BackColor = System.Drawing.SystemColors.Control
		Me._labRitardoInserzione_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labRitardoInserzione_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labRitardoInserzione_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labRitardoInserzione.SetIndex(_labRitardoInserzione_3, CType(3, Short))
		Me._labRitardoInserzione_3.Location = New System.Drawing.Point(4, 116)
		Me._labRitardoInserzione_3.Name = "_labRitardoInserzione_3"
		Me._labRitardoInserzione_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labRitardoInserzione_3.Size = New System.Drawing.Size(242, 21)
		Me._labRitardoInserzione_3.TabIndex = 198
		Me._labRitardoInserzione_3.Text = "Ritardo Inserzione HCS"
		Me._labRitardoInserzione_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label7_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label7_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label7_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(_Label7_3, CType(3, Short))
		Me._Label7_3.Location = New System.Drawing.Point(336, 116)
		Me._Label7_3.Name = "_Label7_3"
		Me._Label7_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_3.Size = New System.Drawing.Size(49, 21)
		Me._Label7_3.TabIndex = 197
		Me._Label7_3.Text = "sec"
		Me._Label7_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labRitardoMovimento_3.BackColor = System.Drawing.SystemColors.Control
		Me._labRitardoMovimento_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labRitardoMovimento_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labRitardoMovimento_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labRitardoMovimento.SetIndex(_labRitardoMovimento_3, CType(3, Short))
		Me._labRitardoMovimento_3.Location = New System.Drawing.Point(4, 148)
		Me._labRitardoMovimento_3.Name = "_labRitardoMovimento_3"
		Me._labRitardoMovimento_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labRitardoMovimento_3.Size = New System.Drawing.Size(242, 21)
		Me._labRitardoMovimento_3.TabIndex = 196
		Me._labRitardoMovimento_3.Text = "Ritardo Movimento dopo HCS"
		Me._labRitardoMovimento_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label9_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(_Label9_3, CType(3, Short))
		Me._Label9_3.Location = New System.Drawing.Point(336, 148)
		Me._Label9_3.Name = "_Label9_3"
		Me._Label9_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_3.Size = New System.Drawing.Size(49, 21)
		Me._Label9_3.TabIndex = 195
		Me._Label9_3.Text = "sec"
		Me._Label9_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labAltezzaTaglio_3.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaTaglio_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaTaglio_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaTaglio_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaTaglio.SetIndex(_labAltezzaTaglio_3, CType(3, Short))
		Me._labAltezzaTaglio_3.Location = New System.Drawing.Point(4, 180)
		Me._labAltezzaTaglio_3.Name = "_labAltezzaTaglio_3"
		Me._labAltezzaTaglio_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaTaglio_3.Size = New System.Drawing.Size(242, 21)
		Me._labAltezzaTaglio_3.TabIndex = 194
		Me._labAltezzaTaglio_3.Text = "AltezzaTaglio"
		Me._labAltezzaTaglio_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label11_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label11_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(_Label11_3, CType(3, Short))
		Me._Label11_3.Location = New System.Drawing.Point(336, 180)
		Me._Label11_3.Name = "_Label11_3"
		Me._Label11_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_3.Size = New System.Drawing.Size(49, 21)
		Me._Label11_3.TabIndex = 193
		Me._Label11_3.Text = "mm"
		Me._Label11_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labAltezzaTrasferimento_3.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaTrasferimento_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaTrasferimento_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaTrasferimento_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaTrasferimento.SetIndex(_labAltezzaTrasferimento_3, CType(3, Short))
		Me._labAltezzaTrasferimento_3.Location = New System.Drawing.Point(4, 212)
		Me._labAltezzaTrasferimento_3.Name = "_labAltezzaTrasferimento_3"
		Me._labAltezzaTrasferimento_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaTrasferimento_3.Size = New System.Drawing.Size(242, 21)
		Me._labAltezzaTrasferimento_3.TabIndex = 192
		Me._labAltezzaTrasferimento_3.Text = "Altezza Trasferimento Arco"
		Me._labAltezzaTrasferimento_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label13_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label13_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label13_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label13_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.SetIndex(_Label13_3, CType(3, Short))
		Me._Label13_3.Location = New System.Drawing.Point(336, 212)
		Me._Label13_3.Name = "_Label13_3"
		Me._Label13_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label13_3.Size = New System.Drawing.Size(49, 21)
		Me._Label13_3.TabIndex = 191
		Me._Label13_3.Text = "mm"
		Me._Label13_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labAltezzaSfondamento_3.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaSfondamento_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaSfondamento_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaSfondamento_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaSfondamento.SetIndex(_labAltezzaSfondamento_3, CType(3, Short))
		Me._labAltezzaSfondamento_3.Location = New System.Drawing.Point(4, 244)
		Me._labAltezzaSfondamento_3.Name = "_labAltezzaSfondamento_3"
		Me._labAltezzaSfondamento_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaSfondamento_3.Size = New System.Drawing.Size(242, 21)
		Me._labAltezzaSfondamento_3.TabIndex = 190
		Me._labAltezzaSfondamento_3.Text = "Altezza per Sfondamento"
		Me._labAltezzaSfondamento_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label15_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label15_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label15_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label15_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.SetIndex(_Label15_3, CType(3, Short))
		Me._Label15_3.Location = New System.Drawing.Point(336, 244)
		Me._Label15_3.Name = "_Label15_3"
		Me._Label15_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label15_3.Size = New System.Drawing.Size(49, 21)
		Me._Label15_3.TabIndex = 189
		Me._Label15_3.Text = "mm"
		Me._Label15_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labTensioneArco_3.BackColor = System.Drawing.SystemColors.Control
		Me._labTensioneArco_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTensioneArco_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTensioneArco_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTensioneArco.SetIndex(_labTensioneArco_3, CType(3, Short))
		Me._labTensioneArco_3.Location = New System.Drawing.Point(4, 276)
		Me._labTensioneArco_3.Name = "_labTensioneArco_3"
		Me._labTensioneArco_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTensioneArco_3.Size = New System.Drawing.Size(242, 21)
		Me._labTensioneArco_3.TabIndex = 188
		Me._labTensioneArco_3.Text = "Tensione Arco"
		Me._labTensioneArco_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label17_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label17_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label17_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label17_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.SetIndex(_Label17_3, CType(3, Short))
		Me._Label17_3.Location = New System.Drawing.Point(336, 276)
		Me._Label17_3.Name = "_Label17_3"
		Me._Label17_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label17_3.Size = New System.Drawing.Size(49, 21)
		Me._Label17_3.TabIndex = 187
		Me._Label17_3.Text = "volt"
		Me._Label17_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labCorrenteArco_3.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteArco_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteArco_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteArco_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteArco.SetIndex(_labCorrenteArco_3, CType(3, Short))
		Me._labCorrenteArco_3.Location = New System.Drawing.Point(4, 308)
		Me._labCorrenteArco_3.Name = "_labCorrenteArco_3"
		Me._labCorrenteArco_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteArco_3.Size = New System.Drawing.Size(242, 21)
		Me._labCorrenteArco_3.TabIndex = 186
		Me._labCorrenteArco_3.Text = "Corrente Arco"
		Me._labCorrenteArco_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labCorrenteSpigolo_3.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteSpigolo_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteSpigolo_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteSpigolo_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteSpigolo.SetIndex(_labCorrenteSpigolo_3, CType(3, Short))
		Me._labCorrenteSpigolo_3.Location = New System.Drawing.Point(4, 340)
		Me._labCorrenteSpigolo_3.Name = "_labCorrenteSpigolo_3"
		Me._labCorrenteSpigolo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteSpigolo_3.Size = New System.Drawing.Size(242, 21)
		Me._labCorrenteSpigolo_3.TabIndex = 186
		Me._labCorrenteSpigolo_3.Text = "% Corrente Spigolo"
		Me._labCorrenteSpigolo_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label19_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label19_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label19_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label19_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.SetIndex(_Label19_3, CType(3, Short))
		Me._Label19_3.Location = New System.Drawing.Point(336, 308)
		Me._Label19_3.Name = "_Label19_3"
		Me._Label19_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label19_3.Size = New System.Drawing.Size(49, 21)
		Me._Label19_3.TabIndex = 185
		Me._Label19_3.Text = "amp"
		Me._Label19_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Label20_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label20_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label20_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label20_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label20.SetIndex(_Label20_3, CType(3, Short))
		Me._Label20_3.Location = New System.Drawing.Point(336, 340)
		Me._Label20_3.Name = "_Label20_3"
		Me._Label20_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label20_3.Size = New System.Drawing.Size(49, 21)
		Me._Label20_3.TabIndex = 185
		Me._Label20_3.Text = "%"
		Me._Label20_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labKerf_3.BackColor = System.Drawing.SystemColors.Control
		Me._labKerf_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labKerf_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labKerf_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labKerf.SetIndex(_labKerf_3, CType(3, Short))
		Me._labKerf_3.Location = New System.Drawing.Point(4, 53)
		Me._labKerf_3.Name = "_labKerf_3"
		Me._labKerf_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labKerf_3.Size = New System.Drawing.Size(242, 20)
		Me._labKerf_3.TabIndex = 184
		Me._labKerf_3.Text = "Kerf"
		Me._labKerf_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labVelocita_3.BackColor = System.Drawing.SystemColors.Control
		Me._labVelocita_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labVelocita_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labVelocita_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labVelocita.SetIndex(_labVelocita_3, CType(3, Short))
		Me._labVelocita_3.Location = New System.Drawing.Point(4, 16)
		Me._labVelocita_3.Name = "_labVelocita_3"
		Me._labVelocita_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labVelocita_3.Size = New System.Drawing.Size(242, 20)
		Me._labVelocita_3.TabIndex = 183
		Me._labVelocita_3.Text = "Velocità di Taglio"
		Me._labVelocita_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._frmGasPlasma_3.BackColor = System.Drawing.SystemColors.Control
		Me._frmGasPlasma_3.Controls.Add(_txtPressionePreflow_3)
		Me._frmGasPlasma_3.Controls.Add(_txtPressioneCutflow_3)
		Me._frmGasPlasma_3.Controls.Add(_txtPressioneSecondaryPreflow_3)
		Me._frmGasPlasma_3.Controls.Add(_txtPressioneSecondaryCutflow_3)
		Me._frmGasPlasma_3.Controls.Add(_txtGasPreflow_3)
		Me._frmGasPlasma_3.Controls.Add(_txtGasSecondaryPreflow_3)
		Me._frmGasPlasma_3.Controls.Add(_txtGasSecondaryCutflow_3)
		Me._frmGasPlasma_3.Controls.Add(_txtGasCutflow_3)
		Me._frmGasPlasma_3.Controls.Add(_labPlasmaPreflow_3)
		Me._frmGasPlasma_3.Controls.Add(_labGasPreflow_3)
		Me._frmGasPlasma_3.Controls.Add(_labPlasmaCutflow_3)
		Me._frmGasPlasma_3.Controls.Add(_labGasCutflow_3)
		Me._frmGasPlasma_3.Controls.Add(_labSecondaryPreflow_3)
		Me._frmGasPlasma_3.Controls.Add(_labSecondaryCutflow_3)
		Me._frmGasPlasma_3.Controls.Add(_labGasSecondaryPreflow_3)
		Me._frmGasPlasma_3.Controls.Add(_labGasSecondaryCutflow_3)
		Me._frmGasPlasma_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmGasPlasma_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmGasPlasma.SetIndex(_frmGasPlasma_3, CType(3, Short))
		Me._frmGasPlasma_3.Location = New System.Drawing.Point(6, 215)
		Me._frmGasPlasma_3.Name = "_frmGasPlasma_3"
		Me._frmGasPlasma_3.Padding = New System.Windows.Forms.Padding(0)
		Me._frmGasPlasma_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmGasPlasma_3.Size = New System.Drawing.Size(386, 155)
		Me._frmGasPlasma_3.TabIndex = 172
		Me._frmGasPlasma_3.TabStop = False
		Me._frmGasPlasma_3.Text = "Pressione GAS Impostata"
		Me._txtPressionePreflow_3.AcceptsReturn = True
		Me._txtPressionePreflow_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressionePreflow_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressionePreflow_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressionePreflow_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressionePreflow.SetIndex(_txtPressionePreflow_3, CType(3, Short))
		Me._txtPressionePreflow_3.Location = New System.Drawing.Point(255, 19)
		Me._txtPressionePreflow_3.MaxLength = 0
		Me._txtPressionePreflow_3.Name = "_txtPressionePreflow_3"
		Me._txtPressionePreflow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressionePreflow_3.Size = New System.Drawing.Size(65, 27)
		Me._txtPressionePreflow_3.TabIndex = 56
		Me._txtPressionePreflow_3.Text = "24"
		Me._txtPressionePreflow_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressioneCutflow_3.AcceptsReturn = True
		Me._txtPressioneCutflow_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressioneCutflow_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressioneCutflow_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressioneCutflow_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressioneCutflow.SetIndex(_txtPressioneCutflow_3, CType(3, Short))
		Me._txtPressioneCutflow_3.Location = New System.Drawing.Point(255, 53)
		Me._txtPressioneCutflow_3.MaxLength = 0
		Me._txtPressioneCutflow_3.Name = "_txtPressioneCutflow_3"
		Me._txtPressioneCutflow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressioneCutflow_3.Size = New System.Drawing.Size(65, 27)
		Me._txtPressioneCutflow_3.TabIndex = 55
		Me._txtPressioneCutflow_3.Text = "12"
		Me._txtPressioneCutflow_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressioneSecondaryPreflow_3.AcceptsReturn = True
		Me._txtPressioneSecondaryPreflow_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressioneSecondaryPreflow_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressioneSecondaryPreflow_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressioneSecondaryPreflow_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressioneSecondaryPreflow.SetIndex(_txtPressioneSecondaryPreflow_3, CType(3, Short))
		Me._txtPressioneSecondaryPreflow_3.Location = New System.Drawing.Point(255, 87)
		Me._txtPressioneSecondaryPreflow_3.MaxLength = 0
		Me._txtPressioneSecondaryPreflow_3.Name = "_txtPressioneSecondaryPreflow_3"
		Me._txtPressioneSecondaryPreflow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressioneSecondaryPreflow_3.Size = New System.Drawing.Size(65, 27)
		Me._txtPressioneSecondaryPreflow_3.TabIndex = 57
		Me._txtPressioneSecondaryPreflow_3.Text = "27"
		Me._txtPressioneSecondaryPreflow_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressioneSecondaryCutflow_3.AcceptsReturn = True
		Me._txtPressioneSecondaryCutflow_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressioneSecondaryCutflow_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressioneSecondaryCutflow_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressioneSecondaryCutflow_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressioneSecondaryCutflow.SetIndex(_txtPressioneSecondaryCutflow_3, CType(3, Short))
		Me._txtPressioneSecondaryCutflow_3.Location = New System.Drawing.Point(255, 121)
	End Sub
#End Region 
End Class
