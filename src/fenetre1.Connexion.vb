' Downloads web text, reports a parent folder of the user's application data, and switches the
' main form between an offline state and an online state. Mode_HL records the offline flag in the
' settings, puts the offline label in the title, shows the go-online controls and disables every
' refresh control along with the refresh-scheduling timer. Retour_en_ligne asks the system whether
' a connection exists, then re-enables the same controls, reloads the browsers and images, and
' fetches two text blocks. Any unexpected exception during that work sends it back through
' Mode_HL. The two methods toggle the same list of controls, so a control added to one list must
' also be added to the other.
Imports System.Net
Imports System.IO
Partial Public Class fenetre1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These control fields belong to this partial part of the form; WithEvents lets handler
    ''' methods attach to them with Handles clauses.
    ''' </summary>
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents EnvoyerUnMessageInstantanéeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DepuisWindowsLiveMessengerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator25 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ZENRETIXStormCalcToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditeurDeRapportALPHAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator26 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LicenceProduitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage32 As System.Windows.Forms.TabPage
    Friend WithEvents actualisation19 As System.Windows.Forms.Button
    Friend WithEvents Button_mail18 As System.Windows.Forms.Button
    Friend WithEvents WebBrowser19 As System.Windows.Forms.WebBrowser
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator27 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator28 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PersonnalisationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator29 As System.Windows.Forms.ToolStripSeparator

    ''' <summary>
    ''' Returns the whole body of the page as one string, or an empty string if the URI is malformed
    ''' or the request or read throws.
    ''' </summary>
    Public Function GetHTMLPage(ByVal RequestUrl As String) As String
        ' Fonction de téléchargement des pages Web
        Try
            Dim uri As New Uri(RequestUrl)
            Dim wr As HttpWebRequest = DirectCast(HttpWebRequest.CreateDefault(uri), HttpWebRequest)
            ' The Accept and User-Agent values come from constants defined elsewhere in the class,
            ' so every page fetched here sends the same headers.
            wr.Accept = ACCEPT
            wr.UserAgent = USER_AGENT
            ' Keep-alive lets the connection be reused for later requests to the same server once
            ' the response is closed below.
            wr.KeepAlive = True

            Dim retval As String = ""
            Dim response As WebResponse = wr.GetResponse()
            Dim reader As New StreamReader(response.GetResponseStream())

            ' The loop appends vbCr before each line and checks for Nothing only after appending,
            ' so a body of lines "a" and "b" yields vbCr a vbCr b vbCr: the result has a leading
            ' and a trailing carriage return and no line feeds.
            Dim data As String
            Do
                data = reader.ReadLine()
                retval &= vbCr & data
                ' DoEvents runs queued window messages, clicks included, between lines, so the
                ' form stays responsive while the body downloads but its handlers can run before
                ' this method returns.
                Application.DoEvents()
            Loop While Not data Is Nothing
            ' Closing the response frees its connection for the next request to the same server.
            response.Close()

            Return retval
        Catch
            ' Callers cannot tell a failed download from an empty page, since both return "".
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Drops the last path segment of the per-user application data folder, so a path ending in
    ''' \A\B\C becomes one ending in \A\B.
    ''' </summary>
    Public Function GetAppData() As String
        Dim chemin As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
        ' If the path contained no backslash, LastIndexOf would return -1 and Remove would throw
        ' ArgumentOutOfRangeException.
        Return chemin.Remove(chemin.LastIndexOf("\"))
    End Function

#Region "Rétablissement de la connexion internet"
    ''' <summary>
    ''' Also called from both failure paths of Retour_en_ligne, so it must leave the form consistent
    ''' even when part of the online setup has already run.
    ''' </summary>
    Private Sub Mode_HL()
        ' Rétrogradation au mode hors-ligne accompagné d'une configuration des différentes modifications à apporter à la fenêtre
        My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
        ' The title text is the visible sign of the offline state; Retour_en_ligne writes the same
        ' title without the bracketed suffix.
        Me.Text = "ZENRETIX Surveillance météorologique 5.6 Professional [Exécuté en mode hors-ligne]"
        ' The go-online menu item and button are enabled here and disabled when the form returns
        ' online, so only one of the two modes is offered at a time.
        PasserEnModeEnLigneToolStripMenuItem.Enabled = True
        bouton_passage_en_ligne.Visible = True

        RéactualiserLesDonnéesTéléchargéesToolStripMenuItem.Enabled = False
        ToolStripButton_Réactualiserlesdonnéestéléchargées.Enabled = False

        ToolStripButton_alerte.Enabled = False

        actualisation1.Enabled = False
        actualisation10.Enabled = False
        actualisation11.Enabled = False
        actualisation12.Enabled = False
        actualisation13.Enabled = False
        actualisation2.Enabled = False
        actualisation3.Enabled = False
        actualisation4.Enabled = False
        actualisation5.Enabled = False
        actualisation6.Enabled = False
        actualisation7.Enabled = False
        actualisation8.Enabled = False
        actualisation9.Enabled = False
        actualisation32.Enabled = False
        actualisation33.Enabled = False
        actualisation34.Enabled = False

        actualisation15.Enabled = False
        actualisation16.Enabled = False
        actualisation18.Enabled = False
        actualisation19.Enabled = False

        Button1.Enabled = False

        Revenir_carte_vigilance.Enabled = False

        Voir_rapport1.Enabled = False
        voir_rapport2.Enabled = False

        Button12h.Enabled = False
        Button18H.Enabled = False
        Button24H.Enabled = False
        Button30H.Enabled = False
        Button36H.Enabled = False
        Button42H.Enabled = False
        Button48H.Enabled = False

        Radiosondage_ajaccio.Enabled = False
        Radiosondage_bordeaux.Enabled = False
        Radiosondage_brest.Enabled = False
        Radiosondage_nancy.Enabled = False
        Radiosondage_nimes.Enabled = False
        Radiosondage_trappes.Enabled = False

        Analyse_250.Enabled = False
        Analyse_500.Enabled = False
        Analyse_850_1.Enabled = False
        Analyse_850_2.Enabled = False

        Control_animation1.Enabled = False
        Control_animation2.Enabled = False
        Control_animation3.Enabled = False
        Control_fixe1.Enabled = False
        Control_fixe2.Enabled = False

        ' Stopping this timer prevents scheduled refreshes while offline; Retour_en_ligne
        ' re-enables it.
        temps_début_actualisation.Enabled = False
    End Sub

    ''' <summary>
    ''' Retries the connection, and is expected to run only while the form is in the offline state
    ''' set by Mode_HL.
    ''' </summary>
    Private Sub Retour_en_ligne()
        ' Fonction qui verifie le retour de la connexion internet à partir du mode hors-ligne et ainsi remonter les fonctions bannies

        Me.Cursor = Cursors.WaitCursor

        Dim connexion As Long = 0

        Dim Connecté As Boolean

        ' InternetGetConnectedState only reports whether the system has a connection, not whether
        ' the server answers, so a True here can still lead to failed downloads and the catch
        ' below.
        Connecté = InternetGetConnectedState(connexion, 0)

        ' The flag is set to False before any download, and Mode_HL sets it back to True if a
        ' later step throws.
        If Connecté = True Then

            ' Réactivation du mode "EN LIGNE"
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = False
            Me.Text = "ZENRETIX Surveillance météorologique 5.6 Professional"
            PasserEnModeEnLigneToolStripMenuItem.Enabled = False
            bouton_passage_en_ligne.Visible = False

            ' Téléchargement des informations actualisées venant du réseau

            Try
                ' Réactualisation de tous les navigateurs "WebBrowser" (caches internes actualisés)
                WebBrowser1.Refresh()
                ' Refresh reloads each browser's current page; a browser with no page loaded yet
                ' has nothing to reload.
                WebBrowser2.Refresh()
                WebBrowser3.Refresh()
                WebBrowser4.Refresh()
                WebBrowser5.Refresh()
                WebBrowser6.Refresh()
                WebBrowser7.Refresh()
                WebBrowser8.Refresh()
                WebBrowser81.Refresh()
                WebBrowser9.Refresh()
                WebBrowser91.Refresh()
                WebBrowser10.Refresh()
                WebBrowser101.Refresh()
                WebBrowser11.Refresh()
                WebBrowser111.Refresh()
                WebBrowser12.Refresh()
                WebBrowser121.Refresh()
                WebBrowser13.Refresh()
                WebBrowser131.Refresh()
                WebBrowser14.Refresh()
                WebBrowser15.Refresh()
                WebBrowser16.Refresh()
                WebBrowser17.Refresh()
                WebBrowser18.Refresh()
                WebBrowser19.Refresh()

                ' Réactualisation de toutes les images de la météo
                Webbrowser_image_1.Load()
                ' PictureBox.Load with no argument reloads from the ImageLocation already set on
                ' each control; a failed load throws and reaches the outer catch.
                Webbrowser_image_2.Load()
                Webbrowser_image_3.Load()
                PictureBox26.Load()
                PictureBox27.Load()

                ' Réactualisation des publicités de l'accueil
                pubs_accueil.Load()

                ' Actualisation des informations sur le serveur (actualités, saviez-vous)
                saviez_vous.Font = New Font(saviez_vous.Font, FontStyle.Regular)
                saviez_vous.ForeColor = Color.Black

                Actualites.Font = New Font(Actualites.Font, FontStyle.Regular)
                Actualites.ForeColor = Color.Black

                temps_début_actualisation.Enabled = True ' Réactivation du temporisateur de programmation de l'actualisation (bloqué en cas de déconnexion)

                ' Réactivation des boutons de reactualisation seulement à ce moment car sinon les actualisations sont effectuées deux fois

                ' Activation des boutons de réactualisation
                RéactualiserLesDonnéesTéléchargéesToolStripMenuItem.Enabled = True
                ToolStripButton_Réactualiserlesdonnéestéléchargées.Enabled = True

                ToolStripButton_alerte.Enabled = True

                actualisation1.Enabled = True
                actualisation10.Enabled = True
                actualisation11.Enabled = True
                actualisation12.Enabled = True
                actualisation13.Enabled = True
                actualisation2.Enabled = True
                actualisation3.Enabled = True
                actualisation4.Enabled = True
                actualisation5.Enabled = True
                actualisation6.Enabled = True
                actualisation7.Enabled = True
                actualisation8.Enabled = True
                actualisation9.Enabled = True
                actualisation32.Enabled = True
                actualisation33.Enabled = True
                actualisation34.Enabled = True

                actualisation15.Enabled = True
                actualisation16.Enabled = True
                actualisation18.Enabled = True
                actualisation19.Enabled = True

                Button1.Enabled = True

                Revenir_carte_vigilance.Enabled = True

                Voir_rapport1.Enabled = True
                voir_rapport2.Enabled = True

                Button12h.Enabled = True
                Button18H.Enabled = True
                Button24H.Enabled = True
                Button30H.Enabled = True
                Button36H.Enabled = True
                Button42H.Enabled = True
                Button48H.Enabled = True

                Radiosondage_ajaccio.Enabled = True
                Radiosondage_bordeaux.Enabled = True
                Radiosondage_brest.Enabled = True
                Radiosondage_nancy.Enabled = True
                Radiosondage_nimes.Enabled = True
                Radiosondage_trappes.Enabled = True

                Analyse_250.Enabled = True
                Analyse_500.Enabled = True
                Analyse_850_1.Enabled = True
                Analyse_850_2.Enabled = True

                Control_animation1.Enabled = True
                Control_animation2.Enabled = True
                Control_animation3.Enabled = True
                Control_fixe1.Enabled = True
                Control_fixe2.Enabled = True


                ' Activation des infobulles
                Infobulles_mode_complet()

                ' Actuailsation des actualités et du "saviez-vous ?"
                Dim req01 As HttpWebRequest
                ' Response and reader start as Nothing so the Finally block can close only what
                ' was actually opened.
                Dim rep01 As HttpWebResponse = Nothing
                Dim flux01 As StreamReader = Nothing

                Try
                    req01 = WebRequest.Create("http://www.editeur-meteo.example/commons_allversions/actualites/actualites_meteo.htm")
                    rep01 = req01.GetResponse()

                    flux01 = New StreamReader(rep01.GetResponseStream())
                    ' The raw body of the file is shown as-is in the label, markup included.
                    Actualites.Text = flux01.ReadToEnd()

                Catch ex As Exception
                    ' En cas d'erreur
                    Actualites.Text = "Les informations n'ont pas pu être téléchargées. Vérifiez votre connexion internet."
                    ' Mise en place de la mise en forme correcte    
                    Actualites.Font = New Font(Actualites.Font, FontStyle.Bold)
                    ' This failure is handled here, so the second fetch and the rest of the online
                    ' setup still run.
                    Actualites.ForeColor = Color.DarkRed
                Finally
                    ' Fermeture/libération des objets liés au flux de téléchargement
                    If rep01 IsNot Nothing Then rep01.Close()
                    ' The response is closed before the reader that wraps its stream; both closes
                    ' run whether the fetch succeeded or failed.
                    If flux01 IsNot Nothing Then flux01.Close()
                End Try

                Dim req As HttpWebRequest
                Dim rep As HttpWebResponse = Nothing
                Dim flux As StreamReader = Nothing

                Try
                    ' This fetch runs independently of the first; if either one fails, only its
                    ' own label shows the error text.
                    req = WebRequest.Create("http://www.editeur-meteo.example/synchronisation_versions5/saviezvous.htm")
                    rep = req.GetResponse()

                    flux = New StreamReader(rep.GetResponseStream())
                    saviez_vous.Text = flux.ReadToEnd()

                Catch ex As Exception
                    ' En cas d'erreur
                    saviez_vous.Text = "Les informations n'ont pas pu être téléchargées. Vérifiez votre connexion internet."
                    ' Mise en place de la mise en forme correcte    
                    saviez_vous.Font = New Font(saviez_vous.Font, FontStyle.Bold)
                    saviez_vous.ForeColor = Color.DarkRed
                Finally
                    ' Fermeture/libération des objets liés au flux de téléchargement
                    If rep IsNot Nothing Then rep.Close()
                    If flux IsNot Nothing Then flux.Close()
                End Try

                ' Any exception from this call, or from the timer starts and sound below, is
                ' caught by the outer catch and reverts to offline mode.
                Exécuter_module_météo()

                ' This timer restarts only on the success path; when the connection check fails it
                ' is left as it is.
                temps_fin_actualisation.Start() ' Réactivation du compteur de temps

                ' Relance de temporisateur "Affichage des infobulles"
                temps_affichage_infobulle.Start()


                ' Notification de réactualisation
                If My.Settings.ZENRETIX_SM_Autorisation_notification_reactualisation = True Then
                    ' Background mode starts playback and returns at once, so the sound does not
                    ' delay the rest of the method.
                    My.Computer.Audio.Play(My.Resources.Notify, AudioPlayMode.Background)
                End If

            Catch ex As Exception

                ' Erreur lors du téléchargement des données
                MsgBox("Certaines données n'ont pas pu être téléchargées correctement. Ces dernières ne seront mises à jour qu'au prochain démarrage de l'application." + vbNewLine + vbNewLine + "ZENRETIX Surveillance météorologique va rester en mode hors-ligne.", MsgBoxStyle.Exclamation, "Erreur de sortie du mode hors-ligne")

                ' Mode_HL disables the controls that were already enabled above and sets the
                ' offline flag back to True, so a partial success still leaves the form fully
                ' offline.
                Mode_HL()

            End Try

        Else

            MsgBox("Vous n'êtes toujours pas connecté à Internet." + vbNewLine + vbNewLine + "ZENRETIX Surveillance météorologique va continuer à s'exécuter en mode hors ligne, cependant certaines fonctions seront indisponibles.", MsgBoxStyle.Exclamation, "Erreur de sortie du mode hors-ligne")

            ' Mode_HL runs again here even though the form is already offline, restoring the
            ' offline flag and title that nothing in this branch has changed.
            Mode_HL()

        End If

        ' Both branches reach this line, so the wait cursor is always cleared after the dialogs
        ' close.
        Me.Cursor = Cursors.Arrow

    End Sub
#End Region

End Class
