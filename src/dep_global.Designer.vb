<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dep_global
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.U = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nombre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.b = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ti = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Te = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dep = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TB_total = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.nom, Me.U, Me.S, Me.nombre, Me.b, Me.Ti, Me.Te, Me.Dep})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(860, 330)
        Me.DataGridView1.TabIndex = 0
        Me.nom.HeaderText = "Paroi"
        Me.nom.Name = "nom"
        Me.U.HeaderText = "U (W/m².K) ou Ψ (W/m.K)"
        Me.U.Name = "U"
        Me.S.HeaderText = "S (m²) ou L (m)"
        Me.S.Name = "S"
        Me.nombre.HeaderText = "Nombre"
        Me.nombre.Name = "nombre"
        Me.b.HeaderText = "b"
        Me.b.Name = "b"
        Me.Ti.HeaderText = "Ti (°C)"
        Me.Ti.Name = "Ti"
        Me.Te.HeaderText = "Te (°C)"
        Me.Te.Name = "Te"
        Me.Dep.HeaderText = "Déperditions (W)"
        Me.Dep.Name = "Dep"
        Me.Dep.ReadOnly = True
        Me.Label1.Location = New System.Drawing.Point(520, 357)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Déperditions totales (W) :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TB_total.Location = New System.Drawing.Point(706, 357)
        Me.TB_total.Name = "TB_total"
        Me.TB_total.ReadOnly = True
        Me.TB_total.Size = New System.Drawing.Size(166, 20)
        Me.TB_total.TabIndex = 2
        Me.Button1.Location = New System.Drawing.Point(12, 354)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(150, 26)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Feuille de calcul"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button2.Location = New System.Drawing.Point(170, 354)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(150, 26)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Méthode de calcul"
        Me.Button2.UseVisualStyleBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(884, 392)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TB_total)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "dep_global"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Déperditions globales"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents U As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents S As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents b As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ti As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Te As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dep As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TB_total As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
