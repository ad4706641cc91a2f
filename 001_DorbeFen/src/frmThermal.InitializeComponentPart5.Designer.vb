Partial Class frmThermal
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		Me._labMateriale_4.Size = New System.Drawing.Size(123, 21)
		Me._labMateriale_4.TabIndex = 243
		Me._labMateriale_4.Text = "Materiale"
		Me._labMateriale_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._frmDatiGenerali_4.BackColor = System.Drawing.SystemColors.Control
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
		Me._frmDatiGenerali_4.Controls.Add(_Label1_4)
		Me._frmDatiGenerali_4.Controls.Add(_Label3_4)
		Me._frmDatiGenerali_4.Controls.Add(_labTempoSfondamento_4)
		Me._frmDatiGenerali_4.Controls.Add(_Label5_4)
		Me._frmDatiGenerali_4.Controls.Add(_labRitardoInserzione_4)
		Me._frmDatiGenerali_4.Controls.Add(_Label7_4)
		Me._frmDatiGenerali_4.Controls.Add(_labRitardoMovimento_4)
		Me._frmDatiGenerali_4.Controls.Add(_Label9_4)
		Me._frmDatiGenerali_4.Controls.Add(_labAltezzaTaglio_4)
		Me._frmDatiGenerali_4.Controls.Add(_Label11_4)
		Me._frmDatiGenerali_4.Controls.Add(_labAltezzaTrasferimento_4)
		Me._frmDatiGenerali_4.Controls.Add(_Label13_4)
		Me._frmDatiGenerali_4.Controls.Add(_labAltezzaSfondamento_4)
		Me._frmDatiGenerali_4.Controls.Add(_Label15_4)
		Me._frmDatiGenerali_4.Controls.Add(_labTensioneArco_4)
		Me._frmDatiGenerali_4.Controls.Add(_Label17_4)
		Me._frmDatiGenerali_4.Controls.Add(_labCorrenteArco_4)
		Me._frmDatiGenerali_4.Controls.Add(_Label19_4)
		Me._frmDatiGenerali_4.Controls.Add(_labKerf_4)
		Me._frmDatiGenerali_4.Controls.Add(_labVelocita_4)
		Me._frmDatiGenerali_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmDatiGenerali_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmDatiGenerali.SetIndex(_frmDatiGenerali_4, CType(4, Short))
		Me._frmDatiGenerali_4.Location = New System.Drawing.Point(393, 3)
		Me._frmDatiGenerali_4.Name = "_frmDatiGenerali_4"
		Me._frmDatiGenerali_4.Padding = New System.Windows.Forms.Padding(0)
		Me._frmDatiGenerali_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmDatiGenerali_4.Size = New System.Drawing.Size(385, 368)
		Me._frmDatiGenerali_4.TabIndex = 221
		Me._frmDatiGenerali_4.TabStop = False
		Me._frmDatiGenerali_4.Text = "Dati Generali CNC"
		Me._txtCorrenteArco_4.AcceptsReturn = True
		Me._txtCorrenteArco_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtCorrenteArco_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCorrenteArco_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCorrenteArco_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCorrenteArco.SetIndex(_txtCorrenteArco_4, CType(4, Short))
		Me._txtCorrenteArco_4.Location = New System.Drawing.Point(249, 338)
		Me._txtCorrenteArco_4.MaxLength = 0
		Me._txtCorrenteArco_4.Name = "_txtCorrenteArco_4"
		Me._txtCorrenteArco_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCorrenteArco_4.Size = New System.Drawing.Size(90, 27)
		Me._txtCorrenteArco_4.TabIndex = 85
		Me._txtCorrenteArco_4.Text = "000000"
		Me._txtCorrenteArco_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtTensioneArco_4.AcceptsReturn = True
		Me._txtTensioneArco_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtTensioneArco_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTensioneArco_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTensioneArco_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTensioneArco.SetIndex(_txtTensioneArco_4, CType(4, Short))
		Me._txtTensioneArco_4.Location = New System.Drawing.Point(249, 302)
		Me._txtTensioneArco_4.MaxLength = 0
		Me._txtTensioneArco_4.Name = "_txtTensioneArco_4"
		Me._txtTensioneArco_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTensioneArco_4.Size = New System.Drawing.Size(90, 27)
		Me._txtTensioneArco_4.TabIndex = 84
		Me._txtTensioneArco_4.Text = "000000"
		Me._txtTensioneArco_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtAltezzaSfondamento_4.AcceptsReturn = True
		Me._txtAltezzaSfondamento_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaSfondamento_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaSfondamento_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaSfondamento_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaSfondamento.SetIndex(_txtAltezzaSfondamento_4, CType(4, Short))
		Me._txtAltezzaSfondamento_4.Location = New System.Drawing.Point(249, 266)
		Me._txtAltezzaSfondamento_4.MaxLength = 0
		Me._txtAltezzaSfondamento_4.Name = "_txtAltezzaSfondamento_4"
		Me._txtAltezzaSfondamento_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaSfondamento_4.Size = New System.Drawing.Size(90, 27)
		Me._txtAltezzaSfondamento_4.TabIndex = 83
		Me._txtAltezzaSfondamento_4.Text = "000000"
		Me._txtAltezzaSfondamento_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtAltezzaTrasferimento_4.AcceptsReturn = True
		Me._txtAltezzaTrasferimento_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaTrasferimento_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaTrasferimento_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTrasferimento_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaTrasferimento.SetIndex(_txtAltezzaTrasferimento_4, CType(4, Short))
		Me._txtAltezzaTrasferimento_4.Location = New System.Drawing.Point(249, 230)
		Me._txtAltezzaTrasferimento_4.MaxLength = 0
		Me._txtAltezzaTrasferimento_4.Name = "_txtAltezzaTrasferimento_4"
		Me._txtAltezzaTrasferimento_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaTrasferimento_4.Size = New System.Drawing.Size(90, 27)
		Me._txtAltezzaTrasferimento_4.TabIndex = 82
		Me._txtAltezzaTrasferimento_4.Text = "000000"
		Me._txtAltezzaTrasferimento_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtAltezzaTaglio_4.AcceptsReturn = True
		Me._txtAltezzaTaglio_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaTaglio_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaTaglio_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTaglio_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaTaglio.SetIndex(_txtAltezzaTaglio_4, CType(4, Short))
		Me._txtAltezzaTaglio_4.Location = New System.Drawing.Point(249, 194)
		Me._txtAltezzaTaglio_4.MaxLength = 0
		Me._txtAltezzaTaglio_4.Name = "_txtAltezzaTaglio_4"
		Me._txtAltezzaTaglio_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaTaglio_4.Size = New System.Drawing.Size(90, 27)
		Me._txtAltezzaTaglio_4.TabIndex = 81
		Me._txtAltezzaTaglio_4.Text = "000000"
		Me._txtAltezzaTaglio_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtRitardoMovimento_4.AcceptsReturn = True
		Me._txtRitardoMovimento_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtRitardoMovimento_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtRitardoMovimento_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoMovimento_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoMovimento.SetIndex(_txtRitardoMovimento_4, CType(4, Short))
		Me._txtRitardoMovimento_4.Location = New System.Drawing.Point(249, 158)
		Me._txtRitardoMovimento_4.MaxLength = 0
		Me._txtRitardoMovimento_4.Name = "_txtRitardoMovimento_4"
		Me._txtRitardoMovimento_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtRitardoMovimento_4.Size = New System.Drawing.Size(90, 27)
		Me._txtRitardoMovimento_4.TabIndex = 80
		Me._txtRitardoMovimento_4.Text = "000000"
		Me._txtRitardoMovimento_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtRitardoInserzione_4.AcceptsReturn = True
		Me._txtRitardoInserzione_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtRitardoInserzione_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtRitardoInserzione_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoInserzione_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoInserzione.SetIndex(_txtRitardoInserzione_4, CType(4, Short))
		Me._txtRitardoInserzione_4.Location = New System.Drawing.Point(249, 122)
		Me._txtRitardoInserzione_4.MaxLength = 0
		Me._txtRitardoInserzione_4.Name = "_txtRitardoInserzione_4"
		Me._txtRitardoInserzione_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtRitardoInserzione_4.Size = New System.Drawing.Size(90, 27)
		Me._txtRitardoInserzione_4.TabIndex = 79
		Me._txtRitardoInserzione_4.Text = "000000"
		Me._txtRitardoInserzione_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtTempoSfondamento_4.AcceptsReturn = True
		Me._txtTempoSfondamento_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtTempoSfondamento_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTempoSfondamento_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTempoSfondamento_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTempoSfondamento.SetIndex(_txtTempoSfondamento_4, CType(4, Short))
		Me._txtTempoSfondamento_4.Location = New System.Drawing.Point(249, 86)
		Me._txtTempoSfondamento_4.MaxLength = 0
		Me._txtTempoSfondamento_4.Name = "_txtTempoSfondamento_4"
		Me._txtTempoSfondamento_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTempoSfondamento_4.Size = New System.Drawing.Size(90, 27)
		Me._txtTempoSfondamento_4.TabIndex = 78
		Me._txtTempoSfondamento_4.Text = "000000"
		Me._txtTempoSfondamento_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtKerf_4.AcceptsReturn = True
		Me._txtKerf_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtKerf_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtKerf_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtKerf_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtKerf.SetIndex(_txtKerf_4, CType(4, Short))
		Me._txtKerf_4.Location = New System.Drawing.Point(249, 50)
		Me._txtKerf_4.MaxLength = 0
		Me._txtKerf_4.Name = "_txtKerf_4"
		Me._txtKerf_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtKerf_4.Size = New System.Drawing.Size(90, 27)
		Me._txtKerf_4.TabIndex = 77
		Me._txtKerf_4.Text = "000000"
		Me._txtKerf_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtVelocita_4.AcceptsReturn = True
		Me._txtVelocita_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtVelocita_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtVelocita_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtVelocita_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVelocita.SetIndex(_txtVelocita_4, CType(4, Short))
		Me._txtVelocita_4.Location = New System.Drawing.Point(249, 14)
		Me._txtVelocita_4.MaxLength = 0
		Me._txtVelocita_4.Name = "_txtVelocita_4"
		Me._txtVelocita_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtVelocita_4.Size = New System.Drawing.Size(90, 27)
		Me._txtVelocita_4.TabIndex = 76
		Me._txtVelocita_4.Text = "000000"
		Me._txtVelocita_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._Label1_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(_Label1_4, CType(4, Short))
		Me._Label1_4.Location = New System.Drawing.Point(336, 15)
		Me._Label1_4.Name = "_Label1_4"
		Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_4.Size = New System.Drawing.Size(47, 21)
		Me._Label1_4.TabIndex = 241
		Me._Label1_4.Text = "mm/'"
		Me._Label1_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Label3_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_4, CType(4, Short))
		Me._Label3_4.Location = New System.Drawing.Point(336, 51)
		Me._Label3_4.Name = "_Label3_4"
		Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_4.Size = New System.Drawing.Size(47, 21)
		Me._Label3_4.TabIndex = 240
		Me._Label3_4.Text = "mm"
		Me._Label3_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labTempoSfondamento_4.BackColor = System.Drawing.SystemColors.Control
		Me._labTempoSfondamento_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTempoSfondamento_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTempoSfondamento_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTempoSfondamento.SetIndex(_labTempoSfondamento_4, CType(4, Short))
		Me._labTempoSfondamento_4.Location = New System.Drawing.Point(4, 87)
		Me._labTempoSfondamento_4.Name = "_labTempoSfondamento_4"
		Me._labTempoSfondamento_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTempoSfondamento_4.Size = New System.Drawing.Size(242, 21)
		Me._labTempoSfondamento_4.TabIndex = 239
		Me._labTempoSfondamento_4.Text = "Tempo di Sfondamento"
		Me._labTempoSfondamento_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label5_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label5_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label5_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(_Label5_4, CType(4, Short))
		Me._Label5_4.Location = New System.Drawing.Point(336, 87)
		Me._Label5_4.Name = "_Label5_4"
		Me._Label5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_4.Size = New System.Drawing.Size(47, 21)
		Me._Label5_4.TabIndex = 238
		Me._Label5_4.Text = "sec"
		Me._Label5_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labRitardoInserzione_4.BackColor = System.Drawing.SystemColors.Control
		Me._labRitardoInserzione_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labRitardoInserzione_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labRitardoInserzione_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labRitardoInserzione.SetIndex(_labRitardoInserzione_4, CType(4, Short))
		Me._labRitardoInserzione_4.Location = New System.Drawing.Point(4, 123)
		Me._labRitardoInserzione_4.Name = "_labRitardoInserzione_4"
		Me._labRitardoInserzione_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labRitardoInserzione_4.Size = New System.Drawing.Size(242, 21)
		Me._labRitardoInserzione_4.TabIndex = 237
		Me._labRitardoInserzione_4.Text = "Ritardo Inserzione HCS"
		Me._labRitardoInserzione_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label7_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label7_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label7_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(_Label7_4, CType(4, Short))
		Me._Label7_4.Location = New System.Drawing.Point(336, 123)
		Me._Label7_4.Name = "_Label7_4"
		Me._Label7_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_4.Size = New System.Drawing.Size(47, 21)
		Me._Label7_4.TabIndex = 236
		Me._Label7_4.Text = "sec"
		Me._Label7_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labRitardoMovimento_4.BackColor = System.Drawing.SystemColors.Control
		Me._labRitardoMovimento_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labRitardoMovimento_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labRitardoMovimento_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labRitardoMovimento.SetIndex(_labRitardoMovimento_4, CType(4, Short))
		Me._labRitardoMovimento_4.Location = New System.Drawing.Point(4, 159)
		Me._labRitardoMovimento_4.Name = "_labRitardoMovimento_4"
		Me._labRitardoMovimento_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labRitardoMovimento_4.Size = New System.Drawing.Size(242, 21)
		Me._labRitardoMovimento_4.TabIndex = 235
		Me._labRitardoMovimento_4.Text = "Ritardo Movimento dopo HCS"
		Me._labRitardoMovimento_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label9_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(_Label9_4, CType(4, Short))
		Me._Label9_4.Location = New System.Drawing.Point(336, 159)
		Me._Label9_4.Name = "_Label9_4"
		Me._Label9_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_4.Size = New System.Drawing.Size(47, 21)
		Me._Label9_4.TabIndex = 234
		Me._Label9_4.Text = "sec"
		Me._Label9_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labAltezzaTaglio_4.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaTaglio_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaTaglio_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaTaglio_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaTaglio.SetIndex(_labAltezzaTaglio_4, CType(4, Short))
		Me._labAltezzaTaglio_4.Location = New System.Drawing.Point(4, 195)
		Me._labAltezzaTaglio_4.Name = "_labAltezzaTaglio_4"
		Me._labAltezzaTaglio_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaTaglio_4.Size = New System.Drawing.Size(242, 21)
		Me._labAltezzaTaglio_4.TabIndex = 233
		Me._labAltezzaTaglio_4.Text = "AltezzaTaglio"
		Me._labAltezzaTaglio_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label11_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label11_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(_Label11_4, CType(4, Short))
		Me._Label11_4.Location = New System.Drawing.Point(336, 195)
		Me._Label11_4.Name = "_Label11_4"
		Me._Label11_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_4.Size = New System.Drawing.Size(47, 21)
		Me._Label11_4.TabIndex = 232
		Me._Label11_4.Text = "mm"
		Me._Label11_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labAltezzaTrasferimento_4.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaTrasferimento_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaTrasferimento_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaTrasferimento_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaTrasferimento.SetIndex(_labAltezzaTrasferimento_4, CType(4, Short))
		Me._labAltezzaTrasferimento_4.Location = New System.Drawing.Point(4, 231)
		Me._labAltezzaTrasferimento_4.Name = "_labAltezzaTrasferimento_4"
		Me._labAltezzaTrasferimento_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaTrasferimento_4.Size = New System.Drawing.Size(242, 21)
		Me._labAltezzaTrasferimento_4.TabIndex = 231
		Me._labAltezzaTrasferimento_4.Text = "Altezza Trasferimento Arco"
		Me._labAltezzaTrasferimento_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label13_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label13_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label13_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label13_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.SetIndex(_Label13_4, CType(4, Short))
		Me._Label13_4.Location = New System.Drawing.Point(336, 231)
		Me._Label13_4.Name = "_Label13_4"
		Me._Label13_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label13_4.Size = New System.Drawing.Size(47, 21)
		Me._Label13_4.TabIndex = 230
		Me._Label13_4.Text = "mm"
		Me._Label13_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labAltezzaSfondamento_4.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaSfondamento_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaSfondamento_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaSfondamento_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaSfondamento.SetIndex(_labAltezzaSfondamento_4, CType(4, Short))
		Me._labAltezzaSfondamento_4.Location = New System.Drawing.Point(4, 267)
		Me._labAltezzaSfondamento_4.Name = "_labAltezzaSfondamento_4"
		Me._labAltezzaSfondamento_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaSfondamento_4.Size = New System.Drawing.Size(242, 21)
		Me._labAltezzaSfondamento_4.TabIndex = 229
		Me._labAltezzaSfondamento_4.Text = "Altezza per Sfondamento"
		Me._labAltezzaSfondamento_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label15_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label15_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label15_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label15_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.SetIndex(_Label15_4, CType(4, Short))
		Me._Label15_4.Location = New System.Drawing.Point(336, 267)
		Me._Label15_4.Name = "_Label15_4"
		Me._Label15_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label15_4.Size = New System.Drawing.Size(47, 21)
		Me._Label15_4.TabIndex = 228
		Me._Label15_4.Text = "mm"
		Me._Label15_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labTensioneArco_4.BackColor = System.Drawing.SystemColors.Control
		Me._labTensioneArco_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTensioneArco_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTensioneArco_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTensioneArco.SetIndex(_labTensioneArco_4, CType(4, Short))
		Me._labTensioneArco_4.Location = New System.Drawing.Point(4, 303)
		Me._labTensioneArco_4.Name = "_labTensioneArco_4"
		Me._labTensioneArco_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTensioneArco_4.Size = New System.Drawing.Size(242, 21)
		Me._labTensioneArco_4.TabIndex = 227
		Me._labTensioneArco_4.Text = "Tensione Arco"
		Me._labTensioneArco_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label17_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label17_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label17_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label17_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.SetIndex(_Label17_4, CType(4, Short))
		Me._Label17_4.Location = New System.Drawing.Point(336, 303)
		Me._Label17_4.Name = "_Label17_4"
		Me._Label17_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label17_4.Size = New System.Drawing.Size(47, 21)
		Me._Label17_4.TabIndex = 226
		Me._Label17_4.Text = "volt"
		Me._Label17_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labCorrenteArco_4.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteArco_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteArco_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteArco_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteArco.SetIndex(_labCorrenteArco_4, CType(4, Short))
		Me._labCorrenteArco_4.Location = New System.Drawing.Point(4, 339)
		Me._labCorrenteArco_4.Name = "_labCorrenteArco_4"
		Me._labCorrenteArco_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteArco_4.Size = New System.Drawing.Size(242, 21)
		Me._labCorrenteArco_4.TabIndex = 225
		Me._labCorrenteArco_4.Text = "Corrente Arco"
		Me._labCorrenteArco_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label19_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label19_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label19_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label19_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.SetIndex(_Label19_4, CType(4, Short))
		Me._Label19_4.Location = New System.Drawing.Point(336, 339)
		Me._Label19_4.Name = "_Label19_4"
		Me._Label19_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label19_4.Size = New System.Drawing.Size(47, 21)
		Me._Label19_4.TabIndex = 224
		Me._Label19_4.Text = "amp"
		Me._Label19_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labKerf_4.BackColor = System.Drawing.SystemColors.Control
		Me._labKerf_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labKerf_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labKerf_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labKerf.SetIndex(_labKerf_4, CType(4, Short))
		Me._labKerf_4.Location = New System.Drawing.Point(4, 52)
		Me._labKerf_4.Name = "_labKerf_4"
		Me._labKerf_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labKerf_4.Size = New System.Drawing.Size(242, 20)
		Me._labKerf_4.TabIndex = 223
		Me._labKerf_4.Text = "Kerf"
		Me._labKerf_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labVelocita_4.BackColor = System.Drawing.SystemColors.Control
		Me._labVelocita_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labVelocita_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labVelocita_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labVelocita.SetIndex(_labVelocita_4, CType(4, Short))
		Me._labVelocita_4.Location = New System.Drawing.Point(4, 16)
		Me._labVelocita_4.Name = "_labVelocita_4"
		Me._labVelocita_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labVelocita_4.Size = New System.Drawing.Size(242, 20)
		Me._labVelocita_4.TabIndex = 222
		Me._labVelocita_4.Text = "Velocità di Taglio"
		Me._labVelocita_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._frmGasPlasma_4.BackColor = System.Drawing.SystemColors.Control
		Me._frmGasPlasma_4.Controls.Add(_txtPressionePreflusso_4)
		Me._frmGasPlasma_4.Controls.Add(_txtPressioneTaglio_4)
		Me._frmGasPlasma_4.Controls.Add(_txtPressioneProtezione_4)
		Me._frmGasPlasma_4.Controls.Add(_txtGasPreflusso_4)
		Me._frmGasPlasma_4.Controls.Add(_txtGasSchermo_4)
		Me._frmGasPlasma_4.Controls.Add(_txtGasTaglio_4)
		Me._frmGasPlasma_4.Controls.Add(_labPlasmaPreflusso_4)
		Me._frmGasPlasma_4.Controls.Add(_labGasPreflusso_4)
		Me._frmGasPlasma_4.Controls.Add(_labPlasmaTaglio_4)
		Me._frmGasPlasma_4.Controls.Add(_labGasTaglio_4)
		Me._frmGasPlasma_4.Controls.Add(_labPlasmaProtezione_4)
		Me._frmGasPlasma_4.Controls.Add(_labGasSchermo_4)
		Me._frmGasPlasma_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmGasPlasma_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmGasPlasma.SetIndex(_frmGasPlasma_4, CType(4, Short))
		Me._frmGasPlasma_4.Location = New System.Drawing.Point(6, 215)
		Me._frmGasPlasma_4.Name = "_frmGasPlasma_4"
		Me._frmGasPlasma_4.Padding = New System.Windows.Forms.Padding(0)
		Me._frmGasPlasma_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmGasPlasma_4.Size = New System.Drawing.Size(386, 155)
		Me._frmGasPlasma_4.TabIndex = 211
		Me._frmGasPlasma_4.TabStop = False
		Me._frmGasPlasma_4.Text = "Pressione GAS Impostata"
		Me._txtPressionePreflusso_4.AcceptsReturn = True
		Me._txtPressionePreflusso_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressionePreflusso_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressionePreflusso_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressionePreflusso_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressionePreflusso.SetIndex(_txtPressionePreflusso_4, CType(4, Short))
		Me._txtPressionePreflusso_4.Location = New System.Drawing.Point(231, 19)
		Me._txtPressionePreflusso_4.MaxLength = 0
		Me._txtPressionePreflusso_4.Name = "_txtPressionePreflusso_4"
		Me._txtPressionePreflusso_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressionePreflusso_4.Size = New System.Drawing.Size(89, 27)
		Me._txtPressionePreflusso_4.TabIndex = 73
		Me._txtPressionePreflusso_4.Text = "24"
		Me._txtPressionePreflusso_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressioneTaglio_4.AcceptsReturn = True
		Me._txtPressioneTaglio_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressioneTaglio_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressioneTaglio_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressioneTaglio_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressioneTaglio.SetIndex(_txtPressioneTaglio_4, CType(4, Short))
		Me._txtPressioneTaglio_4.Location = New System.Drawing.Point(231, 62)
		Me._txtPressioneTaglio_4.MaxLength = 0
		Me._txtPressioneTaglio_4.Name = "_txtPressioneTaglio_4"
		Me._txtPressioneTaglio_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressioneTaglio_4.Size = New System.Drawing.Size(89, 27)
		Me._txtPressioneTaglio_4.TabIndex = 74
		Me._txtPressioneTaglio_4.Text = "12"
		Me._txtPressioneTaglio_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressioneProtezione_4.AcceptsReturn = True
		Me._txtPressioneProtezione_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressioneProtezione_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressioneProtezione_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressioneProtezione_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressioneProtezione.SetIndex(_txtPressioneProtezione_4, CType(4, Short))
		Me._txtPressioneProtezione_4.Location = New System.Drawing.Point(231, 105)
		Me._txtPressioneProtezione_4.MaxLength = 0
		Me._txtPressioneProtezione_4.Name = "_txtPressioneProtezione_4"
		Me._txtPressioneProtezione_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressioneProtezione_4.Size = New System.Drawing.Size(89, 27)
		Me._txtPressioneProtezione_4.TabIndex = 75
		Me._txtPressioneProtezione_4.Text = "27"
		Me._txtPressioneProtezione_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGasPreflusso_4.AcceptsReturn = True
		Me._txtGasPreflusso_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasPreflusso_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasPreflusso_4.Enabled = False
		Me._txtGasPreflusso_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasPreflusso_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasPreflusso.SetIndex(_txtGasPreflusso_4, CType(4, Short))
		Me._txtGasPreflusso_4.Location = New System.Drawing.Point(139, 19)
		Me._txtGasPreflusso_4.MaxLength = 0
		Me._txtGasPreflusso_4.Name = "_txtGasPreflusso_4"
		Me._txtGasPreflusso_4.ReadOnly = True
		Me._txtGasPreflusso_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasPreflusso_4.Size = New System.Drawing.Size(89, 27)
		Me._txtGasPreflusso_4.TabIndex = 214
		Me._txtGasPreflusso_4.TabStop = False
		Me._txtGasPreflusso_4.Text = "N2"
		Me._txtGasPreflusso_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGasSchermo_4.AcceptsReturn = True
		Me._txtGasSchermo_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasSchermo_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasSchermo_4.Enabled = False
		Me._txtGasSchermo_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasSchermo_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasSchermo.SetIndex(_txtGasSchermo_4, CType(4, Short))
		Me._txtGasSchermo_4.Location = New System.Drawing.Point(139, 105)
		Me._txtGasSchermo_4.MaxLength = 0
		Me._txtGasSchermo_4.Name = "_txtGasSchermo_4"
		Me._txtGasSchermo_4.ReadOnly = True
		Me._txtGasSchermo_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasSchermo_4.Size = New System.Drawing.Size(89, 27)
		Me._txtGasSchermo_4.TabIndex = 213
		Me._txtGasSchermo_4.TabStop = False
		Me._txtGasSchermo_4.Text = "H2O"
		Me._txtGasSchermo_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGasTaglio_4.AcceptsReturn = True
		Me._txtGasTaglio_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasTaglio_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasTaglio_4.Enabled = False
		Me._txtGasTaglio_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasTaglio_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasTaglio.SetIndex(_txtGasTaglio_4, CType(4, Short))
		Me._txtGasTaglio_4.Location = New System.Drawing.Point(139, 62)
		Me._txtGasTaglio_4.MaxLength = 0
		Me._txtGasTaglio_4.Name = "_txtGasTaglio_4"
		Me._txtGasTaglio_4.ReadOnly = True
		Me._txtGasTaglio_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasTaglio_4.Size = New System.Drawing.Size(89, 27)
		Me._txtGasTaglio_4.TabIndex = 212
		Me._txtGasTaglio_4.TabStop = False
		Me._txtGasTaglio_4.Text = "N2"
		Me._txtGasTaglio_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._labPlasmaPreflusso_4.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaPreflusso_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaPreflusso_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaPreflusso_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaPreflusso.SetIndex(_labPlasmaPreflusso_4, CType(4, Short))
		Me._labPlasmaPreflusso_4.Location = New System.Drawing.Point(7, 20)
		Me._labPlasmaPreflusso_4.Name = "_labPlasmaPreflusso_4"
		Me._labPlasmaPreflusso_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaPreflusso_4.Size = New System.Drawing.Size(121, 21)
		Me._labPlasmaPreflusso_4.TabIndex = 220
		Me._labPlasmaPreflusso_4.Text = "Preflusso"
		Me._labPlasmaPreflusso_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labGasPreflusso_4.BackColor = System.Drawing.SystemColors.Control
		Me._labGasPreflusso_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGasPreflusso_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGasPreflusso_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasPreflusso.SetIndex(_labGasPreflusso_4, CType(4, Short))
		Me._labGasPreflusso_4.Location = New System.Drawing.Point(331, 20)
		Me._labGasPreflusso_4.Name = "_labGasPreflusso_4"
		Me._labGasPreflusso_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGasPreflusso_4.Size = New System.Drawing.Size(42, 21)
		Me._labGasPreflusso_4.TabIndex = 219
		Me._labGasPreflusso_4.Text = "psi"
		Me._labGasPreflusso_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labPlasmaTaglio_4.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaTaglio_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaTaglio_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaTaglio_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaTaglio.SetIndex(_labPlasmaTaglio_4, CType(4, Short))
		Me._labPlasmaTaglio_4.Location = New System.Drawing.Point(7, 63)
		Me._labPlasmaTaglio_4.Name = "_labPlasmaTaglio_4"
		Me._labPlasmaTaglio_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaTaglio_4.Size = New System.Drawing.Size(121, 21)
		Me._labPlasmaTaglio_4.TabIndex = 218
		Me._labPlasmaTaglio_4.Text = "Taglio"
	End Sub
#End Region 
End Class
