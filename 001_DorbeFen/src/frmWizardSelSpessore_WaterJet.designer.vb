<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWizardSelSpessore_WaterJet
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.butChiudi = New System.Windows.Forms.Button()
        Me.butCopiaSpessore = New System.Windows.Forms.Button()
        Me.butEliminaSpessore = New System.Windows.Forms.Button()
        Me.butNext = New System.Windows.Forms.Button()
        Me.butHome = New System.Windows.Forms.Button()
        Me.butEnd = New System.Windows.Forms.Button()
        Me.butGIU = New System.Windows.Forms.Button()
        Me.butSU = New System.Windows.Forms.Button()
        Me.lbSpessori = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'butChiudi
        '
        Me.butChiudi.BackColor = System.Drawing.SystemColors.GrayText
        Me.butChiudi.Cursor = System.Windows.Forms.Cursors.Default
        Me.butChiudi.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butChiudi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butChiudi.Location = New System.Drawing.Point(555, 312)
        Me.butChiudi.Name = "butChiudi"
        Me.butChiudi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butChiudi.Size = New System.Drawing.Size(94, 39)
        Me.butChiudi.TabIndex = 5
        Me.butChiudi.Text = "Chiudi"
        Me.butChiudi.UseVisualStyleBackColor = False
        '
        'butCopiaSpessore
        '
        Me.butCopiaSpessore.BackColor = System.Drawing.SystemColors.GrayText
        Me.butCopiaSpessore.Cursor = System.Windows.Forms.Cursors.Default
        Me.butCopiaSpessore.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butCopiaSpessore.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butCopiaSpessore.Location = New System.Drawing.Point(182, 312)
        Me.butCopiaSpessore.Name = "butCopiaSpessore"
        Me.butCopiaSpessore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butCopiaSpessore.Size = New System.Drawing.Size(168, 39)
        Me.butCopiaSpessore.TabIndex = 3
        Me.butCopiaSpessore.Text = "Copia Spessore"
        Me.butCopiaSpessore.UseVisualStyleBackColor = False
        '
        'butEliminaSpessore
        '
        Me.butEliminaSpessore.BackColor = System.Drawing.SystemColors.GrayText
        Me.butEliminaSpessore.Cursor = System.Windows.Forms.Cursors.Default
        Me.butEliminaSpessore.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butEliminaSpessore.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butEliminaSpessore.Location = New System.Drawing.Point(14, 312)
        Me.butEliminaSpessore.Name = "butEliminaSpessore"
        Me.butEliminaSpessore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butEliminaSpessore.Size = New System.Drawing.Size(168, 39)
        Me.butEliminaSpessore.TabIndex = 2
        Me.butEliminaSpessore.Text = "Elimina Spessore"
        Me.butEliminaSpessore.UseVisualStyleBackColor = False
        '
        'butNext
        '
        Me.butNext.BackColor = System.Drawing.SystemColors.GrayText
        Me.butNext.Cursor = System.Windows.Forms.Cursors.Default
        Me.butNext.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butNext.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butNext.Location = New System.Drawing.Point(350, 312)
        Me.butNext.Name = "butNext"
        Me.butNext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butNext.Size = New System.Drawing.Size(168, 39)
        Me.butNext.TabIndex = 4
        Me.butNext.Text = "NEXT"
        Me.butNext.UseVisualStyleBackColor = False
        '
        'butHome
        '
        Me.butHome.BackColor = System.Drawing.SystemColors.GrayText
        Me.butHome.Cursor = System.Windows.Forms.Cursors.Default
        Me.butHome.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butHome.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butHome.Location = New System.Drawing.Point(574, 14)
        Me.butHome.Name = "butHome"
        Me.butHome.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butHome.Size = New System.Drawing.Size(75, 39)
        Me.butHome.TabIndex = 6
        Me.butHome.Text = "Top"
        Me.butHome.UseVisualStyleBackColor = False
        '
        'butEnd
        '
        Me.butEnd.BackColor = System.Drawing.SystemColors.GrayText
        Me.butEnd.Cursor = System.Windows.Forms.Cursors.Default
        Me.butEnd.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butEnd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butEnd.Location = New System.Drawing.Point(574, 245)
        Me.butEnd.Name = "butEnd"
        Me.butEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butEnd.Size = New System.Drawing.Size(75, 39)
        Me.butEnd.TabIndex = 9
        Me.butEnd.Text = "End"
        Me.butEnd.UseVisualStyleBackColor = False
        '
        'butGIU
        '
        Me.butGIU.BackColor = System.Drawing.SystemColors.GrayText
        Me.butGIU.Cursor = System.Windows.Forms.Cursors.Default
        Me.butGIU.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butGIU.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butGIU.Location = New System.Drawing.Point(574, 198)
        Me.butGIU.Name = "butGIU"
        Me.butGIU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butGIU.Size = New System.Drawing.Size(75, 39)
        Me.butGIU.TabIndex = 8
        Me.butGIU.Text = "Next"
        Me.butGIU.UseVisualStyleBackColor = False
        '
        'butSU
        '
        Me.butSU.BackColor = System.Drawing.SystemColors.GrayText
        Me.butSU.Cursor = System.Windows.Forms.Cursors.Default
        Me.butSU.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butSU.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butSU.Location = New System.Drawing.Point(574, 53)
        Me.butSU.Name = "butSU"
        Me.butSU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butSU.Size = New System.Drawing.Size(75, 39)
        Me.butSU.TabIndex = 7
        Me.butSU.Text = "Prev"
        Me.butSU.UseVisualStyleBackColor = False
        '
        'lbSpessori
        '
        Me.lbSpessori.BackColor = System.Drawing.SystemColors.GrayText
        Me.lbSpessori.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSpessori.FormattingEnabled = True
        Me.lbSpessori.ItemHeight = 29
        Me.lbSpessori.Items.AddRange(New Object() {"120", "110", "100", "90", "80", "70", "60", "50", "40", "30", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.lbSpessori.Location = New System.Drawing.Point(14, 14)
        Me.lbSpessori.Name = "lbSpessori"
        Me.lbSpessori.ScrollAlwaysVisible = True
        Me.lbSpessori.Size = New System.Drawing.Size(549, 265)
        Me.lbSpessori.TabIndex = 1
        '
        'frmWizardSelSpessore_WaterJet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GrayText
        Me.ClientSize = New System.Drawing.Size(657, 353)
        Me.ControlBox = False
        Me.Controls.Add(Me.lbSpessori)
        Me.Controls.Add(Me.butChiudi)
        Me.Controls.Add(Me.butCopiaSpessore)
        Me.Controls.Add(Me.butEliminaSpessore)
        Me.Controls.Add(Me.butNext)
        Me.Controls.Add(Me.butHome)
        Me.Controls.Add(Me.butEnd)
        Me.Controls.Add(Me.butGIU)
        Me.Controls.Add(Me.butSU)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWizardSelSpessore_WaterJet"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmWizardSelSpessore_WaterJet"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents butChiudi As Button
    Public WithEvents butCopiaSpessore As Button
    Public WithEvents butEliminaSpessore As Button
    Public WithEvents butNext As Button
    Public WithEvents butHome As Button
    Public WithEvents butEnd As Button
    Public WithEvents butGIU As Button
    Public WithEvents butSU As Button
    Friend WithEvents lbSpessori As ListBox
End Class
