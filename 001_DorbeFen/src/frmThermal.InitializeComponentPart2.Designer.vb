Partial Class frmThermal
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart2()
		'NOTE: The following procedure is required by the Windows Form Designer
		'It can be modified using the Windows Form Designer.
		'Do not modify it using the code editor.
		Me._frmDatiGenerali_1.Controls.Add(_Label1_1)
		Me._frmDatiGenerali_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
		Me._txtVelocita_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
		Me._txtKerf_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtKerf_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtKerf.SetIndex(_txtKerf_1, CType(1, Short))
		Me._txtKerf_1.Location = New System.Drawing.Point(249, 50)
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
		Me._txtTempoSfondamento_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTempoSfondamento_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTempoSfondamento.SetIndex(_txtTempoSfondamento_1, CType(1, Short))
		Me._txtTempoSfondamento_1.Location = New System.Drawing.Point(249, 86)
		Me._txtTempoSfondamento_1.MaxLength = 0
		Me._txtTempoSfondamento_1.Name = "_txtTempoSfondamento_1"
		Me._txtTempoSfondamento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTempoSfondamento_1.Size = New System.Drawing.Size(90, 27)
		Me._txtTempoSfondamento_1.TabIndex = 20
		Me._txtTempoSfondamento_1.Text = "000000"
		Me._txtTempoSfondamento_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtRitardoInserzione_1.AcceptsReturn = True
		Me._txtRitardoInserzione_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtRitardoInserzione_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtRitardoInserzione_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoInserzione_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoInserzione.SetIndex(_txtRitardoInserzione_1, CType(1, Short))
		Me._txtRitardoInserzione_1.Location = New System.Drawing.Point(249, 122)
		Me._txtRitardoInserzione_1.MaxLength = 0
		Me._txtRitardoInserzione_1.Name = "_txtRitardoInserzione_1"
		Me._txtRitardoInserzione_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtRitardoInserzione_1.Size = New System.Drawing.Size(90, 27)
		Me._txtRitardoInserzione_1.TabIndex = 21
		Me._txtRitardoInserzione_1.Text = "000000"
		Me._txtRitardoInserzione_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtRitardoMovimento_1.AcceptsReturn = True
		Me._txtRitardoMovimento_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtRitardoMovimento_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtRitardoMovimento_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoMovimento_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoMovimento.SetIndex(_txtRitardoMovimento_1, CType(1, Short))
		Me._txtRitardoMovimento_1.Location = New System.Drawing.Point(249, 158)
		Me._txtRitardoMovimento_1.MaxLength = 0
		Me._txtRitardoMovimento_1.Name = "_txtRitardoMovimento_1"
		Me._txtRitardoMovimento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtRitardoMovimento_1.Size = New System.Drawing.Size(90, 27)
		Me._txtRitardoMovimento_1.TabIndex = 22
		Me._txtRitardoMovimento_1.Text = "000000"
		Me._txtRitardoMovimento_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtAltezzaTaglio_1.AcceptsReturn = True
		Me._txtAltezzaTaglio_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaTaglio_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaTaglio_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTaglio_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaTaglio.SetIndex(_txtAltezzaTaglio_1, CType(1, Short))
		Me._txtAltezzaTaglio_1.Location = New System.Drawing.Point(249, 194)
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
		Me._txtAltezzaTrasferimento_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTrasferimento_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaTrasferimento.SetIndex(_txtAltezzaTrasferimento_1, CType(1, Short))
		Me._txtAltezzaTrasferimento_1.Location = New System.Drawing.Point(249, 230)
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
		Me._txtAltezzaSfondamento_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaSfondamento_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaSfondamento.SetIndex(_txtAltezzaSfondamento_1, CType(1, Short))
		Me._txtAltezzaSfondamento_1.Location = New System.Drawing.Point(249, 266)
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
		Me._txtTensioneArco_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTensioneArco_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTensioneArco.SetIndex(_txtTensioneArco_1, CType(1, Short))
		Me._txtTensioneArco_1.Location = New System.Drawing.Point(249, 302)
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
		Me._txtCorrenteArco_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCorrenteArco_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCorrenteArco.SetIndex(_txtCorrenteArco_1, CType(1, Short))
		Me._txtCorrenteArco_1.Location = New System.Drawing.Point(249, 338)
		Me._txtCorrenteArco_1.MaxLength = 0
		Me._txtCorrenteArco_1.Name = "_txtCorrenteArco_1"
		Me._txtCorrenteArco_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCorrenteArco_1.Size = New System.Drawing.Size(90, 27)
		Me._txtCorrenteArco_1.TabIndex = 27
		Me._txtCorrenteArco_1.Text = "000000"
		Me._txtCorrenteArco_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._labVelocita_1.BackColor = System.Drawing.SystemColors.Control
		Me._labVelocita_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labVelocita_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
		Me._labKerf_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labKerf_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labKerf.SetIndex(_labKerf_1, CType(1, Short))
		Me._labKerf_1.Location = New System.Drawing.Point(4, 52)
		Me._labKerf_1.Name = "_labKerf_1"
		Me._labKerf_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labKerf_1.Size = New System.Drawing.Size(242, 20)
		Me._labKerf_1.TabIndex = 120
		Me._labKerf_1.Text = "Kerf"
		Me._labKerf_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label19_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label19_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label19_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label19_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.SetIndex(_Label19_0, CType(0, Short))
		Me._Label19_0.Location = New System.Drawing.Point(336, 339)
		Me._Label19_0.Name = "_Label19_0"
		Me._Label19_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label19_0.Size = New System.Drawing.Size(43, 21)
		Me._Label19_0.TabIndex = 119
		Me._Label19_0.Text = "amp"
		Me._Label19_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labCorrenteArco_1.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteArco_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteArco_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteArco_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteArco.SetIndex(_labCorrenteArco_1, CType(1, Short))
		Me._labCorrenteArco_1.Location = New System.Drawing.Point(4, 339)
		Me._labCorrenteArco_1.Name = "_labCorrenteArco_1"
		Me._labCorrenteArco_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteArco_1.Size = New System.Drawing.Size(242, 21)
		Me._labCorrenteArco_1.TabIndex = 118
		Me._labCorrenteArco_1.Text = "Corrente Arco"
		Me._labCorrenteArco_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label17_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label17_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label17_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label17_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.SetIndex(_Label17_1, CType(1, Short))
		Me._Label17_1.Location = New System.Drawing.Point(336, 303)
		Me._Label17_1.Name = "_Label17_1"
		Me._Label17_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label17_1.Size = New System.Drawing.Size(43, 21)
		Me._Label17_1.TabIndex = 117
		Me._Label17_1.Text = "volt"
		Me._Label17_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labTensioneArco_1.BackColor = System.Drawing.SystemColors.Control
		Me._labTensioneArco_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTensioneArco_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTensioneArco_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTensioneArco.SetIndex(_labTensioneArco_1, CType(1, Short))
		Me._labTensioneArco_1.Location = New System.Drawing.Point(4, 303)
		Me._labTensioneArco_1.Name = "_labTensioneArco_1"
		Me._labTensioneArco_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTensioneArco_1.Size = New System.Drawing.Size(242, 21)
		Me._labTensioneArco_1.TabIndex = 116
		Me._labTensioneArco_1.Text = "Tensione Arco"
		Me._labTensioneArco_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label15_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label15_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label15_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label15_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.SetIndex(_Label15_1, CType(1, Short))
		Me._Label15_1.Location = New System.Drawing.Point(336, 267)
		Me._Label15_1.Name = "_Label15_1"
		Me._Label15_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label15_1.Size = New System.Drawing.Size(43, 21)
		Me._Label15_1.TabIndex = 115
		Me._Label15_1.Text = "mm"
		Me._Label15_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labAltezzaSfondamento_1.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaSfondamento_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaSfondamento_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaSfondamento_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaSfondamento.SetIndex(_labAltezzaSfondamento_1, CType(1, Short))
		Me._labAltezzaSfondamento_1.Location = New System.Drawing.Point(4, 267)
		Me._labAltezzaSfondamento_1.Name = "_labAltezzaSfondamento_1"
		Me._labAltezzaSfondamento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaSfondamento_1.Size = New System.Drawing.Size(242, 21)
		Me._labAltezzaSfondamento_1.TabIndex = 114
		Me._labAltezzaSfondamento_1.Text = "Altezza per Sfondamento"
		Me._labAltezzaSfondamento_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label13_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label13_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label13_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label13_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.SetIndex(_Label13_1, CType(1, Short))
		Me._Label13_1.Location = New System.Drawing.Point(336, 231)
		Me._Label13_1.Name = "_Label13_1"
		Me._Label13_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label13_1.Size = New System.Drawing.Size(43, 21)
		Me._Label13_1.TabIndex = 113
		Me._Label13_1.Text = "mm"
		Me._Label13_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labAltezzaTrasferimento_1.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaTrasferimento_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaTrasferimento_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaTrasferimento_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaTrasferimento.SetIndex(_labAltezzaTrasferimento_1, CType(1, Short))
		Me._labAltezzaTrasferimento_1.Location = New System.Drawing.Point(4, 231)
		Me._labAltezzaTrasferimento_1.Name = "_labAltezzaTrasferimento_1"
		Me._labAltezzaTrasferimento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaTrasferimento_1.Size = New System.Drawing.Size(242, 21)
		Me._labAltezzaTrasferimento_1.TabIndex = 112
		Me._labAltezzaTrasferimento_1.Text = "Altezza Trasferimento Arco"
		Me._labAltezzaTrasferimento_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label11_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label11_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(_Label11_1, CType(1, Short))
		Me._Label11_1.Location = New System.Drawing.Point(336, 195)
		Me._Label11_1.Name = "_Label11_1"
		Me._Label11_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_1.Size = New System.Drawing.Size(43, 21)
		Me._Label11_1.TabIndex = 111
		Me._Label11_1.Text = "mm"
		Me._Label11_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labAltezzaTaglio_1.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaTaglio_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaTaglio_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaTaglio_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaTaglio.SetIndex(_labAltezzaTaglio_1, CType(1, Short))
		Me._labAltezzaTaglio_1.Location = New System.Drawing.Point(4, 195)
		Me._labAltezzaTaglio_1.Name = "_labAltezzaTaglio_1"
		Me._labAltezzaTaglio_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaTaglio_1.Size = New System.Drawing.Size(242, 21)
		Me._labAltezzaTaglio_1.TabIndex = 110
		Me._labAltezzaTaglio_1.Text = "AltezzaTaglio"
		Me._labAltezzaTaglio_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label9_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(_Label9_1, CType(1, Short))
		Me._Label9_1.Location = New System.Drawing.Point(336, 159)
		Me._Label9_1.Name = "_Label9_1"
		Me._Label9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_1.Size = New System.Drawing.Size(43, 21)
		Me._Label9_1.TabIndex = 109
		Me._Label9_1.Text = "sec"
		Me._Label9_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labRitardoMovimento_1.BackColor = System.Drawing.SystemColors.Control
		Me._labRitardoMovimento_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labRitardoMovimento_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labRitardoMovimento_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labRitardoMovimento.SetIndex(_labRitardoMovimento_1, CType(1, Short))
		Me._labRitardoMovimento_1.Location = New System.Drawing.Point(4, 159)
		Me._labRitardoMovimento_1.Name = "_labRitardoMovimento_1"
		Me._labRitardoMovimento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labRitardoMovimento_1.Size = New System.Drawing.Size(242, 21)
		Me._labRitardoMovimento_1.TabIndex = 108
		Me._labRitardoMovimento_1.Text = "Ritardo Movimento dopo HCS"
		Me._labRitardoMovimento_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label7_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label7_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label7_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(_Label7_1, CType(1, Short))
		Me._Label7_1.Location = New System.Drawing.Point(336, 123)
		Me._Label7_1.Name = "_Label7_1"
		Me._Label7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_1.Size = New System.Drawing.Size(43, 21)
		Me._Label7_1.TabIndex = 107
		Me._Label7_1.Text = "sec"
		Me._Label7_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labRitardoInserzione_1.BackColor = System.Drawing.SystemColors.Control
		Me._labRitardoInserzione_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labRitardoInserzione_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labRitardoInserzione_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labRitardoInserzione.SetIndex(_labRitardoInserzione_1, CType(1, Short))
		Me._labRitardoInserzione_1.Location = New System.Drawing.Point(4, 123)
		Me._labRitardoInserzione_1.Name = "_labRitardoInserzione_1"
		Me._labRitardoInserzione_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labRitardoInserzione_1.Size = New System.Drawing.Size(242, 21)
		Me._labRitardoInserzione_1.TabIndex = 106
		Me._labRitardoInserzione_1.Text = "Ritardo Inserzione HCS"
		Me._labRitardoInserzione_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label5_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label5_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label5_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(_Label5_1, CType(1, Short))
		Me._Label5_1.Location = New System.Drawing.Point(336, 87)
		Me._Label5_1.Name = "_Label5_1"
		Me._Label5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_1.Size = New System.Drawing.Size(43, 21)
		Me._Label5_1.TabIndex = 105
		Me._Label5_1.Text = "sec"
		Me._Label5_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labTempoSfondamento_1.BackColor = System.Drawing.SystemColors.Control
		Me._labTempoSfondamento_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTempoSfondamento_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTempoSfondamento_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTempoSfondamento.SetIndex(_labTempoSfondamento_1, CType(1, Short))
		Me._labTempoSfondamento_1.Location = New System.Drawing.Point(4, 87)
		Me._labTempoSfondamento_1.Name = "_labTempoSfondamento_1"
		Me._labTempoSfondamento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTempoSfondamento_1.Size = New System.Drawing.Size(242, 21)
		Me._labTempoSfondamento_1.TabIndex = 104
		Me._labTempoSfondamento_1.Text = "Tempo di Sfondamento"
		Me._labTempoSfondamento_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label3_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_1, CType(1, Short))
		Me._Label3_1.Location = New System.Drawing.Point(336, 51)
		Me._Label3_1.Name = "_Label3_1"
		Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_1.Size = New System.Drawing.Size(43, 21)
		Me._Label3_1.TabIndex = 103
		Me._Label3_1.Text = "mm"
		Me._Label3_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
		Me._frmGasPlasma_1.Controls.Add(_txtGasTaglio_1)
		Me._frmGasPlasma_1.Controls.Add(_txtGasSchermo_1)
		Me._frmGasPlasma_1.Controls.Add(_txtGasPreflusso_1)
		Me._frmGasPlasma_1.Controls.Add(_txtPressioneProtezione_1)
		Me._frmGasPlasma_1.Controls.Add(_txtPressioneTaglio_1)
		Me._frmGasPlasma_1.Controls.Add(_txtPressionePreflusso_1)
		Me._frmGasPlasma_1.Controls.Add(_labGasSchermo_1)
		Me._frmGasPlasma_1.Controls.Add(_labPlasmaProtezione_1)
		Me._frmGasPlasma_1.Controls.Add(_labGasTaglio_1)
		Me._frmGasPlasma_1.Controls.Add(_labPlasmaTaglio_1)
		Me._frmGasPlasma_1.Controls.Add(_labGasPreflusso_1)
		Me._frmGasPlasma_1.Controls.Add(_labPlasmaPreflusso_1)
		Me._frmGasPlasma_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
		Me._txtGasTaglio_1.AcceptsReturn = True
		Me._txtGasTaglio_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasTaglio_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasTaglio_1.Enabled = False
		Me._txtGasTaglio_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasTaglio_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasTaglio.SetIndex(_txtGasTaglio_1, CType(1, Short))
		Me._txtGasTaglio_1.Location = New System.Drawing.Point(139, 62)
		Me._txtGasTaglio_1.MaxLength = 0
		Me._txtGasTaglio_1.Name = "_txtGasTaglio_1"
		Me._txtGasTaglio_1.ReadOnly = True
		Me._txtGasTaglio_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasTaglio_1.Size = New System.Drawing.Size(89, 27)
		Me._txtGasTaglio_1.TabIndex = 125
		Me._txtGasTaglio_1.TabStop = False
		Me._txtGasTaglio_1.Text = "N2"
		Me._txtGasTaglio_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGasSchermo_1.AcceptsReturn = True
		Me._txtGasSchermo_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasSchermo_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasSchermo_1.Enabled = False
		Me._txtGasSchermo_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasSchermo_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasSchermo.SetIndex(_txtGasSchermo_1, CType(1, Short))
		Me._txtGasSchermo_1.Location = New System.Drawing.Point(139, 105)
		Me._txtGasSchermo_1.MaxLength = 0
		Me._txtGasSchermo_1.Name = "_txtGasSchermo_1"
		Me._txtGasSchermo_1.ReadOnly = True
		Me._txtGasSchermo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasSchermo_1.Size = New System.Drawing.Size(89, 27)
		Me._txtGasSchermo_1.TabIndex = 124
		Me._txtGasSchermo_1.TabStop = False
		Me._txtGasSchermo_1.Text = "H2O"
		Me._txtGasSchermo_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGasPreflusso_1.AcceptsReturn = True
		Me._txtGasPreflusso_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasPreflusso_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasPreflusso_1.Enabled = False
		Me._txtGasPreflusso_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasPreflusso_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasPreflusso.SetIndex(_txtGasPreflusso_1, CType(1, Short))
		Me._txtGasPreflusso_1.Location = New System.Drawing.Point(139, 19)
		Me._txtGasPreflusso_1.MaxLength = 0
		Me._txtGasPreflusso_1.Name = "_txtGasPreflusso_1"
		Me._txtGasPreflusso_1.ReadOnly = True
		Me._txtGasPreflusso_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasPreflusso_1.Size = New System.Drawing.Size(89, 27)
		Me._txtGasPreflusso_1.TabIndex = 123
		Me._txtGasPreflusso_1.TabStop = False
		Me._txtGasPreflusso_1.Text = "N2"
		Me._txtGasPreflusso_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressioneProtezione_1.AcceptsReturn = True
		Me._txtPressioneProtezione_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressioneProtezione_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressioneProtezione_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressioneProtezione_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressioneProtezione.SetIndex(_txtPressioneProtezione_1, CType(1, Short))
		Me._txtPressioneProtezione_1.Location = New System.Drawing.Point(231, 105)
		Me._txtPressioneProtezione_1.MaxLength = 0
		Me._txtPressioneProtezione_1.Name = "_txtPressioneProtezione_1"
		Me._txtPressioneProtezione_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressioneProtezione_1.Size = New System.Drawing.Size(89, 27)
		Me._txtPressioneProtezione_1.TabIndex = 17
		Me._txtPressioneProtezione_1.Text = "27"
		Me._txtPressioneProtezione_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressioneTaglio_1.AcceptsReturn = True
		Me._txtPressioneTaglio_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressioneTaglio_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressioneTaglio_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressioneTaglio_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressioneTaglio.SetIndex(_txtPressioneTaglio_1, CType(1, Short))
		Me._txtPressioneTaglio_1.Location = New System.Drawing.Point(231, 62)
		Me._txtPressioneTaglio_1.MaxLength = 0
		Me._txtPressioneTaglio_1.Name = "_txtPressioneTaglio_1"
		Me._txtPressioneTaglio_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressioneTaglio_1.Size = New System.Drawing.Size(89, 27)
		Me._txtPressioneTaglio_1.TabIndex = 16
		Me._txtPressioneTaglio_1.Text = "12"
		Me._txtPressioneTaglio_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressionePreflusso_1.AcceptsReturn = True
		Me._txtPressionePreflusso_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressionePreflusso_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressionePreflusso_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressionePreflusso_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressionePreflusso.SetIndex(_txtPressionePreflusso_1, CType(1, Short))
		Me._txtPressionePreflusso_1.Location = New System.Drawing.Point(231, 19)
		Me._txtPressionePreflusso_1.MaxLength = 0
		Me._txtPressionePreflusso_1.Name = "_txtPressionePreflusso_1"
		Me._txtPressionePreflusso_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressionePreflusso_1.Size = New System.Drawing.Size(89, 27)
		Me._txtPressionePreflusso_1.TabIndex = 15
		Me._txtPressionePreflusso_1.Text = "24"
		Me._txtPressionePreflusso_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._labGasSchermo_1.BackColor = System.Drawing.SystemColors.Control
		Me._labGasSchermo_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGasSchermo_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGasSchermo_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasSchermo.SetIndex(_labGasSchermo_1, CType(1, Short))
		Me._labGasSchermo_1.Location = New System.Drawing.Point(331, 106)
		Me._labGasSchermo_1.Name = "_labGasSchermo_1"
		Me._labGasSchermo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGasSchermo_1.Size = New System.Drawing.Size(52, 21)
		Me._labGasSchermo_1.TabIndex = 131
		Me._labGasSchermo_1.Text = "GPH"
		Me._labGasSchermo_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labPlasmaProtezione_1.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaProtezione_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaProtezione_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaProtezione_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaProtezione.SetIndex(_labPlasmaProtezione_1, CType(1, Short))
		Me._labPlasmaProtezione_1.Location = New System.Drawing.Point(7, 106)
		Me._labPlasmaProtezione_1.Name = "_labPlasmaProtezione_1"
		Me._labPlasmaProtezione_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaProtezione_1.Size = New System.Drawing.Size(121, 21)
		Me._labPlasmaProtezione_1.TabIndex = 130
		Me._labPlasmaProtezione_1.Text = "Schermo"
		Me._labPlasmaProtezione_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labGasTaglio_1.BackColor = System.Drawing.SystemColors.Control
		Me._labGasTaglio_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGasTaglio_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGasTaglio_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasTaglio.SetIndex(_labGasTaglio_1, CType(1, Short))
		Me._labGasTaglio_1.Location = New System.Drawing.Point(331, 63)
		Me._labGasTaglio_1.Name = "_labGasTaglio_1"
		Me._labGasTaglio_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGasTaglio_1.Size = New System.Drawing.Size(52, 21)
		Me._labGasTaglio_1.TabIndex = 129
		Me._labGasTaglio_1.Text = "psi"
		Me._labGasTaglio_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labPlasmaTaglio_1.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaTaglio_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaTaglio_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaTaglio_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaTaglio.SetIndex(_labPlasmaTaglio_1, CType(1, Short))
		Me._labPlasmaTaglio_1.Location = New System.Drawing.Point(7, 63)
		Me._labPlasmaTaglio_1.Name = "_labPlasmaTaglio_1"
		Me._labPlasmaTaglio_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaTaglio_1.Size = New System.Drawing.Size(121, 21)
		Me._labPlasmaTaglio_1.TabIndex = 128
		Me._labPlasmaTaglio_1.Text = "Taglio"
		Me._labPlasmaTaglio_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labGasPreflusso_1.BackColor = System.Drawing.SystemColors.Control
		Me._labGasPreflusso_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGasPreflusso_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGasPreflusso_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasPreflusso.SetIndex(_labGasPreflusso_1, CType(1, Short))
		Me._labGasPreflusso_1.Location = New System.Drawing.Point(331, 20)
		Me._labGasPreflusso_1.Name = "_labGasPreflusso_1"
		Me._labGasPreflusso_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGasPreflusso_1.Size = New System.Drawing.Size(52, 21)
		Me._labGasPreflusso_1.TabIndex = 127
		Me._labGasPreflusso_1.Text = "psi"
		Me._labGasPreflusso_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labPlasmaPreflusso_1.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaPreflusso_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaPreflusso_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaPreflusso_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaPreflusso.SetIndex(_labPlasmaPreflusso_1, CType(1, Short))
		Me._labPlasmaPreflusso_1.Location = New System.Drawing.Point(7, 20)
		Me._labPlasmaPreflusso_1.Name = "_labPlasmaPreflusso_1"
		Me._labPlasmaPreflusso_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaPreflusso_1.Size = New System.Drawing.Size(121, 21)
		Me._labPlasmaPreflusso_1.TabIndex = 126
		Me._labPlasmaPreflusso_1.Text = "Preflusso"
		Me._labPlasmaPreflusso_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._tabStripThermal_TabPage1.BackColor = System.Drawing.SystemColors.Control
		Me._tabStripThermal_TabPage1.Controls.Add(_frmGasPlasma_2)
		Me._tabStripThermal_TabPage1.Controls.Add(_frmDatiGenerali_2)
		Me._tabStripThermal_TabPage1.Controls.Add(_frmProcesso_2)
		Me._tabStripThermal_TabPage1.Location = New System.Drawing.Point(4, 34)
		Me._tabStripThermal_TabPage1.Name = "_tabStripThermal_TabPage1"
		Me._tabStripThermal_TabPage1.Size = New System.Drawing.Size(772, 370)
		Me._tabStripThermal_TabPage1.TabIndex = 1
		Me._tabStripThermal_TabPage1.Text = "PLASMA 2"
		Me._frmGasPlasma_2.BackColor = System.Drawing.SystemColors.Control
		Me._frmGasPlasma_2.Controls.Add(_txtPressionePreflusso_2)
		Me._frmGasPlasma_2.Controls.Add(_txtPressioneTaglio_2)
		Me._frmGasPlasma_2.Controls.Add(_txtPressioneProtezione_2)
		Me._frmGasPlasma_2.Controls.Add(_txtGasPreflusso_2)
		Me._frmGasPlasma_2.Controls.Add(_txtGasSchermo_2)
		Me._frmGasPlasma_2.Controls.Add(_txtGasTaglio_2)
		Me._frmGasPlasma_2.Controls.Add(_labPlasmaPreflusso_2)
		Me._frmGasPlasma_2.Controls.Add(_labGasPreflusso_2)
		Me._frmGasPlasma_2.Controls.Add(_labPlasmaTaglio_2)
		Me._frmGasPlasma_2.Controls.Add(_labGasTaglio_2)
		Me._frmGasPlasma_2.Controls.Add(_labPlasmaProtezione_2)
		Me._frmGasPlasma_2.Controls.Add(_labGasSchermo_2)
		Me._frmGasPlasma_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmGasPlasma_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmGasPlasma.SetIndex(_frmGasPlasma_2, CType(2, Short))
		Me._frmGasPlasma_2.Location = New System.Drawing.Point(6, 215)
		Me._frmGasPlasma_2.Name = "_frmGasPlasma_2"
		Me._frmGasPlasma_2.Padding = New System.Windows.Forms.Padding(0)
		Me._frmGasPlasma_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmGasPlasma_2.Size = New System.Drawing.Size(386, 155)
		Me._frmGasPlasma_2.TabIndex = 133
		Me._frmGasPlasma_2.TabStop = False
		Me._frmGasPlasma_2.Text = "Pressione GAS Impostata"
		Me._txtPressionePreflusso_2.AcceptsReturn = True
		Me._txtPressionePreflusso_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressionePreflusso_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressionePreflusso_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressionePreflusso_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressionePreflusso.SetIndex(_txtPressionePreflusso_2, CType(2, Short))
		Me._txtPressionePreflusso_2.Location = New System.Drawing.Point(231, 19)
		Me._txtPressionePreflusso_2.MaxLength = 0
		Me._txtPressionePreflusso_2.Name = "_txtPressionePreflusso_2"
		Me._txtPressionePreflusso_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressionePreflusso_2.Size = New System.Drawing.Size(89, 27)
		Me._txtPressionePreflusso_2.TabIndex = 37
		Me._txtPressionePreflusso_2.Text = "24"
		Me._txtPressionePreflusso_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressioneTaglio_2.AcceptsReturn = True
		Me._txtPressioneTaglio_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressioneTaglio_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressioneTaglio_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressioneTaglio_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressioneTaglio.SetIndex(_txtPressioneTaglio_2, CType(2, Short))
		Me._txtPressioneTaglio_2.Location = New System.Drawing.Point(231, 62)
		Me._txtPressioneTaglio_2.MaxLength = 0
		Me._txtPressioneTaglio_2.Name = "_txtPressioneTaglio_2"
		Me._txtPressioneTaglio_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressioneTaglio_2.Size = New System.Drawing.Size(89, 27)
		Me._txtPressioneTaglio_2.TabIndex = 38
		Me._txtPressioneTaglio_2.Text = "12"
		Me._txtPressioneTaglio_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressioneProtezione_2.AcceptsReturn = True
		Me._txtPressioneProtezione_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressioneProtezione_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressioneProtezione_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressioneProtezione_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressioneProtezione.SetIndex(_txtPressioneProtezione_2, CType(2, Short))
		Me._txtPressioneProtezione_2.Location = New System.Drawing.Point(231, 105)
		Me._txtPressioneProtezione_2.MaxLength = 0
		Me._txtPressioneProtezione_2.Name = "_txtPressioneProtezione_2"
		Me._txtPressioneProtezione_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressioneProtezione_2.Size = New System.Drawing.Size(89, 27)
		Me._txtPressioneProtezione_2.TabIndex = 39
		Me._txtPressioneProtezione_2.Text = "27"
		Me._txtPressioneProtezione_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGasPreflusso_2.AcceptsReturn = True
		Me._txtGasPreflusso_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasPreflusso_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasPreflusso_2.Enabled = False
		Me._txtGasPreflusso_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasPreflusso_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasPreflusso.SetIndex(_txtGasPreflusso_2, CType(2, Short))
		Me._txtGasPreflusso_2.Location = New System.Drawing.Point(139, 19)
		Me._txtGasPreflusso_2.MaxLength = 0
		Me._txtGasPreflusso_2.Name = "_txtGasPreflusso_2"
		Me._txtGasPreflusso_2.ReadOnly = True
		Me._txtGasPreflusso_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasPreflusso_2.Size = New System.Drawing.Size(89, 27)
		Me._txtGasPreflusso_2.TabIndex = 136
		Me._txtGasPreflusso_2.TabStop = False
		Me._txtGasPreflusso_2.Text = "N2"
		Me._txtGasPreflusso_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGasSchermo_2.AcceptsReturn = True
		Me._txtGasSchermo_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasSchermo_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasSchermo_2.Enabled = False
		Me._txtGasSchermo_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasSchermo_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasSchermo.SetIndex(_txtGasSchermo_2, CType(2, Short))
		Me._txtGasSchermo_2.Location = New System.Drawing.Point(139, 105)
		Me._txtGasSchermo_2.MaxLength = 0
		Me._txtGasSchermo_2.Name = "_txtGasSchermo_2"
		Me._txtGasSchermo_2.ReadOnly = True
		Me._txtGasSchermo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasSchermo_2.Size = New System.Drawing.Size(89, 27)
		Me._txtGasSchermo_2.TabIndex = 135
		Me._txtGasSchermo_2.TabStop = False
		Me._txtGasSchermo_2.Text = "H2O"
		Me._txtGasSchermo_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGasTaglio_2.AcceptsReturn = True
		Me._txtGasTaglio_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasTaglio_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasTaglio_2.Enabled = False
		Me._txtGasTaglio_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasTaglio_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasTaglio.SetIndex(_txtGasTaglio_2, CType(2, Short))
		Me._txtGasTaglio_2.Location = New System.Drawing.Point(139, 62)
		Me._txtGasTaglio_2.MaxLength = 0
		Me._txtGasTaglio_2.Name = "_txtGasTaglio_2"
		Me._txtGasTaglio_2.ReadOnly = True
		Me._txtGasTaglio_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasTaglio_2.Size = New System.Drawing.Size(89, 27)
		Me._txtGasTaglio_2.TabIndex = 134
		Me._txtGasTaglio_2.TabStop = False
		Me._txtGasTaglio_2.Text = "N2"
		Me._txtGasTaglio_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._labPlasmaPreflusso_2.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaPreflusso_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaPreflusso_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaPreflusso_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaPreflusso.SetIndex(_labPlasmaPreflusso_2, CType(2, Short))
		Me._labPlasmaPreflusso_2.Location = New System.Drawing.Point(7, 20)
		Me._labPlasmaPreflusso_2.Name = "_labPlasmaPreflusso_2"
		Me._labPlasmaPreflusso_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaPreflusso_2.Size = New System.Drawing.Size(121, 21)
		Me._labPlasmaPreflusso_2.TabIndex = 142
		Me._labPlasmaPreflusso_2.Text = "Preflusso"
		Me._labPlasmaPreflusso_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labGasPreflusso_2.BackColor = System.Drawing.SystemColors.Control
		Me._labGasPreflusso_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGasPreflusso_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGasPreflusso_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasPreflusso.SetIndex(_labGasPreflusso_2, CType(2, Short))
		Me._labGasPreflusso_2.Location = New System.Drawing.Point(331, 20)
		Me._labGasPreflusso_2.Name = "_labGasPreflusso_2"
		Me._labGasPreflusso_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGasPreflusso_2.Size = New System.Drawing.Size(52, 21)
		Me._labGasPreflusso_2.TabIndex = 141
		Me._labGasPreflusso_2.Text = "psi"
		Me._labGasPreflusso_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labPlasmaTaglio_2.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaTaglio_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaTaglio_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaTaglio_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaTaglio.SetIndex(_labPlasmaTaglio_2, CType(2, Short))
		Me._labPlasmaTaglio_2.Location = New System.Drawing.Point(7, 63)
		Me._labPlasmaTaglio_2.Name = "_labPlasmaTaglio_2"
		Me._labPlasmaTaglio_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaTaglio_2.Size = New System.Drawing.Size(121, 21)
		Me._labPlasmaTaglio_2.TabIndex = 140
		Me._labPlasmaTaglio_2.Text = "Taglio"
		Me._labPlasmaTaglio_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labGasTaglio_2.BackColor = System.Drawing.SystemColors.Control
		Me._labGasTaglio_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGasTaglio_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGasTaglio_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasTaglio.SetIndex(_labGasTaglio_2, CType(2, Short))
		Me._labGasTaglio_2.Location = New System.Drawing.Point(331, 63)
		Me._labGasTaglio_2.Name = "_labGasTaglio_2"
		Me._labGasTaglio_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGasTaglio_2.Size = New System.Drawing.Size(52, 21)
		Me._labGasTaglio_2.TabIndex = 139
		Me._labGasTaglio_2.Text = "psi"
		Me._labGasTaglio_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labPlasmaProtezione_2.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaProtezione_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaProtezione_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaProtezione_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaProtezione.SetIndex(_labPlasmaProtezione_2, CType(2, Short))
		Me._labPlasmaProtezione_2.Location = New System.Drawing.Point(7, 106)
		Me._labPlasmaProtezione_2.Name = "_labPlasmaProtezione_2"
		Me._labPlasmaProtezione_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaProtezione_2.Size = New System.Drawing.Size(121, 21)
		Me._labPlasmaProtezione_2.TabIndex = 138
		Me._labPlasmaProtezione_2.Text = "Schermo"
		Me._labPlasmaProtezione_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labGasSchermo_2.BackColor = System.Drawing.SystemColors.Control
		Me._labGasSchermo_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGasSchermo_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGasSchermo_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasSchermo.SetIndex(_labGasSchermo_2, CType(2, Short))
		Me._labGasSchermo_2.Location = New System.Drawing.Point(331, 106)
		Me._labGasSchermo_2.Name = "_labGasSchermo_2"
	End Sub
#End Region 
End Class
