<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelezionaItem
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
	Public WithEvents cbElementi As System.Windows.Forms.ComboBox
	Public WithEvents butEsci As System.Windows.Forms.Button
	Public WithEvents butAggiungi As System.Windows.Forms.Button
	Public WithEvents labCombo As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelezionaItem))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cbElementi = New System.Windows.Forms.ComboBox()
        Me.butEsci = New System.Windows.Forms.Button()
        Me.butAggiungi = New System.Windows.Forms.Button()
        Me.labCombo = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'cbElementi
        '
        Me.cbElementi.BackColor = System.Drawing.SystemColors.Window
        Me.cbElementi.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbElementi.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbElementi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbElementi.Items.AddRange(New Object() {"Ferro", "Legno", "Marmo"})
        Me.cbElementi.Location = New System.Drawing.Point(51, 28)
        Me.cbElementi.Name = "cbElementi"
        Me.cbElementi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbElementi.Size = New System.Drawing.Size(141, 26)
        Me.cbElementi.TabIndex = 0
        '
        'butEsci
        '
        Me.butEsci.BackColor = System.Drawing.SystemColors.Control
        Me.butEsci.Cursor = System.Windows.Forms.Cursors.Default
        Me.butEsci.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butEsci.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butEsci.Location = New System.Drawing.Point(122, 86)
        Me.butEsci.Name = "butEsci"
        Me.butEsci.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butEsci.Size = New System.Drawing.Size(98, 35)
        Me.butEsci.TabIndex = 2
        Me.butEsci.Text = "&Esci"
        Me.butEsci.UseVisualStyleBackColor = False
        '
        'butAggiungi
        '
        Me.butAggiungi.BackColor = System.Drawing.SystemColors.Control
        Me.butAggiungi.Cursor = System.Windows.Forms.Cursors.Default
        Me.butAggiungi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butAggiungi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butAggiungi.Location = New System.Drawing.Point(23, 86)
        Me.butAggiungi.Name = "butAggiungi"
        Me.butAggiungi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butAggiungi.Size = New System.Drawing.Size(98, 35)
        Me.butAggiungi.TabIndex = 1
        Me.butAggiungi.Text = "&Aggiungi"
        Me.butAggiungi.UseVisualStyleBackColor = False
        '
        'labCombo
        '
        Me.labCombo.BackColor = System.Drawing.SystemColors.Control
        Me.labCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.labCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labCombo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCombo.Location = New System.Drawing.Point(196, 32)
        Me.labCombo.Name = "labCombo"
        Me.labCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labCombo.Size = New System.Drawing.Size(41, 17)
        Me.labCombo.TabIndex = 3
        Me.labCombo.Text = "amps"
        '
        'frmSelezionaItem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(242, 133)
        Me.ControlBox = False
        Me.Controls.Add(Me.cbElementi)
        Me.Controls.Add(Me.butEsci)
        Me.Controls.Add(Me.butAggiungi)
        Me.Controls.Add(Me.labCombo)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(184, 250)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelezionaItem"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Selezionare valore di Corrente"
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
