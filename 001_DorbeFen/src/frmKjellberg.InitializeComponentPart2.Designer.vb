Partial Class frmKjellberg
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		Me._frmDatiGenerali_1.Controls.Add(_labRitardoSfondamento_1)
		Me._frmDatiGenerali_1.Controls.Add(_Label1_1)
		Me._frmDatiGenerali_1.Controls.Add(_txtAltezzaTaglio_1)
		Me._frmDatiGenerali_1.Controls.Add(_labRitardoInserzioneHCS_1)
		Me._frmDatiGenerali_1.Controls.Add(_txtRitardoInserzioneHCS_1)
		Me._frmDatiGenerali_1.Controls.Add(_labRitardoMovimentoHCS_1)
		Me._frmDatiGenerali_1.Controls.Add(_txtRitardoMovimentoHCS_1)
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
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Location = New System.Drawing.Point(340, 51)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(43, 21)
		Me.Label12.TabIndex = 262
		Me.Label12.Text = "mm"
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(340, 144)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(40, 21)
		Me.Label8.TabIndex = 261
		Me.Label8.Text = "sec"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(340, 175)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(43, 21)
		Me.Label4.TabIndex = 260
		Me.Label4.Text = "mm"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._txtVelocita_1.AcceptsReturn = True
		Me._txtVelocita_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtVelocita_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtVelocita_1.Enabled = False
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
		Me._txtKerf_1.Enabled = False
		Me._txtKerf_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtKerf_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtKerf.SetIndex(_txtKerf_1, CType(1, Short))
		Me._txtKerf_1.Location = New System.Drawing.Point(249, 45)
		Me._txtKerf_1.MaxLength = 0
		Me._txtKerf_1.Name = "_txtKerf_1"
		Me._txtKerf_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtKerf_1.Size = New System.Drawing.Size(90, 27)
		Me._txtKerf_1.TabIndex = 19
		Me._txtKerf_1.Text = "000000"
		Me._txtKerf_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtRitardoSfondamento_1.AcceptsReturn = True
		Me._txtRitardoSfondamento_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtRitardoSfondamento_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtRitardoSfondamento_1.Enabled = False
		Me._txtRitardoSfondamento_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoSfondamento_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoSfondamento.SetIndex(_txtRitardoSfondamento_1, CType(1, Short))
		Me._txtRitardoSfondamento_1.Location = New System.Drawing.Point(249, 76)
		Me._txtRitardoSfondamento_1.MaxLength = 0
		Me._txtRitardoSfondamento_1.Name = "_txtRitardoSfondamento_1"
		Me._txtRitardoSfondamento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtRitardoSfondamento_1.Size = New System.Drawing.Size(90, 27)
		Me._txtRitardoSfondamento_1.TabIndex = 20
		Me._txtRitardoSfondamento_1.Text = "000000"
		Me._txtRitardoSfondamento_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtCorrenteSpigolo_1.AcceptsReturn = True
		Me._txtCorrenteSpigolo_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtCorrenteSpigolo_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCorrenteSpigolo_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCorrenteSpigolo_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCorrenteSpigolo.SetIndex(_txtCorrenteSpigolo_1, CType(1, Short))
		Me._txtCorrenteSpigolo_1.Location = New System.Drawing.Point(249, 324)
		Me._txtCorrenteSpigolo_1.MaxLength = 0
		Me._txtCorrenteSpigolo_1.Name = "_txtCorrenteSpigolo_1"
		Me._txtCorrenteSpigolo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCorrenteSpigolo_1.Size = New System.Drawing.Size(90, 27)
		Me._txtCorrenteSpigolo_1.TabIndex = 23
		Me._txtCorrenteSpigolo_1.Text = "000000"
		Me._txtCorrenteSpigolo_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtAltezzaSfondamento_1.AcceptsReturn = True
		Me._txtAltezzaSfondamento_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaSfondamento_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaSfondamento_1.Enabled = False
		Me._txtAltezzaSfondamento_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaSfondamento_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaSfondamento.SetIndex(_txtAltezzaSfondamento_1, CType(1, Short))
		Me._txtAltezzaSfondamento_1.Location = New System.Drawing.Point(249, 231)
		Me._txtAltezzaSfondamento_1.MaxLength = 0
		Me._txtAltezzaSfondamento_1.Name = "_txtAltezzaSfondamento_1"
		Me._txtAltezzaSfondamento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaSfondamento_1.Size = New System.Drawing.Size(90, 27)
		Me._txtAltezzaSfondamento_1.TabIndex = 24
		Me._txtAltezzaSfondamento_1.Text = "000000"
		Me._txtAltezzaSfondamento_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtAltezzaInnesco_1.AcceptsReturn = True
		Me._txtAltezzaInnesco_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaInnesco_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaInnesco_1.Enabled = False
		Me._txtAltezzaInnesco_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaInnesco_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaInnesco.SetIndex(_txtAltezzaInnesco_1, CType(1, Short))
		Me._txtAltezzaInnesco_1.Location = New System.Drawing.Point(249, 200)
		Me._txtAltezzaInnesco_1.MaxLength = 0
		Me._txtAltezzaInnesco_1.Name = "_txtAltezzaInnesco_1"
		Me._txtAltezzaInnesco_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaInnesco_1.Size = New System.Drawing.Size(90, 27)
		Me._txtAltezzaInnesco_1.TabIndex = 25
		Me._txtAltezzaInnesco_1.Text = "000000"
		Me._txtAltezzaInnesco_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtTensioneArco_1.AcceptsReturn = True
		Me._txtTensioneArco_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtTensioneArco_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTensioneArco_1.Enabled = False
		Me._txtTensioneArco_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTensioneArco_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTensioneArco.SetIndex(_txtTensioneArco_1, CType(1, Short))
		Me._txtTensioneArco_1.Location = New System.Drawing.Point(249, 262)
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
		Me._txtCorrenteArco_1.Enabled = False
		Me._txtCorrenteArco_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCorrenteArco_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCorrenteArco.SetIndex(_txtCorrenteArco_1, CType(1, Short))
		Me._txtCorrenteArco_1.Location = New System.Drawing.Point(249, 293)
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
		Me._labVelocita_1.Location = New System.Drawing.Point(4, 21)
		Me._labVelocita_1.Name = "_labVelocita_1"
		Me._labVelocita_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labVelocita_1.Size = New System.Drawing.Size(242, 20)
		Me._labVelocita_1.TabIndex = 121
		Me._labVelocita_1.Text = "AF Velocità di Taglio"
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
		Me._labKerf_1.Text = "AG Kerf"
		Me._labKerf_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label19_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label19_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label19_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label19_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.SetIndex(_Label19_0, CType(0, Short))
		Me._Label19_0.Location = New System.Drawing.Point(340, 299)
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
		Me._labCorrenteArco_1.Location = New System.Drawing.Point(4, 299)
		Me._labCorrenteArco_1.Name = "_labCorrenteArco_1"
		Me._labCorrenteArco_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteArco_1.Size = New System.Drawing.Size(242, 20)
		Me._labCorrenteArco_1.TabIndex = 118
		Me._labCorrenteArco_1.Text = "D Corrente Arco"
		Me._labCorrenteArco_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label17_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label17_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label17_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label17_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.SetIndex(_Label17_1, CType(1, Short))
		Me._Label17_1.Location = New System.Drawing.Point(340, 268)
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
		Me._labTensioneArco_1.Location = New System.Drawing.Point(4, 268)
		Me._labTensioneArco_1.Name = "_labTensioneArco_1"
		Me._labTensioneArco_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTensioneArco_1.Size = New System.Drawing.Size(242, 20)
		Me._labTensioneArco_1.TabIndex = 116
		Me._labTensioneArco_1.Text = "AE Tensione Arco"
		Me._labTensioneArco_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label15_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label15_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label15_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label15_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.SetIndex(_Label15_1, CType(1, Short))
		Me._Label15_1.Location = New System.Drawing.Point(340, 206)
		Me._Label15_1.Name = "_Label15_1"
		Me._Label15_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label15_1.Size = New System.Drawing.Size(43, 21)
		Me._Label15_1.TabIndex = 115
		Me._Label15_1.Text = "mm"
		Me._Label15_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labAltezzaInnesco_1.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaInnesco_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaInnesco_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaInnesco_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaInnesco.SetIndex(_labAltezzaInnesco_1, CType(1, Short))
		Me._labAltezzaInnesco_1.Location = New System.Drawing.Point(4, 206)
		Me._labAltezzaInnesco_1.Name = "_labAltezzaInnesco_1"
		Me._labAltezzaInnesco_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaInnesco_1.Size = New System.Drawing.Size(242, 20)
		Me._labAltezzaInnesco_1.TabIndex = 114
		Me._labAltezzaInnesco_1.Text = "AA - Altezza Trasferimento Arco"
		Me._labAltezzaInnesco_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labAltezzaTaglio_1.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaTaglio_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaTaglio_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaTaglio_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaTaglio.SetIndex(_labAltezzaTaglio_1, CType(1, Short))
		Me._labAltezzaTaglio_1.Location = New System.Drawing.Point(4, 175)
		Me._labAltezzaTaglio_1.Name = "_labAltezzaTaglio_1"
		Me._labAltezzaTaglio_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaTaglio_1.Size = New System.Drawing.Size(242, 20)
		Me._labAltezzaTaglio_1.TabIndex = 120
		Me._labAltezzaTaglio_1.Text = "AB - Altezza Taglio"
		Me._labAltezzaTaglio_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label13_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label13_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label13_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label13_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.SetIndex(_Label13_1, CType(1, Short))
		Me._Label13_1.Location = New System.Drawing.Point(340, 237)
		Me._Label13_1.Name = "_Label13_1"
		Me._Label13_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label13_1.Size = New System.Drawing.Size(43, 21)
		Me._Label13_1.TabIndex = 113
		Me._Label13_1.Text = "mm"
		Me._Label13_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labAltezzaSfondamento_1.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaSfondamento_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaSfondamento_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaSfondamento_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaSfondamento.SetIndex(_labAltezzaSfondamento_1, CType(1, Short))
		Me._labAltezzaSfondamento_1.Location = New System.Drawing.Point(4, 237)
		Me._labAltezzaSfondamento_1.Name = "_labAltezzaSfondamento_1"
		Me._labAltezzaSfondamento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaSfondamento_1.Size = New System.Drawing.Size(242, 20)
		Me._labAltezzaSfondamento_1.TabIndex = 112
		Me._labAltezzaSfondamento_1.Text = "AI - Altezza per Sfondamento"
		Me._labAltezzaSfondamento_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label11_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label11_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(_Label11_1, CType(1, Short))
		Me._Label11_1.Location = New System.Drawing.Point(340, 330)
		Me._Label11_1.Name = "_Label11_1"
		Me._Label11_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_1.Size = New System.Drawing.Size(43, 21)
		Me._Label11_1.TabIndex = 111
		Me._Label11_1.Text = "%"
		Me._Label11_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labCorrenteSpigolo_1.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteSpigolo_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteSpigolo_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteSpigolo_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteSpigolo.SetIndex(_labCorrenteSpigolo_1, CType(1, Short))
		Me._labCorrenteSpigolo_1.Location = New System.Drawing.Point(4, 330)
		Me._labCorrenteSpigolo_1.Name = "_labCorrenteSpigolo_1"
		Me._labCorrenteSpigolo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteSpigolo_1.Size = New System.Drawing.Size(242, 20)
		Me._labCorrenteSpigolo_1.TabIndex = 110
		Me._labCorrenteSpigolo_1.Text = "AV - Corrente di spigolo"
		Me._labCorrenteSpigolo_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label9_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(_Label9_1, CType(1, Short))
		Me._Label9_1.Location = New System.Drawing.Point(340, 113)
		Me._Label9_1.Name = "_Label9_1"
		Me._Label9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_1.Size = New System.Drawing.Size(40, 21)
		Me._Label9_1.TabIndex = 109
		Me._Label9_1.Text = "sec"
		Me._Label9_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Label7_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label7_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label7_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(_Label7_1, CType(1, Short))
		Me._Label7_1.Location = New System.Drawing.Point(340, 82)
		Me._Label7_1.Name = "_Label7_1"
		Me._Label7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_1.Size = New System.Drawing.Size(43, 21)
		Me._Label7_1.TabIndex = 107
		Me._Label7_1.Text = "sec"
		Me._Label7_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labRitardoSfondamento_1.BackColor = System.Drawing.SystemColors.Control
		Me._labRitardoSfondamento_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labRitardoSfondamento_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labRitardoSfondamento_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labRitardoSfondamento.SetIndex(_labRitardoSfondamento_1, CType(1, Short))
		Me._labRitardoSfondamento_1.Location = New System.Drawing.Point(4, 82)
		Me._labRitardoSfondamento_1.Name = "_labRitardoSfondamento_1"
		Me._labRitardoSfondamento_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labRitardoSfondamento_1.Size = New System.Drawing.Size(242, 20)
		Me._labRitardoSfondamento_1.TabIndex = 104
		Me._labRitardoSfondamento_1.Text = "AD - Tempo di Sfondamento"
		Me._labRitardoSfondamento_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(_Label1_1, CType(1, Short))
		Me._Label1_1.Location = New System.Drawing.Point(340, 20)
		Me._Label1_1.Name = "_Label1_1"
		Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_1.Size = New System.Drawing.Size(43, 21)
		Me._Label1_1.TabIndex = 102
		Me._Label1_1.Text = "mm/'"
		Me._Label1_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._txtAltezzaTaglio_1.AcceptsReturn = True
		Me._txtAltezzaTaglio_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaTaglio_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaTaglio_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTaglio_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaTaglio.SetIndex(_txtAltezzaTaglio_1, CType(1, Short))
		Me._txtAltezzaTaglio_1.Location = New System.Drawing.Point(249, 169)
		Me._txtAltezzaTaglio_1.Name = "_txtAltezzaTaglio_1"
		Me._txtAltezzaTaglio_1.Size = New System.Drawing.Size(90, 27)
		Me._txtAltezzaTaglio_1.TabIndex = 259
		Me._txtAltezzaTaglio_1.Text = "000000"
		Me._txtAltezzaTaglio_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._labRitardoInserzioneHCS_1.BackColor = System.Drawing.SystemColors.Control
		Me._labRitardoInserzioneHCS_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labRitardoInserzioneHCS_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labRitardoInserzioneHCS_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labRitardoInserzioneHCS.SetIndex(_labRitardoInserzioneHCS_1, CType(1, Short))
		Me._labRitardoInserzioneHCS_1.Location = New System.Drawing.Point(4, 113)
		Me._labRitardoInserzioneHCS_1.Name = "_labRitardoInserzioneHCS_1"
		Me._labRitardoInserzioneHCS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labRitardoInserzioneHCS_1.Size = New System.Drawing.Size(242, 20)
		Me._labRitardoInserzioneHCS_1.TabIndex = 108
		Me._labRitardoInserzioneHCS_1.Text = "AU - Ritardo Inserzione HCS"
		Me._labRitardoInserzioneHCS_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._txtRitardoInserzioneHCS_1.AcceptsReturn = True
		Me._txtRitardoInserzioneHCS_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtRitardoInserzioneHCS_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtRitardoInserzioneHCS_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoInserzioneHCS_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoInserzioneHCS.SetIndex(_txtRitardoInserzioneHCS_1, CType(1, Short))
		Me._txtRitardoInserzioneHCS_1.Location = New System.Drawing.Point(249, 107)
		Me._txtRitardoInserzioneHCS_1.MaxLength = 0
		Me._txtRitardoInserzioneHCS_1.Name = "_txtRitardoInserzioneHCS_1"
		Me._txtRitardoInserzioneHCS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtRitardoInserzioneHCS_1.Size = New System.Drawing.Size(90, 27)
		Me._txtRitardoInserzioneHCS_1.TabIndex = 22
		Me._txtRitardoInserzioneHCS_1.Text = "000000"
		Me._txtRitardoInserzioneHCS_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._labRitardoMovimentoHCS_1.BackColor = System.Drawing.SystemColors.Control
		Me._labRitardoMovimentoHCS_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labRitardoMovimentoHCS_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labRitardoMovimentoHCS_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labRitardoMovimentoHCS.SetIndex(_labRitardoMovimentoHCS_1, CType(1, Short))
		Me._labRitardoMovimentoHCS_1.Location = New System.Drawing.Point(4, 144)
		Me._labRitardoMovimentoHCS_1.Name = "_labRitardoMovimentoHCS_1"
		Me._labRitardoMovimentoHCS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labRitardoMovimentoHCS_1.Size = New System.Drawing.Size(242, 20)
		Me._labRitardoMovimentoHCS_1.TabIndex = 108
		Me._labRitardoMovimentoHCS_1.Text = "AV - Ritardo Movimento HCS"
		Me._labRitardoMovimentoHCS_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._txtRitardoMovimentoHCS_1.AcceptsReturn = True
		Me._txtRitardoMovimentoHCS_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtRitardoMovimentoHCS_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtRitardoMovimentoHCS_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoMovimentoHCS_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoMovimentoHCS.SetIndex(_txtRitardoMovimentoHCS_1, CType(1, Short))
		Me._txtRitardoMovimentoHCS_1.Location = New System.Drawing.Point(249, 138)
		Me._txtRitardoMovimentoHCS_1.MaxLength = 0
		Me._txtRitardoMovimentoHCS_1.Name = "_txtRitardoMovimentoHCS_1"
		Me._txtRitardoMovimentoHCS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtRitardoMovimentoHCS_1.Size = New System.Drawing.Size(90, 27)
		Me._txtRitardoMovimentoHCS_1.TabIndex = 22
		Me._txtRitardoMovimentoHCS_1.Text = "000000"
		Me._txtRitardoMovimentoHCS_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._frmGasPlasma_1.BackColor = System.Drawing.SystemColors.Control
		Me._frmGasPlasma_1.Controls.Add(Label21)
		Me._frmGasPlasma_1.Controls.Add(Label20)
		Me._frmGasPlasma_1.Controls.Add(Label18)
		Me._frmGasPlasma_1.Controls.Add(Label16)
		Me._frmGasPlasma_1.Controls.Add(Label14)
		Me._frmGasPlasma_1.Controls.Add(_txtGasPG2_1)
		Me._frmGasPlasma_1.Controls.Add(_txtGasPG3_1)
		Me._frmGasPlasma_1.Controls.Add(_txtGasPG1_1)
		Me._frmGasPlasma_1.Controls.Add(_txtPressionePG3_1)
		Me._frmGasPlasma_1.Controls.Add(_txtPressionePG2_1)
		Me._frmGasPlasma_1.Controls.Add(_txtPressionePG1_1)
		Me._frmGasPlasma_1.Controls.Add(_labPlasmaPG3_1)
		Me._frmGasPlasma_1.Controls.Add(_labPlasmaPG2_1)
		Me._frmGasPlasma_1.Controls.Add(_labPlasmaPG1_1)
		Me._frmGasPlasma_1.Controls.Add(_labPlasmaWG1_1)
		Me._frmGasPlasma_1.Controls.Add(_labPlasmaWG2_1)
		Me._frmGasPlasma_1.Controls.Add(_txtGasWG1_1)
		Me._frmGasPlasma_1.Controls.Add(_txtGasWG2_1)
		Me._frmGasPlasma_1.Controls.Add(_txtPressioneWG1_1)
		Me._frmGasPlasma_1.Controls.Add(_txtPressioneWG2_1)
		Me._frmGasPlasma_1.Controls.Add(_labIgnitionGasZG_1)
		Me._frmGasPlasma_1.Controls.Add(_txtIgnitionGasZG_1)
		Me._frmGasPlasma_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmGasPlasma_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmGasPlasma.SetIndex(_frmGasPlasma_1, CType(1, Short))
		Me._frmGasPlasma_1.Location = New System.Drawing.Point(6, 158)
		Me._frmGasPlasma_1.Name = "_frmGasPlasma_1"
		Me._frmGasPlasma_1.Padding = New System.Windows.Forms.Padding(0)
		Me._frmGasPlasma_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmGasPlasma_1.Size = New System.Drawing.Size(387, 212)
		Me._frmGasPlasma_1.TabIndex = 122
		Me._frmGasPlasma_1.TabStop = False
		Me._frmGasPlasma_1.Text = "Pressione GAS Impostata"
		Me._txtGasPG2_1.AcceptsReturn = True
		Me._txtGasPG2_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasPG2_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasPG2_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasPG2_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasPG2.SetIndex(_txtGasPG2_1, CType(1, Short))
		Me._txtGasPG2_1.Location = New System.Drawing.Point(134, 45)
		Me._txtGasPG2_1.MaxLength = 0
		Me._txtGasPG2_1.Name = "_txtGasPG2_1"
		Me._txtGasPG2_1.ReadOnly = True
		Me._txtGasPG2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasPG2_1.Size = New System.Drawing.Size(94, 27)
		Me._txtGasPG2_1.TabIndex = 125
		Me._txtGasPG2_1.TabStop = False
		Me._txtGasPG2_1.Text = "N2"
		Me._txtGasPG2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGasPG3_1.AcceptsReturn = True
		Me._txtGasPG3_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasPG3_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasPG3_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasPG3_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasPG3.SetIndex(_txtGasPG3_1, CType(1, Short))
		Me._txtGasPG3_1.Location = New System.Drawing.Point(134, 75)
		Me._txtGasPG3_1.MaxLength = 0
		Me._txtGasPG3_1.Name = "_txtGasPG3_1"
		Me._txtGasPG3_1.ReadOnly = True
		Me._txtGasPG3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasPG3_1.Size = New System.Drawing.Size(94, 27)
		Me._txtGasPG3_1.TabIndex = 124
		Me._txtGasPG3_1.TabStop = False
		Me._txtGasPG3_1.Text = "H2O"
		Me._txtGasPG3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGasPG1_1.AcceptsReturn = True
		Me._txtGasPG1_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasPG1_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasPG1_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasPG1_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasPG1.SetIndex(_txtGasPG1_1, CType(1, Short))
		Me._txtGasPG1_1.Location = New System.Drawing.Point(134, 15)
		Me._txtGasPG1_1.MaxLength = 0
		Me._txtGasPG1_1.Name = "_txtGasPG1_1"
		Me._txtGasPG1_1.ReadOnly = True
		Me._txtGasPG1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasPG1_1.Size = New System.Drawing.Size(94, 27)
		Me._txtGasPG1_1.TabIndex = 123
		Me._txtGasPG1_1.TabStop = False
		Me._txtGasPG1_1.Text = "N2"
		Me._txtGasPG1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressionePG3_1.AcceptsReturn = True
		Me._txtPressionePG3_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressionePG3_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressionePG3_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressionePG3_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressionePG3.SetIndex(_txtPressionePG3_1, CType(1, Short))
		Me._txtPressionePG3_1.Location = New System.Drawing.Point(231, 75)
		Me._txtPressionePG3_1.MaxLength = 0
		Me._txtPressionePG3_1.Name = "_txtPressionePG3_1"
		Me._txtPressionePG3_1.ReadOnly = True
		Me._txtPressionePG3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressionePG3_1.Size = New System.Drawing.Size(81, 27)
		Me._txtPressionePG3_1.TabIndex = 17
		Me._txtPressionePG3_1.Text = "17"
		Me._txtPressionePG3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressionePG2_1.AcceptsReturn = True
		Me._txtPressionePG2_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressionePG2_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressionePG2_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressionePG2_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressionePG2.SetIndex(_txtPressionePG2_1, CType(1, Short))
		Me._txtPressionePG2_1.Location = New System.Drawing.Point(231, 45)
		Me._txtPressionePG2_1.MaxLength = 0
		Me._txtPressionePG2_1.Name = "_txtPressionePG2_1"
		Me._txtPressionePG2_1.ReadOnly = True
		Me._txtPressionePG2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressionePG2_1.Size = New System.Drawing.Size(81, 27)
		Me._txtPressionePG2_1.TabIndex = 16
		Me._txtPressionePG2_1.Text = "12"
		Me._txtPressionePG2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressionePG1_1.AcceptsReturn = True
		Me._txtPressionePG1_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressionePG1_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressionePG1_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressionePG1_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressionePG1.SetIndex(_txtPressionePG1_1, CType(1, Short))
		Me._txtPressionePG1_1.Location = New System.Drawing.Point(231, 15)
		Me._txtPressionePG1_1.MaxLength = 0
		Me._txtPressionePG1_1.Name = "_txtPressionePG1_1"
		Me._txtPressionePG1_1.ReadOnly = True
		Me._txtPressionePG1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressionePG1_1.Size = New System.Drawing.Size(81, 27)
		Me._txtPressionePG1_1.TabIndex = 15
		Me._txtPressionePG1_1.Text = "14"
		Me._txtPressionePG1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._labPlasmaPG3_1.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaPG3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaPG3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaPG3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaPG3.SetIndex(_labPlasmaPG3_1, CType(1, Short))
		Me._labPlasmaPG3_1.Location = New System.Drawing.Point(7, 75)
		Me._labPlasmaPG3_1.Name = "_labPlasmaPG3_1"
		Me._labPlasmaPG3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaPG3_1.Size = New System.Drawing.Size(123, 21)
		Me._labPlasmaPG3_1.TabIndex = 130
		Me._labPlasmaPG3_1.Text = "N W PG3"
		Me._labPlasmaPG3_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labPlasmaPG2_1.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaPG2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaPG2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaPG2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaPG2.SetIndex(_labPlasmaPG2_1, CType(1, Short))
		Me._labPlasmaPG2_1.Location = New System.Drawing.Point(7, 45)
		Me._labPlasmaPG2_1.Name = "_labPlasmaPG2_1"
		Me._labPlasmaPG2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaPG2_1.Size = New System.Drawing.Size(123, 21)
		Me._labPlasmaPG2_1.TabIndex = 128
		Me._labPlasmaPG2_1.Text = "M V PG2"
		Me._labPlasmaPG2_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labPlasmaPG1_1.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaPG1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaPG1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaPG1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaPG1.SetIndex(_labPlasmaPG1_1, CType(1, Short))
		Me._labPlasmaPG1_1.Location = New System.Drawing.Point(7, 15)
		Me._labPlasmaPG1_1.Name = "_labPlasmaPG1_1"
		Me._labPlasmaPG1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaPG1_1.Size = New System.Drawing.Size(123, 21)
		Me._labPlasmaPG1_1.TabIndex = 126
		Me._labPlasmaPG1_1.Text = "L U PG1"
		Me._labPlasmaPG1_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labPlasmaWG1_1.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaWG1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaWG1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaWG1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaWG1.SetIndex(_labPlasmaWG1_1, CType(1, Short))
		Me._labPlasmaWG1_1.Location = New System.Drawing.Point(7, 115)
		Me._labPlasmaWG1_1.Name = "_labPlasmaWG1_1"
		Me._labPlasmaWG1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaWG1_1.Size = New System.Drawing.Size(123, 21)
		Me._labPlasmaWG1_1.TabIndex = 253
		Me._labPlasmaWG1_1.Text = "O X WG1"
		Me._labPlasmaWG1_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labPlasmaWG2_1.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaWG2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaWG2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaWG2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaWG2.SetIndex(_labPlasmaWG2_1, CType(1, Short))
		Me._labPlasmaWG2_1.Location = New System.Drawing.Point(7, 145)
		Me._labPlasmaWG2_1.Name = "_labPlasmaWG2_1"
		Me._labPlasmaWG2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaWG2_1.Size = New System.Drawing.Size(123, 21)
		Me._labPlasmaWG2_1.TabIndex = 256
		Me._labPlasmaWG2_1.Text = "P Y WG2"
		Me._labPlasmaWG2_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._txtGasWG1_1.AcceptsReturn = True
		Me._txtGasWG1_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasWG1_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasWG1_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasWG1_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasWG1.SetIndex(_txtGasWG1_1, CType(1, Short))
		Me._txtGasWG1_1.Location = New System.Drawing.Point(134, 115)
		Me._txtGasWG1_1.MaxLength = 0
		Me._txtGasWG1_1.Name = "_txtGasWG1_1"
		Me._txtGasWG1_1.ReadOnly = True
		Me._txtGasWG1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasWG1_1.Size = New System.Drawing.Size(94, 27)
		Me._txtGasWG1_1.TabIndex = 254
		Me._txtGasWG1_1.TabStop = False
		Me._txtGasWG1_1.Text = "Air"
		Me._txtGasWG1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGasWG2_1.AcceptsReturn = True
		Me._txtGasWG2_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasWG2_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasWG2_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasWG2_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasWG2.SetIndex(_txtGasWG2_1, CType(1, Short))
		Me._txtGasWG2_1.Location = New System.Drawing.Point(134, 145)
		Me._txtGasWG2_1.MaxLength = 0
		Me._txtGasWG2_1.Name = "_txtGasWG2_1"
		Me._txtGasWG2_1.ReadOnly = True
		Me._txtGasWG2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasWG2_1.Size = New System.Drawing.Size(94, 27)
		Me._txtGasWG2_1.TabIndex = 257
		Me._txtGasWG2_1.TabStop = False
		Me._txtGasWG2_1.Text = "H2"
		Me._txtGasWG2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressioneWG1_1.AcceptsReturn = True
		Me._txtPressioneWG1_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressioneWG1_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressioneWG1_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressioneWG1_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressioneWG1.SetIndex(_txtPressioneWG1_1, CType(1, Short))
		Me._txtPressioneWG1_1.Location = New System.Drawing.Point(231, 115)
		Me._txtPressioneWG1_1.MaxLength = 0
		Me._txtPressioneWG1_1.Name = "_txtPressioneWG1_1"
		Me._txtPressioneWG1_1.ReadOnly = True
		Me._txtPressioneWG1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressioneWG1_1.Size = New System.Drawing.Size(81, 27)
		Me._txtPressioneWG1_1.TabIndex = 255
		Me._txtPressioneWG1_1.Text = "11"
		Me._txtPressioneWG1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressioneWG2_1.AcceptsReturn = True
		Me._txtPressioneWG2_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressioneWG2_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressioneWG2_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressioneWG2_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressioneWG2.SetIndex(_txtPressioneWG2_1, CType(1, Short))
		Me._txtPressioneWG2_1.Location = New System.Drawing.Point(231, 145)
		Me._txtPressioneWG2_1.MaxLength = 0
		Me._txtPressioneWG2_1.Name = "_txtPressioneWG2_1"
		Me._txtPressioneWG2_1.ReadOnly = True
		Me._txtPressioneWG2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressioneWG2_1.Size = New System.Drawing.Size(81, 27)
		Me._txtPressioneWG2_1.TabIndex = 258
		Me._txtPressioneWG2_1.Text = "12"
		Me._txtPressioneWG2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._labIgnitionGasZG_1.BackColor = System.Drawing.SystemColors.Control
		Me._labIgnitionGasZG_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._labIgnitionGasZG_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labIgnitionGasZG_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labIgnitionGasZG.SetIndex(_labIgnitionGasZG_1, CType(1, Short))
		Me._labIgnitionGasZG_1.Location = New System.Drawing.Point(7, 182)
		Me._labIgnitionGasZG_1.Name = "_labIgnitionGasZG_1"
		Me._labIgnitionGasZG_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labIgnitionGasZG_1.Size = New System.Drawing.Size(123, 21)
		Me._labIgnitionGasZG_1.TabIndex = 256
		Me._labIgnitionGasZG_1.Text = "AP ZG"
		Me._labIgnitionGasZG_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._txtIgnitionGasZG_1.AcceptsReturn = True
		Me._txtIgnitionGasZG_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtIgnitionGasZG_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtIgnitionGasZG_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtIgnitionGasZG_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtIgnitionGasZG.SetIndex(_txtIgnitionGasZG_1, CType(1, Short))
		Me._txtIgnitionGasZG_1.Location = New System.Drawing.Point(134, 182)
		Me._txtIgnitionGasZG_1.MaxLength = 0
		Me._txtIgnitionGasZG_1.Name = "_txtIgnitionGasZG_1"
		Me._txtIgnitionGasZG_1.ReadOnly = True
		Me._txtIgnitionGasZG_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtIgnitionGasZG_1.Size = New System.Drawing.Size(94, 27)
		Me._txtIgnitionGasZG_1.TabIndex = 258
		Me._txtIgnitionGasZG_1.TabStop = False
		Me._txtIgnitionGasZG_1.Text = "AR"
		Me._txtIgnitionGasZG_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tabStripKjellberg_TabPage1.BackColor = System.Drawing.SystemColors.Control
		Me._tabStripKjellberg_TabPage1.Controls.Add(_frmGasPlasma_2)
		Me._tabStripKjellberg_TabPage1.Controls.Add(_frmDatiGenerali_2)
		Me._tabStripKjellberg_TabPage1.Controls.Add(_frmProcesso_2)
		Me._tabStripKjellberg_TabPage1.Location = New System.Drawing.Point(4, 34)
		Me._tabStripKjellberg_TabPage1.Name = "_tabStripKjellberg_TabPage1"
		Me._tabStripKjellberg_TabPage1.Size = New System.Drawing.Size(772, 370)
		Me._tabStripKjellberg_TabPage1.TabIndex = 1
		Me._tabStripKjellberg_TabPage1.Text = "PLASMA 2"
		Me._frmGasPlasma_2.BackColor = System.Drawing.SystemColors.Control
		Me._frmGasPlasma_2.Controls.Add(_txtPressionePG1_2)
		Me._frmGasPlasma_2.Controls.Add(_txtPressionePG2_2)
		Me._frmGasPlasma_2.Controls.Add(_txtPressionePG3_2)
		Me._frmGasPlasma_2.Controls.Add(_txtGasPG1_2)
		Me._frmGasPlasma_2.Controls.Add(_txtGasPG3_2)
		Me._frmGasPlasma_2.Controls.Add(_txtGasPG2_2)
		Me._frmGasPlasma_2.Controls.Add(_labPlasmaPG1_2)
		Me._frmGasPlasma_2.Controls.Add(_labPlasmaPG2_2)
		Me._frmGasPlasma_2.Controls.Add(_labPlasmaPG3_2)
		Me._frmGasPlasma_2.Controls.Add(_labPlasmaWG1_2)
		Me._frmGasPlasma_2.Controls.Add(_labPlasmaWG2_2)
		Me._frmGasPlasma_2.Controls.Add(_txtGasWG1_2)
		Me._frmGasPlasma_2.Controls.Add(_txtGasWG2_2)
		Me._frmGasPlasma_2.Controls.Add(_txtPressioneWG1_2)
		Me._frmGasPlasma_2.Controls.Add(_txtPressioneWG2_2)
		Me._frmGasPlasma_2.Controls.Add(_labIgnitionGasZG_2)
		Me._frmGasPlasma_2.Controls.Add(_txtIgnitionGasZG_2)
		Me._frmGasPlasma_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmGasPlasma_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmGasPlasma.SetIndex(_frmGasPlasma_2, CType(2, Short))
		Me._frmGasPlasma_2.Location = New System.Drawing.Point(6, 158)
		Me._frmGasPlasma_2.Name = "_frmGasPlasma_2"
		Me._frmGasPlasma_2.Padding = New System.Windows.Forms.Padding(0)
		Me._frmGasPlasma_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmGasPlasma_2.Size = New System.Drawing.Size(387, 212)
		Me._frmGasPlasma_2.TabIndex = 133
		Me._frmGasPlasma_2.TabStop = False
		Me._frmGasPlasma_2.Text = "Pressione GAS Impostata"
		Me._txtPressionePG1_2.AcceptsReturn = True
		Me._txtPressionePG1_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressionePG1_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressionePG1_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressionePG1_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressionePG1.SetIndex(_txtPressionePG1_2, CType(2, Short))
		Me._txtPressionePG1_2.Location = New System.Drawing.Point(231, 15)
		Me._txtPressionePG1_2.MaxLength = 0
		Me._txtPressionePG1_2.Name = "_txtPressionePG1_2"
		Me._txtPressionePG1_2.ReadOnly = True
		Me._txtPressionePG1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressionePG1_2.Size = New System.Drawing.Size(81, 27)
		Me._txtPressionePG1_2.TabIndex = 37
		Me._txtPressionePG1_2.Text = "24"
		Me._txtPressionePG1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressionePG2_2.AcceptsReturn = True
		Me._txtPressionePG2_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressionePG2_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressionePG2_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressionePG2_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressionePG2.SetIndex(_txtPressionePG2_2, CType(2, Short))
		Me._txtPressionePG2_2.Location = New System.Drawing.Point(231, 45)
		Me._txtPressionePG2_2.MaxLength = 0
		Me._txtPressionePG2_2.Name = "_txtPressionePG2_2"
		Me._txtPressionePG2_2.ReadOnly = True
		Me._txtPressionePG2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressionePG2_2.Size = New System.Drawing.Size(81, 27)
		Me._txtPressionePG2_2.TabIndex = 38
		Me._txtPressionePG2_2.Text = "22"
	End Sub
#End Region 
End Class
