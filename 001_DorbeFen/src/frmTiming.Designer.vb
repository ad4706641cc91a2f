<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTiming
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
	Public WithEvents _OptScala_1 As System.Windows.Forms.RadioButton
	Public WithEvents _OptScala_0 As System.Windows.Forms.RadioButton
	Public WithEvents _OptScala_2 As System.Windows.Forms.RadioButton
	Public WithEvents txtMinimo As System.Windows.Forms.TextBox
	Public WithEvents txtMassimo As System.Windows.Forms.TextBox
	Public WithEvents txtUltimo As System.Windows.Forms.TextBox
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents butStop As System.Windows.Forms.Button
	Public WithEvents butCancella As System.Windows.Forms.Button
	Public WithEvents butChiudi As System.Windows.Forms.Button
	Public WithEvents butGrafico As System.Windows.Forms.Button
	Public WithEvents butCls As System.Windows.Forms.Button
	Public WithEvents butRettangoli As System.Windows.Forms.Button
	Public WithEvents Picture1 As System.Windows.Forms.PictureBox
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents OptScala As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me._OptScala_1 = New System.Windows.Forms.RadioButton
		Me._OptScala_0 = New System.Windows.Forms.RadioButton
		Me._OptScala_2 = New System.Windows.Forms.RadioButton
		Me.txtMinimo = New System.Windows.Forms.TextBox
		Me.txtMassimo = New System.Windows.Forms.TextBox
		Me.txtUltimo = New System.Windows.Forms.TextBox
		Me.Timer1 = New System.Windows.Forms.Timer(components)
		Me.butStop = New System.Windows.Forms.Button
		Me.butCancella = New System.Windows.Forms.Button
		Me.butChiudi = New System.Windows.Forms.Button
		Me.butGrafico = New System.Windows.Forms.Button
		Me.butCls = New System.Windows.Forms.Button
		Me.butRettangoli = New System.Windows.Forms.Button
		Me.Picture1 = New System.Windows.Forms.PictureBox
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.OptScala = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.OptScala, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		''
		'_OptScala_1
		''
		Me._OptScala_1.BackColor = System.Drawing.SystemColors.Control
		Me._OptScala_1.Checked = True
		Me._OptScala_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._OptScala_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OptScala.SetIndex(Me._OptScala_1, CType(1, Short))
		Me._OptScala_1.Location = New System.Drawing.Point(6, 142)
		Me._OptScala_1.Name = "_OptScala_1"
		Me._OptScala_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OptScala_1.Size = New System.Drawing.Size(70, 19)
		Me._OptScala_1.TabIndex = 21
		Me._OptScala_1.TabStop = True
		Me._OptScala_1.Text = "X 5 ms"
		Me._OptScala_1.UseVisualStyleBackColor = False
		''
		'_OptScala_0
		''
		Me._OptScala_0.BackColor = System.Drawing.SystemColors.Control
		Me._OptScala_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._OptScala_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OptScala.SetIndex(Me._OptScala_0, CType(0, Short))
		Me._OptScala_0.Location = New System.Drawing.Point(6, 161)
		Me._OptScala_0.Name = "_OptScala_0"
		Me._OptScala_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OptScala_0.Size = New System.Drawing.Size(70, 19)
		Me._OptScala_0.TabIndex = 20
		Me._OptScala_0.TabStop = True
		Me._OptScala_0.Text = "X 1 ms"
		Me._OptScala_0.UseVisualStyleBackColor = False
		''
		'_OptScala_2
		''
		Me._OptScala_2.BackColor = System.Drawing.SystemColors.Control
		Me._OptScala_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._OptScala_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OptScala.SetIndex(Me._OptScala_2, CType(2, Short))
		Me._OptScala_2.Location = New System.Drawing.Point(6, 123)
		Me._OptScala_2.Name = "_OptScala_2"
		Me._OptScala_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OptScala_2.Size = New System.Drawing.Size(70, 19)
		Me._OptScala_2.TabIndex = 19
		Me._OptScala_2.TabStop = True
		Me._OptScala_2.Text = "X 10 ms"
		Me._OptScala_2.UseVisualStyleBackColor = False
		''
		'txtMinimo
		''
		Me.txtMinimo.AcceptsReturn = True
		Me.txtMinimo.BackColor = System.Drawing.SystemColors.InactiveCaptionText
		Me.txtMinimo.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMinimo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMinimo.Location = New System.Drawing.Point(236, 140)
		Me.txtMinimo.MaxLength = 0
		Me.txtMinimo.Name = "txtMinimo"
		Me.txtMinimo.ReadOnly = True
		Me.txtMinimo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMinimo.Size = New System.Drawing.Size(81, 20)
		Me.txtMinimo.TabIndex = 17
		Me.txtMinimo.Text = "0"
		''
		'txtMassimo
		''
		Me.txtMassimo.AcceptsReturn = True
		Me.txtMassimo.BackColor = System.Drawing.SystemColors.InactiveCaptionText
		Me.txtMassimo.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMassimo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMassimo.Location = New System.Drawing.Point(236, 120)
		Me.txtMassimo.MaxLength = 0
		Me.txtMassimo.Name = "txtMassimo"
		Me.txtMassimo.ReadOnly = True
		Me.txtMassimo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMassimo.Size = New System.Drawing.Size(81, 20)
		Me.txtMassimo.TabIndex = 16
		Me.txtMassimo.Text = "0"
		''
		'txtUltimo
		''
		Me.txtUltimo.AcceptsReturn = True
		Me.txtUltimo.BackColor = System.Drawing.SystemColors.InactiveCaptionText
		Me.txtUltimo.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUltimo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUltimo.Location = New System.Drawing.Point(236, 160)
		Me.txtUltimo.MaxLength = 0
		Me.txtUltimo.Name = "txtUltimo"
		Me.txtUltimo.ReadOnly = True
		Me.txtUltimo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUltimo.Size = New System.Drawing.Size(81, 20)
		Me.txtUltimo.TabIndex = 15
		Me.txtUltimo.Text = "0"
		''
		'Timer1
		''
		Me.Timer1.Enabled = True
		''
		'butStop
		''
		Me.butStop.BackColor = System.Drawing.SystemColors.Control
		Me.butStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.butStop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butStop.Location = New System.Drawing.Point(327, 144)
		Me.butStop.Name = "butStop"
		Me.butStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butStop.Size = New System.Drawing.Size(64, 31)
		Me.butStop.TabIndex = 12
		Me.butStop.Text = "&Stop"
		Me.butStop.UseVisualStyleBackColor = False
		''
		'butCancella
		''
		Me.butCancella.BackColor = System.Drawing.SystemColors.Control
		Me.butCancella.Cursor = System.Windows.Forms.Cursors.Default
		Me.butCancella.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butCancella.Location = New System.Drawing.Point(391, 144)
		Me.butCancella.Name = "butCancella"
		Me.butCancella.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butCancella.Size = New System.Drawing.Size(64, 31)
		Me.butCancella.TabIndex = 11
		Me.butCancella.Text = "&Clear"
		Me.butCancella.UseVisualStyleBackColor = False
		''
		'butChiudi
		''
		Me.butChiudi.BackColor = System.Drawing.SystemColors.Control
		Me.butChiudi.Cursor = System.Windows.Forms.Cursors.Default
		Me.butChiudi.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butChiudi.Location = New System.Drawing.Point(455, 144)
		Me.butChiudi.Name = "butChiudi"
		Me.butChiudi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butChiudi.Size = New System.Drawing.Size(64, 31)
		Me.butChiudi.TabIndex = 4
		Me.butChiudi.Text = "Chi&udi"
		Me.butChiudi.UseVisualStyleBackColor = False
		''
		'butGrafico
		''
		Me.butGrafico.BackColor = System.Drawing.SystemColors.Control
		Me.butGrafico.Cursor = System.Windows.Forms.Cursors.Default
		Me.butGrafico.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butGrafico.Location = New System.Drawing.Point(300, 297)
		Me.butGrafico.Name = "butGrafico"
		Me.butGrafico.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butGrafico.Size = New System.Drawing.Size(79, 34)
		Me.butGrafico.TabIndex = 3
		Me.butGrafico.Text = "grafico"
		Me.butGrafico.UseVisualStyleBackColor = False
		''
		'butCls
		''
		Me.butCls.BackColor = System.Drawing.SystemColors.Control
		Me.butCls.Cursor = System.Windows.Forms.Cursors.Default
		Me.butCls.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butCls.Location = New System.Drawing.Point(207, 297)
		Me.butCls.Name = "butCls"
		Me.butCls.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butCls.Size = New System.Drawing.Size(79, 34)
		Me.butCls.TabIndex = 2
		Me.butCls.Text = "cancella"
		Me.butCls.UseVisualStyleBackColor = False
		''
		'butRettangoli
		''
		Me.butRettangoli.BackColor = System.Drawing.SystemColors.Control
		Me.butRettangoli.Cursor = System.Windows.Forms.Cursors.Default
		Me.butRettangoli.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butRettangoli.Location = New System.Drawing.Point(111, 297)
		Me.butRettangoli.Name = "butRettangoli"
		Me.butRettangoli.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butRettangoli.Size = New System.Drawing.Size(79, 34)
		Me.butRettangoli.TabIndex = 1
		Me.butRettangoli.Text = "rettangoli"
		Me.butRettangoli.UseVisualStyleBackColor = False
		''
		'Picture1
		''
		Me.Picture1.BackColor = System.Drawing.SystemColors.WindowFrame
		Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.Location = New System.Drawing.Point(54, 8)
		Me.Picture1.Name = "Picture1"
		Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Picture1.Size = New System.Drawing.Size(464, 104)
		Me.Picture1.TabIndex = 0
		Me.Picture1.TabStop = False
		''
		'Label9
		''
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(110, 140)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(124, 19)
		Me.Label9.TabIndex = 18
		Me.Label9.Text = "Minimo valore(ms):"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
		''
		'Label8
		''
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(110, 120)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(124, 19)
		Me.Label8.TabIndex = 14
		Me.Label8.Text = "Massimo valore(ms):"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
		''
		'Label7
		''
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(110, 160)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(124, 19)
		Me.Label7.TabIndex = 13
		Me.Label7.Text = "Ultimo valore(ms):"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
		''
		'Label6
		''
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(3, 5)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(49, 13)
		Me.Label6.TabIndex = 10
		Me.Label6.Text = "500 ms"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
		''
		'Label5
		''
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(3, 24)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(49, 13)
		Me.Label5.TabIndex = 9
		Me.Label5.Text = "400 ms"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
		''
		'Label4
		''
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(3, 42)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(49, 13)
		Me.Label4.TabIndex = 8
		Me.Label4.Text = "300 ms"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
		''
		'Label3
		''
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(3, 61)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(49, 13)
		Me.Label3.TabIndex = 7
		Me.Label3.Text = "200 ms"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
		''
		'Label2
		''
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(3, 79)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(49, 13)
		Me.Label2.TabIndex = 6
		Me.Label2.Text = "100 ms"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
		''
		'Label1
		''
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(3, 98)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(49, 13)
		Me.Label1.TabIndex = 5
		Me.Label1.Text = "0 ms"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(524, 183)
		Me.ControlBox = False
		Me.Controls.Add(_OptScala_1)
		Me.Controls.Add(_OptScala_0)
		Me.Controls.Add(_OptScala_2)
		Me.Controls.Add(txtMinimo)
		Me.Controls.Add(txtMassimo)
		Me.Controls.Add(txtUltimo)
		Me.Controls.Add(butStop)
		Me.Controls.Add(butCancella)
		Me.Controls.Add(butChiudi)
		Me.Controls.Add(butGrafico)
		Me.Controls.Add(butCls)
		Me.Controls.Add(butRettangoli)
		Me.Controls.Add(Picture1)
		Me.Controls.Add(Label9)
		Me.Controls.Add(Label8)
		Me.Controls.Add(Label7)
		Me.Controls.Add(Label6)
		Me.Controls.Add(Label5)
		Me.Controls.Add(Label4)
		Me.Controls.Add(Label3)
		Me.Controls.Add(Label2)
		Me.Controls.Add(Label1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Location = New System.Drawing.Point(3, 29)
		Me.MaximizeBox = False
		Me.Name = "frmTiming"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Monitor tempi di risposta dei Generatori"
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.OptScala, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
