<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Conduites_hydrauliques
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Conduites_hydrauliques))
    Me.PictureBox2 = New System.Windows.Forms.PictureBox()
    Me.PictureBox10 = New System.Windows.Forms.PictureBox()
    Me.PictureBox12 = New System.Windows.Forms.PictureBox()
    Me.PictureBox8 = New System.Windows.Forms.PictureBox()
    Me.PictureBox7 = New System.Windows.Forms.PictureBox()
    Me.PictureBox6 = New System.Windows.Forms.PictureBox()
    Me.PictureBox5 = New System.Windows.Forms.PictureBox()
    Me.PictureBox4 = New System.Windows.Forms.PictureBox()
    Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
    Me.PictureBox9 = New System.Windows.Forms.PictureBox()
    CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'PictureBox2
    '
    Me.PictureBox2.Image = My.Resources.Resources.Côté_droit2
    Me.PictureBox2.Location = New System.Drawing.Point(842, 0)
    Me.PictureBox2.Name = "PictureBox2"
    Me.PictureBox2.Size = New System.Drawing.Size(120, 60)
    Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PictureBox2.TabIndex = 402
    Me.PictureBox2.TabStop = False
    '
    'PictureBox10
    '
    Me.PictureBox10.Image = My.Resources.Resources.Côté_gauche2
    Me.PictureBox10.Location = New System.Drawing.Point(0, 133)
    Me.PictureBox10.Name = "PictureBox10"
    Me.PictureBox10.Size = New System.Drawing.Size(22, 800)
    Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PictureBox10.TabIndex = 401
    Me.PictureBox10.TabStop = False
    '
    'PictureBox12
    '
    Me.PictureBox12.Cursor = System.Windows.Forms.Cursors.Hand
    Me.PictureBox12.Image = My.Resources.Resources.Feuille_de_calcul
    Me.PictureBox12.Location = New System.Drawing.Point(600, 0)
    Me.PictureBox12.Name = "PictureBox12"
    Me.PictureBox12.Size = New System.Drawing.Size(120, 60)
    Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PictureBox12.TabIndex = 399
    Me.PictureBox12.TabStop = False
    '
    'PictureBox8
    '
    Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Hand
    Me.PictureBox8.Image = My.Resources.Resources.Aide_sur_la_page
    Me.PictureBox8.Location = New System.Drawing.Point(480, 0)
    Me.PictureBox8.Name = "PictureBox8"
    Me.PictureBox8.Size = New System.Drawing.Size(120, 60)
    Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PictureBox8.TabIndex = 397
    Me.PictureBox8.TabStop = False
    '
    'PictureBox7
    '
    Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
    Me.PictureBox7.Image = My.Resources.Resources.Remise_à_zéro
    Me.PictureBox7.Location = New System.Drawing.Point(360, 0)
    Me.PictureBox7.Name = "PictureBox7"
    Me.PictureBox7.Size = New System.Drawing.Size(120, 60)
    Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PictureBox7.TabIndex = 396
    Me.PictureBox7.TabStop = False
    '
    'PictureBox6
    '
    Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
    Me.PictureBox6.Image = My.Resources.Resources.Imprimer
    Me.PictureBox6.Location = New System.Drawing.Point(240, 0)
    Me.PictureBox6.Name = "PictureBox6"
    Me.PictureBox6.Size = New System.Drawing.Size(120, 60)
    Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PictureBox6.TabIndex = 395
    Me.PictureBox6.TabStop = False
    '
    'PictureBox5
    '
    Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
    Me.PictureBox5.Image = My.Resources.Resources.Acceuil
    Me.PictureBox5.Location = New System.Drawing.Point(120, 0)
    Me.PictureBox5.Name = "PictureBox5"
    Me.PictureBox5.Size = New System.Drawing.Size(120, 60)
    Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PictureBox5.TabIndex = 394
    Me.PictureBox5.TabStop = False
    '
    'PictureBox4
    '
    Me.PictureBox4.Image = My.Resources.Resources.Côté_gauche1
    Me.PictureBox4.Location = New System.Drawing.Point(0, 0)
    Me.PictureBox4.Name = "PictureBox4"
    Me.PictureBox4.Size = New System.Drawing.Size(120, 133)
    Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PictureBox4.TabIndex = 400
    Me.PictureBox4.TabStop = False
    '
    'PrintDocument1
    '
    '
    'PictureBox9
    '
    Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.Hand
    Me.PictureBox9.Image = My.Resources.Resources.Bouton_FAQ
    Me.PictureBox9.Location = New System.Drawing.Point(720, 0)
    Me.PictureBox9.Name = "PictureBox9"
    Me.PictureBox9.Size = New System.Drawing.Size(122, 60)
    Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PictureBox9.TabIndex = 406
    Me.PictureBox9.TabStop = False
    '
    'Conduites_hydrauliques
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.Azure
    Me.ClientSize = New System.Drawing.Size(1024, 692)
    Me.Controls.Add(Me.PictureBox9)
    Me.Controls.Add(Me.PictureBox2)
    Me.Controls.Add(Me.PictureBox10)
    Me.Controls.Add(Me.PictureBox12)
    Me.Controls.Add(Me.PictureBox8)
    Me.Controls.Add(Me.PictureBox7)
    Me.Controls.Add(Me.PictureBox6)
    Me.Controls.Add(Me.PictureBox5)
    Me.Controls.Add(Me.PictureBox4)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "Conduites_hydrauliques"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Pro' fluid 44"
    CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

End Sub
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
End Class
