Partial Class frmWaterJet
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWaterJet))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.butLaser = New System.Windows.Forms.Button()
        Me.frmProcesso = New System.Windows.Forms.GroupBox()
        Me.txtProcesso = New System.Windows.Forms.TextBox()
        Me.txtSpessore = New System.Windows.Forms.TextBox()
        Me.txtMateriale = New System.Windows.Forms.TextBox()
        Me.labFunzioneH = New System.Windows.Forms.Label()
        Me.labMateriale = New System.Windows.Forms.Label()
        Me.labSpessore = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Picture1 = New System.Windows.Forms.PictureBox()
        Me.butInviaDati = New System.Windows.Forms.Button()
        Me.butOssiTaglio = New System.Windows.Forms.Button()
        Me.butWaterJet = New System.Windows.Forms.Button()
        Me.butPlasma = New System.Windows.Forms.Button()
        Me.butF5 = New System.Windows.Forms.Button()
        Me.frmDatiGenerali = New System.Windows.Forms.GroupBox()
        Me.labAttesaScarico = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtAttesaScarico = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtVelocitaSuRaggio = New System.Windows.Forms.TextBox()
        Me.txtAccelerazioneAssi = New System.Windows.Forms.TextBox()
        Me.txtVelocitaTaglio = New System.Windows.Forms.TextBox()
        Me.txtVelocitaInUscita = New System.Windows.Forms.TextBox()
        Me.butParameter = New System.Windows.Forms.Button()
        Me.txtTipoInizioTaglio = New System.Windows.Forms.TextBox()
        Me.txtAnticipoRallentamento = New System.Windows.Forms.TextBox()
        Me.txtQualitaTaglio = New System.Windows.Forms.TextBox()
        Me.txtPressioneDiTaglio = New System.Windows.Forms.TextBox()
        Me.txtAnticipoOff = New System.Windows.Forms.TextBox()
        Me.txtAbrasivo = New System.Windows.Forms.TextBox()
        Me.txtQuantitaAbrasivoBassa = New System.Windows.Forms.TextBox()
        Me.txtQuantitaAbrasivoAlta = New System.Windows.Forms.TextBox()
        Me.txtKerf = New System.Windows.Forms.TextBox()
        Me.labTipoInizioTaglio = New System.Windows.Forms.Label()
        Me.labVelocitaInUscita = New System.Windows.Forms.Label()
        Me.labAnticipoRallentamento = New System.Windows.Forms.Label()
        Me.labVelocitaSuRaggio = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.labKerf = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.labQuantitaAbrasivoAlta = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.labQuantitaAbrasivoBassa = New System.Windows.Forms.Label()
        Me.labAbrasivo = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.labAnticipoOff = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.labPressioneDiTaglio = New System.Windows.Forms.Label()
        Me.labQualitaTaglio = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.labAccelerazioneAssi = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.labVelocitaTaglio = New System.Windows.Forms.Label()
        Me.stbWaterJet = New System.Windows.Forms.StatusStrip()
        Me.stbWaterJet_Panel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.stbWaterJet_Panel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.stbWaterJet_Panel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.butSalva = New System.Windows.Forms.Button()
        Me.butManageDB = New System.Windows.Forms.Button()
        Me.butF4 = New System.Windows.Forms.Button()
        Me.butFactory = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.labTitolo = New System.Windows.Forms.Label()
        Me.frmProcesso.SuspendLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmDatiGenerali.SuspendLayout()
        Me.stbWaterJet.SuspendLayout()
        Me.SuspendLayout()
        '
        'butLaser
        '
        Me.butLaser.BackColor = System.Drawing.SystemColors.Control
        Me.butLaser.Cursor = System.Windows.Forms.Cursors.Default
        Me.butLaser.Enabled = False
        Me.butLaser.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butLaser.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butLaser.Location = New System.Drawing.Point(636, 528)
        Me.butLaser.Name = "butLaser"
        Me.butLaser.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butLaser.Size = New System.Drawing.Size(79, 41)
        Me.butLaser.TabIndex = 57
        Me.butLaser.Text = "&Laser"
        Me.butLaser.UseVisualStyleBackColor = False
        '
        'frmProcesso
        '
        Me.frmProcesso.BackColor = System.Drawing.SystemColors.Control
        Me.frmProcesso.Controls.Add(Me.txtProcesso)
        Me.frmProcesso.Controls.Add(Me.txtSpessore)
        Me.frmProcesso.Controls.Add(Me.txtMateriale)
        Me.frmProcesso.Controls.Add(Me.labFunzioneH)
        Me.frmProcesso.Controls.Add(Me.labMateriale)
        Me.frmProcesso.Controls.Add(Me.labSpessore)
        Me.frmProcesso.Controls.Add(Me.Label12)
        Me.frmProcesso.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmProcesso.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.frmProcesso.Location = New System.Drawing.Point(6, 447)
        Me.frmProcesso.Name = "frmProcesso"
        Me.frmProcesso.Padding = New System.Windows.Forms.Padding(0)
        Me.frmProcesso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmProcesso.Size = New System.Drawing.Size(787, 75)
        Me.frmProcesso.TabIndex = 48
        Me.frmProcesso.TabStop = False
        Me.frmProcesso.Text = "Selezione Processo"
        '
        'txtProcesso
        '
        Me.txtProcesso.AcceptsReturn = True
        Me.txtProcesso.BackColor = System.Drawing.SystemColors.Window
        Me.txtProcesso.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtProcesso.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProcesso.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtProcesso.Location = New System.Drawing.Point(117, 45)
        Me.txtProcesso.MaxLength = 0
        Me.txtProcesso.Name = "txtProcesso"
        Me.txtProcesso.ReadOnly = True
        Me.txtProcesso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtProcesso.Size = New System.Drawing.Size(110, 27)
        Me.txtProcesso.TabIndex = 24
        Me.txtProcesso.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSpessore
        '
        Me.txtSpessore.AcceptsReturn = True
        Me.txtSpessore.BackColor = System.Drawing.SystemColors.Window
        Me.txtSpessore.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpessore.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpessore.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSpessore.Location = New System.Drawing.Point(643, 15)
        Me.txtSpessore.MaxLength = 0
        Me.txtSpessore.Name = "txtSpessore"
        Me.txtSpessore.ReadOnly = True
        Me.txtSpessore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSpessore.Size = New System.Drawing.Size(99, 27)
        Me.txtSpessore.TabIndex = 25
        Me.txtSpessore.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMateriale
        '
        Me.txtMateriale.AcceptsReturn = True
        Me.txtMateriale.BackColor = System.Drawing.SystemColors.Window
        Me.txtMateriale.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMateriale.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMateriale.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMateriale.Location = New System.Drawing.Point(117, 15)
        Me.txtMateriale.MaxLength = 0
        Me.txtMateriale.Name = "txtMateriale"
        Me.txtMateriale.ReadOnly = True
        Me.txtMateriale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMateriale.Size = New System.Drawing.Size(397, 27)
        Me.txtMateriale.TabIndex = 23
        '
        'labFunzioneH
        '
        Me.labFunzioneH.BackColor = System.Drawing.SystemColors.Control
        Me.labFunzioneH.Cursor = System.Windows.Forms.Cursors.Default
        Me.labFunzioneH.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labFunzioneH.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labFunzioneH.Location = New System.Drawing.Point(6, 52)
        Me.labFunzioneH.Name = "labFunzioneH"
        Me.labFunzioneH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labFunzioneH.Size = New System.Drawing.Size(105, 20)
        Me.labFunzioneH.TabIndex = 56
        Me.labFunzioneH.Text = "Funzione H"
        Me.labFunzioneH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labMateriale
        '
        Me.labMateriale.BackColor = System.Drawing.SystemColors.Control
        Me.labMateriale.Cursor = System.Windows.Forms.Cursors.Default
        Me.labMateriale.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labMateriale.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labMateriale.Location = New System.Drawing.Point(6, 22)
        Me.labMateriale.Name = "labMateriale"
        Me.labMateriale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labMateriale.Size = New System.Drawing.Size(105, 20)
        Me.labMateriale.TabIndex = 51
        Me.labMateriale.Text = "Materiale"
        Me.labMateriale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labSpessore
        '
        Me.labSpessore.BackColor = System.Drawing.SystemColors.Control
        Me.labSpessore.Cursor = System.Windows.Forms.Cursors.Default
        Me.labSpessore.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labSpessore.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labSpessore.Location = New System.Drawing.Point(520, 22)
        Me.labSpessore.Name = "labSpessore"
        Me.labSpessore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labSpessore.Size = New System.Drawing.Size(119, 20)
        Me.labSpessore.TabIndex = 50
        Me.labSpessore.Text = "Spessore"
        Me.labSpessore.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(742, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(41, 20)
        Me.Label12.TabIndex = 49
        Me.Label12.Text = "mm"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.Image = My.Resources.Resources.LogoNew
        Me.Picture1.Location = New System.Drawing.Point(4, 13)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(64, 32)
        Me.Picture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture1.TabIndex = 46
        Me.Picture1.TabStop = False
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
        Me.butInviaDati.TabIndex = 8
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
        Me.butOssiTaglio.TabIndex = 6
        Me.butOssiTaglio.Text = "&OssiTaglio"
        Me.butOssiTaglio.UseVisualStyleBackColor = False
        '
        'butWaterJet
        '
        Me.butWaterJet.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.butWaterJet.Cursor = System.Windows.Forms.Cursors.Default
        Me.butWaterJet.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butWaterJet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butWaterJet.Location = New System.Drawing.Point(557, 528)
        Me.butWaterJet.Name = "butWaterJet"
        Me.butWaterJet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butWaterJet.Size = New System.Drawing.Size(79, 41)
        Me.butWaterJet.TabIndex = 7
        Me.butWaterJet.Text = "&WaterJet"
        Me.butWaterJet.UseVisualStyleBackColor = False
        '
        'butPlasma
        '
        Me.butPlasma.BackColor = System.Drawing.SystemColors.Control
        Me.butPlasma.Cursor = System.Windows.Forms.Cursors.Default
        Me.butPlasma.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butPlasma.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butPlasma.Location = New System.Drawing.Point(399, 528)
        Me.butPlasma.Name = "butPlasma"
        Me.butPlasma.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butPlasma.Size = New System.Drawing.Size(79, 41)
        Me.butPlasma.TabIndex = 5
        Me.butPlasma.Text = "&Plasma"
        Me.butPlasma.UseVisualStyleBackColor = False
        '
        'butF5
        '
        Me.butF5.BackColor = System.Drawing.SystemColors.Control
        Me.butF5.Cursor = System.Windows.Forms.Cursors.Default
        Me.butF5.Enabled = False
        Me.butF5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butF5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butF5.Location = New System.Drawing.Point(320, 528)
        Me.butF5.Name = "butF5"
        Me.butF5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butF5.Size = New System.Drawing.Size(79, 41)
        Me.butF5.TabIndex = 4
        Me.butF5.UseVisualStyleBackColor = False
        '
        'frmDatiGenerali
        '
        Me.frmDatiGenerali.BackColor = System.Drawing.SystemColors.Control
        Me.frmDatiGenerali.Controls.Add(Me.labAttesaScarico)
        Me.frmDatiGenerali.Controls.Add(Me.Label6)
        Me.frmDatiGenerali.Controls.Add(Me.txtAttesaScarico)
        Me.frmDatiGenerali.Controls.Add(Me.Label5)
        Me.frmDatiGenerali.Controls.Add(Me.txtVelocitaSuRaggio)
        Me.frmDatiGenerali.Controls.Add(Me.txtAccelerazioneAssi)
        Me.frmDatiGenerali.Controls.Add(Me.txtVelocitaTaglio)
        Me.frmDatiGenerali.Controls.Add(Me.txtVelocitaInUscita)
        Me.frmDatiGenerali.Controls.Add(Me.butParameter)
        Me.frmDatiGenerali.Controls.Add(Me.txtTipoInizioTaglio)
        Me.frmDatiGenerali.Controls.Add(Me.txtAnticipoRallentamento)
        Me.frmDatiGenerali.Controls.Add(Me.txtQualitaTaglio)
        Me.frmDatiGenerali.Controls.Add(Me.txtPressioneDiTaglio)
        Me.frmDatiGenerali.Controls.Add(Me.txtAnticipoOff)
        Me.frmDatiGenerali.Controls.Add(Me.txtAbrasivo)
        Me.frmDatiGenerali.Controls.Add(Me.txtQuantitaAbrasivoBassa)
        Me.frmDatiGenerali.Controls.Add(Me.txtQuantitaAbrasivoAlta)
        Me.frmDatiGenerali.Controls.Add(Me.txtKerf)
        Me.frmDatiGenerali.Controls.Add(Me.labTipoInizioTaglio)
        Me.frmDatiGenerali.Controls.Add(Me.labVelocitaInUscita)
        Me.frmDatiGenerali.Controls.Add(Me.labAnticipoRallentamento)
        Me.frmDatiGenerali.Controls.Add(Me.labVelocitaSuRaggio)
        Me.frmDatiGenerali.Controls.Add(Me.Label21)
        Me.frmDatiGenerali.Controls.Add(Me.labKerf)
        Me.frmDatiGenerali.Controls.Add(Me.Label17)
        Me.frmDatiGenerali.Controls.Add(Me.labQuantitaAbrasivoAlta)
        Me.frmDatiGenerali.Controls.Add(Me.Label15)
        Me.frmDatiGenerali.Controls.Add(Me.labQuantitaAbrasivoBassa)
        Me.frmDatiGenerali.Controls.Add(Me.labAbrasivo)
        Me.frmDatiGenerali.Controls.Add(Me.Label11)
        Me.frmDatiGenerali.Controls.Add(Me.labAnticipoOff)
        Me.frmDatiGenerali.Controls.Add(Me.Label9)
        Me.frmDatiGenerali.Controls.Add(Me.labPressioneDiTaglio)
        Me.frmDatiGenerali.Controls.Add(Me.labQualitaTaglio)
        Me.frmDatiGenerali.Controls.Add(Me.Label3)
        Me.frmDatiGenerali.Controls.Add(Me.labAccelerazioneAssi)
        Me.frmDatiGenerali.Controls.Add(Me.Label1)
        Me.frmDatiGenerali.Controls.Add(Me.labVelocitaTaglio)
        Me.frmDatiGenerali.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmDatiGenerali.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.frmDatiGenerali.Location = New System.Drawing.Point(5, 52)
        Me.frmDatiGenerali.Name = "frmDatiGenerali"
        Me.frmDatiGenerali.Padding = New System.Windows.Forms.Padding(0)
        Me.frmDatiGenerali.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmDatiGenerali.Size = New System.Drawing.Size(790, 395)
        Me.frmDatiGenerali.TabIndex = 27
        Me.frmDatiGenerali.TabStop = False
        Me.frmDatiGenerali.Text = "Dati Generali WaterJet"
        '
        'labAttesaScarico
        '
        Me.labAttesaScarico.BackColor = System.Drawing.SystemColors.Control
        Me.labAttesaScarico.Cursor = System.Windows.Forms.Cursors.Default
        Me.labAttesaScarico.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labAttesaScarico.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labAttesaScarico.Location = New System.Drawing.Point(16, 207)
        Me.labAttesaScarico.Name = "labAttesaScarico"
        Me.labAttesaScarico.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labAttesaScarico.Size = New System.Drawing.Size(359, 21)
        Me.labAttesaScarico.TabIndex = 59
        Me.labAttesaScarico.Text = "32 - Attesa Scarico Alta Pressione"
        Me.labAttesaScarico.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(491, 204)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(278, 21)
        Me.Label6.TabIndex = 58
        Me.Label6.Text = "sec"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAttesaScarico
        '
        Me.txtAttesaScarico.AcceptsReturn = True
        Me.txtAttesaScarico.BackColor = System.Drawing.SystemColors.Window
        Me.txtAttesaScarico.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAttesaScarico.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAttesaScarico.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAttesaScarico.Location = New System.Drawing.Point(381, 201)
        Me.txtAttesaScarico.MaxLength = 0
        Me.txtAttesaScarico.Name = "txtAttesaScarico"
        Me.txtAttesaScarico.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAttesaScarico.Size = New System.Drawing.Size(104, 27)
        Me.txtAttesaScarico.TabIndex = 16
        Me.txtAttesaScarico.Text = "0"
        Me.txtAttesaScarico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(491, 258)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(278, 21)
        Me.Label5.TabIndex = 56
        Me.Label5.Text = "mm"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtVelocitaSuRaggio
        '
        Me.txtVelocitaSuRaggio.AcceptsReturn = True
        Me.txtVelocitaSuRaggio.BackColor = System.Drawing.SystemColors.Window
        Me.txtVelocitaSuRaggio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVelocitaSuRaggio.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVelocitaSuRaggio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVelocitaSuRaggio.Location = New System.Drawing.Point(381, 336)
        Me.txtVelocitaSuRaggio.MaxLength = 0
        Me.txtVelocitaSuRaggio.Name = "txtVelocitaSuRaggio"
        Me.txtVelocitaSuRaggio.ReadOnly = True
        Me.txtVelocitaSuRaggio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVelocitaSuRaggio.Size = New System.Drawing.Size(104, 27)
        Me.txtVelocitaSuRaggio.TabIndex = 21
        Me.txtVelocitaSuRaggio.Text = "0"
        Me.txtVelocitaSuRaggio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAccelerazioneAssi
        '
        Me.txtAccelerazioneAssi.AcceptsReturn = True
        Me.txtAccelerazioneAssi.BackColor = System.Drawing.SystemColors.Window
        Me.txtAccelerazioneAssi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAccelerazioneAssi.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccelerazioneAssi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAccelerazioneAssi.Location = New System.Drawing.Point(381, 363)
        Me.txtAccelerazioneAssi.MaxLength = 0
        Me.txtAccelerazioneAssi.Name = "txtAccelerazioneAssi"
        Me.txtAccelerazioneAssi.ReadOnly = True
        Me.txtAccelerazioneAssi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAccelerazioneAssi.Size = New System.Drawing.Size(104, 27)
        Me.txtAccelerazioneAssi.TabIndex = 22
        Me.txtAccelerazioneAssi.Text = "0"
        Me.txtAccelerazioneAssi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVelocitaTaglio
        '
        Me.txtVelocitaTaglio.AcceptsReturn = True
        Me.txtVelocitaTaglio.BackColor = System.Drawing.SystemColors.Window
        Me.txtVelocitaTaglio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVelocitaTaglio.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVelocitaTaglio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVelocitaTaglio.Location = New System.Drawing.Point(381, 309)
        Me.txtVelocitaTaglio.MaxLength = 0
        Me.txtVelocitaTaglio.Name = "txtVelocitaTaglio"
        Me.txtVelocitaTaglio.ReadOnly = True
        Me.txtVelocitaTaglio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVelocitaTaglio.Size = New System.Drawing.Size(104, 27)
        Me.txtVelocitaTaglio.TabIndex = 20
        Me.txtVelocitaTaglio.Text = "0"
        Me.txtVelocitaTaglio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVelocitaInUscita
        '
        Me.txtVelocitaInUscita.AcceptsReturn = True
        Me.txtVelocitaInUscita.BackColor = System.Drawing.SystemColors.Window
        Me.txtVelocitaInUscita.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVelocitaInUscita.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVelocitaInUscita.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVelocitaInUscita.Location = New System.Drawing.Point(381, 282)
        Me.txtVelocitaInUscita.MaxLength = 0
        Me.txtVelocitaInUscita.Name = "txtVelocitaInUscita"
        Me.txtVelocitaInUscita.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVelocitaInUscita.Size = New System.Drawing.Size(104, 27)
        Me.txtVelocitaInUscita.TabIndex = 19
        Me.txtVelocitaInUscita.Text = "0"
        Me.txtVelocitaInUscita.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'butParameter
        '
        Me.butParameter.BackColor = System.Drawing.SystemColors.Control
        Me.butParameter.Cursor = System.Windows.Forms.Cursors.Default
        Me.butParameter.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butParameter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butParameter.Location = New System.Drawing.Point(592, 40)
        Me.butParameter.Name = "butParameter"
        Me.butParameter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butParameter.Size = New System.Drawing.Size(91, 28)
        Me.butParameter.TabIndex = 55
        Me.butParameter.Text = "&Parameters"
        Me.butParameter.UseVisualStyleBackColor = False
        '
        'txtTipoInizioTaglio
        '
        Me.txtTipoInizioTaglio.AcceptsReturn = True
        Me.txtTipoInizioTaglio.BackColor = System.Drawing.SystemColors.Window
        Me.txtTipoInizioTaglio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTipoInizioTaglio.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoInizioTaglio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTipoInizioTaglio.Location = New System.Drawing.Point(381, 39)
        Me.txtTipoInizioTaglio.MaxLength = 0
        Me.txtTipoInizioTaglio.Name = "txtTipoInizioTaglio"
        Me.txtTipoInizioTaglio.ReadOnly = True
        Me.txtTipoInizioTaglio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTipoInizioTaglio.Size = New System.Drawing.Size(204, 27)
        Me.txtTipoInizioTaglio.TabIndex = 10
        Me.txtTipoInizioTaglio.Text = "0"
        Me.txtTipoInizioTaglio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAnticipoRallentamento
        '
        Me.txtAnticipoRallentamento.AcceptsReturn = True
        Me.txtAnticipoRallentamento.BackColor = System.Drawing.SystemColors.Window
        Me.txtAnticipoRallentamento.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAnticipoRallentamento.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnticipoRallentamento.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAnticipoRallentamento.Location = New System.Drawing.Point(381, 255)
        Me.txtAnticipoRallentamento.MaxLength = 0
        Me.txtAnticipoRallentamento.Name = "txtAnticipoRallentamento"
        Me.txtAnticipoRallentamento.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAnticipoRallentamento.Size = New System.Drawing.Size(104, 27)
        Me.txtAnticipoRallentamento.TabIndex = 18
        Me.txtAnticipoRallentamento.Text = "0"
        Me.txtAnticipoRallentamento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQualitaTaglio
        '
        Me.txtQualitaTaglio.AcceptsReturn = True
        Me.txtQualitaTaglio.BackColor = System.Drawing.SystemColors.Window
        Me.txtQualitaTaglio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtQualitaTaglio.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQualitaTaglio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtQualitaTaglio.Location = New System.Drawing.Point(381, 12)
        Me.txtQualitaTaglio.MaxLength = 0
        Me.txtQualitaTaglio.Name = "txtQualitaTaglio"
        Me.txtQualitaTaglio.ReadOnly = True
        Me.txtQualitaTaglio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtQualitaTaglio.Size = New System.Drawing.Size(204, 27)
        Me.txtQualitaTaglio.TabIndex = 9
        Me.txtQualitaTaglio.Text = "0"
        Me.txtQualitaTaglio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPressioneDiTaglio
        '
        Me.txtPressioneDiTaglio.AcceptsReturn = True
        Me.txtPressioneDiTaglio.BackColor = System.Drawing.SystemColors.Window
        Me.txtPressioneDiTaglio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPressioneDiTaglio.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPressioneDiTaglio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPressioneDiTaglio.Location = New System.Drawing.Point(381, 93)
        Me.txtPressioneDiTaglio.MaxLength = 0
        Me.txtPressioneDiTaglio.Name = "txtPressioneDiTaglio"
        Me.txtPressioneDiTaglio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPressioneDiTaglio.Size = New System.Drawing.Size(104, 27)
        Me.txtPressioneDiTaglio.TabIndex = 12
        Me.txtPressioneDiTaglio.Text = "0"
        Me.txtPressioneDiTaglio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAnticipoOff
        '
        Me.txtAnticipoOff.AcceptsReturn = True
        Me.txtAnticipoOff.BackColor = System.Drawing.SystemColors.Window
        Me.txtAnticipoOff.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAnticipoOff.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnticipoOff.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAnticipoOff.Location = New System.Drawing.Point(381, 174)
        Me.txtAnticipoOff.MaxLength = 0
        Me.txtAnticipoOff.Name = "txtAnticipoOff"
        Me.txtAnticipoOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAnticipoOff.Size = New System.Drawing.Size(104, 27)
        Me.txtAnticipoOff.TabIndex = 15
        Me.txtAnticipoOff.Text = "0"
        Me.txtAnticipoOff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAbrasivo
        '
        Me.txtAbrasivo.AcceptsReturn = True
        Me.txtAbrasivo.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbrasivo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAbrasivo.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbrasivo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAbrasivo.Location = New System.Drawing.Point(381, 66)
        Me.txtAbrasivo.MaxLength = 0
        Me.txtAbrasivo.Name = "txtAbrasivo"
        Me.txtAbrasivo.ReadOnly = True
        Me.txtAbrasivo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAbrasivo.Size = New System.Drawing.Size(204, 27)
        Me.txtAbrasivo.TabIndex = 11
        Me.txtAbrasivo.Text = "0"
        Me.txtAbrasivo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQuantitaAbrasivoBassa
        '
        Me.txtQuantitaAbrasivoBassa.AcceptsReturn = True
        Me.txtQuantitaAbrasivoBassa.BackColor = System.Drawing.SystemColors.Window
        Me.txtQuantitaAbrasivoBassa.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtQuantitaAbrasivoBassa.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuantitaAbrasivoBassa.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtQuantitaAbrasivoBassa.Location = New System.Drawing.Point(381, 120)
        Me.txtQuantitaAbrasivoBassa.MaxLength = 0
        Me.txtQuantitaAbrasivoBassa.Name = "txtQuantitaAbrasivoBassa"
        Me.txtQuantitaAbrasivoBassa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtQuantitaAbrasivoBassa.Size = New System.Drawing.Size(104, 27)
        Me.txtQuantitaAbrasivoBassa.TabIndex = 13
        Me.txtQuantitaAbrasivoBassa.Text = "0"
        Me.txtQuantitaAbrasivoBassa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQuantitaAbrasivoAlta
        '
        Me.txtQuantitaAbrasivoAlta.AcceptsReturn = True
        Me.txtQuantitaAbrasivoAlta.BackColor = System.Drawing.SystemColors.Window
        Me.txtQuantitaAbrasivoAlta.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtQuantitaAbrasivoAlta.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuantitaAbrasivoAlta.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtQuantitaAbrasivoAlta.Location = New System.Drawing.Point(381, 147)
        Me.txtQuantitaAbrasivoAlta.MaxLength = 0
        Me.txtQuantitaAbrasivoAlta.Name = "txtQuantitaAbrasivoAlta"
        Me.txtQuantitaAbrasivoAlta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtQuantitaAbrasivoAlta.Size = New System.Drawing.Size(104, 27)
        Me.txtQuantitaAbrasivoAlta.TabIndex = 14
        Me.txtQuantitaAbrasivoAlta.Text = "0"
        Me.txtQuantitaAbrasivoAlta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKerf
        '
        Me.txtKerf.AcceptsReturn = True
        Me.txtKerf.BackColor = System.Drawing.SystemColors.Window
        Me.txtKerf.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKerf.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKerf.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKerf.Location = New System.Drawing.Point(381, 228)
        Me.txtKerf.MaxLength = 0
        Me.txtKerf.Name = "txtKerf"
        Me.txtKerf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtKerf.Size = New System.Drawing.Size(104, 27)
        Me.txtKerf.TabIndex = 17
        Me.txtKerf.Text = "0"
        Me.txtKerf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'labTipoInizioTaglio
        '
        Me.labTipoInizioTaglio.BackColor = System.Drawing.SystemColors.Control
        Me.labTipoInizioTaglio.Cursor = System.Windows.Forms.Cursors.Default
        Me.labTipoInizioTaglio.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labTipoInizioTaglio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labTipoInizioTaglio.Location = New System.Drawing.Point(19, 41)
        Me.labTipoInizioTaglio.Name = "labTipoInizioTaglio"
        Me.labTipoInizioTaglio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labTipoInizioTaglio.Size = New System.Drawing.Size(359, 21)
        Me.labTipoInizioTaglio.TabIndex = 33
        Me.labTipoInizioTaglio.Text = "1 - Tipo di Inizio Taglio"
        Me.labTipoInizioTaglio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labVelocitaInUscita
        '
        Me.labVelocitaInUscita.BackColor = System.Drawing.SystemColors.Control
        Me.labVelocitaInUscita.Cursor = System.Windows.Forms.Cursors.Default
        Me.labVelocitaInUscita.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labVelocitaInUscita.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labVelocitaInUscita.Location = New System.Drawing.Point(19, 286)
        Me.labVelocitaInUscita.Name = "labVelocitaInUscita"
        Me.labVelocitaInUscita.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labVelocitaInUscita.Size = New System.Drawing.Size(359, 21)
        Me.labVelocitaInUscita.TabIndex = 47
        Me.labVelocitaInUscita.Text = "31 - % Velocità in uscita (vs Vel Q1)"
        Me.labVelocitaInUscita.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labAnticipoRallentamento
        '
        Me.labAnticipoRallentamento.BackColor = System.Drawing.SystemColors.Control
        Me.labAnticipoRallentamento.Cursor = System.Windows.Forms.Cursors.Default
        Me.labAnticipoRallentamento.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labAnticipoRallentamento.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labAnticipoRallentamento.Location = New System.Drawing.Point(19, 258)
        Me.labAnticipoRallentamento.Name = "labAnticipoRallentamento"
        Me.labAnticipoRallentamento.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labAnticipoRallentamento.Size = New System.Drawing.Size(359, 21)
        Me.labAnticipoRallentamento.TabIndex = 52
        Me.labAnticipoRallentamento.Text = "30 - Anticipo rallentamento in uscita"
        Me.labAnticipoRallentamento.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labVelocitaSuRaggio
        '
        Me.labVelocitaSuRaggio.BackColor = System.Drawing.SystemColors.Control
        Me.labVelocitaSuRaggio.Cursor = System.Windows.Forms.Cursors.Default
        Me.labVelocitaSuRaggio.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labVelocitaSuRaggio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labVelocitaSuRaggio.Location = New System.Drawing.Point(19, 342)
        Me.labVelocitaSuRaggio.Name = "labVelocitaSuRaggio"
        Me.labVelocitaSuRaggio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labVelocitaSuRaggio.Size = New System.Drawing.Size(359, 21)
        Me.labVelocitaSuRaggio.TabIndex = 45
        Me.labVelocitaSuRaggio.Text = "20...24 - % Velocità su Raggio 20mm"
        Me.labVelocitaSuRaggio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(491, 230)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(278, 21)
        Me.Label21.TabIndex = 44
        Me.Label21.Text = "mm"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labKerf
        '
        Me.labKerf.BackColor = System.Drawing.SystemColors.Control
        Me.labKerf.Cursor = System.Windows.Forms.Cursors.Default
        Me.labKerf.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labKerf.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labKerf.Location = New System.Drawing.Point(19, 230)
        Me.labKerf.Name = "labKerf"
        Me.labKerf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labKerf.Size = New System.Drawing.Size(359, 21)
        Me.labKerf.TabIndex = 43
        Me.labKerf.Text = "14 - Kerf"
        Me.labKerf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(491, 153)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(278, 21)
        Me.Label17.TabIndex = 42
        Me.Label17.Text = "gr/min"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labQuantitaAbrasivoAlta
        '
        Me.labQuantitaAbrasivoAlta.BackColor = System.Drawing.SystemColors.Control
        Me.labQuantitaAbrasivoAlta.Cursor = System.Windows.Forms.Cursors.Default
        Me.labQuantitaAbrasivoAlta.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQuantitaAbrasivoAlta.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labQuantitaAbrasivoAlta.Location = New System.Drawing.Point(19, 153)
        Me.labQuantitaAbrasivoAlta.Name = "labQuantitaAbrasivoAlta"
        Me.labQuantitaAbrasivoAlta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labQuantitaAbrasivoAlta.Size = New System.Drawing.Size(359, 21)
        Me.labQuantitaAbrasivoAlta.TabIndex = 41
        Me.labQuantitaAbrasivoAlta.Text = "13 - Quantità abrasivo in Alta Pressione"
        Me.labQuantitaAbrasivoAlta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(491, 125)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(278, 21)
        Me.Label15.TabIndex = 40
        Me.Label15.Text = "gr/min"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labQuantitaAbrasivoBassa
        '
        Me.labQuantitaAbrasivoBassa.BackColor = System.Drawing.SystemColors.Control
        Me.labQuantitaAbrasivoBassa.Cursor = System.Windows.Forms.Cursors.Default
        Me.labQuantitaAbrasivoBassa.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQuantitaAbrasivoBassa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labQuantitaAbrasivoBassa.Location = New System.Drawing.Point(19, 125)
        Me.labQuantitaAbrasivoBassa.Name = "labQuantitaAbrasivoBassa"
        Me.labQuantitaAbrasivoBassa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labQuantitaAbrasivoBassa.Size = New System.Drawing.Size(359, 21)
        Me.labQuantitaAbrasivoBassa.TabIndex = 39
        Me.labQuantitaAbrasivoBassa.Text = "12 - Quantità abrasivo in Bassa Pressione"
        Me.labQuantitaAbrasivoBassa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labAbrasivo
        '
        Me.labAbrasivo.BackColor = System.Drawing.SystemColors.Control
        Me.labAbrasivo.Cursor = System.Windows.Forms.Cursors.Default
        Me.labAbrasivo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labAbrasivo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labAbrasivo.Location = New System.Drawing.Point(19, 69)
        Me.labAbrasivo.Name = "labAbrasivo"
        Me.labAbrasivo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labAbrasivo.Size = New System.Drawing.Size(359, 21)
        Me.labAbrasivo.TabIndex = 38
        Me.labAbrasivo.Text = "11 - Abrasivo"
        Me.labAbrasivo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(491, 181)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(278, 21)
        Me.Label11.TabIndex = 37
        Me.Label11.Text = "mm"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labAnticipoOff
        '
        Me.labAnticipoOff.BackColor = System.Drawing.SystemColors.Control
        Me.labAnticipoOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.labAnticipoOff.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labAnticipoOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labAnticipoOff.Location = New System.Drawing.Point(19, 181)
        Me.labAnticipoOff.Name = "labAnticipoOff"
        Me.labAnticipoOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labAnticipoOff.Size = New System.Drawing.Size(359, 21)
        Me.labAnticipoOff.TabIndex = 36
        Me.labAnticipoOff.Text = "10 - Anticipo Off Alta Pressione"
        Me.labAnticipoOff.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(491, 97)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(278, 21)
        Me.Label9.TabIndex = 35
        Me.Label9.Text = "bar"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labPressioneDiTaglio
        '
        Me.labPressioneDiTaglio.BackColor = System.Drawing.SystemColors.Control
        Me.labPressioneDiTaglio.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPressioneDiTaglio.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labPressioneDiTaglio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPressioneDiTaglio.Location = New System.Drawing.Point(19, 97)
        Me.labPressioneDiTaglio.Name = "labPressioneDiTaglio"
        Me.labPressioneDiTaglio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPressioneDiTaglio.Size = New System.Drawing.Size(359, 21)
        Me.labPressioneDiTaglio.TabIndex = 34
        Me.labPressioneDiTaglio.Text = "9 - Pressione di taglio"
        Me.labPressioneDiTaglio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labQualitaTaglio
        '
        Me.labQualitaTaglio.BackColor = System.Drawing.SystemColors.Control
        Me.labQualitaTaglio.Cursor = System.Windows.Forms.Cursors.Default
        Me.labQualitaTaglio.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQualitaTaglio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labQualitaTaglio.Location = New System.Drawing.Point(19, 13)
        Me.labQualitaTaglio.Name = "labQualitaTaglio"
        Me.labQualitaTaglio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labQualitaTaglio.Size = New System.Drawing.Size(359, 21)
        Me.labQualitaTaglio.TabIndex = 32
        Me.labQualitaTaglio.Text = "Qualità  di taglio"
        Me.labQualitaTaglio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(491, 365)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(278, 21)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "mm"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labAccelerazioneAssi
        '
        Me.labAccelerazioneAssi.BackColor = System.Drawing.SystemColors.Control
        Me.labAccelerazioneAssi.Cursor = System.Windows.Forms.Cursors.Default
        Me.labAccelerazioneAssi.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labAccelerazioneAssi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labAccelerazioneAssi.Location = New System.Drawing.Point(19, 370)
        Me.labAccelerazioneAssi.Name = "labAccelerazioneAssi"
        Me.labAccelerazioneAssi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labAccelerazioneAssi.Size = New System.Drawing.Size(359, 21)
        Me.labAccelerazioneAssi.TabIndex = 30
        Me.labAccelerazioneAssi.Text = "25...29 - Spazio per Accelerazione Assi"
        Me.labAccelerazioneAssi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(491, 309)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(278, 21)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "mm/mim"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labVelocitaTaglio
        '
        Me.labVelocitaTaglio.BackColor = System.Drawing.SystemColors.Control
        Me.labVelocitaTaglio.Cursor = System.Windows.Forms.Cursors.Default
        Me.labVelocitaTaglio.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labVelocitaTaglio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labVelocitaTaglio.Location = New System.Drawing.Point(19, 314)
        Me.labVelocitaTaglio.Name = "labVelocitaTaglio"
        Me.labVelocitaTaglio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labVelocitaTaglio.Size = New System.Drawing.Size(359, 21)
        Me.labVelocitaTaglio.TabIndex = 28
        Me.labVelocitaTaglio.Text = "15...19 - Velocità di Taglio"
        Me.labVelocitaTaglio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'stbWaterJet
        '
        Me.stbWaterJet.AutoSize = False
        Me.stbWaterJet.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stbWaterJet_Panel1, Me.stbWaterJet_Panel2, Me.stbWaterJet_Panel3})
        Me.stbWaterJet.Location = New System.Drawing.Point(0, 575)
        Me.stbWaterJet.Name = "stbWaterJet"
        Me.stbWaterJet.Size = New System.Drawing.Size(800, 25)
        Me.stbWaterJet.TabIndex = 26
        '
        'stbWaterJet_Panel1
        '
        Me.stbWaterJet_Panel1.AutoSize = False
        Me.stbWaterJet_Panel1.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.stbWaterJet_Panel1.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.stbWaterJet_Panel1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stbWaterJet_Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.stbWaterJet_Panel1.Name = "stbWaterJet_Panel1"
        Me.stbWaterJet_Panel1.Size = New System.Drawing.Size(634, 25)
        Me.stbWaterJet_Panel1.Spring = True
        Me.stbWaterJet_Panel1.Text = "Versione: x.y.z.w"
        Me.stbWaterJet_Panel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'stbWaterJet_Panel2
        '
        Me.stbWaterJet_Panel2.AutoSize = False
        Me.stbWaterJet_Panel2.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.stbWaterJet_Panel2.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.stbWaterJet_Panel2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stbWaterJet_Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.stbWaterJet_Panel2.Name = "stbWaterJet_Panel2"
        Me.stbWaterJet_Panel2.Size = New System.Drawing.Size(71, 25)
        Me.stbWaterJet_Panel2.Text = "22:45"
        Me.stbWaterJet_Panel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.stbWaterJet_Panel2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'stbWaterJet_Panel3
        '
        Me.stbWaterJet_Panel3.AutoSize = False
        Me.stbWaterJet_Panel3.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.stbWaterJet_Panel3.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.stbWaterJet_Panel3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stbWaterJet_Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.stbWaterJet_Panel3.Name = "stbWaterJet_Panel3"
        Me.stbWaterJet_Panel3.Size = New System.Drawing.Size(80, 25)
        Me.stbWaterJet_Panel3.Text = "17-Feb-15"
        Me.stbWaterJet_Panel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.stbWaterJet_Panel3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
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
        Me.butSalva.TabIndex = 1
        Me.butSalva.Text = "   &Salva Processo"
        Me.butSalva.UseVisualStyleBackColor = False
        '
        'butManageDB
        '
        Me.butManageDB.BackColor = System.Drawing.SystemColors.Control
        Me.butManageDB.Cursor = System.Windows.Forms.Cursors.Default
        Me.butManageDB.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butManageDB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butManageDB.Location = New System.Drawing.Point(162, 528)
        Me.butManageDB.Name = "butManageDB"
        Me.butManageDB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butManageDB.Size = New System.Drawing.Size(79, 41)
        Me.butManageDB.TabIndex = 2
        Me.butManageDB.Text = "DB Manage"
        Me.butManageDB.UseVisualStyleBackColor = False
        '
        'butF4
        '
        Me.butF4.BackColor = System.Drawing.SystemColors.Control
        Me.butF4.Cursor = System.Windows.Forms.Cursors.Default
        Me.butF4.Enabled = False
        Me.butF4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butF4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butF4.Location = New System.Drawing.Point(241, 528)
        Me.butF4.Name = "butF4"
        Me.butF4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butF4.Size = New System.Drawing.Size(79, 41)
        Me.butF4.TabIndex = 3
        Me.butF4.UseVisualStyleBackColor = False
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
        Me.butFactory.TabIndex = 0
        Me.butFactory.Text = "  &Resetta Processo"
        Me.butFactory.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(9, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(266, 21)
        Me.Label4.TabIndex = 54
        Me.Label4.Text = "Tipo di inizio taglio"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(9, 131)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(266, 21)
        Me.Label2.TabIndex = 53
        Me.Label2.Text = "Tipo di inizio taglio"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.labTitolo.Size = New System.Drawing.Size(720, 28)
        Me.labTitolo.TabIndex = 25
        Me.labTitolo.Text = "WaterJet Ver 1.0"
        Me.labTitolo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmWaterJet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.ControlBox = False
        Me.Controls.Add(Me.butLaser)
        Me.Controls.Add(Me.frmProcesso)
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me.butInviaDati)
        Me.Controls.Add(Me.butOssiTaglio)
        Me.Controls.Add(Me.butWaterJet)
        Me.Controls.Add(Me.butPlasma)
        Me.Controls.Add(Me.butF5)
        Me.Controls.Add(Me.frmDatiGenerali)
        Me.Controls.Add(Me.stbWaterJet)
        Me.Controls.Add(Me.butSalva)
        Me.Controls.Add(Me.butManageDB)
        Me.Controls.Add(Me.butF4)
        Me.Controls.Add(Me.butFactory)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.labTitolo)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(1, 1)
        Me.MaximizeBox = False
        Me.Name = "frmWaterJet"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.frmProcesso.ResumeLayout(False)
        Me.frmProcesso.PerformLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmDatiGenerali.ResumeLayout(False)
        Me.frmDatiGenerali.PerformLayout()
        Me.stbWaterJet.ResumeLayout(False)
        Me.stbWaterJet.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
