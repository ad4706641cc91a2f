Partial Class frmHyperXPR
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code"
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHyperXPR))
        '
        '_labTempoSfondamento_4
        '
        Me._labTempoSfondamento_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labTempoSfondamento_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labTempoSfondamento_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labTempoSfondamento.SetIndex(Me._labTempoSfondamento_4, CType(4, Short))
        Me._labTempoSfondamento_4.Location = New System.Drawing.Point(8, 78)
        Me._labTempoSfondamento_4.Name = "_labTempoSfondamento_4"
        Me._labTempoSfondamento_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labTempoSfondamento_4.Size = New System.Drawing.Size(221, 21)
        Me._labTempoSfondamento_4.TabIndex = 261
        Me._labTempoSfondamento_4.Text = "Tempo di Sfondamento"
        Me._labTempoSfondamento_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label3_4
        '
        Me._Label3_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_4, CType(4, Short))
        Me._Label3_4.Location = New System.Drawing.Point(314, 48)
        Me._Label3_4.Name = "_Label3_4"
        Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_4.Size = New System.Drawing.Size(69, 21)
        Me._Label3_4.TabIndex = 260
        Me._Label3_4.Text = "mm"
        '
        '_labKerf_4
        '
        Me._labKerf_4.BackColor = System.Drawing.SystemColors.Control
        Me._labKerf_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labKerf_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labKerf_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labKerf.SetIndex(Me._labKerf_4, CType(4, Short))
        Me._labKerf_4.Location = New System.Drawing.Point(8, 50)
        Me._labKerf_4.Name = "_labKerf_4"
        Me._labKerf_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labKerf_4.Size = New System.Drawing.Size(221, 21)
        Me._labKerf_4.TabIndex = 259
        Me._labKerf_4.Text = "Kerf"
        Me._labKerf_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(314, 20)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(69, 21)
        Me._Label1_4.TabIndex = 258
        Me._Label1_4.Text = "mm/min"
        '
        '_labVelocita_4
        '
        Me._labVelocita_4.BackColor = System.Drawing.SystemColors.Control
        Me._labVelocita_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labVelocita_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labVelocita_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labVelocita.SetIndex(Me._labVelocita_4, CType(4, Short))
        Me._labVelocita_4.Location = New System.Drawing.Point(8, 22)
        Me._labVelocita_4.Name = "_labVelocita_4"
        Me._labVelocita_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labVelocita_4.Size = New System.Drawing.Size(221, 21)
        Me._labVelocita_4.TabIndex = 257
        Me._labVelocita_4.Text = "Velocità di Taglio"
        Me._labVelocita_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'MSComm
        '
        Me.MSComm.Enabled = True
        Me.MSComm.Location = New System.Drawing.Point(460, 552)
        Me.MSComm.Name = "MSComm"
        Me.MSComm.OcxState = CType(resources.GetObject("MSComm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MSComm.Size = New System.Drawing.Size(38, 38)
        Me.MSComm.TabIndex = 293
        '
        'butFactory
        '
        Me.butFactory.BackColor = System.Drawing.SystemColors.Control
        Me.butFactory.Cursor = System.Windows.Forms.Cursors.Default
        Me.butFactory.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butFactory.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butFactory.Location = New System.Drawing.Point(4, 528)
        Me.butFactory.Name = "butFactory"
        Me.butFactory.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butFactory.Size = New System.Drawing.Size(79, 41)
        Me.butFactory.TabIndex = 9
        Me.butFactory.Text = "  &Resetta Processo"
        Me.butFactory.UseVisualStyleBackColor = False
        '
        'butConsumabili
        '
        Me.butConsumabili.BackColor = System.Drawing.SystemColors.Control
        Me.butConsumabili.Cursor = System.Windows.Forms.Cursors.Default
        Me.butConsumabili.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butConsumabili.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butConsumabili.Location = New System.Drawing.Point(241, 528)
        Me.butConsumabili.Name = "butConsumabili"
        Me.butConsumabili.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butConsumabili.Size = New System.Drawing.Size(79, 41)
        Me.butConsumabili.TabIndex = 6
        Me.butConsumabili.Text = "Parti di Consumo"
        Me.butConsumabili.UseVisualStyleBackColor = False
        '
        'butF3
        '
        Me.butF3.BackColor = System.Drawing.SystemColors.Control
        Me.butF3.Cursor = System.Windows.Forms.Cursors.Default
        Me.butF3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butF3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butF3.Location = New System.Drawing.Point(162, 528)
        Me.butF3.Name = "butF3"
        Me.butF3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butF3.Size = New System.Drawing.Size(79, 41)
        Me.butF3.TabIndex = 7
        Me.butF3.UseVisualStyleBackColor = False
        '
        'butSalva
        '
        Me.butSalva.BackColor = System.Drawing.SystemColors.Control
        Me.butSalva.Cursor = System.Windows.Forms.Cursors.Default
        Me.butSalva.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butSalva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butSalva.Location = New System.Drawing.Point(83, 528)
        Me.butSalva.Name = "butSalva"
        Me.butSalva.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butSalva.Size = New System.Drawing.Size(79, 41)
        Me.butSalva.TabIndex = 8
        Me.butSalva.Text = "   &Salva Processo"
        Me.butSalva.UseVisualStyleBackColor = False
        '
        'butPlasma
        '
        Me.butPlasma.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.butPlasma.Cursor = System.Windows.Forms.Cursors.Default
        Me.butPlasma.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butPlasma.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butPlasma.Location = New System.Drawing.Point(399, 528)
        Me.butPlasma.Name = "butPlasma"
        Me.butPlasma.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butPlasma.Size = New System.Drawing.Size(79, 41)
        Me.butPlasma.TabIndex = 4
        Me.butPlasma.Text = "&Plasma"
        Me.butPlasma.UseVisualStyleBackColor = False
        '
        'butInviaDati
        '
        Me.butInviaDati.BackColor = System.Drawing.SystemColors.Control
        Me.butInviaDati.Cursor = System.Windows.Forms.Cursors.Default
        Me.butInviaDati.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butInviaDati.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butInviaDati.Location = New System.Drawing.Point(714, 528)
        Me.butInviaDati.Name = "butInviaDati"
        Me.butInviaDati.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butInviaDati.Size = New System.Drawing.Size(79, 41)
        Me.butInviaDati.TabIndex = 1
        Me.butInviaDati.Text = "&Invia Dati"
        Me.butInviaDati.UseVisualStyleBackColor = False
        '
        'butOssiTaglio
        '
        Me.butOssiTaglio.BackColor = System.Drawing.SystemColors.Control
        Me.butOssiTaglio.Cursor = System.Windows.Forms.Cursors.Default
        Me.butOssiTaglio.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butOssiTaglio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butOssiTaglio.Location = New System.Drawing.Point(478, 528)
        Me.butOssiTaglio.Name = "butOssiTaglio"
        Me.butOssiTaglio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butOssiTaglio.Size = New System.Drawing.Size(79, 41)
        Me.butOssiTaglio.TabIndex = 3
        Me.butOssiTaglio.Text = "&OssiTaglio"
        Me.butOssiTaglio.UseVisualStyleBackColor = False
        '
        'butWaterJet
        '
        Me.butWaterJet.BackColor = System.Drawing.SystemColors.Control
        Me.butWaterJet.Cursor = System.Windows.Forms.Cursors.Default
        Me.butWaterJet.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butWaterJet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butWaterJet.Location = New System.Drawing.Point(557, 528)
        Me.butWaterJet.Name = "butWaterJet"
        Me.butWaterJet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butWaterJet.Size = New System.Drawing.Size(79, 41)
        Me.butWaterJet.TabIndex = 2
        Me.butWaterJet.Text = "&WaterJet"
        Me.butWaterJet.UseVisualStyleBackColor = False
        '
        'butTest
        '
        Me.butTest.BackColor = System.Drawing.SystemColors.Control
        Me.butTest.Cursor = System.Windows.Forms.Cursors.Default
        Me.butTest.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butTest.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butTest.Location = New System.Drawing.Point(320, 528)
        Me.butTest.Name = "butTest"
        Me.butTest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butTest.Size = New System.Drawing.Size(79, 41)
        Me.butTest.TabIndex = 5
        Me.butTest.Text = "&Test"
        Me.butTest.UseVisualStyleBackColor = False
        '
        'stbPlasmaHyper
        '
        Me.stbPlasmaHyper.AutoSize = False
        Me.stbPlasmaHyper.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stbPlasmaHyper.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stbPlasmaHyper_Panel1, Me.stbPlasmaHyper_Panel2, Me.stbPlasmaHyper_Panel3, Me.stbPlasmaHyper_Panel4, Me.stbPlasmaHyper_Panel5, Me.stbPlasmaHyper_Panel6, Me.stbPlasmaHyper_Panel7})
        Me.stbPlasmaHyper.Location = New System.Drawing.Point(0, 575)
        Me.stbPlasmaHyper.Name = "stbPlasmaHyper"
        Me.stbPlasmaHyper.Size = New System.Drawing.Size(800, 25)
        Me.stbPlasmaHyper.TabIndex = 57
        '
        'stbPlasmaHyper_Panel1
        '
        Me.stbPlasmaHyper_Panel1.AutoSize = False
        Me.stbPlasmaHyper_Panel1.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.stbPlasmaHyper_Panel1.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.stbPlasmaHyper_Panel1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stbPlasmaHyper_Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.stbPlasmaHyper_Panel1.Name = "stbPlasmaHyper_Panel1"
        Me.stbPlasmaHyper_Panel1.Size = New System.Drawing.Size(544, 25)
        Me.stbPlasmaHyper_Panel1.Spring = True
        Me.stbPlasmaHyper_Panel1.Text = "Versione: x.y.z.w"
        Me.stbPlasmaHyper_Panel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'stbPlasmaHyper_Panel2
        '
        Me.stbPlasmaHyper_Panel2.AutoSize = False
        Me.stbPlasmaHyper_Panel2.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.stbPlasmaHyper_Panel2.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.stbPlasmaHyper_Panel2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stbPlasmaHyper_Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.stbPlasmaHyper_Panel2.Name = "stbPlasmaHyper_Panel2"
        Me.stbPlasmaHyper_Panel2.Size = New System.Drawing.Size(25, 25)
        '
        'stbPlasmaHyper_Panel3
        '
        Me.stbPlasmaHyper_Panel3.AutoSize = False
        Me.stbPlasmaHyper_Panel3.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.stbPlasmaHyper_Panel3.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.stbPlasmaHyper_Panel3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stbPlasmaHyper_Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.stbPlasmaHyper_Panel3.Name = "stbPlasmaHyper_Panel3"
        Me.stbPlasmaHyper_Panel3.Size = New System.Drawing.Size(25, 25)
        '
        'stbPlasmaHyper_Panel4
        '
        Me.stbPlasmaHyper_Panel4.AutoSize = False
        Me.stbPlasmaHyper_Panel4.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.stbPlasmaHyper_Panel4.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.stbPlasmaHyper_Panel4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stbPlasmaHyper_Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.stbPlasmaHyper_Panel4.Name = "stbPlasmaHyper_Panel4"
        Me.stbPlasmaHyper_Panel4.Size = New System.Drawing.Size(25, 25)
        '
        'stbPlasmaHyper_Panel5
        '
        Me.stbPlasmaHyper_Panel5.AutoSize = False
        Me.stbPlasmaHyper_Panel5.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.stbPlasmaHyper_Panel5.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.stbPlasmaHyper_Panel5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stbPlasmaHyper_Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.stbPlasmaHyper_Panel5.Name = "stbPlasmaHyper_Panel5"
        Me.stbPlasmaHyper_Panel5.Size = New System.Drawing.Size(25, 25)
        '
        'stbPlasmaHyper_Panel6
        '
        Me.stbPlasmaHyper_Panel6.AutoSize = False
        Me.stbPlasmaHyper_Panel6.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.stbPlasmaHyper_Panel6.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.stbPlasmaHyper_Panel6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stbPlasmaHyper_Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.stbPlasmaHyper_Panel6.Name = "stbPlasmaHyper_Panel6"
        Me.stbPlasmaHyper_Panel6.Size = New System.Drawing.Size(61, 25)
        Me.stbPlasmaHyper_Panel6.Text = "10:30"
        Me.stbPlasmaHyper_Panel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.stbPlasmaHyper_Panel6.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'stbPlasmaHyper_Panel7
        '
        Me.stbPlasmaHyper_Panel7.AutoSize = False
        Me.stbPlasmaHyper_Panel7.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.stbPlasmaHyper_Panel7.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.stbPlasmaHyper_Panel7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stbPlasmaHyper_Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.stbPlasmaHyper_Panel7.Name = "stbPlasmaHyper_Panel7"
        Me.stbPlasmaHyper_Panel7.Size = New System.Drawing.Size(80, 25)
        Me.stbPlasmaHyper_Panel7.Text = "07-Mar-20"
        Me.stbPlasmaHyper_Panel7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.stbPlasmaHyper_Panel7.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.ErrorImage = CType(resources.GetObject("Picture1.ErrorImage"), System.Drawing.Image)
        Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.Image = Global.DorbeFen.My.Resources.Resources.LogoNew
        Me.Picture1.Location = New System.Drawing.Point(4, 13)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(64, 32)
        Me.Picture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture1.TabIndex = 59
        Me.Picture1.TabStop = False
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
        Me.labModello.TabIndex = 58
        Me.labModello.Text = "HYPERFEORMANCE130MANUAL"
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
        Me.labTitolo.Size = New System.Drawing.Size(326, 28)
        Me.labTitolo.TabIndex = 56
        Me.labTitolo.Text = "Hypertherm XPR 300 DorbeFen Ver 1.0"
        Me.labTitolo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmHyperXPR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.ControlBox = False
        Me.Controls.Add(Me.butLaser)
        Me.Controls.Add(Me.txtFunzioneH)
        Me.Controls.Add(Me.frmProcessiTaglio)
        Me.Controls.Add(Me.tabStripHyper)
        Me.Controls.Add(Me.MSComm)
        Me.Controls.Add(Me.butFactory)
        Me.Controls.Add(Me.butConsumabili)
        Me.Controls.Add(Me.butF3)
        Me.Controls.Add(Me.butSalva)
        Me.Controls.Add(Me.butPlasma)
        Me.Controls.Add(Me.butInviaDati)
        Me.Controls.Add(Me.butOssiTaglio)
        Me.Controls.Add(Me.butWaterJet)
        Me.Controls.Add(Me.butTest)
        Me.Controls.Add(Me.stbPlasmaHyper)
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me.labModello)
        Me.Controls.Add(Me.labTitolo)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(1, 1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHyperXPR"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.tabStripHyper.ResumeLayout(False)
        Me._tabStripHyper_TabPage0.ResumeLayout(False)
        Me._frmGasPlasma_1.ResumeLayout(False)
        Me._frmGasPlasma_1.PerformLayout()
        Me._frmProcesso_1.ResumeLayout(False)
        Me._frmDatiGenerali_1.ResumeLayout(False)
        Me._frmDatiGenerali_1.PerformLayout()
        Me._tabStripHyper_TabPage1.ResumeLayout(False)
        Me._frmDatiGenerali_2.ResumeLayout(False)
        Me._frmDatiGenerali_2.PerformLayout()
        Me._frmProcesso_2.ResumeLayout(False)
        Me._frmGasPlasma_2.ResumeLayout(False)
        Me._frmGasPlasma_2.PerformLayout()
        Me._tabStripHyper_TabPage2.ResumeLayout(False)
        Me._frmProcesso_3.ResumeLayout(False)
        Me._frmDatiGenerali_3.ResumeLayout(False)
        Me._frmDatiGenerali_3.PerformLayout()
        Me._tabStripHyper_TabPage3.ResumeLayout(False)
        Me._frmProcesso_4.ResumeLayout(False)
        Me._frmDatiGenerali_4.ResumeLayout(False)
        Me._frmDatiGenerali_4.PerformLayout()
        CType(Me.MSComm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.stbPlasmaHyper.ResumeLayout(False)
        Me.stbPlasmaHyper.PerformLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbCorrente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMateriale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbSpessore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTipoGas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTipoTorcia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frmDatiGenerali, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frmGasPlasma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frmGasProtezione, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frmProcesso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labAltezzaSfondamento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labAltezzaTaglio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labAltezzaTrasferimento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labCorrenteArco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labCorrenteNominale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labCorrenteSpigolo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labGas1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labGas2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labKerf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labMateriale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labMiscelaDiGas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labPlasmaTaglio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labProtezioneTaglio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labRitardoInserzione, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labRitardoMovimento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labSpessore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labTempoSfondamento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labTensioneArco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labTipiDiGas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labTipoTorcia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labVelocita, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAltezzaSfondamento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAltezzaTaglio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAltezzaTrasferimento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCorrenteArco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCorrenteSpigolo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGas1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGas2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKerf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbCutType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labCutType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labGasProtezione, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labGasTaglio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labMixedGAS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labMixedGAS2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labMixedGAS3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasTaglio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasProtezione, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasTaglioValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasProtezioneValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMixedGAS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMixedGAS2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMixedGAS3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRitardoInserzione, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRitardoMovimento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTempoSfondamento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTensioneArco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVelocita, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

End Sub
#End Region
End Class
