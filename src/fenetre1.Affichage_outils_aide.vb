Partial Public Class fenetre1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Display names of the themes offered by Personnalisation. The chosen name itself is stored in
    ''' the theme setting, so renaming an entry changes the stored value. A saved value equal to no
    ''' entry leaves Choisir with nothing preselected.
    ''' </summary>
    Private Shared ReadOnly THÈMES() As String = {"Thème classique", "Thème pluvieux (Version 4)", "Thème nuageux (Version 4)", "Thème coucher de soleil (Version 4.5)", "Thème orage d'été (Version 4.7)", "Thème métallique (Version 4.7)", "Thème ciel bleu", "Thème orageux"}

#Region "Affichage et options"
    ''' <summary>
    ''' By the time Click fires, the item's Checked state is already the new one. That one value
    ''' sets the toolbar's visibility and its saved setting, and the setting is written at once
    ''' rather than on exit.
    ''' </summary>
    Private Sub BarreDoutilsToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles BarreDoutilsToolStripMenuItem1.Click
        ToolStrip1.Visible = BarreDoutilsToolStripMenuItem1.Checked
        My.Settings.ToolStrip1_Visible = BarreDoutilsToolStripMenuItem1.Checked
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' The clock label and its picture follow one check. Both of their visibility settings get the
    ''' same value here and are saved together.
    ''' </summary>
    Private Sub HorlogeToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles HorlogeToolStripMenuItem1.Click
        heure.Visible = HorlogeToolStripMenuItem1.Checked
        heure_picture.Visible = HorlogeToolStripMenuItem1.Checked
        My.Settings.ZENRETIX_SM_heure_Visible = HorlogeToolStripMenuItem1.Checked
        My.Settings.ZENRETIX_SM_heure_picture_Visible = HorlogeToolStripMenuItem1.Checked
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Shows or hides both refresh notices for this session only. Unlike the toolbar and clock
    ''' items, nothing is written to settings.
    ''' </summary>
    Private Sub InformationsDaffichageTemporaireToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InformationsDaffichageTemporaireToolStripMenuItem.Click
        texte_reactualisation_manuel.Visible = InformationsDaffichageTemporaireToolStripMenuItem.Checked
        texte_reactualisation_automatique.Visible = InformationsDaffichageTemporaireToolStripMenuItem.Checked
    End Sub

    ''' <summary>
    ''' A small dialog that lets the user pick one item of a list; Nothing when cancelled.
    ''' </summary>
    Private Function Choisir(ByVal titre As String, ByVal éléments() As Object, ByVal actuel As String) As String
        ' The dialog is built anew on each call and has no Cancel button. OK ends it through the
        ' button's DialogResult, while closing it from its title bar ends it with Cancel, so
        ' Nothing comes back.
        Dim dialogue As New Form With {.Text = titre, .ClientSize = New Size(320, 60), .FormBorderStyle = FormBorderStyle.FixedDialog, .StartPosition = FormStartPosition.CenterParent}
        ' DropDownList lets the user pick only one of the given items, never type a new one.
        Dim liste As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Dock = DockStyle.Top}
        Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Dock = DockStyle.Bottom}
        liste.Items.AddRange(éléments)
        ' An actuel that is Nothing or equals no item leaves the list with no selection. For
        ' example, "Thème orageux" preselects the last theme of THÈMES.
        liste.SelectedItem = actuel
        dialogue.Controls.Add(liste)
        dialogue.Controls.Add(ok)
        ' AcceptButton makes Enter act as OK.
        dialogue.AcceptButton = ok
        ' A result needs both OK and a selected item, so OK on an empty selection returns Nothing,
        ' just like a cancel. The returned text is the chosen item's text, which for string items
        ' is the item itself.
        If dialogue.ShowDialog(Me) = DialogResult.OK AndAlso liste.SelectedItem IsNot Nothing Then Return liste.Text
        Return Nothing
    End Function

    Private Sub PersonnalisationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PersonnalisationToolStripMenuItem.Click
        ' The current theme is passed so the dialog opens on it.
        Dim thème As String = Choisir("Apparence et personnalisation", THÈMES, My.Settings.ZENRETIX_SM_choix_theme)
        ' On cancel or no selection nothing is saved and the theme is not reapplied.
        If thème Is Nothing Then Return
        My.Settings.ZENRETIX_SM_choix_theme = thème
        ' Saved before Appliquer_thème is called, so the new name is already in the setting when
        ' it runs.
        My.Settings.Save()
        Appliquer_thème()
    End Sub

    Private Sub OptionsAvancéesToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles OptionsAvancéesToolStripMenuItem1.Click
        ' Tous les paramètres du programme, enregistrés à la fermeture de la fenêtre
        Dim options As New Form With {.Text = "Options avancées", .ClientSize = New Size(500, 600), .StartPosition = FormStartPosition.CenterParent}
        ' The grid edits My.Settings itself, so each change takes effect as soon as it is entered
        ' in the grid; there is no way to cancel it.
        options.Controls.Add(New PropertyGrid With {.Dock = DockStyle.Fill, .SelectedObject = My.Settings})
        options.ShowDialog(Me)
        ' Save runs however the dialog was closed, which is the rule that ToolStripMenuItem4's
        ' message describes to the user.
        My.Settings.Save()
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        MsgBox("Options avancées: tous les paramètres de ZENRETIX Surveillance météorologique (ville, thème, infos-bulles, réactualisation automatique, SmartNavigator...). Ils sont enregistrés à la fermeture de la fenêtre des options." & vbCrLf & vbCrLf &
               "Affichage: la barre d'outils, l'horloge et le thème sont conservés au prochain démarrage.", MsgBoxStyle.Information, "Informations complémentaires")
    End Sub
#End Region

#Region "Aide et informations"
    Private Sub AideToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles AideToolStripMenuItem1.Click, ToolStripButton_Aide.Click
        ' The same handler serves the menu item and the toolbar button, and shows Aide's default
        ' form instance.
        Aide.Show()
    End Sub

    ''' <summary>
    ''' Asks for a printer and prints the document on it.
    ''' </summary>
    Private Sub Lancer_impression(ByVal document As Drawing.Printing.PrintDocument)
        ' Only an OK in the printer dialog prints; cancelling drops the document unprinted.
        PrintDialog1.Document = document
        If PrintDialog1.ShowDialog(Me) = DialogResult.OK Then document.Print()
    End Sub

    ''' <summary>
    ''' The legends that the help bubbles Aide0 to Aide7 show, one after another.
    ''' </summary>
    Friend Function Légendes_des_cartes() As String
        ' The eight hover handlers are called directly, each with its own picture box as sender,
        ' before any text is read. Whatever they set on the tooltips is therefore in place when
        ' the loop below reads it.
        Aide0_MouseHover(Aide0, EventArgs.Empty)
        Aide1_MouseHover(Aide1, EventArgs.Empty)
        Aide2_MouseHover(Aide2, EventArgs.Empty)
        Aide3_MouseHover(Aide3, EventArgs.Empty)
        Aide4_MouseHover(Aide4, EventArgs.Empty)
        Aide5_MouseHover(Aide5, EventArgs.Empty)
        Aide6_MouseHover(Aide6, EventArgs.Empty)
        Aide7_MouseHover(Aide7, EventArgs.Empty)
        Dim légendes As String = ""
        ' Each legend is followed by a blank line, so the text ends with two line breaks after the
        ' last one.
        For Each aide As PictureBox In {Aide0, Aide1, Aide2, Aide3, Aide4, Aide5, Aide6, Aide7}
            légendes &= ToolTip_explication.GetToolTip(aide) & vbCrLf & vbCrLf
        Next
        Return légendes
    End Function

    Private Sub ImprimerLesLégendesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImprimerLesLégendesToolStripMenuItem.Click
        ' The text is built once per click and captured by the page handler, which uses it up page
        ' by page.
        Dim reste As String = Légendes_des_cartes()
        Dim document As New Drawing.Printing.PrintDocument With {.DocumentName = "Légendes des cartes"}
        AddHandler document.PrintPage, Sub(s As Object, page As Drawing.Printing.PrintPageEventArgs)
                                           ' Autant de texte que la page en contient, la suite sur la page suivante
                                           Dim caractères, lignes As Integer
                                           ' MeasureString puts in caractères how many characters
                                           ' of reste fit in the margin box. Example: with 5000
                                           ' characters of which 1800 fit, page 1 draws the first
                                           ' 1800, reste keeps 3200, HasMorePages is True and
                                           ' PrintPage runs again on the rest.
                                           page.Graphics.MeasureString(reste, Font, page.MarginBounds.Size, StringFormat.GenericDefault, caractères, lignes)
                                           page.Graphics.DrawString(reste.Substring(0, caractères), Font, Brushes.Black, page.MarginBounds)
                                           reste = reste.Substring(caractères)
                                           ' Printing stops when no text is left.
                                           page.HasMorePages = reste <> ""
                                       End Sub
        Lancer_impression(document)
    End Sub

    Private Sub ImprimerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImprimerToolStripMenuItem.Click
        ' Impression de l'onglet affiché, tel qu'il est à l'écran
        Dim carte As New Bitmap(TabControl1.SelectedTab.Width, TabControl1.SelectedTab.Height)
        ' The snapshot is taken at click time, before the printer dialog appears, so the print
        ' shows the tab as it was then and at its on-screen size.
        TabControl1.SelectedTab.DrawToBitmap(carte, New Rectangle(Point.Empty, carte.Size))
        Dim document As New Drawing.Printing.PrintDocument With {.DocumentName = TabControl1.SelectedTab.Text}
        AddHandler document.PrintPage, Sub(s As Object, page As Drawing.Printing.PrintPageEventArgs)
                                           ' The scale fits the snapshot inside the margins
                                           ' without ever enlarging it. Example: a 1200×800 tab in
                                           ' 650×900 margins gives min(1, 0.54, 1.125) = 0.54, so
                                           ' it is drawn about 650×433 at the margins' top-left
                                           ' corner.
                                           Dim échelle As Single = Math.Min(1, Math.Min(page.MarginBounds.Width / carte.Width, page.MarginBounds.Height / carte.Height))
                                           page.Graphics.DrawImage(carte, page.MarginBounds.X, page.MarginBounds.Y, carte.Width * échelle, carte.Height * échelle)
                                       End Sub
        Lancer_impression(document)
    End Sub

    Private Sub ÀProposDeCeLogicielToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÀProposDeCeLogicielToolStripMenuItem.Click, ÀProposToolStripMenuItem.Click
        ' The product name is fixed text; the version line comes from the assembly's information.
        MsgBox("ZENRETIX Surveillance météorologique 5.6 Professional" & vbCrLf & "Version " & My.Application.Info.Version.ToString() & vbCrLf & vbCrLf &
               "Cartes, alertes et météo actuelle pour surveiller les phénomènes dangereux.", MsgBoxStyle.Information, "À propos de ce logiciel")
    End Sub

    Private Sub VisiterNotreSiteWebToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VisiterNotreSiteWebToolStripMenuItem.Click, afficher_site_internet.Click
        ' The same handler serves the menu item and the site link.
        Ouvrir_page_web("http://www.editeur-meteo.example/")
    End Sub

    Private Sub FaitesUnDonToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FaitesUnDonToolStripMenuItem.Click
        Ouvrir_page_web("http://www.editeur-meteo.example/don.html")
    End Sub

    Private Sub Actualites_Click(sender As Object, e As EventArgs) Handles Actualites.Click, afficher_suite_article.Click
        ' L'article complet; la mention "Nouvel article!" disparaît une fois l'article ouvert
        Ouvrir_page_web("http://www.editeur-meteo.example/commons_allversions/actualites/article.htm")
        ' The new-article notice stays hidden for the rest of the session; nothing here saves that
        ' the article was read.
        texte_nouveau1.Visible = False
    End Sub

    Private Sub IntroductionTourToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IntroductionTourToolStripMenuItem.Click
        ' Assistant de premier paramétrage: la ville, puis l'apparence
        MsgBox("Bienvenue dans ZENRETIX Surveillance météorologique!" & vbCrLf & "Cet assistant vous aide à choisir votre ville et l'apparence du logiciel.", MsgBoxStyle.Information, "Assistant de premier paramétrage")
        ' The city list is copied because Choisir takes an Object array. With an empty list the
        ' upper bound -1 gives an empty array, and Choisir then returns Nothing.
        Dim villes(Changer_ville.Items.Count - 1) As Object
        Changer_ville.Items.CopyTo(villes, 0)
        Dim ville As String = Choisir("Choisissez votre ville", villes, Changer_ville.Text)
        If ville IsNot Nothing Then
            ' The chosen city goes into the combo box, then Button1 is clicked in code as if the
            ' user had confirmed it.
            Changer_ville.Text = ville
            Button1.PerformClick()
        End If
        ' The theme step runs whether or not a city was picked; PerformClick runs
        ' PersonnalisationToolStripMenuItem_Click.
        PersonnalisationToolStripMenuItem.PerformClick()
    End Sub

    Private Sub LesApplicationsCachéesParLesDéveloppeursToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LesApplicationsCachéesParLesDéveloppeursToolStripMenuItem.Click
        ' Clicking the item itself also opens its submenu.
        LesApplicationsCachéesParLesDéveloppeursToolStripMenuItem.ShowDropDown()
    End Sub
#End Region

#Region "Mises à jour, licence et ZENRETIX Total Care"
    Private Sub RechercherDesMisesÀJourToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RechercherDesMisesÀJourToolStripMenuItem.Click, afficher_recherche_maj.Click
        ' This only shows the update form; the search waits for its Rechercher button.
        Updateform.Show()
    End Sub

    Private Sub MettreÀJourLapplicationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MettreÀJourLapplicationToolStripMenuItem.Click
        ' The form is shown first and then searched at once, so the results appear in the open
        ' form.
        Updateform.Show()
        Updateform.Lancement_recherche_direct()
    End Sub

    Private Sub LicenceProduitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LicenceProduitToolStripMenuItem.Click
        ' La clé est vérifiée par le serveur de licences de l'éditeur
        Dim clé As String = InputBox("Entrez la clé de licence de votre produit :", "Activation de la licence produit")
        ' Cancel and empty input both give "", so both stop here.
        If clé = "" Then Return
        Try
            Using client As New Net.WebClient()
                ' The key is escaped so that any character in it stays inside the query value. A
                ' request that completes counts as activated, and the reply text is not read.
                client.DownloadString("http://www.editeur-meteo.example/licences/activation.htm?cle=" & Uri.EscapeDataString(clé))
            End Using
            MsgBox("Votre licence a été activée. Merci!", MsgBoxStyle.Information, "Activation de la licence produit")
        Catch ex As Net.WebException
            ' Any WebException, including an error status returned by the server, is reported as a
            ' refused key.
            MsgBox("La clé de licence n'a pas été acceptée par le serveur de licences.", MsgBoxStyle.Exclamation, "Activation de la licence produit")
        End Try
    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click, InscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem1.Click
        ' Only Yes subscribes; No leaves the setting and menu untouched.
        If MsgBox("Souhaitez-vous vous inscrire au programme ZENRETIX Total Care?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ZENRETIX Total Care") = MsgBoxResult.Yes Then
            My.Settings.ZENRETIX_Total_Care_Inscription = True
            My.Settings.Save()
            ' Subscribing enables the unsubscribe item.
            DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem.Enabled = True
        End If
    End Sub

    Private Sub DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem.Click
        My.Settings.ZENRETIX_Total_Care_Inscription = False
        My.Settings.Save()
        ' The unsubscribe item disables itself until the next subscription enables it again.
        DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem.Enabled = False
    End Sub
#End Region

#Region "Outils"
    Private Sub RechercherUneCarteRoutièreToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RechercherUneCarteRoutièreToolStripMenuItem.Click, ToolStripButton_ZENRETIX_maps.Click
        ' Each tool opens its form's default instance; this one also serves the toolbar button.
        Cartes.Show()
    End Sub

    Private Sub ZENRETIXSmartNavigatorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZENRETIXSmartNavigatorToolStripMenuItem.Click
        Navigateur.Show()
    End Sub

    Private Sub ZENRETIXStormCalcToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZENRETIXStormCalcToolStripMenuItem.Click
        calculs_orageux.Show()
    End Sub
#End Region

End Class
