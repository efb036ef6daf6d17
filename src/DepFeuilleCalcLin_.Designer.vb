<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DepFeuilleCalcLiné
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DepFeuilleCalcLiné))
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LBL_epmur = New System.Windows.Forms.Label()
        Me.LBL_epPB = New System.Windows.Forms.Label()
        Me.LBL_Ris = New System.Windows.Forms.Label()
        Me.LBL_d = New System.Windows.Forms.Label()
        Me.LBL_PB = New System.Windows.Forms.Label()
        Me.LBL_mur = New System.Windows.Forms.Label()
        Me.LBL_type = New System.Windows.Forms.Label()
        Me.PB_Feuille = New System.Windows.Forms.PictureBox()
        Me.PB_min = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LBL_creux = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LBL_psi = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        CType(Me.PB_Feuille, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(136, 694)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(0, 15)
        Me.Label25.TabIndex = 441
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(86, 695)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(49, 13)
        Me.Label26.TabIndex = 440
        Me.Label26.Text = "Société :"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(511, 695)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(200, 13)
        Me.Label82.TabIndex = 439
        Me.Label82.Text = "Calcul effectué par le logiciel Pro'Fluid 44"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label24.Location = New System.Drawing.Point(395, 676)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(254, 14)
        Me.Label24.TabIndex = 437
        Me.Label24.Text = "Réglementation Thermique 2005 (RT 2005)"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label22.Location = New System.Drawing.Point(195, 676)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(168, 14)
        Me.Label22.TabIndex = 436
        Me.Label22.Text = "Règles Th-U (Fascicule 4/5)"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(86, 676)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(317, 17)
        Me.Label23.TabIndex = 435
        Me.Label23.Text = "Conformément aux                                           de la"
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(293, 695)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(204, 12)
        Me.Label84.TabIndex = 438
        Me.Label84.Text = "Date :"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(56, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(594, 29)
        Me.Label2.TabIndex = 432
        Me.Label2.Text = "Calcul du coefficient de déperdition linéique"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(56, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(594, 22)
        Me.Label1.TabIndex = 431
        Me.Label1.Text = "Feuille de calcul" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_epmur
        '
        Me.LBL_epmur.AutoSize = True
        Me.LBL_epmur.Location = New System.Drawing.Point(596, 526)
        Me.LBL_epmur.Name = "LBL_epmur"
        Me.LBL_epmur.Size = New System.Drawing.Size(36, 13)
        Me.LBL_epmur.TabIndex = 505
        Me.LBL_epmur.Text = "epmur"
        '
        'LBL_epPB
        '
        Me.LBL_epPB.AutoSize = True
        Me.LBL_epPB.Location = New System.Drawing.Point(612, 560)
        Me.LBL_epPB.Name = "LBL_epPB"
        Me.LBL_epPB.Size = New System.Drawing.Size(33, 13)
        Me.LBL_epPB.TabIndex = 506
        Me.LBL_epPB.Text = "epPB"
        '
        'LBL_Ris
        '
        Me.LBL_Ris.AutoSize = True
        Me.LBL_Ris.Location = New System.Drawing.Point(615, 592)
        Me.LBL_Ris.Name = "LBL_Ris"
        Me.LBL_Ris.Size = New System.Drawing.Size(22, 13)
        Me.LBL_Ris.TabIndex = 507
        Me.LBL_Ris.Text = "Ris"
        '
        'LBL_d
        '
        Me.LBL_d.AutoSize = True
        Me.LBL_d.Location = New System.Drawing.Point(580, 623)
        Me.LBL_d.Name = "LBL_d"
        Me.LBL_d.Size = New System.Drawing.Size(13, 13)
        Me.LBL_d.TabIndex = 508
        Me.LBL_d.Text = "d"
        '
        'LBL_PB
        '
        Me.LBL_PB.AutoSize = True
        Me.LBL_PB.Location = New System.Drawing.Point(361, 592)
        Me.LBL_PB.Name = "LBL_PB"
        Me.LBL_PB.Size = New System.Drawing.Size(21, 13)
        Me.LBL_PB.TabIndex = 509
        Me.LBL_PB.Text = "PB"
        '
        'LBL_mur
        '
        Me.LBL_mur.AutoSize = True
        Me.LBL_mur.Location = New System.Drawing.Point(339, 560)
        Me.LBL_mur.Name = "LBL_mur"
        Me.LBL_mur.Size = New System.Drawing.Size(24, 13)
        Me.LBL_mur.TabIndex = 510
        Me.LBL_mur.Text = "mur"
        '
        'LBL_type
        '
        Me.LBL_type.AutoSize = True
        Me.LBL_type.Location = New System.Drawing.Point(348, 526)
        Me.LBL_type.Name = "LBL_type"
        Me.LBL_type.Size = New System.Drawing.Size(27, 13)
        Me.LBL_type.TabIndex = 513
        Me.LBL_type.Text = "type"
        '
        'PB_Feuille
        '
        Me.PB_Feuille.Location = New System.Drawing.Point(127, 61)
        Me.PB_Feuille.Name = "PB_Feuille"
        Me.PB_Feuille.Size = New System.Drawing.Size(496, 451)
        Me.PB_Feuille.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_Feuille.TabIndex = 514
        Me.PB_Feuille.TabStop = False
        '
        'PB_min
        '
        Me.PB_min.Location = New System.Drawing.Point(83, 516)
        Me.PB_min.Name = "PB_min"
        Me.PB_min.Size = New System.Drawing.Size(144, 120)
        Me.PB_min.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_min.TabIndex = 504
        Me.PB_min.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(12, 6)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(46, 39)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 503
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(64, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(46, 39)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 502
        Me.PictureBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(265, 526)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 13)
        Me.Label3.TabIndex = 517
        Me.Label3.Text = "type de liaison :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(265, 560)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 13)
        Me.Label4.TabIndex = 516
        Me.Label4.Text = "type de mur :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(265, 592)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(92, 13)
        Me.Label5.TabIndex = 515
        Me.Label5.Text = "type de plancher :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(497, 526)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(93, 13)
        Me.Label6.TabIndex = 520
        Me.Label6.Text = "épaisseur du mur :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(497, 560)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(117, 13)
        Me.Label7.TabIndex = 519
        Me.Label7.Text = "épaisseur du plancher :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(497, 592)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(113, 13)
        Me.Label8.TabIndex = 518
        Me.Label8.Text = "résistance de l'isolant :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(531, 623)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(43, 13)
        Me.Label9.TabIndex = 521
        Me.Label9.Text = "d (>0)  :"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(611, 623)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(21, 13)
        Me.Label10.TabIndex = 523
        Me.Label10.Text = "cm"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(649, 592)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(44, 13)
        Me.Label11.TabIndex = 522
        Me.Label11.Text = "m².K/W"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(649, 560)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(21, 13)
        Me.Label12.TabIndex = 524
        Me.Label12.Text = "cm"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(638, 526)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(21, 13)
        Me.Label13.TabIndex = 525
        Me.Label13.Text = "cm"
        '
        'LBL_creux
        '
        Me.LBL_creux.AutoSize = True
        Me.LBL_creux.Location = New System.Drawing.Point(276, 623)
        Me.LBL_creux.Name = "LBL_creux"
        Me.LBL_creux.Size = New System.Drawing.Size(121, 13)
        Me.LBL_creux.TabIndex = 526
        Me.LBL_creux.Text = "Les parois sont creuses."
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(293, 649)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(200, 13)
        Me.Label14.TabIndex = 527
        Me.Label14.Text = "coefficient de déperdition linéique :   Ψ = "
        '
        'LBL_psi
        '
        Me.LBL_psi.AutoSize = True
        Me.LBL_psi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_psi.Location = New System.Drawing.Point(497, 649)
        Me.LBL_psi.Name = "LBL_psi"
        Me.LBL_psi.Size = New System.Drawing.Size(23, 13)
        Me.LBL_psi.TabIndex = 528
        Me.LBL_psi.Text = "PB"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(408, 695)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 13)
        Me.Label15.TabIndex = 529
        Me.Label15.Text = "Label15"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(141, 695)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 13)
        Me.Label16.TabIndex = 530
        Me.Label16.Text = "Label16"
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = My.Resources.Logo_IUT1
        Me.PictureBox14.Location = New System.Drawing.Point(714, 6)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 531
        Me.PictureBox14.TabStop = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'DepFeuilleCalcLiné
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(776, 712)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.LBL_psi)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.LBL_creux)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PB_Feuille)
        Me.Controls.Add(Me.LBL_type)
        Me.Controls.Add(Me.LBL_mur)
        Me.Controls.Add(Me.LBL_PB)
        Me.Controls.Add(Me.LBL_d)
        Me.Controls.Add(Me.LBL_Ris)
        Me.Controls.Add(Me.LBL_epPB)
        Me.Controls.Add(Me.LBL_epmur)
        Me.Controls.Add(Me.PB_min)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DepFeuilleCalcLiné"
        Me.Text = "Pro' fluid 44"
        CType(Me.PB_Feuille, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_min As System.Windows.Forms.PictureBox
    Friend WithEvents LBL_epmur As System.Windows.Forms.Label
    Friend WithEvents LBL_epPB As System.Windows.Forms.Label
    Friend WithEvents LBL_Ris As System.Windows.Forms.Label
    Friend WithEvents LBL_d As System.Windows.Forms.Label
    Friend WithEvents LBL_PB As System.Windows.Forms.Label
    Friend WithEvents LBL_mur As System.Windows.Forms.Label
    Friend WithEvents LBL_type As System.Windows.Forms.Label
    Friend WithEvents PB_Feuille As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LBL_creux As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LBL_psi As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
End Class
