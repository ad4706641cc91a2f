Partial Friend Class frmKjellberg
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        '
        '_cbMateriale_4
        '
        Me._cbMateriale_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbMateriale.SetIndex(Me._cbMateriale_4, CType(4, Short))
        Me._cbMateriale_4.Location = New System.Drawing.Point(135, 14)
        Me._cbMateriale_4.Name = "_cbMateriale_4"
        Me._cbMateriale_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cbMateriale_4.Size = New System.Drawing.Size(188, 26)
        Me._cbMateriale_4.TabIndex = 68
        Me._cbMateriale_4.Text = "Stainless Steel"
        '
        '_cbGasUsati_4
        '
        Me._cbGasUsati_4.BackColor = System.Drawing.SystemColors.Window
        Me._cbGasUsati_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._cbGasUsati_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cbGasUsati_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbGasUsati.SetIndex(Me._cbGasUsati_4, CType(4, Short))
        Me._cbGasUsati_4.Location = New System.Drawing.Point(135, 88)
        Me._cbGasUsati_4.Name = "_cbGasUsati_4"
        Me._cbGasUsati_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cbGasUsati_4.Size = New System.Drawing.Size(188, 26)
        Me._cbGasUsati_4.Sorted = True
        Me._cbGasUsati_4.TabIndex = 70
        Me._cbGasUsati_4.Text = "N2/H2O"
        '
        '_cbSpessore_4
        '
        Me._cbSpessore_4.BackColor = System.Drawing.SystemColors.Window
        Me._cbSpessore_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._cbSpessore_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cbSpessore_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbSpessore.SetIndex(Me._cbSpessore_4, CType(4, Short))
        Me._cbSpessore_4.Location = New System.Drawing.Point(135, 51)
        Me._cbSpessore_4.Name = "_cbSpessore_4"
        Me._cbSpessore_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cbSpessore_4.Size = New System.Drawing.Size(188, 26)
        Me._cbSpessore_4.TabIndex = 69
        Me._cbSpessore_4.Text = "10mm"
        '
        '_Label2_4
        '
        Me._Label2_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_4, CType(4, Short))
        Me._Label2_4.Location = New System.Drawing.Point(331, 126)
        Me._Label2_4.Name = "_Label2_4"
        Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_4.Size = New System.Drawing.Size(49, 21)
        Me._Label2_4.TabIndex = 249
        Me._Label2_4.Text = "amp"
        Me._Label2_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_labIMm_4
        '
        Me._labIMm_4.BackColor = System.Drawing.SystemColors.Control
        Me._labIMm_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labIMm_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labIMm_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labMm.SetIndex(Me._labIMm_4, CType(4, Short))
        Me._labIMm_4.Location = New System.Drawing.Point(331, 52)
        Me._labIMm_4.Name = "_labIMm_4"
        Me._labIMm_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labIMm_4.Size = New System.Drawing.Size(49, 21)
        Me._labIMm_4.TabIndex = 248
        Me._labIMm_4.Text = "mm"
        Me._labIMm_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_labTipoTaglio_4
        '
        Me._labTipoTaglio_4.BackColor = System.Drawing.SystemColors.Control
        Me._labTipoTaglio_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labTipoTaglio_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labTipoTaglio_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labTipoTaglio.SetIndex(Me._labTipoTaglio_4, CType(4, Short))
        Me._labTipoTaglio_4.Location = New System.Drawing.Point(9, 163)
        Me._labTipoTaglio_4.Name = "_labTipoTaglio_4"
        Me._labTipoTaglio_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labTipoTaglio_4.Size = New System.Drawing.Size(123, 21)
        Me._labTipoTaglio_4.TabIndex = 247
        Me._labTipoTaglio_4.Text = "Tipo di Taglio"
        Me._labTipoTaglio_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labCorrenteNominale_4
        '
        Me._labCorrenteNominale_4.BackColor = System.Drawing.SystemColors.Control
        Me._labCorrenteNominale_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCorrenteNominale_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCorrenteNominale_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCorrenteNominale.SetIndex(Me._labCorrenteNominale_4, CType(4, Short))
        Me._labCorrenteNominale_4.Location = New System.Drawing.Point(9, 126)
        Me._labCorrenteNominale_4.Name = "_labCorrenteNominale_4"
        Me._labCorrenteNominale_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCorrenteNominale_4.Size = New System.Drawing.Size(123, 21)
        Me._labCorrenteNominale_4.TabIndex = 246
        Me._labCorrenteNominale_4.Text = "Corrente"
        Me._labCorrenteNominale_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labSpessore_4
        '
        Me._labSpessore_4.BackColor = System.Drawing.SystemColors.Control
        Me._labSpessore_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labSpessore_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labSpessore_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labSpessore.SetIndex(Me._labSpessore_4, CType(4, Short))
        Me._labSpessore_4.Location = New System.Drawing.Point(9, 52)
        Me._labSpessore_4.Name = "_labSpessore_4"
        Me._labSpessore_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labSpessore_4.Size = New System.Drawing.Size(123, 21)
        Me._labSpessore_4.TabIndex = 245
        Me._labSpessore_4.Text = "Spessore"
        Me._labSpessore_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labMateriale_4
        '
        Me._labMateriale_4.BackColor = System.Drawing.SystemColors.Control
        Me._labMateriale_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labMateriale_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labMateriale_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labMateriale.SetIndex(Me._labMateriale_4, CType(4, Short))
        Me._labMateriale_4.Location = New System.Drawing.Point(9, 15)
        Me._labMateriale_4.Name = "_labMateriale_4"
        Me._labMateriale_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labMateriale_4.Size = New System.Drawing.Size(123, 21)
        Me._labMateriale_4.TabIndex = 243
        Me._labMateriale_4.Text = "Materiale"
        Me._labMateriale_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_frmDatiGenerali_4
        '
        Me._frmDatiGenerali_4.BackColor = System.Drawing.SystemColors.Control
        Me._frmDatiGenerali_4.Controls.Add(Me._txtCorrenteArco_4)
        Me._frmDatiGenerali_4.Controls.Add(Me._txtTensioneArco_4)
        Me._frmDatiGenerali_4.Controls.Add(Me._txtAltezzaInnesco_4)
        Me._frmDatiGenerali_4.Controls.Add(Me._txtAltezzaSfondamento_4)
        Me._frmDatiGenerali_4.Controls.Add(Me._txtCorrenteSpigolo_4)
        Me._frmDatiGenerali_4.Controls.Add(Me._txtRitardoControlloAltezza_4)
        Me._frmDatiGenerali_4.Controls.Add(Me._txtRitardoSfondamento_4)
        Me._frmDatiGenerali_4.Controls.Add(Me._txtKerf_4)
        Me._frmDatiGenerali_4.Controls.Add(Me._txtVelocita_4)
        Me._frmDatiGenerali_4.Controls.Add(Me._Label1_4)
        Me._frmDatiGenerali_4.Controls.Add(Me._Label3_4)
        Me._frmDatiGenerali_4.Controls.Add(Me._labRitardoSfondamento_4)
        Me._frmDatiGenerali_4.Controls.Add(Me._Label5_4)
        Me._frmDatiGenerali_4.Controls.Add(Me._labRitardoControlloAltezza_4)
        Me._frmDatiGenerali_4.Controls.Add(Me._Label9_4)
        Me._frmDatiGenerali_4.Controls.Add(Me._labCorrenteSpigolo_4)
        Me._frmDatiGenerali_4.Controls.Add(Me._Label11_4)
        Me._frmDatiGenerali_4.Controls.Add(Me._labAltezzaSfondamento_4)
        Me._frmDatiGenerali_4.Controls.Add(Me._Label13_4)
        Me._frmDatiGenerali_4.Controls.Add(Me._labAltezzaInnesco_4)
        Me._frmDatiGenerali_4.Controls.Add(Me._Label15_4)
        Me._frmDatiGenerali_4.Controls.Add(Me._labTensioneArco_4)
        Me._frmDatiGenerali_4.Controls.Add(Me._Label17_4)
        Me._frmDatiGenerali_4.Controls.Add(Me._labCorrenteArco_4)
        Me._frmDatiGenerali_4.Controls.Add(Me._Label19_4)
        Me._frmDatiGenerali_4.Controls.Add(Me._labKerf_4)
        Me._frmDatiGenerali_4.Controls.Add(Me._labVelocita_4)
        Me._frmDatiGenerali_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._frmDatiGenerali_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.frmDatiGenerali.SetIndex(Me._frmDatiGenerali_4, CType(4, Short))
        Me._frmDatiGenerali_4.Location = New System.Drawing.Point(393, 3)
        Me._frmDatiGenerali_4.Name = "_frmDatiGenerali_4"
        Me._frmDatiGenerali_4.Padding = New System.Windows.Forms.Padding(0)
        Me._frmDatiGenerali_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._frmDatiGenerali_4.Size = New System.Drawing.Size(385, 368)
        Me._frmDatiGenerali_4.TabIndex = 221
        Me._frmDatiGenerali_4.TabStop = False
        Me._frmDatiGenerali_4.Text = "Dati Generali CNC"
        '
        '_txtCorrenteArco_4
        '
        Me._txtCorrenteArco_4.AcceptsReturn = True
        Me._txtCorrenteArco_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtCorrenteArco_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCorrenteArco_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCorrenteArco_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCorrenteArco.SetIndex(Me._txtCorrenteArco_4, CType(4, Short))
        Me._txtCorrenteArco_4.Location = New System.Drawing.Point(249, 338)
        Me._txtCorrenteArco_4.MaxLength = 0
        Me._txtCorrenteArco_4.Name = "_txtCorrenteArco_4"
        Me._txtCorrenteArco_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCorrenteArco_4.Size = New System.Drawing.Size(90, 27)
        Me._txtCorrenteArco_4.TabIndex = 85
        Me._txtCorrenteArco_4.Text = "000000"
        Me._txtCorrenteArco_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtTensioneArco_4
        '
        Me._txtTensioneArco_4.AcceptsReturn = True
        Me._txtTensioneArco_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtTensioneArco_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtTensioneArco_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtTensioneArco_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTensioneArco.SetIndex(Me._txtTensioneArco_4, CType(4, Short))
        Me._txtTensioneArco_4.Location = New System.Drawing.Point(249, 302)
        Me._txtTensioneArco_4.MaxLength = 0
        Me._txtTensioneArco_4.Name = "_txtTensioneArco_4"
        Me._txtTensioneArco_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtTensioneArco_4.Size = New System.Drawing.Size(90, 27)
        Me._txtTensioneArco_4.TabIndex = 84
        Me._txtTensioneArco_4.Text = "000000"
        Me._txtTensioneArco_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtAltezzaInnesco_4
        '
        Me._txtAltezzaInnesco_4.AcceptsReturn = True
        Me._txtAltezzaInnesco_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtAltezzaInnesco_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtAltezzaInnesco_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtAltezzaInnesco_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAltezzaInnesco.SetIndex(Me._txtAltezzaInnesco_4, CType(4, Short))
        Me._txtAltezzaInnesco_4.Location = New System.Drawing.Point(249, 266)
        Me._txtAltezzaInnesco_4.MaxLength = 0
        Me._txtAltezzaInnesco_4.Name = "_txtAltezzaInnesco_4"
        Me._txtAltezzaInnesco_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtAltezzaInnesco_4.Size = New System.Drawing.Size(90, 27)
        Me._txtAltezzaInnesco_4.TabIndex = 83
        Me._txtAltezzaInnesco_4.Text = "000000"
        Me._txtAltezzaInnesco_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtAltezzaSfondamento_4
        '
        Me._txtAltezzaSfondamento_4.AcceptsReturn = True
        Me._txtAltezzaSfondamento_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtAltezzaSfondamento_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtAltezzaSfondamento_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtAltezzaSfondamento_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAltezzaSfondamento.SetIndex(Me._txtAltezzaSfondamento_4, CType(4, Short))
        Me._txtAltezzaSfondamento_4.Location = New System.Drawing.Point(249, 230)
        Me._txtAltezzaSfondamento_4.MaxLength = 0
        Me._txtAltezzaSfondamento_4.Name = "_txtAltezzaSfondamento_4"
        Me._txtAltezzaSfondamento_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtAltezzaSfondamento_4.Size = New System.Drawing.Size(90, 27)
        Me._txtAltezzaSfondamento_4.TabIndex = 82
        Me._txtAltezzaSfondamento_4.Text = "000000"
        Me._txtAltezzaSfondamento_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCorrenteSpigolo_4
        '
        Me._txtCorrenteSpigolo_4.AcceptsReturn = True
        Me._txtCorrenteSpigolo_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtCorrenteSpigolo_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCorrenteSpigolo_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCorrenteSpigolo_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCorrenteSpigolo.SetIndex(Me._txtCorrenteSpigolo_4, CType(4, Short))
        Me._txtCorrenteSpigolo_4.Location = New System.Drawing.Point(249, 194)
        Me._txtCorrenteSpigolo_4.MaxLength = 0
        Me._txtCorrenteSpigolo_4.Name = "_txtCorrenteSpigolo_4"
        Me._txtCorrenteSpigolo_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCorrenteSpigolo_4.Size = New System.Drawing.Size(90, 27)
        Me._txtCorrenteSpigolo_4.TabIndex = 81
        Me._txtCorrenteSpigolo_4.Text = "000000"
        Me._txtCorrenteSpigolo_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtRitardoControlloAltezza_4
        '
        Me._txtRitardoControlloAltezza_4.AcceptsReturn = True
        Me._txtRitardoControlloAltezza_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtRitardoControlloAltezza_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtRitardoControlloAltezza_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtRitardoControlloAltezza_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRitardoControlloAltezza.SetIndex(Me._txtRitardoControlloAltezza_4, CType(4, Short))
        Me._txtRitardoControlloAltezza_4.Location = New System.Drawing.Point(249, 158)
        Me._txtRitardoControlloAltezza_4.MaxLength = 0
        Me._txtRitardoControlloAltezza_4.Name = "_txtRitardoControlloAltezza_4"
        Me._txtRitardoControlloAltezza_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtRitardoControlloAltezza_4.Size = New System.Drawing.Size(90, 27)
        Me._txtRitardoControlloAltezza_4.TabIndex = 80
        Me._txtRitardoControlloAltezza_4.Text = "000000"
        Me._txtRitardoControlloAltezza_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtRitardoSfondamento_4
        '
        Me._txtRitardoSfondamento_4.AcceptsReturn = True
        Me._txtRitardoSfondamento_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtRitardoSfondamento_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtRitardoSfondamento_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtRitardoSfondamento_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRitardoSfondamento.SetIndex(Me._txtRitardoSfondamento_4, CType(4, Short))
        Me._txtRitardoSfondamento_4.Location = New System.Drawing.Point(249, 86)
        Me._txtRitardoSfondamento_4.MaxLength = 0
        Me._txtRitardoSfondamento_4.Name = "_txtRitardoSfondamento_4"
        Me._txtRitardoSfondamento_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtRitardoSfondamento_4.Size = New System.Drawing.Size(90, 27)
        Me._txtRitardoSfondamento_4.TabIndex = 78
        Me._txtRitardoSfondamento_4.Text = "000000"
        Me._txtRitardoSfondamento_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtKerf_4
        '
        Me._txtKerf_4.AcceptsReturn = True
        Me._txtKerf_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtKerf_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtKerf_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtKerf_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKerf.SetIndex(Me._txtKerf_4, CType(4, Short))
        Me._txtKerf_4.Location = New System.Drawing.Point(249, 50)
        Me._txtKerf_4.MaxLength = 0
        Me._txtKerf_4.Name = "_txtKerf_4"
        Me._txtKerf_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtKerf_4.Size = New System.Drawing.Size(90, 27)
        Me._txtKerf_4.TabIndex = 77
        Me._txtKerf_4.Text = "000000"
        Me._txtKerf_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtVelocita_4
        '
        Me._txtVelocita_4.AcceptsReturn = True
        Me._txtVelocita_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtVelocita_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtVelocita_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtVelocita_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVelocita.SetIndex(Me._txtVelocita_4, CType(4, Short))
        Me._txtVelocita_4.Location = New System.Drawing.Point(249, 14)
        Me._txtVelocita_4.MaxLength = 0
        Me._txtVelocita_4.Name = "_txtVelocita_4"
        Me._txtVelocita_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtVelocita_4.Size = New System.Drawing.Size(90, 27)
        Me._txtVelocita_4.TabIndex = 76
        Me._txtVelocita_4.Text = "000000"
        Me._txtVelocita_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(336, 15)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(47, 21)
        Me._Label1_4.TabIndex = 241
        Me._Label1_4.Text = "mm/'"
        Me._Label1_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label3_4
        '
        Me._Label3_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_4, CType(4, Short))
        Me._Label3_4.Location = New System.Drawing.Point(336, 51)
        Me._Label3_4.Name = "_Label3_4"
        Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_4.Size = New System.Drawing.Size(47, 21)
        Me._Label3_4.TabIndex = 240
        Me._Label3_4.Text = "mm"
        Me._Label3_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_labRitardoSfondamento_4
        '
        Me._labRitardoSfondamento_4.BackColor = System.Drawing.SystemColors.Control
        Me._labRitardoSfondamento_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labRitardoSfondamento_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labRitardoSfondamento_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labRitardoSfondamento.SetIndex(Me._labRitardoSfondamento_4, CType(4, Short))
        Me._labRitardoSfondamento_4.Location = New System.Drawing.Point(4, 87)
        Me._labRitardoSfondamento_4.Name = "_labRitardoSfondamento_4"
        Me._labRitardoSfondamento_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labRitardoSfondamento_4.Size = New System.Drawing.Size(242, 21)
        Me._labRitardoSfondamento_4.TabIndex = 239
        Me._labRitardoSfondamento_4.Text = "Tempo di Sfondamento"
        Me._labRitardoSfondamento_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label5_4
        '
        Me._Label5_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label5_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_4, CType(4, Short))
        Me._Label5_4.Location = New System.Drawing.Point(336, 87)
        Me._Label5_4.Name = "_Label5_4"
        Me._Label5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_4.Size = New System.Drawing.Size(47, 21)
        Me._Label5_4.TabIndex = 238
        Me._Label5_4.Text = "sec"
        Me._Label5_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_labRitardoControlloAltezza_4
        '
        Me._labRitardoControlloAltezza_4.BackColor = System.Drawing.SystemColors.Control
        Me._labRitardoControlloAltezza_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labRitardoControlloAltezza_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labRitardoControlloAltezza_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labRitardoControlloAltezza.SetIndex(Me._labRitardoControlloAltezza_4, CType(4, Short))
        Me._labRitardoControlloAltezza_4.Location = New System.Drawing.Point(4, 159)
        Me._labRitardoControlloAltezza_4.Name = "_labRitardoControlloAltezza_4"
        Me._labRitardoControlloAltezza_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labRitardoControlloAltezza_4.Size = New System.Drawing.Size(242, 21)
        Me._labRitardoControlloAltezza_4.TabIndex = 235
        Me._labRitardoControlloAltezza_4.Text = "Ritardo Movimento dopo HCS"
        Me._labRitardoControlloAltezza_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label9_4
        '
        Me._Label9_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label9_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.SetIndex(Me._Label9_4, CType(4, Short))
        Me._Label9_4.Location = New System.Drawing.Point(336, 159)
        Me._Label9_4.Name = "_Label9_4"
        Me._Label9_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_4.Size = New System.Drawing.Size(47, 21)
        Me._Label9_4.TabIndex = 234
        Me._Label9_4.Text = "sec"
        Me._Label9_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_labCorrenteSpigolo_4
        '
        Me._labCorrenteSpigolo_4.BackColor = System.Drawing.SystemColors.Control
        Me._labCorrenteSpigolo_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCorrenteSpigolo_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCorrenteSpigolo_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCorrenteSpigolo.SetIndex(Me._labCorrenteSpigolo_4, CType(4, Short))
        Me._labCorrenteSpigolo_4.Location = New System.Drawing.Point(4, 195)
        Me._labCorrenteSpigolo_4.Name = "_labCorrenteSpigolo_4"
        Me._labCorrenteSpigolo_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCorrenteSpigolo_4.Size = New System.Drawing.Size(242, 21)
        Me._labCorrenteSpigolo_4.TabIndex = 233
        Me._labCorrenteSpigolo_4.Text = "AltezzaTaglio"
        Me._labCorrenteSpigolo_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label11_4
        '
        Me._Label11_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label11_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.SetIndex(Me._Label11_4, CType(4, Short))
        Me._Label11_4.Location = New System.Drawing.Point(336, 195)
        Me._Label11_4.Name = "_Label11_4"
        Me._Label11_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_4.Size = New System.Drawing.Size(47, 21)
        Me._Label11_4.TabIndex = 232
        Me._Label11_4.Text = "mm"
        Me._Label11_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_labAltezzaSfondamento_4
        '
        Me._labAltezzaSfondamento_4.BackColor = System.Drawing.SystemColors.Control
        Me._labAltezzaSfondamento_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labAltezzaSfondamento_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labAltezzaSfondamento_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labAltezzaSfondamento.SetIndex(Me._labAltezzaSfondamento_4, CType(4, Short))
        Me._labAltezzaSfondamento_4.Location = New System.Drawing.Point(4, 231)
        Me._labAltezzaSfondamento_4.Name = "_labAltezzaSfondamento_4"
        Me._labAltezzaSfondamento_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labAltezzaSfondamento_4.Size = New System.Drawing.Size(242, 21)
        Me._labAltezzaSfondamento_4.TabIndex = 231
        Me._labAltezzaSfondamento_4.Text = "Altezza Trasferimento Arco"
        Me._labAltezzaSfondamento_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label13_4
        '
        Me._Label13_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label13_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.SetIndex(Me._Label13_4, CType(4, Short))
        Me._Label13_4.Location = New System.Drawing.Point(336, 231)
        Me._Label13_4.Name = "_Label13_4"
        Me._Label13_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_4.Size = New System.Drawing.Size(47, 21)
        Me._Label13_4.TabIndex = 230
        Me._Label13_4.Text = "mm"
        Me._Label13_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_labAltezzaInnesco_4
        '
        Me._labAltezzaInnesco_4.BackColor = System.Drawing.SystemColors.Control
        Me._labAltezzaInnesco_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labAltezzaInnesco_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labAltezzaInnesco_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labAltezzaInnesco.SetIndex(Me._labAltezzaInnesco_4, CType(4, Short))
        Me._labAltezzaInnesco_4.Location = New System.Drawing.Point(4, 267)
        Me._labAltezzaInnesco_4.Name = "_labAltezzaInnesco_4"
        Me._labAltezzaInnesco_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labAltezzaInnesco_4.Size = New System.Drawing.Size(242, 21)
        Me._labAltezzaInnesco_4.TabIndex = 229
        Me._labAltezzaInnesco_4.Text = "Altezza per Sfondamento"
        Me._labAltezzaInnesco_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label15_4
        '
        Me._Label15_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label15_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label15_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label15_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.SetIndex(Me._Label15_4, CType(4, Short))
        Me._Label15_4.Location = New System.Drawing.Point(336, 267)
        Me._Label15_4.Name = "_Label15_4"
        Me._Label15_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label15_4.Size = New System.Drawing.Size(47, 21)
        Me._Label15_4.TabIndex = 228
        Me._Label15_4.Text = "mm"
        Me._Label15_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_labTensioneArco_4
        '
        Me._labTensioneArco_4.BackColor = System.Drawing.SystemColors.Control
        Me._labTensioneArco_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labTensioneArco_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labTensioneArco_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labTensioneArco.SetIndex(Me._labTensioneArco_4, CType(4, Short))
        Me._labTensioneArco_4.Location = New System.Drawing.Point(4, 303)
        Me._labTensioneArco_4.Name = "_labTensioneArco_4"
        Me._labTensioneArco_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labTensioneArco_4.Size = New System.Drawing.Size(242, 21)
        Me._labTensioneArco_4.TabIndex = 227
        Me._labTensioneArco_4.Text = "Tensione Arco"
        Me._labTensioneArco_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label17_4
        '
        Me._Label17_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label17_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label17_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label17_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.SetIndex(Me._Label17_4, CType(4, Short))
        Me._Label17_4.Location = New System.Drawing.Point(336, 303)
        Me._Label17_4.Name = "_Label17_4"
        Me._Label17_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label17_4.Size = New System.Drawing.Size(47, 21)
        Me._Label17_4.TabIndex = 226
        Me._Label17_4.Text = "volt"
        Me._Label17_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_labCorrenteArco_4
        '
        Me._labCorrenteArco_4.BackColor = System.Drawing.SystemColors.Control
        Me._labCorrenteArco_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCorrenteArco_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCorrenteArco_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCorrenteArco.SetIndex(Me._labCorrenteArco_4, CType(4, Short))
        Me._labCorrenteArco_4.Location = New System.Drawing.Point(4, 339)
        Me._labCorrenteArco_4.Name = "_labCorrenteArco_4"
        Me._labCorrenteArco_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCorrenteArco_4.Size = New System.Drawing.Size(242, 21)
        Me._labCorrenteArco_4.TabIndex = 225
        Me._labCorrenteArco_4.Text = "Corrente Arco"
        Me._labCorrenteArco_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label19_4
        '
        Me._Label19_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label19_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label19_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label19_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.SetIndex(Me._Label19_4, CType(4, Short))
        Me._Label19_4.Location = New System.Drawing.Point(336, 339)
        Me._Label19_4.Name = "_Label19_4"
        Me._Label19_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label19_4.Size = New System.Drawing.Size(47, 21)
        Me._Label19_4.TabIndex = 224
        Me._Label19_4.Text = "amp"
        Me._Label19_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_labKerf_4
        '
        Me._labKerf_4.BackColor = System.Drawing.SystemColors.Control
        Me._labKerf_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labKerf_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labKerf_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labKerf.SetIndex(Me._labKerf_4, CType(4, Short))
        Me._labKerf_4.Location = New System.Drawing.Point(4, 52)
        Me._labKerf_4.Name = "_labKerf_4"
        Me._labKerf_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labKerf_4.Size = New System.Drawing.Size(242, 20)
        Me._labKerf_4.TabIndex = 223
        Me._labKerf_4.Text = "Kerf"
        Me._labKerf_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labVelocita_4
        '
        Me._labVelocita_4.BackColor = System.Drawing.SystemColors.Control
        Me._labVelocita_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labVelocita_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labVelocita_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labVelocita.SetIndex(Me._labVelocita_4, CType(4, Short))
        Me._labVelocita_4.Location = New System.Drawing.Point(4, 16)
        Me._labVelocita_4.Name = "_labVelocita_4"
        Me._labVelocita_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labVelocita_4.Size = New System.Drawing.Size(242, 20)
        Me._labVelocita_4.TabIndex = 222
        Me._labVelocita_4.Text = "Velocità di Taglio"
        Me._labVelocita_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_frmGasPlasma_4
        '
        Me._frmGasPlasma_4.BackColor = System.Drawing.SystemColors.Control
        Me._frmGasPlasma_4.Controls.Add(Me._txtPressionePG1_4)
        Me._frmGasPlasma_4.Controls.Add(Me._txtPressionePG2_4)
        Me._frmGasPlasma_4.Controls.Add(Me._txtPressionePG3_4)
        Me._frmGasPlasma_4.Controls.Add(Me._txtGasPG1_4)
        Me._frmGasPlasma_4.Controls.Add(Me._txtGasPG3_4)
        Me._frmGasPlasma_4.Controls.Add(Me._txtGasPG2_4)
        Me._frmGasPlasma_4.Controls.Add(Me._labPlasmaPG1_4)
        Me._frmGasPlasma_4.Controls.Add(Me._labPlasmaPG2_4)
        Me._frmGasPlasma_4.Controls.Add(Me._labPlasmaPG3_4)
        Me._frmGasPlasma_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._frmGasPlasma_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.frmGasPlasma.SetIndex(Me._frmGasPlasma_4, CType(4, Short))
        Me._frmGasPlasma_4.Location = New System.Drawing.Point(6, 215)
        Me._frmGasPlasma_4.Name = "_frmGasPlasma_4"
        Me._frmGasPlasma_4.Padding = New System.Windows.Forms.Padding(0)
        Me._frmGasPlasma_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._frmGasPlasma_4.Size = New System.Drawing.Size(386, 155)
        Me._frmGasPlasma_4.TabIndex = 211
        Me._frmGasPlasma_4.TabStop = False
        Me._frmGasPlasma_4.Text = "Pressione GAS Impostata"
        '
        '_txtPressionePG1_4
        '
        Me._txtPressionePG1_4.AcceptsReturn = True
        Me._txtPressionePG1_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtPressionePG1_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPressionePG1_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPressionePG1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPressionePG1.SetIndex(Me._txtPressionePG1_4, CType(4, Short))
        Me._txtPressionePG1_4.Location = New System.Drawing.Point(231, 19)
        Me._txtPressionePG1_4.MaxLength = 0
        Me._txtPressionePG1_4.Name = "_txtPressionePG1_4"
        Me._txtPressionePG1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPressionePG1_4.Size = New System.Drawing.Size(89, 27)
        Me._txtPressionePG1_4.TabIndex = 73
        Me._txtPressionePG1_4.Text = "24"
        Me._txtPressionePG1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtPressionePG2_4
        '
        Me._txtPressionePG2_4.AcceptsReturn = True
        Me._txtPressionePG2_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtPressionePG2_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPressionePG2_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPressionePG2_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPressionePG2.SetIndex(Me._txtPressionePG2_4, CType(4, Short))
        Me._txtPressionePG2_4.Location = New System.Drawing.Point(231, 62)
        Me._txtPressionePG2_4.MaxLength = 0
        Me._txtPressionePG2_4.Name = "_txtPressionePG2_4"
        Me._txtPressionePG2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPressionePG2_4.Size = New System.Drawing.Size(89, 27)
        Me._txtPressionePG2_4.TabIndex = 74
        Me._txtPressionePG2_4.Text = "12"
        Me._txtPressionePG2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtPressionePG3_4
        '
        Me._txtPressionePG3_4.AcceptsReturn = True
        Me._txtPressionePG3_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtPressionePG3_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPressionePG3_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPressionePG3_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPressionePG3.SetIndex(Me._txtPressionePG3_4, CType(4, Short))
        Me._txtPressionePG3_4.Location = New System.Drawing.Point(231, 105)
        Me._txtPressionePG3_4.MaxLength = 0
        Me._txtPressionePG3_4.Name = "_txtPressionePG3_4"
        Me._txtPressionePG3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPressionePG3_4.Size = New System.Drawing.Size(89, 27)
        Me._txtPressionePG3_4.TabIndex = 75
        Me._txtPressionePG3_4.Text = "27"
        Me._txtPressionePG3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtGasPG1_4
        '
        Me._txtGasPG1_4.AcceptsReturn = True
        Me._txtGasPG1_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtGasPG1_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtGasPG1_4.Enabled = False
        Me._txtGasPG1_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtGasPG1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGasPG1.SetIndex(Me._txtGasPG1_4, CType(4, Short))
        Me._txtGasPG1_4.Location = New System.Drawing.Point(139, 19)
        Me._txtGasPG1_4.MaxLength = 0
        Me._txtGasPG1_4.Name = "_txtGasPG1_4"
        Me._txtGasPG1_4.ReadOnly = True
        Me._txtGasPG1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtGasPG1_4.Size = New System.Drawing.Size(89, 27)
        Me._txtGasPG1_4.TabIndex = 214
        Me._txtGasPG1_4.TabStop = False
        Me._txtGasPG1_4.Text = "N2"
        Me._txtGasPG1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtGasPG3_4
        '
        Me._txtGasPG3_4.AcceptsReturn = True
        Me._txtGasPG3_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtGasPG3_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtGasPG3_4.Enabled = False
        Me._txtGasPG3_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtGasPG3_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGasPG3.SetIndex(Me._txtGasPG3_4, CType(4, Short))
        Me._txtGasPG3_4.Location = New System.Drawing.Point(139, 105)
        Me._txtGasPG3_4.MaxLength = 0
        Me._txtGasPG3_4.Name = "_txtGasPG3_4"
        Me._txtGasPG3_4.ReadOnly = True
        Me._txtGasPG3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtGasPG3_4.Size = New System.Drawing.Size(89, 27)
        Me._txtGasPG3_4.TabIndex = 213
        Me._txtGasPG3_4.TabStop = False
        Me._txtGasPG3_4.Text = "H2O"
        Me._txtGasPG3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtGasPG2_4
        '
        Me._txtGasPG2_4.AcceptsReturn = True
        Me._txtGasPG2_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtGasPG2_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtGasPG2_4.Enabled = False
        Me._txtGasPG2_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtGasPG2_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGasPG2.SetIndex(Me._txtGasPG2_4, CType(4, Short))
        Me._txtGasPG2_4.Location = New System.Drawing.Point(139, 62)
        Me._txtGasPG2_4.MaxLength = 0
        Me._txtGasPG2_4.Name = "_txtGasPG2_4"
        Me._txtGasPG2_4.ReadOnly = True
        Me._txtGasPG2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtGasPG2_4.Size = New System.Drawing.Size(89, 27)
        Me._txtGasPG2_4.TabIndex = 212
        Me._txtGasPG2_4.TabStop = False
        Me._txtGasPG2_4.Text = "N2"
        Me._txtGasPG2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_labPlasmaPG1_4
        '
        Me._labPlasmaPG1_4.BackColor = System.Drawing.SystemColors.Control
        Me._labPlasmaPG1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPlasmaPG1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPlasmaPG1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPlasmaPG1.SetIndex(Me._labPlasmaPG1_4, CType(4, Short))
        Me._labPlasmaPG1_4.Location = New System.Drawing.Point(7, 20)
        Me._labPlasmaPG1_4.Name = "_labPlasmaPG1_4"
        Me._labPlasmaPG1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPlasmaPG1_4.Size = New System.Drawing.Size(121, 21)
        Me._labPlasmaPG1_4.TabIndex = 220
        Me._labPlasmaPG1_4.Text = "Preflusso"
        Me._labPlasmaPG1_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labPlasmaPG2_4
        '
        Me._labPlasmaPG2_4.BackColor = System.Drawing.SystemColors.Control
        Me._labPlasmaPG2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPlasmaPG2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPlasmaPG2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPlasmaPG2.SetIndex(Me._labPlasmaPG2_4, CType(4, Short))
        Me._labPlasmaPG2_4.Location = New System.Drawing.Point(7, 63)
        Me._labPlasmaPG2_4.Name = "_labPlasmaPG2_4"
        Me._labPlasmaPG2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPlasmaPG2_4.Size = New System.Drawing.Size(121, 21)
        Me._labPlasmaPG2_4.TabIndex = 218
        Me._labPlasmaPG2_4.Text = "Taglio"
        Me._labPlasmaPG2_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labPlasmaPG3_4
        '
        Me._labPlasmaPG3_4.BackColor = System.Drawing.SystemColors.Control
        Me._labPlasmaPG3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPlasmaPG3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPlasmaPG3_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPlasmaPG3.SetIndex(Me._labPlasmaPG3_4, CType(4, Short))
        Me._labPlasmaPG3_4.Location = New System.Drawing.Point(7, 106)
        Me._labPlasmaPG3_4.Name = "_labPlasmaPG3_4"
        Me._labPlasmaPG3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPlasmaPG3_4.Size = New System.Drawing.Size(121, 21)
        Me._labPlasmaPG3_4.TabIndex = 216
        Me._labPlasmaPG3_4.Text = "Schermo"
        Me._labPlasmaPG3_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labModello
        '
        Me.labModello.BackColor = System.Drawing.SystemColors.Control
        Me.labModello.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.labModello.Cursor = System.Windows.Forms.Cursors.Default
        Me.labModello.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labModello.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labModello.Location = New System.Drawing.Point(507, 16)
        Me.labModello.Name = "labModello"
        Me.labModello.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labModello.Size = New System.Drawing.Size(285, 28)
        Me.labModello.TabIndex = 88
        Me.labModello.Text = "HiFocus 440i"
        Me.labModello.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labTitolo
        '
        Me.labTitolo.BackColor = System.Drawing.SystemColors.Control
        Me.labTitolo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.labTitolo.Cursor = System.Windows.Forms.Cursors.Default
        Me.labTitolo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labTitolo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labTitolo.Location = New System.Drawing.Point(72, 16)
        Me.labTitolo.Name = "labTitolo"
        Me.labTitolo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labTitolo.Size = New System.Drawing.Size(435, 28)
        Me.labTitolo.TabIndex = 86
        Me.labTitolo.Text = "Kjellberg DorbeFen Ver 1.0"
        Me.labTitolo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmProcessiTaglio
        '
        Me.frmProcessiTaglio.BackColor = System.Drawing.SystemColors.Control
        Me.frmProcessiTaglio.Controls.Add(Me.txtFunzioneH)
        Me.frmProcessiTaglio.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmProcessiTaglio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.frmProcessiTaglio.Location = New System.Drawing.Point(13, 462)
        Me.frmProcessiTaglio.Name = "frmProcessiTaglio"
        Me.frmProcessiTaglio.Padding = New System.Windows.Forms.Padding(0)
        Me.frmProcessiTaglio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmProcessiTaglio.Size = New System.Drawing.Size(774, 60)
        Me.frmProcessiTaglio.TabIndex = 252
        Me.frmProcessiTaglio.TabStop = False
        Me.frmProcessiTaglio.Text = "Selezione Processo"
        '
        'txtFunzioneH
        '
        Me.txtFunzioneH.AcceptsReturn = True
        Me.txtFunzioneH.BackColor = System.Drawing.SystemColors.Window
        Me.txtFunzioneH.Cursor = System.Windows.Forms.Cursors.IBeam
    End Sub
#End Region
End Class
