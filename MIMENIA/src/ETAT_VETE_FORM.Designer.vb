<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ETAT_VETE_FORM
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Date_Debut_Dt = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Date_Fin_Dt = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Numero_txt = New System.Windows.Forms.TextBox()
        Me.Actualiser_btn = New System.Windows.Forms.Button()
        Me.Etat_DataGridViewX = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Total_lbl = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.Etat_DataGridViewX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Date_Debut_Dt)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Date_Fin_Dt)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Numero_txt)
        Me.Panel1.Controls.Add(Me.Actualiser_btn)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1047, 44)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Du"
        '
        'Date_Debut_Dt
        '
        Me.Date_Debut_Dt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Date_Debut_Dt.Location = New System.Drawing.Point(35, 12)
        Me.Date_Debut_Dt.Name = "Date_Debut_Dt"
        Me.Date_Debut_Dt.Size = New System.Drawing.Size(103, 20)
        Me.Date_Debut_Dt.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(148, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Au"
        '
        'Date_Fin_Dt
        '
        Me.Date_Fin_Dt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Date_Fin_Dt.Location = New System.Drawing.Point(175, 12)
        Me.Date_Fin_Dt.Name = "Date_Fin_Dt"
        Me.Date_Fin_Dt.Size = New System.Drawing.Size(103, 20)
        Me.Date_Fin_Dt.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(290, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "N°"
        '
        'Numero_txt
        '
        Me.Numero_txt.Location = New System.Drawing.Point(315, 12)
        Me.Numero_txt.Name = "Numero_txt"
        Me.Numero_txt.Size = New System.Drawing.Size(142, 20)
        Me.Numero_txt.TabIndex = 3
        '
        'Actualiser_btn
        '
        Me.Actualiser_btn.Location = New System.Drawing.Point(470, 10)
        Me.Actualiser_btn.Name = "Actualiser_btn"
        Me.Actualiser_btn.Size = New System.Drawing.Size(100, 24)
        Me.Actualiser_btn.TabIndex = 4
        Me.Actualiser_btn.Text = "Actualiser"
        '
        'Etat_DataGridViewX
        '
        Me.Etat_DataGridViewX.AllowUserToAddRows = False
        Me.Etat_DataGridViewX.AllowUserToDeleteRows = False
        Me.Etat_DataGridViewX.BackgroundColor = System.Drawing.Color.White
        Me.Etat_DataGridViewX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Etat_DataGridViewX.Location = New System.Drawing.Point(0, 44)
        Me.Etat_DataGridViewX.Name = "Etat_DataGridViewX"
        Me.Etat_DataGridViewX.ReadOnly = True
        Me.Etat_DataGridViewX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Etat_DataGridViewX.Size = New System.Drawing.Size(1047, 494)
        Me.Etat_DataGridViewX.TabIndex = 5
        '
        'Total_lbl
        '
        Me.Total_lbl.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Total_lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Total_lbl.Location = New System.Drawing.Point(0, 538)
        Me.Total_lbl.Name = "Total_lbl"
        Me.Total_lbl.Size = New System.Drawing.Size(1047, 24)
        Me.Total_lbl.TabIndex = 6
        Me.Total_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ETAT_VETE_FORM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1047, 562)
        Me.Controls.Add(Me.Etat_DataGridViewX)
        Me.Controls.Add(Me.Total_lbl)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ETAT_VETE_FORM"
        Me.Text = "Etat des ventes"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Etat_DataGridViewX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Date_Debut_Dt As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Date_Fin_Dt As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Numero_txt As System.Windows.Forms.TextBox
    Friend WithEvents Actualiser_btn As System.Windows.Forms.Button
    Friend WithEvents Etat_DataGridViewX As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents Total_lbl As System.Windows.Forms.Label
End Class
