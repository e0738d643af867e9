' Startup and status logic for the main window. On load it downloads two text blocks, decides
' whether to show a "new" marker by comparing the news text with the copy kept in settings, and,
' unless the SmartBoost setting is on, clears the update flags and restores the saved layout,
' theme and city. infobulles_clic downloads four status texts and compares them with stored
' settings to choose the tray icon, the balloon, the window title and whether the update menu
' entries appear. Shown adds four taskbar thumbnail buttons that open other forms. The
' failed-connection setting is shared state: every failed download sets it to True, and later
' checks read it to switch to Mode_HL or to the offline balloon.
Partial Public Class fenetre1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs four downloads, each in its own Try, so one failure does not stop the others; any
    ''' failure only raises the failed-connection flag. It then picks one of seven display states:
    ''' offline, or no-update or update-available, each with alert, info message or nothing. For
    ''' example, an update-check text that differs from the stored authorisation plus a matching
    ''' alert text gives the "ALERTE EN COURS... - Nouvelle mise à jour disponible!" title and shows
    ''' the update menu item.
    ''' </summary>
    Private Sub infobulles_clic()

        ' Declared outside the Try blocks and set to Nothing, so each Finally can tell whether the
        ' response or reader was ever opened before closing it.
        Dim reponse_web_1 As System.Net.HttpWebResponse = Nothing
        Dim reponse_web_2 As System.Net.HttpWebResponse = Nothing
        Dim reponse_web_3 As System.Net.HttpWebResponse = Nothing
        Dim reponse_web_4 As System.Net.HttpWebResponse = Nothing
        Dim text_web_1 As System.IO.StreamReader = Nothing
        Dim text_web_2 As System.IO.StreamReader = Nothing
        Dim text_web_3 As System.IO.StreamReader = Nothing
        Dim text_web_4 As System.IO.StreamReader = Nothing

        Try
            Dim requete_web_1 As System.Net.HttpWebRequest
            ' GetResponse throws a WebException for error status codes as well as for network
            ' failures, so a missing page also lands in the Catch and counts as a lost connection.
            requete_web_1 = System.Net.WebRequest.Create("http://www.meteo-infos.example/synchronisation_versions5/verification_update.htm")
            reponse_web_1 = requete_web_1.GetResponse
            text_web_1 = New System.IO.StreamReader(reponse_web_1.GetResponseStream)
            ' The whole body is stored unparsed. Every later test is an exact string comparison,
            ' so an extra space or line ending on the server makes it unequal.
            resultat_verification_update.Text = text_web_1.ReadToEnd
        Catch ex As Exception
            ' The flag is set here but cleared nowhere in this file, so a True value on entry
            ' sends the method to the offline branch even if all four downloads succeed. On
            ' failure the label keeps whatever text it had before.
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
        Finally
            ' Runs on success and on failure, so connections are released even when ReadToEnd or
            ' the reader constructor throws.
            If Not reponse_web_1 Is Nothing Then reponse_web_1.Close()
            If Not text_web_1 Is Nothing Then text_web_1.Close()
        End Try
        Try
            Dim requete_web_2 As System.Net.HttpWebRequest
            requete_web_2 = System.Net.WebRequest.Create("http://www.meteo-infos.example/commons_allversions/infos_bulles/Meteo.htm")
            reponse_web_2 = requete_web_2.GetResponse
            text_web_2 = New System.IO.StreamReader(reponse_web_2.GetResponseStream)
            resultat_message_alerte.Text = text_web_2.ReadToEnd
        Catch ex As Exception
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
        Finally
            If Not reponse_web_2 Is Nothing Then reponse_web_2.Close()
            If Not text_web_2 Is Nothing Then text_web_2.Close()
        End Try
        Try
            Dim requete_web_3 As System.Net.HttpWebRequest
            requete_web_3 = System.Net.WebRequest.Create("http://www.meteo-infos.example/commons_allversions/infos_bulles/Actualites.htm")
            reponse_web_3 = requete_web_3.GetResponse
            text_web_3 = New System.IO.StreamReader(reponse_web_3.GetResponseStream)
            resultat_message_infos.Text = text_web_3.ReadToEnd
        Catch ex As Exception
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
        Finally
            If Not reponse_web_3 Is Nothing Then reponse_web_3.Close()
            If Not text_web_3 Is Nothing Then text_web_3.Close()
        End Try
        Try
            Dim requete_web_4 As System.Net.HttpWebRequest
            requete_web_4 = System.Net.WebRequest.Create("http://www.meteo-infos.example/synchronisation_versions5/verification_maj.htm")
            reponse_web_4 = requete_web_4.GetResponse
            text_web_4 = New System.IO.StreamReader(reponse_web_4.GetResponseStream)
            resultat_verification_maj.Text = text_web_4.ReadToEnd
        Catch ex As Exception
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
        Finally
            If Not reponse_web_4 Is Nothing Then reponse_web_4.Close()
            If Not text_web_4 Is Nothing Then text_web_4.Close()
        End Try
        ' The icon is made visible before any ShowBalloonTip call, because a hidden NotifyIcon
        ' shows no balloon.
        NotifyIcon1.Visible = True
        ' Default menu text. Only the two alert branches overwrite it.
        AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Text = "Afficher le message en cours..."

        If My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = False Then
            ' Equality with the stored authorisation value means no update is offered. Any other
            ' text, including an empty one, goes to the update branch.
            If resultat_verification_maj.Text = My.Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour Then
                ' The alert takes priority: the info message is only checked through ElseIf when
                ' the alert text does not match its stored value.
                If resultat_message_alerte.Text = My.Settings.ZENRETIX_SM_Autorisation_messages_alerte Then
                    ' 3000 is the balloon timeout in milliseconds. The balloon body comes from
                    ' GetHTMLPage for a separate page, not from the text downloaded above.
                    NotifyIcon1.ShowBalloonTip(3000, "Alerte météorologique:", GetHTMLPage("http://www.meteo-infos.example/commons_allversions/infos_bulles/alertes_meteo.htm"), ToolTipIcon.Warning)
                    NotifyIcon1.Text = "1 alerte - Clique droit pour afficher les informations"
                    Me.Text = "ZENRETIX Surveillance météorologique 5.6 Professional - ALERTE EN COURS..."
                    ToolStripButton_alerte.Text = "Alerte en cours..."
                    AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Text = "Afficher l'alerte en cours..."
                    NotifyIcon1.Icon = My.Resources.notifyicon_alerte
                    ' All three no-update branches hide the update menu entry and its separator.
                    MettreÀJourLapplicationToolStripMenuItem.Visible = False
                    ToolStripSeparator_update.Visible = False
                ElseIf resultat_message_infos.Text = My.Settings.ZENRETIX_SM_Autorisation_messages_infos Then

                    NotifyIcon1.ShowBalloonTip(3000, "Message d'information:", GetHTMLPage("http://www.meteo-infos.example/commons_allversions/infos_bulles/actualites_zenretix.htm"), ToolTipIcon.Info)
                    Me.Text = "ZENRETIX Surveillance météorologique 5.6 Professional - [1 message]"
                    ToolStripButton_alerte.Text = "Dernière alerte météorologique"
                    NotifyIcon1.Text = "1 message - Clique droit pour afficher les informations"
                    NotifyIcon1.Icon = My.Resources.notifyicon_message
                    MettreÀJourLapplicationToolStripMenuItem.Visible = False
                    ToolStripSeparator_update.Visible = False
                Else
                    NotifyIcon1.Text = "Aucun message - Clique droit pour afficher les informations"
                    NotifyIcon1.ShowBalloonTip(3000, "Aucune information disponible!", vbCrLf & "Aucune information n'a été publiée pour l'instant." & vbCrLf & "À très bientôt!", ToolTipIcon.Info)
                    Me.Text = "ZENRETIX Surveillance météorologique 5.6 Professional"
                    ToolStripButton_alerte.Text = "Dernière alerte météorologique"
                    NotifyIcon1.Icon = My.Resources.notifyicon
                    MettreÀJourLapplicationToolStripMenuItem.Visible = False
                    ToolStripSeparator_update.Visible = False

                End If
            Else
                ' Set before the inner test, and each inner branch sets it again, so the update
                ' icon wins over the alert and message icons here.
                NotifyIcon1.Icon = My.Resources.notifyicon_maj
                If resultat_message_alerte.Text = My.Settings.ZENRETIX_SM_Autorisation_messages_alerte Then

                    NotifyIcon1.ShowBalloonTip(3000, "Alerte météorologique:", GetHTMLPage("http://www.meteo-infos.example/commons_allversions/infos_bulles/alertes_meteo.htm"), ToolTipIcon.Warning)
                    Me.Text = "ZENRETIX Surveillance météorologique 5.6 Professional - ALERTE EN COURS... - Nouvelle mise à jour disponible!"
                    NotifyIcon1.Text = "1 mise à jour disponible - 1 alerte"
                    ToolStripButton_alerte.Text = "Alerte en cours..."
                    AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Text = "Afficher l'alerte en cours..."
                    NotifyIcon1.Icon = My.Resources.notifyicon_maj
                    ' All three update branches show the update menu entry and its separator.
                    MettreÀJourLapplicationToolStripMenuItem.Visible = True
                    ToolStripSeparator_update.Visible = True
                ElseIf resultat_message_infos.Text = My.Settings.ZENRETIX_SM_Autorisation_messages_infos Then

                    NotifyIcon1.ShowBalloonTip(3000, "Message d'information:", GetHTMLPage("http://www.meteo-infos.example/commons_allversions/infos_bulles/actualites_zenretix.htm"), ToolTipIcon.Info)
                    Me.Text = "ZENRETIX Surveillance météorologique 5.6 Professional - [1 message] - Nouvelle mise à jour disponible!"
                    NotifyIcon1.Text = "1 mise à jour disponible - 1 message"
                    ToolStripButton_alerte.Text = "Dernière alerte météorologique"
                    NotifyIcon1.Icon = My.Resources.notifyicon_maj
                    MettreÀJourLapplicationToolStripMenuItem.Visible = True
                    ToolStripSeparator_update.Visible = True
                Else
                    NotifyIcon1.Text = "1 mise à jour disponible - Aucun message"
                    NotifyIcon1.ShowBalloonTip(3000, "Aucune information disponible!", vbCrLf & "Aucune information n'a été publiée pour l'instant." & vbCrLf & "À très bientôt!", ToolTipIcon.Info)
                    Me.Text = "ZENRETIX Surveillance météorologique 5.6 Professional - Nouvelle mise à jour disponible!"
                    ToolStripButton_alerte.Text = "Dernière alerte météorologique"
                    MettreÀJourLapplicationToolStripMenuItem.Visible = True
                    ToolStripSeparator_update.Visible = True
                    NotifyIcon1.Icon = My.Resources.notifyicon_maj
                    ' The update form is opened only in this case, when no alert or message
                    ' competes for attention. Show runs before Lancement_recherche_direct, so the
                    ' form exists when the search starts.
                    Updateform.Show()
                    Updateform.Lancement_recherche_direct()
                End If
            End If
        Else
            ' Offline state: it disables the two information menu items, shows the error balloon
            ' and calls Mode_HL.
            NotifyIcon1.Text = "Impossible d'afficher les informations!"
            NotifyIcon1.ShowBalloonTip(3000, "Impossible de se connecter à internet!", vbCrLf & "Les informations contenues dans les infos-bulles n'ont pas pu être téléchargées." & vbCrLf & "Les cartes météorologiques risquent de ne pas s'afficher correctement." & vbCrLf & "Vérifiez votre connexion internet. Pour plus d'informations, rendez-vous dans le menu aide.", ToolTipIcon.Error)
            AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Enabled = False
            AfficherLeDernierAvisDalertePubliéToolStripMenuItem.Enabled = False
            NotifyIcon1.Icon = My.Resources.notifyicon_pbconnexion
            Mode_HL()
        End If

    End Sub

    ''' <summary>
    ''' Shown fires after the window handle exists, which AddButtons needs through Me.Handle. On
    ''' platforms without thumbnail toolbar support, no buttons are added.
    ''' </summary>
    Private Sub fenetre1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If Microsoft.WindowsAPICodePack.Taskbar.TaskbarManager.IsPlatformSupported Then
            ' On crée un boutton de tâche

            Dim btn1 As New Microsoft.WindowsAPICodePack.Taskbar.ThumbnailToolBarButton( _
                        B1Icon, _
                        "Ouvrir ZENRETIX Maps")
            Dim btn2 As New Microsoft.WindowsAPICodePack.Taskbar.ThumbnailToolBarButton( _
                      B2Icon, _
                      "Ouvrir ZENRETIX StormCalc")

            Dim btn3 As New Microsoft.WindowsAPICodePack.Taskbar.ThumbnailToolBarButton( _
                      B3Icon, _
                      "Ouvrir ZENRETIX SmartNavigator")

            Dim btn4 As New Microsoft.WindowsAPICodePack.Taskbar.ThumbnailToolBarButton( _
                      B4Icon, _
                      "Ouvrir l'aide")
            ' The four buttons are added in this order to this window's taskbar thumbnail. The
            ' click handlers are attached right after.
            Microsoft.WindowsAPICodePack.Taskbar.TaskbarManager.Instance.ThumbnailToolBars.AddButtons(Me.Handle, btn1, btn2, btn3, btn4)
            AddHandler btn1.Click, AddressOf Button_maps_Click
            AddHandler btn2.Click, AddressOf Button_storm_Click
            AddHandler btn3.Click, AddressOf Button_navig_Click
            AddHandler btn4.Click, AddressOf Button_help_Click
        End If

    End Sub
    ''' <summary>
    ''' The signature matches the thumbnail button Click event, so it can be wired with AddHandler
    ''' above. It only calls Cartes.Show.
    ''' </summary>
    Public Sub Button_maps_Click(ByVal sender As Object, ByVal e As Microsoft.WindowsAPICodePack.Taskbar.ThumbnailButtonClickedEventArgs)


        Cartes.Show()

    End Sub
    ''' <summary>
    ''' Wired to the second thumbnail button. It calls calculs_orageux.Show.
    ''' </summary>
    Public Sub Button_storm_Click(ByVal sender As Object, ByVal e As Microsoft.WindowsAPICodePack.Taskbar.ThumbnailButtonClickedEventArgs)


        calculs_orageux.Show()

    End Sub
    ''' <summary>
    ''' Wired to the third thumbnail button. It calls Navigateur.Show.
    ''' </summary>
    Public Sub Button_navig_Click(ByVal sender As Object, ByVal e As Microsoft.WindowsAPICodePack.Taskbar.ThumbnailButtonClickedEventArgs)


        Navigateur.Show()

    End Sub
    ''' <summary>
    ''' Wired to the fourth thumbnail button. It calls Aide.Show.
    ''' </summary>
    Public Sub Button_help_Click(ByVal sender As Object, ByVal e As Microsoft.WindowsAPICodePack.Taskbar.ThumbnailButtonClickedEventArgs)


        Aide.Show()

    End Sub

    ''' <summary>
    ''' The order matters. A failure recorded in settings triggers Mode_HL first. Two downloads
    ''' follow, then the "new" marker logic and a second Mode_HL check. Settings are restored only
    ''' when the SmartBoost setting is False. Wind direction, pressure and the tray context menu are
    ''' always set up.
    ''' </summary>
    Private Sub fenetre1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BringToFront()


        Dim reponse_web_1 As System.Net.HttpWebResponse = Nothing
        Dim reponse_web_2 As System.Net.HttpWebResponse = Nothing
        Dim text_web_1 As System.IO.StreamReader = Nothing
        Dim text_web_2 As System.IO.StreamReader = Nothing


        ' The flag lives in My.Settings, so a True value kept from an earlier failure switches to
        ' Mode_HL before any download runs.
        If My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True Then


            Mode_HL()

        End If

        Try
            Dim requete_web_1 As System.Net.HttpWebRequest
            requete_web_1 = System.Net.WebRequest.Create("http://www.meteo-infos.example/commons_allversions/actualites/actualites_meteo.htm")
            reponse_web_1 = requete_web_1.GetResponse
            text_web_1 = New System.IO.StreamReader(reponse_web_1.GetResponseStream)
            Actualites.Text = text_web_1.ReadToEnd

        Catch ex As Exception

            Actualites.Text = "Les informations n'ont pas pu être téléchargées. Vérifiez votre connexion internet."
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
            ' New Font(font, style) copies the current family and size with only the Bold style
            ' applied.
            Actualites.Font = New Font(Actualites.Font, FontStyle.Bold)
            Actualites.ForeColor = Color.DarkRed

        Finally
            If Not reponse_web_1 Is Nothing Then reponse_web_1.Close()
            If Not text_web_1 Is Nothing Then text_web_1.Close()
        End Try


        Try
            Dim requete_web_2 As System.Net.HttpWebRequest
            requete_web_2 = System.Net.WebRequest.Create("http://www.meteo-infos.example/synchronisation_versions5/saviezvous.htm")
            reponse_web_2 = requete_web_2.GetResponse
            text_web_2 = New System.IO.StreamReader(reponse_web_2.GetResponseStream)
            ' On failure the Catch shows the same error sentence as the news block, so both labels
            ' show the same message.
            saviez_vous.Text = text_web_2.ReadToEnd

        Catch ex As Exception

            saviez_vous.Text = "Les informations n'ont pas pu être téléchargées. Vérifiez votre connexion internet."
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
            saviez_vous.Font = New Font(saviez_vous.Font, FontStyle.Bold)
            saviez_vous.ForeColor = Color.DarkRed

        Finally
            If Not reponse_web_2 Is Nothing Then reponse_web_2.Close()
            If Not text_web_2 Is Nothing Then text_web_2.Close()
        End Try


        ' An empty body changes neither the marker nor the stored text.
        If Actualites.Text = "" Then

        ElseIf Actualites.Text = My.Settings.ZENRETIX_SM_Affichage_nouveauté Then

            If My.Settings.ZENRETIX_SM_Nombre_affichage_nouveauté = "1" Then

                texte_nouveau1.Visible = True
                My.Settings.Save()
            End If
            If My.Settings.ZENRETIX_SM_Nombre_affichage_nouveauté = "2" Then

                texte_nouveau1.Visible = True
                My.Settings.Save()
            End If
            If My.Settings.ZENRETIX_SM_Nombre_affichage_nouveauté = "3" Then

                texte_nouveau1.Visible = False
                My.Settings.Save()
            End If

        Else
            If Actualites.Text = "Les informations n'ont pas pu être téléchargées. Vérifiez votre connexion internet." Then
            Else

                ' New news text: the marker is shown, the text becomes the new reference, and the
                ' counter is reset to "0". Save persists all three, so the next start compares
                ' against this text.
                texte_nouveau1.Visible = True
                My.Settings.ZENRETIX_SM_Affichage_nouveauté = Actualites.Text
                My.Settings.ZENRETIX_SM_Nombre_affichage_nouveauté = "0"
                My.Settings.Save()
            End If
        End If

        ' Second check that catches failures from the two downloads in this Load, since the first
        ' check only saw the value on entry.
        If My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True Then


            Mode_HL()

        End If

        ' When the SmartBoost setting is True, this whole block is skipped: no update flags are
        ' reset and no saved layout, theme or city is applied, and only the lines after End If
        ' run.
        If My.Settings.ZENRETIX_SmartBoost_Activation = False Then

            ' The four flags are reset to False on every start that takes this branch.
            My.Settings.ZENRETIX_Update_Mise_à_jour_prête_à_installer = False
        My.Settings.ZENRETIX_Update_Recherche_effectuée = False
        My.Settings.ZENRETIX_Update_Création_fichier_de_mise_à_jour = False

        My.Settings.ZENRETIX_SM_Redémarrage_sans_confirmation_de_sortie = False

            Appliquer_thème()
            ToolStrip1.Visible = My.Settings.ToolStrip1_Visible
            ' The interval is set before Enabled, so the timer never starts with a stale interval.
            temps_début_actualisation.Interval = My.Settings.Interval_Timer
            temps_début_actualisation.Enabled = My.Settings.Timer2_Enabled
            ' TabControl throws ArgumentOutOfRangeException if the saved index is below -1 or not
            ' less than the tab count.
            TabControl1.SelectedIndex = My.Settings.TabControl1_SelectedIndex
            heure.Visible = My.Settings.ZENRETIX_SM_heure_Visible
            heure_picture.Visible = My.Settings.ZENRETIX_SM_heure_picture_Visible
            ' The menu check marks mirror the same settings as the toolbar and clock visibility,
            ' so they match at start.
            BarreDoutilsToolStripMenuItem1.Checked = My.Settings.ToolStrip1_Visible
            HorlogeToolStripMenuItem1.Checked = My.Settings.ZENRETIX_SM_heure_Visible

            AucuneCarteConsultéeToolStripMenuItem1.Text = My.Settings.ZENRETIX_SM_historique_carte

            ' This only ever disables the unsubscribe item; it is never re-enabled here.
            If My.Settings.ZENRETIX_Total_Care_Inscription = False Then DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem.Enabled = False

            ' The saved city goes into Changer_ville and then into Location_texte before
            ' Exécuter_module_météo runs.
            Changer_ville.Text = My.Settings.ZENRETIX_SM_Nom_Ville
            Location_texte.Text = Changer_ville.Text
            Exécuter_module_météo()
        End If

        ' Set again outside the If, so the wind-direction and pressure modules see the saved city
        ' even when the SmartBoost setting skipped the block.
        Changer_ville.Text = My.Settings.ZENRETIX_SM_Nom_Ville
        Exécuter_module_météo_direction_vent()
        Exécuter_module_météo_pression()

        ' The context menu is attached last, after the tray icon and its menu items have been set
        ' up earlier in Load.
        NotifyIcon1.ContextMenuStrip = ContextMenu1

    End Sub
    ''' <summary>
    ''' Applies the saved theme: the banners of the menu and the toolbar, and the window colours.
    ''' </summary>
    Private Sub Appliquer_thème()
        ' Each test is an exact match on the theme name. The tests are separate Ifs but the names
        ' differ, so at most one applies; an unknown name changes nothing.
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème classique" Then

            MenuStrip1.BackgroundImage = My.Resources.Bann1
            ToolStrip1.BackgroundImage = My.Resources.Bann1_1


        End If

        If My.Settings.ZENRETIX_SM_choix_theme = "Thème pluvieux (Version 4)" Then

            MenuStrip1.BackgroundImage = My.Resources.Bann3
            ToolStrip1.BackgroundImage = My.Resources.Bann3_1


        End If

        ' Only this theme and the ones after it set BackColor. The classic and rainy themes keep
        ' the current colour.
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème nuageux (Version 4)" Then

            MenuStrip1.BackgroundImage = My.Resources.Bann4
            ToolStrip1.BackgroundImage = My.Resources.Bann4_1

            Me.BackColor = Color.WhiteSmoke


        End If

        If My.Settings.ZENRETIX_SM_choix_theme = "Thème coucher de soleil (Version 4.5)" Then

            MenuStrip1.BackgroundImage = My.Resources.Bann5
            ToolStrip1.BackgroundImage = My.Resources.Bann5_1

            ' Colours are opaque RGB values built with FromArgb, which sets alpha to 255.
            Me.BackColor = Color.FromArgb(223, 202, 120)

        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème orage d'été (Version 4.7)" Then

            MenuStrip1.BackgroundImage = My.Resources.Bann6
            ToolStrip1.BackgroundImage = My.Resources.Bann6_1
            Me.BackColor = Color.FromArgb(209, 215, 226)

        End If


        ' This theme uses BannSmartNavig rather than a Bann7 variant for the toolbar.
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème métallique (Version 4.7)" Then

            MenuStrip1.BackgroundImage = My.Resources.Bann7
            ToolStrip1.BackgroundImage = My.Resources.BannSmartNavig

            Me.BackColor = Color.FromArgb(226, 236, 236)

            ' Only the last three themes set the eight toolbar buttons' text to white. The others
            ' leave ForeColor unchanged.
            ToolStripButton_Accueil.ForeColor = Color.White
            ToolStripButton_Alerterparmail.ForeColor = Color.White
            ToolStripButton_Réactualiserlesdonnéestéléchargées.ForeColor = Color.White
            ToolStripButton_Editerunrapport.ForeColor = Color.White
            ToolStripButton_Reporterunbug.ForeColor = Color.White
            ToolStripButton_Dernièrecarteconsultée.ForeColor = Color.White
            ToolStripButton_ZENRETIX_maps.ForeColor = Color.White
            ToolStripButton_alerte.ForeColor = Color.White
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème ciel bleu" Then

            MenuStrip1.BackgroundImage = My.Resources.Bann8
            ToolStrip1.BackgroundImage = My.Resources.Bann8_1
            Me.BackColor = Color.FromArgb(226, 236, 236)

            ToolStripButton_Accueil.ForeColor = Color.White
            ToolStripButton_Alerterparmail.ForeColor = Color.White
            ToolStripButton_Réactualiserlesdonnéestéléchargées.ForeColor = Color.White
            ToolStripButton_Editerunrapport.ForeColor = Color.White
            ToolStripButton_Reporterunbug.ForeColor = Color.White
            ToolStripButton_Dernièrecarteconsultée.ForeColor = Color.White
            ToolStripButton_ZENRETIX_maps.ForeColor = Color.White
            ToolStripButton_alerte.ForeColor = Color.White


        End If

        ' Same colour and button text as the two themes above. Only the two banner images differ.
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème orageux" Then

            MenuStrip1.BackgroundImage = My.Resources.Bann9
            ToolStrip1.BackgroundImage = My.Resources.Bann9_1
            Me.BackColor = Color.FromArgb(226, 236, 236)
            ToolStripButton_Accueil.ForeColor = Color.White
            ToolStripButton_Alerterparmail.ForeColor = Color.White
            ToolStripButton_Réactualiserlesdonnéestéléchargées.ForeColor = Color.White
            ToolStripButton_Editerunrapport.ForeColor = Color.White
            ToolStripButton_Reporterunbug.ForeColor = Color.White
            ToolStripButton_Dernièrecarteconsultée.ForeColor = Color.White
            ToolStripButton_ZENRETIX_maps.ForeColor = Color.White
            ToolStripButton_alerte.ForeColor = Color.White

        End If
    End Sub
End Class
