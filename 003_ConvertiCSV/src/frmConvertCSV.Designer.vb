<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConvertCSV
	Inherits System.Windows.Forms.Form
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
	Public WithEvents _stbConvCSV_Panel1 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents _stbConvCSV_Panel2 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents stbConvCSV As System.Windows.Forms.StatusStrip
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents txtProcessi As System.Windows.Forms.TextBox
	Public WithEvents butEsci As System.Windows.Forms.Button
	Public WithEvents butConv As System.Windows.Forms.Button
	Public WithEvents labProcFound As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConvertCSV))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.stbConvCSV = New System.Windows.Forms.StatusStrip()
        Me._stbConvCSV_Panel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me._stbConvCSV_Panel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.txtProcessi = New System.Windows.Forms.TextBox()
        Me.butEsci = New System.Windows.Forms.Button()
        Me.butConv = New System.Windows.Forms.Button()
        Me.labProcFound = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.stbConvCSV.SuspendLayout()
        Me.SuspendLayout()
        '
        'stbConvCSV
        '
        Me.stbConvCSV.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me._stbConvCSV_Panel1, Me._stbConvCSV_Panel2})
        Me.stbConvCSV.Location = New System.Drawing.Point(0, 350)
        Me.stbConvCSV.Name = "stbConvCSV"
        Me.stbConvCSV.Size = New System.Drawing.Size(313, 25)
        Me.stbConvCSV.TabIndex = 7
        Me.stbConvCSV.Text = "abcd"
        '
        '_stbConvCSV_Panel1
        '
        Me._stbConvCSV_Panel1.AutoSize = False
        Me._stbConvCSV_Panel1.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me._stbConvCSV_Panel1.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me._stbConvCSV_Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me._stbConvCSV_Panel1.Name = "_stbConvCSV_Panel1"
        Me._stbConvCSV_Panel1.Size = New System.Drawing.Size(100, 25)
        Me._stbConvCSV_Panel1.Text = "versione"
        Me._stbConvCSV_Panel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_stbConvCSV_Panel2
        '
        Me._stbConvCSV_Panel2.AutoSize = False
        Me._stbConvCSV_Panel2.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me._stbConvCSV_Panel2.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me._stbConvCSV_Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me._stbConvCSV_Panel2.Name = "_stbConvCSV_Panel2"
        Me._stbConvCSV_Panel2.Size = New System.Drawing.Size(198, 25)
        Me._stbConvCSV_Panel2.Spring = True
        Me._stbConvCSV_Panel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._stbConvCSV_Panel2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Control
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(7, 52)
        Me.Text1.MaxLength = 0
        Me.Text1.Multiline = True
        Me.Text1.Name = "Text1"
        Me.Text1.ReadOnly = True
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(306, 205)
        Me.Text1.TabIndex = 6
        Me.Text1.Text = resources.GetString("Text1.Text")
        '
        'txtProcessi
        '
        Me.txtProcessi.AcceptsReturn = True
        Me.txtProcessi.BackColor = System.Drawing.SystemColors.Window
        Me.txtProcessi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtProcessi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtProcessi.Location = New System.Drawing.Point(171, 269)
        Me.txtProcessi.MaxLength = 0
        Me.txtProcessi.Name = "txtProcessi"
        Me.txtProcessi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtProcessi.Size = New System.Drawing.Size(81, 20)
        Me.txtProcessi.TabIndex = 5
        Me.txtProcessi.Text = "0"
        '
        'butEsci
        '
        Me.butEsci.BackColor = System.Drawing.SystemColors.Control
        Me.butEsci.Cursor = System.Windows.Forms.Cursors.Default
        Me.butEsci.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butEsci.Location = New System.Drawing.Point(167, 295)
        Me.butEsci.Name = "butEsci"
        Me.butEsci.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butEsci.Size = New System.Drawing.Size(81, 33)
        Me.butEsci.TabIndex = 1
        Me.butEsci.Text = "&Esci"
        Me.butEsci.UseVisualStyleBackColor = False
        '
        'butConv
        '
        Me.butConv.BackColor = System.Drawing.SystemColors.Control
        Me.butConv.Cursor = System.Windows.Forms.Cursors.Default
        Me.butConv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butConv.Location = New System.Drawing.Point(69, 295)
        Me.butConv.Name = "butConv"
        Me.butConv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butConv.Size = New System.Drawing.Size(81, 33)
        Me.butConv.TabIndex = 0
        Me.butConv.Text = "&Converti"
        Me.butConv.UseVisualStyleBackColor = False
        '
        'labProcFound
        '
        Me.labProcFound.AutoSize = True
        Me.labProcFound.BackColor = System.Drawing.SystemColors.Control
        Me.labProcFound.Cursor = System.Windows.Forms.Cursors.Default
        Me.labProcFound.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labProcFound.Location = New System.Drawing.Point(59, 272)
        Me.labProcFound.Name = "labProcFound"
        Me.labProcFound.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labProcFound.Size = New System.Drawing.Size(86, 13)
        Me.labProcFound.TabIndex = 4
        Me.labProcFound.Text = "Processi Trovati:"
        Me.labProcFound.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(45, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(191, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "File destinazione: KJ_CUTCHART.FAC"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(44, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(174, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "File sorgente: KJ_CUTCHART.CSV"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmConvertCSV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(313, 375)
        Me.ControlBox = False
        Me.Controls.Add(Me.stbConvCSV)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.txtProcessi)
        Me.Controls.Add(Me.butEsci)
        Me.Controls.Add(Me.butConv)
        Me.Controls.Add(Me.labProcFound)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 29)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmConvertCSV"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Converte File *.CSV in *.FAC"
        Me.stbConvCSV.ResumeLayout(False)
        Me.stbConvCSV.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
