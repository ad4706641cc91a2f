<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKjellbergInfoConditionGAC
	Inherits System.Windows.Forms.Form

	'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		Try
			If disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(disposing)
		End Try
	End Sub

	'Richiesto da Progettazione Windows Form
	Private components As System.ComponentModel.IContainer

	'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
	'Può essere modificata in Progettazione Windows Form.  
	'Non modificarla nell'editor del codice.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.txtBox4 = New System.Windows.Forms.TextBox()
		Me.txtBox3 = New System.Windows.Forms.TextBox()
		Me.txtBox2 = New System.Windows.Forms.TextBox()
		Me.txtBox1 = New System.Windows.Forms.TextBox()
		Me.txtBox0 = New System.Windows.Forms.TextBox()
		Me.butChiudi = New System.Windows.Forms.Button()
		Me.SuspendLayout()
		'
		'Label5
		'
		Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.Location = New System.Drawing.Point(17, 234)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(134, 23)
		Me.Label5.TabIndex = 27
		Me.Label5.Text = "Cutting"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label4
		'
		Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.Location = New System.Drawing.Point(17, 187)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(134, 23)
		Me.Label4.TabIndex = 26
		Me.Label4.Text = "Gas Test"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label3
		'
		Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.Location = New System.Drawing.Point(17, 140)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(134, 23)
		Me.Label3.TabIndex = 25
		Me.Label3.Text = "Gas Purge"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label2
		'
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.Location = New System.Drawing.Point(17, 93)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(134, 23)
		Me.Label2.TabIndex = 24
		Me.Label2.Text = "Initialization"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label1
		'
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(17, 46)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(134, 23)
		Me.Label1.TabIndex = 23
		Me.Label1.Text = "Ready"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtBox4
		'
		Me.txtBox4.AcceptsReturn = True
		Me.txtBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBox4.Location = New System.Drawing.Point(157, 216)
		Me.txtBox4.Multiline = True
		Me.txtBox4.Name = "txtBox4"
		Me.txtBox4.ReadOnly = True
		Me.txtBox4.Size = New System.Drawing.Size(620, 41)
		Me.txtBox4.TabIndex = 22
		'
		'txtBox3
		'
		Me.txtBox3.AcceptsReturn = True
		Me.txtBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBox3.Location = New System.Drawing.Point(157, 169)
		Me.txtBox3.Multiline = True
		Me.txtBox3.Name = "txtBox3"
		Me.txtBox3.ReadOnly = True
		Me.txtBox3.Size = New System.Drawing.Size(620, 41)
		Me.txtBox3.TabIndex = 21
		'
		'txtBox2
		'
		Me.txtBox2.AcceptsReturn = True
		Me.txtBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBox2.Location = New System.Drawing.Point(157, 122)
		Me.txtBox2.Multiline = True
		Me.txtBox2.Name = "txtBox2"
		Me.txtBox2.ReadOnly = True
		Me.txtBox2.Size = New System.Drawing.Size(620, 41)
		Me.txtBox2.TabIndex = 20
		'
		'txtBox1
		'
		Me.txtBox1.AcceptsReturn = True
		Me.txtBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBox1.Location = New System.Drawing.Point(157, 75)
		Me.txtBox1.Multiline = True
		Me.txtBox1.Name = "txtBox1"
		Me.txtBox1.ReadOnly = True
		Me.txtBox1.Size = New System.Drawing.Size(620, 41)
		Me.txtBox1.TabIndex = 19
		'
		'txtBox0
		'
		Me.txtBox0.AcceptsReturn = True
		Me.txtBox0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBox0.Location = New System.Drawing.Point(157, 28)
		Me.txtBox0.Multiline = True
		Me.txtBox0.Name = "txtBox0"
		Me.txtBox0.ReadOnly = True
		Me.txtBox0.Size = New System.Drawing.Size(620, 41)
		Me.txtBox0.TabIndex = 18
		'
		'butChiudi
		'
		Me.butChiudi.BackColor = System.Drawing.SystemColors.Control
		Me.butChiudi.Cursor = System.Windows.Forms.Cursors.Default
		Me.butChiudi.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.butChiudi.ForeColor = System.Drawing.SystemColors.ControlText
		Me.butChiudi.Location = New System.Drawing.Point(696, 501)
		Me.butChiudi.Name = "butChiudi"
		Me.butChiudi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.butChiudi.Size = New System.Drawing.Size(81, 47)
		Me.butChiudi.TabIndex = 17
		Me.butChiudi.Text = "&Chiudi"
		Me.butChiudi.UseVisualStyleBackColor = False
		'
		'frmKjellbergInfoConditionGAC
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(794, 576)
		Me.ControlBox = False
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.txtBox4)
		Me.Controls.Add(Me.txtBox3)
		Me.Controls.Add(Me.txtBox2)
		Me.Controls.Add(Me.txtBox1)
		Me.Controls.Add(Me.txtBox0)
		Me.Controls.Add(Me.butChiudi)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmKjellbergInfoConditionGAC"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Info Gas Control Condition"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents txtBox4 As System.Windows.Forms.TextBox
	Friend WithEvents txtBox3 As System.Windows.Forms.TextBox
	Friend WithEvents txtBox2 As System.Windows.Forms.TextBox
	Friend WithEvents txtBox1 As System.Windows.Forms.TextBox
	Friend WithEvents txtBox0 As System.Windows.Forms.TextBox
	Public WithEvents butChiudi As System.Windows.Forms.Button
End Class
