Partial Class fenetre1
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent_menus_et_minuteurs()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fenetre1))
        '
        'DepuisWindowsLiveMailToolStripMenuItem
        '
        Me.DepuisWindowsLiveMailToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.DepuisWindowsLiveMailToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.DepuisWindowsLiveMailToolStripMenuItem.Text = "Depuis Windows Live Mail..."
        '
        'EditerUnRapportToolStripMenuItem
        '
        Me.EditerUnRapportToolStripMenuItem.Image = CType(resources.GetObject("EditerUnRapportToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EditerUnRapportToolStripMenuItem.Name = "EditerUnRapportToolStripMenuItem"
        Me.EditerUnRapportToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.EditerUnRapportToolStripMenuItem.Size = New System.Drawing.Size(396, 22)
        Me.EditerUnRapportToolStripMenuItem.Text = "Editer un rapport..."
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(393, 6)
        '
        'NousInformerDeLaFormationDunOrageEtPasserUneInfobulleToolStripMenuItem1
        '
        Me.NousInformerDeLaFormationDunOrageEtPasserUneInfobulleToolStripMenuItem1.Image = CType(resources.GetObject("NousInformerDeLaFormationDunOrageEtPasserUneInfobulleToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.NousInformerDeLaFormationDunOrageEtPasserUneInfobulleToolStripMenuItem1.Name = "NousInformerDeLaFormationDunOrageEtPasserUneInfobulleToolStripMenuItem1"
        Me.NousInformerDeLaFormationDunOrageEtPasserUneInfobulleToolStripMenuItem1.Size = New System.Drawing.Size(396, 22)
        Me.NousInformerDeLaFormationDunOrageEtPasserUneInfobulleToolStripMenuItem1.Text = "Nous informer de la formation d'un phénomène dangereux..."
        '
        'AffichagesToolStripMenuItem
        '
        Me.AffichagesToolStripMenuItem.Name = "AffichagesToolStripMenuItem"
        Me.AffichagesToolStripMenuItem.Size = New System.Drawing.Size(70, 20)
        Me.AffichagesToolStripMenuItem.Text = "A&ffichage"
        '
        'BarreDoutilsToolStripMenuItem
        '
        Me.BarreDoutilsToolStripMenuItem.Checked = True
        Me.BarreDoutilsToolStripMenuItem.CheckOnClick = True
        Me.BarreDoutilsToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.BarreDoutilsToolStripMenuItem.Name = "BarreDoutilsToolStripMenuItem"
        Me.BarreDoutilsToolStripMenuItem.Size = New System.Drawing.Size(281, 22)
        Me.BarreDoutilsToolStripMenuItem.Text = "Barre d'outils"
        '
        'HorlogeToolStripMenuItem
        '
        Me.HorlogeToolStripMenuItem.Checked = True
        Me.HorlogeToolStripMenuItem.CheckOnClick = True
        Me.HorlogeToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HorlogeToolStripMenuItem.Name = "HorlogeToolStripMenuItem"
        Me.HorlogeToolStripMenuItem.Size = New System.Drawing.Size(281, 22)
        Me.HorlogeToolStripMenuItem.Text = "Horloge"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(278, 6)
        '
        'InformationsDaffichagesToolStripMenuItem
        '
        Me.InformationsDaffichagesToolStripMenuItem.Checked = True
        Me.InformationsDaffichagesToolStripMenuItem.CheckOnClick = True
        Me.InformationsDaffichagesToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.InformationsDaffichagesToolStripMenuItem.Name = "InformationsDaffichagesToolStripMenuItem"
        Me.InformationsDaffichagesToolStripMenuItem.Size = New System.Drawing.Size(281, 22)
        Me.InformationsDaffichagesToolStripMenuItem.Text = "Informations d'affichages (Temporaire)"
        '
        'OutilsToolStripMenuItem
        '
        Me.OutilsToolStripMenuItem.Name = "OutilsToolStripMenuItem"
        Me.OutilsToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.OutilsToolStripMenuItem.Text = "O&utils"
        '
        'RechercherLesMisesÀJourDisponiblesToolStripMenuItem
        '
        Me.RechercherLesMisesÀJourDisponiblesToolStripMenuItem.Image = CType(resources.GetObject("RechercherLesMisesÀJourDisponiblesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RechercherLesMisesÀJourDisponiblesToolStripMenuItem.Name = "RechercherLesMisesÀJourDisponiblesToolStripMenuItem"
        Me.RechercherLesMisesÀJourDisponiblesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.RechercherLesMisesÀJourDisponiblesToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.RechercherLesMisesÀJourDisponiblesToolStripMenuItem.Text = "Rechercher une mise à jour..."
        '
        'ReporterUnBugToolStripMenuItem1
        '
        Me.ReporterUnBugToolStripMenuItem1.Image = CType(resources.GetObject("ReporterUnBugToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ReporterUnBugToolStripMenuItem1.Name = "ReporterUnBugToolStripMenuItem1"
        Me.ReporterUnBugToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.ReporterUnBugToolStripMenuItem1.Size = New System.Drawing.Size(268, 22)
        Me.ReporterUnBugToolStripMenuItem1.Text = "Reporter un bug..."
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'OptionsAvancéesToolStripMenuItem
        '
        Me.OptionsAvancéesToolStripMenuItem.Image = CType(resources.GetObject("OptionsAvancéesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OptionsAvancéesToolStripMenuItem.Name = "OptionsAvancéesToolStripMenuItem"
        Me.OptionsAvancéesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.OptionsAvancéesToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.OptionsAvancéesToolStripMenuItem.Text = "Options avancées..."
        '
        'AideToolStripMenuItem
        '
        Me.AideToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AideToolStripMenuItem.Name = "AideToolStripMenuItem"
        Me.AideToolStripMenuItem.Size = New System.Drawing.Size(24, 20)
        Me.AideToolStripMenuItem.Text = "&?"
        '
        'ConsulterLaideToolStripMenuItem
        '
        Me.ConsulterLaideToolStripMenuItem.Image = CType(resources.GetObject("ConsulterLaideToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ConsulterLaideToolStripMenuItem.Name = "ConsulterLaideToolStripMenuItem"
        Me.ConsulterLaideToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.ConsulterLaideToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ConsulterLaideToolStripMenuItem.Text = "Aide"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(219, 6)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(222, 22)
        Me.ToolStripMenuItem1.Text = "Inscription à ZENRETIX Total Care"
        '
        'TourIntroductionToolStripMenuItem
        '
        Me.TourIntroductionToolStripMenuItem.Image = CType(resources.GetObject("TourIntroductionToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TourIntroductionToolStripMenuItem.Name = "TourIntroductionToolStripMenuItem"
        Me.TourIntroductionToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.TourIntroductionToolStripMenuItem.Text = "Introduction Tour"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(219, 6)
        '
        'ÀProposDeCeLogicielToolStripMenuItem1
        '
        Me.ÀProposDeCeLogicielToolStripMenuItem1.Image = CType(resources.GetObject("ÀProposDeCeLogicielToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ÀProposDeCeLogicielToolStripMenuItem1.Name = "ÀProposDeCeLogicielToolStripMenuItem1"
        Me.ÀProposDeCeLogicielToolStripMenuItem1.Size = New System.Drawing.Size(222, 22)
        Me.ÀProposDeCeLogicielToolStripMenuItem1.Text = "À propos de ce logiciel..."
        '
        'ConsulterNotreSiteWebToolStripMenuItem
        '
        Me.ConsulterNotreSiteWebToolStripMenuItem.Name = "ConsulterNotreSiteWebToolStripMenuItem"
        Me.ConsulterNotreSiteWebToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ConsulterNotreSiteWebToolStripMenuItem.Text = "Visiter notre site web"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(69, 22)
        Me.ToolStripButton6.Text = "Accueil "
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(224, 22)
        Me.ToolStripButton1.Text = "Réactualiser les données téléchargées"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AucuneCarteConsultéeToolStripMenuItem})
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripButton7.Text = "Dernière carte consultée"
        '
        'AucuneCarteConsultéeToolStripMenuItem
        '
        Me.AucuneCarteConsultéeToolStripMenuItem.Name = "AucuneCarteConsultéeToolStripMenuItem"
        Me.AucuneCarteConsultéeToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.AucuneCarteConsultéeToolStripMenuItem.Text = "Aucune carte consultée"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(117, 22)
        Me.ToolStripButton2.Text = "Alerter par mail..."
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(125, 22)
        Me.ToolStripButton3.Text = "Editer un rapport..."
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(122, 22)
        Me.ToolStripButton5.Text = "Reporter un bug..."
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Aide"
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(29, 54)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(19, 19)
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'temps_affichage_heure
        '
        Me.temps_affichage_heure.Enabled = True
        '
        'heure
        '
        Me.heure.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.heure.AutoSize = True
        Me.heure.BackColor = System.Drawing.Color.Transparent
        Me.heure.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.heure.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.heure.Location = New System.Drawing.Point(1297, 27)
        Me.heure.Name = "heure"
        Me.heure.Size = New System.Drawing.Size(81, 20)
        Me.heure.TabIndex = 14
        Me.heure.Text = "15:15:15"
        '
        'heure_picture
        '
        Me.heure_picture.AccessibleName = "Voir la date/Voir l'heure"
        Me.heure_picture.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.heure_picture.BackColor = System.Drawing.Color.Transparent
        Me.heure_picture.Cursor = System.Windows.Forms.Cursors.Hand
        Me.heure_picture.Image = CType(resources.GetObject("heure_picture.Image"), System.Drawing.Image)
        Me.heure_picture.Location = New System.Drawing.Point(1281, 29)
        Me.heure_picture.Name = "heure_picture"
        Me.heure_picture.Size = New System.Drawing.Size(19, 18)
        Me.heure_picture.TabIndex = 15
        Me.heure_picture.TabStop = False
        '
        'temps_début_actualisation
        '
        Me.temps_début_actualisation.Enabled = True
        Me.temps_début_actualisation.Interval = 900000
        '
        'temps_fin_actualisation
        '
        Me.temps_fin_actualisation.Enabled = True
        Me.temps_fin_actualisation.Interval = 5000
        '
        'texte_reactualisation_automatique
        '
        Me.texte_reactualisation_automatique.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.texte_reactualisation_automatique.AutoSize = True
        Me.texte_reactualisation_automatique.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texte_reactualisation_automatique.ForeColor = System.Drawing.Color.OrangeRed
        Me.texte_reactualisation_automatique.Location = New System.Drawing.Point(1115, 55)
        Me.texte_reactualisation_automatique.Name = "texte_reactualisation_automatique"
        Me.texte_reactualisation_automatique.Size = New System.Drawing.Size(0, 13)
        Me.texte_reactualisation_automatique.TabIndex = 16
        '
        'miseajour_auto
        '
        Me.miseajour_auto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.miseajour_auto.Cursor = System.Windows.Forms.Cursors.Default
        Me.miseajour_auto.Image = CType(resources.GetObject("miseajour_auto.Image"), System.Drawing.Image)
        Me.miseajour_auto.Location = New System.Drawing.Point(1100, 53)
        Me.miseajour_auto.Name = "miseajour_auto"
        Me.miseajour_auto.Size = New System.Drawing.Size(19, 18)
        Me.miseajour_auto.TabIndex = 17
        Me.miseajour_auto.TabStop = False
        Me.miseajour_auto.Visible = False
        '
        'miseajour_manuel
        '
        Me.miseajour_manuel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.miseajour_manuel.Cursor = System.Windows.Forms.Cursors.Default
        Me.miseajour_manuel.Image = CType(resources.GetObject("miseajour_manuel.Image"), System.Drawing.Image)
        Me.miseajour_manuel.Location = New System.Drawing.Point(1200, 53)
        Me.miseajour_manuel.Name = "miseajour_manuel"
        Me.miseajour_manuel.Size = New System.Drawing.Size(19, 18)
        Me.miseajour_manuel.TabIndex = 18
        Me.miseajour_manuel.TabStop = False
        Me.miseajour_manuel.Visible = False
        '
        'temps_affichage_infobulle
        '
        Me.temps_affichage_infobulle.Enabled = True
        Me.temps_affichage_infobulle.Interval = 10000
        '
        'temps_affichage_infobulle_rappel
        '
        Me.temps_affichage_infobulle_rappel.Enabled = True
        Me.temps_affichage_infobulle_rappel.Interval = 1800000
        '
        'ContextMenu1
        '
        Me.ContextMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MettreÀJourLapplicationToolStripMenuItem, Me.ToolStripSeparator_update, Me.AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem, Me.AfficherLeDernierAvisDalertePubliéToolStripMenuItem, Me.NousInformerDeLaFormationDunOrageToolStripMenuItem, Me.ToolStripSeparator10, Me.ÀQuoiSertCeMenuToolStripMenuItem, Me.ÀProposToolStripMenuItem, Me.ToolStripSeparator11, Me.QuitterLapplicationToolStripMenuItem})
        Me.ContextMenu1.Name = "ContextMenu1"
        Me.ContextMenu1.Size = New System.Drawing.Size(524, 176)
        '
        'MettreÀJourLapplicationToolStripMenuItem
        '
        Me.MettreÀJourLapplicationToolStripMenuItem.Image = CType(resources.GetObject("MettreÀJourLapplicationToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MettreÀJourLapplicationToolStripMenuItem.Name = "MettreÀJourLapplicationToolStripMenuItem"
        Me.MettreÀJourLapplicationToolStripMenuItem.Size = New System.Drawing.Size(523, 22)
        Me.MettreÀJourLapplicationToolStripMenuItem.Text = "Télécharger la mise à jour disponible..."
        Me.MettreÀJourLapplicationToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator_update
        '
        Me.ToolStripSeparator_update.Name = "ToolStripSeparator_update"
        Me.ToolStripSeparator_update.Size = New System.Drawing.Size(520, 6)
        Me.ToolStripSeparator_update.Visible = False
        '
        'AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem
        '
        Me.AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Image = CType(resources.GetObject("AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Name = "AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem"
        Me.AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Size = New System.Drawing.Size(523, 22)
        Me.AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Text = "Afficher le message en cours..."
        '
        'AfficherLeDernierAvisDalertePubliéToolStripMenuItem
        '
        Me.AfficherLeDernierAvisDalertePubliéToolStripMenuItem.Image = CType(resources.GetObject("AfficherLeDernierAvisDalertePubliéToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AfficherLeDernierAvisDalertePubliéToolStripMenuItem.Name = "AfficherLeDernierAvisDalertePubliéToolStripMenuItem"
        Me.AfficherLeDernierAvisDalertePubliéToolStripMenuItem.Size = New System.Drawing.Size(523, 22)
        Me.AfficherLeDernierAvisDalertePubliéToolStripMenuItem.Text = "Afficher le dernier avis d'alerte publié (Archives)"
        '
        'NousInformerDeLaFormationDunOrageToolStripMenuItem
        '
        Me.NousInformerDeLaFormationDunOrageToolStripMenuItem.Image = CType(resources.GetObject("NousInformerDeLaFormationDunOrageToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NousInformerDeLaFormationDunOrageToolStripMenuItem.Name = "NousInformerDeLaFormationDunOrageToolStripMenuItem"
        Me.NousInformerDeLaFormationDunOrageToolStripMenuItem.Size = New System.Drawing.Size(523, 22)
        Me.NousInformerDeLaFormationDunOrageToolStripMenuItem.Text = "Nous informer de la formation d'un phénomène dangereux et passer une info-bulle..." & _
            "."
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(520, 6)
        '
        'ÀQuoiSertCeMenuToolStripMenuItem
        '
        Me.ÀQuoiSertCeMenuToolStripMenuItem.Image = CType(resources.GetObject("ÀQuoiSertCeMenuToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ÀQuoiSertCeMenuToolStripMenuItem.Name = "ÀQuoiSertCeMenuToolStripMenuItem"
        Me.ÀQuoiSertCeMenuToolStripMenuItem.Size = New System.Drawing.Size(523, 22)
        Me.ÀQuoiSertCeMenuToolStripMenuItem.Text = "À quoi sert les infos-bulles?"
        '
        'ÀProposToolStripMenuItem
        '
        Me.ÀProposToolStripMenuItem.Image = CType(resources.GetObject("ÀProposToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ÀProposToolStripMenuItem.Name = "ÀProposToolStripMenuItem"
        Me.ÀProposToolStripMenuItem.Size = New System.Drawing.Size(523, 22)
        Me.ÀProposToolStripMenuItem.Text = "À propos de ce logiciel..."
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(520, 6)
        '
        'QuitterLapplicationToolStripMenuItem
        '
        Me.QuitterLapplicationToolStripMenuItem.Name = "QuitterLapplicationToolStripMenuItem"
        Me.QuitterLapplicationToolStripMenuItem.Size = New System.Drawing.Size(523, 22)
        Me.QuitterLapplicationToolStripMenuItem.Text = "Quitter l'application"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "ZENRETIX Surveillance météorologique - Initialisation..."
        Me.NotifyIcon1.Visible = True
        '
        'temps_maj_infobulle_statut
        '
        Me.temps_maj_infobulle_statut.Interval = 300000
        '
        'Introduction_Tour_Start
        '
        Me.Introduction_Tour_Start.Interval = 2000
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_Accueil, Me.ToolStripSeparator18, Me.ToolStripButton_Réactualiserlesdonnéestéléchargées, Me.ToolStripButton_Dernièrecarteconsultée, Me.ToolStripSeparator19, Me.ToolStripButton_alerte, Me.ToolStripSeparator26, Me.ToolStripButton_Alerterparmail, Me.ToolStripButton_ZENRETIX_maps, Me.ToolStripButton_Editerunrapport, Me.ToolStripSeparator20, Me.ToolStripButton_Reporterunbug, Me.ToolStripButton_Aide})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1424, 25)
        Me.ToolStrip1.TabIndex = 11
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton_Accueil
        '
        Me.ToolStripButton_Accueil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripButton_Accueil.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStripButton_Accueil.Image = CType(resources.GetObject("ToolStripButton_Accueil.Image"), System.Drawing.Image)
        Me.ToolStripButton_Accueil.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Accueil.Name = "ToolStripButton_Accueil"
        Me.ToolStripButton_Accueil.Size = New System.Drawing.Size(67, 22)
        Me.ToolStripButton_Accueil.Text = "Accueil"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton_Réactualiserlesdonnéestéléchargées
        '
        Me.ToolStripButton_Réactualiserlesdonnéestéléchargées.Image = CType(resources.GetObject("ToolStripButton_Réactualiserlesdonnéestéléchargées.Image"), System.Drawing.Image)
        Me.ToolStripButton_Réactualiserlesdonnéestéléchargées.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Réactualiserlesdonnéestéléchargées.Name = "ToolStripButton_Réactualiserlesdonnéestéléchargées"
        Me.ToolStripButton_Réactualiserlesdonnéestéléchargées.Size = New System.Drawing.Size(224, 22)
        Me.ToolStripButton_Réactualiserlesdonnéestéléchargées.Text = "Réactualiser les données téléchargées"
        '
        'ToolStripButton_Dernièrecarteconsultée
        '
        Me.ToolStripButton_Dernièrecarteconsultée.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_Dernièrecarteconsultée.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AucuneCarteConsultéeToolStripMenuItem1})
        Me.ToolStripButton_Dernièrecarteconsultée.Image = CType(resources.GetObject("ToolStripButton_Dernièrecarteconsultée.Image"), System.Drawing.Image)
        Me.ToolStripButton_Dernièrecarteconsultée.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Dernièrecarteconsultée.Name = "ToolStripButton_Dernièrecarteconsultée"
        Me.ToolStripButton_Dernièrecarteconsultée.Size = New System.Drawing.Size(29, 22)
        Me.ToolStripButton_Dernièrecarteconsultée.Text = "Dernière carte consultée"
        '
        'AucuneCarteConsultéeToolStripMenuItem1
        '
        Me.AucuneCarteConsultéeToolStripMenuItem1.Image = CType(resources.GetObject("AucuneCarteConsultéeToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.AucuneCarteConsultéeToolStripMenuItem1.Name = "AucuneCarteConsultéeToolStripMenuItem1"
        Me.AucuneCarteConsultéeToolStripMenuItem1.Size = New System.Drawing.Size(198, 22)
        Me.AucuneCarteConsultéeToolStripMenuItem1.Text = "Aucune carte consultée"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton_alerte
        '
        Me.ToolStripButton_alerte.Image = CType(resources.GetObject("ToolStripButton_alerte.Image"), System.Drawing.Image)
        Me.ToolStripButton_alerte.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_alerte.Name = "ToolStripButton_alerte"
        Me.ToolStripButton_alerte.Size = New System.Drawing.Size(191, 22)
        Me.ToolStripButton_alerte.Text = "Dernière alerte météorologique"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton_Alerterparmail
        '
        Me.ToolStripButton_Alerterparmail.Image = CType(resources.GetObject("ToolStripButton_Alerterparmail.Image"), System.Drawing.Image)
        Me.ToolStripButton_Alerterparmail.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Alerterparmail.Name = "ToolStripButton_Alerterparmail"
        Me.ToolStripButton_Alerterparmail.Size = New System.Drawing.Size(117, 22)
        Me.ToolStripButton_Alerterparmail.Text = "Alerter par mail..."
        '
        'ToolStripButton_ZENRETIX_maps
        '
        Me.ToolStripButton_ZENRETIX_maps.Image = CType(resources.GetObject("ToolStripButton_ZENRETIX_maps.Image"), System.Drawing.Image)
        Me.ToolStripButton_ZENRETIX_maps.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_ZENRETIX_maps.Name = "ToolStripButton_ZENRETIX_maps"
        Me.ToolStripButton_ZENRETIX_maps.Size = New System.Drawing.Size(191, 22)
        Me.ToolStripButton_ZENRETIX_maps.Text = "Rechercher une carte routière..."
        '
        'ToolStripButton_Editerunrapport
        '
        Me.ToolStripButton_Editerunrapport.Image = CType(resources.GetObject("ToolStripButton_Editerunrapport.Image"), System.Drawing.Image)
        Me.ToolStripButton_Editerunrapport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Editerunrapport.Name = "ToolStripButton_Editerunrapport"
        Me.ToolStripButton_Editerunrapport.Size = New System.Drawing.Size(125, 22)
        Me.ToolStripButton_Editerunrapport.Text = "Editer un rapport..."
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton_Reporterunbug
        '
        Me.ToolStripButton_Reporterunbug.Image = CType(resources.GetObject("ToolStripButton_Reporterunbug.Image"), System.Drawing.Image)
        Me.ToolStripButton_Reporterunbug.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Reporterunbug.Name = "ToolStripButton_Reporterunbug"
        Me.ToolStripButton_Reporterunbug.Size = New System.Drawing.Size(122, 22)
        Me.ToolStripButton_Reporterunbug.Text = "Reporter un bug..."
        '
        'ToolStripButton_Aide
        '
        Me.ToolStripButton_Aide.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton_Aide.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_Aide.Image = CType(resources.GetObject("ToolStripButton_Aide.Image"), System.Drawing.Image)
        Me.ToolStripButton_Aide.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Aide.Name = "ToolStripButton_Aide"
        Me.ToolStripButton_Aide.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton_Aide.Text = "Aide"
        '
        'Vérification_arrêt_incorrect
        '
        Me.Vérification_arrêt_incorrect.Enabled = True
        Me.Vérification_arrêt_incorrect.Interval = 2000
        '
        'Gestion_arrêt_incorrect
        '
        Me.Gestion_arrêt_incorrect.Enabled = True
        Me.Gestion_arrêt_incorrect.Interval = 10000
        '
        'Vérification_licence_produit
        '
        Me.Vérification_licence_produit.Interval = 1500
        '
        'Timer1_alerte
        '
        Me.Timer1_alerte.Interval = 1000
        '
        'Timer2_alerte
        '
        Me.Timer2_alerte.Interval = 1000
        '
        'Timer3_alerte_global
        '
        Me.Timer3_alerte_global.Interval = 60000
        '
        'Icônes_temps
        '
        Me.Icônes_temps.ImageStream = CType(resources.GetObject("Icônes_temps.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Icônes_temps.TransparentColor = System.Drawing.Color.White
        Me.Icônes_temps.Images.SetKeyName(0, "0.bmp")
        Me.Icônes_temps.Images.SetKeyName(1, "1.bmp")
        Me.Icônes_temps.Images.SetKeyName(2, "2.bmp")
        Me.Icônes_temps.Images.SetKeyName(3, "3.bmp")
        Me.Icônes_temps.Images.SetKeyName(4, "4.bmp")
        Me.Icônes_temps.Images.SetKeyName(5, "5.bmp")
        Me.Icônes_temps.Images.SetKeyName(6, "6.bmp")
        Me.Icônes_temps.Images.SetKeyName(7, "7.bmp")
        Me.Icônes_temps.Images.SetKeyName(8, "8.bmp")
        Me.Icônes_temps.Images.SetKeyName(9, "9.bmp")
        Me.Icônes_temps.Images.SetKeyName(10, "10.bmp")
        Me.Icônes_temps.Images.SetKeyName(11, "11.bmp")
        Me.Icônes_temps.Images.SetKeyName(12, "12.bmp")
        Me.Icônes_temps.Images.SetKeyName(13, "13.bmp")
        Me.Icônes_temps.Images.SetKeyName(14, "14.bmp")
        Me.Icônes_temps.Images.SetKeyName(15, "15.bmp")
        Me.Icônes_temps.Images.SetKeyName(16, "16.bmp")
        Me.Icônes_temps.Images.SetKeyName(17, "17.bmp")
        Me.Icônes_temps.Images.SetKeyName(18, "18.bmp")
        Me.Icônes_temps.Images.SetKeyName(19, "19.bmp")
        Me.Icônes_temps.Images.SetKeyName(20, "20.bmp")
        Me.Icônes_temps.Images.SetKeyName(21, "21.bmp")
        Me.Icônes_temps.Images.SetKeyName(22, "22.bmp")
        Me.Icônes_temps.Images.SetKeyName(23, "23.bmp")
        Me.Icônes_temps.Images.SetKeyName(24, "24.bmp")
        Me.Icônes_temps.Images.SetKeyName(25, "25.bmp")
        Me.Icônes_temps.Images.SetKeyName(26, "26.bmp")
        Me.Icônes_temps.Images.SetKeyName(27, "27.bmp")
        Me.Icônes_temps.Images.SetKeyName(28, "28.bmp")
        Me.Icônes_temps.Images.SetKeyName(29, "29.bmp")
        Me.Icônes_temps.Images.SetKeyName(30, "30.bmp")
        Me.Icônes_temps.Images.SetKeyName(31, "31.bmp")
        Me.Icônes_temps.Images.SetKeyName(32, "32.bmp")
        Me.Icônes_temps.Images.SetKeyName(33, "33.bmp")
        Me.Icônes_temps.Images.SetKeyName(34, "34.bmp")
        Me.Icônes_temps.Images.SetKeyName(35, "35.bmp")
        Me.Icônes_temps.Images.SetKeyName(36, "36.bmp")
        Me.Icônes_temps.Images.SetKeyName(37, "37.bmp")
        Me.Icônes_temps.Images.SetKeyName(38, "38.bmp")
        Me.Icônes_temps.Images.SetKeyName(39, "39.bmp")
        Me.Icônes_temps.Images.SetKeyName(40, "40.bmp")
        Me.Icônes_temps.Images.SetKeyName(41, "41.bmp")
        Me.Icônes_temps.Images.SetKeyName(42, "42.bmp")
        Me.Icônes_temps.Images.SetKeyName(43, "43.bmp")
        Me.Icônes_temps.Images.SetKeyName(44, "44.bmp")
        Me.Icônes_temps.Images.SetKeyName(45, "45.bmp")
        Me.Icônes_temps.Images.SetKeyName(46, "46.bmp")
        Me.Icônes_temps.Images.SetKeyName(47, "47.bmp")
        '
        'Icônes_pression
        '
        Me.Icônes_pression.ImageStream = CType(resources.GetObject("Icônes_pression.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Icônes_pression.TransparentColor = System.Drawing.SystemColors.ControlLightLight
        Me.Icônes_pression.Images.SetKeyName(0, "PR-10.bmp")
        Me.Icônes_pression.Images.SetKeyName(1, "PR-5.bmp")
        Me.Icônes_pression.Images.SetKeyName(2, "PR0.bmp")
        Me.Icônes_pression.Images.SetKeyName(3, "PR5.bmp")
        Me.Icônes_pression.Images.SetKeyName(4, "PR10.bmp")
        Me.Icônes_pression.Images.SetKeyName(5, "PR15.bmp")
        Me.Icônes_pression.Images.SetKeyName(6, "_18.ND.bmp")
        '
        'Icônes_vent
        '
        Me.Icônes_vent.ImageStream = CType(resources.GetObject("Icônes_vent.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Icônes_vent.TransparentColor = System.Drawing.Color.Transparent
        Me.Icônes_vent.Images.SetKeyName(0, "_00.N.bmp")
        Me.Icônes_vent.Images.SetKeyName(1, "_01.NNE.bmp")
        Me.Icônes_vent.Images.SetKeyName(2, "_02.NE.bmp")
        Me.Icônes_vent.Images.SetKeyName(3, "_03.ENE.bmp")
        Me.Icônes_vent.Images.SetKeyName(4, "_04.E.bmp")
        Me.Icônes_vent.Images.SetKeyName(5, "_05.ESE.bmp")
        Me.Icônes_vent.Images.SetKeyName(6, "_06.SE.bmp")
        Me.Icônes_vent.Images.SetKeyName(7, "_07.SSE.bmp")
        Me.Icônes_vent.Images.SetKeyName(8, "_08.S.bmp")
        Me.Icônes_vent.Images.SetKeyName(9, "_09.SSO.bmp")
        Me.Icônes_vent.Images.SetKeyName(10, "_10.SO.bmp")
        Me.Icônes_vent.Images.SetKeyName(11, "_11.OSO.bmp")
        Me.Icônes_vent.Images.SetKeyName(12, "_12.O.bmp")
        Me.Icônes_vent.Images.SetKeyName(13, "_13.ONO.bmp")
        Me.Icônes_vent.Images.SetKeyName(14, "_14.NO.bmp")
        Me.Icônes_vent.Images.SetKeyName(15, "_15.NNO.bmp")
        Me.Icônes_vent.Images.SetKeyName(16, "_16.VAR.bmp")
        Me.Icônes_vent.Images.SetKeyName(17, "_17.NULL.bmp")
        Me.Icônes_vent.Images.SetKeyName(18, "_18.ND.bmp")
        '
        'ToolTip_explication
        '
        Me.ToolTip_explication.AutoPopDelay = 20000
        Me.ToolTip_explication.InitialDelay = 1
        Me.ToolTip_explication.IsBalloon = True
        Me.ToolTip_explication.ReshowDelay = 100
        Me.ToolTip_explication.StripAmpersands = True
        Me.ToolTip_explication.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip_explication.ToolTipTitle = "Pour comprendre les cartes"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'fenetre1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1424, 834)
        Me.Controls.Add(Me.miseajour_manuel)
        Me.Controls.Add(Me.texte_reactualisation_automatique)
        Me.Controls.Add(Me.miseajour_auto)
        Me.Controls.Add(Me.heure_picture)
        Me.Controls.Add(Me.heure)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Observations)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.previsions)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.texte_reactualisation_manuel)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "fenetre1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZENRETIX Surveillance météorologique 5.6 Professional"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.direction_vent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.levée_couché, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Icone_météo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.logo_pression, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afficher_site_internet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afficher_recherche_maj, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afficher_suite_article, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afficher_prévisions_jour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afficher_prévisions_demain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pubs_accueil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cartemeteo_accueil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        CType(Me.Webbrowser_image_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage15.ResumeLayout(False)
        CType(Me.Webbrowser_image_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Webbrowser_image_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Aide0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.Aide2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Aide1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.Aide3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage16.ResumeLayout(False)
        CType(Me.Aide4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl5.ResumeLayout(False)
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabControl6.ResumeLayout(False)
        Me.TabPage19.ResumeLayout(False)
        Me.TabPage20.ResumeLayout(False)
        Me.TabControl7.ResumeLayout(False)
        Me.TabPage21.ResumeLayout(False)
        Me.TabPage22.ResumeLayout(False)
        Me.TabPage31.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabControl8.ResumeLayout(False)
        Me.TabPage23.ResumeLayout(False)
        Me.TabPage24.ResumeLayout(False)
        Me.TabControl10.ResumeLayout(False)
        Me.TabPage29.ResumeLayout(False)
        Me.TabPage30.ResumeLayout(False)
        Me.TabPage25.ResumeLayout(False)
        Me.TabPage25.PerformLayout()
        Me.TabControl9.ResumeLayout(False)
        Me.TabPage32.ResumeLayout(False)
        Me.TabPage32.PerformLayout()
        Me.TabPage26.ResumeLayout(False)
        CType(Me.Aide5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_explication_relevé_au_sol, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage27.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Aide7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage28.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.Aide6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.heure_picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.miseajour_auto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.miseajour_manuel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenu1.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
