<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectTableForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SelectTableForm))
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Products_FlowLayPnl = New System.Windows.Forms.FlowLayoutPanel()
        Me.Familles_FlowLayPnl = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Cursor = System.Windows.Forms.Cursors.NoMoveVert
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(0, 156)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(786, 4)
        Me.Label16.TabIndex = 5
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Products_FlowLayPnl
        '
        Me.Products_FlowLayPnl.AutoScroll = True
        Me.Products_FlowLayPnl.BackColor = System.Drawing.Color.Lavender
        Me.Products_FlowLayPnl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Products_FlowLayPnl.Location = New System.Drawing.Point(0, 156)
        Me.Products_FlowLayPnl.Name = "Products_FlowLayPnl"
        Me.Products_FlowLayPnl.Padding = New System.Windows.Forms.Padding(5)
        Me.Products_FlowLayPnl.Size = New System.Drawing.Size(786, 238)
        Me.Products_FlowLayPnl.TabIndex = 4
        '
        'Familles_FlowLayPnl
        '
        Me.Familles_FlowLayPnl.AutoScroll = True
        Me.Familles_FlowLayPnl.BackColor = System.Drawing.Color.GhostWhite
        Me.Familles_FlowLayPnl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Familles_FlowLayPnl.Dock = System.Windows.Forms.DockStyle.Top
        Me.Familles_FlowLayPnl.Location = New System.Drawing.Point(0, 0)
        Me.Familles_FlowLayPnl.Name = "Familles_FlowLayPnl"
        Me.Familles_FlowLayPnl.Padding = New System.Windows.Forms.Padding(5)
        Me.Familles_FlowLayPnl.Size = New System.Drawing.Size(786, 156)
        Me.Familles_FlowLayPnl.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.SimpleButton1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 394)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(15)
        Me.Panel1.Size = New System.Drawing.Size(786, 100)
        Me.Panel1.TabIndex = 6
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.MediumTurquoise
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseBackColor = True
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(635, 15)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(136, 70)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.Text = "Fermer"
        '
        'SelectTableForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(786, 494)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Products_FlowLayPnl)
        Me.Controls.Add(Me.Familles_FlowLayPnl)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SelectTableForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sélection de table"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Products_FlowLayPnl As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Familles_FlowLayPnl As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class
