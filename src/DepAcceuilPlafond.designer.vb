Partial Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DepAcceuilPlafond))
        Me.InclinaisonToiture = New System.Windows.Forms.Label()
        Me.CB_incl = New System.Windows.Forms.ComboBox()
        Me.CB_HIVER_ETE = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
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
        Me.LB_epunit_9 = New System.Windows.Forms.Label()
        Me.LB_ep_9 = New System.Windows.Forms.Label()
        Me.TB_Rcomp_9 = New System.Windows.Forms.TextBox()
        Me.TB_ep_9 = New System.Windows.Forms.TextBox()
        Me.BT_MOD_LIN = New System.Windows.Forms.Button()
        Me.BT_MOD_PLAF = New System.Windows.Forms.Button()
        Me.BT_MOD_PLANCH = New System.Windows.Forms.Button()
        Me.BT_MOD_MUR = New System.Windows.Forms.Button()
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
        Me.CBox_LNC = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TB_ResultatU_LNC = New System.Windows.Forms.TextBox()
        Me.BT_retour = New System.Windows.Forms.Button()
        Me.LBL_recalc = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PB_6 = New System.Windows.Forms.PictureBox()
        Me.PB_7 = New System.Windows.Forms.PictureBox()
        Me.PB_8 = New System.Windows.Forms.PictureBox()
        Me.PB_9 = New System.Windows.Forms.PictureBox()
        Me.PB_5 = New System.Windows.Forms.PictureBox()
        Me.PB_4 = New System.Windows.Forms.PictureBox()
        Me.PB_3 = New System.Windows.Forms.PictureBox()
        Me.PB_1 = New System.Windows.Forms.PictureBox()
        Me.PB_2 = New System.Windows.Forms.PictureBox()
        Me.Button_9 = New System.Windows.Forms.Button()
        Me.Button_8 = New System.Windows.Forms.Button()
        Me.Button_7 = New System.Windows.Forms.Button()
        Me.Button_6 = New System.Windows.Forms.Button()
        Me.Button_5 = New System.Windows.Forms.Button()
        Me.Button_4 = New System.Windows.Forms.Button()
        Me.Button_3 = New System.Windows.Forms.Button()
        Me.Button_2 = New System.Windows.Forms.Button()
        Me.Button_1 = New System.Windows.Forms.Button()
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
        Me.PB_tableau = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_tableau, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InclinaisonToiture
        '
        Me.InclinaisonToiture.AutoSize = True
        Me.InclinaisonToiture.BackColor = System.Drawing.Color.Transparent
        Me.InclinaisonToiture.Location = New System.Drawing.Point(535, 247)
        Me.InclinaisonToiture.Name = "InclinaisonToiture"
        Me.InclinaisonToiture.Size = New System.Drawing.Size(119, 13)
        Me.InclinaisonToiture.TabIndex = 501
        Me.InclinaisonToiture.Text = "Inclinaison de la Toiture"
        '
        'CB_incl
        '
        Me.CB_incl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_incl.FormattingEnabled = True
        Me.CB_incl.Location = New System.Drawing.Point(669, 244)
        Me.CB_incl.Name = "CB_incl"
        Me.CB_incl.Size = New System.Drawing.Size(118, 21)
        Me.CB_incl.TabIndex = 496
        '
        'CB_HIVER_ETE
        '
        Me.CB_HIVER_ETE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_HIVER_ETE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CB_HIVER_ETE.FormattingEnabled = True
        Me.CB_HIVER_ETE.Location = New System.Drawing.Point(670, 271)
        Me.CB_HIVER_ETE.Name = "CB_HIVER_ETE"
        Me.CB_HIVER_ETE.Size = New System.Drawing.Size(117, 21)
        Me.CB_HIVER_ETE.TabIndex = 491
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(367, 168)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(347, 24)
        Me.Label25.TabIndex = 372
        Me.Label25.Text = "Calcul de Déperdition d'un Plafond :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_epunit_8
        '
        Me.LB_epunit_8.AutoSize = True
        Me.LB_epunit_8.BackColor = System.Drawing.Color.White
        Me.LB_epunit_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_epunit_8.Location = New System.Drawing.Point(529, 537)
        Me.LB_epunit_8.Name = "LB_epunit_8"
        Me.LB_epunit_8.Size = New System.Drawing.Size(21, 13)
        Me.LB_epunit_8.TabIndex = 739
        Me.LB_epunit_8.Text = "cm"
        '
        'LB_epunit_7
        '
        Me.LB_epunit_7.AutoSize = True
        Me.LB_epunit_7.BackColor = System.Drawing.Color.White
        Me.LB_epunit_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_epunit_7.Location = New System.Drawing.Point(529, 515)
        Me.LB_epunit_7.Name = "LB_epunit_7"
        Me.LB_epunit_7.Size = New System.Drawing.Size(21, 13)
        Me.LB_epunit_7.TabIndex = 738
        Me.LB_epunit_7.Text = "cm"
        '
        'LB_epunit_6
        '
        Me.LB_epunit_6.AutoSize = True
        Me.LB_epunit_6.BackColor = System.Drawing.Color.White
        Me.LB_epunit_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_epunit_6.Location = New System.Drawing.Point(529, 493)
        Me.LB_epunit_6.Name = "LB_epunit_6"
        Me.LB_epunit_6.Size = New System.Drawing.Size(21, 13)
        Me.LB_epunit_6.TabIndex = 737
        Me.LB_epunit_6.Text = "cm"
        '
        'LB_epunit_5
        '
        Me.LB_epunit_5.AutoSize = True
        Me.LB_epunit_5.BackColor = System.Drawing.Color.White
        Me.LB_epunit_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_epunit_5.Location = New System.Drawing.Point(529, 471)
        Me.LB_epunit_5.Name = "LB_epunit_5"
        Me.LB_epunit_5.Size = New System.Drawing.Size(21, 13)
        Me.LB_epunit_5.TabIndex = 736
        Me.LB_epunit_5.Text = "cm"
        '
        'LB_epunit_4
        '
        Me.LB_epunit_4.AutoSize = True
        Me.LB_epunit_4.BackColor = System.Drawing.Color.White
        Me.LB_epunit_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_epunit_4.Location = New System.Drawing.Point(529, 449)
        Me.LB_epunit_4.Name = "LB_epunit_4"
        Me.LB_epunit_4.Size = New System.Drawing.Size(21, 13)
        Me.LB_epunit_4.TabIndex = 735
        Me.LB_epunit_4.Text = "cm"
        '
        'LB_epunit_3
        '
        Me.LB_epunit_3.AutoSize = True
        Me.LB_epunit_3.BackColor = System.Drawing.Color.White
        Me.LB_epunit_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_epunit_3.Location = New System.Drawing.Point(529, 427)
        Me.LB_epunit_3.Name = "LB_epunit_3"
        Me.LB_epunit_3.Size = New System.Drawing.Size(21, 13)
        Me.LB_epunit_3.TabIndex = 734
        Me.LB_epunit_3.Text = "cm"
        '
        'LB_epunit_2
        '
        Me.LB_epunit_2.AutoSize = True
        Me.LB_epunit_2.BackColor = System.Drawing.Color.White
        Me.LB_epunit_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_epunit_2.Location = New System.Drawing.Point(529, 405)
        Me.LB_epunit_2.Name = "LB_epunit_2"
        Me.LB_epunit_2.Size = New System.Drawing.Size(21, 13)
        Me.LB_epunit_2.TabIndex = 733
        Me.LB_epunit_2.Text = "cm"
        '
        'LB_epunit_1
        '
        Me.LB_epunit_1.AutoSize = True
        Me.LB_epunit_1.BackColor = System.Drawing.Color.White
        Me.LB_epunit_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_epunit_1.Location = New System.Drawing.Point(529, 383)
        Me.LB_epunit_1.Name = "LB_epunit_1"
        Me.LB_epunit_1.Size = New System.Drawing.Size(21, 13)
        Me.LB_epunit_1.TabIndex = 732
        Me.LB_epunit_1.Text = "cm"
        '
        'TB_ResultatEp
        '
        Me.TB_ResultatEp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.TB_ResultatEp.Location = New System.Drawing.Point(671, 614)
        Me.TB_ResultatEp.Name = "TB_ResultatEp"
        Me.TB_ResultatEp.ReadOnly = True
        Me.TB_ResultatEp.Size = New System.Drawing.Size(166, 23)
        Me.TB_ResultatEp.TabIndex = 731
        Me.TB_ResultatEp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(131, 235)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(198, 13)
        Me.Label24.TabIndex = 730
        Me.Label24.Text = "Choisir le nombre de composant du mur :"
        '
        'LB_lambdaunit_9
        '
        Me.LB_lambdaunit_9.AutoSize = True
        Me.LB_lambdaunit_9.BackColor = System.Drawing.Color.White
        Me.LB_lambdaunit_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_lambdaunit_9.Location = New System.Drawing.Point(636, 559)
        Me.LB_lambdaunit_9.Name = "LB_lambdaunit_9"
        Me.LB_lambdaunit_9.Size = New System.Drawing.Size(41, 13)
        Me.LB_lambdaunit_9.TabIndex = 729
        Me.LB_lambdaunit_9.Text = "W/m.K"
        '
        'LB_lambdaunit_8
        '
        Me.LB_lambdaunit_8.AutoSize = True
        Me.LB_lambdaunit_8.BackColor = System.Drawing.Color.White
        Me.LB_lambdaunit_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_lambdaunit_8.Location = New System.Drawing.Point(636, 537)
        Me.LB_lambdaunit_8.Name = "LB_lambdaunit_8"
        Me.LB_lambdaunit_8.Size = New System.Drawing.Size(41, 13)
        Me.LB_lambdaunit_8.TabIndex = 728
        Me.LB_lambdaunit_8.Text = "W/m.K"
        '
        'LB_lambdaunit_7
        '
        Me.LB_lambdaunit_7.AutoSize = True
        Me.LB_lambdaunit_7.BackColor = System.Drawing.Color.White
        Me.LB_lambdaunit_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_lambdaunit_7.Location = New System.Drawing.Point(636, 515)
        Me.LB_lambdaunit_7.Name = "LB_lambdaunit_7"
        Me.LB_lambdaunit_7.Size = New System.Drawing.Size(41, 13)
        Me.LB_lambdaunit_7.TabIndex = 727
        Me.LB_lambdaunit_7.Text = "W/m.K"
        '
        'LB_lambdaunit_6
        '
        Me.LB_lambdaunit_6.AutoSize = True
        Me.LB_lambdaunit_6.BackColor = System.Drawing.Color.White
        Me.LB_lambdaunit_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_lambdaunit_6.Location = New System.Drawing.Point(636, 493)
        Me.LB_lambdaunit_6.Name = "LB_lambdaunit_6"
        Me.LB_lambdaunit_6.Size = New System.Drawing.Size(41, 13)
        Me.LB_lambdaunit_6.TabIndex = 726
        Me.LB_lambdaunit_6.Text = "W/m.K"
        '
        'LB_lambdaunit_5
        '
        Me.LB_lambdaunit_5.AutoSize = True
        Me.LB_lambdaunit_5.BackColor = System.Drawing.Color.White
        Me.LB_lambdaunit_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_lambdaunit_5.Location = New System.Drawing.Point(636, 471)
        Me.LB_lambdaunit_5.Name = "LB_lambdaunit_5"
        Me.LB_lambdaunit_5.Size = New System.Drawing.Size(41, 13)
        Me.LB_lambdaunit_5.TabIndex = 725
        Me.LB_lambdaunit_5.Text = "W/m.K"
        '
        'LB_lambdaunit_4
        '
        Me.LB_lambdaunit_4.AutoSize = True
        Me.LB_lambdaunit_4.BackColor = System.Drawing.Color.White
        Me.LB_lambdaunit_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_lambdaunit_4.Location = New System.Drawing.Point(636, 449)
        Me.LB_lambdaunit_4.Name = "LB_lambdaunit_4"
        Me.LB_lambdaunit_4.Size = New System.Drawing.Size(41, 13)
        Me.LB_lambdaunit_4.TabIndex = 724
        Me.LB_lambdaunit_4.Text = "W/m.K"
        '
        'LB_lambdaunit_3
        '
        Me.LB_lambdaunit_3.AutoSize = True
        Me.LB_lambdaunit_3.BackColor = System.Drawing.Color.White
        Me.LB_lambdaunit_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_lambdaunit_3.Location = New System.Drawing.Point(636, 427)
        Me.LB_lambdaunit_3.Name = "LB_lambdaunit_3"
        Me.LB_lambdaunit_3.Size = New System.Drawing.Size(41, 13)
        Me.LB_lambdaunit_3.TabIndex = 723
        Me.LB_lambdaunit_3.Text = "W/m.K"
        '
        'LB_lambdaunit_2
        '
        Me.LB_lambdaunit_2.AutoSize = True
        Me.LB_lambdaunit_2.BackColor = System.Drawing.Color.White
        Me.LB_lambdaunit_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_lambdaunit_2.Location = New System.Drawing.Point(636, 405)
        Me.LB_lambdaunit_2.Name = "LB_lambdaunit_2"
        Me.LB_lambdaunit_2.Size = New System.Drawing.Size(41, 13)
        Me.LB_lambdaunit_2.TabIndex = 722
        Me.LB_lambdaunit_2.Text = "W/m.K"
        '
        'LB_lambdaunit_1
        '
        Me.LB_lambdaunit_1.AutoSize = True
        Me.LB_lambdaunit_1.BackColor = System.Drawing.Color.White
        Me.LB_lambdaunit_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_lambdaunit_1.Location = New System.Drawing.Point(636, 383)
        Me.LB_lambdaunit_1.Name = "LB_lambdaunit_1"
        Me.LB_lambdaunit_1.Size = New System.Drawing.Size(41, 13)
        Me.LB_lambdaunit_1.TabIndex = 721
        Me.LB_lambdaunit_1.Text = "W/m.K"
        '
        'LB_lambda_9
        '
        Me.LB_lambda_9.AutoSize = True
        Me.LB_lambda_9.BackColor = System.Drawing.Color.White
        Me.LB_lambda_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_lambda_9.Location = New System.Drawing.Point(566, 559)
        Me.LB_lambda_9.Name = "LB_lambda_9"
        Me.LB_lambda_9.Size = New System.Drawing.Size(27, 13)
        Me.LB_lambda_9.TabIndex = 720
        Me.LB_lambda_9.Text = "λ9 ="
        '
        'LB_lambda_8
        '
        Me.LB_lambda_8.AutoSize = True
        Me.LB_lambda_8.BackColor = System.Drawing.Color.White
        Me.LB_lambda_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_lambda_8.Location = New System.Drawing.Point(566, 537)
        Me.LB_lambda_8.Name = "LB_lambda_8"
        Me.LB_lambda_8.Size = New System.Drawing.Size(27, 13)
        Me.LB_lambda_8.TabIndex = 719
        Me.LB_lambda_8.Text = "λ8 ="
        '
        'LB_lambda_7
        '
        Me.LB_lambda_7.AutoSize = True
        Me.LB_lambda_7.BackColor = System.Drawing.Color.White
        Me.LB_lambda_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_lambda_7.Location = New System.Drawing.Point(566, 515)
        Me.LB_lambda_7.Name = "LB_lambda_7"
        Me.LB_lambda_7.Size = New System.Drawing.Size(27, 13)
        Me.LB_lambda_7.TabIndex = 718
        Me.LB_lambda_7.Text = "λ7 ="
        '
        'LB_lambda_6
        '
        Me.LB_lambda_6.AutoSize = True
        Me.LB_lambda_6.BackColor = System.Drawing.Color.White
        Me.LB_lambda_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_lambda_6.Location = New System.Drawing.Point(566, 493)
        Me.LB_lambda_6.Name = "LB_lambda_6"
        Me.LB_lambda_6.Size = New System.Drawing.Size(27, 13)
        Me.LB_lambda_6.TabIndex = 717
        Me.LB_lambda_6.Text = "λ6 ="
        '
        'LB_lambda_5
        '
        Me.LB_lambda_5.AutoSize = True
        Me.LB_lambda_5.BackColor = System.Drawing.Color.White
        Me.LB_lambda_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_lambda_5.Location = New System.Drawing.Point(566, 471)
        Me.LB_lambda_5.Name = "LB_lambda_5"
        Me.LB_lambda_5.Size = New System.Drawing.Size(27, 13)
        Me.LB_lambda_5.TabIndex = 716
        Me.LB_lambda_5.Text = "λ5 ="
        '
        'LB_lambda_4
        '
        Me.LB_lambda_4.AutoSize = True
        Me.LB_lambda_4.BackColor = System.Drawing.Color.White
        Me.LB_lambda_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_lambda_4.Location = New System.Drawing.Point(564, 449)
        Me.LB_lambda_4.Name = "LB_lambda_4"
        Me.LB_lambda_4.Size = New System.Drawing.Size(27, 13)
        Me.LB_lambda_4.TabIndex = 715
        Me.LB_lambda_4.Text = "λ4 ="
        '
        'LB_lambda_3
        '
        Me.LB_lambda_3.AutoSize = True
        Me.LB_lambda_3.BackColor = System.Drawing.Color.White
        Me.LB_lambda_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_lambda_3.Location = New System.Drawing.Point(564, 427)
        Me.LB_lambda_3.Name = "LB_lambda_3"
        Me.LB_lambda_3.Size = New System.Drawing.Size(27, 13)
        Me.LB_lambda_3.TabIndex = 714
        Me.LB_lambda_3.Text = "λ3 ="
        '
        'LB_lambda_2
        '
        Me.LB_lambda_2.AutoSize = True
        Me.LB_lambda_2.BackColor = System.Drawing.Color.White
        Me.LB_lambda_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_lambda_2.Location = New System.Drawing.Point(564, 405)
        Me.LB_lambda_2.Name = "LB_lambda_2"
        Me.LB_lambda_2.Size = New System.Drawing.Size(27, 13)
        Me.LB_lambda_2.TabIndex = 713
        Me.LB_lambda_2.Text = "λ2 ="
        '
        'LB_ep_8
        '
        Me.LB_ep_8.AutoSize = True
        Me.LB_ep_8.BackColor = System.Drawing.Color.White
        Me.LB_ep_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_ep_8.Location = New System.Drawing.Point(452, 537)
        Me.LB_ep_8.Name = "LB_ep_8"
        Me.LB_ep_8.Size = New System.Drawing.Size(35, 13)
        Me.LB_ep_8.TabIndex = 712
        Me.LB_ep_8.Text = "Ep8 ="
        '
        'LB_ep_7
        '
        Me.LB_ep_7.AutoSize = True
        Me.LB_ep_7.BackColor = System.Drawing.Color.White
        Me.LB_ep_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_ep_7.Location = New System.Drawing.Point(452, 515)
        Me.LB_ep_7.Name = "LB_ep_7"
        Me.LB_ep_7.Size = New System.Drawing.Size(35, 13)
        Me.LB_ep_7.TabIndex = 711
        Me.LB_ep_7.Text = "Ep7 ="
        '
        'LB_ep_6
        '
        Me.LB_ep_6.AutoSize = True
        Me.LB_ep_6.BackColor = System.Drawing.Color.White
        Me.LB_ep_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_ep_6.Location = New System.Drawing.Point(452, 493)
        Me.LB_ep_6.Name = "LB_ep_6"
        Me.LB_ep_6.Size = New System.Drawing.Size(35, 13)
        Me.LB_ep_6.TabIndex = 710
        Me.LB_ep_6.Text = "Ep6 ="
        '
        'LB_ep_5
        '
        Me.LB_ep_5.AutoSize = True
        Me.LB_ep_5.BackColor = System.Drawing.Color.White
        Me.LB_ep_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_ep_5.Location = New System.Drawing.Point(452, 471)
        Me.LB_ep_5.Name = "LB_ep_5"
        Me.LB_ep_5.Size = New System.Drawing.Size(35, 13)
        Me.LB_ep_5.TabIndex = 709
        Me.LB_ep_5.Text = "Ep5 ="
        '
        'LB_ep_4
        '
        Me.LB_ep_4.AutoSize = True
        Me.LB_ep_4.BackColor = System.Drawing.Color.White
        Me.LB_ep_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_ep_4.Location = New System.Drawing.Point(452, 449)
        Me.LB_ep_4.Name = "LB_ep_4"
        Me.LB_ep_4.Size = New System.Drawing.Size(35, 13)
        Me.LB_ep_4.TabIndex = 708
        Me.LB_ep_4.Text = "Ep4 ="
        '
        'LB_ep_3
        '
        Me.LB_ep_3.AutoSize = True
        Me.LB_ep_3.BackColor = System.Drawing.Color.White
        Me.LB_ep_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_ep_3.Location = New System.Drawing.Point(452, 427)
        Me.LB_ep_3.Name = "LB_ep_3"
        Me.LB_ep_3.Size = New System.Drawing.Size(35, 13)
        Me.LB_ep_3.TabIndex = 707
        Me.LB_ep_3.Text = "Ep3 ="
        '
        'LB_ep_2
        '
        Me.LB_ep_2.AutoSize = True
        Me.LB_ep_2.BackColor = System.Drawing.Color.White
        Me.LB_ep_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_ep_2.Location = New System.Drawing.Point(452, 405)
        Me.LB_ep_2.Name = "LB_ep_2"
        Me.LB_ep_2.Size = New System.Drawing.Size(35, 13)
        Me.LB_ep_2.TabIndex = 706
        Me.LB_ep_2.Text = "Ep2 ="
        '
        'LB_ep_1
        '
        Me.LB_ep_1.AutoSize = True
        Me.LB_ep_1.BackColor = System.Drawing.Color.White
        Me.LB_ep_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_ep_1.Location = New System.Drawing.Point(452, 383)
        Me.LB_ep_1.Name = "LB_ep_1"
        Me.LB_ep_1.Size = New System.Drawing.Size(35, 13)
        Me.LB_ep_1.TabIndex = 705
        Me.LB_ep_1.Text = "Ep1 ="
        '
        'LB_lambda_1
        '
        Me.LB_lambda_1.AutoSize = True
        Me.LB_lambda_1.BackColor = System.Drawing.Color.White
        Me.LB_lambda_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_lambda_1.Location = New System.Drawing.Point(564, 383)
        Me.LB_lambda_1.Name = "LB_lambda_1"
        Me.LB_lambda_1.Size = New System.Drawing.Size(27, 13)
        Me.LB_lambda_1.TabIndex = 704
        Me.LB_lambda_1.Text = "λ1 ="
        '
        'TB_ResultatU
        '
        Me.TB_ResultatU.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.TB_ResultatU.Location = New System.Drawing.Point(499, 614)
        Me.TB_ResultatU.Name = "TB_ResultatU"
        Me.TB_ResultatU.ReadOnly = True
        Me.TB_ResultatU.Size = New System.Drawing.Size(166, 23)
        Me.TB_ResultatU.TabIndex = 703
        Me.TB_ResultatU.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CB_nombre_comp
        '
        Me.CB_nombre_comp.FormattingEnabled = True
        Me.CB_nombre_comp.Location = New System.Drawing.Point(134, 262)
        Me.CB_nombre_comp.Name = "CB_nombre_comp"
        Me.CB_nombre_comp.Size = New System.Drawing.Size(120, 21)
        Me.CB_nombre_comp.TabIndex = 702
        '
        'TB_Rcomp_8
        '
        Me.TB_Rcomp_8.Location = New System.Drawing.Point(681, 534)
        Me.TB_Rcomp_8.Name = "TB_Rcomp_8"
        Me.TB_Rcomp_8.Size = New System.Drawing.Size(118, 20)
        Me.TB_Rcomp_8.TabIndex = 701
        Me.TB_Rcomp_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Rcomp_7
        '
        Me.TB_Rcomp_7.Location = New System.Drawing.Point(681, 512)
        Me.TB_Rcomp_7.Name = "TB_Rcomp_7"
        Me.TB_Rcomp_7.Size = New System.Drawing.Size(118, 20)
        Me.TB_Rcomp_7.TabIndex = 700
        Me.TB_Rcomp_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Rcomp_6
        '
        Me.TB_Rcomp_6.Location = New System.Drawing.Point(681, 490)
        Me.TB_Rcomp_6.Name = "TB_Rcomp_6"
        Me.TB_Rcomp_6.Size = New System.Drawing.Size(118, 20)
        Me.TB_Rcomp_6.TabIndex = 699
        Me.TB_Rcomp_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_lambda_9
        '
        Me.TB_lambda_9.BackColor = System.Drawing.Color.White
        Me.TB_lambda_9.Location = New System.Drawing.Point(557, 556)
        Me.TB_lambda_9.Name = "TB_lambda_9"
        Me.TB_lambda_9.Size = New System.Drawing.Size(121, 20)
        Me.TB_lambda_9.TabIndex = 698
        Me.TB_lambda_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_lambda_8
        '
        Me.TB_lambda_8.BackColor = System.Drawing.Color.White
        Me.TB_lambda_8.Location = New System.Drawing.Point(557, 534)
        Me.TB_lambda_8.Name = "TB_lambda_8"
        Me.TB_lambda_8.Size = New System.Drawing.Size(121, 20)
        Me.TB_lambda_8.TabIndex = 697
        Me.TB_lambda_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_lambda_7
        '
        Me.TB_lambda_7.BackColor = System.Drawing.Color.White
        Me.TB_lambda_7.Location = New System.Drawing.Point(557, 512)
        Me.TB_lambda_7.Name = "TB_lambda_7"
        Me.TB_lambda_7.Size = New System.Drawing.Size(121, 20)
        Me.TB_lambda_7.TabIndex = 696
        Me.TB_lambda_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_lambda_6
        '
        Me.TB_lambda_6.BackColor = System.Drawing.Color.White
        Me.TB_lambda_6.Location = New System.Drawing.Point(557, 490)
        Me.TB_lambda_6.Name = "TB_lambda_6"
        Me.TB_lambda_6.Size = New System.Drawing.Size(121, 20)
        Me.TB_lambda_6.TabIndex = 695
        Me.TB_lambda_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_ep_8
        '
        Me.TB_ep_8.BackColor = System.Drawing.Color.White
        Me.TB_ep_8.Location = New System.Drawing.Point(451, 534)
        Me.TB_ep_8.Name = "TB_ep_8"
        Me.TB_ep_8.Size = New System.Drawing.Size(104, 20)
        Me.TB_ep_8.TabIndex = 694
        Me.TB_ep_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_ep_7
        '
        Me.TB_ep_7.BackColor = System.Drawing.Color.White
        Me.TB_ep_7.Location = New System.Drawing.Point(451, 512)
        Me.TB_ep_7.Name = "TB_ep_7"
        Me.TB_ep_7.Size = New System.Drawing.Size(104, 20)
        Me.TB_ep_7.TabIndex = 693
        Me.TB_ep_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_ep_6
        '
        Me.TB_ep_6.BackColor = System.Drawing.Color.White
        Me.TB_ep_6.Location = New System.Drawing.Point(451, 490)
        Me.TB_ep_6.Name = "TB_ep_6"
        Me.TB_ep_6.Size = New System.Drawing.Size(104, 20)
        Me.TB_ep_6.TabIndex = 692
        Me.TB_ep_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_typemat_9
        '
        Me.TB_typemat_9.Location = New System.Drawing.Point(233, 556)
        Me.TB_typemat_9.Name = "TB_typemat_9"
        Me.TB_typemat_9.Size = New System.Drawing.Size(216, 20)
        Me.TB_typemat_9.TabIndex = 691
        '
        'TB_typemat_8
        '
        Me.TB_typemat_8.Location = New System.Drawing.Point(233, 534)
        Me.TB_typemat_8.Name = "TB_typemat_8"
        Me.TB_typemat_8.Size = New System.Drawing.Size(216, 20)
        Me.TB_typemat_8.TabIndex = 690
        '
        'TB_typemat_7
        '
        Me.TB_typemat_7.Location = New System.Drawing.Point(233, 512)
        Me.TB_typemat_7.Name = "TB_typemat_7"
        Me.TB_typemat_7.Size = New System.Drawing.Size(216, 20)
        Me.TB_typemat_7.TabIndex = 689
        '
        'TB_typemat_6
        '
        Me.TB_typemat_6.Location = New System.Drawing.Point(233, 490)
        Me.TB_typemat_6.Name = "TB_typemat_6"
        Me.TB_typemat_6.Size = New System.Drawing.Size(216, 20)
        Me.TB_typemat_6.TabIndex = 688
        '
        'TB_typecomp_9
        '
        Me.TB_typecomp_9.Location = New System.Drawing.Point(91, 556)
        Me.TB_typecomp_9.Name = "TB_typecomp_9"
        Me.TB_typecomp_9.Size = New System.Drawing.Size(139, 20)
        Me.TB_typecomp_9.TabIndex = 687
        '
        'TB_typecomp_8
        '
        Me.TB_typecomp_8.Location = New System.Drawing.Point(91, 534)
        Me.TB_typecomp_8.Name = "TB_typecomp_8"
        Me.TB_typecomp_8.Size = New System.Drawing.Size(139, 20)
        Me.TB_typecomp_8.TabIndex = 686
        '
        'TB_typecomp_7
        '
        Me.TB_typecomp_7.Location = New System.Drawing.Point(91, 512)
        Me.TB_typecomp_7.Name = "TB_typecomp_7"
        Me.TB_typecomp_7.Size = New System.Drawing.Size(139, 20)
        Me.TB_typecomp_7.TabIndex = 685
        '
        'TB_typecomp_6
        '
        Me.TB_typecomp_6.Location = New System.Drawing.Point(91, 490)
        Me.TB_typecomp_6.Name = "TB_typecomp_6"
        Me.TB_typecomp_6.Size = New System.Drawing.Size(139, 20)
        Me.TB_typecomp_6.TabIndex = 684
        '
        'TB_Rcomp_5
        '
        Me.TB_Rcomp_5.Location = New System.Drawing.Point(681, 468)
        Me.TB_Rcomp_5.Name = "TB_Rcomp_5"
        Me.TB_Rcomp_5.Size = New System.Drawing.Size(118, 20)
        Me.TB_Rcomp_5.TabIndex = 679
        Me.TB_Rcomp_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_lambda_5
        '
        Me.TB_lambda_5.BackColor = System.Drawing.Color.White
        Me.TB_lambda_5.Location = New System.Drawing.Point(557, 468)
        Me.TB_lambda_5.Name = "TB_lambda_5"
        Me.TB_lambda_5.Size = New System.Drawing.Size(121, 20)
        Me.TB_lambda_5.TabIndex = 678
        Me.TB_lambda_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_ep_5
        '
        Me.TB_ep_5.BackColor = System.Drawing.Color.White
        Me.TB_ep_5.Location = New System.Drawing.Point(451, 468)
        Me.TB_ep_5.Name = "TB_ep_5"
        Me.TB_ep_5.Size = New System.Drawing.Size(104, 20)
        Me.TB_ep_5.TabIndex = 677
        Me.TB_ep_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_typemat_5
        '
        Me.TB_typemat_5.Location = New System.Drawing.Point(233, 468)
        Me.TB_typemat_5.Name = "TB_typemat_5"
        Me.TB_typemat_5.Size = New System.Drawing.Size(216, 20)
        Me.TB_typemat_5.TabIndex = 676
        '
        'TB_typecomp_5
        '
        Me.TB_typecomp_5.Location = New System.Drawing.Point(91, 468)
        Me.TB_typecomp_5.Name = "TB_typecomp_5"
        Me.TB_typecomp_5.Size = New System.Drawing.Size(139, 20)
        Me.TB_typecomp_5.TabIndex = 675
        '
        'TB_Rcomp_4
        '
        Me.TB_Rcomp_4.Location = New System.Drawing.Point(681, 446)
        Me.TB_Rcomp_4.Name = "TB_Rcomp_4"
        Me.TB_Rcomp_4.Size = New System.Drawing.Size(118, 20)
        Me.TB_Rcomp_4.TabIndex = 673
        Me.TB_Rcomp_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Rcomp_3
        '
        Me.TB_Rcomp_3.Location = New System.Drawing.Point(681, 424)
        Me.TB_Rcomp_3.Name = "TB_Rcomp_3"
        Me.TB_Rcomp_3.Size = New System.Drawing.Size(118, 20)
        Me.TB_Rcomp_3.TabIndex = 672
        Me.TB_Rcomp_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Rcomp_2
        '
        Me.TB_Rcomp_2.Location = New System.Drawing.Point(681, 402)
        Me.TB_Rcomp_2.Name = "TB_Rcomp_2"
        Me.TB_Rcomp_2.Size = New System.Drawing.Size(118, 20)
        Me.TB_Rcomp_2.TabIndex = 671
        Me.TB_Rcomp_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Rcomp_1
        '
        Me.TB_Rcomp_1.Location = New System.Drawing.Point(681, 380)
        Me.TB_Rcomp_1.Name = "TB_Rcomp_1"
        Me.TB_Rcomp_1.Size = New System.Drawing.Size(118, 20)
        Me.TB_Rcomp_1.TabIndex = 670
        Me.TB_Rcomp_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_lambda_4
        '
        Me.TB_lambda_4.BackColor = System.Drawing.Color.White
        Me.TB_lambda_4.Location = New System.Drawing.Point(557, 446)
        Me.TB_lambda_4.Name = "TB_lambda_4"
        Me.TB_lambda_4.Size = New System.Drawing.Size(121, 20)
        Me.TB_lambda_4.TabIndex = 669
        Me.TB_lambda_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_lambda_3
        '
        Me.TB_lambda_3.BackColor = System.Drawing.Color.White
        Me.TB_lambda_3.Location = New System.Drawing.Point(557, 424)
        Me.TB_lambda_3.Name = "TB_lambda_3"
        Me.TB_lambda_3.Size = New System.Drawing.Size(121, 20)
        Me.TB_lambda_3.TabIndex = 668
        Me.TB_lambda_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_lambda_2
        '
        Me.TB_lambda_2.BackColor = System.Drawing.Color.White
        Me.TB_lambda_2.Location = New System.Drawing.Point(557, 402)
        Me.TB_lambda_2.Name = "TB_lambda_2"
        Me.TB_lambda_2.Size = New System.Drawing.Size(121, 20)
        Me.TB_lambda_2.TabIndex = 667
        Me.TB_lambda_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_lambda_1
        '
        Me.TB_lambda_1.BackColor = System.Drawing.Color.White
        Me.TB_lambda_1.Location = New System.Drawing.Point(557, 380)
        Me.TB_lambda_1.Name = "TB_lambda_1"
        Me.TB_lambda_1.Size = New System.Drawing.Size(121, 20)
        Me.TB_lambda_1.TabIndex = 666
        Me.TB_lambda_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_ep_4
        '
        Me.TB_ep_4.BackColor = System.Drawing.Color.White
        Me.TB_ep_4.Location = New System.Drawing.Point(451, 446)
        Me.TB_ep_4.Name = "TB_ep_4"
        Me.TB_ep_4.Size = New System.Drawing.Size(104, 20)
        Me.TB_ep_4.TabIndex = 665
        Me.TB_ep_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_ep_3
        '
        Me.TB_ep_3.BackColor = System.Drawing.Color.White
        Me.TB_ep_3.Location = New System.Drawing.Point(451, 424)
        Me.TB_ep_3.Name = "TB_ep_3"
        Me.TB_ep_3.Size = New System.Drawing.Size(104, 20)
        Me.TB_ep_3.TabIndex = 664
        Me.TB_ep_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_ep_2
        '
        Me.TB_ep_2.BackColor = System.Drawing.Color.White
        Me.TB_ep_2.Location = New System.Drawing.Point(451, 402)
        Me.TB_ep_2.Name = "TB_ep_2"
        Me.TB_ep_2.Size = New System.Drawing.Size(104, 20)
        Me.TB_ep_2.TabIndex = 663
        Me.TB_ep_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_ep_1
        '
        Me.TB_ep_1.BackColor = System.Drawing.Color.White
        Me.TB_ep_1.Location = New System.Drawing.Point(451, 380)
        Me.TB_ep_1.Name = "TB_ep_1"
        Me.TB_ep_1.Size = New System.Drawing.Size(104, 20)
        Me.TB_ep_1.TabIndex = 662
        Me.TB_ep_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_typemat_4
        '
        Me.TB_typemat_4.Location = New System.Drawing.Point(233, 446)
        Me.TB_typemat_4.Name = "TB_typemat_4"
        Me.TB_typemat_4.Size = New System.Drawing.Size(216, 20)
        Me.TB_typemat_4.TabIndex = 661
        '
        'TB_typemat_3
        '
        Me.TB_typemat_3.Location = New System.Drawing.Point(233, 424)
        Me.TB_typemat_3.Name = "TB_typemat_3"
        Me.TB_typemat_3.Size = New System.Drawing.Size(216, 20)
        Me.TB_typemat_3.TabIndex = 660
        '
        'TB_typemat_2
        '
        Me.TB_typemat_2.Location = New System.Drawing.Point(233, 402)
        Me.TB_typemat_2.Name = "TB_typemat_2"
        Me.TB_typemat_2.Size = New System.Drawing.Size(216, 20)
        Me.TB_typemat_2.TabIndex = 659
        '
        'TB_typemat_1
        '
        Me.TB_typemat_1.Location = New System.Drawing.Point(233, 380)
        Me.TB_typemat_1.Name = "TB_typemat_1"
        Me.TB_typemat_1.Size = New System.Drawing.Size(216, 20)
        Me.TB_typemat_1.TabIndex = 658
        '
        'TB_typecomp_4
        '
        Me.TB_typecomp_4.Location = New System.Drawing.Point(91, 446)
        Me.TB_typecomp_4.Name = "TB_typecomp_4"
        Me.TB_typecomp_4.Size = New System.Drawing.Size(139, 20)
        Me.TB_typecomp_4.TabIndex = 657
        '
        'TB_typecomp_3
        '
        Me.TB_typecomp_3.Location = New System.Drawing.Point(91, 424)
        Me.TB_typecomp_3.Name = "TB_typecomp_3"
        Me.TB_typecomp_3.Size = New System.Drawing.Size(139, 20)
        Me.TB_typecomp_3.TabIndex = 656
        '
        'TB_typecomp_2
        '
        Me.TB_typecomp_2.Location = New System.Drawing.Point(91, 402)
        Me.TB_typecomp_2.Name = "TB_typecomp_2"
        Me.TB_typecomp_2.Size = New System.Drawing.Size(139, 20)
        Me.TB_typecomp_2.TabIndex = 655
        '
        'TB_typecomp_1
        '
        Me.TB_typecomp_1.Location = New System.Drawing.Point(91, 380)
        Me.TB_typecomp_1.Name = "TB_typecomp_1"
        Me.TB_typecomp_1.Size = New System.Drawing.Size(139, 20)
        Me.TB_typecomp_1.TabIndex = 654
        '
        'Button_calculer
        '
        Me.Button_calculer.Location = New System.Drawing.Point(368, 614)
        Me.Button_calculer.Name = "Button_calculer"
        Me.Button_calculer.Size = New System.Drawing.Size(121, 23)
        Me.Button_calculer.TabIndex = 653
        Me.Button_calculer.Text = "Calculer"
        Me.Button_calculer.UseVisualStyleBackColor = True
        '
        'LB_Rcomp_titre
        '
        Me.LB_Rcomp_titre.AutoSize = True
        Me.LB_Rcomp_titre.BackColor = System.Drawing.Color.White
        Me.LB_Rcomp_titre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_Rcomp_titre.Location = New System.Drawing.Point(707, 350)
        Me.LB_Rcomp_titre.Name = "LB_Rcomp_titre"
        Me.LB_Rcomp_titre.Size = New System.Drawing.Size(67, 13)
        Me.LB_Rcomp_titre.TabIndex = 652
        Me.LB_Rcomp_titre.Text = "Rcomposant"
        '
        'LB_typemat_titre
        '
        Me.LB_typemat_titre.AutoSize = True
        Me.LB_typemat_titre.BackColor = System.Drawing.Color.White
        Me.LB_typemat_titre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_typemat_titre.Location = New System.Drawing.Point(290, 350)
        Me.LB_typemat_titre.Name = "LB_typemat_titre"
        Me.LB_typemat_titre.Size = New System.Drawing.Size(90, 13)
        Me.LB_typemat_titre.TabIndex = 651
        Me.LB_typemat_titre.Text = "Type de Matériau"
        '
        'LB_ep_titre
        '
        Me.LB_ep_titre.AutoSize = True
        Me.LB_ep_titre.BackColor = System.Drawing.Color.White
        Me.LB_ep_titre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_ep_titre.Location = New System.Drawing.Point(462, 350)
        Me.LB_ep_titre.Name = "LB_ep_titre"
        Me.LB_ep_titre.Size = New System.Drawing.Size(82, 13)
        Me.LB_ep_titre.TabIndex = 650
        Me.LB_ep_titre.Text = "Epaisseur ( cm )"
        '
        'LB_lambda_titre
        '
        Me.LB_lambda_titre.AutoSize = True
        Me.LB_lambda_titre.BackColor = System.Drawing.Color.White
        Me.LB_lambda_titre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_lambda_titre.Location = New System.Drawing.Point(586, 350)
        Me.LB_lambda_titre.Name = "LB_lambda_titre"
        Me.LB_lambda_titre.Size = New System.Drawing.Size(65, 13)
        Me.LB_lambda_titre.TabIndex = 649
        Me.LB_lambda_titre.Text = "Lambda ( λ )"
        '
        'LB_typecomp_titre
        '
        Me.LB_typecomp_titre.AutoSize = True
        Me.LB_typecomp_titre.BackColor = System.Drawing.Color.White
        Me.LB_typecomp_titre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_typecomp_titre.Location = New System.Drawing.Point(107, 350)
        Me.LB_typecomp_titre.Name = "LB_typecomp_titre"
        Me.LB_typecomp_titre.Size = New System.Drawing.Size(101, 13)
        Me.LB_typecomp_titre.TabIndex = 648
        Me.LB_typecomp_titre.Text = "Type de composant"
        '
        'LB_epunit_9
        '
        Me.LB_epunit_9.AutoSize = True
        Me.LB_epunit_9.BackColor = System.Drawing.Color.White
        Me.LB_epunit_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_epunit_9.Location = New System.Drawing.Point(529, 559)
        Me.LB_epunit_9.Name = "LB_epunit_9"
        Me.LB_epunit_9.Size = New System.Drawing.Size(21, 13)
        Me.LB_epunit_9.TabIndex = 743
        Me.LB_epunit_9.Text = "cm"
        '
        'LB_ep_9
        '
        Me.LB_ep_9.AutoSize = True
        Me.LB_ep_9.BackColor = System.Drawing.Color.White
        Me.LB_ep_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_ep_9.Location = New System.Drawing.Point(452, 559)
        Me.LB_ep_9.Name = "LB_ep_9"
        Me.LB_ep_9.Size = New System.Drawing.Size(35, 13)
        Me.LB_ep_9.TabIndex = 742
        Me.LB_ep_9.Text = "Ep9 ="
        '
        'TB_Rcomp_9
        '
        Me.TB_Rcomp_9.Location = New System.Drawing.Point(681, 556)
        Me.TB_Rcomp_9.Name = "TB_Rcomp_9"
        Me.TB_Rcomp_9.Size = New System.Drawing.Size(118, 20)
        Me.TB_Rcomp_9.TabIndex = 741
        Me.TB_Rcomp_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_ep_9
        '
        Me.TB_ep_9.BackColor = System.Drawing.Color.White
        Me.TB_ep_9.Location = New System.Drawing.Point(451, 556)
        Me.TB_ep_9.Name = "TB_ep_9"
        Me.TB_ep_9.Size = New System.Drawing.Size(104, 20)
        Me.TB_ep_9.TabIndex = 740
        Me.TB_ep_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BT_MOD_LIN
        '
        Me.BT_MOD_LIN.Location = New System.Drawing.Point(651, 113)
        Me.BT_MOD_LIN.Name = "BT_MOD_LIN"
        Me.BT_MOD_LIN.Size = New System.Drawing.Size(150, 30)
        Me.BT_MOD_LIN.TabIndex = 747
        Me.BT_MOD_LIN.Text = "Accès Déperdition Linéique"
        Me.BT_MOD_LIN.UseVisualStyleBackColor = True
        '
        'BT_MOD_PLAF
        '
        Me.BT_MOD_PLAF.Location = New System.Drawing.Point(495, 113)
        Me.BT_MOD_PLAF.Name = "BT_MOD_PLAF"
        Me.BT_MOD_PLAF.Size = New System.Drawing.Size(150, 30)
        Me.BT_MOD_PLAF.TabIndex = 746
        Me.BT_MOD_PLAF.Text = "Accès Déperdition Plafond"
        Me.BT_MOD_PLAF.UseVisualStyleBackColor = True
        '
        'BT_MOD_PLANCH
        '
        Me.BT_MOD_PLANCH.Location = New System.Drawing.Point(339, 113)
        Me.BT_MOD_PLANCH.Name = "BT_MOD_PLANCH"
        Me.BT_MOD_PLANCH.Size = New System.Drawing.Size(150, 30)
        Me.BT_MOD_PLANCH.TabIndex = 745
        Me.BT_MOD_PLANCH.Text = "Accès Déperdition Plancher"
        Me.BT_MOD_PLANCH.UseVisualStyleBackColor = True
        '
        'BT_MOD_MUR
        '
        Me.BT_MOD_MUR.Location = New System.Drawing.Point(183, 113)
        Me.BT_MOD_MUR.Name = "BT_MOD_MUR"
        Me.BT_MOD_MUR.Size = New System.Drawing.Size(150, 30)
        Me.BT_MOD_MUR.TabIndex = 744
        Me.BT_MOD_MUR.Text = "Accès Déperdition Mur"
        Me.BT_MOD_MUR.UseVisualStyleBackColor = True
        '
        'Button_36
        '
        Me.Button_36.Location = New System.Drawing.Point(978, 622)
        Me.Button_36.Name = "Button_36"
        Me.Button_36.Size = New System.Drawing.Size(296, 23)
        Me.Button_36.TabIndex = 783
        Me.Button_36.UseVisualStyleBackColor = True
        '
        'Button_35
        '
        Me.Button_35.Location = New System.Drawing.Point(978, 602)
        Me.Button_35.Name = "Button_35"
        Me.Button_35.Size = New System.Drawing.Size(296, 23)
        Me.Button_35.TabIndex = 782
        Me.Button_35.UseVisualStyleBackColor = True
        '
        'Button_34
        '
        Me.Button_34.Location = New System.Drawing.Point(978, 582)
        Me.Button_34.Name = "Button_34"
        Me.Button_34.Size = New System.Drawing.Size(296, 23)
        Me.Button_34.TabIndex = 781
        Me.Button_34.UseVisualStyleBackColor = True
        '
        'Button_33
        '
        Me.Button_33.Location = New System.Drawing.Point(978, 562)
        Me.Button_33.Name = "Button_33"
        Me.Button_33.Size = New System.Drawing.Size(296, 23)
        Me.Button_33.TabIndex = 780
        Me.Button_33.UseVisualStyleBackColor = True
        '
        'Button_32
        '
        Me.Button_32.Location = New System.Drawing.Point(978, 542)
        Me.Button_32.Name = "Button_32"
        Me.Button_32.Size = New System.Drawing.Size(296, 23)
        Me.Button_32.TabIndex = 779
        Me.Button_32.UseVisualStyleBackColor = True
        '
        'Button_31
        '
        Me.Button_31.Location = New System.Drawing.Point(978, 522)
        Me.Button_31.Name = "Button_31"
        Me.Button_31.Size = New System.Drawing.Size(296, 23)
        Me.Button_31.TabIndex = 778
        Me.Button_31.UseVisualStyleBackColor = True
        '
        'Button_30
        '
        Me.Button_30.Location = New System.Drawing.Point(978, 502)
        Me.Button_30.Name = "Button_30"
        Me.Button_30.Size = New System.Drawing.Size(296, 23)
        Me.Button_30.TabIndex = 777
        Me.Button_30.UseVisualStyleBackColor = True
        '
        'Button_29
        '
        Me.Button_29.Location = New System.Drawing.Point(978, 482)
        Me.Button_29.Name = "Button_29"
        Me.Button_29.Size = New System.Drawing.Size(296, 23)
        Me.Button_29.TabIndex = 776
        Me.Button_29.UseVisualStyleBackColor = True
        '
        'Button_28
        '
        Me.Button_28.Location = New System.Drawing.Point(978, 461)
        Me.Button_28.Name = "Button_28"
        Me.Button_28.Size = New System.Drawing.Size(296, 23)
        Me.Button_28.TabIndex = 775
        Me.Button_28.UseVisualStyleBackColor = True
        '
        'Button_27
        '
        Me.Button_27.Location = New System.Drawing.Point(978, 440)
        Me.Button_27.Name = "Button_27"
        Me.Button_27.Size = New System.Drawing.Size(296, 23)
        Me.Button_27.TabIndex = 774
        Me.Button_27.UseVisualStyleBackColor = True
        '
        'Button_26
        '
        Me.Button_26.Location = New System.Drawing.Point(978, 420)
        Me.Button_26.Name = "Button_26"
        Me.Button_26.Size = New System.Drawing.Size(296, 23)
        Me.Button_26.TabIndex = 773
        Me.Button_26.UseVisualStyleBackColor = True
        '
        'Button_25
        '
        Me.Button_25.Location = New System.Drawing.Point(978, 400)
        Me.Button_25.Name = "Button_25"
        Me.Button_25.Size = New System.Drawing.Size(296, 23)
        Me.Button_25.TabIndex = 772
        Me.Button_25.UseVisualStyleBackColor = True
        '
        'Button_24
        '
        Me.Button_24.Location = New System.Drawing.Point(978, 380)
        Me.Button_24.Name = "Button_24"
        Me.Button_24.Size = New System.Drawing.Size(296, 23)
        Me.Button_24.TabIndex = 771
        Me.Button_24.UseVisualStyleBackColor = True
        '
        'Button_23
        '
        Me.Button_23.Location = New System.Drawing.Point(978, 360)
        Me.Button_23.Name = "Button_23"
        Me.Button_23.Size = New System.Drawing.Size(296, 23)
        Me.Button_23.TabIndex = 770
        Me.Button_23.UseVisualStyleBackColor = True
        '
        'Button_22
        '
        Me.Button_22.Location = New System.Drawing.Point(978, 340)
        Me.Button_22.Name = "Button_22"
        Me.Button_22.Size = New System.Drawing.Size(296, 23)
        Me.Button_22.TabIndex = 769
        Me.Button_22.UseVisualStyleBackColor = True
        '
        'Button_21
        '
        Me.Button_21.Location = New System.Drawing.Point(978, 320)
        Me.Button_21.Name = "Button_21"
        Me.Button_21.Size = New System.Drawing.Size(296, 23)
        Me.Button_21.TabIndex = 768
        Me.Button_21.UseVisualStyleBackColor = True
        '
        'Button_20
        '
        Me.Button_20.Location = New System.Drawing.Point(978, 300)
        Me.Button_20.Name = "Button_20"
        Me.Button_20.Size = New System.Drawing.Size(296, 23)
        Me.Button_20.TabIndex = 767
        Me.Button_20.UseVisualStyleBackColor = True
        '
        'Button_19
        '
        Me.Button_19.Location = New System.Drawing.Point(978, 280)
        Me.Button_19.Name = "Button_19"
        Me.Button_19.Size = New System.Drawing.Size(296, 23)
        Me.Button_19.TabIndex = 766
        Me.Button_19.UseVisualStyleBackColor = True
        '
        'Button_18
        '
        Me.Button_18.Location = New System.Drawing.Point(978, 260)
        Me.Button_18.Name = "Button_18"
        Me.Button_18.Size = New System.Drawing.Size(296, 23)
        Me.Button_18.TabIndex = 765
        Me.Button_18.UseVisualStyleBackColor = True
        '
        'Button_17
        '
        Me.Button_17.Location = New System.Drawing.Point(978, 240)
        Me.Button_17.Name = "Button_17"
        Me.Button_17.Size = New System.Drawing.Size(296, 23)
        Me.Button_17.TabIndex = 764
        Me.Button_17.UseVisualStyleBackColor = True
        '
        'Button_16
        '
        Me.Button_16.Location = New System.Drawing.Point(978, 220)
        Me.Button_16.Name = "Button_16"
        Me.Button_16.Size = New System.Drawing.Size(296, 23)
        Me.Button_16.TabIndex = 763
        Me.Button_16.UseVisualStyleBackColor = True
        '
        'Button_15
        '
        Me.Button_15.Location = New System.Drawing.Point(978, 200)
        Me.Button_15.Name = "Button_15"
        Me.Button_15.Size = New System.Drawing.Size(296, 23)
        Me.Button_15.TabIndex = 762
        Me.Button_15.UseVisualStyleBackColor = True
        '
        'Button_14
        '
        Me.Button_14.Location = New System.Drawing.Point(978, 180)
        Me.Button_14.Name = "Button_14"
        Me.Button_14.Size = New System.Drawing.Size(296, 23)
        Me.Button_14.TabIndex = 761
        Me.Button_14.UseVisualStyleBackColor = True
        '
        'Button_13
        '
        Me.Button_13.Location = New System.Drawing.Point(978, 160)
        Me.Button_13.Name = "Button_13"
        Me.Button_13.Size = New System.Drawing.Size(296, 23)
        Me.Button_13.TabIndex = 760
        Me.Button_13.UseVisualStyleBackColor = True
        '
        'Button_12
        '
        Me.Button_12.Location = New System.Drawing.Point(978, 140)
        Me.Button_12.Name = "Button_12"
        Me.Button_12.Size = New System.Drawing.Size(296, 23)
        Me.Button_12.TabIndex = 759
        Me.Button_12.UseVisualStyleBackColor = True
        '
        'Button_11
        '
        Me.Button_11.Location = New System.Drawing.Point(978, 120)
        Me.Button_11.Name = "Button_11"
        Me.Button_11.Size = New System.Drawing.Size(296, 23)
        Me.Button_11.TabIndex = 758
        Me.Button_11.UseVisualStyleBackColor = True
        '
        'Button_10
        '
        Me.Button_10.Location = New System.Drawing.Point(978, 100)
        Me.Button_10.Name = "Button_10"
        Me.Button_10.Size = New System.Drawing.Size(296, 23)
        Me.Button_10.TabIndex = 757
        Me.Button_10.UseVisualStyleBackColor = True
        '
        'CBox_LNC
        '
        Me.CBox_LNC.AutoSize = True
        Me.CBox_LNC.Location = New System.Drawing.Point(333, 264)
        Me.CBox_LNC.Name = "CBox_LNC"
        Me.CBox_LNC.Size = New System.Drawing.Size(164, 17)
        Me.CBox_LNC.TabIndex = 789
        Me.CBox_LNC.Text = "Plafond sur local non chauffé"
        Me.CBox_LNC.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(536, 274)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 13)
        Me.Label1.TabIndex = 790
        Me.Label1.Text = "Selection du cas étudié"
        '
        'TB_ResultatU_LNC
        '
        Me.TB_ResultatU_LNC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.TB_ResultatU_LNC.Location = New System.Drawing.Point(499, 614)
        Me.TB_ResultatU_LNC.Name = "TB_ResultatU_LNC"
        Me.TB_ResultatU_LNC.ReadOnly = True
        Me.TB_ResultatU_LNC.Size = New System.Drawing.Size(166, 23)
        Me.TB_ResultatU_LNC.TabIndex = 791
        Me.TB_ResultatU_LNC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BT_retour
        '
        Me.BT_retour.Location = New System.Drawing.Point(978, 66)
        Me.BT_retour.Name = "BT_retour"
        Me.BT_retour.Size = New System.Drawing.Size(296, 23)
        Me.BT_retour.TabIndex = 792
        Me.BT_retour.Text = "retour"
        Me.BT_retour.UseVisualStyleBackColor = True
        '
        'LBL_recalc
        '
        Me.LBL_recalc.AutoSize = True
        Me.LBL_recalc.ForeColor = System.Drawing.Color.Red
        Me.LBL_recalc.Location = New System.Drawing.Point(445, 651)
        Me.LBL_recalc.Name = "LBL_recalc"
        Me.LBL_recalc.Size = New System.Drawing.Size(289, 13)
        Me.LBL_recalc.TabIndex = 795
        Me.LBL_recalc.Text = "Vous devez recalculer la solution après chaque modification"
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(959, 0)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(120, 60)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 784
        Me.PictureBox11.TabStop = False
        '
        'PB_6
        '
        Me.PB_6.Location = New System.Drawing.Point(948, 233)
        Me.PB_6.Name = "PB_6"
        Me.PB_6.Size = New System.Drawing.Size(11, 263)
        Me.PB_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_6.TabIndex = 756
        Me.PB_6.TabStop = False
        '
        'PB_7
        '
        Me.PB_7.Location = New System.Drawing.Point(965, 233)
        Me.PB_7.Name = "PB_7"
        Me.PB_7.Size = New System.Drawing.Size(10, 263)
        Me.PB_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_7.TabIndex = 755
        Me.PB_7.TabStop = False
        '
        'PB_8
        '
        Me.PB_8.Location = New System.Drawing.Point(981, 233)
        Me.PB_8.Name = "PB_8"
        Me.PB_8.Size = New System.Drawing.Size(11, 263)
        Me.PB_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_8.TabIndex = 754
        Me.PB_8.TabStop = False
        '
        'PB_9
        '
        Me.PB_9.Location = New System.Drawing.Point(998, 233)
        Me.PB_9.Name = "PB_9"
        Me.PB_9.Size = New System.Drawing.Size(10, 263)
        Me.PB_9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_9.TabIndex = 753
        Me.PB_9.TabStop = False
        '
        'PB_5
        '
        Me.PB_5.Location = New System.Drawing.Point(931, 233)
        Me.PB_5.Name = "PB_5"
        Me.PB_5.Size = New System.Drawing.Size(11, 263)
        Me.PB_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_5.TabIndex = 752
        Me.PB_5.TabStop = False
        '
        'PB_4
        '
        Me.PB_4.Location = New System.Drawing.Point(914, 233)
        Me.PB_4.Name = "PB_4"
        Me.PB_4.Size = New System.Drawing.Size(11, 263)
        Me.PB_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_4.TabIndex = 751
        Me.PB_4.TabStop = False
        '
        'PB_3
        '
        Me.PB_3.Location = New System.Drawing.Point(898, 233)
        Me.PB_3.Name = "PB_3"
        Me.PB_3.Size = New System.Drawing.Size(10, 263)
        Me.PB_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_3.TabIndex = 750
        Me.PB_3.TabStop = False
        '
        'PB_1
        '
        Me.PB_1.Location = New System.Drawing.Point(865, 233)
        Me.PB_1.Name = "PB_1"
        Me.PB_1.Size = New System.Drawing.Size(11, 263)
        Me.PB_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_1.TabIndex = 749
        Me.PB_1.TabStop = False
        '
        'PB_2
        '
        Me.PB_2.Location = New System.Drawing.Point(882, 233)
        Me.PB_2.Name = "PB_2"
        Me.PB_2.Size = New System.Drawing.Size(10, 263)
        Me.PB_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_2.TabIndex = 748
        Me.PB_2.TabStop = False
        '
        'Button_9
        '
        Me.Button_9.Image = My.Resources.Resources.Icone_main
        Me.Button_9.Location = New System.Drawing.Point(63, 554)
        Me.Button_9.Name = "Button_9"
        Me.Button_9.Size = New System.Drawing.Size(28, 23)
        Me.Button_9.TabIndex = 683
        Me.Button_9.UseVisualStyleBackColor = True
        '
        'Button_8
        '
        Me.Button_8.Image = My.Resources.Resources.Icone_main
        Me.Button_8.Location = New System.Drawing.Point(63, 532)
        Me.Button_8.Name = "Button_8"
        Me.Button_8.Size = New System.Drawing.Size(28, 23)
        Me.Button_8.TabIndex = 682
        Me.Button_8.UseVisualStyleBackColor = True
        '
        'Button_7
        '
        Me.Button_7.Image = My.Resources.Resources.Icone_main
        Me.Button_7.Location = New System.Drawing.Point(63, 510)
        Me.Button_7.Name = "Button_7"
        Me.Button_7.Size = New System.Drawing.Size(28, 23)
        Me.Button_7.TabIndex = 681
        Me.Button_7.UseVisualStyleBackColor = True
        '
        'Button_6
        '
        Me.Button_6.Image = My.Resources.Resources.Icone_main
        Me.Button_6.Location = New System.Drawing.Point(63, 488)
        Me.Button_6.Name = "Button_6"
        Me.Button_6.Size = New System.Drawing.Size(28, 23)
        Me.Button_6.TabIndex = 680
        Me.Button_6.UseVisualStyleBackColor = True
        '
        'Button_5
        '
        Me.Button_5.Image = My.Resources.Resources.Icone_main
        Me.Button_5.Location = New System.Drawing.Point(63, 466)
        Me.Button_5.Name = "Button_5"
        Me.Button_5.Size = New System.Drawing.Size(28, 23)
        Me.Button_5.TabIndex = 674
        Me.Button_5.UseVisualStyleBackColor = True
        '
        'Button_4
        '
        Me.Button_4.Image = My.Resources.Resources.Icone_main
        Me.Button_4.Location = New System.Drawing.Point(63, 444)
        Me.Button_4.Name = "Button_4"
        Me.Button_4.Size = New System.Drawing.Size(28, 23)
        Me.Button_4.TabIndex = 647
        Me.Button_4.UseVisualStyleBackColor = True
        '
        'Button_3
        '
        Me.Button_3.Image = My.Resources.Resources.Icone_main
        Me.Button_3.Location = New System.Drawing.Point(63, 422)
        Me.Button_3.Name = "Button_3"
        Me.Button_3.Size = New System.Drawing.Size(28, 23)
        Me.Button_3.TabIndex = 646
        Me.Button_3.UseVisualStyleBackColor = True
        '
        'Button_2
        '
        Me.Button_2.Image = My.Resources.Resources.Icone_main
        Me.Button_2.Location = New System.Drawing.Point(63, 400)
        Me.Button_2.Name = "Button_2"
        Me.Button_2.Size = New System.Drawing.Size(28, 23)
        Me.Button_2.TabIndex = 645
        Me.Button_2.UseVisualStyleBackColor = True
        '
        'Button_1
        '
        Me.Button_1.Image = My.Resources.Resources.Icone_main
        Me.Button_1.Location = New System.Drawing.Point(63, 378)
        Me.Button_1.Name = "Button_1"
        Me.Button_1.Size = New System.Drawing.Size(28, 23)
        Me.Button_1.TabIndex = 644
        Me.Button_1.UseVisualStyleBackColor = True
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(-1, 401)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(22, 800)
        Me.PictureBox10.TabIndex = 367
        Me.PictureBox10.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-1, 132)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(22, 800)
        Me.PictureBox1.TabIndex = 366
        Me.PictureBox1.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox9.Image = My.Resources.Resources.Bibliothèque
        Me.PictureBox9.Location = New System.Drawing.Point(839, 0)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(120, 60)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 365
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox8.Image = My.Resources.Resources.FAQ
        Me.PictureBox8.Location = New System.Drawing.Point(719, 0)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(120, 60)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 364
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(599, 0)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(120, 60)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 363
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(359, 0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(120, 60)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 362
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Image = My.Resources.Resources.Aide_sur_la_page
        Me.PictureBox5.Location = New System.Drawing.Point(479, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(120, 60)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 361
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(239, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(120, 60)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 360
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(119, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(120, 60)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 359
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(-1, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(120, 133)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 358
        Me.PictureBox2.TabStop = False
        '
        'PB_tableau
        '
        Me.PB_tableau.Image = My.Resources.Resources.encadré_1
        Me.PB_tableau.Location = New System.Drawing.Point(51, 334)
        Me.PB_tableau.Name = "PB_tableau"
        Me.PB_tableau.Size = New System.Drawing.Size(772, 264)
        Me.PB_tableau.TabIndex = 785
        Me.PB_tableau.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = My.Resources.Resources.Bouton_calculer_grand
        Me.PictureBox12.Location = New System.Drawing.Point(355, 608)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(505, 46)
        Me.PictureBox12.TabIndex = 788
        Me.PictureBox12.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(866, 614)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(76, 22)
        Me.Button1.TabIndex = 797
        Me.Button1.Text = "Enregistrer"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(805, 113)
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
        'DepAcceuilPlafond
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(1324, 674)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LBL_recalc)
        Me.Controls.Add(Me.BT_retour)
        Me.Controls.Add(Me.TB_ResultatU_LNC)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CBox_LNC)
        Me.Controls.Add(Me.PictureBox11)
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
        Me.Controls.Add(Me.BT_MOD_LIN)
        Me.Controls.Add(Me.BT_MOD_PLAF)
        Me.Controls.Add(Me.BT_MOD_PLANCH)
        Me.Controls.Add(Me.BT_MOD_MUR)
        Me.Controls.Add(Me.LB_epunit_9)
        Me.Controls.Add(Me.LB_ep_9)
        Me.Controls.Add(Me.TB_Rcomp_9)
        Me.Controls.Add(Me.TB_ep_9)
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
        Me.Controls.Add(Me.InclinaisonToiture)
        Me.Controls.Add(Me.CB_incl)
        Me.Controls.Add(Me.CB_HIVER_ETE)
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
        Me.Controls.Add(Me.PB_tableau)
        Me.Controls.Add(Me.PictureBox12)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DepAcceuilPlafond"
        Me.Text = "Pro' fluid 44"
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_tableau, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
