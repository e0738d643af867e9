<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Updateform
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
        Me.etat_recherche = New System.Windows.Forms.Label()
        Me.description_maj = New System.Windows.Forms.TextBox()
        Me.lien_telechargement = New System.Windows.Forms.LinkLabel()
        Me.Rechercher = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'etat_recherche
        '
        Me.etat_recherche.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.etat_recherche.Location = New System.Drawing.Point(12, 12)
        Me.etat_recherche.Name = "etat_recherche"
        Me.etat_recherche.Size = New System.Drawing.Size(410, 20)
        Me.etat_recherche.TabIndex = 0
        Me.etat_recherche.Text = "Aucune recherche n'a encore été effectuée."
        '
        'description_maj
        '
        Me.description_maj.Location = New System.Drawing.Point(15, 38)
        Me.description_maj.Multiline = True
        Me.description_maj.Name = "description_maj"
        Me.description_maj.ReadOnly = True
        Me.description_maj.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.description_maj.Size = New System.Drawing.Size(407, 150)
        Me.description_maj.TabIndex = 1
        '
        'lien_telechargement
        '
        Me.lien_telechargement.AutoSize = True
        Me.lien_telechargement.Location = New System.Drawing.Point(12, 200)
        Me.lien_telechargement.Name = "lien_telechargement"
        Me.lien_telechargement.Size = New System.Drawing.Size(150, 13)
        Me.lien_telechargement.TabIndex = 2
        Me.lien_telechargement.TabStop = True
        Me.lien_telechargement.Text = "Télécharger la mise à jour..."
        Me.lien_telechargement.Visible = False
        '
        'Rechercher
        '
        Me.Rechercher.Location = New System.Drawing.Point(262, 195)
        Me.Rechercher.Name = "Rechercher"
        Me.Rechercher.Size = New System.Drawing.Size(160, 23)
        Me.Rechercher.TabIndex = 3
        Me.Rechercher.Text = "Rechercher des mises à jour"
        Me.Rechercher.UseVisualStyleBackColor = True
        '
        'Updateform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(434, 230)
        Me.Controls.Add(Me.Rechercher)
        Me.Controls.Add(Me.lien_telechargement)
        Me.Controls.Add(Me.description_maj)
        Me.Controls.Add(Me.etat_recherche)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Updateform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rechercher des mises à jour"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents etat_recherche As System.Windows.Forms.Label
    Friend WithEvents description_maj As System.Windows.Forms.TextBox
    Friend WithEvents lien_telechargement As System.Windows.Forms.LinkLabel
    Friend WithEvents Rechercher As System.Windows.Forms.Button
End Class
