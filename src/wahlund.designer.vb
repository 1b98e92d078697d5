<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Wahlund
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Wahlund))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_f = New System.Windows.Forms.TextBox()
        Me.txt_p5 = New System.Windows.Forms.TextBox()
        Me.cmd_ok = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt_p4 = New System.Windows.Forms.TextBox()
        Me.txt_p3 = New System.Windows.Forms.TextBox()
        Me.txt_p2 = New System.Windows.Forms.TextBox()
        Me.txt_p1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmd_save = New System.Windows.Forms.Button()
        Me.lbl_fis = New System.Windows.Forms.Label()
        Me.lbl_fit = New System.Windows.Forms.Label()
        Me.lbl_fst = New System.Windows.Forms.Label()
        Me.lbl_varp = New System.Windows.Forms.Label()
        Me.lbl_avgp = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lbl_o3 = New System.Windows.Forms.Label()
        Me.lbl_e3 = New System.Windows.Forms.Label()
        Me.lbl_c5 = New System.Windows.Forms.Label()
        Me.lbl_c4 = New System.Windows.Forms.Label()
        Me.lbl_c3 = New System.Windows.Forms.Label()
        Me.lbl_c2 = New System.Windows.Forms.Label()
        Me.lbl_c1 = New System.Windows.Forms.Label()
        Me.lbl_o2 = New System.Windows.Forms.Label()
        Me.lbl_e2 = New System.Windows.Forms.Label()
        Me.lbl_b5 = New System.Windows.Forms.Label()
        Me.lbl_b4 = New System.Windows.Forms.Label()
        Me.lbl_b3 = New System.Windows.Forms.Label()
        Me.lbl_b2 = New System.Windows.Forms.Label()
        Me.lbl_b1 = New System.Windows.Forms.Label()
        Me.lbl_o1 = New System.Windows.Forms.Label()
        Me.lbl_e1 = New System.Windows.Forms.Label()
        Me.lbl_a5 = New System.Windows.Forms.Label()
        Me.lbl_a4 = New System.Windows.Forms.Label()
        Me.lbl_a3 = New System.Windows.Forms.Label()
        Me.lbl_a2 = New System.Windows.Forms.Label()
        Me.lbl_a1 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.help_bt = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txt_f)
        Me.GroupBox1.Controls.Add(Me.txt_p5)
        Me.GroupBox1.Controls.Add(Me.cmd_ok)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txt_p4)
        Me.GroupBox1.Controls.Add(Me.txt_p3)
        Me.GroupBox1.Controls.Add(Me.txt_p2)
        Me.GroupBox1.Controls.Add(Me.txt_p1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(237, 337)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 278)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 17)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "f"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 228)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 17)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "p5"
        '
        'txt_f
        '
        Me.txt_f.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_f.Location = New System.Drawing.Point(75, 275)
        Me.txt_f.Name = "txt_f"
        Me.txt_f.Size = New System.Drawing.Size(64, 22)
        Me.txt_f.TabIndex = 25
        Me.txt_f.Text = "0"
        '
        'txt_p5
        '
        Me.txt_p5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_p5.Location = New System.Drawing.Point(75, 225)
        Me.txt_p5.Name = "txt_p5"
        Me.txt_p5.Size = New System.Drawing.Size(64, 22)
        Me.txt_p5.TabIndex = 24
        Me.txt_p5.Text = "0.5"
        '
        'cmd_ok
        '
        Me.cmd_ok.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_ok.Image = CType(resources.GetObject("cmd_ok.Image"), System.Drawing.Image)
        Me.cmd_ok.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd_ok.Location = New System.Drawing.Point(159, 237)
        Me.cmd_ok.Name = "cmd_ok"
        Me.cmd_ok.Size = New System.Drawing.Size(64, 60)
        Me.cmd_ok.TabIndex = 4
        Me.cmd_ok.Text = "OK"
        Me.cmd_ok.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 194)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 17)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "p4"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 159)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 17)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "p3"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 123)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 17)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "p2"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 90)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 17)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "p1"
        '
        'txt_p4
        '
        Me.txt_p4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_p4.Location = New System.Drawing.Point(75, 191)
        Me.txt_p4.Name = "txt_p4"
        Me.txt_p4.Size = New System.Drawing.Size(64, 22)
        Me.txt_p4.TabIndex = 3
        Me.txt_p4.Text = "0.6"
        '
        'txt_p3
        '
        Me.txt_p3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_p3.Location = New System.Drawing.Point(75, 156)
        Me.txt_p3.Name = "txt_p3"
        Me.txt_p3.Size = New System.Drawing.Size(64, 22)
        Me.txt_p3.TabIndex = 2
        Me.txt_p3.Text = "0.7"
        '
        'txt_p2
        '
        Me.txt_p2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_p2.Location = New System.Drawing.Point(75, 120)
        Me.txt_p2.Name = "txt_p2"
        Me.txt_p2.Size = New System.Drawing.Size(64, 22)
        Me.txt_p2.TabIndex = 1
        Me.txt_p2.Text = "0.8"
        '
        'txt_p1
        '
        Me.txt_p1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_p1.Location = New System.Drawing.Point(75, 87)
        Me.txt_p1.Name = "txt_p1"
        Me.txt_p1.Size = New System.Drawing.Size(64, 22)
        Me.txt_p1.TabIndex = 0
        Me.txt_p1.Text = "0.9"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(207, 55)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Enter the allele frequency of A in 5 different populations and the inbreeding coe" & _
            "fficient f"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmd_save)
        Me.GroupBox2.Controls.Add(Me.lbl_fis)
        Me.GroupBox2.Controls.Add(Me.lbl_fit)
        Me.GroupBox2.Controls.Add(Me.lbl_fst)
        Me.GroupBox2.Controls.Add(Me.lbl_varp)
        Me.GroupBox2.Controls.Add(Me.lbl_avgp)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.lbl_o3)
        Me.GroupBox2.Controls.Add(Me.lbl_e3)
        Me.GroupBox2.Controls.Add(Me.lbl_c5)
        Me.GroupBox2.Controls.Add(Me.lbl_c4)
        Me.GroupBox2.Controls.Add(Me.lbl_c3)
        Me.GroupBox2.Controls.Add(Me.lbl_c2)
        Me.GroupBox2.Controls.Add(Me.lbl_c1)
        Me.GroupBox2.Controls.Add(Me.lbl_o2)
        Me.GroupBox2.Controls.Add(Me.lbl_e2)
        Me.GroupBox2.Controls.Add(Me.lbl_b5)
        Me.GroupBox2.Controls.Add(Me.lbl_b4)
        Me.GroupBox2.Controls.Add(Me.lbl_b3)
        Me.GroupBox2.Controls.Add(Me.lbl_b2)
        Me.GroupBox2.Controls.Add(Me.lbl_b1)
        Me.GroupBox2.Controls.Add(Me.lbl_o1)
        Me.GroupBox2.Controls.Add(Me.lbl_e1)
        Me.GroupBox2.Controls.Add(Me.lbl_a5)
        Me.GroupBox2.Controls.Add(Me.lbl_a4)
        Me.GroupBox2.Controls.Add(Me.lbl_a3)
        Me.GroupBox2.Controls.Add(Me.lbl_a2)
        Me.GroupBox2.Controls.Add(Me.lbl_a1)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(274, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(399, 338)
        Me.GroupBox2.TabIndex = 28
        Me.GroupBox2.TabStop = False
        '
        'cmd_save
        '
        Me.cmd_save.Enabled = False
        Me.cmd_save.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_save.Image = CType(resources.GetObject("cmd_save.Image"), System.Drawing.Image)
        Me.cmd_save.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd_save.Location = New System.Drawing.Point(321, 263)
        Me.cmd_save.Name = "cmd_save"
        Me.cmd_save.Size = New System.Drawing.Size(72, 69)
        Me.cmd_save.TabIndex = 63
        Me.cmd_save.Text = "Save values"
        Me.cmd_save.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmd_save.Visible = False
        '
        'lbl_fis
        '
        Me.lbl_fis.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_fis.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_fis.Location = New System.Drawing.Point(327, 188)
        Me.lbl_fis.Name = "lbl_fis"
        Me.lbl_fis.Size = New System.Drawing.Size(36, 20)
        Me.lbl_fis.TabIndex = 62
        '
        'lbl_fit
        '
        Me.lbl_fit.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_fit.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_fit.Location = New System.Drawing.Point(327, 155)
        Me.lbl_fit.Name = "lbl_fit"
        Me.lbl_fit.Size = New System.Drawing.Size(36, 20)
        Me.lbl_fit.TabIndex = 61
        '
        'lbl_fst
        '
        Me.lbl_fst.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_fst.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_fst.Location = New System.Drawing.Point(327, 121)
        Me.lbl_fst.Name = "lbl_fst"
        Me.lbl_fst.Size = New System.Drawing.Size(36, 20)
        Me.lbl_fst.TabIndex = 60
        '
        'lbl_varp
        '
        Me.lbl_varp.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_varp.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_varp.Location = New System.Drawing.Point(327, 88)
        Me.lbl_varp.Name = "lbl_varp"
        Me.lbl_varp.Size = New System.Drawing.Size(36, 20)
        Me.lbl_varp.TabIndex = 59
        '
        'lbl_avgp
        '
        Me.lbl_avgp.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_avgp.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_avgp.Location = New System.Drawing.Point(327, 59)
        Me.lbl_avgp.Name = "lbl_avgp"
        Me.lbl_avgp.Size = New System.Drawing.Size(36, 20)
        Me.lbl_avgp.TabIndex = 58
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(275, 122)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(46, 20)
        Me.Label22.TabIndex = 57
        Me.Label22.Text = "Fst:"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(275, 155)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(46, 20)
        Me.Label21.TabIndex = 56
        Me.Label21.Text = "Fit:"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(275, 188)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(46, 20)
        Me.Label20.TabIndex = 55
        Me.Label20.Text = "Fis:"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(275, 88)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(46, 20)
        Me.Label19.TabIndex = 54
        Me.Label19.Text = "var(p):"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(275, 60)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(46, 20)
        Me.Label18.TabIndex = 53
        Me.Label18.Text = "avg p:"
        '
        'lbl_o3
        '
        Me.lbl_o3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_o3.Location = New System.Drawing.Point(196, 283)
        Me.lbl_o3.Name = "lbl_o3"
        Me.lbl_o3.Size = New System.Drawing.Size(36, 20)
        Me.lbl_o3.TabIndex = 52
        '
        'lbl_e3
        '
        Me.lbl_e3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_e3.Location = New System.Drawing.Point(196, 244)
        Me.lbl_e3.Name = "lbl_e3"
        Me.lbl_e3.Size = New System.Drawing.Size(36, 20)
        Me.lbl_e3.TabIndex = 51
        '
        'lbl_c5
        '
        Me.lbl_c5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_c5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_c5.Location = New System.Drawing.Point(188, 192)
        Me.lbl_c5.Name = "lbl_c5"
        Me.lbl_c5.Size = New System.Drawing.Size(36, 20)
        Me.lbl_c5.TabIndex = 50
        '
        'lbl_c4
        '
        Me.lbl_c4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_c4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_c4.Location = New System.Drawing.Point(188, 157)
        Me.lbl_c4.Name = "lbl_c4"
        Me.lbl_c4.Size = New System.Drawing.Size(36, 20)
        Me.lbl_c4.TabIndex = 49
        '
        'lbl_c3
        '
        Me.lbl_c3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_c3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_c3.Location = New System.Drawing.Point(188, 124)
        Me.lbl_c3.Name = "lbl_c3"
        Me.lbl_c3.Size = New System.Drawing.Size(36, 20)
        Me.lbl_c3.TabIndex = 48
        '
        'lbl_c2
        '
        Me.lbl_c2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_c2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_c2.Location = New System.Drawing.Point(188, 92)
        Me.lbl_c2.Name = "lbl_c2"
        Me.lbl_c2.Size = New System.Drawing.Size(36, 20)
        Me.lbl_c2.TabIndex = 47
        '
        'lbl_c1
        '
        Me.lbl_c1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_c1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_c1.Location = New System.Drawing.Point(188, 57)
        Me.lbl_c1.Name = "lbl_c1"
        Me.lbl_c1.Size = New System.Drawing.Size(36, 20)
        Me.lbl_c1.TabIndex = 46
        '
        'lbl_o2
        '
        Me.lbl_o2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_o2.Location = New System.Drawing.Point(150, 283)
        Me.lbl_o2.Name = "lbl_o2"
        Me.lbl_o2.Size = New System.Drawing.Size(36, 20)
        Me.lbl_o2.TabIndex = 45
        '
        'lbl_e2
        '
        Me.lbl_e2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_e2.Location = New System.Drawing.Point(150, 244)
        Me.lbl_e2.Name = "lbl_e2"
        Me.lbl_e2.Size = New System.Drawing.Size(36, 20)
        Me.lbl_e2.TabIndex = 44
        '
        'lbl_b5
        '
        Me.lbl_b5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_b5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_b5.Location = New System.Drawing.Point(146, 192)
        Me.lbl_b5.Name = "lbl_b5"
        Me.lbl_b5.Size = New System.Drawing.Size(36, 20)
        Me.lbl_b5.TabIndex = 43
        '
        'lbl_b4
        '
        Me.lbl_b4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_b4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_b4.Location = New System.Drawing.Point(146, 157)
        Me.lbl_b4.Name = "lbl_b4"
        Me.lbl_b4.Size = New System.Drawing.Size(36, 20)
        Me.lbl_b4.TabIndex = 42
        '
        'lbl_b3
        '
        Me.lbl_b3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_b3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_b3.Location = New System.Drawing.Point(146, 124)
        Me.lbl_b3.Name = "lbl_b3"
        Me.lbl_b3.Size = New System.Drawing.Size(36, 20)
        Me.lbl_b3.TabIndex = 41
        '
        'lbl_b2
        '
        Me.lbl_b2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_b2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_b2.Location = New System.Drawing.Point(146, 92)
        Me.lbl_b2.Name = "lbl_b2"
        Me.lbl_b2.Size = New System.Drawing.Size(36, 20)
        Me.lbl_b2.TabIndex = 40
        '
        'lbl_b1
        '
        Me.lbl_b1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_b1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_b1.Location = New System.Drawing.Point(146, 57)
        Me.lbl_b1.Name = "lbl_b1"
        Me.lbl_b1.Size = New System.Drawing.Size(36, 20)
        Me.lbl_b1.TabIndex = 39
        '
        'lbl_o1
        '
        Me.lbl_o1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_o1.Location = New System.Drawing.Point(104, 283)
        Me.lbl_o1.Name = "lbl_o1"
        Me.lbl_o1.Size = New System.Drawing.Size(36, 20)
        Me.lbl_o1.TabIndex = 38
        '
        'lbl_e1
        '
        Me.lbl_e1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_e1.Location = New System.Drawing.Point(104, 244)
        Me.lbl_e1.Name = "lbl_e1"
        Me.lbl_e1.Size = New System.Drawing.Size(36, 20)
        Me.lbl_e1.TabIndex = 37
        '
        'lbl_a5
        '
        Me.lbl_a5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_a5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_a5.Location = New System.Drawing.Point(104, 192)
        Me.lbl_a5.Name = "lbl_a5"
        Me.lbl_a5.Size = New System.Drawing.Size(36, 20)
        Me.lbl_a5.TabIndex = 36
        '
        'lbl_a4
        '
        Me.lbl_a4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_a4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_a4.Location = New System.Drawing.Point(104, 157)
        Me.lbl_a4.Name = "lbl_a4"
        Me.lbl_a4.Size = New System.Drawing.Size(36, 20)
        Me.lbl_a4.TabIndex = 35
        '
        'lbl_a3
        '
        Me.lbl_a3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_a3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_a3.Location = New System.Drawing.Point(104, 124)
        Me.lbl_a3.Name = "lbl_a3"
        Me.lbl_a3.Size = New System.Drawing.Size(36, 20)
        Me.lbl_a3.TabIndex = 34
        '
        'lbl_a2
        '
        Me.lbl_a2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_a2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_a2.Location = New System.Drawing.Point(104, 92)
        Me.lbl_a2.Name = "lbl_a2"
        Me.lbl_a2.Size = New System.Drawing.Size(36, 20)
        Me.lbl_a2.TabIndex = 33
        '
        'lbl_a1
        '
        Me.lbl_a1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_a1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_a1.Location = New System.Drawing.Point(104, 57)
        Me.lbl_a1.Name = "lbl_a1"
        Me.lbl_a1.Size = New System.Drawing.Size(36, 20)
        Me.lbl_a1.TabIndex = 32
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(157, 30)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(21, 20)
        Me.Label17.TabIndex = 31
        Me.Label17.Text = "Aa"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(196, 30)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(22, 20)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "aa"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(118, 30)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(22, 20)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "AA"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(16, 283)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(81, 20)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Observed"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 248)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 20)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "Expected"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(16, 192)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(81, 17)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "Population 5"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(16, 155)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(81, 17)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Population 4"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(16, 122)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(81, 20)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "Population 3"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(16, 92)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(81, 20)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Population 2"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(16, 60)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(81, 20)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "Population 1"
        '
        'help_bt
        '
        Me.help_bt.Location = New System.Drawing.Point(595, 346)
        Me.help_bt.Name = "help_bt"
        Me.help_bt.Size = New System.Drawing.Size(72, 23)
        Me.help_bt.TabIndex = 49
        Me.help_bt.Text = "Help"
        Me.help_bt.UseVisualStyleBackColor = True
        '
        'Wahlund
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(683, 376)
        Me.Controls.Add(Me.help_bt)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Wahlund"
        Me.Text = "Wahlund"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_p5 As System.Windows.Forms.TextBox
    Friend WithEvents cmd_ok As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_p4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_p3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_p2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_p1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_f As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lbl_o1 As System.Windows.Forms.Label
    Friend WithEvents lbl_e1 As System.Windows.Forms.Label
    Friend WithEvents lbl_a5 As System.Windows.Forms.Label
    Friend WithEvents lbl_a4 As System.Windows.Forms.Label
    Friend WithEvents lbl_a3 As System.Windows.Forms.Label
    Friend WithEvents lbl_a2 As System.Windows.Forms.Label
    Friend WithEvents lbl_a1 As System.Windows.Forms.Label
    Friend WithEvents lbl_o2 As System.Windows.Forms.Label
    Friend WithEvents lbl_e2 As System.Windows.Forms.Label
    Friend WithEvents lbl_b5 As System.Windows.Forms.Label
    Friend WithEvents lbl_b4 As System.Windows.Forms.Label
    Friend WithEvents lbl_b3 As System.Windows.Forms.Label
    Friend WithEvents lbl_b2 As System.Windows.Forms.Label
    Friend WithEvents lbl_b1 As System.Windows.Forms.Label
    Friend WithEvents lbl_o3 As System.Windows.Forms.Label
    Friend WithEvents lbl_e3 As System.Windows.Forms.Label
    Friend WithEvents lbl_c5 As System.Windows.Forms.Label
    Friend WithEvents lbl_c4 As System.Windows.Forms.Label
    Friend WithEvents lbl_c3 As System.Windows.Forms.Label
    Friend WithEvents lbl_c2 As System.Windows.Forms.Label
    Friend WithEvents lbl_c1 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lbl_fis As System.Windows.Forms.Label
    Friend WithEvents lbl_fit As System.Windows.Forms.Label
    Friend WithEvents lbl_fst As System.Windows.Forms.Label
    Friend WithEvents lbl_varp As System.Windows.Forms.Label
    Friend WithEvents lbl_avgp As System.Windows.Forms.Label
    Friend WithEvents cmd_save As System.Windows.Forms.Button
    Friend WithEvents help_bt As System.Windows.Forms.Button
End Class
