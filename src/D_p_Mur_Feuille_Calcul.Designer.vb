<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dép_Mur_Feuille_Calcul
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

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LBL_paroi = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LBL_Rs = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LBL_ep = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LBL_U = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DGV_couches = New System.Windows.Forms.DataGridView()
        Me.Col_num = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col_typecomp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col_typemat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col_ep = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col_lambda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col_R = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        CType(Me.DGV_couches, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(56, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(664, 22)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Feuille de calcul"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(56, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(664, 29)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Calcul du coefficient de transmission surfacique d'un mur"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(86, 420)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Paroi :"
        '
        'LBL_paroi
        '
        Me.LBL_paroi.AutoSize = True
        Me.LBL_paroi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_paroi.Location = New System.Drawing.Point(220, 420)
        Me.LBL_paroi.Name = "LBL_paroi"
        Me.LBL_paroi.Size = New System.Drawing.Size(100, 13)
        Me.LBL_paroi.TabIndex = 4
        Me.LBL_paroi.Text = "paroi"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(86, 450)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Rsi + Rse ="
        '
        'LBL_Rs
        '
        Me.LBL_Rs.AutoSize = True
        Me.LBL_Rs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Rs.Location = New System.Drawing.Point(220, 450)
        Me.LBL_Rs.Name = "LBL_Rs"
        Me.LBL_Rs.Size = New System.Drawing.Size(30, 13)
        Me.LBL_Rs.TabIndex = 6
        Me.LBL_Rs.Text = "Rs"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(260, 450)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "m².K/W"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(86, 480)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(130, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Épaisseur totale :"
        '
        'LBL_ep
        '
        Me.LBL_ep.AutoSize = True
        Me.LBL_ep.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ep.Location = New System.Drawing.Point(220, 480)
        Me.LBL_ep.Name = "LBL_ep"
        Me.LBL_ep.Size = New System.Drawing.Size(40, 13)
        Me.LBL_ep.TabIndex = 9
        Me.LBL_ep.Text = "ep"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(86, 530)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(250, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "U = 1 / (Rsi + ΣR + Rse) :"
        '
        'LBL_U
        '
        Me.LBL_U.AutoSize = True
        Me.LBL_U.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_U.Location = New System.Drawing.Point(340, 530)
        Me.LBL_U.Name = "LBL_U"
        Me.LBL_U.Size = New System.Drawing.Size(40, 13)
        Me.LBL_U.TabIndex = 11
        Me.LBL_U.Text = "U"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(86, 676)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(317, 17)
        Me.Label23.TabIndex = 12
        Me.Label23.Text = "Conformément aux                                           de la"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(195, 676)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(168, 14)
        Me.Label22.TabIndex = 13
        Me.Label22.Text = "Règles Th-U (Fascicule 4/5)"
        Me.Label22.ForeColor = System.Drawing.SystemColors.Highlight
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(395, 676)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(254, 14)
        Me.Label24.TabIndex = 14
        Me.Label24.Text = "Réglementation Thermique 2005 (RT 2005)"
        Me.Label24.ForeColor = System.Drawing.SystemColors.Highlight
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(86, 695)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(49, 13)
        Me.Label26.TabIndex = 15
        Me.Label26.Text = "Société :"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(141, 695)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 13)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "Label16"
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(293, 695)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(204, 12)
        Me.Label84.TabIndex = 17
        Me.Label84.Text = "Date :"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(408, 695)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 13)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "Label15"
        '
        'DGV_couches
        '
        Me.DGV_couches.AllowUserToAddRows = False
        Me.DGV_couches.AllowUserToDeleteRows = False
        Me.DGV_couches.BackgroundColor = System.Drawing.Color.White
        Me.DGV_couches.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_couches.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Col_num, Me.Col_typecomp, Me.Col_typemat, Me.Col_ep, Me.Col_lambda, Me.Col_R})
        Me.DGV_couches.Location = New System.Drawing.Point(56, 80)
        Me.DGV_couches.Name = "DGV_couches"
        Me.DGV_couches.ReadOnly = True
        Me.DGV_couches.RowHeadersVisible = False
        Me.DGV_couches.Size = New System.Drawing.Size(664, 320)
        Me.DGV_couches.TabIndex = 19
        '
        'Col_num
        '
        Me.Col_num.HeaderText = "N°"
        Me.Col_num.Name = "Col_num"
        Me.Col_num.ReadOnly = True
        Me.Col_num.Width = 40
        '
        'Col_typecomp
        '
        Me.Col_typecomp.HeaderText = "Type de composant"
        Me.Col_typecomp.Name = "Col_typecomp"
        Me.Col_typecomp.ReadOnly = True
        Me.Col_typecomp.Width = 140
        '
        'Col_typemat
        '
        Me.Col_typemat.HeaderText = "Matériau"
        Me.Col_typemat.Name = "Col_typemat"
        Me.Col_typemat.ReadOnly = True
        Me.Col_typemat.Width = 170
        '
        'Col_ep
        '
        Me.Col_ep.HeaderText = "e (cm)"
        Me.Col_ep.Name = "Col_ep"
        Me.Col_ep.ReadOnly = True
        Me.Col_ep.Width = 70
        '
        'Col_lambda
        '
        Me.Col_lambda.HeaderText = "λ (W/m.K)"
        Me.Col_lambda.Name = "Col_lambda"
        Me.Col_lambda.ReadOnly = True
        Me.Col_lambda.Width = 80
        '
        'Col_R
        '
        Me.Col_R.HeaderText = "R"
        Me.Col_R.Name = "Col_R"
        Me.Col_R.ReadOnly = True
        Me.Col_R.Width = 160
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = Global.PrireNo.My.Resources.Resources.Imprimer
        Me.PictureBox2.Location = New System.Drawing.Point(12, 6)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(46, 39)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 20
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = Global.PrireNo.My.Resources.Resources.Icone_fermer
        Me.PictureBox1.Location = New System.Drawing.Point(64, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(46, 39)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 21
        Me.PictureBox1.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = Global.PrireNo.My.Resources.Resources.Logo_IUT1
        Me.PictureBox14.Location = New System.Drawing.Point(714, 6)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 22
        Me.PictureBox14.TabStop = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'Dép_Mur_Feuille_Calcul
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(776, 712)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.DGV_couches)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.LBL_U)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.LBL_ep)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LBL_Rs)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LBL_paroi)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Dép_Mur_Feuille_Calcul"
        Me.Text = "Feuille de calcul - Mur"
        CType(Me.DGV_couches, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LBL_paroi As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LBL_Rs As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LBL_ep As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LBL_U As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents DGV_couches As System.Windows.Forms.DataGridView
    Friend WithEvents Col_num As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Col_typecomp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Col_typemat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Col_ep As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Col_lambda As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Col_R As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
End Class
