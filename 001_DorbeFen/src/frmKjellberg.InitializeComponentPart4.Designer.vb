Partial Class frmKjellberg
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		_labSpessore_2.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_labSpessore_2.ForeColor = SystemColors.ControlText
		Me.labSpessore.SetIndex(_labSpessore_2, CType(2, Short))
		_labSpessore_2.Location = New Point(8, 86)
		_labSpessore_2.Name = "_labSpessore_2"
		_labSpessore_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		_labSpessore_2.Size = New Size(123, 21)
		_labSpessore_2.TabIndex = 167
		_labSpessore_2.Text = "C - Spessore"
		_labSpessore_2.TextAlign = ContentAlignment.MiddleRight
		_labMateriale_2.BackColor = SystemColors.Control
		_labMateriale_2.Cursor = Cursors.Default
		_labMateriale_2.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_labMateriale_2.ForeColor = SystemColors.ControlText
		Me.labMateriale.SetIndex(_labMateriale_2, CType(2, Short))
		_labMateriale_2.Location = New Point(8, 56)
		_labMateriale_2.Name = "_labMateriale_2"
		_labMateriale_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		_labMateriale_2.Size = New Size(123, 21)
		_labMateriale_2.TabIndex = 165
		_labMateriale_2.Text = "B - Materiale"
		_labMateriale_2.TextAlign = ContentAlignment.MiddleRight
		_tabStripKjellberg_TabPage2.BackColor = SystemColors.Control
		_tabStripKjellberg_TabPage2.Controls.Add(_frmProcesso_3)
		_tabStripKjellberg_TabPage2.Controls.Add(_frmDatiGenerali_3)
		_tabStripKjellberg_TabPage2.Controls.Add(_frmGasPlasma_3)
		_tabStripKjellberg_TabPage2.Location = New Point(4, 34)
		_tabStripKjellberg_TabPage2.Name = "_tabStripKjellberg_TabPage2"
		_tabStripKjellberg_TabPage2.Size = New Size(772, 370)
		_tabStripKjellberg_TabPage2.TabIndex = 2
		_tabStripKjellberg_TabPage2.Text = "PLASMA 3"
		_frmProcesso_3.BackColor = SystemColors.Control
		_frmProcesso_3.Controls.Add(_cbTipoTaglio_3)
		_frmProcesso_3.Controls.Add(_cbCorrente_3)
		_frmProcesso_3.Controls.Add(_cbMateriale_3)
		_frmProcesso_3.Controls.Add(_cbGasUsati_3)
		_frmProcesso_3.Controls.Add(_cbSpessore_3)
		_frmProcesso_3.Controls.Add(_Label2_3)
		_frmProcesso_3.Controls.Add(_labMm_3)
		_frmProcesso_3.Controls.Add(_labTipoTaglio_3)
		_frmProcesso_3.Controls.Add(_labCorrenteNominale_3)
		_frmProcesso_3.Controls.Add(_labSpessore_3)
		_frmProcesso_3.Controls.Add(_labMateriale_3)
		_frmProcesso_3.Font = New Font("Verdana", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_frmProcesso_3.ForeColor = Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmProcesso.SetIndex(_frmProcesso_3, CType(3, Short))
		_frmProcesso_3.Location = New Point(5, 3)
		_frmProcesso_3.Name = "_frmProcesso_3"
		_frmProcesso_3.Padding = New System.Windows.Forms.Padding(0)
		_frmProcesso_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_frmProcesso_3.Size = New Size(387, 208)
		_frmProcesso_3.TabIndex = 203
		_frmProcesso_3.TabStop = False
		_frmProcesso_3.Text = "Selezione Processo"
		_cbTipoTaglio_3.BackColor = SystemColors.Window
		_cbTipoTaglio_3.Cursor = Cursors.Default
		_cbTipoTaglio_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_cbTipoTaglio_3.ForeColor = SystemColors.WindowText
		Me.cbTipoTaglio.SetIndex(_cbTipoTaglio_3, CType(3, Short))
		_cbTipoTaglio_3.Items.AddRange(New Object(){"Best", "Edge Start", "Fasted", "Max Pierce", "Robotic/Bevel"})
		_cbTipoTaglio_3.Location = New Point(135, 162)
		_cbTipoTaglio_3.Name = "_cbTipoTaglio_3"
		_cbTipoTaglio_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_cbTipoTaglio_3.Size = New Size(188, 26)
		_cbTipoTaglio_3.Sorted = True
		_cbTipoTaglio_3.TabIndex = 54
		_cbTipoTaglio_3.Text = "Fastest"
		_cbCorrente_3.BackColor = SystemColors.Window
		_cbCorrente_3.Cursor = Cursors.Default
		_cbCorrente_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_cbCorrente_3.ForeColor = SystemColors.WindowText
		Me.cbCorrente.SetIndex(_cbCorrente_3, CType(3, Short))
		_cbCorrente_3.Location = New Point(135, 125)
		_cbCorrente_3.Name = "_cbCorrente_3"
		_cbCorrente_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_cbCorrente_3.Size = New Size(188, 26)
		_cbCorrente_3.TabIndex = 53
		_cbCorrente_3.Text = "70A"
		_cbMateriale_3.BackColor = SystemColors.Window
		_cbMateriale_3.Cursor = Cursors.Default
		_cbMateriale_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_cbMateriale_3.ForeColor = SystemColors.WindowText
		Me.cbMateriale.SetIndex(_cbMateriale_3, CType(3, Short))
		_cbMateriale_3.Location = New Point(135, 14)
		_cbMateriale_3.Name = "_cbMateriale_3"
		_cbMateriale_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_cbMateriale_3.Size = New Size(188, 26)
		_cbMateriale_3.TabIndex = 50
		_cbMateriale_3.Text = "Stainless Steel"
		_cbGasUsati_3.BackColor = SystemColors.Window
		_cbGasUsati_3.Cursor = Cursors.Default
		_cbGasUsati_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_cbGasUsati_3.ForeColor = SystemColors.WindowText
		Me.cbGasUsati.SetIndex(_cbGasUsati_3, CType(3, Short))
		_cbGasUsati_3.Location = New Point(135, 88)
		_cbGasUsati_3.Name = "_cbGasUsati_3"
		_cbGasUsati_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_cbGasUsati_3.Size = New Size(188, 26)
		_cbGasUsati_3.Sorted = True
		_cbGasUsati_3.TabIndex = 52
		_cbGasUsati_3.Text = "N2/H2O"
		_cbSpessore_3.BackColor = SystemColors.Window
		_cbSpessore_3.Cursor = Cursors.Default
		_cbSpessore_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_cbSpessore_3.ForeColor = SystemColors.WindowText
		Me.cbSpessore.SetIndex(_cbSpessore_3, CType(3, Short))
		_cbSpessore_3.Location = New Point(135, 51)
		_cbSpessore_3.Name = "_cbSpessore_3"
		_cbSpessore_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_cbSpessore_3.Size = New Size(188, 26)
		_cbSpessore_3.TabIndex = 51
		_cbSpessore_3.Text = "10mm"
		_Label2_3.BackColor = SystemColors.Control
		_Label2_3.Cursor = Cursors.Default
		_Label2_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_Label2_3.ForeColor = SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_3, CType(3, Short))
		_Label2_3.Location = New Point(331, 126)
		_Label2_3.Name = "_Label2_3"
		_Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label2_3.Size = New Size(49, 21)
		_Label2_3.TabIndex = 210
		_Label2_3.Text = "amp"
		_Label2_3.TextAlign = ContentAlignment.MiddleLeft
		_labMm_3.BackColor = SystemColors.Control
		_labMm_3.Cursor = Cursors.Default
		_labMm_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_labMm_3.ForeColor = SystemColors.ControlText
		Me.labMm.SetIndex(_labMm_3, CType(3, Short))
		_labMm_3.Location = New Point(331, 52)
		_labMm_3.Name = "_labMm_3"
		_labMm_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_labMm_3.Size = New Size(49, 21)
		_labMm_3.TabIndex = 209
		_labMm_3.Text = "mm"
		_labMm_3.TextAlign = ContentAlignment.MiddleLeft
		_labTipoTaglio_3.BackColor = SystemColors.Control
		_labTipoTaglio_3.Cursor = Cursors.Default
		_labTipoTaglio_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_labTipoTaglio_3.ForeColor = SystemColors.ControlText
		Me.labTipoTaglio.SetIndex(_labTipoTaglio_3, CType(3, Short))
		_labTipoTaglio_3.Location = New Point(9, 163)
		_labTipoTaglio_3.Name = "_labTipoTaglio_3"
		_labTipoTaglio_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_labTipoTaglio_3.Size = New Size(123, 21)
		_labTipoTaglio_3.TabIndex = 208
		_labTipoTaglio_3.Text = "Tipo di Taglio"
		_labTipoTaglio_3.TextAlign = ContentAlignment.MiddleRight
		_labCorrenteNominale_3.BackColor = SystemColors.Control
		_labCorrenteNominale_3.Cursor = Cursors.Default
		_labCorrenteNominale_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_labCorrenteNominale_3.ForeColor = SystemColors.ControlText
		Me.labCorrenteNominale.SetIndex(_labCorrenteNominale_3, CType(3, Short))
		_labCorrenteNominale_3.Location = New Point(9, 126)
		_labCorrenteNominale_3.Name = "_labCorrenteNominale_3"
		_labCorrenteNominale_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_labCorrenteNominale_3.Size = New Size(123, 21)
		_labCorrenteNominale_3.TabIndex = 207
		_labCorrenteNominale_3.Text = "Corrente"
		_labCorrenteNominale_3.TextAlign = ContentAlignment.MiddleRight
		_labSpessore_3.BackColor = SystemColors.Control
		_labSpessore_3.Cursor = Cursors.Default
		_labSpessore_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_labSpessore_3.ForeColor = SystemColors.ControlText
		Me.labSpessore.SetIndex(_labSpessore_3, CType(3, Short))
		_labSpessore_3.Location = New Point(9, 52)
		_labSpessore_3.Name = "_labSpessore_3"
		_labSpessore_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_labSpessore_3.Size = New Size(123, 21)
		_labSpessore_3.TabIndex = 206
		_labSpessore_3.Text = "Spessore"
		_labSpessore_3.TextAlign = ContentAlignment.MiddleRight
		_labMateriale_3.BackColor = SystemColors.Control
		_labMateriale_3.Cursor = Cursors.Default
		_labMateriale_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_labMateriale_3.ForeColor = SystemColors.ControlText
		Me.labMateriale.SetIndex(_labMateriale_3, CType(3, Short))
		_labMateriale_3.Location = New Point(9, 15)
		_labMateriale_3.Name = "_labMateriale_3"
		_labMateriale_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_labMateriale_3.Size = New Size(123, 21)
		_labMateriale_3.TabIndex = 204
		_labMateriale_3.Text = "Materiale"
		_labMateriale_3.TextAlign = ContentAlignment.MiddleRight
		_frmDatiGenerali_3.BackColor = SystemColors.Control
		_frmDatiGenerali_3.Controls.Add(_txtCorrenteArco_3)
		_frmDatiGenerali_3.Controls.Add(_txtTensioneArco_3)
		_frmDatiGenerali_3.Controls.Add(_txtAltezzaInnesco_3)
		_frmDatiGenerali_3.Controls.Add(_txtAltezzaSfondamento_3)
		_frmDatiGenerali_3.Controls.Add(_txtCorrenteSpigolo_3)
		_frmDatiGenerali_3.Controls.Add(_txtRitardoControlloAltezza_3)
		_frmDatiGenerali_3.Controls.Add(_txtRitardoSfondamento_3)
		_frmDatiGenerali_3.Controls.Add(_txtKerf_3)
		_frmDatiGenerali_3.Controls.Add(_txtVelocita_3)
		_frmDatiGenerali_3.Controls.Add(_Label1_3)
		_frmDatiGenerali_3.Controls.Add(_Label3_3)
		_frmDatiGenerali_3.Controls.Add(_labRitardoSfondamento_3)
		_frmDatiGenerali_3.Controls.Add(_Label5_3)
		_frmDatiGenerali_3.Controls.Add(_labRitardoControlloAltezza_3)
		_frmDatiGenerali_3.Controls.Add(_Label9_3)
		_frmDatiGenerali_3.Controls.Add(_labCorrenteSpigolo_3)
		_frmDatiGenerali_3.Controls.Add(_Label11_3)
		_frmDatiGenerali_3.Controls.Add(_labAltezzaSfondamento_3)
		_frmDatiGenerali_3.Controls.Add(_Label13_3)
		_frmDatiGenerali_3.Controls.Add(_labAltezzaInnesco_3)
		_frmDatiGenerali_3.Controls.Add(_Label15_3)
		_frmDatiGenerali_3.Controls.Add(_labTensioneArco_3)
		_frmDatiGenerali_3.Controls.Add(_Label17_3)
		_frmDatiGenerali_3.Controls.Add(_labCorrenteArco_3)
		_frmDatiGenerali_3.Controls.Add(_Label19_3)
		_frmDatiGenerali_3.Controls.Add(_labKerf_3)
		_frmDatiGenerali_3.Controls.Add(_labVelocita_3)
		_frmDatiGenerali_3.Font = New Font("Verdana", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_frmDatiGenerali_3.ForeColor = Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmDatiGenerali.SetIndex(_frmDatiGenerali_3, CType(3, Short))
		_frmDatiGenerali_3.Location = New Point(393, 3)
		_frmDatiGenerali_3.Name = "_frmDatiGenerali_3"
		_frmDatiGenerali_3.Padding = New System.Windows.Forms.Padding(0)
		_frmDatiGenerali_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_frmDatiGenerali_3.Size = New Size(385, 368)
		_frmDatiGenerali_3.TabIndex = 182
		_frmDatiGenerali_3.TabStop = False
		_frmDatiGenerali_3.Text = "Dati Generali CNC"
		_txtCorrenteArco_3.AcceptsReturn = True
		_txtCorrenteArco_3.BackColor = SystemColors.Window
		_txtCorrenteArco_3.Cursor = Cursors.IBeam
		_txtCorrenteArco_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_txtCorrenteArco_3.ForeColor = SystemColors.WindowText
		Me.txtCorrenteArco.SetIndex(_txtCorrenteArco_3, CType(3, Short))
		_txtCorrenteArco_3.Location = New Point(249, 338)
		_txtCorrenteArco_3.MaxLength = 0
		_txtCorrenteArco_3.Name = "_txtCorrenteArco_3"
		_txtCorrenteArco_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_txtCorrenteArco_3.Size = New Size(90, 27)
		_txtCorrenteArco_3.TabIndex = 67
		_txtCorrenteArco_3.Text = "000000"
		_txtCorrenteArco_3.TextAlign = HorizontalAlignment.Right
		_txtTensioneArco_3.AcceptsReturn = True
		_txtTensioneArco_3.BackColor = SystemColors.Window
		_txtTensioneArco_3.Cursor = Cursors.IBeam
		_txtTensioneArco_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_txtTensioneArco_3.ForeColor = SystemColors.WindowText
		Me.txtTensioneArco.SetIndex(_txtTensioneArco_3, CType(3, Short))
		_txtTensioneArco_3.Location = New Point(249, 302)
		_txtTensioneArco_3.MaxLength = 0
		_txtTensioneArco_3.Name = "_txtTensioneArco_3"
		_txtTensioneArco_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_txtTensioneArco_3.Size = New Size(90, 27)
		_txtTensioneArco_3.TabIndex = 66
		_txtTensioneArco_3.Text = "000000"
		_txtTensioneArco_3.TextAlign = HorizontalAlignment.Right
		_txtAltezzaInnesco_3.AcceptsReturn = True
		_txtAltezzaInnesco_3.BackColor = SystemColors.Window
		_txtAltezzaInnesco_3.Cursor = Cursors.IBeam
		_txtAltezzaInnesco_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_txtAltezzaInnesco_3.ForeColor = SystemColors.WindowText
		Me.txtAltezzaInnesco.SetIndex(_txtAltezzaInnesco_3, CType(3, Short))
		_txtAltezzaInnesco_3.Location = New Point(249, 266)
		_txtAltezzaInnesco_3.MaxLength = 0
		_txtAltezzaInnesco_3.Name = "_txtAltezzaInnesco_3"
		_txtAltezzaInnesco_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_txtAltezzaInnesco_3.Size = New Size(90, 27)
		_txtAltezzaInnesco_3.TabIndex = 65
		_txtAltezzaInnesco_3.Text = "000000"
		_txtAltezzaInnesco_3.TextAlign = HorizontalAlignment.Right
		_txtAltezzaSfondamento_3.AcceptsReturn = True
		_txtAltezzaSfondamento_3.BackColor = SystemColors.Window
		_txtAltezzaSfondamento_3.Cursor = Cursors.IBeam
		_txtAltezzaSfondamento_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_txtAltezzaSfondamento_3.ForeColor = SystemColors.WindowText
		Me.txtAltezzaSfondamento.SetIndex(_txtAltezzaSfondamento_3, CType(3, Short))
		_txtAltezzaSfondamento_3.Location = New Point(249, 230)
		_txtAltezzaSfondamento_3.MaxLength = 0
		_txtAltezzaSfondamento_3.Name = "_txtAltezzaSfondamento_3"
		_txtAltezzaSfondamento_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_txtAltezzaSfondamento_3.Size = New Size(90, 27)
		_txtAltezzaSfondamento_3.TabIndex = 64
		_txtAltezzaSfondamento_3.Text = "000000"
		_txtAltezzaSfondamento_3.TextAlign = HorizontalAlignment.Right
		_txtCorrenteSpigolo_3.AcceptsReturn = True
		_txtCorrenteSpigolo_3.BackColor = SystemColors.Window
		_txtCorrenteSpigolo_3.Cursor = Cursors.IBeam
		_txtCorrenteSpigolo_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_txtCorrenteSpigolo_3.ForeColor = SystemColors.WindowText
		Me.txtCorrenteSpigolo.SetIndex(_txtCorrenteSpigolo_3, CType(3, Short))
		_txtCorrenteSpigolo_3.Location = New Point(249, 194)
		_txtCorrenteSpigolo_3.MaxLength = 0
		_txtCorrenteSpigolo_3.Name = "_txtCorrenteSpigolo_3"
		_txtCorrenteSpigolo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_txtCorrenteSpigolo_3.Size = New Size(90, 27)
		_txtCorrenteSpigolo_3.TabIndex = 63
		_txtCorrenteSpigolo_3.Text = "000000"
		_txtCorrenteSpigolo_3.TextAlign = HorizontalAlignment.Right
		_txtRitardoControlloAltezza_3.AcceptsReturn = True
		_txtRitardoControlloAltezza_3.BackColor = SystemColors.Window
		_txtRitardoControlloAltezza_3.Cursor = Cursors.IBeam
		_txtRitardoControlloAltezza_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_txtRitardoControlloAltezza_3.ForeColor = SystemColors.WindowText
		Me.txtRitardoControlloAltezza.SetIndex(_txtRitardoControlloAltezza_3, CType(3, Short))
		_txtRitardoControlloAltezza_3.Location = New Point(249, 158)
		_txtRitardoControlloAltezza_3.MaxLength = 0
		_txtRitardoControlloAltezza_3.Name = "_txtRitardoControlloAltezza_3"
		_txtRitardoControlloAltezza_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_txtRitardoControlloAltezza_3.Size = New Size(90, 27)
		_txtRitardoControlloAltezza_3.TabIndex = 62
		_txtRitardoControlloAltezza_3.Text = "000000"
		_txtRitardoControlloAltezza_3.TextAlign = HorizontalAlignment.Right
		_txtRitardoSfondamento_3.AcceptsReturn = True
		_txtRitardoSfondamento_3.BackColor = SystemColors.Window
		_txtRitardoSfondamento_3.Cursor = Cursors.IBeam
		_txtRitardoSfondamento_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_txtRitardoSfondamento_3.ForeColor = SystemColors.WindowText
		Me.txtRitardoSfondamento.SetIndex(_txtRitardoSfondamento_3, CType(3, Short))
		_txtRitardoSfondamento_3.Location = New Point(249, 86)
		_txtRitardoSfondamento_3.MaxLength = 0
		_txtRitardoSfondamento_3.Name = "_txtRitardoSfondamento_3"
		_txtRitardoSfondamento_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_txtRitardoSfondamento_3.Size = New Size(90, 27)
		_txtRitardoSfondamento_3.TabIndex = 60
		_txtRitardoSfondamento_3.Text = "000000"
		_txtRitardoSfondamento_3.TextAlign = HorizontalAlignment.Right
		_txtKerf_3.AcceptsReturn = True
		_txtKerf_3.BackColor = SystemColors.Window
		_txtKerf_3.Cursor = Cursors.IBeam
		_txtKerf_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_txtKerf_3.ForeColor = SystemColors.WindowText
		Me.txtKerf.SetIndex(_txtKerf_3, CType(3, Short))
		_txtKerf_3.Location = New Point(249, 50)
		_txtKerf_3.MaxLength = 0
		_txtKerf_3.Name = "_txtKerf_3"
		_txtKerf_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_txtKerf_3.Size = New Size(90, 27)
		_txtKerf_3.TabIndex = 59
		_txtKerf_3.Text = "000000"
		_txtKerf_3.TextAlign = HorizontalAlignment.Right
		_txtVelocita_3.AcceptsReturn = True
		_txtVelocita_3.BackColor = SystemColors.Window
		_txtVelocita_3.Cursor = Cursors.IBeam
		_txtVelocita_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_txtVelocita_3.ForeColor = SystemColors.WindowText
		Me.txtVelocita.SetIndex(_txtVelocita_3, CType(3, Short))
		_txtVelocita_3.Location = New Point(249, 14)
		_txtVelocita_3.MaxLength = 0
		_txtVelocita_3.Name = "_txtVelocita_3"
		_txtVelocita_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_txtVelocita_3.Size = New Size(90, 27)
		_txtVelocita_3.TabIndex = 58
		_txtVelocita_3.Text = "000000"
		_txtVelocita_3.TextAlign = HorizontalAlignment.Right
		_Label1_3.BackColor = SystemColors.Control
		_Label1_3.Cursor = Cursors.Default
		_Label1_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_Label1_3.ForeColor = SystemColors.ControlText
		Me.Label1.SetIndex(_Label1_3, CType(3, Short))
		_Label1_3.Location = New Point(336, 15)
		_Label1_3.Name = "_Label1_3"
		_Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label1_3.Size = New Size(49, 21)
		_Label1_3.TabIndex = 202
		_Label1_3.Text = "mm/'"
		_Label1_3.TextAlign = ContentAlignment.MiddleLeft
		_Label3_3.BackColor = SystemColors.Control
		_Label3_3.Cursor = Cursors.Default
		_Label3_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_Label3_3.ForeColor = SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_3, CType(3, Short))
		_Label3_3.Location = New Point(336, 51)
		_Label3_3.Name = "_Label3_3"
		_Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label3_3.Size = New Size(49, 21)
		_Label3_3.TabIndex = 201
		_Label3_3.Text = "mm"
		_Label3_3.TextAlign = ContentAlignment.MiddleLeft
		_labRitardoSfondamento_3.BackColor = SystemColors.Control
		_labRitardoSfondamento_3.Cursor = Cursors.Default
		_labRitardoSfondamento_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_labRitardoSfondamento_3.ForeColor = SystemColors.ControlText
		Me.labRitardoSfondamento.SetIndex(_labRitardoSfondamento_3, CType(3, Short))
		_labRitardoSfondamento_3.Location = New Point(4, 87)
		_labRitardoSfondamento_3.Name = "_labRitardoSfondamento_3"
		_labRitardoSfondamento_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_labRitardoSfondamento_3.Size = New Size(242, 21)
		_labRitardoSfondamento_3.TabIndex = 200
		_labRitardoSfondamento_3.Text = "Tempo di Sfondamento"
		_labRitardoSfondamento_3.TextAlign = ContentAlignment.MiddleRight
		_Label5_3.BackColor = SystemColors.Control
		_Label5_3.Cursor = Cursors.Default
		_Label5_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_Label5_3.ForeColor = SystemColors.ControlText
		Me.Label5.SetIndex(_Label5_3, CType(3, Short))
		_Label5_3.Location = New Point(336, 87)
		_Label5_3.Name = "_Label5_3"
		_Label5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label5_3.Size = New Size(49, 21)
		_Label5_3.TabIndex = 199
		_Label5_3.Text = "sec"
		_Label5_3.TextAlign = ContentAlignment.MiddleLeft
		_labRitardoControlloAltezza_3.BackColor = SystemColors.Control
		_labRitardoControlloAltezza_3.Cursor = Cursors.Default
		_labRitardoControlloAltezza_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_labRitardoControlloAltezza_3.ForeColor = SystemColors.ControlText
		Me.labRitardoControlloAltezza.SetIndex(_labRitardoControlloAltezza_3, CType(3, Short))
		_labRitardoControlloAltezza_3.Location = New Point(4, 159)
		_labRitardoControlloAltezza_3.Name = "_labRitardoControlloAltezza_3"
		_labRitardoControlloAltezza_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_labRitardoControlloAltezza_3.Size = New Size(242, 21)
		_labRitardoControlloAltezza_3.TabIndex = 196
		_labRitardoControlloAltezza_3.Text = "Ritardo Movimento dopo HCS"
		_labRitardoControlloAltezza_3.TextAlign = ContentAlignment.MiddleRight
		_Label9_3.BackColor = SystemColors.Control
		_Label9_3.Cursor = Cursors.Default
		_Label9_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_Label9_3.ForeColor = SystemColors.ControlText
		Me.Label9.SetIndex(_Label9_3, CType(3, Short))
		_Label9_3.Location = New Point(336, 159)
		_Label9_3.Name = "_Label9_3"
		_Label9_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label9_3.Size = New Size(49, 21)
		_Label9_3.TabIndex = 195
		_Label9_3.Text = "sec"
		_Label9_3.TextAlign = ContentAlignment.MiddleLeft
		_labCorrenteSpigolo_3.BackColor = SystemColors.Control
		_labCorrenteSpigolo_3.Cursor = Cursors.Default
		_labCorrenteSpigolo_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_labCorrenteSpigolo_3.ForeColor = SystemColors.ControlText
		Me.labCorrenteSpigolo.SetIndex(_labCorrenteSpigolo_3, CType(3, Short))
		_labCorrenteSpigolo_3.Location = New Point(4, 195)
		_labCorrenteSpigolo_3.Name = "_labCorrenteSpigolo_3"
		_labCorrenteSpigolo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_labCorrenteSpigolo_3.Size = New Size(242, 21)
		_labCorrenteSpigolo_3.TabIndex = 194
		_labCorrenteSpigolo_3.Text = "AltezzaTaglio"
		_labCorrenteSpigolo_3.TextAlign = ContentAlignment.MiddleRight
		_Label11_3.BackColor = SystemColors.Control
		_Label11_3.Cursor = Cursors.Default
		_Label11_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_Label11_3.ForeColor = SystemColors.ControlText
		Me.Label11.SetIndex(_Label11_3, CType(3, Short))
		_Label11_3.Location = New Point(336, 195)
		_Label11_3.Name = "_Label11_3"
		_Label11_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label11_3.Size = New Size(49, 21)
		_Label11_3.TabIndex = 193
		_Label11_3.Text = "mm"
		_Label11_3.TextAlign = ContentAlignment.MiddleLeft
		_labAltezzaSfondamento_3.BackColor = SystemColors.Control
		_labAltezzaSfondamento_3.Cursor = Cursors.Default
		_labAltezzaSfondamento_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_labAltezzaSfondamento_3.ForeColor = SystemColors.ControlText
		Me.labAltezzaSfondamento.SetIndex(_labAltezzaSfondamento_3, CType(3, Short))
		_labAltezzaSfondamento_3.Location = New Point(4, 231)
		_labAltezzaSfondamento_3.Name = "_labAltezzaSfondamento_3"
		_labAltezzaSfondamento_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_labAltezzaSfondamento_3.Size = New Size(242, 21)
		_labAltezzaSfondamento_3.TabIndex = 192
		_labAltezzaSfondamento_3.Text = "Altezza Trasferimento Arco"
		_labAltezzaSfondamento_3.TextAlign = ContentAlignment.MiddleRight
		_Label13_3.BackColor = SystemColors.Control
		_Label13_3.Cursor = Cursors.Default
		_Label13_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_Label13_3.ForeColor = SystemColors.ControlText
		Me.Label13.SetIndex(_Label13_3, CType(3, Short))
		_Label13_3.Location = New Point(336, 231)
		_Label13_3.Name = "_Label13_3"
		_Label13_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label13_3.Size = New Size(49, 21)
		_Label13_3.TabIndex = 191
		_Label13_3.Text = "mm"
		_Label13_3.TextAlign = ContentAlignment.MiddleLeft
		_labAltezzaInnesco_3.BackColor = SystemColors.Control
		_labAltezzaInnesco_3.Cursor = Cursors.Default
		_labAltezzaInnesco_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_labAltezzaInnesco_3.ForeColor = SystemColors.ControlText
		Me.labAltezzaInnesco.SetIndex(_labAltezzaInnesco_3, CType(3, Short))
		_labAltezzaInnesco_3.Location = New Point(4, 267)
		_labAltezzaInnesco_3.Name = "_labAltezzaInnesco_3"
		_labAltezzaInnesco_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_labAltezzaInnesco_3.Size = New Size(242, 21)
		_labAltezzaInnesco_3.TabIndex = 190
		_labAltezzaInnesco_3.Text = "Altezza per Sfondamento"
		_labAltezzaInnesco_3.TextAlign = ContentAlignment.MiddleRight
		_Label15_3.BackColor = SystemColors.Control
		_Label15_3.Cursor = Cursors.Default
		_Label15_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_Label15_3.ForeColor = SystemColors.ControlText
		Me.Label15.SetIndex(_Label15_3, CType(3, Short))
		_Label15_3.Location = New Point(336, 267)
		_Label15_3.Name = "_Label15_3"
		_Label15_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label15_3.Size = New Size(49, 21)
		_Label15_3.TabIndex = 189
		_Label15_3.Text = "mm"
		_Label15_3.TextAlign = ContentAlignment.MiddleLeft
		_labTensioneArco_3.BackColor = SystemColors.Control
		_labTensioneArco_3.Cursor = Cursors.Default
		_labTensioneArco_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_labTensioneArco_3.ForeColor = SystemColors.ControlText
		Me.labTensioneArco.SetIndex(_labTensioneArco_3, CType(3, Short))
		_labTensioneArco_3.Location = New Point(4, 303)
		_labTensioneArco_3.Name = "_labTensioneArco_3"
		_labTensioneArco_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_labTensioneArco_3.Size = New Size(242, 21)
		_labTensioneArco_3.TabIndex = 188
		_labTensioneArco_3.Text = "Tensione Arco"
		_labTensioneArco_3.TextAlign = ContentAlignment.MiddleRight
		_Label17_3.BackColor = SystemColors.Control
		_Label17_3.Cursor = Cursors.Default
		_Label17_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_Label17_3.ForeColor = SystemColors.ControlText
		Me.Label17.SetIndex(_Label17_3, CType(3, Short))
		_Label17_3.Location = New Point(336, 303)
		_Label17_3.Name = "_Label17_3"
		_Label17_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label17_3.Size = New Size(49, 21)
		_Label17_3.TabIndex = 187
		_Label17_3.Text = "volt"
		_Label17_3.TextAlign = ContentAlignment.MiddleLeft
		_labCorrenteArco_3.BackColor = SystemColors.Control
		_labCorrenteArco_3.Cursor = Cursors.Default
		_labCorrenteArco_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_labCorrenteArco_3.ForeColor = SystemColors.ControlText
		Me.labCorrenteArco.SetIndex(_labCorrenteArco_3, CType(3, Short))
		_labCorrenteArco_3.Location = New Point(4, 339)
		_labCorrenteArco_3.Name = "_labCorrenteArco_3"
		_labCorrenteArco_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_labCorrenteArco_3.Size = New Size(242, 21)
		_labCorrenteArco_3.TabIndex = 186
		_labCorrenteArco_3.Text = "Corrente Arco"
		_labCorrenteArco_3.TextAlign = ContentAlignment.MiddleRight
		_Label19_3.BackColor = SystemColors.Control
		_Label19_3.Cursor = Cursors.Default
		_Label19_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_Label19_3.ForeColor = SystemColors.ControlText
		Me.Label19.SetIndex(_Label19_3, CType(3, Short))
		_Label19_3.Location = New Point(336, 339)
		_Label19_3.Name = "_Label19_3"
		_Label19_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label19_3.Size = New Size(49, 21)
		_Label19_3.TabIndex = 185
		_Label19_3.Text = "amp"
		_Label19_3.TextAlign = ContentAlignment.MiddleLeft
		_labKerf_3.BackColor = SystemColors.Control
		_labKerf_3.Cursor = Cursors.Default
		_labKerf_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_labKerf_3.ForeColor = SystemColors.ControlText
		Me.labKerf.SetIndex(_labKerf_3, CType(3, Short))
		_labKerf_3.Location = New Point(4, 52)
		_labKerf_3.Name = "_labKerf_3"
		_labKerf_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_labKerf_3.Size = New Size(242, 20)
		_labKerf_3.TabIndex = 184
		_labKerf_3.Text = "Kerf"
		_labKerf_3.TextAlign = ContentAlignment.MiddleRight
		_labVelocita_3.BackColor = SystemColors.Control
		_labVelocita_3.Cursor = Cursors.Default
		_labVelocita_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_labVelocita_3.ForeColor = SystemColors.ControlText
		Me.labVelocita.SetIndex(_labVelocita_3, CType(3, Short))
		_labVelocita_3.Location = New Point(4, 16)
		_labVelocita_3.Name = "_labVelocita_3"
		_labVelocita_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_labVelocita_3.Size = New Size(242, 20)
		_labVelocita_3.TabIndex = 183
		_labVelocita_3.Text = "Velocità di Taglio"
		_labVelocita_3.TextAlign = ContentAlignment.MiddleRight
		_frmGasPlasma_3.BackColor = SystemColors.Control
		_frmGasPlasma_3.Controls.Add(_txtPressionePG1_3)
		_frmGasPlasma_3.Controls.Add(_txtPressionePG2_3)
		_frmGasPlasma_3.Controls.Add(_txtPressionePG3_3)
		_frmGasPlasma_3.Controls.Add(_txtGasPG1_3)
		_frmGasPlasma_3.Controls.Add(_txtGasPG3_3)
		_frmGasPlasma_3.Controls.Add(_txtGasPG2_3)
		_frmGasPlasma_3.Controls.Add(_labPlasmaPG1_3)
		_frmGasPlasma_3.Controls.Add(_labPlasmaPG2_3)
		_frmGasPlasma_3.Controls.Add(_labPlasmaPG3_3)
		_frmGasPlasma_3.Font = New Font("Verdana", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_frmGasPlasma_3.ForeColor = Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmGasPlasma.SetIndex(_frmGasPlasma_3, CType(3, Short))
		_frmGasPlasma_3.Location = New Point(6, 215)
		_frmGasPlasma_3.Name = "_frmGasPlasma_3"
		_frmGasPlasma_3.Padding = New System.Windows.Forms.Padding(0)
		_frmGasPlasma_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_frmGasPlasma_3.Size = New Size(386, 155)
		_frmGasPlasma_3.TabIndex = 172
		_frmGasPlasma_3.TabStop = False
		_frmGasPlasma_3.Text = "Pressione GAS Impostata"
		_txtPressionePG1_3.AcceptsReturn = True
		_txtPressionePG1_3.BackColor = SystemColors.Window
		_txtPressionePG1_3.Cursor = Cursors.IBeam
		_txtPressionePG1_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_txtPressionePG1_3.ForeColor = SystemColors.WindowText
		Me.txtPressionePG1.SetIndex(_txtPressionePG1_3, CType(3, Short))
		_txtPressionePG1_3.Location = New Point(231, 19)
		_txtPressionePG1_3.MaxLength = 0
		_txtPressionePG1_3.Name = "_txtPressionePG1_3"
		_txtPressionePG1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_txtPressionePG1_3.Size = New Size(89, 27)
		_txtPressionePG1_3.TabIndex = 56
		_txtPressionePG1_3.Text = "24"
		_txtPressionePG1_3.TextAlign = HorizontalAlignment.Right
		_txtPressionePG2_3.AcceptsReturn = True
		_txtPressionePG2_3.BackColor = SystemColors.Window
		_txtPressionePG2_3.Cursor = Cursors.IBeam
		_txtPressionePG2_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_txtPressionePG2_3.ForeColor = SystemColors.WindowText
		Me.txtPressionePG2.SetIndex(_txtPressionePG2_3, CType(3, Short))
		_txtPressionePG2_3.Location = New Point(231, 62)
		_txtPressionePG2_3.MaxLength = 0
		_txtPressionePG2_3.Name = "_txtPressionePG2_3"
		_txtPressionePG2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_txtPressionePG2_3.Size = New Size(89, 27)
		_txtPressionePG2_3.TabIndex = 55
		_txtPressionePG2_3.Text = "12"
		_txtPressionePG2_3.TextAlign = HorizontalAlignment.Right
		_txtPressionePG3_3.AcceptsReturn = True
		_txtPressionePG3_3.BackColor = SystemColors.Window
		_txtPressionePG3_3.Cursor = Cursors.IBeam
		_txtPressionePG3_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_txtPressionePG3_3.ForeColor = SystemColors.WindowText
		Me.txtPressionePG3.SetIndex(_txtPressionePG3_3, CType(3, Short))
		_txtPressionePG3_3.Location = New Point(231, 105)
		_txtPressionePG3_3.MaxLength = 0
		_txtPressionePG3_3.Name = "_txtPressionePG3_3"
		_txtPressionePG3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_txtPressionePG3_3.Size = New Size(89, 27)
		_txtPressionePG3_3.TabIndex = 57
		_txtPressionePG3_3.Text = "27"
		_txtPressionePG3_3.TextAlign = HorizontalAlignment.Right
		_txtGasPG1_3.AcceptsReturn = True
		_txtGasPG1_3.BackColor = SystemColors.Window
		_txtGasPG1_3.Cursor = Cursors.IBeam
		_txtGasPG1_3.Enabled = False
		_txtGasPG1_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_txtGasPG1_3.ForeColor = SystemColors.WindowText
		Me.txtGasPG1.SetIndex(_txtGasPG1_3, CType(3, Short))
		_txtGasPG1_3.Location = New Point(139, 19)
		_txtGasPG1_3.MaxLength = 0
		_txtGasPG1_3.Name = "_txtGasPG1_3"
		_txtGasPG1_3.ReadOnly = True
		_txtGasPG1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_txtGasPG1_3.Size = New Size(89, 27)
		_txtGasPG1_3.TabIndex = 175
		_txtGasPG1_3.TabStop = False
		_txtGasPG1_3.Text = "N2"
		_txtGasPG1_3.TextAlign = HorizontalAlignment.Right
		_txtGasPG3_3.AcceptsReturn = True
		_txtGasPG3_3.BackColor = SystemColors.Window
		_txtGasPG3_3.Cursor = Cursors.IBeam
		_txtGasPG3_3.Enabled = False
		_txtGasPG3_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_txtGasPG3_3.ForeColor = SystemColors.WindowText
		Me.txtGasPG3.SetIndex(_txtGasPG3_3, CType(3, Short))
		_txtGasPG3_3.Location = New Point(139, 105)
		_txtGasPG3_3.MaxLength = 0
		_txtGasPG3_3.Name = "_txtGasPG3_3"
		_txtGasPG3_3.ReadOnly = True
		_txtGasPG3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_txtGasPG3_3.Size = New Size(89, 27)
		_txtGasPG3_3.TabIndex = 174
		_txtGasPG3_3.TabStop = False
		_txtGasPG3_3.Text = "H2O"
		_txtGasPG3_3.TextAlign = HorizontalAlignment.Right
		_txtGasPG2_3.AcceptsReturn = True
		_txtGasPG2_3.BackColor = SystemColors.Window
		_txtGasPG2_3.Cursor = Cursors.IBeam
		_txtGasPG2_3.Enabled = False
		_txtGasPG2_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_txtGasPG2_3.ForeColor = SystemColors.WindowText
		Me.txtGasPG2.SetIndex(_txtGasPG2_3, CType(3, Short))
		_txtGasPG2_3.Location = New Point(139, 62)
		_txtGasPG2_3.MaxLength = 0
		_txtGasPG2_3.Name = "_txtGasPG2_3"
		_txtGasPG2_3.ReadOnly = True
		_txtGasPG2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_txtGasPG2_3.Size = New Size(89, 27)
		_txtGasPG2_3.TabIndex = 173
		_txtGasPG2_3.TabStop = False
		_txtGasPG2_3.Text = "N2"
		_txtGasPG2_3.TextAlign = HorizontalAlignment.Right
		_labPlasmaPG1_3.BackColor = SystemColors.Control
		_labPlasmaPG1_3.Cursor = Cursors.Default
		_labPlasmaPG1_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_labPlasmaPG1_3.ForeColor = SystemColors.ControlText
		Me.labPlasmaPG1.SetIndex(_labPlasmaPG1_3, CType(3, Short))
		_labPlasmaPG1_3.Location = New Point(7, 20)
		_labPlasmaPG1_3.Name = "_labPlasmaPG1_3"
		_labPlasmaPG1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_labPlasmaPG1_3.Size = New Size(121, 21)
		_labPlasmaPG1_3.TabIndex = 181
		_labPlasmaPG1_3.Text = "Preflusso"
		_labPlasmaPG1_3.TextAlign = ContentAlignment.MiddleRight
		_labPlasmaPG2_3.BackColor = SystemColors.Control
		_labPlasmaPG2_3.Cursor = Cursors.Default
		_labPlasmaPG2_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_labPlasmaPG2_3.ForeColor = SystemColors.ControlText
		Me.labPlasmaPG2.SetIndex(_labPlasmaPG2_3, CType(3, Short))
		_labPlasmaPG2_3.Location = New Point(7, 63)
		_labPlasmaPG2_3.Name = "_labPlasmaPG2_3"
		_labPlasmaPG2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_labPlasmaPG2_3.Size = New Size(121, 21)
		_labPlasmaPG2_3.TabIndex = 179
		_labPlasmaPG2_3.Text = "Taglio"
		_labPlasmaPG2_3.TextAlign = ContentAlignment.MiddleRight
		_labPlasmaPG3_3.BackColor = SystemColors.Control
		_labPlasmaPG3_3.Cursor = Cursors.Default
		_labPlasmaPG3_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_labPlasmaPG3_3.ForeColor = SystemColors.ControlText
		Me.labPlasmaPG3.SetIndex(_labPlasmaPG3_3, CType(3, Short))
		_labPlasmaPG3_3.Location = New Point(7, 106)
		_labPlasmaPG3_3.Name = "_labPlasmaPG3_3"
		_labPlasmaPG3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_labPlasmaPG3_3.Size = New Size(121, 21)
		_labPlasmaPG3_3.TabIndex = 177
		_labPlasmaPG3_3.Text = "Schermo"
		_labPlasmaPG3_3.TextAlign = ContentAlignment.MiddleRight
		_tabStripKjellberg_TabPage3.BackColor = SystemColors.Control
		_tabStripKjellberg_TabPage3.Controls.Add(_frmProcesso_4)
		_tabStripKjellberg_TabPage3.Controls.Add(_frmDatiGenerali_4)
		_tabStripKjellberg_TabPage3.Controls.Add(_frmGasPlasma_4)
		_tabStripKjellberg_TabPage3.Location = New Point(4, 34)
		_tabStripKjellberg_TabPage3.Name = "_tabStripKjellberg_TabPage3"
		_tabStripKjellberg_TabPage3.Size = New Size(772, 370)
		_tabStripKjellberg_TabPage3.TabIndex = 3
		_tabStripKjellberg_TabPage3.Text = "PLASMA 4"
		_frmProcesso_4.BackColor = SystemColors.Control
		_frmProcesso_4.Controls.Add(_cbTipoTaglio_4)
		_frmProcesso_4.Controls.Add(_cbCorrente_4)
		_frmProcesso_4.Controls.Add(_cbMateriale_4)
		_frmProcesso_4.Controls.Add(_cbGasUsati_4)
		_frmProcesso_4.Controls.Add(_cbSpessore_4)
		_frmProcesso_4.Controls.Add(_Label2_4)
		_frmProcesso_4.Controls.Add(_labIMm_4)
		_frmProcesso_4.Controls.Add(_labTipoTaglio_4)
		_frmProcesso_4.Controls.Add(_labCorrenteNominale_4)
		_frmProcesso_4.Controls.Add(_labSpessore_4)
		_frmProcesso_4.Controls.Add(_labMateriale_4)
		_frmProcesso_4.Font = New Font("Verdana", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_frmProcesso_4.ForeColor = Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmProcesso.SetIndex(_frmProcesso_4, CType(4, Short))
		_frmProcesso_4.Location = New Point(5, 3)
		_frmProcesso_4.Name = "_frmProcesso_4"
		_frmProcesso_4.Padding = New System.Windows.Forms.Padding(0)
		_frmProcesso_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_frmProcesso_4.Size = New Size(387, 208)
		_frmProcesso_4.TabIndex = 242
		_frmProcesso_4.TabStop = False
		_frmProcesso_4.Text = "Selezione Processo"
		_cbTipoTaglio_4.BackColor = SystemColors.Window
		_cbTipoTaglio_4.Cursor = Cursors.Default
		_cbTipoTaglio_4.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_cbTipoTaglio_4.ForeColor = SystemColors.WindowText
		Me.cbTipoTaglio.SetIndex(_cbTipoTaglio_4, CType(4, Short))
		_cbTipoTaglio_4.Items.AddRange(New Object(){"Best", "Edge Start", "Fasted", "Max Pierce", "Robotic/Bevel"})
		_cbTipoTaglio_4.Location = New Point(135, 162)
		_cbTipoTaglio_4.Name = "_cbTipoTaglio_4"
		_cbTipoTaglio_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_cbTipoTaglio_4.Size = New Size(188, 26)
		_cbTipoTaglio_4.Sorted = True
		_cbTipoTaglio_4.TabIndex = 72
		_cbTipoTaglio_4.Text = "Fastest"
		_cbCorrente_4.BackColor = SystemColors.Window
		_cbCorrente_4.Cursor = Cursors.Default
		_cbCorrente_4.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		_cbCorrente_4.ForeColor = SystemColors.WindowText
		Me.cbCorrente.SetIndex(_cbCorrente_4, CType(4, Short))
		_cbCorrente_4.Location = New Point(135, 125)
		_cbCorrente_4.Name = "_cbCorrente_4"
		_cbCorrente_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_cbCorrente_4.Size = New Size(188, 26)
		_cbCorrente_4.TabIndex = 71
		_cbCorrente_4.Text = "70A"
		_cbMateriale_4.BackColor = SystemColors.Window
		_cbMateriale_4.Cursor = Cursors.Default
		_cbMateriale_4.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
	End Sub
#End Region
End Class
