Partial Class frmThermal
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart3()
		Me._labGasSchermo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGasSchermo_2.Size = New System.Drawing.Size(52, 21)
		Me._labGasSchermo_2.TabIndex = 137
		Me._labGasSchermo_2.Text = "GPH"
		Me._labGasSchermo_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._frmDatiGenerali_2.BackColor = System.Drawing.SystemColors.Control
		Me._frmDatiGenerali_2.Controls.Add(Me._txtCorrenteArco_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._txtTensioneArco_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._txtAltezzaSfondamento_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._txtAltezzaTrasferimento_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._txtAltezzaTaglio_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._txtRitardoMovimento_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._txtRitardoInserzione_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._txtTempoSfondamento_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._txtKerf_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._txtVelocita_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._Label1_2)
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
		Me._frmDatiGenerali_2.Controls.Add(Me._labKerf_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._labVelocita_2)
		Me._frmDatiGenerali_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmDatiGenerali_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmDatiGenerali.SetIndex(Me._frmDatiGenerali_2, CType(2, Short))
		Me._frmDatiGenerali_2.Location = New System.Drawing.Point(393, 3)
		Me._frmDatiGenerali_2.Name = "_frmDatiGenerali_2"
		Me._frmDatiGenerali_2.Padding = New System.Windows.Forms.Padding(0)
		Me._frmDatiGenerali_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmDatiGenerali_2.Size = New System.Drawing.Size(385, 368)
		Me._frmDatiGenerali_2.TabIndex = 143
		Me._frmDatiGenerali_2.TabStop = False
		Me._frmDatiGenerali_2.Text = "Dati Generali CNC"
		Me._txtCorrenteArco_2.AcceptsReturn = True
		Me._txtCorrenteArco_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtCorrenteArco_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCorrenteArco_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCorrenteArco_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCorrenteArco.SetIndex(Me._txtCorrenteArco_2, CType(2, Short))
		Me._txtCorrenteArco_2.Location = New System.Drawing.Point(249, 338)
		Me._txtCorrenteArco_2.MaxLength = 0
		Me._txtCorrenteArco_2.Name = "_txtCorrenteArco_2"
		Me._txtCorrenteArco_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCorrenteArco_2.Size = New System.Drawing.Size(90, 27)
		Me._txtCorrenteArco_2.TabIndex = 49
		Me._txtCorrenteArco_2.Text = "000000"
		Me._txtCorrenteArco_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtTensioneArco_2.AcceptsReturn = True
		Me._txtTensioneArco_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtTensioneArco_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTensioneArco_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTensioneArco_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTensioneArco.SetIndex(Me._txtTensioneArco_2, CType(2, Short))
		Me._txtTensioneArco_2.Location = New System.Drawing.Point(249, 302)
		Me._txtTensioneArco_2.MaxLength = 0
		Me._txtTensioneArco_2.Name = "_txtTensioneArco_2"
		Me._txtTensioneArco_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTensioneArco_2.Size = New System.Drawing.Size(90, 27)
		Me._txtTensioneArco_2.TabIndex = 48
		Me._txtTensioneArco_2.Text = "000000"
		Me._txtTensioneArco_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtAltezzaSfondamento_2.AcceptsReturn = True
		Me._txtAltezzaSfondamento_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaSfondamento_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaSfondamento_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaSfondamento_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaSfondamento.SetIndex(Me._txtAltezzaSfondamento_2, CType(2, Short))
		Me._txtAltezzaSfondamento_2.Location = New System.Drawing.Point(249, 266)
		Me._txtAltezzaSfondamento_2.MaxLength = 0
		Me._txtAltezzaSfondamento_2.Name = "_txtAltezzaSfondamento_2"
		Me._txtAltezzaSfondamento_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaSfondamento_2.Size = New System.Drawing.Size(90, 27)
		Me._txtAltezzaSfondamento_2.TabIndex = 47
		Me._txtAltezzaSfondamento_2.Text = "000000"
		Me._txtAltezzaSfondamento_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtAltezzaTrasferimento_2.AcceptsReturn = True
		Me._txtAltezzaTrasferimento_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaTrasferimento_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaTrasferimento_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTrasferimento_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaTrasferimento.SetIndex(Me._txtAltezzaTrasferimento_2, CType(2, Short))
		Me._txtAltezzaTrasferimento_2.Location = New System.Drawing.Point(249, 230)
		Me._txtAltezzaTrasferimento_2.MaxLength = 0
		Me._txtAltezzaTrasferimento_2.Name = "_txtAltezzaTrasferimento_2"
		Me._txtAltezzaTrasferimento_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaTrasferimento_2.Size = New System.Drawing.Size(90, 27)
		Me._txtAltezzaTrasferimento_2.TabIndex = 46
		Me._txtAltezzaTrasferimento_2.Text = "000000"
		Me._txtAltezzaTrasferimento_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtAltezzaTaglio_2.AcceptsReturn = True
		Me._txtAltezzaTaglio_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaTaglio_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaTaglio_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTaglio_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaTaglio.SetIndex(Me._txtAltezzaTaglio_2, CType(2, Short))
		Me._txtAltezzaTaglio_2.Location = New System.Drawing.Point(249, 194)
		Me._txtAltezzaTaglio_2.MaxLength = 0
		Me._txtAltezzaTaglio_2.Name = "_txtAltezzaTaglio_2"
		Me._txtAltezzaTaglio_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaTaglio_2.Size = New System.Drawing.Size(90, 27)
		Me._txtAltezzaTaglio_2.TabIndex = 45
		Me._txtAltezzaTaglio_2.Text = "000000"
		Me._txtAltezzaTaglio_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtRitardoMovimento_2.AcceptsReturn = True
		Me._txtRitardoMovimento_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtRitardoMovimento_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtRitardoMovimento_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoMovimento_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoMovimento.SetIndex(Me._txtRitardoMovimento_2, CType(2, Short))
		Me._txtRitardoMovimento_2.Location = New System.Drawing.Point(249, 158)
		Me._txtRitardoMovimento_2.MaxLength = 0
		Me._txtRitardoMovimento_2.Name = "_txtRitardoMovimento_2"
		Me._txtRitardoMovimento_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtRitardoMovimento_2.Size = New System.Drawing.Size(90, 27)
		Me._txtRitardoMovimento_2.TabIndex = 44
		Me._txtRitardoMovimento_2.Text = "000000"
		Me._txtRitardoMovimento_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtRitardoInserzione_2.AcceptsReturn = True
		Me._txtRitardoInserzione_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtRitardoInserzione_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtRitardoInserzione_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoInserzione_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoInserzione.SetIndex(Me._txtRitardoInserzione_2, CType(2, Short))
		Me._txtRitardoInserzione_2.Location = New System.Drawing.Point(249, 122)
		Me._txtRitardoInserzione_2.MaxLength = 0
		Me._txtRitardoInserzione_2.Name = "_txtRitardoInserzione_2"
		Me._txtRitardoInserzione_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtRitardoInserzione_2.Size = New System.Drawing.Size(90, 27)
		Me._txtRitardoInserzione_2.TabIndex = 43
		Me._txtRitardoInserzione_2.Text = "000000"
		Me._txtRitardoInserzione_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtTempoSfondamento_2.AcceptsReturn = True
		Me._txtTempoSfondamento_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtTempoSfondamento_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTempoSfondamento_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTempoSfondamento_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTempoSfondamento.SetIndex(Me._txtTempoSfondamento_2, CType(2, Short))
		Me._txtTempoSfondamento_2.Location = New System.Drawing.Point(249, 86)
		Me._txtTempoSfondamento_2.MaxLength = 0
		Me._txtTempoSfondamento_2.Name = "_txtTempoSfondamento_2"
		Me._txtTempoSfondamento_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTempoSfondamento_2.Size = New System.Drawing.Size(90, 27)
		Me._txtTempoSfondamento_2.TabIndex = 42
		Me._txtTempoSfondamento_2.Text = "000000"
		Me._txtTempoSfondamento_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtKerf_2.AcceptsReturn = True
		Me._txtKerf_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtKerf_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtKerf_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtKerf_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtKerf.SetIndex(Me._txtKerf_2, CType(2, Short))
		Me._txtKerf_2.Location = New System.Drawing.Point(249, 50)
		Me._txtKerf_2.MaxLength = 0
		Me._txtKerf_2.Name = "_txtKerf_2"
		Me._txtKerf_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtKerf_2.Size = New System.Drawing.Size(90, 27)
		Me._txtKerf_2.TabIndex = 41
		Me._txtKerf_2.Text = "000000"
		Me._txtKerf_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtVelocita_2.AcceptsReturn = True
		Me._txtVelocita_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtVelocita_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtVelocita_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtVelocita_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVelocita.SetIndex(Me._txtVelocita_2, CType(2, Short))
		Me._txtVelocita_2.Location = New System.Drawing.Point(249, 14)
		Me._txtVelocita_2.MaxLength = 0
		Me._txtVelocita_2.Name = "_txtVelocita_2"
		Me._txtVelocita_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtVelocita_2.Size = New System.Drawing.Size(90, 27)
		Me._txtVelocita_2.TabIndex = 40
		Me._txtVelocita_2.Text = "000000"
		Me._txtVelocita_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._Label1_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
		Me._Label1_2.Location = New System.Drawing.Point(336, 15)
		Me._Label1_2.Name = "_Label1_2"
		Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_2.Size = New System.Drawing.Size(46, 21)
		Me._Label1_2.TabIndex = 163
		Me._Label1_2.Text = "mm/'"
		Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Label3_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_2, CType(2, Short))
		Me._Label3_2.Location = New System.Drawing.Point(336, 51)
		Me._Label3_2.Name = "_Label3_2"
		Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_2.Size = New System.Drawing.Size(46, 21)
		Me._Label3_2.TabIndex = 162
		Me._Label3_2.Text = "mm"
		Me._Label3_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labTempoSfondamento_2.BackColor = System.Drawing.SystemColors.Control
		Me._labTempoSfondamento_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTempoSfondamento_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTempoSfondamento_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTempoSfondamento.SetIndex(Me._labTempoSfondamento_2, CType(2, Short))
		Me._labTempoSfondamento_2.Location = New System.Drawing.Point(4, 87)
		Me._labTempoSfondamento_2.Name = "_labTempoSfondamento_2"
		Me._labTempoSfondamento_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTempoSfondamento_2.Size = New System.Drawing.Size(242, 21)
		Me._labTempoSfondamento_2.TabIndex = 161
		Me._labTempoSfondamento_2.Text = "Tempo di Sfondamento"
		Me._labTempoSfondamento_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label5_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label5_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label5_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(Me._Label5_2, CType(2, Short))
		Me._Label5_2.Location = New System.Drawing.Point(336, 87)
		Me._Label5_2.Name = "_Label5_2"
		Me._Label5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_2.Size = New System.Drawing.Size(46, 21)
		Me._Label5_2.TabIndex = 160
		Me._Label5_2.Text = "sec"
		Me._Label5_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labRitardoInserzione_2.BackColor = System.Drawing.SystemColors.Control
		Me._labRitardoInserzione_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labRitardoInserzione_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labRitardoInserzione_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labRitardoInserzione.SetIndex(Me._labRitardoInserzione_2, CType(2, Short))
		Me._labRitardoInserzione_2.Location = New System.Drawing.Point(4, 123)
		Me._labRitardoInserzione_2.Name = "_labRitardoInserzione_2"
		Me._labRitardoInserzione_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labRitardoInserzione_2.Size = New System.Drawing.Size(242, 21)
		Me._labRitardoInserzione_2.TabIndex = 159
		Me._labRitardoInserzione_2.Text = "Ritardo Inserzione HCS"
		Me._labRitardoInserzione_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label7_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label7_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label7_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_2, CType(2, Short))
		Me._Label7_2.Location = New System.Drawing.Point(336, 123)
		Me._Label7_2.Name = "_Label7_2"
		Me._Label7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_2.Size = New System.Drawing.Size(46, 21)
		Me._Label7_2.TabIndex = 158
		Me._Label7_2.Text = "sec"
		Me._Label7_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labRitardoMovimento_2.BackColor = System.Drawing.SystemColors.Control
		Me._labRitardoMovimento_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labRitardoMovimento_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labRitardoMovimento_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labRitardoMovimento.SetIndex(Me._labRitardoMovimento_2, CType(2, Short))
		Me._labRitardoMovimento_2.Location = New System.Drawing.Point(4, 159)
		Me._labRitardoMovimento_2.Name = "_labRitardoMovimento_2"
		Me._labRitardoMovimento_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labRitardoMovimento_2.Size = New System.Drawing.Size(242, 21)
		Me._labRitardoMovimento_2.TabIndex = 157
		Me._labRitardoMovimento_2.Text = "Ritardo Movimento dopo HCS"
		Me._labRitardoMovimento_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label9_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_2, CType(2, Short))
		Me._Label9_2.Location = New System.Drawing.Point(336, 159)
		Me._Label9_2.Name = "_Label9_2"
		Me._Label9_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_2.Size = New System.Drawing.Size(46, 21)
		Me._Label9_2.TabIndex = 156
		Me._Label9_2.Text = "sec"
		Me._Label9_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labAltezzaTaglio_2.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaTaglio_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaTaglio_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaTaglio_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaTaglio.SetIndex(Me._labAltezzaTaglio_2, CType(2, Short))
		Me._labAltezzaTaglio_2.Location = New System.Drawing.Point(4, 195)
		Me._labAltezzaTaglio_2.Name = "_labAltezzaTaglio_2"
		Me._labAltezzaTaglio_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaTaglio_2.Size = New System.Drawing.Size(242, 21)
		Me._labAltezzaTaglio_2.TabIndex = 155
		Me._labAltezzaTaglio_2.Text = "AltezzaTaglio"
		Me._labAltezzaTaglio_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label11_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label11_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_2, CType(2, Short))
		Me._Label11_2.Location = New System.Drawing.Point(336, 195)
		Me._Label11_2.Name = "_Label11_2"
		Me._Label11_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_2.Size = New System.Drawing.Size(46, 21)
		Me._Label11_2.TabIndex = 154
		Me._Label11_2.Text = "mm"
		Me._Label11_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labAltezzaTrasferimento_2.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaTrasferimento_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaTrasferimento_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaTrasferimento_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaTrasferimento.SetIndex(Me._labAltezzaTrasferimento_2, CType(2, Short))
		Me._labAltezzaTrasferimento_2.Location = New System.Drawing.Point(4, 231)
		Me._labAltezzaTrasferimento_2.Name = "_labAltezzaTrasferimento_2"
		Me._labAltezzaTrasferimento_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaTrasferimento_2.Size = New System.Drawing.Size(242, 21)
		Me._labAltezzaTrasferimento_2.TabIndex = 153
		Me._labAltezzaTrasferimento_2.Text = "Altezza Trasferimento Arco"
		Me._labAltezzaTrasferimento_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label13_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label13_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label13_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label13_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.SetIndex(Me._Label13_2, CType(2, Short))
		Me._Label13_2.Location = New System.Drawing.Point(336, 231)
		Me._Label13_2.Name = "_Label13_2"
		Me._Label13_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label13_2.Size = New System.Drawing.Size(46, 21)
		Me._Label13_2.TabIndex = 152
		Me._Label13_2.Text = "mm"
		Me._Label13_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labAltezzaSfondamento_2.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaSfondamento_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaSfondamento_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaSfondamento_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaSfondamento.SetIndex(Me._labAltezzaSfondamento_2, CType(2, Short))
		Me._labAltezzaSfondamento_2.Location = New System.Drawing.Point(4, 267)
		Me._labAltezzaSfondamento_2.Name = "_labAltezzaSfondamento_2"
		Me._labAltezzaSfondamento_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaSfondamento_2.Size = New System.Drawing.Size(242, 21)
		Me._labAltezzaSfondamento_2.TabIndex = 151
		Me._labAltezzaSfondamento_2.Text = "Altezza per Sfondamento"
		Me._labAltezzaSfondamento_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label15_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label15_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label15_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label15_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.SetIndex(Me._Label15_2, CType(2, Short))
		Me._Label15_2.Location = New System.Drawing.Point(336, 267)
		Me._Label15_2.Name = "_Label15_2"
		Me._Label15_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label15_2.Size = New System.Drawing.Size(46, 21)
		Me._Label15_2.TabIndex = 150
		Me._Label15_2.Text = "mm"
		Me._Label15_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labTensioneArco_2.BackColor = System.Drawing.SystemColors.Control
		Me._labTensioneArco_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTensioneArco_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTensioneArco_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTensioneArco.SetIndex(Me._labTensioneArco_2, CType(2, Short))
		Me._labTensioneArco_2.Location = New System.Drawing.Point(4, 303)
		Me._labTensioneArco_2.Name = "_labTensioneArco_2"
		Me._labTensioneArco_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTensioneArco_2.Size = New System.Drawing.Size(242, 21)
		Me._labTensioneArco_2.TabIndex = 149
		Me._labTensioneArco_2.Text = "Tensione Arco"
		Me._labTensioneArco_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label17_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label17_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label17_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label17_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.SetIndex(Me._Label17_2, CType(2, Short))
		Me._Label17_2.Location = New System.Drawing.Point(336, 303)
		Me._Label17_2.Name = "_Label17_2"
		Me._Label17_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label17_2.Size = New System.Drawing.Size(46, 21)
		Me._Label17_2.TabIndex = 148
		Me._Label17_2.Text = "volt"
		Me._Label17_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labCorrenteArco_2.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteArco_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteArco_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteArco_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteArco.SetIndex(Me._labCorrenteArco_2, CType(2, Short))
		Me._labCorrenteArco_2.Location = New System.Drawing.Point(4, 339)
		Me._labCorrenteArco_2.Name = "_labCorrenteArco_2"
		Me._labCorrenteArco_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteArco_2.Size = New System.Drawing.Size(242, 21)
		Me._labCorrenteArco_2.TabIndex = 147
		Me._labCorrenteArco_2.Text = "Corrente Arco"
		Me._labCorrenteArco_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label19_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label19_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label19_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label19_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.SetIndex(Me._Label19_2, CType(2, Short))
		Me._Label19_2.Location = New System.Drawing.Point(336, 339)
		Me._Label19_2.Name = "_Label19_2"
		Me._Label19_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label19_2.Size = New System.Drawing.Size(46, 21)
		Me._Label19_2.TabIndex = 146
		Me._Label19_2.Text = "amp"
		Me._Label19_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labKerf_2.BackColor = System.Drawing.SystemColors.Control
		Me._labKerf_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labKerf_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labKerf_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labKerf.SetIndex(Me._labKerf_2, CType(2, Short))
		Me._labKerf_2.Location = New System.Drawing.Point(4, 52)
		Me._labKerf_2.Name = "_labKerf_2"
		Me._labKerf_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labKerf_2.Size = New System.Drawing.Size(242, 20)
		Me._labKerf_2.TabIndex = 145
		Me._labKerf_2.Text = "Kerf"
		Me._labKerf_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labVelocita_2.BackColor = System.Drawing.SystemColors.Control
		Me._labVelocita_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labVelocita_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labVelocita_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labVelocita.SetIndex(Me._labVelocita_2, CType(2, Short))
		Me._labVelocita_2.Location = New System.Drawing.Point(4, 16)
		Me._labVelocita_2.Name = "_labVelocita_2"
		Me._labVelocita_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labVelocita_2.Size = New System.Drawing.Size(242, 20)
		Me._labVelocita_2.TabIndex = 144
		Me._labVelocita_2.Text = "Velocità di Taglio"
		Me._labVelocita_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._frmProcesso_2.BackColor = System.Drawing.SystemColors.Control
		Me._frmProcesso_2.Controls.Add(Me._cbTipoTaglio_2)
		Me._frmProcesso_2.Controls.Add(Me._cbCorrente_2)
		Me._frmProcesso_2.Controls.Add(Me._cbMateriale_2)
		Me._frmProcesso_2.Controls.Add(Me._cbGasUsati_2)
		Me._frmProcesso_2.Controls.Add(Me._cbSpessore_2)
		Me._frmProcesso_2.Controls.Add(Me._Label2_2)
		Me._frmProcesso_2.Controls.Add(Me._labInchMm_2)
		Me._frmProcesso_2.Controls.Add(Me._labTipoTaglio_2)
		Me._frmProcesso_2.Controls.Add(Me._labCorrenteNominale_2)
		Me._frmProcesso_2.Controls.Add(Me._labSpessore_2)
		Me._frmProcesso_2.Controls.Add(Me._labGasUsati_2)
		Me._frmProcesso_2.Controls.Add(Me._labMateriale_2)
		Me._frmProcesso_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmProcesso_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmProcesso.SetIndex(Me._frmProcesso_2, CType(2, Short))
		Me._frmProcesso_2.Location = New System.Drawing.Point(5, 3)
		Me._frmProcesso_2.Name = "_frmProcesso_2"
		Me._frmProcesso_2.Padding = New System.Windows.Forms.Padding(0)
		Me._frmProcesso_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmProcesso_2.Size = New System.Drawing.Size(387, 208)
		Me._frmProcesso_2.TabIndex = 164
		Me._frmProcesso_2.TabStop = False
		Me._frmProcesso_2.Text = "Selezione Processo"
		Me._cbTipoTaglio_2.BackColor = System.Drawing.SystemColors.Window
		Me._cbTipoTaglio_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbTipoTaglio_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbTipoTaglio_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbTipoTaglio.SetIndex(Me._cbTipoTaglio_2, CType(2, Short))
		Me._cbTipoTaglio_2.Items.AddRange(New Object(){"Best", "Edge Start", "Fasted", "Max Pierce", "Robotic/Bevel"})
		Me._cbTipoTaglio_2.Location = New System.Drawing.Point(135, 162)
		Me._cbTipoTaglio_2.Name = "_cbTipoTaglio_2"
		Me._cbTipoTaglio_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbTipoTaglio_2.Size = New System.Drawing.Size(188, 26)
		Me._cbTipoTaglio_2.Sorted = True
		Me._cbTipoTaglio_2.TabIndex = 36
		Me._cbTipoTaglio_2.Text = "Fastest"
		Me._cbCorrente_2.BackColor = System.Drawing.SystemColors.Window
		Me._cbCorrente_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbCorrente_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbCorrente_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbCorrente.SetIndex(Me._cbCorrente_2, CType(2, Short))
		Me._cbCorrente_2.Location = New System.Drawing.Point(135, 125)
		Me._cbCorrente_2.Name = "_cbCorrente_2"
		Me._cbCorrente_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbCorrente_2.Size = New System.Drawing.Size(188, 26)
		Me._cbCorrente_2.TabIndex = 35
		Me._cbCorrente_2.Text = "70A"
		Me._cbMateriale_2.BackColor = System.Drawing.SystemColors.Window
		Me._cbMateriale_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbMateriale_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbMateriale_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbMateriale.SetIndex(Me._cbMateriale_2, CType(2, Short))
		Me._cbMateriale_2.Location = New System.Drawing.Point(135, 14)
		Me._cbMateriale_2.Name = "_cbMateriale_2"
		Me._cbMateriale_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbMateriale_2.Size = New System.Drawing.Size(188, 26)
		Me._cbMateriale_2.TabIndex = 32
		Me._cbMateriale_2.Text = "Stainless Steel"
		Me._cbGasUsati_2.BackColor = System.Drawing.SystemColors.Window
		Me._cbGasUsati_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbGasUsati_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbGasUsati_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbGasUsati.SetIndex(Me._cbGasUsati_2, CType(2, Short))
		Me._cbGasUsati_2.Location = New System.Drawing.Point(135, 88)
		Me._cbGasUsati_2.Name = "_cbGasUsati_2"
		Me._cbGasUsati_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbGasUsati_2.Size = New System.Drawing.Size(188, 26)
		Me._cbGasUsati_2.Sorted = True
		Me._cbGasUsati_2.TabIndex = 34
		Me._cbGasUsati_2.Text = "N2/H2O"
		Me._cbSpessore_2.BackColor = System.Drawing.SystemColors.Window
		Me._cbSpessore_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbSpessore_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbSpessore_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbSpessore.SetIndex(Me._cbSpessore_2, CType(2, Short))
		Me._cbSpessore_2.Location = New System.Drawing.Point(135, 51)
		Me._cbSpessore_2.Name = "_cbSpessore_2"
		Me._cbSpessore_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbSpessore_2.Size = New System.Drawing.Size(188, 26)
		Me._cbSpessore_2.TabIndex = 33
		Me._cbSpessore_2.Text = "10mm"
		Me._Label2_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_2, CType(2, Short))
		Me._Label2_2.Location = New System.Drawing.Point(331, 126)
		Me._Label2_2.Name = "_Label2_2"
		Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_2.Size = New System.Drawing.Size(49, 21)
		Me._Label2_2.TabIndex = 171
		Me._Label2_2.Text = "amp"
		Me._Label2_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labInchMm_2.BackColor = System.Drawing.SystemColors.Control
		Me._labInchMm_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labInchMm_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labInchMm_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labInchMm.SetIndex(Me._labInchMm_2, CType(2, Short))
		Me._labInchMm_2.Location = New System.Drawing.Point(331, 52)
		Me._labInchMm_2.Name = "_labInchMm_2"
		Me._labInchMm_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labInchMm_2.Size = New System.Drawing.Size(49, 21)
		Me._labInchMm_2.TabIndex = 170
		Me._labInchMm_2.Text = "mm"
		Me._labInchMm_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labTipoTaglio_2.BackColor = System.Drawing.SystemColors.Control
		Me._labTipoTaglio_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTipoTaglio_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTipoTaglio_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTipoTaglio.SetIndex(Me._labTipoTaglio_2, CType(2, Short))
		Me._labTipoTaglio_2.Location = New System.Drawing.Point(9, 163)
		Me._labTipoTaglio_2.Name = "_labTipoTaglio_2"
		Me._labTipoTaglio_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTipoTaglio_2.Size = New System.Drawing.Size(123, 21)
		Me._labTipoTaglio_2.TabIndex = 169
		Me._labTipoTaglio_2.Text = "Tipo di Taglio"
		Me._labTipoTaglio_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labCorrenteNominale_2.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteNominale_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteNominale_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteNominale_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteNominale.SetIndex(Me._labCorrenteNominale_2, CType(2, Short))
		Me._labCorrenteNominale_2.Location = New System.Drawing.Point(9, 126)
		Me._labCorrenteNominale_2.Name = "_labCorrenteNominale_2"
		Me._labCorrenteNominale_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteNominale_2.Size = New System.Drawing.Size(123, 21)
		Me._labCorrenteNominale_2.TabIndex = 168
		Me._labCorrenteNominale_2.Text = "Corrente"
		Me._labCorrenteNominale_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labSpessore_2.BackColor = System.Drawing.SystemColors.Control
		Me._labSpessore_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labSpessore_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labSpessore_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSpessore.SetIndex(Me._labSpessore_2, CType(2, Short))
		Me._labSpessore_2.Location = New System.Drawing.Point(9, 52)
		Me._labSpessore_2.Name = "_labSpessore_2"
		Me._labSpessore_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labSpessore_2.Size = New System.Drawing.Size(123, 21)
		Me._labSpessore_2.TabIndex = 167
		Me._labSpessore_2.Text = "Spessore"
		Me._labSpessore_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labGasUsati_2.BackColor = System.Drawing.SystemColors.Control
		Me._labGasUsati_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGasUsati_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGasUsati_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasUsati.SetIndex(Me._labGasUsati_2, CType(2, Short))
		Me._labGasUsati_2.Location = New System.Drawing.Point(9, 89)
		Me._labGasUsati_2.Name = "_labGasUsati_2"
		Me._labGasUsati_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGasUsati_2.Size = New System.Drawing.Size(123, 21)
		Me._labGasUsati_2.TabIndex = 166
		Me._labGasUsati_2.Text = "GAS Utilizzati"
		Me._labGasUsati_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labMateriale_2.BackColor = System.Drawing.SystemColors.Control
		Me._labMateriale_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labMateriale_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labMateriale_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labMateriale.SetIndex(Me._labMateriale_2, CType(2, Short))
		Me._labMateriale_2.Location = New System.Drawing.Point(9, 15)
		Me._labMateriale_2.Name = "_labMateriale_2"
		Me._labMateriale_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labMateriale_2.Size = New System.Drawing.Size(123, 21)
		Me._labMateriale_2.TabIndex = 165
		Me._labMateriale_2.Text = "Materiale"
		Me._labMateriale_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._tabStripThermal_TabPage2.BackColor = System.Drawing.SystemColors.Control
		Me._tabStripThermal_TabPage2.Controls.Add(Me._frmProcesso_3)
		Me._tabStripThermal_TabPage2.Controls.Add(Me._frmDatiGenerali_3)
		Me._tabStripThermal_TabPage2.Controls.Add(Me._frmGasPlasma_3)
		Me._tabStripThermal_TabPage2.Location = New System.Drawing.Point(4, 34)
		Me._tabStripThermal_TabPage2.Name = "_tabStripThermal_TabPage2"
		Me._tabStripThermal_TabPage2.Size = New System.Drawing.Size(772, 370)
		Me._tabStripThermal_TabPage2.TabIndex = 2
		Me._tabStripThermal_TabPage2.Text = "PLASMA 3"
		Me._frmProcesso_3.BackColor = System.Drawing.SystemColors.Control
		Me._frmProcesso_3.Controls.Add(Me._cbTipoTaglio_3)
		Me._frmProcesso_3.Controls.Add(Me._cbCorrente_3)
		Me._frmProcesso_3.Controls.Add(Me._cbMateriale_3)
		Me._frmProcesso_3.Controls.Add(Me._cbGasUsati_3)
		Me._frmProcesso_3.Controls.Add(Me._cbSpessore_3)
		Me._frmProcesso_3.Controls.Add(Me._Label2_3)
		Me._frmProcesso_3.Controls.Add(Me._labInchMm_3)
		Me._frmProcesso_3.Controls.Add(Me._labTipoTaglio_3)
		Me._frmProcesso_3.Controls.Add(Me._labCorrenteNominale_3)
		Me._frmProcesso_3.Controls.Add(Me._labSpessore_3)
		Me._frmProcesso_3.Controls.Add(Me._labGasUsati_3)
		Me._frmProcesso_3.Controls.Add(Me._labMateriale_3)
		Me._frmProcesso_3.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmProcesso_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmProcesso.SetIndex(Me._frmProcesso_3, CType(3, Short))
		Me._frmProcesso_3.Location = New System.Drawing.Point(5, 3)
		Me._frmProcesso_3.Name = "_frmProcesso_3"
		Me._frmProcesso_3.Padding = New System.Windows.Forms.Padding(0)
		Me._frmProcesso_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmProcesso_3.Size = New System.Drawing.Size(387, 208)
		Me._frmProcesso_3.TabIndex = 203
		Me._frmProcesso_3.TabStop = False
		Me._frmProcesso_3.Text = "Selezione Processo"
		Me._cbTipoTaglio_3.BackColor = System.Drawing.SystemColors.Window
		Me._cbTipoTaglio_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbTipoTaglio_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbTipoTaglio_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbTipoTaglio.SetIndex(Me._cbTipoTaglio_3, CType(3, Short))
		Me._cbTipoTaglio_3.Items.AddRange(New Object(){"Best", "Edge Start", "Fasted", "Max Pierce", "Robotic/Bevel"})
		Me._cbTipoTaglio_3.Location = New System.Drawing.Point(135, 162)
		Me._cbTipoTaglio_3.Name = "_cbTipoTaglio_3"
		Me._cbTipoTaglio_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbTipoTaglio_3.Size = New System.Drawing.Size(188, 26)
		Me._cbTipoTaglio_3.Sorted = True
		Me._cbTipoTaglio_3.TabIndex = 54
		Me._cbTipoTaglio_3.Text = "Fastest"
		Me._cbCorrente_3.BackColor = System.Drawing.SystemColors.Window
		Me._cbCorrente_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbCorrente_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbCorrente_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbCorrente.SetIndex(Me._cbCorrente_3, CType(3, Short))
		Me._cbCorrente_3.Location = New System.Drawing.Point(135, 125)
		Me._cbCorrente_3.Name = "_cbCorrente_3"
		Me._cbCorrente_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbCorrente_3.Size = New System.Drawing.Size(188, 26)
		Me._cbCorrente_3.TabIndex = 53
		Me._cbCorrente_3.Text = "70A"
		Me._cbMateriale_3.BackColor = System.Drawing.SystemColors.Window
		Me._cbMateriale_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbMateriale_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbMateriale_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbMateriale.SetIndex(Me._cbMateriale_3, CType(3, Short))
		Me._cbMateriale_3.Location = New System.Drawing.Point(135, 14)
		Me._cbMateriale_3.Name = "_cbMateriale_3"
		Me._cbMateriale_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbMateriale_3.Size = New System.Drawing.Size(188, 26)
		Me._cbMateriale_3.TabIndex = 50
		Me._cbMateriale_3.Text = "Stainless Steel"
		Me._cbGasUsati_3.BackColor = System.Drawing.SystemColors.Window
		Me._cbGasUsati_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbGasUsati_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbGasUsati_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbGasUsati.SetIndex(Me._cbGasUsati_3, CType(3, Short))
		Me._cbGasUsati_3.Location = New System.Drawing.Point(135, 88)
		Me._cbGasUsati_3.Name = "_cbGasUsati_3"
		Me._cbGasUsati_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbGasUsati_3.Size = New System.Drawing.Size(188, 26)
		Me._cbGasUsati_3.Sorted = True
		Me._cbGasUsati_3.TabIndex = 52
		Me._cbGasUsati_3.Text = "N2/H2O"
		Me._cbSpessore_3.BackColor = System.Drawing.SystemColors.Window
		Me._cbSpessore_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbSpessore_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbSpessore_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbSpessore.SetIndex(Me._cbSpessore_3, CType(3, Short))
		Me._cbSpessore_3.Location = New System.Drawing.Point(135, 51)
		Me._cbSpessore_3.Name = "_cbSpessore_3"
		Me._cbSpessore_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbSpessore_3.Size = New System.Drawing.Size(188, 26)
		Me._cbSpessore_3.TabIndex = 51
		Me._cbSpessore_3.Text = "10mm"
		Me._Label2_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_3, CType(3, Short))
		Me._Label2_3.Location = New System.Drawing.Point(331, 126)
		Me._Label2_3.Name = "_Label2_3"
		Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_3.Size = New System.Drawing.Size(49, 21)
		Me._Label2_3.TabIndex = 210
		Me._Label2_3.Text = "amp"
		Me._Label2_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labInchMm_3.BackColor = System.Drawing.SystemColors.Control
		Me._labInchMm_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labInchMm_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labInchMm_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labInchMm.SetIndex(Me._labInchMm_3, CType(3, Short))
		Me._labInchMm_3.Location = New System.Drawing.Point(331, 52)
		Me._labInchMm_3.Name = "_labInchMm_3"
		Me._labInchMm_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labInchMm_3.Size = New System.Drawing.Size(49, 21)
		Me._labInchMm_3.TabIndex = 209
		Me._labInchMm_3.Text = "mm"
		Me._labInchMm_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labTipoTaglio_3.BackColor = System.Drawing.SystemColors.Control
		Me._labTipoTaglio_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTipoTaglio_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTipoTaglio_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTipoTaglio.SetIndex(Me._labTipoTaglio_3, CType(3, Short))
		Me._labTipoTaglio_3.Location = New System.Drawing.Point(9, 163)
		Me._labTipoTaglio_3.Name = "_labTipoTaglio_3"
		Me._labTipoTaglio_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTipoTaglio_3.Size = New System.Drawing.Size(123, 21)
		Me._labTipoTaglio_3.TabIndex = 208
		Me._labTipoTaglio_3.Text = "Tipo di Taglio"
		Me._labTipoTaglio_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labCorrenteNominale_3.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteNominale_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteNominale_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteNominale_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteNominale.SetIndex(Me._labCorrenteNominale_3, CType(3, Short))
		Me._labCorrenteNominale_3.Location = New System.Drawing.Point(9, 126)
		Me._labCorrenteNominale_3.Name = "_labCorrenteNominale_3"
		Me._labCorrenteNominale_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteNominale_3.Size = New System.Drawing.Size(123, 21)
		Me._labCorrenteNominale_3.TabIndex = 207
		Me._labCorrenteNominale_3.Text = "Corrente"
		Me._labCorrenteNominale_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labSpessore_3.BackColor = System.Drawing.SystemColors.Control
		Me._labSpessore_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labSpessore_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labSpessore_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSpessore.SetIndex(Me._labSpessore_3, CType(3, Short))
		Me._labSpessore_3.Location = New System.Drawing.Point(9, 52)
		Me._labSpessore_3.Name = "_labSpessore_3"
		Me._labSpessore_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labSpessore_3.Size = New System.Drawing.Size(123, 21)
		Me._labSpessore_3.TabIndex = 206
		Me._labSpessore_3.Text = "Spessore"
		Me._labSpessore_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labGasUsati_3.BackColor = System.Drawing.SystemColors.Control
		Me._labGasUsati_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGasUsati_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGasUsati_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasUsati.SetIndex(Me._labGasUsati_3, CType(3, Short))
		Me._labGasUsati_3.Location = New System.Drawing.Point(9, 89)
		Me._labGasUsati_3.Name = "_labGasUsati_3"
		Me._labGasUsati_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGasUsati_3.Size = New System.Drawing.Size(123, 21)
		Me._labGasUsati_3.TabIndex = 205
		Me._labGasUsati_3.Text = "GAS Utilizzati"
		Me._labGasUsati_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labMateriale_3.BackColor = System.Drawing.SystemColors.Control
		Me._labMateriale_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labMateriale_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labMateriale_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labMateriale.SetIndex(Me._labMateriale_3, CType(3, Short))
		Me._labMateriale_3.Location = New System.Drawing.Point(9, 15)
		Me._labMateriale_3.Name = "_labMateriale_3"
		Me._labMateriale_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labMateriale_3.Size = New System.Drawing.Size(123, 21)
		Me._labMateriale_3.TabIndex = 204
		Me._labMateriale_3.Text = "Materiale"
		Me._labMateriale_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._frmDatiGenerali_3.BackColor = System.Drawing.SystemColors.Control
		Me._frmDatiGenerali_3.Controls.Add(Me._txtCorrenteArco_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._txtTensioneArco_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._txtAltezzaSfondamento_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._txtAltezzaTrasferimento_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._txtAltezzaTaglio_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._txtRitardoMovimento_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._txtRitardoInserzione_3)
	End Sub
#End Region 
End Class
