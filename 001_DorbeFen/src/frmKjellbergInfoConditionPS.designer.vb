<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKjellbergInfoConditionPS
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
        Me.txtBox0 = New System.Windows.Forms.TextBox()
        Me.txtBox1 = New System.Windows.Forms.TextBox()
        Me.txtBox2 = New System.Windows.Forms.TextBox()
        Me.txtBox3 = New System.Windows.Forms.TextBox()
        Me.txtBox4 = New System.Windows.Forms.TextBox()
        Me.txtBox5 = New System.Windows.Forms.TextBox()
        Me.txtBox6 = New System.Windows.Forms.TextBox()
        Me.txtBox7 = New System.Windows.Forms.TextBox()
        Me.txtBox8 = New System.Windows.Forms.TextBox()
        Me.txtBox9 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'butChiudi
        '
        Me.butChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.butChiudi.Cursor = System.Windows.Forms.Cursors.Default
        Me.butChiudi.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butChiudi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butChiudi.Location = New System.Drawing.Point(684, 509)
        Me.butChiudi.Name = "butChiudi"
        Me.butChiudi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.butChiudi.Size = New System.Drawing.Size(81, 47)
        Me.butChiudi.TabIndex = 1
        Me.butChiudi.Text = "&Chiudi"
        Me.butChiudi.UseVisualStyleBackColor = False
        '
        'txtBox0
        '
        Me.txtBox0.AcceptsReturn = True
        Me.txtBox0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBox0.Location = New System.Drawing.Point(145, 36)
        Me.txtBox0.Multiline = True
        Me.txtBox0.Name = "txtBox0"
        Me.txtBox0.ReadOnly = True
        Me.txtBox0.Size = New System.Drawing.Size(620, 41)
        Me.txtBox0.TabIndex = 2
        '
        'txtBox1
        '
        Me.txtBox1.AcceptsReturn = True
        Me.txtBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBox1.Location = New System.Drawing.Point(145, 83)
        Me.txtBox1.Multiline = True
        Me.txtBox1.Name = "txtBox1"
        Me.txtBox1.ReadOnly = True
        Me.txtBox1.Size = New System.Drawing.Size(620, 41)
        Me.txtBox1.TabIndex = 3
        '
        'txtBox2
        '
        Me.txtBox2.AcceptsReturn = True
        Me.txtBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBox2.Location = New System.Drawing.Point(145, 130)
        Me.txtBox2.Multiline = True
        Me.txtBox2.Name = "txtBox2"
        Me.txtBox2.ReadOnly = True
        Me.txtBox2.Size = New System.Drawing.Size(620, 41)
        Me.txtBox2.TabIndex = 4
        '
        'txtBox3
        '
        Me.txtBox3.AcceptsReturn = True
        Me.txtBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBox3.Location = New System.Drawing.Point(145, 177)
        Me.txtBox3.Multiline = True
        Me.txtBox3.Name = "txtBox3"
        Me.txtBox3.ReadOnly = True
        Me.txtBox3.Size = New System.Drawing.Size(620, 41)
        Me.txtBox3.TabIndex = 5
        '
        'txtBox4
        '
        Me.txtBox4.AcceptsReturn = True
        Me.txtBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBox4.Location = New System.Drawing.Point(145, 224)
        Me.txtBox4.Multiline = True
        Me.txtBox4.Name = "txtBox4"
        Me.txtBox4.ReadOnly = True
        Me.txtBox4.Size = New System.Drawing.Size(620, 41)
        Me.txtBox4.TabIndex = 6
        '
        'txtBox5
        '
        Me.txtBox5.AcceptsReturn = True
        Me.txtBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBox5.Location = New System.Drawing.Point(145, 271)
        Me.txtBox5.Multiline = True
        Me.txtBox5.Name = "txtBox5"
        Me.txtBox5.ReadOnly = True
        Me.txtBox5.Size = New System.Drawing.Size(620, 41)
        Me.txtBox5.TabIndex = 7
        '
        'txtBox6
        '
        Me.txtBox6.AcceptsReturn = True
        Me.txtBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBox6.Location = New System.Drawing.Point(145, 318)
        Me.txtBox6.Multiline = True
        Me.txtBox6.Name = "txtBox6"
        Me.txtBox6.ReadOnly = True
        Me.txtBox6.Size = New System.Drawing.Size(620, 41)
        Me.txtBox6.TabIndex = 8
        '
        'txtBox7
        '
        Me.txtBox7.AcceptsReturn = True
        Me.txtBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBox7.Location = New System.Drawing.Point(145, 365)
        Me.txtBox7.Multiline = True
        Me.txtBox7.Name = "txtBox7"
        Me.txtBox7.ReadOnly = True
        Me.txtBox7.Size = New System.Drawing.Size(620, 41)
        Me.txtBox7.TabIndex = 9
        '
        'txtBox8
        '
        Me.txtBox8.AcceptsReturn = True
        Me.txtBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBox8.Location = New System.Drawing.Point(145, 412)
        Me.txtBox8.Multiline = True
        Me.txtBox8.Name = "txtBox8"
        Me.txtBox8.ReadOnly = True
        Me.txtBox8.Size = New System.Drawing.Size(620, 41)
        Me.txtBox8.TabIndex = 10
        '
        'txtBox9
        '
        Me.txtBox9.AcceptsReturn = True
        Me.txtBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBox9.Location = New System.Drawing.Point(145, 459)
        Me.txtBox9.Multiline = True
        Me.txtBox9.Name = "txtBox9"
        Me.txtBox9.ReadOnly = True
        Me.txtBox9.Size = New System.Drawing.Size(620, 41)
        Me.txtBox9.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(134, 23)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Ready"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 101)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(134, 23)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Initialization"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(5, 148)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(134, 23)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Pre Gas Flow"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(5, 195)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(134, 23)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Post Gas Flow"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(5, 242)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(134, 23)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Gas Test"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(5, 289)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(134, 23)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Gas Change"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, 336)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(134, 23)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "External Blocking"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 383)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(134, 23)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Cutting"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(5, 430)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(134, 23)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Test"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(5, 477)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(134, 23)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Error"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmKjellbergInfoConditionPS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(794, 576)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtBox9)
        Me.Controls.Add(Me.txtBox8)
        Me.Controls.Add(Me.txtBox7)
        Me.Controls.Add(Me.txtBox6)
        Me.Controls.Add(Me.txtBox5)
        Me.Controls.Add(Me.txtBox4)
        Me.Controls.Add(Me.txtBox3)
        Me.Controls.Add(Me.txtBox2)
        Me.Controls.Add(Me.txtBox1)
        Me.Controls.Add(Me.txtBox0)
        Me.Controls.Add(Me.butChiudi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Location = New System.Drawing.Point(3, 21)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmKjellbergInfoConditionPS"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Info Power Source Condition"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents butChiudi As System.Windows.Forms.Button
    Friend WithEvents txtBox0 As TextBox
    Friend WithEvents txtBox1 As TextBox
    Friend WithEvents txtBox2 As TextBox
    Friend WithEvents txtBox3 As TextBox
    Friend WithEvents txtBox4 As TextBox
    Friend WithEvents txtBox5 As TextBox
    Friend WithEvents txtBox6 As TextBox
    Friend WithEvents txtBox7 As TextBox
    Friend WithEvents txtBox8 As TextBox
    Friend WithEvents txtBox9 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
End Class
