Partial Class Methode_conformite_chaudiere
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Methode_conformite_chaudiere))
        Me.Label263.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label264.BackColor = System.Drawing.Color.White
        Me.Label264.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label264.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label264.Location = New System.Drawing.Point(316, 159)
        Me.Label264.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(597, 43)
        Me.Label264.TabIndex = 133
        Me.Label264.Text = "Le sol du local et des abords doit être non glissant. Il doit être tenu propre, sa" & _
            "ns encombre de matériels ou matériaux susceptibles de gêner la circulation."
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label265.BackColor = System.Drawing.Color.White
        Me.Label265.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label265.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label265.Location = New System.Drawing.Point(316, 116)
        Me.Label265.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(597, 43)
        Me.Label265.TabIndex = 132
        Me.Label265.Text = "Il est interdit d'entreposer dans la chaufferie des matières combustibles ou des " & _
            "produits toxiques ou corrosifs."
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label266.BackColor = System.Drawing.Color.White
        Me.Label266.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label266.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label266.Location = New System.Drawing.Point(316, 73)
        Me.Label266.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(597, 43)
        Me.Label266.TabIndex = 131
        Me.Label266.Text = "Le passage dans la chaufferie de toutes canalisations électriques ou de fluides c" & _
            "ombustibles qui ne sont pas nécessaires au fonctionnement propre de la chaufferi" & _
            "e est interdit."
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label267.BackColor = System.Drawing.Color.White
        Me.Label267.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label267.Location = New System.Drawing.Point(225, 331)
        Me.Label267.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(90, 43)
        Me.Label267.TabIndex = 130
        Me.Label267.Text = "Article 4"
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label268.BackColor = System.Drawing.Color.White
        Me.Label268.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label268.Location = New System.Drawing.Point(92, 331)
        Me.Label268.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(133, 43)
        Me.Label268.TabIndex = 129
        Me.Label268.Text = "Arrêté 23 juin 1978"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label269.BackColor = System.Drawing.Color.White
        Me.Label269.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label269.Location = New System.Drawing.Point(225, 288)
        Me.Label269.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(90, 43)
        Me.Label269.TabIndex = 128
        Me.Label269.Text = "Article 5.1"
        Me.Label269.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label270.BackColor = System.Drawing.Color.White
        Me.Label270.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label270.Location = New System.Drawing.Point(92, 288)
        Me.Label270.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(133, 43)
        Me.Label270.TabIndex = 127
        Me.Label270.Text = "Arrêté 23 juin 1978"
        Me.Label270.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label271.BackColor = System.Drawing.Color.White
        Me.Label271.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label271.Location = New System.Drawing.Point(225, 245)
        Me.Label271.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(90, 43)
        Me.Label271.TabIndex = 126
        Me.Label271.Text = "Article 5.2"
        Me.Label271.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label272.BackColor = System.Drawing.Color.White
        Me.Label272.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label272.Location = New System.Drawing.Point(92, 245)
        Me.Label272.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(133, 43)
        Me.Label272.TabIndex = 125
        Me.Label272.Text = "Arrêté 23 juin 1978"
        Me.Label272.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label273.BackColor = System.Drawing.Color.White
        Me.Label273.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label273.Location = New System.Drawing.Point(225, 202)
        Me.Label273.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(90, 43)
        Me.Label273.TabIndex = 124
        Me.Label273.Text = "Article 16"
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label274.BackColor = System.Drawing.Color.White
        Me.Label274.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label274.Location = New System.Drawing.Point(92, 202)
        Me.Label274.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(133, 43)
        Me.Label274.TabIndex = 123
        Me.Label274.Text = "Arrêté 23 juin 1978"
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label275.BackColor = System.Drawing.Color.White
        Me.Label275.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label275.Location = New System.Drawing.Point(225, 159)
        Me.Label275.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(90, 43)
        Me.Label275.TabIndex = 122
        Me.Label275.Text = "Article 16"
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label276.BackColor = System.Drawing.Color.White
        Me.Label276.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label276.Location = New System.Drawing.Point(92, 159)
        Me.Label276.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(133, 43)
        Me.Label276.TabIndex = 121
        Me.Label276.Text = "Arrêté 23 juin 1978"
        Me.Label276.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label277.BackColor = System.Drawing.Color.White
        Me.Label277.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label277.Location = New System.Drawing.Point(225, 116)
        Me.Label277.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(90, 43)
        Me.Label277.TabIndex = 120
        Me.Label277.Text = "Article 13.3"
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label278.BackColor = System.Drawing.Color.White
        Me.Label278.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label278.Location = New System.Drawing.Point(92, 116)
        Me.Label278.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(133, 43)
        Me.Label278.TabIndex = 119
        Me.Label278.Text = "Arrêté 23 juin 1978"
        Me.Label278.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label279.BackColor = System.Drawing.Color.White
        Me.Label279.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label279.Location = New System.Drawing.Point(225, 73)
        Me.Label279.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(90, 43)
        Me.Label279.TabIndex = 118
        Me.Label279.Text = "Article 13.3"
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label280.BackColor = System.Drawing.Color.White
        Me.Label280.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label280.Location = New System.Drawing.Point(92, 73)
        Me.Label280.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(133, 43)
        Me.Label280.TabIndex = 117
        Me.Label280.Text = "Arrêté 23 juin 1978"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.Imprimer2
        Me.PictureBox1.Location = New System.Drawing.Point(1011, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(73, 49)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 76
        Me.PictureBox1.TabStop = False
        Me.PrintDialog1.UseEXDialog = True
        '
        'Methode_conformite_chaudiere
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(1084, 768)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Methode_conformite_chaudiere"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Conditions à respecter"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.OtherTabPage.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage16.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
