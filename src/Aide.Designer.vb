<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Aide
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
        Me.texte_aide = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'texte_aide
        '
        Me.texte_aide.BackColor = System.Drawing.SystemColors.Window
        Me.texte_aide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.texte_aide.Location = New System.Drawing.Point(0, 0)
        Me.texte_aide.Multiline = True
        Me.texte_aide.Name = "texte_aide"
        Me.texte_aide.ReadOnly = True
        Me.texte_aide.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.texte_aide.Size = New System.Drawing.Size(600, 500)
        Me.texte_aide.TabIndex = 0
        Me.texte_aide.Text = "AIDE DE ZENRETIX SURVEILLANCE MÉTÉOROLOGIQUE" & vbCrLf & vbCrLf & _
            "LES ONGLETS" & vbCrLf & _
            "- Accueil : la météo actuelle de votre ville (choisissez-la dans la liste puis cliquez sur le bouton à côté), les actualités, le ""Saviez-vous ?"" et des raccourcis vers les cartes." & vbCrLf & _
            "- Bulletin de vigilance : la carte de vigilance en cours." & vbCrLf & _
            "- Prévisions de phénomènes dangereux : prévision des orages, du risque de tornade et de grêle, probabilité de développement orageux (boutons 12h à 48h)." & vbCrLf & _
            "- Détection des foyers orageux, Radar impacts de foudre et ses animations." & vbCrLf & _
            "- Images satellites fixes et animées : image visible ou infrarouge." & vbCrLf & _
            "- Cartes avancées : radars pluie, analyses de surface, radiosondages par ville et analyses d'altitude." & vbCrLf & _
            "Le point d'interrogation à côté d'une carte explique sa légende. Le bouton flèches réactualise la carte, le bouton enveloppe l'envoie par mail." & vbCrLf & vbCrLf & _
            "LES MENUS" & vbCrLf & _
            "- Fichier : accueil, réactualiser les données, passer en mode en ligne, imprimer, quitter." & vbCrLf & _
            "- Alerter : envoyer un mail ou un message instantané, éditer un rapport, nous informer d'un phénomène dangereux." & vbCrLf & _
            "- Outils : ZENRETIX Maps, SmartNavigator, StormCalc, mises à jour, ZENRETIX Total Care, reporter un bug." & vbCrLf & _
            "- Affichage : barre d'outils, horloge, informations temporaires, apparence." & vbCrLf & _
            "- Options : options avancées." & vbCrLf & _
            "- ? : cette aide, l'impression des légendes, à propos, la licence, votre avis." & vbCrLf & vbCrLf & _
            "LA BARRE D'OUTILS" & vbCrLf & _
            "Accueil, réactualisation des données, dernière carte consultée, dernière alerte, alerter par mail, ZENRETIX Maps, éditer un rapport, reporter un bug et aide." & vbCrLf & vbCrLf & _
            "L'ICÔNE DE NOTIFICATION" & vbCrLf & _
            "Près de l'horloge, l'icône affiche les alertes et messages publiés par nos serveurs. Clic droit pour les afficher." & vbCrLf & vbCrLf & _
            "MODE HORS-LIGNE" & vbCrLf & _
            "Sans connexion internet, le programme passe en mode hors-ligne. Fichier > Passer en mode ""en ligne"" le rétablit."
        '
        'Aide
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 500)
        Me.Controls.Add(Me.texte_aide)
        Me.Name = "Aide"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Aide - ZENRETIX Surveillance météorologique"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents texte_aide As System.Windows.Forms.TextBox
End Class
