Partial Class Methode_conformite_chaudiere
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Methode_conformite_chaudiere))
        Me.Label178.Location = New System.Drawing.Point(316, 52)
        Me.Label178.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(597, 25)
        Me.Label178.TabIndex = 119
        Me.Label178.Text = "Condition de conformité"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label179.BackColor = System.Drawing.Color.LightBlue
        Me.Label179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(225, 52)
        Me.Label179.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(90, 25)
        Me.Label179.TabIndex = 118
        Me.Label179.Text = "Article"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label180.BackColor = System.Drawing.Color.LightBlue
        Me.Label180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.Location = New System.Drawing.Point(92, 52)
        Me.Label180.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(133, 25)
        Me.Label180.TabIndex = 117
        Me.Label180.Text = "Texte"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label131.BackColor = System.Drawing.Color.White
        Me.Label131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label131.Location = New System.Drawing.Point(316, 178)
        Me.Label131.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(597, 50)
        Me.Label131.TabIndex = 32
        Me.Label131.Text = "Accès direct par extérieur ou partie commune"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label130.BackColor = System.Drawing.Color.White
        Me.Label130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label130.Location = New System.Drawing.Point(316, 128)
        Me.Label130.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(597, 50)
        Me.Label130.TabIndex = 31
        Me.Label130.Text = "Accès par extérieur par zone non autorisée au publique"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label129.BackColor = System.Drawing.Color.White
        Me.Label129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label129.Location = New System.Drawing.Point(316, 78)
        Me.Label129.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(597, 50)
        Me.Label129.TabIndex = 30
        Me.Label129.Text = "Accès de plain pied de 4 m² minimum et une seule issue admise"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label84.BackColor = System.Drawing.Color.White
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label84.Location = New System.Drawing.Point(225, 178)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(90, 50)
        Me.Label84.TabIndex = 29
        Me.Label84.Text = "Article 5.2"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label83.BackColor = System.Drawing.Color.White
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label83.Location = New System.Drawing.Point(225, 128)
        Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(90, 50)
        Me.Label83.TabIndex = 28
        Me.Label83.Text = "Article 5.2"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label82.BackColor = System.Drawing.Color.White
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label82.Location = New System.Drawing.Point(225, 78)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(90, 50)
        Me.Label82.TabIndex = 27
        Me.Label82.Text = "Article 5.1"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Location = New System.Drawing.Point(92, 178)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(133, 50)
        Me.Label25.TabIndex = 18
        Me.Label25.Text = "Arrêté 23 juin 1978"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Location = New System.Drawing.Point(92, 128)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(133, 50)
        Me.Label23.TabIndex = 17
        Me.Label23.Text = "Arrêté 23 juin 1978"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Location = New System.Drawing.Point(92, 78)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(133, 50)
        Me.Label24.TabIndex = 14
        Me.Label24.Text = "Arrêté 23 juin 1978"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OtherTabPage
        '
        Me.OtherTabPage.BackColor = System.Drawing.Color.LightCyan
        Me.OtherTabPage.Controls.Add(Me.Label175)
        Me.OtherTabPage.Controls.Add(Me.Label176)
        Me.OtherTabPage.Controls.Add(Me.Label177)
        Me.OtherTabPage.Controls.Add(Me.Label11)
        Me.OtherTabPage.Controls.Add(Me.Label6)
        Me.OtherTabPage.Controls.Add(Me.Label5)
        Me.OtherTabPage.Controls.Add(Me.Label4)
        Me.OtherTabPage.Controls.Add(Me.Label79)
        Me.OtherTabPage.Controls.Add(Me.Label74)
        Me.OtherTabPage.Controls.Add(Me.Label73)
        Me.OtherTabPage.Controls.Add(Me.Label72)
        Me.OtherTabPage.Controls.Add(Me.Label18)
        Me.OtherTabPage.Controls.Add(Me.Label17)
        Me.OtherTabPage.Controls.Add(Me.Label16)
        Me.OtherTabPage.Controls.Add(Me.Label14)
        Me.OtherTabPage.Location = New System.Drawing.Point(4, 67)
        Me.OtherTabPage.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OtherTabPage.Name = "OtherTabPage"
        Me.OtherTabPage.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OtherTabPage.Size = New System.Drawing.Size(1008, 605)
        Me.OtherTabPage.TabIndex = 1
        Me.OtherTabPage.Text = "Issue"
        '
        'Label175
        '
        Me.Label175.BackColor = System.Drawing.Color.LightBlue
        Me.Label175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.Location = New System.Drawing.Point(316, 52)
        Me.Label175.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(597, 25)
        Me.Label175.TabIndex = 119
        Me.Label175.Text = "Condition de conformité"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label176
        '
        Me.Label176.BackColor = System.Drawing.Color.LightBlue
        Me.Label176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.Location = New System.Drawing.Point(225, 52)
        Me.Label176.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(90, 25)
        Me.Label176.TabIndex = 118
        Me.Label176.Text = "Article"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label177
        '
        Me.Label177.BackColor = System.Drawing.Color.LightBlue
        Me.Label177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(92, 52)
        Me.Label177.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(133, 25)
        Me.Label177.TabIndex = 117
        Me.Label177.Text = "Texte"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(316, 258)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(597, 65)
        Me.Label11.TabIndex = 43
        Me.Label11.Text = resources.GetString("Label11.Text")
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(316, 193)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(597, 65)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(316, 128)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(597, 65)
        Me.Label5.TabIndex = 37
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(316, 78)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(597, 50)
        Me.Label4.TabIndex = 36
        Me.Label4.Text = "Sortie perpendiculaire au chemin menant à l'escalier"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.White
        Me.Label79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label79.Location = New System.Drawing.Point(225, 258)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(90, 65)
        Me.Label79.TabIndex = 33
        Me.Label79.Text = "Article 5.1 et CH5"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.White
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label74.Location = New System.Drawing.Point(225, 193)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(90, 65)
        Me.Label74.TabIndex = 28
        Me.Label74.Text = "Article 5.1 et CH5"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.White
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label73.Location = New System.Drawing.Point(225, 128)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(90, 65)
        Me.Label73.TabIndex = 27
        Me.Label73.Text = "Article 5.1 et CH5"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.White
        Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label72.Location = New System.Drawing.Point(225, 78)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(90, 50)
        Me.Label72.TabIndex = 26
        Me.Label72.Text = "Article 5.1"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(92, 258)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(133, 65)
        Me.Label18.TabIndex = 14
        Me.Label18.Text = "Arrêté du 23 juin 1978 et arrêté du 14 février 2000"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(92, 128)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(133, 65)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "Arrêté du 23 juin 1978 et arrêté du 14 février 2000"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(92, 193)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(133, 65)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "Arrêté du 23 juin 1978 et arrêté du 14 février 2000"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(92, 78)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(133, 50)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Arrêté 23 juin 1978"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.LightCyan
        Me.TabPage1.Controls.Add(Me.Label205)
        Me.TabPage1.Controls.Add(Me.Label204)
        Me.TabPage1.Controls.Add(Me.Label203)
        Me.TabPage1.Controls.Add(Me.Label71)
        Me.TabPage1.Controls.Add(Me.Label70)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.SaveDirectoryTypeLabel)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 67)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage1.Size = New System.Drawing.Size(1008, 605)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Implantation"
        '
        'Label205
        '
        Me.Label205.BackColor = System.Drawing.Color.LightBlue
        Me.Label205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(316, 49)
        Me.Label205.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(597, 25)
        Me.Label205.TabIndex = 119
        Me.Label205.Text = "Condition de conformité"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label204
        '
        Me.Label204.BackColor = System.Drawing.Color.LightBlue
        Me.Label204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.Location = New System.Drawing.Point(225, 49)
        Me.Label204.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(90, 25)
        Me.Label204.TabIndex = 118
        Me.Label204.Text = "Article"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label203
        '
        Me.Label203.BackColor = System.Drawing.Color.LightBlue
        Me.Label203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label203.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.Location = New System.Drawing.Point(92, 49)
        Me.Label203.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(133, 25)
        Me.Label203.TabIndex = 117
        Me.Label203.Text = "Texte"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.White
        Me.Label71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label71.Location = New System.Drawing.Point(225, 118)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(90, 43)
        Me.Label71.TabIndex = 11
        Me.Label71.Text = "Article 3"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.White
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label70.Location = New System.Drawing.Point(225, 75)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(90, 43)
        Me.Label70.TabIndex = 10
        Me.Label70.Text = "Article 3"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(92, 118)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(133, 43)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Arrêté 23 juin 1978"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SaveDirectoryTypeLabel
        '
        Me.SaveDirectoryTypeLabel.BackColor = System.Drawing.Color.White
        Me.SaveDirectoryTypeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SaveDirectoryTypeLabel.Location = New System.Drawing.Point(92, 75)
        Me.SaveDirectoryTypeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SaveDirectoryTypeLabel.Name = "SaveDirectoryTypeLabel"
        Me.SaveDirectoryTypeLabel.Size = New System.Drawing.Size(133, 43)
        Me.SaveDirectoryTypeLabel.TabIndex = 8
        Me.SaveDirectoryTypeLabel.Text = "Arrêté 23 juin 1978"
        Me.SaveDirectoryTypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(316, 118)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(597, 43)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "La chaufferie doit être équipée de matériel limitant la température de l'eau à 110" & _
    "°C et ne doit pas comporter de générateur de plus de 2000kW."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(316, 75)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(597, 43)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "La chaufferie doit être distante d'au moins dix mètres des premiers logements, bur" & _
    "eaux ou zones accessibles au public."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.OtherTabPage)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage14)
        Me.TabControl1.Controls.Add(Me.TabPage15)
        Me.TabControl1.Controls.Add(Me.TabPage16)
        Me.TabControl1.Location = New System.Drawing.Point(32, 34)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1016, 676)
        Me.TabControl1.TabIndex = 75
        '
        'TabPage15
        '
        Me.TabPage15.BackColor = System.Drawing.Color.LightCyan
        Me.TabPage15.Controls.Add(Me.Label236)
        Me.TabPage15.Controls.Add(Me.Label237)
        Me.TabPage15.Controls.Add(Me.Label238)
        Me.TabPage15.Controls.Add(Me.Label229)
        Me.TabPage15.Controls.Add(Me.Label230)
        Me.TabPage15.Controls.Add(Me.Label231)
        Me.TabPage15.Controls.Add(Me.Label232)
        Me.TabPage15.Controls.Add(Me.Label239)
        Me.TabPage15.Controls.Add(Me.Label240)
        Me.TabPage15.Controls.Add(Me.Label241)
        Me.TabPage15.Controls.Add(Me.Label242)
        Me.TabPage15.Controls.Add(Me.Label243)
        Me.TabPage15.Controls.Add(Me.Label244)
        Me.TabPage15.Location = New System.Drawing.Point(4, 67)
        Me.TabPage15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage15.Size = New System.Drawing.Size(1008, 605)
        Me.TabPage15.TabIndex = 15
        Me.TabPage15.Text = "Eléments généraux de sécurité 2"
        '
        'Label236
        '
        Me.Label236.BackColor = System.Drawing.Color.LightBlue
        Me.Label236.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label236.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.Location = New System.Drawing.Point(316, 52)
        Me.Label236.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(597, 25)
        Me.Label236.TabIndex = 132
        Me.Label236.Text = "Condition de conformité"
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label237
        '
        Me.Label237.BackColor = System.Drawing.Color.LightBlue
        Me.Label237.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label237.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.Location = New System.Drawing.Point(225, 52)
        Me.Label237.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(90, 25)
        Me.Label237.TabIndex = 131
        Me.Label237.Text = "Article"
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label238
        '
        Me.Label238.BackColor = System.Drawing.Color.LightBlue
        Me.Label238.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label238.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.Location = New System.Drawing.Point(92, 52)
        Me.Label238.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(133, 25)
        Me.Label238.TabIndex = 130
        Me.Label238.Text = "Texte"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label229
        '
        Me.Label229.BackColor = System.Drawing.Color.White
        Me.Label229.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label229.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.Location = New System.Drawing.Point(92, 238)
        Me.Label229.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(821, 305)
        Me.Label229.TabIndex = 129
        Me.Label229.Text = resources.GetString("Label229.Text")
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label230
        '
        Me.Label230.BackColor = System.Drawing.Color.White
        Me.Label230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label230.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.Location = New System.Drawing.Point(316, 164)
        Me.Label230.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(597, 59)
        Me.Label230.TabIndex = 128
        Me.Label230.Text = "Les prises d'air accessibles au public doivent être protégées par un grillage à ma" & _
    "illes de plus de 10 mm d'épaisseur ou par un dispositif destiné à s'opposer à l'" & _
    "introduction de corps étrangers."
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label231
        '
        Me.Label231.BackColor = System.Drawing.Color.White
        Me.Label231.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label231.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.Location = New System.Drawing.Point(316, 121)
        Me.Label231.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(597, 43)
        Me.Label231.TabIndex = 127
        Me.Label231.Text = "La chaufferie doit comporter en permanence un système qui extrait, en partie haut" & _
    "e, l'air de la chaufferie"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label232
        '
        Me.Label232.BackColor = System.Drawing.Color.White
        Me.Label232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label232.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.Location = New System.Drawing.Point(316, 78)
        Me.Label232.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(597, 43)
        Me.Label232.TabIndex = 126
        Me.Label232.Text = "La chaufferie doit comporter en permanence un système qui introduit, en partie bas" & _
    "se, de l'air frais"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label239
        '
        Me.Label239.BackColor = System.Drawing.Color.White
        Me.Label239.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label239.Location = New System.Drawing.Point(225, 164)
        Me.Label239.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(90, 59)
        Me.Label239.TabIndex = 125
        Me.Label239.Text = "Article 11-12"
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label240
        '
        Me.Label240.BackColor = System.Drawing.Color.White
        Me.Label240.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label240.Location = New System.Drawing.Point(92, 164)
        Me.Label240.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(133, 59)
        Me.Label240.TabIndex = 124
        Me.Label240.Text = "Arrêté 23 juin 1978"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label241
        '
        Me.Label241.BackColor = System.Drawing.Color.White
        Me.Label241.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label241.Location = New System.Drawing.Point(225, 121)
        Me.Label241.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(90, 43)
        Me.Label241.TabIndex = 123
        Me.Label241.Text = "Article 11-12"
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label242
        '
        Me.Label242.BackColor = System.Drawing.Color.White
        Me.Label242.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label242.Location = New System.Drawing.Point(92, 121)
        Me.Label242.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(133, 43)
        Me.Label242.TabIndex = 122
        Me.Label242.Text = "Arrêté 23 juin 1978"
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label243
        '
        Me.Label243.BackColor = System.Drawing.Color.White
        Me.Label243.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label243.Location = New System.Drawing.Point(225, 78)
        Me.Label243.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(90, 43)
        Me.Label243.TabIndex = 121
        Me.Label243.Text = "Article 11-12"
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label244
        '
        Me.Label244.BackColor = System.Drawing.Color.White
        Me.Label244.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label244.Location = New System.Drawing.Point(92, 78)
        Me.Label244.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(133, 43)
        Me.Label244.TabIndex = 120
        Me.Label244.Text = "Arrêté 23 juin 1978"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage16
        '
        Me.TabPage16.BackColor = System.Drawing.Color.LightCyan
        Me.TabPage16.Controls.Add(Me.Label245)
        Me.TabPage16.Controls.Add(Me.Label246)
        Me.TabPage16.Controls.Add(Me.Label247)
        Me.TabPage16.Controls.Add(Me.Label248)
        Me.TabPage16.Controls.Add(Me.Label249)
        Me.TabPage16.Controls.Add(Me.Label250)
        Me.TabPage16.Controls.Add(Me.Label251)
        Me.TabPage16.Controls.Add(Me.Label252)
        Me.TabPage16.Controls.Add(Me.Label253)
        Me.TabPage16.Controls.Add(Me.Label254)
        Me.TabPage16.Controls.Add(Me.Label255)
        Me.TabPage16.Controls.Add(Me.Label256)
        Me.TabPage16.Controls.Add(Me.Label257)
        Me.TabPage16.Controls.Add(Me.Label258)
        Me.TabPage16.Controls.Add(Me.Label259)
        Me.TabPage16.Controls.Add(Me.Label260)
        Me.TabPage16.Controls.Add(Me.Label261)
        Me.TabPage16.Controls.Add(Me.Label262)
        Me.TabPage16.Controls.Add(Me.Label263)
        Me.TabPage16.Controls.Add(Me.Label264)
        Me.TabPage16.Controls.Add(Me.Label265)
        Me.TabPage16.Controls.Add(Me.Label266)
        Me.TabPage16.Controls.Add(Me.Label267)
        Me.TabPage16.Controls.Add(Me.Label268)
        Me.TabPage16.Controls.Add(Me.Label269)
        Me.TabPage16.Controls.Add(Me.Label270)
        Me.TabPage16.Controls.Add(Me.Label271)
        Me.TabPage16.Controls.Add(Me.Label272)
        Me.TabPage16.Controls.Add(Me.Label273)
        Me.TabPage16.Controls.Add(Me.Label274)
        Me.TabPage16.Controls.Add(Me.Label275)
        Me.TabPage16.Controls.Add(Me.Label276)
        Me.TabPage16.Controls.Add(Me.Label277)
        Me.TabPage16.Controls.Add(Me.Label278)
        Me.TabPage16.Controls.Add(Me.Label279)
        Me.TabPage16.Controls.Add(Me.Label280)
        Me.TabPage16.Location = New System.Drawing.Point(4, 67)
        Me.TabPage16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage16.Size = New System.Drawing.Size(1008, 605)
        Me.TabPage16.TabIndex = 16
        Me.TabPage16.Text = "Eléments généraux de sécurité 3"
        '
        'Label245
        '
        Me.Label245.BackColor = System.Drawing.Color.LightBlue
        Me.Label245.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label245.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.Location = New System.Drawing.Point(316, 47)
        Me.Label245.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(597, 25)
        Me.Label245.TabIndex = 152
        Me.Label245.Text = "Condition de conformité"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label246
        '
        Me.Label246.BackColor = System.Drawing.Color.LightBlue
        Me.Label246.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label246.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.Location = New System.Drawing.Point(225, 47)
        Me.Label246.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(90, 25)
        Me.Label246.TabIndex = 151
        Me.Label246.Text = "Article"
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label247
        '
        Me.Label247.BackColor = System.Drawing.Color.LightBlue
        Me.Label247.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label247.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label247.Location = New System.Drawing.Point(92, 47)
        Me.Label247.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(133, 25)
        Me.Label247.TabIndex = 150
        Me.Label247.Text = "Texte"
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label248
        '
        Me.Label248.BackColor = System.Drawing.Color.White
        Me.Label248.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label248.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label248.Location = New System.Drawing.Point(316, 521)
        Me.Label248.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(597, 80)
        Me.Label248.TabIndex = 149
        Me.Label248.Text = resources.GetString("Label248.Text")
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label249
        '
        Me.Label249.BackColor = System.Drawing.Color.White
        Me.Label249.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label249.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label249.Location = New System.Drawing.Point(316, 460)
        Me.Label249.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(597, 61)
        Me.Label249.TabIndex = 148
        Me.Label249.Text = resources.GetString("Label249.Text")
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label250
        '
        Me.Label250.BackColor = System.Drawing.Color.White
        Me.Label250.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label250.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label250.Location = New System.Drawing.Point(316, 417)
        Me.Label250.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(597, 43)
        Me.Label250.TabIndex = 147
        Me.Label250.Text = "Le flux de chaleur provenant de la chaufferie ne doit pas provoquer dans les logem" & _
    "ents  bureaux, ou zone accessible à tous public, une élévation de température int" & _
    "érieur de 2°C"
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label251
        '
        Me.Label251.BackColor = System.Drawing.Color.White
        Me.Label251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label251.Location = New System.Drawing.Point(225, 521)
        Me.Label251.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(90, 80)
        Me.Label251.TabIndex = 146
        Me.Label251.Text = "Article 6"
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label252
        '
        Me.Label252.BackColor = System.Drawing.Color.White
        Me.Label252.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label252.Location = New System.Drawing.Point(92, 521)
        Me.Label252.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(133, 80)
        Me.Label252.TabIndex = 145
        Me.Label252.Text = "Arrêté 23 juin 1978"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label253
        '
        Me.Label253.BackColor = System.Drawing.Color.White
        Me.Label253.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label253.Location = New System.Drawing.Point(225, 460)
        Me.Label253.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(90, 61)
        Me.Label253.TabIndex = 144
        Me.Label253.Text = "Article 6"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label254
        '
        Me.Label254.BackColor = System.Drawing.Color.White
        Me.Label254.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label254.Location = New System.Drawing.Point(92, 460)
        Me.Label254.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(133, 61)
        Me.Label254.TabIndex = 143
        Me.Label254.Text = "Arrêté 23 juin 1978"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label255
        '
        Me.Label255.BackColor = System.Drawing.Color.White
        Me.Label255.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label255.Location = New System.Drawing.Point(225, 417)
        Me.Label255.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(90, 43)
        Me.Label255.TabIndex = 142
        Me.Label255.Text = "Article 9"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label256
        '
        Me.Label256.BackColor = System.Drawing.Color.White
        Me.Label256.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label256.Location = New System.Drawing.Point(92, 417)
        Me.Label256.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(133, 43)
        Me.Label256.TabIndex = 141
        Me.Label256.Text = "Arrêté 23 juin 1978"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label257
        '
        Me.Label257.BackColor = System.Drawing.Color.White
        Me.Label257.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label257.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.Location = New System.Drawing.Point(316, 374)
        Me.Label257.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(597, 43)
        Me.Label257.TabIndex = 140
        Me.Label257.Text = "La hauteur libre au-dessus du platelage des passerelles de service doit être de 2 " & _
    "mètres au moins."
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label258
        '
        Me.Label258.BackColor = System.Drawing.Color.White
        Me.Label258.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label258.Location = New System.Drawing.Point(225, 374)
        Me.Label258.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(90, 43)
        Me.Label258.TabIndex = 139
        Me.Label258.Text = "Article 815"
        Me.Label258.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label259
        '
        Me.Label259.BackColor = System.Drawing.Color.White
        Me.Label259.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label259.Location = New System.Drawing.Point(92, 374)
        Me.Label259.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(133, 43)
        Me.Label259.TabIndex = 138
        Me.Label259.Text = "Arrêté 23 juin 1978"
        Me.Label259.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label260
        '
        Me.Label260.BackColor = System.Drawing.Color.White
        Me.Label260.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label260.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label260.Location = New System.Drawing.Point(316, 331)
        Me.Label260.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(597, 43)
        Me.Label260.TabIndex = 137
        Me.Label260.Text = "La hauteur minimale sous plafond d'une chaufferie doit être de 2,20 mètres."
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label261
        '
        Me.Label261.BackColor = System.Drawing.Color.White
        Me.Label261.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label261.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.Location = New System.Drawing.Point(316, 288)
        Me.Label261.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(597, 43)
        Me.Label261.TabIndex = 136
        Me.Label261.Text = "Porte doit s'ouvrir de l'intérieur vers l'extérieur et doivent pouvoir être ouvert" & _
    "es de l'intérieur même si elles sont verrouillées depuis l'extérieur"
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label262
        '
        Me.Label262.BackColor = System.Drawing.Color.White
        Me.Label262.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label262.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label262.Location = New System.Drawing.Point(316, 245)
        Me.Label262.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(597, 43)
        Me.Label262.TabIndex = 135
        Me.Label262.Text = "La chaufferie et ses dépendances ne doivent pas être en communication directe avec" & _
    " les locaux et dégagements accessibles au public, ni avec les locaux présentant d" & _
    "es dangers particuliers d'incendie."
        Me.Label262.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label263
        '
        Me.Label263.BackColor = System.Drawing.Color.White
        Me.Label263.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label263.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label263.Location = New System.Drawing.Point(316, 202)
        Me.Label263.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(597, 43)
        Me.Label263.TabIndex = 134
        Me.Label263.Text = "L'orifice de la cage d'escalier doit être muni, le cas échéant, de tous moyens pro" & _
    "pres à faciliter la circulation des personnes y accédant."
    End Sub

End Class
