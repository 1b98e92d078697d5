<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IsleIsland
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IsleIsland))
        Me.fra_values = New System.Windows.Forms.GroupBox()
        Me.lbl_i2q2 = New System.Windows.Forms.Label()
        Me.lbl_i22pq = New System.Windows.Forms.Label()
        Me.lbl_i2p2 = New System.Windows.Forms.Label()
        Me.lbl_i2p = New System.Windows.Forms.Label()
        Me.lbl_i1q2 = New System.Windows.Forms.Label()
        Me.lbl_i12pq = New System.Windows.Forms.Label()
        Me.lbl_i1p2 = New System.Windows.Forms.Label()
        Me.lbl_i1p = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.maingraph = New ZedGraph.ZedGraphControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt_m2 = New System.Windows.Forms.TextBox()
        Me.txt_gen = New System.Windows.Forms.NumericUpDown()
        Me.cmd_ok = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt_m1 = New System.Windows.Forms.TextBox()
        Me.txt_island2 = New System.Windows.Forms.TextBox()
        Me.txt_island1 = New System.Windows.Forms.TextBox()
        Me.cmd_clear = New System.Windows.Forms.Button()
        Me.cmd_save = New System.Windows.Forms.Button()
        Me.dlg_save = New System.Windows.Forms.SaveFileDialog()
        Me.help_bt = New System.Windows.Forms.Button()
        Me.fra_values.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txt_gen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fra_values
        '
        Me.fra_values.Controls.Add(Me.lbl_i2q2)
        Me.fra_values.Controls.Add(Me.lbl_i22pq)
        Me.fra_values.Controls.Add(Me.lbl_i2p2)
        Me.fra_values.Controls.Add(Me.lbl_i2p)
        Me.fra_values.Controls.Add(Me.lbl_i1q2)
        Me.fra_values.Controls.Add(Me.lbl_i12pq)
        Me.fra_values.Controls.Add(Me.lbl_i1p2)
        Me.fra_values.Controls.Add(Me.lbl_i1p)
        Me.fra_values.Controls.Add(Me.Label10)
        Me.fra_values.Controls.Add(Me.Label9)
        Me.fra_values.Controls.Add(Me.Label8)
        Me.fra_values.Controls.Add(Me.Label7)
        Me.fra_values.Controls.Add(Me.Label5)
        Me.fra_values.Controls.Add(Me.Label1)
        Me.fra_values.Location = New System.Drawing.Point(12, 373)
        Me.fra_values.Name = "fra_values"
        Me.fra_values.Size = New System.Drawing.Size(226, 173)
        Me.fra_values.TabIndex = 7
        Me.fra_values.TabStop = False
        Me.fra_values.Visible = False
        '
        'lbl_i2q2
        '
        Me.lbl_i2q2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_i2q2.Location = New System.Drawing.Point(157, 134)
        Me.lbl_i2q2.Name = "lbl_i2q2"
        Me.lbl_i2q2.Size = New System.Drawing.Size(42, 23)
        Me.lbl_i2q2.TabIndex = 37
        '
        'lbl_i22pq
        '
        Me.lbl_i22pq.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_i22pq.Location = New System.Drawing.Point(157, 106)
        Me.lbl_i22pq.Name = "lbl_i22pq"
        Me.lbl_i22pq.Size = New System.Drawing.Size(42, 23)
        Me.lbl_i22pq.TabIndex = 36
        '
        'lbl_i2p2
        '
        Me.lbl_i2p2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_i2p2.Location = New System.Drawing.Point(157, 79)
        Me.lbl_i2p2.Name = "lbl_i2p2"
        Me.lbl_i2p2.Size = New System.Drawing.Size(42, 23)
        Me.lbl_i2p2.TabIndex = 35
        '
        'lbl_i2p
        '
        Me.lbl_i2p.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_i2p.Location = New System.Drawing.Point(157, 51)
        Me.lbl_i2p.Name = "lbl_i2p"
        Me.lbl_i2p.Size = New System.Drawing.Size(42, 23)
        Me.lbl_i2p.TabIndex = 34
        '
        'lbl_i1q2
        '
        Me.lbl_i1q2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_i1q2.Location = New System.Drawing.Point(71, 134)
        Me.lbl_i1q2.Name = "lbl_i1q2"
        Me.lbl_i1q2.Size = New System.Drawing.Size(42, 23)
        Me.lbl_i1q2.TabIndex = 33
        '
        'lbl_i12pq
        '
        Me.lbl_i12pq.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_i12pq.Location = New System.Drawing.Point(71, 106)
        Me.lbl_i12pq.Name = "lbl_i12pq"
        Me.lbl_i12pq.Size = New System.Drawing.Size(42, 23)
        Me.lbl_i12pq.TabIndex = 32
        '
        'lbl_i1p2
        '
        Me.lbl_i1p2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_i1p2.Location = New System.Drawing.Point(71, 79)
        Me.lbl_i1p2.Name = "lbl_i1p2"
        Me.lbl_i1p2.Size = New System.Drawing.Size(42, 23)
        Me.lbl_i1p2.TabIndex = 31
        '
        'lbl_i1p
        '
        Me.lbl_i1p.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_i1p.Location = New System.Drawing.Point(71, 51)
        Me.lbl_i1p.Name = "lbl_i1p"
        Me.lbl_i1p.Size = New System.Drawing.Size(42, 23)
        Me.lbl_i1p.TabIndex = 30
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(157, 17)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 23)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "Island 2"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(62, 17)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(51, 23)
        Me.Label9.TabIndex = 28
        Me.Label9.Text = "Island 1"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 106)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(42, 23)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "P(Aa)"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 134)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(42, 23)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "P(aa)"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 79)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 23)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "P(AA)"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 23)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "p"
        '
        'maingraph
        '
        Me.maingraph.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maingraph.Location = New System.Drawing.Point(266, 13)
        Me.maingraph.Margin = New System.Windows.Forms.Padding(0)
        Me.maingraph.Name = "maingraph"
        Me.maingraph.ScrollGrace = 0R
        Me.maingraph.ScrollMaxX = 0R
        Me.maingraph.ScrollMaxY = 0R
        Me.maingraph.ScrollMaxY2 = 0R
        Me.maingraph.ScrollMinX = 0R
        Me.maingraph.ScrollMinY = 0R
        Me.maingraph.ScrollMinY2 = 0R
        Me.maingraph.Size = New System.Drawing.Size(530, 463)
        Me.maingraph.TabIndex = 6
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txt_m2)
        Me.GroupBox1.Controls.Add(Me.txt_gen)
        Me.GroupBox1.Controls.Add(Me.cmd_ok)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txt_m1)
        Me.GroupBox1.Controls.Add(Me.txt_island2)
        Me.GroupBox1.Controls.Add(Me.txt_island1)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(226, 315)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(9, 136)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(131, 43)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Immigration replacement rate m2"
        '
        'txt_m2
        '
        Me.txt_m2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_m2.Location = New System.Drawing.Point(146, 150)
        Me.txt_m2.Name = "txt_m2"
        Me.txt_m2.Size = New System.Drawing.Size(64, 22)
        Me.txt_m2.TabIndex = 25
        Me.txt_m2.Text = "0.05"
        '
        'txt_gen
        '
        Me.txt_gen.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_gen.Location = New System.Drawing.Point(146, 194)
        Me.txt_gen.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.txt_gen.Name = "txt_gen"
        Me.txt_gen.Size = New System.Drawing.Size(64, 22)
        Me.txt_gen.TabIndex = 24
        Me.txt_gen.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'cmd_ok
        '
        Me.cmd_ok.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_ok.Image = CType(resources.GetObject("cmd_ok.Image"), System.Drawing.Image)
        Me.cmd_ok.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd_ok.Location = New System.Drawing.Point(146, 240)
        Me.cmd_ok.Name = "cmd_ok"
        Me.cmd_ok.Size = New System.Drawing.Size(64, 60)
        Me.cmd_ok.TabIndex = 4
        Me.cmd_ok.Text = "OK"
        Me.cmd_ok.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(9, 194)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(122, 23)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Generations to run"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(131, 43)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Immigration replacement rate m1"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(131, 36)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Island population allele frequency (p2)"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(9, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(131, 34)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Island 1 population allele frequency (p1)"
        '
        'txt_m1
        '
        Me.txt_m1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_m1.Location = New System.Drawing.Point(146, 107)
        Me.txt_m1.Name = "txt_m1"
        Me.txt_m1.Size = New System.Drawing.Size(64, 22)
        Me.txt_m1.TabIndex = 2
        Me.txt_m1.Text = "0.05"
        '
        'txt_island2
        '
        Me.txt_island2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_island2.Location = New System.Drawing.Point(146, 66)
        Me.txt_island2.Name = "txt_island2"
        Me.txt_island2.Size = New System.Drawing.Size(64, 22)
        Me.txt_island2.TabIndex = 1
        Me.txt_island2.Text = "0.1"
        '
        'txt_island1
        '
        Me.txt_island1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_island1.Location = New System.Drawing.Point(146, 26)
        Me.txt_island1.Name = "txt_island1"
        Me.txt_island1.Size = New System.Drawing.Size(64, 22)
        Me.txt_island1.TabIndex = 0
        Me.txt_island1.Text = "0.9"
        '
        'cmd_clear
        '
        Me.cmd_clear.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_clear.Image = CType(resources.GetObject("cmd_clear.Image"), System.Drawing.Image)
        Me.cmd_clear.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd_clear.Location = New System.Drawing.Point(266, 487)
        Me.cmd_clear.Name = "cmd_clear"
        Me.cmd_clear.Size = New System.Drawing.Size(108, 59)
        Me.cmd_clear.TabIndex = 23
        Me.cmd_clear.Text = "Clear Screen"
        Me.cmd_clear.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmd_save
        '
        Me.cmd_save.Enabled = False
        Me.cmd_save.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_save.Image = CType(resources.GetObject("cmd_save.Image"), System.Drawing.Image)
        Me.cmd_save.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd_save.Location = New System.Drawing.Point(380, 487)
        Me.cmd_save.Name = "cmd_save"
        Me.cmd_save.Size = New System.Drawing.Size(108, 59)
        Me.cmd_save.TabIndex = 38
        Me.cmd_save.Text = "Save Values"
        Me.cmd_save.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'help_bt
        '
        Me.help_bt.Location = New System.Drawing.Point(720, 487)
        Me.help_bt.Name = "help_bt"
        Me.help_bt.Size = New System.Drawing.Size(75, 23)
        Me.help_bt.TabIndex = 49
        Me.help_bt.Text = "Help"
        Me.help_bt.UseVisualStyleBackColor = True
        '
        'IsleIsland
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(807, 559)
        Me.Controls.Add(Me.help_bt)
        Me.Controls.Add(Me.cmd_save)
        Me.Controls.Add(Me.cmd_clear)
        Me.Controls.Add(Me.fra_values)
        Me.Controls.Add(Me.maingraph)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "IsleIsland"
        Me.Text = "Gene Flow :: Island-Island Model"
        Me.fra_values.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.txt_gen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents fra_values As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_i2q2 As System.Windows.Forms.Label
    Friend WithEvents lbl_i22pq As System.Windows.Forms.Label
    Friend WithEvents lbl_i2p2 As System.Windows.Forms.Label
    Friend WithEvents lbl_i2p As System.Windows.Forms.Label
    Friend WithEvents lbl_i1q2 As System.Windows.Forms.Label
    Friend WithEvents lbl_i12pq As System.Windows.Forms.Label
    Friend WithEvents lbl_i1p2 As System.Windows.Forms.Label
    Friend WithEvents lbl_i1p As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents maingraph As ZedGraph.ZedGraphControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_gen As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmd_ok As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_m1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_island2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_island1 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txt_m2 As System.Windows.Forms.TextBox
    Friend WithEvents cmd_clear As System.Windows.Forms.Button
    Friend WithEvents cmd_save As System.Windows.Forms.Button
    Friend WithEvents dlg_save As System.Windows.Forms.SaveFileDialog
    Friend WithEvents help_bt As System.Windows.Forms.Button
End Class
