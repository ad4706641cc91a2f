Partial Class frmHyper
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHyper))
        Me._labTensioneArco_4.Location = New System.Drawing.Point(8, 272)
        Me._labTensioneArco_4.Name = "_labTensioneArco_4"
        Me._labTensioneArco_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labTensioneArco_4.Size = New System.Drawing.Size(221, 21)
        Me._labTensioneArco_4.TabIndex = 273
        Me._labTensioneArco_4.Text = "Tensione Arco"
        Me._labTensioneArco_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label15_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label15_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label15_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label15_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.SetIndex(Me._Label15_4, CType(4, Short))
        Me._Label15_4.Location = New System.Drawing.Point(314, 241)
        Me._Label15_4.Name = "_Label15_4"
        Me._Label15_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label15_4.Size = New System.Drawing.Size(69, 21)
        Me._Label15_4.TabIndex = 272
        Me._Label15_4.Text = "mm"
        Me._labAltezzaSfondamento_4.BackColor = System.Drawing.SystemColors.Control
        Me._labAltezzaSfondamento_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labAltezzaSfondamento_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labAltezzaSfondamento_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labAltezzaSfondamento.SetIndex(Me._labAltezzaSfondamento_4, CType(4, Short))
        Me._labAltezzaSfondamento_4.Location = New System.Drawing.Point(8, 243)
        Me._labAltezzaSfondamento_4.Name = "_labAltezzaSfondamento_4"
        Me._labAltezzaSfondamento_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labAltezzaSfondamento_4.Size = New System.Drawing.Size(221, 21)
        Me._labAltezzaSfondamento_4.TabIndex = 271
        Me._labAltezzaSfondamento_4.Text = "Altezza per Sfondamento"
        Me._labAltezzaSfondamento_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label13_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label13_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.SetIndex(Me._Label13_4, CType(4, Short))
        Me._Label13_4.Location = New System.Drawing.Point(314, 213)
        Me._Label13_4.Name = "_Label13_4"
        Me._Label13_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_4.Size = New System.Drawing.Size(69, 21)
        Me._Label13_4.TabIndex = 270
        Me._Label13_4.Text = "mm"
        Me._labAltezzaTrasferimento_4.BackColor = System.Drawing.SystemColors.Control
        Me._labAltezzaTrasferimento_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labAltezzaTrasferimento_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labAltezzaTrasferimento_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labAltezzaTrasferimento.SetIndex(Me._labAltezzaTrasferimento_4, CType(4, Short))
        Me._labAltezzaTrasferimento_4.Location = New System.Drawing.Point(8, 215)
        Me._labAltezzaTrasferimento_4.Name = "_labAltezzaTrasferimento_4"
        Me._labAltezzaTrasferimento_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labAltezzaTrasferimento_4.Size = New System.Drawing.Size(221, 21)
        Me._labAltezzaTrasferimento_4.TabIndex = 269
        Me._labAltezzaTrasferimento_4.Text = "Altezza Trasferimento Arco"
        Me._labAltezzaTrasferimento_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label11_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label11_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.SetIndex(Me._Label11_4, CType(4, Short))
        Me._Label11_4.Location = New System.Drawing.Point(314, 185)
        Me._Label11_4.Name = "_Label11_4"
        Me._Label11_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_4.Size = New System.Drawing.Size(69, 21)
        Me._Label11_4.TabIndex = 268
        Me._Label11_4.Text = "mm"
        Me._labAltezzaTaglio_4.BackColor = System.Drawing.SystemColors.Control
        Me._labAltezzaTaglio_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labAltezzaTaglio_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labAltezzaTaglio_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labAltezzaTaglio.SetIndex(Me._labAltezzaTaglio_4, CType(4, Short))
        Me._labAltezzaTaglio_4.Location = New System.Drawing.Point(8, 187)
        Me._labAltezzaTaglio_4.Name = "_labAltezzaTaglio_4"
        Me._labAltezzaTaglio_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labAltezzaTaglio_4.Size = New System.Drawing.Size(221, 21)
        Me._labAltezzaTaglio_4.TabIndex = 267
        Me._labAltezzaTaglio_4.Text = "AltezzaTaglio"
        Me._labAltezzaTaglio_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label9_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label9_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.SetIndex(Me._Label9_4, CType(4, Short))
        Me._Label9_4.Location = New System.Drawing.Point(314, 157)
        Me._Label9_4.Name = "_Label9_4"
        Me._Label9_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_4.Size = New System.Drawing.Size(69, 21)
        Me._Label9_4.TabIndex = 266
        Me._Label9_4.Text = "sec."
        Me._labRitardoMovimento_4.BackColor = System.Drawing.SystemColors.Control
        Me._labRitardoMovimento_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labRitardoMovimento_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labRitardoMovimento_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labRitardoMovimento.SetIndex(Me._labRitardoMovimento_4, CType(4, Short))
        Me._labRitardoMovimento_4.Location = New System.Drawing.Point(8, 159)
        Me._labRitardoMovimento_4.Name = "_labRitardoMovimento_4"
        Me._labRitardoMovimento_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labRitardoMovimento_4.Size = New System.Drawing.Size(221, 21)
        Me._labRitardoMovimento_4.TabIndex = 265
        Me._labRitardoMovimento_4.Text = "Ritardo Movimento dopo HCS"
        Me._labRitardoMovimento_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label7_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_4, CType(4, Short))
        Me._Label7_4.Location = New System.Drawing.Point(314, 129)
        Me._Label7_4.Name = "_Label7_4"
        Me._Label7_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_4.Size = New System.Drawing.Size(69, 21)
        Me._Label7_4.TabIndex = 264
        Me._Label7_4.Text = "sec."
        Me._labRitardoInserzione_4.BackColor = System.Drawing.SystemColors.Control
        Me._labRitardoInserzione_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labRitardoInserzione_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labRitardoInserzione_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labRitardoInserzione.SetIndex(Me._labRitardoInserzione_4, CType(4, Short))
        Me._labRitardoInserzione_4.Location = New System.Drawing.Point(8, 131)
        Me._labRitardoInserzione_4.Name = "_labRitardoInserzione_4"
        Me._labRitardoInserzione_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labRitardoInserzione_4.Size = New System.Drawing.Size(221, 21)
        Me._labRitardoInserzione_4.TabIndex = 263
        Me._labRitardoInserzione_4.Text = "Ritardo Inserzione HCS"
        Me._labRitardoInserzione_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label5_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label5_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_4, CType(4, Short))
        Me._Label5_4.Location = New System.Drawing.Point(314, 101)
        Me._Label5_4.Name = "_Label5_4"
        Me._Label5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_4.Size = New System.Drawing.Size(69, 21)
        Me._Label5_4.TabIndex = 262
        Me._Label5_4.Text = "sec."
        Me._labTempoSfondamento_4.BackColor = System.Drawing.SystemColors.Control
        Me._labTempoSfondamento_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labTempoSfondamento_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labTempoSfondamento_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labTempoSfondamento.SetIndex(Me._labTempoSfondamento_4, CType(4, Short))
        Me._labTempoSfondamento_4.Location = New System.Drawing.Point(8, 103)
        Me._labTempoSfondamento_4.Name = "_labTempoSfondamento_4"
        Me._labTempoSfondamento_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labTempoSfondamento_4.Size = New System.Drawing.Size(221, 21)
        Me._labTempoSfondamento_4.TabIndex = 261
        Me._labTempoSfondamento_4.Text = "Tempo di Sfondamento"
        Me._labTempoSfondamento_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label3_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_4, CType(4, Short))
        Me._Label3_4.Location = New System.Drawing.Point(314, 73)
        Me._Label3_4.Name = "_Label3_4"
        Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_4.Size = New System.Drawing.Size(69, 21)
        Me._Label3_4.TabIndex = 260
        Me._Label3_4.Text = "mm"
        Me._labKerf_4.BackColor = System.Drawing.SystemColors.Control
        Me._labKerf_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labKerf_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labKerf_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labKerf.SetIndex(Me._labKerf_4, CType(4, Short))
        Me._labKerf_4.Location = New System.Drawing.Point(8, 75)
        Me._labKerf_4.Name = "_labKerf_4"
        Me._labKerf_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labKerf_4.Size = New System.Drawing.Size(221, 21)
        Me._labKerf_4.TabIndex = 259
        Me._labKerf_4.Text = "Kerf"
        Me._labKerf_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label1_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(314, 45)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(69, 21)
        Me._Label1_4.TabIndex = 258
        Me._Label1_4.Text = "mm/min"
        Me._labVelocita_4.BackColor = System.Drawing.SystemColors.Control
        Me._labVelocita_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labVelocita_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labVelocita_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labVelocita.SetIndex(Me._labVelocita_4, CType(4, Short))
        Me._labVelocita_4.Location = New System.Drawing.Point(8, 47)
        Me._labVelocita_4.Name = "_labVelocita_4"
        Me._labVelocita_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labVelocita_4.Size = New System.Drawing.Size(221, 21)
        Me._labVelocita_4.TabIndex = 257
        Me._labVelocita_4.Text = "Velocità di Taglio"
        Me._labVelocita_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.MSComm.Enabled = True
        Me.MSComm.Location = New System.Drawing.Point(460, 552)
        Me.MSComm.Name = "MSComm"
        Me.MSComm.OcxState = CType(resources.GetObject("MSComm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MSComm.Size = New System.Drawing.Size(38, 38)
        Me.MSComm.TabIndex = 293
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
        Me.butF3.BackColor = System.Drawing.SystemColors.Control
        Me.butF3.Cursor = System.Windows.Forms.Cursors.Default
        Me.butF3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butF3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butF3.Location = New System.Drawing.Point(162, 528)
        Me.butF3.Name = "butF3"
        Me.butF3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butF3.Size = New System.Drawing.Size(79, 41)
        Me.butF3.TabIndex = 7
        Me.butF3.Text = "[F3]"
        Me.butF3.UseVisualStyleBackColor = False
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
        Me.stbPlasmaHyper.AutoSize = False
        Me.stbPlasmaHyper.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stbPlasmaHyper.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stbPlasmaHyper_Panel1, Me.stbPlasmaHyper_Panel2, Me.stbPlasmaHyper_Panel3, Me.stbPlasmaHyper_Panel4, Me.stbPlasmaHyper_Panel5, Me.stbPlasmaHyper_Panel6, Me.stbPlasmaHyper_Panel7})
        Me.stbPlasmaHyper.Location = New System.Drawing.Point(0, 575)
        Me.stbPlasmaHyper.Name = "stbPlasmaHyper"
        Me.stbPlasmaHyper.Size = New System.Drawing.Size(800, 25)
        Me.stbPlasmaHyper.TabIndex = 57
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
        Me.stbPlasmaHyper_Panel2.AutoSize = False
        Me.stbPlasmaHyper_Panel2.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.stbPlasmaHyper_Panel2.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.stbPlasmaHyper_Panel2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stbPlasmaHyper_Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.stbPlasmaHyper_Panel2.Name = "stbPlasmaHyper_Panel2"
        Me.stbPlasmaHyper_Panel2.Size = New System.Drawing.Size(25, 25)
        Me.stbPlasmaHyper_Panel3.AutoSize = False
        Me.stbPlasmaHyper_Panel3.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.stbPlasmaHyper_Panel3.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.stbPlasmaHyper_Panel3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stbPlasmaHyper_Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.stbPlasmaHyper_Panel3.Name = "stbPlasmaHyper_Panel3"
        Me.stbPlasmaHyper_Panel3.Size = New System.Drawing.Size(25, 25)
        Me.stbPlasmaHyper_Panel4.AutoSize = False
        Me.stbPlasmaHyper_Panel4.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.stbPlasmaHyper_Panel4.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.stbPlasmaHyper_Panel4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stbPlasmaHyper_Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.stbPlasmaHyper_Panel4.Name = "stbPlasmaHyper_Panel4"
        Me.stbPlasmaHyper_Panel4.Size = New System.Drawing.Size(25, 25)
        Me.stbPlasmaHyper_Panel5.AutoSize = False
        Me.stbPlasmaHyper_Panel5.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.stbPlasmaHyper_Panel5.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.stbPlasmaHyper_Panel5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stbPlasmaHyper_Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.stbPlasmaHyper_Panel5.Name = "stbPlasmaHyper_Panel5"
        Me.stbPlasmaHyper_Panel5.Size = New System.Drawing.Size(25, 25)
        Me.stbPlasmaHyper_Panel6.AutoSize = False
        Me.stbPlasmaHyper_Panel6.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.stbPlasmaHyper_Panel6.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.stbPlasmaHyper_Panel6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stbPlasmaHyper_Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.stbPlasmaHyper_Panel6.Name = "stbPlasmaHyper_Panel6"
        Me.stbPlasmaHyper_Panel6.Size = New System.Drawing.Size(61, 25)
        Me.stbPlasmaHyper_Panel6.Text = "18:30"
        Me.stbPlasmaHyper_Panel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.stbPlasmaHyper_Panel6.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.stbPlasmaHyper_Panel7.AutoSize = False
        Me.stbPlasmaHyper_Panel7.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.stbPlasmaHyper_Panel7.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.stbPlasmaHyper_Panel7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stbPlasmaHyper_Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.stbPlasmaHyper_Panel7.Name = "stbPlasmaHyper_Panel7"
        Me.stbPlasmaHyper_Panel7.Size = New System.Drawing.Size(80, 25)
        Me.stbPlasmaHyper_Panel7.Text = "05-Feb-15"
        Me.stbPlasmaHyper_Panel7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.stbPlasmaHyper_Panel7.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Picture1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.ErrorImage = CType(resources.GetObject("Picture1.ErrorImage"), System.Drawing.Image)
        Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.Image = My.Resources.Resources.LogoNew
        Me.Picture1.Location = New System.Drawing.Point(4, 13)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(64, 32)
        Me.Picture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture1.TabIndex = 59
        Me.Picture1.TabStop = False
        Me.labModello.BackColor = System.Drawing.SystemColors.Control
        Me.labModello.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.labModello.Cursor = System.Windows.Forms.Cursors.Default
        Me.labModello.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labModello.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labModello.Location = New System.Drawing.Point(408, 16)
        Me.labModello.Name = "labModello"
        Me.labModello.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labModello.Size = New System.Drawing.Size(384, 28)
        Me.labModello.TabIndex = 58
        Me.labModello.Text = "HYPERFEORMANCE130MANUAL"
        Me.labModello.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.labTitolo.BackColor = System.Drawing.SystemColors.Control
        Me.labTitolo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.labTitolo.Cursor = System.Windows.Forms.Cursors.Default
        Me.labTitolo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labTitolo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labTitolo.Location = New System.Drawing.Point(72, 16)
        Me.labTitolo.Name = "labTitolo"
        Me.labTitolo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labTitolo.Size = New System.Drawing.Size(336, 28)
        Me.labTitolo.TabIndex = 56
        Me.labTitolo.Text = "Hypertherm HPR 260 DorbeFen Ver 1.0"
        Me.labTitolo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Name = "frmHyper"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.tabStripHyper.ResumeLayout(False)
        Me._tabStripHyper_TabPage0.ResumeLayout(False)
        Me._frmGasProtezione_1.ResumeLayout(False)
        Me._frmGasProtezione_1.PerformLayout()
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
        Me._frmGasProtezione_2.ResumeLayout(False)
        Me._frmGasProtezione_2.PerformLayout()
        Me._tabStripHyper_TabPage2.ResumeLayout(False)
        Me._frmGasPlasma_3.ResumeLayout(False)
        Me._frmGasPlasma_3.PerformLayout()
        Me._frmProcesso_3.ResumeLayout(False)
        Me._frmDatiGenerali_3.ResumeLayout(False)
        Me._frmDatiGenerali_3.PerformLayout()
        Me._frmGasProtezione_3.ResumeLayout(False)
        Me._frmGasProtezione_3.PerformLayout()
        Me._tabStripHyper_TabPage3.ResumeLayout(False)
        Me._frmGasProtezione_4.ResumeLayout(False)
        Me._frmGasProtezione_4.PerformLayout()
        Me._frmGasPlasma_4.ResumeLayout(False)
        Me._frmGasPlasma_4.PerformLayout()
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
        CType(Me.labPlasmaPreflusso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labPlasmaTaglio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labProtezionePreflusso, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtPlasmaPreflusso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPlasmaTaglio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProtezionePreflusso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProtezioneTaglio, System.ComponentModel.ISupportInitialize).EndInit()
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
