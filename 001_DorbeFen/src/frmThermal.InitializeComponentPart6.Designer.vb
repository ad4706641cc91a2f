Partial Class frmThermal
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmThermal))
        _labPlasmaTaglio_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        _labGasTaglio_4.BackColor = System.Drawing.SystemColors.Control
        _labGasTaglio_4.Cursor = System.Windows.Forms.Cursors.Default
        _labGasTaglio_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _labGasTaglio_4.ForeColor = System.Drawing.SystemColors.ControlText
        labGasTaglio.SetIndex(_labGasTaglio_4, CType(4, Short))
        _labGasTaglio_4.Location = New System.Drawing.Point(331, 63)
        _labGasTaglio_4.Name = "_labGasTaglio_4"
        _labGasTaglio_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        _labGasTaglio_4.Size = New System.Drawing.Size(42, 21)
        _labGasTaglio_4.TabIndex = 217
        _labGasTaglio_4.Text = "psi"
        _labGasTaglio_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        _labPlasmaProtezione_4.BackColor = System.Drawing.SystemColors.Control
        _labPlasmaProtezione_4.Cursor = System.Windows.Forms.Cursors.Default
        _labPlasmaProtezione_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _labPlasmaProtezione_4.ForeColor = System.Drawing.SystemColors.ControlText
        labPlasmaProtezione.SetIndex(_labPlasmaProtezione_4, CType(4, Short))
        _labPlasmaProtezione_4.Location = New System.Drawing.Point(7, 106)
        _labPlasmaProtezione_4.Name = "_labPlasmaProtezione_4"
        _labPlasmaProtezione_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        _labPlasmaProtezione_4.Size = New System.Drawing.Size(121, 21)
        _labPlasmaProtezione_4.TabIndex = 216
        _labPlasmaProtezione_4.Text = "Schermo"
        _labPlasmaProtezione_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        _labGasSchermo_4.BackColor = System.Drawing.SystemColors.Control
        _labGasSchermo_4.Cursor = System.Windows.Forms.Cursors.Default
        _labGasSchermo_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _labGasSchermo_4.ForeColor = System.Drawing.SystemColors.ControlText
        labGasSchermo.SetIndex(_labGasSchermo_4, CType(4, Short))
        _labGasSchermo_4.Location = New System.Drawing.Point(331, 106)
        _labGasSchermo_4.Name = "_labGasSchermo_4"
        _labGasSchermo_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        _labGasSchermo_4.Size = New System.Drawing.Size(52, 21)
        _labGasSchermo_4.TabIndex = 215
        _labGasSchermo_4.Text = "GPH"
        _labGasSchermo_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        labModello.BackColor = System.Drawing.SystemColors.Control
        labModello.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        labModello.Cursor = System.Windows.Forms.Cursors.Default
        labModello.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        labModello.ForeColor = System.Drawing.SystemColors.ControlText
        labModello.Location = New System.Drawing.Point(399, 16)
        labModello.Name = "labModello"
        labModello.RightToLeft = System.Windows.Forms.RightToLeft.No
        labModello.Size = New System.Drawing.Size(393, 28)
        labModello.TabIndex = 88
        labModello.Text = "DFC-3000"
        labModello.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        labTitolo.BackColor = System.Drawing.SystemColors.Control
        labTitolo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        labTitolo.Cursor = System.Windows.Forms.Cursors.Default
        labTitolo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        labTitolo.ForeColor = System.Drawing.SystemColors.ControlText
        labTitolo.Location = New System.Drawing.Point(72, 16)
        labTitolo.Name = "labTitolo"
        labTitolo.RightToLeft = System.Windows.Forms.RightToLeft.No
        labTitolo.Size = New System.Drawing.Size(327, 28)
        labTitolo.TabIndex = 86
        labTitolo.Text = "Northwind DorbeFen Ver 1.0"
        labTitolo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        frmProcessiTaglio.BackColor = System.Drawing.SystemColors.Control
        frmProcessiTaglio.Controls.Add(txtFunzioneH)
        frmProcessiTaglio.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        frmProcessiTaglio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        frmProcessiTaglio.Location = New System.Drawing.Point(13, 462)
        frmProcessiTaglio.Name = "frmProcessiTaglio"
        frmProcessiTaglio.Padding = New System.Windows.Forms.Padding(0)
        frmProcessiTaglio.RightToLeft = System.Windows.Forms.RightToLeft.No
        frmProcessiTaglio.Size = New System.Drawing.Size(774, 60)
        frmProcessiTaglio.TabIndex = 252
        frmProcessiTaglio.TabStop = False
        frmProcessiTaglio.Text = "Selezione Processo"
        txtFunzioneH.AcceptsReturn = True
        txtFunzioneH.BackColor = System.Drawing.SystemColors.Window
        txtFunzioneH.Cursor = System.Windows.Forms.Cursors.IBeam
        txtFunzioneH.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtFunzioneH.ForeColor = System.Drawing.SystemColors.WindowText
        txtFunzioneH.Location = New System.Drawing.Point(14, 18)
        txtFunzioneH.MaxLength = 0
        txtFunzioneH.Name = "txtFunzioneH"
        txtFunzioneH.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtFunzioneH.Size = New System.Drawing.Size(753, 27)
        txtFunzioneH.TabIndex = 133
        txtFunzioneH.Text = "processo di taglio attivo................"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.ControlBox = False
        Me.Controls.Add(progBarLoader)
        Me.Controls.Add(MSComm)
        Me.Controls.Add(frmProcessiTaglio)
        Me.Controls.Add(butLaser)
        Me.Controls.Add(butMonitor)
        Me.Controls.Add(butWaterJet)
        Me.Controls.Add(butOssiTaglio)
        Me.Controls.Add(butInviaDati)
        Me.Controls.Add(butF3)
        Me.Controls.Add(butSalva)
        Me.Controls.Add(butFaultInfo)
        Me.Controls.Add(butPlasma)
        Me.Controls.Add(butFactory)
        Me.Controls.Add(Picture1)
        Me.Controls.Add(stbPlasmaThermal)
        Me.Controls.Add(tabStripThermal)
        Me.Controls.Add(labModello)
        Me.Controls.Add(labTitolo)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(1, 8)
        Me.MaximizeBox = False
        Me.Name = "frmThermal"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(MSComm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        stbPlasmaThermal.ResumeLayout(False)
        stbPlasmaThermal.PerformLayout()
        tabStripThermal.ResumeLayout(False)
        _tabStripThermal_TabPage0.ResumeLayout(False)
        _frmProcesso_1.ResumeLayout(False)
        _frmDatiGenerali_1.ResumeLayout(False)
        _frmDatiGenerali_1.PerformLayout()
        _frmGasPlasma_1.ResumeLayout(False)
        _frmGasPlasma_1.PerformLayout()
        _tabStripThermal_TabPage1.ResumeLayout(False)
        _frmGasPlasma_2.ResumeLayout(False)
        _frmGasPlasma_2.PerformLayout()
        _frmDatiGenerali_2.ResumeLayout(False)
        _frmDatiGenerali_2.PerformLayout()
        _frmProcesso_2.ResumeLayout(False)
        _tabStripThermal_TabPage2.ResumeLayout(False)
        _frmProcesso_3.ResumeLayout(False)
        _frmDatiGenerali_3.ResumeLayout(False)
        _frmDatiGenerali_3.PerformLayout()
        _frmGasPlasma_3.ResumeLayout(False)
        _frmGasPlasma_3.PerformLayout()
        _tabStripThermal_TabPage3.ResumeLayout(False)
        _frmProcesso_4.ResumeLayout(False)
        _frmDatiGenerali_4.ResumeLayout(False)
        _frmDatiGenerali_4.PerformLayout()
        _frmGasPlasma_4.ResumeLayout(False)
        _frmGasPlasma_4.PerformLayout()
        CType(Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(cbCorrente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(cbGasUsati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(cbMateriale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(cbSpessore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(cbTipoTaglio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(frmDatiGenerali, System.ComponentModel.ISupportInitialize).EndInit()
        CType(frmGasPlasma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(frmProcesso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(labAltezzaSfondamento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(labAltezzaTaglio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(labAltezzaTrasferimento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(labCorrenteArco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(labCorrenteNominale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(labGasPreflusso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(labGasSchermo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(labGasTaglio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(labGasUsati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(labInchMm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(labKerf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(labMateriale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(labPlasmaPreflusso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(labPlasmaProtezione, System.ComponentModel.ISupportInitialize).EndInit()
        CType(labPlasmaTaglio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(labRitardoInserzione, System.ComponentModel.ISupportInitialize).EndInit()
        CType(labRitardoMovimento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(labSpessore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(labTempoSfondamento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(labTensioneArco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(labTipoTaglio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(labVelocita, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtAltezzaSfondamento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtAltezzaTaglio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtAltezzaTrasferimento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtCorrenteArco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtGasPreflusso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtGasSchermo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtGasTaglio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtKerf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtPressionePreflusso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtPressioneProtezione, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtPressioneTaglio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtRitardoInserzione, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtRitardoMovimento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtTempoSfondamento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtTensioneArco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtVelocita, System.ComponentModel.ISupportInitialize).EndInit()
        frmProcessiTaglio.ResumeLayout(False)
        frmProcessiTaglio.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
