Partial Friend Class frmHyper
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		'_txtGas1_3
		'
		Me._txtGas1_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGas1_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGas1.SetIndex(Me._txtGas1_3, CType(3, Short))
		Me._txtGas1_3.Location = New System.Drawing.Point(176, 99)
		Me._txtGas1_3.MaxLength = 0
		Me._txtGas1_3.Name = "_txtGas1_3"
		Me._txtGas1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGas1_3.Size = New System.Drawing.Size(53, 27)
		Me._txtGas1_3.TabIndex = 43
		Me._txtGas1_3.Text = "0"
		Me._txtGas1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'_txtPlasmaTaglio_3
		'
		Me._txtPlasmaTaglio_3.AcceptsReturn = True
		Me._txtPlasmaTaglio_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlasmaTaglio_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlasmaTaglio_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPlasmaTaglio_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlasmaTaglio.SetIndex(Me._txtPlasmaTaglio_3, CType(3, Short))
		Me._txtPlasmaTaglio_3.Location = New System.Drawing.Point(176, 41)
		Me._txtPlasmaTaglio_3.MaxLength = 0
		Me._txtPlasmaTaglio_3.Name = "_txtPlasmaTaglio_3"
		Me._txtPlasmaTaglio_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlasmaTaglio_3.Size = New System.Drawing.Size(53, 27)
		Me._txtPlasmaTaglio_3.TabIndex = 42
		Me._txtPlasmaTaglio_3.Text = "0"
		Me._txtPlasmaTaglio_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'_txtPlasmaPreflusso_3
		'
		Me._txtPlasmaPreflusso_3.AcceptsReturn = True
		Me._txtPlasmaPreflusso_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtPlasmaPreflusso_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPlasmaPreflusso_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPlasmaPreflusso_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPlasmaPreflusso.SetIndex(Me._txtPlasmaPreflusso_3, CType(3, Short))
		Me._txtPlasmaPreflusso_3.Location = New System.Drawing.Point(176, 13)
		Me._txtPlasmaPreflusso_3.MaxLength = 0
		Me._txtPlasmaPreflusso_3.Name = "_txtPlasmaPreflusso_3"
		Me._txtPlasmaPreflusso_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPlasmaPreflusso_3.Size = New System.Drawing.Size(53, 27)
		Me._txtPlasmaPreflusso_3.TabIndex = 41
		Me._txtPlasmaPreflusso_3.Text = "0"
		Me._txtPlasmaPreflusso_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'_Label14_3
		'
		Me._Label14_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label14_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label14_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label14_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.SetIndex(Me._Label14_3, CType(3, Short))
		Me._Label14_3.Location = New System.Drawing.Point(340, 101)
		Me._Label14_3.Name = "_Label14_3"
		Me._Label14_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label14_3.Size = New System.Drawing.Size(29, 20)
		Me._Label14_3.TabIndex = 179
		Me._Label14_3.Text = "%"
		'_labGas2_3
		'
		Me._labGas2_3.BackColor = System.Drawing.SystemColors.Control
		Me._labGas2_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._labGas2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGas2_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGas2_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGas2.SetIndex(Me._labGas2_3, CType(3, Short))
		Me._labGas2_3.Location = New System.Drawing.Point(284, 73)
		Me._labGas2_3.Name = "_labGas2_3"
		Me._labGas2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGas2_3.Size = New System.Drawing.Size(53, 28)
		Me._labGas2_3.TabIndex = 178
		Me._labGas2_3.Text = "N2"
		Me._labGas2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'_Label6_3
		'
		Me._Label6_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label6_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_3, CType(3, Short))
		Me._Label6_3.Location = New System.Drawing.Point(232, 101)
		Me._Label6_3.Name = "_Label6_3"
		Me._Label6_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_3.Size = New System.Drawing.Size(29, 20)
		Me._Label6_3.TabIndex = 177
		Me._Label6_3.Text = "%"
		'_labGas1_3
		'
		Me._labGas1_3.BackColor = System.Drawing.SystemColors.Control
		Me._labGas1_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._labGas1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGas1_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGas1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGas1.SetIndex(Me._labGas1_3, CType(3, Short))
		Me._labGas1_3.Location = New System.Drawing.Point(176, 73)
		Me._labGas1_3.Name = "_labGas1_3"
		Me._labGas1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGas1_3.Size = New System.Drawing.Size(53, 28)
		Me._labGas1_3.TabIndex = 176
		Me._labGas1_3.Text = "H35"
		Me._labGas1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'_labMiscelaDiGas_3
		'
		Me._labMiscelaDiGas_3.BackColor = System.Drawing.SystemColors.Control
		Me._labMiscelaDiGas_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labMiscelaDiGas_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labMiscelaDiGas_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labMiscelaDiGas.SetIndex(Me._labMiscelaDiGas_3, CType(3, Short))
		Me._labMiscelaDiGas_3.Location = New System.Drawing.Point(8, 101)
		Me._labMiscelaDiGas_3.Name = "_labMiscelaDiGas_3"
		Me._labMiscelaDiGas_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labMiscelaDiGas_3.Size = New System.Drawing.Size(165, 20)
		Me._labMiscelaDiGas_3.TabIndex = 175
		Me._labMiscelaDiGas_3.Text = "Miscela di GAS"
		Me._labMiscelaDiGas_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'_Label8_3
		'
		Me._Label8_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label8_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.SetIndex(Me._Label8_3, CType(3, Short))
		Me._Label8_3.Location = New System.Drawing.Point(232, 43)
		Me._Label8_3.Name = "_Label8_3"
		Me._Label8_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_3.Size = New System.Drawing.Size(29, 20)
		Me._Label8_3.TabIndex = 174
		Me._Label8_3.Text = "%"
		'_labPlasmaTaglio_3
		'
		Me._labPlasmaTaglio_3.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaTaglio_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaTaglio_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaTaglio_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaTaglio.SetIndex(Me._labPlasmaTaglio_3, CType(3, Short))
		Me._labPlasmaTaglio_3.Location = New System.Drawing.Point(12, 43)
		Me._labPlasmaTaglio_3.Name = "_labPlasmaTaglio_3"
		Me._labPlasmaTaglio_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaTaglio_3.Size = New System.Drawing.Size(161, 20)
		Me._labPlasmaTaglio_3.TabIndex = 173
		Me._labPlasmaTaglio_3.Text = "Taglio"
		Me._labPlasmaTaglio_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'_Label4_3
		'
		Me._Label4_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label4_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label4_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.SetIndex(Me._Label4_3, CType(3, Short))
		Me._Label4_3.Location = New System.Drawing.Point(232, 15)
		Me._Label4_3.Name = "_Label4_3"
		Me._Label4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_3.Size = New System.Drawing.Size(29, 20)
		Me._Label4_3.TabIndex = 172
		Me._Label4_3.Text = "%"
		'_labPlasmaPreflusso_3
		'
		Me._labPlasmaPreflusso_3.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaPreflusso_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaPreflusso_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaPreflusso_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaPreflusso.SetIndex(Me._labPlasmaPreflusso_3, CType(3, Short))
		Me._labPlasmaPreflusso_3.Location = New System.Drawing.Point(12, 15)
		Me._labPlasmaPreflusso_3.Name = "_labPlasmaPreflusso_3"
		Me._labPlasmaPreflusso_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaPreflusso_3.Size = New System.Drawing.Size(161, 20)
		Me._labPlasmaPreflusso_3.TabIndex = 171
		Me._labPlasmaPreflusso_3.Text = "Preflusso"
		Me._labPlasmaPreflusso_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'_frmProcesso_3
		'
		Me._frmProcesso_3.BackColor = System.Drawing.SystemColors.Control
		Me._frmProcesso_3.Controls.Add(Me._cbTipoTorcia_3)
		Me._frmProcesso_3.Controls.Add(Me._cbSpessore_3)
		Me._frmProcesso_3.Controls.Add(Me._cbTipoGas_3)
		Me._frmProcesso_3.Controls.Add(Me._cbCorrente_3)
		Me._frmProcesso_3.Controls.Add(Me._cbMateriale_3)
		Me._frmProcesso_3.Controls.Add(Me._Label18_3)
		Me._frmProcesso_3.Controls.Add(Me._Label12_3)
		Me._frmProcesso_3.Controls.Add(Me._labSpessore_3)
		Me._frmProcesso_3.Controls.Add(Me._labTipiDiGas_3)
		Me._frmProcesso_3.Controls.Add(Me._labCorrenteNominale_3)
		Me._frmProcesso_3.Controls.Add(Me._labMateriale_3)
		Me._frmProcesso_3.Controls.Add(Me._labTipoTorcia_3)
		Me._frmProcesso_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmProcesso_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmProcesso.SetIndex(Me._frmProcesso_3, CType(3, Short))
		Me._frmProcesso_3.Location = New System.Drawing.Point(5, 5)
		Me._frmProcesso_3.Name = "_frmProcesso_3"
		Me._frmProcesso_3.Padding = New System.Windows.Forms.Padding(0)
		Me._frmProcesso_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmProcesso_3.Size = New System.Drawing.Size(386, 165)
		Me._frmProcesso_3.TabIndex = 180
		Me._frmProcesso_3.TabStop = False
		Me._frmProcesso_3.Text = "Selezione Processo"
		'_cbTipoTorcia_3
		'
		Me._cbTipoTorcia_3.BackColor = System.Drawing.SystemColors.Window
		Me._cbTipoTorcia_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbTipoTorcia_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbTipoTorcia_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbTipoTorcia.SetIndex(Me._cbTipoTorcia_3, CType(3, Short))
		Me._cbTipoTorcia_3.Location = New System.Drawing.Point(171, 15)
		Me._cbTipoTorcia_3.Name = "_cbTipoTorcia_3"
		Me._cbTipoTorcia_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbTipoTorcia_3.Size = New System.Drawing.Size(166, 26)
		Me._cbTipoTorcia_3.TabIndex = 36
		Me._cbTipoTorcia_3.Text = "Tipo Torcia"
		'_cbSpessore_3
		'
		Me._cbSpessore_3.BackColor = System.Drawing.SystemColors.Window
		Me._cbSpessore_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbSpessore_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbSpessore_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbSpessore.SetIndex(Me._cbSpessore_3, CType(3, Short))
		Me._cbSpessore_3.Location = New System.Drawing.Point(171, 127)
		Me._cbSpessore_3.Name = "_cbSpessore_3"
		Me._cbSpessore_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbSpessore_3.Size = New System.Drawing.Size(166, 26)
		Me._cbSpessore_3.TabIndex = 40
		Me._cbSpessore_3.Text = "Spessore"
		'_cbTipoGas_3
		'
		Me._cbTipoGas_3.BackColor = System.Drawing.SystemColors.Window
		Me._cbTipoGas_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbTipoGas_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbTipoGas_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbTipoGas.SetIndex(Me._cbTipoGas_3, CType(3, Short))
		Me._cbTipoGas_3.Location = New System.Drawing.Point(171, 99)
		Me._cbTipoGas_3.Name = "_cbTipoGas_3"
		Me._cbTipoGas_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbTipoGas_3.Size = New System.Drawing.Size(166, 26)
		Me._cbTipoGas_3.Sorted = True
		Me._cbTipoGas_3.TabIndex = 39
		Me._cbTipoGas_3.Text = "Tipi di Gas"
		'_cbCorrente_3
		'
		Me._cbCorrente_3.BackColor = System.Drawing.SystemColors.Window
		Me._cbCorrente_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbCorrente_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbCorrente_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbCorrente.SetIndex(Me._cbCorrente_3, CType(3, Short))
		Me._cbCorrente_3.Location = New System.Drawing.Point(171, 71)
		Me._cbCorrente_3.Name = "_cbCorrente_3"
		Me._cbCorrente_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbCorrente_3.Size = New System.Drawing.Size(166, 26)
		Me._cbCorrente_3.TabIndex = 38
		Me._cbCorrente_3.Text = "Corrente Nominale"
		'_cbMateriale_3
		'
		Me._cbMateriale_3.BackColor = System.Drawing.SystemColors.Window
		Me._cbMateriale_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbMateriale_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbMateriale_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbMateriale.SetIndex(Me._cbMateriale_3, CType(3, Short))
		Me._cbMateriale_3.Location = New System.Drawing.Point(171, 43)
		Me._cbMateriale_3.Name = "_cbMateriale_3"
		Me._cbMateriale_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbMateriale_3.Size = New System.Drawing.Size(166, 26)
		Me._cbMateriale_3.TabIndex = 37
		Me._cbMateriale_3.Text = "Materiale"
		'_Label18_3
		'
		Me._Label18_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label18_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label18_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label18_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label18.SetIndex(Me._Label18_3, CType(3, Short))
		Me._Label18_3.Location = New System.Drawing.Point(345, 72)
		Me._Label18_3.Name = "_Label18_3"
		Me._Label18_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label18_3.Size = New System.Drawing.Size(37, 21)
		Me._Label18_3.TabIndex = 187
		Me._Label18_3.Text = "A"
		'_Label12_3
		'
		Me._Label12_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label12_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label12_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label12_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.SetIndex(Me._Label12_3, CType(3, Short))
		Me._Label12_3.Location = New System.Drawing.Point(345, 128)
		Me._Label12_3.Name = "_Label12_3"
		Me._Label12_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label12_3.Size = New System.Drawing.Size(37, 21)
		Me._Label12_3.TabIndex = 186
		Me._Label12_3.Text = "mm"
		'_labSpessore_3
		'
		Me._labSpessore_3.BackColor = System.Drawing.SystemColors.Control
		Me._labSpessore_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labSpessore_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labSpessore_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSpessore.SetIndex(Me._labSpessore_3, CType(3, Short))
		Me._labSpessore_3.Location = New System.Drawing.Point(8, 134)
		Me._labSpessore_3.Name = "_labSpessore_3"
		Me._labSpessore_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labSpessore_3.Size = New System.Drawing.Size(163, 21)
		Me._labSpessore_3.TabIndex = 185
		Me._labSpessore_3.Text = "Spessore"
		Me._labSpessore_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'_labTipiDiGas_3
		'
		Me._labTipiDiGas_3.BackColor = System.Drawing.SystemColors.Control
		Me._labTipiDiGas_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTipiDiGas_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTipiDiGas_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTipiDiGas.SetIndex(Me._labTipiDiGas_3, CType(3, Short))
		Me._labTipiDiGas_3.Location = New System.Drawing.Point(8, 106)
		Me._labTipiDiGas_3.Name = "_labTipiDiGas_3"
		Me._labTipiDiGas_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTipiDiGas_3.Size = New System.Drawing.Size(163, 21)
		Me._labTipiDiGas_3.TabIndex = 184
		Me._labTipiDiGas_3.Text = "Tipi Di Gas"
		Me._labTipiDiGas_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'_labCorrenteNominale_3
		'
		Me._labCorrenteNominale_3.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteNominale_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteNominale_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteNominale_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteNominale.SetIndex(Me._labCorrenteNominale_3, CType(3, Short))
		Me._labCorrenteNominale_3.Location = New System.Drawing.Point(8, 78)
		Me._labCorrenteNominale_3.Name = "_labCorrenteNominale_3"
		Me._labCorrenteNominale_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteNominale_3.Size = New System.Drawing.Size(163, 21)
		Me._labCorrenteNominale_3.TabIndex = 183
		Me._labCorrenteNominale_3.Text = "Corrente Nominale"
		Me._labCorrenteNominale_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'_labMateriale_3
		'
		Me._labMateriale_3.BackColor = System.Drawing.SystemColors.Control
		Me._labMateriale_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labMateriale_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labMateriale_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labMateriale.SetIndex(Me._labMateriale_3, CType(3, Short))
		Me._labMateriale_3.Location = New System.Drawing.Point(8, 50)
		Me._labMateriale_3.Name = "_labMateriale_3"
		Me._labMateriale_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labMateriale_3.Size = New System.Drawing.Size(163, 21)
		Me._labMateriale_3.TabIndex = 182
		Me._labMateriale_3.Text = "Materiale"
		Me._labMateriale_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'_labTipoTorcia_3
		'
		Me._labTipoTorcia_3.BackColor = System.Drawing.SystemColors.Control
		Me._labTipoTorcia_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTipoTorcia_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTipoTorcia_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTipoTorcia.SetIndex(Me._labTipoTorcia_3, CType(3, Short))
		Me._labTipoTorcia_3.Location = New System.Drawing.Point(8, 22)
		Me._labTipoTorcia_3.Name = "_labTipoTorcia_3"
		Me._labTipoTorcia_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTipoTorcia_3.Size = New System.Drawing.Size(163, 21)
		Me._labTipoTorcia_3.TabIndex = 181
		Me._labTipoTorcia_3.Text = "Tipo Torcia"
		Me._labTipoTorcia_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'_frmDatiGenerali_3
		'
		Me._frmDatiGenerali_3.BackColor = System.Drawing.SystemColors.Control
		Me._frmDatiGenerali_3.Controls.Add(Me._txtCorrenteSpigolo_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._txtCorrenteArco_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._txtTensioneArco_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._txtAltezzaSfondamento_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._txtAltezzaTrasferimento_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._txtAltezzaTaglio_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._txtRitardoMovimento_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._txtRitardoInserzione_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._txtTempoSfondamento_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._txtKerf_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._txtVelocita_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._Label21_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._labCorrenteSpigolo_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._Label19_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._labCorrenteArco_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._Label17_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._labTensioneArco_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._Label15_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._labAltezzaSfondamento_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._Label13_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._labAltezzaTrasferimento_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._Label11_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._labAltezzaTaglio_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._Label9_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._labRitardoMovimento_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._Label7_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._labRitardoInserzione_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._Label5_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._labTempoSfondamento_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._Label3_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._labKerf_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._Label1_3)
		Me._frmDatiGenerali_3.Controls.Add(Me._labVelocita_3)
		Me._frmDatiGenerali_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmDatiGenerali_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmDatiGenerali.SetIndex(Me._frmDatiGenerali_3, CType(3, Short))
		Me._frmDatiGenerali_3.Location = New System.Drawing.Point(393, 5)
		Me._frmDatiGenerali_3.Name = "_frmDatiGenerali_3"
		Me._frmDatiGenerali_3.Padding = New System.Windows.Forms.Padding(0)
		Me._frmDatiGenerali_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmDatiGenerali_3.Size = New System.Drawing.Size(387, 383)
		Me._frmDatiGenerali_3.TabIndex = 188
		Me._frmDatiGenerali_3.TabStop = False
		Me._frmDatiGenerali_3.Text = "Dati Generali CNC"
		'_txtCorrenteSpigolo_3
		'
		Me._txtCorrenteSpigolo_3.AcceptsReturn = True
		Me._txtCorrenteSpigolo_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtCorrenteSpigolo_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCorrenteSpigolo_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCorrenteSpigolo_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCorrenteSpigolo.SetIndex(Me._txtCorrenteSpigolo_3, CType(3, Short))
		Me._txtCorrenteSpigolo_3.Location = New System.Drawing.Point(232, 321)
		Me._txtCorrenteSpigolo_3.MaxLength = 0
		Me._txtCorrenteSpigolo_3.Name = "_txtCorrenteSpigolo_3"
		Me._txtCorrenteSpigolo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCorrenteSpigolo_3.Size = New System.Drawing.Size(81, 27)
		Me._txtCorrenteSpigolo_3.TabIndex = 55
		Me._txtCorrenteSpigolo_3.Text = "0"
		Me._txtCorrenteSpigolo_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'_txtCorrenteArco_3
		'
		Me._txtCorrenteArco_3.AcceptsReturn = True
		Me._txtCorrenteArco_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtCorrenteArco_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCorrenteArco_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCorrenteArco_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCorrenteArco.SetIndex(Me._txtCorrenteArco_3, CType(3, Short))
		Me._txtCorrenteArco_3.Location = New System.Drawing.Point(232, 291)
		Me._txtCorrenteArco_3.MaxLength = 0
		Me._txtCorrenteArco_3.Name = "_txtCorrenteArco_3"
		Me._txtCorrenteArco_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCorrenteArco_3.Size = New System.Drawing.Size(81, 27)
		Me._txtCorrenteArco_3.TabIndex = 54
		Me._txtCorrenteArco_3.Text = "0"
		Me._txtCorrenteArco_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'_txtTensioneArco_3
		'
		Me._txtTensioneArco_3.AcceptsReturn = True
		Me._txtTensioneArco_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtTensioneArco_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTensioneArco_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTensioneArco_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTensioneArco.SetIndex(Me._txtTensioneArco_3, CType(3, Short))
		Me._txtTensioneArco_3.Location = New System.Drawing.Point(232, 262)
		Me._txtTensioneArco_3.MaxLength = 0
		Me._txtTensioneArco_3.Name = "_txtTensioneArco_3"
		Me._txtTensioneArco_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTensioneArco_3.Size = New System.Drawing.Size(81, 27)
		Me._txtTensioneArco_3.TabIndex = 53
		Me._txtTensioneArco_3.Text = "0"
		Me._txtTensioneArco_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'_txtAltezzaSfondamento_3
		'
		Me._txtAltezzaSfondamento_3.AcceptsReturn = True
		Me._txtAltezzaSfondamento_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaSfondamento_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaSfondamento_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaSfondamento_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaSfondamento.SetIndex(Me._txtAltezzaSfondamento_3, CType(3, Short))
		Me._txtAltezzaSfondamento_3.Location = New System.Drawing.Point(232, 234)
		Me._txtAltezzaSfondamento_3.MaxLength = 0
		Me._txtAltezzaSfondamento_3.Name = "_txtAltezzaSfondamento_3"
		Me._txtAltezzaSfondamento_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaSfondamento_3.Size = New System.Drawing.Size(81, 27)
		Me._txtAltezzaSfondamento_3.TabIndex = 52
		Me._txtAltezzaSfondamento_3.Text = "0"
		Me._txtAltezzaSfondamento_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'_txtAltezzaTrasferimento_3
		'
		Me._txtAltezzaTrasferimento_3.AcceptsReturn = True
		Me._txtAltezzaTrasferimento_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaTrasferimento_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaTrasferimento_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTrasferimento_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaTrasferimento.SetIndex(Me._txtAltezzaTrasferimento_3, CType(3, Short))
		Me._txtAltezzaTrasferimento_3.Location = New System.Drawing.Point(232, 206)
		Me._txtAltezzaTrasferimento_3.MaxLength = 0
		Me._txtAltezzaTrasferimento_3.Name = "_txtAltezzaTrasferimento_3"
		Me._txtAltezzaTrasferimento_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaTrasferimento_3.Size = New System.Drawing.Size(81, 27)
		Me._txtAltezzaTrasferimento_3.TabIndex = 51
		Me._txtAltezzaTrasferimento_3.Text = "0"
		Me._txtAltezzaTrasferimento_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'_txtAltezzaTaglio_3
		'
		Me._txtAltezzaTaglio_3.AcceptsReturn = True
		Me._txtAltezzaTaglio_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaTaglio_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaTaglio_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTaglio_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaTaglio.SetIndex(Me._txtAltezzaTaglio_3, CType(3, Short))
		Me._txtAltezzaTaglio_3.Location = New System.Drawing.Point(232, 178)
		Me._txtAltezzaTaglio_3.MaxLength = 0
		Me._txtAltezzaTaglio_3.Name = "_txtAltezzaTaglio_3"
		Me._txtAltezzaTaglio_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaTaglio_3.Size = New System.Drawing.Size(81, 27)
		Me._txtAltezzaTaglio_3.TabIndex = 50
		Me._txtAltezzaTaglio_3.Text = "0"
		Me._txtAltezzaTaglio_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'_txtRitardoMovimento_3
		'
		Me._txtRitardoMovimento_3.AcceptsReturn = True
		Me._txtRitardoMovimento_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtRitardoMovimento_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtRitardoMovimento_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoMovimento_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoMovimento.SetIndex(Me._txtRitardoMovimento_3, CType(3, Short))
		Me._txtRitardoMovimento_3.Location = New System.Drawing.Point(232, 150)
		Me._txtRitardoMovimento_3.MaxLength = 0
		Me._txtRitardoMovimento_3.Name = "_txtRitardoMovimento_3"
		Me._txtRitardoMovimento_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtRitardoMovimento_3.Size = New System.Drawing.Size(81, 27)
		Me._txtRitardoMovimento_3.TabIndex = 49
		Me._txtRitardoMovimento_3.Text = "0"
		Me._txtRitardoMovimento_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'_txtRitardoInserzione_3
		'
		Me._txtRitardoInserzione_3.AcceptsReturn = True
		Me._txtRitardoInserzione_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtRitardoInserzione_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtRitardoInserzione_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoInserzione_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoInserzione.SetIndex(Me._txtRitardoInserzione_3, CType(3, Short))
		Me._txtRitardoInserzione_3.Location = New System.Drawing.Point(232, 122)
		Me._txtRitardoInserzione_3.MaxLength = 0
		Me._txtRitardoInserzione_3.Name = "_txtRitardoInserzione_3"
		Me._txtRitardoInserzione_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtRitardoInserzione_3.Size = New System.Drawing.Size(81, 27)
		Me._txtRitardoInserzione_3.TabIndex = 48
		Me._txtRitardoInserzione_3.Text = "0"
		Me._txtRitardoInserzione_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'_txtTempoSfondamento_3
		'
		Me._txtTempoSfondamento_3.AcceptsReturn = True
		Me._txtTempoSfondamento_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtTempoSfondamento_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTempoSfondamento_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTempoSfondamento_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTempoSfondamento.SetIndex(Me._txtTempoSfondamento_3, CType(3, Short))
		Me._txtTempoSfondamento_3.Location = New System.Drawing.Point(232, 94)
		Me._txtTempoSfondamento_3.MaxLength = 0
		Me._txtTempoSfondamento_3.Name = "_txtTempoSfondamento_3"
		Me._txtTempoSfondamento_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTempoSfondamento_3.Size = New System.Drawing.Size(81, 27)
		Me._txtTempoSfondamento_3.TabIndex = 47
		Me._txtTempoSfondamento_3.Text = "0"
		Me._txtTempoSfondamento_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'_txtKerf_3
		'
		Me._txtKerf_3.AcceptsReturn = True
		Me._txtKerf_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtKerf_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtKerf_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtKerf_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtKerf.SetIndex(Me._txtKerf_3, CType(3, Short))
		Me._txtKerf_3.Location = New System.Drawing.Point(232, 66)
		Me._txtKerf_3.MaxLength = 0
		Me._txtKerf_3.Name = "_txtKerf_3"
		Me._txtKerf_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtKerf_3.Size = New System.Drawing.Size(81, 27)
		Me._txtKerf_3.TabIndex = 46
		Me._txtKerf_3.Text = "0"
		Me._txtKerf_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'_txtVelocita_3
		'
		Me._txtVelocita_3.AcceptsReturn = True
		Me._txtVelocita_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtVelocita_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtVelocita_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtVelocita_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVelocita.SetIndex(Me._txtVelocita_3, CType(3, Short))
		Me._txtVelocita_3.Location = New System.Drawing.Point(232, 38)
		Me._txtVelocita_3.MaxLength = 0
		Me._txtVelocita_3.Name = "_txtVelocita_3"
		Me._txtVelocita_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtVelocita_3.Size = New System.Drawing.Size(81, 27)
		Me._txtVelocita_3.TabIndex = 45
		Me._txtVelocita_3.Text = "0"
		Me._txtVelocita_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'_Label21_3
		'
		Me._Label21_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label21_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label21_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label21_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label21.SetIndex(Me._Label21_3, CType(3, Short))
		Me._Label21_3.Location = New System.Drawing.Point(314, 328)
		Me._Label21_3.Name = "_Label21_3"
		Me._Label21_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label21_3.Size = New System.Drawing.Size(69, 21)
		Me._Label21_3.TabIndex = 210
		Me._Label21_3.Text = "%"
		'_labCorrenteSpigolo_3
		'
		Me._labCorrenteSpigolo_3.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteSpigolo_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteSpigolo_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteSpigolo_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteSpigolo.SetIndex(Me._labCorrenteSpigolo_3, CType(3, Short))
		Me._labCorrenteSpigolo_3.Location = New System.Drawing.Point(8, 328)
		Me._labCorrenteSpigolo_3.Name = "_labCorrenteSpigolo_3"
		Me._labCorrenteSpigolo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteSpigolo_3.Size = New System.Drawing.Size(221, 21)
		Me._labCorrenteSpigolo_3.TabIndex = 209
		Me._labCorrenteSpigolo_3.Text = "Corrente di Spigolo"
		Me._labCorrenteSpigolo_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'_Label19_3
		'
		Me._Label19_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label19_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label19_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label19_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.SetIndex(Me._Label19_3, CType(3, Short))
		Me._Label19_3.Location = New System.Drawing.Point(314, 298)
		Me._Label19_3.Name = "_Label19_3"
		Me._Label19_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label19_3.Size = New System.Drawing.Size(69, 21)
		Me._Label19_3.TabIndex = 208
		Me._Label19_3.Text = "amps"
		'_labCorrenteArco_3
		'
		Me._labCorrenteArco_3.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteArco_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteArco_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteArco_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteArco.SetIndex(Me._labCorrenteArco_3, CType(3, Short))
		Me._labCorrenteArco_3.Location = New System.Drawing.Point(8, 300)
		Me._labCorrenteArco_3.Name = "_labCorrenteArco_3"
		Me._labCorrenteArco_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteArco_3.Size = New System.Drawing.Size(221, 21)
		Me._labCorrenteArco_3.TabIndex = 207
		Me._labCorrenteArco_3.Text = "Corrente Arco"
		Me._labCorrenteArco_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'_Label17_3
		'
		Me._Label17_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label17_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label17_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label17_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.SetIndex(Me._Label17_3, CType(3, Short))
		Me._Label17_3.Location = New System.Drawing.Point(314, 270)
		Me._Label17_3.Name = "_Label17_3"
		Me._Label17_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label17_3.Size = New System.Drawing.Size(69, 21)
		Me._Label17_3.TabIndex = 206
		Me._Label17_3.Text = "volts"
		'_labTensioneArco_3
		'
		Me._labTensioneArco_3.BackColor = System.Drawing.SystemColors.Control
		Me._labTensioneArco_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTensioneArco_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTensioneArco_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTensioneArco.SetIndex(Me._labTensioneArco_3, CType(3, Short))
		Me._labTensioneArco_3.Location = New System.Drawing.Point(8, 272)
		Me._labTensioneArco_3.Name = "_labTensioneArco_3"
		Me._labTensioneArco_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTensioneArco_3.Size = New System.Drawing.Size(221, 21)
		Me._labTensioneArco_3.TabIndex = 205
		Me._labTensioneArco_3.Text = "Tensione Arco"
		Me._labTensioneArco_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'_Label15_3
		'
		Me._Label15_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label15_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label15_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label15_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.SetIndex(Me._Label15_3, CType(3, Short))
		Me._Label15_3.Location = New System.Drawing.Point(314, 241)
		Me._Label15_3.Name = "_Label15_3"
		Me._Label15_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label15_3.Size = New System.Drawing.Size(69, 21)
		Me._Label15_3.TabIndex = 204
		Me._Label15_3.Text = "mm"
		'_labAltezzaSfondamento_3
		'
		Me._labAltezzaSfondamento_3.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaSfondamento_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaSfondamento_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaSfondamento_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaSfondamento.SetIndex(Me._labAltezzaSfondamento_3, CType(3, Short))
		Me._labAltezzaSfondamento_3.Location = New System.Drawing.Point(8, 243)
		Me._labAltezzaSfondamento_3.Name = "_labAltezzaSfondamento_3"
		Me._labAltezzaSfondamento_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaSfondamento_3.Size = New System.Drawing.Size(221, 21)
		Me._labAltezzaSfondamento_3.TabIndex = 203
		Me._labAltezzaSfondamento_3.Text = "Altezza per Sfondamento"
		Me._labAltezzaSfondamento_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'_Label13_3
		'
		Me._Label13_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label13_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label13_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label13_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.SetIndex(Me._Label13_3, CType(3, Short))
		Me._Label13_3.Location = New System.Drawing.Point(314, 213)
		Me._Label13_3.Name = "_Label13_3"
		Me._Label13_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label13_3.Size = New System.Drawing.Size(69, 21)
		Me._Label13_3.TabIndex = 202
		Me._Label13_3.Text = "mm"
		'_labAltezzaTrasferimento_3
		'
		Me._labAltezzaTrasferimento_3.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaTrasferimento_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaTrasferimento_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaTrasferimento_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaTrasferimento.SetIndex(Me._labAltezzaTrasferimento_3, CType(3, Short))
		Me._labAltezzaTrasferimento_3.Location = New System.Drawing.Point(8, 215)
		Me._labAltezzaTrasferimento_3.Name = "_labAltezzaTrasferimento_3"
		Me._labAltezzaTrasferimento_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaTrasferimento_3.Size = New System.Drawing.Size(221, 21)
		Me._labAltezzaTrasferimento_3.TabIndex = 201
		Me._labAltezzaTrasferimento_3.Text = "Altezza Trasferimento Arco"
		Me._labAltezzaTrasferimento_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'_Label11_3
		'
		Me._Label11_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label11_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label11_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_3, CType(3, Short))
		Me._Label11_3.Location = New System.Drawing.Point(314, 185)
		Me._Label11_3.Name = "_Label11_3"
		Me._Label11_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_3.Size = New System.Drawing.Size(69, 21)
		Me._Label11_3.TabIndex = 200
		Me._Label11_3.Text = "mm"
		'_labAltezzaTaglio_3
		'
		Me._labAltezzaTaglio_3.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaTaglio_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaTaglio_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaTaglio_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaTaglio.SetIndex(Me._labAltezzaTaglio_3, CType(3, Short))
		Me._labAltezzaTaglio_3.Location = New System.Drawing.Point(8, 187)
		Me._labAltezzaTaglio_3.Name = "_labAltezzaTaglio_3"
		Me._labAltezzaTaglio_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labAltezzaTaglio_3.Size = New System.Drawing.Size(221, 21)
		Me._labAltezzaTaglio_3.TabIndex = 199
		Me._labAltezzaTaglio_3.Text = "AltezzaTaglio"
		Me._labAltezzaTaglio_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'_Label9_3
		'
		Me._Label9_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_3, CType(3, Short))
		Me._Label9_3.Location = New System.Drawing.Point(314, 157)
		Me._Label9_3.Name = "_Label9_3"
		Me._Label9_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_3.Size = New System.Drawing.Size(69, 21)
		Me._Label9_3.TabIndex = 198
		Me._Label9_3.Text = "sec."
		'_labRitardoMovimento_3
		'
		Me._labRitardoMovimento_3.BackColor = System.Drawing.SystemColors.Control
		Me._labRitardoMovimento_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labRitardoMovimento_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labRitardoMovimento_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labRitardoMovimento.SetIndex(Me._labRitardoMovimento_3, CType(3, Short))
		Me._labRitardoMovimento_3.Location = New System.Drawing.Point(8, 159)
		Me._labRitardoMovimento_3.Name = "_labRitardoMovimento_3"
		Me._labRitardoMovimento_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labRitardoMovimento_3.Size = New System.Drawing.Size(221, 21)
		Me._labRitardoMovimento_3.TabIndex = 197
		Me._labRitardoMovimento_3.Text = "Ritardo Movimento dopo HCS"
		Me._labRitardoMovimento_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'_Label7_3
		'
		Me._Label7_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label7_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label7_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_3, CType(3, Short))
		Me._Label7_3.Location = New System.Drawing.Point(314, 129)
		Me._Label7_3.Name = "_Label7_3"
		Me._Label7_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_3.Size = New System.Drawing.Size(69, 21)
		Me._Label7_3.TabIndex = 196
		Me._Label7_3.Text = "sec."
		'_labRitardoInserzione_3
		'
		Me._labRitardoInserzione_3.BackColor = System.Drawing.SystemColors.Control
		Me._labRitardoInserzione_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labRitardoInserzione_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labRitardoInserzione_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labRitardoInserzione.SetIndex(Me._labRitardoInserzione_3, CType(3, Short))
		Me._labRitardoInserzione_3.Location = New System.Drawing.Point(8, 131)
		Me._labRitardoInserzione_3.Name = "_labRitardoInserzione_3"
		Me._labRitardoInserzione_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labRitardoInserzione_3.Size = New System.Drawing.Size(221, 21)
		Me._labRitardoInserzione_3.TabIndex = 195
		Me._labRitardoInserzione_3.Text = "Ritardo Inserzione HCS"
		Me._labRitardoInserzione_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'_Label5_3
		'
		Me._Label5_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label5_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label5_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(Me._Label5_3, CType(3, Short))
		Me._Label5_3.Location = New System.Drawing.Point(314, 101)
		Me._Label5_3.Name = "_Label5_3"
		Me._Label5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_3.Size = New System.Drawing.Size(69, 21)
		Me._Label5_3.TabIndex = 194
		Me._Label5_3.Text = "sec."
		'_labTempoSfondamento_3
		'
		Me._labTempoSfondamento_3.BackColor = System.Drawing.SystemColors.Control
		Me._labTempoSfondamento_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTempoSfondamento_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTempoSfondamento_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTempoSfondamento.SetIndex(Me._labTempoSfondamento_3, CType(3, Short))
		Me._labTempoSfondamento_3.Location = New System.Drawing.Point(8, 103)
		Me._labTempoSfondamento_3.Name = "_labTempoSfondamento_3"
		Me._labTempoSfondamento_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTempoSfondamento_3.Size = New System.Drawing.Size(221, 21)
		Me._labTempoSfondamento_3.TabIndex = 193
		Me._labTempoSfondamento_3.Text = "Tempo di Sfondamento"
		Me._labTempoSfondamento_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'_Label3_3
		'
		Me._Label3_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_3, CType(3, Short))
		Me._Label3_3.Location = New System.Drawing.Point(314, 73)
		Me._Label3_3.Name = "_Label3_3"
		Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_3.Size = New System.Drawing.Size(69, 21)
		Me._Label3_3.TabIndex = 192
		Me._Label3_3.Text = "mm"
		'_labKerf_3
		'
		Me._labKerf_3.BackColor = System.Drawing.SystemColors.Control
		Me._labKerf_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labKerf_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labKerf_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labKerf.SetIndex(Me._labKerf_3, CType(3, Short))
		Me._labKerf_3.Location = New System.Drawing.Point(8, 75)
		Me._labKerf_3.Name = "_labKerf_3"
		Me._labKerf_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labKerf_3.Size = New System.Drawing.Size(221, 21)
		Me._labKerf_3.TabIndex = 191
		Me._labKerf_3.Text = "Kerf"
		Me._labKerf_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'_Label1_3
		'
		Me._Label1_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
		Me._Label1_3.Location = New System.Drawing.Point(314, 45)
		Me._Label1_3.Name = "_Label1_3"
		Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_3.Size = New System.Drawing.Size(69, 21)
		Me._Label1_3.TabIndex = 190
		Me._Label1_3.Text = "mm/min"
		'_labVelocita_3
		'
		Me._labVelocita_3.BackColor = System.Drawing.SystemColors.Control
		Me._labVelocita_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labVelocita_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labVelocita_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labVelocita.SetIndex(Me._labVelocita_3, CType(3, Short))
		Me._labVelocita_3.Location = New System.Drawing.Point(8, 47)
		Me._labVelocita_3.Name = "_labVelocita_3"
		Me._labVelocita_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labVelocita_3.Size = New System.Drawing.Size(221, 21)
		Me._labVelocita_3.TabIndex = 189
		Me._labVelocita_3.Text = "Velocità di Taglio"
		Me._labVelocita_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'_frmGasProtezione_3
		'
		Me._frmGasProtezione_3.BackColor = System.Drawing.SystemColors.Control
		Me._frmGasProtezione_3.Controls.Add(Me._txtProtezioneTaglio_3)
		Me._frmGasProtezione_3.Controls.Add(Me._txtProtezionePreflusso_3)
		Me._frmGasProtezione_3.Controls.Add(Me._Label10_3)
		Me._frmGasProtezione_3.Controls.Add(Me._labProtezioneTaglio_3)
		Me._frmGasProtezione_3.Controls.Add(Me._Label16_3)
		Me._frmGasProtezione_3.Controls.Add(Me._labProtezionePreflusso_3)
		Me._frmGasProtezione_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmGasProtezione_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmGasProtezione.SetIndex(Me._frmGasProtezione_3, CType(3, Short))
		Me._frmGasProtezione_3.Location = New System.Drawing.Point(5, 303)
		Me._frmGasProtezione_3.Name = "_frmGasProtezione_3"
		Me._frmGasProtezione_3.Padding = New System.Windows.Forms.Padding(0)
		Me._frmGasProtezione_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmGasProtezione_3.Size = New System.Drawing.Size(386, 85)
		Me._frmGasProtezione_3.TabIndex = 284
		Me._frmGasProtezione_3.TabStop = False
		Me._frmGasProtezione_3.Text = "Gas Protezione (N2)"
		'_txtProtezioneTaglio_3
		'
		Me._txtProtezioneTaglio_3.AcceptsReturn = True
		Me._txtProtezioneTaglio_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtProtezioneTaglio_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtProtezioneTaglio_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtProtezioneTaglio_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProtezioneTaglio.SetIndex(Me._txtProtezioneTaglio_3, CType(3, Short))
		Me._txtProtezioneTaglio_3.Location = New System.Drawing.Point(244, 47)
	End Sub
#End Region 
End Class
