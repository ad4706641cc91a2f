Partial Class frmWizardDati_WaterJet
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.butChiudi = New System.Windows.Forms.Button()
        Me.butSalvaDb = New System.Windows.Forms.Button()
        Me.labVelocitaSuRaggio = New System.Windows.Forms.Label()
        Me.labAccelerazioneAssi = New System.Windows.Forms.Label()
        Me.labVelocitaTaglio = New System.Windows.Forms.Label()
        Me.butSpessoreNEXT = New System.Windows.Forms.Button()
        Me.butSpessorePREV = New System.Windows.Forms.Button()
        Me.txtVelocitaQ5 = New System.Windows.Forms.TextBox()
        Me.txtVelocitaQ4 = New System.Windows.Forms.TextBox()
        Me.txtVelocitaQ3 = New System.Windows.Forms.TextBox()
        Me.txtVelocitaQ2 = New System.Windows.Forms.TextBox()
        Me.txtVelocitaQ1 = New System.Windows.Forms.TextBox()
        Me.txtVelocitaRaggioQ1 = New System.Windows.Forms.TextBox()
        Me.txtVelocitaRaggioQ2 = New System.Windows.Forms.TextBox()
        Me.txtVelocitaRaggioQ3 = New System.Windows.Forms.TextBox()
        Me.txtVelocitaRaggioQ4 = New System.Windows.Forms.TextBox()
        Me.txtVelocitaRaggioQ5 = New System.Windows.Forms.TextBox()
        Me.txtSpazioAccQ1 = New System.Windows.Forms.TextBox()
        Me.txtSpazioAccQ2 = New System.Windows.Forms.TextBox()
        Me.txtSpazioAccQ3 = New System.Windows.Forms.TextBox()
        Me.txtSpazioAccQ4 = New System.Windows.Forms.TextBox()
        Me.txtSpazioAccQ5 = New System.Windows.Forms.TextBox()
        Me.labAttesaScarico = New System.Windows.Forms.Label()
        Me.txtAttesaScarico = New System.Windows.Forms.TextBox()
        Me.txtVelocitaInUscita = New System.Windows.Forms.TextBox()
        Me.txtAnticipoRallentamento = New System.Windows.Forms.TextBox()
        Me.txtPressioneDiTaglio = New System.Windows.Forms.TextBox()
        Me.txtAnticipoOff = New System.Windows.Forms.TextBox()
        Me.txtQuantitaAbrasivoBassa = New System.Windows.Forms.TextBox()
        Me.txtQuantitaAbrasivoAlta = New System.Windows.Forms.TextBox()
        Me.txtKerf = New System.Windows.Forms.TextBox()
        Me.labTipoInizioTaglio = New System.Windows.Forms.Label()
        Me.labVelocitaInUscita = New System.Windows.Forms.Label()
        Me.labAnticipoRallentamento = New System.Windows.Forms.Label()
        Me.labKerf = New System.Windows.Forms.Label()
        Me.labQuantitaAbrasivoAlta = New System.Windows.Forms.Label()
        Me.labQuantitaAbrasivoBassa = New System.Windows.Forms.Label()
        Me.labAnticipoOff = New System.Windows.Forms.Label()
        Me.labPressioneDiTaglio = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbTipoInizioTaglio = New System.Windows.Forms.ComboBox()
        Me.labAbrasivo = New System.Windows.Forms.Label()
        Me.cbAbrasivo = New System.Windows.Forms.ComboBox()
        Me.frmConForaturaDinamica = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.labValoreVelocita = New System.Windows.Forms.Label()
        Me.labValoreRaggio = New System.Windows.Forms.Label()
        Me.labGiriAltaPressione = New System.Windows.Forms.Label()
        Me.labGiriBassaPressione = New System.Windows.Forms.Label()
        Me.txtValoreVelocita = New System.Windows.Forms.TextBox()
        Me.txtValoreRaggio = New System.Windows.Forms.TextBox()
        Me.txtGiriAltaPressione = New System.Windows.Forms.TextBox()
        Me.txtGiriBassaPressione = New System.Windows.Forms.TextBox()
        Me.frmConTempiDiSosta = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.labSostaAltaPressione = New System.Windows.Forms.Label()
        Me.labSostaBassaPressione = New System.Windows.Forms.Label()
        Me.txtSostaAltaPressione = New System.Windows.Forms.TextBox()
        Me.txtSostaBassaPressione = New System.Windows.Forms.TextBox()
        Me.labQualita = New System.Windows.Forms.Label()
        Me.frmPressioneFissa = New System.Windows.Forms.GroupBox()
        Me.rbAltaPressione = New System.Windows.Forms.RadioButton()
        Me.rbBassaPressione = New System.Windows.Forms.RadioButton()
        Me.rbCodiceISO = New System.Windows.Forms.RadioButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.labMateriale = New System.Windows.Forms.Label()
        Me.labSpessore = New System.Windows.Forms.Label()
        Me.labProcesso = New System.Windows.Forms.Label()
        Me.frmConForaturaDinamica.SuspendLayout()
        Me.frmConTempiDiSosta.SuspendLayout()
        Me.frmPressioneFissa.SuspendLayout()
        Me.SuspendLayout()
        '
        'butChiudi
        '
        Me.butChiudi.BackColor = System.Drawing.SystemColors.GrayText
        Me.butChiudi.Cursor = System.Windows.Forms.Cursors.Default
        Me.butChiudi.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butChiudi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butChiudi.Location = New System.Drawing.Point(701, 564)
        Me.butChiudi.Name = "butChiudi"
        Me.butChiudi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butChiudi.Size = New System.Drawing.Size(82, 34)
        Me.butChiudi.TabIndex = 38
        Me.butChiudi.Text = "Annulla"
        Me.butChiudi.UseVisualStyleBackColor = False
        '
        'butSalvaDb
        '
        Me.butSalvaDb.BackColor = System.Drawing.SystemColors.GrayText
        Me.butSalvaDb.Cursor = System.Windows.Forms.Cursors.Default
        Me.butSalvaDb.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butSalvaDb.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butSalvaDb.Location = New System.Drawing.Point(403, 564)
        Me.butSalvaDb.Name = "butSalvaDb"
        Me.butSalvaDb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butSalvaDb.Size = New System.Drawing.Size(199, 34)
        Me.butSalvaDb.TabIndex = 37
        Me.butSalvaDb.Text = "Salva"
        Me.butSalvaDb.UseVisualStyleBackColor = False
        '
        'labVelocitaSuRaggio
        '
        Me.labVelocitaSuRaggio.BackColor = System.Drawing.SystemColors.GrayText
        Me.labVelocitaSuRaggio.Cursor = System.Windows.Forms.Cursors.Default
        Me.labVelocitaSuRaggio.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labVelocitaSuRaggio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labVelocitaSuRaggio.Location = New System.Drawing.Point(9, 510)
        Me.labVelocitaSuRaggio.Name = "labVelocitaSuRaggio"
        Me.labVelocitaSuRaggio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labVelocitaSuRaggio.Size = New System.Drawing.Size(226, 21)
        Me.labVelocitaSuRaggio.TabIndex = 45
        Me.labVelocitaSuRaggio.Text = "% Velocità su Raggio 20mm"
        Me.labVelocitaSuRaggio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labAccelerazioneAssi
        '
        Me.labAccelerazioneAssi.BackColor = System.Drawing.SystemColors.GrayText
        Me.labAccelerazioneAssi.Cursor = System.Windows.Forms.Cursors.Default
        Me.labAccelerazioneAssi.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labAccelerazioneAssi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labAccelerazioneAssi.Location = New System.Drawing.Point(9, 535)
        Me.labAccelerazioneAssi.Name = "labAccelerazioneAssi"
        Me.labAccelerazioneAssi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labAccelerazioneAssi.Size = New System.Drawing.Size(226, 21)
        Me.labAccelerazioneAssi.TabIndex = 30
        Me.labAccelerazioneAssi.Text = "Spazio per Accelerazione Assi"
        Me.labAccelerazioneAssi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labVelocitaTaglio
        '
        Me.labVelocitaTaglio.BackColor = System.Drawing.SystemColors.GrayText
        Me.labVelocitaTaglio.Cursor = System.Windows.Forms.Cursors.Default
        Me.labVelocitaTaglio.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labVelocitaTaglio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labVelocitaTaglio.Location = New System.Drawing.Point(9, 485)
        Me.labVelocitaTaglio.Name = "labVelocitaTaglio"
        Me.labVelocitaTaglio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labVelocitaTaglio.Size = New System.Drawing.Size(226, 21)
        Me.labVelocitaTaglio.TabIndex = 28
        Me.labVelocitaTaglio.Text = "Velocità di Taglio"
        Me.labVelocitaTaglio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'butSpessoreNEXT
        '
        Me.butSpessoreNEXT.BackColor = System.Drawing.SystemColors.GrayText
        Me.butSpessoreNEXT.Cursor = System.Windows.Forms.Cursors.Default
        Me.butSpessoreNEXT.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butSpessoreNEXT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butSpessoreNEXT.Location = New System.Drawing.Point(204, 564)
        Me.butSpessoreNEXT.Name = "butSpessoreNEXT"
        Me.butSpessoreNEXT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butSpessoreNEXT.Size = New System.Drawing.Size(199, 34)
        Me.butSpessoreNEXT.TabIndex = 36
        Me.butSpessoreNEXT.Text = "Spessore Successivo"
        Me.butSpessoreNEXT.UseVisualStyleBackColor = False
        '
        'butSpessorePREV
        '
        Me.butSpessorePREV.BackColor = System.Drawing.SystemColors.GrayText
        Me.butSpessorePREV.Cursor = System.Windows.Forms.Cursors.Default
        Me.butSpessorePREV.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butSpessorePREV.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butSpessorePREV.Location = New System.Drawing.Point(5, 564)
        Me.butSpessorePREV.Name = "butSpessorePREV"
        Me.butSpessorePREV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butSpessorePREV.Size = New System.Drawing.Size(199, 34)
        Me.butSpessorePREV.TabIndex = 35
        Me.butSpessorePREV.Text = "Spessore Precedente"
        Me.butSpessorePREV.UseVisualStyleBackColor = False
        '
        'txtVelocitaQ5
        '
        Me.txtVelocitaQ5.AcceptsReturn = True
        Me.txtVelocitaQ5.BackColor = System.Drawing.SystemColors.Window
        Me.txtVelocitaQ5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVelocitaQ5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVelocitaQ5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVelocitaQ5.Location = New System.Drawing.Point(617, 484)
        Me.txtVelocitaQ5.MaxLength = 0
        Me.txtVelocitaQ5.Name = "txtVelocitaQ5"
        Me.txtVelocitaQ5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVelocitaQ5.Size = New System.Drawing.Size(93, 22)
        Me.txtVelocitaQ5.TabIndex = 18
        Me.txtVelocitaQ5.Text = "0"
        Me.txtVelocitaQ5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVelocitaQ4
        '
        Me.txtVelocitaQ4.AcceptsReturn = True
        Me.txtVelocitaQ4.BackColor = System.Drawing.SystemColors.Window
        Me.txtVelocitaQ4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVelocitaQ4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVelocitaQ4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVelocitaQ4.Location = New System.Drawing.Point(523, 484)
        Me.txtVelocitaQ4.MaxLength = 0
        Me.txtVelocitaQ4.Name = "txtVelocitaQ4"
        Me.txtVelocitaQ4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVelocitaQ4.Size = New System.Drawing.Size(93, 22)
        Me.txtVelocitaQ4.TabIndex = 18
        Me.txtVelocitaQ4.Text = "0"
        Me.txtVelocitaQ4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVelocitaQ3
        '
        Me.txtVelocitaQ3.AcceptsReturn = True
        Me.txtVelocitaQ3.BackColor = System.Drawing.SystemColors.Window
        Me.txtVelocitaQ3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVelocitaQ3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVelocitaQ3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVelocitaQ3.Location = New System.Drawing.Point(429, 484)
        Me.txtVelocitaQ3.MaxLength = 0
        Me.txtVelocitaQ3.Name = "txtVelocitaQ3"
        Me.txtVelocitaQ3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVelocitaQ3.Size = New System.Drawing.Size(93, 22)
        Me.txtVelocitaQ3.TabIndex = 17
        Me.txtVelocitaQ3.Text = "0"
        Me.txtVelocitaQ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVelocitaQ2
        '
        Me.txtVelocitaQ2.AcceptsReturn = True
        Me.txtVelocitaQ2.BackColor = System.Drawing.SystemColors.Window
        Me.txtVelocitaQ2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVelocitaQ2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVelocitaQ2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVelocitaQ2.Location = New System.Drawing.Point(335, 484)
        Me.txtVelocitaQ2.MaxLength = 0
        Me.txtVelocitaQ2.Name = "txtVelocitaQ2"
        Me.txtVelocitaQ2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVelocitaQ2.Size = New System.Drawing.Size(93, 22)
        Me.txtVelocitaQ2.TabIndex = 16
        Me.txtVelocitaQ2.Text = "0"
        Me.txtVelocitaQ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVelocitaQ1
        '
        Me.txtVelocitaQ1.AcceptsReturn = True
        Me.txtVelocitaQ1.BackColor = System.Drawing.SystemColors.Window
        Me.txtVelocitaQ1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVelocitaQ1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVelocitaQ1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVelocitaQ1.Location = New System.Drawing.Point(241, 484)
        Me.txtVelocitaQ1.MaxLength = 0
        Me.txtVelocitaQ1.Name = "txtVelocitaQ1"
        Me.txtVelocitaQ1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVelocitaQ1.Size = New System.Drawing.Size(93, 22)
        Me.txtVelocitaQ1.TabIndex = 15
        Me.txtVelocitaQ1.Text = "0"
        Me.txtVelocitaQ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVelocitaRaggioQ1
        '
        Me.txtVelocitaRaggioQ1.AcceptsReturn = True
        Me.txtVelocitaRaggioQ1.BackColor = System.Drawing.SystemColors.Window
        Me.txtVelocitaRaggioQ1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVelocitaRaggioQ1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVelocitaRaggioQ1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVelocitaRaggioQ1.Location = New System.Drawing.Point(241, 509)
        Me.txtVelocitaRaggioQ1.MaxLength = 0
        Me.txtVelocitaRaggioQ1.Name = "txtVelocitaRaggioQ1"
        Me.txtVelocitaRaggioQ1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVelocitaRaggioQ1.Size = New System.Drawing.Size(93, 22)
        Me.txtVelocitaRaggioQ1.TabIndex = 20
        Me.txtVelocitaRaggioQ1.Text = "0"
        Me.txtVelocitaRaggioQ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVelocitaRaggioQ2
        '
        Me.txtVelocitaRaggioQ2.AcceptsReturn = True
        Me.txtVelocitaRaggioQ2.BackColor = System.Drawing.SystemColors.Window
        Me.txtVelocitaRaggioQ2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVelocitaRaggioQ2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVelocitaRaggioQ2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVelocitaRaggioQ2.Location = New System.Drawing.Point(335, 509)
        Me.txtVelocitaRaggioQ2.MaxLength = 0
        Me.txtVelocitaRaggioQ2.Name = "txtVelocitaRaggioQ2"
        Me.txtVelocitaRaggioQ2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVelocitaRaggioQ2.Size = New System.Drawing.Size(93, 22)
        Me.txtVelocitaRaggioQ2.TabIndex = 21
        Me.txtVelocitaRaggioQ2.Text = "0"
        Me.txtVelocitaRaggioQ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVelocitaRaggioQ3
        '
        Me.txtVelocitaRaggioQ3.AcceptsReturn = True
        Me.txtVelocitaRaggioQ3.BackColor = System.Drawing.SystemColors.Window
        Me.txtVelocitaRaggioQ3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVelocitaRaggioQ3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVelocitaRaggioQ3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVelocitaRaggioQ3.Location = New System.Drawing.Point(429, 509)
        Me.txtVelocitaRaggioQ3.MaxLength = 0
        Me.txtVelocitaRaggioQ3.Name = "txtVelocitaRaggioQ3"
        Me.txtVelocitaRaggioQ3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVelocitaRaggioQ3.Size = New System.Drawing.Size(93, 22)
        Me.txtVelocitaRaggioQ3.TabIndex = 22
        Me.txtVelocitaRaggioQ3.Text = "0"
        Me.txtVelocitaRaggioQ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVelocitaRaggioQ4
        '
        Me.txtVelocitaRaggioQ4.AcceptsReturn = True
        Me.txtVelocitaRaggioQ4.BackColor = System.Drawing.SystemColors.Window
        Me.txtVelocitaRaggioQ4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVelocitaRaggioQ4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVelocitaRaggioQ4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVelocitaRaggioQ4.Location = New System.Drawing.Point(523, 509)
        Me.txtVelocitaRaggioQ4.MaxLength = 0
        Me.txtVelocitaRaggioQ4.Name = "txtVelocitaRaggioQ4"
        Me.txtVelocitaRaggioQ4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVelocitaRaggioQ4.Size = New System.Drawing.Size(93, 22)
        Me.txtVelocitaRaggioQ4.TabIndex = 23
        Me.txtVelocitaRaggioQ4.Text = "0"
        Me.txtVelocitaRaggioQ4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVelocitaRaggioQ5
        '
        Me.txtVelocitaRaggioQ5.AcceptsReturn = True
        Me.txtVelocitaRaggioQ5.BackColor = System.Drawing.SystemColors.Window
        Me.txtVelocitaRaggioQ5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVelocitaRaggioQ5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVelocitaRaggioQ5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVelocitaRaggioQ5.Location = New System.Drawing.Point(617, 509)
        Me.txtVelocitaRaggioQ5.MaxLength = 0
        Me.txtVelocitaRaggioQ5.Name = "txtVelocitaRaggioQ5"
        Me.txtVelocitaRaggioQ5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVelocitaRaggioQ5.Size = New System.Drawing.Size(93, 22)
        Me.txtVelocitaRaggioQ5.TabIndex = 24
        Me.txtVelocitaRaggioQ5.Text = "0"
        Me.txtVelocitaRaggioQ5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSpazioAccQ1
        '
        Me.txtSpazioAccQ1.AcceptsReturn = True
        Me.txtSpazioAccQ1.BackColor = System.Drawing.SystemColors.Window
        Me.txtSpazioAccQ1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpazioAccQ1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpazioAccQ1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSpazioAccQ1.Location = New System.Drawing.Point(240, 534)
        Me.txtSpazioAccQ1.MaxLength = 0
        Me.txtSpazioAccQ1.Name = "txtSpazioAccQ1"
        Me.txtSpazioAccQ1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSpazioAccQ1.Size = New System.Drawing.Size(93, 22)
        Me.txtSpazioAccQ1.TabIndex = 25
        Me.txtSpazioAccQ1.Text = "0"
        Me.txtSpazioAccQ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSpazioAccQ2
        '
        Me.txtSpazioAccQ2.AcceptsReturn = True
        Me.txtSpazioAccQ2.BackColor = System.Drawing.SystemColors.Window
        Me.txtSpazioAccQ2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpazioAccQ2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpazioAccQ2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSpazioAccQ2.Location = New System.Drawing.Point(335, 534)
        Me.txtSpazioAccQ2.MaxLength = 0
        Me.txtSpazioAccQ2.Name = "txtSpazioAccQ2"
        Me.txtSpazioAccQ2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSpazioAccQ2.Size = New System.Drawing.Size(93, 22)
        Me.txtSpazioAccQ2.TabIndex = 26
        Me.txtSpazioAccQ2.Text = "0"
        Me.txtSpazioAccQ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSpazioAccQ3
        '
        Me.txtSpazioAccQ3.AcceptsReturn = True
        Me.txtSpazioAccQ3.BackColor = System.Drawing.SystemColors.Window
        Me.txtSpazioAccQ3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpazioAccQ3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpazioAccQ3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSpazioAccQ3.Location = New System.Drawing.Point(429, 534)
        Me.txtSpazioAccQ3.MaxLength = 0
        Me.txtSpazioAccQ3.Name = "txtSpazioAccQ3"
        Me.txtSpazioAccQ3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSpazioAccQ3.Size = New System.Drawing.Size(93, 22)
        Me.txtSpazioAccQ3.TabIndex = 27
        Me.txtSpazioAccQ3.Text = "0"
        Me.txtSpazioAccQ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSpazioAccQ4
        '
        Me.txtSpazioAccQ4.AcceptsReturn = True
        Me.txtSpazioAccQ4.BackColor = System.Drawing.SystemColors.Window
        Me.txtSpazioAccQ4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpazioAccQ4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpazioAccQ4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSpazioAccQ4.Location = New System.Drawing.Point(523, 534)
        Me.txtSpazioAccQ4.MaxLength = 0
        Me.txtSpazioAccQ4.Name = "txtSpazioAccQ4"
        Me.txtSpazioAccQ4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSpazioAccQ4.Size = New System.Drawing.Size(93, 22)
        Me.txtSpazioAccQ4.TabIndex = 28
        Me.txtSpazioAccQ4.Text = "0"
        Me.txtSpazioAccQ4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSpazioAccQ5
        '
        Me.txtSpazioAccQ5.AcceptsReturn = True
        Me.txtSpazioAccQ5.BackColor = System.Drawing.SystemColors.Window
        Me.txtSpazioAccQ5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpazioAccQ5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpazioAccQ5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSpazioAccQ5.Location = New System.Drawing.Point(617, 534)
        Me.txtSpazioAccQ5.MaxLength = 0
        Me.txtSpazioAccQ5.Name = "txtSpazioAccQ5"
        Me.txtSpazioAccQ5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSpazioAccQ5.Size = New System.Drawing.Size(93, 22)
        Me.txtSpazioAccQ5.TabIndex = 29
        Me.txtSpazioAccQ5.Text = "0"
        Me.txtSpazioAccQ5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'labAttesaScarico
        '
        Me.labAttesaScarico.BackColor = System.Drawing.SystemColors.GrayText
        Me.labAttesaScarico.Cursor = System.Windows.Forms.Cursors.Default
        Me.labAttesaScarico.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labAttesaScarico.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labAttesaScarico.Location = New System.Drawing.Point(436, 350)
        Me.labAttesaScarico.Name = "labAttesaScarico"
        Me.labAttesaScarico.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labAttesaScarico.Size = New System.Drawing.Size(228, 21)
        Me.labAttesaScarico.TabIndex = 94
        Me.labAttesaScarico.Text = "Attesa Scarico Alta Pressione"
        Me.labAttesaScarico.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAttesaScarico
        '
        Me.txtAttesaScarico.AcceptsReturn = True
        Me.txtAttesaScarico.BackColor = System.Drawing.SystemColors.Window
        Me.txtAttesaScarico.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAttesaScarico.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAttesaScarico.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAttesaScarico.Location = New System.Drawing.Point(667, 346)
        Me.txtAttesaScarico.MaxLength = 0
        Me.txtAttesaScarico.Name = "txtAttesaScarico"
        Me.txtAttesaScarico.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAttesaScarico.Size = New System.Drawing.Size(57, 22)
        Me.txtAttesaScarico.TabIndex = 8
        Me.txtAttesaScarico.Text = "0"
        Me.txtAttesaScarico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVelocitaInUscita
        '
        Me.txtVelocitaInUscita.AcceptsReturn = True
        Me.txtVelocitaInUscita.BackColor = System.Drawing.SystemColors.Window
        Me.txtVelocitaInUscita.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVelocitaInUscita.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVelocitaInUscita.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVelocitaInUscita.Location = New System.Drawing.Point(667, 427)
        Me.txtVelocitaInUscita.MaxLength = 0
        Me.txtVelocitaInUscita.Name = "txtVelocitaInUscita"
        Me.txtVelocitaInUscita.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVelocitaInUscita.Size = New System.Drawing.Size(57, 22)
        Me.txtVelocitaInUscita.TabIndex = 14
        Me.txtVelocitaInUscita.Text = "12345"
        Me.txtVelocitaInUscita.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAnticipoRallentamento
        '
        Me.txtAnticipoRallentamento.AcceptsReturn = True
        Me.txtAnticipoRallentamento.BackColor = System.Drawing.SystemColors.Window
        Me.txtAnticipoRallentamento.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAnticipoRallentamento.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnticipoRallentamento.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAnticipoRallentamento.Location = New System.Drawing.Point(667, 400)
        Me.txtAnticipoRallentamento.MaxLength = 0
        Me.txtAnticipoRallentamento.Name = "txtAnticipoRallentamento"
        Me.txtAnticipoRallentamento.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAnticipoRallentamento.Size = New System.Drawing.Size(57, 22)
        Me.txtAnticipoRallentamento.TabIndex = 12
        Me.txtAnticipoRallentamento.Text = "0"
        Me.txtAnticipoRallentamento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPressioneDiTaglio
        '
        Me.txtPressioneDiTaglio.AcceptsReturn = True
        Me.txtPressioneDiTaglio.BackColor = System.Drawing.SystemColors.Window
        Me.txtPressioneDiTaglio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPressioneDiTaglio.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPressioneDiTaglio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPressioneDiTaglio.Location = New System.Drawing.Point(277, 346)
        Me.txtPressioneDiTaglio.MaxLength = 0
        Me.txtPressioneDiTaglio.Name = "txtPressioneDiTaglio"
        Me.txtPressioneDiTaglio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPressioneDiTaglio.Size = New System.Drawing.Size(57, 22)
        Me.txtPressioneDiTaglio.TabIndex = 7
        Me.txtPressioneDiTaglio.Text = "0"
        Me.txtPressioneDiTaglio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAnticipoOff
        '
        Me.txtAnticipoOff.AcceptsReturn = True
        Me.txtAnticipoOff.BackColor = System.Drawing.SystemColors.Window
        Me.txtAnticipoOff.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAnticipoOff.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnticipoOff.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAnticipoOff.Location = New System.Drawing.Point(277, 427)
        Me.txtAnticipoOff.MaxLength = 0
        Me.txtAnticipoOff.Name = "txtAnticipoOff"
        Me.txtAnticipoOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAnticipoOff.Size = New System.Drawing.Size(57, 22)
        Me.txtAnticipoOff.TabIndex = 13
        Me.txtAnticipoOff.Text = "0"
        Me.txtAnticipoOff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQuantitaAbrasivoBassa
        '
        Me.txtQuantitaAbrasivoBassa.AcceptsReturn = True
        Me.txtQuantitaAbrasivoBassa.BackColor = System.Drawing.SystemColors.Window
        Me.txtQuantitaAbrasivoBassa.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtQuantitaAbrasivoBassa.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuantitaAbrasivoBassa.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtQuantitaAbrasivoBassa.Location = New System.Drawing.Point(277, 373)
        Me.txtQuantitaAbrasivoBassa.MaxLength = 0
        Me.txtQuantitaAbrasivoBassa.Name = "txtQuantitaAbrasivoBassa"
        Me.txtQuantitaAbrasivoBassa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtQuantitaAbrasivoBassa.Size = New System.Drawing.Size(57, 22)
        Me.txtQuantitaAbrasivoBassa.TabIndex = 9
        Me.txtQuantitaAbrasivoBassa.Text = "0"
        Me.txtQuantitaAbrasivoBassa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQuantitaAbrasivoAlta
        '
        Me.txtQuantitaAbrasivoAlta.AcceptsReturn = True
        Me.txtQuantitaAbrasivoAlta.BackColor = System.Drawing.SystemColors.Window
        Me.txtQuantitaAbrasivoAlta.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtQuantitaAbrasivoAlta.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuantitaAbrasivoAlta.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtQuantitaAbrasivoAlta.Location = New System.Drawing.Point(277, 400)
        Me.txtQuantitaAbrasivoAlta.MaxLength = 0
        Me.txtQuantitaAbrasivoAlta.Name = "txtQuantitaAbrasivoAlta"
        Me.txtQuantitaAbrasivoAlta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtQuantitaAbrasivoAlta.Size = New System.Drawing.Size(57, 22)
        Me.txtQuantitaAbrasivoAlta.TabIndex = 11
        Me.txtQuantitaAbrasivoAlta.Text = "0"
        Me.txtQuantitaAbrasivoAlta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKerf
        '
        Me.txtKerf.AcceptsReturn = True
        Me.txtKerf.BackColor = System.Drawing.SystemColors.Window
        Me.txtKerf.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKerf.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKerf.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKerf.Location = New System.Drawing.Point(667, 373)
        Me.txtKerf.MaxLength = 0
        Me.txtKerf.Name = "txtKerf"
        Me.txtKerf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtKerf.Size = New System.Drawing.Size(57, 22)
        Me.txtKerf.TabIndex = 10
        Me.txtKerf.Text = "0"
        Me.txtKerf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'labTipoInizioTaglio
        '
        Me.labTipoInizioTaglio.BackColor = System.Drawing.SystemColors.GrayText
        Me.labTipoInizioTaglio.Cursor = System.Windows.Forms.Cursors.Default
        Me.labTipoInizioTaglio.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labTipoInizioTaglio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labTipoInizioTaglio.Location = New System.Drawing.Point(80, 58)
        Me.labTipoInizioTaglio.Name = "labTipoInizioTaglio"
        Me.labTipoInizioTaglio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labTipoInizioTaglio.Size = New System.Drawing.Size(289, 21)
        Me.labTipoInizioTaglio.TabIndex = 85
        Me.labTipoInizioTaglio.Text = "Tipo di Inizio Taglio"
        Me.labTipoInizioTaglio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labVelocitaInUscita
        '
        Me.labVelocitaInUscita.BackColor = System.Drawing.SystemColors.GrayText
        Me.labVelocitaInUscita.Cursor = System.Windows.Forms.Cursors.Default
        Me.labVelocitaInUscita.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labVelocitaInUscita.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labVelocitaInUscita.Location = New System.Drawing.Point(436, 431)
        Me.labVelocitaInUscita.Name = "labVelocitaInUscita"
        Me.labVelocitaInUscita.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labVelocitaInUscita.Size = New System.Drawing.Size(228, 21)
        Me.labVelocitaInUscita.TabIndex = 92
        Me.labVelocitaInUscita.Text = "% Velocità in uscita (vs Vel Q1)"
        Me.labVelocitaInUscita.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labAnticipoRallentamento
        '
        Me.labAnticipoRallentamento.BackColor = System.Drawing.SystemColors.GrayText
        Me.labAnticipoRallentamento.Cursor = System.Windows.Forms.Cursors.Default
        Me.labAnticipoRallentamento.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labAnticipoRallentamento.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labAnticipoRallentamento.Location = New System.Drawing.Point(436, 404)
        Me.labAnticipoRallentamento.Name = "labAnticipoRallentamento"
        Me.labAnticipoRallentamento.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labAnticipoRallentamento.Size = New System.Drawing.Size(228, 21)
        Me.labAnticipoRallentamento.TabIndex = 93
        Me.labAnticipoRallentamento.Text = "Anticipo rallentamento in uscita"
        Me.labAnticipoRallentamento.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labKerf
        '
        Me.labKerf.BackColor = System.Drawing.SystemColors.GrayText
        Me.labKerf.Cursor = System.Windows.Forms.Cursors.Default
        Me.labKerf.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labKerf.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labKerf.Location = New System.Drawing.Point(436, 377)
        Me.labKerf.Name = "labKerf"
        Me.labKerf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labKerf.Size = New System.Drawing.Size(228, 21)
        Me.labKerf.TabIndex = 91
        Me.labKerf.Text = "Kerf"
        Me.labKerf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labQuantitaAbrasivoAlta
        '
        Me.labQuantitaAbrasivoAlta.BackColor = System.Drawing.SystemColors.GrayText
        Me.labQuantitaAbrasivoAlta.Cursor = System.Windows.Forms.Cursors.Default
        Me.labQuantitaAbrasivoAlta.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQuantitaAbrasivoAlta.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labQuantitaAbrasivoAlta.Location = New System.Drawing.Point(12, 404)
        Me.labQuantitaAbrasivoAlta.Name = "labQuantitaAbrasivoAlta"
        Me.labQuantitaAbrasivoAlta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labQuantitaAbrasivoAlta.Size = New System.Drawing.Size(262, 21)
        Me.labQuantitaAbrasivoAlta.TabIndex = 90
        Me.labQuantitaAbrasivoAlta.Text = "Quantità abrasivo in Alta Pressione"
        Me.labQuantitaAbrasivoAlta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labQuantitaAbrasivoBassa
        '
        Me.labQuantitaAbrasivoBassa.BackColor = System.Drawing.SystemColors.GrayText
        Me.labQuantitaAbrasivoBassa.Cursor = System.Windows.Forms.Cursors.Default
        Me.labQuantitaAbrasivoBassa.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQuantitaAbrasivoBassa.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labQuantitaAbrasivoBassa.Location = New System.Drawing.Point(12, 377)
        Me.labQuantitaAbrasivoBassa.Name = "labQuantitaAbrasivoBassa"
        Me.labQuantitaAbrasivoBassa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labQuantitaAbrasivoBassa.Size = New System.Drawing.Size(262, 21)
        Me.labQuantitaAbrasivoBassa.TabIndex = 89
        Me.labQuantitaAbrasivoBassa.Text = "Quantità abrasivo in Bassa Pressione"
        Me.labQuantitaAbrasivoBassa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labAnticipoOff
        '
        Me.labAnticipoOff.BackColor = System.Drawing.SystemColors.GrayText
        Me.labAnticipoOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.labAnticipoOff.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labAnticipoOff.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labAnticipoOff.Location = New System.Drawing.Point(12, 431)
        Me.labAnticipoOff.Name = "labAnticipoOff"
        Me.labAnticipoOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labAnticipoOff.Size = New System.Drawing.Size(262, 21)
        Me.labAnticipoOff.TabIndex = 87
        Me.labAnticipoOff.Text = "Anticipo Off Alta Pressione"
        Me.labAnticipoOff.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labPressioneDiTaglio
        '
        Me.labPressioneDiTaglio.BackColor = System.Drawing.SystemColors.GrayText
        Me.labPressioneDiTaglio.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPressioneDiTaglio.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labPressioneDiTaglio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labPressioneDiTaglio.Location = New System.Drawing.Point(12, 350)
        Me.labPressioneDiTaglio.Name = "labPressioneDiTaglio"
        Me.labPressioneDiTaglio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPressioneDiTaglio.Size = New System.Drawing.Size(262, 21)
        Me.labPressioneDiTaglio.TabIndex = 86
        Me.labPressioneDiTaglio.Text = "Pressione di taglio"
        Me.labPressioneDiTaglio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.GrayText
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(238, 460)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(472, 21)
        Me.Label1.TabIndex = 95
        Me.Label1.Text = "---------1 ------------ 2 -------------3 -------------4 -------------5 ------"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.GrayText
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(716, 485)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(71, 21)
        Me.Label2.TabIndex = 96
        Me.Label2.Text = "mm/mim"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.GrayText
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(716, 537)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(71, 21)
        Me.Label3.TabIndex = 97
        Me.Label3.Text = "mm"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbTipoInizioTaglio
        '
        Me.cbTipoInizioTaglio.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoInizioTaglio.FormattingEnabled = True
        Me.cbTipoInizioTaglio.Items.AddRange(New Object() {"Pressione Fissa", "Con Foratura Dinamica", "Con Tempi di Sosta"})
        Me.cbTipoInizioTaglio.Location = New System.Drawing.Point(371, 48)
        Me.cbTipoInizioTaglio.Name = "cbTipoInizioTaglio"
        Me.cbTipoInizioTaglio.Size = New System.Drawing.Size(264, 31)
        Me.cbTipoInizioTaglio.TabIndex = 30
        Me.cbTipoInizioTaglio.Text = "Con Foratura Dinamica"
        '
        'labAbrasivo
        '
        Me.labAbrasivo.BackColor = System.Drawing.SystemColors.GrayText
        Me.labAbrasivo.Cursor = System.Windows.Forms.Cursors.Default
        Me.labAbrasivo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labAbrasivo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labAbrasivo.Location = New System.Drawing.Point(76, 313)
        Me.labAbrasivo.Name = "labAbrasivo"
        Me.labAbrasivo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labAbrasivo.Size = New System.Drawing.Size(289, 21)
        Me.labAbrasivo.TabIndex = 100
        Me.labAbrasivo.Text = "Abrasivo"
        Me.labAbrasivo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbAbrasivo
        '
        Me.cbAbrasivo.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAbrasivo.FormattingEnabled = True
        Me.cbAbrasivo.Items.AddRange(New Object() {"Da Codice ISO", "Bassa Pressione", "Alta Pressione"})
        Me.cbAbrasivo.Location = New System.Drawing.Point(371, 303)
        Me.cbAbrasivo.Name = "cbAbrasivo"
        Me.cbAbrasivo.Size = New System.Drawing.Size(264, 31)
        Me.cbAbrasivo.TabIndex = 34
        Me.cbAbrasivo.Text = "Da Codice ISO"
        '
        'frmConForaturaDinamica
        '
        Me.frmConForaturaDinamica.Controls.Add(Me.Label11)
        Me.frmConForaturaDinamica.Controls.Add(Me.Label10)
        Me.frmConForaturaDinamica.Controls.Add(Me.labValoreVelocita)
        Me.frmConForaturaDinamica.Controls.Add(Me.labValoreRaggio)
        Me.frmConForaturaDinamica.Controls.Add(Me.labGiriAltaPressione)
        Me.frmConForaturaDinamica.Controls.Add(Me.labGiriBassaPressione)
        Me.frmConForaturaDinamica.Controls.Add(Me.txtValoreVelocita)
        Me.frmConForaturaDinamica.Controls.Add(Me.txtValoreRaggio)
        Me.frmConForaturaDinamica.Controls.Add(Me.txtGiriAltaPressione)
        Me.frmConForaturaDinamica.Controls.Add(Me.txtGiriBassaPressione)
        Me.frmConForaturaDinamica.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmConForaturaDinamica.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frmConForaturaDinamica.Location = New System.Drawing.Point(12, 148)
        Me.frmConForaturaDinamica.Name = "frmConForaturaDinamica"
        Me.frmConForaturaDinamica.Size = New System.Drawing.Size(771, 80)
        Me.frmConForaturaDinamica.TabIndex = 110
        Me.frmConForaturaDinamica.TabStop = False
        Me.frmConForaturaDinamica.Text = "Con Foratura Dinamica"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.GrayText
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label11.Location = New System.Drawing.Point(320, 41)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(39, 21)
        Me.Label11.TabIndex = 116
        Me.Label11.Text = "mm"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.GrayText
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label10.Location = New System.Drawing.Point(694, 42)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(52, 21)
        Me.Label10.TabIndex = 115
        Me.Label10.Text = "mm/'"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labValoreVelocita
        '
        Me.labValoreVelocita.BackColor = System.Drawing.SystemColors.GrayText
        Me.labValoreVelocita.Cursor = System.Windows.Forms.Cursors.Default
        Me.labValoreVelocita.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labValoreVelocita.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labValoreVelocita.Location = New System.Drawing.Point(384, 41)
        Me.labValoreVelocita.Name = "labValoreVelocita"
        Me.labValoreVelocita.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labValoreVelocita.Size = New System.Drawing.Size(239, 21)
        Me.labValoreVelocita.TabIndex = 114
        Me.labValoreVelocita.Text = "Valore Velocità"
        Me.labValoreVelocita.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labValoreRaggio
        '
        Me.labValoreRaggio.BackColor = System.Drawing.SystemColors.GrayText
        Me.labValoreRaggio.Cursor = System.Windows.Forms.Cursors.Default
        Me.labValoreRaggio.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labValoreRaggio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labValoreRaggio.Location = New System.Drawing.Point(8, 41)
        Me.labValoreRaggio.Name = "labValoreRaggio"
        Me.labValoreRaggio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labValoreRaggio.Size = New System.Drawing.Size(239, 21)
        Me.labValoreRaggio.TabIndex = 113
        Me.labValoreRaggio.Text = "Valore Raggio"
        Me.labValoreRaggio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labGiriAltaPressione
        '
        Me.labGiriAltaPressione.BackColor = System.Drawing.SystemColors.GrayText
        Me.labGiriAltaPressione.Cursor = System.Windows.Forms.Cursors.Default
        Me.labGiriAltaPressione.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labGiriAltaPressione.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labGiriAltaPressione.Location = New System.Drawing.Point(383, 20)
        Me.labGiriAltaPressione.Name = "labGiriAltaPressione"
        Me.labGiriAltaPressione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labGiriAltaPressione.Size = New System.Drawing.Size(239, 21)
        Me.labGiriAltaPressione.TabIndex = 112
        Me.labGiriAltaPressione.Text = "Valore Giri Alta Pressione"
        Me.labGiriAltaPressione.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labGiriBassaPressione
        '
        Me.labGiriBassaPressione.BackColor = System.Drawing.SystemColors.GrayText
        Me.labGiriBassaPressione.Cursor = System.Windows.Forms.Cursors.Default
        Me.labGiriBassaPressione.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labGiriBassaPressione.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labGiriBassaPressione.Location = New System.Drawing.Point(8, 20)
        Me.labGiriBassaPressione.Name = "labGiriBassaPressione"
        Me.labGiriBassaPressione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labGiriBassaPressione.Size = New System.Drawing.Size(239, 21)
        Me.labGiriBassaPressione.TabIndex = 111
        Me.labGiriBassaPressione.Text = "Valore Giri Bassa Pressione"
        Me.labGiriBassaPressione.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtValoreVelocita
        '
        Me.txtValoreVelocita.AcceptsReturn = True
        Me.txtValoreVelocita.BackColor = System.Drawing.SystemColors.Window
        Me.txtValoreVelocita.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtValoreVelocita.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValoreVelocita.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValoreVelocita.Location = New System.Drawing.Point(629, 41)
        Me.txtValoreVelocita.MaxLength = 0
        Me.txtValoreVelocita.Name = "txtValoreVelocita"
        Me.txtValoreVelocita.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtValoreVelocita.Size = New System.Drawing.Size(64, 22)
        Me.txtValoreVelocita.TabIndex = 4
        Me.txtValoreVelocita.Text = "0"
        Me.txtValoreVelocita.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValoreRaggio
        '
        Me.txtValoreRaggio.AcceptsReturn = True
        Me.txtValoreRaggio.BackColor = System.Drawing.SystemColors.Window
        Me.txtValoreRaggio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtValoreRaggio.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValoreRaggio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValoreRaggio.Location = New System.Drawing.Point(253, 40)
        Me.txtValoreRaggio.MaxLength = 0
        Me.txtValoreRaggio.Name = "txtValoreRaggio"
        Me.txtValoreRaggio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtValoreRaggio.Size = New System.Drawing.Size(64, 22)
        Me.txtValoreRaggio.TabIndex = 3
        Me.txtValoreRaggio.Text = "0"
        Me.txtValoreRaggio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGiriAltaPressione
        '
        Me.txtGiriAltaPressione.AcceptsReturn = True
        Me.txtGiriAltaPressione.BackColor = System.Drawing.SystemColors.Window
        Me.txtGiriAltaPressione.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGiriAltaPressione.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGiriAltaPressione.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGiriAltaPressione.Location = New System.Drawing.Point(628, 18)
        Me.txtGiriAltaPressione.MaxLength = 0
        Me.txtGiriAltaPressione.Name = "txtGiriAltaPressione"
        Me.txtGiriAltaPressione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGiriAltaPressione.Size = New System.Drawing.Size(64, 22)
        Me.txtGiriAltaPressione.TabIndex = 2
        Me.txtGiriAltaPressione.Text = "0"
        Me.txtGiriAltaPressione.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGiriBassaPressione
        '
        Me.txtGiriBassaPressione.AcceptsReturn = True
        Me.txtGiriBassaPressione.BackColor = System.Drawing.SystemColors.Window
        Me.txtGiriBassaPressione.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGiriBassaPressione.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGiriBassaPressione.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGiriBassaPressione.Location = New System.Drawing.Point(253, 18)
        Me.txtGiriBassaPressione.MaxLength = 0
        Me.txtGiriBassaPressione.Name = "txtGiriBassaPressione"
        Me.txtGiriBassaPressione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGiriBassaPressione.Size = New System.Drawing.Size(64, 22)
        Me.txtGiriBassaPressione.TabIndex = 1
        Me.txtGiriBassaPressione.Text = "0"
        Me.txtGiriBassaPressione.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frmConTempiDiSosta
        '
        Me.frmConTempiDiSosta.Controls.Add(Me.Label14)
        Me.frmConTempiDiSosta.Controls.Add(Me.Label13)
        Me.frmConTempiDiSosta.Controls.Add(Me.labSostaAltaPressione)
        Me.frmConTempiDiSosta.Controls.Add(Me.labSostaBassaPressione)
        Me.frmConTempiDiSosta.Controls.Add(Me.txtSostaAltaPressione)
        Me.frmConTempiDiSosta.Controls.Add(Me.txtSostaBassaPressione)
        Me.frmConTempiDiSosta.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmConTempiDiSosta.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frmConTempiDiSosta.Location = New System.Drawing.Point(12, 245)
        Me.frmConTempiDiSosta.Name = "frmConTempiDiSosta"
        Me.frmConTempiDiSosta.Size = New System.Drawing.Size(769, 51)
        Me.frmConTempiDiSosta.TabIndex = 111
        Me.frmConTempiDiSosta.TabStop = False
        Me.frmConTempiDiSosta.Text = "Con Tempi di Sosta"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.GrayText
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label14.Location = New System.Drawing.Point(696, 22)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(50, 21)
        Me.Label14.TabIndex = 118
        Me.Label14.Text = "sec"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.GrayText
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label13.Location = New System.Drawing.Point(320, 22)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(50, 21)
        Me.Label13.TabIndex = 117
        Me.Label13.Text = "sec"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labSostaAltaPressione
        '
        Me.labSostaAltaPressione.BackColor = System.Drawing.SystemColors.GrayText
        Me.labSostaAltaPressione.Cursor = System.Windows.Forms.Cursors.Default
        Me.labSostaAltaPressione.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labSostaAltaPressione.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labSostaAltaPressione.Location = New System.Drawing.Point(383, 22)
        Me.labSostaAltaPressione.Name = "labSostaAltaPressione"
        Me.labSostaAltaPressione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labSostaAltaPressione.Size = New System.Drawing.Size(239, 21)
        Me.labSostaAltaPressione.TabIndex = 116
        Me.labSostaAltaPressione.Text = "Sosta in Alta Pressione"
        Me.labSostaAltaPressione.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labSostaBassaPressione
        '
        Me.labSostaBassaPressione.BackColor = System.Drawing.SystemColors.GrayText
        Me.labSostaBassaPressione.Cursor = System.Windows.Forms.Cursors.Default
        Me.labSostaBassaPressione.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labSostaBassaPressione.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labSostaBassaPressione.Location = New System.Drawing.Point(8, 22)
        Me.labSostaBassaPressione.Name = "labSostaBassaPressione"
        Me.labSostaBassaPressione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labSostaBassaPressione.Size = New System.Drawing.Size(239, 21)
        Me.labSostaBassaPressione.TabIndex = 115
        Me.labSostaBassaPressione.Text = "Sosta in Bassa Pressione"
        Me.labSostaBassaPressione.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSostaAltaPressione
        '
        Me.txtSostaAltaPressione.AcceptsReturn = True
        Me.txtSostaAltaPressione.BackColor = System.Drawing.SystemColors.Window
        Me.txtSostaAltaPressione.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSostaAltaPressione.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSostaAltaPressione.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSostaAltaPressione.Location = New System.Drawing.Point(628, 21)
        Me.txtSostaAltaPressione.MaxLength = 0
        Me.txtSostaAltaPressione.Name = "txtSostaAltaPressione"
        Me.txtSostaAltaPressione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSostaAltaPressione.Size = New System.Drawing.Size(64, 22)
        Me.txtSostaAltaPressione.TabIndex = 6
        Me.txtSostaAltaPressione.Text = "0"
        Me.txtSostaAltaPressione.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSostaBassaPressione
        '
        Me.txtSostaBassaPressione.AcceptsReturn = True
        Me.txtSostaBassaPressione.BackColor = System.Drawing.SystemColors.Window
        Me.txtSostaBassaPressione.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSostaBassaPressione.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSostaBassaPressione.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSostaBassaPressione.Location = New System.Drawing.Point(257, 21)
        Me.txtSostaBassaPressione.MaxLength = 0
        Me.txtSostaBassaPressione.Name = "txtSostaBassaPressione"
        Me.txtSostaBassaPressione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSostaBassaPressione.Size = New System.Drawing.Size(64, 22)
        Me.txtSostaBassaPressione.TabIndex = 5
        Me.txtSostaBassaPressione.Text = "0"
        Me.txtSostaBassaPressione.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'labQualita
        '
        Me.labQualita.BackColor = System.Drawing.SystemColors.GrayText
        Me.labQualita.Cursor = System.Windows.Forms.Cursors.Default
        Me.labQualita.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQualita.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labQualita.Location = New System.Drawing.Point(11, 460)
        Me.labQualita.Name = "labQualita"
        Me.labQualita.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labQualita.Size = New System.Drawing.Size(226, 21)
        Me.labQualita.TabIndex = 112
        Me.labQualita.Text = "Qualità"
        Me.labQualita.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmPressioneFissa
        '
        Me.frmPressioneFissa.Controls.Add(Me.rbAltaPressione)
        Me.frmPressioneFissa.Controls.Add(Me.rbBassaPressione)
        Me.frmPressioneFissa.Controls.Add(Me.rbCodiceISO)
        Me.frmPressioneFissa.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmPressioneFissa.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frmPressioneFissa.Location = New System.Drawing.Point(12, 93)
        Me.frmPressioneFissa.Name = "frmPressioneFissa"
        Me.frmPressioneFissa.Size = New System.Drawing.Size(771, 37)
        Me.frmPressioneFissa.TabIndex = 113
        Me.frmPressioneFissa.TabStop = False
        Me.frmPressioneFissa.Text = "Pressione Fissa"
        '
        'rbAltaPressione
        '
        Me.rbAltaPressione.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbAltaPressione.ForeColor = System.Drawing.SystemColors.WindowText
        Me.rbAltaPressione.Location = New System.Drawing.Point(543, 14)
        Me.rbAltaPressione.Name = "rbAltaPressione"
        Me.rbAltaPressione.Size = New System.Drawing.Size(218, 18)
        Me.rbAltaPressione.TabIndex = 33
        Me.rbAltaPressione.TabStop = True
        Me.rbAltaPressione.Text = "Alta Pressione"
        Me.rbAltaPressione.UseVisualStyleBackColor = True
        '
        'rbBassaPressione
        '
        Me.rbBassaPressione.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbBassaPressione.ForeColor = System.Drawing.SystemColors.WindowText
        Me.rbBassaPressione.Location = New System.Drawing.Point(285, 14)
        Me.rbBassaPressione.Name = "rbBassaPressione"
        Me.rbBassaPressione.Size = New System.Drawing.Size(218, 18)
        Me.rbBassaPressione.TabIndex = 32
        Me.rbBassaPressione.TabStop = True
        Me.rbBassaPressione.Text = "Bassa Pressione"
        Me.rbBassaPressione.UseVisualStyleBackColor = True
        '
        'rbCodiceISO
        '
        Me.rbCodiceISO.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCodiceISO.ForeColor = System.Drawing.SystemColors.WindowText
        Me.rbCodiceISO.Location = New System.Drawing.Point(9, 13)
        Me.rbCodiceISO.Name = "rbCodiceISO"
        Me.rbCodiceISO.Size = New System.Drawing.Size(218, 18)
        Me.rbCodiceISO.TabIndex = 31
        Me.rbCodiceISO.TabStop = True
        Me.rbCodiceISO.Text = "Da Codice ISO"
        Me.rbCodiceISO.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.GrayText
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label16.Location = New System.Drawing.Point(340, 350)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(57, 21)
        Me.Label16.TabIndex = 118
        Me.Label16.Text = "bar"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.GrayText
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label17.Location = New System.Drawing.Point(340, 377)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(57, 21)
        Me.Label17.TabIndex = 119
        Me.Label17.Text = "gr/min"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.GrayText
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label18.Location = New System.Drawing.Point(340, 404)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(57, 21)
        Me.Label18.TabIndex = 120
        Me.Label18.Text = "gr/min"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.GrayText
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label19.Location = New System.Drawing.Point(340, 431)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(57, 21)
        Me.Label19.TabIndex = 121
        Me.Label19.Text = "mm"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.GrayText
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label20.Location = New System.Drawing.Point(730, 350)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(57, 21)
        Me.Label20.TabIndex = 122
        Me.Label20.Text = "sec"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.GrayText
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label21.Location = New System.Drawing.Point(730, 404)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(57, 21)
        Me.Label21.TabIndex = 123
        Me.Label21.Text = "mm"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.GrayText
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label22.Location = New System.Drawing.Point(730, 377)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(57, 21)
        Me.Label22.TabIndex = 124
        Me.Label22.Text = "mm"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labMateriale
        '
        Me.labMateriale.BackColor = System.Drawing.SystemColors.GrayText
        Me.labMateriale.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.labMateriale.Cursor = System.Windows.Forms.Cursors.Default
        Me.labMateriale.Font = New System.Drawing.Font("Lucida Bright", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labMateriale.ForeColor = System.Drawing.Color.White
        Me.labMateriale.Location = New System.Drawing.Point(12, 8)
        Me.labMateriale.Name = "labMateriale"
        Me.labMateriale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labMateriale.Size = New System.Drawing.Size(279, 28)
        Me.labMateriale.TabIndex = 125
        Me.labMateriale.Text = "_MARMO"
        Me.labMateriale.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labSpessore
        '
        Me.labSpessore.BackColor = System.Drawing.SystemColors.GrayText
        Me.labSpessore.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.labSpessore.Cursor = System.Windows.Forms.Cursors.Default
        Me.labSpessore.Font = New System.Drawing.Font("Lucida Bright", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labSpessore.ForeColor = System.Drawing.Color.White
        Me.labSpessore.Location = New System.Drawing.Point(291, 8)
        Me.labSpessore.Name = "labSpessore"
        Me.labSpessore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labSpessore.Size = New System.Drawing.Size(247, 28)
        Me.labSpessore.TabIndex = 126
        Me.labSpessore.Text = "_123mm"
        Me.labSpessore.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labProcesso
        '
        Me.labProcesso.BackColor = System.Drawing.SystemColors.GrayText
        Me.labProcesso.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.labProcesso.Cursor = System.Windows.Forms.Cursors.Default
        Me.labProcesso.Font = New System.Drawing.Font("Lucida Bright", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labProcesso.ForeColor = System.Drawing.Color.White
        Me.labProcesso.Location = New System.Drawing.Point(538, 8)
        Me.labProcesso.Name = "labProcesso"
        Me.labProcesso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labProcesso.Size = New System.Drawing.Size(247, 28)
        Me.labProcesso.TabIndex = 127
        Me.labProcesso.Text = "_H30291"
        Me.labProcesso.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmWizardDati_WaterJet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GrayText
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.ControlBox = False
        Me.Controls.Add(Me.labProcesso)
        Me.Controls.Add(Me.labSpessore)
        Me.Controls.Add(Me.labMateriale)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.frmPressioneFissa)
        Me.Controls.Add(Me.labQualita)
        Me.Controls.Add(Me.frmConTempiDiSosta)
        Me.Controls.Add(Me.frmConForaturaDinamica)
        Me.Controls.Add(Me.cbAbrasivo)
        Me.Controls.Add(Me.labAbrasivo)
        Me.Controls.Add(Me.cbTipoInizioTaglio)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.labAttesaScarico)
        Me.Controls.Add(Me.txtAttesaScarico)
        Me.Controls.Add(Me.txtVelocitaInUscita)
        Me.Controls.Add(Me.txtAnticipoRallentamento)
        Me.Controls.Add(Me.txtPressioneDiTaglio)
        Me.Controls.Add(Me.txtAnticipoOff)
        Me.Controls.Add(Me.txtQuantitaAbrasivoBassa)
        Me.Controls.Add(Me.txtQuantitaAbrasivoAlta)
        Me.Controls.Add(Me.txtKerf)
        Me.Controls.Add(Me.labTipoInizioTaglio)
        Me.Controls.Add(Me.labVelocitaInUscita)
        Me.Controls.Add(Me.labAnticipoRallentamento)
        Me.Controls.Add(Me.labKerf)
        Me.Controls.Add(Me.labQuantitaAbrasivoAlta)
        Me.Controls.Add(Me.labQuantitaAbrasivoBassa)
        Me.Controls.Add(Me.labAnticipoOff)
        Me.Controls.Add(Me.labPressioneDiTaglio)
        Me.Controls.Add(Me.txtSpazioAccQ1)
        Me.Controls.Add(Me.txtSpazioAccQ2)
        Me.Controls.Add(Me.txtSpazioAccQ3)
        Me.Controls.Add(Me.txtSpazioAccQ4)
        Me.Controls.Add(Me.txtSpazioAccQ5)
        Me.Controls.Add(Me.txtVelocitaRaggioQ1)
        Me.Controls.Add(Me.txtVelocitaRaggioQ2)
        Me.Controls.Add(Me.txtVelocitaRaggioQ3)
        Me.Controls.Add(Me.txtVelocitaRaggioQ4)
        Me.Controls.Add(Me.txtVelocitaRaggioQ5)
        Me.Controls.Add(Me.txtVelocitaQ1)
        Me.Controls.Add(Me.txtVelocitaQ2)
        Me.Controls.Add(Me.txtVelocitaQ3)
        Me.Controls.Add(Me.txtVelocitaQ4)
        Me.Controls.Add(Me.txtVelocitaQ5)
        Me.Controls.Add(Me.butChiudi)
        Me.Controls.Add(Me.butSalvaDb)
        Me.Controls.Add(Me.butSpessoreNEXT)
        Me.Controls.Add(Me.butSpessorePREV)
        Me.Controls.Add(Me.labVelocitaSuRaggio)
        Me.Controls.Add(Me.labVelocitaTaglio)
        Me.Controls.Add(Me.labAccelerazioneAssi)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(1, 1)
        Me.MaximizeBox = False
        Me.Name = "frmWizardDati_WaterJet"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.frmConForaturaDinamica.ResumeLayout(False)
        Me.frmConForaturaDinamica.PerformLayout()
        Me.frmConTempiDiSosta.ResumeLayout(False)
        Me.frmConTempiDiSosta.PerformLayout()
        Me.frmPressioneFissa.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
