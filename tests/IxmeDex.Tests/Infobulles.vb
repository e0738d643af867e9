''' <summary>
''' Tests the window's tooltip and status cycle. Each test serves a page with Page under one of the
''' three paths below, advances one of the window's timers with Tic, then checks the title, the
''' notify-icon text, the alert button and the menu items. Served pages add up within a test, so a
''' later page combines with an earlier one, as the joined title strings show. The order of ticks
''' matters: a fresh setup's first display tick is spent on the one-time tooltip explanation, and
''' the alert timers form a chain that the global alert timer ends. Offline mode and the manual and
''' automatic refresh notices follow the same serve, tick and assert pattern.
''' </summary>
Public Class Infobulles

    ''' <summary>
    ''' Paths served for an alert, a message and a pending update; the window state asserted after
    ''' each Page call follows from the path and the content string passed with it.
    ''' </summary>
    Private Const ALERTE As String = "commons_allversions/infos_bulles/Meteo.htm"
    Private Const MESSAGE As String = "commons_allversions/infos_bulles/Actualites.htm"
    Private Const MISE_A_JOUR As String = "synchronisation_versions5/verification_maj.htm"

    <Fact>
    Public Sub Une_alerte_servie_passe_la_fenetre_en_alerte_et_fait_clignoter_le_bouton()
        Sur_fil_UI(Sub()
                       ' Clearing the explanation setting first skips the one-time explanation, so
                       ' the first display tick goes straight to the served alert.
                       Réglages.ZENRETIX_SM_Explication_infobulles = False
                       Page(ALERTE, "ALERTE")
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       ' One display tick must switch the title, alert button and menu text to the
                       ' alert state and start both the status-update timer and the global alert
                       ' timer.
                       Tic(f.temps_affichage_infobulle)
                       Assert.Equal("ZENRETIX Surveillance météorologique 5.6 Professional - ALERTE EN COURS...", f.Text)
                       Assert.Equal("Alerte en cours...", f.ToolStripButton_alerte.Text)
                       Assert.True(f.ToolStripButton_alerte.Available)
                       Assert.Equal("Afficher l'alerte en cours...", f.AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Text)
                       Assert.True(f.temps_maj_infobulle_statut.Enabled)
                       Assert.True(f.Timer3_alerte_global.Enabled)
                       ' After a Timer1_alerte tick the button is red and Timer2_alerte is
                       ' running, which makes the blink; a Timer3_alerte_global tick must then
                       ' stop all three timers and leave the button another colour.
                       Tic(f.Timer1_alerte)
                       Assert.Equal(Color.Red, f.ToolStripButton_alerte.BackColor)
                       Assert.True(f.Timer2_alerte.Enabled)
                       Tic(f.Timer3_alerte_global)
                       ' Or on Booleans evaluates all three operands, so the assertion fails if
                       ' any one of the timers is still enabled.
                       Assert.False(f.Timer1_alerte.Enabled Or f.Timer2_alerte.Enabled Or f.Timer3_alerte_global.Enabled)
                       Assert.NotEqual(Color.Red, f.ToolStripButton_alerte.BackColor)
                       ' Avec une mise à jour en attente, l'alerte seule ne compte aucun message
                       Page(MISE_A_JOUR, "5.6.1")
                       ' With the alert plus a served update, the reminder tick appends the update
                       ' suffix but no "[n message]" count, unlike the message case in the next
                       ' test.
                       Tic(f.temps_affichage_infobulle_rappel)
                       Assert.Equal("ZENRETIX Surveillance météorologique 5.6 Professional - ALERTE EN COURS... - Nouvelle mise à jour disponible!", f.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Les_pages_servies_choisissent_ce_que_montrent_la_fenetre_et_l_icone()
        Sur_fil_UI(Sub()
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       ' Premier passage: l'explication des infos-bulles, une seule fois
                       Tic(f.temps_affichage_infobulle)
                       Assert.False(Réglages.ZENRETIX_SM_Explication_infobulles)
                       Assert.True(f.temps_maj_infobulle_statut_maj.Enabled)
                       ' With nothing served, the reminder tick leaves the icon on its default
                       ' no-message text.
                       Tic(f.temps_affichage_infobulle_rappel)
                       Assert.Equal("Aucun message - Clique droit pour afficher les informations", f.NotifyIcon1.Text)
                       Page(MESSAGE, "MESSAGE")
                       Tic(f.temps_affichage_infobulle_rappel)
                       ' One MESSAGE page puts "[1 message]" in the title; the update page served
                       ' next makes the status tick combine both counts in the icon text, append
                       ' the update suffix to the title and show the update menu item.
                       Assert.Equal("ZENRETIX Surveillance météorologique 5.6 Professional - [1 message]", f.Text)
                       Page(MISE_A_JOUR, "5.6.1")
                       Tic(f.temps_maj_infobulle_statut)
                       Assert.Equal("1 mise à jour disponible - 1 message", f.NotifyIcon1.Text)
                       Assert.Equal("ZENRETIX Surveillance météorologique 5.6 Professional - [1 message] - Nouvelle mise à jour disponible!", f.Text)
                       Assert.True(f.MettreÀJourLapplicationToolStripMenuItem.Available)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Le_menu_de_l_icone_montre_le_message_en_cours_et_propose_la_mise_a_jour()
        Sur_fil_UI(Sub()
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       ' With nothing served this item leaves the default icon text; once an
                       ' update page is served, the same item opens Updateform instead.
                       f.AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.PerformClick()
                       Assert.Equal("Aucun message - Clique droit pour afficher les informations", f.NotifyIcon1.Text)
                       Page(MISE_A_JOUR, "5.6.1")
                       f.AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.PerformClick()
                       Dim mise_à_jour As IxmeDex.Updateform = IxmeDex.My.MyProject.Forms.Updateform
                       Assert.True(mise_à_jour.Visible)
                       Assert.Equal("Une nouvelle mise à jour est disponible!", mise_à_jour.etat_recherche.Text)
                       Assert.StartsWith("Version 5.6.1", mise_à_jour.description_maj.Text)
                       ' Opening the update form must also record in the settings that an update
                       ' search was done.
                       Assert.True(Réglages.ZENRETIX_Update_Recherche_effectuée)
                       ' Visited is reset and the protected OnLinkClicked is called by reflection,
                       ' because LinkLabel has no public way to raise LinkClicked; the download
                       ' handler must then show the browser form.
                       mise_à_jour.lien_telechargement.Links(0).Visited = False
                       GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(mise_à_jour.lien_telechargement, {New LinkLabelLinkClickedEventArgs(mise_à_jour.lien_telechargement.Links(0))})
                       Assert.True(IxmeDex.My.MyProject.Forms.Navigateur.Visible)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Hors_ligne_quand_le_serveur_ne_repond_plus_et_en_ligne_a_son_retour()
        Sur_fil_UI(Sub()
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       ' With the server unreachable, one display tick must switch to offline
                       ' mode: title suffix, failure flag set, refresh button disabled and the
                       ' go-online item enabled.
                       Serveur_joignable(False)
                       Tic(f.temps_affichage_infobulle)
                       Assert.Equal("ZENRETIX Surveillance météorologique 5.6 Professional [Exécuté en mode hors-ligne]", f.Text)
                       Assert.True(Réglages.ZENRETIX_SM_Connexion_internet_défaillante)
                       Assert.False(f.ToolStripButton_Réactualiserlesdonnéestéléchargées.Enabled)
                       Assert.True(f.PasserEnModeEnLigneToolStripMenuItem.Enabled)
                       ' Reachability is restored before the click, and the click alone must clear
                       ' the flag, re-enable refresh, hide the go-online button and restore the
                       ' plain title.
                       Serveur_joignable(True)
                       f.PasserEnModeEnLigneToolStripMenuItem.PerformClick()
                       Assert.False(Réglages.ZENRETIX_SM_Connexion_internet_défaillante)
                       Assert.True(f.ToolStripButton_Réactualiserlesdonnéestéléchargées.Enabled)
                       Assert.False(f.bouton_passage_en_ligne.Visible)
                       Assert.Equal("ZENRETIX Surveillance météorologique 5.6 Professional", f.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub La_reactualisation_manuelle_affiche_sa_notification_effacee_apres_5_secondes()
        Sur_fil_UI(Sub()
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       f.ToolStripButton_Réactualiserlesdonnéestéléchargées.PerformClick()
                       Assert.Equal("Les données ont été mises à jour...", f.texte_reactualisation_manuel.Text)
                       Assert.True(f.miseajour_manuel.Visible)
                       ' The end-of-refresh timer runs for 5000 ms, the five seconds in the test
                       ' name; one tick of it clears the text and hides the notice.
                       Assert.Equal(5000, f.temps_fin_actualisation.Interval)
                       Tic(f.temps_fin_actualisation)
                       Assert.Equal("", f.texte_reactualisation_manuel.Text)
                       Assert.False(f.miseajour_manuel.Visible)
                       ' La réactualisation automatique, toutes les 15 minutes, a sa propre notification
                       Tic(f.temps_début_actualisation)
                       Assert.Equal("Les données ont été mises à jour automatiquement...", f.texte_reactualisation_automatique.Text)
                       Assert.False(Réglages.ZENRETIX_SM_Réactualisation_des_données_infobulles_explication)
                   End Sub)
    End Sub

End Class
