Partial Class fenetre1
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fenetre1))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.direction_vent = New System.Windows.Forms.PictureBox()
        Me.precipitation_resultat = New System.Windows.Forms.Label()
        Me.rosée_resultat = New System.Windows.Forms.Label()
        Me.indiceUV_resultat = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.visibilité_resultat = New System.Windows.Forms.Label()
        Me.observation_heure = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.température_resentie_résultat = New System.Windows.Forms.Label()
        Me.levée_couché = New System.Windows.Forms.PictureBox()
        Me.Changer_ville = New System.Windows.Forms.ComboBox()
        Me.Conditions_actuelles = New System.Windows.Forms.Label()
        Me.couché_texte = New System.Windows.Forms.Label()
        Me.levée_texte = New System.Windows.Forms.Label()
        Me.pression_resultat = New System.Windows.Forms.Label()
        Me.vent_vitesse_resultat = New System.Windows.Forms.Label()
        Me.à_heure = New System.Windows.Forms.Label()
        Me.TEMPORAIRE = New System.Windows.Forms.Label()
        Me.Icone_météo = New System.Windows.Forms.PictureBox()
        Me.logo_pression = New System.Windows.Forms.PictureBox()
        Me.vent_texte = New System.Windows.Forms.Label()
        Me.pression_texte = New System.Windows.Forms.Label()
        Me.ressentie_texte = New System.Windows.Forms.Label()
        Me.rosée_texte = New System.Windows.Forms.Label()
        Me.humidité_resultat = New System.Windows.Forms.Label()
        Me.humidité_texte = New System.Windows.Forms.Label()
        Me.visibilité_texte = New System.Windows.Forms.Label()
        Me.vent_direction_resultat = New System.Windows.Forms.Label()
        Me.pression_etat_resultat = New System.Windows.Forms.Label()
        Me.Temperature_texte = New System.Windows.Forms.Label()
        Me.Location_texte = New System.Windows.Forms.Label()
        Me.texte_nouveau1 = New System.Windows.Forms.Label()
        Me.resultat_verification_maj = New System.Windows.Forms.Label()
        Me.saviez_vous = New System.Windows.Forms.Label()
        Me.Actualites = New System.Windows.Forms.Label()
        Me.resultat_verification_update = New System.Windows.Forms.Label()
        Me.afficher_site_internet = New System.Windows.Forms.PictureBox()
        Me.resultat_message_infos = New System.Windows.Forms.Label()
        Me.resultat_message_alerte = New System.Windows.Forms.Label()
        Me.avis = New System.Windows.Forms.TextBox()
        Me.rétablir = New System.Windows.Forms.Button()
        Me.afficher_recherche_maj = New System.Windows.Forms.PictureBox()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.bouton_passage_en_ligne = New System.Windows.Forms.Button()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.afficher_suite_article = New System.Windows.Forms.PictureBox()
        Me.afficher_prévisions_jour = New System.Windows.Forms.PictureBox()
        Me.afficher_prévisions_demain = New System.Windows.Forms.PictureBox()
        Me.pubs_accueil = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.cartemeteo_accueil = New System.Windows.Forms.PictureBox()
        Me.envoyer = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button_mail1 = New System.Windows.Forms.Button()
        Me.Revenir_carte_vigilance = New System.Windows.Forms.Button()
        Me.webtexte1 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.actualisation1 = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.voir_rapport2 = New System.Windows.Forms.Button()
        Me.Voir_rapport1 = New System.Windows.Forms.Button()
        Me.actualisation32 = New System.Windows.Forms.Button()
        Me.Button_mail32 = New System.Windows.Forms.Button()
        Me.Webbrowser_image_1 = New System.Windows.Forms.PictureBox()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.actualisation33 = New System.Windows.Forms.Button()
        Me.Button_mail33 = New System.Windows.Forms.Button()
        Me.Webbrowser_image_2 = New System.Windows.Forms.PictureBox()
        Me.Webbrowser_image_3 = New System.Windows.Forms.PictureBox()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.Copyright1 = New System.Windows.Forms.Label()
        Me.WebBrowser14 = New System.Windows.Forms.WebBrowser()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button_mail17 = New System.Windows.Forms.Button()
        Me.actualisation34 = New System.Windows.Forms.Button()
        Me.Aide0 = New System.Windows.Forms.PictureBox()
        Me.heureH = New System.Windows.Forms.Label()
        Me.Button12h = New System.Windows.Forms.Button()
        Me.Label_previsionspour = New System.Windows.Forms.Label()
        Me.Button48H = New System.Windows.Forms.Button()
        Me.Button42H = New System.Windows.Forms.Button()
        Me.Button36H = New System.Windows.Forms.Button()
        Me.Button30H = New System.Windows.Forms.Button()
        Me.Button24H = New System.Windows.Forms.Button()
        Me.Button18H = New System.Windows.Forms.Button()
        Me.Button_mail3 = New System.Windows.Forms.Button()
        Me.Button_mail2 = New System.Windows.Forms.Button()
        Me.texteweb2 = New System.Windows.Forms.Label()
        Me.texteweb3 = New System.Windows.Forms.Label()
        Me.ProgressBar3 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.actualisation3 = New System.Windows.Forms.Button()
        Me.actualisation2 = New System.Windows.Forms.Button()
        Me.WebBrowser3 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button_mail5 = New System.Windows.Forms.Button()
        Me.Button_mail4 = New System.Windows.Forms.Button()
        Me.ProgressBar5 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar4 = New System.Windows.Forms.ProgressBar()
        Me.texteweb5 = New System.Windows.Forms.Label()
        Me.texteweb4 = New System.Windows.Forms.Label()
        Me.actualisation5 = New System.Windows.Forms.Button()
        Me.actualisation4 = New System.Windows.Forms.Button()
        Me.WebBrowser5 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser4 = New System.Windows.Forms.WebBrowser()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Aide2 = New System.Windows.Forms.PictureBox()
        Me.Aide1 = New System.Windows.Forms.PictureBox()
        Me.Button_mail7 = New System.Windows.Forms.Button()
        Me.Button_mail6 = New System.Windows.Forms.Button()
        Me.ProgressBar7 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar6 = New System.Windows.Forms.ProgressBar()
        Me.texteweb7 = New System.Windows.Forms.Label()
        Me.texteweb6 = New System.Windows.Forms.Label()
        Me.actualisation7 = New System.Windows.Forms.Button()
        Me.actualisation6 = New System.Windows.Forms.Button()
        Me.WebBrowser7 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser6 = New System.Windows.Forms.WebBrowser()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.ProgressBar8 = New System.Windows.Forms.ProgressBar()
        Me.Aide3 = New System.Windows.Forms.PictureBox()
        Me.TabControl4 = New System.Windows.Forms.TabControl()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.WebBrowser8 = New System.Windows.Forms.WebBrowser()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.WebBrowser81 = New System.Windows.Forms.WebBrowser()
        Me.Aide4 = New System.Windows.Forms.PictureBox()
        Me.Control_animation2 = New System.Windows.Forms.Button()
        Me.Control_animation1 = New System.Windows.Forms.Button()
        Me.Button_mail9 = New System.Windows.Forms.Button()
        Me.Button_mail8 = New System.Windows.Forms.Button()
        Me.ProgressBar9 = New System.Windows.Forms.ProgressBar()
        Me.texteweb9 = New System.Windows.Forms.Label()
        Me.texteweb8 = New System.Windows.Forms.Label()
        Me.actualisation9 = New System.Windows.Forms.Button()
        Me.actualisation8 = New System.Windows.Forms.Button()
        Me.TabControl5 = New System.Windows.Forms.TabControl()
        Me.TabPage17 = New System.Windows.Forms.TabPage()
        Me.WebBrowser9 = New System.Windows.Forms.WebBrowser()
        Me.TabPage18 = New System.Windows.Forms.TabPage()
        Me.WebBrowser91 = New System.Windows.Forms.WebBrowser()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.ProgressBar10 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar11 = New System.Windows.Forms.ProgressBar()
        Me.TabControl6 = New System.Windows.Forms.TabControl()
        Me.TabPage19 = New System.Windows.Forms.TabPage()
        Me.WebBrowser10 = New System.Windows.Forms.WebBrowser()
        Me.TabPage20 = New System.Windows.Forms.TabPage()
        Me.WebBrowser101 = New System.Windows.Forms.WebBrowser()
        Me.Control_fixe2 = New System.Windows.Forms.Button()
        Me.Control_fixe1 = New System.Windows.Forms.Button()
        Me.Button_mail11 = New System.Windows.Forms.Button()
        Me.Button_mail10 = New System.Windows.Forms.Button()
        Me.webtexte11 = New System.Windows.Forms.Label()
        Me.webtexte10 = New System.Windows.Forms.Label()
        Me.actualisation11 = New System.Windows.Forms.Button()
        Me.actualisation10 = New System.Windows.Forms.Button()
        Me.TabControl7 = New System.Windows.Forms.TabControl()
        Me.TabPage21 = New System.Windows.Forms.TabPage()
        Me.WebBrowser11 = New System.Windows.Forms.WebBrowser()
        Me.TabPage22 = New System.Windows.Forms.TabPage()
        Me.WebBrowser111 = New System.Windows.Forms.WebBrowser()
        Me.TabPage31 = New System.Windows.Forms.TabPage()
        Me.WebBrowser112 = New System.Windows.Forms.WebBrowser()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Control_animation3 = New System.Windows.Forms.Button()
        Me.Button_mail13 = New System.Windows.Forms.Button()
        Me.Button_mail12 = New System.Windows.Forms.Button()
        Me.webtexte13 = New System.Windows.Forms.Label()
        Me.webtexte12 = New System.Windows.Forms.Label()
        Me.ProgressBar13 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar12 = New System.Windows.Forms.ProgressBar()
        Me.actualisation13 = New System.Windows.Forms.Button()
        Me.actualisation12 = New System.Windows.Forms.Button()
        Me.TabControl8 = New System.Windows.Forms.TabControl()
        Me.TabPage23 = New System.Windows.Forms.TabPage()
        Me.WebBrowser13 = New System.Windows.Forms.WebBrowser()
        Me.TabPage24 = New System.Windows.Forms.TabPage()
        Me.WebBrowser131 = New System.Windows.Forms.WebBrowser()
        Me.TabControl10 = New System.Windows.Forms.TabControl()
        Me.TabPage29 = New System.Windows.Forms.TabPage()
        Me.WebBrowser12 = New System.Windows.Forms.WebBrowser()
        Me.TabPage30 = New System.Windows.Forms.TabPage()
        Me.WebBrowser121 = New System.Windows.Forms.WebBrowser()
        Me.TabPage25 = New System.Windows.Forms.TabPage()
        Me.TabControl9 = New System.Windows.Forms.TabControl()
        Me.TabPage32 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.actualisation19 = New System.Windows.Forms.Button()
        Me.Button_mail18 = New System.Windows.Forms.Button()
        Me.WebBrowser19 = New System.Windows.Forms.WebBrowser()
        Me.TabPage26 = New System.Windows.Forms.TabPage()
        Me.ProgressBar15 = New System.Windows.Forms.ProgressBar()
        Me.actualisation15 = New System.Windows.Forms.Button()
        Me.Button_mail14 = New System.Windows.Forms.Button()
        Me.Aide5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_explication_relevé_au_sol = New System.Windows.Forms.PictureBox()
        Me.WebBrowser15 = New System.Windows.Forms.WebBrowser()
        Me.TabPage27 = New System.Windows.Forms.TabPage()
        Me.ProgressBar16 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar17 = New System.Windows.Forms.ProgressBar()
        Me.WebBrowser17 = New System.Windows.Forms.WebBrowser()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Aide7 = New System.Windows.Forms.PictureBox()
        Me.Button_mail15 = New System.Windows.Forms.Button()
        Me.radiosondage_nom_ville = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Radiosondage_trappes = New System.Windows.Forms.Button()
        Me.Radiosondage_ajaccio = New System.Windows.Forms.Button()
        Me.Radiosondage_nimes = New System.Windows.Forms.Button()
        Me.Radiosondage_nancy = New System.Windows.Forms.Button()
        Me.Radiosondage_brest = New System.Windows.Forms.Button()
        Me.actualisation16 = New System.Windows.Forms.Button()
        Me.Radiosondage_bordeaux = New System.Windows.Forms.Button()
        Me.WebBrowser16 = New System.Windows.Forms.WebBrowser()
        Me.TabPage28 = New System.Windows.Forms.TabPage()
        Me.ProgressBar18 = New System.Windows.Forms.ProgressBar()
        Me.WebBrowser18 = New System.Windows.Forms.WebBrowser()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.analyse_type = New System.Windows.Forms.Label()
        Me.Analyse_altitude = New System.Windows.Forms.Label()
        Me.Button_mail16 = New System.Windows.Forms.Button()
        Me.Analyse_250 = New System.Windows.Forms.Button()
        Me.Analyse_500 = New System.Windows.Forms.Button()
        Me.Analyse_850_2 = New System.Windows.Forms.Button()
        Me.Analyse_850_1 = New System.Windows.Forms.Button()
        Me.actualisation18 = New System.Windows.Forms.Button()
        Me.Aide6 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.texte_reactualisation_manuel = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.previsions = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Observations = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FichierToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccueilZENRETIXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RéactualiserLesDonnéesTéléchargéesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasserEnModeEnLigneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImprimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuitterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlerterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnvoyerUnMailToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DepuisLaMessagerieParDéfautToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.DepuisHotmailInternetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DepuisOfficeOutlookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DepuisWindowsLiveMailToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnvoyerUnMessageInstantanéeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DepuisWindowsLiveMessengerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.EditerUnRapportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DepuisWordPadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AvecDocumentTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DepuisOfficeWordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AvecDocumentTypeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.NousInformerDeLaFormationDunPhénomèneDangereuxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutilsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RechercherUneCarteRoutièreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZENRETIXSmartNavigatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZENRETIXStormCalcToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator()
        Me.RechercherDesMisesÀJourToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.ZENRETIXTotalCareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReporterUnBugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AffichageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BarreDoutilsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HorlogeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.InformationsDaffichageTemporaireToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator()
        Me.PersonnalisationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsAvancéesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AideToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImprimerLesLégendesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.IntroductionTourToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LesApplicationsCachéesParLesDéveloppeursToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditeurDeRapportALPHAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.FaitesUnDonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.ÀProposDeCeLogicielToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LicenceProduitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnvoyerVotreAvisSurLapplicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnvoyerUnFeedbackÀProposDeLapplicationBETAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisiterNotreSiteWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccueilToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RéatualiserToutesLesPagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrévenirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnvoyerUnMailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DepuisLaMessagerieParDéfautToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.DepuisHotmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DepuisOutlookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DepuisWindowsLiveMailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditerUnRapportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.NousInformerDeLaFormationDunOrageEtPasserUneInfobulleToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AffichagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BarreDoutilsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HorlogeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.InformationsDaffichagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutilsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RechercherLesMisesÀJourDisponiblesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReporterUnBugToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsAvancéesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConsulterLaideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TourIntroductionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ÀProposDeCeLogicielToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConsulterNotreSiteWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.AucuneCarteConsultéeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.temps_affichage_heure = New System.Windows.Forms.Timer(Me.components)
        Me.heure = New System.Windows.Forms.Label()
        Me.heure_picture = New System.Windows.Forms.PictureBox()
        Me.temps_début_actualisation = New System.Windows.Forms.Timer(Me.components)
        Me.temps_fin_actualisation = New System.Windows.Forms.Timer(Me.components)
        Me.texte_reactualisation_automatique = New System.Windows.Forms.Label()
        Me.miseajour_auto = New System.Windows.Forms.PictureBox()
        Me.miseajour_manuel = New System.Windows.Forms.PictureBox()
        Me.temps_affichage_infobulle = New System.Windows.Forms.Timer(Me.components)
        Me.temps_affichage_infobulle_rappel = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MettreÀJourLapplicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator_update = New System.Windows.Forms.ToolStripSeparator()
        Me.AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AfficherLeDernierAvisDalertePubliéToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NousInformerDeLaFormationDunOrageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ÀQuoiSertCeMenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÀProposToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuitterLapplicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.temps_maj_infobulle_statut = New System.Windows.Forms.Timer(Me.components)
        Me.temps_maj_infobulle_statut_maj = New System.Windows.Forms.Timer(Me.components)
        Me.Introduction_Tour_Start = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton_Accueil = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_Réactualiserlesdonnéestéléchargées = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_Dernièrecarteconsultée = New System.Windows.Forms.ToolStripDropDownButton()
        Me.AucuneCarteConsultéeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_alerte = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_Alerterparmail = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_ZENRETIX_maps = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_Editerunrapport = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_Reporterunbug = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_Aide = New System.Windows.Forms.ToolStripButton()
        Me.Vérification_arrêt_incorrect = New System.Windows.Forms.Timer(Me.components)
        Me.Gestion_arrêt_incorrect = New System.Windows.Forms.Timer(Me.components)
        Me.Vérification_licence_produit = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1_alerte = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2_alerte = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3_alerte_global = New System.Windows.Forms.Timer(Me.components)
        Me.Icônes_temps = New System.Windows.Forms.ImageList(Me.components)
        Me.Icônes_pression = New System.Windows.Forms.ImageList(Me.components)
        Me.Icônes_vent = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip_explication = New System.Windows.Forms.ToolTip(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.TabControl1.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.direction_vent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.levée_couché, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Icone_météo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.logo_pression, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afficher_site_internet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afficher_recherche_maj, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afficher_suite_article, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afficher_prévisions_jour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afficher_prévisions_demain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pubs_accueil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cartemeteo_accueil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        CType(Me.Webbrowser_image_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage15.SuspendLayout()
        CType(Me.Webbrowser_image_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Webbrowser_image_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage13.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Aide0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.Aide2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Aide1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.Aide3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl4.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        CType(Me.Aide4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl5.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabControl6.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.TabControl7.SuspendLayout()
        Me.TabPage21.SuspendLayout()
        Me.TabPage22.SuspendLayout()
        Me.TabPage31.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabControl8.SuspendLayout()
        Me.TabPage23.SuspendLayout()
        Me.TabPage24.SuspendLayout()
        Me.TabControl10.SuspendLayout()
        Me.TabPage29.SuspendLayout()
        Me.TabPage30.SuspendLayout()
        Me.TabPage25.SuspendLayout()
        Me.TabControl9.SuspendLayout()
        Me.TabPage32.SuspendLayout()
        Me.TabPage26.SuspendLayout()
        CType(Me.Aide5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_explication_relevé_au_sol, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage27.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.Aide7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage28.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.Aide6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.heure_picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.miseajour_auto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.miseajour_manuel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenu1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage25)
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(11, 74)
        Me.TabControl1.MaximumSize = New System.Drawing.Size(1401, 748)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1401, 748)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage10
        '
        Me.TabPage10.AutoScroll = True
        Me.TabPage10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.TabPage10.Controls.Add(Me.PictureBox21)
        Me.TabPage10.Controls.Add(Me.PictureBox22)
        Me.TabPage10.Controls.Add(Me.direction_vent)
        Me.TabPage10.Controls.Add(Me.precipitation_resultat)
        Me.TabPage10.Controls.Add(Me.rosée_resultat)
        Me.TabPage10.Controls.Add(Me.indiceUV_resultat)
        Me.TabPage10.Controls.Add(Me.Label3)
        Me.TabPage10.Controls.Add(Me.Label2)
        Me.TabPage10.Controls.Add(Me.visibilité_resultat)
        Me.TabPage10.Controls.Add(Me.observation_heure)
        Me.TabPage10.Controls.Add(Me.Button1)
        Me.TabPage10.Controls.Add(Me.température_resentie_résultat)
        Me.TabPage10.Controls.Add(Me.levée_couché)
        Me.TabPage10.Controls.Add(Me.Changer_ville)
        Me.TabPage10.Controls.Add(Me.Conditions_actuelles)
        Me.TabPage10.Controls.Add(Me.couché_texte)
        Me.TabPage10.Controls.Add(Me.levée_texte)
        Me.TabPage10.Controls.Add(Me.pression_resultat)
        Me.TabPage10.Controls.Add(Me.vent_vitesse_resultat)
        Me.TabPage10.Controls.Add(Me.à_heure)
        Me.TabPage10.Controls.Add(Me.TEMPORAIRE)
        Me.TabPage10.Controls.Add(Me.Icone_météo)
        Me.TabPage10.Controls.Add(Me.logo_pression)
        Me.TabPage10.Controls.Add(Me.vent_texte)
        Me.TabPage10.Controls.Add(Me.pression_texte)
        Me.TabPage10.Controls.Add(Me.ressentie_texte)
        Me.TabPage10.Controls.Add(Me.rosée_texte)
        Me.TabPage10.Controls.Add(Me.humidité_resultat)
        Me.TabPage10.Controls.Add(Me.humidité_texte)
        Me.TabPage10.Controls.Add(Me.visibilité_texte)
        Me.TabPage10.Controls.Add(Me.vent_direction_resultat)
        Me.TabPage10.Controls.Add(Me.pression_etat_resultat)
        Me.TabPage10.Controls.Add(Me.Temperature_texte)
        Me.TabPage10.Controls.Add(Me.Location_texte)
        Me.TabPage10.Controls.Add(Me.texte_nouveau1)
        Me.TabPage10.Controls.Add(Me.resultat_verification_maj)
        Me.TabPage10.Controls.Add(Me.saviez_vous)
        Me.TabPage10.Controls.Add(Me.Actualites)
        Me.TabPage10.Controls.Add(Me.resultat_verification_update)
        Me.TabPage10.Controls.Add(Me.afficher_site_internet)
        Me.TabPage10.Controls.Add(Me.resultat_message_infos)
        Me.TabPage10.Controls.Add(Me.resultat_message_alerte)
        Me.TabPage10.Controls.Add(Me.avis)
        Me.TabPage10.Controls.Add(Me.rétablir)
        Me.TabPage10.Controls.Add(Me.afficher_recherche_maj)
        Me.TabPage10.Controls.Add(Me.TabControl2)
        Me.TabPage10.Controls.Add(Me.afficher_suite_article)
        Me.TabPage10.Controls.Add(Me.afficher_prévisions_jour)
        Me.TabPage10.Controls.Add(Me.afficher_prévisions_demain)
        Me.TabPage10.Controls.Add(Me.pubs_accueil)
        Me.TabPage10.Controls.Add(Me.PictureBox20)
        Me.TabPage10.Controls.Add(Me.PictureBox19)
        Me.TabPage10.Controls.Add(Me.PictureBox18)
        Me.TabPage10.Controls.Add(Me.PictureBox17)
        Me.TabPage10.Controls.Add(Me.PictureBox16)
        Me.TabPage10.Controls.Add(Me.PictureBox15)
        Me.TabPage10.Controls.Add(Me.cartemeteo_accueil)
        Me.TabPage10.Controls.Add(Me.envoyer)
        Me.TabPage10.Controls.Add(Me.PictureBox2)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(1393, 722)
        Me.TabPage10.TabIndex = 0
        Me.TabPage10.Text = "Accueil"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'PictureBox21
        '
        Me.PictureBox21.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(1232, 532)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(79, 13)
        Me.PictureBox21.TabIndex = 95
        Me.PictureBox21.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), System.Drawing.Image)
        Me.PictureBox22.Location = New System.Drawing.Point(1311, 532)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(79, 13)
        Me.PictureBox22.TabIndex = 94
        Me.PictureBox22.TabStop = False
        '
        'direction_vent
        '
        Me.direction_vent.BackColor = System.Drawing.Color.White
        Me.direction_vent.Image = CType(resources.GetObject("direction_vent.Image"), System.Drawing.Image)
        Me.direction_vent.Location = New System.Drawing.Point(352, 360)
        Me.direction_vent.Name = "direction_vent"
        Me.direction_vent.Size = New System.Drawing.Size(15, 15)
        Me.direction_vent.TabIndex = 93
        Me.direction_vent.TabStop = False
        Me.direction_vent.Tag = "PBX_PR"
        '
        'precipitation_resultat
        '
        Me.precipitation_resultat.AutoSize = True
        Me.precipitation_resultat.BackColor = System.Drawing.Color.White
        Me.precipitation_resultat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.precipitation_resultat.Location = New System.Drawing.Point(462, 394)
        Me.precipitation_resultat.Name = "precipitation_resultat"
        Me.precipitation_resultat.Size = New System.Drawing.Size(32, 13)
        Me.precipitation_resultat.TabIndex = 92
        Me.precipitation_resultat.Tag = "LBL_PRESS_TEND"
        Me.precipitation_resultat.Text = "ND2"
        Me.precipitation_resultat.Visible = False
        '
        'rosée_resultat
        '
        Me.rosée_resultat.BackColor = System.Drawing.Color.White
        Me.rosée_resultat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rosée_resultat.Location = New System.Drawing.Point(447, 330)
        Me.rosée_resultat.Name = "rosée_resultat"
        Me.rosée_resultat.Size = New System.Drawing.Size(34, 13)
        Me.rosée_resultat.TabIndex = 72
        Me.rosée_resultat.Tag = "LBL_DEW_POINT"
        Me.rosée_resultat.Text = "ND"
        Me.rosée_resultat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'indiceUV_resultat
        '
        Me.indiceUV_resultat.AutoSize = True
        Me.indiceUV_resultat.BackColor = System.Drawing.Color.White
        Me.indiceUV_resultat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indiceUV_resultat.Location = New System.Drawing.Point(403, 410)
        Me.indiceUV_resultat.Name = "indiceUV_resultat"
        Me.indiceUV_resultat.Size = New System.Drawing.Size(32, 13)
        Me.indiceUV_resultat.TabIndex = 91
        Me.indiceUV_resultat.Tag = "LBL_HUMIDITY"
        Me.indiceUV_resultat.Text = "ND2"
        Me.indiceUV_resultat.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label3.Location = New System.Drawing.Point(349, 410)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 89
        Me.Label3.Tag = "TXT_HUMIDITY"
        Me.Label3.Text = "Indice UV:" & Global.Microsoft.VisualBasic.ChrW(160)
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label2.Location = New System.Drawing.Point(348, 394)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(117, 13)
        Me.Label2.TabIndex = 88
        Me.Label2.Tag = "TXT_HUMIDITY"
        Me.Label2.Text = "Précip.  dernière heure:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Visible = False
        '
        'visibilité_resultat
        '
        Me.visibilité_resultat.AutoSize = True
        Me.visibilité_resultat.BackColor = System.Drawing.Color.White
        Me.visibilité_resultat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.visibilité_resultat.Location = New System.Drawing.Point(272, 410)
        Me.visibilité_resultat.Name = "visibilité_resultat"
        Me.visibilité_resultat.Size = New System.Drawing.Size(25, 13)
        Me.visibilité_resultat.TabIndex = 68
        Me.visibilité_resultat.Tag = "LBL_VISIBILITY"
        Me.visibilité_resultat.Text = "ND"
        '
        'observation_heure
        '
        Me.observation_heure.AutoSize = True
        Me.observation_heure.BackColor = System.Drawing.Color.White
        Me.observation_heure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.observation_heure.Location = New System.Drawing.Point(288, 265)
        Me.observation_heure.Name = "observation_heure"
        Me.observation_heure.Size = New System.Drawing.Size(39, 13)
        Me.observation_heure.TabIndex = 59
        Me.observation_heure.Tag = "LBL_TIME_OBS"
        Me.observation_heure.Text = "00:00"
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(464, 214)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(24, 23)
        Me.Button1.TabIndex = 87
        Me.Button1.UseVisualStyleBackColor = True
        '
        'température_resentie_résultat
        '
        Me.température_resentie_résultat.BackColor = System.Drawing.Color.White
        Me.température_resentie_résultat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.température_resentie_résultat.Location = New System.Drawing.Point(454, 315)
        Me.température_resentie_résultat.Name = "température_resentie_résultat"
        Me.température_resentie_résultat.Size = New System.Drawing.Size(34, 13)
        Me.température_resentie_résultat.TabIndex = 86
        Me.température_resentie_résultat.Tag = "LBL_CHILL"
        Me.température_resentie_résultat.Text = "ND"
        Me.température_resentie_résultat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'levée_couché
        '
        Me.levée_couché.BackColor = System.Drawing.Color.White
        Me.levée_couché.Image = CType(resources.GetObject("levée_couché.Image"), System.Drawing.Image)
        Me.levée_couché.Location = New System.Drawing.Point(74, 394)
        Me.levée_couché.Name = "levée_couché"
        Me.levée_couché.Size = New System.Drawing.Size(32, 29)
        Me.levée_couché.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.levée_couché.TabIndex = 84
        Me.levée_couché.TabStop = False
        Me.levée_couché.Tag = "PBX_PR"
        '
        'Changer_ville
        '
        Me.Changer_ville.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Changer_ville.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Changer_ville.FormattingEnabled = True
        Me.Changer_ville.Items.AddRange(New Object() {"Agen", "Ajaccio", "Amiens", "Aurillac", "Bastia", "Besançon", "Biarritz", "Bordeaux", "Bourges", "Brest", "Caen", "Châlons en Champagne", "Charleville Mézières", "Cherbourg", "Clermont Ferrand", "Dijon", "Grenoble", "La Rochelle", "Le Havre", "Lille", "Limoges", "Lyon", "Marseille", "Metz", "Montélimar", "Montpellier", "Mulhouse", "Nantes", "Nice", "Orléans", "Paris", "Perpignan", "Poitiers", "Rennes", "Rouen", "Strasbourg", "Toulouse", "Tours", "Troyes"})
        Me.Changer_ville.Location = New System.Drawing.Point(322, 215)
        Me.Changer_ville.Name = "Changer_ville"
        Me.Changer_ville.Size = New System.Drawing.Size(140, 21)
        Me.Changer_ville.Sorted = True
        Me.Changer_ville.TabIndex = 83
        Me.Changer_ville.TabStop = False
        '
        'Conditions_actuelles
        '
        Me.Conditions_actuelles.AutoSize = True
        Me.Conditions_actuelles.BackColor = System.Drawing.Color.Transparent
        Me.Conditions_actuelles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Conditions_actuelles.Location = New System.Drawing.Point(370, 299)
        Me.Conditions_actuelles.Name = "Conditions_actuelles"
        Me.Conditions_actuelles.Size = New System.Drawing.Size(0, 13)
        Me.Conditions_actuelles.TabIndex = 82
        Me.Conditions_actuelles.Tag = "LBL_CONDITIONS"
        Me.Conditions_actuelles.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'couché_texte
        '
        Me.couché_texte.AutoSize = True
        Me.couché_texte.BackColor = System.Drawing.Color.White
        Me.couché_texte.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.couché_texte.Location = New System.Drawing.Point(105, 410)
        Me.couché_texte.Name = "couché_texte"
        Me.couché_texte.Size = New System.Drawing.Size(25, 13)
        Me.couché_texte.TabIndex = 65
        Me.couché_texte.Tag = "LBL_SUNSET"
        Me.couché_texte.Text = "ND"
        '
        'levée_texte
        '
        Me.levée_texte.AutoSize = True
        Me.levée_texte.BackColor = System.Drawing.Color.White
        Me.levée_texte.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.levée_texte.Location = New System.Drawing.Point(105, 394)
        Me.levée_texte.Name = "levée_texte"
        Me.levée_texte.Size = New System.Drawing.Size(25, 13)
        Me.levée_texte.TabIndex = 64
        Me.levée_texte.Tag = "LBL_SUNRISE"
        Me.levée_texte.Text = "ND"
        '
        'pression_resultat
        '
        Me.pression_resultat.AutoSize = True
        Me.pression_resultat.BackColor = System.Drawing.Color.White
        Me.pression_resultat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pression_resultat.Location = New System.Drawing.Point(272, 378)
        Me.pression_resultat.Name = "pression_resultat"
        Me.pression_resultat.Size = New System.Drawing.Size(25, 13)
        Me.pression_resultat.TabIndex = 62
        Me.pression_resultat.Tag = "LBL_PRESSURE"
        Me.pression_resultat.Text = "ND"
        '
        'vent_vitesse_resultat
        '
        Me.vent_vitesse_resultat.AutoSize = True
        Me.vent_vitesse_resultat.BackColor = System.Drawing.Color.White
        Me.vent_vitesse_resultat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vent_vitesse_resultat.Location = New System.Drawing.Point(257, 362)
        Me.vent_vitesse_resultat.Name = "vent_vitesse_resultat"
        Me.vent_vitesse_resultat.Size = New System.Drawing.Size(25, 13)
        Me.vent_vitesse_resultat.TabIndex = 66
        Me.vent_vitesse_resultat.Tag = "LBL_WIND_SPD"
        Me.vent_vitesse_resultat.Text = "ND"
        '
        'à_heure
        '
        Me.à_heure.AutoSize = True
        Me.à_heure.BackColor = System.Drawing.Color.White
        Me.à_heure.Location = New System.Drawing.Point(225, 265)
        Me.à_heure.Name = "à_heure"
        Me.à_heure.Size = New System.Drawing.Size(67, 13)
        Me.à_heure.TabIndex = 81
        Me.à_heure.Text = "Mise à jour à"
        '
        'TEMPORAIRE
        '
        Me.TEMPORAIRE.AutoSize = True
        Me.TEMPORAIRE.Location = New System.Drawing.Point(66, 240)
        Me.TEMPORAIRE.Name = "TEMPORAIRE"
        Me.TEMPORAIRE.Size = New System.Drawing.Size(30, 13)
        Me.TEMPORAIRE.TabIndex = 80
        Me.TEMPORAIRE.Text = "temp"
        Me.TEMPORAIRE.Visible = False
        '
        'Icone_météo
        '
        Me.Icone_météo.BackColor = System.Drawing.Color.Transparent
        Me.Icone_météo.Image = CType(resources.GetObject("Icone_météo.Image"), System.Drawing.Image)
        Me.Icone_météo.Location = New System.Drawing.Point(67, 240)
        Me.Icone_météo.Name = "Icone_météo"
        Me.Icone_météo.Size = New System.Drawing.Size(150, 150)
        Me.Icone_météo.TabIndex = 79
        Me.Icone_météo.TabStop = False
        '
        'logo_pression
        '
        Me.logo_pression.BackColor = System.Drawing.Color.White
        Me.logo_pression.Image = CType(resources.GetObject("logo_pression.Image"), System.Drawing.Image)
        Me.logo_pression.Location = New System.Drawing.Point(352, 376)
        Me.logo_pression.Name = "logo_pression"
        Me.logo_pression.Size = New System.Drawing.Size(15, 15)
        Me.logo_pression.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.logo_pression.TabIndex = 77
        Me.logo_pression.TabStop = False
        Me.logo_pression.Tag = "PBX_PR"
        '
        'vent_texte
        '
        Me.vent_texte.AutoSize = True
        Me.vent_texte.BackColor = System.Drawing.Color.White
        Me.vent_texte.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.vent_texte.Location = New System.Drawing.Point(225, 362)
        Me.vent_texte.Name = "vent_texte"
        Me.vent_texte.Size = New System.Drawing.Size(38, 13)
        Me.vent_texte.TabIndex = 76
        Me.vent_texte.Tag = "TXT_WIND"
        Me.vent_texte.Text = "Vent :" & Global.Microsoft.VisualBasic.ChrW(160)
        Me.vent_texte.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pression_texte
        '
        Me.pression_texte.AutoSize = True
        Me.pression_texte.BackColor = System.Drawing.Color.White
        Me.pression_texte.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.pression_texte.Location = New System.Drawing.Point(225, 378)
        Me.pression_texte.Name = "pression_texte"
        Me.pression_texte.Size = New System.Drawing.Size(53, 13)
        Me.pression_texte.TabIndex = 75
        Me.pression_texte.Tag = "TXT_PRESSURE"
        Me.pression_texte.Text = "Pression:" & Global.Microsoft.VisualBasic.ChrW(160)
        Me.pression_texte.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ressentie_texte
        '
        Me.ressentie_texte.AutoSize = True
        Me.ressentie_texte.BackColor = System.Drawing.Color.White
        Me.ressentie_texte.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.ressentie_texte.Location = New System.Drawing.Point(370, 315)
        Me.ressentie_texte.Name = "ressentie_texte"
        Me.ressentie_texte.Size = New System.Drawing.Size(91, 13)
        Me.ressentie_texte.TabIndex = 74
        Me.ressentie_texte.Tag = "TXT_CHILL"
        Me.ressentie_texte.Text = "Temp. ressentie :" & Global.Microsoft.VisualBasic.ChrW(160)
        Me.ressentie_texte.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rosée_texte
        '
        Me.rosée_texte.AutoSize = True
        Me.rosée_texte.BackColor = System.Drawing.Color.White
        Me.rosée_texte.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.rosée_texte.Location = New System.Drawing.Point(370, 330)
        Me.rosée_texte.Name = "rosée_texte"
        Me.rosée_texte.Size = New System.Drawing.Size(84, 13)
        Me.rosée_texte.TabIndex = 73
        Me.rosée_texte.Tag = "TXT_DEW_POINT"
        Me.rosée_texte.Text = "Point de rosée :" & Global.Microsoft.VisualBasic.ChrW(160)
        Me.rosée_texte.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'humidité_resultat
        '
        Me.humidité_resultat.AutoSize = True
        Me.humidité_resultat.BackColor = System.Drawing.Color.White
        Me.humidité_resultat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.humidité_resultat.Location = New System.Drawing.Point(276, 394)
        Me.humidité_resultat.Name = "humidité_resultat"
        Me.humidité_resultat.Size = New System.Drawing.Size(25, 13)
        Me.humidité_resultat.TabIndex = 71
        Me.humidité_resultat.Tag = "LBL_HUMIDITY"
        Me.humidité_resultat.Text = "ND"
        '
        'humidité_texte
        '
        Me.humidité_texte.AutoSize = True
        Me.humidité_texte.BackColor = System.Drawing.Color.White
        Me.humidité_texte.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.humidité_texte.Location = New System.Drawing.Point(225, 394)
        Me.humidité_texte.Name = "humidité_texte"
        InitializeComponent_accueil_et_prévisions()
        InitializeComponent_foudre_et_satellites()
        InitializeComponent_altitude_et_menus()
        InitializeComponent_menus_et_minuteurs()
    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents avis As System.Windows.Forms.TextBox
    Friend WithEvents rétablir As System.Windows.Forms.Button
    Friend WithEvents afficher_recherche_maj As System.Windows.Forms.PictureBox
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents afficher_suite_article As System.Windows.Forms.PictureBox
    Friend WithEvents afficher_prévisions_jour As System.Windows.Forms.PictureBox
    Friend WithEvents afficher_prévisions_demain As System.Windows.Forms.PictureBox
    Friend WithEvents pubs_accueil As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents cartemeteo_accueil As System.Windows.Forms.PictureBox
    Friend WithEvents envoyer As System.Windows.Forms.Button
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents webtexte1 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents actualisation1 As System.Windows.Forms.Button
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Webbrowser_image_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Webbrowser_image_2 As System.Windows.Forms.PictureBox
    Friend WithEvents Webbrowser_image_3 As System.Windows.Forms.PictureBox
    Friend WithEvents texteweb2 As System.Windows.Forms.Label
    Friend WithEvents texteweb3 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar3 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents actualisation3 As System.Windows.Forms.Button
    Friend WithEvents actualisation2 As System.Windows.Forms.Button
    Friend WithEvents WebBrowser3 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents ProgressBar5 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar4 As System.Windows.Forms.ProgressBar
    Friend WithEvents texteweb5 As System.Windows.Forms.Label
    Friend WithEvents texteweb4 As System.Windows.Forms.Label
    Friend WithEvents actualisation5 As System.Windows.Forms.Button
    Friend WithEvents actualisation4 As System.Windows.Forms.Button
    Friend WithEvents WebBrowser5 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser4 As System.Windows.Forms.WebBrowser
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents ProgressBar7 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar6 As System.Windows.Forms.ProgressBar
    Friend WithEvents texteweb7 As System.Windows.Forms.Label
    Friend WithEvents texteweb6 As System.Windows.Forms.Label
    Friend WithEvents actualisation7 As System.Windows.Forms.Button
    Friend WithEvents actualisation6 As System.Windows.Forms.Button
    Friend WithEvents WebBrowser7 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser6 As System.Windows.Forms.WebBrowser
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents ProgressBar8 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar9 As System.Windows.Forms.ProgressBar
    Friend WithEvents texteweb9 As System.Windows.Forms.Label
    Friend WithEvents texteweb8 As System.Windows.Forms.Label
    Friend WithEvents actualisation9 As System.Windows.Forms.Button
    Friend WithEvents actualisation8 As System.Windows.Forms.Button
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents webtexte13 As System.Windows.Forms.Label
    Friend WithEvents webtexte12 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar13 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar12 As System.Windows.Forms.ProgressBar
    Friend WithEvents actualisation13 As System.Windows.Forms.Button
    Friend WithEvents actualisation12 As System.Windows.Forms.Button
    Friend WithEvents texte_reactualisation_manuel As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents previsions As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Observations As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FichierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccueilToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RéatualiserToutesLesPagesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents QuitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrévenirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnvoyerUnMailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DepuisLaMessagerieParDéfautToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DepuisHotmailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DepuisOutlookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DepuisWindowsLiveMailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditerUnRapportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AffichagesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BarreDoutilsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HorlogeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents InformationsDaffichagesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OutilsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RechercherLesMisesÀJourDisponiblesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReporterUnBugToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConsulterLaideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ÀProposDeCeLogicielToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConsulterNotreSiteWebToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents temps_affichage_heure As System.Windows.Forms.Timer
    Friend WithEvents heure As System.Windows.Forms.Label
    Friend WithEvents heure_picture As System.Windows.Forms.PictureBox
    Friend WithEvents temps_début_actualisation As System.Windows.Forms.Timer
    Friend WithEvents temps_fin_actualisation As System.Windows.Forms.Timer
    Friend WithEvents texte_reactualisation_automatique As System.Windows.Forms.Label
    Friend WithEvents miseajour_auto As System.Windows.Forms.PictureBox
    Friend WithEvents miseajour_manuel As System.Windows.Forms.PictureBox
    Friend WithEvents temps_affichage_infobulle As System.Windows.Forms.Timer
    Friend WithEvents temps_affichage_infobulle_rappel As System.Windows.Forms.Timer
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenuStrip
End Class
