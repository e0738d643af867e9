' Fetches short status texts from the meteo-bulles.example server and turns them into fenetre1's
' tray icon, balloon tips, window title and alert/update menu state. Both routines download the
' same four pages one after another, keep each body in a label, and set
' ZENRETIX_SM_Connexion_internet_défaillante to True when any of those downloads fails. Every
' later decision compares a whole downloaded body with a stored setting value.
' Infobulles_mode_complet also fetches a fifth page, shows balloons and can enable
' temps_maj_infobulle_statut_maj, while infobulle_maj_statut only refreshes texts, icons and menus
' without any balloon.
Imports System.IO.Compression
Imports System.IO
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports System.Threading
Imports System.Net.WebRequestMethods
Imports Microsoft.WindowsAPICodePack.Shell
Imports System.Net.NetworkInformation
Partial Public Class fenetre1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the body of Actualites.htm after each successful download. Its Text is later compared
    ''' with ZENRETIX_SM_Autorisation_messages_infos to decide whether an information message is
    ''' pending, so the label carries data from the fetch step to the decision step.
    ''' </summary>
    Friend WithEvents resultat_message_infos As System.Windows.Forms.Label

    ''' <summary>
    ''' Runs five blocking HTTP GETs in order on the calling thread, then walks a nested decision
    ''' tree. The tree checks, in turn, the connection flag, the version page, the update page, the
    ''' balloon permission setting, the first-run explanation flag, then alert, information message
    ''' or nothing. Each leaf sets the title, the tray text and icon, and whether the update menu
    ''' entry and its separator are visible.
    ''' </summary>
    Private Sub Infobulles_mode_complet()
        ' Responses and readers start as Nothing outside the Try blocks so each Finally can tell
        ' whether GetResponse or the StreamReader constructor was reached before an exception.
        Dim WebRespon_verif_maj As System.Net.HttpWebResponse = Nothing
        Dim WebRespon_verif_maj_msg_alert As System.Net.HttpWebResponse = Nothing
        Dim WebRespon_verif_maj_msg_infos As System.Net.HttpWebResponse = Nothing
        Dim WebRespon_verif_maj_2 As System.Net.HttpWebResponse = Nothing
        Dim WebRespon_verif_maj_3 As System.Net.HttpWebResponse = Nothing
        Dim reader_verif_maj As System.IO.StreamReader = Nothing
        Dim reader_verif_maj_msg_alert As System.IO.StreamReader = Nothing
        Dim reader_verif_maj_msg_infos As System.IO.StreamReader = Nothing
        Dim reader_verif_maj_2 As System.IO.StreamReader = Nothing
        Dim reader_verif_maj_3 As System.IO.StreamReader = Nothing
        ' First fetch: the version-check body, later compared with
        ' ZENRETIX_Update_Autorisation_Update.
        Try
            Dim WebReq_verif_maj As System.Net.HttpWebRequest
            WebReq_verif_maj = System.Net.HttpWebRequest.Create("http://www.meteo-bulles.example/synchronisation_versions5/verification_update.htm")
            WebRespon_verif_maj = WebReq_verif_maj.GetResponse
            reader_verif_maj = New System.IO.StreamReader(WebRespon_verif_maj.GetResponseStream())
            ' The label is overwritten only on success, so after a failure it keeps whatever body
            ' it held before.
            resultat_verification_update.Text = reader_verif_maj.ReadToEnd()
        Catch ex As Exception
            ' Any exception ends up here, whether from the network, an HTTP error status
            ' (GetResponse throws on those) or reading. Nothing in this file sets the flag back to
            ' False, so once True it steers both routines to the offline branch while the setting
            ' keeps that value.
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
        Finally
            ' The checks against Nothing let the Finally run safely when the failure came before
            ' the response or reader existed.
            If Not WebRespon_verif_maj Is Nothing Then WebRespon_verif_maj.Close()
            If Not reader_verif_maj Is Nothing Then reader_verif_maj.Close()
        End Try

        Try
            Dim WebReq_verif_maj_msg_alert As System.Net.HttpWebRequest
            ' Second fetch: the alert indicator. A body equal to
            ' ZENRETIX_SM_Autorisation_messages_alerte means an alert is in progress.
            WebReq_verif_maj_msg_alert = System.Net.HttpWebRequest.Create("http://www.meteo-bulles.example/commons_allversions/infos_bulles/Meteo.htm")
            WebRespon_verif_maj_msg_alert = WebReq_verif_maj_msg_alert.GetResponse
            reader_verif_maj_msg_alert = New System.IO.StreamReader(WebRespon_verif_maj_msg_alert.GetResponseStream())
            resultat_message_alerte.Text = reader_verif_maj_msg_alert.ReadToEnd()
        Catch ex As Exception
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
        Finally
            If Not WebRespon_verif_maj_msg_alert Is Nothing Then WebRespon_verif_maj_msg_alert.Close()
            If Not reader_verif_maj_msg_alert Is Nothing Then reader_verif_maj_msg_alert.Close()
        End Try

        Try
            Dim WebReq_verif_maj_msg_infos As System.Net.HttpWebRequest
            ' Third fetch: the information indicator. It is only consulted after the alert
            ' comparison fails, so an alert hides a simultaneous message in every branch.
            WebReq_verif_maj_msg_infos = System.Net.HttpWebRequest.Create("http://www.meteo-bulles.example/commons_allversions/infos_bulles/Actualites.htm")
            WebRespon_verif_maj_msg_infos = WebReq_verif_maj_msg_infos.GetResponse
            reader_verif_maj_msg_infos = New System.IO.StreamReader(WebRespon_verif_maj_msg_infos.GetResponseStream())
            resultat_message_infos.Text = reader_verif_maj_msg_infos.ReadToEnd()
        Catch ex As Exception
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
        Finally
            If Not WebRespon_verif_maj_msg_infos Is Nothing Then WebRespon_verif_maj_msg_infos.Close()
            If Not reader_verif_maj_msg_infos Is Nothing Then reader_verif_maj_msg_infos.Close()
        End Try

        Try
            Dim WebReq_verif_maj_2 As System.Net.HttpWebRequest
            ' Fourth fetch: the update indicator. When its body equals
            ' ZENRETIX_Update_Autorisation_de_mise_à_jour, no update is treated as available; any
            ' other body means one is.
            WebReq_verif_maj_2 = System.Net.HttpWebRequest.Create("http://www.meteo-bulles.example/synchronisation_versions5/verification_maj.htm")
            WebRespon_verif_maj_2 = WebReq_verif_maj_2.GetResponse
            reader_verif_maj_2 = New System.IO.StreamReader(WebRespon_verif_maj_2.GetResponseStream())
            resultat_verification_maj.Text = reader_verif_maj_2.ReadToEnd()
        Catch ex As Exception
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
        Finally
            If Not WebRespon_verif_maj_2 Is Nothing Then WebRespon_verif_maj_2.Close()
            If Not reader_verif_maj_2 Is Nothing Then reader_verif_maj_2.Close()
        End Try

        ' The fifth fetch only supplies the text shown in the new-update balloon. Its Catch is
        ' empty, so a failure here neither flags the connection nor changes
        ' ZENRETIX_Update_1ere_Notification_contenu, which keeps its previous value.
        Try
            Dim WebReq_verif_maj_3 As System.Net.HttpWebRequest
            WebReq_verif_maj_3 = System.Net.HttpWebRequest.Create("http://www.meteo-bulles.example/synchronisation_versions5/MAJ_OUI.htm")
            WebRespon_verif_maj_3 = WebReq_verif_maj_3.GetResponse
            reader_verif_maj_3 = New System.IO.StreamReader(WebRespon_verif_maj_3.GetResponseStream())
            My.Settings.ZENRETIX_Update_1ere_Notification_contenu = reader_verif_maj_3.ReadToEnd()
        Catch ex As Exception
        Finally
            If Not WebRespon_verif_maj_3 Is Nothing Then WebRespon_verif_maj_3.Close()
            If Not reader_verif_maj_3 Is Nothing Then reader_verif_maj_3.Close()
        End Try
        ' Reset to the message wording on every run; only the alert leaves below overwrite it.
        AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Text = "Afficher le message en cours..."

        ' The flag can be True here either because one of the first four fetches failed or because
        ' it was already True from an earlier run.
        If Not My.Settings.ZENRETIX_SM_Connexion_internet_défaillante Then
            ' Version gate. The whole body must equal the setting, so an extra trailing newline
            ' from the server counts as a difference. Equal lets the update page decide. Different
            ' goes to the new-version branch at the bottom.
            If resultat_verification_update.Text = My.Settings.ZENRETIX_Update_Autorisation_Update Then
                ' Equal: no update is pending, so the leaves below hide
                ' MettreÀJourLapplicationToolStripMenuItem and its separator. Different: the Else
                ' branch shows them and uses notifyicon_maj.
                If resultat_verification_maj.Text = My.Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour Then
                    ' When balloons are not allowed, nothing below runs, so the title, tray text
                    ' and icon keep their previous values.
                    If My.Settings.ZENRETIX_SM_Autorisation_affichage_infosbulles Then
                        ' While ZENRETIX_SM_Explication_infobulles is True, the explanation
                        ' balloon is shown instead of any alert or message. The flag is then
                        ' cleared and saved, so later runs go on to the alert checks.
                        If My.Settings.ZENRETIX_SM_Explication_infobulles Then
                            NotifyIcon1.ShowBalloonTip(3000, "À quoi sert les infos-bulles?",
                                                        vbNewLine + "Voici une nouveauté de ZENRETIX Surveillance météorologique." + vbNewLine +
                                                        "Grâce à cette info-bulle, vous pourrez être prévenu par nos serveurs d'évènements météorologiques dangereux, d'évènements importants concernant votre logiciel ou bien Studio Nimbus.",
                                                        ToolTipIcon.Info)
                            ' The 'show latest' item is disabled on this first-run path. No code
                            ' in this file enables it again.
                            AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Enabled = False
                            ' This first-run path is the only place that enables
                            ' temps_maj_infobulle_statut_maj in this routine, and no code in this
                            ' file disables it.
                            temps_maj_infobulle_statut_maj.Enabled = True
                            My.Settings.ZENRETIX_SM_Explication_infobulles = False
                            ' Save persists every setting changed so far, including the
                            ' notification text stored by the fifth fetch, not only the cleared
                            ' explanation flag.
                            My.Settings.Save()
                        ElseIf resultat_message_alerte.Text = My.Settings.ZENRETIX_SM_Autorisation_messages_alerte Then
                            NotifyIcon1.ShowBalloonTip(3000, "Alerte météorologique:", GetHTMLPage("http://www.meteo-bulles.example/commons_allversions/infos_bulles/alertes_meteo.htm"), ToolTipIcon.Warning)
                            Me.Text = "ZENRETIX Surveillance météorologique 5.6 Professional - ALERTE EN COURS..."
                            ToolStripButton_alerte.Text = "Alerte en cours..."
                            ToolStripButton_alerte.Visible = True
                            NotifyIcon1.Text = "1 alerte" & " - Clique droit pour afficher les informations"
                            AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Text = "Afficher l'alerte en cours..."
                            NotifyIcon1.Icon = My.Resources.notifyicon_alerte
                            ' No update is pending in this branch, so the update entry and
                            ' separator are hidden on every run, undoing a previous run that
                            ' showed them.
                            MettreÀJourLapplicationToolStripMenuItem.Visible = False
                            ToolStripSeparator_update.Visible = False
                        ElseIf resultat_message_infos.Text = My.Settings.ZENRETIX_SM_Autorisation_messages_infos Then
                            NotifyIcon1.ShowBalloonTip(3000, "Message d'information:", GetHTMLPage("http://www.meteo-bulles.example/commons_allversions/infos_bulles/actualites_zenretix.htm"), ToolTipIcon.Info)
                            Me.Text = "ZENRETIX Surveillance météorologique 5.6 Professional - [1 message]"
                            NotifyIcon1.Text = "1 message" & " - Clique droit pour afficher les informations"
                            NotifyIcon1.Icon = My.Resources.notifyicon_message
                            MettreÀJourLapplicationToolStripMenuItem.Visible = False
                            ToolStripSeparator_update.Visible = False
                        Else
                            ' Neither alert nor message: the tray text and title go back to their
                            ' plain forms, the icon to notifyicon, and the 'show latest' item is
                            ' disabled.
                            NotifyIcon1.Text = "Aucun message" & " - Clique droit pour afficher les informations"
                            Me.Text = "ZENRETIX Surveillance météorologique 5.6 Professional"
                            AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Enabled = False
                            NotifyIcon1.Icon = My.Resources.notifyicon
                            MettreÀJourLapplicationToolStripMenuItem.Visible = False
                            ToolStripSeparator_update.Visible = False
                            If Not My.Settings.ZENRETIX_SM_Explication_infobulles Then
                                If resultat_verification_maj.Text = My.Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour Then
                                Else
                                    NotifyIcon1.ShowBalloonTip(3000, "Nouvelle mise à jour disponible!", vbNewLine & "Une nouvelle mise à jour est disponible pour ZENRETIX Surveillance météorologique: " + vbNewLine + My.Settings.ZENRETIX_Update_1ere_Notification_contenu + vbNewLine + "Pour télécharger la mise à jour: Outils > Rechercher des mises à jour (Ctrl + U).", ToolTipIcon.Info)
                                    Me.Text = "ZENRETIX Surveillance météorologique 5.6 Professional - Nouvelle mise à jour disponible!"
                                End If
                            End If
                        End If
                    End If
                Else
                    ' Update-available branch. It repeats the same order of checks, but every leaf
                    ' shows the update entry, uses notifyicon_maj and adds the update notice to
                    ' the title and tray text.
                    If My.Settings.ZENRETIX_SM_Autorisation_affichage_infosbulles Then
                        If My.Settings.ZENRETIX_SM_Explication_infobulles Then
                            NotifyIcon1.ShowBalloonTip(3000, "À quoi sert les infos-bulles?",
                                                        vbNewLine + "Voici une nouveauté de ZENRETIX Surveillance météorologique." + vbNewLine +
                                                        "Grâce à cette info-bulle, vous pourrez être prévenu par nos serveurs d'évènements météorologiques dangereux, d'évènements importants concernant votre logiciel ou bien Studio Nimbus.",
                                                        ToolTipIcon.Info)
                            ' Unlike the first-run path in the no-update branch, this path leaves
                            ' the 'show latest' item enabled.
                            temps_maj_infobulle_statut_maj.Enabled = True
                            My.Settings.ZENRETIX_SM_Explication_infobulles = False
                            My.Settings.Save()
                        ElseIf resultat_message_alerte.Text = My.Settings.ZENRETIX_SM_Autorisation_messages_alerte Then
                            NotifyIcon1.ShowBalloonTip(3000, "Alerte météorologique:", GetHTMLPage("http://www.meteo-bulles.example/commons_allversions/infos_bulles/alertes_meteo.htm"), ToolTipIcon.Warning)
                            Me.Text = "ZENRETIX Surveillance météorologique 5.6 Professional - ALERTE EN COURS... - Nouvelle mise à jour disponible!"
                            NotifyIcon1.Text = "1 mise à jour disponible" & " - 1 alerte"
                            ToolStripButton_alerte.Text = "Alerte en cours..."
                            AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Text = "Afficher l'alerte en cours..."
                            ToolStripButton_alerte.Visible = True
                            NotifyIcon1.Icon = My.Resources.notifyicon_maj
                            MettreÀJourLapplicationToolStripMenuItem.Visible = True
                            ToolStripSeparator_update.Visible = True
                        ElseIf resultat_message_infos.Text = My.Settings.ZENRETIX_SM_Autorisation_messages_infos Then
                            ' The information balloon is shown, but ToolStripButton_alerte and the
                            ' 'show latest' caption are left as they were.
                            NotifyIcon1.ShowBalloonTip(3000, "Message d'information:", GetHTMLPage("http://www.meteo-bulles.example/commons_allversions/infos_bulles/actualites_zenretix.htm"), ToolTipIcon.Info)
                            Me.Text = "ZENRETIX Surveillance météorologique 5.6 Professional - [1 message] - Nouvelle mise à jour disponible!"
                            NotifyIcon1.Text = "1 mise à jour disponible" & " - 1 message"
                            NotifyIcon1.Icon = My.Resources.notifyicon_maj
                            MettreÀJourLapplicationToolStripMenuItem.Visible = True
                            ToolStripSeparator_update.Visible = True
                        Else
                            ' No message, but an update is pending: the update notice stays in the
                            ' tray text and title, and the update menu entry is shown.
                            NotifyIcon1.Text = "1 mise à jour disponible - Aucun message"
                            Me.Text = "ZENRETIX Surveillance météorologique 5.6 Professional - Nouvelle mise à jour disponible!"
                            AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Enabled = False
                            NotifyIcon1.Icon = My.Resources.notifyicon_maj
                            MettreÀJourLapplicationToolStripMenuItem.Visible = True
                            ToolStripSeparator_update.Visible = True
                            ' In this branch the update comparison has already failed, so whenever
                            ' this leaf runs the update balloon below appears with the text from
                            ' the fifth fetch.
                            If Not My.Settings.ZENRETIX_SM_Explication_infobulles Then
                                If resultat_verification_maj.Text = My.Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour Then
                                Else
                                    NotifyIcon1.ShowBalloonTip(3000, "Nouvelle mise à jour disponible!", vbNewLine & "Une nouvelle mise à jour est disponible pour ZENRETIX Surveillance météorologique: " + vbNewLine + My.Settings.ZENRETIX_Update_1ere_Notification_contenu + vbNewLine + "Pour télécharger la mise à jour: Outils > Rechercher des mises à jour (Ctrl + U).", ToolTipIcon.Info)
                                    Me.Text = "ZENRETIX Surveillance météorologique 5.6 Professional - Nouvelle mise à jour disponible!"
                                End If
                            End If
                        End If
                    End If
                End If
            Else
                ' New-version branch. This balloon is shown before the permission setting is
                ' checked, so it appears even when balloons are not allowed. Its text comes from
                ' GetHTMLPage.
                NotifyIcon1.ShowBalloonTip(3000, "Nouvelle version disponible!", GetHTMLPage("http://www.meteo-bulles.example/synchronisation_versions5/informations_mise_a_jour.htm"), ToolTipIcon.Info)
                ' Same leaf order again. Here the alert and message leaves change only the title,
                ' tray text, icon and menus, without balloons of their own.
                If My.Settings.ZENRETIX_SM_Autorisation_affichage_infosbulles Then
                    If My.Settings.ZENRETIX_SM_Explication_infobulles Then
                        NotifyIcon1.ShowBalloonTip(3000, "À quoi sert les infos-bulles?",
                                                   vbNewLine + "Voici une nouveauté de ZENRETIX Surveillance météorologique." + vbNewLine +
                                                   "Grâce à cette info-bulle, vous pourrez être prévenu par nos serveurs d'évènements météorologiques dangereux, d'évènements importants concernant votre logiciel ou bien Studio Nimbus.",
                                                   ToolTipIcon.Info)
                        ' The explanation balloon is requested right after the version balloon,
                        ' and the timer is enabled as on the other first-run paths.
                        temps_maj_infobulle_statut_maj.Enabled = True
                        My.Settings.ZENRETIX_SM_Explication_infobulles = False
                        My.Settings.Save()
                    ElseIf resultat_message_alerte.Text = My.Settings.ZENRETIX_SM_Autorisation_messages_alerte Then
                        ToolStripButton_alerte.Text = "Alerte en cours..."
                        Me.Text = "ZENRETIX Surveillance météorologique 5.6 Professional - ALERTE EN COURS... - Nouvelle mise à jour disponible!"
                        ToolStripButton_alerte.Visible = True
                        NotifyIcon1.Text = "1 mise à jour disponible - 1 alerte"
                        AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Text = "Afficher l'alerte en cours..."
                        NotifyIcon1.Icon = My.Resources.notifyicon_maj
                        MettreÀJourLapplicationToolStripMenuItem.Visible = True
                        ToolStripSeparator_update.Visible = True
                    ElseIf resultat_message_infos.Text = My.Settings.ZENRETIX_SM_Autorisation_messages_infos Then
                        NotifyIcon1.Text = "1 mise à jour disponible - 1 message"
                        Me.Text = "ZENRETIX Surveillance météorologique 5.6 Professional - [1 message] - Nouvelle mise à jour disponible!"
                        NotifyIcon1.Icon = My.Resources.notifyicon_maj
                        MettreÀJourLapplicationToolStripMenuItem.Visible = True
                        ToolStripSeparator_update.Visible = True
                    Else
                        NotifyIcon1.Text = "1 mise à jour disponible - Aucun message"
                        Me.Text = "ZENRETIX Surveillance météorologique 5.6 Professional - Nouvelle mise à jour disponible!"
                        AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Enabled = False
                        NotifyIcon1.Icon = My.Resources.notifyicon_maj
                        MettreÀJourLapplicationToolStripMenuItem.Visible = True
                        ToolStripSeparator_update.Visible = True
                        ' The update page has not been compared yet in this branch. The update
                        ' balloon appears only when its body also differs from
                        ' ZENRETIX_Update_Autorisation_de_mise_à_jour; otherwise the version
                        ' balloon is the only one.
                        If Not My.Settings.ZENRETIX_SM_Explication_infobulles Then
                            If resultat_verification_maj.Text = My.Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour Then
                            Else
                                NotifyIcon1.ShowBalloonTip(3000, "Nouvelle mise à jour disponible!", vbNewLine & "Une nouvelle mise à jour est disponible pour ZENRETIX Surveillance météorologique: " + vbNewLine + My.Settings.ZENRETIX_Update_1ere_Notification_contenu + vbNewLine + "Pour télécharger la mise à jour: Outils > Rechercher des mises à jour (Ctrl + U).", ToolTipIcon.Info)
                                Me.Text = "ZENRETIX Surveillance météorologique 5.6 Professional - Nouvelle mise à jour disponible!"
                            End If
                        End If
                    End If
                End If
            End If
        Else
            ' Offline branch. Both 'show' menu items are disabled, the connection-problem icon is
            ' set, an error balloon is shown, and Mode_HL is called last.
            NotifyIcon1.Text = "Impossible d'afficher les informations!"
            NotifyIcon1.ShowBalloonTip(3000, "Impossible de se connecter à internet!", vbNewLine & "Les informations contenues dans les infos-bulles n'ont pas pu être téléchargées." & vbNewLine & "Les cartes météorologiques risquent de ne pas s'afficher correctement." & vbNewLine & "Vérifiez votre connexion internet. Pour plus d'informations, rendez-vous dans le menu aide.", System.Windows.Forms.ToolTipIcon.Error)
            AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Enabled = False
            AfficherLeDernierAvisDalertePubliéToolStripMenuItem.Enabled = False
            NotifyIcon1.Icon = My.Resources.notifyicon_pbconnexion
            Mode_HL()
        End If
    End Sub

    ''' <summary>
    ''' Lighter refresh of the same status. It fetches the same four pages but not the fifth, shows
    ''' no balloon, and ignores the version page, the balloon permission setting and the explanation
    ''' flag. It decides only from the update, alert and information bodies, and never changes the
    ''' Visible state of ToolStripButton_alerte.
    ''' </summary>
    Private Sub infobulle_maj_statut()
        ' Same Nothing-initialised pattern as above, so each Finally closes only what was actually
        ' opened.
        Dim WebRespon_verif_maj As System.Net.HttpWebResponse = Nothing
        Dim WebRespon_verif_maj_msg_alert As System.Net.HttpWebResponse = Nothing
        Dim WebRespon_verif_maj_msg_infos As System.Net.HttpWebResponse = Nothing
        Dim WebRespon_verif_maj_2 As System.Net.HttpWebResponse = Nothing
        Dim reader_verif_maj As System.IO.StreamReader = Nothing
        Dim reader_verif_maj_msg_alert As System.IO.StreamReader = Nothing
        Dim reader_verif_maj_msg_infos As System.IO.StreamReader = Nothing
        Dim reader_verif_maj_2 As System.IO.StreamReader = Nothing
        ' Failures set the same shared connection flag that the decision below reads. A label
        ' whose fetch failed keeps its previous body.
        Try
            Dim WebReq_verif_maj As System.Net.HttpWebRequest
            WebReq_verif_maj = System.Net.HttpWebRequest.Create("http://www.meteo-bulles.example/synchronisation_versions5/verification_update.htm")
            WebRespon_verif_maj = WebReq_verif_maj.GetResponse
            reader_verif_maj = New System.IO.StreamReader(WebRespon_verif_maj.GetResponseStream())
            resultat_verification_update.Text = reader_verif_maj.ReadToEnd()
        Catch ex As Exception
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
        Finally
            If Not WebRespon_verif_maj Is Nothing Then WebRespon_verif_maj.Close()
            If Not reader_verif_maj Is Nothing Then reader_verif_maj.Close()
        End Try

        Try
            Dim WebReq_verif_maj_msg_alert As System.Net.HttpWebRequest
            WebReq_verif_maj_msg_alert = System.Net.HttpWebRequest.Create("http://www.meteo-bulles.example/commons_allversions/infos_bulles/Meteo.htm")
            WebRespon_verif_maj_msg_alert = WebReq_verif_maj_msg_alert.GetResponse
            reader_verif_maj_msg_alert = New System.IO.StreamReader(WebRespon_verif_maj_msg_alert.GetResponseStream())
            resultat_message_alerte.Text = reader_verif_maj_msg_alert.ReadToEnd()
        Catch ex As Exception
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
        Finally
            If Not WebRespon_verif_maj_msg_alert Is Nothing Then WebRespon_verif_maj_msg_alert.Close()
            If Not reader_verif_maj_msg_alert Is Nothing Then reader_verif_maj_msg_alert.Close()
        End Try

        Try
            Dim WebReq_verif_maj_msg_infos As System.Net.HttpWebRequest
            WebReq_verif_maj_msg_infos = System.Net.HttpWebRequest.Create("http://www.meteo-bulles.example/commons_allversions/infos_bulles/Actualites.htm")
            WebRespon_verif_maj_msg_infos = WebReq_verif_maj_msg_infos.GetResponse
            reader_verif_maj_msg_infos = New System.IO.StreamReader(WebRespon_verif_maj_msg_infos.GetResponseStream())
            resultat_message_infos.Text = reader_verif_maj_msg_infos.ReadToEnd()
        Catch ex As Exception
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
        Finally
            If Not WebRespon_verif_maj_msg_infos Is Nothing Then WebRespon_verif_maj_msg_infos.Close()
            If Not reader_verif_maj_msg_infos Is Nothing Then reader_verif_maj_msg_infos.Close()
        End Try

        Try
            Dim WebReq_verif_maj_2 As System.Net.HttpWebRequest
            WebReq_verif_maj_2 = System.Net.HttpWebRequest.Create("http://www.meteo-bulles.example/synchronisation_versions5/verification_maj.htm")
            WebRespon_verif_maj_2 = WebReq_verif_maj_2.GetResponse
            reader_verif_maj_2 = New System.IO.StreamReader(WebRespon_verif_maj_2.GetResponseStream())
            resultat_verification_maj.Text = reader_verif_maj_2.ReadToEnd()
        Catch ex As Exception
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
        Finally
            If Not WebRespon_verif_maj_2 Is Nothing Then WebRespon_verif_maj_2.Close()
            If Not reader_verif_maj_2 Is Nothing Then reader_verif_maj_2.Close()
        End Try

        ' The tray icon is made visible before its text and icon are set, so it appears on the
        ' offline path as well.
        NotifyIcon1.Visible = True
        AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Text = "Afficher le message en cours..."

        ' As in Infobulles_mode_complet, a flag left True by an earlier run also leads to the
        ' offline branch.
        If Not My.Settings.ZENRETIX_SM_Connexion_internet_défaillante Then
            ' The update comparison chooses between the no-update leaves, which hide the update
            ' entry and separator, and the update leaves, which show them with notifyicon_maj.
            If resultat_verification_maj.Text = My.Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour Then
                ' Example: the update body equals its setting and the alert body equals
                ' ZENRETIX_SM_Autorisation_messages_alerte. The tray text becomes '1 alerte -
                ' Clique droit pour afficher les informations', the title ends 'ALERTE EN
                ' COURS...', and the icon is notifyicon_alerte.
                If resultat_message_alerte.Text = My.Settings.ZENRETIX_SM_Autorisation_messages_alerte Then
                    NotifyIcon1.Text = "1 alerte" & " - Clique droit pour afficher les informations"
                    Me.Text = "ZENRETIX Surveillance météorologique 5.6 Professional - ALERTE EN COURS..."
                    NotifyIcon1.Icon = My.Resources.notifyicon_alerte
                    ToolStripButton_alerte.Text = "Alerte en cours..."
                    AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Text = "Afficher l'alerte en cours..."
                    MettreÀJourLapplicationToolStripMenuItem.Visible = False
                    ToolStripSeparator_update.Visible = False
                ElseIf resultat_message_infos.Text = My.Settings.ZENRETIX_SM_Autorisation_messages_infos Then
                    NotifyIcon1.Text = "1 message" & " - Clique droit pour afficher les informations"
                    Me.Text = "ZENRETIX Surveillance météorologique 5.6 Professional - [1 message]"
                    NotifyIcon1.Icon = My.Resources.notifyicon_message
                    ' Non-alert leaves restore the default button caption, so an alert that has
                    ' ended no longer reads 'Alerte en cours...' after this refresh.
                    ToolStripButton_alerte.Text = "Dernière alerte météorologique"
                    MettreÀJourLapplicationToolStripMenuItem.Visible = False
                    ToolStripSeparator_update.Visible = False
                Else
                    NotifyIcon1.Text = "Aucun message" & " - Clique droit pour afficher les informations"
                    Me.Text = "ZENRETIX Surveillance météorologique 5.6 Professional"
                    ' This disabling is one-way within this file; a later alert or message leaves
                    ' the item disabled.
                    AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Enabled = False
                    NotifyIcon1.Icon = My.Resources.notifyicon
                    ToolStripButton_alerte.Text = "Dernière alerte météorologique"
                    MettreÀJourLapplicationToolStripMenuItem.Visible = False
                    ToolStripSeparator_update.Visible = False
                End If
            Else
                ' Update leaves mirror the ones above, but the update notice is added to the tray
                ' text and title and the update entry is shown.
                If resultat_message_alerte.Text = My.Settings.ZENRETIX_SM_Autorisation_messages_alerte Then
                    NotifyIcon1.Text = "1 mise à jour disponible - 1 alerte"
                    Me.Text = "ZENRETIX Surveillance météorologique 5.6 Professional - ALERTE EN COURS... - Nouvelle mise à jour disponible!"
                    ToolStripButton_alerte.Text = "Alerte en cours..."
                    AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Text = "Afficher l'alerte en cours..."
                    NotifyIcon1.Icon = My.Resources.notifyicon_maj
                    MettreÀJourLapplicationToolStripMenuItem.Visible = True
                    ToolStripSeparator_update.Visible = True
                ElseIf resultat_message_infos.Text = My.Settings.ZENRETIX_SM_Autorisation_messages_infos Then
                    NotifyIcon1.Text = "1 mise à jour disponible - 1 message"
                    Me.Text = "ZENRETIX Surveillance météorologique 5.6 Professional - [1 message] - Nouvelle mise à jour disponible!"
                    ToolStripButton_alerte.Text = "Dernière alerte météorologique"
                    NotifyIcon1.Icon = My.Resources.notifyicon_maj
                    MettreÀJourLapplicationToolStripMenuItem.Visible = True
                    ToolStripSeparator_update.Visible = True
                Else
                    NotifyIcon1.Text = "1 mise à jour disponible - Aucun message"
                    Me.Text = "ZENRETIX Surveillance météorologique 5.6 Professional - Nouvelle mise à jour disponible!"
                    AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Enabled = False
                    NotifyIcon1.Icon = My.Resources.notifyicon_maj
                    ToolStripButton_alerte.Text = "Dernière alerte météorologique"
                    MettreÀJourLapplicationToolStripMenuItem.Visible = True
                    ToolStripSeparator_update.Visible = True
                End If
            End If

        Else
            ' Unlike Infobulles_mode_complet, no balloon is shown and Mode_HL is not called. The
            ' icon, tray text and disabled menu items are the only signals.
            NotifyIcon1.Text = "Impossible d'afficher les informations!"
            AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Enabled = False
            AfficherLeDernierAvisDalertePubliéToolStripMenuItem.Enabled = False
            NotifyIcon1.Icon = My.Resources.notifyicon_pbconnexion
        End If
    End Sub

End Class
