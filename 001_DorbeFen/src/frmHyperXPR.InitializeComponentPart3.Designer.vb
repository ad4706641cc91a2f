Partial Class frmHyperXPR
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart3()
		'NOTE: The following procedure is required by the Windows Form Designer
		'It can be modified using the Windows Form Designer.  
		'Do not modify it using the code editor.
		Me._Label11_2.TabIndex = 158
		Me._Label11_2.Text = "mm"
		Me._labAltezzaTrasferimento_2.BackColor = System.Drawing.SystemColors.Control
		Me._labAltezzaTrasferimento_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labAltezzaTrasferimento_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labAltezzaTrasferimento_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labAltezzaTrasferimento.SetIndex(Me._labAltezzaTrasferimento_2, CType(2, Short))
		Me._labAltezzaTrasferimento_2.Location = New System.Drawing.Point(8, 190)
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
		Me._Label13_2.Location = New System.Drawing.Point(314, 188)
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
		Me._labAltezzaSfondamento_2.Location = New System.Drawing.Point(8, 218)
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
		Me._Label15_2.Location = New System.Drawing.Point(314, 216)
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
		Me._labTensioneArco_2.Location = New System.Drawing.Point(8, 247)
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
		Me._Label17_2.Location = New System.Drawing.Point(314, 245)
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
		Me._labCorrenteArco_2.Location = New System.Drawing.Point(8, 275)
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
		Me._Label19_2.Location = New System.Drawing.Point(314, 273)
		Me._Label19_2.Name = "_Label19_2"
		Me._Label19_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label19_2.Size = New System.Drawing.Size(69, 21)
		Me._Label19_2.TabIndex = 150
		Me._Label19_2.Text = "amps"
		Me._frmProcesso_2.BackColor = System.Drawing.SystemColors.Control
		Me._frmProcesso_2.Controls.Add(Me._cbCutType_2)
		Me._frmProcesso_2.Controls.Add(Me._labCutType_2)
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
		Me._frmProcesso_2.Size = New System.Drawing.Size(386, 219)
		Me._frmProcesso_2.TabIndex = 123
		Me._frmProcesso_2.TabStop = False
		Me._frmProcesso_2.Text = "Selezione Processo"
		Me._cbCutType_2.BackColor = System.Drawing.SystemColors.Window
		Me._cbCutType_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbCutType_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbCutType_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbCutType.SetIndex(Me._cbCutType_2, CType(2, Short))
		Me._cbCutType_2.Items.AddRange(New Object(){"Cut", "Underwater"})
		Me._cbCutType_2.Location = New System.Drawing.Point(171, 180)
		Me._cbCutType_2.Name = "_cbCutType_2"
		Me._cbCutType_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbCutType_2.Size = New System.Drawing.Size(166, 26)
		Me._cbCutType_2.TabIndex = 287
		Me._cbCutType_2.Text = "Tipo Taglio"
		Me._labCutType_2.BackColor = System.Drawing.SystemColors.Control
		Me._labCutType_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCutType_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCutType_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCutType.SetIndex(Me._labCutType_2, CType(2, Short))
		Me._labCutType_2.Location = New System.Drawing.Point(8, 185)
		Me._labCutType_2.Name = "_labCutType_2"
		Me._labCutType_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCutType_2.Size = New System.Drawing.Size(163, 21)
		Me._labCutType_2.TabIndex = 286
		Me._labCutType_2.Text = "D - Cut Type"
		Me._labCutType_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._cbMateriale_2.BackColor = System.Drawing.SystemColors.Window
		Me._cbMateriale_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbMateriale_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbMateriale_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbMateriale.SetIndex(Me._cbMateriale_2, CType(2, Short))
		Me._cbMateriale_2.Location = New System.Drawing.Point(171, 48)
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
		Me._cbCorrente_2.Location = New System.Drawing.Point(171, 81)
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
		Me._cbTipoGas_2.Location = New System.Drawing.Point(171, 114)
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
		Me._cbSpessore_2.Location = New System.Drawing.Point(171, 147)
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
		Me._labTipoTorcia_2.Location = New System.Drawing.Point(8, 20)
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
		Me._labMateriale_2.Location = New System.Drawing.Point(8, 53)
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
		Me._labCorrenteNominale_2.Location = New System.Drawing.Point(8, 86)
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
		Me._labTipiDiGas_2.Location = New System.Drawing.Point(8, 119)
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
		Me._labSpessore_2.Location = New System.Drawing.Point(8, 152)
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
		Me._Label12_2.Location = New System.Drawing.Point(345, 152)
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
		Me._Label18_2.Location = New System.Drawing.Point(345, 86)
		Me._Label18_2.Name = "_Label18_2"
		Me._Label18_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label18_2.Size = New System.Drawing.Size(37, 21)
		Me._Label18_2.TabIndex = 129
		Me._Label18_2.Text = "amp"
		Me._frmGasPlasma_2.BackColor = System.Drawing.SystemColors.Control
		Me._frmGasPlasma_2.Controls.Add(Me._txtMixedGAS3_2)
		Me._frmGasPlasma_2.Controls.Add(Me._txtMixedGAS2_2)
		Me._frmGasPlasma_2.Controls.Add(Me._txtMixedGAS1_2)
		Me._frmGasPlasma_2.Controls.Add(Me._labMixedGAS3_2)
		Me._frmGasPlasma_2.Controls.Add(Me._labMixedGAS2_2)
		Me._frmGasPlasma_2.Controls.Add(Me._labMixedGAS1_2)
		Me._frmGasPlasma_2.Controls.Add(Me._txtGasProtezioneValue_2)
		Me._frmGasPlasma_2.Controls.Add(Me._txtGasTaglioValue_2)
		Me._frmGasPlasma_2.Controls.Add(Me._txtGasProtezione_2)
		Me._frmGasPlasma_2.Controls.Add(Me._labGasProtezione_2)
		Me._frmGasPlasma_2.Controls.Add(Me._txtGasTaglio_2)
		Me._frmGasPlasma_2.Controls.Add(Me._labGasTaglio_2)
		Me._frmGasPlasma_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmGasPlasma_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmGasPlasma.SetIndex(Me._frmGasPlasma_2, CType(2, Short))
		Me._frmGasPlasma_2.Location = New System.Drawing.Point(5, 223)
		Me._frmGasPlasma_2.Name = "_frmGasPlasma_2"
		Me._frmGasPlasma_2.Padding = New System.Windows.Forms.Padding(0)
		Me._frmGasPlasma_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmGasPlasma_2.Size = New System.Drawing.Size(386, 169)
		Me._frmGasPlasma_2.TabIndex = 109
		Me._frmGasPlasma_2.TabStop = False
		Me._frmGasPlasma_2.Text = "Gas Plasma"
		Me._txtMixedGAS3_2.AcceptsReturn = True
		Me._txtMixedGAS3_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtMixedGAS3_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMixedGAS3_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtMixedGAS3_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMixedGAS3.SetIndex(Me._txtMixedGAS3_2, CType(2, Short))
		Me._txtMixedGAS3_2.Location = New System.Drawing.Point(176, 129)
		Me._txtMixedGAS3_2.MaxLength = 0
		Me._txtMixedGAS3_2.Name = "_txtMixedGAS3_2"
		Me._txtMixedGAS3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMixedGAS3_2.Size = New System.Drawing.Size(87, 27)
		Me._txtMixedGAS3_2.TabIndex = 128
		Me._txtMixedGAS3_2.Text = "0"
		Me._txtMixedGAS3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtMixedGAS2_2.AcceptsReturn = True
		Me._txtMixedGAS2_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtMixedGAS2_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMixedGAS2_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtMixedGAS2_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMixedGAS2.SetIndex(Me._txtMixedGAS2_2, CType(2, Short))
		Me._txtMixedGAS2_2.Location = New System.Drawing.Point(176, 102)
		Me._txtMixedGAS2_2.MaxLength = 0
		Me._txtMixedGAS2_2.Name = "_txtMixedGAS2_2"
		Me._txtMixedGAS2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMixedGAS2_2.Size = New System.Drawing.Size(87, 27)
		Me._txtMixedGAS2_2.TabIndex = 127
		Me._txtMixedGAS2_2.Text = "0"
		Me._txtMixedGAS2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtMixedGAS1_2.AcceptsReturn = True
		Me._txtMixedGAS1_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtMixedGAS1_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMixedGAS1_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtMixedGAS1_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMixedGAS1.SetIndex(Me._txtMixedGAS1_2, CType(2, Short))
		Me._txtMixedGAS1_2.Location = New System.Drawing.Point(176, 75)
		Me._txtMixedGAS1_2.MaxLength = 0
		Me._txtMixedGAS1_2.Name = "_txtMixedGAS1_2"
		Me._txtMixedGAS1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMixedGAS1_2.Size = New System.Drawing.Size(87, 27)
		Me._txtMixedGAS1_2.TabIndex = 126
		Me._txtMixedGAS1_2.Text = "0"
		Me._txtMixedGAS1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._labMixedGAS3_2.BackColor = System.Drawing.SystemColors.Control
		Me._labMixedGAS3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labMixedGAS3_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labMixedGAS3_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labMixedGAS3.SetIndex(Me._labMixedGAS3_2, CType(2, Short))
		Me._labMixedGAS3_2.Location = New System.Drawing.Point(10, 136)
		Me._labMixedGAS3_2.Name = "_labMixedGAS3_2"
		Me._labMixedGAS3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labMixedGAS3_2.Size = New System.Drawing.Size(161, 20)
		Me._labMixedGAS3_2.TabIndex = 125
		Me._labMixedGAS3_2.Text = "MIXED_GAS3"
		Me._labMixedGAS3_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._labMixedGAS2_2.BackColor = System.Drawing.SystemColors.Control
		Me._labMixedGAS2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labMixedGAS2_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labMixedGAS2_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labMixedGAS2.SetIndex(Me._labMixedGAS2_2, CType(2, Short))
		Me._labMixedGAS2_2.Location = New System.Drawing.Point(10, 109)
		Me._labMixedGAS2_2.Name = "_labMixedGAS2_2"
		Me._labMixedGAS2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labMixedGAS2_2.Size = New System.Drawing.Size(161, 20)
		Me._labMixedGAS2_2.TabIndex = 124
		Me._labMixedGAS2_2.Text = "MIXED_GAS2"
		Me._labMixedGAS2_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._labMixedGAS1_2.BackColor = System.Drawing.SystemColors.Control
		Me._labMixedGAS1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labMixedGAS1_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labMixedGAS1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labMixedGAS1.SetIndex(Me._labMixedGAS1_2, CType(2, Short))
		Me._labMixedGAS1_2.Location = New System.Drawing.Point(10, 82)
		Me._labMixedGAS1_2.Name = "_labMixedGAS1_2"
		Me._labMixedGAS1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labMixedGAS1_2.Size = New System.Drawing.Size(161, 20)
		Me._labMixedGAS1_2.TabIndex = 123
		Me._labMixedGAS1_2.Text = "MIXED_GAS1"
		Me._labMixedGAS1_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._txtGasProtezioneValue_2.AcceptsReturn = True
		Me._txtGasProtezioneValue_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasProtezioneValue_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasProtezioneValue_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasProtezioneValue_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasProtezioneValue.SetIndex(Me._txtGasProtezioneValue_2, CType(2, Short))
		Me._txtGasProtezioneValue_2.Location = New System.Drawing.Point(269, 48)
		Me._txtGasProtezioneValue_2.MaxLength = 0
		Me._txtGasProtezioneValue_2.Name = "_txtGasProtezioneValue_2"
		Me._txtGasProtezioneValue_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasProtezioneValue_2.Size = New System.Drawing.Size(68, 27)
		Me._txtGasProtezioneValue_2.TabIndex = 122
		Me._txtGasProtezioneValue_2.Text = "0"
		Me._txtGasProtezioneValue_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGasTaglioValue_2.AcceptsReturn = True
		Me._txtGasTaglioValue_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasTaglioValue_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasTaglioValue_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasTaglioValue_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasTaglioValue.SetIndex(Me._txtGasTaglioValue_2, CType(2, Short))
		Me._txtGasTaglioValue_2.Location = New System.Drawing.Point(269, 21)
		Me._txtGasTaglioValue_2.MaxLength = 0
		Me._txtGasTaglioValue_2.Name = "_txtGasTaglioValue_2"
		Me._txtGasTaglioValue_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasTaglioValue_2.Size = New System.Drawing.Size(68, 27)
		Me._txtGasTaglioValue_2.TabIndex = 121
		Me._txtGasTaglioValue_2.Text = "0"
		Me._txtGasTaglioValue_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGasProtezione_2.AcceptsReturn = True
		Me._txtGasProtezione_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasProtezione_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasProtezione_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasProtezione_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasProtezione.SetIndex(Me._txtGasProtezione_2, CType(2, Short))
		Me._txtGasProtezione_2.Location = New System.Drawing.Point(176, 48)
		Me._txtGasProtezione_2.MaxLength = 0
		Me._txtGasProtezione_2.Name = "_txtGasProtezione_2"
		Me._txtGasProtezione_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasProtezione_2.Size = New System.Drawing.Size(87, 27)
		Me._txtGasProtezione_2.TabIndex = 104
		Me._txtGasProtezione_2.Text = "0"
		Me._txtGasProtezione_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._labGasProtezione_2.BackColor = System.Drawing.SystemColors.Control
		Me._labGasProtezione_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGasProtezione_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGasProtezione_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasProtezione.SetIndex(Me._labGasProtezione_2, CType(2, Short))
		Me._labGasProtezione_2.Location = New System.Drawing.Point(10, 56)
		Me._labGasProtezione_2.Name = "_labGasProtezione_2"
		Me._labGasProtezione_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGasProtezione_2.Size = New System.Drawing.Size(161, 20)
		Me._labGasProtezione_2.TabIndex = 107
		Me._labGasProtezione_2.Text = "Protezione"
		Me._labGasProtezione_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._txtGasTaglio_2.AcceptsReturn = True
		Me._txtGasTaglio_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasTaglio_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasTaglio_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasTaglio_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasTaglio.SetIndex(Me._txtGasTaglio_2, CType(2, Short))
		Me._txtGasTaglio_2.Location = New System.Drawing.Point(176, 21)
		Me._txtGasTaglio_2.MaxLength = 0
		Me._txtGasTaglio_2.Name = "_txtGasTaglio_2"
		Me._txtGasTaglio_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasTaglio_2.Size = New System.Drawing.Size(87, 27)
		Me._txtGasTaglio_2.TabIndex = 112
		Me._txtGasTaglio_2.Text = "0"
		Me._txtGasTaglio_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._labGasTaglio_2.BackColor = System.Drawing.SystemColors.Control
		Me._labGasTaglio_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGasTaglio_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGasTaglio_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasTaglio.SetIndex(Me._labGasTaglio_2, CType(2, Short))
		Me._labGasTaglio_2.Location = New System.Drawing.Point(12, 28)
		Me._labGasTaglio_2.Name = "_labGasTaglio_2"
		Me._labGasTaglio_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGasTaglio_2.Size = New System.Drawing.Size(161, 20)
		Me._labGasTaglio_2.TabIndex = 120
		Me._labGasTaglio_2.Text = "Taglio"
		Me._labGasTaglio_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._tabStripHyper_TabPage2.Controls.Add(Me._frmProcesso_3)
		Me._tabStripHyper_TabPage2.Controls.Add(Me._frmDatiGenerali_3)
		Me._tabStripHyper_TabPage2.Location = New System.Drawing.Point(4, 34)
		Me._tabStripHyper_TabPage2.Name = "_tabStripHyper_TabPage2"
		Me._tabStripHyper_TabPage2.Size = New System.Drawing.Size(778, 439)
		Me._tabStripHyper_TabPage2.TabIndex = 2
		Me._tabStripHyper_TabPage2.Text = "Plasma 3"
		Me._tabStripHyper_TabPage2.UseVisualStyleBackColor = True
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
		Me._frmProcesso_3.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmProcesso_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmProcesso.SetIndex(Me._frmProcesso_3, CType(3, Short))
		Me._frmProcesso_3.Location = New System.Drawing.Point(5, 5)
		Me._frmProcesso_3.Name = "_frmProcesso_3"
		Me._frmProcesso_3.Padding = New System.Windows.Forms.Padding(0)
		Me._frmProcesso_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmProcesso_3.Size = New System.Drawing.Size(386, 219)
		Me._frmProcesso_3.TabIndex = 180
		Me._frmProcesso_3.TabStop = False
		Me._frmProcesso_3.Text = "Selezione Processo"
		Me._cbTipoTorcia_3.BackColor = System.Drawing.SystemColors.Window
		Me._cbTipoTorcia_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbTipoTorcia_3.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbTipoTorcia_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbTipoTorcia.SetIndex(Me._cbTipoTorcia_3, CType(3, Short))
		Me._cbTipoTorcia_3.Location = New System.Drawing.Point(171, 15)
		Me._cbTipoTorcia_3.Name = "_cbTipoTorcia_3"
		Me._cbTipoTorcia_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbTipoTorcia_3.Size = New System.Drawing.Size(166, 26)
		Me._cbTipoTorcia_3.TabIndex = 36
		Me._cbTipoTorcia_3.Text = "Tipo Torcia"
		Me._cbSpessore_3.BackColor = System.Drawing.SystemColors.Window
		Me._cbSpessore_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbSpessore_3.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbSpessore_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbSpessore.SetIndex(Me._cbSpessore_3, CType(3, Short))
		Me._cbSpessore_3.Location = New System.Drawing.Point(171, 127)
		Me._cbSpessore_3.Name = "_cbSpessore_3"
		Me._cbSpessore_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbSpessore_3.Size = New System.Drawing.Size(166, 26)
		Me._cbSpessore_3.TabIndex = 40
		Me._cbSpessore_3.Text = "Spessore"
		Me._cbTipoGas_3.BackColor = System.Drawing.SystemColors.Window
		Me._cbTipoGas_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbTipoGas_3.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbTipoGas_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbTipoGas.SetIndex(Me._cbTipoGas_3, CType(3, Short))
		Me._cbTipoGas_3.Location = New System.Drawing.Point(171, 99)
		Me._cbTipoGas_3.Name = "_cbTipoGas_3"
		Me._cbTipoGas_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbTipoGas_3.Size = New System.Drawing.Size(166, 26)
		Me._cbTipoGas_3.Sorted = True
		Me._cbTipoGas_3.TabIndex = 39
		Me._cbTipoGas_3.Text = "Tipi di Gas"
		Me._cbCorrente_3.BackColor = System.Drawing.SystemColors.Window
		Me._cbCorrente_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbCorrente_3.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbCorrente_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbCorrente.SetIndex(Me._cbCorrente_3, CType(3, Short))
		Me._cbCorrente_3.Location = New System.Drawing.Point(171, 71)
		Me._cbCorrente_3.Name = "_cbCorrente_3"
		Me._cbCorrente_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbCorrente_3.Size = New System.Drawing.Size(166, 26)
		Me._cbCorrente_3.TabIndex = 38
		Me._cbCorrente_3.Text = "Corrente Nominale"
		Me._cbMateriale_3.BackColor = System.Drawing.SystemColors.Window
		Me._cbMateriale_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbMateriale_3.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbMateriale_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbMateriale.SetIndex(Me._cbMateriale_3, CType(3, Short))
		Me._cbMateriale_3.Location = New System.Drawing.Point(171, 43)
		Me._cbMateriale_3.Name = "_cbMateriale_3"
		Me._cbMateriale_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbMateriale_3.Size = New System.Drawing.Size(166, 26)
		Me._cbMateriale_3.TabIndex = 37
		Me._cbMateriale_3.Text = "Materiale"
		Me._Label18_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label18_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label18_3.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label18_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label18.SetIndex(Me._Label18_3, CType(3, Short))
		Me._Label18_3.Location = New System.Drawing.Point(345, 72)
		Me._Label18_3.Name = "_Label18_3"
		Me._Label18_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label18_3.Size = New System.Drawing.Size(37, 21)
		Me._Label18_3.TabIndex = 187
		Me._Label18_3.Text = "amp"
		Me._Label12_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label12_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label12_3.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label12_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.SetIndex(Me._Label12_3, CType(3, Short))
		Me._Label12_3.Location = New System.Drawing.Point(345, 128)
		Me._Label12_3.Name = "_Label12_3"
		Me._Label12_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label12_3.Size = New System.Drawing.Size(37, 21)
		Me._Label12_3.TabIndex = 186
		Me._Label12_3.Text = "mm"
		Me._labSpessore_3.BackColor = System.Drawing.SystemColors.Control
		Me._labSpessore_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labSpessore_3.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labSpessore_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSpessore.SetIndex(Me._labSpessore_3, CType(3, Short))
		Me._labSpessore_3.Location = New System.Drawing.Point(8, 134)
		Me._labSpessore_3.Name = "_labSpessore_3"
		Me._labSpessore_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labSpessore_3.Size = New System.Drawing.Size(163, 21)
		Me._labSpessore_3.TabIndex = 185
		Me._labSpessore_3.Text = "Spessore"
		Me._labSpessore_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._labTipiDiGas_3.BackColor = System.Drawing.SystemColors.Control
		Me._labTipiDiGas_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTipiDiGas_3.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTipiDiGas_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTipiDiGas.SetIndex(Me._labTipiDiGas_3, CType(3, Short))
		Me._labTipiDiGas_3.Location = New System.Drawing.Point(8, 106)
		Me._labTipiDiGas_3.Name = "_labTipiDiGas_3"
		Me._labTipiDiGas_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTipiDiGas_3.Size = New System.Drawing.Size(163, 21)
		Me._labTipiDiGas_3.TabIndex = 184
		Me._labTipiDiGas_3.Text = "Tipi Di Gas"
		Me._labTipiDiGas_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._labCorrenteNominale_3.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteNominale_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteNominale_3.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteNominale_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteNominale.SetIndex(Me._labCorrenteNominale_3, CType(3, Short))
		Me._labCorrenteNominale_3.Location = New System.Drawing.Point(8, 78)
		Me._labCorrenteNominale_3.Name = "_labCorrenteNominale_3"
		Me._labCorrenteNominale_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteNominale_3.Size = New System.Drawing.Size(163, 21)
		Me._labCorrenteNominale_3.TabIndex = 183
		Me._labCorrenteNominale_3.Text = "Corrente Nominale"
		Me._labCorrenteNominale_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._labMateriale_3.BackColor = System.Drawing.SystemColors.Control
		Me._labMateriale_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labMateriale_3.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labMateriale_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labMateriale.SetIndex(Me._labMateriale_3, CType(3, Short))
		Me._labMateriale_3.Location = New System.Drawing.Point(8, 50)
		Me._labMateriale_3.Name = "_labMateriale_3"
		Me._labMateriale_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labMateriale_3.Size = New System.Drawing.Size(163, 21)
		Me._labMateriale_3.TabIndex = 182
		Me._labMateriale_3.Text = "Materiale"
		Me._labMateriale_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._labTipoTorcia_3.BackColor = System.Drawing.SystemColors.Control
		Me._labTipoTorcia_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labTipoTorcia_3.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labTipoTorcia_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTipoTorcia.SetIndex(Me._labTipoTorcia_3, CType(3, Short))
		Me._labTipoTorcia_3.Location = New System.Drawing.Point(8, 22)
		Me._labTipoTorcia_3.Name = "_labTipoTorcia_3"
		Me._labTipoTorcia_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTipoTorcia_3.Size = New System.Drawing.Size(163, 21)
		Me._labTipoTorcia_3.TabIndex = 181
		Me._labTipoTorcia_3.Text = "Tipo Torcia"
		Me._labTipoTorcia_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._frmDatiGenerali_3.BackColor = System.Drawing.SystemColors.Control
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
		Me._frmDatiGenerali_3.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmDatiGenerali_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmDatiGenerali.SetIndex(Me._frmDatiGenerali_3, CType(3, Short))
		Me._frmDatiGenerali_3.Location = New System.Drawing.Point(393, 5)
		Me._frmDatiGenerali_3.Name = "_frmDatiGenerali_3"
		Me._frmDatiGenerali_3.Padding = New System.Windows.Forms.Padding(0)
		Me._frmDatiGenerali_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmDatiGenerali_3.Size = New System.Drawing.Size(387, 399)
		Me._frmDatiGenerali_3.TabIndex = 188
		Me._frmDatiGenerali_3.TabStop = False
		Me._frmDatiGenerali_3.Text = "Dati Generali CNC"
		Me._txtCorrenteArco_3.AcceptsReturn = True
		Me._txtCorrenteArco_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtCorrenteArco_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCorrenteArco_3.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCorrenteArco_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCorrenteArco.SetIndex(Me._txtCorrenteArco_3, CType(3, Short))
		Me._txtCorrenteArco_3.Location = New System.Drawing.Point(232, 266)
		Me._txtCorrenteArco_3.MaxLength = 0
		Me._txtCorrenteArco_3.Name = "_txtCorrenteArco_3"
		Me._txtCorrenteArco_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCorrenteArco_3.Size = New System.Drawing.Size(81, 27)
		Me._txtCorrenteArco_3.TabIndex = 54
		Me._txtCorrenteArco_3.Text = "0"
		Me._txtCorrenteArco_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtTensioneArco_3.AcceptsReturn = True
		Me._txtTensioneArco_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtTensioneArco_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTensioneArco_3.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTensioneArco_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTensioneArco.SetIndex(Me._txtTensioneArco_3, CType(3, Short))
		Me._txtTensioneArco_3.Location = New System.Drawing.Point(232, 237)
		Me._txtTensioneArco_3.MaxLength = 0
		Me._txtTensioneArco_3.Name = "_txtTensioneArco_3"
		Me._txtTensioneArco_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTensioneArco_3.Size = New System.Drawing.Size(81, 27)
		Me._txtTensioneArco_3.TabIndex = 53
		Me._txtTensioneArco_3.Text = "0"
		Me._txtTensioneArco_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtAltezzaSfondamento_3.AcceptsReturn = True
		Me._txtAltezzaSfondamento_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaSfondamento_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaSfondamento_3.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaSfondamento_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaSfondamento.SetIndex(Me._txtAltezzaSfondamento_3, CType(3, Short))
		Me._txtAltezzaSfondamento_3.Location = New System.Drawing.Point(232, 209)
		Me._txtAltezzaSfondamento_3.MaxLength = 0
		Me._txtAltezzaSfondamento_3.Name = "_txtAltezzaSfondamento_3"
		Me._txtAltezzaSfondamento_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaSfondamento_3.Size = New System.Drawing.Size(81, 27)
		Me._txtAltezzaSfondamento_3.TabIndex = 52
		Me._txtAltezzaSfondamento_3.Text = "0"
		Me._txtAltezzaSfondamento_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtAltezzaTrasferimento_3.AcceptsReturn = True
		Me._txtAltezzaTrasferimento_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaTrasferimento_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaTrasferimento_3.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTrasferimento_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaTrasferimento.SetIndex(Me._txtAltezzaTrasferimento_3, CType(3, Short))
		Me._txtAltezzaTrasferimento_3.Location = New System.Drawing.Point(232, 181)
		Me._txtAltezzaTrasferimento_3.MaxLength = 0
		Me._txtAltezzaTrasferimento_3.Name = "_txtAltezzaTrasferimento_3"
		Me._txtAltezzaTrasferimento_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaTrasferimento_3.Size = New System.Drawing.Size(81, 27)
		Me._txtAltezzaTrasferimento_3.TabIndex = 51
		Me._txtAltezzaTrasferimento_3.Text = "0"
		Me._txtAltezzaTrasferimento_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtAltezzaTaglio_3.AcceptsReturn = True
		Me._txtAltezzaTaglio_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtAltezzaTaglio_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAltezzaTaglio_3.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTaglio_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaTaglio.SetIndex(Me._txtAltezzaTaglio_3, CType(3, Short))
		Me._txtAltezzaTaglio_3.Location = New System.Drawing.Point(232, 153)
		Me._txtAltezzaTaglio_3.MaxLength = 0
		Me._txtAltezzaTaglio_3.Name = "_txtAltezzaTaglio_3"
		Me._txtAltezzaTaglio_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaTaglio_3.Size = New System.Drawing.Size(81, 27)
		Me._txtAltezzaTaglio_3.TabIndex = 50
		Me._txtAltezzaTaglio_3.Text = "0"
		Me._txtAltezzaTaglio_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtRitardoMovimento_3.AcceptsReturn = True
		Me._txtRitardoMovimento_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtRitardoMovimento_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtRitardoMovimento_3.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoMovimento_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoMovimento.SetIndex(Me._txtRitardoMovimento_3, CType(3, Short))
		Me._txtRitardoMovimento_3.Location = New System.Drawing.Point(232, 125)
		Me._txtRitardoMovimento_3.MaxLength = 0
		Me._txtRitardoMovimento_3.Name = "_txtRitardoMovimento_3"
		Me._txtRitardoMovimento_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtRitardoMovimento_3.Size = New System.Drawing.Size(81, 27)
		Me._txtRitardoMovimento_3.TabIndex = 49
		Me._txtRitardoMovimento_3.Text = "0"
		Me._txtRitardoMovimento_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtRitardoInserzione_3.AcceptsReturn = True
		Me._txtRitardoInserzione_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtRitardoInserzione_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtRitardoInserzione_3.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoInserzione_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoInserzione.SetIndex(Me._txtRitardoInserzione_3, CType(3, Short))
		Me._txtRitardoInserzione_3.Location = New System.Drawing.Point(232, 97)
		Me._txtRitardoInserzione_3.MaxLength = 0
		Me._txtRitardoInserzione_3.Name = "_txtRitardoInserzione_3"
		Me._txtRitardoInserzione_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtRitardoInserzione_3.Size = New System.Drawing.Size(81, 27)
		Me._txtRitardoInserzione_3.TabIndex = 48
		Me._txtRitardoInserzione_3.Text = "0"
		Me._txtRitardoInserzione_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtTempoSfondamento_3.AcceptsReturn = True
		Me._txtTempoSfondamento_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtTempoSfondamento_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTempoSfondamento_3.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTempoSfondamento_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTempoSfondamento.SetIndex(Me._txtTempoSfondamento_3, CType(3, Short))
		Me._txtTempoSfondamento_3.Location = New System.Drawing.Point(232, 69)
		Me._txtTempoSfondamento_3.MaxLength = 0
	End Sub
#End Region

End Class
