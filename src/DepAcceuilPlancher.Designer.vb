Partial Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DepAcceuilPlancher))
        Me.LB_epunit_8 = New System.Windows.Forms.Label()
        Me.LB_epunit_7 = New System.Windows.Forms.Label()
        Me.LB_epunit_6 = New System.Windows.Forms.Label()
        Me.LB_epunit_5 = New System.Windows.Forms.Label()
        Me.LB_epunit_4 = New System.Windows.Forms.Label()
        Me.LB_epunit_3 = New System.Windows.Forms.Label()
        Me.LB_epunit_2 = New System.Windows.Forms.Label()
        Me.LB_epunit_1 = New System.Windows.Forms.Label()
        Me.TB_ResultatEp = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.LB_lambdaunit_9 = New System.Windows.Forms.Label()
        Me.LB_lambdaunit_8 = New System.Windows.Forms.Label()
        Me.LB_lambdaunit_7 = New System.Windows.Forms.Label()
        Me.LB_lambdaunit_6 = New System.Windows.Forms.Label()
        Me.LB_lambdaunit_5 = New System.Windows.Forms.Label()
        Me.LB_lambdaunit_4 = New System.Windows.Forms.Label()
        Me.LB_lambdaunit_3 = New System.Windows.Forms.Label()
        Me.LB_lambdaunit_2 = New System.Windows.Forms.Label()
        Me.LB_lambdaunit_1 = New System.Windows.Forms.Label()
        Me.LB_lambda_9 = New System.Windows.Forms.Label()
        Me.LB_lambda_8 = New System.Windows.Forms.Label()
        Me.LB_lambda_7 = New System.Windows.Forms.Label()
        Me.LB_lambda_6 = New System.Windows.Forms.Label()
        Me.LB_lambda_5 = New System.Windows.Forms.Label()
        Me.LB_lambda_4 = New System.Windows.Forms.Label()
        Me.LB_lambda_3 = New System.Windows.Forms.Label()
        Me.LB_lambda_2 = New System.Windows.Forms.Label()
        Me.LB_ep_8 = New System.Windows.Forms.Label()
        Me.LB_ep_7 = New System.Windows.Forms.Label()
        Me.LB_ep_6 = New System.Windows.Forms.Label()
        Me.LB_ep_5 = New System.Windows.Forms.Label()
        Me.LB_ep_4 = New System.Windows.Forms.Label()
        Me.LB_ep_3 = New System.Windows.Forms.Label()
        Me.LB_ep_2 = New System.Windows.Forms.Label()
        Me.LB_ep_1 = New System.Windows.Forms.Label()
        Me.LB_lambda_1 = New System.Windows.Forms.Label()
        Me.TB_ResultatU = New System.Windows.Forms.TextBox()
        Me.CB_nombre_comp = New System.Windows.Forms.ComboBox()
        Me.TB_Rcomp_8 = New System.Windows.Forms.TextBox()
        Me.TB_Rcomp_7 = New System.Windows.Forms.TextBox()
        Me.TB_Rcomp_6 = New System.Windows.Forms.TextBox()
        Me.TB_lambda_9 = New System.Windows.Forms.TextBox()
        Me.TB_lambda_8 = New System.Windows.Forms.TextBox()
        Me.TB_lambda_7 = New System.Windows.Forms.TextBox()
        Me.TB_lambda_6 = New System.Windows.Forms.TextBox()
        Me.TB_ep_8 = New System.Windows.Forms.TextBox()
        Me.TB_ep_7 = New System.Windows.Forms.TextBox()
        Me.TB_ep_6 = New System.Windows.Forms.TextBox()
        Me.TB_typemat_9 = New System.Windows.Forms.TextBox()
        Me.TB_typemat_8 = New System.Windows.Forms.TextBox()
        Me.TB_typemat_7 = New System.Windows.Forms.TextBox()
        Me.TB_typemat_6 = New System.Windows.Forms.TextBox()
        Me.TB_typecomp_9 = New System.Windows.Forms.TextBox()
        Me.TB_typecomp_8 = New System.Windows.Forms.TextBox()
        Me.TB_typecomp_7 = New System.Windows.Forms.TextBox()
        Me.TB_typecomp_6 = New System.Windows.Forms.TextBox()
        Me.TB_Rcomp_5 = New System.Windows.Forms.TextBox()
        Me.TB_lambda_5 = New System.Windows.Forms.TextBox()
        Me.TB_ep_5 = New System.Windows.Forms.TextBox()
        Me.TB_typemat_5 = New System.Windows.Forms.TextBox()
        Me.TB_typecomp_5 = New System.Windows.Forms.TextBox()
        Me.TB_Rcomp_4 = New System.Windows.Forms.TextBox()
        Me.TB_Rcomp_3 = New System.Windows.Forms.TextBox()
        Me.TB_Rcomp_2 = New System.Windows.Forms.TextBox()
        Me.TB_Rcomp_1 = New System.Windows.Forms.TextBox()
        Me.TB_lambda_4 = New System.Windows.Forms.TextBox()
        Me.TB_lambda_3 = New System.Windows.Forms.TextBox()
        Me.TB_lambda_2 = New System.Windows.Forms.TextBox()
        Me.TB_lambda_1 = New System.Windows.Forms.TextBox()
        Me.TB_ep_4 = New System.Windows.Forms.TextBox()
        Me.TB_ep_3 = New System.Windows.Forms.TextBox()
        Me.TB_ep_2 = New System.Windows.Forms.TextBox()
        Me.TB_ep_1 = New System.Windows.Forms.TextBox()
        Me.TB_typemat_4 = New System.Windows.Forms.TextBox()
        Me.TB_typemat_3 = New System.Windows.Forms.TextBox()
        Me.TB_typemat_2 = New System.Windows.Forms.TextBox()
        Me.TB_typemat_1 = New System.Windows.Forms.TextBox()
        Me.TB_typecomp_4 = New System.Windows.Forms.TextBox()
        Me.TB_typecomp_3 = New System.Windows.Forms.TextBox()
        Me.TB_typecomp_2 = New System.Windows.Forms.TextBox()
        Me.TB_typecomp_1 = New System.Windows.Forms.TextBox()
        Me.Button_calculer = New System.Windows.Forms.Button()
        Me.LB_Rcomp_titre = New System.Windows.Forms.Label()
        Me.LB_typemat_titre = New System.Windows.Forms.Label()
        Me.LB_ep_titre = New System.Windows.Forms.Label()
        Me.LB_lambda_titre = New System.Windows.Forms.Label()
        Me.LB_typecomp_titre = New System.Windows.Forms.Label()
        Me.Button_36 = New System.Windows.Forms.Button()
        Me.Button_35 = New System.Windows.Forms.Button()
        Me.Button_34 = New System.Windows.Forms.Button()
        Me.Button_33 = New System.Windows.Forms.Button()
        Me.Button_32 = New System.Windows.Forms.Button()
        Me.Button_31 = New System.Windows.Forms.Button()
        Me.Button_30 = New System.Windows.Forms.Button()
        Me.Button_29 = New System.Windows.Forms.Button()
        Me.Button_28 = New System.Windows.Forms.Button()
        Me.Button_27 = New System.Windows.Forms.Button()
        Me.Button_26 = New System.Windows.Forms.Button()
        Me.Button_25 = New System.Windows.Forms.Button()
        Me.Button_24 = New System.Windows.Forms.Button()
        Me.Button_23 = New System.Windows.Forms.Button()
        Me.Button_22 = New System.Windows.Forms.Button()
        Me.Button_21 = New System.Windows.Forms.Button()
        Me.Button_20 = New System.Windows.Forms.Button()
        Me.Button_19 = New System.Windows.Forms.Button()
        Me.Button_18 = New System.Windows.Forms.Button()
        Me.Button_17 = New System.Windows.Forms.Button()
        Me.Button_16 = New System.Windows.Forms.Button()
        Me.Button_15 = New System.Windows.Forms.Button()
        Me.Button_14 = New System.Windows.Forms.Button()
        Me.Button_13 = New System.Windows.Forms.Button()
        Me.Button_12 = New System.Windows.Forms.Button()
        Me.Button_11 = New System.Windows.Forms.Button()
        Me.Button_10 = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.BT_MOD_LIN = New System.Windows.Forms.Button()
        Me.BT_MOD_PLAF = New System.Windows.Forms.Button()
        Me.BT_MOD_PLANCH = New System.Windows.Forms.Button()
        Me.BT_MOD_MUR = New System.Windows.Forms.Button()
        Me.CB_choix_config = New System.Windows.Forms.ComboBox()
        Me.LB_emur_unit = New System.Windows.Forms.Label()
        Me.LB_box2_unit = New System.Windows.Forms.Label()
        Me.LB_box1_unit = New System.Windows.Forms.Label()
        Me.LB_emur = New System.Windows.Forms.Label()
        Me.LB_box2 = New System.Windows.Forms.Label()
        Me.LB_box1 = New System.Windows.Forms.Label()
        Me.CB_HIVER_ETE = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TB_Box2 = New System.Windows.Forms.TextBox()
        Me.TB_Box1 = New System.Windows.Forms.TextBox()
        Me.TB_Emur = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Button_9 = New System.Windows.Forms.Button()
        Me.Button_8 = New System.Windows.Forms.Button()
        Me.Button_7 = New System.Windows.Forms.Button()
        Me.Button_6 = New System.Windows.Forms.Button()
        Me.Button_5 = New System.Windows.Forms.Button()
        Me.Button_4 = New System.Windows.Forms.Button()
        Me.Button_3 = New System.Windows.Forms.Button()
        Me.Button_2 = New System.Windows.Forms.Button()
        Me.Button_1 = New System.Windows.Forms.Button()
        Me.PB_6 = New System.Windows.Forms.PictureBox()
        Me.PB_7 = New System.Windows.Forms.PictureBox()
        Me.PB_8 = New System.Windows.Forms.PictureBox()
        Me.PB_9 = New System.Windows.Forms.PictureBox()
        Me.PB_5 = New System.Windows.Forms.PictureBox()
        Me.PB_4 = New System.Windows.Forms.PictureBox()
        Me.PB_3 = New System.Windows.Forms.PictureBox()
        Me.PB_1 = New System.Windows.Forms.PictureBox()
        Me.PB_2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PB_tableau = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.BT_retour = New System.Windows.Forms.Button()
        Me.LBL_recalc = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_tableau, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LB_epunit_8
        '
        Me.LB_epunit_8.AutoSize = True
        Me.LB_epunit_8.BackColor = System.Drawing.Color.White
        Me.LB_epunit_8.Location = New System.Drawing.Point(515, 522)
        Me.LB_epunit_8.Name = "LB_epunit_8"
        Me.LB_epunit_8.Size = New System.Drawing.Size(21, 13)
        Me.LB_epunit_8.TabIndex = 643
        Me.LB_epunit_8.Text = "cm"
        '
        'LB_epunit_7
        '
        Me.LB_epunit_7.AutoSize = True
        Me.LB_epunit_7.BackColor = System.Drawing.Color.White
        Me.LB_epunit_7.Location = New System.Drawing.Point(515, 500)
        Me.LB_epunit_7.Name = "LB_epunit_7"
        Me.LB_epunit_7.Size = New System.Drawing.Size(21, 13)
        Me.LB_epunit_7.TabIndex = 642
        Me.LB_epunit_7.Text = "cm"
        '
        'LB_epunit_6
        '
        Me.LB_epunit_6.AutoSize = True
        Me.LB_epunit_6.BackColor = System.Drawing.Color.White
        Me.LB_epunit_6.Location = New System.Drawing.Point(515, 478)
        Me.LB_epunit_6.Name = "LB_epunit_6"
        Me.LB_epunit_6.Size = New System.Drawing.Size(21, 13)
        Me.LB_epunit_6.TabIndex = 641
        Me.LB_epunit_6.Text = "cm"
        '
        'LB_epunit_5
        '
        Me.LB_epunit_5.AutoSize = True
        Me.LB_epunit_5.BackColor = System.Drawing.Color.White
        Me.LB_epunit_5.Location = New System.Drawing.Point(515, 456)
        Me.LB_epunit_5.Name = "LB_epunit_5"
        Me.LB_epunit_5.Size = New System.Drawing.Size(21, 13)
        Me.LB_epunit_5.TabIndex = 640
        Me.LB_epunit_5.Text = "cm"
        '
        'LB_epunit_4
        '
        Me.LB_epunit_4.AutoSize = True
        Me.LB_epunit_4.BackColor = System.Drawing.Color.White
        Me.LB_epunit_4.Location = New System.Drawing.Point(515, 434)
        Me.LB_epunit_4.Name = "LB_epunit_4"
        Me.LB_epunit_4.Size = New System.Drawing.Size(21, 13)
        Me.LB_epunit_4.TabIndex = 639
        Me.LB_epunit_4.Text = "cm"
        '
        'LB_epunit_3
        '
        Me.LB_epunit_3.AutoSize = True
        Me.LB_epunit_3.BackColor = System.Drawing.Color.White
        Me.LB_epunit_3.Location = New System.Drawing.Point(515, 412)
        Me.LB_epunit_3.Name = "LB_epunit_3"
        Me.LB_epunit_3.Size = New System.Drawing.Size(21, 13)
        Me.LB_epunit_3.TabIndex = 638
        Me.LB_epunit_3.Text = "cm"
        '
        'LB_epunit_2
        '
        Me.LB_epunit_2.AutoSize = True
        Me.LB_epunit_2.BackColor = System.Drawing.Color.White
        Me.LB_epunit_2.Location = New System.Drawing.Point(515, 390)
        Me.LB_epunit_2.Name = "LB_epunit_2"
        Me.LB_epunit_2.Size = New System.Drawing.Size(21, 13)
        Me.LB_epunit_2.TabIndex = 637
        Me.LB_epunit_2.Text = "cm"
        '
        'LB_epunit_1
        '
        Me.LB_epunit_1.AutoSize = True
        Me.LB_epunit_1.BackColor = System.Drawing.Color.White
        Me.LB_epunit_1.Location = New System.Drawing.Point(515, 368)
        Me.LB_epunit_1.Name = "LB_epunit_1"
        Me.LB_epunit_1.Size = New System.Drawing.Size(21, 13)
        Me.LB_epunit_1.TabIndex = 636
        Me.LB_epunit_1.Text = "cm"
        '
        'TB_ResultatEp
        '
        Me.TB_ResultatEp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.TB_ResultatEp.Location = New System.Drawing.Point(715, 604)
        Me.TB_ResultatEp.Name = "TB_ResultatEp"
        Me.TB_ResultatEp.ReadOnly = True
        Me.TB_ResultatEp.Size = New System.Drawing.Size(166, 23)
        Me.TB_ResultatEp.TabIndex = 635
        Me.TB_ResultatEp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(117, 220)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(198, 13)
        Me.Label24.TabIndex = 634
        Me.Label24.Text = "Choisir le nombre de composant du mur :"
        '
        'LB_lambdaunit_9
        '
        Me.LB_lambdaunit_9.AutoSize = True
        Me.LB_lambdaunit_9.BackColor = System.Drawing.Color.White
        Me.LB_lambdaunit_9.Location = New System.Drawing.Point(622, 544)
        Me.LB_lambdaunit_9.Name = "LB_lambdaunit_9"
        Me.LB_lambdaunit_9.Size = New System.Drawing.Size(41, 13)
        Me.LB_lambdaunit_9.TabIndex = 633
        Me.LB_lambdaunit_9.Text = "W/m.K"
        '
        'LB_lambdaunit_8
        '
        Me.LB_lambdaunit_8.AutoSize = True
        Me.LB_lambdaunit_8.BackColor = System.Drawing.Color.White
        Me.LB_lambdaunit_8.Location = New System.Drawing.Point(622, 522)
        Me.LB_lambdaunit_8.Name = "LB_lambdaunit_8"
        Me.LB_lambdaunit_8.Size = New System.Drawing.Size(41, 13)
        Me.LB_lambdaunit_8.TabIndex = 632
        Me.LB_lambdaunit_8.Text = "W/m.K"
        '
        'LB_lambdaunit_7
        '
        Me.LB_lambdaunit_7.AutoSize = True
        Me.LB_lambdaunit_7.BackColor = System.Drawing.Color.White
        Me.LB_lambdaunit_7.Location = New System.Drawing.Point(622, 500)
        Me.LB_lambdaunit_7.Name = "LB_lambdaunit_7"
        Me.LB_lambdaunit_7.Size = New System.Drawing.Size(41, 13)
        Me.LB_lambdaunit_7.TabIndex = 631
        Me.LB_lambdaunit_7.Text = "W/m.K"
        '
        'LB_lambdaunit_6
        '
        Me.LB_lambdaunit_6.AutoSize = True
        Me.LB_lambdaunit_6.BackColor = System.Drawing.Color.White
        Me.LB_lambdaunit_6.Location = New System.Drawing.Point(622, 478)
        Me.LB_lambdaunit_6.Name = "LB_lambdaunit_6"
        Me.LB_lambdaunit_6.Size = New System.Drawing.Size(41, 13)
        Me.LB_lambdaunit_6.TabIndex = 630
        Me.LB_lambdaunit_6.Text = "W/m.K"
        '
        'LB_lambdaunit_5
        '
        Me.LB_lambdaunit_5.AutoSize = True
        Me.LB_lambdaunit_5.BackColor = System.Drawing.Color.White
        Me.LB_lambdaunit_5.Location = New System.Drawing.Point(622, 456)
        Me.LB_lambdaunit_5.Name = "LB_lambdaunit_5"
        Me.LB_lambdaunit_5.Size = New System.Drawing.Size(41, 13)
        Me.LB_lambdaunit_5.TabIndex = 629
        Me.LB_lambdaunit_5.Text = "W/m.K"
        '
        'LB_lambdaunit_4
        '
        Me.LB_lambdaunit_4.AutoSize = True
        Me.LB_lambdaunit_4.BackColor = System.Drawing.Color.White
        Me.LB_lambdaunit_4.Location = New System.Drawing.Point(622, 434)
        Me.LB_lambdaunit_4.Name = "LB_lambdaunit_4"
        Me.LB_lambdaunit_4.Size = New System.Drawing.Size(41, 13)
        Me.LB_lambdaunit_4.TabIndex = 628
        Me.LB_lambdaunit_4.Text = "W/m.K"
        '
        'LB_lambdaunit_3
        '
        Me.LB_lambdaunit_3.AutoSize = True
        Me.LB_lambdaunit_3.BackColor = System.Drawing.Color.White
        Me.LB_lambdaunit_3.Location = New System.Drawing.Point(622, 412)
        Me.LB_lambdaunit_3.Name = "LB_lambdaunit_3"
        Me.LB_lambdaunit_3.Size = New System.Drawing.Size(41, 13)
        Me.LB_lambdaunit_3.TabIndex = 627
        Me.LB_lambdaunit_3.Text = "W/m.K"
        '
        'LB_lambdaunit_2
        '
        Me.LB_lambdaunit_2.AutoSize = True
        Me.LB_lambdaunit_2.BackColor = System.Drawing.Color.White
        Me.LB_lambdaunit_2.Location = New System.Drawing.Point(622, 390)
        Me.LB_lambdaunit_2.Name = "LB_lambdaunit_2"
        Me.LB_lambdaunit_2.Size = New System.Drawing.Size(41, 13)
        Me.LB_lambdaunit_2.TabIndex = 626
        Me.LB_lambdaunit_2.Text = "W/m.K"
        '
        'LB_lambdaunit_1
        '
        Me.LB_lambdaunit_1.AutoSize = True
        Me.LB_lambdaunit_1.BackColor = System.Drawing.Color.White
        Me.LB_lambdaunit_1.Location = New System.Drawing.Point(622, 368)
        Me.LB_lambdaunit_1.Name = "LB_lambdaunit_1"
        Me.LB_lambdaunit_1.Size = New System.Drawing.Size(41, 13)
        Me.LB_lambdaunit_1.TabIndex = 625
        Me.LB_lambdaunit_1.Text = "W/m.K"
        '
        'LB_lambda_9
        '
        Me.LB_lambda_9.AutoSize = True
        Me.LB_lambda_9.BackColor = System.Drawing.Color.White
        Me.LB_lambda_9.Location = New System.Drawing.Point(552, 544)
        Me.LB_lambda_9.Name = "LB_lambda_9"
        Me.LB_lambda_9.Size = New System.Drawing.Size(27, 13)
        Me.LB_lambda_9.TabIndex = 624
        Me.LB_lambda_9.Text = "λ9 ="
        '
        'LB_lambda_8
        '
        Me.LB_lambda_8.AutoSize = True
        Me.LB_lambda_8.BackColor = System.Drawing.Color.White
        Me.LB_lambda_8.Location = New System.Drawing.Point(552, 522)
        Me.LB_lambda_8.Name = "LB_lambda_8"
        Me.LB_lambda_8.Size = New System.Drawing.Size(27, 13)
        Me.LB_lambda_8.TabIndex = 623
        Me.LB_lambda_8.Text = "λ8 ="
        '
        'LB_lambda_7
        '
        Me.LB_lambda_7.AutoSize = True
        Me.LB_lambda_7.BackColor = System.Drawing.Color.White
        Me.LB_lambda_7.Location = New System.Drawing.Point(552, 500)
        Me.LB_lambda_7.Name = "LB_lambda_7"
        Me.LB_lambda_7.Size = New System.Drawing.Size(27, 13)
        Me.LB_lambda_7.TabIndex = 622
        Me.LB_lambda_7.Text = "λ7 ="
        '
        'LB_lambda_6
        '
        Me.LB_lambda_6.AutoSize = True
        Me.LB_lambda_6.BackColor = System.Drawing.Color.White
        Me.LB_lambda_6.Location = New System.Drawing.Point(552, 478)
        Me.LB_lambda_6.Name = "LB_lambda_6"
        Me.LB_lambda_6.Size = New System.Drawing.Size(27, 13)
        Me.LB_lambda_6.TabIndex = 621
        Me.LB_lambda_6.Text = "λ6 ="
        '
        'LB_lambda_5
        '
        Me.LB_lambda_5.AutoSize = True
        Me.LB_lambda_5.BackColor = System.Drawing.Color.White
        Me.LB_lambda_5.Location = New System.Drawing.Point(552, 456)
        Me.LB_lambda_5.Name = "LB_lambda_5"
        Me.LB_lambda_5.Size = New System.Drawing.Size(27, 13)
        Me.LB_lambda_5.TabIndex = 620
        Me.LB_lambda_5.Text = "λ5 ="
        '
        'LB_lambda_4
        '
        Me.LB_lambda_4.AutoSize = True
        Me.LB_lambda_4.BackColor = System.Drawing.Color.White
        Me.LB_lambda_4.Location = New System.Drawing.Point(550, 434)
        Me.LB_lambda_4.Name = "LB_lambda_4"
        Me.LB_lambda_4.Size = New System.Drawing.Size(27, 13)
        Me.LB_lambda_4.TabIndex = 619
        Me.LB_lambda_4.Text = "λ4 ="
        '
        'LB_lambda_3
        '
        Me.LB_lambda_3.AutoSize = True
        Me.LB_lambda_3.BackColor = System.Drawing.Color.White
        Me.LB_lambda_3.Location = New System.Drawing.Point(550, 412)
        Me.LB_lambda_3.Name = "LB_lambda_3"
        Me.LB_lambda_3.Size = New System.Drawing.Size(27, 13)
        Me.LB_lambda_3.TabIndex = 618
        Me.LB_lambda_3.Text = "λ3 ="
        '
        'LB_lambda_2
        '
        Me.LB_lambda_2.AutoSize = True
        Me.LB_lambda_2.BackColor = System.Drawing.Color.White
        Me.LB_lambda_2.Location = New System.Drawing.Point(550, 390)
        Me.LB_lambda_2.Name = "LB_lambda_2"
        Me.LB_lambda_2.Size = New System.Drawing.Size(27, 13)
        Me.LB_lambda_2.TabIndex = 617
        Me.LB_lambda_2.Text = "λ2 ="
        '
        'LB_ep_8
        '
        Me.LB_ep_8.AutoSize = True
        Me.LB_ep_8.BackColor = System.Drawing.Color.White
        Me.LB_ep_8.Location = New System.Drawing.Point(438, 522)
        Me.LB_ep_8.Name = "LB_ep_8"
        Me.LB_ep_8.Size = New System.Drawing.Size(35, 13)
        Me.LB_ep_8.TabIndex = 615
        Me.LB_ep_8.Text = "Ep8 ="
        '
        'LB_ep_7
        '
        Me.LB_ep_7.AutoSize = True
        Me.LB_ep_7.BackColor = System.Drawing.Color.White
        Me.LB_ep_7.Location = New System.Drawing.Point(438, 500)
        Me.LB_ep_7.Name = "LB_ep_7"
        Me.LB_ep_7.Size = New System.Drawing.Size(35, 13)
        Me.LB_ep_7.TabIndex = 614
        Me.LB_ep_7.Text = "Ep7 ="
        '
        'LB_ep_6
        '
        Me.LB_ep_6.AutoSize = True
        Me.LB_ep_6.BackColor = System.Drawing.Color.White
        Me.LB_ep_6.Location = New System.Drawing.Point(438, 478)
        Me.LB_ep_6.Name = "LB_ep_6"
        Me.LB_ep_6.Size = New System.Drawing.Size(35, 13)
        Me.LB_ep_6.TabIndex = 613
        Me.LB_ep_6.Text = "Ep6 ="
        '
        'LB_ep_5
        '
        Me.LB_ep_5.AutoSize = True
        Me.LB_ep_5.BackColor = System.Drawing.Color.White
        Me.LB_ep_5.Location = New System.Drawing.Point(438, 456)
        Me.LB_ep_5.Name = "LB_ep_5"
        Me.LB_ep_5.Size = New System.Drawing.Size(35, 13)
        Me.LB_ep_5.TabIndex = 612
        Me.LB_ep_5.Text = "Ep5 ="
        '
        'LB_ep_4
        '
        Me.LB_ep_4.AutoSize = True
        Me.LB_ep_4.BackColor = System.Drawing.Color.White
        Me.LB_ep_4.Location = New System.Drawing.Point(438, 434)
        Me.LB_ep_4.Name = "LB_ep_4"
        Me.LB_ep_4.Size = New System.Drawing.Size(35, 13)
        Me.LB_ep_4.TabIndex = 611
        Me.LB_ep_4.Text = "Ep4 ="
        '
        'LB_ep_3
        '
        Me.LB_ep_3.AutoSize = True
        Me.LB_ep_3.BackColor = System.Drawing.Color.White
        Me.LB_ep_3.Location = New System.Drawing.Point(438, 412)
        Me.LB_ep_3.Name = "LB_ep_3"
        Me.LB_ep_3.Size = New System.Drawing.Size(35, 13)
        Me.LB_ep_3.TabIndex = 610
        Me.LB_ep_3.Text = "Ep3 ="
        '
        'LB_ep_2
        '
        Me.LB_ep_2.AutoSize = True
        Me.LB_ep_2.BackColor = System.Drawing.Color.White
        Me.LB_ep_2.Location = New System.Drawing.Point(438, 390)
        Me.LB_ep_2.Name = "LB_ep_2"
        Me.LB_ep_2.Size = New System.Drawing.Size(35, 13)
        Me.LB_ep_2.TabIndex = 609
        Me.LB_ep_2.Text = "Ep2 ="
        '
        'LB_ep_1
        '
        Me.LB_ep_1.AutoSize = True
        Me.LB_ep_1.BackColor = System.Drawing.Color.White
        Me.LB_ep_1.Location = New System.Drawing.Point(438, 368)
        Me.LB_ep_1.Name = "LB_ep_1"
        Me.LB_ep_1.Size = New System.Drawing.Size(35, 13)
        Me.LB_ep_1.TabIndex = 608
        Me.LB_ep_1.Text = "Ep1 ="
        '
        'LB_lambda_1
        '
        Me.LB_lambda_1.AutoSize = True
        Me.LB_lambda_1.BackColor = System.Drawing.Color.White
        Me.LB_lambda_1.Location = New System.Drawing.Point(550, 368)
        Me.LB_lambda_1.Name = "LB_lambda_1"
        Me.LB_lambda_1.Size = New System.Drawing.Size(27, 13)
        Me.LB_lambda_1.TabIndex = 607
        Me.LB_lambda_1.Text = "λ1 ="
        '
        'TB_ResultatU
        '
        Me.TB_ResultatU.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.TB_ResultatU.Location = New System.Drawing.Point(543, 604)
        Me.TB_ResultatU.Name = "TB_ResultatU"
        Me.TB_ResultatU.ReadOnly = True
        Me.TB_ResultatU.Size = New System.Drawing.Size(166, 23)
        Me.TB_ResultatU.TabIndex = 606
        Me.TB_ResultatU.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CB_nombre_comp
        '
        Me.CB_nombre_comp.FormattingEnabled = True
        Me.CB_nombre_comp.Location = New System.Drawing.Point(120, 247)
        Me.CB_nombre_comp.Name = "CB_nombre_comp"
        Me.CB_nombre_comp.Size = New System.Drawing.Size(120, 21)
        Me.CB_nombre_comp.TabIndex = 605
        '
        'TB_Rcomp_8
        '
        Me.TB_Rcomp_8.Location = New System.Drawing.Point(667, 519)
        Me.TB_Rcomp_8.Name = "TB_Rcomp_8"
        Me.TB_Rcomp_8.Size = New System.Drawing.Size(118, 20)
        Me.TB_Rcomp_8.TabIndex = 603
        Me.TB_Rcomp_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Rcomp_7
        '
        Me.TB_Rcomp_7.Location = New System.Drawing.Point(667, 497)
        Me.TB_Rcomp_7.Name = "TB_Rcomp_7"
        Me.TB_Rcomp_7.Size = New System.Drawing.Size(118, 20)
        Me.TB_Rcomp_7.TabIndex = 602
        Me.TB_Rcomp_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Rcomp_6
        '
        Me.TB_Rcomp_6.Location = New System.Drawing.Point(667, 475)
        Me.TB_Rcomp_6.Name = "TB_Rcomp_6"
        Me.TB_Rcomp_6.Size = New System.Drawing.Size(118, 20)
        Me.TB_Rcomp_6.TabIndex = 601
        Me.TB_Rcomp_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_lambda_9
        '
        Me.TB_lambda_9.BackColor = System.Drawing.Color.White
        Me.TB_lambda_9.Location = New System.Drawing.Point(543, 541)
        Me.TB_lambda_9.Name = "TB_lambda_9"
        Me.TB_lambda_9.Size = New System.Drawing.Size(121, 20)
        Me.TB_lambda_9.TabIndex = 600
        Me.TB_lambda_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_lambda_8
        '
        Me.TB_lambda_8.BackColor = System.Drawing.Color.White
        Me.TB_lambda_8.Location = New System.Drawing.Point(543, 519)
        Me.TB_lambda_8.Name = "TB_lambda_8"
        Me.TB_lambda_8.Size = New System.Drawing.Size(121, 20)
        Me.TB_lambda_8.TabIndex = 599
        Me.TB_lambda_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_lambda_7
        '
        Me.TB_lambda_7.BackColor = System.Drawing.Color.White
        Me.TB_lambda_7.Location = New System.Drawing.Point(543, 497)
        Me.TB_lambda_7.Name = "TB_lambda_7"
        Me.TB_lambda_7.Size = New System.Drawing.Size(121, 20)
        Me.TB_lambda_7.TabIndex = 598
        Me.TB_lambda_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_lambda_6
        '
        Me.TB_lambda_6.BackColor = System.Drawing.Color.White
        Me.TB_lambda_6.Location = New System.Drawing.Point(543, 475)
        Me.TB_lambda_6.Name = "TB_lambda_6"
        Me.TB_lambda_6.Size = New System.Drawing.Size(121, 20)
        Me.TB_lambda_6.TabIndex = 597
        Me.TB_lambda_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_ep_8
        '
        Me.TB_ep_8.BackColor = System.Drawing.Color.White
        Me.TB_ep_8.Location = New System.Drawing.Point(437, 519)
        Me.TB_ep_8.Name = "TB_ep_8"
        Me.TB_ep_8.Size = New System.Drawing.Size(104, 20)
        Me.TB_ep_8.TabIndex = 595
        Me.TB_ep_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_ep_7
        '
        Me.TB_ep_7.BackColor = System.Drawing.Color.White
        Me.TB_ep_7.Location = New System.Drawing.Point(437, 497)
        Me.TB_ep_7.Name = "TB_ep_7"
        Me.TB_ep_7.Size = New System.Drawing.Size(104, 20)
        Me.TB_ep_7.TabIndex = 594
        Me.TB_ep_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_ep_6
        '
        Me.TB_ep_6.BackColor = System.Drawing.Color.White
        Me.TB_ep_6.Location = New System.Drawing.Point(437, 475)
        Me.TB_ep_6.Name = "TB_ep_6"
        Me.TB_ep_6.Size = New System.Drawing.Size(104, 20)
        Me.TB_ep_6.TabIndex = 593
        Me.TB_ep_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_typemat_9
        '
        Me.TB_typemat_9.Location = New System.Drawing.Point(219, 541)
        Me.TB_typemat_9.Name = "TB_typemat_9"
        Me.TB_typemat_9.Size = New System.Drawing.Size(216, 20)
        Me.TB_typemat_9.TabIndex = 592
        '
        'TB_typemat_8
        '
        Me.TB_typemat_8.Location = New System.Drawing.Point(219, 519)
        Me.TB_typemat_8.Name = "TB_typemat_8"
        Me.TB_typemat_8.Size = New System.Drawing.Size(216, 20)
        Me.TB_typemat_8.TabIndex = 591
        '
        'TB_typemat_7
        '
        Me.TB_typemat_7.Location = New System.Drawing.Point(219, 497)
        Me.TB_typemat_7.Name = "TB_typemat_7"
        Me.TB_typemat_7.Size = New System.Drawing.Size(216, 20)
        Me.TB_typemat_7.TabIndex = 590
        '
        'TB_typemat_6
        '
        Me.TB_typemat_6.Location = New System.Drawing.Point(219, 475)
        Me.TB_typemat_6.Name = "TB_typemat_6"
        Me.TB_typemat_6.Size = New System.Drawing.Size(216, 20)
        Me.TB_typemat_6.TabIndex = 589
        '
        'TB_typecomp_9
        '
        Me.TB_typecomp_9.Location = New System.Drawing.Point(77, 541)
        Me.TB_typecomp_9.Name = "TB_typecomp_9"
        Me.TB_typecomp_9.Size = New System.Drawing.Size(139, 20)
        Me.TB_typecomp_9.TabIndex = 588
        '
        'TB_typecomp_8
        '
        Me.TB_typecomp_8.Location = New System.Drawing.Point(77, 519)
        Me.TB_typecomp_8.Name = "TB_typecomp_8"
        Me.TB_typecomp_8.Size = New System.Drawing.Size(139, 20)
        Me.TB_typecomp_8.TabIndex = 587
        '
        'TB_typecomp_7
        '
        Me.TB_typecomp_7.Location = New System.Drawing.Point(77, 497)
        Me.TB_typecomp_7.Name = "TB_typecomp_7"
        Me.TB_typecomp_7.Size = New System.Drawing.Size(139, 20)
        Me.TB_typecomp_7.TabIndex = 586
        '
        'TB_typecomp_6
        '
        Me.TB_typecomp_6.Location = New System.Drawing.Point(77, 475)
        Me.TB_typecomp_6.Name = "TB_typecomp_6"
        Me.TB_typecomp_6.Size = New System.Drawing.Size(139, 20)
        Me.TB_typecomp_6.TabIndex = 585
        '
        'TB_Rcomp_5
        '
        Me.TB_Rcomp_5.Location = New System.Drawing.Point(667, 453)
        Me.TB_Rcomp_5.Name = "TB_Rcomp_5"
        Me.TB_Rcomp_5.Size = New System.Drawing.Size(118, 20)
        Me.TB_Rcomp_5.TabIndex = 580
        Me.TB_Rcomp_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_lambda_5
        '
        Me.TB_lambda_5.BackColor = System.Drawing.Color.White
        Me.TB_lambda_5.Location = New System.Drawing.Point(543, 453)
        Me.TB_lambda_5.Name = "TB_lambda_5"
        Me.TB_lambda_5.Size = New System.Drawing.Size(121, 20)
        Me.TB_lambda_5.TabIndex = 579
        Me.TB_lambda_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_ep_5
        '
        Me.TB_ep_5.BackColor = System.Drawing.Color.White
        Me.TB_ep_5.Location = New System.Drawing.Point(437, 453)
        Me.TB_ep_5.Name = "TB_ep_5"
        Me.TB_ep_5.Size = New System.Drawing.Size(104, 20)
        Me.TB_ep_5.TabIndex = 578
        Me.TB_ep_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_typemat_5
        '
        Me.TB_typemat_5.Location = New System.Drawing.Point(219, 453)
        Me.TB_typemat_5.Name = "TB_typemat_5"
        Me.TB_typemat_5.Size = New System.Drawing.Size(216, 20)
        Me.TB_typemat_5.TabIndex = 577
        '
        'TB_typecomp_5
        '
        Me.TB_typecomp_5.Location = New System.Drawing.Point(77, 453)
        Me.TB_typecomp_5.Name = "TB_typecomp_5"
        Me.TB_typecomp_5.Size = New System.Drawing.Size(139, 20)
        Me.TB_typecomp_5.TabIndex = 576
        '
        'TB_Rcomp_4
        '
        Me.TB_Rcomp_4.Location = New System.Drawing.Point(667, 431)
        Me.TB_Rcomp_4.Name = "TB_Rcomp_4"
        Me.TB_Rcomp_4.Size = New System.Drawing.Size(118, 20)
        Me.TB_Rcomp_4.TabIndex = 574
        Me.TB_Rcomp_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Rcomp_3
        '
        Me.TB_Rcomp_3.Location = New System.Drawing.Point(667, 409)
        Me.TB_Rcomp_3.Name = "TB_Rcomp_3"
        Me.TB_Rcomp_3.Size = New System.Drawing.Size(118, 20)
        Me.TB_Rcomp_3.TabIndex = 573
        Me.TB_Rcomp_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Rcomp_2
        '
        Me.TB_Rcomp_2.Location = New System.Drawing.Point(667, 387)
        Me.TB_Rcomp_2.Name = "TB_Rcomp_2"
        Me.TB_Rcomp_2.Size = New System.Drawing.Size(118, 20)
        Me.TB_Rcomp_2.TabIndex = 572
        Me.TB_Rcomp_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Rcomp_1
        '
        Me.TB_Rcomp_1.Location = New System.Drawing.Point(667, 365)
        Me.TB_Rcomp_1.Name = "TB_Rcomp_1"
        Me.TB_Rcomp_1.Size = New System.Drawing.Size(118, 20)
        Me.TB_Rcomp_1.TabIndex = 571
        Me.TB_Rcomp_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_lambda_4
        '
        Me.TB_lambda_4.BackColor = System.Drawing.Color.White
        Me.TB_lambda_4.Location = New System.Drawing.Point(543, 431)
        Me.TB_lambda_4.Name = "TB_lambda_4"
        Me.TB_lambda_4.Size = New System.Drawing.Size(121, 20)
        Me.TB_lambda_4.TabIndex = 570
        Me.TB_lambda_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_lambda_3
        '
        Me.TB_lambda_3.BackColor = System.Drawing.Color.White
        Me.TB_lambda_3.Location = New System.Drawing.Point(543, 409)
        Me.TB_lambda_3.Name = "TB_lambda_3"
        Me.TB_lambda_3.Size = New System.Drawing.Size(121, 20)
        Me.TB_lambda_3.TabIndex = 569
        Me.TB_lambda_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_lambda_2
        '
        Me.TB_lambda_2.BackColor = System.Drawing.Color.White
        Me.TB_lambda_2.Location = New System.Drawing.Point(543, 387)
        Me.TB_lambda_2.Name = "TB_lambda_2"
        Me.TB_lambda_2.Size = New System.Drawing.Size(121, 20)
        Me.TB_lambda_2.TabIndex = 568
        Me.TB_lambda_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_lambda_1
        '
        Me.TB_lambda_1.BackColor = System.Drawing.Color.White
        Me.TB_lambda_1.Location = New System.Drawing.Point(543, 365)
        Me.TB_lambda_1.Name = "TB_lambda_1"
        Me.TB_lambda_1.Size = New System.Drawing.Size(121, 20)
        Me.TB_lambda_1.TabIndex = 567
        Me.TB_lambda_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_ep_4
        '
        Me.TB_ep_4.BackColor = System.Drawing.Color.White
        Me.TB_ep_4.Location = New System.Drawing.Point(437, 431)
        Me.TB_ep_4.Name = "TB_ep_4"
        Me.TB_ep_4.Size = New System.Drawing.Size(104, 20)
        Me.TB_ep_4.TabIndex = 566
        Me.TB_ep_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_ep_3
        '
        Me.TB_ep_3.BackColor = System.Drawing.Color.White
        Me.TB_ep_3.Location = New System.Drawing.Point(437, 409)
        Me.TB_ep_3.Name = "TB_ep_3"
        Me.TB_ep_3.Size = New System.Drawing.Size(104, 20)
        Me.TB_ep_3.TabIndex = 565
        Me.TB_ep_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_ep_2
        '
        Me.TB_ep_2.BackColor = System.Drawing.Color.White
        Me.TB_ep_2.Location = New System.Drawing.Point(437, 387)
        Me.TB_ep_2.Name = "TB_ep_2"
        Me.TB_ep_2.Size = New System.Drawing.Size(104, 20)
        Me.TB_ep_2.TabIndex = 564
        Me.TB_ep_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_ep_1
        '
        Me.TB_ep_1.BackColor = System.Drawing.Color.White
        Me.TB_ep_1.Location = New System.Drawing.Point(437, 365)
        Me.TB_ep_1.Name = "TB_ep_1"
        Me.TB_ep_1.Size = New System.Drawing.Size(104, 20)
        Me.TB_ep_1.TabIndex = 563
        Me.TB_ep_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_typemat_4
        '
        Me.TB_typemat_4.Location = New System.Drawing.Point(219, 431)
        Me.TB_typemat_4.Name = "TB_typemat_4"
        Me.TB_typemat_4.Size = New System.Drawing.Size(216, 20)
        Me.TB_typemat_4.TabIndex = 562
        '
        'TB_typemat_3
        '
        Me.TB_typemat_3.Location = New System.Drawing.Point(219, 409)
        Me.TB_typemat_3.Name = "TB_typemat_3"
        Me.TB_typemat_3.Size = New System.Drawing.Size(216, 20)
        Me.TB_typemat_3.TabIndex = 561
        '
        'TB_typemat_2
        '
        Me.TB_typemat_2.Location = New System.Drawing.Point(219, 387)
        Me.TB_typemat_2.Name = "TB_typemat_2"
        Me.TB_typemat_2.Size = New System.Drawing.Size(216, 20)
        Me.TB_typemat_2.TabIndex = 560
        '
        'TB_typemat_1
        '
        Me.TB_typemat_1.Location = New System.Drawing.Point(219, 365)
        Me.TB_typemat_1.Name = "TB_typemat_1"
        Me.TB_typemat_1.Size = New System.Drawing.Size(216, 20)
        Me.TB_typemat_1.TabIndex = 559
        '
        'TB_typecomp_4
        '
        Me.TB_typecomp_4.Location = New System.Drawing.Point(77, 431)
        Me.TB_typecomp_4.Name = "TB_typecomp_4"
        Me.TB_typecomp_4.Size = New System.Drawing.Size(139, 20)
        Me.TB_typecomp_4.TabIndex = 558
        '
        'TB_typecomp_3
        '
        Me.TB_typecomp_3.Location = New System.Drawing.Point(77, 409)
        Me.TB_typecomp_3.Name = "TB_typecomp_3"
        Me.TB_typecomp_3.Size = New System.Drawing.Size(139, 20)
        Me.TB_typecomp_3.TabIndex = 557
        '
        'TB_typecomp_2
        '
        Me.TB_typecomp_2.Location = New System.Drawing.Point(77, 387)
        Me.TB_typecomp_2.Name = "TB_typecomp_2"
        Me.TB_typecomp_2.Size = New System.Drawing.Size(139, 20)
        Me.TB_typecomp_2.TabIndex = 556
        '
        'TB_typecomp_1
        '
        Me.TB_typecomp_1.Location = New System.Drawing.Point(77, 365)
        Me.TB_typecomp_1.Name = "TB_typecomp_1"
        Me.TB_typecomp_1.Size = New System.Drawing.Size(139, 20)
        Me.TB_typecomp_1.TabIndex = 555
        '
        'Button_calculer
        '
        Me.Button_calculer.Location = New System.Drawing.Point(406, 604)
        Me.Button_calculer.Name = "Button_calculer"
        Me.Button_calculer.Size = New System.Drawing.Size(121, 23)
        Me.Button_calculer.TabIndex = 554
        Me.Button_calculer.Text = "Calculer"
        Me.Button_calculer.UseVisualStyleBackColor = True
        '
        'LB_Rcomp_titre
        '
        Me.LB_Rcomp_titre.AutoSize = True
        Me.LB_Rcomp_titre.BackColor = System.Drawing.Color.White
        Me.LB_Rcomp_titre.Location = New System.Drawing.Point(693, 335)
        Me.LB_Rcomp_titre.Name = "LB_Rcomp_titre"
        Me.LB_Rcomp_titre.Size = New System.Drawing.Size(67, 13)
        Me.LB_Rcomp_titre.TabIndex = 553
        Me.LB_Rcomp_titre.Text = "Rcomposant"
        '
        'LB_typemat_titre
        '
        Me.LB_typemat_titre.AutoSize = True
        Me.LB_typemat_titre.BackColor = System.Drawing.Color.White
        Me.LB_typemat_titre.Location = New System.Drawing.Point(276, 335)
        Me.LB_typemat_titre.Name = "LB_typemat_titre"
        Me.LB_typemat_titre.Size = New System.Drawing.Size(90, 13)
        Me.LB_typemat_titre.TabIndex = 552
        Me.LB_typemat_titre.Text = "Type de Matériau"
        '
        'LB_ep_titre
        '
        Me.LB_ep_titre.AutoSize = True
        Me.LB_ep_titre.BackColor = System.Drawing.Color.White
        Me.LB_ep_titre.Location = New System.Drawing.Point(448, 335)
        Me.LB_ep_titre.Name = "LB_ep_titre"
        Me.LB_ep_titre.Size = New System.Drawing.Size(82, 13)
        Me.LB_ep_titre.TabIndex = 551
        Me.LB_ep_titre.Text = "Epaisseur ( cm )"
        '
        'LB_lambda_titre
        '
        Me.LB_lambda_titre.AutoSize = True
        Me.LB_lambda_titre.BackColor = System.Drawing.Color.White
        Me.LB_lambda_titre.Location = New System.Drawing.Point(572, 335)
        Me.LB_lambda_titre.Name = "LB_lambda_titre"
        Me.LB_lambda_titre.Size = New System.Drawing.Size(65, 13)
        Me.LB_lambda_titre.TabIndex = 550
        Me.LB_lambda_titre.Text = "Lambda ( λ )"
        '
        'LB_typecomp_titre
        '
        Me.LB_typecomp_titre.AutoSize = True
        Me.LB_typecomp_titre.BackColor = System.Drawing.Color.White
        Me.LB_typecomp_titre.Location = New System.Drawing.Point(93, 335)
        Me.LB_typecomp_titre.Name = "LB_typecomp_titre"
        Me.LB_typecomp_titre.Size = New System.Drawing.Size(101, 13)
        Me.LB_typecomp_titre.TabIndex = 549
        Me.LB_typecomp_titre.Text = "Type de composant"
        '
        'Button_36
        '
        Me.Button_36.Location = New System.Drawing.Point(1004, 632)
        Me.Button_36.Name = "Button_36"
        Me.Button_36.Size = New System.Drawing.Size(296, 23)
        Me.Button_36.TabIndex = 544
        Me.Button_36.UseVisualStyleBackColor = True
        '
        'Button_35
        '
        Me.Button_35.Location = New System.Drawing.Point(1004, 612)
        Me.Button_35.Name = "Button_35"
        Me.Button_35.Size = New System.Drawing.Size(296, 23)
        Me.Button_35.TabIndex = 543
        Me.Button_35.UseVisualStyleBackColor = True
        '
        'Button_34
        '
        Me.Button_34.Location = New System.Drawing.Point(1004, 592)
        Me.Button_34.Name = "Button_34"
        Me.Button_34.Size = New System.Drawing.Size(296, 23)
        Me.Button_34.TabIndex = 542
        Me.Button_34.UseVisualStyleBackColor = True
        '
        'Button_33
        '
        Me.Button_33.Location = New System.Drawing.Point(1004, 572)
        Me.Button_33.Name = "Button_33"
        Me.Button_33.Size = New System.Drawing.Size(296, 23)
        Me.Button_33.TabIndex = 541
        Me.Button_33.UseVisualStyleBackColor = True
        '
        'Button_32
        '
        Me.Button_32.Location = New System.Drawing.Point(1004, 552)
        Me.Button_32.Name = "Button_32"
        Me.Button_32.Size = New System.Drawing.Size(296, 23)
        Me.Button_32.TabIndex = 540
        Me.Button_32.UseVisualStyleBackColor = True
        '
        'Button_31
        '
        Me.Button_31.Location = New System.Drawing.Point(1004, 532)
        Me.Button_31.Name = "Button_31"
        Me.Button_31.Size = New System.Drawing.Size(296, 23)
        Me.Button_31.TabIndex = 539
        Me.Button_31.UseVisualStyleBackColor = True
        '
        'Button_30
        '
        Me.Button_30.Location = New System.Drawing.Point(1004, 512)
        Me.Button_30.Name = "Button_30"
        Me.Button_30.Size = New System.Drawing.Size(296, 23)
        Me.Button_30.TabIndex = 538
        Me.Button_30.UseVisualStyleBackColor = True
        '
        'Button_29
        '
        Me.Button_29.Location = New System.Drawing.Point(1004, 491)
        Me.Button_29.Name = "Button_29"
        Me.Button_29.Size = New System.Drawing.Size(296, 23)
        Me.Button_29.TabIndex = 537
        Me.Button_29.UseVisualStyleBackColor = True
        '
        'Button_28
        '
        Me.Button_28.Location = New System.Drawing.Point(1004, 471)
        Me.Button_28.Name = "Button_28"
        Me.Button_28.Size = New System.Drawing.Size(296, 23)
        Me.Button_28.TabIndex = 536
        Me.Button_28.UseVisualStyleBackColor = True
        '
        'Button_27
        '
        Me.Button_27.Location = New System.Drawing.Point(1004, 450)
        Me.Button_27.Name = "Button_27"
        Me.Button_27.Size = New System.Drawing.Size(296, 23)
        Me.Button_27.TabIndex = 535
        Me.Button_27.UseVisualStyleBackColor = True
        '
        'Button_26
        '
        Me.Button_26.Location = New System.Drawing.Point(1004, 430)
        Me.Button_26.Name = "Button_26"
        Me.Button_26.Size = New System.Drawing.Size(296, 23)
        Me.Button_26.TabIndex = 534
        Me.Button_26.UseVisualStyleBackColor = True
        '
        'Button_25
        '
        Me.Button_25.Location = New System.Drawing.Point(1004, 410)
        Me.Button_25.Name = "Button_25"
        Me.Button_25.Size = New System.Drawing.Size(296, 23)
        Me.Button_25.TabIndex = 533
        Me.Button_25.UseVisualStyleBackColor = True
        '
        'Button_24
        '
        Me.Button_24.Location = New System.Drawing.Point(1004, 390)
        Me.Button_24.Name = "Button_24"
        Me.Button_24.Size = New System.Drawing.Size(296, 23)
        Me.Button_24.TabIndex = 532
        Me.Button_24.UseVisualStyleBackColor = True
        '
        'Button_23
        '
        Me.Button_23.Location = New System.Drawing.Point(1004, 370)
        Me.Button_23.Name = "Button_23"
        Me.Button_23.Size = New System.Drawing.Size(296, 23)
        Me.Button_23.TabIndex = 531
        Me.Button_23.UseVisualStyleBackColor = True
        '
        'Button_22
        '
        Me.Button_22.Location = New System.Drawing.Point(1004, 350)
        Me.Button_22.Name = "Button_22"
        Me.Button_22.Size = New System.Drawing.Size(296, 23)
        Me.Button_22.TabIndex = 530
        Me.Button_22.UseVisualStyleBackColor = True
        '
        'Button_21
        '
        Me.Button_21.Location = New System.Drawing.Point(1004, 330)
        Me.Button_21.Name = "Button_21"
        Me.Button_21.Size = New System.Drawing.Size(296, 23)
        Me.Button_21.TabIndex = 529
        Me.Button_21.UseVisualStyleBackColor = True
        '
        'Button_20
        '
        Me.Button_20.Location = New System.Drawing.Point(1004, 310)
        Me.Button_20.Name = "Button_20"
        Me.Button_20.Size = New System.Drawing.Size(296, 23)
        Me.Button_20.TabIndex = 528
        Me.Button_20.UseVisualStyleBackColor = True
        '
        'Button_19
        '
        Me.Button_19.Location = New System.Drawing.Point(1004, 290)
        Me.Button_19.Name = "Button_19"
        Me.Button_19.Size = New System.Drawing.Size(296, 23)
        Me.Button_19.TabIndex = 527
        Me.Button_19.UseVisualStyleBackColor = True
        '
        'Button_18
        '
        Me.Button_18.Location = New System.Drawing.Point(1004, 270)
        Me.Button_18.Name = "Button_18"
        Me.Button_18.Size = New System.Drawing.Size(296, 23)
        Me.Button_18.TabIndex = 526
        Me.Button_18.UseVisualStyleBackColor = True
        '
        'Button_17
        '
        Me.Button_17.Location = New System.Drawing.Point(1004, 250)
        Me.Button_17.Name = "Button_17"
        Me.Button_17.Size = New System.Drawing.Size(296, 23)
        Me.Button_17.TabIndex = 525
        Me.Button_17.UseVisualStyleBackColor = True
        '
        'Button_16
        '
        Me.Button_16.Location = New System.Drawing.Point(1004, 230)
        Me.Button_16.Name = "Button_16"
        Me.Button_16.Size = New System.Drawing.Size(296, 23)
        Me.Button_16.TabIndex = 524
        Me.Button_16.UseVisualStyleBackColor = True
        '
        'Button_15
        '
        Me.Button_15.Location = New System.Drawing.Point(1004, 210)
        Me.Button_15.Name = "Button_15"
        Me.Button_15.Size = New System.Drawing.Size(296, 23)
        Me.Button_15.TabIndex = 523
        Me.Button_15.UseVisualStyleBackColor = True
        '
        'Button_14
        '
        Me.Button_14.Location = New System.Drawing.Point(1004, 190)
        Me.Button_14.Name = "Button_14"
        Me.Button_14.Size = New System.Drawing.Size(296, 23)
        Me.Button_14.TabIndex = 522
        Me.Button_14.UseVisualStyleBackColor = True
        '
        'Button_13
        '
        Me.Button_13.Location = New System.Drawing.Point(1004, 170)
        Me.Button_13.Name = "Button_13"
        Me.Button_13.Size = New System.Drawing.Size(296, 23)
        Me.Button_13.TabIndex = 521
        Me.Button_13.UseVisualStyleBackColor = True
        '
        'Button_12
        '
        Me.Button_12.Location = New System.Drawing.Point(1004, 150)
        Me.Button_12.Name = "Button_12"
        Me.Button_12.Size = New System.Drawing.Size(296, 23)
        Me.Button_12.TabIndex = 520
        Me.Button_12.UseVisualStyleBackColor = True
        '
        'Button_11
        '
        Me.Button_11.Location = New System.Drawing.Point(1004, 130)
        Me.Button_11.Name = "Button_11"
        Me.Button_11.Size = New System.Drawing.Size(296, 23)
        Me.Button_11.TabIndex = 519
        Me.Button_11.UseVisualStyleBackColor = True
        '
        'Button_10
        '
        Me.Button_10.Location = New System.Drawing.Point(1004, 110)
        Me.Button_10.Name = "Button_10"
        Me.Button_10.Size = New System.Drawing.Size(296, 23)
        Me.Button_10.TabIndex = 518
        Me.Button_10.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(382, 166)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(359, 24)
        Me.Label25.TabIndex = 507
        Me.Label25.Text = "Calcul de Déperdition d'un plancher :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BT_MOD_LIN
        '
        Me.BT_MOD_LIN.Location = New System.Drawing.Point(708, 110)
        Me.BT_MOD_LIN.Name = "BT_MOD_LIN"
        Me.BT_MOD_LIN.Size = New System.Drawing.Size(150, 30)
        Me.BT_MOD_LIN.TabIndex = 649
        Me.BT_MOD_LIN.Text = "Accès Déperdition Linéique"
        Me.BT_MOD_LIN.UseVisualStyleBackColor = True
        '
        'BT_MOD_PLAF
        '
        Me.BT_MOD_PLAF.Location = New System.Drawing.Point(552, 110)
        Me.BT_MOD_PLAF.Name = "BT_MOD_PLAF"
        Me.BT_MOD_PLAF.Size = New System.Drawing.Size(150, 30)
        Me.BT_MOD_PLAF.TabIndex = 648
        Me.BT_MOD_PLAF.Text = "Accès Déperdition Plafond"
        Me.BT_MOD_PLAF.UseVisualStyleBackColor = True
        '
        'BT_MOD_PLANCH
        '
        Me.BT_MOD_PLANCH.Location = New System.Drawing.Point(396, 110)
        Me.BT_MOD_PLANCH.Name = "BT_MOD_PLANCH"
        Me.BT_MOD_PLANCH.Size = New System.Drawing.Size(150, 30)
        Me.BT_MOD_PLANCH.TabIndex = 647
        Me.BT_MOD_PLANCH.Text = "Accès Déperdition Plancher"
        Me.BT_MOD_PLANCH.UseVisualStyleBackColor = True
        '
        'BT_MOD_MUR
        '
        Me.BT_MOD_MUR.Location = New System.Drawing.Point(240, 110)
        Me.BT_MOD_MUR.Name = "BT_MOD_MUR"
        Me.BT_MOD_MUR.Size = New System.Drawing.Size(150, 30)
        Me.BT_MOD_MUR.TabIndex = 646
        Me.BT_MOD_MUR.Text = "Accès Déperdition Mur"
        Me.BT_MOD_MUR.UseVisualStyleBackColor = True
        '
        'CB_choix_config
        '
        Me.CB_choix_config.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_choix_config.FormattingEnabled = True
        Me.CB_choix_config.Location = New System.Drawing.Point(420, 274)
        Me.CB_choix_config.Name = "CB_choix_config"
        Me.CB_choix_config.Size = New System.Drawing.Size(117, 21)
        Me.CB_choix_config.TabIndex = 663
        '
        'LB_emur_unit
        '
        Me.LB_emur_unit.AutoSize = True
        Me.LB_emur_unit.BackColor = System.Drawing.Color.White
        Me.LB_emur_unit.Location = New System.Drawing.Point(779, 244)
        Me.LB_emur_unit.Name = "LB_emur_unit"
        Me.LB_emur_unit.Size = New System.Drawing.Size(21, 13)
        Me.LB_emur_unit.TabIndex = 662
        Me.LB_emur_unit.Text = "cm"
        '
        'LB_box2_unit
        '
        Me.LB_box2_unit.AutoSize = True
        Me.LB_box2_unit.BackColor = System.Drawing.Color.White
        Me.LB_box2_unit.Location = New System.Drawing.Point(783, 288)
        Me.LB_box2_unit.Name = "LB_box2_unit"
        Me.LB_box2_unit.Size = New System.Drawing.Size(15, 13)
        Me.LB_box2_unit.TabIndex = 661
        Me.LB_box2_unit.Text = "m"
        '
        'LB_box1_unit
        '
        Me.LB_box1_unit.AutoSize = True
        Me.LB_box1_unit.BackColor = System.Drawing.Color.White
        Me.LB_box1_unit.Location = New System.Drawing.Point(783, 267)
        Me.LB_box1_unit.Name = "LB_box1_unit"
        Me.LB_box1_unit.Size = New System.Drawing.Size(15, 13)
        Me.LB_box1_unit.TabIndex = 660
        Me.LB_box1_unit.Text = "m"
        '
        'LB_emur
        '
        Me.LB_emur.AutoSize = True
        Me.LB_emur.BackColor = System.Drawing.Color.White
        Me.LB_emur.Location = New System.Drawing.Point(686, 244)
        Me.LB_emur.Name = "LB_emur"
        Me.LB_emur.Size = New System.Drawing.Size(37, 13)
        Me.LB_emur.TabIndex = 659
        Me.LB_emur.Text = "Epm ="
        '
        'LB_box2
        '
        Me.LB_box2.AutoSize = True
        Me.LB_box2.BackColor = System.Drawing.Color.White
        Me.LB_box2.Location = New System.Drawing.Point(686, 288)
        Me.LB_box2.Name = "LB_box2"
        Me.LB_box2.Size = New System.Drawing.Size(34, 13)
        Me.LB_box2.TabIndex = 658
        Me.LB_box2.Text = "Lap ="
        '
        'LB_box1
        '
        Me.LB_box1.AutoSize = True
        Me.LB_box1.BackColor = System.Drawing.Color.White
        Me.LB_box1.Location = New System.Drawing.Point(686, 267)
        Me.LB_box1.Name = "LB_box1"
        Me.LB_box1.Size = New System.Drawing.Size(34, 13)
        Me.LB_box1.TabIndex = 657
        Me.LB_box1.Text = "Lop ="
        '
        'CB_HIVER_ETE
        '
        Me.CB_HIVER_ETE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_HIVER_ETE.FormattingEnabled = True
        Me.CB_HIVER_ETE.Location = New System.Drawing.Point(685, 210)
        Me.CB_HIVER_ETE.Name = "CB_HIVER_ETE"
        Me.CB_HIVER_ETE.Size = New System.Drawing.Size(117, 21)
        Me.CB_HIVER_ETE.TabIndex = 656
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Location = New System.Drawing.Point(550, 288)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(88, 13)
        Me.Label28.TabIndex = 655
        Me.Label28.Text = "Largeur Plancher"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Location = New System.Drawing.Point(550, 266)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(97, 13)
        Me.Label27.TabIndex = 654
        Me.Label27.Text = "Longueur Plancher"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Location = New System.Drawing.Point(550, 244)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(131, 13)
        Me.Label26.TabIndex = 653
        Me.Label26.Text = "Epaisseur du mur extérieur"
        '
        'TB_Box2
        '
        Me.TB_Box2.AllowDrop = True
        Me.TB_Box2.Location = New System.Drawing.Point(685, 285)
        Me.TB_Box2.Name = "TB_Box2"
        Me.TB_Box2.Size = New System.Drawing.Size(118, 20)
        Me.TB_Box2.TabIndex = 652
        Me.TB_Box2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Box1
        '
        Me.TB_Box1.AllowDrop = True
        Me.TB_Box1.Location = New System.Drawing.Point(685, 263)
        Me.TB_Box1.Name = "TB_Box1"
        Me.TB_Box1.Size = New System.Drawing.Size(118, 20)
        Me.TB_Box1.TabIndex = 651
        Me.TB_Box1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Emur
        '
        Me.TB_Emur.AllowDrop = True
        Me.TB_Emur.Location = New System.Drawing.Point(685, 241)
        Me.TB_Emur.Name = "TB_Emur"
        Me.TB_Emur.Size = New System.Drawing.Size(118, 20)
        Me.TB_Emur.TabIndex = 650
        Me.TB_Emur.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(959, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(120, 60)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 645
        Me.PictureBox3.TabStop = False
        '
        'Button_9
        '
        Me.Button_9.Image = My.Resources.Resources.Icone_main
        Me.Button_9.Location = New System.Drawing.Point(49, 539)
        Me.Button_9.Name = "Button_9"
        Me.Button_9.Size = New System.Drawing.Size(28, 23)
        Me.Button_9.TabIndex = 584
        Me.Button_9.UseVisualStyleBackColor = True
        '
        'Button_8
        '
        Me.Button_8.Image = My.Resources.Resources.Icone_main
        Me.Button_8.Location = New System.Drawing.Point(49, 517)
        Me.Button_8.Name = "Button_8"
        Me.Button_8.Size = New System.Drawing.Size(28, 23)
        Me.Button_8.TabIndex = 583
        Me.Button_8.UseVisualStyleBackColor = True
        '
        'Button_7
        '
        Me.Button_7.Image = My.Resources.Resources.Icone_main
        Me.Button_7.Location = New System.Drawing.Point(49, 495)
        Me.Button_7.Name = "Button_7"
        Me.Button_7.Size = New System.Drawing.Size(28, 23)
        Me.Button_7.TabIndex = 582
        Me.Button_7.UseVisualStyleBackColor = True
        '
        'Button_6
        '
        Me.Button_6.Image = My.Resources.Resources.Icone_main
        Me.Button_6.Location = New System.Drawing.Point(49, 473)
        Me.Button_6.Name = "Button_6"
        Me.Button_6.Size = New System.Drawing.Size(28, 23)
        Me.Button_6.TabIndex = 581
        Me.Button_6.UseVisualStyleBackColor = True
        '
        'Button_5
        '
        Me.Button_5.Image = My.Resources.Resources.Icone_main
        Me.Button_5.Location = New System.Drawing.Point(49, 451)
        Me.Button_5.Name = "Button_5"
        Me.Button_5.Size = New System.Drawing.Size(28, 23)
        Me.Button_5.TabIndex = 575
        Me.Button_5.UseVisualStyleBackColor = True
        '
        'Button_4
        '
        Me.Button_4.Image = My.Resources.Resources.Icone_main
        Me.Button_4.Location = New System.Drawing.Point(49, 429)
        Me.Button_4.Name = "Button_4"
        Me.Button_4.Size = New System.Drawing.Size(28, 23)
        Me.Button_4.TabIndex = 548
        Me.Button_4.UseVisualStyleBackColor = True
        '
        'Button_3
        '
        Me.Button_3.Image = My.Resources.Resources.Icone_main
        Me.Button_3.Location = New System.Drawing.Point(49, 407)
        Me.Button_3.Name = "Button_3"
        Me.Button_3.Size = New System.Drawing.Size(28, 23)
        Me.Button_3.TabIndex = 547
        Me.Button_3.UseVisualStyleBackColor = True
        '
        'Button_2
        '
        Me.Button_2.Image = My.Resources.Resources.Icone_main
        Me.Button_2.Location = New System.Drawing.Point(49, 385)
        Me.Button_2.Name = "Button_2"
        Me.Button_2.Size = New System.Drawing.Size(28, 23)
        Me.Button_2.TabIndex = 546
        Me.Button_2.UseVisualStyleBackColor = True
        '
        'Button_1
        '
        Me.Button_1.Image = My.Resources.Resources.Icone_main
        Me.Button_1.Location = New System.Drawing.Point(49, 363)
        Me.Button_1.Name = "Button_1"
        Me.Button_1.Size = New System.Drawing.Size(28, 23)
        Me.Button_1.TabIndex = 545
        Me.Button_1.UseVisualStyleBackColor = True
        '
        'PB_6
        '
        Me.PB_6.Location = New System.Drawing.Point(974, 243)
        Me.PB_6.Name = "PB_6"
        Me.PB_6.Size = New System.Drawing.Size(11, 263)
        Me.PB_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_6.TabIndex = 517
        Me.PB_6.TabStop = False
        '
        'PB_7
        '
        Me.PB_7.Location = New System.Drawing.Point(991, 243)
        Me.PB_7.Name = "PB_7"
        Me.PB_7.Size = New System.Drawing.Size(10, 263)
        Me.PB_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_7.TabIndex = 516
        Me.PB_7.TabStop = False
        '
        'PB_8
        '
        Me.PB_8.Location = New System.Drawing.Point(1007, 243)
        Me.PB_8.Name = "PB_8"
        Me.PB_8.Size = New System.Drawing.Size(11, 263)
        Me.PB_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_8.TabIndex = 515
        Me.PB_8.TabStop = False
        '
        'PB_9
        '
        Me.PB_9.Location = New System.Drawing.Point(1024, 243)
        Me.PB_9.Name = "PB_9"
        Me.PB_9.Size = New System.Drawing.Size(10, 263)
        Me.PB_9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_9.TabIndex = 514
        Me.PB_9.TabStop = False
        '
        'PB_5
        '
        Me.PB_5.Location = New System.Drawing.Point(957, 243)
        Me.PB_5.Name = "PB_5"
        Me.PB_5.Size = New System.Drawing.Size(11, 263)
        Me.PB_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_5.TabIndex = 513
        Me.PB_5.TabStop = False
        '
        'PB_4
        '
        Me.PB_4.Location = New System.Drawing.Point(940, 243)
        Me.PB_4.Name = "PB_4"
        Me.PB_4.Size = New System.Drawing.Size(11, 263)
        Me.PB_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_4.TabIndex = 512
        Me.PB_4.TabStop = False
        '
        'PB_3
        '
        Me.PB_3.Location = New System.Drawing.Point(924, 243)
        Me.PB_3.Name = "PB_3"
        Me.PB_3.Size = New System.Drawing.Size(10, 263)
        Me.PB_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_3.TabIndex = 511
        Me.PB_3.TabStop = False
        '
        'PB_1
        '
        Me.PB_1.Location = New System.Drawing.Point(891, 243)
        Me.PB_1.Name = "PB_1"
        Me.PB_1.Size = New System.Drawing.Size(11, 263)
        Me.PB_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_1.TabIndex = 510
        Me.PB_1.TabStop = False
        '
        'PB_2
        '
        Me.PB_2.Location = New System.Drawing.Point(908, 243)
        Me.PB_2.Name = "PB_2"
        Me.PB_2.Size = New System.Drawing.Size(10, 263)
        Me.PB_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_2.TabIndex = 509
        Me.PB_2.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(120, 0)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(120, 60)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 508
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(840, 0)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(120, 60)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 506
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
        Me.PictureBox8.TabIndex = 505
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
        Me.PictureBox7.TabIndex = 504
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
        Me.PictureBox6.TabIndex = 503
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
        Me.PictureBox5.TabIndex = 502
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
        Me.PictureBox4.TabIndex = 501
        Me.PictureBox4.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(120, 133)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 500
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 131)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(22, 800)
        Me.PictureBox1.TabIndex = 499
        Me.PictureBox1.TabStop = False
        '
        'PB_tableau
        '
        Me.PB_tableau.Image = My.Resources.Resources.encadré_2
        Me.PB_tableau.Location = New System.Drawing.Point(39, 319)
        Me.PB_tableau.Name = "PB_tableau"
        Me.PB_tableau.Size = New System.Drawing.Size(772, 264)
        Me.PB_tableau.TabIndex = 786
        Me.PB_tableau.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.Bouton_calculer_grand
        Me.PictureBox11.Location = New System.Drawing.Point(400, 597)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(505, 46)
        Me.PictureBox11.TabIndex = 787
        Me.PictureBox11.TabStop = False
        '
        'BT_retour
        '
        Me.BT_retour.Location = New System.Drawing.Point(1004, 81)
        Me.BT_retour.Name = "BT_retour"
        Me.BT_retour.Size = New System.Drawing.Size(296, 23)
        Me.BT_retour.TabIndex = 793
        Me.BT_retour.Text = "retour"
        Me.BT_retour.UseVisualStyleBackColor = True
        '
        'LBL_recalc
        '
        Me.LBL_recalc.AutoSize = True
        Me.LBL_recalc.ForeColor = System.Drawing.Color.Red
        Me.LBL_recalc.Location = New System.Drawing.Point(517, 652)
        Me.LBL_recalc.Name = "LBL_recalc"
        Me.LBL_recalc.Size = New System.Drawing.Size(289, 13)
        Me.LBL_recalc.TabIndex = 794
        Me.LBL_recalc.Text = "Vous devez recalculer la solution après chaque modification"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(908, 604)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(76, 22)
        Me.Button1.TabIndex = 795
        Me.Button1.Text = "Enregistrer"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(864, 110)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(131, 30)
        Me.Button2.TabIndex = 798
        Me.Button2.Text = "Déperditions globales"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'DepAcceuilPlancher
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(1324, 674)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LBL_recalc)
        Me.Controls.Add(Me.BT_retour)
        Me.Controls.Add(Me.CB_choix_config)
        Me.Controls.Add(Me.LB_emur_unit)
        Me.Controls.Add(Me.LB_box2_unit)
        Me.Controls.Add(Me.LB_box1_unit)
        Me.Controls.Add(Me.LB_emur)
        Me.Controls.Add(Me.LB_box2)
        Me.Controls.Add(Me.LB_box1)
        Me.Controls.Add(Me.CB_HIVER_ETE)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.TB_Box2)
        Me.Controls.Add(Me.TB_Box1)
        Me.Controls.Add(Me.TB_Emur)
        Me.Controls.Add(Me.BT_MOD_LIN)
        Me.Controls.Add(Me.BT_MOD_PLAF)
        Me.Controls.Add(Me.BT_MOD_PLANCH)
        Me.Controls.Add(Me.BT_MOD_MUR)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.LB_epunit_8)
        Me.Controls.Add(Me.LB_epunit_7)
        Me.Controls.Add(Me.LB_epunit_6)
        Me.Controls.Add(Me.LB_epunit_5)
        Me.Controls.Add(Me.LB_epunit_4)
        Me.Controls.Add(Me.LB_epunit_3)
        Me.Controls.Add(Me.LB_epunit_2)
        Me.Controls.Add(Me.LB_epunit_1)
        Me.Controls.Add(Me.TB_ResultatEp)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.LB_lambdaunit_9)
        Me.Controls.Add(Me.LB_lambdaunit_8)
        Me.Controls.Add(Me.LB_lambdaunit_7)
        Me.Controls.Add(Me.LB_lambdaunit_6)
        Me.Controls.Add(Me.LB_lambdaunit_5)
        Me.Controls.Add(Me.LB_lambdaunit_4)
        Me.Controls.Add(Me.LB_lambdaunit_3)
        Me.Controls.Add(Me.LB_lambdaunit_2)
        Me.Controls.Add(Me.LB_lambdaunit_1)
        Me.Controls.Add(Me.LB_lambda_9)
        Me.Controls.Add(Me.LB_lambda_8)
        Me.Controls.Add(Me.LB_lambda_7)
        Me.Controls.Add(Me.LB_lambda_6)
        Me.Controls.Add(Me.LB_lambda_5)
        Me.Controls.Add(Me.LB_lambda_4)
        Me.Controls.Add(Me.LB_lambda_3)
        Me.Controls.Add(Me.LB_lambda_2)
        Me.Controls.Add(Me.LB_ep_8)
        Me.Controls.Add(Me.LB_ep_7)
        Me.Controls.Add(Me.LB_ep_6)
        Me.Controls.Add(Me.LB_ep_5)
        Me.Controls.Add(Me.LB_ep_4)
        Me.Controls.Add(Me.LB_ep_3)
        Me.Controls.Add(Me.LB_ep_2)
        Me.Controls.Add(Me.LB_ep_1)
        Me.Controls.Add(Me.LB_lambda_1)
        Me.Controls.Add(Me.TB_ResultatU)
        Me.Controls.Add(Me.CB_nombre_comp)
        Me.Controls.Add(Me.TB_Rcomp_8)
        Me.Controls.Add(Me.TB_Rcomp_7)
        Me.Controls.Add(Me.TB_Rcomp_6)
        Me.Controls.Add(Me.TB_lambda_9)
        Me.Controls.Add(Me.TB_lambda_8)
        Me.Controls.Add(Me.TB_lambda_7)
        Me.Controls.Add(Me.TB_lambda_6)
        Me.Controls.Add(Me.TB_ep_8)
        Me.Controls.Add(Me.TB_ep_7)
        Me.Controls.Add(Me.TB_ep_6)
        Me.Controls.Add(Me.TB_typemat_9)
        Me.Controls.Add(Me.TB_typemat_8)
        Me.Controls.Add(Me.TB_typemat_7)
        Me.Controls.Add(Me.TB_typemat_6)
        Me.Controls.Add(Me.TB_typecomp_9)
        Me.Controls.Add(Me.TB_typecomp_8)
        Me.Controls.Add(Me.TB_typecomp_7)
        Me.Controls.Add(Me.TB_typecomp_6)
        Me.Controls.Add(Me.Button_9)
        Me.Controls.Add(Me.Button_8)
        Me.Controls.Add(Me.Button_7)
        Me.Controls.Add(Me.Button_6)
        Me.Controls.Add(Me.TB_Rcomp_5)
        Me.Controls.Add(Me.TB_lambda_5)
        Me.Controls.Add(Me.TB_ep_5)
        Me.Controls.Add(Me.TB_typemat_5)
        Me.Controls.Add(Me.TB_typecomp_5)
        Me.Controls.Add(Me.Button_5)
        Me.Controls.Add(Me.TB_Rcomp_4)
        Me.Controls.Add(Me.TB_Rcomp_3)
        Me.Controls.Add(Me.TB_Rcomp_2)
        Me.Controls.Add(Me.TB_Rcomp_1)
        Me.Controls.Add(Me.TB_lambda_4)
        Me.Controls.Add(Me.TB_lambda_3)
        Me.Controls.Add(Me.TB_lambda_2)
        Me.Controls.Add(Me.TB_lambda_1)
        Me.Controls.Add(Me.TB_ep_4)
        Me.Controls.Add(Me.TB_ep_3)
        Me.Controls.Add(Me.TB_ep_2)
        Me.Controls.Add(Me.TB_ep_1)
        Me.Controls.Add(Me.TB_typemat_4)
        Me.Controls.Add(Me.TB_typemat_3)
        Me.Controls.Add(Me.TB_typemat_2)
        Me.Controls.Add(Me.TB_typemat_1)
        Me.Controls.Add(Me.TB_typecomp_4)
        Me.Controls.Add(Me.TB_typecomp_3)
        Me.Controls.Add(Me.TB_typecomp_2)
        Me.Controls.Add(Me.TB_typecomp_1)
        Me.Controls.Add(Me.Button_calculer)
        Me.Controls.Add(Me.LB_Rcomp_titre)
        Me.Controls.Add(Me.LB_typemat_titre)
        Me.Controls.Add(Me.LB_ep_titre)
        Me.Controls.Add(Me.LB_lambda_titre)
        Me.Controls.Add(Me.LB_typecomp_titre)
        Me.Controls.Add(Me.Button_4)
        Me.Controls.Add(Me.Button_3)
        Me.Controls.Add(Me.Button_2)
        Me.Controls.Add(Me.Button_1)
        Me.Controls.Add(Me.Button_36)
        Me.Controls.Add(Me.Button_35)
        Me.Controls.Add(Me.Button_34)
        Me.Controls.Add(Me.Button_33)
        Me.Controls.Add(Me.Button_32)
        Me.Controls.Add(Me.Button_31)
        Me.Controls.Add(Me.Button_30)
        Me.Controls.Add(Me.Button_29)
        Me.Controls.Add(Me.Button_28)
        Me.Controls.Add(Me.Button_27)
        Me.Controls.Add(Me.Button_26)
        Me.Controls.Add(Me.Button_25)
        Me.Controls.Add(Me.Button_24)
        Me.Controls.Add(Me.Button_23)
        Me.Controls.Add(Me.Button_22)
        Me.Controls.Add(Me.Button_21)
        Me.Controls.Add(Me.Button_20)
        Me.Controls.Add(Me.Button_19)
        Me.Controls.Add(Me.Button_18)
        Me.Controls.Add(Me.Button_17)
        Me.Controls.Add(Me.Button_16)
        Me.Controls.Add(Me.Button_15)
        Me.Controls.Add(Me.Button_14)
        Me.Controls.Add(Me.Button_13)
        Me.Controls.Add(Me.Button_12)
        Me.Controls.Add(Me.Button_11)
        Me.Controls.Add(Me.Button_10)
        Me.Controls.Add(Me.PB_6)
        Me.Controls.Add(Me.PB_7)
        Me.Controls.Add(Me.PB_8)
        Me.Controls.Add(Me.PB_9)
        Me.Controls.Add(Me.PB_5)
        Me.Controls.Add(Me.PB_4)
        Me.Controls.Add(Me.PB_3)
        Me.Controls.Add(Me.PB_1)
        Me.Controls.Add(Me.PB_2)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PB_tableau)
        Me.Controls.Add(Me.PictureBox11)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DepAcceuilPlancher"
        Me.Text = "Pro' fluid 44"
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_tableau, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
