Partial Class frmThermal
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart4()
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
		Me._frmDatiGenerali_3.Controls.Add(_Label19_3)
		Me._frmDatiGenerali_3.Controls.Add(_labKerf_3)
		Me._frmDatiGenerali_3.Controls.Add(_labVelocita_3)
		Me._frmDatiGenerali_3.Font = New Font("Verdana", 9!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._frmDatiGenerali_3.ForeColor = Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmDatiGenerali.SetIndex(Me._frmDatiGenerali_3, CType(3, Short))
		Me._frmDatiGenerali_3.Location = New Point(393, 3)
		Me._frmDatiGenerali_3.Name = "_frmDatiGenerali_3"
		Me._frmDatiGenerali_3.Padding = New Padding(0)
		Me._frmDatiGenerali_3.RightToLeft = RightToLeft.No
		Me._frmDatiGenerali_3.Size = New Size(385, 368)
		Me._frmDatiGenerali_3.TabIndex = 182
		Me._frmDatiGenerali_3.TabStop = False
		Me._frmDatiGenerali_3.Text = "Dati Generali CNC"
		Me._txtCorrenteArco_3.AcceptsReturn = True
		Me._txtCorrenteArco_3.BackColor = SystemColors.Window
		Me._txtCorrenteArco_3.Cursor = Cursors.IBeam
		Me._txtCorrenteArco_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._txtCorrenteArco_3.ForeColor = SystemColors.WindowText
		Me.txtCorrenteArco.SetIndex(Me._txtCorrenteArco_3, CType(3, Short))
		Me._txtCorrenteArco_3.Location = New Point(249, 338)
		Me._txtCorrenteArco_3.MaxLength = 0
		Me._txtCorrenteArco_3.Name = "_txtCorrenteArco_3"
		Me._txtCorrenteArco_3.RightToLeft = RightToLeft.No
		Me._txtCorrenteArco_3.Size = New Size(90, 27)
		Me._txtCorrenteArco_3.TabIndex = 67
		Me._txtCorrenteArco_3.Text = "000000"
		Me._txtCorrenteArco_3.TextAlign = HorizontalAlignment.Right
		Me._txtTensioneArco_3.AcceptsReturn = True
		Me._txtTensioneArco_3.BackColor = SystemColors.Window
		Me._txtTensioneArco_3.Cursor = Cursors.IBeam
		Me._txtTensioneArco_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._txtTensioneArco_3.ForeColor = SystemColors.WindowText
		Me.txtTensioneArco.SetIndex(Me._txtTensioneArco_3, CType(3, Short))
		Me._txtTensioneArco_3.Location = New Point(249, 302)
		Me._txtTensioneArco_3.MaxLength = 0
		Me._txtTensioneArco_3.Name = "_txtTensioneArco_3"
		Me._txtTensioneArco_3.RightToLeft = RightToLeft.No
		Me._txtTensioneArco_3.Size = New Size(90, 27)
		Me._txtTensioneArco_3.TabIndex = 66
		Me._txtTensioneArco_3.Text = "000000"
		Me._txtTensioneArco_3.TextAlign = HorizontalAlignment.Right
		Me._txtAltezzaSfondamento_3.AcceptsReturn = True
		Me._txtAltezzaSfondamento_3.BackColor = SystemColors.Window
		Me._txtAltezzaSfondamento_3.Cursor = Cursors.IBeam
		Me._txtAltezzaSfondamento_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaSfondamento_3.ForeColor = SystemColors.WindowText
		Me.txtAltezzaSfondamento.SetIndex(Me._txtAltezzaSfondamento_3, CType(3, Short))
		Me._txtAltezzaSfondamento_3.Location = New Point(249, 266)
		Me._txtAltezzaSfondamento_3.MaxLength = 0
		Me._txtAltezzaSfondamento_3.Name = "_txtAltezzaSfondamento_3"
		Me._txtAltezzaSfondamento_3.RightToLeft = RightToLeft.No
		Me._txtAltezzaSfondamento_3.Size = New Size(90, 27)
		Me._txtAltezzaSfondamento_3.TabIndex = 65
		Me._txtAltezzaSfondamento_3.Text = "000000"
		Me._txtAltezzaSfondamento_3.TextAlign = HorizontalAlignment.Right
		Me._txtAltezzaTrasferimento_3.AcceptsReturn = True
		Me._txtAltezzaTrasferimento_3.BackColor = SystemColors.Window
		Me._txtAltezzaTrasferimento_3.Cursor = Cursors.IBeam
		Me._txtAltezzaTrasferimento_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTrasferimento_3.ForeColor = SystemColors.WindowText
		Me.txtAltezzaTrasferimento.SetIndex(Me._txtAltezzaTrasferimento_3, CType(3, Short))
		Me._txtAltezzaTrasferimento_3.Location = New Point(249, 230)
		Me._txtAltezzaTrasferimento_3.MaxLength = 0
		Me._txtAltezzaTrasferimento_3.Name = "_txtAltezzaTrasferimento_3"
		Me._txtAltezzaTrasferimento_3.RightToLeft = RightToLeft.No
		Me._txtAltezzaTrasferimento_3.Size = New Size(90, 27)
		Me._txtAltezzaTrasferimento_3.TabIndex = 64
		Me._txtAltezzaTrasferimento_3.Text = "000000"
		Me._txtAltezzaTrasferimento_3.TextAlign = HorizontalAlignment.Right
		Me._txtAltezzaTaglio_3.AcceptsReturn = True
		Me._txtAltezzaTaglio_3.BackColor = SystemColors.Window
		Me._txtAltezzaTaglio_3.Cursor = Cursors.IBeam
		Me._txtAltezzaTaglio_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTaglio_3.ForeColor = SystemColors.WindowText
		Me.txtAltezzaTaglio.SetIndex(Me._txtAltezzaTaglio_3, CType(3, Short))
		Me._txtAltezzaTaglio_3.Location = New Point(249, 194)
		Me._txtAltezzaTaglio_3.MaxLength = 0
		Me._txtAltezzaTaglio_3.Name = "_txtAltezzaTaglio_3"
		Me._txtAltezzaTaglio_3.RightToLeft = RightToLeft.No
		Me._txtAltezzaTaglio_3.Size = New Size(90, 27)
		Me._txtAltezzaTaglio_3.TabIndex = 63
		Me._txtAltezzaTaglio_3.Text = "000000"
		Me._txtAltezzaTaglio_3.TextAlign = HorizontalAlignment.Right
		Me._txtRitardoMovimento_3.AcceptsReturn = True
		Me._txtRitardoMovimento_3.BackColor = SystemColors.Window
		Me._txtRitardoMovimento_3.Cursor = Cursors.IBeam
		Me._txtRitardoMovimento_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoMovimento_3.ForeColor = SystemColors.WindowText
		Me.txtRitardoMovimento.SetIndex(Me._txtRitardoMovimento_3, CType(3, Short))
		Me._txtRitardoMovimento_3.Location = New Point(249, 158)
		Me._txtRitardoMovimento_3.MaxLength = 0
		Me._txtRitardoMovimento_3.Name = "_txtRitardoMovimento_3"
		Me._txtRitardoMovimento_3.RightToLeft = RightToLeft.No
		Me._txtRitardoMovimento_3.Size = New Size(90, 27)
		Me._txtRitardoMovimento_3.TabIndex = 62
		Me._txtRitardoMovimento_3.Text = "000000"
		Me._txtRitardoMovimento_3.TextAlign = HorizontalAlignment.Right
		Me._txtRitardoInserzione_3.AcceptsReturn = True
		Me._txtRitardoInserzione_3.BackColor = SystemColors.Window
		Me._txtRitardoInserzione_3.Cursor = Cursors.IBeam
		Me._txtRitardoInserzione_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoInserzione_3.ForeColor = SystemColors.WindowText
		Me.txtRitardoInserzione.SetIndex(Me._txtRitardoInserzione_3, CType(3, Short))
		Me._txtRitardoInserzione_3.Location = New Point(249, 122)
		Me._txtRitardoInserzione_3.MaxLength = 0
		Me._txtRitardoInserzione_3.Name = "_txtRitardoInserzione_3"
		Me._txtRitardoInserzione_3.RightToLeft = RightToLeft.No
		Me._txtRitardoInserzione_3.Size = New Size(90, 27)
		Me._txtRitardoInserzione_3.TabIndex = 61
		Me._txtRitardoInserzione_3.Text = "000000"
		Me._txtRitardoInserzione_3.TextAlign = HorizontalAlignment.Right
		Me._txtTempoSfondamento_3.AcceptsReturn = True
		Me._txtTempoSfondamento_3.BackColor = SystemColors.Window
		Me._txtTempoSfondamento_3.Cursor = Cursors.IBeam
		Me._txtTempoSfondamento_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._txtTempoSfondamento_3.ForeColor = SystemColors.WindowText
		Me.txtTempoSfondamento.SetIndex(Me._txtTempoSfondamento_3, CType(3, Short))
		Me._txtTempoSfondamento_3.Location = New Point(249, 86)
		Me._txtTempoSfondamento_3.MaxLength = 0
		Me._txtTempoSfondamento_3.Name = "_txtTempoSfondamento_3"
		Me._txtTempoSfondamento_3.RightToLeft = RightToLeft.No
		Me._txtTempoSfondamento_3.Size = New Size(90, 27)
		Me._txtTempoSfondamento_3.TabIndex = 60
		Me._txtTempoSfondamento_3.Text = "000000"
		Me._txtTempoSfondamento_3.TextAlign = HorizontalAlignment.Right
		Me._txtKerf_3.AcceptsReturn = True
		Me._txtKerf_3.BackColor = SystemColors.Window
		Me._txtKerf_3.Cursor = Cursors.IBeam
		Me._txtKerf_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._txtKerf_3.ForeColor = SystemColors.WindowText
		Me.txtKerf.SetIndex(Me._txtKerf_3, CType(3, Short))
		Me._txtKerf_3.Location = New Point(249, 50)
		Me._txtKerf_3.MaxLength = 0
		Me._txtKerf_3.Name = "_txtKerf_3"
		Me._txtKerf_3.RightToLeft = RightToLeft.No
		Me._txtKerf_3.Size = New Size(90, 27)
		Me._txtKerf_3.TabIndex = 59
		Me._txtKerf_3.Text = "000000"
		Me._txtKerf_3.TextAlign = HorizontalAlignment.Right
		Me._txtVelocita_3.AcceptsReturn = True
		Me._txtVelocita_3.BackColor = SystemColors.Window
		Me._txtVelocita_3.Cursor = Cursors.IBeam
		Me._txtVelocita_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._txtVelocita_3.ForeColor = SystemColors.WindowText
		Me.txtVelocita.SetIndex(Me._txtVelocita_3, CType(3, Short))
		Me._txtVelocita_3.Location = New Point(249, 14)
		Me._txtVelocita_3.MaxLength = 0
		Me._txtVelocita_3.Name = "_txtVelocita_3"
		Me._txtVelocita_3.RightToLeft = RightToLeft.No
		Me._txtVelocita_3.Size = New Size(90, 27)
		Me._txtVelocita_3.TabIndex = 58
		Me._txtVelocita_3.Text = "000000"
		Me._txtVelocita_3.TextAlign = HorizontalAlignment.Right
		Me._Label1_3.BackColor = SystemColors.Control
		Me._Label1_3.Cursor = Cursors.Default
		Me._Label1_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_3.ForeColor = SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
		Me._Label1_3.Location = New Point(336, 15)
		Me._Label1_3.Name = "_Label1_3"
		Me._Label1_3.RightToLeft = RightToLeft.No
		Me._Label1_3.Size = New Size(49, 21)
		Me._Label1_3.TabIndex = 202
		Me._Label1_3.Text = "mm/'"
		Me._Label1_3.TextAlign = ContentAlignment.MiddleLeft
		Me._Label3_3.BackColor = SystemColors.Control
		Me._Label3_3.Cursor = Cursors.Default
		Me._Label3_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_3.ForeColor = SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_3, CType(3, Short))
		Me._Label3_3.Location = New Point(336, 51)
		Me._Label3_3.Name = "_Label3_3"
		Me._Label3_3.RightToLeft = RightToLeft.No
		Me._Label3_3.Size = New Size(49, 21)
		Me._Label3_3.TabIndex = 201
		Me._Label3_3.Text = "mm"
		Me._Label3_3.TextAlign = ContentAlignment.MiddleLeft
		Me._labTempoSfondamento_3.BackColor = SystemColors.Control
		Me._labTempoSfondamento_3.Cursor = Cursors.Default
		Me._labTempoSfondamento_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._labTempoSfondamento_3.ForeColor = SystemColors.ControlText
		Me.labTempoSfondamento.SetIndex(Me._labTempoSfondamento_3, CType(3, Short))
		Me._labTempoSfondamento_3.Location = New Point(4, 87)
		Me._labTempoSfondamento_3.Name = "_labTempoSfondamento_3"
		Me._labTempoSfondamento_3.RightToLeft = RightToLeft.No
		Me._labTempoSfondamento_3.Size = New Size(242, 21)
		Me._labTempoSfondamento_3.TabIndex = 200
		Me._labTempoSfondamento_3.Text = "Tempo di Sfondamento"
		Me._labTempoSfondamento_3.TextAlign = ContentAlignment.MiddleRight
		Me._Label5_3.BackColor = SystemColors.Control
		Me._Label5_3.Cursor = Cursors.Default
		Me._Label5_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._Label5_3.ForeColor = SystemColors.ControlText
		Me.Label5.SetIndex(Me._Label5_3, CType(3, Short))
		Me._Label5_3.Location = New Point(336, 87)
		Me._Label5_3.Name = "_Label5_3"
		Me._Label5_3.RightToLeft = RightToLeft.No
		Me._Label5_3.Size = New Size(49, 21)
		Me._Label5_3.TabIndex = 199
		Me._Label5_3.Text = "sec"
		Me._Label5_3.TextAlign = ContentAlignment.MiddleLeft
		Me._labRitardoInserzione_3.BackColor = SystemColors.Control
		Me._labRitardoInserzione_3.Cursor = Cursors.Default
		Me._labRitardoInserzione_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._labRitardoInserzione_3.ForeColor = SystemColors.ControlText
		Me.labRitardoInserzione.SetIndex(Me._labRitardoInserzione_3, CType(3, Short))
		Me._labRitardoInserzione_3.Location = New Point(4, 123)
		Me._labRitardoInserzione_3.Name = "_labRitardoInserzione_3"
		Me._labRitardoInserzione_3.RightToLeft = RightToLeft.No
		Me._labRitardoInserzione_3.Size = New Size(242, 21)
		Me._labRitardoInserzione_3.TabIndex = 198
		Me._labRitardoInserzione_3.Text = "Ritardo Inserzione HCS"
		Me._labRitardoInserzione_3.TextAlign = ContentAlignment.MiddleRight
		Me._Label7_3.BackColor = SystemColors.Control
		Me._Label7_3.Cursor = Cursors.Default
		Me._Label7_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._Label7_3.ForeColor = SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_3, CType(3, Short))
		Me._Label7_3.Location = New Point(336, 123)
		Me._Label7_3.Name = "_Label7_3"
		Me._Label7_3.RightToLeft = RightToLeft.No
		Me._Label7_3.Size = New Size(49, 21)
		Me._Label7_3.TabIndex = 197
		Me._Label7_3.Text = "sec"
		Me._Label7_3.TextAlign = ContentAlignment.MiddleLeft
		Me._labRitardoMovimento_3.BackColor = SystemColors.Control
		Me._labRitardoMovimento_3.Cursor = Cursors.Default
		Me._labRitardoMovimento_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._labRitardoMovimento_3.ForeColor = SystemColors.ControlText
		Me.labRitardoMovimento.SetIndex(Me._labRitardoMovimento_3, CType(3, Short))
		Me._labRitardoMovimento_3.Location = New Point(4, 159)
		Me._labRitardoMovimento_3.Name = "_labRitardoMovimento_3"
		Me._labRitardoMovimento_3.RightToLeft = RightToLeft.No
		Me._labRitardoMovimento_3.Size = New Size(242, 21)
		Me._labRitardoMovimento_3.TabIndex = 196
		Me._labRitardoMovimento_3.Text = "Ritardo Movimento dopo HCS"
		Me._labRitardoMovimento_3.TextAlign = ContentAlignment.MiddleRight
		Me._Label9_3.BackColor = SystemColors.Control
		Me._Label9_3.Cursor = Cursors.Default
		Me._Label9_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_3.ForeColor = SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_3, CType(3, Short))
		Me._Label9_3.Location = New Point(336, 159)
		Me._Label9_3.Name = "_Label9_3"
		Me._Label9_3.RightToLeft = RightToLeft.No
		Me._Label9_3.Size = New Size(49, 21)
		Me._Label9_3.TabIndex = 195
		Me._Label9_3.Text = "sec"
		Me._Label9_3.TextAlign = ContentAlignment.MiddleLeft
		Me._labAltezzaTaglio_3.BackColor = SystemColors.Control
		Me._labAltezzaTaglio_3.Cursor = Cursors.Default
		Me._labAltezzaTaglio_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaTaglio_3.ForeColor = SystemColors.ControlText
		Me.labAltezzaTaglio.SetIndex(Me._labAltezzaTaglio_3, CType(3, Short))
		Me._labAltezzaTaglio_3.Location = New Point(4, 195)
		Me._labAltezzaTaglio_3.Name = "_labAltezzaTaglio_3"
		Me._labAltezzaTaglio_3.RightToLeft = RightToLeft.No
		Me._labAltezzaTaglio_3.Size = New Size(242, 21)
		Me._labAltezzaTaglio_3.TabIndex = 194
		Me._labAltezzaTaglio_3.Text = "AltezzaTaglio"
		Me._labAltezzaTaglio_3.TextAlign = ContentAlignment.MiddleRight
		Me._Label11_3.BackColor = SystemColors.Control
		Me._Label11_3.Cursor = Cursors.Default
		Me._Label11_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._Label11_3.ForeColor = SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_3, CType(3, Short))
		Me._Label11_3.Location = New Point(336, 195)
		Me._Label11_3.Name = "_Label11_3"
		Me._Label11_3.RightToLeft = RightToLeft.No
		Me._Label11_3.Size = New Size(49, 21)
		Me._Label11_3.TabIndex = 193
		Me._Label11_3.Text = "mm"
		Me._Label11_3.TextAlign = ContentAlignment.MiddleLeft
		Me._labAltezzaTrasferimento_3.BackColor = SystemColors.Control
		Me._labAltezzaTrasferimento_3.Cursor = Cursors.Default
		Me._labAltezzaTrasferimento_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaTrasferimento_3.ForeColor = SystemColors.ControlText
		Me.labAltezzaTrasferimento.SetIndex(Me._labAltezzaTrasferimento_3, CType(3, Short))
		Me._labAltezzaTrasferimento_3.Location = New Point(4, 231)
		Me._labAltezzaTrasferimento_3.Name = "_labAltezzaTrasferimento_3"
		Me._labAltezzaTrasferimento_3.RightToLeft = RightToLeft.No
		Me._labAltezzaTrasferimento_3.Size = New Size(242, 21)
		Me._labAltezzaTrasferimento_3.TabIndex = 192
		Me._labAltezzaTrasferimento_3.Text = "Altezza Trasferimento Arco"
		Me._labAltezzaTrasferimento_3.TextAlign = ContentAlignment.MiddleRight
		Me._Label13_3.BackColor = SystemColors.Control
		Me._Label13_3.Cursor = Cursors.Default
		Me._Label13_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._Label13_3.ForeColor = SystemColors.ControlText
		Me.Label13.SetIndex(Me._Label13_3, CType(3, Short))
		Me._Label13_3.Location = New Point(336, 231)
		Me._Label13_3.Name = "_Label13_3"
		Me._Label13_3.RightToLeft = RightToLeft.No
		Me._Label13_3.Size = New Size(49, 21)
		Me._Label13_3.TabIndex = 191
		Me._Label13_3.Text = "mm"
		Me._Label13_3.TextAlign = ContentAlignment.MiddleLeft
		Me._labAltezzaSfondamento_3.BackColor = SystemColors.Control
		Me._labAltezzaSfondamento_3.Cursor = Cursors.Default
		Me._labAltezzaSfondamento_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaSfondamento_3.ForeColor = SystemColors.ControlText
		Me.labAltezzaSfondamento.SetIndex(Me._labAltezzaSfondamento_3, CType(3, Short))
		Me._labAltezzaSfondamento_3.Location = New Point(4, 267)
		Me._labAltezzaSfondamento_3.Name = "_labAltezzaSfondamento_3"
		Me._labAltezzaSfondamento_3.RightToLeft = RightToLeft.No
		Me._labAltezzaSfondamento_3.Size = New Size(242, 21)
		Me._labAltezzaSfondamento_3.TabIndex = 190
		Me._labAltezzaSfondamento_3.Text = "Altezza per Sfondamento"
		Me._labAltezzaSfondamento_3.TextAlign = ContentAlignment.MiddleRight
		Me._Label15_3.BackColor = SystemColors.Control
		Me._Label15_3.Cursor = Cursors.Default
		Me._Label15_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._Label15_3.ForeColor = SystemColors.ControlText
		Me.Label15.SetIndex(Me._Label15_3, CType(3, Short))
		Me._Label15_3.Location = New Point(336, 267)
		Me._Label15_3.Name = "_Label15_3"
		Me._Label15_3.RightToLeft = RightToLeft.No
		Me._Label15_3.Size = New Size(49, 21)
		Me._Label15_3.TabIndex = 189
		Me._Label15_3.Text = "mm"
		Me._Label15_3.TextAlign = ContentAlignment.MiddleLeft
		Me._labTensioneArco_3.BackColor = SystemColors.Control
		Me._labTensioneArco_3.Cursor = Cursors.Default
		Me._labTensioneArco_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._labTensioneArco_3.ForeColor = SystemColors.ControlText
		Me.labTensioneArco.SetIndex(Me._labTensioneArco_3, CType(3, Short))
		Me._labTensioneArco_3.Location = New Point(4, 303)
		Me._labTensioneArco_3.Name = "_labTensioneArco_3"
		Me._labTensioneArco_3.RightToLeft = RightToLeft.No
		Me._labTensioneArco_3.Size = New Size(242, 21)
		Me._labTensioneArco_3.TabIndex = 188
		Me._labTensioneArco_3.Text = "Tensione Arco"
		Me._labTensioneArco_3.TextAlign = ContentAlignment.MiddleRight
		Me._Label17_3.BackColor = SystemColors.Control
		Me._Label17_3.Cursor = Cursors.Default
		Me._Label17_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._Label17_3.ForeColor = SystemColors.ControlText
		Me.Label17.SetIndex(Me._Label17_3, CType(3, Short))
		Me._Label17_3.Location = New Point(336, 303)
		Me._Label17_3.Name = "_Label17_3"
		Me._Label17_3.RightToLeft = RightToLeft.No
		Me._Label17_3.Size = New Size(49, 21)
		Me._Label17_3.TabIndex = 187
		Me._Label17_3.Text = "volt"
		Me._Label17_3.TextAlign = ContentAlignment.MiddleLeft
		Me._labCorrenteArco_3.BackColor = SystemColors.Control
		Me._labCorrenteArco_3.Cursor = Cursors.Default
		Me._labCorrenteArco_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteArco_3.ForeColor = SystemColors.ControlText
		Me.labCorrenteArco.SetIndex(Me._labCorrenteArco_3, CType(3, Short))
		Me._labCorrenteArco_3.Location = New Point(4, 339)
		Me._labCorrenteArco_3.Name = "_labCorrenteArco_3"
		Me._labCorrenteArco_3.RightToLeft = RightToLeft.No
		Me._labCorrenteArco_3.Size = New Size(242, 21)
		Me._labCorrenteArco_3.TabIndex = 186
		Me._labCorrenteArco_3.Text = "Corrente Arco"
		Me._labCorrenteArco_3.TextAlign = ContentAlignment.MiddleRight
		Me._Label19_3.BackColor = SystemColors.Control
		Me._Label19_3.Cursor = Cursors.Default
		Me._Label19_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._Label19_3.ForeColor = SystemColors.ControlText
		Me.Label19.SetIndex(Me._Label19_3, CType(3, Short))
		Me._Label19_3.Location = New Point(336, 339)
		Me._Label19_3.Name = "_Label19_3"
		Me._Label19_3.RightToLeft = RightToLeft.No
		Me._Label19_3.Size = New Size(49, 21)
		Me._Label19_3.TabIndex = 185
		Me._Label19_3.Text = "amp"
		Me._Label19_3.TextAlign = ContentAlignment.MiddleLeft
		Me._labKerf_3.BackColor = SystemColors.Control
		Me._labKerf_3.Cursor = Cursors.Default
		Me._labKerf_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._labKerf_3.ForeColor = SystemColors.ControlText
		Me.labKerf.SetIndex(Me._labKerf_3, CType(3, Short))
		Me._labKerf_3.Location = New Point(4, 52)
		Me._labKerf_3.Name = "_labKerf_3"
		Me._labKerf_3.RightToLeft = RightToLeft.No
		Me._labKerf_3.Size = New Size(242, 20)
		Me._labKerf_3.TabIndex = 184
		Me._labKerf_3.Text = "Kerf"
		Me._labKerf_3.TextAlign = ContentAlignment.MiddleRight
		Me._labVelocita_3.BackColor = SystemColors.Control
		Me._labVelocita_3.Cursor = Cursors.Default
		Me._labVelocita_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._labVelocita_3.ForeColor = SystemColors.ControlText
		Me.labVelocita.SetIndex(Me._labVelocita_3, CType(3, Short))
		Me._labVelocita_3.Location = New Point(4, 16)
		Me._labVelocita_3.Name = "_labVelocita_3"
		Me._labVelocita_3.RightToLeft = RightToLeft.No
		Me._labVelocita_3.Size = New Size(242, 20)
		Me._labVelocita_3.TabIndex = 183
		Me._labVelocita_3.Text = "Velocità di Taglio"
		Me._labVelocita_3.TextAlign = ContentAlignment.MiddleRight
		Me._frmGasPlasma_3.BackColor = SystemColors.Control
		Me._frmGasPlasma_3.Controls.Add(_txtPressionePreflusso_3)
		Me._frmGasPlasma_3.Controls.Add(_txtPressioneTaglio_3)
		Me._frmGasPlasma_3.Controls.Add(_txtPressioneProtezione_3)
		Me._frmGasPlasma_3.Controls.Add(_txtGasPreflusso_3)
		Me._frmGasPlasma_3.Controls.Add(_txtGasSchermo_3)
		Me._frmGasPlasma_3.Controls.Add(_txtGasTaglio_3)
		Me._frmGasPlasma_3.Controls.Add(_labPlasmaPreflusso_3)
		Me._frmGasPlasma_3.Controls.Add(_labGasPreflusso_3)
		Me._frmGasPlasma_3.Controls.Add(_labPlasmaTaglio_3)
		Me._frmGasPlasma_3.Controls.Add(_labGasTaglio_3)
		Me._frmGasPlasma_3.Controls.Add(_labPlasmaProtezione_3)
		Me._frmGasPlasma_3.Controls.Add(_labGasSchermo_3)
		Me._frmGasPlasma_3.Font = New Font("Verdana", 9!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._frmGasPlasma_3.ForeColor = Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmGasPlasma.SetIndex(Me._frmGasPlasma_3, CType(3, Short))
		Me._frmGasPlasma_3.Location = New Point(6, 215)
		Me._frmGasPlasma_3.Name = "_frmGasPlasma_3"
		Me._frmGasPlasma_3.Padding = New Padding(0)
		Me._frmGasPlasma_3.RightToLeft = RightToLeft.No
		Me._frmGasPlasma_3.Size = New Size(386, 155)
		Me._frmGasPlasma_3.TabIndex = 172
		Me._frmGasPlasma_3.TabStop = False
		Me._frmGasPlasma_3.Text = "Pressione GAS Impostata"
		Me._txtPressionePreflusso_3.AcceptsReturn = True
		Me._txtPressionePreflusso_3.BackColor = SystemColors.Window
		Me._txtPressionePreflusso_3.Cursor = Cursors.IBeam
		Me._txtPressionePreflusso_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressionePreflusso_3.ForeColor = SystemColors.WindowText
		Me.txtPressionePreflusso.SetIndex(Me._txtPressionePreflusso_3, CType(3, Short))
		Me._txtPressionePreflusso_3.Location = New Point(231, 19)
		Me._txtPressionePreflusso_3.MaxLength = 0
		Me._txtPressionePreflusso_3.Name = "_txtPressionePreflusso_3"
		Me._txtPressionePreflusso_3.RightToLeft = RightToLeft.No
		Me._txtPressionePreflusso_3.Size = New Size(89, 27)
		Me._txtPressionePreflusso_3.TabIndex = 56
		Me._txtPressionePreflusso_3.Text = "24"
		Me._txtPressionePreflusso_3.TextAlign = HorizontalAlignment.Right
		Me._txtPressioneTaglio_3.AcceptsReturn = True
		Me._txtPressioneTaglio_3.BackColor = SystemColors.Window
		Me._txtPressioneTaglio_3.Cursor = Cursors.IBeam
		Me._txtPressioneTaglio_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressioneTaglio_3.ForeColor = SystemColors.WindowText
		Me.txtPressioneTaglio.SetIndex(Me._txtPressioneTaglio_3, CType(3, Short))
		Me._txtPressioneTaglio_3.Location = New Point(231, 62)
		Me._txtPressioneTaglio_3.MaxLength = 0
		Me._txtPressioneTaglio_3.Name = "_txtPressioneTaglio_3"
		Me._txtPressioneTaglio_3.RightToLeft = RightToLeft.No
		Me._txtPressioneTaglio_3.Size = New Size(89, 27)
		Me._txtPressioneTaglio_3.TabIndex = 55
		Me._txtPressioneTaglio_3.Text = "12"
		Me._txtPressioneTaglio_3.TextAlign = HorizontalAlignment.Right
		Me._txtPressioneProtezione_3.AcceptsReturn = True
		Me._txtPressioneProtezione_3.BackColor = SystemColors.Window
		Me._txtPressioneProtezione_3.Cursor = Cursors.IBeam
		Me._txtPressioneProtezione_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressioneProtezione_3.ForeColor = SystemColors.WindowText
		Me.txtPressioneProtezione.SetIndex(Me._txtPressioneProtezione_3, CType(3, Short))
		Me._txtPressioneProtezione_3.Location = New Point(231, 105)
		Me._txtPressioneProtezione_3.MaxLength = 0
		Me._txtPressioneProtezione_3.Name = "_txtPressioneProtezione_3"
		Me._txtPressioneProtezione_3.RightToLeft = RightToLeft.No
		Me._txtPressioneProtezione_3.Size = New Size(89, 27)
		Me._txtPressioneProtezione_3.TabIndex = 57
		Me._txtPressioneProtezione_3.Text = "27"
		Me._txtPressioneProtezione_3.TextAlign = HorizontalAlignment.Right
		Me._txtGasPreflusso_3.AcceptsReturn = True
		Me._txtGasPreflusso_3.BackColor = SystemColors.Window
		Me._txtGasPreflusso_3.Cursor = Cursors.IBeam
		Me._txtGasPreflusso_3.Enabled = False
		Me._txtGasPreflusso_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasPreflusso_3.ForeColor = SystemColors.WindowText
		Me.txtGasPreflusso.SetIndex(Me._txtGasPreflusso_3, CType(3, Short))
		Me._txtGasPreflusso_3.Location = New Point(139, 19)
		Me._txtGasPreflusso_3.MaxLength = 0
		Me._txtGasPreflusso_3.Name = "_txtGasPreflusso_3"
		Me._txtGasPreflusso_3.ReadOnly = True
		Me._txtGasPreflusso_3.RightToLeft = RightToLeft.No
		Me._txtGasPreflusso_3.Size = New Size(89, 27)
		Me._txtGasPreflusso_3.TabIndex = 175
		Me._txtGasPreflusso_3.TabStop = False
		Me._txtGasPreflusso_3.Text = "N2"
		Me._txtGasPreflusso_3.TextAlign = HorizontalAlignment.Right
		Me._txtGasSchermo_3.AcceptsReturn = True
		Me._txtGasSchermo_3.BackColor = SystemColors.Window
		Me._txtGasSchermo_3.Cursor = Cursors.IBeam
		Me._txtGasSchermo_3.Enabled = False
		Me._txtGasSchermo_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasSchermo_3.ForeColor = SystemColors.WindowText
		Me.txtGasSchermo.SetIndex(Me._txtGasSchermo_3, CType(3, Short))
		Me._txtGasSchermo_3.Location = New Point(139, 105)
		Me._txtGasSchermo_3.MaxLength = 0
		Me._txtGasSchermo_3.Name = "_txtGasSchermo_3"
		Me._txtGasSchermo_3.ReadOnly = True
		Me._txtGasSchermo_3.RightToLeft = RightToLeft.No
		Me._txtGasSchermo_3.Size = New Size(89, 27)
		Me._txtGasSchermo_3.TabIndex = 174
		Me._txtGasSchermo_3.TabStop = False
		Me._txtGasSchermo_3.Text = "H2O"
		Me._txtGasSchermo_3.TextAlign = HorizontalAlignment.Right
		Me._txtGasTaglio_3.AcceptsReturn = True
		Me._txtGasTaglio_3.BackColor = SystemColors.Window
		Me._txtGasTaglio_3.Cursor = Cursors.IBeam
		Me._txtGasTaglio_3.Enabled = False
		Me._txtGasTaglio_3.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasTaglio_3.ForeColor = SystemColors.WindowText
		Me.txtGasTaglio.SetIndex(Me._txtGasTaglio_3, CType(3, Short))
		Me._txtGasTaglio_3.Location = New Point(139, 62)
		Me._txtGasTaglio_3.MaxLength = 0
		Me._txtGasTaglio_3.Name = "_txtGasTaglio_3"
		Me._txtGasTaglio_3.ReadOnly = True
		Me._txtGasTaglio_3.RightToLeft = RightToLeft.No
		Me._txtGasTaglio_3.Size = New Size(89, 27)
		Me._txtGasTaglio_3.TabIndex = 173
		Me._txtGasTaglio_3.TabStop = False
		Me._txtGasTaglio_3.Text = "N2"
		Me._txtGasTaglio_3.TextAlign = HorizontalAlignment.Right
		Me._labPlasmaPreflusso_3.BackColor = SystemColors.Control
		Me._labPlasmaPreflusso_3.Cursor = Cursors.Default
		Me._labPlasmaPreflusso_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaPreflusso_3.ForeColor = SystemColors.ControlText
		Me.labPlasmaPreflusso.SetIndex(Me._labPlasmaPreflusso_3, CType(3, Short))
		Me._labPlasmaPreflusso_3.Location = New Point(7, 20)
		Me._labPlasmaPreflusso_3.Name = "_labPlasmaPreflusso_3"
		Me._labPlasmaPreflusso_3.RightToLeft = RightToLeft.No
		Me._labPlasmaPreflusso_3.Size = New Size(121, 21)
		Me._labPlasmaPreflusso_3.TabIndex = 181
		Me._labPlasmaPreflusso_3.Text = "Preflusso"
		Me._labPlasmaPreflusso_3.TextAlign = ContentAlignment.MiddleRight
		Me._labGasPreflusso_3.BackColor = SystemColors.Control
		Me._labGasPreflusso_3.Cursor = Cursors.Default
		Me._labGasPreflusso_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._labGasPreflusso_3.ForeColor = SystemColors.ControlText
		Me.labGasPreflusso.SetIndex(Me._labGasPreflusso_3, CType(3, Short))
		Me._labGasPreflusso_3.Location = New Point(331, 20)
		Me._labGasPreflusso_3.Name = "_labGasPreflusso_3"
		Me._labGasPreflusso_3.RightToLeft = RightToLeft.No
		Me._labGasPreflusso_3.Size = New Size(52, 21)
		Me._labGasPreflusso_3.TabIndex = 180
		Me._labGasPreflusso_3.Text = "psi"
		Me._labGasPreflusso_3.TextAlign = ContentAlignment.MiddleLeft
		Me._labPlasmaTaglio_3.BackColor = SystemColors.Control
		Me._labPlasmaTaglio_3.Cursor = Cursors.Default
		Me._labPlasmaTaglio_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaTaglio_3.ForeColor = SystemColors.ControlText
		Me.labPlasmaTaglio.SetIndex(Me._labPlasmaTaglio_3, CType(3, Short))
		Me._labPlasmaTaglio_3.Location = New Point(7, 63)
		Me._labPlasmaTaglio_3.Name = "_labPlasmaTaglio_3"
		Me._labPlasmaTaglio_3.RightToLeft = RightToLeft.No
		Me._labPlasmaTaglio_3.Size = New Size(121, 21)
		Me._labPlasmaTaglio_3.TabIndex = 179
		Me._labPlasmaTaglio_3.Text = "Taglio"
		Me._labPlasmaTaglio_3.TextAlign = ContentAlignment.MiddleRight
		Me._labGasTaglio_3.BackColor = SystemColors.Control
		Me._labGasTaglio_3.Cursor = Cursors.Default
		Me._labGasTaglio_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._labGasTaglio_3.ForeColor = SystemColors.ControlText
		Me.labGasTaglio.SetIndex(Me._labGasTaglio_3, CType(3, Short))
		Me._labGasTaglio_3.Location = New Point(331, 63)
		Me._labGasTaglio_3.Name = "_labGasTaglio_3"
		Me._labGasTaglio_3.RightToLeft = RightToLeft.No
		Me._labGasTaglio_3.Size = New Size(52, 21)
		Me._labGasTaglio_3.TabIndex = 178
		Me._labGasTaglio_3.Text = "psi"
		Me._labGasTaglio_3.TextAlign = ContentAlignment.MiddleLeft
		Me._labPlasmaProtezione_3.BackColor = SystemColors.Control
		Me._labPlasmaProtezione_3.Cursor = Cursors.Default
		Me._labPlasmaProtezione_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaProtezione_3.ForeColor = SystemColors.ControlText
		Me.labPlasmaProtezione.SetIndex(Me._labPlasmaProtezione_3, CType(3, Short))
		Me._labPlasmaProtezione_3.Location = New Point(7, 106)
		Me._labPlasmaProtezione_3.Name = "_labPlasmaProtezione_3"
		Me._labPlasmaProtezione_3.RightToLeft = RightToLeft.No
		Me._labPlasmaProtezione_3.Size = New Size(121, 21)
		Me._labPlasmaProtezione_3.TabIndex = 177
		Me._labPlasmaProtezione_3.Text = "Schermo"
		Me._labPlasmaProtezione_3.TextAlign = ContentAlignment.MiddleRight
		Me._labGasSchermo_3.BackColor = SystemColors.Control
		Me._labGasSchermo_3.Cursor = Cursors.Default
		Me._labGasSchermo_3.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._labGasSchermo_3.ForeColor = SystemColors.ControlText
		Me.labGasSchermo.SetIndex(Me._labGasSchermo_3, CType(3, Short))
		Me._labGasSchermo_3.Location = New Point(331, 106)
		Me._labGasSchermo_3.Name = "_labGasSchermo_3"
		Me._labGasSchermo_3.RightToLeft = RightToLeft.No
		Me._labGasSchermo_3.Size = New Size(52, 21)
		Me._labGasSchermo_3.TabIndex = 176
		Me._labGasSchermo_3.Text = "GPH"
		Me._labGasSchermo_3.TextAlign = ContentAlignment.MiddleLeft
		Me._tabStripThermal_TabPage3.BackColor = SystemColors.Control
		Me._tabStripThermal_TabPage3.Controls.Add(_frmProcesso_4)
		Me._tabStripThermal_TabPage3.Controls.Add(_frmDatiGenerali_4)
		Me._tabStripThermal_TabPage3.Controls.Add(_frmGasPlasma_4)
		Me._tabStripThermal_TabPage3.Location = New Point(4, 34)
		Me._tabStripThermal_TabPage3.Name = "_tabStripThermal_TabPage3"
		Me._tabStripThermal_TabPage3.Size = New Size(772, 370)
		Me._tabStripThermal_TabPage3.TabIndex = 3
		Me._tabStripThermal_TabPage3.Text = "PLASMA 4"
		Me._frmProcesso_4.BackColor = SystemColors.Control
		Me._frmProcesso_4.Controls.Add(_cbTipoTaglio_4)
		Me._frmProcesso_4.Controls.Add(_cbCorrente_4)
		Me._frmProcesso_4.Controls.Add(_cbMateriale_4)
		Me._frmProcesso_4.Controls.Add(_cbGasUsati_4)
		Me._frmProcesso_4.Controls.Add(_cbSpessore_4)
		Me._frmProcesso_4.Controls.Add(_Label2_4)
		Me._frmProcesso_4.Controls.Add(_labInchMm_4)
		Me._frmProcesso_4.Controls.Add(_labTipoTaglio_4)
		Me._frmProcesso_4.Controls.Add(_labCorrenteNominale_4)
		Me._frmProcesso_4.Controls.Add(_labSpessore_4)
		Me._frmProcesso_4.Controls.Add(_labGasUsati_4)
		Me._frmProcesso_4.Controls.Add(_labMateriale_4)
		Me._frmProcesso_4.Font = New Font("Verdana", 9!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._frmProcesso_4.ForeColor = Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmProcesso.SetIndex(Me._frmProcesso_4, CType(4, Short))
		Me._frmProcesso_4.Location = New Point(5, 3)
		Me._frmProcesso_4.Name = "_frmProcesso_4"
		Me._frmProcesso_4.Padding = New Padding(0)
		Me._frmProcesso_4.RightToLeft = RightToLeft.No
		Me._frmProcesso_4.Size = New Size(387, 208)
		Me._frmProcesso_4.TabIndex = 242
		Me._frmProcesso_4.TabStop = False
		Me._frmProcesso_4.Text = "Selezione Processo"
		Me._cbTipoTaglio_4.BackColor = SystemColors.Window
		Me._cbTipoTaglio_4.Cursor = Cursors.Default
		Me._cbTipoTaglio_4.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._cbTipoTaglio_4.ForeColor = SystemColors.WindowText
		Me.cbTipoTaglio.SetIndex(Me._cbTipoTaglio_4, CType(4, Short))
		Me._cbTipoTaglio_4.Items.AddRange(New Object() {"Best", "Edge Start", "Fasted", "Max Pierce", "Robotic/Bevel"})
		Me._cbTipoTaglio_4.Location = New Point(135, 162)
		Me._cbTipoTaglio_4.Name = "_cbTipoTaglio_4"
		Me._cbTipoTaglio_4.RightToLeft = RightToLeft.No
		Me._cbTipoTaglio_4.Size = New Size(188, 26)
		Me._cbTipoTaglio_4.Sorted = True
		Me._cbTipoTaglio_4.TabIndex = 72
		Me._cbTipoTaglio_4.Text = "Fastest"
		Me._cbCorrente_4.BackColor = SystemColors.Window
		Me._cbCorrente_4.Cursor = Cursors.Default
		Me._cbCorrente_4.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._cbCorrente_4.ForeColor = SystemColors.WindowText
		Me.cbCorrente.SetIndex(Me._cbCorrente_4, CType(4, Short))
		Me._cbCorrente_4.Location = New Point(135, 125)
		Me._cbCorrente_4.Name = "_cbCorrente_4"
		Me._cbCorrente_4.RightToLeft = RightToLeft.No
		Me._cbCorrente_4.Size = New Size(188, 26)
		Me._cbCorrente_4.TabIndex = 71
		Me._cbCorrente_4.Text = "70A"
		Me._cbMateriale_4.BackColor = SystemColors.Window
		Me._cbMateriale_4.Cursor = Cursors.Default
		Me._cbMateriale_4.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._cbMateriale_4.ForeColor = SystemColors.WindowText
		Me.cbMateriale.SetIndex(Me._cbMateriale_4, CType(4, Short))
		Me._cbMateriale_4.Location = New Point(135, 14)
		Me._cbMateriale_4.Name = "_cbMateriale_4"
		Me._cbMateriale_4.RightToLeft = RightToLeft.No
		Me._cbMateriale_4.Size = New Size(188, 26)
		Me._cbMateriale_4.TabIndex = 68
		Me._cbMateriale_4.Text = "Stainless Steel"
		Me._cbGasUsati_4.BackColor = SystemColors.Window
		Me._cbGasUsati_4.Cursor = Cursors.Default
		Me._cbGasUsati_4.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._cbGasUsati_4.ForeColor = SystemColors.WindowText
		Me.cbGasUsati.SetIndex(Me._cbGasUsati_4, CType(4, Short))
		Me._cbGasUsati_4.Location = New Point(135, 88)
		Me._cbGasUsati_4.Name = "_cbGasUsati_4"
		Me._cbGasUsati_4.RightToLeft = RightToLeft.No
		Me._cbGasUsati_4.Size = New Size(188, 26)
		Me._cbGasUsati_4.Sorted = True
		Me._cbGasUsati_4.TabIndex = 70
		Me._cbGasUsati_4.Text = "N2/H2O"
		Me._cbSpessore_4.BackColor = SystemColors.Window
		Me._cbSpessore_4.Cursor = Cursors.Default
		Me._cbSpessore_4.Font = New Font("Verdana", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._cbSpessore_4.ForeColor = SystemColors.WindowText
		Me.cbSpessore.SetIndex(Me._cbSpessore_4, CType(4, Short))
		Me._cbSpessore_4.Location = New Point(135, 51)
		Me._cbSpessore_4.Name = "_cbSpessore_4"
		Me._cbSpessore_4.RightToLeft = RightToLeft.No
		Me._cbSpessore_4.Size = New Size(188, 26)
		Me._cbSpessore_4.TabIndex = 69
		Me._cbSpessore_4.Text = "10mm"
		Me._Label2_4.BackColor = SystemColors.Control
		Me._Label2_4.Cursor = Cursors.Default
		Me._Label2_4.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_4.ForeColor = SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_4, CType(4, Short))
		Me._Label2_4.Location = New Point(331, 126)
		Me._Label2_4.Name = "_Label2_4"
		Me._Label2_4.RightToLeft = RightToLeft.No
		Me._Label2_4.Size = New Size(49, 21)
		Me._Label2_4.TabIndex = 249
		Me._Label2_4.Text = "amp"
		Me._Label2_4.TextAlign = ContentAlignment.MiddleLeft
		Me._labInchMm_4.BackColor = SystemColors.Control
		Me._labInchMm_4.Cursor = Cursors.Default
		Me._labInchMm_4.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._labInchMm_4.ForeColor = SystemColors.ControlText
		Me.labInchMm.SetIndex(Me._labInchMm_4, CType(4, Short))
		Me._labInchMm_4.Location = New Point(331, 52)
		Me._labInchMm_4.Name = "_labInchMm_4"
		Me._labInchMm_4.RightToLeft = RightToLeft.No
		Me._labInchMm_4.Size = New Size(49, 21)
		Me._labInchMm_4.TabIndex = 248
		Me._labInchMm_4.Text = "mm"
		Me._labInchMm_4.TextAlign = ContentAlignment.MiddleLeft
		Me._labTipoTaglio_4.BackColor = SystemColors.Control
		Me._labTipoTaglio_4.Cursor = Cursors.Default
		Me._labTipoTaglio_4.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._labTipoTaglio_4.ForeColor = SystemColors.ControlText
		Me.labTipoTaglio.SetIndex(Me._labTipoTaglio_4, CType(4, Short))
		Me._labTipoTaglio_4.Location = New Point(9, 163)
		Me._labTipoTaglio_4.Name = "_labTipoTaglio_4"
		Me._labTipoTaglio_4.RightToLeft = RightToLeft.No
		Me._labTipoTaglio_4.Size = New Size(123, 21)
		Me._labTipoTaglio_4.TabIndex = 247
		Me._labTipoTaglio_4.Text = "Tipo di Taglio"
		Me._labTipoTaglio_4.TextAlign = ContentAlignment.MiddleRight
		Me._labCorrenteNominale_4.BackColor = SystemColors.Control
		Me._labCorrenteNominale_4.Cursor = Cursors.Default
		Me._labCorrenteNominale_4.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteNominale_4.ForeColor = SystemColors.ControlText
		Me.labCorrenteNominale.SetIndex(Me._labCorrenteNominale_4, CType(4, Short))
		Me._labCorrenteNominale_4.Location = New Point(9, 126)
		Me._labCorrenteNominale_4.Name = "_labCorrenteNominale_4"
		Me._labCorrenteNominale_4.RightToLeft = RightToLeft.No
		Me._labCorrenteNominale_4.Size = New Size(123, 21)
		Me._labCorrenteNominale_4.TabIndex = 246
		Me._labCorrenteNominale_4.Text = "Corrente"
		Me._labCorrenteNominale_4.TextAlign = ContentAlignment.MiddleRight
		Me._labSpessore_4.BackColor = SystemColors.Control
		Me._labSpessore_4.Cursor = Cursors.Default
		Me._labSpessore_4.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._labSpessore_4.ForeColor = SystemColors.ControlText
		Me.labSpessore.SetIndex(Me._labSpessore_4, CType(4, Short))
		Me._labSpessore_4.Location = New Point(9, 52)
		Me._labSpessore_4.Name = "_labSpessore_4"
		Me._labSpessore_4.RightToLeft = RightToLeft.No
		Me._labSpessore_4.Size = New Size(123, 21)
		Me._labSpessore_4.TabIndex = 245
		Me._labSpessore_4.Text = "Spessore"
		Me._labSpessore_4.TextAlign = ContentAlignment.MiddleRight
		Me._labGasUsati_4.BackColor = SystemColors.Control
		Me._labGasUsati_4.Cursor = Cursors.Default
		Me._labGasUsati_4.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._labGasUsati_4.ForeColor = SystemColors.ControlText
		Me.labGasUsati.SetIndex(Me._labGasUsati_4, CType(4, Short))
		Me._labGasUsati_4.Location = New Point(9, 89)
		Me._labGasUsati_4.Name = "_labGasUsati_4"
		Me._labGasUsati_4.RightToLeft = RightToLeft.No
		Me._labGasUsati_4.Size = New Size(123, 21)
		Me._labGasUsati_4.TabIndex = 244
		Me._labGasUsati_4.Text = "GAS Utilizzati"
		Me._labGasUsati_4.TextAlign = ContentAlignment.MiddleRight
		Me._labMateriale_4.BackColor = SystemColors.Control
		Me._labMateriale_4.Cursor = Cursors.Default
		Me._labMateriale_4.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		Me._labMateriale_4.ForeColor = SystemColors.ControlText
		Me.labMateriale.SetIndex(Me._labMateriale_4, CType(4, Short))
		Me._labMateriale_4.Location = New Point(9, 15)
		Me._labMateriale_4.Name = "_labMateriale_4"
		Me._labMateriale_4.RightToLeft = RightToLeft.No
	End Sub
#End Region
End Class
