<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelecteurForm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SelecteurForm))
        Me.TableGridView = New System.Windows.Forms.DataGridView()
        Me.Rechercher_txt = New DevExpress.XtraEditors.TextEdit()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.TableGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rechercher_txt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableGridView
        '
        Me.TableGridView.AllowUserToAddRows = False
        Me.TableGridView.AllowUserToDeleteRows = False
        Me.TableGridView.Location = New System.Drawing.Point(13, 13)
        Me.TableGridView.Name = "TableGridView"
        Me.TableGridView.ReadOnly = True
        Me.TableGridView.Size = New System.Drawing.Size(550, 259)
        Me.TableGridView.TabIndex = 2
        '
        'Rechercher_txt
        '
        Me.Rechercher_txt.Location = New System.Drawing.Point(15, 15)
        Me.Rechercher_txt.Name = "Rechercher_txt"
        Me.Rechercher_txt.Size = New System.Drawing.Size(520, 20)
        Me.Rechercher_txt.TabIndex = 1
        Me.Rechercher_txt.ToolTip = "Rechercher"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Rechercher_txt)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(10, 278)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(553, 48)
        Me.Panel1.TabIndex = 1
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'SelecteurForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(573, 336)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TableGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SelecteurForm"
        Me.Padding = New System.Windows.Forms.Padding(10)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Selectionner une ligne"
        CType(Me.TableGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rechercher_txt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Rechercher_txt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Timer1 As Timer
End Class
