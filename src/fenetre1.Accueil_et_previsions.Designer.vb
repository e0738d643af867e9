Partial Class fenetre1
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur de formulaires Windows
    'Elle peut être modifiée à l'aide du Concepteur de formulaires Windows.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent_accueil_et_prévisions()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fenetre1))
        Me.humidité_texte.Size = New System.Drawing.Size(57, 13)
        Me.humidité_texte.TabIndex = 70
        Me.humidité_texte.Tag = "TXT_HUMIDITY"
        Me.humidité_texte.Text = "Humidité :" & Global.Microsoft.VisualBasic.ChrW(160)
        Me.humidité_texte.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'visibilité_texte
        '
        Me.visibilité_texte.AutoSize = True
        Me.visibilité_texte.BackColor = System.Drawing.Color.White
        Me.visibilité_texte.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.visibilité_texte.Location = New System.Drawing.Point(225, 410)
        Me.visibilité_texte.Name = "visibilité_texte"
        Me.visibilité_texte.Size = New System.Drawing.Size(53, 13)
        Me.visibilité_texte.TabIndex = 69
        Me.visibilité_texte.Tag = "TXT_VISIBILITY"
        Me.visibilité_texte.Text = "Visibilité :" & Global.Microsoft.VisualBasic.ChrW(160)
        Me.visibilité_texte.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'vent_direction_resultat
        '
        Me.vent_direction_resultat.AutoSize = True
        Me.vent_direction_resultat.BackColor = System.Drawing.Color.White
        Me.vent_direction_resultat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vent_direction_resultat.Location = New System.Drawing.Point(365, 362)
        Me.vent_direction_resultat.Name = "vent_direction_resultat"
        Me.vent_direction_resultat.Size = New System.Drawing.Size(29, 13)
        Me.vent_direction_resultat.TabIndex = 67
        Me.vent_direction_resultat.Tag = "LBL_WIND_DIR"
        Me.vent_direction_resultat.Text = " ND"
        Me.vent_direction_resultat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pression_etat_resultat
        '
        Me.pression_etat_resultat.AutoSize = True
        Me.pression_etat_resultat.BackColor = System.Drawing.Color.White
        Me.pression_etat_resultat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pression_etat_resultat.Location = New System.Drawing.Point(369, 378)
        Me.pression_etat_resultat.Name = "pression_etat_resultat"
        Me.pression_etat_resultat.Size = New System.Drawing.Size(25, 13)
        Me.pression_etat_resultat.TabIndex = 63
        Me.pression_etat_resultat.Tag = "LBL_PRESS_TEND"
        Me.pression_etat_resultat.Text = "ND"
        '
        'Temperature_texte
        '
        Me.Temperature_texte.AutoSize = True
        Me.Temperature_texte.BackColor = System.Drawing.Color.White
        Me.Temperature_texte.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperature_texte.Location = New System.Drawing.Point(217, 289)
        Me.Temperature_texte.Name = "Temperature_texte"
        Me.Temperature_texte.Size = New System.Drawing.Size(170, 63)
        Me.Temperature_texte.TabIndex = 60
        Me.Temperature_texte.Tag = "LBL_TEMPERATURE"
        Me.Temperature_texte.Text = "ND°C"
        '
        'Location_texte
        '
        Me.Location_texte.AutoSize = True
        Me.Location_texte.BackColor = System.Drawing.Color.White
        Me.Location_texte.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location_texte.Location = New System.Drawing.Point(223, 240)
        Me.Location_texte.MaximumSize = New System.Drawing.Size(300, 25)
        Me.Location_texte.Name = "Location_texte"
        Me.Location_texte.Size = New System.Drawing.Size(141, 25)
        Me.Location_texte.TabIndex = 58
        Me.Location_texte.Tag = "LBL_LOCATION"
        Me.Location_texte.Text = "Aucune ville"
        '
        'texte_nouveau1
        '
        Me.texte_nouveau1.AutoSize = True
        Me.texte_nouveau1.BackColor = System.Drawing.Color.Transparent
        Me.texte_nouveau1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texte_nouveau1.ForeColor = System.Drawing.Color.DarkRed
        Me.texte_nouveau1.Location = New System.Drawing.Point(406, 483)
        Me.texte_nouveau1.Name = "texte_nouveau1"
        Me.texte_nouveau1.Size = New System.Drawing.Size(90, 13)
        Me.texte_nouveau1.TabIndex = 57
        Me.texte_nouveau1.Text = "Nouvel article!"
        Me.texte_nouveau1.Visible = False
        '
        'resultat_verification_maj
        '
        Me.resultat_verification_maj.AutoSize = True
        Me.resultat_verification_maj.Location = New System.Drawing.Point(55, 684)
        Me.resultat_verification_maj.Name = "resultat_verification_maj"
        Me.resultat_verification_maj.Size = New System.Drawing.Size(44, 13)
        Me.resultat_verification_maj.TabIndex = 56
        Me.resultat_verification_maj.Text = "invisible"
        Me.resultat_verification_maj.Visible = False
        '
        'saviez_vous
        '
        Me.saviez_vous.BackColor = System.Drawing.Color.White
        Me.saviez_vous.Location = New System.Drawing.Point(77, 558)
        Me.saviez_vous.Name = "saviez_vous"
        Me.saviez_vous.Size = New System.Drawing.Size(417, 26)
        Me.saviez_vous.TabIndex = 55
        '
        'Actualites
        '
        Me.Actualites.BackColor = System.Drawing.Color.White
        Me.Actualites.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Actualites.Location = New System.Drawing.Point(77, 498)
        Me.Actualites.Name = "Actualites"
        Me.Actualites.Size = New System.Drawing.Size(417, 26)
        Me.Actualites.TabIndex = 54
        '
        'resultat_verification_update
        '
        Me.resultat_verification_update.AutoSize = True
        Me.resultat_verification_update.Location = New System.Drawing.Point(55, 697)
        Me.resultat_verification_update.Name = "resultat_verification_update"
        Me.resultat_verification_update.Size = New System.Drawing.Size(44, 13)
        Me.resultat_verification_update.TabIndex = 53
        Me.resultat_verification_update.Text = "invisible"
        Me.resultat_verification_update.Visible = False
        '
        'afficher_site_internet
        '
        Me.afficher_site_internet.BackColor = System.Drawing.Color.White
        Me.afficher_site_internet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.afficher_site_internet.Image = CType(resources.GetObject("afficher_site_internet.Image"), System.Drawing.Image)
        Me.afficher_site_internet.Location = New System.Drawing.Point(240, 586)
        Me.afficher_site_internet.Name = "afficher_site_internet"
        Me.afficher_site_internet.Size = New System.Drawing.Size(102, 14)
        Me.afficher_site_internet.TabIndex = 52
        Me.afficher_site_internet.TabStop = False
        '
        'resultat_message_infos
        '
        Me.resultat_message_infos.AutoSize = True
        Me.resultat_message_infos.Location = New System.Drawing.Point(11, 684)
        Me.resultat_message_infos.Name = "resultat_message_infos"
        Me.resultat_message_infos.Size = New System.Drawing.Size(44, 13)
        Me.resultat_message_infos.TabIndex = 51
        Me.resultat_message_infos.Text = "invisible"
        Me.resultat_message_infos.Visible = False
        '
        'resultat_message_alerte
        '
        Me.resultat_message_alerte.AutoSize = True
        Me.resultat_message_alerte.Location = New System.Drawing.Point(11, 697)
        Me.resultat_message_alerte.Name = "resultat_message_alerte"
        Me.resultat_message_alerte.Size = New System.Drawing.Size(44, 13)
        Me.resultat_message_alerte.TabIndex = 48
        Me.resultat_message_alerte.Text = "invisible"
        Me.resultat_message_alerte.Visible = False
        '
        'avis
        '
        Me.avis.Location = New System.Drawing.Point(1085, 634)
        Me.avis.Multiline = True
        Me.avis.Name = "avis"
        Me.avis.Size = New System.Drawing.Size(158, 49)
        Me.avis.TabIndex = 47
        Me.avis.Visible = False
        '
        'rétablir
        '
        Me.rétablir.Image = CType(resources.GetObject("rétablir.Image"), System.Drawing.Image)
        Me.rétablir.Location = New System.Drawing.Point(1249, 660)
        Me.rétablir.Name = "rétablir"
        Me.rétablir.Size = New System.Drawing.Size(137, 23)
        Me.rétablir.TabIndex = 46
        Me.rétablir.Text = "Rétablir"
        Me.rétablir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rétablir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.rétablir.UseVisualStyleBackColor = True
        Me.rétablir.Visible = False
        '
        'afficher_recherche_maj
        '
        Me.afficher_recherche_maj.BackColor = System.Drawing.Color.White
        Me.afficher_recherche_maj.Cursor = System.Windows.Forms.Cursors.Hand
        Me.afficher_recherche_maj.Image = CType(resources.GetObject("afficher_recherche_maj.Image"), System.Drawing.Image)
        Me.afficher_recherche_maj.Location = New System.Drawing.Point(342, 586)
        Me.afficher_recherche_maj.Name = "afficher_recherche_maj"
        Me.afficher_recherche_maj.Size = New System.Drawing.Size(154, 14)
        Me.afficher_recherche_maj.TabIndex = 45
        Me.afficher_recherche_maj.TabStop = False
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage11)
        Me.TabControl2.Controls.Add(Me.TabPage12)
        Me.TabControl2.Location = New System.Drawing.Point(627, 240)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(331, 350)
        Me.TabControl2.TabIndex = 44
        '
        'TabPage11
        '
        Me.TabPage11.AutoScroll = True
        Me.TabPage11.Controls.Add(Me.bouton_passage_en_ligne)
        Me.TabPage11.Controls.Add(Me.PictureBox26)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(323, 324)
        Me.TabPage11.TabIndex = 0
        Me.TabPage11.Text = "Prévisions pour aujourd'hui [24h]"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'bouton_passage_en_ligne
        '
        Me.bouton_passage_en_ligne.Image = CType(resources.GetObject("bouton_passage_en_ligne.Image"), System.Drawing.Image)
        Me.bouton_passage_en_ligne.Location = New System.Drawing.Point(82, 183)
        Me.bouton_passage_en_ligne.Name = "bouton_passage_en_ligne"
        Me.bouton_passage_en_ligne.Size = New System.Drawing.Size(160, 23)
        Me.bouton_passage_en_ligne.TabIndex = 58
        Me.bouton_passage_en_ligne.Text = "Passer en mode ""en ligne"""
        Me.bouton_passage_en_ligne.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bouton_passage_en_ligne.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.bouton_passage_en_ligne.UseVisualStyleBackColor = True
        Me.bouton_passage_en_ligne.Visible = False
        '
        'PictureBox26
        '
        Me.PictureBox26.BackgroundImage = CType(resources.GetObject("PictureBox26.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox26.ErrorImage = CType(resources.GetObject("PictureBox26.ErrorImage"), System.Drawing.Image)
        Me.PictureBox26.ImageLocation = "http://meteodirect.meteoconsult.fr/carte/md_france24h.gif.php"
        Me.PictureBox26.InitialImage = CType(resources.GetObject("PictureBox26.InitialImage"), System.Drawing.Image)
        Me.PictureBox26.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(321, 321)
        Me.PictureBox26.TabIndex = 0
        Me.PictureBox26.TabStop = False
        '
        'TabPage12
        '
        Me.TabPage12.AutoScroll = True
        Me.TabPage12.Controls.Add(Me.PictureBox27)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(323, 324)
        Me.TabPage12.TabIndex = 1
        Me.TabPage12.Text = "Prévisions pour demain [48h]"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'PictureBox27
        '
        Me.PictureBox27.BackgroundImage = CType(resources.GetObject("PictureBox27.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox27.ErrorImage = CType(resources.GetObject("PictureBox27.ErrorImage"), System.Drawing.Image)
        Me.PictureBox27.ImageLocation = "http://www.meteoconsult.fr/image/meteodirect/md_france48h.gif"
        Me.PictureBox27.InitialImage = CType(resources.GetObject("PictureBox27.InitialImage"), System.Drawing.Image)
        Me.PictureBox27.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(321, 321)
        Me.PictureBox27.TabIndex = 1
        Me.PictureBox27.TabStop = False
        '
        'afficher_suite_article
        '
        Me.afficher_suite_article.BackColor = System.Drawing.Color.White
        Me.afficher_suite_article.Cursor = System.Windows.Forms.Cursors.Hand
        Me.afficher_suite_article.Image = CType(resources.GetObject("afficher_suite_article.Image"), System.Drawing.Image)
        Me.afficher_suite_article.Location = New System.Drawing.Point(426, 526)
        Me.afficher_suite_article.Name = "afficher_suite_article"
        Me.afficher_suite_article.Size = New System.Drawing.Size(69, 14)
        Me.afficher_suite_article.TabIndex = 42
        Me.afficher_suite_article.TabStop = False
        '
        'afficher_prévisions_jour
        '
        Me.afficher_prévisions_jour.Cursor = System.Windows.Forms.Cursors.Hand
        Me.afficher_prévisions_jour.Image = CType(resources.GetObject("afficher_prévisions_jour.Image"), System.Drawing.Image)
        Me.afficher_prévisions_jour.Location = New System.Drawing.Point(804, 590)
        Me.afficher_prévisions_jour.Name = "afficher_prévisions_jour"
        Me.afficher_prévisions_jour.Size = New System.Drawing.Size(153, 14)
        Me.afficher_prévisions_jour.TabIndex = 41
        Me.afficher_prévisions_jour.TabStop = False
        Me.afficher_prévisions_jour.Visible = False
        '
        'afficher_prévisions_demain
        '
        Me.afficher_prévisions_demain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.afficher_prévisions_demain.Image = CType(resources.GetObject("afficher_prévisions_demain.Image"), System.Drawing.Image)
        Me.afficher_prévisions_demain.Location = New System.Drawing.Point(804, 604)
        Me.afficher_prévisions_demain.Name = "afficher_prévisions_demain"
        Me.afficher_prévisions_demain.Size = New System.Drawing.Size(145, 14)
        Me.afficher_prévisions_demain.TabIndex = 40
        Me.afficher_prévisions_demain.TabStop = False
        Me.afficher_prévisions_demain.Visible = False
        '
        'pubs_accueil
        '
        Me.pubs_accueil.BackgroundImage = CType(resources.GetObject("pubs_accueil.BackgroundImage"), System.Drawing.Image)
        Me.pubs_accueil.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pubs_accueil.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pubs_accueil.ErrorImage = CType(resources.GetObject("pubs_accueil.ErrorImage"), System.Drawing.Image)
        Me.pubs_accueil.ImageLocation = "http://www.editeur-logiciel.example/synchronisation_versions4/pub_home.png"
        Me.pubs_accueil.InitialImage = CType(resources.GetObject("pubs_accueil.InitialImage"), System.Drawing.Image)
        Me.pubs_accueil.Location = New System.Drawing.Point(591, 624)
        Me.pubs_accueil.Name = "pubs_accueil"
        Me.pubs_accueil.Size = New System.Drawing.Size(411, 49)
        Me.pubs_accueil.TabIndex = 38
        Me.pubs_accueil.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(1311, 594)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(79, 13)
        Me.PictureBox20.TabIndex = 35
        Me.PictureBox20.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(1232, 468)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(79, 13)
        Me.PictureBox19.TabIndex = 34
        Me.PictureBox19.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(1311, 468)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(79, 13)
        Me.PictureBox18.TabIndex = 33
        Me.PictureBox18.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(1311, 404)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(79, 13)
        Me.PictureBox17.TabIndex = 32
        Me.PictureBox17.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(1311, 340)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(79, 13)
        Me.PictureBox16.TabIndex = 31
        Me.PictureBox16.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(1311, 276)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(79, 13)
        Me.PictureBox15.TabIndex = 30
        Me.PictureBox15.TabStop = False
        '
        'cartemeteo_accueil
        '
        Me.cartemeteo_accueil.BackgroundImage = CType(resources.GetObject("cartemeteo_accueil.BackgroundImage"), System.Drawing.Image)
        Me.cartemeteo_accueil.ErrorImage = CType(resources.GetObject("cartemeteo_accueil.ErrorImage"), System.Drawing.Image)
        Me.cartemeteo_accueil.ImageLocation = "http://www.meteoconsult.fr/carte/md_france24h.gif.php"
        Me.cartemeteo_accueil.InitialImage = CType(resources.GetObject("cartemeteo_accueil.InitialImage"), System.Drawing.Image)
        Me.cartemeteo_accueil.Location = New System.Drawing.Point(627, 240)
        Me.cartemeteo_accueil.Name = "cartemeteo_accueil"
        Me.cartemeteo_accueil.Size = New System.Drawing.Size(320, 321)
        Me.cartemeteo_accueil.TabIndex = 18
        Me.cartemeteo_accueil.TabStop = False
        '
        'envoyer
        '
        Me.envoyer.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.envoyer.Image = CType(resources.GetObject("envoyer.Image"), System.Drawing.Image)
        Me.envoyer.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.envoyer.Location = New System.Drawing.Point(1249, 634)
        Me.envoyer.Name = "envoyer"
        Me.envoyer.Size = New System.Drawing.Size(137, 23)
        Me.envoyer.TabIndex = 15
        Me.envoyer.Text = "Envoyer votre avis"
        Me.envoyer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.envoyer.UseVisualStyleBackColor = True
        Me.envoyer.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(1390, 719)
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.Button_mail1)
        Me.TabPage1.Controls.Add(Me.Revenir_carte_vigilance)
        Me.TabPage1.Controls.Add(Me.webtexte1)
        Me.TabPage1.Controls.Add(Me.ProgressBar1)
        Me.TabPage1.Controls.Add(Me.actualisation1)
        Me.TabPage1.Controls.Add(Me.WebBrowser1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1393, 722)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Bulletin de vigilance"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button_mail1
        '
        Me.Button_mail1.Image = CType(resources.GetObject("Button_mail1.Image"), System.Drawing.Image)
        Me.Button_mail1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail1.Location = New System.Drawing.Point(1336, 5)
        Me.Button_mail1.Name = "Button_mail1"
        Me.Button_mail1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail1.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail1.TabIndex = 25
        Me.Button_mail1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail1.UseVisualStyleBackColor = True
        '
        'Revenir_carte_vigilance
        '
        Me.Revenir_carte_vigilance.Location = New System.Drawing.Point(1165, 5)
        Me.Revenir_carte_vigilance.Name = "Revenir_carte_vigilance"
        Me.Revenir_carte_vigilance.Size = New System.Drawing.Size(165, 23)
        Me.Revenir_carte_vigilance.TabIndex = 24
        Me.Revenir_carte_vigilance.Text = "Revenir au bulletin de vigilance"
        Me.Revenir_carte_vigilance.UseVisualStyleBackColor = True
        '
        'webtexte1
        '
        Me.webtexte1.AutoSize = True
        Me.webtexte1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.webtexte1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.webtexte1.Location = New System.Drawing.Point(10, 10)
        Me.webtexte1.Name = "webtexte1"
        Me.webtexte1.Size = New System.Drawing.Size(362, 13)
        Me.webtexte1.TabIndex = 23
        Me.webtexte1.Text = "> Bulletin de vigilance Météo France pour la journée et la nuit."
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(1269, 693)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(100, 23)
        Me.ProgressBar1.TabIndex = 16
        Me.ProgressBar1.UseWaitCursor = True
        '
        'actualisation1
        '
        Me.actualisation1.Image = CType(resources.GetObject("actualisation1.Image"), System.Drawing.Image)
        Me.actualisation1.Location = New System.Drawing.Point(1366, 5)
        Me.actualisation1.Name = "actualisation1"
        Me.actualisation1.Size = New System.Drawing.Size(24, 23)
        Me.actualisation1.TabIndex = 15
        Me.actualisation1.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(3, 34)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(1387, 685)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Url = New System.Uri("http://france.meteofrance.com/vigilance/Accueil", System.UriKind.Absolute)
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.TabControl3)
        Me.TabPage2.Controls.Add(Me.Button_mail3)
        Me.TabPage2.Controls.Add(Me.Button_mail2)
        Me.TabPage2.Controls.Add(Me.texteweb2)
        Me.TabPage2.Controls.Add(Me.texteweb3)
        Me.TabPage2.Controls.Add(Me.ProgressBar3)
        Me.TabPage2.Controls.Add(Me.ProgressBar2)
        Me.TabPage2.Controls.Add(Me.actualisation3)
        Me.TabPage2.Controls.Add(Me.actualisation2)
        Me.TabPage2.Controls.Add(Me.WebBrowser3)
        Me.TabPage2.Controls.Add(Me.WebBrowser2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1393, 722)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Prévisions de phénomènes dangereux"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage14)
        Me.TabControl3.Controls.Add(Me.TabPage15)
        Me.TabControl3.Controls.Add(Me.TabPage13)
        Me.TabControl3.Location = New System.Drawing.Point(707, 34)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(680, 685)
        Me.TabControl3.TabIndex = 28
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.voir_rapport2)
        Me.TabPage14.Controls.Add(Me.Voir_rapport1)
        Me.TabPage14.Controls.Add(Me.actualisation32)
        Me.TabPage14.Controls.Add(Me.Button_mail32)
        Me.TabPage14.Controls.Add(Me.Webbrowser_image_1)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(672, 659)
        Me.TabPage14.TabIndex = 1
        Me.TabPage14.Text = "Prévision des orages"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'voir_rapport2
        '
        Me.voir_rapport2.Image = CType(resources.GetObject("voir_rapport2.Image"), System.Drawing.Image)
        Me.voir_rapport2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.voir_rapport2.Location = New System.Drawing.Point(6, 37)
        Me.voir_rapport2.Name = "voir_rapport2"
        Me.voir_rapport2.Size = New System.Drawing.Size(174, 25)
        Me.voir_rapport2.TabIndex = 31
        Me.voir_rapport2.Text = "Voir le rapport moyen terme"
        Me.voir_rapport2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.voir_rapport2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.voir_rapport2.UseVisualStyleBackColor = True
        '
        'Voir_rapport1
        '
        Me.Voir_rapport1.Image = CType(resources.GetObject("Voir_rapport1.Image"), System.Drawing.Image)
        Me.Voir_rapport1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Voir_rapport1.Location = New System.Drawing.Point(6, 6)
        Me.Voir_rapport1.Name = "Voir_rapport1"
        Me.Voir_rapport1.Size = New System.Drawing.Size(140, 25)
        Me.Voir_rapport1.TabIndex = 30
        Me.Voir_rapport1.Text = "Voir le rapport du jour"
        Me.Voir_rapport1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Voir_rapport1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Voir_rapport1.UseVisualStyleBackColor = True
        '
        'actualisation32
        '
        Me.actualisation32.Image = CType(resources.GetObject("actualisation32.Image"), System.Drawing.Image)
        Me.actualisation32.Location = New System.Drawing.Point(642, 6)
        Me.actualisation32.Name = "actualisation32"
        Me.actualisation32.Size = New System.Drawing.Size(24, 23)
        Me.actualisation32.TabIndex = 29
        Me.actualisation32.UseVisualStyleBackColor = True
        '
        'Button_mail32
        '
        Me.Button_mail32.Image = CType(resources.GetObject("Button_mail32.Image"), System.Drawing.Image)
        Me.Button_mail32.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail32.Location = New System.Drawing.Point(612, 6)
        Me.Button_mail32.Name = "Button_mail32"
        Me.Button_mail32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail32.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail32.TabIndex = 29
        Me.Button_mail32.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail32.UseVisualStyleBackColor = True
        '
        'Webbrowser_image_1
        '
        Me.Webbrowser_image_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Webbrowser_image_1.ErrorImage = CType(resources.GetObject("Webbrowser_image_1.ErrorImage"), System.Drawing.Image)
        Me.Webbrowser_image_1.ImageLocation = "http://www.keraunos.org/prevision-orages-tornades-keraunos.png"
        Me.Webbrowser_image_1.InitialImage = CType(resources.GetObject("Webbrowser_image_1.InitialImage"), System.Drawing.Image)
        Me.Webbrowser_image_1.Location = New System.Drawing.Point(3, 3)
        Me.Webbrowser_image_1.Name = "Webbrowser_image_1"
        Me.Webbrowser_image_1.Size = New System.Drawing.Size(666, 653)
        Me.Webbrowser_image_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Webbrowser_image_1.TabIndex = 17
        Me.Webbrowser_image_1.TabStop = False
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.actualisation33)
        Me.TabPage15.Controls.Add(Me.Button_mail33)
        Me.TabPage15.Controls.Add(Me.Webbrowser_image_2)
        Me.TabPage15.Controls.Add(Me.Webbrowser_image_3)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(672, 659)
        Me.TabPage15.TabIndex = 2
        Me.TabPage15.Text = "Prévision du risque de tornade et de grêle"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'actualisation33
        '
        Me.actualisation33.Image = CType(resources.GetObject("actualisation33.Image"), System.Drawing.Image)
        Me.actualisation33.Location = New System.Drawing.Point(642, 6)
        Me.actualisation33.Name = "actualisation33"
        Me.actualisation33.Size = New System.Drawing.Size(24, 23)
        Me.actualisation33.TabIndex = 29
        Me.actualisation33.UseVisualStyleBackColor = True
        '
        'Button_mail33
        '
        Me.Button_mail33.Image = CType(resources.GetObject("Button_mail33.Image"), System.Drawing.Image)
        Me.Button_mail33.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail33.Location = New System.Drawing.Point(612, 6)
        Me.Button_mail33.Name = "Button_mail33"
        Me.Button_mail33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail33.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail33.TabIndex = 29
        Me.Button_mail33.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail33.UseVisualStyleBackColor = True
        '
        'Webbrowser_image_2
        '
        Me.Webbrowser_image_2.ErrorImage = CType(resources.GetObject("Webbrowser_image_2.ErrorImage"), System.Drawing.Image)
        Me.Webbrowser_image_2.Image = CType(resources.GetObject("Webbrowser_image_2.Image"), System.Drawing.Image)
        Me.Webbrowser_image_2.ImageLocation = "http://www.keraunos.org/prevision-tornade-risque-france-keraunos.png"
        Me.Webbrowser_image_2.InitialImage = CType(resources.GetObject("Webbrowser_image_2.InitialImage"), System.Drawing.Image)
        Me.Webbrowser_image_2.Location = New System.Drawing.Point(59, 65)
        Me.Webbrowser_image_2.Name = "Webbrowser_image_2"
        Me.Webbrowser_image_2.Size = New System.Drawing.Size(244, 239)
        Me.Webbrowser_image_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Webbrowser_image_2.TabIndex = 18
        Me.Webbrowser_image_2.TabStop = False
        '
        'Webbrowser_image_3
        '
        Me.Webbrowser_image_3.ErrorImage = CType(resources.GetObject("Webbrowser_image_3.ErrorImage"), System.Drawing.Image)
        Me.Webbrowser_image_3.Image = CType(resources.GetObject("Webbrowser_image_3.Image"), System.Drawing.Image)
        Me.Webbrowser_image_3.ImageLocation = "http://www.keraunos.org/prevision-grele-risque-france-keraunos.png"
        Me.Webbrowser_image_3.InitialImage = CType(resources.GetObject("Webbrowser_image_3.InitialImage"), System.Drawing.Image)
        Me.Webbrowser_image_3.Location = New System.Drawing.Point(374, 65)
        Me.Webbrowser_image_3.Name = "Webbrowser_image_3"
        Me.Webbrowser_image_3.Size = New System.Drawing.Size(244, 239)
        Me.Webbrowser_image_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Webbrowser_image_3.TabIndex = 19
        Me.Webbrowser_image_3.TabStop = False
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.Copyright1)
        Me.TabPage13.Controls.Add(Me.WebBrowser14)
        Me.TabPage13.Controls.Add(Me.Panel1)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(672, 659)
        Me.TabPage13.TabIndex = 0
        Me.TabPage13.Text = "Probabilité de développement orageux EU"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'Copyright1
        '
        Me.Copyright1.AutoSize = True
        Me.Copyright1.Location = New System.Drawing.Point(11, 44)
        Me.Copyright1.Name = "Copyright1"
        Me.Copyright1.Size = New System.Drawing.Size(114, 13)
        Me.Copyright1.TabIndex = 9
        Me.Copyright1.Text = "Copyright US Air Force"
        '
        'WebBrowser14
        '
        Me.WebBrowser14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser14.Location = New System.Drawing.Point(3, 32)
        Me.WebBrowser14.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser14.Name = "WebBrowser14"
        Me.WebBrowser14.Size = New System.Drawing.Size(666, 624)
        Me.WebBrowser14.TabIndex = 8
        Me.WebBrowser14.Url = New System.Uri("http://ows.public.sembach.af.mil/gifImages/21OWS_EUROPE_FITL_THUNDERSTORM-STANDARD_1" & _
                "2.gif", System.UriKind.Absolute)
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button_mail17)
        Me.Panel1.Controls.Add(Me.actualisation34)
        Me.Panel1.Controls.Add(Me.Aide0)
        Me.Panel1.Controls.Add(Me.heureH)
        Me.Panel1.Controls.Add(Me.Button12h)
        Me.Panel1.Controls.Add(Me.Label_previsionspour)
        Me.Panel1.Controls.Add(Me.Button48H)
        Me.Panel1.Controls.Add(Me.Button42H)
        Me.Panel1.Controls.Add(Me.Button36H)
        Me.Panel1.Controls.Add(Me.Button30H)
        Me.Panel1.Controls.Add(Me.Button24H)
        Me.Panel1.Controls.Add(Me.Button18H)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(666, 29)
        Me.Panel1.TabIndex = 7
        '
        'Button_mail17
        '
        Me.Button_mail17.Image = CType(resources.GetObject("Button_mail17.Image"), System.Drawing.Image)
        Me.Button_mail17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail17.Location = New System.Drawing.Point(609, 3)
        Me.Button_mail17.Name = "Button_mail17"
        Me.Button_mail17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail17.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail17.TabIndex = 32
        Me.Button_mail17.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail17.UseVisualStyleBackColor = True
        '
        'actualisation34
        '
        Me.actualisation34.Image = CType(resources.GetObject("actualisation34.Image"), System.Drawing.Image)
        Me.actualisation34.Location = New System.Drawing.Point(639, 3)
        Me.actualisation34.Name = "actualisation34"
        Me.actualisation34.Size = New System.Drawing.Size(24, 23)
        Me.actualisation34.TabIndex = 29
        Me.actualisation34.UseVisualStyleBackColor = True
        '
        'Aide0
        '
        Me.Aide0.BackColor = System.Drawing.Color.White
        Me.Aide0.Cursor = System.Windows.Forms.Cursors.Help
        Me.Aide0.Image = CType(resources.GetObject("Aide0.Image"), System.Drawing.Image)
        Me.Aide0.Location = New System.Drawing.Point(586, 6)
        Me.Aide0.Name = "Aide0"
        Me.Aide0.Size = New System.Drawing.Size(17, 17)
        Me.Aide0.TabIndex = 69
        Me.Aide0.TabStop = False
        '
        'heureH
        '
        Me.heureH.AutoSize = True
        Me.heureH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.heureH.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.heureH.Location = New System.Drawing.Point(447, 8)
        Me.heureH.Name = "heureH"
        Me.heureH.Size = New System.Drawing.Size(37, 13)
        Me.heureH.TabIndex = 9
        Me.heureH.Text = "+12H"
        '
        'Button12h
        '
        Me.Button12h.Location = New System.Drawing.Point(3, 3)
        Me.Button12h.Name = "Button12h"
        Me.Button12h.Size = New System.Drawing.Size(43, 23)
        Me.Button12h.TabIndex = 0
        Me.Button12h.Text = "+12H"
        Me.Button12h.UseVisualStyleBackColor = True
        '
        'Label_previsionspour
        '
        Me.Label_previsionspour.AutoSize = True
        Me.Label_previsionspour.Location = New System.Drawing.Point(368, 8)
        Me.Label_previsionspour.Name = "Label_previsionspour"
        Me.Label_previsionspour.Size = New System.Drawing.Size(82, 13)
        Me.Label_previsionspour.TabIndex = 9
        Me.Label_previsionspour.Text = "Prévisions pour:"
        '
        'Button48H
        '
        Me.Button48H.Location = New System.Drawing.Point(297, 3)
        Me.Button48H.Name = "Button48H"
        Me.Button48H.Size = New System.Drawing.Size(43, 23)
        Me.Button48H.TabIndex = 2
        Me.Button48H.Text = "+48H"
        Me.Button48H.UseVisualStyleBackColor = True
        '
        'Button42H
        '
        Me.Button42H.Location = New System.Drawing.Point(248, 3)
        Me.Button42H.Name = "Button42H"
        Me.Button42H.Size = New System.Drawing.Size(43, 23)
        Me.Button42H.TabIndex = 3
        Me.Button42H.Text = "+42H"
        Me.Button42H.UseVisualStyleBackColor = True
        '
        'Button36H
        '
        Me.Button36H.Location = New System.Drawing.Point(199, 3)
        Me.Button36H.Name = "Button36H"
        Me.Button36H.Size = New System.Drawing.Size(43, 23)
        Me.Button36H.TabIndex = 4
        Me.Button36H.Text = "+36H"
        Me.Button36H.UseVisualStyleBackColor = True
        '
        'Button30H
        '
        Me.Button30H.Location = New System.Drawing.Point(150, 3)
        Me.Button30H.Name = "Button30H"
        Me.Button30H.Size = New System.Drawing.Size(43, 23)
        Me.Button30H.TabIndex = 5
        Me.Button30H.Text = "+30H"
        Me.Button30H.UseVisualStyleBackColor = True
        '
        'Button24H
        '
        Me.Button24H.Location = New System.Drawing.Point(101, 3)
        Me.Button24H.Name = "Button24H"
        Me.Button24H.Size = New System.Drawing.Size(43, 23)
        Me.Button24H.TabIndex = 6
        Me.Button24H.Text = "+24H"
        Me.Button24H.UseVisualStyleBackColor = True
        '
        'Button18H
        '
        Me.Button18H.Location = New System.Drawing.Point(52, 3)
        Me.Button18H.Name = "Button18H"
        Me.Button18H.Size = New System.Drawing.Size(43, 23)
        Me.Button18H.TabIndex = 1
        Me.Button18H.Text = "+18H"
        Me.Button18H.UseVisualStyleBackColor = True
        '
        'Button_mail3
        '
        Me.Button_mail3.Image = CType(resources.GetObject("Button_mail3.Image"), System.Drawing.Image)
        Me.Button_mail3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail3.Location = New System.Drawing.Point(1336, 5)
        Me.Button_mail3.Name = "Button_mail3"
        Me.Button_mail3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail3.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail3.TabIndex = 27
        Me.Button_mail3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail3.UseVisualStyleBackColor = True
        Me.Button_mail3.Visible = False
        '
        'Button_mail2
        '
        Me.Button_mail2.Image = CType(resources.GetObject("Button_mail2.Image"), System.Drawing.Image)
        Me.Button_mail2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail2.Location = New System.Drawing.Point(641, 5)
        Me.Button_mail2.Name = "Button_mail2"
        Me.Button_mail2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail2.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail2.TabIndex = 26
        Me.Button_mail2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail2.UseVisualStyleBackColor = True
        '
        'texteweb2
        '
        Me.texteweb2.AutoSize = True
        Me.texteweb2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texteweb2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.texteweb2.Location = New System.Drawing.Point(10, 10)
        Me.texteweb2.Name = "texteweb2"
        Me.texteweb2.Size = New System.Drawing.Size(426, 13)
        Me.texteweb2.TabIndex = 21
        Me.texteweb2.Text = "> Carte de prévision générale de phénomènes atmosphériques dangereux."
        '
        'texteweb3
        '
        Me.texteweb3.AutoSize = True
        Me.texteweb3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texteweb3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.texteweb3.Location = New System.Drawing.Point(704, 10)
        Me.texteweb3.Name = "texteweb3"
        Me.texteweb3.Size = New System.Drawing.Size(427, 13)
        Me.texteweb3.TabIndex = 20
        Me.texteweb3.Text = "> Cartes de prévisions du risque d'orage, de tornade et de chute de grêle."
        '
        'ProgressBar3
        '
        Me.ProgressBar3.Location = New System.Drawing.Point(1269, 693)
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Size = New System.Drawing.Size(100, 23)
        Me.ProgressBar3.TabIndex = 16
        Me.ProgressBar3.UseWaitCursor = True
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(575, 693)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(100, 23)
        Me.ProgressBar2.TabIndex = 15
        Me.ProgressBar2.UseWaitCursor = True
        '
        'actualisation3
        '
        Me.actualisation3.Image = CType(resources.GetObject("actualisation3.Image"), System.Drawing.Image)
        Me.actualisation3.Location = New System.Drawing.Point(1366, 5)
        Me.actualisation3.Name = "actualisation3"
        Me.actualisation3.Size = New System.Drawing.Size(24, 23)
        Me.actualisation3.TabIndex = 14
        Me.actualisation3.UseVisualStyleBackColor = True
        Me.actualisation3.Visible = False
        '
        'actualisation2
        '
        Me.actualisation2.Image = CType(resources.GetObject("actualisation2.Image"), System.Drawing.Image)
        Me.actualisation2.Location = New System.Drawing.Point(671, 5)
        Me.actualisation2.Name = "actualisation2"
        Me.actualisation2.Size = New System.Drawing.Size(24, 23)
        Me.actualisation2.TabIndex = 13
        Me.actualisation2.UseVisualStyleBackColor = True
        '
        'WebBrowser3
        '
        Me.WebBrowser3.Location = New System.Drawing.Point(697, 34)
        Me.WebBrowser3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser3.Name = "WebBrowser3"
        Me.WebBrowser3.ScrollBarsEnabled = False
        Me.WebBrowser3.Size = New System.Drawing.Size(693, 685)
        Me.WebBrowser3.TabIndex = 2
        Me.WebBrowser3.Url = New System.Uri("", System.UriKind.Relative)
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Location = New System.Drawing.Point(3, 34)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.ScriptErrorsSuppressed = True
        Me.WebBrowser2.Size = New System.Drawing.Size(693, 685)
        Me.WebBrowser2.TabIndex = 1
        Me.WebBrowser2.Url = New System.Uri("http://meteoalerte.com/france/france.gif?1243239615", System.UriKind.Absolute)
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.Button_mail5)
        Me.TabPage3.Controls.Add(Me.Button_mail4)
        Me.TabPage3.Controls.Add(Me.ProgressBar5)
        Me.TabPage3.Controls.Add(Me.ProgressBar4)
        Me.TabPage3.Controls.Add(Me.texteweb5)
        Me.TabPage3.Controls.Add(Me.texteweb4)
        Me.TabPage3.Controls.Add(Me.actualisation5)
        Me.TabPage3.Controls.Add(Me.actualisation4)
        Me.TabPage3.Controls.Add(Me.WebBrowser5)
        Me.TabPage3.Controls.Add(Me.WebBrowser4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1393, 722)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Détection des foyers orageux FR/EU"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button_mail5
        '
        Me.Button_mail5.Image = CType(resources.GetObject("Button_mail5.Image"), System.Drawing.Image)
        Me.Button_mail5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail5.Location = New System.Drawing.Point(1336, 5)
        Me.Button_mail5.Name = "Button_mail5"
        Me.Button_mail5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail5.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail5.TabIndex = 28
        Me.Button_mail5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail5.UseVisualStyleBackColor = True
        '
        'Button_mail4
        '
        Me.Button_mail4.Image = CType(resources.GetObject("Button_mail4.Image"), System.Drawing.Image)
        Me.Button_mail4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail4.Location = New System.Drawing.Point(641, 5)
        Me.Button_mail4.Name = "Button_mail4"
        Me.Button_mail4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail4.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail4.TabIndex = 27
        Me.Button_mail4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail4.UseVisualStyleBackColor = True
        '
        'ProgressBar5
        '
        Me.ProgressBar5.Location = New System.Drawing.Point(1269, 693)
        Me.ProgressBar5.Name = "ProgressBar5"
        Me.ProgressBar5.Size = New System.Drawing.Size(100, 23)
        Me.ProgressBar5.TabIndex = 19
        Me.ProgressBar5.UseWaitCursor = True
        '
        'ProgressBar4
        '
        Me.ProgressBar4.Location = New System.Drawing.Point(575, 693)
        Me.ProgressBar4.Name = "ProgressBar4"
        Me.ProgressBar4.Size = New System.Drawing.Size(100, 23)
        Me.ProgressBar4.TabIndex = 18
        Me.ProgressBar4.UseWaitCursor = True
        '
        'texteweb5
        '
        Me.texteweb5.AutoSize = True
        Me.texteweb5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texteweb5.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.texteweb5.Location = New System.Drawing.Point(704, 10)
        Me.texteweb5.Name = "texteweb5"
        Me.texteweb5.Size = New System.Drawing.Size(534, 13)
        Me.texteweb5.TabIndex = 17
        Me.texteweb5.Text = "> Animation de localisation des foyers orageux en Europe au cours des 15 dernière" & _
            "s minutes."
        '
        'texteweb4
        '
        Me.texteweb4.AutoSize = True
        Me.texteweb4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texteweb4.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.texteweb4.Location = New System.Drawing.Point(10, 10)
        Me.texteweb4.Name = "texteweb4"
        Me.texteweb4.Size = New System.Drawing.Size(310, 13)
        Me.texteweb4.TabIndex = 16
        Me.texteweb4.Text = "> Carte de localisation des foyers orageux en France."
        '
        'actualisation5
        '
        Me.actualisation5.Image = CType(resources.GetObject("actualisation5.Image"), System.Drawing.Image)
        Me.actualisation5.Location = New System.Drawing.Point(1366, 5)
        Me.actualisation5.Name = "actualisation5"
        Me.actualisation5.Size = New System.Drawing.Size(24, 23)
        Me.actualisation5.TabIndex = 15
        Me.actualisation5.UseVisualStyleBackColor = True
        '
        'actualisation4
        '
        Me.actualisation4.Image = CType(resources.GetObject("actualisation4.Image"), System.Drawing.Image)
        Me.actualisation4.Location = New System.Drawing.Point(671, 5)
        Me.actualisation4.Name = "actualisation4"
        Me.actualisation4.Size = New System.Drawing.Size(24, 23)
        Me.actualisation4.TabIndex = 14
        Me.actualisation4.UseVisualStyleBackColor = True
        '
        'WebBrowser5
        '
        Me.WebBrowser5.Location = New System.Drawing.Point(697, 34)
        Me.WebBrowser5.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser5.Name = "WebBrowser5"
        Me.WebBrowser5.ScriptErrorsSuppressed = True
        Me.WebBrowser5.ScrollBarsEnabled = False
        Me.WebBrowser5.Size = New System.Drawing.Size(693, 685)
        Me.WebBrowser5.TabIndex = 3
        Me.WebBrowser5.Url = New System.Uri("http://www.meteorage.fr/euclid/euclid_last_lightnings.gif", System.UriKind.Absolute)
        '
        'WebBrowser4
        '
        Me.WebBrowser4.Location = New System.Drawing.Point(3, 34)
        Me.WebBrowser4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser4.Name = "WebBrowser4"
        Me.WebBrowser4.ScriptErrorsSuppressed = True
        Me.WebBrowser4.ScrollBarsEnabled = False
    End Sub

End Class
