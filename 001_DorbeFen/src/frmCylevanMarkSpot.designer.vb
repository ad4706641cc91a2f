<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCylevanMarkSpot
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents butChiudi As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.butChiudi = New System.Windows.Forms.Button()
        Me.frmMarcatura = New System.Windows.Forms.GroupBox()
        Me.txtCorrenteArcoMark = New System.Windows.Forms.TextBox()
        Me._Label19_1 = New System.Windows.Forms.Label()
        Me.labCorrenteArcoMark = New System.Windows.Forms.Label()
        Me.txtGasCutflowMark = New System.Windows.Forms.TextBox()
        Me.txtGasSecondaryPreflowMark = New System.Windows.Forms.TextBox()
        Me.txtGasSecondaryCutflowMark = New System.Windows.Forms.TextBox()
        Me.txtGasPreflowMark = New System.Windows.Forms.TextBox()
        Me.txtPressioneSecondaryPreflowMark = New System.Windows.Forms.TextBox()
        Me.txtPressioneSecondaryCutflowMark = New System.Windows.Forms.TextBox()
        Me.txtPressioneCutflowMark = New System.Windows.Forms.TextBox()
        Me.txtPressionePreflowMark = New System.Windows.Forms.TextBox()
        Me.labGasSecondaryPreflowMark = New System.Windows.Forms.Label()
        Me.labGasSecondaryCutflowMark = New System.Windows.Forms.Label()
        Me.labSecondaryPreflowMark = New System.Windows.Forms.Label()
        Me.labSecondaryCutflowMark = New System.Windows.Forms.Label()
        Me.abGasCutflowMark = New System.Windows.Forms.Label()
        Me.labPlasmaCutflowMark = New System.Windows.Forms.Label()
        Me.labGasPreflowMark = New System.Windows.Forms.Label()
        Me.labPlasmaPreflowMark = New System.Windows.Forms.Label()
        Me.Picture1 = New System.Windows.Forms.PictureBox()
        Me.txtProcessoAttivo = New System.Windows.Forms.Label()
        Me.butFactory = New System.Windows.Forms.Button()
        Me.butSalva = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.frmMarcatura.SuspendLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        ' 
        ' butChiudi
        ' 
        Me.butChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.butChiudi.Cursor = System.Windows.Forms.Cursors.Default
        Me.butChiudi.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butChiudi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butChiudi.Location = New System.Drawing.Point(636, 544)
        Me.butChiudi.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.butChiudi.Name = "butChiudi"
        Me.butChiudi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butChiudi.Size = New System.Drawing.Size(158, 41)
        Me.butChiudi.TabIndex = 6
        Me.butChiudi.Text = "&Chiudi"
        Me.butChiudi.UseVisualStyleBackColor = False
        ' 
        ' frmMarcatura
        ' 
        Me.frmMarcatura.BackColor = System.Drawing.SystemColors.Control
        Me.frmMarcatura.Controls.Add(Me.txtCorrenteArcoMark)
        Me.frmMarcatura.Controls.Add(Me._Label19_1)
        Me.frmMarcatura.Controls.Add(Me.labCorrenteArcoMark)
        Me.frmMarcatura.Controls.Add(Me.txtGasCutflowMark)
        Me.frmMarcatura.Controls.Add(Me.txtGasSecondaryPreflowMark)
        Me.frmMarcatura.Controls.Add(Me.txtGasSecondaryCutflowMark)
        Me.frmMarcatura.Controls.Add(Me.txtGasPreflowMark)
        Me.frmMarcatura.Controls.Add(Me.txtPressioneSecondaryPreflowMark)
        Me.frmMarcatura.Controls.Add(Me.txtPressioneSecondaryCutflowMark)
        Me.frmMarcatura.Controls.Add(Me.txtPressioneCutflowMark)
        Me.frmMarcatura.Controls.Add(Me.txtPressionePreflowMark)
        Me.frmMarcatura.Controls.Add(Me.labGasSecondaryPreflowMark)
        Me.frmMarcatura.Controls.Add(Me.labGasSecondaryCutflowMark)
        Me.frmMarcatura.Controls.Add(Me.labSecondaryPreflowMark)
        Me.frmMarcatura.Controls.Add(Me.labSecondaryCutflowMark)
        Me.frmMarcatura.Controls.Add(Me.abGasCutflowMark)
        Me.frmMarcatura.Controls.Add(Me.labPlasmaCutflowMark)
        Me.frmMarcatura.Controls.Add(Me.labGasPreflowMark)
        Me.frmMarcatura.Controls.Add(Me.labPlasmaPreflowMark)
        Me.frmMarcatura.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmMarcatura.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.frmMarcatura.Location = New System.Drawing.Point(12, 64)
        Me.frmMarcatura.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.frmMarcatura.Name = "frmMarcatura"
        Me.frmMarcatura.Padding = New System.Windows.Forms.Padding(0)
        Me.frmMarcatura.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmMarcatura.Size = New System.Drawing.Size(775, 248)
        Me.frmMarcatura.TabIndex = 123
        Me.frmMarcatura.TabStop = False
        Me.frmMarcatura.Text = "Marcatura"
        ' 
        ' txtCorrenteArcoMark
        ' 
        Me.txtCorrenteArcoMark.AcceptsReturn = True
        Me.txtCorrenteArcoMark.BackColor = System.Drawing.SystemColors.Window
        Me.txtCorrenteArcoMark.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCorrenteArcoMark.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCorrenteArcoMark.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCorrenteArcoMark.Location = New System.Drawing.Point(532, 194)
        Me.txtCorrenteArcoMark.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtCorrenteArcoMark.MaxLength = 0
        Me.txtCorrenteArcoMark.Name = "txtCorrenteArcoMark"
        Me.txtCorrenteArcoMark.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCorrenteArcoMark.Size = New System.Drawing.Size(119, 27)
        Me.txtCorrenteArcoMark.TabIndex = 132
        Me.txtCorrenteArcoMark.Text = "000000"
        Me.txtCorrenteArcoMark.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' _Label19_1
        ' 
        Me._Label19_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label19_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label19_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label19_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label19_1.Location = New System.Drawing.Point(660, 194)
        Me._Label19_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label19_1.Name = "_Label19_1"
        Me._Label19_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label19_1.Size = New System.Drawing.Size(57, 23)
        Me._Label19_1.TabIndex = 134
        Me._Label19_1.Text = "amp"
        Me._Label19_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ' 
        ' labCorrenteArcoMark
        ' 
        Me.labCorrenteArcoMark.BackColor = System.Drawing.SystemColors.Control
        Me.labCorrenteArcoMark.Cursor = System.Windows.Forms.Cursors.Default
        Me.labCorrenteArcoMark.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labCorrenteArcoMark.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCorrenteArcoMark.Location = New System.Drawing.Point(23, 194)
        Me.labCorrenteArcoMark.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labCorrenteArcoMark.Name = "labCorrenteArcoMark"
        Me.labCorrenteArcoMark.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labCorrenteArcoMark.Size = New System.Drawing.Size(501, 23)
        Me.labCorrenteArcoMark.TabIndex = 133
        Me.labCorrenteArcoMark.Text = "Corrente Arco"
        Me.labCorrenteArcoMark.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' txtGasCutflowMark
        ' 
        Me.txtGasCutflowMark.AcceptsReturn = True
        Me.txtGasCutflowMark.BackColor = System.Drawing.SystemColors.Window
        Me.txtGasCutflowMark.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGasCutflowMark.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGasCutflowMark.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGasCutflowMark.Location = New System.Drawing.Point(405, 57)
        Me.txtGasCutflowMark.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtGasCutflowMark.MaxLength = 0
        Me.txtGasCutflowMark.Name = "txtGasCutflowMark"
        Me.txtGasCutflowMark.ReadOnly = True
        Me.txtGasCutflowMark.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGasCutflowMark.Size = New System.Drawing.Size(117, 27)
        Me.txtGasCutflowMark.TabIndex = 125
        Me.txtGasCutflowMark.TabStop = False
        Me.txtGasCutflowMark.Text = "N2"
        Me.txtGasCutflowMark.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' txtGasSecondaryPreflowMark
        ' 
        Me.txtGasSecondaryPreflowMark.AcceptsReturn = True
        Me.txtGasSecondaryPreflowMark.BackColor = System.Drawing.SystemColors.Window
        Me.txtGasSecondaryPreflowMark.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGasSecondaryPreflowMark.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGasSecondaryPreflowMark.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGasSecondaryPreflowMark.Location = New System.Drawing.Point(405, 94)
        Me.txtGasSecondaryPreflowMark.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtGasSecondaryPreflowMark.MaxLength = 0
        Me.txtGasSecondaryPreflowMark.Name = "txtGasSecondaryPreflowMark"
        Me.txtGasSecondaryPreflowMark.ReadOnly = True
        Me.txtGasSecondaryPreflowMark.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGasSecondaryPreflowMark.Size = New System.Drawing.Size(117, 27)
        Me.txtGasSecondaryPreflowMark.TabIndex = 124
        Me.txtGasSecondaryPreflowMark.TabStop = False
        Me.txtGasSecondaryPreflowMark.Text = "H2O"
        Me.txtGasSecondaryPreflowMark.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' txtGasSecondaryCutflowMark
        ' 
        Me.txtGasSecondaryCutflowMark.AcceptsReturn = True
        Me.txtGasSecondaryCutflowMark.BackColor = System.Drawing.SystemColors.Window
        Me.txtGasSecondaryCutflowMark.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGasSecondaryCutflowMark.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGasSecondaryCutflowMark.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGasSecondaryCutflowMark.Location = New System.Drawing.Point(405, 130)
        Me.txtGasSecondaryCutflowMark.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtGasSecondaryCutflowMark.MaxLength = 0
        Me.txtGasSecondaryCutflowMark.Name = "txtGasSecondaryCutflowMark"
        Me.txtGasSecondaryCutflowMark.ReadOnly = True
        Me.txtGasSecondaryCutflowMark.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGasSecondaryCutflowMark.Size = New System.Drawing.Size(117, 27)
        Me.txtGasSecondaryCutflowMark.TabIndex = 124
        Me.txtGasSecondaryCutflowMark.TabStop = False
        Me.txtGasSecondaryCutflowMark.Text = "O2"
        Me.txtGasSecondaryCutflowMark.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' txtGasPreflowMark
        ' 
        Me.txtGasPreflowMark.AcceptsReturn = True
        Me.txtGasPreflowMark.BackColor = System.Drawing.SystemColors.Window
        Me.txtGasPreflowMark.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGasPreflowMark.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGasPreflowMark.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGasPreflowMark.Location = New System.Drawing.Point(405, 20)
        Me.txtGasPreflowMark.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtGasPreflowMark.MaxLength = 0
        Me.txtGasPreflowMark.Name = "txtGasPreflowMark"
        Me.txtGasPreflowMark.ReadOnly = True
        Me.txtGasPreflowMark.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGasPreflowMark.Size = New System.Drawing.Size(117, 27)
        Me.txtGasPreflowMark.TabIndex = 123
        Me.txtGasPreflowMark.TabStop = False
        Me.txtGasPreflowMark.Text = "N2"
        Me.txtGasPreflowMark.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' txtPressioneSecondaryPreflowMark
        ' 
        Me.txtPressioneSecondaryPreflowMark.AcceptsReturn = True
        Me.txtPressioneSecondaryPreflowMark.BackColor = System.Drawing.SystemColors.Window
        Me.txtPressioneSecondaryPreflowMark.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPressioneSecondaryPreflowMark.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPressioneSecondaryPreflowMark.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPressioneSecondaryPreflowMark.Location = New System.Drawing.Point(532, 94)
        Me.txtPressioneSecondaryPreflowMark.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtPressioneSecondaryPreflowMark.MaxLength = 0
        Me.txtPressioneSecondaryPreflowMark.Name = "txtPressioneSecondaryPreflowMark"
        Me.txtPressioneSecondaryPreflowMark.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPressioneSecondaryPreflowMark.Size = New System.Drawing.Size(119, 27)
        Me.txtPressioneSecondaryPreflowMark.TabIndex = 17
        Me.txtPressioneSecondaryPreflowMark.Text = "27"
        Me.txtPressioneSecondaryPreflowMark.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' txtPressioneSecondaryCutflowMark
        ' 
        Me.txtPressioneSecondaryCutflowMark.AcceptsReturn = True
        Me.txtPressioneSecondaryCutflowMark.BackColor = System.Drawing.SystemColors.Window
        Me.txtPressioneSecondaryCutflowMark.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPressioneSecondaryCutflowMark.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPressioneSecondaryCutflowMark.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPressioneSecondaryCutflowMark.Location = New System.Drawing.Point(532, 130)
        Me.txtPressioneSecondaryCutflowMark.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtPressioneSecondaryCutflowMark.MaxLength = 0
        Me.txtPressioneSecondaryCutflowMark.Name = "txtPressioneSecondaryCutflowMark"
        Me.txtPressioneSecondaryCutflowMark.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPressioneSecondaryCutflowMark.Size = New System.Drawing.Size(119, 27)
        Me.txtPressioneSecondaryCutflowMark.TabIndex = 17
        Me.txtPressioneSecondaryCutflowMark.Text = "37"
        Me.txtPressioneSecondaryCutflowMark.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' txtPressioneCutflowMark
        ' 
        Me.txtPressioneCutflowMark.AcceptsReturn = True
        Me.txtPressioneCutflowMark.BackColor = System.Drawing.SystemColors.Window
        Me.txtPressioneCutflowMark.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPressioneCutflowMark.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPressioneCutflowMark.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPressioneCutflowMark.Location = New System.Drawing.Point(532, 57)
        Me.txtPressioneCutflowMark.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtPressioneCutflowMark.MaxLength = 0
        Me.txtPressioneCutflowMark.Name = "txtPressioneCutflowMark"
        Me.txtPressioneCutflowMark.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPressioneCutflowMark.Size = New System.Drawing.Size(119, 27)
        Me.txtPressioneCutflowMark.TabIndex = 16
        Me.txtPressioneCutflowMark.Text = "12"
        Me.txtPressioneCutflowMark.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' txtPressionePreflowMark
        ' 
        Me.txtPressionePreflowMark.AcceptsReturn = True
        Me.txtPressionePreflowMark.BackColor = System.Drawing.SystemColors.Window
        Me.txtPressionePreflowMark.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPressionePreflowMark.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPressionePreflowMark.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPressionePreflowMark.Location = New System.Drawing.Point(532, 20)
        Me.txtPressionePreflowMark.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtPressionePreflowMark.MaxLength = 0
        Me.txtPressionePreflowMark.Name = "txtPressionePreflowMark"
        Me.txtPressionePreflowMark.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPressionePreflowMark.Size = New System.Drawing.Size(119, 27)
        Me.txtPressionePreflowMark.TabIndex = 15
        Me.txtPressionePreflowMark.Text = "24"
        Me.txtPressionePreflowMark.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' labGasSecondaryPreflowMark
        ' 
        Me.labGasSecondaryPreflowMark.BackColor = System.Drawing.SystemColors.Control
        Me.labGasSecondaryPreflowMark.Cursor = System.Windows.Forms.Cursors.Default
        Me.labGasSecondaryPreflowMark.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labGasSecondaryPreflowMark.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labGasSecondaryPreflowMark.Location = New System.Drawing.Point(660, 94)
        Me.labGasSecondaryPreflowMark.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labGasSecondaryPreflowMark.Name = "labGasSecondaryPreflowMark"
        Me.labGasSecondaryPreflowMark.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labGasSecondaryPreflowMark.Size = New System.Drawing.Size(57, 23)
        Me.labGasSecondaryPreflowMark.TabIndex = 131
        Me.labGasSecondaryPreflowMark.Text = "bar"
        Me.labGasSecondaryPreflowMark.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ' 
        ' labGasSecondaryCutflowMark
        ' 
        Me.labGasSecondaryCutflowMark.BackColor = System.Drawing.SystemColors.Control
        Me.labGasSecondaryCutflowMark.Cursor = System.Windows.Forms.Cursors.Default
        Me.labGasSecondaryCutflowMark.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labGasSecondaryCutflowMark.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labGasSecondaryCutflowMark.Location = New System.Drawing.Point(660, 130)
        Me.labGasSecondaryCutflowMark.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labGasSecondaryCutflowMark.Name = "labGasSecondaryCutflowMark"
        Me.labGasSecondaryCutflowMark.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labGasSecondaryCutflowMark.Size = New System.Drawing.Size(57, 23)
        Me.labGasSecondaryCutflowMark.TabIndex = 131
        Me.labGasSecondaryCutflowMark.Text = "bar"
        Me.labGasSecondaryCutflowMark.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ' 
        ' labSecondaryPreflowMark
        ' 
        Me.labSecondaryPreflowMark.BackColor = System.Drawing.SystemColors.Control
        Me.labSecondaryPreflowMark.Cursor = System.Windows.Forms.Cursors.Default
        Me.labSecondaryPreflowMark.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labSecondaryPreflowMark.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labSecondaryPreflowMark.Location = New System.Drawing.Point(19, 94)
        Me.labSecondaryPreflowMark.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labSecondaryPreflowMark.Name = "labSecondaryPreflowMark"
        Me.labSecondaryPreflowMark.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labSecondaryPreflowMark.Size = New System.Drawing.Size(379, 23)
        Me.labSecondaryPreflowMark.TabIndex = 130
        Me.labSecondaryPreflowMark.Text = "Secondary Preflow"
        Me.labSecondaryPreflowMark.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' labSecondaryCutflowMark
        ' 
        Me.labSecondaryCutflowMark.BackColor = System.Drawing.SystemColors.Control
        Me.labSecondaryCutflowMark.Cursor = System.Windows.Forms.Cursors.Default
        Me.labSecondaryCutflowMark.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labSecondaryCutflowMark.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labSecondaryCutflowMark.Location = New System.Drawing.Point(19, 130)
        Me.labSecondaryCutflowMark.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labSecondaryCutflowMark.Name = "labSecondaryCutflowMark"
        Me.labSecondaryCutflowMark.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labSecondaryCutflowMark.Size = New System.Drawing.Size(379, 23)
        Me.labSecondaryCutflowMark.TabIndex = 130
        Me.labSecondaryCutflowMark.Text = "Secondary Cutflow"
        Me.labSecondaryCutflowMark.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' abGasCutflowMark
        ' 
        Me.abGasCutflowMark.BackColor = System.Drawing.SystemColors.Control
        Me.abGasCutflowMark.Cursor = System.Windows.Forms.Cursors.Default
        Me.abGasCutflowMark.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.abGasCutflowMark.ForeColor = System.Drawing.SystemColors.ControlText
        Me.abGasCutflowMark.Location = New System.Drawing.Point(660, 57)
        Me.abGasCutflowMark.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.abGasCutflowMark.Name = "abGasCutflowMark"
        Me.abGasCutflowMark.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.abGasCutflowMark.Size = New System.Drawing.Size(57, 23)
        Me.abGasCutflowMark.TabIndex = 129
        Me.abGasCutflowMark.Text = "bar"
        Me.abGasCutflowMark.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ' 
        ' labPlasmaCutflowMark
        ' 
        Me.labPlasmaCutflowMark.BackColor = System.Drawing.SystemColors.Control
        Me.labPlasmaCutflowMark.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPlasmaCutflowMark.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labPlasmaCutflowMark.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPlasmaCutflowMark.Location = New System.Drawing.Point(19, 57)
        Me.labPlasmaCutflowMark.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labPlasmaCutflowMark.Name = "labPlasmaCutflowMark"
        Me.labPlasmaCutflowMark.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPlasmaCutflowMark.Size = New System.Drawing.Size(379, 23)
        Me.labPlasmaCutflowMark.TabIndex = 128
        Me.labPlasmaCutflowMark.Text = "Plasma Cutflow"
        Me.labPlasmaCutflowMark.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' labGasPreflowMark
        ' 
        Me.labGasPreflowMark.BackColor = System.Drawing.SystemColors.Control
        Me.labGasPreflowMark.Cursor = System.Windows.Forms.Cursors.Default
        Me.labGasPreflowMark.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labGasPreflowMark.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labGasPreflowMark.Location = New System.Drawing.Point(660, 20)
        Me.labGasPreflowMark.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labGasPreflowMark.Name = "labGasPreflowMark"
        Me.labGasPreflowMark.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labGasPreflowMark.Size = New System.Drawing.Size(57, 23)
        Me.labGasPreflowMark.TabIndex = 127
        Me.labGasPreflowMark.Text = "bar"
        Me.labGasPreflowMark.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ' 
        ' labPlasmaPreflowMark
        ' 
        Me.labPlasmaPreflowMark.BackColor = System.Drawing.SystemColors.Control
        Me.labPlasmaPreflowMark.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPlasmaPreflowMark.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labPlasmaPreflowMark.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPlasmaPreflowMark.Location = New System.Drawing.Point(19, 20)
        Me.labPlasmaPreflowMark.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labPlasmaPreflowMark.Name = "labPlasmaPreflowMark"
        Me.labPlasmaPreflowMark.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPlasmaPreflowMark.Size = New System.Drawing.Size(379, 23)
        Me.labPlasmaPreflowMark.TabIndex = 126
        Me.labPlasmaPreflowMark.Text = "Plasma Preflow"
        Me.labPlasmaPreflowMark.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' Picture1
        ' 
        Me.Picture1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.Image = My.Resources.Resources.LogoNew
        Me.Picture1.Location = New System.Drawing.Point(4, 6)
        Me.Picture1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(64, 32)
        Me.Picture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture1.TabIndex = 126
        Me.Picture1.TabStop = False
        ' 
        ' txtProcessoAttivo
        ' 
        Me.txtProcessoAttivo.BackColor = System.Drawing.SystemColors.Control
        Me.txtProcessoAttivo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtProcessoAttivo.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtProcessoAttivo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProcessoAttivo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtProcessoAttivo.Location = New System.Drawing.Point(95, 10)
        Me.txtProcessoAttivo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.txtProcessoAttivo.Name = "txtProcessoAttivo"
        Me.txtProcessoAttivo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtProcessoAttivo.Size = New System.Drawing.Size(692, 30)
        Me.txtProcessoAttivo.TabIndex = 125
        Me.txtProcessoAttivo.Text = "H11032 - ......................."
        Me.txtProcessoAttivo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ' 
        ' butFactory
        ' 
        Me.butFactory.BackColor = System.Drawing.SystemColors.Control
        Me.butFactory.Cursor = System.Windows.Forms.Cursors.Default
        Me.butFactory.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butFactory.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butFactory.Location = New System.Drawing.Point(4, 544)
        Me.butFactory.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.butFactory.Name = "butFactory"
        Me.butFactory.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butFactory.Size = New System.Drawing.Size(158, 41)
        Me.butFactory.TabIndex = 127
        Me.butFactory.Text = "Resetta"
        Me.butFactory.UseVisualStyleBackColor = False
        ' 
        ' butSalva
        ' 
        Me.butSalva.BackColor = System.Drawing.SystemColors.Control
        Me.butSalva.Cursor = System.Windows.Forms.Cursors.Default
        Me.butSalva.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butSalva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butSalva.Location = New System.Drawing.Point(162, 544)
        Me.butSalva.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.butSalva.Name = "butSalva"
        Me.butSalva.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butSalva.Size = New System.Drawing.Size(158, 41)
        Me.butSalva.TabIndex = 128
        Me.butSalva.Text = "Salva"
        Me.butSalva.UseVisualStyleBackColor = False
        ' 
        ' Button4
        ' 
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button4.Enabled = False
        Me.Button4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button4.Location = New System.Drawing.Point(478, 544)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button4.Size = New System.Drawing.Size(158, 41)
        Me.Button4.TabIndex = 129
        Me.Button4.UseVisualStyleBackColor = False
        ' 
        ' Button3
        ' 
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button3.Enabled = False
        Me.Button3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3.Location = New System.Drawing.Point(320, 544)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button3.Size = New System.Drawing.Size(158, 41)
        Me.Button3.TabIndex = 130
        Me.Button3.UseVisualStyleBackColor = False
        ' 
        ' frmCylevanMarkSpot
        ' 
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.butSalva)
        Me.Controls.Add(Me.butFactory)
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me.txtProcessoAttivo)
        Me.Controls.Add(Me.frmMarcatura)
        Me.Controls.Add(Me.butChiudi)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(1, 1)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.Name = "frmCylevanMarkSpot"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.frmMarcatura.ResumeLayout(False)
        Me.frmMarcatura.PerformLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents frmMarcatura As System.Windows.Forms.GroupBox
    Public WithEvents txtGasCutflowMark As System.Windows.Forms.TextBox
    Public WithEvents txtGasSecondaryPreflowMark As System.Windows.Forms.TextBox
    Public WithEvents txtGasSecondaryCutflowMark As System.Windows.Forms.TextBox
    Public WithEvents txtGasPreflowMark As System.Windows.Forms.TextBox
    Public WithEvents txtPressioneSecondaryPreflowMark As System.Windows.Forms.TextBox
    Public WithEvents txtPressioneSecondaryCutflowMark As System.Windows.Forms.TextBox
    Public WithEvents txtPressioneCutflowMark As System.Windows.Forms.TextBox
    Public WithEvents txtPressionePreflowMark As System.Windows.Forms.TextBox
    Public WithEvents labGasSecondaryPreflowMark As System.Windows.Forms.Label
    Public WithEvents labGasSecondaryCutflowMark As System.Windows.Forms.Label
    Public WithEvents labSecondaryPreflowMark As System.Windows.Forms.Label
    Public WithEvents labSecondaryCutflowMark As System.Windows.Forms.Label
    Public WithEvents abGasCutflowMark As System.Windows.Forms.Label
    Public WithEvents labPlasmaCutflowMark As System.Windows.Forms.Label
    Public WithEvents labGasPreflowMark As System.Windows.Forms.Label
    Public WithEvents labPlasmaPreflowMark As System.Windows.Forms.Label
    Public WithEvents Picture1 As System.Windows.Forms.PictureBox
    Public WithEvents txtProcessoAttivo As System.Windows.Forms.Label
    Public WithEvents butFactory As System.Windows.Forms.Button
    Public WithEvents butSalva As System.Windows.Forms.Button
    Public WithEvents Button4 As System.Windows.Forms.Button
    Public WithEvents Button3 As System.Windows.Forms.Button
    Public WithEvents txtCorrenteArcoMark As System.Windows.Forms.TextBox
    Public WithEvents _Label19_1 As System.Windows.Forms.Label
    Public WithEvents labCorrenteArcoMark As System.Windows.Forms.Label
#End Region
End Class
