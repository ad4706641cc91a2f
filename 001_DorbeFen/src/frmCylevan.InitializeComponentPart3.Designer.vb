Partial Class frmCylevan
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		Me._frmGasPlasma_2.ForeColor = System.Drawing.Color.FromArgb((CInt(0)), (CInt(0)), (CInt(192)))
		Me.frmGasPlasma.SetIndex(_frmGasPlasma_2, CType(2, Short))
		Me._frmGasPlasma_2.Location = New System.Drawing.Point(6, 215)
		Me._frmGasPlasma_2.Name = "_frmGasPlasma_2"
		Me._frmGasPlasma_2.Padding = New System.Windows.Forms.Padding(0)
		Me._frmGasPlasma_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmGasPlasma_2.Size = New System.Drawing.Size(386, 155)
		Me._frmGasPlasma_2.TabIndex = 133
		Me._frmGasPlasma_2.TabStop = False
		Me._frmGasPlasma_2.Text = "Pressione GAS Impostata"
		Me._txtPressionePreflow_2.AcceptsReturn = True
		Me._txtPressionePreflow_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressionePreflow_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressionePreflow_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressionePreflow_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressionePreflow.SetIndex(_txtPressionePreflow_2, CType(2, Short))
		Me._txtPressionePreflow_2.Location = New System.Drawing.Point(255, 19)
		Me._txtPressionePreflow_2.MaxLength = 0
		Me._txtPressionePreflow_2.Name = "_txtPressionePreflow_2"
		Me._txtPressionePreflow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressionePreflow_2.Size = New System.Drawing.Size(65, 27)
		Me._txtPressionePreflow_2.TabIndex = 37
		Me._txtPressionePreflow_2.Text = "24"
		Me._txtPressionePreflow_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressioneCutflow_2.AcceptsReturn = True
		Me._txtPressioneCutflow_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressioneCutflow_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressioneCutflow_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressioneCutflow_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressioneCutflow.SetIndex(_txtPressioneCutflow_2, CType(2, Short))
		Me._txtPressioneCutflow_2.Location = New System.Drawing.Point(255, 53)
		Me._txtPressioneCutflow_2.MaxLength = 0
		Me._txtPressioneCutflow_2.Name = "_txtPressioneCutflow_2"
		Me._txtPressioneCutflow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressioneCutflow_2.Size = New System.Drawing.Size(65, 27)
		Me._txtPressioneCutflow_2.TabIndex = 38
		Me._txtPressioneCutflow_2.Text = "12"
		Me._txtPressioneCutflow_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressioneSecondaryPreflow_2.AcceptsReturn = True
		Me._txtPressioneSecondaryPreflow_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressioneSecondaryPreflow_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressioneSecondaryPreflow_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressioneSecondaryPreflow_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressioneSecondaryPreflow.SetIndex(_txtPressioneSecondaryPreflow_2, CType(2, Short))
		Me._txtPressioneSecondaryPreflow_2.Location = New System.Drawing.Point(255, 87)
		Me._txtPressioneSecondaryPreflow_2.MaxLength = 0
		Me._txtPressioneSecondaryPreflow_2.Name = "_txtPressioneSecondaryPreflow_2"
		Me._txtPressioneSecondaryPreflow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressioneSecondaryPreflow_2.Size = New System.Drawing.Size(65, 27)
		Me._txtPressioneSecondaryPreflow_2.TabIndex = 39
		Me._txtPressioneSecondaryPreflow_2.Text = "27"
		Me._txtPressioneSecondaryPreflow_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtPressioneSecondaryCutflow_2.AcceptsReturn = True
		Me._txtPressioneSecondaryCutflow_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtPressioneSecondaryCutflow_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPressioneSecondaryCutflow_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPressioneSecondaryCutflow_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPressioneSecondaryCutflow.SetIndex(_txtPressioneSecondaryCutflow_2, CType(2, Short))
		Me._txtPressioneSecondaryCutflow_2.Location = New System.Drawing.Point(255, 121)
		Me._txtPressioneSecondaryCutflow_2.MaxLength = 0
		Me._txtPressioneSecondaryCutflow_2.Name = "_txtPressioneSecondaryCutflow_2"
		Me._txtPressioneSecondaryCutflow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPressioneSecondaryCutflow_2.Size = New System.Drawing.Size(65, 27)
		Me._txtPressioneSecondaryCutflow_2.TabIndex = 39
		Me._txtPressioneSecondaryCutflow_2.Text = "37"
		Me._txtPressioneSecondaryCutflow_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGasPreflow_2.AcceptsReturn = True
		Me._txtGasPreflow_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasPreflow_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasPreflow_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasPreflow_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasPreflow.SetIndex(_txtGasPreflow_2, CType(2, Short))
		Me._txtGasPreflow_2.Location = New System.Drawing.Point(160, 19)
		Me._txtGasPreflow_2.MaxLength = 0
		Me._txtGasPreflow_2.Name = "_txtGasPreflow_2"
		Me._txtGasPreflow_2.ReadOnly = True
		Me._txtGasPreflow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasPreflow_2.Size = New System.Drawing.Size(89, 27)
		Me._txtGasPreflow_2.TabIndex = 136
		Me._txtGasPreflow_2.TabStop = False
		Me._txtGasPreflow_2.Text = "N2"
		Me._txtGasPreflow_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGasSecondaryPreflow_2.AcceptsReturn = True
		Me._txtGasSecondaryPreflow_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasSecondaryPreflow_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasSecondaryPreflow_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasSecondaryPreflow_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasSecondaryPreflow.SetIndex(_txtGasSecondaryPreflow_2, CType(2, Short))
		Me._txtGasSecondaryPreflow_2.Location = New System.Drawing.Point(160, 87)
		Me._txtGasSecondaryPreflow_2.MaxLength = 0
		Me._txtGasSecondaryPreflow_2.Name = "_txtGasSecondaryPreflow_2"
		Me._txtGasSecondaryPreflow_2.ReadOnly = True
		Me._txtGasSecondaryPreflow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasSecondaryPreflow_2.Size = New System.Drawing.Size(89, 27)
		Me._txtGasSecondaryPreflow_2.TabIndex = 135
		Me._txtGasSecondaryPreflow_2.TabStop = False
		Me._txtGasSecondaryPreflow_2.Text = "H2O"
		Me._txtGasSecondaryPreflow_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGasSecondaryCutflow_2.AcceptsReturn = True
		Me._txtGasSecondaryCutflow_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasSecondaryCutflow_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasSecondaryCutflow_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasSecondaryCutflow_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasSecondaryCutflow.SetIndex(_txtGasSecondaryCutflow_2, CType(2, Short))
		Me._txtGasSecondaryCutflow_2.Location = New System.Drawing.Point(160, 121)
		Me._txtGasSecondaryCutflow_2.MaxLength = 0
		Me._txtGasSecondaryCutflow_2.Name = "_txtGasSecondaryCutflow_2"
		Me._txtGasSecondaryCutflow_2.ReadOnly = True
		Me._txtGasSecondaryCutflow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasSecondaryCutflow_2.Size = New System.Drawing.Size(89, 27)
		Me._txtGasSecondaryCutflow_2.TabIndex = 135
		Me._txtGasSecondaryCutflow_2.TabStop = False
		Me._txtGasSecondaryCutflow_2.Text = "O2"
		Me._txtGasSecondaryCutflow_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtGasCutflow_2.AcceptsReturn = True
		Me._txtGasCutflow_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtGasCutflow_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtGasCutflow_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtGasCutflow_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGasCutflow.SetIndex(_txtGasCutflow_2, CType(2, Short))
		Me._txtGasCutflow_2.Location = New System.Drawing.Point(160, 53)
		Me._txtGasCutflow_2.MaxLength = 0
		Me._txtGasCutflow_2.Name = "_txtGasCutflow_2"
		Me._txtGasCutflow_2.ReadOnly = True
		Me._txtGasCutflow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtGasCutflow_2.Size = New System.Drawing.Size(89, 27)
		Me._txtGasCutflow_2.TabIndex = 134
		Me._txtGasCutflow_2.TabStop = False
		Me._txtGasCutflow_2.Text = "N2"
		Me._txtGasCutflow_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._labPlasmaPreflow_2.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaPreflow_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaPreflow_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaPreflow_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaPreflow.SetIndex(_labPlasmaPreflow_2, CType(2, Short))
		Me._labPlasmaPreflow_2.Location = New System.Drawing.Point(7, 19)
		Me._labPlasmaPreflow_2.Name = "_labPlasmaPreflow_2"
		Me._labPlasmaPreflow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaPreflow_2.Size = New System.Drawing.Size(147, 21)
		Me._labPlasmaPreflow_2.TabIndex = 142
		Me._labPlasmaPreflow_2.Text = "Preflusso"
		Me._labPlasmaPreflow_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labGasPreflow_2.BackColor = System.Drawing.SystemColors.Control
		Me._labGasPreflow_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGasPreflow_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGasPreflow_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasPreflow.SetIndex(_labGasPreflow_2, CType(2, Short))
		Me._labGasPreflow_2.Location = New System.Drawing.Point(331, 19)
		Me._labGasPreflow_2.Name = "_labGasPreflow_2"
		Me._labGasPreflow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGasPreflow_2.Size = New System.Drawing.Size(52, 21)
		Me._labGasPreflow_2.TabIndex = 141
		Me._labGasPreflow_2.Text = "bar"
		Me._labGasPreflow_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labPlasmaCutflow_2.BackColor = System.Drawing.SystemColors.Control
		Me._labPlasmaCutflow_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labPlasmaCutflow_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labPlasmaCutflow_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPlasmaCutflow.SetIndex(_labPlasmaCutflow_2, CType(2, Short))
		Me._labPlasmaCutflow_2.Location = New System.Drawing.Point(7, 53)
		Me._labPlasmaCutflow_2.Name = "_labPlasmaCutflow_2"
		Me._labPlasmaCutflow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labPlasmaCutflow_2.Size = New System.Drawing.Size(147, 21)
		Me._labPlasmaCutflow_2.TabIndex = 140
		Me._labPlasmaCutflow_2.Text = "Taglio"
		Me._labPlasmaCutflow_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labGasCutflow_2.BackColor = System.Drawing.SystemColors.Control
		Me._labGasCutflow_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGasCutflow_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGasCutflow_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasCutflow.SetIndex(_labGasCutflow_2, CType(2, Short))
		Me._labGasCutflow_2.Location = New System.Drawing.Point(331, 53)
		Me._labGasCutflow_2.Name = "_labGasCutflow_2"
		Me._labGasCutflow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGasCutflow_2.Size = New System.Drawing.Size(52, 21)
		Me._labGasCutflow_2.TabIndex = 139
		Me._labGasCutflow_2.Text = "bar"
		Me._labGasCutflow_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labSecondaryPreflow_2.BackColor = System.Drawing.SystemColors.Control
		Me._labSecondaryPreflow_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labSecondaryPreflow_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labSecondaryPreflow_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSecondaryPreflow.SetIndex(_labSecondaryPreflow_2, CType(2, Short))
		Me._labSecondaryPreflow_2.Location = New System.Drawing.Point(7, 87)
		Me._labSecondaryPreflow_2.Name = "_labSecondaryPreflow_2"
		Me._labSecondaryPreflow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labSecondaryPreflow_2.Size = New System.Drawing.Size(147, 21)
		Me._labSecondaryPreflow_2.TabIndex = 138
		Me._labSecondaryPreflow_2.Text = "Schermo"
		Me._labSecondaryPreflow_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labSecondaryCutflow_2.BackColor = System.Drawing.SystemColors.Control
		Me._labSecondaryCutflow_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labSecondaryCutflow_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labSecondaryCutflow_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSecondaryCutflow.SetIndex(_labSecondaryCutflow_2, CType(2, Short))
		Me._labSecondaryCutflow_2.Location = New System.Drawing.Point(7, 121)
		Me._labSecondaryCutflow_2.Name = "_labSecondaryCutflow_2"
		Me._labSecondaryCutflow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labSecondaryCutflow_2.Size = New System.Drawing.Size(147, 21)
		Me._labSecondaryCutflow_2.TabIndex = 138
		Me._labSecondaryCutflow_2.Text = "Schermo"
		Me._labSecondaryCutflow_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labGasSecondaryPreflow_2.BackColor = System.Drawing.SystemColors.Control
		Me._labGasSecondaryPreflow_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGasSecondaryPreflow_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGasSecondaryPreflow_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasSecondaryPreflow.SetIndex(_labGasSecondaryPreflow_2, CType(2, Short))
		Me._labGasSecondaryPreflow_2.Location = New System.Drawing.Point(331, 87)
		Me._labGasSecondaryPreflow_2.Name = "_labGasSecondaryPreflow_2"
		Me._labGasSecondaryPreflow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGasSecondaryPreflow_2.Size = New System.Drawing.Size(52, 21)
		Me._labGasSecondaryPreflow_2.TabIndex = 137
		Me._labGasSecondaryPreflow_2.Text = "bar"
		Me._labGasSecondaryPreflow_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labGasSecondaryCutflow_2.BackColor = System.Drawing.SystemColors.Control
		Me._labGasSecondaryCutflow_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labGasSecondaryCutflow_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labGasSecondaryCutflow_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labGasSecondaryCutflow.SetIndex(_labGasSecondaryCutflow_2, CType(2, Short))
		Me._labGasSecondaryCutflow_2.Location = New System.Drawing.Point(331, 121)
		Me._labGasSecondaryCutflow_2.Name = "_labGasSecondaryCutflow_2"
		Me._labGasSecondaryCutflow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labGasSecondaryCutflow_2.Size = New System.Drawing.Size(52, 21)
		Me._labGasSecondaryCutflow_2.TabIndex = 137
		Me._labGasSecondaryCutflow_2.Text = "bar"
		Me._labGasSecondaryCutflow_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._frmDatiGenerali_2.BackColor = System.Drawing.SystemColors.Control
		Me._frmDatiGenerali_2.Controls.Add(Me._txtCorrenteArco_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._txtCorrenteSpigolo_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._txtTensioneArco_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._txtAltezzaSfondamento_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._txtAltezzaTrasferimento_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._txtAltezzaTaglio_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._txtRitardoMovimentoHCS_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._txtRitardoInserzioneHCS_2)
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
		Me._frmDatiGenerali_2.Controls.Add(Me._labCorrenteSpigolo_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._Label19_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._Label20_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._labKerf_2)
		Me._frmDatiGenerali_2.Controls.Add(Me._labVelocita_2)
		Me._frmDatiGenerali_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmDatiGenerali_2.ForeColor = System.Drawing.Color.FromArgb((CInt(0)), (CInt(0)), (CInt(192)))
		Me.frmDatiGenerali.SetIndex(_frmDatiGenerali_2, CType(2, Short))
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
		Me._txtCorrenteArco_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCorrenteArco_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCorrenteArco.SetIndex(_txtCorrenteArco_2, CType(2, Short))
		Me._txtCorrenteArco_2.Location = New System.Drawing.Point(249, 302)
		Me._txtCorrenteArco_2.MaxLength = 0
		Me._txtCorrenteArco_2.Name = "_txtCorrenteArco_2"
		Me._txtCorrenteArco_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCorrenteArco_2.Size = New System.Drawing.Size(90, 27)
		Me._txtCorrenteArco_2.TabIndex = 49
		Me._txtCorrenteArco_2.Text = "000000"
		Me._txtCorrenteArco_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtCorrenteSpigolo_2.AcceptsReturn = True
		Me._txtCorrenteSpigolo_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtCorrenteSpigolo_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtCorrenteSpigolo_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtCorrenteSpigolo_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCorrenteSpigolo.SetIndex(_txtCorrenteSpigolo_2, CType(2, Short))
		Me._txtCorrenteSpigolo_2.Location = New System.Drawing.Point(249, 334)
		Me._txtCorrenteSpigolo_2.MaxLength = 0
		Me._txtCorrenteSpigolo_2.Name = "_txtCorrenteSpigolo_2"
		Me._txtCorrenteSpigolo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtCorrenteSpigolo_2.Size = New System.Drawing.Size(90, 27)
		Me._txtCorrenteSpigolo_2.TabIndex = 49
		Me._txtCorrenteSpigolo_2.Text = "000000"
		Me._txtCorrenteSpigolo_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtTensioneArco_2.AcceptsReturn = True
		Me._txtTensioneArco_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtTensioneArco_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTensioneArco_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTensioneArco_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTensioneArco.SetIndex(_txtTensioneArco_2, CType(2, Short))
		Me._txtTensioneArco_2.Location = New System.Drawing.Point(249, 270)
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
		Me._txtAltezzaSfondamento_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaSfondamento_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaSfondamento.SetIndex(_txtAltezzaSfondamento_2, CType(2, Short))
		Me._txtAltezzaSfondamento_2.Location = New System.Drawing.Point(249, 238)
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
		Me._txtAltezzaTrasferimento_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTrasferimento_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaTrasferimento.SetIndex(_txtAltezzaTrasferimento_2, CType(2, Short))
		Me._txtAltezzaTrasferimento_2.Location = New System.Drawing.Point(249, 206)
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
		Me._txtAltezzaTaglio_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAltezzaTaglio_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltezzaTaglio.SetIndex(_txtAltezzaTaglio_2, CType(2, Short))
		Me._txtAltezzaTaglio_2.Location = New System.Drawing.Point(249, 174)
		Me._txtAltezzaTaglio_2.MaxLength = 0
		Me._txtAltezzaTaglio_2.Name = "_txtAltezzaTaglio_2"
		Me._txtAltezzaTaglio_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAltezzaTaglio_2.Size = New System.Drawing.Size(90, 27)
		Me._txtAltezzaTaglio_2.TabIndex = 45
		Me._txtAltezzaTaglio_2.Text = "000000"
		Me._txtAltezzaTaglio_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtRitardoMovimentoHCS_2.AcceptsReturn = True
		Me._txtRitardoMovimentoHCS_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtRitardoMovimentoHCS_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtRitardoMovimentoHCS_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoMovimentoHCS_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoMovimentoHCS.SetIndex(_txtRitardoMovimentoHCS_2, CType(2, Short))
		Me._txtRitardoMovimentoHCS_2.Location = New System.Drawing.Point(249, 142)
		Me._txtRitardoMovimentoHCS_2.MaxLength = 0
		Me._txtRitardoMovimentoHCS_2.Name = "_txtRitardoMovimentoHCS_2"
		Me._txtRitardoMovimentoHCS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtRitardoMovimentoHCS_2.Size = New System.Drawing.Size(90, 27)
		Me._txtRitardoMovimentoHCS_2.TabIndex = 44
		Me._txtRitardoMovimentoHCS_2.Text = "000000"
		Me._txtRitardoMovimentoHCS_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtRitardoInserzioneHCS_2.AcceptsReturn = True
		Me._txtRitardoInserzioneHCS_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtRitardoInserzioneHCS_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtRitardoInserzioneHCS_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtRitardoInserzioneHCS_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRitardoInserzioneHCS.SetIndex(_txtRitardoInserzioneHCS_2, CType(2, Short))
		Me._txtRitardoInserzioneHCS_2.Location = New System.Drawing.Point(249, 110)
		Me._txtRitardoInserzioneHCS_2.MaxLength = 0
		Me._txtRitardoInserzioneHCS_2.Name = "_txtRitardoInserzioneHCS_2"
		Me._txtRitardoInserzioneHCS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtRitardoInserzioneHCS_2.Size = New System.Drawing.Size(90, 27)
		Me._txtRitardoInserzioneHCS_2.TabIndex = 43
		Me._txtRitardoInserzioneHCS_2.Text = "000000"
		Me._txtRitardoInserzioneHCS_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._txtTempoSfondamento_2.AcceptsReturn = True
		Me._txtTempoSfondamento_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtTempoSfondamento_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTempoSfondamento_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTempoSfondamento_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTempoSfondamento.SetIndex(_txtTempoSfondamento_2, CType(2, Short))
		Me._txtTempoSfondamento_2.Location = New System.Drawing.Point(249, 78)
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
		Me._txtKerf_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtKerf_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtKerf.SetIndex(_txtKerf_2, CType(2, Short))
		Me._txtKerf_2.Location = New System.Drawing.Point(249, 46)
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
		Me._txtVelocita_2.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtVelocita_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVelocita.SetIndex(_txtVelocita_2, CType(2, Short))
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
		Me.Label1.SetIndex(_Label1_2, CType(2, Short))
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
		Me.Label3.SetIndex(_Label3_2, CType(2, Short))
		Me._Label3_2.Location = New System.Drawing.Point(336, 52)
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
		Me.labTempoSfondamento.SetIndex(_labTempoSfondamento_2, CType(2, Short))
		Me._labTempoSfondamento_2.Location = New System.Drawing.Point(4, 84)
		Me._labTempoSfondamento_2.Name = "_labTempoSfondamento_2"
		Me._labTempoSfondamento_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labTempoSfondamento_2.Size = New System.Drawing.Size(242, 21)
		Me._labTempoSfondamento_2.TabIndex = 161
		Me._labTempoSfondamento_2.Text = "Ritardo Sfondamento"
		Me._labTempoSfondamento_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label5_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label5_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label5_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(_Label5_2, CType(2, Short))
		Me._Label5_2.Location = New System.Drawing.Point(336, 84)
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
		Me.labRitardoInserzione.SetIndex(_labRitardoInserzione_2, CType(2, Short))
		Me._labRitardoInserzione_2.Location = New System.Drawing.Point(4, 116)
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
		Me.Label7.SetIndex(_Label7_2, CType(2, Short))
		Me._Label7_2.Location = New System.Drawing.Point(336, 116)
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
		Me.labRitardoMovimento.SetIndex(_labRitardoMovimento_2, CType(2, Short))
		Me._labRitardoMovimento_2.Location = New System.Drawing.Point(4, 148)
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
		Me.Label9.SetIndex(_Label9_2, CType(2, Short))
		Me._Label9_2.Location = New System.Drawing.Point(336, 148)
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
		Me.labAltezzaTaglio.SetIndex(_labAltezzaTaglio_2, CType(2, Short))
		Me._labAltezzaTaglio_2.Location = New System.Drawing.Point(4, 180)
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
		Me.Label11.SetIndex(_Label11_2, CType(2, Short))
		Me._Label11_2.Location = New System.Drawing.Point(336, 180)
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
		Me.labAltezzaTrasferimento.SetIndex(_labAltezzaTrasferimento_2, CType(2, Short))
		Me._labAltezzaTrasferimento_2.Location = New System.Drawing.Point(4, 212)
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
		Me.Label13.SetIndex(_Label13_2, CType(2, Short))
		Me._Label13_2.Location = New System.Drawing.Point(336, 212)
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
		Me.labAltezzaSfondamento.SetIndex(_labAltezzaSfondamento_2, CType(2, Short))
		Me._labAltezzaSfondamento_2.Location = New System.Drawing.Point(4, 244)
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
		Me.Label15.SetIndex(_Label15_2, CType(2, Short))
		Me._Label15_2.Location = New System.Drawing.Point(336, 244)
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
		Me.labTensioneArco.SetIndex(_labTensioneArco_2, CType(2, Short))
		Me._labTensioneArco_2.Location = New System.Drawing.Point(4, 276)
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
		Me.Label17.SetIndex(_Label17_2, CType(2, Short))
		Me._Label17_2.Location = New System.Drawing.Point(336, 276)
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
		Me.labCorrenteArco.SetIndex(_labCorrenteArco_2, CType(2, Short))
		Me._labCorrenteArco_2.Location = New System.Drawing.Point(4, 308)
		Me._labCorrenteArco_2.Name = "_labCorrenteArco_2"
		Me._labCorrenteArco_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteArco_2.Size = New System.Drawing.Size(242, 21)
		Me._labCorrenteArco_2.TabIndex = 147
		Me._labCorrenteArco_2.Text = "Corrente Arco"
		Me._labCorrenteArco_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._labCorrenteSpigolo_2.BackColor = System.Drawing.SystemColors.Control
		Me._labCorrenteSpigolo_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labCorrenteSpigolo_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labCorrenteSpigolo_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labCorrenteSpigolo.SetIndex(_labCorrenteSpigolo_2, CType(2, Short))
		Me._labCorrenteSpigolo_2.Location = New System.Drawing.Point(4, 340)
		Me._labCorrenteSpigolo_2.Name = "_labCorrenteSpigolo_2"
		Me._labCorrenteSpigolo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labCorrenteSpigolo_2.Size = New System.Drawing.Size(242, 21)
		Me._labCorrenteSpigolo_2.TabIndex = 147
		Me._labCorrenteSpigolo_2.Text = "% Corrente Spigolo"
		Me._labCorrenteSpigolo_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Label19_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label19_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label19_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label19_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.SetIndex(_Label19_2, CType(2, Short))
		Me._Label19_2.Location = New System.Drawing.Point(336, 308)
		Me._Label19_2.Name = "_Label19_2"
		Me._Label19_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label19_2.Size = New System.Drawing.Size(46, 21)
		Me._Label19_2.TabIndex = 146
		Me._Label19_2.Text = "amp"
		Me._Label19_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Label20_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label20_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label20_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label20_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label20.SetIndex(_Label20_2, CType(2, Short))
		Me._Label20_2.Location = New System.Drawing.Point(336, 340)
		Me._Label20_2.Name = "_Label20_2"
		Me._Label20_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label20_2.Size = New System.Drawing.Size(46, 21)
		Me._Label20_2.TabIndex = 146
		Me._Label20_2.Text = "%"
		Me._Label20_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._labKerf_2.BackColor = System.Drawing.SystemColors.Control
		Me._labKerf_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._labKerf_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._labKerf_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labKerf.SetIndex(_labKerf_2, CType(2, Short))
		Me._labKerf_2.Location = New System.Drawing.Point(4, 53)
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
		Me.labVelocita.SetIndex(_labVelocita_2, CType(2, Short))
		Me._labVelocita_2.Location = New System.Drawing.Point(4, 16)
		Me._labVelocita_2.Name = "_labVelocita_2"
		Me._labVelocita_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._labVelocita_2.Size = New System.Drawing.Size(242, 20)
		Me._labVelocita_2.TabIndex = 144
		Me._labVelocita_2.Text = "Velocità di Taglio"
		Me._labVelocita_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._frmProcesso_2.BackColor = System.Drawing.SystemColors.Control
		Me._frmProcesso_2.Controls.Add(Me._cbCorrente_2)
		Me._frmProcesso_2.Controls.Add(Me._cbMateriale_2)
		Me._frmProcesso_2.Controls.Add(Me._cbGasUsati_2)
		Me._frmProcesso_2.Controls.Add(Me._cbSpessore_2)
		Me._frmProcesso_2.Controls.Add(Me._Label2_2)
		Me._frmProcesso_2.Controls.Add(Me._labInchMm_2)
		Me._frmProcesso_2.Controls.Add(Me._labCorrenteNominale_2)
		Me._frmProcesso_2.Controls.Add(Me._labSpessore_2)
		Me._frmProcesso_2.Controls.Add(Me._labGasUsati_2)
		Me._frmProcesso_2.Controls.Add(Me._labMateriale_2)
		Me._frmProcesso_2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._frmProcesso_2.ForeColor = System.Drawing.Color.FromArgb((CInt(0)), (CInt(0)), (CInt(192)))
		Me.frmProcesso.SetIndex(_frmProcesso_2, CType(2, Short))
		Me._frmProcesso_2.Location = New System.Drawing.Point(5, 3)
		Me._frmProcesso_2.Name = "_frmProcesso_2"
		Me._frmProcesso_2.Padding = New System.Windows.Forms.Padding(0)
		Me._frmProcesso_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._frmProcesso_2.Size = New System.Drawing.Size(387, 208)
		Me._frmProcesso_2.TabIndex = 164
		Me._frmProcesso_2.TabStop = False
		Me._frmProcesso_2.Text = "Selezione Processo"
		Me._cbCorrente_2.BackColor = System.Drawing.SystemColors.Window
		Me._cbCorrente_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbCorrente_2.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbCorrente_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbCorrente.SetIndex(_cbCorrente_2, CType(2, Short))
		Me._cbCorrente_2.Location = New System.Drawing.Point(135, 162)
		Me._cbCorrente_2.Name = "_cbCorrente_2"
		Me._cbCorrente_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbCorrente_2.Size = New System.Drawing.Size(188, 31)
		Me._cbCorrente_2.TabIndex = 35
		Me._cbCorrente_2.Text = "70A"
		Me._cbMateriale_2.BackColor = System.Drawing.SystemColors.Window
		Me._cbMateriale_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbMateriale_2.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbMateriale_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbMateriale.SetIndex(_cbMateriale_2, CType(2, Short))
		Me._cbMateriale_2.Location = New System.Drawing.Point(135, 30)
		Me._cbMateriale_2.Name = "_cbMateriale_2"
		Me._cbMateriale_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbMateriale_2.Size = New System.Drawing.Size(188, 31)
		Me._cbMateriale_2.TabIndex = 32
		Me._cbMateriale_2.Text = "Stainless Steel"
		Me._cbGasUsati_2.BackColor = System.Drawing.SystemColors.Window
		Me._cbGasUsati_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbGasUsati_2.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbGasUsati_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbGasUsati.SetIndex(_cbGasUsati_2, CType(2, Short))
		Me._cbGasUsati_2.Location = New System.Drawing.Point(135, 118)
		Me._cbGasUsati_2.Name = "_cbGasUsati_2"
		Me._cbGasUsati_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbGasUsati_2.Size = New System.Drawing.Size(188, 31)
		Me._cbGasUsati_2.Sorted = True
		Me._cbGasUsati_2.TabIndex = 34
		Me._cbGasUsati_2.Text = "N2/O2"
		Me._cbSpessore_2.BackColor = System.Drawing.SystemColors.Window
		Me._cbSpessore_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cbSpessore_2.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cbSpessore_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbSpessore.SetIndex(_cbSpessore_2, CType(2, Short))
		Me._cbSpessore_2.Location = New System.Drawing.Point(135, 74)
		Me._cbSpessore_2.Name = "_cbSpessore_2"
		Me._cbSpessore_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cbSpessore_2.Size = New System.Drawing.Size(188, 31)
		Me._cbSpessore_2.TabIndex = 33
		Me._cbSpessore_2.Text = "10mm"
		Me._Label2_2.BackColor = System.Drawing.SystemColors.Control

	End Sub
#End Region 
End Class
