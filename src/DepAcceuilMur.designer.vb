Partial Class DepAcceuilMur
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DepAcceuilMur))
        Me.LB_epunit_9 = New System.Windows.Forms.Label()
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
        Me.LB_ep_9 = New System.Windows.Forms.Label()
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
        Me.TB_Rcomp_9 = New System.Windows.Forms.TextBox()
        Me.TB_Rcomp_8 = New System.Windows.Forms.TextBox()
        Me.TB_Rcomp_7 = New System.Windows.Forms.TextBox()
        Me.TB_Rcomp_6 = New System.Windows.Forms.TextBox()
        Me.TB_lambda_9 = New System.Windows.Forms.TextBox()
        Me.TB_lambda_8 = New System.Windows.Forms.TextBox()
        Me.TB_lambda_7 = New System.Windows.Forms.TextBox()
        Me.TB_lambda_6 = New System.Windows.Forms.TextBox()
        Me.TB_ep_9 = New System.Windows.Forms.TextBox()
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
        Me.CBox_LNC = New System.Windows.Forms.CheckBox()
        Me.TB_ResultatU_LNC = New System.Windows.Forms.TextBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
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
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.BT_retour = New System.Windows.Forms.Button()
        Me.LBL_recalc = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LB_epunit_9
        '
        Me.LB_epunit_9.AutoSize = True
        Me.LB_epunit_9.BackColor = System.Drawing.Color.White
        Me.LB_epunit_9.Location = New System.Drawing.Point(687, 670)
        Me.LB_epunit_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_epunit_9.Name = "LB_epunit_9"
        Me.LB_epunit_9.Size = New System.Drawing.Size(26, 17)
        Me.LB_epunit_9.TabIndex = 497
        Me.LB_epunit_9.Text = "cm"
        '
        'LB_epunit_8
        '
        Me.LB_epunit_8.AutoSize = True
        Me.LB_epunit_8.BackColor = System.Drawing.Color.White
        Me.LB_epunit_8.Location = New System.Drawing.Point(687, 642)
        Me.LB_epunit_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_epunit_8.Name = "LB_epunit_8"
        Me.LB_epunit_8.Size = New System.Drawing.Size(26, 17)
        Me.LB_epunit_8.TabIndex = 496
        Me.LB_epunit_8.Text = "cm"
        '
        'LB_epunit_7
        '
        Me.LB_epunit_7.AutoSize = True
        Me.LB_epunit_7.BackColor = System.Drawing.Color.White
        Me.LB_epunit_7.Location = New System.Drawing.Point(687, 615)
        Me.LB_epunit_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_epunit_7.Name = "LB_epunit_7"
        Me.LB_epunit_7.Size = New System.Drawing.Size(26, 17)
        Me.LB_epunit_7.TabIndex = 495
        Me.LB_epunit_7.Text = "cm"
        '
        'LB_epunit_6
        '
        Me.LB_epunit_6.AutoSize = True
        Me.LB_epunit_6.BackColor = System.Drawing.Color.White
        Me.LB_epunit_6.Location = New System.Drawing.Point(687, 588)
        Me.LB_epunit_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_epunit_6.Name = "LB_epunit_6"
        Me.LB_epunit_6.Size = New System.Drawing.Size(26, 17)
        Me.LB_epunit_6.TabIndex = 494
        Me.LB_epunit_6.Text = "cm"
        '
        'LB_epunit_5
        '
        Me.LB_epunit_5.AutoSize = True
        Me.LB_epunit_5.BackColor = System.Drawing.Color.White
        Me.LB_epunit_5.Location = New System.Drawing.Point(687, 561)
        Me.LB_epunit_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_epunit_5.Name = "LB_epunit_5"
        Me.LB_epunit_5.Size = New System.Drawing.Size(26, 17)
        Me.LB_epunit_5.TabIndex = 493
        Me.LB_epunit_5.Text = "cm"
        '
        'LB_epunit_4
        '
        Me.LB_epunit_4.AutoSize = True
        Me.LB_epunit_4.BackColor = System.Drawing.Color.White
        Me.LB_epunit_4.Location = New System.Drawing.Point(687, 534)
        Me.LB_epunit_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_epunit_4.Name = "LB_epunit_4"
        Me.LB_epunit_4.Size = New System.Drawing.Size(26, 17)
        Me.LB_epunit_4.TabIndex = 492
        Me.LB_epunit_4.Text = "cm"
        '
        'LB_epunit_3
        '
        Me.LB_epunit_3.AutoSize = True
        Me.LB_epunit_3.BackColor = System.Drawing.Color.White
        Me.LB_epunit_3.Location = New System.Drawing.Point(687, 507)
        Me.LB_epunit_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_epunit_3.Name = "LB_epunit_3"
        Me.LB_epunit_3.Size = New System.Drawing.Size(26, 17)
        Me.LB_epunit_3.TabIndex = 491
        Me.LB_epunit_3.Text = "cm"
        '
        'LB_epunit_2
        '
        Me.LB_epunit_2.AutoSize = True
        Me.LB_epunit_2.BackColor = System.Drawing.Color.White
        Me.LB_epunit_2.Location = New System.Drawing.Point(687, 480)
        Me.LB_epunit_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_epunit_2.Name = "LB_epunit_2"
        Me.LB_epunit_2.Size = New System.Drawing.Size(26, 17)
        Me.LB_epunit_2.TabIndex = 490
        Me.LB_epunit_2.Text = "cm"
        '
        'LB_epunit_1
        '
        Me.LB_epunit_1.AutoSize = True
        Me.LB_epunit_1.BackColor = System.Drawing.Color.White
        Me.LB_epunit_1.Location = New System.Drawing.Point(687, 453)
        Me.LB_epunit_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_epunit_1.Name = "LB_epunit_1"
        Me.LB_epunit_1.Size = New System.Drawing.Size(26, 17)
        Me.LB_epunit_1.TabIndex = 489
        Me.LB_epunit_1.Text = "cm"
        '
        'TB_ResultatEp
        '
        Me.TB_ResultatEp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.TB_ResultatEp.Location = New System.Drawing.Point(953, 743)
        Me.TB_ResultatEp.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_ResultatEp.Name = "TB_ResultatEp"
        Me.TB_ResultatEp.ReadOnly = True
        Me.TB_ResultatEp.Size = New System.Drawing.Size(220, 26)
        Me.TB_ResultatEp.TabIndex = 488
        Me.TB_ResultatEp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(156, 271)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(267, 17)
        Me.Label24.TabIndex = 487
        Me.Label24.Text = "Choisir le nombre de composant du mur :"
        '
        'LB_lambdaunit_9
        '
        Me.LB_lambdaunit_9.AutoSize = True
        Me.LB_lambdaunit_9.BackColor = System.Drawing.Color.White
        Me.LB_lambdaunit_9.Location = New System.Drawing.Point(829, 670)
        Me.LB_lambdaunit_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_lambdaunit_9.Name = "LB_lambdaunit_9"
        Me.LB_lambdaunit_9.Size = New System.Drawing.Size(49, 17)
        Me.LB_lambdaunit_9.TabIndex = 486
        Me.LB_lambdaunit_9.Text = "W/m.K"
        '
        'LB_lambdaunit_8
        '
        Me.LB_lambdaunit_8.AutoSize = True
        Me.LB_lambdaunit_8.BackColor = System.Drawing.Color.White
        Me.LB_lambdaunit_8.Location = New System.Drawing.Point(829, 642)
        Me.LB_lambdaunit_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_lambdaunit_8.Name = "LB_lambdaunit_8"
        Me.LB_lambdaunit_8.Size = New System.Drawing.Size(49, 17)
        Me.LB_lambdaunit_8.TabIndex = 485
        Me.LB_lambdaunit_8.Text = "W/m.K"
        '
        'LB_lambdaunit_7
        '
        Me.LB_lambdaunit_7.AutoSize = True
        Me.LB_lambdaunit_7.BackColor = System.Drawing.Color.White
        Me.LB_lambdaunit_7.Location = New System.Drawing.Point(829, 615)
        Me.LB_lambdaunit_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_lambdaunit_7.Name = "LB_lambdaunit_7"
        Me.LB_lambdaunit_7.Size = New System.Drawing.Size(49, 17)
        Me.LB_lambdaunit_7.TabIndex = 484
        Me.LB_lambdaunit_7.Text = "W/m.K"
        '
        'LB_lambdaunit_6
        '
        Me.LB_lambdaunit_6.AutoSize = True
        Me.LB_lambdaunit_6.BackColor = System.Drawing.Color.White
        Me.LB_lambdaunit_6.Location = New System.Drawing.Point(829, 588)
        Me.LB_lambdaunit_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_lambdaunit_6.Name = "LB_lambdaunit_6"
        Me.LB_lambdaunit_6.Size = New System.Drawing.Size(49, 17)
        Me.LB_lambdaunit_6.TabIndex = 483
        Me.LB_lambdaunit_6.Text = "W/m.K"
        '
        'LB_lambdaunit_5
        '
        Me.LB_lambdaunit_5.AutoSize = True
        Me.LB_lambdaunit_5.BackColor = System.Drawing.Color.White
        Me.LB_lambdaunit_5.Location = New System.Drawing.Point(829, 561)
        Me.LB_lambdaunit_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_lambdaunit_5.Name = "LB_lambdaunit_5"
        Me.LB_lambdaunit_5.Size = New System.Drawing.Size(49, 17)
        Me.LB_lambdaunit_5.TabIndex = 482
        Me.LB_lambdaunit_5.Text = "W/m.K"
        '
        'LB_lambdaunit_4
        '
        Me.LB_lambdaunit_4.AutoSize = True
        Me.LB_lambdaunit_4.BackColor = System.Drawing.Color.White
        Me.LB_lambdaunit_4.Location = New System.Drawing.Point(829, 534)
        Me.LB_lambdaunit_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_lambdaunit_4.Name = "LB_lambdaunit_4"
        Me.LB_lambdaunit_4.Size = New System.Drawing.Size(49, 17)
        Me.LB_lambdaunit_4.TabIndex = 481
        Me.LB_lambdaunit_4.Text = "W/m.K"
        '
        'LB_lambdaunit_3
        '
        Me.LB_lambdaunit_3.AutoSize = True
        Me.LB_lambdaunit_3.BackColor = System.Drawing.Color.White
        Me.LB_lambdaunit_3.Location = New System.Drawing.Point(829, 507)
        Me.LB_lambdaunit_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_lambdaunit_3.Name = "LB_lambdaunit_3"
        Me.LB_lambdaunit_3.Size = New System.Drawing.Size(49, 17)
        Me.LB_lambdaunit_3.TabIndex = 480
        Me.LB_lambdaunit_3.Text = "W/m.K"
        '
        'LB_lambdaunit_2
        '
        Me.LB_lambdaunit_2.AutoSize = True
        Me.LB_lambdaunit_2.BackColor = System.Drawing.Color.White
        Me.LB_lambdaunit_2.Location = New System.Drawing.Point(829, 480)
        Me.LB_lambdaunit_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_lambdaunit_2.Name = "LB_lambdaunit_2"
        Me.LB_lambdaunit_2.Size = New System.Drawing.Size(49, 17)
        Me.LB_lambdaunit_2.TabIndex = 479
        Me.LB_lambdaunit_2.Text = "W/m.K"
        '
        'LB_lambdaunit_1
        '
        Me.LB_lambdaunit_1.AutoSize = True
        Me.LB_lambdaunit_1.BackColor = System.Drawing.Color.White
        Me.LB_lambdaunit_1.Location = New System.Drawing.Point(829, 453)
        Me.LB_lambdaunit_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_lambdaunit_1.Name = "LB_lambdaunit_1"
        Me.LB_lambdaunit_1.Size = New System.Drawing.Size(49, 17)
        Me.LB_lambdaunit_1.TabIndex = 478
        Me.LB_lambdaunit_1.Text = "W/m.K"
        '
        'LB_lambda_9
        '
        Me.LB_lambda_9.AutoSize = True
        Me.LB_lambda_9.BackColor = System.Drawing.Color.White
        Me.LB_lambda_9.Location = New System.Drawing.Point(736, 670)
        Me.LB_lambda_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_lambda_9.Name = "LB_lambda_9"
        Me.LB_lambda_9.Size = New System.Drawing.Size(35, 17)
        Me.LB_lambda_9.TabIndex = 477
        Me.LB_lambda_9.Text = "λ9 ="
        '
        'LB_lambda_8
        '
        Me.LB_lambda_8.AutoSize = True
        Me.LB_lambda_8.BackColor = System.Drawing.Color.White
        Me.LB_lambda_8.Location = New System.Drawing.Point(736, 642)
        Me.LB_lambda_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_lambda_8.Name = "LB_lambda_8"
        Me.LB_lambda_8.Size = New System.Drawing.Size(35, 17)
        Me.LB_lambda_8.TabIndex = 476
        Me.LB_lambda_8.Text = "λ8 ="
        '
        'LB_lambda_7
        '
        Me.LB_lambda_7.AutoSize = True
        Me.LB_lambda_7.BackColor = System.Drawing.Color.White
        Me.LB_lambda_7.Location = New System.Drawing.Point(736, 615)
        Me.LB_lambda_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_lambda_7.Name = "LB_lambda_7"
        Me.LB_lambda_7.Size = New System.Drawing.Size(35, 17)
        Me.LB_lambda_7.TabIndex = 475
        Me.LB_lambda_7.Text = "λ7 ="
        '
        'LB_lambda_6
        '
        Me.LB_lambda_6.AutoSize = True
        Me.LB_lambda_6.BackColor = System.Drawing.Color.White
        Me.LB_lambda_6.Location = New System.Drawing.Point(736, 588)
        Me.LB_lambda_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_lambda_6.Name = "LB_lambda_6"
        Me.LB_lambda_6.Size = New System.Drawing.Size(35, 17)
        Me.LB_lambda_6.TabIndex = 474
        Me.LB_lambda_6.Text = "λ6 ="
        '
        'LB_lambda_5
        '
        Me.LB_lambda_5.AutoSize = True
        Me.LB_lambda_5.BackColor = System.Drawing.Color.White
        Me.LB_lambda_5.Location = New System.Drawing.Point(736, 561)
        Me.LB_lambda_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_lambda_5.Name = "LB_lambda_5"
        Me.LB_lambda_5.Size = New System.Drawing.Size(35, 17)
        Me.LB_lambda_5.TabIndex = 473
        Me.LB_lambda_5.Text = "λ5 ="
        '
        'LB_lambda_4
        '
        Me.LB_lambda_4.AutoSize = True
        Me.LB_lambda_4.BackColor = System.Drawing.Color.White
        Me.LB_lambda_4.Location = New System.Drawing.Point(733, 534)
        Me.LB_lambda_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_lambda_4.Name = "LB_lambda_4"
        Me.LB_lambda_4.Size = New System.Drawing.Size(35, 17)
        Me.LB_lambda_4.TabIndex = 472
        Me.LB_lambda_4.Text = "λ4 ="
        '
        'LB_lambda_3
        '
        Me.LB_lambda_3.AutoSize = True
        Me.LB_lambda_3.BackColor = System.Drawing.Color.White
        Me.LB_lambda_3.Location = New System.Drawing.Point(733, 507)
        Me.LB_lambda_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_lambda_3.Name = "LB_lambda_3"
        Me.LB_lambda_3.Size = New System.Drawing.Size(35, 17)
        Me.LB_lambda_3.TabIndex = 471
        Me.LB_lambda_3.Text = "λ3 ="
        '
        'LB_lambda_2
        '
        Me.LB_lambda_2.AutoSize = True
        Me.LB_lambda_2.BackColor = System.Drawing.Color.White
        Me.LB_lambda_2.Location = New System.Drawing.Point(733, 480)
        Me.LB_lambda_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_lambda_2.Name = "LB_lambda_2"
        Me.LB_lambda_2.Size = New System.Drawing.Size(35, 17)
        Me.LB_lambda_2.TabIndex = 470
        Me.LB_lambda_2.Text = "λ2 ="
        '
        'LB_ep_9
        '
        Me.LB_ep_9.AutoSize = True
        Me.LB_ep_9.BackColor = System.Drawing.Color.White
        Me.LB_ep_9.Location = New System.Drawing.Point(584, 670)
        Me.LB_ep_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_ep_9.Name = "LB_ep_9"
        Me.LB_ep_9.Size = New System.Drawing.Size(45, 17)
        Me.LB_ep_9.TabIndex = 469
        Me.LB_ep_9.Text = "Ep9 ="
        '
        'LB_ep_8
        '
        Me.LB_ep_8.AutoSize = True
        Me.LB_ep_8.BackColor = System.Drawing.Color.White
        Me.LB_ep_8.Location = New System.Drawing.Point(584, 642)
        Me.LB_ep_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_ep_8.Name = "LB_ep_8"
        Me.LB_ep_8.Size = New System.Drawing.Size(45, 17)
        Me.LB_ep_8.TabIndex = 468
        Me.LB_ep_8.Text = "Ep8 ="
        '
        'LB_ep_7
        '
        Me.LB_ep_7.AutoSize = True
        Me.LB_ep_7.BackColor = System.Drawing.Color.White
        Me.LB_ep_7.Location = New System.Drawing.Point(584, 615)
        Me.LB_ep_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_ep_7.Name = "LB_ep_7"
        Me.LB_ep_7.Size = New System.Drawing.Size(45, 17)
        Me.LB_ep_7.TabIndex = 467
        Me.LB_ep_7.Text = "Ep7 ="
        '
        'LB_ep_6
        '
        Me.LB_ep_6.AutoSize = True
        Me.LB_ep_6.BackColor = System.Drawing.Color.White
        Me.LB_ep_6.Location = New System.Drawing.Point(584, 588)
        Me.LB_ep_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_ep_6.Name = "LB_ep_6"
        Me.LB_ep_6.Size = New System.Drawing.Size(45, 17)
        Me.LB_ep_6.TabIndex = 466
        Me.LB_ep_6.Text = "Ep6 ="
        '
        'LB_ep_5
        '
        Me.LB_ep_5.AutoSize = True
        Me.LB_ep_5.BackColor = System.Drawing.Color.White
        Me.LB_ep_5.Location = New System.Drawing.Point(584, 561)
        Me.LB_ep_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_ep_5.Name = "LB_ep_5"
        Me.LB_ep_5.Size = New System.Drawing.Size(45, 17)
        Me.LB_ep_5.TabIndex = 465
        Me.LB_ep_5.Text = "Ep5 ="
        '
        'LB_ep_4
        '
        Me.LB_ep_4.AutoSize = True
        Me.LB_ep_4.BackColor = System.Drawing.Color.White
        Me.LB_ep_4.Location = New System.Drawing.Point(584, 534)
        Me.LB_ep_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_ep_4.Name = "LB_ep_4"
        Me.LB_ep_4.Size = New System.Drawing.Size(45, 17)
        Me.LB_ep_4.TabIndex = 464
        Me.LB_ep_4.Text = "Ep4 ="
        '
        'LB_ep_3
        '
        Me.LB_ep_3.AutoSize = True
        Me.LB_ep_3.BackColor = System.Drawing.Color.White
        Me.LB_ep_3.Location = New System.Drawing.Point(584, 507)
        Me.LB_ep_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_ep_3.Name = "LB_ep_3"
        Me.LB_ep_3.Size = New System.Drawing.Size(45, 17)
        Me.LB_ep_3.TabIndex = 463
        Me.LB_ep_3.Text = "Ep3 ="
        '
        'LB_ep_2
        '
        Me.LB_ep_2.AutoSize = True
        Me.LB_ep_2.BackColor = System.Drawing.Color.White
        Me.LB_ep_2.Location = New System.Drawing.Point(584, 480)
        Me.LB_ep_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_ep_2.Name = "LB_ep_2"
        Me.LB_ep_2.Size = New System.Drawing.Size(45, 17)
        Me.LB_ep_2.TabIndex = 462
        Me.LB_ep_2.Text = "Ep2 ="
        '
        'LB_ep_1
        '
        Me.LB_ep_1.AutoSize = True
        Me.LB_ep_1.BackColor = System.Drawing.Color.White
        Me.LB_ep_1.Location = New System.Drawing.Point(584, 453)
        Me.LB_ep_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_ep_1.Name = "LB_ep_1"
        Me.LB_ep_1.Size = New System.Drawing.Size(45, 17)
        Me.LB_ep_1.TabIndex = 461
        Me.LB_ep_1.Text = "Ep1 ="
        '
        'LB_lambda_1
        '
        Me.LB_lambda_1.AutoSize = True
        Me.LB_lambda_1.BackColor = System.Drawing.Color.White
        Me.LB_lambda_1.Location = New System.Drawing.Point(733, 453)
        Me.LB_lambda_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_lambda_1.Name = "LB_lambda_1"
        Me.LB_lambda_1.Size = New System.Drawing.Size(35, 17)
        Me.LB_lambda_1.TabIndex = 460
        Me.LB_lambda_1.Text = "λ1 ="
        '
        'TB_ResultatU
        '
        Me.TB_ResultatU.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.TB_ResultatU.Location = New System.Drawing.Point(724, 743)
        Me.TB_ResultatU.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_ResultatU.Name = "TB_ResultatU"
        Me.TB_ResultatU.ReadOnly = True
        Me.TB_ResultatU.Size = New System.Drawing.Size(220, 26)
        Me.TB_ResultatU.TabIndex = 459
        Me.TB_ResultatU.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CB_nombre_comp
        '
        Me.CB_nombre_comp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_nombre_comp.FormattingEnabled = True
        Me.CB_nombre_comp.Location = New System.Drawing.Point(160, 304)
        Me.CB_nombre_comp.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_nombre_comp.Name = "CB_nombre_comp"
        Me.CB_nombre_comp.Size = New System.Drawing.Size(159, 24)
        Me.CB_nombre_comp.TabIndex = 458
        '
        'TB_Rcomp_9
        '
        Me.TB_Rcomp_9.Location = New System.Drawing.Point(889, 666)
        Me.TB_Rcomp_9.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_Rcomp_9.Name = "TB_Rcomp_9"
        Me.TB_Rcomp_9.Size = New System.Drawing.Size(156, 22)
        Me.TB_Rcomp_9.TabIndex = 457
        Me.TB_Rcomp_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Rcomp_8
        '
        Me.TB_Rcomp_8.Location = New System.Drawing.Point(889, 639)
        Me.TB_Rcomp_8.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_Rcomp_8.Name = "TB_Rcomp_8"
        Me.TB_Rcomp_8.Size = New System.Drawing.Size(156, 22)
        Me.TB_Rcomp_8.TabIndex = 456
        Me.TB_Rcomp_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Rcomp_7
        '
        Me.TB_Rcomp_7.Location = New System.Drawing.Point(889, 612)
        Me.TB_Rcomp_7.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_Rcomp_7.Name = "TB_Rcomp_7"
        Me.TB_Rcomp_7.Size = New System.Drawing.Size(156, 22)
        Me.TB_Rcomp_7.TabIndex = 455
        Me.TB_Rcomp_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Rcomp_6
        '
        Me.TB_Rcomp_6.Location = New System.Drawing.Point(889, 585)
        Me.TB_Rcomp_6.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_Rcomp_6.Name = "TB_Rcomp_6"
        Me.TB_Rcomp_6.Size = New System.Drawing.Size(156, 22)
        Me.TB_Rcomp_6.TabIndex = 454
        Me.TB_Rcomp_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_lambda_9
        '
        Me.TB_lambda_9.BackColor = System.Drawing.Color.White
        Me.TB_lambda_9.Location = New System.Drawing.Point(724, 666)
        Me.TB_lambda_9.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_lambda_9.Name = "TB_lambda_9"
        Me.TB_lambda_9.Size = New System.Drawing.Size(160, 22)
        Me.TB_lambda_9.TabIndex = 453
        Me.TB_lambda_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_lambda_8
        '
        Me.TB_lambda_8.BackColor = System.Drawing.Color.White
        Me.TB_lambda_8.Location = New System.Drawing.Point(724, 639)
        Me.TB_lambda_8.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_lambda_8.Name = "TB_lambda_8"
        Me.TB_lambda_8.Size = New System.Drawing.Size(160, 22)
        Me.TB_lambda_8.TabIndex = 452
        Me.TB_lambda_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_lambda_7
        '
        Me.TB_lambda_7.BackColor = System.Drawing.Color.White
        Me.TB_lambda_7.Location = New System.Drawing.Point(724, 612)
        Me.TB_lambda_7.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_lambda_7.Name = "TB_lambda_7"
        Me.TB_lambda_7.Size = New System.Drawing.Size(160, 22)
        Me.TB_lambda_7.TabIndex = 451
        Me.TB_lambda_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_lambda_6
        '
        Me.TB_lambda_6.BackColor = System.Drawing.Color.White
        Me.TB_lambda_6.Location = New System.Drawing.Point(724, 585)
        Me.TB_lambda_6.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_lambda_6.Name = "TB_lambda_6"
        Me.TB_lambda_6.Size = New System.Drawing.Size(160, 22)
        Me.TB_lambda_6.TabIndex = 450
        Me.TB_lambda_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_ep_9
        '
        Me.TB_ep_9.BackColor = System.Drawing.Color.White
        Me.TB_ep_9.Location = New System.Drawing.Point(583, 666)
        Me.TB_ep_9.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_ep_9.Name = "TB_ep_9"
        Me.TB_ep_9.Size = New System.Drawing.Size(137, 22)
        Me.TB_ep_9.TabIndex = 449
        Me.TB_ep_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_ep_8
        '
        Me.TB_ep_8.BackColor = System.Drawing.Color.White
        Me.TB_ep_8.Location = New System.Drawing.Point(583, 639)
        Me.TB_ep_8.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_ep_8.Name = "TB_ep_8"
        Me.TB_ep_8.Size = New System.Drawing.Size(137, 22)
        Me.TB_ep_8.TabIndex = 448
        Me.TB_ep_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_ep_7
        '
        Me.TB_ep_7.BackColor = System.Drawing.Color.White
        Me.TB_ep_7.Location = New System.Drawing.Point(583, 612)
        Me.TB_ep_7.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_ep_7.Name = "TB_ep_7"
        Me.TB_ep_7.Size = New System.Drawing.Size(137, 22)
        Me.TB_ep_7.TabIndex = 447
        Me.TB_ep_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_ep_6
        '
        Me.TB_ep_6.BackColor = System.Drawing.Color.White
        Me.TB_ep_6.Location = New System.Drawing.Point(583, 585)
        Me.TB_ep_6.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_ep_6.Name = "TB_ep_6"
        Me.TB_ep_6.Size = New System.Drawing.Size(137, 22)
        Me.TB_ep_6.TabIndex = 446
        Me.TB_ep_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_typemat_9
        '
        Me.TB_typemat_9.Location = New System.Drawing.Point(292, 666)
        Me.TB_typemat_9.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_typemat_9.Name = "TB_typemat_9"
        Me.TB_typemat_9.Size = New System.Drawing.Size(287, 22)
        Me.TB_typemat_9.TabIndex = 445
        '
        'TB_typemat_8
        '
        Me.TB_typemat_8.Location = New System.Drawing.Point(292, 639)
        Me.TB_typemat_8.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_typemat_8.Name = "TB_typemat_8"
        Me.TB_typemat_8.Size = New System.Drawing.Size(287, 22)
        Me.TB_typemat_8.TabIndex = 444
        '
        'TB_typemat_7
        '
        Me.TB_typemat_7.Location = New System.Drawing.Point(292, 612)
        Me.TB_typemat_7.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_typemat_7.Name = "TB_typemat_7"
        Me.TB_typemat_7.Size = New System.Drawing.Size(287, 22)
        Me.TB_typemat_7.TabIndex = 443
        '
        'TB_typemat_6
        '
        Me.TB_typemat_6.Location = New System.Drawing.Point(292, 585)
        Me.TB_typemat_6.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_typemat_6.Name = "TB_typemat_6"
        Me.TB_typemat_6.Size = New System.Drawing.Size(287, 22)
        Me.TB_typemat_6.TabIndex = 442
        '
        'TB_typecomp_9
        '
        Me.TB_typecomp_9.Location = New System.Drawing.Point(103, 666)
        Me.TB_typecomp_9.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_typecomp_9.Name = "TB_typecomp_9"
        Me.TB_typecomp_9.Size = New System.Drawing.Size(184, 22)
        Me.TB_typecomp_9.TabIndex = 441
        '
        'TB_typecomp_8
        '
        Me.TB_typecomp_8.Location = New System.Drawing.Point(103, 639)
        Me.TB_typecomp_8.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_typecomp_8.Name = "TB_typecomp_8"
        Me.TB_typecomp_8.Size = New System.Drawing.Size(184, 22)
        Me.TB_typecomp_8.TabIndex = 440
        '
        'TB_typecomp_7
        '
        Me.TB_typecomp_7.Location = New System.Drawing.Point(103, 612)
        Me.TB_typecomp_7.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_typecomp_7.Name = "TB_typecomp_7"
        Me.TB_typecomp_7.Size = New System.Drawing.Size(184, 22)
        Me.TB_typecomp_7.TabIndex = 439
        '
        'TB_typecomp_6
        '
        Me.TB_typecomp_6.Location = New System.Drawing.Point(103, 585)
        Me.TB_typecomp_6.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_typecomp_6.Name = "TB_typecomp_6"
        Me.TB_typecomp_6.Size = New System.Drawing.Size(184, 22)
        Me.TB_typecomp_6.TabIndex = 438
        '
        'TB_Rcomp_5
        '
        Me.TB_Rcomp_5.Location = New System.Drawing.Point(889, 558)
        Me.TB_Rcomp_5.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_Rcomp_5.Name = "TB_Rcomp_5"
        Me.TB_Rcomp_5.Size = New System.Drawing.Size(156, 22)
        Me.TB_Rcomp_5.TabIndex = 433
        Me.TB_Rcomp_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_lambda_5
        '
        Me.TB_lambda_5.BackColor = System.Drawing.Color.White
        Me.TB_lambda_5.Location = New System.Drawing.Point(724, 558)
        Me.TB_lambda_5.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_lambda_5.Name = "TB_lambda_5"
        Me.TB_lambda_5.Size = New System.Drawing.Size(160, 22)
        Me.TB_lambda_5.TabIndex = 432
        Me.TB_lambda_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_ep_5
        '
        Me.TB_ep_5.BackColor = System.Drawing.Color.White
        Me.TB_ep_5.Location = New System.Drawing.Point(583, 558)
        Me.TB_ep_5.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_ep_5.Name = "TB_ep_5"
        Me.TB_ep_5.Size = New System.Drawing.Size(137, 22)
        Me.TB_ep_5.TabIndex = 431
        Me.TB_ep_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_typemat_5
        '
        Me.TB_typemat_5.Location = New System.Drawing.Point(292, 558)
        Me.TB_typemat_5.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_typemat_5.Name = "TB_typemat_5"
        Me.TB_typemat_5.Size = New System.Drawing.Size(287, 22)
        Me.TB_typemat_5.TabIndex = 430
        '
        'TB_typecomp_5
        '
        Me.TB_typecomp_5.Location = New System.Drawing.Point(103, 558)
        Me.TB_typecomp_5.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_typecomp_5.Name = "TB_typecomp_5"
        Me.TB_typecomp_5.Size = New System.Drawing.Size(184, 22)
        Me.TB_typecomp_5.TabIndex = 429
        '
        'TB_Rcomp_4
        '
        Me.TB_Rcomp_4.Location = New System.Drawing.Point(889, 530)
        Me.TB_Rcomp_4.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_Rcomp_4.Name = "TB_Rcomp_4"
        Me.TB_Rcomp_4.Size = New System.Drawing.Size(156, 22)
        Me.TB_Rcomp_4.TabIndex = 427
        Me.TB_Rcomp_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Rcomp_3
        '
        Me.TB_Rcomp_3.Location = New System.Drawing.Point(889, 503)
        Me.TB_Rcomp_3.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_Rcomp_3.Name = "TB_Rcomp_3"
        Me.TB_Rcomp_3.Size = New System.Drawing.Size(156, 22)
        Me.TB_Rcomp_3.TabIndex = 426
        Me.TB_Rcomp_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Rcomp_2
        '
        Me.TB_Rcomp_2.Location = New System.Drawing.Point(889, 476)
        Me.TB_Rcomp_2.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_Rcomp_2.Name = "TB_Rcomp_2"
        Me.TB_Rcomp_2.Size = New System.Drawing.Size(156, 22)
        Me.TB_Rcomp_2.TabIndex = 425
        Me.TB_Rcomp_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Rcomp_1
        '
        Me.TB_Rcomp_1.Location = New System.Drawing.Point(889, 449)
        Me.TB_Rcomp_1.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_Rcomp_1.Name = "TB_Rcomp_1"
        Me.TB_Rcomp_1.Size = New System.Drawing.Size(156, 22)
        Me.TB_Rcomp_1.TabIndex = 424
        Me.TB_Rcomp_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_lambda_4
        '
        Me.TB_lambda_4.BackColor = System.Drawing.Color.White
        Me.TB_lambda_4.Location = New System.Drawing.Point(724, 530)
        Me.TB_lambda_4.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_lambda_4.Name = "TB_lambda_4"
        Me.TB_lambda_4.Size = New System.Drawing.Size(160, 22)
        Me.TB_lambda_4.TabIndex = 423
        Me.TB_lambda_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_lambda_3
        '
        Me.TB_lambda_3.BackColor = System.Drawing.Color.White
        Me.TB_lambda_3.Location = New System.Drawing.Point(724, 503)
        Me.TB_lambda_3.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_lambda_3.Name = "TB_lambda_3"
        Me.TB_lambda_3.Size = New System.Drawing.Size(160, 22)
        Me.TB_lambda_3.TabIndex = 422
        Me.TB_lambda_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_lambda_2
        '
        Me.TB_lambda_2.BackColor = System.Drawing.Color.White
        Me.TB_lambda_2.Location = New System.Drawing.Point(724, 476)
        Me.TB_lambda_2.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_lambda_2.Name = "TB_lambda_2"
        Me.TB_lambda_2.Size = New System.Drawing.Size(160, 22)
        Me.TB_lambda_2.TabIndex = 421
        Me.TB_lambda_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_lambda_1
        '
        Me.TB_lambda_1.BackColor = System.Drawing.Color.White
        Me.TB_lambda_1.Location = New System.Drawing.Point(724, 449)
        Me.TB_lambda_1.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_lambda_1.Name = "TB_lambda_1"
        Me.TB_lambda_1.Size = New System.Drawing.Size(160, 22)
        Me.TB_lambda_1.TabIndex = 420
        Me.TB_lambda_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_ep_4
        '
        Me.TB_ep_4.BackColor = System.Drawing.Color.White
        Me.TB_ep_4.Location = New System.Drawing.Point(583, 530)
        Me.TB_ep_4.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_ep_4.Name = "TB_ep_4"
        Me.TB_ep_4.Size = New System.Drawing.Size(137, 22)
        Me.TB_ep_4.TabIndex = 419
        Me.TB_ep_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_ep_3
        '
        Me.TB_ep_3.BackColor = System.Drawing.Color.White
        Me.TB_ep_3.Location = New System.Drawing.Point(583, 503)
        Me.TB_ep_3.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_ep_3.Name = "TB_ep_3"
        Me.TB_ep_3.Size = New System.Drawing.Size(137, 22)
        Me.TB_ep_3.TabIndex = 418
        Me.TB_ep_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_ep_2
        '
        Me.TB_ep_2.BackColor = System.Drawing.Color.White
        Me.TB_ep_2.Location = New System.Drawing.Point(583, 476)
        Me.TB_ep_2.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_ep_2.Name = "TB_ep_2"
        Me.TB_ep_2.Size = New System.Drawing.Size(137, 22)
        Me.TB_ep_2.TabIndex = 417
        Me.TB_ep_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_ep_1
        '
        Me.TB_ep_1.BackColor = System.Drawing.Color.White
        Me.TB_ep_1.Location = New System.Drawing.Point(583, 449)
        Me.TB_ep_1.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_ep_1.Name = "TB_ep_1"
        Me.TB_ep_1.Size = New System.Drawing.Size(137, 22)
        Me.TB_ep_1.TabIndex = 416
        Me.TB_ep_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_typemat_4
        '
        Me.TB_typemat_4.Location = New System.Drawing.Point(292, 530)
        Me.TB_typemat_4.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_typemat_4.Name = "TB_typemat_4"
        Me.TB_typemat_4.Size = New System.Drawing.Size(287, 22)
        Me.TB_typemat_4.TabIndex = 415
        '
        'TB_typemat_3
        '
        Me.TB_typemat_3.Location = New System.Drawing.Point(292, 503)
        Me.TB_typemat_3.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_typemat_3.Name = "TB_typemat_3"
        Me.TB_typemat_3.Size = New System.Drawing.Size(287, 22)
        Me.TB_typemat_3.TabIndex = 414
        '
        'TB_typemat_2
        '
        Me.TB_typemat_2.Location = New System.Drawing.Point(292, 476)
        Me.TB_typemat_2.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_typemat_2.Name = "TB_typemat_2"
        Me.TB_typemat_2.Size = New System.Drawing.Size(287, 22)
        Me.TB_typemat_2.TabIndex = 413
        '
        'TB_typemat_1
        '
        Me.TB_typemat_1.Location = New System.Drawing.Point(292, 449)
        Me.TB_typemat_1.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_typemat_1.Name = "TB_typemat_1"
        Me.TB_typemat_1.Size = New System.Drawing.Size(287, 22)
        Me.TB_typemat_1.TabIndex = 412
        '
        'TB_typecomp_4
        '
        Me.TB_typecomp_4.Location = New System.Drawing.Point(103, 530)
        Me.TB_typecomp_4.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_typecomp_4.Name = "TB_typecomp_4"
        Me.TB_typecomp_4.Size = New System.Drawing.Size(184, 22)
        Me.TB_typecomp_4.TabIndex = 411
        '
        'TB_typecomp_3
        '
        Me.TB_typecomp_3.Location = New System.Drawing.Point(103, 503)
        Me.TB_typecomp_3.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_typecomp_3.Name = "TB_typecomp_3"
        Me.TB_typecomp_3.Size = New System.Drawing.Size(184, 22)
        Me.TB_typecomp_3.TabIndex = 410
        '
        'TB_typecomp_2
        '
        Me.TB_typecomp_2.Location = New System.Drawing.Point(103, 476)
        Me.TB_typecomp_2.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_typecomp_2.Name = "TB_typecomp_2"
        Me.TB_typecomp_2.Size = New System.Drawing.Size(184, 22)
        Me.TB_typecomp_2.TabIndex = 409
        '
        'TB_typecomp_1
        '
        Me.TB_typecomp_1.Location = New System.Drawing.Point(103, 449)
        Me.TB_typecomp_1.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_typecomp_1.Name = "TB_typecomp_1"
        Me.TB_typecomp_1.Size = New System.Drawing.Size(184, 22)
        Me.TB_typecomp_1.TabIndex = 408
        '
        'Button_calculer
        '
        Me.Button_calculer.Location = New System.Drawing.Point(541, 743)
        Me.Button_calculer.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_calculer.Name = "Button_calculer"
        Me.Button_calculer.Size = New System.Drawing.Size(161, 28)
        Me.Button_calculer.TabIndex = 407
        Me.Button_calculer.Text = "Calculer"
        Me.Button_calculer.UseVisualStyleBackColor = True
        '
        'LB_Rcomp_titre
        '
        Me.LB_Rcomp_titre.AutoSize = True
        Me.LB_Rcomp_titre.BackColor = System.Drawing.Color.Transparent
        Me.LB_Rcomp_titre.Location = New System.Drawing.Point(923, 420)
        Me.LB_Rcomp_titre.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_Rcomp_titre.Name = "LB_Rcomp_titre"
        Me.LB_Rcomp_titre.Size = New System.Drawing.Size(87, 17)
        Me.LB_Rcomp_titre.TabIndex = 406
        Me.LB_Rcomp_titre.Text = "Rcomposant"
        '
        'LB_typemat_titre
        '
        Me.LB_typemat_titre.AutoSize = True
        Me.LB_typemat_titre.BackColor = System.Drawing.Color.Transparent
        Me.LB_typemat_titre.Location = New System.Drawing.Point(381, 420)
        Me.LB_typemat_titre.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_typemat_titre.Name = "LB_typemat_titre"
        Me.LB_typemat_titre.Size = New System.Drawing.Size(119, 17)
        Me.LB_typemat_titre.TabIndex = 405
        Me.LB_typemat_titre.Text = "Type de Matériau"
        '
        'LB_ep_titre
        '
        Me.LB_ep_titre.AutoSize = True
        Me.LB_ep_titre.BackColor = System.Drawing.Color.Transparent
        Me.LB_ep_titre.Location = New System.Drawing.Point(602, 420)
        Me.LB_ep_titre.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_ep_titre.Name = "LB_ep_titre"
        Me.LB_ep_titre.Size = New System.Drawing.Size(111, 17)
        Me.LB_ep_titre.TabIndex = 404
        Me.LB_ep_titre.Text = "Epaisseur ( cm )"
        '
        'LB_lambda_titre
        '
        Me.LB_lambda_titre.AutoSize = True
        Me.LB_lambda_titre.BackColor = System.Drawing.Color.Transparent
        Me.LB_lambda_titre.Location = New System.Drawing.Point(763, 420)
        Me.LB_lambda_titre.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_lambda_titre.Name = "LB_lambda_titre"
        Me.LB_lambda_titre.Size = New System.Drawing.Size(88, 17)
        Me.LB_lambda_titre.TabIndex = 403
        Me.LB_lambda_titre.Text = "Lambda ( λ )"
        '
        'LB_typecomp_titre
        '
        Me.LB_typecomp_titre.AutoSize = True
        Me.LB_typecomp_titre.BackColor = System.Drawing.Color.Transparent
        Me.LB_typecomp_titre.Location = New System.Drawing.Point(139, 420)
        Me.LB_typecomp_titre.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB_typecomp_titre.Name = "LB_typecomp_titre"
        Me.LB_typecomp_titre.Size = New System.Drawing.Size(133, 17)
        Me.LB_typecomp_titre.TabIndex = 402
        Me.LB_typecomp_titre.Text = "Type de composant"
        '
        'Button_36
        '
        Me.Button_36.Location = New System.Drawing.Point(1339, 778)
        Me.Button_36.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_36.Name = "Button_36"
        Me.Button_36.Size = New System.Drawing.Size(395, 28)
        Me.Button_36.TabIndex = 397
        Me.Button_36.UseVisualStyleBackColor = True
        '
        'Button_35
        '
        Me.Button_35.Location = New System.Drawing.Point(1339, 753)
        Me.Button_35.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_35.Name = "Button_35"
        Me.Button_35.Size = New System.Drawing.Size(395, 28)
        Me.Button_35.TabIndex = 396
        Me.Button_35.UseVisualStyleBackColor = True
        '
        'Button_34
        '
        Me.Button_34.Location = New System.Drawing.Point(1339, 729)
        Me.Button_34.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_34.Name = "Button_34"
        Me.Button_34.Size = New System.Drawing.Size(395, 28)
        Me.Button_34.TabIndex = 395
        Me.Button_34.UseVisualStyleBackColor = True
        '
        'Button_33
        '
        Me.Button_33.Location = New System.Drawing.Point(1339, 704)
        Me.Button_33.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_33.Name = "Button_33"
        Me.Button_33.Size = New System.Drawing.Size(395, 28)
        Me.Button_33.TabIndex = 394
        Me.Button_33.UseVisualStyleBackColor = True
        '
        'Button_32
        '
        Me.Button_32.Location = New System.Drawing.Point(1339, 679)
        Me.Button_32.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_32.Name = "Button_32"
        Me.Button_32.Size = New System.Drawing.Size(395, 28)
        Me.Button_32.TabIndex = 393
        Me.Button_32.UseVisualStyleBackColor = True
        '
        'Button_31
        '
        Me.Button_31.Location = New System.Drawing.Point(1339, 655)
        Me.Button_31.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_31.Name = "Button_31"
        Me.Button_31.Size = New System.Drawing.Size(395, 28)
        Me.Button_31.TabIndex = 392
        Me.Button_31.UseVisualStyleBackColor = True
        '
        'Button_30
        '
        Me.Button_30.Location = New System.Drawing.Point(1339, 630)
        Me.Button_30.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_30.Name = "Button_30"
        Me.Button_30.Size = New System.Drawing.Size(395, 28)
        Me.Button_30.TabIndex = 391
        Me.Button_30.UseVisualStyleBackColor = True
        '
        'Button_29
        '
        Me.Button_29.Location = New System.Drawing.Point(1339, 604)
        Me.Button_29.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_29.Name = "Button_29"
        Me.Button_29.Size = New System.Drawing.Size(395, 28)
        Me.Button_29.TabIndex = 390
        Me.Button_29.UseVisualStyleBackColor = True
        '
        'Button_28
        '
        Me.Button_28.Location = New System.Drawing.Point(1339, 580)
        Me.Button_28.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_28.Name = "Button_28"
        Me.Button_28.Size = New System.Drawing.Size(395, 28)
        Me.Button_28.TabIndex = 389
        Me.Button_28.UseVisualStyleBackColor = True
        '
        'Button_27
        '
        Me.Button_27.Location = New System.Drawing.Point(1339, 554)
        Me.Button_27.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_27.Name = "Button_27"
        Me.Button_27.Size = New System.Drawing.Size(395, 28)
        Me.Button_27.TabIndex = 388
        Me.Button_27.UseVisualStyleBackColor = True
        '
        'Button_26
        '
        Me.Button_26.Location = New System.Drawing.Point(1339, 529)
        Me.Button_26.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_26.Name = "Button_26"
        Me.Button_26.Size = New System.Drawing.Size(395, 28)
        Me.Button_26.TabIndex = 387
        Me.Button_26.UseVisualStyleBackColor = True
        '
        'Button_25
        '
        Me.Button_25.Location = New System.Drawing.Point(1339, 505)
        Me.Button_25.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_25.Name = "Button_25"
        Me.Button_25.Size = New System.Drawing.Size(395, 28)
        Me.Button_25.TabIndex = 386
        Me.Button_25.UseVisualStyleBackColor = True
        '
        'Button_24
        '
        Me.Button_24.Location = New System.Drawing.Point(1339, 480)
        Me.Button_24.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_24.Name = "Button_24"
        Me.Button_24.Size = New System.Drawing.Size(395, 28)
        Me.Button_24.TabIndex = 385
        Me.Button_24.UseVisualStyleBackColor = True
        '
        'Button_23
        '
        Me.Button_23.Location = New System.Drawing.Point(1339, 455)
        Me.Button_23.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_23.Name = "Button_23"
        Me.Button_23.Size = New System.Drawing.Size(395, 28)
        Me.Button_23.TabIndex = 384
        Me.Button_23.UseVisualStyleBackColor = True
        '
        'Button_22
        '
        Me.Button_22.Location = New System.Drawing.Point(1339, 431)
        Me.Button_22.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_22.Name = "Button_22"
        Me.Button_22.Size = New System.Drawing.Size(395, 28)
        Me.Button_22.TabIndex = 383
        Me.Button_22.UseVisualStyleBackColor = True
        '
        'Button_21
        '
        Me.Button_21.Location = New System.Drawing.Point(1339, 406)
        Me.Button_21.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_21.Name = "Button_21"
        Me.Button_21.Size = New System.Drawing.Size(395, 28)
        Me.Button_21.TabIndex = 382
        Me.Button_21.UseVisualStyleBackColor = True
        '
        'Button_20
        '
        Me.Button_20.Location = New System.Drawing.Point(1339, 382)
        Me.Button_20.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_20.Name = "Button_20"
        Me.Button_20.Size = New System.Drawing.Size(395, 28)
        Me.Button_20.TabIndex = 381
        Me.Button_20.UseVisualStyleBackColor = True
        '
        'Button_19
        '
        Me.Button_19.Location = New System.Drawing.Point(1339, 357)
        Me.Button_19.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_19.Name = "Button_19"
        Me.Button_19.Size = New System.Drawing.Size(395, 28)
        Me.Button_19.TabIndex = 380
        Me.Button_19.UseVisualStyleBackColor = True
        '
        'Button_18
        '
        Me.Button_18.Location = New System.Drawing.Point(1339, 332)
        Me.Button_18.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_18.Name = "Button_18"
        Me.Button_18.Size = New System.Drawing.Size(395, 28)
        Me.Button_18.TabIndex = 379
        Me.Button_18.UseVisualStyleBackColor = True
        '
        'Button_17
        '
        Me.Button_17.Location = New System.Drawing.Point(1339, 308)
        Me.Button_17.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_17.Name = "Button_17"
        Me.Button_17.Size = New System.Drawing.Size(395, 28)
        Me.Button_17.TabIndex = 378
        Me.Button_17.UseVisualStyleBackColor = True
        '
        'Button_16
        '
        Me.Button_16.Location = New System.Drawing.Point(1339, 283)
        Me.Button_16.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_16.Name = "Button_16"
        Me.Button_16.Size = New System.Drawing.Size(395, 28)
        Me.Button_16.TabIndex = 377
        Me.Button_16.UseVisualStyleBackColor = True
        '
        'Button_15
        '
        Me.Button_15.Location = New System.Drawing.Point(1339, 258)
        Me.Button_15.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_15.Name = "Button_15"
        Me.Button_15.Size = New System.Drawing.Size(395, 28)
        Me.Button_15.TabIndex = 376
        Me.Button_15.UseVisualStyleBackColor = True
        '
        'Button_14
        '
        Me.Button_14.Location = New System.Drawing.Point(1339, 234)
        Me.Button_14.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_14.Name = "Button_14"
        Me.Button_14.Size = New System.Drawing.Size(395, 28)
        Me.Button_14.TabIndex = 375
        Me.Button_14.UseVisualStyleBackColor = True
        '
        'Button_13
        '
        Me.Button_13.Location = New System.Drawing.Point(1339, 209)
        Me.Button_13.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_13.Name = "Button_13"
        Me.Button_13.Size = New System.Drawing.Size(395, 28)
        Me.Button_13.TabIndex = 374
        Me.Button_13.UseVisualStyleBackColor = True
        '
        'Button_12
        '
        Me.Button_12.Location = New System.Drawing.Point(1339, 185)
        Me.Button_12.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_12.Name = "Button_12"
        Me.Button_12.Size = New System.Drawing.Size(395, 28)
        Me.Button_12.TabIndex = 373
        Me.Button_12.UseVisualStyleBackColor = True
        '
        'Button_11
        '
        Me.Button_11.Location = New System.Drawing.Point(1339, 160)
        Me.Button_11.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_11.Name = "Button_11"
        Me.Button_11.Size = New System.Drawing.Size(395, 28)
        Me.Button_11.TabIndex = 372
        Me.Button_11.UseVisualStyleBackColor = True
        '
        'Button_10
        '
        Me.Button_10.Location = New System.Drawing.Point(1339, 135)
        Me.Button_10.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_10.Name = "Button_10"
        Me.Button_10.Size = New System.Drawing.Size(395, 28)
        Me.Button_10.TabIndex = 371
        Me.Button_10.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(509, 204)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(387, 29)
        Me.Label25.TabIndex = 360
        Me.Label25.Text = "Calcul de Déperdition d'un mur :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BT_MOD_LIN
        '
        Me.BT_MOD_LIN.Location = New System.Drawing.Point(912, 139)
        Me.BT_MOD_LIN.Margin = New System.Windows.Forms.Padding(4)
        Me.BT_MOD_LIN.Name = "BT_MOD_LIN"
        Me.BT_MOD_LIN.Size = New System.Drawing.Size(200, 37)
        Me.BT_MOD_LIN.TabIndex = 502
        Me.BT_MOD_LIN.Text = "Accès Déperdition Linéique"
        Me.BT_MOD_LIN.UseVisualStyleBackColor = True
        '
        'BT_MOD_PLAF
        '
        Me.BT_MOD_PLAF.Location = New System.Drawing.Point(704, 139)
        Me.BT_MOD_PLAF.Margin = New System.Windows.Forms.Padding(4)
        Me.BT_MOD_PLAF.Name = "BT_MOD_PLAF"
        Me.BT_MOD_PLAF.Size = New System.Drawing.Size(200, 37)
        Me.BT_MOD_PLAF.TabIndex = 501
        Me.BT_MOD_PLAF.Text = "Accès Déperdition Plafond"
        Me.BT_MOD_PLAF.UseVisualStyleBackColor = True
        '
        'BT_MOD_PLANCH
        '
        Me.BT_MOD_PLANCH.Location = New System.Drawing.Point(496, 139)
        Me.BT_MOD_PLANCH.Margin = New System.Windows.Forms.Padding(4)
        Me.BT_MOD_PLANCH.Name = "BT_MOD_PLANCH"
        Me.BT_MOD_PLANCH.Size = New System.Drawing.Size(200, 37)
        Me.BT_MOD_PLANCH.TabIndex = 500
        Me.BT_MOD_PLANCH.Text = "Accès Déperdition Plancher"
        Me.BT_MOD_PLANCH.UseVisualStyleBackColor = True
        '
        'BT_MOD_MUR
        '
        Me.BT_MOD_MUR.Location = New System.Drawing.Point(288, 139)
        Me.BT_MOD_MUR.Margin = New System.Windows.Forms.Padding(4)
        Me.BT_MOD_MUR.Name = "BT_MOD_MUR"
        Me.BT_MOD_MUR.Size = New System.Drawing.Size(200, 37)
        Me.BT_MOD_MUR.TabIndex = 499
        Me.BT_MOD_MUR.Text = "Accès Déperdition Mur"
        Me.BT_MOD_MUR.UseVisualStyleBackColor = True
        '
        'CBox_LNC
        '
        Me.CBox_LNC.AutoSize = True
        Me.CBox_LNC.Location = New System.Drawing.Point(445, 309)
        Me.CBox_LNC.Margin = New System.Windows.Forms.Padding(4)
        Me.CBox_LNC.Name = "CBox_LNC"
        Me.CBox_LNC.Size = New System.Drawing.Size(190, 21)
        Me.CBox_LNC.TabIndex = 503
        Me.CBox_LNC.Text = "Mur sur local non chauffé"
        Me.CBox_LNC.UseVisualStyleBackColor = True
        '
        'TB_ResultatU_LNC
        '
        Me.TB_ResultatU_LNC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.TB_ResultatU_LNC.Location = New System.Drawing.Point(724, 743)
        Me.TB_ResultatU_LNC.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_ResultatU_LNC.Name = "TB_ResultatU_LNC"
        Me.TB_ResultatU_LNC.ReadOnly = True
        Me.TB_ResultatU_LNC.Size = New System.Drawing.Size(220, 26)
        Me.TB_ResultatU_LNC.TabIndex = 504
        Me.TB_ResultatU_LNC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(0, 715)
        Me.PictureBox11.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(29, 985)
        Me.PictureBox11.TabIndex = 506
        Me.PictureBox11.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(1279, 0)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(160, 74)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 498
        Me.PictureBox3.TabStop = False
        '
        'Button_9
        '
        Me.Button_9.Image = Global.PrireNo.My.Resources.Resources.Icone_main
        Me.Button_9.Location = New System.Drawing.Point(65, 663)
        Me.Button_9.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_9.Name = "Button_9"
        Me.Button_9.Size = New System.Drawing.Size(37, 28)
        Me.Button_9.TabIndex = 437
        Me.Button_9.UseVisualStyleBackColor = True
        '
        'Button_8
        '
        Me.Button_8.Image = Global.PrireNo.My.Resources.Resources.Icone_main
        Me.Button_8.Location = New System.Drawing.Point(65, 636)
        Me.Button_8.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_8.Name = "Button_8"
        Me.Button_8.Size = New System.Drawing.Size(37, 28)
        Me.Button_8.TabIndex = 436
        Me.Button_8.UseVisualStyleBackColor = True
        '
        'Button_7
        '
        Me.Button_7.Image = Global.PrireNo.My.Resources.Resources.Icone_main
        Me.Button_7.Location = New System.Drawing.Point(65, 609)
        Me.Button_7.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_7.Name = "Button_7"
        Me.Button_7.Size = New System.Drawing.Size(37, 28)
        Me.Button_7.TabIndex = 435
        Me.Button_7.UseVisualStyleBackColor = True
        '
        'Button_6
        '
        Me.Button_6.Image = Global.PrireNo.My.Resources.Resources.Icone_main
        Me.Button_6.Location = New System.Drawing.Point(65, 582)
        Me.Button_6.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_6.Name = "Button_6"
        Me.Button_6.Size = New System.Drawing.Size(37, 28)
        Me.Button_6.TabIndex = 434
        Me.Button_6.UseVisualStyleBackColor = True
        '
        'Button_5
        '
        Me.Button_5.Image = Global.PrireNo.My.Resources.Resources.Icone_main
        Me.Button_5.Location = New System.Drawing.Point(65, 555)
        Me.Button_5.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_5.Name = "Button_5"
        Me.Button_5.Size = New System.Drawing.Size(37, 28)
        Me.Button_5.TabIndex = 428
        Me.Button_5.UseVisualStyleBackColor = True
        '
        'Button_4
        '
        Me.Button_4.Image = Global.PrireNo.My.Resources.Resources.Icone_main
        Me.Button_4.Location = New System.Drawing.Point(65, 528)
        Me.Button_4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_4.Name = "Button_4"
        Me.Button_4.Size = New System.Drawing.Size(37, 28)
        Me.Button_4.TabIndex = 401
        Me.Button_4.UseVisualStyleBackColor = True
        '
        'Button_3
        '
        Me.Button_3.Image = Global.PrireNo.My.Resources.Resources.Icone_main
        Me.Button_3.Location = New System.Drawing.Point(65, 501)
        Me.Button_3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_3.Name = "Button_3"
        Me.Button_3.Size = New System.Drawing.Size(37, 28)
        Me.Button_3.TabIndex = 400
        Me.Button_3.UseVisualStyleBackColor = True
        '
        'Button_2
        '
        Me.Button_2.Image = Global.PrireNo.My.Resources.Resources.Icone_main
        Me.Button_2.Location = New System.Drawing.Point(65, 474)
        Me.Button_2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_2.Name = "Button_2"
        Me.Button_2.Size = New System.Drawing.Size(37, 28)
        Me.Button_2.TabIndex = 399
        Me.Button_2.UseVisualStyleBackColor = True
        '
        'Button_1
        '
        Me.Button_1.Image = Global.PrireNo.My.Resources.Resources.Icone_main
        Me.Button_1.Location = New System.Drawing.Point(65, 447)
        Me.Button_1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_1.Name = "Button_1"
        Me.Button_1.Size = New System.Drawing.Size(37, 28)
        Me.Button_1.TabIndex = 398
        Me.Button_1.UseVisualStyleBackColor = True
        '
        'PB_6
        '
        Me.PB_6.Location = New System.Drawing.Point(1299, 299)
        Me.PB_6.Margin = New System.Windows.Forms.Padding(4)
        Me.PB_6.Name = "PB_6"
        Me.PB_6.Size = New System.Drawing.Size(15, 324)
        Me.PB_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_6.TabIndex = 370
        Me.PB_6.TabStop = False
        '
        'PB_7
        '
        Me.PB_7.Location = New System.Drawing.Point(1321, 299)
        Me.PB_7.Margin = New System.Windows.Forms.Padding(4)
        Me.PB_7.Name = "PB_7"
        Me.PB_7.Size = New System.Drawing.Size(13, 324)
        Me.PB_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_7.TabIndex = 369
        Me.PB_7.TabStop = False
        '
        'PB_8
        '
        Me.PB_8.Location = New System.Drawing.Point(1343, 299)
        Me.PB_8.Margin = New System.Windows.Forms.Padding(4)
        Me.PB_8.Name = "PB_8"
        Me.PB_8.Size = New System.Drawing.Size(15, 324)
        Me.PB_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_8.TabIndex = 368
        Me.PB_8.TabStop = False
        '
        'PB_9
        '
        Me.PB_9.Location = New System.Drawing.Point(1365, 299)
        Me.PB_9.Margin = New System.Windows.Forms.Padding(4)
        Me.PB_9.Name = "PB_9"
        Me.PB_9.Size = New System.Drawing.Size(13, 324)
        Me.PB_9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_9.TabIndex = 367
        Me.PB_9.TabStop = False
        '
        'PB_5
        '
        Me.PB_5.Location = New System.Drawing.Point(1276, 299)
        Me.PB_5.Margin = New System.Windows.Forms.Padding(4)
        Me.PB_5.Name = "PB_5"
        Me.PB_5.Size = New System.Drawing.Size(15, 324)
        Me.PB_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_5.TabIndex = 366
        Me.PB_5.TabStop = False
        '
        'PB_4
        '
        Me.PB_4.Location = New System.Drawing.Point(1253, 299)
        Me.PB_4.Margin = New System.Windows.Forms.Padding(4)
        Me.PB_4.Name = "PB_4"
        Me.PB_4.Size = New System.Drawing.Size(15, 324)
        Me.PB_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_4.TabIndex = 365
        Me.PB_4.TabStop = False
        '
        'PB_3
        '
        Me.PB_3.Location = New System.Drawing.Point(1232, 299)
        Me.PB_3.Margin = New System.Windows.Forms.Padding(4)
        Me.PB_3.Name = "PB_3"
        Me.PB_3.Size = New System.Drawing.Size(13, 324)
        Me.PB_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_3.TabIndex = 364
        Me.PB_3.TabStop = False
        '
        'PB_1
        '
        Me.PB_1.Location = New System.Drawing.Point(1188, 299)
        Me.PB_1.Margin = New System.Windows.Forms.Padding(4)
        Me.PB_1.Name = "PB_1"
        Me.PB_1.Size = New System.Drawing.Size(15, 324)
        Me.PB_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_1.TabIndex = 363
        Me.PB_1.TabStop = False
        '
        'PB_2
        '
        Me.PB_2.Location = New System.Drawing.Point(1211, 299)
        Me.PB_2.Margin = New System.Windows.Forms.Padding(4)
        Me.PB_2.Name = "PB_2"
        Me.PB_2.Size = New System.Drawing.Size(13, 324)
        Me.PB_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_2.TabIndex = 362
        Me.PB_2.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(160, 0)
        Me.PictureBox10.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(160, 74)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 361
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(1120, 0)
        Me.PictureBox9.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(160, 74)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 359
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox8.Image = Global.PrireNo.My.Resources.Resources.FAQ
        Me.PictureBox8.Location = New System.Drawing.Point(960, 0)
        Me.PictureBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(160, 74)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 358
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(800, 0)
        Me.PictureBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(160, 74)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 357
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(480, 0)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(160, 74)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 356
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Image = Global.PrireNo.My.Resources.Resources.Aide_sur_la_page
        Me.PictureBox5.Location = New System.Drawing.Point(640, 0)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(160, 74)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 355
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(320, 0)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(160, 74)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 354
        Me.PictureBox4.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(160, 164)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 353
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 161)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(29, 985)
        Me.PictureBox1.TabIndex = 352
        Me.PictureBox1.TabStop = False
        '
        'PB_tableau
        '
        Me.PB_tableau.Image = Global.PrireNo.My.Resources.Resources.encadré_1
        Me.PB_tableau.Location = New System.Drawing.Point(103, 406)
        Me.PB_tableau.Margin = New System.Windows.Forms.Padding(4)
        Me.PB_tableau.Name = "PB_tableau"
        Me.PB_tableau.Size = New System.Drawing.Size(957, 80)
        Me.PB_tableau.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_tableau.TabIndex = 505
        Me.PB_tableau.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = Global.PrireNo.My.Resources.Resources.Bouton_calculer_grand
        Me.PictureBox12.Location = New System.Drawing.Point(514, 736)
        Me.PictureBox12.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(673, 43)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 789
        Me.PictureBox12.TabStop = False
        '
        'BT_retour
        '
        Me.BT_retour.Location = New System.Drawing.Point(1339, 100)
        Me.BT_retour.Margin = New System.Windows.Forms.Padding(4)
        Me.BT_retour.Name = "BT_retour"
        Me.BT_retour.Size = New System.Drawing.Size(395, 28)
        Me.BT_retour.TabIndex = 793
        Me.BT_retour.Text = "retour"
        Me.BT_retour.UseVisualStyleBackColor = True
        '
        'LBL_recalc
        '
        Me.LBL_recalc.AutoSize = True
        Me.LBL_recalc.ForeColor = System.Drawing.Color.Red
        Me.LBL_recalc.Location = New System.Drawing.Point(687, 802)
        Me.LBL_recalc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBL_recalc.Name = "LBL_recalc"
        Me.LBL_recalc.Size = New System.Drawing.Size(386, 17)
        Me.LBL_recalc.TabIndex = 795
        Me.LBL_recalc.Text = "Vous devez recalculer la solution après chaque modification"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1213, 743)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(101, 27)
        Me.Button1.TabIndex = 796
        Me.Button1.Text = "Enregistrer"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(1120, 139)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(175, 37)
        Me.Button2.TabIndex = 797
        Me.Button2.Text = "Déperditions globales"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'DepAcceuilMur
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(1765, 830)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LBL_recalc)
        Me.Controls.Add(Me.BT_retour)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.TB_ResultatU_LNC)
        Me.Controls.Add(Me.CBox_LNC)
        Me.Controls.Add(Me.BT_MOD_LIN)
        Me.Controls.Add(Me.BT_MOD_PLAF)
        Me.Controls.Add(Me.BT_MOD_PLANCH)
        Me.Controls.Add(Me.BT_MOD_MUR)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.LB_epunit_9)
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
        Me.Controls.Add(Me.LB_ep_9)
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
        Me.Controls.Add(Me.TB_Rcomp_9)
        Me.Controls.Add(Me.TB_Rcomp_8)
        Me.Controls.Add(Me.TB_Rcomp_7)
        Me.Controls.Add(Me.TB_Rcomp_6)
        Me.Controls.Add(Me.TB_lambda_9)
        Me.Controls.Add(Me.TB_lambda_8)
        Me.Controls.Add(Me.TB_lambda_7)
        Me.Controls.Add(Me.TB_lambda_6)
        Me.Controls.Add(Me.TB_ep_9)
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
        Me.Controls.Add(Me.PictureBox12)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "DepAcceuilMur"
        Me.Text = "Melrirel"
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
