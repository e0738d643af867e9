' These tests start the main window and check its first display, the record of an unclean exit,
' and the taskbar buttons. Each body runs through Sur_fil_UI, so it gets fresh settings, a fresh
' copy of the server content and a Répondeur that answers modal boxes. The expected texts and
' values come from the files in the bench's content folder.
Imports System.Reflection

Public Class Demarrage

    <Fact>
    Public Sub Le_programme_ouvre_sa_fenetre_principale_qui_affiche_les_actualites_et_la_meteo()
        Sur_fil_UI(Sub()
                       Dim application As New IxmeDex.My.MyApplication()
                       ' OnCreateMainForm and MainForm are not public members of the application
                       ' base class, so reflection is used to build the window the same way
                       ' program startup does, but without starting its message loop.
                       application.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(application, Nothing)
                       Dim f As IxmeDex.fenetre1 = CType(application.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(application), IxmeDex.fenetre1)
                       f.Show()
                       ' A single DoEvents pass runs the messages queued by Show before the
                       ' checks. Unlike Fenêtre, it does not wait for the online pictures to load.
                       Application.DoEvents()
                       Assert.StartsWith("Orages attendus ce week-end", f.Actualites.Text)
                       Assert.True(f.texte_nouveau1.Visible)
                       Assert.StartsWith("Saviez-vous", f.saviez_vous.Text)
                       Assert.Equal("ZENRETIX Surveillance météorologique 5.6 Professional", f.Text)
                       Assert.Equal("Paris", f.Location_texte.Text)
                       ' Valeur_météo adds "°C", so the observation file served for the city must
                       ' give temperature=14.
                       Assert.Equal("14°C", f.Temperature_texte.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Quitter_par_le_menu_evite_le_rapport_d_arret_incorrect_au_prochain_demarrage()
        Sur_fil_UI(Sub()
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       ' Tic runs the check at once. The flag is then true while the window is
                       ' open, and quitting from the menu must clear it.
                       Tic(f.Vérification_arrêt_incorrect)
                       Assert.True(Réglages.ZENRETIX_SM_Arrêt_incorrect)
                       f.QuitterToolStripMenuItem1.PerformClick()
                       Assert.False(Réglages.ZENRETIX_SM_Arrêt_incorrect)
                       Assert.True(f.IsDisposed)

                       ' This second window stands for the next start. No recorded box text means
                       ' no unclean-exit report was offered.
                       Dim suivante As IxmeDex.fenetre1 = Fenêtre()
                       Tic(suivante.Vérification_arrêt_incorrect)
                       Assert.Empty(Dialogues.Textes)
                       Assert.False(Réglages.ZENRETIX_SM_Affichage_rapport_dernier_arrêt_incorrect)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Apres_un_arret_incorrect_le_rapport_est_propose_dans_l_utilitaire_de_message()
        Sur_fil_UI(Sub()
                       Réglages.ZENRETIX_SM_Arrêt_incorrect = True
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       ' The question opens inside the tick. Its own message loop lets Répondeur's
                       ' timer record the text and answer Yes, which opens Dialog1.
                       Dialogues.Répondre = Function(boîte) DialogResult.Yes
                       Tic(f.Vérification_arrêt_incorrect)
                       Assert.Contains("ne s'est pas fermé correctement", Dialogues.Tout)
                       Assert.True(IxmeDex.My.MyProject.Forms.Dialog1.Visible)
                       Assert.Equal("Gestion des arrêts non planifiés", IxmeDex.My.MyProject.Forms.Dialog1.lien_ouverture_prog.Text)
                       Assert.True(Réglages.ZENRETIX_SM_Affichage_rapport_dernier_arrêt_incorrect)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Les_boutons_de_la_barre_des_taches_ouvrent_les_outils()
        Sur_fil_UI(Sub()
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       ' Boutons gives the buttons the window registered for its handle. Cliquer
                       ' raises each Click as the taskbar would.
                       Dim boutons = Microsoft.WindowsAPICodePack.Taskbar.TaskbarManager.Instance.ThumbnailToolBars.Boutons(f.Handle)
                       Assert.Equal(4, boutons.Count)
                       For Each bouton In boutons
                           bouton.Cliquer()
                       Next
                       Dim fenêtres = IxmeDex.My.MyProject.Forms
                       Assert.True(fenêtres.Cartes.Visible)
                       Assert.True(fenêtres.calculs_orageux.Visible)
                       Assert.True(fenêtres.Navigateur.Visible)
                       Assert.True(fenêtres.Aide.Visible)
                   End Sub)
    End Sub

End Class
