<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LinkHisto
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
        Me.maingraph = New ZedGraph.ZedGraphControl()
        Me.SuspendLayout()
        '
        'maingraph
        '
        Me.maingraph.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maingraph.Dock = System.Windows.Forms.DockStyle.Fill
        Me.maingraph.Name = "maingraph"
        Me.maingraph.ScrollGrace = 0R
        Me.maingraph.ScrollMaxX = 0R
        Me.maingraph.ScrollMaxY = 0R
        Me.maingraph.ScrollMaxY2 = 0R
        Me.maingraph.ScrollMinX = 0R
        Me.maingraph.ScrollMinY = 0R
        Me.maingraph.ScrollMinY2 = 0R
        Me.maingraph.TabIndex = 0
        '
        'LinkHisto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 364)
        Me.Controls.Add(Me.maingraph)
        Me.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "LinkHisto"
        Me.Text = "Linkage :: Histogram"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents maingraph As ZedGraph.ZedGraphControl
End Class
