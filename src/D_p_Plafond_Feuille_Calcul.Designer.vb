<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dép_Plafond_Feuille_Calcul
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dép_Plafond_Feuille_Calcul))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LBL_incl = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LBL_cas = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LBL_LNC = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LBL_ep = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LBL_U = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Composant = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Materiau = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Epaisseur = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lambda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Resistance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(116, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(650, 22)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Feuille de calcul"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(116, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(650, 29)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Calcul du coefficient de transmission surfacique d'un plafond"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(40, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Inclinaison :"
        '
        'LBL_incl
        '
        Me.LBL_incl.Location = New System.Drawing.Point(200, 80)
        Me.LBL_incl.Name = "LBL_incl"
        Me.LBL_incl.Size = New System.Drawing.Size(300, 13)
        Me.LBL_incl.TabIndex = 3
        Me.LBL_incl.Text = "incl"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(40, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Cas étudié :"
        '
        'LBL_cas
        '
        Me.LBL_cas.Location = New System.Drawing.Point(200, 105)
        Me.LBL_cas.Name = "LBL_cas"
        Me.LBL_cas.Size = New System.Drawing.Size(300, 13)
        Me.LBL_cas.TabIndex = 5
        Me.LBL_cas.Text = "cas"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(40, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(160, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Plafond sur local non chauffé :"
        '
        'LBL_LNC
        '
        Me.LBL_LNC.Location = New System.Drawing.Point(200, 130)
        Me.LBL_LNC.Name = "LBL_LNC"
        Me.LBL_LNC.Size = New System.Drawing.Size(300, 13)
        Me.LBL_LNC.TabIndex = 7
        Me.LBL_LNC.Text = "LNC"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(40, 410)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Epaisseur totale :"
        '
        'LBL_ep
        '
        Me.LBL_ep.Location = New System.Drawing.Point(200, 410)
        Me.LBL_ep.Name = "LBL_ep"
        Me.LBL_ep.Size = New System.Drawing.Size(300, 13)
        Me.LBL_ep.TabIndex = 9
        Me.LBL_ep.Text = "ep"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(40, 435)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(160, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Coefficient de transmission :"
        '
        'LBL_U
        '
        Me.LBL_U.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_U.Location = New System.Drawing.Point(200, 435)
        Me.LBL_U.Name = "LBL_U"
        Me.LBL_U.Size = New System.Drawing.Size(300, 15)
        Me.LBL_U.TabIndex = 11
        Me.LBL_U.Text = "U"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(86, 515)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(49, 13)
        Me.Label26.TabIndex = 12
        Me.Label26.Text = "Société :"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(141, 515)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(250, 13)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "Label16"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(408, 515)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(200, 13)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "Label15"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.White
        Me.DataGridView1.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Composant, Me.Materiau, Me.Epaisseur, Me.Lambda, Me.Resistance})
        Me.DataGridView1.Location = New System.Drawing.Point(40, 160)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(696, 235)
        Me.DataGridView1.TabIndex = 20
        '
        'Composant
        '
        Me.Composant.HeaderText = "Composant"
        Me.Composant.Name = "Composant"
        Me.Composant.ReadOnly = True
        '
        'Materiau
        '
        Me.Materiau.HeaderText = "Matériau"
        Me.Materiau.Name = "Materiau"
        Me.Materiau.ReadOnly = True
        '
        'Epaisseur
        '
        Me.Epaisseur.HeaderText = "Epaisseur (cm)"
        Me.Epaisseur.Name = "Epaisseur"
        Me.Epaisseur.ReadOnly = True
        '
        'Lambda
        '
        Me.Lambda.HeaderText = "Lambda (W/m.K)"
        Me.Lambda.Name = "Lambda"
        Me.Lambda.ReadOnly = True
        '
        'Resistance
        '
        Me.Resistance.HeaderText = "Résistance"
        Me.Resistance.Name = "Resistance"
        Me.Resistance.ReadOnly = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(12, 6)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(46, 39)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 21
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
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'Dép_Plafond_Feuille_Calcul
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(776, 540)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LBL_incl)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LBL_cas)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LBL_LNC)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LBL_ep)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.LBL_U)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Dép_Plafond_Feuille_Calcul"
        Me.Text = "Feuille de calcul - Plafond"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LBL_incl As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LBL_cas As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LBL_LNC As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LBL_ep As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LBL_U As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Composant As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Materiau As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Epaisseur As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lambda As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Resistance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
End Class
