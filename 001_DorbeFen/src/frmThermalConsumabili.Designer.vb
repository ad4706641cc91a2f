<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class frmThermalConsumabili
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
	Public WithEvents txtCartridge As System.Windows.Forms.TextBox
	Public WithEvents txtShieldRetainer As System.Windows.Forms.TextBox
	Public WithEvents txtElectrode As System.Windows.Forms.TextBox
	Public WithEvents txtPlasmaGasDist As System.Windows.Forms.TextBox
	Public WithEvents txtTip As System.Windows.Forms.TextBox
	Public WithEvents txtShieldGasDist As System.Windows.Forms.TextBox
	Public WithEvents txtShieldCap As System.Windows.Forms.TextBox
	Public WithEvents txtShieldCup As System.Windows.Forms.TextBox
	Public WithEvents butChiudi As System.Windows.Forms.Button
	Public WithEvents labShieldRetainer As System.Windows.Forms.Label
	Public WithEvents labTip As System.Windows.Forms.Label
	Public WithEvents labShieldGasDist As System.Windows.Forms.Label
	Public WithEvents labShieldCap As System.Windows.Forms.Label
	Public WithEvents labCartridge As System.Windows.Forms.Label
	Public WithEvents labElectrode As System.Windows.Forms.Label
	Public WithEvents labPlasmaGasDist As System.Windows.Forms.Label
	Public WithEvents labShieldCup As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtProcessoAttivo = New System.Windows.Forms.TextBox()
        Me.txtCartridge = New System.Windows.Forms.TextBox()
        Me.txtShieldRetainer = New System.Windows.Forms.TextBox()
        Me.txtElectrode = New System.Windows.Forms.TextBox()
        Me.txtPlasmaGasDist = New System.Windows.Forms.TextBox()
        Me.txtTip = New System.Windows.Forms.TextBox()
        Me.txtShieldGasDist = New System.Windows.Forms.TextBox()
        Me.txtShieldCap = New System.Windows.Forms.TextBox()
        Me.txtShieldCup = New System.Windows.Forms.TextBox()
        Me.butChiudi = New System.Windows.Forms.Button()
        Me.labShieldRetainer = New System.Windows.Forms.Label()
        Me.labTip = New System.Windows.Forms.Label()
        Me.labShieldGasDist = New System.Windows.Forms.Label()
        Me.labShieldCap = New System.Windows.Forms.Label()
        Me.labCartridge = New System.Windows.Forms.Label()
        Me.labElectrode = New System.Windows.Forms.Label()
        Me.labPlasmaGasDist = New System.Windows.Forms.Label()
        Me.labShieldCup = New System.Windows.Forms.Label()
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
        Me.txtProcessoAttivo.Size = New System.Drawing.Size(533, 22)
        Me.txtProcessoAttivo.TabIndex = 17
        Me.txtProcessoAttivo.Text = "processo attivo......................"
        '
        'txtCartridge
        '
        Me.txtCartridge.AcceptsReturn = True
        Me.txtCartridge.BackColor = System.Drawing.SystemColors.Control
        Me.txtCartridge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCartridge.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCartridge.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCartridge.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCartridge.Location = New System.Drawing.Point(334, 222)
        Me.txtCartridge.MaxLength = 0
        Me.txtCartridge.Name = "txtCartridge"
        Me.txtCartridge.ReadOnly = True
        Me.txtCartridge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCartridge.Size = New System.Drawing.Size(126, 27)
        Me.txtCartridge.TabIndex = 16
        Me.txtCartridge.TabStop = False
        Me.txtCartridge.Text = "xx-yyyy"
        Me.txtCartridge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtShieldRetainer
        '
        Me.txtShieldRetainer.AcceptsReturn = True
        Me.txtShieldRetainer.BackColor = System.Drawing.SystemColors.Control
        Me.txtShieldRetainer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtShieldRetainer.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShieldRetainer.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtShieldRetainer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShieldRetainer.Location = New System.Drawing.Point(335, 253)
        Me.txtShieldRetainer.MaxLength = 0
        Me.txtShieldRetainer.Name = "txtShieldRetainer"
        Me.txtShieldRetainer.ReadOnly = True
        Me.txtShieldRetainer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtShieldRetainer.Size = New System.Drawing.Size(126, 27)
        Me.txtShieldRetainer.TabIndex = 15
        Me.txtShieldRetainer.TabStop = False
        Me.txtShieldRetainer.Text = "xx-yyyy"
        Me.txtShieldRetainer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtElectrode
        '
        Me.txtElectrode.AcceptsReturn = True
        Me.txtElectrode.BackColor = System.Drawing.SystemColors.Control
        Me.txtElectrode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtElectrode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtElectrode.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtElectrode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtElectrode.Location = New System.Drawing.Point(335, 191)
        Me.txtElectrode.MaxLength = 0
        Me.txtElectrode.Name = "txtElectrode"
        Me.txtElectrode.ReadOnly = True
        Me.txtElectrode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtElectrode.Size = New System.Drawing.Size(126, 27)
        Me.txtElectrode.TabIndex = 14
        Me.txtElectrode.TabStop = False
        Me.txtElectrode.Text = "xx-yyyy"
        Me.txtElectrode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPlasmaGasDist
        '
        Me.txtPlasmaGasDist.AcceptsReturn = True
        Me.txtPlasmaGasDist.BackColor = System.Drawing.SystemColors.Control
        Me.txtPlasmaGasDist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPlasmaGasDist.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPlasmaGasDist.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlasmaGasDist.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPlasmaGasDist.Location = New System.Drawing.Point(335, 160)
        Me.txtPlasmaGasDist.MaxLength = 0
        Me.txtPlasmaGasDist.Name = "txtPlasmaGasDist"
        Me.txtPlasmaGasDist.ReadOnly = True
        Me.txtPlasmaGasDist.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPlasmaGasDist.Size = New System.Drawing.Size(126, 27)
        Me.txtPlasmaGasDist.TabIndex = 13
        Me.txtPlasmaGasDist.TabStop = False
        Me.txtPlasmaGasDist.Text = "xx-yyyy"
        Me.txtPlasmaGasDist.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTip
        '
        Me.txtTip.AcceptsReturn = True
        Me.txtTip.BackColor = System.Drawing.SystemColors.Control
        Me.txtTip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTip.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTip.Location = New System.Drawing.Point(335, 129)
        Me.txtTip.MaxLength = 0
        Me.txtTip.Name = "txtTip"
        Me.txtTip.ReadOnly = True
        Me.txtTip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTip.Size = New System.Drawing.Size(126, 27)
        Me.txtTip.TabIndex = 12
        Me.txtTip.TabStop = False
        Me.txtTip.Text = "xx-yyyy"
        Me.txtTip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtShieldGasDist
        '
        Me.txtShieldGasDist.AcceptsReturn = True
        Me.txtShieldGasDist.BackColor = System.Drawing.SystemColors.Control
        Me.txtShieldGasDist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtShieldGasDist.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShieldGasDist.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtShieldGasDist.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShieldGasDist.Location = New System.Drawing.Point(335, 98)
        Me.txtShieldGasDist.MaxLength = 0
        Me.txtShieldGasDist.Name = "txtShieldGasDist"
        Me.txtShieldGasDist.ReadOnly = True
        Me.txtShieldGasDist.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtShieldGasDist.Size = New System.Drawing.Size(126, 27)
        Me.txtShieldGasDist.TabIndex = 11
        Me.txtShieldGasDist.Text = "xx-yyyy"
        Me.txtShieldGasDist.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtShieldCap
        '
        Me.txtShieldCap.AcceptsReturn = True
        Me.txtShieldCap.BackColor = System.Drawing.SystemColors.Control
        Me.txtShieldCap.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtShieldCap.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShieldCap.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtShieldCap.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShieldCap.Location = New System.Drawing.Point(335, 67)
        Me.txtShieldCap.MaxLength = 0
        Me.txtShieldCap.Name = "txtShieldCap"
        Me.txtShieldCap.ReadOnly = True
        Me.txtShieldCap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtShieldCap.Size = New System.Drawing.Size(126, 27)
        Me.txtShieldCap.TabIndex = 10
        Me.txtShieldCap.TabStop = False
        Me.txtShieldCap.Text = "xx-yyyy"
        Me.txtShieldCap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtShieldCup
        '
        Me.txtShieldCup.AcceptsReturn = True
        Me.txtShieldCup.BackColor = System.Drawing.SystemColors.Control
        Me.txtShieldCup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtShieldCup.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShieldCup.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtShieldCup.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShieldCup.Location = New System.Drawing.Point(335, 36)
        Me.txtShieldCup.MaxLength = 0
        Me.txtShieldCup.Name = "txtShieldCup"
        Me.txtShieldCup.ReadOnly = True
        Me.txtShieldCup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtShieldCup.Size = New System.Drawing.Size(126, 27)
        Me.txtShieldCup.TabIndex = 9
        Me.txtShieldCup.TabStop = False
        Me.txtShieldCup.Text = "xx-yyyy"
        Me.txtShieldCup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'butChiudi
        '
        Me.butChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.butChiudi.Cursor = System.Windows.Forms.Cursors.Default
        Me.butChiudi.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butChiudi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butChiudi.Location = New System.Drawing.Point(230, 293)
        Me.butChiudi.Name = "butChiudi"
        Me.butChiudi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butChiudi.Size = New System.Drawing.Size(81, 33)
        Me.butChiudi.TabIndex = 0
        Me.butChiudi.Text = "&Chiudi"
        Me.butChiudi.UseVisualStyleBackColor = False
        '
        'labShieldRetainer
        '
        Me.labShieldRetainer.BackColor = System.Drawing.SystemColors.Control
        Me.labShieldRetainer.Cursor = System.Windows.Forms.Cursors.Default
        Me.labShieldRetainer.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labShieldRetainer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labShieldRetainer.Location = New System.Drawing.Point(6, 257)
        Me.labShieldRetainer.Name = "labShieldRetainer"
        Me.labShieldRetainer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labShieldRetainer.Size = New System.Drawing.Size(326, 20)
        Me.labShieldRetainer.TabIndex = 8
        Me.labShieldRetainer.Text = "Contenitore"
        Me.labShieldRetainer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labTip
        '
        Me.labTip.BackColor = System.Drawing.SystemColors.Control
        Me.labTip.Cursor = System.Windows.Forms.Cursors.Default
        Me.labTip.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labTip.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labTip.Location = New System.Drawing.Point(6, 133)
        Me.labTip.Name = "labTip"
        Me.labTip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labTip.Size = New System.Drawing.Size(326, 20)
        Me.labTip.TabIndex = 7
        Me.labTip.Text = "Ugello"
        Me.labTip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labShieldGasDist
        '
        Me.labShieldGasDist.BackColor = System.Drawing.SystemColors.Control
        Me.labShieldGasDist.Cursor = System.Windows.Forms.Cursors.Default
        Me.labShieldGasDist.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labShieldGasDist.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labShieldGasDist.Location = New System.Drawing.Point(6, 102)
        Me.labShieldGasDist.Name = "labShieldGasDist"
        Me.labShieldGasDist.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labShieldGasDist.Size = New System.Drawing.Size(326, 20)
        Me.labShieldGasDist.TabIndex = 6
        Me.labShieldGasDist.Text = "Distributore GAS Protezione"
        Me.labShieldGasDist.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labShieldCap
        '
        Me.labShieldCap.BackColor = System.Drawing.SystemColors.Control
        Me.labShieldCap.Cursor = System.Windows.Forms.Cursors.Default
        Me.labShieldCap.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labShieldCap.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labShieldCap.Location = New System.Drawing.Point(6, 71)
        Me.labShieldCap.Name = "labShieldCap"
        Me.labShieldCap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labShieldCap.Size = New System.Drawing.Size(326, 20)
        Me.labShieldCap.TabIndex = 5
        Me.labShieldCap.Text = "Cappuccio di Protezione"
        Me.labShieldCap.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labCartridge
        '
        Me.labCartridge.BackColor = System.Drawing.SystemColors.Control
        Me.labCartridge.Cursor = System.Windows.Forms.Cursors.Default
        Me.labCartridge.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labCartridge.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCartridge.Location = New System.Drawing.Point(6, 226)
        Me.labCartridge.Name = "labCartridge"
        Me.labCartridge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labCartridge.Size = New System.Drawing.Size(326, 20)
        Me.labCartridge.TabIndex = 4
        Me.labCartridge.Text = "Cartridge"
        Me.labCartridge.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labElectrode
        '
        Me.labElectrode.BackColor = System.Drawing.SystemColors.Control
        Me.labElectrode.Cursor = System.Windows.Forms.Cursors.Default
        Me.labElectrode.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labElectrode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labElectrode.Location = New System.Drawing.Point(6, 195)
        Me.labElectrode.Name = "labElectrode"
        Me.labElectrode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labElectrode.Size = New System.Drawing.Size(326, 20)
        Me.labElectrode.TabIndex = 3
        Me.labElectrode.Text = "Elettrodo"
        Me.labElectrode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labPlasmaGasDist
        '
        Me.labPlasmaGasDist.BackColor = System.Drawing.SystemColors.Control
        Me.labPlasmaGasDist.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPlasmaGasDist.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labPlasmaGasDist.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPlasmaGasDist.Location = New System.Drawing.Point(6, 164)
        Me.labPlasmaGasDist.Name = "labPlasmaGasDist"
        Me.labPlasmaGasDist.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPlasmaGasDist.Size = New System.Drawing.Size(326, 20)
        Me.labPlasmaGasDist.TabIndex = 2
        Me.labPlasmaGasDist.Text = "Distributore GAS Plasma"
        Me.labPlasmaGasDist.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labShieldCup
        '
        Me.labShieldCup.BackColor = System.Drawing.SystemColors.Control
        Me.labShieldCup.Cursor = System.Windows.Forms.Cursors.Default
        Me.labShieldCup.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labShieldCup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labShieldCup.Location = New System.Drawing.Point(6, 40)
        Me.labShieldCup.Name = "labShieldCup"
        Me.labShieldCup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labShieldCup.Size = New System.Drawing.Size(326, 20)
        Me.labShieldCup.TabIndex = 1
        Me.labShieldCup.Text = "Contenitore"
        Me.labShieldCup.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmThermalPlasmaConsumabili
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(540, 331)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtProcessoAttivo)
        Me.Controls.Add(Me.txtCartridge)
        Me.Controls.Add(Me.txtShieldRetainer)
        Me.Controls.Add(Me.txtElectrode)
        Me.Controls.Add(Me.txtPlasmaGasDist)
        Me.Controls.Add(Me.txtTip)
        Me.Controls.Add(Me.txtShieldGasDist)
        Me.Controls.Add(Me.txtShieldCap)
        Me.Controls.Add(Me.txtShieldCup)
        Me.Controls.Add(Me.butChiudi)
        Me.Controls.Add(Me.labShieldRetainer)
        Me.Controls.Add(Me.labTip)
        Me.Controls.Add(Me.labShieldGasDist)
        Me.Controls.Add(Me.labShieldCap)
        Me.Controls.Add(Me.labCartridge)
        Me.Controls.Add(Me.labElectrode)
        Me.Controls.Add(Me.labPlasmaGasDist)
        Me.Controls.Add(Me.labShieldCup)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Location = New System.Drawing.Point(3, 21)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmThermalPlasmaConsumabili"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Ricambi Torcia"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
