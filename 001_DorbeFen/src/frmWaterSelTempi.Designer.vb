<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmWaterSelTempi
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
    Public WithEvents _txtValueTempi_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtValueTempi_1 As System.Windows.Forms.TextBox
    Public WithEvents butApplica As System.Windows.Forms.Button
    Public WithEvents butAnnulla As System.Windows.Forms.Button
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents _labTempiParam_1 As System.Windows.Forms.Label
    Public WithEvents _labTempiParam_0 As System.Windows.Forms.Label
    Public WithEvents labTempiParam As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtValueTempi As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me._txtValueTempi_0 = New System.Windows.Forms.TextBox()
        Me._txtValueTempi_1 = New System.Windows.Forms.TextBox()
        Me.butApplica = New System.Windows.Forms.Button()
        Me.butAnnulla = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me._labTempiParam_1 = New System.Windows.Forms.Label()
        Me._labTempiParam_0 = New System.Windows.Forms.Label()
        Me.labTempiParam = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.txtValueTempi = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        CType(Me.labTempiParam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValueTempi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_txtValueTempi_0
        '
        Me._txtValueTempi_0.AcceptsReturn = True
        Me._txtValueTempi_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtValueTempi_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtValueTempi_0.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtValueTempi_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValueTempi.SetIndex(Me._txtValueTempi_0, CType(0, Short))
        Me._txtValueTempi_0.Location = New System.Drawing.Point(205, 5)
        Me._txtValueTempi_0.MaxLength = 0
        Me._txtValueTempi_0.Name = "_txtValueTempi_0"
        Me._txtValueTempi_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtValueTempi_0.Size = New System.Drawing.Size(85, 27)
        Me._txtValueTempi_0.TabIndex = 0
        Me._txtValueTempi_0.Text = "00.0"
        Me._txtValueTempi_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtValueTempi_1
        '
        Me._txtValueTempi_1.AcceptsReturn = True
        Me._txtValueTempi_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtValueTempi_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtValueTempi_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtValueTempi_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValueTempi.SetIndex(Me._txtValueTempi_1, CType(1, Short))
        Me._txtValueTempi_1.Location = New System.Drawing.Point(205, 33)
        Me._txtValueTempi_1.MaxLength = 0
        Me._txtValueTempi_1.Name = "_txtValueTempi_1"
        Me._txtValueTempi_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtValueTempi_1.Size = New System.Drawing.Size(85, 27)
        Me._txtValueTempi_1.TabIndex = 1
        Me._txtValueTempi_1.Text = "00.0"
        Me._txtValueTempi_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'butApplica
        '
        Me.butApplica.BackColor = System.Drawing.SystemColors.GrayText
        Me.butApplica.Cursor = System.Windows.Forms.Cursors.Default
        Me.butApplica.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butApplica.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butApplica.Location = New System.Drawing.Point(12, 68)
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
        Me.butAnnulla.Location = New System.Drawing.Point(243, 68)
        Me.butAnnulla.Name = "butAnnulla"
        Me.butAnnulla.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butAnnulla.Size = New System.Drawing.Size(82, 31)
        Me.butAnnulla.TabIndex = 3
        Me.butAnnulla.Text = "&Annulla"
        Me.butAnnulla.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.GrayText
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(296, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(29, 27)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "sec"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.GrayText
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(296, 5)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(29, 27)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "sec"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_labTempiParam_1
        '
        Me._labTempiParam_1.BackColor = System.Drawing.SystemColors.GrayText
        Me._labTempiParam_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labTempiParam_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labTempiParam_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labTempiParam.SetIndex(Me._labTempiParam_1, CType(1, Short))
        Me._labTempiParam_1.Location = New System.Drawing.Point(12, 33)
        Me._labTempiParam_1.Name = "_labTempiParam_1"
        Me._labTempiParam_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labTempiParam_1.Size = New System.Drawing.Size(187, 27)
        Me._labTempiParam_1.TabIndex = 5
        Me._labTempiParam_1.Text = "Sosta Alta Pressione"
        Me._labTempiParam_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labTempiParam_0
        '
        Me._labTempiParam_0.BackColor = System.Drawing.SystemColors.GrayText
        Me._labTempiParam_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._labTempiParam_0.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labTempiParam_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labTempiParam.SetIndex(Me._labTempiParam_0, CType(0, Short))
        Me._labTempiParam_0.Location = New System.Drawing.Point(12, 5)
        Me._labTempiParam_0.Name = "_labTempiParam_0"
        Me._labTempiParam_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labTempiParam_0.Size = New System.Drawing.Size(187, 27)
        Me._labTempiParam_0.TabIndex = 4
        Me._labTempiParam_0.Text = "Sosta Bassa Pressione"
        Me._labTempiParam_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmWaterSelTempi
        '
        Me.AcceptButton = Me.butApplica
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GrayText
        Me.ClientSize = New System.Drawing.Size(337, 106)
        Me.ControlBox = False
        Me.Controls.Add(Me._txtValueTempi_0)
        Me.Controls.Add(Me._txtValueTempi_1)
        Me.Controls.Add(Me.butApplica)
        Me.Controls.Add(Me.butAnnulla)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me._labTempiParam_1)
        Me.Controls.Add(Me._labTempiParam_0)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(3, 21)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWaterSelTempi"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "sel param Tempi Di Sosta"
        CType(Me.labTempiParam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValueTempi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
