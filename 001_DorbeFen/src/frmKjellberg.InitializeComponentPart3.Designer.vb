Partial Class frmKjellberg
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me._txtPressionePG2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtPressionePG3_2.AcceptsReturn = True
        Me._txtPressionePG3_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtPressionePG3_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPressionePG3_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPressionePG3_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPressionePG3.SetIndex(Me._txtPressionePG3_2, CType(2, Short))
        Me._txtPressionePG3_2.Location = New System.Drawing.Point(231, 75)
        Me._txtPressionePG3_2.MaxLength = 0
        Me._txtPressionePG3_2.Name = "_txtPressionePG3_2"
        Me._txtPressionePG3_2.ReadOnly = True
        Me._txtPressionePG3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPressionePG3_2.Size = New System.Drawing.Size(81, 27)
        Me._txtPressionePG3_2.TabIndex = 39
        Me._txtPressionePG3_2.Text = "27"
        Me._txtPressionePG3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtGasPG1_2.AcceptsReturn = True
        Me._txtGasPG1_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtGasPG1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtGasPG1_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtGasPG1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGasPG1.SetIndex(Me._txtGasPG1_2, CType(2, Short))
        Me._txtGasPG1_2.Location = New System.Drawing.Point(134, 15)
        Me._txtGasPG1_2.MaxLength = 0
        Me._txtGasPG1_2.Name = "_txtGasPG1_2"
        Me._txtGasPG1_2.ReadOnly = True
        Me._txtGasPG1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtGasPG1_2.Size = New System.Drawing.Size(94, 27)
        Me._txtGasPG1_2.TabIndex = 136
        Me._txtGasPG1_2.TabStop = False
        Me._txtGasPG1_2.Text = "N2"
        Me._txtGasPG1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtGasPG3_2.AcceptsReturn = True
        Me._txtGasPG3_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtGasPG3_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtGasPG3_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtGasPG3_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGasPG3.SetIndex(Me._txtGasPG3_2, CType(2, Short))
        Me._txtGasPG3_2.Location = New System.Drawing.Point(134, 75)
        Me._txtGasPG3_2.MaxLength = 0
        Me._txtGasPG3_2.Name = "_txtGasPG3_2"
        Me._txtGasPG3_2.ReadOnly = True
        Me._txtGasPG3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtGasPG3_2.Size = New System.Drawing.Size(94, 27)
        Me._txtGasPG3_2.TabIndex = 135
        Me._txtGasPG3_2.TabStop = False
        Me._txtGasPG3_2.Text = "H2O"
        Me._txtGasPG3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtGasPG2_2.AcceptsReturn = True
        Me._txtGasPG2_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtGasPG2_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtGasPG2_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtGasPG2_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGasPG2.SetIndex(Me._txtGasPG2_2, CType(2, Short))
        Me._txtGasPG2_2.Location = New System.Drawing.Point(134, 45)
        Me._txtGasPG2_2.MaxLength = 0
        Me._txtGasPG2_2.Name = "_txtGasPG2_2"
        Me._txtGasPG2_2.ReadOnly = True
        Me._txtGasPG2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtGasPG2_2.Size = New System.Drawing.Size(94, 27)
        Me._txtGasPG2_2.TabIndex = 134
        Me._txtGasPG2_2.TabStop = False
        Me._txtGasPG2_2.Text = "N2"
        Me._txtGasPG2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._labPlasmaPG1_2.BackColor = System.Drawing.SystemColors.Control
        Me._labPlasmaPG1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPlasmaPG1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPlasmaPG1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPlasmaPG1.SetIndex(Me._labPlasmaPG1_2, CType(2, Short))
        Me._labPlasmaPG1_2.Location = New System.Drawing.Point(7, 15)
        Me._labPlasmaPG1_2.Name = "_labPlasmaPG1_2"
        Me._labPlasmaPG1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPlasmaPG1_2.Size = New System.Drawing.Size(123, 21)
        Me._labPlasmaPG1_2.TabIndex = 142
        Me._labPlasmaPG1_2.Text = "L U PG1"
        Me._labPlasmaPG1_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._labPlasmaPG2_2.BackColor = System.Drawing.SystemColors.Control
        Me._labPlasmaPG2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPlasmaPG2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPlasmaPG2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPlasmaPG2.SetIndex(Me._labPlasmaPG2_2, CType(2, Short))
        Me._labPlasmaPG2_2.Location = New System.Drawing.Point(7, 45)
        Me._labPlasmaPG2_2.Name = "_labPlasmaPG2_2"
        Me._labPlasmaPG2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPlasmaPG2_2.Size = New System.Drawing.Size(123, 21)
        Me._labPlasmaPG2_2.TabIndex = 140
        Me._labPlasmaPG2_2.Text = "M V PG2"
        Me._labPlasmaPG2_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._labPlasmaPG3_2.BackColor = System.Drawing.SystemColors.Control
        Me._labPlasmaPG3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPlasmaPG3_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPlasmaPG3_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPlasmaPG3.SetIndex(Me._labPlasmaPG3_2, CType(2, Short))
        Me._labPlasmaPG3_2.Location = New System.Drawing.Point(7, 75)
        Me._labPlasmaPG3_2.Name = "_labPlasmaPG3_2"
        Me._labPlasmaPG3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPlasmaPG3_2.Size = New System.Drawing.Size(123, 21)
        Me._labPlasmaPG3_2.TabIndex = 138
        Me._labPlasmaPG3_2.Text = "N W PG3"
        Me._labPlasmaPG3_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._labPlasmaWG1_2.BackColor = System.Drawing.SystemColors.Control
        Me._labPlasmaWG1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPlasmaWG1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPlasmaWG1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPlasmaWG1.SetIndex(Me._labPlasmaWG1_2, CType(2, Short))
        Me._labPlasmaWG1_2.Location = New System.Drawing.Point(7, 115)
        Me._labPlasmaWG1_2.Name = "_labPlasmaWG1_2"
        Me._labPlasmaWG1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPlasmaWG1_2.Size = New System.Drawing.Size(123, 21)
        Me._labPlasmaWG1_2.TabIndex = 259
        Me._labPlasmaWG1_2.Text = "O X WG1"
        Me._labPlasmaWG1_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._labPlasmaWG2_2.BackColor = System.Drawing.SystemColors.Control
        Me._labPlasmaWG2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPlasmaWG2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPlasmaWG2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPlasmaWG2.SetIndex(Me._labPlasmaWG2_2, CType(2, Short))
        Me._labPlasmaWG2_2.Location = New System.Drawing.Point(7, 145)
        Me._labPlasmaWG2_2.Name = "_labPlasmaWG2_2"
        Me._labPlasmaWG2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPlasmaWG2_2.Size = New System.Drawing.Size(123, 21)
        Me._labPlasmaWG2_2.TabIndex = 262
        Me._labPlasmaWG2_2.Text = "P Y WG2"
        Me._labPlasmaWG2_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._txtGasWG1_2.AcceptsReturn = True
        Me._txtGasWG1_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtGasWG1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtGasWG1_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtGasWG1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGasWG1.SetIndex(Me._txtGasWG1_2, CType(2, Short))
        Me._txtGasWG1_2.Location = New System.Drawing.Point(134, 115)
        Me._txtGasWG1_2.MaxLength = 0
        Me._txtGasWG1_2.Name = "_txtGasWG1_2"
        Me._txtGasWG1_2.ReadOnly = True
        Me._txtGasWG1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtGasWG1_2.Size = New System.Drawing.Size(94, 27)
        Me._txtGasWG1_2.TabIndex = 260
        Me._txtGasWG1_2.TabStop = False
        Me._txtGasWG1_2.Text = "N2"
        Me._txtGasWG1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtGasWG2_2.AcceptsReturn = True
        Me._txtGasWG2_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtGasWG2_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtGasWG2_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtGasWG2_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGasWG2.SetIndex(Me._txtGasWG2_2, CType(2, Short))
        Me._txtGasWG2_2.Location = New System.Drawing.Point(134, 145)
        Me._txtGasWG2_2.MaxLength = 0
        Me._txtGasWG2_2.Name = "_txtGasWG2_2"
        Me._txtGasWG2_2.ReadOnly = True
        Me._txtGasWG2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtGasWG2_2.Size = New System.Drawing.Size(94, 27)
        Me._txtGasWG2_2.TabIndex = 263
        Me._txtGasWG2_2.TabStop = False
        Me._txtGasWG2_2.Text = "O2"
        Me._txtGasWG2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtPressioneWG1_2.AcceptsReturn = True
        Me._txtPressioneWG1_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtPressioneWG1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPressioneWG1_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPressioneWG1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPressioneWG1.SetIndex(Me._txtPressioneWG1_2, CType(2, Short))
        Me._txtPressioneWG1_2.Location = New System.Drawing.Point(231, 115)
        Me._txtPressioneWG1_2.MaxLength = 0
        Me._txtPressioneWG1_2.Name = "_txtPressioneWG1_2"
        Me._txtPressioneWG1_2.ReadOnly = True
        Me._txtPressioneWG1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPressioneWG1_2.Size = New System.Drawing.Size(81, 27)
        Me._txtPressioneWG1_2.TabIndex = 261
        Me._txtPressioneWG1_2.Text = "21"
        Me._txtPressioneWG1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtPressioneWG2_2.AcceptsReturn = True
        Me._txtPressioneWG2_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtPressioneWG2_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPressioneWG2_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPressioneWG2_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPressioneWG2.SetIndex(Me._txtPressioneWG2_2, CType(2, Short))
        Me._txtPressioneWG2_2.Location = New System.Drawing.Point(231, 145)
        Me._txtPressioneWG2_2.MaxLength = 0
        Me._txtPressioneWG2_2.Name = "_txtPressioneWG2_2"
        Me._txtPressioneWG2_2.ReadOnly = True
        Me._txtPressioneWG2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPressioneWG2_2.Size = New System.Drawing.Size(81, 27)
        Me._txtPressioneWG2_2.TabIndex = 264
        Me._txtPressioneWG2_2.Text = "22"
        Me._txtPressioneWG2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._labIgnitionGasZG_2.BackColor = System.Drawing.SystemColors.Control
        Me._labIgnitionGasZG_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labIgnitionGasZG_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labIgnitionGasZG_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labIgnitionGasZG.SetIndex(Me._labIgnitionGasZG_2, CType(2, Short))
        Me._labIgnitionGasZG_2.Location = New System.Drawing.Point(7, 182)
        Me._labIgnitionGasZG_2.Name = "_labIgnitionGasZG_2"
        Me._labIgnitionGasZG_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labIgnitionGasZG_2.Size = New System.Drawing.Size(123, 21)
        Me._labIgnitionGasZG_2.TabIndex = 256
        Me._labIgnitionGasZG_2.Text = "AP ZG"
        Me._labIgnitionGasZG_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._txtIgnitionGasZG_2.AcceptsReturn = True
        Me._txtIgnitionGasZG_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtIgnitionGasZG_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIgnitionGasZG_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtIgnitionGasZG_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIgnitionGasZG.SetIndex(Me._txtIgnitionGasZG_2, CType(2, Short))
        Me._txtIgnitionGasZG_2.Location = New System.Drawing.Point(134, 182)
        Me._txtIgnitionGasZG_2.MaxLength = 0
        Me._txtIgnitionGasZG_2.Name = "_txtIgnitionGasZG_2"
        Me._txtIgnitionGasZG_2.ReadOnly = True
        Me._txtIgnitionGasZG_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIgnitionGasZG_2.Size = New System.Drawing.Size(94, 27)
        Me._txtIgnitionGasZG_2.TabIndex = 258
        Me._txtIgnitionGasZG_2.TabStop = False
        Me._txtIgnitionGasZG_2.Text = "Air"
        Me._txtIgnitionGasZG_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._frmDatiGenerali_2.BackColor = System.Drawing.SystemColors.Control
        Me._frmDatiGenerali_2.Controls.Add(Me.Label10)
        Me._frmDatiGenerali_2.Controls.Add(Me.Label6)
        Me._frmDatiGenerali_2.Controls.Add(Me._txtCorrenteArco_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._txtTensioneArco_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._txtAltezzaInnesco_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._txtAltezzaSfondamento_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._txtCorrenteSpigolo_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._txtRitardoSfondamento_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._txtKerf_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._txtVelocita_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._Label1_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._labRitardoSfondamento_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._Label5_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._Label9_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._labCorrenteSpigolo_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._Label11_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._labAltezzaSfondamento_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._Label13_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._labAltezzaInnesco_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._Label15_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._labTensioneArco_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._Label17_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._labCorrenteArco_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._Label19_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._labKerf_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._labVelocita_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._txtAltezzaTaglio_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._labAltezzaTaglio_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._labRitardoInserzioneHCS_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._txtRitardoInserzioneHCS_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._labRitardoMovimentoHCS_2)
        Me._frmDatiGenerali_2.Controls.Add(Me._txtRitardoMovimentoHCS_2)
        Me._frmDatiGenerali_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(340, 144)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(39, 21)
        Me.Label10.TabIndex = 262
        Me.Label10.Text = "sec"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(340, 175)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(39, 21)
        Me.Label6.TabIndex = 261
        Me.Label6.Text = "mm"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._txtCorrenteArco_2.AcceptsReturn = True
        Me._txtCorrenteArco_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtCorrenteArco_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCorrenteArco_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCorrenteArco_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCorrenteArco.SetIndex(Me._txtCorrenteArco_2, CType(2, Short))
        Me._txtCorrenteArco_2.Location = New System.Drawing.Point(249, 293)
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
        Me._txtTensioneArco_2.Location = New System.Drawing.Point(249, 262)
        Me._txtTensioneArco_2.MaxLength = 0
        Me._txtTensioneArco_2.Name = "_txtTensioneArco_2"
        Me._txtTensioneArco_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtTensioneArco_2.Size = New System.Drawing.Size(90, 27)
        Me._txtTensioneArco_2.TabIndex = 48
        Me._txtTensioneArco_2.Text = "000000"
        Me._txtTensioneArco_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtAltezzaInnesco_2.AcceptsReturn = True
        Me._txtAltezzaInnesco_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtAltezzaInnesco_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtAltezzaInnesco_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtAltezzaInnesco_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAltezzaInnesco.SetIndex(Me._txtAltezzaInnesco_2, CType(2, Short))
        Me._txtAltezzaInnesco_2.Location = New System.Drawing.Point(249, 200)
        Me._txtAltezzaInnesco_2.MaxLength = 0
        Me._txtAltezzaInnesco_2.Name = "_txtAltezzaInnesco_2"
        Me._txtAltezzaInnesco_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtAltezzaInnesco_2.Size = New System.Drawing.Size(90, 27)
        Me._txtAltezzaInnesco_2.TabIndex = 47
        Me._txtAltezzaInnesco_2.Text = "000000"
        Me._txtAltezzaInnesco_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtAltezzaSfondamento_2.AcceptsReturn = True
        Me._txtAltezzaSfondamento_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtAltezzaSfondamento_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtAltezzaSfondamento_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtAltezzaSfondamento_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAltezzaSfondamento.SetIndex(Me._txtAltezzaSfondamento_2, CType(2, Short))
        Me._txtAltezzaSfondamento_2.Location = New System.Drawing.Point(249, 231)
        Me._txtAltezzaSfondamento_2.MaxLength = 0
        Me._txtAltezzaSfondamento_2.Name = "_txtAltezzaSfondamento_2"
        Me._txtAltezzaSfondamento_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtAltezzaSfondamento_2.Size = New System.Drawing.Size(90, 27)
        Me._txtAltezzaSfondamento_2.TabIndex = 46
        Me._txtAltezzaSfondamento_2.Text = "000000"
        Me._txtAltezzaSfondamento_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtCorrenteSpigolo_2.AcceptsReturn = True
        Me._txtCorrenteSpigolo_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtCorrenteSpigolo_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCorrenteSpigolo_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCorrenteSpigolo_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCorrenteSpigolo.SetIndex(Me._txtCorrenteSpigolo_2, CType(2, Short))
        Me._txtCorrenteSpigolo_2.Location = New System.Drawing.Point(249, 324)
        Me._txtCorrenteSpigolo_2.MaxLength = 0
        Me._txtCorrenteSpigolo_2.Name = "_txtCorrenteSpigolo_2"
        Me._txtCorrenteSpigolo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCorrenteSpigolo_2.Size = New System.Drawing.Size(90, 27)
        Me._txtCorrenteSpigolo_2.TabIndex = 45
        Me._txtCorrenteSpigolo_2.Text = "000000"
        Me._txtCorrenteSpigolo_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtRitardoSfondamento_2.AcceptsReturn = True
        Me._txtRitardoSfondamento_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtRitardoSfondamento_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtRitardoSfondamento_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtRitardoSfondamento_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRitardoSfondamento.SetIndex(Me._txtRitardoSfondamento_2, CType(2, Short))
        Me._txtRitardoSfondamento_2.Location = New System.Drawing.Point(249, 76)
        Me._txtRitardoSfondamento_2.MaxLength = 0
        Me._txtRitardoSfondamento_2.Name = "_txtRitardoSfondamento_2"
        Me._txtRitardoSfondamento_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtRitardoSfondamento_2.Size = New System.Drawing.Size(90, 27)
        Me._txtRitardoSfondamento_2.TabIndex = 42
        Me._txtRitardoSfondamento_2.Text = "000000"
        Me._txtRitardoSfondamento_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtKerf_2.AcceptsReturn = True
        Me._txtKerf_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtKerf_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtKerf_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtKerf_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKerf.SetIndex(Me._txtKerf_2, CType(2, Short))
        Me._txtKerf_2.Location = New System.Drawing.Point(249, 45)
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
        Me._Label1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(340, 20)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(39, 21)
        Me._Label1_2.TabIndex = 163
        Me._Label1_2.Text = "mm/'"
        Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._labRitardoSfondamento_2.BackColor = System.Drawing.SystemColors.Control
        Me._labRitardoSfondamento_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labRitardoSfondamento_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labRitardoSfondamento_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labRitardoSfondamento.SetIndex(Me._labRitardoSfondamento_2, CType(2, Short))
        Me._labRitardoSfondamento_2.Location = New System.Drawing.Point(4, 82)
        Me._labRitardoSfondamento_2.Name = "_labRitardoSfondamento_2"
        Me._labRitardoSfondamento_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labRitardoSfondamento_2.Size = New System.Drawing.Size(242, 21)
        Me._labRitardoSfondamento_2.TabIndex = 161
        Me._labRitardoSfondamento_2.Text = "AD - Tempo di Sfondamento"
        Me._labRitardoSfondamento_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Label5_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label5_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_2, CType(2, Short))
        Me._Label5_2.Location = New System.Drawing.Point(340, 82)
        Me._Label5_2.Name = "_Label5_2"
        Me._Label5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_2.Size = New System.Drawing.Size(39, 21)
        Me._Label5_2.TabIndex = 160
        Me._Label5_2.Text = "sec"
        Me._Label5_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label9_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label9_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.SetIndex(Me._Label9_2, CType(2, Short))
        Me._Label9_2.Location = New System.Drawing.Point(340, 113)
        Me._Label9_2.Name = "_Label9_2"
        Me._Label9_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_2.Size = New System.Drawing.Size(39, 21)
        Me._Label9_2.TabIndex = 156
        Me._Label9_2.Text = "sec"
        Me._Label9_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._labCorrenteSpigolo_2.BackColor = System.Drawing.SystemColors.Control
        Me._labCorrenteSpigolo_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCorrenteSpigolo_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCorrenteSpigolo_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCorrenteSpigolo.SetIndex(Me._labCorrenteSpigolo_2, CType(2, Short))
        Me._labCorrenteSpigolo_2.Location = New System.Drawing.Point(4, 330)
        Me._labCorrenteSpigolo_2.Name = "_labCorrenteSpigolo_2"
        Me._labCorrenteSpigolo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCorrenteSpigolo_2.Size = New System.Drawing.Size(242, 21)
        Me._labCorrenteSpigolo_2.TabIndex = 155
        Me._labCorrenteSpigolo_2.Text = "AV - Corrente di spigolo"
        Me._labCorrenteSpigolo_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Label11_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label11_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.SetIndex(Me._Label11_2, CType(2, Short))
        Me._Label11_2.Location = New System.Drawing.Point(340, 330)
        Me._Label11_2.Name = "_Label11_2"
        Me._Label11_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_2.Size = New System.Drawing.Size(39, 21)
        Me._Label11_2.TabIndex = 154
        Me._Label11_2.Text = "%"
        Me._Label11_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._labAltezzaSfondamento_2.BackColor = System.Drawing.SystemColors.Control
        Me._labAltezzaSfondamento_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labAltezzaSfondamento_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labAltezzaSfondamento_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labAltezzaSfondamento.SetIndex(Me._labAltezzaSfondamento_2, CType(2, Short))
        Me._labAltezzaSfondamento_2.Location = New System.Drawing.Point(4, 237)
        Me._labAltezzaSfondamento_2.Name = "_labAltezzaSfondamento_2"
        Me._labAltezzaSfondamento_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labAltezzaSfondamento_2.Size = New System.Drawing.Size(242, 21)
        Me._labAltezzaSfondamento_2.TabIndex = 153
        Me._labAltezzaSfondamento_2.Text = "AI - Altezza per Sfondamento"
        Me._labAltezzaSfondamento_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Label13_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label13_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.SetIndex(Me._Label13_2, CType(2, Short))
        Me._Label13_2.Location = New System.Drawing.Point(340, 237)
        Me._Label13_2.Name = "_Label13_2"
        Me._Label13_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_2.Size = New System.Drawing.Size(39, 21)
        Me._Label13_2.TabIndex = 152
        Me._Label13_2.Text = "mm"
        Me._Label13_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._labAltezzaInnesco_2.BackColor = System.Drawing.SystemColors.Control
        Me._labAltezzaInnesco_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labAltezzaInnesco_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labAltezzaInnesco_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labAltezzaInnesco.SetIndex(Me._labAltezzaInnesco_2, CType(2, Short))
        Me._labAltezzaInnesco_2.Location = New System.Drawing.Point(4, 206)
        Me._labAltezzaInnesco_2.Name = "_labAltezzaInnesco_2"
        Me._labAltezzaInnesco_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labAltezzaInnesco_2.Size = New System.Drawing.Size(242, 21)
        Me._labAltezzaInnesco_2.TabIndex = 151
        Me._labAltezzaInnesco_2.Text = "AA - Altezza Trasferimento Arco"
        Me._labAltezzaInnesco_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Label15_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label15_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label15_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label15_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.SetIndex(Me._Label15_2, CType(2, Short))
        Me._Label15_2.Location = New System.Drawing.Point(340, 206)
        Me._Label15_2.Name = "_Label15_2"
        Me._Label15_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label15_2.Size = New System.Drawing.Size(39, 21)
        Me._Label15_2.TabIndex = 150
        Me._Label15_2.Text = "mm"
        Me._Label15_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._labTensioneArco_2.BackColor = System.Drawing.SystemColors.Control
        Me._labTensioneArco_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labTensioneArco_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labTensioneArco_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labTensioneArco.SetIndex(Me._labTensioneArco_2, CType(2, Short))
        Me._labTensioneArco_2.Location = New System.Drawing.Point(4, 268)
        Me._labTensioneArco_2.Name = "_labTensioneArco_2"
        Me._labTensioneArco_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labTensioneArco_2.Size = New System.Drawing.Size(242, 21)
        Me._labTensioneArco_2.TabIndex = 149
        Me._labTensioneArco_2.Text = "AE Tensione Arco"
        Me._labTensioneArco_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Label17_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label17_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label17_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label17_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.SetIndex(Me._Label17_2, CType(2, Short))
        Me._Label17_2.Location = New System.Drawing.Point(340, 268)
        Me._Label17_2.Name = "_Label17_2"
        Me._Label17_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label17_2.Size = New System.Drawing.Size(39, 21)
        Me._Label17_2.TabIndex = 148
        Me._Label17_2.Text = "volt"
        Me._Label17_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._labCorrenteArco_2.BackColor = System.Drawing.SystemColors.Control
        Me._labCorrenteArco_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCorrenteArco_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCorrenteArco_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCorrenteArco.SetIndex(Me._labCorrenteArco_2, CType(2, Short))
        Me._labCorrenteArco_2.Location = New System.Drawing.Point(4, 299)
        Me._labCorrenteArco_2.Name = "_labCorrenteArco_2"
        Me._labCorrenteArco_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCorrenteArco_2.Size = New System.Drawing.Size(242, 21)
        Me._labCorrenteArco_2.TabIndex = 147
        Me._labCorrenteArco_2.Text = "D Corrente Arco"
        Me._labCorrenteArco_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Label19_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label19_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label19_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label19_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.SetIndex(Me._Label19_2, CType(2, Short))
        Me._Label19_2.Location = New System.Drawing.Point(340, 299)
        Me._Label19_2.Name = "_Label19_2"
        Me._Label19_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label19_2.Size = New System.Drawing.Size(39, 21)
        Me._Label19_2.TabIndex = 146
        Me._Label19_2.Text = "amp"
        Me._Label19_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._labKerf_2.BackColor = System.Drawing.SystemColors.Control
        Me._labKerf_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labKerf_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labKerf_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labKerf.SetIndex(Me._labKerf_2, CType(2, Short))
        Me._labKerf_2.Location = New System.Drawing.Point(4, 52)
        Me._labKerf_2.Name = "_labKerf_2"
        Me._labKerf_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labKerf_2.Size = New System.Drawing.Size(242, 20)
        Me._labKerf_2.TabIndex = 145
        Me._labKerf_2.Text = "AG Kerf"
        Me._labKerf_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._labVelocita_2.BackColor = System.Drawing.SystemColors.Control
        Me._labVelocita_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labVelocita_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labVelocita_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labVelocita.SetIndex(Me._labVelocita_2, CType(2, Short))
        Me._labVelocita_2.Location = New System.Drawing.Point(4, 21)
        Me._labVelocita_2.Name = "_labVelocita_2"
        Me._labVelocita_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labVelocita_2.Size = New System.Drawing.Size(242, 20)
        Me._labVelocita_2.TabIndex = 144
        Me._labVelocita_2.Text = "AF Velocità di Taglio"
        Me._labVelocita_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._txtAltezzaTaglio_2.AcceptsReturn = True
        Me._txtAltezzaTaglio_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtAltezzaTaglio_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtAltezzaTaglio_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtAltezzaTaglio_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAltezzaTaglio.SetIndex(Me._txtAltezzaTaglio_2, CType(2, Short))
        Me._txtAltezzaTaglio_2.Location = New System.Drawing.Point(249, 169)
        Me._txtAltezzaTaglio_2.Name = "_txtAltezzaTaglio_2"
        Me._txtAltezzaTaglio_2.Size = New System.Drawing.Size(90, 27)
        Me._txtAltezzaTaglio_2.TabIndex = 0
        Me._txtAltezzaTaglio_2.Text = "000000"
        Me._txtAltezzaTaglio_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._labAltezzaTaglio_2.BackColor = System.Drawing.SystemColors.Control
        Me._labAltezzaTaglio_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labAltezzaTaglio_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labAltezzaTaglio_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labAltezzaTaglio.SetIndex(Me._labAltezzaTaglio_2, CType(2, Short))
        Me._labAltezzaTaglio_2.Location = New System.Drawing.Point(4, 175)
        Me._labAltezzaTaglio_2.Name = "_labAltezzaTaglio_2"
        Me._labAltezzaTaglio_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labAltezzaTaglio_2.Size = New System.Drawing.Size(242, 21)
        Me._labAltezzaTaglio_2.TabIndex = 120
        Me._labAltezzaTaglio_2.Text = "Altezza Taglio"
        Me._labAltezzaTaglio_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._labRitardoInserzioneHCS_2.BackColor = System.Drawing.SystemColors.Control
        Me._labRitardoInserzioneHCS_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labRitardoInserzioneHCS_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labRitardoInserzioneHCS_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labRitardoInserzioneHCS.SetIndex(Me._labRitardoInserzioneHCS_2, CType(2, Short))
        Me._labRitardoInserzioneHCS_2.Location = New System.Drawing.Point(4, 113)
        Me._labRitardoInserzioneHCS_2.Name = "_labRitardoInserzioneHCS_2"
        Me._labRitardoInserzioneHCS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labRitardoInserzioneHCS_2.Size = New System.Drawing.Size(242, 21)
        Me._labRitardoInserzioneHCS_2.TabIndex = 157
        Me._labRitardoInserzioneHCS_2.Text = "xx - Ritardo Inserzione HCS"
        Me._labRitardoInserzioneHCS_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._txtRitardoInserzioneHCS_2.AcceptsReturn = True
        Me._txtRitardoInserzioneHCS_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtRitardoInserzioneHCS_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtRitardoInserzioneHCS_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtRitardoInserzioneHCS_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRitardoInserzioneHCS.SetIndex(Me._txtRitardoInserzioneHCS_2, CType(2, Short))
        Me._txtRitardoInserzioneHCS_2.Location = New System.Drawing.Point(249, 107)
        Me._txtRitardoInserzioneHCS_2.MaxLength = 0
        Me._txtRitardoInserzioneHCS_2.Name = "_txtRitardoInserzioneHCS_2"
        Me._txtRitardoInserzioneHCS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtRitardoInserzioneHCS_2.Size = New System.Drawing.Size(90, 27)
        Me._txtRitardoInserzioneHCS_2.TabIndex = 44
        Me._txtRitardoInserzioneHCS_2.Text = "000000"
        Me._txtRitardoInserzioneHCS_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._labRitardoMovimentoHCS_2.BackColor = System.Drawing.SystemColors.Control
        Me._labRitardoMovimentoHCS_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labRitardoMovimentoHCS_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labRitardoMovimentoHCS_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labRitardoMovimentoHCS.SetIndex(Me._labRitardoMovimentoHCS_2, CType(2, Short))
        Me._labRitardoMovimentoHCS_2.Location = New System.Drawing.Point(4, 144)
        Me._labRitardoMovimentoHCS_2.Name = "_labRitardoMovimentoHCS_2"
        Me._labRitardoMovimentoHCS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labRitardoMovimentoHCS_2.Size = New System.Drawing.Size(242, 21)
        Me._labRitardoMovimentoHCS_2.TabIndex = 261
        Me._labRitardoMovimentoHCS_2.Text = "xx - Ritardo Movimento HCS"
        Me._labRitardoMovimentoHCS_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._txtRitardoMovimentoHCS_2.AcceptsReturn = True
        Me._txtRitardoMovimentoHCS_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtRitardoMovimentoHCS_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtRitardoMovimentoHCS_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtRitardoMovimentoHCS_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRitardoMovimentoHCS.SetIndex(Me._txtRitardoMovimentoHCS_2, CType(2, Short))
        Me._txtRitardoMovimentoHCS_2.Location = New System.Drawing.Point(249, 138)
        Me._txtRitardoMovimentoHCS_2.MaxLength = 0
        Me._txtRitardoMovimentoHCS_2.Name = "_txtRitardoMovimentoHCS_2"
        Me._txtRitardoMovimentoHCS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtRitardoMovimentoHCS_2.Size = New System.Drawing.Size(90, 27)
        Me._txtRitardoMovimentoHCS_2.TabIndex = 22
        Me._txtRitardoMovimentoHCS_2.Text = "000000"
        Me._txtRitardoMovimentoHCS_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._frmProcesso_2.BackColor = System.Drawing.SystemColors.Control
        Me._frmProcesso_2.Controls.Add(Me._cbTipoTaglio_2)
        Me._frmProcesso_2.Controls.Add(Me._cbCorrente_2)
        Me._frmProcesso_2.Controls.Add(Me._cbMateriale_2)
        Me._frmProcesso_2.Controls.Add(Me._cbSpessore_2)
        Me._frmProcesso_2.Controls.Add(Me._Label2_2)
        Me._frmProcesso_2.Controls.Add(Me._labMm_2)
        Me._frmProcesso_2.Controls.Add(Me._labTipoTaglio_2)
        Me._frmProcesso_2.Controls.Add(Me._labCorrenteNominale_2)
        Me._frmProcesso_2.Controls.Add(Me._labSpessore_2)
        Me._frmProcesso_2.Controls.Add(Me._labMateriale_2)
        Me._frmProcesso_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._frmProcesso_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.frmProcesso.SetIndex(Me._frmProcesso_2, CType(2, Short))
        Me._frmProcesso_2.Location = New System.Drawing.Point(5, 3)
        Me._frmProcesso_2.Name = "_frmProcesso_2"
        Me._frmProcesso_2.Padding = New System.Windows.Forms.Padding(0)
        Me._frmProcesso_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._frmProcesso_2.Size = New System.Drawing.Size(387, 149)
        Me._frmProcesso_2.TabIndex = 164
        Me._frmProcesso_2.TabStop = False
        Me._frmProcesso_2.Text = "Selezione Processo"
        Me._cbTipoTaglio_2.BackColor = System.Drawing.SystemColors.Window
        Me._cbTipoTaglio_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cbTipoTaglio_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cbTipoTaglio_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbTipoTaglio.SetIndex(Me._cbTipoTaglio_2, CType(2, Short))
        Me._cbTipoTaglio_2.Items.AddRange(New Object() {"Best", "Edge Start", "Fasted", "Max Pierce", "Robotic/Bevel"})
        Me._cbTipoTaglio_2.Location = New System.Drawing.Point(135, 26)
        Me._cbTipoTaglio_2.Name = "_cbTipoTaglio_2"
        Me._cbTipoTaglio_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cbTipoTaglio_2.Size = New System.Drawing.Size(180, 26)
        Me._cbTipoTaglio_2.Sorted = True
        Me._cbTipoTaglio_2.TabIndex = 36
        Me._cbTipoTaglio_2.Text = "Markiren"
        Me._cbCorrente_2.BackColor = System.Drawing.SystemColors.Window
        Me._cbCorrente_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cbCorrente_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cbCorrente_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbCorrente.SetIndex(Me._cbCorrente_2, CType(2, Short))
        Me._cbCorrente_2.Location = New System.Drawing.Point(135, 116)
        Me._cbCorrente_2.Name = "_cbCorrente_2"
        Me._cbCorrente_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cbCorrente_2.Size = New System.Drawing.Size(180, 26)
        Me._cbCorrente_2.TabIndex = 35
        Me._cbCorrente_2.Text = "72"
        Me._cbMateriale_2.BackColor = System.Drawing.SystemColors.Window
        Me._cbMateriale_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cbMateriale_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cbMateriale_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbMateriale.SetIndex(Me._cbMateriale_2, CType(2, Short))
        Me._cbMateriale_2.Location = New System.Drawing.Point(135, 56)
        Me._cbMateriale_2.Name = "_cbMateriale_2"
        Me._cbMateriale_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cbMateriale_2.Size = New System.Drawing.Size(180, 26)
        Me._cbMateriale_2.TabIndex = 32
        Me._cbMateriale_2.Text = "CrNiTi"
        Me._cbSpessore_2.BackColor = System.Drawing.SystemColors.Window
        Me._cbSpessore_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cbSpessore_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cbSpessore_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbSpessore.SetIndex(Me._cbSpessore_2, CType(2, Short))
        Me._cbSpessore_2.Location = New System.Drawing.Point(135, 86)
        Me._cbSpessore_2.Name = "_cbSpessore_2"
        Me._cbSpessore_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cbSpessore_2.Size = New System.Drawing.Size(180, 26)
        Me._cbSpessore_2.TabIndex = 33
        Me._cbSpessore_2.Text = "20"
        Me._Label2_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_2, CType(2, Short))
        Me._Label2_2.Location = New System.Drawing.Point(321, 116)
        Me._Label2_2.Name = "_Label2_2"
        Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_2.Size = New System.Drawing.Size(59, 21)
        Me._Label2_2.TabIndex = 171
        Me._Label2_2.Text = "amp"
        Me._Label2_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._labMm_2.BackColor = System.Drawing.SystemColors.Control
        Me._labMm_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labMm_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labMm_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labMm.SetIndex(Me._labMm_2, CType(2, Short))
        Me._labMm_2.Location = New System.Drawing.Point(321, 86)
        Me._labMm_2.Name = "_labMm_2"
        Me._labMm_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labMm_2.Size = New System.Drawing.Size(59, 21)
        Me._labMm_2.TabIndex = 170
        Me._labMm_2.Text = "1/10mm"
        Me._labMm_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._labTipoTaglio_2.BackColor = System.Drawing.SystemColors.Control
        Me._labTipoTaglio_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labTipoTaglio_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labTipoTaglio_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labTipoTaglio.SetIndex(Me._labTipoTaglio_2, CType(2, Short))
        Me._labTipoTaglio_2.Location = New System.Drawing.Point(8, 26)
        Me._labTipoTaglio_2.Name = "_labTipoTaglio_2"
        Me._labTipoTaglio_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labTipoTaglio_2.Size = New System.Drawing.Size(123, 21)
        Me._labTipoTaglio_2.TabIndex = 169
        Me._labTipoTaglio_2.Text = "V - Tipo di Taglio"
        Me._labTipoTaglio_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._labCorrenteNominale_2.BackColor = System.Drawing.SystemColors.Control
        Me._labCorrenteNominale_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCorrenteNominale_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCorrenteNominale_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCorrenteNominale.SetIndex(Me._labCorrenteNominale_2, CType(2, Short))
        Me._labCorrenteNominale_2.Location = New System.Drawing.Point(8, 116)
        Me._labCorrenteNominale_2.Name = "_labCorrenteNominale_2"
        Me._labCorrenteNominale_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCorrenteNominale_2.Size = New System.Drawing.Size(123, 21)
        Me._labCorrenteNominale_2.TabIndex = 168
        Me._labCorrenteNominale_2.Text = "D - Corrente"
        Me._labCorrenteNominale_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._labSpessore_2.BackColor = System.Drawing.SystemColors.Control
        Me._labSpessore_2.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

End Class
