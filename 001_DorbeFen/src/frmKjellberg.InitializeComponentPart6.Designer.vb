Partial Class frmKjellberg
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKjellberg))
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
        'Picture1
        '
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
        Me.Picture1.TabIndex = 253
        Me.Picture1.TabStop = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(318, 21)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(59, 21)
        Me.Label14.TabIndex = 259
        Me.Label14.Text = "bar"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(318, 51)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(59, 21)
        Me.Label16.TabIndex = 260
        Me.Label16.Text = "bar"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(318, 82)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(59, 21)
        Me.Label18.TabIndex = 261
        Me.Label18.Text = "bar"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(318, 121)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(59, 21)
        Me.Label20.TabIndex = 262
        Me.Label20.Text = "bar"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(318, 147)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(59, 21)
        Me.Label21.TabIndex = 263
        Me.Label21.Text = "bar"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmKjellberg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.ControlBox = False
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me.MSComm)
        Me.Controls.Add(Me.frmProcessiTaglio)
        Me.Controls.Add(Me.butLaser)
        Me.Controls.Add(Me.butMonitor)
        Me.Controls.Add(Me.butWaterJet)
        Me.Controls.Add(Me.butOssiTaglio)
        Me.Controls.Add(Me.butInviaDati)
        Me.Controls.Add(Me.butPartiDiUsura)
        Me.Controls.Add(Me.butSalva)
        Me.Controls.Add(Me.butFaultInfo)
        Me.Controls.Add(Me.butPlasma)
        Me.Controls.Add(Me.butFactory)
        Me.Controls.Add(Me.stbPlasmaKjellberg)
        Me.Controls.Add(Me.tabStripKjellberg)
        Me.Controls.Add(Me.labModello)
        Me.Controls.Add(Me.labTitolo)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(1, 8)
        Me.MaximizeBox = False
        Me.Name = "frmKjellberg"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.MSComm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.stbPlasmaKjellberg.ResumeLayout(False)
        Me.stbPlasmaKjellberg.PerformLayout()
        Me.tabStripKjellberg.ResumeLayout(False)
        Me._tabStripKjellberg_TabPage0.ResumeLayout(False)
        Me._frmProcesso_1.ResumeLayout(False)
        Me._frmDatiGenerali_1.ResumeLayout(False)
        Me._frmDatiGenerali_1.PerformLayout()
        Me._frmGasPlasma_1.ResumeLayout(False)
        Me._frmGasPlasma_1.PerformLayout()
        Me._tabStripKjellberg_TabPage1.ResumeLayout(False)
        Me._frmGasPlasma_2.ResumeLayout(False)
        Me._frmGasPlasma_2.PerformLayout()
        Me._frmDatiGenerali_2.ResumeLayout(False)
        Me._frmDatiGenerali_2.PerformLayout()
        Me._frmProcesso_2.ResumeLayout(False)
        Me._tabStripKjellberg_TabPage2.ResumeLayout(False)
        Me._frmProcesso_3.ResumeLayout(False)
        Me._frmDatiGenerali_3.ResumeLayout(False)
        Me._frmDatiGenerali_3.PerformLayout()
        Me._frmGasPlasma_3.ResumeLayout(False)
        Me._frmGasPlasma_3.PerformLayout()
        Me._tabStripKjellberg_TabPage3.ResumeLayout(False)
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
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbCorrente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbGasUsati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMateriale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbSpessore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTipoTaglio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frmDatiGenerali, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frmGasPlasma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frmProcesso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labAltezzaInnesco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labCorrenteSpigolo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labAltezzaSfondamento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labCorrenteArco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labCorrenteNominale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labGasPreflusso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labGasSchermo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labGasTaglio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labGasUsati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labMm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labKerf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labMateriale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labRitardoInserzione, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labRitardoControlloAltezza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labSpessore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labRitardoSfondamento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labTensioneArco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labTipoTaglio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labVelocita, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAltezzaInnesco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCorrenteSpigolo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAltezzaSfondamento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCorrenteArco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKerf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labPlasmaPG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labPlasmaPG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labPlasmaPG3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasPG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasPG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasPG3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPressionePG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPressionePG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPressionePG3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRitardoInserzione, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRitardoControlloAltezza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRitardoSfondamento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTensioneArco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVelocita, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmProcessiTaglio.ResumeLayout(False)
        Me.frmProcessiTaglio.PerformLayout()
        CType(Me.labPlasmaWG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labPlasmaWG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasWG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasWG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPressioneWG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPressioneWG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labIgnitionGasZG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIgnitionGasZG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labAltezzaTaglio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAltezzaTaglio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labRitardoInserzioneHCS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRitardoInserzioneHCS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labRitardoMovimentoHCS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRitardoMovimentoHCS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
