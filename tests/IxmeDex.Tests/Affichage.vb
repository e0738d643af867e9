Imports System.Drawing.Printing

''' <summary>
''' Each test runs its body through Sur_fil_UI, so settings are reset and the server content is
''' copied fresh before it. The body opens the main window with Fenêtre, drives menus with
''' PerformClick or Cliquer, and answers any modal dialog through Dialogues.Répondre, which must be
''' set before the click that opens the dialog.
''' </summary>
Public Class Affichage

    ''' <summary>
    ''' Depth-first search of the control tree. Each child is tested before its own children, and
    ''' the first match in Controls order is returned, or Nothing when no control of type T exists.
    ''' For example, a ComboBox inside a Panel is found by the recursive call into the Panel.
    ''' </summary>
    Private Shared Function Contrôle(Of T As Control)(ByVal parent As Control) As T
        For Each enfant As Control In parent.Controls
            If TypeOf enfant Is T Then Return CType(enfant, T)
            Dim trouvé As T = Contrôle(Of T)(enfant)
            If trouvé IsNot Nothing Then Return trouvé
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub La_barre_d_outils_et_l_horloge_masquees_le_restent_au_demarrage_suivant()
        Sur_fil_UI(Sub()
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       ' Each PerformClick toggles its menu item, so after one click each the
                       ' toolbar and the clock are hidden.
                       f.BarreDoutilsToolStripMenuItem1.PerformClick()
                       f.HorlogeToolStripMenuItem1.PerformClick()
                       Assert.False(f.ToolStrip1.Visible)
                       Assert.False(f.heure.Visible)
                       f.InformationsDaffichageTemporaireToolStripMenuItem.PerformClick()
                       Assert.False(f.texte_reactualisation_manuel.Visible)

                       ' Fenêtre clears My.Forms.fenetre1 and builds a new window, while settings
                       ' are reset only once per Sur_fil_UI. This second window therefore starts
                       ' from what the first one saved, as a next launch would.
                       Dim suivante As IxmeDex.fenetre1 = Fenêtre()
                       Assert.False(suivante.ToolStrip1.Visible)
                       Assert.False(suivante.BarreDoutilsToolStripMenuItem1.Checked)
                       Assert.False(suivante.heure.Visible)
                       Assert.False(suivante.heure_picture.Visible)
                       Assert.False(suivante.HorlogeToolStripMenuItem1.Checked)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Le_theme_choisi_est_applique_et_enregistre()
        Sur_fil_UI(Sub()
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       ' The Répondeur timer calls this for each visible modal form. It selects
                       ' the theme in the first ComboBox found, and returning OK becomes that
                       ' form's DialogResult, which closes it.
                       Dialogues.Répondre = Function(boîte)
                                                Contrôle(Of ComboBox)(boîte).SelectedItem = "Thème orageux"
                                                Return DialogResult.OK
                                            End Function
                       f.PersonnalisationToolStripMenuItem.PerformClick()
                       Assert.Equal("Thème orageux", Réglages.ZENRETIX_SM_choix_theme)
                       Assert.Equal(Color.FromArgb(226, 236, 236), f.BackColor)
                       Assert.Equal(Color.White, f.ToolStripButton_Accueil.ForeColor)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Les_options_avancees_modifient_et_enregistrent_les_parametres()
        Sur_fil_UI(Sub()
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       Dialogues.Répondre = Function(boîte)
                                                ' The grid's SelectedObject is cast to the settings
                                                ' class and edited directly, as a user would in the
                                                ' grid.
                                                CType(Contrôle(Of PropertyGrid)(boîte).SelectedObject, IxmeDex.My.MySettings).ZENRETIX_SM_Nom_Ville = "Lyon"
                                                Return DialogResult.Cancel
                                            End Function
                       f.OptionsAvancéesToolStripMenuItem1.PerformClick()
                       ' Reload rereads the stored settings and drops unsaved values. "Lyon"
                       ' survives only if the program saved the change, even though the dialog was
                       ' answered with Cancel.
                       Réglages.Reload()
                       Assert.Equal("Lyon", Réglages.ZENRETIX_SM_Nom_Ville)
                   End Sub)
    End Sub

    <Fact>
    Public Sub L_activation_de_licence_est_refusee_par_le_serveur_de_licences()
        Sur_fil_UI(Sub()
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       Dialogues.Répondre = Function(boîte)
                                                ' Message boxes have no TextBox, so the key is typed
                                                ' only into the dialog that has one; OK answers both
                                                ' kinds.
                                                Dim clé As TextBox = Contrôle(Of TextBox)(boîte)
                                                If clé IsNot Nothing Then clé.Text = "ABCD-1234-EFGH-5678"
                                                Return DialogResult.OK
                                            End Function
                       f.LicenceProduitToolStripMenuItem.PerformClick()
                       Assert.Contains("n'a pas été acceptée par le serveur de licences", Dialogues.Tout)
                       Assert.DoesNotContain("activée", Dialogues.Tout)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Les_legendes_et_la_carte_affichee_s_impriment()
        Sur_fil_UI(Sub()
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       ' Cancel answers every dialog the menu opens. The document it leaves in
                       ' PrintDialog1 is then paged by hand below.
                       Dialogues.Répondre = Function(boîte) DialogResult.Cancel
                       f.ImprimerLesLégendesToolStripMenuItem.PerformClick()
                       Dim document As PrintDocument = f.PrintDialog1.Document
                       Assert.Equal("Légendes des cartes", document.DocumentName)
                       ' Sans imprimante ici, les pages sont dessinées sur une image A4
                       Dim pages As Integer = 0
                       Dim page As PrintPageEventArgs
                       Do
                           Using feuille As New Bitmap(827, 1169), dessin As Graphics = Graphics.FromImage(feuille)
                               ' At 100 units per inch, 827 × 1169 is A4. The margin rectangle
                               ' leaves 100 on each side: 827 − 200 = 627 and 1169 − 200 = 969.
                               page = New PrintPageEventArgs(dessin, New Rectangle(100, 100, 627, 969), New Rectangle(0, 0, 827, 1169), Nothing)
                               ' OnPrintPage is protected, so reflection raises PrintPage with
                               ' these arguments, one call per page. The handler sets HasMorePages
                               ' when another page follows.
                               GetType(PrintDocument).GetMethod("OnPrintPage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(document, {page})
                               pages += 1
                           End Using
                       Loop While page.HasMorePages AndAlso pages < 20
                       ' The cap of 20 stops a document that never ends. Requiring 2 to 19 pages
                       ' means the legends fill more than one page and finish before the cap.
                       Assert.InRange(pages, 2, 19)
                       ' La carte affichée s'imprime telle qu'elle est à l'écran
                       f.TabControl1.SelectedIndex = 4
                       f.ImprimerToolStripMenuItem.PerformClick()
                       Assert.Equal("Radar impacts de foudre", f.PrintDialog1.Document.DocumentName)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Inscription_et_desinscription_a_ZENRETIX_Total_Care()
        Sur_fil_UI(Sub()
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       Assert.False(f.DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem.Enabled)
                       ' Yes answers the confirmation dialogs of both enrolment and withdrawal.
                       Dialogues.Répondre = Function(boîte) DialogResult.Yes
                       f.InscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem1.PerformClick()
                       Assert.True(Réglages.ZENRETIX_Total_Care_Inscription)
                       Assert.True(f.DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem.Enabled)
                       f.DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem.PerformClick()
                       Assert.False(Réglages.ZENRETIX_Total_Care_Inscription)
                   End Sub)
    End Sub

    <Fact>
    Public Sub L_aide_l_article_et_le_site_s_ouvrent_dans_le_programme()
        Sur_fil_UI(Sub()
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       f.ToolStripButton_Aide.PerformClick()
                       Assert.Contains("Bulletin de vigilance", IxmeDex.My.MyProject.Forms.Aide.texte_aide.Text)
                       ' The marker is shown before the news are opened and must disappear once
                       ' Actualites is clicked.
                       Assert.True(f.texte_nouveau1.Visible)
                       ' Actualites has no PerformClick; Cliquer raises its protected OnClick.
                       Cliquer(f.Actualites)
                       Assert.False(f.texte_nouveau1.Visible)
                       Assert.True(IxmeDex.My.MyProject.Forms.Navigateur.Visible)
                       f.ÀProposDeCeLogicielToolStripMenuItem.PerformClick()
                       Assert.Contains("ZENRETIX Surveillance météorologique 5.6 Professional", Dialogues.Tout)
                       ' La boîte nomme la version du programme démarré (ici, celle du lanceur des tests)
                       Assert.Equal("5.6.0.0", GetType(IxmeDex.fenetre1).Assembly.GetName().Version.ToString())
                   End Sub)
    End Sub

    <Fact>
    Public Sub Rechercher_les_mises_a_jour_depuis_le_menu()
        Sur_fil_UI(Sub()
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       f.RechercherDesMisesÀJourToolStripMenuItem.PerformClick()
                       Dim mise_à_jour As IxmeDex.Updateform = IxmeDex.My.MyProject.Forms.Updateform
                       mise_à_jour.Rechercher.PerformClick()
                       Assert.Equal("Aucune mise à jour disponible: votre logiciel est à jour.", mise_à_jour.etat_recherche.Text)
                       Assert.False(mise_à_jour.lien_telechargement.Visible)
                       ' The proxy now points to port 9, where nothing answers, so the second
                       ' search must report failure.
                       Serveur_joignable(False)
                       mise_à_jour.Rechercher.PerformClick()
                       Assert.Equal("La recherche a échoué. Vérifiez votre connexion internet.", mise_à_jour.etat_recherche.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub StormCalc_donne_la_distance_de_l_orage()
        Sur_fil_UI(Sub()
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       f.ZENRETIXStormCalcToolStripMenuItem.PerformClick()
                       Dim calcul As IxmeDex.calculs_orageux = IxmeDex.My.MyProject.Forms.calculs_orageux
                       calcul.secondes.Text = "5"
                       calcul.Calculer.PerformClick()
                       ' Five seconds give about 1.7 km (5 × 0.34). The pattern accepts a comma or
                       ' a point, whichever decimal separator the culture uses.
                       Assert.Matches("L'orage se trouve à environ 1[,.]7 km\.", calcul.resultat_distance.Text)
                       calcul.secondes.Text = "beaucoup"
                       calcul.Calculer.PerformClick()
                       Assert.Contains("Veuillez saisir un nombre de secondes", Dialogues.Tout)
                       ' Input that is not a number raises a message and leaves the previous
                       ' result of 1.7 km in place.
                       Assert.Matches("1[,.]7 km", calcul.resultat_distance.Text)
                   End Sub)
    End Sub

End Class
