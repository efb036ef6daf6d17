<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DepBibli_Plafond
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DepBibli_Plafond))
        Me.BT_Réinitialiser = New System.Windows.Forms.Button()
        Me.BT_DOWN = New System.Windows.Forms.Button()
        Me.BT_UP = New System.Windows.Forms.Button()
        Me.BT_retour = New System.Windows.Forms.Button()
        Me.BT_Iso = New System.Windows.Forms.Button()
        Me.BT_Dalle = New System.Windows.Forms.Button()
        Me.BT_Parement = New System.Windows.Forms.Button()
        Me.BT_MAJ_MAT = New System.Windows.Forms.Button()
        Me.LBL_Epbase = New System.Windows.Forms.Label()
        Me.BT_SUPPRM_MAT = New System.Windows.Forms.Button()
        Me.LBL_description = New System.Windows.Forms.Label()
        Me.LBL_lambda = New System.Windows.Forms.Label()
        Me.LBL_nom = New System.Windows.Forms.Label()
        Me.LBL_typemat = New System.Windows.Forms.Label()
        Me.LB_ListMatériau = New System.Windows.Forms.ListBox()
        Me.BT_NOUVEAU_MAT = New System.Windows.Forms.Button()
        Me.BT_Revet = New System.Windows.Forms.Button()
        Me.Label_7 = New System.Windows.Forms.Label()
        Me.Label_6 = New System.Windows.Forms.Label()
        Me.Label_4 = New System.Windows.Forms.Label()
        Me.Label_5 = New System.Windows.Forms.Label()
        Me.Label_3 = New System.Windows.Forms.Label()
        Me.Label_2 = New System.Windows.Forms.Label()
        Me.Label_1 = New System.Windows.Forms.Label()
        Me.LBL_titre = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PB_mat = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_mat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BT_Réinitialiser
        '
        Me.BT_Réinitialiser.Location = New System.Drawing.Point(154, 319)
        Me.BT_Réinitialiser.Name = "BT_Réinitialiser"
        Me.BT_Réinitialiser.Size = New System.Drawing.Size(122, 30)
        Me.BT_Réinitialiser.TabIndex = 40
        Me.BT_Réinitialiser.Text = "réinitialiser la liste"
        Me.BT_Réinitialiser.UseVisualStyleBackColor = True
        '
        'BT_DOWN
        '
        Me.BT_DOWN.BackgroundImage = My.Resources.Resources.fleche_bas
        Me.BT_DOWN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BT_DOWN.Location = New System.Drawing.Point(21, 235)
        Me.BT_DOWN.Name = "BT_DOWN"
        Me.BT_DOWN.Size = New System.Drawing.Size(30, 30)
        Me.BT_DOWN.TabIndex = 39
        Me.BT_DOWN.UseVisualStyleBackColor = True
        '
        'BT_UP
        '
        Me.BT_UP.BackgroundImage = My.Resources.Resources.fleche_haut
        Me.BT_UP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BT_UP.Location = New System.Drawing.Point(21, 199)
        Me.BT_UP.Name = "BT_UP"
        Me.BT_UP.Size = New System.Drawing.Size(30, 30)
        Me.BT_UP.TabIndex = 38
        Me.BT_UP.UseVisualStyleBackColor = True
        '
        'BT_retour
        '
        Me.BT_retour.Location = New System.Drawing.Point(620, 61)
        Me.BT_retour.Name = "BT_retour"
        Me.BT_retour.Size = New System.Drawing.Size(105, 24)
        Me.BT_retour.TabIndex = 36
        Me.BT_retour.Text = "retour"
        Me.BT_retour.UseVisualStyleBackColor = True
        '
        'BT_Iso
        '
        Me.BT_Iso.Location = New System.Drawing.Point(433, 187)
        Me.BT_Iso.Name = "BT_Iso"
        Me.BT_Iso.Size = New System.Drawing.Size(105, 40)
        Me.BT_Iso.TabIndex = 35
        Me.BT_Iso.Text = "Isolation"
        Me.BT_Iso.UseVisualStyleBackColor = True
        '
        'BT_Dalle
        '
        Me.BT_Dalle.Location = New System.Drawing.Point(300, 187)
        Me.BT_Dalle.Name = "BT_Dalle"
        Me.BT_Dalle.Size = New System.Drawing.Size(111, 40)
        Me.BT_Dalle.TabIndex = 34
        Me.BT_Dalle.Text = "Dalle Plafond"
        Me.BT_Dalle.UseVisualStyleBackColor = True
        '
        'BT_Parement
        '
        Me.BT_Parement.Location = New System.Drawing.Point(156, 187)
        Me.BT_Parement.Name = "BT_Parement"
        Me.BT_Parement.Size = New System.Drawing.Size(120, 40)
        Me.BT_Parement.TabIndex = 33
        Me.BT_Parement.Text = "Parement Intérieur"
        Me.BT_Parement.UseVisualStyleBackColor = True
        '
        'BT_MAJ_MAT
        '
        Me.BT_MAJ_MAT.Location = New System.Drawing.Point(470, 359)
        Me.BT_MAJ_MAT.Name = "BT_MAJ_MAT"
        Me.BT_MAJ_MAT.Size = New System.Drawing.Size(122, 30)
        Me.BT_MAJ_MAT.TabIndex = 32
        Me.BT_MAJ_MAT.Text = "modifier ce matériau"
        Me.BT_MAJ_MAT.UseVisualStyleBackColor = True
        '
        'LBL_Epbase
        '
        Me.LBL_Epbase.AutoSize = True
        Me.LBL_Epbase.Location = New System.Drawing.Point(538, 228)
        Me.LBL_Epbase.Name = "LBL_Epbase"
        Me.LBL_Epbase.Size = New System.Drawing.Size(39, 13)
        Me.LBL_Epbase.TabIndex = 31
        Me.LBL_Epbase.Text = "Label3"
        '
        'BT_SUPPRM_MAT
        '
        Me.BT_SUPPRM_MAT.Location = New System.Drawing.Point(342, 359)
        Me.BT_SUPPRM_MAT.Name = "BT_SUPPRM_MAT"
        Me.BT_SUPPRM_MAT.Size = New System.Drawing.Size(122, 30)
        Me.BT_SUPPRM_MAT.TabIndex = 30
        Me.BT_SUPPRM_MAT.Text = "supprimer ce matériau"
        Me.BT_SUPPRM_MAT.UseVisualStyleBackColor = True
        '
        'LBL_description
        '
        Me.LBL_description.AutoSize = True
        Me.LBL_description.Location = New System.Drawing.Point(538, 263)
        Me.LBL_description.Name = "LBL_description"
        Me.LBL_description.Size = New System.Drawing.Size(39, 13)
        Me.LBL_description.TabIndex = 29
        Me.LBL_description.Text = "Label3"
        '
        'LBL_lambda
        '
        Me.LBL_lambda.AutoSize = True
        Me.LBL_lambda.Location = New System.Drawing.Point(538, 201)
        Me.LBL_lambda.Name = "LBL_lambda"
        Me.LBL_lambda.Size = New System.Drawing.Size(39, 13)
        Me.LBL_lambda.TabIndex = 28
        Me.LBL_lambda.Text = "Label3"
        '
        'LBL_nom
        '
        Me.LBL_nom.AutoSize = True
        Me.LBL_nom.Location = New System.Drawing.Point(538, 178)
        Me.LBL_nom.Name = "LBL_nom"
        Me.LBL_nom.Size = New System.Drawing.Size(39, 13)
        Me.LBL_nom.TabIndex = 27
        Me.LBL_nom.Text = "Label2"
        '
        'LBL_typemat
        '
        Me.LBL_typemat.AutoSize = True
        Me.LBL_typemat.Location = New System.Drawing.Point(538, 153)
        Me.LBL_typemat.Name = "LBL_typemat"
        Me.LBL_typemat.Size = New System.Drawing.Size(39, 13)
        Me.LBL_typemat.TabIndex = 26
        Me.LBL_typemat.Text = "Label1"
        '
        'LB_ListMatériau
        '
        Me.LB_ListMatériau.FormattingEnabled = True
        Me.LB_ListMatériau.Location = New System.Drawing.Point(63, 157)
        Me.LB_ListMatériau.Name = "LB_ListMatériau"
        Me.LB_ListMatériau.Size = New System.Drawing.Size(307, 147)
        Me.LB_ListMatériau.TabIndex = 25
        '
        'BT_NOUVEAU_MAT
        '
        Me.BT_NOUVEAU_MAT.Location = New System.Drawing.Point(596, 359)
        Me.BT_NOUVEAU_MAT.Name = "BT_NOUVEAU_MAT"
        Me.BT_NOUVEAU_MAT.Size = New System.Drawing.Size(139, 30)
        Me.BT_NOUVEAU_MAT.TabIndex = 24
        Me.BT_NOUVEAU_MAT.Text = "Ajouter un matériau"
        Me.BT_NOUVEAU_MAT.UseVisualStyleBackColor = True
        '
        'BT_Revet
        '
        Me.BT_Revet.Location = New System.Drawing.Point(565, 187)
        Me.BT_Revet.Name = "BT_Revet"
        Me.BT_Revet.Size = New System.Drawing.Size(105, 40)
        Me.BT_Revet.TabIndex = 43
        Me.BT_Revet.Text = "Revêtement"
        Me.BT_Revet.UseVisualStyleBackColor = True
        '
        'Label_7
        '
        Me.Label_7.AutoSize = True
        Me.Label_7.Location = New System.Drawing.Point(595, 228)
        Me.Label_7.Name = "Label_7"
        Me.Label_7.Size = New System.Drawing.Size(21, 13)
        Me.Label_7.TabIndex = 92
        Me.Label_7.Text = "cm"
        '
        'Label_6
        '
        Me.Label_6.AutoSize = True
        Me.Label_6.Location = New System.Drawing.Point(595, 201)
        Me.Label_6.Name = "Label_6"
        Me.Label_6.Size = New System.Drawing.Size(47, 13)
        Me.Label_6.TabIndex = 91
        Me.Label_6.Text = "W/(m.K)"
        '
        'Label_4
        '
        Me.Label_4.AutoSize = True
        Me.Label_4.Location = New System.Drawing.Point(436, 228)
        Me.Label_4.Name = "Label_4"
        Me.Label_4.Size = New System.Drawing.Size(100, 13)
        Me.Label_4.TabIndex = 90
        Me.Label_4.Text = "Epaisseur de base :"
        '
        'Label_5
        '
        Me.Label_5.AutoSize = True
        Me.Label_5.Location = New System.Drawing.Point(436, 263)
        Me.Label_5.Name = "Label_5"
        Me.Label_5.Size = New System.Drawing.Size(60, 13)
        Me.Label_5.TabIndex = 89
        Me.Label_5.Text = "Description"
        '
        'Label_3
        '
        Me.Label_3.AutoSize = True
        Me.Label_3.Location = New System.Drawing.Point(436, 201)
        Me.Label_3.Name = "Label_3"
        Me.Label_3.Size = New System.Drawing.Size(72, 13)
        Me.Label_3.TabIndex = 88
        Me.Label_3.Text = "Conductivité :"
        '
        'Label_2
        '
        Me.Label_2.AutoSize = True
        Me.Label_2.Location = New System.Drawing.Point(436, 178)
        Me.Label_2.Name = "Label_2"
        Me.Label_2.Size = New System.Drawing.Size(35, 13)
        Me.Label_2.TabIndex = 87
        Me.Label_2.Text = "Nom :"
        '
        'Label_1
        '
        Me.Label_1.AutoSize = True
        Me.Label_1.Location = New System.Drawing.Point(436, 153)
        Me.Label_1.Name = "Label_1"
        Me.Label_1.Size = New System.Drawing.Size(95, 13)
        Me.Label_1.TabIndex = 86
        Me.Label_1.Text = "Type de matériau :"
        '
        'LBL_titre
        '
        Me.LBL_titre.AutoSize = True
        Me.LBL_titre.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_titre.Location = New System.Drawing.Point(164, 127)
        Me.LBL_titre.Name = "LBL_titre"
        Me.LBL_titre.Size = New System.Drawing.Size(486, 25)
        Me.LBL_titre.TabIndex = 96
        Me.LBL_titre.Text = "Sélectionnez la bibliothèque que vous voulez modifier :"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox4.Image = My.Resources.Resources.Icone_fermer
        Me.PictureBox4.Location = New System.Drawing.Point(21, 12)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 97
        Me.PictureBox4.TabStop = False
        '
        'PB_mat
        '
        Me.PB_mat.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PB_mat.Location = New System.Drawing.Point(674, 130)
        Me.PB_mat.Name = "PB_mat"
        Me.PB_mat.Size = New System.Drawing.Size(22, 152)
        Me.PB_mat.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_mat.TabIndex = 37
        Me.PB_mat.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Bouton_calculer_petit
        Me.PictureBox1.Location = New System.Drawing.Point(614, 55)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(117, 36)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 93
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Bouton_calculer_grand
        Me.PictureBox2.Location = New System.Drawing.Point(326, 348)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(427, 52)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 94
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.Bouton_calculer_grand
        Me.PictureBox3.Location = New System.Drawing.Point(143, 182)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(542, 52)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 95
        Me.PictureBox3.TabStop = False
        '
        'DepBibli_Plafond
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(842, 450)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.LBL_titre)
        Me.Controls.Add(Me.Label_7)
        Me.Controls.Add(Me.Label_6)
        Me.Controls.Add(Me.Label_4)
        Me.Controls.Add(Me.Label_5)
        Me.Controls.Add(Me.Label_3)
        Me.Controls.Add(Me.Label_2)
        Me.Controls.Add(Me.Label_1)
        Me.Controls.Add(Me.BT_Revet)
        Me.Controls.Add(Me.BT_Réinitialiser)
        Me.Controls.Add(Me.BT_DOWN)
        Me.Controls.Add(Me.BT_UP)
        Me.Controls.Add(Me.PB_mat)
        Me.Controls.Add(Me.BT_retour)
        Me.Controls.Add(Me.BT_Iso)
        Me.Controls.Add(Me.BT_Dalle)
        Me.Controls.Add(Me.BT_Parement)
        Me.Controls.Add(Me.BT_MAJ_MAT)
        Me.Controls.Add(Me.LBL_Epbase)
        Me.Controls.Add(Me.BT_SUPPRM_MAT)
        Me.Controls.Add(Me.LBL_description)
        Me.Controls.Add(Me.LBL_lambda)
        Me.Controls.Add(Me.LBL_nom)
        Me.Controls.Add(Me.LBL_typemat)
        Me.Controls.Add(Me.LB_ListMatériau)
        Me.Controls.Add(Me.BT_NOUVEAU_MAT)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DepBibli_Plafond"
        Me.Text = "Melrirel"
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_mat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BT_Réinitialiser As System.Windows.Forms.Button
    Friend WithEvents BT_DOWN As System.Windows.Forms.Button
    Friend WithEvents BT_UP As System.Windows.Forms.Button
    Friend WithEvents PB_mat As System.Windows.Forms.PictureBox
    Friend WithEvents BT_retour As System.Windows.Forms.Button
    Friend WithEvents BT_Iso As System.Windows.Forms.Button
    Friend WithEvents BT_Dalle As System.Windows.Forms.Button
    Friend WithEvents BT_Parement As System.Windows.Forms.Button
    Friend WithEvents BT_MAJ_MAT As System.Windows.Forms.Button
    Friend WithEvents LBL_Epbase As System.Windows.Forms.Label
    Friend WithEvents BT_SUPPRM_MAT As System.Windows.Forms.Button
    Friend WithEvents LBL_description As System.Windows.Forms.Label
    Friend WithEvents LBL_lambda As System.Windows.Forms.Label
    Friend WithEvents LBL_nom As System.Windows.Forms.Label
    Friend WithEvents LBL_typemat As System.Windows.Forms.Label
    Friend WithEvents LB_ListMatériau As System.Windows.Forms.ListBox
    Friend WithEvents BT_NOUVEAU_MAT As System.Windows.Forms.Button
    Friend WithEvents BT_Revet As System.Windows.Forms.Button
    Friend WithEvents Label_7 As System.Windows.Forms.Label
    Friend WithEvents Label_6 As System.Windows.Forms.Label
    Friend WithEvents Label_4 As System.Windows.Forms.Label
    Friend WithEvents Label_5 As System.Windows.Forms.Label
    Friend WithEvents Label_3 As System.Windows.Forms.Label
    Friend WithEvents Label_2 As System.Windows.Forms.Label
    Friend WithEvents Label_1 As System.Windows.Forms.Label
    Friend WithEvents LBL_titre As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
End Class
