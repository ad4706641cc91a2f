Partial Friend Class frmHyperDiag
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tabStripTestHyper = New System.Windows.Forms.TabControl()
        Me._tabStripTestHyper_TabPage0 = New System.Windows.Forms.TabPage()
        Me._Label9_1 = New System.Windows.Forms.Label()
        Me._Label8_1 = New System.Windows.Forms.Label()
        Me._Label7_1 = New System.Windows.Forms.Label()
        Me._Label6_1 = New System.Windows.Forms.Label()
        Me._Label5_1 = New System.Windows.Forms.Label()
        Me._Label4_1 = New System.Windows.Forms.Label()
        Me._Label3_1 = New System.Windows.Forms.Label()
        Me._Label2_1 = New System.Windows.Forms.Label()
        Me._Label1_1 = New System.Windows.Forms.Label()
        Me._labMV2_1 = New System.Windows.Forms.Label()
        Me._labMV1_1 = New System.Windows.Forms.Label()
        Me._labCG2_1 = New System.Windows.Forms.Label()
        Me._labCG1_1 = New System.Windows.Forms.Label()
        Me._labER_1 = New System.Windows.Forms.Label()
        Me._labST_1 = New System.Windows.Forms.Label()
        Me._labCS_1 = New System.Windows.Forms.Label()
        Me._labSP_1 = New System.Windows.Forms.Label()
        Me._labSC_1 = New System.Windows.Forms.Label()
        Me._labPP_1 = New System.Windows.Forms.Label()
        Me._labPC_1 = New System.Windows.Forms.Label()
        Me._txtMV2_1 = New System.Windows.Forms.TextBox()
        Me._txtMV1_1 = New System.Windows.Forms.TextBox()
        Me._txtCG2_1 = New System.Windows.Forms.TextBox()
        Me._txtCG1_1 = New System.Windows.Forms.TextBox()
        Me._txtER_1 = New System.Windows.Forms.TextBox()
        Me._txtST_1 = New System.Windows.Forms.TextBox()
        Me._txtCS_1 = New System.Windows.Forms.TextBox()
        Me._txtSP_1 = New System.Windows.Forms.TextBox()
        Me._txtSC_1 = New System.Windows.Forms.TextBox()
        Me._txtPP_1 = New System.Windows.Forms.TextBox()
        Me._txtPC_1 = New System.Windows.Forms.TextBox()
        Me._tabStripTestHyper_TabPage1 = New System.Windows.Forms.TabPage()
        Me._txtPC_2 = New System.Windows.Forms.TextBox()
        Me._txtPP_2 = New System.Windows.Forms.TextBox()
        Me._txtSC_2 = New System.Windows.Forms.TextBox()
        Me._txtSP_2 = New System.Windows.Forms.TextBox()
        Me._txtCS_2 = New System.Windows.Forms.TextBox()
        Me._txtST_2 = New System.Windows.Forms.TextBox()
        Me._txtER_2 = New System.Windows.Forms.TextBox()
        Me._txtCG1_2 = New System.Windows.Forms.TextBox()
        Me._txtCG2_2 = New System.Windows.Forms.TextBox()
        Me._txtMV1_2 = New System.Windows.Forms.TextBox()
        Me._txtMV2_2 = New System.Windows.Forms.TextBox()
        Me._labPC_2 = New System.Windows.Forms.Label()
        Me._labPP_2 = New System.Windows.Forms.Label()
        Me._labSC_2 = New System.Windows.Forms.Label()
        Me._labSP_2 = New System.Windows.Forms.Label()
        Me._labCS_2 = New System.Windows.Forms.Label()
        Me._labST_2 = New System.Windows.Forms.Label()
        Me._labER_2 = New System.Windows.Forms.Label()
        Me._labCG1_2 = New System.Windows.Forms.Label()
        Me._labCG2_2 = New System.Windows.Forms.Label()
        Me._labMV1_2 = New System.Windows.Forms.Label()
        Me._labMV2_2 = New System.Windows.Forms.Label()
        Me._Label1_2 = New System.Windows.Forms.Label()
        Me._Label2_2 = New System.Windows.Forms.Label()
        Me._Label3_2 = New System.Windows.Forms.Label()
        Me._Label4_2 = New System.Windows.Forms.Label()
        Me._Label5_2 = New System.Windows.Forms.Label()
        Me._Label6_2 = New System.Windows.Forms.Label()
        Me._Label7_2 = New System.Windows.Forms.Label()
        Me._Label8_2 = New System.Windows.Forms.Label()
        Me._Label9_2 = New System.Windows.Forms.Label()
        Me._tabStripTestHyper_TabPage2 = New System.Windows.Forms.TabPage()
        Me._Label9_3 = New System.Windows.Forms.Label()
        Me._Label8_3 = New System.Windows.Forms.Label()
        Me._Label7_3 = New System.Windows.Forms.Label()
        Me._Label6_3 = New System.Windows.Forms.Label()
        Me._Label5_3 = New System.Windows.Forms.Label()
        Me._Label4_3 = New System.Windows.Forms.Label()
        Me._Label3_3 = New System.Windows.Forms.Label()
        Me._Label2_3 = New System.Windows.Forms.Label()
        Me._Label1_3 = New System.Windows.Forms.Label()
        Me._labMV2_3 = New System.Windows.Forms.Label()
        Me._labMV1_3 = New System.Windows.Forms.Label()
        Me._labCG2_3 = New System.Windows.Forms.Label()
        Me._labCG1_3 = New System.Windows.Forms.Label()
        Me._labER_3 = New System.Windows.Forms.Label()
        Me._labST_3 = New System.Windows.Forms.Label()
        Me._labCS_3 = New System.Windows.Forms.Label()
        Me._labSP_3 = New System.Windows.Forms.Label()
        Me._labSC_3 = New System.Windows.Forms.Label()
        Me._labPP_3 = New System.Windows.Forms.Label()
        Me._labPC_3 = New System.Windows.Forms.Label()
        Me._txtMV2_3 = New System.Windows.Forms.TextBox()
        Me._txtMV1_3 = New System.Windows.Forms.TextBox()
        Me._txtCG2_3 = New System.Windows.Forms.TextBox()
        Me._txtCG1_3 = New System.Windows.Forms.TextBox()
        Me._txtER_3 = New System.Windows.Forms.TextBox()
        Me._txtST_3 = New System.Windows.Forms.TextBox()
        Me._txtCS_3 = New System.Windows.Forms.TextBox()
        Me._txtSP_3 = New System.Windows.Forms.TextBox()
        Me._txtSC_3 = New System.Windows.Forms.TextBox()
        Me._txtPP_3 = New System.Windows.Forms.TextBox()
        Me._txtPC_3 = New System.Windows.Forms.TextBox()
        Me._tabStripTestHyper_TabPage3 = New System.Windows.Forms.TabPage()
        Me._Label9_4 = New System.Windows.Forms.Label()
        Me._Label8_4 = New System.Windows.Forms.Label()
        Me._Label7_4 = New System.Windows.Forms.Label()
        Me._Label6_4 = New System.Windows.Forms.Label()
        Me._Label5_4 = New System.Windows.Forms.Label()
        Me._Label4_4 = New System.Windows.Forms.Label()
        Me._Label3_4 = New System.Windows.Forms.Label()
        Me._Label2_4 = New System.Windows.Forms.Label()
        Me._Label1_4 = New System.Windows.Forms.Label()
        Me._labMV2_4 = New System.Windows.Forms.Label()
        Me._labMV1_4 = New System.Windows.Forms.Label()
        Me._labCG2_4 = New System.Windows.Forms.Label()
        Me._labCG1_4 = New System.Windows.Forms.Label()
        Me._labER_4 = New System.Windows.Forms.Label()
        Me._labST_4 = New System.Windows.Forms.Label()
        Me._labCS_4 = New System.Windows.Forms.Label()
        Me._labSP_4 = New System.Windows.Forms.Label()
        Me._labSC_4 = New System.Windows.Forms.Label()
        Me._labPP_4 = New System.Windows.Forms.Label()
        Me._labPC_4 = New System.Windows.Forms.Label()
        Me._txtMV2_4 = New System.Windows.Forms.TextBox()
        Me._txtMV1_4 = New System.Windows.Forms.TextBox()
        Me._txtCG2_4 = New System.Windows.Forms.TextBox()
        Me._txtCG1_4 = New System.Windows.Forms.TextBox()
        Me._txtER_4 = New System.Windows.Forms.TextBox()
        Me._txtST_4 = New System.Windows.Forms.TextBox()
        Me._txtCS_4 = New System.Windows.Forms.TextBox()
        Me._txtSP_4 = New System.Windows.Forms.TextBox()
        Me._txtSC_4 = New System.Windows.Forms.TextBox()
        Me._txtPP_4 = New System.Windows.Forms.TextBox()
        Me._txtPC_4 = New System.Windows.Forms.TextBox()
        Me.butTestPompa = New System.Windows.Forms.Button()
        Me.Picture1 = New System.Windows.Forms.PictureBox()
        Me.butTestTaglio = New System.Windows.Forms.Button()
        Me.butTestPreflow = New System.Windows.Forms.Button()
        Me.butChiudi = New System.Windows.Forms.Button()
        Me.statusBar = New System.Windows.Forms.StatusStrip()
        Me.statusBar_Panel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusBar_Panel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusBar_Panel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusBar_Panel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusBar_Panel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusBar_Panel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusBar_Panel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.labTitolo = New System.Windows.Forms.Label()
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label6 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label8 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label9 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labCG1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labCG2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labCS = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labER = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labMV1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labMV2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labPC = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labPP = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labSC = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labSP = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.labST = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.txtCG1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtCG2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtCS = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtER = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtMV1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtMV2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtPC = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtPP = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtSC = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtSP = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtST = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.tabStripTestHyper.SuspendLayout()
        Me._tabStripTestHyper_TabPage0.SuspendLayout()
        Me._tabStripTestHyper_TabPage1.SuspendLayout()
        Me._tabStripTestHyper_TabPage2.SuspendLayout()
        Me._tabStripTestHyper_TabPage3.SuspendLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.statusBar.SuspendLayout()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labCG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labCG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labCS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labER, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labMV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labMV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labPC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labPP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labSC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labSP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labST, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtER, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtST, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabStripTestHyper
        '
        Me.tabStripTestHyper.Controls.Add(Me._tabStripTestHyper_TabPage0)
        Me.tabStripTestHyper.Controls.Add(Me._tabStripTestHyper_TabPage1)
        Me.tabStripTestHyper.Controls.Add(Me._tabStripTestHyper_TabPage2)
        Me.tabStripTestHyper.Controls.Add(Me._tabStripTestHyper_TabPage3)
        Me.tabStripTestHyper.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabStripTestHyper.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tabStripTestHyper.ItemSize = New System.Drawing.Size(194, 30)
        Me.tabStripTestHyper.Location = New System.Drawing.Point(7, 48)
        Me.tabStripTestHyper.Name = "tabStripTestHyper"
        Me.tabStripTestHyper.SelectedIndex = 2
        Me.tabStripTestHyper.Size = New System.Drawing.Size(786, 474)
        Me.tabStripTestHyper.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tabStripTestHyper.TabIndex = 11
        '
        '_tabStripTestHyper_TabPage0
        '
        Me._tabStripTestHyper_TabPage0.BackColor = System.Drawing.SystemColors.Control
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._Label9_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._Label8_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._Label7_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._Label6_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._Label5_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._Label4_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._Label3_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._Label2_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._Label1_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._labMV2_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._labMV1_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._labCG2_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._labCG1_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._labER_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._labST_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._labCS_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._labSP_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._labSC_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._labPP_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._labPC_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._txtMV2_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._txtMV1_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._txtCG2_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._txtCG1_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._txtER_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._txtST_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._txtCS_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._txtSP_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._txtSC_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._txtPP_1)
        Me._tabStripTestHyper_TabPage0.Controls.Add(Me._txtPC_1)
        Me._tabStripTestHyper_TabPage0.Location = New System.Drawing.Point(4, 34)
        Me._tabStripTestHyper_TabPage0.Name = "_tabStripTestHyper_TabPage0"
        Me._tabStripTestHyper_TabPage0.Size = New System.Drawing.Size(778, 436)
        Me._tabStripTestHyper_TabPage0.TabIndex = 0
        Me._tabStripTestHyper_TabPage0.Text = "Plasma & 1"
        '
        '_Label9_1
        '
        Me._Label9_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label9_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.SetIndex(Me._Label9_1, CType(1, Short))
        Me._Label9_1.Location = New System.Drawing.Point(670, 198)
        Me._Label9_1.Name = "_Label9_1"
        Me._Label9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_1.Size = New System.Drawing.Size(105, 18)
        Me._Label9_1.TabIndex = 23
        Me._Label9_1.Text = "amps"
        '
        '_Label8_1
        '
        Me._Label8_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label8_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.SetIndex(Me._Label8_1, CType(1, Short))
        Me._Label8_1.Location = New System.Drawing.Point(670, 390)
        Me._Label8_1.Name = "_Label8_1"
        Me._Label8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_1.Size = New System.Drawing.Size(105, 18)
        Me._Label8_1.TabIndex = 24
        Me._Label8_1.Text = "psi"
        Me._Label8_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label7_1
        '
        Me._Label7_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_1, CType(1, Short))
        Me._Label7_1.Location = New System.Drawing.Point(670, 358)
        Me._Label7_1.Name = "_Label7_1"
        Me._Label7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_1.Size = New System.Drawing.Size(105, 18)
        Me._Label7_1.TabIndex = 25
        Me._Label7_1.Text = "psi"
        '
        '_Label6_1
        '
        Me._Label6_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label6_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label6_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_1, CType(1, Short))
        Me._Label6_1.Location = New System.Drawing.Point(670, 326)
        Me._Label6_1.Name = "_Label6_1"
        Me._Label6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_1.Size = New System.Drawing.Size(105, 18)
        Me._Label6_1.TabIndex = 26
        Me._Label6_1.Text = "psi"
        '
        '_Label5_1
        '
        Me._Label5_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label5_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_1, CType(1, Short))
        Me._Label5_1.Location = New System.Drawing.Point(670, 294)
        Me._Label5_1.Name = "_Label5_1"
        Me._Label5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_1.Size = New System.Drawing.Size(105, 18)
        Me._Label5_1.TabIndex = 27
        Me._Label5_1.Text = "psi"
        '
        '_Label4_1
        '
        Me._Label4_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_1, CType(1, Short))
        Me._Label4_1.Location = New System.Drawing.Point(670, 166)
        Me._Label4_1.Name = "_Label4_1"
        Me._Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_1.Size = New System.Drawing.Size(105, 18)
        Me._Label4_1.TabIndex = 28
        Me._Label4_1.Text = "psi"
        '
        '_Label3_1
        '
        Me._Label3_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
        Me._Label3_1.Location = New System.Drawing.Point(670, 134)
        Me._Label3_1.Name = "_Label3_1"
        Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_1.Size = New System.Drawing.Size(105, 18)
        Me._Label3_1.TabIndex = 29
        Me._Label3_1.Text = "psi"
        '
        '_Label2_1
        '
        Me._Label2_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
        Me._Label2_1.Location = New System.Drawing.Point(670, 102)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(105, 18)
        Me._Label2_1.TabIndex = 30
        Me._Label2_1.Text = "psi"
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(670, 70)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(105, 22)
        Me._Label1_1.TabIndex = 31
        Me._Label1_1.Text = "psi"
        Me._Label1_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_labMV2_1
        '
        Me._labMV2_1.BackColor = System.Drawing.SystemColors.Control
        Me._labMV2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labMV2_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labMV2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labMV2.SetIndex(Me._labMV2_1, CType(1, Short))
        Me._labMV2_1.Location = New System.Drawing.Point(27, 386)
        Me._labMV2_1.Name = "_labMV2_1"
        Me._labMV2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labMV2_1.Size = New System.Drawing.Size(556, 22)
        Me._labMV2_1.TabIndex = 32
        Me._labMV2_1.Text = "Pressione di Ingresso MV2"
        Me._labMV2_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labMV1_1
        '
        Me._labMV1_1.BackColor = System.Drawing.SystemColors.Control
        Me._labMV1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labMV1_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labMV1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labMV1.SetIndex(Me._labMV1_1, CType(1, Short))
        Me._labMV1_1.Location = New System.Drawing.Point(27, 354)
        Me._labMV1_1.Name = "_labMV1_1"
        Me._labMV1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labMV1_1.Size = New System.Drawing.Size(556, 22)
        Me._labMV1_1.TabIndex = 33
        Me._labMV1_1.Text = "Pressione di Ingresso MV1"
        Me._labMV1_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labCG2_1
        '
        Me._labCG2_1.BackColor = System.Drawing.SystemColors.Control
        Me._labCG2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCG2_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCG2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCG2.SetIndex(Me._labCG2_1, CType(1, Short))
        Me._labCG2_1.Location = New System.Drawing.Point(27, 322)
        Me._labCG2_1.Name = "_labCG2_1"
        Me._labCG2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCG2_1.Size = New System.Drawing.Size(556, 22)
        Me._labCG2_1.TabIndex = 34
        Me._labCG2_1.Text = "Pressione di ingresso del GAS di Taglio 2"
        Me._labCG2_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labCG1_1
        '
        Me._labCG1_1.BackColor = System.Drawing.SystemColors.Control
        Me._labCG1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCG1_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCG1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCG1.SetIndex(Me._labCG1_1, CType(1, Short))
        Me._labCG1_1.Location = New System.Drawing.Point(27, 290)
        Me._labCG1_1.Name = "_labCG1_1"
        Me._labCG1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCG1_1.Size = New System.Drawing.Size(556, 22)
        Me._labCG1_1.TabIndex = 35
        Me._labCG1_1.Text = "Pressione di ingresso del GAS di Taglio 1"
        Me._labCG1_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labER_1
        '
        Me._labER_1.BackColor = System.Drawing.SystemColors.Control
        Me._labER_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labER_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labER_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labER.SetIndex(Me._labER_1, CType(1, Short))
        Me._labER_1.Location = New System.Drawing.Point(27, 258)
        Me._labER_1.Name = "_labER_1"
        Me._labER_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labER_1.Size = New System.Drawing.Size(556, 22)
        Me._labER_1.TabIndex = 36
        Me._labER_1.Text = "Errore del Sistema"
        Me._labER_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labST_1
        '
        Me._labST_1.BackColor = System.Drawing.SystemColors.Control
        Me._labST_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labST_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labST_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labST.SetIndex(Me._labST_1, CType(1, Short))
        Me._labST_1.Location = New System.Drawing.Point(27, 226)
        Me._labST_1.Name = "_labST_1"
        Me._labST_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labST_1.Size = New System.Drawing.Size(556, 22)
        Me._labST_1.TabIndex = 37
        Me._labST_1.Text = "Stato del Sistema"
        Me._labST_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labCS_1
        '
        Me._labCS_1.BackColor = System.Drawing.SystemColors.Control
        Me._labCS_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCS_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCS_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCS.SetIndex(Me._labCS_1, CType(1, Short))
        Me._labCS_1.Location = New System.Drawing.Point(27, 194)
        Me._labCS_1.Name = "_labCS_1"
        Me._labCS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCS_1.Size = New System.Drawing.Size(556, 22)
        Me._labCS_1.TabIndex = 38
        Me._labCS_1.Text = "Setpoint di Corrente"
        Me._labCS_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labSP_1
        '
        Me._labSP_1.BackColor = System.Drawing.SystemColors.Control
        Me._labSP_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labSP_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labSP_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labSP.SetIndex(Me._labSP_1, CType(1, Short))
        Me._labSP_1.Location = New System.Drawing.Point(27, 162)
        Me._labSP_1.Name = "_labSP_1"
        Me._labSP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labSP_1.Size = New System.Drawing.Size(556, 22)
        Me._labSP_1.TabIndex = 39
        Me._labSP_1.Text = "Pressione di Preflusso del gas di Protezione"
        Me._labSP_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labSC_1
        '
        Me._labSC_1.BackColor = System.Drawing.SystemColors.Control
        Me._labSC_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labSC_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labSC_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labSC.SetIndex(Me._labSC_1, CType(1, Short))
        Me._labSC_1.Location = New System.Drawing.Point(27, 130)
        Me._labSC_1.Name = "_labSC_1"
        Me._labSC_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labSC_1.Size = New System.Drawing.Size(556, 22)
        Me._labSC_1.TabIndex = 40
        Me._labSC_1.Text = "Pressione di Taglio del gas di Protezione"
        Me._labSC_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labPP_1
        '
        Me._labPP_1.BackColor = System.Drawing.SystemColors.Control
        Me._labPP_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPP_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPP_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPP.SetIndex(Me._labPP_1, CType(1, Short))
        Me._labPP_1.Location = New System.Drawing.Point(27, 98)
        Me._labPP_1.Name = "_labPP_1"
        Me._labPP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPP_1.Size = New System.Drawing.Size(556, 22)
        Me._labPP_1.TabIndex = 41
        Me._labPP_1.Text = "Pressione di Preflusso del Plasma"
        Me._labPP_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labPC_1
        '
        Me._labPC_1.BackColor = System.Drawing.SystemColors.Control
        Me._labPC_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPC_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPC_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPC.SetIndex(Me._labPC_1, CType(1, Short))
        Me._labPC_1.Location = New System.Drawing.Point(27, 63)
        Me._labPC_1.Name = "_labPC_1"
        Me._labPC_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPC_1.Size = New System.Drawing.Size(556, 25)
        Me._labPC_1.TabIndex = 42
        Me._labPC_1.Text = "Pressione di Taglio del Plasma"
        Me._labPC_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_txtMV2_1
        '
        Me._txtMV2_1.AcceptsReturn = True
        Me._txtMV2_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtMV2_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMV2_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMV2_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMV2.SetIndex(Me._txtMV2_1, CType(1, Short))
        Me._txtMV2_1.Location = New System.Drawing.Point(587, 386)
        Me._txtMV2_1.MaxLength = 0
        Me._txtMV2_1.Name = "_txtMV2_1"
        Me._txtMV2_1.ReadOnly = True
        Me._txtMV2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMV2_1.Size = New System.Drawing.Size(81, 27)
        Me._txtMV2_1.TabIndex = 12
        Me._txtMV2_1.TabStop = False
        Me._txtMV2_1.Text = "0"
        Me._txtMV2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMV1_1
        '
        Me._txtMV1_1.AcceptsReturn = True
        Me._txtMV1_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtMV1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMV1_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMV1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMV1.SetIndex(Me._txtMV1_1, CType(1, Short))
        Me._txtMV1_1.Location = New System.Drawing.Point(587, 354)
        Me._txtMV1_1.MaxLength = 0
        Me._txtMV1_1.Name = "_txtMV1_1"
        Me._txtMV1_1.ReadOnly = True
        Me._txtMV1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMV1_1.Size = New System.Drawing.Size(81, 27)
        Me._txtMV1_1.TabIndex = 13
        Me._txtMV1_1.TabStop = False
        Me._txtMV1_1.Text = "0"
        Me._txtMV1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCG2_1
        '
        Me._txtCG2_1.AcceptsReturn = True
        Me._txtCG2_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtCG2_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCG2_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCG2_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCG2.SetIndex(Me._txtCG2_1, CType(1, Short))
        Me._txtCG2_1.Location = New System.Drawing.Point(587, 322)
        Me._txtCG2_1.MaxLength = 0
        Me._txtCG2_1.Name = "_txtCG2_1"
        Me._txtCG2_1.ReadOnly = True
        Me._txtCG2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCG2_1.Size = New System.Drawing.Size(81, 27)
        Me._txtCG2_1.TabIndex = 14
        Me._txtCG2_1.TabStop = False
        Me._txtCG2_1.Text = "0"
        Me._txtCG2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCG1_1
        '
        Me._txtCG1_1.AcceptsReturn = True
        Me._txtCG1_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtCG1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCG1_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCG1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCG1.SetIndex(Me._txtCG1_1, CType(1, Short))
        Me._txtCG1_1.Location = New System.Drawing.Point(587, 290)
        Me._txtCG1_1.MaxLength = 0
        Me._txtCG1_1.Name = "_txtCG1_1"
        Me._txtCG1_1.ReadOnly = True
        Me._txtCG1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCG1_1.Size = New System.Drawing.Size(81, 27)
        Me._txtCG1_1.TabIndex = 15
        Me._txtCG1_1.TabStop = False
        Me._txtCG1_1.Text = "0"
        Me._txtCG1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtER_1
        '
        Me._txtER_1.AcceptsReturn = True
        Me._txtER_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtER_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtER_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtER_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtER.SetIndex(Me._txtER_1, CType(1, Short))
        Me._txtER_1.Location = New System.Drawing.Point(587, 258)
        Me._txtER_1.MaxLength = 0
        Me._txtER_1.Name = "_txtER_1"
        Me._txtER_1.ReadOnly = True
        Me._txtER_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtER_1.Size = New System.Drawing.Size(81, 27)
        Me._txtER_1.TabIndex = 16
        Me._txtER_1.TabStop = False
        Me._txtER_1.Text = "0"
        Me._txtER_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtST_1
        '
        Me._txtST_1.AcceptsReturn = True
        Me._txtST_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtST_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtST_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtST_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtST.SetIndex(Me._txtST_1, CType(1, Short))
        Me._txtST_1.Location = New System.Drawing.Point(587, 226)
        Me._txtST_1.MaxLength = 0
        Me._txtST_1.Name = "_txtST_1"
        Me._txtST_1.ReadOnly = True
        Me._txtST_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtST_1.Size = New System.Drawing.Size(81, 27)
        Me._txtST_1.TabIndex = 17
        Me._txtST_1.TabStop = False
        Me._txtST_1.Text = "0"
        Me._txtST_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCS_1
        '
        Me._txtCS_1.AcceptsReturn = True
        Me._txtCS_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtCS_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCS_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCS_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCS.SetIndex(Me._txtCS_1, CType(1, Short))
        Me._txtCS_1.Location = New System.Drawing.Point(587, 194)
        Me._txtCS_1.MaxLength = 0
        Me._txtCS_1.Name = "_txtCS_1"
        Me._txtCS_1.ReadOnly = True
        Me._txtCS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCS_1.Size = New System.Drawing.Size(81, 27)
        Me._txtCS_1.TabIndex = 18
        Me._txtCS_1.TabStop = False
        Me._txtCS_1.Text = "0"
        Me._txtCS_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtSP_1
        '
        Me._txtSP_1.AcceptsReturn = True
        Me._txtSP_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtSP_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSP_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSP_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSP.SetIndex(Me._txtSP_1, CType(1, Short))
        Me._txtSP_1.Location = New System.Drawing.Point(587, 162)
        Me._txtSP_1.MaxLength = 0
        Me._txtSP_1.Name = "_txtSP_1"
        Me._txtSP_1.ReadOnly = True
        Me._txtSP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSP_1.Size = New System.Drawing.Size(81, 27)
        Me._txtSP_1.TabIndex = 19
        Me._txtSP_1.TabStop = False
        Me._txtSP_1.Text = "0"
        Me._txtSP_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtSC_1
        '
        Me._txtSC_1.AcceptsReturn = True
        Me._txtSC_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtSC_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSC_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSC_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSC.SetIndex(Me._txtSC_1, CType(1, Short))
        Me._txtSC_1.Location = New System.Drawing.Point(587, 130)
        Me._txtSC_1.MaxLength = 0
        Me._txtSC_1.Name = "_txtSC_1"
        Me._txtSC_1.ReadOnly = True
        Me._txtSC_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSC_1.Size = New System.Drawing.Size(81, 27)
        Me._txtSC_1.TabIndex = 20
        Me._txtSC_1.TabStop = False
        Me._txtSC_1.Text = "0"
        Me._txtSC_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtPP_1
        '
        Me._txtPP_1.AcceptsReturn = True
        Me._txtPP_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtPP_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPP_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPP_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPP.SetIndex(Me._txtPP_1, CType(1, Short))
        Me._txtPP_1.Location = New System.Drawing.Point(587, 98)
        Me._txtPP_1.MaxLength = 0
        Me._txtPP_1.Name = "_txtPP_1"
        Me._txtPP_1.ReadOnly = True
        Me._txtPP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPP_1.Size = New System.Drawing.Size(81, 27)
        Me._txtPP_1.TabIndex = 21
        Me._txtPP_1.TabStop = False
        Me._txtPP_1.Text = "0"
        Me._txtPP_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtPC_1
        '
        Me._txtPC_1.AcceptsReturn = True
        Me._txtPC_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtPC_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPC_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPC_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPC.SetIndex(Me._txtPC_1, CType(1, Short))
        Me._txtPC_1.Location = New System.Drawing.Point(587, 66)
        Me._txtPC_1.MaxLength = 0
        Me._txtPC_1.Name = "_txtPC_1"
        Me._txtPC_1.ReadOnly = True
        Me._txtPC_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPC_1.Size = New System.Drawing.Size(81, 27)
        Me._txtPC_1.TabIndex = 22
        Me._txtPC_1.TabStop = False
        Me._txtPC_1.Text = "0"
        Me._txtPC_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_tabStripTestHyper_TabPage1
        '
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._txtPC_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._txtPP_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._txtSC_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._txtSP_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._txtCS_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._txtST_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._txtER_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._txtCG1_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._txtCG2_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._txtMV1_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._txtMV2_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._labPC_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._labPP_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._labSC_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._labSP_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._labCS_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._labST_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._labER_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._labCG1_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._labCG2_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._labMV1_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._labMV2_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._Label1_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._Label2_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._Label3_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._Label4_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._Label5_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._Label6_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._Label7_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._Label8_2)
        Me._tabStripTestHyper_TabPage1.Controls.Add(Me._Label9_2)
        Me._tabStripTestHyper_TabPage1.Location = New System.Drawing.Point(4, 34)
        Me._tabStripTestHyper_TabPage1.Name = "_tabStripTestHyper_TabPage1"
        Me._tabStripTestHyper_TabPage1.Size = New System.Drawing.Size(778, 436)
        Me._tabStripTestHyper_TabPage1.TabIndex = 1
        Me._tabStripTestHyper_TabPage1.Text = "Plasma & 2"
        '
        '_txtPC_2
        '
        Me._txtPC_2.AcceptsReturn = True
        Me._txtPC_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtPC_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPC_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPC_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPC.SetIndex(Me._txtPC_2, CType(2, Short))
        Me._txtPC_2.Location = New System.Drawing.Point(587, 66)
        Me._txtPC_2.MaxLength = 0
        Me._txtPC_2.Name = "_txtPC_2"
        Me._txtPC_2.ReadOnly = True
        Me._txtPC_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPC_2.Size = New System.Drawing.Size(81, 27)
        Me._txtPC_2.TabIndex = 53
        Me._txtPC_2.TabStop = False
        Me._txtPC_2.Text = "0"
        Me._txtPC_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtPP_2
        '
        Me._txtPP_2.AcceptsReturn = True
        Me._txtPP_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtPP_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPP_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPP_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPP.SetIndex(Me._txtPP_2, CType(2, Short))
        Me._txtPP_2.Location = New System.Drawing.Point(587, 98)
        Me._txtPP_2.MaxLength = 0
        Me._txtPP_2.Name = "_txtPP_2"
        Me._txtPP_2.ReadOnly = True
        Me._txtPP_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPP_2.Size = New System.Drawing.Size(81, 27)
        Me._txtPP_2.TabIndex = 52
        Me._txtPP_2.TabStop = False
        Me._txtPP_2.Text = "0"
        Me._txtPP_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtSC_2
        '
        Me._txtSC_2.AcceptsReturn = True
        Me._txtSC_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtSC_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSC_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSC_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSC.SetIndex(Me._txtSC_2, CType(2, Short))
        Me._txtSC_2.Location = New System.Drawing.Point(587, 130)
        Me._txtSC_2.MaxLength = 0
        Me._txtSC_2.Name = "_txtSC_2"
        Me._txtSC_2.ReadOnly = True
        Me._txtSC_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSC_2.Size = New System.Drawing.Size(81, 27)
        Me._txtSC_2.TabIndex = 51
        Me._txtSC_2.TabStop = False
        Me._txtSC_2.Text = "0"
        Me._txtSC_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtSP_2
        '
        Me._txtSP_2.AcceptsReturn = True
        Me._txtSP_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtSP_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSP_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSP_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSP.SetIndex(Me._txtSP_2, CType(2, Short))
        Me._txtSP_2.Location = New System.Drawing.Point(587, 162)
        Me._txtSP_2.MaxLength = 0
        Me._txtSP_2.Name = "_txtSP_2"
        Me._txtSP_2.ReadOnly = True
        Me._txtSP_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSP_2.Size = New System.Drawing.Size(81, 27)
        Me._txtSP_2.TabIndex = 50
        Me._txtSP_2.TabStop = False
        Me._txtSP_2.Text = "0"
        Me._txtSP_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCS_2
        '
        Me._txtCS_2.AcceptsReturn = True
        Me._txtCS_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtCS_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCS_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCS_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCS.SetIndex(Me._txtCS_2, CType(2, Short))
        Me._txtCS_2.Location = New System.Drawing.Point(587, 194)
        Me._txtCS_2.MaxLength = 0
        Me._txtCS_2.Name = "_txtCS_2"
        Me._txtCS_2.ReadOnly = True
        Me._txtCS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCS_2.Size = New System.Drawing.Size(81, 27)
        Me._txtCS_2.TabIndex = 49
        Me._txtCS_2.TabStop = False
        Me._txtCS_2.Text = "0"
        Me._txtCS_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtST_2
        '
        Me._txtST_2.AcceptsReturn = True
        Me._txtST_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtST_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtST_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtST_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtST.SetIndex(Me._txtST_2, CType(2, Short))
        Me._txtST_2.Location = New System.Drawing.Point(587, 226)
        Me._txtST_2.MaxLength = 0
        Me._txtST_2.Name = "_txtST_2"
        Me._txtST_2.ReadOnly = True
        Me._txtST_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtST_2.Size = New System.Drawing.Size(81, 27)
        Me._txtST_2.TabIndex = 48
        Me._txtST_2.TabStop = False
        Me._txtST_2.Text = "0"
        Me._txtST_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtER_2
        '
        Me._txtER_2.AcceptsReturn = True
        Me._txtER_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtER_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtER_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtER_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtER.SetIndex(Me._txtER_2, CType(2, Short))
        Me._txtER_2.Location = New System.Drawing.Point(587, 258)
        Me._txtER_2.MaxLength = 0
        Me._txtER_2.Name = "_txtER_2"
        Me._txtER_2.ReadOnly = True
        Me._txtER_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtER_2.Size = New System.Drawing.Size(81, 27)
        Me._txtER_2.TabIndex = 47
        Me._txtER_2.TabStop = False
        Me._txtER_2.Text = "0"
        Me._txtER_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCG1_2
        '
        Me._txtCG1_2.AcceptsReturn = True
        Me._txtCG1_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtCG1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCG1_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCG1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCG1.SetIndex(Me._txtCG1_2, CType(2, Short))
        Me._txtCG1_2.Location = New System.Drawing.Point(587, 290)
        Me._txtCG1_2.MaxLength = 0
        Me._txtCG1_2.Name = "_txtCG1_2"
        Me._txtCG1_2.ReadOnly = True
        Me._txtCG1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCG1_2.Size = New System.Drawing.Size(81, 27)
        Me._txtCG1_2.TabIndex = 46
        Me._txtCG1_2.TabStop = False
        Me._txtCG1_2.Text = "0"
        Me._txtCG1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCG2_2
        '
        Me._txtCG2_2.AcceptsReturn = True
        Me._txtCG2_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtCG2_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCG2_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCG2_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCG2.SetIndex(Me._txtCG2_2, CType(2, Short))
        Me._txtCG2_2.Location = New System.Drawing.Point(587, 322)
        Me._txtCG2_2.MaxLength = 0
        Me._txtCG2_2.Name = "_txtCG2_2"
        Me._txtCG2_2.ReadOnly = True
        Me._txtCG2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCG2_2.Size = New System.Drawing.Size(81, 27)
        Me._txtCG2_2.TabIndex = 45
        Me._txtCG2_2.TabStop = False
        Me._txtCG2_2.Text = "0"
        Me._txtCG2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMV1_2
        '
        Me._txtMV1_2.AcceptsReturn = True
        Me._txtMV1_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtMV1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMV1_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMV1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMV1.SetIndex(Me._txtMV1_2, CType(2, Short))
        Me._txtMV1_2.Location = New System.Drawing.Point(587, 354)
        Me._txtMV1_2.MaxLength = 0
        Me._txtMV1_2.Name = "_txtMV1_2"
        Me._txtMV1_2.ReadOnly = True
        Me._txtMV1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMV1_2.Size = New System.Drawing.Size(81, 27)
        Me._txtMV1_2.TabIndex = 44
        Me._txtMV1_2.TabStop = False
        Me._txtMV1_2.Text = "0"
        Me._txtMV1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMV2_2
        '
        Me._txtMV2_2.AcceptsReturn = True
        Me._txtMV2_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtMV2_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMV2_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMV2_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMV2.SetIndex(Me._txtMV2_2, CType(2, Short))
        Me._txtMV2_2.Location = New System.Drawing.Point(587, 386)
        Me._txtMV2_2.MaxLength = 0
        Me._txtMV2_2.Name = "_txtMV2_2"
        Me._txtMV2_2.ReadOnly = True
        Me._txtMV2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMV2_2.Size = New System.Drawing.Size(81, 27)
        Me._txtMV2_2.TabIndex = 43
        Me._txtMV2_2.TabStop = False
        Me._txtMV2_2.Text = "0"
        Me._txtMV2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_labPC_2
        '
        Me._labPC_2.BackColor = System.Drawing.SystemColors.Control
        Me._labPC_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPC_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPC_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPC.SetIndex(Me._labPC_2, CType(2, Short))
        Me._labPC_2.Location = New System.Drawing.Point(27, 63)
        Me._labPC_2.Name = "_labPC_2"
        Me._labPC_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPC_2.Size = New System.Drawing.Size(556, 25)
        Me._labPC_2.TabIndex = 73
        Me._labPC_2.Text = "Pressione di Taglio del Plasma"
        Me._labPC_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labPP_2
        '
        Me._labPP_2.BackColor = System.Drawing.SystemColors.Control
        Me._labPP_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPP_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPP_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPP.SetIndex(Me._labPP_2, CType(2, Short))
        Me._labPP_2.Location = New System.Drawing.Point(27, 98)
        Me._labPP_2.Name = "_labPP_2"
        Me._labPP_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPP_2.Size = New System.Drawing.Size(556, 22)
        Me._labPP_2.TabIndex = 72
        Me._labPP_2.Text = "Pressione di Preflusso del Plasma"
        Me._labPP_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labSC_2
        '
        Me._labSC_2.BackColor = System.Drawing.SystemColors.Control
        Me._labSC_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labSC_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labSC_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labSC.SetIndex(Me._labSC_2, CType(2, Short))
        Me._labSC_2.Location = New System.Drawing.Point(27, 130)
        Me._labSC_2.Name = "_labSC_2"
        Me._labSC_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labSC_2.Size = New System.Drawing.Size(556, 22)
        Me._labSC_2.TabIndex = 71
        Me._labSC_2.Text = "Pressione di Taglio del gas di Protezione"
        Me._labSC_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labSP_2
        '
        Me._labSP_2.BackColor = System.Drawing.SystemColors.Control
        Me._labSP_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labSP_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labSP_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labSP.SetIndex(Me._labSP_2, CType(2, Short))
        Me._labSP_2.Location = New System.Drawing.Point(27, 162)
        Me._labSP_2.Name = "_labSP_2"
        Me._labSP_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labSP_2.Size = New System.Drawing.Size(556, 22)
        Me._labSP_2.TabIndex = 70
        Me._labSP_2.Text = "Pressione di Preflusso del gas di Protezione"
        Me._labSP_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labCS_2
        '
        Me._labCS_2.BackColor = System.Drawing.SystemColors.Control
        Me._labCS_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCS_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCS_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCS.SetIndex(Me._labCS_2, CType(2, Short))
        Me._labCS_2.Location = New System.Drawing.Point(27, 194)
        Me._labCS_2.Name = "_labCS_2"
        Me._labCS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCS_2.Size = New System.Drawing.Size(556, 22)
        Me._labCS_2.TabIndex = 69
        Me._labCS_2.Text = "Setpoint di Corrente"
        Me._labCS_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labST_2
        '
        Me._labST_2.BackColor = System.Drawing.SystemColors.Control
        Me._labST_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labST_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labST_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labST.SetIndex(Me._labST_2, CType(2, Short))
        Me._labST_2.Location = New System.Drawing.Point(27, 226)
        Me._labST_2.Name = "_labST_2"
        Me._labST_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labST_2.Size = New System.Drawing.Size(556, 22)
        Me._labST_2.TabIndex = 68
        Me._labST_2.Text = "Stato del Sistema"
        Me._labST_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labER_2
        '
        Me._labER_2.BackColor = System.Drawing.SystemColors.Control
        Me._labER_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labER_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labER_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labER.SetIndex(Me._labER_2, CType(2, Short))
        Me._labER_2.Location = New System.Drawing.Point(27, 258)
        Me._labER_2.Name = "_labER_2"
        Me._labER_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labER_2.Size = New System.Drawing.Size(556, 22)
        Me._labER_2.TabIndex = 67
        Me._labER_2.Text = "Errore del Sistema"
        Me._labER_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labCG1_2
        '
        Me._labCG1_2.BackColor = System.Drawing.SystemColors.Control
        Me._labCG1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCG1_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCG1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCG1.SetIndex(Me._labCG1_2, CType(2, Short))
        Me._labCG1_2.Location = New System.Drawing.Point(27, 290)
        Me._labCG1_2.Name = "_labCG1_2"
        Me._labCG1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCG1_2.Size = New System.Drawing.Size(556, 22)
        Me._labCG1_2.TabIndex = 66
        Me._labCG1_2.Text = "Pressione di ingresso del GAS di Taglio 1"
        Me._labCG1_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labCG2_2
        '
        Me._labCG2_2.BackColor = System.Drawing.SystemColors.Control
        Me._labCG2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCG2_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCG2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCG2.SetIndex(Me._labCG2_2, CType(2, Short))
        Me._labCG2_2.Location = New System.Drawing.Point(27, 322)
        Me._labCG2_2.Name = "_labCG2_2"
        Me._labCG2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCG2_2.Size = New System.Drawing.Size(556, 22)
        Me._labCG2_2.TabIndex = 65
        Me._labCG2_2.Text = "Pressione di ingresso del GAS di Taglio 2"
        Me._labCG2_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labMV1_2
        '
        Me._labMV1_2.BackColor = System.Drawing.SystemColors.Control
        Me._labMV1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labMV1_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labMV1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labMV1.SetIndex(Me._labMV1_2, CType(2, Short))
        Me._labMV1_2.Location = New System.Drawing.Point(27, 354)
        Me._labMV1_2.Name = "_labMV1_2"
        Me._labMV1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labMV1_2.Size = New System.Drawing.Size(556, 22)
        Me._labMV1_2.TabIndex = 64
        Me._labMV1_2.Text = "Pressione di Ingresso MV1"
        Me._labMV1_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labMV2_2
        '
        Me._labMV2_2.BackColor = System.Drawing.SystemColors.Control
        Me._labMV2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labMV2_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labMV2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labMV2.SetIndex(Me._labMV2_2, CType(2, Short))
        Me._labMV2_2.Location = New System.Drawing.Point(27, 386)
        Me._labMV2_2.Name = "_labMV2_2"
        Me._labMV2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labMV2_2.Size = New System.Drawing.Size(556, 22)
        Me._labMV2_2.TabIndex = 63
        Me._labMV2_2.Text = "Pressione di Ingresso MV2"
        Me._labMV2_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(670, 70)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(105, 18)
        Me._Label1_2.TabIndex = 62
        Me._Label1_2.Text = "psi"
        Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label2_2
        '
        Me._Label2_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_2, CType(2, Short))
        Me._Label2_2.Location = New System.Drawing.Point(670, 102)
        Me._Label2_2.Name = "_Label2_2"
        Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_2.Size = New System.Drawing.Size(105, 18)
        Me._Label2_2.TabIndex = 61
        Me._Label2_2.Text = "psi"
        Me._Label2_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label3_2
        '
        Me._Label3_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_2, CType(2, Short))
        Me._Label3_2.Location = New System.Drawing.Point(670, 134)
        Me._Label3_2.Name = "_Label3_2"
        Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_2.Size = New System.Drawing.Size(105, 18)
        Me._Label3_2.TabIndex = 60
        Me._Label3_2.Text = "psi"
        Me._Label3_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label4_2
        '
        Me._Label4_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_2, CType(2, Short))
        Me._Label4_2.Location = New System.Drawing.Point(670, 166)
        Me._Label4_2.Name = "_Label4_2"
        Me._Label4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_2.Size = New System.Drawing.Size(105, 18)
        Me._Label4_2.TabIndex = 59
        Me._Label4_2.Text = "psi"
        Me._Label4_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label5_2
        '
        Me._Label5_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label5_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_2, CType(2, Short))
        Me._Label5_2.Location = New System.Drawing.Point(670, 294)
        Me._Label5_2.Name = "_Label5_2"
        Me._Label5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_2.Size = New System.Drawing.Size(105, 18)
        Me._Label5_2.TabIndex = 58
        Me._Label5_2.Text = "psi"
        Me._Label5_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label6_2
        '
        Me._Label6_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label6_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label6_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_2, CType(2, Short))
        Me._Label6_2.Location = New System.Drawing.Point(670, 326)
        Me._Label6_2.Name = "_Label6_2"
        Me._Label6_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_2.Size = New System.Drawing.Size(105, 18)
        Me._Label6_2.TabIndex = 57
        Me._Label6_2.Text = "psi"
        Me._Label6_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label7_2
        '
        Me._Label7_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_2, CType(2, Short))
        Me._Label7_2.Location = New System.Drawing.Point(670, 358)
        Me._Label7_2.Name = "_Label7_2"
        Me._Label7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_2.Size = New System.Drawing.Size(105, 18)
        Me._Label7_2.TabIndex = 56
        Me._Label7_2.Text = "psi"
        Me._Label7_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label8_2
        '
        Me._Label8_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label8_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.SetIndex(Me._Label8_2, CType(2, Short))
        Me._Label8_2.Location = New System.Drawing.Point(670, 390)
        Me._Label8_2.Name = "_Label8_2"
        Me._Label8_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_2.Size = New System.Drawing.Size(105, 18)
        Me._Label8_2.TabIndex = 55
        Me._Label8_2.Text = "psi"
        Me._Label8_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label9_2
        '
        Me._Label9_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label9_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.SetIndex(Me._Label9_2, CType(2, Short))
        Me._Label9_2.Location = New System.Drawing.Point(670, 198)
        Me._Label9_2.Name = "_Label9_2"
        Me._Label9_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_2.Size = New System.Drawing.Size(105, 18)
        Me._Label9_2.TabIndex = 54
        Me._Label9_2.Text = "amps"
        Me._Label9_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_tabStripTestHyper_TabPage2
        '
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._Label9_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._Label8_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._Label7_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._Label6_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._Label5_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._Label4_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._Label3_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._Label2_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._Label1_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._labMV2_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._labMV1_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._labCG2_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._labCG1_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._labER_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._labST_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._labCS_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._labSP_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._labSC_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._labPP_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._labPC_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._txtMV2_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._txtMV1_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._txtCG2_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._txtCG1_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._txtER_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._txtST_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._txtCS_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._txtSP_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._txtSC_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._txtPP_3)
        Me._tabStripTestHyper_TabPage2.Controls.Add(Me._txtPC_3)
        Me._tabStripTestHyper_TabPage2.Location = New System.Drawing.Point(4, 34)
        Me._tabStripTestHyper_TabPage2.Name = "_tabStripTestHyper_TabPage2"
        Me._tabStripTestHyper_TabPage2.Size = New System.Drawing.Size(778, 436)
        Me._tabStripTestHyper_TabPage2.TabIndex = 2
        Me._tabStripTestHyper_TabPage2.Text = "Plasma & 3"
        '
        '_Label9_3
        '
        Me._Label9_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label9_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.SetIndex(Me._Label9_3, CType(3, Short))
        Me._Label9_3.Location = New System.Drawing.Point(670, 198)
        Me._Label9_3.Name = "_Label9_3"
        Me._Label9_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_3.Size = New System.Drawing.Size(105, 18)
        Me._Label9_3.TabIndex = 85
        Me._Label9_3.Text = "amps"
        Me._Label9_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label8_3
        '
        Me._Label8_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label8_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.SetIndex(Me._Label8_3, CType(3, Short))
        Me._Label8_3.Location = New System.Drawing.Point(670, 390)
        Me._Label8_3.Name = "_Label8_3"
        Me._Label8_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_3.Size = New System.Drawing.Size(105, 18)
        Me._Label8_3.TabIndex = 86
        Me._Label8_3.Text = "psi"
        Me._Label8_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label7_3
        '
        Me._Label7_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_3, CType(3, Short))
        Me._Label7_3.Location = New System.Drawing.Point(670, 358)
        Me._Label7_3.Name = "_Label7_3"
        Me._Label7_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_3.Size = New System.Drawing.Size(105, 18)
        Me._Label7_3.TabIndex = 87
        Me._Label7_3.Text = "psi"
        Me._Label7_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label6_3
        '
        Me._Label6_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label6_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label6_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_3, CType(3, Short))
        Me._Label6_3.Location = New System.Drawing.Point(670, 326)
        Me._Label6_3.Name = "_Label6_3"
        Me._Label6_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_3.Size = New System.Drawing.Size(105, 18)
        Me._Label6_3.TabIndex = 88
        Me._Label6_3.Text = "psi"
        Me._Label6_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label5_3
        '
        Me._Label5_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label5_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_3, CType(3, Short))
        Me._Label5_3.Location = New System.Drawing.Point(670, 294)
        Me._Label5_3.Name = "_Label5_3"
        Me._Label5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_3.Size = New System.Drawing.Size(105, 18)
        Me._Label5_3.TabIndex = 89
        Me._Label5_3.Text = "psi"
        Me._Label5_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label4_3
        '
        Me._Label4_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_3, CType(3, Short))
        Me._Label4_3.Location = New System.Drawing.Point(670, 166)
        Me._Label4_3.Name = "_Label4_3"
        Me._Label4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_3.Size = New System.Drawing.Size(105, 18)
        Me._Label4_3.TabIndex = 90
        Me._Label4_3.Text = "psi"
        Me._Label4_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label3_3
        '
        Me._Label3_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_3, CType(3, Short))
        Me._Label3_3.Location = New System.Drawing.Point(670, 134)
        Me._Label3_3.Name = "_Label3_3"
        Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_3.Size = New System.Drawing.Size(105, 18)
        Me._Label3_3.TabIndex = 91
        Me._Label3_3.Text = "psi"
        Me._Label3_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label2_3
        '
        Me._Label2_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_3, CType(3, Short))
        Me._Label2_3.Location = New System.Drawing.Point(670, 102)
        Me._Label2_3.Name = "_Label2_3"
        Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_3.Size = New System.Drawing.Size(105, 18)
        Me._Label2_3.TabIndex = 92
        Me._Label2_3.Text = "psi"
        Me._Label2_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
        Me._Label1_3.Location = New System.Drawing.Point(670, 70)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(105, 18)
        Me._Label1_3.TabIndex = 93
        Me._Label1_3.Text = "psi"
        Me._Label1_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_labMV2_3
        '
        Me._labMV2_3.BackColor = System.Drawing.SystemColors.Control
        Me._labMV2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labMV2_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labMV2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labMV2.SetIndex(Me._labMV2_3, CType(3, Short))
        Me._labMV2_3.Location = New System.Drawing.Point(27, 386)
        Me._labMV2_3.Name = "_labMV2_3"
        Me._labMV2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labMV2_3.Size = New System.Drawing.Size(556, 22)
        Me._labMV2_3.TabIndex = 94
        Me._labMV2_3.Text = "Pressione di Ingresso MV2"
        Me._labMV2_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labMV1_3
        '
        Me._labMV1_3.BackColor = System.Drawing.SystemColors.Control
        Me._labMV1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labMV1_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labMV1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labMV1.SetIndex(Me._labMV1_3, CType(3, Short))
        Me._labMV1_3.Location = New System.Drawing.Point(27, 354)
        Me._labMV1_3.Name = "_labMV1_3"
        Me._labMV1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labMV1_3.Size = New System.Drawing.Size(556, 22)
        Me._labMV1_3.TabIndex = 95
        Me._labMV1_3.Text = "Pressione di Ingresso MV1"
        Me._labMV1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labCG2_3
        '
        Me._labCG2_3.BackColor = System.Drawing.SystemColors.Control
        Me._labCG2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCG2_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCG2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCG2.SetIndex(Me._labCG2_3, CType(3, Short))
        Me._labCG2_3.Location = New System.Drawing.Point(27, 322)
        Me._labCG2_3.Name = "_labCG2_3"
        Me._labCG2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCG2_3.Size = New System.Drawing.Size(556, 22)
        Me._labCG2_3.TabIndex = 96
        Me._labCG2_3.Text = "Pressione di ingresso del GAS di Taglio 2"
        Me._labCG2_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labCG1_3
        '
        Me._labCG1_3.BackColor = System.Drawing.SystemColors.Control
        Me._labCG1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCG1_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCG1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCG1.SetIndex(Me._labCG1_3, CType(3, Short))
        Me._labCG1_3.Location = New System.Drawing.Point(27, 290)
        Me._labCG1_3.Name = "_labCG1_3"
        Me._labCG1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCG1_3.Size = New System.Drawing.Size(556, 22)
        Me._labCG1_3.TabIndex = 97
        Me._labCG1_3.Text = "Pressione di ingresso del GAS di Taglio 1"
        Me._labCG1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labER_3
        '
        Me._labER_3.BackColor = System.Drawing.SystemColors.Control
        Me._labER_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labER_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labER_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labER.SetIndex(Me._labER_3, CType(3, Short))
        Me._labER_3.Location = New System.Drawing.Point(27, 258)
        Me._labER_3.Name = "_labER_3"
        Me._labER_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labER_3.Size = New System.Drawing.Size(556, 22)
        Me._labER_3.TabIndex = 98
        Me._labER_3.Text = "Errore del Sistema"
        Me._labER_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labST_3
        '
        Me._labST_3.BackColor = System.Drawing.SystemColors.Control
        Me._labST_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labST_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labST_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labST.SetIndex(Me._labST_3, CType(3, Short))
        Me._labST_3.Location = New System.Drawing.Point(27, 226)
        Me._labST_3.Name = "_labST_3"
        Me._labST_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labST_3.Size = New System.Drawing.Size(556, 22)
        Me._labST_3.TabIndex = 99
        Me._labST_3.Text = "Stato del Sistema"
        Me._labST_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labCS_3
        '
        Me._labCS_3.BackColor = System.Drawing.SystemColors.Control
        Me._labCS_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCS_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCS_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCS.SetIndex(Me._labCS_3, CType(3, Short))
        Me._labCS_3.Location = New System.Drawing.Point(27, 194)
        Me._labCS_3.Name = "_labCS_3"
        Me._labCS_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCS_3.Size = New System.Drawing.Size(556, 22)
        Me._labCS_3.TabIndex = 100
        Me._labCS_3.Text = "Setpoint di Corrente"
        Me._labCS_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labSP_3
        '
        Me._labSP_3.BackColor = System.Drawing.SystemColors.Control
        Me._labSP_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labSP_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labSP_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labSP.SetIndex(Me._labSP_3, CType(3, Short))
        Me._labSP_3.Location = New System.Drawing.Point(27, 162)
        Me._labSP_3.Name = "_labSP_3"
        Me._labSP_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labSP_3.Size = New System.Drawing.Size(556, 22)
        Me._labSP_3.TabIndex = 101
        Me._labSP_3.Text = "Pressione di Preflusso del gas di Protezione"
        Me._labSP_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labSC_3
        '
        Me._labSC_3.BackColor = System.Drawing.SystemColors.Control
        Me._labSC_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labSC_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labSC_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labSC.SetIndex(Me._labSC_3, CType(3, Short))
        Me._labSC_3.Location = New System.Drawing.Point(27, 130)
        Me._labSC_3.Name = "_labSC_3"
        Me._labSC_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labSC_3.Size = New System.Drawing.Size(556, 22)
        Me._labSC_3.TabIndex = 102
        Me._labSC_3.Text = "Pressione di Taglio del gas di Protezione"
        Me._labSC_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labPP_3
        '
        Me._labPP_3.BackColor = System.Drawing.SystemColors.Control
        Me._labPP_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPP_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPP_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPP.SetIndex(Me._labPP_3, CType(3, Short))
        Me._labPP_3.Location = New System.Drawing.Point(27, 98)
        Me._labPP_3.Name = "_labPP_3"
        Me._labPP_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPP_3.Size = New System.Drawing.Size(556, 22)
        Me._labPP_3.TabIndex = 103
        Me._labPP_3.Text = "Pressione di Preflusso del Plasma"
        Me._labPP_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labPC_3
        '
        Me._labPC_3.BackColor = System.Drawing.SystemColors.Control
        Me._labPC_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPC_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPC_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPC.SetIndex(Me._labPC_3, CType(3, Short))
        Me._labPC_3.Location = New System.Drawing.Point(27, 63)
        Me._labPC_3.Name = "_labPC_3"
        Me._labPC_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPC_3.Size = New System.Drawing.Size(556, 25)
        Me._labPC_3.TabIndex = 104
        Me._labPC_3.Text = "Pressione di Taglio del Plasma"
        Me._labPC_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_txtMV2_3
        '
        Me._txtMV2_3.AcceptsReturn = True
        Me._txtMV2_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtMV2_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMV2_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMV2_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMV2.SetIndex(Me._txtMV2_3, CType(3, Short))
        Me._txtMV2_3.Location = New System.Drawing.Point(587, 386)
        Me._txtMV2_3.MaxLength = 0
        Me._txtMV2_3.Name = "_txtMV2_3"
        Me._txtMV2_3.ReadOnly = True
        Me._txtMV2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMV2_3.Size = New System.Drawing.Size(81, 27)
        Me._txtMV2_3.TabIndex = 74
        Me._txtMV2_3.TabStop = False
        Me._txtMV2_3.Text = "0"
        Me._txtMV2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMV1_3
        '
        Me._txtMV1_3.AcceptsReturn = True
        Me._txtMV1_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtMV1_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMV1_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMV1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMV1.SetIndex(Me._txtMV1_3, CType(3, Short))
        Me._txtMV1_3.Location = New System.Drawing.Point(587, 354)
        Me._txtMV1_3.MaxLength = 0
        Me._txtMV1_3.Name = "_txtMV1_3"
        Me._txtMV1_3.ReadOnly = True
        Me._txtMV1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMV1_3.Size = New System.Drawing.Size(81, 27)
        Me._txtMV1_3.TabIndex = 75
        Me._txtMV1_3.TabStop = False
        Me._txtMV1_3.Text = "0"
        Me._txtMV1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCG2_3
        '
        Me._txtCG2_3.AcceptsReturn = True
        Me._txtCG2_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtCG2_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCG2_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCG2_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCG2.SetIndex(Me._txtCG2_3, CType(3, Short))
        Me._txtCG2_3.Location = New System.Drawing.Point(587, 322)
        Me._txtCG2_3.MaxLength = 0
        Me._txtCG2_3.Name = "_txtCG2_3"
        Me._txtCG2_3.ReadOnly = True
        Me._txtCG2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCG2_3.Size = New System.Drawing.Size(81, 27)
        Me._txtCG2_3.TabIndex = 76
        Me._txtCG2_3.TabStop = False
        Me._txtCG2_3.Text = "0"
        Me._txtCG2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCG1_3
        '
        Me._txtCG1_3.AcceptsReturn = True
        Me._txtCG1_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtCG1_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCG1_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCG1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCG1.SetIndex(Me._txtCG1_3, CType(3, Short))
        Me._txtCG1_3.Location = New System.Drawing.Point(587, 290)
        Me._txtCG1_3.MaxLength = 0
        Me._txtCG1_3.Name = "_txtCG1_3"
        Me._txtCG1_3.ReadOnly = True
        Me._txtCG1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCG1_3.Size = New System.Drawing.Size(81, 27)
        Me._txtCG1_3.TabIndex = 77
        Me._txtCG1_3.TabStop = False
        Me._txtCG1_3.Text = "0"
        Me._txtCG1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtER_3
        '
        Me._txtER_3.AcceptsReturn = True
        Me._txtER_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtER_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtER_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtER_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtER.SetIndex(Me._txtER_3, CType(3, Short))
        Me._txtER_3.Location = New System.Drawing.Point(587, 258)
        Me._txtER_3.MaxLength = 0
        Me._txtER_3.Name = "_txtER_3"
        Me._txtER_3.ReadOnly = True
        Me._txtER_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtER_3.Size = New System.Drawing.Size(81, 27)
        Me._txtER_3.TabIndex = 78
        Me._txtER_3.TabStop = False
        Me._txtER_3.Text = "0"
        Me._txtER_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtST_3
        '
        Me._txtST_3.AcceptsReturn = True
        Me._txtST_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtST_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtST_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtST_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtST.SetIndex(Me._txtST_3, CType(3, Short))
        Me._txtST_3.Location = New System.Drawing.Point(587, 226)
        Me._txtST_3.MaxLength = 0
        Me._txtST_3.Name = "_txtST_3"
        Me._txtST_3.ReadOnly = True
        Me._txtST_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtST_3.Size = New System.Drawing.Size(81, 27)
        Me._txtST_3.TabIndex = 79
        Me._txtST_3.TabStop = False
        Me._txtST_3.Text = "0"
        Me._txtST_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCS_3
        '
        Me._txtCS_3.AcceptsReturn = True
        Me._txtCS_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtCS_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCS_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCS_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCS.SetIndex(Me._txtCS_3, CType(3, Short))
        Me._txtCS_3.Location = New System.Drawing.Point(587, 194)
        Me._txtCS_3.MaxLength = 0
        Me._txtCS_3.Name = "_txtCS_3"
        Me._txtCS_3.ReadOnly = True
        Me._txtCS_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCS_3.Size = New System.Drawing.Size(81, 27)
        Me._txtCS_3.TabIndex = 80
        Me._txtCS_3.TabStop = False
        Me._txtCS_3.Text = "0"
        Me._txtCS_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtSP_3
        '
        Me._txtSP_3.AcceptsReturn = True
        Me._txtSP_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtSP_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSP_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSP_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSP.SetIndex(Me._txtSP_3, CType(3, Short))
        Me._txtSP_3.Location = New System.Drawing.Point(587, 162)
        Me._txtSP_3.MaxLength = 0
        Me._txtSP_3.Name = "_txtSP_3"
        Me._txtSP_3.ReadOnly = True
        Me._txtSP_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSP_3.Size = New System.Drawing.Size(81, 27)
        Me._txtSP_3.TabIndex = 81
        Me._txtSP_3.TabStop = False
        Me._txtSP_3.Text = "0"
        Me._txtSP_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtSC_3
        '
        Me._txtSC_3.AcceptsReturn = True
        Me._txtSC_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtSC_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSC_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSC_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSC.SetIndex(Me._txtSC_3, CType(3, Short))
        Me._txtSC_3.Location = New System.Drawing.Point(587, 130)
        Me._txtSC_3.MaxLength = 0
        Me._txtSC_3.Name = "_txtSC_3"
        Me._txtSC_3.ReadOnly = True
        Me._txtSC_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSC_3.Size = New System.Drawing.Size(81, 27)
        Me._txtSC_3.TabIndex = 82
        Me._txtSC_3.TabStop = False
        Me._txtSC_3.Text = "0"
        Me._txtSC_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtPP_3
        '
        Me._txtPP_3.AcceptsReturn = True
        Me._txtPP_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtPP_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPP_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPP_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPP.SetIndex(Me._txtPP_3, CType(3, Short))
        Me._txtPP_3.Location = New System.Drawing.Point(587, 98)
        Me._txtPP_3.MaxLength = 0
        Me._txtPP_3.Name = "_txtPP_3"
        Me._txtPP_3.ReadOnly = True
        Me._txtPP_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPP_3.Size = New System.Drawing.Size(81, 27)
        Me._txtPP_3.TabIndex = 83
        Me._txtPP_3.TabStop = False
        Me._txtPP_3.Text = "0"
        Me._txtPP_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtPC_3
        '
        Me._txtPC_3.AcceptsReturn = True
        Me._txtPC_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtPC_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPC_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPC_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPC.SetIndex(Me._txtPC_3, CType(3, Short))
        Me._txtPC_3.Location = New System.Drawing.Point(587, 66)
        Me._txtPC_3.MaxLength = 0
        Me._txtPC_3.Name = "_txtPC_3"
        Me._txtPC_3.ReadOnly = True
        Me._txtPC_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPC_3.Size = New System.Drawing.Size(81, 27)
        Me._txtPC_3.TabIndex = 84
        Me._txtPC_3.TabStop = False
        Me._txtPC_3.Text = "0"
        Me._txtPC_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_tabStripTestHyper_TabPage3
        '
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._Label9_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._Label8_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._Label7_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._Label6_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._Label5_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._Label4_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._Label3_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._Label2_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._Label1_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._labMV2_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._labMV1_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._labCG2_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._labCG1_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._labER_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._labST_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._labCS_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._labSP_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._labSC_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._labPP_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._labPC_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._txtMV2_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._txtMV1_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._txtCG2_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._txtCG1_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._txtER_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._txtST_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._txtCS_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._txtSP_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._txtSC_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._txtPP_4)
        Me._tabStripTestHyper_TabPage3.Controls.Add(Me._txtPC_4)
        Me._tabStripTestHyper_TabPage3.Location = New System.Drawing.Point(4, 34)
        Me._tabStripTestHyper_TabPage3.Name = "_tabStripTestHyper_TabPage3"
        Me._tabStripTestHyper_TabPage3.Size = New System.Drawing.Size(778, 436)
        Me._tabStripTestHyper_TabPage3.TabIndex = 3
        Me._tabStripTestHyper_TabPage3.Text = "Plasma & 4"
        '
        '_Label9_4
        '
        Me._Label9_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label9_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.SetIndex(Me._Label9_4, CType(4, Short))
        Me._Label9_4.Location = New System.Drawing.Point(670, 198)
        Me._Label9_4.Name = "_Label9_4"
        Me._Label9_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_4.Size = New System.Drawing.Size(105, 18)
        Me._Label9_4.TabIndex = 116
        Me._Label9_4.Text = "amps"
        Me._Label9_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label8_4
        '
        Me._Label8_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label8_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.SetIndex(Me._Label8_4, CType(4, Short))
        Me._Label8_4.Location = New System.Drawing.Point(670, 390)
        Me._Label8_4.Name = "_Label8_4"
        Me._Label8_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_4.Size = New System.Drawing.Size(105, 18)
        Me._Label8_4.TabIndex = 117
        Me._Label8_4.Text = "psi"
        Me._Label8_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label7_4
        '
        Me._Label7_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_4, CType(4, Short))
        Me._Label7_4.Location = New System.Drawing.Point(670, 358)
        Me._Label7_4.Name = "_Label7_4"
        Me._Label7_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_4.Size = New System.Drawing.Size(105, 18)
        Me._Label7_4.TabIndex = 118
        Me._Label7_4.Text = "psi"
        Me._Label7_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label6_4
        '
        Me._Label6_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label6_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label6_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_4, CType(4, Short))
        Me._Label6_4.Location = New System.Drawing.Point(670, 326)
        Me._Label6_4.Name = "_Label6_4"
        Me._Label6_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_4.Size = New System.Drawing.Size(105, 18)
        Me._Label6_4.TabIndex = 119
        Me._Label6_4.Text = "psi"
        Me._Label6_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label5_4
        '
        Me._Label5_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label5_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_4, CType(4, Short))
        Me._Label5_4.Location = New System.Drawing.Point(670, 294)
        Me._Label5_4.Name = "_Label5_4"
        Me._Label5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_4.Size = New System.Drawing.Size(105, 18)
        Me._Label5_4.TabIndex = 120
        Me._Label5_4.Text = "psi"
        Me._Label5_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label4_4
        '
        Me._Label4_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_4, CType(4, Short))
        Me._Label4_4.Location = New System.Drawing.Point(670, 166)
        Me._Label4_4.Name = "_Label4_4"
        Me._Label4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_4.Size = New System.Drawing.Size(105, 18)
        Me._Label4_4.TabIndex = 121
        Me._Label4_4.Text = "psi"
        Me._Label4_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label3_4
        '
        Me._Label3_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_4, CType(4, Short))
        Me._Label3_4.Location = New System.Drawing.Point(670, 134)
        Me._Label3_4.Name = "_Label3_4"
        Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_4.Size = New System.Drawing.Size(105, 18)
        Me._Label3_4.TabIndex = 122
        Me._Label3_4.Text = "psi"
        Me._Label3_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label2_4
        '
        Me._Label2_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_4, CType(4, Short))
        Me._Label2_4.Location = New System.Drawing.Point(670, 102)
        Me._Label2_4.Name = "_Label2_4"
        Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_4.Size = New System.Drawing.Size(105, 18)
        Me._Label2_4.TabIndex = 123
        Me._Label2_4.Text = "psi"
        Me._Label2_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(670, 70)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(105, 18)
        Me._Label1_4.TabIndex = 124
        Me._Label1_4.Text = "psi"
        Me._Label1_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_labMV2_4
        '
        Me._labMV2_4.BackColor = System.Drawing.SystemColors.Control
        Me._labMV2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labMV2_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labMV2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labMV2.SetIndex(Me._labMV2_4, CType(4, Short))
        Me._labMV2_4.Location = New System.Drawing.Point(27, 386)
        Me._labMV2_4.Name = "_labMV2_4"
        Me._labMV2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labMV2_4.Size = New System.Drawing.Size(556, 22)
        Me._labMV2_4.TabIndex = 125
        Me._labMV2_4.Text = "Pressione di Ingresso MV2"
        Me._labMV2_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labMV1_4
        '
        Me._labMV1_4.BackColor = System.Drawing.SystemColors.Control
        Me._labMV1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labMV1_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labMV1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labMV1.SetIndex(Me._labMV1_4, CType(4, Short))
        Me._labMV1_4.Location = New System.Drawing.Point(27, 354)
        Me._labMV1_4.Name = "_labMV1_4"
        Me._labMV1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labMV1_4.Size = New System.Drawing.Size(556, 22)
        Me._labMV1_4.TabIndex = 126
        Me._labMV1_4.Text = "Pressione di Ingresso MV1"
        Me._labMV1_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labCG2_4
        '
        Me._labCG2_4.BackColor = System.Drawing.SystemColors.Control
        Me._labCG2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCG2_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCG2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCG2.SetIndex(Me._labCG2_4, CType(4, Short))
        Me._labCG2_4.Location = New System.Drawing.Point(27, 322)
        Me._labCG2_4.Name = "_labCG2_4"
        Me._labCG2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCG2_4.Size = New System.Drawing.Size(556, 22)
        Me._labCG2_4.TabIndex = 127
        Me._labCG2_4.Text = "Pressione di ingresso del GAS di Taglio 2"
        Me._labCG2_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labCG1_4
        '
        Me._labCG1_4.BackColor = System.Drawing.SystemColors.Control
        Me._labCG1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCG1_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCG1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCG1.SetIndex(Me._labCG1_4, CType(4, Short))
        Me._labCG1_4.Location = New System.Drawing.Point(27, 290)
        Me._labCG1_4.Name = "_labCG1_4"
        Me._labCG1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCG1_4.Size = New System.Drawing.Size(556, 22)
        Me._labCG1_4.TabIndex = 128
        Me._labCG1_4.Text = "Pressione di ingresso del GAS di Taglio 1"
        Me._labCG1_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labER_4
        '
        Me._labER_4.BackColor = System.Drawing.SystemColors.Control
        Me._labER_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labER_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labER_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labER.SetIndex(Me._labER_4, CType(4, Short))
        Me._labER_4.Location = New System.Drawing.Point(27, 258)
        Me._labER_4.Name = "_labER_4"
        Me._labER_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labER_4.Size = New System.Drawing.Size(556, 22)
        Me._labER_4.TabIndex = 129
        Me._labER_4.Text = "Errore del Sistema"
        Me._labER_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labST_4
        '
        Me._labST_4.BackColor = System.Drawing.SystemColors.Control
        Me._labST_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labST_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labST_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labST.SetIndex(Me._labST_4, CType(4, Short))
        Me._labST_4.Location = New System.Drawing.Point(27, 226)
        Me._labST_4.Name = "_labST_4"
        Me._labST_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labST_4.Size = New System.Drawing.Size(556, 22)
        Me._labST_4.TabIndex = 130
        Me._labST_4.Text = "Stato del Sistema"
        Me._labST_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labCS_4
        '
        Me._labCS_4.BackColor = System.Drawing.SystemColors.Control
        Me._labCS_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labCS_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labCS_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCS.SetIndex(Me._labCS_4, CType(4, Short))
        Me._labCS_4.Location = New System.Drawing.Point(27, 194)
        Me._labCS_4.Name = "_labCS_4"
        Me._labCS_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labCS_4.Size = New System.Drawing.Size(556, 22)
        Me._labCS_4.TabIndex = 131
        Me._labCS_4.Text = "Setpoint di Corrente"
        Me._labCS_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labSP_4
        '
        Me._labSP_4.BackColor = System.Drawing.SystemColors.Control
        Me._labSP_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labSP_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labSP_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labSP.SetIndex(Me._labSP_4, CType(4, Short))
        Me._labSP_4.Location = New System.Drawing.Point(27, 162)
        Me._labSP_4.Name = "_labSP_4"
        Me._labSP_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labSP_4.Size = New System.Drawing.Size(556, 22)
        Me._labSP_4.TabIndex = 132
        Me._labSP_4.Text = "Pressione di Preflusso del gas di Protezione"
        Me._labSP_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labSC_4
        '
        Me._labSC_4.BackColor = System.Drawing.SystemColors.Control
        Me._labSC_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labSC_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labSC_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labSC.SetIndex(Me._labSC_4, CType(4, Short))
        Me._labSC_4.Location = New System.Drawing.Point(27, 130)
        Me._labSC_4.Name = "_labSC_4"
        Me._labSC_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labSC_4.Size = New System.Drawing.Size(556, 22)
        Me._labSC_4.TabIndex = 133
        Me._labSC_4.Text = "Pressione di Taglio del gas di Protezione"
        Me._labSC_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labPP_4
        '
        Me._labPP_4.BackColor = System.Drawing.SystemColors.Control
        Me._labPP_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPP_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPP_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPP.SetIndex(Me._labPP_4, CType(4, Short))
        Me._labPP_4.Location = New System.Drawing.Point(27, 98)
        Me._labPP_4.Name = "_labPP_4"
        Me._labPP_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPP_4.Size = New System.Drawing.Size(556, 22)
        Me._labPP_4.TabIndex = 134
        Me._labPP_4.Text = "Pressione di Preflusso del Plasma"
        Me._labPP_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_labPC_4
        '
        Me._labPC_4.BackColor = System.Drawing.SystemColors.Control
        Me._labPC_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labPC_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labPC_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPC.SetIndex(Me._labPC_4, CType(4, Short))
        Me._labPC_4.Location = New System.Drawing.Point(27, 63)
        Me._labPC_4.Name = "_labPC_4"
        Me._labPC_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labPC_4.Size = New System.Drawing.Size(556, 25)
        Me._labPC_4.TabIndex = 135
        Me._labPC_4.Text = "Pressione di Taglio del Plasma"
        Me._labPC_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_txtMV2_4
        '
        Me._txtMV2_4.AcceptsReturn = True
        Me._txtMV2_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtMV2_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMV2_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMV2_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMV2.SetIndex(Me._txtMV2_4, CType(4, Short))
        Me._txtMV2_4.Location = New System.Drawing.Point(587, 386)
        Me._txtMV2_4.MaxLength = 0
        Me._txtMV2_4.Name = "_txtMV2_4"
        Me._txtMV2_4.ReadOnly = True
        Me._txtMV2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMV2_4.Size = New System.Drawing.Size(81, 27)
        Me._txtMV2_4.TabIndex = 105
        Me._txtMV2_4.TabStop = False
        Me._txtMV2_4.Text = "0"
        Me._txtMV2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMV1_4
        '
        Me._txtMV1_4.AcceptsReturn = True
        Me._txtMV1_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtMV1_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMV1_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMV1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMV1.SetIndex(Me._txtMV1_4, CType(4, Short))
        Me._txtMV1_4.Location = New System.Drawing.Point(587, 354)
        Me._txtMV1_4.MaxLength = 0
        Me._txtMV1_4.Name = "_txtMV1_4"
        Me._txtMV1_4.ReadOnly = True
        Me._txtMV1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMV1_4.Size = New System.Drawing.Size(81, 27)
        Me._txtMV1_4.TabIndex = 106
        Me._txtMV1_4.TabStop = False
        Me._txtMV1_4.Text = "0"
        Me._txtMV1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCG2_4
        '
        Me._txtCG2_4.AcceptsReturn = True
        Me._txtCG2_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtCG2_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCG2_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCG2_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCG2.SetIndex(Me._txtCG2_4, CType(4, Short))
        Me._txtCG2_4.Location = New System.Drawing.Point(587, 322)
        Me._txtCG2_4.MaxLength = 0
        Me._txtCG2_4.Name = "_txtCG2_4"
        Me._txtCG2_4.ReadOnly = True
        Me._txtCG2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCG2_4.Size = New System.Drawing.Size(81, 27)
        Me._txtCG2_4.TabIndex = 107
        Me._txtCG2_4.TabStop = False
        Me._txtCG2_4.Text = "0"
        Me._txtCG2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCG1_4
        '
        Me._txtCG1_4.AcceptsReturn = True
        Me._txtCG1_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtCG1_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCG1_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCG1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCG1.SetIndex(Me._txtCG1_4, CType(4, Short))
        Me._txtCG1_4.Location = New System.Drawing.Point(587, 290)
        Me._txtCG1_4.MaxLength = 0
        Me._txtCG1_4.Name = "_txtCG1_4"
        Me._txtCG1_4.ReadOnly = True
        Me._txtCG1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCG1_4.Size = New System.Drawing.Size(81, 27)
        Me._txtCG1_4.TabIndex = 108
        Me._txtCG1_4.TabStop = False
        Me._txtCG1_4.Text = "0"
        Me._txtCG1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtER_4
        '
        Me._txtER_4.AcceptsReturn = True
        Me._txtER_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtER_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtER_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtER_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtER.SetIndex(Me._txtER_4, CType(4, Short))
        Me._txtER_4.Location = New System.Drawing.Point(587, 258)
        Me._txtER_4.MaxLength = 0
        Me._txtER_4.Name = "_txtER_4"
        Me._txtER_4.ReadOnly = True
        Me._txtER_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtER_4.Size = New System.Drawing.Size(81, 27)
        Me._txtER_4.TabIndex = 109
        Me._txtER_4.TabStop = False
        Me._txtER_4.Text = "0"
        Me._txtER_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtST_4
        '
        Me._txtST_4.AcceptsReturn = True
        Me._txtST_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtST_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtST_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtST_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtST.SetIndex(Me._txtST_4, CType(4, Short))
        Me._txtST_4.Location = New System.Drawing.Point(587, 226)
        Me._txtST_4.MaxLength = 0
        Me._txtST_4.Name = "_txtST_4"
        Me._txtST_4.ReadOnly = True
        Me._txtST_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtST_4.Size = New System.Drawing.Size(81, 27)
        Me._txtST_4.TabIndex = 110
        Me._txtST_4.TabStop = False
        Me._txtST_4.Text = "0"
        Me._txtST_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCS_4
        '
        Me._txtCS_4.AcceptsReturn = True
        Me._txtCS_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtCS_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCS_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCS_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCS.SetIndex(Me._txtCS_4, CType(4, Short))
        Me._txtCS_4.Location = New System.Drawing.Point(587, 194)
        Me._txtCS_4.MaxLength = 0
        Me._txtCS_4.Name = "_txtCS_4"
        Me._txtCS_4.ReadOnly = True
        Me._txtCS_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCS_4.Size = New System.Drawing.Size(81, 27)
        Me._txtCS_4.TabIndex = 111
        Me._txtCS_4.TabStop = False
        Me._txtCS_4.Text = "0"
        Me._txtCS_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtSP_4
        '
        Me._txtSP_4.AcceptsReturn = True
        Me._txtSP_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtSP_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSP_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSP_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSP.SetIndex(Me._txtSP_4, CType(4, Short))
        Me._txtSP_4.Location = New System.Drawing.Point(587, 162)
        Me._txtSP_4.MaxLength = 0
        Me._txtSP_4.Name = "_txtSP_4"
        Me._txtSP_4.ReadOnly = True
        Me._txtSP_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSP_4.Size = New System.Drawing.Size(81, 27)
        Me._txtSP_4.TabIndex = 112
        Me._txtSP_4.TabStop = False
        Me._txtSP_4.Text = "0"
        Me._txtSP_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtSC_4
        '
        Me._txtSC_4.AcceptsReturn = True
        Me._txtSC_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtSC_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSC_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSC_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSC.SetIndex(Me._txtSC_4, CType(4, Short))
        Me._txtSC_4.Location = New System.Drawing.Point(587, 130)
        Me._txtSC_4.MaxLength = 0
        Me._txtSC_4.Name = "_txtSC_4"
        Me._txtSC_4.ReadOnly = True
        Me._txtSC_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSC_4.Size = New System.Drawing.Size(81, 27)
        Me._txtSC_4.TabIndex = 113
        Me._txtSC_4.TabStop = False
        Me._txtSC_4.Text = "0"
        Me._txtSC_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtPP_4
        '
        Me._txtPP_4.AcceptsReturn = True
        Me._txtPP_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtPP_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPP_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPP_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPP.SetIndex(Me._txtPP_4, CType(4, Short))
        Me._txtPP_4.Location = New System.Drawing.Point(587, 98)
        Me._txtPP_4.MaxLength = 0
        Me._txtPP_4.Name = "_txtPP_4"
        Me._txtPP_4.ReadOnly = True
        Me._txtPP_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPP_4.Size = New System.Drawing.Size(81, 27)
        Me._txtPP_4.TabIndex = 114
        Me._txtPP_4.TabStop = False
        Me._txtPP_4.Text = "0"
        Me._txtPP_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtPC_4
        '
        Me._txtPC_4.AcceptsReturn = True
        Me._txtPC_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtPC_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPC_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPC_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPC.SetIndex(Me._txtPC_4, CType(4, Short))
        Me._txtPC_4.Location = New System.Drawing.Point(587, 66)
        Me._txtPC_4.MaxLength = 0
        Me._txtPC_4.Name = "_txtPC_4"
        Me._txtPC_4.ReadOnly = True
        Me._txtPC_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPC_4.Size = New System.Drawing.Size(81, 27)
        Me._txtPC_4.TabIndex = 115
        Me._txtPC_4.TabStop = False
        Me._txtPC_4.Text = "0"
        Me._txtPC_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'butTestPompa
        '
        Me.butTestPompa.BackColor = System.Drawing.SystemColors.Control
        Me.butTestPompa.Cursor = System.Windows.Forms.Cursors.Default
        Me.butTestPompa.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butTestPompa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butTestPompa.Location = New System.Drawing.Point(165, 528)
        Me.butTestPompa.Name = "butTestPompa"
        Me.butTestPompa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butTestPompa.Size = New System.Drawing.Size(79, 41)
        Me.butTestPompa.TabIndex = 3
        Me.butTestPompa.Text = "Test  P&ompa"
        Me.butTestPompa.UseVisualStyleBackColor = False
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.Image = My.Resources.Resources.LogoNew
        Me.Picture1.Location = New System.Drawing.Point(4, 13)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(64, 32)
        Me.Picture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture1.TabIndex = 10
        Me.Picture1.TabStop = False
        '
        'butTestTaglio
        '
        Me.butTestTaglio.BackColor = System.Drawing.SystemColors.Control
        Me.butTestTaglio.Cursor = System.Windows.Forms.Cursors.Default
        Me.butTestTaglio.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butTestTaglio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butTestTaglio.Location = New System.Drawing.Point(85, 528)
        Me.butTestTaglio.Name = "butTestTaglio"
        Me.butTestTaglio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butTestTaglio.Size = New System.Drawing.Size(79, 41)
        Me.butTestTaglio.TabIndex = 2
        Me.butTestTaglio.Text = "Test  &Taglio"
        Me.butTestTaglio.UseVisualStyleBackColor = False
        '
        'butTestPreflow
        '
        Me.butTestPreflow.BackColor = System.Drawing.SystemColors.Control
        Me.butTestPreflow.Cursor = System.Windows.Forms.Cursors.Default
        Me.butTestPreflow.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butTestPreflow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butTestPreflow.Location = New System.Drawing.Point(4, 528)
        Me.butTestPreflow.Name = "butTestPreflow"
        Me.butTestPreflow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butTestPreflow.Size = New System.Drawing.Size(79, 41)
        Me.butTestPreflow.TabIndex = 1
        Me.butTestPreflow.Text = "Test &Preflusso"
        Me.butTestPreflow.UseVisualStyleBackColor = False
        '
        'butChiudi
        '
        Me.butChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.butChiudi.Cursor = System.Windows.Forms.Cursors.Default
        Me.butChiudi.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butChiudi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butChiudi.Location = New System.Drawing.Point(714, 528)
        Me.butChiudi.Name = "butChiudi"
        Me.butChiudi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butChiudi.Size = New System.Drawing.Size(79, 41)
        Me.butChiudi.TabIndex = 0
        Me.butChiudi.Text = "&Chiudi"
        Me.butChiudi.UseVisualStyleBackColor = False
        '
        'statusBar
        '
        Me.statusBar.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.statusBar_Panel1, Me.statusBar_Panel2, Me.statusBar_Panel3, Me.statusBar_Panel4, Me.statusBar_Panel5, Me.statusBar_Panel6, Me.statusBar_Panel7})
        Me.statusBar.Location = New System.Drawing.Point(0, 575)
        Me.statusBar.Name = "statusBar"
        Me.statusBar.Size = New System.Drawing.Size(800, 25)
        Me.statusBar.TabIndex = 8
        '
        'statusBar_Panel1
        '
        Me.statusBar_Panel1.AutoSize = False
        Me.statusBar_Panel1.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.statusBar_Panel1.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.statusBar_Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.statusBar_Panel1.Name = "statusBar_Panel1"
        Me.statusBar_Panel1.Size = New System.Drawing.Size(544, 25)
        Me.statusBar_Panel1.Spring = True
        Me.statusBar_Panel1.Text = "Versione: x.y.z.w"
        Me.statusBar_Panel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'statusBar_Panel2
        '
        Me.statusBar_Panel2.AutoSize = False
        Me.statusBar_Panel2.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.statusBar_Panel2.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.statusBar_Panel2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statusBar_Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.statusBar_Panel2.Name = "statusBar_Panel2"
        Me.statusBar_Panel2.Size = New System.Drawing.Size(25, 25)
        Me.statusBar_Panel2.Text = "AA"
        '
        'statusBar_Panel3
        '
        Me.statusBar_Panel3.AutoSize = False
        Me.statusBar_Panel3.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.statusBar_Panel3.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.statusBar_Panel3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statusBar_Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.statusBar_Panel3.Name = "statusBar_Panel3"
        Me.statusBar_Panel3.Size = New System.Drawing.Size(25, 25)
        Me.statusBar_Panel3.Text = "BB"
        '
        'statusBar_Panel4
        '
        Me.statusBar_Panel4.AutoSize = False
        Me.statusBar_Panel4.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.statusBar_Panel4.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.statusBar_Panel4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statusBar_Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.statusBar_Panel4.Name = "statusBar_Panel4"
        Me.statusBar_Panel4.Size = New System.Drawing.Size(25, 25)
        Me.statusBar_Panel4.Text = "CC"
        '
        'statusBar_Panel5
        '
        Me.statusBar_Panel5.AutoSize = False
        Me.statusBar_Panel5.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.statusBar_Panel5.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.statusBar_Panel5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statusBar_Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.statusBar_Panel5.Name = "statusBar_Panel5"
        Me.statusBar_Panel5.Size = New System.Drawing.Size(25, 25)
        Me.statusBar_Panel5.Text = "DD"
        '
        'statusBar_Panel6
        '
        Me.statusBar_Panel6.AutoSize = False
        Me.statusBar_Panel6.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.statusBar_Panel6.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.statusBar_Panel6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statusBar_Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.statusBar_Panel6.Name = "statusBar_Panel6"
        Me.statusBar_Panel6.Size = New System.Drawing.Size(61, 25)
        Me.statusBar_Panel6.Text = "10:30"
        Me.statusBar_Panel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.statusBar_Panel6.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'statusBar_Panel7
        '
        Me.statusBar_Panel7.AutoSize = False
        Me.statusBar_Panel7.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.statusBar_Panel7.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.statusBar_Panel7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statusBar_Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.statusBar_Panel7.Name = "statusBar_Panel7"
        Me.statusBar_Panel7.Size = New System.Drawing.Size(80, 25)
        Me.statusBar_Panel7.Text = "05-feb-15"
        Me.statusBar_Panel7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.statusBar_Panel7.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'labTitolo
        '
        Me.labTitolo.BackColor = System.Drawing.SystemColors.Control
        Me.labTitolo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.labTitolo.Cursor = System.Windows.Forms.Cursors.Default
        Me.labTitolo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labTitolo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labTitolo.Location = New System.Drawing.Point(72, 16)
        Me.labTitolo.Name = "labTitolo"
        Me.labTitolo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labTitolo.Size = New System.Drawing.Size(720, 28)
        Me.labTitolo.TabIndex = 9
        Me.labTitolo.Text = "Hypertherm HPR 260 DorbeFen Ver 1.0"
        Me.labTitolo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmHyperDiag
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.ControlBox = False
        Me.Controls.Add(Me.tabStripTestHyper)
        Me.Controls.Add(Me.butTestPompa)
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me.butTestTaglio)
        Me.Controls.Add(Me.butTestPreflow)
        Me.Controls.Add(Me.butChiudi)
        Me.Controls.Add(Me.statusBar)
        Me.Controls.Add(Me.labTitolo)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(1, 1)
        Me.MaximizeBox = False
        Me.Name = "frmHyperDiag"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.tabStripTestHyper.ResumeLayout(False)
        Me._tabStripTestHyper_TabPage0.ResumeLayout(False)
        Me._tabStripTestHyper_TabPage0.PerformLayout()
        Me._tabStripTestHyper_TabPage1.ResumeLayout(False)
        Me._tabStripTestHyper_TabPage1.PerformLayout()
        Me._tabStripTestHyper_TabPage2.ResumeLayout(False)
        Me._tabStripTestHyper_TabPage2.PerformLayout()
        Me._tabStripTestHyper_TabPage3.ResumeLayout(False)
        Me._tabStripTestHyper_TabPage3.PerformLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.statusBar.ResumeLayout(False)
        Me.statusBar.PerformLayout()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labCG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labCG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labCS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labER, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labMV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labMV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labPC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labPP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labSC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labSP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labST, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtER, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtST, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
