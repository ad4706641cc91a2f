Partial Class frmHyper
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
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
		Me._txtTensioneArco_2.Location = New System.Drawing.Point(232, 262)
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
		Me._txtCorrenteArco_2.Location = New System.Drawing.Point(232, 291)
		Me._txtCorrenteArco_2.MaxLength = 0
		Me._txtCorrenteArco_2.Name = "_txtCorrenteArco_2"
		Me._txtCorrenteArco_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCorrenteArco_2.Size = New System.Drawing.Size(81, 27)
		Me._txtCorrenteArco_2.TabIndex = 138
		Me._txtCorrenteArco_2.Text = "0"
		Me._txtCorrenteArco_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtCorrenteSpigolo_2.AcceptsReturn = True
		Me._txtCorrenteSpigolo_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtCorrenteSpigolo_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCorrenteSpigolo_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCorrenteSpigolo_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCorrenteSpigolo.SetIndex(Me._txtCorrenteSpigolo_2, CType(2, Short))
		Me._txtCorrenteSpigolo_2.Location = New System.Drawing.Point(232, 321)
		Me._txtCorrenteSpigolo_2.MaxLength = 0
		Me._txtCorrenteSpigolo_2.Name = "_txtCorrenteSpigolo_2"
		Me._txtCorrenteSpigolo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCorrenteSpigolo_2.Size = New System.Drawing.Size(81, 27)
		Me._txtCorrenteSpigolo_2.TabIndex = 137
		Me._txtCorrenteSpigolo_2.Text = "0"
		Me._txtCorrenteSpigolo_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._labVelocita_2.BackColor = System.Drawing.SystemColors.Control
		Me._labVelocita_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labVelocita_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labVelocita_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labVelocita.SetIndex(Me._labVelocita_2, CType(2, Short))
		Me._labVelocita_2.Location = New System.Drawing.Point(8, 47)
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
		Me._Label1_2.Location = New System.Drawing.Point(314, 45)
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
		Me._labKerf_2.Location = New System.Drawing.Point(8, 75)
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
		Me._Label3_2.Location = New System.Drawing.Point(314, 73)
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
		Me._labTempoSfondamento_2.Location = New System.Drawing.Point(8, 103)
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
		Me._Label5_2.Location = New System.Drawing.Point(314, 101)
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
		Me._labRitardoInserzione_2.Location = New System.Drawing.Point(8, 131)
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
		Me._Label7_2.Location = New System.Drawing.Point(314, 129)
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
		Me._labRitardoMovimento_2.Location = New System.Drawing.Point(8, 159)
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
		Me._Label9_2.Location = New System.Drawing.Point(314, 157)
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
		Me._labAltezzaTaglio_2.Location = New System.Drawing.Point(8, 187)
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
		Me._Label11_2.Location = New System.Drawing.Point(314, 185)
		Me._Label11_2.Name = "_Label11_2"
		Me._Label11_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_2.Size = New System.Drawing.Size(69, 21)
		Me._Label11_2.TabIndex = 158
		Me._Label11_2.Text = "mm"
		Me._labAltezzaTrasferimento_2.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaTrasferimento_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaTrasferimento_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaTrasferimento_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaTrasferimento.SetIndex(Me._labAltezzaTrasferimento_2, CType(2, Short))
		Me._labAltezzaTrasferimento_2.Location = New System.Drawing.Point(8, 215)
		Me._labAltezzaTrasferimento_2.Name = "_labAltezzaTrasferimento_2"
		Me._labAltezzaTrasferimento_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaTrasferimento_2.Size = New System.Drawing.Size(221, 21)
		Me._labAltezzaTrasferimento_2.TabIndex = 157
		Me._labAltezzaTrasferimento_2.Text = "Altezza Trasferimento Arco"
		Me._labAltezzaTrasferimento_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label13_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label13_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label13_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label13_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.SetIndex(Me._Label13_2, CType(2, Short))
		Me._Label13_2.Location = New System.Drawing.Point(314, 213)
		Me._Label13_2.Name = "_Label13_2"
		Me._Label13_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label13_2.Size = New System.Drawing.Size(69, 21)
		Me._Label13_2.TabIndex = 156
		Me._Label13_2.Text = "mm"
		Me._labAltezzaSfondamento_2.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaSfondamento_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaSfondamento_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaSfondamento_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaSfondamento.SetIndex(Me._labAltezzaSfondamento_2, CType(2, Short))
		Me._labAltezzaSfondamento_2.Location = New System.Drawing.Point(8, 243)
		Me._labAltezzaSfondamento_2.Name = "_labAltezzaSfondamento_2"
		Me._labAltezzaSfondamento_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaSfondamento_2.Size = New System.Drawing.Size(221, 21)
		Me._labAltezzaSfondamento_2.TabIndex = 155
		Me._labAltezzaSfondamento_2.Text = "Altezza per Sfondamento"
		Me._labAltezzaSfondamento_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label15_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label15_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label15_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label15_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.SetIndex(Me._Label15_2, CType(2, Short))
		Me._Label15_2.Location = New System.Drawing.Point(314, 241)
		Me._Label15_2.Name = "_Label15_2"
		Me._Label15_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label15_2.Size = New System.Drawing.Size(69, 21)
		Me._Label15_2.TabIndex = 154
		Me._Label15_2.Text = "mm"
		Me._labTensioneArco_2.BackColor = System.Drawing.SystemColors.Control
		Me._labTensioneArco_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTensioneArco_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTensioneArco_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTensioneArco.SetIndex(Me._labTensioneArco_2, CType(2, Short))
		Me._labTensioneArco_2.Location = New System.Drawing.Point(8, 272)
		Me._labTensioneArco_2.Name = "_labTensioneArco_2"
		Me._labTensioneArco_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTensioneArco_2.Size = New System.Drawing.Size(221, 21)
		Me._labTensioneArco_2.TabIndex = 153
		Me._labTensioneArco_2.Text = "Tensione Arco"
		Me._labTensioneArco_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label17_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label17_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label17_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label17_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.SetIndex(Me._Label17_2, CType(2, Short))
		Me._Label17_2.Location = New System.Drawing.Point(314, 270)
		Me._Label17_2.Name = "_Label17_2"
		Me._Label17_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label17_2.Size = New System.Drawing.Size(69, 21)
		Me._Label17_2.TabIndex = 152
		Me._Label17_2.Text = "volts"
		Me._labCorrenteArco_2.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteArco_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteArco_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteArco_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteArco.SetIndex(Me._labCorrenteArco_2, CType(2, Short))
		Me._labCorrenteArco_2.Location = New System.Drawing.Point(8, 300)
		Me._labCorrenteArco_2.Name = "_labCorrenteArco_2"
		Me._labCorrenteArco_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteArco_2.Size = New System.Drawing.Size(221, 21)
		Me._labCorrenteArco_2.TabIndex = 151
		Me._labCorrenteArco_2.Text = "Corrente Arco"
		Me._labCorrenteArco_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label19_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label19_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label19_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label19_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.SetIndex(Me._Label19_2, CType(2, Short))
		Me._Label19_2.Location = New System.Drawing.Point(314, 298)
		Me._Label19_2.Name = "_Label19_2"
		Me._Label19_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label19_2.Size = New System.Drawing.Size(69, 21)
		Me._Label19_2.TabIndex = 150
		Me._Label19_2.Text = "amps"
		Me._labCorrenteSpigolo_2.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteSpigolo_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteSpigolo_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteSpigolo_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteSpigolo.SetIndex(Me._labCorrenteSpigolo_2, CType(2, Short))
		Me._labCorrenteSpigolo_2.Location = New System.Drawing.Point(8, 328)
		Me._labCorrenteSpigolo_2.Name = "_labCorrenteSpigolo_2"
		Me._labCorrenteSpigolo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteSpigolo_2.Size = New System.Drawing.Size(221, 21)
		Me._labCorrenteSpigolo_2.TabIndex = 149
		Me._labCorrenteSpigolo_2.Text = "Corrente di Spigolo"
		Me._labCorrenteSpigolo_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label21_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label21_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label21_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label21_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label21.SetIndex(Me._Label21_2, CType(2, Short))
		Me._Label21_2.Location = New System.Drawing.Point(314, 328)
		Me._Label21_2.Name = "_Label21_2"
		Me._Label21_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label21_2.Size = New System.Drawing.Size(69, 21)
		Me._Label21_2.TabIndex = 148
		Me._Label21_2.Text = "%"
		Me._frmProcesso_2.BackColor = System.Drawing.SystemColors.Control
		Me._frmProcesso_2.Controls.Add(Me._cbMateriale_2)
		Me._frmProcesso_2.Controls.Add(Me._cbCorrente_2)
		Me._frmProcesso_2.Controls.Add(Me._cbTipoGas_2)
		Me._frmProcesso_2.Controls.Add(Me._cbSpessore_2)
		Me._frmProcesso_2.Controls.Add(Me._cbTipoTorcia_2)
		Me._frmProcesso_2.Controls.Add(Me._labTipoTorcia_2)
		Me._frmProcesso_2.Controls.Add(Me._labMateriale_2)
		Me._frmProcesso_2.Controls.Add(Me._labCorrenteNominale_2)
		Me._frmProcesso_2.Controls.Add(Me._labTipiDiGas_2)
		Me._frmProcesso_2.Controls.Add(Me._labSpessore_2)
		Me._frmProcesso_2.Controls.Add(Me._Label12_2)
		Me._frmProcesso_2.Controls.Add(Me._Label18_2)
		Me._frmProcesso_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmProcesso_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmProcesso.SetIndex(Me._frmProcesso_2, CType(2, Short))
		Me._frmProcesso_2.Location = New System.Drawing.Point(5, 5)
		Me._frmProcesso_2.Name = "_frmProcesso_2"
		Me._frmProcesso_2.Padding = New System.Windows.Forms.Padding(0)
		Me._frmProcesso_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmProcesso_2.Size = New System.Drawing.Size(386, 165)
		Me._frmProcesso_2.TabIndex = 123
		Me._frmProcesso_2.TabStop = False
		Me._frmProcesso_2.Text = "Selezione Processo"
		Me._cbMateriale_2.BackColor = System.Drawing.SystemColors.Window
		Me._cbMateriale_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbMateriale_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbMateriale_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbMateriale.SetIndex(Me._cbMateriale_2, CType(2, Short))
		Me._cbMateriale_2.Location = New System.Drawing.Point(171, 43)
		Me._cbMateriale_2.Name = "_cbMateriale_2"
		Me._cbMateriale_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbMateriale_2.Size = New System.Drawing.Size(166, 26)
		Me._cbMateriale_2.TabIndex = 128
		Me._cbMateriale_2.Text = "Materiale"
		Me._cbCorrente_2.BackColor = System.Drawing.SystemColors.Window
		Me._cbCorrente_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbCorrente_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbCorrente_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbCorrente.SetIndex(Me._cbCorrente_2, CType(2, Short))
		Me._cbCorrente_2.Location = New System.Drawing.Point(171, 71)
		Me._cbCorrente_2.Name = "_cbCorrente_2"
		Me._cbCorrente_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbCorrente_2.Size = New System.Drawing.Size(166, 26)
		Me._cbCorrente_2.TabIndex = 127
		Me._cbCorrente_2.Text = "Corrente Nominale"
		Me._cbTipoGas_2.BackColor = System.Drawing.SystemColors.Window
		Me._cbTipoGas_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbTipoGas_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbTipoGas_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbTipoGas.SetIndex(Me._cbTipoGas_2, CType(2, Short))
		Me._cbTipoGas_2.Location = New System.Drawing.Point(171, 99)
		Me._cbTipoGas_2.Name = "_cbTipoGas_2"
		Me._cbTipoGas_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbTipoGas_2.Size = New System.Drawing.Size(166, 26)
		Me._cbTipoGas_2.Sorted = True
		Me._cbTipoGas_2.TabIndex = 126
		Me._cbTipoGas_2.Text = "Tipi di Gas"
		Me._cbSpessore_2.BackColor = System.Drawing.SystemColors.Window
		Me._cbSpessore_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbSpessore_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbSpessore_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbSpessore.SetIndex(Me._cbSpessore_2, CType(2, Short))
		Me._cbSpessore_2.Location = New System.Drawing.Point(171, 127)
		Me._cbSpessore_2.Name = "_cbSpessore_2"
		Me._cbSpessore_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbSpessore_2.Size = New System.Drawing.Size(166, 26)
		Me._cbSpessore_2.TabIndex = 125
		Me._cbSpessore_2.Text = "Spessore"
		Me._cbTipoTorcia_2.BackColor = System.Drawing.SystemColors.Window
		Me._cbTipoTorcia_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbTipoTorcia_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbTipoTorcia_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbTipoTorcia.SetIndex(Me._cbTipoTorcia_2, CType(2, Short))
		Me._cbTipoTorcia_2.Location = New System.Drawing.Point(171, 15)
		Me._cbTipoTorcia_2.Name = "_cbTipoTorcia_2"
		Me._cbTipoTorcia_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbTipoTorcia_2.Size = New System.Drawing.Size(166, 26)
		Me._cbTipoTorcia_2.TabIndex = 124
		Me._cbTipoTorcia_2.Text = "Tipo Torcia"
		Me._labTipoTorcia_2.BackColor = System.Drawing.SystemColors.Control
		Me._labTipoTorcia_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTipoTorcia_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTipoTorcia_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTipoTorcia.SetIndex(Me._labTipoTorcia_2, CType(2, Short))
		Me._labTipoTorcia_2.Location = New System.Drawing.Point(8, 22)
		Me._labTipoTorcia_2.Name = "_labTipoTorcia_2"
		Me._labTipoTorcia_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTipoTorcia_2.Size = New System.Drawing.Size(163, 21)
		Me._labTipoTorcia_2.TabIndex = 135
		Me._labTipoTorcia_2.Text = "Tipo Torcia"
		Me._labTipoTorcia_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._labMateriale_2.BackColor = System.Drawing.SystemColors.Control
		Me._labMateriale_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labMateriale_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labMateriale_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labMateriale.SetIndex(Me._labMateriale_2, CType(2, Short))
		Me._labMateriale_2.Location = New System.Drawing.Point(8, 50)
		Me._labMateriale_2.Name = "_labMateriale_2"
		Me._labMateriale_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labMateriale_2.Size = New System.Drawing.Size(163, 21)
		Me._labMateriale_2.TabIndex = 134
		Me._labMateriale_2.Text = "Materiale"
		Me._labMateriale_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._labCorrenteNominale_2.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteNominale_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteNominale_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteNominale_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteNominale.SetIndex(Me._labCorrenteNominale_2, CType(2, Short))
		Me._labCorrenteNominale_2.Location = New System.Drawing.Point(8, 78)
		Me._labCorrenteNominale_2.Name = "_labCorrenteNominale_2"
		Me._labCorrenteNominale_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteNominale_2.Size = New System.Drawing.Size(163, 21)
		Me._labCorrenteNominale_2.TabIndex = 133
		Me._labCorrenteNominale_2.Text = "Corrente Nominale"
		Me._labCorrenteNominale_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._labTipiDiGas_2.BackColor = System.Drawing.SystemColors.Control
		Me._labTipiDiGas_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTipiDiGas_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTipiDiGas_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTipiDiGas.SetIndex(Me._labTipiDiGas_2, CType(2, Short))
		Me._labTipiDiGas_2.Location = New System.Drawing.Point(8, 106)
		Me._labTipiDiGas_2.Name = "_labTipiDiGas_2"
		Me._labTipiDiGas_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTipiDiGas_2.Size = New System.Drawing.Size(163, 21)
		Me._labTipiDiGas_2.TabIndex = 132
		Me._labTipiDiGas_2.Text = "Tipi Di Gas"
		Me._labTipiDiGas_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._labSpessore_2.BackColor = System.Drawing.SystemColors.Control
		Me._labSpessore_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labSpessore_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labSpessore_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSpessore.SetIndex(Me._labSpessore_2, CType(2, Short))
		Me._labSpessore_2.Location = New System.Drawing.Point(8, 134)
		Me._labSpessore_2.Name = "_labSpessore_2"
		Me._labSpessore_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labSpessore_2.Size = New System.Drawing.Size(163, 21)
		Me._labSpessore_2.TabIndex = 131
		Me._labSpessore_2.Text = "Spessore"
		Me._labSpessore_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label12_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label12_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label12_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label12_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.SetIndex(Me._Label12_2, CType(2, Short))
		Me._Label12_2.Location = New System.Drawing.Point(345, 128)
		Me._Label12_2.Name = "_Label12_2"
		Me._Label12_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label12_2.Size = New System.Drawing.Size(37, 21)
		Me._Label12_2.TabIndex = 130
		Me._Label12_2.Text = "mm"
		Me._Label18_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label18_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label18_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label18_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label18.SetIndex(Me._Label18_2, CType(2, Short))
		Me._Label18_2.Location = New System.Drawing.Point(345, 72)
		Me._Label18_2.Name = "_Label18_2"
		Me._Label18_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label18_2.Size = New System.Drawing.Size(37, 21)
		Me._Label18_2.TabIndex = 129
		Me._Label18_2.Text = "A"
		Me._frmGasPlasma_2.BackColor = System.Drawing.SystemColors.Control
		Me._frmGasPlasma_2.Controls.Add(Me._txtPlasmaPreflusso_2)
		Me._frmGasPlasma_2.Controls.Add(Me._txtPlasmaTaglio_2)
		Me._frmGasPlasma_2.Controls.Add(Me._txtGas1_2)
		Me._frmGasPlasma_2.Controls.Add(Me._txtGas2_2)
		Me._frmGasPlasma_2.Controls.Add(Me._labPlasmaPreflusso_2)
		Me._frmGasPlasma_2.Controls.Add(Me._Label4_2)
		Me._frmGasPlasma_2.Controls.Add(Me._labPlasmaTaglio_2)
		Me._frmGasPlasma_2.Controls.Add(Me._Label8_2)
		Me._frmGasPlasma_2.Controls.Add(Me._labMiscelaDiGas_2)
		Me._frmGasPlasma_2.Controls.Add(Me._labGas1_2)
		Me._frmGasPlasma_2.Controls.Add(Me._Label6_2)
		Me._frmGasPlasma_2.Controls.Add(Me._labGas2_2)
		Me._frmGasPlasma_2.Controls.Add(Me._Label14_2)
		Me._frmGasPlasma_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmGasPlasma_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmGasPlasma.SetIndex(Me._frmGasPlasma_2, CType(2, Short))
		Me._frmGasPlasma_2.Location = New System.Drawing.Point(5, 171)
		Me._frmGasPlasma_2.Name = "_frmGasPlasma_2"
		Me._frmGasPlasma_2.Padding = New System.Windows.Forms.Padding(0)
		Me._frmGasPlasma_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmGasPlasma_2.Size = New System.Drawing.Size(386, 130)
		Me._frmGasPlasma_2.TabIndex = 109
		Me._frmGasPlasma_2.TabStop = False
		Me._frmGasPlasma_2.Text = "Gas Plasma (H35 && N2)"
		Me._txtPlasmaPreflusso_2.AcceptsReturn = True
		Me._txtPlasmaPreflusso_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlasmaPreflusso_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlasmaPreflusso_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPlasmaPreflusso_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlasmaPreflusso.SetIndex(Me._txtPlasmaPreflusso_2, CType(2, Short))
		Me._txtPlasmaPreflusso_2.Location = New System.Drawing.Point(176, 13)
		Me._txtPlasmaPreflusso_2.MaxLength = 0
		Me._txtPlasmaPreflusso_2.Name = "_txtPlasmaPreflusso_2"
		Me._txtPlasmaPreflusso_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlasmaPreflusso_2.Size = New System.Drawing.Size(53, 27)
		Me._txtPlasmaPreflusso_2.TabIndex = 113
		Me._txtPlasmaPreflusso_2.Text = "0"
		Me._txtPlasmaPreflusso_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPlasmaTaglio_2.AcceptsReturn = True
		Me._txtPlasmaTaglio_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlasmaTaglio_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlasmaTaglio_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPlasmaTaglio_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlasmaTaglio.SetIndex(Me._txtPlasmaTaglio_2, CType(2, Short))
		Me._txtPlasmaTaglio_2.Location = New System.Drawing.Point(176, 41)
		Me._txtPlasmaTaglio_2.MaxLength = 0
		Me._txtPlasmaTaglio_2.Name = "_txtPlasmaTaglio_2"
		Me._txtPlasmaTaglio_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlasmaTaglio_2.Size = New System.Drawing.Size(53, 27)
		Me._txtPlasmaTaglio_2.TabIndex = 112
		Me._txtPlasmaTaglio_2.Text = "0"
		Me._txtPlasmaTaglio_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGas1_2.AcceptsReturn = True
		Me._txtGas1_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtGas1_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGas1_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGas1_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGas1.SetIndex(Me._txtGas1_2, CType(2, Short))
		Me._txtGas1_2.Location = New System.Drawing.Point(176, 99)
		Me._txtGas1_2.MaxLength = 0
		Me._txtGas1_2.Name = "_txtGas1_2"
		Me._txtGas1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGas1_2.Size = New System.Drawing.Size(53, 27)
		Me._txtGas1_2.TabIndex = 111
		Me._txtGas1_2.Text = "0"
		Me._txtGas1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGas2_2.AcceptsReturn = True
		Me._txtGas2_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtGas2_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGas2_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGas2_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGas2.SetIndex(Me._txtGas2_2, CType(2, Short))
		Me._txtGas2_2.Location = New System.Drawing.Point(284, 99)
		Me._txtGas2_2.MaxLength = 0
		Me._txtGas2_2.Name = "_txtGas2_2"
		Me._txtGas2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGas2_2.Size = New System.Drawing.Size(53, 27)
		Me._txtGas2_2.TabIndex = 110
		Me._txtGas2_2.Text = "0"
		Me._txtGas2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._labPlasmaPreflusso_2.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaPreflusso_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaPreflusso_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaPreflusso_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaPreflusso.SetIndex(Me._labPlasmaPreflusso_2, CType(2, Short))
		Me._labPlasmaPreflusso_2.Location = New System.Drawing.Point(12, 15)
		Me._labPlasmaPreflusso_2.Name = "_labPlasmaPreflusso_2"
		Me._labPlasmaPreflusso_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaPreflusso_2.Size = New System.Drawing.Size(161, 20)
		Me._labPlasmaPreflusso_2.TabIndex = 122
		Me._labPlasmaPreflusso_2.Text = "Preflusso"
		Me._labPlasmaPreflusso_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label4_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label4_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label4_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.SetIndex(Me._Label4_2, CType(2, Short))
		Me._Label4_2.Location = New System.Drawing.Point(232, 15)
		Me._Label4_2.Name = "_Label4_2"
		Me._Label4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_2.Size = New System.Drawing.Size(29, 20)
		Me._Label4_2.TabIndex = 121
		Me._Label4_2.Text = "%"
		Me._labPlasmaTaglio_2.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaTaglio_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaTaglio_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaTaglio_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaTaglio.SetIndex(Me._labPlasmaTaglio_2, CType(2, Short))
		Me._labPlasmaTaglio_2.Location = New System.Drawing.Point(12, 43)
		Me._labPlasmaTaglio_2.Name = "_labPlasmaTaglio_2"
		Me._labPlasmaTaglio_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaTaglio_2.Size = New System.Drawing.Size(161, 20)
		Me._labPlasmaTaglio_2.TabIndex = 120
		Me._labPlasmaTaglio_2.Text = "Taglio"
		Me._labPlasmaTaglio_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label8_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label8_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.SetIndex(Me._Label8_2, CType(2, Short))
		Me._Label8_2.Location = New System.Drawing.Point(232, 43)
		Me._Label8_2.Name = "_Label8_2"
		Me._Label8_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_2.Size = New System.Drawing.Size(29, 20)
		Me._Label8_2.TabIndex = 119
		Me._Label8_2.Text = "%"
		Me._labMiscelaDiGas_2.BackColor = System.Drawing.SystemColors.Control
		Me._labMiscelaDiGas_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labMiscelaDiGas_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labMiscelaDiGas_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labMiscelaDiGas.SetIndex(Me._labMiscelaDiGas_2, CType(2, Short))
		Me._labMiscelaDiGas_2.Location = New System.Drawing.Point(8, 101)
		Me._labMiscelaDiGas_2.Name = "_labMiscelaDiGas_2"
		Me._labMiscelaDiGas_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labMiscelaDiGas_2.Size = New System.Drawing.Size(165, 20)
		Me._labMiscelaDiGas_2.TabIndex = 118
		Me._labMiscelaDiGas_2.Text = "Miscela di GAS"
		Me._labMiscelaDiGas_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._labGas1_2.BackColor = System.Drawing.SystemColors.Control
		Me._labGas1_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._labGas1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGas1_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGas1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGas1.SetIndex(Me._labGas1_2, CType(2, Short))
		Me._labGas1_2.Location = New System.Drawing.Point(176, 73)
		Me._labGas1_2.Name = "_labGas1_2"
		Me._labGas1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGas1_2.Size = New System.Drawing.Size(53, 28)
		Me._labGas1_2.TabIndex = 117
		Me._labGas1_2.Text = "H35"
		Me._labGas1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._Label6_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label6_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_2, CType(2, Short))
		Me._Label6_2.Location = New System.Drawing.Point(232, 101)
		Me._Label6_2.Name = "_Label6_2"
		Me._Label6_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_2.Size = New System.Drawing.Size(29, 20)
		Me._Label6_2.TabIndex = 116
		Me._Label6_2.Text = "%"
		Me._labGas2_2.BackColor = System.Drawing.SystemColors.Control
		Me._labGas2_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._labGas2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGas2_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGas2_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGas2.SetIndex(Me._labGas2_2, CType(2, Short))
		Me._labGas2_2.Location = New System.Drawing.Point(284, 73)
		Me._labGas2_2.Name = "_labGas2_2"
		Me._labGas2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGas2_2.Size = New System.Drawing.Size(53, 28)
		Me._labGas2_2.TabIndex = 115
		Me._labGas2_2.Text = "N2"
		Me._labGas2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._Label14_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label14_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label14_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label14_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.SetIndex(Me._Label14_2, CType(2, Short))
		Me._Label14_2.Location = New System.Drawing.Point(340, 101)
		Me._Label14_2.Name = "_Label14_2"
		Me._Label14_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label14_2.Size = New System.Drawing.Size(29, 20)
		Me._Label14_2.TabIndex = 114
		Me._Label14_2.Text = "%"
		Me._frmGasProtezione_2.BackColor = System.Drawing.SystemColors.Control
		Me._frmGasProtezione_2.Controls.Add(Me._txtProtezioneTaglio_2)
		Me._frmGasProtezione_2.Controls.Add(Me._txtProtezionePreflusso_2)
		Me._frmGasProtezione_2.Controls.Add(Me._Label10_2)
		Me._frmGasProtezione_2.Controls.Add(Me._labProtezioneTaglio_2)
		Me._frmGasProtezione_2.Controls.Add(Me._Label16_2)
		Me._frmGasProtezione_2.Controls.Add(Me._labProtezionePreflusso_2)
		Me._frmGasProtezione_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmGasProtezione_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmGasProtezione.SetIndex(Me._frmGasProtezione_2, CType(2, Short))
		Me._frmGasProtezione_2.Location = New System.Drawing.Point(5, 303)
		Me._frmGasProtezione_2.Name = "_frmGasProtezione_2"
		Me._frmGasProtezione_2.Padding = New System.Windows.Forms.Padding(0)
		Me._frmGasProtezione_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmGasProtezione_2.Size = New System.Drawing.Size(386, 85)
		Me._frmGasProtezione_2.TabIndex = 102
		Me._frmGasProtezione_2.TabStop = False
		Me._frmGasProtezione_2.Text = "Gas Protezione (N2)"
		Me._txtProtezioneTaglio_2.AcceptsReturn = True
		Me._txtProtezioneTaglio_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtProtezioneTaglio_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtProtezioneTaglio_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtProtezioneTaglio_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProtezioneTaglio.SetIndex(Me._txtProtezioneTaglio_2, CType(2, Short))
		Me._txtProtezioneTaglio_2.Location = New System.Drawing.Point(244, 47)
		Me._txtProtezioneTaglio_2.MaxLength = 0
		Me._txtProtezioneTaglio_2.Name = "_txtProtezioneTaglio_2"
		Me._txtProtezioneTaglio_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtProtezioneTaglio_2.Size = New System.Drawing.Size(53, 27)
		Me._txtProtezioneTaglio_2.TabIndex = 104
		Me._txtProtezioneTaglio_2.Text = "0"
		Me._txtProtezioneTaglio_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtProtezionePreflusso_2.AcceptsReturn = True
		Me._txtProtezionePreflusso_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtProtezionePreflusso_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtProtezionePreflusso_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtProtezionePreflusso_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProtezionePreflusso.SetIndex(Me._txtProtezionePreflusso_2, CType(2, Short))
		Me._txtProtezionePreflusso_2.Location = New System.Drawing.Point(244, 19)
		Me._txtProtezionePreflusso_2.MaxLength = 0
		Me._txtProtezionePreflusso_2.Name = "_txtProtezionePreflusso_2"
		Me._txtProtezionePreflusso_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtProtezionePreflusso_2.Size = New System.Drawing.Size(53, 27)
		Me._txtProtezionePreflusso_2.TabIndex = 103
		Me._txtProtezionePreflusso_2.Text = "0"
		Me._txtProtezionePreflusso_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._Label10_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label10_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.SetIndex(Me._Label10_2, CType(2, Short))
		Me._Label10_2.Location = New System.Drawing.Point(300, 50)
		Me._Label10_2.Name = "_Label10_2"
		Me._Label10_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_2.Size = New System.Drawing.Size(29, 19)
		Me._Label10_2.TabIndex = 108
		Me._Label10_2.Text = "%"
		Me._labProtezioneTaglio_2.BackColor = System.Drawing.SystemColors.Control
		Me._labProtezioneTaglio_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labProtezioneTaglio_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labProtezioneTaglio_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labProtezioneTaglio.SetIndex(Me._labProtezioneTaglio_2, CType(2, Short))
		Me._labProtezioneTaglio_2.Location = New System.Drawing.Point(76, 49)
		Me._labProtezioneTaglio_2.Name = "_labProtezioneTaglio_2"
		Me._labProtezioneTaglio_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labProtezioneTaglio_2.Size = New System.Drawing.Size(161, 20)
		Me._labProtezioneTaglio_2.TabIndex = 107
		Me._labProtezioneTaglio_2.Text = "Taglio"
		Me._labProtezioneTaglio_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label16_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label16_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label16_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label16_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.SetIndex(Me._Label16_2, CType(2, Short))
		Me._Label16_2.Location = New System.Drawing.Point(300, 22)
		Me._Label16_2.Name = "_Label16_2"
		Me._Label16_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label16_2.Size = New System.Drawing.Size(29, 19)
		Me._Label16_2.TabIndex = 106
		Me._Label16_2.Text = "%"
		Me._labProtezionePreflusso_2.BackColor = System.Drawing.SystemColors.Control
		Me._labProtezionePreflusso_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labProtezionePreflusso_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labProtezionePreflusso_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labProtezionePreflusso.SetIndex(Me._labProtezionePreflusso_2, CType(2, Short))
		Me._labProtezionePreflusso_2.Location = New System.Drawing.Point(76, 24)
		Me._labProtezionePreflusso_2.Name = "_labProtezionePreflusso_2"
		Me._labProtezionePreflusso_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labProtezionePreflusso_2.Size = New System.Drawing.Size(161, 17)
		Me._labProtezionePreflusso_2.TabIndex = 105
		Me._labProtezionePreflusso_2.Text = "Preflusso"
		Me._labProtezionePreflusso_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._tabStripHyper_TabPage2.Controls.Add(Me._frmGasPlasma_3)
		Me._tabStripHyper_TabPage2.Controls.Add(Me._frmProcesso_3)
		Me._tabStripHyper_TabPage2.Controls.Add(Me._frmDatiGenerali_3)
		Me._tabStripHyper_TabPage2.Controls.Add(Me._frmGasProtezione_3)
		Me._tabStripHyper_TabPage2.Location = New System.Drawing.Point(4, 34)
		Me._tabStripHyper_TabPage2.Name = "_tabStripHyper_TabPage2"
		Me._tabStripHyper_TabPage2.Size = New System.Drawing.Size(778, 439)
		Me._tabStripHyper_TabPage2.TabIndex = 2
		Me._tabStripHyper_TabPage2.Text = "Plasma 3"
		Me._tabStripHyper_TabPage2.UseVisualStyleBackColor = True
		Me._frmGasPlasma_3.BackColor = System.Drawing.SystemColors.Control
		Me._frmGasPlasma_3.Controls.Add(Me._txtGas2_3)
		Me._frmGasPlasma_3.Controls.Add(Me._txtGas1_3)
		Me._frmGasPlasma_3.Controls.Add(Me._txtPlasmaTaglio_3)
		Me._frmGasPlasma_3.Controls.Add(Me._txtPlasmaPreflusso_3)
		Me._frmGasPlasma_3.Controls.Add(Me._Label14_3)
		Me._frmGasPlasma_3.Controls.Add(Me._labGas2_3)
		Me._frmGasPlasma_3.Controls.Add(Me._Label6_3)
		Me._frmGasPlasma_3.Controls.Add(Me._labGas1_3)
		Me._frmGasPlasma_3.Controls.Add(Me._labMiscelaDiGas_3)
		Me._frmGasPlasma_3.Controls.Add(Me._Label8_3)
		Me._frmGasPlasma_3.Controls.Add(Me._labPlasmaTaglio_3)
		Me._frmGasPlasma_3.Controls.Add(Me._Label4_3)
		Me._frmGasPlasma_3.Controls.Add(Me._labPlasmaPreflusso_3)
		Me._frmGasPlasma_3.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmGasPlasma_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmGasPlasma.SetIndex(Me._frmGasPlasma_3, CType(3, Short))
		Me._frmGasPlasma_3.Location = New System.Drawing.Point(5, 171)
		Me._frmGasPlasma_3.Name = "_frmGasPlasma_3"
		Me._frmGasPlasma_3.Padding = New System.Windows.Forms.Padding(0)
		Me._frmGasPlasma_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmGasPlasma_3.Size = New System.Drawing.Size(386, 130)
		Me._frmGasPlasma_3.TabIndex = 170
		Me._frmGasPlasma_3.TabStop = False
		Me._frmGasPlasma_3.Text = "Gas Plasma (H35 && N2)"
		Me._txtGas2_3.AcceptsReturn = True
		Me._txtGas2_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtGas2_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGas2_3.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGas2_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGas2.SetIndex(Me._txtGas2_3, CType(3, Short))
		Me._txtGas2_3.Location = New System.Drawing.Point(284, 99)
		Me._txtGas2_3.MaxLength = 0
		Me._txtGas2_3.Name = "_txtGas2_3"
		Me._txtGas2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGas2_3.Size = New System.Drawing.Size(53, 27)
		Me._txtGas2_3.TabIndex = 44
		Me._txtGas2_3.Text = "0"
		Me._txtGas2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGas1_3.AcceptsReturn = True
		Me._txtGas1_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtGas1_3.Cursor = System.Windows.Forms.Cursors.IBeam
	End Sub
#End Region 
End Class
