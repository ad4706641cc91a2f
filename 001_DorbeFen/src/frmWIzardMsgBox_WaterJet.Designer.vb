<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmWizardMsgBox_WaterJet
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
        Me.labRiga1 = New System.Windows.Forms.Label()
        Me.but3 = New System.Windows.Forms.Button()
        Me.labRiga3 = New System.Windows.Forms.Label()
        Me.labRiga2 = New System.Windows.Forms.Label()
        Me.but1 = New System.Windows.Forms.Button()
        Me.but2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'labRiga1
        '
        Me.labRiga1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labRiga1.Location = New System.Drawing.Point(37, 29)
        Me.labRiga1.Name = "labRiga1"
        Me.labRiga1.Size = New System.Drawing.Size(361, 23)
        Me.labRiga1.TabIndex = 3
        Me.labRiga1.Text = "Riga 1 ..........................................................................."
        Me.labRiga1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'but3
        '
        Me.but3.BackColor = System.Drawing.SystemColors.GrayText
        Me.but3.Cursor = System.Windows.Forms.Cursors.Default
        Me.but3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.but3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.but3.Location = New System.Drawing.Point(299, 165)
        Me.but3.Name = "but3"
        Me.but3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.but3.Size = New System.Drawing.Size(113, 34)
        Me.but3.TabIndex = 18
        Me.but3.Text = "Bottone 3"
        Me.but3.UseVisualStyleBackColor = False
        '
        'labRiga3
        '
        Me.labRiga3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labRiga3.Location = New System.Drawing.Point(37, 91)
        Me.labRiga3.Name = "labRiga3"
        Me.labRiga3.Size = New System.Drawing.Size(361, 23)
        Me.labRiga3.TabIndex = 19
        Me.labRiga3.Text = "Riga 3 ..........................................................................."
        Me.labRiga3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labRiga2
        '
        Me.labRiga2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labRiga2.Location = New System.Drawing.Point(37, 60)
        Me.labRiga2.Name = "labRiga2"
        Me.labRiga2.Size = New System.Drawing.Size(361, 23)
        Me.labRiga2.TabIndex = 20
        Me.labRiga2.Text = "Riga 2 ..........................................................................."
        Me.labRiga2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'but1
        '
        Me.but1.BackColor = System.Drawing.SystemColors.GrayText
        Me.but1.Cursor = System.Windows.Forms.Cursors.Default
        Me.but1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.but1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.but1.Location = New System.Drawing.Point(23, 165)
        Me.but1.Name = "but1"
        Me.but1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.but1.Size = New System.Drawing.Size(113, 34)
        Me.but1.TabIndex = 21
        Me.but1.Text = "Bottone 1"
        Me.but1.UseVisualStyleBackColor = False
        '
        'but2
        '
        Me.but2.BackColor = System.Drawing.SystemColors.GrayText
        Me.but2.Cursor = System.Windows.Forms.Cursors.Default
        Me.but2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.but2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.but2.Location = New System.Drawing.Point(161, 165)
        Me.but2.Name = "but2"
        Me.but2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.but2.Size = New System.Drawing.Size(113, 34)
        Me.but2.TabIndex = 22
        Me.but2.Text = "Bottone 2"
        Me.but2.UseVisualStyleBackColor = False
        '
        'frmWizardMsgBox_WaterJet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GrayText
        Me.ClientSize = New System.Drawing.Size(435, 211)
        Me.ControlBox = False
        Me.Controls.Add(Me.but2)
        Me.Controls.Add(Me.but1)
        Me.Controls.Add(Me.labRiga2)
        Me.Controls.Add(Me.labRiga3)
        Me.Controls.Add(Me.but3)
        Me.Controls.Add(Me.labRiga1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWizardMsgBox_WaterJet"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "WARNING"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents labRiga1 As System.Windows.Forms.Label
    Public WithEvents but3 As System.Windows.Forms.Button
    Friend WithEvents labRiga3 As System.Windows.Forms.Label
    Friend WithEvents labRiga2 As System.Windows.Forms.Label
    Public WithEvents but1 As System.Windows.Forms.Button
    Public WithEvents but2 As System.Windows.Forms.Button
End Class
