Partial Class frmCylevan
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.
        'Do not modify it using the code editor.
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCylevan))
        '
        '_labKerf_4
        '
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
        Me._frmGasPlasma_4.Controls.Add(Me._txtPressionePreflow_4)
        Me._frmGasPlasma_4.Controls.Add(Me._txtPressioneCutflow_4)
        Me._frmGasPlasma_4.Controls.Add(Me._txtPressioneSecondaryPreflow_4)
        Me._frmGasPlasma_4.Controls.Add(Me._txtPressioneSecondaryCutflow_4)
        Me._frmGasPlasma_4.Controls.Add(Me._txtGasPreflow_4)
        Me._frmGasPlasma_4.Controls.Add(Me._txtGasSecondaryPreflow_4)
        Me._frmGasPlasma_4.Controls.Add(Me._txtGasSecondaryCutflow_4)
        Me._frmGasPlasma_4.Controls.Add(Me._txtGasCutflow_4)
        Me._frmGasPlasma_4.Controls.Add(Me._labPlasmaPreflow_4)
        Me._frmGasPlasma_4.Controls.Add(Me._labGasPreflow_4)
        Me._frmGasPlasma_4.Controls.Add(Me._labPlasmaCutflow_4)
        Me._frmGasPlasma_4.Controls.Add(Me._labGasCutflow_4)
        Me._frmGasPlasma_4.Controls.Add(Me._labSecondaryPreflow_4)
        Me._frmGasPlasma_4.Controls.Add(Me._labSecondaryCutflow_4)
        Me._frmGasPlasma_4.Controls.Add(Me._labGasSecondaryPreflow_4)
        Me._frmGasPlasma_4.Controls.Add(Me._labGasSecondaryCutflow_4)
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
        '_txtPressionePreflow_4
        '
        Me._txtPressionePreflow_4.AcceptsReturn = True
        Me._txtPressionePreflow_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtPressionePreflow_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPressionePreflow_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPressionePreflow_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPressionePreflow.SetIndex(Me._txtPressionePreflow_4, CType(4, Short))
        Me._txtPressionePreflow_4.Location = New System.Drawing.Point(255, 19)
        Me._txtPressionePreflow_4.MaxLength = 0
        Me._txtPressionePreflow_4.Name = "_txtPressionePreflow_4"
        Me._txtPressionePreflow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPressionePreflow_4.Size = New System.Drawing.Size(65, 27)
        Me._txtPressionePreflow_4.TabIndex = 73
        Me._txtPressionePreflow_4.Text = "24"
        Me._txtPressionePreflow_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtPressioneCutflow_4
        '
        Me._txtPressioneCutflow_4.AcceptsReturn = True
        Me._txtPressioneCutflow_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtPressioneCutflow_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPressioneCutflow_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPressioneCutflow_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPressioneCutflow.SetIndex(Me._txtPressioneCutflow_4, CType(4, Short))
        Me._txtPressioneCutflow_4.Location = New System.Drawing.Point(255, 53)
        Me._txtPressioneCutflow_4.MaxLength = 0
        Me._txtPressioneCutflow_4.Name = "_txtPressioneCutflow_4"
        Me._txtPressioneCutflow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPressioneCutflow_4.Size = New System.Drawing.Size(65, 27)
        Me._txtPressioneCutflow_4.TabIndex = 74
        Me._txtPressioneCutflow_4.Text = "12"
        Me._txtPressioneCutflow_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtPressioneSecondaryPreflow_4
        '
        Me._txtPressioneSecondaryPreflow_4.AcceptsReturn = True
        Me._txtPressioneSecondaryPreflow_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtPressioneSecondaryPreflow_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPressioneSecondaryPreflow_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPressioneSecondaryPreflow_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPressioneSecondaryPreflow.SetIndex(Me._txtPressioneSecondaryPreflow_4, CType(4, Short))
        Me._txtPressioneSecondaryPreflow_4.Location = New System.Drawing.Point(255, 87)
        Me._txtPressioneSecondaryPreflow_4.MaxLength = 0
        Me._txtPressioneSecondaryPreflow_4.Name = "_txtPressioneSecondaryPreflow_4"
        Me._txtPressioneSecondaryPreflow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPressioneSecondaryPreflow_4.Size = New System.Drawing.Size(65, 27)
        Me._txtPressioneSecondaryPreflow_4.TabIndex = 75
        Me._txtPressioneSecondaryPreflow_4.Text = "27"
        Me._txtPressioneSecondaryPreflow_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtPressioneSecondaryCutflow_4
        '
        Me._txtPressioneSecondaryCutflow_4.AcceptsReturn = True
        Me._txtPressioneSecondaryCutflow_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtPressioneSecondaryCutflow_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPressioneSecondaryCutflow_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPressioneSecondaryCutflow_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPressioneSecondaryCutflow.SetIndex(Me._txtPressioneSecondaryCutflow_4, CType(4, Short))
        Me._txtPressioneSecondaryCutflow_4.Location = New System.Drawing.Point(255, 121)
        Me._txtPressioneSecondaryCutflow_4.MaxLength = 0
        Me._txtPressioneSecondaryCutflow_4.Name = "_txtPressioneSecondaryCutflow_4"
        Me._txtPressioneSecondaryCutflow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPressioneSecondaryCutflow_4.Size = New System.Drawing.Size(65, 27)
        Me._txtPressioneSecondaryCutflow_4.TabIndex = 75
        Me._txtPressioneSecondaryCutflow_4.Text = "37"
        Me._txtPressioneSecondaryCutflow_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtGasPreflow_4
        '
        Me._txtGasPreflow_4.AcceptsReturn = True
        Me._txtGasPreflow_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtGasPreflow_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtGasPreflow_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtGasPreflow_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGasPreflow.SetIndex(Me._txtGasPreflow_4, CType(4, Short))
        Me._txtGasPreflow_4.Location = New System.Drawing.Point(160, 19)
        Me._txtGasPreflow_4.MaxLength = 0
        Me._txtGasPreflow_4.Name = "_txtGasPreflow_4"
        Me._txtGasPreflow_4.ReadOnly = True
        Me._txtGasPreflow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtGasPreflow_4.Size = New System.Drawing.Size(89, 27)
        Me._txtGasPreflow_4.TabIndex = 214
        Me._txtGasPreflow_4.TabStop = False
        Me._txtGasPreflow_4.Text = "N2"
        Me._txtGasPreflow_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtGasSecondaryPreflow_4
        '
        Me._txtGasSecondaryPreflow_4.AcceptsReturn = True
        Me._txtGasSecondaryPreflow_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtGasSecondaryPreflow_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtGasSecondaryPreflow_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtGasSecondaryPreflow_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGasSecondaryPreflow.SetIndex(Me._txtGasSecondaryPreflow_4, CType(4, Short))
        Me._txtGasSecondaryPreflow_4.Location = New System.Drawing.Point(160, 87)
        Me._txtGasSecondaryPreflow_4.MaxLength = 0
        Me._txtGasSecondaryPreflow_4.Name = "_txtGasSecondaryPreflow_4"
        Me._txtGasSecondaryPreflow_4.ReadOnly = True
        Me._txtGasSecondaryPreflow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtGasSecondaryPreflow_4.Size = New System.Drawing.Size(89, 27)
        Me._txtGasSecondaryPreflow_4.TabIndex = 213
        Me._txtGasSecondaryPreflow_4.TabStop = False
        Me._txtGasSecondaryPreflow_4.Text = "H2O"
        Me._txtGasSecondaryPreflow_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtGasSecondaryCutflow_4
        '
        Me._txtGasSecondaryCutflow_4.AcceptsReturn = True
        Me._txtGasSecondaryCutflow_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtGasSecondaryCutflow_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtGasSecondaryCutflow_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtGasSecondaryCutflow_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGasSecondaryCutflow.SetIndex(Me._txtGasSecondaryCutflow_4, CType(4, Short))
        Me._txtGasSecondaryCutflow_4.Location = New System.Drawing.Point(160, 121)
        Me._txtGasSecondaryCutflow_4.MaxLength = 0
        Me._txtGasSecondaryCutflow_4.Name = "_txtGasSecondaryCutflow_4"
        Me._txtGasSecondaryCutflow_4.ReadOnly = True
        Me._txtGasSecondaryCutflow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtGasSecondaryCutflow_4.Size = New System.Drawing.Size(89, 27)
        Me._txtGasSecondaryCutflow_4.TabIndex = 213
        Me._txtGasSecondaryCutflow_4.TabStop = False
        Me._txtGasSecondaryCutflow_4.Text = "O2"
        Me._txtGasSecondaryCutflow_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtGasCutflow_4
        '
        Me._txtGasCutflow_4.AcceptsReturn = True
        Me._txtGasCutflow_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtGasCutflow_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtGasCutflow_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtGasCutflow_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGasCutflow.SetIndex(Me._txtGasCutflow_4, CType(4, Short))
        Me._txtGasCutflow_4.Location = New System.Drawing.Point(160, 53)
        Me._txtGasCutflow_4.MaxLength = 0
        Me._txtGasCutflow_4.Name = "_txtGasCutflow_4"
        Me._txtGasCutflow_4.ReadOnly = True
        Me._txtGasCutflow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtGasCutflow_4.Size = New System.Drawing.Size(89, 27)
        Me._txtGasCutflow_4.TabIndex = 212
        Me._txtGasCutflow_4.TabStop = False
        Me._txtGasCutflow_4.Text = "N2"
        Me._txtGasCutflow_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_labPlasmaPreflow_4
        '
        Me._labPlasmaPreflow_4.BackColor = System.Drawing.SystemColors.Control
        Me._labPlasmaPreflow_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPlasmaPreflow_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPlasmaPreflow_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPlasmaPreflow.SetIndex(Me._labPlasmaPreflow_4, CType(4, Short))
        Me._labPlasmaPreflow_4.Location = New System.Drawing.Point(7, 19)
        Me._labPlasmaPreflow_4.Name = "_labPlasmaPreflow_4"
        Me._labPlasmaPreflow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPlasmaPreflow_4.Size = New System.Drawing.Size(147, 21)
        Me._labPlasmaPreflow_4.TabIndex = 220
        Me._labPlasmaPreflow_4.Text = "Preflusso"
        Me._labPlasmaPreflow_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labGasPreflow_4
        '
        Me._labGasPreflow_4.BackColor = System.Drawing.SystemColors.Control
        Me._labGasPreflow_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labGasPreflow_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labGasPreflow_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labGasPreflow.SetIndex(Me._labGasPreflow_4, CType(4, Short))
        Me._labGasPreflow_4.Location = New System.Drawing.Point(331, 19)
        Me._labGasPreflow_4.Name = "_labGasPreflow_4"
        Me._labGasPreflow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labGasPreflow_4.Size = New System.Drawing.Size(42, 21)
        Me._labGasPreflow_4.TabIndex = 219
        Me._labGasPreflow_4.Text = "bar"
        Me._labGasPreflow_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_labPlasmaCutflow_4
        '
        Me._labPlasmaCutflow_4.BackColor = System.Drawing.SystemColors.Control
        Me._labPlasmaCutflow_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPlasmaCutflow_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPlasmaCutflow_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPlasmaCutflow.SetIndex(Me._labPlasmaCutflow_4, CType(4, Short))
        Me._labPlasmaCutflow_4.Location = New System.Drawing.Point(7, 53)
        Me._labPlasmaCutflow_4.Name = "_labPlasmaCutflow_4"
        Me._labPlasmaCutflow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPlasmaCutflow_4.Size = New System.Drawing.Size(147, 21)
        Me._labPlasmaCutflow_4.TabIndex = 218
        Me._labPlasmaCutflow_4.Text = "Taglio"
        Me._labPlasmaCutflow_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labGasCutflow_4
        '
        Me._labGasCutflow_4.BackColor = System.Drawing.SystemColors.Control
        Me._labGasCutflow_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labGasCutflow_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labGasCutflow_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labGasCutflow.SetIndex(Me._labGasCutflow_4, CType(4, Short))
        Me._labGasCutflow_4.Location = New System.Drawing.Point(331, 53)
        Me._labGasCutflow_4.Name = "_labGasCutflow_4"
        Me._labGasCutflow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labGasCutflow_4.Size = New System.Drawing.Size(42, 21)
        Me._labGasCutflow_4.TabIndex = 217
        Me._labGasCutflow_4.Text = "bar"
        Me._labGasCutflow_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_labSecondaryPreflow_4
        '
        Me._labSecondaryPreflow_4.BackColor = System.Drawing.SystemColors.Control
        Me._labSecondaryPreflow_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labSecondaryPreflow_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labSecondaryPreflow_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labSecondaryPreflow.SetIndex(Me._labSecondaryPreflow_4, CType(4, Short))
        Me._labSecondaryPreflow_4.Location = New System.Drawing.Point(7, 87)
        Me._labSecondaryPreflow_4.Name = "_labSecondaryPreflow_4"
        Me._labSecondaryPreflow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labSecondaryPreflow_4.Size = New System.Drawing.Size(147, 21)
        Me._labSecondaryPreflow_4.TabIndex = 216
        Me._labSecondaryPreflow_4.Text = "Schermo"
        Me._labSecondaryPreflow_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labSecondaryCutflow_4
        '
        Me._labSecondaryCutflow_4.BackColor = System.Drawing.SystemColors.Control
        Me._labSecondaryCutflow_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labSecondaryCutflow_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labSecondaryCutflow_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labSecondaryCutflow.SetIndex(Me._labSecondaryCutflow_4, CType(4, Short))
        Me._labSecondaryCutflow_4.Location = New System.Drawing.Point(7, 121)
        Me._labSecondaryCutflow_4.Name = "_labSecondaryCutflow_4"
        Me._labSecondaryCutflow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labSecondaryCutflow_4.Size = New System.Drawing.Size(147, 21)
        Me._labSecondaryCutflow_4.TabIndex = 216
        Me._labSecondaryCutflow_4.Text = "Schermo"
        Me._labSecondaryCutflow_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labGasSecondaryPreflow_4
        '
        Me._labGasSecondaryPreflow_4.BackColor = System.Drawing.SystemColors.Control
        Me._labGasSecondaryPreflow_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labGasSecondaryPreflow_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labGasSecondaryPreflow_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labGasSecondaryPreflow.SetIndex(Me._labGasSecondaryPreflow_4, CType(4, Short))
        Me._labGasSecondaryPreflow_4.Location = New System.Drawing.Point(331, 87)
        Me._labGasSecondaryPreflow_4.Name = "_labGasSecondaryPreflow_4"
        Me._labGasSecondaryPreflow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labGasSecondaryPreflow_4.Size = New System.Drawing.Size(52, 21)
        Me._labGasSecondaryPreflow_4.TabIndex = 215
        Me._labGasSecondaryPreflow_4.Text = "bar"
        Me._labGasSecondaryPreflow_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_labGasSecondaryCutflow_4
        '
        Me._labGasSecondaryCutflow_4.BackColor = System.Drawing.SystemColors.Control
        Me._labGasSecondaryCutflow_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labGasSecondaryCutflow_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labGasSecondaryCutflow_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labGasSecondaryCutflow.SetIndex(Me._labGasSecondaryCutflow_4, CType(4, Short))
        Me._labGasSecondaryCutflow_4.Location = New System.Drawing.Point(331, 121)
        Me._labGasSecondaryCutflow_4.Name = "_labGasSecondaryCutflow_4"
        Me._labGasSecondaryCutflow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labGasSecondaryCutflow_4.Size = New System.Drawing.Size(52, 21)
        Me._labGasSecondaryCutflow_4.TabIndex = 215
        Me._labGasSecondaryCutflow_4.Text = "bar"
        Me._labGasSecondaryCutflow_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labModello
        '
        Me.labModello.BackColor = System.Drawing.SystemColors.Control
        Me.labModello.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.labModello.Cursor = System.Windows.Forms.Cursors.Default
        Me.labModello.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labModello.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labModello.Location = New System.Drawing.Point(399, 16)
        Me.labModello.Name = "labModello"
        Me.labModello.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labModello.Size = New System.Drawing.Size(393, 28)
        Me.labModello.TabIndex = 88
        Me.labModello.Text = "CP450G"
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
        Me.labTitolo.Size = New System.Drawing.Size(327, 28)
        Me.labTitolo.TabIndex = 86
        Me.labTitolo.Text = "Cylevan DorbeFen Ver 1.0"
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
        Me.txtFunzioneH.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFunzioneH.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFunzioneH.Location = New System.Drawing.Point(14, 18)
        Me.txtFunzioneH.MaxLength = 0
        Me.txtFunzioneH.Name = "txtFunzioneH"
        Me.txtFunzioneH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFunzioneH.Size = New System.Drawing.Size(753, 27)
        Me.txtFunzioneH.TabIndex = 133
        Me.txtFunzioneH.Text = "processo di taglio attivo................"
        '
        'stbPlasmaCylevan_Panel8
        '
        Me.stbPlasmaCylevan_Panel8.AutoSize = False
        Me.stbPlasmaCylevan_Panel8.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.stbPlasmaCylevan_Panel8.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.stbPlasmaCylevan_Panel8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stbPlasmaCylevan_Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.stbPlasmaCylevan_Panel8.Name = "stbPlasmaCylevan_Panel8"
        Me.stbPlasmaCylevan_Panel8.Size = New System.Drawing.Size(25, 25)
        Me.stbPlasmaCylevan_Panel8.Text = "H"
        '
        'frmCylevan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.ControlBox = False
        Me.Controls.Add(Me.butMarkSpot)
        Me.Controls.Add(Me.frmProcessiTaglio)
        Me.Controls.Add(Me.butMonitor)
        Me.Controls.Add(Me.butWaterJet)
        Me.Controls.Add(Me.butOssiTaglio)
        Me.Controls.Add(Me.butInviaDati)
        Me.Controls.Add(Me.butPartiDiUsura)
        Me.Controls.Add(Me.butSalva)
        Me.Controls.Add(Me.butFaultInfo)
        Me.Controls.Add(Me.butPlasma)
        Me.Controls.Add(Me.butFactory)
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me.stbPlasmaCylevan)
        Me.Controls.Add(Me.tabStripCylevan)
        Me.Controls.Add(Me.labModello)
        Me.Controls.Add(Me.labTitolo)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(1, 8)
        Me.MaximizeBox = False
        Me.Name = "frmCylevan"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.stbPlasmaCylevan.ResumeLayout(False)
        Me.stbPlasmaCylevan.PerformLayout()
        Me.tabStripCylevan.ResumeLayout(False)
        Me._tabStripCylevan_TabPage0.ResumeLayout(False)
        Me._frmProcesso_1.ResumeLayout(False)
        Me._frmDatiGenerali_1.ResumeLayout(False)
        Me._frmDatiGenerali_1.PerformLayout()
        Me._frmGasPlasma_1.ResumeLayout(False)
        Me._frmGasPlasma_1.PerformLayout()
        Me._tabStripCylevan_TabPage1.ResumeLayout(False)
        Me._frmGasPlasma_2.ResumeLayout(False)
        Me._frmGasPlasma_2.PerformLayout()
        Me._frmDatiGenerali_2.ResumeLayout(False)
        Me._frmDatiGenerali_2.PerformLayout()
        Me._frmProcesso_2.ResumeLayout(False)
        Me._tabStripCylevan_TabPage2.ResumeLayout(False)
        Me._frmProcesso_3.ResumeLayout(False)
        Me._frmDatiGenerali_3.ResumeLayout(False)
        Me._frmDatiGenerali_3.PerformLayout()
        Me._frmGasPlasma_3.ResumeLayout(False)
        Me._frmGasPlasma_3.PerformLayout()
        Me._tabStripCylevan_TabPage3.ResumeLayout(False)
        Me._frmProcesso_4.ResumeLayout(False)
        Me._frmDatiGenerali_4.ResumeLayout(False)
        Me._frmDatiGenerali_4.PerformLayout()
        Me._frmGasPlasma_4.ResumeLayout(False)
        Me._frmGasPlasma_4.PerformLayout()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbCorrente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbGasUsati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMateriale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbSpessore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frmDatiGenerali, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frmGasPlasma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frmProcesso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labAltezzaSfondamento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labAltezzaTaglio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labAltezzaTrasferimento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labCorrenteArco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labCorrenteSpigolo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labCorrenteNominale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labGasPreflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labGasSecondaryPreflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labGasSecondaryCutflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labGasCutflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labGasUsati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labInchMm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labKerf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labMateriale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labPlasmaPreflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labSecondaryPreflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labSecondaryCutflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labPlasmaCutflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labRitardoInserzione, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labRitardoMovimento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labSpessore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labTempoSfondamento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labTensioneArco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labVelocita, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAltezzaSfondamento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAltezzaTaglio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAltezzaTrasferimento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCorrenteArco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCorrenteSpigolo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasPreflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasSecondaryPreflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasSecondaryCutflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasCutflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKerf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPressionePreflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPressioneSecondaryPreflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPressioneSecondaryCutflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPressioneCutflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRitardoInserzioneHCS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRitardoMovimentoHCS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTempoSfondamento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTensioneArco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVelocita, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmProcessiTaglio.ResumeLayout(False)
        Me.frmProcessiTaglio.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
