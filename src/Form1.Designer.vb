<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BT_Deperditions = New System.Windows.Forms.Button()
        Me.BT_Aerauliques = New System.Windows.Forms.Button()
        Me.BT_Hydrauliques = New System.Windows.Forms.Button()
        Me.BT_Sanitaire = New System.Windows.Forms.Button()
        Me.BT_Conditions = New System.Windows.Forms.Button()
        Me.BT_Chaudiere = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.BT_Deperditions.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT_Deperditions.Location = New System.Drawing.Point(30, 25)
        Me.BT_Deperditions.Name = "BT_Deperditions"
        Me.BT_Deperditions.Size = New System.Drawing.Size(320, 40)
        Me.BT_Deperditions.TabIndex = 0
        Me.BT_Deperditions.Text = "Déperditions"
        Me.BT_Deperditions.UseVisualStyleBackColor = True
        Me.BT_Aerauliques.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT_Aerauliques.Location = New System.Drawing.Point(30, 75)
        Me.BT_Aerauliques.Name = "BT_Aerauliques"
        Me.BT_Aerauliques.Size = New System.Drawing.Size(320, 40)
        Me.BT_Aerauliques.TabIndex = 1
        Me.BT_Aerauliques.Text = "Conduites aérauliques"
        Me.BT_Aerauliques.UseVisualStyleBackColor = True
        Me.BT_Hydrauliques.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT_Hydrauliques.Location = New System.Drawing.Point(30, 125)
        Me.BT_Hydrauliques.Name = "BT_Hydrauliques"
        Me.BT_Hydrauliques.Size = New System.Drawing.Size(320, 40)
        Me.BT_Hydrauliques.TabIndex = 2
        Me.BT_Hydrauliques.Text = "Conduites hydrauliques"
        Me.BT_Hydrauliques.UseVisualStyleBackColor = True
        Me.BT_Sanitaire.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT_Sanitaire.Location = New System.Drawing.Point(30, 175)
        Me.BT_Sanitaire.Name = "BT_Sanitaire"
        Me.BT_Sanitaire.Size = New System.Drawing.Size(320, 40)
        Me.BT_Sanitaire.TabIndex = 3
        Me.BT_Sanitaire.Text = "Alimentation en eau sanitaire"
        Me.BT_Sanitaire.UseVisualStyleBackColor = True
        Me.BT_Conditions.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT_Conditions.Location = New System.Drawing.Point(30, 225)
        Me.BT_Conditions.Name = "BT_Conditions"
        Me.BT_Conditions.Size = New System.Drawing.Size(320, 40)
        Me.BT_Conditions.TabIndex = 4
        Me.BT_Conditions.Text = "Conditions extérieures de base"
        Me.BT_Conditions.UseVisualStyleBackColor = True
        Me.BT_Chaudiere.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT_Chaudiere.Location = New System.Drawing.Point(30, 275)
        Me.BT_Chaudiere.Name = "BT_Chaudiere"
        Me.BT_Chaudiere.Size = New System.Drawing.Size(320, 40)
        Me.BT_Chaudiere.TabIndex = 5
        Me.BT_Chaudiere.Text = "Conformité des chaufferies"
        Me.BT_Chaudiere.UseVisualStyleBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(380, 335)
        Me.Controls.Add(Me.BT_Chaudiere)
        Me.Controls.Add(Me.BT_Conditions)
        Me.Controls.Add(Me.BT_Sanitaire)
        Me.Controls.Add(Me.BT_Hydrauliques)
        Me.Controls.Add(Me.BT_Aerauliques)
        Me.Controls.Add(Me.BT_Deperditions)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Menu principal"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BT_Deperditions As System.Windows.Forms.Button
    Friend WithEvents BT_Aerauliques As System.Windows.Forms.Button
    Friend WithEvents BT_Hydrauliques As System.Windows.Forms.Button
    Friend WithEvents BT_Sanitaire As System.Windows.Forms.Button
    Friend WithEvents BT_Conditions As System.Windows.Forms.Button
    Friend WithEvents BT_Chaudiere As System.Windows.Forms.Button
End Class
