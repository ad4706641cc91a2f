Partial Class frmCylevan
	Inherits System.Windows.Forms.Form
#Region "Codice generato da Progettazione Windows Form "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		Me._Label2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_1, CType(1, Short))
		Me._Label2_1.Location = New System.Drawing.Point(331, 172)
		Me._Label2_1.Name = "_Label2_1"
		Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_1.Size = New System.Drawing.Size(49, 21)
		Me._Label2_1.TabIndex = 94
		Me._Label2_1.Text = "amp"
		Me._Label2_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._frmDatiGenerali_1.BackColor = System.Drawing.SystemColors.Control
		Me._frmDatiGenerali_1.Controls.Add(Me._txtVelocita_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._txtKerf_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._txtTempoSfondamento_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._txtRitardoInserzioneHCS_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._txtRitardoMovimentoHCS_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._txtAltezzaTaglio_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._txtAltezzaTrasferimento_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._txtAltezzaSfondamento_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._txtTensioneArco_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._txtCorrenteArco_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._txtCorrenteSpigolo_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._labVelocita_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._labKerf_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._Label19_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._Label20_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._labCorrenteArco_1)
		Me._frmDatiGenerali_1.Controls.Add(Me._labCorrenteSpigolo_1)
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
		Me._frmDatiGenerali_1.Controls.Add(Me._Label1_1)
		Me._frmDatiGenerali_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmDatiGenerali_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmDatiGenerali.SetIndex(_frmDatiGenerali_1, CType(1, Short))
		Me._frmDatiGenerali_1.Location = New System.Drawing.Point(393, 3)
		Me._frmDatiGenerali_1.Name = "_frmDatiGenerali_1"
		Me._frmDatiGenerali_1.Padding = New System.Windows.Forms.Padding(0)
		Me._frmDatiGenerali_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmDatiGenerali_1.Size = New System.Drawing.Size(387, 367)
		Me._frmDatiGenerali_1.TabIndex = 101
		Me._frmDatiGenerali_1.TabStop = False
		Me._frmDatiGenerali_1.Text = "Dati Generali CNC"
		Me._txtVelocita_1.AcceptsReturn = True
		Me._txtVelocita_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtVelocita_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtVelocita_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtVelocita_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVelocita.SetIndex(_txtVelocita_1, CType(1, Short))
		Me._txtVelocita_1.Location = New System.Drawing.Point(249, 14)
		Me._txtVelocita_1.MaxLength = 0
		Me._txtVelocita_1.Name = "_txtVelocita_1"
		Me._txtVelocita_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtVelocita_1.Size = New System.Drawing.Size(90, 27)
		Me._txtVelocita_1.TabIndex = 18
		Me._txtVelocita_1.Text = "000000"
		Me._txtVelocita_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtKerf_1.AcceptsReturn = True
		Me._txtKerf_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtKerf_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtKerf_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtKerf_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtKerf.SetIndex(_txtKerf_1, CType(1, Short))
		Me._txtKerf_1.Location = New System.Drawing.Point(249, 46)
		Me._txtKerf_1.MaxLength = 0
		Me._txtKerf_1.Name = "_txtKerf_1"
		Me._txtKerf_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtKerf_1.Size = New System.Drawing.Size(90, 27)
		Me._txtKerf_1.TabIndex = 19
		Me._txtKerf_1.Text = "000000"
		Me._txtKerf_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtTempoSfondamento_1.AcceptsReturn = True
		Me._txtTempoSfondamento_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtTempoSfondamento_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTempoSfondamento_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTempoSfondamento_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTempoSfondamento.SetIndex(_txtTempoSfondamento_1, CType(1, Short))
		Me._txtTempoSfondamento_1.Location = New System.Drawing.Point(249, 78)
		Me._txtTempoSfondamento_1.MaxLength = 0
		Me._txtTempoSfondamento_1.Name = "_txtTempoSfondamento_1"
		Me._txtTempoSfondamento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTempoSfondamento_1.Size = New System.Drawing.Size(90, 27)
		Me._txtTempoSfondamento_1.TabIndex = 20
		Me._txtTempoSfondamento_1.Text = "000000"
		Me._txtTempoSfondamento_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtRitardoInserzioneHCS_1.AcceptsReturn = True
		Me._txtRitardoInserzioneHCS_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtRitardoInserzioneHCS_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtRitardoInserzioneHCS_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoInserzioneHCS_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoInserzioneHCS.SetIndex(_txtRitardoInserzioneHCS_1, CType(1, Short))
		Me._txtRitardoInserzioneHCS_1.Location = New System.Drawing.Point(249, 110)
		Me._txtRitardoInserzioneHCS_1.MaxLength = 0
		Me._txtRitardoInserzioneHCS_1.Name = "_txtRitardoInserzioneHCS_1"
		Me._txtRitardoInserzioneHCS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtRitardoInserzioneHCS_1.Size = New System.Drawing.Size(90, 27)
		Me._txtRitardoInserzioneHCS_1.TabIndex = 21
		Me._txtRitardoInserzioneHCS_1.Text = "000000"
		Me._txtRitardoInserzioneHCS_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtRitardoMovimentoHCS_1.AcceptsReturn = True
		Me._txtRitardoMovimentoHCS_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtRitardoMovimentoHCS_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtRitardoMovimentoHCS_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoMovimentoHCS_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoMovimentoHCS.SetIndex(_txtRitardoMovimentoHCS_1, CType(1, Short))
		Me._txtRitardoMovimentoHCS_1.Location = New System.Drawing.Point(249, 142)
		Me._txtRitardoMovimentoHCS_1.MaxLength = 0
		Me._txtRitardoMovimentoHCS_1.Name = "_txtRitardoMovimentoHCS_1"
		Me._txtRitardoMovimentoHCS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtRitardoMovimentoHCS_1.Size = New System.Drawing.Size(90, 27)
		Me._txtRitardoMovimentoHCS_1.TabIndex = 22
		Me._txtRitardoMovimentoHCS_1.Text = "000000"
		Me._txtRitardoMovimentoHCS_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtAltezzaTaglio_1.AcceptsReturn = True
		Me._txtAltezzaTaglio_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaTaglio_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaTaglio_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTaglio_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaTaglio.SetIndex(_txtAltezzaTaglio_1, CType(1, Short))
		Me._txtAltezzaTaglio_1.Location = New System.Drawing.Point(249, 174)
		Me._txtAltezzaTaglio_1.MaxLength = 0
		Me._txtAltezzaTaglio_1.Name = "_txtAltezzaTaglio_1"
		Me._txtAltezzaTaglio_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaTaglio_1.Size = New System.Drawing.Size(90, 27)
		Me._txtAltezzaTaglio_1.TabIndex = 23
		Me._txtAltezzaTaglio_1.Text = "000000"
		Me._txtAltezzaTaglio_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtAltezzaTrasferimento_1.AcceptsReturn = True
		Me._txtAltezzaTrasferimento_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaTrasferimento_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaTrasferimento_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTrasferimento_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaTrasferimento.SetIndex(_txtAltezzaTrasferimento_1, CType(1, Short))
		Me._txtAltezzaTrasferimento_1.Location = New System.Drawing.Point(249, 206)
		Me._txtAltezzaTrasferimento_1.MaxLength = 0
		Me._txtAltezzaTrasferimento_1.Name = "_txtAltezzaTrasferimento_1"
		Me._txtAltezzaTrasferimento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaTrasferimento_1.Size = New System.Drawing.Size(90, 27)
		Me._txtAltezzaTrasferimento_1.TabIndex = 24
		Me._txtAltezzaTrasferimento_1.Text = "000000"
		Me._txtAltezzaTrasferimento_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtAltezzaSfondamento_1.AcceptsReturn = True
		Me._txtAltezzaSfondamento_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaSfondamento_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaSfondamento_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaSfondamento_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaSfondamento.SetIndex(_txtAltezzaSfondamento_1, CType(1, Short))
		Me._txtAltezzaSfondamento_1.Location = New System.Drawing.Point(249, 238)
		Me._txtAltezzaSfondamento_1.MaxLength = 0
		Me._txtAltezzaSfondamento_1.Name = "_txtAltezzaSfondamento_1"
		Me._txtAltezzaSfondamento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaSfondamento_1.Size = New System.Drawing.Size(90, 27)
		Me._txtAltezzaSfondamento_1.TabIndex = 25
		Me._txtAltezzaSfondamento_1.Text = "000000"
		Me._txtAltezzaSfondamento_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtTensioneArco_1.AcceptsReturn = True
		Me._txtTensioneArco_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtTensioneArco_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTensioneArco_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTensioneArco_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTensioneArco.SetIndex(_txtTensioneArco_1, CType(1, Short))
		Me._txtTensioneArco_1.Location = New System.Drawing.Point(249, 270)
		Me._txtTensioneArco_1.MaxLength = 0
		Me._txtTensioneArco_1.Name = "_txtTensioneArco_1"
		Me._txtTensioneArco_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTensioneArco_1.Size = New System.Drawing.Size(90, 27)
		Me._txtTensioneArco_1.TabIndex = 26
		Me._txtTensioneArco_1.Text = "000000"
		Me._txtTensioneArco_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtCorrenteArco_1.AcceptsReturn = True
		Me._txtCorrenteArco_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtCorrenteArco_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCorrenteArco_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCorrenteArco_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCorrenteArco.SetIndex(_txtCorrenteArco_1, CType(1, Short))
		Me._txtCorrenteArco_1.Location = New System.Drawing.Point(249, 302)
		Me._txtCorrenteArco_1.MaxLength = 0
		Me._txtCorrenteArco_1.Name = "_txtCorrenteArco_1"
		Me._txtCorrenteArco_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCorrenteArco_1.Size = New System.Drawing.Size(90, 27)
		Me._txtCorrenteArco_1.TabIndex = 27
		Me._txtCorrenteArco_1.Text = "000000"
		Me._txtCorrenteArco_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtCorrenteSpigolo_1.AcceptsReturn = True
		Me._txtCorrenteSpigolo_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtCorrenteSpigolo_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCorrenteSpigolo_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCorrenteSpigolo_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCorrenteSpigolo.SetIndex(_txtCorrenteSpigolo_1, CType(1, Short))
		Me._txtCorrenteSpigolo_1.Location = New System.Drawing.Point(249, 334)
		Me._txtCorrenteSpigolo_1.MaxLength = 0
		Me._txtCorrenteSpigolo_1.Name = "_txtCorrenteSpigolo_1"
		Me._txtCorrenteSpigolo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCorrenteSpigolo_1.Size = New System.Drawing.Size(90, 27)
		Me._txtCorrenteSpigolo_1.TabIndex = 28
		Me._txtCorrenteSpigolo_1.Text = "000000"
		Me._txtCorrenteSpigolo_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._labVelocita_1.BackColor = System.Drawing.SystemColors.Control
		Me._labVelocita_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labVelocita_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labVelocita_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labVelocita.SetIndex(_labVelocita_1, CType(1, Short))
		Me._labVelocita_1.Location = New System.Drawing.Point(4, 16)
		Me._labVelocita_1.Name = "_labVelocita_1"
		Me._labVelocita_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labVelocita_1.Size = New System.Drawing.Size(242, 20)
		Me._labVelocita_1.TabIndex = 121
		Me._labVelocita_1.Text = "Velocità di Taglio"
		Me._labVelocita_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labKerf_1.BackColor = System.Drawing.SystemColors.Control
		Me._labKerf_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labKerf_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labKerf_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labKerf.SetIndex(_labKerf_1, CType(1, Short))
		Me._labKerf_1.Location = New System.Drawing.Point(4, 53)
		Me._labKerf_1.Name = "_labKerf_1"
		Me._labKerf_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labKerf_1.Size = New System.Drawing.Size(242, 20)
		Me._labKerf_1.TabIndex = 120
		Me._labKerf_1.Text = "Kerf"
		Me._labKerf_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label19_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label19_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label19_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label19_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.SetIndex(_Label19_1, CType(0, Short))
		Me._Label19_1.Location = New System.Drawing.Point(336, 308)
		Me._Label19_1.Name = "_Label19_1"
		Me._Label19_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label19_1.Size = New System.Drawing.Size(43, 21)
		Me._Label19_1.TabIndex = 119
		Me._Label19_1.Text = "amp"
		Me._Label19_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Label20_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label20_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label20_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label20_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label20.SetIndex(_Label20_1, CType(0, Short))
		Me._Label20_1.Location = New System.Drawing.Point(336, 340)
		Me._Label20_1.Name = "_Label20_1"
		Me._Label20_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label20_1.Size = New System.Drawing.Size(43, 21)
		Me._Label20_1.TabIndex = 119
		Me._Label20_1.Text = "%"
		Me._Label20_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labCorrenteArco_1.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteArco_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteArco_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteArco_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteArco.SetIndex(_labCorrenteArco_1, CType(1, Short))
		Me._labCorrenteArco_1.Location = New System.Drawing.Point(4, 308)
		Me._labCorrenteArco_1.Name = "_labCorrenteArco_1"
		Me._labCorrenteArco_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteArco_1.Size = New System.Drawing.Size(242, 21)
		Me._labCorrenteArco_1.TabIndex = 118
		Me._labCorrenteArco_1.Text = "Corrente Arco"
		Me._labCorrenteArco_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labCorrenteSpigolo_1.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteSpigolo_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteSpigolo_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteSpigolo_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteSpigolo.SetIndex(_labCorrenteSpigolo_1, CType(1, Short))
		Me._labCorrenteSpigolo_1.Location = New System.Drawing.Point(4, 340)
		Me._labCorrenteSpigolo_1.Name = "_labCorrenteSpigolo_1"
		Me._labCorrenteSpigolo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteSpigolo_1.Size = New System.Drawing.Size(242, 21)
		Me._labCorrenteSpigolo_1.TabIndex = 118
		Me._labCorrenteSpigolo_1.Text = "% Corrente Spigolo"
		Me._labCorrenteSpigolo_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label17_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label17_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label17_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label17_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.SetIndex(_Label17_1, CType(1, Short))
		Me._Label17_1.Location = New System.Drawing.Point(336, 276)
		Me._Label17_1.Name = "_Label17_1"
		Me._Label17_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label17_1.Size = New System.Drawing.Size(43, 21)
		Me._Label17_1.TabIndex = 117
		Me._Label17_1.Text = "volt"
		Me._Label17_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labTensioneArco_1.BackColor = System.Drawing.SystemColors.Control
		Me._labTensioneArco_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTensioneArco_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTensioneArco_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTensioneArco.SetIndex(_labTensioneArco_1, CType(1, Short))
		Me._labTensioneArco_1.Location = New System.Drawing.Point(4, 276)
		Me._labTensioneArco_1.Name = "_labTensioneArco_1"
		Me._labTensioneArco_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTensioneArco_1.Size = New System.Drawing.Size(242, 21)
		Me._labTensioneArco_1.TabIndex = 116
		Me._labTensioneArco_1.Text = "Tensione Arco"
		Me._labTensioneArco_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label15_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label15_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label15_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label15_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.SetIndex(_Label15_1, CType(1, Short))
		Me._Label15_1.Location = New System.Drawing.Point(336, 244)
		Me._Label15_1.Name = "_Label15_1"
		Me._Label15_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label15_1.Size = New System.Drawing.Size(43, 21)
		Me._Label15_1.TabIndex = 115
		Me._Label15_1.Text = "mm"
		Me._Label15_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labAltezzaSfondamento_1.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaSfondamento_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaSfondamento_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaSfondamento_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaSfondamento.SetIndex(_labAltezzaSfondamento_1, CType(1, Short))
		Me._labAltezzaSfondamento_1.Location = New System.Drawing.Point(4, 244)
		Me._labAltezzaSfondamento_1.Name = "_labAltezzaSfondamento_1"
		Me._labAltezzaSfondamento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaSfondamento_1.Size = New System.Drawing.Size(242, 21)
		Me._labAltezzaSfondamento_1.TabIndex = 114
		Me._labAltezzaSfondamento_1.Text = "Altezza per Sfondamento"
		Me._labAltezzaSfondamento_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label13_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label13_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label13_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label13_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.SetIndex(_Label13_1, CType(1, Short))
		Me._Label13_1.Location = New System.Drawing.Point(336, 212)
		Me._Label13_1.Name = "_Label13_1"
		Me._Label13_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label13_1.Size = New System.Drawing.Size(43, 21)
		Me._Label13_1.TabIndex = 113
		Me._Label13_1.Text = "mm"
		Me._Label13_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labAltezzaTrasferimento_1.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaTrasferimento_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaTrasferimento_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaTrasferimento_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaTrasferimento.SetIndex(_labAltezzaTrasferimento_1, CType(1, Short))
		Me._labAltezzaTrasferimento_1.Location = New System.Drawing.Point(4, 212)
		Me._labAltezzaTrasferimento_1.Name = "_labAltezzaTrasferimento_1"
		Me._labAltezzaTrasferimento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaTrasferimento_1.Size = New System.Drawing.Size(242, 21)
		Me._labAltezzaTrasferimento_1.TabIndex = 112
		Me._labAltezzaTrasferimento_1.Text = "Altezza Trasferimento Arco"
		Me._labAltezzaTrasferimento_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label11_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label11_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(_Label11_1, CType(1, Short))
		Me._Label11_1.Location = New System.Drawing.Point(336, 180)
		Me._Label11_1.Name = "_Label11_1"
		Me._Label11_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_1.Size = New System.Drawing.Size(43, 21)
		Me._Label11_1.TabIndex = 111
		Me._Label11_1.Text = "mm"
		Me._Label11_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labAltezzaTaglio_1.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaTaglio_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaTaglio_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaTaglio_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaTaglio.SetIndex(_labAltezzaTaglio_1, CType(1, Short))
		Me._labAltezzaTaglio_1.Location = New System.Drawing.Point(4, 180)
		Me._labAltezzaTaglio_1.Name = "_labAltezzaTaglio_1"
		Me._labAltezzaTaglio_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaTaglio_1.Size = New System.Drawing.Size(242, 21)
		Me._labAltezzaTaglio_1.TabIndex = 110
		Me._labAltezzaTaglio_1.Text = "AltezzaTaglio"
		Me._labAltezzaTaglio_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label9_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(_Label9_1, CType(1, Short))
		Me._Label9_1.Location = New System.Drawing.Point(336, 148)
		Me._Label9_1.Name = "_Label9_1"
		Me._Label9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_1.Size = New System.Drawing.Size(43, 21)
		Me._Label9_1.TabIndex = 109
		Me._Label9_1.Text = "sec"
		Me._Label9_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labRitardoMovimento_1.BackColor = System.Drawing.SystemColors.Control
		Me._labRitardoMovimento_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labRitardoMovimento_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labRitardoMovimento_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labRitardoMovimento.SetIndex(_labRitardoMovimento_1, CType(1, Short))
		Me._labRitardoMovimento_1.Location = New System.Drawing.Point(4, 148)
		Me._labRitardoMovimento_1.Name = "_labRitardoMovimento_1"
		Me._labRitardoMovimento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labRitardoMovimento_1.Size = New System.Drawing.Size(242, 21)
		Me._labRitardoMovimento_1.TabIndex = 108
		Me._labRitardoMovimento_1.Text = "Ritardo Movimento dopo HCS"
		Me._labRitardoMovimento_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label7_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label7_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label7_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(_Label7_1, CType(1, Short))
		Me._Label7_1.Location = New System.Drawing.Point(336, 116)
		Me._Label7_1.Name = "_Label7_1"
		Me._Label7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_1.Size = New System.Drawing.Size(43, 21)
		Me._Label7_1.TabIndex = 107
		Me._Label7_1.Text = "sec"
		Me._Label7_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labRitardoInserzione_1.BackColor = System.Drawing.SystemColors.Control
		Me._labRitardoInserzione_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labRitardoInserzione_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labRitardoInserzione_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labRitardoInserzione.SetIndex(_labRitardoInserzione_1, CType(1, Short))
		Me._labRitardoInserzione_1.Location = New System.Drawing.Point(4, 116)
		Me._labRitardoInserzione_1.Name = "_labRitardoInserzione_1"
		Me._labRitardoInserzione_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labRitardoInserzione_1.Size = New System.Drawing.Size(242, 21)
		Me._labRitardoInserzione_1.TabIndex = 106
		Me._labRitardoInserzione_1.Text = "Ritardo Inserzione HCS"
		Me._labRitardoInserzione_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label5_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label5_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label5_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(_Label5_1, CType(1, Short))
		Me._Label5_1.Location = New System.Drawing.Point(336, 84)
		Me._Label5_1.Name = "_Label5_1"
		Me._Label5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_1.Size = New System.Drawing.Size(43, 21)
		Me._Label5_1.TabIndex = 105
		Me._Label5_1.Text = "sec"
		Me._Label5_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labTempoSfondamento_1.BackColor = System.Drawing.SystemColors.Control
		Me._labTempoSfondamento_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTempoSfondamento_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTempoSfondamento_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTempoSfondamento.SetIndex(_labTempoSfondamento_1, CType(1, Short))
		Me._labTempoSfondamento_1.Location = New System.Drawing.Point(4, 84)
		Me._labTempoSfondamento_1.Name = "_labTempoSfondamento_1"
		Me._labTempoSfondamento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTempoSfondamento_1.Size = New System.Drawing.Size(242, 21)
		Me._labTempoSfondamento_1.TabIndex = 104
		Me._labTempoSfondamento_1.Text = "Ritardo Sfondamento"
		Me._labTempoSfondamento_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label3_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_1, CType(1, Short))
		Me._Label3_1.Location = New System.Drawing.Point(336, 52)
		Me._Label3_1.Name = "_Label3_1"
		Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_1.Size = New System.Drawing.Size(43, 21)
		Me._Label3_1.TabIndex = 103
		Me._Label3_1.Text = "mm"
		Me._Label3_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(_Label1_1, CType(1, Short))
		Me._Label1_1.Location = New System.Drawing.Point(336, 15)
		Me._Label1_1.Name = "_Label1_1"
		Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_1.Size = New System.Drawing.Size(43, 21)
		Me._Label1_1.TabIndex = 102
		Me._Label1_1.Text = "mm/'"
		Me._Label1_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._frmGasPlasma_1.BackColor = System.Drawing.SystemColors.Control
		Me._frmGasPlasma_1.Controls.Add(Me._txtGasCutflow_1)
		Me._frmGasPlasma_1.Controls.Add(Me._txtGasSecondaryPreflow_1)
		Me._frmGasPlasma_1.Controls.Add(Me._txtGasSecondaryCutflow_1)
		Me._frmGasPlasma_1.Controls.Add(Me._txtGasPreflow_1)
		Me._frmGasPlasma_1.Controls.Add(Me._txtPressioneSecondaryPreflow_1)
		Me._frmGasPlasma_1.Controls.Add(Me._txtPressioneSecondaryCutflow_1)
		Me._frmGasPlasma_1.Controls.Add(Me._txtPressioneCutflow_1)
		Me._frmGasPlasma_1.Controls.Add(Me._txtPressionePreflow_1)
		Me._frmGasPlasma_1.Controls.Add(Me._labGasSecondaryPreflow_1)
		Me._frmGasPlasma_1.Controls.Add(Me._labGasSecondaryCutflow_1)
		Me._frmGasPlasma_1.Controls.Add(Me._labSecondaryPreflow_1)
		Me._frmGasPlasma_1.Controls.Add(Me._labSecondaryCutflow_1)
		Me._frmGasPlasma_1.Controls.Add(Me._labGasCutflow_1)
		Me._frmGasPlasma_1.Controls.Add(Me._labPlasmaCutflow_1)
		Me._frmGasPlasma_1.Controls.Add(Me._labGasPreflow_1)
		Me._frmGasPlasma_1.Controls.Add(Me._labPlasmaPreflow_1)
		Me._frmGasPlasma_1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmGasPlasma_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmGasPlasma.SetIndex(_frmGasPlasma_1, CType(1, Short))
		Me._frmGasPlasma_1.Location = New System.Drawing.Point(6, 215)
		Me._frmGasPlasma_1.Name = "_frmGasPlasma_1"
		Me._frmGasPlasma_1.Padding = New System.Windows.Forms.Padding(0)
		Me._frmGasPlasma_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmGasPlasma_1.Size = New System.Drawing.Size(386, 155)
		Me._frmGasPlasma_1.TabIndex = 122
		Me._frmGasPlasma_1.TabStop = False
		Me._frmGasPlasma_1.Text = "Pressione GAS Impostata"
		Me._txtGasCutflow_1.AcceptsReturn = True
		Me._txtGasCutflow_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasCutflow_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasCutflow_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasCutflow_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasCutflow.SetIndex(_txtGasCutflow_1, CType(1, Short))
		Me._txtGasCutflow_1.Location = New System.Drawing.Point(160, 53)
		Me._txtGasCutflow_1.MaxLength = 0
		Me._txtGasCutflow_1.Name = "_txtGasCutflow_1"
		Me._txtGasCutflow_1.ReadOnly = True
		Me._txtGasCutflow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasCutflow_1.Size = New System.Drawing.Size(89, 27)
		Me._txtGasCutflow_1.TabIndex = 125
		Me._txtGasCutflow_1.TabStop = False
		Me._txtGasCutflow_1.Text = "N2"
		Me._txtGasCutflow_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGasSecondaryPreflow_1.AcceptsReturn = True
		Me._txtGasSecondaryPreflow_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasSecondaryPreflow_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasSecondaryPreflow_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasSecondaryPreflow_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasSecondaryPreflow.SetIndex(_txtGasSecondaryPreflow_1, CType(1, Short))
		Me._txtGasSecondaryPreflow_1.Location = New System.Drawing.Point(160, 87)
		Me._txtGasSecondaryPreflow_1.MaxLength = 0
		Me._txtGasSecondaryPreflow_1.Name = "_txtGasSecondaryPreflow_1"
		Me._txtGasSecondaryPreflow_1.ReadOnly = True
		Me._txtGasSecondaryPreflow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasSecondaryPreflow_1.Size = New System.Drawing.Size(89, 27)
		Me._txtGasSecondaryPreflow_1.TabIndex = 124
		Me._txtGasSecondaryPreflow_1.TabStop = False
		Me._txtGasSecondaryPreflow_1.Text = "H2O"
		Me._txtGasSecondaryPreflow_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGasSecondaryCutflow_1.AcceptsReturn = True
		Me._txtGasSecondaryCutflow_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasSecondaryCutflow_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasSecondaryCutflow_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasSecondaryCutflow_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasSecondaryCutflow.SetIndex(_txtGasSecondaryCutflow_1, CType(1, Short))
		Me._txtGasSecondaryCutflow_1.Location = New System.Drawing.Point(160, 121)
		Me._txtGasSecondaryCutflow_1.MaxLength = 0
		Me._txtGasSecondaryCutflow_1.Name = "_txtGasSecondaryCutflow_1"
		Me._txtGasSecondaryCutflow_1.ReadOnly = True
		Me._txtGasSecondaryCutflow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasSecondaryCutflow_1.Size = New System.Drawing.Size(89, 27)
		Me._txtGasSecondaryCutflow_1.TabIndex = 124
		Me._txtGasSecondaryCutflow_1.TabStop = False
		Me._txtGasSecondaryCutflow_1.Text = "O2"
		Me._txtGasSecondaryCutflow_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGasPreflow_1.AcceptsReturn = True
		Me._txtGasPreflow_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasPreflow_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasPreflow_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasPreflow_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasPreflow.SetIndex(_txtGasPreflow_1, CType(1, Short))
		Me._txtGasPreflow_1.Location = New System.Drawing.Point(160, 19)
		Me._txtGasPreflow_1.MaxLength = 0
		Me._txtGasPreflow_1.Name = "_txtGasPreflow_1"
		Me._txtGasPreflow_1.ReadOnly = True
		Me._txtGasPreflow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasPreflow_1.Size = New System.Drawing.Size(89, 27)
		Me._txtGasPreflow_1.TabIndex = 123
		Me._txtGasPreflow_1.TabStop = False
		Me._txtGasPreflow_1.Text = "N2"
		Me._txtGasPreflow_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressioneSecondaryPreflow_1.AcceptsReturn = True
		Me._txtPressioneSecondaryPreflow_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressioneSecondaryPreflow_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressioneSecondaryPreflow_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressioneSecondaryPreflow_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressioneSecondaryPreflow.SetIndex(_txtPressioneSecondaryPreflow_1, CType(1, Short))
		Me._txtPressioneSecondaryPreflow_1.Location = New System.Drawing.Point(255, 87)
		Me._txtPressioneSecondaryPreflow_1.MaxLength = 0
		Me._txtPressioneSecondaryPreflow_1.Name = "_txtPressioneSecondaryPreflow_1"
		Me._txtPressioneSecondaryPreflow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressioneSecondaryPreflow_1.Size = New System.Drawing.Size(65, 27)
		Me._txtPressioneSecondaryPreflow_1.TabIndex = 17
		Me._txtPressioneSecondaryPreflow_1.Text = "27"
		Me._txtPressioneSecondaryPreflow_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressioneSecondaryCutflow_1.AcceptsReturn = True
		Me._txtPressioneSecondaryCutflow_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressioneSecondaryCutflow_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressioneSecondaryCutflow_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressioneSecondaryCutflow_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressioneSecondaryCutflow.SetIndex(_txtPressioneSecondaryCutflow_1, CType(1, Short))
		Me._txtPressioneSecondaryCutflow_1.Location = New System.Drawing.Point(255, 121)
		Me._txtPressioneSecondaryCutflow_1.MaxLength = 0
		Me._txtPressioneSecondaryCutflow_1.Name = "_txtPressioneSecondaryCutflow_1"
		Me._txtPressioneSecondaryCutflow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressioneSecondaryCutflow_1.Size = New System.Drawing.Size(65, 27)
		Me._txtPressioneSecondaryCutflow_1.TabIndex = 17
		Me._txtPressioneSecondaryCutflow_1.Text = "37"
		Me._txtPressioneSecondaryCutflow_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressioneCutflow_1.AcceptsReturn = True
		Me._txtPressioneCutflow_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressioneCutflow_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressioneCutflow_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressioneCutflow_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressioneCutflow.SetIndex(_txtPressioneCutflow_1, CType(1, Short))
		Me._txtPressioneCutflow_1.Location = New System.Drawing.Point(255, 53)
		Me._txtPressioneCutflow_1.MaxLength = 0
		Me._txtPressioneCutflow_1.Name = "_txtPressioneCutflow_1"
		Me._txtPressioneCutflow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressioneCutflow_1.Size = New System.Drawing.Size(65, 27)
		Me._txtPressioneCutflow_1.TabIndex = 16
		Me._txtPressioneCutflow_1.Text = "12"
		Me._txtPressioneCutflow_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressionePreflow_1.AcceptsReturn = True
		Me._txtPressionePreflow_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressionePreflow_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressionePreflow_1.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressionePreflow_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressionePreflow.SetIndex(_txtPressionePreflow_1, CType(1, Short))
		Me._txtPressionePreflow_1.Location = New System.Drawing.Point(255, 19)
		Me._txtPressionePreflow_1.MaxLength = 0
		Me._txtPressionePreflow_1.Name = "_txtPressionePreflow_1"
		Me._txtPressionePreflow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressionePreflow_1.Size = New System.Drawing.Size(65, 27)
		Me._txtPressionePreflow_1.TabIndex = 15
		Me._txtPressionePreflow_1.Text = "24"
		Me._txtPressionePreflow_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._labGasSecondaryPreflow_1.BackColor = System.Drawing.SystemColors.Control
		Me._labGasSecondaryPreflow_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGasSecondaryPreflow_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGasSecondaryPreflow_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasSecondaryPreflow.SetIndex(_labGasSecondaryPreflow_1, CType(1, Short))
		Me._labGasSecondaryPreflow_1.Location = New System.Drawing.Point(331, 87)
		Me._labGasSecondaryPreflow_1.Name = "_labGasSecondaryPreflow_1"
		Me._labGasSecondaryPreflow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGasSecondaryPreflow_1.Size = New System.Drawing.Size(52, 21)
		Me._labGasSecondaryPreflow_1.TabIndex = 131
		Me._labGasSecondaryPreflow_1.Text = "bar"
		Me._labGasSecondaryPreflow_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labGasSecondaryCutflow_1.BackColor = System.Drawing.SystemColors.Control
		Me._labGasSecondaryCutflow_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGasSecondaryCutflow_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGasSecondaryCutflow_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasSecondaryCutflow.SetIndex(_labGasSecondaryCutflow_1, CType(1, Short))
		Me._labGasSecondaryCutflow_1.Location = New System.Drawing.Point(331, 121)
		Me._labGasSecondaryCutflow_1.Name = "_labGasSecondaryCutflow_1"
		Me._labGasSecondaryCutflow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGasSecondaryCutflow_1.Size = New System.Drawing.Size(52, 21)
		Me._labGasSecondaryCutflow_1.TabIndex = 131
		Me._labGasSecondaryCutflow_1.Text = "bar"
		Me._labGasSecondaryCutflow_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labSecondaryPreflow_1.BackColor = System.Drawing.SystemColors.Control
		Me._labSecondaryPreflow_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labSecondaryPreflow_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labSecondaryPreflow_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSecondaryPreflow.SetIndex(_labSecondaryPreflow_1, CType(1, Short))
		Me._labSecondaryPreflow_1.Location = New System.Drawing.Point(7, 87)
		Me._labSecondaryPreflow_1.Name = "_labSecondaryPreflow_1"
		Me._labSecondaryPreflow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labSecondaryPreflow_1.Size = New System.Drawing.Size(147, 21)
		Me._labSecondaryPreflow_1.TabIndex = 130
		Me._labSecondaryPreflow_1.Text = "Secondary Preflow"
		Me._labSecondaryPreflow_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labSecondaryCutflow_1.BackColor = System.Drawing.SystemColors.Control
		Me._labSecondaryCutflow_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labSecondaryCutflow_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labSecondaryCutflow_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSecondaryCutflow.SetIndex(_labSecondaryCutflow_1, CType(1, Short))
		Me._labSecondaryCutflow_1.Location = New System.Drawing.Point(7, 121)
		Me._labSecondaryCutflow_1.Name = "_labSecondaryCutflow_1"
		Me._labSecondaryCutflow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labSecondaryCutflow_1.Size = New System.Drawing.Size(147, 21)
		Me._labSecondaryCutflow_1.TabIndex = 130
		Me._labSecondaryCutflow_1.Text = "Secondary Cutflow"
		Me._labSecondaryCutflow_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labGasCutflow_1.BackColor = System.Drawing.SystemColors.Control
		Me._labGasCutflow_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGasCutflow_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGasCutflow_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasCutflow.SetIndex(_labGasCutflow_1, CType(1, Short))
		Me._labGasCutflow_1.Location = New System.Drawing.Point(331, 53)
		Me._labGasCutflow_1.Name = "_labGasCutflow_1"
		Me._labGasCutflow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGasCutflow_1.Size = New System.Drawing.Size(52, 21)
		Me._labGasCutflow_1.TabIndex = 129
		Me._labGasCutflow_1.Text = "bar"
		Me._labGasCutflow_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labPlasmaCutflow_1.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaCutflow_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaCutflow_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaCutflow_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaCutflow.SetIndex(_labPlasmaCutflow_1, CType(1, Short))
		Me._labPlasmaCutflow_1.Location = New System.Drawing.Point(7, 53)
		Me._labPlasmaCutflow_1.Name = "_labPlasmaCutflow_1"
		Me._labPlasmaCutflow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaCutflow_1.Size = New System.Drawing.Size(147, 21)
		Me._labPlasmaCutflow_1.TabIndex = 128
		Me._labPlasmaCutflow_1.Text = "Plasma Cutflow"
		Me._labPlasmaCutflow_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labGasPreflow_1.BackColor = System.Drawing.SystemColors.Control
		Me._labGasPreflow_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGasPreflow_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGasPreflow_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasPreflow.SetIndex(_labGasPreflow_1, CType(1, Short))
		Me._labGasPreflow_1.Location = New System.Drawing.Point(331, 19)
		Me._labGasPreflow_1.Name = "_labGasPreflow_1"
		Me._labGasPreflow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGasPreflow_1.Size = New System.Drawing.Size(52, 21)
		Me._labGasPreflow_1.TabIndex = 127
		Me._labGasPreflow_1.Text = "bar"
		Me._labGasPreflow_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labPlasmaPreflow_1.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaPreflow_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaPreflow_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaPreflow_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaPreflow.SetIndex(_labPlasmaPreflow_1, CType(1, Short))
		Me._labPlasmaPreflow_1.Location = New System.Drawing.Point(7, 19)
		Me._labPlasmaPreflow_1.Name = "_labPlasmaPreflow_1"
		Me._labPlasmaPreflow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaPreflow_1.Size = New System.Drawing.Size(147, 21)
		Me._labPlasmaPreflow_1.TabIndex = 126
		Me._labPlasmaPreflow_1.Text = "Plasma Preflow"
		Me._labPlasmaPreflow_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._tabStripCylevan_TabPage1.BackColor = System.Drawing.SystemColors.Control
		Me._tabStripCylevan_TabPage1.Controls.Add(Me._frmGasPlasma_2)
		Me._tabStripCylevan_TabPage1.Controls.Add(Me._frmDatiGenerali_2)
		Me._tabStripCylevan_TabPage1.Controls.Add(Me._frmProcesso_2)
		Me._tabStripCylevan_TabPage1.Location = New System.Drawing.Point(4, 34)
		Me._tabStripCylevan_TabPage1.Name = "_tabStripCylevan_TabPage1"
		Me._tabStripCylevan_TabPage1.Size = New System.Drawing.Size(772, 370)
		Me._tabStripCylevan_TabPage1.TabIndex = 1
		Me._tabStripCylevan_TabPage1.Text = "PLASMA 2"
		Me._frmGasPlasma_2.BackColor = System.Drawing.SystemColors.Control
		Me._frmGasPlasma_2.Controls.Add(Me._txtPressionePreflow_2)
		Me._frmGasPlasma_2.Controls.Add(Me._txtPressioneCutflow_2)
		Me._frmGasPlasma_2.Controls.Add(Me._txtPressioneSecondaryPreflow_2)
		Me._frmGasPlasma_2.Controls.Add(Me._txtPressioneSecondaryCutflow_2)
		Me._frmGasPlasma_2.Controls.Add(Me._txtGasPreflow_2)
		Me._frmGasPlasma_2.Controls.Add(Me._txtGasSecondaryPreflow_2)
		Me._frmGasPlasma_2.Controls.Add(Me._txtGasSecondaryCutflow_2)
		Me._frmGasPlasma_2.Controls.Add(Me._txtGasCutflow_2)
		Me._frmGasPlasma_2.Controls.Add(Me._labPlasmaPreflow_2)
		Me._frmGasPlasma_2.Controls.Add(Me._labGasPreflow_2)
		Me._frmGasPlasma_2.Controls.Add(Me._labPlasmaCutflow_2)
		Me._frmGasPlasma_2.Controls.Add(Me._labGasCutflow_2)
		Me._frmGasPlasma_2.Controls.Add(Me._labSecondaryPreflow_2)
		Me._frmGasPlasma_2.Controls.Add(Me._labSecondaryCutflow_2)
		Me._frmGasPlasma_2.Controls.Add(Me._labGasSecondaryPreflow_2)
		Me._frmGasPlasma_2.Controls.Add(Me._labGasSecondaryCutflow_2)
		Me._frmGasPlasma_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

	End Sub
#End Region
End Class
