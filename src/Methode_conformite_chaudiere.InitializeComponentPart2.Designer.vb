Partial Class Methode_conformite_chaudiere
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Methode_conformite_chaudiere))
        Me.Label210.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(133, 25)
        Me.Label210.TabIndex = 117
        Me.Label210.Text = "Texte"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label172
        Me.Label172.BackColor = System.Drawing.Color.White
        Me.Label172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label172.Location = New System.Drawing.Point(316, 78)
        Me.Label172.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(597, 88)
        Me.Label172.TabIndex = 73
        Me.Label172.Text = resources.GetString("Label172.Text")
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label125
        Me.Label125.BackColor = System.Drawing.Color.White
        Me.Label125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label125.Location = New System.Drawing.Point(225, 78)
        Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(90, 88)
        Me.Label125.TabIndex = 51
        Me.Label125.Text = "Article 19"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label66
        Me.Label66.BackColor = System.Drawing.Color.White
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.Location = New System.Drawing.Point(92, 78)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(133, 88)
        Me.Label66.TabIndex = 49
        Me.Label66.Text = "Arrêté 23 juin 1978"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'TabPage10
        Me.TabPage10.BackColor = System.Drawing.Color.LightCyan
        Me.TabPage10.Controls.Add(Me.Label202)
        Me.TabPage10.Controls.Add(Me.Label206)
        Me.TabPage10.Controls.Add(Me.Label207)
        Me.TabPage10.Controls.Add(Me.Label171)
        Me.TabPage10.Controls.Add(Me.Label170)
        Me.TabPage10.Controls.Add(Me.Label169)
        Me.TabPage10.Controls.Add(Me.Label168)
        Me.TabPage10.Controls.Add(Me.Label167)
        Me.TabPage10.Controls.Add(Me.Label166)
        Me.TabPage10.Controls.Add(Me.Label165)
        Me.TabPage10.Controls.Add(Me.Label164)
        Me.TabPage10.Controls.Add(Me.Label163)
        Me.TabPage10.Controls.Add(Me.Label162)
        Me.TabPage10.Controls.Add(Me.Label161)
        Me.TabPage10.Controls.Add(Me.Label124)
        Me.TabPage10.Controls.Add(Me.Label123)
        Me.TabPage10.Controls.Add(Me.Label122)
        Me.TabPage10.Controls.Add(Me.Label121)
        Me.TabPage10.Controls.Add(Me.Label120)
        Me.TabPage10.Controls.Add(Me.Label119)
        Me.TabPage10.Controls.Add(Me.Label118)
        Me.TabPage10.Controls.Add(Me.Label117)
        Me.TabPage10.Controls.Add(Me.Label116)
        Me.TabPage10.Controls.Add(Me.Label115)
        Me.TabPage10.Controls.Add(Me.Label112)
        Me.TabPage10.Controls.Add(Me.Label65)
        Me.TabPage10.Controls.Add(Me.Label64)
        Me.TabPage10.Controls.Add(Me.Label63)
        Me.TabPage10.Controls.Add(Me.Label62)
        Me.TabPage10.Controls.Add(Me.Label61)
        Me.TabPage10.Controls.Add(Me.Label60)
        Me.TabPage10.Controls.Add(Me.Label59)
        Me.TabPage10.Controls.Add(Me.Label58)
        Me.TabPage10.Controls.Add(Me.Label57)
        Me.TabPage10.Controls.Add(Me.Label56)
        Me.TabPage10.Controls.Add(Me.Label55)
        Me.TabPage10.Location = New System.Drawing.Point(4, 67)
        Me.TabPage10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage10.Size = New System.Drawing.Size(1008, 605)
        Me.TabPage10.TabIndex = 10
        Me.TabPage10.Text = "Valeurs limites d'émission"
        'Label202
        Me.Label202.BackColor = System.Drawing.Color.LightBlue
        Me.Label202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label202.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.Location = New System.Drawing.Point(316, 37)
        Me.Label202.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(597, 25)
        Me.Label202.TabIndex = 119
        Me.Label202.Text = "Condition de conformité (toutes les valeurs sont en mg/Nm³)"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label206
        Me.Label206.BackColor = System.Drawing.Color.LightBlue
        Me.Label206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label206.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(225, 37)
        Me.Label206.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(90, 25)
        Me.Label206.TabIndex = 118
        Me.Label206.Text = "Article"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label207
        Me.Label207.BackColor = System.Drawing.Color.LightBlue
        Me.Label207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(92, 37)
        Me.Label207.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(133, 25)
        Me.Label207.TabIndex = 117
        Me.Label207.Text = "Texte"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label171
        Me.Label171.BackColor = System.Drawing.Color.White
        Me.Label171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label171.Location = New System.Drawing.Point(316, 511)
        Me.Label171.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(597, 43)
        Me.Label171.TabIndex = 90
        Me.Label171.Text = "NO x<200"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label170
        Me.Label170.BackColor = System.Drawing.Color.White
        Me.Label170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label170.Location = New System.Drawing.Point(316, 468)
        Me.Label170.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(597, 43)
        Me.Label170.TabIndex = 89
        Me.Label170.Text = "NO x<300"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label169
        Me.Label169.BackColor = System.Drawing.Color.White
        Me.Label169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label169.Location = New System.Drawing.Point(316, 425)
        Me.Label169.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(597, 43)
        Me.Label169.TabIndex = 88
        Me.Label169.Text = "CO<150; particules<30; COV<110(carbone total)"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label168
        Me.Label168.BackColor = System.Drawing.Color.White
        Me.Label168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label168.Location = New System.Drawing.Point(316, 382)
        Me.Label168.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(597, 43)
        Me.Label168.TabIndex = 87
        Me.Label168.Text = "NO x<400; CO< 200; particules<50; COV<110(carbone total)"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label167
        Me.Label167.BackColor = System.Drawing.Color.White
        Me.Label167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label167.Location = New System.Drawing.Point(316, 321)
        Me.Label167.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(597, 60)
        Me.Label167.TabIndex = 86
        Me.Label167.Text = "NO x<500; CO<250; COV<50(équiv. CH4)"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label166
        Me.Label166.BackColor = System.Drawing.Color.White
        Me.Label166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label166.Location = New System.Drawing.Point(316, 278)
        Me.Label166.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(597, 43)
        Me.Label166.TabIndex = 85
        Me.Label166.Text = "SO2<200"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label165
        Me.Label165.BackColor = System.Drawing.Color.White
        Me.Label165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label165.Location = New System.Drawing.Point(316, 235)
        Me.Label165.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(597, 43)
        Me.Label165.TabIndex = 84
        Me.Label165.Text = "Poussières<100 et Poussières<50 si la chaufferie est en agglomération de plus de " &
    "250 000 habitants"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label164
        Me.Label164.BackColor = System.Drawing.Color.White
        Me.Label164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label164.Location = New System.Drawing.Point(316, 192)
        Me.Label164.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(597, 43)
        Me.Label164.TabIndex = 83
        Me.Label164.Text = "Poussières<100 (mg/Nm³)"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label163
        Me.Label163.BackColor = System.Drawing.Color.White
        Me.Label163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label163.Location = New System.Drawing.Point(316, 149)
        Me.Label163.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(597, 43)
        Me.Label163.TabIndex = 82
        Me.Label163.Text = "Poussières<150"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label162
        Me.Label162.BackColor = System.Drawing.Color.White
        Me.Label162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label162.Location = New System.Drawing.Point(316, 106)
        Me.Label162.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(597, 43)
        Me.Label162.TabIndex = 81
        Me.Label162.Text = "SO2<1700; CO<250; COV<50; NO x<550"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label161
        Me.Label161.BackColor = System.Drawing.Color.White
        Me.Label161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label161.Location = New System.Drawing.Point(316, 63)
        Me.Label161.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(597, 43)
        Me.Label161.TabIndex = 80
        Me.Label161.Text = "SO2<1700; CO<250; COV<50; NO x<825"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label124
        Me.Label124.BackColor = System.Drawing.Color.White
        Me.Label124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label124.Location = New System.Drawing.Point(225, 511)
        Me.Label124.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(90, 43)
        Me.Label124.TabIndex = 79
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label123
        Me.Label123.BackColor = System.Drawing.Color.White
        Me.Label123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label123.Location = New System.Drawing.Point(225, 468)
        Me.Label123.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(90, 43)
        Me.Label123.TabIndex = 78
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label122
        Me.Label122.BackColor = System.Drawing.Color.White
        Me.Label122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label122.Location = New System.Drawing.Point(225, 425)
        Me.Label122.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(90, 43)
        Me.Label122.TabIndex = 77
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label121
        Me.Label121.BackColor = System.Drawing.Color.White
        Me.Label121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label121.Location = New System.Drawing.Point(225, 382)
        Me.Label121.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(90, 43)
        Me.Label121.TabIndex = 76
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label120
        Me.Label120.BackColor = System.Drawing.Color.White
        Me.Label120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label120.Location = New System.Drawing.Point(225, 321)
        Me.Label120.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(90, 60)
        Me.Label120.TabIndex = 75
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label119
        Me.Label119.BackColor = System.Drawing.Color.White
        Me.Label119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label119.Location = New System.Drawing.Point(225, 278)
        Me.Label119.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(90, 43)
        Me.Label119.TabIndex = 74
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label118
        Me.Label118.BackColor = System.Drawing.Color.White
        Me.Label118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label118.Location = New System.Drawing.Point(225, 235)
        Me.Label118.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(90, 43)
        Me.Label118.TabIndex = 73
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label117
        Me.Label117.BackColor = System.Drawing.Color.White
        Me.Label117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label117.Location = New System.Drawing.Point(225, 192)
        Me.Label117.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(90, 43)
        Me.Label117.TabIndex = 72
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label116
        Me.Label116.BackColor = System.Drawing.Color.White
        Me.Label116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label116.Location = New System.Drawing.Point(225, 149)
        Me.Label116.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(90, 43)
        Me.Label116.TabIndex = 71
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label115
        Me.Label115.BackColor = System.Drawing.Color.White
        Me.Label115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label115.Location = New System.Drawing.Point(225, 106)
        Me.Label115.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(90, 43)
        Me.Label115.TabIndex = 70
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label112
        Me.Label112.BackColor = System.Drawing.Color.White
        Me.Label112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label112.Location = New System.Drawing.Point(225, 63)
        Me.Label112.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(90, 43)
        Me.Label112.TabIndex = 69
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label65
        Me.Label65.BackColor = System.Drawing.Color.White
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label65.Location = New System.Drawing.Point(92, 511)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(133, 43)
        Me.Label65.TabIndex = 67
        Me.Label65.Text = "Arrêté 25 juin 2002"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label64
        Me.Label64.BackColor = System.Drawing.Color.White
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Location = New System.Drawing.Point(92, 468)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(133, 43)
        Me.Label64.TabIndex = 65
        Me.Label64.Text = "Arrêté 25 juin 2002"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label63
        Me.Label63.BackColor = System.Drawing.Color.White
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.Location = New System.Drawing.Point(92, 425)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(133, 43)
        Me.Label63.TabIndex = 63
        Me.Label63.Text = "Arrêté 25 juin 2002"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label62
        Me.Label62.BackColor = System.Drawing.Color.White
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.Location = New System.Drawing.Point(92, 382)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(133, 43)
        Me.Label62.TabIndex = 61
        Me.Label62.Text = "Arrête 25 juillet 1997"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label61
        Me.Label61.BackColor = System.Drawing.Color.White
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.Location = New System.Drawing.Point(92, 321)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(133, 60)
        Me.Label61.TabIndex = 59
        Me.Label61.Text = "Arrêté 25 juillet 1997 et Arrêté 25 juin 2002"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label60
        Me.Label60.BackColor = System.Drawing.Color.White
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.Location = New System.Drawing.Point(92, 278)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(133, 43)
        Me.Label60.TabIndex = 57
        Me.Label60.Text = "Arrête 25 juillet 1997"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label59
        Me.Label59.BackColor = System.Drawing.Color.White
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Location = New System.Drawing.Point(92, 235)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(133, 43)
        Me.Label59.TabIndex = 55
        Me.Label59.Text = "Arrête 25 juillet 1997"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label58
        Me.Label58.BackColor = System.Drawing.Color.White
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Location = New System.Drawing.Point(92, 192)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(133, 43)
        Me.Label58.TabIndex = 53
        Me.Label58.Text = "Arrête 25 juillet 1997"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label57
        Me.Label57.BackColor = System.Drawing.Color.White
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Location = New System.Drawing.Point(92, 149)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(133, 43)
        Me.Label57.TabIndex = 51
        Me.Label57.Text = "Arrête 25 juillet 1997"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label56
        Me.Label56.BackColor = System.Drawing.Color.White
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Location = New System.Drawing.Point(92, 106)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(133, 43)
        Me.Label56.TabIndex = 49
        Me.Label56.Text = "Arrête 25 juillet 1997"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label55
        Me.Label55.BackColor = System.Drawing.Color.White
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Location = New System.Drawing.Point(92, 63)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(133, 43)
        Me.Label55.TabIndex = 47
        Me.Label55.Text = "Arrête 25 juillet 1997"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'TabPage9
        Me.TabPage9.BackColor = System.Drawing.Color.LightCyan
        Me.TabPage9.Controls.Add(Me.Label199)
        Me.TabPage9.Controls.Add(Me.Label200)
        Me.TabPage9.Controls.Add(Me.Label201)
        Me.TabPage9.Controls.Add(Me.Label160)
        Me.TabPage9.Controls.Add(Me.Label159)
        Me.TabPage9.Controls.Add(Me.Label158)
        Me.TabPage9.Controls.Add(Me.Label157)
        Me.TabPage9.Controls.Add(Me.Label156)
        Me.TabPage9.Controls.Add(Me.Label155)
        Me.TabPage9.Controls.Add(Me.Label154)
        Me.TabPage9.Controls.Add(Me.Label114)
        Me.TabPage9.Controls.Add(Me.Label113)
        Me.TabPage9.Controls.Add(Me.Label111)
        Me.TabPage9.Controls.Add(Me.Label110)
        Me.TabPage9.Controls.Add(Me.Label109)
        Me.TabPage9.Controls.Add(Me.Label108)
        Me.TabPage9.Controls.Add(Me.Label107)
        Me.TabPage9.Controls.Add(Me.Label54)
        Me.TabPage9.Controls.Add(Me.Label53)
        Me.TabPage9.Controls.Add(Me.Label52)
        Me.TabPage9.Controls.Add(Me.Label51)
        Me.TabPage9.Controls.Add(Me.Label50)
        Me.TabPage9.Controls.Add(Me.Label49)
        Me.TabPage9.Controls.Add(Me.Label48)
        Me.TabPage9.Location = New System.Drawing.Point(4, 67)
        Me.TabPage9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage9.Size = New System.Drawing.Size(1008, 605)
        Me.TabPage9.TabIndex = 9
        Me.TabPage9.Text = "Type de générateur"
        'Label199
        Me.Label199.BackColor = System.Drawing.Color.LightBlue
        Me.Label199.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.Location = New System.Drawing.Point(316, 52)
        Me.Label199.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(597, 25)
        Me.Label199.TabIndex = 119
        Me.Label199.Text = "Condition de conformité"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label200
        Me.Label200.BackColor = System.Drawing.Color.LightBlue
        Me.Label200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.Location = New System.Drawing.Point(225, 52)
        Me.Label200.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(90, 25)
        Me.Label200.TabIndex = 118
        Me.Label200.Text = "Article"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label201
        Me.Label201.BackColor = System.Drawing.Color.LightBlue
        Me.Label201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.Location = New System.Drawing.Point(92, 52)
        Me.Label201.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(133, 25)
        Me.Label201.TabIndex = 117
        Me.Label201.Text = "Texte"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label160
        Me.Label160.BackColor = System.Drawing.Color.White
        Me.Label160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label160.Location = New System.Drawing.Point(316, 380)
        Me.Label160.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(597, 50)
        Me.Label160.TabIndex = 72
        Me.Label160.Text = "Tous les types de générateurs sont admis"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label159
        Me.Label159.BackColor = System.Drawing.Color.White
        Me.Label159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label159.Location = New System.Drawing.Point(316, 330)
        Me.Label159.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(597, 50)
        Me.Label159.TabIndex = 71
        Me.Label159.Text = "La chaufferie ne doit pas comporter de générateur de première catégorie"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label158
        Me.Label158.BackColor = System.Drawing.Color.White
        Me.Label158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label158.Location = New System.Drawing.Point(316, 279)
        Me.Label158.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(597, 50)
        Me.Label158.TabIndex = 70
        Me.Label158.Text = "La chaufferie ne doit pas comporter de générateur de première ou de seconde catég" &
    "orie"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label157
        Me.Label157.BackColor = System.Drawing.Color.White
        Me.Label157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label157.Location = New System.Drawing.Point(316, 229)
        Me.Label157.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(597, 50)
        Me.Label157.TabIndex = 69
        Me.Label157.Text = "La chaufferie ne doit pas comporter de générateur de première ou de seconde catég" &
    "orie"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label156
        Me.Label156.BackColor = System.Drawing.Color.White
        Me.Label156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label156.Location = New System.Drawing.Point(316, 178)
        Me.Label156.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(597, 50)
        Me.Label156.TabIndex = 68
        Me.Label156.Text = "La chaufferie ne doit pas comporter de générateur de première ou de seconde catég" &
    "orie"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label155
        Me.Label155.BackColor = System.Drawing.Color.White
        Me.Label155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label155.Location = New System.Drawing.Point(316, 128)
        Me.Label155.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(597, 50)
        Me.Label155.TabIndex = 67
        Me.Label155.Text = "La chaufferie ne doit pas comporter de générateur de première ou de seconde catég" &
    "orie"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label154
        Me.Label154.BackColor = System.Drawing.Color.White
        Me.Label154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label154.Location = New System.Drawing.Point(316, 78)
        Me.Label154.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(597, 50)
        Me.Label154.TabIndex = 66
        Me.Label154.Text = "La chaufferie ne doit pas comporter de générateur de deuxième catégorie"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label114
        Me.Label114.BackColor = System.Drawing.Color.White
        Me.Label114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label114.Location = New System.Drawing.Point(225, 380)
        Me.Label114.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(90, 50)
        Me.Label114.TabIndex = 65
        Me.Label114.Text = "Article 2"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label113
        Me.Label113.BackColor = System.Drawing.Color.White
        Me.Label113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label113.Location = New System.Drawing.Point(225, 330)
        Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(90, 50)
        Me.Label113.TabIndex = 64
        Me.Label113.Text = "Article 2"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label111
        Me.Label111.BackColor = System.Drawing.Color.White
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label111.Location = New System.Drawing.Point(225, 279)
        Me.Label111.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(90, 50)
        Me.Label111.TabIndex = 63
        Me.Label111.Text = "Article 2"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label110
        Me.Label110.BackColor = System.Drawing.Color.White
        Me.Label110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label110.Location = New System.Drawing.Point(225, 229)
        Me.Label110.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(90, 50)
        Me.Label110.TabIndex = 62
        Me.Label110.Text = "Article 2"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label109
        Me.Label109.BackColor = System.Drawing.Color.White
        Me.Label109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label109.Location = New System.Drawing.Point(225, 178)
        Me.Label109.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(90, 50)
        Me.Label109.TabIndex = 61
        Me.Label109.Text = "Article 2"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label108
        Me.Label108.BackColor = System.Drawing.Color.White
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label108.Location = New System.Drawing.Point(225, 128)
        Me.Label108.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(90, 50)
        Me.Label108.TabIndex = 60
        Me.Label108.Text = "Article 2"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label107
        Me.Label107.BackColor = System.Drawing.Color.White
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label107.Location = New System.Drawing.Point(225, 78)
        Me.Label107.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(90, 50)
        Me.Label107.TabIndex = 59
        Me.Label107.Text = "Article 2"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label54
        Me.Label54.BackColor = System.Drawing.Color.White
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Location = New System.Drawing.Point(92, 380)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(133, 50)
        Me.Label54.TabIndex = 57
        Me.Label54.Text = "Arrêté 23 juin 1978"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label53
        Me.Label53.BackColor = System.Drawing.Color.White
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Location = New System.Drawing.Point(92, 330)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(133, 50)
        Me.Label53.TabIndex = 55
        Me.Label53.Text = "Arrêté 23 juin 1978"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label52
        Me.Label52.BackColor = System.Drawing.Color.White
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Location = New System.Drawing.Point(92, 279)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(133, 50)
        Me.Label52.TabIndex = 53
        Me.Label52.Text = "Arrêté 23 juin 1978"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label51
        Me.Label51.BackColor = System.Drawing.Color.White
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Location = New System.Drawing.Point(92, 229)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(133, 50)
        Me.Label51.TabIndex = 51
        Me.Label51.Text = "Arrêté 23 juin 1978"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label50
        Me.Label50.BackColor = System.Drawing.Color.White
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Location = New System.Drawing.Point(92, 178)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(133, 50)
        Me.Label50.TabIndex = 49
        Me.Label50.Text = "Arrêté 23 juin 1978"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label49
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Location = New System.Drawing.Point(92, 128)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(133, 50)
        Me.Label49.TabIndex = 47
        Me.Label49.Text = "Arrêté 23 juin 1978"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label48
        Me.Label48.BackColor = System.Drawing.Color.White
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Location = New System.Drawing.Point(92, 78)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(133, 50)
        Me.Label48.TabIndex = 45
        Me.Label48.Text = "Arrêté 23 juin 1978"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'TabPage8
        Me.TabPage8.BackColor = System.Drawing.Color.LightCyan
        Me.TabPage8.Controls.Add(Me.Label196)
        Me.TabPage8.Controls.Add(Me.Label197)
        Me.TabPage8.Controls.Add(Me.Label198)
        Me.TabPage8.Controls.Add(Me.Label153)
        Me.TabPage8.Controls.Add(Me.Label152)
        Me.TabPage8.Controls.Add(Me.Label151)
        Me.TabPage8.Controls.Add(Me.Label150)
        Me.TabPage8.Controls.Add(Me.Label149)
        Me.TabPage8.Controls.Add(Me.Label106)
        Me.TabPage8.Controls.Add(Me.Label105)
        Me.TabPage8.Controls.Add(Me.Label104)
        Me.TabPage8.Controls.Add(Me.Label103)
        Me.TabPage8.Controls.Add(Me.Label102)
        Me.TabPage8.Controls.Add(Me.Label47)
        Me.TabPage8.Controls.Add(Me.Label46)
        Me.TabPage8.Controls.Add(Me.Label45)
        Me.TabPage8.Controls.Add(Me.Label44)
        Me.TabPage8.Controls.Add(Me.Label43)
        Me.TabPage8.Location = New System.Drawing.Point(4, 67)
        Me.TabPage8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage8.Size = New System.Drawing.Size(1008, 605)
        Me.TabPage8.TabIndex = 8
        Me.TabPage8.Text = "Alimentation en combustible"
        'Label196
        Me.Label196.BackColor = System.Drawing.Color.LightBlue
        Me.Label196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.Location = New System.Drawing.Point(316, 52)
        Me.Label196.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(597, 25)
        Me.Label196.TabIndex = 119
        Me.Label196.Text = "Condition de conformité"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label197
        Me.Label197.BackColor = System.Drawing.Color.LightBlue
        Me.Label197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.Location = New System.Drawing.Point(225, 52)
        Me.Label197.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(90, 25)
        Me.Label197.TabIndex = 118
        Me.Label197.Text = "Article"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label198
        Me.Label198.BackColor = System.Drawing.Color.LightBlue
        Me.Label198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.Location = New System.Drawing.Point(92, 52)
        Me.Label198.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(133, 25)
        Me.Label198.TabIndex = 117
        Me.Label198.Text = "Texte"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label153
        Me.Label153.BackColor = System.Drawing.Color.White
        Me.Label153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label153.Location = New System.Drawing.Point(316, 341)
        Me.Label153.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(597, 50)
        Me.Label153.TabIndex = 62
        Me.Label153.Text = "La chaufferie doit comporter un dispositif de coupure rapide de l'alimentation en " &
    "combustible qui doit être placé à l'extérieur du local pour permettre l'arrêt de " &
    "l'admission du combustible liquide."
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label152
        Me.Label152.BackColor = System.Drawing.Color.White
        Me.Label152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label152.Location = New System.Drawing.Point(316, 268)
        Me.Label152.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(597, 72)
        Me.Label152.TabIndex = 61
        Me.Label152.Text = resources.GetString("Label152.Text")
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label151
        Me.Label151.BackColor = System.Drawing.Color.White
        Me.Label151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label151.Location = New System.Drawing.Point(316, 218)
        Me.Label151.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(597, 50)
        Me.Label151.TabIndex = 60
        Me.Label151.Text = "Le bloc de détente du gaz doit être installé à l'extérieur de la chaufferie et san" &
    "s communication avec celle-ci."
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label150
        Me.Label150.BackColor = System.Drawing.Color.White
        Me.Label150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label150.Location = New System.Drawing.Point(316, 167)
        Me.Label150.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(597, 50)
        Me.Label150.TabIndex = 59
        Me.Label150.Text = "La pression maximale du gaz dans les canalisations ne doit pas excéder 4bars."
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label149
        Me.Label149.BackColor = System.Drawing.Color.White
        Me.Label149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label149.Location = New System.Drawing.Point(316, 78)
        Me.Label149.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(597, 89)
        Me.Label149.TabIndex = 58
        Me.Label149.Text = resources.GetString("Label149.Text")
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label106
        Me.Label106.BackColor = System.Drawing.Color.White
        Me.Label106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label106.Location = New System.Drawing.Point(225, 341)
        Me.Label106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(90, 50)
        Me.Label106.TabIndex = 57
        Me.Label106.Text = "Article 13.2"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label105
        Me.Label105.BackColor = System.Drawing.Color.White
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label105.Location = New System.Drawing.Point(225, 268)
        Me.Label105.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(90, 72)
        Me.Label105.TabIndex = 56
        Me.Label105.Text = "Article 13.2"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label104
        Me.Label104.BackColor = System.Drawing.Color.White
        Me.Label104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label104.Location = New System.Drawing.Point(225, 218)
        Me.Label104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(90, 50)
        Me.Label104.TabIndex = 55
        Me.Label104.Text = "Article 13,1"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label103
        Me.Label103.BackColor = System.Drawing.Color.White
        Me.Label103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label103.Location = New System.Drawing.Point(225, 167)
        Me.Label103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(90, 50)
        Me.Label103.TabIndex = 54
        Me.Label103.Text = "Article 13,1"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label102
        Me.Label102.BackColor = System.Drawing.Color.White
        Me.Label102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label102.Location = New System.Drawing.Point(225, 78)
        Me.Label102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(90, 89)
        Me.Label102.TabIndex = 53
        Me.Label102.Text = "Article 13,1"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label47
        Me.Label47.BackColor = System.Drawing.Color.White
    End Sub
End Class
