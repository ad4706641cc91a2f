<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmCylevanInfoErrori
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents txtProcessoAttivo As System.Windows.Forms.TextBox
    Public WithEvents butChiudi As System.Windows.Forms.Button
    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata a partire da Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.txtProcessoAttivo = New System.Windows.Forms.TextBox
        Me.butChiudi = New System.Windows.Forms.Button
        Me.txtErrorNumber = New System.Windows.Forms.TextBox
        Me.labError = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'txtProcessoAttivo
        '
        Me.txtProcessoAttivo.AcceptsReturn = True
        Me.txtProcessoAttivo.BackColor = System.Drawing.SystemColors.Control
        Me.txtProcessoAttivo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtProcessoAttivo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProcessoAttivo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtProcessoAttivo.Location = New System.Drawing.Point(24, 2)
        Me.txtProcessoAttivo.MaxLength = 0
        Me.txtProcessoAttivo.Name = "txtProcessoAttivo"
        Me.txtProcessoAttivo.ReadOnly = True
        Me.txtProcessoAttivo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtProcessoAttivo.Size = New System.Drawing.Size(743, 22)
        Me.txtProcessoAttivo.TabIndex = 17
        Me.txtProcessoAttivo.Text = "processo attivo......................"
        '
        'butChiudi
        '
        Me.butChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.butChiudi.Cursor = System.Windows.Forms.Cursors.Default
        Me.butChiudi.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butChiudi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butChiudi.Location = New System.Drawing.Point(609, 540)
        Me.butChiudi.Name = "butChiudi"
        Me.butChiudi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butChiudi.Size = New System.Drawing.Size(158, 31)
        Me.butChiudi.TabIndex = 0
        Me.butChiudi.Text = "&Chiudi"
        Me.butChiudi.UseVisualStyleBackColor = False
        '
        'txtErrorNumber
        '
        Me.txtErrorNumber.AcceptsReturn = True
        Me.txtErrorNumber.BackColor = System.Drawing.SystemColors.Window
        Me.txtErrorNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtErrorNumber.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtErrorNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtErrorNumber.Location = New System.Drawing.Point(395, 30)
        Me.txtErrorNumber.MaxLength = 0
        Me.txtErrorNumber.Name = "txtErrorNumber"
        Me.txtErrorNumber.ReadOnly = True
        Me.txtErrorNumber.Size = New System.Drawing.Size(120, 22)
        Me.txtErrorNumber.TabIndex = 152
        Me.txtErrorNumber.TabStop = False
        Me.txtErrorNumber.Text = "0x12345678"
        Me.txtErrorNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'labError
        '
        Me.labError.BackColor = System.Drawing.SystemColors.Control
        Me.labError.Cursor = System.Windows.Forms.Cursors.Default
        Me.labError.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labError.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labError.Location = New System.Drawing.Point(24, 30)
        Me.labError.Name = "labError"
        Me.labError.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labError.Size = New System.Drawing.Size(360, 24)
        Me.labError.TabIndex = 153
        Me.labError.Text = "Errors"
        Me.labError.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(24, 55)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(743, 479)
        Me.TextBox1.TabIndex = 154
        '
        'frmCylevanInfoErrori
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(794, 576)
        Me.ControlBox = False
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.txtErrorNumber)
        Me.Controls.Add(Me.labError)
        Me.Controls.Add(Me.txtProcessoAttivo)
        Me.Controls.Add(Me.butChiudi)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Location = New System.Drawing.Point(3, 21)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCylevanInfoErrori"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Info Errori"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents txtErrorNumber As System.Windows.Forms.TextBox
    Public WithEvents labError As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

End Class
