<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class calculs_orageux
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label_secondes = New System.Windows.Forms.Label()
        Me.secondes = New System.Windows.Forms.TextBox()
        Me.Calculer = New System.Windows.Forms.Button()
        Me.resultat_distance = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label_secondes
        '
        Me.Label_secondes.AutoSize = True
        Me.Label_secondes.Location = New System.Drawing.Point(12, 15)
        Me.Label_secondes.Name = "Label_secondes"
        Me.Label_secondes.Size = New System.Drawing.Size(250, 13)
        Me.Label_secondes.TabIndex = 0
        Me.Label_secondes.Text = "Secondes écoulées entre l'éclair et le tonnerre :"
        '
        'secondes
        '
        Me.secondes.Location = New System.Drawing.Point(268, 12)
        Me.secondes.Name = "secondes"
        Me.secondes.Size = New System.Drawing.Size(60, 20)
        Me.secondes.TabIndex = 1
        '
        'Calculer
        '
        Me.Calculer.Location = New System.Drawing.Point(334, 10)
        Me.Calculer.Name = "Calculer"
        Me.Calculer.Size = New System.Drawing.Size(75, 23)
        Me.Calculer.TabIndex = 2
        Me.Calculer.Text = "Calculer"
        Me.Calculer.UseVisualStyleBackColor = True
        '
        'resultat_distance
        '
        Me.resultat_distance.AutoSize = True
        Me.resultat_distance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resultat_distance.Location = New System.Drawing.Point(12, 48)
        Me.resultat_distance.Name = "resultat_distance"
        Me.resultat_distance.Size = New System.Drawing.Size(0, 13)
        Me.resultat_distance.TabIndex = 3
        '
        'calculs_orageux
        '
        Me.AcceptButton = Me.Calculer
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 80)
        Me.Controls.Add(Me.resultat_distance)
        Me.Controls.Add(Me.Calculer)
        Me.Controls.Add(Me.secondes)
        Me.Controls.Add(Me.Label_secondes)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "calculs_orageux"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZENRETIX StormCalc"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_secondes As System.Windows.Forms.Label
    Friend WithEvents secondes As System.Windows.Forms.TextBox
    Friend WithEvents Calculer As System.Windows.Forms.Button
    Friend WithEvents resultat_distance As System.Windows.Forms.Label
End Class
