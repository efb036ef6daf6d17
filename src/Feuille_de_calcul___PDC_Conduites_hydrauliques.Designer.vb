<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Feuille_de_calcul___PDC_Conduites_hydrauliques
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
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LBL_societe = New System.Windows.Forms.Label()
        Me.LBL_date = New System.Windows.Forms.Label()
        Me.LBL_debit = New System.Windows.Forms.Label()
        Me.LBL_vitesse = New System.Windows.Forms.Label()
        Me.LBL_conduite = New System.Windows.Forms.Label()
        Me.LBL_dimensions = New System.Windows.Forms.Label()
        Me.LBL_longueur = New System.Windows.Forms.Label()
        Me.LBL_lineaire = New System.Windows.Forms.Label()
        Me.LBL_singularites = New System.Windows.Forms.Label()
        Me.LBL_zeta = New System.Windows.Forms.Label()
        Me.LBL_singuliere = New System.Windows.Forms.Label()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox6
        '
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox6.Image = Global.PrireNo.My.Resources.Resources.Icone_fermer
        Me.PictureBox6.Location = New System.Drawing.Point(64, 13)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(46, 39)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 154
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Image = Global.PrireNo.My.Resources.Resources.Icone_imprimer
        Me.PictureBox5.Location = New System.Drawing.Point(12, 13)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(46, 39)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 153
        Me.PictureBox5.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.PrireNo.My.Resources.Resources.Feuille_de_calcul_pdc
        Me.PictureBox1.Location = New System.Drawing.Point(540, 120)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(380, 330)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 155
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(918, 31)
        Me.Label2.TabIndex = 152
        Me.Label2.Text = "Dimensionnement et pertes de charges d'une conduite aéraulique"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(918, 24)
        Me.Label1.TabIndex = 151
        Me.Label1.Text = "Feuille de calcul"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_societe
        '
        Me.LBL_societe.Location = New System.Drawing.Point(700, 70)
        Me.LBL_societe.Name = "LBL_societe"
        Me.LBL_societe.Size = New System.Drawing.Size(230, 20)
        Me.LBL_societe.TabIndex = 156
        Me.LBL_societe.Text = "Société"
        '
        'LBL_date
        '
        Me.LBL_date.Location = New System.Drawing.Point(700, 90)
        Me.LBL_date.Name = "LBL_date"
        Me.LBL_date.Size = New System.Drawing.Size(230, 20)
        Me.LBL_date.TabIndex = 157
        Me.LBL_date.Text = "Le"
        '
        'LBL_debit
        '
        Me.LBL_debit.Location = New System.Drawing.Point(40, 100)
        Me.LBL_debit.Name = "LBL_debit"
        Me.LBL_debit.Size = New System.Drawing.Size(480, 20)
        Me.LBL_debit.TabIndex = 158
        Me.LBL_debit.Text = "Débit ="
        '
        'LBL_vitesse
        '
        Me.LBL_vitesse.Location = New System.Drawing.Point(40, 125)
        Me.LBL_vitesse.Name = "LBL_vitesse"
        Me.LBL_vitesse.Size = New System.Drawing.Size(480, 20)
        Me.LBL_vitesse.TabIndex = 159
        Me.LBL_vitesse.Text = "Vitesse de l'air imposée ="
        '
        'LBL_conduite
        '
        Me.LBL_conduite.Location = New System.Drawing.Point(40, 150)
        Me.LBL_conduite.Name = "LBL_conduite"
        Me.LBL_conduite.Size = New System.Drawing.Size(480, 20)
        Me.LBL_conduite.TabIndex = 160
        Me.LBL_conduite.Text = "Conduite"
        '
        'LBL_dimensions
        '
        Me.LBL_dimensions.Location = New System.Drawing.Point(40, 175)
        Me.LBL_dimensions.Name = "LBL_dimensions"
        Me.LBL_dimensions.Size = New System.Drawing.Size(480, 20)
        Me.LBL_dimensions.TabIndex = 161
        Me.LBL_dimensions.Text = "DN ="
        '
        'LBL_longueur
        '
        Me.LBL_longueur.Location = New System.Drawing.Point(40, 200)
        Me.LBL_longueur.Name = "LBL_longueur"
        Me.LBL_longueur.Size = New System.Drawing.Size(480, 20)
        Me.LBL_longueur.TabIndex = 162
        Me.LBL_longueur.Text = "Longueur de la canalisation ="
        '
        'LBL_lineaire
        '
        Me.LBL_lineaire.Location = New System.Drawing.Point(40, 225)
        Me.LBL_lineaire.Name = "LBL_lineaire"
        Me.LBL_lineaire.Size = New System.Drawing.Size(480, 20)
        Me.LBL_lineaire.TabIndex = 163
        Me.LBL_lineaire.Text = "Pertes de charges linéaires ="
        '
        'LBL_singularites
        '
        Me.LBL_singularites.Location = New System.Drawing.Point(40, 260)
        Me.LBL_singularites.Name = "LBL_singularites"
        Me.LBL_singularites.Size = New System.Drawing.Size(480, 130)
        Me.LBL_singularites.TabIndex = 164
        Me.LBL_singularites.Text = "Singularités"
        '
        'LBL_zeta
        '
        Me.LBL_zeta.Location = New System.Drawing.Point(40, 400)
        Me.LBL_zeta.Name = "LBL_zeta"
        Me.LBL_zeta.Size = New System.Drawing.Size(480, 20)
        Me.LBL_zeta.TabIndex = 165
        Me.LBL_zeta.Text = "Somme des coefficients ζ ="
        '
        'LBL_singuliere
        '
        Me.LBL_singuliere.Location = New System.Drawing.Point(40, 425)
        Me.LBL_singuliere.Name = "LBL_singuliere"
        Me.LBL_singuliere.Size = New System.Drawing.Size(480, 20)
        Me.LBL_singuliere.TabIndex = 166
        Me.LBL_singuliere.Text = "Pertes de charges singulières ="
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'Feuille_de_calcul___PDC_Conduites_hydrauliques
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(942, 480)
        Me.Controls.Add(Me.LBL_societe)
        Me.Controls.Add(Me.LBL_date)
        Me.Controls.Add(Me.LBL_debit)
        Me.Controls.Add(Me.LBL_vitesse)
        Me.Controls.Add(Me.LBL_conduite)
        Me.Controls.Add(Me.LBL_dimensions)
        Me.Controls.Add(Me.LBL_longueur)
        Me.Controls.Add(Me.LBL_lineaire)
        Me.Controls.Add(Me.LBL_singularites)
        Me.Controls.Add(Me.LBL_zeta)
        Me.Controls.Add(Me.LBL_singuliere)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Feuille_de_calcul___PDC_Conduites_hydrauliques"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Feuille de calcul"
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LBL_societe As System.Windows.Forms.Label
    Friend WithEvents LBL_date As System.Windows.Forms.Label
    Friend WithEvents LBL_debit As System.Windows.Forms.Label
    Friend WithEvents LBL_vitesse As System.Windows.Forms.Label
    Friend WithEvents LBL_conduite As System.Windows.Forms.Label
    Friend WithEvents LBL_dimensions As System.Windows.Forms.Label
    Friend WithEvents LBL_longueur As System.Windows.Forms.Label
    Friend WithEvents LBL_lineaire As System.Windows.Forms.Label
    Friend WithEvents LBL_singularites As System.Windows.Forms.Label
    Friend WithEvents LBL_zeta As System.Windows.Forms.Label
    Friend WithEvents LBL_singuliere As System.Windows.Forms.Label
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
End Class
