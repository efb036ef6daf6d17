<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AjoutMat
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AjoutMat))
        Me.BT_SAVE_MAT = New System.Windows.Forms.Button()
        Me.TXT_nom = New System.Windows.Forms.TextBox()
        Me.TXT_lambda = New System.Windows.Forms.TextBox()
        Me.LBL_nom = New System.Windows.Forms.Label()
        Me.LBL_lambda = New System.Windows.Forms.Label()
        Me.LBL_EpBase = New System.Windows.Forms.Label()
        Me.TXT_EpBase = New System.Windows.Forms.TextBox()
        Me.TXT_Description = New System.Windows.Forms.RichTextBox()
        Me.LBL_Description = New System.Windows.Forms.Label()
        Me.CB_typemat = New System.Windows.Forms.ComboBox()
        Me.BT_exit = New System.Windows.Forms.Button()
        Me.PB_mat = New System.Windows.Forms.PictureBox()
        CType(Me.PB_mat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BT_SAVE_MAT
        '
        Me.BT_SAVE_MAT.Location = New System.Drawing.Point(111, 406)
        Me.BT_SAVE_MAT.Name = "BT_SAVE_MAT"
        Me.BT_SAVE_MAT.Size = New System.Drawing.Size(110, 27)
        Me.BT_SAVE_MAT.TabIndex = 8
        Me.BT_SAVE_MAT.Text = "Ajouter ce matériau"
        Me.BT_SAVE_MAT.UseVisualStyleBackColor = True
        '
        'TXT_nom
        '
        Me.TXT_nom.Location = New System.Drawing.Point(156, 73)
        Me.TXT_nom.Name = "TXT_nom"
        Me.TXT_nom.Size = New System.Drawing.Size(126, 20)
        Me.TXT_nom.TabIndex = 11
        '
        'TXT_lambda
        '
        Me.TXT_lambda.Location = New System.Drawing.Point(156, 99)
        Me.TXT_lambda.Name = "TXT_lambda"
        Me.TXT_lambda.Size = New System.Drawing.Size(126, 20)
        Me.TXT_lambda.TabIndex = 10
        '
        'LBL_nom
        '
        Me.LBL_nom.AutoSize = True
        Me.LBL_nom.Location = New System.Drawing.Point(83, 76)
        Me.LBL_nom.Name = "LBL_nom"
        Me.LBL_nom.Size = New System.Drawing.Size(27, 13)
        Me.LBL_nom.TabIndex = 12
        Me.LBL_nom.Text = "nom"
        '
        'LBL_lambda
        '
        Me.LBL_lambda.AutoSize = True
        Me.LBL_lambda.Location = New System.Drawing.Point(77, 102)
        Me.LBL_lambda.Name = "LBL_lambda"
        Me.LBL_lambda.Size = New System.Drawing.Size(41, 13)
        Me.LBL_lambda.TabIndex = 13
        Me.LBL_lambda.Text = "lambda"
        '
        'LBL_EpBase
        '
        Me.LBL_EpBase.AutoSize = True
        Me.LBL_EpBase.Location = New System.Drawing.Point(74, 128)
        Me.LBL_EpBase.Name = "LBL_EpBase"
        Me.LBL_EpBase.Size = New System.Drawing.Size(44, 13)
        Me.LBL_EpBase.TabIndex = 15
        Me.LBL_EpBase.Text = "EpBase"
        '
        'TXT_EpBase
        '
        Me.TXT_EpBase.Location = New System.Drawing.Point(156, 125)
        Me.TXT_EpBase.Name = "TXT_EpBase"
        Me.TXT_EpBase.Size = New System.Drawing.Size(126, 20)
        Me.TXT_EpBase.TabIndex = 14
        '
        'TXT_Description
        '
        Me.TXT_Description.Location = New System.Drawing.Point(72, 243)
        Me.TXT_Description.Name = "TXT_Description"
        Me.TXT_Description.Size = New System.Drawing.Size(272, 98)
        Me.TXT_Description.TabIndex = 17
        Me.TXT_Description.Text = ""
        '
        'LBL_Description
        '
        Me.LBL_Description.AutoSize = True
        Me.LBL_Description.Location = New System.Drawing.Point(69, 217)
        Me.LBL_Description.Name = "LBL_Description"
        Me.LBL_Description.Size = New System.Drawing.Size(66, 13)
        Me.LBL_Description.TabIndex = 18
        Me.LBL_Description.Text = "Description :"
        '
        'CB_typemat
        '
        Me.CB_typemat.FormattingEnabled = True
        Me.CB_typemat.Location = New System.Drawing.Point(156, 46)
        Me.CB_typemat.Name = "CB_typemat"
        Me.CB_typemat.Size = New System.Drawing.Size(126, 21)
        Me.CB_typemat.TabIndex = 19
        '
        'BT_exit
        '
        Me.BT_exit.Location = New System.Drawing.Point(294, 406)
        Me.BT_exit.Name = "BT_exit"
        Me.BT_exit.Size = New System.Drawing.Size(110, 27)
        Me.BT_exit.TabIndex = 20
        Me.BT_exit.Text = "quitter"
        Me.BT_exit.UseVisualStyleBackColor = True
        '
        'PB_mat
        '
        Me.PB_mat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PB_mat.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PB_mat.Location = New System.Drawing.Point(340, 12)
        Me.PB_mat.Name = "PB_mat"
        Me.PB_mat.Size = New System.Drawing.Size(23, 183)
        Me.PB_mat.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_mat.TabIndex = 33
        Me.PB_mat.TabStop = False
        '
        'AjoutMat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(508, 473)
        Me.Controls.Add(Me.PB_mat)
        Me.Controls.Add(Me.BT_exit)
        Me.Controls.Add(Me.CB_typemat)
        Me.Controls.Add(Me.LBL_Description)
        Me.Controls.Add(Me.TXT_Description)
        Me.Controls.Add(Me.LBL_EpBase)
        Me.Controls.Add(Me.TXT_EpBase)
        Me.Controls.Add(Me.LBL_lambda)
        Me.Controls.Add(Me.LBL_nom)
        Me.Controls.Add(Me.TXT_nom)
        Me.Controls.Add(Me.TXT_lambda)
        Me.Controls.Add(Me.BT_SAVE_MAT)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "AjoutMat"
        Me.Text = "Melrirel"
        CType(Me.PB_mat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BT_SAVE_MAT As System.Windows.Forms.Button
    Friend WithEvents TXT_nom As System.Windows.Forms.TextBox
    Friend WithEvents TXT_lambda As System.Windows.Forms.TextBox
    Friend WithEvents LBL_nom As System.Windows.Forms.Label
    Friend WithEvents LBL_lambda As System.Windows.Forms.Label
    Friend WithEvents LBL_EpBase As System.Windows.Forms.Label
    Friend WithEvents TXT_EpBase As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Description As System.Windows.Forms.RichTextBox
    Friend WithEvents LBL_Description As System.Windows.Forms.Label
    Friend WithEvents CB_typemat As System.Windows.Forms.ComboBox
    Friend WithEvents BT_exit As System.Windows.Forms.Button
    Friend WithEvents PB_mat As System.Windows.Forms.PictureBox
End Class
