Partial Class frmCylevan
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		Me._txtPressioneSecondaryCutflow_3.MaxLength = 0
		Me._txtPressioneSecondaryCutflow_3.Name = "_txtPressioneSecondaryCutflow_3"
		Me._txtPressioneSecondaryCutflow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressioneSecondaryCutflow_3.Size = New System.Drawing.Size(65, 27)
		Me._txtPressioneSecondaryCutflow_3.TabIndex = 57
		Me._txtPressioneSecondaryCutflow_3.Text = "37"
		Me._txtPressioneSecondaryCutflow_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGasPreflow_3.AcceptsReturn = True
		Me._txtGasPreflow_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasPreflow_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasPreflow_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasPreflow_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasPreflow.SetIndex(Me._txtGasPreflow_3, CType(3, Short))
		Me._txtGasPreflow_3.Location = New System.Drawing.Point(160, 19)
		Me._txtGasPreflow_3.MaxLength = 0
		Me._txtGasPreflow_3.Name = "_txtGasPreflow_3"
		Me._txtGasPreflow_3.ReadOnly = True
		Me._txtGasPreflow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasPreflow_3.Size = New System.Drawing.Size(89, 27)
		Me._txtGasPreflow_3.TabIndex = 175
		Me._txtGasPreflow_3.TabStop = False
		Me._txtGasPreflow_3.Text = "N2"
		Me._txtGasPreflow_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGasSecondaryPreflow_3.AcceptsReturn = True
		Me._txtGasSecondaryPreflow_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasSecondaryPreflow_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasSecondaryPreflow_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasSecondaryPreflow_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasSecondaryPreflow.SetIndex(Me._txtGasSecondaryPreflow_3, CType(3, Short))
		Me._txtGasSecondaryPreflow_3.Location = New System.Drawing.Point(160, 87)
		Me._txtGasSecondaryPreflow_3.MaxLength = 0
		Me._txtGasSecondaryPreflow_3.Name = "_txtGasSecondaryPreflow_3"
		Me._txtGasSecondaryPreflow_3.ReadOnly = True
		Me._txtGasSecondaryPreflow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasSecondaryPreflow_3.Size = New System.Drawing.Size(89, 27)
		Me._txtGasSecondaryPreflow_3.TabIndex = 174
		Me._txtGasSecondaryPreflow_3.TabStop = False
		Me._txtGasSecondaryPreflow_3.Text = "H2O"
		Me._txtGasSecondaryPreflow_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGasSecondaryCutflow_3.AcceptsReturn = True
		Me._txtGasSecondaryCutflow_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasSecondaryCutflow_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasSecondaryCutflow_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasSecondaryCutflow_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasSecondaryCutflow.SetIndex(Me._txtGasSecondaryCutflow_3, CType(3, Short))
		Me._txtGasSecondaryCutflow_3.Location = New System.Drawing.Point(160, 121)
		Me._txtGasSecondaryCutflow_3.MaxLength = 0
		Me._txtGasSecondaryCutflow_3.Name = "_txtGasSecondaryCutflow_3"
		Me._txtGasSecondaryCutflow_3.ReadOnly = True
		Me._txtGasSecondaryCutflow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasSecondaryCutflow_3.Size = New System.Drawing.Size(89, 27)
		Me._txtGasSecondaryCutflow_3.TabIndex = 174
		Me._txtGasSecondaryCutflow_3.TabStop = False
		Me._txtGasSecondaryCutflow_3.Text = "O2"
		Me._txtGasSecondaryCutflow_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGasCutflow_3.AcceptsReturn = True
		Me._txtGasCutflow_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasCutflow_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasCutflow_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasCutflow_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasCutflow.SetIndex(Me._txtGasCutflow_3, CType(3, Short))
		Me._txtGasCutflow_3.Location = New System.Drawing.Point(160, 53)
		Me._txtGasCutflow_3.MaxLength = 0
		Me._txtGasCutflow_3.Name = "_txtGasCutflow_3"
		Me._txtGasCutflow_3.ReadOnly = True
		Me._txtGasCutflow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasCutflow_3.Size = New System.Drawing.Size(89, 27)
		Me._txtGasCutflow_3.TabIndex = 173
		Me._txtGasCutflow_3.TabStop = False
		Me._txtGasCutflow_3.Text = "N2"
		Me._txtGasCutflow_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._labPlasmaPreflow_3.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaPreflow_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaPreflow_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaPreflow_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaPreflow.SetIndex(Me._labPlasmaPreflow_3, CType(3, Short))
		Me._labPlasmaPreflow_3.Location = New System.Drawing.Point(7, 19)
		Me._labPlasmaPreflow_3.Name = "_labPlasmaPreflow_3"
		Me._labPlasmaPreflow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaPreflow_3.Size = New System.Drawing.Size(147, 21)
		Me._labPlasmaPreflow_3.TabIndex = 181
		Me._labPlasmaPreflow_3.Text = "Preflusso"
		Me._labPlasmaPreflow_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labGasPreflow_3.BackColor = System.Drawing.SystemColors.Control
		Me._labGasPreflow_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGasPreflow_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGasPreflow_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasPreflow.SetIndex(Me._labGasPreflow_3, CType(3, Short))
		Me._labGasPreflow_3.Location = New System.Drawing.Point(331, 19)
		Me._labGasPreflow_3.Name = "_labGasPreflow_3"
		Me._labGasPreflow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGasPreflow_3.Size = New System.Drawing.Size(52, 21)
		Me._labGasPreflow_3.TabIndex = 180
		Me._labGasPreflow_3.Text = "bar"
		Me._labGasPreflow_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labPlasmaCutflow_3.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaCutflow_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaCutflow_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaCutflow_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaCutflow.SetIndex(Me._labPlasmaCutflow_3, CType(3, Short))
		Me._labPlasmaCutflow_3.Location = New System.Drawing.Point(7, 53)
		Me._labPlasmaCutflow_3.Name = "_labPlasmaCutflow_3"
		Me._labPlasmaCutflow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaCutflow_3.Size = New System.Drawing.Size(147, 21)
		Me._labPlasmaCutflow_3.TabIndex = 179
		Me._labPlasmaCutflow_3.Text = "Taglio"
		Me._labPlasmaCutflow_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labGasCutflow_3.BackColor = System.Drawing.SystemColors.Control
		Me._labGasCutflow_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGasCutflow_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGasCutflow_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasCutflow.SetIndex(Me._labGasCutflow_3, CType(3, Short))
		Me._labGasCutflow_3.Location = New System.Drawing.Point(331, 53)
		Me._labGasCutflow_3.Name = "_labGasCutflow_3"
		Me._labGasCutflow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGasCutflow_3.Size = New System.Drawing.Size(52, 21)
		Me._labGasCutflow_3.TabIndex = 178
		Me._labGasCutflow_3.Text = "bar"
		Me._labGasCutflow_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labSecondaryPreflow_3.BackColor = System.Drawing.SystemColors.Control
		Me._labSecondaryPreflow_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labSecondaryPreflow_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labSecondaryPreflow_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSecondaryPreflow.SetIndex(Me._labSecondaryPreflow_3, CType(3, Short))
		Me._labSecondaryPreflow_3.Location = New System.Drawing.Point(7, 87)
		Me._labSecondaryPreflow_3.Name = "_labSecondaryPreflow_3"
		Me._labSecondaryPreflow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labSecondaryPreflow_3.Size = New System.Drawing.Size(147, 21)
		Me._labSecondaryPreflow_3.TabIndex = 177
		Me._labSecondaryPreflow_3.Text = "Schermo"
		Me._labSecondaryPreflow_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labSecondaryCutflow_3.BackColor = System.Drawing.SystemColors.Control
		Me._labSecondaryCutflow_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labSecondaryCutflow_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labSecondaryCutflow_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSecondaryCutflow.SetIndex(Me._labSecondaryCutflow_3, CType(3, Short))
		Me._labSecondaryCutflow_3.Location = New System.Drawing.Point(7, 121)
		Me._labSecondaryCutflow_3.Name = "_labSecondaryCutflow_3"
		Me._labSecondaryCutflow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labSecondaryCutflow_3.Size = New System.Drawing.Size(147, 21)
		Me._labSecondaryCutflow_3.TabIndex = 177
		Me._labSecondaryCutflow_3.Text = "Schermo"
		Me._labSecondaryCutflow_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labGasSecondaryPreflow_3.BackColor = System.Drawing.SystemColors.Control
		Me._labGasSecondaryPreflow_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGasSecondaryPreflow_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGasSecondaryPreflow_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasSecondaryPreflow.SetIndex(Me._labGasSecondaryPreflow_3, CType(3, Short))
		Me._labGasSecondaryPreflow_3.Location = New System.Drawing.Point(331, 87)
		Me._labGasSecondaryPreflow_3.Name = "_labGasSecondaryPreflow_3"
		Me._labGasSecondaryPreflow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGasSecondaryPreflow_3.Size = New System.Drawing.Size(52, 21)
		Me._labGasSecondaryPreflow_3.TabIndex = 176
		Me._labGasSecondaryPreflow_3.Text = "bar"
		Me._labGasSecondaryPreflow_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labGasSecondaryCutflow_3.BackColor = System.Drawing.SystemColors.Control
		Me._labGasSecondaryCutflow_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGasSecondaryCutflow_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGasSecondaryCutflow_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasSecondaryCutflow.SetIndex(Me._labGasSecondaryCutflow_3, CType(3, Short))
		Me._labGasSecondaryCutflow_3.Location = New System.Drawing.Point(331, 121)
		Me._labGasSecondaryCutflow_3.Name = "_labGasSecondaryCutflow_3"
		Me._labGasSecondaryCutflow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGasSecondaryCutflow_3.Size = New System.Drawing.Size(52, 21)
		Me._labGasSecondaryCutflow_3.TabIndex = 176
		Me._labGasSecondaryCutflow_3.Text = "bar"
		Me._labGasSecondaryCutflow_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._tabStripCylevan_TabPage3.BackColor = System.Drawing.SystemColors.Control
		Me._tabStripCylevan_TabPage3.Controls.Add(Me._frmProcesso_4)
		Me._tabStripCylevan_TabPage3.Controls.Add(Me._frmDatiGenerali_4)
		Me._tabStripCylevan_TabPage3.Controls.Add(Me._frmGasPlasma_4)
		Me._tabStripCylevan_TabPage3.Location = New System.Drawing.Point(4, 34)
		Me._tabStripCylevan_TabPage3.Name = "_tabStripCylevan_TabPage3"
		Me._tabStripCylevan_TabPage3.Size = New System.Drawing.Size(772, 370)
		Me._tabStripCylevan_TabPage3.TabIndex = 3
		Me._tabStripCylevan_TabPage3.Text = "PLASMA 4"
		Me._frmProcesso_4.BackColor = System.Drawing.SystemColors.Control
		Me._frmProcesso_4.Controls.Add(Me._cbCorrente_4)
		Me._frmProcesso_4.Controls.Add(Me._cbMateriale_4)
		Me._frmProcesso_4.Controls.Add(Me._cbGasUsati_4)
		Me._frmProcesso_4.Controls.Add(Me._cbSpessore_4)
		Me._frmProcesso_4.Controls.Add(Me._Label2_4)
		Me._frmProcesso_4.Controls.Add(Me._labInchMm_4)
		Me._frmProcesso_4.Controls.Add(Me._labCorrenteNominale_4)
		Me._frmProcesso_4.Controls.Add(Me._labSpessore_4)
		Me._frmProcesso_4.Controls.Add(Me._labGasUsati_4)
		Me._frmProcesso_4.Controls.Add(Me._labMateriale_4)
		Me._frmProcesso_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmProcesso_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.frmProcesso.SetIndex(Me._frmProcesso_4, CType(4, Short))
		Me._frmProcesso_4.Location = New System.Drawing.Point(5, 3)
		Me._frmProcesso_4.Name = "_frmProcesso_4"
		Me._frmProcesso_4.Padding = New System.Windows.Forms.Padding(0)
		Me._frmProcesso_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmProcesso_4.Size = New System.Drawing.Size(387, 208)
		Me._frmProcesso_4.TabIndex = 242
		Me._frmProcesso_4.TabStop = False
		Me._frmProcesso_4.Text = "Selezione Processo"
		Me._cbCorrente_4.BackColor = System.Drawing.SystemColors.Window
		Me._cbCorrente_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbCorrente_4.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbCorrente_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbCorrente.SetIndex(Me._cbCorrente_4, CType(4, Short))
		Me._cbCorrente_4.Location = New System.Drawing.Point(135, 162)
		Me._cbCorrente_4.Name = "_cbCorrente_4"
		Me._cbCorrente_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbCorrente_4.Size = New System.Drawing.Size(188, 31)
		Me._cbCorrente_4.TabIndex = 71
		Me._cbCorrente_4.Text = "70A"
		Me._cbMateriale_4.BackColor = System.Drawing.SystemColors.Window
		Me._cbMateriale_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbMateriale_4.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbMateriale_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbMateriale.SetIndex(Me._cbMateriale_4, CType(4, Short))
		Me._cbMateriale_4.Location = New System.Drawing.Point(135, 30)
		Me._cbMateriale_4.Name = "_cbMateriale_4"
		Me._cbMateriale_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbMateriale_4.Size = New System.Drawing.Size(188, 31)
		Me._cbMateriale_4.TabIndex = 68
		Me._cbMateriale_4.Text = "Stainless Steel"
		Me._cbGasUsati_4.BackColor = System.Drawing.SystemColors.Window
		Me._cbGasUsati_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbGasUsati_4.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbGasUsati_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbGasUsati.SetIndex(Me._cbGasUsati_4, CType(4, Short))
		Me._cbGasUsati_4.Location = New System.Drawing.Point(135, 118)
		Me._cbGasUsati_4.Name = "_cbGasUsati_4"
		Me._cbGasUsati_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbGasUsati_4.Size = New System.Drawing.Size(188, 31)
		Me._cbGasUsati_4.Sorted = True
		Me._cbGasUsati_4.TabIndex = 70
		Me._cbGasUsati_4.Text = "N2/O2"
		Me._cbSpessore_4.BackColor = System.Drawing.SystemColors.Window
		Me._cbSpessore_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbSpessore_4.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbSpessore_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbSpessore.SetIndex(Me._cbSpessore_4, CType(4, Short))
		Me._cbSpessore_4.Location = New System.Drawing.Point(135, 74)
		Me._cbSpessore_4.Name = "_cbSpessore_4"
		Me._cbSpessore_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbSpessore_4.Size = New System.Drawing.Size(188, 31)
		Me._cbSpessore_4.TabIndex = 69
		Me._cbSpessore_4.Text = "10mm"
		Me._Label2_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_4, CType(4, Short))
		Me._Label2_4.Location = New System.Drawing.Point(331, 172)
		Me._Label2_4.Name = "_Label2_4"
		Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_4.Size = New System.Drawing.Size(49, 21)
		Me._Label2_4.TabIndex = 249
		Me._Label2_4.Text = "amp"
		Me._Label2_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labInchMm_4.BackColor = System.Drawing.SystemColors.Control
		Me._labInchMm_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labInchMm_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labInchMm_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labInchMm.SetIndex(Me._labInchMm_4, CType(4, Short))
		Me._labInchMm_4.Location = New System.Drawing.Point(331, 84)
		Me._labInchMm_4.Name = "_labInchMm_4"
		Me._labInchMm_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labInchMm_4.Size = New System.Drawing.Size(49, 21)
		Me._labInchMm_4.TabIndex = 248
		Me._labInchMm_4.Text = "mm"
		Me._labInchMm_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labCorrenteNominale_4.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteNominale_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteNominale_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteNominale_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteNominale.SetIndex(Me._labCorrenteNominale_4, CType(4, Short))
		Me._labCorrenteNominale_4.Location = New System.Drawing.Point(9, 172)
		Me._labCorrenteNominale_4.Name = "_labCorrenteNominale_4"
		Me._labCorrenteNominale_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteNominale_4.Size = New System.Drawing.Size(123, 21)
		Me._labCorrenteNominale_4.TabIndex = 246
		Me._labCorrenteNominale_4.Text = "Corrente"
		Me._labCorrenteNominale_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labSpessore_4.BackColor = System.Drawing.SystemColors.Control
		Me._labSpessore_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labSpessore_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labSpessore_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSpessore.SetIndex(Me._labSpessore_4, CType(4, Short))
		Me._labSpessore_4.Location = New System.Drawing.Point(9, 84)
		Me._labSpessore_4.Name = "_labSpessore_4"
		Me._labSpessore_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labSpessore_4.Size = New System.Drawing.Size(123, 21)
		Me._labSpessore_4.TabIndex = 245
		Me._labSpessore_4.Text = "Spessore"
		Me._labSpessore_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labGasUsati_4.BackColor = System.Drawing.SystemColors.Control
		Me._labGasUsati_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGasUsati_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGasUsati_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasUsati.SetIndex(Me._labGasUsati_4, CType(4, Short))
		Me._labGasUsati_4.Location = New System.Drawing.Point(9, 128)
		Me._labGasUsati_4.Name = "_labGasUsati_4"
		Me._labGasUsati_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGasUsati_4.Size = New System.Drawing.Size(123, 21)
		Me._labGasUsati_4.TabIndex = 244
		Me._labGasUsati_4.Text = "GAS Utilizzati"
		Me._labGasUsati_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labMateriale_4.BackColor = System.Drawing.SystemColors.Control
		Me._labMateriale_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labMateriale_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labMateriale_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labMateriale.SetIndex(Me._labMateriale_4, CType(4, Short))
		Me._labMateriale_4.Location = New System.Drawing.Point(9, 40)
		Me._labMateriale_4.Name = "_labMateriale_4"
		Me._labMateriale_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labMateriale_4.Size = New System.Drawing.Size(123, 21)
		Me._labMateriale_4.TabIndex = 243
		Me._labMateriale_4.Text = "Materiale"
		Me._labMateriale_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._frmDatiGenerali_4.BackColor = System.Drawing.SystemColors.Control
		Me._frmDatiGenerali_4.Controls.Add(Me._txtCorrenteArco_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._txtCorrenteSpigolo_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._txtTensioneArco_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._txtAltezzaSfondamento_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._txtAltezzaTrasferimento_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._txtAltezzaTaglio_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._txtRitardoMovimentoHCS_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._txtRitardoInserzioneHCS_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._txtTempoSfondamento_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._txtKerf_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._txtVelocita_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._Label1_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._Label3_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._labTempoSfondamento_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._Label5_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._labRitardoInserzione_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._Label7_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._labRitardoMovimento_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._Label9_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._labAltezzaTaglio_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._Label11_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._labAltezzaTrasferimento_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._Label13_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._labAltezzaSfondamento_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._Label15_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._labTensioneArco_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._Label17_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._labCorrenteArco_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._labCorrenteSpigolo_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._Label19_4)
		Me._frmDatiGenerali_4.Controls.Add(Me._Label20_4)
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
		Me._txtCorrenteArco_4.AcceptsReturn = True
		Me._txtCorrenteArco_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtCorrenteArco_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCorrenteArco_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCorrenteArco_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCorrenteArco.SetIndex(Me._txtCorrenteArco_4, CType(4, Short))
		Me._txtCorrenteArco_4.Location = New System.Drawing.Point(249, 302)
		Me._txtCorrenteArco_4.MaxLength = 0
		Me._txtCorrenteArco_4.Name = "_txtCorrenteArco_4"
		Me._txtCorrenteArco_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCorrenteArco_4.Size = New System.Drawing.Size(90, 27)
		Me._txtCorrenteArco_4.TabIndex = 85
		Me._txtCorrenteArco_4.Text = "000000"
		Me._txtCorrenteArco_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtCorrenteSpigolo_4.AcceptsReturn = True
		Me._txtCorrenteSpigolo_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtCorrenteSpigolo_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCorrenteSpigolo_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCorrenteSpigolo_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCorrenteSpigolo.SetIndex(Me._txtCorrenteSpigolo_4, CType(4, Short))
		Me._txtCorrenteSpigolo_4.Location = New System.Drawing.Point(249, 334)
		Me._txtCorrenteSpigolo_4.MaxLength = 0
		Me._txtCorrenteSpigolo_4.Name = "_txtCorrenteSpigolo_4"
		Me._txtCorrenteSpigolo_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCorrenteSpigolo_4.Size = New System.Drawing.Size(90, 27)
		Me._txtCorrenteSpigolo_4.TabIndex = 85
		Me._txtCorrenteSpigolo_4.Text = "000000"
		Me._txtCorrenteSpigolo_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtTensioneArco_4.AcceptsReturn = True
		Me._txtTensioneArco_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtTensioneArco_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTensioneArco_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTensioneArco_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTensioneArco.SetIndex(Me._txtTensioneArco_4, CType(4, Short))
		Me._txtTensioneArco_4.Location = New System.Drawing.Point(249, 270)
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
		Me.txtAltezzaSfondamento.SetIndex(Me._txtAltezzaSfondamento_4, CType(4, Short))
		Me._txtAltezzaSfondamento_4.Location = New System.Drawing.Point(249, 238)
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
		Me.txtAltezzaTrasferimento.SetIndex(Me._txtAltezzaTrasferimento_4, CType(4, Short))
		Me._txtAltezzaTrasferimento_4.Location = New System.Drawing.Point(249, 206)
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
		Me.txtAltezzaTaglio.SetIndex(Me._txtAltezzaTaglio_4, CType(4, Short))
		Me._txtAltezzaTaglio_4.Location = New System.Drawing.Point(249, 174)
		Me._txtAltezzaTaglio_4.MaxLength = 0
		Me._txtAltezzaTaglio_4.Name = "_txtAltezzaTaglio_4"
		Me._txtAltezzaTaglio_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaTaglio_4.Size = New System.Drawing.Size(90, 27)
		Me._txtAltezzaTaglio_4.TabIndex = 81
		Me._txtAltezzaTaglio_4.Text = "000000"
		Me._txtAltezzaTaglio_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtRitardoMovimentoHCS_4.AcceptsReturn = True
		Me._txtRitardoMovimentoHCS_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtRitardoMovimentoHCS_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtRitardoMovimentoHCS_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoMovimentoHCS_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoMovimentoHCS.SetIndex(Me._txtRitardoMovimentoHCS_4, CType(4, Short))
		Me._txtRitardoMovimentoHCS_4.Location = New System.Drawing.Point(249, 142)
		Me._txtRitardoMovimentoHCS_4.MaxLength = 0
		Me._txtRitardoMovimentoHCS_4.Name = "_txtRitardoMovimentoHCS_4"
		Me._txtRitardoMovimentoHCS_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtRitardoMovimentoHCS_4.Size = New System.Drawing.Size(90, 27)
		Me._txtRitardoMovimentoHCS_4.TabIndex = 80
		Me._txtRitardoMovimentoHCS_4.Text = "000000"
		Me._txtRitardoMovimentoHCS_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtRitardoInserzioneHCS_4.AcceptsReturn = True
		Me._txtRitardoInserzioneHCS_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtRitardoInserzioneHCS_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtRitardoInserzioneHCS_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoInserzioneHCS_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoInserzioneHCS.SetIndex(Me._txtRitardoInserzioneHCS_4, CType(4, Short))
		Me._txtRitardoInserzioneHCS_4.Location = New System.Drawing.Point(249, 110)
		Me._txtRitardoInserzioneHCS_4.MaxLength = 0
		Me._txtRitardoInserzioneHCS_4.Name = "_txtRitardoInserzioneHCS_4"
		Me._txtRitardoInserzioneHCS_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtRitardoInserzioneHCS_4.Size = New System.Drawing.Size(90, 27)
		Me._txtRitardoInserzioneHCS_4.TabIndex = 79
		Me._txtRitardoInserzioneHCS_4.Text = "000000"
		Me._txtRitardoInserzioneHCS_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtTempoSfondamento_4.AcceptsReturn = True
		Me._txtTempoSfondamento_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtTempoSfondamento_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTempoSfondamento_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTempoSfondamento_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTempoSfondamento.SetIndex(Me._txtTempoSfondamento_4, CType(4, Short))
		Me._txtTempoSfondamento_4.Location = New System.Drawing.Point(249, 78)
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
		Me.txtKerf.SetIndex(Me._txtKerf_4, CType(4, Short))
		Me._txtKerf_4.Location = New System.Drawing.Point(249, 46)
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
		Me.txtVelocita.SetIndex(Me._txtVelocita_4, CType(4, Short))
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
		Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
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
		Me.Label3.SetIndex(Me._Label3_4, CType(4, Short))
		Me._Label3_4.Location = New System.Drawing.Point(336, 52)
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
		Me.labTempoSfondamento.SetIndex(Me._labTempoSfondamento_4, CType(4, Short))
		Me._labTempoSfondamento_4.Location = New System.Drawing.Point(4, 84)
		Me._labTempoSfondamento_4.Name = "_labTempoSfondamento_4"
		Me._labTempoSfondamento_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTempoSfondamento_4.Size = New System.Drawing.Size(242, 21)
		Me._labTempoSfondamento_4.TabIndex = 239
		Me._labTempoSfondamento_4.Text = "Ritardo Sfondamento"
		Me._labTempoSfondamento_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label5_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label5_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label5_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(Me._Label5_4, CType(4, Short))
		Me._Label5_4.Location = New System.Drawing.Point(336, 84)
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
		Me.labRitardoInserzione.SetIndex(Me._labRitardoInserzione_4, CType(4, Short))
		Me._labRitardoInserzione_4.Location = New System.Drawing.Point(4, 116)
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
		Me.Label7.SetIndex(Me._Label7_4, CType(4, Short))
		Me._Label7_4.Location = New System.Drawing.Point(336, 116)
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
		Me.labRitardoMovimento.SetIndex(Me._labRitardoMovimento_4, CType(4, Short))
		Me._labRitardoMovimento_4.Location = New System.Drawing.Point(4, 148)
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
		Me.Label9.SetIndex(Me._Label9_4, CType(4, Short))
		Me._Label9_4.Location = New System.Drawing.Point(336, 148)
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
		Me.labAltezzaTaglio.SetIndex(Me._labAltezzaTaglio_4, CType(4, Short))
		Me._labAltezzaTaglio_4.Location = New System.Drawing.Point(4, 180)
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
		Me.Label11.SetIndex(Me._Label11_4, CType(4, Short))
		Me._Label11_4.Location = New System.Drawing.Point(336, 180)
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
		Me.labAltezzaTrasferimento.SetIndex(Me._labAltezzaTrasferimento_4, CType(4, Short))
		Me._labAltezzaTrasferimento_4.Location = New System.Drawing.Point(4, 212)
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
		Me.Label13.SetIndex(Me._Label13_4, CType(4, Short))
		Me._Label13_4.Location = New System.Drawing.Point(336, 212)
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
		Me.labAltezzaSfondamento.SetIndex(Me._labAltezzaSfondamento_4, CType(4, Short))
		Me._labAltezzaSfondamento_4.Location = New System.Drawing.Point(4, 244)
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
		Me.Label15.SetIndex(Me._Label15_4, CType(4, Short))
		Me._Label15_4.Location = New System.Drawing.Point(336, 244)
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
		Me.labTensioneArco.SetIndex(Me._labTensioneArco_4, CType(4, Short))
		Me._labTensioneArco_4.Location = New System.Drawing.Point(4, 276)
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
		Me.Label17.SetIndex(Me._Label17_4, CType(4, Short))
		Me._Label17_4.Location = New System.Drawing.Point(336, 276)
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
		Me.labCorrenteArco.SetIndex(Me._labCorrenteArco_4, CType(4, Short))
		Me._labCorrenteArco_4.Location = New System.Drawing.Point(4, 308)
		Me._labCorrenteArco_4.Name = "_labCorrenteArco_4"
		Me._labCorrenteArco_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteArco_4.Size = New System.Drawing.Size(242, 21)
		Me._labCorrenteArco_4.TabIndex = 225
		Me._labCorrenteArco_4.Text = "Corrente Arco"
		Me._labCorrenteArco_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labCorrenteSpigolo_4.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteSpigolo_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteSpigolo_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteSpigolo_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteSpigolo.SetIndex(Me._labCorrenteSpigolo_4, CType(4, Short))
		Me._labCorrenteSpigolo_4.Location = New System.Drawing.Point(4, 340)
		Me._labCorrenteSpigolo_4.Name = "_labCorrenteSpigolo_4"
		Me._labCorrenteSpigolo_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteSpigolo_4.Size = New System.Drawing.Size(242, 21)
		Me._labCorrenteSpigolo_4.TabIndex = 225
		Me._labCorrenteSpigolo_4.Text = "% Corrente Spigolo"
		Me._labCorrenteSpigolo_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label19_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label19_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label19_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label19_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.SetIndex(Me._Label19_4, CType(4, Short))
		Me._Label19_4.Location = New System.Drawing.Point(336, 308)
		Me._Label19_4.Name = "_Label19_4"
		Me._Label19_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label19_4.Size = New System.Drawing.Size(47, 21)
		Me._Label19_4.TabIndex = 224
		Me._Label19_4.Text = "amp"
		Me._Label19_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Label20_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label20_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label20_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label20_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label20.SetIndex(Me._Label20_4, CType(4, Short))
		Me._Label20_4.Location = New System.Drawing.Point(336, 340)
		Me._Label20_4.Name = "_Label20_4"
		Me._Label20_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label20_4.Size = New System.Drawing.Size(47, 21)
		Me._Label20_4.TabIndex = 224
		Me._Label20_4.Text = "%"
		Me._Label20_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labKerf_4.BackColor = System.Drawing.SystemColors.Control
		Me._labKerf_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._labKerf_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labKerf_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labKerf.SetIndex(Me._labKerf_4, CType(4, Short))
		Me._labKerf_4.Location = New System.Drawing.Point(4, 53)
	End Sub
#End Region
End Class
