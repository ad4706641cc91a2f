<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWizardSelMateriale_WaterJet
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.butHome = New System.Windows.Forms.Button()
        Me.butEnd = New System.Windows.Forms.Button()
        Me.butGIU = New System.Windows.Forms.Button()
        Me.butSU = New System.Windows.Forms.Button()
        Me.butCopiaDb = New System.Windows.Forms.Button()
        Me.butEliminaDb = New System.Windows.Forms.Button()
        Me.butNext = New System.Windows.Forms.Button()
        Me.butChiudi = New System.Windows.Forms.Button()
        Me.lbMateriali = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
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
        'butCopiaDb
        '
        Me.butCopiaDb.BackColor = System.Drawing.SystemColors.GrayText
        Me.butCopiaDb.Cursor = System.Windows.Forms.Cursors.Default
        Me.butCopiaDb.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butCopiaDb.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.butCopiaDb.Location = New System.Drawing.Point(182, 312)
        Me.butCopiaDb.Name = "butCopiaDb"
        Me.butCopiaDb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butCopiaDb.Size = New System.Drawing.Size(168, 39)
        Me.butCopiaDb.TabIndex = 3
        Me.butCopiaDb.Text = "Copia Materiale"
        Me.butCopiaDb.UseVisualStyleBackColor = False
        '
        'butEliminaDb
        '
        Me.butEliminaDb.BackColor = System.Drawing.SystemColors.GrayText
        Me.butEliminaDb.Cursor = System.Windows.Forms.Cursors.Default
        Me.butEliminaDb.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butEliminaDb.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butEliminaDb.Location = New System.Drawing.Point(14, 312)
        Me.butEliminaDb.Name = "butEliminaDb"
        Me.butEliminaDb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butEliminaDb.Size = New System.Drawing.Size(168, 39)
        Me.butEliminaDb.TabIndex = 2
        Me.butEliminaDb.Text = "Elimina Materiale"
        Me.butEliminaDb.UseVisualStyleBackColor = False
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
        'butChiudi
        '
        Me.butChiudi.BackColor = System.Drawing.SystemColors.GrayText
        Me.butChiudi.Cursor = System.Windows.Forms.Cursors.Default
        Me.butChiudi.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butChiudi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butChiudi.Location = New System.Drawing.Point(553, 312)
        Me.butChiudi.Name = "butChiudi"
        Me.butChiudi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butChiudi.Size = New System.Drawing.Size(96, 39)
        Me.butChiudi.TabIndex = 5
        Me.butChiudi.Text = "Chiudi"
        Me.butChiudi.UseVisualStyleBackColor = False
        '
        'lbMateriali
        '
        Me.lbMateriali.BackColor = System.Drawing.SystemColors.GrayText
        Me.lbMateriali.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbMateriali.FormattingEnabled = True
        Me.lbMateriali.ItemHeight = 29
        Me.lbMateriali.Items.AddRange(New Object() {"INOX", "FE420", "ALLUMINIO", "VETRO", "MARMO", "NYLON", "RAME", "TITANIO", "PLEXIGLASS", "CERAMICA", "GRANITO", "GRESS"})
        Me.lbMateriali.Location = New System.Drawing.Point(14, 14)
        Me.lbMateriali.Name = "lbMateriali"
        Me.lbMateriali.ScrollAlwaysVisible = True
        Me.lbMateriali.Size = New System.Drawing.Size(549, 265)
        Me.lbMateriali.TabIndex = 1
        '
        'frmWizardSelMateriale_WaterJet
        '
        Me.AcceptButton = Me.butChiudi
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GrayText
        Me.ClientSize = New System.Drawing.Size(657, 353)
        Me.ControlBox = False
        Me.Controls.Add(Me.lbMateriali)
        Me.Controls.Add(Me.butChiudi)
        Me.Controls.Add(Me.butCopiaDb)
        Me.Controls.Add(Me.butEliminaDb)
        Me.Controls.Add(Me.butNext)
        Me.Controls.Add(Me.butHome)
        Me.Controls.Add(Me.butEnd)
        Me.Controls.Add(Me.butGIU)
        Me.Controls.Add(Me.butSU)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWizardSelMateriale_WaterJet"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmWizardSelMateriale_WaterJet"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents butHome As System.Windows.Forms.Button
    Public WithEvents butEnd As System.Windows.Forms.Button
    Public WithEvents butGIU As System.Windows.Forms.Button
    Public WithEvents butSU As System.Windows.Forms.Button
    Public WithEvents butCopiaDb As System.Windows.Forms.Button
    Public WithEvents butEliminaDb As System.Windows.Forms.Button
    Public WithEvents butNext As System.Windows.Forms.Button
    Public WithEvents butChiudi As System.Windows.Forms.Button
    Friend WithEvents lbMateriali As System.Windows.Forms.ListBox
End Class
