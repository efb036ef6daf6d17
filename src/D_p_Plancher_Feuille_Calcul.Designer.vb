<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dép_Plancher_Feuille_Calcul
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dép_Plancher_Feuille_Calcul))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LBL_nombre = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LBL_cas = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LBL_config = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LBL_box1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LBL_box2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LBL_emur = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LBL_ep = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LBL_U = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.LBL_societe = New System.Windows.Forms.Label()
        Me.LBL_date = New System.Windows.Forms.Label()
        Me.DGV_couches = New System.Windows.Forms.DataGridView()
        Me.Col_num = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col_comp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col_mat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col_ep = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col_lambda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col_R = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        CType(Me.DGV_couches, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(116, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(544, 22)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Feuille de calcul"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(56, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(664, 29)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Calcul du coefficient de déperdition d'un plancher sur terre-plein"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(56, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Composition du plancher :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(56, 372)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Nombre de composants :"
        '
        'LBL_nombre
        '
        Me.LBL_nombre.AutoSize = True
        Me.LBL_nombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_nombre.Location = New System.Drawing.Point(260, 372)
        Me.LBL_nombre.Name = "LBL_nombre"
        Me.LBL_nombre.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(56, 396)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Cas :"
        '
        'LBL_cas
        '
        Me.LBL_cas.AutoSize = True
        Me.LBL_cas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_cas.Location = New System.Drawing.Point(260, 396)
        Me.LBL_cas.Name = "LBL_cas"
        Me.LBL_cas.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(56, 420)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Dimensions :"
        '
        'LBL_config
        '
        Me.LBL_config.AutoSize = True
        Me.LBL_config.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_config.Location = New System.Drawing.Point(260, 420)
        Me.LBL_config.Name = "LBL_config"
        Me.LBL_config.TabIndex = 8
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(56, 444)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 9
        '
        'LBL_box1
        '
        Me.LBL_box1.AutoSize = True
        Me.LBL_box1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_box1.Location = New System.Drawing.Point(260, 444)
        Me.LBL_box1.Name = "LBL_box1"
        Me.LBL_box1.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(56, 468)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 11
        '
        'LBL_box2
        '
        Me.LBL_box2.AutoSize = True
        Me.LBL_box2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_box2.Location = New System.Drawing.Point(260, 468)
        Me.LBL_box2.Name = "LBL_box2"
        Me.LBL_box2.TabIndex = 12
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(56, 492)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Epaisseur du mur extérieur :"
        '
        'LBL_emur
        '
        Me.LBL_emur.AutoSize = True
        Me.LBL_emur.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_emur.Location = New System.Drawing.Point(260, 492)
        Me.LBL_emur.Name = "LBL_emur"
        Me.LBL_emur.TabIndex = 14
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(56, 528)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "Epaisseur totale du plancher :"
        '
        'LBL_ep
        '
        Me.LBL_ep.AutoSize = True
        Me.LBL_ep.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ep.Location = New System.Drawing.Point(260, 528)
        Me.LBL_ep.Name = "LBL_ep"
        Me.LBL_ep.TabIndex = 16
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(56, 552)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "Coefficient de transmission surfacique :"
        '
        'LBL_U
        '
        Me.LBL_U.AutoSize = True
        Me.LBL_U.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_U.Location = New System.Drawing.Point(260, 552)
        Me.LBL_U.Name = "LBL_U"
        Me.LBL_U.TabIndex = 18
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(86, 695)
        Me.Label26.Name = "Label26"
        Me.Label26.TabIndex = 19
        Me.Label26.Text = "Société :"
        '
        'LBL_societe
        '
        Me.LBL_societe.AutoSize = True
        Me.LBL_societe.Location = New System.Drawing.Point(141, 695)
        Me.LBL_societe.Name = "LBL_societe"
        Me.LBL_societe.TabIndex = 20
        '
        'LBL_date
        '
        Me.LBL_date.AutoSize = True
        Me.LBL_date.Location = New System.Drawing.Point(408, 695)
        Me.LBL_date.Name = "LBL_date"
        Me.LBL_date.TabIndex = 21
        '
        'DGV_couches
        '
        Me.DGV_couches.AllowUserToAddRows = False
        Me.DGV_couches.AllowUserToDeleteRows = False
        Me.DGV_couches.BackgroundColor = System.Drawing.Color.White
        Me.DGV_couches.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_couches.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Col_num, Me.Col_comp, Me.Col_mat, Me.Col_ep, Me.Col_lambda, Me.Col_R})
        Me.DGV_couches.Location = New System.Drawing.Point(56, 98)
        Me.DGV_couches.Name = "DGV_couches"
        Me.DGV_couches.ReadOnly = True
        Me.DGV_couches.RowHeadersVisible = False
        Me.DGV_couches.Size = New System.Drawing.Size(664, 260)
        Me.DGV_couches.TabIndex = 22
        '
        'Col_num
        '
        Me.Col_num.HeaderText = "N°"
        Me.Col_num.Name = "Col_num"
        Me.Col_num.ReadOnly = True
        Me.Col_num.Width = 40
        '
        'Col_comp
        '
        Me.Col_comp.HeaderText = "Composant"
        Me.Col_comp.Name = "Col_comp"
        Me.Col_comp.ReadOnly = True
        Me.Col_comp.Width = 110
        '
        'Col_mat
        '
        Me.Col_mat.HeaderText = "Matériau"
        Me.Col_mat.Name = "Col_mat"
        Me.Col_mat.ReadOnly = True
        Me.Col_mat.Width = 180
        '
        'Col_ep
        '
        Me.Col_ep.HeaderText = "Epaisseur (cm)"
        Me.Col_ep.Name = "Col_ep"
        Me.Col_ep.ReadOnly = True
        Me.Col_ep.Width = 90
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
        Me.Col_R.HeaderText = "Résistance"
        Me.Col_R.Name = "Col_R"
        Me.Col_R.ReadOnly = True
        Me.Col_R.Width = 160
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = My.Resources.Icone_imprimer
        Me.PictureBox2.Location = New System.Drawing.Point(12, 6)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(46, 39)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Icone_fermer
        Me.PictureBox1.Location = New System.Drawing.Point(64, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(46, 39)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabStop = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'Dép_Plancher_Feuille_Calcul
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(776, 712)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.DGV_couches)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LBL_nombre)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LBL_cas)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LBL_config)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.LBL_box1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.LBL_box2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.LBL_emur)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.LBL_ep)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.LBL_U)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.LBL_societe)
        Me.Controls.Add(Me.LBL_date)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Dép_Plancher_Feuille_Calcul"
        Me.Text = "Feuille de calcul - Plancher"
        CType(Me.DGV_couches, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LBL_nombre As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LBL_cas As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LBL_config As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LBL_box1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LBL_box2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LBL_emur As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LBL_ep As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LBL_U As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents LBL_societe As System.Windows.Forms.Label
    Friend WithEvents LBL_date As System.Windows.Forms.Label
    Friend WithEvents DGV_couches As System.Windows.Forms.DataGridView
    Friend WithEvents Col_num As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Col_comp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Col_mat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Col_ep As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Col_lambda As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Col_R As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
End Class
