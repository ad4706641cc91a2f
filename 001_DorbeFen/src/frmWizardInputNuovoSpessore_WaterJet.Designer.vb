<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmWizardInputNuovoSpessore_WaterJet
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
        Me.butApplica = New System.Windows.Forms.Button()
        Me.butAnnulla = New System.Windows.Forms.Button()
        Me.txtSpessore = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'butApplica
        '
        Me.butApplica.BackColor = System.Drawing.SystemColors.GrayText
        Me.butApplica.Cursor = System.Windows.Forms.Cursors.Default
        Me.butApplica.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butApplica.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butApplica.Location = New System.Drawing.Point(29, 62)
        Me.butApplica.Name = "butApplica"
        Me.butApplica.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butApplica.Size = New System.Drawing.Size(82, 31)
        Me.butApplica.TabIndex = 2
        Me.butApplica.Text = "&OK"
        Me.butApplica.UseVisualStyleBackColor = False
        '
        'butAnnulla
        '
        Me.butAnnulla.BackColor = System.Drawing.SystemColors.GrayText
        Me.butAnnulla.Cursor = System.Windows.Forms.Cursors.Default
        Me.butAnnulla.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butAnnulla.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butAnnulla.Location = New System.Drawing.Point(133, 62)
        Me.butAnnulla.Name = "butAnnulla"
        Me.butAnnulla.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butAnnulla.Size = New System.Drawing.Size(82, 31)
        Me.butAnnulla.TabIndex = 3
        Me.butAnnulla.Text = "&Annulla"
        Me.butAnnulla.UseVisualStyleBackColor = False
        '
        'txtSpessore
        '
        Me.txtSpessore.AcceptsReturn = True
        Me.txtSpessore.BackColor = System.Drawing.SystemColors.Window
        Me.txtSpessore.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSpessore.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSpessore.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpessore.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpessore.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSpessore.Location = New System.Drawing.Point(29, 12)
        Me.txtSpessore.MaxLength = 0
        Me.txtSpessore.Name = "txtSpessore"
        Me.txtSpessore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSpessore.Size = New System.Drawing.Size(186, 31)
        Me.txtSpessore.TabIndex = 1
        Me.txtSpessore.Text = "0"
        Me.txtSpessore.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frmWizardInputNuovoSpessore_WaterJet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GrayText
        Me.ClientSize = New System.Drawing.Size(236, 108)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtSpessore)
        Me.Controls.Add(Me.butApplica)
        Me.Controls.Add(Me.butAnnulla)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWizardInputNuovoSpessore_WaterJet"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inserire Valore Nuovo Spessore"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents butApplica As System.Windows.Forms.Button
    Public WithEvents butAnnulla As System.Windows.Forms.Button
    Public WithEvents txtSpessore As System.Windows.Forms.TextBox
End Class
