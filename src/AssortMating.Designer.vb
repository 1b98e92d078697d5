<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AssortMating
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_d = New System.Windows.Forms.TextBox()
        Me.txt_h = New System.Windows.Forms.TextBox()
        Me.txt_gen = New System.Windows.Forms.NumericUpDown()
        Me.txt_scheme = New System.Windows.Forms.NumericUpDown()
        Me.cmd_ok = New System.Windows.Forms.Button()
        Me.fra_values = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbl_d = New System.Windows.Forms.Label()
        Me.lbl_h = New System.Windows.Forms.Label()
        Me.lbl_r = New System.Windows.Forms.Label()
        Me.maingraph = New ZedGraph.ZedGraphControl()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txt_gen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_scheme, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fra_values.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txt_d)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txt_h)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txt_gen)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txt_scheme)
        Me.GroupBox1.Controls.Add(Me.cmd_ok)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(226, 230)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(9, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(131, 23)
        Me.Label1.Text = "Starting D (AA)"
        '
        'txt_d
        '
        Me.txt_d.Location = New System.Drawing.Point(146, 26)
        Me.txt_d.Name = "txt_d"
        Me.txt_d.Size = New System.Drawing.Size(64, 22)
        Me.txt_d.TabIndex = 0
        Me.txt_d.Text = "0.25"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(9, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(131, 23)
        Me.Label2.Text = "Starting H (Aa)"
        '
        'txt_h
        '
        Me.txt_h.Location = New System.Drawing.Point(146, 66)
        Me.txt_h.Name = "txt_h"
        Me.txt_h.Size = New System.Drawing.Size(64, 22)
        Me.txt_h.TabIndex = 1
        Me.txt_h.Text = "0.5"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(9, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(131, 23)
        Me.Label3.Text = "Generations to run"
        '
        'txt_gen
        '
        Me.txt_gen.Location = New System.Drawing.Point(146, 106)
        Me.txt_gen.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.txt_gen.Name = "txt_gen"
        Me.txt_gen.Size = New System.Drawing.Size(64, 22)
        Me.txt_gen.TabIndex = 2
        Me.txt_gen.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(9, 146)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(131, 23)
        Me.Label4.Text = "Mating scheme (1-28)"
        '
        'txt_scheme
        '
        Me.txt_scheme.Location = New System.Drawing.Point(146, 146)
        Me.txt_scheme.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.txt_scheme.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txt_scheme.Name = "txt_scheme"
        Me.txt_scheme.Size = New System.Drawing.Size(64, 22)
        Me.txt_scheme.TabIndex = 3
        Me.txt_scheme.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cmd_ok
        '
        Me.cmd_ok.Location = New System.Drawing.Point(146, 186)
        Me.cmd_ok.Name = "cmd_ok"
        Me.cmd_ok.Size = New System.Drawing.Size(64, 30)
        Me.cmd_ok.TabIndex = 4
        Me.cmd_ok.Text = "OK"
        '
        'fra_values
        '
        Me.fra_values.Controls.Add(Me.Label5)
        Me.fra_values.Controls.Add(Me.lbl_d)
        Me.fra_values.Controls.Add(Me.Label6)
        Me.fra_values.Controls.Add(Me.lbl_h)
        Me.fra_values.Controls.Add(Me.Label7)
        Me.fra_values.Controls.Add(Me.lbl_r)
        Me.fra_values.Location = New System.Drawing.Point(12, 243)
        Me.fra_values.Name = "fra_values"
        Me.fra_values.Size = New System.Drawing.Size(226, 110)
        Me.fra_values.TabIndex = 1
        Me.fra_values.TabStop = False
        Me.fra_values.Text = "Last generation"
        Me.fra_values.Visible = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(9, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 20)
        Me.Label5.Text = "D (AA)"
        '
        'lbl_d
        '
        Me.lbl_d.Location = New System.Drawing.Point(146, 24)
        Me.lbl_d.Name = "lbl_d"
        Me.lbl_d.Size = New System.Drawing.Size(64, 20)
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(9, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 20)
        Me.Label6.Text = "H (Aa)"
        '
        'lbl_h
        '
        Me.lbl_h.Location = New System.Drawing.Point(146, 50)
        Me.lbl_h.Name = "lbl_h"
        Me.lbl_h.Size = New System.Drawing.Size(64, 20)
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(9, 76)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 20)
        Me.Label7.Text = "1 - D - H (aa)"
        '
        'lbl_r
        '
        Me.lbl_r.Location = New System.Drawing.Point(146, 76)
        Me.lbl_r.Name = "lbl_r"
        Me.lbl_r.Size = New System.Drawing.Size(64, 20)
        '
        'maingraph
        '
        Me.maingraph.Location = New System.Drawing.Point(250, 12)
        Me.maingraph.Name = "maingraph"
        Me.maingraph.ScrollGrace = 0R
        Me.maingraph.ScrollMaxX = 0R
        Me.maingraph.ScrollMaxY = 0R
        Me.maingraph.ScrollMaxY2 = 0R
        Me.maingraph.ScrollMinX = 0R
        Me.maingraph.ScrollMinY = 0R
        Me.maingraph.ScrollMinY2 = 0R
        Me.maingraph.Size = New System.Drawing.Size(500, 400)
        Me.maingraph.TabIndex = 2
        '
        'AssortMating
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(762, 424)
        Me.Controls.Add(Me.maingraph)
        Me.Controls.Add(Me.fra_values)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "AssortMating"
        Me.Text = "Assortative Mating"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.txt_gen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_scheme, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra_values.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_d As System.Windows.Forms.TextBox
    Friend WithEvents txt_h As System.Windows.Forms.TextBox
    Friend WithEvents txt_gen As System.Windows.Forms.NumericUpDown
    Friend WithEvents txt_scheme As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmd_ok As System.Windows.Forms.Button
    Friend WithEvents fra_values As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbl_d As System.Windows.Forms.Label
    Friend WithEvents lbl_h As System.Windows.Forms.Label
    Friend WithEvents lbl_r As System.Windows.Forms.Label
    Friend WithEvents maingraph As ZedGraph.ZedGraphControl
End Class
