<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWizardInputNuovoMateriale_WaterJet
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWizardInputNuovoMateriale_WaterJet))
        Me.butApplica = New System.Windows.Forms.Button()
        Me.butAnnulla = New System.Windows.Forms.Button()
        Me.txtITA = New System.Windows.Forms.TextBox()
        Me.txtENG = New System.Windows.Forms.TextBox()
        Me.txtFRA = New System.Windows.Forms.TextBox()
        Me.txtSPA = New System.Windows.Forms.TextBox()
        Me.txtDEU = New System.Windows.Forms.TextBox()
        Me.txtCST = New System.Windows.Forms.TextBox()
        Me.pictCST = New System.Windows.Forms.PictureBox()
        Me.pictDEU = New System.Windows.Forms.PictureBox()
        Me.pictSPA = New System.Windows.Forms.PictureBox()
        Me.pictFRA = New System.Windows.Forms.PictureBox()
        Me.pictENG = New System.Windows.Forms.PictureBox()
        Me.pictITA = New System.Windows.Forms.PictureBox()
        CType(Me.pictCST, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictDEU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictSPA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictFRA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictENG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictITA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'butApplica
        '
        Me.butApplica.BackColor = System.Drawing.SystemColors.GrayText
        Me.butApplica.Cursor = System.Windows.Forms.Cursors.Default
        Me.butApplica.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butApplica.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butApplica.Location = New System.Drawing.Point(31, 269)
        Me.butApplica.Name = "butApplica"
        Me.butApplica.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butApplica.Size = New System.Drawing.Size(82, 31)
        Me.butApplica.TabIndex = 7
        Me.butApplica.Text = "&OK"
        Me.butApplica.UseVisualStyleBackColor = False
        '
        'butAnnulla
        '
        Me.butAnnulla.BackColor = System.Drawing.SystemColors.GrayText
        Me.butAnnulla.Cursor = System.Windows.Forms.Cursors.Default
        Me.butAnnulla.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butAnnulla.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butAnnulla.Location = New System.Drawing.Point(135, 269)
        Me.butAnnulla.Name = "butAnnulla"
        Me.butAnnulla.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butAnnulla.Size = New System.Drawing.Size(82, 31)
        Me.butAnnulla.TabIndex = 8
        Me.butAnnulla.Text = "&Annulla"
        Me.butAnnulla.UseVisualStyleBackColor = False
        '
        'txtITA
        '
        Me.txtITA.AcceptsReturn = True
        Me.txtITA.BackColor = System.Drawing.SystemColors.Window
        Me.txtITA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtITA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtITA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtITA.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtITA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtITA.Location = New System.Drawing.Point(72, 12)
        Me.txtITA.MaxLength = 0
        Me.txtITA.Name = "txtITA"
        Me.txtITA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtITA.Size = New System.Drawing.Size(152, 31)
        Me.txtITA.TabIndex = 1
        Me.txtITA.Text = "MARMO"
        Me.txtITA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtENG
        '
        Me.txtENG.AcceptsReturn = True
        Me.txtENG.BackColor = System.Drawing.SystemColors.Window
        Me.txtENG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtENG.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtENG.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtENG.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtENG.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtENG.Location = New System.Drawing.Point(72, 49)
        Me.txtENG.MaxLength = 0
        Me.txtENG.Name = "txtENG"
        Me.txtENG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtENG.Size = New System.Drawing.Size(152, 31)
        Me.txtENG.TabIndex = 2
        Me.txtENG.Text = "MARBLE"
        Me.txtENG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFRA
        '
        Me.txtFRA.AcceptsReturn = True
        Me.txtFRA.BackColor = System.Drawing.SystemColors.Window
        Me.txtFRA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFRA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFRA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFRA.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFRA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFRA.Location = New System.Drawing.Point(72, 86)
        Me.txtFRA.MaxLength = 0
        Me.txtFRA.Name = "txtFRA"
        Me.txtFRA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFRA.Size = New System.Drawing.Size(152, 31)
        Me.txtFRA.TabIndex = 3
        Me.txtFRA.Text = "MARBRE"
        Me.txtFRA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSPA
        '
        Me.txtSPA.AcceptsReturn = True
        Me.txtSPA.BackColor = System.Drawing.SystemColors.Window
        Me.txtSPA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSPA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSPA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSPA.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSPA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSPA.Location = New System.Drawing.Point(72, 123)
        Me.txtSPA.MaxLength = 0
        Me.txtSPA.Name = "txtSPA"
        Me.txtSPA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSPA.Size = New System.Drawing.Size(152, 31)
        Me.txtSPA.TabIndex = 4
        Me.txtSPA.Text = "MARMOL"
        Me.txtSPA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDEU
        '
        Me.txtDEU.AcceptsReturn = True
        Me.txtDEU.BackColor = System.Drawing.SystemColors.Window
        Me.txtDEU.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDEU.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDEU.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDEU.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDEU.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDEU.Location = New System.Drawing.Point(72, 160)
        Me.txtDEU.MaxLength = 0
        Me.txtDEU.Name = "txtDEU"
        Me.txtDEU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDEU.Size = New System.Drawing.Size(152, 31)
        Me.txtDEU.TabIndex = 5
        Me.txtDEU.Text = "MARMOR"
        Me.txtDEU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCST
        '
        Me.txtCST.AcceptsReturn = True
        Me.txtCST.BackColor = System.Drawing.SystemColors.Window
        Me.txtCST.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCST.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCST.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCST.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCST.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCST.Location = New System.Drawing.Point(72, 197)
        Me.txtCST.MaxLength = 0
        Me.txtCST.Name = "txtCST"
        Me.txtCST.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCST.Size = New System.Drawing.Size(152, 31)
        Me.txtCST.TabIndex = 6
        Me.txtCST.Text = "大理石"
        Me.txtCST.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pictCST
        '
        Me.pictCST.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pictCST.Location = New System.Drawing.Point(12, 197)
        Me.pictCST.Name = "pictCST"
        Me.pictCST.Size = New System.Drawing.Size(54, 31)
        Me.pictCST.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pictCST.TabIndex = 20
        Me.pictCST.TabStop = False
        '
        'pictDEU
        '
        Me.pictDEU.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pictDEU.Location = New System.Drawing.Point(12, 160)
        Me.pictDEU.Name = "pictDEU"
        Me.pictDEU.Size = New System.Drawing.Size(54, 31)
        Me.pictDEU.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pictDEU.TabIndex = 19
        Me.pictDEU.TabStop = False
        '
        'pictSPA
        '
        Me.pictSPA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pictSPA.Location = New System.Drawing.Point(12, 123)
        Me.pictSPA.Name = "pictSPA"
        Me.pictSPA.Size = New System.Drawing.Size(54, 31)
        Me.pictSPA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pictSPA.TabIndex = 18
        Me.pictSPA.TabStop = False
        '
        'pictFRA
        '
        Me.pictFRA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pictFRA.Location = New System.Drawing.Point(12, 86)
        Me.pictFRA.Name = "pictFRA"
        Me.pictFRA.Size = New System.Drawing.Size(54, 31)
        Me.pictFRA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pictFRA.TabIndex = 17
        Me.pictFRA.TabStop = False
        '
        'pictENG
        '
        Me.pictENG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pictENG.Location = New System.Drawing.Point(12, 49)
        Me.pictENG.Name = "pictENG"
        Me.pictENG.Size = New System.Drawing.Size(54, 31)
        Me.pictENG.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pictENG.TabIndex = 16
        Me.pictENG.TabStop = False
        '
        'pictITA
        '
        Me.pictITA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pictITA.InitialImage = CType(resources.GetObject("pictITA.InitialImage"), System.Drawing.Image)
        Me.pictITA.Location = New System.Drawing.Point(12, 12)
        Me.pictITA.Name = "pictITA"
        Me.pictITA.Size = New System.Drawing.Size(54, 31)
        Me.pictITA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pictITA.TabIndex = 15
        Me.pictITA.TabStop = False
        '
        'frmWizardInputNuovoMateriale_WaterJet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GrayText
        Me.ClientSize = New System.Drawing.Size(236, 315)
        Me.ControlBox = False
        Me.Controls.Add(Me.pictCST)
        Me.Controls.Add(Me.pictDEU)
        Me.Controls.Add(Me.pictSPA)
        Me.Controls.Add(Me.pictFRA)
        Me.Controls.Add(Me.pictENG)
        Me.Controls.Add(Me.pictITA)
        Me.Controls.Add(Me.txtCST)
        Me.Controls.Add(Me.txtDEU)
        Me.Controls.Add(Me.txtSPA)
        Me.Controls.Add(Me.txtFRA)
        Me.Controls.Add(Me.txtENG)
        Me.Controls.Add(Me.txtITA)
        Me.Controls.Add(Me.butApplica)
        Me.Controls.Add(Me.butAnnulla)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWizardInputNuovoMateriale_WaterJet"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inserire Nome Nuovo Materiale"
        CType(Me.pictCST, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictDEU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictSPA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictFRA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictENG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictITA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents butApplica As Button
    Public WithEvents butAnnulla As Button
    Public WithEvents txtITA As TextBox
    Public WithEvents txtENG As TextBox
    Public WithEvents txtFRA As TextBox
    Public WithEvents txtSPA As TextBox
    Public WithEvents txtDEU As TextBox
    Public WithEvents txtCST As TextBox
    Friend WithEvents pictITA As PictureBox
    Friend WithEvents pictENG As PictureBox
    Friend WithEvents pictFRA As PictureBox
    Friend WithEvents pictSPA As PictureBox
    Friend WithEvents pictDEU As PictureBox
    Friend WithEvents pictCST As PictureBox
End Class
