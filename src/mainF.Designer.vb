<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mainF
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
        Me.mnu_main = New System.Windows.Forms.MenuStrip()
        Me.mnu_models = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_wahlund = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_isleisland = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_linkage = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_markov = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_assort = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_main.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnu_main
        '
        Me.mnu_main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_models})
        Me.mnu_main.Location = New System.Drawing.Point(0, 0)
        Me.mnu_main.Name = "mnu_main"
        Me.mnu_main.Size = New System.Drawing.Size(1000, 24)
        Me.mnu_main.TabIndex = 0
        '
        'mnu_models
        '
        Me.mnu_models.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_wahlund, Me.mnu_isleisland, Me.mnu_linkage, Me.mnu_markov, Me.mnu_assort})
        Me.mnu_models.Name = "mnu_models"
        Me.mnu_models.Text = "Models"
        '
        'mnu_wahlund
        '
        Me.mnu_wahlund.Name = "mnu_wahlund"
        Me.mnu_wahlund.Text = "Wahlund Effect"
        '
        'mnu_isleisland
        '
        Me.mnu_isleisland.Name = "mnu_isleisland"
        Me.mnu_isleisland.Text = "Gene Flow :: Island-Island Model"
        '
        'mnu_linkage
        '
        Me.mnu_linkage.Name = "mnu_linkage"
        Me.mnu_linkage.Text = "Linkage :: 2 Loci, 4 Alleles"
        '
        'mnu_markov
        '
        Me.mnu_markov.Name = "mnu_markov"
        Me.mnu_markov.Text = "Markov Process"
        '
        'mnu_assort
        '
        Me.mnu_assort.Name = "mnu_assort"
        Me.mnu_assort.Text = "Assortative Mating"
        '
        'mainF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.mnu_main)
        Me.IsMdiContainer = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MainMenuStrip = Me.mnu_main
        Me.Name = "mainF"
        Me.Text = "PopGene.S2"
        Me.mnu_main.ResumeLayout(False)
        Me.mnu_main.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mnu_main As System.Windows.Forms.MenuStrip
    Friend WithEvents mnu_models As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_wahlund As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_isleisland As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_linkage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_markov As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_assort As System.Windows.Forms.ToolStripMenuItem
End Class
