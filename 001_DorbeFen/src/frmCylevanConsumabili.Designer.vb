<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCylevanConsumabili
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
	Public WithEvents txtProcessoAttivo As System.Windows.Forms.TextBox
	Public WithEvents txtElettrodo As System.Windows.Forms.TextBox
	Public WithEvents txtTuboAcqua As System.Windows.Forms.TextBox
	Public WithEvents txtSupportoUgello As System.Windows.Forms.TextBox
	Public WithEvents txtProtezioneUgello As System.Windows.Forms.TextBox
	Public WithEvents txtPortaUgelloH2O As System.Windows.Forms.TextBox
	Public WithEvents txtUgello As System.Windows.Forms.TextBox
	Public WithEvents txtDiffusore As System.Windows.Forms.TextBox
	Public WithEvents butChiudi As System.Windows.Forms.Button
	Public WithEvents labProtezioneUgello As System.Windows.Forms.Label
	Public WithEvents labPortaUgelloH2O As System.Windows.Forms.Label
	Public WithEvents labUgello As System.Windows.Forms.Label
	Public WithEvents labElettrodo As System.Windows.Forms.Label
	Public WithEvents labTuboAcqua As System.Windows.Forms.Label
	Public WithEvents labSupportoUgello As System.Windows.Forms.Label
	Public WithEvents labDiffusore As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCylevanConsumabili))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.txtProcessoAttivo = New System.Windows.Forms.TextBox()
		Me.txtElettrodo = New System.Windows.Forms.TextBox()
		Me.txtTuboAcqua = New System.Windows.Forms.TextBox()
		Me.txtSupportoUgello = New System.Windows.Forms.TextBox()
		Me.txtProtezioneUgello = New System.Windows.Forms.TextBox()
		Me.txtPortaUgelloH2O = New System.Windows.Forms.TextBox()
		Me.txtUgello = New System.Windows.Forms.TextBox()
		Me.txtDiffusore = New System.Windows.Forms.TextBox()
		Me.butChiudi = New System.Windows.Forms.Button()
		Me.labProtezioneUgello = New System.Windows.Forms.Label()
		Me.labPortaUgelloH2O = New System.Windows.Forms.Label()
		Me.labUgello = New System.Windows.Forms.Label()
		Me.labElettrodo = New System.Windows.Forms.Label()
		Me.labTuboAcqua = New System.Windows.Forms.Label()
		Me.labSupportoUgello = New System.Windows.Forms.Label()
		Me.labDiffusore = New System.Windows.Forms.Label()
		Me.picTuboAcqua = New System.Windows.Forms.PictureBox()
		Me.picSupportoUgello = New System.Windows.Forms.PictureBox()
		Me.picProtezioneUgello = New System.Windows.Forms.PictureBox()
		Me.picPortaUgelloH2O = New System.Windows.Forms.PictureBox()
		Me.picUgello = New System.Windows.Forms.PictureBox()
		Me.picDiffusore = New System.Windows.Forms.PictureBox()
		Me.picElettrodo = New System.Windows.Forms.PictureBox()
		Me.txtElettrodo_PN = New System.Windows.Forms.TextBox()
		Me.txtTuboAcqua_PN = New System.Windows.Forms.TextBox()
		Me.txtSupportoUgello_PN = New System.Windows.Forms.TextBox()
		Me.txtProtezioneUgello_PN = New System.Windows.Forms.TextBox()
		Me.txtPortaUgelloH2O_PN = New System.Windows.Forms.TextBox()
		Me.txtUgello_PN = New System.Windows.Forms.TextBox()
		Me.txtDiffusore_PN = New System.Windows.Forms.TextBox()
		Me.txtCurrentRange = New System.Windows.Forms.TextBox()
		CType(Me.picTuboAcqua, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picSupportoUgello, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picProtezioneUgello, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picPortaUgelloH2O, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picUgello, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picDiffusore, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picElettrodo, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'txtProcessoAttivo
		'
		Me.txtProcessoAttivo.AcceptsReturn = True
		Me.txtProcessoAttivo.BackColor = System.Drawing.SystemColors.Control
		Me.txtProcessoAttivo.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtProcessoAttivo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtProcessoAttivo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProcessoAttivo.Location = New System.Drawing.Point(4, 2)
		Me.txtProcessoAttivo.MaxLength = 0
		Me.txtProcessoAttivo.Name = "txtProcessoAttivo"
		Me.txtProcessoAttivo.ReadOnly = True
		Me.txtProcessoAttivo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtProcessoAttivo.Size = New System.Drawing.Size(804, 22)
		Me.txtProcessoAttivo.TabIndex = 17
		Me.txtProcessoAttivo.Text = "processo attivo......................"
		'
		'txtElettrodo
		'
		Me.txtElettrodo.AcceptsReturn = True
		Me.txtElettrodo.BackColor = System.Drawing.SystemColors.Control
		Me.txtElettrodo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtElettrodo.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtElettrodo.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtElettrodo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtElettrodo.Location = New System.Drawing.Point(368, 421)
		Me.txtElettrodo.MaxLength = 0
		Me.txtElettrodo.Name = "txtElettrodo"
		Me.txtElettrodo.ReadOnly = True
		Me.txtElettrodo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtElettrodo.Size = New System.Drawing.Size(158, 27)
		Me.txtElettrodo.TabIndex = 16
		Me.txtElettrodo.TabStop = False
		Me.txtElettrodo.Text = "Art. 2360"
		Me.txtElettrodo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTuboAcqua
		'
		Me.txtTuboAcqua.AcceptsReturn = True
		Me.txtTuboAcqua.BackColor = System.Drawing.SystemColors.Control
		Me.txtTuboAcqua.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtTuboAcqua.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTuboAcqua.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTuboAcqua.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTuboAcqua.Location = New System.Drawing.Point(368, 491)
		Me.txtTuboAcqua.MaxLength = 0
		Me.txtTuboAcqua.Name = "txtTuboAcqua"
		Me.txtTuboAcqua.ReadOnly = True
		Me.txtTuboAcqua.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTuboAcqua.Size = New System.Drawing.Size(158, 27)
		Me.txtTuboAcqua.TabIndex = 14
		Me.txtTuboAcqua.TabStop = False
		Me.txtTuboAcqua.Text = "Art. 1628"
		Me.txtTuboAcqua.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtSupportoUgello
		'
		Me.txtSupportoUgello.AcceptsReturn = True
		Me.txtSupportoUgello.BackColor = System.Drawing.SystemColors.Control
		Me.txtSupportoUgello.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtSupportoUgello.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSupportoUgello.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSupportoUgello.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSupportoUgello.Location = New System.Drawing.Point(368, 71)
		Me.txtSupportoUgello.MaxLength = 0
		Me.txtSupportoUgello.Name = "txtSupportoUgello"
		Me.txtSupportoUgello.ReadOnly = True
		Me.txtSupportoUgello.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSupportoUgello.Size = New System.Drawing.Size(158, 27)
		Me.txtSupportoUgello.TabIndex = 13
		Me.txtSupportoUgello.TabStop = False
		Me.txtSupportoUgello.Text = "Art. 2880"
		Me.txtSupportoUgello.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtProtezioneUgello
		'
		Me.txtProtezioneUgello.AcceptsReturn = True
		Me.txtProtezioneUgello.BackColor = System.Drawing.SystemColors.Control
		Me.txtProtezioneUgello.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtProtezioneUgello.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtProtezioneUgello.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtProtezioneUgello.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProtezioneUgello.Location = New System.Drawing.Point(368, 141)
		Me.txtProtezioneUgello.MaxLength = 0
		Me.txtProtezioneUgello.Name = "txtProtezioneUgello"
		Me.txtProtezioneUgello.ReadOnly = True
		Me.txtProtezioneUgello.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtProtezioneUgello.Size = New System.Drawing.Size(158, 27)
		Me.txtProtezioneUgello.TabIndex = 12
		Me.txtProtezioneUgello.TabStop = False
		Me.txtProtezioneUgello.Text = "Art. 2995"
		Me.txtProtezioneUgello.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtPortaUgelloH2O
		'
		Me.txtPortaUgelloH2O.AcceptsReturn = True
		Me.txtPortaUgelloH2O.BackColor = System.Drawing.SystemColors.Control
		Me.txtPortaUgelloH2O.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtPortaUgelloH2O.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPortaUgelloH2O.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtPortaUgelloH2O.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPortaUgelloH2O.Location = New System.Drawing.Point(368, 211)
		Me.txtPortaUgelloH2O.MaxLength = 0
		Me.txtPortaUgelloH2O.Name = "txtPortaUgelloH2O"
		Me.txtPortaUgelloH2O.ReadOnly = True
		Me.txtPortaUgelloH2O.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPortaUgelloH2O.Size = New System.Drawing.Size(158, 27)
		Me.txtPortaUgelloH2O.TabIndex = 11
		Me.txtPortaUgelloH2O.Text = "Art. 2904"
		Me.txtPortaUgelloH2O.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtUgello
		'
		Me.txtUgello.AcceptsReturn = True
		Me.txtUgello.BackColor = System.Drawing.SystemColors.Control
		Me.txtUgello.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtUgello.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUgello.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtUgello.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUgello.Location = New System.Drawing.Point(368, 281)
		Me.txtUgello.MaxLength = 0
		Me.txtUgello.Name = "txtUgello"
		Me.txtUgello.ReadOnly = True
		Me.txtUgello.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUgello.Size = New System.Drawing.Size(158, 27)
		Me.txtUgello.TabIndex = 10
		Me.txtUgello.TabStop = False
		Me.txtUgello.Text = "Art. 2713"
		Me.txtUgello.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtDiffusore
		'
		Me.txtDiffusore.AcceptsReturn = True
		Me.txtDiffusore.BackColor = System.Drawing.SystemColors.Control
		Me.txtDiffusore.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtDiffusore.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDiffusore.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDiffusore.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDiffusore.Location = New System.Drawing.Point(368, 351)
		Me.txtDiffusore.MaxLength = 0
		Me.txtDiffusore.Name = "txtDiffusore"
		Me.txtDiffusore.ReadOnly = True
		Me.txtDiffusore.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDiffusore.Size = New System.Drawing.Size(158, 27)
		Me.txtDiffusore.TabIndex = 9
		Me.txtDiffusore.TabStop = False
		Me.txtDiffusore.Text = "Art. 2853"
		Me.txtDiffusore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'butChiudi
		'
		Me.butChiudi.BackColor = System.Drawing.SystemColors.Control
		Me.butChiudi.Cursor = System.Windows.Forms.Cursors.Default
		Me.butChiudi.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.butChiudi.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butChiudi.Location = New System.Drawing.Point(701, 519)
		Me.butChiudi.Name = "butChiudi"
		Me.butChiudi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butChiudi.Size = New System.Drawing.Size(81, 47)
		Me.butChiudi.TabIndex = 0
		Me.butChiudi.Text = "&Chiudi"
		Me.butChiudi.UseVisualStyleBackColor = False
		'
		'labProtezioneUgello
		'
		Me.labProtezioneUgello.BackColor = System.Drawing.SystemColors.Control
		Me.labProtezioneUgello.Cursor = System.Windows.Forms.Cursors.Default
		Me.labProtezioneUgello.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.labProtezioneUgello.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labProtezioneUgello.Location = New System.Drawing.Point(12, 141)
		Me.labProtezioneUgello.Name = "labProtezioneUgello"
		Me.labProtezioneUgello.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.labProtezioneUgello.Size = New System.Drawing.Size(265, 20)
		Me.labProtezioneUgello.TabIndex = 7
		Me.labProtezioneUgello.Text = "AD - ProtezioneUgello"
		Me.labProtezioneUgello.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'labPortaUgelloH2O
		'
		Me.labPortaUgelloH2O.BackColor = System.Drawing.SystemColors.Control
		Me.labPortaUgelloH2O.Cursor = System.Windows.Forms.Cursors.Default
		Me.labPortaUgelloH2O.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.labPortaUgelloH2O.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labPortaUgelloH2O.Location = New System.Drawing.Point(12, 211)
		Me.labPortaUgelloH2O.Name = "labPortaUgelloH2O"
		Me.labPortaUgelloH2O.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.labPortaUgelloH2O.Size = New System.Drawing.Size(265, 20)
		Me.labPortaUgelloH2O.TabIndex = 6
		Me.labPortaUgelloH2O.Text = "AB - PortaUgelloH2O"
		Me.labPortaUgelloH2O.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'labUgello
		'
		Me.labUgello.BackColor = System.Drawing.SystemColors.Control
		Me.labUgello.Cursor = System.Windows.Forms.Cursors.Default
		Me.labUgello.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.labUgello.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labUgello.Location = New System.Drawing.Point(12, 281)
		Me.labUgello.Name = "labUgello"
		Me.labUgello.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.labUgello.Size = New System.Drawing.Size(265, 20)
		Me.labUgello.TabIndex = 5
		Me.labUgello.Text = "Z - Ugello"
		Me.labUgello.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'labElettrodo
		'
		Me.labElettrodo.BackColor = System.Drawing.SystemColors.Control
		Me.labElettrodo.Cursor = System.Windows.Forms.Cursors.Default
		Me.labElettrodo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.labElettrodo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labElettrodo.Location = New System.Drawing.Point(12, 428)
		Me.labElettrodo.Name = "labElettrodo"
		Me.labElettrodo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.labElettrodo.Size = New System.Drawing.Size(265, 20)
		Me.labElettrodo.TabIndex = 4
		Me.labElettrodo.Text = "V - Elettrodo"
		Me.labElettrodo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'labTuboAcqua
		'
		Me.labTuboAcqua.BackColor = System.Drawing.SystemColors.Control
		Me.labTuboAcqua.Cursor = System.Windows.Forms.Cursors.Default
		Me.labTuboAcqua.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.labTuboAcqua.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labTuboAcqua.Location = New System.Drawing.Point(12, 498)
		Me.labTuboAcqua.Name = "labTuboAcqua"
		Me.labTuboAcqua.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.labTuboAcqua.Size = New System.Drawing.Size(265, 20)
		Me.labTuboAcqua.TabIndex = 3
		Me.labTuboAcqua.Text = "AH - TuboAcqua"
		Me.labTuboAcqua.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'labSupportoUgello
		'
		Me.labSupportoUgello.BackColor = System.Drawing.SystemColors.Control
		Me.labSupportoUgello.Cursor = System.Windows.Forms.Cursors.Default
		Me.labSupportoUgello.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.labSupportoUgello.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labSupportoUgello.Location = New System.Drawing.Point(12, 71)
		Me.labSupportoUgello.Name = "labSupportoUgello"
		Me.labSupportoUgello.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.labSupportoUgello.Size = New System.Drawing.Size(265, 20)
		Me.labSupportoUgello.TabIndex = 2
		Me.labSupportoUgello.Text = "AF - SupportoUgello"
		Me.labSupportoUgello.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'labDiffusore
		'
		Me.labDiffusore.BackColor = System.Drawing.SystemColors.Control
		Me.labDiffusore.Cursor = System.Windows.Forms.Cursors.Default
		Me.labDiffusore.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.labDiffusore.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labDiffusore.Location = New System.Drawing.Point(12, 358)
		Me.labDiffusore.Name = "labDiffusore"
		Me.labDiffusore.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.labDiffusore.Size = New System.Drawing.Size(265, 20)
		Me.labDiffusore.TabIndex = 1
		Me.labDiffusore.Text = " X - Diffusore"
		Me.labDiffusore.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'picTuboAcqua
		'
		Me.picTuboAcqua.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.picTuboAcqua.Image = CType(resources.GetObject("picTuboAcqua.Image"), System.Drawing.Image)
		Me.picTuboAcqua.Location = New System.Drawing.Point(283, 448)
		Me.picTuboAcqua.Name = "picTuboAcqua"
		Me.picTuboAcqua.Size = New System.Drawing.Size(79, 70)
		Me.picTuboAcqua.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picTuboAcqua.TabIndex = 25
		Me.picTuboAcqua.TabStop = False
		'
		'picSupportoUgello
		'
		Me.picSupportoUgello.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.picSupportoUgello.Image = CType(resources.GetObject("picSupportoUgello.Image"), System.Drawing.Image)
		Me.picSupportoUgello.Location = New System.Drawing.Point(283, 28)
		Me.picSupportoUgello.Name = "picSupportoUgello"
		Me.picSupportoUgello.Size = New System.Drawing.Size(79, 70)
		Me.picSupportoUgello.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picSupportoUgello.TabIndex = 24
		Me.picSupportoUgello.TabStop = False
		'
		'picProtezioneUgello
		'
		Me.picProtezioneUgello.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.picProtezioneUgello.Image = CType(resources.GetObject("picProtezioneUgello.Image"), System.Drawing.Image)
		Me.picProtezioneUgello.Location = New System.Drawing.Point(283, 98)
		Me.picProtezioneUgello.Name = "picProtezioneUgello"
		Me.picProtezioneUgello.Size = New System.Drawing.Size(79, 70)
		Me.picProtezioneUgello.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picProtezioneUgello.TabIndex = 23
		Me.picProtezioneUgello.TabStop = False
		'
		'picPortaUgelloH2O
		'
		Me.picPortaUgelloH2O.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.picPortaUgelloH2O.Image = CType(resources.GetObject("picPortaUgelloH2O.Image"), System.Drawing.Image)
		Me.picPortaUgelloH2O.Location = New System.Drawing.Point(283, 168)
		Me.picPortaUgelloH2O.Name = "picPortaUgelloH2O"
		Me.picPortaUgelloH2O.Size = New System.Drawing.Size(79, 70)
		Me.picPortaUgelloH2O.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picPortaUgelloH2O.TabIndex = 22
		Me.picPortaUgelloH2O.TabStop = False
		'
		'picUgello
		'
		Me.picUgello.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.picUgello.Image = CType(resources.GetObject("picUgello.Image"), System.Drawing.Image)
		Me.picUgello.Location = New System.Drawing.Point(283, 238)
		Me.picUgello.Name = "picUgello"
		Me.picUgello.Size = New System.Drawing.Size(79, 70)
		Me.picUgello.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picUgello.TabIndex = 21
		Me.picUgello.TabStop = False
		'
		'picDiffusore
		'
		Me.picDiffusore.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.picDiffusore.Image = CType(resources.GetObject("picDiffusore.Image"), System.Drawing.Image)
		Me.picDiffusore.Location = New System.Drawing.Point(283, 308)
		Me.picDiffusore.Name = "picDiffusore"
		Me.picDiffusore.Size = New System.Drawing.Size(79, 70)
		Me.picDiffusore.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picDiffusore.TabIndex = 20
		Me.picDiffusore.TabStop = False
		'
		'picElettrodo
		'
		Me.picElettrodo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.picElettrodo.Image = CType(resources.GetObject("picElettrodo.Image"), System.Drawing.Image)
		Me.picElettrodo.Location = New System.Drawing.Point(283, 378)
		Me.picElettrodo.Name = "picElettrodo"
		Me.picElettrodo.Size = New System.Drawing.Size(79, 70)
		Me.picElettrodo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picElettrodo.TabIndex = 19
		Me.picElettrodo.TabStop = False
		'
		'txtElettrodo_PN
		'
		Me.txtElettrodo_PN.AcceptsReturn = True
		Me.txtElettrodo_PN.BackColor = System.Drawing.SystemColors.Control
		Me.txtElettrodo_PN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtElettrodo_PN.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtElettrodo_PN.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtElettrodo_PN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtElettrodo_PN.Location = New System.Drawing.Point(532, 421)
		Me.txtElettrodo_PN.MaxLength = 0
		Me.txtElettrodo_PN.Name = "txtElettrodo_PN"
		Me.txtElettrodo_PN.ReadOnly = True
		Me.txtElettrodo_PN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtElettrodo_PN.Size = New System.Drawing.Size(159, 27)
		Me.txtElettrodo_PN.TabIndex = 32
		Me.txtElettrodo_PN.TabStop = False
		Me.txtElettrodo_PN.Text = "5710663"
		Me.txtElettrodo_PN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTuboAcqua_PN
		'
		Me.txtTuboAcqua_PN.AcceptsReturn = True
		Me.txtTuboAcqua_PN.BackColor = System.Drawing.SystemColors.Control
		Me.txtTuboAcqua_PN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtTuboAcqua_PN.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTuboAcqua_PN.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTuboAcqua_PN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTuboAcqua_PN.Location = New System.Drawing.Point(532, 491)
		Me.txtTuboAcqua_PN.MaxLength = 0
		Me.txtTuboAcqua_PN.Name = "txtTuboAcqua_PN"
		Me.txtTuboAcqua_PN.ReadOnly = True
		Me.txtTuboAcqua_PN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTuboAcqua_PN.Size = New System.Drawing.Size(159, 27)
		Me.txtTuboAcqua_PN.TabIndex = 31
		Me.txtTuboAcqua_PN.TabStop = False
		Me.txtTuboAcqua_PN.Text = "3065244"
		Me.txtTuboAcqua_PN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtSupportoUgello_PN
		'
		Me.txtSupportoUgello_PN.AcceptsReturn = True
		Me.txtSupportoUgello_PN.BackColor = System.Drawing.SystemColors.Control
		Me.txtSupportoUgello_PN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtSupportoUgello_PN.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSupportoUgello_PN.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSupportoUgello_PN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSupportoUgello_PN.Location = New System.Drawing.Point(532, 71)
		Me.txtSupportoUgello_PN.MaxLength = 0
		Me.txtSupportoUgello_PN.Name = "txtSupportoUgello_PN"
		Me.txtSupportoUgello_PN.ReadOnly = True
		Me.txtSupportoUgello_PN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSupportoUgello_PN.Size = New System.Drawing.Size(159, 27)
		Me.txtSupportoUgello_PN.TabIndex = 30
		Me.txtSupportoUgello_PN.TabStop = False
		Me.txtSupportoUgello_PN.Text = "5710265"
		Me.txtSupportoUgello_PN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtProtezioneUgello_PN
		'
		Me.txtProtezioneUgello_PN.AcceptsReturn = True
		Me.txtProtezioneUgello_PN.BackColor = System.Drawing.SystemColors.Control
		Me.txtProtezioneUgello_PN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtProtezioneUgello_PN.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtProtezioneUgello_PN.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtProtezioneUgello_PN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProtezioneUgello_PN.Location = New System.Drawing.Point(532, 141)
		Me.txtProtezioneUgello_PN.MaxLength = 0
		Me.txtProtezioneUgello_PN.Name = "txtProtezioneUgello_PN"
		Me.txtProtezioneUgello_PN.ReadOnly = True
		Me.txtProtezioneUgello_PN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtProtezioneUgello_PN.Size = New System.Drawing.Size(159, 27)
		Me.txtProtezioneUgello_PN.TabIndex = 29
		Me.txtProtezioneUgello_PN.TabStop = False
		Me.txtProtezioneUgello_PN.Text = "3063209"
		Me.txtProtezioneUgello_PN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtPortaUgelloH2O_PN
		'
		Me.txtPortaUgelloH2O_PN.AcceptsReturn = True
		Me.txtPortaUgelloH2O_PN.BackColor = System.Drawing.SystemColors.Control
		Me.txtPortaUgelloH2O_PN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtPortaUgelloH2O_PN.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPortaUgelloH2O_PN.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtPortaUgelloH2O_PN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPortaUgelloH2O_PN.Location = New System.Drawing.Point(532, 211)
		Me.txtPortaUgelloH2O_PN.MaxLength = 0
		Me.txtPortaUgelloH2O_PN.Name = "txtPortaUgelloH2O_PN"
		Me.txtPortaUgelloH2O_PN.ReadOnly = True
		Me.txtPortaUgelloH2O_PN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPortaUgelloH2O_PN.Size = New System.Drawing.Size(159, 27)
		Me.txtPortaUgelloH2O_PN.TabIndex = 28
		Me.txtPortaUgelloH2O_PN.Text = "5710388"
		Me.txtPortaUgelloH2O_PN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtUgello_PN
		'
		Me.txtUgello_PN.AcceptsReturn = True
		Me.txtUgello_PN.BackColor = System.Drawing.SystemColors.Control
		Me.txtUgello_PN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtUgello_PN.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUgello_PN.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtUgello_PN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUgello_PN.Location = New System.Drawing.Point(532, 280)
		Me.txtUgello_PN.MaxLength = 0
		Me.txtUgello_PN.Name = "txtUgello_PN"
		Me.txtUgello_PN.ReadOnly = True
		Me.txtUgello_PN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUgello_PN.Size = New System.Drawing.Size(159, 27)
		Me.txtUgello_PN.TabIndex = 27
		Me.txtUgello_PN.TabStop = False
		Me.txtUgello_PN.Text = "3110243"
		Me.txtUgello_PN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtDiffusore_PN
		'
		Me.txtDiffusore_PN.AcceptsReturn = True
		Me.txtDiffusore_PN.BackColor = System.Drawing.SystemColors.Control
		Me.txtDiffusore_PN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtDiffusore_PN.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDiffusore_PN.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDiffusore_PN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDiffusore_PN.Location = New System.Drawing.Point(532, 351)
		Me.txtDiffusore_PN.MaxLength = 0
		Me.txtDiffusore_PN.Name = "txtDiffusore_PN"
		Me.txtDiffusore_PN.ReadOnly = True
		Me.txtDiffusore_PN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDiffusore_PN.Size = New System.Drawing.Size(159, 27)
		Me.txtDiffusore_PN.TabIndex = 26
		Me.txtDiffusore_PN.TabStop = False
		Me.txtDiffusore_PN.Text = "3160309"
		Me.txtDiffusore_PN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtCurrentRange
		'
		Me.txtCurrentRange.AcceptsReturn = True
		Me.txtCurrentRange.BackColor = System.Drawing.SystemColors.Control
		Me.txtCurrentRange.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtCurrentRange.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCurrentRange.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCurrentRange.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCurrentRange.Location = New System.Drawing.Point(15, 530)
		Me.txtCurrentRange.MaxLength = 0
		Me.txtCurrentRange.Name = "txtCurrentRange"
		Me.txtCurrentRange.ReadOnly = True
		Me.txtCurrentRange.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCurrentRange.Size = New System.Drawing.Size(158, 31)
		Me.txtCurrentRange.TabIndex = 33
		Me.txtCurrentRange.TabStop = False
		Me.txtCurrentRange.Text = "20-40 A"
		Me.txtCurrentRange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'frmCylevanConsumabili
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(794, 576)
		Me.ControlBox = False
		Me.Controls.Add(Me.txtCurrentRange)
		Me.Controls.Add(Me.txtElettrodo_PN)
		Me.Controls.Add(Me.txtTuboAcqua_PN)
		Me.Controls.Add(Me.txtSupportoUgello_PN)
		Me.Controls.Add(Me.txtProtezioneUgello_PN)
		Me.Controls.Add(Me.txtPortaUgelloH2O_PN)
		Me.Controls.Add(Me.txtUgello_PN)
		Me.Controls.Add(Me.txtDiffusore_PN)
		Me.Controls.Add(Me.picTuboAcqua)
		Me.Controls.Add(Me.picSupportoUgello)
		Me.Controls.Add(Me.picProtezioneUgello)
		Me.Controls.Add(Me.picPortaUgelloH2O)
		Me.Controls.Add(Me.picUgello)
		Me.Controls.Add(Me.picDiffusore)
		Me.Controls.Add(Me.picElettrodo)
		Me.Controls.Add(Me.txtProcessoAttivo)
		Me.Controls.Add(Me.txtElettrodo)
		Me.Controls.Add(Me.txtTuboAcqua)
		Me.Controls.Add(Me.txtSupportoUgello)
		Me.Controls.Add(Me.txtProtezioneUgello)
		Me.Controls.Add(Me.txtPortaUgelloH2O)
		Me.Controls.Add(Me.txtUgello)
		Me.Controls.Add(Me.txtDiffusore)
		Me.Controls.Add(Me.butChiudi)
		Me.Controls.Add(Me.labProtezioneUgello)
		Me.Controls.Add(Me.labPortaUgelloH2O)
		Me.Controls.Add(Me.labUgello)
		Me.Controls.Add(Me.labElettrodo)
		Me.Controls.Add(Me.labTuboAcqua)
		Me.Controls.Add(Me.labSupportoUgello)
		Me.Controls.Add(Me.labDiffusore)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Location = New System.Drawing.Point(3, 21)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmCylevanConsumabili"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Ricambi Torcia"
		CType(Me.picTuboAcqua, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picSupportoUgello, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picProtezioneUgello, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picPortaUgelloH2O, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picUgello, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picDiffusore, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picElettrodo, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents picElettrodo As System.Windows.Forms.PictureBox
	Friend WithEvents picDiffusore As System.Windows.Forms.PictureBox
	Friend WithEvents picUgello As System.Windows.Forms.PictureBox
	Friend WithEvents picPortaUgelloH2O As System.Windows.Forms.PictureBox
	Friend WithEvents picProtezioneUgello As System.Windows.Forms.PictureBox
	Friend WithEvents picSupportoUgello As System.Windows.Forms.PictureBox
	Friend WithEvents picTuboAcqua As System.Windows.Forms.PictureBox
	Public WithEvents txtElettrodo_PN As System.Windows.Forms.TextBox
	Public WithEvents txtTuboAcqua_PN As System.Windows.Forms.TextBox
	Public WithEvents txtSupportoUgello_PN As System.Windows.Forms.TextBox
	Public WithEvents txtProtezioneUgello_PN As System.Windows.Forms.TextBox
	Public WithEvents txtPortaUgelloH2O_PN As System.Windows.Forms.TextBox
	Public WithEvents txtUgello_PN As System.Windows.Forms.TextBox
	Public WithEvents txtDiffusore_PN As System.Windows.Forms.TextBox
	Public WithEvents txtCurrentRange As System.Windows.Forms.TextBox
#End Region
End Class
