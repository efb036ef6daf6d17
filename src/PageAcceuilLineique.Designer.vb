Partial Public Class PageAcceuilLineique
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PageAcceuilLineique))
        Me.LB_psi_unit = New System.Windows.Forms.Label()
        Me.LB_d_unit = New System.Windows.Forms.Label()
        Me.LB_ePB_unit = New System.Windows.Forms.Label()
        Me.LB_emur_unit = New System.Windows.Forms.Label()
        Me.LB_ris_unit = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.LB_d_OK1 = New System.Windows.Forms.Label()
        Me.TB_d = New System.Windows.Forms.TextBox()
        Me.LB_d_text = New System.Windows.Forms.Label()
        Me.LB_d = New System.Windows.Forms.Label()
        Me.LB_epmur_OK2 = New System.Windows.Forms.Label()
        Me.LB_epPB_OK2 = New System.Windows.Forms.Label()
        Me.LB_Ris_OK2 = New System.Windows.Forms.Label()
        Me.LB_Ris_text2 = New System.Windows.Forms.Label()
        Me.LB_Ris_text1 = New System.Windows.Forms.Label()
        Me.RB_plein = New System.Windows.Forms.RadioButton()
        Me.LB_emur_text2 = New System.Windows.Forms.Label()
        Me.LB_emur_text1 = New System.Windows.Forms.Label()
        Me.LB_ePB_text = New System.Windows.Forms.Label()
        Me.LB_Ris_OK1 = New System.Windows.Forms.Label()
        Me.RB_creux = New System.Windows.Forms.RadioButton()
        Me.LB_epmur_OK1 = New System.Windows.Forms.Label()
        Me.LB_epPB_OK1 = New System.Windows.Forms.Label()
        Me.LB_comb = New System.Windows.Forms.Label()
        Me.LB_mur = New System.Windows.Forms.Label()
        Me.TB_psi = New System.Windows.Forms.TextBox()
        Me.TB_Ris = New System.Windows.Forms.TextBox()
        Me.TB_emur = New System.Windows.Forms.TextBox()
        Me.TB_ePB = New System.Windows.Forms.TextBox()
        Me.LB_Ris = New System.Windows.Forms.Label()
        Me.LB_ePB = New System.Windows.Forms.Label()
        Me.LB_emur = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GB_plein = New System.Windows.Forms.GroupBox()
        Me.CB_choix = New System.Windows.Forms.ComboBox()
        Me.CB_isomur = New System.Windows.Forms.ComboBox()
        Me.CB_mur = New System.Windows.Forms.ComboBox()
        Me.CB_PB = New System.Windows.Forms.ComboBox()
        Me.CB_isoPB = New System.Windows.Forms.ComboBox()
        Me.LB_PB = New System.Windows.Forms.Label()
        Me.LB_isoPB = New System.Windows.Forms.Label()
        Me.LB_isomur = New System.Windows.Forms.Label()
        Me.LB_choix = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PB_img = New System.Windows.Forms.PictureBox()
        Me.LB_ris_OK3 = New System.Windows.Forms.Label()
        Me.LB_epmur_OK3 = New System.Windows.Forms.Label()
        Me.LB_epPB_OK3 = New System.Windows.Forms.Label()
        Me.LB_d_OK2 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.BT_MOD_LIN = New System.Windows.Forms.Button()
        Me.BT_MOD_PLAF = New System.Windows.Forms.Button()
        Me.BT_MOD_PLANCH = New System.Windows.Forms.Button()
        Me.BT_MOD_MUR = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LB_psi_unit
        '
        Me.LB_psi_unit.AutoSize = True
        Me.LB_psi_unit.BackColor = System.Drawing.SystemColors.Control
        Me.LB_psi_unit.Location = New System.Drawing.Point(727, 570)
        Me.LB_psi_unit.Name = "LB_psi_unit"
        Me.LB_psi_unit.Size = New System.Drawing.Size(47, 13)
        Me.LB_psi_unit.TabIndex = 264
        Me.LB_psi_unit.Text = "W/(m.K)"
        '
        'LB_d_unit
        '
        Me.LB_d_unit.AutoSize = True
        Me.LB_d_unit.BackColor = System.Drawing.Color.White
        Me.LB_d_unit.Location = New System.Drawing.Point(824, 294)
        Me.LB_d_unit.Name = "LB_d_unit"
        Me.LB_d_unit.Size = New System.Drawing.Size(21, 13)
        Me.LB_d_unit.TabIndex = 263
        Me.LB_d_unit.Text = "cm"
        '
        'LB_ePB_unit
        '
        Me.LB_ePB_unit.AutoSize = True
        Me.LB_ePB_unit.BackColor = System.Drawing.Color.White
        Me.LB_ePB_unit.Location = New System.Drawing.Point(571, 294)
        Me.LB_ePB_unit.Name = "LB_ePB_unit"
        Me.LB_ePB_unit.Size = New System.Drawing.Size(21, 13)
        Me.LB_ePB_unit.TabIndex = 262
        Me.LB_ePB_unit.Text = "cm"
        '
        'LB_emur_unit
        '
        Me.LB_emur_unit.AutoSize = True
        Me.LB_emur_unit.BackColor = System.Drawing.Color.White
        Me.LB_emur_unit.Location = New System.Drawing.Point(425, 294)
        Me.LB_emur_unit.Name = "LB_emur_unit"
        Me.LB_emur_unit.Size = New System.Drawing.Size(21, 13)
        Me.LB_emur_unit.TabIndex = 261
        Me.LB_emur_unit.Text = "cm"
        '
        'LB_ris_unit
        '
        Me.LB_ris_unit.AutoSize = True
        Me.LB_ris_unit.BackColor = System.Drawing.Color.White
        Me.LB_ris_unit.Location = New System.Drawing.Point(689, 294)
        Me.LB_ris_unit.Name = "LB_ris_unit"
        Me.LB_ris_unit.Size = New System.Drawing.Size(44, 13)
        Me.LB_ris_unit.TabIndex = 260
        Me.LB_ris_unit.Text = "m².K/W"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(374, 166)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(400, 24)
        Me.Label25.TabIndex = 259
        Me.Label25.Text = "Calcul de Déperdition Linéique d'un mur :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_d_OK1
        '
        Me.LB_d_OK1.AutoSize = True
        Me.LB_d_OK1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_d_OK1.ForeColor = System.Drawing.Color.Red
        Me.LB_d_OK1.Location = New System.Drawing.Point(492, 529)
        Me.LB_d_OK1.Name = "LB_d_OK1"
        Me.LB_d_OK1.Size = New System.Drawing.Size(254, 13)
        Me.LB_d_OK1.TabIndex = 244
        Me.LB_d_OK1.Text = "attention, la valeur de ""d"" doit être positive"
        '
        'TB_d
        '
        Me.TB_d.Location = New System.Drawing.Point(748, 291)
        Me.TB_d.Name = "TB_d"
        Me.TB_d.Size = New System.Drawing.Size(104, 20)
        Me.TB_d.TabIndex = 243
        Me.TB_d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB_d_text
        '
        Me.LB_d_text.AutoSize = True
        Me.LB_d_text.BackColor = System.Drawing.Color.White
        Me.LB_d_text.Location = New System.Drawing.Point(799, 258)
        Me.LB_d_text.Name = "LB_d_text"
        Me.LB_d_text.Size = New System.Drawing.Size(31, 13)
        Me.LB_d_text.TabIndex = 242
        Me.LB_d_text.Text = "( >0 )"
        '
        'LB_d
        '
        Me.LB_d.AutoSize = True
        Me.LB_d.BackColor = System.Drawing.Color.White
        Me.LB_d.Location = New System.Drawing.Point(780, 258)
        Me.LB_d.Name = "LB_d"
        Me.LB_d.Size = New System.Drawing.Size(13, 13)
        Me.LB_d.TabIndex = 241
        Me.LB_d.Text = "d"
        '
        'LB_epmur_OK2
        '
        Me.LB_epmur_OK2.AutoSize = True
        Me.LB_epmur_OK2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_epmur_OK2.ForeColor = System.Drawing.Color.Red
        Me.LB_epmur_OK2.Location = New System.Drawing.Point(488, 485)
        Me.LB_epmur_OK2.Name = "LB_epmur_OK2"
        Me.LB_epmur_OK2.Size = New System.Drawing.Size(256, 13)
        Me.LB_epmur_OK2.TabIndex = 239
        Me.LB_epmur_OK2.Text = "attention, l'épaisseur de mur est trop élevée"
        '
        'LB_epPB_OK2
        '
        Me.LB_epPB_OK2.AutoSize = True
        Me.LB_epPB_OK2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_epPB_OK2.ForeColor = System.Drawing.Color.Red
        Me.LB_epPB_OK2.Location = New System.Drawing.Point(477, 462)
        Me.LB_epPB_OK2.Name = "LB_epPB_OK2"
        Me.LB_epPB_OK2.Size = New System.Drawing.Size(285, 13)
        Me.LB_epPB_OK2.TabIndex = 238
        Me.LB_epPB_OK2.Text = "attention, l'épaisseur de plancher est trop élevée"
        '
        'LB_Ris_OK2
        '
        Me.LB_Ris_OK2.AutoSize = True
        Me.LB_Ris_OK2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_Ris_OK2.ForeColor = System.Drawing.Color.Red
        Me.LB_Ris_OK2.Location = New System.Drawing.Point(484, 507)
        Me.LB_Ris_OK2.Name = "LB_Ris_OK2"
        Me.LB_Ris_OK2.Size = New System.Drawing.Size(268, 13)
        Me.LB_Ris_OK2.TabIndex = 237
        Me.LB_Ris_OK2.Text = "attention, la valeur de l'isolant est trop élevée"
        '
        'LB_Ris_text2
        '
        Me.LB_Ris_text2.AutoSize = True
        Me.LB_Ris_text2.BackColor = System.Drawing.Color.White
        Me.LB_Ris_text2.Location = New System.Drawing.Point(643, 274)
        Me.LB_Ris_text2.Name = "LB_Ris_text2"
        Me.LB_Ris_text2.Size = New System.Drawing.Size(67, 13)
        Me.LB_Ris_text2.TabIndex = 236
        Me.LB_Ris_text2.Text = "(entre 1 et 5)"
        '
        'LB_Ris_text1
        '
        Me.LB_Ris_text1.AutoSize = True
        Me.LB_Ris_text1.BackColor = System.Drawing.Color.White
        Me.LB_Ris_text1.Location = New System.Drawing.Point(643, 273)
        Me.LB_Ris_text1.Name = "LB_Ris_text1"
        Me.LB_Ris_text1.Size = New System.Drawing.Size(67, 13)
        Me.LB_Ris_text1.TabIndex = 235
        Me.LB_Ris_text1.Text = "(entre 1 et 3)"
        '
        'RB_plein
        '
        Me.RB_plein.AutoSize = True
        Me.RB_plein.BackColor = System.Drawing.Color.LightCyan
        Me.RB_plein.Location = New System.Drawing.Point(313, 434)
        Me.RB_plein.Name = "RB_plein"
        Me.RB_plein.Size = New System.Drawing.Size(47, 17)
        Me.RB_plein.TabIndex = 10
        Me.RB_plein.Text = "plein"
        Me.RB_plein.UseVisualStyleBackColor = False
        '
        'LB_emur_text2
        '
        Me.LB_emur_text2.AutoSize = True
        Me.LB_emur_text2.BackColor = System.Drawing.Color.White
        Me.LB_emur_text2.Location = New System.Drawing.Point(363, 275)
        Me.LB_emur_text2.Name = "LB_emur_text2"
        Me.LB_emur_text2.Size = New System.Drawing.Size(79, 13)
        Me.LB_emur_text2.TabIndex = 234
        Me.LB_emur_text2.Text = "(entre 20 et 40)"
        '
        'LB_emur_text1
        '
        Me.LB_emur_text1.AutoSize = True
        Me.LB_emur_text1.Location = New System.Drawing.Point(363, 275)
        Me.LB_emur_text1.Name = "LB_emur_text1"
        Me.LB_emur_text1.Size = New System.Drawing.Size(79, 13)
        Me.LB_emur_text1.TabIndex = 233
        Me.LB_emur_text1.Text = "(entre 20 et 30)"
        '
        'LB_ePB_text
        '
        Me.LB_ePB_text.AutoSize = True
        Me.LB_ePB_text.BackColor = System.Drawing.Color.White
        Me.LB_ePB_text.Location = New System.Drawing.Point(508, 273)
        Me.LB_ePB_text.Name = "LB_ePB_text"
        Me.LB_ePB_text.Size = New System.Drawing.Size(79, 13)
        Me.LB_ePB_text.TabIndex = 232
        Me.LB_ePB_text.Text = "(entre 15 et 30)"
        '
        'LB_Ris_OK1
        '
        Me.LB_Ris_OK1.AutoSize = True
        Me.LB_Ris_OK1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_Ris_OK1.ForeColor = System.Drawing.Color.Red
        Me.LB_Ris_OK1.Location = New System.Drawing.Point(484, 507)
        Me.LB_Ris_OK1.Name = "LB_Ris_OK1"
        Me.LB_Ris_OK1.Size = New System.Drawing.Size(261, 13)
        Me.LB_Ris_OK1.TabIndex = 231
        Me.LB_Ris_OK1.Text = "attention, la valeur de l'isolant est trop faible"
        '
        'RB_creux
        '
        Me.RB_creux.AutoSize = True
        Me.RB_creux.BackColor = System.Drawing.Color.LightCyan
        Me.RB_creux.Checked = True
        Me.RB_creux.Location = New System.Drawing.Point(250, 434)
        Me.RB_creux.Name = "RB_creux"
        Me.RB_creux.Size = New System.Drawing.Size(51, 17)
        Me.RB_creux.TabIndex = 11
        Me.RB_creux.TabStop = True
        Me.RB_creux.Text = "creux"
        Me.RB_creux.UseVisualStyleBackColor = False
        '
        'LB_epmur_OK1
        '
        Me.LB_epmur_OK1.AutoSize = True
        Me.LB_epmur_OK1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_epmur_OK1.ForeColor = System.Drawing.Color.Red
        Me.LB_epmur_OK1.Location = New System.Drawing.Point(492, 485)
        Me.LB_epmur_OK1.Name = "LB_epmur_OK1"
        Me.LB_epmur_OK1.Size = New System.Drawing.Size(249, 13)
        Me.LB_epmur_OK1.TabIndex = 230
        Me.LB_epmur_OK1.Text = "attention, l'épaisseur de mur est trop faible"
        '
        'LB_epPB_OK1
        '
        Me.LB_epPB_OK1.AutoSize = True
        Me.LB_epPB_OK1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_epPB_OK1.ForeColor = System.Drawing.Color.Red
        Me.LB_epPB_OK1.Location = New System.Drawing.Point(481, 462)
        Me.LB_epPB_OK1.Name = "LB_epPB_OK1"
        Me.LB_epPB_OK1.Size = New System.Drawing.Size(278, 13)
        Me.LB_epPB_OK1.TabIndex = 229
        Me.LB_epPB_OK1.Text = "attention, l'épaisseur de plancher est trop faible"
        '
        'LB_comb
        '
        Me.LB_comb.AutoSize = True
        Me.LB_comb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_comb.ForeColor = System.Drawing.Color.Red
        Me.LB_comb.Location = New System.Drawing.Point(490, 438)
        Me.LB_comb.Name = "LB_comb"
        Me.LB_comb.Size = New System.Drawing.Size(251, 13)
        Me.LB_comb.TabIndex = 228
        Me.LB_comb.Text = "attention, cette combinaison est impossible"
        '
        'LB_mur
        '
        Me.LB_mur.AutoSize = True
        Me.LB_mur.Location = New System.Drawing.Point(294, 365)
        Me.LB_mur.Name = "LB_mur"
        Me.LB_mur.Size = New System.Drawing.Size(24, 13)
        Me.LB_mur.TabIndex = 227
        Me.LB_mur.Text = "mur"
        '
        'TB_psi
        '
        Me.TB_psi.Location = New System.Drawing.Point(622, 568)
        Me.TB_psi.Name = "TB_psi"
        Me.TB_psi.ReadOnly = True
        Me.TB_psi.Size = New System.Drawing.Size(167, 20)
        Me.TB_psi.TabIndex = 226
        Me.TB_psi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ris
        '
        Me.TB_Ris.Location = New System.Drawing.Point(617, 291)
        Me.TB_Ris.Name = "TB_Ris"
        Me.TB_Ris.Size = New System.Drawing.Size(119, 20)
        Me.TB_Ris.TabIndex = 225
        Me.TB_Ris.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_emur
        '
        Me.TB_emur.Location = New System.Drawing.Point(351, 291)
        Me.TB_emur.Name = "TB_emur"
        Me.TB_emur.Size = New System.Drawing.Size(104, 20)
        Me.TB_emur.TabIndex = 224
        Me.TB_emur.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_ePB
        '
        Me.TB_ePB.Location = New System.Drawing.Point(496, 291)
        Me.TB_ePB.Name = "TB_ePB"
        Me.TB_ePB.Size = New System.Drawing.Size(104, 20)
        Me.TB_ePB.TabIndex = 223
        Me.TB_ePB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB_Ris
        '
        Me.LB_Ris.AutoSize = True
        Me.LB_Ris.BackColor = System.Drawing.Color.White
        Me.LB_Ris.Location = New System.Drawing.Point(641, 260)
        Me.LB_Ris.Name = "LB_Ris"
        Me.LB_Ris.Size = New System.Drawing.Size(76, 13)
        Me.LB_Ris.TabIndex = 222
        Me.LB_Ris.Text = "Rth de l'isolant"
        '
        'LB_ePB
        '
        Me.LB_ePB.AutoSize = True
        Me.LB_ePB.BackColor = System.Drawing.Color.White
        Me.LB_ePB.Location = New System.Drawing.Point(492, 260)
        Me.LB_ePB.Name = "LB_ePB"
        Me.LB_ePB.Size = New System.Drawing.Size(112, 13)
        Me.LB_ePB.TabIndex = 221
        Me.LB_ePB.Text = "Epaisseur du plancher"
        '
        'LB_emur
        '
        Me.LB_emur.AutoSize = True
        Me.LB_emur.BackColor = System.Drawing.Color.White
        Me.LB_emur.Location = New System.Drawing.Point(363, 260)
        Me.LB_emur.Name = "LB_emur"
        Me.LB_emur.Size = New System.Drawing.Size(88, 13)
        Me.LB_emur.TabIndex = 220
        Me.LB_emur.Text = "Epaisseur du mur"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(431, 565)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(121, 23)
        Me.Button1.TabIndex = 219
        Me.Button1.Text = "Calcul du Ψ"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GB_plein
        '
        Me.GB_plein.BackColor = System.Drawing.Color.Transparent
        Me.GB_plein.Location = New System.Drawing.Point(240, 418)
        Me.GB_plein.Name = "GB_plein"
        Me.GB_plein.Size = New System.Drawing.Size(131, 42)
        Me.GB_plein.TabIndex = 218
        Me.GB_plein.TabStop = False
        '
        'CB_choix
        '
        Me.CB_choix.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_choix.FormattingEnabled = True
        Me.CB_choix.Location = New System.Drawing.Point(120, 243)
        Me.CB_choix.Name = "CB_choix"
        Me.CB_choix.Size = New System.Drawing.Size(146, 21)
        Me.CB_choix.TabIndex = 217
        '
        'CB_isomur
        '
        Me.CB_isomur.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_isomur.FormattingEnabled = True
        Me.CB_isomur.Location = New System.Drawing.Point(636, 391)
        Me.CB_isomur.Name = "CB_isomur"
        Me.CB_isomur.Size = New System.Drawing.Size(80, 21)
        Me.CB_isomur.TabIndex = 216
        '
        'CB_mur
        '
        Me.CB_mur.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_mur.FormattingEnabled = True
        Me.CB_mur.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CB_mur.Location = New System.Drawing.Point(232, 391)
        Me.CB_mur.Name = "CB_mur"
        Me.CB_mur.Size = New System.Drawing.Size(150, 21)
        Me.CB_mur.TabIndex = 215
        '
        'CB_PB
        '
        Me.CB_PB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_PB.FormattingEnabled = True
        Me.CB_PB.Location = New System.Drawing.Point(431, 391)
        Me.CB_PB.Name = "CB_PB"
        Me.CB_PB.Size = New System.Drawing.Size(150, 21)
        Me.CB_PB.TabIndex = 214
        '
        'CB_isoPB
        '
        Me.CB_isoPB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_isoPB.FormattingEnabled = True
        Me.CB_isoPB.Location = New System.Drawing.Point(782, 391)
        Me.CB_isoPB.Name = "CB_isoPB"
        Me.CB_isoPB.Size = New System.Drawing.Size(80, 21)
        Me.CB_isoPB.TabIndex = 213
        '
        'LB_PB
        '
        Me.LB_PB.AutoSize = True
        Me.LB_PB.Location = New System.Drawing.Point(481, 365)
        Me.LB_PB.Name = "LB_PB"
        Me.LB_PB.Size = New System.Drawing.Size(48, 13)
        Me.LB_PB.TabIndex = 212
        Me.LB_PB.Text = "plancher"
        '
        'LB_isoPB
        '
        Me.LB_isoPB.AutoSize = True
        Me.LB_isoPB.Location = New System.Drawing.Point(770, 364)
        Me.LB_isoPB.Name = "LB_isoPB"
        Me.LB_isoPB.Size = New System.Drawing.Size(105, 13)
        Me.LB_isoPB.TabIndex = 211
        Me.LB_isoPB.Text = "Isolation du plancher"
        '
        'LB_isomur
        '
        Me.LB_isomur.AutoSize = True
        Me.LB_isomur.Location = New System.Drawing.Point(637, 365)
        Me.LB_isomur.Name = "LB_isomur"
        Me.LB_isomur.Size = New System.Drawing.Size(81, 13)
        Me.LB_isomur.TabIndex = 210
        Me.LB_isomur.Text = "Isolation du mur"
        '
        'LB_choix
        '
        Me.LB_choix.AutoSize = True
        Me.LB_choix.BackColor = System.Drawing.Color.White
        Me.LB_choix.Location = New System.Drawing.Point(129, 211)
        Me.LB_choix.Name = "LB_choix"
        Me.LB_choix.Size = New System.Drawing.Size(126, 13)
        Me.LB_choix.TabIndex = 209
        Me.LB_choix.Text = "Choisir le type de linéique"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(0, 401)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(22, 800)
        Me.PictureBox10.TabIndex = 254
        Me.PictureBox10.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 132)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(22, 800)
        Me.PictureBox1.TabIndex = 253
        Me.PictureBox1.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(840, 0)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(120, 60)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 252
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox8.Image = My.Resources.Resources.FAQ
        Me.PictureBox8.Location = New System.Drawing.Point(720, 0)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(120, 60)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 251
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(600, 0)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(120, 60)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 250
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(360, 0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(120, 60)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 249
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Image = My.Resources.Resources.Aide_sur_la_page
        Me.PictureBox5.Location = New System.Drawing.Point(480, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(120, 60)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 248
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(240, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(120, 60)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 247
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(120, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(120, 60)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 246
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(120, 133)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 245
        Me.PictureBox2.TabStop = False
        '
        'PB_img
        '
        Me.PB_img.Image = My.Resources.Resources.vide
        Me.PB_img.InitialImage = My.Resources.Resources.vide
        Me.PB_img.Location = New System.Drawing.Point(1037, 211)
        Me.PB_img.Name = "PB_img"
        Me.PB_img.Size = New System.Drawing.Size(196, 173)
        Me.PB_img.TabIndex = 240
        Me.PB_img.TabStop = False
        '
        'LB_ris_OK3
        '
        Me.LB_ris_OK3.AutoSize = True
        Me.LB_ris_OK3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_ris_OK3.ForeColor = System.Drawing.Color.Red
        Me.LB_ris_OK3.Location = New System.Drawing.Point(468, 507)
        Me.LB_ris_OK3.Name = "LB_ris_OK3"
        Me.LB_ris_OK3.Size = New System.Drawing.Size(294, 13)
        Me.LB_ris_OK3.TabIndex = 265
        Me.LB_ris_OK3.Text = "attention, la valeur de l'isolant n'est pas recevable"
        '
        'LB_epmur_OK3
        '
        Me.LB_epmur_OK3.AutoSize = True
        Me.LB_epmur_OK3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_epmur_OK3.ForeColor = System.Drawing.Color.Red
        Me.LB_epmur_OK3.Location = New System.Drawing.Point(481, 485)
        Me.LB_epmur_OK3.Name = "LB_epmur_OK3"
        Me.LB_epmur_OK3.Size = New System.Drawing.Size(282, 13)
        Me.LB_epmur_OK3.TabIndex = 266
        Me.LB_epmur_OK3.Text = "attention, l'épaisseur de mur n'est pas recevable"
        '
        'LB_epPB_OK3
        '
        Me.LB_epPB_OK3.AutoSize = True
        Me.LB_epPB_OK3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_epPB_OK3.ForeColor = System.Drawing.Color.Red
        Me.LB_epPB_OK3.Location = New System.Drawing.Point(463, 462)
        Me.LB_epPB_OK3.Name = "LB_epPB_OK3"
        Me.LB_epPB_OK3.Size = New System.Drawing.Size(311, 13)
        Me.LB_epPB_OK3.TabIndex = 267
        Me.LB_epPB_OK3.Text = "attention, l'épaisseur de plancher n'est pas recevable"
        '
        'LB_d_OK2
        '
        Me.LB_d_OK2.AutoSize = True
        Me.LB_d_OK2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_d_OK2.ForeColor = System.Drawing.Color.Red
        Me.LB_d_OK2.Location = New System.Drawing.Point(484, 529)
        Me.LB_d_OK2.Name = "LB_d_OK2"
        Me.LB_d_OK2.Size = New System.Drawing.Size(270, 13)
        Me.LB_d_OK2.TabIndex = 268
        Me.LB_d_OK2.Text = "attention, la valeur de ""d"" n'est pas recevable"
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox12.Location = New System.Drawing.Point(233, 392)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(131, 19)
        Me.PictureBox12.TabIndex = 270
        Me.PictureBox12.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox11.Location = New System.Drawing.Point(122, 244)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(125, 19)
        Me.PictureBox11.TabIndex = 271
        Me.PictureBox11.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox13.Location = New System.Drawing.Point(432, 392)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(131, 19)
        Me.PictureBox13.TabIndex = 272
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox14.Location = New System.Drawing.Point(637, 392)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(60, 19)
        Me.PictureBox14.TabIndex = 273
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox15.Location = New System.Drawing.Point(783, 392)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(60, 19)
        Me.PictureBox15.TabIndex = 274
        Me.PictureBox15.TabStop = False
        '
        'BT_MOD_LIN
        '
        Me.BT_MOD_LIN.Location = New System.Drawing.Point(718, 113)
        Me.BT_MOD_LIN.Name = "BT_MOD_LIN"
        Me.BT_MOD_LIN.Size = New System.Drawing.Size(150, 30)
        Me.BT_MOD_LIN.TabIndex = 751
        Me.BT_MOD_LIN.Text = "Accès Déperdition Linéique"
        Me.BT_MOD_LIN.UseVisualStyleBackColor = True
        '
        'BT_MOD_PLAF
        '
        Me.BT_MOD_PLAF.Location = New System.Drawing.Point(562, 113)
        Me.BT_MOD_PLAF.Name = "BT_MOD_PLAF"
        Me.BT_MOD_PLAF.Size = New System.Drawing.Size(150, 30)
        Me.BT_MOD_PLAF.TabIndex = 750
        Me.BT_MOD_PLAF.Text = "Accès Déperdition Plafond"
        Me.BT_MOD_PLAF.UseVisualStyleBackColor = True
        '
        'BT_MOD_PLANCH
        '
        Me.BT_MOD_PLANCH.Location = New System.Drawing.Point(406, 113)
        Me.BT_MOD_PLANCH.Name = "BT_MOD_PLANCH"
        Me.BT_MOD_PLANCH.Size = New System.Drawing.Size(150, 30)
        Me.BT_MOD_PLANCH.TabIndex = 749
        Me.BT_MOD_PLANCH.Text = "Accès Déperdition Plancher"
        Me.BT_MOD_PLANCH.UseVisualStyleBackColor = True
        '
        'BT_MOD_MUR
        '
        Me.BT_MOD_MUR.Location = New System.Drawing.Point(250, 113)
        Me.BT_MOD_MUR.Name = "BT_MOD_MUR"
        Me.BT_MOD_MUR.Size = New System.Drawing.Size(150, 30)
        Me.BT_MOD_MUR.TabIndex = 748
        Me.BT_MOD_MUR.Text = "Accès Déperdition Mur"
        Me.BT_MOD_MUR.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(840, 564)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(89, 24)
        Me.Button2.TabIndex = 752
        Me.Button2.Text = "Enregistrer"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(874, 113)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(131, 30)
        Me.Button3.TabIndex = 798
        Me.Button3.Text = "Déperditions globales"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = My.Resources.Resources.Encadré_calcule
        Me.PictureBox20.Location = New System.Drawing.Point(424, 557)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(536, 42)
        Me.PictureBox20.TabIndex = 799
        Me.PictureBox20.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = My.Resources.Resources.Encadré_linéique_1
        Me.PictureBox17.Location = New System.Drawing.Point(108, 202)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(178, 83)
        Me.PictureBox17.TabIndex = 800
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = My.Resources.Resources.Encadré_linéique_haut_4
        Me.PictureBox18.Location = New System.Drawing.Point(340, 250)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(557, 85)
        Me.PictureBox18.TabIndex = 801
        Me.PictureBox18.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = My.Resources.Resources.Encadré_linéique_bas_3_bis
        Me.PictureBox19.Location = New System.Drawing.Point(212, 357)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(731, 125)
        Me.PictureBox19.TabIndex = 802
        Me.PictureBox19.TabStop = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PageAcceuilLineique
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(1339, 678)
        Me.Controls.Add(Me.RB_plein)
        Me.Controls.Add(Me.RB_creux)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.BT_MOD_LIN)
        Me.Controls.Add(Me.BT_MOD_PLAF)
        Me.Controls.Add(Me.BT_MOD_PLANCH)
        Me.Controls.Add(Me.BT_MOD_MUR)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.LB_d_OK2)
        Me.Controls.Add(Me.LB_epPB_OK3)
        Me.Controls.Add(Me.LB_epmur_OK3)
        Me.Controls.Add(Me.LB_ris_OK3)
        Me.Controls.Add(Me.LB_psi_unit)
        Me.Controls.Add(Me.LB_d_unit)
        Me.Controls.Add(Me.LB_ePB_unit)
        Me.Controls.Add(Me.LB_emur_unit)
        Me.Controls.Add(Me.LB_ris_unit)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.LB_d_OK1)
        Me.Controls.Add(Me.TB_d)
        Me.Controls.Add(Me.LB_d_text)
        Me.Controls.Add(Me.LB_d)
        Me.Controls.Add(Me.PB_img)
        Me.Controls.Add(Me.LB_epmur_OK2)
        Me.Controls.Add(Me.LB_epPB_OK2)
        Me.Controls.Add(Me.LB_Ris_OK2)
        Me.Controls.Add(Me.LB_Ris_text2)
        Me.Controls.Add(Me.LB_Ris_text1)
        Me.Controls.Add(Me.LB_emur_text2)
        Me.Controls.Add(Me.LB_emur_text1)
        Me.Controls.Add(Me.LB_ePB_text)
        Me.Controls.Add(Me.LB_Ris_OK1)
        Me.Controls.Add(Me.LB_epmur_OK1)
        Me.Controls.Add(Me.LB_epPB_OK1)
        Me.Controls.Add(Me.LB_comb)
        Me.Controls.Add(Me.LB_mur)
        Me.Controls.Add(Me.TB_psi)
        Me.Controls.Add(Me.TB_Ris)
        Me.Controls.Add(Me.TB_emur)
        Me.Controls.Add(Me.TB_ePB)
        Me.Controls.Add(Me.LB_Ris)
        Me.Controls.Add(Me.LB_ePB)
        Me.Controls.Add(Me.LB_emur)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CB_isomur)
        Me.Controls.Add(Me.CB_mur)
        Me.Controls.Add(Me.CB_PB)
        Me.Controls.Add(Me.CB_isoPB)
        Me.Controls.Add(Me.LB_PB)
        Me.Controls.Add(Me.LB_isoPB)
        Me.Controls.Add(Me.LB_isomur)
        Me.Controls.Add(Me.LB_choix)
        Me.Controls.Add(Me.CB_choix)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.GB_plein)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PageAcceuilLineique"
        Me.Text = "Pro' fluid 44"
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
