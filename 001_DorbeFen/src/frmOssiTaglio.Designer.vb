<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOssiTaglio
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents butLaser As System.Windows.Forms.Button
	Public WithEvents Picture1 As System.Windows.Forms.PictureBox
	Public WithEvents cbSpessore As System.Windows.Forms.ComboBox
	Public WithEvents butInviaDati As System.Windows.Forms.Button
	Public WithEvents butOssiTaglio As System.Windows.Forms.Button
	Public WithEvents butWaterJet As System.Windows.Forms.Button
	Public WithEvents butPlasma As System.Windows.Forms.Button
	Public WithEvents txtProcesso As System.Windows.Forms.TextBox
	Public WithEvents frmProcesso As System.Windows.Forms.GroupBox
	Public WithEvents butF3 As System.Windows.Forms.Button
	Public WithEvents txtVelocita As System.Windows.Forms.TextBox
	Public WithEvents txtKerf As System.Windows.Forms.TextBox
	Public WithEvents txtTempoDiRiscaldo As System.Windows.Forms.TextBox
	Public WithEvents txtTempoDiPerforazione As System.Windows.Forms.TextBox
	Public WithEvents txtPerforazioneSpegnimento As System.Windows.Forms.TextBox
	Public WithEvents txtAccelerazioneInizio As System.Windows.Forms.TextBox
	Public WithEvents txtPressioneOssigenoPilota As System.Windows.Forms.TextBox
	Public WithEvents txtPressioneGasPilota As System.Windows.Forms.TextBox
	Public WithEvents txtPressioneOssigenoRiscaldo As System.Windows.Forms.TextBox
	Public WithEvents txtPressioneGasRiscaldo As System.Windows.Forms.TextBox
	Public WithEvents txtPressioneMinOssigeno As System.Windows.Forms.TextBox
	Public WithEvents txtPressioneMaxOssigeno As System.Windows.Forms.TextBox
	Public WithEvents txtTempoPminPmax As System.Windows.Forms.TextBox
	Public WithEvents labTempoPminPmax As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents labPressioneMaxOssigeno As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label21 As System.Windows.Forms.Label
	Public WithEvents labPressioneMinOssigeno As System.Windows.Forms.Label
	Public WithEvents Label19 As System.Windows.Forms.Label
	Public WithEvents labPressioneGasRiscaldo As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents labPressioneOssigenoRiscaldo As System.Windows.Forms.Label
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents labPressioneGasPilota As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents labPressioneOssigenoPilota As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents labAccelerazioneInizio As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents labPerforazioneSpegnimento As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents labTempoDiPerforazione As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents labTempoDiRiscaldo As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents labKerf As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents labVelocita As System.Windows.Forms.Label
	Public WithEvents frmDatiGenerali As System.Windows.Forms.GroupBox
	Public WithEvents stbOssitaglio_Panel1 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents stbOssitaglio_Panel2 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents stbOssitaglio_Panel3 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents stbOssitaglio As System.Windows.Forms.StatusStrip
	Public WithEvents butSalva As System.Windows.Forms.Button
	Public WithEvents butAggiungiElemento As System.Windows.Forms.Button
	Public WithEvents butEliminaElemento As System.Windows.Forms.Button
	Public WithEvents butFactory As System.Windows.Forms.Button
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents labSpessore As System.Windows.Forms.Label
	Public WithEvents labTitolo As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
