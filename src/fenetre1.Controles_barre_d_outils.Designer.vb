Partial Class fenetre1
    Inherits System.Windows.Forms.Form

    Friend WithEvents RechercherDesMisesÀJourToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReporterUnBugToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsAvancéesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AideToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IntroductionTourToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÀProposDeCeLogicielToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisiterNotreSiteWebToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton_Accueil As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_Réactualiserlesdonnéestéléchargées As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_Alerterparmail As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_Editerunrapport As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_Reporterunbug As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_Aide As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_Dernièrecarteconsultée As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents AucuneCarteConsultéeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Vérification_arrêt_incorrect As System.Windows.Forms.Timer
    Friend WithEvents resultat_verification_maj As System.Windows.Forms.Label
    Friend WithEvents ZENRETIXTotalCareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LesApplicationsCachéesParLesDéveloppeursToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Revenir_carte_vigilance As System.Windows.Forms.Button
    Friend WithEvents ZENRETIXSmartNavigatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FaitesUnDonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Gestion_arrêt_incorrect As System.Windows.Forms.Timer
    Friend WithEvents bouton_passage_en_ligne As System.Windows.Forms.Button
    Friend WithEvents PasserEnModeEnLigneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents texte_nouveau1 As System.Windows.Forms.Label
    Friend WithEvents Vérification_licence_produit As System.Windows.Forms.Timer
    Friend WithEvents Button_mail1 As System.Windows.Forms.Button
    Friend WithEvents Button_mail2 As System.Windows.Forms.Button
    Friend WithEvents Button_mail3 As System.Windows.Forms.Button
    Friend WithEvents Button_mail5 As System.Windows.Forms.Button
    Friend WithEvents Button_mail4 As System.Windows.Forms.Button

End Class