Me.components = New System.ComponentModel.Container()
Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
Me.butLaser = New System.Windows.Forms.Button()
Me.Picture1 = New System.Windows.Forms.PictureBox()
Me.cbSpessore = New System.Windows.Forms.ComboBox()
Me.butInviaDati = New System.Windows.Forms.Button()
Me.butOssiTaglio = New System.Windows.Forms.Button()
Me.butWaterJet = New System.Windows.Forms.Button()
Me.butPlasma = New System.Windows.Forms.Button()
Me.frmProcesso = New System.Windows.Forms.GroupBox()
Me.txtProcesso = New System.Windows.Forms.TextBox()
Me.butF3 = New System.Windows.Forms.Button()
Me.frmDatiGenerali = New System.Windows.Forms.GroupBox()
Me.labSpessore = New System.Windows.Forms.Label()
Me.Label12 = New System.Windows.Forms.Label()
Me.txtVelocita = New System.Windows.Forms.TextBox()
Me.txtKerf = New System.Windows.Forms.TextBox()
Me.txtTempoDiRiscaldo = New System.Windows.Forms.TextBox()
Me.txtTempoDiPerforazione = New System.Windows.Forms.TextBox()
Me.txtPerforazioneSpegnimento = New System.Windows.Forms.TextBox()
Me.txtAccelerazioneInizio = New System.Windows.Forms.TextBox()
Me.txtPressioneOssigenoPilota = New System.Windows.Forms.TextBox()
Me.txtPressioneGasPilota = New System.Windows.Forms.TextBox()
Me.txtPressioneOssigenoRiscaldo = New System.Windows.Forms.TextBox()
Me.txtPressioneGasRiscaldo = New System.Windows.Forms.TextBox()
Me.txtPressioneMinOssigeno = New System.Windows.Forms.TextBox()
Me.txtPressioneMaxOssigeno = New System.Windows.Forms.TextBox()
Me.txtTempoPminPmax = New System.Windows.Forms.TextBox()
Me.labTempoPminPmax = New System.Windows.Forms.Label()
Me.Label6 = New System.Windows.Forms.Label()
Me.labPressioneMaxOssigeno = New System.Windows.Forms.Label()
Me.Label2 = New System.Windows.Forms.Label()
Me.Label21 = New System.Windows.Forms.Label()
Me.labPressioneMinOssigeno = New System.Windows.Forms.Label()
Me.Label19 = New System.Windows.Forms.Label()
Me.labPressioneGasRiscaldo = New System.Windows.Forms.Label()
Me.Label17 = New System.Windows.Forms.Label()
Me.labPressioneOssigenoRiscaldo = New System.Windows.Forms.Label()
Me.Label15 = New System.Windows.Forms.Label()
Me.labPressioneGasPilota = New System.Windows.Forms.Label()
Me.Label13 = New System.Windows.Forms.Label()
Me.labPressioneOssigenoPilota = New System.Windows.Forms.Label()
Me.Label11 = New System.Windows.Forms.Label()
Me.labAccelerazioneInizio = New System.Windows.Forms.Label()
Me.Label9 = New System.Windows.Forms.Label()
Me.labPerforazioneSpegnimento = New System.Windows.Forms.Label()
Me.Label7 = New System.Windows.Forms.Label()
Me.labTempoDiPerforazione = New System.Windows.Forms.Label()
Me.Label5 = New System.Windows.Forms.Label()
Me.labTempoDiRiscaldo = New System.Windows.Forms.Label()
Me.Label3 = New System.Windows.Forms.Label()
Me.labKerf = New System.Windows.Forms.Label()
Me.Label1 = New System.Windows.Forms.Label()
Me.labVelocita = New System.Windows.Forms.Label()
Me.stbOssitaglio = New System.Windows.Forms.StatusStrip()
Me.stbOssitaglio_Panel1 = New System.Windows.Forms.ToolStripStatusLabel()
Me.stbOssitaglio_Panel2 = New System.Windows.Forms.ToolStripStatusLabel()
Me.stbOssitaglio_Panel3 = New System.Windows.Forms.ToolStripStatusLabel()
Me.butSalva = New System.Windows.Forms.Button()
Me.butAggiungiElemento = New System.Windows.Forms.Button()
Me.butEliminaElemento = New System.Windows.Forms.Button()
Me.butFactory = New System.Windows.Forms.Button()
Me.labTitolo = New System.Windows.Forms.Label()
CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
Me.frmProcesso.SuspendLayout()
Me.frmDatiGenerali.SuspendLayout()
Me.stbOssitaglio.SuspendLayout()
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
Me.Picture1.TabIndex = 56
Me.Picture1.TabStop = False
'
'cbSpessore
'
Me.cbSpessore.BackColor = System.Drawing.SystemColors.Window
Me.cbSpessore.Cursor = System.Windows.Forms.Cursors.Default
Me.cbSpessore.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cbSpessore.ForeColor = System.Drawing.SystemColors.WindowText
Me.cbSpessore.Location = New System.Drawing.Point(524, 16)
Me.cbSpessore.Name = "cbSpessore"
Me.cbSpessore.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cbSpessore.Size = New System.Drawing.Size(81, 26)
Me.cbSpessore.TabIndex = 53
Me.cbSpessore.Text = "0"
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
Me.butOssiTaglio.BackColor = System.Drawing.SystemColors.InactiveCaption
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
Me.butWaterJet.BackColor = System.Drawing.SystemColors.Control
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
'frmProcesso
'
Me.frmProcesso.BackColor = System.Drawing.SystemColors.Control
Me.frmProcesso.Controls.Add(Me.txtProcesso)
Me.frmProcesso.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.frmProcesso.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
Me.frmProcesso.Location = New System.Drawing.Point(4, 477)
Me.frmProcesso.Name = "frmProcesso"
Me.frmProcesso.Padding = New System.Windows.Forms.Padding(0)
Me.frmProcesso.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.frmProcesso.Size = New System.Drawing.Size(789, 47)
Me.frmProcesso.TabIndex = 38
Me.frmProcesso.TabStop = False
Me.frmProcesso.Text = "Selezione Processo"
'
'txtProcesso
'
Me.txtProcesso.AcceptsReturn = True
Me.txtProcesso.BackColor = System.Drawing.SystemColors.Window
Me.txtProcesso.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtProcesso.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtProcesso.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtProcesso.Location = New System.Drawing.Point(7, 15)
Me.txtProcesso.MaxLength = 0
Me.txtProcesso.Name = "txtProcesso"
Me.txtProcesso.ReadOnly = True
Me.txtProcesso.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtProcesso.Size = New System.Drawing.Size(774, 22)
Me.txtProcesso.TabIndex = 52
Me.txtProcesso.Text = "processo di taglio attivo................"
'
'butF3
'
Me.butF3.BackColor = System.Drawing.SystemColors.Control
Me.butF3.Cursor = System.Windows.Forms.Cursors.Default
Me.butF3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.butF3.ForeColor = System.Drawing.SystemColors.ControlText
Me.butF3.Location = New System.Drawing.Point(320, 528)
Me.butF3.Name = "butF3"
Me.butF3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.butF3.Size = New System.Drawing.Size(79, 41)
Me.butF3.TabIndex = 4
Me.butF3.Text = "[F5]"
Me.butF3.UseVisualStyleBackColor = False
Me.butF3.Visible = False
'
'frmDatiGenerali
'
Me.frmDatiGenerali.BackColor = System.Drawing.SystemColors.Control
Me.frmDatiGenerali.Controls.Add(Me.labSpessore)
Me.frmDatiGenerali.Controls.Add(Me.cbSpessore)
Me.frmDatiGenerali.Controls.Add(Me.Label12)
Me.frmDatiGenerali.Controls.Add(Me.txtVelocita)
Me.frmDatiGenerali.Controls.Add(Me.txtKerf)
Me.frmDatiGenerali.Controls.Add(Me.txtTempoDiRiscaldo)
Me.frmDatiGenerali.Controls.Add(Me.txtTempoDiPerforazione)
Me.frmDatiGenerali.Controls.Add(Me.txtPerforazioneSpegnimento)
Me.frmDatiGenerali.Controls.Add(Me.txtAccelerazioneInizio)
Me.frmDatiGenerali.Controls.Add(Me.txtPressioneOssigenoPilota)
Me.frmDatiGenerali.Controls.Add(Me.txtPressioneGasPilota)
Me.frmDatiGenerali.Controls.Add(Me.txtPressioneOssigenoRiscaldo)
Me.frmDatiGenerali.Controls.Add(Me.txtPressioneGasRiscaldo)
Me.frmDatiGenerali.Controls.Add(Me.txtPressioneMinOssigeno)
Me.frmDatiGenerali.Controls.Add(Me.txtPressioneMaxOssigeno)
Me.frmDatiGenerali.Controls.Add(Me.txtTempoPminPmax)
Me.frmDatiGenerali.Controls.Add(Me.labTempoPminPmax)
Me.frmDatiGenerali.Controls.Add(Me.Label6)
Me.frmDatiGenerali.Controls.Add(Me.labPressioneMaxOssigeno)
Me.frmDatiGenerali.Controls.Add(Me.Label2)
Me.frmDatiGenerali.Controls.Add(Me.Label21)
Me.frmDatiGenerali.Controls.Add(Me.labPressioneMinOssigeno)
Me.frmDatiGenerali.Controls.Add(Me.Label19)
Me.frmDatiGenerali.Controls.Add(Me.labPressioneGasRiscaldo)
Me.frmDatiGenerali.Controls.Add(Me.Label17)
Me.frmDatiGenerali.Controls.Add(Me.labPressioneOssigenoRiscaldo)
Me.frmDatiGenerali.Controls.Add(Me.Label15)
Me.frmDatiGenerali.Controls.Add(Me.labPressioneGasPilota)
Me.frmDatiGenerali.Controls.Add(Me.Label13)
Me.frmDatiGenerali.Controls.Add(Me.labPressioneOssigenoPilota)
Me.frmDatiGenerali.Controls.Add(Me.Label11)
Me.frmDatiGenerali.Controls.Add(Me.labAccelerazioneInizio)
Me.frmDatiGenerali.Controls.Add(Me.Label9)
Me.frmDatiGenerali.Controls.Add(Me.labPerforazioneSpegnimento)
Me.frmDatiGenerali.Controls.Add(Me.Label7)
Me.frmDatiGenerali.Controls.Add(Me.labTempoDiPerforazione)
Me.frmDatiGenerali.Controls.Add(Me.Label5)
Me.frmDatiGenerali.Controls.Add(Me.labTempoDiRiscaldo)
Me.frmDatiGenerali.Controls.Add(Me.Label3)
Me.frmDatiGenerali.Controls.Add(Me.labKerf)
Me.frmDatiGenerali.Controls.Add(Me.Label1)
Me.frmDatiGenerali.Controls.Add(Me.labVelocita)
Me.frmDatiGenerali.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.frmDatiGenerali.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
Me.frmDatiGenerali.Location = New System.Drawing.Point(4, 48)
Me.frmDatiGenerali.Name = "frmDatiGenerali"
Me.frmDatiGenerali.Padding = New System.Windows.Forms.Padding(0)
Me.frmDatiGenerali.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.frmDatiGenerali.Size = New System.Drawing.Size(788, 424)
Me.frmDatiGenerali.TabIndex = 11
Me.frmDatiGenerali.TabStop = False
Me.frmDatiGenerali.Text = "Dati Generali OssiTaglio"
'
'labSpessore
'
Me.labSpessore.BackColor = System.Drawing.SystemColors.Control
Me.labSpessore.Cursor = System.Windows.Forms.Cursors.Default
Me.labSpessore.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.labSpessore.ForeColor = System.Drawing.SystemColors.ControlText
Me.labSpessore.Location = New System.Drawing.Point(12, 17)
Me.labSpessore.Name = "labSpessore"
Me.labSpessore.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.labSpessore.Size = New System.Drawing.Size(509, 21)
Me.labSpessore.TabIndex = 54
Me.labSpessore.Text = "Spessore"
Me.labSpessore.TextAlign = System.Drawing.ContentAlignment.MiddleRight
'
'Label12
'
Me.Label12.BackColor = System.Drawing.SystemColors.Control
Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
Me.Label12.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label12.Location = New System.Drawing.Point(608, 16)
Me.Label12.Name = "Label12"
Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label12.Size = New System.Drawing.Size(37, 21)
Me.Label12.TabIndex = 55
Me.Label12.Text = "mm"
Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'txtVelocita
'
Me.txtVelocita.AcceptsReturn = True
Me.txtVelocita.BackColor = System.Drawing.SystemColors.Window
Me.txtVelocita.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtVelocita.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtVelocita.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtVelocita.Location = New System.Drawing.Point(524, 41)
Me.txtVelocita.MaxLength = 0
Me.txtVelocita.Name = "txtVelocita"
Me.txtVelocita.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtVelocita.Size = New System.Drawing.Size(81, 27)
Me.txtVelocita.TabIndex = 51
Me.txtVelocita.Text = "0"
Me.txtVelocita.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'txtKerf
'
Me.txtKerf.AcceptsReturn = True
Me.txtKerf.BackColor = System.Drawing.SystemColors.Window
Me.txtKerf.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtKerf.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtKerf.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtKerf.Location = New System.Drawing.Point(524, 70)
Me.txtKerf.MaxLength = 0
Me.txtKerf.Name = "txtKerf"
Me.txtKerf.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtKerf.Size = New System.Drawing.Size(81, 27)
Me.txtKerf.TabIndex = 50
Me.txtKerf.Text = "0"
Me.txtKerf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'txtTempoDiRiscaldo
'
Me.txtTempoDiRiscaldo.AcceptsReturn = True
Me.txtTempoDiRiscaldo.BackColor = System.Drawing.SystemColors.Window
Me.txtTempoDiRiscaldo.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtTempoDiRiscaldo.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtTempoDiRiscaldo.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtTempoDiRiscaldo.Location = New System.Drawing.Point(524, 99)
Me.txtTempoDiRiscaldo.MaxLength = 0
Me.txtTempoDiRiscaldo.Name = "txtTempoDiRiscaldo"
Me.txtTempoDiRiscaldo.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtTempoDiRiscaldo.Size = New System.Drawing.Size(81, 27)
Me.txtTempoDiRiscaldo.TabIndex = 49
Me.txtTempoDiRiscaldo.Text = "0"
Me.txtTempoDiRiscaldo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'txtTempoDiPerforazione
'
Me.txtTempoDiPerforazione.AcceptsReturn = True
Me.txtTempoDiPerforazione.BackColor = System.Drawing.SystemColors.Window
Me.txtTempoDiPerforazione.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtTempoDiPerforazione.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtTempoDiPerforazione.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtTempoDiPerforazione.Location = New System.Drawing.Point(524, 128)
Me.txtTempoDiPerforazione.MaxLength = 0
Me.txtTempoDiPerforazione.Name = "txtTempoDiPerforazione"
Me.txtTempoDiPerforazione.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtTempoDiPerforazione.Size = New System.Drawing.Size(81, 27)
Me.txtTempoDiPerforazione.TabIndex = 48
Me.txtTempoDiPerforazione.Text = "0"
Me.txtTempoDiPerforazione.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'txtPerforazioneSpegnimento
'
Me.txtPerforazioneSpegnimento.AcceptsReturn = True
Me.txtPerforazioneSpegnimento.BackColor = System.Drawing.SystemColors.Window
Me.txtPerforazioneSpegnimento.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtPerforazioneSpegnimento.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtPerforazioneSpegnimento.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtPerforazioneSpegnimento.Location = New System.Drawing.Point(524, 157)
Me.txtPerforazioneSpegnimento.MaxLength = 0
Me.txtPerforazioneSpegnimento.Name = "txtPerforazioneSpegnimento"
Me.txtPerforazioneSpegnimento.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtPerforazioneSpegnimento.Size = New System.Drawing.Size(81, 27)
Me.txtPerforazioneSpegnimento.TabIndex = 47
Me.txtPerforazioneSpegnimento.Text = "0"
Me.txtPerforazioneSpegnimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'txtAccelerazioneInizio
'
Me.txtAccelerazioneInizio.AcceptsReturn = True
Me.txtAccelerazioneInizio.BackColor = System.Drawing.SystemColors.Window
Me.txtAccelerazioneInizio.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtAccelerazioneInizio.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtAccelerazioneInizio.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtAccelerazioneInizio.Location = New System.Drawing.Point(524, 186)
Me.txtAccelerazioneInizio.MaxLength = 0
Me.txtAccelerazioneInizio.Name = "txtAccelerazioneInizio"
Me.txtAccelerazioneInizio.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtAccelerazioneInizio.Size = New System.Drawing.Size(81, 27)
Me.txtAccelerazioneInizio.TabIndex = 46
Me.txtAccelerazioneInizio.Text = "0"
Me.txtAccelerazioneInizio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'txtPressioneOssigenoPilota
'
Me.txtPressioneOssigenoPilota.AcceptsReturn = True
Me.txtPressioneOssigenoPilota.BackColor = System.Drawing.SystemColors.Window
Me.txtPressioneOssigenoPilota.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtPressioneOssigenoPilota.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtPressioneOssigenoPilota.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtPressioneOssigenoPilota.Location = New System.Drawing.Point(524, 215)
Me.txtPressioneOssigenoPilota.MaxLength = 0
Me.txtPressioneOssigenoPilota.Name = "txtPressioneOssigenoPilota"
Me.txtPressioneOssigenoPilota.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtPressioneOssigenoPilota.Size = New System.Drawing.Size(81, 27)
Me.txtPressioneOssigenoPilota.TabIndex = 45
Me.txtPressioneOssigenoPilota.Text = "0"
Me.txtPressioneOssigenoPilota.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'txtPressioneGasPilota
'
Me.txtPressioneGasPilota.AcceptsReturn = True
Me.txtPressioneGasPilota.BackColor = System.Drawing.SystemColors.Window
Me.txtPressioneGasPilota.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtPressioneGasPilota.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtPressioneGasPilota.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtPressioneGasPilota.Location = New System.Drawing.Point(524, 244)
Me.txtPressioneGasPilota.MaxLength = 0
Me.txtPressioneGasPilota.Name = "txtPressioneGasPilota"
Me.txtPressioneGasPilota.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtPressioneGasPilota.Size = New System.Drawing.Size(81, 27)
Me.txtPressioneGasPilota.TabIndex = 44
Me.txtPressioneGasPilota.Text = "0"
Me.txtPressioneGasPilota.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'txtPressioneOssigenoRiscaldo
'
Me.txtPressioneOssigenoRiscaldo.AcceptsReturn = True
Me.txtPressioneOssigenoRiscaldo.BackColor = System.Drawing.SystemColors.Window
Me.txtPressioneOssigenoRiscaldo.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtPressioneOssigenoRiscaldo.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtPressioneOssigenoRiscaldo.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtPressioneOssigenoRiscaldo.Location = New System.Drawing.Point(524, 273)
Me.txtPressioneOssigenoRiscaldo.MaxLength = 0
Me.txtPressioneOssigenoRiscaldo.Name = "txtPressioneOssigenoRiscaldo"
Me.txtPressioneOssigenoRiscaldo.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtPressioneOssigenoRiscaldo.Size = New System.Drawing.Size(81, 27)
Me.txtPressioneOssigenoRiscaldo.TabIndex = 43
Me.txtPressioneOssigenoRiscaldo.Text = "0"
Me.txtPressioneOssigenoRiscaldo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'txtPressioneGasRiscaldo
'
Me.txtPressioneGasRiscaldo.AcceptsReturn = True
Me.txtPressioneGasRiscaldo.BackColor = System.Drawing.SystemColors.Window
Me.txtPressioneGasRiscaldo.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtPressioneGasRiscaldo.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtPressioneGasRiscaldo.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtPressioneGasRiscaldo.Location = New System.Drawing.Point(524, 302)
Me.txtPressioneGasRiscaldo.MaxLength = 0
Me.txtPressioneGasRiscaldo.Name = "txtPressioneGasRiscaldo"
Me.txtPressioneGasRiscaldo.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtPressioneGasRiscaldo.Size = New System.Drawing.Size(81, 27)
Me.txtPressioneGasRiscaldo.TabIndex = 42
Me.txtPressioneGasRiscaldo.Text = "0"
Me.txtPressioneGasRiscaldo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'txtPressioneMinOssigeno
'
Me.txtPressioneMinOssigeno.AcceptsReturn = True
Me.txtPressioneMinOssigeno.BackColor = System.Drawing.SystemColors.Window
Me.txtPressioneMinOssigeno.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtPressioneMinOssigeno.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtPressioneMinOssigeno.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtPressioneMinOssigeno.Location = New System.Drawing.Point(524, 331)
Me.txtPressioneMinOssigeno.MaxLength = 0
Me.txtPressioneMinOssigeno.Name = "txtPressioneMinOssigeno"
Me.txtPressioneMinOssigeno.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtPressioneMinOssigeno.Size = New System.Drawing.Size(81, 27)
Me.txtPressioneMinOssigeno.TabIndex = 41
Me.txtPressioneMinOssigeno.Text = "0"
Me.txtPressioneMinOssigeno.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'txtPressioneMaxOssigeno
'
Me.txtPressioneMaxOssigeno.AcceptsReturn = True
Me.txtPressioneMaxOssigeno.BackColor = System.Drawing.SystemColors.Window
Me.txtPressioneMaxOssigeno.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtPressioneMaxOssigeno.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtPressioneMaxOssigeno.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtPressioneMaxOssigeno.Location = New System.Drawing.Point(524, 360)
Me.txtPressioneMaxOssigeno.MaxLength = 0
Me.txtPressioneMaxOssigeno.Name = "txtPressioneMaxOssigeno"
Me.txtPressioneMaxOssigeno.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtPressioneMaxOssigeno.Size = New System.Drawing.Size(81, 27)
Me.txtPressioneMaxOssigeno.TabIndex = 40
Me.txtPressioneMaxOssigeno.Text = "0"
Me.txtPressioneMaxOssigeno.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'txtTempoPminPmax
'
Me.txtTempoPminPmax.AcceptsReturn = True
Me.txtTempoPminPmax.BackColor = System.Drawing.SystemColors.Window
Me.txtTempoPminPmax.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtTempoPminPmax.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtTempoPminPmax.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtTempoPminPmax.Location = New System.Drawing.Point(524, 389)
Me.txtTempoPminPmax.MaxLength = 0
Me.txtTempoPminPmax.Name = "txtTempoPminPmax"
Me.txtTempoPminPmax.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtTempoPminPmax.Size = New System.Drawing.Size(81, 27)
Me.txtTempoPminPmax.TabIndex = 39
Me.txtTempoPminPmax.Text = "0"
Me.txtTempoPminPmax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'labTempoPminPmax
'
Me.labTempoPminPmax.BackColor = System.Drawing.SystemColors.Control
Me.labTempoPminPmax.Cursor = System.Windows.Forms.Cursors.Default
Me.labTempoPminPmax.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.labTempoPminPmax.ForeColor = System.Drawing.SystemColors.ControlText
Me.labTempoPminPmax.Location = New System.Drawing.Point(12, 397)
Me.labTempoPminPmax.Name = "labTempoPminPmax"
Me.labTempoPminPmax.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.labTempoPminPmax.Size = New System.Drawing.Size(509, 21)
Me.labTempoPminPmax.TabIndex = 37
Me.labTempoPminPmax.Text = "Tempo Passaggio Pressione Minima ---> Pressione Massima (Taglio)"
Me.labTempoPminPmax.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'Label6
'
Me.Label6.BackColor = System.Drawing.SystemColors.Control
Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
Me.Label6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label6.Location = New System.Drawing.Point(608, 397)
Me.Label6.Name = "Label6"
Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label6.Size = New System.Drawing.Size(65, 21)
Me.Label6.TabIndex = 36
Me.Label6.Text = "sec."
'
'labPressioneMaxOssigeno
'
Me.labPressioneMaxOssigeno.BackColor = System.Drawing.SystemColors.Control
Me.labPressioneMaxOssigeno.Cursor = System.Windows.Forms.Cursors.Default
Me.labPressioneMaxOssigeno.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.labPressioneMaxOssigeno.ForeColor = System.Drawing.SystemColors.ControlText
Me.labPressioneMaxOssigeno.Location = New System.Drawing.Point(12, 368)
Me.labPressioneMaxOssigeno.Name = "labPressioneMaxOssigeno"
Me.labPressioneMaxOssigeno.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.labPressioneMaxOssigeno.Size = New System.Drawing.Size(509, 21)
Me.labPressioneMaxOssigeno.TabIndex = 35
Me.labPressioneMaxOssigeno.Text = "Pressione Massima Ossigeno (Taglio)"
Me.labPressioneMaxOssigeno.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'Label2
'
Me.Label2.BackColor = System.Drawing.SystemColors.Control
Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
Me.Label2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label2.Location = New System.Drawing.Point(608, 368)
Me.Label2.Name = "Label2"
Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label2.Size = New System.Drawing.Size(65, 21)
Me.Label2.TabIndex = 34
Me.Label2.Text = "psi"
'
'Label21
'
Me.Label21.BackColor = System.Drawing.SystemColors.Control
Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
Me.Label21.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label21.Location = New System.Drawing.Point(608, 339)
Me.Label21.Name = "Label21"
Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label21.Size = New System.Drawing.Size(65, 21)
Me.Label21.TabIndex = 33
Me.Label21.Text = "psi"
'
'labPressioneMinOssigeno
'
Me.labPressioneMinOssigeno.BackColor = System.Drawing.SystemColors.Control
Me.labPressioneMinOssigeno.Cursor = System.Windows.Forms.Cursors.Default
Me.labPressioneMinOssigeno.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.labPressioneMinOssigeno.ForeColor = System.Drawing.SystemColors.ControlText
Me.labPressioneMinOssigeno.Location = New System.Drawing.Point(12, 339)
Me.labPressioneMinOssigeno.Name = "labPressioneMinOssigeno"
Me.labPressioneMinOssigeno.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.labPressioneMinOssigeno.Size = New System.Drawing.Size(509, 21)
Me.labPressioneMinOssigeno.TabIndex = 32
Me.labPressioneMinOssigeno.Text = "Pressione Minima Ossigeno (Taglio)"
Me.labPressioneMinOssigeno.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'Label19
'
Me.Label19.BackColor = System.Drawing.SystemColors.Control
Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
Me.Label19.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label19.Location = New System.Drawing.Point(608, 310)
Me.Label19.Name = "Label19"
Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label19.Size = New System.Drawing.Size(65, 21)
Me.Label19.TabIndex = 31
Me.Label19.Text = "psi"
'
'labPressioneGasRiscaldo
'
Me.labPressioneGasRiscaldo.BackColor = System.Drawing.SystemColors.Control
Me.labPressioneGasRiscaldo.Cursor = System.Windows.Forms.Cursors.Default
Me.labPressioneGasRiscaldo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.labPressioneGasRiscaldo.ForeColor = System.Drawing.SystemColors.ControlText
Me.labPressioneGasRiscaldo.Location = New System.Drawing.Point(12, 310)
Me.labPressioneGasRiscaldo.Name = "labPressioneGasRiscaldo"
Me.labPressioneGasRiscaldo.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.labPressioneGasRiscaldo.Size = New System.Drawing.Size(509, 21)
Me.labPressioneGasRiscaldo.TabIndex = 30
Me.labPressioneGasRiscaldo.Text = "Pressione GAS (Riscaldo)"
Me.labPressioneGasRiscaldo.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'Label17
'
Me.Label17.BackColor = System.Drawing.SystemColors.Control
Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
Me.Label17.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label17.Location = New System.Drawing.Point(608, 281)
Me.Label17.Name = "Label17"
Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label17.Size = New System.Drawing.Size(65, 21)
Me.Label17.TabIndex = 29
Me.Label17.Text = "psi"
'
'labPressioneOssigenoRiscaldo
'
Me.labPressioneOssigenoRiscaldo.BackColor = System.Drawing.SystemColors.Control
Me.labPressioneOssigenoRiscaldo.Cursor = System.Windows.Forms.Cursors.Default
Me.labPressioneOssigenoRiscaldo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.labPressioneOssigenoRiscaldo.ForeColor = System.Drawing.SystemColors.ControlText
Me.labPressioneOssigenoRiscaldo.Location = New System.Drawing.Point(12, 281)
Me.labPressioneOssigenoRiscaldo.Name = "labPressioneOssigenoRiscaldo"
Me.labPressioneOssigenoRiscaldo.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.labPressioneOssigenoRiscaldo.Size = New System.Drawing.Size(509, 21)
Me.labPressioneOssigenoRiscaldo.TabIndex = 28
Me.labPressioneOssigenoRiscaldo.Text = "Pressione Ossigeno (Riscaldo)"
Me.labPressioneOssigenoRiscaldo.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'Label15
'
Me.Label15.BackColor = System.Drawing.SystemColors.Control
Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
Me.Label15.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label15.Location = New System.Drawing.Point(608, 252)
Me.Label15.Name = "Label15"
Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label15.Size = New System.Drawing.Size(65, 21)
Me.Label15.TabIndex = 27
Me.Label15.Text = "psi"
'
'labPressioneGasPilota
'
Me.labPressioneGasPilota.BackColor = System.Drawing.SystemColors.Control
Me.labPressioneGasPilota.Cursor = System.Windows.Forms.Cursors.Default
Me.labPressioneGasPilota.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.labPressioneGasPilota.ForeColor = System.Drawing.SystemColors.ControlText
Me.labPressioneGasPilota.Location = New System.Drawing.Point(12, 252)
Me.labPressioneGasPilota.Name = "labPressioneGasPilota"
Me.labPressioneGasPilota.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.labPressioneGasPilota.Size = New System.Drawing.Size(509, 21)
Me.labPressioneGasPilota.TabIndex = 26
Me.labPressioneGasPilota.Text = "Pressione GAS (Fiamma Pilota)"
Me.labPressioneGasPilota.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'Label13
'
Me.Label13.BackColor = System.Drawing.SystemColors.Control
Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
Me.Label13.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label13.Location = New System.Drawing.Point(608, 223)
Me.Label13.Name = "Label13"
Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label13.Size = New System.Drawing.Size(65, 21)
Me.Label13.TabIndex = 25
Me.Label13.Text = "psi"
'
'labPressioneOssigenoPilota
'
Me.labPressioneOssigenoPilota.BackColor = System.Drawing.SystemColors.Control
Me.labPressioneOssigenoPilota.Cursor = System.Windows.Forms.Cursors.Default
Me.labPressioneOssigenoPilota.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.labPressioneOssigenoPilota.ForeColor = System.Drawing.SystemColors.ControlText
Me.labPressioneOssigenoPilota.Location = New System.Drawing.Point(12, 223)
Me.labPressioneOssigenoPilota.Name = "labPressioneOssigenoPilota"
Me.labPressioneOssigenoPilota.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.labPressioneOssigenoPilota.Size = New System.Drawing.Size(509, 21)
Me.labPressioneOssigenoPilota.TabIndex = 24
Me.labPressioneOssigenoPilota.Text = "Pressione Ossigeno (Fiamma Pilota)"
Me.labPressioneOssigenoPilota.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'Label11
'
Me.Label11.BackColor = System.Drawing.SystemColors.Control
Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
Me.Label11.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label11.Location = New System.Drawing.Point(608, 194)
Me.Label11.Name = "Label11"
Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label11.Size = New System.Drawing.Size(65, 21)
Me.Label11.TabIndex = 23
Me.Label11.Text = "sec."
'
'labAccelerazioneInizio
'
Me.labAccelerazioneInizio.BackColor = System.Drawing.SystemColors.Control
Me.labAccelerazioneInizio.Cursor = System.Windows.Forms.Cursors.Default
Me.labAccelerazioneInizio.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.labAccelerazioneInizio.ForeColor = System.Drawing.SystemColors.ControlText
Me.labAccelerazioneInizio.Location = New System.Drawing.Point(12, 194)
Me.labAccelerazioneInizio.Name = "labAccelerazioneInizio"
Me.labAccelerazioneInizio.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.labAccelerazioneInizio.Size = New System.Drawing.Size(509, 21)
Me.labAccelerazioneInizio.TabIndex = 22
Me.labAccelerazioneInizio.Text = "Accelerazione Inizio Taglio"
Me.labAccelerazioneInizio.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'Label9
'
Me.Label9.BackColor = System.Drawing.SystemColors.Control
Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
Me.Label9.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label9.Location = New System.Drawing.Point(608, 165)
Me.Label9.Name = "Label9"
Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label9.Size = New System.Drawing.Size(65, 21)
Me.Label9.TabIndex = 21
Me.Label9.Text = "sec."
'
'labPerforazioneSpegnimento
'
Me.labPerforazioneSpegnimento.BackColor = System.Drawing.SystemColors.Control
Me.labPerforazioneSpegnimento.Cursor = System.Windows.Forms.Cursors.Default
Me.labPerforazioneSpegnimento.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.labPerforazioneSpegnimento.ForeColor = System.Drawing.SystemColors.ControlText
Me.labPerforazioneSpegnimento.Location = New System.Drawing.Point(12, 165)
Me.labPerforazioneSpegnimento.Name = "labPerforazioneSpegnimento"
Me.labPerforazioneSpegnimento.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.labPerforazioneSpegnimento.Size = New System.Drawing.Size(509, 21)
Me.labPerforazioneSpegnimento.TabIndex = 20
Me.labPerforazioneSpegnimento.Text = "Ritardo tra Inizio Perforazione e Spegnimento Riscaldo"
Me.labPerforazioneSpegnimento.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'Label7
'
Me.Label7.BackColor = System.Drawing.SystemColors.Control
Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
Me.Label7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label7.Location = New System.Drawing.Point(608, 136)
Me.Label7.Name = "Label7"
Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label7.Size = New System.Drawing.Size(65, 21)
Me.Label7.TabIndex = 19
Me.Label7.Text = "sec."
'
'labTempoDiPerforazione
'
Me.labTempoDiPerforazione.BackColor = System.Drawing.SystemColors.Control
Me.labTempoDiPerforazione.Cursor = System.Windows.Forms.Cursors.Default
Me.labTempoDiPerforazione.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.labTempoDiPerforazione.ForeColor = System.Drawing.SystemColors.ControlText
Me.labTempoDiPerforazione.Location = New System.Drawing.Point(12, 136)
Me.labTempoDiPerforazione.Name = "labTempoDiPerforazione"
Me.labTempoDiPerforazione.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.labTempoDiPerforazione.Size = New System.Drawing.Size(509, 21)
Me.labTempoDiPerforazione.TabIndex = 18
Me.labTempoDiPerforazione.Text = "Tempo di Perforazione"
Me.labTempoDiPerforazione.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'Label5
'
Me.Label5.BackColor = System.Drawing.SystemColors.Control
Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
Me.Label5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label5.Location = New System.Drawing.Point(608, 107)
Me.Label5.Name = "Label5"
Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label5.Size = New System.Drawing.Size(65, 21)
Me.Label5.TabIndex = 17
Me.Label5.Text = "sec."
'
'labTempoDiRiscaldo
'
Me.labTempoDiRiscaldo.BackColor = System.Drawing.SystemColors.Control
Me.labTempoDiRiscaldo.Cursor = System.Windows.Forms.Cursors.Default
Me.labTempoDiRiscaldo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.labTempoDiRiscaldo.ForeColor = System.Drawing.SystemColors.ControlText
Me.labTempoDiRiscaldo.Location = New System.Drawing.Point(12, 107)
Me.labTempoDiRiscaldo.Name = "labTempoDiRiscaldo"
Me.labTempoDiRiscaldo.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.labTempoDiRiscaldo.Size = New System.Drawing.Size(509, 21)
Me.labTempoDiRiscaldo.TabIndex = 16
Me.labTempoDiRiscaldo.Text = "Tempo di Riscaldo"
Me.labTempoDiRiscaldo.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'Label3
'
Me.Label3.BackColor = System.Drawing.SystemColors.Control
Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
Me.Label3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label3.Location = New System.Drawing.Point(608, 78)
Me.Label3.Name = "Label3"
Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label3.Size = New System.Drawing.Size(65, 21)
Me.Label3.TabIndex = 15
Me.Label3.Text = "mm"
'
'labKerf
'
Me.labKerf.BackColor = System.Drawing.SystemColors.Control
Me.labKerf.Cursor = System.Windows.Forms.Cursors.Default
Me.labKerf.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.labKerf.ForeColor = System.Drawing.SystemColors.ControlText
Me.labKerf.Location = New System.Drawing.Point(12, 78)
Me.labKerf.Name = "labKerf"
Me.labKerf.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.labKerf.Size = New System.Drawing.Size(509, 21)
Me.labKerf.TabIndex = 14
Me.labKerf.Text = "Kerf"
Me.labKerf.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'Label1
'
Me.Label1.BackColor = System.Drawing.SystemColors.Control
Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label1.Location = New System.Drawing.Point(608, 49)
Me.Label1.Name = "Label1"
Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label1.Size = New System.Drawing.Size(65, 21)
Me.Label1.TabIndex = 13
Me.Label1.Text = "mm/min"
'
'labVelocita
'
Me.labVelocita.BackColor = System.Drawing.SystemColors.Control
Me.labVelocita.Cursor = System.Windows.Forms.Cursors.Default
Me.labVelocita.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.labVelocita.ForeColor = System.Drawing.SystemColors.ControlText
Me.labVelocita.Location = New System.Drawing.Point(12, 49)
Me.labVelocita.Name = "labVelocita"
Me.labVelocita.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.labVelocita.Size = New System.Drawing.Size(509, 21)
Me.labVelocita.TabIndex = 12
Me.labVelocita.Text = "Velocità di Taglio"
Me.labVelocita.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'stbOssitaglio
'
Me.stbOssitaglio.AutoSize = False
Me.stbOssitaglio.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stbOssitaglio_Panel1, Me.stbOssitaglio_Panel2, Me.stbOssitaglio_Panel3})
Me.stbOssitaglio.Location = New System.Drawing.Point(0, 575)
Me.stbOssitaglio.Name = "stbOssitaglio"
Me.stbOssitaglio.Size = New System.Drawing.Size(800, 25)
Me.stbOssitaglio.TabIndex = 10
'
'stbOssitaglio_Panel1
'
Me.stbOssitaglio_Panel1.AutoSize = False
Me.stbOssitaglio_Panel1.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
Me.stbOssitaglio_Panel1.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
Me.stbOssitaglio_Panel1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.stbOssitaglio_Panel1.Margin = New System.Windows.Forms.Padding(0)
Me.stbOssitaglio_Panel1.Name = "stbOssitaglio_Panel1"
Me.stbOssitaglio_Panel1.Size = New System.Drawing.Size(634, 25)
Me.stbOssitaglio_Panel1.Spring = True
Me.stbOssitaglio_Panel1.Text = "Versione: x.y.z.w"
Me.stbOssitaglio_Panel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'stbOssitaglio_Panel2
'
Me.stbOssitaglio_Panel2.AutoSize = False
Me.stbOssitaglio_Panel2.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
Me.stbOssitaglio_Panel2.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
Me.stbOssitaglio_Panel2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.stbOssitaglio_Panel2.Margin = New System.Windows.Forms.Padding(0)
Me.stbOssitaglio_Panel2.Name = "stbOssitaglio_Panel2"
Me.stbOssitaglio_Panel2.Size = New System.Drawing.Size(71, 25)
Me.stbOssitaglio_Panel2.Text = "22:45"
Me.stbOssitaglio_Panel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
Me.stbOssitaglio_Panel2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
'
'stbOssitaglio_Panel3
'
Me.stbOssitaglio_Panel3.AutoSize = False
Me.stbOssitaglio_Panel3.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
Me.stbOssitaglio_Panel3.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
Me.stbOssitaglio_Panel3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.stbOssitaglio_Panel3.Margin = New System.Windows.Forms.Padding(0)
Me.stbOssitaglio_Panel3.Name = "stbOssitaglio_Panel3"
Me.stbOssitaglio_Panel3.Size = New System.Drawing.Size(80, 25)
Me.stbOssitaglio_Panel3.Text = "17-Feb-15"
Me.stbOssitaglio_Panel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
Me.stbOssitaglio_Panel3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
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
'butAggiungiElemento
'
Me.butAggiungiElemento.BackColor = System.Drawing.SystemColors.Control
Me.butAggiungiElemento.Cursor = System.Windows.Forms.Cursors.Default
Me.butAggiungiElemento.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.butAggiungiElemento.ForeColor = System.Drawing.SystemColors.ControlText
Me.butAggiungiElemento.Location = New System.Drawing.Point(162, 528)
Me.butAggiungiElemento.Name = "butAggiungiElemento"
Me.butAggiungiElemento.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.butAggiungiElemento.Size = New System.Drawing.Size(79, 41)
Me.butAggiungiElemento.TabIndex = 2
Me.butAggiungiElemento.Text = " &Aggiungi Elemento"
Me.butAggiungiElemento.UseVisualStyleBackColor = False
'
'butEliminaElemento
'
Me.butEliminaElemento.BackColor = System.Drawing.SystemColors.Control
Me.butEliminaElemento.Cursor = System.Windows.Forms.Cursors.Default
Me.butEliminaElemento.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.butEliminaElemento.ForeColor = System.Drawing.SystemColors.ControlText
Me.butEliminaElemento.Location = New System.Drawing.Point(241, 528)
Me.butEliminaElemento.Name = "butEliminaElemento"
Me.butEliminaElemento.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.butEliminaElemento.Size = New System.Drawing.Size(79, 41)
Me.butEliminaElemento.TabIndex = 3
Me.butEliminaElemento.Text = "  &Elimina Elemento"
Me.butEliminaElemento.UseVisualStyleBackColor = False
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
Me.labTitolo.TabIndex = 9
Me.labTitolo.Text = "OssiTaglio Ver 1.0"
Me.labTitolo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'frmOssiTaglio
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackColor = System.Drawing.SystemColors.Control
Me.ClientSize = New System.Drawing.Size(800, 600)
Me.ControlBox = False
Me.Controls.Add(Me.butLaser)
Me.Controls.Add(Me.Picture1)
Me.Controls.Add(Me.butInviaDati)
Me.Controls.Add(Me.butOssiTaglio)
Me.Controls.Add(Me.butWaterJet)
Me.Controls.Add(Me.butPlasma)
Me.Controls.Add(Me.frmProcesso)
Me.Controls.Add(Me.butF3)
Me.Controls.Add(Me.frmDatiGenerali)
Me.Controls.Add(Me.stbOssitaglio)
Me.Controls.Add(Me.butSalva)
Me.Controls.Add(Me.butAggiungiElemento)
Me.Controls.Add(Me.butEliminaElemento)
Me.Controls.Add(Me.butFactory)
Me.Controls.Add(Me.labTitolo)
Me.Cursor = System.Windows.Forms.Cursors.Default
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
Me.KeyPreview = True
Me.Location = New System.Drawing.Point(1, 1)
Me.MaximizeBox = False
Me.Name = "frmOssiTaglio"
Me.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
Me.frmProcesso.ResumeLayout(False)
Me.frmProcesso.PerformLayout()
Me.frmDatiGenerali.ResumeLayout(False)
Me.frmDatiGenerali.PerformLayout()
Me.stbOssitaglio.ResumeLayout(False)
Me.stbOssitaglio.PerformLayout()
Me.ResumeLayout(False)
Me.PerformLayout()

	End Sub
#End Region
End Class
